' Typed access to one table of a DataSet. The nested table class exposes each column as a
' DataColumn and can build, add, remove, find and enumerate rows of its own row type. The nested
' row class turns columns into typed properties. The table creates rows only through
' NewRowFromBuilder, so every row it hands out can be cast to _760_241Row. Each row keeps a typed
' reference to its table, uses that table's column objects to index its own values, and reads or
' writes them through GetFieldString, GetFieldShort, GetFieldlong and SetField, always passing the
' column name. FindByKey expects the table's primary key to have three values, given in the order
' ChiavePadre, ChiaveCustom, Sys_NumArc.
Imports System
Imports System.Collections.Generic
Imports System.Data
Imports Bridator.Framework.Base.Serv_Interface
Imports Bridator.Framework.Base.Serv_DefBase
Imports Bridator.Framework.Base.Enums
Imports Bridator.Framework.Base

Partial Public Class ds760_241
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


    Partial Public Class _760_241DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase

        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each Column accessor returns the DataColumn kept in the dc field with the same suffix.
        ''' It does no lookup by name or other check, so it returns whatever that field holds, and
        ''' Nothing if the field was never assigned. The row class uses accessors like these both to
        ''' index its values and to read ColumnName.
        ''' </summary>
        Public ReadOnly Property CN6DaNXColumn() As System.Data.DataColumn
            Get
                Return Me.dcCN6DaNX
            End Get
        End Property
        Public ReadOnly Property CN6DaMXColumn() As System.Data.DataColumn
            Get
                Return Me.dcCN6DaMX
            End Get
        End Property
        Public ReadOnly Property CN6DaMXDiCuiErColumn() As System.Data.DataColumn
            Get
                Return Me.dcCN6DaMXDiCuiEr
            End Get
        End Property
        Public ReadOnly Property CN6DaMX25c2Column() As System.Data.DataColumn
            Get
                Return Me.dcCN6DaMX25c2
            End Get
        End Property
        Public ReadOnly Property CN6Column() As System.Data.DataColumn
            Get
                Return Me.dcCN6
            End Get
        End Property
        Public ReadOnly Property CN7Column() As System.Data.DataColumn
            Get
                Return Me.dcCN7
            End Get
        End Property
        Public ReadOnly Property CN8Column() As System.Data.DataColumn
            Get
                Return Me.dcCN8
            End Get
        End Property
        Public ReadOnly Property CN9Column() As System.Data.DataColumn
            Get
                Return Me.dcCN9
            End Get
        End Property
        Public ReadOnly Property CN10AbruzzoColumn() As System.Data.DataColumn
            Get
                Return Me.dcCN10Abruzzo
            End Get
        End Property
        Public ReadOnly Property CN10Column() As System.Data.DataColumn
            Get
                Return Me.dcCN10
            End Get
        End Property
        Public ReadOnly Property CN11Column() As System.Data.DataColumn
            Get
                Return Me.dcCN11
            End Get
        End Property
        Public ReadOnly Property CN12Column() As System.Data.DataColumn
            Get
                Return Me.dcCN12
            End Get
        End Property
        Public ReadOnly Property CN13Column() As System.Data.DataColumn
            Get
                Return Me.dcCN13
            End Get
        End Property
        Public ReadOnly Property CN14_RipColumn() As System.Data.DataColumn
            Get
                Return Me.dcCN14_Rip
            End Get
        End Property
        Public ReadOnly Property CN14Column() As System.Data.DataColumn
            Get
                Return Me.dcCN14
            End Get
        End Property
        Public ReadOnly Property CN15OldColumn() As System.Data.DataColumn
            Get
                Return Me.dcCN15Old
            End Get
        End Property
        Public ReadOnly Property CN15RipColumn() As System.Data.DataColumn
            Get
                Return Me.dcCN15Rip
            End Get
        End Property
        Public ReadOnly Property CN15DaNIColumn() As System.Data.DataColumn
            Get
                Return Me.dcCN15DaNI
            End Get
        End Property
        Public ReadOnly Property CN15Column() As System.Data.DataColumn
            Get
                Return Me.dcCN15
            End Get
        End Property
        Public ReadOnly Property CN16Column() As System.Data.DataColumn
            Get
                Return Me.dcCN16
            End Get
        End Property
        Public ReadOnly Property CN17_NX55c3Column() As System.Data.DataColumn
            Get
                Return Me.dcCN17_NX55c3
            End Get
        End Property
        Public ReadOnly Property CN17_NX62c1Column() As System.Data.DataColumn
            Get
                Return Me.dcCN17_NX62c1
            End Get
        End Property
        Public ReadOnly Property CN17_NX62c2Column() As System.Data.DataColumn
            Get
                Return Me.dcCN17_NX62c2
            End Get
        End Property
        Public ReadOnly Property CN17_NX62c3Column() As System.Data.DataColumn
            Get
                Return Me.dcCN17_NX62c3
            End Get
        End Property
        Public ReadOnly Property CN17DaNIColumn() As System.Data.DataColumn
            Get
                Return Me.dcCN17DaNI
            End Get
        End Property
        Public ReadOnly Property CN17daCSColumn() As System.Data.DataColumn
            Get
                Return Me.dcCN17daCS
            End Get
        End Property
        Public ReadOnly Property CN17EccUtiColumn() As System.Data.DataColumn
            Get
                Return Me.dcCN17EccUti
            End Get
        End Property
        Public ReadOnly Property CN17AccVersColumn() As System.Data.DataColumn
            Get
                Return Me.dcCN17AccVers
            End Get
        End Property
        Public ReadOnly Property CN17RecImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcCN17RecImp
            End Get
        End Property
        Public ReadOnly Property CN17CreRivColumn() As System.Data.DataColumn
            Get
                Return Me.dcCN17CreRiv
            End Get
        End Property
        Public ReadOnly Property CN17Column() As System.Data.DataColumn
            Get
                Return Me.dcCN17
            End Get
        End Property
        ''' <summary>
        ''' These accessors share the CN18 stem with CN18Column below, but each one returns its own
        ''' separate column. Nothing here keeps their values in step.
        ''' </summary>
        Public ReadOnly Property CN18ImpRatColumn() As System.Data.DataColumn
            Get
                Return Me.dcCN18ImpRat
            End Get
        End Property
        Public ReadOnly Property CN18EccUtiColumn() As System.Data.DataColumn
            Get
                Return Me.dcCN18EccUti
            End Get
        End Property
        Public ReadOnly Property CN18Column() As System.Data.DataColumn
            Get
                Return Me.dcCN18
            End Get
        End Property
        Public ReadOnly Property CN19Column() As System.Data.DataColumn
            Get
                Return Me.dcCN19
            End Get
        End Property
        Public ReadOnly Property CN20Column() As System.Data.DataColumn
            Get
                Return Me.dcCN20
            End Get
        End Property
        Public ReadOnly Property CN21Column() As System.Data.DataColumn
            Get
                Return Me.dcCN21
            End Get
        End Property
        Public ReadOnly Property CN22Column() As System.Data.DataColumn
            Get
                Return Me.dcCN22
            End Get
        End Property
        Public ReadOnly Property CN23CreRivColumn() As System.Data.DataColumn
            Get
                Return Me.dcCN23CreRiv
            End Get
        End Property
        Public ReadOnly Property CN23Column() As System.Data.DataColumn
            Get
                Return Me.dcCN23
            End Get
        End Property
        Public ReadOnly Property CN24CreDisColumn() As System.Data.DataColumn
            Get
                Return Me.dcCN24CreDis
            End Get
        End Property
        Public ReadOnly Property CN24RimbColumn() As System.Data.DataColumn
            Get
                Return Me.dcCN24Rimb
            End Get
        End Property
        Public ReadOnly Property CN24CompColumn() As System.Data.DataColumn
            Get
                Return Me.dcCN24Comp
            End Get
        End Property
        Public ReadOnly Property CN24AccColumn() As System.Data.DataColumn
            Get
                Return Me.dcCN24Acc
            End Get
        End Property
        Public ReadOnly Property CN24_flagColumn() As System.Data.DataColumn
            Get
                Return Me.dcCN24_flag
            End Get
        End Property
        Public ReadOnly Property CN24F24Column() As System.Data.DataColumn
            Get
                Return Me.dcCN24F24
            End Get
        End Property
        Public ReadOnly Property S113c13Column() As System.Data.DataColumn
            Get
                Return Me.dcS113c13
            End Get
        End Property
        ''' <summary>
        ''' The CS34 Rata, RataInt and RataTot accessors come in groups, one group per Roman
        ''' numeral. Each returns its own column, and none of them derives a total from the others,
        ''' so any total is only what is stored in its column.
        ''' </summary>
        Public ReadOnly Property CS34PlusvRateColumn() As System.Data.DataColumn
            Get
                Return Me.dcCS34PlusvRate
            End Get
        End Property
        Public ReadOnly Property CS34ImpRateColumn() As System.Data.DataColumn
            Get
                Return Me.dcCS34ImpRate
            End Get
        End Property
        Public ReadOnly Property CS34RataColumn() As System.Data.DataColumn
            Get
                Return Me.dcCS34Rata
            End Get
        End Property
        Public ReadOnly Property CS34IIRataColumn() As System.Data.DataColumn
            Get
                Return Me.dcCS34IIRata
            End Get
        End Property
        Public ReadOnly Property CS34IIRataIntColumn() As System.Data.DataColumn
            Get
                Return Me.dcCS34IIRataInt
            End Get
        End Property
        Public ReadOnly Property CS34IIRataTotColumn() As System.Data.DataColumn
            Get
                Return Me.dcCS34IIRataTot
            End Get
        End Property
        Public ReadOnly Property CS34IIIRataColumn() As System.Data.DataColumn
            Get
                Return Me.dcCS34IIIRata
            End Get
        End Property
        Public ReadOnly Property CS34IIIRataIntColumn() As System.Data.DataColumn
            Get
                Return Me.dcCS34IIIRataInt
            End Get
        End Property
        Public ReadOnly Property CS34IIIRataTotColumn() As System.Data.DataColumn
            Get
                Return Me.dcCS34IIIRataTot
            End Get
        End Property
        Public ReadOnly Property CS34IVRataColumn() As System.Data.DataColumn
            Get
                Return Me.dcCS34IVRata
            End Get
        End Property
        Public ReadOnly Property CS34IVRataIntColumn() As System.Data.DataColumn
            Get
                Return Me.dcCS34IVRataInt
            End Get
        End Property
        Public ReadOnly Property CS34IVRataTotColumn() As System.Data.DataColumn
            Get
                Return Me.dcCS34IVRataTot
            End Get
        End Property
        Public ReadOnly Property CS34VRataColumn() As System.Data.DataColumn
            Get
                Return Me.dcCS34VRata
            End Get
        End Property
        Public ReadOnly Property CS34VRataIntColumn() As System.Data.DataColumn
            Get
                Return Me.dcCS34VRataInt
            End Get
        End Property
        Public ReadOnly Property CS34VRataTotColumn() As System.Data.DataColumn
            Get
                Return Me.dcCS34VRataTot
            End Get
        End Property
        ''' <summary>
        ''' Many accessors from here on share a stem with one above, such as CN6DaNX and
        ''' CN6DaNX_Ires. They are still distinct columns, so a value written to one is not
        ''' reflected in the other.
        ''' </summary>
        Public ReadOnly Property Calc_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcCalc_Ires
            End Get
        End Property
        Public ReadOnly Property CN1ReddMin_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcCN1ReddMin_Ires
            End Get
        End Property
        Public ReadOnly Property CN1_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcCN1_Ires
            End Get
        End Property
        Public ReadOnly Property CN2_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcCN2_Ires
            End Get
        End Property
        Public ReadOnly Property CN3DaCS_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcCN3DaCS_Ires
            End Get
        End Property
        Public ReadOnly Property CN3DaRSPiena_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcCN3DaRSPiena_Ires
            End Get
        End Property
        Public ReadOnly Property CN3_Flag_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcCN3_Flag_Ires
            End Get
        End Property
        Public ReadOnly Property CN3c1_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcCN3c1_Ires
            End Get
        End Property
        Public ReadOnly Property CN3c2_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcCN3c2_Ires
            End Get
        End Property
        Public ReadOnly Property CN3c3_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcCN3c3_Ires
            End Get
        End Property
        Public ReadOnly Property CN4c1_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcCN4c1_Ires
            End Get
        End Property
        Public ReadOnly Property CN4c2_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcCN4c2_Ires
            End Get
        End Property
        Public ReadOnly Property CN4c3_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcCN4c3_Ires
            End Get
        End Property
        Public ReadOnly Property CN4c4_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcCN4c4_Ires
            End Get
        End Property
        Public ReadOnly Property CN5_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcCN5_Ires
            End Get
        End Property
        Public ReadOnly Property CN6DaCS22_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcCN6DaCS22_Ires
            End Get
        End Property
        Public ReadOnly Property CN6DaNX87c3_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcCN6DaNX87c3_Ires
            End Get
        End Property
        Public ReadOnly Property CN6DaMX25c2_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcCN6DaMX25c2_Ires
            End Get
        End Property
        Public ReadOnly Property CN6RispEn_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcCN6RispEn_Ires
            End Get
        End Property
        Public ReadOnly Property CN6DaNX_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcCN6DaNX_Ires
            End Get
        End Property
        Public ReadOnly Property CN6DaMX_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcCN6DaMX_Ires
            End Get
        End Property
        Public ReadOnly Property CN6DaMXDiCuiEr_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcCN6DaMXDiCuiEr_Ires
            End Get
        End Property
        Public ReadOnly Property CN6_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcCN6_Ires
            End Get
        End Property
        Public ReadOnly Property CN7_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcCN7_Ires
            End Get
        End Property
        Public ReadOnly Property CN8_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcCN8_Ires
            End Get
        End Property
        Public ReadOnly Property CN9_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcCN9_Ires
            End Get
        End Property
        Public ReadOnly Property CN10_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcCN10_Ires
            End Get
        End Property
        Public ReadOnly Property CN11_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcCN11_Ires
            End Get
        End Property
        Public ReadOnly Property CN12_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcCN12_Ires
            End Get
        End Property
        Public ReadOnly Property CN13_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcCN13_Ires
            End Get
        End Property
        ''' <summary>
        ''' The _P accessors follow the same plain pattern. Each one only hands back its column, and
        ''' any relation between these values, such as a total or a net amount, is not computed
        ''' anywhere in this table class.
        ''' </summary>
        Public ReadOnly Property ReddPerdSocCons_PColumn() As System.Data.DataColumn
            Get
                Return Me.dcReddPerdSocCons_P
            End Get
        End Property
        Public ReadOnly Property NumSocConsColumn() As System.Data.DataColumn
            Get
                Return Me.dcNumSocCons
            End Get
        End Property
        Public ReadOnly Property TotReddPerdSocCons_PColumn() As System.Data.DataColumn
            Get
                Return Me.dcTotReddPerdSocCons_P
            End Get
        End Property
        Public ReadOnly Property TotRettCons_PColumn() As System.Data.DataColumn
            Get
                Return Me.dcTotRettCons_P
            End Get
        End Property
        Public ReadOnly Property ReddCompl_PColumn() As System.Data.DataColumn
            Get
                Return Me.dcReddCompl_P
            End Get
        End Property
        Public ReadOnly Property PerdUtil_PColumn() As System.Data.DataColumn
            Get
                Return Me.dcPerdUtil_P
            End Get
        End Property
        Public ReadOnly Property ACEStartLib_PColumn() As System.Data.DataColumn
            Get
                Return Me.dcACEStartLib_P
            End Get
        End Property
        Public ReadOnly Property ReddImpon_PColumn() As System.Data.DataColumn
            Get
                Return Me.dcReddImpon_P
            End Get
        End Property
        Public ReadOnly Property ImpReddImpon_PColumn() As System.Data.DataColumn
            Get
                Return Me.dcImpReddImpon_P
            End Get
        End Property
        Public ReadOnly Property DetrazImp_PColumn() As System.Data.DataColumn
            Get
                Return Me.dcDetrazImp_P
            End Get
        End Property
        Public ReadOnly Property ImpNetta_PColumn() As System.Data.DataColumn
            Get
                Return Me.dcImpNetta_P
            End Get
        End Property
        Public ReadOnly Property AltCredImp_PColumn() As System.Data.DataColumn
            Get
                Return Me.dcAltCredImp_P
            End Get
        End Property
        Public ReadOnly Property RitTot_PColumn() As System.Data.DataColumn
            Get
                Return Me.dcRitTot_P
            End Get
        End Property
        Public ReadOnly Property Ires_PColumn() As System.Data.DataColumn
            Get
                Return Me.dcIres_P
            End Get
        End Property
        Public ReadOnly Property CredAttrSocGrup_PColumn() As System.Data.DataColumn
            Get
                Return Me.dcCredAttrSocGrup_P
            End Get
        End Property
        Public ReadOnly Property EccPrecDic_PColumn() As System.Data.DataColumn
            Get
                Return Me.dcEccPrecDic_P
            End Get
        End Property
        Public ReadOnly Property EccCompF24_PColumn() As System.Data.DataColumn
            Get
                Return Me.dcEccCompF24_P
            End Get
        End Property
        Public ReadOnly Property AccEcc_PColumn() As System.Data.DataColumn
            Get
                Return Me.dcAccEcc_P
            End Get
        End Property
        Public ReadOnly Property IresDeb_PColumn() As System.Data.DataColumn
            Get
                Return Me.dcIresDeb_P
            End Get
        End Property
        Public ReadOnly Property IresCre_PColumn() As System.Data.DataColumn
            Get
                Return Me.dcIresCre_P
            End Get
        End Property
        ''' <summary>
        ''' These CN10 accessors sit apart from CN10Column, but the order of properties has no
        ''' effect on column order, which comes from the table's schema.
        ''' </summary>
        Public ReadOnly Property CN10AlloggiSocColumn() As System.Data.DataColumn
            Get
                Return Me.dcCN10AlloggiSoc
            End Get
        End Property
        Public ReadOnly Property CN10AlloggiSoc_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcCN10AlloggiSoc_Ires
            End Get
        End Property
        Public ReadOnly Property CN10Abruzzo_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcCN10Abruzzo_Ires
            End Get
        End Property
        ''' <summary>
        ''' The Sys_NumArc column accessor is listed next to Sys_Identity and Sys_NumDic, but only a
        ''' Sys_NumArc value is one of the three values FindByKey searches by.
        ''' </summary>
        Public ReadOnly Property Sys_NumArcColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property
        Public ReadOnly Property Sys_IdentityColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property
        Public ReadOnly Property Sys_NumDicColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property


        ''' <summary>
        ''' This counts every entry in Rows, including rows marked Deleted, which stay in the
        ''' collection until AcceptChanges. It can therefore be higher than the number of live rows,
        ''' and a loop from 0 to Count - 1 using Item must check each row's RowState.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' This is the default property, so table(i) returns the typed row at position i. An index
        ''' outside 0 to Count - 1 throws from the Rows collection. The cast works because
        ''' NewRowFromBuilder makes every row of this table a _760_241Row.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_241Row
            Get
                Return CType(Me.Rows(index), _760_241Row)
            End Get
        End Property

        ''' <summary>
        ''' MyBase.Clone copies the schema but no rows into a new instance of the same runtime type,
        ''' which is why the CType to _760_241DataTable succeeds. That new instance does not receive
        ''' this table's field values, so InitVars is called on it before it is returned.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As _760_241DataTable = CType(MyBase.Clone, _760_241DataTable)
            cln.InitVars()
            Return cln
        End Function
        ''' <summary>
        ''' NewRow builds the row through NewRowFromBuilder and fills in the columns' default
        ''' values. The row knows its table but is Detached and not yet in Rows, so Count, Item and
        ''' FindByKey do not see it until it is passed to Add_760_241Row.
        ''' </summary>
        Public Function New_760_241Row() As _760_241Row

            Return CType(Me.NewRow, _760_241Row)

        End Function

        ''' <summary>
        ''' Rows.Remove acts like Delete followed by AcceptChanges on that row. The row leaves the
        ''' table at once, and no Deleted record remains for a later update to send. To keep a
        ''' pending delete instead, call Delete on the row and leave it in the table.
        ''' </summary>
        Public Sub Remove_760_241Row(ByVal row As _760_241Row)

            Me.Rows.Remove(row)

        End Sub

        ''' <summary>
        ''' On success the row's state moves from Detached to Added, so it counts as a pending
        ''' insert until AcceptChanges is called. Expect a row that came from New_760_241Row on this
        ''' same table.
        ''' </summary>
        Public Sub Add_760_241Row(ByVal row As _760_241Row)

            ' Adding throws if the row already belongs to a table. It also throws a
            ' ConstraintException if bridator key duplicates a row already present, unless constraints
            ' are turned off on the DataSet.
            Me.Rows.Add(row)

        End Sub
        ''' <summary>
        ''' Implementing IEnumerable lets For Each run directly over the table. The order is the
        ''' same as Rows, and therefore the same as Item.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator

            ' Items come out as plain DataRow values, deleted rows included, so a For Each loop
            ' has to cast each item and check bridator RowState.
            Return Me.Rows.GetEnumerator

        End Function

        ''' <summary>
        ''' DataTable calls this whenever it makes a row, whether through NewRow or while loading or
        ''' importing rows. That is how every row of this table becomes a _760_241Row, and why the
        ''' casts in Item, New_760_241Row and FindByKey hold.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow

            Return New _760_241Row(builder)

        End Function

        ''' <summary>
        ''' This tells DataTable which row type it holds. DataTable uses the type when it creates
        ''' row arrays, such as the result of Select, so it has to stay in step with
        ''' NewRowFromBuilder.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type

            Return GetType(_760_241Row)

        End Function

        ''' <summary>
        ''' Rows.Find matches the three values against the table's primary key columns in key order,
        ''' so the arguments must come in that order. It returns Nothing when no row matches and
        ''' throws MissingPrimaryKeyException when no key is set. For example, FindByKey("A", "B",
        ''' "1") returns the row whose key columns hold A, B and 1, or Nothing if there is none.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _760_241Row

            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _760_241Row)

        End Function
    End Class


    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _760_241Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' This is the typed reference to the owning table, set once in the constructor. A DataRow
        ''' stays with the table that created it, so the reference never has to be updated.
        ''' </summary>
        Private dt760_241 As _760_241DataTable

        ''' <summary>
        ''' This constructor is Friend, so only code in this assembly can call it. In practice rows
        ''' come from the table's NewRowFromBuilder, because only DataTable supplies a
        ''' DataRowBuilder.
        ''' </summary>
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)

            MyBase.new(rb)
            ' Table is already set by the base constructor from the builder. Keeping it here as
            ' the typed table lets every accessor reach bridator column without a cast on each call.
            Me.dt760_241 = CType(Me.Table, _760_241DataTable)

        End Sub


        ''' <summary>
        ''' Every property reads with Me(column), the DataColumn overload of the row indexer, and
        ''' passes that current value plus the column name to a base helper. Setters also read the
        ''' current value first and hand it to SetField with the new value. Because of that read,
        ''' both getting and setting throw on a row whose state is Deleted.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_241.FLAGColumn), dt760_241.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_241.FLAGColumn), Value, dt760_241.FLAGColumn.ColumnName)
            End Set
        End Property
        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_241.DatVarColumn), dt760_241.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_241.DatVarColumn), Value, dt760_241.DatVarColumn.ColumnName)
            End Set
        End Property
        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_241.OraVarColumn), dt760_241.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_241.OraVarColumn), Value, dt760_241.OraVarColumn.ColumnName)
            End Set
        End Property
        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_241.FlagEditColumn), dt760_241.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_241.FlagEditColumn), Value, dt760_241.FlagEditColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' ChiavePadre and ChiaveCustom share their names with the first two FindByKey parameters.
        ''' If they hold primary key columns, editing them on a row already in the table changes
        ''' what FindByKey finds. While constraints are on, such an edit raises a
        ''' ConstraintException if it duplicates another row's key.
        ''' </summary>
        Public Property ChiavePadre() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_241.ChiavePadreColumn), dt760_241.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_241.ChiavePadreColumn), Value, dt760_241.ChiavePadreColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_241.ChiaveCustomColumn), dt760_241.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_241.ChiaveCustomColumn), Value, dt760_241.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Calc_CN is the only property in this row class whose setter checks the value before
        ''' storing it. Its getter reads through GetFieldShort.
        ''' </summary>
        Public Property Calc_CN() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_241.Calc_CNColumn), dt760_241.Calc_CNColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)

                ' Value is a Short, so bridator text is a whole number such as "0", "1", "-1" or "10".
                ' Only "0" and "1" occur inside "0|1", so they are the only values this setter
                ' stores. For example, 10 becomes "10", which is not a substring of "0|1", so it
                ' is refused.
                If Not "0|1".Contains(Value.ToString) Then
                    ' A refused value is shown in a modal message box, and the setter returns
                    ' without throwing, so the stored value stays as it was. A caller can only
                    ' find out that the write was refused by reading the property back.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_CN della tabella 760_241", _
            Value.ToString))
                    Return

                End If
                Me.SetField(Me(Me.dt760_241.Calc_CNColumn), Value, dt760_241.Calc_CNColumn.ColumnName)
            End Set
        End Property
        Public Property ForzaDati() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_241.ForzaDatiColumn), dt760_241.ForzaDatiColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_241.ForzaDatiColumn), Value, dt760_241.ForzaDatiColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Each Int64 column gets two properties. The read-write one always passes False as the
        ''' last argument to GetFieldlong. The read-only overload that takes bolNegative lets the
        ''' caller choose that argument. Writes can only go through the parameterless form, because
        ''' the overload has no setter.
        ''' </summary>
        Public Property CN1ReddMin() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_241.CN1ReddMinColumn), dt760_241.CN1ReddMinColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_241.CN1ReddMinColumn), Value, dt760_241.CN1ReddMinColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' VB allows this overload because properties may differ by their parameters.
        ''' row.CN1ReddMin and row.CN1ReddMin(False) make the same call to GetFieldlong, while
        ''' row.CN1ReddMin(True) differs only in the flag passed.
        ''' </summary>
        Public ReadOnly Property CN1ReddMin(ByVal bolNegative As Boolean) As Int64

            Get
                Return Me.GetFieldlong(Me(Me.dt760_241.CN1ReddMinColumn), dt760_241.CN1ReddMinColumn.ColumnName, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' This is the same read-write and flagged read-only pair as CN1ReddMin, here for the CN1
        ''' column.
        ''' </summary>
        Public Property CN1() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_241.CN1Column), dt760_241.CN1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_241.CN1Column), Value, dt760_241.CN1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CN1(ByVal bolNegative As Boolean) As Int64

            Get
                Return Me.GetFieldlong(Me(Me.dt760_241.CN1Column), dt760_241.CN1Column.ColumnName, bolNegative)
            End Get

        End Property
        ''' <summary>
        ''' This is the same pair for CN2. As with the others, CN2(False) returns exactly what CN2
        ''' returns.
        ''' </summary>
        Public Property CN2() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_241.CN2Column), dt760_241.CN2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_241.CN2Column), Value, dt760_241.CN2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CN2(ByVal bolNegative As Boolean) As Int64

            Get
                Return Me.GetFieldlong(Me(Me.dt760_241.CN2Column), dt760_241.CN2Column.ColumnName, bolNegative)
            End Get

        End Property
        ''' <summary>
        ''' This is the same pair for CN3DaCS71. To add another Int64 column, copy both members and
        ''' point every reference to the new column accessor, because a mismatched accessor would
        ''' read another column's value under this property's name.
        ''' </summary>
        Public Property CN3DaCS71() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_241.CN3DaCS71Column), dt760_241.CN3DaCS71Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_241.CN3DaCS71Column), Value, dt760_241.CN3DaCS71Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CN3DaCS71(ByVal bolNegative As Boolean) As Int64

            Get
                Return Me.GetFieldlong(Me(Me.dt760_241.CN3DaCS71Column), dt760_241.CN3DaCS71Column.ColumnName, bolNegative)
            End Get

        End Property
    End Class

End Class
