Imports System
Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class ds760_172
    Inherits DataSetBase

    Partial Public Class _760_172Row
        Inherits DataRowBase

#Region " Property "
        ''' <summary>
        ''' Default accessor for the column. It ends in the same GetFieldlong call as
        ''' Tot_S1_CodG8(False), so reading either one gives the same result.
        ''' </summary>
        Public Property Tot_S1_CodG8() As Long
            Get
                ' The cell value and the column name both come from the same column object, so a
                ' rename of the column in the table needs no change here.
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodG8Column), Me.dt760_172.Tot_S1_CodG8Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter takes no sign flag. A value read through the Boolean overload and
                ' assigned back here is passed on as given, with no inverse step in this accessor.
                Me.SetField(Me(Me.dt760_172.Tot_S1_CodG8Column), Value, Me.dt760_172.Tot_S1_CodG8Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only overload, chosen by bridator Boolean argument, as in Tot_S1_CodG8(True). It has no
        ''' setter, so the flag exists on reads only.
        ''' </summary>
        Public ReadOnly Property Tot_S1_CodG8(ByVal bolNegative As Boolean) As Long
            Get
                ' The caller's flag is forwarded unchanged. This is the only difference from the
                ' plain getter above.
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodG8Column), Me.dt760_172.Tot_S1_CodG8Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Every later column repeats the same pair: a read-write property that passes False and a
        ''' read-only Boolean overload. Adding a column means adding both members and a matching
        ''' column property on the table, since each accessor names that property directly.
        ''' </summary>
        Public Property Tot_S1_CodH1() As Long
            Get
                ' The getter reads the cell through the row's default indexer, keyed by the column
                ' object. It hands that value, the column's name and False to GetFieldlong, so any
                ' conversion of the cell to Long happens in that helper and not here.
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodH1Column), Me.dt760_172.Tot_S1_CodH1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' SetField receives, in order, the cell's current contents read through the
                ' indexer, the new Long, and the column name. Arguments are evaluated before the
                ' call, so the first one reflects the row as it stood when the setter was entered.
                Me.SetField(Me(Me.dt760_172.Tot_S1_CodH1Column), Value, Me.dt760_172.Tot_S1_CodH1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Visual Basic tells this overload from the read-write property by its argument list.
        ''' Tot_S1_CodH1 with no argument reaches the getter above, and Tot_S1_CodH1(x) reaches this
        ''' one. Because it is ReadOnly, an assignment to Tot_S1_CodH1(True) does not compile.
        ''' </summary>
        Public ReadOnly Property Tot_S1_CodH1(ByVal bolNegative As Boolean) As Long
            Get
                ' Both column lookups here are the same two reads of Tot_S1_CodH1Column that the
                ' plain getter makes. Only the third argument can differ, and only when the caller
                ' passes True.
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodH1Column), Me.dt760_172.Tot_S1_CodH1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Each pair is tied to the table only through its typed column property. The names skip
        ''' letters and digits, for example there is no H2, H6 or H7. The order of pairs in this
        ''' region has no effect on the code, but the matching property on dt760_172 must exist.
        ''' </summary>
        Public Property Tot_S1_CodH3() As Long
            Get
                ' dt760_172 is read twice per call, once for the indexer and once for ColumnName.
                ' Both reads must give the same column for the value and the name passed to
                ' GetFieldlong to agree.
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodH3Column), Me.dt760_172.Tot_S1_CodH3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' There is no range check or clamping in this setter. Any Long, including zero and
                ' negatives, goes straight to SetField together with the old cell contents.
                Me.SetField(Me(Me.dt760_172.Tot_S1_CodH3Column), Value, Me.dt760_172.Tot_S1_CodH3Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The parameter is named bolNegative in every overload. A caller that passes it by name,
        ''' as in Tot_S1_CodH3(bolNegative:=True), depends on that name staying the same.
        ''' </summary>
        Public ReadOnly Property Tot_S1_CodH3(ByVal bolNegative As Boolean) As Long
            Get
                ' This getter only reads the row through the indexer and the table's column
                ' property. Any effect of bolNegative on the returned Long comes from
                ' GetFieldlong, not from this accessor.
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodH3Column), Me.dt760_172.Tot_S1_CodH3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Tot_S1_CodH4() As Long
            Get
                ' Passing the column name next to the cell value lets GetFieldlong know which
                ' column the value came from without receiving the column object itself.
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodH4Column), Me.dt760_172.Tot_S1_CodH4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_172.Tot_S1_CodH4Column), Value, Me.dt760_172.Tot_S1_CodH4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodH4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodH4Column), Me.dt760_172.Tot_S1_CodH4Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Tot_S1_CodH5() As Long
            Get
                ' Example: if the Tot_S1_CodH5 cell was set to 250 through the setter below, this
                ' getter passes the stored cell and False to GetFieldlong. Whether 250 comes back
                ' unchanged depends only on SetField and GetFieldlong, since this accessor adds no
                ' arithmetic.
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodH5Column), Me.dt760_172.Tot_S1_CodH5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_172.Tot_S1_CodH5Column), Value, Me.dt760_172.Tot_S1_CodH5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodH5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodH5Column), Me.dt760_172.Tot_S1_CodH5Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Tot_S1_CodH8() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodH8Column), Me.dt760_172.Tot_S1_CodH8Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The H8 setter reaches only Tot_S1_CodH8Column. Assigning here never changes H9
                ' or any other column through this code, because every setter names its own column
                ' property.
                Me.SetField(Me(Me.dt760_172.Tot_S1_CodH8Column), Value, Me.dt760_172.Tot_S1_CodH8Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodH8(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodH8Column), Me.dt760_172.Tot_S1_CodH8Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Tot_S1_CodH9() As Long
            Get
                ' Nothing is cached in the row class. Each read goes back to the indexer, so a
                ' value changed by any other path is seen on the next call.
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodH9Column), Me.dt760_172.Tot_S1_CodH9Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_172.Tot_S1_CodH9Column), Value, Me.dt760_172.Tot_S1_CodH9Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodH9(ByVal bolNegative As Boolean) As Long
            Get
                ' As in every pair, a wrong column property here, such as H8 in place of H9, would
                ' still compile. It would silently read the neighbouring column, so the column
                ' name in both lines of a pair must match the property name.
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodH9Column), Me.dt760_172.Tot_S1_CodH9Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Tot_S1_CodI1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodI1Column), Me.dt760_172.Tot_S1_CodI1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_172.Tot_S1_CodI1Column), Value, Me.dt760_172.Tot_S1_CodI1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodI1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodI1Column), Me.dt760_172.Tot_S1_CodI1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Tot_S1_CodI2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodI2Column), Me.dt760_172.Tot_S1_CodI2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_172.Tot_S1_CodI2Column), Value, Me.dt760_172.Tot_S1_CodI2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodI2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodI2Column), Me.dt760_172.Tot_S1_CodI2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Tot_S1_CodI4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodI4Column), Me.dt760_172.Tot_S1_CodI4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Setting Tot_S1_CodI4 to 0 is passed to SetField like any other value. This
                ' accessor treats zero no differently from a non-zero total.
                Me.SetField(Me(Me.dt760_172.Tot_S1_CodI4Column), Value, Me.dt760_172.Tot_S1_CodI4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodI4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodI4Column), Me.dt760_172.Tot_S1_CodI4Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Tot_S1_CodI5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodI5Column), Me.dt760_172.Tot_S1_CodI5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_172.Tot_S1_CodI5Column), Value, Me.dt760_172.Tot_S1_CodI5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodI5(ByVal bolNegative As Boolean) As Long
            Get
                ' Tot_S1_CodI5(True) and Tot_S1_CodI5(False) differ only in the flag forwarded to
                ' GetFieldlong. Both read the same cell once per call.
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodI5Column), Me.dt760_172.Tot_S1_CodI5Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Tot_S1_CodI7() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodI7Column), Me.dt760_172.Tot_S1_CodI7Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_172.Tot_S1_CodI7Column), Value, Me.dt760_172.Tot_S1_CodI7Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodI7(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodI7Column), Me.dt760_172.Tot_S1_CodI7Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Tot_S1_CodI8() As Long
            Get
                ' The getter's result type is fixed at Long for every column in this region. A
                ' column whose cell holds a value beyond what GetFieldlong can return as Long
                ' would surface in that helper, not here.
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodI8Column), Me.dt760_172.Tot_S1_CodI8Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_172.Tot_S1_CodI8Column), Value, Me.dt760_172.Tot_S1_CodI8Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodI8(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodI8Column), Me.dt760_172.Tot_S1_CodI8Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Tot_S1_CodI9() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodI9Column), Me.dt760_172.Tot_S1_CodI9Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_172.Tot_S1_CodI9Column), Value, Me.dt760_172.Tot_S1_CodI9Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodI9(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodI9Column), Me.dt760_172.Tot_S1_CodI9Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Tot_S1_CodL1() As Long
            Get
                ' The L group starts here with the same read-write and read-only pair. Callers
                ' reach L1 by property name, so renaming the property breaks callers even though
                ' the column name itself is read at run time.
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodL1Column), Me.dt760_172.Tot_S1_CodL1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_172.Tot_S1_CodL1Column), Value, Me.dt760_172.Tot_S1_CodL1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodL1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodL1Column), Me.dt760_172.Tot_S1_CodL1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Tot_S1_CodL2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodL2Column), Me.dt760_172.Tot_S1_CodL2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' For L2, as for the others, the setter's first argument is read before SetField
                ' runs. Swapping it for the column object would change the meaning of what
                ' SetField receives in every pair.
                Me.SetField(Me(Me.dt760_172.Tot_S1_CodL2Column), Value, Me.dt760_172.Tot_S1_CodL2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodL2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodL2Column), Me.dt760_172.Tot_S1_CodL2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Tot_S1_CodL3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodL3Column), Me.dt760_172.Tot_S1_CodL3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_172.Tot_S1_CodL3Column), Value, Me.dt760_172.Tot_S1_CodL3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodL3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodL3Column), Me.dt760_172.Tot_S1_CodL3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Tot_S1_CodL4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodL4Column), Me.dt760_172.Tot_S1_CodL4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The Tot_S1_CodL4 setter is the last writable accessor in the region. Adding a
                ' column after it means adding a new pair after this one, with no other list to
                ' update in this class.
                Me.SetField(Me(Me.dt760_172.Tot_S1_CodL4Column), Value, Me.dt760_172.Tot_S1_CodL4Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The final read-only overload closes the region. The nested row class ends right after
        ''' it, so new pairs belong above the End Region marker.
        ''' </summary>
        Public ReadOnly Property Tot_S1_CodL4(ByVal bolNegative As Boolean) As Long
            Get
                ' The last pair follows the same rule as the first. Any change to how the flag or
                ' the default False is passed has to be made in every pair to keep the columns
                ' consistent.
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodL4Column), Me.dt760_172.Tot_S1_CodL4Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

    End Class

End Class
