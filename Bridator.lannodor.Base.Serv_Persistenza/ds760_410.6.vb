' Adds a nested row type to the dataset class whose properties give typed, named access to the
' cells of one table row. Every property forwards to helpers inherited from DataRowBase. A getter
' fetches the raw cell through the row's indexer, using a column object taken from dt760_410, and
' passes it with that column's name to GetFieldString or GetFieldInt. A setter passes the current
' cell, the new value and the column name to SetField. The properties hold no state of their own,
' so each read and write goes through to the underlying row, and only Sys_Identity and Sys_NumDic
' are Integer rather than String.
Partial Public Class ds760_410
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_410Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The getter and the setter each take the column object from dt760_410 afresh on every
        ''' access, so that table must be reachable from the row whenever the property is used. The
        ''' same shape repeats for every string property below.
        ''' </summary>
        Public Property O30Opz1() As String
            Get
                ' The cell is read through the row indexer with the column object, while the
                ' column name travels as a separate argument. How a raw value, including a
                ' database null, becomes the returned string is decided inside GetFieldString.
                Return Me.GetFieldString(Me(Me.dt760_410.O30Opz1Column), Me.dt760_410.O30Opz1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The current cell value is evaluated before the call, so SetField sees the
                ' pre-change content next to the new value and the column name.
                Me.SetField(Me(Me.dt760_410.O30Opz1Column), value, Me.dt760_410.O30Opz1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Rev2 properties follow the Opz1 pattern exactly, and only the column object differs.
        ''' Renaming a column means changing the references in both the getter and the setter.
        ''' </summary>
        Public Property O30Rev2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_410.O30Rev2Column), Me.dt760_410.O30Rev2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_410.O30Rev2Column), value, Me.dt760_410.O30Rev2Column.ColumnName)
            End Set
        End Property

        Public Property O31Opz1() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_410.O31Opz1Column), Me.dt760_410.O31Opz1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_410.O31Opz1Column), value, Me.dt760_410.O31Opz1Column.ColumnName)
            End Set
        End Property

        Public Property O31Rev2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_410.O31Rev2Column), Me.dt760_410.O31Rev2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_410.O31Rev2Column), value, Me.dt760_410.O31Rev2Column.ColumnName)
            End Set
        End Property

        Public Property O32Opz1() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_410.O32Opz1Column), Me.dt760_410.O32Opz1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_410.O32Opz1Column), value, Me.dt760_410.O32Opz1Column.ColumnName)
            End Set
        End Property

        Public Property O32Rev2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_410.O32Rev2Column), Me.dt760_410.O32Rev2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_410.O32Rev2Column), value, Me.dt760_410.O32Rev2Column.ColumnName)
            End Set
        End Property

        Public Property O33Opz1() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_410.O33Opz1Column), Me.dt760_410.O33Opz1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_410.O33Opz1Column), value, Me.dt760_410.O33Opz1Column.ColumnName)
            End Set
        End Property

        Public Property O33Rev2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_410.O33Rev2Column), Me.dt760_410.O33Rev2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_410.O33Rev2Column), value, Me.dt760_410.O33Rev2Column.ColumnName)
            End Set
        End Property

        Public Property O34Opz1() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_410.O34Opz1Column), Me.dt760_410.O34Opz1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_410.O34Opz1Column), value, Me.dt760_410.O34Opz1Column.ColumnName)
            End Set
        End Property

        Public Property O34Rev2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_410.O34Rev2Column), Me.dt760_410.O34Rev2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_410.O34Rev2Column), value, Me.dt760_410.O34Rev2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' O34 is the only numbered group here that also has a Rev3 property.
        ''' </summary>
        Public Property O34Rev3() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_410.O34Rev3Column), Me.dt760_410.O34Rev3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Like the other setters, this writes only its own column and leaves O34Opz1 and
                ' O34Rev2 untouched.
                Me.SetField(Me(Me.dt760_410.O34Rev3Column), value, Me.dt760_410.O34Rev3Column.ColumnName)
            End Set
        End Property

        Public Property O35Opz1() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_410.O35Opz1Column), Me.dt760_410.O35Opz1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_410.O35Opz1Column), value, Me.dt760_410.O35Opz1Column.ColumnName)
            End Set
        End Property

        Public Property O35Rev2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_410.O35Rev2Column), Me.dt760_410.O35Rev2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_410.O35Rev2Column), value, Me.dt760_410.O35Rev2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' O36 has Opz1 only, with no Rev2 counterpart, unlike the groups around it.
        ''' </summary>
        Public Property O36Opz1() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_410.O36Opz1Column), Me.dt760_410.O36Opz1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_410.O36Opz1Column), value, Me.dt760_410.O36Opz1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The numbering jumps from O36 to O40 and then to O50, and each of these two groups has
        ''' both Opz1 and Rev2.
        ''' </summary>
        Public Property O40Opz1() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_410.O40Opz1Column), Me.dt760_410.O40Opz1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_410.O40Opz1Column), value, Me.dt760_410.O40Opz1Column.ColumnName)
            End Set
        End Property

        Public Property O40Rev2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_410.O40Rev2Column), Me.dt760_410.O40Rev2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_410.O40Rev2Column), value, Me.dt760_410.O40Rev2Column.ColumnName)
            End Set
        End Property

        Public Property O50Opz1() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_410.O50Opz1Column), Me.dt760_410.O50Opz1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_410.O50Opz1Column), value, Me.dt760_410.O50Opz1Column.ColumnName)
            End Set
        End Property

        Public Property O50Rev2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_410.O50Rev2Column), Me.dt760_410.O50Rev2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_410.O50Rev2Column), value, Me.dt760_410.O50Rev2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This property is typed as String and read through GetFieldString like the option
        ''' columns, even though it sits beside the Sys_ columns that are read as integers.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_410.Sys_NumArcColumn), Me.dt760_410.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_410.Sys_NumArcColumn), value, Me.dt760_410.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This property is one of the two Integer properties, and it uses GetFieldInt instead of
        ''' GetFieldString.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                ' The returned Integer comes from GetFieldInt's conversion of the raw cell, so
                ' what a null or non-numeric cell yields is settled in that helper.
                Return Me.GetFieldInt(Me(Me.dt760_410.Sys_IdentityColumn), Me.dt760_410.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                ' The setter hands an Integer to the same SetField used by the string properties,
                ' again with the old cell value and the column name.
                Me.SetField(Me(Me.dt760_410.Sys_IdentityColumn), value, Me.dt760_410.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This property follows the same integer pattern as Sys_Identity: GetFieldInt on read and
        ''' SetField with an Integer on write, through the Sys_NumDicColumn object and its name.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt760_410.Sys_NumDicColumn), Me.dt760_410.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                Me.SetField(Me(Me.dt760_410.Sys_NumDicColumn), value, Me.dt760_410.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
