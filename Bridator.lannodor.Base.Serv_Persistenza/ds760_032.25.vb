' Typed Decimal accessors for one group of columns on rows of ds760_032, a dataset class extending
' DataSetBase, whose row class _760_032Row extends DataRowBase. Every column gets a read/write
' property, and most also get a read-only overload taking bolNegative. Each getter reads the raw
' cell through the row's default indexer, keyed by a column object taken from dt760_032, and hands
' that cell with the column name to GetFieldDec. Each setter hands the current cell, the new value
' and the name to SetField. Nothing is cached here: every value lives in the row, so every
' accessor for a column sees the same cell.
Imports System.Data.SqlTypes
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_032
  Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

  Partial Public Class _760_032Row
    Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase


    '''<summary>
    '''imp(i) 23
    '''</summary>
    Public Property ImpSos23_Q92Sup_4() As Decimal
      Get
        ' The cell is looked up by column object rather than by name, and the name travels
        ' separately. Whatever the cell holds, DBNull included, reaches GetFieldDec untouched, so
        ' the handling of empty cells and the conversion to Decimal are decided there alone.
        Return GetFieldDec(Me(Me.dt760_032.ImpSos23_Q92Sup_4Column), dt760_032.ImpSos23_Q92Sup_4Column.ColumnName)
      End Get
      Set(ByVal value As Decimal)
        ' Here Me(...) yields the cell's current content, not the column, so SetField receives the
        ' old value, the new value and the name, in that order. Any write to the cell is left to
        ' SetField; this setter never assigns the cell directly.
        SetField(Me(Me.dt760_032.ImpSos23_Q92Sup_4Column), value, dt760_032.ImpSos23_Q92Sup_4Column.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Visual Basic accepts this overload because bridator parameter list differs from the property
    ''' above. It is read-only, so writes always go through the parameterless form. The flag is
    ''' passed on unchanged, and how negative amounts are treated is decided entirely inside
    ''' GetFieldDec.
    ''' </summary>
    Public ReadOnly Property ImpSos23_Q92Sup_4(ByVal bolNegative As Boolean) As Decimal
      Get
        ' The column object and the column name must come from the same column, as in the
        ' parameterless getter above. A mismatch would read one cell while GetFieldDec is told the
        ' name of another.
        Return GetFieldDec(Me(Me.dt760_032.ImpSos23_Q92Sup_4Column), dt760_032.ImpSos23_Q92Sup_4Column.ColumnName, bolNegative)
      End Get
    End Property
    '''<summary>
    '''imp(i) 23
    '''</summary>
    Public Property ImpSos23_Q92Sup_5() As Decimal
      Get
        ' Same shape as ImpSos23_Q92Sup_4, bound to the _5 column. When adding a column, copy a
        ' whole block and rename every column reference in it, because the compiler also accepts a
        ' leftover reference to a neighbouring column.
        Return GetFieldDec(Me(Me.dt760_032.ImpSos23_Q92Sup_5Column), dt760_032.ImpSos23_Q92Sup_5Column.ColumnName)
      End Get
      Set(ByVal value As Decimal)
        ' Example: row.ImpSos23_Q92Sup_5 = 12.5D reaches SetField as (current cell of
        ' ImpSos23_Q92Sup_5Column, 12.5D, that column's ColumnName). The overload below plays no
        ' part in this, since it has no setter.
        SetField(Me(Me.dt760_032.ImpSos23_Q92Sup_5Column), value, dt760_032.ImpSos23_Q92Sup_5Column.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' row.ImpSos23_Q92Sup_5(True) and row.ImpSos23_Q92Sup_5 read the same cell and differ only in
    ''' the flag forwarded to GetFieldDec.
    ''' </summary>
    Public ReadOnly Property ImpSos23_Q92Sup_5(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(Me.dt760_032.ImpSos23_Q92Sup_5Column), dt760_032.ImpSos23_Q92Sup_5Column.ColumnName, bolNegative)
      End Get
    End Property
    '''<summary>
    '''imp(i) 23
    '''</summary>
    Public Property ImpSos23_Q92Sup_6() As Decimal
      Get
        Return GetFieldDec(Me(Me.dt760_032.ImpSos23_Q92Sup_6Column), dt760_032.ImpSos23_Q92Sup_6Column.ColumnName)
      End Get
      Set(ByVal value As Decimal)
        ' Assigning through this setter changes only ImpSos23_Q92Sup_6Column; the Q93Sup columns
        ' that follow are separate cells.
        SetField(Me(Me.dt760_032.ImpSos23_Q92Sup_6Column), value, dt760_032.ImpSos23_Q92Sup_6Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property ImpSos23_Q92Sup_6(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(Me.dt760_032.ImpSos23_Q92Sup_6Column), dt760_032.ImpSos23_Q92Sup_6Column.ColumnName, bolNegative)
      End Get
    End Property
    '''<summary>
    '''imp(i) 23
    '''</summary>
    Public Property ImpSos23_Q93Sup_2() As Decimal
      Get
        ' Start of the Q93Sup run, which goes from _2 to _6, while the Q92Sup run above starts at
        ' _4. Every member keeps the same getter, setter and overload shape.
        Return GetFieldDec(Me(Me.dt760_032.ImpSos23_Q93Sup_2Column), dt760_032.ImpSos23_Q93Sup_2Column.ColumnName)
      End Get
      Set(ByVal value As Decimal)
        SetField(Me(Me.dt760_032.ImpSos23_Q93Sup_2Column), value, dt760_032.ImpSos23_Q93Sup_2Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property ImpSos23_Q93Sup_2(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(Me.dt760_032.ImpSos23_Q93Sup_2Column), dt760_032.ImpSos23_Q93Sup_2Column.ColumnName, bolNegative)
      End Get
    End Property
    '''<summary>
    '''imp(i) 23
    '''</summary>
    Public Property ImpSos23_Q93Sup_3() As Decimal
      Get
        ' Me.dt760_032 and the bare dt760_032 on this line name the same member, so both arguments
        ' come from one column object.
        Return GetFieldDec(Me(Me.dt760_032.ImpSos23_Q93Sup_3Column), dt760_032.ImpSos23_Q93Sup_3Column.ColumnName)
      End Get
      Set(ByVal value As Decimal)
        SetField(Me(Me.dt760_032.ImpSos23_Q93Sup_3Column), value, dt760_032.ImpSos23_Q93Sup_3Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property ImpSos23_Q93Sup_3(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(Me.dt760_032.ImpSos23_Q93Sup_3Column), dt760_032.ImpSos23_Q93Sup_3Column.ColumnName, bolNegative)
      End Get
    End Property
    '''<summary>
    '''imp(i) 23
    '''</summary>
    Public Property ImpSos23_Q93Sup_4() As Decimal
      Get
        Return GetFieldDec(Me(Me.dt760_032.ImpSos23_Q93Sup_4Column), dt760_032.ImpSos23_Q93Sup_4Column.ColumnName)
      End Get
      Set(ByVal value As Decimal)
        SetField(Me(Me.dt760_032.ImpSos23_Q93Sup_4Column), value, dt760_032.ImpSos23_Q93Sup_4Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property ImpSos23_Q93Sup_4(ByVal bolNegative As Boolean) As Decimal
      Get
        ' The flag reaches GetFieldDec as passed, so True and False may give different results for
        ' the same stored amount; the cell itself is unchanged by either read.
        Return GetFieldDec(Me(Me.dt760_032.ImpSos23_Q93Sup_4Column), dt760_032.ImpSos23_Q93Sup_4Column.ColumnName, bolNegative)
      End Get
    End Property
    '''<summary>
    '''imp(i) 23
    '''</summary>
    Public Property ImpSos23_Q93Sup_5() As Decimal
      Get
        Return GetFieldDec(Me(Me.dt760_032.ImpSos23_Q93Sup_5Column), dt760_032.ImpSos23_Q93Sup_5Column.ColumnName)
      End Get
      Set(ByVal value As Decimal)
        SetField(Me(Me.dt760_032.ImpSos23_Q93Sup_5Column), value, dt760_032.ImpSos23_Q93Sup_5Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property ImpSos23_Q93Sup_5(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(Me.dt760_032.ImpSos23_Q93Sup_5Column), dt760_032.ImpSos23_Q93Sup_5Column.ColumnName, bolNegative)
      End Get
    End Property
    '''<summary>
    '''imp(i) 23
    '''</summary>
    Public Property ImpSos23_Q93Sup_6() As Decimal
      Get
        Return GetFieldDec(Me(Me.dt760_032.ImpSos23_Q93Sup_6Column), dt760_032.ImpSos23_Q93Sup_6Column.ColumnName)
      End Get
      Set(ByVal value As Decimal)
        SetField(Me(Me.dt760_032.ImpSos23_Q93Sup_6Column), value, dt760_032.ImpSos23_Q93Sup_6Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property ImpSos23_Q93Sup_6(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(Me.dt760_032.ImpSos23_Q93Sup_6Column), dt760_032.ImpSos23_Q93Sup_6Column.ColumnName, bolNegative)
      End Get
    End Property
    '''<summary>
    '''imp(i) 23
    '''</summary>
    Public Property ImpSos23_MIII_2_2() As Decimal
      Get
        ' ImpSos23_MIII_2_2 and ImpSos23_MIII_2_2_2 are distinct columns with distinct properties.
        ' A wrong suffix therefore compiles and silently binds to the other column instead of
        ' failing.
        Return GetFieldDec(Me(Me.dt760_032.ImpSos23_MIII_2_2Column), dt760_032.ImpSos23_MIII_2_2Column.ColumnName)
      End Get
      Set(ByVal value As Decimal)
        SetField(Me(Me.dt760_032.ImpSos23_MIII_2_2Column), value, dt760_032.ImpSos23_MIII_2_2Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property ImpSos23_MIII_2_2(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(Me.dt760_032.ImpSos23_MIII_2_2Column), dt760_032.ImpSos23_MIII_2_2Column.ColumnName, bolNegative)
      End Get
    End Property
    '''<summary>
    '''imp(i) 23
    '''</summary>
    Public Property ImpSos23_MIII_2_2_2() As Decimal
      Get
        Return GetFieldDec(Me(Me.dt760_032.ImpSos23_MIII_2_2_2Column), dt760_032.ImpSos23_MIII_2_2_2Column.ColumnName)
      End Get
      Set(ByVal value As Decimal)
        SetField(Me(Me.dt760_032.ImpSos23_MIII_2_2_2Column), value, dt760_032.ImpSos23_MIII_2_2_2Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property ImpSos23_MIII_2_2_2(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(Me.dt760_032.ImpSos23_MIII_2_2_2Column), dt760_032.ImpSos23_MIII_2_2_2Column.ColumnName, bolNegative)
      End Get
    End Property
    '''<summary>
    '''imp(i) 23
    '''</summary>
    Public Property ImpSos23_MIII_3_2() As Decimal
      Get
        ' Same accessor shape as the two MIII_2 columns, bound to ImpSos23_MIII_3_2Column.
        Return GetFieldDec(Me(Me.dt760_032.ImpSos23_MIII_3_2Column), dt760_032.ImpSos23_MIII_3_2Column.ColumnName)
      End Get
      Set(ByVal value As Decimal)
        SetField(Me(Me.dt760_032.ImpSos23_MIII_3_2Column), value, dt760_032.ImpSos23_MIII_3_2Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property ImpSos23_MIII_3_2(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(Me.dt760_032.ImpSos23_MIII_3_2Column), dt760_032.ImpSos23_MIII_3_2Column.ColumnName, bolNegative)
      End Get
    End Property
    '''<summary>
    '''imp(i) 23
    '''</summary>
    Public Property TR3IIRataTot_23() As Decimal
      Get
        ' The RataTot_23 columns follow, one each for TR3II, TR3III, TR3IV and TR3V. Their
        ' accessors keep the same shape as the ImpSos23 ones above.
        Return GetFieldDec(Me(Me.dt760_032.TR3IIRataTot_23Column), dt760_032.TR3IIRataTot_23Column.ColumnName)
      End Get
      Set(ByVal value As Decimal)
        SetField(Me(Me.dt760_032.TR3IIRataTot_23Column), value, dt760_032.TR3IIRataTot_23Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property TR3IIRataTot_23(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(Me.dt760_032.TR3IIRataTot_23Column), dt760_032.TR3IIRataTot_23Column.ColumnName, bolNegative)
      End Get
    End Property
    '''<summary>
    '''imp(i) 23
    '''</summary>
    Public Property TR3IIIRataTot_23() As Decimal
      Get
        Return GetFieldDec(Me(Me.dt760_032.TR3IIIRataTot_23Column), dt760_032.TR3IIIRataTot_23Column.ColumnName)
      End Get
      Set(ByVal value As Decimal)
        SetField(Me(Me.dt760_032.TR3IIIRataTot_23Column), value, dt760_032.TR3IIIRataTot_23Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property TR3IIIRataTot_23(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(Me.dt760_032.TR3IIIRataTot_23Column), dt760_032.TR3IIIRataTot_23Column.ColumnName, bolNegative)
      End Get
    End Property
    '''<summary>
    '''imp(i) 23
    '''</summary>
    Public Property TR3IVRataTot_23() As Decimal
      Get
        Return GetFieldDec(Me(Me.dt760_032.TR3IVRataTot_23Column), dt760_032.TR3IVRataTot_23Column.ColumnName)
      End Get
      Set(ByVal value As Decimal)
        SetField(Me(Me.dt760_032.TR3IVRataTot_23Column), value, dt760_032.TR3IVRataTot_23Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property TR3IVRataTot_23(ByVal bolNegative As Boolean) As Decimal
      Get
        ' The overload for TR3IVRataTot_23 reads the same cell as the read/write property just
        ' above it, so a value written there shows up here on the next read.
        Return GetFieldDec(Me(Me.dt760_032.TR3IVRataTot_23Column), dt760_032.TR3IVRataTot_23Column.ColumnName, bolNegative)
      End Get
    End Property
    '''<summary>
    '''imp(i) 23
    '''</summary>
    Public Property TR3VRataTot_23() As Decimal
      Get
        Return GetFieldDec(Me(Me.dt760_032.TR3VRataTot_23Column), dt760_032.TR3VRataTot_23Column.ColumnName)
      End Get
      Set(ByVal value As Decimal)
        SetField(Me(Me.dt760_032.TR3VRataTot_23Column), value, dt760_032.TR3VRataTot_23Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property TR3VRataTot_23(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(Me.dt760_032.TR3VRataTot_23Column), dt760_032.TR3VRataTot_23Column.ColumnName, bolNegative)
      End Get
    End Property
    '''<summary>
    '''imp(i) 23
    '''</summary>
    Public Property TR3IIRataTot_Com_23() As Decimal
      Get
        ' The _Com_23 columns are separate from the plain RataTot_23 ones. Writing
        ' TR3IIRataTot_Com_23 leaves TR3IIRataTot_23 unchanged, since each property touches only
        ' its own column.
        Return GetFieldDec(Me(Me.dt760_032.TR3IIRataTot_Com_23Column), dt760_032.TR3IIRataTot_Com_23Column.ColumnName)
      End Get
      Set(ByVal value As Decimal)
        SetField(Me(Me.dt760_032.TR3IIRataTot_Com_23Column), value, dt760_032.TR3IIRataTot_Com_23Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property TR3IIRataTot_Com_23(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(Me.dt760_032.TR3IIRataTot_Com_23Column), dt760_032.TR3IIRataTot_Com_23Column.ColumnName, bolNegative)
      End Get
    End Property
    '''<summary>
    '''imp(i) 23
    '''</summary>
    Public Property TR3IIIRataTot_Com_23() As Decimal
      Get
        ' Same accessor shape as TR3IIRataTot_Com_23, bound to TR3IIIRataTot_Com_23Column for both
        ' the read here and the write below.
        Return GetFieldDec(Me(Me.dt760_032.TR3IIIRataTot_Com_23Column), dt760_032.TR3IIIRataTot_Com_23Column.ColumnName)
      End Get
      Set(ByVal value As Decimal)
        SetField(Me(Me.dt760_032.TR3IIIRataTot_Com_23Column), value, dt760_032.TR3IIIRataTot_Com_23Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property TR3IIIRataTot_Com_23(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(Me.dt760_032.TR3IIIRataTot_Com_23Column), dt760_032.TR3IIIRataTot_Com_23Column.ColumnName, bolNegative)
      End Get
    End Property
    '''<summary>
    '''imp(i) 23
    '''</summary>
    Public Property TR3IVRataTot_Com_23() As Decimal
      Get
        ' Reads TR3IVRataTot_Com_23Column through the same GetFieldDec path as every other getter
        ' in the row class, using the two-argument form without a flag.
        Return GetFieldDec(Me(Me.dt760_032.TR3IVRataTot_Com_23Column), dt760_032.TR3IVRataTot_Com_23Column.ColumnName)
      End Get
      Set(ByVal value As Decimal)
        ' Like the other setters, this passes the current cell, the new value and the column name
        ' to SetField, and assigns nothing itself.
        SetField(Me(Me.dt760_032.TR3IVRataTot_Com_23Column), value, dt760_032.TR3IVRataTot_Com_23Column.ColumnName)
      End Set
    End Property

  End Class

End Class
