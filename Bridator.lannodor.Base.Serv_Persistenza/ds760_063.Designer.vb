Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.Diagnostics.DebuggerStepThrough()>  _
Partial Public Class ds760_063
    Inherits DataSetBase
    
    Private dt760_063 As _760_063DataTable
    
    Public Sub New()
        MyBase.New
        Me.InitClass
    End Sub
    
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Not (strSchema) Is Nothing) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("760_063")) Is Nothing) Then
                Me.Tables.Add(New _760_063DataTable(ds.Tables("760_063")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.InitClass
        End If
        Me.GetSerializationData(info, context)
    End Sub
    
    Friend Sub InitVars()
        Me.dt760_063 = CType(Me.Tables("760_063"),_760_063DataTable)
        If (Not (Me.dt760_063) Is Nothing) Then
            Me.dt760_063.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "ds760_063"
        Me.EnforceConstraints = true
        Me.dt760_063 = New _760_063DataTable()
        Me.Tables.Add(Me.dt760_063)
    End Sub
    
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        For Each sourceTable As Data.DataTable In Tables
            If Object.Equals(sourceTable.GetType, objtype) Then
                Return CType(sourceTable,DataTableBase)
            End If
        Next
        Return Nothing
    End Function
    
    Public ReadOnly Property _760_063() As _760_063DataTable
        Get
            Return Me.dt760_063
        End Get
    End Property
    
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ds760_063 = CType(MyBase.Clone,ds760_063)
        cln.InitVars
        Return cln
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _760_063DataTable
        Inherits DataTableBase
        Implements Global.System.Collections.IEnumerable
        
        Private dcFLAG As Global.System.Data.DataColumn
        
        Private dcDatVar As Global.System.Data.DataColumn
        
        Private dcOraVar As Global.System.Data.DataColumn
        
        Private dcFlagEdit As Global.System.Data.DataColumn
        
        Private dcChiavePadre As Global.System.Data.DataColumn
        
        Private dcChiaveCustom As Global.System.Data.DataColumn
        
        Private dcCalc_S As Global.System.Data.DataColumn
        
        Private dcForzaDati As Global.System.Data.DataColumn
        
        Private dcS12BarA As Global.System.Data.DataColumn
        
        Private dcS12BarB As Global.System.Data.DataColumn
        
        Private dcS12BarC As Global.System.Data.DataColumn
        
        Private dcS12Doc As Global.System.Data.DataColumn
        
        Private dcS12CompPos As Global.System.Data.DataColumn
        
        Private dcS12CompNeg As Global.System.Data.DataColumn
        
        Private dcNumModS13 As Global.System.Data.DataColumn
        
        Private dcS13_TotRit As Global.System.Data.DataColumn
        
        Private dcS13_TrustPN As Global.System.Data.DataColumn
        
        Private dcS14_c1Num As Global.System.Data.DataColumn
        
        Private dcS14_c2Imp As Global.System.Data.DataColumn
        
        Private dcS14_c3Num As Global.System.Data.DataColumn
        
        Private dcS14_c4Imp As Global.System.Data.DataColumn
        
        Private dcS15_c1Num As Global.System.Data.DataColumn
        
        Private dcS15_c2Imp As Global.System.Data.DataColumn
        
        Private dcS15_c3Num As Global.System.Data.DataColumn
        
        Private dcS15_c4Imp As Global.System.Data.DataColumn
        
        Private dcS16Reddcompl As Global.System.Data.DataColumn
        
        Private dcS16ImpRid As Global.System.Data.DataColumn
        
        Private dcS16AccRid As Global.System.Data.DataColumn
        
        Private dcS27 As Global.System.Data.DataColumn
        
        Private dcS28 As Global.System.Data.DataColumn
        
        Private dcS29 As Global.System.Data.DataColumn
        
        Private dcS30 As Global.System.Data.DataColumn
        
        Private dcS31 As Global.System.Data.DataColumn
        
        Private dcS31Trust As Global.System.Data.DataColumn
        
        Private dcS32 As Global.System.Data.DataColumn
        
        Private dcS33 As Global.System.Data.DataColumn
        
        Private dcS34 As Global.System.Data.DataColumn
        
        Private dcS35 As Global.System.Data.DataColumn
        
        Private dcS36 As Global.System.Data.DataColumn
        
        Private dcS37 As Global.System.Data.DataColumn
        
        Private dcS38 As Global.System.Data.DataColumn
        
        Private dcS40 As Global.System.Data.DataColumn
        
        Private dcS41 As Global.System.Data.DataColumn
        
        Private dcS42 As Global.System.Data.DataColumn
        
        Private dcS43 As Global.System.Data.DataColumn
        
        Private dcDonazOsp As Global.System.Data.DataColumn
        
        Private dcNumModAbruzzo As Global.System.Data.DataColumn
        
        Private dcS67DiCui As Global.System.Data.DataColumn
        
        Private dcS67TotCre As Global.System.Data.DataColumn
        
        Private dcS67QuoAnn As Global.System.Data.DataColumn
        
        Private dcNumModEstremi As Global.System.Data.DataColumn
        
        Private dcNumModRAI As Global.System.Data.DataColumn
        
        Private dcS83Conservazione As Global.System.Data.DataColumn
        
        Private dcDedAceResPrecDich As Global.System.Data.DataColumn
        
        Private dcDedAceRicevuto As Global.System.Data.DataColumn
        
        Private dcDedAceAttribuito As Global.System.Data.DataColumn
        
        Private dcDedAceCompensato As Global.System.Data.DataColumn
        
        Private dcDedAceCeduto As Global.System.Data.DataColumn
        
        Private dcDedAceRimborso As Global.System.Data.DataColumn
        
        Private dcDedAceImpBen As Global.System.Data.DataColumn
        
        Private dcDedAceResiduo As Global.System.Data.DataColumn
        
        Private dcDedAceRiversato As Global.System.Data.DataColumn
        
        Private dcTotRendAttr As Global.System.Data.DataColumn
        
        Private dcTotRendTot As Global.System.Data.DataColumn
        
        Private dcTotRecACEInn As Global.System.Data.DataColumn
        
        Private dcNumModACE As Global.System.Data.DataColumn
        
        Private dcTuir84 As Global.System.Data.DataColumn
        
        Private dcS84CodFis As Global.System.Data.DataColumn
        
        Private dcS84RendAttr As Global.System.Data.DataColumn
        
        Private dcS84EccPre As Global.System.Data.DataColumn
        
        Private dcS84 As Global.System.Data.DataColumn
        
        Private dcS84DiCuiPN As Global.System.Data.DataColumn
        
        Private dcS84RecACEInn As Global.System.Data.DataColumn
        
        Private dcS84CodFis_c9 As Global.System.Data.DataColumn
        
        Private dcTuir85 As Global.System.Data.DataColumn
        
        Private dcS85MagIresAP As Global.System.Data.DataColumn
        
        Private dcS85MagIresIA As Global.System.Data.DataColumn
        
        Private dcS85EccPre As Global.System.Data.DataColumn
        
        Private dcS85AceInno As Global.System.Data.DataColumn
        
        Private dcProvenienzaBil As Global.System.Data.DataColumn
        
        Private dcS92ImmImmat As Global.System.Data.DataColumn
        
        Private dcS93_c1FdoAmmort As Global.System.Data.DataColumn
        
        Private dcS93_c2ImmMat As Global.System.Data.DataColumn
        
        Private dcS94ImmFin As Global.System.Data.DataColumn
        
        Private dcS95Rimanenze As Global.System.Data.DataColumn
        
        Private dcS96CrClienti As Global.System.Data.DataColumn
        
        Private dcS97AltriCred As Global.System.Data.DataColumn
        
        Private dcS98AttFinNoImm As Global.System.Data.DataColumn
        
        Private dcS99DispLiq As Global.System.Data.DataColumn
        
        Private dcS100RatRiscAtt As Global.System.Data.DataColumn
        
        Private dcS101TotAttivo As Global.System.Data.DataColumn
        
        Private dcPNDaContab As Global.System.Data.DataColumn
        
        Private dcDiffArrotondamento As Global.System.Data.DataColumn
        
        Private dcS102PN As Global.System.Data.DataColumn
        
        Private dcS103FdoRisc As Global.System.Data.DataColumn
        
        Private dcS104TFR As Global.System.Data.DataColumn
        
        Private dcS105DebEntro12 As Global.System.Data.DataColumn
        
        Private dcS106DebOltre12 As Global.System.Data.DataColumn
        
        Private dcS107DebFor As Global.System.Data.DataColumn
        
        Private dcS108AltriDeb As Global.System.Data.DataColumn
        
        Private dcS109RatRiscPass As Global.System.Data.DataColumn
        
        Private dcS110TotPassivo As Global.System.Data.DataColumn
        
        Private dcS111Ric As Global.System.Data.DataColumn
        
        Private dcS112_c1CostiDip As Global.System.Data.DataColumn
        
        Private dcS112_c2Costi As Global.System.Data.DataColumn
        
        Private dcNumModRiqEne As Global.System.Data.DataColumn
        
        Private dcS129 As Global.System.Data.DataColumn
        
        Private dcS142_c1Num As Global.System.Data.DataColumn
        
        Private dcS142_c2Imp As Global.System.Data.DataColumn
        
        Private dcS143_c1Num As Global.System.Data.DataColumn
        
        Private dcS143_c2Imp As Global.System.Data.DataColumn
        
        Private dcS143_c3Num As Global.System.Data.DataColumn
        
        Private dcS143_c4Imp As Global.System.Data.DataColumn
        
        Private dcS143_c5Imp As Global.System.Data.DataColumn
        
        Private dcS144VarCritVal As Global.System.Data.DataColumn
        
        Private dcNumModSismiche As Global.System.Data.DataColumn
        
        Private dcS152TotDet65 As Global.System.Data.DataColumn
        
        Private dcNumMod153_154 As Global.System.Data.DataColumn
        
        Private dcNumMod155 As Global.System.Data.DataColumn
        
        Private dcNumModStartup As Global.System.Data.DataColumn
        
        Private dcS162TotDed As Global.System.Data.DataColumn
        
        Private dcNumModS163 As Global.System.Data.DataColumn
        
        Private dcS163TotEccAttr As Global.System.Data.DataColumn
        
        Private dcS164TotDed As Global.System.Data.DataColumn
        
        Private dcS164TotDedTrust As Global.System.Data.DataColumn
        
        Private dcS165EcceResDaSCS1661 As Global.System.Data.DataColumn
        
        Private dcS165EcceResDaSCS1662 As Global.System.Data.DataColumn
        
        Private dcS165EcceResDaSC As Global.System.Data.DataColumn
        
        Private dcS165CasiPart As Global.System.Data.DataColumn
        
        Private dcS165TerzoPerPrec As Global.System.Data.DataColumn
        
        Private dcS165SecPerPrec As Global.System.Data.DataColumn
        
        Private dcS165PrimoPerPrec As Global.System.Data.DataColumn
        
        Private dcS165TrustMisto2 As Global.System.Data.DataColumn
        
        Private dcS165TrustMisto3 As Global.System.Data.DataColumn
        
        Private dcS165TrustMisto4 As Global.System.Data.DataColumn
        
        Private dcS167EcceResDaSCS1681 As Global.System.Data.DataColumn
        
        Private dcS167EcceResDaSCS1682 As Global.System.Data.DataColumn
        
        Private dcS167EcceResDaSC As Global.System.Data.DataColumn
        
        Private dcS167TerzoPerPrec As Global.System.Data.DataColumn
        
        Private dcS167SecPerPrec As Global.System.Data.DataColumn
        
        Private dcS167PrimoPerPrec As Global.System.Data.DataColumn
        
        Private dcNumModS171 As Global.System.Data.DataColumn
        
        Private dcS171TotDetraz As Global.System.Data.DataColumn
        
        Private dcS172EcceResDaSCS1731 As Global.System.Data.DataColumn
        
        Private dcS172EcceResDaSC As Global.System.Data.DataColumn
        
        Private dcS172EcceResDaSCS1733 As Global.System.Data.DataColumn
        
        Private dcS172CasiPart As Global.System.Data.DataColumn
        
        Private dcS172TerzoPerPrec As Global.System.Data.DataColumn
        
        Private dcS172SecPerPrec As Global.System.Data.DataColumn
        
        Private dcS172PrimoPerPrec As Global.System.Data.DataColumn
        
        Private dcS174DiCui_c1 As Global.System.Data.DataColumn
        
        Private dcS174_c1 As Global.System.Data.DataColumn
        
        Private dcS174_c2 As Global.System.Data.DataColumn
        
        Private dcS174_c3 As Global.System.Data.DataColumn
        
        Private dcS174Dicui_c3 As Global.System.Data.DataColumn
        
        Private dcS174_c4 As Global.System.Data.DataColumn
        
        Private dcS174_c5 As Global.System.Data.DataColumn
        
        Private dcS174_c6 As Global.System.Data.DataColumn
        
        Private dcS175_c1 As Global.System.Data.DataColumn
        
        Private dcS175_c2 As Global.System.Data.DataColumn
        
        Private dcS175_c3 As Global.System.Data.DataColumn
        
        Private dcS101TotAttivo_Flag As Global.System.Data.DataColumn
        
        Private dcS110TotPassivo_Flag As Global.System.Data.DataColumn
        
        Private dcS269 As Global.System.Data.DataColumn
        
        Private dcS290PerPrec4 As Global.System.Data.DataColumn
        
        Private dcS290PerPrec3 As Global.System.Data.DataColumn
        
        Private dcS290PerPrec2 As Global.System.Data.DataColumn
        
        Private dcS290PerPrec1 As Global.System.Data.DataColumn
        
        Private dcS290PerPres As Global.System.Data.DataColumn
        
        Private dcS290PerPrec4_Trust As Global.System.Data.DataColumn
        
        Private dcS290PerPrec3_Trust As Global.System.Data.DataColumn
        
        Private dcS290PerPrec2_Trust As Global.System.Data.DataColumn
        
        Private dcS290PerPrec1_Trust As Global.System.Data.DataColumn
        
        Private dcS290PerPres_Trust As Global.System.Data.DataColumn
        
        Private dcS292PerPrec4 As Global.System.Data.DataColumn
        
        Private dcS292PerPrec3 As Global.System.Data.DataColumn
        
        Private dcS292PerPrec2 As Global.System.Data.DataColumn
        
        Private dcS292PerPrec1 As Global.System.Data.DataColumn
        
        Private dcNumModRS401 As Global.System.Data.DataColumn
        
        Private dcCodAiuto As Global.System.Data.DataColumn
        
        Private dcQuadro As Global.System.Data.DataColumn
        
        Private dcTipoNorma As Global.System.Data.DataColumn
        
        Private dcAnno As Global.System.Data.DataColumn
        
        Private dcNumero As Global.System.Data.DataColumn
        
        Private dcArticolo As Global.System.Data.DataColumn
        
        Private dcEstensione As Global.System.Data.DataColumn
        
        Private dcComma_Num As Global.System.Data.DataColumn
        
        Private dcComma_Est As Global.System.Data.DataColumn
        
        Private dcComma_Let As Global.System.Data.DataColumn
        
        Private dcCodCar As Global.System.Data.DataColumn
        
        Private dcCodForGiu As Global.System.Data.DataColumn
        
        Private dcDimImpresa As Global.System.Data.DataColumn
        
        Private dcCodAtt As Global.System.Data.DataColumn
        
        Private dcSettore As Global.System.Data.DataColumn
        
        Private dcTipoSIEG As Global.System.Data.DataColumn
        
        Private dcImporto As Global.System.Data.DataColumn
        
        Private dcDataIni As Global.System.Data.DataColumn
        
        Private dcDataFin As Global.System.Data.DataColumn
        
        Private dcCodRegProg As Global.System.Data.DataColumn
        
        Private dcCodCom As Global.System.Data.DataColumn
        
        Private dcObbiettivo As Global.System.Data.DataColumn
        
        Private dcTipologiaCosti As Global.System.Data.DataColumn
        
        Private dcCostiAgev As Global.System.Data.DataColumn
        
        Private dcIntAiuto As Global.System.Data.DataColumn
        
        Private dcImpAiutoSpet As Global.System.Data.DataColumn
        
        Private dcNumModRS402 As Global.System.Data.DataColumn
        
        Private dcAss_ImprUnica As Global.System.Data.DataColumn
        
        Private dcParIva1 As Global.System.Data.DataColumn
        
        Private dcParIva2 As Global.System.Data.DataColumn
        
        Private dcParIva3 As Global.System.Data.DataColumn
        
        Private dcParIva4 As Global.System.Data.DataColumn
        
        Private dcParIva5 As Global.System.Data.DataColumn
        
        Private dcParIva6 As Global.System.Data.DataColumn
        
        Private dcTotImpSpetUlt As Global.System.Data.DataColumn
        
        Private dcNumRighiProg As Global.System.Data.DataColumn
        
        Private dcNumRighi1Ult As Global.System.Data.DataColumn
        
        Private dcNumRighi1UltUnica As Global.System.Data.DataColumn
        
        Private dcTotAmmDedStartUp As Global.System.Data.DataColumn
        
        Private dcTotAmmDedPMInn As Global.System.Data.DataColumn
        
        Private dcS410Codice As Global.System.Data.DataColumn
        
        Private dcS410Importo As Global.System.Data.DataColumn
        
        Private dcS411c1 As Global.System.Data.DataColumn
        
        Private dcS411c2 As Global.System.Data.DataColumn
        
        Private dcS411c3 As Global.System.Data.DataColumn
        
        Private dcS420TotDetraibile As Global.System.Data.DataColumn
        
        Private dcS421TotDetraibile As Global.System.Data.DataColumn
        
        Private dcNumModRS420 As Global.System.Data.DataColumn
        
        Private dcNumModRS421 As Global.System.Data.DataColumn
        
        Private dcS422 As Global.System.Data.DataColumn
        
        Private dcNumModImpSost As Global.System.Data.DataColumn
        
        Private dcS462 As Global.System.Data.DataColumn
        
        Private dcS462Trust As Global.System.Data.DataColumn
        
        Private dcS470Res As Global.System.Data.DataColumn
        
        Private dcS470 As Global.System.Data.DataColumn
        
        Private dcS480 As Global.System.Data.DataColumn
        
        Private dcS490 As Global.System.Data.DataColumn
        
        Private dcNumModRS410 As Global.System.Data.DataColumn
        
        Private dcNumModRS410_Son As Global.System.Data.DataColumn
        
        Private dcImporto_4 As Global.System.Data.DataColumn
        
        Private dcImporto_5 As Global.System.Data.DataColumn
        
        Private dcImporto_No4_5 As Global.System.Data.DataColumn
        
        Private dcTotImpSpetUlt_4 As Global.System.Data.DataColumn
        
        Private dcTotImpSpetUlt_5 As Global.System.Data.DataColumn
        
        Private dcTotImpSpetUlt_No4_5 As Global.System.Data.DataColumn
        
        Private dcNumModMeccFront As Global.System.Data.DataColumn
        
        Private dcNumRighiMeccFront As Global.System.Data.DataColumn
        
        Private dcNumModBarArch As Global.System.Data.DataColumn
        
        Private dcTotaleDetr As Global.System.Data.DataColumn
        
        Private dcNumModPatentBox As Global.System.Data.DataColumn
        
        Private dcImpDaPDS As Global.System.Data.DataColumn
        
        Private dcImpDaPDS_2 As Global.System.Data.DataColumn
        
        Private dcSys_NumArc As Global.System.Data.DataColumn
        
        Private dcSys_Identity As Global.System.Data.DataColumn
        
        Private dcSys_NumDic As Global.System.Data.DataColumn
        
        Private dcS1Art119 As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("760_063")
            Me.InitClass
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub
        
    End Class
    
End Class
