Partial Public Class ds760_Obbligatori
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    <System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _760_027DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        Private dcFLAG As DataColumn
        
        Private dcDatVar As DataColumn
        
        Private dcOraVar As DataColumn
        
        Private dcFlagEdit As DataColumn
        
        Private dcChiavePadre As DataColumn
        
        Private dcChiaveCustom As DataColumn
        
        Private dcCalc_N As DataColumn
        
        Private dcTipoIns As DataColumn
        
        Private dcN1Dom As DataColumn
        
        Private dcN1Agr As DataColumn
        
        Private dcN1 As DataColumn
        
        Private dcN1TrustDom As DataColumn
        
        Private dcN1TrustAgr As DataColumn
        
        Private dcN2 As DataColumn
        
        Private dcN2DaRB As DataColumn
        
        Private dcN2Trust As DataColumn
        
        Private dcN3 As DataColumn
        
        Private dcN4 As DataColumn
        
        Private dcN5 As DataColumn
        
        Private dcN6DaRF As DataColumn
        
        Private dcN6_S184c1 As DataColumn
        
        Private dcN6 As DataColumn
        
        Private dcN7DaRG As DataColumn
        
        Private dcN7_S184c2 As DataColumn
        
        Private dcN7 As DataColumn
        
        Private dcN8DaRH As DataColumn
        
        Private dcN8_S184c3 As DataColumn
        
        Private dcN8 As DataColumn
        
        Private dcN9 As DataColumn
        
        Private dcN10 As DataColumn
        
        Private dcN11_DaRTA As DataColumn
        
        Private dcN11_DaRTC As DataColumn
        
        Private dcN11 As DataColumn
        
        Private dcN12 As DataColumn
        
        Private dcTotRedditi As DataColumn
        
        Private dcReddMin_DaRH As DataColumn
        
        Private dcReddMin_DaRS As DataColumn
        
        Private dcReddMin_DaRS_G As DataColumn
        
        Private dcReddMin_DaRS164 As DataColumn
        
        Private dcReddMin_DaRF As DataColumn
        
        Private dcReddMin_DaRG As DataColumn
        
        Private dcPerdNoC_DaRHPart As DataColumn
        
        Private dcN13_S184c4 As DataColumn
        
        Private dcN13c1 As DataColumn
        
        Private dcN13StartUp As DataColumn
        
        Private dcN13ACE As DataColumn
        
        Private dcN13DivSuccMan As DataColumn
        
        Private dcN13DivSucc As DataColumn
        
        Private dcN13Legge112Man As DataColumn
        
        Private dcN13Legge112 As DataColumn
        
        Private dcN13Lib As DataColumn
        
        Private dcN13 As DataColumn
        
        Private dcN14DaRF As DataColumn
        
        Private dcN14DaRG As DataColumn
        
        Private dcN14DaRL As DataColumn
        
        Private dcN14H As DataColumn
        
        Private dcN14F As DataColumn
        
        Private dcN14DaRFImpEst As DataColumn
        
        Private dcN14DaRGImpEst As DataColumn
        
        Private dcN14DaRLImpEst As DataColumn
        
        Private dcN14HImpEst As DataColumn
        
        Private dcN14FImpEst As DataColumn
        
        Private dcN14Fondi As DataColumn
        
        Private dcN14ImpEst As DataColumn
        
        Private dcN14 As DataColumn
        
        Private dcN15Comp As DataColumn
        
        Private dcN15TerzoSettore As DataColumn
        
        Private dcN15 As DataColumn
        
        Private dcN16_S174c4 As DataColumn
        
        Private dcN16 As DataColumn
        
        Private dcN17DiCui As DataColumn
        
        Private dcN17Tass As DataColumn
        
        Private dcN17 As DataColumn
        
        Private dcN18DiCui As DataColumn
        
        Private dcN18Ali As DataColumn
        
        Private dcN18 As DataColumn
        
        Private dcN19_S174c2 As DataColumn
        
        Private dcN19_S174c5 As DataColumn
        
        Private dcN19 As DataColumn
        
        Private dcN20_S184c5 As DataColumn
        
        Private dcN20_S520 As DataColumn
        
        Private dcN20_S523 As DataColumn
        
        Private dcN20_S152 As DataColumn
        
        Private dcN20_S422 As DataColumn
        
        Private dcN20Erog As DataColumn
        
        Private dcN20RipRS As DataColumn
        
        Private dcN20RipRS171 As DataColumn
        
        Private dcN20daTrasp As DataColumn
        
        Private dcN20RipRS172 As DataColumn
        
        Private dcN20Comp As DataColumn
        
        Private dcN20c2 As DataColumn
        
        Private dcN20c3 As DataColumn
        
        Private dcN20c4 As DataColumn
        
        Private dcN20c5 As DataColumn
        
        Private dcN20 As DataColumn
        
        Private dcN21 As DataColumn
        
        Private dcN22 As DataColumn
        
        Private dcN23Man As DataColumn
        
        Private dcN23 As DataColumn
        
        Private dcN24CFC_RF As DataColumn
        
        Private dcN24CFC_RG As DataColumn
        
        Private dcN24DiCui2 As DataColumn
        
        Private dcN24Esteri As DataColumn
        
        Private dcN24DaRH As DataColumn
        
        Private dcN24DaRF As DataColumn
        
        Private dcN24DaRL As DataColumn
        
        Private dcN24DaRG As DataColumn
        
        Private dcN24 As DataColumn
        
        Private dcN25DaRF As DataColumn
        
        Private dcN25DaRG As DataColumn
        
        Private dcN25DaRL As DataColumn
        
        Private dcN25DaRH As DataColumn
        
        Private dcN25AltriCre As DataColumn
        
        Private dcN25DiCuiAbruzzo As DataColumn
        
        Private dcN25ArtBonus As DataColumn
        
        Private dcN25AltriCrediti As DataColumn
        
        Private dcN25DaRS As DataColumn
        
        Private dcN25_S251c2 As DataColumn
        
        Private dcN25_S252 As DataColumn
        
        Private dcN25_S253 As DataColumn
        
        Private dcN25_S254 As DataColumn
        
        Private dcN25_S255 As DataColumn
        
        Private dcN25_S256 As DataColumn
        
        Private dcN25Bonus As DataColumn
        
        Private dcN25SchoolBonus As DataColumn
        
        Private dcN25SportBonus As DataColumn
        
        Private dcN25BonusBonifica As DataColumn
        
        Private dcN25AlloggiSoc As DataColumn
        
        Private dcN25FondazionBRIDATOR As DataColumn
        
        Private dcN25SocialBonus As DataColumn
        
        Private dcN25 As DataColumn
        
        Private dcN26L_SezI As DataColumn
        
        Private dcN26H As DataColumn
        
        Private dcN26E As DataColumn
        
        Private dcN26L As DataColumn
        
        Private dcN26UNIRE As DataColumn
        
        Private dcN26DaRF As DataColumn
        
        Private dcN26DaRG As DataColumn
        
        Private dcN26DaRD As DataColumn
        
        Private dcN26DaRC As DataColumn
        
        Private dcN26T As DataColumn
        
        Private dcN26DaRS As DataColumn
        
        Private dcN26RitNonUt As DataColumn
        
        Private dcN26 As DataColumn
        
        Private dcN27 As DataColumn
        
        Private dcN28 As DataColumn
        
        Private dcN29Rip As DataColumn
        
        Private dcN29 As DataColumn
        
        Private dcN30Man As DataColumn
        
        Private dcN30DaRF As DataColumn
        
        Private dcN30DaRG As DataColumn
        
        Private dcN30DaRL As DataColumn
        
        Private dcN30DaRH As DataColumn
        
        Private dcN30DaRX As DataColumn
        
        Private dcN30 As DataColumn
        
        Private dcN31 As DataColumn
        
        Private dcN32 As DataColumn
        
        Private dcN33DaRS184 As DataColumn
        
        Private dcN33DaRH As DataColumn
        
        Private dcN33ImpSosEC As DataColumn
        
        Private dcN33DaRS As DataColumn
        
        Private dcN33DaRS_G As DataColumn
        
        Private dcN33DaRS_H As DataColumn
        
        Private dcN33DaRS462 As DataColumn
        
        Private dcN33DaRL4c10 As DataColumn
        
        Private dcN33DaRF66c8 As DataColumn
        
        Private dcN33DaRG34c8 As DataColumn
        
        Private dcN33DaRF As DataColumn
        
        Private dcN33DaRG As DataColumn
        
        Private dcN33DaRL As DataColumn
        
        Private dcN33IAccDov As DataColumn
        
        Private dcN33IAccVer As DataColumn
        
        Private dcN33IIAccDov As DataColumn
        
        Private dcN33IIAccVer As DataColumn
        
        Private dcN33c1 As DataColumn
        
        Private dcN33c2 As DataColumn
        
        Private dcN33c3 As DataColumn
        
        Private dcN33c4 As DataColumn
        
        Private dcN33c5 As DataColumn
        
        Private dcN33c6 As DataColumn
        
        Private dcN34DaRK As DataColumn
        
        Private dcN34DaTR As DataColumn
        
        Private dcN34c1 As DataColumn
        
        Private dcN34c2 As DataColumn
        
        Private dcN34c3 As DataColumn
        
        Private dcN35 As DataColumn
        
        Private dcN36 As DataColumn
        
        Private dcN37DaRQ As DataColumn
        
        Private dcN37 As DataColumn
        
        Private dcN38 As DataColumn
        
        Private dcImpSosQ As DataColumn
        
        Private dcCreIrpegQ7 As DataColumn
        
        Private dcCalc_S As DataColumn
        
        Private dcS84ACE As DataColumn
        
        Private dcS84CalcEcc As DataColumn
        
        Private dcS84Ecc As DataColumn
        
        Private dcS84 As DataColumn
        
        Private dcFlagS85c2 As DataColumn
        
        Private dcS85c2 As DataColumn
        
        Private dcS85 As DataColumn
        
        Private dcQ62DaRC As DataColumn
        
        Private dcQ62DaRD As DataColumn
        
        Private dcQ62DaRF As DataColumn
        
        Private dcQ62DaRG As DataColumn
        
        Private dcQ62DaRH As DataColumn
        
        Private dcQ62_S175c1 As DataColumn
        
        Private dcQ62_S175c2 As DataColumn
        
        Private dcQ62Calc As DataColumn
        
        Private dcQ62ReddCompl As DataColumn
        
        Private dcQ62Fondi As DataColumn
        
        Private dcQ62Redd As DataColumn
        
        Private dcQ62ImpEst As DataColumn
        
        Private dcQ62Totale As DataColumn
        
        Private dcQ62StartUp As DataColumn
        
        Private dcQ62ACE As DataColumn
        
        Private dcQ62TerzoSettore As DataColumn
        
        Private dcQ62Imponibile As DataColumn
        
        Private dcQ62Imposta As DataColumn
        
        Private dcQ62Startup2 As DataColumn
        
        Private dcQ62AltrDet As DataColumn
        
        Private dcQ62Detraz As DataColumn
        
        Private dcQ62ImpNetta As DataColumn
        
        Private dcQ62CredImpRit As DataColumn
        
        Private dcQ62AlloggiSoc As DataColumn
        
        Private dcQ62AltriCre As DataColumn
        
        Private dcQ62CredImpImp As DataColumn
        
        Private dcQ62EccPrec As DataColumn
        
        Private dcQ62EccF24 As DataColumn
        
        Private dcQ62IAccDov As DataColumn
        
        Private dcQ62IAccVer As DataColumn
        
        Private dcQ62IIAccDov As DataColumn
        
        Private dcQ62IIAccVer As DataColumn
        
        Private dcQ62Acc As DataColumn
        
        Private dcQ62DaTR2 As DataColumn
        
        Private dcQ62ImpRate As DataColumn
        
        Private dcQ62ImpDeb As DataColumn
        
        Private dcQ62ImpCre As DataColumn
        
        Private dcRipRF_QSezXVIII As DataColumn
        
        Private dcQ63IntPass As DataColumn
        
        Private dcQ63IntPassPrec As DataColumn
        
        Private dcQ63IntAtt As DataColumn
        
        Private dcQ63IntAttPrec As DataColumn
        
        Private dcQ63IntPassDed As DataColumn
        
        Private dcQ63EccIntPass As DataColumn
        
        Private dcQ64PerPrec5 As DataColumn
        
        Private dcQ64PerPrec4 As DataColumn
        
        Private dcQ64PerPrec3 As DataColumn
        
        Private dcQ64PerPrec2 As DataColumn
        
        Private dcQ64Prec As DataColumn
        
        Private dcQ64Pres As DataColumn
        
        Private dcQ64IntPassDed As DataColumn
        
        Private dcQ65PerPrec4 As DataColumn
        
        Private dcQ65PerPrec3 As DataColumn
        
        Private dcQ65PerPrec2 As DataColumn
        
        Private dcQ65Prec As DataColumn
        
        Private dcQ65Pres As DataColumn
        
        Private dcQ66IntPassNoDed As DataColumn
        
        Private dcQ66IntAttivi As DataColumn
        
        Private dcQ67ROLResiduo As DataColumn
        
        Private dcQ67IntPassivi As DataColumn
        
        Private dcQ67IntPassDed As DataColumn
        
        Private dcQ67ROLEccedenza As DataColumn
        
        Private dcN1Dom_Ires As DataColumn
        
        Private dcN1Agr_Ires As DataColumn
        
        Private dcN1TrustDom_Ires As DataColumn
        
        Private dcN1TrustAgr_Ires As DataColumn
        
        Private dcN1_Ires As DataColumn
        
        Private dcN2Trust_Ires As DataColumn
        
        Private dcN2_Ires As DataColumn
        
        Private dcN3_Ires As DataColumn
        
        Private dcN4_Ires As DataColumn
        
        Private dcN5_Ires As DataColumn
        
        Private dcN6_Ires As DataColumn
        
        Private dcN7_Ires As DataColumn
        
        Private dcN8_Ires As DataColumn
        
        Private dcN9_Ires As DataColumn
        
        Private dcN10_Ires As DataColumn
        
        Private dcN11_Ires As DataColumn
        
        Private dcN12_Ires As DataColumn
        
        Private dcTotRedditi_Ires As DataColumn
        
        Private dcReddMin_DaRH_Ires As DataColumn
        
        Private dcReddMin_DaRS_Ires As DataColumn
        
        Private dcReddMin_DaRS_G_Ires As DataColumn
        
        Private dcReddMin_DaRS164_Ires As DataColumn
        
        Private dcReddMin_DaRF_Ires As DataColumn
        
        Private dcReddMin_DaRG_Ires As DataColumn
        
        Private dcPerdNoC_DaRHPart_Ir As DataColumn
        
        Private dcN13c1_Ires As DataColumn
        
        Private dcN13StartUp_Ires As DataColumn
        
        Private dcN13ACE_Ires As DataColumn
        
        Private dcN13DivSuccMan_Ires As DataColumn
        
        Private dcN13DivSucc_Ires As DataColumn
        
        Private dcN13Legge112Man_Ires As DataColumn
        
        Private dcN13Legge112_Ires As DataColumn
        
        Private dcN13Lib_Ires As DataColumn
        
        Private dcN13_Ires As DataColumn
        
        Private dcN14_Ires As DataColumn
        
        Private dcN15Comp_Ires As DataColumn
        
        Private dcN15TerzoSettore_Ires As DataColumn
        
        Private dcN15_Ires As DataColumn
        
        Private dcN16_Ires As DataColumn
        
        Private dcN17DiCui_Ires As DataColumn
        
        Private dcN17_Ires As DataColumn
        
        Private dcN18DiCui_IresFlag As DataColumn
        
        Private dcN18DiCui_Ires As DataColumn
        
        Private dcN18Ali_Ires As DataColumn
        
        Private dcN18_Ires As DataColumn
        
        Private dcN19_Ires As DataColumn
        
        Private dcN20Comp_Ires As DataColumn
        
        Private dcN20c2_Ires As DataColumn
        
        Private dcN20c3_Ires As DataColumn
        
        Private dcN20c4_Ires As DataColumn
        
        Private dcN20c5_Ires As DataColumn
        
        Private dcN20_Ires As DataColumn
        
        Private dcN21_Ires As DataColumn
        
        Private dcN22_Ires As DataColumn
        
        Private dcN23Man_Ires As DataColumn
        
        Private dcN23_Ires As DataColumn
        
        Private dcN24_Ires As DataColumn
        
        Private dcN25_S253_Ires As DataColumn
        
        Private dcN25Bonus_Ires As DataColumn
        
        Private dcN25SchoolBonus_Ires As DataColumn
        
        Private dcN25SportBonus_Ires As DataColumn
        
        Private dcN25BonusBonif_Ires As DataColumn
        
        Private dcN25AlloggiSoc_Ires As DataColumn
        
        Private dcN25FondazionBRIDATOR_Ires As DataColumn
        
        Private dcN25SocialBonus_Ires As DataColumn
        
        Private dcN25_Ires As DataColumn
        
        Private dcN26RitNonUt_Ires As DataColumn
        
        Private dcN26_Ires As DataColumn
        
        Private dcN27_Ires As DataColumn
        
        Private dcN28_Ires As DataColumn
        
        Private dcQ62DaRC_Ires As DataColumn
        
        Private dcQ62DaRD_Ires As DataColumn
        
        Private dcQ62DaRF_Ires As DataColumn
        
        Private dcQ62DaRG_Ires As DataColumn
        
        Private dcQ62DaRH_Ires As DataColumn
        
        Private dcQ62ReddCompl_Ires As DataColumn
        
        Private dcQ62Fondi_Ires As DataColumn
        
        Private dcQ62Redd_Ires As DataColumn
        
        Private dcQ62StartUp_Ires As DataColumn
        
        Private dcQ62ACE_Ires As DataColumn
        
        Private dcQ62TerzoSettore_Ires As DataColumn
        
        Private dcQ62Imponibile_Ires As DataColumn
        
        Private dcQ62Imposta_Ires As DataColumn
        
        Private dcQ62Startup2_Ires As DataColumn
        
        Private dcQ62AltrDet_Ires As DataColumn
        
        Private dcQ62Detraz_Ires As DataColumn
        
        Private dcQ62ImpNetta_Ires As DataColumn
        
        Private dcQ62CredImpRit_Ires As DataColumn
        
        Private dcQ62AlloggiSoc_Ires As DataColumn
        
        Private dcQ62AltriCre_Ires As DataColumn
        
        Private dcQ62ImpAcc_Ires As DataColumn
        
        Private dcPN1_E_daRA_Dom As DataColumn
        
        Private dcPN1_E_daRA_Agr As DataColumn
        
        Private dcPN1_E_daRB As DataColumn
        
        Private dcQ80c1 As DataColumn
        
        Private dcQ80c2 As DataColumn
        
        Private dcForzaDati As DataColumn
        
        Private dcProvenienza As DataColumn
        
        Private dcForzaQuadroSocNoOp As DataColumn
        
        Private dcS_Impegno As DataColumn
        
        Private dcS_SogNoObb As DataColumn
        
        Private dcS_CausaEscl As DataColumn
        
        Private dcS_CausaDisap As DataColumn
        
        Private dcS_ImpRedd As DataColumn
        
        Private dcS_Irap As DataColumn
        
        Private dcS_IVA As DataColumn
        
        Private dcS_CasiPar As DataColumn
        
        Private dcA2020_GG As DataColumn
        
        Private dcA2020_Beni As DataColumn
        
        Private dcA2020_ImmA10 As DataColumn
        
        Private dcA2020_ImmAb As DataColumn
        
        Private dcA2020_Imm As DataColumn
        
        Private dcA2020_Altre As DataColumn
        
        Private dcA2020_Ricavi As DataColumn
        
        Private dcA2020_IncRim As DataColumn
        
        Private dcA2020_Prov As DataColumn
        
        Private dcA2020_Comuni As DataColumn
        
        Private dcA2021_GG As DataColumn
        
        Private dcA2021_Beni As DataColumn
        
        Private dcA2021_ImmA10 As DataColumn
        
        Private dcA2021_ImmAb As DataColumn
        
        Private dcA2021_Imm As DataColumn
        
        Private dcA2021_Altre As DataColumn
        
        Private dcA2021_Ricavi As DataColumn
        
        Private dcA2021_IncRim As DataColumn
        
        Private dcA2021_Prov As DataColumn
        
        Private dcA2021_Comuni As DataColumn
        
        Private dcA2022_GG As DataColumn
        
        Private dcA2022_Beni As DataColumn
        
        Private dcA2022_ImmA10 As DataColumn
        
        Private dcA2022_ImmAb As DataColumn
        
        Private dcA2022_Imm As DataColumn
        
        Private dcA2022_Altre As DataColumn
        
        Private dcA2022_Ricavi As DataColumn
        
        Private dcA2022_IncRim As DataColumn
        
        Private dcA2022_Prov As DataColumn
        
        Private dcA2022_Comuni As DataColumn
        
        Private dcMed_Beni As DataColumn
        
        Private dcMed_ImmA10 As DataColumn
        
        Private dcMed_ImmAb As DataColumn
        
        Private dcMed_Imm As DataColumn
        
        Private dcMed_Altre As DataColumn
        
        Private dcMed_Ricavi As DataColumn
        
        Private dcMed_IncRim As DataColumn
        
        Private dcMed_Prov As DataColumn
        
        Private dcMed_Comuni As DataColumn
        
        Private dcS49c1 As DataColumn
        
        Private dcS49c4 As DataColumn
        
        Private dcS50c1 As DataColumn
        
        Private dcS50c4 As DataColumn
        
        Private dcS51c1 As DataColumn
        
        Private dcS51c4 As DataColumn
        
        Private dcS52c1 As DataColumn
        
        Private dcS52c4 As DataColumn
        
        Private dcS53c1 As DataColumn
        
        Private dcS53c4 As DataColumn
        
        Private dcS54c1 As DataColumn
        
        Private dcS54c4 As DataColumn
        
        Private dcS55c2 As DataColumn
        
        Private dcS55c3 As DataColumn
        
        Private dcS55c5 As DataColumn
        
        Private dcFlagS56Agev As DataColumn
        
        Private dcS56Agev As DataColumn
        
        Private dcS56VarAum As DataColumn
        
        Private dcS56 As DataColumn
        
        Private dcS57 As DataColumn
        
        Private dcSoggOp As DataColumn
        
        Private dcAdegua As DataColumn
        
        Private dcN6NoAde As DataColumn
        
        Private dcN7NoAde As DataColumn
        
        Private dcTR2ImpRat As DataColumn
        
        Private dcTR2Rata As DataColumn
        
        Private dcTR2IIRata As DataColumn
        
        Private dcTR2IIRataInt As DataColumn
        
        Private dcTR2IIRataTot As DataColumn
        
        Private dcTR2IIIRata As DataColumn
        
        Private dcTR2IIIRataInt As DataColumn
        
        Private dcTR2IIIRataTot As DataColumn
        
        Private dcTR2IVRata As DataColumn
        
        Private dcTR2IVRataInt As DataColumn
        
        Private dcTR2IVRataTot As DataColumn
        
        Private dcTR2VRata As DataColumn
        
        Private dcTR2VRataInt As DataColumn
        
        Private dcTR2VRataTot As DataColumn
        
        Private dcTR2ImpRat_Com As DataColumn
        
        Private dcTR2Rata_Com As DataColumn
        
        Private dcTR2IIRata_Com As DataColumn
        
        Private dcTR2IIRataInt_Com As DataColumn
        
        Private dcTR2IIRataTot_Com As DataColumn
        
        Private dcTR2IIIRata_Com As DataColumn
        
        Private dcTR2IIIRataInt_Com As DataColumn
        
        Private dcTR2IIIRataTot_Com As DataColumn
        
        Private dcTR2IVRata_Com As DataColumn
        
        Private dcTR2IVRataInt_Com As DataColumn
        
        Private dcTR2IVRataTot_Com As DataColumn
        
        Private dcTR2VRata_Com As DataColumn
        
        Private dcTR2VRataInt_Com As DataColumn
        
        Private dcTR2VRataTot_Com As DataColumn
        
        Private dcNumModZoneFranche As DataColumn
        
        Private dcS251c1 As DataColumn
        
        Private dcS251c2 As DataColumn
        
        Private dcS251c3 As DataColumn
        
        Private dcS251c4 As DataColumn
        
        Private dcS251c5 As DataColumn
        
        Private dcS252c1 As DataColumn
        
        Private dcS252c2 As DataColumn
        
        Private dcS253c1 As DataColumn
        
        Private dcS253c2 As DataColumn
        
        Private dcS253c3 As DataColumn
        
        Private dcS291PerPrec3 As DataColumn
        
        Private dcS291PerPrec2 As DataColumn
        
        Private dcS291PerPrec1 As DataColumn
        
        Private dcS291PerPres As DataColumn
        
        Private dcS293PerPrec3 As DataColumn
        
        Private dcS293PerPrec2 As DataColumn
        
        Private dcS293PerPrec1 As DataColumn
        
        Private dcS293PerPres As DataColumn
        
        Private dcS84_DaPN As DataColumn
        
        Private dcS166_DaPN As DataColumn
        
        Private dcS430Flag As DataColumn
        
        Private dcS430 As DataColumn
        
        Private dcN6Rid_Ires As DataColumn
        
        Private dcN7Rid_Ires As DataColumn
        
        Private dcN8Rid_Ires As DataColumn
        
        Private dcN25DiCuiAbruzzo_Ires As DataColumn
        
        Private dcN24_IresDaCE26 As DataColumn
        
        Private dcN24_IresAltri As DataColumn
        
        Private dcN14Fondi_Ires As DataColumn
        
        Private dcN14ImpEst_Ires As DataColumn
        
        Private dcN25AltriCrediti_Ires As DataColumn
        
        Private dcQ62ImpEst_Ires As DataColumn
        
        Private dcQ62Totale_Ires As DataColumn
        
        Private dcFlagN15 As DataColumn
        
        Private dcReddTerr_P As DataColumn
        
        Private dcReddFabb_P As DataColumn
        
        Private dcReddEntiContPub_P As DataColumn
        
        Private dcReddAllAgr_P As DataColumn
        
        Private dcReddArtProf_P As DataColumn
        
        Private dcReddImpContOrd_P As DataColumn
        
        Private dcReddImpContSemp_P As DataColumn
        
        Private dcReddPartecip_P As DataColumn
        
        Private dcReddDiv_P As DataColumn
        
        Private dcReddCessPart_P As DataColumn
        
        Private dcRimbOnPrecEs_P As DataColumn
        
        Private dcReddCompl_P As DataColumn
        
        Private dcCredImp_P As DataColumn
        
        Private dcACEStartLib_P As DataColumn
        
        Private dcReddImpon_P As DataColumn
        
        Private dcImpReddImpon_P As DataColumn
        
        Private dcDetrazImp_P As DataColumn
        
        Private dcImpNetta_P As DataColumn
        
        Private dcAltCredImp_P As DataColumn
        
        Private dcRitTot_P As DataColumn
        
        Private dcIres_P As DataColumn
        
        Private dcCredImpRU_P As DataColumn
        
        Private dcEccPrecDic_P As DataColumn
        
        Private dcEccCompF24_P As DataColumn
        
        Private dcAccEcc_P As DataColumn
        
        Private dcIresDeb_P As DataColumn
        
        Private dcIresCre_P As DataColumn
        
        Private dcCI_RedE As DataColumn
        
        Private dcCI_RedF As DataColumn
        
        Private dcCI_RedG As DataColumn
        
        Private dcCI_RedD As DataColumn
        
        Private dcCI_RedC As DataColumn
        
        Private dcFiller01 As DataColumn
        
        Private dcN29DaRU As DataColumn
        
        Private dcN29DaRS As DataColumn
        
        Private dcNumModZES As DataColumn
        
        Private dcSys_NumArc As DataColumn
        
        Private dcSys_Identity As DataColumn
        
        Private dcSys_NumDic As DataColumn
        
        Friend Sub New()
            MyBase.New("760_027")
            Me.InitClass
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 1
            Me.ProgramNs = "lannodor"
        End Sub
        
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 1
            Me.ProgramNs = "lannodor"
        End Sub
        
    End Class
    
End Class
