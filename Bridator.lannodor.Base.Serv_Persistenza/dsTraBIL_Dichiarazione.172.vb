' Declares the columns and constructors of _BIL_301DataTable, a table class nested inside the
' typed dataset dsTraBIL_Dichiarazione and built on DataTableBase. Each private DataColumn field
' holds one column of the table. The parameterless constructor names the table BIL_301 and calls
' InitClass. The other constructor takes its name from an existing DataTable. Both then assign the
' same five inherited properties, so those literals have to be kept identical in the two
' constructors. The class implements IEnumerable, so its instances can be used in For Each, and
' DebuggerStepThrough makes the debugger step over its code.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _BIL_301DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' There is one private field per column of the table. Being Private, they are
        ''' reachable only from this class, including bridator partial parts in other files.
        ''' </summary>
        Private dcFLAG As DataColumn
        ''' <summary>
        ''' None of the column fields has an initializer, so each one stays Nothing until some code
        ''' assigns it. Calling a member on a field that is still unassigned throws
        ''' NullReferenceException. The fields are grouped by purpose, so a new column is easier to
        ''' find later if it is placed next to its related group.
        ''' </summary>
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcKeyDic As DataColumn
        Private dcKeyRagSoc As DataColumn
        Private dcKeyCodFis As DataColumn
        Private dcTipoSoc As DataColumn
        Private dcParIva As DataColumn
        Private dcCodFis As DataColumn
        Private dcSubIns As DataColumn
        Private dcDenom1 As DataColumn
        ''' <summary>
        ''' Filler01 stands alone between Denom1 and ReddIrap. The remaining filler columns come in
        ''' later runs, and the numbering runs from Filler01 to Filler22 with no gaps across the
        ''' whole class.
        ''' </summary>
        Private dcFiller01 As DataColumn
        Private dcReddIrap As DataColumn
        ''' <summary>
        ''' Four TipoDich variants follow. The three PrgTipoDich columns further down reuse the CNM
        ''' and Irap suffixes and add Red, which has no TipoDich counterpart here.
        ''' </summary>
        Private dcTipoDich As DataColumn
        Private dcTipoDichIrap As DataColumn
        Private dcTipoDichCNM As DataColumn
        Private dcTipoDichSemp770 As DataColumn
        Private dcCorrIntParz770 As DataColumn
        Private dcImpDal As DataColumn
        Private dcImpAl As DataColumn
        Private dcSimulazione As DataColumn
        Private dcPrgTipoDichCNM As DataColumn
        Private dcPrgTipoDichIrap As DataColumn
        Private dcPrgTipoDichRed As DataColumn
        Private dcDatVarOmn As DataColumn
        Private dcOraVarOmn As DataColumn
        Private dcCodAnag As DataColumn
        Private dcNoGestAnag As DataColumn
        Private dcCodComLeg As DataColumn
        Private dcComLeg As DataColumn
        Private dcProLeg As DataColumn
        Private dcIndLeg As DataColumn
        Private dcCapLeg As DataColumn
        Private dcPreTel As DataColumn
        Private dcNumTel As DataColumn
        Private dcCodPro1 As DataColumn
        Private dcDesPro1 As DataColumn
        Private dcNumRea1 As DataColumn
        Private dcCapSocEuro As DataColumn
        Private dcNumAzioni As DataColumn
        Private dcSotCapitale As DataColumn
        Private dcCapVersEuro As DataColumn
        Private dcComCamCom As DataColumn
        Private dcNomeTrib As DataColumn
        Private dcQuotaBorsa As DataColumn
        Private dcAlboCooperativo As DataColumn
        Private dcSocDir As DataColumn
        Private dcCodiceAtti As DataColumn
        Private dcDescrAtt As DataColumn
        Private dcDenomCapo As DataColumn
        Private dcCodEst As DataColumn
        Private dcEstero As DataColumn
        Private dcIndicazioneXBRL As DataColumn
        Private dcSocLiquida As DataColumn
        Private dcSocUnico As DataColumn
        ''' <summary>
        ''' Filler02 through Filler14 form an unbroken run of thirteen columns. The next free filler
        ''' number is Filler23, because Filler15 to Filler22 already appear further down.
        ''' </summary>
        Private dcFiller02 As DataColumn
        Private dcFiller03 As DataColumn
        Private dcFiller04 As DataColumn
        Private dcFiller05 As DataColumn
        Private dcFiller06 As DataColumn
        Private dcFiller07 As DataColumn
        Private dcFiller08 As DataColumn
        Private dcFiller09 As DataColumn
        Private dcFiller10 As DataColumn
        Private dcFiller11 As DataColumn
        Private dcFiller12 As DataColumn
        Private dcFiller13 As DataColumn
        Private dcFiller14 As DataColumn
        Private dcEMail As DataColumn
        Private dcNonInviareMail As DataColumn
        ''' <summary>
        ''' The Amm slot opens with its own TipoAmm column and a DatVarAmm and OraVarAmm pair, which
        ''' no other person slot has. These are followed by the Cogn, Nome and CodAna fields that
        ''' every later slot shares.
        ''' </summary>
        Private dcTipoAmm As DataColumn
        Private dcDatVarAmm As DataColumn
        Private dcOraVarAmm As DataColumn
        Private dcCognAmm As DataColumn
        Private dcNomeAmm As DataColumn
        Private dcCodAnaAmm As DataColumn
        Private dcCognLiq As DataColumn
        Private dcNomeLiq As DataColumn
        Private dcCodAnaLiq As DataColumn
        ''' <summary>
        ''' In the Pres and AmmiDel slots, a FirmaDocPDF column sits between Nome and CodAna. The
        ''' AmmiDis slot has only three fields, because it has no FirmaDocPDF column.
        ''' </summary>
        Private dcCognPres As DataColumn
        Private dcNomePres As DataColumn
        Private dcFirmaDocPDFPres As DataColumn
        Private dcCodAnaPres As DataColumn
        Private dcCognAmmiDel As DataColumn
        Private dcNomeAmmiDel As DataColumn
        Private dcFirmaDocPDFAmmiDel As DataColumn
        Private dcCodAnaAmmiDel As DataColumn
        Private dcCognAmmiDis As DataColumn
        Private dcNomeAmmiDis As DataColumn
        Private dcCodAnaAmmiDis As DataColumn
        ''' <summary>
        ''' AmmiCon1 to AmmiCon5 repeat the same four-field pattern. Their FirmaDocPDF columns are
        ''' named by number, FirmaDocPDF01 to FirmaDocPDF05, rather than by the slot suffix, so a
        ''' search for the suffix alone misses them.
        ''' </summary>
        Private dcCognAmmiCon1 As DataColumn
        Private dcNomeAmmiCon1 As DataColumn
        Private dcFirmaDocPDF01 As DataColumn
        Private dcCodAnaAmmiCon1 As DataColumn
        Private dcCognAmmiCon2 As DataColumn
        Private dcNomeAmmiCon2 As DataColumn
        Private dcFirmaDocPDF02 As DataColumn
        Private dcCodAnaAmmiCon2 As DataColumn
        Private dcCognAmmiCon3 As DataColumn
        Private dcNomeAmmiCon3 As DataColumn
        Private dcFirmaDocPDF03 As DataColumn
        Private dcCodAnaAmmiCon3 As DataColumn
        Private dcCognAmmiCon4 As DataColumn
        Private dcNomeAmmiCon4 As DataColumn
        Private dcFirmaDocPDF04 As DataColumn
        Private dcCodAnaAmmiCon4 As DataColumn
        Private dcCognAmmiCon5 As DataColumn
        Private dcNomeAmmiCon5 As DataColumn
        Private dcFirmaDocPDF05 As DataColumn
        Private dcCodAnaAmmiCon5 As DataColumn
        ''' <summary>
        ''' PresDual, Coll, PresComi and PresCons use the plain three-field pattern with no
        ''' FirmaDocPDF column.
        ''' </summary>
        Private dcCognPresDual As DataColumn
        Private dcNomePresDual As DataColumn
        Private dcCodAnaPresDual As DataColumn
        Private dcCognColl As DataColumn
        Private dcNomeColl As DataColumn
        Private dcCodAnaColl As DataColumn
        Private dcCognPresComi As DataColumn
        Private dcNomePresComi As DataColumn
        Private dcCodAnaPresComi As DataColumn
        Private dcCognPresCons As DataColumn
        Private dcNomePresCons As DataColumn
        Private dcCodAnaPresCons As DataColumn
        ''' <summary>
        ''' The Reviso fields put the suffix first, unlike the Cogn and Nome slots above. The Segre
        ''' pair has no CodAna column at all.
        ''' </summary>
        Private dcRevisoCognome As DataColumn
        Private dcRevisoNome As DataColumn
        Private dcCodAnaRev As DataColumn
        Private dcSegreCognome As DataColumn
        Private dcSegreNome As DataColumn
        Private dcModalita As DataColumn
        Private dcCodUfficio As DataColumn
        Private dcSubCodUfficio As DataColumn
        Private dcDesUfficio As DataColumn
        Private dcCodPro2 As DataColumn
        Private dcDesPro2 As DataColumn
        Private dcNumRea2 As DataColumn
        Private dcAutorizzazione As DataColumn
        Private dcDataSottAll As DataColumn
        Private dcCodComSottAll As DataColumn
        Private dcComSottAll As DataColumn
        Private dcDataRegVerb As DataColumn
        Private dcNumRegVerb As DataColumn
        Private dcCodicePratica As DataColumn
        Private dcPagineNI As DataColumn
        Private dcCognPresDir As DataColumn
        Private dcNomePresDir As DataColumn
        ''' <summary>
        ''' The Prof columns are spread over several places: these five, ProfCodAnaInt further down,
        ''' a run from ProfCodComFis to ProfEMail, ProfTelefono after Telefono, and InsManProf at
        ''' the end. Any change to this group needs to check every one of those places.
        ''' </summary>
        Private dcProfCognome As DataColumn
        Private dcProfNome As DataColumn
        Private dcProfCF As DataColumn
        Private dcProfQualifica As DataColumn
        Private dcNumeroAlbo As DataColumn
        Private dcSiglaProvincia As DataColumn
        Private dcDesProvincia As DataColumn
        Private dcCognPresDel As DataColumn
        Private dcNomePresDel As DataColumn
        ''' <summary>
        ''' The ConformitaDes columns use the suffixes NI, VA, AA, AI and XX. The DichConf page
        ''' columns use VA, XX and AA, plus an unsuffixed DichConfNPag. The Escludi_ columns below
        ''' use NI, VA, VP, AA and AI, so VP appears only in that group.
        ''' </summary>
        Private dcConformitaDesNI As DataColumn
        Private dcDichConfCod As DataColumn
        Private dcDichConfNPag As DataColumn
        Private dcConformitaDesVA As DataColumn
        Private dcConformitaDesAA As DataColumn
        Private dcConformitaDesAI As DataColumn
        Private dcConformitaDesXX As DataColumn
        Private dcDenGruppoSoc As DataColumn
        ''' <summary>
        ''' Filler15 to Filler21 form a run of seven, and Filler22 sits on its own after Qualifica.
        ''' </summary>
        Private dcFiller15 As DataColumn
        Private dcFiller16 As DataColumn
        Private dcFiller17 As DataColumn
        Private dcFiller18 As DataColumn
        Private dcFiller19 As DataColumn
        Private dcFiller20 As DataColumn
        Private dcFiller21 As DataColumn
        Private dcEscludi_NI As DataColumn
        Private dcEscludi_VA As DataColumn
        Private dcEscludi_VP As DataColumn
        Private dcEscludi_AA As DataColumn
        Private dcEscludi_AI As DataColumn
        Private dcDataApproBil As DataColumn
        Private dcQualifica As DataColumn
        Private dcFiller22 As DataColumn
        Private dcCodiceValuta As DataColumn
        ''' <summary>
        ''' The ColleLiqui1 to ColleLiqui5 slots carry only Cogn, Nome and CodAna. Their
        ''' FirmaPDFLiqui01 to FirmaPDFLiqui05 columns are declared as a separate run after
        ''' AziendaDiProva instead of inside each slot.
        ''' </summary>
        Private dcCognColleLiqui1 As DataColumn
        Private dcNomeColleLiqui1 As DataColumn
        Private dcCodAnaColleLiqui1 As DataColumn
        Private dcCognColleLiqui2 As DataColumn
        Private dcNomeColleLiqui2 As DataColumn
        Private dcCodAnaColleLiqui2 As DataColumn
        Private dcCognColleLiqui3 As DataColumn
        Private dcNomeColleLiqui3 As DataColumn
        Private dcCodAnaColleLiqui3 As DataColumn
        Private dcCognColleLiqui4 As DataColumn
        Private dcNomeColleLiqui4 As DataColumn
        Private dcCodAnaColleLiqui4 As DataColumn
        Private dcCognColleLiqui5 As DataColumn
        Private dcNomeColleLiqui5 As DataColumn
        Private dcCodAnaColleLiqui5 As DataColumn
        Private dcAziendaDiProva As DataColumn
        Private dcFirmaPDFLiqui01 As DataColumn
        Private dcFirmaPDFLiqui02 As DataColumn
        Private dcFirmaPDFLiqui03 As DataColumn
        Private dcFirmaPDFLiqui04 As DataColumn
        Private dcFirmaPDFLiqui05 As DataColumn
        Private dcDichConfVANPag As DataColumn
        Private dcDichConfXXNPag As DataColumn
        Private dcDichConfAANPag As DataColumn
        ''' <summary>
        ''' The Var_, ID_ and later Sys_ columns use an underscore in their names, unlike most
        ''' others. Each column must be looked up by its exact spelling.
        ''' </summary>
        Private dcVar_Data As DataColumn
        Private dcVar_Ora As DataColumn
        Private dcVar_SiglaOp As DataColumn
        Private dcID_Posizione As DataColumn
        Private dcProfCodAnaInt As DataColumn
        ''' <summary>
        ''' Seventeen slots each get a DatNas, CodCom and Com triple, covering Amm, Liq, ColleLiqui1
        ''' to 5, Pres, AmmDel, AmmiDis, AmmiCon1 to 5, PresDir and PresDual. The spellings vary
        ''' between groups, for example DatNasPre next to CodComPres, and AmmDel here next to
        ''' AmmiDel elsewhere, so names have to be matched exactly rather than by pattern.
        ''' </summary>
        Private dcDatNasAmm As DataColumn
        Private dcCodComAmm As DataColumn
        Private dcComAmm As DataColumn
        Private dcDatNasLiq As DataColumn
        Private dcCodComLiq As DataColumn
        Private dcComLiq As DataColumn
        Private dcDatNasColleLiqui1 As DataColumn
        Private dcCodComColleLiqui1 As DataColumn
        Private dcComColleLiqui1 As DataColumn
        Private dcDatNasColleLiqui2 As DataColumn
        Private dcCodComColleLiqui2 As DataColumn
        Private dcComColleLiqui2 As DataColumn
        Private dcDatNasColleLiqui3 As DataColumn
        Private dcCodComColleLiqui3 As DataColumn
        Private dcComColleLiqui3 As DataColumn
        Private dcDatNasColleLiqui4 As DataColumn
        Private dcCodComColleLiqui4 As DataColumn
        Private dcComColleLiqui4 As DataColumn
        Private dcDatNasColleLiqui5 As DataColumn
        Private dcCodComColleLiqui5 As DataColumn
        Private dcComColleLiqui5 As DataColumn
        Private dcDatNasPre As DataColumn
        Private dcCodComPres As DataColumn
        Private dcComPres As DataColumn
        Private dcDatNasAmmDel As DataColumn
        Private dcCodComAmmDel As DataColumn
        Private dcComAmmDel As DataColumn
        Private dcDatNasAmmiDis As DataColumn
        Private dcCodComAmmiDis As DataColumn
        Private dcComAmmiDis As DataColumn
        Private dcDatNasAmmiCon1 As DataColumn
        Private dcCodComAmmiCon1 As DataColumn
        Private dcComAmmiCon1 As DataColumn
        Private dcDatNasAmmiCon2 As DataColumn
        Private dcCodComAmmiCon2 As DataColumn
        Private dcComAmmiCon2 As DataColumn
        Private dcDatNasAmmiCon3 As DataColumn
        Private dcCodComAmmiCon3 As DataColumn
        Private dcComAmmiCon3 As DataColumn
        Private dcDatNasAmmiCon4 As DataColumn
        Private dcCodComAmmiCon4 As DataColumn
        Private dcComAmmiCon4 As DataColumn
        Private dcDatNasAmmiCon5 As DataColumn
        Private dcCodComAmmiCon5 As DataColumn
        Private dcComAmmiCon5 As DataColumn
        Private dcDatNasPresDir As DataColumn
        Private dcCodComPresDir As DataColumn
        Private dcComPresDir As DataColumn
        Private dcDatNasPresDual As DataColumn
        Private dcCodComPresDual As DataColumn
        Private dcComPresDual As DataColumn
        ''' <summary>
        ''' This run of Prof columns follows the same order as the residence blocks below, from the
        ''' comune code through to the e-mail field. The exceptions are that the names end in Fis
        ''' and that the telephone is split into PreTel and NumTel.
        ''' </summary>
        Private dcProfCodComFis As DataColumn
        Private dcProfComFis As DataColumn
        Private dcProfProFis As DataColumn
        Private dcProfIndFis As DataColumn
        Private dcProfCapFis As DataColumn
        Private dcProfPreTel As DataColumn
        Private dcProfNumTel As DataColumn
        Private dcProfEMail As DataColumn
        ''' <summary>
        ''' Sys_NumArc, Sys_Identity and Sys_NumDic are grouped together between the Prof run and
        ''' the Telefono columns.
        ''' </summary>
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn
        Private dcTelefono As DataColumn
        Private dcProfTelefono As DataColumn
        ''' <summary>
        ''' From here to PresDel, every slot has the same eight-field block in a fixed order:
        ''' CodFis, CodComRes, ComRes, PrRes, CapRes, IndRes, Telefono, EMail. There are seventeen
        ''' blocks, making 136 fields. This set includes PresDel but not PresDual, so it does not
        ''' match the seventeen birth triples above.
        ''' </summary>
        Private dcCodFisAmm As DataColumn
        Private dcCodComResAmm As DataColumn
        Private dcComResAmm As DataColumn
        Private dcPrResAmm As DataColumn
        Private dcCapResAmm As DataColumn
        Private dcIndResAmm As DataColumn
        Private dcTelefonoAmm As DataColumn
        Private dcEMailAmm As DataColumn
        Private dcCodFisLiq As DataColumn
        Private dcCodComResLiq As DataColumn
        Private dcComResLiq As DataColumn
        Private dcPrResLiq As DataColumn
        Private dcCapResLiq As DataColumn
        Private dcIndResLiq As DataColumn
        Private dcTelefonoLiq As DataColumn
        Private dcEMailLiq As DataColumn
        Private dcCodFisColleLiqui1 As DataColumn
        Private dcCodComResColleLiqui1 As DataColumn
        Private dcComResColleLiqui1 As DataColumn
        Private dcPrResColleLiqui1 As DataColumn
        Private dcCapResColleLiqui1 As DataColumn
        Private dcIndResColleLiqui1 As DataColumn
        Private dcTelefonoColleLiqui1 As DataColumn
        Private dcEMailColleLiqui1 As DataColumn
        Private dcCodFisColleLiqui2 As DataColumn
        Private dcCodComResColleLiqui2 As DataColumn
        Private dcComResColleLiqui2 As DataColumn
        Private dcPrResColleLiqui2 As DataColumn
        Private dcCapResColleLiqui2 As DataColumn
        Private dcIndResColleLiqui2 As DataColumn
        Private dcTelefonoColleLiqui2 As DataColumn
        Private dcEMailColleLiqui2 As DataColumn
        Private dcCodFisColleLiqui3 As DataColumn
        Private dcCodComResColleLiqui3 As DataColumn
        Private dcComResColleLiqui3 As DataColumn
        Private dcPrResColleLiqui3 As DataColumn
        Private dcCapResColleLiqui3 As DataColumn
        Private dcIndResColleLiqui3 As DataColumn
        Private dcTelefonoColleLiqui3 As DataColumn
        Private dcEMailColleLiqui3 As DataColumn
        Private dcCodFisColleLiqui4 As DataColumn
        Private dcCodComResColleLiqui4 As DataColumn
        Private dcComResColleLiqui4 As DataColumn
        Private dcPrResColleLiqui4 As DataColumn
        Private dcCapResColleLiqui4 As DataColumn
        Private dcIndResColleLiqui4 As DataColumn
        Private dcTelefonoColleLiqui4 As DataColumn
        Private dcEMailColleLiqui4 As DataColumn
        Private dcCodFisColleLiqui5 As DataColumn
        Private dcCodComResColleLiqui5 As DataColumn
        Private dcComResColleLiqui5 As DataColumn
        Private dcPrResColleLiqui5 As DataColumn
        Private dcCapResColleLiqui5 As DataColumn
        Private dcIndResColleLiqui5 As DataColumn
        Private dcTelefonoColleLiqui5 As DataColumn
        Private dcEMailColleLiqui5 As DataColumn
        Private dcCodFisPres As DataColumn
        Private dcCodComResPres As DataColumn
        Private dcComResPres As DataColumn
        Private dcPrResPres As DataColumn
        Private dcCapResPres As DataColumn
        Private dcIndResPres As DataColumn
        Private dcTelefonoPres As DataColumn
        Private dcEMailPres As DataColumn
        Private dcCodFisAmmiDel As DataColumn
        Private dcCodComResAmmiDel As DataColumn
        Private dcComResAmmiDel As DataColumn
        Private dcPrResAmmiDel As DataColumn
        Private dcCapResAmmiDel As DataColumn
        Private dcIndResAmmiDel As DataColumn
        Private dcTelefonoAmmiDel As DataColumn
        Private dcEMailAmmiDel As DataColumn
        Private dcCodFisAmmiDis As DataColumn
        Private dcCodComResAmmiDis As DataColumn
        Private dcComResAmmiDis As DataColumn
        Private dcPrResAmmiDis As DataColumn
        Private dcCapResAmmiDis As DataColumn
        Private dcIndResAmmiDis As DataColumn
        Private dcTelefonoAmmiDis As DataColumn
        Private dcEMailAmmiDis As DataColumn
        ''' <summary>
        ''' AmmiCon1 to AmmiCon5 continue the eight-field pattern. The digit is the last character
        ''' of every name in each block.
        ''' </summary>
        Private dcCodFisAmmiCon1 As DataColumn
        Private dcCodComResAmmiCon1 As DataColumn
        Private dcComResAmmiCon1 As DataColumn
        Private dcPrResAmmiCon1 As DataColumn
        Private dcCapResAmmiCon1 As DataColumn
        Private dcIndResAmmiCon1 As DataColumn
        Private dcTelefonoAmmiCon1 As DataColumn
        Private dcEMailAmmiCon1 As DataColumn
        Private dcCodFisAmmiCon2 As DataColumn
        Private dcCodComResAmmiCon2 As DataColumn
        Private dcComResAmmiCon2 As DataColumn
        Private dcPrResAmmiCon2 As DataColumn
        Private dcCapResAmmiCon2 As DataColumn
        Private dcIndResAmmiCon2 As DataColumn
        Private dcTelefonoAmmiCon2 As DataColumn
        Private dcEMailAmmiCon2 As DataColumn
        Private dcCodFisAmmiCon3 As DataColumn
        Private dcCodComResAmmiCon3 As DataColumn
        Private dcComResAmmiCon3 As DataColumn
        Private dcPrResAmmiCon3 As DataColumn
        Private dcCapResAmmiCon3 As DataColumn
        Private dcIndResAmmiCon3 As DataColumn
        Private dcTelefonoAmmiCon3 As DataColumn
        Private dcEMailAmmiCon3 As DataColumn
        Private dcCodFisAmmiCon4 As DataColumn
        Private dcCodComResAmmiCon4 As DataColumn
        Private dcComResAmmiCon4 As DataColumn
        Private dcPrResAmmiCon4 As DataColumn
        Private dcCapResAmmiCon4 As DataColumn
        Private dcIndResAmmiCon4 As DataColumn
        Private dcTelefonoAmmiCon4 As DataColumn
        Private dcEMailAmmiCon4 As DataColumn
        Private dcCodFisAmmiCon5 As DataColumn
        Private dcCodComResAmmiCon5 As DataColumn
        Private dcComResAmmiCon5 As DataColumn
        Private dcPrResAmmiCon5 As DataColumn
        Private dcCapResAmmiCon5 As DataColumn
        Private dcIndResAmmiCon5 As DataColumn
        Private dcTelefonoAmmiCon5 As DataColumn
        Private dcEMailAmmiCon5 As DataColumn
        Private dcCodFisPresDir As DataColumn
        Private dcCodComResPresDir As DataColumn
        Private dcComResPresDir As DataColumn
        Private dcPrResPresDir As DataColumn
        Private dcCapResPresDir As DataColumn
        Private dcIndResPresDir As DataColumn
        Private dcTelefonoPresDir As DataColumn
        Private dcEMailPresDir As DataColumn
        Private dcCodFisPresDel As DataColumn
        Private dcCodComResPresDel As DataColumn
        Private dcComResPresDel As DataColumn
        Private dcPrResPresDel As DataColumn
        Private dcCapResPresDel As DataColumn
        Private dcIndResPresDel As DataColumn
        Private dcTelefonoPresDel As DataColumn
        Private dcEMailPresDel As DataColumn
        ''' <summary>
        ''' InsManProf and DataUltimoPeriodo close the column list and belong to none of the
        ''' repeated slot groups.
        ''' </summary>
        Private dcInsManProf As DataColumn
        Private dcDataUltimoPeriodo As DataColumn

        ''' <summary>
        ''' Friend limits construction to code in the same assembly. This overload is the only one
        ''' that calls InitClass, so it is the one that sets the table up with a fixed name.
        ''' </summary>
        Friend Sub New()
            ' The name passed to the base is fixed to BIL_301. The other constructor takes the
            ' name from bridator argument, so only this overload guarantees that name.
            MyBase.New("BIL_301")
            ' InitClass runs after the base constructor has received BIL_301 and before the five
            ' property assignments below. If InitClass gives any of those five properties a value,
            ' the assignments that follow replace it.
            InitClass()
            ' NomeDatabase, YearForDbUnico, Schema and OrdineAggiornamento are inherited from the
            ' base class. The literals here are repeated exactly in the other constructor, because
            ' neither constructor calls the other, so a change to one value has to be made in both
            ' places.
            NomeDatabase = "BNSTUDIO"
            ' YearForDbUnico is assigned a four-character string literal, not a number, so leading
            ' zeros are kept as text.
            YearForDbUnico = "0000"
            Schema = ""
            ' OrdineAggiornamento gets the same literal 5 in both overloads. Changing it in only
            ' one place would make tables built through the two constructors disagree.
            OrdineAggiornamento = 5
            ' ProgramNs matches the lannodor segment of this file's namespace.
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' The base constructor receives table.TableName. For a source table named T, the base gets
        ''' T rather than BIL_301, while the five properties below still get the same values as an
        ''' instance built with the parameterless constructor.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            ' Only the name is taken from the given table. Bridator columns, rows and other
            ' settings are not copied here, InitClass is not called, and this constructor
            ' assigns none of the column fields. A Nothing argument throws
            ' NullReferenceException when TableName is read, before the base constructor runs.
            MyBase.New(table.TableName)
            ' These assignments are a copy of those in the parameterless constructor, in the same
            ' order and with the same values.
            NomeDatabase = "BNSTUDIO"
            YearForDbUnico = "0000"
            Schema = ""
            OrdineAggiornamento = 5
            ' ProgramNs is the last of the five shared assignments. The two overloads therefore
            ' differ only in the name passed to the base constructor and in whether InitClass is
            ' called.
            ProgramNs = "lannodor"
        End Sub

    End Class

End Class
