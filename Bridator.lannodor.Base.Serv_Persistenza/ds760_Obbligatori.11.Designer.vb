Option Strict Off
Option Explicit On

Partial Public Class ds760_Obbligatori
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_027DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        Public ReadOnly Property ReddMin_DaRS164_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddMin_DaRS164_Ires
            End Get
        End Property
        
        Public ReadOnly Property ReddMin_DaRF_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddMin_DaRF_Ires
            End Get
        End Property
        
        Public ReadOnly Property ReddMin_DaRG_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddMin_DaRG_Ires
            End Get
        End Property
        
        Public ReadOnly Property PerdNoC_DaRHPart_IrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerdNoC_DaRHPart_Ir
            End Get
        End Property
        
        Public ReadOnly Property N13c1_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN13c1_Ires
            End Get
        End Property
        
        Public ReadOnly Property N13StartUp_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN13StartUp_Ires
            End Get
        End Property
        
        Public ReadOnly Property N13ACE_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN13ACE_Ires
            End Get
        End Property
        
        Public ReadOnly Property N13DivSuccMan_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN13DivSuccMan_Ires
            End Get
        End Property
        
        Public ReadOnly Property N13DivSucc_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN13DivSucc_Ires
            End Get
        End Property
        
        Public ReadOnly Property N13Legge112Man_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN13Legge112Man_Ires
            End Get
        End Property
        
        Public ReadOnly Property N13Legge112_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN13Legge112_Ires
            End Get
        End Property
        
        Public ReadOnly Property N13Lib_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN13Lib_Ires
            End Get
        End Property
        
        Public ReadOnly Property N13_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN13_Ires
            End Get
        End Property
        
        Public ReadOnly Property N14_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN14_Ires
            End Get
        End Property
        
        Public ReadOnly Property N15Comp_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN15Comp_Ires
            End Get
        End Property
        
        Public ReadOnly Property N15TerzoSettore_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN15TerzoSettore_Ires
            End Get
        End Property
        
        Public ReadOnly Property N15_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN15_Ires
            End Get
        End Property
        
        Public ReadOnly Property N16_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN16_Ires
            End Get
        End Property
        
        Public ReadOnly Property N17DiCui_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN17DiCui_Ires
            End Get
        End Property
        
        Public ReadOnly Property N17_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN17_Ires
            End Get
        End Property
        
        Public ReadOnly Property N18DiCui_IresFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN18DiCui_IresFlag
            End Get
        End Property
        
        Public ReadOnly Property N18DiCui_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN18DiCui_Ires
            End Get
        End Property
        
        Public ReadOnly Property N18Ali_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN18Ali_Ires
            End Get
        End Property
        
        Public ReadOnly Property N18_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN18_Ires
            End Get
        End Property
        
        Public ReadOnly Property N19_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN19_Ires
            End Get
        End Property
        
        Public ReadOnly Property N20Comp_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN20Comp_Ires
            End Get
        End Property
        
        Public ReadOnly Property N20c2_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN20c2_Ires
            End Get
        End Property
        
        Public ReadOnly Property N20c3_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN20c3_Ires
            End Get
        End Property
        
        Public ReadOnly Property N20c4_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN20c4_Ires
            End Get
        End Property
        
        Public ReadOnly Property N20c5_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN20c5_Ires
            End Get
        End Property
        
        Public ReadOnly Property N20_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN20_Ires
            End Get
        End Property
        
        Public ReadOnly Property N21_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN21_Ires
            End Get
        End Property
        
        Public ReadOnly Property N22_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN22_Ires
            End Get
        End Property
        
        Public ReadOnly Property N23Man_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN23Man_Ires
            End Get
        End Property
        
        Public ReadOnly Property N23_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN23_Ires
            End Get
        End Property
        
        Public ReadOnly Property N24_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN24_Ires
            End Get
        End Property
        
        Public ReadOnly Property N25_S253_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN25_S253_Ires
            End Get
        End Property
        
        Public ReadOnly Property N25Bonus_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN25Bonus_Ires
            End Get
        End Property
        
        Public ReadOnly Property N25SchoolBonus_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN25SchoolBonus_Ires
            End Get
        End Property
        
        Public ReadOnly Property N25SportBonus_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN25SportBonus_Ires
            End Get
        End Property
        
        Public ReadOnly Property N25BonusBonif_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN25BonusBonif_Ires
            End Get
        End Property
        
        Public ReadOnly Property N25AlloggiSoc_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN25AlloggiSoc_Ires
            End Get
        End Property
        
        Public ReadOnly Property N25FondazionBRIDATOR_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN25FondazionBRIDATOR_Ires
            End Get
        End Property
        
        Public ReadOnly Property N25SocialBonus_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN25SocialBonus_Ires
            End Get
        End Property
        
        Public ReadOnly Property N25_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN25_Ires
            End Get
        End Property
        
        Public ReadOnly Property N26RitNonUt_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN26RitNonUt_Ires
            End Get
        End Property
        
        Public ReadOnly Property N26_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN26_Ires
            End Get
        End Property
        
        Public ReadOnly Property N27_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN27_Ires
            End Get
        End Property
        
        Public ReadOnly Property N28_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN28_Ires
            End Get
        End Property
        
        Public ReadOnly Property Q62DaRC_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ62DaRC_Ires
            End Get
        End Property
        
        Public ReadOnly Property Q62DaRD_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ62DaRD_Ires
            End Get
        End Property
        
        Public ReadOnly Property Q62DaRF_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ62DaRF_Ires
            End Get
        End Property
        
        Public ReadOnly Property Q62DaRG_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ62DaRG_Ires
            End Get
        End Property
        
        Public ReadOnly Property Q62DaRH_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ62DaRH_Ires
            End Get
        End Property
        
        Public ReadOnly Property Q62ReddCompl_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ62ReddCompl_Ires
            End Get
        End Property
        
        Public ReadOnly Property Q62Fondi_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ62Fondi_Ires
            End Get
        End Property
        
        Public ReadOnly Property Q62Redd_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ62Redd_Ires
            End Get
        End Property
        
        Public ReadOnly Property Q62StartUp_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ62StartUp_Ires
            End Get
        End Property
        
        Public ReadOnly Property Q62ACE_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ62ACE_Ires
            End Get
        End Property
        
        Public ReadOnly Property Q62TerzoSettore_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ62TerzoSettore_Ires
            End Get
        End Property
        
        Public ReadOnly Property Q62Imponibile_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ62Imponibile_Ires
            End Get
        End Property
        
        Public ReadOnly Property Q62Imposta_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ62Imposta_Ires
            End Get
        End Property
        
        Public ReadOnly Property Q62Startup2_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ62Startup2_Ires
            End Get
        End Property
        
        Public ReadOnly Property Q62AltrDet_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ62AltrDet_Ires
            End Get
        End Property
        
        Public ReadOnly Property Q62Detraz_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ62Detraz_Ires
            End Get
        End Property
        
        Public ReadOnly Property Q62ImpNetta_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ62ImpNetta_Ires
            End Get
        End Property
        
        Public ReadOnly Property Q62CredImpRit_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ62CredImpRit_Ires
            End Get
        End Property
        
        Public ReadOnly Property Q62AlloggiSoc_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ62AlloggiSoc_Ires
            End Get
        End Property
        
        Public ReadOnly Property Q62AltriCre_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ62AltriCre_Ires
            End Get
        End Property
        
        Public ReadOnly Property Q62ImpAcc_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ62ImpAcc_Ires
            End Get
        End Property
        
        Public ReadOnly Property PN1_E_daRA_DomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPN1_E_daRA_Dom
            End Get
        End Property
        
        Public ReadOnly Property PN1_E_daRA_AgrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPN1_E_daRA_Agr
            End Get
        End Property
        
        Public ReadOnly Property PN1_E_daRBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPN1_E_daRB
            End Get
        End Property
        
        Public ReadOnly Property Q80c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ80c1
            End Get
        End Property
        
        Public ReadOnly Property Q80c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ80c2
            End Get
        End Property
        
        Public ReadOnly Property ForzaDatiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcForzaDati
            End Get
        End Property
        
        Public ReadOnly Property ProvenienzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcProvenienza
            End Get
        End Property
        
        Public ReadOnly Property ForzaQuadroSocNoOpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcForzaQuadroSocNoOp
            End Get
        End Property
        
        Public ReadOnly Property S_ImpegnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS_Impegno
            End Get
        End Property
        
        Public ReadOnly Property S_SogNoObbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS_SogNoObb
            End Get
        End Property
        
        Public ReadOnly Property S_CausaEsclColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS_CausaEscl
            End Get
        End Property
        
        Public ReadOnly Property S_CausaDisapColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS_CausaDisap
            End Get
        End Property
        
        Public ReadOnly Property S_ImpReddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS_ImpRedd
            End Get
        End Property
        
        Public ReadOnly Property S_IrapColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS_Irap
            End Get
        End Property
        
        Public ReadOnly Property S_IVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS_IVA
            End Get
        End Property
        
        Public ReadOnly Property S_CasiParColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS_CasiPar
            End Get
        End Property
        
        Public ReadOnly Property A2020_GGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcA2020_GG
            End Get
        End Property
        
        Public ReadOnly Property A2020_BeniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcA2020_Beni
            End Get
        End Property
        
        Public ReadOnly Property A2020_ImmA10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcA2020_ImmA10
            End Get
        End Property
        
        Public ReadOnly Property A2020_ImmAbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcA2020_ImmAb
            End Get
        End Property
        
        Public ReadOnly Property A2020_ImmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcA2020_Imm
            End Get
        End Property
        
        Public ReadOnly Property A2020_AltreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcA2020_Altre
            End Get
        End Property
        
        Public ReadOnly Property A2020_RicaviColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcA2020_Ricavi
            End Get
        End Property
        
        Public ReadOnly Property A2020_IncRimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcA2020_IncRim
            End Get
        End Property
        
        Public ReadOnly Property A2020_ProvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcA2020_Prov
            End Get
        End Property
        
        Public ReadOnly Property A2020_ComuniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcA2020_Comuni
            End Get
        End Property
        
        Public ReadOnly Property A2021_GGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcA2021_GG
            End Get
        End Property
        
        Public ReadOnly Property A2021_BeniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcA2021_Beni
            End Get
        End Property
        
        Public ReadOnly Property A2021_ImmA10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcA2021_ImmA10
            End Get
        End Property
        
        Public ReadOnly Property A2021_ImmAbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcA2021_ImmAb
            End Get
        End Property
        
        Public ReadOnly Property A2021_ImmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcA2021_Imm
            End Get
        End Property
        
        Public ReadOnly Property A2021_AltreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcA2021_Altre
            End Get
        End Property
        
        Public ReadOnly Property A2021_RicaviColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcA2021_Ricavi
            End Get
        End Property
        
        Public ReadOnly Property A2021_IncRimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcA2021_IncRim
            End Get
        End Property
        
        Public ReadOnly Property A2021_ProvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcA2021_Prov
            End Get
        End Property
        
        Public ReadOnly Property A2021_ComuniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcA2021_Comuni
            End Get
        End Property
        
        Public ReadOnly Property A2022_GGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcA2022_GG
            End Get
        End Property
        
        Public ReadOnly Property A2022_BeniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcA2022_Beni
            End Get
        End Property
        
        Public ReadOnly Property A2022_ImmA10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcA2022_ImmA10
            End Get
        End Property
        
        Public ReadOnly Property A2022_ImmAbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcA2022_ImmAb
            End Get
        End Property
        
        Public ReadOnly Property A2022_ImmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcA2022_Imm
            End Get
        End Property
        
        Public ReadOnly Property A2022_AltreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcA2022_Altre
            End Get
        End Property
        
        Public ReadOnly Property A2022_RicaviColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcA2022_Ricavi
            End Get
        End Property
        
        Public ReadOnly Property A2022_IncRimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcA2022_IncRim
            End Get
        End Property
        
        Public ReadOnly Property A2022_ProvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcA2022_Prov
            End Get
        End Property
        
        Public ReadOnly Property A2022_ComuniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcA2022_Comuni
            End Get
        End Property
        
        Public ReadOnly Property Med_BeniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMed_Beni
            End Get
        End Property
        
        Public ReadOnly Property Med_ImmA10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcMed_ImmA10
            End Get
        End Property
        
        Public ReadOnly Property Med_ImmAbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMed_ImmAb
            End Get
        End Property
        
        Public ReadOnly Property Med_ImmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMed_Imm
            End Get
        End Property
        
        Public ReadOnly Property Med_AltreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMed_Altre
            End Get
        End Property
        
        Public ReadOnly Property Med_RicaviColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMed_Ricavi
            End Get
        End Property
        
        Public ReadOnly Property Med_IncRimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMed_IncRim
            End Get
        End Property
        
        Public ReadOnly Property Med_ProvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMed_Prov
            End Get
        End Property
        
        Public ReadOnly Property Med_ComuniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMed_Comuni
            End Get
        End Property
        
        Public ReadOnly Property S49c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS49c1
            End Get
        End Property
        
        Public ReadOnly Property S49c4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS49c4
            End Get
        End Property
        
        Public ReadOnly Property S50c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS50c1
            End Get
        End Property
        
        Public ReadOnly Property S50c4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS50c4
            End Get
        End Property
        
        Public ReadOnly Property S51c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS51c1
            End Get
        End Property
        
        Public ReadOnly Property S51c4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS51c4
            End Get
        End Property
        
        Public ReadOnly Property S52c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS52c1
            End Get
        End Property
        
        Public ReadOnly Property S52c4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS52c4
            End Get
        End Property
        
        Public ReadOnly Property S53c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS53c1
            End Get
        End Property
        
        Public ReadOnly Property S53c4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS53c4
            End Get
        End Property
        
        Public ReadOnly Property S54c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS54c1
            End Get
        End Property
        
        Public ReadOnly Property S54c4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS54c4
            End Get
        End Property
        
        Public ReadOnly Property S55c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS55c2
            End Get
        End Property
        
        Public ReadOnly Property S55c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS55c3
            End Get
        End Property
        
        Public ReadOnly Property S55c5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS55c5
            End Get
        End Property
        
        Public ReadOnly Property FlagS56AgevColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagS56Agev
            End Get
        End Property
        
        Public ReadOnly Property S56AgevColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS56Agev
            End Get
        End Property
        
        Public ReadOnly Property S56VarAumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS56VarAum
            End Get
        End Property
        
        Public ReadOnly Property S56Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS56
            End Get
        End Property
        
        Public ReadOnly Property S57Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS57
            End Get
        End Property
        
        Public ReadOnly Property SoggOpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSoggOp
            End Get
        End Property
        
        Public ReadOnly Property AdeguaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAdegua
            End Get
        End Property
        
        Public ReadOnly Property N6NoAdeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6NoAde
            End Get
        End Property
        
        Public ReadOnly Property N7NoAdeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN7NoAde
            End Get
        End Property
        
        Public ReadOnly Property TR2ImpRatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR2ImpRat
            End Get
        End Property
        
        Public ReadOnly Property TR2RataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR2Rata
            End Get
        End Property
        
        Public ReadOnly Property TR2IIRataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR2IIRata
            End Get
        End Property
        
        Public ReadOnly Property TR2IIRataIntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR2IIRataInt
            End Get
        End Property
        
        Public ReadOnly Property TR2IIRataTotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR2IIRataTot
            End Get
        End Property
        
        Public ReadOnly Property TR2IIIRataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR2IIIRata
            End Get
        End Property
        
        Public ReadOnly Property TR2IIIRataIntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR2IIIRataInt
            End Get
        End Property
        
        Public ReadOnly Property TR2IIIRataTotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR2IIIRataTot
            End Get
        End Property
        
        Public ReadOnly Property TR2IVRataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR2IVRata
            End Get
        End Property
        
        Public ReadOnly Property TR2IVRataIntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR2IVRataInt
            End Get
        End Property
        
        Public ReadOnly Property TR2IVRataTotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR2IVRataTot
            End Get
        End Property
        
        Public ReadOnly Property TR2VRataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR2VRata
            End Get
        End Property
        
        Public ReadOnly Property TR2VRataIntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR2VRataInt
            End Get
        End Property
        
        Public ReadOnly Property TR2VRataTotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR2VRataTot
            End Get
        End Property
        
        Public ReadOnly Property TR2ImpRat_ComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR2ImpRat_Com
            End Get
        End Property
        
        Public ReadOnly Property TR2Rata_ComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR2Rata_Com
            End Get
        End Property
        
        Public ReadOnly Property TR2IIRata_ComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR2IIRata_Com
            End Get
        End Property
        
        Public ReadOnly Property TR2IIRataInt_ComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR2IIRataInt_Com
            End Get
        End Property
        
        Public ReadOnly Property TR2IIRataTot_ComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR2IIRataTot_Com
            End Get
        End Property
        
        Public ReadOnly Property TR2IIIRata_ComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR2IIIRata_Com
            End Get
        End Property
        
        Public ReadOnly Property TR2IIIRataInt_ComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR2IIIRataInt_Com
            End Get
        End Property
        
        Public ReadOnly Property TR2IIIRataTot_ComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR2IIIRataTot_Com
            End Get
        End Property
        
        Public ReadOnly Property TR2IVRata_ComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR2IVRata_Com
            End Get
        End Property
        
        Public ReadOnly Property TR2IVRataInt_ComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR2IVRataInt_Com
            End Get
        End Property
        
        Public ReadOnly Property TR2IVRataTot_ComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR2IVRataTot_Com
            End Get
        End Property
        
        Public ReadOnly Property TR2VRata_ComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR2VRata_Com
            End Get
        End Property
        
        Public ReadOnly Property TR2VRataInt_ComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR2VRataInt_Com
            End Get
        End Property
        
        Public ReadOnly Property TR2VRataTot_ComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR2VRataTot_Com
            End Get
        End Property
        
        Public ReadOnly Property NumModZoneFrancheColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumModZoneFranche
            End Get
        End Property
        
        Public ReadOnly Property S251c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS251c1
            End Get
        End Property
        
        Public ReadOnly Property S251c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS251c2
            End Get
        End Property
        
        Public ReadOnly Property S251c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS251c3
            End Get
        End Property
        
        Public ReadOnly Property S251c4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS251c4
            End Get
        End Property
        
        Public ReadOnly Property S251c5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS251c5
            End Get
        End Property
        
        Public ReadOnly Property S252c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS252c1
            End Get
        End Property
        
        Public ReadOnly Property S252c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS252c2
            End Get
        End Property
        
        Public ReadOnly Property S253c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS253c1
            End Get
        End Property
        
        Public ReadOnly Property S253c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS253c2
            End Get
        End Property
        
        Public ReadOnly Property S253c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS253c3
            End Get
        End Property
        
        Public ReadOnly Property S291PerPrec3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS291PerPrec3
            End Get
        End Property
        
        Public ReadOnly Property S291PerPrec2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS291PerPrec2
            End Get
        End Property
        
        Public ReadOnly Property S291PerPrec1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS291PerPrec1
            End Get
        End Property
        
        Public ReadOnly Property S291PerPresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS291PerPres
            End Get
        End Property
        
        Public ReadOnly Property S293PerPrec3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS293PerPrec3
            End Get
        End Property
        
        Public ReadOnly Property S293PerPrec2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS293PerPrec2
            End Get
        End Property
        
        Public ReadOnly Property S293PerPrec1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS293PerPrec1
            End Get
        End Property
        
        Public ReadOnly Property S293PerPresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS293PerPres
            End Get
        End Property
        
        Public ReadOnly Property S84_DaPNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS84_DaPN
            End Get
        End Property
        
        Public ReadOnly Property S166_DaPNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS166_DaPN
            End Get
        End Property
        
        Public ReadOnly Property S430FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS430Flag
            End Get
        End Property
        
        Public ReadOnly Property S430Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcS430
            End Get
        End Property
        
        Public ReadOnly Property N6Rid_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6Rid_Ires
            End Get
        End Property
        
        Public ReadOnly Property N7Rid_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN7Rid_Ires
            End Get
        End Property
        
        Public ReadOnly Property N8Rid_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN8Rid_Ires
            End Get
        End Property
        
        Public ReadOnly Property N25DiCuiAbruzzo_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN25DiCuiAbruzzo_Ires
            End Get
        End Property
        
        Public ReadOnly Property N24_IresDaCE26Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcN24_IresDaCE26
            End Get
        End Property
        
        Public ReadOnly Property N24_IresAltriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN24_IresAltri
            End Get
        End Property
        
        Public ReadOnly Property N14Fondi_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN14Fondi_Ires
            End Get
        End Property
        
        Public ReadOnly Property N14ImpEst_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN14ImpEst_Ires
            End Get
        End Property
        
        Public ReadOnly Property N25AltriCrediti_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN25AltriCrediti_Ires
            End Get
        End Property
        
        Public ReadOnly Property Q62ImpEst_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ62ImpEst_Ires
            End Get
        End Property
        
        Public ReadOnly Property Q62Totale_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ62Totale_Ires
            End Get
        End Property
        
        Public ReadOnly Property FlagN15Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagN15
            End Get
        End Property
        
        Public ReadOnly Property ReddTerr_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddTerr_P
            End Get
        End Property
        
        Public ReadOnly Property ReddFabb_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddFabb_P
            End Get
        End Property
        
        Public ReadOnly Property ReddEntiContPub_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddEntiContPub_P
            End Get
        End Property
        
        Public ReadOnly Property ReddAllAgr_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddAllAgr_P
            End Get
        End Property
        
        Public ReadOnly Property ReddArtProf_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddArtProf_P
            End Get
        End Property
        
        Public ReadOnly Property ReddImpContOrd_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddImpContOrd_P
            End Get
        End Property
        
        Public ReadOnly Property ReddImpContSemp_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddImpContSemp_P
            End Get
        End Property
        
        Public ReadOnly Property ReddPartecip_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddPartecip_P
            End Get
        End Property
        
        Public ReadOnly Property ReddDiv_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddDiv_P
            End Get
        End Property
        
        Public ReadOnly Property ReddCessPart_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddCessPart_P
            End Get
        End Property
        
        Public ReadOnly Property RimbOnPrecEs_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRimbOnPrecEs_P
            End Get
        End Property
        
        Public ReadOnly Property ReddCompl_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddCompl_P
            End Get
        End Property
        
        Public ReadOnly Property CredImp_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCredImp_P
            End Get
        End Property
        
        Public ReadOnly Property ACEStartLib_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcACEStartLib_P
            End Get
        End Property
        
        Public ReadOnly Property ReddImpon_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddImpon_P
            End Get
        End Property
        
        Public ReadOnly Property ImpReddImpon_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpReddImpon_P
            End Get
        End Property
        
        Public ReadOnly Property DetrazImp_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDetrazImp_P
            End Get
        End Property
        
        Public ReadOnly Property ImpNetta_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpNetta_P
            End Get
        End Property
        
        Public ReadOnly Property AltCredImp_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAltCredImp_P
            End Get
        End Property
        
        Public ReadOnly Property RitTot_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRitTot_P
            End Get
        End Property
        
        Public ReadOnly Property Ires_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIres_P
            End Get
        End Property
        
        Public ReadOnly Property CredImpRU_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCredImpRU_P
            End Get
        End Property
        
        Public ReadOnly Property EccPrecDic_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEccPrecDic_P
            End Get
        End Property
        
        Public ReadOnly Property EccCompF24_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEccCompF24_P
            End Get
        End Property
        
        Public ReadOnly Property AccEcc_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAccEcc_P
            End Get
        End Property
        
        Public ReadOnly Property IresDeb_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIresDeb_P
            End Get
        End Property
        
        Public ReadOnly Property IresCre_PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIresCre_P
            End Get
        End Property
        
        Public ReadOnly Property CI_RedEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCI_RedE
            End Get
        End Property
        
        Public ReadOnly Property CI_RedFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCI_RedF
            End Get
        End Property
        
        Public ReadOnly Property CI_RedGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCI_RedG
            End Get
        End Property
        
        Public ReadOnly Property CI_RedDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCI_RedD
            End Get
        End Property
        
        Public ReadOnly Property CI_RedCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCI_RedC
            End Get
        End Property
        
        Public ReadOnly Property Filler01Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller01
            End Get
        End Property
        
        Public ReadOnly Property N29DaRUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN29DaRU
            End Get
        End Property
        
        Public ReadOnly Property N29DaRSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN29DaRS
            End Get
        End Property
        
        Public ReadOnly Property NumModZESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumModZES
            End Get
        End Property
        
        Public ReadOnly Property Sys_NumArcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property
        
        Public ReadOnly Property Sys_IdentityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property
        
        Public ReadOnly Property Sys_NumDicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_027Row
            Get
                Return CType(Me.Rows(index),_760_027Row)
            End Get
        End Property
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As _760_027DataTable = CType(MyBase.Clone,_760_027DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Public Function New_760_027Row() As _760_027Row
            Return CType(Me.NewRow,_760_027Row)
        End Function
        
        Public Sub Remove_760_027Row(ByVal row As _760_027Row)
            Me.Rows.Remove(row)
        End Sub
        
        Public Sub Add_760_027Row(ByVal row As _760_027Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _760_027Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_760_027Row)
        End Function
        
    End Class
    
End Class
