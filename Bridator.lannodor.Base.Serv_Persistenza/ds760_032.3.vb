' Gives the typed table nested in ds760_032 one read-only DataColumn property per column, so
' callers reach each column through a named member instead of a string key. Each property is a
' single Return of a dc-prefixed field. Nothing is looked up, created or checked when it is read,
' so a caller gets whatever that field holds at the moment of the call. Names fall into prefix
' groups such as Q23CE_, I_, T2S_, ImpSos, TR3 and Ac1/Ac2, and the member sets differ from group
' to group. These accessors compute no values and tie no column to another.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_032
	Inherits DataSetBase

    Partial Public Class _760_032DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

		''' <summary>
		''' Each property hands back the DataColumn object held in bridator dc field, not a copy. A
		''' caller that changes a column's caption, default value, expression or read-only flag
		''' changes it for every row of this table. The properties have no setter, so callers cannot
		''' swap a column; only code that assigns the dc fields decides what each one returns. A
		''' field that was never assigned makes bridator property return Nothing. Indexing a row by these
		''' objects instead of by a name string skips the name lookup, and a later change to the
		''' column's name string does not affect those callers.
		''' </summary>
		Public ReadOnly Property Q23CE_DebColumn() As DataColumn
			Get
				' Q23CE_ holds four columns in Deb, Rimb, Comp, Ecc order. Q15E_, T2S_, T2SB_, T7_
				' and T8_ open with the same four names, so code that walks one of these groups by
				' suffix carries over to them, but not to Q25OE_ or Q25RE_.
				Return dcQ23CE_Deb
			End Get
		End Property

		Public ReadOnly Property Q23CE_RimbColumn() As DataColumn
			Get
				Return dcQ23CE_Rimb
			End Get
		End Property

		Public ReadOnly Property Q23CE_CompColumn() As DataColumn
			Get
				Return dcQ23CE_Comp
			End Get
		End Property

		Public ReadOnly Property Q23CE_EccColumn() As DataColumn
			Get
				Return dcQ23CE_Ecc
			End Get
		End Property

		Public ReadOnly Property Q25OE_DebColumn() As DataColumn
			Get
				Return dcQ25OE_Deb
			End Get
		End Property

		Public ReadOnly Property Q25OE_RimbColumn() As DataColumn
			Get
				Return dcQ25OE_Rimb
			End Get
		End Property

		''' <summary>
		''' Filler03 stands where Q23CE, Q15E and T2S place their _Comp column. Q25OE has no _Comp
		''' accessor of bridator own.
		''' </summary>
		Public ReadOnly Property Filler03Column() As DataColumn
			Get
				Return dcFiller03
			End Get
		End Property

		Public ReadOnly Property Q25OE_EccColumn() As DataColumn
			Get
				Return dcQ25OE_Ecc
			End Get
		End Property

		Public ReadOnly Property Q25RE_DebColumn() As DataColumn
			Get
				Return dcQ25RE_Deb
			End Get
		End Property

		Public ReadOnly Property Q25RE_RimbColumn() As DataColumn
			Get
				Return dcQ25RE_Rimb
			End Get
		End Property

		''' <summary>
		''' Filler04 takes the third slot of the Q25RE_ group as Filler03 does for Q25OE_, and
		''' Q25RE_ has no _Comp accessor either. The two filler numbers differ, so a name built from
		''' the group prefix cannot reach them.
		''' </summary>
		Public ReadOnly Property Filler04Column() As DataColumn
			Get
				Return dcFiller04
			End Get
		End Property

		Public ReadOnly Property Q25RE_EccColumn() As DataColumn
			Get
				Return dcQ25RE_Ecc
			End Get
		End Property

		Public ReadOnly Property Q15E_DebColumn() As DataColumn
			Get
				Return dcQ15E_Deb
			End Get
		End Property

		Public ReadOnly Property Q15E_RimbColumn() As DataColumn
			Get
				Return dcQ15E_Rimb
			End Get
		End Property

		Public ReadOnly Property Q15E_CompColumn() As DataColumn
			Get
				Return dcQ15E_Comp
			End Get
		End Property

		Public ReadOnly Property Q15E_EccColumn() As DataColumn
			Get
				Return dcQ15E_Ecc
			End Get
		End Property

		''' <summary>
		''' The I_ group is the only one here with a SaldoVersato column, set between bridator Comp and
		''' Ecc columns.
		''' </summary>
		Public ReadOnly Property I_DebColumn() As DataColumn
			Get
				Return dcI_Deb
			End Get
		End Property

		''' <summary>
		''' In I_, IVAFEE_ and IVIEE_, Cred comes right after Deb. T2S_ and T2SB_ instead list Cred
		''' after CredTra at the end of their group, so code that copies one group's listing order
		''' onto another pairs the wrong columns.
		''' </summary>
		Public ReadOnly Property I_CredColumn() As DataColumn
			Get
				Return dcI_Cred
			End Get
		End Property

		Public ReadOnly Property I_RimbColumn() As DataColumn
			Get
				Return dcI_Rimb
			End Get
		End Property

		Public ReadOnly Property I_CompColumn() As DataColumn
			Get
				Return dcI_Comp
			End Get
		End Property

		Public ReadOnly Property I_SaldoVersatoColumn() As DataColumn
			Get
				Return dcI_SaldoVersato
			End Get
		End Property

		Public ReadOnly Property I_EccColumn() As DataColumn
			Get
				Return dcI_Ecc
			End Get
		End Property

		''' <summary>
		''' IVAFEE_ and IVIEE_ share one five-column set, Deb, Cred, Rimb, Comp, Ecc, which is I_
		''' without I_SaldoVersato. Code written for either of these two carries over to the other
		''' by swapping the prefix.
		''' </summary>
		Public ReadOnly Property IVAFEE_DebColumn() As DataColumn
			Get
				Return dcIVAFEE_Deb
			End Get
		End Property

		Public ReadOnly Property IVAFEE_CredColumn() As DataColumn
			Get
				Return dcIVAFEE_Cred
			End Get
		End Property

		Public ReadOnly Property IVAFEE_RimbColumn() As DataColumn
			Get
				Return dcIVAFEE_Rimb
			End Get
		End Property

		Public ReadOnly Property IVAFEE_CompColumn() As DataColumn
			Get
				Return dcIVAFEE_Comp
			End Get
		End Property

		Public ReadOnly Property IVAFEE_EccColumn() As DataColumn
			Get
				Return dcIVAFEE_Ecc
			End Get
		End Property

		Public ReadOnly Property IVIEE_DebColumn() As DataColumn
			Get
				Return dcIVIEE_Deb
			End Get
		End Property

		Public ReadOnly Property IVIEE_CredColumn() As DataColumn
			Get
				Return dcIVIEE_Cred
			End Get
		End Property

		Public ReadOnly Property IVIEE_RimbColumn() As DataColumn
			Get
				Return dcIVIEE_Rimb
			End Get
		End Property

		Public ReadOnly Property IVIEE_CompColumn() As DataColumn
			Get
				Return dcIVIEE_Comp
			End Get
		End Property

		Public ReadOnly Property IVIEE_EccColumn() As DataColumn
			Get
				Return dcIVIEE_Ecc
			End Get
		End Property

		''' <summary>
		''' T2S_ is the widest of the Deb-led groups, with eight columns: the Q23CE_-style four,
		''' then CredTra and Cred, then DI and ImpDebito, which no other prefix has.
		''' </summary>
		Public ReadOnly Property T2S_DebColumn() As DataColumn
			Get
				Return dcT2S_Deb
			End Get
		End Property

		Public ReadOnly Property T2S_RimbColumn() As DataColumn
			Get
				Return dcT2S_Rimb
			End Get
		End Property

		Public ReadOnly Property T2S_CompColumn() As DataColumn
			Get
				Return dcT2S_Comp
			End Get
		End Property

		Public ReadOnly Property T2S_EccColumn() As DataColumn
			Get
				Return dcT2S_Ecc
			End Get
		End Property

		Public ReadOnly Property T2S_CredTraColumn() As DataColumn
			Get
				Return dcT2S_CredTra
			End Get
		End Property

		Public ReadOnly Property T2S_CredColumn() As DataColumn
			Get
				Return dcT2S_Cred
			End Get
		End Property

		Public ReadOnly Property T2S_DIColumn() As DataColumn
			Get
				Return dcT2S_DI
			End Get
		End Property

		Public ReadOnly Property T2S_ImpDebitoColumn() As DataColumn
			Get
				Return dcT2S_ImpDebito
			End Get
		End Property

		''' <summary>
		''' T2SB_ repeats T2S_ up to T2S_Cred and stops there, so a routine that copies T2S_ values
		''' into T2SB_ by suffix has no target for DI or ImpDebito.
		''' </summary>
		Public ReadOnly Property T2SB_DebColumn() As DataColumn
			Get
				Return dcT2SB_Deb
			End Get
		End Property

		Public ReadOnly Property T2SB_RimbColumn() As DataColumn
			Get
				Return dcT2SB_Rimb
			End Get
		End Property

		Public ReadOnly Property T2SB_CompColumn() As DataColumn
			Get
				Return dcT2SB_Comp
			End Get
		End Property

		Public ReadOnly Property T2SB_EccColumn() As DataColumn
			Get
				Return dcT2SB_Ecc
			End Get
		End Property

		Public ReadOnly Property T2SB_CredTraColumn() As DataColumn
			Get
				Return dcT2SB_CredTra
			End Get
		End Property

		Public ReadOnly Property T2SB_CredColumn() As DataColumn
			Get
				Return dcT2SB_Cred
			End Get
		End Property

		''' <summary>
		''' T7_ and T8_ carry the same five columns, ending in CredTra with no Cred column after it,
		''' unlike T2S_ and T2SB_.
		''' </summary>
		Public ReadOnly Property T7_DebColumn() As DataColumn
			Get
				Return dcT7_Deb
			End Get
		End Property

		Public ReadOnly Property T7_RimbColumn() As DataColumn
			Get
				Return dcT7_Rimb
			End Get
		End Property

		Public ReadOnly Property T7_CompColumn() As DataColumn
			Get
				Return dcT7_Comp
			End Get
		End Property

		Public ReadOnly Property T7_EccColumn() As DataColumn
			Get
				Return dcT7_Ecc
			End Get
		End Property

		Public ReadOnly Property T7_CredTraColumn() As DataColumn
			Get
				Return dcT7_CredTra
			End Get
		End Property

		Public ReadOnly Property T8_DebColumn() As DataColumn
			Get
				Return dcT8_Deb
			End Get
		End Property

		Public ReadOnly Property T8_RimbColumn() As DataColumn
			Get
				Return dcT8_Rimb
			End Get
		End Property

		Public ReadOnly Property T8_CompColumn() As DataColumn
			Get
				Return dcT8_Comp
			End Get
		End Property

		Public ReadOnly Property T8_EccColumn() As DataColumn
			Get
				Return dcT8_Ecc
			End Get
		End Property

		Public ReadOnly Property T8_CredTraColumn() As DataColumn
			Get
				Return dcT8_CredTra
			End Get
		End Property

		''' <summary>
		''' SezII_ has just two columns, EccCre and Rimb. EccCre joins Ecc and Cre in a single
		''' suffix, so a match on names ending in _Ecc will not find it.
		''' </summary>
		Public ReadOnly Property SezII_EccCreColumn() As DataColumn
			Get
				Return dcSezII_EccCre
			End Get
		End Property

		Public ReadOnly Property SezII_RimbColumn() As DataColumn
			Get
				Return dcSezII_Rimb
			End Get
		End Property

		Public ReadOnly Property UtiCreIrpegColumn() As DataColumn
			Get
				Return dcUtiCreIrpeg
			End Get
		End Property

		Public ReadOnly Property UtiCreMaggIresColumn() As DataColumn
			Get
				Return dcUtiCreMaggIres
			End Get
		End Property

		''' <summary>
		''' UtiCreAltri1 and UtiCreAltri3 are the only Altri columns here, and there is no
		''' UtiCreAltri2 accessor. Code that counts Altri columns from 1 upward must not assume the
		''' numbers are contiguous.
		''' </summary>
		Public ReadOnly Property UtiCreAltri1Column() As DataColumn
			Get
				Return dcUtiCreAltri1
			End Get
		End Property

		Public ReadOnly Property UtiCreAltri3Column() As DataColumn
			Get
				Return dcUtiCreAltri3
			End Get
		End Property

		''' <summary>
		''' The Flag ending comes from the name alone; these getters say nothing about the column's
		''' DataType, so check it before comparing values from these four columns.
		''' </summary>
		Public ReadOnly Property CrTasSepUtiDimFlagColumn() As DataColumn
			Get
				Return dcCrTasSepUtiDimFlag
			End Get
		End Property

		Public ReadOnly Property CrBancheUtiDimFlagColumn() As DataColumn
			Get
				Return dcCrBancheUtiDimFlag
			End Get
		End Property

		Public ReadOnly Property CrAdIdroUtiDimFlagColumn() As DataColumn
			Get
				Return dcCrAdIdroUtiDimFlag
			End Get
		End Property

		Public ReadOnly Property CrTaxEtiUtiDimFlagColumn() As DataColumn
			Get
				Return dcCrTaxEtiUtiDimFlag
			End Get
		End Property

		Public ReadOnly Property RipTributiColumn() As DataColumn
			Get
				Return dcRipTributi
			End Get
		End Property

		''' <summary>
		''' The four TotCre columns sit side by side with the trailing names F24, Irap, CNM and
		''' Comp. Nothing in these getters keeps them in step with any columns they may total.
		''' </summary>
		Public ReadOnly Property TotCreF24Column() As DataColumn
			Get
				Return dcTotCreF24
			End Get
		End Property

		Public ReadOnly Property TotCreIrapColumn() As DataColumn
			Get
				Return dcTotCreIrap
			End Get
		End Property

		Public ReadOnly Property TotCreCNMColumn() As DataColumn
			Get
				Return dcTotCreCNM
			End Get
		End Property

		Public ReadOnly Property TotCreCompColumn() As DataColumn
			Get
				Return dcTotCreComp
			End Get
		End Property

		Public ReadOnly Property ImpSosRidEsPrecColumn() As DataColumn
			Get
				Return dcImpSosRidEsPrec
			End Get
		End Property

		Public ReadOnly Property ImpSosRidEsCorrColumn() As DataColumn
			Get
				Return dcImpSosRidEsCorr
			End Get
		End Property

		Public ReadOnly Property ImpSosRidRateColumn() As DataColumn
			Get
				Return dcImpSosRidRate
			End Get
		End Property

		Public ReadOnly Property UtiDichColumn() As DataColumn
			Get
				Return dcUtiDich
			End Get
		End Property

		''' <summary>
		''' SalIrpeg and SalIrap, then Ac1Irpeg and Ac1Irap, come in Irpeg/Irap pairs. The matching
		''' Ac2Irpeg and Ac2Irap are listed much later, next to Ac2QuadroM, just as Ac1QuadroM is
		''' listed well after Ac1Irap.
		''' </summary>
		Public ReadOnly Property SalIrpegColumn() As DataColumn
			Get
				Return dcSalIrpeg
			End Get
		End Property

		Public ReadOnly Property SalIrapColumn() As DataColumn
			Get
				Return dcSalIrap
			End Get
		End Property

		Public ReadOnly Property Ac1IrpegColumn() As DataColumn
			Get
				Return dcAc1Irpeg
			End Get
		End Property

		Public ReadOnly Property Ac1IrapColumn() As DataColumn
			Get
				Return dcAc1Irap
			End Get
		End Property

		Public ReadOnly Property ImpSosAgrColumn() As DataColumn
			Get
				Return dcImpSosAgr
			End Get
		End Property

		Public ReadOnly Property EccVersTSColumn() As DataColumn
			Get
				Return dcEccVersTS
			End Get
		End Property

		Public ReadOnly Property EccAgrRUColumn() As DataColumn
			Get
				Return dcEccAgrRU
			End Get
		End Property

		''' <summary>
		''' The ImpSosQnn columns run from Q8 to Q106 but are not listed in numeric order; Q69Cod1,
		''' for instance, comes before Q62Saldo. Some numbers also carry qualifiers such as c4, c6,
		''' Saldo, IAcc or IRata, so pick a column by its exact name rather than by position.
		''' </summary>
		Public ReadOnly Property ImpSosQ8Column() As DataColumn
			Get
				Return dcImpSosQ8
			End Get
		End Property

		Public ReadOnly Property ImpSosQ9Column() As DataColumn
			Get
				Return dcImpSosQ9
			End Get
		End Property

		Public ReadOnly Property ImpSosQ14Column() As DataColumn
			Get
				Return dcImpSosQ14
			End Get
		End Property

		Public ReadOnly Property ImpSosIASColumn() As DataColumn
			Get
				Return dcImpSosIAS
			End Get
		End Property

		Public ReadOnly Property ImpSosQ19Column() As DataColumn
			Get
				Return dcImpSosQ19
			End Get
		End Property

		''' <summary>
		''' ImpSosQ19_Ires puts an underscore before Ires, while the later ImpSos21_Q19_3Ires joins
		''' Ires straight to the suffix. A name built by appending _Ires to ImpSos21_Q19_3 matches
		''' no accessor.
		''' </summary>
		Public ReadOnly Property ImpSosQ19_IresColumn() As DataColumn
			Get
				Return dcImpSosQ19_Ires
			End Get
		End Property

		Public ReadOnly Property ImpSosQ20Column() As DataColumn
			Get
				Return dcImpSosQ20
			End Get
		End Property

		Public ReadOnly Property ImpSosQ24Column() As DataColumn
			Get
				Return dcImpSosQ24
			End Get
		End Property

		Public ReadOnly Property ImpSosQ25c4Column() As DataColumn
			Get
				Return dcImpSosQ25c4
			End Get
		End Property

		Public ReadOnly Property ImpSosQ25c6Column() As DataColumn
			Get
				Return dcImpSosQ25c6
			End Get
		End Property

		Public ReadOnly Property ImpSosQ28Column() As DataColumn
			Get
				Return dcImpSosQ28
			End Get
		End Property

		Public ReadOnly Property ImpSosQ37Column() As DataColumn
			Get
				Return dcImpSosQ37
			End Get
		End Property

		Public ReadOnly Property ImpSosQ38c2Column() As DataColumn
			Get
				Return dcImpSosQ38c2
			End Get
		End Property

		Public ReadOnly Property ImpSosQ42Column() As DataColumn
			Get
				Return dcImpSosQ42
			End Get
		End Property

		''' <summary>
		''' The Q49 pair, Saldo then IAcc, is listed side by side. The Q62 and Q43 pairs are split:
		''' their Saldo columns come near ImpSosQ69Cod1 and their IAcc columns only after ImpSosT10.
		''' </summary>
		Public ReadOnly Property ImpSosQ49SaldoColumn() As DataColumn
			Get
				Return dcImpSosQ49Saldo
			End Get
		End Property

		Public ReadOnly Property ImpSosQ49IAccColumn() As DataColumn
			Get
				Return dcImpSosQ49IAcc
			End Get
		End Property

		Public ReadOnly Property ImpSosQ52Column() As DataColumn
			Get
				Return dcImpSosQ52
			End Get
		End Property

		Public ReadOnly Property ImpSosQ53Column() As DataColumn
			Get
				Return dcImpSosQ53
			End Get
		End Property

		Public ReadOnly Property ImpSosQ58IRataColumn() As DataColumn
			Get
				Return dcImpSosQ58IRata
			End Get
		End Property

		Public ReadOnly Property ImpSosQ60IRataColumn() As DataColumn
			Get
				Return dcImpSosQ60IRata
			End Get
		End Property

		Public ReadOnly Property ImpSosQ69Cod1Column() As DataColumn
			Get
				Return dcImpSosQ69Cod1
			End Get
		End Property

		Public ReadOnly Property ImpSosQ62SaldoColumn() As DataColumn
			Get
				Return dcImpSosQ62Saldo
			End Get
		End Property

		Public ReadOnly Property ImpSosQ43SaldoColumn() As DataColumn
			Get
				Return dcImpSosQ43Saldo
			End Get
		End Property

		Public ReadOnly Property ImpSosNoleggioColumn() As DataColumn
			Get
				Return dcImpSosNoleggio
			End Get
		End Property

		''' <summary>
		''' RiconosciQ92IRata and AffrancaQ93IRata drop the ImpSos stem but keep a Qnn number and
		''' the IRata qualifier of ImpSosQ58IRata and ImpSosQ60IRata, so a search on the ImpSos
		''' prefix alone misses them.
		''' </summary>
		Public ReadOnly Property RiconosciQ92IRataColumn() As DataColumn
			Get
				Return dcRiconosciQ92IRata
			End Get
		End Property

		Public ReadOnly Property AffrancaQ93IRataColumn() As DataColumn
			Get
				Return dcAffrancaQ93IRata
			End Get
		End Property

		Public ReadOnly Property ImpSosQ96Column() As DataColumn
			Get
				Return dcImpSosQ96
			End Get
		End Property

		Public ReadOnly Property ImpSosQ97Column() As DataColumn
			Get
				Return dcImpSosQ97
			End Get
		End Property

		Public ReadOnly Property ImpSosQ101c1Column() As DataColumn
			Get
				Return dcImpSosQ101c1
			End Get
		End Property

		Public ReadOnly Property ImpSosQ101c2Column() As DataColumn
			Get
				Return dcImpSosQ101c2
			End Get
		End Property

		Public ReadOnly Property ImpSosQ105Column() As DataColumn
			Get
				Return dcImpSosQ105
			End Get
		End Property

		Public ReadOnly Property ImpSosQ106Column() As DataColumn
			Get
				Return dcImpSosQ106
			End Get
		End Property

		''' <summary>
		''' ImpSosT10, ImpSosT, ImpSosT29 and ImpSosT39, like ImpSosM with M4, M5 and MSezII further
		''' down, pair a bare letter column with numbered variants. The bare column and each variant
		''' are separate columns, and no link between them is kept here.
		''' </summary>
		Public ReadOnly Property ImpSosT10Column() As DataColumn
			Get
				Return dcImpSosT10
			End Get
		End Property

		Public ReadOnly Property ImpSosQ62IAccColumn() As DataColumn
			Get
				Return dcImpSosQ62IAcc
			End Get
		End Property

		Public ReadOnly Property ImpSosQ43IAccColumn() As DataColumn
			Get
				Return dcImpSosQ43IAcc
			End Get
		End Property

		Public ReadOnly Property EccVersVSColumn() As DataColumn
			Get
				Return dcEccVersVS
			End Get
		End Property

		Public ReadOnly Property ImpSosTColumn() As DataColumn
			Get
				Return dcImpSosT
			End Get
		End Property

		Public ReadOnly Property ImpSosT29Column() As DataColumn
			Get
				Return dcImpSosT29
			End Get
		End Property

		Public ReadOnly Property ImpSosT39Column() As DataColumn
			Get
				Return dcImpSosT39
			End Get
		End Property

		Public ReadOnly Property ImpSosMColumn() As DataColumn
			Get
				Return dcImpSosM
			End Get
		End Property

		Public ReadOnly Property ImpSosM4Column() As DataColumn
			Get
				Return dcImpSosM4
			End Get
		End Property

		Public ReadOnly Property ImpSosM5Column() As DataColumn
			Get
				Return dcImpSosM5
			End Get
		End Property

		Public ReadOnly Property ImpSosMSezIIColumn() As DataColumn
			Get
				Return dcImpSosMSezII
			End Get
		End Property

		Public ReadOnly Property Ac1QuadroMColumn() As DataColumn
			Get
				Return dcAc1QuadroM
			End Get
		End Property

		Public ReadOnly Property TotAdeguaColumn() As DataColumn
			Get
				Return dcTotAdegua
			End Get
		End Property

		''' <summary>
		''' IvaStudi_E, _F and _G are three letter-suffixed columns followed by TotStudi. The
		''' getters leave any relation between the three and the total to the code that fills the
		''' row.
		''' </summary>
		Public ReadOnly Property IvaStudi_EColumn() As DataColumn
			Get
				Return dcIvaStudi_E
			End Get
		End Property

		Public ReadOnly Property IvaStudi_FColumn() As DataColumn
			Get
				Return dcIvaStudi_F
			End Get
		End Property

		Public ReadOnly Property IvaStudi_GColumn() As DataColumn
			Get
				Return dcIvaStudi_G
			End Get
		End Property

		Public ReadOnly Property TotStudiColumn() As DataColumn
			Get
				Return dcTotStudi
			End Get
		End Property

		''' <summary>
		''' DirCamPrinc and DirCamUniLoc precede DirCamTot in the same way, and nothing here checks
		''' that DirCamTot agrees with them.
		''' </summary>
		Public ReadOnly Property DirCamPrincColumn() As DataColumn
			Get
				Return dcDirCamPrinc
			End Get
		End Property

		Public ReadOnly Property DirCamUniLocColumn() As DataColumn
			Get
				Return dcDirCamUniLoc
			End Get
		End Property

		Public ReadOnly Property DirCamTotColumn() As DataColumn
			Get
				Return dcDirCamTot
			End Get
		End Property

		Public ReadOnly Property ImpostaRMColumn() As DataColumn
			Get
				Return dcImpostaRM
			End Get
		End Property

		''' <summary>
		''' ImpostaRM_IAcc is the only IAcc column outside the ImpSos names; it is paired with the
		''' bare ImpostaRM.
		''' </summary>
		Public ReadOnly Property ImpostaRM_IAccColumn() As DataColumn
			Get
				Return dcImpostaRM_IAcc
			End Get
		End Property

		Public ReadOnly Property TotXRata_IresColumn() As DataColumn
			Get
				Return dcTotXRata_Ires
			End Get
		End Property

		Public ReadOnly Property TotXRata_MaggColumn() As DataColumn
			Get
				Return dcTotXRata_Magg
			End Get
		End Property

		''' <summary>
		''' TotXRata_AddIRes and the later Ac2AddIres spell the same stem with different capitals.
		''' VB resolves identifiers without regard to case, but code that compares names as ordinal
		''' strings treats them as different.
		''' </summary>
		Public ReadOnly Property TotXRata_AddIResColumn() As DataColumn
			Get
				Return dcTotXRata_AddIRes
			End Get
		End Property

		Public ReadOnly Property ImpSos18_RT_3Column() As DataColumn
			Get
				Return dcImpSos18_RT_3
			End Get
		End Property

		Public ReadOnly Property TotSalColumn() As DataColumn
			Get
				Return dcTotSal
			End Get
		End Property

		Public ReadOnly Property TotCreDimIColumn() As DataColumn
			Get
				Return dcTotCreDimI
			End Get
		End Property

		Public ReadOnly Property TotVersIColumn() As DataColumn
			Get
				Return dcTotVersI
			End Get
		End Property

		''' <summary>
		''' The Ac2 set (Irpeg, Irap, QuadroM, Q49, MaggIres, AddIres) is wider than the Ac1 set
		''' listed earlier. Ac1 has no Q49, MaggIres or AddIres accessor, so code that pairs Ac1
		''' with Ac2 by trailing name has no partner for those three.
		''' </summary>
		Public ReadOnly Property Ac2IrpegColumn() As DataColumn
			Get
				Return dcAc2Irpeg
			End Get
		End Property

		Public ReadOnly Property Ac2IrapColumn() As DataColumn
			Get
				Return dcAc2Irap
			End Get
		End Property

		Public ReadOnly Property Ac2QuadroMColumn() As DataColumn
			Get
				Return dcAc2QuadroM
			End Get
		End Property

		Public ReadOnly Property Ac2Q49Column() As DataColumn
			Get
				Return dcAc2Q49
			End Get
		End Property

		Public ReadOnly Property Ac2MaggIresColumn() As DataColumn
			Get
				Return dcAc2MaggIres
			End Get
		End Property

		Public ReadOnly Property Ac2AddIresColumn() As DataColumn
			Get
				Return dcAc2AddIres
			End Get
		End Property

		Public ReadOnly Property TotAccIIColumn() As DataColumn
			Get
				Return dcTotAccII
			End Get
		End Property

		Public ReadOnly Property TotCreDimIIColumn() As DataColumn
			Get
				Return dcTotCreDimII
			End Get
		End Property

		Public ReadOnly Property TotVersIIColumn() As DataColumn
			Get
				Return dcTotVersII
			End Get
		End Property

		Public ReadOnly Property TotVersColumn() As DataColumn
			Get
				Return dcTotVers
			End Get
		End Property

		Public ReadOnly Property TipoCalcAccColumn() As DataColumn
			Get
				Return dcTipoCalcAcc
			End Get
		End Property

		Public ReadOnly Property VerificaAccontiColumn() As DataColumn
			Get
				Return dcVerificaAcconti
			End Get
		End Property

		''' <summary>
		''' The Old columns form a full grid of eight: Ac1 and Ac2, times Ires and Irap, times Dov
		''' and Ver. Four Corr columns then cover Ac1 and Ac2 times Ires and Irap. Unlike Ac1Irpeg,
		''' these names put an underscore after Ac1 or Ac2.
		''' </summary>
		Public ReadOnly Property Ac1_IresDovOldColumn() As DataColumn
			Get
				Return dcAc1_IresDovOld
			End Get
		End Property

		Public ReadOnly Property Ac1_IresVerOldColumn() As DataColumn
			Get
				Return dcAc1_IresVerOld
			End Get
		End Property

		Public ReadOnly Property Ac2_IresDovOldColumn() As DataColumn
			Get
				Return dcAc2_IresDovOld
			End Get
		End Property

		Public ReadOnly Property Ac2_IresVerOldColumn() As DataColumn
			Get
				Return dcAc2_IresVerOld
			End Get
		End Property

		Public ReadOnly Property Ac1_IrapDovOldColumn() As DataColumn
			Get
				Return dcAc1_IrapDovOld
			End Get
		End Property

		Public ReadOnly Property Ac1_IrapVerOldColumn() As DataColumn
			Get
				Return dcAc1_IrapVerOld
			End Get
		End Property

		Public ReadOnly Property Ac2_IrapDovOldColumn() As DataColumn
			Get
				Return dcAc2_IrapDovOld
			End Get
		End Property

		Public ReadOnly Property Ac2_IrapVerOldColumn() As DataColumn
			Get
				Return dcAc2_IrapVerOld
			End Get
		End Property

		Public ReadOnly Property Ac1_IresCorrColumn() As DataColumn
			Get
				Return dcAc1_IresCorr
			End Get
		End Property

		Public ReadOnly Property Ac2_IresCorrColumn() As DataColumn
			Get
				Return dcAc2_IresCorr
			End Get
		End Property

		Public ReadOnly Property Ac1_IrapCorrColumn() As DataColumn
			Get
				Return dcAc1_IrapCorr
			End Get
		End Property

		Public ReadOnly Property Ac2_IrapCorrColumn() As DataColumn
			Get
				Return dcAc2_IrapCorr
			End Get
		End Property

		''' <summary>
		''' Numeric suffixes such as _18 through _22 keep same-shaped figures in separate columns,
		''' one set per suffix. Nothing in this class picks a column from a suffix value at run
		''' time, so each new suffix needs bridator own accessor. The suffix sets are not uniform, so
		''' check each group before reusing code written for another.
		''' </summary>
		Public ReadOnly Property TR3VIRataTot_18Column() As DataColumn
			Get
				Return dcTR3VIRataTot_18
			End Get
		End Property

		''' <summary>
		''' TR3VIRataTot_18 is followed by its Com, Ban and Add columns. The same shape recurs for
		''' TR3VRataTot_19 and TR3VIRataTot_19, while other TR3 groups replace Ban with InF and SoF
		''' or add Soc or Con.
		''' </summary>
		Public ReadOnly Property TR3VIRataTot_Com_18Column() As DataColumn
			Get
				Return dcTR3VIRataTot_Com_18
			End Get
		End Property

		Public ReadOnly Property TR3VIRataTot_Ban_18Column() As DataColumn
			Get
				Return dcTR3VIRataTot_Ban_18
			End Get
		End Property

		Public ReadOnly Property TR3VIRataTot_Add_18Column() As DataColumn
			Get
				Return dcTR3VIRataTot_Add_18
			End Get
		End Property

		''' <summary>
		''' ImpSos21_ with suffix _3 covers a long list of Q numbers plus MIII. Its _4 and _5
		''' suffixes exist only for Q09, Q14 and the Q92/Q93 Sup columns, and _6 only for those Sup
		''' columns, so a loop over Q numbers for one suffix cannot be reused unchanged for another.
		''' </summary>
		Public ReadOnly Property ImpSos21_Q09_3Column() As DataColumn
			Get
				Return dcImpSos21_Q09_3
			End Get
		End Property

		Public ReadOnly Property ImpSos21_Q14_3Column() As DataColumn
			Get
				Return dcImpSos21_Q14_3
			End Get
		End Property

		Public ReadOnly Property ImpSos21_Q19_3Column() As DataColumn
			Get
				Return dcImpSos21_Q19_3
			End Get
		End Property

		Public ReadOnly Property ImpSos21_Q19_3IresColumn() As DataColumn
			Get
				Return dcImpSos21_Q19_3Ires
			End Get
		End Property

		Public ReadOnly Property ImpSos21_Q24_3Column() As DataColumn
			Get
				Return dcImpSos21_Q24_3
			End Get
		End Property

		Public ReadOnly Property ImpSos21_Q52_3Column() As DataColumn
			Get
				Return dcImpSos21_Q52_3
			End Get
		End Property

		Public ReadOnly Property ImpSos21_Q58_3Column() As DataColumn
			Get
				Return dcImpSos21_Q58_3
			End Get
		End Property

		Public ReadOnly Property ImpSos21_Q60_3Column() As DataColumn
			Get
				Return dcImpSos21_Q60_3
			End Get
		End Property

		Public ReadOnly Property ImpSos21_Q61_3Column() As DataColumn
			Get
				Return dcImpSos21_Q61_3
			End Get
		End Property

		''' <summary>
		''' For suffix _3, Q92 is written Q92_3_Sup with an Inf partner, the suffix placed before
		''' Sup. Suffixes 4 to 6 use Q92Sup_n with no Inf column, and ImpSos21_ has no Q93 column at
		''' suffix _3.
		''' </summary>
		Public ReadOnly Property ImpSos21_Q92_3_SupColumn() As DataColumn
			Get
				Return dcImpSos21_Q92_3_Sup
			End Get
		End Property

		Public ReadOnly Property ImpSos21_Q92_3_InfColumn() As DataColumn
			Get
				Return dcImpSos21_Q92_3_Inf
			End Get
		End Property

		Public ReadOnly Property ImpSos21_Q102_3Column() As DataColumn
			Get
				Return dcImpSos21_Q102_3
			End Get
		End Property

		Public ReadOnly Property ImpSos21_Q103_3Column() As DataColumn
			Get
				Return dcImpSos21_Q103_3
			End Get
		End Property

		Public ReadOnly Property ImpSos21_Q110_3Column() As DataColumn
			Get
				Return dcImpSos21_Q110_3
			End Get
		End Property

		Public ReadOnly Property ImpSos21_MIII_3_GiuColumn() As DataColumn
			Get
				' The MIII figures split into Giu and Nov columns, the same two-way split used by
				' RT105IIIRata_21_Giu and RT105IIIRata_21_Nov below.
				Return dcImpSos21_MIII_3_Giu
			End Get
		End Property

		Public ReadOnly Property ImpSos21_MIII_3_NovColumn() As DataColumn
			Get
				Return dcImpSos21_MIII_3_Nov
			End Get
		End Property

		''' <summary>
		''' TR3IIIRataTot_21 is the only group here with a Soc column, next to bridator Com, Ban and Add
		''' columns.
		''' </summary>
		Public ReadOnly Property TR3IIIRataTot_21Column() As DataColumn
			Get
				Return dcTR3IIIRataTot_21
			End Get
		End Property

		Public ReadOnly Property TR3IIIRataTot_Com_21Column() As DataColumn
			Get
				Return dcTR3IIIRataTot_Com_21
			End Get
		End Property

		Public ReadOnly Property TR3IIIRataTot_Ban_21Column() As DataColumn
			Get
				Return dcTR3IIIRataTot_Ban_21
			End Get
		End Property

		Public ReadOnly Property TR3IIIRataTot_Add_21Column() As DataColumn
			Get
				Return dcTR3IIIRataTot_Add_21
			End Get
		End Property

		Public ReadOnly Property TR3IIIRataTot_Soc_21Column() As DataColumn
			Get
				Return dcTR3IIIRataTot_Soc_21
			End Get
		End Property

		Public ReadOnly Property RT105IIIRata_21_GiuColumn() As DataColumn
			Get
				Return dcRT105IIIRata_21_Giu
			End Get
		End Property

		Public ReadOnly Property RT105IIIRata_21_NovColumn() As DataColumn
			Get
				Return dcRT105IIIRata_21_Nov
			End Get
		End Property

		''' <summary>
		''' ImpSos20_ and ImpSos19_ repeat the Q09 and Q14 columns seen under ImpSos21_. The leading
		''' number and the trailing suffix vary independently, so both must match when choosing a
		''' column; ImpSos19_, for example, has only suffix _5.
		''' </summary>
		Public ReadOnly Property ImpSos20_Q09_4Column() As DataColumn
			Get
				Return dcImpSos20_Q09_4
			End Get
		End Property

		Public ReadOnly Property ImpSos20_Q14_4Column() As DataColumn
			Get
				Return dcImpSos20_Q14_4
			End Get
		End Property

		Public ReadOnly Property ImpSos19_Q09_5Column() As DataColumn
			Get
				Return dcImpSos19_Q09_5
			End Get
		End Property

		Public ReadOnly Property ImpSos19_Q14_5Column() As DataColumn
			Get
				Return dcImpSos19_Q14_5
			End Get
		End Property

		''' <summary>
		''' The totals of TR3IVRataTot_20, TR3VRataTot_19 and TR3VIRataTot_19 are listed first, then
		''' their Com columns, then Ban, then Add, rather than one group at a time. Only the IV
		''' group of _20 gets a Con column, listed last.
		''' </summary>
		Public ReadOnly Property TR3IVRataTot_20Column() As DataColumn
			Get
				Return dcTR3IVRataTot_20
			End Get
		End Property

		Public ReadOnly Property TR3VRataTot_19Column() As DataColumn
			Get
				Return dcTR3VRataTot_19
			End Get
		End Property

		Public ReadOnly Property TR3VIRataTot_19Column() As DataColumn
			Get
				Return dcTR3VIRataTot_19
			End Get
		End Property

		Public ReadOnly Property TR3IVRataTot_Com_20Column() As DataColumn
			Get
				Return dcTR3IVRataTot_Com_20
			End Get
		End Property

		Public ReadOnly Property TR3VRataTot_Com_19Column() As DataColumn
			Get
				Return dcTR3VRataTot_Com_19
			End Get
		End Property

		Public ReadOnly Property TR3VIRataTot_Com_19Column() As DataColumn
			Get
				Return dcTR3VIRataTot_Com_19
			End Get
		End Property

		Public ReadOnly Property TR3IVRataTot_Ban_20Column() As DataColumn
			Get
				Return dcTR3IVRataTot_Ban_20
			End Get
		End Property

		Public ReadOnly Property TR3VRataTot_Ban_19Column() As DataColumn
			Get
				Return dcTR3VRataTot_Ban_19
			End Get
		End Property

		Public ReadOnly Property TR3VIRataTot_Ban_19Column() As DataColumn
			Get
				Return dcTR3VIRataTot_Ban_19
			End Get
		End Property

		Public ReadOnly Property TR3IVRataTot_Add_20Column() As DataColumn
			Get
				Return dcTR3IVRataTot_Add_20
			End Get
		End Property

		Public ReadOnly Property TR3VRataTot_Add_19Column() As DataColumn
			Get
				Return dcTR3VRataTot_Add_19
			End Get
		End Property

		Public ReadOnly Property TR3VIRataTot_Add_19Column() As DataColumn
			Get
				Return dcTR3VIRataTot_Add_19
			End Get
		End Property

		Public ReadOnly Property TR3IVRataTot_Con_20Column() As DataColumn
			Get
				Return dcTR3IVRataTot_Con_20
			End Get
		End Property

		Public ReadOnly Property ImpSos20_Q09_5Column() As DataColumn
			Get
				Return dcImpSos20_Q09_5
			End Get
		End Property

		Public ReadOnly Property ImpSos20_Q14_5Column() As DataColumn
			Get
				Return dcImpSos20_Q14_5
			End Get
		End Property

		''' <summary>
		''' ImpSos20_ has Sup columns for Q92 and Q93 only at suffixes _5 and _6, whereas ImpSos21_
		''' also has them at _4.
		''' </summary>
		Public ReadOnly Property ImpSos20_Q92Sup_5Column() As DataColumn
			Get
				Return dcImpSos20_Q92Sup_5
			End Get
		End Property

		Public ReadOnly Property ImpSos20_Q92Sup_6Column() As DataColumn
			Get
				Return dcImpSos20_Q92Sup_6
			End Get
		End Property

		Public ReadOnly Property ImpSos20_Q93Sup_5Column() As DataColumn
			Get
				Return dcImpSos20_Q93Sup_5
			End Get
		End Property

		Public ReadOnly Property ImpSos20_Q93Sup_6Column() As DataColumn
			Get
				Return dcImpSos20_Q93Sup_6
			End Get
		End Property

		''' <summary>
		''' TR3VRataTot_20 replaces the Ban column of TR3VRataTot_19 with an InF and SoF pair. The
		''' same TR3VRataTot stem therefore carries a different member set depending on its numeric
		''' suffix.
		''' </summary>
		Public ReadOnly Property TR3VRataTot_20Column() As DataColumn
			Get
				Return dcTR3VRataTot_20
			End Get
		End Property

		Public ReadOnly Property TR3VRataTot_Com_20Column() As DataColumn
			Get
				Return dcTR3VRataTot_Com_20
			End Get
		End Property

		Public ReadOnly Property TR3VRataTot_InF_20Column() As DataColumn
			Get
				Return dcTR3VRataTot_InF_20
			End Get
		End Property

		Public ReadOnly Property TR3VRataTot_SoF_20Column() As DataColumn
			Get
				Return dcTR3VRataTot_SoF_20
			End Get
		End Property

		Public ReadOnly Property TR3VRataTot_Add_20Column() As DataColumn
			Get
				Return dcTR3VRataTot_Add_20
			End Get
		End Property

		Public ReadOnly Property ImpSos21_Q09_4Column() As DataColumn
			Get
				Return dcImpSos21_Q09_4
			End Get
		End Property

		Public ReadOnly Property ImpSos21_Q09_5Column() As DataColumn
			Get
				Return dcImpSos21_Q09_5
			End Get
		End Property

		Public ReadOnly Property ImpSos21_Q14_4Column() As DataColumn
			Get
				Return dcImpSos21_Q14_4
			End Get
		End Property

		Public ReadOnly Property ImpSos21_Q14_5Column() As DataColumn
			Get
				Return dcImpSos21_Q14_5
			End Get
		End Property

		Public ReadOnly Property ImpSos21_Q92Sup_4Column() As DataColumn
			Get
				Return dcImpSos21_Q92Sup_4
			End Get
		End Property

		Public ReadOnly Property ImpSos21_Q92Sup_5Column() As DataColumn
			Get
				Return dcImpSos21_Q92Sup_5
			End Get
		End Property

		Public ReadOnly Property ImpSos21_Q92Sup_6Column() As DataColumn
			Get
				Return dcImpSos21_Q92Sup_6
			End Get
		End Property

		Public ReadOnly Property ImpSos21_Q93Sup_4Column() As DataColumn
			Get
				Return dcImpSos21_Q93Sup_4
			End Get
		End Property

		Public ReadOnly Property ImpSos21_Q93Sup_5Column() As DataColumn
			Get
				Return dcImpSos21_Q93Sup_5
			End Get
		End Property

		Public ReadOnly Property ImpSos21_Q93Sup_6Column() As DataColumn
			Get
				Return dcImpSos21_Q93Sup_6
			End Get
		End Property

		''' <summary>
		''' Q110IVRata_21, Q110VRata_21 and Q110VIRata_21 exist with no Q110IIIRata_21 accessor. The
		''' only other Q110 column is ImpSos21_Q110_3, which follows a different naming pattern.
		''' </summary>
		Public ReadOnly Property Q110IVRata_21Column() As DataColumn
			Get
				Return dcQ110IVRata_21
			End Get
		End Property

		Public ReadOnly Property Q110VRata_21Column() As DataColumn
			Get
				Return dcQ110VRata_21
			End Get
		End Property

		Public ReadOnly Property Q110VIRata_21Column() As DataColumn
			Get
				Return dcQ110VIRata_21
			End Get
		End Property

		''' <summary>
		''' For suffix _21, the IV and V groups are again interleaved member by member, each with
		''' Com, InF, SoF and Add. That matches the TR3VRataTot_20 layout, not the Ban-based layout
		''' of TR3IIIRataTot_21.
		''' </summary>
		Public ReadOnly Property TR3IVRataTot_21Column() As DataColumn
			Get
				Return dcTR3IVRataTot_21
			End Get
		End Property

		Public ReadOnly Property TR3VRataTot_21Column() As DataColumn
			Get
				Return dcTR3VRataTot_21
			End Get
		End Property

		Public ReadOnly Property TR3IVRataTot_Com_21Column() As DataColumn
			Get
				Return dcTR3IVRataTot_Com_21
			End Get
		End Property

		Public ReadOnly Property TR3VRataTot_Com_21Column() As DataColumn
			Get
				Return dcTR3VRataTot_Com_21
			End Get
		End Property

		Public ReadOnly Property TR3IVRataTot_InF_21Column() As DataColumn
			Get
				Return dcTR3IVRataTot_InF_21
			End Get
		End Property

		Public ReadOnly Property TR3VRataTot_InF_21Column() As DataColumn
			Get
				Return dcTR3VRataTot_InF_21
			End Get
		End Property

		Public ReadOnly Property TR3IVRataTot_SoF_21Column() As DataColumn
			Get
				Return dcTR3IVRataTot_SoF_21
			End Get
		End Property

		Public ReadOnly Property TR3VRataTot_SoF_21Column() As DataColumn
			Get
				Return dcTR3VRataTot_SoF_21
			End Get
		End Property

		Public ReadOnly Property TR3IVRataTot_Add_21Column() As DataColumn
			Get
				Return dcTR3IVRataTot_Add_21
			End Get
		End Property

		Public ReadOnly Property TR3VRataTot_Add_21Column() As DataColumn
			Get
				Return dcTR3VRataTot_Add_21
			End Get
		End Property

		''' <summary>
		''' ImpSos22_ has only Q09 columns, at suffixes _3 and _4, with none of the Q14 columns that
		''' ImpSos19_, ImpSos20_ and ImpSos21_ carry.
		''' </summary>
		Public ReadOnly Property ImpSos22_Q09_3Column() As DataColumn
			Get
				Return dcImpSos22_Q09_3
			End Get
		End Property

		Public ReadOnly Property ImpSos22_Q09_4Column() As DataColumn
			Get
				Return dcImpSos22_Q09_4
			End Get
		End Property

    End Class

End Class
