Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_029
    Inherits DataSetBase

    <DebuggerStepThrough>
    Partial Public Class _760_029DataTable
        Inherits DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' Each field holds a reference to one column of this table. A reference-type field is
        ''' Nothing until something assigns it, so reading one before then throws
        ''' NullReferenceException.
        ''' </summary>
        Private dcFLAG As DataColumn
        ''' <summary>
        ''' dcDatVar and dcOraVar are the only fields whose names end in Var. Like dcFLAG and
        ''' dcFlagEdit, they are declared ahead of every numbered group.
        ''' </summary>
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        ''' <summary>
        ''' Visual Basic names ignore case. A new field spelled dcFlag would therefore be the
        ''' same name as dcFLAG, and the compiler would report a duplicate declaration.
        ''' </summary>
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        ''' <summary>
        ''' dcCalc_N has one companion, dcCalc_Ires, further down. They are the only two names that
        ''' begin with Calc_: this one sits just before the N groups, and the other opens the block
        ''' of _Ires fields.
        ''' </summary>
        Private dcCalc_N As DataColumn
        Private dcTipoIns As DataColumn
        ''' <summary>
        ''' The detail fields of N1 come first and the bare dcN1 is declared last. N2, N3, N4, N7
        ''' and N10 follow the same layout, but N5, N6 and N9 do not. Taking the last member of a
        ''' group therefore does not reliably give its bare field.
        ''' </summary>
        Private dcN1DaRF66 As DataColumn
        ''' <summary>
        ''' Visual Basic treats dcN1DaRF and dcN1DaRF66 as unrelated names. A prefix search for the
        ''' shorter one also matches dcN1DaRF66 and dcN1DaRF73.
        ''' </summary>
        Private dcN1DaRF As DataColumn
        Private dcN1DaRF73 As DataColumn
        Private dcN1DaRJ As DataColumn
        Private dcN1DaRS As DataColumn
        ''' <summary>
        ''' The c2 field is declared before the c1 field. The _Ires copies keep that order, with
        ''' dcN1DaRH7c2_Ires ahead of dcN1DaRH7c1_Ires.
        ''' </summary>
        Private dcN1DaRH7c2 As DataColumn
        Private dcN1DaRH7c1 As DataColumn
        Private dcN1DaRH8 As DataColumn
        Private dcN1DaRS184c6 As DataColumn
        ''' <summary>
        ''' Each Man field is followed by its plain partner: DivSuccMan then DivSucc, and
        ''' Legge112Man then Legge112. The _Ires set repeats both pairs in the same order.
        ''' </summary>
        Private dcN1DivSuccMan As DataColumn
        Private dcN1DivSucc As DataColumn
        Private dcN1Legge112Man As DataColumn
        Private dcN1Legge112 As DataColumn
        Private dcN1Lib As DataColumn
        Private dcN1 As DataColumn
        ''' <summary>
        ''' N2 has three detail fields and then dcN2. They reuse the DaRF66, DaRF and DaRJ endings
        ''' of N1, and all four N2 fields have _Ires twins.
        ''' </summary>
        Private dcN2DaRF66 As DataColumn
        Private dcN2DaRF As DataColumn
        Private dcN2DaRJ As DataColumn
        Private dcN2 As DataColumn

        ''' <summary>
        ''' Six of the eleven N3 names put an underscore after N3 and five do not. The compiler
        ''' ignores case but not underscores, so writing dcN3_Limit would declare a new field rather
        ''' than refer to dcN3Limit.
        ''' </summary>
        Private dcN3DiCuiTrasp As DataColumn
        Private dcN3_H18c1 As DataColumn
        Private dcN3_L4c3 As DataColumn
        Private dcN3FondiCom As DataColumn
        Private dcN3_F68c8 As DataColumn
        Private dcN3_H23 As DataColumn
        Private dcN3_L4c9 As DataColumn
        Private dcN3_AltreImp As DataColumn
        Private dcN3Limit As DataColumn
        Private dcN3ImpEst As DataColumn
        Private dcN3 As DataColumn

        ''' <summary>
        ''' Here dcN4DiCui is declared before dcN4Con, while the _Ires copy declares dcN4Con_Ires
        ''' before dcN4DiCui_Ires. Pairing the two sets by position would match those two fields
        ''' wrongly.
        ''' </summary>
        Private dcN4DaRF60 As DataColumn
        Private dcN4DaRF72 As DataColumn
        Private dcN4DiCui As DataColumn
        Private dcN4Con As DataColumn
        Private dcN4PerdPiena As DataColumn
        Private dcN4Ricevuta As DataColumn
        Private dcN4 As DataColumn

        ''' <summary>
        ''' The N5 names write da in lower case after an underscore, as in dcN5_daRA, whereas N1 and
        ''' N2 use Da with no underscore. Because names ignore case, dcN5_DaRA would clash with
        ''' dcN5_daRA, but dcN5DaRA would be a separate field.
        ''' </summary>
        Private dcN5_daRA52c10 As DataColumn
        Private dcN5_daRA As DataColumn
        Private dcN5_daRB As DataColumn
        ''' <summary>
        ''' dcN5_daRT and dcN5_daRL have no _Ires counterpart, and neither has dcN5_daRA52c10. The
        ''' _Ires N5 set therefore holds ten fields against the twelve declared for N5 here.
        ''' </summary>
        Private dcN5_daRT As DataColumn
        Private dcN5_daRL As DataColumn
        Private dcN5PerdNoComp As DataColumn
        Private dcN5PerdEsenti As DataColumn
        ''' <summary>
        ''' dcN5 is followed by four more N5 fields, so it sits in the middle of its group. The
        ''' _Ires set keeps it in the same place, between dcN5PerdEsenti_Ires and
        ''' dcN5ReddNetto_Ires.
        ''' </summary>
        Private dcN5 As DataColumn
        Private dcN5ReddNetto As DataColumn
        ''' <summary>
        ''' The base set has only N5_RH. The _Ires set has both N5_RH_Ires and N5_daRH_Ires, and
        ''' those two are separate fields. Appending _Ires to a base name does not lead to
        ''' N5_daRH_Ires.
        ''' </summary>
        Private dcN5_RH As DataColumn
        Private dcN5AltriRedd As DataColumn
        Private dcN5RimbOneri As DataColumn

        ''' <summary>
        ''' N6 has nineteen fields. Six of them have no _Ires twin: dcN6DaRS, the two DaRS113c16
        ''' fields, dcN6DaRS174, dcN6DiCui and dcN6DaImposte. The other thirteen do have one.
        ''' </summary>
        Private dcN6DaRH14 As DataColumn
        Private dcN6DaRH9 As DataColumn
        Private dcN6DaRF58 As DataColumn
        Private dcN6DaRF63 As DataColumn
        Private dcN6DaRS As DataColumn
        ''' <summary>
        ''' These two fields share the stem DaRS113c16 and differ only in the trailing _RS or _RF.
        ''' Renaming the stem means renaming both.
        ''' </summary>
        Private dcN6DaRS113c16_RS As DataColumn
        Private dcN6DaRS113c16_RF As DataColumn
        Private dcN6DaRS174 As DataColumn
        Private dcN6DiCui As DataColumn
        Private dcN6Redd As DataColumn
        Private dcN6ACE As DataColumn
        ''' <summary>
        ''' dcN6 is followed by seven more N6 fields, from dcN6DaImposte to dcN6TerzoSettore. In the
        ''' _Ires set, dcN6_Ires comes last instead.
        ''' </summary>
        Private dcN6 As DataColumn
        Private dcN6DaImposte As DataColumn
        Private dcN6StartUp As DataColumn
        Private dcN6Liberalita As DataColumn
        Private dcN6ReddCompl As DataColumn
        Private dcN6CredImp As DataColumn
        Private dcN6OneriDed As DataColumn
        Private dcN6TerzoSettore As DataColumn

        ''' <summary>
        ''' The N7 order here is DiCui, Ali, Tass, N7. The _Ires set uses Tass, DiCui_IresFlag,
        ''' DiCui, Ali, N7, so the two groups can be matched by name but not by position.
        ''' </summary>
        Private dcN7DiCui As DataColumn
        Private dcN7Ali As DataColumn
        Private dcN7Tass As DataColumn
        Private dcN7 As DataColumn
        ''' <summary>
        ''' The group name is N8A and no dcN8 field exists. Both N8A fields have _Ires twins.
        ''' </summary>
        Private dcN8ADiCui As DataColumn
        Private dcN8A As DataColumn
        ''' <summary>
        ''' dcN9 is declared before its two detail fields. Only dcN9 itself carries over to the
        ''' _Ires set, as dcN9_Ires.
        ''' </summary>
        Private dcN9 As DataColumn
        Private dcN9DaRS174c2 As DataColumn
        Private dcN9DaRS174c5 As DataColumn
        ''' <summary>
        ''' N10 has fifteen detail fields before dcN10. Only the last five, from dcN10Startup to
        ''' dcN10OspGalliera, have _Ires copies, along with dcN10. The eight DaRS fields, dcN10Trasp
        ''' and dcN10Detr have none.
        ''' </summary>
        Private dcN10DaRS520 As DataColumn
        Private dcN10DaRS523 As DataColumn
        Private dcN10DaRS152c1 As DataColumn
        Private dcN10DaRS171 As DataColumn
        Private dcN10DaRS184 As DataColumn
        Private dcN10DaRS172c34 As DataColumn
        Private dcN10DaRS156 As DataColumn
        Private dcN10DaRS422 As DataColumn
        Private dcN10Trasp As DataColumn
        Private dcN10Detr As DataColumn
        Private dcN10Startup As DataColumn
        Private dcN10ErogLib As DataColumn
        Private dcN10DetrArt151 As DataColumn
        Private dcN10VeicElettr As DataColumn
        Private dcN10OspGalliera As DataColumn
        Private dcN10 As DataColumn
        ''' <summary>
        ''' dcN11RimbOneri, dcN11 and dcN12 each have an _Ires twin.
        ''' </summary>
        Private dcN11RimbOneri As DataColumn
        Private dcN11 As DataColumn
        Private dcN12 As DataColumn
        ''' <summary>
        ''' N13 mixes dcN13_DaRH19 and dcN13_DaRL4, which have an underscore, with dcN13DaRF, which
        ''' has none. The underscored DaRH and DaRL names recur in N14, N19 and N22, for example
        ''' dcN14_DaRH18, dcN19_DaRH21 and dcN22_DaRH22.
        ''' </summary>
        Private dcN13_DaRH19 As DataColumn
        Private dcN13_DaRL4 As DataColumn
        ''' <summary>
        ''' None of the five N13 detail fields has an _Ires twin; only dcN13 does.
        ''' </summary>
        Private dcN13DiCuiCFC As DataColumn
        Private dcN13DaRF As DataColumn
        Private dcN13DiCuiCE As DataColumn
        Private dcN13 As DataColumn
        ''' <summary>
        ''' Six N14 fields have no _Ires twin: the five from dcN14_DaRH18 to dcN14Trasp, plus
        ''' dcN14AltriCre. The other ten N14 fields do.
        ''' </summary>
        Private dcN14_DaRH18 As DataColumn
        Private dcN14_DaRL4 As DataColumn
        Private dcN14_DaRS253 As DataColumn
        Private dcN14Abruzzo As DataColumn
        Private dcN14Trasp As DataColumn
        ''' <summary>
        ''' N14AltriCre and the later N14AltriCred are two separate fields whose names differ by
        ''' one trailing letter. Q43AltriCre and Q62AltriCre have no AltriCred twin in their
        ''' groups.
        ''' </summary>
        Private dcN14AltriCre As DataColumn
        Private dcN14DiCuiAbr As DataColumn
        Private dcN14ArtBonus As DataColumn
        Private dcN14SchoolBonus As DataColumn
        Private dcN14SportBonus As DataColumn
        Private dcN14BonificaAmb As DataColumn
        Private dcN14AlloggiSoc As DataColumn
        ''' <summary>
        ''' Here dcN14AltriCred sits between dcN14AlloggiSoc and dcN14Fondazioni. Its _Ires copy
        ''' comes after dcN14SocialBonus_Ires, so the two lists differ in order.
        ''' </summary>
        Private dcN14AltriCred As DataColumn
        Private dcN14Fondazioni As DataColumn
        Private dcN14SocialBonus As DataColumn
        Private dcN14 As DataColumn
        ''' <summary>
        ''' N15 has seven detail fields and then dcN15. Only dcN15RitNonUt and dcN15 have _Ires
        ''' twins.
        ''' </summary>
        Private dcN15DaRH As DataColumn
        Private dcN15DaRL As DataColumn
        Private dcN15DaRF As DataColumn
        Private dcN15Trasp As DataColumn
        Private dcN15AltriAcc As DataColumn
        Private dcN15DaRS As DataColumn
        Private dcN15RitNonUt As DataColumn
        Private dcN15 As DataColumn
        ''' <summary>
        ''' dcN16 and dcN17 each have an _Ires twin, but no N18 field does.
        ''' </summary>
        Private dcN16 As DataColumn
        Private dcN17 As DataColumn
        Private dcN18Comp As DataColumn
        Private dcN18Trust As DataColumn
        Private dcN18 As DataColumn
        ''' <summary>
        ''' No _Ires field exists for any group from N18 to N25, so the fields from here to dcN25
        ''' exist only in their plain form.
        ''' </summary>
        Private dcN19_DaRH21 As DataColumn
        Private dcN19_DaRL4 As DataColumn
        Private dcN19Ecced As DataColumn
        Private dcN19DaCNM As DataColumn
        Private dcN19DaRV As DataColumn
        Private dcN19DiCui As DataColumn
        Private dcN19 As DataColumn
        Private dcN20 As DataColumn
        Private dcN21 As DataColumn

        ''' <summary>
        ''' N22 is the longest N group, with twenty-one detail fields before dcN22.
        ''' </summary>
        Private dcN22_DaRH22 As DataColumn
        Private dcN22_DaRL4 As DataColumn
        Private dcN22DaRK17 As DataColumn
        Private dcN22DaRKSezV As DataColumn
        Private dcN22DaRKSezII As DataColumn
        ''' <summary>
        ''' These four Acc fields use the same I/II and Dov/Ver endings in the same order as the
        ''' matching four in Q43 and Q62.
        ''' </summary>
        Private dcN22IAccDov As DataColumn
        Private dcN22IAccVer As DataColumn
        Private dcN22IIAccDov As DataColumn
        Private dcN22IIAccVer As DataColumn
        Private dcN22DaRS184 As DataColumn
        Private dcN22DaRS As DataColumn
        Private dcN22DaRF As DataColumn
        Private dcN22Ecc As DataColumn
        Private dcN22AccVer As DataColumn
        Private dcN22AccCed As DataColumn
        Private dcN22DaEC As DataColumn
        Private dcN22DaRS462 As DataColumn
        Private dcN22DaRF68c9 As DataColumn
        Private dcN22DaRL4c10 As DataColumn
        Private dcN22Recupero As DataColumn
        Private dcN22CreRis As DataColumn
        Private dcN22 As DataColumn

        ''' <summary>
        ''' dcN23DaTR and dcN23ImpRat share their DaTR and ImpRat endings with dcQ62DaTR and
        ''' dcQ62ImpRat, and dcTR_ImpRat carries the ImpRat ending as well.
        ''' </summary>
        Private dcN23DaRK As DataColumn
        Private dcN23DaTR As DataColumn
        Private dcN23ImpRat As DataColumn
        Private dcN23Flag As DataColumn
        Private dcN23Ecc As DataColumn
        Private dcN23 As DataColumn
        Private dcN24 As DataColumn
        Private dcN25 As DataColumn
        ''' <summary>
        ''' These three fields sit between the N and Q groups and, by name, belong to neither.
        ''' dcCreIrpegQ7 and dcEccIrpegQ7 differ only in their first three letters.
        ''' </summary>
        Private dcImpSosQI As DataColumn
        Private dcCreIrpegQ7 As DataColumn
        Private dcEccIrpegQ7 As DataColumn
        ''' <summary>
        ''' The numbered Q43 fields run from c1 to c22, but named fields are mixed in among them.
        ''' dcQ43Flagc1 comes just before c1, dcQ43Rip between c3 and c4, and dcQ43AltreDetr between
        ''' c12 and c13. dcQ43AlloggiSoc and dcQ43AltriCre sit between c14 and c15, and the four Acc
        ''' fields between c18 and c19.
        ''' </summary>
        Private dcQ43Reddito As DataColumn
        Private dcQ43Perdita As DataColumn
        Private dcQ43CredImp As DataColumn
        Private dcQ43Flagc1 As DataColumn
        Private dcQ43c1 As DataColumn
        Private dcQ43c2 As DataColumn
        Private dcQ43c3 As DataColumn
        Private dcQ43Rip As DataColumn
        Private dcQ43c4 As DataColumn
        Private dcQ43c5 As DataColumn
        Private dcQ43c6 As DataColumn
        Private dcQ43c7 As DataColumn
        Private dcQ43c8 As DataColumn
        Private dcQ43c9 As DataColumn
        Private dcQ43c10 As DataColumn
        Private dcQ43c11 As DataColumn
        Private dcQ43c12 As DataColumn
        Private dcQ43AltreDetr As DataColumn
        Private dcQ43c13 As DataColumn
        Private dcQ43c14 As DataColumn
        Private dcQ43AlloggiSoc As DataColumn
        Private dcQ43AltriCre As DataColumn
        Private dcQ43c15 As DataColumn
        Private dcQ43c16 As DataColumn
        Private dcQ43c17 As DataColumn
        Private dcQ43c18 As DataColumn
        Private dcQ43IAccDov As DataColumn
        Private dcQ43IAccVer As DataColumn
        Private dcQ43IIAccDov As DataColumn
        Private dcQ43IIAccVer As DataColumn
        Private dcQ43c19 As DataColumn
        Private dcQ43c20 As DataColumn
        Private dcQ43c21 As DataColumn
        Private dcQ43c22 As DataColumn
        ''' <summary>
        ''' dcScaricaRQ sits on its own between the Q43 and Q44 groups.
        ''' </summary>
        Private dcScaricaRQ As DataColumn
        ''' <summary>
        ''' Q44 runs from c1 to c6 and Q45 from c1 to c7, with no named fields among them. They are
        ''' the only Q groups whose members are all numbered, and neither has _Ires fields.
        ''' </summary>
        Private dcQ44c1 As DataColumn
        Private dcQ44c2 As DataColumn
        Private dcQ44c3 As DataColumn
        Private dcQ44c4 As DataColumn
        Private dcQ44c5 As DataColumn
        Private dcQ44c6 As DataColumn
        Private dcQ45c1 As DataColumn
        Private dcQ45c2 As DataColumn
        Private dcQ45c3 As DataColumn
        Private dcQ45c4 As DataColumn
        Private dcQ45c5 As DataColumn
        Private dcQ45c6 As DataColumn
        Private dcQ45c7 As DataColumn
        ''' <summary>
        ''' The Q46 and Q65 groups each hold five period slots: Periodo, plus PerPrec4 down to
        ''' PerPrec. Q64 holds six, starting at PerPrec5, plus Q64IntPassDed. Code that walks
        ''' these groups together cannot assume they have the same length.
        ''' </summary>
        Private dcQ46Periodo As DataColumn
        Private dcQ46PerPrec4 As DataColumn
        Private dcQ46PerPrec3 As DataColumn
        Private dcQ46PerPrec2 As DataColumn
        Private dcQ46PerPrec As DataColumn
        ''' <summary>
        ''' The Q47 and Q66 groups use the same six suffixes in the same order, from IntPass
        ''' through AEccedenza.
        ''' </summary>
        Private dcQ47IntPass As DataColumn
        Private dcQ47IntAtt As DataColumn
        Private dcQ47AROLResiduo As DataColumn
        Private dcQ47AIntPass As DataColumn
        Private dcQ47AIntPassDed As DataColumn
        Private dcQ47AEccedenza As DataColumn
        ''' <summary>
        ''' Q62 is the longest Q group, with thirty-seven fields from dcQ62ReddRF to dcQ62ImpCre.
        ''' dcQ62ReddFlag is declared apart from it, much further down.
        ''' </summary>
        Private dcQ62ReddRF As DataColumn
        Private dcQ62Fondi As DataColumn
        ''' <summary>
        ''' dcQ62daRS175c1 and dcQ62daRS175c2 write da in lower case with no underscore, unlike both
        ''' dcN5_daRA and dcN6DaRS174. Because names ignore case, dcQ62DaRS175c1 would collide with
        ''' the first of them.
        ''' </summary>
        Private dcQ62daRS175c1 As DataColumn
        Private dcQ62daRS175c2 As DataColumn
        Private dcQ62Redd As DataColumn
        Private dcQ62ImpEst As DataColumn
        Private dcQ62Totale As DataColumn
        Private dcQ62Rip As DataColumn
        Private dcQ62PerdLim As DataColumn
        Private dcQ62PerdPiena As DataColumn
        ''' <summary>
        ''' Because names ignore case, only the trailing 2 keeps Q62Startup2 apart from
        ''' Q62StartUp. The same holds for Q62Startup2_Ires and Q62StartUp_Ires.
        ''' </summary>
        Private dcQ62StartUp As DataColumn
        Private dcQ62ACE As DataColumn
        Private dcQ62TerzoSettore As DataColumn
        Private dcQ62Imponibile As DataColumn
        Private dcQ62Imposta As DataColumn
        Private dcQ62Startup2 As DataColumn
        Private dcQ62ErogLib As DataColumn
        Private dcQ62AltrDet As DataColumn
        Private dcQ62Detrazioni As DataColumn
        Private dcQ62ImpNetta As DataColumn
        Private dcQ62CredImpRit As DataColumn
        Private dcQ62AlloggiSoc As DataColumn
        Private dcQ62AltriCre As DataColumn
        Private dcQ62CredImpImp As DataColumn
        Private dcQ62UnicoPrec As DataColumn
        Private dcQ62DaRV As DataColumn
        Private dcQ62EccPrec As DataColumn
        Private dcQ62EccF24 As DataColumn
        Private dcQ62IAccDov As DataColumn
        Private dcQ62IAccVer As DataColumn
        Private dcQ62IIAccDov As DataColumn
        Private dcQ62IIAccVer As DataColumn
        ''' <summary>
        ''' dcQ62Acc follows the four Acc fields. Neither N22 nor Q43 has a bare Acc field.
        ''' </summary>
        Private dcQ62Acc As DataColumn
        Private dcQ62DaTR As DataColumn
        Private dcQ62ImpRat As DataColumn
        ''' <summary>
        ''' dcQ62ImpDeb and dcQ62ImpCre close the group as a Deb/Cre pair. The _P set ends with the
        ''' same pattern in dcIresDeb_P and dcIresCre_P.
        ''' </summary>
        Private dcQ62ImpDeb As DataColumn
        Private dcQ62ImpCre As DataColumn

        ''' <summary>
        ''' Q63 pairs each Per field with a Prec field: dcQ63IntPassPer with dcQ63IntPassPerPrec,
        ''' and dcQ63IntAtt with dcQ63IntAttPrec.
        ''' </summary>
        Private dcQ63IntPassPer As DataColumn
        Private dcQ63IntPassPerPrec As DataColumn
        Private dcQ63IntAtt As DataColumn
        Private dcQ63IntAttPrec As DataColumn
        Private dcQ63IntPassDed As DataColumn
        Private dcQ63EccInt As DataColumn
        ''' <summary>
        ''' Q64 declares its period slots from dcQ64PerPrec5 down to dcQ64PerPrec and then
        ''' dcQ64Periodo. That is the reverse of Q46 and Q65, which start with Periodo, so walking
        ''' the three groups in declaration order meets their slots in opposite directions.
        ''' </summary>
        Private dcQ64PerPrec5 As DataColumn
        Private dcQ64PerPrec4 As DataColumn
        Private dcQ64PerPrec3 As DataColumn
        Private dcQ64PerPrec2 As DataColumn
        Private dcQ64PerPrec As DataColumn
        Private dcQ64Periodo As DataColumn
        Private dcQ64IntPassDed As DataColumn

        ''' <summary>
        ''' Q65 repeats the Q46 names in the same order and, unlike Q64, has no IntPassDed field.
        ''' </summary>
        Private dcQ65Periodo As DataColumn
        Private dcQ65PerPrec4 As DataColumn
        Private dcQ65PerPrec3 As DataColumn
        Private dcQ65PerPrec2 As DataColumn
        Private dcQ65PerPrec As DataColumn

        Private dcQ66IntPass As DataColumn
        Private dcQ66IntAtt As DataColumn
        Private dcQ66AROLResiduo As DataColumn
        Private dcQ66AIntPass As DataColumn
        Private dcQ66AIntPassDed As DataColumn
        Private dcQ66AEccedenza As DataColumn
        ''' <summary>
        ''' dcQ80MaggCor and dcQ80Imp are the only Q80 fields. Q43 and Q62 are the only Q groups
        ''' with any _Ires fields.
        ''' </summary>
        Private dcQ80MaggCor As DataColumn
        Private dcQ80Imp As DataColumn
        ''' <summary>
        ''' dcCalc_Ires opens the block of _Ires fields, which runs to dcQ62ReddRF_Ires. The one
        ''' exception is dcN6DaRH9_Ires, which is declared much later.
        ''' </summary>
        Private dcCalc_Ires As DataColumn
        ''' <summary>
        ''' The _Ires fields cover only part of the fields above them, and some names do not
        ''' mirror their base exactly. For example, N1DaRH8 appears here as N1DaRH8c1_Ires, and
        ''' Q62Detrazioni appears as Q62Detraz_Ires. Deriving one name from the other by
        ''' appending _Ires fails in those cases.
        ''' </summary>
        Private dcN1DaRF66_Ires As DataColumn
        ''' <summary>
        ''' dcN1DaRS and dcN1DaRS184c6 have no _Ires twins. The N1 _Ires set therefore holds
        ''' thirteen fields against the fifteen declared for N1 above.
        ''' </summary>
        Private dcN1DaRF_Ires As DataColumn
        Private dcN1DaRF73_Ires As DataColumn
        Private dcN1DaRJ_Ires As DataColumn
        Private dcN1DaRH7c2_Ires As DataColumn
        Private dcN1DaRH7c1_Ires As DataColumn
        Private dcN1DaRH8c1_Ires As DataColumn
        Private dcN1DivSuccMan_Ires As DataColumn
        Private dcN1DivSucc_Ires As DataColumn
        Private dcN1Legge112Man_Ires As DataColumn
        Private dcN1Legge112_Ires As DataColumn
        Private dcN1Lib_Ires As DataColumn
        Private dcN1_Ires As DataColumn
        Private dcN2DaRF66_Ires As DataColumn
        Private dcN2DaRF_Ires As DataColumn
        Private dcN2DaRJ_Ires As DataColumn
        Private dcN2_Ires As DataColumn

        ''' <summary>
        ''' The N3 group has eleven fields above but only three _Ires counterparts here: Limit,
        ''' ImpEst and the bare N3.
        ''' </summary>
        Private dcN3Limit_Ires As DataColumn
        Private dcN3ImpEst_Ires As DataColumn
        Private dcN3_Ires As DataColumn

        Private dcN4DaRF60_Ires As DataColumn
        Private dcN4DaRF72_Ires As DataColumn
        Private dcN4Con_Ires As DataColumn
        Private dcN4DiCui_Ires As DataColumn
        Private dcN4PerdPiena_Ires As DataColumn
        Private dcN4Ricevuta_Ires As DataColumn
        Private dcN4_Ires As DataColumn

        Private dcN5_daRH_Ires As DataColumn
        Private dcN5_daRA_Ires As DataColumn
        Private dcN5_daRB_Ires As DataColumn
        Private dcN5PerdNoComp_Ires As DataColumn
        Private dcN5PerdEsenti_Ires As DataColumn
        Private dcN5_Ires As DataColumn
        Private dcN5ReddNetto_Ires As DataColumn
        Private dcN5_RH_Ires As DataColumn
        Private dcN5AltriRedd_Ires As DataColumn
        Private dcN5RimbOneri_Ires As DataColumn

        Private dcN6DaRH14_Ires As DataColumn
        Private dcN6DaRF58_Ires As DataColumn
        Private dcN6DaRF63_Ires As DataColumn
        ''' <summary>
        ''' N6Ese_Ires has no unsuffixed dcN6Ese in this class. Neither do N7DiCui_IresFlag,
        ''' N11DaTR_Ires, N13_IresDaCE26, N13_IresAltri or Q43ImpAcc_Ires.
        ''' </summary>
        Private dcN6Ese_Ires As DataColumn
        Private dcN6Redd_Ires As DataColumn
        Private dcN6ACE_Ires As DataColumn
        Private dcN6StartUp_Ires As DataColumn
        Private dcN6Liberalita_Ires As DataColumn
        Private dcN6ReddCompl_Ires As DataColumn
        Private dcN6CredImp_Ires As DataColumn
        Private dcN6OneriDed_Ires As DataColumn
        Private dcN6TerzoSettore_Ires As DataColumn
        Private dcN6_Ires As DataColumn

        Private dcN7Tass_Ires As DataColumn
        Private dcN7DiCui_IresFlag As DataColumn
        Private dcN7DiCui_Ires As DataColumn
        Private dcN7Ali_Ires As DataColumn
        Private dcN7_Ires As DataColumn

        Private dcN8ADiCui_Ires As DataColumn
        Private dcN8A_Ires As DataColumn

        Private dcN9_Ires As DataColumn

        Private dcN10Startup_Ires As DataColumn
        Private dcN10ErogLib_Ires As DataColumn
        Private dcN10DetrArt151_Ires As DataColumn
        Private dcN10VeicElettr_Ires As DataColumn
        Private dcN10OspGalliera_Ires As DataColumn
        Private dcN10_Ires As DataColumn

        Private dcN11DaTR_Ires As DataColumn
        Private dcN11RimbOneri_Ires As DataColumn
        Private dcN11_Ires As DataColumn

        Private dcN12_Ires As DataColumn

        ''' <summary>
        ''' The _Ires marker sits inside these two names rather than at the end, as it also does in
        ''' dcN7DiCui_IresFlag. A match on names ending in _Ires misses all three.
        ''' </summary>
        Private dcN13_IresDaCE26 As DataColumn
        Private dcN13_IresAltri As DataColumn
        Private dcN13_Ires As DataColumn

        Private dcN14DiCuiAbr_Ires As DataColumn
        Private dcN14ArtBonus_Ires As DataColumn
        Private dcN14SchoolBonus_Ires As DataColumn
        Private dcN14SportBonus_Ires As DataColumn
        Private dcN14BonificaAmb_Ires As DataColumn
        Private dcN14AlloggiSoc_Ires As DataColumn
        Private dcN14Fondazioni_Ires As DataColumn
        Private dcN14SocialBonus_Ires As DataColumn
        Private dcN14AltriCred_Ires As DataColumn
        Private dcN14_Ires As DataColumn

        Private dcN15RitNonUt_Ires As DataColumn
        Private dcN15_Ires As DataColumn

        Private dcN16_Ires As DataColumn

        Private dcN17_Ires As DataColumn

        ''' <summary>
        ''' The _Ires copy of Q43 follows the base order from dcQ43Reddito through dcQ43c15 and then
        ''' stops. It has no c16 to c22 and none of the four Acc fields, and it ends with
        ''' dcQ43ImpAcc_Ires.
        ''' </summary>
        Private dcQ43Reddito_Ires As DataColumn
        Private dcQ43Perdita_Ires As DataColumn
        Private dcQ43CredImp_Ires As DataColumn
        Private dcQ43Flagc1_Ires As DataColumn
        Private dcQ43c1_Ires As DataColumn
        Private dcQ43c2_Ires As DataColumn
        Private dcQ43c3_Ires As DataColumn
        Private dcQ43Rip_Ires As DataColumn
        Private dcQ43c4_Ires As DataColumn
        Private dcQ43c5_Ires As DataColumn
        Private dcQ43c6_Ires As DataColumn
        Private dcQ43c7_Ires As DataColumn
        Private dcQ43c8_Ires As DataColumn
        Private dcQ43c9_Ires As DataColumn
        Private dcQ43c10_Ires As DataColumn
        Private dcQ43c11_Ires As DataColumn
        Private dcQ43c12_Ires As DataColumn
        Private dcQ43AltreDetr_Ires As DataColumn
        Private dcQ43c13_Ires As DataColumn
        Private dcQ43c14_Ires As DataColumn
        Private dcQ43AlloggiSoc_Ires As DataColumn
        Private dcQ43AltriCre_Ires As DataColumn
        Private dcQ43c15_Ires As DataColumn
        Private dcQ43ImpAcc_Ires As DataColumn

        ''' <summary>
        ''' The _Ires copy of Q62 begins at dcQ62Redd_Ires, places dcQ62Fondi_Ires after
        ''' dcQ62Totale_Ires and puts dcQ62ReddRF_Ires last, whereas the base group begins with
        ''' dcQ62ReddRF. The two daRS175 fields have no _Ires twin.
        ''' </summary>
        Private dcQ62Redd_Ires As DataColumn
        Private dcQ62ImpEst_Ires As DataColumn
        Private dcQ62Totale_Ires As DataColumn
        Private dcQ62Fondi_Ires As DataColumn
        Private dcQ62Rip_Ires As DataColumn
        Private dcQ62PerdLim_Ires As DataColumn
        Private dcQ62PerdPiena_Ires As DataColumn
        Private dcQ62StartUp_Ires As DataColumn
        Private dcQ62ACE_Ires As DataColumn
        Private dcQ62TerzoSettore_Ires As DataColumn
        Private dcQ62Imponibile_Ires As DataColumn
        Private dcQ62Imposta_Ires As DataColumn
        Private dcQ62Startup2_Ires As DataColumn
        Private dcQ62ErogLib_Ires As DataColumn
        Private dcQ62AltrDet_Ires As DataColumn
        ''' <summary>
        ''' This is the _Ires counterpart of dcQ62Detrazioni, shortened to Detraz.
        ''' </summary>
        Private dcQ62Detraz_Ires As DataColumn
        Private dcQ62ImpNetta_Ires As DataColumn
        Private dcQ62CredImpRit_Ires As DataColumn
        Private dcQ62AlloggiSoc_Ires As DataColumn
        Private dcQ62AltriCre_Ires As DataColumn
        ''' <summary>
        ''' The base group has dcQ62Acc but no dcQ62ImpAcc. No _Ires field exists for the base
        ''' fields from dcQ62CredImpImp to dcQ62ImpCre.
        ''' </summary>
        Private dcQ62ImpAcc_Ires As DataColumn
        Private dcQ62ReddRF_Ires As DataColumn
        ''' <summary>
        ''' dcForzaDati and dcForzaQuadroSocNoOp share the Forza prefix but are declared apart, with
        ''' dcProvenienza between them.
        ''' </summary>
        Private dcForzaDati As DataColumn
        Private dcProvenienza As DataColumn

        Private dcForzaQuadroSocNoOp As DataColumn

        ''' <summary>
        ''' The nine S_ fields have an underscore right after S. That sets them apart from the
        ''' numbered S fields further down, such as dcS117_c1 and dcS430.
        ''' </summary>
        Private dcS_StartUp As DataColumn
        Private dcS_Impegno As DataColumn
        Private dcS_SogNoObb As DataColumn
        Private dcS_CausaEscl As DataColumn
        Private dcS_CausaDisap As DataColumn
        Private dcS_SocNonOp As DataColumn
        Private dcS_Irap As DataColumn
        Private dcS_IVA As DataColumn
        Private dcS_CasiPar As DataColumn

        ''' <summary>
        ''' The A2020, A2021 and A2022 sets each use the same ten suffixes in the same order,
        ''' from GG through Comuni. The Med_ set below repeats nine of them and has no GG field.
        ''' </summary>
        Private dcA2020_GG As DataColumn
        Private dcA2020_Beni As DataColumn
        Private dcA2020_ImmA10 As DataColumn
        Private dcA2020_ImmAb As DataColumn
        Private dcA2020_Imm As DataColumn
        Private dcA2020_Altre As DataColumn
        Private dcA2020_Ricavi As DataColumn
        Private dcA2020_IncRim As DataColumn
        Private dcA2020_Prov As DataColumn
        Private dcA2020_Comuni As DataColumn
        Private dcA2021_GG As DataColumn
        Private dcA2021_Beni As DataColumn
        Private dcA2021_ImmA10 As DataColumn
        Private dcA2021_ImmAb As DataColumn
        Private dcA2021_Imm As DataColumn
        Private dcA2021_Altre As DataColumn
        Private dcA2021_Ricavi As DataColumn
        Private dcA2021_IncRim As DataColumn
        Private dcA2021_Prov As DataColumn
        Private dcA2021_Comuni As DataColumn
        Private dcA2022_GG As DataColumn
        Private dcA2022_Beni As DataColumn
        Private dcA2022_ImmA10 As DataColumn
        Private dcA2022_ImmAb As DataColumn
        Private dcA2022_Imm As DataColumn
        Private dcA2022_Altre As DataColumn
        Private dcA2022_Ricavi As DataColumn
        Private dcA2022_IncRim As DataColumn
        Private dcA2022_Prov As DataColumn
        Private dcA2022_Comuni As DataColumn

        ''' <summary>
        ''' The Med_ set lists its nine suffixes in the same order as the A sets, from Beni to
        ''' Comuni. A suffix list taken from an A set must drop GG before it fits Med_.
        ''' </summary>
        Private dcMed_Beni As DataColumn
        Private dcMed_ImmA10 As DataColumn
        Private dcMed_ImmAb As DataColumn
        Private dcMed_Imm As DataColumn
        Private dcMed_Altre As DataColumn
        Private dcMed_Ricavi As DataColumn
        Private dcMed_IncRim As DataColumn
        Private dcMed_Prov As DataColumn
        Private dcMed_Comuni As DataColumn

        Private dcRip_Bil As DataColumn

        ''' <summary>
        ''' S117 through S122 each have a c1 and a c4 field. S123 instead has c2, c3 and c5, so
        ''' a loop over S117–S123 with fixed suffixes would not fit S123.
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
        ''' S124 has two detail fields before dcS124, while dcS125 has none. Neither carries the _c
        ''' suffix used by S117 to S123.
        ''' </summary>
        Private dcS124Agev As DataColumn
        Private dcS124VarAum As DataColumn
        Private dcS124 As DataColumn
        Private dcS125 As DataColumn
        Private dcSoggOp As DataColumn
        ''' <summary>
        ''' Each TR_ set has fourteen fields: ImpRat, Rata, then II to V each with Rata, RataInt
        ''' and RataTot (2 + 4 × 3 = 14). The _Com and _Add sets below repeat those fourteen
        ''' names one for one with their suffix.
        ''' </summary>
        Private dcTR_ImpRat As DataColumn
        Private dcTR_Rata As DataColumn
        Private dcTR_IIRata As DataColumn
        Private dcTR_IIRataInt As DataColumn
        Private dcTR_IIRataTot As DataColumn
        Private dcTR_IIIRata As DataColumn
        Private dcTR_IIIRataInt As DataColumn
        Private dcTR_IIIRataTot As DataColumn
        Private dcTR_IVRata As DataColumn
        Private dcTR_IVRataInt As DataColumn
        Private dcTR_IVRataTot As DataColumn
        Private dcTR_VRata As DataColumn
        Private dcTR_VRataInt As DataColumn
        Private dcTR_VRataTot As DataColumn
        ''' <summary>
        ''' The _Com set starts here and the _Add set starts at dcTR_ImpRat_Add. Both append the
        ''' suffix to the whole base name, so dcTR_IIRataInt becomes dcTR_IIRataInt_Com.
        ''' </summary>
        Private dcTR_ImpRat_Com As DataColumn
        Private dcTR_Rata_Com As DataColumn
        Private dcTR_IIRata_Com As DataColumn
        Private dcTR_IIRataInt_Com As DataColumn
        Private dcTR_IIRataTot_Com As DataColumn
        Private dcTR_IIIRata_Com As DataColumn
        Private dcTR_IIIRataInt_Com As DataColumn
        Private dcTR_IIIRataTot_Com As DataColumn
        Private dcTR_IVRata_Com As DataColumn
        Private dcTR_IVRataInt_Com As DataColumn
        Private dcTR_IVRataTot_Com As DataColumn
        Private dcTR_VRata_Com As DataColumn
        Private dcTR_VRataInt_Com As DataColumn
        Private dcTR_VRataTot_Com As DataColumn
        Private dcTR_ImpRat_Add As DataColumn
        Private dcTR_Rata_Add As DataColumn
        Private dcTR_IIRata_Add As DataColumn
        Private dcTR_IIRataInt_Add As DataColumn
        Private dcTR_IIRataTot_Add As DataColumn
        Private dcTR_IIIRata_Add As DataColumn
        Private dcTR_IIIRataInt_Add As DataColumn
        Private dcTR_IIIRataTot_Add As DataColumn
        Private dcTR_IVRata_Add As DataColumn
        Private dcTR_IVRataInt_Add As DataColumn
        Private dcTR_IVRataTot_Add As DataColumn
        Private dcTR_VRata_Add As DataColumn
        Private dcTR_VRataInt_Add As DataColumn
        Private dcTR_VRataTot_Add As DataColumn

        ''' <summary>
        ''' dcNumModZoneFranche and dcNumModZES share the NumMod prefix but are declared far apart.
        ''' </summary>
        Private dcNumModZoneFranche As DataColumn
        Private dcRipRF_QSezXVIII As DataColumn

        ''' <summary>
        ''' dcQ62ReddFlag is declared apart from the Q62 group and has no _Ires twin. Ignoring case,
        ''' the other names here ending in Flag are dcFLAG, dcN23Flag, dcN7DiCui_IresFlag and
        ''' dcS430Flag.
        ''' </summary>
        Private dcQ62ReddFlag As DataColumn
        ''' <summary>
        ''' None of the _P fields has an unsuffixed counterpart in this class. For example,
        ''' there is no dcIres beside dcIres_P.
        ''' </summary>
        Private dcReddImpr_P As DataColumn
        Private dcReddImpMar_P As DataColumn
        Private dcReddPartecip_P As DataColumn
        Private dcReddDiv_P As DataColumn
        Private dcReddTerr_P As DataColumn
        Private dcReddFabb_P As DataColumn
        Private dcPlusvNatFin_P As DataColumn
        Private dcReddCompl_P As DataColumn
        Private dcCredImp_P As DataColumn
        Private dcPerdScomp_P As DataColumn
        Private dcACEStartLib_P As DataColumn
        Private dcReddImpon_P As DataColumn
        Private dcImpReddImpon_P As DataColumn
        Private dcDetrazImp_P As DataColumn
        Private dcImpNetta_P As DataColumn
        Private dcAltCredImp_P As DataColumn
        Private dcRitTot_P As DataColumn
        ''' <summary>
        ''' dcIres_P, dcIresDeb_P and dcIresCre_P contain Ires but not _Ires, so a search on _Ires
        ''' skips them. The _P set holds twenty-four fields in all.
        ''' </summary>
        Private dcIres_P As DataColumn
        Private dcCredImpRU_P As DataColumn
        Private dcEccPrecDic_P As DataColumn
        Private dcEccCompF24_P As DataColumn
        Private dcAccEcc_P As DataColumn
        Private dcIresDeb_P As DataColumn
        Private dcIresCre_P As DataColumn

        ''' <summary>
        ''' N6DaRH9_Ires belongs with the other N6 _Ires fields, though it is declared here. Bridator
        ''' base field is dcN6DaRH9 in the N6 group.
        ''' </summary>
        Private dcN6DaRH9_Ires As DataColumn

        ''' <summary>
        ''' dcS430Flag precedes dcS430, in the same flag-then-field order as dcQ43Flagc1 before
        ''' dcQ43c1.
        ''' </summary>
        Private dcS430Flag As DataColumn
        Private dcS430 As DataColumn

        ''' <summary>
        ''' These two sit apart from dcQ43c17, which is declared with the rest of the Q43
        ''' fields.
        ''' </summary>
        Private dcQ43c17Man As DataColumn
        Private dcQ43c17EccRV As DataColumn

        ''' <summary>
        ''' These two sit apart from the N18 fields declared with dcN18Comp, dcN18Trust and
        ''' dcN18.
        ''' </summary>
        Private dcN18DaRU As DataColumn
        Private dcN18DaRS As DataColumn

        Private dcNumModZES As DataColumn

        ''' <summary>
        ''' The three Sys_ fields are declared last, after all the data groups. No other field name
        ''' begins with Sys_.
        ''' </summary>
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn
    End Class

End Class
