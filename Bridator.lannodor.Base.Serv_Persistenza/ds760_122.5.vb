' Holds one typed table of a data set and its typed row. The table exposes each column through a
' property that returns a cached column field, builds its own row type through the DataTable
' factory overrides, and finds rows by a three-part key with Rows.Find. Each row caches its owning
' table in its constructor and reads or writes every value through the base helpers
' GetFieldString, GetFieldShort, GetFieldlong and SetField, always passing the column's current
' value and its ColumnName. Two Short setters accept only 0, 1 or 2; any other value shows a
' message box and leaves the column as it was.
Partial Public Class ds760_122
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    Partial Public Class _760_122DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each column accessor only returns bridator dc field. It returns Nothing until that field has
        ''' been assigned, and it follows whatever column the field holds at that moment.
        ''' </summary>
        Public ReadOnly Property Tot_S1_CodC3Column() As DataColumn
            Get
                Return Me.dcTot_S1_CodC3
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodC4Column() As DataColumn
            Get
                Return Me.dcTot_S1_CodC4
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodC5Column() As DataColumn
            Get
                Return Me.dcTot_S1_CodC5
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodC6Column() As DataColumn
            Get
                Return Me.dcTot_S1_CodC6
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodC7Column() As DataColumn
            Get
                Return Me.dcTot_S1_CodC7
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodC8Column() As DataColumn
            Get
                Return Me.dcTot_S1_CodC8
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodC9Column() As DataColumn
            Get
                Return Me.dcTot_S1_CodC9
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodD1Column() As DataColumn
            Get
                Return Me.dcTot_S1_CodD1
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodD2Column() As DataColumn
            Get
                Return Me.dcTot_S1_CodD2
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodD3Column() As DataColumn
            Get
                Return Me.dcTot_S1_CodD3
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodD4Column() As DataColumn
            Get
                Return Me.dcTot_S1_CodD4
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodD5Column() As DataColumn
            Get
                Return Me.dcTot_S1_CodD5
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodD6Column() As DataColumn
            Get
                Return Me.dcTot_S1_CodD6
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodD7Column() As DataColumn
            Get
                Return Me.dcTot_S1_CodD7
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodD8Column() As DataColumn
            Get
                Return Me.dcTot_S1_CodD8
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodE1Column() As DataColumn
            Get
                Return Me.dcTot_S1_CodE1
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodE2Column() As DataColumn
            Get
                Return Me.dcTot_S1_CodE2
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodE3Column() As DataColumn
            Get
                Return Me.dcTot_S1_CodE3
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodE4Column() As DataColumn
            Get
                Return Me.dcTot_S1_CodE4
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodE5Column() As DataColumn
            Get
                Return Me.dcTot_S1_CodE5
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodE6Column() As DataColumn
            Get
                Return Me.dcTot_S1_CodE6
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodE7Column() As DataColumn
            Get
                Return Me.dcTot_S1_CodE7
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodE8Column() As DataColumn
            Get
                Return Me.dcTot_S1_CodE8
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodE9Column() As DataColumn
            Get
                Return Me.dcTot_S1_CodE9
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodF1Column() As DataColumn
            Get
                Return Me.dcTot_S1_CodF1
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodF2Column() As DataColumn
            Get
                Return Me.dcTot_S1_CodF2
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodF3Column() As DataColumn
            Get
                Return Me.dcTot_S1_CodF3
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodF4Column() As DataColumn
            Get
                Return Me.dcTot_S1_CodF4
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodF5Column() As DataColumn
            Get
                Return Me.dcTot_S1_CodF5
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodF6Column() As DataColumn
            Get
                Return Me.dcTot_S1_CodF6
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodF7Column() As DataColumn
            Get
                Return Me.dcTot_S1_CodF7
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodF8Column() As DataColumn
            Get
                Return Me.dcTot_S1_CodF8
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodF9Column() As DataColumn
            Get
                Return Me.dcTot_S1_CodF9
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodG1Column() As DataColumn
            Get
                Return Me.dcTot_S1_CodG1
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodG2Column() As DataColumn
            Get
                Return Me.dcTot_S1_CodG2
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodG3Column() As DataColumn
            Get
                Return Me.dcTot_S1_CodG3
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodG4Column() As DataColumn
            Get
                Return Me.dcTot_S1_CodG4
            End Get
        End Property

        Public ReadOnly Property Tot_U26_c1_Cod23Column() As DataColumn
            Get
                Return Me.dcTot_U26_c1_Cod23
            End Get
        End Property

        Public ReadOnly Property Tot_U26_c2_Cod23Column() As DataColumn
            Get
                Return Me.dcTot_U26_c2_Cod23
            End Get
        End Property

        Public ReadOnly Property Tot_U36_Int_Cod76Column() As DataColumn
            Get
                Return Me.dcTot_U36_Int_Cod76
            End Get
        End Property

        Public ReadOnly Property Tot_U36_Cap_Cod76Column() As DataColumn
            Get
                Return Me.dcTot_U36_Cap_Cod76
            End Get
        End Property

        Public ReadOnly Property Tot_U406_Cod99Column() As DataColumn
            Get
                Return Me.dcTot_U406_Cod99
            End Get
        End Property

        Public ReadOnly Property TN12DaRQ43Column() As DataColumn
            Get
                Return Me.dcTN12DaRQ43
            End Get
        End Property

        Public ReadOnly Property TN12DaRQ62Column() As DataColumn
            Get
                Return Me.dcTN12DaRQ62
            End Get
        End Property

        Public ReadOnly Property TotSpeseVeicEle_IIIColumn() As DataColumn
            Get
                Return Me.dcTotSpeseVeicEle_III
            End Get
        End Property

        Public ReadOnly Property TN12DaRQ43_IresColumn() As DataColumn
            Get
                Return Me.dcTN12DaRQ43_Ires
            End Get
        End Property

        Public ReadOnly Property TN12DaRQ62_IresColumn() As DataColumn
            Get
                Return Me.dcTN12DaRQ62_Ires
            End Get
        End Property

        Public ReadOnly Property TN12_DaCE_IresColumn() As DataColumn
            Get
                Return Me.dcTN12_DaCE_Ires
            End Get
        End Property

        Public ReadOnly Property TN12DaRF_IresColumn() As DataColumn
            Get
                Return Me.dcTN12DaRF_Ires
            End Get
        End Property

        Public ReadOnly Property TN12Altri_IresColumn() As DataColumn
            Get
                Return Me.dcTN12Altri_Ires
            End Get
        End Property

        Public ReadOnly Property TN12_IresColumn() As DataColumn
            Get
                Return Me.dcTN12_Ires
            End Get
        End Property

        Public ReadOnly Property S291PerPrec3Column() As DataColumn
            Get
                Return Me.dcS291PerPrec3
            End Get
        End Property

        Public ReadOnly Property S291PerPrec2Column() As DataColumn
            Get
                Return Me.dcS291PerPrec2
            End Get
        End Property

        Public ReadOnly Property S291PerPrecColumn() As DataColumn
            Get
                Return Me.dcS291PerPrec
            End Get
        End Property

        Public ReadOnly Property S291PeriodoColumn() As DataColumn
            Get
                Return Me.dcS291Periodo
            End Get
        End Property

        Public ReadOnly Property TN16DaRS462Column() As DataColumn
            Get
                Return Me.dcTN16DaRS462
            End Get
        End Property

        Public ReadOnly Property TN16DaRF68c9Column() As DataColumn
            Get
                Return Me.dcTN16DaRF68c9
            End Get
        End Property

        Public ReadOnly Property TN16RecImpSosColumn() As DataColumn
            Get
                Return Me.dcTN16RecImpSos
            End Get
        End Property

        Public ReadOnly Property TN17DaRS411Column() As DataColumn
            Get
                Return Me.dcTN17DaRS411
            End Get
        End Property

        Public ReadOnly Property TN17DaRS493Column() As DataColumn
            Get
                Return Me.dcTN17DaRS493
            End Get
        End Property

        Public ReadOnly Property TN17CampioneItaColumn() As DataColumn
            Get
                Return Me.dcTN17CampioneIta
            End Get
        End Property

        Public ReadOnly Property TN17ZESColumn() As DataColumn
            Get
                Return Me.dcTN17ZES
            End Get
        End Property

        Public ReadOnly Property TotSpeseElimBarr_IIIColumn() As DataColumn
            Get
                Return Me.dcTotSpeseElimBarr_III
            End Get
        End Property

        Public ReadOnly Property Tot_S1_Cod2HColumn() As DataColumn
            Get
                Return Me.dcTot_S1_Cod2H
            End Get
        End Property

        Public ReadOnly Property Tot_S1_Cod2LColumn() As DataColumn
            Get
                Return Me.dcTot_S1_Cod2L
            End Get
        End Property

        Public ReadOnly Property Tot_S1_Cod3HColumn() As DataColumn
            Get
                Return Me.dcTot_S1_Cod3H
            End Get
        End Property

        Public ReadOnly Property Tot_S1_Cod3LColumn() As DataColumn
            Get
                Return Me.dcTot_S1_Cod3L
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodG5Column() As DataColumn
            Get
                Return Me.dcTot_S1_CodG5
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodG6Column() As DataColumn
            Get
                Return Me.dcTot_S1_CodG6
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodG8Column() As DataColumn
            Get
                Return Me.dcTot_S1_CodG8
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodH1Column() As DataColumn
            Get
                Return Me.dcTot_S1_CodH1
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodH3Column() As DataColumn
            Get
                Return Me.dcTot_S1_CodH3
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodH4Column() As DataColumn
            Get
                Return Me.dcTot_S1_CodH4
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodH5Column() As DataColumn
            Get
                Return Me.dcTot_S1_CodH5
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodH8Column() As DataColumn
            Get
                Return Me.dcTot_S1_CodH8
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodH9Column() As DataColumn
            Get
                Return Me.dcTot_S1_CodH9
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodI1Column() As DataColumn
            Get
                Return Me.dcTot_S1_CodI1
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodI2Column() As DataColumn
            Get
                Return Me.dcTot_S1_CodI2
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodI4Column() As DataColumn
            Get
                Return Me.dcTot_S1_CodI4
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodI5Column() As DataColumn
            Get
                Return Me.dcTot_S1_CodI5
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodI7Column() As DataColumn
            Get
                Return Me.dcTot_S1_CodI7
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodI8Column() As DataColumn
            Get
                Return Me.dcTot_S1_CodI8
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodI9Column() As DataColumn
            Get
                Return Me.dcTot_S1_CodI9
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodL1Column() As DataColumn
            Get
                Return Me.dcTot_S1_CodL1
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodL2Column() As DataColumn
            Get
                Return Me.dcTot_S1_CodL2
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodL3Column() As DataColumn
            Get
                Return Me.dcTot_S1_CodL3
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodL4Column() As DataColumn
            Get
                Return Me.dcTot_S1_CodL4
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodL5Column() As DataColumn
            Get
                Return Me.dcTot_S1_CodL5
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodL6Column() As DataColumn
            Get
                Return Me.dcTot_S1_CodL6
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodL7Column() As DataColumn
            Get
                Return Me.dcTot_S1_CodL7
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodL8Column() As DataColumn
            Get
                Return Me.dcTot_S1_CodL8
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodL9Column() As DataColumn
            Get
                Return Me.dcTot_S1_CodL9
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodM1Column() As DataColumn
            Get
                Return Me.dcTot_S1_CodM1
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodM2Column() As DataColumn
            Get
                Return Me.dcTot_S1_CodM2
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodM3Column() As DataColumn
            Get
                Return Me.dcTot_S1_CodM3
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodM4Column() As DataColumn
            Get
                Return Me.dcTot_S1_CodM4
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodM5Column() As DataColumn
            Get
                Return Me.dcTot_S1_CodM5
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodM8Column() As DataColumn
            Get
                Return Me.dcTot_S1_CodM8
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodM9Column() As DataColumn
            Get
                Return Me.dcTot_S1_CodM9
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodN1Column() As DataColumn
            Get
                Return Me.dcTot_S1_CodN1
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodN2Column() As DataColumn
            Get
                Return Me.dcTot_S1_CodN2
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodN3Column() As DataColumn
            Get
                Return Me.dcTot_S1_CodN3
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodN4Column() As DataColumn
            Get
                Return Me.dcTot_S1_CodN4
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodN5Column() As DataColumn
            Get
                Return Me.dcTot_S1_CodN5
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodN6Column() As DataColumn
            Get
                Return Me.dcTot_S1_CodN6
            End Get
        End Property

        ''' <summary>
        ''' FindByKey's third argument has the same name as this column, but Rows.Find matches key
        ''' values by their position in the table's PrimaryKey, not by name. So this column is
        ''' searched only if it is the third key column.
        ''' </summary>
        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property

        Public ReadOnly Property TN17RecACEInnColumn() As DataColumn
            Get
                Return Me.dcTN17RecACEInn
            End Get
        End Property


        ''' <summary>
        ''' Rows.Count also counts rows marked Deleted until AcceptChanges removes them. Count can
        ''' therefore be larger than the number of rows whose values can still be read. Loops up to
        ''' Count - 1 through Item must expect deleted rows.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_122Row
            Get
                ' This returns the row at that position whatever bridator RowState, including Deleted
                ' rows. An index below zero or at least Count throws IndexOutOfRangeException.
                Return CType(Me.Rows(index), _760_122Row)
            End Get
        End Property


        ' CLONE STRUTTURA DATA TABLE
        Public Overrides Function Clone() As DataTable
            ' DataTable.Clone copies the schema (columns, constraints) but no rows into a new
            ' instance. The CType throws InvalidCastException if the base class hands back any
            ' other type than _760_122DataTable.
            Dim cln As _760_122DataTable = CType(MyBase.Clone(), _760_122DataTable)
            ' The column accessors only return fields and never look a column up by name. InitVars
            ' is therefore run on the new instance before it is handed back, not on Me. Callers of
            ' the clone rely on this step for that instance's column properties.
            cln.InitVars()
            Return cln
        End Function

        ' FACTORY NUOVA RECORD
        Public Function New_760_122Row() As _760_122Row
            ' DataTable.NewRow builds the row through the NewRowFromBuilder override below, so the
            ' cast always holds here. The new row is detached: it has the schema's default values
            ' but is not in Rows until Add_760_122Row is called. A row that is never added is
            ' simply dropped.
            Return CType(Me.NewRow(), _760_122Row)
        End Function

        ' DELETE RECORD 
        Public Sub Remove_760_122Row(ByVal row As _760_122Row)
            ' DataRowCollection.Remove works like Delete followed by AcceptChanges on that row.
            ' The row leaves Rows at once and no Deleted state is kept for it, so a later update
            ' pass over the changes will not see it. A row that does not belong to this collection
            ' makes Remove throw ArgumentException.
            Me.Rows.Remove(row)
        End Sub

        ' AGGIUNTA RECORD
        Public Sub Add_760_122Row(ByVal row As _760_122Row)
            ' Rows.Add attaches a detached row and checks the table's constraints at that moment.
            ' A row already in a table throws ArgumentException. A row whose primary key values
            ' repeat an existing row throws ConstraintException while constraints are enforced.
            ' The added row is in the Added state until AcceptChanges.
            Me.Rows.Add(row)
        End Sub

        ' ENUMERATOR
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' This enumerates Rows directly, so it yields every row, including Deleted ones, as
            ' plain objects. Adding or removing rows while the enumeration is running makes the
            ' enumerator throw InvalidOperationException on its next step.
            Return Me.Rows.GetEnumerator()
        End Function


        ' FACTORY NUOVA RECORD
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' DataTable calls this for every row it creates: NewRow, loading and merging all go
            ' through it. That is why every row in this table is a _760_122Row and every cast to
            ' that type in this class succeeds.
            Return New _760_122Row(builder)
        End Function

        ' TIPO NUOVA RECORD
        Protected Overrides Function GetRowType() As System.Type
            ' DataTable uses this type when it builds row arrays, so arrays it hands out, such as
            ' the result of Select, hold _760_122Row elements. It must stay in step with the type
            ' built in NewRowFromBuilder.
            Return GetType(_760_122Row)
        End Function

        'FIND BY KEY
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _760_122Row
            ' Rows.Find needs the table's PrimaryKey to have exactly three columns. It throws
            ' MissingPrimaryKeyException when there is no key and ArgumentException when the key
            ' has a different number of columns. The three values are matched in PrimaryKey order,
            ' for example FindByKey("A", "B", "1") returns the row whose first, second and third
            ' key columns hold A, B and 1. When no row matches, Find returns Nothing and the CType
            ' passes that Nothing through, so callers must test for it.
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _760_122Row)
        End Function

    End Class

    ' ************************************************ _760_122Row ******************************************************************
    '
    '
    ' ************************************************ _760_122Row ******************************************************************
    <System.Diagnostics.DebuggerStepThrough()>
    Partial Public Class _760_122Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase


        ''' <summary>
        ''' Only code in this assembly can build rows this way. In practice the DataTable calls it
        ''' through NewRowFromBuilder with a builder that already ties the row to its table.
        ''' </summary>
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The table is cast once and kept, so each property below reaches its column through
            ' this field instead of casting Me.Table every time. The cast holds for rows built by
            ' this table's NewRowFromBuilder. Every accessor depends on this field being set here,
            ' before any property is read.
            Me.dt760_122 = CType(Me.Table, _760_122DataTable)
        End Sub

        'COLONNA FLAG
        Public Property [FLAG]() As String
            Get
                ' Me(column) reads the row's default version of that value. On a row marked
                ' Deleted this throws DeletedRowInaccessibleException before GetFieldString runs.
                ' The ColumnName is read at call time, so a renamed column passes its new name.
                Return [GetFieldString](Me(Me.dt760_122.FLAGColumn), Me.dt760_122.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The setter also evaluates Me(column) to pass the current value into SetField.
                ' Writing to a deleted row therefore fails on that read first, the same way the
                ' getter does.
                [SetField](Me(Me.dt760_122.FLAGColumn), Value, Me.dt760_122.FLAGColumn.ColumnName)
            End Set
        End Property

        'COLONNA DATVAR
        Public Property [DatVar]() As String
            Get
                Return [GetFieldString](Me(Me.dt760_122.DatVarColumn), Me.dt760_122.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                [SetField](Me(Me.dt760_122.DatVarColumn), Value, Me.dt760_122.DatVarColumn.ColumnName)
            End Set
        End Property

        'COLONNA ORAVAR
        Public Property [OraVar]() As String
            Get
                Return [GetFieldString](Me(Me.dt760_122.OraVarColumn), Me.dt760_122.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                [SetField](Me(Me.dt760_122.OraVarColumn), Value, Me.dt760_122.OraVarColumn.ColumnName)
            End Set
        End Property

        'COLONNA FLAGEDIT
        Public Property [FlagEdit]() As String
            Get
                Return [GetFieldString](Me(Me.dt760_122.FlagEditColumn), Me.dt760_122.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                [SetField](Me(Me.dt760_122.FlagEditColumn), Value, Me.dt760_122.FlagEditColumn.ColumnName)
            End Set
        End Property

        'COLONNA CHIAVEPADRE
        Public Property [ChiavePadre]() As String
            Get
                ' ChiavePadre and ChiaveCustom share their names with FindByKey's first two
                ' arguments. Find still compares values only by the position of each column in
                ' PrimaryKey.
                Return [GetFieldString](Me(Me.dt760_122.ChiavePadreColumn), Me.dt760_122.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                [SetField](Me(Me.dt760_122.ChiavePadreColumn), Value, Me.dt760_122.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        'COLONNA CHIAVECUSTOM
        Public Property [ChiaveCustom]() As String
            Get
                Return [GetFieldString](Me(Me.dt760_122.ChiaveCustomColumn), Me.dt760_122.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                [SetField](Me(Me.dt760_122.ChiaveCustomColumn), Value, Me.dt760_122.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        'COLONNA CALC_TN
        Public Property [Calc_TN]() As Short
            Get
                ' The value is read through GetFieldShort, which is passed the current value and
                ' the column name, as for the String columns above.
                Return [GetFieldShort](Me(Me.dt760_122.Calc_TNColumn), Me.dt760_122.Calc_TNColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The check is a substring test on the text "0|1|2". A Short can never turn into a
                ' string holding "|", so only 0, 1 and 2 pass. For example, 3 gives "3" and 12
                ' gives "12", neither of which occurs in the text, so both are refused. Negative
                ' values such as -1 are refused too.
                If ("0|1|2").Contains(Value.ToString) = False Then
                    ' MsgBox opens a modal message box and halts this thread until the user closes
                    ' it. Any code that sets this property, including code with no user present,
                    ' waits on that box for every refused value.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_TN della tabella 760_122", Value.ToString))
                    ' Exit Property returns from the setter normally, without an exception.
                    ' SetField is not called and the column keeps its previous value. A caller can
                    ' tell that the assignment was refused only by reading the property back.
                    Exit Property
                End If
                [SetField](Me(Me.dt760_122.Calc_TNColumn), Value, Me.dt760_122.Calc_TNColumn.ColumnName)
            End Set
        End Property

        'COLONNA FORZADATI
        Public Property [ForzaDati]() As String
            Get
                Return [GetFieldString](Me(Me.dt760_122.ForzaDatiColumn), Me.dt760_122.ForzaDatiColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                [SetField](Me(Me.dt760_122.ForzaDatiColumn), Value, Me.dt760_122.ForzaDatiColumn.ColumnName)
            End Set
        End Property

        'COLONNA TIPOTRA
        Public Property [TipoTra]() As Short
            Get
                Return [GetFieldShort](Me(Me.dt760_122.TipoTraColumn), Me.dt760_122.TipoTraColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' TipoTra keeps the same 0, 1 or 2 rule as Calc_TN, through the same substring
                ' test, message box and early exit. Any change to the accepted values has to be
                ' made in both setters, since each one has its own literal.
                If ("0|1|2").Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoTra della tabella 760_122", Value.ToString))
                    Exit Property
                End If
                [SetField](Me(Me.dt760_122.TipoTraColumn), Value, Me.dt760_122.TipoTraColumn.ColumnName)
            End Set
        End Property

        'COLONNA TN1_DaRJ
        Public Property [TN1_DaRJ]() As Long
            Get
                ' The parameterless getter always passes False as the third argument of
                ' GetFieldlong. TN1_DaRJ and TN1_DaRJ(False) therefore return the same value for
                ' the same row.
                Return [GetFieldlong](Me(Me.dt760_122.TN1_DaRJColumn), Me.dt760_122.TN1_DaRJColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The Long is passed to SetField unchanged. There is no range check like the one
                ' on the Short setters, so any Long value reaches SetField.
                [SetField](Me(Me.dt760_122.TN1_DaRJColumn), Value, Me.dt760_122.TN1_DaRJColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This read-only overload reads the same column as the property above. The only difference
        ''' is that the caller chooses the third argument of GetFieldlong. Because it has no setter,
        ''' writing still goes through the parameterless TN1_DaRJ.
        ''' </summary>
        Public ReadOnly Property [TN1_DaRJ](ByVal bolNegative As Boolean) As Long
            Get
                Return [GetFieldlong](Me(Me.dt760_122.TN1_DaRJColumn), Me.dt760_122.TN1_DaRJColumn.ColumnName, bolNegative)
            End Get
        End Property

        'COLONNA TN1_DaRF
        Public Property [TN1_DaRF]() As Long
            Get
                ' As with TN1_DaRJ, this getter fixes the third argument of GetFieldlong at False,
                ' so it returns what TN1_DaRF(False) returns.
                Return [GetFieldlong](Me(Me.dt760_122.TN1_DaRFColumn), Me.dt760_122.TN1_DaRFColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                [SetField](Me(Me.dt760_122.TN1_DaRFColumn), Value, Me.dt760_122.TN1_DaRFColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload exists so callers can pass True as the third argument of GetFieldlong for
        ''' TN1_DaRF. It reads the same column as the parameterless property and offers no way to
        ''' write.
        ''' </summary>
        Public ReadOnly Property [TN1_DaRF](ByVal bolNegative As Boolean) As Long
            Get
                Return [GetFieldlong](Me(Me.dt760_122.TN1_DaRFColumn), Me.dt760_122.TN1_DaRFColumn.ColumnName, bolNegative)
            End Get
        End Property

        'COLONNA TN1_DaRF73
        Public Property [TN1_DaRF73]() As Long
            Get
                ' TN1_DaRF73 follows the same pattern: this getter passes False, and the overload
                ' below takes that argument from the caller.
                Return [GetFieldlong](Me(Me.dt760_122.TN1_DaRF73Column), Me.dt760_122.TN1_DaRF73Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                [SetField](Me(Me.dt760_122.TN1_DaRF73Column), Value, Me.dt760_122.TN1_DaRF73Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The same column is read as in the TN1_DaRF73 property above. Passing False here gives
        ''' the same result as reading the parameterless property, while True is passed on to
        ''' GetFieldlong unchanged.
        ''' </summary>
        Public ReadOnly Property [TN1_DaRF73](ByVal bolNegative As Boolean) As Long
            Get
                Return [GetFieldlong](Me(Me.dt760_122.TN1_DaRF73Column), Me.dt760_122.TN1_DaRF73Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
