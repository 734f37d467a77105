Partial Public Class ds760_Obbligatori
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_032DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Global.System.Collections.IEnumerable
        
        Public ReadOnly Property Q23CE_DebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ23CE_Deb
            End Get
        End Property
        
        Public ReadOnly Property Q23CE_RimbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ23CE_Rimb
            End Get
        End Property
        
        Public ReadOnly Property Q23CE_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ23CE_Comp
            End Get
        End Property
        
        Public ReadOnly Property Q23CE_EccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ23CE_Ecc
            End Get
        End Property
        
        Public ReadOnly Property Q25OE_DebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ25OE_Deb
            End Get
        End Property
        
        Public ReadOnly Property Q25OE_RimbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ25OE_Rimb
            End Get
        End Property
        
        Public ReadOnly Property Filler03Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller03
            End Get
        End Property
        
        Public ReadOnly Property Q25OE_EccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ25OE_Ecc
            End Get
        End Property
        
        Public ReadOnly Property Q25RE_DebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ25RE_Deb
            End Get
        End Property
        
        Public ReadOnly Property Q25RE_RimbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ25RE_Rimb
            End Get
        End Property
        
        Public ReadOnly Property Filler04Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller04
            End Get
        End Property
        
        Public ReadOnly Property Q25RE_EccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ25RE_Ecc
            End Get
        End Property
        
        Public ReadOnly Property Q15E_DebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ15E_Deb
            End Get
        End Property
        
        Public ReadOnly Property Q15E_RimbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ15E_Rimb
            End Get
        End Property
        
        Public ReadOnly Property Q15E_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ15E_Comp
            End Get
        End Property
        
        Public ReadOnly Property Q15E_EccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ15E_Ecc
            End Get
        End Property
        
        Public ReadOnly Property I_DebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_Deb
            End Get
        End Property
        
        Public ReadOnly Property I_CredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_Cred
            End Get
        End Property
        
        Public ReadOnly Property I_RimbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_Rimb
            End Get
        End Property
        
        Public ReadOnly Property I_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_Comp
            End Get
        End Property
        
        Public ReadOnly Property I_SaldoVersatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_SaldoVersato
            End Get
        End Property
        
        Public ReadOnly Property I_EccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_Ecc
            End Get
        End Property
        
        Public ReadOnly Property IVAFEE_DebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIVAFEE_Deb
            End Get
        End Property
        
        Public ReadOnly Property IVAFEE_CredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIVAFEE_Cred
            End Get
        End Property
        
        Public ReadOnly Property IVAFEE_RimbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIVAFEE_Rimb
            End Get
        End Property
        
        Public ReadOnly Property IVAFEE_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIVAFEE_Comp
            End Get
        End Property
        
        Public ReadOnly Property IVAFEE_EccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIVAFEE_Ecc
            End Get
        End Property
        
        Public ReadOnly Property IVIEE_DebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIVIEE_Deb
            End Get
        End Property
        
        Public ReadOnly Property IVIEE_CredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIVIEE_Cred
            End Get
        End Property
        
        Public ReadOnly Property IVIEE_RimbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIVIEE_Rimb
            End Get
        End Property
        
        Public ReadOnly Property IVIEE_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIVIEE_Comp
            End Get
        End Property
        
        Public ReadOnly Property IVIEE_EccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIVIEE_Ecc
            End Get
        End Property
        
        Public ReadOnly Property T2S_DebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT2S_Deb
            End Get
        End Property
        
        Public ReadOnly Property T2S_RimbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT2S_Rimb
            End Get
        End Property
        
        Public ReadOnly Property T2S_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT2S_Comp
            End Get
        End Property
        
        Public ReadOnly Property T2S_EccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT2S_Ecc
            End Get
        End Property
        
        Public ReadOnly Property T2S_CredTraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT2S_CredTra
            End Get
        End Property
        
        Public ReadOnly Property T2S_CredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT2S_Cred
            End Get
        End Property
        
        Public ReadOnly Property T2S_DIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT2S_DI
            End Get
        End Property
        
        Public ReadOnly Property T2S_ImpDebitoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT2S_ImpDebito
            End Get
        End Property
        
        Public ReadOnly Property T2SB_DebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT2SB_Deb
            End Get
        End Property
        
        Public ReadOnly Property T2SB_RimbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT2SB_Rimb
            End Get
        End Property
        
        Public ReadOnly Property T2SB_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT2SB_Comp
            End Get
        End Property
        
        Public ReadOnly Property T2SB_EccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT2SB_Ecc
            End Get
        End Property
        
        Public ReadOnly Property T2SB_CredTraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT2SB_CredTra
            End Get
        End Property
        
        Public ReadOnly Property T2SB_CredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT2SB_Cred
            End Get
        End Property
        
        Public ReadOnly Property T7_DebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT7_Deb
            End Get
        End Property
        
        Public ReadOnly Property T7_RimbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT7_Rimb
            End Get
        End Property
        
        Public ReadOnly Property T7_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT7_Comp
            End Get
        End Property
        
        Public ReadOnly Property T7_EccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT7_Ecc
            End Get
        End Property
        
        Public ReadOnly Property T7_CredTraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT7_CredTra
            End Get
        End Property
        
        Public ReadOnly Property T8_DebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT8_Deb
            End Get
        End Property
        
        Public ReadOnly Property T8_RimbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT8_Rimb
            End Get
        End Property
        
        Public ReadOnly Property T8_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT8_Comp
            End Get
        End Property
        
        Public ReadOnly Property T8_EccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT8_Ecc
            End Get
        End Property
        
        Public ReadOnly Property T8_CredTraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT8_CredTra
            End Get
        End Property
        
        Public ReadOnly Property SezII_EccCreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSezII_EccCre
            End Get
        End Property
        
        Public ReadOnly Property SezII_RimbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSezII_Rimb
            End Get
        End Property
        
        Public ReadOnly Property UtiCreIrpegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcUtiCreIrpeg
            End Get
        End Property
        
        Public ReadOnly Property UtiCreMaggIresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcUtiCreMaggIres
            End Get
        End Property
        
        Public ReadOnly Property UtiCreAltri1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcUtiCreAltri1
            End Get
        End Property
        
        Public ReadOnly Property UtiCreAltri3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcUtiCreAltri3
            End Get
        End Property
        
        Public ReadOnly Property CrTasSepUtiDimFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCrTasSepUtiDimFlag
            End Get
        End Property
        
        Public ReadOnly Property CrBancheUtiDimFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCrBancheUtiDimFlag
            End Get
        End Property
        
        Public ReadOnly Property CrAdIdroUtiDimFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCrAdIdroUtiDimFlag
            End Get
        End Property
        
        Public ReadOnly Property CrTaxEtiUtiDimFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCrTaxEtiUtiDimFlag
            End Get
        End Property
        
        Public ReadOnly Property RipTributiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRipTributi
            End Get
        End Property
        
        Public ReadOnly Property TotCreF24Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotCreF24
            End Get
        End Property
        
        Public ReadOnly Property TotCreIrapColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotCreIrap
            End Get
        End Property
        
        Public ReadOnly Property TotCreCNMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotCreCNM
            End Get
        End Property
        
        Public ReadOnly Property TotCreCompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotCreComp
            End Get
        End Property
        
        Public ReadOnly Property ImpSosRidEsPrecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosRidEsPrec
            End Get
        End Property
        
        Public ReadOnly Property ImpSosRidEsCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosRidEsCorr
            End Get
        End Property
        
        Public ReadOnly Property ImpSosRidRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosRidRate
            End Get
        End Property
        
        Public ReadOnly Property UtiDichColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcUtiDich
            End Get
        End Property
        
        Public ReadOnly Property SalIrpegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSalIrpeg
            End Get
        End Property
        
        Public ReadOnly Property SalIrapColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSalIrap
            End Get
        End Property
        
        Public ReadOnly Property Ac1IrpegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAc1Irpeg
            End Get
        End Property
        
        Public ReadOnly Property Ac1IrapColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAc1Irap
            End Get
        End Property
        
        Public ReadOnly Property ImpSosAgrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosAgr
            End Get
        End Property
        
        Public ReadOnly Property EccVersTSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEccVersTS
            End Get
        End Property
        
        Public ReadOnly Property EccAgrRUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEccAgrRU
            End Get
        End Property
        
        Public ReadOnly Property ImpSosQ8Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosQ8
            End Get
        End Property
        
        Public ReadOnly Property ImpSosQ9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosQ9
            End Get
        End Property
        
        Public ReadOnly Property ImpSosQ14Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosQ14
            End Get
        End Property
        
        Public ReadOnly Property ImpSosIASColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosIAS
            End Get
        End Property
        
        Public ReadOnly Property ImpSosQ19Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosQ19
            End Get
        End Property
        
        Public ReadOnly Property ImpSosQ19_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosQ19_Ires
            End Get
        End Property
        
        Public ReadOnly Property ImpSosQ20Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosQ20
            End Get
        End Property
        
        Public ReadOnly Property ImpSosQ24Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosQ24
            End Get
        End Property
        
        Public ReadOnly Property ImpSosQ25c4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosQ25c4
            End Get
        End Property
        
        Public ReadOnly Property ImpSosQ25c6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosQ25c6
            End Get
        End Property
        
        Public ReadOnly Property ImpSosQ28Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosQ28
            End Get
        End Property
        
        Public ReadOnly Property ImpSosQ37Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosQ37
            End Get
        End Property
        
        Public ReadOnly Property ImpSosQ38c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosQ38c2
            End Get
        End Property
        
        Public ReadOnly Property ImpSosQ42Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosQ42
            End Get
        End Property
        
        Public ReadOnly Property ImpSosQ49SaldoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosQ49Saldo
            End Get
        End Property
        
        Public ReadOnly Property ImpSosQ49IAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosQ49IAcc
            End Get
        End Property
        
        Public ReadOnly Property ImpSosQ52Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosQ52
            End Get
        End Property
        
        Public ReadOnly Property ImpSosQ53Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosQ53
            End Get
        End Property
        
        Public ReadOnly Property ImpSosQ58IRataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosQ58IRata
            End Get
        End Property
        
        Public ReadOnly Property ImpSosQ60IRataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosQ60IRata
            End Get
        End Property
        
        Public ReadOnly Property ImpSosQ69Cod1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosQ69Cod1
            End Get
        End Property
        
        Public ReadOnly Property ImpSosQ62SaldoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosQ62Saldo
            End Get
        End Property
        
        Public ReadOnly Property ImpSosQ43SaldoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosQ43Saldo
            End Get
        End Property
        
        Public ReadOnly Property ImpSosNoleggioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosNoleggio
            End Get
        End Property
        
        Public ReadOnly Property RiconosciQ92IRataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRiconosciQ92IRata
            End Get
        End Property
        
        Public ReadOnly Property AffrancaQ93IRataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAffrancaQ93IRata
            End Get
        End Property
        
        Public ReadOnly Property ImpSosQ96Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosQ96
            End Get
        End Property
        
        Public ReadOnly Property ImpSosQ97Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosQ97
            End Get
        End Property
        
        Public ReadOnly Property ImpSosQ101c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosQ101c1
            End Get
        End Property
        
        Public ReadOnly Property ImpSosQ101c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosQ101c2
            End Get
        End Property
        
        Public ReadOnly Property ImpSosQ105Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosQ105
            End Get
        End Property
        
        Public ReadOnly Property ImpSosQ106Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosQ106
            End Get
        End Property
        
        Public ReadOnly Property ImpSosT10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosT10
            End Get
        End Property
        
        Public ReadOnly Property ImpSosQ62IAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosQ62IAcc
            End Get
        End Property
        
        Public ReadOnly Property ImpSosQ43IAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosQ43IAcc
            End Get
        End Property
        
        Public ReadOnly Property EccVersVSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEccVersVS
            End Get
        End Property
        
        Public ReadOnly Property ImpSosTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosT
            End Get
        End Property
        
        Public ReadOnly Property ImpSosT29Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosT29
            End Get
        End Property
        
        Public ReadOnly Property ImpSosT39Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosT39
            End Get
        End Property
        
        Public ReadOnly Property ImpSosMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosM
            End Get
        End Property
        
        Public ReadOnly Property ImpSosM4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosM4
            End Get
        End Property
        
        Public ReadOnly Property ImpSosM5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosM5
            End Get
        End Property
        
        Public ReadOnly Property ImpSosMSezIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosMSezII
            End Get
        End Property
        
        Public ReadOnly Property Ac1QuadroMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAc1QuadroM
            End Get
        End Property
        
        Public ReadOnly Property TotAdeguaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotAdegua
            End Get
        End Property
        
        Public ReadOnly Property IvaStudi_EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIvaStudi_E
            End Get
        End Property
        
        Public ReadOnly Property IvaStudi_FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIvaStudi_F
            End Get
        End Property
        
        Public ReadOnly Property IvaStudi_GColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIvaStudi_G
            End Get
        End Property
        
        Public ReadOnly Property TotStudiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotStudi
            End Get
        End Property
        
        Public ReadOnly Property DirCamPrincColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDirCamPrinc
            End Get
        End Property
        
        Public ReadOnly Property DirCamUniLocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDirCamUniLoc
            End Get
        End Property
        
        Public ReadOnly Property DirCamTotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDirCamTot
            End Get
        End Property
        
        Public ReadOnly Property ImpostaRMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpostaRM
            End Get
        End Property
        
        Public ReadOnly Property ImpostaRM_IAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpostaRM_IAcc
            End Get
        End Property
        
        Public ReadOnly Property TotXRata_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotXRata_Ires
            End Get
        End Property
        
        Public ReadOnly Property TotXRata_MaggColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotXRata_Magg
            End Get
        End Property
        
        Public ReadOnly Property TotXRata_AddIResColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotXRata_AddIRes
            End Get
        End Property
        
        Public ReadOnly Property ImpSos18_RT_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos18_RT_3
            End Get
        End Property
        
        Public ReadOnly Property TotSalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotSal
            End Get
        End Property
        
        Public ReadOnly Property TotCreDimIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotCreDimI
            End Get
        End Property
        
        Public ReadOnly Property TotVersIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotVersI
            End Get
        End Property
        
        Public ReadOnly Property Ac2IrpegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAc2Irpeg
            End Get
        End Property
        
        Public ReadOnly Property Ac2IrapColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAc2Irap
            End Get
        End Property
        
        Public ReadOnly Property Ac2QuadroMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAc2QuadroM
            End Get
        End Property
        
        Public ReadOnly Property Ac2Q49Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAc2Q49
            End Get
        End Property
        
        Public ReadOnly Property Ac2MaggIresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAc2MaggIres
            End Get
        End Property
        
        Public ReadOnly Property Ac2AddIresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAc2AddIres
            End Get
        End Property
        
        Public ReadOnly Property TotAccIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotAccII
            End Get
        End Property
        
        Public ReadOnly Property TotCreDimIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotCreDimII
            End Get
        End Property
        
        Public ReadOnly Property TotVersIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotVersII
            End Get
        End Property
        
        Public ReadOnly Property TotVersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotVers
            End Get
        End Property
        
        Public ReadOnly Property TipoCalcAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTipoCalcAcc
            End Get
        End Property
        
        Public ReadOnly Property VerificaAccontiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcVerificaAcconti
            End Get
        End Property
        
        Public ReadOnly Property Ac1_IresDovOldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAc1_IresDovOld
            End Get
        End Property
        
        Public ReadOnly Property Ac1_IresVerOldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAc1_IresVerOld
            End Get
        End Property
        
        Public ReadOnly Property Ac2_IresDovOldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAc2_IresDovOld
            End Get
        End Property
        
        Public ReadOnly Property Ac2_IresVerOldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAc2_IresVerOld
            End Get
        End Property
        
        Public ReadOnly Property Ac1_IrapDovOldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAc1_IrapDovOld
            End Get
        End Property
        
        Public ReadOnly Property Ac1_IrapVerOldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAc1_IrapVerOld
            End Get
        End Property
        
        Public ReadOnly Property Ac2_IrapDovOldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAc2_IrapDovOld
            End Get
        End Property
        
        Public ReadOnly Property Ac2_IrapVerOldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAc2_IrapVerOld
            End Get
        End Property
        
        Public ReadOnly Property Ac1_IresCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAc1_IresCorr
            End Get
        End Property
        
        Public ReadOnly Property Ac2_IresCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAc2_IresCorr
            End Get
        End Property
        
        Public ReadOnly Property Ac1_IrapCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAc1_IrapCorr
            End Get
        End Property
        
        Public ReadOnly Property Ac2_IrapCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAc2_IrapCorr
            End Get
        End Property
        
        Public ReadOnly Property TR3VIRataTot_18Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR3VIRataTot_18
            End Get
        End Property
        
        Public ReadOnly Property TR3VIRataTot_Com_18Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR3VIRataTot_Com_18
            End Get
        End Property
        
        Public ReadOnly Property TR3VIRataTot_Ban_18Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR3VIRataTot_Ban_18
            End Get
        End Property
        
        Public ReadOnly Property TR3VIRataTot_Add_18Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR3VIRataTot_Add_18
            End Get
        End Property
        
        Public ReadOnly Property ImpSos21_Q09_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos21_Q09_3
            End Get
        End Property
        
        Public ReadOnly Property ImpSos21_Q14_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos21_Q14_3
            End Get
        End Property
        
        Public ReadOnly Property ImpSos21_Q19_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos21_Q19_3
            End Get
        End Property
        
        Public ReadOnly Property ImpSos21_Q19_3IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos21_Q19_3Ires
            End Get
        End Property
        
        Public ReadOnly Property ImpSos21_Q24_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos21_Q24_3
            End Get
        End Property
        
        Public ReadOnly Property ImpSos21_Q52_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos21_Q52_3
            End Get
        End Property
        
        Public ReadOnly Property ImpSos21_Q58_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos21_Q58_3
            End Get
        End Property
        
        Public ReadOnly Property ImpSos21_Q60_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos21_Q60_3
            End Get
        End Property
        
        Public ReadOnly Property ImpSos21_Q61_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos21_Q61_3
            End Get
        End Property
        
        Public ReadOnly Property ImpSos21_Q92_3_SupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos21_Q92_3_Sup
            End Get
        End Property
        
        Public ReadOnly Property ImpSos21_Q92_3_InfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos21_Q92_3_Inf
            End Get
        End Property
        
        Public ReadOnly Property ImpSos21_Q102_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos21_Q102_3
            End Get
        End Property
        
        Public ReadOnly Property ImpSos21_Q103_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos21_Q103_3
            End Get
        End Property
        
        Public ReadOnly Property ImpSos21_Q110_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos21_Q110_3
            End Get
        End Property
        
        Public ReadOnly Property ImpSos21_MIII_3_GiuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos21_MIII_3_Giu
            End Get
        End Property
        
        Public ReadOnly Property ImpSos21_MIII_3_NovColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos21_MIII_3_Nov
            End Get
        End Property
        
        Public ReadOnly Property TR3IIIRataTot_21Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR3IIIRataTot_21
            End Get
        End Property
        
        Public ReadOnly Property TR3IIIRataTot_Com_21Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR3IIIRataTot_Com_21
            End Get
        End Property
        
        Public ReadOnly Property TR3IIIRataTot_Ban_21Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR3IIIRataTot_Ban_21
            End Get
        End Property
        
        Public ReadOnly Property TR3IIIRataTot_Add_21Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR3IIIRataTot_Add_21
            End Get
        End Property
        
        Public ReadOnly Property TR3IIIRataTot_Soc_21Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR3IIIRataTot_Soc_21
            End Get
        End Property
        
        Public ReadOnly Property RT105IIIRata_21_GiuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRT105IIIRata_21_Giu
            End Get
        End Property
        
        Public ReadOnly Property RT105IIIRata_21_NovColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRT105IIIRata_21_Nov
            End Get
        End Property
        
        Public ReadOnly Property ImpSos20_Q09_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos20_Q09_4
            End Get
        End Property
        
        Public ReadOnly Property ImpSos20_Q14_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos20_Q14_4
            End Get
        End Property
        
        Public ReadOnly Property ImpSos19_Q09_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos19_Q09_5
            End Get
        End Property
        
        Public ReadOnly Property ImpSos19_Q14_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos19_Q14_5
            End Get
        End Property
        
        Public ReadOnly Property TR3IVRataTot_20Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR3IVRataTot_20
            End Get
        End Property
        
        Public ReadOnly Property TR3VRataTot_19Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR3VRataTot_19
            End Get
        End Property
        
        Public ReadOnly Property TR3VIRataTot_19Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR3VIRataTot_19
            End Get
        End Property
        
        Public ReadOnly Property TR3IVRataTot_Com_20Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR3IVRataTot_Com_20
            End Get
        End Property
        
        Public ReadOnly Property TR3VRataTot_Com_19Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR3VRataTot_Com_19
            End Get
        End Property
        
        Public ReadOnly Property TR3VIRataTot_Com_19Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR3VIRataTot_Com_19
            End Get
        End Property
        
        Public ReadOnly Property TR3IVRataTot_Ban_20Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR3IVRataTot_Ban_20
            End Get
        End Property
        
        Public ReadOnly Property TR3VRataTot_Ban_19Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR3VRataTot_Ban_19
            End Get
        End Property
        
        Public ReadOnly Property TR3VIRataTot_Ban_19Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR3VIRataTot_Ban_19
            End Get
        End Property
        
        Public ReadOnly Property TR3IVRataTot_Add_20Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR3IVRataTot_Add_20
            End Get
        End Property
        
        Public ReadOnly Property TR3VRataTot_Add_19Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR3VRataTot_Add_19
            End Get
        End Property
        
        Public ReadOnly Property TR3VIRataTot_Add_19Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR3VIRataTot_Add_19
            End Get
        End Property
        
        Public ReadOnly Property TR3IVRataTot_Con_20Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR3IVRataTot_Con_20
            End Get
        End Property
        
        Public ReadOnly Property ImpSos20_Q09_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos20_Q09_5
            End Get
        End Property
        
        Public ReadOnly Property ImpSos20_Q14_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos20_Q14_5
            End Get
        End Property
        
        Public ReadOnly Property ImpSos20_Q92Sup_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos20_Q92Sup_5
            End Get
        End Property
        
        Public ReadOnly Property ImpSos20_Q92Sup_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos20_Q92Sup_6
            End Get
        End Property
        
        Public ReadOnly Property ImpSos20_Q93Sup_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos20_Q93Sup_5
            End Get
        End Property
        
        Public ReadOnly Property ImpSos20_Q93Sup_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos20_Q93Sup_6
            End Get
        End Property
        
        Public ReadOnly Property TR3VRataTot_20Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR3VRataTot_20
            End Get
        End Property
        
        Public ReadOnly Property TR3VRataTot_Com_20Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR3VRataTot_Com_20
            End Get
        End Property
        
        Public ReadOnly Property TR3VRataTot_InF_20Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR3VRataTot_InF_20
            End Get
        End Property
        
        Public ReadOnly Property TR3VRataTot_SoF_20Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR3VRataTot_SoF_20
            End Get
        End Property
        
        Public ReadOnly Property TR3VRataTot_Add_20Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR3VRataTot_Add_20
            End Get
        End Property
        
        Public ReadOnly Property ImpSos21_Q09_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos21_Q09_4
            End Get
        End Property
        
        Public ReadOnly Property ImpSos21_Q09_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos21_Q09_5
            End Get
        End Property
        
        Public ReadOnly Property ImpSos21_Q14_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos21_Q14_4
            End Get
        End Property
        
        Public ReadOnly Property ImpSos21_Q14_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos21_Q14_5
            End Get
        End Property
        
        Public ReadOnly Property ImpSos21_Q92Sup_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos21_Q92Sup_4
            End Get
        End Property
        
        Public ReadOnly Property ImpSos21_Q92Sup_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos21_Q92Sup_5
            End Get
        End Property
        
        Public ReadOnly Property ImpSos21_Q92Sup_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos21_Q92Sup_6
            End Get
        End Property
        
        Public ReadOnly Property ImpSos21_Q93Sup_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos21_Q93Sup_4
            End Get
        End Property
        
        Public ReadOnly Property ImpSos21_Q93Sup_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos21_Q93Sup_5
            End Get
        End Property
        
        Public ReadOnly Property ImpSos21_Q93Sup_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos21_Q93Sup_6
            End Get
        End Property
        
        Public ReadOnly Property Q110IVRata_21Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ110IVRata_21
            End Get
        End Property
        
        Public ReadOnly Property Q110VRata_21Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ110VRata_21
            End Get
        End Property
        
        Public ReadOnly Property Q110VIRata_21Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ110VIRata_21
            End Get
        End Property
        
        Public ReadOnly Property TR3IVRataTot_21Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR3IVRataTot_21
            End Get
        End Property
        
        Public ReadOnly Property TR3VRataTot_21Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR3VRataTot_21
            End Get
        End Property
        
        Public ReadOnly Property TR3IVRataTot_Com_21Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR3IVRataTot_Com_21
            End Get
        End Property
        
        Public ReadOnly Property TR3VRataTot_Com_21Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR3VRataTot_Com_21
            End Get
        End Property
        
        Public ReadOnly Property TR3IVRataTot_InF_21Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR3IVRataTot_InF_21
            End Get
        End Property
        
        Public ReadOnly Property TR3VRataTot_InF_21Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR3VRataTot_InF_21
            End Get
        End Property
        
        Public ReadOnly Property TR3IVRataTot_SoF_21Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR3IVRataTot_SoF_21
            End Get
        End Property
        
        Public ReadOnly Property TR3VRataTot_SoF_21Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR3VRataTot_SoF_21
            End Get
        End Property
        
        Public ReadOnly Property TR3IVRataTot_Add_21Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR3IVRataTot_Add_21
            End Get
        End Property
        
        Public ReadOnly Property TR3VRataTot_Add_21Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR3VRataTot_Add_21
            End Get
        End Property
        
        Public ReadOnly Property ImpSos22_Q09_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos22_Q09_3
            End Get
        End Property
        
        Public ReadOnly Property ImpSos22_Q09_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos22_Q09_4
            End Get
        End Property
        
    End Class
    
End Class
