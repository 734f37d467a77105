Option Strict Off
Option Explicit On

Partial Public Class dsTmpTraSC
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class X806RGEntiDataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Global.System.Collections.IEnumerable
        
        Private dcX806_DB7602023TCO As Global.System.Data.DataColumn
        
        Private dcX806_FLAG As Global.System.Data.DataColumn
        
        Private dcX806_Chiave As Global.System.Data.DataColumn
        
        Private dcX806_CodFis As Global.System.Data.DataColumn
        
        Private dcX806_SubIns As Global.System.Data.DataColumn
        
        Private dcX806_IniPer As Global.System.Data.DataColumn
        
        Private dcX806_FinPer As Global.System.Data.DataColumn
        
        Private dcX806_Simulazione As Global.System.Data.DataColumn
        
        Private dcX806_TipoDich As Global.System.Data.DataColumn
        
        Private dcX806_RipCodif As Global.System.Data.DataColumn
        
        Private dcX806_G1DesAt As Global.System.Data.DataColumn
        
        Private dcX806_G1Codif As Global.System.Data.DataColumn
        
        Private dcX806_TraStudi As Global.System.Data.DataColumn
        
        Private dcX806_CausaEsclStudi As Global.System.Data.DataColumn
        
        Private dcX806_VarAtt As Global.System.Data.DataColumn
        
        Private dcX806_CodCom As Global.System.Data.DataColumn
        
        Private dcX806_ComAt As Global.System.Data.DataColumn
        
        Private dcX806_ProAt As Global.System.Data.DataColumn
        
        Private dcX806_IndAt As Global.System.Data.DataColumn
        
        Private dcX806_CapAt As Global.System.Data.DataColumn
        
        Private dcX806_RicaviAggio As Global.System.Data.DataColumn
        
        Private dcX806_RicArt85_FlagDed As Global.System.Data.DataColumn
        
        Private dcX806_RicArt85_c1 As Global.System.Data.DataColumn
        
        Private dcX806_RicArt85_DedForf As Global.System.Data.DataColumn
        
        Private dcX806_RicAttSin_Forf As Global.System.Data.DataColumn
        
        Private dcX806_RicAltreAtt_Forf As Global.System.Data.DataColumn
        
        Private dcX806_RicFontiRinno_Forf As Global.System.Data.DataColumn
        
        Private dcX806_RicArt85_c2 As Global.System.Data.DataColumn
        
        Private dcX806_AltriRicavi As Global.System.Data.DataColumn
        
        Private dcX806_PlusvCessPartecip As Global.System.Data.DataColumn
        
        Private dcX806_AltriRicArt85c1 As Global.System.Data.DataColumn
        
        Private dcX806_RicArt145_FlagDed As Global.System.Data.DataColumn
        
        Private dcX806_RicArt145 As Global.System.Data.DataColumn
        
        Private dcX806_RicAltro As Global.System.Data.DataColumn
        
        Private dcX806_PlusvRamoAz_c1 As Global.System.Data.DataColumn
        
        Private dcX806_IncrLavInterni As Global.System.Data.DataColumn
        
        Private dcX806_UtPerdLeaseBack As Global.System.Data.DataColumn
        
        Private dcX806_PlusvPartImp As Global.System.Data.DataColumn
        
        Private dcX806_AltriCompPos As Global.System.Data.DataColumn
        
        Private dcX806_VarAumVal01 As Global.System.Data.DataColumn
        
        Private dcX806_VarAumVal04 As Global.System.Data.DataColumn
        
        Private dcX806_Filler09 As Global.System.Data.DataColumn
        
        Private dcX806_VarAumVal06 As Global.System.Data.DataColumn
        
        Private dcX806_RecRetiImprese As Global.System.Data.DataColumn
        
        Private dcX806_TraPlusv As Global.System.Data.DataColumn
        
        Private dcX806_PlusvResidenzaEstero As Global.System.Data.DataColumn
        
        Private dcX806_VarAumVal12 As Global.System.Data.DataColumn
        
        Private dcX806_VarAumVal13 As Global.System.Data.DataColumn
        
        Private dcX806_VarAumVal15 As Global.System.Data.DataColumn
        
        Private dcX806_Filler18 As Global.System.Data.DataColumn
        
        Private dcX806_VarAumVal20 As Global.System.Data.DataColumn
        
        Private dcX806_VarAumVal21 As Global.System.Data.DataColumn
        
        Private dcX806_EsistInizialiArt92 As Global.System.Data.DataColumn
        
        Private dcX806_EsistInizialiArt93 As Global.System.Data.DataColumn
        
        Private dcX806_EsistInizialiArt94 As Global.System.Data.DataColumn
        
        Private dcX806_Filler03 As Global.System.Data.DataColumn
        
        Private dcX806_Filler04 As Global.System.Data.DataColumn
        
        Private dcX806_Filler01 As Global.System.Data.DataColumn
        
        Private dcX806_Filler05 As Global.System.Data.DataColumn
        
        Private dcX806_CostiMatPrime As Global.System.Data.DataColumn
        
        Private dcX806_CostiAggFisso As Global.System.Data.DataColumn
        
        Private dcX806_CostiAggDistr As Global.System.Data.DataColumn
        
        Private dcX806_CostiDistr As Global.System.Data.DataColumn
        
        Private dcX806_CompNoAff As Global.System.Data.DataColumn
        
        Private dcX806_CompNoAffNoAmm As Global.System.Data.DataColumn
        
        Private dcX806_FondiPrev As Global.System.Data.DataColumn
        
        Private dcX806_AltreSpLavDip As Global.System.Data.DataColumn
        
        Private dcX806_SpeTrasCorr As Global.System.Data.DataColumn
        
        Private dcX806_G15DiCuiProf As Global.System.Data.DataColumn
        
        Private dcX806_FILLER10 As Global.System.Data.DataColumn
        
        Private dcX806_G15CoCoCo As Global.System.Data.DataColumn
        
        Private dcX806_UtiliAssociati As Global.System.Data.DataColumn
        
        Private dcX806_QuoteAmmortamento As Global.System.Data.DataColumn
        
        Private dcX806_AmmBeniMobili As Global.System.Data.DataColumn
        
        Private dcX806_BeniNoSupEuro516 As Global.System.Data.DataColumn
        
        Private dcX806_CanoniLocFinanziaria As Global.System.Data.DataColumn
        
        Private dcX806_NumAutoMoto As Global.System.Data.DataColumn
        
        Private dcX806_CostiGodiTerzi As Global.System.Data.DataColumn
        
        Private dcX806_CanoniImmobili As Global.System.Data.DataColumn
        
        Private dcX806_BeniLocNoFin As Global.System.Data.DataColumn
        
        Private dcX806_Filler06 As Global.System.Data.DataColumn
        
        Private dcX806_MinusvOrd As Global.System.Data.DataColumn
        
        Private dcX806_MinusvCessPart As Global.System.Data.DataColumn
        
        Private dcX806_AltreSpPiuEsDed As Global.System.Data.DataColumn
        
        Private dcX806_SpeRappDed100 As Global.System.Data.DataColumn
        
        Private dcX806_SpeDedParziale As Global.System.Data.DataColumn
        
        Private dcX806_Filler13 As Global.System.Data.DataColumn
        
        Private dcX806_SpeAlb As Global.System.Data.DataColumn
        
        Private dcX806_AltreSpDedRicavi As Global.System.Data.DataColumn
        
        Private dcX806_SpManutDedEs As Global.System.Data.DataColumn
        
        Private dcX806_DedForfAut As Global.System.Data.DataColumn
        
        Private dcX806_DedAutoRegione As Global.System.Data.DataColumn
        
        Private dcX806_ManFabImmob As Global.System.Data.DataColumn
        
        Private dcX806_SpAcqServizi As Global.System.Data.DataColumn
        
        Private dcX806_ContrAmmSoci As Global.System.Data.DataColumn
        
        Private dcX806_AltriCostiServ As Global.System.Data.DataColumn
        
        Private dcX806_CostiGodBeniTerzi As Global.System.Data.DataColumn
        
        Private dcX806_ContributiSoloLav As Global.System.Data.DataColumn
        
        Private dcX806_AmmCostiPlur As Global.System.Data.DataColumn
        
        Private dcX806_AccOneriDiv As Global.System.Data.DataColumn
        
        Private dcX806_UtiPerdCambiDed As Global.System.Data.DataColumn
        
        Private dcX806_PerdCreditiDed As Global.System.Data.DataColumn
        
        Private dcX806_RivGiornaliCanc As Global.System.Data.DataColumn
        
        Private dcX806_SpPromozionali As Global.System.Data.DataColumn
        
        Private dcX806_CompNegTrasf As Global.System.Data.DataColumn
        
        Private dcX806_MinConvProd As Global.System.Data.DataColumn
        
        Private dcX806_ImposteTasse As Global.System.Data.DataColumn
        
        Private dcX806_OneriDivGest As Global.System.Data.DataColumn
        
        Private dcX806_AltriCompNeg As Global.System.Data.DataColumn
        
        Private dcX806_VarDimVal02 As Global.System.Data.DataColumn
        
        Private dcX806_VarDimVal04 As Global.System.Data.DataColumn
        
        Private dcX806_VarDimVal06 As Global.System.Data.DataColumn
        
        Private dcX806_VarDimVal12 As Global.System.Data.DataColumn
        
        Private dcX806_VarDimVal20 As Global.System.Data.DataColumn
        
        Private dcX806_VarDimVal22 As Global.System.Data.DataColumn
        
        Private dcX806_ImuDed As Global.System.Data.DataColumn
        
        Private dcX806_VarDimVal26 As Global.System.Data.DataColumn
        
        Private dcX806_VarDimVal27 As Global.System.Data.DataColumn
        
        Private dcX806_VarDimVal28 As Global.System.Data.DataColumn
        
        Private dcX806_VarDimVal29 As Global.System.Data.DataColumn
        
        Private dcX806_Filler19 As Global.System.Data.DataColumn
        
        Private dcX806_Filler20 As Global.System.Data.DataColumn
        
        Private dcX806_VarDimVal34 As Global.System.Data.DataColumn
        
        Private dcX806_VarDimVal35 As Global.System.Data.DataColumn
        
        Private dcX806_VarDimVal36 As Global.System.Data.DataColumn
        
        Private dcX806_VarDimVal37 As Global.System.Data.DataColumn
        
        Private dcX806_VarDimVal38 As Global.System.Data.DataColumn
        
        Private dcX806_VarDimVal42 As Global.System.Data.DataColumn
        
        Private dcX806_VarDimVal43 As Global.System.Data.DataColumn
        
        Private dcX806_BonusCap As Global.System.Data.DataColumn
        
        Private dcX806_PatentBox_c2 As Global.System.Data.DataColumn
        
        Private dcX806_EsenteImpSocC3 As Global.System.Data.DataColumn
        
        Private dcX806_EsenteImpSocC4 As Global.System.Data.DataColumn
        
        Private dcX806_ReddPart_TOT As Global.System.Data.DataColumn
        
        Private dcX806_PerdPart_TOT As Global.System.Data.DataColumn
        
        Private dcX806_ProvEse_c1 As Global.System.Data.DataColumn
        
        Private dcX806_InsusRimanenze As Global.System.Data.DataColumn
        
        Private dcX806_RimFinaliArt92 As Global.System.Data.DataColumn
        
        Private dcX806_RimFinaliArt93 As Global.System.Data.DataColumn
        
        Private dcX806_RimFinaliArt94 As Global.System.Data.DataColumn
        
        Private dcX806_RimFinAggi As Global.System.Data.DataColumn
        
        Private dcX806_Filler11 As Global.System.Data.DataColumn
        
        Private dcX806_RitPrec As Global.System.Data.DataColumn
        
        Private dcX806_RitProv As Global.System.Data.DataColumn
        
        Private dcX806_RitAtt As Global.System.Data.DataColumn
        
        Private dcX806_RitBonifici As Global.System.Data.DataColumn
        
        Private dcX806_S14_c1Num As Global.System.Data.DataColumn
        
        Private dcX806_S14_c2Imp As Global.System.Data.DataColumn
        
        Private dcX806_S14_c3Num As Global.System.Data.DataColumn
        
        Private dcX806_S14_c4Imp As Global.System.Data.DataColumn
        
        Private dcX806_S15_c1Num As Global.System.Data.DataColumn
        
        Private dcX806_S15_c2Imp As Global.System.Data.DataColumn
        
        Private dcX806_S15_c3Num As Global.System.Data.DataColumn
        
        Private dcX806_S15_c4Imp As Global.System.Data.DataColumn
        
        Private dcX806_RicProv_S24 As Global.System.Data.DataColumn
        
        Private dcX806_RicProvAttIst_S25 As Global.System.Data.DataColumn
        
        Private dcX806_SpeseCompNeg_S26 As Global.System.Data.DataColumn
        
        Private dcX806_RisAnteTrasf_S44 As Global.System.Data.DataColumn
        
        Private dcX806_RisDivCopPerd_S45 As Global.System.Data.DataColumn
        
        Private dcX806_RisSenzaOrigine_S46 As Global.System.Data.DataColumn
        
        Private dcX806_SpNewCostEsPrec As Global.System.Data.DataColumn
        
        Private dcX806_SpNewCostEsCorr As Global.System.Data.DataColumn
        
        Private dcX806_S142_c2Imp As Global.System.Data.DataColumn
        
        Private dcX806_S143_c2Imp As Global.System.Data.DataColumn
        
        Private dcX806_S143_c4Imp As Global.System.Data.DataColumn
        
        Private dcX806_S143_c5Imp As Global.System.Data.DataColumn
        
        Private dcX806_TraVariazione As Global.System.Data.DataColumn
        
        Private dcX806_S144VarCritVal As Global.System.Data.DataColumn
        
        Private dcX806_S290PerPres As Global.System.Data.DataColumn
        
        Private dcX806_TotaleErog As Global.System.Data.DataColumn
        
        Private dcX806_ErogLibLettA As Global.System.Data.DataColumn
        
        Private dcX806_ErogLibLettB As Global.System.Data.DataColumn
        
        Private dcX806_ErogLibLettD As Global.System.Data.DataColumn
        
        Private dcX806_ErogLibLettG As Global.System.Data.DataColumn
        
        Private dcX806_ErogLibLettH As Global.System.Data.DataColumn
        
        Private dcX806_ErogLibLettO As Global.System.Data.DataColumn
        
        Private dcX806_ErogLibLettO_ter As Global.System.Data.DataColumn
        
        Private dcX806_ErogLibLettDed As Global.System.Data.DataColumn
        
        Private dcX806_ErogLib17bis As Global.System.Data.DataColumn
        
        Private dcX806_Filler07 As Global.System.Data.DataColumn
        
        Private dcX806_BeniLocFin As Global.System.Data.DataColumn
        
        Private dcX806_AltriBeniStrum As Global.System.Data.DataColumn
        
        Private dcX806_EsenteIva As Global.System.Data.DataColumn
        
        Private dcX806_VolAff As Global.System.Data.DataColumn
        
        Private dcX806_F32_StudiB As Global.System.Data.DataColumn
        
        Private dcX806_AltreOp As Global.System.Data.DataColumn
        
        Private dcX806_Iva As Global.System.Data.DataColumn
        
        Private dcX806_SplitPayment As Global.System.Data.DataColumn
        
        Private dcX806_IvaDiCuiAnniPrec As Global.System.Data.DataColumn
        
        Private dcX806_IvaDiCuiAnnoCorr As Global.System.Data.DataColumn
        
        Private dcX806_IvaIntrattenimento As Global.System.Data.DataColumn
        
        Private dcX806_F35_StudiC As Global.System.Data.DataColumn
        
        Private dcX806_AltraIva As Global.System.Data.DataColumn
        
        Private dcX806_Filler02 As Global.System.Data.DataColumn
        
        Private dcX806_Filler14 As Global.System.Data.DataColumn
        
        Private dcX806_FlagComp As Global.System.Data.DataColumn
        
        Private dcX806_CompPosZ901 As Global.System.Data.DataColumn
        
        Private dcX806_CompPosZ902 As Global.System.Data.DataColumn
        
        Private dcX806_CompPosZ903 As Global.System.Data.DataColumn
        
        Private dcX806_CompPosZ904 As Global.System.Data.DataColumn
        
        Private dcX806_Filler08 As Global.System.Data.DataColumn
        
        Private dcX806_Filler12 As Global.System.Data.DataColumn
        
        Private dcX806_EsIniOpere As Global.System.Data.DataColumn
        
        Private dcX806_EsistenzeIniAggi As Global.System.Data.DataColumn
        
        Private dcX806_EsIniMerci_Tot As Global.System.Data.DataColumn
        
        Private dcX806_RicEno_Oleo As Global.System.Data.DataColumn
        
        Private dcX806_VarDimVal44 As Global.System.Data.DataColumn
        
        Private dcX806_VarDimVal45 As Global.System.Data.DataColumn
        
        Private dcX806_Documentazione_c3 As Global.System.Data.DataColumn
        
        Private dcX806_RicVendPrest As Global.System.Data.DataColumn
        
        Private dcX806_AltriRicProv As Global.System.Data.DataColumn
        
        Private dcX806_ProvPart As Global.System.Data.DataColumn
        
        Private dcX806_AltriProvFin As Global.System.Data.DataColumn
        
        Private dcX806_Filler15 As Global.System.Data.DataColumn
        
        Private dcX806_Filler16 As Global.System.Data.DataColumn
        
        Private dcX806_VarDimVal47 As Global.System.Data.DataColumn
        
        Private dcX806_Filler17 As Global.System.Data.DataColumn
        
        Private dcX806_VarDimVal48 As Global.System.Data.DataColumn
        
        Private dcX806_VarDimVal49 As Global.System.Data.DataColumn
        
        Private dcX806_VarDimVal50 As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("X806RGEnti")
            Me.InitClass()
            Me.NomeDatabase = ""
            Me.OrdineAggiornamento = 0
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = ""
            Me.OrdineAggiornamento = 0
        End Sub
        
    End Class
    
End Class
