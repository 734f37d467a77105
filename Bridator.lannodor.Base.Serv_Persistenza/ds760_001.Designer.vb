Imports System


Partial Public Class ds760_001
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_001DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        Public ReadOnly Property FLAGColumn() As System.Data.DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property
        
        Public ReadOnly Property DatVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property
        
        Public ReadOnly Property OraVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property
        
        Public ReadOnly Property FlagEditColumn() As System.Data.DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property
        
        Public ReadOnly Property KeyDicColumn() As System.Data.DataColumn
            Get
                Return Me.dcKeyDic
            End Get
        End Property
        
        Public ReadOnly Property KeyRagSocColumn() As System.Data.DataColumn
            Get
                Return Me.dcKeyRagSoc
            End Get
        End Property
        
        Public ReadOnly Property KeyCodFisColumn() As System.Data.DataColumn
            Get
                Return Me.dcKeyCodFis
            End Get
        End Property
        
        Public ReadOnly Property SubInsColumn() As System.Data.DataColumn
            Get
                Return Me.dcSubIns
            End Get
        End Property
        
        Public ReadOnly Property C_CodRegColumn() As System.Data.DataColumn
            Get
                Return Me.dcC_CodReg
            End Get
        End Property
        
        Public ReadOnly Property C_CodProColumn() As System.Data.DataColumn
            Get
                Return Me.dcC_CodPro
            End Get
        End Property
        
        Public ReadOnly Property C_CodComColumn() As System.Data.DataColumn
            Get
                Return Me.dcC_CodCom
            End Get
        End Property
        
        Public ReadOnly Property C_CodZonColumn() As System.Data.DataColumn
            Get
                Return Me.dcC_CodZon
            End Get
        End Property
        
        Public ReadOnly Property KEYCAFColumn() As System.Data.DataColumn
            Get
                Return Me.dcKEYCAF
            End Get
        End Property
        
        Public ReadOnly Property SocEnteColumn() As System.Data.DataColumn
            Get
                Return Me.dcSocEnte
            End Get
        End Property
        
        Public ReadOnly Property SocEnteSavColumn() As System.Data.DataColumn
            Get
                Return Me.dcSocEnteSav
            End Get
        End Property
        
        Public ReadOnly Property EntiPubbliciColumn() As System.Data.DataColumn
            Get
                Return Me.dcEntiPubblici
            End Get
        End Property
        
        Public ReadOnly Property PrgFornColumn() As System.Data.DataColumn
            Get
                Return Me.dcPrgForn
            End Get
        End Property
        
        Public ReadOnly Property ScaFornColumn() As System.Data.DataColumn
            Get
                Return Me.dcScaForn
            End Get
        End Property
        
        Public ReadOnly Property CodAnagColumn() As System.Data.DataColumn
            Get
                Return Me.dcCodAnag
            End Get
        End Property
        
        Public ReadOnly Property KEYCAF_CNMColumn() As System.Data.DataColumn
            Get
                Return Me.dcKEYCAF_CNM
            End Get
        End Property
        
        Public ReadOnly Property PrgForn_CNMColumn() As System.Data.DataColumn
            Get
                Return Me.dcPrgForn_CNM
            End Get
        End Property
        
        Public ReadOnly Property ScaForn_CNMColumn() As System.Data.DataColumn
            Get
                Return Me.dcScaForn_CNM
            End Get
        End Property
        
        Public ReadOnly Property TipoDichColumn() As System.Data.DataColumn
            Get
                Return Me.dcTipoDich
            End Get
        End Property
        
        Public ReadOnly Property TipoDich_CNMColumn() As System.Data.DataColumn
            Get
                Return Me.dcTipoDich_CNM
            End Get
        End Property
        
        Public ReadOnly Property StatoColumn() As System.Data.DataColumn
            Get
                Return Me.dcStato
            End Get
        End Property
        
        Public ReadOnly Property TipoDich_IRAPColumn() As System.Data.DataColumn
            Get
                Return Me.dcTipoDich_IRAP
            End Get
        End Property
        
        Public ReadOnly Property KEYCAF_IRAPColumn() As System.Data.DataColumn
            Get
                Return Me.dcKEYCAF_IRAP
            End Get
        End Property
        
        Public ReadOnly Property PrgForn_IRAPColumn() As System.Data.DataColumn
            Get
                Return Me.dcPrgForn_IRAP
            End Get
        End Property
        
        Public ReadOnly Property PrgTipoDichRedColumn() As System.Data.DataColumn
            Get
                Return Me.dcPrgTipoDichRed
            End Get
        End Property
        
        Public ReadOnly Property ReddIrapColumn() As System.Data.DataColumn
            Get
                Return Me.dcReddIrap
            End Get
        End Property
        
        Public ReadOnly Property PrgTipoDichIrapColumn() As System.Data.DataColumn
            Get
                Return Me.dcPrgTipoDichIrap
            End Get
        End Property
        
        Public ReadOnly Property TipoDichSemp770Column() As System.Data.DataColumn
            Get
                Return Me.dcTipoDichSemp770
            End Get
        End Property
        
        Public ReadOnly Property CorrIntParz770Column() As System.Data.DataColumn
            Get
                Return Me.dcCorrIntParz770
            End Get
        End Property
        
        Public ReadOnly Property IniPerColumn() As System.Data.DataColumn
            Get
                Return Me.dcIniPer
            End Get
        End Property
        
        Public ReadOnly Property FinPerColumn() As System.Data.DataColumn
            Get
                Return Me.dcFinPer
            End Get
        End Property
        
        Public ReadOnly Property SimulazioneColumn() As System.Data.DataColumn
            Get
                Return Me.dcSimulazione
            End Get
        End Property
        
        Public ReadOnly Property PrgTipoDichCNMColumn() As System.Data.DataColumn
            Get
                Return Me.dcPrgTipoDichCNM
            End Get
        End Property
        
        Public ReadOnly Property StatoTelDichColumn() As System.Data.DataColumn
            Get
                Return Me.dcStatoTelDich
            End Get
        End Property
        
        Public ReadOnly Property StatoTelDichIrapColumn() As System.Data.DataColumn
            Get
                Return Me.dcStatoTelDichIrap
            End Get
        End Property
        
        Public ReadOnly Property StatoTelDichCNMColumn() As System.Data.DataColumn
            Get
                Return Me.dcStatoTelDichCNM
            End Get
        End Property
        
        Public ReadOnly Property CodFisColumn() As System.Data.DataColumn
            Get
                Return Me.dcCodFis
            End Get
        End Property
        
        Public ReadOnly Property ParIvaColumn() As System.Data.DataColumn
            Get
                Return Me.dcParIva
            End Get
        End Property
        
        Public ReadOnly Property DatAppBilColumn() As System.Data.DataColumn
            Get
                Return Me.dcDatAppBil
            End Get
        End Property
        
        Public ReadOnly Property DatTermineColumn() As System.Data.DataColumn
            Get
                Return Me.dcDatTermine
            End Get
        End Property
        
        Public ReadOnly Property TelefonoSColumn() As System.Data.DataColumn
            Get
                Return Me.dcTelefonoS
            End Get
        End Property
        
        Public ReadOnly Property FaxColumn() As System.Data.DataColumn
            Get
                Return Me.dcFax
            End Get
        End Property
        
        Public ReadOnly Property Denom1Column() As System.Data.DataColumn
            Get
                Return Me.dcDenom1
            End Get
        End Property
        
        Public ReadOnly Property Denom2Column() As System.Data.DataColumn
            Get
                Return Me.dcDenom2
            End Get
        End Property
        
        Public ReadOnly Property EMailColumn() As System.Data.DataColumn
            Get
                Return Me.dcEMail
            End Get
        End Property
        
        Public ReadOnly Property CodComLegColumn() As System.Data.DataColumn
            Get
                Return Me.dcCodComLeg
            End Get
        End Property
        
        Public ReadOnly Property ComLegColumn() As System.Data.DataColumn
            Get
                Return Me.dcComLeg
            End Get
        End Property
        
        Public ReadOnly Property ProLegColumn() As System.Data.DataColumn
            Get
                Return Me.dcProLeg
            End Get
        End Property
        
        Public ReadOnly Property IndLegColumn() As System.Data.DataColumn
            Get
                Return Me.dcIndLeg
            End Get
        End Property
        
        Public ReadOnly Property CapLegColumn() As System.Data.DataColumn
            Get
                Return Me.dcCapLeg
            End Get
        End Property
        
        Public ReadOnly Property CodComFisColumn() As System.Data.DataColumn
            Get
                Return Me.dcCodComFis
            End Get
        End Property
        
        Public ReadOnly Property ComFisColumn() As System.Data.DataColumn
            Get
                Return Me.dcComFis
            End Get
        End Property
        
        Public ReadOnly Property ProFisColumn() As System.Data.DataColumn
            Get
                Return Me.dcProFis
            End Get
        End Property
        
        Public ReadOnly Property IndFisColumn() As System.Data.DataColumn
            Get
                Return Me.dcIndFis
            End Get
        End Property
        
        Public ReadOnly Property CapFisColumn() As System.Data.DataColumn
            Get
                Return Me.dcCapFis
            End Get
        End Property
        
        Public ReadOnly Property CodReg_IrapColumn() As System.Data.DataColumn
            Get
                Return Me.dcCodReg_Irap
            End Get
        End Property
        
        Public ReadOnly Property NaturaColumn() As System.Data.DataColumn
            Get
                Return Me.dcNatura
            End Get
        End Property
        
        Public ReadOnly Property SituazColumn() As System.Data.DataColumn
            Get
                Return Me.dcSituaz
            End Get
        End Property
        
        Public ReadOnly Property SituazCMColumn() As System.Data.DataColumn
            Get
                Return Me.dcSituazCM
            End Get
        End Property
        
        Public ReadOnly Property FisFusColumn() As System.Data.DataColumn
            Get
                Return Me.dcFisFus
            End Get
        End Property
        
        Public ReadOnly Property EventiEccColumn() As System.Data.DataColumn
            Get
                Return Me.dcEventiEcc
            End Get
        End Property
        
        Public ReadOnly Property EnteAssColumn() As System.Data.DataColumn
            Get
                Return Me.dcEnteAss
            End Get
        End Property
        
        Public ReadOnly Property GrandiContrColumn() As System.Data.DataColumn
            Get
                Return Me.dcGrandiContr
            End Get
        End Property
        
        Public ReadOnly Property CanoneRAIColumn() As System.Data.DataColumn
            Get
                Return Me.dcCanoneRAI
            End Get
        End Property
        
        Public ReadOnly Property OnlusColumn() As System.Data.DataColumn
            Get
                Return Me.dcOnlus
            End Get
        End Property
        
        Public ReadOnly Property CodSetAttColumn() As System.Data.DataColumn
            Get
                Return Me.dcCodSetAtt
            End Get
        End Property
        
        Public ReadOnly Property CodAnaRColumn() As System.Data.DataColumn
            Get
                Return Me.dcCodAnaR
            End Get
        End Property
        
        Public ReadOnly Property DatVarCarRColumn() As System.Data.DataColumn
            Get
                Return Me.dcDatVarCarR
            End Get
        End Property
        
        Public ReadOnly Property OraVarCarRColumn() As System.Data.DataColumn
            Get
                Return Me.dcOraVarCarR
            End Get
        End Property
        
        Public ReadOnly Property DatVarAnaRColumn() As System.Data.DataColumn
            Get
                Return Me.dcDatVarAnaR
            End Get
        End Property
        
        Public ReadOnly Property OraVarAnaRColumn() As System.Data.DataColumn
            Get
                Return Me.dcOraVarAnaR
            End Get
        End Property
        
        Public ReadOnly Property DatCarOldRColumn() As System.Data.DataColumn
            Get
                Return Me.dcDatCarOldR
            End Get
        End Property
        
        Public ReadOnly Property CodFisRColumn() As System.Data.DataColumn
            Get
                Return Me.dcCodFisR
            End Get
        End Property
        
        Public ReadOnly Property CodAnaSocRColumn() As System.Data.DataColumn
            Get
                Return Me.dcCodAnaSocR
            End Get
        End Property
        
        Public ReadOnly Property CodFisSocDic_IRAPColumn() As System.Data.DataColumn
            Get
                Return Me.dcCodFisSocDic_IRAP
            End Get
        End Property
        
        Public ReadOnly Property CognomeRColumn() As System.Data.DataColumn
            Get
                Return Me.dcCognomeR
            End Get
        End Property
        
        Public ReadOnly Property NomeRColumn() As System.Data.DataColumn
            Get
                Return Me.dcNomeR
            End Get
        End Property
        
        Public ReadOnly Property SessoRColumn() As System.Data.DataColumn
            Get
                Return Me.dcSessoR
            End Get
        End Property
        
        Public ReadOnly Property DatNasRColumn() As System.Data.DataColumn
            Get
                Return Me.dcDatNasR
            End Get
        End Property
        
        Public ReadOnly Property CodComNasRColumn() As System.Data.DataColumn
            Get
                Return Me.dcCodComNasR
            End Get
        End Property
        
        Public ReadOnly Property ComNasRColumn() As System.Data.DataColumn
            Get
                Return Me.dcComNasR
            End Get
        End Property
        
        Public ReadOnly Property ProNasRColumn() As System.Data.DataColumn
            Get
                Return Me.dcProNasR
            End Get
        End Property
        
        Public ReadOnly Property CodCarRColumn() As System.Data.DataColumn
            Get
                Return Me.dcCodCarR
            End Get
        End Property
        
        Public ReadOnly Property DatCarRColumn() As System.Data.DataColumn
            Get
                Return Me.dcDatCarR
            End Get
        End Property
        
        Public ReadOnly Property TelefonoRColumn() As System.Data.DataColumn
            Get
                Return Me.dcTelefonoR
            End Get
        End Property
        
        Public ReadOnly Property RifConvColumn() As System.Data.DataColumn
            Get
                Return Me.dcRifConv
            End Get
        End Property
        
        Public ReadOnly Property NonInviareMailColumn() As System.Data.DataColumn
            Get
                Return Me.dcNonInviareMail
            End Get
        End Property
        
        Public ReadOnly Property MailInviataSocColumn() As System.Data.DataColumn
            Get
                Return Me.dcMailInviataSoc
            End Get
        End Property
        
        Public ReadOnly Property MailInviataEntiColumn() As System.Data.DataColumn
            Get
                Return Me.dcMailInviataEnti
            End Get
        End Property
        
        Public ReadOnly Property MailInviataImpTelColumn() As System.Data.DataColumn
            Get
                Return Me.dcMailInviataImpTel
            End Get
        End Property
        
        Public ReadOnly Property NonInviareMailCNMColumn() As System.Data.DataColumn
            Get
                Return Me.dcNonInviareMailCNM
            End Get
        End Property
        
        Public ReadOnly Property MailInviataCNMColumn() As System.Data.DataColumn
            Get
                Return Me.dcMailInviataCNM
            End Get
        End Property
        
        Public ReadOnly Property MailInvImpTelCNMColumn() As System.Data.DataColumn
            Get
                Return Me.dcMailInvImpTelCNM
            End Get
        End Property
        
        Public ReadOnly Property CodAnaIncColumn() As System.Data.DataColumn
            Get
                Return Me.dcCodAnaInc
            End Get
        End Property
        
        Public ReadOnly Property DatVarCarIncColumn() As System.Data.DataColumn
            Get
                Return Me.dcDatVarCarInc
            End Get
        End Property
        
        Public ReadOnly Property OraVarCarIncColumn() As System.Data.DataColumn
            Get
                Return Me.dcOraVarCarInc
            End Get
        End Property
        
        Public ReadOnly Property DatVarAnaIncColumn() As System.Data.DataColumn
            Get
                Return Me.dcDatVarAnaInc
            End Get
        End Property
        
        Public ReadOnly Property OraVarAnaIncColumn() As System.Data.DataColumn
            Get
                Return Me.dcOraVarAnaInc
            End Get
        End Property
        
        Public ReadOnly Property CodFisIncColumn() As System.Data.DataColumn
            Get
                Return Me.dcCodFisInc
            End Get
        End Property
        
        Public ReadOnly Property CognomeIncColumn() As System.Data.DataColumn
            Get
                Return Me.dcCognomeInc
            End Get
        End Property
        
        Public ReadOnly Property NomeIncColumn() As System.Data.DataColumn
            Get
                Return Me.dcNomeInc
            End Get
        End Property
        
        Public ReadOnly Property SessoIncColumn() As System.Data.DataColumn
            Get
                Return Me.dcSessoInc
            End Get
        End Property
        
        Public ReadOnly Property DatNasIncColumn() As System.Data.DataColumn
            Get
                Return Me.dcDatNasInc
            End Get
        End Property
        
        Public ReadOnly Property CodComNasIncColumn() As System.Data.DataColumn
            Get
                Return Me.dcCodComNasInc
            End Get
        End Property
        
        Public ReadOnly Property ComNasIncColumn() As System.Data.DataColumn
            Get
                Return Me.dcComNasInc
            End Get
        End Property
        
        Public ReadOnly Property ProNasIncColumn() As System.Data.DataColumn
            Get
                Return Me.dcProNasInc
            End Get
        End Property
        
        Public ReadOnly Property TipoSoggIncColumn() As System.Data.DataColumn
            Get
                Return Me.dcTipoSoggInc
            End Get
        End Property
        
        Public ReadOnly Property CodComResIncColumn() As System.Data.DataColumn
            Get
                Return Me.dcCodComResInc
            End Get
        End Property
        
        Public ReadOnly Property ComResIncColumn() As System.Data.DataColumn
            Get
                Return Me.dcComResInc
            End Get
        End Property
        
        Public ReadOnly Property ProResIncColumn() As System.Data.DataColumn
            Get
                Return Me.dcProResInc
            End Get
        End Property
        
        Public ReadOnly Property IndResIncColumn() As System.Data.DataColumn
            Get
                Return Me.dcIndResInc
            End Get
        End Property
        
        Public ReadOnly Property CapResIncColumn() As System.Data.DataColumn
            Get
                Return Me.dcCapResInc
            End Get
        End Property
        
        Public ReadOnly Property TelefonoIncColumn() As System.Data.DataColumn
            Get
                Return Me.dcTelefonoInc
            End Get
        End Property
        
        Public ReadOnly Property CodAnaInc2Column() As System.Data.DataColumn
            Get
                Return Me.dcCodAnaInc2
            End Get
        End Property
        
        Public ReadOnly Property DatVarCarInc2Column() As System.Data.DataColumn
            Get
                Return Me.dcDatVarCarInc2
            End Get
        End Property
        
        Public ReadOnly Property OraVarCarInc2Column() As System.Data.DataColumn
            Get
                Return Me.dcOraVarCarInc2
            End Get
        End Property
        
        Public ReadOnly Property DatVarAnaInc2Column() As System.Data.DataColumn
            Get
                Return Me.dcDatVarAnaInc2
            End Get
        End Property
        
        Public ReadOnly Property OraVarAnaInc2Column() As System.Data.DataColumn
            Get
                Return Me.dcOraVarAnaInc2
            End Get
        End Property
        
        Public ReadOnly Property CodFisInc2Column() As System.Data.DataColumn
            Get
                Return Me.dcCodFisInc2
            End Get
        End Property
        
        Public ReadOnly Property CognomeInc2Column() As System.Data.DataColumn
            Get
                Return Me.dcCognomeInc2
            End Get
        End Property
        
        Public ReadOnly Property NomeInc2Column() As System.Data.DataColumn
            Get
                Return Me.dcNomeInc2
            End Get
        End Property
        
        Public ReadOnly Property SessoInc2Column() As System.Data.DataColumn
            Get
                Return Me.dcSessoInc2
            End Get
        End Property
        
        Public ReadOnly Property DatNasInc2Column() As System.Data.DataColumn
            Get
                Return Me.dcDatNasInc2
            End Get
        End Property
        
        Public ReadOnly Property CodComNasInc2Column() As System.Data.DataColumn
            Get
                Return Me.dcCodComNasInc2
            End Get
        End Property
        
        Public ReadOnly Property ComNasInc2Column() As System.Data.DataColumn
            Get
                Return Me.dcComNasInc2
            End Get
        End Property
        
        Public ReadOnly Property ProNasInc2Column() As System.Data.DataColumn
            Get
                Return Me.dcProNasInc2
            End Get
        End Property
        
        Public ReadOnly Property TipoSoggInc2Column() As System.Data.DataColumn
            Get
                Return Me.dcTipoSoggInc2
            End Get
        End Property
        
        Public ReadOnly Property CodComResInc2Column() As System.Data.DataColumn
            Get
                Return Me.dcCodComResInc2
            End Get
        End Property
        
        Public ReadOnly Property ComResInc2Column() As System.Data.DataColumn
            Get
                Return Me.dcComResInc2
            End Get
        End Property
        
        Public ReadOnly Property ProResInc2Column() As System.Data.DataColumn
            Get
                Return Me.dcProResInc2
            End Get
        End Property
        
        Public ReadOnly Property IndResInc2Column() As System.Data.DataColumn
            Get
                Return Me.dcIndResInc2
            End Get
        End Property
        
        Public ReadOnly Property CapResInc2Column() As System.Data.DataColumn
            Get
                Return Me.dcCapResInc2
            End Get
        End Property
        
        Public ReadOnly Property TelefonoInc2Column() As System.Data.DataColumn
            Get
                Return Me.dcTelefonoInc2
            End Get
        End Property
        
        Public ReadOnly Property CodAnaInc3Column() As System.Data.DataColumn
            Get
                Return Me.dcCodAnaInc3
            End Get
        End Property
        
        Public ReadOnly Property DatVarCarInc3Column() As System.Data.DataColumn
            Get
                Return Me.dcDatVarCarInc3
            End Get
        End Property
        
        Public ReadOnly Property OraVarCarInc3Column() As System.Data.DataColumn
            Get
                Return Me.dcOraVarCarInc3
            End Get
        End Property
        
        Public ReadOnly Property DatVarAnaInc3Column() As System.Data.DataColumn
            Get
                Return Me.dcDatVarAnaInc3
            End Get
        End Property
        
        Public ReadOnly Property OraVarAnaInc3Column() As System.Data.DataColumn
            Get
                Return Me.dcOraVarAnaInc3
            End Get
        End Property
        
        Public ReadOnly Property CodFisInc3Column() As System.Data.DataColumn
            Get
                Return Me.dcCodFisInc3
            End Get
        End Property
        
        Public ReadOnly Property CognomeInc3Column() As System.Data.DataColumn
            Get
                Return Me.dcCognomeInc3
            End Get
        End Property
        
        Public ReadOnly Property NomeInc3Column() As System.Data.DataColumn
            Get
                Return Me.dcNomeInc3
            End Get
        End Property
        
        Public ReadOnly Property SessoInc3Column() As System.Data.DataColumn
            Get
                Return Me.dcSessoInc3
            End Get
        End Property
        
        Public ReadOnly Property DatNasInc3Column() As System.Data.DataColumn
            Get
                Return Me.dcDatNasInc3
            End Get
        End Property
        
        Public ReadOnly Property CodComNasInc3Column() As System.Data.DataColumn
            Get
                Return Me.dcCodComNasInc3
            End Get
        End Property
        
        Public ReadOnly Property ComNasInc3Column() As System.Data.DataColumn
            Get
                Return Me.dcComNasInc3
            End Get
        End Property
        
        Public ReadOnly Property ProNasInc3Column() As System.Data.DataColumn
            Get
                Return Me.dcProNasInc3
            End Get
        End Property
        
        Public ReadOnly Property TipoSoggInc3Column() As System.Data.DataColumn
            Get
                Return Me.dcTipoSoggInc3
            End Get
        End Property
        
        Public ReadOnly Property CodComResInc3Column() As System.Data.DataColumn
            Get
                Return Me.dcCodComResInc3
            End Get
        End Property
        
        Public ReadOnly Property ComResInc3Column() As System.Data.DataColumn
            Get
                Return Me.dcComResInc3
            End Get
        End Property
        
        Public ReadOnly Property ProResInc3Column() As System.Data.DataColumn
            Get
                Return Me.dcProResInc3
            End Get
        End Property
        
        Public ReadOnly Property IndResInc3Column() As System.Data.DataColumn
            Get
                Return Me.dcIndResInc3
            End Get
        End Property
        
        Public ReadOnly Property CapResInc3Column() As System.Data.DataColumn
            Get
                Return Me.dcCapResInc3
            End Get
        End Property
        
        Public ReadOnly Property TelefonoInc3Column() As System.Data.DataColumn
            Get
                Return Me.dcTelefonoInc3
            End Get
        End Property
        
        Public ReadOnly Property CodAnaInc4Column() As System.Data.DataColumn
            Get
                Return Me.dcCodAnaInc4
            End Get
        End Property
        
        Public ReadOnly Property DatVarCarInc4Column() As System.Data.DataColumn
            Get
                Return Me.dcDatVarCarInc4
            End Get
        End Property
        
        Public ReadOnly Property OraVarCarInc4Column() As System.Data.DataColumn
            Get
                Return Me.dcOraVarCarInc4
            End Get
        End Property
        
        Public ReadOnly Property DatVarAnaInc4Column() As System.Data.DataColumn
            Get
                Return Me.dcDatVarAnaInc4
            End Get
        End Property
        
        Public ReadOnly Property OraVarAnaInc4Column() As System.Data.DataColumn
            Get
                Return Me.dcOraVarAnaInc4
            End Get
        End Property
        
        Public ReadOnly Property CodFisInc4Column() As System.Data.DataColumn
            Get
                Return Me.dcCodFisInc4
            End Get
        End Property
        
        Public ReadOnly Property CognomeInc4Column() As System.Data.DataColumn
            Get
                Return Me.dcCognomeInc4
            End Get
        End Property
        
        Public ReadOnly Property NomeInc4Column() As System.Data.DataColumn
            Get
                Return Me.dcNomeInc4
            End Get
        End Property
        
        Public ReadOnly Property SessoInc4Column() As System.Data.DataColumn
            Get
                Return Me.dcSessoInc4
            End Get
        End Property
        
        Public ReadOnly Property DatNasInc4Column() As System.Data.DataColumn
            Get
                Return Me.dcDatNasInc4
            End Get
        End Property
        
        Public ReadOnly Property CodComNasInc4Column() As System.Data.DataColumn
            Get
                Return Me.dcCodComNasInc4
            End Get
        End Property
        
        Public ReadOnly Property ComNasInc4Column() As System.Data.DataColumn
            Get
                Return Me.dcComNasInc4
            End Get
        End Property
        
        Public ReadOnly Property ProNasInc4Column() As System.Data.DataColumn
            Get
                Return Me.dcProNasInc4
            End Get
        End Property
        
        Public ReadOnly Property TipoSoggInc4Column() As System.Data.DataColumn
            Get
                Return Me.dcTipoSoggInc4
            End Get
        End Property
        
        Public ReadOnly Property CodComResInc4Column() As System.Data.DataColumn
            Get
                Return Me.dcCodComResInc4
            End Get
        End Property
        
        Public ReadOnly Property ComResInc4Column() As System.Data.DataColumn
            Get
                Return Me.dcComResInc4
            End Get
        End Property
        
        Public ReadOnly Property ProResInc4Column() As System.Data.DataColumn
            Get
                Return Me.dcProResInc4
            End Get
        End Property
        
        Public ReadOnly Property IndResInc4Column() As System.Data.DataColumn
            Get
                Return Me.dcIndResInc4
            End Get
        End Property
        
        Public ReadOnly Property CapResInc4Column() As System.Data.DataColumn
            Get
                Return Me.dcCapResInc4
            End Get
        End Property
        
        Public ReadOnly Property TelefonoInc4Column() As System.Data.DataColumn
            Get
                Return Me.dcTelefonoInc4
            End Get
        End Property
        
        Public ReadOnly Property CodAnaInc5Column() As System.Data.DataColumn
            Get
                Return Me.dcCodAnaInc5
            End Get
        End Property
        
        Public ReadOnly Property DatVarCarInc5Column() As System.Data.DataColumn
            Get
                Return Me.dcDatVarCarInc5
            End Get
        End Property
        
        Public ReadOnly Property OraVarCarInc5Column() As System.Data.DataColumn
            Get
                Return Me.dcOraVarCarInc5
            End Get
        End Property
        
        Public ReadOnly Property DatVarAnaInc5Column() As System.Data.DataColumn
            Get
                Return Me.dcDatVarAnaInc5
            End Get
        End Property
        
        Public ReadOnly Property OraVarAnaInc5Column() As System.Data.DataColumn
            Get
                Return Me.dcOraVarAnaInc5
            End Get
        End Property
        
        Public ReadOnly Property CodFisInc5Column() As System.Data.DataColumn
            Get
                Return Me.dcCodFisInc5
            End Get
        End Property
        
        Public ReadOnly Property CognomeInc5Column() As System.Data.DataColumn
            Get
                Return Me.dcCognomeInc5
            End Get
        End Property
        
        Public ReadOnly Property NomeInc5Column() As System.Data.DataColumn
            Get
                Return Me.dcNomeInc5
            End Get
        End Property
        
        Public ReadOnly Property SessoInc5Column() As System.Data.DataColumn
            Get
                Return Me.dcSessoInc5
            End Get
        End Property
        
        Public ReadOnly Property DatNasInc5Column() As System.Data.DataColumn
            Get
                Return Me.dcDatNasInc5
            End Get
        End Property
        
        Public ReadOnly Property CodComNasInc5Column() As System.Data.DataColumn
            Get
                Return Me.dcCodComNasInc5
            End Get
        End Property
        
        Public ReadOnly Property ComNasInc5Column() As System.Data.DataColumn
            Get
                Return Me.dcComNasInc5
            End Get
        End Property
        
        Public ReadOnly Property ProNasInc5Column() As System.Data.DataColumn
            Get
                Return Me.dcProNasInc5
            End Get
        End Property
        
        Public ReadOnly Property TipoSoggInc5Column() As System.Data.DataColumn
            Get
                Return Me.dcTipoSoggInc5
            End Get
        End Property
        
        Public ReadOnly Property CodComResInc5Column() As System.Data.DataColumn
            Get
                Return Me.dcCodComResInc5
            End Get
        End Property
        
        Public ReadOnly Property ComResInc5Column() As System.Data.DataColumn
            Get
                Return Me.dcComResInc5
            End Get
        End Property
        
        Public ReadOnly Property ProResInc5Column() As System.Data.DataColumn
            Get
                Return Me.dcProResInc5
            End Get
        End Property
        
        Public ReadOnly Property IndResInc5Column() As System.Data.DataColumn
            Get
                Return Me.dcIndResInc5
            End Get
        End Property
        
        Public ReadOnly Property CapResInc5Column() As System.Data.DataColumn
            Get
                Return Me.dcCapResInc5
            End Get
        End Property
        
        Public ReadOnly Property TelefonoInc5Column() As System.Data.DataColumn
            Get
                Return Me.dcTelefonoInc5
            End Get
        End Property
        
        Public ReadOnly Property ScaForn_IRAPColumn() As System.Data.DataColumn
            Get
                Return Me.dcScaForn_IRAP
            End Get
        End Property
        
        Public ReadOnly Property DatIniProc_IRAPColumn() As System.Data.DataColumn
            Get
                Return Me.dcDatIniProc_IRAP
            End Get
        End Property
        
        Public ReadOnly Property DatFinProc_IRAPColumn() As System.Data.DataColumn
            Get
                Return Me.dcDatFinProc_IRAP
            End Get
        End Property
        
        Public ReadOnly Property NoTerm_IRAPColumn() As System.Data.DataColumn
            Get
                Return Me.dcNoTerm_IRAP
            End Get
        End Property
        
        Public ReadOnly Property MailInviataIrapColumn() As System.Data.DataColumn
            Get
                Return Me.dcMailInviataIrap
            End Get
        End Property
        
        Public ReadOnly Property MailImpTelIrapColumn() As System.Data.DataColumn
            Get
                Return Me.dcMailImpTelIrap
            End Get
        End Property
        
        Public ReadOnly Property MailInviataRiepSCColumn() As System.Data.DataColumn
            Get
                Return Me.dcMailInviataRiepSC
            End Get
        End Property
        
        Public ReadOnly Property MailInviataRiepENCColumn() As System.Data.DataColumn
            Get
                Return Me.dcMailInviataRiepENC
            End Get
        End Property
        
        Public ReadOnly Property MailInviataRiepCNMColumn() As System.Data.DataColumn
            Get
                Return Me.dcMailInviataRiepCNM
            End Get
        End Property
        
        Public ReadOnly Property MailInviataVerSCColumn() As System.Data.DataColumn
            Get
                Return Me.dcMailInviataVerSC
            End Get
        End Property
        
        Public ReadOnly Property MailInviataVerENCColumn() As System.Data.DataColumn
            Get
                Return Me.dcMailInviataVerENC
            End Get
        End Property
        
        Public ReadOnly Property RegioneColumn() As System.Data.DataColumn
            Get
                Return Me.dcRegione
            End Get
        End Property
        
        Public ReadOnly Property MailInviataSaldoIAccColumn() As System.Data.DataColumn
            Get
                Return Me.dcMailInviataSaldoIAcc
            End Get
        End Property
        
        Public ReadOnly Property MailInviataIIAccColumn() As System.Data.DataColumn
            Get
                Return Me.dcMailInviataIIAcc
            End Get
        End Property
        
        Public ReadOnly Property MailInviataCircColumn() As System.Data.DataColumn
            Get
                Return Me.dcMailInviataCirc
            End Get
        End Property
        
        Public ReadOnly Property MailInviataVersColumn() As System.Data.DataColumn
            Get
                Return Me.dcMailInviataVers
            End Get
        End Property
        
        Public ReadOnly Property MailInvVersamentiColumn() As System.Data.DataColumn
            Get
                Return Me.dcMailInvVersamenti
            End Get
        End Property
        
        Public ReadOnly Property ForzaDatiColumn() As System.Data.DataColumn
            Get
                Return Me.dcForzaDati
            End Get
        End Property
        
        Public ReadOnly Property StpDatCarRColumn() As System.Data.DataColumn
            Get
                Return Me.dcStpDatCarR
            End Get
        End Property
        
        Public ReadOnly Property CollImmobiliDisColumn() As System.Data.DataColumn
            Get
                Return Me.dcCollImmobiliDis
            End Get
        End Property
        
        Public ReadOnly Property VariazioneCodFisColumn() As System.Data.DataColumn
            Get
                Return Me.dcVariazioneCodFis
            End Get
        End Property
        
        Public ReadOnly Property StatoPostColumn() As System.Data.DataColumn
            Get
                Return Me.dcStatoPost
            End Get
        End Property
        
        Public ReadOnly Property S_OldICColumn() As System.Data.DataColumn
            Get
                Return Me.dcS_OldIC
            End Get
        End Property
        
        Public ReadOnly Property S_OldFColumn() As System.Data.DataColumn
            Get
                Return Me.dcS_OldF
            End Get
        End Property
        
        Public ReadOnly Property S_OldIColumn() As System.Data.DataColumn
            Get
                Return Me.dcS_OldI
            End Get
        End Property
        
        Public ReadOnly Property S_OldKColumn() As System.Data.DataColumn
            Get
                Return Me.dcS_OldK
            End Get
        End Property
        
        Public ReadOnly Property S_OldMColumn() As System.Data.DataColumn
            Get
                Return Me.dcS_OldM
            End Get
        End Property
        
        Public ReadOnly Property S_OldNColumn() As System.Data.DataColumn
            Get
                Return Me.dcS_OldN
            End Get
        End Property
        
        Public ReadOnly Property S_OldPNColumn() As System.Data.DataColumn
            Get
                Return Me.dcS_OldPN
            End Get
        End Property
        
        Public ReadOnly Property S_OldXColumn() As System.Data.DataColumn
            Get
                Return Me.dcS_OldX
            End Get
        End Property
        
        Public ReadOnly Property S_OldOColumn() As System.Data.DataColumn
            Get
                Return Me.dcS_OldO
            End Get
        End Property
        
        Public ReadOnly Property S_OldQColumn() As System.Data.DataColumn
            Get
                Return Me.dcS_OldQ
            End Get
        End Property
        
        Public ReadOnly Property S_OldUColumn() As System.Data.DataColumn
            Get
                Return Me.dcS_OldU
            End Get
        End Property
        
        Public ReadOnly Property S_OldCompColumn() As System.Data.DataColumn
            Get
                Return Me.dcS_OldComp
            End Get
        End Property
        
        Public ReadOnly Property S_OldVColumn() As System.Data.DataColumn
            Get
                Return Me.dcS_OldV
            End Get
        End Property
        
        Public ReadOnly Property S_OldZColumn() As System.Data.DataColumn
            Get
                Return Me.dcS_OldZ
            End Get
        End Property
        
        Public ReadOnly Property S_OldTerColumn() As System.Data.DataColumn
            Get
                Return Me.dcS_OldTer
            End Get
        End Property
        
        Public ReadOnly Property S_OldFabColumn() As System.Data.DataColumn
            Get
                Return Me.dcS_OldFab
            End Get
        End Property
        
        Public ReadOnly Property S_OldACColumn() As System.Data.DataColumn
            Get
                Return Me.dcS_OldAC
            End Get
        End Property
        
        Public ReadOnly Property S_OldFCColumn() As System.Data.DataColumn
            Get
                Return Me.dcS_OldFC
            End Get
        End Property
        
        Public ReadOnly Property S_OldECColumn() As System.Data.DataColumn
            Get
                Return Me.dcS_OldEC
            End Get
        End Property
        
        Public ReadOnly Property S_OldTNColumn() As System.Data.DataColumn
            Get
                Return Me.dcS_OldTN
            End Get
        End Property
        
        Public ReadOnly Property S_OldGNColumn() As System.Data.DataColumn
            Get
                Return Me.dcS_OldGN
            End Get
        End Property
        
        Public ReadOnly Property S_OldGCColumn() As System.Data.DataColumn
            Get
                Return Me.dcS_OldGC
            End Get
        End Property
        
        Public ReadOnly Property S_OldRJColumn() As System.Data.DataColumn
            Get
                Return Me.dcS_OldRJ
            End Get
        End Property
        
        Public ReadOnly Property S_OldCEColumn() As System.Data.DataColumn
            Get
                Return Me.dcS_OldCE
            End Get
        End Property
        
        Public ReadOnly Property S_OldNIColumn() As System.Data.DataColumn
            Get
                Return Me.dcS_OldNI
            End Get
        End Property
        
        Public ReadOnly Property S_OldOSColumn() As System.Data.DataColumn
            Get
                Return Me.dcS_OldOS
            End Get
        End Property
        
        Public ReadOnly Property S_OldSColumn() As System.Data.DataColumn
            Get
                Return Me.dcS_OldS
            End Get
        End Property
        
        Public ReadOnly Property S_OldSocNoOpColumn() As System.Data.DataColumn
            Get
                Return Me.dcS_OldSocNoOp
            End Get
        End Property
        
        Public ReadOnly Property M_OldNFColumn() As System.Data.DataColumn
            Get
                Return Me.dcM_OldNF
            End Get
        End Property
        
        Public ReadOnly Property M_OldNXColumn() As System.Data.DataColumn
            Get
                Return Me.dcM_OldNX
            End Get
        End Property
        
        Public ReadOnly Property M_OldNRColumn() As System.Data.DataColumn
            Get
                Return Me.dcM_OldNR
            End Get
        End Property
        
        Public ReadOnly Property M_OldNEColumn() As System.Data.DataColumn
            Get
                Return Me.dcM_OldNE
            End Get
        End Property
        
        Public ReadOnly Property M_OldNCColumn() As System.Data.DataColumn
            Get
                Return Me.dcM_OldNC
            End Get
        End Property
        
        Public ReadOnly Property M_OldMFColumn() As System.Data.DataColumn
            Get
                Return Me.dcM_OldMF
            End Get
        End Property
        
        Public ReadOnly Property M_OldMXColumn() As System.Data.DataColumn
            Get
                Return Me.dcM_OldMX
            End Get
        End Property
        
        Public ReadOnly Property M_OldMRColumn() As System.Data.DataColumn
            Get
                Return Me.dcM_OldMR
            End Get
        End Property
        
        Public ReadOnly Property M_OldMEColumn() As System.Data.DataColumn
            Get
                Return Me.dcM_OldME
            End Get
        End Property
        
        Public ReadOnly Property M_OldMCColumn() As System.Data.DataColumn
            Get
                Return Me.dcM_OldMC
            End Get
        End Property
        
        Public ReadOnly Property M_OldCCColumn() As System.Data.DataColumn
            Get
                Return Me.dcM_OldCC
            End Get
        End Property
        
        Public ReadOnly Property M_OldCNColumn() As System.Data.DataColumn
            Get
                Return Me.dcM_OldCN
            End Get
        End Property
        
        Public ReadOnly Property M_OldCKColumn() As System.Data.DataColumn
            Get
                Return Me.dcM_OldCK
            End Get
        End Property
        
        Public ReadOnly Property M_OldCSColumn() As System.Data.DataColumn
            Get
                Return Me.dcM_OldCS
            End Get
        End Property
        
        Public ReadOnly Property E_OldIEColumn() As System.Data.DataColumn
            Get
                Return Me.dcE_OldIE
            End Get
        End Property
        
        Public ReadOnly Property E_OldAColumn() As System.Data.DataColumn
            Get
                Return Me.dcE_OldA
            End Get
        End Property
        
        Public ReadOnly Property E_OldBColumn() As System.Data.DataColumn
            Get
                Return Me.dcE_OldB
            End Get
        End Property
        
        Public ReadOnly Property E_OldCColumn() As System.Data.DataColumn
            Get
                Return Me.dcE_OldC
            End Get
        End Property
        
        Public ReadOnly Property E_OldDColumn() As System.Data.DataColumn
            Get
                Return Me.dcE_OldD
            End Get
        End Property
        
        Public ReadOnly Property E_OldEColumn() As System.Data.DataColumn
            Get
                Return Me.dcE_OldE
            End Get
        End Property
        
        Public ReadOnly Property E_OldFColumn() As System.Data.DataColumn
            Get
                Return Me.dcE_OldF
            End Get
        End Property
        
        Public ReadOnly Property E_OldGColumn() As System.Data.DataColumn
            Get
                Return Me.dcE_OldG
            End Get
        End Property
        
        Public ReadOnly Property E_OldHColumn() As System.Data.DataColumn
            Get
                Return Me.dcE_OldH
            End Get
        End Property
        
        Public ReadOnly Property E_OldIColumn() As System.Data.DataColumn
            Get
                Return Me.dcE_OldI
            End Get
        End Property
        
        Public ReadOnly Property E_OldKColumn() As System.Data.DataColumn
            Get
                Return Me.dcE_OldK
            End Get
        End Property
        
        Public ReadOnly Property E_OldLColumn() As System.Data.DataColumn
            Get
                Return Me.dcE_OldL
            End Get
        End Property
        
        Public ReadOnly Property E_OldMColumn() As System.Data.DataColumn
            Get
                Return Me.dcE_OldM
            End Get
        End Property
        
        Public ReadOnly Property E_OldNColumn() As System.Data.DataColumn
            Get
                Return Me.dcE_OldN
            End Get
        End Property
        
        Public ReadOnly Property E_OldPNColumn() As System.Data.DataColumn
            Get
                Return Me.dcE_OldPN
            End Get
        End Property
        
        Public ReadOnly Property E_OldXColumn() As System.Data.DataColumn
            Get
                Return Me.dcE_OldX
            End Get
        End Property
        
        Public ReadOnly Property E_OldOColumn() As System.Data.DataColumn
            Get
                Return Me.dcE_OldO
            End Get
        End Property
        
        Public ReadOnly Property E_OldQColumn() As System.Data.DataColumn
            Get
                Return Me.dcE_OldQ
            End Get
        End Property
        
    End Class
    
End Class
