' Defines a typed DataSet that holds one table named 760_280, together with that table's typed
' class, whose private fields each keep a reference to one column. A fresh instance builds its
' table through InitClass. An instance rebuilt from serialization info instead reads an XML schema
' string, recreates the table from it, merges that schema in, and then calls InitVars so the
' DataSet field and the column fields point at the objects actually present. Clone goes through
' the same InitVars path, because a cloned DataSet owns new table and column objects.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System.IO
Imports System.Xml
Imports System.Xml.XmlTextReader
Imports system.Collections
Imports System.Data

<DebuggerStepThrough()> _
<Serializable()> _
Partial Public Class ds760_280
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    ''' <summary>
    ''' Typed reference to the single table. InitClass sets it on the default path, and InitVars
    ''' sets it after deserialization or cloning. It is Nothing if no table named 760_280 exists
    ''' when InitVars runs.
    ''' </summary>
    Private dt760_280 As _760_280DataTable

    ''' <summary>
    ''' Creates an empty DataSet whose structure comes from InitClass alone. This path does not call
    ''' the DataSet's InitVars, because InitClass assigns the table field directly.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    'Deserializzazione basata sul costruttore da utilizzare in Clonazione
    Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
        MyBase.New()
        ' The schema travels under the key XmlSchema as a single string.
        Dim schema As String = CStr(info.GetValue("XmlSchema", GetType(String)))
        ' When no schema string is stored, the instance falls back to the same InitClass setup as
        ' the default constructor.
        If (Not (schema) Is Nothing) Then
            ' The schema is loaded into a plain DataSet first, so its table and settings can be
            ' read before anything is added to this instance.
            Dim ds As DataSet = New DataSet
            ds.ReadXmlSchema(New XmlTextReader(New StringReader(schema)))
            If (Not (ds.Tables("760_280")) Is Nothing) Then
                ' The typed table is created from the plain table by name only. Its columns are
                ' not copied here; they arrive through the Merge below, which adds missing schema.
                MyBase.Tables.Add(New _760_280DataTable(ds.Tables("760_280")))
            End If
            ' The name and constraint enforcement come from the serialized schema rather than from
            ' the defaults in InitClass. A round trip therefore keeps EnforceConstraints as it
            ' was.
            MyBase.DataSetName = ds.DataSetName
            MyBase.EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add copies the schema's columns into the typed table
            ' of the same name. InitVars must run after it: before the merge, the column lookups
            ' would find nothing and leave the fields Nothing.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            InitVars()
        Else
            InitClass()
        End If
        ' Data is read from the serialization info only after the schema is in place, so the
        ' incoming rows land in columns that already exist.
        MyBase.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the typed table field by looking the table up by name, then lets that table rebind
    ''' its own column fields. If no table is named 760_280, the lookup yields Nothing and the table
    ''' step is skipped. A table of that name must be a _760_280DataTable for the CType to succeed.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.dt760_280 = CType(MyBase.Tables("760_280"), _760_280DataTable)
        If (Not (Me.dt760_280) Is Nothing) Then
            Me.dt760_280.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Names the DataSet, turns constraint enforcement on, then creates the typed table and adds
    ''' it. From the start, the field and the Tables collection refer to the same object.
    ''' </summary>
    Private Sub InitClass()
        MyBase.DataSetName = "ds760_280"
        MyBase.EnforceConstraints = True
        Me.dt760_280 = New _760_280DataTable
        MyBase.Tables.Add(Me.dt760_280)
    End Sub

    ''' <summary>
    ''' Reports to DataSet's property persistence that the Tables collection needs no writing as a
    ''' property value. For this typed DataSet, the table is rebuilt from its class or from the
    ''' stored schema instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same rule as for Tables: the Relations collection is not persisted as a property value.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Scans the tables in collection order and returns the first whose runtime type is exactly
    ''' objtype; a subclass of objtype does not match. With no match, an empty collection, or
    ''' objtype Nothing, the result is Nothing. For example, GetType(_760_280DataTable) returns the
    ''' same object as the _760_280 property once InitClass or InitVars has run. The DataTable is
    ''' narrowed to DataTableBase on return without an explicit cast, which Option Strict Off
    ''' permits.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim dt As DataTable
        For Each dt In MyBase.Tables
            If dt.GetType.Equals(objtype) Then
                Return dt
            End If
        Next dt
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached field rather than searching Tables. It is only as current as the last
    ''' InitClass or InitVars call.
    ''' </summary>
    Public ReadOnly Property _760_280() As _760_280DataTable
        Get
            Return Me.dt760_280
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        ' MyBase.Clone creates a new instance of this same type and copies the schema but no rows.
        ' That is why the CType to ds760_280 succeeds and the copy starts empty.
        Dim cln As ds760_280 = CType(MyBase.Clone, ds760_280)
        ' This re-reads the table and bridator columns by name, so the typed fields match the tables
        ' the clone actually holds and not those of this instance.
        cln.InitVars()
        Return cln
    End Function

    <DebuggerStepThrough()> _
    Partial Public Class _760_280DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' Each dc field caches one column of the table, looked up by name in InitVars. A field
        ''' stays Nothing until that lookup runs and finds the column.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn

        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn

        Private dcForzaDati As DataColumn

        Private dcPlusv_Rateizz As DataColumn
        Private dcPlusv_NoRateizz As DataColumn
        Private dcComp95c5_Es As DataColumn
        Private dcComp95c5NoSoc_Es As DataColumn
        Private dcSpeseMan As DataColumn
        Private dcSpeseMan_Es As DataColumn
        Private dcComp95c5Prof_Es As DataColumn
        Private dcComp95c5NoSocCo_Es As DataColumn
        Private dcSpeTrasf As DataColumn
        Private dcImpIndirEsCorr As DataColumn
        Private dcIMU_IRAP_Ded As DataColumn
        Private dcDedAuto As DataColumn
        Private dcCostiEsCorr As DataColumn
        Private dcDivInded As DataColumn
        Private dcDivBlackList_Ind As DataColumn
        Private dcInd_RicAltro As DataColumn
        Private dcInd_RicRemTit As DataColumn
        Private dcIntPass_Ind As DataColumn
        Private dcSpRappr As DataColumn
        Private dcRicaviLettF As DataColumn
        Private dcAltriProvRic As DataColumn
        Private dcIncrLavInt As DataColumn
        Private dcRicAggioFisso As DataColumn
        Private dcEsIniAggFisso As DataColumn
        Private dcEsIniAggFissoToT As DataColumn
        Private dcRimFinAggFisso As DataColumn
        Private dcRimFinAggFissoTot As DataColumn
        Private dcCostiAggFisso As DataColumn
        Private dcCostiMatPrime As DataColumn
        Private dcCostiMatPrimeTot As DataColumn
        Private dcAltriCompPosImp As DataColumn
        Private dcCostiProdServ As DataColumn
        Private dcAltriCostiServ As DataColumn
        Private dcLeasingBeniMob As DataColumn
        Private dcGodBMobNoFin As DataColumn
        Private dcAltriCostiGodBeni As DataColumn
        Private dcAltreSpProfEst As DataColumn
        Private dcAltreSpCoCoCo As DataColumn
        Private dcAltreSpLavDip As DataColumn
        Private dcSpBeni516Euro As DataColumn
        Private dcAmmBeniStrum As DataColumn
        Private dcAltreQuoteAmm As DataColumn
        Private dcAccantonamenti As DataColumn
        Private dcAbRivisteGiornali As DataColumn
        Private dcAltriOneriGest As DataColumn
        Private dcAssSoloLavoro As DataColumn
        Private dcAltriCompNeg As DataColumn
        Private dcAltroGestFin As DataColumn
        Private dcAltriIntOneriFin As DataColumn
        Private dcBeniLocFin As DataColumn
        Private dcAltriBeniStrum As DataColumn
        Private dcContrAmmSoci As DataColumn
        Private dcCanoniB_Strum As DataColumn
        Private dcRicavi As DataColumn
        Private dcRicaviTot As DataColumn
        Private dcAltriProv As DataColumn
        Private dcAltriProvPosTot As DataColumn
        Private dcEsIniOpere As DataColumn
        Private dcRimFinOpere As DataColumn
        Private dcEsIniMerci_Tot As DataColumn
        Private dcRimFinMerci_Tot As DataColumn
        Private dcSpeAcqServiziCalc As DataColumn
        Private dcEsIniMerci_Min As DataColumn
        Private dcRimFinMerci_Min As DataColumn
        Private dcCostoGodi As DataColumn
        Private dcSpeseLavDip As DataColumn
        Private dcQuoAmmSpe As DataColumn
        Private dcAccantonamenti_Tot As DataColumn
        Private dcAccantonamenti_Ind As DataColumn
        Private dcOneriDiversi As DataColumn
        Private dcGestioneFinCalc As DataColumn
        Private dcInteressiFinCalc As DataColumn
        Private dcValBeniStr As DataColumn
        Private dcQuadratura As DataColumn
        Private dcReddito As DataColumn
        Private dcTerFabbImpo As DataColumn
        Private dcTerFabbImpo_Flag As DataColumn
        Private dcPerdCreditiDed As DataColumn
        Private dcPerdCredDed_Flag As DataColumn
        Private dcAltriCompPosDaRed As DataColumn
        Private dcAltriCompNegDaRed As DataColumn
        Private dcErogLibDaContab As DataColumn
        Private dcErogLibInded As DataColumn
        Private dcErogLibDed As DataColumn
        Private dcIntPass_Ind_Flag As DataColumn
        Private dcBeniDistrAggio As DataColumn
        Private dcBeniDistrTot As DataColumn
        Private dcMaggiorazioni As DataColumn
        Private dcTrasferimenti As DataColumn
        Private dcMinusvalenzeF23 As DataColumn
        Private dcAccTFRFondi As DataColumn
        Private dcEsenteIva As DataColumn
        Private dcVolAff As DataColumn
        Private dcAltreOp As DataColumn
        Private dcIva As DataColumn
        Private dcIvaDiCuiAnniPrec As DataColumn
        Private dcIvaDiCuiAnnoCorr As DataColumn
        Private dcIvaIntrattenimento As DataColumn
        Private dcAltraIva As DataColumn
        Private dcF32_StudiB As DataColumn
        Private dcF35_StudiC As DataColumn
        Private dcSplitPayment As DataColumn
        Private dcIntCanoniImm_Tot As DataColumn
        Private dcIntCanoniMat_Tot As DataColumn
        Private dcIntCanoniImm_Ded As DataColumn
        Private dcIntCanoniMat_Ded As DataColumn
        Private dcTotCompPosNeg As DataColumn
        Private dcFlagCassa As DataColumn
        Private dcCompPosZ901 As DataColumn
        Private dcCompPosZ902 As DataColumn
        Private dcCompPosZ903 As DataColumn
        Private dcCompPosZ904 As DataColumn

        Private dcAltriCompNegDaRed_F As DataColumn
        Private dcMaggiorazioni_Flag As DataColumn

        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn


        'Proprieta table relative al framework
        'Non modificare le impostazioni
        '************************************
        Friend Sub New()
            ' The name 760_280 is the key that the DataSet's InitVars and its serialization
            ' constructor use to find the table. Renaming it here would break those lookups.
            MyBase.New("760_280")
            InitClass()
            ' These five framework settings are repeated verbatim in the other constructor. Tables
            ' built fresh and tables rebuilt from a schema therefore carry identical values, and a
            ' change here must also be made there.
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        Friend Sub New(ByVal table As DataTable)
            ' Only the name is taken from the given table. No columns or rows are copied and
            ' InitClass does not run, so the columns come from the DataSet's Merge, and the fields
            ' from the InitVars call that follows it.
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"

        End Sub

        ''' <summary>
        ''' This rebinds every column field by name. A name that is absent from Columns leaves bridator
        ''' field Nothing. Each string must match the column name used by the schema, and a renamed
        ''' column needs both bridator field and this line changed.
        ''' </summary>
        Friend Overloads Sub InitVars()
            ' Column lookup by name on DataColumnCollection ignores case when only one column
            ' matches. A schema column whose name differs only in case from the string here still
            ' binds.
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")

            Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")

            Me.dcForzaDati = MyBase.Columns("ForzaDati")

            Me.dcPlusv_Rateizz = MyBase.Columns("Plusv_Rateizz")
            Me.dcPlusv_NoRateizz = MyBase.Columns("Plusv_NoRateizz")
            Me.dcComp95c5_Es = MyBase.Columns("Comp95c5_Es")
            Me.dcComp95c5NoSoc_Es = MyBase.Columns("Comp95c5NoSoc_Es")
            Me.dcSpeseMan = MyBase.Columns("SpeseMan")
            Me.dcSpeseMan_Es = MyBase.Columns("SpeseMan_Es")
            Me.dcComp95c5Prof_Es = MyBase.Columns("Comp95c5Prof_Es")
            Me.dcComp95c5NoSocCo_Es = MyBase.Columns("Comp95c5NoSocCo_Es")
            Me.dcSpeTrasf = MyBase.Columns("SpeTrasf")
            Me.dcImpIndirEsCorr = MyBase.Columns("ImpIndirEsCorr")
            Me.dcIMU_IRAP_Ded = MyBase.Columns("IMU_IRAP_Ded")
            Me.dcDedAuto = MyBase.Columns("DedAuto")
            Me.dcCostiEsCorr = MyBase.Columns("CostiEsCorr")
            Me.dcDivInded = MyBase.Columns("DivInded")
            Me.dcDivBlackList_Ind = MyBase.Columns("DivBlackList_Ind")
            Me.dcInd_RicAltro = MyBase.Columns("Ind_RicAltro")
            Me.dcInd_RicRemTit = MyBase.Columns("Ind_RicRemTit")
            Me.dcIntPass_Ind = MyBase.Columns("IntPass_Ind")
            Me.dcSpRappr = MyBase.Columns("SpRappr")
            Me.dcRicaviLettF = MyBase.Columns("RicaviLettF")
            Me.dcAltriProvRic = MyBase.Columns("AltriProvRic")
            Me.dcIncrLavInt = MyBase.Columns("IncrLavInt")
            Me.dcRicAggioFisso = MyBase.Columns("RicAggioFisso")
            Me.dcEsIniAggFisso = MyBase.Columns("EsIniAggFisso")
            Me.dcEsIniAggFissoToT = MyBase.Columns("EsIniAggFissoToT")
            Me.dcRimFinAggFisso = MyBase.Columns("RimFinAggFisso")
            Me.dcRimFinAggFissoTot = MyBase.Columns("RimFinAggFissoTot")
            Me.dcCostiAggFisso = MyBase.Columns("CostiAggFisso")
            Me.dcCostiMatPrime = MyBase.Columns("CostiMatPrime")
            Me.dcCostiMatPrimeTot = MyBase.Columns("CostiMatPrimeTot")
            Me.dcAltriCompPosImp = MyBase.Columns("AltriCompPosImp")
            Me.dcCostiProdServ = MyBase.Columns("CostiProdServ")
            Me.dcAltriCostiServ = MyBase.Columns("AltriCostiServ")
            Me.dcLeasingBeniMob = MyBase.Columns("LeasingBeniMob")
            Me.dcGodBMobNoFin = MyBase.Columns("GodBMobNoFin")
            Me.dcAltriCostiGodBeni = MyBase.Columns("AltriCostiGodBeni")
            Me.dcAltreSpProfEst = MyBase.Columns("AltreSpProfEst")
            Me.dcAltreSpCoCoCo = MyBase.Columns("AltreSpCoCoCo")
            Me.dcAltreSpLavDip = MyBase.Columns("AltreSpLavDip")
            Me.dcSpBeni516Euro = MyBase.Columns("SpBeni516Euro")
            Me.dcAmmBeniStrum = MyBase.Columns("AmmBeniStrum")
            Me.dcAltreQuoteAmm = MyBase.Columns("AltreQuoteAmm")
            Me.dcAccantonamenti = MyBase.Columns("Accantonamenti")
            Me.dcAbRivisteGiornali = MyBase.Columns("AbRivisteGiornali")
            Me.dcAltriOneriGest = MyBase.Columns("AltriOneriGest")
            Me.dcAssSoloLavoro = MyBase.Columns("AssSoloLavoro")
            Me.dcAltriCompNeg = MyBase.Columns("AltriCompNeg")
            Me.dcAltroGestFin = MyBase.Columns("AltroGestFin")
            Me.dcAltriIntOneriFin = MyBase.Columns("AltriIntOneriFin")
            Me.dcBeniLocFin = MyBase.Columns("BeniLocFin")
            Me.dcAltriBeniStrum = MyBase.Columns("AltriBeniStrum")
            Me.dcContrAmmSoci = MyBase.Columns("ContrAmmSoci")
            Me.dcCanoniB_Strum = MyBase.Columns("CanoniB_Strum")
            Me.dcRicavi = MyBase.Columns("Ricavi")
            Me.dcRicaviTot = MyBase.Columns("RicaviTot")
            Me.dcAltriProv = MyBase.Columns("AltriProv")
            Me.dcAltriProvPosTot = MyBase.Columns("AltriProvPosTot")
            Me.dcEsIniOpere = MyBase.Columns("EsIniOpere")
            Me.dcRimFinOpere = MyBase.Columns("RimFinOpere")
            Me.dcEsIniMerci_Tot = MyBase.Columns("EsIniMerci_Tot")
            Me.dcRimFinMerci_Tot = MyBase.Columns("RimFinMerci_Tot")
            Me.dcSpeAcqServiziCalc = MyBase.Columns("SpeAcqServiziCalc")
            Me.dcEsIniMerci_Min = MyBase.Columns("EsIniMerci_Min")
            Me.dcRimFinMerci_Min = MyBase.Columns("RimFinMerci_Min")
            Me.dcCostoGodi = MyBase.Columns("CostoGodi")
            Me.dcSpeseLavDip = MyBase.Columns("SpeseLavDip")
            Me.dcQuoAmmSpe = MyBase.Columns("QuoAmmSpe")
            Me.dcAccantonamenti_Tot = MyBase.Columns("Accantonamenti_Tot")
            Me.dcAccantonamenti_Ind = MyBase.Columns("Accantonamenti_Ind")
            Me.dcOneriDiversi = MyBase.Columns("OneriDiversi")
            Me.dcGestioneFinCalc = MyBase.Columns("GestioneFinCalc")

            Me.dcInteressiFinCalc = MyBase.Columns("InteressiFinCalc")
            Me.dcValBeniStr = MyBase.Columns("ValBeniStr")
            Me.dcQuadratura = MyBase.Columns("Quadratura")


            Me.dcReddito = MyBase.Columns("Reddito")

            Me.dcTerFabbImpo = MyBase.Columns("TerFabbImpo")
            Me.dcTerFabbImpo_Flag = MyBase.Columns("TerFabbImpo_Flag")
            Me.dcPerdCreditiDed = MyBase.Columns("PerdCreditiDed")
            Me.dcPerdCredDed_Flag = MyBase.Columns("PerdCredDed_Flag")
            Me.dcAltriCompPosDaRed = MyBase.Columns("AltriCompPosDaRed")
            Me.dcAltriCompNegDaRed = MyBase.Columns("AltriCompNegDaRed")

            Me.dcErogLibDaContab = MyBase.Columns("ErogLibDaContab")
            Me.dcErogLibInded = MyBase.Columns("ErogLibInded")
            Me.dcErogLibDed = MyBase.Columns("ErogLibDed")

            Me.dcIntPass_Ind_Flag = MyBase.Columns("IntPass_Ind_Flag")
            Me.dcBeniDistrAggio = MyBase.Columns("BeniDistrAggio")
            Me.dcBeniDistrTot = MyBase.Columns("BeniDistrTot")
            Me.dcMaggiorazioni = MyBase.Columns("Maggiorazioni")
            Me.dcTrasferimenti = MyBase.Columns("Trasferimenti")

            Me.dcMinusvalenzeF23 = MyBase.Columns("MinusvalenzeF23")
            Me.dcAccTFRFondi = MyBase.Columns("AccTFRFondi")
            Me.dcEsenteIva = MyBase.Columns("EsenteIva")
            Me.dcVolAff = MyBase.Columns("VolAff")
            Me.dcAltreOp = MyBase.Columns("AltreOp")
            Me.dcIva = MyBase.Columns("Iva")
            Me.dcIvaDiCuiAnniPrec = MyBase.Columns("IvaDiCuiAnniPrec")
            Me.dcIvaDiCuiAnnoCorr = MyBase.Columns("IvaDiCuiAnnoCorr")

            Me.dcIvaIntrattenimento = MyBase.Columns("IvaIntrattenimento")
            Me.dcAltraIva = MyBase.Columns("AltraIva")
            Me.dcF32_StudiB = MyBase.Columns("F32_StudiB")
            Me.dcF35_StudiC = MyBase.Columns("F35_StudiC")
            Me.dcSplitPayment = MyBase.Columns("SplitPayment")

            Me.dcIntCanoniImm_Tot = MyBase.Columns("IntCanoniImm_Tot")
            Me.dcIntCanoniMat_Tot = MyBase.Columns("IntCanoniMat_Tot")
            Me.dcIntCanoniImm_Ded = MyBase.Columns("IntCanoniImm_Ded")
            Me.dcIntCanoniMat_Ded = MyBase.Columns("IntCanoniMat_Ded")

            Me.dcTotCompPosNeg = MyBase.Columns("TotCompPosNeg")
            Me.dcFlagCassa = MyBase.Columns("FlagCassa")
            Me.dcCompPosZ901 = MyBase.Columns("CompPosZ901")
            Me.dcCompPosZ902 = MyBase.Columns("CompPosZ902")
            Me.dcCompPosZ903 = MyBase.Columns("CompPosZ903")
            Me.dcCompPosZ904 = MyBase.Columns("CompPosZ904")

            Me.dcAltriCompNegDaRed_F = MyBase.Columns("AltriCompNegDaRed_F")
            Me.dcMaggiorazioni_Flag = MyBase.Columns("Maggiorazioni_Flag")

            ' The Sys_ columns are bound in the same way as the data columns. The order of these
            ' assignments does not matter, since each one only reads Columns and sets its own
            ' field.
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")

        End Sub


    End Class

End Class
