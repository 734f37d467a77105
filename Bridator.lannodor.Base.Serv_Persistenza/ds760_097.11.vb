' Gives typed access to the fields of one row of the ds760_097 data set. Each property of
' _760_097Row reads its column through a getter from DataRowBase that matches its type, and writes
' it through SetField. Both calls get the current cell value, looked up with the column object,
' and that same column's name. The column objects all come from the row's dt760_097 member. No
' property keeps state of its own, so every read and write goes straight to the underlying row and
' a value set here is seen at once by any other code reading that row.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_097
    Inherits DataSetBase

    Partial Public Class _760_097Row
        Inherits DataRowBase

        ''' <summary>
        ''' The indexer value and the name passed next to it both come from the one column object,
        ''' read at run time from ColumnName. No column name is written as a literal, so renaming a
        ''' column in the table keeps both arguments in step.
        ''' </summary>
        Public Property NoTrasfF24I2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_097.NoTrasfF24I2Column), Me.dt760_097.NoTrasfF24I2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_097.NoTrasfF24I2Column), Value, Me.dt760_097.NoTrasfF24I2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Text fields like this one use GetFieldString and take a String in the setter. Changing a
        ''' column's type means changing the property type and the getter together, or the getter
        ''' and setter will disagree.
        ''' </summary>
        Public Property AnnoN4() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_097.AnnoN4Column), Me.dt760_097.AnnoN4Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_097.AnnoN4Column), Value, Me.dt760_097.AnnoN4Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Sys_NumArc is handled as text, while the two Sys_ properties after it are Integer and
        ''' read through GetFieldInt. The shared prefix does not mean a shared type.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_097.Sys_NumArcColumn), Me.dt760_097.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_097.Sys_NumArcColumn), Value, Me.dt760_097.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The setter hands an Integer to the same SetField that other properties call with String,
        ''' Decimal and Long values, so SetField is the single write path for every type in this
        ''' row.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt760_097.Sys_IdentityColumn), Me.dt760_097.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(Me.dt760_097.Sys_IdentityColumn), Value, Me.dt760_097.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This follows the same Integer pattern as Sys_Identity, but against its own column. Only
        ''' the column object differs between the two.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt760_097.Sys_NumDicColumn), Me.dt760_097.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(Me.dt760_097.Sys_NumDicColumn), Value, Me.dt760_097.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Each Decimal amount has two forms under one name. This parameterless form reads and
        ''' writes, and the form below only reads and takes a Boolean. For example,
        ''' row.U12VarCredSezIV = 5D goes here, while row.U12VarCredSezIV(True) picks the read-only
        ''' overload.
        ''' </summary>
        Public Overloads Property U12VarCredSezIV() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_097.U12VarCredSezIVColumn), Me.dt760_097.U12VarCredSezIVColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_097.U12VarCredSezIVColumn), Value, Me.dt760_097.U12VarCredSezIVColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flag is passed unchanged as the third argument of GetFieldDec, against the same
        ''' column and name as the settable form. Both forms therefore see one stored value, and
        ''' writing is possible only through the parameterless form.
        ''' </summary>
        Public Overloads ReadOnly Property U12VarCredSezIV( _
         ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_097.U12VarCredSezIVColumn), Me.dt760_097.U12VarCredSezIVColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Unlike the other amounts, this one is Long and is read through GetFieldlong, so it holds
        ''' whole units only. A Decimal converted into it with CLng loses bridator fraction by banker's
        ''' rounding: 10.5 becomes 10 and 11.5 becomes 12.
        ''' </summary>
        Public Overloads Property TrasfF24_11() As Long
            Get
                ' This getter is GetFieldlong rather than GetFieldDec, so the type returned here
                ' must stay Long for the property to compile. Mixing it up with the Decimal
                ' getters used by the other amounts breaks the pairing.
                Return Me.GetFieldlong(Me(Me.dt760_097.TrasfF24_11Column), Me.dt760_097.TrasfF24_11Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_097.TrasfF24_11Column), Value, Me.dt760_097.TrasfF24_11Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This is the Long counterpart of the flagged read-only overload. It forwards bolNegative
        ''' to GetFieldlong in the same way the Decimal amounts forward it to GetFieldDec.
        ''' </summary>
        Public Overloads ReadOnly Property TrasfF24_11( _
         ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_097.TrasfF24_11Column), Me.dt760_097.TrasfF24_11Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' AnnoL7 and AnnoL6 are independent text columns. Each property holds its own column
        ''' object, so editing one pair of get and set lines cannot affect the other.
        ''' </summary>
        Public Property AnnoL7() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_097.AnnoL7Column), Me.dt760_097.AnnoL7Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_097.AnnoL7Column), Value, Me.dt760_097.AnnoL7Column.ColumnName)
            End Set
        End Property
        Public Property AnnoL6() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_097.AnnoL6Column), Me.dt760_097.AnnoL6Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_097.AnnoL6Column), Value, Me.dt760_097.AnnoL6Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' AnnoS1 and AnnoP1 follow the text pattern. A copy-and-paste change must update the
        ''' column in all four references inside the property, or the getter and setter will point
        ''' at different columns.
        ''' </summary>
        Public Property AnnoS1() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_097.AnnoS1Column), Me.dt760_097.AnnoS1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_097.AnnoS1Column), Value, Me.dt760_097.AnnoS1Column.ColumnName)
            End Set
        End Property
        Public Property AnnoP1() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_097.AnnoP1Column), Me.dt760_097.AnnoP1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_097.AnnoP1Column), Value, Me.dt760_097.AnnoP1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' AnnoP8 is stored as text next to the CreP8 amounts that follow. The row itself links
        ''' them to nothing, and any relation between them is not enforced here.
        ''' </summary>
        Public Property AnnoP8() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_097.AnnoP8Column), Me.dt760_097.AnnoP8Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_097.AnnoP8Column), Value, Me.dt760_097.AnnoP8Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' CreP8I, CreP8II and CreP8III are three separate Decimal columns. Each has its own
        ''' settable form and its own flagged read-only form, which makes six properties in all.
        ''' </summary>
        Public Overloads Property CreP8I() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_097.CreP8IColumn), Me.dt760_097.CreP8IColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_097.CreP8IColumn), Value, Me.dt760_097.CreP8IColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property CreP8I( _
         ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_097.CreP8IColumn), Me.dt760_097.CreP8IColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same two-form pattern as CreP8I, bound to CreP8IIColumn in both the indexer and the name
        ''' argument.
        ''' </summary>
        Public Overloads Property CreP8II() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_097.CreP8IIColumn), Me.dt760_097.CreP8IIColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_097.CreP8IIColumn), Value, Me.dt760_097.CreP8IIColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property CreP8II( _
         ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_097.CreP8IIColumn), Me.dt760_097.CreP8IIColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same two-form pattern again, this time for CreP8IIIColumn. This is the last of the three
        ''' CreP8 amounts.
        ''' </summary>
        Public Overloads Property CreP8III() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_097.CreP8IIIColumn), Me.dt760_097.CreP8IIIColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_097.CreP8IIIColumn), Value, Me.dt760_097.CreP8IIIColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property CreP8III( _
         ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_097.CreP8IIIColumn), Me.dt760_097.CreP8IIIColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' AnnoM8 is a plain text field with no amount overloads of its own.
        ''' </summary>
        Public Property AnnoM8() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_097.AnnoM8Column), Me.dt760_097.AnnoM8Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_097.AnnoM8Column), Value, Me.dt760_097.AnnoM8Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' CredCedN2 is a Decimal with read and write access, paired with the flagged read-only
        ''' form below.
        ''' </summary>
        Public Overloads Property CredCedN2() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_097.CredCedN2Column), Me.dt760_097.CredCedN2Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_097.CredCedN2Column), Value, Me.dt760_097.CredCedN2Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property CredCedN2( _
         ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_097.CredCedN2Column), Me.dt760_097.CredCedN2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' AnnoP3 is text and sits before the CredCedP3 amount. As with the other Anno fields,
        ''' nothing in this row ties the two together.
        ''' </summary>
        Public Property AnnoP3() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_097.AnnoP3Column), Me.dt760_097.AnnoP3Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_097.AnnoP3Column), Value, Me.dt760_097.AnnoP3Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The CredCedP3 settable form. Assigning a Decimal writes through SetField with
        ''' CredCedP3Column.
        ''' </summary>
        Public Overloads Property CredCedP3() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_097.CredCedP3Column), Me.dt760_097.CredCedP3Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_097.CredCedP3Column), Value, Me.dt760_097.CredCedP3Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property CredCedP3( _
         ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_097.CredCedP3Column), Me.dt760_097.CredCedP3Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' AnnoN2 is text. Its setter stores whatever String it receives, with no check made in
        ''' this property.
        ''' </summary>
        Public Property AnnoN2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_097.AnnoN2Column), Me.dt760_097.AnnoN2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_097.AnnoN2Column), Value, Me.dt760_097.AnnoN2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The CredCedN3 settable form, following the same Decimal pattern as CredCedN2 but with
        ''' its own column.
        ''' </summary>
        Public Overloads Property CredCedN3() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_097.CredCedN3Column), Me.dt760_097.CredCedN3Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_097.CredCedN3Column), Value, Me.dt760_097.CredCedN3Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property CredCedN3( _
         ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_097.CredCedN3Column), Me.dt760_097.CredCedN3Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' AnnoP7 is text and is followed by the matching CredCedP7 amount.
        ''' </summary>
        Public Property AnnoP7() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_097.AnnoP7Column), Me.dt760_097.AnnoP7Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_097.AnnoP7Column), Value, Me.dt760_097.AnnoP7Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' CredCedP7 is the last Decimal pair in the row. Its setter is the only way to write this
        ''' column through the typed properties.
        ''' </summary>
        Public Overloads Property CredCedP7() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_097.CredCedP7Column), Me.dt760_097.CredCedP7Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_097.CredCedP7Column), Value, Me.dt760_097.CredCedP7Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This read-only CredCedP7 overload closes the row. Like every flagged form, it adds no
        ''' setter and only forwards bolNegative to GetFieldDec.
        ''' </summary>
        Public Overloads ReadOnly Property CredCedP7( _
         ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_097.CredCedP7Column), Me.dt760_097.CredCedP7Column.ColumnName, bolNegative)
            End Get
        End Property
    End Class

End Class
