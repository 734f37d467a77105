' Declares the BIL_001 table as a nested typed table inside the dsTraBIL_Dichiarazione data set,
' with one DataColumn field per column and two constructors that name the table and set the same
' storage settings on DataTableBase. The parameterless constructor names the table BIL_001 and
' calls InitClass before assigning those settings. The other constructor takes its name from an
' existing DataTable and does not call InitClass. Declaring a DataColumn field creates no column,
' so each field stays Nothing until something assigns it. DebuggerStepThrough on the table class
' makes the debugger step over its code instead of into it.
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase

    <DebuggerStepThrough()> Partial Public Class _BIL_001DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' One row holds a whole filing. Each officer role has bridator own set of columns in this
        ''' row rather than rows in a related table, so adding a role means adding a full set of
        ''' fields here and in every per-role group further down.
        ''' </summary>
        Private dcFLAG As DataColumn
        ''' <summary>
        ''' dcDatVar and dcOraVar form a pair. The same pair pattern appears again with the Omn and
        ''' Amm suffixes, and again as dcVar_Data with dcVar_Ora further down. These are four
        ''' separate pairs, so writing one pair leaves the other three unchanged.
        ''' </summary>
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        ''' <summary>
        ''' The Key-prefixed fields are separate from the plain dcCodFis a few lines below.
        ''' dcKeyCodFis and dcCodFis are two distinct columns, so a value stored in one is not
        ''' reflected in the other.
        ''' </summary>
        Private dcKeyDic As DataColumn
        Private dcKeyRagSoc As DataColumn
        Private dcKeyCodFis As DataColumn
        Private dcTipoSoc As DataColumn
        Private dcParIva As DataColumn
        Private dcCodFis As DataColumn
        Private dcSubIns As DataColumn
        Private dcDenom1 As DataColumn
        ''' <summary>
        ''' Filler fields are numbered 01 to 22 across the whole table but declared in four runs: 01
        ''' here, 02 to 14, 15 to 21, and 22 on its own. The next unused number is therefore 23,
        ''' wherever a new filler is placed.
        ''' </summary>
        Private dcFiller01 As DataColumn
        Private dcReddIrap As DataColumn
        ''' <summary>
        ''' The PrgTipoDich fields further down reuse the CNM and Irap suffixes of these TipoDich
        ''' fields and add Red. No PrgTipoDich field is declared for Semp770.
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
        ''' <summary>
        ''' The Leg fields are a run of five: CodCom, Com, Pro, Ind and Cap. The per-person address
        ''' groups later in the class use the same parts with Res in the name, and add Telefono and
        ''' EMail.
        ''' </summary>
        Private dcCodComLeg As DataColumn
        Private dcComLeg As DataColumn
        Private dcProLeg As DataColumn
        Private dcIndLeg As DataColumn
        Private dcCapLeg As DataColumn
        Private dcPreTel As DataColumn
        Private dcNumTel As DataColumn
        ''' <summary>
        ''' This CodPro/DesPro/NumRea triple is numbered 1. A second triple numbered 2 is declared
        ''' next to dcAutorizzazione; the two triples are independent columns.
        ''' </summary>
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
        ''' dcTipoAmm and the Amm-suffixed DatVar/OraVar pair sit just before the Amm name fields
        ''' but belong to none of the per-person groups below.
        ''' </summary>
        Private dcTipoAmm As DataColumn
        Private dcDatVarAmm As DataColumn
        Private dcOraVarAmm As DataColumn
        ''' <summary>
        ''' From here to dcCodAnaPresCons, each role has Cogn, Nome and CodAna columns carrying the
        ''' role suffix. Pres and AmmiDel also have a FirmaDocPDF column with their own suffix. The
        ''' AmmiCon slots instead use FirmaDocPDF01 to 05, declared inside slot 1 to 5 respectively,
        ''' so the slot number and not the role name links a slot to its column.
        ''' </summary>
        Private dcCognAmm As DataColumn
        Private dcNomeAmm As DataColumn
        Private dcCodAnaAmm As DataColumn
        Private dcCognLiq As DataColumn
        Private dcNomeLiq As DataColumn
        Private dcCodAnaLiq As DataColumn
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
        ''' There are five fixed AmmiCon slots. A sixth would need a new four-column run here, a
        ''' DatNas/CodCom/Com trio and an eight-column address group further down.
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
        ''' Reviso and Segre put the spelled-out Cognome/Nome after the prefix, rather than using
        ''' Cogn/Nome before the role. Segre has no CodAna field, and Reviso's CodAna is named
        ''' CodAnaRev. Code that finds role columns by a name pattern must therefore handle both
        ''' separately.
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
        ''' <summary>
        ''' PresDir and PresDel each get an eight-column address group near the end of the class,
        ''' but only PresDir also gets a DatNas trio. PresDual, declared earlier, gets a trio but no
        ''' address group. Coll, PresComi and PresCons get neither.
        ''' </summary>
        Private dcCognPresDir As DataColumn
        Private dcNomePresDir As DataColumn
        ''' <summary>
        ''' The Prof person has no Cogn/Nome pattern. It uses ProfCognome, ProfNome and ProfCF here,
        ''' ProfCodAnaInt further down, an address group without CodFis or Res parts, and a separate
        ''' ProfTelefono.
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
        ''' Two-letter suffixes recur with different sets. ConformitaDes has NI, VA, AA, AI and XX.
        ''' Escludi_ has NI, VA, VP, AA and AI. DichConf…NPag has the plain field here, plus VA, XX
        ''' and AA declared after the FirmaPDFLiqui run. A suffix present in one family is therefore
        ''' not guaranteed in another.
        ''' </summary>
        Private dcConformitaDesNI As DataColumn
        Private dcDichConfCod As DataColumn
        Private dcDichConfNPag As DataColumn
        Private dcConformitaDesVA As DataColumn
        Private dcConformitaDesAA As DataColumn
        Private dcConformitaDesAI As DataColumn
        Private dcConformitaDesXX As DataColumn
        Private dcDenGruppoSoc As DataColumn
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
        ''' ColleLiqui uses the same five-slot layout as AmmiCon. Bridator FirmaPDFLiqui01 to 05
        ''' columns are declared as a separate run after the slots rather than inside each slot.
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
        ''' <summary>
        ''' dcAziendaDiProva sits between the last ColleLiqui slot and the FirmaPDFLiqui run, but it
        ''' belongs to neither group.
        ''' </summary>
        Private dcAziendaDiProva As DataColumn
        Private dcFirmaPDFLiqui01 As DataColumn
        Private dcFirmaPDFLiqui02 As DataColumn
        Private dcFirmaPDFLiqui03 As DataColumn
        Private dcFirmaPDFLiqui04 As DataColumn
        Private dcFirmaPDFLiqui05 As DataColumn

        ''' <summary>
        ''' These three NPag fields complete the DichConf family started by dcDichConfCod and
        ''' dcDichConfNPag above. They are declared far from them, so a search near dcDichConfNPag
        ''' will not find them.
        ''' </summary>
        Private dcDichConfVANPag As DataColumn
        Private dcDichConfXXNPag As DataColumn
        Private dcDichConfAANPag As DataColumn

        ' Dati dell'ultimo aggionamento
        Private dcVar_Data As DataColumn
        Private dcVar_Ora As DataColumn
        Private dcVar_SiglaOp As DataColumn

        Private dcID_Posizione As DataColumn

        ''' <summary>
        ''' ProfCodAnaInt is the only CodAna-style field for the Prof person, and it is declared
        ''' apart from ProfCognome and ProfNome.
        ''' </summary>
        Private dcProfCodAnaInt As DataColumn

        ''' <summary>
        ''' Each trio from here to dcComPresDual is DatNas, CodCom and Com with a role suffix. There
        ''' is one trio each for Amm, Liq, ColleLiqui1 to 5, Pres, AmmiDel, AmmiDis, AmmiCon1 to 5,
        ''' PresDir and PresDual. The Pres trio's first field is spelled dcDatNasPre, and the
        ''' AmmiDel trio uses AmmDel throughout, so a search by the exact role suffix misses them.
        ''' </summary>
        Private dcDatNasAmm As DataColumn
        Private dcCodComAmm As DataColumn
        Private dcComAmm As DataColumn
        Private dcDatNasLiq As DataColumn
        Private dcCodComLiq As DataColumn
        Private dcComLiq As DataColumn

        ''' <summary>
        ''' The ColleLiqui trios are numbered 1 to 5 to match the name slots above. Each slot's data
        ''' is spread over four places in the class: names, this trio, the FirmaPDFLiqui run and an
        ''' address group below.
        ''' </summary>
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

        'Gestione Anagrafica Di Indirizzo Professionisti
        Private dcProfCodComFis As DataColumn
        Private dcProfComFis As DataColumn
        Private dcProfProFis As DataColumn
        Private dcProfIndFis As DataColumn
        Private dcProfCapFis As DataColumn
        ''' <summary>
        ''' Prof has both a PreTel/NumTel pair and a single ProfTelefono column, just as the
        ''' company-level fields have dcPreTel/dcNumTel and dcTelefono. Each form is its own column,
        ''' and nothing in this class keeps a pair and its single counterpart in step.
        ''' </summary>
        Private dcProfPreTel As DataColumn
        Private dcProfNumTel As DataColumn
        Private dcProfEMail As DataColumn

        Private dcSys_Identity As DataColumn

        Private dcTelefono As DataColumn
        Private dcProfTelefono As DataColumn


        'Gestione Anagrafica di indirizzo Amministratori
        Private dcCodFisAmm As DataColumn
        ''' <summary>
        ''' Together with dcCodFisAmm above, every address group from here to dcEMailPresDel has the
        ''' same eight parts in the same order. The parts are CodFis, CodComRes, ComRes, PrRes,
        ''' CapRes, IndRes, Telefono and EMail, each followed by the role suffix.
        ''' </summary>
        Private dcCodComResAmm As DataColumn
        Private dcComResAmm As DataColumn
        Private dcPrResAmm As DataColumn
        Private dcCapResAmm As DataColumn
        Private dcIndResAmm As DataColumn
        Private dcTelefonoAmm As DataColumn
        Private dcEMailAmm As DataColumn

        'Gestione Anagrafica di indirizzo Liquidatori
        Private dcCodFisLiq As DataColumn
        Private dcCodComResLiq As DataColumn
        Private dcComResLiq As DataColumn
        Private dcPrResLiq As DataColumn
        Private dcCapResLiq As DataColumn
        Private dcIndResLiq As DataColumn
        Private dcTelefonoLiq As DataColumn
        Private dcEMailLiq As DataColumn

        'Gestione Anagrafica di indirizzo Collegio Sindacale/Liquidatori
        Private dcCodFisColleLiqui1 As DataColumn
        Private dcCodComResColleLiqui1 As DataColumn
        Private dcComResColleLiqui1 As DataColumn
        Private dcPrResColleLiqui1 As DataColumn
        Private dcCapResColleLiqui1 As DataColumn
        Private dcIndResColleLiqui1 As DataColumn
        Private dcTelefonoColleLiqui1 As DataColumn
        Private dcEMailColleLiqui1 As DataColumn

        ''' <summary>
        ''' The ColleLiqui address groups are numbered 1 to 5 like the name slots, so group n pairs
        ''' with dcCognColleLiqui n.
        ''' </summary>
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

        'Gestione Anagrafica di indirizzo Presidente Consiglio
        Private dcCodFisPres As DataColumn
        Private dcCodComResPres As DataColumn
        Private dcComResPres As DataColumn
        Private dcPrResPres As DataColumn
        Private dcCapResPres As DataColumn
        Private dcIndResPres As DataColumn
        Private dcTelefonoPres As DataColumn
        Private dcEMailPres As DataColumn

        'Gestione Anagrafica di indirizzo Amministratiri Nominati dall'assemblea
        Private dcCodFisAmmiDel As DataColumn
        Private dcCodComResAmmiDel As DataColumn
        Private dcComResAmmiDel As DataColumn
        Private dcPrResAmmiDel As DataColumn
        Private dcCapResAmmiDel As DataColumn
        Private dcIndResAmmiDel As DataColumn
        Private dcTelefonoAmmiDel As DataColumn
        Private dcEMailAmmiDel As DataColumn

        'Gestione Anagrafica di indirizzo Altri Amministratiri
        Private dcCodFisAmmiDis As DataColumn
        Private dcCodComResAmmiDis As DataColumn
        Private dcComResAmmiDis As DataColumn
        Private dcPrResAmmiDis As DataColumn
        Private dcCapResAmmiDis As DataColumn
        Private dcIndResAmmiDis As DataColumn
        Private dcTelefonoAmmiDis As DataColumn
        Private dcEMailAmmiDis As DataColumn

        'Gestione Anagrafica di indirizzo Amministratiri Conferito Poteri1
        Private dcCodFisAmmiCon1 As DataColumn
        Private dcCodComResAmmiCon1 As DataColumn
        Private dcComResAmmiCon1 As DataColumn
        Private dcPrResAmmiCon1 As DataColumn
        Private dcCapResAmmiCon1 As DataColumn
        Private dcIndResAmmiCon1 As DataColumn
        Private dcTelefonoAmmiCon1 As DataColumn
        Private dcEMailAmmiCon1 As DataColumn

        'Gestione Anagrafica di indirizzo Amministratiri Conferito Poteri2
        Private dcCodFisAmmiCon2 As DataColumn
        Private dcCodComResAmmiCon2 As DataColumn
        Private dcComResAmmiCon2 As DataColumn
        Private dcPrResAmmiCon2 As DataColumn
        Private dcCapResAmmiCon2 As DataColumn
        Private dcIndResAmmiCon2 As DataColumn
        Private dcTelefonoAmmiCon2 As DataColumn
        Private dcEMailAmmiCon2 As DataColumn

        'Gestione Anagrafica di indirizzo Amministratiri Conferito Poteri3
        Private dcCodFisAmmiCon3 As DataColumn
        Private dcCodComResAmmiCon3 As DataColumn
        Private dcComResAmmiCon3 As DataColumn
        Private dcPrResAmmiCon3 As DataColumn
        Private dcCapResAmmiCon3 As DataColumn
        Private dcIndResAmmiCon3 As DataColumn
        Private dcTelefonoAmmiCon3 As DataColumn
        Private dcEMailAmmiCon3 As DataColumn

        'Gestione Anagrafica di indirizzo Amministratiri Conferito Poteri4
        Private dcCodFisAmmiCon4 As DataColumn
        Private dcCodComResAmmiCon4 As DataColumn
        Private dcComResAmmiCon4 As DataColumn
        Private dcPrResAmmiCon4 As DataColumn
        Private dcCapResAmmiCon4 As DataColumn
        Private dcIndResAmmiCon4 As DataColumn
        Private dcTelefonoAmmiCon4 As DataColumn
        Private dcEMailAmmiCon4 As DataColumn

        'Gestione Anagrafica di indirizzo Amministratiri Conferito Poteri5
        Private dcCodFisAmmiCon5 As DataColumn
        Private dcCodComResAmmiCon5 As DataColumn
        Private dcComResAmmiCon5 As DataColumn
        Private dcPrResAmmiCon5 As DataColumn
        Private dcCapResAmmiCon5 As DataColumn
        Private dcIndResAmmiCon5 As DataColumn
        Private dcTelefonoAmmiCon5 As DataColumn
        Private dcEMailAmmiCon5 As DataColumn

        'Gestione Anagrafica di indirizzo Presidente e Direttore
        Private dcCodFisPresDir As DataColumn
        Private dcCodComResPresDir As DataColumn
        Private dcComResPresDir As DataColumn
        Private dcPrResPresDir As DataColumn
        Private dcCapResPresDir As DataColumn
        Private dcIndResPresDir As DataColumn
        Private dcTelefonoPresDir As DataColumn
        Private dcEMailPresDir As DataColumn

        'Gestione Anagrafica di indirizzo Presidente e Delegato
        Private dcCodFisPresDel As DataColumn
        Private dcCodComResPresDel As DataColumn
        Private dcComResPresDel As DataColumn
        Private dcPrResPresDel As DataColumn
        Private dcCapResPresDel As DataColumn
        Private dcIndResPresDel As DataColumn
        Private dcTelefonoPresDel As DataColumn
        Private dcEMailPresDel As DataColumn

        ''' <summary>
        ''' These two fields are declared after every per-person group and belong to none of them.
        ''' </summary>
        Private dcInsManProf As DataColumn
        Private dcDataUltimoPeriodo As DataColumn

        ''' <summary>
        ''' Only code in the same assembly can call this constructor, since it is Friend. The base
        ''' constructor gets the fixed name BIL_001, so two tables built this way share that name.
        ''' </summary>
        Friend Sub New()
            MyBase.New("BIL_001")
            ' InitClass runs before the five settings below are assigned. Anything it reads from
            ' NomeDatabase, YearForDbUnico, Schema, OrdineAggiornamento or ProgramNs therefore
            ' sees the values DataTableBase left there, not the ones set here.
            InitClass()
            ' The same five assignments, with the same literal values, are repeated in the other
            ' constructor. Instances built either way carry identical settings only while both
            ' lists match, so a change to one list must be made to both.
            NomeDatabase = "BNSTUDIO"
            YearForDbUnico = "0000"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Only table.TableName is read here; the passed table's columns, rows and constraints are
        ''' not copied by this constructor. For example, a table named BIL_001 gives the same name
        ''' as the parameterless constructor, while a table named X gives an instance named X. A
        ''' Nothing argument fails when TableName is read, before the base constructor is entered.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            ' This path never calls InitClass, so none of the dc fields are assigned by this
            ' constructor.
            NomeDatabase = "BNSTUDIO"
            YearForDbUnico = "0000"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

    End Class

End Class
