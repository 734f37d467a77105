Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsAnagrafica760
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_001DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        Private Sub InitClass()
            Me.dcFLAG = New System.Data.DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            Me.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New System.Data.DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            Me.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New System.Data.DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            Me.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            Me.Columns.Add(Me.dcFlagEdit)
            Me.dcKeyDic = New System.Data.DataColumn("KeyDic", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcKeyDic.MaxLength = 4
            Me.dcKeyDic.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcKeyDic)
            Me.dcKeyRagSoc = New System.Data.DataColumn("KeyRagSoc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcKeyRagSoc.MaxLength = 40
            Me.dcKeyRagSoc.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcKeyRagSoc)
            Me.dcKeyCodFis = New System.Data.DataColumn("KeyCodFis", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcKeyCodFis.MaxLength = 17
            Me.dcKeyCodFis.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcKeyCodFis)
            Me.dcSubIns = New System.Data.DataColumn("SubIns", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcSubIns.MaxLength = 1
            Me.Columns.Add(Me.dcSubIns)
            Me.dcC_CodReg = New System.Data.DataColumn("C_CodReg", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcC_CodReg.MaxLength = 1
            Me.dcC_CodReg.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcC_CodReg)
            Me.dcC_CodPro = New System.Data.DataColumn("C_CodPro", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcC_CodPro.MaxLength = 2
            Me.dcC_CodPro.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcC_CodPro)
            Me.dcC_CodCom = New System.Data.DataColumn("C_CodCom", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcC_CodCom.MaxLength = 4
            Me.dcC_CodCom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcC_CodCom)
            Me.dcC_CodZon = New System.Data.DataColumn("C_CodZon", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcC_CodZon.MaxLength = 8
            Me.dcC_CodZon.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcC_CodZon)
            Me.dcKEYCAF = New System.Data.DataColumn("KEYCAF", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcKEYCAF.MaxLength = 3
            Me.dcKEYCAF.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcKEYCAF)
            Me.dcSocEnte = New System.Data.DataColumn("SocEnte", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSocEnte)
            Me.dcSocEnteSav = New System.Data.DataColumn("SocEnteSav", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSocEnteSav)
            Me.dcEntiPubblici = New System.Data.DataColumn("EntiPubblici", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcEntiPubblici.MaxLength = 1
            Me.Columns.Add(Me.dcEntiPubblici)
            Me.dcPrgForn = New System.Data.DataColumn("PrgForn", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcPrgForn.MaxLength = 3
            Me.dcPrgForn.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcPrgForn)
            Me.dcScaForn = New System.Data.DataColumn("ScaForn", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcScaForn.MaxLength = 1
            Me.Columns.Add(Me.dcScaForn)
            Me.dcCodAnag = New System.Data.DataColumn("CodAnag", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodAnag.MaxLength = 12
            Me.dcCodAnag.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcCodAnag)
            Me.dcKEYCAF_CNM = New System.Data.DataColumn("KEYCAF_CNM", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcKEYCAF_CNM.MaxLength = 3
            Me.dcKEYCAF_CNM.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcKEYCAF_CNM)
            Me.dcPrgForn_CNM = New System.Data.DataColumn("PrgForn_CNM", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcPrgForn_CNM.MaxLength = 3
            Me.dcPrgForn_CNM.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcPrgForn_CNM)
            Me.dcScaForn_CNM = New System.Data.DataColumn("ScaForn_CNM", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcScaForn_CNM.MaxLength = 1
            Me.Columns.Add(Me.dcScaForn_CNM)
            Me.dcTipoDich = New System.Data.DataColumn("TipoDich", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.dcTipoDich.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcTipoDich)
            Me.dcTipoDich_CNM = New System.Data.DataColumn("TipoDich_CNM", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.dcTipoDich_CNM.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcTipoDich_CNM)
            Me.dcStato = New System.Data.DataColumn("Stato", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.dcStato.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcStato)
            Me.dcTipoDich_IRAP = New System.Data.DataColumn("TipoDich_IRAP", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.dcTipoDich_IRAP.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcTipoDich_IRAP)
            Me.dcKEYCAF_IRAP = New System.Data.DataColumn("KEYCAF_IRAP", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcKEYCAF_IRAP.MaxLength = 3
            Me.dcKEYCAF_IRAP.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcKEYCAF_IRAP)
            Me.dcPrgForn_IRAP = New System.Data.DataColumn("PrgForn_IRAP", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcPrgForn_IRAP.MaxLength = 3
            Me.dcPrgForn_IRAP.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcPrgForn_IRAP)
            Me.dcPrgTipoDichRed = New System.Data.DataColumn("PrgTipoDichRed", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.dcPrgTipoDichRed.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcPrgTipoDichRed)
            Me.dcReddIrap = New System.Data.DataColumn("ReddIrap", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.dcReddIrap.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcReddIrap)
            Me.dcPrgTipoDichIrap = New System.Data.DataColumn("PrgTipoDichIrap", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.dcPrgTipoDichIrap.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcPrgTipoDichIrap)
            Me.dcTipoDichSemp770 = New System.Data.DataColumn("TipoDichSemp770", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.dcTipoDichSemp770.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcTipoDichSemp770)
            Me.dcCorrIntParz770 = New System.Data.DataColumn("CorrIntParz770", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCorrIntParz770.MaxLength = 1
            Me.dcCorrIntParz770.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcCorrIntParz770)
            Me.dcIniPer = New System.Data.DataColumn("IniPer", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcIniPer.MaxLength = 8
            Me.dcIniPer.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcIniPer)
            Me.dcFinPer = New System.Data.DataColumn("FinPer", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFinPer.MaxLength = 8
            Me.dcFinPer.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcFinPer)
            Me.dcSimulazione = New System.Data.DataColumn("Simulazione", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcSimulazione.MaxLength = 1
            Me.dcSimulazione.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcSimulazione)
            Me.dcPrgTipoDichCNM = New System.Data.DataColumn("PrgTipoDichCNM", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.dcPrgTipoDichCNM.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcPrgTipoDichCNM)
            Me.dcStatoTelDich = New System.Data.DataColumn("StatoTelDich", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoTelDich)
            Me.dcStatoTelDichIrap = New System.Data.DataColumn("StatoTelDichIrap", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoTelDichIrap)
            Me.dcStatoTelDichCNM = New System.Data.DataColumn("StatoTelDichCNM", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoTelDichCNM)
            Me.dcCodFis = New System.Data.DataColumn("CodFis", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodFis.MaxLength = 11
            Me.Columns.Add(Me.dcCodFis)
            Me.dcParIva = New System.Data.DataColumn("ParIva", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcParIva.MaxLength = 11
            Me.Columns.Add(Me.dcParIva)
            Me.dcDatAppBil = New System.Data.DataColumn("DatAppBil", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatAppBil.MaxLength = 8
            Me.Columns.Add(Me.dcDatAppBil)
            Me.dcDatTermine = New System.Data.DataColumn("DatTermine", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatTermine.MaxLength = 8
            Me.Columns.Add(Me.dcDatTermine)
            Me.dcTelefonoS = New System.Data.DataColumn("TelefonoS", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcTelefonoS.MaxLength = 14
            Me.Columns.Add(Me.dcTelefonoS)
            Me.dcFax = New System.Data.DataColumn("Fax", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFax.MaxLength = 14
            Me.Columns.Add(Me.dcFax)
            Me.dcDenom1 = New System.Data.DataColumn("Denom1", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDenom1.MaxLength = 60
            Me.Columns.Add(Me.dcDenom1)
            Me.dcDenom2 = New System.Data.DataColumn("Denom2", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDenom2.MaxLength = 60
            Me.Columns.Add(Me.dcDenom2)
            Me.dcEMail = New System.Data.DataColumn("EMail", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcEMail.MaxLength = 50
            Me.Columns.Add(Me.dcEMail)
            Me.dcCodComLeg = New System.Data.DataColumn("CodComLeg", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodComLeg.MaxLength = 4
            Me.Columns.Add(Me.dcCodComLeg)
            Me.dcComLeg = New System.Data.DataColumn("ComLeg", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComLeg.MaxLength = 28
            Me.Columns.Add(Me.dcComLeg)
            Me.dcProLeg = New System.Data.DataColumn("ProLeg", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcProLeg.MaxLength = 2
            Me.Columns.Add(Me.dcProLeg)
            Me.dcIndLeg = New System.Data.DataColumn("IndLeg", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcIndLeg.MaxLength = 30
            Me.Columns.Add(Me.dcIndLeg)
            Me.dcCapLeg = New System.Data.DataColumn("CapLeg", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCapLeg.MaxLength = 5
            Me.Columns.Add(Me.dcCapLeg)
            Me.dcCodComFis = New System.Data.DataColumn("CodComFis", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodComFis.MaxLength = 4
            Me.Columns.Add(Me.dcCodComFis)
            Me.dcComFis = New System.Data.DataColumn("ComFis", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComFis.MaxLength = 28
            Me.Columns.Add(Me.dcComFis)
            Me.dcProFis = New System.Data.DataColumn("ProFis", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcProFis.MaxLength = 2
            Me.Columns.Add(Me.dcProFis)
            Me.dcIndFis = New System.Data.DataColumn("IndFis", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcIndFis.MaxLength = 30
            Me.Columns.Add(Me.dcIndFis)
            Me.dcCapFis = New System.Data.DataColumn("CapFis", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCapFis.MaxLength = 5
            Me.Columns.Add(Me.dcCapFis)
            Me.dcCodReg_Irap = New System.Data.DataColumn("CodReg_Irap", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodReg_Irap.MaxLength = 2
            Me.Columns.Add(Me.dcCodReg_Irap)
            Me.dcNatura = New System.Data.DataColumn("Natura", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcNatura)
            Me.dcSituaz = New System.Data.DataColumn("Situaz", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcSituaz.MaxLength = 1
            Me.Columns.Add(Me.dcSituaz)
            Me.dcSituazCM = New System.Data.DataColumn("SituazCM", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSituazCM)
            Me.dcFisFus = New System.Data.DataColumn("FisFus", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFisFus.MaxLength = 11
            Me.Columns.Add(Me.dcFisFus)
            Me.dcEventiEcc = New System.Data.DataColumn("EventiEcc", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcEventiEcc)
            Me.dcEnteAss = New System.Data.DataColumn("EnteAss", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcEnteAss.MaxLength = 1
            Me.Columns.Add(Me.dcEnteAss)
            Me.dcGrandiContr = New System.Data.DataColumn("GrandiContr", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcGrandiContr.MaxLength = 1
            Me.Columns.Add(Me.dcGrandiContr)
            Me.dcCanoneRAI = New System.Data.DataColumn("CanoneRAI", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCanoneRAI)
            Me.dcOnlus = New System.Data.DataColumn("Onlus", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcOnlus)
            Me.dcCodSetAtt = New System.Data.DataColumn("CodSetAtt", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCodSetAtt)
            Me.dcCodAnaR = New System.Data.DataColumn("CodAnaR", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodAnaR.MaxLength = 12
            Me.Columns.Add(Me.dcCodAnaR)
            Me.dcDatVarCarR = New System.Data.DataColumn("DatVarCarR", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarCarR.MaxLength = 8
            Me.Columns.Add(Me.dcDatVarCarR)
            Me.dcOraVarCarR = New System.Data.DataColumn("OraVarCarR", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarCarR.MaxLength = 6
            Me.Columns.Add(Me.dcOraVarCarR)
            Me.dcDatVarAnaR = New System.Data.DataColumn("DatVarAnaR", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarAnaR.MaxLength = 8
            Me.Columns.Add(Me.dcDatVarAnaR)
            Me.dcOraVarAnaR = New System.Data.DataColumn("OraVarAnaR", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarAnaR.MaxLength = 6
            Me.Columns.Add(Me.dcOraVarAnaR)
            Me.dcDatCarOldR = New System.Data.DataColumn("DatCarOldR", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatCarOldR.MaxLength = 8
            Me.Columns.Add(Me.dcDatCarOldR)
            Me.dcCodFisR = New System.Data.DataColumn("CodFisR", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodFisR.MaxLength = 16
            Me.Columns.Add(Me.dcCodFisR)
            Me.dcCodAnaSocR = New System.Data.DataColumn("CodAnaSocR", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodAnaSocR.MaxLength = 12
            Me.Columns.Add(Me.dcCodAnaSocR)
            Me.dcCodFisSocDic_IRAP = New System.Data.DataColumn("CodFisSocDic_IRAP", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodFisSocDic_IRAP.MaxLength = 11
            Me.Columns.Add(Me.dcCodFisSocDic_IRAP)
            Me.dcCognomeR = New System.Data.DataColumn("CognomeR", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCognomeR.MaxLength = 38
            Me.Columns.Add(Me.dcCognomeR)
            Me.dcNomeR = New System.Data.DataColumn("NomeR", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcNomeR.MaxLength = 20
            Me.Columns.Add(Me.dcNomeR)
            Me.dcSessoR = New System.Data.DataColumn("SessoR", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcSessoR.MaxLength = 1
            Me.Columns.Add(Me.dcSessoR)
            Me.dcDatNasR = New System.Data.DataColumn("DatNasR", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatNasR.MaxLength = 8
            Me.Columns.Add(Me.dcDatNasR)
            Me.dcCodComNasR = New System.Data.DataColumn("CodComNasR", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodComNasR.MaxLength = 4
            Me.Columns.Add(Me.dcCodComNasR)
            Me.dcComNasR = New System.Data.DataColumn("ComNasR", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComNasR.MaxLength = 28
            Me.Columns.Add(Me.dcComNasR)
            Me.dcProNasR = New System.Data.DataColumn("ProNasR", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcProNasR.MaxLength = 2
            Me.Columns.Add(Me.dcProNasR)
            Me.dcCodCarR = New System.Data.DataColumn("CodCarR", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCodCarR)
            Me.dcDatCarR = New System.Data.DataColumn("DatCarR", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatCarR.MaxLength = 8
            Me.Columns.Add(Me.dcDatCarR)
            Me.dcTelefonoR = New System.Data.DataColumn("TelefonoR", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcTelefonoR.MaxLength = 14
            Me.Columns.Add(Me.dcTelefonoR)
            Me.dcRifConv = New System.Data.DataColumn("RifConv", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcRifConv)
            Me.dcNonInviareMail = New System.Data.DataColumn("NonInviareMail", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcNonInviareMail.MaxLength = 1
            Me.Columns.Add(Me.dcNonInviareMail)
            Me.dcMailInviataSoc = New System.Data.DataColumn("MailInviataSoc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcMailInviataSoc.MaxLength = 1
            Me.Columns.Add(Me.dcMailInviataSoc)
            Me.dcMailInviataEnti = New System.Data.DataColumn("MailInviataEnti", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcMailInviataEnti.MaxLength = 1
            Me.Columns.Add(Me.dcMailInviataEnti)
            Me.dcMailInviataImpTel = New System.Data.DataColumn("MailInviataImpTel", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcMailInviataImpTel.MaxLength = 1
            Me.Columns.Add(Me.dcMailInviataImpTel)
            Me.dcNonInviareMailCNM = New System.Data.DataColumn("NonInviareMailCNM", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcNonInviareMailCNM.MaxLength = 1
            Me.Columns.Add(Me.dcNonInviareMailCNM)
            Me.dcMailInviataCNM = New System.Data.DataColumn("MailInviataCNM", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcMailInviataCNM.MaxLength = 1
            Me.Columns.Add(Me.dcMailInviataCNM)
            Me.dcMailInvImpTelCNM = New System.Data.DataColumn("MailInvImpTelCNM", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcMailInvImpTelCNM.MaxLength = 1
            Me.Columns.Add(Me.dcMailInvImpTelCNM)
            Me.dcCodAnaInc = New System.Data.DataColumn("CodAnaInc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodAnaInc.MaxLength = 12
            Me.Columns.Add(Me.dcCodAnaInc)
            Me.dcDatVarCarInc = New System.Data.DataColumn("DatVarCarInc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarCarInc.MaxLength = 8
            Me.Columns.Add(Me.dcDatVarCarInc)
            Me.dcOraVarCarInc = New System.Data.DataColumn("OraVarCarInc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarCarInc.MaxLength = 6
            Me.Columns.Add(Me.dcOraVarCarInc)
            Me.dcDatVarAnaInc = New System.Data.DataColumn("DatVarAnaInc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarAnaInc.MaxLength = 8
            Me.Columns.Add(Me.dcDatVarAnaInc)
            Me.dcOraVarAnaInc = New System.Data.DataColumn("OraVarAnaInc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarAnaInc.MaxLength = 6
            Me.Columns.Add(Me.dcOraVarAnaInc)
            Me.dcCodFisInc = New System.Data.DataColumn("CodFisInc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodFisInc.MaxLength = 16
            Me.Columns.Add(Me.dcCodFisInc)
            Me.dcCognomeInc = New System.Data.DataColumn("CognomeInc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCognomeInc.MaxLength = 38
            Me.Columns.Add(Me.dcCognomeInc)
            Me.dcNomeInc = New System.Data.DataColumn("NomeInc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcNomeInc.MaxLength = 20
            Me.Columns.Add(Me.dcNomeInc)
            Me.dcSessoInc = New System.Data.DataColumn("SessoInc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcSessoInc.MaxLength = 1
            Me.Columns.Add(Me.dcSessoInc)
            Me.dcDatNasInc = New System.Data.DataColumn("DatNasInc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatNasInc.MaxLength = 8
            Me.Columns.Add(Me.dcDatNasInc)
            Me.dcCodComNasInc = New System.Data.DataColumn("CodComNasInc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodComNasInc.MaxLength = 4
            Me.Columns.Add(Me.dcCodComNasInc)
            Me.dcComNasInc = New System.Data.DataColumn("ComNasInc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComNasInc.MaxLength = 28
            Me.Columns.Add(Me.dcComNasInc)
            Me.dcProNasInc = New System.Data.DataColumn("ProNasInc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcProNasInc.MaxLength = 2
            Me.Columns.Add(Me.dcProNasInc)
            Me.dcTipoSoggInc = New System.Data.DataColumn("TipoSoggInc", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTipoSoggInc)
            Me.dcCodComResInc = New System.Data.DataColumn("CodComResInc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodComResInc.MaxLength = 4
            Me.Columns.Add(Me.dcCodComResInc)
            Me.dcComResInc = New System.Data.DataColumn("ComResInc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComResInc.MaxLength = 28
            Me.Columns.Add(Me.dcComResInc)
            Me.dcProResInc = New System.Data.DataColumn("ProResInc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcProResInc.MaxLength = 2
            Me.Columns.Add(Me.dcProResInc)
            Me.dcIndResInc = New System.Data.DataColumn("IndResInc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcIndResInc.MaxLength = 30
            Me.Columns.Add(Me.dcIndResInc)
            Me.dcCapResInc = New System.Data.DataColumn("CapResInc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCapResInc.MaxLength = 5
            Me.Columns.Add(Me.dcCapResInc)
            Me.dcTelefonoInc = New System.Data.DataColumn("TelefonoInc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcTelefonoInc.MaxLength = 14
            Me.Columns.Add(Me.dcTelefonoInc)
            Me.dcCodAnaInc2 = New System.Data.DataColumn("CodAnaInc2", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodAnaInc2.MaxLength = 12
            Me.Columns.Add(Me.dcCodAnaInc2)
            Me.dcDatVarCarInc2 = New System.Data.DataColumn("DatVarCarInc2", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarCarInc2.MaxLength = 8
            Me.Columns.Add(Me.dcDatVarCarInc2)
            Me.dcOraVarCarInc2 = New System.Data.DataColumn("OraVarCarInc2", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarCarInc2.MaxLength = 6
            Me.Columns.Add(Me.dcOraVarCarInc2)
            Me.dcDatVarAnaInc2 = New System.Data.DataColumn("DatVarAnaInc2", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarAnaInc2.MaxLength = 8
            Me.Columns.Add(Me.dcDatVarAnaInc2)
            Me.dcOraVarAnaInc2 = New System.Data.DataColumn("OraVarAnaInc2", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarAnaInc2.MaxLength = 6
            Me.Columns.Add(Me.dcOraVarAnaInc2)
            Me.dcCodFisInc2 = New System.Data.DataColumn("CodFisInc2", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodFisInc2.MaxLength = 16
            Me.Columns.Add(Me.dcCodFisInc2)
            Me.dcCognomeInc2 = New System.Data.DataColumn("CognomeInc2", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCognomeInc2.MaxLength = 38
            Me.Columns.Add(Me.dcCognomeInc2)
            Me.dcNomeInc2 = New System.Data.DataColumn("NomeInc2", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcNomeInc2.MaxLength = 20
            Me.Columns.Add(Me.dcNomeInc2)
            Me.dcSessoInc2 = New System.Data.DataColumn("SessoInc2", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcSessoInc2.MaxLength = 1
            Me.Columns.Add(Me.dcSessoInc2)
            Me.dcDatNasInc2 = New System.Data.DataColumn("DatNasInc2", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatNasInc2.MaxLength = 8
            Me.Columns.Add(Me.dcDatNasInc2)
            Me.dcCodComNasInc2 = New System.Data.DataColumn("CodComNasInc2", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodComNasInc2.MaxLength = 4
            Me.Columns.Add(Me.dcCodComNasInc2)
            Me.dcComNasInc2 = New System.Data.DataColumn("ComNasInc2", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComNasInc2.MaxLength = 28
            Me.Columns.Add(Me.dcComNasInc2)
            Me.dcProNasInc2 = New System.Data.DataColumn("ProNasInc2", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcProNasInc2.MaxLength = 2
            Me.Columns.Add(Me.dcProNasInc2)
            Me.dcTipoSoggInc2 = New System.Data.DataColumn("TipoSoggInc2", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTipoSoggInc2)
            Me.dcCodComResInc2 = New System.Data.DataColumn("CodComResInc2", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodComResInc2.MaxLength = 4
            Me.Columns.Add(Me.dcCodComResInc2)
            Me.dcComResInc2 = New System.Data.DataColumn("ComResInc2", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComResInc2.MaxLength = 28
            Me.Columns.Add(Me.dcComResInc2)
            Me.dcProResInc2 = New System.Data.DataColumn("ProResInc2", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcProResInc2.MaxLength = 2
            Me.Columns.Add(Me.dcProResInc2)
            Me.dcIndResInc2 = New System.Data.DataColumn("IndResInc2", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcIndResInc2.MaxLength = 30
            Me.Columns.Add(Me.dcIndResInc2)
            Me.dcCapResInc2 = New System.Data.DataColumn("CapResInc2", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCapResInc2.MaxLength = 5
            Me.Columns.Add(Me.dcCapResInc2)
            Me.dcTelefonoInc2 = New System.Data.DataColumn("TelefonoInc2", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcTelefonoInc2.MaxLength = 14
            Me.Columns.Add(Me.dcTelefonoInc2)
            Me.dcCodAnaInc3 = New System.Data.DataColumn("CodAnaInc3", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodAnaInc3.MaxLength = 12
            Me.Columns.Add(Me.dcCodAnaInc3)
            Me.dcDatVarCarInc3 = New System.Data.DataColumn("DatVarCarInc3", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarCarInc3.MaxLength = 8
            Me.Columns.Add(Me.dcDatVarCarInc3)
            Me.dcOraVarCarInc3 = New System.Data.DataColumn("OraVarCarInc3", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarCarInc3.MaxLength = 6
            Me.Columns.Add(Me.dcOraVarCarInc3)
            Me.dcDatVarAnaInc3 = New System.Data.DataColumn("DatVarAnaInc3", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarAnaInc3.MaxLength = 8
            Me.Columns.Add(Me.dcDatVarAnaInc3)
            Me.dcOraVarAnaInc3 = New System.Data.DataColumn("OraVarAnaInc3", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarAnaInc3.MaxLength = 6
            Me.Columns.Add(Me.dcOraVarAnaInc3)
            Me.dcCodFisInc3 = New System.Data.DataColumn("CodFisInc3", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodFisInc3.MaxLength = 16
            Me.Columns.Add(Me.dcCodFisInc3)
            Me.dcCognomeInc3 = New System.Data.DataColumn("CognomeInc3", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCognomeInc3.MaxLength = 38
            Me.Columns.Add(Me.dcCognomeInc3)
            Me.dcNomeInc3 = New System.Data.DataColumn("NomeInc3", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcNomeInc3.MaxLength = 20
            Me.Columns.Add(Me.dcNomeInc3)
            Me.dcSessoInc3 = New System.Data.DataColumn("SessoInc3", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcSessoInc3.MaxLength = 1
            Me.Columns.Add(Me.dcSessoInc3)
            Me.dcDatNasInc3 = New System.Data.DataColumn("DatNasInc3", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatNasInc3.MaxLength = 8
            Me.Columns.Add(Me.dcDatNasInc3)
            Me.dcCodComNasInc3 = New System.Data.DataColumn("CodComNasInc3", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodComNasInc3.MaxLength = 4
            Me.Columns.Add(Me.dcCodComNasInc3)
            Me.dcComNasInc3 = New System.Data.DataColumn("ComNasInc3", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComNasInc3.MaxLength = 28
            Me.Columns.Add(Me.dcComNasInc3)
            Me.dcProNasInc3 = New System.Data.DataColumn("ProNasInc3", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcProNasInc3.MaxLength = 2
            Me.Columns.Add(Me.dcProNasInc3)
            Me.dcTipoSoggInc3 = New System.Data.DataColumn("TipoSoggInc3", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTipoSoggInc3)
            Me.dcCodComResInc3 = New System.Data.DataColumn("CodComResInc3", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodComResInc3.MaxLength = 4
            Me.Columns.Add(Me.dcCodComResInc3)
            Me.dcComResInc3 = New System.Data.DataColumn("ComResInc3", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComResInc3.MaxLength = 28
            Me.Columns.Add(Me.dcComResInc3)
            Me.dcProResInc3 = New System.Data.DataColumn("ProResInc3", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcProResInc3.MaxLength = 2
            Me.Columns.Add(Me.dcProResInc3)
            Me.dcIndResInc3 = New System.Data.DataColumn("IndResInc3", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcIndResInc3.MaxLength = 30
            Me.Columns.Add(Me.dcIndResInc3)
            Me.dcCapResInc3 = New System.Data.DataColumn("CapResInc3", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCapResInc3.MaxLength = 5
            Me.Columns.Add(Me.dcCapResInc3)
            Me.dcTelefonoInc3 = New System.Data.DataColumn("TelefonoInc3", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcTelefonoInc3.MaxLength = 14
            Me.Columns.Add(Me.dcTelefonoInc3)
            Me.dcCodAnaInc4 = New System.Data.DataColumn("CodAnaInc4", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodAnaInc4.MaxLength = 12
            Me.Columns.Add(Me.dcCodAnaInc4)
            Me.dcDatVarCarInc4 = New System.Data.DataColumn("DatVarCarInc4", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarCarInc4.MaxLength = 8
            Me.Columns.Add(Me.dcDatVarCarInc4)
            Me.dcOraVarCarInc4 = New System.Data.DataColumn("OraVarCarInc4", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarCarInc4.MaxLength = 6
            Me.Columns.Add(Me.dcOraVarCarInc4)
            Me.dcDatVarAnaInc4 = New System.Data.DataColumn("DatVarAnaInc4", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarAnaInc4.MaxLength = 8
            Me.Columns.Add(Me.dcDatVarAnaInc4)
            Me.dcOraVarAnaInc4 = New System.Data.DataColumn("OraVarAnaInc4", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarAnaInc4.MaxLength = 6
            Me.Columns.Add(Me.dcOraVarAnaInc4)
            Me.dcCodFisInc4 = New System.Data.DataColumn("CodFisInc4", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodFisInc4.MaxLength = 16
            Me.Columns.Add(Me.dcCodFisInc4)
            Me.dcCognomeInc4 = New System.Data.DataColumn("CognomeInc4", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCognomeInc4.MaxLength = 38
            Me.Columns.Add(Me.dcCognomeInc4)
            Me.dcNomeInc4 = New System.Data.DataColumn("NomeInc4", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcNomeInc4.MaxLength = 20
            Me.Columns.Add(Me.dcNomeInc4)
            Me.dcSessoInc4 = New System.Data.DataColumn("SessoInc4", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcSessoInc4.MaxLength = 1
            Me.Columns.Add(Me.dcSessoInc4)
            Me.dcDatNasInc4 = New System.Data.DataColumn("DatNasInc4", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatNasInc4.MaxLength = 8
            Me.Columns.Add(Me.dcDatNasInc4)
            Me.dcCodComNasInc4 = New System.Data.DataColumn("CodComNasInc4", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodComNasInc4.MaxLength = 4
            Me.Columns.Add(Me.dcCodComNasInc4)
            Me.dcComNasInc4 = New System.Data.DataColumn("ComNasInc4", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComNasInc4.MaxLength = 28
            Me.Columns.Add(Me.dcComNasInc4)
            Me.dcProNasInc4 = New System.Data.DataColumn("ProNasInc4", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcProNasInc4.MaxLength = 2
            Me.Columns.Add(Me.dcProNasInc4)
            Me.dcTipoSoggInc4 = New System.Data.DataColumn("TipoSoggInc4", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTipoSoggInc4)
            Me.dcCodComResInc4 = New System.Data.DataColumn("CodComResInc4", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodComResInc4.MaxLength = 4
            Me.Columns.Add(Me.dcCodComResInc4)
            Me.dcComResInc4 = New System.Data.DataColumn("ComResInc4", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComResInc4.MaxLength = 28
            Me.Columns.Add(Me.dcComResInc4)
            Me.dcProResInc4 = New System.Data.DataColumn("ProResInc4", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcProResInc4.MaxLength = 2
            Me.Columns.Add(Me.dcProResInc4)
            Me.dcIndResInc4 = New System.Data.DataColumn("IndResInc4", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcIndResInc4.MaxLength = 30
            Me.Columns.Add(Me.dcIndResInc4)
            Me.dcCapResInc4 = New System.Data.DataColumn("CapResInc4", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCapResInc4.MaxLength = 5
            Me.Columns.Add(Me.dcCapResInc4)
            Me.dcTelefonoInc4 = New System.Data.DataColumn("TelefonoInc4", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcTelefonoInc4.MaxLength = 14
            Me.Columns.Add(Me.dcTelefonoInc4)
            Me.dcCodAnaInc5 = New System.Data.DataColumn("CodAnaInc5", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodAnaInc5.MaxLength = 12
            Me.Columns.Add(Me.dcCodAnaInc5)
            Me.dcDatVarCarInc5 = New System.Data.DataColumn("DatVarCarInc5", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarCarInc5.MaxLength = 8
            Me.Columns.Add(Me.dcDatVarCarInc5)
            Me.dcOraVarCarInc5 = New System.Data.DataColumn("OraVarCarInc5", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarCarInc5.MaxLength = 6
            Me.Columns.Add(Me.dcOraVarCarInc5)
            Me.dcDatVarAnaInc5 = New System.Data.DataColumn("DatVarAnaInc5", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarAnaInc5.MaxLength = 8
            Me.Columns.Add(Me.dcDatVarAnaInc5)
            Me.dcOraVarAnaInc5 = New System.Data.DataColumn("OraVarAnaInc5", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarAnaInc5.MaxLength = 6
            Me.Columns.Add(Me.dcOraVarAnaInc5)
            Me.dcCodFisInc5 = New System.Data.DataColumn("CodFisInc5", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodFisInc5.MaxLength = 16
            Me.Columns.Add(Me.dcCodFisInc5)
            Me.dcCognomeInc5 = New System.Data.DataColumn("CognomeInc5", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCognomeInc5.MaxLength = 38
            Me.Columns.Add(Me.dcCognomeInc5)
            Me.dcNomeInc5 = New System.Data.DataColumn("NomeInc5", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcNomeInc5.MaxLength = 20
            Me.Columns.Add(Me.dcNomeInc5)
            Me.dcSessoInc5 = New System.Data.DataColumn("SessoInc5", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcSessoInc5.MaxLength = 1
            Me.Columns.Add(Me.dcSessoInc5)
            Me.dcDatNasInc5 = New System.Data.DataColumn("DatNasInc5", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatNasInc5.MaxLength = 8
            Me.Columns.Add(Me.dcDatNasInc5)
            Me.dcCodComNasInc5 = New System.Data.DataColumn("CodComNasInc5", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodComNasInc5.MaxLength = 4
            Me.Columns.Add(Me.dcCodComNasInc5)
            Me.dcComNasInc5 = New System.Data.DataColumn("ComNasInc5", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComNasInc5.MaxLength = 28
            Me.Columns.Add(Me.dcComNasInc5)
            Me.dcProNasInc5 = New System.Data.DataColumn("ProNasInc5", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcProNasInc5.MaxLength = 2
            Me.Columns.Add(Me.dcProNasInc5)
            Me.dcTipoSoggInc5 = New System.Data.DataColumn("TipoSoggInc5", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTipoSoggInc5)
            Me.dcCodComResInc5 = New System.Data.DataColumn("CodComResInc5", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodComResInc5.MaxLength = 4
            Me.Columns.Add(Me.dcCodComResInc5)
            Me.dcComResInc5 = New System.Data.DataColumn("ComResInc5", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComResInc5.MaxLength = 28
            Me.Columns.Add(Me.dcComResInc5)
            Me.dcProResInc5 = New System.Data.DataColumn("ProResInc5", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcProResInc5.MaxLength = 2
            Me.Columns.Add(Me.dcProResInc5)
            Me.dcIndResInc5 = New System.Data.DataColumn("IndResInc5", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcIndResInc5.MaxLength = 30
            Me.Columns.Add(Me.dcIndResInc5)
            Me.dcCapResInc5 = New System.Data.DataColumn("CapResInc5", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCapResInc5.MaxLength = 5
            Me.Columns.Add(Me.dcCapResInc5)
            Me.dcTelefonoInc5 = New System.Data.DataColumn("TelefonoInc5", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcTelefonoInc5.MaxLength = 14
            Me.Columns.Add(Me.dcTelefonoInc5)
            Me.dcScaForn_IRAP = New System.Data.DataColumn("ScaForn_IRAP", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcScaForn_IRAP.MaxLength = 1
            Me.Columns.Add(Me.dcScaForn_IRAP)
            Me.dcDatIniProc_IRAP = New System.Data.DataColumn("DatIniProc_IRAP", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatIniProc_IRAP.MaxLength = 8
            Me.Columns.Add(Me.dcDatIniProc_IRAP)
            Me.dcDatFinProc_IRAP = New System.Data.DataColumn("DatFinProc_IRAP", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatFinProc_IRAP.MaxLength = 8
            Me.Columns.Add(Me.dcDatFinProc_IRAP)
            Me.dcNoTerm_IRAP = New System.Data.DataColumn("NoTerm_IRAP", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcNoTerm_IRAP.MaxLength = 1
            Me.Columns.Add(Me.dcNoTerm_IRAP)
            Me.dcMailInviataIrap = New System.Data.DataColumn("MailInviataIrap", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcMailInviataIrap.MaxLength = 1
            Me.Columns.Add(Me.dcMailInviataIrap)
            Me.dcMailImpTelIrap = New System.Data.DataColumn("MailImpTelIrap", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcMailImpTelIrap.MaxLength = 1
            Me.Columns.Add(Me.dcMailImpTelIrap)
            Me.dcMailInviataRiepSC = New System.Data.DataColumn("MailInviataRiepSC", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcMailInviataRiepSC.MaxLength = 1
            Me.Columns.Add(Me.dcMailInviataRiepSC)
            Me.dcMailInviataRiepENC = New System.Data.DataColumn("MailInviataRiepENC", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcMailInviataRiepENC.MaxLength = 1
            Me.Columns.Add(Me.dcMailInviataRiepENC)
            Me.dcMailInviataRiepCNM = New System.Data.DataColumn("MailInviataRiepCNM", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcMailInviataRiepCNM.MaxLength = 1
            Me.Columns.Add(Me.dcMailInviataRiepCNM)
            Me.dcMailInviataVerSC = New System.Data.DataColumn("MailInviataVerSC", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcMailInviataVerSC.MaxLength = 1
            Me.Columns.Add(Me.dcMailInviataVerSC)
            Me.dcMailInviataVerENC = New System.Data.DataColumn("MailInviataVerENC", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcMailInviataVerENC.MaxLength = 1
            Me.Columns.Add(Me.dcMailInviataVerENC)
            Me.dcRegione = New System.Data.DataColumn("Regione", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRegione.MaxLength = 25
            Me.Columns.Add(Me.dcRegione)
            Me.dcMailInviataSaldoIAcc = New System.Data.DataColumn("MailInviataSaldoIAcc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcMailInviataSaldoIAcc.MaxLength = 1
            Me.Columns.Add(Me.dcMailInviataSaldoIAcc)
            Me.dcMailInviataIIAcc = New System.Data.DataColumn("MailInviataIIAcc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcMailInviataIIAcc.MaxLength = 1
            Me.Columns.Add(Me.dcMailInviataIIAcc)
            Me.dcMailInviataCirc = New System.Data.DataColumn("MailInviataCirc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcMailInviataCirc.MaxLength = 1
            Me.Columns.Add(Me.dcMailInviataCirc)
            Me.dcMailInviataVers = New System.Data.DataColumn("MailInviataVers", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcMailInviataVers.MaxLength = 1
            Me.Columns.Add(Me.dcMailInviataVers)
            Me.dcMailInvVersamenti = New System.Data.DataColumn("MailInvVersamenti", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcMailInvVersamenti.MaxLength = 1
            Me.Columns.Add(Me.dcMailInvVersamenti)
            Me.dcForzaDati = New System.Data.DataColumn("ForzaDati", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcForzaDati.MaxLength = 1
            Me.Columns.Add(Me.dcForzaDati)
            Me.dcStpDatCarR = New System.Data.DataColumn("StpDatCarR", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStpDatCarR)
            Me.dcCollImmobiliDis = New System.Data.DataColumn("CollImmobiliDis", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCollImmobiliDis.MaxLength = 1
            Me.Columns.Add(Me.dcCollImmobiliDis)
            Me.dcVariazioneCodFis = New System.Data.DataColumn("VariazioneCodFis", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVariazioneCodFis)
            Me.dcStatoPost = New System.Data.DataColumn("StatoPost", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoPost)
            Me.dcS_OldIC = New System.Data.DataColumn("S_OldIC", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_OldIC.MaxLength = 1
            Me.Columns.Add(Me.dcS_OldIC)
            Me.dcS_OldF = New System.Data.DataColumn("S_OldF", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_OldF.MaxLength = 1
            Me.Columns.Add(Me.dcS_OldF)
            Me.dcS_OldI = New System.Data.DataColumn("S_OldI", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_OldI.MaxLength = 1
            Me.Columns.Add(Me.dcS_OldI)
            Me.dcS_OldK = New System.Data.DataColumn("S_OldK", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_OldK.MaxLength = 1
            Me.Columns.Add(Me.dcS_OldK)
            Me.dcS_OldM = New System.Data.DataColumn("S_OldM", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_OldM.MaxLength = 1
            Me.Columns.Add(Me.dcS_OldM)
            Me.dcS_OldN = New System.Data.DataColumn("S_OldN", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_OldN.MaxLength = 1
            Me.Columns.Add(Me.dcS_OldN)
            Me.dcS_OldPN = New System.Data.DataColumn("S_OldPN", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_OldPN.MaxLength = 1
            Me.Columns.Add(Me.dcS_OldPN)
            Me.dcS_OldX = New System.Data.DataColumn("S_OldX", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_OldX.MaxLength = 1
            Me.Columns.Add(Me.dcS_OldX)
            Me.dcS_OldO = New System.Data.DataColumn("S_OldO", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_OldO.MaxLength = 1
            Me.Columns.Add(Me.dcS_OldO)
            Me.dcS_OldQ = New System.Data.DataColumn("S_OldQ", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_OldQ.MaxLength = 1
            Me.Columns.Add(Me.dcS_OldQ)
            Me.dcS_OldU = New System.Data.DataColumn("S_OldU", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_OldU.MaxLength = 1
            Me.Columns.Add(Me.dcS_OldU)
            Me.dcS_OldComp = New System.Data.DataColumn("S_OldComp", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_OldComp.MaxLength = 1
            Me.Columns.Add(Me.dcS_OldComp)
            Me.dcS_OldV = New System.Data.DataColumn("S_OldV", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_OldV.MaxLength = 1
            Me.Columns.Add(Me.dcS_OldV)
            Me.dcS_OldZ = New System.Data.DataColumn("S_OldZ", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_OldZ.MaxLength = 1
            Me.Columns.Add(Me.dcS_OldZ)
            Me.dcS_OldTer = New System.Data.DataColumn("S_OldTer", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_OldTer.MaxLength = 1
            Me.Columns.Add(Me.dcS_OldTer)
            Me.dcS_OldFab = New System.Data.DataColumn("S_OldFab", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_OldFab.MaxLength = 1
            Me.Columns.Add(Me.dcS_OldFab)
            Me.dcS_OldAC = New System.Data.DataColumn("S_OldAC", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_OldAC.MaxLength = 1
            Me.Columns.Add(Me.dcS_OldAC)
            Me.dcS_OldFC = New System.Data.DataColumn("S_OldFC", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_OldFC.MaxLength = 1
            Me.Columns.Add(Me.dcS_OldFC)
            Me.dcS_OldEC = New System.Data.DataColumn("S_OldEC", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_OldEC.MaxLength = 1
            Me.Columns.Add(Me.dcS_OldEC)
            Me.dcS_OldTN = New System.Data.DataColumn("S_OldTN", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_OldTN.MaxLength = 1
            Me.Columns.Add(Me.dcS_OldTN)
            Me.dcS_OldGN = New System.Data.DataColumn("S_OldGN", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_OldGN.MaxLength = 1
            Me.Columns.Add(Me.dcS_OldGN)
            Me.dcS_OldGC = New System.Data.DataColumn("S_OldGC", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_OldGC.MaxLength = 1
            Me.Columns.Add(Me.dcS_OldGC)
            Me.dcS_OldRJ = New System.Data.DataColumn("S_OldRJ", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_OldRJ.MaxLength = 1
            Me.Columns.Add(Me.dcS_OldRJ)
            Me.dcS_OldCE = New System.Data.DataColumn("S_OldCE", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_OldCE.MaxLength = 1
            Me.Columns.Add(Me.dcS_OldCE)
            Me.dcS_OldNI = New System.Data.DataColumn("S_OldNI", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_OldNI.MaxLength = 1
            Me.Columns.Add(Me.dcS_OldNI)
            Me.dcS_OldOS = New System.Data.DataColumn("S_OldOS", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_OldOS.MaxLength = 1
            Me.Columns.Add(Me.dcS_OldOS)
            Me.dcS_OldS = New System.Data.DataColumn("S_OldS", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_OldS.MaxLength = 1
            Me.Columns.Add(Me.dcS_OldS)
            Me.dcS_OldSocNoOp = New System.Data.DataColumn("S_OldSocNoOp", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_OldSocNoOp.MaxLength = 1
            Me.Columns.Add(Me.dcS_OldSocNoOp)
            Me.dcM_OldNF = New System.Data.DataColumn("M_OldNF", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcM_OldNF.MaxLength = 1
            Me.Columns.Add(Me.dcM_OldNF)
            Me.dcM_OldNX = New System.Data.DataColumn("M_OldNX", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcM_OldNX.MaxLength = 1
            Me.Columns.Add(Me.dcM_OldNX)
            Me.dcM_OldNR = New System.Data.DataColumn("M_OldNR", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcM_OldNR.MaxLength = 1
            Me.Columns.Add(Me.dcM_OldNR)
            Me.dcM_OldNE = New System.Data.DataColumn("M_OldNE", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcM_OldNE.MaxLength = 1
            Me.Columns.Add(Me.dcM_OldNE)
            Me.dcM_OldNC = New System.Data.DataColumn("M_OldNC", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcM_OldNC.MaxLength = 1
            Me.Columns.Add(Me.dcM_OldNC)
            Me.dcM_OldMF = New System.Data.DataColumn("M_OldMF", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcM_OldMF.MaxLength = 1
            Me.Columns.Add(Me.dcM_OldMF)
            Me.dcM_OldMX = New System.Data.DataColumn("M_OldMX", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcM_OldMX.MaxLength = 1
            Me.Columns.Add(Me.dcM_OldMX)
            Me.dcM_OldMR = New System.Data.DataColumn("M_OldMR", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcM_OldMR.MaxLength = 1
            Me.Columns.Add(Me.dcM_OldMR)
            Me.dcM_OldME = New System.Data.DataColumn("M_OldME", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcM_OldME.MaxLength = 1
            Me.Columns.Add(Me.dcM_OldME)
            Me.dcM_OldMC = New System.Data.DataColumn("M_OldMC", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcM_OldMC.MaxLength = 1
            Me.Columns.Add(Me.dcM_OldMC)
            Me.dcM_OldCC = New System.Data.DataColumn("M_OldCC", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcM_OldCC.MaxLength = 1
            Me.Columns.Add(Me.dcM_OldCC)
            Me.dcM_OldCN = New System.Data.DataColumn("M_OldCN", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcM_OldCN.MaxLength = 1
            Me.Columns.Add(Me.dcM_OldCN)
            Me.dcM_OldCK = New System.Data.DataColumn("M_OldCK", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcM_OldCK.MaxLength = 1
            Me.Columns.Add(Me.dcM_OldCK)
            Me.dcM_OldCS = New System.Data.DataColumn("M_OldCS", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcM_OldCS.MaxLength = 1
            Me.Columns.Add(Me.dcM_OldCS)
            Me.dcE_OldIE = New System.Data.DataColumn("E_OldIE", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_OldIE.MaxLength = 1
            Me.Columns.Add(Me.dcE_OldIE)
            Me.dcE_OldA = New System.Data.DataColumn("E_OldA", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_OldA.MaxLength = 1
            Me.Columns.Add(Me.dcE_OldA)
            Me.dcE_OldB = New System.Data.DataColumn("E_OldB", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_OldB.MaxLength = 1
            Me.Columns.Add(Me.dcE_OldB)
            Me.dcE_OldC = New System.Data.DataColumn("E_OldC", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_OldC.MaxLength = 1
            Me.Columns.Add(Me.dcE_OldC)
            Me.dcE_OldD = New System.Data.DataColumn("E_OldD", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_OldD.MaxLength = 1
            Me.Columns.Add(Me.dcE_OldD)
            Me.dcE_OldE = New System.Data.DataColumn("E_OldE", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_OldE.MaxLength = 1
            Me.Columns.Add(Me.dcE_OldE)
            Me.dcE_OldF = New System.Data.DataColumn("E_OldF", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_OldF.MaxLength = 1
            Me.Columns.Add(Me.dcE_OldF)
            Me.dcE_OldG = New System.Data.DataColumn("E_OldG", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_OldG.MaxLength = 1
            Me.Columns.Add(Me.dcE_OldG)
            Me.dcE_OldH = New System.Data.DataColumn("E_OldH", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_OldH.MaxLength = 1
            Me.Columns.Add(Me.dcE_OldH)
            Me.dcE_OldI = New System.Data.DataColumn("E_OldI", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_OldI.MaxLength = 1
            Me.Columns.Add(Me.dcE_OldI)
            Me.dcE_OldK = New System.Data.DataColumn("E_OldK", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_OldK.MaxLength = 1
            Me.Columns.Add(Me.dcE_OldK)
            Me.dcE_OldL = New System.Data.DataColumn("E_OldL", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_OldL.MaxLength = 1
            Me.Columns.Add(Me.dcE_OldL)
            Me.dcE_OldM = New System.Data.DataColumn("E_OldM", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_OldM.MaxLength = 1
            Me.Columns.Add(Me.dcE_OldM)
            Me.dcE_OldN = New System.Data.DataColumn("E_OldN", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_OldN.MaxLength = 1
            Me.Columns.Add(Me.dcE_OldN)
            Me.dcE_OldPN = New System.Data.DataColumn("E_OldPN", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_OldPN.MaxLength = 1
            Me.Columns.Add(Me.dcE_OldPN)
            Me.dcE_OldX = New System.Data.DataColumn("E_OldX", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_OldX.MaxLength = 1
            Me.Columns.Add(Me.dcE_OldX)
            Me.dcE_OldO = New System.Data.DataColumn("E_OldO", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_OldO.MaxLength = 1
            Me.Columns.Add(Me.dcE_OldO)
            Me.dcE_OldQ = New System.Data.DataColumn("E_OldQ", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_OldQ.MaxLength = 1
            Me.Columns.Add(Me.dcE_OldQ)
            Me.dcE_OldZ = New System.Data.DataColumn("E_OldZ", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_OldZ.MaxLength = 1
            Me.Columns.Add(Me.dcE_OldZ)
            Me.dcE_OldProOneri = New System.Data.DataColumn("E_OldProOneri", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_OldProOneri.MaxLength = 1
            Me.Columns.Add(Me.dcE_OldProOneri)
            Me.dcE_OldT = New System.Data.DataColumn("E_OldT", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_OldT.MaxLength = 1
            Me.Columns.Add(Me.dcE_OldT)
            Me.dcE_OldU = New System.Data.DataColumn("E_OldU", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_OldU.MaxLength = 1
            Me.Columns.Add(Me.dcE_OldU)
            Me.dcE_OldW = New System.Data.DataColumn("E_OldW", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_OldW.MaxLength = 1
            Me.Columns.Add(Me.dcE_OldW)
            Me.dcE_OldAC = New System.Data.DataColumn("E_OldAC", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_OldAC.MaxLength = 1
            Me.Columns.Add(Me.dcE_OldAC)
            Me.dcE_OldFC = New System.Data.DataColumn("E_OldFC", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_OldFC.MaxLength = 1
            Me.Columns.Add(Me.dcE_OldFC)
            Me.dcE_OldEC = New System.Data.DataColumn("E_OldEC", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_OldEC.MaxLength = 1
            Me.Columns.Add(Me.dcE_OldEC)
            Me.dcE_OldCE = New System.Data.DataColumn("E_OldCE", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_OldCE.MaxLength = 1
            Me.Columns.Add(Me.dcE_OldCE)
            Me.dcE_OldComp = New System.Data.DataColumn("E_OldComp", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_OldComp.MaxLength = 1
            Me.Columns.Add(Me.dcE_OldComp)
            Me.dcE_OldSocNoOp = New System.Data.DataColumn("E_OldSocNoOp", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_OldSocNoOp.MaxLength = 1
            Me.Columns.Add(Me.dcE_OldSocNoOp)
            Me.dcCodFisInt = New System.Data.DataColumn("CodFisInt", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodFisInt.MaxLength = 16
            Me.Columns.Add(Me.dcCodFisInt)
            Me.dcCognomeInt = New System.Data.DataColumn("CognomeInt", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCognomeInt.MaxLength = 60
            Me.Columns.Add(Me.dcCognomeInt)
            Me.dcNomeInt = New System.Data.DataColumn("NomeInt", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcNomeInt.MaxLength = 20
            Me.Columns.Add(Me.dcNomeInt)
            Me.dcFirmaInt = New System.Data.DataColumn("FirmaInt", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcFirmaInt)
            Me.dcTitoloInt = New System.Data.DataColumn("TitoloInt", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcTitoloInt.MaxLength = 8
            Me.Columns.Add(Me.dcTitoloInt)
            Me.dcCodFisInt_CNM = New System.Data.DataColumn("CodFisInt_CNM", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodFisInt_CNM.MaxLength = 16
            Me.Columns.Add(Me.dcCodFisInt_CNM)
            Me.dcCognomeInt_CNM = New System.Data.DataColumn("CognomeInt_CNM", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCognomeInt_CNM.MaxLength = 60
            Me.Columns.Add(Me.dcCognomeInt_CNM)
            Me.dcNomeInt_CNM = New System.Data.DataColumn("NomeInt_CNM", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcNomeInt_CNM.MaxLength = 20
            Me.Columns.Add(Me.dcNomeInt_CNM)
            Me.dcFirmaInt_CNM = New System.Data.DataColumn("FirmaInt_CNM", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcFirmaInt_CNM)
            Me.dcTitoloInt_CNM = New System.Data.DataColumn("TitoloInt_CNM", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcTitoloInt_CNM.MaxLength = 8
            Me.Columns.Add(Me.dcTitoloInt_CNM)
            Me.dcCodFisInt_IRAP = New System.Data.DataColumn("CodFisInt_IRAP", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodFisInt_IRAP.MaxLength = 16
            Me.Columns.Add(Me.dcCodFisInt_IRAP)
            Me.dcCognomeInt_IRAP = New System.Data.DataColumn("CognomeInt_IRAP", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCognomeInt_IRAP.MaxLength = 60
            Me.Columns.Add(Me.dcCognomeInt_IRAP)
            Me.dcNomeInt_IRAP = New System.Data.DataColumn("NomeInt_IRAP", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcNomeInt_IRAP.MaxLength = 20
            Me.Columns.Add(Me.dcNomeInt_IRAP)
            Me.dcFirmaInt_IRAP = New System.Data.DataColumn("FirmaInt_IRAP", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcFirmaInt_IRAP)
            Me.dcTitoloInt_IRAP = New System.Data.DataColumn("TitoloInt_IRAP", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcTitoloInt_IRAP.MaxLength = 8
            Me.Columns.Add(Me.dcTitoloInt_IRAP)
            Me.dcE_OldTR = New System.Data.DataColumn("E_OldTR", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_OldTR.MaxLength = 1
            Me.Columns.Add(Me.dcE_OldTR)
            Me.dcE_OldAcconti = New System.Data.DataColumn("E_OldAcconti", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_OldAcconti.MaxLength = 1
            Me.Columns.Add(Me.dcE_OldAcconti)
            Me.dcS_OldTR = New System.Data.DataColumn("S_OldTR", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_OldTR.MaxLength = 1
            Me.Columns.Add(Me.dcS_OldTR)
            Me.dcS_OldAcconti = New System.Data.DataColumn("S_OldAcconti", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_OldAcconti.MaxLength = 1
            Me.Columns.Add(Me.dcS_OldAcconti)
            Me.dcModVersEP = New System.Data.DataColumn("ModVersEP", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcModVersEP)
            Me.dcVarLeg = New System.Data.DataColumn("VarLeg", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarLeg.MaxLength = 6
            Me.Columns.Add(Me.dcVarLeg)
            Me.dcVarFis = New System.Data.DataColumn("VarFis", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarFis.MaxLength = 6
            Me.Columns.Add(Me.dcVarFis)
            Me.dcS_OldI_2 = New System.Data.DataColumn("S_OldI_2", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_OldI_2.MaxLength = 1
            Me.Columns.Add(Me.dcS_OldI_2)
            Me.dcS_OldO_2 = New System.Data.DataColumn("S_OldO_2", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_OldO_2.MaxLength = 1
            Me.Columns.Add(Me.dcS_OldO_2)
            Me.dcS_OldV_2 = New System.Data.DataColumn("S_OldV_2", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_OldV_2.MaxLength = 1
            Me.Columns.Add(Me.dcS_OldV_2)
            Me.dcS_OldOP = New System.Data.DataColumn("S_OldOP", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_OldOP.MaxLength = 1
            Me.Columns.Add(Me.dcS_OldOP)
            Me.dcS_OldH = New System.Data.DataColumn("S_OldH", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_OldH.MaxLength = 1
            Me.Columns.Add(Me.dcS_OldH)
            Me.dcS_OldL = New System.Data.DataColumn("S_OldL", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_OldL.MaxLength = 1
            Me.Columns.Add(Me.dcS_OldL)
            Me.dcS_OldT = New System.Data.DataColumn("S_OldT", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_OldT.MaxLength = 1
            Me.Columns.Add(Me.dcS_OldT)
            Me.dcS_OldRS = New System.Data.DataColumn("S_OldRS", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_OldRS.MaxLength = 1
            Me.Columns.Add(Me.dcS_OldRS)
            Me.dcS_OldVO = New System.Data.DataColumn("S_OldVO", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_OldVO.MaxLength = 1
            Me.Columns.Add(Me.dcS_OldVO)
            Me.dcS_OldDI = New System.Data.DataColumn("S_OldDI", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_OldDI.MaxLength = 1
            Me.Columns.Add(Me.dcS_OldDI)
            Me.dcAddIRES = New System.Data.DataColumn("AddIRES", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAddIRES.MaxLength = 1
            Me.Columns.Add(Me.dcAddIRES)
            Me.dcImpresaSociale = New System.Data.DataColumn("ImpresaSociale", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcImpresaSociale.MaxLength = 1
            Me.Columns.Add(Me.dcImpresaSociale)
            Me.dcS_OldDirCam = New System.Data.DataColumn("S_OldDirCam", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_OldDirCam.MaxLength = 1
            Me.Columns.Add(Me.dcS_OldDirCam)
            Me.dcE_OldDirCam = New System.Data.DataColumn("E_OldDirCam", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_OldDirCam.MaxLength = 1
            Me.Columns.Add(Me.dcE_OldDirCam)
            Me.dcE_OldOP = New System.Data.DataColumn("E_OldOP", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_OldOP.MaxLength = 1
            Me.Columns.Add(Me.dcE_OldOP)
            Me.dcE_OldDI = New System.Data.DataColumn("E_OldDI", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_OldDI.MaxLength = 1
            Me.Columns.Add(Me.dcE_OldDI)
            Me.dcE_OldVO = New System.Data.DataColumn("E_OldVO", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_OldVO.MaxLength = 1
            Me.Columns.Add(Me.dcE_OldVO)
            Me.dcCodCafCassFisc = New System.Data.DataColumn("CodCafCassFisc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodCafCassFisc.MaxLength = 3
            Me.Columns.Add(Me.dcCodCafCassFisc)
            Me.dcStatoOTPImpTelRedd = New System.Data.DataColumn("StatoOTPImpTelRedd", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoOTPImpTelRedd)
            Me.dcStatoOTPImpTelIrap = New System.Data.DataColumn("StatoOTPImpTelIrap", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoOTPImpTelIrap)
            Me.dcStatoOTPImpTelCNM = New System.Data.DataColumn("StatoOTPImpTelCNM", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoOTPImpTelCNM)
            Me.dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(Me.dcSys_NumArc)
            Me.dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(Me.dcSys_Identity)
            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc760_001", New DataColumn() {Me.dcKeyDic, Me.dcSys_NumArc}, True))
        End Sub 
    End Class
    
End Class
