Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_Obbligatori
    Inherits DataSetBase

    <DebuggerStepThrough()>
    Partial Public Class _760_029DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each field holds only a reference to one column of this table. It stays Nothing until
        ''' assigned, and reading a member through a Nothing field throws NullReferenceException.
        ''' The fields are Private, so renaming one reaches only code inside this class.
        ''' </summary>
        Private dcFLAG As DataColumn
        ''' <summary>
        ''' The eight fields from dcFLAG to dcTipoIns belong to no numbered group. The numbered
        ''' groups begin with dcN1DaRF66.
        ''' </summary>
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        ''' <summary>
        ''' Visual Basic ignores case in identifiers, so dcFLAG already holds the name dcFlag. A new
        ''' field spelled dcFlag in this class would not compile. A case-sensitive text search for
        ''' dcFlag finds neither dcFLAG nor this field.
        ''' </summary>
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        ''' <summary>
        ''' dcCalc_Ires further down pairs with this field, with the _Ires suffix in place of _N.
        ''' </summary>
        Private dcCalc_N As DataColumn
        Private dcTipoIns As DataColumn
        ''' <summary>
        ''' The fifteen dcN1 fields end with the bare dcN1. The dcN2, dcN3, dcN4, dcN7, dcN10 and
        ''' dcN14 groups also put their detail fields first and the bare group field last.
        ''' </summary>
        Private dcN1DaRF66 As DataColumn
        ''' <summary>
        ''' dcN1DaRF is a prefix of both dcN1DaRF66 and dcN1DaRF73, so completion or a prefix search
        ''' on dcN1DaRF offers three fields. dcN2DaRF and dcN2DaRF66 behave the same way.
        ''' </summary>
        Private dcN1DaRF As DataColumn
        Private dcN1DaRF73 As DataColumn
        Private dcN1DaRJ As DataColumn
        Private dcN1DaRS As DataColumn
        ''' <summary>
        ''' dcN1DaRH7c2 is declared before dcN1DaRH7c1, and the _Ires pair keeps that order. Each
        ''' field only refers to a column, so their declaration order has no effect on how the table
        ''' behaves.
        ''' </summary>
        Private dcN1DaRH7c2 As DataColumn
        Private dcN1DaRH7c1 As DataColumn
        Private dcN1DaRH8 As DataColumn
        ''' <summary>
        ''' dcN1DaRS184c6 has no _Ires counterpart either. dcN10DaRS184 and dcN22DaRS184 share its
        ''' DaRS184 part but are separate columns.
        ''' </summary>
        Private dcN1DaRS184c6 As DataColumn
        ''' <summary>
        ''' Two pairs here differ only by a trailing Man: dcN1DivSuccMan and dcN1DivSucc, and
        ''' dcN1Legge112Man and dcN1Legge112. In each pair the Man field comes first, and both pairs
        ''' appear again with _Ires appended.
        ''' </summary>
        Private dcN1DivSuccMan As DataColumn
        Private dcN1DivSucc As DataColumn
        Private dcN1Legge112Man As DataColumn
        Private dcN1Legge112 As DataColumn
        Private dcN1Lib As DataColumn
        Private dcN1 As DataColumn
        ''' <summary>
        ''' The four dcN2 fields have _Ires counterparts with the same names in the same order, as
        ''' do the two dcN8A fields. In the dcN4 and dcN7 groups the order changes.
        ''' </summary>
        Private dcN2DaRF66 As DataColumn
        Private dcN2DaRF As DataColumn
        Private dcN2DaRJ As DataColumn
        Private dcN2 As DataColumn
        ''' <summary>
        ''' Of the eleven dcN3 fields, only dcN3Limit, dcN3ImpEst and dcN3 have _Ires counterparts.
        ''' Some names put an underscore after N3 and some do not, so a search on dcN3_ misses
        ''' dcN3DiCuiTrasp, dcN3FondiCom, dcN3Limit and dcN3ImpEst.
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
        ''' All seven dcN4 fields have _Ires counterparts. There, dcN4Con_Ires comes before
        ''' dcN4DiCui_Ires, which reverses the order used here, so pair the fields by name, not by
        ''' position.
        ''' </summary>
        Private dcN4DaRF60 As DataColumn
        Private dcN4DaRF72 As DataColumn
        Private dcN4DiCui As DataColumn
        Private dcN4Con As DataColumn
        Private dcN4PerdPiena As DataColumn
        Private dcN4Ricevuta As DataColumn
        Private dcN4 As DataColumn
        ''' <summary>
        ''' Of the twelve dcN5 fields, dcN5_daRA52c10, dcN5_daRT and dcN5_daRL have no _Ires
        ''' counterpart. The lowercase da here differs from the Da used in other groups; Visual
        ''' Basic treats the two as the same, but case-sensitive text tools do not.
        ''' </summary>
        Private dcN5_daRA52c10 As DataColumn
        Private dcN5_daRA As DataColumn
        Private dcN5_daRB As DataColumn
        Private dcN5_daRT As DataColumn
        Private dcN5_daRL As DataColumn
        Private dcN5PerdNoComp As DataColumn
        Private dcN5PerdEsenti As DataColumn
        ''' <summary>
        ''' The bare dcN5 sits mid-group, followed by four more dcN5 fields, so a bare group field
        ''' does not reliably mark the end of its group.
        ''' </summary>
        Private dcN5 As DataColumn
        Private dcN5ReddNetto As DataColumn
        ''' <summary>
        ''' dcN5_RH pairs with dcN5_RH_Ires. dcN5_daRH_Ires is a different name, and no field here
        ''' has the form dcN5_daRH.
        ''' </summary>
        Private dcN5_RH As DataColumn
        Private dcN5AltriRedd As DataColumn
        Private dcN5RimbOneri As DataColumn
        ''' <summary>
        ''' Of the nineteen dcN6 fields, dcN6DaRS113c16_RS, dcN6DaRS113c16_RF, dcN6DaRS174,
        ''' dcN6DiCui and dcN6DaImposte have no _Ires counterpart.
        ''' </summary>
        Private dcN6DaRH14 As DataColumn
        Private dcN6DaRH9 As DataColumn
        Private dcN6DaRF58 As DataColumn
        Private dcN6DaRF63 As DataColumn
        Private dcN6DaRS As DataColumn
        ''' <summary>
        ''' These two names differ only in their last two letters, _RS and _RF. Both end in an
        ''' underscore-separated part, as the _Ires fields do, so a pattern that matches any
        ''' trailing underscore suffix catches them too.
        ''' </summary>
        Private dcN6DaRS113c16_RS As DataColumn
        Private dcN6DaRS113c16_RF As DataColumn
        Private dcN6DaRS174 As DataColumn
        Private dcN6DiCui As DataColumn
        Private dcN6Redd As DataColumn
        Private dcN6ACE As DataColumn
        ''' <summary>
        ''' Seven more dcN6 fields follow the bare dcN6, while dcN6_Ires is the last field of the
        ''' contiguous dcN6 _Ires run.
        ''' </summary>
        Private dcN6 As DataColumn
        Private dcN6DaImposte As DataColumn
        ''' <summary>
        ''' dcN6StartUp has a capital U, while dcN10Startup and dcQ62Startup2 use a lowercase u.
        ''' Visual Basic accepts either spelling, but a case-sensitive search finds only one of
        ''' them.
        ''' </summary>
        Private dcN6StartUp As DataColumn
        Private dcN6Liberalita As DataColumn
        Private dcN6ReddCompl As DataColumn
        Private dcN6CredImp As DataColumn
        Private dcN6OneriDed As DataColumn
        Private dcN6TerzoSettore As DataColumn
        ''' <summary>
        ''' The _Ires counterparts of these four fields put dcN7Tass_Ires first. With
        ''' dcN7DiCui_IresFlag added, that run holds five dcN7 fields against four here.
        ''' </summary>
        Private dcN7DiCui As DataColumn
        Private dcN7Ali As DataColumn
        Private dcN7Tass As DataColumn
        Private dcN7 As DataColumn
        ''' <summary>
        ''' No field is named dcN8 without the A. These two pair with dcN8ADiCui_Ires and
        ''' dcN8A_Ires.
        ''' </summary>
        Private dcN8ADiCui As DataColumn
        Private dcN8A As DataColumn
        ''' <summary>
        ''' The bare dcN9 is declared before its two detail fields, the reverse of the dcN1 order.
        ''' Only dcN9 itself has an _Ires counterpart.
        ''' </summary>
        Private dcN9 As DataColumn
        Private dcN9DaRS174c2 As DataColumn
        Private dcN9DaRS174c5 As DataColumn
        ''' <summary>
        ''' Of the sixteen dcN10 fields, only the last six, from dcN10Startup to dcN10, have _Ires
        ''' counterparts. The eight DaRS fields, dcN10Trasp and dcN10Detr have none.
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
        ''' <summary>
        ''' dcN10Detr is a prefix of dcN10DetrArt151, so completion on dcN10Detr offers both fields.
        ''' </summary>
        Private dcN10Detr As DataColumn
        Private dcN10Startup As DataColumn
        Private dcN10ErogLib As DataColumn
        Private dcN10DetrArt151 As DataColumn
        Private dcN10VeicElettr As DataColumn
        Private dcN10OspGalliera As DataColumn
        Private dcN10 As DataColumn
        ''' <summary>
        ''' dcN11RimbOneri and dcN5RimbOneri share an ending but are separate columns, each with its
        ''' own _Ires counterpart. The dcN11 _Ires run adds dcN11DaTR_Ires in front of them.
        ''' </summary>
        Private dcN11RimbOneri As DataColumn
        Private dcN11 As DataColumn
        Private dcN12 As DataColumn
        ''' <summary>
        ''' Of these six dcN13 fields, only the bare dcN13 has an _Ires counterpart. The other dcN13
        ''' _Ires fields use the different stems IresDaCE26 and IresAltri.
        ''' </summary>
        Private dcN13_DaRH19 As DataColumn
        Private dcN13_DaRL4 As DataColumn
        Private dcN13DiCuiCFC As DataColumn
        Private dcN13DaRF As DataColumn
        Private dcN13DiCuiCE As DataColumn
        Private dcN13 As DataColumn
        ''' <summary>
        ''' Ten of the sixteen dcN14 fields, from dcN14DiCuiAbr to dcN14, have _Ires counterparts.
        ''' In that run dcN14AltriCred_Ires comes after dcN14SocialBonus_Ires rather than before
        ''' dcN14Fondazioni.
        ''' </summary>
        Private dcN14_DaRH18 As DataColumn
        Private dcN14_DaRL4 As DataColumn
        Private dcN14_DaRS253 As DataColumn
        Private dcN14Abruzzo As DataColumn
        Private dcN14Trasp As DataColumn
        ''' <summary>
        ''' dcN14AltriCre and dcN14AltriCred are two separate fields. A one-letter slip silently
        ''' picks the other column.
        ''' </summary>
        Private dcN14AltriCre As DataColumn
        Private dcN14DiCuiAbr As DataColumn
        Private dcN14ArtBonus As DataColumn
        Private dcN14SchoolBonus As DataColumn
        Private dcN14SportBonus As DataColumn
        Private dcN14BonificaAmb As DataColumn
        Private dcN14AlloggiSoc As DataColumn
        Private dcN14AltriCred As DataColumn
        Private dcN14Fondazioni As DataColumn
        Private dcN14SocialBonus As DataColumn
        Private dcN14 As DataColumn
        ''' <summary>
        ''' Only dcN15RitNonUt and dcN15 have _Ires counterparts. dcN15DaRH, dcN15DaRL and dcN15DaRF
        ''' write Da with no underscore, unlike dcN13_DaRH19 and dcN14_DaRH18.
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
        ''' dcN16 and dcN17 are single fields that each have an _Ires counterpart, as dcN12 does.
        ''' dcN20, dcN21, dcN24 and dcN25 are single fields with none.
        ''' </summary>
        Private dcN16 As DataColumn
        Private dcN17 As DataColumn
        ''' <summary>
        ''' No dcN18 field has an _Ires counterpart, and the same is true of every dcN group from
        ''' here on.
        ''' </summary>
        Private dcN18Comp As DataColumn
        Private dcN18Trust As DataColumn
        Private dcN18 As DataColumn
        ''' <summary>
        ''' Like dcN13, dcN14 and dcN22, this group opens with underscore names ending in RH plus a
        ''' number and in RL4, then continues with no underscore.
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
        ''' The twenty-two dcN22 fields make the largest dcN group. dcN22_DaRL4 and dcN22DaRL4c10
        ''' differ only by the underscore and the c10 ending, so they are easy to confuse.
        ''' </summary>
        Private dcN22_DaRH22 As DataColumn
        Private dcN22_DaRL4 As DataColumn
        Private dcN22DaRK17 As DataColumn
        Private dcN22DaRKSezV As DataColumn
        Private dcN22DaRKSezII As DataColumn
        ''' <summary>
        ''' These four advance fields use the same four suffixes as the dcQ43IAccDov and
        ''' dcQ62IAccDov groups: IAccDov, IAccVer, IIAccDov, IIAccVer.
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
        ''' dcN23DaTR and dcN23ImpRat share their endings with dcQ62DaTR and dcQ62ImpRat. ImpRat
        ''' also opens each dcTR_ set.
        ''' </summary>
        Private dcN23DaRK As DataColumn
        Private dcN23DaTR As DataColumn
        Private dcN23ImpRat As DataColumn
        Private dcN23Flag As DataColumn
        Private dcN23Ecc As DataColumn
        Private dcN23 As DataColumn
        Private dcN24 As DataColumn
        Private dcN25 As DataColumn
        Private dcImpSosQI As DataColumn
        ''' <summary>
        ''' dcCreIrpegQ7 and dcEccIrpegQ7 differ only in their first part, Cre or Ecc. Like
        ''' dcImpSosQI, they end in a Q marker instead of starting with a Q group prefix.
        ''' </summary>
        Private dcCreIrpegQ7 As DataColumn
        Private dcEccIrpegQ7 As DataColumn
        ''' <summary>
        ''' The dcQ43 run holds c1 through c22 exactly once each, with named fields placed between
        ''' them: Rip after c3, AltreDetr after c12, AlloggiSoc and AltriCre after c14, and the four
        ''' IAccDov-style fields after c18.
        ''' </summary>
        Private dcQ43Reddito As DataColumn
        Private dcQ43Perdita As DataColumn
        Private dcQ43CredImp As DataColumn
        ''' <summary>
        ''' dcQ43Flagc1 comes just before dcQ43c1, as dcN7DiCui_IresFlag precedes dcN7DiCui_Ires and
        ''' dcS430Flag precedes dcS430.
        ''' </summary>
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
        ''' <summary>
        ''' The stem here is AltreDetr, while the matching dcQ62 field is spelled dcQ62AltrDet, so a
        ''' search on one spelling misses the other group.
        ''' </summary>
        Private dcQ43AltreDetr As DataColumn
        Private dcQ43c13 As DataColumn
        Private dcQ43c14 As DataColumn
        Private dcQ43AlloggiSoc As DataColumn
        ''' <summary>
        ''' dcQ43AltriCre and dcQ62AltriCre use the short Cre form, which matches dcN14AltriCre, not
        ''' dcN14AltriCred.
        ''' </summary>
        Private dcQ43AltriCre As DataColumn
        Private dcQ43c15 As DataColumn
        ''' <summary>
        ''' No field from dcQ43c16 to dcQ43c22, including the four Acc fields, has an _Ires
        ''' counterpart. The dcQ43 _Ires run stops at dcQ43c15_Ires, followed by dcQ43ImpAcc_Ires.
        ''' </summary>
        Private dcQ43c16 As DataColumn
        ''' <summary>
        ''' dcQ43c17Man and dcQ43c17EccRV sit with the fields near the end of the list, not next to
        ''' dcQ43c17.
        ''' </summary>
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
        Private dcScaricaRQ As DataColumn
        ''' <summary>
        ''' dcQ44 holds c1 to c6 and dcQ45 holds c1 to c7. Each is a numbered run with no gaps and
        ''' no _Ires counterparts.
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
        ''' dcQ46Periodo through dcQ46PerPrec use the same suffixes, in the same order, as the dcQ65
        ''' group. The dcQ64 group adds PerPrec5 and IntPassDed and lists Periodo after the PerPrec
        ''' fields.
        ''' </summary>
        Private dcQ46Periodo As DataColumn
        Private dcQ46PerPrec4 As DataColumn
        Private dcQ46PerPrec3 As DataColumn
        Private dcQ46PerPrec2 As DataColumn
        ''' <summary>
        ''' The numbered PerPrec fields count down from 4 to 2, and the unnumbered PerPrec comes
        ''' last. dcQ64 and dcQ65 keep this order too.
        ''' </summary>
        Private dcQ46PerPrec As DataColumn
        ''' <summary>
        ''' These six suffixes repeat unchanged in the dcQ66 group: IntPass, IntAtt, AROLResiduo,
        ''' AIntPass, AIntPassDed, AEccedenza.
        ''' </summary>
        Private dcQ47IntPass As DataColumn
        Private dcQ47IntAtt As DataColumn
        Private dcQ47AROLResiduo As DataColumn
        Private dcQ47AIntPass As DataColumn
        Private dcQ47AIntPassDed As DataColumn
        Private dcQ47AEccedenza As DataColumn
        ''' <summary>
        ''' dcQ62 has thirty-seven fields from dcQ62ReddRF to dcQ62ImpCre, and dcQ62ReddFlag is
        ''' declared further down. Twenty-one have _Ires counterparts, counting dcQ62Detraz_Ires.
        ''' </summary>
        Private dcQ62ReddRF As DataColumn
        ''' <summary>
        ''' In the _Ires run, dcQ62Fondi_Ires follows dcQ62Totale_Ires rather than sitting second as
        ''' dcQ62Fondi does here.
        ''' </summary>
        Private dcQ62Fondi As DataColumn
        ''' <summary>
        ''' These two fields use the lowercase da, like the dcN5_da fields, and neither has an _Ires
        ''' counterpart.
        ''' </summary>
        Private dcQ62daRS175c1 As DataColumn
        Private dcQ62daRS175c2 As DataColumn
        Private dcQ62Redd As DataColumn
        Private dcQ62ImpEst As DataColumn
        Private dcQ62Totale As DataColumn
        Private dcQ62Rip As DataColumn
        Private dcQ62PerdLim As DataColumn
        Private dcQ62PerdPiena As DataColumn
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
        ''' <summary>
        ''' No field from dcQ62CredImpImp to dcQ62ImpCre has an _Ires counterpart.
        ''' </summary>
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
        ''' dcQ62Acc and dcQ62ImpAcc_Ires have different stems, so they do not form a pair under the
        ''' _Ires naming.
        ''' </summary>
        Private dcQ62Acc As DataColumn
        Private dcQ62DaTR As DataColumn
        Private dcQ62ImpRat As DataColumn
        Private dcQ62ImpDeb As DataColumn
        Private dcQ62ImpCre As DataColumn
        ''' <summary>
        ''' The period fields come in pairs, with and without a Prec suffix: IntPassPer and
        ''' IntPassPerPrec, IntAtt and IntAttPrec.
        ''' </summary>
        Private dcQ63IntPassPer As DataColumn
        Private dcQ63IntPassPerPrec As DataColumn
        Private dcQ63IntAtt As DataColumn
        Private dcQ63IntAttPrec As DataColumn
        ''' <summary>
        ''' IntPassDed appears in dcQ63IntPassDed and dcQ64IntPassDed, and as AIntPassDed in the
        ''' dcQ47 and dcQ66 groups. These are four separate columns.
        ''' </summary>
        Private dcQ63IntPassDed As DataColumn
        Private dcQ63EccInt As DataColumn
        ''' <summary>
        ''' dcQ64 starts counting down at PerPrec5, while dcQ46 and dcQ65 start at PerPrec4, so
        ''' dcQ64 has one more PerPrec field than either.
        ''' </summary>
        Private dcQ64PerPrec5 As DataColumn
        Private dcQ64PerPrec4 As DataColumn
        Private dcQ64PerPrec3 As DataColumn
        Private dcQ64PerPrec2 As DataColumn
        Private dcQ64PerPrec As DataColumn
        Private dcQ64Periodo As DataColumn
        Private dcQ64IntPassDed As DataColumn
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
        Private dcQ80MaggCor As DataColumn
        Private dcQ80Imp As DataColumn
        ''' <summary>
        ''' From here to dcQ62ReddRF_Ires, most names repeat an earlier field with _Ires appended.
        ''' Not every earlier field has a counterpart; dcN1DaRS, dcN3DiCuiTrasp and dcN6DaRS, for
        ''' example, have none.
        ''' </summary>
        Private dcCalc_Ires As DataColumn
        Private dcN1DaRF66_Ires As DataColumn
        Private dcN1DaRF_Ires As DataColumn
        Private dcN1DaRF73_Ires As DataColumn
        Private dcN1DaRJ_Ires As DataColumn
        Private dcN1DaRH7c2_Ires As DataColumn
        Private dcN1DaRH7c1_Ires As DataColumn
        ''' <summary>
        ''' The counterpart of dcN1DaRH8 carries an extra c1 before the suffix.
        ''' </summary>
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
        ''' dcN6Ese_Ires has no unsuffixed counterpart. The same holds for dcN11DaTR_Ires,
        ''' dcQ43ImpAcc_Ires and dcQ62ImpAcc_Ires.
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
        ''' <summary>
        ''' Here _Ires is followed by Flag, and in dcN13_IresDaCE26 and dcN13_IresAltri it sits
        ''' mid-name. A search for names ending in _Ires misses these three.
        ''' </summary>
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
        ''' This is the counterpart of dcQ62Detrazioni under a shorter name, so a search on the full
        ''' name does not find it.
        ''' </summary>
        Private dcQ62Detraz_Ires As DataColumn
        Private dcQ62ImpNetta_Ires As DataColumn
        Private dcQ62CredImpRit_Ires As DataColumn
        Private dcQ62AlloggiSoc_Ires As DataColumn
        Private dcQ62AltriCre_Ires As DataColumn
        Private dcQ62ImpAcc_Ires As DataColumn
        ''' <summary>
        ''' The counterpart dcQ62ReddRF opens bridator own group, while this field closes the _Ires
        ''' group.
        ''' </summary>
        Private dcQ62ReddRF_Ires As DataColumn
        ''' <summary>
        ''' Names from here on carry no _Ires suffix again.
        ''' </summary>
        Private dcForzaDati As DataColumn
        Private dcProvenienza As DataColumn
        Private dcForzaQuadroSocNoOp As DataColumn
        ''' <summary>
        ''' A search on dcS_ finds these nine fields but not dcS117_c1 through dcS430, which have no
        ''' underscore after S. dcS_StartUp is a separate column from dcN6StartUp and dcQ62StartUp.
        ''' </summary>
        Private dcS_StartUp As DataColumn
        Private dcS_Impegno As DataColumn
        ''' <summary>
        ''' dcS_SogNoObb spells Sog with one g, while dcSoggOp further down uses Sogg.
        ''' </summary>
        Private dcS_SogNoObb As DataColumn
        Private dcS_CausaEscl As DataColumn
        Private dcS_CausaDisap As DataColumn
        Private dcS_SocNonOp As DataColumn
        Private dcS_Irap As DataColumn
        Private dcS_IVA As DataColumn
        Private dcS_CasiPar As DataColumn
        ''' <summary>
        ''' The dcA2020_, dcA2021_ and dcA2022_ groups each hold ten fields with the same suffixes
        ''' in the same order: GG, Beni, ImmA10, ImmAb, Imm, Altre, Ricavi, IncRim, Prov, Comuni.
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
        ''' The dcMed_ group repeats the year-group suffixes except GG, so it has nine fields.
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
        ''' <summary>
        ''' dcRip_Bil stands alone between the dcMed_ fields and the numbered dcS fields. dcQ43Rip,
        ''' dcQ62Rip and dcRipRF_QSezXVIII are separate columns.
        ''' </summary>
        Private dcRip_Bil As DataColumn
        ''' <summary>
        ''' dcS117 through dcS122 each have a c1 and a c4 field. dcS123 instead has c2, c3 and c5.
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
        ''' dcS124Agev and dcS124VarAum come before the bare dcS124, detail first as in the dcN1
        ''' group. dcS125 follows as a single field.
        ''' </summary>
        Private dcS124Agev As DataColumn
        Private dcS124VarAum As DataColumn
        Private dcS124 As DataColumn
        Private dcS125 As DataColumn
        Private dcSoggOp As DataColumn
        ''' <summary>
        ''' The three dcTR_ sets each hold fourteen fields in the same order. They differ only in
        ''' their suffix: none, _Com or _Add.
        ''' </summary>
        Private dcTR_ImpRat As DataColumn
        ''' <summary>
        ''' In each dcTR_ set, the II, III, IV and V steps each come as Rata, RataInt and RataTot.
        ''' Rata itself has no Int or Tot companion, so each set holds 2 + 4 × 3 = 14 fields.
        ''' </summary>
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
        ''' The _Com and _Add suffixes follow the whole stem, so a prefix search on dcTR_IIRata
        ''' matches nine fields: IIRata, IIRataInt and IIRataTot in each of the three sets.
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
        ''' dcNumModZoneFranche and dcNumModZES share the NumMod prefix, but dcNumModZES is declared
        ''' near the end of the list.
        ''' </summary>
        Private dcNumModZoneFranche As DataColumn
        Private dcRipRF_QSezXVIII As DataColumn
        ''' <summary>
        ''' dcQ62ReddFlag is the only dcQ62 field outside the main dcQ62 run. It puts Flag after the
        ''' stem, as dcS430Flag does, while dcQ43Flagc1 puts Flag before c1.
        ''' </summary>
        Private dcQ62ReddFlag As DataColumn
        ''' <summary>
        ''' The _P group runs from dcReddImpr_P to dcIresCre_P, twenty-four fields in all, none with
        ''' an unsuffixed counterpart.
        ''' </summary>
        Private dcReddImpr_P As DataColumn
        ''' <summary>
        ''' dcReddImpr_P, dcReddImpMar_P and dcReddImpon_P all start with dcReddImp, so completion
        ''' on that prefix offers all three.
        ''' </summary>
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
        ''' dcIres_P, dcIresDeb_P and dcIresCre_P carry Ires at the start of the stem, not as the
        ''' _Ires suffix. They pair with no other field, and a search for _Ires skips them.
        ''' </summary>
        Private dcIres_P As DataColumn
        Private dcCredImpRU_P As DataColumn
        Private dcEccPrecDic_P As DataColumn
        Private dcEccCompF24_P As DataColumn
        Private dcAccEcc_P As DataColumn
        Private dcIresDeb_P As DataColumn
        Private dcIresCre_P As DataColumn
        ''' <summary>
        ''' This field belongs with the dcN6 _Ires fields but is declared apart from them. Bridator
        ''' counterpart is dcN6DaRH9.
        ''' </summary>
        Private dcN6DaRH9_Ires As DataColumn
        ''' <summary>
        ''' dcS430Flag and dcS430 are declared apart from the dcS117 to dcS125 fields.
        ''' </summary>
        Private dcS430Flag As DataColumn
        Private dcS430 As DataColumn
        ''' <summary>
        ''' Both names start with dcQ43c17, so a prefix search on dcQ43c17 returns three fields
        ''' together with dcQ43c17 itself.
        ''' </summary>
        Private dcQ43c17Man As DataColumn
        Private dcQ43c17EccRV As DataColumn
        ''' <summary>
        ''' These two dcN18 fields are declared apart from dcN18Comp, dcN18Trust and dcN18.
        ''' </summary>
        Private dcN18DaRU As DataColumn
        Private dcN18DaRS As DataColumn
        Private dcNumModZES As DataColumn
        ''' <summary>
        ''' The Sys_ fields close the list and share a prefix no other field uses.
        ''' </summary>
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        ''' <summary>
        ''' dcSys_NumDic and dcSys_NumArc differ only in their last three letters. A search on dcNum
        ''' reaches neither, because Sys_ comes first.
        ''' </summary>
        Private dcSys_NumDic As DataColumn

    End Class

End Class
