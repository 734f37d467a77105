' Adds typed Long accessors to the row type of the ds760_225 data set, one pair for each column of
' the dt760_225 table it uses. Each read calls GetFieldlong with the cell's current content, the
' column's name and a flag. Each write calls SetField with the cell's current content, the new
' value and the column name, so no property here assigns a cell directly. The parameterless form
' of each column is read/write and passes False as the flag, while a read-only overload of the
' same name lets the caller choose the flag. The properties share no state beyond the row's own
' cells, so they can be called in any order.
Partial Public Class ds760_225
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_225Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' TotErog and SezI_TotErog are different columns, so setting one leaves the other holding
        ''' whatever it already had.
        ''' </summary>
        Public Property TotErog() As Long
            Get
                ' The getter passes Me(column), the cell content as the row indexer returns it,
                ' together with the column name, so the conversion to Long happens inside
                ' GetFieldlong and not here.
                Return Me.GetFieldlong(Me(dt760_225.TotErogColumn), dt760_225.TotErogColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' SetField gets both the cell's current content and the new Long. The name comes
                ' from the column object rather than a literal, so it stays in step with the
                ' column definition in dt760_225.
                Me.SetField(Me(dt760_225.TotErogColumn), value, dt760_225.TotErogColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Visual Basic lets a property be overloaded by bridator parameter list, which lets this
        ''' coexist with the parameterless TotErog. Callers choose the negative handling per read,
        ''' not per stored value.
        ''' </summary>
        Public ReadOnly Property TotErog(ByVal bolNegative As Boolean) As Long
            Get
                ' Only this overload exposes the flag. Because it is ReadOnly, it cannot be the
                ' target of an assignment: row.TotErog = 5 compiles, but row.TotErog(True) = 5
                ' does not. TotErog(False) returns exactly what the parameterless getter returns,
                ' because both make the same GetFieldlong call.
                Return Me.GetFieldlong(Me(dt760_225.TotErogColumn), dt760_225.TotErogColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The section totals (SezI, SezII, SezIII) are stored as their own columns next to the
        ''' line amounts. Nothing in this row sums the lines, so a total only changes when it is set
        ''' directly, and it can disagree with bridator lines if only they are updated.
        ''' </summary>
        Public Property SezI_Tot() As Long
            Get
                ' The getter reads only SezI_TotColumn. A caller that needs the section total to
                ' match its lines has to work out the sum and assign it through the setter.
                Return Me.GetFieldlong(Me(dt760_225.SezI_TotColumn), dt760_225.SezI_TotColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Writing SezI_Tot does not spread anything into the line columns declared after
                ' it; each column changes only through its own setter.
                Me.SetField(Me(dt760_225.SezI_TotColumn), value, dt760_225.SezI_TotColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SezI_Tot(ByVal bolNegative As Boolean) As Long
            Get
                ' For the same stored value, SezI_Tot(False) and SezI_Tot give the same result,
                ' and only a True flag can make the two forms differ, depending on what
                ' GetFieldlong does with it.
                Return Me.GetFieldlong(Me(dt760_225.SezI_TotColumn), dt760_225.SezI_TotColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SezI_TotErog() As Long
            Get
                ' SezI_TotErog is stored apart from SezI_Tot. Setting SezI_Tot to 100 leaves
                ' SezI_TotErog unchanged, and the reverse holds too.
                Return Me.GetFieldlong(Me(dt760_225.SezI_TotErogColumn), dt760_225.SezI_TotErogColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_225.SezI_TotErogColumn), value, dt760_225.SezI_TotErogColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SezI_TotErog(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_225.SezI_TotErogColumn), dt760_225.SezI_TotErogColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NX7c1() As Long
            Get
                ' NX7c1 and NX7 read separate columns, so writing NX7c1 does not change what NX7
                ' returns.
                Return Me.GetFieldlong(Me(dt760_225.NX7c1Column), dt760_225.NX7c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_225.NX7c1Column), value, dt760_225.NX7c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NX7c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_225.NX7c1Column), dt760_225.NX7c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NX7() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_225.NX7Column), dt760_225.NX7Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_225.NX7Column), value, dt760_225.NX7Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NX7(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_225.NX7Column), dt760_225.NX7Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NX8_DaGN3() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_225.NX8_DaGN3Column), dt760_225.NX8_DaGN3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' NX8_DaGN3 and NX8_DaGC3 are written independently of NX8. Neither setter updates
                ' NX8, and NX8's setter does not split its value between them.
                Me.SetField(Me(dt760_225.NX8_DaGN3Column), value, dt760_225.NX8_DaGN3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NX8_DaGN3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_225.NX8_DaGN3Column), dt760_225.NX8_DaGN3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NX8_DaGC3() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_225.NX8_DaGC3Column), dt760_225.NX8_DaGC3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_225.NX8_DaGC3Column), value, dt760_225.NX8_DaGC3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NX8_DaGC3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_225.NX8_DaGC3Column), dt760_225.NX8_DaGC3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NX8() As Long
            Get
                ' NX8 reads only NX8Column. After setting NX8_DaGN3 = 30 and NX8_DaGC3 = 20, NX8
                ' still returns whatever was last stored in its own column, not 50, unless a
                ' caller sets it to 50.
                Return Me.GetFieldlong(Me(dt760_225.NX8Column), dt760_225.NX8Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_225.NX8Column), value, dt760_225.NX8Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NX8(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_225.NX8Column), dt760_225.NX8Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SezII_Tot() As Long
            Get
                ' Like SezI_Tot, the SezII total is a stored column. Its getter and setter touch
                ' only SezII_TotColumn, never NX14 or the NX15 columns.
                Return Me.GetFieldlong(Me(dt760_225.SezII_TotColumn), dt760_225.SezII_TotColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_225.SezII_TotColumn), value, dt760_225.SezII_TotColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SezII_Tot(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_225.SezII_TotColumn), dt760_225.SezII_TotColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NX14() As Long
            Get
                ' NX14 follows the same read path as every other parameterless getter here:
                ' GetFieldlong with the flag fixed to False.
                Return Me.GetFieldlong(Me(dt760_225.NX14Column), dt760_225.NX14Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_225.NX14Column), value, dt760_225.NX14Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NX14(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_225.NX14Column), dt760_225.NX14Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NX15_DaGN() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_225.NX15_DaGNColumn), dt760_225.NX15_DaGNColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' NX15_DaGN and NX15_DaGC mirror the NX8 pair. Each setter writes only its own
                ' column and leaves NX15 as it was.
                Me.SetField(Me(dt760_225.NX15_DaGNColumn), value, dt760_225.NX15_DaGNColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NX15_DaGN(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_225.NX15_DaGNColumn), dt760_225.NX15_DaGNColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NX15_DaGC() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_225.NX15_DaGCColumn), dt760_225.NX15_DaGCColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_225.NX15_DaGCColumn), value, dt760_225.NX15_DaGCColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NX15_DaGC(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_225.NX15_DaGCColumn), dt760_225.NX15_DaGCColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NX15() As Long
            Get
                ' As with NX8, this returns NX15Column's own content. With NX15_DaGN = 7 and
                ' NX15_DaGC = 3, NX15 still reads its stored value rather than 10.
                Return Me.GetFieldlong(Me(dt760_225.NX15Column), dt760_225.NX15Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_225.NX15Column), value, dt760_225.NX15Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NX15(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_225.NX15Column), dt760_225.NX15Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SezIII_Tot() As Long
            Get
                ' SezIII_Tot is independent of NX21 and the NX22 columns. Changing any of them
                ' leaves this total as last set.
                Return Me.GetFieldlong(Me(dt760_225.SezIII_TotColumn), dt760_225.SezIII_TotColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_225.SezIII_TotColumn), value, dt760_225.SezIII_TotColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SezIII_Tot(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_225.SezIII_TotColumn), dt760_225.SezIII_TotColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NX21() As Long
            Get
                ' NX21 is read and written only through NX21Column, with nothing computed from the
                ' other section columns.
                Return Me.GetFieldlong(Me(dt760_225.NX21Column), dt760_225.NX21Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_225.NX21Column), value, dt760_225.NX21Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NX21(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_225.NX21Column), dt760_225.NX21Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' NX22_DaGN and NX22_DaGC have no combined column in this row. Each is read and written on
        ''' bridator own.
        ''' </summary>
        Public Property NX22_DaGN() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_225.NX22_DaGNColumn), dt760_225.NX22_DaGNColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_225.NX22_DaGNColumn), value, dt760_225.NX22_DaGNColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NX22_DaGN(ByVal bolNegative As Boolean) As Long
            Get
                ' Through this overload, NX22_DaGN can be read with a caller-chosen flag.
                ' Assignment still has to go through the parameterless property above.
                Return Me.GetFieldlong(Me(dt760_225.NX22_DaGNColumn), dt760_225.NX22_DaGNColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NX22_DaGC() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_225.NX22_DaGCColumn), dt760_225.NX22_DaGCColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_225.NX22_DaGCColumn), value, dt760_225.NX22_DaGCColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NX22_DaGC(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_225.NX22_DaGCColumn), dt760_225.NX22_DaGCColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NX22_DaGN_Abruzzo() As Long
            Get
                ' The _Abruzzo columns are separate from NX22_DaGN and NX22_DaGC. Writing
                ' NX22_DaGN_Abruzzo leaves NX22_DaGN unchanged, and no getter in this row adds one
                ' to the other.
                Return Me.GetFieldlong(Me(dt760_225.NX22_DaGN_AbruzzoColumn), dt760_225.NX22_DaGN_AbruzzoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_225.NX22_DaGN_AbruzzoColumn), value, dt760_225.NX22_DaGN_AbruzzoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NX22_DaGN_Abruzzo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_225.NX22_DaGN_AbruzzoColumn), dt760_225.NX22_DaGN_AbruzzoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NX22_DaGC_Abruzzo() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_225.NX22_DaGC_AbruzzoColumn), dt760_225.NX22_DaGC_AbruzzoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The setter sends SetField the cell's prior content and the new value, following
                ' the same pattern as every other setter in this file.
                Me.SetField(Me(dt760_225.NX22_DaGC_AbruzzoColumn), value, dt760_225.NX22_DaGC_AbruzzoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NX22_DaGC_Abruzzo(ByVal bolNegative As Boolean) As Long
            Get
                ' As with every overload in this file, the flag goes to GetFieldlong unchanged, so
                ' its meaning is settled there and not in this row class.
                Return Me.GetFieldlong(Me(dt760_225.NX22_DaGC_AbruzzoColumn), dt760_225.NX22_DaGC_AbruzzoColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
