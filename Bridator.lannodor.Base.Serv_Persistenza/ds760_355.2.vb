' Declares the private DataColumn fields of _760_355DataTable, a DataTableBase subclass nested
' inside the DataSetBase-derived ds760_355, with one field per table column. Four key and flag
' fields come first. Numbered F groups follow, whose members share a prefix and often close with a
' TOT field or a field named by the bare group number. Long runs of Cod/Val pairs and lettered
' Cod/Imp pairs sit among these groups, and three Sys_ fields appear near the end. Every table
' instance has its own set of these references.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_355
    Inherits DataSetBase

    <System.Diagnostics.DebuggerStepThrough()>
    Partial Public Class _760_355DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
        ''' <summary>
        ''' Every field here is Private, so only code inside _760_355DataTable can reach it. Each
        ''' one holds Nothing until it is assigned, and calling a member on an unassigned field
        ''' throws NullReferenceException. The class is marked DebuggerStepThrough, so the debugger
        ''' steps over bridator methods instead of into them.
        ''' </summary>
        Private dcFLAG As DataColumn
        ''' <summary>
        ''' Together with dcFLAG, these three Chiave fields come before every numbered F group and
        ''' are the only fields whose names carry no group number, apart from the Filler and Sys_
        ''' fields.
        ''' </summary>
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn

        ''' <summary>
        ''' F1Codif has no underscore after the group number, but its sibling F1_CausaEsclStudi
        ''' does. A field name therefore cannot be built by joining a group number and a suffix.
        ''' </summary>
        Private dcF1Codif As DataColumn
        Private dcF1_CausaEsclStudi As DataColumn

        ''' <summary>
        ''' F2 is a single field, and the three F3 fields have no TOT sibling. Not every group ends
        ''' in a closing field, so read each group's names rather than assuming one.
        ''' </summary>
        Private dcF2_ImpScritCont As DataColumn
        Private dcF3_IAS As DataColumn
        Private dcF3_Rim As DataColumn
        Private dcF3_Ope As DataColumn

        ''' <summary>
        ''' F4 and F5 share one blank-line block although they are separate groups. Blank lines in
        ''' this class group fields loosely and have no effect on the table.
        ''' </summary>
        Private dcF4_UtileEserc As DataColumn
        Private dcF5_PerditaEserc As DataColumn

        ''' <summary>
        ''' The fourth F6 member ends in TotUnico, in mixed case, rather than TOT. A case-sensitive
        ''' search for TOT misses it.
        ''' </summary>
        Private dcF6_CompPos_AmmortUni As DataColumn
        Private dcF6_CompPos_RettifUni As DataColumn
        Private dcF6_CompPos_AccantUni As DataColumn
        Private dcF6_CompPos_TotUnico As DataColumn

        ''' <summary>
        ''' F7 pairs a _c1 field with a bare F7_PlusvAut. F34 further down has the same shape, with
        ''' F34_PlusvDim_c1 and F34_PlusvDim.
        ''' </summary>
        Private dcF7_PlusvAut_c1 As DataColumn
        Private dcF7_PlusvAut As DataColumn

        Private dcF8_ContrAut As DataColumn

        ''' <summary>
        ''' F9, F10 and F11 are one field each, and F12 has two fields with no TOT member, so
        ''' several small groups share this block.
        ''' </summary>
        Private dcF9_RedDetTOT As DataColumn
        Private dcF10_ReddImmobiliTOT As DataColumn
        Private dcF11_SpeImmobili As DataColumn
        Private dcF12_AdegParStudi As DataColumn
        Private dcF12_RicNoAnnotati As DataColumn

        ''' <summary>
        ''' The digit runs in F13_Rim92_92b_93_94 are all part of one field name, not separate
        ''' fields.
        ''' </summary>
        Private dcF13_Rim92_92b_93_94 As DataColumn
        Private dcF14_CompAmmNoCorr As DataColumn
        Private dcF15_IntArt_96_61 As DataColumn

        ''' <summary>
        ''' F15 is split across a blank line: F15_IntArt_96_61 sits in the block above. Its closing
        ''' field ends in IntTOT rather than a plain TOT.
        ''' </summary>
        Private dcF15_IntTOT As DataColumn
        Private dcF16_ImpIndedTOT As DataColumn
        Private dcF17_Oneri_c1 As DataColumn
        Private dcF17_OneriTOT As DataColumn

        ''' <summary>
        ''' F18 is a single field and F19 has MinusvNeg and MinusvTOT. F20 starts the next block
        ''' even though it shares the Minusv stem with F19.
        ''' </summary>
        Private dcF18_SpeseArt164 As DataColumn
        Private dcF19_MinusvNeg As DataColumn
        Private dcF19_MinusvTOT As DataColumn

        Private dcF20_MinusvEsenti As DataColumn
        ''' <summary>
        ''' The two F21 detail fields, ending _c1 and 104, follow no common suffix pattern before
        ''' F21_AmmNoDedTOT.
        ''' </summary>
        Private dcF21_AmmNoDed_c1 As DataColumn
        Private dcF21_AmmNoDed104 As DataColumn
        Private dcF21_AmmNoDedTOT As DataColumn

        ''' <summary>
        ''' F22 has the most regular shape in the class: _c1, _c2 and _c3 in order, then _TOT, with
        ''' the underscore kept before TOT.
        ''' </summary>
        Private dcF22_VariazExArt_c1 As DataColumn
        Private dcF22_VariazExArt_c2 As DataColumn
        Private dcF22_VariazExArt_c3 As DataColumn
        Private dcF22_VariazExArt_TOT As DataColumn

        ''' <summary>
        ''' F23 uses the SpeseRapp stem for _c1 and _c2 but only Spese for F23_SpeseTOT, so the
        ''' closing name cannot be derived by swapping the suffix.
        ''' </summary>
        Private dcF23_SpeseRapp_c1 As DataColumn
        Private dcF23_SpeseRapp_c2 As DataColumn
        Private dcF23_SpeseTOT As DataColumn

        Private dcF24_SpManutenzione As DataColumn

        ''' <summary>
        ''' The F25 stems differ (Art105, Art106, AccSval), yet the _c1 and _c2 suffixes still run
        ''' in order.
        ''' </summary>
        Private dcF25_Art105_c1 As DataColumn
        Private dcF25_Art106_c2 As DataColumn
        Private dcF25_AccSvalTOT As DataColumn

        ''' <summary>
        ''' As with F42 below, the C3 and _c2 spellings are mixed within one group. Refer to each
        ''' field by bridator exact name.
        ''' </summary>
        Private dcF26_SinistriC3 As DataColumn
        Private dcF26_Sinistri_c2 As DataColumn
        Private dcF26_SinistriTOT As DataColumn

        Private dcF27_SpEccQuotaDed As DataColumn

        ''' <summary>
        ''' F28 is the only field between F27 and F30. Group numbers in this class skip values, so a
        ''' neighbouring number gives no hint about which fields are declared.
        ''' </summary>
        Private dcF28_DiffCambiAum As DataColumn

        ''' <summary>
        ''' The three F30 fields share a P_ infix before their stems and have no closing field.
        ''' </summary>
        Private dcF30_P_Rimanenza As DataColumn
        Private dcF30_P_Opere As DataColumn
        Private dcF30_P_Sede As DataColumn

        ''' <summary>
        ''' F31 is a run of Cod/Val pairs, each with Cod first and then Val, using the same
        ''' two-digit suffix. The suffixes are not consecutive, so a loop that builds names from
        ''' consecutive numbers would produce names that are not declared here.
        ''' </summary>
        Private dcF31_VarAumCod01 As DataColumn
        Private dcF31_VarAumVal01 As DataColumn
        Private dcF31_VarAumCod03 As DataColumn
        Private dcF31_VarAumVal03 As DataColumn
        Private dcF31_VarAumCod04 As DataColumn
        Private dcF31_VarAumVal04 As DataColumn
        Private dcF31_VarAumCod05 As DataColumn
        Private dcF31_VarAumVal05 As DataColumn
        Private dcF31_VarAumCod06 As DataColumn
        Private dcF31_VarAumVal06 As DataColumn
        Private dcF31_VarAumCod07 As DataColumn
        Private dcF31_VarAumVal07 As DataColumn
        Private dcF31_VarAumCod08 As DataColumn
        Private dcF31_VarAumVal08 As DataColumn
        Private dcF31_VarAumCod10 As DataColumn
        Private dcF31_VarAumVal10 As DataColumn
        Private dcF31_VarAumCod11 As DataColumn
        Private dcF31_VarAumVal11 As DataColumn
        Private dcF31_VarAumCod12 As DataColumn
        Private dcF31_VarAumVal12 As DataColumn
        Private dcF31_VarAumCod13 As DataColumn
        Private dcF31_VarAumVal13 As DataColumn
        Private dcF31_VarAumCod14 As DataColumn
        Private dcF31_VarAumVal14 As DataColumn
        Private dcF31_VarAumCod15 As DataColumn
        Private dcF31_VarAumVal15 As DataColumn
        Private dcF31_VarAumCod16 As DataColumn
        Private dcF31_VarAumVal16 As DataColumn
        Private dcF31_VarAumCod17 As DataColumn
        Private dcF31_VarAumVal17 As DataColumn
        Private dcF31_VarAumCod18 As DataColumn
        Private dcF31_VarAumVal18 As DataColumn
        Private dcF31_VarAumCod24 As DataColumn
        Private dcF31_VarAumVal24 As DataColumn
        Private dcF31_VarAumCod25 As DataColumn
        Private dcF31_VarAumVal25 As DataColumn

        ''' <summary>
        ''' The F31 pairs resume after this blank line with no change of pattern; the break is
        ''' layout only.
        ''' </summary>
        Private dcF31_VarAumCod29 As DataColumn
        Private dcF31_VarAumVal29 As DataColumn
        Private dcF31_VarAumCod30 As DataColumn
        Private dcF31_VarAumVal30 As DataColumn
        Private dcF31_VarAumCod31 As DataColumn
        Private dcF31_VarAumVal31 As DataColumn
        Private dcF31_VarAumCod32 As DataColumn
        Private dcF31_VarAumVal32 As DataColumn
        Private dcF31_VarAumCod33 As DataColumn
        Private dcF31_VarAumVal33 As DataColumn
        Private dcF31_VarAumCod34 As DataColumn
        Private dcF31_VarAumVal34 As DataColumn
        Private dcF31_VarAumCod35 As DataColumn
        Private dcF31_VarAumVal35 As DataColumn
        Private dcF31_VarAumCod39 As DataColumn
        Private dcF31_VarAumVal39 As DataColumn
        Private dcF31_VarAumCod40 As DataColumn
        Private dcF31_VarAumVal40 As DataColumn
        Private dcF31_VarAumCod41 As DataColumn
        Private dcF31_VarAumVal41 As DataColumn
        Private dcF31_VarAumCod42 As DataColumn
        Private dcF31_VarAumVal42 As DataColumn
        Private dcF31_VarAumCod43 As DataColumn
        Private dcF31_VarAumVal43 As DataColumn
        Private dcF31_VarAumCod44 As DataColumn
        Private dcF31_VarAumVal44 As DataColumn
        Private dcF31_VarAumCod45 As DataColumn
        Private dcF31_VarAumVal45 As DataColumn
        Private dcF31_VarAumCod46 As DataColumn
        Private dcF31_VarAumVal46 As DataColumn
        Private dcF31_VarAumCod47 As DataColumn
        Private dcF31_VarAumVal47 As DataColumn
        Private dcF31_VarAumCod48 As DataColumn
        Private dcF31_VarAumVal48 As DataColumn
        Private dcF31_VarAumCod49 As DataColumn
        Private dcF31_VarAumVal49 As DataColumn
        Private dcF31_VarAumCod50 As DataColumn
        Private dcF31_VarAumVal50 As DataColumn
        Private dcF31_VarAumCod52 As DataColumn
        Private dcF31_VarAumVal52 As DataColumn
        Private dcF31_VarAumCod56 As DataColumn
        Private dcF31_VarAumVal56 As DataColumn
        Private dcF31_VarAumCod57 As DataColumn
        Private dcF31_VarAumVal57 As DataColumn
        Private dcF31_VarAumCod58 As DataColumn
        Private dcF31_VarAumVal58 As DataColumn
        Private dcF31_VarAumCod59 As DataColumn
        Private dcF31_VarAumVal59 As DataColumn
        Private dcF31_VarAumCod60 As DataColumn
        Private dcF31_VarAumVal60 As DataColumn
        Private dcF31_VarAumCod62 As DataColumn
        Private dcF31_VarAumVal62 As DataColumn
        Private dcF31_VarAumCod63 As DataColumn
        Private dcF31_VarAumVal63 As DataColumn
        Private dcF31_VarAumCod65 As DataColumn
        Private dcF31_VarAumVal65 As DataColumn
        Private dcF31_VarAumCod66 As DataColumn
        Private dcF31_VarAumVal66 As DataColumn
        Private dcF31_VarAumCod67 As DataColumn
        Private dcF31_VarAumVal67 As DataColumn
        Private dcF31_VarAumCod68 As DataColumn
        Private dcF31_VarAumVal68 As DataColumn

        ''' <summary>
        ''' Pair 99 closes the main F31 run before F31_AltreVarAumTOT. F31 pairs 69, 70 and 71 are
        ''' declared near the end of the class, after F140, so any search over the F31 fields must
        ''' also cover that area.
        ''' </summary>
        Private dcF31_VarAumCod99 As DataColumn
        Private dcF31_VarAumVal99 As DataColumn
        Private dcF31_AltreVarAumTOT As DataColumn

        ''' <summary>
        ''' F32_VarAumTOT is a separate field from F31_AltreVarAumTOT. The two names differ only in
        ''' the group number and the Altre stem.
        ''' </summary>
        Private dcF32_VarAumTOT As DataColumn

        Private dcF34_PlusvDim_c1 As DataColumn
        Private dcF34_PlusvDim As DataColumn

        Private dcF35_ContrDim As DataColumn

        Private dcF36_UtiPar As DataColumn

        ''' <summary>
        ''' F37 and F38 end in Unico, as do F44, F47_DivEsclusi_Unico and F48. The F46 sibling ends
        ''' in Unic instead, so suffix matching on Unico misses it.
        ''' </summary>
        Private dcF37_PerdMarittUnico As DataColumn
        Private dcF38_UtiTraspUnico As DataColumn
        Private dcF39_ProvImmNoStrum As DataColumn

        'SN PN '
        Private dcF40_UtiCompTOT As DataColumn
        ''' <summary>
        ''' F40 and F41 are single TOT fields with no detail siblings declared in this class.
        ''' </summary>
        Private dcF41_Sval_106TOT As DataColumn

        ''' <summary>
        ''' F42 has three detail fields before F42_RisSinistriTOT. RisSinistriC3 and
        ''' RisSinistriPerPr share a stem, while RisTecniche_c3 does not.
        ''' </summary>
        Private dcF42_RisSinistriC3 As DataColumn
        Private dcF42_RisSinistriPerPr As DataColumn
        Private dcF42_RisTecniche_c3 As DataColumn
        Private dcF42_RisSinistriTOT As DataColumn

        ''' <summary>
        ''' F43 runs C1, C2 and C4 with no TOT field, so its suffix numbers are not consecutive.
        ''' </summary>
        Private dcF43_SpRapprDedC1 As DataColumn
        Private dcF43_SpRapprDedC2 As DataColumn
        Private dcF43_SpRapprDedC4 As DataColumn

        Private dcF44_ProvNoCompUnico As DataColumn

        Private dcF45_DiffCambiDim As DataColumn

        ''' <summary>
        ''' F46 ends its fields in _Blac and _Unic, while F47 uses _Black and _Unico. The two groups
        ''' do not share suffix strings.
        ''' </summary>
        Private dcF46_PlusvPartEs_Blac As DataColumn
        Private dcF46_PlusvPartEs_Unic As DataColumn

        ''' <summary>
        ''' F47 is split across two blocks. The Div and Int stems both have a _Black field, but only
        ''' the Div stem also has an _Unico field, alone in the next block.
        ''' </summary>
        Private dcF47_DivEsclusi_Black As DataColumn
        Private dcF47_IntEsclusi_Black As DataColumn

        Private dcF47_DivEsclusi_Unico As DataColumn

        Private dcF48_UtiPrivUnico As DataColumn

        ''' <summary>
        ''' F50 has nine detail fields before F50_ReddEsenteTOT. Some carry _c2, C3, C4 or C5
        ''' suffixes and the others carry none.
        ''' </summary>
        Private dcF50_BonusCapEsente As DataColumn
        Private dcF50_PatentBox_c2 As DataColumn
        Private dcF50_EsenteDoc As DataColumn
        Private dcF50_EsenteImpSocC3 As DataColumn
        Private dcF50_EsenteImpSocC4 As DataColumn
        Private dcF50_EsenteNaviInt As DataColumn
        Private dcF50_EsenteNaviIntPlu As DataColumn
        Private dcF50_EsNaviPescaC5 As DataColumn
        Private dcF50_FinEticaDet As DataColumn
        Private dcF50_ReddEsenteTOT As DataColumn

        ''' <summary>
        ''' F53 has two detail fields and closes with F53_CompNegTOT, while F54 that follows is a
        ''' single field.
        ''' </summary>
        Private dcF53_RimanenzaSC_SP As DataColumn
        Private dcF53_IFRS9 As DataColumn
        Private dcF53_CompNegTOT As DataColumn

        Private dcF54_RimanOp_SP_ENC As DataColumn

        ''' <summary>
        ''' F55 repeats the Cod-then-Val pair pattern of F31, but with its own suffix list. The two
        ''' groups cannot be walked with one shared set of suffixes.
        ''' </summary>
        Private dcF55_VarDimCod01 As DataColumn
        Private dcF55_VarDimVal01 As DataColumn
        Private dcF55_VarDimCod02 As DataColumn
        Private dcF55_VarDimVal02 As DataColumn
        Private dcF55_VarDimCod03 As DataColumn
        Private dcF55_VarDimVal03 As DataColumn
        Private dcF55_VarDimCod04 As DataColumn
        Private dcF55_VarDimVal04 As DataColumn
        Private dcF55_VarDimCod05 As DataColumn
        Private dcF55_VarDimVal05 As DataColumn
        Private dcF55_VarDimCod06 As DataColumn
        Private dcF55_VarDimVal06 As DataColumn
        Private dcF55_VarDimCod07 As DataColumn
        Private dcF55_VarDimVal07 As DataColumn
        Private dcF55_VarDimCod08 As DataColumn
        Private dcF55_VarDimVal08 As DataColumn
        Private dcF55_VarDimCod11 As DataColumn
        Private dcF55_VarDimVal11 As DataColumn
        Private dcF55_VarDimCod12 As DataColumn
        Private dcF55_VarDimVal12 As DataColumn
        Private dcF55_VarDimCod13 As DataColumn
        Private dcF55_VarDimVal13 As DataColumn
        Private dcF55_VarDimCod14 As DataColumn
        Private dcF55_VarDimVal14 As DataColumn
        Private dcF55_VarDimCod15 As DataColumn
        Private dcF55_VarDimVal15 As DataColumn
        Private dcF55_VarDimCod16 As DataColumn
        Private dcF55_VarDimVal16 As DataColumn
        Private dcF55_VarDimCod17 As DataColumn
        Private dcF55_VarDimVal17 As DataColumn
        Private dcF55_VarDimCod18 As DataColumn
        Private dcF55_VarDimVal18 As DataColumn
        Private dcF55_VarDimCod19 As DataColumn
        Private dcF55_VarDimVal19 As DataColumn
        Private dcF55_VarDimCod20 As DataColumn
        Private dcF55_VarDimVal20 As DataColumn
        Private dcF55_VarDimCod21 As DataColumn
        Private dcF55_VarDimVal21 As DataColumn
        Private dcF55_VarDimCod22 As DataColumn
        Private dcF55_VarDimVal22 As DataColumn
        Private dcF55_VarDimCod24 As DataColumn
        Private dcF55_VarDimVal24 As DataColumn
        Private dcF55_VarDimCod25 As DataColumn
        Private dcF55_VarDimVal25 As DataColumn
        Private dcF55_VarDimCod27 As DataColumn
        Private dcF55_VarDimVal27 As DataColumn
        Private dcF55_VarDimCod28 As DataColumn
        Private dcF55_VarDimVal28 As DataColumn

        Private dcF55_VarDimCod29 As DataColumn
        Private dcF55_VarDimVal29 As DataColumn
        Private dcF55_VarDimCod30 As DataColumn
        Private dcF55_VarDimVal30 As DataColumn
        Private dcF55_VarDimCod31 As DataColumn
        Private dcF55_VarDimVal31 As DataColumn
        Private dcF55_VarDimCod32 As DataColumn
        Private dcF55_VarDimVal32 As DataColumn
        Private dcF55_VarDimCod33 As DataColumn
        Private dcF55_VarDimVal33 As DataColumn
        Private dcF55_VarDimCod34 As DataColumn
        Private dcF55_VarDimVal34 As DataColumn
        Private dcF55_VarDimCod37 As DataColumn
        Private dcF55_VarDimVal37 As DataColumn
        Private dcF55_VarDimCod38 As DataColumn
        Private dcF55_VarDimVal38 As DataColumn
        ''' <summary>
        ''' dcFiller01 and dcFiller02 take a two-field slot in the F55 run between pairs 38 and 40.
        ''' The same shape recurs as Filler03/04 between 53 and 55 and Filler05/06 between 65 and
        ''' 67, so this run is not made only of Cod/Val pairs.
        ''' </summary>
        Private dcFiller01 As DataColumn
        Private dcFiller02 As DataColumn
        Private dcF55_VarDimCod40 As DataColumn
        Private dcF55_VarDimVal40 As DataColumn
        Private dcF55_VarDimCod41 As DataColumn
        Private dcF55_VarDimVal41 As DataColumn
        Private dcF55_VarDimCod42 As DataColumn
        Private dcF55_VarDimVal42 As DataColumn
        Private dcF55_VarDimCod46 As DataColumn
        Private dcF55_VarDimVal46 As DataColumn
        Private dcF55_VarDimCod47 As DataColumn
        Private dcF55_VarDimVal47 As DataColumn
        Private dcF55_VarDimCod48 As DataColumn
        Private dcF55_VarDimVal48 As DataColumn
        Private dcF55_VarDimCod49 As DataColumn
        Private dcF55_VarDimVal49 As DataColumn
        Private dcF55_VarDimCod50 As DataColumn
        Private dcF55_VarDimVal50 As DataColumn
        Private dcF55_VarDimCod52 As DataColumn
        Private dcF55_VarDimVal52 As DataColumn
        Private dcF55_VarDimCod53 As DataColumn
        Private dcF55_VarDimVal53 As DataColumn
        Private dcFiller03 As DataColumn
        Private dcFiller04 As DataColumn
        Private dcF55_VarDimCod55 As DataColumn
        Private dcF55_VarDimVal55 As DataColumn
        Private dcF55_VarDimCod56 As DataColumn
        Private dcF55_VarDimVal56 As DataColumn
        Private dcF55_VarDimCod57 As DataColumn
        Private dcF55_VarDimVal57 As DataColumn
        Private dcF55_VarDimCod58 As DataColumn
        Private dcF55_VarDimVal58 As DataColumn
        Private dcF55_VarDimCod59 As DataColumn
        Private dcF55_VarDimVal59 As DataColumn
        Private dcF55_VarDimCod60 As DataColumn
        Private dcF55_VarDimVal60 As DataColumn
        Private dcF55_VarDimCod61 As DataColumn
        Private dcF55_VarDimVal61 As DataColumn
        Private dcF55_VarDimCod62 As DataColumn
        Private dcF55_VarDimVal62 As DataColumn
        Private dcF55_VarDimCod63 As DataColumn
        Private dcF55_VarDimVal63 As DataColumn
        Private dcF55_VarDimCod64 As DataColumn
        Private dcF55_VarDimVal64 As DataColumn

        Private dcF55_VarDimCod65 As DataColumn
        Private dcF55_VarDimVal65 As DataColumn
        Private dcFiller05 As DataColumn
        Private dcFiller06 As DataColumn

        Private dcF55_VarDimCod67 As DataColumn
        Private dcF55_VarDimVal67 As DataColumn
        Private dcF55_VarDimCod70 As DataColumn
        Private dcF55_VarDimVal70 As DataColumn
        Private dcF55_VarDimCod71 As DataColumn
        Private dcF55_VarDimVal71 As DataColumn
        Private dcF55_VarDimCod73 As DataColumn
        Private dcF55_VarDimVal73 As DataColumn
        Private dcF55_VarDimCod75 As DataColumn
        Private dcF55_VarDimVal75 As DataColumn

        Private dcF55_VarDimCod76 As DataColumn
        Private dcF55_VarDimVal76 As DataColumn
        Private dcF55_VarDimCod77 As DataColumn
        Private dcF55_VarDimVal77 As DataColumn
        Private dcF55_VarDimCod78 As DataColumn
        Private dcF55_VarDimVal78 As DataColumn
        Private dcF55_VarDimCod79 As DataColumn
        Private dcF55_VarDimVal79 As DataColumn
        Private dcF55_VarDimCod80 As DataColumn
        Private dcF55_VarDimVal80 As DataColumn
        Private dcF55_VarDimCod81 As DataColumn
        Private dcF55_VarDimVal81 As DataColumn
        Private dcF55_VarDimCod82 As DataColumn
        Private dcF55_VarDimVal82 As DataColumn
        Private dcF55_VarDimCod85 As DataColumn
        Private dcF55_VarDimVal85 As DataColumn
        Private dcF55_VarDimCod99 As DataColumn
        Private dcF55_VarDimVal99 As DataColumn
        ''' <summary>
        ''' F55_AltreVarDimTOT closes the main F55 run, like F31_AltreVarAumTOT does for F31. F55
        ''' pairs 86, 88, 89 and 91 are still declared after F140.
        ''' </summary>
        Private dcF55_AltreVarDimTOT As DataColumn


        ''' <summary>
        ''' F56_VarDimTOT relates to F55 the way F32_VarAumTOT relates to F31; only the naming ties
        ''' them together in this class.
        ''' </summary>
        Private dcF56_VarDimTOT As DataColumn

        Private dcF57_SommaAlg As DataColumn

        ''' <summary>
        ''' F58 follows the _c1 to _c3 plus _TOT shape. F59 below has the same shape with only _c1
        ''' and _c2.
        ''' </summary>
        Private dcF58_ReddPart_c1 As DataColumn
        Private dcF58_ReddPart_c2 As DataColumn
        Private dcF58_ReddPart_c3 As DataColumn
        Private dcF58_ReddPart_TOT As DataColumn
        Private dcF59_PerdPart_c1 As DataColumn
        Private dcF59_PerdPart_c2 As DataColumn
        Private dcF59_PerdPart_TOT As DataColumn

        ''' <summary>
        ''' F60 pairs an unsuffixed field with a _c2 field, and F61 has only _c2. A _c2 suffix here
        ''' does not imply a _c1 sibling.
        ''' </summary>
        Private dcF60_PerditeNoComp As DataColumn
        Private dcF60_ReddLordo_c2 As DataColumn

        Private dcF61_ErogLib_c2 As DataColumn

        Private dcF63_Reddito As DataColumn

        Private dcF65_AgevACE As DataColumn

        ''' <summary>
        ''' F66 and F67 each run _c1 to _c3 with no TOT field, unlike F58.
        ''' </summary>
        Private dcF66_ReddTrust_c1 As DataColumn
        Private dcF66_ReddTrust_c2 As DataColumn
        Private dcF66_ReddTrust_c3 As DataColumn

        Private dcF67_PerdPrecTrust_c1 As DataColumn
        Private dcF67_PerdPrecTrust_c2 As DataColumn
        Private dcF67_PerdPrecTrust_c3 As DataColumn

        ''' <summary>
        ''' F68_Situazione leads the group. The eight AV_ fields after it all end in C1, and no C2
        ''' counterparts are declared.
        ''' </summary>
        Private dcF68_Situazione As DataColumn
        Private dcF68_AV_CreFondC1 As DataColumn
        Private dcF68_AV_CreEsteroC1 As DataColumn
        Private dcF68_AV_CreAltriC1 As DataColumn
        Private dcF68_AV_RitC1 As DataColumn
        Private dcF68_AV_EccTrasC1 As DataColumn
        Private dcF68_AV_AccTrasC1 As DataColumn
        Private dcF68_AV_ImpEstereC1 As DataColumn
        Private dcF68_AV_ImpSostC1 As DataColumn

        ''' <summary>
        ''' F70 and F73 use upper-case C1 and C2 and F72 has only C2, so the upper-case C form is
        ''' the norm in this stretch.
        ''' </summary>
        Private dcF70_ProventiC1 As DataColumn
        Private dcF70_ProventiC2 As DataColumn

        Private dcF71_PlusvPatr As DataColumn

        Private dcF72_PerdScomC2 As DataColumn

        Private dcF73_ReddImpC1 As DataColumn
        Private dcF73_ReddImpC2 As DataColumn

        ''' <summary>
        ''' dcF96 and dcF97 carry only the group number. The same bare form is used by dcF99,
        ''' dcF100, dcF101, dcF102, dcF103, dcF104, dcF105 and dcF121.
        ''' </summary>
        Private dcF96 As DataColumn
        Private dcF97 As DataColumn

        ''' <summary>
        ''' F98 has four _cN fields and no closing field.
        ''' </summary>
        Private dcF98_c1 As DataColumn
        Private dcF98_c2 As DataColumn
        Private dcF98_c3 As DataColumn
        Private dcF98_c4 As DataColumn

        ''' <summary>
        ''' F99 holds four Cod/Imp pairs lettered A to D, then dcF99. F100, F102 and F103 repeat
        ''' this nine-field layout exactly, so each lettered name in one group has a same-lettered
        ''' name in each of the others.
        ''' </summary>
        Private dcF99CodA As DataColumn
        Private dcF99ImpA As DataColumn
        Private dcF99CodB As DataColumn
        Private dcF99ImpB As DataColumn
        Private dcF99CodC As DataColumn
        Private dcF99ImpC As DataColumn
        Private dcF99CodD As DataColumn
        Private dcF99ImpD As DataColumn
        Private dcF99 As DataColumn

        Private dcF100CodA As DataColumn
        Private dcF100ImpA As DataColumn
        Private dcF100CodB As DataColumn
        Private dcF100ImpB As DataColumn
        Private dcF100CodC As DataColumn
        Private dcF100ImpC As DataColumn
        Private dcF100CodD As DataColumn
        Private dcF100ImpD As DataColumn
        Private dcF100 As DataColumn

        Private dcF101 As DataColumn

        Private dcF102CodA As DataColumn
        Private dcF102ImpA As DataColumn
        Private dcF102CodB As DataColumn
        Private dcF102ImpB As DataColumn
        Private dcF102CodC As DataColumn
        Private dcF102ImpC As DataColumn
        Private dcF102CodD As DataColumn
        Private dcF102ImpD As DataColumn
        Private dcF102 As DataColumn

        Private dcF103CodA As DataColumn
        Private dcF103ImpA As DataColumn
        Private dcF103CodB As DataColumn
        Private dcF103ImpB As DataColumn
        Private dcF103CodC As DataColumn
        Private dcF103ImpC As DataColumn
        Private dcF103CodD As DataColumn
        Private dcF103ImpD As DataColumn
        Private dcF103 As DataColumn

        Private dcF104 As DataColumn
        Private dcF105 As DataColumn

        ''' <summary>
        ''' F118 starts with _c1_Tot and _c2_Tot, placing a mixed-case Tot after the position
        ''' suffix, and then continues with plain _c3 to _c6.
        ''' </summary>
        Private dcF118_c1_Tot As DataColumn
        Private dcF118_c2_Tot As DataColumn
        Private dcF118_c3 As DataColumn
        Private dcF118_c4 As DataColumn
        Private dcF118_c5 As DataColumn
        Private dcF118_c6 As DataColumn

        ''' <summary>
        ''' F119 and F120 each run _c1 to _c7 with identical suffixes and no TOT field.
        ''' </summary>
        Private dcF119_c1 As DataColumn
        Private dcF119_c2 As DataColumn
        Private dcF119_c3 As DataColumn
        Private dcF119_c4 As DataColumn
        Private dcF119_c5 As DataColumn
        Private dcF119_c6 As DataColumn
        Private dcF119_c7 As DataColumn

        Private dcF120_c1 As DataColumn
        Private dcF120_c2 As DataColumn
        Private dcF120_c3 As DataColumn
        Private dcF120_c4 As DataColumn
        Private dcF120_c5 As DataColumn
        Private dcF120_c6 As DataColumn
        Private dcF120_c7 As DataColumn

        ''' <summary>
        ''' These are two parallel triples: NoTras, Tras and F121, then the same three names with
        ''' Att appended. A change to one triple has bridator counterpart in the other.
        ''' </summary>
        Private dcF121_NoTras As DataColumn
        Private dcF121_Tras As DataColumn
        Private dcF121 As DataColumn
        Private dcF121_NoTrasAtt As DataColumn
        Private dcF121_TrasAtt As DataColumn
        Private dcF121Att As DataColumn

        ''' <summary>
        ''' The four F122 fields have distinct stems and no suffix numbering.
        ''' </summary>
        Private dcF122_ROLRes As DataColumn
        Private dcF122_IntPass As DataColumn
        Private dcF122_IntPassDed As DataColumn
        Private dcF122_Ecc As DataColumn

        ''' <summary>
        ''' F123 fields end in _1 and F124 fields end in _2, with the same four stems in the same
        ''' order.
        ''' </summary>
        Private dcF123_Interpello_1 As DataColumn
        Private dcF123_CompDedotti_1 As DataColumn
        Private dcF123_CredInAzioni_1 As DataColumn
        Private dcF123_CredInStrum_1 As DataColumn

        Private dcF124_Interpello_2 As DataColumn
        Private dcF124_CompDedotti_2 As DataColumn
        Private dcF124_CredInAzioni_2 As DataColumn
        Private dcF124_CredInStrum_2 As DataColumn

        ''' <summary>
        ''' F130 mixes Cod fields, five Periodo fields and PerdNetta fields. F130_CodFis is declared
        ''' last, after a blank line, apart from the other Cod fields.
        ''' </summary>
        Private dcF130_Art167 As DataColumn
        Private dcF130_CodIdEst As DataColumn
        Private dcF130_CodEst As DataColumn
        ''' <summary>
        ''' The Periodo fields are declared from 5 down to 1. Field order has no effect on a
        ''' DataTable, whose column order comes from the order columns are added to its Columns
        ''' collection.
        ''' </summary>
        Private dcF130_Periodo5 As DataColumn
        Private dcF130_Periodo4 As DataColumn
        Private dcF130_Periodo3 As DataColumn
        Private dcF130_Periodo2 As DataColumn
        Private dcF130_Periodo1 As DataColumn

        ''' <summary>
        ''' PerdNetta, PerdNettaRic and ReddImp form one block, and PerdNettaRes and PerdNettaResTr
        ''' form the next, so fields sharing the PerdNetta prefix are not all adjacent.
        ''' </summary>
        Private dcF130_PerdNetta As DataColumn
        Private dcF130_PerdNettaRic As DataColumn
        Private dcF130_ReddImp As DataColumn

        Private dcF130_PerdNettaRes As DataColumn
        Private dcF130_PerdNettaResTr As DataColumn

        Private dcF130_CodFis As DataColumn

        ''' <summary>
        ''' F140 holds eight Anno/Valore pairs numbered 1 to 8. The blank lines after pairs 5 and 6
        ''' change nothing.
        ''' </summary>
        Private dcF140_Anno_1 As DataColumn
        Private dcF140_Valore_1 As DataColumn
        Private dcF140_Anno_2 As DataColumn
        Private dcF140_Valore_2 As DataColumn
        Private dcF140_Anno_3 As DataColumn
        Private dcF140_Valore_3 As DataColumn
        Private dcF140_Anno_4 As DataColumn
        Private dcF140_Valore_4 As DataColumn
        Private dcF140_Anno_5 As DataColumn
        Private dcF140_Valore_5 As DataColumn

        Private dcF140_Anno_6 As DataColumn
        Private dcF140_Valore_6 As DataColumn

        Private dcF140_Anno_7 As DataColumn
        Private dcF140_Valore_7 As DataColumn
        Private dcF140_Anno_8 As DataColumn
        Private dcF140_Valore_8 As DataColumn


        'ALLINEAZIONE AL C/G 
        Private dcF31_VarAumCod69 As DataColumn
        Private dcF31_VarAumVal69 As DataColumn

        ''' <summary>
        ''' F55 pairs 86, 88 and 89, and 91 below, sit here after F140, away from the main F55 run.
        ''' They keep its Cod-then-Val order.
        ''' </summary>
        Private dcF55_VarDimCod86 As DataColumn
        Private dcF55_VarDimVal86 As DataColumn

        Private dcF55_VarDimCod88 As DataColumn
        Private dcF55_VarDimVal88 As DataColumn

        Private dcF55_VarDimCod89 As DataColumn
        Private dcF55_VarDimVal89 As DataColumn

        '26/01/2015
        Private dcSys_Identity As DataColumn
        ''' <summary>
        ''' dcSys_ProcessId and dcSys_UserNumber join dcSys_Identity as the only Sys_ fields. They
        ''' are declared between later F55 and F31 pairs rather than grouped with the keys at the
        ''' top.
        ''' </summary>
        Private dcSys_ProcessId As DataColumn
        Private dcSys_UserNumber As DataColumn

        ''' <summary>
        ''' F31 pairs 70 and 71, like pair 69 above, are declared outside the main F31 run that
        ''' closes with F31_AltreVarAumTOT.
        ''' </summary>
        Private dcF31_VarAumCod70 As DataColumn
        Private dcF31_VarAumVal70 As DataColumn

        Private dcF31_VarAumCod71 As DataColumn
        Private dcF31_VarAumVal71 As DataColumn

        ' 05/02/2015 NUOVE 
        Private dcF55_VarDimCod91 As DataColumn
        ''' <summary>
        ''' With pair 91, F55 pairs are declared in three places: the main run ending at
        ''' F55_AltreVarDimTOT, the block after F140, and here at the end of the class.
        ''' </summary>
        Private dcF55_VarDimVal91 As DataColumn

        'NUOVE NUOVE


    End Class

End Class
