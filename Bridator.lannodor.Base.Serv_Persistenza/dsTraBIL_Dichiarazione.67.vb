' Declares the column layout of _BIL_006DataTable, a table class nested in the dataset
' dsTraBIL_Dichiarazione. The dataset derives from DataSetBase, and the table derives from
' DataTableBase and implements IEnumerable. Every member shown is a private DataColumn reference,
' one per table column, and there is no logic here. The fields are the per-instance state of the
' table, grouped by balance item. Inside each group the names repeat a fixed set of prefixes and
' suffixes, so any code that pairs an item with its columns by name depends on those sets staying
' in step, and the groups that break the pattern are noted where they occur.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase


    <DebuggerStepThrough()>
    Partial Public Class _BIL_006DataTable
        Inherits DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' These are the column fields of _BIL_006DataTable, one per column. None has an
        ''' initializer, so each stays Nothing until it is assigned. The class is marked
        ''' DebuggerStepThrough, so the debugger steps over bridator members instead of into them. VB
        ''' identifiers are not case-sensitive, so dcFlag and dcFLAG name this same field.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDataVar As DataColumn
        Private dcOraVar As DataColumn
        ''' <summary>
        ''' FlagEdit is a single column for the whole row. The section-specific EditCampi columns
        ''' near the end are separate columns, so a value written to one of them does not change
        ''' FlagEdit, and a value written to FlagEdit does not change them.
        ''' </summary>
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        ''' <summary>
        ''' The AIX item has no plain dcAIX field. Bridator amounts are dcAIXEse, dcAIXCop and dcAIXRipDa
        ''' here. Bridator movement columns begin at dcQ_AIX further down, and dcQ_AIXCop has a separate
        ''' set after the lock flags.
        ''' </summary>
        Private dcAIXEse As DataColumn
        Private dcAIXCop As DataColumn
        Private dcAIXRipDa As DataColumn
        ''' <summary>
        ''' RipDifArroPN and DiffArro, which is declared after the AVI groups, are two distinct
        ''' columns. Code that handles one of them does not touch the other.
        ''' </summary>
        Private dcRipDifArroPN As DataColumn
        Private dcTotPass As DataColumn
        ''' <summary>
        ''' B2a and B2b use a lowercase letter as part of the item name, in the same way as D11b. VB
        ''' names ignore case, so a field named dcB2A would clash with dcB2a, and two items that
        ''' differ only by case cannot both be declared here.
        ''' </summary>
        Private dcB2aRipDa As DataColumn
        Private dcB2a As DataColumn
        Private dcB2b As DataColumn
        ''' <summary>
        ''' DAbb has only three maturity columns here (Entro, Oltre and Oltre5) and no value or Var
        ''' column, whereas D1 to D14 have five. Its guarantee row comes after the D total.
        ''' EntroDAbb and OltreDAbb have _Flag partners near the end; Oltre5DAbb has none.
        ''' </summary>
        Private dcEntroDAbb As DataColumn
        Private dcOltreDAbb As DataColumn
        Private dcOltre5DAbb As DataColumn
        Private dcRisConso As DataColumn
        Private dcCapTerzi As DataColumn
        Private dcUtileTerzi As DataColumn
        Private dcPatrTerzi As DataColumn
        Private dcTotPNCons As DataColumn
        Private dcRisConsEst As DataColumn
        Private dcConsRischiFut As DataColumn
        ''' <summary>
        ''' Columns named with Intro or Commento open and close most sections, for example IntroB
        ''' and CommentoB around the B groups. They belong to no numeric group, so a loop over a
        ''' group's value columns has to leave them out.
        ''' </summary>
        Private dcIntroPassivo As DataColumn
        Private dcIntroPN As DataColumn
        Private dcIntroVarPN As DataColumn
        ''' <summary>
        ''' AI to AX and the total A each use seven columns in a fixed order: the item value, bridator Q_
        ''' column, then Attr, AltreDest, Incre, Decre and Ricla. A lookup that builds names from
        ''' item plus suffix has to handle AIX and the split AVI item on their own, because neither
        ''' fits this shape.
        ''' </summary>
        Private dcAI As DataColumn
        ''' <summary>
        ''' Q_ is a prefix, not a suffix. For AIII the seven names are dcAIII, dcQ_AIII, dcAIIIAttr,
        ''' dcAIIIAltreDest, dcAIIIIncre, dcAIIIDecre and dcAIIIRicla. A builder that only appends
        ''' text to the item would produce dcAIIIQ_, which is not declared anywhere.
        ''' </summary>
        Private dcQ_AI As DataColumn
        Private dcAIAttr As DataColumn
        Private dcAIAltreDest As DataColumn
        Private dcAIIncre As DataColumn
        Private dcAIDecre As DataColumn
        Private dcAIRicla As DataColumn
        ''' <summary>
        ''' Item names nest inside each other: AI is the start of AII, AIII, AIV and AIX. A prefix
        ''' match on dcAI therefore also picks up all of those groups. Only the full name separates,
        ''' for example, dcAIIAttr (the Attr column of AII) from the AI columns.
        ''' </summary>
        Private dcAII As DataColumn
        Private dcQ_AII As DataColumn
        Private dcAIIAttr As DataColumn
        Private dcAIIAltreDest As DataColumn
        Private dcAIIIncre As DataColumn
        Private dcAIIDecre As DataColumn
        Private dcAIIRicla As DataColumn
        Private dcAIII As DataColumn
        Private dcQ_AIII As DataColumn
        Private dcAIIIAttr As DataColumn
        Private dcAIIIAltreDest As DataColumn
        Private dcAIIIIncre As DataColumn
        Private dcAIIIDecre As DataColumn
        Private dcAIIIRicla As DataColumn
        Private dcAIV As DataColumn
        Private dcQ_AIV As DataColumn
        Private dcAIVAttr As DataColumn
        Private dcAIVAltreDest As DataColumn
        Private dcAIVIncre As DataColumn
        Private dcAIVDecre As DataColumn
        Private dcAIVRicla As DataColumn
        ''' <summary>
        ''' AV is the start of AVI1 to AVI13, AVITot, AVII and AVIII as well. Only an exact name
        ''' keeps dcAVAttr apart from dcAVIIAttr or dcAVIIIAttr.
        ''' </summary>
        Private dcAV As DataColumn
        Private dcQ_AV As DataColumn
        Private dcAVAttr As DataColumn
        Private dcAVAltreDest As DataColumn
        Private dcAVIncre As DataColumn
        Private dcAVDecre As DataColumn
        Private dcAVRicla As DataColumn
        ''' <summary>
        ''' AVI is split into AVI1 to AVI13 plus AVITot, and each part has the same seven columns.
        ''' With the seven of AVI itself that makes 15 groups of 7, 105 columns. AVI13 has one more
        ''' column, dcAVI13Altro, which is declared after dcDiffArro and not inside bridator group.
        ''' </summary>
        Private dcAVI1 As DataColumn
        ''' <summary>
        ''' Numbered parts also nest. AVI1 is the start of AVI10 to AVI13, so a search on dcQ_AVI1
        ''' as a prefix would match five Q_ columns instead of one. The parts are declared in
        ''' ascending order.
        ''' </summary>
        Private dcQ_AVI1 As DataColumn
        Private dcAVI1Attr As DataColumn
        Private dcAVI1AltreDest As DataColumn
        Private dcAVI1Incre As DataColumn
        Private dcAVI1Decre As DataColumn
        Private dcAVI1Ricla As DataColumn
        Private dcAVI2 As DataColumn
        Private dcQ_AVI2 As DataColumn
        Private dcAVI2Attr As DataColumn
        Private dcAVI2AltreDest As DataColumn
        Private dcAVI2Incre As DataColumn
        Private dcAVI2Decre As DataColumn
        Private dcAVI2Ricla As DataColumn
        Private dcAVI3 As DataColumn
        Private dcQ_AVI3 As DataColumn
        Private dcAVI3Attr As DataColumn
        Private dcAVI3AltreDest As DataColumn
        Private dcAVI3Incre As DataColumn
        Private dcAVI3Decre As DataColumn
        Private dcAVI3Ricla As DataColumn
        Private dcAVI4 As DataColumn
        Private dcQ_AVI4 As DataColumn
        Private dcAVI4Attr As DataColumn
        Private dcAVI4AltreDest As DataColumn
        Private dcAVI4Incre As DataColumn
        Private dcAVI4Decre As DataColumn
        Private dcAVI4Ricla As DataColumn
        Private dcAVI5 As DataColumn
        Private dcQ_AVI5 As DataColumn
        Private dcAVI5Attr As DataColumn
        Private dcAVI5AltreDest As DataColumn
        Private dcAVI5Incre As DataColumn
        Private dcAVI5Decre As DataColumn
        Private dcAVI5Ricla As DataColumn
        Private dcAVI6 As DataColumn
        Private dcQ_AVI6 As DataColumn
        Private dcAVI6Attr As DataColumn
        Private dcAVI6AltreDest As DataColumn
        Private dcAVI6Incre As DataColumn
        Private dcAVI6Decre As DataColumn
        Private dcAVI6Ricla As DataColumn
        Private dcAVI7 As DataColumn
        Private dcQ_AVI7 As DataColumn
        Private dcAVI7Attr As DataColumn
        Private dcAVI7AltreDest As DataColumn
        Private dcAVI7Incre As DataColumn
        Private dcAVI7Decre As DataColumn
        Private dcAVI7Ricla As DataColumn
        Private dcAVI8 As DataColumn
        Private dcQ_AVI8 As DataColumn
        Private dcAVI8Attr As DataColumn
        Private dcAVI8AltreDest As DataColumn
        Private dcAVI8Incre As DataColumn
        Private dcAVI8Decre As DataColumn
        Private dcAVI8Ricla As DataColumn
        Private dcAVI9 As DataColumn
        Private dcQ_AVI9 As DataColumn
        Private dcAVI9Attr As DataColumn
        Private dcAVI9AltreDest As DataColumn
        Private dcAVI9Incre As DataColumn
        Private dcAVI9Decre As DataColumn
        Private dcAVI9Ricla As DataColumn
        Private dcAVI10 As DataColumn
        Private dcQ_AVI10 As DataColumn
        Private dcAVI10Attr As DataColumn
        Private dcAVI10AltreDest As DataColumn
        Private dcAVI10Incre As DataColumn
        Private dcAVI10Decre As DataColumn
        Private dcAVI10Ricla As DataColumn
        Private dcAVI11 As DataColumn
        Private dcQ_AVI11 As DataColumn
        Private dcAVI11Attr As DataColumn
        Private dcAVI11AltreDest As DataColumn
        Private dcAVI11Incre As DataColumn
        Private dcAVI11Decre As DataColumn
        Private dcAVI11Ricla As DataColumn
        Private dcAVI12 As DataColumn
        Private dcQ_AVI12 As DataColumn
        Private dcAVI12Attr As DataColumn
        Private dcAVI12AltreDest As DataColumn
        Private dcAVI12Incre As DataColumn
        Private dcAVI12Decre As DataColumn
        Private dcAVI12Ricla As DataColumn
        Private dcAVI13 As DataColumn
        Private dcQ_AVI13 As DataColumn
        Private dcAVI13Attr As DataColumn
        Private dcAVI13AltreDest As DataColumn
        Private dcAVI13Incre As DataColumn
        Private dcAVI13Decre As DataColumn
        Private dcAVI13Ricla As DataColumn
        ''' <summary>
        ''' AVITot closes the split. AVI1 to AVI13 plus AVITot make fourteen seven-column groups, 98
        ''' columns in all, and no plain dcAVI column is declared in this table.
        ''' </summary>
        Private dcAVITot As DataColumn
        Private dcQ_AVITot As DataColumn
        Private dcAVITotAttr As DataColumn
        Private dcAVITotAltreDest As DataColumn
        Private dcAVITotIncre As DataColumn
        Private dcAVITotDecre As DataColumn
        Private dcAVITotRicla As DataColumn
        ''' <summary>
        ''' DiffArro and AVI13Altro sit between AVITot and AVII. Walking the declarations in order
        ''' from the AVI groups to AVII therefore meets these two columns in between.
        ''' </summary>
        Private dcDiffArro As DataColumn
        Private dcAVI13Altro As DataColumn
        ''' <summary>
        ''' AVII is the only A item with its own lock, edit and origin columns (BloccaPNAVII,
        ''' EditCampiPNAVII and ProvenienzaPNAVII), which are declared next to the PN ones. No other
        ''' A item has a set of its own.
        ''' </summary>
        Private dcAVII As DataColumn
        Private dcQ_AVII As DataColumn
        Private dcAVIIAttr As DataColumn
        Private dcAVIIAltreDest As DataColumn
        Private dcAVIIIncre As DataColumn
        Private dcAVIIDecre As DataColumn
        Private dcAVIIRicla As DataColumn
        ''' <summary>
        ''' AVIII's columns are spread over three places: this seven-column group, ImportoAVIII in
        ''' front of its eleven-column row, and AVIII_Utili and AVIII_Perdite after the AIXCop set.
        ''' Code that needs every column of AVIII has to collect from all three.
        ''' </summary>
        Private dcAVIII As DataColumn
        Private dcQ_AVIII As DataColumn
        Private dcAVIIIAttr As DataColumn
        Private dcAVIIIAltreDest As DataColumn
        Private dcAVIIIIncre As DataColumn
        Private dcAVIIIDecre As DataColumn
        Private dcAVIIIRicla As DataColumn
        ''' <summary>
        ''' FILLER01 belongs to no item group. It separates AVIII's last column from dcQ_AIX, so
        ''' stepping through the declarations seven at a time from AI falls out of line at this
        ''' point.
        ''' </summary>
        Private dcFILLER01 As DataColumn
        Private dcQ_AIX As DataColumn
        Private dcAIXAttr As DataColumn
        Private dcAIXAltreDest As DataColumn
        Private dcAIXIncre As DataColumn
        Private dcAIXDecre As DataColumn
        Private dcAIXRicla As DataColumn
        Private dcAX As DataColumn
        Private dcQ_AX As DataColumn
        Private dcAXAttr As DataColumn
        Private dcAXAltreDest As DataColumn
        Private dcAXIncre As DataColumn
        Private dcAXDecre As DataColumn
        Private dcAXRicla As DataColumn
        ''' <summary>
        ''' The total A uses the bare letter, which gives dcA, dcQ_A, dcAAttr, dcAAltreDest,
        ''' dcAIncre, dcADecre and dcARicla. dcAIncre is the Incre column of the total, whereas
        ''' dcAIIncre, with one more I, is the Incre column of AI. These names must be read letter
        ''' by letter.
        ''' </summary>
        Private dcA As DataColumn
        Private dcQ_A As DataColumn
        Private dcAAttr As DataColumn
        Private dcAAltreDest As DataColumn
        Private dcAIncre As DataColumn
        Private dcADecre As DataColumn
        Private dcARicla As DataColumn
        ''' <summary>
        ''' Detail totals come as a TotDett column with a Q_TotDett partner. AIII, AV and E also
        ''' have an IncludiDett column in front of their pair. AltreRis here and OrigUti near the
        ''' end have only the pair.
        ''' </summary>
        Private dcTotDettAltreRis As DataColumn
        Private dcQ_TotDettAltreRis As DataColumn
        Private dcIncludiDettAIII As DataColumn
        Private dcTotDettAIII As DataColumn
        Private dcQ_TotDettAIII As DataColumn
        Private dcIncludiDettAV As DataColumn
        Private dcTotDettAV As DataColumn
        Private dcQ_TotDettAV As DataColumn
        Private dcDettPN_Memo As DataColumn
        Private dcCommentoA As DataColumn
        ''' <summary>
        ''' IntroADisp opens a second A section whose rows use a different column set from the
        ''' first: eleven columns per item instead of seven. TotaleADisp and CommentoADisp close
        ''' this section.
        ''' </summary>
        Private dcIntroADisp As DataColumn
        Private dcRicStorico As DataColumn
        Private dcOrigineAI As DataColumn
        Private dcPossibAI As DataColumn
        Private dcQuotaAI As DataColumn
        Private dcRiepCopPerdAI As DataColumn
        Private dcRiepCopPerdIAI As DataColumn
        Private dcRiepCopPerdIIAI As DataColumn
        Private dcRiepCopPerdIIIAI As DataColumn
        Private dcRiepAltreAI As DataColumn
        Private dcRiepAltreIAI As DataColumn
        Private dcRiepAltreIIAI As DataColumn
        Private dcRiepAltreIIIAI As DataColumn
        Private dcOrigineAII As DataColumn
        Private dcPossibAII As DataColumn
        Private dcQuotaAII As DataColumn
        Private dcRiepCopPerdAII As DataColumn
        Private dcRiepCopPerdIAII As DataColumn
        Private dcRiepCopPerdIIAII As DataColumn
        Private dcRiepCopPerdIIIAII As DataColumn
        Private dcRiepAltreAII As DataColumn
        Private dcRiepAltreIAII As DataColumn
        Private dcRiepAltreIIAII As DataColumn
        Private dcRiepAltreIIIAII As DataColumn
        Private dcOrigineAIII As DataColumn
        Private dcPossibAIII As DataColumn
        Private dcQuotaAIII As DataColumn
        Private dcRiepCopPerdAIII As DataColumn
        Private dcRiepCopPerdIAIII As DataColumn
        Private dcRiepCopPerdIIAIII As DataColumn
        Private dcRiepCopPerdIIIAIII As DataColumn
        Private dcRiepAltreAIII As DataColumn
        Private dcRiepAltreIAIII As DataColumn
        Private dcRiepAltreIIAIII As DataColumn
        Private dcRiepAltreIIIAIII As DataColumn
        Private dcOrigineAIV As DataColumn
        Private dcPossibAIV As DataColumn
        Private dcQuotaAIV As DataColumn
        Private dcRiepCopPerdAIV As DataColumn
        Private dcRiepCopPerdIAIV As DataColumn
        Private dcRiepCopPerdIIAIV As DataColumn
        Private dcRiepCopPerdIIIAIV As DataColumn
        Private dcRiepAltreAIV As DataColumn
        Private dcRiepAltreIAIV As DataColumn
        Private dcRiepAltreIIAIV As DataColumn
        Private dcRiepAltreIIIAIV As DataColumn
        Private dcOrigineAV As DataColumn
        Private dcPossibAV As DataColumn
        Private dcQuotaAV As DataColumn
        Private dcRiepCopPerdAV As DataColumn
        Private dcRiepCopPerdIAV As DataColumn
        Private dcRiepCopPerdIIAV As DataColumn
        Private dcRiepCopPerdIIIAV As DataColumn
        Private dcRiepAltreAV As DataColumn
        Private dcRiepAltreIAV As DataColumn
        Private dcRiepAltreIIAV As DataColumn
        Private dcRiepAltreIIIAV As DataColumn
        ''' <summary>
        ''' The rows in this section are AI to AV, AVI1 to AVI14, AVII, AVIII and AX. That is 22
        ''' rows of eleven columns, 242 in all, plus ImportoAVIII. AIX has no row here, unlike in
        ''' the seven-column section.
        ''' </summary>
        Private dcOrigineAVI1 As DataColumn
        Private dcPossibAVI1 As DataColumn
        Private dcQuotaAVI1 As DataColumn
        Private dcRiepCopPerdAVI1 As DataColumn
        Private dcRiepCopPerdIAVI1 As DataColumn
        Private dcRiepCopPerdIIAVI1 As DataColumn
        Private dcRiepCopPerdIIIAVI1 As DataColumn
        Private dcRiepAltreAVI1 As DataColumn
        Private dcRiepAltreIAVI1 As DataColumn
        Private dcRiepAltreIIAVI1 As DataColumn
        Private dcRiepAltreIIIAVI1 As DataColumn
        Private dcOrigineAVI2 As DataColumn
        Private dcPossibAVI2 As DataColumn
        Private dcQuotaAVI2 As DataColumn
        Private dcRiepCopPerdAVI2 As DataColumn
        Private dcRiepCopPerdIAVI2 As DataColumn
        Private dcRiepCopPerdIIAVI2 As DataColumn
        Private dcRiepCopPerdIIIAVI2 As DataColumn
        Private dcRiepAltreAVI2 As DataColumn
        Private dcRiepAltreIAVI2 As DataColumn
        Private dcRiepAltreIIAVI2 As DataColumn
        Private dcRiepAltreIIIAVI2 As DataColumn
        Private dcOrigineAVI3 As DataColumn
        Private dcPossibAVI3 As DataColumn
        Private dcQuotaAVI3 As DataColumn
        Private dcRiepCopPerdAVI3 As DataColumn
        Private dcRiepCopPerdIAVI3 As DataColumn
        Private dcRiepCopPerdIIAVI3 As DataColumn
        Private dcRiepCopPerdIIIAVI3 As DataColumn
        Private dcRiepAltreAVI3 As DataColumn
        Private dcRiepAltreIAVI3 As DataColumn
        Private dcRiepAltreIIAVI3 As DataColumn
        Private dcRiepAltreIIIAVI3 As DataColumn
        Private dcOrigineAVI4 As DataColumn
        Private dcPossibAVI4 As DataColumn
        Private dcQuotaAVI4 As DataColumn
        Private dcRiepCopPerdAVI4 As DataColumn
        Private dcRiepCopPerdIAVI4 As DataColumn
        Private dcRiepCopPerdIIAVI4 As DataColumn
        Private dcRiepCopPerdIIIAVI4 As DataColumn
        Private dcRiepAltreAVI4 As DataColumn
        Private dcRiepAltreIAVI4 As DataColumn
        Private dcRiepAltreIIAVI4 As DataColumn
        Private dcRiepAltreIIIAVI4 As DataColumn
        Private dcOrigineAVI5 As DataColumn
        Private dcPossibAVI5 As DataColumn
        Private dcQuotaAVI5 As DataColumn
        Private dcRiepCopPerdAVI5 As DataColumn
        Private dcRiepCopPerdIAVI5 As DataColumn
        Private dcRiepCopPerdIIAVI5 As DataColumn
        Private dcRiepCopPerdIIIAVI5 As DataColumn
        Private dcRiepAltreAVI5 As DataColumn
        Private dcRiepAltreIAVI5 As DataColumn
        Private dcRiepAltreIIAVI5 As DataColumn
        Private dcRiepAltreIIIAVI5 As DataColumn
        Private dcOrigineAVI6 As DataColumn
        Private dcPossibAVI6 As DataColumn
        Private dcQuotaAVI6 As DataColumn
        Private dcRiepCopPerdAVI6 As DataColumn
        Private dcRiepCopPerdIAVI6 As DataColumn
        Private dcRiepCopPerdIIAVI6 As DataColumn
        Private dcRiepCopPerdIIIAVI6 As DataColumn
        Private dcRiepAltreAVI6 As DataColumn
        Private dcRiepAltreIAVI6 As DataColumn
        Private dcRiepAltreIIAVI6 As DataColumn
        Private dcRiepAltreIIIAVI6 As DataColumn
        Private dcOrigineAVI7 As DataColumn
        Private dcPossibAVI7 As DataColumn
        Private dcQuotaAVI7 As DataColumn
        Private dcRiepCopPerdAVI7 As DataColumn
        Private dcRiepCopPerdIAVI7 As DataColumn
        Private dcRiepCopPerdIIAVI7 As DataColumn
        Private dcRiepCopPerdIIIAVI7 As DataColumn
        Private dcRiepAltreAVI7 As DataColumn
        Private dcRiepAltreIAVI7 As DataColumn
        Private dcRiepAltreIIAVI7 As DataColumn
        Private dcRiepAltreIIIAVI7 As DataColumn
        Private dcOrigineAVI8 As DataColumn
        Private dcPossibAVI8 As DataColumn
        Private dcQuotaAVI8 As DataColumn
        Private dcRiepCopPerdAVI8 As DataColumn
        Private dcRiepCopPerdIAVI8 As DataColumn
        Private dcRiepCopPerdIIAVI8 As DataColumn
        Private dcRiepCopPerdIIIAVI8 As DataColumn
        Private dcRiepAltreAVI8 As DataColumn
        Private dcRiepAltreIAVI8 As DataColumn
        Private dcRiepAltreIIAVI8 As DataColumn
        Private dcRiepAltreIIIAVI8 As DataColumn
        Private dcOrigineAVI9 As DataColumn
        Private dcPossibAVI9 As DataColumn
        Private dcQuotaAVI9 As DataColumn
        Private dcRiepCopPerdAVI9 As DataColumn
        Private dcRiepCopPerdIAVI9 As DataColumn
        Private dcRiepCopPerdIIAVI9 As DataColumn
        Private dcRiepCopPerdIIIAVI9 As DataColumn
        Private dcRiepAltreAVI9 As DataColumn
        Private dcRiepAltreIAVI9 As DataColumn
        Private dcRiepAltreIIAVI9 As DataColumn
        Private dcRiepAltreIIIAVI9 As DataColumn
        Private dcOrigineAVI10 As DataColumn
        Private dcPossibAVI10 As DataColumn
        Private dcQuotaAVI10 As DataColumn
        Private dcRiepCopPerdAVI10 As DataColumn
        Private dcRiepCopPerdIAVI10 As DataColumn
        Private dcRiepCopPerdIIAVI10 As DataColumn
        Private dcRiepCopPerdIIIAVI10 As DataColumn
        Private dcRiepAltreAVI10 As DataColumn
        Private dcRiepAltreIAVI10 As DataColumn
        Private dcRiepAltreIIAVI10 As DataColumn
        Private dcRiepAltreIIIAVI10 As DataColumn
        Private dcOrigineAVI11 As DataColumn
        Private dcPossibAVI11 As DataColumn
        Private dcQuotaAVI11 As DataColumn
        Private dcRiepCopPerdAVI11 As DataColumn
        Private dcRiepCopPerdIAVI11 As DataColumn
        Private dcRiepCopPerdIIAVI11 As DataColumn
        Private dcRiepCopPerdIIIAVI11 As DataColumn
        Private dcRiepAltreAVI11 As DataColumn
        Private dcRiepAltreIAVI11 As DataColumn
        Private dcRiepAltreIIAVI11 As DataColumn
        Private dcRiepAltreIIIAVI11 As DataColumn
        Private dcOrigineAVI12 As DataColumn
        Private dcPossibAVI12 As DataColumn
        Private dcQuotaAVI12 As DataColumn
        Private dcRiepCopPerdAVI12 As DataColumn
        Private dcRiepCopPerdIAVI12 As DataColumn
        Private dcRiepCopPerdIIAVI12 As DataColumn
        Private dcRiepCopPerdIIIAVI12 As DataColumn
        Private dcRiepAltreAVI12 As DataColumn
        Private dcRiepAltreIAVI12 As DataColumn
        Private dcRiepAltreIIAVI12 As DataColumn
        Private dcRiepAltreIIIAVI12 As DataColumn
        Private dcOrigineAVI13 As DataColumn
        Private dcPossibAVI13 As DataColumn
        Private dcQuotaAVI13 As DataColumn
        Private dcRiepCopPerdAVI13 As DataColumn
        Private dcRiepCopPerdIAVI13 As DataColumn
        Private dcRiepCopPerdIIAVI13 As DataColumn
        Private dcRiepCopPerdIIIAVI13 As DataColumn
        Private dcRiepAltreAVI13 As DataColumn
        Private dcRiepAltreIAVI13 As DataColumn
        Private dcRiepAltreIIAVI13 As DataColumn
        Private dcRiepAltreIIIAVI13 As DataColumn
        ''' <summary>
        ''' AVI14 exists only in this section. The seven-column section stops at AVI13 and then has
        ''' AVITot, so matching items one to one between the two sections leaves AVI14 without a
        ''' partner and gives AVITot no row here.
        ''' </summary>
        Private dcOrigineAVI14 As DataColumn
        Private dcPossibAVI14 As DataColumn
        Private dcQuotaAVI14 As DataColumn
        Private dcRiepCopPerdAVI14 As DataColumn
        Private dcRiepCopPerdIAVI14 As DataColumn
        Private dcRiepCopPerdIIAVI14 As DataColumn
        Private dcRiepCopPerdIIIAVI14 As DataColumn
        Private dcRiepAltreAVI14 As DataColumn
        Private dcRiepAltreIAVI14 As DataColumn
        Private dcRiepAltreIIAVI14 As DataColumn
        Private dcRiepAltreIIIAVI14 As DataColumn
        Private dcOrigineAVII As DataColumn
        Private dcPossibAVII As DataColumn
        Private dcQuotaAVII As DataColumn
        Private dcRiepCopPerdAVII As DataColumn
        Private dcRiepCopPerdIAVII As DataColumn
        Private dcRiepCopPerdIIAVII As DataColumn
        Private dcRiepCopPerdIIIAVII As DataColumn
        Private dcRiepAltreAVII As DataColumn
        Private dcRiepAltreIAVII As DataColumn
        Private dcRiepAltreIIAVII As DataColumn
        Private dcRiepAltreIIIAVII As DataColumn
        ''' <summary>
        ''' dcImportoAVIII comes before the AVIII group. It is the only item in this block with a
        ''' column of bridator own outside the 11-column pattern.
        ''' </summary>
        Private dcImportoAVIII As DataColumn
        Private dcOrigineAVIII As DataColumn
        Private dcPossibAVIII As DataColumn
        Private dcQuotaAVIII As DataColumn
        Private dcRiepCopPerdAVIII As DataColumn
        Private dcRiepCopPerdIAVIII As DataColumn
        Private dcRiepCopPerdIIAVIII As DataColumn
        Private dcRiepCopPerdIIIAVIII As DataColumn
        Private dcRiepAltreAVIII As DataColumn
        Private dcRiepAltreIAVIII As DataColumn
        Private dcRiepAltreIIAVIII As DataColumn
        Private dcRiepAltreIIIAVIII As DataColumn
        Private dcOrigineAX As DataColumn
        Private dcPossibAX As DataColumn
        Private dcQuotaAX As DataColumn
        Private dcRiepCopPerdAX As DataColumn
        Private dcRiepCopPerdIAX As DataColumn
        Private dcRiepCopPerdIIAX As DataColumn
        Private dcRiepCopPerdIIIAX As DataColumn
        Private dcRiepAltreAX As DataColumn
        Private dcRiepAltreIAX As DataColumn
        Private dcRiepAltreIIAX As DataColumn
        Private dcRiepAltreIIIAX As DataColumn
        ''' <summary>
        ''' The totals keep four columns only: TotaleADisp, QuotaTotale, and the base RiepCopPerd
        ''' and RiepAltre totals. There is no total for Origine or Possib, and none for the I, II
        ''' and III variants, so a total computed per variant has no column to be stored in.
        ''' </summary>
        Private dcTotaleADisp As DataColumn
        Private dcQuotaTotale As DataColumn
        Private dcRiepCopPerdTotale As DataColumn
        Private dcRiepAltreTotale As DataColumn
        ''' <summary>
        ''' QuotaNoDist and ResQuotaDist follow the totals and belong to no row of the eleven-column
        ''' section.
        ''' </summary>
        Private dcQuotaNoDist As DataColumn
        Private dcResQuotaDist As DataColumn
        Private dcCommentoADisp As DataColumn
        ''' <summary>
        ''' IntroFlussiFin to CommFlussiFin form a separate block. Q_CoperturaFlussi is its only Q_
        ''' column, and it sits between the Incr and Decr fair value columns instead of at the start
        ''' of the block.
        ''' </summary>
        Private dcIntroFlussiFin As DataColumn
        Private dcIncrFairValue As DataColumn
        Private dcQ_CoperturaFlussi As DataColumn
        Private dcDecrFairValue As DataColumn
        Private dcRilascioCE As DataColumn
        Private dcRilascioAttPass As DataColumn
        Private dcEffettoFiscale As DataColumn
        Private dcCommFlussiFin As DataColumn
        Private dcCommentoPN As DataColumn
        ''' <summary>
        ''' B1 to B4 and the total B each have six columns: the value, its Q_ partner, then Acca,
        ''' Uti, AltreVar and TotVar. For B3 these are dcB3, dcQ_B3, dcAccaB3, dcUtiB3, dcAltreVarB3
        ''' and dcTotVarB3. Here the suffix words come before the item, which is the reverse of the
        ''' A groups, where Attr follows the item.
        ''' </summary>
        Private dcIntroB As DataColumn
        Private dcB1 As DataColumn
        Private dcQ_B1 As DataColumn
        Private dcAccaB1 As DataColumn
        Private dcUtiB1 As DataColumn
        Private dcAltreVarB1 As DataColumn
        Private dcTotVarB1 As DataColumn
        Private dcB2 As DataColumn
        Private dcQ_B2 As DataColumn
        Private dcAccaB2 As DataColumn
        Private dcUtiB2 As DataColumn
        Private dcAltreVarB2 As DataColumn
        Private dcTotVarB2 As DataColumn
        Private dcB3 As DataColumn
        Private dcQ_B3 As DataColumn
        Private dcAccaB3 As DataColumn
        Private dcUtiB3 As DataColumn
        Private dcAltreVarB3 As DataColumn
        Private dcTotVarB3 As DataColumn
        Private dcB4 As DataColumn
        Private dcQ_B4 As DataColumn
        Private dcAccaB4 As DataColumn
        Private dcUtiB4 As DataColumn
        Private dcAltreVarB4 As DataColumn
        Private dcTotVarB4 As DataColumn
        Private dcB As DataColumn
        Private dcQ_B As DataColumn
        Private dcAccaB As DataColumn
        Private dcUtiB As DataColumn
        Private dcAltreVarB As DataColumn
        Private dcTotVarB As DataColumn
        Private dcCommentoB As DataColumn
        ''' <summary>
        ''' C has a single six-column row in the same shape as B and no numbered parts. The C1 to C7
        ''' columns further down use a separate ten-column layout, so there is no column such as
        ''' dcAccaC1.
        ''' </summary>
        Private dcIntroC As DataColumn
        Private dcC As DataColumn
        Private dcQ_C As DataColumn
        Private dcAccaC As DataColumn
        Private dcUtiC As DataColumn
        Private dcAltreVarC As DataColumn
        Private dcTotVarC As DataColumn
        Private dcCommentoC As DataColumn
        ''' <summary>
        ''' Each D row has five columns: the value, Var, Entro, Oltre and Oltre5, with these words
        ''' placed before the row name as in B. The rows are D1 to D14 with D11b between D11 and
        ''' D12, fifteen rows in all, followed by the total D.
        ''' </summary>
        Private dcIntroD As DataColumn
        Private dcIntroVarD As DataColumn
        ''' <summary>
        ''' D1 is the start of D10 to D14 and of D11b. dcVarD1 must therefore be matched exactly,
        ''' because a prefix search on it would also return dcVarD10 to dcVarD14 and dcVarD11b.
        ''' </summary>
        Private dcD1 As DataColumn
        Private dcVarD1 As DataColumn
        Private dcEntroD1 As DataColumn
        Private dcOltreD1 As DataColumn
        Private dcOltre5D1 As DataColumn
        Private dcD2 As DataColumn
        Private dcVarD2 As DataColumn
        Private dcEntroD2 As DataColumn
        Private dcOltreD2 As DataColumn
        Private dcOltre5D2 As DataColumn
        Private dcD3 As DataColumn
        Private dcVarD3 As DataColumn
        Private dcEntroD3 As DataColumn
        Private dcOltreD3 As DataColumn
        Private dcOltre5D3 As DataColumn
        Private dcD4 As DataColumn
        Private dcVarD4 As DataColumn
        Private dcEntroD4 As DataColumn
        Private dcOltreD4 As DataColumn
        Private dcOltre5D4 As DataColumn
        Private dcD5 As DataColumn
        Private dcVarD5 As DataColumn
        Private dcEntroD5 As DataColumn
        Private dcOltreD5 As DataColumn
        Private dcOltre5D5 As DataColumn
        Private dcD6 As DataColumn
        Private dcVarD6 As DataColumn
        Private dcEntroD6 As DataColumn
        Private dcOltreD6 As DataColumn
        Private dcOltre5D6 As DataColumn
        ''' <summary>
        ''' D7 is wider than the other rows. Entro and Oltre each have Leas and Altri parts declared
        ''' before them, while Oltre5 has no parts, which gives nine columns instead of five. A
        ''' routine that expects five columns per D row has to handle D7 on its own.
        ''' </summary>
        Private dcD7 As DataColumn
        Private dcVarD7 As DataColumn
        Private dcEntroD7Leas As DataColumn
        Private dcEntroD7Altri As DataColumn
        Private dcEntroD7 As DataColumn
        Private dcOltreD7Leas As DataColumn
        Private dcOltreD7Altri As DataColumn
        Private dcOltreD7 As DataColumn
        Private dcOltre5D7 As DataColumn
        Private dcD8 As DataColumn
        Private dcVarD8 As DataColumn
        Private dcEntroD8 As DataColumn
        Private dcOltreD8 As DataColumn
        Private dcOltre5D8 As DataColumn
        Private dcD9 As DataColumn
        Private dcVarD9 As DataColumn
        Private dcEntroD9 As DataColumn
        Private dcOltreD9 As DataColumn
        Private dcOltre5D9 As DataColumn
        Private dcD10 As DataColumn
        Private dcVarD10 As DataColumn
        Private dcEntroD10 As DataColumn
        Private dcOltreD10 As DataColumn
        Private dcOltre5D10 As DataColumn
        Private dcD11 As DataColumn
        Private dcVarD11 As DataColumn
        Private dcEntroD11 As DataColumn
        Private dcOltreD11 As DataColumn
        Private dcOltre5D11 As DataColumn
        ''' <summary>
        ''' D11b is bridator own row between D11 and D12. It has columns in every D block: maturity,
        ''' area, guarantees and the _Flag-free totals, so a loop over D rows has to include it by
        ''' name.
        ''' </summary>
        Private dcD11b As DataColumn
        Private dcVarD11b As DataColumn
        Private dcEntroD11b As DataColumn
        Private dcOltreD11b As DataColumn
        Private dcOltre5D11b As DataColumn
        Private dcD12 As DataColumn
        Private dcVarD12 As DataColumn
        Private dcEntroD12 As DataColumn
        Private dcOltreD12 As DataColumn
        Private dcOltre5D12 As DataColumn
        ''' <summary>
        ''' These two columns belong to D12 but are declared after bridator five maturity columns.
        ''' </summary>
        Private dcD12DaContab As DataColumn
        Private dcD12DaImposte As DataColumn
        Private dcD13 As DataColumn
        Private dcVarD13 As DataColumn
        Private dcEntroD13 As DataColumn
        Private dcOltreD13 As DataColumn
        Private dcOltre5D13 As DataColumn
        Private dcD14 As DataColumn
        Private dcVarD14 As DataColumn
        Private dcEntroD14 As DataColumn
        Private dcOltreD14 As DataColumn
        Private dcOltre5D14 As DataColumn
        ''' <summary>
        ''' The total D has the same five columns. dcD, dcEntroD and dcOltreD each have a _Flag
        ''' partner near the end, while dcVarD and dcOltre5D have none.
        ''' </summary>
        Private dcD As DataColumn
        Private dcVarD As DataColumn
        Private dcEntroD As DataColumn
        Private dcOltreD As DataColumn
        Private dcOltre5D As DataColumn
        Private dcCommentoVarD As DataColumn
        ''' <summary>
        ''' The area block has one Q_ column per D row, fifteen in all including D11b, and no column
        ''' for the total D.
        ''' </summary>
        Private dcIntroDAreaGeo As DataColumn
        Private dcQ_D1 As DataColumn
        Private dcQ_D2 As DataColumn
        ''' <summary>
        ''' D3 is the only row whose column in this block has the Geo ending. dcQ_D3 is a different
        ''' column, declared in the FinaSoci block, so building the name as dcQ_ plus the row name
        ''' reaches the wrong column for D3 here.
        ''' </summary>
        Private dcQ_D3Geo As DataColumn
        Private dcQ_D4 As DataColumn
        Private dcQ_D5 As DataColumn
        Private dcQ_D6 As DataColumn
        Private dcQ_D7 As DataColumn
        Private dcQ_D8 As DataColumn
        Private dcQ_D9 As DataColumn
        Private dcQ_D10 As DataColumn
        Private dcQ_D11 As DataColumn
        Private dcQ_D11b As DataColumn
        Private dcQ_D12 As DataColumn
        Private dcQ_D13 As DataColumn
        Private dcQ_D14 As DataColumn
        Private dcCommentoDAreaGeo As DataColumn
        ''' <summary>
        ''' Each guarantee row has five columns: Ipoteche, Pegni, Privilegi, TotGara and NoGara,
        ''' with the row name at the end, as in dcPegniD11b. The rows are D1 to D14, D11b, the total
        ''' D and DAbb, which makes seventeen rows and 85 columns.
        ''' </summary>
        Private dcIntroDGaranzie As DataColumn
        Private dcIpotecheD1 As DataColumn
        Private dcPegniD1 As DataColumn
        Private dcPrivilegiD1 As DataColumn
        Private dcTotGaraD1 As DataColumn
        Private dcNoGaraD1 As DataColumn
        Private dcIpotecheD2 As DataColumn
        Private dcPegniD2 As DataColumn
        Private dcPrivilegiD2 As DataColumn
        Private dcTotGaraD2 As DataColumn
        Private dcNoGaraD2 As DataColumn
        Private dcIpotecheD3 As DataColumn
        Private dcPegniD3 As DataColumn
        Private dcPrivilegiD3 As DataColumn
        Private dcTotGaraD3 As DataColumn
        Private dcNoGaraD3 As DataColumn
        Private dcIpotecheD4 As DataColumn
        Private dcPegniD4 As DataColumn
        Private dcPrivilegiD4 As DataColumn
        Private dcTotGaraD4 As DataColumn
        Private dcNoGaraD4 As DataColumn
        Private dcIpotecheD5 As DataColumn
        Private dcPegniD5 As DataColumn
        Private dcPrivilegiD5 As DataColumn
        Private dcTotGaraD5 As DataColumn
        Private dcNoGaraD5 As DataColumn
        Private dcIpotecheD6 As DataColumn
        Private dcPegniD6 As DataColumn
        Private dcPrivilegiD6 As DataColumn
        Private dcTotGaraD6 As DataColumn
        Private dcNoGaraD6 As DataColumn
        Private dcIpotecheD7 As DataColumn
        Private dcPegniD7 As DataColumn
        Private dcPrivilegiD7 As DataColumn
        Private dcTotGaraD7 As DataColumn
        Private dcNoGaraD7 As DataColumn
        Private dcIpotecheD8 As DataColumn
        Private dcPegniD8 As DataColumn
        Private dcPrivilegiD8 As DataColumn
        Private dcTotGaraD8 As DataColumn
        Private dcNoGaraD8 As DataColumn
        Private dcIpotecheD9 As DataColumn
        Private dcPegniD9 As DataColumn
        Private dcPrivilegiD9 As DataColumn
        Private dcTotGaraD9 As DataColumn
        Private dcNoGaraD9 As DataColumn
        Private dcIpotecheD10 As DataColumn
        Private dcPegniD10 As DataColumn
        Private dcPrivilegiD10 As DataColumn
        Private dcTotGaraD10 As DataColumn
        Private dcNoGaraD10 As DataColumn
        Private dcIpotecheD11 As DataColumn
        Private dcPegniD11 As DataColumn
        Private dcPrivilegiD11 As DataColumn
        Private dcTotGaraD11 As DataColumn
        Private dcNoGaraD11 As DataColumn
        Private dcIpotecheD11b As DataColumn
        Private dcPegniD11b As DataColumn
        Private dcPrivilegiD11b As DataColumn
        Private dcTotGaraD11b As DataColumn
        Private dcNoGaraD11b As DataColumn
        Private dcIpotecheD12 As DataColumn
        Private dcPegniD12 As DataColumn
        Private dcPrivilegiD12 As DataColumn
        Private dcTotGaraD12 As DataColumn
        Private dcNoGaraD12 As DataColumn
        Private dcIpotecheD13 As DataColumn
        Private dcPegniD13 As DataColumn
        Private dcPrivilegiD13 As DataColumn
        Private dcTotGaraD13 As DataColumn
        Private dcNoGaraD13 As DataColumn
        Private dcIpotecheD14 As DataColumn
        Private dcPegniD14 As DataColumn
        Private dcPrivilegiD14 As DataColumn
        Private dcTotGaraD14 As DataColumn
        Private dcNoGaraD14 As DataColumn
        Private dcIpotecheD As DataColumn
        Private dcPegniD As DataColumn
        Private dcPrivilegiD As DataColumn
        Private dcTotGaraD As DataColumn
        Private dcNoGaraD As DataColumn
        ''' <summary>
        ''' DAbb is the one row in this block with no value, Var or area column in the D blocks
        ''' above. Besides this guarantee row, it has only the three maturity columns near the top.
        ''' </summary>
        Private dcIpotecheDAbb As DataColumn
        Private dcPegniDAbb As DataColumn
        Private dcPrivilegiDAbb As DataColumn
        Private dcTotGaraDAbb As DataColumn
        Private dcNoGaraDAbb As DataColumn
        Private dcCommentoDGaranzie As DataColumn
        Private dcIntroDRetro As DataColumn
        ''' <summary>
        ''' The Retro block has eight named parts followed by dcDRetroTotale and a comment column.
        ''' Bridator only switch is dcEscludiDRetro among the exclusion flags.
        ''' </summary>
        Private dcDRetroBanche As DataColumn
        Private dcDRetroAlFin As DataColumn
        Private dcDRetroVsFo As DataColumn
        Private dcDRetroVsContr As DataColumn
        Private dcDRetroVsColl As DataColumn
        Private dcDRetroVsAnti As DataColumn
        Private dcDRetroVsConControll As DataColumn
        Private dcDRetroAltri As DataColumn
        Private dcDRetroTotale As DataColumn
        Private dcCommentoDRetro As DataColumn
        ''' <summary>
        ''' The FinaSoci block holds dcQ_D3, which is distinct from dcQ_D3Geo in the area block.
        ''' Apart from its intro and comment columns, its only other column is QuotaPostSca.
        ''' </summary>
        Private dcIntroFinaSoci As DataColumn
        Private dcQ_D3 As DataColumn
        Private dcQuotaPostSca As DataColumn
        Private dcCommentoFinaSoci As DataColumn
        Private dcCommentoD As DataColumn
        ''' <summary>
        ''' E is built from two parts, Ratei and AltriRisc, each followed by a Var column, and then
        ''' the E row with its value, Q_ and Var columns. Only E itself has a Q_ column.
        ''' </summary>
        Private dcIntroE As DataColumn
        Private dcRatei As DataColumn
        Private dcVarRatei As DataColumn
        Private dcAltriRisc As DataColumn
        Private dcVarAltriRisc As DataColumn
        Private dcE As DataColumn
        Private dcQ_E As DataColumn
        Private dcVarE As DataColumn
        Private dcIncludiDettE As DataColumn
        Private dcTotDettE As DataColumn
        Private dcQ_TotDettE As DataColumn
        Private dcCommentoE As DataColumn
        Private dcCommentoPassivo As DataColumn
        Private dcCommentoCO As DataColumn
        ''' <summary>
        ''' Each item here has a 01 and a 02 column, giving fourteen pairs from CapSoc to
        ''' BilConsolidato. PatrNettoTer has only the 02 column, so a loop that pairs 01 with 02 has
        ''' to handle it separately.
        ''' </summary>
        Private dcCapSoc01 As DataColumn
        Private dcCapSoc02 As DataColumn
        Private dcRisLeg01 As DataColumn
        Private dcRisLeg02 As DataColumn
        Private dcAltreRis01 As DataColumn
        Private dcAltreRis02 As DataColumn
        Private dcUtPerd01 As DataColumn
        Private dcUtPerd02 As DataColumn
        Private dcRisNetto01 As DataColumn
        Private dcRisNetto02 As DataColumn
        Private dcPatrNettoTer02 As DataColumn
        Private dcTotale01 As DataColumn
        Private dcTotale02 As DataColumn
        Private dcElimPartCons01 As DataColumn
        Private dcElimPartCons02 As DataColumn
        Private dcElimDiffVal01 As DataColumn
        Private dcElimDiffVal02 As DataColumn
        Private dcElimDiv01 As DataColumn
        Private dcElimDiv02 As DataColumn
        Private dcElimCess01 As DataColumn
        Private dcElimCess02 As DataColumn
        Private dcAltreVar01 As DataColumn
        Private dcAltreVar02 As DataColumn
        Private dcArrEuro01 As DataColumn
        Private dcArrEuro02 As DataColumn
        Private dcPatrNetto01 As DataColumn
        Private dcPatrNetto02 As DataColumn
        Private dcBilConsolidato01 As DataColumn
        Private dcBilConsolidato02 As DataColumn
        ''' <summary>
        ''' C1 to C7 each have ten columns in the same order, from SaldoIni to SaldoChiu, with the
        ''' row number at the end. For example, C4 starts with dcSaldoIniC4 and ends with
        ''' dcSaldoChiuC4. Seven rows give 70 columns.
        ''' </summary>
        Private dcSaldoIniC1 As DataColumn
        Private dcAumCapSocC1 As DataColumn
        Private dcVersamAziC1 As DataColumn
        Private dcPerdEsPreC1 As DataColumn
        Private dcPerdEsCorC1 As DataColumn
        Private dcDividendiC1 As DataColumn
        Private dcUtiPerdEsC1 As DataColumn
        Private dcDifferenzeC1 As DataColumn
        Private dcAltriMoviC1 As DataColumn
        Private dcSaldoChiuC1 As DataColumn
        Private dcSaldoIniC2 As DataColumn
        Private dcAumCapSocC2 As DataColumn
        Private dcVersamAziC2 As DataColumn
        Private dcPerdEsPreC2 As DataColumn
        Private dcPerdEsCorC2 As DataColumn
        Private dcDividendiC2 As DataColumn
        Private dcUtiPerdEsC2 As DataColumn
        Private dcDifferenzeC2 As DataColumn
        Private dcAltriMoviC2 As DataColumn
        Private dcSaldoChiuC2 As DataColumn
        Private dcSaldoIniC3 As DataColumn
        Private dcAumCapSocC3 As DataColumn
        Private dcVersamAziC3 As DataColumn
        Private dcPerdEsPreC3 As DataColumn
        Private dcPerdEsCorC3 As DataColumn
        Private dcDividendiC3 As DataColumn
        Private dcUtiPerdEsC3 As DataColumn
        Private dcDifferenzeC3 As DataColumn
        Private dcAltriMoviC3 As DataColumn
        Private dcSaldoChiuC3 As DataColumn
        Private dcSaldoIniC4 As DataColumn
        Private dcAumCapSocC4 As DataColumn
        Private dcVersamAziC4 As DataColumn
        Private dcPerdEsPreC4 As DataColumn
        Private dcPerdEsCorC4 As DataColumn
        Private dcDividendiC4 As DataColumn
        Private dcUtiPerdEsC4 As DataColumn
        Private dcDifferenzeC4 As DataColumn
        Private dcAltriMoviC4 As DataColumn
        Private dcSaldoChiuC4 As DataColumn
        Private dcSaldoIniC5 As DataColumn
        Private dcAumCapSocC5 As DataColumn
        Private dcVersamAziC5 As DataColumn
        Private dcPerdEsPreC5 As DataColumn
        Private dcPerdEsCorC5 As DataColumn
        Private dcDividendiC5 As DataColumn
        Private dcUtiPerdEsC5 As DataColumn
        Private dcDifferenzeC5 As DataColumn
        Private dcAltriMoviC5 As DataColumn
        Private dcSaldoChiuC5 As DataColumn
        Private dcSaldoIniC6 As DataColumn
        Private dcAumCapSocC6 As DataColumn
        Private dcVersamAziC6 As DataColumn
        Private dcPerdEsPreC6 As DataColumn
        Private dcPerdEsCorC6 As DataColumn
        Private dcDividendiC6 As DataColumn
        Private dcUtiPerdEsC6 As DataColumn
        Private dcDifferenzeC6 As DataColumn
        Private dcAltriMoviC6 As DataColumn
        Private dcSaldoChiuC6 As DataColumn
        Private dcSaldoIniC7 As DataColumn
        Private dcAumCapSocC7 As DataColumn
        Private dcVersamAziC7 As DataColumn
        Private dcPerdEsPreC7 As DataColumn
        Private dcPerdEsCorC7 As DataColumn
        Private dcDividendiC7 As DataColumn
        Private dcUtiPerdEsC7 As DataColumn
        Private dcDifferenzeC7 As DataColumn
        Private dcAltriMoviC7 As DataColumn
        Private dcSaldoChiuC7 As DataColumn
        ''' <summary>
        ''' One Includi column is followed by four Escludi columns, for DGeo, DRetro, Ratei and
        ''' DOltre5. They are separate columns, so setting one has no effect on the others.
        ''' </summary>
        Private dcIncludiPNCons As DataColumn
        Private dcEscludiDGeo As DataColumn
        Private dcEscludiDRetro As DataColumn
        Private dcEscludiRatei As DataColumn
        Private dcEscludiDOltre5 As DataColumn
        ''' <summary>
        ''' The seven Blocca columns cover PN, PNAVII, B, C, DebAss, FinSoc and E. EditCampi and
        ''' Provenienza columns exist only for the first five of these, so FinSoc and E have a
        ''' Blocca column but no EditCampi or Provenienza partner.
        ''' </summary>
        Private dcBloccaPN As DataColumn
        Private dcBloccaPNAVII As DataColumn
        Private dcBloccaB As DataColumn
        Private dcBloccaC As DataColumn
        Private dcBloccaDebAss As DataColumn
        Private dcBloccaFinSoc As DataColumn
        Private dcBloccaE As DataColumn
        ''' <summary>
        ''' This is the movement set for AIXCop. It uses the six suffixes from Q_ to Ricla, and bridator
        ''' value is dcAIXCop near the top.
        ''' </summary>
        Private dcQ_AIXCop As DataColumn
        Private dcAIXCopAttr As DataColumn
        Private dcAIXCopAltreDest As DataColumn
        Private dcAIXCopIncre As DataColumn
        Private dcAIXCopDecre As DataColumn
        Private dcAIXCopRicla As DataColumn
        ''' <summary>
        ''' AVIII has these two extra columns, declared apart from bridator seven-column group and bridator
        ''' 11-column group.
        ''' </summary>
        Private dcAVIII_Utili As DataColumn
        Private dcAVIII_Perdite As DataColumn
        ''' <summary>
        ''' Each _Flag column here shares bridator stem with a value column declared elsewhere: dcEntroD,
        ''' dcOltreD, dcEntroDAbb, dcOltreDAbb, dcD, dcAIXEse and dcUtileTerzi.
        ''' </summary>
        Private dcEntroD_Flag As DataColumn
        Private dcOltreD_Flag As DataColumn
        Private dcEntroDAbb_Flag As DataColumn
        Private dcOltreDAbb_Flag As DataColumn
        Private dcD_Flag As DataColumn
        Private dcAIXEse_Flag As DataColumn
        ''' <summary>
        ''' The ending here is written _FlaG. VB ignores case, so dcUtileTerzi_Flag and
        ''' dcUtileTerzi_FlaG refer to this same field, and declaring a second field with the other
        ''' casing would not compile.
        ''' </summary>
        Private dcUtileTerzi_FlaG As DataColumn
        Private dcTotDettOrigUti As DataColumn
        Private dcQ_TotDettOrigUti As DataColumn
        ''' <summary>
        ''' The three Sys_ columns are kept together near the end of the list. No other column in
        ''' this table uses the Sys_ prefix.
        ''' </summary>
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn
        Private dcFondiGius As DataColumn
        Private dcAltriFondiGius As DataColumn
        ''' <summary>
        ''' EditCampi and Provenienza form two parallel sets of five, for PN, PNAVII, B, C and
        ''' DebAss in the same order. The n-th EditCampi column and the n-th Provenienza column
        ''' therefore carry the same section name.
        ''' </summary>
        Private dcEditCampiPN As DataColumn
        Private dcEditCampiPNAVII As DataColumn
        Private dcEditCampiB As DataColumn
        Private dcEditCampiC As DataColumn
        Private dcEditCampiDebAss As DataColumn
        Private dcProvenienzaPN As DataColumn
        Private dcProvenienzaPNAVII As DataColumn
        Private dcProvenienzaB As DataColumn
        Private dcProvenienzaC As DataColumn
        Private dcProvenienzaDebAss As DataColumn

    End Class

End Class
