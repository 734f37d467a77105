Partial Public Class ds760_Obbligatori
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _760_032DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Every field here is Private, so only code inside _760_032DataTable, in any of bridator
        ''' partial declarations, can reach it; the enclosing ds760_Obbligatori cannot. None has an
        ''' initializer, so each holds Nothing until assigned, and reading one before then throws
        ''' NullReferenceException. The order of these declarations does not set the order of
        ''' columns in the table; only the order in which columns are added to Columns does. Because
        ''' the class is marked DebuggerStepThrough, stepping into bridator members in the debugger
        ''' passes over them. Holding the DataColumn object lets a DataRow be indexed by column
        ''' directly, without the name lookup a string index needs.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        ''' <summary>
        ''' Visual Basic compares identifiers without regard to case, so dcFlagEdit and dcFLAG stay
        ''' distinct only because their spellings differ beyond case. A new field named dcFlag, or
        ''' dcflag, would clash with dcFLAG and fail to compile.
        ''' </summary>
        Private dcFlagEdit As DataColumn
        ''' <summary>
        ''' ChiavePadre and ChiaveCustom are plain DataColumn references like every other field
        ''' here. Nothing in these declarations marks either one as a key of the table.
        ''' </summary>
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcForzaDati As DataColumn
        ''' <summary>
        ''' Calc_X is one of three Calc_ fields. Calc_Cam and Calc_Fatt are declared far below, near
        ''' the block headed DIRITTO CAMERALE, so a reader scanning this spot sees only one of the
        ''' three.
        ''' </summary>
        Private dcCalc_X As DataColumn
        Private dcPerIniAlt As DataColumn
        ''' <summary>
        ''' From here on, fields come in groups that share a prefix and differ by suffix, but the
        ''' suffix set is not the same for every prefix. Irpeg adds DaZFU and AltreEcc, K has no
        ''' DaZFU, and Q has only Deb, Rimb and Ecc. Check that a prefix and suffix pair is actually
        ''' declared before relying on it.
        ''' </summary>
        Private dcIrpeg_Deb As DataColumn
        ''' <summary>
        ''' Irpeg declares eight fields in this run. A ninth, Irpeg_DI, sits far below among the
        ''' other DI fields, so the whole Irpeg set is split across two places and both must be
        ''' checked when changing it.
        ''' </summary>
        Private dcIrpeg_DaZFU As DataColumn
        Private dcIrpeg_AltreEcc As DataColumn
        Private dcIrpeg_Cred As DataColumn
        Private dcIrpeg_Rimb As DataColumn
        Private dcIrpeg_Comp As DataColumn
        Private dcIrpeg_Ecc As DataColumn
        Private dcIrpeg_CredTra As DataColumn
        ''' <summary>
        ''' K declares Deb, Cred, Rimb, Comp, Ecc and CredTra here. Its seventh field, K_DaRK, is
        ''' declared far below next to I_DI, and no other group in the class has a DaRK field.
        ''' </summary>
        Private dcK_Deb As DataColumn
        Private dcK_Cred As DataColumn
        Private dcK_Rimb As DataColumn
        Private dcK_Comp As DataColumn
        Private dcK_Ecc As DataColumn
        Private dcK_CredTra As DataColumn
        Private dcQ_Deb As DataColumn
        Private dcQ_Rimb As DataColumn
        Private dcQ_Ecc As DataColumn
        ''' <summary>
        ''' From Q2S onward, five suffixes recur as a common set, in this order: Deb, Rimb, Comp,
        ''' Ecc and CredTra. Q2S, Q3S, Q3BS, Q4AS, Q4BS, Q5S and Q6AS each declare exactly those
        ''' five and nothing more.
        ''' </summary>
        Private dcQ2S_Deb As DataColumn
        Private dcQ2S_Rimb As DataColumn
        Private dcQ2S_Comp As DataColumn
        Private dcQ2S_Ecc As DataColumn
        Private dcQ2S_CredTra As DataColumn
        Private dcQ3S_Deb As DataColumn
        Private dcQ3S_Rimb As DataColumn
        Private dcQ3S_Comp As DataColumn
        Private dcQ3S_Ecc As DataColumn
        Private dcQ3S_CredTra As DataColumn
        Private dcQ3BS_Deb As DataColumn
        Private dcQ3BS_Rimb As DataColumn
        Private dcQ3BS_Comp As DataColumn
        Private dcQ3BS_Ecc As DataColumn
        Private dcQ3BS_CredTra As DataColumn
        Private dcQ4AS_Deb As DataColumn
        Private dcQ4AS_Rimb As DataColumn
        Private dcQ4AS_Comp As DataColumn
        Private dcQ4AS_Ecc As DataColumn
        Private dcQ4AS_CredTra As DataColumn
        Private dcQ4BS_Deb As DataColumn
        Private dcQ4BS_Rimb As DataColumn
        Private dcQ4BS_Comp As DataColumn
        Private dcQ4BS_Ecc As DataColumn
        Private dcQ4BS_CredTra As DataColumn
        Private dcQ5S_Deb As DataColumn
        Private dcQ5S_Rimb As DataColumn
        Private dcQ5S_Comp As DataColumn
        Private dcQ5S_Ecc As DataColumn
        Private dcQ5S_CredTra As DataColumn
        Private dcQ6AS_Deb As DataColumn
        Private dcQ6AS_Rimb As DataColumn
        Private dcQ6AS_Comp As DataColumn
        Private dcQ6AS_Ecc As DataColumn
        Private dcQ6AS_CredTra As DataColumn
        ''' <summary>
        ''' Q6BS has no field of the plain form Q6BS_Deb. Instead three infixes, Att_S, Cre_S and
        ''' Alt_S, sit between the prefix and the suffix, and each carries the common five, giving
        ''' fifteen Q6BS fields in all.
        ''' </summary>
        Private dcQ6BS_Att_S_Deb As DataColumn
        Private dcQ6BS_Att_S_Rimb As DataColumn
        Private dcQ6BS_Att_S_Comp As DataColumn
        Private dcQ6BS_Att_S_Ecc As DataColumn
        Private dcQ6BS_Att_S_CredTra As DataColumn
        Private dcQ6BS_Cre_S_Deb As DataColumn
        Private dcQ6BS_Cre_S_Rimb As DataColumn
        Private dcQ6BS_Cre_S_Comp As DataColumn
        Private dcQ6BS_Cre_S_Ecc As DataColumn
        Private dcQ6BS_Cre_S_CredTra As DataColumn
        Private dcQ6BS_Alt_S_Deb As DataColumn
        Private dcQ6BS_Alt_S_Rimb As DataColumn
        Private dcQ6BS_Alt_S_Comp As DataColumn
        Private dcQ6BS_Alt_S_Ecc As DataColumn
        Private dcQ6BS_Alt_S_CredTra As DataColumn
        ''' <summary>
        ''' Q9S carries only the common five, and Q10S carries the same five before its extra field.
        ''' The declared S-suffixed numbers go from Q6 straight to Q9 here.
        ''' </summary>
        Private dcQ9S_Deb As DataColumn
        Private dcQ9S_Rimb As DataColumn
        Private dcQ9S_Comp As DataColumn
        Private dcQ9S_Ecc As DataColumn
        Private dcQ9S_CredTra As DataColumn
        Private dcQ10S_Deb As DataColumn
        Private dcQ10S_Rimb As DataColumn
        Private dcQ10S_Comp As DataColumn
        Private dcQ10S_Ecc As DataColumn
        Private dcQ10S_CredTra As DataColumn
        ''' <summary>
        ''' DiCuiRQ42 appears only in the Q10S group; no other group has a matching field.
        ''' </summary>
        Private dcQ10S_DiCuiRQ42 As DataColumn
        ''' <summary>
        ''' Q11S adds Cred to the common five, for six fields. Unlike Q11AS and Q11BS, it has
        ''' neither an ImpDebito field nor a DI field anywhere in the class.
        ''' </summary>
        Private dcQ11S_Deb As DataColumn
        Private dcQ11S_Cred As DataColumn
        Private dcQ11S_Rimb As DataColumn
        Private dcQ11S_Comp As DataColumn
        Private dcQ11S_Ecc As DataColumn
        Private dcQ11S_CredTra As DataColumn
        ''' <summary>
        ''' Q11AS declares seven fields here, with ImpDebito placed between Ecc and CredTra. Its DI
        ''' field, Q11AS_DI, is declared after ImpSos19_RT_3, apart from Q11BS_DI, Q12S_DI and
        ''' Q18S_DI, which sit together.
        ''' </summary>
        Private dcQ11AS_Deb As DataColumn
        Private dcQ11AS_Cred As DataColumn
        Private dcQ11AS_Rimb As DataColumn
        Private dcQ11AS_Comp As DataColumn
        Private dcQ11AS_Ecc As DataColumn
        ''' <summary>
        ''' ImpDebito exists only in some groups (Q11AS, Q11BS, Q12S, Q18S, Q12E, Q18E, T2S), so a
        ''' prefix having a Cred field does not imply it has an ImpDebito field.
        ''' </summary>
        Private dcQ11AS_ImpDebito As DataColumn
        Private dcQ11AS_CredTra As DataColumn
        ''' <summary>
        ''' Q11BS has no Deb field, unlike Q11AS just above.
        ''' </summary>
        Private dcQ11BS_Cred As DataColumn
        Private dcQ11BS_Rimb As DataColumn
        Private dcQ11BS_Comp As DataColumn
        Private dcQ11BS_Ecc As DataColumn
        Private dcQ11BS_ImpDebito As DataColumn
        Private dcQ11BS_CredTra As DataColumn
        ''' <summary>
        ''' Q12S has the same seven suffixes in the same order as Q11AS, including ImpDebito between
        ''' Ecc and CredTra. Its DI field is declared further down, beside Q11BS_DI.
        ''' </summary>
        Private dcQ12S_Deb As DataColumn
        Private dcQ12S_Cred As DataColumn
        Private dcQ12S_Rimb As DataColumn
        Private dcQ12S_Comp As DataColumn
        Private dcQ12S_Ecc As DataColumn
        Private dcQ12S_ImpDebito As DataColumn
        Private dcQ12S_CredTra As DataColumn
        ''' <summary>
        ''' Q13S and Q14S carry the common five. Q15S is not declared here but after Q106S, with
        ''' only three fields, so group numbers do not follow declaration order.
        ''' </summary>
        Private dcQ13S_Deb As DataColumn
        Private dcQ13S_Rimb As DataColumn
        Private dcQ13S_Comp As DataColumn
        Private dcQ13S_Ecc As DataColumn
        Private dcQ13S_CredTra As DataColumn
        Private dcQ14S_Deb As DataColumn
        Private dcQ14S_Rimb As DataColumn
        Private dcQ14S_Comp As DataColumn
        Private dcQ14S_Ecc As DataColumn
        Private dcQ14S_CredTra As DataColumn
        Private dcQ17AS_Deb As DataColumn
        Private dcQ17AS_Rimb As DataColumn
        Private dcQ17AS_Comp As DataColumn
        Private dcQ17AS_Ecc As DataColumn
        Private dcQ17AS_CredTra As DataColumn
        Private dcQ17BS_Deb As DataColumn
        Private dcQ17BS_Rimb As DataColumn
        Private dcQ17BS_Comp As DataColumn
        Private dcQ17BS_Ecc As DataColumn
        Private dcQ17BS_CredTra As DataColumn
        ''' <summary>
        ''' Q18S matches Q12S field for field: seven suffixes with ImpDebito before CredTra, plus
        ''' Q18S_DI declared later next to Q12S_DI.
        ''' </summary>
        Private dcQ18S_Deb As DataColumn
        Private dcQ18S_Cred As DataColumn
        Private dcQ18S_Rimb As DataColumn
        Private dcQ18S_Comp As DataColumn
        Private dcQ18S_Ecc As DataColumn
        Private dcQ18S_ImpDebito As DataColumn
        Private dcQ18S_CredTra As DataColumn
        ''' <summary>
        ''' Q19S has only Deb, Rimb and Ecc, like Q106S, Q15S and Q15RS below; none of these has
        ''' Comp or CredTra.
        ''' </summary>
        Private dcQ19S_Deb As DataColumn
        Private dcQ19S_Rimb As DataColumn
        Private dcQ19S_Ecc As DataColumn
        ''' <summary>
        ''' Q20S, Q23S and Q23CS each carry the common five. Q23S and Q23CS are separate groups
        ''' whose names differ by one letter, so a slip between them still compiles.
        ''' </summary>
        Private dcQ20S_Deb As DataColumn
        Private dcQ20S_Rimb As DataColumn
        Private dcQ20S_Comp As DataColumn
        Private dcQ20S_Ecc As DataColumn
        Private dcQ20S_CredTra As DataColumn
        Private dcQ23S_Deb As DataColumn
        Private dcQ23S_Rimb As DataColumn
        Private dcQ23S_Comp As DataColumn
        Private dcQ23S_Ecc As DataColumn
        Private dcQ23S_CredTra As DataColumn
        Private dcQ23CS_Deb As DataColumn
        Private dcQ23CS_Rimb As DataColumn
        Private dcQ23CS_Comp As DataColumn
        Private dcQ23CS_Ecc As DataColumn
        Private dcQ23CS_CredTra As DataColumn
        ''' <summary>
        ''' Q100S is declared before Q97S and Q105S, so numeric order of the group names differs
        ''' from declaration order. Anyone locating a group by its number cannot rely on position in
        ''' this list.
        ''' </summary>
        Private dcQ100S_Deb As DataColumn
        Private dcQ100S_Rimb As DataColumn
        Private dcQ100S_Comp As DataColumn
        Private dcQ100S_Ecc As DataColumn
        Private dcQ100S_CredTra As DataColumn
        Private dcQ97S_Deb As DataColumn
        Private dcQ97S_Rimb As DataColumn
        Private dcQ97S_Comp As DataColumn
        Private dcQ97S_Ecc As DataColumn
        Private dcQ97S_CredTra As DataColumn
        Private dcQ105S_Deb As DataColumn
        Private dcQ105S_Rimb As DataColumn
        Private dcQ105S_Comp As DataColumn
        Private dcQ105S_Ecc As DataColumn
        Private dcQ105S_CredTra As DataColumn
        Private dcQ106S_Deb As DataColumn
        Private dcQ106S_Rimb As DataColumn
        Private dcQ106S_Ecc As DataColumn
        Private dcQ15S_Deb As DataColumn
        Private dcQ15S_Rimb As DataColumn
        Private dcQ15S_Ecc As DataColumn
        Private dcQ15RS_Deb As DataColumn
        Private dcQ15RS_Rimb As DataColumn
        Private dcQ15RS_Ecc As DataColumn
        ''' <summary>
        ''' I1 declares seven fields, with SaldoVersato between Ecc and CredTra. The group named I,
        ''' declared later, puts SaldoVersato before Ecc and has no CredTra, so the two sets do not
        ''' line up position by position.
        ''' </summary>
        Private dcI1_Deb As DataColumn
        Private dcI1_Cred As DataColumn
        Private dcI1_Rimb As DataColumn
        Private dcI1_Comp As DataColumn
        Private dcI1_Ecc As DataColumn
        Private dcI1_SaldoVersato As DataColumn
        Private dcI1_CredTra As DataColumn
        ''' <summary>
        ''' I2 carries only the common five. It has no Cred, SaldoVersato or DI field, unlike I1
        ''' just above it.
        ''' </summary>
        Private dcI2_Deb As DataColumn
        Private dcI2_Rimb As DataColumn
        Private dcI2_Comp As DataColumn
        Private dcI2_Ecc As DataColumn
        Private dcI2_CredTra As DataColumn
        ''' <summary>
        ''' M declares seven fields, with ImpDaVers between Ecc and CredTra. M_DI is declared later
        ''' among the collected DI fields.
        ''' </summary>
        Private dcM_Deb As DataColumn
        Private dcM_Cred As DataColumn
        Private dcM_Rimb As DataColumn
        Private dcM_Comp As DataColumn
        Private dcM_Ecc As DataColumn
        Private dcM_ImpDaVers As DataColumn
        Private dcM_CredTra As DataColumn
        ''' <summary>
        ''' M3S carries the common five. It is a separate group from M3, declared after M2 with only
        ''' Deb, Rimb, Comp and Ecc; the two names differ by the trailing S alone.
        ''' </summary>
        Private dcM3S_Deb As DataColumn
        Private dcM3S_Rimb As DataColumn
        Private dcM3S_Comp As DataColumn
        Private dcM3S_Ecc As DataColumn
        Private dcM3S_CredTra As DataColumn
        ''' <summary>
        ''' T follows M's seven-field layout, with ImpSostDov where M has ImpDaVers. No other group
        ''' declares an ImpSostDov field, and T_DI is declared later.
        ''' </summary>
        Private dcT_Deb As DataColumn
        Private dcT_Cred As DataColumn
        Private dcT_Rimb As DataColumn
        Private dcT_Comp As DataColumn
        Private dcT_Ecc As DataColumn
        Private dcT_ImpSostDov As DataColumn
        Private dcT_CredTra As DataColumn
        ''' <summary>
        ''' T2 has Deb, Cred, Rimb, Comp and Ecc but no CredTra. T2S and T2SB further down are
        ''' separate groups that do carry CredTra.
        ''' </summary>
        Private dcT2_Deb As DataColumn
        Private dcT2_Cred As DataColumn
        Private dcT2_Rimb As DataColumn
        Private dcT2_Comp As DataColumn
        Private dcT2_Ecc As DataColumn
        ''' <summary>
        ''' M1 and M3 each declare only Deb, Rimb, Comp and Ecc. M2 between them adds Cred and
        ''' ImpDaVers here, and M2_DI later.
        ''' </summary>
        Private dcM1_Deb As DataColumn
        Private dcM1_Rimb As DataColumn
        Private dcM1_Comp As DataColumn
        Private dcM1_Ecc As DataColumn
        Private dcM2_Deb As DataColumn
        Private dcM2_Cred As DataColumn
        Private dcM2_Rimb As DataColumn
        Private dcM2_Comp As DataColumn
        ''' <summary>
        ''' ImpDaVers precedes Ecc in M2 but follows Ecc in group M. Code that pairs M and M2 fields
        ''' should match them by name, not by their place in the list.
        ''' </summary>
        Private dcM2_ImpDaVers As DataColumn
        Private dcM2_Ecc As DataColumn
        Private dcM3_Deb As DataColumn
        Private dcM3_Rimb As DataColumn
        Private dcM3_Comp As DataColumn
        Private dcM3_Ecc As DataColumn
        ''' <summary>
        ''' None of the E-suffixed groups from here through Q15E has a CredTra field, unlike their
        ''' S-suffixed counterparts above.
        ''' </summary>
        Private dcQ3E_Deb As DataColumn
        Private dcQ3E_Rimb As DataColumn
        Private dcQ3E_Comp As DataColumn
        Private dcQ3E_Ecc As DataColumn
        Private dcQ4E_Deb As DataColumn
        Private dcQ4E_Rimb As DataColumn
        Private dcQ4E_Comp As DataColumn
        Private dcQ4E_Ecc As DataColumn
        ''' <summary>
        ''' Q12E has six fields with ImpDebito before Ecc, whereas Q12S puts Ecc before ImpDebito.
        ''' Q12E_DI is declared later among the collected DI fields.
        ''' </summary>
        Private dcQ12E_Deb As DataColumn
        Private dcQ12E_Cred As DataColumn
        Private dcQ12E_Rimb As DataColumn
        Private dcQ12E_Comp As DataColumn
        Private dcQ12E_ImpDebito As DataColumn
        Private dcQ12E_Ecc As DataColumn
        ''' <summary>
        ''' Q18E has exactly the six suffixes of Q12E in the same order. Its DI field, Q18E_DI, sits
        ''' next to Q12E_DI further down.
        ''' </summary>
        Private dcQ18E_Deb As DataColumn
        Private dcQ18E_Cred As DataColumn
        Private dcQ18E_Rimb As DataColumn
        Private dcQ18E_Comp As DataColumn
        Private dcQ18E_ImpDebito As DataColumn
        Private dcQ18E_Ecc As DataColumn
        ''' <summary>
        ''' Q20E, Q23E and Q23CE each declare Deb, Rimb, Comp and Ecc, the same four as Q3E, Q4E and
        ''' Q15E.
        ''' </summary>
        Private dcQ20E_Deb As DataColumn
        Private dcQ20E_Rimb As DataColumn
        Private dcQ20E_Comp As DataColumn
        Private dcQ20E_Ecc As DataColumn
        Private dcQ23E_Deb As DataColumn
        Private dcQ23E_Rimb As DataColumn
        Private dcQ23E_Comp As DataColumn
        Private dcQ23E_Ecc As DataColumn
        Private dcQ23CE_Deb As DataColumn
        Private dcQ23CE_Rimb As DataColumn
        Private dcQ23CE_Comp As DataColumn
        Private dcQ23CE_Ecc As DataColumn
        ''' <summary>
        ''' Q25OE and Q25RE have no S-suffixed counterpart among the declarations here. Between them
        ''' they hold the only two Filler fields placed inside a group.
        ''' </summary>
        Private dcQ25OE_Deb As DataColumn
        Private dcQ25OE_Rimb As DataColumn
        ''' <summary>
        ''' Filler03 here and Filler04 below occupy the place where other groups put Comp, so Q25OE
        ''' and Q25RE have no Comp field of their own.
        ''' </summary>
        Private dcFiller03 As DataColumn
        Private dcQ25OE_Ecc As DataColumn
        Private dcQ25RE_Deb As DataColumn
        Private dcQ25RE_Rimb As DataColumn
        Private dcFiller04 As DataColumn
        Private dcQ25RE_Ecc As DataColumn
        Private dcQ15E_Deb As DataColumn
        Private dcQ15E_Rimb As DataColumn
        Private dcQ15E_Comp As DataColumn
        Private dcQ15E_Ecc As DataColumn
        Private dcI_Deb As DataColumn
        Private dcI_Cred As DataColumn
        Private dcI_Rimb As DataColumn
        Private dcI_Comp As DataColumn
        Private dcI_SaldoVersato As DataColumn
        Private dcI_Ecc As DataColumn
        ''' <summary>
        ''' IVAFEE and IVIEE each declare five fields here: the common five with Cred in place of
        ''' CredTra. Their DI and SaldoVersato fields are declared together near the end, and the
        ''' SalIVAFE and SalIVIE family spells the names with one fewer trailing E, so a search for
        ''' IVAFEE misses those.
        ''' </summary>
        Private dcIVAFEE_Deb As DataColumn
        Private dcIVAFEE_Cred As DataColumn
        Private dcIVAFEE_Rimb As DataColumn
        Private dcIVAFEE_Comp As DataColumn
        Private dcIVAFEE_Ecc As DataColumn
        Private dcIVIEE_Deb As DataColumn
        Private dcIVIEE_Cred As DataColumn
        Private dcIVIEE_Rimb As DataColumn
        Private dcIVIEE_Comp As DataColumn
        Private dcIVIEE_Ecc As DataColumn
        ''' <summary>
        ''' T2S is the only group whose DI field is declared alongside its other fields; every other
        ''' DI field is collected elsewhere. Cred here comes after CredTra, unlike Irpeg, K, M and
        ''' T, where Cred directly follows Deb.
        ''' </summary>
        Private dcT2S_Deb As DataColumn
        Private dcT2S_Rimb As DataColumn
        Private dcT2S_Comp As DataColumn
        Private dcT2S_Ecc As DataColumn
        Private dcT2S_CredTra As DataColumn
        Private dcT2S_Cred As DataColumn
        Private dcT2S_DI As DataColumn
        Private dcT2S_ImpDebito As DataColumn
        ''' <summary>
        ''' T2SB repeats T2S's first six suffixes in the same order, but it has neither DI nor
        ''' ImpDebito.
        ''' </summary>
        Private dcT2SB_Deb As DataColumn
        Private dcT2SB_Rimb As DataColumn
        Private dcT2SB_Comp As DataColumn
        Private dcT2SB_Ecc As DataColumn
        Private dcT2SB_CredTra As DataColumn
        Private dcT2SB_Cred As DataColumn
        ''' <summary>
        ''' T7 and T8 each carry the common five and nothing more.
        ''' </summary>
        Private dcT7_Deb As DataColumn
        Private dcT7_Rimb As DataColumn
        Private dcT7_Comp As DataColumn
        Private dcT7_Ecc As DataColumn
        Private dcT7_CredTra As DataColumn
        Private dcT8_Deb As DataColumn
        Private dcT8_Rimb As DataColumn
        Private dcT8_Comp As DataColumn
        Private dcT8_Ecc As DataColumn
        Private dcT8_CredTra As DataColumn
        ''' <summary>
        ''' SezII_EccCre and SezII_Rimb begin with SezII_. SezIITotComp and NumRighi_SezII, declared
        ''' much later, place SezII differently, so a prefix search on SezII_ misses them.
        ''' </summary>
        Private dcSezII_EccCre As DataColumn
        Private dcSezII_Rimb As DataColumn
        ''' <summary>
        ''' The UtiCreAltri numbering here jumps from 1 to 3.
        ''' </summary>
        Private dcUtiCreIrpeg As DataColumn
        Private dcUtiCreMaggIres As DataColumn
        Private dcUtiCreAltri1 As DataColumn
        Private dcUtiCreAltri3 As DataColumn
        ''' <summary>
        ''' The four UtiDimFlag fields are typed DataColumn like the rest. The Flag in their names
        ''' says nothing about the column's data type at this level.
        ''' </summary>
        Private dcCrTasSepUtiDimFlag As DataColumn
        Private dcCrBancheUtiDimFlag As DataColumn
        Private dcCrAdIdroUtiDimFlag As DataColumn
        Private dcCrTaxEtiUtiDimFlag As DataColumn
        Private dcRipTributi As DataColumn
        ''' <summary>
        ''' TotCreF24, TotCreIrap, TotCreCNM and TotCreComp are distinct from TotCreDimI and
        ''' TotCreDimII further down, although all six begin with TotCre.
        ''' </summary>
        Private dcTotCreF24 As DataColumn
        Private dcTotCreIrap As DataColumn
        Private dcTotCreCNM As DataColumn
        Private dcTotCreComp As DataColumn
        Private dcImpSosRidEsPrec As DataColumn
        Private dcImpSosRidEsCorr As DataColumn
        Private dcImpSosRidRate As DataColumn
        Private dcUtiDich As DataColumn
        ''' <summary>
        ''' SalIrpeg, SalIrap, Ac1Irpeg and Ac1Irap start the unsuffixed base that the P and D sets
        ''' below repeat with a trailing letter. The base's Ac2Irpeg and Ac2Irap come later, after
        ''' TotVersI.
        ''' </summary>
        Private dcSalIrpeg As DataColumn
        Private dcSalIrap As DataColumn
        Private dcAc1Irpeg As DataColumn
        Private dcAc1Irap As DataColumn
        Private dcImpSosAgr As DataColumn
        Private dcEccVersTS As DataColumn
        Private dcEccAgrRU As DataColumn
        ''' <summary>
        ''' The ImpSosQ names carry a number, sometimes followed by a c-number (Q25c4, Q38c2,
        ''' Q101c1) or a word such as Saldo, IAcc, IRata or Cod1. The numbers are not ascending:
        ''' Q69Cod1 precedes Q62Saldo and Q43Saldo.
        ''' </summary>
        Private dcImpSosQ8 As DataColumn
        Private dcImpSosQ9 As DataColumn
        Private dcImpSosQ14 As DataColumn
        Private dcImpSosIAS As DataColumn
        Private dcImpSosQ19 As DataColumn
        ''' <summary>
        ''' ImpSosQ19_Ires puts an underscore before Ires. The yearly families write Q19_3Ires and
        ''' Q19_2Ires with no underscore there, so one search pattern will not find both spellings.
        ''' </summary>
        Private dcImpSosQ19_Ires As DataColumn
        Private dcImpSosQ20 As DataColumn
        Private dcImpSosQ24 As DataColumn
        Private dcImpSosQ25c4 As DataColumn
        Private dcImpSosQ25c6 As DataColumn
        Private dcImpSosQ28 As DataColumn
        Private dcImpSosQ37 As DataColumn
        Private dcImpSosQ38c2 As DataColumn
        Private dcImpSosQ42 As DataColumn
        Private dcImpSosQ49Saldo As DataColumn
        Private dcImpSosQ49IAcc As DataColumn
        Private dcImpSosQ52 As DataColumn
        Private dcImpSosQ53 As DataColumn
        ''' <summary>
        ''' ImpSosQ58IRata and ImpSosQ60IRata have IIRata and IRata_2 variants declared far below,
        ''' near the X46 fields.
        ''' </summary>
        Private dcImpSosQ58IRata As DataColumn
        Private dcImpSosQ60IRata As DataColumn
        Private dcImpSosQ69Cod1 As DataColumn
        Private dcImpSosQ62Saldo As DataColumn
        ''' <summary>
        ''' ImpSosQ43Saldo and ImpSosQ62Saldo are declared apart from ImpSosQ43IAcc and
        ''' ImpSosQ62IAcc further down, so a search on one name of a pair will not show the other
        ''' next to it.
        ''' </summary>
        Private dcImpSosQ43Saldo As DataColumn
        Private dcImpSosNoleggio As DataColumn
        ''' <summary>
        ''' RiconosciQ92IRata and AffrancaQ93IRata are the only two fields in this run that do not
        ''' begin with ImpSos.
        ''' </summary>
        Private dcRiconosciQ92IRata As DataColumn
        Private dcAffrancaQ93IRata As DataColumn
        Private dcImpSosQ96 As DataColumn
        Private dcImpSosQ97 As DataColumn
        Private dcImpSosQ101c1 As DataColumn
        Private dcImpSosQ101c2 As DataColumn
        Private dcImpSosQ105 As DataColumn
        Private dcImpSosQ106 As DataColumn
        ''' <summary>
        ''' ImpSosT10 is separate from ImpSosT, ImpSosT29 and ImpSosT39 below. A prefix search on
        ''' ImpSosT10 also matches ImpSosT105_1, ImpSosT105_2 and ImpSosT107_1 further on.
        ''' </summary>
        Private dcImpSosT10 As DataColumn
        Private dcImpSosQ62IAcc As DataColumn
        Private dcImpSosQ43IAcc As DataColumn
        Private dcEccVersVS As DataColumn
        Private dcImpSosT As DataColumn
        Private dcImpSosT29 As DataColumn
        Private dcImpSosT39 As DataColumn
        ''' <summary>
        ''' ImpSosM, ImpSosM4, ImpSosM5 and ImpSosMSezII belong together by name despite the blank
        ''' line. ImpSosMRataI_2 and ImpSosMRataI_2_2 are declared far below.
        ''' </summary>
        Private dcImpSosM As DataColumn

        Private dcImpSosM4 As DataColumn
        Private dcImpSosM5 As DataColumn
        Private dcImpSosMSezII As DataColumn
        Private dcAc1QuadroM As DataColumn
        Private dcTotAdegua As DataColumn
        ''' <summary>
        ''' The IvaStudi fields end in the single letters E, F and G. TotStudi, just after them, has
        ''' a D-suffixed twin in the D set.
        ''' </summary>
        Private dcIvaStudi_E As DataColumn
        Private dcIvaStudi_F As DataColumn
        Private dcIvaStudi_G As DataColumn
        Private dcTotStudi As DataColumn
        ''' <summary>
        ''' DirCamPrinc, DirCamUniLoc and DirCamTot are declared here, apart from the other DirCam
        ''' fields grouped under the DIRITTO CAMERALE heading further down.
        ''' </summary>
        Private dcDirCamPrinc As DataColumn
        Private dcDirCamUniLoc As DataColumn
        Private dcDirCamTot As DataColumn
        Private dcImpostaRM As DataColumn
        Private dcImpostaRM_IAcc As DataColumn
        Private dcTotXRata_Ires As DataColumn
        Private dcTotXRata_Magg As DataColumn
        ''' <summary>
        ''' TotXRata_AddIRes writes IRes with a capital R, while Ac2AddIres uses a lower-case r.
        ''' Visual Basic ignores the difference, but a case-sensitive text search does not.
        ''' </summary>
        Private dcTotXRata_AddIRes As DataColumn
        ''' <summary>
        ''' ImpSos18_RT_3 is the only 18 field in the RT series. ImpSos19_RT_3 and the ImpSos20_RT
        ''' fields are declared far below.
        ''' </summary>
        Private dcImpSos18_RT_3 As DataColumn
        Private dcTotSal As DataColumn
        Private dcTotCreDimI As DataColumn
        Private dcTotVersI As DataColumn
        ''' <summary>
        ''' Ac2QuadroM, Ac2Q49 and Ac2AddIres have no P or D twins in the sets further down.
        ''' Conversely, the AltreImpIAcc and AltreImpIIAcc fields of those sets have no unsuffixed
        ''' twin here.
        ''' </summary>
        Private dcAc2Irpeg As DataColumn
        Private dcAc2Irap As DataColumn
        Private dcAc2QuadroM As DataColumn
        Private dcAc2Q49 As DataColumn
        Private dcAc2MaggIres As DataColumn
        Private dcAc2AddIres As DataColumn
        Private dcTotAccII As DataColumn
        Private dcTotCreDimII As DataColumn
        Private dcTotVersII As DataColumn
        Private dcTotVers As DataColumn

        Private dcTipoCalcAcc As DataColumn
        Private dcVerificaAcconti As DataColumn
        ''' <summary>
        ''' These cover each combination of Ac1 or Ac2, Ires or Irap, and DovOld or VerOld, eight
        ''' fields in all, followed by four Corr fields. An underscore separates Ac1 from Ires here,
        ''' unlike Ac1Irpeg above.
        ''' </summary>
        Private dcAc1_IresDovOld As DataColumn
        Private dcAc1_IresVerOld As DataColumn
        Private dcAc2_IresDovOld As DataColumn
        Private dcAc2_IresVerOld As DataColumn
        Private dcAc1_IrapDovOld As DataColumn
        Private dcAc1_IrapVerOld As DataColumn
        Private dcAc2_IrapDovOld As DataColumn
        Private dcAc2_IrapVerOld As DataColumn
        Private dcAc1_IresCorr As DataColumn
        Private dcAc2_IresCorr As DataColumn
        Private dcAc1_IrapCorr As DataColumn
        Private dcAc2_IrapCorr As DataColumn
        ''' <summary>
        ''' TR3 totals are built from TR3, a Roman rata number, RataTot, an optional token, and a
        ''' two-digit number. The 18 set here has only the VI rata, with Com, Ban and Add.
        ''' </summary>
        Private dcTR3VIRataTot_18 As DataColumn
        Private dcTR3VIRataTot_Com_18 As DataColumn
        Private dcTR3VIRataTot_Ban_18 As DataColumn
        Private dcTR3VIRataTot_Add_18 As DataColumn
        Private dcImpSos21_Q09_3 As DataColumn
        Private dcImpSos21_Q14_3 As DataColumn
        Private dcImpSos21_Q19_3 As DataColumn
        Private dcImpSos21_Q19_3Ires As DataColumn
        Private dcImpSos21_Q24_3 As DataColumn
        Private dcImpSos21_Q52_3 As DataColumn
        Private dcImpSos21_Q58_3 As DataColumn
        Private dcImpSos21_Q60_3 As DataColumn
        Private dcImpSos21_Q61_3 As DataColumn
        ''' <summary>
        ''' Here the Sup token follows the number (Q92_3_Sup), while the ImpSos20 through ImpSos23
        ''' families put it first (Q92Sup_4). A search on one spelling misses the other.
        ''' </summary>
        Private dcImpSos21_Q92_3_Sup As DataColumn
        Private dcImpSos21_Q92_3_Inf As DataColumn
        Private dcImpSos21_Q102_3 As DataColumn
        Private dcImpSos21_Q103_3 As DataColumn
        Private dcImpSos21_Q110_3 As DataColumn
        ''' <summary>
        ''' MIII_3_Giu and MIII_3_Nov pair with RT105IIIRata_21_Giu and RT105IIIRata_21_Nov a few
        ''' fields below. These are the only Giu and Nov names in the class.
        ''' </summary>
        Private dcImpSos21_MIII_3_Giu As DataColumn
        Private dcImpSos21_MIII_3_Nov As DataColumn
        ''' <summary>
        ''' The III-rata totals for 21 use Com, Ban, Add and Soc. The IV and V totals for 21,
        ''' declared later, use Com, InF, SoF and Add instead.
        ''' </summary>
        Private dcTR3IIIRataTot_21 As DataColumn
        Private dcTR3IIIRataTot_Com_21 As DataColumn
        Private dcTR3IIIRataTot_Ban_21 As DataColumn
        Private dcTR3IIIRataTot_Add_21 As DataColumn
        Private dcTR3IIIRataTot_Soc_21 As DataColumn
        Private dcRT105IIIRata_21_Giu As DataColumn
        Private dcRT105IIIRata_21_Nov As DataColumn
        ''' <summary>
        ''' ImpSos20 and ImpSos19 fields are interleaved here, and the ImpSos20 _5 entries come
        ''' later, after the TR3 totals.
        ''' </summary>
        Private dcImpSos20_Q09_4 As DataColumn
        Private dcImpSos20_Q14_4 As DataColumn
        Private dcImpSos19_Q09_5 As DataColumn
        Private dcImpSos19_Q14_5 As DataColumn
        ''' <summary>
        ''' The 19 and 20 totals here are interleaved by token rather than grouped by year. Each of
        ''' the base, Com, Ban and Add rows lists IV-20, V-19 and VI-19 in turn, and Con appears on
        ''' the IV-20 total alone.
        ''' </summary>
        Private dcTR3IVRataTot_20 As DataColumn
        Private dcTR3VRataTot_19 As DataColumn
        Private dcTR3VIRataTot_19 As DataColumn
        Private dcTR3IVRataTot_Com_20 As DataColumn
        Private dcTR3VRataTot_Com_19 As DataColumn
        Private dcTR3VIRataTot_Com_19 As DataColumn
        Private dcTR3IVRataTot_Ban_20 As DataColumn
        Private dcTR3VRataTot_Ban_19 As DataColumn
        Private dcTR3VIRataTot_Ban_19 As DataColumn
        Private dcTR3IVRataTot_Add_20 As DataColumn
        Private dcTR3VRataTot_Add_19 As DataColumn
        Private dcTR3VIRataTot_Add_19 As DataColumn
        Private dcTR3IVRataTot_Con_20 As DataColumn
        ''' <summary>
        ''' ImpSos20 Q92Sup and Q93Sup run _5 and _6. ImpSos20_Q92_4 and ImpSos20_Q93_4, declared
        ''' much later, leave out the Sup token.
        ''' </summary>
        Private dcImpSos20_Q09_5 As DataColumn
        Private dcImpSos20_Q14_5 As DataColumn
        Private dcImpSos20_Q92Sup_5 As DataColumn
        Private dcImpSos20_Q92Sup_6 As DataColumn
        Private dcImpSos20_Q93Sup_5 As DataColumn
        Private dcImpSos20_Q93Sup_6 As DataColumn
        ''' <summary>
        ''' For 20, the V-rata total uses InF and SoF, while the IV-rata total above uses Ban and
        ''' Con, so the two rate do not share a token set.
        ''' </summary>
        Private dcTR3VRataTot_20 As DataColumn
        Private dcTR3VRataTot_Com_20 As DataColumn
        Private dcTR3VRataTot_InF_20 As DataColumn
        Private dcTR3VRataTot_SoF_20 As DataColumn
        Private dcTR3VRataTot_Add_20 As DataColumn
        Private dcImpSos21_Q09_4 As DataColumn
        Private dcImpSos21_Q09_5 As DataColumn
        Private dcImpSos21_Q14_4 As DataColumn
        Private dcImpSos21_Q14_5 As DataColumn
        Private dcImpSos21_Q92Sup_4 As DataColumn
        Private dcImpSos21_Q92Sup_5 As DataColumn
        Private dcImpSos21_Q92Sup_6 As DataColumn
        Private dcImpSos21_Q93Sup_4 As DataColumn
        Private dcImpSos21_Q93Sup_5 As DataColumn
        Private dcImpSos21_Q93Sup_6 As DataColumn
        ''' <summary>
        ''' The Q110 rata fields for 21 run IV to VI, while those for 22 below start at III.
        ''' </summary>
        Private dcQ110IVRata_21 As DataColumn
        Private dcQ110VRata_21 As DataColumn
        Private dcQ110VIRata_21 As DataColumn
        Private dcTR3IVRataTot_21 As DataColumn
        Private dcTR3VRataTot_21 As DataColumn
        Private dcTR3IVRataTot_Com_21 As DataColumn
        Private dcTR3VRataTot_Com_21 As DataColumn
        Private dcTR3IVRataTot_InF_21 As DataColumn
        Private dcTR3VRataTot_InF_21 As DataColumn
        Private dcTR3IVRataTot_SoF_21 As DataColumn
        Private dcTR3VRataTot_SoF_21 As DataColumn
        Private dcTR3IVRataTot_Add_21 As DataColumn
        Private dcTR3VRataTot_Add_21 As DataColumn
        ''' <summary>
        ''' ImpSos22 Q09 and Q14 run _3 to _5 here; their _2 entries are declared after Filler01
        ''' near the end.
        ''' </summary>
        Private dcImpSos22_Q09_3 As DataColumn
        Private dcImpSos22_Q09_4 As DataColumn
        Private dcImpSos22_Q09_5 As DataColumn
        Private dcImpSos22_Q14_3 As DataColumn
        Private dcImpSos22_Q14_4 As DataColumn
        Private dcImpSos22_Q14_5 As DataColumn
        ''' <summary>
        ''' ImpSos22 has a Q19_3Ires twin, but its Q19_2, declared later, has none. ImpSos23
        ''' declares both Q19_2Ires and Q19_3Ires.
        ''' </summary>
        Private dcImpSos22_Q19_3 As DataColumn
        Private dcImpSos22_Q19_3Ires As DataColumn
        Private dcImpSos22_Q24_3 As DataColumn
        Private dcImpSos22_Q52_3 As DataColumn
        ''' <summary>
        ''' ImpSos22_Q58_2, Q60_2 and Q61_2 are separate fields from ImpSos22_RQ58_2, RQ60_2 and
        ''' RQ61_2 declared further down. The names differ only by the R, so swapping one for bridator
        ''' twin still compiles.
        ''' </summary>
        Private dcImpSos22_Q58_2 As DataColumn
        Private dcImpSos22_Q60_2 As DataColumn
        Private dcImpSos22_Q61_2 As DataColumn
        ''' <summary>
        ''' ImpSos22 Q92Sup and Q93Sup run _3 to _6, while ImpSos21 runs _4 to _6 and ImpSos23 runs
        ''' _2 to _6.
        ''' </summary>
        Private dcImpSos22_Q92Sup_3 As DataColumn
        Private dcImpSos22_Q92Sup_4 As DataColumn
        Private dcImpSos22_Q92Sup_5 As DataColumn
        Private dcImpSos22_Q92Sup_6 As DataColumn
        Private dcImpSos22_Q93Sup_3 As DataColumn
        Private dcImpSos22_Q93Sup_4 As DataColumn
        Private dcImpSos22_Q93Sup_5 As DataColumn
        Private dcImpSos22_Q93Sup_6 As DataColumn
        Private dcQ110IIIRata_22 As DataColumn
        Private dcQ110IVRata_22 As DataColumn
        Private dcQ110VRata_22 As DataColumn
        Private dcQ110VIRata_22 As DataColumn
        ''' <summary>
        ''' ImpSos22_MIII_2_2 and ImpSos23_MIII_2_2 differ only in the year digits.
        ''' </summary>
        Private dcImpSos22_MIII_2_2 As DataColumn
        ''' <summary>
        ''' The II-rata totals for 22 (TR3IIRataTot_22 and bridator siblings) are declared further down.
        ''' They use Ban and Soc, where these III to V totals use InF and SoF.
        ''' </summary>
        Private dcTR3IIIRataTot_22 As DataColumn
        Private dcTR3IVRataTot_22 As DataColumn
        Private dcTR3VRataTot_22 As DataColumn
        Private dcTR3IIIRataTot_Com_22 As DataColumn
        Private dcTR3IVRataTot_Com_22 As DataColumn
        Private dcTR3VRataTot_Com_22 As DataColumn
        Private dcTR3IIIRataTot_InF_22 As DataColumn
        Private dcTR3IVRataTot_InF_22 As DataColumn
        Private dcTR3VRataTot_InF_22 As DataColumn
        Private dcTR3IIIRataTot_SoF_22 As DataColumn
        Private dcTR3IVRataTot_SoF_22 As DataColumn
        Private dcTR3VRataTot_SoF_22 As DataColumn
        Private dcTR3IIIRataTot_Add_22 As DataColumn
        Private dcTR3IVRataTot_Add_22 As DataColumn
        Private dcTR3VRataTot_Add_22 As DataColumn
        Private dcTotIIRata_22_2 As DataColumn
        ''' <summary>
        ''' ImpSos23 Q09 and Q14 each run the full _2 to _5 range in one block.
        ''' </summary>
        Private dcImpSos23_Q09_2 As DataColumn
        Private dcImpSos23_Q09_3 As DataColumn
        Private dcImpSos23_Q09_4 As DataColumn
        Private dcImpSos23_Q09_5 As DataColumn
        Private dcImpSos23_Q14_2 As DataColumn
        Private dcImpSos23_Q14_3 As DataColumn
        Private dcImpSos23_Q14_4 As DataColumn
        Private dcImpSos23_Q14_5 As DataColumn
        Private dcImpSos23_Q19_2 As DataColumn
        Private dcImpSos23_Q19_2Ires As DataColumn
        Private dcImpSos23_Q19_3 As DataColumn
        Private dcImpSos23_Q19_3Ires As DataColumn
        Private dcImpSos23_Q24_2 As DataColumn
        Private dcImpSos23_Q24_3 As DataColumn
        Private dcImpSos23_Q52_2 As DataColumn
        Private dcImpSos23_Q52_3 As DataColumn
        Private dcImpSos23_Q58_2 As DataColumn
        ''' <summary>
        ''' Q58_2 and Q58_2_2 are two distinct fields, as are Q60_2 and Q60_2_2 below. Using one in
        ''' place of the other compiles without complaint.
        ''' </summary>
        Private dcImpSos23_Q58_2_2 As DataColumn
        Private dcImpSos23_Q58_3 As DataColumn
        Private dcImpSos23_Q60_2 As DataColumn
        Private dcImpSos23_Q60_2_2 As DataColumn
        Private dcImpSos23_Q60_3 As DataColumn
        Private dcImpSos23_Q92Sup_2 As DataColumn
        Private dcImpSos23_Q92Sup_3 As DataColumn
        Private dcImpSos23_Q92Sup_4 As DataColumn
        Private dcImpSos23_Q92Sup_5 As DataColumn
        Private dcImpSos23_Q92Sup_6 As DataColumn
        Private dcImpSos23_Q93Sup_2 As DataColumn
        Private dcImpSos23_Q93Sup_3 As DataColumn
        Private dcImpSos23_Q93Sup_4 As DataColumn
        Private dcImpSos23_Q93Sup_5 As DataColumn
        Private dcImpSos23_Q93Sup_6 As DataColumn
        ''' <summary>
        ''' MIII_2_2 and MIII_2_2_2 are separate fields that differ only by a trailing _2.
        ''' </summary>
        Private dcImpSos23_MIII_2_2 As DataColumn
        Private dcImpSos23_MIII_2_2_2 As DataColumn
        Private dcImpSos23_MIII_3_2 As DataColumn
        ''' <summary>
        ''' The 23 totals run II to V with Com, InF and Add, but no SoF token appears for 23, unlike
        ''' 21 and 22.
        ''' </summary>
        Private dcTR3IIRataTot_23 As DataColumn
        Private dcTR3IIIRataTot_23 As DataColumn
        Private dcTR3IVRataTot_23 As DataColumn
        Private dcTR3VRataTot_23 As DataColumn
        Private dcTR3IIRataTot_Com_23 As DataColumn
        Private dcTR3IIIRataTot_Com_23 As DataColumn
        Private dcTR3IVRataTot_Com_23 As DataColumn
        Private dcTR3VRataTot_Com_23 As DataColumn
        Private dcTR3IIRataTot_InF_23 As DataColumn
        Private dcTR3IIIRataTot_InF_23 As DataColumn
        Private dcTR3IVRataTot_InF_23 As DataColumn
        Private dcTR3VRataTot_InF_23 As DataColumn
        Private dcTR3IIRataTot_Add_23 As DataColumn
        Private dcTR3IIIRataTot_Add_23 As DataColumn
        Private dcTR3IVRataTot_Add_23 As DataColumn
        Private dcTR3VRataTot_Add_23 As DataColumn
        ''' <summary>
        ''' TotIIRata_23_2 and TotIIRata_23_2_2 are distinct, as are the TotIIRata107 and
        ''' TotIIIRata107 pair after Filler02.
        ''' </summary>
        Private dcTotIIRata_23_2 As DataColumn
        Private dcTotIIRata_23_2_2 As DataColumn
        Private dcTotIIIRata_23_2 As DataColumn
        ''' <summary>
        ''' Filler02 sits between TotIIIRata_23_2 and TotIIRata107_23_2_2. The Filler numbers 01 to
        ''' 04 do not follow declaration order, and Filler01 is declared last.
        ''' </summary>
        Private dcFiller02 As DataColumn
        Private dcTotIIRata107_23_2_2 As DataColumn
        Private dcTotIIIRata107_23_2 As DataColumn

        Private dcImpSosResidua As DataColumn
        Private dcCalc_Cam As DataColumn

        Private dcTipoSez As DataColumn
        Private dcStartUp As DataColumn

        Private dcDataRegImprese As DataColumn
        Private dcIscritto As DataColumn
        ''' <summary>
        ''' Iscritto and IscrittoREA differ only by the trailing REA.
        ''' </summary>
        Private dcIscrittoREA As DataColumn
        Private dcTipoImpresa As DataColumn
        Private dcCodEnteLoc As DataColumn
        Private dcTipoCateg As DataColumn
        Private dcTipoSogg As DataColumn
        Private dcConfFatt As DataColumn

        ' DIRITTO CAMERALE
        Private dcCalc_Fatt As DataColumn
        ''' <summary>
        ''' E_Fatturato is the only field whose name begins with E_. It is not part of the
        ''' E-suffixed groups such as Q3E.
        ''' </summary>
        Private dcE_Fatturato As DataColumn
        Private dcDirCamDovuto As DataColumn
        Private dcPagato As DataColumn
        Private dcDirCamVers As DataColumn
        Private dcDirAnnuo As DataColumn
        Private dcDirAnnuoTot As DataColumn
        Private dcPercMagg As DataColumn
        Private dcImpMagg As DataColumn
        Private dcDirCamVersSede As DataColumn
        Private dcDirCamAnnoRif As DataColumn
        Private dcNumUniLoc As DataColumn
        Private dcDirCamDovLoc As DataColumn

        ''' <summary>
        ''' The Irap group has no Deb field, unlike the Irpeg group it otherwise mirrors.
        ''' </summary>
        Private dcIrap_Cred As DataColumn
        Private dcIrap_Rimb As DataColumn
        Private dcIrap_Comp As DataColumn
        Private dcIrap_Ecc As DataColumn
        Private dcIrap_CredTra As DataColumn

        ' TOTALI ACCONTI PRIMA RATA
        Private dcSalIrpegP As DataColumn
        Private dcSalIrapP As DataColumn
        Private dcAc1IrpegP As DataColumn
        Private dcAc1IrapP As DataColumn
        Private dcImpSosQ62SaldoP As DataColumn
        Private dcImpSosQ62IAccP As DataColumn
        ''' <summary>
        ''' AltreImpIAccP and AltreImpIIAccP have no unsuffixed counterpart. Each field in this P
        ''' set has a D twin below, in the same order.
        ''' </summary>
        Private dcAltreImpIAccP As DataColumn
        Private dcTotSalP As DataColumn
        Private dcTotCreDimIP As DataColumn
        Private dcTotVersIP As DataColumn
        Private dcAc2IrpegP As DataColumn
        Private dcAc2IrapP As DataColumn
        Private dcAc2MaggIresP As DataColumn
        Private dcAltreImpIIAccP As DataColumn
        Private dcTotAccIIP As DataColumn
        Private dcTotCreDimIIP As DataColumn
        Private dcTotVersIIP As DataColumn
        Private dcTotVersP As DataColumn

        ' TOTALI ACCONTI DOPO RATA
        Private dcSalIrpegD As DataColumn
        Private dcSalIrapD As DataColumn
        Private dcAc1IrpegD As DataColumn
        Private dcAc1IrapD As DataColumn
        Private dcImpSosQ62SaldoD As DataColumn
        Private dcImpSosQ62IAccD As DataColumn
        ''' <summary>
        ''' TotStudiD has no counterpart in the P set above, so the P and D sets are not one-to-one.
        ''' Code pairing them field by field cannot assume a P twin exists for every D field.
        ''' </summary>
        Private dcTotStudiD As DataColumn
        Private dcAltreImpIAccD As DataColumn
        Private dcTotSalD As DataColumn
        ''' <summary>
        ''' TotCreDimID is TotCreDimI with the set letter D appended, just as TotVersIID is
        ''' TotVersII plus D. The trailing letters must be read with that split in mind.
        ''' </summary>
        Private dcTotCreDimID As DataColumn
        Private dcTotVersID As DataColumn
        Private dcAc2IrpegD As DataColumn
        Private dcAc2IrapD As DataColumn
        Private dcAc2MaggIresD As DataColumn
        Private dcAltreImpIIAccD As DataColumn
        Private dcTotAccIID As DataColumn
        Private dcTotCreDimIID As DataColumn
        Private dcTotVersIID As DataColumn
        Private dcTotVersD As DataColumn
        Private dcRipDaConsolidato As DataColumn
        Private dcTassPlusvIres As DataColumn
        ''' <summary>
        ''' TassPlusv comes in four fields, ending Ires, Magg, IntFin and Add.
        ''' </summary>
        Private dcTassPlusvMagg As DataColumn
        Private dcTassPlusvIntFin As DataColumn
        Private dcTassPlusvAdd As DataColumn
        Private dcDetraInvStartUp As DataColumn
        Private dcIntUtiInvStartUp As DataColumn
        Private dcIres_TotIV_Rid As DataColumn
        Private dcModCompInt As DataColumn
        Private dcAc1_Ires20 As DataColumn
        Private dcAc2_Ires20 As DataColumn
        Private dcAc1_Irap20 As DataColumn

        ''' <summary>
        ''' Ac2_Irap20 belongs with the three Ac1_ and Ac2_ 20 fields above it, despite the blank
        ''' line.
        ''' </summary>
        Private dcAc2_Irap20 As DataColumn
        Private dcImpSosQ10 As DataColumn
        Private dcSezIITotComp As DataColumn
        Private dcNumRighi_SezII As DataColumn
        ''' <summary>
        ''' The DI fields are collected here in two runs, split by a blank line. Every group with
        ''' ImpDebito has a DI field, while K, Q11S, T2, T2SB and Irap have Cred but no DI.
        ''' </summary>
        Private dcIrpeg_DI As DataColumn
        Private dcI1_DI As DataColumn
        Private dcM_DI As DataColumn
        Private dcQ11BS_DI As DataColumn
        Private dcQ12S_DI As DataColumn
        Private dcQ18S_DI As DataColumn

        Private dcT_DI As DataColumn
        Private dcM2_DI As DataColumn
        Private dcQ12E_DI As DataColumn
        Private dcQ18E_DI As DataColumn
        Private dcI_DI As DataColumn
        Private dcK_DaRK As DataColumn

        ''' <summary>
        ''' ImpSos19_RT_3 and the ImpSos20_RT fields continue the RT series begun by ImpSos18_RT_3
        ''' far above. The _2_2 and _3_2 variants are declared further on.
        ''' </summary>
        Private dcImpSos19_RT_3 As DataColumn
        Private dcQ11AS_DI As DataColumn
        Private dcImpSos20_RT_2 As DataColumn
        Private dcImpSos20_RT_3 As DataColumn

        Private dcSalIVAFE As DataColumn
        Private dcAc1IVAFE As DataColumn
        Private dcSalIVIE As DataColumn
        Private dcAc1IVIE As DataColumn
        Private dcAc2IVAFE As DataColumn
        Private dcAc2IVIE As DataColumn

        ''' <summary>
        ''' W2_CalcCredIRES and W_CalcCredIRES write IRES in capitals, where most names use Ires.
        ''' Visual Basic treats the spellings alike.
        ''' </summary>
        Private dcW2_CalcCredIRES As DataColumn
        Private dcW_CalcCredIRES As DataColumn
        ''' <summary>
        ''' ImpSosT105_2 is declared here, before ImpSosT105_1 further down.
        ''' </summary>
        Private dcImpSosT105_2 As DataColumn
        Private dcTotIRataT_2 As DataColumn
        Private dcImpSosMRataI_2 As DataColumn
        ''' <summary>
        ''' ImpSos20_RT_2_2 and ImpSos20_RT_3_2 are separate from ImpSos20_RT_2 and ImpSos20_RT_3
        ''' declared earlier; the trailing _2 is the only difference.
        ''' </summary>
        Private dcImpSos20_RT_2_2 As DataColumn

        Private dcImpSos20_RT_3_2 As DataColumn
        ''' <summary>
        ''' X46Firma and X46Firma_2 are separate fields, and X46_A, X46_B and X46_C differ only by
        ''' their last letter.
        ''' </summary>
        Private dcX46EsoneroGar As DataColumn
        Private dcX46Firma As DataColumn
        Private dcX46Interpello As DataColumn
        Private dcX46_A As DataColumn
        Private dcX46_B As DataColumn
        Private dcX46_C As DataColumn
        Private dcX46Firma_2 As DataColumn
        Private dcNumModSezIV As DataColumn
        Private dcTotSez_IV As DataColumn
        Private dcImpSos20_Q92_4 As DataColumn
        Private dcImpSos20_Q93_4 As DataColumn
        Private dcImpSosQ58IIRata As DataColumn
        ''' <summary>
        ''' ImpSosQ58IRata_2 and ImpSosQ60IRata_2 are distinct from ImpSosQ58IRata and
        ''' ImpSosQ60IRata declared earlier.
        ''' </summary>
        Private dcImpSosQ58IRata_2 As DataColumn
        Private dcImpSosQ60IIRata As DataColumn
        Private dcImpSosQ60IRata_2 As DataColumn
        Private dcImpSosT105_1 As DataColumn
        Private dcImpSosMRataI_2_2 As DataColumn
        Private dcI_Ac1IrpegSto As DataColumn
        Private dcI_Ac1IrapSto As DataColumn
        Private dcI_Ac2IrpegSto As DataColumn
        Private dcI_Ac2IrapSto As DataColumn


        Private dcIVAFEE_DI As DataColumn
        Private dcIVAFEE_SaldoVersato As DataColumn
        Private dcIVIEE_DI As DataColumn
        Private dcIVIEE_SaldoVersato As DataColumn
        ''' <summary>
        ''' ImpSosT107_1 has no _2 partner here, unlike ImpSosT105.
        ''' </summary>
        Private dcImpSosT107_1 As DataColumn
        Private dcFiller01 As DataColumn

        ''' <summary>
        ''' These _2 entries complete the ImpSos22 ranges begun with _3 above, for Q09, Q14, Q19,
        ''' Q24 and Q52.
        ''' </summary>
        Private dcImpSos22_Q09_2 As DataColumn
        Private dcImpSos22_Q14_2 As DataColumn
        Private dcImpSos22_Q19_2 As DataColumn
        Private dcImpSos22_Q24_2 As DataColumn
        Private dcImpSos22_Q52_2 As DataColumn
        ''' <summary>
        ''' The RQ fields for 22 come in _3 and _2 pairs. Each is a distinct field from the
        ''' ImpSos22_Q58_2, Q60_2 and Q61_2 declared earlier.
        ''' </summary>
        Private dcImpSos22_RQ58_3 As DataColumn
        ''' <summary>
        ''' In this run each _3 field is declared before its _2 twin, the reverse of the ascending
        ''' order used elsewhere.
        ''' </summary>
        Private dcImpSos22_RQ58_2 As DataColumn
        Private dcImpSos22_RQ60_3 As DataColumn
        Private dcImpSos22_RQ60_2 As DataColumn


    End Class

End Class
