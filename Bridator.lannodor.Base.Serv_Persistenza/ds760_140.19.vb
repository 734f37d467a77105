' Gives typed Int64 access to a run of total columns on the rows of the ds760_140 data set,
' through the nested row class _760_140Row, which extends DataRowBase. Each column gets a
' read/write property and a read-only overload that takes a Boolean. Every accessor hands three
' things to a base-class helper: the row's current cell for that column, the column's name, and
' either the new value or the flag. GetFieldlong does the reading and SetField does the writing.
' The column objects come from dt760_140, so a property and its overload address the same cell. No
' property calls another, and no call order is needed between them.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_140
    Inherits DataSetBase

    Partial Public Class _760_140Row
        Inherits DataRowBase


        ''' <summary>
        ''' This is the read/write entry point for the H9 total, and any write to this cell goes
        ''' through here, because the Boolean overload below has no setter. Each accessor names the
        ''' column twice: once to index the row and once for ColumnName. A new property added to
        ''' this run must keep both references on the same column.
        ''' </summary>
        Public Property Tot_S1_CodH9() As Int64
            Get
                ' The flag is fixed to False here, so a bare Tot_S1_CodH9 and Tot_S1_CodH9(False)
                ' send GetFieldlong the same cell, the same name and the same flag. Both calls
                ' therefore return the same number.
                Return GetFieldlong(Me(dt760_140.Tot_S1_CodH9Column), dt760_140.Tot_S1_CodH9Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' The value arrives as a non-nullable Int64, so this setter never hands Nothing to
                ' SetField. Clearing the cell cannot be done through this property.
                SetField(Me(dt760_140.Tot_S1_CodH9Column), value, dt760_140.Tot_S1_CodH9Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Visual Basic picks between the two forms by their arguments. Tot_S1_CodH9(True) resolves
        ''' to this read-only overload, while a bare Tot_S1_CodH9 resolves to the read/write form
        ''' above.
        ''' </summary>
        Public ReadOnly Property Tot_S1_CodH9(ByVal bolNegative As Boolean) As Int64
            Get
                ' The caller's flag is forwarded unchanged. How the flag shapes the returned
                ' number is decided inside GetFieldlong, not in this class.
                Return GetFieldlong(Me(dt760_140.Tot_S1_CodH9Column), dt760_140.Tot_S1_CodH9Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The I1 total follows the H9 pattern: one cell, read through GetFieldlong and written
        ''' through SetField, with no effect on any other column of the row.
        ''' </summary>
        Public Property Tot_S1_CodI1() As Int64
            Get
                Return GetFieldlong(Me(dt760_140.Tot_S1_CodI1Column), dt760_140.Tot_S1_CodI1Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_140.Tot_S1_CodI1Column), value, dt760_140.Tot_S1_CodI1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Because this overload is read-only, code that takes the flagged reading and then stores
        ''' a result must write it back through the parameterless Tot_S1_CodI1.
        ''' </summary>
        Public ReadOnly Property Tot_S1_CodI1(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_140.Tot_S1_CodI1Column), dt760_140.Tot_S1_CodI1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The I2 total works the same way: reads without an argument use False for the flag, and
        ''' writes replace only this one cell.
        ''' </summary>
        Public Property Tot_S1_CodI2() As Int64
            Get
                Return GetFieldlong(Me(dt760_140.Tot_S1_CodI2Column), dt760_140.Tot_S1_CodI2Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_140.Tot_S1_CodI2Column), value, dt760_140.Tot_S1_CodI2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_CodI2(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_140.Tot_S1_CodI2Column), dt760_140.Tot_S1_CodI2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The getter and setter of the I4 total take their column from dt760_140 in all four
        ''' places. Replacing that column object there therefore moves every one of these accesses
        ''' together.
        ''' </summary>
        Public Property Tot_S1_CodI4() As Int64
            Get
                Return GetFieldlong(Me(dt760_140.Tot_S1_CodI4Column), dt760_140.Tot_S1_CodI4Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_140.Tot_S1_CodI4Column), value, dt760_140.Tot_S1_CodI4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_CodI4(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_140.Tot_S1_CodI4Column), dt760_140.Tot_S1_CodI4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The I5 total uses the same get and set pair. Its overload below differs only in passing
        ''' the caller's flag instead of False.
        ''' </summary>
        Public Property Tot_S1_CodI5() As Int64
            Get
                Return GetFieldlong(Me(dt760_140.Tot_S1_CodI5Column), dt760_140.Tot_S1_CodI5Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_140.Tot_S1_CodI5Column), value, dt760_140.Tot_S1_CodI5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_CodI5(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_140.Tot_S1_CodI5Column), dt760_140.Tot_S1_CodI5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The I7 total is independent of the I5 and I8 cells: a write here changes only the I7
        ''' column.
        ''' </summary>
        Public Property Tot_S1_CodI7() As Int64
            Get
                Return GetFieldlong(Me(dt760_140.Tot_S1_CodI7Column), dt760_140.Tot_S1_CodI7Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_140.Tot_S1_CodI7Column), value, dt760_140.Tot_S1_CodI7Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_CodI7(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_140.Tot_S1_CodI7Column), dt760_140.Tot_S1_CodI7Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The I8 total works like the others. A value assigned here is what a following read of
        ''' Tot_S1_CodI8 passes to GetFieldlong as the current cell.
        ''' </summary>
        Public Property Tot_S1_CodI8() As Int64
            Get
                Return GetFieldlong(Me(dt760_140.Tot_S1_CodI8Column), dt760_140.Tot_S1_CodI8Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_140.Tot_S1_CodI8Column), value, dt760_140.Tot_S1_CodI8Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_CodI8(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_140.Tot_S1_CodI8Column), dt760_140.Tot_S1_CodI8Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_CodI9() As Int64
            Get
                Return GetFieldlong(Me(dt760_140.Tot_S1_CodI9Column), dt760_140.Tot_S1_CodI9Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_140.Tot_S1_CodI9Column), value, dt760_140.Tot_S1_CodI9Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_CodI9(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_140.Tot_S1_CodI9Column), dt760_140.Tot_S1_CodI9Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Start of the L1 to L9 run. Each property here reads and writes only bridator own column,
        ''' so setting one total never updates another. Any cross-field sum must be kept in step
        ''' by the caller.
        ''' </summary>
        Public Property Tot_S1_CodL1() As Int64
            Get
                Return GetFieldlong(Me(dt760_140.Tot_S1_CodL1Column), dt760_140.Tot_S1_CodL1Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_140.Tot_S1_CodL1Column), value, dt760_140.Tot_S1_CodL1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flagged overload for L1 reads the same cell as the property above. Like every
        ''' overload in this class, it has no setter.
        ''' </summary>
        Public ReadOnly Property Tot_S1_CodL1(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_140.Tot_S1_CodL1Column), dt760_140.Tot_S1_CodL1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_CodL2() As Int64
            Get
                Return GetFieldlong(Me(dt760_140.Tot_S1_CodL2Column), dt760_140.Tot_S1_CodL2Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_140.Tot_S1_CodL2Column), value, dt760_140.Tot_S1_CodL2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_CodL2(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_140.Tot_S1_CodL2Column), dt760_140.Tot_S1_CodL2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The L3 total reads through GetFieldlong with False and writes through SetField with this
        ''' column's own name.
        ''' </summary>
        Public Property Tot_S1_CodL3() As Int64
            Get
                Return GetFieldlong(Me(dt760_140.Tot_S1_CodL3Column), dt760_140.Tot_S1_CodL3Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_140.Tot_S1_CodL3Column), value, dt760_140.Tot_S1_CodL3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_CodL3(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_140.Tot_S1_CodL3Column), dt760_140.Tot_S1_CodL3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The L4 total works like its neighbours: storing a value here leaves the L3 and L5 cells
        ''' untouched.
        ''' </summary>
        Public Property Tot_S1_CodL4() As Int64
            Get
                Return GetFieldlong(Me(dt760_140.Tot_S1_CodL4Column), dt760_140.Tot_S1_CodL4Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_140.Tot_S1_CodL4Column), value, dt760_140.Tot_S1_CodL4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_CodL4(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_140.Tot_S1_CodL4Column), dt760_140.Tot_S1_CodL4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_CodL5() As Int64
            Get
                Return GetFieldlong(Me(dt760_140.Tot_S1_CodL5Column), dt760_140.Tot_S1_CodL5Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_140.Tot_S1_CodL5Column), value, dt760_140.Tot_S1_CodL5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_CodL5(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_140.Tot_S1_CodL5Column), dt760_140.Tot_S1_CodL5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The L6 total uses the same pattern. A caller who keeps a sum across the L cells must add
        ''' this value in itself, because nothing here recomputes it.
        ''' </summary>
        Public Property Tot_S1_CodL6() As Int64
            Get
                Return GetFieldlong(Me(dt760_140.Tot_S1_CodL6Column), dt760_140.Tot_S1_CodL6Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_140.Tot_S1_CodL6Column), value, dt760_140.Tot_S1_CodL6Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_CodL6(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_140.Tot_S1_CodL6Column), dt760_140.Tot_S1_CodL6Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_CodL7() As Int64
            Get
                Return GetFieldlong(Me(dt760_140.Tot_S1_CodL7Column), dt760_140.Tot_S1_CodL7Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_140.Tot_S1_CodL7Column), value, dt760_140.Tot_S1_CodL7Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_CodL7(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_140.Tot_S1_CodL7Column), dt760_140.Tot_S1_CodL7Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The L8 total has a get and set that touch only the L8 column.
        ''' </summary>
        Public Property Tot_S1_CodL8() As Int64
            Get
                Return GetFieldlong(Me(dt760_140.Tot_S1_CodL8Column), dt760_140.Tot_S1_CodL8Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_140.Tot_S1_CodL8Column), value, dt760_140.Tot_S1_CodL8Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_CodL8(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_140.Tot_S1_CodL8Column), dt760_140.Tot_S1_CodL8Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The L9 total closes the L1 to L9 run. Its setter, like the others, accepts any Int64,
        ''' including negative numbers and zero, with no range check in this class.
        ''' </summary>
        Public Property Tot_S1_CodL9() As Int64
            Get
                Return GetFieldlong(Me(dt760_140.Tot_S1_CodL9Column), dt760_140.Tot_S1_CodL9Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_140.Tot_S1_CodL9Column), value, dt760_140.Tot_S1_CodL9Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_CodL9(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_140.Tot_S1_CodL9Column), dt760_140.Tot_S1_CodL9Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The M1 total sits outside the L run but keeps the same one-column read and write pattern
        ''' through GetFieldlong and SetField.
        ''' </summary>
        Public Property Tot_S1_CodM1() As Int64
            Get
                Return GetFieldlong(Me(dt760_140.Tot_S1_CodM1Column), dt760_140.Tot_S1_CodM1Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_140.Tot_S1_CodM1Column), value, dt760_140.Tot_S1_CodM1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the last overload in the row class. Tot_S1_CodM1(False) and the bare
        ''' Tot_S1_CodM1 produce identical calls to GetFieldlong, so only a True argument can change
        ''' the reading.
        ''' </summary>
        Public ReadOnly Property Tot_S1_CodM1(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_140.Tot_S1_CodM1Column), dt760_140.Tot_S1_CodM1Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
