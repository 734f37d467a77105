Option Strict Off
Option Explicit On

Imports System
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Data

Partial Public Class dsTmpTraSC
    Inherits DataSetBase
    
    <System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class X802RFSocDataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
        
        Private dcX802_DB7602023TCO As DataColumn
        
        Private dcX802_FLAG As DataColumn
        
        Private dcX802_Chiave As DataColumn
        
        Private dcX802_CodFis As DataColumn
        
        Private dcX802_SubIns As DataColumn
        
        Private dcX802_IniPer As DataColumn
        
        Private dcX802_FinPer As DataColumn
        
        Private dcX802_Simulazione As DataColumn
        
        Private dcX802_TipoDich As DataColumn
        
        Private dcX802_SocEnte As DataColumn
        
        Private dcX802_RipCodif As DataColumn
        
        Private dcX802_F1DesAt As DataColumn
        
        Private dcX802_F1Codif As DataColumn
        
        Private dcX802_TraStudi As DataColumn
        
        Private dcX802_CausaEsclStudi As DataColumn
        
        Private dcX802_VarAtt As DataColumn
        
        Private dcX802_CodCom As DataColumn
        
        Private dcX802_ComAt As DataColumn
        
        Private dcX802_ProAt As DataColumn
        
        Private dcX802_IndAt As DataColumn
        
        Private dcX802_CapAt As DataColumn
        
        Private dcX802_PatrimonioNetto As DataColumn
        
        Private dcX802_UtileLordo As DataColumn
        
        Private dcX802_UtileEserc As DataColumn
        
        Private dcX802_PerditaLordo As DataColumn
        
        Private dcX802_PerditaEserc As DataColumn
        
        Private dcX802_S01_c1 As DataColumn
        
        Private dcX802_S01_c2 As DataColumn
        
        Private dcX802_S02_c1 As DataColumn
        
        Private dcX802_S02_c2 As DataColumn
        
        Private dcX802_S03_c1 As DataColumn
        
        Private dcX802_S03_c2 As DataColumn
        
        Private dcX802_S04_c1 As DataColumn
        
        Private dcX802_S04_c2 As DataColumn
        
        Private dcX802_S05_c1 As DataColumn
        
        Private dcX802_S05_c2 As DataColumn
        
        Private dcX802_S06_c1 As DataColumn
        
        Private dcX802_S06_c2 As DataColumn
        
        Private dcX802_S07_c1 As DataColumn
        
        Private dcX802_S07_c2 As DataColumn
        
        Private dcX802_S08_c1 As DataColumn
        
        Private dcX802_S08_c2 As DataColumn
        
        Private dcX802_S09_c1 As DataColumn
        
        Private dcX802_S09_c2 As DataColumn
        
        Private dcX802_S10_c1 As DataColumn
        
        Private dcX802_S10_c2 As DataColumn
        
        Private dcX802_S11_c1 As DataColumn
        
        Private dcX802_S11_c2 As DataColumn
        
        Private dcX802_S12_c1 As DataColumn
        
        Private dcX802_S12_c2 As DataColumn
        
        Private dcX802_S13_c1 As DataColumn
        
        Private dcX802_S13_c2 As DataColumn
        
        Private dcX802_S13_c5 As DataColumn
        
        Private dcX802_S13_c6 As DataColumn
        
        Private dcX802_S14_c1 As DataColumn
        
        Private dcX802_S14_c2 As DataColumn
        
        Private dcX802_S15_c1 As DataColumn
        
        Private dcX802_S15_c2 As DataColumn
        
        Private dcX802_S16_c1 As DataColumn
        
        Private dcX802_S16_c2 As DataColumn
        
        Private dcX802_S17_c1 As DataColumn
        
        Private dcX802_S17_c2 As DataColumn
        
        Private dcX802_S18_c1 As DataColumn
        
        Private dcX802_S18_c2 As DataColumn
        
        Private dcX802_S19_c1 As DataColumn
        
        Private dcX802_S19_c2 As DataColumn
        
        Private dcX802_S20_c1 As DataColumn
        
        Private dcX802_S20_c2 As DataColumn
        
        Private dcX802_S21_c1 As DataColumn
        
        Private dcX802_S21_c2 As DataColumn
        
        Private dcX802_S21_c5 As DataColumn
        
        Private dcX802_S21_c6 As DataColumn
        
        Private dcX802_S22_c1 As DataColumn
        
        Private dcX802_S22_c2 As DataColumn
        
        Private dcX802_S23_c1 As DataColumn
        
        Private dcX802_S23_c2 As DataColumn
        
        Private dcX802_S24_c1 As DataColumn
        
        Private dcX802_S24_c2 As DataColumn
        
        Private dcX802_S25_c1 As DataColumn
        
        Private dcX802_S25_c2 As DataColumn
        
        Private dcX802_IAS_PerNatura As DataColumn
        
        Private dcX802_S26_c1 As DataColumn
        
        Private dcX802_S27_c1 As DataColumn
        
        Private dcX802_S28_c1 As DataColumn
        
        Private dcX802_S29_c1 As DataColumn
        
        Private dcX802_S30_c1 As DataColumn
        
        Private dcX802_S31_c1 As DataColumn
        
        Private dcX802_S32_c1 As DataColumn
        
        Private dcX802_S33_c1 As DataColumn
        
        Private dcX802_IAS_PerDestinazione As DataColumn
        
        Private dcX802_S26_c2 As DataColumn
        
        Private dcX802_S27_c2 As DataColumn
        
        Private dcX802_S29_c2 As DataColumn
        
        Private dcX802_S30_c2 As DataColumn
        
        Private dcX802_S31_c2 As DataColumn
        
        Private dcX802_S32_c2 As DataColumn
        
        Private dcX802_S34_c2 As DataColumn
        
        Private dcX802_S01_c3 As DataColumn
        
        Private dcX802_S01_c4 As DataColumn
        
        Private dcX802_S02_c3 As DataColumn
        
        Private dcX802_S02_c4 As DataColumn
        
        Private dcX802_S03_c3 As DataColumn
        
        Private dcX802_S03_c4 As DataColumn
        
        Private dcX802_S04_c3 As DataColumn
        
        Private dcX802_S04_c4 As DataColumn
        
        Private dcX802_S05_c3 As DataColumn
        
        Private dcX802_S05_c4 As DataColumn
        
        Private dcX802_S06_c3 As DataColumn
        
        Private dcX802_S06_c4 As DataColumn
        
        Private dcX802_S07_c3 As DataColumn
        
        Private dcX802_S07_c4 As DataColumn
        
        Private dcX802_S08_c3 As DataColumn
        
        Private dcX802_S08_c4 As DataColumn
        
        Private dcX802_S09_c3 As DataColumn
        
        Private dcX802_S09_c4 As DataColumn
        
        Private dcX802_S10_c3 As DataColumn
        
        Private dcX802_S10_c4 As DataColumn
        
        Private dcX802_S11_c3 As DataColumn
        
        Private dcX802_S11_c4 As DataColumn
        
        Private dcX802_S12_c3 As DataColumn
        
        Private dcX802_S12_c4 As DataColumn
        
        Private dcX802_S13_c3 As DataColumn
        
        Private dcX802_S13_c4 As DataColumn
        
        Private dcX802_S14_c3 As DataColumn
        
        Private dcX802_S14_c4 As DataColumn
        
        Private dcX802_S15_c3 As DataColumn
        
        Private dcX802_S15_c4 As DataColumn
        
        Private dcX802_S16_c3 As DataColumn
        
        Private dcX802_S16_c4 As DataColumn
        
        Private dcX802_S17_c3 As DataColumn
        
        Private dcX802_S17_c4 As DataColumn
        
        Private dcX802_S18_c3 As DataColumn
        
        Private dcX802_S18_c4 As DataColumn
        
        Private dcX802_S19_c3 As DataColumn
        
        Private dcX802_S19_c4 As DataColumn
        
        Private dcX802_S20_c3 As DataColumn
        
        Private dcX802_S20_c4 As DataColumn
        
        Private dcX802_S21_c3 As DataColumn
        
        Private dcX802_S21_c4 As DataColumn
        
        Private dcX802_S22_c3 As DataColumn
        
        Private dcX802_S22_c4 As DataColumn
        
        Private dcX802_S23_c3 As DataColumn
        
        Private dcX802_S23_c4 As DataColumn
        
        Private dcX802_S24_c3 As DataColumn
        
        Private dcX802_S24_c4 As DataColumn
        
        Private dcX802_S25_c3 As DataColumn
        
        Private dcX802_S25_c4 As DataColumn
        
        Private dcX802_S25A_c3 As DataColumn
        
        Private dcX802_S25A_c4 As DataColumn
        
        Private dcX802_S25B_c3 As DataColumn
        
        Private dcX802_S25B_c4 As DataColumn
        
        Private dcX802_S25C_c3 As DataColumn
        
        Private dcX802_S25C_c4 As DataColumn
        
        Private dcX802_S25D_c3 As DataColumn
        
        Private dcX802_S25D_c4 As DataColumn
        
        Private dcX802_S25E_c3 As DataColumn
        
        Private dcX802_S25E_c4 As DataColumn
        
        Private dcX802_S35_c1 As DataColumn
        
        Private dcX802_S35_c2 As DataColumn
        
        Private dcX802_S36_c1 As DataColumn
        
        Private dcX802_S36_c2 As DataColumn
        
        Private dcX802_S37_c1 As DataColumn
        
        Private dcX802_S37_c2 As DataColumn
        
        Private dcX802_S38_c1 As DataColumn
        
        Private dcX802_S38_c2 As DataColumn
        
        Private dcX802_S39_c1 As DataColumn
        
        Private dcX802_S39_c2 As DataColumn
        
        Private dcX802_S40_c1 As DataColumn
        
        Private dcX802_S40_c2 As DataColumn
        
        Private dcX802_S41_c1 As DataColumn
        
        Private dcX802_S41_c2 As DataColumn
        
        Private dcX802_S42_c1 As DataColumn
        
        Private dcX802_S42_c2 As DataColumn
        
        Private dcX802_S43_c1 As DataColumn
        
        Private dcX802_S43_c2 As DataColumn
        
        Private dcX802_S43A_c1 As DataColumn
        
        Private dcX802_S43A_c2 As DataColumn
        
        Private dcX802_S43B_c1 As DataColumn
        
        Private dcX802_S43B_c2 As DataColumn
        
        Private dcX802_S43C_c1 As DataColumn
        
        Private dcX802_S43C_c2 As DataColumn
        
        Private dcX802_S43D_c1 As DataColumn
        
        Private dcX802_S43D_c2 As DataColumn
        
        Private dcX802_S43E_c1 As DataColumn
        
        Private dcX802_S43E_c2 As DataColumn
        
        Private dcX802_S43F_c1 As DataColumn
        
        Private dcX802_S43F_c2 As DataColumn
        
        Private dcX802_CorrIVA As DataColumn
        
        Private dcX802_SpeImmobili As DataColumn
        
        Private dcX802_RicAltro As DataColumn
        
        Private dcX802_Rim92_92b_93_94 As DataColumn
        
        Private dcX802_AltriInt As DataColumn
        
        Private dcX802_TotOnPas As DataColumn
        
        Private dcX802_TotRicComp As DataColumn
        
        Private dcX802_TotRicNoTas As DataColumn
        
        Private dcX802_ImpCorrDiffAntInd As DataColumn
        
        Private dcX802_EccRivDiffAnt As DataColumn
        
        Private dcX802_ImpDiffEsPrec As DataColumn
        
        Private dcX802_AltreImpInd As DataColumn
        
        Private dcX802_OneriAltro As DataColumn
        
        Private dcX802_OneriInded As DataColumn
        
        Private dcX802_SpeseArt164 As DataColumn
        
        Private dcX802_MinusvNeg As DataColumn
        
        Private dcX802_AltreMinusv As DataColumn
        
        Private dcX802_MinusvEsenti As DataColumn
        
        Private dcX802_AmmNoDedBeniMat As DataColumn
        
        Private dcX802_AmmNoDedBeniNoMat As DataColumn
        
        Private dcX802_AmmNoDed102bis As DataColumn
        
        Private dcX802_AmmNoDed104 As DataColumn
        
        Private dcX802_AltriAmmoInded As DataColumn
        
        Private dcX802_VariazExArt_c1 As DataColumn
        
        Private dcX802_VariazExArt_c2 As DataColumn
        
        Private dcX802_VariazExArt_c3 As DataColumn
        
        Private dcX802_AltreSpSost As DataColumn
        
        Private dcX802_CostiInd As DataColumn
        
        Private dcX802_AltreSpese As DataColumn
        
        Private dcX802_SpeRappInded As DataColumn
        
        Private dcX802_SpeRappDed100 As DataColumn
        
        Private dcX802_SpeDedParziale As DataColumn
        
        Private dcX802_Filler15 As DataColumn
        
        Private dcX802_SpeAlb As DataColumn
        
        Private dcX802_Art105_c1 As DataColumn
        
        Private dcX802_AltriAccSval As DataColumn
        
        Private dcX802_SinistriAltro As DataColumn
        
        Private dcX802_SinistriC3 As DataColumn
        
        Private dcX802_Sinistri_c2 As DataColumn
        
        Private dcX802_SpEccQuotaDed As DataColumn
        
        Private dcX802_DiffCambiAum As DataColumn
        
        Private dcX802_P_Rimanenza As DataColumn
        
        Private dcX802_P_Opere As DataColumn
        
        Private dcX802_P_SedeMan As DataColumn
        
        Private dcX802_VarDivAum As DataColumn
        
        Private dcX802_QuoLeaseBk_03 As DataColumn
        
        Private dcX802_QuoPlusvCess As DataColumn
        
        Private dcX802_AltriEsPrec As DataColumn
        
        Private dcX802_SpeTrasfContab As DataColumn
        
        Private dcX802_VarAumVal01 As DataColumn
        
        Private dcX802_VarAumVal03 As DataColumn
        
        Private dcX802_VarAumVal04 As DataColumn
        
        Private dcX802_VarAumVal05 As DataColumn
        
        Private dcX802_VarAumVal06 As DataColumn
        
        Private dcX802_VarAumVal07 As DataColumn
        
        Private dcX802_VarAumVal08 As DataColumn
        
        Private dcX802_VarAumVal10 As DataColumn
        
        Private dcX802_VarAumVal11 As DataColumn
        
        Private dcX802_VarAumVal13 As DataColumn
        
        Private dcX802_VarAumVal14 As DataColumn
        
        Private dcX802_VarAumVal15 As DataColumn
        
        Private dcX802_VarAumVal16 As DataColumn
        
        Private dcX802_VarAumVal17 As DataColumn
        
        Private dcX802_VarAumVal18 As DataColumn
        
        Private dcX802_VarAumVal24 As DataColumn
        
        Private dcX802_VarAumVal25 As DataColumn
        
        Private dcX802_VarAumVal29 As DataColumn
        
        Private dcX802_VarAumVal30 As DataColumn
        
        Private dcX802_VarAumVal31 As DataColumn
        
        Private dcX802_VarAumVal32 As DataColumn
        
        Private dcX802_VarAumVal33 As DataColumn
        
        Private dcX802_VarAumVal34 As DataColumn
        
        Private dcX802_VarAumVal35 As DataColumn
        
        Private dcX802_TraVal39 As DataColumn
        
        Private dcX802_VarAumVal39 As DataColumn
        
        Private dcX802_VarAumVal40 As DataColumn
        
        Private dcX802_VarAumVal42 As DataColumn
        
        Private dcX802_VarAumVal43 As DataColumn
        
        Private dcX802_VarAumVal44 As DataColumn
        
        Private dcX802_VarAumVal47 As DataColumn
        
        Private dcX802_VarAumVal48 As DataColumn
        
        Private dcX802_VarAumVal49 As DataColumn
        
        Private dcX802_VarAumVal50 As DataColumn
        
        Private dcX802_Filler20 As DataColumn
        
        Private dcX802_VarAumVal56 As DataColumn
        
        Private dcX802_VarAumVal57 As DataColumn
        
        Private dcX802_VarAumVal58 As DataColumn
        
        Private dcX802_VarAumVal59 As DataColumn
        
        Private dcX802_VarAumVal60 As DataColumn
        
        Private dcX802_UtiPar As DataColumn
        
        Private dcX802_UtiTraspUnico As DataColumn
        
        Private dcX802_ProvImmNoStrum As DataColumn
        
        Private dcX802_Util95c6 As DataColumn
        
        Private dcX802_RisSinistriAltro As DataColumn
        
        Private dcX802_RisSinistriC3 As DataColumn
        
        Private dcX802_RisSinistriPerPrec As DataColumn
        
        Private dcX802_RisTecniche_c3 As DataColumn
        
        Private dcX802_AltreSpeseDim As DataColumn
        
        Private dcX802_ProvNoCompUnico As DataColumn
        
        Private dcX802_DiffCambiDim As DataColumn
        
        Private dcX802_PlusvPartEs_DivSucc As DataColumn
        
        Private dcX802_PlusvPartEs_BlackLis As DataColumn
        
        Private dcX802_DivIncassati As DataColumn
        
        Private dcX802_DivEsclusi_DivSucc As DataColumn
        
        Private dcX802_DivInc_BlackList As DataColumn
        
        Private dcX802_DivEscl_BlackList As DataColumn
        
        Private dcX802_ReddEsenteAltro As DataColumn
        
        Private dcX802_BonusCapEsente As DataColumn
        
        Private dcX802_PatentBox_c2 As DataColumn
        
        Private dcX802_EsenteImpSocC3 As DataColumn
        
        Private dcX802_EsenteImpSocC4 As DataColumn
        
        Private dcX802_EsNaviPescaC5 As DataColumn
        
        Private dcX802_RimanenzaSC_SP As DataColumn
        
        Private dcX802_CompNegSC_SP As DataColumn
        
        Private dcX802_RimanOp_SP_ENC As DataColumn
        
        Private dcX802_C08C1093 As DataColumn
        
        Private dcX802_C08C1094 As DataColumn
        
        Private dcX802_C9AttAgri_ENC As DataColumn
        
        Private dcX802_BILANCI_Ric85 As DataColumn
        
        Private dcX802_ImuVersata As DataColumn
        
        Private dcX802_DedForfAut As DataColumn
        
        Private dcX802_DedAutoRegione As DataColumn
        
        Private dcX802_VarDivSucc99 As DataColumn
        
        Private dcX802_ImpIndirEsPrec As DataColumn
        
        Private dcX802_CostiEsPrec As DataColumn
        
        Private dcX802_QuoLeaseBk_04 As DataColumn
        
        Private dcX802_VarDimVal01 As DataColumn
        
        Private dcX802_VarDimVal02 As DataColumn
        
        Private dcX802_VarDimVal04 As DataColumn
        
        Private dcX802_VarDimVal05 As DataColumn
        
        Private dcX802_VarDimVal11 As DataColumn
        
        Private dcX802_VarDimVal14 As DataColumn
        
        Private dcX802_VarDimVal15 As DataColumn
        
        Private dcX802_VarDimVal16 As DataColumn
        
        Private dcX802_VarDimVal17 As DataColumn
        
        Private dcX802_VarDimVal18 As DataColumn
        
        Private dcX802_VarDimVal19 As DataColumn
        
        Private dcX802_VarDimVal20 As DataColumn
        
        Private dcX802_VarDimVal21 As DataColumn
        
        Private dcX802_VarDimVal22 As DataColumn
        
        Private dcX802_Filler19 As DataColumn
        
        Private dcX802_VarDimVal24 As DataColumn
        
        Private dcX802_VarDimVal25 As DataColumn
        
        Private dcX802_VarDimVal26 As DataColumn
        
        Private dcX802_VarDimVal30 As DataColumn
        
        Private dcX802_VarDimVal31 As DataColumn
        
        Private dcX802_VarDimVal32 As DataColumn
        
        Private dcX802_VarDimVal34 As DataColumn
        
        Private dcX802_VarDimVal37 As DataColumn
        
        Private dcX802_Filler23 As DataColumn
        
        Private dcX802_VarDimVal40 As DataColumn
        
        Private dcX802_VarDimVal42 As DataColumn
        
        Private dcX802_VarDimVal46 As DataColumn
        
        Private dcX802_VarDimVal47 As DataColumn
        
        Private dcX802_VarDimVal48 As DataColumn
        
        Private dcX802_VarDimVal49 As DataColumn
        
        Private dcX802_VarDimVal50 As DataColumn
        
        Private dcX802_VarDimVal51 As DataColumn
        
        Private dcX802_VarDimVal52 As DataColumn
        
        Private dcX802_VarDimVal53 As DataColumn
        
        Private dcX802_Filler40 As DataColumn
        
        Private dcX802_VarDimVal55 As DataColumn
        
        Private dcX802_VarDimVal56 As DataColumn
        
        Private dcX802_VarDimVal57 As DataColumn
        
        Private dcX802_VarDimVal58 As DataColumn
        
        Private dcX802_VarDimVal59 As DataColumn
        
        Private dcX802_VarDimVal60 As DataColumn
        
        Private dcX802_VarDimVal61 As DataColumn
        
        Private dcX802_VarDimVal62 As DataColumn
        
        Private dcX802_VarDimVal63 As DataColumn
        
        Private dcX802_VarDimVal64 As DataColumn
        
        Private dcX802_VarDimVal65 As DataColumn
        
        Private dcX802_FILLER41 As DataColumn
        
        Private dcX802_VarDimVal67 As DataColumn
        
        Private dcX802_VarDimVal70 As DataColumn
        
        Private dcX802_VarDimVal75 As DataColumn
        
        Private dcX802_VarDimVal76 As DataColumn
        
        Private dcX802_PerdPart_TOT As DataColumn
        
        Private dcX802_ReddPartAltro As DataColumn
        
        Private dcX802_RedPartAltroMin As DataColumn
        
        Private dcX802_PerdPart_c1 As DataColumn
        
        Private dcX802_RitPrecC1 As DataColumn
        
        Private dcX802_RitProvC1 As DataColumn
        
        Private dcX802_RitBonifici As DataColumn
        
        Private dcX802_RitAttC1 As DataColumn
        
        Private dcX802_ReddTrust_c1 As DataColumn
        
        Private dcX802_AV_CreFondC1 As DataColumn
        
        Private dcX802_AV_CreEsteroC1 As DataColumn
        
        Private dcX802_AV_CreAltriC1 As DataColumn
        
        Private dcX802_AV_RitC1 As DataColumn
        
        Private dcX802_AV_EccTrasC1 As DataColumn
        
        Private dcX802_AV_AccTrasC1 As DataColumn
        
        Private dcX802_AV_ImpEstereC1 As DataColumn
        
        Private dcX802_ProventiC1 As DataColumn
        
        Private dcX802_PlusvPatr As DataColumn
        
        Private dcX802_PlusvNoIrap As DataColumn
        
        Private dcX802_Perd_PNIres As DataColumn
        
        Private dcX802_F96 As DataColumn
        
        Private dcX802_F97 As DataColumn
        
        Private dcX802_F98_c1 As DataColumn
        
        Private dcX802_F98_c2 As DataColumn
        
        Private dcX802_F98_c3 As DataColumn
        
        Private dcX802_F99CodA As DataColumn
        
        Private dcX802_F99ImpA As DataColumn
        
        Private dcX802_F99CodB As DataColumn
        
        Private dcX802_F99ImpB As DataColumn
        
        Private dcX802_F99CodC As DataColumn
        
        Private dcX802_F99ImpC As DataColumn
        
        Private dcX802_F99CodD As DataColumn
        
        Private dcX802_F99ImpD As DataColumn
        
        Private dcX802_F100CodA As DataColumn
        
        Private dcX802_F100ImpA As DataColumn
        
        Private dcX802_F100CodB As DataColumn
        
        Private dcX802_F100ImpB As DataColumn
        
        Private dcX802_F100CodC As DataColumn
        
        Private dcX802_F100ImpC As DataColumn
        
        Private dcX802_F100CodD As DataColumn
        
        Private dcX802_F100ImpD As DataColumn
        
        Private dcX802_F102CodA As DataColumn
        
        Private dcX802_F102ImpA As DataColumn
        
        Private dcX802_F102CodB As DataColumn
        
        Private dcX802_F102ImpB As DataColumn
        
        Private dcX802_F102CodC As DataColumn
        
        Private dcX802_F102ImpC As DataColumn
        
        Private dcX802_F102CodD As DataColumn
        
        Private dcX802_F102ImpD As DataColumn
        
        Private dcX802_F103CodA As DataColumn
        
        Private dcX802_F103ImpA As DataColumn
        
        Private dcX802_F103CodB As DataColumn
        
        Private dcX802_F103ImpB As DataColumn
        
        Private dcX802_F103CodC As DataColumn
        
        Private dcX802_F103ImpC As DataColumn
        
        Private dcX802_F103CodD As DataColumn
        
        Private dcX802_F103ImpD As DataColumn
        
        Private dcX802_Filler02 As DataColumn
        
        Private dcX802_Filler03 As DataColumn
        
        Private dcX802_Filler04 As DataColumn
        
        Private dcX802_F119_c5 As DataColumn
        
        Private dcX802_Filler16 As DataColumn
        
        Private dcX802_F121_NoTras As DataColumn
        
        Private dcX802_F121_Tras As DataColumn
        
        Private dcX802_RicProv_S24 As DataColumn
        
        Private dcX802_RicProvAttIst_S25 As DataColumn
        
        Private dcX802_SpeseCompNeg_S26 As DataColumn
        
        Private dcX802_S51_c1 As DataColumn
        
        Private dcX802_S53_c1 As DataColumn
        
        Private dcX802_S51_c2 As DataColumn
        
        Private dcX802_S52_c2 As DataColumn
        
        Private dcX802_S53_c2 As DataColumn
        
        Private dcX802_RipS64 As DataColumn
        
        Private dcX802_CR_AmmCompC1 As DataColumn
        
        Private dcX802_CR_SvalC1 As DataColumn
        
        Private dcX802_CR_RivCreC1 As DataColumn
        
        Private dcX802_CR_RisFinC1 As DataColumn
        
        Private dcX802_CR_ValoreC1 As DataColumn
        
        Private dcX802_CR_AmmCompC2 As DataColumn
        
        Private dcX802_CR_ValoreC2 As DataColumn
        
        Private dcX802_PerditaCrediti_Bil As DataColumn
        
        Private dcX802_UtilFondo_Bil As DataColumn
        
        Private dcX802_PerdNoRil_Bil As DataColumn
        
        Private dcX802_PerditaCrediti_Fis As DataColumn
        
        Private dcX802_PerdNoRil_Fis As DataColumn
        
        Private dcX802_S74CodEst1 As DataColumn
        
        Private dcX802_S74CodEst2 As DataColumn
        
        Private dcX802_S74CodEst3 As DataColumn
        
        Private dcX802_S77Numc1 As DataColumn
        
        Private dcX802_S77Impc2 As DataColumn
        
        Private dcX802_S77Numc3 As DataColumn
        
        Private dcX802_S77Impc4 As DataColumn
        
        Private dcX802_S78Numc1 As DataColumn
        
        Private dcX802_S78Impc2 As DataColumn
        
        Private dcX802_S78Numc3 As DataColumn
        
        Private dcX802_S78Impc4 As DataColumn
        
        Private dcX802_S92ImmImmat As DataColumn
        
        Private dcX802_S93_c1FdoAmmort As DataColumn
        
        Private dcX802_S93_c2ImmMat As DataColumn
        
        Private dcX802_S94ImmFin As DataColumn
        
        Private dcX802_S95Rimanenze As DataColumn
        
        Private dcX802_S96CrClienti As DataColumn
        
        Private dcX802_S97AltriCred As DataColumn
        
        Private dcX802_S98AttFinNoImm As DataColumn
        
        Private dcX802_S99DispLiq As DataColumn
        
        Private dcX802_S100RatRiscAtt As DataColumn
        
        Private dcX802_PNDaContab As DataColumn
        
        Private dcX802_S103FdoRisc As DataColumn
        
        Private dcX802_S104TFR As DataColumn
        
        Private dcX802_S105DebEntro12 As DataColumn
        
        Private dcX802_S106DebOltre12 As DataColumn
        
        Private dcX802_S107DebFor As DataColumn
        
        Private dcX802_S108AltriDeb As DataColumn
        
        Private dcX802_S109RatRiscPass As DataColumn
        
        Private dcX802_S111Ric As DataColumn
        
        Private dcX802_S112_c1CostiDip As DataColumn
        
        Private dcX802_S112_c2Costi As DataColumn
        
        Private dcX802_S101EsPrec As DataColumn
        
        Private dcX802_S101EsCorr As DataColumn
        
        Private dcX802_S106BarA As DataColumn
        
        Private dcX802_S106BarB As DataColumn
        
        Private dcX802_S106BarC As DataColumn
        
        Private dcX802_S106c2 As DataColumn
        
        Private dcX802_S106c3 As DataColumn
        
        Private dcX802_S106c4 As DataColumn
        
        Private dcX802_S107 As DataColumn
        
        Private dcX802_BarACE As DataColumn
        
        Private dcX802_S113_PatrNetto As DataColumn
        
        Private dcX802_S113_UtilePerd As DataColumn
        
        Private dcX802_S113_EccPreUnico As DataColumn
        
        Private dcX802_S113_EccNoAttr As DataColumn
        
        Private dcX802_S115c1 As DataColumn
        
        Private dcX802_S115c2 As DataColumn
        
        Private dcX802_S115c3 As DataColumn
        
        Private dcX802_S115c4 As DataColumn
        
        Private dcX802_S115c5 As DataColumn
        
        Private dcX802_S115c6 As DataColumn
        
        Private dcX802_S115c7 As DataColumn
        
        Private dcX802_S115c8 As DataColumn
        
        Private dcX802_S115c9 As DataColumn
        
        Private dcX802_S115c10 As DataColumn
        
        Private dcX802_S115c11 As DataColumn
        
        Private dcX802_CapSoc_c1 As DataColumn
        
        Private dcX802_CapSoc_c5 As DataColumn
        
        Private dcX802_CapSoc_c9 As DataColumn
        
        Private dcX802_RisCap_c1 As DataColumn
        
        Private dcX802_RisEx170_c1 As DataColumn
        
        Private dcX802_RisUtiTrasp_c1 As DataColumn
        
        Private dcX802_RisUti_c1 As DataColumn
        
        Private dcX802_RisUti2007_c1 As DataColumn
        
        Private dcX802_RisUti2016_c1 As DataColumn
        
        Private dcX802_RisUtiAnteSIIQ_c1 As DataColumn
        
        Private dcX802_RisUtiSIIQ_c1 As DataColumn
        
        Private dcX802_RisLoc_c1 As DataColumn
        
        Private dcX802_RisSosp_c1 As DataColumn
        
        Private dcX802_CapSoc_c2 As DataColumn
        
        Private dcX802_CapSoc_c3 As DataColumn
        
        Private dcX802_CapSoc_c6 As DataColumn
        
        Private dcX802_CapSoc_c7 As DataColumn
        
        Private dcX802_CapSoc_c10 As DataColumn
        
        Private dcX802_CapSoc_c11 As DataColumn
        
        Private dcX802_RisCap_c2 As DataColumn
        
        Private dcX802_RisCap_c3 As DataColumn
        
        Private dcX802_RisEx170_c3 As DataColumn
        
        Private dcX802_RisUtiTrasp_c2 As DataColumn
        
        Private dcX802_RisUtiTrasp_c3 As DataColumn
        
        Private dcX802_RisUti_c2 As DataColumn
        
        Private dcX802_RisUti_c3 As DataColumn
        
        Private dcX802_RisUti2007_c3 As DataColumn
        
        Private dcX802_RisUti2016_c3 As DataColumn
        
        Private dcX802_RisUtiAnteSIIQ_c3 As DataColumn
        
        Private dcX802_RisUtiSIIQ_c2 As DataColumn
        
        Private dcX802_RisUtiSIIQ_c3 As DataColumn
        
        Private dcX802_RisLoc_c2 As DataColumn
        
        Private dcX802_RisLoc_c3 As DataColumn
        
        Private dcX802_RisSosp_c2 As DataColumn
        
        Private dcX802_RisSosp_c3 As DataColumn
        
        Private dcX802_UtiPerd_c1 As DataColumn
        
        Private dcX802_UtiPerd_c2 As DataColumn
        
        Private dcX802_UtiPerd_c3 As DataColumn
        
        Private dcX802_TraIncDec As DataColumn
        
        Private dcX802_UtiPerd_c4 As DataColumn
        
        Private dcX802_UtiPerdSIIQ_c1 As DataColumn
        
        Private dcX802_UtiPerdSIIQ_c2 As DataColumn
        
        Private dcX802_UtiPerdSIIQ_c3 As DataColumn
        
        Private dcX802_UtiPerdSIIQ_c4 As DataColumn
        
        Private dcX802_S143Minusvalenze As DataColumn
        
        Private dcX802_S144Minusvalenze1 As DataColumn
        
        Private dcX802_S144Minusvalenze2 As DataColumn
        
        Private dcX802_S144Dividendi2 As DataColumn
        
        Private dcX802_TraVariazione As DataColumn
        
        Private dcX802_S280Variazione As DataColumn
        
        Private dcX802_S290PerPres As DataColumn
        
        Private dcX802_TotaleErog As DataColumn
        
        Private dcX802_ErogLibLettA As DataColumn
        
        Private dcX802_ErogLibLettB As DataColumn
        
        Private dcX802_ErogLibLettD As DataColumn
        
        Private dcX802_ErogLibLettG As DataColumn
        
        Private dcX802_ErogLibLettH As DataColumn
        
        Private dcX802_ErogLibLettO As DataColumn
        
        Private dcX802_ErogLibLettO_ter As DataColumn
        
        Private dcX802_ErogLibLettDed As DataColumn
        
        Private dcX802_ErogLib17bis As DataColumn
        
        Private dcX802_IrapCorr_Coop As DataColumn
        
        Private dcX802_IresCorr_Coop As DataColumn
        
        Private dcX802_IresDif_Coop As DataColumn
        
        Private dcX802_IresAnt_Coop As DataColumn
        
        Private dcX802_IrapInd_Coop As DataColumn
        
        Private dcX802_RivalSoc_Coop As DataColumn
        
        Private dcX802_SommeRist_Coop As DataColumn
        
        Private dcX802_RipDatiContStudi As DataColumn
        
        Private dcX802_Ricavi As DataColumn
        
        Private dcX802_RicaviLettF As DataColumn
        
        Private dcX802_AltriProvRic As DataColumn
        
        Private dcX802_IncrLavInt As DataColumn
        
        Private dcX802_AltriCompPosImp As DataColumn
        
        Private dcX802_Filler05 As DataColumn
        
        Private dcX802_Filler06 As DataColumn
        
        Private dcX802_EsIniOpere As DataColumn
        
        Private dcX802_Filler08 As DataColumn
        
        Private dcX802_RimFinOpere As DataColumn
        
        Private dcX802_RicAggioFisso As DataColumn
        
        Private dcX802_EsIniAggFisso As DataColumn
        
        Private dcX802_RimFinAggFisso As DataColumn
        
        Private dcX802_CostiAggFisso As DataColumn
        
        Private dcX802_BeniDistrAggio As DataColumn
        
        Private dcX802_EsIniMerci_Tot As DataColumn
        
        Private dcX802_RimFinMerci_Tot As DataColumn
        
        Private dcX802_CostiMatPrime As DataColumn
        
        Private dcX802_CostiProdServ As DataColumn
        
        Private dcX802_Filler10 As DataColumn
        
        Private dcX802_ContrAmmSoci As DataColumn
        
        Private dcX802_AltriCostiServ As DataColumn
        
        Private dcX802_LeasingBeniMob As DataColumn
        
        Private dcX802_GodBMobNoFin As DataColumn
        
        Private dcX802_CanoniB_Strum As DataColumn
        
        Private dcX802_Filler11 As DataColumn
        
        Private dcX802_AltriCostiGodBeni As DataColumn
        
        Private dcX802_AltreSpProfEst As DataColumn
        
        Private dcX802_Filler12 As DataColumn
        
        Private dcX802_AltreSpCoCoCo As DataColumn
        
        Private dcX802_AltreSpLavDip As DataColumn
        
        Private dcX802_AmmBeniStrum As DataColumn
        
        Private dcX802_SpBeni516Euro As DataColumn
        
        Private dcX802_AltreQuoteAmm As DataColumn
        
        Private dcX802_Accantonamenti As DataColumn
        
        Private dcX802_AbRivisteGiornali As DataColumn
        
        Private dcX802_AssSoloLavoro As DataColumn
        
        Private dcX802_Trasferimenti As DataColumn
        
        Private dcX802_MinusvalenzeF23 As DataColumn
        
        Private dcX802_AccTFRFondi As DataColumn
        
        Private dcX802_ImpIndirEsCorr As DataColumn
        
        Private dcX802_ErogLibDaContab As DataColumn
        
        Private dcX802_CostiEsCorr As DataColumn
        
        Private dcX802_AltriCompNeg As DataColumn
        
        Private dcX802_Ind_RicAltro As DataColumn
        
        Private dcX802_Ind_RicRemTit As DataColumn
        
        Private dcX802_AltroGestFin As DataColumn
        
        Private dcX802_IntCanoniMat_Tot As DataColumn
        
        Private dcX802_IntCanoniImm_Tot As DataColumn
        
        Private dcX802_AltriIntOneriFin As DataColumn
        
        Private dcX802_Filler13 As DataColumn
        
        Private dcX802_BeniLocFin As DataColumn
        
        Private dcX802_AltriBeniStrum As DataColumn
        
        Private dcX802_EsenteIva As DataColumn
        
        Private dcX802_VolAff As DataColumn
        
        Private dcX802_F32_StudiB As DataColumn
        
        Private dcX802_AltreOp As DataColumn
        
        Private dcX802_Iva As DataColumn
        
        Private dcX802_SplitPayment As DataColumn
        
        Private dcX802_IvaDiCuiAnniPrec As DataColumn
        
        Private dcX802_IvaDiCuiAnnoCorr As DataColumn
        
        Private dcX802_IvaIntrattenimento As DataColumn
        
        Private dcX802_F35_StudiC As DataColumn
        
        Private dcX802_AltraIva As DataColumn
        
        Private dcX802_Filler01 As DataColumn
        
        Private dcX802_VarDimVal79 As DataColumn
        
        Private dcX802_VarDimVal80 As DataColumn
        
        Private dcX802_F118_c4 As DataColumn
        
        Private dcX802_F121_NoTrasAtt As DataColumn
        
        Private dcX802_F121_TrasAtt As DataColumn
        
        Private dcX802_AltriIntPassivi As DataColumn
        
        Private dcX802_RicVendPrest As DataColumn
        
        Private dcX802_AltriRicProv As DataColumn
        
        Private dcX802_ProvPart As DataColumn
        
        Private dcX802_AltriProvFin As DataColumn
        
        Private dcX802_DiffValCostProd As DataColumn
        
        Private dcX802_AmmImmobImm As DataColumn
        
        Private dcX802_AmmImmobMat As DataColumn
        
        Private dcX802_CanoniLeasing As DataColumn
        
        Private dcX802_DivSocEstCont As DataColumn
        
        Private dcX802_TrasfAz As DataColumn
        
        Private dcX802_CreIscrImpCont As DataColumn
        
        Private dcX802_CreIscrImpColl As DataColumn
        
        Private dcX802_CreIscrImpControl As DataColumn
        
        Private dcX802_CreIscrImpSott As DataColumn
        
        Private dcX802_CreIscrAltri As DataColumn
        
        Private dcX802_TitIscrImp As DataColumn
        
        Private dcX802_TitIscrAttCirc As DataColumn
        
        Private dcX802_ProvDivImpCont As DataColumn
        
        Private dcX802_ProvDivImpColl As DataColumn
        
        Private dcX802_ProvDivImpControl As DataColumn
        
        Private dcX802_ProvDivImpSott As DataColumn
        
        Private dcX802_ProvDivImpAltri As DataColumn
        
        Private dcX802_IntPassFinCont As DataColumn
        
        Private dcX802_IntPassFinColl As DataColumn
        
        Private dcX802_IntPassFinControl As DataColumn
        
        Private dcX802_IntPassFinSott As DataColumn
        
        Private dcX802_IntPassFinAltri As DataColumn
        
        Private dcX802_IntPassCanLeasing As DataColumn
        
        Private dcX802_Filler17 As DataColumn
        
        Private dcX802_Filler18 As DataColumn
        
        Private dcX802_IntPassImm As DataColumn
        
        Private dcX802_RisUti2017_c1 As DataColumn
        
        Private dcX802_RisUti2017_c3 As DataColumn
        
        Private dcX802_DiCuiLeasing As DataColumn
        
        Private dcX802_DiCuiAreaFinanz As DataColumn
        
        Private dcX802_NoROLFiscAum As DataColumn
        
        Private dcX802_NoROLFiscDim As DataColumn
        
        Private dcX802_AV_ImpSostC1 As DataColumn
        
        Private dcX802_VarAumVal67 As DataColumn
        
        Private dcX802_VarDimVal81 As DataColumn
        
        Private dcX802_Filler21 As DataColumn
        
        Private dcX802_Filler22 As DataColumn
        
        Private dcX802_FlagCassa As DataColumn
        
        Private dcX802_CompPosZ901 As DataColumn
        
        Private dcX802_CompPosZ902 As DataColumn
        
        Private dcX802_CompPosZ903 As DataColumn
        
        Private dcX802_CompPosZ904 As DataColumn
        
        Private dcX802_Filler24 As DataColumn
        
        Private dcX802_Filler25 As DataColumn
        
        Private dcX802_Filler26 As DataColumn
        
        Private dcX802_Filler27 As DataColumn
        
        Private dcX802_DedAceSpettante As DataColumn
        
        Private dcX802_DedAceRicevuto As DataColumn
        
        Private dcX802_DedAceAttribuito As DataColumn
        
        Private dcX802_DedAceCeduto As DataColumn
        
        Private dcX802_DedAceRimborso As DataColumn
        
        Private dcX802_DedAceTraspCons As DataColumn
        
        Private dcX802_DedAceRiversato As DataColumn
        
        Private dcX802_VarAumVal69 As DataColumn
        
        Private dcX802_VarDimVal86 As DataColumn
        
        Private dcX802_VarDimVal88 As DataColumn
        
        Private dcX802_VarDimVal89 As DataColumn
        
        Private dcX802_UtiliCorr As DataColumn
        
        Private dcX802_VarDimVal87 As DataColumn
        
        Private dcX802_VarDimVal91 As DataColumn
        
        Private dcX802_VarDimVal92 As DataColumn
        
        Private dcX802_VarDimVal93 As DataColumn
        
        Private dcX802_VarDimVal94 As DataColumn
        
        Private dcX802_VarAumVal70 As DataColumn
        
        Private dcX802_VarAumVal71 As DataColumn
        
        Private dcX802_S113_RecACEInn As DataColumn
        
    End Class
    
End Class
