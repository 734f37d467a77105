' Gives typed access to one table of a dataset and to its rows. The table class returns its
' columns through read-only properties over cached DataColumn fields, and adds typed row creation,
' add, remove, indexing, enumeration and lookup by a three-value key. The row class reads and
' writes each cell through base-class helpers. Rows are normally made with New_760_168Row, which
' goes through NewRow and NewRowFromBuilder so that every row is a _760_168Row. They are filled
' through their properties and then attached with Add_760_168Row. Each row keeps the typed table
' reference taken in its constructor, and every row property finds its column through that
' reference.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Partial Public Class ds760_168
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_168DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each ...Column property in this table returns a stored field instead of searching
        ''' Columns by name. Row properties fetch their column twice per read or write (once for the
        ''' cell, once for ColumnName), so each fetch costs only a field read.
        ''' </summary>
        Public ReadOnly Property Tot_S1_Cod88Column() As DataColumn
            Get
                Return dcTot_S1_Cod88
            End Get
        End Property

        Public ReadOnly Property Tot_S1_Cod89Column() As DataColumn
            Get
                Return dcTot_S1_Cod89
            End Get
        End Property

        Public ReadOnly Property Tot_S1_Cod90Column() As DataColumn
            Get
                Return dcTot_S1_Cod90
            End Get
        End Property

        Public ReadOnly Property Tot_S1_Cod93Column() As DataColumn
            Get
                Return dcTot_S1_Cod93
            End Get
        End Property

        Public ReadOnly Property Tot_S1_Cod94Column() As DataColumn
            Get
                Return dcTot_S1_Cod94
            End Get
        End Property

        Public ReadOnly Property Tot_S1_Cod96Column() As DataColumn
            Get
                Return dcTot_S1_Cod96
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodA1Column() As DataColumn
            Get
                Return dcTot_S1_CodA1
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodA2Column() As DataColumn
            Get
                Return dcTot_S1_CodA2
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodA3Column() As DataColumn
            Get
                Return dcTot_S1_CodA3
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodA4Column() As DataColumn
            Get
                Return dcTot_S1_CodA4
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodA5Column() As DataColumn
            Get
                Return dcTot_S1_CodA5
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodA6Column() As DataColumn
            Get
                Return dcTot_S1_CodA6
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodA7Column() As DataColumn
            Get
                Return dcTot_S1_CodA7
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodA8Column() As DataColumn
            Get
                Return dcTot_S1_CodA8
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodA9Column() As DataColumn
            Get
                Return dcTot_S1_CodA9
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodB1Column() As DataColumn
            Get
                Return dcTot_S1_CodB1
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodB2Column() As DataColumn
            Get
                Return dcTot_S1_CodB2
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodB3Column() As DataColumn
            Get
                Return dcTot_S1_CodB3
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodB4Column() As DataColumn
            Get
                Return dcTot_S1_CodB4
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodB9Column() As DataColumn
            Get
                Return dcTot_S1_CodB9
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodC1Column() As DataColumn
            Get
                Return dcTot_S1_CodC1
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodC2Column() As DataColumn
            Get
                Return dcTot_S1_CodC2
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodC3Column() As DataColumn
            Get
                Return dcTot_S1_CodC3
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodC4Column() As DataColumn
            Get
                Return dcTot_S1_CodC4
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodC5Column() As DataColumn
            Get
                Return dcTot_S1_CodC5
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodC6Column() As DataColumn
            Get
                Return dcTot_S1_CodC6
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodC7Column() As DataColumn
            Get
                Return dcTot_S1_CodC7
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodC8Column() As DataColumn
            Get
                Return dcTot_S1_CodC8
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodC9Column() As DataColumn
            Get
                Return dcTot_S1_CodC9
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodD1Column() As DataColumn
            Get
                Return dcTot_S1_CodD1
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodD2Column() As DataColumn
            Get
                Return dcTot_S1_CodD2
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodD3Column() As DataColumn
            Get
                Return dcTot_S1_CodD3
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodD4Column() As DataColumn
            Get
                Return dcTot_S1_CodD4
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodD5Column() As DataColumn
            Get
                Return dcTot_S1_CodD5
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodD6Column() As DataColumn
            Get
                Return dcTot_S1_CodD6
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodD7Column() As DataColumn
            Get
                Return dcTot_S1_CodD7
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodD8Column() As DataColumn
            Get
                Return dcTot_S1_CodD8
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodE1Column() As DataColumn
            Get
                Return dcTot_S1_CodE1
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodE2Column() As DataColumn
            Get
                Return dcTot_S1_CodE2
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodE3Column() As DataColumn
            Get
                Return dcTot_S1_CodE3
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodE4Column() As DataColumn
            Get
                Return dcTot_S1_CodE4
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodE5Column() As DataColumn
            Get
                Return dcTot_S1_CodE5
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodE6Column() As DataColumn
            Get
                Return dcTot_S1_CodE6
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodE7Column() As DataColumn
            Get
                Return dcTot_S1_CodE7
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodE8Column() As DataColumn
            Get
                Return dcTot_S1_CodE8
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodE9Column() As DataColumn
            Get
                Return dcTot_S1_CodE9
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodF1Column() As DataColumn
            Get
                Return dcTot_S1_CodF1
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodF2Column() As DataColumn
            Get
                Return dcTot_S1_CodF2
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodF3Column() As DataColumn
            Get
                Return dcTot_S1_CodF3
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodF4Column() As DataColumn
            Get
                Return dcTot_S1_CodF4
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodF5Column() As DataColumn
            Get
                Return dcTot_S1_CodF5
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodF6Column() As DataColumn
            Get
                Return dcTot_S1_CodF6
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodF7Column() As DataColumn
            Get
                Return dcTot_S1_CodF7
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodF8Column() As DataColumn
            Get
                Return dcTot_S1_CodF8
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodF9Column() As DataColumn
            Get
                Return dcTot_S1_CodF9
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodG1Column() As DataColumn
            Get
                Return dcTot_S1_CodG1
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodG2Column() As DataColumn
            Get
                Return dcTot_S1_CodG2
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodG3Column() As DataColumn
            Get
                Return dcTot_S1_CodG3
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodG4Column() As DataColumn
            Get
                Return dcTot_S1_CodG4
            End Get
        End Property

        ''' <summary>
        ''' Columns that share a code but differ in prefix, such as c1 and c2 for code 23 or Int and
        ''' Cap for code 76, are separate DataColumn objects. Each one is read and written on its
        ''' own, and no getter here derives one value from another.
        ''' </summary>
        Public ReadOnly Property Tot_U26_c1_Cod23Column() As DataColumn
            Get
                Return dcTot_U26_c1_Cod23
            End Get
        End Property

        Public ReadOnly Property Tot_U26_c2_Cod23Column() As DataColumn
            Get
                Return dcTot_U26_c2_Cod23
            End Get
        End Property

        Public ReadOnly Property Tot_U36_Int_Cod76Column() As DataColumn
            Get
                Return dcTot_U36_Int_Cod76
            End Get
        End Property

        Public ReadOnly Property Tot_U36_Cap_Cod76Column() As DataColumn
            Get
                Return dcTot_U36_Cap_Cod76
            End Get
        End Property

        Public ReadOnly Property Tot_U406_Cod99Column() As DataColumn
            Get
                Return dcTot_U406_Cod99
            End Get
        End Property

        Public ReadOnly Property GN16TotVeicEleColumn() As DataColumn
            Get
                Return dcGN16TotVeicEle
            End Get
        End Property

        Public ReadOnly Property GN17_DaRQ43Column() As DataColumn
            Get
                Return dcGN17_DaRQ43
            End Get
        End Property

        Public ReadOnly Property GN17_DaRQ62Column() As DataColumn
            Get
                Return dcGN17_DaRQ62
            End Get
        End Property

        Public ReadOnly Property GN36c3Column() As DataColumn
            Get
                Return dcGN36c3
            End Get
        End Property

        ''' <summary>
        ''' The _Ires columns are distinct from GN17_DaRQ43 and GN17_DaRQ62 above. Changing one pair
        ''' leaves the other untouched.
        ''' </summary>
        Public ReadOnly Property GN17_DaRQ43_IresColumn() As DataColumn
            Get
                Return dcGN17_DaRQ43_Ires
            End Get
        End Property

        Public ReadOnly Property GN17_DaRQ62_IresColumn() As DataColumn
            Get
                Return dcGN17_DaRQ62_Ires
            End Get
        End Property

        Public ReadOnly Property S291PerPrec3Column() As DataColumn
            Get
                Return dcS291PerPrec3
            End Get
        End Property

        Public ReadOnly Property S291PerPrec2Column() As DataColumn
            Get
                Return dcS291PerPrec2
            End Get
        End Property

        Public ReadOnly Property S291PerPrecColumn() As DataColumn
            Get
                Return dcS291PerPrec
            End Get
        End Property

        Public ReadOnly Property S291PeriodoColumn() As DataColumn
            Get
                Return dcS291Periodo
            End Get
        End Property

        Public ReadOnly Property GN16TotElimBarrColumn() As DataColumn
            Get
                Return dcGN16TotElimBarr
            End Get
        End Property
        ''' <summary>
        ''' The Tot_S1 series continues here after the GN and S291 columns. A column's ordinal comes
        ''' from the table's Columns collection, not from where its property sits in this class.
        ''' </summary>
        Public ReadOnly Property Tot_S1_Cod2HColumn() As DataColumn
            Get
                Return dcTot_S1_Cod2H
            End Get
        End Property

        Public ReadOnly Property Tot_S1_Cod2LColumn() As DataColumn
            Get
                Return dcTot_S1_Cod2L
            End Get
        End Property

        Public ReadOnly Property Tot_S1_Cod3HColumn() As DataColumn
            Get
                Return dcTot_S1_Cod3H
            End Get
        End Property

        Public ReadOnly Property Tot_S1_Cod3LColumn() As DataColumn
            Get
                Return dcTot_S1_Cod3L
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodG5Column() As DataColumn
            Get
                Return dcTot_S1_CodG5
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodG6Column() As DataColumn
            Get
                Return dcTot_S1_CodG6
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodG8Column() As DataColumn
            Get
                Return dcTot_S1_CodG8
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodH1Column() As DataColumn
            Get
                Return dcTot_S1_CodH1
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodH3Column() As DataColumn
            Get
                Return dcTot_S1_CodH3
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodH4Column() As DataColumn
            Get
                Return dcTot_S1_CodH4
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodH5Column() As DataColumn
            Get
                Return dcTot_S1_CodH5
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodH8Column() As DataColumn
            Get
                Return dcTot_S1_CodH8
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodH9Column() As DataColumn
            Get
                Return dcTot_S1_CodH9
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodI1Column() As DataColumn
            Get
                Return dcTot_S1_CodI1
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodI2Column() As DataColumn
            Get
                Return dcTot_S1_CodI2
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodI4Column() As DataColumn
            Get
                Return dcTot_S1_CodI4
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodI5Column() As DataColumn
            Get
                Return dcTot_S1_CodI5
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodI7Column() As DataColumn
            Get
                Return dcTot_S1_CodI7
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodI8Column() As DataColumn
            Get
                Return dcTot_S1_CodI8
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodI9Column() As DataColumn
            Get
                Return dcTot_S1_CodI9
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodL1Column() As DataColumn
            Get
                Return dcTot_S1_CodL1
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodL2Column() As DataColumn
            Get
                Return dcTot_S1_CodL2
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodL3Column() As DataColumn
            Get
                Return dcTot_S1_CodL3
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodL4Column() As DataColumn
            Get
                Return dcTot_S1_CodL4
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodL5Column() As DataColumn
            Get
                Return dcTot_S1_CodL5
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodL6Column() As DataColumn
            Get
                Return dcTot_S1_CodL6
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodL7Column() As DataColumn
            Get
                Return dcTot_S1_CodL7
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodL8Column() As DataColumn
            Get
                Return dcTot_S1_CodL8
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodL9Column() As DataColumn
            Get
                Return dcTot_S1_CodL9
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodM1Column() As DataColumn
            Get
                Return dcTot_S1_CodM1
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodM2Column() As DataColumn
            Get
                Return dcTot_S1_CodM2
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodM3Column() As DataColumn
            Get
                Return dcTot_S1_CodM3
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodM4Column() As DataColumn
            Get
                Return dcTot_S1_CodM4
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodM5Column() As DataColumn
            Get
                Return dcTot_S1_CodM5
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodM8Column() As DataColumn
            Get
                Return dcTot_S1_CodM8
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodM9Column() As DataColumn
            Get
                Return dcTot_S1_CodM9
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodN1Column() As DataColumn
            Get
                Return dcTot_S1_CodN1
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodN2Column() As DataColumn
            Get
                Return dcTot_S1_CodN2
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodN3Column() As DataColumn
            Get
                Return dcTot_S1_CodN3
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodN4Column() As DataColumn
            Get
                Return dcTot_S1_CodN4
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodN5Column() As DataColumn
            Get
                Return dcTot_S1_CodN5
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodN6Column() As DataColumn
            Get
                Return dcTot_S1_CodN6
            End Get
        End Property

        ''' <summary>
        ''' Sys_NumArc is the third value that FindByKey passes to Rows.Find, so it must be the
        ''' third column of the table's PrimaryKey for lookups to match.
        ''' </summary>
        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property

        ''' <summary>
        ''' Sys_Identity is not among the values FindByKey matches, so a row cannot be looked up by
        ''' it through FindByKey.
        ''' </summary>
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return dcSys_NumDic
            End Get
        End Property

        ''' <summary>
        ''' Count is Rows.Count, which still includes rows marked Deleted until AcceptChanges or
        ''' RejectChanges resolves them. A loop from 0 to Count - 1 can therefore meet deleted rows.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The index runs from 0 to Count - 1, and outside that range DataRowCollection throws
        ''' IndexOutOfRangeException. The cast holds because NewRowFromBuilder builds every row as
        ''' _760_168Row. If the returned row is marked Deleted, its properties throw
        ''' DeletedRowInaccessibleException, because they read the cell's current version.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_168Row
            Get
                Return CType(Me.Rows(index), _760_168Row)
            End Get
        End Property

        ''' <summary>
        ''' Overrides DataTable.Clone so the copy is a _760_168DataTable, even though it is returned
        ''' typed as DataTable. Callers cast the result to reach the ...Column properties.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable

            ' DataTable.Clone copies columns, constraints and table settings but no rows, so the
            ' copy starts with Count equal to 0. The cast relies on the base clone creating an
            ' instance of this same class.
            Dim cln As _760_168DataTable = CType(MyBase.Clone, _760_168DataTable)
            ' InitVars runs on the copy so the clone's column fields are set for bridator own
            ' columns. Without it, the ...Column properties of the clone would not return bridator
            ' columns.
            cln.InitVars()
            Return cln
        End Function

        Public Function New_760_168Row() As _760_168Row
            ' The new row holds column defaults and is detached. It is not in Rows, Count does not
            ' change, and FindByKey cannot see it until Add_760_168Row attaches it.
            Return CType(Me.NewRow, _760_168Row)
        End Function

        Public Sub Remove_760_168Row(ByVal row As _760_168Row)
            ' Rows.Remove takes the row out at once, with the same effect as Delete followed by
            ' AcceptChanges. No Deleted row is left for change tracking to report.
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_760_168Row(ByVal row As _760_168Row)
            ' Rows.Add throws ArgumentException if the row already belongs to this or another
            ' table. With constraints enforced, it throws ConstraintException if the row's
            ' primary-key values duplicate those of a row already present.
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Walks Rows in collection order and yields the row objects built by
            ' NewRowFromBuilder, so a For Each over the table can type its loop variable as
            ' _760_168Row. Like Count, the walk includes rows marked Deleted.
            Return Me.Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As System.Data.DataRow
            ' DataTable calls this whenever it needs a new row object: for NewRow, for rows added
            ' from value arrays and for rows created while loading. Every row in the table is
            ' therefore a _760_168Row, which the casts in Item, New_760_168Row and FindByKey
            ' depend on.
            Return New _760_168Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            ' DataTable uses this type when it builds row arrays, so arrays it returns, such as
            ' the result of Select, can be cast to _760_168Row().
            Return GetType(_760_168Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _760_168Row
            ' Rows.Find matches the three values by position against the PrimaryKey columns, so
            ' the key must list ChiavePadre, ChiaveCustom and Sys_NumArc in that order. Find
            ' returns Nothing when no row matches and throws MissingPrimaryKeyException when the
            ' table has no primary key. Comparison follows the table's CaseSensitive setting: with
            ' it False, FindByKey("a", "x", "1") also finds a row keyed "A", "X", "1".
            Return CType(Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _760_168Row)
        End Function
    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _760_168Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Rows can be built only through a DataRowBuilder, and the constructor is Friend, so in
        ''' practice rows come from this table's NewRowFromBuilder. The builder sets Me.Table, which
        ''' is why the cast below succeeds.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Keeping the typed table here lets every property below reach its ...Column property
            ' directly. A row's Table never changes, so this reference stays valid for the life of
            ' the row.
            Me.dt760_168 = CType(Me.Table, _760_168DataTable)

        End Sub

        Public Property FLAG() As String
            Get
                ' Every getter in this class has the same shape. Me(column) reads the cell's
                ' current version, and that value goes with the column's name to a typed
                ' base-class helper (GetFieldString, GetFieldShort or GetFieldlong), which
                ' produces the property's result.
                Return MyBase.GetFieldString(Me(dt760_168.FLAGColumn), dt760_168.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Every setter likewise passes the cell's current value, the new value and the
                ' column name to the base-class SetField. The property never assigns Me(column)
                ' itself; whether and how the cell changes is decided inside SetField.
                MyBase.SetField(Me(dt760_168.FLAGColumn), Value, dt760_168.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_168.DatVarColumn), dt760_168.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_168.DatVarColumn), Value, dt760_168.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_168.OraVarColumn), dt760_168.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_168.OraVarColumn), Value, dt760_168.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_168.FlagEditColumn), dt760_168.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_168.FlagEditColumn), Value, dt760_168.FlagEditColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ChiavePadre is the first of the three values FindByKey looks up, so a row is found only
        ''' under whatever value this column currently holds.
        ''' </summary>
        Public Property ChiavePadre() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_168.ChiavePadreColumn), dt760_168.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_168.ChiavePadreColumn), Value, dt760_168.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ChiaveCustom supplies the second FindByKey value. With constraints enforced, the
        ''' combination of ChiavePadre, ChiaveCustom and Sys_NumArc must be unique across the
        ''' table's rows, or Add_760_168Row raises ConstraintException.
        ''' </summary>
        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_168.ChiaveCustomColumn), dt760_168.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_168.ChiaveCustomColumn), Value, dt760_168.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property CodFis() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_168.CodFisColumn), dt760_168.CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_168.CodFisColumn), Value, dt760_168.CodFisColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Calc_GN is read as a Short through GetFieldShort, and its setter accepts only 0, 1 or 2.
        ''' </summary>
        Public Property Calc_GN() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt760_168.Calc_GNColumn), dt760_168.Calc_GNColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The check is a substring test on the text of the value. The values 0, 1 and 2
                ' give "0", "1" and "2", all found in "0|1|2". The value 12 gives "12", which
                ' fails because the 1 in the list is followed by "|". The values -1 and 3 fail as
                ' well, so exactly three values pass.
                If Not "0|1|2".Contains(Value.ToString) Then
                    ' On rejection a modal message box is shown, and Exit Property returns without
                    ' raising and without calling SetField. Code that assigns an out-of-range
                    ' value sees no error and must read the property back to find that nothing was
                    ' stored.
                    MsgBox("Il valore " & Value.ToString & " non e' un valore ammesso " & _
                           "nel combo associato alla colonna Calc_GN della tabella 760_168")
                    Exit Property
                End If
                MyBase.SetField(Me(dt760_168.Calc_GNColumn), Value, dt760_168.Calc_GNColumn.ColumnName)
            End Set
        End Property

        Public Property ForzaDati() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_168.ForzaDatiColumn), dt760_168.ForzaDatiColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_168.ForzaDatiColumn), Value, dt760_168.ForzaDatiColumn.ColumnName)
            End Set
        End Property

        Public Property OpStraord() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_168.OpStraordColumn), dt760_168.OpStraordColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_168.OpStraordColumn), Value, dt760_168.OpStraordColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' GN1_DaRF73 comes in two forms. This read-write form passes False as the third
        ''' GetFieldlong argument; the read-only overload below lets the caller choose that flag.
        ''' GN1_DaRF73 and GN1_DaRF73(False) therefore return the same value.
        ''' </summary>
        Public Property GN1_DaRF73() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_168.GN1_DaRF73Column), dt760_168.GN1_DaRF73Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt760_168.GN1_DaRF73Column), Value, dt760_168.GN1_DaRF73Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The overload has no setter, so writes to this column always go through the parameterless
        ''' property above.
        ''' </summary>
        Public ReadOnly Property GN1_DaRF73(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_168.GN1_DaRF73Column), dt760_168.GN1_DaRF73Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' GN1_DaRF follows the same two-form pattern as GN1_DaRF73. Its parameterless getter fixes
        ''' the flag to False, and the setter stores the Long through SetField.
        ''' </summary>
        Public Property GN1_DaRF() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_168.GN1_DaRFColumn), dt760_168.GN1_DaRFColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt760_168.GN1_DaRFColumn), Value, dt760_168.GN1_DaRFColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only counterpart that forwards the caller's bolNegative to GetFieldlong.
        ''' GN1_DaRF(False) equals the parameterless read.
        ''' </summary>
        Public ReadOnly Property GN1_DaRF(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_168.GN1_DaRFColumn), dt760_168.GN1_DaRFColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
