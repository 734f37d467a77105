Partial Public Class dsTraIMP_Anagrafica
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _IMP_088DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property

        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property

        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property

        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property

        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return Me.dcChiavePadre
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property Var_DataColumn() As DataColumn
            Get
                Return Me.dcVar_Data
            End Get
        End Property

        Public ReadOnly Property Var_OraColumn() As DataColumn
            Get
                Return Me.dcVar_Ora
            End Get
        End Property

        Public ReadOnly Property Var_SiglaOpColumn() As DataColumn
            Get
                Return Me.dcVar_SiglaOp
            End Get
        End Property

        Public ReadOnly Property DatCtrlColumn() As DataColumn
            Get
                Return Me.dcDatCtrl
            End Get
        End Property

        Public ReadOnly Property OraCtrlColumn() As DataColumn
            Get
                Return Me.dcOraCtrl
            End Get
        End Property

        Public ReadOnly Property SiglaOpCtrlColumn() As DataColumn
            Get
                Return Me.dcSiglaOpCtrl
            End Get
        End Property

        Public ReadOnly Property PronStaColumn() As DataColumn
            Get
                Return Me.dcPronSta
            End Get
        End Property

        Public ReadOnly Property DaCalcolareColumn() As DataColumn
            Get
                Return Me.dcDaCalcolare
            End Get
        End Property

        Public ReadOnly Property R_PlusPatrColumn() As DataColumn
            Get
                Return Me.dcR_PlusPatr
            End Get
        End Property

        Public ReadOnly Property R_LeaseBackColumn() As DataColumn
            Get
                Return Me.dcR_LeaseBack
            End Get
        End Property

        Public ReadOnly Property R_SoprAttColumn() As DataColumn
            Get
                Return Me.dcR_SoprAtt
            End Get
        End Property

        Public ReadOnly Property R_SpeEsColumn() As DataColumn
            Get
                Return Me.dcR_SpeEs
            End Get
        End Property

        Public ReadOnly Property R_SpeStuColumn() As DataColumn
            Get
                Return Me.dcR_SpeStu
            End Get
        End Property

        Public ReadOnly Property R_ManutColumn() As DataColumn
            Get
                Return Me.dcR_Manut
            End Get
        End Property

        Public ReadOnly Property R_ContrLibColumn() As DataColumn
            Get
                Return Me.dcR_ContrLib
            End Get
        End Property

        Public ReadOnly Property R_CompAmmColumn() As DataColumn
            Get
                Return Me.dcR_CompAmm
            End Get
        End Property

        Public ReadOnly Property R_CompAmmCorrColumn() As DataColumn
            Get
                Return Me.dcR_CompAmmCorr
            End Get
        End Property

        Public ReadOnly Property R_ImpNoPagColumn() As DataColumn
            Get
                Return Me.dcR_ImpNoPag
            End Get
        End Property

        Public ReadOnly Property R_ImpCompFutColumn() As DataColumn
            Get
                Return Me.dcR_ImpCompFut
            End Get
        End Property

        Public ReadOnly Property R_QuiescenzaColumn() As DataColumn
            Get
                Return Me.dcR_Quiescenza
            End Get
        End Property

        Public ReadOnly Property R_CompNegColumn() As DataColumn
            Get
                Return Me.dcR_CompNeg
            End Get
        End Property

        Public ReadOnly Property R_RicGenColumn() As DataColumn
            Get
                Return Me.dcR_RicGen
            End Get
        End Property

        Public ReadOnly Property R_AmmAntColumn() As DataColumn
            Get
                Return Me.dcR_AmmAnt
            End Get
        End Property

        Public ReadOnly Property R_UtPerColumn() As DataColumn
            Get
                Return Me.dcR_UtPer
            End Get
        End Property

        Public ReadOnly Property R_PerdFisColumn() As DataColumn
            Get
                Return Me.dcR_PerdFis
            End Get
        End Property

        Public ReadOnly Property R_RiepFinColumn() As DataColumn
            Get
                Return Me.dcR_RiepFin
            End Get
        End Property

        Public ReadOnly Property R_SocNoOpColumn() As DataColumn
            Get
                Return Me.dcR_SocNoOp
            End Get
        End Property

        Public ReadOnly Property R_RivCivColumn() As DataColumn
            Get
                Return Me.dcR_RivCiv
            End Get
        End Property

        Public ReadOnly Property R_FGColumn() As DataColumn
            Get
                Return Me.dcR_FG
            End Get
        End Property

        Public ReadOnly Property R_IrapUniColumn() As DataColumn
            Get
                Return Me.dcR_IrapUni
            End Get
        End Property

        Public ReadOnly Property R_ACEColumn() As DataColumn
            Get
                Return Me.dcR_ACE
            End Get
        End Property

        Public ReadOnly Property R_AltroRSColumn() As DataColumn
            Get
                Return Me.dcR_AltroRS
            End Get
        End Property

        Public ReadOnly Property C_PlusPatrColumn() As DataColumn
            Get
                Return Me.dcC_PlusPatr
            End Get
        End Property

        Public ReadOnly Property C_LeaseBackColumn() As DataColumn
            Get
                Return Me.dcC_LeaseBack
            End Get
        End Property

        Public ReadOnly Property C_SoprAttColumn() As DataColumn
            Get
                Return Me.dcC_SoprAtt
            End Get
        End Property

        Public ReadOnly Property C_SpeEsColumn() As DataColumn
            Get
                Return Me.dcC_SpeEs
            End Get
        End Property

        Public ReadOnly Property C_SpeStuColumn() As DataColumn
            Get
                Return Me.dcC_SpeStu
            End Get
        End Property

        Public ReadOnly Property C_ManutColumn() As DataColumn
            Get
                Return Me.dcC_Manut
            End Get
        End Property

        Public ReadOnly Property C_ContrLibColumn() As DataColumn
            Get
                Return Me.dcC_ContrLib
            End Get
        End Property

        Public ReadOnly Property C_CompAmmColumn() As DataColumn
            Get
                Return Me.dcC_CompAmm
            End Get
        End Property

        Public ReadOnly Property C_CompAmmCorrColumn() As DataColumn
            Get
                Return Me.dcC_CompAmmCorr
            End Get
        End Property

        Public ReadOnly Property C_ImpNoPagColumn() As DataColumn
            Get
                Return Me.dcC_ImpNoPag
            End Get
        End Property

        Public ReadOnly Property C_ImpCompFutColumn() As DataColumn
            Get
                Return Me.dcC_ImpCompFut
            End Get
        End Property

        Public ReadOnly Property C_QuiescenzaColumn() As DataColumn
            Get
                Return Me.dcC_Quiescenza
            End Get
        End Property

        Public ReadOnly Property C_CompNegColumn() As DataColumn
            Get
                Return Me.dcC_CompNeg
            End Get
        End Property

        Public ReadOnly Property C_RicGenColumn() As DataColumn
            Get
                Return Me.dcC_RicGen
            End Get
        End Property

        Public ReadOnly Property C_AmmAntColumn() As DataColumn
            Get
                Return Me.dcC_AmmAnt
            End Get
        End Property

        Public ReadOnly Property C_UtPerColumn() As DataColumn
            Get
                Return Me.dcC_UtPer
            End Get
        End Property

        Public ReadOnly Property C_PerdFisColumn() As DataColumn
            Get
                Return Me.dcC_PerdFis
            End Get
        End Property

        Public ReadOnly Property C_RiepFinColumn() As DataColumn
            Get
                Return Me.dcC_RiepFin
            End Get
        End Property

        Public ReadOnly Property C_SocNoOpColumn() As DataColumn
            Get
                Return Me.dcC_SocNoOp
            End Get
        End Property

        Public ReadOnly Property C_RivCivColumn() As DataColumn
            Get
                Return Me.dcC_RivCiv
            End Get
        End Property

        Public ReadOnly Property C_FGColumn() As DataColumn
            Get
                Return Me.dcC_FG
            End Get
        End Property

        Public ReadOnly Property C_IrapUniColumn() As DataColumn
            Get
                Return Me.dcC_IrapUni
            End Get
        End Property

        Public ReadOnly Property C_ACEColumn() As DataColumn
            Get
                Return Me.dcC_ACE
            End Get
        End Property

        Public ReadOnly Property C_AltroRSColumn() As DataColumn
            Get
                Return Me.dcC_AltroRS
            End Get
        End Property

        Public ReadOnly Property TipoStampaColumn() As DataColumn
            Get
                Return Me.dcTipoStampa
            End Get
        End Property

        Public ReadOnly Property DisplayStColumn() As DataColumn
            Get
                Return Me.dcDisplaySt
            End Get
        End Property

        Public ReadOnly Property MessaggiColumn() As DataColumn
            Get
                Return Me.dcMessaggi
            End Get
        End Property

        Public ReadOnly Property EseguiMesColumn() As DataColumn
            Get
                Return Me.dcEseguiMes
            End Get
        End Property

        Public ReadOnly Property CodTabRacc_IresColumn() As DataColumn
            Get
                Return Me.dcCodTabRacc_Ires
            End Get
        End Property

        Public ReadOnly Property CodTabRacc_IrapColumn() As DataColumn
            Get
                Return Me.dcCodTabRacc_Irap
            End Get
        End Property

        Public ReadOnly Property BlackOutColumn() As DataColumn
            Get
                Return Me.dcBlackOut
            End Get
        End Property

        Public ReadOnly Property ChkLst_ExpSc1NYesColumn() As DataColumn
            Get
                Return Me.dcChkLst_ExpSc1NYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_ExpSc1NNoColumn() As DataColumn
            Get
                Return Me.dcChkLst_ExpSc1NNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_ExpSc1NUnNecColumn() As DataColumn
            Get
                Return Me.dcChkLst_ExpSc1NUnNec
            End Get
        End Property

        Public ReadOnly Property Var_DataExpSc1NColumn() As DataColumn
            Get
                Return Me.dcVar_DataExpSc1N
            End Get
        End Property

        Public ReadOnly Property Var_OraExpSc1NColumn() As DataColumn
            Get
                Return Me.dcVar_OraExpSc1N
            End Get
        End Property

        Public ReadOnly Property ChkLst_OpzFroYesColumn() As DataColumn
            Get
                Return Me.dcChkLst_OpzFroYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_OpzFroNoColumn() As DataColumn
            Get
                Return Me.dcChkLst_OpzFroNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_OpzFroUnNecColumn() As DataColumn
            Get
                Return Me.dcChkLst_OpzFroUnNec
            End Get
        End Property

        Public ReadOnly Property ChkLst_SocNoOpYesColumn() As DataColumn
            Get
                Return Me.dcChkLst_SocNoOpYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_SocNoOpNoColumn() As DataColumn
            Get
                Return Me.dcChkLst_SocNoOpNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_SocNoOpUnNecColumn() As DataColumn
            Get
                Return Me.dcChkLst_SocNoOpUnNec
            End Get
        End Property

        Public ReadOnly Property ChkLst_IntPassYesColumn() As DataColumn
            Get
                Return Me.dcChkLst_IntPassYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_IntPassNoColumn() As DataColumn
            Get
                Return Me.dcChkLst_IntPassNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_IntPassUnNecColumn() As DataColumn
            Get
                Return Me.dcChkLst_IntPassUnNec
            End Get
        End Property

        Public ReadOnly Property ChkLst_ImpCorrYesColumn() As DataColumn
            Get
                Return Me.dcChkLst_ImpCorrYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_ImpCorrNoColumn() As DataColumn
            Get
                Return Me.dcChkLst_ImpCorrNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_ImpCorrUnNecColumn() As DataColumn
            Get
                Return Me.dcChkLst_ImpCorrUnNec
            End Get
        End Property

        Public ReadOnly Property ChkLst_PerditeYesColumn() As DataColumn
            Get
                Return Me.dcChkLst_PerditeYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_PerditeNoColumn() As DataColumn
            Get
                Return Me.dcChkLst_PerditeNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_PerditeUnNecColumn() As DataColumn
            Get
                Return Me.dcChkLst_PerditeUnNec
            End Get
        End Property

        Public ReadOnly Property ChkLst_SimIrapYesColumn() As DataColumn
            Get
                Return Me.dcChkLst_SimIrapYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_SimIrapNoColumn() As DataColumn
            Get
                Return Me.dcChkLst_SimIrapNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_SimIrapUnNecColumn() As DataColumn
            Get
                Return Me.dcChkLst_SimIrapUnNec
            End Get
        End Property

        Public ReadOnly Property ChkLst_DebCreVYesColumn() As DataColumn
            Get
                Return Me.dcChkLst_DebCreVYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_DebCreVNoColumn() As DataColumn
            Get
                Return Me.dcChkLst_DebCreVNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_DebCreVUnNecColumn() As DataColumn
            Get
                Return Me.dcChkLst_DebCreVUnNec
            End Get
        End Property

        Public ReadOnly Property ChkLst_VerQuaVYesColumn() As DataColumn
            Get
                Return Me.dcChkLst_VerQuaVYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_VerQuaVNoColumn() As DataColumn
            Get
                Return Me.dcChkLst_VerQuaVNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_VerQuaVUnNecColumn() As DataColumn
            Get
                Return Me.dcChkLst_VerQuaVUnNec
            End Get
        End Property

        Public ReadOnly Property ChkLst_ConvYesColumn() As DataColumn
            Get
                Return Me.dcChkLst_ConvYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_ConvNoColumn() As DataColumn
            Get
                Return Me.dcChkLst_ConvNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_ConvUnNecColumn() As DataColumn
            Get
                Return Me.dcChkLst_ConvUnNec
            End Get
        End Property

        Public ReadOnly Property DatVarConvColumn() As DataColumn
            Get
                Return Me.dcDatVarConv
            End Get
        End Property

        Public ReadOnly Property OraVarConvColumn() As DataColumn
            Get
                Return Me.dcOraVarConv
            End Get
        End Property

        Public ReadOnly Property ChkLst_AnagYesColumn() As DataColumn
            Get
                Return Me.dcChkLst_AnagYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_AnagNoColumn() As DataColumn
            Get
                Return Me.dcChkLst_AnagNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_AnagUnNecColumn() As DataColumn
            Get
                Return Me.dcChkLst_AnagUnNec
            End Get
        End Property

        Public ReadOnly Property DatVarOmnColumn() As DataColumn
            Get
                Return Me.dcDatVarOmn
            End Get
        End Property

        Public ReadOnly Property OraVarOmnColumn() As DataColumn
            Get
                Return Me.dcOraVarOmn
            End Get
        End Property

        Public ReadOnly Property ChkLst_TraVerYesColumn() As DataColumn
            Get
                Return Me.dcChkLst_TraVerYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_TraVerNoColumn() As DataColumn
            Get
                Return Me.dcChkLst_TraVerNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_TraVerUnNecColumn() As DataColumn
            Get
                Return Me.dcChkLst_TraVerUnNec
            End Get
        End Property

        Public ReadOnly Property Var_DataF24Column() As DataColumn
            Get
                Return Me.dcVar_DataF24
            End Get
        End Property

        Public ReadOnly Property Var_OraF24Column() As DataColumn
            Get
                Return Me.dcVar_OraF24
            End Get
        End Property

        Public ReadOnly Property ChkLst_TraContYesColumn() As DataColumn
            Get
                Return Me.dcChkLst_TraContYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_TraContNoColumn() As DataColumn
            Get
                Return Me.dcChkLst_TraContNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_TraContUnNecColumn() As DataColumn
            Get
                Return Me.dcChkLst_TraContUnNec
            End Get
        End Property

        Public ReadOnly Property Var_DataContabColumn() As DataColumn
            Get
                Return Me.dcVar_DataContab
            End Get
        End Property

        Public ReadOnly Property Var_OraContabColumn() As DataColumn
            Get
                Return Me.dcVar_OraContab
            End Get
        End Property

        Public ReadOnly Property ChkLst_TraPagheYesColumn() As DataColumn
            Get
                Return Me.dcChkLst_TraPagheYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_TraPagheNoColumn() As DataColumn
            Get
                Return Me.dcChkLst_TraPagheNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_TraPagheUnNecColumn() As DataColumn
            Get
                Return Me.dcChkLst_TraPagheUnNec
            End Get
        End Property

        Public ReadOnly Property Var_DataPagheColumn() As DataColumn
            Get
                Return Me.dcVar_DataPaghe
            End Get
        End Property

        Public ReadOnly Property Var_OraPagheColumn() As DataColumn
            Get
                Return Me.dcVar_OraPaghe
            End Get
        End Property

        Public ReadOnly Property ChkLst_TraUniYesColumn() As DataColumn
            Get
                Return Me.dcChkLst_TraUniYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_TraUniNoColumn() As DataColumn
            Get
                Return Me.dcChkLst_TraUniNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_TraUniUnNecColumn() As DataColumn
            Get
                Return Me.dcChkLst_TraUniUnNec
            End Get
        End Property

        Public ReadOnly Property Var_DataUnicoColumn() As DataColumn
            Get
                Return Me.dcVar_DataUnico
            End Get
        End Property

        Public ReadOnly Property Var_OraUnicoColumn() As DataColumn
            Get
                Return Me.dcVar_OraUnico
            End Get
        End Property

        Public ReadOnly Property Var_DataIrapColumn() As DataColumn
            Get
                Return Me.dcVar_DataIrap
            End Get
        End Property

        Public ReadOnly Property Var_OraIrapColumn() As DataColumn
            Get
                Return Me.dcVar_OraIrap
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro01CodColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro01Cod
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro01DexColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro01Dex
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro01YesColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro01Yes
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro01NoColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro01No
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro02CodColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro02Cod
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro02DexColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro02Dex
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro02YesColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro02Yes
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro02NoColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro02No
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro03CodColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro03Cod
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro03DexColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro03Dex
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro03YesColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro03Yes
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro03NoColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro03No
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro04CodColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro04Cod
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro04DexColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro04Dex
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro04YesColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro04Yes
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro04NoColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro04No
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro05CodColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro05Cod
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro05DexColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro05Dex
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro05YesColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro05Yes
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro05NoColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro05No
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro06CodColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro06Cod
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro06DexColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro06Dex
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro06YesColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro06Yes
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro06NoColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro06No
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro07CodColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro07Cod
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro07DexColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro07Dex
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro07YesColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro07Yes
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro07NoColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro07No
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro08CodColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro08Cod
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro08DexColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro08Dex
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro08YesColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro08Yes
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro08NoColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro08No
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro09CodColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro09Cod
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro09DexColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro09Dex
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro09YesColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro09Yes
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro09NoColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro09No
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro10CodColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro10Cod
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro10DexColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro10Dex
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro10YesColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro10Yes
            End Get
        End Property

        Public ReadOnly Property ChkLst_Altro10NoColumn() As DataColumn
            Get
                Return Me.dcChkLst_Altro10No
            End Get
        End Property

        Public ReadOnly Property TrasfDaF24AvvenutoColumn() As DataColumn
            Get
                Return Me.dcTrasfDaF24Avvenuto
            End Get
        End Property

        Public ReadOnly Property NoTrasfDaF24Column() As DataColumn
            Get
                Return Me.dcNoTrasfDaF24
            End Get
        End Property

        Public ReadOnly Property TRAS_CONVColumn() As DataColumn
            Get
                Return Me.dcTRAS_CONV
            End Get
        End Property

        Public ReadOnly Property TRAS_740Column() As DataColumn
            Get
                Return Me.dcTRAS_740
            End Get
        End Property

        Public ReadOnly Property TRAS_750Column() As DataColumn
            Get
                Return Me.dcTRAS_750
            End Get
        End Property

        Public ReadOnly Property TRAS_760Column() As DataColumn
            Get
                Return Me.dcTRAS_760
            End Get
        End Property

        Public ReadOnly Property TRAS_F24Column() As DataColumn
            Get
                Return Me.dcTRAS_F24
            End Get
        End Property

        Public ReadOnly Property TRAS_BILColumn() As DataColumn
            Get
                Return Me.dcTRAS_BIL
            End Get
        End Property

        Public ReadOnly Property TRAS_IVAColumn() As DataColumn
            Get
                Return Me.dcTRAS_IVA
            End Get
        End Property

        Public ReadOnly Property TRAS_IMPColumn() As DataColumn
            Get
                Return Me.dcTRAS_IMP
            End Get
        End Property

        Public ReadOnly Property TRAS_STSColumn() As DataColumn
            Get
                Return Me.dcTRAS_STS
            End Get
        End Property

        Public ReadOnly Property TRAS_CTBColumn() As DataColumn
            Get
                Return Me.dcTRAS_CTB
            End Get
        End Property

        Public ReadOnly Property TRAS_ANAColumn() As DataColumn
            Get
                Return Me.dcTRAS_ANA
            End Get
        End Property

        Public ReadOnly Property TRAS_IMMColumn() As DataColumn
            Get
                Return Me.dcTRAS_IMM
            End Get
        End Property

        Public ReadOnly Property PeriodoUtDalColumn() As DataColumn
            Get
                Return Me.dcPeriodoUtDal
            End Get
        End Property

        Public ReadOnly Property PeriodoUtAlColumn() As DataColumn
            Get
                Return Me.dcPeriodoUtAl
            End Get
        End Property

        Public ReadOnly Property SoloUnicoColumn() As DataColumn
            Get
                Return Me.dcSoloUnico
            End Get
        End Property

        Public ReadOnly Property C_OldImpostazioniColumn() As DataColumn
            Get
                Return Me.dcC_OldImpostazioni
            End Get
        End Property

        Public ReadOnly Property C_OldAnagraficaColumn() As DataColumn
            Get
                Return Me.dcC_OldAnagrafica
            End Get
        End Property

        Public ReadOnly Property C_OldPlusPatrColumn() As DataColumn
            Get
                Return Me.dcC_OldPlusPatr
            End Get
        End Property

        Public ReadOnly Property C_OldSoprAttColumn() As DataColumn
            Get
                Return Me.dcC_OldSoprAtt
            End Get
        End Property

        Public ReadOnly Property C_OldSpeEsColumn() As DataColumn
            Get
                Return Me.dcC_OldSpeEs
            End Get
        End Property

        Public ReadOnly Property C_OldSpeStuColumn() As DataColumn
            Get
                Return Me.dcC_OldSpeStu
            End Get
        End Property

        Public ReadOnly Property C_OldManutColumn() As DataColumn
            Get
                Return Me.dcC_OldManut
            End Get
        End Property

        Public ReadOnly Property C_OldContrLibColumn() As DataColumn
            Get
                Return Me.dcC_OldContrLib
            End Get
        End Property

        Public ReadOnly Property C_OldCompAmmColumn() As DataColumn
            Get
                Return Me.dcC_OldCompAmm
            End Get
        End Property

        Public ReadOnly Property C_OldCompAmmCorrColumn() As DataColumn
            Get
                Return Me.dcC_OldCompAmmCorr
            End Get
        End Property

        Public ReadOnly Property C_OldImpNoPagColumn() As DataColumn
            Get
                Return Me.dcC_OldImpNoPag
            End Get
        End Property

        Public ReadOnly Property C_OldImpCompFutColumn() As DataColumn
            Get
                Return Me.dcC_OldImpCompFut
            End Get
        End Property

        Public ReadOnly Property C_OldQuiescenzaColumn() As DataColumn
            Get
                Return Me.dcC_OldQuiescenza
            End Get
        End Property

        Public ReadOnly Property C_OldCompNegColumn() As DataColumn
            Get
                Return Me.dcC_OldCompNeg
            End Get
        End Property

        Public ReadOnly Property C_OldLeaseBackColumn() As DataColumn
            Get
                Return Me.dcC_OldLeaseBack
            End Get
        End Property

        Public ReadOnly Property C_OldRicGenColumn() As DataColumn
            Get
                Return Me.dcC_OldRicGen
            End Get
        End Property

        Public ReadOnly Property C_OldUtPerColumn() As DataColumn
            Get
                Return Me.dcC_OldUtPer
            End Get
        End Property

        Public ReadOnly Property C_OldAmmAntColumn() As DataColumn
            Get
                Return Me.dcC_OldAmmAnt
            End Get
        End Property

        Public ReadOnly Property C_OldPerdFisColumn() As DataColumn
            Get
                Return Me.dcC_OldPerdFis
            End Get
        End Property

        Public ReadOnly Property C_OldRivCivColumn() As DataColumn
            Get
                Return Me.dcC_OldRivCiv
            End Get
        End Property

        Public ReadOnly Property C_OldSocNoOpColumn() As DataColumn
            Get
                Return Me.dcC_OldSocNoOp
            End Get
        End Property

        Public ReadOnly Property C_OldIntPassColumn() As DataColumn
            Get
                Return Me.dcC_OldIntPass
            End Get
        End Property

        Public ReadOnly Property C_OldFGColumn() As DataColumn
            Get
                Return Me.dcC_OldFG
            End Get
        End Property

        Public ReadOnly Property C_OldAltroRSColumn() As DataColumn
            Get
                Return Me.dcC_OldAltroRS
            End Get
        End Property

        Public ReadOnly Property C_OldIrapUniColumn() As DataColumn
            Get
                Return Me.dcC_OldIrapUni
            End Get
        End Property

        Public ReadOnly Property C_OldRiepFinColumn() As DataColumn
            Get
                Return Me.dcC_OldRiepFin
            End Get
        End Property

        Public ReadOnly Property NumE_IrapColumn() As DataColumn
            Get
                Return Me.dcNumE_Irap
            End Get
        End Property

        Public ReadOnly Property NumQ_IrapColumn() As DataColumn
            Get
                Return Me.dcNumQ_Irap
            End Get
        End Property

        Public ReadOnly Property NumP_IrapColumn() As DataColumn
            Get
                Return Me.dcNumP_Irap
            End Get
        End Property

        Public ReadOnly Property LasF_OrdColumn() As DataColumn
            Get
                Return Me.dcLasF_Ord
            End Get
        End Property

        Public ReadOnly Property LasK_OrdColumn() As DataColumn
            Get
                Return Me.dcLasK_Ord
            End Get
        End Property

        Public ReadOnly Property LasN_OrdColumn() As DataColumn
            Get
                Return Me.dcLasN_Ord
            End Get
        End Property

        Public ReadOnly Property LasQ_OrdColumn() As DataColumn
            Get
                Return Me.dcLasQ_Ord
            End Get
        End Property

        Public ReadOnly Property LasS_OrdColumn() As DataColumn
            Get
                Return Me.dcLasS_Ord
            End Get
        End Property

        Public ReadOnly Property LasEC_OrdColumn() As DataColumn
            Get
                Return Me.dcLasEC_Ord
            End Get
        End Property

        Public ReadOnly Property LasSC_ICColumn() As DataColumn
            Get
                Return Me.dcLasSC_IC
            End Get
        End Property

        Public ReadOnly Property LasSC_IrapIRColumn() As DataColumn
            Get
                Return Me.dcLasSC_IrapIR
            End Get
        End Property

        Public ReadOnly Property LasSC_IrapISColumn() As DataColumn
            Get
                Return Me.dcLasSC_IrapIS
            End Get
        End Property

        Public ReadOnly Property RiepStpColumn() As DataColumn
            Get
                Return Me.dcRiepStp
            End Get
        End Property

        Public ReadOnly Property UnicoStpColumn() As DataColumn
            Get
                Return Me.dcUnicoStp
            End Get
        End Property

        Public ReadOnly Property LasTR_OrdColumn() As DataColumn
            Get
                Return Me.dcLasTR_Ord
            End Get
        End Property

        Public ReadOnly Property R_TerreniColumn() As DataColumn
            Get
                Return Me.dcR_Terreni
            End Get
        End Property

        Public ReadOnly Property R_FabbricatiColumn() As DataColumn
            Get
                Return Me.dcR_Fabbricati
            End Get
        End Property

        Public ReadOnly Property C_TerreniColumn() As DataColumn
            Get
                Return Me.dcC_Terreni
            End Get
        End Property

        Public ReadOnly Property C_FabbricatiColumn() As DataColumn
            Get
                Return Me.dcC_Fabbricati
            End Get
        End Property

        Public ReadOnly Property C_OldTerreniColumn() As DataColumn
            Get
                Return Me.dcC_OldTerreni
            End Get
        End Property

        Public ReadOnly Property C_OldFabbricatiColumn() As DataColumn
            Get
                Return Me.dcC_OldFabbricati
            End Get
        End Property

        Public ReadOnly Property ChkLst_GetImmoYesColumn() As DataColumn
            Get
                Return Me.dcChkLst_GetImmoYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_GetImmoNoColumn() As DataColumn
            Get
                Return Me.dcChkLst_GetImmoNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_GetImmoUnNecColumn() As DataColumn
            Get
                Return Me.dcChkLst_GetImmoUnNec
            End Get
        End Property

        Public ReadOnly Property NumTerColumn() As DataColumn
            Get
                Return Me.dcNumTer
            End Get
        End Property

        Public ReadOnly Property NumFabColumn() As DataColumn
            Get
                Return Me.dcNumFab
            End Get
        End Property

        Public ReadOnly Property LasAColumn() As DataColumn
            Get
                Return Me.dcLasA
            End Get
        End Property

        Public ReadOnly Property LasBColumn() As DataColumn
            Get
                Return Me.dcLasB
            End Get
        End Property

        Public ReadOnly Property R_QuaTRColumn() As DataColumn
            Get
                Return Me.dcR_QuaTR
            End Get
        End Property

        Public ReadOnly Property R_QuaRKColumn() As DataColumn
            Get
                Return Me.dcR_QuaRK
            End Get
        End Property

        Public ReadOnly Property R_QuaRUColumn() As DataColumn
            Get
                Return Me.dcR_QuaRU
            End Get
        End Property

        Public ReadOnly Property R_QuaCEColumn() As DataColumn
            Get
                Return Me.dcR_QuaCE
            End Get
        End Property

        Public ReadOnly Property R_QuaRHColumn() As DataColumn
            Get
                Return Me.dcR_QuaRH
            End Get
        End Property

        Public ReadOnly Property R_QuaRLColumn() As DataColumn
            Get
                Return Me.dcR_QuaRL
            End Get
        End Property

        Public ReadOnly Property R_QuaRTColumn() As DataColumn
            Get
                Return Me.dcR_QuaRT
            End Get
        End Property

        Public ReadOnly Property R_QuaRJColumn() As DataColumn
            Get
                Return Me.dcR_QuaRJ
            End Get
        End Property

        Public ReadOnly Property C_QuaTRColumn() As DataColumn
            Get
                Return Me.dcC_QuaTR
            End Get
        End Property

    End Class

End Class
