' Extends the partial dataset class ds760_093 with a typed row class whose properties read and
' write single columns of a row. Each getter first takes the stored cell through the row's default
' indexer, Me(column), using a column object from dt760_093. It then hands that cell and the
' column's name to a helper inherited from DataRowBase: GetFieldlong for the Long columns,
' GetFieldDec for the two Decimal ones. Each setter hands the current cell, the new value and the
' column name to SetField. Most columns also get a read-only overload whose Boolean argument is
' forwarded to the helper in place of the fixed False used by the plain getter.
Imports System

Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class ds760_093
  Inherits DataSetBase
  Partial Public Class _760_093Row
    Inherits DataRowBase

    ''' <summary>
    ''' Read/write access to U141c1 as a Long. The plain property and the Boolean overload share one
    ''' name, so VB chooses between them by whether an argument is given. For example, row.U141c1
    ''' reaches this property and row.U141c1(True) reaches the read-only one below.
    ''' </summary>
    Public Property U141c1() As Long
      Get
        ' The cell is fetched here through Me(column) and passed in together with the column name,
        ' so the helper works on the value already taken from the row. False is the fixed flag for
        ' an ordinary read.
        Return GetFieldlong(Me(dt760_093.U141c1Column), dt760_093.U141c1Column.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        ' Me(column) yields the value currently stored, so SetField receives the existing cell,
        ' the incoming Long and the column name in a single call. How they are compared or stored
        ' is decided in the base class.
        SetField(Me(dt760_093.U141c1Column), value, dt760_093.U141c1Column.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Read-only companion of U141c1 with no setter. The caller's flag reaches GetFieldlong
    ''' unchanged, so U141c1(False) returns exactly what the plain U141c1 getter returns.
    ''' </summary>
    Public ReadOnly Property U141c1(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_093.U141c1Column), dt760_093.U141c1Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' U141c2 through U141c8 repeat the U141c1 layout of getter, setter and flagged overload. Each
    ''' property is bound only to its own column object of dt760_093, so editing one leaves the
    ''' others untouched.
    ''' </summary>
    Public Property U141c2() As Long
      Get
        Return GetFieldlong(Me(dt760_093.U141c2Column), dt760_093.U141c2Column.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me(dt760_093.U141c2Column), value, dt760_093.U141c2Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property U141c2(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_093.U141c2Column), dt760_093.U141c2Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property U141c3() As Long
      Get
        Return GetFieldlong(Me(dt760_093.U141c3Column), dt760_093.U141c3Column.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me(dt760_093.U141c3Column), value, dt760_093.U141c3Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property U141c3(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_093.U141c3Column), dt760_093.U141c3Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property U141c4() As Long
      Get
        Return GetFieldlong(Me(dt760_093.U141c4Column), dt760_093.U141c4Column.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me(dt760_093.U141c4Column), value, dt760_093.U141c4Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property U141c4(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_093.U141c4Column), dt760_093.U141c4Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property U141c5() As Long
      Get
        Return GetFieldlong(Me(dt760_093.U141c5Column), dt760_093.U141c5Column.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me(dt760_093.U141c5Column), value, dt760_093.U141c5Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property U141c5(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_093.U141c5Column), dt760_093.U141c5Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property U141c6() As Long
      Get
        Return GetFieldlong(Me(dt760_093.U141c6Column), dt760_093.U141c6Column.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me(dt760_093.U141c6Column), value, dt760_093.U141c6Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property U141c6(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_093.U141c6Column), dt760_093.U141c6Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property U141c7() As Long
      Get
        Return GetFieldlong(Me(dt760_093.U141c7Column), dt760_093.U141c7Column.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me(dt760_093.U141c7Column), value, dt760_093.U141c7Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property U141c7(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_093.U141c7Column), dt760_093.U141c7Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property U141c8() As Long
      Get
        Return GetFieldlong(Me(dt760_093.U141c8Column), dt760_093.U141c8Column.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me(dt760_093.U141c8Column), value, dt760_093.U141c8Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property U141c8(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_093.U141c8Column), dt760_093.U141c8Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' U152c1 keeps the Long layout, while U152c2 and U152c4 in this group hold Decimal values
    ''' instead.
    ''' </summary>
    Public Property U152c1() As Long
      Get
        Return GetFieldlong(Me(dt760_093.U152c1Column), dt760_093.U152c1Column.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me(dt760_093.U152c1Column), value, dt760_093.U152c1Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property U152c1(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_093.U152c1Column), dt760_093.U152c1Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Decimal column. Reads go through GetFieldDec instead of GetFieldlong, and the setter's value
    ''' is typed Decimal, so SetField is reached with a Decimal argument rather than a Long.
    ''' </summary>
    Public Property U152c2() As Decimal
      Get
        Return GetFieldDec(Me(dt760_093.U152c2Column), dt760_093.U152c2Column.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Me(dt760_093.U152c2Column), value, dt760_093.U152c2Column.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Flagged read for the Decimal column. It has the same return type as the plain property, so
    ''' both forms of U152c2 yield Decimal, and U152c2(False) matches U152c2.
    ''' </summary>
    Public ReadOnly Property U152c2(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dt760_093.U152c2Column), dt760_093.U152c2Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Back to the Long pattern. The helper used in each getter agrees with the property's declared
    ''' type: GetFieldlong for Long, GetFieldDec for Decimal.
    ''' </summary>
    Public Property U152c3() As Long
      Get
        Return GetFieldlong(Me(dt760_093.U152c3Column), dt760_093.U152c3Column.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me(dt760_093.U152c3Column), value, dt760_093.U152c3Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property U152c3(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_093.U152c3Column), dt760_093.U152c3Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Second Decimal column, wired like U152c2: GetFieldDec in both getters and a Decimal value
    ''' passed to SetField.
    ''' </summary>
    Public Property U152c4() As Decimal
      Get
        Return GetFieldDec(Me(dt760_093.U152c4Column), dt760_093.U152c4Column.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Me(dt760_093.U152c4Column), value, dt760_093.U152c4Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property U152c4(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dt760_093.U152c4Column), dt760_093.U152c4Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' The trailing A belongs to the column name itself. U153c2 and U153c2A below are distinct
    ''' properties, each bound to its own column object.
    ''' </summary>
    Public Property U153c1A() As Long
      Get
        Return GetFieldlong(Me(dt760_093.U153c1AColumn), dt760_093.U153c1AColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me(dt760_093.U153c1AColumn), value, dt760_093.U153c1AColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property U153c1A(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_093.U153c1AColumn), dt760_093.U153c1AColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' No U153c1 property without the suffix appears in this class; the numbering continues with
    ''' U153c2 and then its A variant.
    ''' </summary>
    Public Property U153c2() As Long
      Get
        Return GetFieldlong(Me(dt760_093.U153c2Column), dt760_093.U153c2Column.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me(dt760_093.U153c2Column), value, dt760_093.U153c2Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property U153c2(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_093.U153c2Column), dt760_093.U153c2Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Same layout as U153c2 but bound to U153c2AColumn. Writing one of the pair does not touch the
    ''' other's cell.
    ''' </summary>
    Public Property U153c2A() As Long
      Get
        Return GetFieldlong(Me(dt760_093.U153c2AColumn), dt760_093.U153c2AColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me(dt760_093.U153c2AColumn), value, dt760_093.U153c2AColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property U153c2A(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_093.U153c2AColumn), dt760_093.U153c2AColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property U153c3A() As Long
      Get
        Return GetFieldlong(Me(dt760_093.U153c3AColumn), dt760_093.U153c3AColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me(dt760_093.U153c3AColumn), value, dt760_093.U153c3AColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property U153c3A(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_093.U153c3AColumn), dt760_093.U153c3AColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' U153c4 through U153c6 return to plain names and the full Long layout with a flagged
    ''' overload.
    ''' </summary>
    Public Property U153c4() As Long
      Get
        Return GetFieldlong(Me(dt760_093.U153c4Column), dt760_093.U153c4Column.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me(dt760_093.U153c4Column), value, dt760_093.U153c4Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property U153c4(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_093.U153c4Column), dt760_093.U153c4Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property U153c5() As Long
      Get
        Return GetFieldlong(Me(dt760_093.U153c5Column), dt760_093.U153c5Column.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me(dt760_093.U153c5Column), value, dt760_093.U153c5Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property U153c5(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_093.U153c5Column), dt760_093.U153c5Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Last property in this class that also offers the Boolean overload.
    ''' </summary>
    Public Property U153c6() As Long
      Get
        Return GetFieldlong(Me(dt760_093.U153c6Column), dt760_093.U153c6Column.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me(dt760_093.U153c6Column), value, dt760_093.U153c6Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property U153c6(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_093.U153c6Column), dt760_093.U153c6Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' U154c1A has only the read/write form and no Boolean overload. Reads of it through this class
    ''' therefore pass False to GetFieldlong.
    ''' </summary>
    Public Property U154c1A() As Long
      Get
        Return GetFieldlong(Me(dt760_093.U154c1AColumn), dt760_093.U154c1AColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        ' Writes use the same SetField call as every other setter here: current cell, new Long
        ' value and column name.
        SetField(Me(dt760_093.U154c1AColumn), value, dt760_093.U154c1AColumn.ColumnName)
      End Set
    End Property

  End Class ' _760_093Row

End Class ' ds760_093
