Partial Public Class ds760_199
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_199DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return dcFLAG
            End Get
        End Property

        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return dcChiavePadre
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                Return dcChiaveMov
            End Get
        End Property

        Public ReadOnly Property S01_c1Column() As DataColumn
            Get
                Return dcS01_c1
            End Get
        End Property

        Public ReadOnly Property S01_c2Column() As DataColumn
            Get
                Return dcS01_c2
            End Get
        End Property

        Public ReadOnly Property S01_c3Column() As DataColumn
            Get
                Return dcS01_c3
            End Get
        End Property

        Public ReadOnly Property S01_c4Column() As DataColumn
            Get
                Return dcS01_c4
            End Get
        End Property

        Public ReadOnly Property S02_c1Column() As DataColumn
            Get
                Return dcS02_c1
            End Get
        End Property

        Public ReadOnly Property S02_c2Column() As DataColumn
            Get
                Return dcS02_c2
            End Get
        End Property

        Public ReadOnly Property S02_c3Column() As DataColumn
            Get
                Return dcS02_c3
            End Get
        End Property

        Public ReadOnly Property S02_c4Column() As DataColumn
            Get
                Return dcS02_c4
            End Get
        End Property

        Public ReadOnly Property S03_c1Column() As DataColumn
            Get
                Return dcS03_c1
            End Get
        End Property

        Public ReadOnly Property S03_c2Column() As DataColumn
            Get
                Return dcS03_c2
            End Get
        End Property

        Public ReadOnly Property S03_c3Column() As DataColumn
            Get
                Return dcS03_c3
            End Get
        End Property

        Public ReadOnly Property S03_c4Column() As DataColumn
            Get
                Return dcS03_c4
            End Get
        End Property

        Public ReadOnly Property S04_c1Column() As DataColumn
            Get
                Return dcS04_c1
            End Get
        End Property

        Public ReadOnly Property S04_c2Column() As DataColumn
            Get
                Return dcS04_c2
            End Get
        End Property

        Public ReadOnly Property S04_c3Column() As DataColumn
            Get
                Return dcS04_c3
            End Get
        End Property

        Public ReadOnly Property S04_c4Column() As DataColumn
            Get
                Return dcS04_c4
            End Get
        End Property

        Public ReadOnly Property S05_c1Column() As DataColumn
            Get
                Return dcS05_c1
            End Get
        End Property

        Public ReadOnly Property S05_c2Column() As DataColumn
            Get
                Return dcS05_c2
            End Get
        End Property

        Public ReadOnly Property S05_c3Column() As DataColumn
            Get
                Return dcS05_c3
            End Get
        End Property

        Public ReadOnly Property S05_c4Column() As DataColumn
            Get
                Return dcS05_c4
            End Get
        End Property

        Public ReadOnly Property S06_c1Column() As DataColumn
            Get
                Return dcS06_c1
            End Get
        End Property

        Public ReadOnly Property S06_c2Column() As DataColumn
            Get
                Return dcS06_c2
            End Get
        End Property

        Public ReadOnly Property S06_c3Column() As DataColumn
            Get
                Return dcS06_c3
            End Get
        End Property

        Public ReadOnly Property S06_c4Column() As DataColumn
            Get
                Return dcS06_c4
            End Get
        End Property

        Public ReadOnly Property S07_c1Column() As DataColumn
            Get
                Return dcS07_c1
            End Get
        End Property

        Public ReadOnly Property S07_c2Column() As DataColumn
            Get
                Return dcS07_c2
            End Get
        End Property

        Public ReadOnly Property S07_c3Column() As DataColumn
            Get
                Return dcS07_c3
            End Get
        End Property

        Public ReadOnly Property S07_c4Column() As DataColumn
            Get
                Return dcS07_c4
            End Get
        End Property

        Public ReadOnly Property S08_c1Column() As DataColumn
            Get
                Return dcS08_c1
            End Get
        End Property

        Public ReadOnly Property S08_c2Column() As DataColumn
            Get
                Return dcS08_c2
            End Get
        End Property

        Public ReadOnly Property S08_c3Column() As DataColumn
            Get
                Return dcS08_c3
            End Get
        End Property

        Public ReadOnly Property S08_c4Column() As DataColumn
            Get
                Return dcS08_c4
            End Get
        End Property

        Public ReadOnly Property S09_c1Column() As DataColumn
            Get
                Return dcS09_c1
            End Get
        End Property

        Public ReadOnly Property S09_c2Column() As DataColumn
            Get
                Return dcS09_c2
            End Get
        End Property

        Public ReadOnly Property S09_c3Column() As DataColumn
            Get
                Return dcS09_c3
            End Get
        End Property

        Public ReadOnly Property S09_c4Column() As DataColumn
            Get
                Return dcS09_c4
            End Get
        End Property

        Public ReadOnly Property S10_c1Column() As DataColumn
            Get
                Return dcS10_c1
            End Get
        End Property

        Public ReadOnly Property S10_c2Column() As DataColumn
            Get
                Return dcS10_c2
            End Get
        End Property

        Public ReadOnly Property S10_c3Column() As DataColumn
            Get
                Return dcS10_c3
            End Get
        End Property

        Public ReadOnly Property S10_c4Column() As DataColumn
            Get
                Return dcS10_c4
            End Get
        End Property

        Public ReadOnly Property S11_c1Column() As DataColumn
            Get
                Return dcS11_c1
            End Get
        End Property

        Public ReadOnly Property S11_c2Column() As DataColumn
            Get
                Return dcS11_c2
            End Get
        End Property

        Public ReadOnly Property S11_c3Column() As DataColumn
            Get
                Return dcS11_c3
            End Get
        End Property

        Public ReadOnly Property S11_c4Column() As DataColumn
            Get
                Return dcS11_c4
            End Get
        End Property

        Public ReadOnly Property S12_c1Column() As DataColumn
            Get
                Return dcS12_c1
            End Get
        End Property

        Public ReadOnly Property S12_c2Column() As DataColumn
            Get
                Return dcS12_c2
            End Get
        End Property

        Public ReadOnly Property S12_c3Column() As DataColumn
            Get
                Return dcS12_c3
            End Get
        End Property

        Public ReadOnly Property S12_c4Column() As DataColumn
            Get
                Return dcS12_c4
            End Get
        End Property

        Public ReadOnly Property S13_c1Column() As DataColumn
            Get
                Return dcS13_c1
            End Get
        End Property

        Public ReadOnly Property S13_c2Column() As DataColumn
            Get
                Return dcS13_c2
            End Get
        End Property

        Public ReadOnly Property S13_c3Column() As DataColumn
            Get
                Return dcS13_c3
            End Get
        End Property

        Public ReadOnly Property S13_c4Column() As DataColumn
            Get
                Return dcS13_c4
            End Get
        End Property

        Public ReadOnly Property S13_c5Column() As DataColumn
            Get
                Return dcS13_c5
            End Get
        End Property

        Public ReadOnly Property S13_c6Column() As DataColumn
            Get
                Return dcS13_c6
            End Get
        End Property

        Public ReadOnly Property S14_c1Column() As DataColumn
            Get
                Return dcS14_c1
            End Get
        End Property

        Public ReadOnly Property S14_c2Column() As DataColumn
            Get
                Return dcS14_c2
            End Get
        End Property

        Public ReadOnly Property S14_c3Column() As DataColumn
            Get
                Return dcS14_c3
            End Get
        End Property

        Public ReadOnly Property S14_c4Column() As DataColumn
            Get
                Return dcS14_c4
            End Get
        End Property

        Public ReadOnly Property S15_c1Column() As DataColumn
            Get
                Return dcS15_c1
            End Get
        End Property

        Public ReadOnly Property S15_c2Column() As DataColumn
            Get
                Return dcS15_c2
            End Get
        End Property

        Public ReadOnly Property S15_c3Column() As DataColumn
            Get
                Return dcS15_c3
            End Get
        End Property

        Public ReadOnly Property S15_c4Column() As DataColumn
            Get
                Return dcS15_c4
            End Get
        End Property

        Public ReadOnly Property S16_c1Column() As DataColumn
            Get
                Return dcS16_c1
            End Get
        End Property

        Public ReadOnly Property S16_c2Column() As DataColumn
            Get
                Return dcS16_c2
            End Get
        End Property

        Public ReadOnly Property S16_c3Column() As DataColumn
            Get
                Return dcS16_c3
            End Get
        End Property

        Public ReadOnly Property S16_c4Column() As DataColumn
            Get
                Return dcS16_c4
            End Get
        End Property

        Public ReadOnly Property S17_c1Column() As DataColumn
            Get
                Return dcS17_c1
            End Get
        End Property

        Public ReadOnly Property S17_c2Column() As DataColumn
            Get
                Return dcS17_c2
            End Get
        End Property

        Public ReadOnly Property S17_c3Column() As DataColumn
            Get
                Return dcS17_c3
            End Get
        End Property

        Public ReadOnly Property S17_c4Column() As DataColumn
            Get
                Return dcS17_c4
            End Get
        End Property

        Public ReadOnly Property S18_c1Column() As DataColumn
            Get
                Return dcS18_c1
            End Get
        End Property

        Public ReadOnly Property S18_c2Column() As DataColumn
            Get
                Return dcS18_c2
            End Get
        End Property

        Public ReadOnly Property S18_c3Column() As DataColumn
            Get
                Return dcS18_c3
            End Get
        End Property

        Public ReadOnly Property S18_c4Column() As DataColumn
            Get
                Return dcS18_c4
            End Get
        End Property

        Public ReadOnly Property S19_c1Column() As DataColumn
            Get
                Return dcS19_c1
            End Get
        End Property

        Public ReadOnly Property S19_c2Column() As DataColumn
            Get
                Return dcS19_c2
            End Get
        End Property

        Public ReadOnly Property S19_c3Column() As DataColumn
            Get
                Return dcS19_c3
            End Get
        End Property

        Public ReadOnly Property S19_c4Column() As DataColumn
            Get
                Return dcS19_c4
            End Get
        End Property

        Public ReadOnly Property S20_c1Column() As DataColumn
            Get
                Return dcS20_c1
            End Get
        End Property

        Public ReadOnly Property S20_c2Column() As DataColumn
            Get
                Return dcS20_c2
            End Get
        End Property

        Public ReadOnly Property S20_c3Column() As DataColumn
            Get
                Return dcS20_c3
            End Get
        End Property

        Public ReadOnly Property S20_c4Column() As DataColumn
            Get
                Return dcS20_c4
            End Get
        End Property

        Public ReadOnly Property S21_c1Column() As DataColumn
            Get
                Return dcS21_c1
            End Get
        End Property

        Public ReadOnly Property S21_c2Column() As DataColumn
            Get
                Return dcS21_c2
            End Get
        End Property

        Public ReadOnly Property S21_c3Column() As DataColumn
            Get
                Return dcS21_c3
            End Get
        End Property

        Public ReadOnly Property S21_c4Column() As DataColumn
            Get
                Return dcS21_c4
            End Get
        End Property

        Public ReadOnly Property S21_c5Column() As DataColumn
            Get
                Return dcS21_c5
            End Get
        End Property

        Public ReadOnly Property S21_c6Column() As DataColumn
            Get
                Return dcS21_c6
            End Get
        End Property

        Public ReadOnly Property S22_c1Column() As DataColumn
            Get
                Return dcS22_c1
            End Get
        End Property

        Public ReadOnly Property S22_c2Column() As DataColumn
            Get
                Return dcS22_c2
            End Get
        End Property

        Public ReadOnly Property S22_c3Column() As DataColumn
            Get
                Return dcS22_c3
            End Get
        End Property

        Public ReadOnly Property S22_c4Column() As DataColumn
            Get
                Return dcS22_c4
            End Get
        End Property

        Public ReadOnly Property S23_c1Column() As DataColumn
            Get
                Return dcS23_c1
            End Get
        End Property

        Public ReadOnly Property S23_c2Column() As DataColumn
            Get
                Return dcS23_c2
            End Get
        End Property

        Public ReadOnly Property S23_c3Column() As DataColumn
            Get
                Return dcS23_c3
            End Get
        End Property

        Public ReadOnly Property S23_c4Column() As DataColumn
            Get
                Return dcS23_c4
            End Get
        End Property

        Public ReadOnly Property S24_c1Column() As DataColumn
            Get
                Return dcS24_c1
            End Get
        End Property

        Public ReadOnly Property S24_c2Column() As DataColumn
            Get
                Return dcS24_c2
            End Get
        End Property

        Public ReadOnly Property S24_c3Column() As DataColumn
            Get
                Return dcS24_c3
            End Get
        End Property

        Public ReadOnly Property S24_c4Column() As DataColumn
            Get
                Return dcS24_c4
            End Get
        End Property

        Public ReadOnly Property S25_c1Column() As DataColumn
            Get
                Return dcS25_c1
            End Get
        End Property

        Public ReadOnly Property S25_c2Column() As DataColumn
            Get
                Return dcS25_c2
            End Get
        End Property

        Public ReadOnly Property S25_c3Column() As DataColumn
            Get
                Return dcS25_c3
            End Get
        End Property

        Public ReadOnly Property S25_c4Column() As DataColumn
            Get
                Return dcS25_c4
            End Get
        End Property

        Public ReadOnly Property S25A_c3Column() As DataColumn
            Get
                Return dcS25A_c3
            End Get
        End Property

        Public ReadOnly Property S25A_c4Column() As DataColumn
            Get
                Return dcS25A_c4
            End Get
        End Property

        Public ReadOnly Property S25B_c3Column() As DataColumn
            Get
                Return dcS25B_c3
            End Get
        End Property

        Public ReadOnly Property S25B_c4Column() As DataColumn
            Get
                Return dcS25B_c4
            End Get
        End Property

        Public ReadOnly Property S25C_c3Column() As DataColumn
            Get
                Return dcS25C_c3
            End Get
        End Property

        Public ReadOnly Property S25C_c4Column() As DataColumn
            Get
                Return dcS25C_c4
            End Get
        End Property

        Public ReadOnly Property S25D_c3Column() As DataColumn
            Get
                Return dcS25D_c3
            End Get
        End Property

        Public ReadOnly Property S25D_c4Column() As DataColumn
            Get
                Return dcS25D_c4
            End Get
        End Property

        Public ReadOnly Property S25E_c3Column() As DataColumn
            Get
                Return dcS25E_c3
            End Get
        End Property

        Public ReadOnly Property S25E_c4Column() As DataColumn
            Get
                Return dcS25E_c4
            End Get
        End Property

        Public ReadOnly Property IAS_PerNaturaColumn() As DataColumn
            Get
                Return dcIAS_PerNatura
            End Get
        End Property

        Public ReadOnly Property S26_c1Column() As DataColumn
            Get
                Return dcS26_c1
            End Get
        End Property

        Public ReadOnly Property S27_c1Column() As DataColumn
            Get
                Return dcS27_c1
            End Get
        End Property

        Public ReadOnly Property S28_c1Column() As DataColumn
            Get
                Return dcS28_c1
            End Get
        End Property

        Public ReadOnly Property S29_c1Column() As DataColumn
            Get
                Return dcS29_c1
            End Get
        End Property

        Public ReadOnly Property S30_c1Column() As DataColumn
            Get
                Return dcS30_c1
            End Get
        End Property

        Public ReadOnly Property S31_c1Column() As DataColumn
            Get
                Return dcS31_c1
            End Get
        End Property

        Public ReadOnly Property S32_c1Column() As DataColumn
            Get
                Return dcS32_c1
            End Get
        End Property

        Public ReadOnly Property S33_c1Column() As DataColumn
            Get
                Return dcS33_c1
            End Get
        End Property

        Public ReadOnly Property S34_c1Column() As DataColumn
            Get
                Return dcS34_c1
            End Get
        End Property

        Public ReadOnly Property IAS_PerDestinazioneColumn() As DataColumn
            Get
                Return dcIAS_PerDestinazione
            End Get
        End Property

        Public ReadOnly Property S26_c2Column() As DataColumn
            Get
                Return dcS26_c2
            End Get
        End Property

        Public ReadOnly Property S27_c2Column() As DataColumn
            Get
                Return dcS27_c2
            End Get
        End Property

        Public ReadOnly Property S28_c2Column() As DataColumn
            Get
                Return dcS28_c2
            End Get
        End Property

        Public ReadOnly Property S29_c2Column() As DataColumn
            Get
                Return dcS29_c2
            End Get
        End Property

        Public ReadOnly Property S30_c2Column() As DataColumn
            Get
                Return dcS30_c2
            End Get
        End Property

        Public ReadOnly Property S31_c2Column() As DataColumn
            Get
                Return dcS31_c2
            End Get
        End Property

        Public ReadOnly Property S32_c2Column() As DataColumn
            Get
                Return dcS32_c2
            End Get
        End Property

        Public ReadOnly Property S33_c2Column() As DataColumn
            Get
                Return dcS33_c2
            End Get
        End Property

        Public ReadOnly Property S34_c2Column() As DataColumn
            Get
                Return dcS34_c2
            End Get
        End Property

        Public ReadOnly Property S35_c1Column() As DataColumn
            Get
                Return dcS35_c1
            End Get
        End Property

        Public ReadOnly Property S35_c2Column() As DataColumn
            Get
                Return dcS35_c2
            End Get
        End Property

        Public ReadOnly Property S36_c1Column() As DataColumn
            Get
                Return dcS36_c1
            End Get
        End Property

        Public ReadOnly Property S36_c2Column() As DataColumn
            Get
                Return dcS36_c2
            End Get
        End Property

        Public ReadOnly Property S37_c1Column() As DataColumn
            Get
                Return dcS37_c1
            End Get
        End Property

        Public ReadOnly Property S37_c2Column() As DataColumn
            Get
                Return dcS37_c2
            End Get
        End Property

        Public ReadOnly Property S38_c1Column() As DataColumn
            Get
                Return dcS38_c1
            End Get
        End Property

        Public ReadOnly Property S38_c2Column() As DataColumn
            Get
                Return dcS38_c2
            End Get
        End Property

        Public ReadOnly Property S39_c1Column() As DataColumn
            Get
                Return dcS39_c1
            End Get
        End Property

        Public ReadOnly Property S39_c2Column() As DataColumn
            Get
                Return dcS39_c2
            End Get
        End Property

        Public ReadOnly Property S40_c1Column() As DataColumn
            Get
                Return dcS40_c1
            End Get
        End Property

        Public ReadOnly Property S40_c2Column() As DataColumn
            Get
                Return dcS40_c2
            End Get
        End Property

        Public ReadOnly Property S41_c1Column() As DataColumn
            Get
                Return dcS41_c1
            End Get
        End Property

        Public ReadOnly Property S41_c2Column() As DataColumn
            Get
                Return dcS41_c2
            End Get
        End Property

        Public ReadOnly Property S42_c1Column() As DataColumn
            Get
                Return dcS42_c1
            End Get
        End Property

        Public ReadOnly Property S42_c2Column() As DataColumn
            Get
                Return dcS42_c2
            End Get
        End Property

        Public ReadOnly Property S43_c1Column() As DataColumn
            Get
                Return dcS43_c1
            End Get
        End Property

        Public ReadOnly Property S43_c2Column() As DataColumn
            Get
                Return dcS43_c2
            End Get
        End Property

        Public ReadOnly Property S43A_c1Column() As DataColumn
            Get
                Return dcS43A_c1
            End Get
        End Property

        Public ReadOnly Property S43A_c2Column() As DataColumn
            Get
                Return dcS43A_c2
            End Get
        End Property

        Public ReadOnly Property S43B_c1Column() As DataColumn
            Get
                Return dcS43B_c1
            End Get
        End Property

        Public ReadOnly Property S43B_c2Column() As DataColumn
            Get
                Return dcS43B_c2
            End Get
        End Property

        Public ReadOnly Property S43C_c1Column() As DataColumn
            Get
                Return dcS43C_c1
            End Get
        End Property

        Public ReadOnly Property S43C_c2Column() As DataColumn
            Get
                Return dcS43C_c2
            End Get
        End Property

        Public ReadOnly Property S43D_c1Column() As DataColumn
            Get
                Return dcS43D_c1
            End Get
        End Property

        Public ReadOnly Property S43D_c2Column() As DataColumn
            Get
                Return dcS43D_c2
            End Get
        End Property

        Public ReadOnly Property S43E_c1Column() As DataColumn
            Get
                Return dcS43E_c1
            End Get
        End Property

        Public ReadOnly Property S43E_c2Column() As DataColumn
            Get
                Return dcS43E_c2
            End Get
        End Property

        Public ReadOnly Property S43F_c1Column() As DataColumn
            Get
                Return dcS43F_c1
            End Get
        End Property

        Public ReadOnly Property S43F_c2Column() As DataColumn
            Get
                Return dcS43F_c2
            End Get
        End Property

        Public ReadOnly Property S44PerdLimit_SIIQColumn() As DataColumn
            Get
                Return dcS44PerdLimit_SIIQ
            End Get
        End Property

        Public ReadOnly Property S44PerdLimit_IresColumn() As DataColumn
            Get
                Return dcS44PerdLimit_Ires
            End Get
        End Property

        Public ReadOnly Property S44PerdLimit_MaggColumn() As DataColumn
            Get
                Return dcS44PerdLimit_Magg
            End Get
        End Property

        Public ReadOnly Property S44PerdLimit_AddIresColumn() As DataColumn
            Get
                Return dcS44PerdLimit_AddIres
            End Get
        End Property

        Public ReadOnly Property S44PerdLimitB_SIIQColumn() As DataColumn
            Get
                Return dcS44PerdLimitB_SIIQ
            End Get
        End Property

        Public ReadOnly Property S44PerdLimitB_IresColumn() As DataColumn
            Get
                Return dcS44PerdLimitB_Ires
            End Get
        End Property

        Public ReadOnly Property S44PerdLimitB_MaggColumn() As DataColumn
            Get
                Return dcS44PerdLimitB_Magg
            End Get
        End Property

        Public ReadOnly Property S44PerdLimitB_AddIreColumn() As DataColumn
            Get
                Return dcS44PerdLimitB_AddIre
            End Get
        End Property

        Public ReadOnly Property S45PerdPiena_SIIQColumn() As DataColumn
            Get
                Return dcS45PerdPiena_SIIQ
            End Get
        End Property

        Public ReadOnly Property S45PerdPiena_IresColumn() As DataColumn
            Get
                Return dcS45PerdPiena_Ires
            End Get
        End Property

        Public ReadOnly Property S45PerdPiena_MaggColumn() As DataColumn
            Get
                Return dcS45PerdPiena_Magg
            End Get
        End Property

        Public ReadOnly Property S45PerdPiena_AddIresColumn() As DataColumn
            Get
                Return dcS45PerdPiena_AddIres
            End Get
        End Property

        Public ReadOnly Property S45PerdPienaB_SIIQColumn() As DataColumn
            Get
                Return dcS45PerdPienaB_SIIQ
            End Get
        End Property

        Public ReadOnly Property S45PerdPienaB_IresColumn() As DataColumn
            Get
                Return dcS45PerdPienaB_Ires
            End Get
        End Property

        Public ReadOnly Property S45PerdPienaB_MaggColumn() As DataColumn
            Get
                Return dcS45PerdPienaB_Magg
            End Get
        End Property

        Public ReadOnly Property S45PerdPienaB_AddIreColumn() As DataColumn
            Get
                Return dcS45PerdPienaB_AddIre
            End Get
        End Property

        Public ReadOnly Property S45CessioneColumn() As DataColumn
            Get
                Return dcS45Cessione
            End Get
        End Property

        Public ReadOnly Property S45CodFis1Column() As DataColumn
            Get
                Return dcS45CodFis1
            End Get
        End Property

        Public ReadOnly Property S45CodFis2Column() As DataColumn
            Get
                Return dcS45CodFis2
            End Get
        End Property

        Public ReadOnly Property S45CodFis3Column() As DataColumn
            Get
                Return dcS45CodFis3
            End Get
        End Property

        Public ReadOnly Property S45CodFis4Column() As DataColumn
            Get
                Return dcS45CodFis4
            End Get
        End Property

        Public ReadOnly Property S45CodFis5Column() As DataColumn
            Get
                Return dcS45CodFis5
            End Get
        End Property

        Public ReadOnly Property S51_c1Column() As DataColumn
            Get
                Return dcS51_c1
            End Get
        End Property

        Public ReadOnly Property S51_c2Column() As DataColumn
            Get
                Return dcS51_c2
            End Get
        End Property

        Public ReadOnly Property S52_c2Column() As DataColumn
            Get
                Return dcS52_c2
            End Get
        End Property

        Public ReadOnly Property S53_c1Column() As DataColumn
            Get
                Return dcS53_c1
            End Get
        End Property

        Public ReadOnly Property S53_c2Column() As DataColumn
            Get
                Return dcS53_c2
            End Get
        End Property

        Public ReadOnly Property S54_c2Column() As DataColumn
            Get
                Return dcS54_c2
            End Get
        End Property

        Public ReadOnly Property S64CR_AmmCompC1Column() As DataColumn
            Get
                Return dcS64CR_AmmCompC1
            End Get
        End Property

        Public ReadOnly Property S64CR_AmmCompC2Column() As DataColumn
            Get
                Return dcS64CR_AmmCompC2
            End Get
        End Property

        Public ReadOnly Property S65CR_PerditeC1Column() As DataColumn
            Get
                Return dcS65CR_PerditeC1
            End Get
        End Property

        Public ReadOnly Property S65CR_PerditeC2Column() As DataColumn
            Get
                Return dcS65CR_PerditeC2
            End Get
        End Property

        Public ReadOnly Property S66CR_DifferC2Column() As DataColumn
            Get
                Return dcS66CR_DifferC2
            End Get
        End Property

        Public ReadOnly Property S67CR_SvalC1Column() As DataColumn
            Get
                Return dcS67CR_SvalC1
            End Get
        End Property

        Public ReadOnly Property S67CR_SvalC2Column() As DataColumn
            Get
                Return dcS67CR_SvalC2
            End Get
        End Property

        Public ReadOnly Property S68CR_RisFinC1Column() As DataColumn
            Get
                Return dcS68CR_RisFinC1
            End Get
        End Property

        Public ReadOnly Property S68CR_RisFinC2Column() As DataColumn
            Get
                Return dcS68CR_RisFinC2
            End Get
        End Property

        Public ReadOnly Property S69CR_ValoreC1Column() As DataColumn
            Get
                Return dcS69CR_ValoreC1
            End Get
        End Property

        Public ReadOnly Property S69CR_ValoreC2Column() As DataColumn
            Get
                Return dcS69CR_ValoreC2
            End Get
        End Property

        Public ReadOnly Property S70c1Column() As DataColumn
            Get
                Return dcS70c1
            End Get
        End Property

        Public ReadOnly Property S70c2Column() As DataColumn
            Get
                Return dcS70c2
            End Get
        End Property

        Public ReadOnly Property S70c3Column() As DataColumn
            Get
                Return dcS70c3
            End Get
        End Property

        Public ReadOnly Property S70c4Column() As DataColumn
            Get
                Return dcS70c4
            End Get
        End Property

        Public ReadOnly Property S70c5Column() As DataColumn
            Get
                Return dcS70c5
            End Get
        End Property

        Public ReadOnly Property S70c6Column() As DataColumn
            Get
                Return dcS70c6
            End Get
        End Property

        Public ReadOnly Property S71c1Column() As DataColumn
            Get
                Return dcS71c1
            End Get
        End Property

        Public ReadOnly Property S71c2Column() As DataColumn
            Get
                Return dcS71c2
            End Get
        End Property

        Public ReadOnly Property S71c3Column() As DataColumn
            Get
                Return dcS71c3
            End Get
        End Property

        Public ReadOnly Property S71c4Column() As DataColumn
            Get
                Return dcS71c4
            End Get
        End Property

        Public ReadOnly Property S71c5Column() As DataColumn
            Get
                Return dcS71c5
            End Get
        End Property

        Public ReadOnly Property S71c6Column() As DataColumn
            Get
                Return dcS71c6
            End Get
        End Property

        Public ReadOnly Property S72c1Column() As DataColumn
            Get
                Return dcS72c1
            End Get
        End Property

        Public ReadOnly Property S72c2Column() As DataColumn
            Get
                Return dcS72c2
            End Get
        End Property

        Public ReadOnly Property S72c3Column() As DataColumn
            Get
                Return dcS72c3
            End Get
        End Property

        Public ReadOnly Property S72c4Column() As DataColumn
            Get
                Return dcS72c4
            End Get
        End Property

        Public ReadOnly Property S72c5Column() As DataColumn
            Get
                Return dcS72c5
            End Get
        End Property

        Public ReadOnly Property S72c6Column() As DataColumn
            Get
                Return dcS72c6
            End Get
        End Property

        Public ReadOnly Property S73Column() As DataColumn
            Get
                Return dcS73
            End Get
        End Property

        Public ReadOnly Property S74CodEst1Column() As DataColumn
            Get
                Return dcS74CodEst1
            End Get
        End Property

        Public ReadOnly Property S74CodEst2Column() As DataColumn
            Get
                Return dcS74CodEst2
            End Get
        End Property

        Public ReadOnly Property S74CodEst3Column() As DataColumn
            Get
                Return dcS74CodEst3
            End Get
        End Property

        Public ReadOnly Property S75TraspColumn() As DataColumn
            Get
                Return dcS75Trasp
            End Get
        End Property

        Public ReadOnly Property S75CodFisColumn() As DataColumn
            Get
                Return dcS75CodFis
            End Get
        End Property

        Public ReadOnly Property S75Denom1Column() As DataColumn
            Get
                Return dcS75Denom1
            End Get
        End Property

        Public ReadOnly Property S75SoggNoResColumn() As DataColumn
            Get
                Return dcS75SoggNoRes
            End Get
        End Property

        Public ReadOnly Property S75UtiDistrColumn() As DataColumn
            Get
                Return dcS75UtiDistr
            End Get
        End Property

        Public ReadOnly Property S75R2_SalIniColumn() As DataColumn
            Get
                Return dcS75R2_SalIni
            End Get
        End Property

        Public ReadOnly Property S75R2_ImpApplColumn() As DataColumn
            Get
                Return dcS75R2_ImpAppl
            End Get
        End Property

        Public ReadOnly Property S75R2_Com6Column() As DataColumn
            Get
                Return dcS75R2_Com6
            End Get
        End Property

        Public ReadOnly Property S75R2_Com7Column() As DataColumn
            Get
                Return dcS75R2_Com7
            End Get
        End Property

        Public ReadOnly Property S75R2_SalFinColumn() As DataColumn
            Get
                Return dcS75R2_SalFin
            End Get
        End Property

        Public ReadOnly Property S76TraspColumn() As DataColumn
            Get
                Return dcS76Trasp
            End Get
        End Property

        Public ReadOnly Property S76CodFisColumn() As DataColumn
            Get
                Return dcS76CodFis
            End Get
        End Property

        Public ReadOnly Property S76Denom1Column() As DataColumn
            Get
                Return dcS76Denom1
            End Get
        End Property

        Public ReadOnly Property S76SoggNoResColumn() As DataColumn
            Get
                Return dcS76SoggNoRes
            End Get
        End Property

        Public ReadOnly Property S76UtiDistrColumn() As DataColumn
            Get
                Return dcS76UtiDistr
            End Get
        End Property

        Public ReadOnly Property S76R2_SalIniColumn() As DataColumn
            Get
                Return dcS76R2_SalIni
            End Get
        End Property

        Public ReadOnly Property S76R2_ImpApplColumn() As DataColumn
            Get
                Return dcS76R2_ImpAppl
            End Get
        End Property

        Public ReadOnly Property S76R2_Com6Column() As DataColumn
            Get
                Return dcS76R2_Com6
            End Get
        End Property

        Public ReadOnly Property S76R2_Com7Column() As DataColumn
            Get
                Return dcS76R2_Com7
            End Get
        End Property

        Public ReadOnly Property S76R2_SalFinColumn() As DataColumn
            Get
                Return dcS76R2_SalFin
            End Get
        End Property

        Public ReadOnly Property S77Numc1Column() As DataColumn
            Get
                Return dcS77Numc1
            End Get
        End Property

        Public ReadOnly Property S77Impc2Column() As DataColumn
            Get
                Return dcS77Impc2
            End Get
        End Property

        Public ReadOnly Property S77Numc3Column() As DataColumn
            Get
                Return dcS77Numc3
            End Get
        End Property

        Public ReadOnly Property S77Impc4Column() As DataColumn
            Get
                Return dcS77Impc4
            End Get
        End Property

        Public ReadOnly Property S78Numc1Column() As DataColumn
            Get
                Return dcS78Numc1
            End Get
        End Property

        Public ReadOnly Property S78Impc2Column() As DataColumn
            Get
                Return dcS78Impc2
            End Get
        End Property

        Public ReadOnly Property S78Numc3Column() As DataColumn
            Get
                Return dcS78Numc3
            End Get
        End Property

        Public ReadOnly Property S78Impc4Column() As DataColumn
            Get
                Return dcS78Impc4
            End Get
        End Property

        Public ReadOnly Property S79c1Column() As DataColumn
            Get
                Return dcS79c1
            End Get
        End Property

        Public ReadOnly Property S79c2Column() As DataColumn
            Get
                Return dcS79c2
            End Get
        End Property

        Public ReadOnly Property S79c3Column() As DataColumn
            Get
                Return dcS79c3
            End Get
        End Property

        Public ReadOnly Property S500AnnoColumn() As DataColumn
            Get
                Return dcS500Anno
            End Get
        End Property

        Public ReadOnly Property S500PeriodoColumn() As DataColumn
            Get
                Return dcS500Periodo
            End Get
        End Property

        Public ReadOnly Property S500TotSpesaColumn() As DataColumn
            Get
                Return dcS500TotSpesa
            End Get
        End Property

        Public ReadOnly Property S500SpesaManColumn() As DataColumn
            Get
                Return dcS500SpesaMan
            End Get
        End Property

        Public ReadOnly Property S500DetrazColumn() As DataColumn
            Get
                Return dcS500Detraz
            End Get
        End Property

        Public ReadOnly Property S500RateAnnColumn() As DataColumn
            Get
                Return dcS500RateAnn
            End Get
        End Property

        Public ReadOnly Property S500RataNColumn() As DataColumn
            Get
                Return dcS500RataN
            End Get
        End Property

        Public ReadOnly Property S500ImpRataColumn() As DataColumn
            Get
                Return dcS500ImpRata
            End Get
        End Property

        Public ReadOnly Property S501AnnoColumn() As DataColumn
            Get
                Return dcS501Anno
            End Get
        End Property

        Public ReadOnly Property S501PeriodoColumn() As DataColumn
            Get
                Return dcS501Periodo
            End Get
        End Property

        Public ReadOnly Property S501TotSpesaColumn() As DataColumn
            Get
                Return dcS501TotSpesa
            End Get
        End Property

        Public ReadOnly Property S501SpesaManColumn() As DataColumn
            Get
                Return dcS501SpesaMan
            End Get
        End Property

        Public ReadOnly Property S501DetrazColumn() As DataColumn
            Get
                Return dcS501Detraz
            End Get
        End Property

        Public ReadOnly Property S501RateAnnColumn() As DataColumn
            Get
                Return dcS501RateAnn
            End Get
        End Property

        Public ReadOnly Property S501RataNColumn() As DataColumn
            Get
                Return dcS501RataN
            End Get
        End Property

        Public ReadOnly Property S501ImpRataColumn() As DataColumn
            Get
                Return dcS501ImpRata
            End Get
        End Property

        Public ReadOnly Property S502AnnoColumn() As DataColumn
            Get
                Return dcS502Anno
            End Get
        End Property

        Public ReadOnly Property S502PeriodoColumn() As DataColumn
            Get
                Return dcS502Periodo
            End Get
        End Property

        Public ReadOnly Property S502TotSpesaColumn() As DataColumn
            Get
                Return dcS502TotSpesa
            End Get
        End Property

        Public ReadOnly Property S502SpesaManColumn() As DataColumn
            Get
                Return dcS502SpesaMan
            End Get
        End Property

        Public ReadOnly Property S502DetrazColumn() As DataColumn
            Get
                Return dcS502Detraz
            End Get
        End Property

        Public ReadOnly Property S502RateAnnColumn() As DataColumn
            Get
                Return dcS502RateAnn
            End Get
        End Property

        Public ReadOnly Property S502RataNColumn() As DataColumn
            Get
                Return dcS502RataN
            End Get
        End Property

        Public ReadOnly Property S502ImpRataColumn() As DataColumn
            Get
                Return dcS502ImpRata
            End Get
        End Property

        Public ReadOnly Property S503AnnoColumn() As DataColumn
            Get
                Return dcS503Anno
            End Get
        End Property

        Public ReadOnly Property S503PeriodoColumn() As DataColumn
            Get
                Return dcS503Periodo
            End Get
        End Property

        Public ReadOnly Property S503TotSpesaColumn() As DataColumn
            Get
                Return dcS503TotSpesa
            End Get
        End Property

        Public ReadOnly Property S503SpesaManColumn() As DataColumn
            Get
                Return dcS503SpesaMan
            End Get
        End Property

    End Class

End Class
