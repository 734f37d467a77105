' Typed accessors on the _760_103Row row class of the ds760_103 dataset expose a numbered run of
' String and Long columns, indexes 16 through 27, as properties. Every getter reads the row's
' current cell through the row's default indexer, keyed by a column object taken from dt760_103.
' It then hands that value and the column's name to GetFieldString or GetFieldlong. Every setter
' hands the current cell, the new value and the column name to SetField. Each Long column also has
' a read-only overload that takes a Boolean and forwards it unchanged as a third argument to
' GetFieldlong. No state is kept here beyond the row's own cells, so the properties can be read or
' written in any order.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_103
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


    Partial Public Class _760_103Row

        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Plain Long view of column 16. The same getter and setter pattern repeats for every
        ''' numbered column in this class, so a change to how one column is read or written usually
        ''' has to be repeated across all of them.
        ''' </summary>
        Public Property VarDimVal16() As Long
            Get
                ' The column name travels alongside the cell value, so GetFieldlong receives both
                ' the raw content and the name of the field it came from.
                Return GetFieldlong(Me(dt760_103.VarDimVal16Column), dt760_103.VarDimVal16Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' SetField gets the cell's value as it was before the write, then the new value,
                ' then the name. For example, assigning 42 calls SetField(current cell, 42, name),
                ' and an Integer argument widens to Long before it arrives.
                SetField(Me(dt760_103.VarDimVal16Column), Value, dt760_103.VarDimVal16Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Parameterised overload sharing the name of the plain property. VB chooses it only when
        ''' an argument is supplied, as in row.VarDimVal16(True). It is ReadOnly, so writes must go
        ''' through the parameterless form.
        ''' </summary>
        Public ReadOnly Property VarDimVal16(ByVal bolNegative As Boolean) As Long
            Get
                ' This getter matches the plain getter except that bolNegative is forwarded as a
                ' third argument. The property adds no logic of its own, so any effect of the flag
                ' comes from GetFieldlong.
                Return GetFieldlong(Me(dt760_103.VarDimVal16Column), dt760_103.VarDimVal16Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' String counterpart at index 17, paired with the Long VarDimVal17 below. The two are
        ''' separate columns, so reading or writing one never touches the other.
        ''' </summary>
        Public Property VarDimCod17() As String
            Get
                ' The value is read through GetFieldString rather than GetFieldlong, so whatever
                ' conversion applies matches the String declaration of this property.
                Return GetFieldString(Me(dt760_103.VarDimCod17Column), dt760_103.VarDimCod17Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Assigning Nothing passes Nothing straight to SetField, so any handling of null
                ' or empty text is left to that helper.
                SetField(Me(dt760_103.VarDimCod17Column), Value, dt760_103.VarDimCod17Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Plain Long read and write of column 17, built the same way as VarDimVal16.
        ''' </summary>
        Public Property VarDimVal17() As Long
            Get
                Return GetFieldlong(Me(dt760_103.VarDimVal17Column), dt760_103.VarDimVal17Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_103.VarDimVal17Column), Value, dt760_103.VarDimVal17Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flag overload for column 17. A call such as row.VarDimVal17(False) reaches GetFieldlong
        ''' with False as its third argument.
        ''' </summary>
        Public ReadOnly Property VarDimVal17(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_103.VarDimVal17Column), dt760_103.VarDimVal17Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' String column 18. Its getter and setter differ from column 17 only in the column object
        ''' they index.
        ''' </summary>
        Public Property VarDimCod18() As String
            Get
                Return GetFieldString(Me(dt760_103.VarDimCod18Column), dt760_103.VarDimCod18Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_103.VarDimCod18Column), Value, dt760_103.VarDimCod18Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Long column 18. Renaming or removing VarDimVal18Column in dt760_103 breaks both this
        ''' property and its flag overload.
        ''' </summary>
        Public Property VarDimVal18() As Long
            Get
                Return GetFieldlong(Me(dt760_103.VarDimVal18Column), dt760_103.VarDimVal18Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_103.VarDimVal18Column), Value, dt760_103.VarDimVal18Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only flag overload for column 18, forwarding bolNegative unchanged.
        ''' </summary>
        Public ReadOnly Property VarDimVal18(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_103.VarDimVal18Column), dt760_103.VarDimVal18Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' String column 19, read through GetFieldString and written through SetField with the
        ''' cell, value and name.
        ''' </summary>
        Public Property VarDimCod19() As String
            Get
                Return GetFieldString(Me(dt760_103.VarDimCod19Column), dt760_103.VarDimCod19Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_103.VarDimCod19Column), Value, dt760_103.VarDimCod19Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Long column 19. Reads return whatever GetFieldlong produces from the cell, so the
        ''' property itself imposes no range beyond the Long type.
        ''' </summary>
        Public Property VarDimVal19() As Long
            Get
                Return GetFieldlong(Me(dt760_103.VarDimVal19Column), dt760_103.VarDimVal19Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_103.VarDimVal19Column), Value, dt760_103.VarDimVal19Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flag overload for column 19. Like the others, it has no Set block.
        ''' </summary>
        Public ReadOnly Property VarDimVal19(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_103.VarDimVal19Column), dt760_103.VarDimVal19Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' String column 20. Each accessor indexes the row twice in effect, once for the value and
        ''' once through ColumnName for the label.
        ''' </summary>
        Public Property VarDimCod20() As String
            Get
                Return GetFieldString(Me(dt760_103.VarDimCod20Column), dt760_103.VarDimCod20Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_103.VarDimCod20Column), Value, dt760_103.VarDimCod20Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Long column 20, same read and write path as the other Long columns.
        ''' </summary>
        Public Property VarDimVal20() As Long
            Get
                Return GetFieldlong(Me(dt760_103.VarDimVal20Column), dt760_103.VarDimVal20Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_103.VarDimVal20Column), Value, dt760_103.VarDimVal20Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flag overload for column 20.
        ''' </summary>
        Public ReadOnly Property VarDimVal20(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_103.VarDimVal20Column), dt760_103.VarDimVal20Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' String column 21.
        ''' </summary>
        Public Property VarDimCod21() As String
            Get
                Return GetFieldString(Me(dt760_103.VarDimCod21Column), dt760_103.VarDimCod21Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_103.VarDimCod21Column), Value, dt760_103.VarDimCod21Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Long column 21. A setter call such as row.VarDimVal21 = 0 still goes through SetField
        ''' with the prior cell value, rather than writing the cell directly.
        ''' </summary>
        Public Property VarDimVal21() As Long
            Get
                Return GetFieldlong(Me(dt760_103.VarDimVal21Column), dt760_103.VarDimVal21Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_103.VarDimVal21Column), Value, dt760_103.VarDimVal21Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flag overload for column 21.
        ''' </summary>
        Public ReadOnly Property VarDimVal21(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_103.VarDimVal21Column), dt760_103.VarDimVal21Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' String column 22.
        ''' </summary>
        Public Property VarDimCod22() As String
            Get
                Return GetFieldString(Me(dt760_103.VarDimCod22Column), dt760_103.VarDimCod22Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_103.VarDimCod22Column), Value, dt760_103.VarDimCod22Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Long column 22.
        ''' </summary>
        Public Property VarDimVal22() As Long
            Get
                Return GetFieldlong(Me(dt760_103.VarDimVal22Column), dt760_103.VarDimVal22Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_103.VarDimVal22Column), Value, dt760_103.VarDimVal22Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flag overload for column 22, passing bolNegative through unchanged.
        ''' </summary>
        Public ReadOnly Property VarDimVal22(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_103.VarDimVal22Column), dt760_103.VarDimVal22Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' String column 23.
        ''' </summary>
        Public Property VarDimCod23() As String
            Get
                Return GetFieldString(Me(dt760_103.VarDimCod23Column), dt760_103.VarDimCod23Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_103.VarDimCod23Column), Value, dt760_103.VarDimCod23Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Long column 23.
        ''' </summary>
        Public Property VarDimVal23() As Long
            Get
                Return GetFieldlong(Me(dt760_103.VarDimVal23Column), dt760_103.VarDimVal23Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_103.VarDimVal23Column), Value, dt760_103.VarDimVal23Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flag overload for column 23.
        ''' </summary>
        Public ReadOnly Property VarDimVal23(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_103.VarDimVal23Column), dt760_103.VarDimVal23Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' String column 24.
        ''' </summary>
        Public Property VarDimCod24() As String
            Get
                Return GetFieldString(Me(dt760_103.VarDimCod24Column), dt760_103.VarDimCod24Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_103.VarDimCod24Column), Value, dt760_103.VarDimCod24Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Long column 24.
        ''' </summary>
        Public Property VarDimVal24() As Long
            Get
                Return GetFieldlong(Me(dt760_103.VarDimVal24Column), dt760_103.VarDimVal24Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_103.VarDimVal24Column), Value, dt760_103.VarDimVal24Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flag overload for column 24.
        ''' </summary>
        Public ReadOnly Property VarDimVal24(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_103.VarDimVal24Column), dt760_103.VarDimVal24Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' String column 25.
        ''' </summary>
        Public Property VarDimCod25() As String
            Get
                Return GetFieldString(Me(dt760_103.VarDimCod25Column), dt760_103.VarDimCod25Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_103.VarDimCod25Column), Value, dt760_103.VarDimCod25Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Long column 25.
        ''' </summary>
        Public Property VarDimVal25() As Long
            Get
                Return GetFieldlong(Me(dt760_103.VarDimVal25Column), dt760_103.VarDimVal25Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_103.VarDimVal25Column), Value, dt760_103.VarDimVal25Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flag overload for column 25.
        ''' </summary>
        Public ReadOnly Property VarDimVal25(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_103.VarDimVal25Column), dt760_103.VarDimVal25Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' String column 26.
        ''' </summary>
        Public Property VarDimCod26() As String
            Get
                Return GetFieldString(Me(dt760_103.VarDimCod26Column), dt760_103.VarDimCod26Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_103.VarDimCod26Column), Value, dt760_103.VarDimCod26Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Long column 26.
        ''' </summary>
        Public Property VarDimVal26() As Long
            Get
                Return GetFieldlong(Me(dt760_103.VarDimVal26Column), dt760_103.VarDimVal26Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_103.VarDimVal26Column), Value, dt760_103.VarDimVal26Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flag overload for column 26.
        ''' </summary>
        Public ReadOnly Property VarDimVal26(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_103.VarDimVal26Column), dt760_103.VarDimVal26Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' String column 27, the last pair in this class. Adding a further index means copying the
        ''' String, Long and flag members together, each pointing at its own dt760_103 column.
        ''' </summary>
        Public Property VarDimCod27() As String
            Get
                Return GetFieldString(Me(dt760_103.VarDimCod27Column), dt760_103.VarDimCod27Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_103.VarDimCod27Column), Value, dt760_103.VarDimCod27Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Long column 27, read and written through the same helpers as every earlier Long column.
        ''' </summary>
        Public Property VarDimVal27() As Long
            Get
                Return GetFieldlong(Me(dt760_103.VarDimVal27Column), dt760_103.VarDimVal27Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_103.VarDimVal27Column), Value, dt760_103.VarDimVal27Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Last flag overload. As with the others, the Boolean reaches GetFieldlong unchanged, and
        ''' this property adds no logic of its own.
        ''' </summary>
        Public ReadOnly Property VarDimVal27(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_103.VarDimVal27Column), dt760_103.VarDimVal27Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class


End Class
