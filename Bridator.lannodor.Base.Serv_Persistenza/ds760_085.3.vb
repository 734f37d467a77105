' Defines, for the ds760_085 dataset, a strongly typed table and its matching row class. The table
' stores each column in a field and exposes it through a read-only accessor, and it wraps typed
' row creation, adding, removing, key lookup and enumeration. Because NewRowFromBuilder builds
' every row as a _760_085Row, the casts in Item, New_760_085Row and FindByKey hold for rows this
' table creates. Each row caches its owning table in its constructor, and every row property
' reaches its column through that cached table, reading through GetFieldString or GetFieldShort
' and writing through SetField of DataRowBase. The column fields must be set by InitVars before
' any accessor or row property is used, and Clone repeats that step on the copy. Two Short
' properties accept only listed codes and show a message box for any other value instead of
' storing it.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_085
    Inherits DataSetBase


    Partial Public Class _760_085DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable


        ''' <summary>
        ''' Every column accessor returns the column object held in a field of the table. The
        ''' properties are read-only, so callers can use the column to index rows or read bridator name,
        ''' but cannot replace it.
        ''' </summary>
        Public ReadOnly Property V12_ModColumn() As DataColumn
            Get
                ' The V12_Mod row property indexes the row with the column returned here, so this
                ' field must hold a column that belongs to this very table; a DataRow indexer
                ' given a column from another table throws instead of returning a value.
                Return Me.dcV12_Mod
            End Get
        End Property

        Public ReadOnly Property V12_AnnoColumn() As DataColumn
            Get
                Return Me.dcV12_Anno
            End Get
        End Property

        Public ReadOnly Property V13_TipoOpColumn() As DataColumn
            Get
                Return Me.dcV13_TipoOp
            End Get
        End Property

        Public ReadOnly Property V13_NumSoggColumn() As DataColumn
            Get
                Return Me.dcV13_NumSogg
            End Get
        End Property

        Public ReadOnly Property V13_DataColumn() As DataColumn
            Get
                Return Me.dcV13_Data
            End Get
        End Property

        Public ReadOnly Property V14Column() As DataColumn
            Get
                Return Me.dcV14
            End Get
        End Property

        Public ReadOnly Property V15Column() As DataColumn
            Get
                Return Me.dcV15
            End Get
        End Property

        Public ReadOnly Property V16_c1Column() As DataColumn
            Get
                Return Me.dcV16_c1
            End Get
        End Property

        Public ReadOnly Property V16_c2Column() As DataColumn
            Get
                Return Me.dcV16_c2
            End Get
        End Property

        Public ReadOnly Property V16_c3Column() As DataColumn
            Get
                Return Me.dcV16_c3
            End Get
        End Property

        Public ReadOnly Property V17_PartecColumn() As DataColumn
            Get
                Return Me.dcV17_Partec
            End Get
        End Property

        Public ReadOnly Property V18_c1Column() As DataColumn
            Get
                Return Me.dcV18_c1
            End Get
        End Property

        Public ReadOnly Property V18_c2Column() As DataColumn
            Get
                Return Me.dcV18_c2
            End Get
        End Property

        Public ReadOnly Property V18_c3Column() As DataColumn
            Get
                Return Me.dcV18_c3
            End Get
        End Property

        Public ReadOnly Property V19_c1Column() As DataColumn
            Get
                Return Me.dcV19_c1
            End Get
        End Property

        Public ReadOnly Property V19_c2Column() As DataColumn
            Get
                Return Me.dcV19_c2
            End Get
        End Property

        Public ReadOnly Property V19_c3Column() As DataColumn
            Get
                Return Me.dcV19_c3
            End Get
        End Property

        Public ReadOnly Property V20Column() As DataColumn
            Get
                Return Me.dcV20
            End Get
        End Property

        Public ReadOnly Property V21Column() As DataColumn
            Get
                Return Me.dcV21
            End Get
        End Property

        Public ReadOnly Property V22Column() As DataColumn
            Get
                Return Me.dcV22
            End Get
        End Property

        Public ReadOnly Property V27_c1Column() As DataColumn
            Get
                Return Me.dcV27_c1
            End Get
        End Property

        Public ReadOnly Property V27_c2Column() As DataColumn
            Get
                Return Me.dcV27_c2
            End Get
        End Property

        Public ReadOnly Property V28_c1Column() As DataColumn
            Get
                Return Me.dcV28_c1
            End Get
        End Property

        Public ReadOnly Property V28_c2Column() As DataColumn
            Get
                Return Me.dcV28_c2
            End Get
        End Property

        Public ReadOnly Property V29_c1Column() As DataColumn
            Get
                Return Me.dcV29_c1
            End Get
        End Property

        Public ReadOnly Property V29_c2Column() As DataColumn
            Get
                Return Me.dcV29_c2
            End Get
        End Property

        Public ReadOnly Property V30_c1Column() As DataColumn
            Get
                Return Me.dcV30_c1
            End Get
        End Property

        Public ReadOnly Property V30_c2Column() As DataColumn
            Get
                Return Me.dcV30_c2
            End Get
        End Property

        Public ReadOnly Property V31_c1Column() As DataColumn
            Get
                Return Me.dcV31_c1
            End Get
        End Property

        Public ReadOnly Property V31_c2Column() As DataColumn
            Get
                Return Me.dcV31_c2
            End Get
        End Property

        Public ReadOnly Property V33_c1Column() As DataColumn
            Get
                Return Me.dcV33_c1
            End Get
        End Property

        Public ReadOnly Property V33_c2Column() As DataColumn
            Get
                Return Me.dcV33_c2
            End Get
        End Property

        Public ReadOnly Property V35_CodFisColumn() As DataColumn
            Get
                Return Me.dcV35_CodFis
            End Get
        End Property

        Public ReadOnly Property V35_DenomColumn() As DataColumn
            Get
                Return Me.dcV35_Denom
            End Get
        End Property

        Public ReadOnly Property V36_CodifColumn() As DataColumn
            Get
                Return Me.dcV36_Codif
            End Get
        End Property

        Public ReadOnly Property V36_DescrColumn() As DataColumn
            Get
                Return Me.dcV36_Descr
            End Get
        End Property

        Public ReadOnly Property V36_ModColumn() As DataColumn
            Get
                Return Me.dcV36_Mod
            End Get
        End Property

        Public ReadOnly Property V36_AnnoColumn() As DataColumn
            Get
                Return Me.dcV36_Anno
            End Get
        End Property

        Public ReadOnly Property V36_DataColumn() As DataColumn
            Get
                Return Me.dcV36_Data
            End Get
        End Property

        Public ReadOnly Property V37Column() As DataColumn
            Get
                Return Me.dcV37
            End Get
        End Property

        Public ReadOnly Property V38c2Column() As DataColumn
            Get
                Return Me.dcV38c2
            End Get
        End Property

        Public ReadOnly Property V38c3Column() As DataColumn
            Get
                Return Me.dcV38c3
            End Get
        End Property

        Public ReadOnly Property V39c4Column() As DataColumn
            Get
                Return Me.dcV39c4
            End Get
        End Property

        Public ReadOnly Property V40c1Column() As DataColumn
            Get
                Return Me.dcV40c1
            End Get
        End Property

        Public ReadOnly Property V40c2Column() As DataColumn
            Get
                Return Me.dcV40c2
            End Get
        End Property

        Public ReadOnly Property V40c3Column() As DataColumn
            Get
                Return Me.dcV40c3
            End Get
        End Property

        Public ReadOnly Property V41c1Column() As DataColumn
            Get
                Return Me.dcV41c1
            End Get
        End Property

        Public ReadOnly Property V41c2Column() As DataColumn
            Get
                Return Me.dcV41c2
            End Get
        End Property

        Public ReadOnly Property V41c3Column() As DataColumn
            Get
                Return Me.dcV41c3
            End Get
        End Property

        Public ReadOnly Property V42c1Column() As DataColumn
            Get
                Return Me.dcV42c1
            End Get
        End Property

        Public ReadOnly Property V42c2Column() As DataColumn
            Get
                Return Me.dcV42c2
            End Get
        End Property

        Public ReadOnly Property V42c3Column() As DataColumn
            Get
                Return Me.dcV42c3
            End Get
        End Property

        Public ReadOnly Property V43c1Column() As DataColumn
            Get
                Return Me.dcV43c1
            End Get
        End Property

        Public ReadOnly Property V43c2Column() As DataColumn
            Get
                Return Me.dcV43c2
            End Get
        End Property

        Public ReadOnly Property V43c3Column() As DataColumn
            Get
                Return Me.dcV43c3
            End Get
        End Property

        Public ReadOnly Property V44c2Column() As DataColumn
            Get
                Return Me.dcV44c2
            End Get
        End Property

        Public ReadOnly Property V44c3Column() As DataColumn
            Get
                Return Me.dcV44c3
            End Get
        End Property

        Public ReadOnly Property V45c1Column() As DataColumn
            Get
                Return Me.dcV45c1
            End Get
        End Property

        Public ReadOnly Property V45c2Column() As DataColumn
            Get
                Return Me.dcV45c2
            End Get
        End Property

        Public ReadOnly Property V45c3Column() As DataColumn
            Get
                Return Me.dcV45c3
            End Get
        End Property

        Public ReadOnly Property V46c1Column() As DataColumn
            Get
                Return Me.dcV46c1
            End Get
        End Property

        Public ReadOnly Property V46c2Column() As DataColumn
            Get
                Return Me.dcV46c2
            End Get
        End Property

        Public ReadOnly Property V46c3Column() As DataColumn
            Get
                Return Me.dcV46c3
            End Get
        End Property

        Public ReadOnly Property V47c1Column() As DataColumn
            Get
                Return Me.dcV47c1
            End Get
        End Property

        Public ReadOnly Property V47c2Column() As DataColumn
            Get
                Return Me.dcV47c2
            End Get
        End Property

        Public ReadOnly Property V47c3Column() As DataColumn
            Get
                Return Me.dcV47c3
            End Get
        End Property

        Public ReadOnly Property V48c1Column() As DataColumn
            Get
                Return Me.dcV48c1
            End Get
        End Property

        Public ReadOnly Property V48c2Column() As DataColumn
            Get
                Return Me.dcV48c2
            End Get
        End Property

        Public ReadOnly Property V48c3Column() As DataColumn
            Get
                Return Me.dcV48c3
            End Get
        End Property

        Public ReadOnly Property V49Column() As DataColumn
            Get
                Return Me.dcV49
            End Get
        End Property

        Public ReadOnly Property V50Column() As DataColumn
            Get
                Return Me.dcV50
            End Get
        End Property

        Public ReadOnly Property V51Column() As DataColumn
            Get
                Return Me.dcV51
            End Get
        End Property

        Public ReadOnly Property V52Column() As DataColumn
            Get
                Return Me.dcV52
            End Get
        End Property

        Public ReadOnly Property V53Column() As DataColumn
            Get
                Return Me.dcV53
            End Get
        End Property

        Public ReadOnly Property V54Column() As DataColumn
            Get
                Return Me.dcV54
            End Get
        End Property

        Public ReadOnly Property V56c1Column() As DataColumn
            Get
                Return Me.dcV56c1
            End Get
        End Property

        Public ReadOnly Property V56c2Column() As DataColumn
            Get
                Return Me.dcV56c2
            End Get
        End Property

        Public ReadOnly Property V58_c1Column() As DataColumn
            Get
                Return Me.dcV58_c1
            End Get
        End Property

        Public ReadOnly Property V58_c2Column() As DataColumn
            Get
                Return Me.dcV58_c2
            End Get
        End Property

        Public ReadOnly Property V59_c1Column() As DataColumn
            Get
                Return Me.dcV59_c1
            End Get
        End Property

        Public ReadOnly Property V59_c2Column() As DataColumn
            Get
                Return Me.dcV59_c2
            End Get
        End Property

        Public ReadOnly Property V60_c1Column() As DataColumn
            Get
                Return Me.dcV60_c1
            End Get
        End Property

        Public ReadOnly Property V60_c2Column() As DataColumn
            Get
                Return Me.dcV60_c2
            End Get
        End Property

        Public ReadOnly Property V61_c1Column() As DataColumn
            Get
                Return Me.dcV61_c1
            End Get
        End Property

        Public ReadOnly Property V61_c2Column() As DataColumn
            Get
                Return Me.dcV61_c2
            End Get
        End Property

        Public ReadOnly Property V62_c1Column() As DataColumn
            Get
                Return Me.dcV62_c1
            End Get
        End Property

        Public ReadOnly Property V62_c2Column() As DataColumn
            Get
                Return Me.dcV62_c2
            End Get
        End Property

        Public ReadOnly Property V64_c1Column() As DataColumn
            Get
                Return Me.dcV64_c1
            End Get
        End Property

        Public ReadOnly Property V64_c2Column() As DataColumn
            Get
                Return Me.dcV64_c2
            End Get
        End Property

        ''' <summary>
        ''' Unlike most neighbouring accessors, the V66 group is distinguished by suffixes such as
        ''' Ires, EccArt43 or MaggSoc rather than c1/c2 numbers, so code that builds these column
        ''' names from a number pattern will not find them.
        ''' </summary>
        Public ReadOnly Property V66IresColumn() As DataColumn
            Get
                Return Me.dcV66Ires
            End Get
        End Property

        Public ReadOnly Property V66EccArt43Column() As DataColumn
            Get
                Return Me.dcV66EccArt43
            End Get
        End Property

        Public ReadOnly Property V66EccCFCColumn() As DataColumn
            Get
                Return Me.dcV66EccCFC
            End Get
        End Property

        Public ReadOnly Property V66LibyanTaxColumn() As DataColumn
            Get
                Return Me.dcV66LibyanTax
            End Get
        End Property

        Public ReadOnly Property V66TassaEticaColumn() As DataColumn
            Get
                Return Me.dcV66TassaEtica
            End Get
        End Property

        Public ReadOnly Property V66MaggSocColumn() As DataColumn
            Get
                Return Me.dcV66MaggSoc
            End Get
        End Property

        Public ReadOnly Property V67c1Column() As DataColumn
            Get
                Return Me.dcV67c1
            End Get
        End Property

        Public ReadOnly Property V67c2Column() As DataColumn
            Get
                Return Me.dcV67c2
            End Get
        End Property

        Public ReadOnly Property V67c3Column() As DataColumn
            Get
                Return Me.dcV67c3
            End Get
        End Property

        Public ReadOnly Property V67c4Column() As DataColumn
            Get
                Return Me.dcV67c4
            End Get
        End Property

        Public ReadOnly Property V67c5Column() As DataColumn
            Get
                Return Me.dcV67c5
            End Get
        End Property

        Public ReadOnly Property V67c6Column() As DataColumn
            Get
                Return Me.dcV67c6
            End Get
        End Property

        Public ReadOnly Property V68c1Column() As DataColumn
            Get
                Return Me.dcV68c1
            End Get
        End Property

        Public ReadOnly Property V68c2Column() As DataColumn
            Get
                Return Me.dcV68c2
            End Get
        End Property

        Public ReadOnly Property V68c3Column() As DataColumn
            Get
                Return Me.dcV68c3
            End Get
        End Property

        Public ReadOnly Property V68c4Column() As DataColumn
            Get
                Return Me.dcV68c4
            End Get
        End Property

        Public ReadOnly Property V68c5Column() As DataColumn
            Get
                Return Me.dcV68c5
            End Get
        End Property

        Public ReadOnly Property V68c6Column() As DataColumn
            Get
                Return Me.dcV68c6
            End Get
        End Property

        Public ReadOnly Property V70_CodFisColumn() As DataColumn
            Get
                Return Me.dcV70_CodFis
            End Get
        End Property

        Public ReadOnly Property V70_DenomColumn() As DataColumn
            Get
                Return Me.dcV70_Denom
            End Get
        End Property

        Public ReadOnly Property V72_CodifColumn() As DataColumn
            Get
                Return Me.dcV72_Codif
            End Get
        End Property

        Public ReadOnly Property V72_DescrColumn() As DataColumn
            Get
                Return Me.dcV72_Descr
            End Get
        End Property

        Public ReadOnly Property V72_ModColumn() As DataColumn
            Get
                Return Me.dcV72_Mod
            End Get
        End Property

        Public ReadOnly Property V72_AnnoColumn() As DataColumn
            Get
                Return Me.dcV72_Anno
            End Get
        End Property

        Public ReadOnly Property V72_DataColumn() As DataColumn
            Get
                Return Me.dcV72_Data
            End Get
        End Property

        Public ReadOnly Property V73Column() As DataColumn
            Get
                Return Me.dcV73
            End Get
        End Property

        Public ReadOnly Property V74_CodFisColumn() As DataColumn
            Get
                Return Me.dcV74_CodFis
            End Get
        End Property

        Public ReadOnly Property V74_DenomColumn() As DataColumn
            Get
                Return Me.dcV74_Denom
            End Get
        End Property

        Public ReadOnly Property V76_CodifColumn() As DataColumn
            Get
                Return Me.dcV76_Codif
            End Get
        End Property

        Public ReadOnly Property V76_DescrColumn() As DataColumn
            Get
                Return Me.dcV76_Descr
            End Get
        End Property

        Public ReadOnly Property V76_ModColumn() As DataColumn
            Get
                Return Me.dcV76_Mod
            End Get
        End Property

        Public ReadOnly Property V76_AnnoColumn() As DataColumn
            Get
                Return Me.dcV76_Anno
            End Get
        End Property

        Public ReadOnly Property V76_DataColumn() As DataColumn
            Get
                Return Me.dcV76_Data
            End Get
        End Property

        Public ReadOnly Property V77Column() As DataColumn
            Get
                Return Me.dcV77
            End Get
        End Property

        Public ReadOnly Property V55c1Column() As DataColumn
            Get
                Return Me.dcV55c1
            End Get
        End Property

        Public ReadOnly Property V55c2Column() As DataColumn
            Get
                Return Me.dcV55c2
            End Get
        End Property

        ''' <summary>
        ''' The Calc accessors cover only the even positions c2, c4 and c6 of the V67 and V68
        ''' groups, so code that loops over c1 to c6 must not expect a Calc column for the odd
        ''' positions.
        ''' </summary>
        Public ReadOnly Property V67Calc_c2Column() As DataColumn
            Get
                Return Me.dcV67Calc_c2
            End Get
        End Property

        Public ReadOnly Property V67Calc_c4Column() As DataColumn
            Get
                Return Me.dcV67Calc_c4
            End Get
        End Property

        Public ReadOnly Property V67Calc_c6Column() As DataColumn
            Get
                Return Me.dcV67Calc_c6
            End Get
        End Property

        Public ReadOnly Property V68Calc_c2Column() As DataColumn
            Get
                Return Me.dcV68Calc_c2
            End Get
        End Property

        Public ReadOnly Property V68Calc_c4Column() As DataColumn
            Get
                Return Me.dcV68Calc_c4
            End Get
        End Property

        Public ReadOnly Property V68Calc_c6Column() As DataColumn
            Get
                Return Me.dcV68Calc_c6
            End Get
        End Property

        Public ReadOnly Property V32_c1Column() As DataColumn
            Get
                Return Me.dcV32_c1
            End Get
        End Property

        Public ReadOnly Property V32_c2Column() As DataColumn
            Get
                Return Me.dcV32_c2
            End Get
        End Property

        Public ReadOnly Property V63_c1Column() As DataColumn
            Get
                Return Me.dcV63_c1
            End Get
        End Property

        Public ReadOnly Property V63_c2Column() As DataColumn
            Get
                Return Me.dcV63_c2
            End Get
        End Property

        Public ReadOnly Property V65_c1Column() As DataColumn
            Get
                Return Me.dcV65_c1
            End Get
        End Property

        Public ReadOnly Property V65_c2Column() As DataColumn
            Get
                Return Me.dcV65_c2
            End Get
        End Property

        Public ReadOnly Property V34_c1Column() As DataColumn
            Get
                Return Me.dcV34_c1
            End Get
        End Property

        Public ReadOnly Property V34_c2Column() As DataColumn
            Get
                Return Me.dcV34_c2
            End Get
        End Property

        Public ReadOnly Property V66AddIRESColumn() As DataColumn
            Get
                Return Me.dcV66AddIRES
            End Get
        End Property

        ''' <summary>
        ''' Sys_NumArc is the third value FindByKey passes to Rows.Find, so renaming or reordering
        ''' this column in the key means changing that method too.
        ''' </summary>
        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property

        ''' <summary>
        ''' Sys_Identity is the fourth and last FindByKey value and is passed there as an Integer,
        ''' so the column's data type must accept an Integer for the key comparison to match.
        ''' </summary>
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property

        ''' <summary>
        ''' Sys_NumDic is not among the values FindByKey passes, so a row cannot be looked up
        ''' through that method by this column.
        ''' </summary>
        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property

        ''' <summary>
        ''' Rows.Count still counts rows that were marked with Delete until AcceptChanges runs: with
        ''' 3 rows and one Delete call this returns 3, while removing one through Remove_760_085Row
        ''' gives 2 at once.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Indexes Rows by position, so an index below zero or not below Count throws rather than
        ''' returning Nothing; the cast holds because every row this table creates is a _760_085Row.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_085Row
            Get
                Return CType(Me.Rows(index), _760_085Row)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' DataTable.Clone copies only the schema, not the rows, and the copy has the same
            ' runtime type as this table, which is why the cast to _760_085DataTable holds.
            Dim cln As _760_085DataTable = CType(MyBase.Clone, _760_085DataTable)
            ' InitVars runs on the clone so bridator column fields refer to the clone's own columns.
            ' Without this, the column accessors of the copy would be left unset.
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' The new row has this table's schema and column defaults but is detached: it is not in
        ''' Rows, does not affect Count and cannot be found by FindByKey until Add_760_085Row is
        ''' called.
        ''' </summary>
        Public Function New_760_085Row() As _760_085Row
            ' NewRow builds the row through NewRowFromBuilder below, so the object is always a
            ' _760_085Row and the cast cannot fail.
            Return CType(Me.NewRow, _760_085Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection immediately instead of marking it
        ''' Deleted, so afterwards there is no pending deletion for a later update pass to send; a
        ''' row that is not in this table makes the call throw.
        ''' </summary>
        Public Sub Remove_760_085Row(ByVal row As _760_085Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' The row must come from New_760_085Row of this same table and must still be detached;
        ''' adding a row already in a table throws, and so does a value that breaks a constraint of
        ''' the table, such as a duplicate primary key.
        ''' </summary>
        Public Sub Add_760_085Row(ByVal row As _760_085Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the live Rows collection, so For Each can declare its loop variable as
        ''' _760_085Row; adding or removing rows while the loop runs makes the enumerator throw.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' DataTable calls this whenever it needs a new row, whether from NewRow or while loading
        ''' data, which is what makes every row of this table a _760_085Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _760_085Row(builder)
        End Function

        ''' <summary>
        ''' Tells the DataTable base which row class it holds, so that row arrays it creates
        ''' internally are of the typed row class and casting their elements to _760_085Row works.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_760_085Row)
        End Function

        ''' <summary>
        ''' Looks up a row by the table's primary key and returns Nothing when no row matches;
        ''' Rows.Find throws if the table has no primary key or if the number of values differs from
        ''' the number of key columns.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_085Row
            ' The array order ChiavePadre, ChiaveCustom, Sys_NumArc, Sys_Identity must match the
            ' order of the primary key columns, because Find compares values position by position;
            ' for example, swapping the first two arguments searches for a different key and
            ' usually returns Nothing.
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_085Row)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Partial Public Class _760_085Row
        Inherits DataRowBase

        ''' <summary>
        ''' Friend keeps construction inside the assembly; rows are meant to be created by the table
        ''' through NewRowFromBuilder, which passes in the builder that attaches the row to its
        ''' table.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Me.Table is only set once MyBase.New has run, so the cast must come after it;
            ' caching the typed table saves every property below from casting Me.Table again on
            ' each access.
            Me.dt760_085 = CType(Me.Table, _760_085DataTable)
        End Sub

        ''' <summary>
        ''' Each property passes both the current value, read through the row indexer for the
        ''' column, and the column name to GetFieldString, so the conversion and any handling of a
        ''' missing value are done in DataRowBase rather than here; reading a row in Deleted state
        ''' throws at the indexer.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_085.FLAGColumn), Me.dt760_085.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' SetField receives the current value, the new value and the column name, so any
                ' comparison or change tracking between old and new values is done in DataRowBase.
                Me.SetField(Me(Me.dt760_085.FLAGColumn), value, Me.dt760_085.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_085.DatVarColumn), Me.dt760_085.DatVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_085.DatVarColumn), value, Me.dt760_085.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_085.OraVarColumn), Me.dt760_085.OraVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_085.OraVarColumn), value, Me.dt760_085.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_085.FlagEditColumn), Me.dt760_085.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_085.FlagEditColumn), value, Me.dt760_085.FlagEditColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ChiavePadre is the first value FindByKey matches on; after this is changed on a row
        ''' already in the table, the row is found only under the new value.
        ''' </summary>
        Public Property ChiavePadre() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_085.ChiavePadreColumn), Me.dt760_085.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_085.ChiavePadreColumn), value, Me.dt760_085.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ChiaveCustom is the second FindByKey value, so changing it also changes the key under
        ''' which the row can be found.
        ''' </summary>
        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_085.ChiaveCustomColumn), Me.dt760_085.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_085.ChiaveCustomColumn), value, Me.dt760_085.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read through GetFieldShort instead of GetFieldString, so the conversion to Short for
        ''' this column is handled by DataRowBase.
        ''' </summary>
        Public Property Calcolo() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_085.CalcoloColumn), Me.dt760_085.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The check is a substring test on the text "0|1", not a parse: 0 gives "0" and 1
                ' gives "1", and both are found; 10 gives "10" and -1 gives "-1", and neither
                ' occurs in "0|1", so only 0 and 1 are stored.
                If ("0|1".Contains(value.ToString())) Then
                    Me.SetField(Me(Me.dt760_085.CalcoloColumn), value, Me.dt760_085.CalcoloColumn.ColumnName)
                Else
                    ' On a rejected value MsgBox shows a modal message naming the value and the
                    ' column, and the stored value stays as it was; no exception is raised, so the
                    ' caller cannot tell from the call itself that the write was refused.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 760_085", value.ToString))
                End If
            End Set
        End Property

        ''' <summary>
        ''' Like Calcolo, this Short property reads through GetFieldShort and restricts writes to a
        ''' fixed set of codes.
        ''' </summary>
        Public Property V10_Utilizzo() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_085.V10_UtilizzoColumn), Me.dt760_085.V10_UtilizzoColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The same substring test on "0|1|2" admits 0, 1 and 2; for example 12 gives "12",
                ' which does not occur in "0|1|2", and -2 gives "-2", which does not either, so
                ' both are rejected.
                If ("0|1|2".Contains(value.ToString())) Then
                    Me.SetField(Me(Me.dt760_085.V10_UtilizzoColumn), value, Me.dt760_085.V10_UtilizzoColumn.ColumnName)
                Else
                    ' A rejected value is reported with MsgBox and not stored, so the column keeps
                    ' its earlier code and execution continues normally.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna V10_Utilizzo della tabella 760_085", value.ToString))
                End If
            End Set
        End Property

        ''' <summary>
        ''' Unlike Calcolo and V10_Utilizzo, the string properties from here on have no check in the
        ''' setter, so any value, including an empty string, goes straight to SetField.
        ''' </summary>
        Public Property V10_CodFis() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_085.V10_CodFisColumn), Me.dt760_085.V10_CodFisColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_085.V10_CodFisColumn), value, Me.dt760_085.V10_CodFisColumn.ColumnName)
            End Set
        End Property

        Public Property V10_Denom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_085.V10_DenomColumn), Me.dt760_085.V10_DenomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_085.V10_DenomColumn), value, Me.dt760_085.V10_DenomColumn.ColumnName)
            End Set
        End Property

        Public Property V12_Codif() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_085.V12_CodifColumn), Me.dt760_085.V12_CodifColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_085.V12_CodifColumn), value, Me.dt760_085.V12_CodifColumn.ColumnName)
            End Set
        End Property

        Public Property V12_Descr() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_085.V12_DescrColumn), Me.dt760_085.V12_DescrColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_085.V12_DescrColumn), value, Me.dt760_085.V12_DescrColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reads and writes through the same column object that V12_ModColumn returns on the table,
        ''' so both always refer to the same cell of the row.
        ''' </summary>
        Public Property V12_Mod() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_085.V12_ModColumn), Me.dt760_085.V12_ModColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_085.V12_ModColumn), value, Me.dt760_085.V12_ModColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
