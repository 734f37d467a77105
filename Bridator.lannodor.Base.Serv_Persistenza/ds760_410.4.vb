' Exposes the cells of one typed data row as thirty String properties: an O16Opz group of
' twenty-one and an O17Rev group of nine. Each property is bound to its own column object on the
' table reached through dt760_410. Reads go through GetFieldString and writes go through SetField,
' both inherited from DataRowBase, so any conversion or change handling lives in that base rather
' than here. The properties share no state beyond the row's own cells, and they can be read or set
' in any order. Each accessor resolves its column at call time, so dt760_410 and its column
' objects must be available before any property is touched.
Partial Public Class ds760_410
  Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
  Partial Public Class _760_410Row
    Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

#Region " Property "

    ''' <summary>
    ''' Each property takes bridator column from the typed column object and reads the name from
    ''' ColumnName instead of a literal. If a column is renamed in the table, the name passed to the
    ''' base class follows it, and the getter and setter stay aligned. All the O16Opz properties
    ''' repeat this shape with only the country suffix changing, so a change to one accessor pattern
    ''' has to be made in every one of them.
    ''' </summary>
    Public Property O16OpzFr() As String
      Get
        ' The getter passes the raw cell to GetFieldString along with the column name. ADO.NET
        ' returns DBNull.Value for a null cell, so GetFieldString decides how a null becomes text.
        ' Every property in this row follows that one rule, and no getter here handles null on bridator
        ' own.
        Return GetFieldString(Me(Me.dt760_410.O16OpzFrColumn), Me.dt760_410.O16OpzFrColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        ' The setter hands SetField three things: the cell's current value, the new text and the
        ' column name. This property never assigns the cell itself, so any write, null handling or
        ' change tracking happens inside SetField.
        SetField(Me(Me.dt760_410.O16OpzFrColumn), Value, Me.dt760_410.O16OpzFrColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' O16OpzIe follows the same getter and setter pattern as O16OpzFr, and only the column object
    ''' differs, so the two never touch the same cell.
    ''' </summary>
    Public Property O16OpzIe() As String
      Get
        ' Reading through the DataRow indexer with a DataColumn throws before GetFieldString is
        ' reached if the row has been deleted or if the column belongs to another table.
        Return GetFieldString(Me(Me.dt760_410.O16OpzIeColumn), Me.dt760_410.O16OpzIeColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        ' A Nothing value goes to SetField unchanged, so whether it ends up as DBNull in the row
        ' is decided there and not in this setter.
        SetField(Me(Me.dt760_410.O16OpzIeColumn), Value, Me.dt760_410.O16OpzIeColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' The column is looked up through dt760_410 on every call and is never cached in the row, so
    ''' each access uses whatever column object the table exposes at that moment.
    ''' </summary>
    Public Property O16OpzLu() As String
      Get
        ' The column property is read twice per call, once to index the cell and once for its
        ' name, and the two agree as long as it returns the same column object both times.
        Return GetFieldString(Me(Me.dt760_410.O16OpzLuColumn), Me.dt760_410.O16OpzLuColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dt760_410.O16OpzLuColumn), Value, Me.dt760_410.O16OpzLuColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' The Nl suffix also appears in the O17Rev group below, but O16OpzNl and O17RevNl are bound to
    ''' separate columns and hold separate values.
    ''' </summary>
    Public Property O16OpzNl() As String
      Get
        Return GetFieldString(Me(Me.dt760_410.O16OpzNlColumn), Me.dt760_410.O16OpzNlColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dt760_410.O16OpzNlColumn), Value, Me.dt760_410.O16OpzNlColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' For example, setting O16OpzPt to "X" calls SetField with the current Pt cell, "X" and
    ''' O16OpzPtColumn.ColumnName, and reading it back passes the stored cell to GetFieldString.
    ''' </summary>
    Public Property O16OpzPt() As String
      Get
        Return GetFieldString(Me(Me.dt760_410.O16OpzPtColumn), Me.dt760_410.O16OpzPtColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dt760_410.O16OpzPtColumn), Value, Me.dt760_410.O16OpzPtColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' The order of these blocks does not have to match the column order in the table, because
    ''' every lookup is by column object and not by position.
    ''' </summary>
    Public Property O16OpzAt() As String
      Get
        Return GetFieldString(Me(Me.dt760_410.O16OpzAtColumn), Me.dt760_410.O16OpzAtColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dt760_410.O16OpzAtColumn), Value, Me.dt760_410.O16OpzAtColumn.ColumnName)
      End Set
    End Property

    Public Property O16OpzFi() As String
      Get
        Return GetFieldString(Me(Me.dt760_410.O16OpzFiColumn), Me.dt760_410.O16OpzFiColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dt760_410.O16OpzFiColumn), Value, Me.dt760_410.O16OpzFiColumn.ColumnName)
      End Set
    End Property

    Public Property O16OpzSe() As String
      Get
        Return GetFieldString(Me(Me.dt760_410.O16OpzSeColumn), Me.dt760_410.O16OpzSeColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dt760_410.O16OpzSeColumn), Value, Me.dt760_410.O16OpzSeColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' No accessor here checks length or content, so any limit on the text would have to come from
    ''' the column definition or from SetField.
    ''' </summary>
    Public Property O16OpzCy() As String
      Get
        Return GetFieldString(Me(Me.dt760_410.O16OpzCyColumn), Me.dt760_410.O16OpzCyColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dt760_410.O16OpzCyColumn), Value, Me.dt760_410.O16OpzCyColumn.ColumnName)
      End Set
    End Property

    Public Property O16OpzEe() As String
      Get
        Return GetFieldString(Me(Me.dt760_410.O16OpzEeColumn), Me.dt760_410.O16OpzEeColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dt760_410.O16OpzEeColumn), Value, Me.dt760_410.O16OpzEeColumn.ColumnName)
      End Set
    End Property

    Public Property O16OpzLv() As String
      Get
        Return GetFieldString(Me(Me.dt760_410.O16OpzLvColumn), Me.dt760_410.O16OpzLvColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dt760_410.O16OpzLvColumn), Value, Me.dt760_410.O16OpzLvColumn.ColumnName)
      End Set
    End Property

    Public Property O16OpzLt() As String
      Get
        Return GetFieldString(Me(Me.dt760_410.O16OpzLtColumn), Me.dt760_410.O16OpzLtColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        ' Lt and Lv differ by one letter, and each property names its column object explicitly, so
        ' a slip between them would still compile and read the other cell.
        SetField(Me(Me.dt760_410.O16OpzLtColumn), Value, Me.dt760_410.O16OpzLtColumn.ColumnName)
      End Set
    End Property

    Public Property O16OpzMt() As String
      Get
        Return GetFieldString(Me(Me.dt760_410.O16OpzMtColumn), Me.dt760_410.O16OpzMtColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dt760_410.O16OpzMtColumn), Value, Me.dt760_410.O16OpzMtColumn.ColumnName)
      End Set
    End Property

    Public Property O16OpzPl() As String
      Get
        Return GetFieldString(Me(Me.dt760_410.O16OpzPlColumn), Me.dt760_410.O16OpzPlColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dt760_410.O16OpzPlColumn), Value, Me.dt760_410.O16OpzPlColumn.ColumnName)
      End Set
    End Property

    Public Property O16OpzCz() As String
      Get
        Return GetFieldString(Me(Me.dt760_410.O16OpzCzColumn), Me.dt760_410.O16OpzCzColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dt760_410.O16OpzCzColumn), Value, Me.dt760_410.O16OpzCzColumn.ColumnName)
      End Set
    End Property

    Public Property O16OpzSk() As String
      Get
        Return GetFieldString(Me(Me.dt760_410.O16OpzSkColumn), Me.dt760_410.O16OpzSkColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dt760_410.O16OpzSkColumn), Value, Me.dt760_410.O16OpzSkColumn.ColumnName)
      End Set
    End Property

    Public Property O16OpzSi() As String
      Get
        Return GetFieldString(Me(Me.dt760_410.O16OpzSiColumn), Me.dt760_410.O16OpzSiColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dt760_410.O16OpzSiColumn), Value, Me.dt760_410.O16OpzSiColumn.ColumnName)
      End Set
    End Property

    Public Property O16OpzHu() As String
      Get
        Return GetFieldString(Me(Me.dt760_410.O16OpzHuColumn), Me.dt760_410.O16OpzHuColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dt760_410.O16OpzHuColumn), Value, Me.dt760_410.O16OpzHuColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' BG, RO and HR use upper-case suffixes while the rest are mixed case. VB names are
    ''' case-insensitive and the cell is found by column object, so this casing does not change
    ''' which column is read.
    ''' </summary>
    Public Property O16OpzBG() As String
      Get
        Return GetFieldString(Me(Me.dt760_410.O16OpzBGColumn), Me.dt760_410.O16OpzBGColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dt760_410.O16OpzBGColumn), Value, Me.dt760_410.O16OpzBGColumn.ColumnName)
      End Set
    End Property

    Public Property O16OpzRO() As String
      Get
        Return GetFieldString(Me(Me.dt760_410.O16OpzROColumn), Me.dt760_410.O16OpzROColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dt760_410.O16OpzROColumn), Value, Me.dt760_410.O16OpzROColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' O16OpzHR closes the O16Opz group. A new column in this group needs both a property here and
    ''' a matching column object on the table, since each accessor depends on both.
    ''' </summary>
    Public Property O16OpzHR() As String
      Get
        Return GetFieldString(Me(Me.dt760_410.O16OpzHRColumn), Me.dt760_410.O16OpzHRColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dt760_410.O16OpzHRColumn), Value, Me.dt760_410.O16OpzHRColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' The O17Rev group starts here and also exposes bridator flag columns as String. This class never
    ''' converts them to Boolean, so callers must compare the stored text themselves and agree on
    ''' the values that count as set.
    ''' </summary>
    Public Property O17RevBe() As String
      Get
        ' A caller testing this flag compares against whatever GetFieldString returns, including
        ' for a null cell, and never against DBNull directly.
        Return GetFieldString(Me(Me.dt760_410.O17RevBeColumn), Me.dt760_410.O17RevBeColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        ' The caller's text is passed on as given, and nothing here normalises case or whitespace,
        ' so writers using different spellings of the same flag store different values.
        SetField(Me(Me.dt760_410.O17RevBeColumn), Value, Me.dt760_410.O17RevBeColumn.ColumnName)
      End Set
    End Property

    Public Property O17RevDe() As String
      Get
        Return GetFieldString(Me(Me.dt760_410.O17RevDeColumn), Me.dt760_410.O17RevDeColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dt760_410.O17RevDeColumn), Value, Me.dt760_410.O17RevDeColumn.ColumnName)
      End Set
    End Property

    Public Property O17RevDk() As String
      Get
        Return GetFieldString(Me(Me.dt760_410.O17RevDkColumn), Me.dt760_410.O17RevDkColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dt760_410.O17RevDkColumn), Value, Me.dt760_410.O17RevDkColumn.ColumnName)
      End Set
    End Property

    Public Property O17RevEl() As String
      Get
        Return GetFieldString(Me(Me.dt760_410.O17RevElColumn), Me.dt760_410.O17RevElColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dt760_410.O17RevElColumn), Value, Me.dt760_410.O17RevElColumn.ColumnName)
      End Set
    End Property

    Public Property O17RevEs() As String
      Get
        Return GetFieldString(Me(Me.dt760_410.O17RevEsColumn), Me.dt760_410.O17RevEsColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dt760_410.O17RevEsColumn), Value, Me.dt760_410.O17RevEsColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' O17RevFr and O16OpzFr share a suffix but not a column, so code that copies values between
    ''' the two groups has to map each property explicitly.
    ''' </summary>
    Public Property O17RevFr() As String
      Get
        Return GetFieldString(Me(Me.dt760_410.O17RevFrColumn), Me.dt760_410.O17RevFrColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dt760_410.O17RevFrColumn), Value, Me.dt760_410.O17RevFrColumn.ColumnName)
      End Set
    End Property

    Public Property O17RevIe() As String
      Get
        Return GetFieldString(Me(Me.dt760_410.O17RevIeColumn), Me.dt760_410.O17RevIeColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dt760_410.O17RevIeColumn), Value, Me.dt760_410.O17RevIeColumn.ColumnName)
      End Set
    End Property

    Public Property O17RevLu() As String
      Get
        Return GetFieldString(Me(Me.dt760_410.O17RevLuColumn), Me.dt760_410.O17RevLuColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dt760_410.O17RevLuColumn), Value, Me.dt760_410.O17RevLuColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' The two groups cover different suffix sets. Be, De, Dk, El and Es appear only in O17Rev, and
    ''' most O16Opz suffixes have no O17Rev counterpart.
    ''' </summary>
    Public Property O17RevNl() As String
      Get
        Return GetFieldString(Me(Me.dt760_410.O17RevNlColumn), Me.dt760_410.O17RevNlColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        ' As with every setter here, the row changes only through SetField, so any effect on the
        ' row's state follows from what SetField does with the old value, the new value and the
        ' column name.
        SetField(Me(Me.dt760_410.O17RevNlColumn), Value, Me.dt760_410.O17RevNlColumn.ColumnName)
      End Set
    End Property

#End Region

  End Class

End Class
