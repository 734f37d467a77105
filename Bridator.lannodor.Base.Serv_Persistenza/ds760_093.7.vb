' Exposes the numeric fields of a typed dataset row as Long properties. The nested row class
' _760_093Row, derived from DataRowBase, maps each property to one column object taken from
' dt760_093. The getter reads the row's cell for that column through Me(column) and hands it,
' together with the column name, to GetFieldlong. The setter passes the same cell, the new value
' and the name to SetField. Each field also has a read-only overload taking bolNegative, which
' differs from the plain getter only in forwarding that flag instead of False. No property reads
' or writes another, so calls can come in any order.
Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class ds760_093
    Inherits DataSetBase

    Partial Public Class _760_093Row
        Inherits DataRowBase
    ''' <summary>
    ''' Read/write view of the U33Int column. The getter always sends False as the last argument, so
    ''' it matches U33Int(False) exactly. A caller can get the other behaviour only through the
    ''' read-only overload below.
    ''' </summary>
    Public Property U33Int() As Long
    Get
        ' Two things go to GetFieldlong: the raw cell from the row's default indexer and the
        ' column's name. If a column is renamed in dt760_093, both follow automatically, because
        ' neither is written out as text here.
        Return Me.GetFieldlong(Me(dt760_093.U33IntColumn), dt760_093.U33IntColumn.ColumnName, False)
    End Get
    Set(ByVal Value As Long)
        ' The setter hands the cell, the value and the name to SetField and does not assign
        ' through Me(column) directly. A replacement that wrote the cell itself would skip
        ' whatever SetField adds on top of a plain assignment.
        SetField(Me(dt760_093.U33IntColumn), Value, dt760_093.U33IntColumn.ColumnName)
    End Set
    End Property
    ''' <summary>
    ''' Overload keyed on the Boolean argument. Writing U33Int with no argument resolves to the
    ''' read/write property, while U33Int(True) resolves here. Because this overload is ReadOnly,
    ''' assigning to U33Int(True) does not compile.
    ''' </summary>
    Public ReadOnly Property U33Int(ByVal bolNegative As Boolean) As Long
    Get
        ' Identical to the plain getter except that the caller's flag replaces the fixed False.
        ' Both must keep naming the same column, or the two reads of one field would disagree.
        Return Me.GetFieldlong(Me(dt760_093.U33IntColumn), dt760_093.U33IntColumn.ColumnName, bolNegative)
    End Get
    End Property
    ''' <summary>
    ''' Cap counterpart of U33Int. It reads and writes a separate column, and nothing here keeps it
    ''' in step with the Int value.
    ''' </summary>
    Public Property U33Cap() As Long
    Get
        Return Me.GetFieldlong(Me(dt760_093.U33CapColumn), dt760_093.U33CapColumn.ColumnName, False)
    End Get
    Set(ByVal Value As Long)
        SetField(Me(dt760_093.U33CapColumn), Value, dt760_093.U33CapColumn.ColumnName)
    End Set
    End Property
    ''' <summary>
    ''' The bolNegative form of U33Cap follows the same pattern as U33Int(bolNegative).
    ''' </summary>
    Public ReadOnly Property U33Cap(ByVal bolNegative As Boolean) As Long
    Get
        Return Me.GetFieldlong(Me(dt760_093.U33CapColumn), dt760_093.U33CapColumn.ColumnName, bolNegative)
    End Get
    End Property
    ''' <summary>
    ''' U34 repeats the U33 Int/Cap layout on its own pair of columns.
    ''' </summary>
    Public Property U34Int() As Long
    Get
        Return Me.GetFieldlong(Me(dt760_093.U34IntColumn), dt760_093.U34IntColumn.ColumnName, False)
    End Get
    Set(ByVal Value As Long)
        SetField(Me(dt760_093.U34IntColumn), Value, dt760_093.U34IntColumn.ColumnName)
    End Set
    End Property
    ''' <summary>
    ''' When adding a field, copy all three accessors together: getter, setter and this flagged
    ''' overload. A missing overload would leave that field readable only with False.
    ''' </summary>
    Public ReadOnly Property U34Int(ByVal bolNegative As Boolean) As Long
    Get
        Return Me.GetFieldlong(Me(dt760_093.U34IntColumn), dt760_093.U34IntColumn.ColumnName, bolNegative)
    End Get
    End Property
    Public Property U34Cap() As Long
    Get
        Return Me.GetFieldlong(Me(dt760_093.U34CapColumn), dt760_093.U34CapColumn.ColumnName, False)
    End Get
    Set(ByVal Value As Long)
        SetField(Me(dt760_093.U34CapColumn), Value, dt760_093.U34CapColumn.ColumnName)
    End Set
    End Property
    Public ReadOnly Property U34Cap(ByVal bolNegative As Boolean) As Long
    Get
        Return Me.GetFieldlong(Me(dt760_093.U34CapColumn), dt760_093.U34CapColumn.ColumnName, bolNegative)
    End Get
    End Property
    ''' <summary>
    ''' U35Int and U35Cap close the run of plain numbered Int/Cap pairs before the U36 section.
    ''' </summary>
    Public Property U35Int() As Long
    Get
        Return Me.GetFieldlong(Me(dt760_093.U35IntColumn), dt760_093.U35IntColumn.ColumnName, False)
    End Get
    Set(ByVal Value As Long)
        SetField(Me(dt760_093.U35IntColumn), Value, dt760_093.U35IntColumn.ColumnName)
    End Set
    End Property
    Public ReadOnly Property U35Int(ByVal bolNegative As Boolean) As Long
    Get
        Return Me.GetFieldlong(Me(dt760_093.U35IntColumn), dt760_093.U35IntColumn.ColumnName, bolNegative)
    End Get
    End Property
    ''' <summary>
    ''' Setter and getter must both name U35CapColumn. If one is copied from another property and
    ''' left unchanged, a written value would not be the one read back.
    ''' </summary>
    Public Property U35Cap() As Long
    Get
        Return Me.GetFieldlong(Me(dt760_093.U35CapColumn), dt760_093.U35CapColumn.ColumnName, False)
    End Get
    Set(ByVal Value As Long)
        SetField(Me(dt760_093.U35CapColumn), Value, dt760_093.U35CapColumn.ColumnName)
    End Set
    End Property
    Public ReadOnly Property U35Cap(ByVal bolNegative As Boolean) As Long
    Get
        Return Me.GetFieldlong(Me(dt760_093.U35CapColumn), dt760_093.U35CapColumn.ColumnName, bolNegative)
    End Get
    End Property
    ''' <summary>
    ''' The U36 section holds several Int/Cap pairs, one per suffix, plus the Trasf pair. Each pair
    ''' uses bridator own columns, and writing one never changes another.
    ''' </summary>
    Public Property U36CreTrIntTN() As Long
    Get
        ' The TN, GNGC and PN suffixes each select a distinct dt760_093 column. Only the column
        ' reference changes between these blocks.
        Return Me.GetFieldlong(Me(dt760_093.U36CreTrIntTNColumn), dt760_093.U36CreTrIntTNColumn.ColumnName, False)
    End Get
    Set(ByVal Value As Long)
        SetField(Me(dt760_093.U36CreTrIntTNColumn), Value, dt760_093.U36CreTrIntTNColumn.ColumnName)
    End Set
    End Property
    ''' <summary>
    ''' Like every flagged overload in this class, this one passes bolNegative through unchanged and
    ''' does no sign handling of its own.
    ''' </summary>
    Public ReadOnly Property U36CreTrIntTN(ByVal bolNegative As Boolean) As Long
    Get
        Return Me.GetFieldlong(Me(dt760_093.U36CreTrIntTNColumn), dt760_093.U36CreTrIntTNColumn.ColumnName, bolNegative)
    End Get
    End Property
    ''' <summary>
    ''' The Cap member of the TN pair. It is stored apart from U36CreTrIntTN.
    ''' </summary>
    Public Property U36CreTrCapTN() As Long
    Get
        Return Me.GetFieldlong(Me(dt760_093.U36CreTrCapTNColumn), dt760_093.U36CreTrCapTNColumn.ColumnName, False)
    End Get
    Set(ByVal Value As Long)
        SetField(Me(dt760_093.U36CreTrCapTNColumn), Value, dt760_093.U36CreTrCapTNColumn.ColumnName)
    End Set
    End Property
    Public ReadOnly Property U36CreTrCapTN(ByVal bolNegative As Boolean) As Long
    Get
        Return Me.GetFieldlong(Me(dt760_093.U36CreTrCapTNColumn), dt760_093.U36CreTrCapTNColumn.ColumnName, bolNegative)
    End Get
    End Property
    ''' <summary>
    ''' GNGC pair. It is structured exactly like the TN pair above, with its own Int and Cap
    ''' columns.
    ''' </summary>
    Public Property U36CreTrIntGNGC() As Long
    Get
        Return Me.GetFieldlong(Me(dt760_093.U36CreTrIntGNGCColumn), dt760_093.U36CreTrIntGNGCColumn.ColumnName, False)
    End Get
    Set(ByVal Value As Long)
        SetField(Me(dt760_093.U36CreTrIntGNGCColumn), Value, dt760_093.U36CreTrIntGNGCColumn.ColumnName)
    End Set
    End Property
    Public ReadOnly Property U36CreTrIntGNGC(ByVal bolNegative As Boolean) As Long
    Get
        Return Me.GetFieldlong(Me(dt760_093.U36CreTrIntGNGCColumn), dt760_093.U36CreTrIntGNGCColumn.ColumnName, bolNegative)
    End Get
    End Property
    Public Property U36CreTrCapGNGC() As Long
    Get
        Return Me.GetFieldlong(Me(dt760_093.U36CreTrCapGNGCColumn), dt760_093.U36CreTrCapGNGCColumn.ColumnName, False)
    End Get
    Set(ByVal Value As Long)
        SetField(Me(dt760_093.U36CreTrCapGNGCColumn), Value, dt760_093.U36CreTrCapGNGCColumn.ColumnName)
    End Set
    End Property
    Public ReadOnly Property U36CreTrCapGNGC(ByVal bolNegative As Boolean) As Long
    Get
        Return Me.GetFieldlong(Me(dt760_093.U36CreTrCapGNGCColumn), dt760_093.U36CreTrCapGNGCColumn.ColumnName, bolNegative)
    End Get
    End Property
    ''' <summary>
    ''' PN pair. Extending U36 with another suffix means adding a matching Int and Cap block with
    ''' new column references.
    ''' </summary>
    Public Property U36CreTrIntPN() As Long
    Get
        Return Me.GetFieldlong(Me(dt760_093.U36CreTrIntPNColumn), dt760_093.U36CreTrIntPNColumn.ColumnName, False)
    End Get
    Set(ByVal Value As Long)
        SetField(Me(dt760_093.U36CreTrIntPNColumn), Value, dt760_093.U36CreTrIntPNColumn.ColumnName)
    End Set
    End Property
    Public ReadOnly Property U36CreTrIntPN(ByVal bolNegative As Boolean) As Long
    Get
        Return Me.GetFieldlong(Me(dt760_093.U36CreTrIntPNColumn), dt760_093.U36CreTrIntPNColumn.ColumnName, bolNegative)
    End Get
    End Property
    Public Property U36CreTrCapPN() As Long
    Get
        Return Me.GetFieldlong(Me(dt760_093.U36CreTrCapPNColumn), dt760_093.U36CreTrCapPNColumn.ColumnName, False)
    End Get
    Set(ByVal Value As Long)
        SetField(Me(dt760_093.U36CreTrCapPNColumn), Value, dt760_093.U36CreTrCapPNColumn.ColumnName)
    End Set
    End Property
    Public ReadOnly Property U36CreTrCapPN(ByVal bolNegative As Boolean) As Long
    Get
        Return Me.GetFieldlong(Me(dt760_093.U36CreTrCapPNColumn), dt760_093.U36CreTrCapPNColumn.ColumnName, bolNegative)
    End Get
    End Property
    ''' <summary>
    ''' The Trasf pair uses a different name pattern (CreTrasf rather than CreTr plus a suffix), but
    ''' its accessors are built the same way.
    ''' </summary>
    Public Property U36CreTrasfInt() As Long
    Get
        Return Me.GetFieldlong(Me(dt760_093.U36CreTrasfIntColumn), dt760_093.U36CreTrasfIntColumn.ColumnName, False)
    End Get
    Set(ByVal Value As Long)
        SetField(Me(dt760_093.U36CreTrasfIntColumn), Value, dt760_093.U36CreTrasfIntColumn.ColumnName)
    End Set
    End Property
    Public ReadOnly Property U36CreTrasfInt(ByVal bolNegative As Boolean) As Long
    Get
        Return Me.GetFieldlong(Me(dt760_093.U36CreTrasfIntColumn), dt760_093.U36CreTrasfIntColumn.ColumnName, bolNegative)
    End Get
    End Property
    Public Property U36CreTrasfCap() As Long
    Get
        Return Me.GetFieldlong(Me(dt760_093.U36CreTrasfCapColumn), dt760_093.U36CreTrasfCapColumn.ColumnName, False)
    End Get
    Set(ByVal Value As Long)
        SetField(Me(dt760_093.U36CreTrasfCapColumn), Value, dt760_093.U36CreTrasfCapColumn.ColumnName)
    End Set
    End Property
    Public ReadOnly Property U36CreTrasfCap(ByVal bolNegative As Boolean) As Long
    Get
        Return Me.GetFieldlong(Me(dt760_093.U36CreTrasfCapColumn), dt760_093.U36CreTrasfCapColumn.ColumnName, bolNegative)
    End Get
    End Property
    ''' <summary>
    ''' U37Int and U37Cap are the base amounts of U37. The DiCuiF24 pair further down sits beside
    ''' them.
    ''' </summary>
    Public Property U37Int() As Long
    Get
        Return Me.GetFieldlong(Me(dt760_093.U37IntColumn), dt760_093.U37IntColumn.ColumnName, False)
    End Get
    Set(ByVal Value As Long)
        SetField(Me(dt760_093.U37IntColumn), Value, dt760_093.U37IntColumn.ColumnName)
    End Set
    End Property
    Public ReadOnly Property U37Int(ByVal bolNegative As Boolean) As Long
    Get
        Return Me.GetFieldlong(Me(dt760_093.U37IntColumn), dt760_093.U37IntColumn.ColumnName, bolNegative)
    End Get
    End Property
    Public Property U37Cap() As Long
    Get
        Return Me.GetFieldlong(Me(dt760_093.U37CapColumn), dt760_093.U37CapColumn.ColumnName, False)
    End Get
    Set(ByVal Value As Long)
        SetField(Me(dt760_093.U37CapColumn), Value, dt760_093.U37CapColumn.ColumnName)
    End Set
    End Property
    Public ReadOnly Property U37Cap(ByVal bolNegative As Boolean) As Long
    Get
        Return Me.GetFieldlong(Me(dt760_093.U37CapColumn), dt760_093.U37CapColumn.ColumnName, bolNegative)
    End Get
    End Property
    ''' <summary>
    ''' The DiCuiF24 pair has bridator own columns. Nothing in this class derives these amounts from
    ''' U37Int and U37Cap or checks them against those values.
    ''' </summary>
    Public Property U37DiCuiF24Int() As Long
    Get
        ' The flag is fixed at False here as in every plain getter, so reading U37DiCuiF24Int
        ' equals reading U37DiCuiF24Int(False).
        Return Me.GetFieldlong(Me(dt760_093.U37DiCuiF24IntColumn), dt760_093.U37DiCuiF24IntColumn.ColumnName, False)
    End Get
    Set(ByVal Value As Long)
        SetField(Me(dt760_093.U37DiCuiF24IntColumn), Value, dt760_093.U37DiCuiF24IntColumn.ColumnName)
    End Set
    End Property
    Public ReadOnly Property U37DiCuiF24Int(ByVal bolNegative As Boolean) As Long
    Get
        Return Me.GetFieldlong(Me(dt760_093.U37DiCuiF24IntColumn), dt760_093.U37DiCuiF24IntColumn.ColumnName, bolNegative)
    End Get
    End Property
    ''' <summary>
    ''' Cap half of the DiCuiF24 pair. Its setter writes only U37DiCuiF24CapColumn.
    ''' </summary>
    Public Property U37DiCuiF24Cap() As Long
    Get
        Return Me.GetFieldlong(Me(dt760_093.U37DiCuiF24CapColumn), dt760_093.U37DiCuiF24CapColumn.ColumnName, False)
    End Get
    Set(ByVal Value As Long)
        SetField(Me(dt760_093.U37DiCuiF24CapColumn), Value, dt760_093.U37DiCuiF24CapColumn.ColumnName)
    End Set
    End Property
    Public ReadOnly Property U37DiCuiF24Cap(ByVal bolNegative As Boolean) As Long
    Get
        Return Me.GetFieldlong(Me(dt760_093.U37DiCuiF24CapColumn), dt760_093.U37DiCuiF24CapColumn.ColumnName, bolNegative)
    End Get
    End Property
    ''' <summary>
    ''' U100c1 is the only field in this class without an Int/Cap partner. It still follows the
    ''' getter, setter and overload pattern.
    ''' </summary>
    Public Property U100c1() As Long
    Get
        Return Me.GetFieldlong(Me(dt760_093.U100c1Column), dt760_093.U100c1Column.ColumnName, False)
    End Get
    Set(ByVal Value As Long)
        SetField(Me(dt760_093.U100c1Column), Value, dt760_093.U100c1Column.ColumnName)
    End Set
    End Property
    ''' <summary>
    ''' Last flagged overload. Like the others, it goes through GetFieldlong with the caller's
    ''' bolNegative.
    ''' </summary>
    Public ReadOnly Property U100c1(ByVal bolNegative As Boolean) As Long
    Get
        Return Me.GetFieldlong(Me(dt760_093.U100c1Column), dt760_093.U100c1Column.ColumnName, bolNegative)
    End Get
    End Property
    End Class

End Class
