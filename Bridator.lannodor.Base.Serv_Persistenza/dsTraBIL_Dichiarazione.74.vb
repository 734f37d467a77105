' Extends the typed dataset dsTraBIL_Dichiarazione with strongly typed access to the _BIL_006
' table and its rows. _BIL_006DataTable exposes each column as a read-only DataColumn property
' backed by a field of the table. It also wraps the usual row operations (create, add, remove,
' index, enumerate, look up by key) so they take and return _BIL_006Row instead of DataRow. The
' table builds every row it creates as a _BIL_006Row through NewRowFromBuilder, and each row
' caches its table so its properties can reach those column fields. Row properties read through
' the base GetFieldString, GetFieldlong and GetFieldShort helpers and write through SetField,
' always passing the column's name with the value.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase


    Partial Public Class _BIL_006DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

#Region "Campi"
        ''' <summary>
        ''' Every property in this region returns a column field of the table instead of looking the
        ''' column up by name, so callers and the row accessors share one DataColumn object; these
        ''' are the fields InitVars reassigns, which is why Clone runs InitVars before the copy is
        ''' handed out.
        ''' </summary>
        Public ReadOnly Property PerdEsCorC5Column() As DataColumn
            Get
                Return Me.dcPerdEsCorC5
            End Get
        End Property

        Public ReadOnly Property DividendiC5Column() As DataColumn
            Get
                Return Me.dcDividendiC5
            End Get
        End Property

        Public ReadOnly Property UtiPerdEsC5Column() As DataColumn
            Get
                Return Me.dcUtiPerdEsC5
            End Get
        End Property

        Public ReadOnly Property DifferenzeC5Column() As DataColumn
            Get
                Return Me.dcDifferenzeC5
            End Get
        End Property

        Public ReadOnly Property AltriMoviC5Column() As DataColumn
            Get
                Return Me.dcAltriMoviC5
            End Get
        End Property

        Public ReadOnly Property SaldoChiuC5Column() As DataColumn
            Get
                Return Me.dcSaldoChiuC5
            End Get
        End Property

        ''' <summary>
        ''' The C6 columns run through a sequence of ten names, SaldoIni, AumCapSoc, VersamAzi,
        ''' PerdEsPre, PerdEsCor, Dividendi, UtiPerdEs, Differenze, AltriMovi and SaldoChiu; the C5
        ''' properties above are the last six of that sequence.
        ''' </summary>
        Public ReadOnly Property SaldoIniC6Column() As DataColumn
            Get
                Return Me.dcSaldoIniC6
            End Get
        End Property

        Public ReadOnly Property AumCapSocC6Column() As DataColumn
            Get
                Return Me.dcAumCapSocC6
            End Get
        End Property

        Public ReadOnly Property VersamAziC6Column() As DataColumn
            Get
                Return Me.dcVersamAziC6
            End Get
        End Property

        Public ReadOnly Property PerdEsPreC6Column() As DataColumn
            Get
                Return Me.dcPerdEsPreC6
            End Get
        End Property

        Public ReadOnly Property PerdEsCorC6Column() As DataColumn
            Get
                Return Me.dcPerdEsCorC6
            End Get
        End Property

        Public ReadOnly Property DividendiC6Column() As DataColumn
            Get
                Return Me.dcDividendiC6
            End Get
        End Property

        Public ReadOnly Property UtiPerdEsC6Column() As DataColumn
            Get
                Return Me.dcUtiPerdEsC6
            End Get
        End Property

        Public ReadOnly Property DifferenzeC6Column() As DataColumn
            Get
                Return Me.dcDifferenzeC6
            End Get
        End Property

        Public ReadOnly Property AltriMoviC6Column() As DataColumn
            Get
                Return Me.dcAltriMoviC6
            End Get
        End Property

        Public ReadOnly Property SaldoChiuC6Column() As DataColumn
            Get
                Return Me.dcSaldoChiuC6
            End Get
        End Property

        ''' <summary>
        ''' The C7 block repeats the C6 block name for name, differing only in the suffix.
        ''' </summary>
        Public ReadOnly Property SaldoIniC7Column() As DataColumn
            Get
                Return Me.dcSaldoIniC7
            End Get
        End Property

        Public ReadOnly Property AumCapSocC7Column() As DataColumn
            Get
                Return Me.dcAumCapSocC7
            End Get
        End Property

        Public ReadOnly Property VersamAziC7Column() As DataColumn
            Get
                Return Me.dcVersamAziC7
            End Get
        End Property

        Public ReadOnly Property PerdEsPreC7Column() As DataColumn
            Get
                Return Me.dcPerdEsPreC7
            End Get
        End Property

        Public ReadOnly Property PerdEsCorC7Column() As DataColumn
            Get
                Return Me.dcPerdEsCorC7
            End Get
        End Property

        Public ReadOnly Property DividendiC7Column() As DataColumn
            Get
                Return Me.dcDividendiC7
            End Get
        End Property

        Public ReadOnly Property UtiPerdEsC7Column() As DataColumn
            Get
                Return Me.dcUtiPerdEsC7
            End Get
        End Property

        Public ReadOnly Property DifferenzeC7Column() As DataColumn
            Get
                Return Me.dcDifferenzeC7
            End Get
        End Property

        Public ReadOnly Property AltriMoviC7Column() As DataColumn
            Get
                Return Me.dcAltriMoviC7
            End Get
        End Property

        Public ReadOnly Property SaldoChiuC7Column() As DataColumn
            Get
                Return Me.dcSaldoChiuC7
            End Get
        End Property

        Public ReadOnly Property IncludiPNConsColumn() As DataColumn
            Get
                Return Me.dcIncludiPNCons
            End Get
        End Property

        Public ReadOnly Property EscludiDGeoColumn() As DataColumn
            Get
                Return Me.dcEscludiDGeo
            End Get
        End Property

        Public ReadOnly Property EscludiDRetroColumn() As DataColumn
            Get
                Return Me.dcEscludiDRetro
            End Get
        End Property

        Public ReadOnly Property EscludiRateiColumn() As DataColumn
            Get
                Return Me.dcEscludiRatei
            End Get
        End Property

        Public ReadOnly Property EscludiDOltre5Column() As DataColumn
            Get
                Return Me.dcEscludiDOltre5
            End Get
        End Property

        ''' <summary>
        ''' The Blocca, EditCampi and Provenienza properties share the suffixes PN, PNAVII, B, C and
        ''' DebAss; only the Blocca group adds FinSoc and E.
        ''' </summary>
        Public ReadOnly Property BloccaPNColumn() As DataColumn
            Get
                Return Me.dcBloccaPN
            End Get
        End Property

        Public ReadOnly Property BloccaPNAVIIColumn() As DataColumn
            Get
                Return Me.dcBloccaPNAVII
            End Get
        End Property

        Public ReadOnly Property BloccaBColumn() As DataColumn
            Get
                Return Me.dcBloccaB
            End Get
        End Property

        Public ReadOnly Property BloccaCColumn() As DataColumn
            Get
                Return Me.dcBloccaC
            End Get
        End Property

        Public ReadOnly Property BloccaDebAssColumn() As DataColumn
            Get
                Return Me.dcBloccaDebAss
            End Get
        End Property

        Public ReadOnly Property BloccaFinSocColumn() As DataColumn
            Get
                Return Me.dcBloccaFinSoc
            End Get
        End Property

        Public ReadOnly Property BloccaEColumn() As DataColumn
            Get
                Return Me.dcBloccaE
            End Get
        End Property

        Public ReadOnly Property Q_AIXCopColumn() As DataColumn
            Get
                Return Me.dcQ_AIXCop
            End Get
        End Property

        Public ReadOnly Property AIXCopAttrColumn() As DataColumn
            Get
                Return Me.dcAIXCopAttr
            End Get
        End Property

        Public ReadOnly Property AIXCopAltreDestColumn() As DataColumn
            Get
                Return Me.dcAIXCopAltreDest
            End Get
        End Property

        Public ReadOnly Property AIXCopIncreColumn() As DataColumn
            Get
                Return Me.dcAIXCopIncre
            End Get
        End Property

        Public ReadOnly Property AIXCopDecreColumn() As DataColumn
            Get
                Return Me.dcAIXCopDecre
            End Get
        End Property

        Public ReadOnly Property AIXCopRiclaColumn() As DataColumn
            Get
                Return Me.dcAIXCopRicla
            End Get
        End Property

        Public ReadOnly Property AVIII_UtiliColumn() As DataColumn
            Get
                Return Me.dcAVIII_Utili
            End Get
        End Property

        Public ReadOnly Property AVIII_PerditeColumn() As DataColumn
            Get
                Return Me.dcAVIII_Perdite
            End Get
        End Property

        Public ReadOnly Property EntroD_FlagColumn() As DataColumn
            Get
                Return Me.dcEntroD_Flag
            End Get
        End Property

        Public ReadOnly Property OltreD_FlagColumn() As DataColumn
            Get
                Return Me.dcOltreD_Flag
            End Get
        End Property

        Public ReadOnly Property EntroDAbb_FlagColumn() As DataColumn
            Get
                Return Me.dcEntroDAbb_Flag
            End Get
        End Property

        Public ReadOnly Property OltreDAbb_FlagColumn() As DataColumn
            Get
                Return Me.dcOltreDAbb_Flag
            End Get
        End Property

        Public ReadOnly Property D_FlagColumn() As DataColumn
            Get
                Return Me.dcD_Flag
            End Get
        End Property

        Public ReadOnly Property AIXEse_FlagColumn() As DataColumn
            Get
                Return Me.dcAIXEse_Flag
            End Get
        End Property

        Public ReadOnly Property UtileTerzi_FlaGColumn() As DataColumn
            Get
                Return Me.dcUtileTerzi_FlaG
            End Get
        End Property

        Public ReadOnly Property TotDettOrigUtiColumn() As DataColumn
            Get
                Return Me.dcTotDettOrigUti
            End Get
        End Property

        Public ReadOnly Property Q_TotDettOrigUtiColumn() As DataColumn
            Get
                Return Me.dcQ_TotDettOrigUti
            End Get
        End Property

        ''' <summary>
        ''' Sys_NumArc is also the third value FindByKey passes to Rows.Find, after ChiavePadre and
        ''' ChiaveCustom.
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

        Public ReadOnly Property FondiGiusColumn() As DataColumn
            Get
                Return Me.dcFondiGius
            End Get
        End Property

        Public ReadOnly Property AltriFondiGiusColumn() As DataColumn
            Get
                Return Me.dcAltriFondiGius
            End Get
        End Property


        Public ReadOnly Property EditCampiPNColumn() As DataColumn
            Get
                Return Me.dcEditCampiPN
            End Get
        End Property

        Public ReadOnly Property EditCampiPNAVIIColumn() As DataColumn
            Get
                Return Me.dcEditCampiPNAVII
            End Get
        End Property

        Public ReadOnly Property EditCampiBColumn() As DataColumn
            Get
                Return Me.dcEditCampiB
            End Get
        End Property

        Public ReadOnly Property EditCampiCColumn() As DataColumn
            Get
                Return Me.dcEditCampiC
            End Get
        End Property

        Public ReadOnly Property EditCampiDebAssColumn() As DataColumn
            Get
                Return Me.dcEditCampiDebAss
            End Get
        End Property

        Public ReadOnly Property ProvenienzaPNColumn() As DataColumn
            Get
                Return Me.dcProvenienzaPN
            End Get
        End Property

        Public ReadOnly Property ProvenienzaPNAVIIColumn() As DataColumn
            Get
                Return Me.dcProvenienzaPNAVII
            End Get
        End Property

        Public ReadOnly Property ProvenienzaBColumn() As DataColumn
            Get
                Return Me.dcProvenienzaB
            End Get
        End Property

        Public ReadOnly Property ProvenienzaCColumn() As DataColumn
            Get
                Return Me.dcProvenienzaC
            End Get
        End Property

        Public ReadOnly Property ProvenienzaDebAssColumn() As DataColumn
            Get
                Return Me.dcProvenienzaDebAss
            End Get
        End Property

#End Region

        ''' <summary>
        ''' Rows.Count still includes rows marked Deleted until changes are accepted, so Count and
        ''' the indexer can reach rows whose current values can no longer be read; it is zero on an
        ''' empty table.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        ''' <summary>
        ''' Indexes Rows directly, so index must run from 0 to Count - 1 and anything outside that
        ''' range throws; the cast holds because NewRowFromBuilder makes every row of this table a
        ''' _BIL_006Row.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _BIL_006Row
            Get
                Return CType(Me.Rows(index), _BIL_006Row)
            End Get
        End Property

        ''' <summary>
        ''' The base clone copies only the schema, into a new table of this type. InitVars then runs
        ''' on the copy, not on Me, so the copy's column fields point at bridator own columns and not at
        ''' this table's.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As _BIL_006DataTable = CType(MyBase.Clone(), _BIL_006DataTable)
            cln.InitVars()
            Return cln
        End Function


        ''' <summary>
        ''' The row is detached until it is passed to Add_BIL_006Row. Bridator type comes from
        ''' NewRowFromBuilder below, which is why the cast cannot fail.
        ''' </summary>
        Public Function New_BIL_006Row() As _BIL_006Row
            ' NewRow fills each column with its DefaultValue, so if the table has a primary key
            ' its key values need setting before the row goes to Add_BIL_006Row.
            Return CType(Me.NewRow, _BIL_006Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the table outright, as Delete followed by AcceptChanges
        ''' would, so no Deleted row is left behind to record the removal; the row's own Delete
        ''' keeps that change visible instead.
        ''' </summary>
        Public Sub Remove_BIL_006Row(ByVal row As _BIL_006Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Rows.Add rejects a row that already belongs to a table, and throws ConstraintException
        ''' when a unique or key constraint would be broken; on success the row state becomes Added.
        ''' </summary>
        Public Sub Add_BIL_006Row(ByVal row As _BIL_006Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Hands out the enumerator of Rows, so For Each over the table yields its rows one by one;
        ''' items arrive typed as Object, each one a _BIL_006Row.
        ''' </summary>
        Public Overloads Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' DataTable calls this for every row it creates, whether through NewRow, Rows.Add with a
        ''' value array or a load, which is what makes the casts in New_BIL_006Row, Item and
        ''' FindByKey valid.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _BIL_006Row(builder)
        End Function

        ''' <summary>
        ''' DataTable uses this type to allocate the row arrays it returns, for example from Select,
        ''' so those arrays can be cast to _BIL_006Row().
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_BIL_006Row)
        End Function

        ''' <summary>
        ''' Rows.Find matches the three values against the table's PrimaryKey columns in order, so
        ''' the key must have exactly three columns in this order; with no primary key Find throws,
        ''' and with no match it returns Nothing, which the cast passes through. Example:
        ''' FindByKey("A", "B", "1") returns the row whose key columns hold "A", "B" and "1", or
        ''' Nothing.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _BIL_006Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _BIL_006Row)
        End Function
    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _BIL_006Row
        Inherits DataRowBase

#Region "Campi"
        ''' <summary>
        ''' Friend so that only DataTable, via NewRowFromBuilder, creates rows. The builder ties the
        ''' row to bridator table, which is why Me.Table can be cast here.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' The base constructor runs first because the builder it receives is what attaches the
            ' row to its table; until then Me.Table has nothing to cast.
            MyBase.New(rb)
            ' The table is cached once, so every field accessor below reads bridator column without
            ' casting again. A row built on another table type would fail this cast.
            dtBIL_006 = CType(Me.Table, _BIL_006DataTable)
        End Sub

        ''' <summary>
        ''' Each property pairs a getter that hands the stored value and the column's name to a base
        ''' GetField helper with a setter that hands the new value and the same name to SetField.
        ''' Reading through Me.Item uses the row's default version, so on a Deleted row the getter
        ''' throws before the helper runs.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return GetFieldString(Me.Item(Me.dtBIL_006.FLAGColumn), dtBIL_006.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(Me.dtBIL_006.FLAGColumn), Value, dtBIL_006.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DataVar() As String
            Get
                Return GetFieldString(Me.Item(Me.dtBIL_006.DataVarColumn), dtBIL_006.DataVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(Me.dtBIL_006.DataVarColumn), Value, dtBIL_006.DataVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me.Item(Me.dtBIL_006.OraVarColumn), dtBIL_006.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(Me.dtBIL_006.OraVarColumn), Value, dtBIL_006.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me.Item(Me.dtBIL_006.FlagEditColumn), dtBIL_006.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(Me.dtBIL_006.FlagEditColumn), Value, dtBIL_006.FlagEditColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ChiavePadre and ChiaveCustom are the first two values FindByKey searches on; changing
        ''' one on an added row changes which call finds it, and if they belong to the primary key,
        ''' a combination already held by another row raises a ConstraintException.
        ''' </summary>
        Public Property ChiavePadre() As String
            Get
                Return GetFieldString(Me.Item(Me.dtBIL_006.ChiavePadreColumn), dtBIL_006.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(Me.dtBIL_006.ChiavePadreColumn), Value, dtBIL_006.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me.Item(Me.dtBIL_006.ChiaveCustomColumn), dtBIL_006.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(Me.dtBIL_006.ChiaveCustomColumn), Value, dtBIL_006.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Long columns go through GetFieldlong on read, while the setter sends the Long unchanged
        ''' to SetField.
        ''' </summary>
        Public Property AIXEse() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dtBIL_006.AIXEseColumn), dtBIL_006.AIXEseColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(Me.dtBIL_006.AIXEseColumn), Value, dtBIL_006.AIXEseColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only companion that passes bolNegative as a third argument to GetFieldlong; how the
        ''' flag shapes the result is decided there, and writes still go through the parameterless
        ''' AIXEse.
        ''' </summary>
        Public ReadOnly Property AIXEse(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dtBIL_006.AIXEseColumn), dtBIL_006.AIXEseColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AIXCop() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dtBIL_006.AIXCopColumn), dtBIL_006.AIXCopColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(Me.dtBIL_006.AIXCopColumn), Value, dtBIL_006.AIXCopColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as AIXEse(bolNegative): reads only, with the flag forwarded to
        ''' GetFieldlong.
        ''' </summary>
        Public ReadOnly Property AIXCop(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dtBIL_006.AIXCopColumn), dtBIL_006.AIXCopColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Short column read through GetFieldShort; the setter takes a Short, so a caller
        ''' converting a larger number gets an OverflowException at the conversion, before SetField
        ''' is reached.
        ''' </summary>
        Public Property AIXRipDa() As Short
            Get
                Return GetFieldShort(Me.Item(Me.dtBIL_006.AIXRipDaColumn), dtBIL_006.AIXRipDaColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me.Item(Me.dtBIL_006.AIXRipDaColumn), Value, dtBIL_006.AIXRipDaColumn.ColumnName)
            End Set
        End Property

        Public Property RipDifArroPN() As String
            Get
                Return GetFieldString(Me.Item(Me.dtBIL_006.RipDifArroPNColumn), dtBIL_006.RipDifArroPNColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(Me.dtBIL_006.RipDifArroPNColumn), Value, dtBIL_006.RipDifArroPNColumn.ColumnName)
            End Set
        End Property

        Public Property TotPass() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dtBIL_006.TotPassColumn), dtBIL_006.TotPassColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(Me.dtBIL_006.TotPassColumn), Value, dtBIL_006.TotPassColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same bolNegative read-only form as for AIXEse, applied to the TotPass column.
        ''' </summary>
        Public ReadOnly Property TotPass(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dtBIL_006.TotPassColumn), dtBIL_006.TotPassColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Short column like AIXRipDa, read with GetFieldShort and written with SetField.
        ''' </summary>
        Public Property B2aRipDa() As Short
            Get
                Return GetFieldShort(Me.Item(Me.dtBIL_006.B2aRipDaColumn), dtBIL_006.B2aRipDaColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me.Item(Me.dtBIL_006.B2aRipDaColumn), Value, dtBIL_006.B2aRipDaColumn.ColumnName)
            End Set
        End Property

        Public Property B2a() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dtBIL_006.B2aColumn), dtBIL_006.B2aColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(Me.dtBIL_006.B2aColumn), Value, dtBIL_006.B2aColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' bolNegative read-only form for B2a, forwarded to GetFieldlong like the others.
        ''' </summary>
        Public ReadOnly Property B2a(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dtBIL_006.B2aColumn), dtBIL_006.B2aColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property B2b() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dtBIL_006.B2bColumn), dtBIL_006.B2bColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(Me.dtBIL_006.B2bColumn), Value, dtBIL_006.B2bColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' bolNegative read-only form for B2b, forwarded to GetFieldlong like the others.
        ''' </summary>
        Public ReadOnly Property B2b(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(Me.dtBIL_006.B2bColumn), dtBIL_006.B2bColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Unlike the other properties in this region it is declared Overloads; its read and write
        ''' path is otherwise the same as for TotPass.
        ''' </summary>
        Public Overloads Property EntroDAbb() As Long
            Get
                Return GetFieldlong(Me.Item(Me.dtBIL_006.EntroDAbbColumn), dtBIL_006.EntroDAbbColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(Me.dtBIL_006.EntroDAbbColumn), Value, dtBIL_006.EntroDAbbColumn.ColumnName)
            End Set
        End Property
#End Region

    End Class

End Class
