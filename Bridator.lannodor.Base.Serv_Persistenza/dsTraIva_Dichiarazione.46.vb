' Declares the column fields of the IVA_088 table nested in the typed dataset
' dsTraIva_Dichiarazione, together with the two Friend constructors that create it. The fields are
' DataColumn references grouped by shared prefixes and suffixes. There are per-section sets (Rich,
' Comp, Stp, C_Old), summary sets (Comp_V, Num, StatoMessaggi), checklist answers (ChkLst) and
' date, time and operator stamps. The default constructor fixes the table name and calls InitClass
' before setting five base-class properties. The second constructor takes its name from an
' existing DataTable and sets the same five properties without calling InitClass, so the two must
' be edited together.
Partial Public Class dsTraIva_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    <System.Diagnostics.DebuggerStepThrough()>
    Partial Public Class _IVA_088DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Every field here is a DataColumn reference named dc plus a column suffix. None has an
        ''' initializer, so each stays Nothing until some code assigns it.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        ''' <summary>
        ''' Var_Data, Var_Ora and Var_SiglaOp form a date, time and operator triple. Later stamps
        ''' such as Var_DataContab, Var_DataF24 and Var_DataAntiE reuse the date and time names but
        ''' have no operator field of their own.
        ''' </summary>
        Private dcVar_Data As DataColumn
        Private dcVar_Ora As DataColumn
        Private dcVar_SiglaOp As DataColumn
        Private dcCalcolo As DataColumn
        Private dcPronSta As DataColumn
        Private dcMessaggi As DataColumn
        Private dcEseguiMes As DataColumn
        Private dcDaCalcolare As DataColumn
        ''' <summary>
        ''' The Rich set and the Comp set below use the same suffixes in the same order. That
        ''' includes Q, which is declared far below beside its Comp partner, so adding a section
        ''' means adding a field to both sets.
        ''' </summary>
        Private dcRichA As DataColumn
        Private dcRichB As DataColumn
        Private dcRichA_S3A As DataColumn
        Private dcRichC As DataColumn
        Private dcRichD As DataColumn
        Private dcRichE As DataColumn
        Private dcRichF As DataColumn
        Private dcRichF_S1 As DataColumn
        Private dcRichF_S2 As DataColumn
        Private dcRichF_S6 As DataColumn
        Private dcRichH As DataColumn
        Private dcRichJ As DataColumn
        Private dcRichK As DataColumn
        Private dcRichVM As DataColumn
        Private dcRichVN As DataColumn
        Private dcRichL As DataColumn
        Private dcRichO As DataColumn
        Private dcRichS As DataColumn
        Private dcRichV As DataColumn
        Private dcRichW As DataColumn
        Private dcRichComp As DataColumn
        Private dcRichT As DataColumn
        Private dcRichVG As DataColumn
        Private dcRichCS As DataColumn
        Private dcRichP As DataColumn
        ''' <summary>
        ''' Comp mirrors Rich suffix for suffix. The Stp and C_Old sets further down have no VM, VN,
        ''' VG or CS entry, so a Stp or C_Old column should not be assumed for every Comp suffix.
        ''' </summary>
        Private dcCompA As DataColumn
        Private dcCompB As DataColumn
        Private dcCompA_S3A As DataColumn
        Private dcCompC As DataColumn
        Private dcCompD As DataColumn
        Private dcCompE As DataColumn
        Private dcCompF As DataColumn
        Private dcCompF_S1 As DataColumn
        Private dcCompF_S2 As DataColumn
        Private dcCompF_S6 As DataColumn
        Private dcCompH As DataColumn
        Private dcCompJ As DataColumn
        Private dcCompK As DataColumn
        Private dcCompVM As DataColumn
        Private dcCompVN As DataColumn
        Private dcCompL As DataColumn
        Private dcCompO As DataColumn
        Private dcCompS As DataColumn
        Private dcCompV As DataColumn
        Private dcCompW As DataColumn
        Private dcCompComp As DataColumn
        Private dcCompT As DataColumn
        Private dcCompVG As DataColumn
        Private dcCompCS As DataColumn
        Private dcCompP As DataColumn
        ''' <summary>
        ''' Comp_V fields use two-letter V codes plus CS rather than the section letters of Comp.
        ''' Their order is not alphabetical (VN before VL, VX after VZ), and VQ is declared much
        ''' later with the other Q fields.
        ''' </summary>
        Private dcComp_VA As DataColumn
        Private dcComp_VB As DataColumn
        Private dcComp_VC As DataColumn
        Private dcComp_VD As DataColumn
        Private dcComp_VE As DataColumn
        Private dcComp_VF As DataColumn
        Private dcComp_VG As DataColumn
        Private dcComp_CS As DataColumn
        Private dcComp_VH As DataColumn
        Private dcComp_VJ As DataColumn
        Private dcComp_VK As DataColumn
        Private dcComp_VN As DataColumn
        Private dcComp_VL As DataColumn
        Private dcComp_VM As DataColumn
        Private dcComp_VO As DataColumn
        Private dcComp_VR As DataColumn
        Private dcComp_VS As DataColumn
        Private dcComp_VV As DataColumn
        Private dcComp_VW As DataColumn
        Private dcComp_VY As DataColumn
        Private dcComp_VZ As DataColumn
        Private dcComp_VX As DataColumn
        Private dcComp_VT As DataColumn
        Private dcComp_VP As DataColumn
        ''' <summary>
        ''' Only four sections, A, E, F and K, have an _Int counterpart. The other Comp suffixes
        ''' have none.
        ''' </summary>
        Private dcCompA_Int As DataColumn
        Private dcCompE_Int As DataColumn
        Private dcCompF_Int As DataColumn
        Private dcCompK_Int As DataColumn
        Private dcFiller01 As DataColumn
        Private dcFiller02 As DataColumn
        Private dcTotModIva As DataColumn
        ''' <summary>
        ''' Among the Num fields, NumATot and NumDTot sit beside the D1 and D2 parts, and NumVG
        ''' follows NumVG_1 and NumVG_2. NumVQ and NumCS are declared far below, so a search for
        ''' every Num column must cover both places.
        ''' </summary>
        Private dcNumPrivacy As DataColumn
        Private dcNum26PR As DataColumn
        Private dcNumDistS As DataColumn
        Private dcNumB As DataColumn
        Private dcNumATot As DataColumn
        Private dcNumD1 As DataColumn
        Private dcNumD2 As DataColumn
        Private dcNumDTot As DataColumn
        Private dcNumProF As DataColumn
        Private dcNumModBase As DataColumn
        Private dcNumModAgg As DataColumn
        Private dcNumN As DataColumn
        Private dcNumVG_1 As DataColumn
        Private dcNumVG_2 As DataColumn
        Private dcNumVG As DataColumn
        Private dcNumVP As DataColumn
        Private dcVarRegime As DataColumn
        Private dcVersTrimMen As DataColumn
        Private dcRicalcolo As DataColumn
        Private dcTipoStampa As DataColumn
        Private dcDisplaySt As DataColumn
        ''' <summary>
        ''' DatVarOmn is declared here, but its time partner OraVarOmn comes much later, right after
        ''' the VA pair. The two are matched by name, not by position.
        ''' </summary>
        Private dcDatVarOmn As DataColumn
        Private dcVistoConf As DataColumn
        ''' <summary>
        ''' DichPrinc is followed by twenty numbered DichColl fields, 1 to 20 with no gaps. Any name
        ''' built from a number must stay within that range.
        ''' </summary>
        Private dcDichPrinc As DataColumn
        Private dcDichColl1 As DataColumn
        Private dcDichColl2 As DataColumn
        Private dcDichColl3 As DataColumn
        Private dcDichColl4 As DataColumn
        Private dcDichColl5 As DataColumn
        Private dcDichColl6 As DataColumn
        Private dcDichColl7 As DataColumn
        Private dcDichColl8 As DataColumn
        Private dcDichColl9 As DataColumn
        Private dcDichColl10 As DataColumn
        Private dcDichColl11 As DataColumn
        Private dcDichColl12 As DataColumn
        Private dcDichColl13 As DataColumn
        Private dcDichColl14 As DataColumn
        Private dcDichColl15 As DataColumn
        Private dcDichColl16 As DataColumn
        Private dcDichColl17 As DataColumn
        Private dcDichColl18 As DataColumn
        Private dcDichColl19 As DataColumn
        Private dcDichColl20 As DataColumn
        Private dcDicGiaTras As DataColumn
        ''' <summary>
        ''' ProtTel and ProgrTel form one pair and ProtAnn and ProgrAnn a second pair of the same
        ''' shape, declared side by side.
        ''' </summary>
        Private dcProtTel As DataColumn
        Private dcProgrTel As DataColumn
        Private dcProtAnn As DataColumn
        Private dcProgrAnn As DataColumn
        Private dcDicErr As DataColumn
        Private dcTipoPred As DataColumn
        Private dcProsp26PR As DataColumn
        Private dcNumQuaInter As DataColumn
        Private dcCertifTrib As DataColumn
        Private dcGestF24 As DataColumn
        ''' <summary>
        ''' DatVarVA and OraVarVA are a date and time pair declared together. The OraVarOmn after
        ''' them belongs with DatVarOmn above.
        ''' </summary>
        Private dcDatVarVA As DataColumn
        Private dcOraVarVA As DataColumn
        Private dcOraVarOmn As DataColumn
        Private dcVar_DataContab As DataColumn
        Private dcVar_OraContab As DataColumn
        Private dcAvvTelInt As DataColumn
        Private dcRicAvvTel As DataColumn
        Private dcBlackOut As DataColumn
        Private dcAvvAltTelInt As DataColumn
        Private dcRicAltAvvTel As DataColumn
        ''' <summary>
        ''' Checklist items here come as triples of Yes, No and UnNec fields around a shared item
        ''' name such as Lett, Doc or Conv. A new item of this kind needs all three fields declared.
        ''' </summary>
        Private dcChkLst_LettYes As DataColumn
        Private dcChkLst_LettNo As DataColumn
        Private dcChkLst_LettUnNec As DataColumn
        Private dcChkLst_DocYes As DataColumn
        Private dcChkLst_DocNo As DataColumn
        Private dcChkLst_DocUnNec As DataColumn
        Private dcChkLst_ConvYes As DataColumn
        Private dcChkLst_ConvNo As DataColumn
        Private dcChkLst_ConvUnNec As DataColumn
        Private dcChkLst_AnagYes As DataColumn
        Private dcChkLst_AnagNo As DataColumn
        Private dcChkLst_AnagUnNec As DataColumn
        Private dcChkLst_RappYes As DataColumn
        Private dcChkLst_RappNo As DataColumn
        Private dcChkLst_RappUnNec As DataColumn
        Private dcChkLst_TraDaF24Yes As DataColumn
        Private dcChkLst_TraDaF24No As DataColumn
        Private dcChkLst_TraDaF24UnNec As DataColumn
        Private dcChkLst_TraContYes As DataColumn
        Private dcChkLst_TraContNo As DataColumn
        Private dcChkLst_TraContUnNec As DataColumn
        Private dcChkLst_TraAntiYes As DataColumn
        Private dcChkLst_TraAntiNo As DataColumn
        Private dcChkLst_TraAntiUnNec As DataColumn
        Private dcChkLst_CompVOYes As DataColumn
        Private dcChkLst_CompVONo As DataColumn
        Private dcChkLst_CompVOUnNec As DataColumn
        Private dcChkLst_ISAYes As DataColumn
        Private dcChkLst_ISANo As DataColumn
        Private dcChkLst_ISAUnNec As DataColumn
        Private dcChkLst_FattYes As DataColumn
        Private dcChkLst_FattNo As DataColumn
        Private dcChkLst_FattUnNec As DataColumn
        Private dcChkLst_AnomYes As DataColumn
        Private dcChkLst_AnomNo As DataColumn
        Private dcChkLst_AnomUnNec As DataColumn
        Private dcChkLst_ContSepYes As DataColumn
        Private dcChkLst_ContSepNo As DataColumn
        Private dcChkLst_ContSepUnNec As DataColumn
        Private dcChkLst_ViaggiYes As DataColumn
        Private dcChkLst_ViaggiNo As DataColumn
        Private dcChkLst_ViaggiUnNec As DataColumn
        Private dcChkLst_BeniUsYes As DataColumn
        Private dcChkLst_BeniUsNo As DataColumn
        Private dcChkLst_BeniUsUnNec As DataColumn
        Private dcChkLst_OpEseYes As DataColumn
        Private dcChkLst_OpEseNo As DataColumn
        Private dcChkLst_OpEseUnNec As DataColumn
        Private dcChkLst_AttAgrYes As DataColumn
        Private dcChkLst_AttAgrNo As DataColumn
        Private dcChkLst_AttAgrUnNec As DataColumn
        Private dcChkLst_AssAgrYes As DataColumn
        Private dcChkLst_AssAgrNo As DataColumn
        Private dcChkLst_AssAgrUnNec As DataColumn
        Private dcChkLst_RegAgeYes As DataColumn
        Private dcChkLst_RegAgeNo As DataColumn
        Private dcChkLst_RegAgeUnNec As DataColumn
        Private dcChkLst_AgrConYes As DataColumn
        Private dcChkLst_AgrConNo As DataColumn
        Private dcChkLst_AgrConUnNec As DataColumn
        Private dcChkLst_SpecAgrYes As DataColumn
        Private dcChkLst_SpecAgrNo As DataColumn
        Private dcChkLst_SpecAgrUnNec As DataColumn
        Private dcChkLst_OccasYes As DataColumn
        Private dcChkLst_OccasNo As DataColumn
        Private dcChkLst_OccasUnNec As DataColumn
        Private dcChkLst_VF54Yes As DataColumn
        Private dcChkLst_VF54No As DataColumn
        Private dcChkLst_VF54UnNec As DataColumn
        Private dcChkLst_TrasfYes As DataColumn
        Private dcChkLst_TrasfNo As DataColumn
        Private dcChkLst_TrasfUnNec As DataColumn
        Private dcChkLst_RicTrasfYes As DataColumn
        Private dcChkLst_RicTrasfNo As DataColumn
        Private dcChkLst_RicTrasfUnNec As DataColumn
        Private dcChkLst_CompYes As DataColumn
        Private dcChkLst_CompNo As DataColumn
        Private dcChkLst_CompUnNec As DataColumn
        Private dcChkLst_TraInF24Yes As DataColumn
        Private dcChkLst_TraInF24No As DataColumn
        Private dcChkLst_TraInF24UnNec As DataColumn
        Private dcChkLst_LettSalYes As DataColumn
        Private dcChkLst_LettSalNo As DataColumn
        Private dcChkLst_LettSalUnNec As DataColumn
        Private dcChkLst_ImpTelYes As DataColumn
        Private dcChkLst_ImpTelNo As DataColumn
        Private dcChkLst_ImpTelUnNec As DataColumn
        Private dcChkLst_AbLasYes As DataColumn
        Private dcChkLst_AbLasNo As DataColumn
        Private dcChkLst_AbLasUnNec As DataColumn
        ''' <summary>
        ''' The VI triple ends in VINec rather than VIUnNec. A name formed by appending UnNec to VI
        ''' will not match this field.
        ''' </summary>
        Private dcChkLst_VIYes As DataColumn
        Private dcChkLst_VINo As DataColumn
        Private dcChkLst_VINec As DataColumn
        ''' <summary>
        ''' The date and time pair for FornTmp is declared apart from bridator checklist triplet. The
        ''' same split applies to Forn, RicTrasf, 26PR, Perd, ImpCaFi and ISA.
        ''' </summary>
        Private dcDatVarFornTmp As DataColumn
        Private dcOraVarFornTmp As DataColumn
        ''' <summary>
        ''' FornTemp in these three names differs from FornTmp in the date and time pair just above.
        ''' Both spellings must be used as they stand.
        ''' </summary>
        Private dcChkLst_FornTempYes As DataColumn
        Private dcChkLst_FornTempNo As DataColumn
        Private dcChkLst_FornTempUnNec As DataColumn
        Private dcChkLst_FornYes As DataColumn
        Private dcChkLst_FornNo As DataColumn
        Private dcChkLst_FornUnNec As DataColumn
        ''' <summary>
        ''' The ten Altro slots, 01 to 10, each have Cod, Dex, Yes and No fields and no UnNec field.
        ''' Unlike the fixed triples, each slot carries its own Cod and Dex next to a two-way
        ''' answer.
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
        ''' <summary>
        ''' DatVarF24 and OraVarF24 are a different pair from Var_DataF24 and Var_OraF24 a few lines
        ''' down. The prefixes differ and the two pairs must not be swapped.
        ''' </summary>
        Private dcDatVarF24 As DataColumn
        Private dcOraVarF24 As DataColumn
        Private dcIvaMini As DataColumn
        Private dcAnnotazioni As DataColumn
        Private dcVar_DataF24 As DataColumn
        Private dcVar_OraF24 As DataColumn
        ''' <summary>
        ''' ChkLstA items are Yes and No pairs with no UnNec field, and the ChkLstB group below
        ''' follows the same two-way shape.
        ''' </summary>
        Private dcChkLstA_CodAttYes As DataColumn
        Private dcChkLstA_CodAttNo As DataColumn
        Private dcChkLstA_AliMediaYes As DataColumn
        Private dcChkLstA_AliMediaNo As DataColumn
        Private dcChkLstA_OpNoImpYes As DataColumn
        Private dcChkLstA_OpNoImpNo As DataColumn
        Private dcChkLstA_OpAcqYes As DataColumn
        Private dcChkLstA_OpAcqNo As DataColumn
        Private dcChkLstA_OpNoSoggYes As DataColumn
        Private dcChkLstA_OpNoSoggNo As DataColumn
        Private dcChkLstA_ProdAgricYes As DataColumn
        Private dcChkLstA_ProdAgricNo As DataColumn
        Private dcChkLstA_CredIvaYes As DataColumn
        Private dcChkLstA_CredIvaNo As DataColumn
        ''' <summary>
        ''' SoleFattureYe, and later ImpCorrettiY, ImpCorrettiN and IvaCorrispYe, use shortened
        ''' endings instead of Yes and No. Their names must be used exactly as spelled.
        ''' </summary>
        Private dcChkLst_SoleFattureYe As DataColumn
        Private dcChkLst_SoleFattureNo As DataColumn
        Private dcChkLstB_EsportYes As DataColumn
        Private dcChkLstB_EsportNo As DataColumn
        Private dcChkLstB_SocOpYes As DataColumn
        Private dcChkLstB_SocOpNo As DataColumn
        ''' <summary>
        ''' ChkLstB_IvaDov is the only field in the B group with no Yes or No partner.
        ''' </summary>
        Private dcChkLstB_IvaDov As DataColumn
        Private dcChkLstB_ContabYes As DataColumn
        Private dcChkLstB_ContabNo As DataColumn
        Private dcChkLstB_RegistriYes As DataColumn
        Private dcChkLstB_RegistriNo As DataColumn
        Private dcChkLstB_DefinitYes As DataColumn
        Private dcChkLstB_DefinitNo As DataColumn
        Private dcChkLstB_LiquidYes As DataColumn
        Private dcChkLstB_LiquidNo As DataColumn
        Private dcChkLstB_LiqDebYes As DataColumn
        Private dcChkLstB_LiqDebNo As DataColumn
        Private dcChkLstB_OrizzYes As DataColumn
        Private dcChkLstB_OrizzNo As DataColumn
        Private dcChkLstB_ImponVEYes As DataColumn
        Private dcChkLstB_ImponVENo As DataColumn
        Private dcChkLstB_ImpCorrettiY As DataColumn
        Private dcChkLstB_ImpCorrettiN As DataColumn
        Private dcChkLstB_ImponVFYes As DataColumn
        Private dcChkLstB_ImponVFNo As DataColumn
        Private dcChkLstB_IvaCorrispYe As DataColumn
        Private dcChkLstB_IvaCorrispNo As DataColumn
        Private dcChkLstB_RegimiYes As DataColumn
        Private dcChkLstB_RegimiNo As DataColumn
        Private dcChkLstB_ImponVHYes As DataColumn
        Private dcChkLstB_ImponVHNo As DataColumn
        Private dcChkLstB_ImponVLYes As DataColumn
        Private dcChkLstB_ImponVLNo As DataColumn
        Private dcChkLstB_VistoConfYes As DataColumn
        Private dcChkLstB_VistoConfNo As DataColumn
        ''' <summary>
        ''' DatChkList is a single date with no time partner, unlike the DatVar and OraVar pairs.
        ''' </summary>
        Private dcDatChkList As DataColumn
        Private dcSitPart As DataColumn
        Private dcTrasfDaF24Avvenuto As DataColumn
        Private dcNoTrasfDaF24 As DataColumn
        ''' <summary>
        ''' The Stp set follows the Rich order but stops at P without VM, VN, VG or CS. StpQ is
        ''' added further down with the other Q fields.
        ''' </summary>
        Private dcStpA As DataColumn
        Private dcStpB As DataColumn
        Private dcStpA_S3A As DataColumn
        Private dcStpC As DataColumn
        Private dcStpD As DataColumn
        Private dcStpE As DataColumn
        Private dcStpF As DataColumn
        Private dcStpF_S1 As DataColumn
        Private dcStpF_S2 As DataColumn
        Private dcStpF_S6 As DataColumn
        Private dcStpH As DataColumn
        Private dcStpJ As DataColumn
        Private dcStpK As DataColumn
        Private dcStpL As DataColumn
        Private dcStpO As DataColumn
        Private dcStpS As DataColumn
        Private dcStpV As DataColumn
        Private dcStpW As DataColumn
        Private dcStpComp As DataColumn
        Private dcStpT As DataColumn
        Private dcStpP As DataColumn
        Private dcDatVarForn As DataColumn
        Private dcOraVarForn As DataColumn
        ''' <summary>
        ''' VA11 is a Yes, No and UnNec triple declared apart from the other checklist triples. It
        ''' is placed after the Forn date and time pair.
        ''' </summary>
        Private dcChkLst_VA11Yes As DataColumn
        Private dcChkLst_VA11No As DataColumn
        Private dcChkLst_VA11UnNec As DataColumn
        ''' <summary>
        ''' The control step records bridator own date, time and operator, separate from the change
        ''' fields.
        ''' </summary>
        Private dcDatCtrl As DataColumn
        Private dcOraCtrl As DataColumn
        Private dcSiglaOpCtrl As DataColumn
        ''' <summary>
        ''' Data_Sta, Ora_Sta and SiglaOp_Sta are a further date, time and operator triple.
        ''' SiglaOp_Sca stands alone with no date or time of its own.
        ''' </summary>
        Private dcData_Sta As DataColumn
        Private dcOra_Sta As DataColumn
        Private dcSiglaOp_Sta As DataColumn
        Private dcSiglaOp_Sca As DataColumn
        Private dcMessaggi26 As DataColumn
        ''' <summary>
        ''' DatVarRicTrasfYes and OraVarRicTrasfYes end in Yes although they form a date and time
        ''' pair, not a checklist answer.
        ''' </summary>
        Private dcDatVarRicTrasfYes As DataColumn
        Private dcOraVarRicTrasfYes As DataColumn
        ''' <summary>
        ''' Section P has no C_Old field in this block; bridator field is declared later along with N, M,
        ''' G and Q.
        ''' </summary>
        Private dcC_OldA As DataColumn
        ''' <summary>
        ''' With the five fields declared later, the C_Old set covers the Stp suffixes plus N, M, G
        ''' and Q. It has no field for VM, VN, VG or CS.
        ''' </summary>
        Private dcC_OldB As DataColumn
        Private dcC_OldA_S3A As DataColumn
        Private dcC_OldC As DataColumn
        Private dcC_OldD As DataColumn
        Private dcC_OldE As DataColumn
        Private dcC_OldF As DataColumn
        Private dcC_OldF_S1 As DataColumn
        Private dcC_OldF_S2 As DataColumn
        Private dcC_OldF_S6 As DataColumn
        Private dcC_OldH As DataColumn
        Private dcC_OldJ As DataColumn
        Private dcC_OldK As DataColumn
        Private dcC_OldL As DataColumn
        Private dcC_OldO As DataColumn
        Private dcC_OldS As DataColumn
        Private dcC_OldV As DataColumn
        Private dcC_OldW As DataColumn
        Private dcC_OldComp As DataColumn
        Private dcC_OldT As DataColumn
        Private dcDatVarRic26PR As DataColumn
        Private dcOraVarRic26PR As DataColumn
        Private dcChkLst_Ric26PRYes As DataColumn
        Private dcChkLst_Ric26PRNo As DataColumn
        Private dcChkLst_Ric26PRUnNec As DataColumn
        ''' <summary>
        ''' The Perd triple comes before its date and time pair, while the Ric26PR triple above
        ''' comes after its own pair. Pair fields by name, not by position.
        ''' </summary>
        Private dcChkLst_PerdYes As DataColumn
        Private dcChkLst_PerdNo As DataColumn
        Private dcChkLst_PerdUnNec As DataColumn
        Private dcDatVarPerd As DataColumn
        Private dcOraVarPerd As DataColumn
        Private dcTipoCont As DataColumn
        ''' <summary>
        ''' CodFisInt, CognomeInt, NomeInt, FirmaInt and TitoloInt share the Int suffix without an
        ''' underscore. They are a separate group from the Comp _Int fields above.
        ''' </summary>
        Private dcCodFisInt As DataColumn
        Private dcCognomeInt As DataColumn
        Private dcNomeInt As DataColumn
        Private dcFirmaInt As DataColumn
        Private dcTitoloInt As DataColumn
        Private dcCalcolo_Altri As DataColumn
        Private dcDicCompilata As DataColumn
        Private dcInfedele As DataColumn
        ''' <summary>
        ''' StatoMessaggi is one general field. Among the suffixed StatoMessaggi fields below, two
        ''' join two V codes each (VL_VX, VV_VZ), so VL, VX, VV and VZ have no field of their own.
        ''' </summary>
        Private dcStatoMessaggi As DataColumn
        Private dcVar_DataAntiE As DataColumn
        Private dcVar_OraAntiE As DataColumn
        ''' <summary>
        ''' These five fields close out the C_Old set, with P declared last.
        ''' </summary>
        Private dcC_OldN As DataColumn
        Private dcC_OldM As DataColumn
        Private dcC_OldG As DataColumn
        Private dcC_OldQ As DataColumn
        Private dcC_OldP As DataColumn
        ''' <summary>
        ''' DatVarVXdaF24 and OraVarVXdaF24 are tied to VX by name. They are distinct from both F24
        ''' pairs above.
        ''' </summary>
        Private dcDatVarVXdaF24 As DataColumn
        Private dcOraVarVXdaF24 As DataColumn
        Private dcStatoMessaggiANA As DataColumn
        Private dcStatoMessaggiIMP As DataColumn
        Private dcStatoMessaggiVA As DataColumn
        Private dcStatoMessaggiVB As DataColumn
        Private dcStatoMessaggiVC As DataColumn
        Private dcStatoMessaggiVD As DataColumn
        Private dcStatoMessaggiVE As DataColumn
        Private dcStatoMessaggiVF As DataColumn
        Private dcStatoMessaggiVG As DataColumn
        Private dcStatoMessaggiVH As DataColumn
        Private dcStatoMessaggiVK As DataColumn
        Private dcStatoMessaggiVL_VX As DataColumn
        Private dcStatoMessaggiVN As DataColumn
        Private dcStatoMessaggiVS As DataColumn
        Private dcStatoMessaggiVT As DataColumn
        Private dcStatoMessaggiVV_VZ As DataColumn
        Private dcStatoMessaggiA As DataColumn
        Private dcStatoMessaggiD As DataColumn
        Private dcDatVarImpCaFi As DataColumn
        Private dcOraVarImpCaFi As DataColumn
        Private dcChkLst_ImpCaFiYes As DataColumn
        Private dcChkLst_ImpCaFiNo As DataColumn
        Private dcChkLst_ImpCaFiUnNec As DataColumn
        Private dcChkLst_SpecEnoYes As DataColumn
        Private dcChkLst_SpecEnoNo As DataColumn
        Private dcChkLst_SpecEnoUnNec As DataColumn
        Private dcDatVarISA As DataColumn
        Private dcOraVarISA As DataColumn
        ''' <summary>
        ''' The Q section gets its Rich, Comp, Comp_V, Num, Stp and StatoMessaggi fields in this one
        ''' run rather than beside its peers above. NumCS is also declared here, so a search by
        ''' section must reach this point.
        ''' </summary>
        Private dcRichQ As DataColumn
        Private dcCompQ As DataColumn
        Private dcComp_VQ As DataColumn
        Private dcNumVQ As DataColumn
        Private dcNumCS As DataColumn
        Private dcStpQ As DataColumn
        Private dcStatoMessaggiVQ As DataColumn
        Private dcFlagEsoneroVistoConf As DataColumn
        Private dcEsoneroVistoConf As DataColumn
        Private dcSocIvaGruppo As DataColumn
        Private dcIVATrasfSocIvaGruppo As DataColumn
        ''' <summary>
        ''' StatoMessaggiVP and the DatVarCompVP and OraVarCompVP pair are declared here, apart from
        ''' the other StatoMessaggi fields and from the CompP and Comp_VP columns.
        ''' </summary>
        Private dcStatoMessaggiVP As DataColumn
        Private dcDatVarCompVP As DataColumn
        Private dcOraVarCompVP As DataColumn
        Private dcImpCasFiscEseguito As DataColumn
        Private dcChkLst_SpecOleoYes As DataColumn
        Private dcChkLst_SpecOleoNo As DataColumn
        Private dcChkLst_SpecOleoUnNec As DataColumn
        Private dcConsideraVersato As DataColumn
        Private dcStatoMessaggiCS As DataColumn
        ''' <summary>
        ''' Archiving is tracked twice, once for the main form and once for 26PR. Each has bridator own
        ''' state, date, time and operator fields, and the two sets must not be mixed.
        ''' </summary>
        Private dcStatoArchModIva As DataColumn
        ''' <summary>
        ''' Among the fields declared here, StatoArchImpegno has only a state field, with no date,
        ''' time or operator fields belonging to it.
        ''' </summary>
        Private dcStatoArchImpegno As DataColumn
        Private dcStatoArchModIva26PR As DataColumn
        Private dcDatVarArch As DataColumn
        Private dcOraVarArch As DataColumn
        Private dcSiglaOpArch As DataColumn
        Private dcDatVarArch26PR As DataColumn
        Private dcOraVarArch26PR As DataColumn
        Private dcSiglaOpArch26PR As DataColumn
        ''' <summary>
        ''' Pubblica and Notifica exist once for the main form and once for 26PR, matching the
        ''' archive split above. No such pair is declared for Impegno.
        ''' </summary>
        Private dcPubblicaModIva As DataColumn
        Private dcNotificaModIva As DataColumn
        Private dcPubblicaModIva26PR As DataColumn
        Private dcNotificaModIva26PR As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn
        ''' <summary>
        ''' Friend limits construction to code in the same assembly. The DebuggerStepThrough
        ''' attribute on the class makes the debugger step over this constructor rather than into
        ''' it.
        ''' </summary>
        Friend Sub New()
            ' The table name is fixed here and matches the IVA_088 in the class name, so every
            ' table made this way carries that name.
            MyBase.New("IVA_088")

            ' InitClass runs after the base constructor and before the five assignments below. It
            ' therefore cannot depend on the values those lines set.
            InitClass()


            ' These five assignments are repeated with identical literals in the second
            ' constructor. A change here must be copied there, or tables built from an existing
            ' DataTable will carry different settings.
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 6
            ProgramNs = "lannodor"
        End Sub
        ''' <summary>
        ''' Builds the table using only the TableName of an existing DataTable. A Nothing argument
        ''' raises NullReferenceException when TableName is read, before the base constructor runs.
        ''' </summary>
        Friend Sub New(ByVal table As System.Data.DataTable)
            ' Unlike the default constructor, this one does not call InitClass. Nothing from the
            ' argument other than its name is used here.
            MyBase.New(table.TableName)


            ' These are the same five assignments as in the default constructor, in the same
            ' order, and they must stay in step with it.
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 6
            ProgramNs = "lannodor"
        End Sub
    End Class 'EndClass _IVA_088DataTable <---------------------------------------------------------------



End Class
