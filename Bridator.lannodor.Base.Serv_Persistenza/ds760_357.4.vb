Option Strict Off
Option Explicit On

Imports System
Imports System.Data


Partial Public Class ds760_357
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_357DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each column property returns the same cached DataColumn on every call, and the row
        ''' properties index by these objects, not by column name.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal77Column() As DataColumn
            Get
                ' Row accessors look up these dc fields each time they run, so assigning a
                ' different DataColumn to a field changes which column every accessor reads or
                ' writes from then on.
                Return Me.dcF55_VarDimVal77
            End Get
        End Property
        Public ReadOnly Property F55_VarDimCod79Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod79
            End Get
        End Property
        Public ReadOnly Property F55_VarDimVal79Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal79
            End Get
        End Property
        Public ReadOnly Property F55_VarDimCod80Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod80
            End Get
        End Property
        Public ReadOnly Property F55_VarDimVal80Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal80
            End Get
        End Property
        Public ReadOnly Property F55_VarDimCod81Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod81
            End Get
        End Property
        Public ReadOnly Property F55_VarDimVal81Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal81
            End Get
        End Property
        Public ReadOnly Property F55_VarDimCod82Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod82
            End Get
        End Property
        Public ReadOnly Property F55_VarDimVal82Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal82
            End Get
        End Property
        Public ReadOnly Property F55_VarDimCod85Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod85
            End Get
        End Property
        Public ReadOnly Property F55_VarDimVal85Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal85
            End Get
        End Property
        Public ReadOnly Property F55_VarDimCod99Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod99
            End Get
        End Property
        Public ReadOnly Property F55_VarDimVal99Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal99
            End Get
        End Property
        Public ReadOnly Property F55_AltreVarDimTOTColumn() As DataColumn
            Get
                Return Me.dcF55_AltreVarDimTOT
            End Get
        End Property
        ''' <summary>
        ''' The getter only reads the field. If the field has not been assigned it returns Nothing,
        ''' and indexing a row with Nothing throws ArgumentNullException.
        ''' </summary>
        Public ReadOnly Property F56_VarDimTOTColumn() As DataColumn
            Get
                Return Me.dcF56_VarDimTOT
            End Get
        End Property
        Public ReadOnly Property F57_SommaAlgColumn() As DataColumn
            Get
                Return Me.dcF57_SommaAlg
            End Get
        End Property
        Public ReadOnly Property F58_ReddPart_c3Column() As DataColumn
            Get
                Return Me.dcF58_ReddPart_c3
            End Get
        End Property
        Public ReadOnly Property F58_ReddPart_TOTColumn() As DataColumn
            Get
                Return Me.dcF58_ReddPart_TOT
            End Get
        End Property
        Public ReadOnly Property F59_PerdPart_TOTColumn() As DataColumn
            Get
                Return Me.dcF59_PerdPart_TOT
            End Get
        End Property
        Public ReadOnly Property F60_PerditeNoCompColumn() As DataColumn
            Get
                Return Me.dcF60_PerditeNoComp
            End Get
        End Property
        Public ReadOnly Property F60_ReddLordo_c2Column() As DataColumn
            Get
                Return Me.dcF60_ReddLordo_c2
            End Get
        End Property
        Public ReadOnly Property F61_ErogLib_c2Column() As DataColumn
            Get
                Return Me.dcF61_ErogLib_c2
            End Get
        End Property
        Public ReadOnly Property F62_ProvEse_c2Column() As DataColumn
            Get
                Return Me.dcF62_ProvEse_c2
            End Get
        End Property
        Public ReadOnly Property F63_ReddPerd_EncSpPfColumn() As DataColumn
            Get
                Return Me.dcF63_ReddPerd_EncSpPf
            End Get
        End Property
        Public ReadOnly Property F64_PerditeComp_c1Column() As DataColumn
            Get
                Return Me.dcF64_PerditeComp_c1
            End Get
        End Property
        Public ReadOnly Property F64_PerditeComp_c2Column() As DataColumn
            Get
                Return Me.dcF64_PerditeComp_c2
            End Get
        End Property
        Public ReadOnly Property F64_PerditeComp_c3Column() As DataColumn
            Get
                Return Me.dcF64_PerditeComp_c3
            End Get
        End Property
        Public ReadOnly Property F65_Reddito_ENC_PFColumn() As DataColumn
            Get
                Return Me.dcF65_Reddito_ENC_PF
            End Get
        End Property
        Public ReadOnly Property F66_AV_CreFondC1Column() As DataColumn
            Get
                Return Me.dcF66_AV_CreFondC1
            End Get
        End Property
        Public ReadOnly Property F66_AV_CreEsteroC1Column() As DataColumn
            Get
                Return Me.dcF66_AV_CreEsteroC1
            End Get
        End Property
        Public ReadOnly Property F66_AV_RitC1Column() As DataColumn
            Get
                Return Me.dcF66_AV_RitC1
            End Get
        End Property
        Public ReadOnly Property F66_AV_EccTrasC1Column() As DataColumn
            Get
                Return Me.dcF66_AV_EccTrasC1
            End Get
        End Property
        Public ReadOnly Property F66_AV_CreAltriC1Column() As DataColumn
            Get
                Return Me.dcF66_AV_CreAltriC1
            End Get
        End Property
        Public ReadOnly Property F66_AV_AccTrasC1Column() As DataColumn
            Get
                Return Me.dcF66_AV_AccTrasC1
            End Get
        End Property
        Public ReadOnly Property F66_AV_ImpEstereC1Column() As DataColumn
            Get
                Return Me.dcF66_AV_ImpEstereC1
            End Get
        End Property
        Public ReadOnly Property F66_AV_ImpSostC1Column() As DataColumn
            Get
                Return Me.dcF66_AV_ImpSostC1
            End Get
        End Property
        ''' <summary>
        ''' Callers get the DataColumn object itself, so they can read its DataType, AllowDBNull or
        ''' DefaultValue, or use its ColumnName in Select and Compute expressions.
        ''' </summary>
        Public ReadOnly Property F118_c1_TotColumn() As DataColumn
            Get
                Return Me.dcF118_c1_Tot
            End Get
        End Property
        Public ReadOnly Property F118_c2_TotColumn() As DataColumn
            Get
                Return Me.dcF118_c2_Tot
            End Get
        End Property
        Public ReadOnly Property F118_c3Column() As DataColumn
            Get
                Return Me.dcF118_c3
            End Get
        End Property
        Public ReadOnly Property F118_c4Column() As DataColumn
            Get
                Return Me.dcF118_c4
            End Get
        End Property
        Public ReadOnly Property F118_c5Column() As DataColumn
            Get
                Return Me.dcF118_c5
            End Get
        End Property
        Public ReadOnly Property F118_c6Column() As DataColumn
            Get
                Return Me.dcF118_c6
            End Get
        End Property
        Public ReadOnly Property F119_c1Column() As DataColumn
            Get
                Return Me.dcF119_c1
            End Get
        End Property
        Public ReadOnly Property F119_c2Column() As DataColumn
            Get
                Return Me.dcF119_c2
            End Get
        End Property
        Public ReadOnly Property F119_c3Column() As DataColumn
            Get
                Return Me.dcF119_c3
            End Get
        End Property
        Public ReadOnly Property F119_c4Column() As DataColumn
            Get
                Return Me.dcF119_c4
            End Get
        End Property
        Public ReadOnly Property F119_c5Column() As DataColumn
            Get
                Return Me.dcF119_c5
            End Get
        End Property
        Public ReadOnly Property F119_c6Column() As DataColumn
            Get
                Return Me.dcF119_c6
            End Get
        End Property
        Public ReadOnly Property F119_c7Column() As DataColumn
            Get
                Return Me.dcF119_c7
            End Get
        End Property
        Public ReadOnly Property F120_c3Column() As DataColumn
            Get
                Return Me.dcF120_c3
            End Get
        End Property
        Public ReadOnly Property F120_c4Column() As DataColumn
            Get
                Return Me.dcF120_c4
            End Get
        End Property
        Public ReadOnly Property F120_c5Column() As DataColumn
            Get
                Return Me.dcF120_c5
            End Get
        End Property
        Public ReadOnly Property F120_c6Column() As DataColumn
            Get
                Return Me.dcF120_c6
            End Get
        End Property
        Public ReadOnly Property F120_c7Column() As DataColumn
            Get
                Return Me.dcF120_c7
            End Get
        End Property
        Public ReadOnly Property F121Column() As DataColumn
            Get
                Return Me.dcF121
            End Get
        End Property
        Public ReadOnly Property F121AttColumn() As DataColumn
            Get
                Return Me.dcF121Att
            End Get
        End Property
        Public ReadOnly Property F122_ROLResColumn() As DataColumn
            Get
                Return Me.dcF122_ROLRes
            End Get
        End Property
        Public ReadOnly Property F122_IntPassColumn() As DataColumn
            Get
                Return Me.dcF122_IntPass
            End Get
        End Property
        Public ReadOnly Property F122_IntPassDedColumn() As DataColumn
            Get
                Return Me.dcF122_IntPassDed
            End Get
        End Property
        Public ReadOnly Property F122_EccColumn() As DataColumn
            Get
                Return Me.dcF122_Ecc
            End Get
        End Property
        ''' <summary>
        ''' A DataColumn returned here belongs to this table only. Indexing a row of another table
        ''' with it, including a row of a clone, throws ArgumentException.
        ''' </summary>
        Public ReadOnly Property F130_Art167Column() As DataColumn
            Get
                Return Me.dcF130_Art167
            End Get
        End Property
        Public ReadOnly Property F130_CodIdEstColumn() As DataColumn
            Get
                Return Me.dcF130_CodIdEst
            End Get
        End Property
        Public ReadOnly Property F130_CodEstColumn() As DataColumn
            Get
                Return Me.dcF130_CodEst
            End Get
        End Property
        Public ReadOnly Property F130_Periodo5Column() As DataColumn
            Get
                Return Me.dcF130_Periodo5
            End Get
        End Property
        Public ReadOnly Property F130_Periodo4Column() As DataColumn
            Get
                Return Me.dcF130_Periodo4
            End Get
        End Property
        Public ReadOnly Property F130_Periodo3Column() As DataColumn
            Get
                Return Me.dcF130_Periodo3
            End Get
        End Property
        Public ReadOnly Property F130_Periodo2Column() As DataColumn
            Get
                Return Me.dcF130_Periodo2
            End Get
        End Property
        Public ReadOnly Property F130_Periodo1Column() As DataColumn
            Get
                Return Me.dcF130_Periodo1
            End Get
        End Property
        Public ReadOnly Property F130_PerdNettaColumn() As DataColumn
            Get
                Return Me.dcF130_PerdNetta
            End Get
        End Property
        Public ReadOnly Property F130_PerdNettaRicColumn() As DataColumn
            Get
                Return Me.dcF130_PerdNettaRic
            End Get
        End Property
        Public ReadOnly Property F130_ReddImpColumn() As DataColumn
            Get
                Return Me.dcF130_ReddImp
            End Get
        End Property
        Public ReadOnly Property F130_PerdNettaResColumn() As DataColumn
            Get
                Return Me.dcF130_PerdNettaRes
            End Get
        End Property
        Public ReadOnly Property F130_PerdNettaResTrColumn() As DataColumn
            Get
                Return Me.dcF130_PerdNettaResTr
            End Get
        End Property
        Public ReadOnly Property F130_CodFisColumn() As DataColumn
            Get
                Return Me.dcF130_CodFis
            End Get
        End Property
        Public ReadOnly Property F31_VarAumCod69Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod69
            End Get
        End Property
        Public ReadOnly Property F31_VarAumVal69Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal69
            End Get
        End Property
        Public ReadOnly Property F55_VarDimCod86Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod86
            End Get
        End Property
        Public ReadOnly Property F55_VarDimVal86Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal86
            End Get
        End Property
        Public ReadOnly Property F55_VarDimCod88Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod88
            End Get
        End Property
        Public ReadOnly Property F55_VarDimVal88Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal88
            End Get
        End Property
        Public ReadOnly Property F55_VarDimCod89Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod89
            End Get
        End Property
        Public ReadOnly Property F55_VarDimVal89Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal89
            End Get
        End Property
        ''' <summary>
        ''' Sys_Identity is not one of the FindByKey values, while Sys_ProcessId and Sys_UserNumber
        ''' are bridator last two.
        ''' </summary>
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                ' Sys_Identity takes no part in FindByKey, so finding a row by its Sys_Identity
                ' value needs Select or a loop over the rows.
                Return Me.dcSys_Identity
            End Get
        End Property
        Public ReadOnly Property Sys_ProcessIdColumn() As DataColumn
            Get
                ' Sys_ProcessId is part of the primary key. A row in Rows that takes the same five
                ' key values as another row raises ConstraintException while constraints are
                ' enforced.
                Return Me.dcSys_ProcessId
            End Get
        End Property
        Public ReadOnly Property Sys_UserNumberColumn() As DataColumn
            Get
                ' FindByKey needs a Sys_UserNumber that matches exactly. For example,
                ' FindByKey("A", "C", "M1", 12, 4) does not find the row stored with
                ' Sys_UserNumber 3.
                Return Me.dcSys_UserNumber
            End Get
        End Property
        Public ReadOnly Property F31_VarAumCod70Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod70
            End Get
        End Property
        Public ReadOnly Property F31_VarAumVal70Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal70
            End Get
        End Property
        Public ReadOnly Property F31_VarAumCod71Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod71
            End Get
        End Property
        Public ReadOnly Property F31_VarAumVal71Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal71
            End Get
        End Property
        Public ReadOnly Property F55_VarDimCod91Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod91
            End Get
        End Property
        Public ReadOnly Property F55_VarDimVal91Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal91
            End Get
        End Property
        Public ReadOnly Property F55_VarDimCod92Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod92
            End Get
        End Property
        Public ReadOnly Property F55_VarDimVal92Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal92
            End Get
        End Property
        Public ReadOnly Property F55_VarDimCod93Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod93
            End Get
        End Property
        Public ReadOnly Property F55_VarDimVal93Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal93
            End Get
        End Property
        Public ReadOnly Property F55_VarDimCod94Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod94
            End Get
        End Property
        Public ReadOnly Property F55_VarDimVal94Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal94
            End Get
        End Property
        ''' <summary>
        ''' The order of these properties does not set column order. Each column's Ordinal comes
        ''' from the order in which columns were added to the table.
        ''' </summary>
        Public ReadOnly Property F55_VarDimCod87Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod87
            End Get
        End Property
        Public ReadOnly Property F55_VarDimVal87Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal87
            End Get
        End Property


        ''' <summary>
        ''' Rows.Count includes rows marked Deleted until AcceptChanges, so it can be larger than
        ''' the number of rows whose fields can still be read.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                ' Worked example: add three rows, call AcceptChanges, then call Delete on one;
                ' Count stays 3 until the next AcceptChanges makes it 2. Calling Delete on a row
                ' still in the Added state removes it at once, so Count drops straight away.
                ' Detached rows are never counted.
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The index is a zero-based position in Rows, counting Deleted rows; an index outside 0 to
        ''' Count - 1 throws IndexOutOfRangeException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_357Row
            Get
                ' Positions shift when an earlier row is removed. An index held across
                ' Remove_760_357Row can then point to a different row or past the end.
                Return CType(Me.Rows(index), _760_357Row)
            End Get
        End Property

        ''' <summary>
        ''' MyBase.Clone copies the schema but not the rows. The column properties read the cached
        ''' dc fields, so InitVars is run on the copy before it is returned; otherwise those
        ''' properties on the clone could not be relied on to give the clone's own columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            ' The cast succeeds only if the base Clone creates an object of this table's runtime
            ' type. DataTable.Clone does this through CreateInstance unless that is overridden.
            Dim cln As _760_357DataTable = CType(MyBase.Clone, _760_357DataTable)
            ' The clone has new DataColumn objects. Columns cached from the source table would
            ' make row indexing on the clone throw ArgumentException.
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' The row is detached: it has this table's schema and defaults but is not in Rows, so
        ''' Count, Item and FindByKey do not see it until Add_760_357Row is called.
        ''' </summary>
        Public Function New_760_357Row() As _760_357Row
            ' NewRow calls NewRowFromBuilder, so the _760_357Row constructor runs and sets
            ' dt760_357 before the caller gets the row. Each column starts at its DefaultValue,
            ' and RowState is Detached.
            Return CType(Me.NewRow, _760_357Row)
        End Function

        ''' <summary>
        ''' Rows.Remove deletes and accepts in one step, so the row leaves no Deleted entry for
        ''' GetChanges or an adapter update to send. Calling Delete on the row is what keeps a
        ''' Deleted entry.
        ''' </summary>
        Public Sub Remove_760_357Row(ByVal row As _760_357Row)
            ' A row that is not in this table's Rows throws ArgumentException. The removed row
            ' becomes Detached and can be passed to Add_760_357Row again.
            Me.Rows.Remove(row)
        End Sub
        ''' <summary>
        ''' The row must come from New_760_357Row on this same table and must not already be in
        ''' Rows; otherwise ArgumentException is thrown. A row whose five key values duplicate an
        ''' existing row throws ConstraintException.
        ''' </summary>
        Public Sub Add_760_357Row(ByVal row As _760_357Row)
            ' Adding sets RowState to Added, which GetChanges and an adapter update pick up.
            ' Primary key columns do not allow DBNull, so a row with any of the five key values
            ' still null throws NoNullAllowedException.
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' This yields every row in Rows, including Deleted ones, and reading a field of a Deleted
        ''' row throws DeletedRowInaccessibleException. Adding or removing rows during the loop
        ''' throws InvalidOperationException.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' The enumerator yields Object. A For Each loop typed as _760_357Row casts each item,
            ' which works because NewRowFromBuilder creates only that type.
            Return Me.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' This makes NewRow build _760_357Row, which the CType casts in Item, New_760_357Row and
        ''' FindByKey depend on; a plain DataRow here would make those casts throw
        ''' InvalidCastException.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' ADO.NET supplies the builder whenever it creates a row for this table, including
            ' through NewRow and when rows are loaded or imported. The Friend constructor keeps
            ' other assemblies from creating rows directly.
            Return New _760_357Row(builder)
        End Function

        ''' <summary>
        ''' This must name the same type that NewRowFromBuilder creates, because ADO.NET uses it for
        ''' the typed row arrays it builds from this table, such as those returned by Select.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            ' If this type did not match NewRowFromBuilder, the typed arrays ADO.NET builds from
            ' this table could not hold the rows it creates.
            Return GetType(_760_357Row)
        End Function

        ''' <summary>
        ''' Rows.Find matches the values against the primary key columns in their defined order, so
        ''' this array must keep the order ChiavePadre, ChiaveCustom, ChiaveMov, Sys_ProcessId,
        ''' Sys_UserNumber. It returns Nothing when no row matches. It throws
        ''' MissingPrimaryKeyException if the table has no primary key, and ArgumentException if the
        ''' key has a different number of columns. Example: FindByKey("A", "C", "M1", 12, 3) finds
        ''' only the row whose five key values are exactly these.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_ProcessId As Integer, ByVal Sys_UserNumber As Integer) As _760_357Row
            ' String key values are compared using the table's CaseSensitive and Locale settings.
            ' With CaseSensitive False, FindByKey("a", "C", "M1", 12, 3) also finds a row stored
            ' with ChiavePadre "A". With Option Strict Off, the Integer arguments are boxed into
            ' the Object array without explicit conversion.
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_ProcessId, Sys_UserNumber}), _760_357Row)
        End Function

    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _760_357Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        ''' <summary>
        ''' DebuggerStepThrough on the class makes the debugger step over this constructor and every
        ''' accessor below, instead of stepping into them.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' The base constructor attaches the row to the builder's table. Me.Table is only valid
            ' after this call, so it must stay first.
            MyBase.New(rb)
            ' The Friend constructor is reached through NewRowFromBuilder, so Me.Table is a
            ' _760_357DataTable; a builder from another table type would make this cast throw.
            Me.dt760_357 = CType(Me.Table, _760_357DataTable)
        End Sub

        ''' <summary>
        ''' Each accessor indexes the row by the cached DataColumn, not by name, while the
        ''' ColumnName passed to the helper is read on each call.
        ''' </summary>
        Public Property FLAG() As String
            Get
                ' The raw column value is read first, so GetFieldString receives DBNull.Value when
                ' the column is null; the column name is passed along with it.
                Return GetFieldString(Me(Me.dt760_357.FLAGColumn), Me.dt760_357.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Me(column) is a property, so Visual Basic writes SetField's result back to the
                ' column only if SetField's first parameter is ByRef; in that case the copy-back
                ' happens after SetField returns. Reading Me(column) on a Deleted row throws
                ' DeletedRowInaccessibleException before SetField runs.
                SetField(Me(Me.dt760_357.FLAGColumn), Value, Me.dt760_357.FLAGColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' ChiavePadre, ChiaveCustom and ChiaveMov are the first three FindByKey values, so
        ''' changing them on an added row changes which FindByKey call finds it.
        ''' </summary>
        Public Property ChiavePadre() As String
            Get
                Return GetFieldString(Me(Me.dt760_357.ChiavePadreColumn), Me.dt760_357.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' If the new value reaches the column while the row is in Rows, FindByKey must be
                ' called with the new ChiavePadre to find the row afterwards.
                SetField(Me(Me.dt760_357.ChiavePadreColumn), Value, Me.dt760_357.ChiavePadreColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(Me.dt760_357.ChiaveCustomColumn), Me.dt760_357.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' ChiaveCustom is the second FindByKey value, so a change here has the same key
                ' effects as a change to ChiavePadre.
                SetField(Me(Me.dt760_357.ChiaveCustomColumn), Value, Me.dt760_357.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveMov() As String
            Get
                Return GetFieldString(Me(Me.dt760_357.ChiaveMovColumn), Me.dt760_357.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' ChiaveMov is the third key value, and it is compared in the position right after
                ' ChiaveCustom in FindByKey.
                SetField(Me(Me.dt760_357.ChiaveMovColumn), Value, Me.dt760_357.ChiaveMovColumn.ColumnName)
            End Set
        End Property
        Public Property F_AttAgr() As String
            Get
                Return GetFieldString(Me(Me.dt760_357.F_AttAgrColumn), Me.dt760_357.F_AttAgrColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Not part of the key, so changing this value never affects which FindByKey call
                ' finds the row.
                SetField(Me(Me.dt760_357.F_AttAgrColumn), Value, Me.dt760_357.F_AttAgrColumn.ColumnName)
            End Set
        End Property
        Public Property F_AttEnoEleo() As String
            Get
                Return GetFieldString(Me(Me.dt760_357.F_AttEnoEleoColumn), Me.dt760_357.F_AttEnoEleoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_357.F_AttEnoEleoColumn), Value, Me.dt760_357.F_AttEnoEleoColumn.ColumnName)
            End Set
        End Property
        Public Property F_AssFisc() As String
            Get
                Return GetFieldString(Me(Me.dt760_357.F_AssFiscColumn), Me.dt760_357.F_AssFiscColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_357.F_AssFiscColumn), Value, Me.dt760_357.F_AssFiscColumn.ColumnName)
            End Set
        End Property
        Public Property F1Codif() As String
            Get
                Return GetFieldString(Me(Me.dt760_357.F1CodifColumn), Me.dt760_357.F1CodifColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Like the other String setters, this passes the column's current value, the new
                ' value and the column name to SetField.
                SetField(Me(Me.dt760_357.F1CodifColumn), Value, Me.dt760_357.F1CodifColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This is a Short column read through GetFieldShort, and unlike the Long amounts below it
        ''' has no bolNegative form.
        ''' </summary>
        Public Property F1_CausaEsclStudi() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_357.F1_CausaEsclStudiColumn), Me.dt760_357.F1_CausaEsclStudiColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' With Option Strict Off, a caller can assign an Integer here. With overflow
                ' checks on, which is the default, a value outside -32768 to 32767, such as 40000,
                ' throws OverflowException at the caller's conversion, before SetField runs.
                SetField(Me(Me.dt760_357.F1_CausaEsclStudiColumn), Value, Me.dt760_357.F1_CausaEsclStudiColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The parameterless getter is the same as the bolNegative overload with False; the setter
        ''' has no bolNegative form.
        ''' </summary>
        Public Property F2_ImpScritCont() As Long
            Get
                ' The getter passes the raw Object value to GetFieldLong, which receives
                ' DBNull.Value when the column is null, as with the String helpers.
                Return GetFieldLong(Me(Me.dt760_357.F2_ImpScritContColumn), Me.dt760_357.F2_ImpScritContColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter stores Value unchanged; it has no counterpart to the bolNegative flag
                ' used by the getters.
                SetField(Me(Me.dt760_357.F2_ImpScritContColumn), Value, Me.dt760_357.F2_ImpScritContColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This uses the same column and helper as F2_ImpScritCont above; only the bolNegative flag
        ''' passed to GetFieldLong differs.
        ''' </summary>
        Public ReadOnly Property F2_ImpScritCont(ByVal bolNegative As Boolean) As Long
            Get
                ' The two F2_ImpScritCont properties differ in parameter count. F2_ImpScritCont
                ' with no argument uses the read-write property, and F2_ImpScritCont(True) uses
                ' this read-only one.
                Return GetFieldLong(Me(Me.dt760_357.F2_ImpScritContColumn), Me.dt760_357.F2_ImpScritContColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property F4_UtileEserc() As Long
            Get
                ' Same pattern as F2_ImpScritCont: the parameterless getter passes False as
                ' bolNegative.
                Return GetFieldLong(Me(Me.dt760_357.F4_UtileEsercColumn), Me.dt760_357.F4_UtileEsercColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_357.F4_UtileEsercColumn), Value, Me.dt760_357.F4_UtileEsercColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F4_UtileEserc(ByVal bolNegative As Boolean) As Long
            Get
                ' This overload cannot be assigned to, so writes must go through the parameterless
                ' F4_UtileEserc.
                Return GetFieldLong(Me(Me.dt760_357.F4_UtileEsercColumn), Me.dt760_357.F4_UtileEsercColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property F5_PerditaEserc() As Long
            Get
                ' F5_PerditaEserc follows the F2 pattern: a read-write form that passes False, and
                ' a read-only overload that takes bolNegative.
                Return GetFieldLong(Me(Me.dt760_357.F5_PerditaEsercColumn), Me.dt760_357.F5_PerditaEsercColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_357.F5_PerditaEsercColumn), Value, Me.dt760_357.F5_PerditaEsercColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F5_PerditaEserc(ByVal bolNegative As Boolean) As Long
            Get
                ' Only the flag differs from the parameterless getter. The column and the column
                ' name passed are the same.
                Return GetFieldLong(Me(Me.dt760_357.F5_PerditaEsercColumn), Me.dt760_357.F5_PerditaEsercColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property F6_CompPos_AmmortUni() As Long
            Get
                Return GetFieldLong(Me(Me.dt760_357.F6_CompPos_AmmortUniColumn), Me.dt760_357.F6_CompPos_AmmortUniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Like the other Long setters, this writes through SetField with the column's
                ' current value and name.
                SetField(Me(Me.dt760_357.F6_CompPos_AmmortUniColumn), Value, Me.dt760_357.F6_CompPos_AmmortUniColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F6_CompPos_AmmortUni(ByVal bolNegative As Boolean) As Long
            Get
                ' F6_CompPos_AmmortUni(True) resolves here, and F6_CompPos_AmmortUni with no
                ' argument resolves to the read-write property above.
                Return GetFieldLong(Me(Me.dt760_357.F6_CompPos_AmmortUniColumn), Me.dt760_357.F6_CompPos_AmmortUniColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property F6_CompPos_RettifUni() As Long
            Get
                ' This getter passes False as bolNegative, like the parameterless getters above
                ' it.
                Return GetFieldLong(Me(Me.dt760_357.F6_CompPos_RettifUniColumn), Me.dt760_357.F6_CompPos_RettifUniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Value goes to SetField together with the column's current value and name; a
                ' Deleted row throws when that current value is read.
                SetField(Me(Me.dt760_357.F6_CompPos_RettifUniColumn), Value, Me.dt760_357.F6_CompPos_RettifUniColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
