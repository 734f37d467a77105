' Declares, within the Partial dsAnagrafica760 data set class, the Partial nested table class
' _760_088DataTable, which inherits DataTableBase and keeps one private DataColumn reference per
' column, several hundred in all. The references fall into naming families that recur in base,
' _CNM, _IRAP or _Irap, Rich/Comp and _F forms. Being Private, the fields are state shared by
' every Partial declaration of _760_088DataTable. Each reference is Nothing until code assigns it,
' so any read must come after that assignment. DebuggerStepThrough makes the debugger step over
' the class's code, and the Implements clause means the class must provide
' IEnumerable.GetEnumerator across its Partial declarations.
Imports System
Imports System.Data
Imports System.Diagnostics
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsAnagrafica760
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    <DebuggerStepThrough()>
    Partial Public Class _760_088DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Every field here is a reference to a DataColumn, not a column. Declaring one adds
        ''' nothing to the table's Columns collection, and the reference stays Nothing until
        ''' assigned. Column order in a DataTable follows the order in which columns are added, not
        ''' the order of these declarations, so regrouping fields changes no layout. VB identifiers
        ''' are case-insensitive, so dcFLAG and any new dcFlag would clash at compile time.
        ''' </summary>
        Private dcFLAG As DataColumn
        ''' <summary>
        ''' DatVar and OraVar form a table-wide pair. The same DatVarX and OraVarX pattern recurs
        ''' further down for separate areas, so a text search for DatVar matches all of them and not
        ''' only this pair.
        ''' </summary>
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcTipoStampa As DataColumn
        Private dcDisplaySt As DataColumn
        Private dcPronSta As DataColumn
        Private dcCompRedditi As DataColumn
        Private dcCompVO As DataColumn
        Private dcISA As DataColumn
        Private dcCompTrust As DataColumn
        ''' <summary>
        ''' RettPrimaPres and IntErroriCont follow the base, IRAP and CNM split seen across the
        ''' table, but unevenly. RettPrimaPres has only an IRAP twin, while IntErroriCont has both
        ''' an _IRAP and a _CNM twin.
        ''' </summary>
        Private dcRettPrimaPres As DataColumn
        Private dcRettPrimaPresIRAP As DataColumn
        Private dcIntErroriCont As DataColumn
        Private dcIntErroriContIRAP As DataColumn
        Private dcIntErroriContCNM As DataColumn
        Private dcBarISARH As DataColumn
        Private dcNoStudiFComp As DataColumn
        Private dcNoStudiGComp As DataColumn
        Private dcTipoSocCons As DataColumn
        Private dcConsolNaz As DataColumn
        Private dcConsolMond As DataColumn
        Private dcTipoSocTrasp As DataColumn
        Private dcMessaggi As DataColumn
        Private dcEseguiMes As DataColumn
        Private dcGestF24 As DataColumn
        Private dcBlackOut As DataColumn
        Private dcDaCalcolare As DataColumn
        Private dcRicalcola760 As DataColumn
        ''' <summary>
        ''' Forzatura has four variants with three suffix styles: CNM joined with no underscore, and
        ''' S_Irap and E_Irap with an underscore and mixed case. A search by suffix has to cover
        ''' each spelling exactly as written.
        ''' </summary>
        Private dcForzatura As DataColumn
        Private dcForzaturaCNM As DataColumn
        Private dcForzaturaS_Irap As DataColumn
        Private dcForzaturaE_Irap As DataColumn
        ''' <summary>
        ''' The S_Rich fields, down to S_RichSocNoOp, pair with the S_Comp block below by trailing
        ''' suffix, not by position. S_RichS sits right after S_RichF, while S_CompS sits near the
        ''' end of its block. S_Comp contains every S_Rich suffix and adds OS and EC, which have no
        ''' S_Rich twin. The IntCorr members of both families are declared apart, next to
        ''' StatoMessaggiINTCORR.
        ''' </summary>
        Private dcS_RichIC As DataColumn
        Private dcS_RichF As DataColumn
        Private dcS_RichS As DataColumn
        Private dcS_RichA As DataColumn
        Private dcS_RichB As DataColumn
        Private dcS_RichH As DataColumn
        Private dcS_RichL As DataColumn
        Private dcS_RichT As DataColumn
        Private dcS_RichTR As DataColumn
        Private dcS_RichI As DataColumn
        Private dcS_RichI_2 As DataColumn
        Private dcS_RichK As DataColumn
        Private dcS_RichM As DataColumn
        Private dcS_RichN As DataColumn
        Private dcS_RichPN As DataColumn
        Private dcS_RichX As DataColumn
        Private dcS_RichO As DataColumn
        Private dcS_RichO_2 As DataColumn
        Private dcS_RichQ As DataColumn
        Private dcS_RichU As DataColumn
        Private dcS_RichComp As DataColumn
        Private dcS_RichV As DataColumn
        Private dcS_RichV_2 As DataColumn
        Private dcS_RichZ As DataColumn
        Private dcS_RichAC As DataColumn
        Private dcS_RichFC As DataColumn
        Private dcS_RichTN As DataColumn
        Private dcS_RichGN As DataColumn
        Private dcS_RichGC As DataColumn
        Private dcS_RichRJ As DataColumn
        Private dcS_RichCE As DataColumn
        Private dcS_RichNI As DataColumn
        Private dcS_RichOP As DataColumn
        Private dcS_RichVO As DataColumn
        Private dcS_RichDI As DataColumn
        Private dcS_RichAcconti As DataColumn
        Private dcS_RichDirCam As DataColumn
        Private dcS_RichSocNoOp As DataColumn
        ''' <summary>
        ''' The S_Comp block holds 40 fields against 38 in S_Rich. Its suffix Comp matches
        ''' S_RichComp, which gives the doubled name S_CompComp. When a suffix is added to S_Rich,
        ''' look here for the matching S_Comp entry and also in the S_Comp _F block further down.
        ''' </summary>
        Private dcS_CompIC As DataColumn
        Private dcS_CompF As DataColumn
        Private dcS_CompA As DataColumn
        Private dcS_CompB As DataColumn
        Private dcS_CompH As DataColumn
        Private dcS_CompL As DataColumn
        Private dcS_CompT As DataColumn
        Private dcS_CompTR As DataColumn
        Private dcS_CompI As DataColumn
        Private dcS_CompI_2 As DataColumn
        Private dcS_CompK As DataColumn
        Private dcS_CompM As DataColumn
        Private dcS_CompN As DataColumn
        Private dcS_CompPN As DataColumn
        Private dcS_CompX As DataColumn
        Private dcS_CompO As DataColumn
        Private dcS_CompO_2 As DataColumn
        Private dcS_CompQ As DataColumn
        Private dcS_CompU As DataColumn
        Private dcS_CompV As DataColumn
        Private dcS_CompV_2 As DataColumn
        Private dcS_CompZ As DataColumn
        Private dcS_CompAC As DataColumn
        Private dcS_CompFC As DataColumn
        Private dcS_CompTN As DataColumn
        Private dcS_CompGN As DataColumn
        Private dcS_CompGC As DataColumn
        Private dcS_CompRJ As DataColumn
        Private dcS_CompCE As DataColumn
        Private dcS_CompNI As DataColumn
        Private dcS_CompOS As DataColumn
        Private dcS_CompS As DataColumn
        Private dcS_CompOP As DataColumn
        Private dcS_CompVO As DataColumn
        Private dcS_CompDI As DataColumn
        Private dcS_CompAcconti As DataColumn
        Private dcS_CompComp As DataColumn
        Private dcS_CompEC As DataColumn
        Private dcS_CompDirCam As DataColumn
        Private dcS_CompSocNoOp As DataColumn
        ''' <summary>
        ''' E_Rich has 34 fields and E_Comp has 37. E_Comp repeats every E_Rich suffix and adds S,
        ''' IKFunz and EC. The E_ suffix set differs from the S_ set: it has C, D, E, G, W and
        ''' ProOneri, and lacks I_2, O_2, V, V_2 and others. A suffix added to one family does not
        ''' imply a twin in the other.
        ''' </summary>
        Private dcE_RichIE As DataColumn
        Private dcE_RichA As DataColumn
        Private dcE_RichB As DataColumn
        Private dcE_RichC As DataColumn
        Private dcE_RichD As DataColumn
        Private dcE_RichE As DataColumn
        Private dcE_RichF As DataColumn
        Private dcE_RichG As DataColumn
        Private dcE_RichTR As DataColumn
        Private dcE_RichOP As DataColumn
        Private dcE_RichH As DataColumn
        Private dcE_RichI As DataColumn
        Private dcE_RichK As DataColumn
        Private dcE_RichL As DataColumn
        Private dcE_RichM As DataColumn
        Private dcE_RichN As DataColumn
        Private dcE_RichPN As DataColumn
        Private dcE_RichX As DataColumn
        Private dcE_RichO As DataColumn
        Private dcE_RichQ As DataColumn
        Private dcE_RichZ As DataColumn
        Private dcE_RichProOneri As DataColumn
        Private dcE_RichT As DataColumn
        Private dcE_RichU As DataColumn
        Private dcE_RichW As DataColumn
        Private dcE_RichAC As DataColumn
        Private dcE_RichFC As DataColumn
        Private dcE_RichCE As DataColumn
        Private dcE_RichComp As DataColumn
        Private dcE_RichVO As DataColumn
        Private dcE_RichDI As DataColumn
        Private dcE_RichAcconti As DataColumn
        Private dcE_RichDirCam As DataColumn
        Private dcE_RichSocNoOp As DataColumn
        Private dcE_CompIE As DataColumn
        Private dcE_CompA As DataColumn
        Private dcE_CompB As DataColumn
        Private dcE_CompC As DataColumn
        Private dcE_CompD As DataColumn
        Private dcE_CompE As DataColumn
        Private dcE_CompF As DataColumn
        Private dcE_CompG As DataColumn
        Private dcE_CompTR As DataColumn
        Private dcE_CompOP As DataColumn
        Private dcE_CompH As DataColumn
        Private dcE_CompI As DataColumn
        Private dcE_CompK As DataColumn
        Private dcE_CompL As DataColumn
        Private dcE_CompM As DataColumn
        Private dcE_CompN As DataColumn
        Private dcE_CompPN As DataColumn
        Private dcE_CompX As DataColumn
        Private dcE_CompO As DataColumn
        Private dcE_CompQ As DataColumn
        Private dcE_CompZ As DataColumn
        Private dcE_CompProOneri As DataColumn
        Private dcE_CompT As DataColumn
        Private dcE_CompU As DataColumn
        Private dcE_CompW As DataColumn
        Private dcE_CompAC As DataColumn
        Private dcE_CompFC As DataColumn
        Private dcE_CompCE As DataColumn
        Private dcE_CompComp As DataColumn
        Private dcE_CompS As DataColumn
        Private dcE_CompIKFunz As DataColumn
        Private dcE_CompVO As DataColumn
        Private dcE_CompDI As DataColumn
        Private dcE_CompAcconti As DataColumn
        Private dcE_CompEC As DataColumn
        Private dcE_CompDirCam As DataColumn
        Private dcE_CompSocNoOp As DataColumn
        ''' <summary>
        ''' The M_Rich and M_Comp blocks hold the same fourteen suffixes in the same order: NF, NX,
        ''' NR, NE, NC, MF, MX, MR, ME, MC, CC, CN, CK, CS. A position in one block lines up with
        ''' the same position in the other, and keeping that symmetry means editing both blocks
        ''' together.
        ''' </summary>
        Private dcM_RichNF As DataColumn
        Private dcM_RichNX As DataColumn
        Private dcM_RichNR As DataColumn
        Private dcM_RichNE As DataColumn
        Private dcM_RichNC As DataColumn
        Private dcM_RichMF As DataColumn
        Private dcM_RichMX As DataColumn
        Private dcM_RichMR As DataColumn
        Private dcM_RichME As DataColumn
        Private dcM_RichMC As DataColumn
        Private dcM_RichCC As DataColumn
        Private dcM_RichCN As DataColumn
        Private dcM_RichCK As DataColumn
        Private dcM_RichCS As DataColumn
        Private dcM_CompNF As DataColumn
        Private dcM_CompNX As DataColumn
        Private dcM_CompNR As DataColumn
        Private dcM_CompNE As DataColumn
        Private dcM_CompNC As DataColumn
        Private dcM_CompMF As DataColumn
        Private dcM_CompMX As DataColumn
        Private dcM_CompMR As DataColumn
        Private dcM_CompME As DataColumn
        Private dcM_CompMC As DataColumn
        Private dcM_CompCC As DataColumn
        Private dcM_CompCN As DataColumn
        Private dcM_CompCK As DataColumn
        Private dcM_CompCS As DataColumn
        ''' <summary>
        ''' NumAmm stands alone between the M_Comp block and the _F blocks and belongs to neither
        ''' naming family.
        ''' </summary>
        Private dcNumAmm As DataColumn
        ''' <summary>
        ''' The S_Comp _F block has 32 fields in an order of its own, so pair its fields with the
        ''' plain S_Comp ones by name. S_CompJ_F, S_CompIR_F and S_CompIS_F have no plain S_CompJ,
        ''' S_CompIR or S_CompIS field in this class. Several plain suffixes, such as I_2, O_2, V_2,
        ''' AC, RJ, OS, EC, Acconti and DirCam, have no _F form.
        ''' </summary>
        Private dcS_CompF_F As DataColumn
        Private dcS_CompA_F As DataColumn
        Private dcS_CompB_F As DataColumn
        Private dcS_CompH_F As DataColumn
        Private dcS_CompL_F As DataColumn
        Private dcS_CompT_F As DataColumn
        Private dcS_CompI_F As DataColumn
        Private dcS_CompK_F As DataColumn
        Private dcS_CompM_F As DataColumn
        Private dcS_CompN_F As DataColumn
        Private dcS_CompO_F As DataColumn
        Private dcS_CompQ_F As DataColumn
        Private dcS_CompS_F As DataColumn
        Private dcS_CompJ_F As DataColumn
        Private dcS_CompU_F As DataColumn
        Private dcS_CompV_F As DataColumn
        Private dcS_CompX_F As DataColumn
        Private dcS_CompZ_F As DataColumn
        Private dcS_CompCE_F As DataColumn
        Private dcS_CompFC_F As DataColumn
        Private dcS_CompDI_F As DataColumn
        Private dcS_CompVO_F As DataColumn
        Private dcS_CompTR_F As DataColumn
        Private dcS_CompTN_F As DataColumn
        Private dcS_CompGN_F As DataColumn
        Private dcS_CompGC_F As DataColumn
        Private dcS_CompOP_F As DataColumn
        Private dcS_CompPN_F As DataColumn
        Private dcS_CompNI_F As DataColumn
        Private dcS_CompIC_F As DataColumn
        Private dcS_CompIR_F As DataColumn
        Private dcS_CompIS_F As DataColumn
        ''' <summary>
        ''' The E_Comp _F block has 35 fields. E_CompIK_Funz_F is spelled with underscores, while
        ''' its nearest plain name is E_CompIKFunz, so a search for one spelling misses the other.
        ''' IK_F, IR_F, IS_F and the Amm and Funz variants exist only in _F form. Plain suffixes
        ''' such as ProOneri, W, AC, EC, Acconti and DirCam have no _F form.
        ''' </summary>
        Private dcE_CompA_F As DataColumn
        Private dcE_CompB_F As DataColumn
        Private dcE_CompC_F As DataColumn
        Private dcE_CompD_F As DataColumn
        Private dcE_CompE_F As DataColumn
        Private dcE_CompF_F As DataColumn
        Private dcE_CompG_F As DataColumn
        Private dcE_CompH_F As DataColumn
        Private dcE_CompI_F As DataColumn
        Private dcE_CompK_F As DataColumn
        Private dcE_CompL_F As DataColumn
        Private dcE_CompM_F As DataColumn
        Private dcE_CompN_F As DataColumn
        Private dcE_CompO_F As DataColumn
        Private dcE_CompQ_F As DataColumn
        Private dcE_CompS_F As DataColumn
        Private dcE_CompT_F As DataColumn
        Private dcE_CompU_F As DataColumn
        Private dcE_CompX_F As DataColumn
        Private dcE_CompZ_F As DataColumn
        Private dcE_CompFC_F As DataColumn
        Private dcE_CompDI_F As DataColumn
        Private dcE_CompVO_F As DataColumn
        Private dcE_CompTR_F As DataColumn
        Private dcE_CompOP_F As DataColumn
        Private dcE_CompCE_F As DataColumn
        Private dcE_CompPN_F As DataColumn
        Private dcE_CompIE_F As DataColumn
        Private dcE_CompIK_F As DataColumn
        Private dcE_CompIR_F As DataColumn
        Private dcE_CompIS_F As DataColumn
        Private dcE_CompIK_Funz_F As DataColumn
        Private dcE_CompIR_Amm_F As DataColumn
        Private dcE_CompIS_Amm_F As DataColumn
        Private dcE_CompIR_Funz_F As DataColumn
        ''' <summary>
        ''' The M_Comp _F block has 15 fields, in an order unlike the M_Comp block. M_CompNI_F is
        ''' the one entry here with no plain M_CompNI or M_RichNI field.
        ''' </summary>
        Private dcM_CompNF_F As DataColumn
        Private dcM_CompNR_F As DataColumn
        Private dcM_CompNX_F As DataColumn
        Private dcM_CompMF_F As DataColumn
        Private dcM_CompMR_F As DataColumn
        Private dcM_CompMX_F As DataColumn
        Private dcM_CompCN_F As DataColumn
        Private dcM_CompCS_F As DataColumn
        Private dcM_CompNE_F As DataColumn
        Private dcM_CompNC_F As DataColumn
        Private dcM_CompCC_F As DataColumn
        Private dcM_CompCK_F As DataColumn
        Private dcM_CompME_F As DataColumn
        Private dcM_CompMC_F As DataColumn
        Private dcM_CompNI_F As DataColumn
        Private dcNumIntSTS As DataColumn
        ''' <summary>
        ''' This is the base delivery and filing group. The _CNM and _IRAP groups below repeat
        ''' most of it, so a column added here usually needs bridator CNM and IRAP twins.
        ''' </summary>
        Private dcBarAttest As DataColumn
        ''' <summary>
        ''' BarAttestIRAP belongs to this base group rather than to the _IRAP group below. Neither
        ''' the _IRAP nor the _CNM group declares a BarAttest field.
        ''' </summary>
        Private dcBarAttestIRAP As DataColumn
        ''' <summary>
        ''' The base group orders its four notice fields InvioAvviso, InvioAltreCom, RicezAvviso,
        ''' RicezAltreCom. The _CNM and _IRAP groups order them InvioAvviso, RicezAvviso,
        ''' InvioAltreCom, RicezAltreCom. Field order does not affect the table, so this matters
        ''' only when comparing the groups line by line.
        ''' </summary>
        Private dcInvioAvviso As DataColumn
        Private dcInvioAltreCom As DataColumn
        Private dcRicezAvviso As DataColumn
        Private dcRicezAltreCom As DataColumn
        Private dcVistoConf As DataColumn
        ''' <summary>
        ''' CerTrib, ScritCont, DicErrRedditi, DicErrStudi, both AssStudi fields and
        ''' PresenzaSuperBonus have no _CNM or _IRAP twin anywhere in this class. VistoConf,
        ''' Presenta, DatConsegna and both NumProtTel fields do have twins.
        ''' </summary>
        Private dcCerTrib As DataColumn
        Private dcScritCont As DataColumn
        Private dcPresenta As DataColumn
        Private dcDatConsegna As DataColumn
        Private dcNumProtTel1 As DataColumn
        Private dcNumProtTel2 As DataColumn
        Private dcDicErrRedditi As DataColumn
        Private dcDicErrStudi As DataColumn
        Private dcAnnotazioni As DataColumn
        Private dcAssStudiRFComp As DataColumn
        Private dcAssStudiRGComp As DataColumn
        Private dcPresenzaSuperBonus As DataColumn
        ''' <summary>
        ''' The CNM group keeps bridator own Annotazioni_CNM and Scartata_CNM. The base group has no
        ''' Scartata column.
        ''' </summary>
        Private dcInvioAvviso_CNM As DataColumn
        Private dcRicezAvviso_CNM As DataColumn
        Private dcInvioAltreCom_CNM As DataColumn
        Private dcRicezAltreCom_CNM As DataColumn
        Private dcVistoConf_CNM As DataColumn
        Private dcPresenta_CNM As DataColumn
        Private dcDatConsegna_CNM As DataColumn
        Private dcNumProtTel1_CNM As DataColumn
        Private dcNumProtTel2_CNM As DataColumn
        Private dcScartata_CNM As DataColumn
        Private dcAnnotazioni_CNM As DataColumn
        ''' <summary>
        ''' The _IRAP group repeats the first ten _CNM fields in the same order, Scartata_IRAP
        ''' included, but has no Annotazioni_IRAP. The CNM and IRAP groups are therefore not exact
        ''' copies.
        ''' </summary>
        Private dcInvioAvviso_IRAP As DataColumn
        Private dcRicezAvviso_IRAP As DataColumn
        Private dcInvioAltreCom_IRAP As DataColumn
        Private dcRicezAltreCom_IRAP As DataColumn
        Private dcVistoConf_IRAP As DataColumn
        Private dcPresenta_IRAP As DataColumn
        Private dcDatConsegna_IRAP As DataColumn
        Private dcNumProtTel1_IRAP As DataColumn
        Private dcNumProtTel2_IRAP As DataColumn
        Private dcScartata_IRAP As DataColumn
        Private dcTrasfDaF24Avvenuto As DataColumn
        ''' <summary>
        ''' SitPart comes in base, _Irap and _CNM forms. Note the mixed-case _Irap here against
        ''' _IRAP elsewhere. Because VB names are case-insensitive, adding a dcSitPart_IRAP would
        ''' clash with this field rather than create a new one.
        ''' </summary>
        Private dcSitPart As DataColumn
        Private dcSitPart_Irap As DataColumn
        Private dcSitPart_CNM As DataColumn
        ''' <summary>
        ''' From here through ChkLst_FornCNMUnNec there are 32 consecutive triples, each a Yes, No
        ''' and UnNec field on one stem. Declaring them sets no rule between the three columns of a
        ''' triple. A new triple needs all three fields to keep the pattern that later code and
        ''' searches can rely on.
        ''' </summary>
        Private dcChkLst_ConvYes As DataColumn
        Private dcChkLst_ConvNo As DataColumn
        Private dcChkLst_ConvUnNec As DataColumn
        Private dcChkLst_AnagYes As DataColumn
        Private dcChkLst_AnagNo As DataColumn
        Private dcChkLst_AnagUnNec As DataColumn
        Private dcChkLst_RappYes As DataColumn
        Private dcChkLst_RappNo As DataColumn
        Private dcChkLst_RappUnNec As DataColumn
        Private dcChkLst_IncYes As DataColumn
        Private dcChkLst_IncNo As DataColumn
        Private dcChkLst_IncUnNec As DataColumn
        Private dcChkLst_AmmYes As DataColumn
        Private dcChkLst_AmmNo As DataColumn
        Private dcChkLst_AmmUnNec As DataColumn
        Private dcChkLst_PartYes As DataColumn
        Private dcChkLst_PartNo As DataColumn
        Private dcChkLst_PartUnNec As DataColumn
        Private dcChkLst_TraDaF24Yes As DataColumn
        Private dcChkLst_TraDaF24No As DataColumn
        Private dcChkLst_TraDaF24UnNec As DataColumn
        Private dcChkLst_QuaVarYes As DataColumn
        Private dcChkLst_QuaVarNo As DataColumn
        Private dcChkLst_QuaVarUnNec As DataColumn
        Private dcChkLst_GetImmoYes As DataColumn
        Private dcChkLst_GetImmoNo As DataColumn
        Private dcChkLst_GetImmoUnNec As DataColumn
        Private dcChkLst_TraIvaYes As DataColumn
        Private dcChkLst_TraIvaNo As DataColumn
        Private dcChkLst_TraIvaUnNec As DataColumn
        Private dcChkLst_TraImpYes As DataColumn
        Private dcChkLst_TraImpNo As DataColumn
        Private dcChkLst_TraImpUnNec As DataColumn
        Private dcChkLst_TraBilYes As DataColumn
        Private dcChkLst_TraBilNo As DataColumn
        Private dcChkLst_TraBilUnNec As DataColumn
        Private dcChkLst_TraContYes As DataColumn
        Private dcChkLst_TraContNo As DataColumn
        Private dcChkLst_TraContUnNec As DataColumn
        Private dcChkLst_PagheYes As DataColumn
        Private dcChkLst_PagheNo As DataColumn
        Private dcChkLst_PagheUnNec As DataColumn
        Private dcChkLst_TraInF24Yes As DataColumn
        Private dcChkLst_TraInF24No As DataColumn
        Private dcChkLst_TraInF24UnNec As DataColumn
        Private dcChkLst_ImpTelYes As DataColumn
        Private dcChkLst_ImpTelNo As DataColumn
        Private dcChkLst_ImpTelUnNec As DataColumn
        ''' <summary>
        ''' ImpTel_I joins its variant to the stem with an underscore, giving names such as
        ''' ChkLst_ImpTel_IYes. That style differs from the variants further down.
        ''' </summary>
        Private dcChkLst_ImpTel_IYes As DataColumn
        Private dcChkLst_ImpTel_INo As DataColumn
        Private dcChkLst_ImpTel_IUnNec As DataColumn
        Private dcChkLst_AbLasYes As DataColumn
        Private dcChkLst_AbLasNo As DataColumn
        Private dcChkLst_AbLasUnNec As DataColumn
        Private dcChkLst_LettYes As DataColumn
        Private dcChkLst_LettNo As DataColumn
        Private dcChkLst_LettUnNec As DataColumn
        Private dcChkLst_LettSalYes As DataColumn
        Private dcChkLst_LettSalNo As DataColumn
        Private dcChkLst_LettSalUnNec As DataColumn
        Private dcChkLst_LettAccYes As DataColumn
        Private dcChkLst_LettAccNo As DataColumn
        Private dcChkLst_LettAccUnNec As DataColumn
        Private dcChkLst_CompYes As DataColumn
        Private dcChkLst_CompNo As DataColumn
        Private dcChkLst_CompUnNec As DataColumn
        Private dcChkLst_AnomYes As DataColumn
        Private dcChkLst_AnomNo As DataColumn
        Private dcChkLst_AnomUnNec As DataColumn
        Private dcChkLst_DocYes As DataColumn
        Private dcChkLst_DocNo As DataColumn
        Private dcChkLst_DocUnNec As DataColumn
        Private dcChkLst_RFYes As DataColumn
        Private dcChkLst_RFNo As DataColumn
        Private dcChkLst_RFUnNec As DataColumn
        Private dcChkLst_ISAYes As DataColumn
        Private dcChkLst_ISANo As DataColumn
        Private dcChkLst_ISAUnNec As DataColumn
        Private dcChkLst_FornTempYes As DataColumn
        Private dcChkLst_FornTempNo As DataColumn
        Private dcChkLst_FornTempUnNec As DataColumn
        ''' <summary>
        ''' The FornTemp triple has variants named FTmp_IRP and FTmp_CNM, while the Forn triple's
        ''' variants are FornIRAP and FornCNM. The two sets use different stems and suffixes, so a
        ''' search on one spelling misses the others.
        ''' </summary>
        Private dcChkLst_FTmp_IRPYes As DataColumn
        Private dcChkLst_FTmp_IRPNo As DataColumn
        Private dcChkLst_FTmp_IRPUnNec As DataColumn
        Private dcChkLst_FTmp_CNMYes As DataColumn
        Private dcChkLst_FTmp_CNMNo As DataColumn
        Private dcChkLst_FTmp_CNMUnNec As DataColumn
        Private dcChkLst_FornYes As DataColumn
        Private dcChkLst_FornNo As DataColumn
        Private dcChkLst_FornUnNec As DataColumn
        Private dcChkLst_FornIRAPYes As DataColumn
        Private dcChkLst_FornIRAPNo As DataColumn
        Private dcChkLst_FornIRAPUnNec As DataColumn
        Private dcChkLst_FornCNMYes As DataColumn
        Private dcChkLst_FornCNMNo As DataColumn
        Private dcChkLst_FornCNMUnNec As DataColumn
        ''' <summary>
        ''' Altro01 through Altro10 are ten groups of four fields each: Cod, Dex, Yes and No. Unlike
        ''' the triples above, they have no UnNec field. Adding an eleventh group means declaring
        ''' all four names with the two-digit number.
        ''' </summary>
        Private dcChkLst_Altro01Cod As DataColumn
        Private dcChkLst_Altro01Dex As DataColumn
        Private dcChkLst_Altro01Yes As DataColumn
        Private dcChkLst_Altro01No As DataColumn
        Private dcChkLst_Altro02Cod As DataColumn
        Private dcChkLst_Altro02Dex As DataColumn
        Private dcChkLst_Altro02Yes As DataColumn
        Private dcChkLst_Altro02No As DataColumn
        Private dcChkLst_Altro03Cod As DataColumn
        Private dcChkLst_Altro03Dex As DataColumn
        Private dcChkLst_Altro03Yes As DataColumn
        Private dcChkLst_Altro03No As DataColumn
        Private dcChkLst_Altro04Cod As DataColumn
        Private dcChkLst_Altro04Dex As DataColumn
        Private dcChkLst_Altro04Yes As DataColumn
        Private dcChkLst_Altro04No As DataColumn
        Private dcChkLst_Altro05Cod As DataColumn
        Private dcChkLst_Altro05Dex As DataColumn
        Private dcChkLst_Altro05Yes As DataColumn
        Private dcChkLst_Altro05No As DataColumn
        Private dcChkLst_Altro06Cod As DataColumn
        Private dcChkLst_Altro06Dex As DataColumn
        Private dcChkLst_Altro06Yes As DataColumn
        Private dcChkLst_Altro06No As DataColumn
        Private dcChkLst_Altro07Cod As DataColumn
        Private dcChkLst_Altro07Dex As DataColumn
        Private dcChkLst_Altro07Yes As DataColumn
        Private dcChkLst_Altro07No As DataColumn
        Private dcChkLst_Altro08Cod As DataColumn
        Private dcChkLst_Altro08Dex As DataColumn
        Private dcChkLst_Altro08Yes As DataColumn
        Private dcChkLst_Altro08No As DataColumn
        Private dcChkLst_Altro09Cod As DataColumn
        Private dcChkLst_Altro09Dex As DataColumn
        Private dcChkLst_Altro09Yes As DataColumn
        Private dcChkLst_Altro09No As DataColumn
        Private dcChkLst_Altro10Cod As DataColumn
        Private dcChkLst_Altro10Dex As DataColumn
        Private dcChkLst_Altro10Yes As DataColumn
        Private dcChkLst_Altro10No As DataColumn
        Private dcProvConv As DataColumn
        ''' <summary>
        ''' From here to OraVarFTmp_CNM, each date field is followed by its time partner. Two naming
        ''' styles coexist, DatVarConv with OraVarConv and Var_DataF24 with Var_OraF24. Some stems
        ''' differ from similar checklist names, for example DatVarFornTmp beside ChkLst_FornTemp
        ''' and Var_DataContab beside ChkLst_TraCont, so pairs must be found by exact name.
        ''' </summary>
        Private dcDatVarConv As DataColumn
        Private dcOraVarConv As DataColumn
        Private dcDatVarOmn As DataColumn
        Private dcOraVarOmn As DataColumn
        Private dcDatVarPerd As DataColumn
        Private dcOraVarPerd As DataColumn
        ''' <summary>
        ''' NoTrasfDaF24 sits inside the run of date and time pairs but is not itself part of a
        ''' pair.
        ''' </summary>
        Private dcNoTrasfDaF24 As DataColumn
        Private dcVar_DataF24 As DataColumn
        Private dcVar_OraF24 As DataColumn
        Private dcDatVarTraIva As DataColumn
        Private dcOraVarTraIva As DataColumn
        Private dcVar_DataImp As DataColumn
        Private dcVar_OraImp As DataColumn
        Private dcVar_DataBil As DataColumn
        Private dcVar_OraBil As DataColumn
        Private dcVar_DataContab As DataColumn
        Private dcVar_OraContab As DataColumn
        Private dcDatVarPaghe As DataColumn
        Private dcOraVarPaghe As DataColumn
        Private dcDatVarFornTmp As DataColumn
        Private dcOraVarFornTmp As DataColumn
        Private dcDatVarFTmp_IRP As DataColumn
        Private dcOraVarFTmp_IRP As DataColumn
        Private dcDatVarFTmp_CNM As DataColumn
        Private dcOraVarFTmp_CNM As DataColumn
        Private dcProvenienza As DataColumn
        ''' <summary>
        ''' This is a Yes/No/UnNec triple with bridator own DatVarSoci and OraVarSoci pair. It is
        ''' declared apart from the other triples.
        ''' </summary>
        Private dcChkLst_TraSocYes As DataColumn
        Private dcChkLst_TraSocNo As DataColumn
        Private dcChkLst_TraSocUnNec As DataColumn
        Private dcDatVarSoci As DataColumn
        Private dcOraVarSoci As DataColumn
        Private dcPeriodoUtDal As DataColumn
        Private dcPeriodoUtAl As DataColumn
        ''' <summary>
        ''' ChkLst_TraImpCalc carries the ChkLst_ prefix but no Yes, No or UnNec ending. It is a
        ''' single field and not a fourth member of the ChkLst_TraImp triple, even though the two
        ''' share a stem.
        ''' </summary>
        Private dcChkLst_TraImpCalc As DataColumn
        Private dcNumE_TSezT50 As DataColumn
        Private dcNum_TerRF As DataColumn
        Private dcNum_FabRF As DataColumn
        Private dcStabOrg As DataColumn
        Private dcSocNoRes As DataColumn
        ''' <summary>
        ''' DicCompilata, Infedele and, further down, PresTardiva each have a mixed-case _Irap twin
        ''' and no _CNM twin.
        ''' </summary>
        Private dcDicCompilata As DataColumn
        Private dcDicCompilata_Irap As DataColumn
        Private dcInfedele As DataColumn
        Private dcInfedele_Irap As DataColumn
        Private dcCollegamentoStudi As DataColumn
        ''' <summary>
        ''' StatoMessaggi fields are spread over three places: these two, a large block further
        ''' down, and a third block after DatPresDich_IRAP. A search for the prefix finds them all,
        ''' but reading only one block gives an incomplete picture.
        ''' </summary>
        Private dcStatoMessaggiRedd As DataColumn
        Private dcStatoMessaggiIrap As DataColumn
        ''' <summary>
        ''' Twenty Yes and No pairs, with no UnNec member, run to ChkLst_VistoConNo and are followed
        ''' by DatChkLst_Redd. Thirteen of their stems reappear in the ChkLstI block below. UtileRF,
        ''' RettFiscF, RettFiscG, RitenSub, CreImpInd, PerdPreg and UtiPerPre appear only here.
        ''' </summary>
        Private dcChkLst_LibriContYes As DataColumn
        Private dcChkLst_LibriContNo As DataColumn
        Private dcChkLst_LibroGiorYes As DataColumn
        Private dcChkLst_LibroGiorNo As DataColumn
        Private dcChkLst_RegBeniYes As DataColumn
        Private dcChkLst_RegBeniNo As DataColumn
        Private dcChkLst_LibroInveYes As DataColumn
        Private dcChkLst_LibroInveNo As DataColumn
        Private dcChkLst_ScritContYes As DataColumn
        Private dcChkLst_ScritContNo As DataColumn
        Private dcChkLst_RegScrittYes As DataColumn
        Private dcChkLst_RegScrittNo As DataColumn
        Private dcChkLst_DepBilYes As DataColumn
        Private dcChkLst_DepBilNo As DataColumn
        Private dcChkLst_UtileRFYes As DataColumn
        Private dcChkLst_UtileRFNo As DataColumn
        Private dcChkLst_RettFiscFYes As DataColumn
        Private dcChkLst_RettFiscFNo As DataColumn
        Private dcChkLst_RettFiscGYes As DataColumn
        Private dcChkLst_RettFiscGNo As DataColumn
        Private dcChkLst_CredEmergYes As DataColumn
        Private dcChkLst_CredEmergNo As DataColumn
        Private dcChkLst_CompAnnoYes As DataColumn
        Private dcChkLst_CompAnnoNo As DataColumn
        Private dcChkLst_ConF24SalYes As DataColumn
        Private dcChkLst_ConF24SalNo As DataColumn
        Private dcChkLst_ConF24AccYes As DataColumn
        Private dcChkLst_ConF24AccNo As DataColumn
        Private dcChkLst_RitenSubYes As DataColumn
        Private dcChkLst_RitenSubNo As DataColumn
        Private dcChkLst_CreImpIndYes As DataColumn
        Private dcChkLst_CreImpIndNo As DataColumn
        Private dcChkLst_PerdPregYes As DataColumn
        Private dcChkLst_PerdPregNo As DataColumn
        Private dcChkLst_UtiPerPreYes As DataColumn
        Private dcChkLst_UtiPerPreNo As DataColumn
        Private dcChkLst_ContrPosYes As DataColumn
        Private dcChkLst_ContrPosNo As DataColumn
        Private dcChkLst_VistoConYes As DataColumn
        Private dcChkLst_VistoConNo As DataColumn
        Private dcDatChkLst_Redd As DataColumn
        ''' <summary>
        ''' The ChkLstI block holds sixteen Yes and No pairs followed by DatChkLst_Irap. It shares
        ''' thirteen stems with the ChkLst_ pairs above and adds BilIrap, DedIrap and RettFiscI. The
        ''' differing prefix, ChkLstI_ against ChkLst_, is all that separates same-stem names such
        ''' as ChkLstI_DepBilYes and ChkLst_DepBilYes.
        ''' </summary>
        Private dcChkLstI_LibriContYes As DataColumn
        Private dcChkLstI_LibriContNo As DataColumn
        Private dcChkLstI_LibroGiorYes As DataColumn
        Private dcChkLstI_LibroGiorNo As DataColumn
        Private dcChkLstI_RegBeniYes As DataColumn
        Private dcChkLstI_RegBeniNo As DataColumn
        Private dcChkLstI_LibroInveYes As DataColumn
        Private dcChkLstI_LibroInveNo As DataColumn
        Private dcChkLstI_ScritContYes As DataColumn
        Private dcChkLstI_ScritContNo As DataColumn
        Private dcChkLstI_RegScrittYes As DataColumn
        Private dcChkLstI_RegScrittNo As DataColumn
        Private dcChkLstI_DepBilYes As DataColumn
        Private dcChkLstI_DepBilNo As DataColumn
        Private dcChkLstI_BilIrapYes As DataColumn
        Private dcChkLstI_BilIrapNo As DataColumn
        Private dcChkLstI_DedIrapYes As DataColumn
        Private dcChkLstI_DedIrapNo As DataColumn
        Private dcChkLstI_RettFiscIYes As DataColumn
        Private dcChkLstI_RettFiscINo As DataColumn
        Private dcChkLstI_CredEmergYes As DataColumn
        Private dcChkLstI_CredEmergNo As DataColumn
        Private dcChkLstI_CompAnnoYes As DataColumn
        Private dcChkLstI_CompAnnoNo As DataColumn
        Private dcChkLstI_ConF24SalYes As DataColumn
        Private dcChkLstI_ConF24SalNo As DataColumn
        Private dcChkLstI_ConF24AccYes As DataColumn
        Private dcChkLstI_ConF24AccNo As DataColumn
        Private dcChkLstI_ContrPosYes As DataColumn
        Private dcChkLstI_ContrPosNo As DataColumn
        Private dcChkLstI_VistoConYes As DataColumn
        Private dcChkLstI_VistoConNo As DataColumn
        Private dcDatChkLst_Irap As DataColumn
        Private dcFromPCH4 As DataColumn
        Private dcArt13Bis As DataColumn
        Private dcPresTardiva As DataColumn
        Private dcPresTardiva_Irap As DataColumn
        ''' <summary>
        ''' This block of 48 StatoMessaggi fields uses uppercase suffixes. The _2 forms are written
        ''' without the underscore, as RI2, RO2 and RV2, unlike names such as S_RichI_2 elsewhere.
        ''' </summary>
        Private dcStatoMessaggiCNM As DataColumn
        Private dcStatoMessaggiAC As DataColumn
        Private dcStatoMessaggiACC As DataColumn
        Private dcStatoMessaggiANA As DataColumn
        Private dcStatoMessaggiCE As DataColumn
        Private dcStatoMessaggiCOMP As DataColumn
        Private dcStatoMessaggiDI As DataColumn
        Private dcStatoMessaggiDIRCAM As DataColumn
        Private dcStatoMessaggiFC As DataColumn
        Private dcStatoMessaggiGC As DataColumn
        Private dcStatoMessaggiGN As DataColumn
        Private dcStatoMessaggiIC As DataColumn
        Private dcStatoMessaggiIE As DataColumn
        Private dcStatoMessaggiIK As DataColumn
        Private dcStatoMessaggiIMP As DataColumn
        Private dcStatoMessaggiNI As DataColumn
        Private dcStatoMessaggiOP As DataColumn
        Private dcStatoMessaggiPN As DataColumn
        Private dcStatoMessaggiRA As DataColumn
        Private dcStatoMessaggiRB As DataColumn
        Private dcStatoMessaggiRC As DataColumn
        Private dcStatoMessaggiRD As DataColumn
        Private dcStatoMessaggiRE As DataColumn
        Private dcStatoMessaggiRF As DataColumn
        Private dcStatoMessaggiRG As DataColumn
        Private dcStatoMessaggiRH As DataColumn
        Private dcStatoMessaggiRI As DataColumn
        Private dcStatoMessaggiRI2 As DataColumn
        Private dcStatoMessaggiRJ As DataColumn
        Private dcStatoMessaggiRK As DataColumn
        Private dcStatoMessaggiRL As DataColumn
        Private dcStatoMessaggiRM As DataColumn
        Private dcStatoMessaggiRN As DataColumn
        Private dcStatoMessaggiRO As DataColumn
        Private dcStatoMessaggiRO2 As DataColumn
        Private dcStatoMessaggiRQ As DataColumn
        Private dcStatoMessaggiRS As DataColumn
        Private dcStatoMessaggiRT As DataColumn
        Private dcStatoMessaggiRU As DataColumn
        Private dcStatoMessaggiRV As DataColumn
        Private dcStatoMessaggiRV2 As DataColumn
        Private dcStatoMessaggiRW As DataColumn
        Private dcStatoMessaggiRX As DataColumn
        Private dcStatoMessaggiRZ As DataColumn
        Private dcStatoMessaggiSOCNOOP As DataColumn
        Private dcStatoMessaggiTN As DataColumn
        Private dcStatoMessaggiTR As DataColumn
        Private dcStatoMessaggiVO As DataColumn
        ''' <summary>
        ''' ImpCaFi groups a DatVar and OraVar pair, a Yes, No and UnNec triple, and the single
        ''' ImpCasFiscEseguito field. The last uses a longer stem than the other five. The same
        ''' six-field layout is repeated for ImpPDS further down.
        ''' </summary>
        Private dcDatVarImpCaFi As DataColumn
        Private dcOraVarImpCaFi As DataColumn
        Private dcChkLst_ImpCaFiYes As DataColumn
        Private dcChkLst_ImpCaFiNo As DataColumn
        Private dcChkLst_ImpCaFiUnNec As DataColumn
        Private dcImpCasFiscEseguito As DataColumn
        ''' <summary>
        ''' DatPresDich_IRAP uses the uppercase _IRAP suffix, unlike the mixed-case _Irap of
        ''' DicCompilata_Irap and PresTardiva_Irap.
        ''' </summary>
        Private dcDatPresDich As DataColumn
        Private dcDatPresDich_IRAP As DataColumn
        ''' <summary>
        ''' This third StatoMessaggi block holds the same fourteen suffixes as the M_Rich and M_Comp
        ''' blocks. The order differs, with CC, CN, CK and CS placed before MF through MC.
        ''' </summary>
        Private dcStatoMessaggiNF As DataColumn
        Private dcStatoMessaggiNX As DataColumn
        Private dcStatoMessaggiNR As DataColumn
        Private dcStatoMessaggiNE As DataColumn
        Private dcStatoMessaggiNC As DataColumn
        Private dcStatoMessaggiCC As DataColumn
        Private dcStatoMessaggiCN As DataColumn
        Private dcStatoMessaggiCK As DataColumn
        Private dcStatoMessaggiCS As DataColumn
        Private dcStatoMessaggiMF As DataColumn
        Private dcStatoMessaggiMX As DataColumn
        Private dcStatoMessaggiMR As DataColumn
        Private dcStatoMessaggiME As DataColumn
        Private dcStatoMessaggiMC As DataColumn
        ''' <summary>
        ''' StatoMessaggiINTCORR is followed by the IntCorr members of the S_Comp, S_Rich, E_Comp
        ''' and E_Rich families. Those four are declared here rather than inside their own family
        ''' blocks.
        ''' </summary>
        Private dcStatoMessaggiINTCORR As DataColumn
        Private dcS_CompIntCorr As DataColumn
        Private dcS_RichIntCorr As DataColumn
        Private dcE_CompIntCorr As DataColumn
        Private dcE_RichIntCorr As DataColumn
        Private dcConsideraVersato As DataColumn
        ''' <summary>
        ''' DataAcc has an _IRAP twin and no _CNM twin.
        ''' </summary>
        Private dcDataAcc As DataColumn
        Private dcDataAcc_IRAP As DataColumn
        ''' <summary>
        ''' EsoneroVistoConf and FlagEsoneroVistoConf pair with the IRAP twins EsoneroVC_IRAP and
        ''' FlagEsoneroVC_IRAP. Those twins shorten VistoConf to VC, so a search for
        ''' EsoneroVistoConf does not find them.
        ''' </summary>
        Private dcEsoneroVistoConf As DataColumn
        Private dcFlagEsoneroVistoConf As DataColumn
        Private dcEsoneroVC_IRAP As DataColumn
        Private dcFlagEsoneroVC_IRAP As DataColumn
        ''' <summary>
        ''' The ImpPDS fields repeat the ImpCaFi layout: a DatVar and OraVar pair, a Yes, No and
        ''' UnNec triple, and an Eseguito field.
        ''' </summary>
        Private dcDatVarImpPDS As DataColumn
        Private dcOraVarImpPDS As DataColumn
        Private dcChkLst_ImpPDSYes As DataColumn
        Private dcChkLst_ImpPDSNo As DataColumn
        Private dcChkLst_ImpPDSUnNec As DataColumn
        Private dcImpPDSEseguito As DataColumn
        ''' <summary>
        ''' The three Sys_ fields close the declarations and are the only fields with a Sys_ prefix.
        ''' </summary>
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

    End Class

End Class
