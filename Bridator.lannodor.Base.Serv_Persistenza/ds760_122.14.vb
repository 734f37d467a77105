' Exposes typed Long properties over the cells of a row nested in the ds760_122 dataset class, one
' pair per column for eighteen columns: Tot_S1_CodC3 to C9, D1 to D8 and E1 to E3. Each read/write
' property reads through GetFieldlong with a False flag and writes through SetField. Its read-only
' overload passes a caller-chosen bolNegative flag instead. Every call resolves the cell with the
' column object from dt760_122. The row keeps no fields of its own, so all values stay in the
' row's cells, and no property depends on another or on the order of calls.
Imports Bridator.Framework

Partial Public Class ds760_122
  Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
  Partial Public Class _760_122Row
    Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
    ''' <summary>
    ''' The parameterless getter always passes False, so reading Tot_S1_CodC3 gives the same result
    ''' as reading Tot_S1_CodC3(False). Callers that need the other behaviour must use the overload.
    ''' </summary>
    Public Property Tot_S1_CodC3() As Long
      Get
        ' The column object picks the cell, and bridator ColumnName is passed as a separate argument.
        ' Both must come from the same column, or the helper receives a name that does not belong
        ' to the value it was given.
        Return Me.GetFieldlong(Me(dt760_122.Tot_S1_CodC3Column), dt760_122.Tot_S1_CodC3Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        ' The write uses the same column for both the cell and the name. A round trip such as
        ' setting 5 and reading back returns 5 only if SetField and GetFieldlong treat the stored
        ' cell the same way, since this class adds no conversion.
        Me.SetField(Me(dt760_122.Tot_S1_CodC3Column), Value, dt760_122.Tot_S1_CodC3Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Visual Basic tells this property apart from the parameterless one only by its argument list.
    ''' It has no setter, so every write to the column goes through the read/write form above.
    ''' </summary>
    Public ReadOnly Property Tot_S1_CodC3(ByVal bolNegative As Boolean) As Long
      Get
        ' The flag goes to GetFieldlong unchanged. This class applies no sign logic of bridator own, so
        ' for the same stored value the two getters differ only in what the helper does with
        ' bolNegative.
        Return Me.GetFieldlong(Me(dt760_122.Tot_S1_CodC3Column), dt760_122.Tot_S1_CodC3Column.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Tot_S1_CodC4 repeats the C3 pattern. Renaming or retyping its column means changing all five
    ''' references to Tot_S1_CodC4Column in this pair together.
    ''' </summary>
    Public Property Tot_S1_CodC4() As Long
      Get
        Return Me.GetFieldlong(Me(dt760_122.Tot_S1_CodC4Column), dt760_122.Tot_S1_CodC4Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        ' Value is already a Long when it reaches SetField, so any range checking or null handling
        ' for this column happens inside the helper, not here.
        Me.SetField(Me(dt760_122.Tot_S1_CodC4Column), Value, dt760_122.Tot_S1_CodC4Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Passing True here and False to the plain getter is the only difference between the two reads
    ''' of Tot_S1_CodC4.
    ''' </summary>
    Public ReadOnly Property Tot_S1_CodC4(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(dt760_122.Tot_S1_CodC4Column), dt760_122.Tot_S1_CodC4Column.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Tot_S1_CodC5 follows the same pair structure. Adding a new column in this style needs this
    ''' getter/setter, the flag overload, and a matching column member on dt760_122.
    ''' </summary>
    Public Property Tot_S1_CodC5() As Long
      Get
        Return Me.GetFieldlong(Me(dt760_122.Tot_S1_CodC5Column), dt760_122.Tot_S1_CodC5Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(dt760_122.Tot_S1_CodC5Column), Value, dt760_122.Tot_S1_CodC5Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' The overload reads the same cell as the getter above, so the two never disagree about which
    ''' column they use.
    ''' </summary>
    Public ReadOnly Property Tot_S1_CodC5(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(dt760_122.Tot_S1_CodC5Column), dt760_122.Tot_S1_CodC5Column.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Tot_S1_CodC6 resolves its cell on every access, with no cached value. A change made to the
    ''' row by any other code is seen on the next read.
    ''' </summary>
    Public Property Tot_S1_CodC6() As Long
      Get
        Return Me.GetFieldlong(Me(dt760_122.Tot_S1_CodC6Column), dt760_122.Tot_S1_CodC6Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(dt760_122.Tot_S1_CodC6Column), Value, dt760_122.Tot_S1_CodC6Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property Tot_S1_CodC6(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(dt760_122.Tot_S1_CodC6Column), dt760_122.Tot_S1_CodC6Column.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' For Tot_S1_CodC7 the getter and setter each pass ColumnName, so copying this block for a new
    ''' column needs every column reference replaced, not just the property name.
    ''' </summary>
    Public Property Tot_S1_CodC7() As Long
      Get
        Return Me.GetFieldlong(Me(dt760_122.Tot_S1_CodC7Column), dt760_122.Tot_S1_CodC7Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(dt760_122.Tot_S1_CodC7Column), Value, dt760_122.Tot_S1_CodC7Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property Tot_S1_CodC7(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(dt760_122.Tot_S1_CodC7Column), dt760_122.Tot_S1_CodC7Column.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Tot_S1_CodC8 is handled exactly like the other C columns. No property here checks or
    ''' combines values across columns.
    ''' </summary>
    Public Property Tot_S1_CodC8() As Long
      Get
        Return Me.GetFieldlong(Me(dt760_122.Tot_S1_CodC8Column), dt760_122.Tot_S1_CodC8Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(dt760_122.Tot_S1_CodC8Column), Value, dt760_122.Tot_S1_CodC8Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property Tot_S1_CodC8(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(dt760_122.Tot_S1_CodC8Column), dt760_122.Tot_S1_CodC8Column.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Tot_S1_CodC9 is the last of the C group. The grouping only affects the order of declaration,
    ''' and no code depends on that order.
    ''' </summary>
    Public Property Tot_S1_CodC9() As Long
      Get
        Return Me.GetFieldlong(Me(dt760_122.Tot_S1_CodC9Column), dt760_122.Tot_S1_CodC9Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(dt760_122.Tot_S1_CodC9Column), Value, dt760_122.Tot_S1_CodC9Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property Tot_S1_CodC9(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(dt760_122.Tot_S1_CodC9Column), dt760_122.Tot_S1_CodC9Column.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Tot_S1_CodD1 starts the D group with the same read/write and read-only pair, bound to
    ''' Tot_S1_CodD1Column.
    ''' </summary>
    Public Property Tot_S1_CodD1() As Long
      Get
        Return Me.GetFieldlong(Me(dt760_122.Tot_S1_CodD1Column), dt760_122.Tot_S1_CodD1Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(dt760_122.Tot_S1_CodD1Column), Value, dt760_122.Tot_S1_CodD1Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property Tot_S1_CodD1(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(dt760_122.Tot_S1_CodD1Column), dt760_122.Tot_S1_CodD1Column.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Tot_S1_CodD2 shares its name between two overloads. Code that uses named access by string
    ''' would have to choose between them, while direct calls pick one by argument count.
    ''' </summary>
    Public Property Tot_S1_CodD2() As Long
      Get
        Return Me.GetFieldlong(Me(dt760_122.Tot_S1_CodD2Column), dt760_122.Tot_S1_CodD2Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(dt760_122.Tot_S1_CodD2Column), Value, dt760_122.Tot_S1_CodD2Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property Tot_S1_CodD2(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(dt760_122.Tot_S1_CodD2Column), dt760_122.Tot_S1_CodD2Column.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Tot_S1_CodD3 passes False in its getter. This matches every other parameterless getter in
    ''' the class, so none of them differs in default flag.
    ''' </summary>
    Public Property Tot_S1_CodD3() As Long
      Get
        Return Me.GetFieldlong(Me(dt760_122.Tot_S1_CodD3Column), dt760_122.Tot_S1_CodD3Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(dt760_122.Tot_S1_CodD3Column), Value, dt760_122.Tot_S1_CodD3Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property Tot_S1_CodD3(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(dt760_122.Tot_S1_CodD3Column), dt760_122.Tot_S1_CodD3Column.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Tot_S1_CodD4 writes through SetField with the cell taken from the same indexer the getter
    ''' uses. A mismatched column here would read one cell and write another.
    ''' </summary>
    Public Property Tot_S1_CodD4() As Long
      Get
        Return Me.GetFieldlong(Me(dt760_122.Tot_S1_CodD4Column), dt760_122.Tot_S1_CodD4Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(dt760_122.Tot_S1_CodD4Column), Value, dt760_122.Tot_S1_CodD4Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property Tot_S1_CodD4(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(dt760_122.Tot_S1_CodD4Column), dt760_122.Tot_S1_CodD4Column.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Tot_S1_CodD5 exposes the stored value as Long in both directions. Any narrowing or widening
    ''' to the column's real type is left to the helpers.
    ''' </summary>
    Public Property Tot_S1_CodD5() As Long
      Get
        Return Me.GetFieldlong(Me(dt760_122.Tot_S1_CodD5Column), dt760_122.Tot_S1_CodD5Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(dt760_122.Tot_S1_CodD5Column), Value, dt760_122.Tot_S1_CodD5Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property Tot_S1_CodD5(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(dt760_122.Tot_S1_CodD5Column), dt760_122.Tot_S1_CodD5Column.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Tot_S1_CodD6 follows the identical three-call pattern: one GetFieldlong with False, one
    ''' SetField, and one GetFieldlong with the caller's flag.
    ''' </summary>
    Public Property Tot_S1_CodD6() As Long
      Get
        Return Me.GetFieldlong(Me(dt760_122.Tot_S1_CodD6Column), dt760_122.Tot_S1_CodD6Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(dt760_122.Tot_S1_CodD6Column), Value, dt760_122.Tot_S1_CodD6Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property Tot_S1_CodD6(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(dt760_122.Tot_S1_CodD6Column), dt760_122.Tot_S1_CodD6Column.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Tot_S1_CodD7 keeps the rule that the column object and its ColumnName must come from the
    ''' same dt760_122 member.
    ''' </summary>
    Public Property Tot_S1_CodD7() As Long
      Get
        Return Me.GetFieldlong(Me(dt760_122.Tot_S1_CodD7Column), dt760_122.Tot_S1_CodD7Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(dt760_122.Tot_S1_CodD7Column), Value, dt760_122.Tot_S1_CodD7Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property Tot_S1_CodD7(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(dt760_122.Tot_S1_CodD7Column), dt760_122.Tot_S1_CodD7Column.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Tot_S1_CodD8 closes the D group of eight columns, D1 through D8.
    ''' </summary>
    Public Property Tot_S1_CodD8() As Long
      Get
        Return Me.GetFieldlong(Me(dt760_122.Tot_S1_CodD8Column), dt760_122.Tot_S1_CodD8Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(dt760_122.Tot_S1_CodD8Column), Value, dt760_122.Tot_S1_CodD8Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property Tot_S1_CodD8(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(dt760_122.Tot_S1_CodD8Column), dt760_122.Tot_S1_CodD8Column.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Tot_S1_CodE1 starts the last group of three. It is built the same way, so changes to the
    ''' shared helpers affect it exactly as they affect the C and D columns.
    ''' </summary>
    Public Property Tot_S1_CodE1() As Long
      Get
        Return Me.GetFieldlong(Me(dt760_122.Tot_S1_CodE1Column), dt760_122.Tot_S1_CodE1Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(dt760_122.Tot_S1_CodE1Column), Value, dt760_122.Tot_S1_CodE1Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property Tot_S1_CodE1(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(dt760_122.Tot_S1_CodE1Column), dt760_122.Tot_S1_CodE1Column.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Tot_S1_CodE2 reads with False by default and writes without any flag, since SetField
    ''' receives no sign argument.
    ''' </summary>
    Public Property Tot_S1_CodE2() As Long
      Get
        Return Me.GetFieldlong(Me(dt760_122.Tot_S1_CodE2Column), dt760_122.Tot_S1_CodE2Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(dt760_122.Tot_S1_CodE2Column), Value, dt760_122.Tot_S1_CodE2Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property Tot_S1_CodE2(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(dt760_122.Tot_S1_CodE2Column), dt760_122.Tot_S1_CodE2Column.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Tot_S1_CodE3 is the final column pair. Together with the others it gives eighteen read/write
    ''' properties and eighteen read-only overloads.
    ''' </summary>
    Public Property Tot_S1_CodE3() As Long
      Get
        Return Me.GetFieldlong(Me(dt760_122.Tot_S1_CodE3Column), dt760_122.Tot_S1_CodE3Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(dt760_122.Tot_S1_CodE3Column), Value, dt760_122.Tot_S1_CodE3Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' As with every overload in this row, the flag is forwarded unchanged, and the result depends
    ''' only on the stored cell and how GetFieldlong applies bolNegative.
    ''' </summary>
    Public ReadOnly Property Tot_S1_CodE3(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(dt760_122.Tot_S1_CodE3Column), dt760_122.Tot_S1_CodE3Column.ColumnName, bolNegative)
      End Get
    End Property
  End Class

End Class
