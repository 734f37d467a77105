Partial Public Class dsTraIMP_Anagrafica
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region "Tabella IMP_001"

    Partial Public Class _IMP_001DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable


        ''' <summary>
        ''' Builds every column of the table and then bridator one enforced constraint. It must run
        ''' once per instance, because a second call would add column names that already exist
        ''' and ADO.NET throws DuplicateNameException. The order of the Columns.Add calls fixes
        ''' each column's ordinal, so moving a block shifts the position of every later column
        ''' for any code or file that reads columns by index. The unique constraint at the end
        ''' names dcKeyDic and dcSys_NumArc, so it has to stay after both columns are added.
        ''' Each column is built with no expression and MappingType.Element, so DataSet XML
        ''' writes it as a child element named after the column, and renaming a column renames
        ''' that element in exchanged XML.
        ''' </summary>
        Private Sub InitClass()

            'Proprietà di colonna FLAG 
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength on a string column is enforced, not advisory. Assigning a longer value
            ' throws ArgumentException instead of truncating, so imported text has to be cut
            ' or checked before it is stored. Every MaxLength in this method behaves the same
            ' way. Apart from KeyDic, Sys_NumArc and Sys_Identity, every column keeps the
            ' default AllowDBNull and accepts DBNull.
            dcFLAG.MaxLength = 1
            Columns.Add(dcFLAG)

            'Proprietà di colonna DatVar 
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' DatVar, OraVar, IniPer, FinPer and DatNas are plain text. The table does no date
            ' or time check on them, and sorting or comparing them works character by
            ' character, not as dates.
            dcDatVar.MaxLength = 6
            Columns.Add(dcDatVar)

            'Proprietà di colonna OraVar 
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Columns.Add(dcOraVar)

            'Proprietà di colonna FlagEdit 
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Columns.Add(dcFlagEdit)

            'Proprietà di colonna KeyDic 
            dcKeyDic = New DataColumn("KeyDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcKeyDic.MaxLength = 6
            ' "PK" is only an extended property, and ADO.NET gives it no behaviour. It does
            ' not put the column into the table's PrimaryKey and does not stop duplicate
            ' values; any meaning comes from code that reads ExtendedProperties. Of the
            ' columns flagged this way, only KeyDic belongs to the key the table enforces, and
            ' Sys_NumArc, which is in that key, carries no flag.
            dcKeyDic.ExtendedProperties.Add("PK", True)
            Columns.Add(dcKeyDic)

            'Proprietà di colonna KeyRagSoc 
            dcKeyRagSoc = New DataColumn("KeyRagSoc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' KeyRagSoc allows 40 characters while RagSoc allows 60. A RagSoc value longer
            ' than 40 characters cannot be copied into KeyRagSoc unchanged.
            dcKeyRagSoc.MaxLength = 40
            dcKeyRagSoc.ExtendedProperties.Add("PK", True)
            Columns.Add(dcKeyRagSoc)

            'Proprietà di colonna KeyCodFis 
            dcKeyCodFis = New DataColumn("KeyCodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' KeyCodFis allows 17 characters, one more than CodFis allows. A 17-character
            ' value copied from KeyCodFis into CodFis exceeds the 16-character limit and is
            ' rejected.
            dcKeyCodFis.MaxLength = 17
            dcKeyCodFis.ExtendedProperties.Add("PK", True)
            Columns.Add(dcKeyCodFis)

            'Proprietà di colonna SubIns 
            dcSubIns = New DataColumn("SubIns", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSubIns.MaxLength = 1
            Columns.Add(dcSubIns)

            'Proprietà di colonna CodAnag 
            dcCodAnag = New DataColumn("CodAnag", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CodAnag allows 12 characters and is flagged "PK" like the other identifying
            ' columns. The flag alone does not make bridator values unique in this table.
            dcCodAnag.MaxLength = 12
            dcCodAnag.ExtendedProperties.Add("PK", True)
            Columns.Add(dcCodAnag)

            'Proprietà di colonna TipoDich 
            dcTipoDich = New DataColumn("TipoDich", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            dcTipoDich.ExtendedProperties.Add("PK", True)
            Columns.Add(dcTipoDich)

            'Proprietà di colonna PrgTipoDichRed 
            dcPrgTipoDichRed = New DataColumn("PrgTipoDichRed", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            dcPrgTipoDichRed.ExtendedProperties.Add("PK", True)
            Columns.Add(dcPrgTipoDichRed)

            'Proprietà di colonna ReddIrap 
            dcReddIrap = New DataColumn("ReddIrap", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            dcReddIrap.ExtendedProperties.Add("PK", True)
            Columns.Add(dcReddIrap)

            'Proprietà di colonna PrgTipoDichIrap 
            dcPrgTipoDichIrap = New DataColumn("PrgTipoDichIrap", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            dcPrgTipoDichIrap.ExtendedProperties.Add("PK", True)
            Columns.Add(dcPrgTipoDichIrap)

            'Proprietà di colonna TipoDichSemp770 
            dcTipoDichSemp770 = New DataColumn("TipoDichSemp770", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' TipoDichSemp770 is flagged "PK" as an Int16 column. DBNull is still accepted
            ' here, because the flag sets no AllowDBNull rule.
            dcTipoDichSemp770.ExtendedProperties.Add("PK", True)
            Columns.Add(dcTipoDichSemp770)

            'Proprietà di colonna CorrIntParz770 
            dcCorrIntParz770 = New DataColumn("CorrIntParz770", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCorrIntParz770.MaxLength = 1
            ' CorrIntParz770 is the only one-character string flagged "PK". Values longer than
            ' one character are refused on assignment.
            dcCorrIntParz770.ExtendedProperties.Add("PK", True)
            Columns.Add(dcCorrIntParz770)

            'Proprietà di colonna TipoDichIrap 
            dcTipoDichIrap = New DataColumn("TipoDichIrap", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            dcTipoDichIrap.ExtendedProperties.Add("PK", True)
            Columns.Add(dcTipoDichIrap)

            'Proprietà di colonna TipoDichCNM 
            dcTipoDichCNM = New DataColumn("TipoDichCNM", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            dcTipoDichCNM.ExtendedProperties.Add("PK", True)
            Columns.Add(dcTipoDichCNM)

            'Proprietà di colonna IniPer 
            dcIniPer = New DataColumn("IniPer", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' IniPer and FinPer are both flagged "PK" and share the 8-character limit, so a
            ' period that does not fit in 8 characters cannot be stored in either.
            dcIniPer.MaxLength = 8
            dcIniPer.ExtendedProperties.Add("PK", True)
            Columns.Add(dcIniPer)

            'Proprietà di colonna FinPer 
            dcFinPer = New DataColumn("FinPer", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFinPer.MaxLength = 8
            dcFinPer.ExtendedProperties.Add("PK", True)
            Columns.Add(dcFinPer)

            'Proprietà di colonna Simulazione 
            dcSimulazione = New DataColumn("Simulazione", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSimulazione.MaxLength = 1
            dcSimulazione.ExtendedProperties.Add("PK", True)
            Columns.Add(dcSimulazione)

            'Proprietà di colonna PrgTipoDichCNM 
            dcPrgTipoDichCNM = New DataColumn("PrgTipoDichCNM", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            dcPrgTipoDichCNM.ExtendedProperties.Add("PK", True)
            Columns.Add(dcPrgTipoDichCNM)

            'Proprietà di colonna FisDiv 
            dcFisDiv = New DataColumn("FisDiv", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcFisDiv)

            'Proprietà di colonna CodFis 
            dcCodFis = New DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodFis.MaxLength = 16
            Columns.Add(dcCodFis)

            'Proprietà di colonna ParIva 
            dcParIva = New DataColumn("ParIva", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcParIva.MaxLength = 11
            Columns.Add(dcParIva)

            'Proprietà di colonna Telefono 
            dcTelefono = New DataColumn("Telefono", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTelefono.MaxLength = 14
            Columns.Add(dcTelefono)

            'Proprietà di colonna Fax 
            dcFax = New DataColumn("Fax", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFax.MaxLength = 14
            Columns.Add(dcFax)

            'Proprietà di colonna NumRegImp 
            dcNumRegImp = New DataColumn("NumRegImp", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcNumRegImp.MaxLength = 16
            Columns.Add(dcNumRegImp)

            'Proprietà di colonna AliIres 
            dcAliIres = New DataColumn("AliIres", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcAliIres)

            'Proprietà di colonna AliIrap 
            dcAliIrap = New DataColumn("AliIrap", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcAliIrap)

            'Proprietà di colonna Cognome 
            dcCognome = New DataColumn("Cognome", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCognome.MaxLength = 20
            Columns.Add(dcCognome)

            'Proprietà di colonna Nome 
            dcNome = New DataColumn("Nome", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcNome.MaxLength = 20
            Columns.Add(dcNome)

            'Proprietà di colonna Cittad 
            dcCittad = New DataColumn("Cittad", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCittad.MaxLength = 3
            Columns.Add(dcCittad)

            'Proprietà di colonna DatNas 
            dcDatNas = New DataColumn("DatNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatNas.MaxLength = 8
            Columns.Add(dcDatNas)

            'Proprietà di colonna Sesso 
            dcSesso = New DataColumn("Sesso", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSesso.MaxLength = 1
            Columns.Add(dcSesso)

            'Proprietà di colonna CodComNas 
            dcCodComNas = New DataColumn("CodComNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodComNas.MaxLength = 4
            Columns.Add(dcCodComNas)

            'Proprietà di colonna ComNas 
            dcComNas = New DataColumn("ComNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcComNas.MaxLength = 28
            Columns.Add(dcComNas)

            'Proprietà di colonna ProNas 
            dcProNas = New DataColumn("ProNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcProNas.MaxLength = 2
            Columns.Add(dcProNas)

            'Proprietà di colonna Sigla 
            dcSigla = New DataColumn("Sigla", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSigla.MaxLength = 24
            Columns.Add(dcSigla)

            'Proprietà di colonna StaEst 
            dcStaEst = New DataColumn("StaEst", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcStaEst.MaxLength = 25
            Columns.Add(dcStaEst)

            'Proprietà di colonna CodEst 
            dcCodEst = New DataColumn("CodEst", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodEst.MaxLength = 3
            Columns.Add(dcCodEst)

            'Proprietà di colonna FisEst 
            dcFisEst = New DataColumn("FisEst", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFisEst.MaxLength = 20
            Columns.Add(dcFisEst)

            'Proprietà di colonna RagSoc 
            dcRagSoc = New DataColumn("RagSoc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRagSoc.MaxLength = 60
            Columns.Add(dcRagSoc)

            'Proprietà di colonna CodComFis 
            dcCodComFis = New DataColumn("CodComFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodComFis.MaxLength = 4
            Columns.Add(dcCodComFis)

            'Proprietà di colonna ComFis 
            dcComFis = New DataColumn("ComFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcComFis.MaxLength = 28
            Columns.Add(dcComFis)

            'Proprietà di colonna ProFis 
            dcProFis = New DataColumn("ProFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcProFis.MaxLength = 2
            Columns.Add(dcProFis)

            'Proprietà di colonna IndFis 
            dcIndFis = New DataColumn("IndFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcIndFis.MaxLength = 35
            Columns.Add(dcIndFis)

            'Proprietà di colonna CapFis 
            dcCapFis = New DataColumn("CapFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCapFis.MaxLength = 5
            Columns.Add(dcCapFis)

            'Proprietà di colonna CodComFor 
            dcCodComFor = New DataColumn("CodComFor", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodComFor.MaxLength = 4
            Columns.Add(dcCodComFor)

            'Proprietà di colonna ComFor 
            dcComFor = New DataColumn("ComFor", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcComFor.MaxLength = 28
            Columns.Add(dcComFor)

            'Proprietà di colonna ProFor 
            dcProFor = New DataColumn("ProFor", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcProFor.MaxLength = 2
            Columns.Add(dcProFor)

            'Proprietà di colonna IndFor 
            dcIndFor = New DataColumn("IndFor", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcIndFor.MaxLength = 35
            Columns.Add(dcIndFor)

            'Proprietà di colonna CapFor 
            dcCapFor = New DataColumn("CapFor", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCapFor.MaxLength = 5
            Columns.Add(dcCapFor)

            'Proprietà di colonna RifConv 
            dcRifConv = New DataColumn("RifConv", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRifConv)

            'Proprietà di colonna CalcAliIres 
            dcCalcAliIres = New DataColumn("CalcAliIres", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalcAliIres)

            'Proprietà di colonna IRES_2_1 
            dcIRES_2_1 = New DataColumn("IRES_2_1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcIRES_2_1)

            'Proprietà di colonna IRES_2_2 
            dcIRES_2_2 = New DataColumn("IRES_2_2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcIRES_2_2)

            'Proprietà di colonna IRES_2_3 
            dcIRES_2_3 = New DataColumn("IRES_2_3", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcIRES_2_3)

            'Proprietà di colonna IRES_2_4 
            dcIRES_2_4 = New DataColumn("IRES_2_4", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcIRES_2_4)

            'Proprietà di colonna IRES_2_5 
            dcIRES_2_5 = New DataColumn("IRES_2_5", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcIRES_2_5)

            'Proprietà di colonna IRES_2_6 
            dcIRES_2_6 = New DataColumn("IRES_2_6", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcIRES_2_6)

            'Proprietà di colonna IRES_1_1 
            dcIRES_1_1 = New DataColumn("IRES_1_1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcIRES_1_1)

            'Proprietà di colonna IRES_1_2 
            dcIRES_1_2 = New DataColumn("IRES_1_2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcIRES_1_2)

            'Proprietà di colonna IRES_1_3 
            dcIRES_1_3 = New DataColumn("IRES_1_3", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcIRES_1_3)

            'Proprietà di colonna IRES_1_4 
            dcIRES_1_4 = New DataColumn("IRES_1_4", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcIRES_1_4)

            'Proprietà di colonna IRES_1_5 
            dcIRES_1_5 = New DataColumn("IRES_1_5", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcIRES_1_5)

            'Proprietà di colonna IRES_1_6 
            dcIRES_1_6 = New DataColumn("IRES_1_6", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcIRES_1_6)

            'Proprietà di colonna CalcAliIrap 
            dcCalcAliIrap = New DataColumn("CalcAliIrap", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalcAliIrap)

            'Proprietà di colonna Ali_2_1 
            dcAli_2_1 = New DataColumn("Ali_2_1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcAli_2_1)

            'Proprietà di colonna Ali_2_2 
            dcAli_2_2 = New DataColumn("Ali_2_2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcAli_2_2)

            'Proprietà di colonna Ali_2_3 
            dcAli_2_3 = New DataColumn("Ali_2_3", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcAli_2_3)

            'Proprietà di colonna Ali_2_4 
            dcAli_2_4 = New DataColumn("Ali_2_4", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcAli_2_4)

            'Proprietà di colonna Ali_2_5 
            dcAli_2_5 = New DataColumn("Ali_2_5", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcAli_2_5)

            'Proprietà di colonna Ali_2_6 
            dcAli_2_6 = New DataColumn("Ali_2_6", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcAli_2_6)

            'Proprietà di colonna Ali_1_1 
            dcAli_1_1 = New DataColumn("Ali_1_1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcAli_1_1)

            'Proprietà di colonna Ali_1_2 
            dcAli_1_2 = New DataColumn("Ali_1_2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcAli_1_2)

            'Proprietà di colonna Ali_1_3 
            dcAli_1_3 = New DataColumn("Ali_1_3", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcAli_1_3)

            'Proprietà di colonna Ali_1_4 
            dcAli_1_4 = New DataColumn("Ali_1_4", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcAli_1_4)

            'Proprietà di colonna Ali_1_5 
            dcAli_1_5 = New DataColumn("Ali_1_5", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcAli_1_5)

            'Proprietà di colonna Ali_1_6 
            dcAli_1_6 = New DataColumn("Ali_1_6", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcAli_1_6)

            'Proprietà di colonna LiqFall 
            dcLiqFall = New DataColumn("LiqFall", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcLiqFall.MaxLength = 1
            Columns.Add(dcLiqFall)

            'Proprietà di colonna Codif 
            dcCodif = New DataColumn("Codif", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodif.MaxLength = 6
            Columns.Add(dcCodif)

            'Proprietà di colonna DesAt 
            dcDesAt = New DataColumn("DesAt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDesAt.MaxLength = 60
            Columns.Add(dcDesAt)

            'Proprietà di colonna Tassazione 
            dcTassazione = New DataColumn("Tassazione", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTassazione)

            'Proprietà di colonna Trasparenza 
            dcTrasparenza = New DataColumn("Trasparenza", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTrasparenza.MaxLength = 1
            Columns.Add(dcTrasparenza)

            'Proprietà di colonna GeneraScCont 
            dcGeneraScCont = New DataColumn("GeneraScCont", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcGeneraScCont)

            'Proprietà di colonna TassCons 
            dcTassCons = New DataColumn("TassCons", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTassCons.MaxLength = 1
            Columns.Add(dcTassCons)

            'Proprietà di colonna Trust 
            dcTrust = New DataColumn("Trust", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTrust.MaxLength = 1
            Columns.Add(dcTrust)

            'Proprietà di colonna RegimeSIIQ 
            dcRegimeSIIQ = New DataColumn("RegimeSIIQ", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRegimeSIIQ.MaxLength = 1
            Columns.Add(dcRegimeSIIQ)

            'Proprietà di colonna FlagIAnnoFisc 
            dcFlagIAnnoFisc = New DataColumn("FlagIAnnoFisc", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcFlagIAnnoFisc)

            'Proprietà di colonna FlagIAnnoDed 
            dcFlagIAnnoDed = New DataColumn("FlagIAnnoDed", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcFlagIAnnoDed)

            'Proprietà di colonna RicStorico 
            dcRicStorico = New DataColumn("RicStorico", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRicStorico)

            'Proprietà di colonna CalcIres 
            dcCalcIres = New DataColumn("CalcIres", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalcIres)

            'Proprietà di colonna CalcIrap 
            dcCalcIrap = New DataColumn("CalcIrap", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalcIrap)

            'Proprietà di colonna EMail 
            dcEMail = New DataColumn("EMail", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcEMail.MaxLength = 50
            Columns.Add(dcEMail)

            'Proprietà di colonna NonInviareMail 
            dcNonInviareMail = New DataColumn("NonInviareMail", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcNonInviareMail.MaxLength = 1
            Columns.Add(dcNonInviareMail)

            'Proprietà di colonna MailInviata 
            dcMailInviata = New DataColumn("MailInviata", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcMailInviata.MaxLength = 1
            Columns.Add(dcMailInviata)

            'Proprietà di colonna AttCess 
            dcAttCess = New DataColumn("AttCess", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAttCess.MaxLength = 1
            Columns.Add(dcAttCess)

            'Proprietà di colonna CodReg 
            dcCodReg = New DataColumn("CodReg", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodReg.MaxLength = 2
            Columns.Add(dcCodReg)

            'Proprietà di colonna CodAtt 
            dcCodAtt = New DataColumn("CodAtt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodAtt.MaxLength = 5
            Columns.Add(dcCodAtt)

            'Proprietà di colonna DesAtt 
            dcDesAtt = New DataColumn("DesAtt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDesAtt.MaxLength = 60
            Columns.Add(dcDesAtt)

            'Proprietà di colonna TipoCont 
            dcTipoCont = New DataColumn("TipoCont", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTipoCont)

            'Proprietà di colonna ImpCon 
            dcImpCon = New DataColumn("ImpCon", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcImpCon.MaxLength = 1
            Columns.Add(dcImpCon)

            'Proprietà di colonna StatoDiv 
            dcStatoDiv = New DataColumn("StatoDiv", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' StatoDiv is the only column flagged "PK" outside the block near the top.
            ' Collecting the flagged columns in column order therefore returns it last, after
            ' PrgTipoDichCNM, with all the non-key data columns in between.
            dcStatoDiv.ExtendedProperties.Add("PK", True)
            Columns.Add(dcStatoDiv)

            'Proprietà di colonna StatoPF 
            dcStatoPF = New DataColumn("StatoPF", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcStatoPF)

            'Proprietà di colonna Regione 
            dcRegione = New DataColumn("Regione", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRegione.MaxLength = 40
            Columns.Add(dcRegione)

            'Proprietà di colonna CalcDispIrap 
            dcCalcDispIrap = New DataColumn("CalcDispIrap", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalcDispIrap)

            'Proprietà di colonna CodSog 
            dcCodSog = New DataColumn("CodSog", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCodSog)

            'Proprietà di colonna DispIrap 
            dcDispIrap = New DataColumn("DispIrap", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDispIrap.MaxLength = 6
            Columns.Add(dcDispIrap)

            'Proprietà di colonna Situaz 
            dcSituaz = New DataColumn("Situaz", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSituaz.MaxLength = 1
            Columns.Add(dcSituaz)

            'Proprietà di colonna Natura 
            dcNatura = New DataColumn("Natura", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNatura)

            'Proprietà di colonna CodRegOld 
            dcCodRegOld = New DataColumn("CodRegOld", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Each Old column has the same type and length as bridator counterpart: CodReg,
            ' Regione, ImpCon, CodAtt, DesAtt, CalcDispIrap, CodSog and DispIrap. A value
            ' copied between a pair therefore always fits, and changing one side's length
            ' without the other breaks that.
            dcCodRegOld.MaxLength = 2
            Columns.Add(dcCodRegOld)

            'Proprietà di colonna RegioneOld 
            dcRegioneOld = New DataColumn("RegioneOld", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRegioneOld.MaxLength = 40
            Columns.Add(dcRegioneOld)

            'Proprietà di colonna ImpConOld 
            dcImpConOld = New DataColumn("ImpConOld", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcImpConOld.MaxLength = 1
            Columns.Add(dcImpConOld)

            'Proprietà di colonna CodAttOld 
            dcCodAttOld = New DataColumn("CodAttOld", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodAttOld.MaxLength = 5
            Columns.Add(dcCodAttOld)

            'Proprietà di colonna DesAttOld 
            dcDesAttOld = New DataColumn("DesAttOld", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDesAttOld.MaxLength = 60
            Columns.Add(dcDesAttOld)

            'Proprietà di colonna CalcDispIrapOld 
            dcCalcDispIrapOld = New DataColumn("CalcDispIrapOld", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalcDispIrapOld)

            'Proprietà di colonna CodSogOld 
            dcCodSogOld = New DataColumn("CodSogOld", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCodSogOld)

            'Proprietà di colonna DispIrapOld 
            dcDispIrapOld = New DataColumn("DispIrapOld", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDispIrapOld.MaxLength = 6
            Columns.Add(dcDispIrapOld)

            'Proprietà di colonna EditCampiCol 
            dcEditCampiCol = New DataColumn("EditCampiCol", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcEditCampiCol.MaxLength = 1
            Columns.Add(dcEditCampiCol)

            'Proprietà di colonna VariazioneCodFis 
            dcVariazioneCodFis = New DataColumn("VariazioneCodFis", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcVariazioneCodFis)

            'Proprietà di colonna StatoDivPost 
            dcStatoDivPost = New DataColumn("StatoDivPost", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcStatoDivPost)

            'Proprietà di colonna SocInCorso 
            dcSocInCorso = New DataColumn("SocInCorso", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSocInCorso.MaxLength = 1
            Columns.Add(dcSocInCorso)

            'Proprietà di colonna MaggiorazioneIres 
            dcMaggiorazioneIres = New DataColumn("MaggiorazioneIres", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcMaggiorazioneIres.MaxLength = 1
            Columns.Add(dcMaggiorazioneIres)

            'Proprietà di colonna MaggiIresAnnoPrec 
            dcMaggiIresAnnoPrec = New DataColumn("MaggiIresAnnoPrec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcMaggiIresAnnoPrec.MaxLength = 1
            Columns.Add(dcMaggiIresAnnoPrec)

            'Proprietà di colonna CollImmobiliDis 
            dcCollImmobiliDis = New DataColumn("CollImmobiliDis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCollImmobiliDis.MaxLength = 1
            Columns.Add(dcCollImmobiliDis)

            'Proprietà di colonna MailInviataRiep 
            dcMailInviataRiep = New DataColumn("MailInviataRiep", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcMailInviataRiep.MaxLength = 1
            Columns.Add(dcMailInviataRiep)

            'Proprietà di colonna NonResidente 
            dcNonResidente = New DataColumn("NonResidente", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcNonResidente.MaxLength = 1
            Columns.Add(dcNonResidente)

            'Proprietà di colonna StabOrg 
            dcStabOrg = New DataColumn("StabOrg", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcStabOrg.MaxLength = 1
            Columns.Add(dcStabOrg)

            'Proprietà di colonna ImpresaSociale 
            dcImpresaSociale = New DataColumn("ImpresaSociale", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcImpresaSociale.MaxLength = 1
            Columns.Add(dcImpresaSociale)

            'Proprietà di colonna CodCafCassFisc 
            dcCodCafCassFisc = New DataColumn("CodCafCassFisc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodCafCassFisc.MaxLength = 3
            Columns.Add(dcCodCafCassFisc)

            'Proprietà di colonna AddIRES 
            dcAddIRES = New DataColumn("AddIRES", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcAddIRES)

            'Proprietà di colonna ContMagg 
            dcContMagg = New DataColumn("ContMagg", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcContMagg)

            'Proprietà di colonna Sys_NumArc 
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' KeyDic and Sys_NumArc form the key the table actually enforces. The constraint
            ' at the end of InitClass is created with isPrimaryKey True, so ADO.NET makes both
            ' columns reject DBNull. While constraints are enforced, it raises
            ' ConstraintException for a second row with the same pair. For example, a second
            ' row with KeyDic "A" and Sys_NumArc "00001" is rejected, but KeyDic "A" with
            ' Sys_NumArc "00002" is accepted. String matching for this check follows the
            ' table's CaseSensitive setting.
            dcSys_NumArc.MaxLength = 5
            Columns.Add(dcSys_NumArc)

            'Proprietà di colonna Sys_Identity 
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Sys_Identity is filled by the DataTable. Each new row gets the next value,
            ' starting at 1 and rising by 1, so the first three rows added to an empty table
            ' get 1, 2 and 3. The counter belongs to this table instance. Sys_Identity is not
            ' part of the unique constraint, so the table does not reject two rows that carry
            ' the same value set explicitly.
            dcSys_Identity.AllowDBNull = False
            ' AutoIncrement applies only to rows created in this table. Rows read in with a
            ' Sys_Identity already set keep that value.
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1

            Columns.Add(dcSys_Identity)

            'Proprietà di colonna AddIRESNew 
            dcAddIRESNew = New DataColumn("AddIRESNew", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' AddIRESNew is a one-character string, while AddIRES above it is Int16. Values
            ' moved between the two need an explicit conversion, and a number with more than
            ' one digit does not fit here.
            dcAddIRESNew.MaxLength = 1
            Columns.Add(dcAddIRESNew)


            'Creazione vincoli
            Constraints.Add(New System.Data.UniqueConstraint("UqcIMP_001", New DataColumn() {dcKeyDic, dcSys_NumArc}, True))
        End Sub

        'metodi proprietà delle colonne
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                ' Returns the field assigned in InitClass, which is Nothing until InitClass
                ' has run. The caller gets the live column object, so changing bridator MaxLength
                ' or other settings through this property changes the table itself. Every
                ' Column property below follows the same rule.
                Return dcFLAG
            End Get
        End Property
        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return dcDatVar
            End Get
        End Property
        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return dcOraVar
            End Get
        End Property
        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property
        ''' <summary>
        ''' KeyDicColumn is one of the two columns of the enforced key, so bridator settings affect
        ''' uniqueness checks for the whole table.
        ''' </summary>
        Public ReadOnly Property KeyDicColumn() As DataColumn
            Get
                Return dcKeyDic
            End Get
        End Property
        Public ReadOnly Property KeyRagSocColumn() As DataColumn
            Get
                Return dcKeyRagSoc
            End Get
        End Property
        Public ReadOnly Property KeyCodFisColumn() As DataColumn
            Get
                Return dcKeyCodFis
            End Get
        End Property
        Public ReadOnly Property SubInsColumn() As DataColumn
            Get
                Return dcSubIns
            End Get
        End Property
        ''' <summary>
        ''' CodAnagColumn exposes a column flagged "PK" that is not part of the enforced unique
        ''' constraint.
        ''' </summary>
        Public ReadOnly Property CodAnagColumn() As DataColumn
            Get
                Return dcCodAnag
            End Get
        End Property
        Public ReadOnly Property TipoDichColumn() As DataColumn
            Get
                Return dcTipoDich
            End Get
        End Property
        Public ReadOnly Property PrgTipoDichRedColumn() As DataColumn
            Get
                Return dcPrgTipoDichRed
            End Get
        End Property
        Public ReadOnly Property ReddIrapColumn() As DataColumn
            Get
                Return dcReddIrap
            End Get
        End Property
        Public ReadOnly Property PrgTipoDichIrapColumn() As DataColumn
            Get
                Return dcPrgTipoDichIrap
            End Get
        End Property
        Public ReadOnly Property TipoDichSemp770Column() As DataColumn
            Get
                Return dcTipoDichSemp770
            End Get
        End Property
        Public ReadOnly Property CorrIntParz770Column() As DataColumn
            Get
                Return dcCorrIntParz770
            End Get
        End Property
        Public ReadOnly Property TipoDichIrapColumn() As DataColumn
            Get
                Return dcTipoDichIrap
            End Get
        End Property
        Public ReadOnly Property TipoDichCNMColumn() As DataColumn
            Get
                Return dcTipoDichCNM
            End Get
        End Property
        ''' <summary>
        ''' IniPerColumn returns a text column. Callers that need a date must parse the value
        ''' themselves.
        ''' </summary>
        Public ReadOnly Property IniPerColumn() As DataColumn
            Get
                Return dcIniPer
            End Get
        End Property

    End Class

#End Region

End Class
