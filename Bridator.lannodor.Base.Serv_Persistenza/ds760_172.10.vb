Partial Public Class ds760_172

    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


    Partial Public Class _760_172Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

#Region " Class constant declaration "

#End Region


#Region " Properties della DataRow "
        ''' <summary>
        ''' Each of the eighteen totals comes as a pair: this read-write property and a read-only
        ''' overload that takes the negative flag. Both members of a pair must name the same column
        ''' object. A copied block left pointing at the previous column would compile and then
        ''' silently read or write the wrong total.
        ''' </summary>
        Public Property Tot_S1_CodE1() As Global.System.Int64
            Get
                ' Me(column) reads the row's default version: the proposed value while an edit is
                ' open, otherwise the current one. On a deleted row this indexer throws before
                ' GetFieldlong is reached. The raw object goes to GetFieldlong unconverted,
                ' DBNull.Value included.
                Return GetFieldlong(Me(Me.DT760_172.Tot_S1_CodE1Column), Me.DT760_172.Tot_S1_CodE1Column.ColumnName, False)
            End Get
            Set(ByVal value As Global.System.Int64)
                ' The existing value is read first and passed to SetField along with the new value
                ' and the column name. Because of that read, this setter throws on a deleted row
                ' just as the getter does. The name is taken from the column object, so renaming
                ' the column in the table needs no edit here.
                Me.SetField(Me(Me.DT760_172.Tot_S1_CodE1Column), value, Me.DT760_172.Tot_S1_CodE1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB allows a property to be overloaded by bridator parameters, so Tot_S1_CodE1 and
        ''' Tot_S1_CodE1(flag) can coexist. This overload is read-only, so assigning through it does
        ''' not compile and every write goes through the parameterless form. Tot_S1_CodE1 always
        ''' returns the same as Tot_S1_CodE1(False), because bridator getter passes False.
        ''' </summary>
        Public ReadOnly Property Tot_S1_CodE1(ByVal bolNegative As Boolean) As Global.System.Int64
            Get
                ' The flag is passed on unchanged, so how negative values are treated is decided
                ' by GetFieldlong alone.
                Return GetFieldlong(Me(Me.DT760_172.Tot_S1_CodE1Column), Me.DT760_172.Tot_S1_CodE1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The blocks for E2 to E9 and F1 to F9 repeat the E1 block with only the column changed. A
        ''' new total needs both properties of the pair, plus a matching column property on
        ''' _760_172DataTable, and bridator getter should keep passing False to stay consistent with the
        ''' others.
        ''' </summary>
        Public Property Tot_S1_CodE2() As Global.System.Int64
            Get
                ' The E2 getter differs from the E1 getter only in the column object, so a row
                ' whose E1 and E2 cells hold 7 and 9 returns 7 and 9 from the two parameterless
                ' properties.
                Return GetFieldlong(Me(Me.DT760_172.Tot_S1_CodE2Column), Me.DT760_172.Tot_S1_CodE2Column.ColumnName, False)
            End Get
            Set(ByVal value As Global.System.Int64)
                ' value is typed Int64, so DBNull cannot reach SetField through this setter. In
                ' VB, assigning Nothing here arrives as 0, so it stores zero rather than clearing
                ' the cell.
                Me.SetField(Me(Me.DT760_172.Tot_S1_CodE2Column), value, Me.DT760_172.Tot_S1_CodE2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Overload resolution chooses this member whenever exactly one Boolean argument is
        ''' supplied. row.Tot_S1_CodE2 resolves to the read-write form, and row.Tot_S1_CodE2(True)
        ''' resolves to this one.
        ''' </summary>
        Public ReadOnly Property Tot_S1_CodE2(ByVal bolNegative As Boolean) As Global.System.Int64
            Get
                ' The column object is fetched twice here, once for the indexer and once for its
                ' name. Both must stay on Tot_S1_CodE2Column, or GetFieldlong would receive one
                ' column's value labelled with another column's name.
                Return GetFieldlong(Me(Me.DT760_172.Tot_S1_CodE2Column), Me.DT760_172.Tot_S1_CodE2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The E3 pair follows the same pattern. Its getter passes False, so Tot_S1_CodE3 and
        ''' Tot_S1_CodE3(False) run exactly the same call.
        ''' </summary>
        Public Property Tot_S1_CodE3() As Global.System.Int64
            Get
                Return GetFieldlong(Me(Me.DT760_172.Tot_S1_CodE3Column), Me.DT760_172.Tot_S1_CodE3Column.ColumnName, False)
            End Get
            Set(ByVal value As Global.System.Int64)
                ' The arguments stay in the order current value, new value, column name, matching
                ' the E1 setter. Swapping the first two would still compile, because both are
                ' values of the column's type.
                Me.SetField(Me(Me.DT760_172.Tot_S1_CodE3Column), value, Me.DT760_172.Tot_S1_CodE3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' For E3, the only difference between this overload and the parameterless getter is the
        ''' flag handed to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property Tot_S1_CodE3(ByVal bolNegative As Boolean) As Global.System.Int64
            Get
                Return GetFieldlong(Me(Me.DT760_172.Tot_S1_CodE3Column), Me.DT760_172.Tot_S1_CodE3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' For E4, a cell holding 0 and a cell holding DBNull both reach GetFieldlong as objects.
        ''' The properties themselves do not tell the two apart.
        ''' </summary>
        Public Property Tot_S1_CodE4() As Global.System.Int64
            Get
                Return GetFieldlong(Me(Me.DT760_172.Tot_S1_CodE4Column), Me.DT760_172.Tot_S1_CodE4Column.ColumnName, False)
            End Get
            Set(ByVal value As Global.System.Int64)
                ' Setting Tot_S1_CodE4 reads the E4 cell first, so on a detached or deleted row
                ' the failure comes from the indexer before SetField runs.
                Me.SetField(Me(Me.DT760_172.Tot_S1_CodE4Column), value, Me.DT760_172.Tot_S1_CodE4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A caller that needs the flag-dependent reading of E4 must use this overload. The
        ''' parameterless property fixes the flag at False.
        ''' </summary>
        Public ReadOnly Property Tot_S1_CodE4(ByVal bolNegative As Boolean) As Global.System.Int64
            Get
                Return GetFieldlong(Me(Me.DT760_172.Tot_S1_CodE4Column), Me.DT760_172.Tot_S1_CodE4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The E5 getter follows the same rule as the other parameterless getters: the flag is
        ''' always False.
        ''' </summary>
        Public Property Tot_S1_CodE5() As Global.System.Int64
            Get
                Return GetFieldlong(Me(Me.DT760_172.Tot_S1_CodE5Column), Me.DT760_172.Tot_S1_CodE5Column.ColumnName, False)
            End Get
            Set(ByVal value As Global.System.Int64)
                ' Int32 and smaller integer values widen implicitly to the Int64 parameter, so
                ' code assigning an Integer to Tot_S1_CodE5 needs no conversion.
                Me.SetField(Me(Me.DT760_172.Tot_S1_CodE5Column), value, Me.DT760_172.Tot_S1_CodE5Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The E5 overload takes the same column object as its read-write partner, which keeps the
        ''' pair reading one cell.
        ''' </summary>
        Public ReadOnly Property Tot_S1_CodE5(ByVal bolNegative As Boolean) As Global.System.Int64
            Get
                Return GetFieldlong(Me(Me.DT760_172.Tot_S1_CodE5Column), Me.DT760_172.Tot_S1_CodE5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' E6 repeats the pattern unchanged. Only the column property name distinguishes this block
        ''' from its neighbours.
        ''' </summary>
        Public Property Tot_S1_CodE6() As Global.System.Int64
            Get
                Return GetFieldlong(Me(Me.DT760_172.Tot_S1_CodE6Column), Me.DT760_172.Tot_S1_CodE6Column.ColumnName, False)
            End Get
            Set(ByVal value As Global.System.Int64)
                ' The E6 setter passes the column name taken from Tot_S1_CodE6Column, not a
                ' literal string.
                Me.SetField(Me(Me.DT760_172.Tot_S1_CodE6Column), value, Me.DT760_172.Tot_S1_CodE6Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The E6 flag is forwarded as given. Passing True or False changes only what GetFieldlong
        ''' receives.
        ''' </summary>
        Public ReadOnly Property Tot_S1_CodE6(ByVal bolNegative As Boolean) As Global.System.Int64
            Get
                Return GetFieldlong(Me(Me.DT760_172.Tot_S1_CodE6Column), Me.DT760_172.Tot_S1_CodE6Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' E7 is read through the row's indexer and then handed to GetFieldlong. The properties do
        ''' no conversion themselves.
        ''' </summary>
        Public Property Tot_S1_CodE7() As Global.System.Int64
            Get
                Return GetFieldlong(Me(Me.DT760_172.Tot_S1_CodE7Column), Me.DT760_172.Tot_S1_CodE7Column.ColumnName, False)
            End Get
            Set(ByVal value As Global.System.Int64)
                ' The E7 write goes through SetField rather than assigning to Me(column) directly,
                ' so whatever SetField does with the old and new values applies to every total
                ' alike.
                Me.SetField(Me(Me.DT760_172.Tot_S1_CodE7Column), value, Me.DT760_172.Tot_S1_CodE7Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The E7 overload is read-only like the others.
        ''' </summary>
        Public ReadOnly Property Tot_S1_CodE7(ByVal bolNegative As Boolean) As Global.System.Int64
            Get
                Return GetFieldlong(Me(Me.DT760_172.Tot_S1_CodE7Column), Me.DT760_172.Tot_S1_CodE7Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The E8 getter reads whichever version the indexer returns by default. Inside BeginEdit,
        ''' that means the value just set, not the committed one.
        ''' </summary>
        Public Property Tot_S1_CodE8() As Global.System.Int64
            Get
                Return GetFieldlong(Me(Me.DT760_172.Tot_S1_CodE8Column), Me.DT760_172.Tot_S1_CodE8Column.ColumnName, False)
            End Get
            Set(ByVal value As Global.System.Int64)
                ' Two consecutive sets of Tot_S1_CodE8 each read the cell first. The second call
                ' therefore sees the value written by the first.
                Me.SetField(Me(Me.DT760_172.Tot_S1_CodE8Column), value, Me.DT760_172.Tot_S1_CodE8Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The E8 overload reads through the same indexer as its partner.
        ''' </summary>
        Public ReadOnly Property Tot_S1_CodE8(ByVal bolNegative As Boolean) As Global.System.Int64
            Get
                Return GetFieldlong(Me(Me.DT760_172.Tot_S1_CodE8Column), Me.DT760_172.Tot_S1_CodE8Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' E9 closes the E series. There is no E0 and no E10 in this class.
        ''' </summary>
        Public Property Tot_S1_CodE9() As Global.System.Int64
            Get
                Return GetFieldlong(Me(Me.DT760_172.Tot_S1_CodE9Column), Me.DT760_172.Tot_S1_CodE9Column.ColumnName, False)
            End Get
            Set(ByVal value As Global.System.Int64)
                ' Like every setter here, the E9 setter exposes no way to pass the negative flag.
                ' The flag affects reads only.
                Me.SetField(Me(Me.DT760_172.Tot_S1_CodE9Column), value, Me.DT760_172.Tot_S1_CodE9Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The E9 flag overload mirrors the eight before it.
        ''' </summary>
        Public ReadOnly Property Tot_S1_CodE9(ByVal bolNegative As Boolean) As Global.System.Int64
            Get
                Return GetFieldlong(Me(Me.DT760_172.Tot_S1_CodE9Column), Me.DT760_172.Tot_S1_CodE9Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' F1 starts the second run of nine, numbered 1 to 9 like the E run. The F blocks share the
        ''' E blocks' shape exactly.
        ''' </summary>
        Public Property Tot_S1_CodF1() As Global.System.Int64
            Get
                Return GetFieldlong(Me(Me.DT760_172.Tot_S1_CodF1Column), Me.DT760_172.Tot_S1_CodF1Column.ColumnName, False)
            End Get
            Set(ByVal value As Global.System.Int64)
                ' The F1 write uses Tot_S1_CodF1Column in both places. A leftover E column here
                ' would update an E total instead.
                Me.SetField(Me(Me.DT760_172.Tot_S1_CodF1Column), value, Me.DT760_172.Tot_S1_CodF1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The F1 flag overload follows the same pattern as the E overloads.
        ''' </summary>
        Public ReadOnly Property Tot_S1_CodF1(ByVal bolNegative As Boolean) As Global.System.Int64
            Get
                Return GetFieldlong(Me(Me.DT760_172.Tot_S1_CodF1Column), Me.DT760_172.Tot_S1_CodF1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The F2 getter passes False, like every parameterless getter in this class.
        ''' </summary>
        Public Property Tot_S1_CodF2() As Global.System.Int64
            Get
                Return GetFieldlong(Me(Me.DT760_172.Tot_S1_CodF2Column), Me.DT760_172.Tot_S1_CodF2Column.ColumnName, False)
            End Get
            Set(ByVal value As Global.System.Int64)
                ' The F2 setter reads the F2 cell before writing to it.
                Me.SetField(Me(Me.DT760_172.Tot_S1_CodF2Column), value, Me.DT760_172.Tot_S1_CodF2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The F2 overload reads the same cell as its partner.
        ''' </summary>
        Public ReadOnly Property Tot_S1_CodF2(ByVal bolNegative As Boolean) As Global.System.Int64
            Get
                Return GetFieldlong(Me(Me.DT760_172.Tot_S1_CodF2Column), Me.DT760_172.Tot_S1_CodF2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' For F3, the ColumnName argument matters only to GetFieldlong, because the value itself
        ''' is located by the column object.
        ''' </summary>
        Public Property Tot_S1_CodF3() As Global.System.Int64
            Get
                Return GetFieldlong(Me(Me.DT760_172.Tot_S1_CodF3Column), Me.DT760_172.Tot_S1_CodF3Column.ColumnName, False)
            End Get
            Set(ByVal value As Global.System.Int64)
                ' For F3, the same principle applies: the column object chooses the cell, and the
                ' name is passed alongside it.
                Me.SetField(Me(Me.DT760_172.Tot_S1_CodF3Column), value, Me.DT760_172.Tot_S1_CodF3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' For F3, the flag overload and the parameterless getter differ only in the flag passed.
        ''' </summary>
        Public ReadOnly Property Tot_S1_CodF3(ByVal bolNegative As Boolean) As Global.System.Int64
            Get
                Return GetFieldlong(Me(Me.DT760_172.Tot_S1_CodF3Column), Me.DT760_172.Tot_S1_CodF3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' F4 follows the same pattern.
        ''' </summary>
        Public Property Tot_S1_CodF4() As Global.System.Int64
            Get
                Return GetFieldlong(Me(Me.DT760_172.Tot_S1_CodF4Column), Me.DT760_172.Tot_S1_CodF4Column.ColumnName, False)
            End Get
            Set(ByVal value As Global.System.Int64)
                ' The value given to the F4 setter is not range-checked here. Any Int64 value is
                ' passed on.
                Me.SetField(Me(Me.DT760_172.Tot_S1_CodF4Column), value, Me.DT760_172.Tot_S1_CodF4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' F4 flag overload.
        ''' </summary>
        Public ReadOnly Property Tot_S1_CodF4(ByVal bolNegative As Boolean) As Global.System.Int64
            Get
                Return GetFieldlong(Me(Me.DT760_172.Tot_S1_CodF4Column), Me.DT760_172.Tot_S1_CodF4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' F5 follows the same pattern.
        ''' </summary>
        Public Property Tot_S1_CodF5() As Global.System.Int64
            Get
                Return GetFieldlong(Me(Me.DT760_172.Tot_S1_CodF5Column), Me.DT760_172.Tot_S1_CodF5Column.ColumnName, False)
            End Get
            Set(ByVal value As Global.System.Int64)
                ' The F5 setter writes through SetField with this pair's own column.
                Me.SetField(Me(Me.DT760_172.Tot_S1_CodF5Column), value, Me.DT760_172.Tot_S1_CodF5Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' F5 flag overload.
        ''' </summary>
        Public ReadOnly Property Tot_S1_CodF5(ByVal bolNegative As Boolean) As Global.System.Int64
            Get
                Return GetFieldlong(Me(Me.DT760_172.Tot_S1_CodF5Column), Me.DT760_172.Tot_S1_CodF5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' F6 follows the same pattern.
        ''' </summary>
        Public Property Tot_S1_CodF6() As Global.System.Int64
            Get
                Return GetFieldlong(Me(Me.DT760_172.Tot_S1_CodF6Column), Me.DT760_172.Tot_S1_CodF6Column.ColumnName, False)
            End Get
            Set(ByVal value As Global.System.Int64)
                ' The F6 setter passes the current F6 value before the new one.
                Me.SetField(Me(Me.DT760_172.Tot_S1_CodF6Column), value, Me.DT760_172.Tot_S1_CodF6Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' F6 flag overload.
        ''' </summary>
        Public ReadOnly Property Tot_S1_CodF6(ByVal bolNegative As Boolean) As Global.System.Int64
            Get
                Return GetFieldlong(Me(Me.DT760_172.Tot_S1_CodF6Column), Me.DT760_172.Tot_S1_CodF6Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' F7 follows the same pattern.
        ''' </summary>
        Public Property Tot_S1_CodF7() As Global.System.Int64
            Get
                Return GetFieldlong(Me(Me.DT760_172.Tot_S1_CodF7Column), Me.DT760_172.Tot_S1_CodF7Column.ColumnName, False)
            End Get
            Set(ByVal value As Global.System.Int64)
                ' The F7 setter writes through SetField with this pair's own column.
                Me.SetField(Me(Me.DT760_172.Tot_S1_CodF7Column), value, Me.DT760_172.Tot_S1_CodF7Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' F7 flag overload.
        ''' </summary>
        Public ReadOnly Property Tot_S1_CodF7(ByVal bolNegative As Boolean) As Global.System.Int64
            Get
                Return GetFieldlong(Me(Me.DT760_172.Tot_S1_CodF7Column), Me.DT760_172.Tot_S1_CodF7Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' F8 follows the same pattern.
        ''' </summary>
        Public Property Tot_S1_CodF8() As Global.System.Int64
            Get
                Return GetFieldlong(Me(Me.DT760_172.Tot_S1_CodF8Column), Me.DT760_172.Tot_S1_CodF8Column.ColumnName, False)
            End Get
            Set(ByVal value As Global.System.Int64)
                ' The F8 setter writes through SetField with this pair's own column.
                Me.SetField(Me(Me.DT760_172.Tot_S1_CodF8Column), value, Me.DT760_172.Tot_S1_CodF8Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' F8 flag overload.
        ''' </summary>
        Public ReadOnly Property Tot_S1_CodF8(ByVal bolNegative As Boolean) As Global.System.Int64
            Get
                Return GetFieldlong(Me(Me.DT760_172.Tot_S1_CodF8Column), Me.DT760_172.Tot_S1_CodF8Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' F9 is the last of the eighteen totals. A nineteenth would follow this block.
        ''' </summary>
        Public Property Tot_S1_CodF9() As Global.System.Int64
            Get
                Return GetFieldlong(Me(Me.DT760_172.Tot_S1_CodF9Column), Me.DT760_172.Tot_S1_CodF9Column.ColumnName, False)
            End Get
            Set(ByVal value As Global.System.Int64)
                ' The F9 setter, like the others, reads before it writes.
                Me.SetField(Me(Me.DT760_172.Tot_S1_CodF9Column), value, Me.DT760_172.Tot_S1_CodF9Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The F9 overload ends the region, and its getter completes the read-only half of the last
        ''' pair.
        ''' </summary>
        Public ReadOnly Property Tot_S1_CodF9(ByVal bolNegative As Boolean) As Global.System.Int64
            Get
                ' This line must keep both references on Tot_S1_CodF9Column, like every other line
                ' in the class.
                Return GetFieldlong(Me(Me.DT760_172.Tot_S1_CodF9Column), Me.DT760_172.Tot_S1_CodF9Column.ColumnName, bolNegative)
            End Get
        End Property


#End Region


    End Class


End Class
