Partial Public Class ds760_072
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_072Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property VarDimCod33() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_072.VarDimCod33Column), Me.dt760_072.VarDimCod33Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dt760_072.VarDimCod33Column), value, Me.dt760_072.VarDimCod33Column.ColumnName)

            End Set
        End Property

        Public Property FlagIrapCod33() As Short
            Get

                Return Me.GetFieldShort(Me.Item(Me.dt760_072.FlagIrapCod33Column), Me.dt760_072.FlagIrapCod33Column.ColumnName)
            End Get
            Set(ByVal value As Short)

                Me.SetField(Me.Item(Me.dt760_072.FlagIrapCod33Column), value, Me.dt760_072.FlagIrapCod33Column.ColumnName)

            End Set
        End Property

        Public Property VarDimVal33() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_072.VarDimVal33Column), Me.dt760_072.VarDimVal33Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt760_072.VarDimVal33Column), value, Me.dt760_072.VarDimVal33Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal33(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_072.VarDimVal33Column), Me.dt760_072.VarDimVal33Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod34() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_072.VarDimCod34Column), Me.dt760_072.VarDimCod34Column.ColumnName)
            End Get
            Set(ByVal value As String)

                Me.SetField(Me.Item(Me.dt760_072.VarDimCod34Column), value, Me.dt760_072.VarDimCod34Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal34() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_072.VarDimVal34Column), Me.dt760_072.VarDimVal34Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)

                Me.SetField(Me.Item(Me.dt760_072.VarDimVal34Column), value, Me.dt760_072.VarDimVal34Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal34(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_072.VarDimVal34Column), Me.dt760_072.VarDimVal34Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod37() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_072.VarDimCod37Column), Me.dt760_072.VarDimCod37Column.ColumnName)
            End Get
            Set(ByVal value As String)

                Me.SetField(Me.Item(Me.dt760_072.VarDimCod37Column), value, Me.dt760_072.VarDimCod37Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal37() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_072.VarDimVal37Column), Me.dt760_072.VarDimVal37Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)

                Me.SetField(Me.Item(Me.dt760_072.VarDimVal37Column), value, Me.dt760_072.VarDimVal37Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal37(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_072.VarDimVal37Column), Me.dt760_072.VarDimVal37Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod38() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_072.VarDimCod38Column), Me.dt760_072.VarDimCod38Column.ColumnName)
            End Get
            Set(ByVal value As String)

                Me.SetField(Me.Item(Me.dt760_072.VarDimCod38Column), value, Me.dt760_072.VarDimCod38Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal38() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_072.VarDimVal38Column), Me.dt760_072.VarDimVal38Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)

                Me.SetField(Me.Item(Me.dt760_072.VarDimVal38Column), value, Me.dt760_072.VarDimVal38Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal38(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_072.VarDimVal38Column), Me.dt760_072.VarDimVal38Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod40() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_072.VarDimCod40Column), Me.dt760_072.VarDimCod40Column.ColumnName)
            End Get
            Set(ByVal value As String)

                Me.SetField(Me.Item(Me.dt760_072.VarDimCod40Column), value, Me.dt760_072.VarDimCod40Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal40() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_072.VarDimVal40Column), Me.dt760_072.VarDimVal40Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)

                Me.SetField(Me.Item(Me.dt760_072.VarDimVal40Column), value, Me.dt760_072.VarDimVal40Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal40(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_072.VarDimVal40Column), Me.dt760_072.VarDimVal40Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod41() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_072.VarDimCod41Column), Me.dt760_072.VarDimCod41Column.ColumnName)
            End Get
            Set(ByVal value As String)

                Me.SetField(Me.Item(Me.dt760_072.VarDimCod41Column), value, Me.dt760_072.VarDimCod41Column.ColumnName)
            End Set
        End Property

        Public Property FlagVarDimVal41() As Short
            Get

                Return Me.GetFieldShort(Me.Item(Me.dt760_072.FlagVarDimVal41Column), Me.dt760_072.FlagVarDimVal41Column.ColumnName)
            End Get
            Set(ByVal value As Short)

                Me.SetField(Me.Item(Me.dt760_072.FlagVarDimVal41Column), value, Me.dt760_072.FlagVarDimVal41Column.ColumnName)

            End Set
        End Property

        Public Property VarDimVal41() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_072.VarDimVal41Column), Me.dt760_072.VarDimVal41Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt760_072.VarDimVal41Column), value, Me.dt760_072.VarDimVal41Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal41(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_072.VarDimVal41Column), Me.dt760_072.VarDimVal41Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod42() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_072.VarDimCod42Column), Me.dt760_072.VarDimCod42Column.ColumnName)
            End Get
            Set(ByVal value As String)

                Me.SetField(Me.Item(Me.dt760_072.VarDimCod42Column), value, Me.dt760_072.VarDimCod42Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal42() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_072.VarDimVal42Column), Me.dt760_072.VarDimVal42Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt760_072.VarDimVal42Column), value, Me.dt760_072.VarDimVal42Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal42(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_072.VarDimVal42Column), Me.dt760_072.VarDimVal42Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod46() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_072.VarDimCod46Column), Me.dt760_072.VarDimCod46Column.ColumnName)
            End Get
            Set(ByVal value As String)

                Me.SetField(Me.Item(Me.dt760_072.VarDimCod46Column), value, Me.dt760_072.VarDimCod46Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal46() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_072.VarDimVal46Column), Me.dt760_072.VarDimVal46Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)

                Me.SetField(Me.Item(Me.dt760_072.VarDimVal46Column), value, Me.dt760_072.VarDimVal46Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal46(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_072.VarDimVal46Column), Me.dt760_072.VarDimVal46Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod47() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_072.VarDimCod47Column), Me.dt760_072.VarDimCod47Column.ColumnName)
            End Get
            Set(ByVal value As String)

                Me.SetField(Me.Item(Me.dt760_072.VarDimCod47Column), value, Me.dt760_072.VarDimCod47Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal47() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_072.VarDimVal47Column), Me.dt760_072.VarDimVal47Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt760_072.VarDimVal47Column), value, Me.dt760_072.VarDimVal47Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal47(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_072.VarDimVal47Column), Me.dt760_072.VarDimVal47Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod48() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_072.VarDimCod48Column), Me.dt760_072.VarDimCod48Column.ColumnName)
            End Get
            Set(ByVal value As String)

                Me.SetField(Me.Item(Me.dt760_072.VarDimCod48Column), value, Me.dt760_072.VarDimCod48Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal48() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_072.VarDimVal48Column), Me.dt760_072.VarDimVal48Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt760_072.VarDimVal48Column), value, Me.dt760_072.VarDimVal48Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal48(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_072.VarDimVal48Column), Me.dt760_072.VarDimVal48Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod49() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_072.VarDimCod49Column), Me.dt760_072.VarDimCod49Column.ColumnName)
            End Get
            Set(ByVal value As String)

                Me.SetField(Me.Item(Me.dt760_072.VarDimCod49Column), value, Me.dt760_072.VarDimCod49Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal49() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_072.VarDimVal49Column), Me.dt760_072.VarDimVal49Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt760_072.VarDimVal49Column), value, Me.dt760_072.VarDimVal49Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal49(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_072.VarDimVal49Column), Me.dt760_072.VarDimVal49Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
