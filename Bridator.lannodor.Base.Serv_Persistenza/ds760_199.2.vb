' Declares the partial dataset class ds760_199, which derives from DataSetBase, and inside it a
' nested partial table class _760_199DataTable, which derives from DataTableBase and holds 1,000
' private fields of type DataColumn. No field has an initializer, so each one stays Nothing until
' a member of the table class assigns it, and dereferencing one before then raises a
' NullReferenceException. Most fields are grouped by a leading S number followed by a per-item
' suffix. The declaration order does not follow those numbers, and the fields of one group can be
' split between distant places in the list. The Imports line makes names from
' Bridator.Framework.Base.Serv_DefBase usable here without qualification.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_199
    Inherits DataSetBase

    <DebuggerStepThrough>
    Partial Public Class _760_199DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

#Region " Data Columns "

        ''' <summary>
        ''' The DebuggerStepThrough attribute on this table class makes the debugger step over bridator
        ''' members instead of into them. VB identifiers ignore case, so a new field that differs
        ''' from an existing one only in letter case will not compile, for example dcS254C3 against
        ''' dcS254c3.
        ''' </summary>
        Private dcFLAG As DataColumn
        ''' <summary>
        ''' dcChiavePadre, dcChiaveCustom and dcChiaveMov, together with dcFLAG just above, are the
        ''' only fields ahead of the S-numbered groups. The other fields without an S number,
        ''' dcSys_Identity, dcSys_ProcessId and dcSys_UserNumber, are declared far down the list
        ''' rather than beside these.
        ''' </summary>
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        ''' <summary>
        ''' S01 through S12 each declare exactly four fields, _c1 to _c4, which makes 48 fields in
        ''' an unbroken run. These names keep an underscore before the c. Later groups such as S70
        ''' and S115 write the same kind of suffix as c1 with no underscore, so a search for a given
        ''' item has to try both spellings.
        ''' </summary>
        Private dcS01_c1 As DataColumn
        Private dcS01_c2 As DataColumn
        Private dcS01_c3 As DataColumn
        Private dcS01_c4 As DataColumn
        Private dcS02_c1 As DataColumn
        Private dcS02_c2 As DataColumn
        Private dcS02_c3 As DataColumn
        Private dcS02_c4 As DataColumn
        Private dcS03_c1 As DataColumn
        Private dcS03_c2 As DataColumn
        Private dcS03_c3 As DataColumn
        Private dcS03_c4 As DataColumn
        Private dcS04_c1 As DataColumn
        Private dcS04_c2 As DataColumn
        Private dcS04_c3 As DataColumn
        Private dcS04_c4 As DataColumn
        Private dcS05_c1 As DataColumn
        Private dcS05_c2 As DataColumn
        Private dcS05_c3 As DataColumn
        Private dcS05_c4 As DataColumn
        Private dcS06_c1 As DataColumn
        Private dcS06_c2 As DataColumn
        Private dcS06_c3 As DataColumn
        Private dcS06_c4 As DataColumn
        Private dcS07_c1 As DataColumn
        Private dcS07_c2 As DataColumn
        Private dcS07_c3 As DataColumn
        Private dcS07_c4 As DataColumn
        Private dcS08_c1 As DataColumn
        Private dcS08_c2 As DataColumn
        Private dcS08_c3 As DataColumn
        Private dcS08_c4 As DataColumn
        Private dcS09_c1 As DataColumn
        Private dcS09_c2 As DataColumn
        Private dcS09_c3 As DataColumn
        Private dcS09_c4 As DataColumn
        Private dcS10_c1 As DataColumn
        Private dcS10_c2 As DataColumn
        Private dcS10_c3 As DataColumn
        Private dcS10_c4 As DataColumn
        Private dcS11_c1 As DataColumn
        Private dcS11_c2 As DataColumn
        Private dcS11_c3 As DataColumn
        Private dcS11_c4 As DataColumn
        Private dcS12_c1 As DataColumn
        Private dcS12_c2 As DataColumn
        Private dcS12_c3 As DataColumn
        Private dcS12_c4 As DataColumn
        ''' <summary>
        ''' S13 breaks the four-field pattern with six fields, _c1 to _c6, and S21 further down does
        ''' the same. Every other plain-numbered group from S14 to S25 keeps exactly four fields, so
        ''' anything that assumes four fields per group in this range would miss S13_c5, S13_c6,
        ''' S21_c5 and S21_c6.
        ''' </summary>
        Private dcS13_c1 As DataColumn
        Private dcS13_c2 As DataColumn
        Private dcS13_c3 As DataColumn
        Private dcS13_c4 As DataColumn
        Private dcS13_c5 As DataColumn
        Private dcS13_c6 As DataColumn
        Private dcS14_c1 As DataColumn
        Private dcS14_c2 As DataColumn
        Private dcS14_c3 As DataColumn
        Private dcS14_c4 As DataColumn
        Private dcS15_c1 As DataColumn
        Private dcS15_c2 As DataColumn
        Private dcS15_c3 As DataColumn
        Private dcS15_c4 As DataColumn
        Private dcS16_c1 As DataColumn
        Private dcS16_c2 As DataColumn
        Private dcS16_c3 As DataColumn
        Private dcS16_c4 As DataColumn
        Private dcS17_c1 As DataColumn
        Private dcS17_c2 As DataColumn
        Private dcS17_c3 As DataColumn
        Private dcS17_c4 As DataColumn
        Private dcS18_c1 As DataColumn
        Private dcS18_c2 As DataColumn
        Private dcS18_c3 As DataColumn
        Private dcS18_c4 As DataColumn
        Private dcS19_c1 As DataColumn
        Private dcS19_c2 As DataColumn
        Private dcS19_c3 As DataColumn
        Private dcS19_c4 As DataColumn
        Private dcS20_c1 As DataColumn
        Private dcS20_c2 As DataColumn
        Private dcS20_c3 As DataColumn
        Private dcS20_c4 As DataColumn
        Private dcS21_c1 As DataColumn
        Private dcS21_c2 As DataColumn
        Private dcS21_c3 As DataColumn
        Private dcS21_c4 As DataColumn
        Private dcS21_c5 As DataColumn
        Private dcS21_c6 As DataColumn
        Private dcS22_c1 As DataColumn
        Private dcS22_c2 As DataColumn
        Private dcS22_c3 As DataColumn
        Private dcS22_c4 As DataColumn
        Private dcS23_c1 As DataColumn
        Private dcS23_c2 As DataColumn
        Private dcS23_c3 As DataColumn
        Private dcS23_c4 As DataColumn
        Private dcS24_c1 As DataColumn
        Private dcS24_c2 As DataColumn
        Private dcS24_c3 As DataColumn
        Private dcS24_c4 As DataColumn
        Private dcS25_c1 As DataColumn
        Private dcS25_c2 As DataColumn
        Private dcS25_c3 As DataColumn
        Private dcS25_c4 As DataColumn
        ''' <summary>
        ''' The lettered groups S25A to S25E carry only _c3 and _c4, two fields each and ten in all,
        ''' with no _c1 or _c2 counterpart. They directly follow S25 and are its only lettered
        ''' variants in the list.
        ''' </summary>
        Private dcS25A_c3 As DataColumn
        Private dcS25A_c4 As DataColumn
        Private dcS25B_c3 As DataColumn
        Private dcS25B_c4 As DataColumn
        Private dcS25C_c3 As DataColumn
        Private dcS25C_c4 As DataColumn
        Private dcS25D_c3 As DataColumn
        Private dcS25D_c4 As DataColumn
        Private dcS25E_c3 As DataColumn
        Private dcS25E_c4 As DataColumn
        ''' <summary>
        ''' Each of the S26 to S34 groups has a _c1 and a _c2 field, but the two are not adjacent.
        ''' dcIAS_PerNatura heads a run of the nine _c1 fields, and dcIAS_PerDestinazione heads the
        ''' nine _c2 fields that follow. For example, dcS26_c1 and dcS26_c2 sit ten declarations
        ''' apart, so an edit to one S26 item has to look in both runs.
        ''' </summary>
        Private dcIAS_PerNatura As DataColumn
        Private dcS26_c1 As DataColumn
        Private dcS27_c1 As DataColumn
        Private dcS28_c1 As DataColumn
        Private dcS29_c1 As DataColumn
        Private dcS30_c1 As DataColumn
        Private dcS31_c1 As DataColumn
        Private dcS32_c1 As DataColumn
        Private dcS33_c1 As DataColumn
        Private dcS34_c1 As DataColumn
        Private dcIAS_PerDestinazione As DataColumn
        Private dcS26_c2 As DataColumn
        Private dcS27_c2 As DataColumn
        Private dcS28_c2 As DataColumn
        Private dcS29_c2 As DataColumn
        Private dcS30_c2 As DataColumn
        Private dcS31_c2 As DataColumn
        Private dcS32_c2 As DataColumn
        Private dcS33_c2 As DataColumn
        Private dcS34_c2 As DataColumn
        ''' <summary>
        ''' From S35 to S43, and then for the lettered S43A to S43F, each group has its _c1 and _c2
        ''' side by side. That is nine plain groups and six lettered ones, 30 fields in all.
        ''' </summary>
        Private dcS35_c1 As DataColumn
        Private dcS35_c2 As DataColumn
        Private dcS36_c1 As DataColumn
        Private dcS36_c2 As DataColumn
        Private dcS37_c1 As DataColumn
        Private dcS37_c2 As DataColumn
        Private dcS38_c1 As DataColumn
        Private dcS38_c2 As DataColumn
        Private dcS39_c1 As DataColumn
        Private dcS39_c2 As DataColumn
        Private dcS40_c1 As DataColumn
        Private dcS40_c2 As DataColumn
        Private dcS41_c1 As DataColumn
        Private dcS41_c2 As DataColumn
        Private dcS42_c1 As DataColumn
        Private dcS42_c2 As DataColumn
        Private dcS43_c1 As DataColumn
        Private dcS43_c2 As DataColumn
        Private dcS43A_c1 As DataColumn
        Private dcS43A_c2 As DataColumn
        Private dcS43B_c1 As DataColumn
        Private dcS43B_c2 As DataColumn
        Private dcS43C_c1 As DataColumn
        Private dcS43C_c2 As DataColumn
        Private dcS43D_c1 As DataColumn
        Private dcS43D_c2 As DataColumn
        Private dcS43E_c1 As DataColumn
        Private dcS43E_c2 As DataColumn
        Private dcS43F_c1 As DataColumn
        Private dcS43F_c2 As DataColumn
        ''' <summary>
        ''' S44 and S45 each appear as two parallel blocks of four, and the second block is marked
        ''' with B (PerdLimitB, PerdPienaB). Both blocks share the suffixes SIIQ, Ires and Magg. The
        ''' closing suffix differs: the first block ends in _AddIres and the B block ends in
        ''' _AddIre, so a text search for AddIres finds only two of the four closing fields.
        ''' </summary>
        Private dcS44PerdLimit_SIIQ As DataColumn
        Private dcS44PerdLimit_Ires As DataColumn
        Private dcS44PerdLimit_Magg As DataColumn
        Private dcS44PerdLimit_AddIres As DataColumn
        Private dcS44PerdLimitB_SIIQ As DataColumn
        Private dcS44PerdLimitB_Ires As DataColumn
        Private dcS44PerdLimitB_Magg As DataColumn
        Private dcS44PerdLimitB_AddIre As DataColumn
        Private dcS45PerdPiena_SIIQ As DataColumn
        Private dcS45PerdPiena_Ires As DataColumn
        Private dcS45PerdPiena_Magg As DataColumn
        Private dcS45PerdPiena_AddIres As DataColumn
        Private dcS45PerdPienaB_SIIQ As DataColumn
        Private dcS45PerdPienaB_Ires As DataColumn
        Private dcS45PerdPienaB_Magg As DataColumn
        Private dcS45PerdPienaB_AddIre As DataColumn
        ''' <summary>
        ''' After its B block, S45 continues with dcS45Cessione and five dcS45CodFis fields numbered
        ''' 1 to 5. These carry no c-style suffix, so the trailing digit is the only index in the
        ''' name.
        ''' </summary>
        Private dcS45Cessione As DataColumn
        Private dcS45CodFis1 As DataColumn
        Private dcS45CodFis2 As DataColumn
        Private dcS45CodFis3 As DataColumn
        Private dcS45CodFis4 As DataColumn
        Private dcS45CodFis5 As DataColumn
        ''' <summary>
        ''' S52 and S54 each declare only _c2, while their neighbours S51 and S53 have both _c1 and
        ''' _c2, so these four groups yield six fields.
        ''' </summary>
        Private dcS51_c1 As DataColumn
        Private dcS51_c2 As DataColumn
        Private dcS52_c2 As DataColumn
        Private dcS53_c1 As DataColumn
        Private dcS53_c2 As DataColumn
        Private dcS54_c2 As DataColumn
        ''' <summary>
        ''' S64CR to S69CR put the position marker at the end of a descriptive stem, in upper case
        ''' as C1 and C2, with no underscore before it. S66CR has only DifferC2, so these six groups
        ''' yield eleven fields rather than twelve.
        ''' </summary>
        Private dcS64CR_AmmCompC1 As DataColumn
        Private dcS64CR_AmmCompC2 As DataColumn
        Private dcS65CR_PerditeC1 As DataColumn
        Private dcS65CR_PerditeC2 As DataColumn
        Private dcS66CR_DifferC2 As DataColumn
        Private dcS67CR_SvalC1 As DataColumn
        Private dcS67CR_SvalC2 As DataColumn
        Private dcS68CR_RisFinC1 As DataColumn
        Private dcS68CR_RisFinC2 As DataColumn
        Private dcS69CR_ValoreC1 As DataColumn
        Private dcS69CR_ValoreC2 As DataColumn
        ''' <summary>
        ''' S70, S71 and S72 each run from c1 to c6 without an underscore, which makes 18 fields in
        ''' three identically shaped blocks.
        ''' </summary>
        Private dcS70c1 As DataColumn
        Private dcS70c2 As DataColumn
        Private dcS70c3 As DataColumn
        Private dcS70c4 As DataColumn
        Private dcS70c5 As DataColumn
        Private dcS70c6 As DataColumn
        Private dcS71c1 As DataColumn
        Private dcS71c2 As DataColumn
        Private dcS71c3 As DataColumn
        Private dcS71c4 As DataColumn
        Private dcS71c5 As DataColumn
        Private dcS71c6 As DataColumn
        Private dcS72c1 As DataColumn
        Private dcS72c2 As DataColumn
        Private dcS72c3 As DataColumn
        Private dcS72c4 As DataColumn
        Private dcS72c5 As DataColumn
        Private dcS72c6 As DataColumn
        ''' <summary>
        ''' S73 is a single field with no suffix, and S74 numbers its three CodEst fields by a
        ''' trailing digit. S75 and S76 are mirror blocks of ten fields each, in the same order from
        ''' Trasp to R2_SalFin. In each block the first five names lack the R2_ marker and the last
        ''' five carry it.
        ''' </summary>
        Private dcS73 As DataColumn
        Private dcS74CodEst1 As DataColumn
        Private dcS74CodEst2 As DataColumn
        Private dcS74CodEst3 As DataColumn
        Private dcS75Trasp As DataColumn
        Private dcS75CodFis As DataColumn
        Private dcS75Denom1 As DataColumn
        Private dcS75SoggNoRes As DataColumn
        Private dcS75UtiDistr As DataColumn
        Private dcS75R2_SalIni As DataColumn
        Private dcS75R2_ImpAppl As DataColumn
        Private dcS75R2_Com6 As DataColumn
        Private dcS75R2_Com7 As DataColumn
        Private dcS75R2_SalFin As DataColumn
        Private dcS76Trasp As DataColumn
        Private dcS76CodFis As DataColumn
        Private dcS76Denom1 As DataColumn
        Private dcS76SoggNoRes As DataColumn
        Private dcS76UtiDistr As DataColumn
        Private dcS76R2_SalIni As DataColumn
        Private dcS76R2_ImpAppl As DataColumn
        Private dcS76R2_Com6 As DataColumn
        Private dcS76R2_Com7 As DataColumn
        Private dcS76R2_SalFin As DataColumn
        ''' <summary>
        ''' S77 and S78 alternate two stems across four positions, Num at 1 and 3 and Imp at 2 and
        ''' 4, with the digit attached to a lower-case c. S79 returns to plain c1 to c3.
        ''' </summary>
        Private dcS77Numc1 As DataColumn
        Private dcS77Impc2 As DataColumn
        Private dcS77Numc3 As DataColumn
        Private dcS77Impc4 As DataColumn
        Private dcS78Numc1 As DataColumn
        Private dcS78Impc2 As DataColumn
        Private dcS78Numc3 As DataColumn
        Private dcS78Impc4 As DataColumn
        Private dcS79c1 As DataColumn
        Private dcS79c2 As DataColumn
        Private dcS79c3 As DataColumn
        ''' <summary>
        ''' S500 to S512 form thirteen repeated blocks. The usual block holds eight fields in this
        ''' order: Anno, Periodo, TotSpesa, SpesaMan, Detraz, RateAnn, RataN and ImpRata. Two blocks
        ''' differ. S508 adds dcS508_2A right after Periodo, which makes nine fields, and S512 has
        ''' no Periodo, which makes seven. That gives 11 × 8 + 9 + 7 = 104 fields. S509 to S512 also
        ''' gain an Aliquota field declared near the end of the list.
        ''' </summary>
        Private dcS500Anno As DataColumn
        Private dcS500Periodo As DataColumn
        Private dcS500TotSpesa As DataColumn
        Private dcS500SpesaMan As DataColumn
        Private dcS500Detraz As DataColumn
        Private dcS500RateAnn As DataColumn
        Private dcS500RataN As DataColumn
        Private dcS500ImpRata As DataColumn
        Private dcS501Anno As DataColumn
        Private dcS501Periodo As DataColumn
        Private dcS501TotSpesa As DataColumn
        Private dcS501SpesaMan As DataColumn
        Private dcS501Detraz As DataColumn
        Private dcS501RateAnn As DataColumn
        Private dcS501RataN As DataColumn
        Private dcS501ImpRata As DataColumn
        Private dcS502Anno As DataColumn
        Private dcS502Periodo As DataColumn
        Private dcS502TotSpesa As DataColumn
        Private dcS502SpesaMan As DataColumn
        Private dcS502Detraz As DataColumn
        Private dcS502RateAnn As DataColumn
        Private dcS502RataN As DataColumn
        Private dcS502ImpRata As DataColumn
        Private dcS503Anno As DataColumn
        Private dcS503Periodo As DataColumn
        Private dcS503TotSpesa As DataColumn
        Private dcS503SpesaMan As DataColumn
        Private dcS503Detraz As DataColumn
        Private dcS503RateAnn As DataColumn
        Private dcS503RataN As DataColumn
        Private dcS503ImpRata As DataColumn
        Private dcS504Anno As DataColumn
        Private dcS504Periodo As DataColumn
        Private dcS504TotSpesa As DataColumn
        Private dcS504SpesaMan As DataColumn
        Private dcS504Detraz As DataColumn
        Private dcS504RateAnn As DataColumn
        Private dcS504RataN As DataColumn
        Private dcS504ImpRata As DataColumn
        Private dcS505Anno As DataColumn
        Private dcS505Periodo As DataColumn
        Private dcS505TotSpesa As DataColumn
        Private dcS505SpesaMan As DataColumn
        Private dcS505Detraz As DataColumn
        Private dcS505RateAnn As DataColumn
        Private dcS505RataN As DataColumn
        Private dcS505ImpRata As DataColumn
        Private dcS506Anno As DataColumn
        Private dcS506Periodo As DataColumn
        Private dcS506TotSpesa As DataColumn
        Private dcS506SpesaMan As DataColumn
        Private dcS506Detraz As DataColumn
        Private dcS506RateAnn As DataColumn
        Private dcS506RataN As DataColumn
        Private dcS506ImpRata As DataColumn
        Private dcS507Anno As DataColumn
        Private dcS507Periodo As DataColumn
        Private dcS507TotSpesa As DataColumn
        Private dcS507SpesaMan As DataColumn
        Private dcS507Detraz As DataColumn
        Private dcS507RateAnn As DataColumn
        Private dcS507RataN As DataColumn
        Private dcS507ImpRata As DataColumn
        Private dcS508Anno As DataColumn
        Private dcS508Periodo As DataColumn
        Private dcS508_2A As DataColumn
        Private dcS508TotSpesa As DataColumn
        Private dcS508SpesaMan As DataColumn
        Private dcS508Detraz As DataColumn
        Private dcS508RateAnn As DataColumn
        Private dcS508RataN As DataColumn
        Private dcS508ImpRata As DataColumn
        Private dcS509Anno As DataColumn
        Private dcS509Periodo As DataColumn
        Private dcS509TotSpesa As DataColumn
        Private dcS509SpesaMan As DataColumn
        Private dcS509Detraz As DataColumn
        Private dcS509RateAnn As DataColumn
        Private dcS509RataN As DataColumn
        Private dcS509ImpRata As DataColumn
        Private dcS510Anno As DataColumn
        Private dcS510Periodo As DataColumn
        Private dcS510TotSpesa As DataColumn
        Private dcS510SpesaMan As DataColumn
        Private dcS510Detraz As DataColumn
        Private dcS510RateAnn As DataColumn
        Private dcS510RataN As DataColumn
        Private dcS510ImpRata As DataColumn
        Private dcS511Anno As DataColumn
        Private dcS511Periodo As DataColumn
        Private dcS511TotSpesa As DataColumn
        Private dcS511SpesaMan As DataColumn
        Private dcS511Detraz As DataColumn
        Private dcS511RateAnn As DataColumn
        Private dcS511RataN As DataColumn
        Private dcS511ImpRata As DataColumn
        Private dcS512Anno As DataColumn
        Private dcS512TotSpesa As DataColumn
        Private dcS512SpesaMan As DataColumn
        Private dcS512Detraz As DataColumn
        Private dcS512RateAnn As DataColumn
        Private dcS512RataN As DataColumn
        Private dcS512ImpRata As DataColumn
        ''' <summary>
        ''' S88 follows S512 rather than preceding S500, so the declaration order here does not
        ''' track the S number. S89 and S90 are matching five-field blocks: Voce, ValFisIni, Increm,
        ''' Decrem and ValFisFin.
        ''' </summary>
        Private dcS88 As DataColumn
        Private dcS89Voce As DataColumn
        Private dcS89ValFisIni As DataColumn
        Private dcS89Increm As DataColumn
        Private dcS89Decrem As DataColumn
        Private dcS89ValFisFin As DataColumn
        Private dcS90Voce As DataColumn
        Private dcS90ValFisIni As DataColumn
        Private dcS90Increm As DataColumn
        Private dcS90Decrem As DataColumn
        Private dcS90ValFisFin As DataColumn
        ''' <summary>
        ''' S91 to S99 repeat one three-group pattern three times, stepping by three. The first
        ''' group of each triple has CodFis, _RH, _Per1 and _PerCorr. The second has c1 and c2. The
        ''' third has a PerdPre field plus a bare field named only by its number. Each triple is
        ''' eight fields, 24 in all; for example, S94 lines up with S91, S95 with S92 and S96 with
        ''' S93.
        ''' </summary>
        Private dcS91CodFis As DataColumn
        Private dcS91_RH As DataColumn
        Private dcS91_Per1 As DataColumn
        Private dcS91_PerCorr As DataColumn
        Private dcS92c1 As DataColumn
        Private dcS92c2 As DataColumn
        Private dcS93PerdPre As DataColumn
        Private dcS93 As DataColumn
        Private dcS94CodFis As DataColumn
        Private dcS94_RH As DataColumn
        Private dcS94_Per1 As DataColumn
        Private dcS94_PerCorr As DataColumn
        Private dcS95c1 As DataColumn
        Private dcS95c2 As DataColumn
        Private dcS96PerdPre As DataColumn
        Private dcS96 As DataColumn
        Private dcS97CodFis As DataColumn
        Private dcS97_RH As DataColumn
        Private dcS97_Per1 As DataColumn
        Private dcS97_PerCorr As DataColumn
        Private dcS98c1 As DataColumn
        Private dcS98c2 As DataColumn
        Private dcS99PerdPre As DataColumn
        Private dcS99 As DataColumn
        ''' <summary>
        ''' S100 has a Dicui field next to its bare field, and S101 is bare. S102 is a six-field
        ''' block that puts an underscore before every suffix, from _Imp through _Quota.
        ''' </summary>
        Private dcS100Dicui As DataColumn
        Private dcS100 As DataColumn
        Private dcS101 As DataColumn
        Private dcS102_Imp As DataColumn
        Private dcS102_CodFis As DataColumn
        Private dcS102_NumRata As DataColumn
        Private dcS102_Rata As DataColumn
        Private dcS102_Cre As DataColumn
        Private dcS102_Quota As DataColumn
        ''' <summary>
        ''' S104 is a single Conserv field. S106 mixes three letter-suffixed fields, BarA to BarC,
        ''' with numbered fields that begin at c2 and end at c4. S107 pairs a NoRic field with a
        ''' bare one.
        ''' </summary>
        Private dcS104Conserv As DataColumn
        Private dcS106BarA As DataColumn
        Private dcS106BarB As DataColumn
        Private dcS106BarC As DataColumn
        Private dcS106c2 As DataColumn
        Private dcS106c3 As DataColumn
        Private dcS106c4 As DataColumn
        Private dcS107NoRic As DataColumn
        Private dcS107 As DataColumn
        ''' <summary>
        ''' S108 is one CodFis and Ritenute pair. S109 holds three such pairs in a single
        ''' six-position run, with CodFis on the odd positions C1, C3 and C5 and Ritenute on the
        ''' even positions C2, C4 and C6. S110 has four fields: CodFis, FisEst, Denom1 and CodRapp.
        ''' </summary>
        Private dcS108CodFis As DataColumn
        Private dcS108Ritenute As DataColumn
        Private dcS109CodFisC1 As DataColumn
        Private dcS109RitenuteC2 As DataColumn
        Private dcS109CodFisC3 As DataColumn
        Private dcS109RitenuteC4 As DataColumn
        Private dcS109CodFisC5 As DataColumn
        Private dcS109RitenuteC6 As DataColumn
        Private dcS110CodFis As DataColumn
        Private dcS110FisEst As DataColumn
        Private dcS110Denom1 As DataColumn
        Private dcS110CodRapp As DataColumn
        ''' <summary>
        ''' S111 and S112 are twin nine-field blocks in the same order, Intestazione through
        ''' DataVer. The S112A group is declared near the Filler01 to Filler06 run instead, and its
        ''' fields begin with dcS112ADedAce, so a prefix search on dcS112 returns both groups.
        ''' </summary>
        Private dcS111Intestazione As DataColumn
        Private dcS111NumAbb As DataColumn
        Private dcS111Com As DataColumn
        Private dcS111Pro As DataColumn
        Private dcS111CodCom As DataColumn
        Private dcS111Ind As DataColumn
        Private dcS111Cap As DataColumn
        Private dcS111Categ As DataColumn
        Private dcS111DataVer As DataColumn
        Private dcS112Intestazione As DataColumn
        Private dcS112NumAbb As DataColumn
        Private dcS112Com As DataColumn
        Private dcS112Pro As DataColumn
        Private dcS112CodCom As DataColumn
        Private dcS112Ind As DataColumn
        Private dcS112Cap As DataColumn
        Private dcS112Categ As DataColumn
        Private dcS112DataVer As DataColumn
        ''' <summary>
        ''' S113 has fifteen fields here: twelve with an underscore before the suffix and three
        ''' without (EcccreIRAP, EccRip and c15). Three more S113 fields, _Tuir113, _RecACEInn and
        ''' _ParIva, are declared much later, so the group totals eighteen.
        ''' </summary>
        Private dcS113_Increm As DataColumn
        Private dcS113_Decr As DataColumn
        Private dcS113_Riduz As DataColumn
        Private dcS113_Diff As DataColumn
        Private dcS113_DaPN As DataColumn
        Private dcS113_MinImp As DataColumn
        Private dcS113_Rend As DataColumn
        Private dcS113_CodFis As DataColumn
        Private dcS113_RendAttr As DataColumn
        Private dcS113_EccPreg As DataColumn
        Private dcS113_EccNoAttr As DataColumn
        Private dcS113_RendTot As DataColumn
        Private dcS113EcccreIRAP As DataColumn
        Private dcS113EccRip As DataColumn
        Private dcS113c15 As DataColumn
        ''' <summary>
        ''' S114 has seven fields here. It holds both _EccPreg_c1 and _EccPreg_c4, and both _RendTot
        ''' and _RendTot_c5, so a stem alone does not identify a single field. Three further S114
        ''' fields, _Tuir114, _RecACEInn_c3A and _RecACEInn_c7, appear near the end of the list.
        ''' </summary>
        Private dcS114_EccPreg_c1 As DataColumn
        Private dcS114_RendTot As DataColumn
        Private dcS114EccRip As DataColumn
        Private dcS114_EccPreg_c4 As DataColumn
        Private dcS114_RendTot_c5 As DataColumn
        Private dcS114EcccreIRAP As DataColumn
        Private dcS114AddBanche As DataColumn
        ''' <summary>
        ''' S115 runs from c1 to c11 without an underscore. Because c1 is a prefix of c10 and c11, a
        ''' plain text search for dcS115c1 also matches those two fields, so search for the whole
        ''' identifier.
        ''' </summary>
        Private dcS115c1 As DataColumn
        Private dcS115c2 As DataColumn
        Private dcS115c3 As DataColumn
        Private dcS115c4 As DataColumn
        Private dcS115c5 As DataColumn
        Private dcS115c6 As DataColumn
        Private dcS115c7 As DataColumn
        Private dcS115c8 As DataColumn
        Private dcS115c9 As DataColumn
        Private dcS115c10 As DataColumn
        Private dcS115c11 As DataColumn
        ''' <summary>
        ''' S116 is interleaved with two filler fields: dcFiller07 sits between CausaDisap and
        ''' SocNonOp, and dcFiller08 between SocNonOp and Irap. Across the list, filler numbers do
        ''' not follow declaration order. Filler07 and Filler08 come first, then 09, then 10 to 18,
        ''' then 19 to 24, and Filler01 to Filler06 come last, 24 filler fields in all.
        ''' </summary>
        Private dcS116_StartUp As DataColumn
        Private dcS116_Impegno As DataColumn
        Private dcS116_CausaEscl As DataColumn
        Private dcS116_CausaDisap As DataColumn
        Private dcFiller07 As DataColumn
        Private dcS116_SocNonOp As DataColumn
        Private dcFiller08 As DataColumn
        Private dcS116_Irap As DataColumn
        Private dcS116_IVA As DataColumn
        Private dcS116_CasiPar As DataColumn
        ''' <summary>
        ''' S117 to S122 each declare only _c1 and _c4, twelve fields in six pairs, and S123 has
        ''' _c2, _c3 and _c5. None of these groups numbers its fields contiguously.
        ''' </summary>
        Private dcS117_c1 As DataColumn
        Private dcS117_c4 As DataColumn
        Private dcS118_c1 As DataColumn
        Private dcS118_c4 As DataColumn
        Private dcS119_c1 As DataColumn
        Private dcS119_c4 As DataColumn
        Private dcS120_c1 As DataColumn
        Private dcS120_c4 As DataColumn
        Private dcS121_c1 As DataColumn
        Private dcS121_c4 As DataColumn
        Private dcS122_c1 As DataColumn
        Private dcS122_c4 As DataColumn
        Private dcS123_c2 As DataColumn
        Private dcS123_c3 As DataColumn
        Private dcS123_c5 As DataColumn
        ''' <summary>
        ''' S124 pairs two suffixed fields with a bare dcS124, and S125 is bare. S126 and S127 each
        ''' have _c1 and _c2. S128 has only _c1 and S129 only _c2, and each of the two uses its own
        ''' stem, ContrRat and QuotaContr.
        ''' </summary>
        Private dcS124Agev As DataColumn
        Private dcS124VarAum As DataColumn
        Private dcS124 As DataColumn
        Private dcS125 As DataColumn
        Private dcS126PlusvRat_c1 As DataColumn
        Private dcS126PlusvRat_c2 As DataColumn
        Private dcS127QuotaPlusv_c1 As DataColumn
        Private dcS127QuotaPlusv_c2 As DataColumn
        Private dcS128ContrRat_c1 As DataColumn
        Private dcS129QuotaContr_c2 As DataColumn
        ''' <summary>
        ''' S130CapSoc holds the longest unbroken _c run in the list, twelve positions from _c1 to
        ''' _c12. S131RisCap follows with four.
        ''' </summary>
        Private dcS130CapSoc_c1 As DataColumn
        Private dcS130CapSoc_c2 As DataColumn
        Private dcS130CapSoc_c3 As DataColumn
        Private dcS130CapSoc_c4 As DataColumn
        Private dcS130CapSoc_c5 As DataColumn
        Private dcS130CapSoc_c6 As DataColumn
        Private dcS130CapSoc_c7 As DataColumn
        Private dcS130CapSoc_c8 As DataColumn
        Private dcS130CapSoc_c9 As DataColumn
        Private dcS130CapSoc_c10 As DataColumn
        Private dcS130CapSoc_c11 As DataColumn
        Private dcS130CapSoc_c12 As DataColumn
        Private dcS131RisCap_c1 As DataColumn
        Private dcS131RisCap_c2 As DataColumn
        Private dcS131RisCap_c3 As DataColumn
        Private dcS131RisCap_c4 As DataColumn
        ''' <summary>
        ''' S132, S135, S136, S136A, S136B and S137 skip c2. S137 also writes bridator suffix with no
        ''' underscore (S137RisUtiAnteSIIQc1).
        ''' </summary>
        Private dcS132RisEx170_c1 As DataColumn
        Private dcS132RisEx170_c3 As DataColumn
        Private dcS132RisEx170_c4 As DataColumn
        ''' <summary>
        ''' S133 and S134 keep the full _c1 to _c4 set, unlike their neighbours S132 and S135 to
        ''' S137.
        ''' </summary>
        Private dcS133RisUtiTrasp_c1 As DataColumn
        Private dcS133RisUtiTrasp_c2 As DataColumn
        Private dcS133RisUtiTrasp_c3 As DataColumn
        Private dcS133RisUtiTrasp_c4 As DataColumn
        Private dcS134RisUti_c1 As DataColumn
        Private dcS134RisUti_c2 As DataColumn
        Private dcS134RisUti_c3 As DataColumn
        Private dcS134RisUti_c4 As DataColumn
        Private dcS135RisUti2007_c1 As DataColumn
        Private dcS135RisUti2007_c3 As DataColumn
        Private dcS135RisUti2007_c4 As DataColumn
        Private dcS136RisUti2016_c1 As DataColumn
        Private dcS136RisUti2016_c3 As DataColumn
        Private dcS136RisUti2016_c4 As DataColumn
        Private dcS136ARisUti2017_c1 As DataColumn
        Private dcS136ARisUti2017_c3 As DataColumn
        Private dcS136ARisUti2017_c4 As DataColumn
        Private dcS136BRisUti2019_c1 As DataColumn
        Private dcS136BRisUti2019_c3 As DataColumn
        Private dcS136BRisUti2019_c4 As DataColumn
        Private dcS137RisUtiAnteSIIQc1 As DataColumn
        Private dcS137RisUtiAnteSIIQc3 As DataColumn
        Private dcS137RisUtiAnteSIIQc4 As DataColumn
        ''' <summary>
        ''' S138 to S142 each have the full _c1 to _c4 set, which makes twenty fields in five
        ''' groups. They close the run of stemmed groups that began at S130.
        ''' </summary>
        Private dcS138RisUtiSIIQ_c1 As DataColumn
        Private dcS138RisUtiSIIQ_c2 As DataColumn
        Private dcS138RisUtiSIIQ_c3 As DataColumn
        Private dcS138RisUtiSIIQ_c4 As DataColumn
        Private dcS139RisLoc_c1 As DataColumn
        Private dcS139RisLoc_c2 As DataColumn
        Private dcS139RisLoc_c3 As DataColumn
        Private dcS139RisLoc_c4 As DataColumn
        Private dcS140RisSosp_c1 As DataColumn
        Private dcS140RisSosp_c2 As DataColumn
        Private dcS140RisSosp_c3 As DataColumn
        Private dcS140RisSosp_c4 As DataColumn
        Private dcS141UtiPerd_c1 As DataColumn
        Private dcS141UtiPerd_c2 As DataColumn
        Private dcS141UtiPerd_c3 As DataColumn
        Private dcS141UtiPerd_c4 As DataColumn
        Private dcS142UtiPerdSIIQ_c1 As DataColumn
        Private dcS142UtiPerdSIIQ_c2 As DataColumn
        Private dcS142UtiPerdSIIQ_c3 As DataColumn
        Private dcS142UtiPerdSIIQ_c4 As DataColumn
        ''' <summary>
        ''' S143 has one NumAtti field and one Minusvalenze field. S144 repeats that pair with
        ''' trailing 1 and 2, and adds dcS144Dividendi2, which has no matching 1 form.
        ''' </summary>
        Private dcS143NumAtti As DataColumn
        Private dcS143Minusvalenze As DataColumn
        Private dcS144NumAtti1 As DataColumn
        Private dcS144Minusvalenze1 As DataColumn
        Private dcS144NumAtti2 As DataColumn
        Private dcS144Minusvalenze2 As DataColumn
        Private dcS144Dividendi2 As DataColumn
        ''' <summary>
        ''' S150 and S151 are twin nine-field blocks in the same order, Anno through OrdImm, and
        ''' S152 follows them with a single field. Each of these blocks ends with OrdImm, whereas in
        ''' S153 to S155 below OrdImm comes first.
        ''' </summary>
        Private dcS150Anno As DataColumn
        Private dcS150Tipo As DataColumn
        Private dcS150CodFis As DataColumn
        Private dcS150ImpSpesa As DataColumn
        Private dcS150SpesaSost As DataColumn
        Private dcS150Detrazione As DataColumn
        Private dcS150Rata As DataColumn
        Private dcS150ImpRata As DataColumn
        Private dcS150OrdImm As DataColumn
        Private dcS151Anno As DataColumn
        Private dcS151Tipo As DataColumn
        Private dcS151CodFis As DataColumn
        Private dcS151ImpSpesa As DataColumn
        Private dcS151SpesaSost As DataColumn
        Private dcS151Detrazione As DataColumn
        Private dcS151Rata As DataColumn
        Private dcS151ImpRata As DataColumn
        Private dcS151OrdImm As DataColumn
        Private dcS152TotDet65 As DataColumn
        ''' <summary>
        ''' S153 and S154 are matching nine-field blocks from OrdImm to Sub, with the two Part
        ''' fields numbered 1 and 2. S155 shares only OrdImm and Condominio with them and then has
        ''' eight fields of its own, four of which end in _Acc.
        ''' </summary>
        Private dcS153OrdImm As DataColumn
        Private dcS153Condominio As DataColumn
        Private dcS153CodCom As DataColumn
        Private dcS153TU As DataColumn
        Private dcS153SezUrb As DataColumn
        Private dcS153Foglio As DataColumn
        Private dcS153Part1 As DataColumn
        Private dcS153Part2 As DataColumn
        Private dcS153Sub As DataColumn
        Private dcS154OrdImm As DataColumn
        Private dcS154Condominio As DataColumn
        Private dcS154CodCom As DataColumn
        Private dcS154TU As DataColumn
        Private dcS154SezUrb As DataColumn
        Private dcS154Foglio As DataColumn
        Private dcS154Part1 As DataColumn
        Private dcS154Part2 As DataColumn
        Private dcS154Sub As DataColumn
        Private dcS155OrdImm As DataColumn
        Private dcS155Condominio As DataColumn
        Private dcS155Data As DataColumn
        Private dcS155Serie As DataColumn
        Private dcS155Numero As DataColumn
        Private dcS155Sottonumero As DataColumn
        Private dcS155CodUff_Acc As DataColumn
        Private dcS155Data_Acc As DataColumn
        Private dcS155Numero_Acc As DataColumn
        Private dcS155ProFis_Acc As DataColumn
        ''' <summary>
        ''' S156 has three fields. S160, S161 and S162 are identical six-field blocks, CodFis
        ''' through DedDetra. S163 and S164 follow with two fields and one.
        ''' </summary>
        Private dcS156CodFis As DataColumn
        Private dcS156Erogazioni As DataColumn
        Private dcS156Detraz As DataColumn
        Private dcS160CodFis As DataColumn
        Private dcS160CodIdent As DataColumn
        Private dcS160InvDiretto As DataColumn
        Private dcS160TipoStartUp As DataColumn
        Private dcS160Investimento As DataColumn
        Private dcS160DedDetra As DataColumn
        Private dcS161CodFis As DataColumn
        Private dcS161CodIdent As DataColumn
        Private dcS161InvDiretto As DataColumn
        Private dcS161TipoStartUp As DataColumn
        Private dcS161Investimento As DataColumn
        Private dcS161DedDetra As DataColumn
        Private dcS162CodFis As DataColumn
        Private dcS162CodIdent As DataColumn
        Private dcS162InvDiretto As DataColumn
        Private dcS162TipoStartUp As DataColumn
        Private dcS162Investimento As DataColumn
        Private dcS162DedDetra As DataColumn
        Private dcS163CodFis As DataColumn
        Private dcS163Eccedenza As DataColumn
        Private dcS164TotDet As DataColumn
        ''' <summary>
        ''' S165 to S168B reuse two suffix sets. One set is TerzoPerPrec, SecPerPrec and
        ''' PrimoPerPrec; it is used by S165 (which adds CasiPart first and EcceCons last), by S167
        ''' and by S168A. The other set is IIPer, IPer and a bare field, used by S166, S168 and
        ''' S168B. So S168A follows the layout of S167 and S168B follows S168, even though both
        ''' lettered groups hang off S168.
        ''' </summary>
        Private dcS165CasiPart As DataColumn
        Private dcS165TerzoPerPrec As DataColumn
        Private dcS165SecPerPrec As DataColumn
        Private dcS165PrimoPerPrec As DataColumn
        Private dcS165EcceCons As DataColumn
        Private dcS166IIPer As DataColumn
        Private dcS166IPer As DataColumn
        Private dcS166 As DataColumn
        Private dcS167TerzoPerPrec As DataColumn
        Private dcS167SecPerPrec As DataColumn
        Private dcS167PrimoPerPrec As DataColumn
        Private dcS168IIPer As DataColumn
        Private dcS168IPer As DataColumn
        Private dcS168 As DataColumn
        Private dcS168ATerzoPerPrec As DataColumn
        Private dcS168ASecPerPrec As DataColumn
        Private dcS168APrimoPerPrec As DataColumn
        Private dcS168BIIPer As DataColumn
        Private dcS168BIPer As DataColumn
        Private dcS168B As DataColumn
        Private dcS171CodFis As DataColumn
        Private dcS171Detrazione As DataColumn
        ''' <summary>
        ''' S171 holds two fields. S172 and S173 repeat the suffix sets of S165 and S166. S172 has
        ''' CasiPart plus the three PerPrec fields but no EcceCons, and S173 has IIPer, IPer and a
        ''' bare field.
        ''' </summary>
        Private dcS172CasiPart As DataColumn
        Private dcS172TerzoPerPrec As DataColumn
        Private dcS172SecPerPrec As DataColumn
        Private dcS172PrimoPerPrec As DataColumn
        Private dcS173IIPer As DataColumn
        Private dcS173IPer As DataColumn
        Private dcS173 As DataColumn
        ''' <summary>
        ''' The first field of S174 carries DiCui before _c1, while _c2 to _c6 are plain. S175 and
        ''' S176 each run from _c1 to _c3.
        ''' </summary>
        Private dcS174DiCui_c1 As DataColumn
        Private dcS174_c2 As DataColumn
        Private dcS174_c3 As DataColumn
        Private dcS174_c4 As DataColumn
        Private dcS174_c5 As DataColumn
        Private dcS174_c6 As DataColumn
        Private dcS175_c1 As DataColumn
        Private dcS175_c2 As DataColumn
        Private dcS175_c3 As DataColumn
        Private dcS176_c1 As DataColumn
        Private dcS176_c2 As DataColumn
        Private dcS176_c3 As DataColumn
        ''' <summary>
        ''' S177, S178 and S179 are identical nine-field blocks, CodFisInv through FinPer. In each
        ''' block, three names start with CodFis (Inv, Startup, Intermed) and three start with
        ''' Importo.
        ''' </summary>
        Private dcS177CodFisInv As DataColumn
        Private dcS177CodFisStartup As DataColumn
        Private dcS177Importo As DataColumn
        Private dcS177ImportoProgr As DataColumn
        Private dcS177CodFisIntermed As DataColumn
        Private dcS177DataCert As DataColumn
        Private dcS177ImportoDetr As DataColumn
        Private dcS177IniPer As DataColumn
        Private dcS177FinPer As DataColumn
        Private dcS178CodFisInv As DataColumn
        Private dcS178CodFisStartup As DataColumn
        Private dcS178Importo As DataColumn
        Private dcS178ImportoProgr As DataColumn
        Private dcS178CodFisIntermed As DataColumn
        Private dcS178DataCert As DataColumn
        Private dcS178ImportoDetr As DataColumn
        Private dcS178IniPer As DataColumn
        Private dcS178FinPer As DataColumn
        Private dcS179CodFisInv As DataColumn
        Private dcS179CodFisStartup As DataColumn
        Private dcS179Importo As DataColumn
        Private dcS179ImportoProgr As DataColumn
        Private dcS179CodFisIntermed As DataColumn
        Private dcS179DataCert As DataColumn
        Private dcS179ImportoDetr As DataColumn
        Private dcS179IniPer As DataColumn
        Private dcS179FinPer As DataColumn
        ''' <summary>
        ''' S180 to S183 are four identical nine-field blocks, CodZFU through Differenza, 36 fields
        ''' in all. S184 then has six fields of its own. In S184, ReddEse appears twice, with _RF
        ''' and _RH, and Perdite appears once bare and once with _RHOrd.
        ''' </summary>
        Private dcS180CodZFU As DataColumn
        Private dcS180PerImp As DataColumn
        Private dcS180Dip As DataColumn
        Private dcS180ReddZFU As DataColumn
        Private dcS180ReddFruito As DataColumn
        Private dcS180CodFis As DataColumn
        Private dcS180AmmAgev As DataColumn
        Private dcS180AmmUtAcc As DataColumn
        Private dcS180Differenza As DataColumn
        Private dcS181CodZFU As DataColumn
        Private dcS181PerImp As DataColumn
        Private dcS181Dip As DataColumn
        Private dcS181ReddZFU As DataColumn
        Private dcS181ReddFruito As DataColumn
        Private dcS181CodFis As DataColumn
        Private dcS181AmmAgev As DataColumn
        Private dcS181AmmUtAcc As DataColumn
        Private dcS181Differenza As DataColumn
        Private dcS182CodZFU As DataColumn
        Private dcS182PerImp As DataColumn
        Private dcS182Dip As DataColumn
        Private dcS182ReddZFU As DataColumn
        Private dcS182ReddFruito As DataColumn
        Private dcS182CodFis As DataColumn
        Private dcS182AmmAgev As DataColumn
        Private dcS182AmmUtAcc As DataColumn
        Private dcS182Differenza As DataColumn
        Private dcS183CodZFU As DataColumn
        Private dcS183PerImp As DataColumn
        Private dcS183Dip As DataColumn
        Private dcS183ReddZFU As DataColumn
        Private dcS183ReddFruito As DataColumn
        Private dcS183CodFis As DataColumn
        Private dcS183AmmAgev As DataColumn
        Private dcS183AmmUtAcc As DataColumn
        Private dcS183Differenza As DataColumn
        Private dcS184ReddEse_RF As DataColumn
        Private dcS184ReddEse_RH As DataColumn
        Private dcS184Fruito As DataColumn
        Private dcS184TotAgev As DataColumn
        Private dcS184Perdite As DataColumn
        Private dcS184Perdite_RHOrd As DataColumn
        ''' <summary>
        ''' S251 to S254 use c positions without underscores: five for S251, two for S252 and three
        ''' for S253, then dcFiller09, then S254 c1 and c2. The c3 to c5 fields of S254 are declared
        ''' near the end of the list beside S255 and S256, so that group spans two places.
        ''' </summary>
        Private dcS251c1 As DataColumn
        Private dcS251c2 As DataColumn
        Private dcS251c3 As DataColumn
        Private dcS251c4 As DataColumn
        Private dcS251c5 As DataColumn
        Private dcS252c1 As DataColumn
        Private dcS252c2 As DataColumn
        Private dcS253c1 As DataColumn
        Private dcS253c2 As DataColumn
        Private dcS253c3 As DataColumn
        Private dcFiller09 As DataColumn
        Private dcS254c1 As DataColumn
        Private dcS254c2 As DataColumn
        Private dcS261c1 As DataColumn
        Private dcS261c2 As DataColumn
        Private dcS262c1 As DataColumn
        Private dcS262c2 As DataColumn
        ''' <summary>
        ''' S268 is a twenty-field group. It starts with TipoEntitaA to E and PaeseA and B, then
        ''' positions _c1 to _c9. Positions _c3 and _c7 each expand into three fields ending in
        ''' ComLeg, ProLeg and IndLeg instead of one plain field, so no dcS268_c3 or dcS268_c7 is
        ''' declared. S269 is a single bare field.
        ''' </summary>
        Private dcS268_TipoEntitaA As DataColumn
        Private dcS268_TipoEntitaB As DataColumn
        Private dcS268_TipoEntitaC As DataColumn
        Private dcS268_TipoEntitaD As DataColumn
        Private dcS268_TipoEntitaE As DataColumn
        Private dcS268_PaeseA As DataColumn
        Private dcS268_PaeseB As DataColumn
        Private dcS268_c1 As DataColumn
        Private dcS268_c2 As DataColumn
        Private dcS268_c3_ComLeg As DataColumn
        Private dcS268_c3_ProLeg As DataColumn
        Private dcS268_c3_IndLeg As DataColumn
        Private dcS268_c4 As DataColumn
        Private dcS268_c5 As DataColumn
        Private dcS268_c6 As DataColumn
        Private dcS268_c7_ComLeg As DataColumn
        Private dcS268_c7_ProLeg As DataColumn
        Private dcS268_c7_IndLeg As DataColumn
        Private dcS268_c8 As DataColumn
        Private dcS268_c9 As DataColumn
        Private dcS269 As DataColumn
        ''' <summary>
        ''' Filler10 to Filler18 form the longest contiguous filler run, nine fields between S269
        ''' and S280.
        ''' </summary>
        Private dcFiller10 As DataColumn
        Private dcFiller11 As DataColumn
        Private dcFiller12 As DataColumn
        Private dcFiller13 As DataColumn
        Private dcFiller14 As DataColumn
        Private dcFiller15 As DataColumn
        Private dcFiller16 As DataColumn
        Private dcFiller17 As DataColumn
        Private dcFiller18 As DataColumn
        ''' <summary>
        ''' S290 to S295 alternate two layouts. S290, S292 and S294 count down from PerPrec4 to
        ''' PerPrec1, and S290 alone adds PerPres. S291, S293 and S295 use PerPrec3, PerPrec2, an
        ''' unnumbered PerPrec and Periodo. As a result, S290 has five fields, the other groups have
        ''' four, and the unnumbered PerPrec appears only in the odd-numbered groups.
        ''' </summary>
        Private dcS280Variazione As DataColumn
        Private dcS290PerPrec4 As DataColumn
        Private dcS290PerPrec3 As DataColumn
        Private dcS290PerPrec2 As DataColumn
        Private dcS290PerPrec1 As DataColumn
        Private dcS290PerPres As DataColumn
        Private dcS291PerPrec3 As DataColumn
        Private dcS291PerPrec2 As DataColumn
        Private dcS291PerPrec As DataColumn
        Private dcS291Periodo As DataColumn
        Private dcS292PerPrec4 As DataColumn
        Private dcS292PerPrec3 As DataColumn
        Private dcS292PerPrec2 As DataColumn
        Private dcS292PerPrec1 As DataColumn
        Private dcS293PerPrec3 As DataColumn
        Private dcS293PerPrec2 As DataColumn
        Private dcS293PerPrec As DataColumn
        Private dcS293Periodo As DataColumn
        Private dcS294PerPrec4 As DataColumn
        Private dcS294PerPrec3 As DataColumn
        Private dcS294PerPrec2 As DataColumn
        Private dcS294PerPrec1 As DataColumn
        Private dcS295PerPrec3 As DataColumn
        Private dcS295PerPrec2 As DataColumn
        Private dcS295PerPrec As DataColumn
        Private dcS295Periodo As DataColumn
        ''' <summary>
        ''' S401 is the largest single group: 25 consecutive fields from CodAiuto to ImpAiutoSpet,
        ''' plus a 26th, dcS401Obbiettivo, declared further down. Its Comma part splits into _Num,
        ''' _Est and _Let, so there is no plain Comma field.
        ''' </summary>
        Private dcS401CodAiuto As DataColumn
        Private dcS401Quadro As DataColumn
        Private dcS401TipoNorma As DataColumn
        Private dcS401Anno As DataColumn
        Private dcS401Numero As DataColumn
        Private dcS401Articolo As DataColumn
        Private dcS401Estensione As DataColumn
        Private dcS401Comma_Num As DataColumn
        Private dcS401Comma_Est As DataColumn
        Private dcS401Comma_Let As DataColumn
        Private dcS401CodCar As DataColumn
        Private dcS401CodForGiu As DataColumn
        Private dcS401DimImpresa As DataColumn
        Private dcS401CodAtt As DataColumn
        Private dcS401Settore As DataColumn
        Private dcS401TipoSIEG As DataColumn
        Private dcS401Importo As DataColumn
        Private dcS401DataIni As DataColumn
        Private dcS401DataFin As DataColumn
        Private dcS401CodRegProg As DataColumn
        Private dcS401CodCom As DataColumn
        Private dcS401TipologiaCosti As DataColumn
        Private dcS401CostiAgev As DataColumn
        Private dcS401IntAiuto As DataColumn
        Private dcS401ImpAiutoSpet As DataColumn
        ''' <summary>
        ''' S402 numbers its ParIva fields 1 to 6 by a trailing digit. A seventh S402 field,
        ''' Ass_ImprUnica, sits beside dcS401Obbiettivo further down.
        ''' </summary>
        Private dcS402ParIva1 As DataColumn
        Private dcS402ParIva2 As DataColumn
        Private dcS402ParIva3 As DataColumn
        Private dcS402ParIva4 As DataColumn
        Private dcS402ParIva5 As DataColumn
        Private dcS402ParIva6 As DataColumn
        ''' <summary>
        ''' S410 is bare, and S411 runs from c1 to c3. S420 and S421 share one layout, except that
        ''' S421 inserts CodFis between SpesaSost and Detrazione, which gives six and seven fields
        ''' here. Both groups gain an Aliquota field near the end of the list.
        ''' </summary>
        Private dcS410 As DataColumn
        Private dcS411c1 As DataColumn
        Private dcS411c2 As DataColumn
        Private dcS411c3 As DataColumn
        Private dcS420Anno As DataColumn
        Private dcS420Tipo As DataColumn
        Private dcS420SpesaSost As DataColumn
        Private dcS420Detrazione As DataColumn
        Private dcS420NumRata As DataColumn
        Private dcS420ImpRata As DataColumn
        Private dcS421Anno As DataColumn
        Private dcS421Tipo As DataColumn
        Private dcS421SpesaSost As DataColumn
        Private dcS421CodFis As DataColumn
        Private dcS421Detrazione As DataColumn
        Private dcS421NumRata As DataColumn
        Private dcS421ImpRata As DataColumn
        ''' <summary>
        ''' S422 and S430 are bare single fields, followed by Filler19 and Filler20.
        ''' </summary>
        Private dcS422 As DataColumn
        Private dcS430 As DataColumn
        Private dcFiller19 As DataColumn
        Private dcFiller20 As DataColumn
        ''' <summary>
        ''' S460 and S461 are matching CodTrib, Anno and Importo triples. S470 is bare here, and
        ''' S470Res and S470c3 are declared near the end. S480 and S490 are single fields, each
        ''' preceded by a pair of fillers.
        ''' </summary>
        Private dcS460CodTrib As DataColumn
        Private dcS460Anno As DataColumn
        Private dcS460Importo As DataColumn
        Private dcS461CodTrib As DataColumn
        Private dcS461Anno As DataColumn
        Private dcS461Importo As DataColumn
        Private dcS462 As DataColumn
        Private dcS470 As DataColumn
        Private dcFiller21 As DataColumn
        Private dcFiller22 As DataColumn
        Private dcS480Importo As DataColumn
        Private dcS490 As DataColumn
        Private dcFiller23 As DataColumn
        Private dcFiller24 As DataColumn
        Private dcFiller01 As DataColumn
        Private dcFiller02 As DataColumn
        Private dcFiller03 As DataColumn
        Private dcFiller04 As DataColumn
        Private dcFiller05 As DataColumn
        Private dcFiller06 As DataColumn
        ''' <summary>
        ''' S112A is an eleven-field group whose names all begin with dcS112ADedAce, from Potenzial
        ''' to Riversato. It is declared far from S112 itself, and the letter A after the number
        ''' keeps every name distinct from the S112 fields.
        ''' </summary>
        Private dcS112ADedAcePotenzial As DataColumn
        Private dcS112ADedAceSpettante As DataColumn
        Private dcS112ADedAceResPrecDi As DataColumn
        Private dcS112ADedAceRicevuto As DataColumn
        Private dcS112ADedAceCompensat As DataColumn
        Private dcS112ADedAceAttribuit As DataColumn
        Private dcS112ADedAceCeduto As DataColumn
        Private dcS112ADedAceRimborso As DataColumn
        Private dcS112ADedAceTraspCons As DataColumn
        Private dcS112ADedAceResiduo As DataColumn
        Private dcS112ADedAceRiversato As DataColumn
        Private dcS401Obbiettivo As DataColumn
        Private dcS402Ass_ImprUnica As DataColumn
        ''' <summary>
        ''' S521 and S522 are matching five-field blocks here, Tipo to ImpRata. Each is completed by
        ''' Anno and NumRata fields declared at the very end of the list, so each group has seven
        ''' fields. S523 then holds a single total.
        ''' </summary>
        Private dcS521Tipo As DataColumn
        Private dcS521TotaleSpesa As DataColumn
        Private dcS521SpesaSost As DataColumn
        Private dcS521Detrazione As DataColumn
        Private dcS521ImpRata As DataColumn
        Private dcS522Tipo As DataColumn
        Private dcS522TotaleSpesa As DataColumn
        Private dcS522SpesaSost As DataColumn
        Private dcS522Detrazione As DataColumn
        Private dcS522ImpRata As DataColumn
        Private dcS523TotaleDetr As DataColumn
        ''' <summary>
        ''' S530, S531 and S532 are identical seven-field blocks, Beni through Comma10b, 21 fields
        ''' in all.
        ''' </summary>
        Private dcS530Beni As DataColumn
        Private dcS530Personale As DataColumn
        Private dcS530Ammortamenti As DataColumn
        Private dcS530AltriCosti As DataColumn
        Private dcS530CostiExtra As DataColumn
        Private dcS530CodFisForn As DataColumn
        Private dcS530Comma10b As DataColumn
        Private dcS531Beni As DataColumn
        Private dcS531Personale As DataColumn
        Private dcS531Ammortamenti As DataColumn
        Private dcS531AltriCosti As DataColumn
        Private dcS531CostiExtra As DataColumn
        Private dcS531CodFisForn As DataColumn
        Private dcS531Comma10b As DataColumn
        Private dcS532Beni As DataColumn
        Private dcS532Personale As DataColumn
        Private dcS532Ammortamenti As DataColumn
        Private dcS532AltriCosti As DataColumn
        Private dcS532CostiExtra As DataColumn
        Private dcS532CodFisForn As DataColumn
        Private dcS532Comma10b As DataColumn
        ''' <summary>
        ''' These three Sys_ fields are the only ones in the list with that prefix, and like the
        ''' four at the top they carry no S number.
        ''' </summary>
        Private dcSys_Identity As DataColumn
        Private dcSys_ProcessId As DataColumn
        Private dcSys_UserNumber As DataColumn
        ''' <summary>
        ''' S46 has only these two fields, MisLim and MisPiena, declared after the Sys_ fields and
        ''' far from S44 and S45. The S113 and S114 fields that follow extend groups declared
        ''' earlier. In dcS114_RecACEInn_c3A a position number is combined with a letter, a form
        ''' used nowhere else in the S114 group.
        ''' </summary>
        Private dcS46MisLim As DataColumn
        Private dcS46MisPiena As DataColumn
        Private dcS113_Tuir113 As DataColumn
        Private dcS113_RecACEInn As DataColumn
        Private dcS113_ParIva As DataColumn
        Private dcS114_Tuir114 As DataColumn
        Private dcS114_RecACEInn_c3A As DataColumn
        Private dcS114_RecACEInn_c7 As DataColumn
        ''' <summary>
        ''' S254c3 to S254c5 continue the S254 group that starts with c1 and c2 above. S255 runs
        ''' from c1 to c6 and S256 from c1 to c5, all without underscores.
        ''' </summary>
        Private dcS254c3 As DataColumn
        Private dcS254c4 As DataColumn
        Private dcS254c5 As DataColumn
        Private dcS255c1 As DataColumn
        Private dcS255c2 As DataColumn
        Private dcS255c3 As DataColumn
        Private dcS255c4 As DataColumn
        Private dcS255c5 As DataColumn
        Private dcS255c6 As DataColumn
        Private dcS256c1 As DataColumn
        Private dcS256c2 As DataColumn
        Private dcS256c3 As DataColumn
        Private dcS256c4 As DataColumn
        Private dcS256c5 As DataColumn
        ''' <summary>
        ''' S420Aliquota and S421Aliquota complete the S420 and S421 blocks, bringing them to seven
        ''' and eight fields. S470Res and S470c3 extend S470, whose bare field sits far above; its
        ''' only numbered field is c3.
        ''' </summary>
        Private dcS420Aliquota As DataColumn
        Private dcS421Aliquota As DataColumn
        Private dcS470Res As DataColumn
        Private dcS470c3 As DataColumn
        ''' <summary>
        ''' S491 and S492 are matching CodZES, NumPerImp and Reddito triples, and S493 has Totale
        ''' and Reddito, so the stem Reddito occurs in all three groups.
        ''' </summary>
        Private dcS491CodZES As DataColumn
        Private dcS491NumPerImp As DataColumn
        Private dcS491Reddito As DataColumn
        Private dcS492CodZES As DataColumn
        Private dcS492NumPerImp As DataColumn
        Private dcS492Reddito As DataColumn
        Private dcS493Totale As DataColumn
        Private dcS493Reddito As DataColumn
        ''' <summary>
        ''' Only S509 to S512 get an Aliquota field; S500 to S508 have none. With their blocks
        ''' above, S509 to S511 reach nine fields each and S512 reaches eight.
        ''' </summary>
        Private dcS509Aliquota As DataColumn
        Private dcS510Aliquota As DataColumn
        Private dcS511Aliquota As DataColumn
        Private dcS512Aliquota As DataColumn
        ''' <summary>
        ''' These four fields complete the S521 and S522 blocks that begin after
        ''' dcS402Ass_ImprUnica. The last field declared is therefore not the one with the highest S
        ''' number, which belongs to S532.
        ''' </summary>
        Private dcS521Anno As DataColumn
        Private dcS521NumRata As DataColumn
        Private dcS522Anno As DataColumn
        Private dcS522NumRata As DataColumn
#End Region

    End Class

End Class
