Partial Public Class ds760_072
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_072Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property VarAumCod52() As String
            Get
                Return GetFieldString(Me(dt760_072.VarAumCod52Column), dt760_072.VarAumCod52Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me(dt760_072.VarAumCod52Column), value, dt760_072.VarAumCod52Column.ColumnName)
            End Set
        End Property

        Public Property VarAumDaRT_flag() As Short
            Get
                Return GetFieldShort(Me(dt760_072.VarAumDaRT_flagColumn), dt760_072.VarAumDaRT_flagColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Of Short)(Me(dt760_072.VarAumDaRT_flagColumn), value, dt760_072.VarAumDaRT_flagColumn.ColumnName)
            End Set
        End Property

        Public Property VarAumVal52() As Long
            Get
                Return GetFieldlong(Me(dt760_072.VarAumVal52Column), dt760_072.VarAumVal52Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt760_072.VarAumVal52Column), value, dt760_072.VarAumVal52Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarAumVal52(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.VarAumVal52Column), dt760_072.VarAumVal52Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarAumCod56() As String
            Get
                Return GetFieldString(Me(dt760_072.VarAumCod56Column), dt760_072.VarAumCod56Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me(dt760_072.VarAumCod56Column), value, dt760_072.VarAumCod56Column.ColumnName)
            End Set
        End Property

        Public Property VarAumVal56() As Long
            Get
                Return GetFieldlong(Me(dt760_072.VarAumVal56Column), dt760_072.VarAumVal56Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt760_072.VarAumVal56Column), value, dt760_072.VarAumVal56Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarAumVal56(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.VarAumVal56Column), dt760_072.VarAumVal56Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarAumCod57() As String
            Get
                Return GetFieldString(Me(dt760_072.VarAumCod57Column), dt760_072.VarAumCod57Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me(dt760_072.VarAumCod57Column), value, dt760_072.VarAumCod57Column.ColumnName)
            End Set
        End Property

        Public Property VarAumVal57() As Long
            Get
                Return GetFieldlong(Me(dt760_072.VarAumVal57Column), dt760_072.VarAumVal57Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt760_072.VarAumVal57Column), value, dt760_072.VarAumVal57Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarAumVal57(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.VarAumVal57Column), dt760_072.VarAumVal57Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarAumCod58() As String
            Get
                Return GetFieldString(Me(dt760_072.VarAumCod58Column), dt760_072.VarAumCod58Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me(dt760_072.VarAumCod58Column), value, dt760_072.VarAumCod58Column.ColumnName)
            End Set
        End Property

        Public Property VarAumVal58() As Long
            Get
                Return GetFieldlong(Me(dt760_072.VarAumVal58Column), dt760_072.VarAumVal58Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt760_072.VarAumVal58Column), value, dt760_072.VarAumVal58Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarAumVal58(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.VarAumVal58Column), dt760_072.VarAumVal58Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarAumCod59() As String
            Get
                Return GetFieldString(Me(dt760_072.VarAumCod59Column), dt760_072.VarAumCod59Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me(dt760_072.VarAumCod59Column), value, dt760_072.VarAumCod59Column.ColumnName)
            End Set
        End Property

        Public Property VarAumVal59() As Long
            Get
                Return GetFieldlong(Me(dt760_072.VarAumVal59Column), dt760_072.VarAumVal59Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt760_072.VarAumVal59Column), value, dt760_072.VarAumVal59Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarAumVal59(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.VarAumVal59Column), dt760_072.VarAumVal59Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarAumCod60() As String
            Get
                Return GetFieldString(Me(dt760_072.VarAumCod60Column), dt760_072.VarAumCod60Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me(dt760_072.VarAumCod60Column), value, dt760_072.VarAumCod60Column.ColumnName)
            End Set
        End Property

        Public Property VarAumVal60() As Long
            Get
                Return GetFieldlong(Me(dt760_072.VarAumVal60Column), dt760_072.VarAumVal60Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt760_072.VarAumVal60Column), value, dt760_072.VarAumVal60Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarAumVal60(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.VarAumVal60Column), dt760_072.VarAumVal60Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarAumCod62() As String
            Get
                Return GetFieldString(Me(dt760_072.VarAumCod62Column), dt760_072.VarAumCod62Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me(dt760_072.VarAumCod62Column), value, dt760_072.VarAumCod62Column.ColumnName)
            End Set
        End Property

        Public Property VarAumVal62() As Long
            Get
                Return GetFieldlong(Me(dt760_072.VarAumVal62Column), dt760_072.VarAumVal62Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt760_072.VarAumVal62Column), value, dt760_072.VarAumVal62Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarAumVal62(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.VarAumVal62Column), dt760_072.VarAumVal62Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarAumCod63() As String
            Get
                Return GetFieldString(Me(dt760_072.VarAumCod63Column), dt760_072.VarAumCod63Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me(dt760_072.VarAumCod63Column), value, dt760_072.VarAumCod63Column.ColumnName)
            End Set
        End Property

        Public Property VarAumVal63() As Long
            Get
                Return GetFieldlong(Me(dt760_072.VarAumVal63Column), dt760_072.VarAumVal63Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt760_072.VarAumVal63Column), value, dt760_072.VarAumVal63Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarAumVal63(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.VarAumVal63Column), dt760_072.VarAumVal63Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarAumCod65() As String
            Get
                Return GetFieldString(Me(dt760_072.VarAumCod65Column), dt760_072.VarAumCod65Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me(dt760_072.VarAumCod65Column), value, dt760_072.VarAumCod65Column.ColumnName)
            End Set
        End Property

        Public Property VarAumVal65() As Long
            Get
                Return GetFieldlong(Me(dt760_072.VarAumVal65Column), dt760_072.VarAumVal65Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt760_072.VarAumVal65Column), value, dt760_072.VarAumVal65Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarAumVal65(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.VarAumVal65Column), dt760_072.VarAumVal65Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarAumCod66() As String
            Get
                Return GetFieldString(Me(dt760_072.VarAumCod66Column), dt760_072.VarAumCod66Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me(dt760_072.VarAumCod66Column), value, dt760_072.VarAumCod66Column.ColumnName)
            End Set
        End Property

        Public Property VarAumVal66() As Long
            Get
                Return GetFieldlong(Me(dt760_072.VarAumVal66Column), dt760_072.VarAumVal66Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt760_072.VarAumVal66Column), value, dt760_072.VarAumVal66Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarAumVal66(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.VarAumVal66Column), dt760_072.VarAumVal66Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarAumCod67() As String
            Get
                Return GetFieldString(Me(dt760_072.VarAumCod67Column), dt760_072.VarAumCod67Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me(dt760_072.VarAumCod67Column), value, dt760_072.VarAumCod67Column.ColumnName)
            End Set
        End Property

        Public Property VarAumVal67() As Long
            Get
                Return GetFieldlong(Me(dt760_072.VarAumVal67Column), dt760_072.VarAumVal67Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt760_072.VarAumVal67Column), value, dt760_072.VarAumVal67Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarAumVal67(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.VarAumVal67Column), dt760_072.VarAumVal67Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarAumCod68() As String
            Get
                Return GetFieldString(Me(dt760_072.VarAumCod68Column), dt760_072.VarAumCod68Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me(dt760_072.VarAumCod68Column), value, dt760_072.VarAumCod68Column.ColumnName)
            End Set
        End Property

    End Class

End Class
