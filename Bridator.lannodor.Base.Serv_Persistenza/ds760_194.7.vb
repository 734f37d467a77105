' Exposes a numbered series of Long columns of the dt760_194 table as typed properties on the row
' class nested in ds760_194, in three runs (ME34, ME35, ME36). Most columns get a pair: a
' read/write property that reads through GetFieldlong with the flag fixed at False and writes
' through SetField, and a ReadOnly overload of the same name that lets the caller choose that
' flag. Both paths find the column on the dt760_194 member, pass the cell's current value from the
' row's default indexer, and repeat the column name. Conversion and any checking are left to the
' base-class helpers, not done here. Being Partial, these members join whatever other declarations
' of ds760_194 and _760_194Row the program has.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_194
  Inherits DataSetBase
  Partial Public Class _760_194Row
    Inherits DataRowBase

    ''' <summary>
    ''' The Boolean goes unchanged to GetFieldlong as its third argument, so any effect it has on
    ''' the returned Long is decided by that helper, not by this class. Being ReadOnly, this form
    ''' cannot be assigned: writing row.ME34_EccImpEstc5(True) = x fails to compile.
    ''' </summary>
    Public ReadOnly Property ME34_EccImpEstc5(ByVal bolNegative As Boolean) As Long
      Get
        ' The same column object is used twice, once to fetch the cell value through Me(...) and
        ' once for its ColumnName. The two arguments match only because the same column property
        ' is named in both places.
        Return Me.GetFieldlong(Me(Me.dt760_194.ME34_EccImpEstc5Column), dt760_194.ME34_EccImpEstc5Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' The parameterless form reads exactly like ME34_EccImpEstc6(False), since the getter makes
    ''' the identical call with the flag hard-coded. Callers needing the flag set must use the
    ''' overload below, and assignments can only go through this form.
    ''' </summary>
    Public Property ME34_EccImpEstc6() As Long
      Get
        ' Me.dt760_194 here and the bare dt760_194 in the setter resolve to the same member,
        ' because VB applies Me implicitly.
        Return Me.GetFieldlong(Me(Me.dt760_194.ME34_EccImpEstc6Column), dt760_194.ME34_EccImpEstc6Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        ' SetField receives the column's current cell value first and the new Value second, so the
        ' helper sees both the old and the new contents of this one column.
        Me.SetField(Me(dt760_194.ME34_EccImpEstc6Column), Value, dt760_194.ME34_EccImpEstc6Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' VB tells this apart from the property above by argument count, so row.ME34_EccImpEstc6 and
    ''' row.ME34_EccImpEstc6(False) return the same Long.
    ''' </summary>
    Public ReadOnly Property ME34_EccImpEstc6(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_194.ME34_EccImpEstc6Column), dt760_194.ME34_EccImpEstc6Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Index 7 of the ME34 run keeps the contract of index 6: the flag is False on the plain read,
    ''' and the value is written through SetField against its own dt760_194 column.
    ''' </summary>
    Public Property ME34_EccImpEstc7() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_194.ME34_EccImpEstc7Column), dt760_194.ME34_EccImpEstc7Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(dt760_194.ME34_EccImpEstc7Column), Value, dt760_194.ME34_EccImpEstc7Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property ME34_EccImpEstc7(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_194.ME34_EccImpEstc7Column), dt760_194.ME34_EccImpEstc7Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Index 8 repeats the pattern, and again only the column property changes between getter,
    ''' setter and overload.
    ''' </summary>
    Public Property ME34_EccImpEstc8() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_194.ME34_EccImpEstc8Column), dt760_194.ME34_EccImpEstc8Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(dt760_194.ME34_EccImpEstc8Column), Value, dt760_194.ME34_EccImpEstc8Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Each index is a separate property rather than an array element. Code that picks index 5
    ''' through 9 at runtime must branch or use the column objects on dt760_194 directly.
    ''' </summary>
    Public ReadOnly Property ME34_EccImpEstc8(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_194.ME34_EccImpEstc8Column), dt760_194.ME34_EccImpEstc8Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Index 9 closes the ME34 run with the same read/write and read-only pair.
    ''' </summary>
    Public Property ME34_EccImpEstc9() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_194.ME34_EccImpEstc9Column), dt760_194.ME34_EccImpEstc9Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(dt760_194.ME34_EccImpEstc9Column), Value, dt760_194.ME34_EccImpEstc9Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property ME34_EccImpEstc9(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_194.ME34_EccImpEstc9Column), dt760_194.ME34_EccImpEstc9Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' The ME35 amounts follow the same two-accessor pattern. Each getter and setter names bridator own
    ''' column three times. A copied block with one mismatched column would compile and then
    ''' silently read or write a different amount.
    ''' </summary>
    Public Property ME35_ImpNazResc2() As Long
      Get
        ' A value written by the setter below and read back here goes through SetField and then
        ' GetFieldlong. The round trip returns the same Long only as far as those two helpers
        ' agree on how the cell is stored.
        Return Me.GetFieldlong(Me(Me.dt760_194.ME35_ImpNazResc2Column), dt760_194.ME35_ImpNazResc2Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        ' Value is a Long, so assigning Nothing here gives 0 in VB, and SetField receives 0. This
        ' property cannot put a null into the cell.
        Me.SetField(Me(dt760_194.ME35_ImpNazResc2Column), Value, dt760_194.ME35_ImpNazResc2Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' The flag overload for ME35 index 2 reads the same cell as the property above. With
    ''' bolNegative False the two are interchangeable.
    ''' </summary>
    Public ReadOnly Property ME35_ImpNazResc2(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_194.ME35_ImpNazResc2Column), dt760_194.ME35_ImpNazResc2Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' The ME35 run continues at index 3. Every getter passes the cell value and column name in the
    ''' same order as the ME34 properties.
    ''' </summary>
    Public Property ME35_ImpNazResc3() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_194.ME35_ImpNazResc3Column), dt760_194.ME35_ImpNazResc3Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(dt760_194.ME35_ImpNazResc3Column), Value, dt760_194.ME35_ImpNazResc3Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property ME35_ImpNazResc3(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_194.ME35_ImpNazResc3Column), dt760_194.ME35_ImpNazResc3Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Index 4: the same pairing, with its own ME35 column on dt760_194.
    ''' </summary>
    Public Property ME35_ImpNazResc4() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_194.ME35_ImpNazResc4Column), dt760_194.ME35_ImpNazResc4Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(dt760_194.ME35_ImpNazResc4Column), Value, dt760_194.ME35_ImpNazResc4Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property ME35_ImpNazResc4(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_194.ME35_ImpNazResc4Column), dt760_194.ME35_ImpNazResc4Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property ME35_ImpNazResc5() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_194.ME35_ImpNazResc5Column), dt760_194.ME35_ImpNazResc5Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(dt760_194.ME35_ImpNazResc5Column), Value, dt760_194.ME35_ImpNazResc5Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property ME35_ImpNazResc5(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_194.ME35_ImpNazResc5Column), dt760_194.ME35_ImpNazResc5Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Index 6: as with the others, the getter's value and the flagged overload differ only through
    ''' what GetFieldlong does with the third argument.
    ''' </summary>
    Public Property ME35_ImpNazResc6() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_194.ME35_ImpNazResc6Column), dt760_194.ME35_ImpNazResc6Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(dt760_194.ME35_ImpNazResc6Column), Value, dt760_194.ME35_ImpNazResc6Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property ME35_ImpNazResc6(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_194.ME35_ImpNazResc6Column), dt760_194.ME35_ImpNazResc6Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property ME35_ImpNazResc7() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_194.ME35_ImpNazResc7Column), dt760_194.ME35_ImpNazResc7Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(dt760_194.ME35_ImpNazResc7Column), Value, dt760_194.ME35_ImpNazResc7Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property ME35_ImpNazResc7(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_194.ME35_ImpNazResc7Column), dt760_194.ME35_ImpNazResc7Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Index 8 of ME35: the setter writes only its own column, and no other column in the series is
    ''' touched.
    ''' </summary>
    Public Property ME35_ImpNazResc8() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_194.ME35_ImpNazResc8Column), dt760_194.ME35_ImpNazResc8Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(dt760_194.ME35_ImpNazResc8Column), Value, dt760_194.ME35_ImpNazResc8Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property ME35_ImpNazResc8(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_194.ME35_ImpNazResc8Column), dt760_194.ME35_ImpNazResc8Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Index 9 ends the ME35 run. Its overload follows at the next property.
    ''' </summary>
    Public Property ME35_ImpNazResc9() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_194.ME35_ImpNazResc9Column), dt760_194.ME35_ImpNazResc9Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(dt760_194.ME35_ImpNazResc9Column), Value, dt760_194.ME35_ImpNazResc9Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property ME35_ImpNazResc9(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_194.ME35_ImpNazResc9Column), dt760_194.ME35_ImpNazResc9Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' ME36 starts a third run at index 2. It has the same read/write property plus read-only
    ''' overload, and the flag is fixed at False in the plain getter.
    ''' </summary>
    Public Property ME36_ImpEstResc2() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_194.ME36_ImpEstResc2Column), dt760_194.ME36_ImpEstResc2Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(dt760_194.ME36_ImpEstResc2Column), Value, dt760_194.ME36_ImpEstResc2Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Passing True here forwards True to GetFieldlong. The stored cell is untouched, because this
    ''' path only reads.
    ''' </summary>
    Public ReadOnly Property ME36_ImpEstResc2(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_194.ME36_ImpEstResc2Column), dt760_194.ME36_ImpEstResc2Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Index 3 of ME36 keeps the same column-lookup pattern through dt760_194.
    ''' </summary>
    Public Property ME36_ImpEstResc3() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_194.ME36_ImpEstResc3Column), dt760_194.ME36_ImpEstResc3Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(dt760_194.ME36_ImpEstResc3Column), Value, dt760_194.ME36_ImpEstResc3Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property ME36_ImpEstResc3(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_194.ME36_ImpEstResc3Column), dt760_194.ME36_ImpEstResc3Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property ME36_ImpEstResc4() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_194.ME36_ImpEstResc4Column), dt760_194.ME36_ImpEstResc4Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(dt760_194.ME36_ImpEstResc4Column), Value, dt760_194.ME36_ImpEstResc4Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property ME36_ImpEstResc4(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_194.ME36_ImpEstResc4Column), dt760_194.ME36_ImpEstResc4Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Index 5: each of the three references inside the getter, setter and overload names
    ''' ME36_ImpEstResc5Column.
    ''' </summary>
    Public Property ME36_ImpEstResc5() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_194.ME36_ImpEstResc5Column), dt760_194.ME36_ImpEstResc5Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(dt760_194.ME36_ImpEstResc5Column), Value, dt760_194.ME36_ImpEstResc5Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property ME36_ImpEstResc5(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_194.ME36_ImpEstResc5Column), dt760_194.ME36_ImpEstResc5Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Index 6 follows unchanged. Reads pass False, and writes pass old value, new value and column
    ''' name to SetField.
    ''' </summary>
    Public Property ME36_ImpEstResc6() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_194.ME36_ImpEstResc6Column), dt760_194.ME36_ImpEstResc6Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(dt760_194.ME36_ImpEstResc6Column), Value, dt760_194.ME36_ImpEstResc6Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property ME36_ImpEstResc6(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_194.ME36_ImpEstResc6Column), dt760_194.ME36_ImpEstResc6Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Index 7 of ME36 is the last property in this row class. Reading it is equivalent to a
    ''' GetFieldlong call with the flag False.
    ''' </summary>
    Public Property ME36_ImpEstResc7() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_194.ME36_ImpEstResc7Column), dt760_194.ME36_ImpEstResc7Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        ' As in every setter here, the column is looked up without the Me. prefix, which VB treats
        ' as the same dt760_194 member the getter uses.
        Me.SetField(Me(dt760_194.ME36_ImpEstResc7Column), Value, dt760_194.ME36_ImpEstResc7Column.ColumnName)
      End Set
    End Property

  End Class

End Class
