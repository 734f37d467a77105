' Provides a serializable typed DataSet that holds the nested _760_040DataTable, reached through
' the _760_040 property and looked up elsewhere by the table name "760_040". A new instance builds
' its schema in InitClass. A deserialized instance instead rebuilds the schema from the
' "XmlSchema" entry, wrapping the "760_040" table in the typed class before merging everything
' else, and falls back to InitClass when that entry is Nothing. Each path ends with the private
' dt760_040 field pointing at a table that lives in this instance's Tables, which is why InitVars
' runs after the merge and again after Clone. GetTabellaByType finds a table by its exact runtime
' type rather than by name.
Option Strict Off
Option Explicit On
Imports System.Runtime.Serialization

<Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Partial Public Class ds760_040
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    ''' <summary>
    ''' Cached reference to the typed table, read by the _760_040 property. InitClass sets it
    ''' directly and InitVars resets it from Tables, so it can only be trusted after one of them has
    ''' run. It stays Nothing when a deserialized schema has no "760_040" table.
    ''' </summary>
    Private dt760_040 As _760_040DataTable

    ''' <summary>
    ''' Default construction path: the base DataSet is built first, then InitClass adds the typed
    ''' table and sets the field, so the property is usable as soon as the constructor returns.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor, taking the same SerializationInfo and StreamingContext pair the
    ''' runtime passes to ISerializable types. It does not call InitClass when a schema is present,
    ''' because the schema itself describes which tables exist.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New()
        ' SerializationInfo.GetValue throws a SerializationException when no "XmlSchema" entry
        ' exists, so the stream must carry that key even when its value is Nothing.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        ' A Nothing schema means no table layout was sent, so the else branch builds the default
        ' layout exactly as the default constructor does.
        If Not strSchema Is Nothing Then
            Dim ds As New System.Data.DataSet
            ' The schema goes into a scratch DataSet first, so bridator tables can be looked up by name
            ' before anything is added to this instance.
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The typed wrapper is added before Merge, and Merge matches tables by name, so the
            ' "760_040" table from the scratch DataSet is merged into this typed instance instead
            ' of arriving as a plain DataTable. If the schema lacks that table, nothing is added
            ' here and the field later stays Nothing.
            If Not (ds.Tables("760_040") Is Nothing) Then Me.Tables.Add(New _760_040DataTable(ds.Tables("760_040")))
            ' DataSetName is copied from the schema rather than set to "ds760_040", so a renamed
            ' DataSet keeps its serialized name.
            Me.DataSetName = ds.DataSetName
            ' EnforceConstraints is copied before Merge, so the merge runs under the same
            ' constraint setting the serialized DataSet had.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' ReadXmlSchema loads structure only, so this merge brings tables, columns and
            ' constraints but no rows. MissingSchemaAction.Add means any other table in the schema
            ' is added as a plain DataTable alongside the typed one. With preserveChanges False,
            ' incoming values would take priority over existing ones on matching rows.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must follow the Merge: only then does Tables hold the final "760_040" table, and the
            ' field is re-pointed at it.
            InitVars()
        Else
            InitClass()
        End If
        ' Runs last on both branches, so the base class handles the remaining serialized content
        ' against a schema that already exists.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Looks the table up by name and casts it to the typed class. DataTableCollection returns
    ''' Nothing for a missing name, and a Nothing cast gives Nothing, so a schema without the table
    ''' leaves the field Nothing instead of failing. A table with that name but of another class
    ''' makes the CType throw InvalidCastException.
    ''' </summary>
    Friend Sub InitVars()
        dt760_040 = CType(Tables("760_040"), _760_040DataTable)
        ' The guard keeps the nested table's own InitVars from being called on Nothing when the
        ' table is absent.
        If Not dt760_040 Is Nothing Then
            dt760_040.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Builds the fixed layout for an instance not restored from a schema. It is called only from
    ''' the constructors, so it runs once per instance before any data is added.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_040"
        ' Constraints are on from the start, so rows added later are checked against the table's
        ' keys and constraints as soon as they are added.
        Me.EnforceConstraints = True
        ' The field and Tables are given the same object here, so InitVars is not needed on this
        ' path.
        dt760_040 = New _760_040DataTable
        Me.Tables.Add(dt760_040)
    End Sub

    ''' <summary>
    ''' Returning False keeps the Tables collection from being persisted as a property value; the
    ''' table layout is rebuilt by InitClass or from the serialized schema instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returning False keeps Relations from being persisted as a property value. This class adds no
    ''' relations of bridator own.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Walks Tables in collection order and returns the first table whose runtime type equals
    ''' objtype exactly; a table of a derived type does not match its base. For example, passing
    ''' GetType(_760_040DataTable) returns the typed table, while passing GetType(DataTable) matches
    ''' only tables that are plain DataTables, such as ones added by the merge in the
    ''' deserialization constructor.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As Framework.Base.Serv_DefBase.DataTableBase
        Dim tmpdatatable As DataTable
        For Each tmpdatatable In Tables
            ' Shared Object.Equals on two Type objects compares type identity. A Nothing objtype
            ' never matches, so the loop ends and Nothing is returned.
            If Equals(tmpdatatable.GetType(), objtype) Then
                ' The matching table is cast to DataTableBase. This only succeeds when objtype
                ' itself derives from DataTableBase, so callers pass such a type; a match on a
                ' plain DataTable makes the cast throw.
                Return CType(tmpdatatable, Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next
        ' No table of that exact type, including an empty Tables collection, yields Nothing rather
        ' than an exception.
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached field rather than looking up Tables, so it reflects the last InitClass or
    ''' InitVars call. It is Nothing when the deserialized schema had no "760_040" table.
    ''' </summary>
    Public ReadOnly Property _760_040() As _760_040DataTable
        Get
            Return dt760_040
        End Get
    End Property

    ''' <summary>
    ''' DataSet.Clone copies structure but not rows, and creates an instance of this runtime type,
    ''' so the cast to ds760_040 holds.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds760_040 = CType(MyBase.Clone(), ds760_040)
        ' Re-points the clone's field at the table in the clone's own Tables collection, so
        ' cln._760_040 reads from the clone and not from any other instance.
        cln.InitVars()
        Return cln
    End Function

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _760_040DataTable
        Inherits Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each field below holds a reference to one DataColumn of the typed table, named after the
        ''' column with a "dc" prefix. They are private to the nested class and are Nothing until
        ''' assigned.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcForzaQuadro As DataColumn
        Private dcQuadroChiuso As DataColumn
        Private dcTipoIns As DataColumn
        Private dcProvenienzaISI As DataColumn
        Private dcCalc_Q As DataColumn
        Private dcCodSog As DataColumn
        Private dcMagRicSts As DataColumn
        Private dcRicvprestIRAP As DataColumn
        Private dcVarRimLavIRAP As DataColumn
        Private dcVarCorsoLavIRAP As DataColumn
        Private dcIncrImmLavintIRAP As DataColumn
        Private dcAltriRicProvIRAP As DataColumn
        Private dcTotCompPos As DataColumn
        Private dcCostMatPrimeIndIRAP As DataColumn
        Private dcCostiServiziIndIRAP As DataColumn
        Private dcCosBeniTerziIndIRAP As DataColumn
        Private dcAmmImmImmIndIRAP As DataColumn
        Private dcAmmImmMatIndIRAP As DataColumn
        Private dcVarMatPriIndIRAP As DataColumn
        Private dcOneriDivGestIRAP As DataColumn
        Private dcTotCompNeg As DataColumn
        Private dcDisattivaRip As DataColumn
        Private dcImpConcessionaria As DataColumn
        Private dcNoPresenta As DataColumn
        Private dcDirittoCam As DataColumn
        Private dcIntAttiviProvAss As DataColumn
        Private dcIntPassiviOnAss As DataColumn
        Private dcMargineInt As DataColumn
        Private dcCommAttive As DataColumn
        Private dcCommPassive As DataColumn
        Private dcCommNette As DataColumn
        Private dcDivProvSimili As DataColumn
        Private dcRisAttNegoz As DataColumn
        Private dcRisAttCop As DataColumn
        Private dcUtCessCred As DataColumn
        Private dcRisFairValue As DataColumn
        Private dcMargInt As DataColumn
        Private dcDividendi As DataColumn
        Private dcAmmBeniMatImm As DataColumn
        Private dcAltreSpesAmm As DataColumn
        Private dcRettDeterCredc1 As DataColumn
        Private dcRettDeterCred As DataColumn
        Private dcInteressiNetti As DataColumn
        Private dcRisCommProv As DataColumn
        Private dcCostiProdBanc As DataColumn
        Private dcRisNettoRedisMon As DataColumn
        Private dcAmmimmmatImmBanc As DataColumn
        Private dcSpeseAmminist As DataColumn
        Private dcRisConTecRamiDanni As DataColumn
        Private dcRisConTecRamiVita As DataColumn
        Private dcAmmBeniStru As DataColumn
        Private dcAltreSpeseAmm As DataColumn
        Private dcDividendiAss As DataColumn
        Private dcPerdDeterCred As DataColumn
        Private dcCostiart11c1lB As DataColumn
        Private dcQuotaIntLeas As DataColumn
        Private dcSvalPerdCrediti As DataColumn
        Private dcICI As DataColumn
        Private dcAmmIndMarAvv As DataColumn
        Private dcInteressiPassInd As DataColumn
        Private dcVarAumIASIFRSc1 As DataColumn
        Private dcVarAumIASIFRS As DataColumn
        ''' <summary>
        ''' The NumGGIta, NumGGEst, SpeTrasCorr, TotCostiTras and DedTrasferte fields come as
        ''' triples numbered 1 to 3 for the VarAum set. The same five names are repeated as triples
        ''' for the VarDim set further down.
        ''' </summary>
        Private dcNumGGItaVarAum1 As DataColumn
        Private dcNumGGItaVarAum2 As DataColumn
        Private dcNumGGItaVarAum3 As DataColumn
        Private dcNumGGEstVarAum1 As DataColumn
        Private dcNumGGEstVarAum2 As DataColumn
        Private dcNumGGEstVarAum3 As DataColumn
        Private dcSpeTrasCorrVarAum1 As DataColumn
        Private dcSpeTrasCorrVarAum2 As DataColumn
        Private dcSpeTrasCorrVarAum3 As DataColumn
        Private dcTotCostiTrasVarAum1 As DataColumn
        Private dcTotCostiTrasVarAum2 As DataColumn
        Private dcTotCostiTrasVarAum3 As DataColumn
        Private dcDedTrasferteVarAum1 As DataColumn
        Private dcDedTrasferteVarAum2 As DataColumn
        Private dcDedTrasferteVarAum3 As DataColumn
        Private dcDed99AumAutot As DataColumn
        Private dcDed99AumDiv As DataColumn
        ''' <summary>
        ''' The VarAum codes come in Cod/Imp pairs with gaps in the numbering (1 to 6, 11 to 14,
        ''' then 99). For some numbers the amount column has a different name, such as AltVarAumISA
        ''' after Cod2 and AltVarAumAdStudi after Cod3, and Cod99 is followed by AltVarAumDivSucc.
        ''' </summary>
        Private dcCod1AltVarAum As DataColumn
        Private dcImp1AltVarAum As DataColumn
        Private dcCod2AltVarAum As DataColumn
        Private dcAltVarAumISA As DataColumn
        Private dcCod3AltVarAum As DataColumn
        Private dcAltVarAumAdStudi As DataColumn
        Private dcCod4AltVarAum As DataColumn
        Private dcImp4AltVarAum As DataColumn
        Private dcCod5AltVarAum As DataColumn
        Private dcImp5AltVarAum As DataColumn
        Private dcCod6AltVarAum As DataColumn
        Private dcImp6AltVarAum As DataColumn
        Private dcCod11AltVarAum As DataColumn
        Private dcImp11AltVarAum As DataColumn
        Private dcCod12AltVarAum As DataColumn
        Private dcImp12AltVarAum As DataColumn
        Private dcCod13AltVarAum As DataColumn
        Private dcImp13AltVarAum As DataColumn
        Private dcCod14AltVarAum As DataColumn
        Private dcImp14AltVarAum As DataColumn
        Private dcCod99AltVarAum As DataColumn
        Private dcAltVarAumDivSucc As DataColumn
        Private dcAltVarAum As DataColumn
        Private dcTotVarAumento As DataColumn
        Private dcUtilFndRiscOnDed As DataColumn
        Private dcAmmMarchiAvv As DataColumn
        Private dcVarDimIASIFRSDiv As DataColumn
        Private dcVarDimIASIFRSc1 As DataColumn
        Private dcVarDimIASIFRSc2 As DataColumn
        Private dcVarDimIASIFRS As DataColumn
        Private dcNumGGItaVarDim1 As DataColumn
        Private dcNumGGItaVarDim2 As DataColumn
        Private dcNumGGItaVarDim3 As DataColumn
        Private dcNumGGEstVarDim1 As DataColumn
        Private dcNumGGEstVarDim2 As DataColumn
        Private dcNumGGEstVarDim3 As DataColumn
        Private dcSpeTrasCorrVarDim1 As DataColumn
        Private dcSpeTrasCorrVarDim2 As DataColumn
        Private dcSpeTrasCorrVarDim3 As DataColumn
        Private dcTotCostiTrasVarDim1 As DataColumn
        Private dcTotCostiTrasVarDim2 As DataColumn
        Private dcTotCostiTrasVarDim3 As DataColumn
        Private dcDedTrasferteVarDim1 As DataColumn
        Private dcDedTrasferteVarDim2 As DataColumn
        Private dcDedTrasferteVarDim3 As DataColumn
        ''' <summary>
        ''' The VarDim Cod/Imp pairs run from 2 to 19 and then 99. Cod5 is the one entry with an
        ''' extra FlagImp5VarDim column between the code and its amount.
        ''' </summary>
        Private dcCod2AltVarDim As DataColumn
        Private dcImp2AltVarDim As DataColumn
        Private dcCod3AltVarDim As DataColumn
        Private dcImp3AltVarDim As DataColumn
        Private dcCod4AltVarDim As DataColumn
        Private dcImp4AltVarDim As DataColumn
        Private dcCod5AltVarDim As DataColumn
        Private dcFlagImp5VarDim As DataColumn
        Private dcImp5AltVarDim As DataColumn
        Private dcCod6AltVarDim As DataColumn
        Private dcImp6AltVarDim As DataColumn
        Private dcCod7AltVarDim As DataColumn
        Private dcImp7AltVarDim As DataColumn
        Private dcCod8AltVarDim As DataColumn
        Private dcImp8AltVarDim As DataColumn
        Private dcCod9AltVarDim As DataColumn
        Private dcImp9AltVarDim As DataColumn
        Private dcCod10AltVarDim As DataColumn
        Private dcImp10AltVarDim As DataColumn
        Private dcCod11AltVarDim As DataColumn
        Private dcImp11AltVarDim As DataColumn
        Private dcCod12AltVarDim As DataColumn
        Private dcImp12AltVarDim As DataColumn
        Private dcCod13AltVarDim As DataColumn
        Private dcImp13AltVarDim As DataColumn
        Private dcCod14AltVarDim As DataColumn
        Private dcImp14AltVarDim As DataColumn
        Private dcCod15AltVarDim As DataColumn
        Private dcImp15AltVarDim As DataColumn
        Private dcCod16AltVarDim As DataColumn
        Private dcImp16AltVarDim As DataColumn
        Private dcCod17AltVarDim As DataColumn
        Private dcImp17AltVarDim As DataColumn
        Private dcCod18AltVarDim As DataColumn
        Private dcImp18AltVarDim As DataColumn
        Private dcCod19AltVarDim As DataColumn
        Private dcImp19AltVarDim As DataColumn
        Private dcCod99AltVarDim As DataColumn
        Private dcVarDivSucc As DataColumn
        Private dcAltVarDim As DataColumn
        Private dcTotVarDim As DataColumn
        Private dcReddimpDetforf As DataColumn
        Private dcRetCompAltSomme As DataColumn
        Private dcIntPassivi As DataColumn
        Private dcValProdArti As DataColumn
        Private dcRetredAltriComp As DataColumn
        Private dcValProdLorda As DataColumn
        Private dcValProdEstero As DataColumn
        Private dcTotValProduzione As DataColumn
        ''' <summary>
        ''' The deduction columns here recur later with a _Rid suffix and again with a _P suffix
        ''' (for example DedArt11C1LettA, DedArt11C1LettA_P), so a change to one column of such a
        ''' family usually needs a matching change in the others.
        ''' </summary>
        Private dcDedArt11C1LettA As DataColumn
        Private dcDedArt11c_4Bis As DataColumn
        Private dcDedCosResPersDip As DataColumn
        Private dcDeduzRicercatori As DataColumn
        Private dcDedCoopSociali As DataColumn
        Private dcValProdEsSIIQSIINQ As DataColumn
        Private dcDedArt15c4DL185 As DataColumn
        Private dcDedContrCons As DataColumn
        Private dcFlagIC66IS5 As DataColumn
        Private dcGiorniIC66IS5 As DataColumn
        Private dcUltDeduzione As DataColumn
        Private dcUltDedEsclGEIE As DataColumn
        Private dcValProdNettaGEIE As DataColumn
        Private dcValoreProdNetta As DataColumn
        Private dcValProdNettaCI2012 As DataColumn
        Private dcValProdNettaPrec As DataColumn
        Private dcValProdNettaCorr As DataColumn
        Private dcCostiPrecBis As DataColumn
        Private dcCostiLavAssPrec As DataColumn
        Private dcDedSpettPrec1 As DataColumn
        Private dcDedSpettCorr1 As DataColumn
        Private dcDedSpettPrec6 As DataColumn
        Private dcDedSpettCorr6 As DataColumn
        Private dcDedSpetPrec_IncOc As DataColumn
        Private dcDedSpettPrec8 As DataColumn
        Private dcDedSpettCorr8 As DataColumn
        Private dcDedSpettPrec7 As DataColumn
        Private dcDedSpettCorr7 As DataColumn
        Private dcCostiLavAssPrecBis As DataColumn
        Private dcCostiLavAssCorrBis As DataColumn
        Private dcOneriFinPrecBis As DataColumn
        Private dcOneriFinPrec As DataColumn
        Private dcQuoCostEsPrec As DataColumn
        Private dcQuoCostEsCorr As DataColumn
        Private dcIRAPDovCorr As DataColumn
        Private dcAccVerLordo_Flag As DataColumn
        Private dcAccVerLordo As DataColumn
        Private dcDovutoIrapIRPrec As DataColumn
        Private dcSaldoIrapPrec As DataColumn
        Private dcSalIRAPRavv As DataColumn
        Private dcAccVerRavv As DataColumn
        Private dcOpzDedIRAP As DataColumn
        Private dcDedCod12 As DataColumn
        Private dcDedCod33 As DataColumn
        Private dcRipContrAssi As DataColumn
        Private dcIS1c2 As DataColumn
        Private dcIS4DiCuiAdd As DataColumn
        Private dcIS4c3 As DataColumn
        Private dcIS5Posit As DataColumn
        Private dcIS5c2 As DataColumn
        Private dcLavStag As DataColumn
        Private dcDedCosRes As DataColumn
        Private dcIS8 As DataColumn
        Private dcIS9 As DataColumn
        Private dcTotDedCI As DataColumn
        Private dcIS10 As DataColumn
        Private dcIS11c1 As DataColumn
        Private dcIS11c2 As DataColumn
        Private dcIS13c1 As DataColumn
        Private dcIS13c2 As DataColumn
        Private dcIS14c1 As DataColumn
        Private dcIS14c2 As DataColumn
        Private dcISIICasPar As DataColumn
        Private dcIS15c1 As DataColumn
        Private dcIS15c2 As DataColumn
        Private dcIS16 As DataColumn
        Private dcIS17DaContab As DataColumn
        Private dcIS17 As DataColumn
        Private dcIS18DaContab As DataColumn
        Private dcIS18 As DataColumn
        Private dcIS19calc As DataColumn
        Private dcIS19 As DataColumn
        Private dcFlagEsonero As DataColumn
        Private dcEsonero As DataColumn
        Private dcIS20 As DataColumn
        Private dcIS20Imposte As DataColumn
        Private dcIS29 As DataColumn
        Private dcIS30 As DataColumn
        Private dcIS31 As DataColumn
        Private dcAltRegImposta As DataColumn
        Private dcAltRegTotImpo As DataColumn
        Private dcAltRegAccoRid As DataColumn
        Private dcOpzIrapBil As DataColumn
        Private dcFlagOpzArt5bis As DataColumn
        Private dcAnnoOpzArt5bis As DataColumn
        Private dcFlagIS35 As DataColumn
        ''' <summary>
        ''' FlagIS35 is followed by five Sez/Cod pairs numbered 1 to 5, kept in matching order.
        ''' </summary>
        Private dcIS35Sez1 As DataColumn
        Private dcIS35Cod1 As DataColumn
        Private dcIS35Sez2 As DataColumn
        Private dcIS35Cod2 As DataColumn
        Private dcIS35Sez3 As DataColumn
        Private dcIS35Cod3 As DataColumn
        Private dcIS35Sez4 As DataColumn
        Private dcIS35Cod4 As DataColumn
        Private dcIS35Sez5 As DataColumn
        Private dcIS35Cod5 As DataColumn
        Private dcIS38Tot As DataColumn
        Private dcQuotaGeieIS As DataColumn
        Private dcUltDedGEIEIS As DataColumn
        Private dcTotAgAccZFU As DataColumn
        Private dcTotAgevZFU As DataColumn
        Private dcCreAceIV As DataColumn
        Private dcCreAceIII As DataColumn
        Private dcCreAceII As DataColumn
        Private dcCreAceI As DataColumn
        Private dcCreAceCorr As DataColumn
        Private dcCreResIVPeriodo As DataColumn
        Private dcCreResIIIPeriodo As DataColumn
        Private dcCreResIIPeriodo As DataColumn
        Private dcCreResIPeriodo As DataColumn
        Private dcCreResIV As DataColumn
        Private dcCreResIII As DataColumn
        Private dcCreResII As DataColumn
        Private dcResPrecDichIS As DataColumn
        Private dcResPresDichIS As DataColumn
        Private dcCreResUti As DataColumn
        Private dcCreResDaRip As DataColumn
        Private dcRecDedExtNeg As DataColumn
        Private dcValProdEsclPat As DataColumn
        Private dcValProdEsclDoc As DataColumn
        Private dcPlusvEsclPat As DataColumn
        Private dcPlusvEsclDoc As DataColumn
        Private dcPatentAgevPrec As DataColumn
        Private dcPatentRecTass As DataColumn
        Private dcEccPrDichCre190 As DataColumn
        Private dcCompF24Cre190 As DataColumn
        Private dcCredUtilCompCre190 As DataColumn
        Private dcCreConsCre190 As DataColumn
        Private dcErroriContInte As DataColumn
        Private dcMaggiorCredito As DataColumn
        Private dcTipoAiuto As DataColumn
        Private dcCodAiuto As DataColumn
        Private dcCodRegBase As DataColumn
        Private dcQuadro As DataColumn
        Private dcTipoNorma As DataColumn
        Private dcAnno As DataColumn
        Private dcNumero As DataColumn
        Private dcArticolo As DataColumn
        Private dcEstensione As DataColumn
        Private dcComma_Num As DataColumn
        Private dcComma_Est As DataColumn
        Private dcComma_Let As DataColumn
        Private dcCodCar As DataColumn
        Private dcCodForGiu As DataColumn
        Private dcDimImpresa As DataColumn
        Private dcCodAtt As DataColumn
        Private dcSettore As DataColumn
        Private dcTipoSIEG As DataColumn
        Private dcImporto As DataColumn
        Private dcNumModIS201 As DataColumn
        Private dcDataIni As DataColumn
        Private dcDataFin As DataColumn
        Private dcCodRegProg As DataColumn
        Private dcCodCom As DataColumn
        Private dcTipologiaCosti As DataColumn
        Private dcCostiAgev As DataColumn
        Private dcIntAiuto As DataColumn
        Private dcImpAiutoSpet As DataColumn
        Private dcTotImpSpetUlt As DataColumn
        Private dcAssImpUnica As DataColumn
        ''' <summary>
        ''' ParIva1 to ParIva6 form a fixed set of six columns sharing one base name, rather than a
        ''' child table of rows.
        ''' </summary>
        Private dcParIva1 As DataColumn
        Private dcParIva2 As DataColumn
        Private dcParIva3 As DataColumn
        Private dcParIva4 As DataColumn
        Private dcParIva5 As DataColumn
        Private dcParIva6 As DataColumn
        Private dcNumModIS202 As DataColumn
        Private dcAliCampione As DataColumn
        Private dcImpCampione As DataColumn
        Private dcImpCampioneUlt As DataColumn
        Private dcTotAbbattimento As DataColumn
        Private dcTotImpCampione As DataColumn
        Private dcNumModIS210 As DataColumn
        Private dcNumRighi1UltIS210 As DataColumn
        Private dcNumModIS211 As DataColumn
        Private dcCodAliCampione As DataColumn
        Private dcProdEuroCampione As DataColumn
        Private dcProdFranchiCampione As DataColumn
        Private dcResPrecAllogSoc As DataColumn
        Private dcCredImpAllogSoc As DataColumn
        Private dcCredRipAllogSoc As DataColumn
        Private dcNumModIS231 As DataColumn
        Private dcAmmCompVerCOVID As DataColumn
        Private dcNumRifTransf As DataColumn
        Private dcIR20 As DataColumn
        Private dcIR21 As DataColumn
        Private dcIR21CalcImp As DataColumn
        Private dcCreAceIR As DataColumn
        Private dcCreAceIRRes As DataColumn
        Private dcIR22c2 As DataColumn
        Private dcIR22c3 As DataColumn
        Private dcIR23 As DataColumn
        Private dcIR23Mod As DataColumn
        Private dcIR24 As DataColumn
        Private dcDiffZFU As DataColumn
        Private dcIAccDovIR As DataColumn
        Private dcIAccVerIR As DataColumn
        Private dcIIAccDovIR As DataColumn
        Private dcIIAccVerIR As DataColumn
        Private dcCreRivAttiRec As DataColumn
        Private dcIR25VersF24 As DataColumn
        Private dcCodReg As DataColumn
        Private dcDesReg_Irap As DataColumn
        Private dcIrapDaVers As DataColumn
        Private dcIR26 As DataColumn
        Private dcIR27 As DataColumn
        Private dcIR28Man As DataColumn
        Private dcEccZFU As DataColumn
        Private dcIR28c3 As DataColumn
        Private dcIR29 As DataColumn
        Private dcIR30 As DataColumn
        Private dcIR31ParIva As DataColumn
        Private dcIR31 As DataColumn
        Private dcUtiCreIrap As DataColumn
        Private dcModCompInt As DataColumn
        ''' <summary>
        ''' Columns ending in _Rid form one family. TotValProd_Rid is paired with a _Flag companion
        ''' on the next line, and Deduzioni_Rid has its own _Flag companion near the end of the
        ''' list.
        ''' </summary>
        Private dcTotValProd_Rid As DataColumn
        Private dcTotValProd_Rid_Flag As DataColumn
        Private dcDedart11c1letta_Rid As DataColumn
        Private dcDedart11c1aIC67_Rid As DataColumn
        Private dcDedCosPersDip_Rid As DataColumn
        Private dcDedRicercatori_Rid As DataColumn
        Private dcDedCoopSoc_Rid As DataColumn
        Private dcValProdEsSIIQ_Rid As DataColumn
        Private dcDedart15c4_Rid As DataColumn
        Private dcDedContrCons_Rid As DataColumn
        Private dcUlterioreDed_Rid As DataColumn
        Private dcUltDedGEIE_Rid As DataColumn
        Private dcValProdNet_GEIE_Rid As DataColumn
        Private dcValProdNet_Rid As DataColumn
        Private dcEsonero_Rid As DataColumn
        Private dcReddMin_Rid As DataColumn
        Private dcRetrSomme_Cont_Rid As DataColumn
        Private dcRetrSomme_Rid As DataColumn
        Private dcIntPass_Cont_Rid As DataColumn
        Private dcIntPass_Rid As DataColumn
        Private dcDeduzioni_Rid As DataColumn
        Private dcValProd_Rid As DataColumn
        Private dcTotImpRid_Rid As DataColumn
        ''' <summary>
        ''' Columns ending in _P form another family, most mirroring a column of the same base name
        ''' declared earlier, such as IR21 and IR21_P or IR26 and IR26_P.
        ''' </summary>
        Private dcTotValProdNetc_3_P As DataColumn
        Private dcDedArt11C1LettA_P As DataColumn
        Private dcDedArt11c_4Bis_P As DataColumn
        Private dcDedIncOcc_P As DataColumn
        Private dcDedCosResPersDip_P As DataColumn
        Private dcDeduzRicercatori_P As DataColumn
        Private dcDedCoopSociali_P As DataColumn
        Private dcUltDedEsclGEIE_P As DataColumn
        Private dcAltreDeduz_P As DataColumn
        Private dcValoreProdNetta_P As DataColumn
        Private dcIR21_P As DataColumn
        Private dcIR22c3_P As DataColumn
        Private dcIR23Mod_P As DataColumn
        Private dcIR24_P As DataColumn
        Private dcIR25VersF24_P As DataColumn
        Private dcIR26_P As DataColumn
        Private dcIR27_P As DataColumn
        Private dcNumRighiProg As DataColumn
        Private dcNumRighiUlt As DataColumn
        Private dcNumRighi1UltUnica As DataColumn
        Private dcMaggComp As DataColumn
        Private dcRetrperdip As DataColumn
        Private dcReddAssLavDip As DataColumn
        Private dcReddLavAutExArt67 As DataColumn
        Private dcValProdNetta As DataColumn
        Private dcSemplif As DataColumn
        Private dcValprodVar As DataColumn
        Private dcIE34DaCont As DataColumn
        Private dcIE34DaRg As DataColumn
        Private dcValprodForf As DataColumn
        Private dcCorrAgrM1 As DataColumn
        Private dcAcqxProdM1 As DataColumn
        Private dcValProdAgrM1 As DataColumn
        Private dcCorrAgrM2 As DataColumn
        Private dcAcqxProdM2 As DataColumn
        Private dcValProdAgrM2 As DataColumn
        Private dcCompProfArtc1 As DataColumn
        Private dcRettCompensi As DataColumn
        Private dcCompProfArtc2 As DataColumn
        Private dcCostiAttEsRE As DataColumn
        Private dcCostiAttEsRettc1 As DataColumn
        Private dcCostiAttEs As DataColumn
        ''' <summary>
        ''' The ValProd S/C columns form a grid of sections S1 to S5 by columns C1 to C3. S4 appears
        ''' a second time with an MII infix, which gives six sections of three columns each.
        ''' </summary>
        Private dcValProdS1C1 As DataColumn
        Private dcValProdS1C2 As DataColumn
        Private dcValProdS1C3 As DataColumn
        Private dcValProdS2C1 As DataColumn
        Private dcValProdS2C2 As DataColumn
        Private dcValProdS2C3 As DataColumn
        Private dcValProdS3C1 As DataColumn
        Private dcValProdS3C2 As DataColumn
        Private dcValProdS3C3 As DataColumn
        Private dcValProdS4C1 As DataColumn
        Private dcValProdS4C2 As DataColumn
        Private dcValProdS4C3 As DataColumn
        Private dcValProdS4MIIC1 As DataColumn
        Private dcValProdS4MIIC2 As DataColumn
        Private dcValProdS4MIIC3 As DataColumn
        Private dcValProdS5C1 As DataColumn
        Private dcValProdS5C2 As DataColumn
        Private dcValProdS5C3 As DataColumn
        Private dcTotValProdNetc_3 As DataColumn
        Private dcIS4DiCui As DataColumn
        Private dcIS5Pos As DataColumn
        Private dcIS33Opzione As DataColumn
        Private dcIS33Revoca As DataColumn
        Private dcSezPerDeduz As DataColumn
        Private dcDedContrCons_P As DataColumn
        Private dcAltriceProvCont As DataColumn
        Private dcAlRicContAum As DataColumn
        Private dcAlRicImpAum As DataColumn
        Private dcAlRicContDim As DataColumn
        Private dcCosServCont As DataColumn
        Private dcCosServImpAum As DataColumn
        Private dcCosServAum As DataColumn
        Private dcCosServImpDim As DataColumn
        Private dcCosServDim As DataColumn
        Private dcCostservRfRg As DataColumn
        Private dcNumRighi1UltIS211 As DataColumn
        Private dcRipEuroCampione As DataColumn
        Private dcRipFranchiCampione As DataColumn
        Private dcAmmCompCOVID_RIP231 As DataColumn
        Private dcDeduzioni_Rid_Flag As DataColumn
        Private dcNumModIS240 As DataColumn
        Private dcNumRighiMeccFront As DataColumn
        ''' <summary>
        ''' The three Sys_-prefixed columns are declared last and follow the same naming pattern as
        ''' the rest, with a "dc" prefix added to the column name.
        ''' </summary>
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

    End Class

End Class
