' Declares, for the typed dataset dsTraBIL_Dichiarazione, the private DataColumn fields of its
' nested table _BIL_005DataTable, one per column, so that a row value can be reached through a
' held column reference rather than by name. The fields fall into families keyed by a section code
' such as A, BI1 to BI7, BI, BII1 to BII5, BII, BIII1a to BIII4, BIII2a to BIII2, CI, CII, CIII,
' CIV and D. Each code is joined to a suffix such as Incre, Var or Entro, or to a prefix such as
' Q_, Intro, Commento, Blocca or Escludi. Families of the same rank do not share one shape, so any
' name-built access has to follow each family's own list. Numbered FILLER fields, a block of
' fields ending in an underscore and a type suffix, and closing flag, lock, edit, source and Sys_
' fields sit among them.
Partial Public Class dsTraBIL_Dichiarazione
	Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
	
	<System.Diagnostics.DebuggerStepThrough()> _
	Partial Public Class _BIL_005DataTable
		Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
		Implements System.Collections.IEnumerable
		
		''' <summary>
		''' Typed table nested in dsTraBIL_Dichiarazione. Each field only refers to a DataColumn and
		''' is Nothing until assigned, so reading one earlier throws NullReferenceException. The
		''' order of these declarations has no effect on column ordinals; a DataTable numbers bridator
		''' columns in the order they are added to Columns. A DataColumn can belong to only one
		''' table, so these references must not be added to another table. IEnumerable here is the
		''' non-generic one, so For Each over the table yields Object and needs a cast.
		''' DebuggerStepThrough makes the debugger step over this class's members instead of into
		''' them.
		''' </summary>
		Private dcFLAG As System.Data.DataColumn
		
		''' <summary>
		''' DataVar and OraVar sit between FLAG and FlagEdit. FLAG is the only all-upper-case Flag
		''' name, while FlagEdit, FlagValIniBI2D and every _Flag field use mixed case, so a
		''' case-sensitive match on Flag does not reach FLAG. None of these names carries a section
		''' code, so loops that build names from codes such as BI1 or CII5 never reach them.
		''' </summary>
		Private dcDataVar As System.Data.DataColumn
		
		Private dcOraVar As System.Data.DataColumn
		
		Private dcFlagEdit As System.Data.DataColumn
		
		''' <summary>
		''' ChiavePadre and ChiaveCustom are the only fields here whose names begin with Chiave, so
		''' a prefix search for Chiave returns exactly these two.
		''' </summary>
		Private dcChiavePadre As System.Data.DataColumn
		
		Private dcChiaveCustom As System.Data.DataColumn
		
		''' <summary>
		''' The Costo, FAmmo and FSval triples that follow run through BI1 to BI7 and then BII1 to
		''' BII5. The group code comes last in these names, the reverse of the BI1Costo style used
		''' in the group blocks further down, so CostoBI1 and BI1Costo are separate columns. FSval
		''' here is also not the FndSval spelling used in the ValIniFndSval families.
		''' </summary>
		Private dcCostoBI1 As System.Data.DataColumn
		
		Private dcFAmmoBI1 As System.Data.DataColumn
		
		Private dcFSvalBI1 As System.Data.DataColumn
		
		Private dcCostoBI2 As System.Data.DataColumn
		
		Private dcFAmmoBI2 As System.Data.DataColumn
		
		Private dcFSvalBI2 As System.Data.DataColumn
		
		Private dcCostoBI3 As System.Data.DataColumn
		
		Private dcFAmmoBI3 As System.Data.DataColumn
		
		Private dcFSvalBI3 As System.Data.DataColumn
		
		Private dcCostoBI4 As System.Data.DataColumn
		
		Private dcFAmmoBI4 As System.Data.DataColumn
		
		Private dcFSvalBI4 As System.Data.DataColumn
		
		Private dcCostoBI5 As System.Data.DataColumn
		
		Private dcFAmmoBI5 As System.Data.DataColumn
		
		Private dcFSvalBI5 As System.Data.DataColumn
		
		''' <summary>
		''' The BI6 triple has only CostoBI6 and FSvalBI6; no FAmmoBI6 is declared among these
		''' fields. Code that builds all three names for every BI group therefore has to leave FAmmo
		''' out for 6, as it must for BII5 further down.
		''' </summary>
		Private dcCostoBI6 As System.Data.DataColumn
		
		Private dcFSvalBI6 As System.Data.DataColumn
		
		''' <summary>
		''' BI7 has all three members again, so a gap at 6 cannot be read as the end of the BI run.
		''' </summary>
		Private dcCostoBI7 As System.Data.DataColumn
		
		Private dcFAmmoBI7 As System.Data.DataColumn
		
		Private dcFSvalBI7 As System.Data.DataColumn
		
		Private dcCostoBII1 As System.Data.DataColumn
		
		Private dcFAmmoBII1 As System.Data.DataColumn
		
		Private dcFSvalBII1 As System.Data.DataColumn
		
		Private dcCostoBII2 As System.Data.DataColumn
		
		Private dcFAmmoBII2 As System.Data.DataColumn
		
		Private dcFSvalBII2 As System.Data.DataColumn
		
		Private dcCostoBII3 As System.Data.DataColumn
		
		Private dcFAmmoBII3 As System.Data.DataColumn
		
		Private dcFSvalBII3 As System.Data.DataColumn
		
		Private dcCostoBII4 As System.Data.DataColumn
		
		Private dcFAmmoBII4 As System.Data.DataColumn
		
		Private dcFSvalBII4 As System.Data.DataColumn
		
		''' <summary>
		''' BII5 has only CostoBII5 and FSvalBII5, the same two-member shape as BI6, while BII1 to
		''' BII4 each have all three.
		''' </summary>
		Private dcCostoBII5 As System.Data.DataColumn
		
		Private dcFSvalBII5 As System.Data.DataColumn
		
		''' <summary>
		''' BIIITot, BTot and CTot put Tot after the code, while TotAttivo puts it first. These four
		''' sit apart from the per-section families that share their codes. BTot also serves as the
		''' code of the BTotIncre family further down, so a prefix search for BTot matches that
		''' whole family as well as this field.
		''' </summary>
		Private dcBIIITot As System.Data.DataColumn
		
		Private dcBTot As System.Data.DataColumn
		
		Private dcCTot As System.Data.DataColumn
		
		Private dcTotAttivo As System.Data.DataColumn
		
		''' <summary>
		''' FILLER numbers are neither contiguous nor ordered here: 04 to 09 are followed by 12,
		''' then 10 and 11. 01 to 03 sit inside the CII5ter group, 13 onward continue after
		''' IntroLocazione, A6BLAmmo takes the slot after 17, and 80 falls between 51 and 52. A loop
		''' over FILLER numbers has to test each name rather than assume a range.
		''' </summary>
		Private dcFILLER04 As System.Data.DataColumn
		
		Private dcFILLER05 As System.Data.DataColumn
		
		Private dcFILLER06 As System.Data.DataColumn
		
		Private dcFILLER07 As System.Data.DataColumn
		
		Private dcFILLER08 As System.Data.DataColumn
		
		Private dcFILLER09 As System.Data.DataColumn
		
		''' <summary>
		''' FILLER12 is declared before FILLER10 and FILLER11, so sorting these fields by name gives
		''' a different sequence from their declaration order.
		''' </summary>
		Private dcFILLER12 As System.Data.DataColumn
		
		Private dcFILLER10 As System.Data.DataColumn
		
		Private dcFILLER11 As System.Data.DataColumn
		
		''' <summary>
		''' These six CII breakdown fields pair Entro and Oltre with A, Imp and Altri. They are
		''' declared here, far from the CII item groups. Of them, only the A variants have a
		''' matching _Flag field near the end, CIIEntroA_Flag and CIIOltreA_Flag, beside the plain
		''' CIIEntro_Flag and CIIOltre_Flag. The Imp and Altri variants have no flag.
		''' </summary>
		Private dcCIIEntroA As System.Data.DataColumn
		
		Private dcCIIEntroImp As System.Data.DataColumn
		
		Private dcCIIEntroAltri As System.Data.DataColumn
		
		Private dcCIIOltreA As System.Data.DataColumn
		
		Private dcCIIOltreImp As System.Data.DataColumn
		
		Private dcCIIOltreAltri As System.Data.DataColumn
		
		''' <summary>
		''' Besides the CII5ter group's own two fields and Q_CII5ter, CII5terRipDa is the only field
		''' whose name starts with CII5ter. It sits with the early CII breakdown fields rather than
		''' with that group.
		''' </summary>
		Private dcCII5terRipDa As System.Data.DataColumn
		
		''' <summary>
		''' IntroNota comes before the type-suffixed block and IntroNotaAtti comes after it, so the
		''' two Intro fields bracket the block rather than sit together.
		''' </summary>
		Private dcIntroNota As System.Data.DataColumn
		
		''' <summary>
		''' CalcMutua and TipoMutua lead a block whose names end in an underscore and a type suffix:
		''' _Consu, _Lavo, _Confe, _Agri, _Servi and _Miste. Every suffix group has at least one
		''' Prevale field and ends with one. _Agri has two, PrevaleQua and PrevaleVal, and _Miste
		''' has nothing but Prevale. IncludiMutua closes the block after IntroNotaAtti.
		''' </summary>
		Private dcCalcMutua As System.Data.DataColumn
		
		Private dcTipoMutua As System.Data.DataColumn
		
		Private dcRicaSoci_Consu As System.Data.DataColumn
		
		Private dcRicaVend_Consu As System.Data.DataColumn
		
		Private dcPrevale_Consu As System.Data.DataColumn
		
		''' <summary>
		''' CostoSoci appears under both _Lavo and _Servi, so the stem alone is ambiguous and the
		''' full name with its suffix is needed to pick one column.
		''' </summary>
		Private dcCostoSoci_Lavo As System.Data.DataColumn
		
		Private dcOneriSoc_Lavo As System.Data.DataColumn
		
		Private dcAltriCosti_Lavo As System.Data.DataColumn
		
		Private dcPrevale_Lavo As System.Data.DataColumn
		
		Private dcCostoMate_Confe As System.Data.DataColumn
		
		Private dcCostoPri_Confe As System.Data.DataColumn
		
		Private dcPrevale_Confe As System.Data.DataColumn
		
		''' <summary>
		''' _Agri is the largest suffix group with seven fields: Stampa, then a Qua triple and a Val
		''' triple. Each triple runs Conf, Tota, then its own Prevale, so the Qua and Val halves
		''' line up position by position.
		''' </summary>
		Private dcStampa_Agri As System.Data.DataColumn
		
		Private dcQuaConf_Agri As System.Data.DataColumn
		
		Private dcQuaTota_Agri As System.Data.DataColumn
		
		Private dcPrevaleQua_Agri As System.Data.DataColumn
		
		Private dcValConf_Agri As System.Data.DataColumn
		
		Private dcValTota_Agri As System.Data.DataColumn
		
		Private dcPrevaleVal_Agri As System.Data.DataColumn
		
		Private dcCostoSoci_Servi As System.Data.DataColumn
		
		Private dcCostoSer_Servi As System.Data.DataColumn
		
		Private dcPrevale_Servi As System.Data.DataColumn
		
		''' <summary>
		''' Prevale_Miste stands alone: no other field carries the _Miste suffix.
		''' </summary>
		Private dcPrevale_Miste As System.Data.DataColumn
		
		Private dcIntroNotaAtti As System.Data.DataColumn
		
		Private dcIncludiMutua As System.Data.DataColumn
		
		''' <summary>
		''' Section A lists AII before AI, with AParteDaRich between them, and the Var fields repeat
		''' that same order. Var is a suffix here, as in the CI and CII families, whereas section D
		''' puts Var in front of the name.
		''' </summary>
		Private dcIntroA As System.Data.DataColumn
		
		Private dcAII As System.Data.DataColumn
		
		Private dcAParteDaRich As System.Data.DataColumn
		
		Private dcAI As System.Data.DataColumn
		
		Private dcAIIVar As System.Data.DataColumn
		
		Private dcAParteDaRichVar As System.Data.DataColumn
		
		Private dcAIVar As System.Data.DataColumn
		
		Private dcCommentoA As System.Data.DataColumn
		
		''' <summary>
		''' IntroImmoimm has a lower-case i in its last part, while CommentoImmoImm further down has
		''' an upper-case I. Matching these two as a pair by a shared stem therefore needs a
		''' case-insensitive comparison.
		''' </summary>
		Private dcIntroImmo As System.Data.DataColumn
		
		Private dcIntroMovImmo As System.Data.DataColumn
		
		Private dcIntroImmoimm As System.Data.DataColumn
		
		Private dcIntroBI As System.Data.DataColumn
		
		''' <summary>
		''' Each group from BI1 to BI7 declares nineteen fields in one order. The order is the bare
		''' code, the Q_ prefixed code, then Incre, Ricla, Decre, Rival, Ammo, AmmoConto,
		''' UtiFndAmmo, UtiFndSval, Sval, AltreVar, TotVar, Costo, RivalTot, RivalLegge,
		''' RivalEconomica, AmmoTot and SvalTot. Q_ is a prefix and every other part a suffix, so a
		''' name builder needs both forms. Each group's AltreVarTot field is declared much further
		''' down.
		''' </summary>
		Private dcBI1 As System.Data.DataColumn
		
		Private dcQ_BI1 As System.Data.DataColumn
		
		Private dcBI1Incre As System.Data.DataColumn
		
		Private dcBI1Ricla As System.Data.DataColumn
		
		Private dcBI1Decre As System.Data.DataColumn
		
		Private dcBI1Rival As System.Data.DataColumn
		
		Private dcBI1Ammo As System.Data.DataColumn
		
		Private dcBI1AmmoConto As System.Data.DataColumn
		
		Private dcBI1UtiFndAmmo As System.Data.DataColumn
		
		Private dcBI1UtiFndSval As System.Data.DataColumn
		
		Private dcBI1Sval As System.Data.DataColumn
		
		Private dcBI1AltreVar As System.Data.DataColumn
		
		Private dcBI1TotVar As System.Data.DataColumn
		
		Private dcBI1Costo As System.Data.DataColumn
		
		Private dcBI1RivalTot As System.Data.DataColumn
		
		Private dcBI1RivalLegge As System.Data.DataColumn
		
		Private dcBI1RivalEconomica As System.Data.DataColumn
		
		Private dcBI1AmmoTot As System.Data.DataColumn
		
		Private dcBI1SvalTot As System.Data.DataColumn
		
		''' <summary>
		''' BI2 repeats the BI1 shape field for field. The same holds for BI3 to BI7, so a change to
		''' one group's suffix list has to be mirrored in all seven.
		''' </summary>
		Private dcBI2 As System.Data.DataColumn
		
		Private dcQ_BI2 As System.Data.DataColumn
		
		Private dcBI2Incre As System.Data.DataColumn
		
		Private dcBI2Ricla As System.Data.DataColumn
		
		Private dcBI2Decre As System.Data.DataColumn
		
		Private dcBI2Rival As System.Data.DataColumn
		
		Private dcBI2Ammo As System.Data.DataColumn
		
		Private dcBI2AmmoConto As System.Data.DataColumn
		
		Private dcBI2UtiFndAmmo As System.Data.DataColumn
		
		Private dcBI2UtiFndSval As System.Data.DataColumn
		
		Private dcBI2Sval As System.Data.DataColumn
		
		Private dcBI2AltreVar As System.Data.DataColumn
		
		Private dcBI2TotVar As System.Data.DataColumn
		
		Private dcBI2Costo As System.Data.DataColumn
		
		Private dcBI2RivalTot As System.Data.DataColumn
		
		Private dcBI2RivalLegge As System.Data.DataColumn
		
		Private dcBI2RivalEconomica As System.Data.DataColumn
		
		Private dcBI2AmmoTot As System.Data.DataColumn
		
		Private dcBI2SvalTot As System.Data.DataColumn
		
		Private dcBI3 As System.Data.DataColumn
		
		Private dcQ_BI3 As System.Data.DataColumn
		
		Private dcBI3Incre As System.Data.DataColumn
		
		Private dcBI3Ricla As System.Data.DataColumn
		
		Private dcBI3Decre As System.Data.DataColumn
		
		Private dcBI3Rival As System.Data.DataColumn
		
		Private dcBI3Ammo As System.Data.DataColumn
		
		Private dcBI3AmmoConto As System.Data.DataColumn
		
		Private dcBI3UtiFndAmmo As System.Data.DataColumn
		
		Private dcBI3UtiFndSval As System.Data.DataColumn
		
		Private dcBI3Sval As System.Data.DataColumn
		
		Private dcBI3AltreVar As System.Data.DataColumn
		
		Private dcBI3TotVar As System.Data.DataColumn
		
		Private dcBI3Costo As System.Data.DataColumn
		
		Private dcBI3RivalTot As System.Data.DataColumn
		
		Private dcBI3RivalLegge As System.Data.DataColumn
		
		Private dcBI3RivalEconomica As System.Data.DataColumn
		
		Private dcBI3AmmoTot As System.Data.DataColumn
		
		Private dcBI3SvalTot As System.Data.DataColumn
		
		Private dcBI4 As System.Data.DataColumn
		
		Private dcQ_BI4 As System.Data.DataColumn
		
		Private dcBI4Incre As System.Data.DataColumn
		
		Private dcBI4Ricla As System.Data.DataColumn
		
		Private dcBI4Decre As System.Data.DataColumn
		
		Private dcBI4Rival As System.Data.DataColumn
		
		Private dcBI4Ammo As System.Data.DataColumn
		
		Private dcBI4AmmoConto As System.Data.DataColumn
		
		Private dcBI4UtiFndAmmo As System.Data.DataColumn
		
		Private dcBI4UtiFndSval As System.Data.DataColumn
		
		Private dcBI4Sval As System.Data.DataColumn
		
		Private dcBI4AltreVar As System.Data.DataColumn
		
		Private dcBI4TotVar As System.Data.DataColumn
		
		Private dcBI4Costo As System.Data.DataColumn
		
		Private dcBI4RivalTot As System.Data.DataColumn
		
		Private dcBI4RivalLegge As System.Data.DataColumn
		
		Private dcBI4RivalEconomica As System.Data.DataColumn
		
		Private dcBI4AmmoTot As System.Data.DataColumn
		
		Private dcBI4SvalTot As System.Data.DataColumn
		
		Private dcBI5 As System.Data.DataColumn
		
		Private dcQ_BI5 As System.Data.DataColumn
		
		Private dcBI5Incre As System.Data.DataColumn
		
		Private dcBI5Ricla As System.Data.DataColumn
		
		Private dcBI5Decre As System.Data.DataColumn
		
		Private dcBI5Rival As System.Data.DataColumn
		
		Private dcBI5Ammo As System.Data.DataColumn
		
		Private dcBI5AmmoConto As System.Data.DataColumn
		
		Private dcBI5UtiFndAmmo As System.Data.DataColumn
		
		Private dcBI5UtiFndSval As System.Data.DataColumn
		
		Private dcBI5Sval As System.Data.DataColumn
		
		Private dcBI5AltreVar As System.Data.DataColumn
		
		Private dcBI5TotVar As System.Data.DataColumn
		
		Private dcBI5Costo As System.Data.DataColumn
		
		Private dcBI5RivalTot As System.Data.DataColumn
		
		Private dcBI5RivalLegge As System.Data.DataColumn
		
		Private dcBI5RivalEconomica As System.Data.DataColumn
		
		Private dcBI5AmmoTot As System.Data.DataColumn
		
		Private dcBI5SvalTot As System.Data.DataColumn
		
		''' <summary>
		''' BI6 and BI7 keep the full nineteen-field shape here. Among the Oneri fields further
		''' down, however, only BI1 to BI5 have a code-plus-Oneri field, so a loop over BI1 to BI7
		''' that appends Oneri finds no match for 6 and 7.
		''' </summary>
		Private dcBI6 As System.Data.DataColumn
		
		Private dcQ_BI6 As System.Data.DataColumn
		
		Private dcBI6Incre As System.Data.DataColumn
		
		Private dcBI6Ricla As System.Data.DataColumn
		
		Private dcBI6Decre As System.Data.DataColumn
		
		Private dcBI6Rival As System.Data.DataColumn
		
		Private dcBI6Ammo As System.Data.DataColumn
		
		Private dcBI6AmmoConto As System.Data.DataColumn
		
		Private dcBI6UtiFndAmmo As System.Data.DataColumn
		
		Private dcBI6UtiFndSval As System.Data.DataColumn
		
		Private dcBI6Sval As System.Data.DataColumn
		
		Private dcBI6AltreVar As System.Data.DataColumn
		
		Private dcBI6TotVar As System.Data.DataColumn
		
		Private dcBI6Costo As System.Data.DataColumn
		
		Private dcBI6RivalTot As System.Data.DataColumn
		
		Private dcBI6RivalLegge As System.Data.DataColumn
		
		Private dcBI6RivalEconomica As System.Data.DataColumn
		
		Private dcBI6AmmoTot As System.Data.DataColumn
		
		Private dcBI6SvalTot As System.Data.DataColumn
		
		Private dcBI7 As System.Data.DataColumn
		
		Private dcQ_BI7 As System.Data.DataColumn
		
		Private dcBI7Incre As System.Data.DataColumn
		
		Private dcBI7Ricla As System.Data.DataColumn
		
		Private dcBI7Decre As System.Data.DataColumn
		
		Private dcBI7Rival As System.Data.DataColumn
		
		Private dcBI7Ammo As System.Data.DataColumn
		
		Private dcBI7AmmoConto As System.Data.DataColumn
		
		Private dcBI7UtiFndAmmo As System.Data.DataColumn
		
		Private dcBI7UtiFndSval As System.Data.DataColumn
		
		Private dcBI7Sval As System.Data.DataColumn
		
		Private dcBI7AltreVar As System.Data.DataColumn
		
		Private dcBI7TotVar As System.Data.DataColumn
		
		Private dcBI7Costo As System.Data.DataColumn
		
		Private dcBI7RivalTot As System.Data.DataColumn
		
		Private dcBI7RivalLegge As System.Data.DataColumn
		
		Private dcBI7RivalEconomica As System.Data.DataColumn
		
		Private dcBI7AmmoTot As System.Data.DataColumn
		
		Private dcBI7SvalTot As System.Data.DataColumn
		
		''' <summary>
		''' The BI aggregate has fourteen fields: the BI group order without AmmoConto, UtiFndAmmo,
		''' UtiFndSval, RivalLegge and RivalEconomica. The aggregate forms of AmmoConto and the
		''' UtiFnd pair are instead BITotAmmoConto, BITotUtiFndAmmo and BITotUtiFndSval near the
		''' end, with Tot inserted after the code. Building BIAmmoConto by the group rule therefore
		''' names no field declared here.
		''' </summary>
		Private dcBI As System.Data.DataColumn
		
		Private dcQ_BI As System.Data.DataColumn
		
		Private dcBIIncre As System.Data.DataColumn
		
		Private dcBIRicla As System.Data.DataColumn
		
		Private dcBIDecre As System.Data.DataColumn
		
		Private dcBIRival As System.Data.DataColumn
		
		Private dcBIAmmo As System.Data.DataColumn
		
		Private dcBISval As System.Data.DataColumn
		
		Private dcBIAltreVar As System.Data.DataColumn
		
		Private dcBITotVar As System.Data.DataColumn
		
		Private dcBICosto As System.Data.DataColumn
		
		Private dcBIRivalTot As System.Data.DataColumn
		
		Private dcBIAmmoTot As System.Data.DataColumn
		
		Private dcBISvalTot As System.Data.DataColumn
		
		''' <summary>
		''' IncludiRival carries no section code, while its counterpart after the BII aggregate is
		''' IncludiRivalBII. A loop that appends a code to IncludiRival matches BII but not BI.
		''' </summary>
		Private dcIncludiRival As System.Data.DataColumn
		
		''' <summary>
		''' Only BI1 and BI2 have a Dett block, nine fields each. The code sits inside the name
		''' between the leading part and Dett, as in ValIniBI1Dett, not at the front as in the group
		''' blocks. The second field differs between the two blocks: CalcValIniBI1D here against
		''' FlagValIniBI2D for BI2. Both end in D rather than Dett.
		''' </summary>
		Private dcValIniBI1Dett As System.Data.DataColumn
		
		Private dcCalcValIniBI1D As System.Data.DataColumn
		
		Private dcIncreBI1Dett As System.Data.DataColumn
		
		Private dcDecreBI1Dett As System.Data.DataColumn
		
		Private dcAmmoBI1Dett As System.Data.DataColumn
		
		Private dcArroBI1Dett As System.Data.DataColumn
		
		Private dcValFinBI1Dett As System.Data.DataColumn
		
		Private dcQ_ValFinBI1Dett As System.Data.DataColumn
		
		Private dcIncludiBI1Dett As System.Data.DataColumn
		
		''' <summary>
		''' FlagValIniBI2D takes the slot that CalcValIniBI1D holds in the BI1 block, so the two
		''' blocks cannot be driven by one list of name stems.
		''' </summary>
		Private dcValIniBI2Dett As System.Data.DataColumn
		
		Private dcFlagValIniBI2D As System.Data.DataColumn
		
		Private dcIncreBI2Dett As System.Data.DataColumn
		
		Private dcDecreBI2Dett As System.Data.DataColumn
		
		Private dcAmmoBI2Dett As System.Data.DataColumn
		
		Private dcArroBI2Dett As System.Data.DataColumn
		
		Private dcValFinBI2Dett As System.Data.DataColumn
		
		Private dcQ_ValFinBI2Dett As System.Data.DataColumn
		
		Private dcIncludiBI2Dett As System.Data.DataColumn
		
		''' <summary>
		''' CommentoBI and CommentoImmoImm close the intangible BI area, and IntroImmoMat and
		''' IntroBII open the next. This places the Commento and Intro fields between families
		''' rather than inside them.
		''' </summary>
		Private dcCommentoBI As System.Data.DataColumn
		
		Private dcCommentoImmoImm As System.Data.DataColumn
		
		Private dcIntroImmoMat As System.Data.DataColumn
		
		Private dcIntroBII As System.Data.DataColumn
		
		''' <summary>
		''' Each group from BII1 to BII5 declares eighteen fields: the BI group order without
		''' AmmoConto, with every other suffix in the same place. Code shared between BI and BII
		''' groups can use one suffix list if AmmoConto is skipped for BII.
		''' </summary>
		Private dcBII1 As System.Data.DataColumn
		
		Private dcQ_BII1 As System.Data.DataColumn
		
		Private dcBII1Incre As System.Data.DataColumn
		
		Private dcBII1Ricla As System.Data.DataColumn
		
		Private dcBII1Decre As System.Data.DataColumn
		
		Private dcBII1Rival As System.Data.DataColumn
		
		Private dcBII1Ammo As System.Data.DataColumn
		
		Private dcBII1UtiFndAmmo As System.Data.DataColumn
		
		Private dcBII1UtiFndSval As System.Data.DataColumn
		
		Private dcBII1Sval As System.Data.DataColumn
		
		Private dcBII1AltreVar As System.Data.DataColumn
		
		Private dcBII1TotVar As System.Data.DataColumn
		
		Private dcBII1Costo As System.Data.DataColumn
		
		Private dcBII1RivalTot As System.Data.DataColumn
		
		Private dcBII1RivalLegge As System.Data.DataColumn
		
		Private dcBII1RivalEconomica As System.Data.DataColumn
		
		Private dcBII1AmmoTot As System.Data.DataColumn
		
		Private dcBII1SvalTot As System.Data.DataColumn
		
		Private dcBII2 As System.Data.DataColumn
		
		Private dcQ_BII2 As System.Data.DataColumn
		
		Private dcBII2Incre As System.Data.DataColumn
		
		Private dcBII2Ricla As System.Data.DataColumn
		
		Private dcBII2Decre As System.Data.DataColumn
		
		Private dcBII2Rival As System.Data.DataColumn
		
		Private dcBII2Ammo As System.Data.DataColumn
		
		Private dcBII2UtiFndAmmo As System.Data.DataColumn
		
		Private dcBII2UtiFndSval As System.Data.DataColumn
		
		Private dcBII2Sval As System.Data.DataColumn
		
		Private dcBII2AltreVar As System.Data.DataColumn
		
		Private dcBII2TotVar As System.Data.DataColumn
		
		Private dcBII2Costo As System.Data.DataColumn
		
		Private dcBII2RivalTot As System.Data.DataColumn
		
		Private dcBII2RivalLegge As System.Data.DataColumn
		
		Private dcBII2RivalEconomica As System.Data.DataColumn
		
		Private dcBII2AmmoTot As System.Data.DataColumn
		
		Private dcBII2SvalTot As System.Data.DataColumn
		
		Private dcBII3 As System.Data.DataColumn
		
		Private dcQ_BII3 As System.Data.DataColumn
		
		Private dcBII3Incre As System.Data.DataColumn
		
		Private dcBII3Ricla As System.Data.DataColumn
		
		Private dcBII3Decre As System.Data.DataColumn
		
		Private dcBII3Rival As System.Data.DataColumn
		
		Private dcBII3Ammo As System.Data.DataColumn
		
		Private dcBII3UtiFndAmmo As System.Data.DataColumn
		
		Private dcBII3UtiFndSval As System.Data.DataColumn
		
		Private dcBII3Sval As System.Data.DataColumn
		
		Private dcBII3AltreVar As System.Data.DataColumn
		
		Private dcBII3TotVar As System.Data.DataColumn
		
		Private dcBII3Costo As System.Data.DataColumn
		
		Private dcBII3RivalTot As System.Data.DataColumn
		
		Private dcBII3RivalLegge As System.Data.DataColumn
		
		Private dcBII3RivalEconomica As System.Data.DataColumn
		
		Private dcBII3AmmoTot As System.Data.DataColumn
		
		Private dcBII3SvalTot As System.Data.DataColumn
		
		Private dcBII4 As System.Data.DataColumn
		
		Private dcQ_BII4 As System.Data.DataColumn
		
		Private dcBII4Incre As System.Data.DataColumn
		
		Private dcBII4Ricla As System.Data.DataColumn
		
		Private dcBII4Decre As System.Data.DataColumn
		
		Private dcBII4Rival As System.Data.DataColumn
		
		Private dcBII4Ammo As System.Data.DataColumn
		
		Private dcBII4UtiFndAmmo As System.Data.DataColumn
		
		Private dcBII4UtiFndSval As System.Data.DataColumn
		
		Private dcBII4Sval As System.Data.DataColumn
		
		Private dcBII4AltreVar As System.Data.DataColumn
		
		Private dcBII4TotVar As System.Data.DataColumn
		
		Private dcBII4Costo As System.Data.DataColumn
		
		Private dcBII4RivalTot As System.Data.DataColumn
		
		Private dcBII4RivalLegge As System.Data.DataColumn
		
		Private dcBII4RivalEconomica As System.Data.DataColumn
		
		Private dcBII4AmmoTot As System.Data.DataColumn
		
		Private dcBII4SvalTot As System.Data.DataColumn
		
		Private dcBII5 As System.Data.DataColumn
		
		Private dcQ_BII5 As System.Data.DataColumn
		
		Private dcBII5Incre As System.Data.DataColumn
		
		Private dcBII5Ricla As System.Data.DataColumn
		
		Private dcBII5Decre As System.Data.DataColumn
		
		Private dcBII5Rival As System.Data.DataColumn
		
		Private dcBII5Ammo As System.Data.DataColumn
		
		Private dcBII5UtiFndAmmo As System.Data.DataColumn
		
		Private dcBII5UtiFndSval As System.Data.DataColumn
		
		Private dcBII5Sval As System.Data.DataColumn
		
		Private dcBII5AltreVar As System.Data.DataColumn
		
		Private dcBII5TotVar As System.Data.DataColumn
		
		Private dcBII5Costo As System.Data.DataColumn
		
		Private dcBII5RivalTot As System.Data.DataColumn
		
		Private dcBII5RivalLegge As System.Data.DataColumn
		
		Private dcBII5RivalEconomica As System.Data.DataColumn
		
		Private dcBII5AmmoTot As System.Data.DataColumn
		
		Private dcBII5SvalTot As System.Data.DataColumn
		
		''' <summary>
		''' The BII aggregate has the same 14 suffixes as the BI aggregate. Bridator UtiFnd columns are
		''' BIITotUtiFndAmmo and BIITotUtiFndSval further down. No BIITotAmmoConto is declared,
		''' matching the absence of AmmoConto in BII groups.
		''' </summary>
		Private dcBII As System.Data.DataColumn
		
		Private dcQ_BII As System.Data.DataColumn
		
		Private dcBIIIncre As System.Data.DataColumn
		
		Private dcBIIRicla As System.Data.DataColumn
		
		Private dcBIIDecre As System.Data.DataColumn
		
		Private dcBIIRival As System.Data.DataColumn
		
		Private dcBIIAmmo As System.Data.DataColumn
		
		Private dcBIISval As System.Data.DataColumn
		
		Private dcBIIAltreVar As System.Data.DataColumn
		
		Private dcBIITotVar As System.Data.DataColumn
		
		Private dcBIICosto As System.Data.DataColumn
		
		Private dcBIIRivalTot As System.Data.DataColumn
		
		Private dcBIIAmmoTot As System.Data.DataColumn
		
		Private dcBIISvalTot As System.Data.DataColumn
		
		''' <summary>
		''' IncludiRivalBII carries its code as a suffix, unlike IncludiRival after the BI
		''' aggregate, which carries none.
		''' </summary>
		Private dcIncludiRivalBII As System.Data.DataColumn
		
		''' <summary>
		''' CommentoBII and CommentoImmoMat follow the BII aggregate, matching the CommentoBI and
		''' CommentoImmoImm pair after the BI area.
		''' </summary>
		Private dcCommentoBII As System.Data.DataColumn
		
		Private dcCommentoImmoMat As System.Data.DataColumn
		
		''' <summary>
		''' From IntroLocazione to CommentoLocazione most fields are numbered FILLERs with a few
		''' named ones interleaved. A6BLAmmo sits right after FILLER17, CalcDetLoc after FILLER80,
		''' and a run from ValAttTot to RiscontoAttivo comes after FILLER75, broken once by
		''' FILLER78.
		''' </summary>
		Private dcIntroLocazione As System.Data.DataColumn
		
		Private dcFILLER13 As System.Data.DataColumn
		
		Private dcFILLER14 As System.Data.DataColumn
		
		Private dcFILLER15 As System.Data.DataColumn
		
		Private dcFILLER16 As System.Data.DataColumn
		
		Private dcFILLER17 As System.Data.DataColumn
		
		''' <summary>
		''' A6BLAmmo sits between FILLER17 and FILLER19, where a FILLER18 would fall in sequence. A
		''' name-built FILLER loop over 13 to 51 finds every number here but 18.
		''' </summary>
		Private dcA6BLAmmo As System.Data.DataColumn
		
		Private dcFILLER19 As System.Data.DataColumn
		
		Private dcFILLER20 As System.Data.DataColumn
		
		Private dcFILLER21 As System.Data.DataColumn
		
		Private dcFILLER22 As System.Data.DataColumn
		
		Private dcFILLER23 As System.Data.DataColumn
		
		Private dcFILLER24 As System.Data.DataColumn
		
		Private dcFILLER25 As System.Data.DataColumn
		
		Private dcFILLER26 As System.Data.DataColumn
		
		Private dcFILLER27 As System.Data.DataColumn
		
		Private dcFILLER28 As System.Data.DataColumn
		
		Private dcFILLER29 As System.Data.DataColumn
		
		Private dcFILLER30 As System.Data.DataColumn
		
		Private dcFILLER31 As System.Data.DataColumn
		
		Private dcFILLER32 As System.Data.DataColumn
		
		Private dcFILLER33 As System.Data.DataColumn
		
		Private dcFILLER34 As System.Data.DataColumn
		
		Private dcFILLER35 As System.Data.DataColumn
		
		Private dcFILLER36 As System.Data.DataColumn
		
		Private dcFILLER37 As System.Data.DataColumn
		
		Private dcFILLER38 As System.Data.DataColumn
		
		Private dcFILLER39 As System.Data.DataColumn
		
		Private dcFILLER40 As System.Data.DataColumn
		
		Private dcFILLER41 As System.Data.DataColumn
		
		Private dcFILLER42 As System.Data.DataColumn
		
		Private dcFILLER43 As System.Data.DataColumn
		
		Private dcFILLER44 As System.Data.DataColumn
		
		Private dcFILLER45 As System.Data.DataColumn
		
		Private dcFILLER46 As System.Data.DataColumn
		
		Private dcFILLER47 As System.Data.DataColumn
		
		Private dcFILLER48 As System.Data.DataColumn
		
		Private dcFILLER49 As System.Data.DataColumn
		
		Private dcFILLER50 As System.Data.DataColumn
		
		Private dcFILLER51 As System.Data.DataColumn
		
		''' <summary>
		''' FILLER80 is declared between FILLER51 and FILLER52, well before FILLER78, so declaration
		''' order and number order part here too.
		''' </summary>
		Private dcFILLER80 As System.Data.DataColumn
		
		Private dcCalcDetLoc As System.Data.DataColumn
		
		Private dcFILLER52 As System.Data.DataColumn
		
		Private dcFILLER53 As System.Data.DataColumn
		
		Private dcFILLER54 As System.Data.DataColumn
		
		Private dcFILLER55 As System.Data.DataColumn
		
		Private dcFILLER56 As System.Data.DataColumn
		
		Private dcFILLER57 As System.Data.DataColumn
		
		Private dcFILLER58 As System.Data.DataColumn
		
		Private dcFILLER59 As System.Data.DataColumn
		
		Private dcFILLER60 As System.Data.DataColumn
		
		Private dcFILLER61 As System.Data.DataColumn
		
		Private dcFILLER62 As System.Data.DataColumn
		
		Private dcFILLER63 As System.Data.DataColumn
		
		Private dcFILLER64 As System.Data.DataColumn
		
		Private dcFILLER65 As System.Data.DataColumn
		
		Private dcFILLER66 As System.Data.DataColumn
		
		Private dcFILLER67 As System.Data.DataColumn
		
		Private dcFILLER68 As System.Data.DataColumn
		
		Private dcFILLER69 As System.Data.DataColumn
		
		Private dcFILLER70 As System.Data.DataColumn
		
		Private dcFILLER71 As System.Data.DataColumn
		
		Private dcFILLER72 As System.Data.DataColumn
		
		Private dcFILLER73 As System.Data.DataColumn
		
		Private dcFILLER74 As System.Data.DataColumn
		
		Private dcFILLER75 As System.Data.DataColumn
		
		''' <summary>
		''' AmmTot and AmmoTot differ by one letter and are distinct columns. AmmoTot is also the
		''' last part of names such as BI1AmmoTot and BTotAmmoTot, so a suffix search for AmmoTot
		''' matches many fields besides this one.
		''' </summary>
		Private dcValAttTot As System.Data.DataColumn
		
		Private dcOneriTot As System.Data.DataColumn
		
		Private dcAmmTot As System.Data.DataColumn
		
		Private dcAmmoTot As System.Data.DataColumn
		
		Private dcRettiTot As System.Data.DataColumn
		
		''' <summary>
		''' FILLER78 sits alone among named fields, between RettiTot and IMMValChiusura, apart from
		''' the FILLER runs above.
		''' </summary>
		Private dcFILLER78 As System.Data.DataColumn
		
		''' <summary>
		''' IMMValChiusura begins with upper-case IMM while FinValChiusura uses mixed case.
		''' RateoPassivo and RiscontoAttivo are singular names distinct from the plural RateiAttivi
		''' and RiscontiAttivi in section D.
		''' </summary>
		Private dcIMMValChiusura As System.Data.DataColumn
		
		Private dcFinValChiusura As System.Data.DataColumn
		
		Private dcRateoPassivo As System.Data.DataColumn
		
		Private dcRiscontoAttivo As System.Data.DataColumn
		
		Private dcCommentoLocazione As System.Data.DataColumn
		
		Private dcIntroImmFin As System.Data.DataColumn
		
		Private dcIntroBIII As System.Data.DataColumn
		
		''' <summary>
		''' Each BIII item group declares twelve fields: the bare code, Q_ code, Incre, Decre, Sval,
		''' Rival, Ricla, AltreVar, TotVar, Costo, RivalTot and SvalTot. There is no Ammo, UtiFnd,
		''' RivalLegge, RivalEconomica or AmmoTot. Decre and Sval come before Rival and Ricla,
		''' unlike the BI and BII order, so copying values by suffix position between a BI list and
		''' a BIII list pairs the wrong columns. The groups are 1a, 1b, 1c, 1d, 1dbis, 1, 3 and 4.
		''' </summary>
		Private dcBIII1a As System.Data.DataColumn
		
		Private dcQ_BIII1a As System.Data.DataColumn
		
		Private dcBIII1aIncre As System.Data.DataColumn
		
		Private dcBIII1aDecre As System.Data.DataColumn
		
		Private dcBIII1aSval As System.Data.DataColumn
		
		Private dcBIII1aRival As System.Data.DataColumn
		
		Private dcBIII1aRicla As System.Data.DataColumn
		
		Private dcBIII1aAltreVar As System.Data.DataColumn
		
		Private dcBIII1aTotVar As System.Data.DataColumn
		
		Private dcBIII1aCosto As System.Data.DataColumn
		
		Private dcBIII1aRivalTot As System.Data.DataColumn
		
		Private dcBIII1aSvalTot As System.Data.DataColumn
		
		Private dcBIII1b As System.Data.DataColumn
		
		Private dcQ_BIII1b As System.Data.DataColumn
		
		Private dcBIII1bIncre As System.Data.DataColumn
		
		Private dcBIII1bDecre As System.Data.DataColumn
		
		Private dcBIII1bSval As System.Data.DataColumn
		
		Private dcBIII1bRival As System.Data.DataColumn
		
		Private dcBIII1bRicla As System.Data.DataColumn
		
		Private dcBIII1bAltreVar As System.Data.DataColumn
		
		Private dcBIII1bTotVar As System.Data.DataColumn
		
		Private dcBIII1bCosto As System.Data.DataColumn
		
		Private dcBIII1bRivalTot As System.Data.DataColumn
		
		Private dcBIII1bSvalTot As System.Data.DataColumn
		
		Private dcBIII1c As System.Data.DataColumn
		
		Private dcQ_BIII1c As System.Data.DataColumn
		
		Private dcBIII1cIncre As System.Data.DataColumn
		
		Private dcBIII1cDecre As System.Data.DataColumn
		
		Private dcBIII1cSval As System.Data.DataColumn
		
		Private dcBIII1cRival As System.Data.DataColumn
		
		Private dcBIII1cRicla As System.Data.DataColumn
		
		Private dcBIII1cAltreVar As System.Data.DataColumn
		
		Private dcBIII1cTotVar As System.Data.DataColumn
		
		Private dcBIII1cCosto As System.Data.DataColumn
		
		Private dcBIII1cRivalTot As System.Data.DataColumn
		
		Private dcBIII1cSvalTot As System.Data.DataColumn
		
		Private dcBIII1d As System.Data.DataColumn
		
		Private dcQ_BIII1d As System.Data.DataColumn
		
		Private dcBIII1dIncre As System.Data.DataColumn
		
		Private dcBIII1dDecre As System.Data.DataColumn
		
		Private dcBIII1dSval As System.Data.DataColumn
		
		Private dcBIII1dRival As System.Data.DataColumn
		
		Private dcBIII1dRicla As System.Data.DataColumn
		
		Private dcBIII1dAltreVar As System.Data.DataColumn
		
		Private dcBIII1dTotVar As System.Data.DataColumn
		
		Private dcBIII1dCosto As System.Data.DataColumn
		
		Private dcBIII1dRivalTot As System.Data.DataColumn
		
		Private dcBIII1dSvalTot As System.Data.DataColumn
		
		''' <summary>
		''' dbis appends bis to the letter d. A name builder that iterates letters a to d alone
		''' never reaches BIII1dbis; the same holds for BIII2dbis.
		''' </summary>
		Private dcBIII1dbis As System.Data.DataColumn
		
		Private dcQ_BIII1dbis As System.Data.DataColumn
		
		Private dcBIII1dbisIncre As System.Data.DataColumn
		
		Private dcBIII1dbisDecre As System.Data.DataColumn
		
		Private dcBIII1dbisSval As System.Data.DataColumn
		
		Private dcBIII1dbisRival As System.Data.DataColumn
		
		Private dcBIII1dbisRicla As System.Data.DataColumn
		
		Private dcBIII1dbisAltreVar As System.Data.DataColumn
		
		Private dcBIII1dbisTotVar As System.Data.DataColumn
		
		Private dcBIII1dbisCosto As System.Data.DataColumn
		
		Private dcBIII1dbisRivalTot As System.Data.DataColumn
		
		Private dcBIII1dbisSvalTot As System.Data.DataColumn
		
		''' <summary>
		''' BIII1 follows its lettered items a to dbis with the same twelve suffixes. BIII3 and
		''' BIII4 come next, and the codes 1, 3 and 4 are what the BIII134 names in the Blocca,
		''' EditCampi and Provenienza fields group together.
		''' </summary>
		Private dcBIII1 As System.Data.DataColumn
		
		Private dcQ_BIII1 As System.Data.DataColumn
		
		Private dcBIII1Incre As System.Data.DataColumn
		
		Private dcBIII1Decre As System.Data.DataColumn
		
		Private dcBIII1Sval As System.Data.DataColumn
		
		Private dcBIII1Rival As System.Data.DataColumn
		
		Private dcBIII1Ricla As System.Data.DataColumn
		
		Private dcBIII1AltreVar As System.Data.DataColumn
		
		Private dcBIII1TotVar As System.Data.DataColumn
		
		Private dcBIII1Costo As System.Data.DataColumn
		
		Private dcBIII1RivalTot As System.Data.DataColumn
		
		Private dcBIII1SvalTot As System.Data.DataColumn
		
		Private dcBIII3 As System.Data.DataColumn
		
		Private dcQ_BIII3 As System.Data.DataColumn
		
		Private dcBIII3Incre As System.Data.DataColumn
		
		Private dcBIII3Decre As System.Data.DataColumn
		
		Private dcBIII3Sval As System.Data.DataColumn
		
		Private dcBIII3Rival As System.Data.DataColumn
		
		Private dcBIII3Ricla As System.Data.DataColumn
		
		Private dcBIII3AltreVar As System.Data.DataColumn
		
		Private dcBIII3TotVar As System.Data.DataColumn
		
		Private dcBIII3Costo As System.Data.DataColumn
		
		Private dcBIII3RivalTot As System.Data.DataColumn
		
		Private dcBIII3SvalTot As System.Data.DataColumn
		
		Private dcBIII4 As System.Data.DataColumn
		
		Private dcQ_BIII4 As System.Data.DataColumn
		
		Private dcBIII4Incre As System.Data.DataColumn
		
		Private dcBIII4Decre As System.Data.DataColumn
		
		Private dcBIII4Sval As System.Data.DataColumn
		
		Private dcBIII4Rival As System.Data.DataColumn
		
		Private dcBIII4Ricla As System.Data.DataColumn
		
		Private dcBIII4AltreVar As System.Data.DataColumn
		
		Private dcBIII4TotVar As System.Data.DataColumn
		
		Private dcBIII4Costo As System.Data.DataColumn
		
		Private dcBIII4RivalTot As System.Data.DataColumn
		
		Private dcBIII4SvalTot As System.Data.DataColumn
		
		''' <summary>
		''' CommentoBIII is declared before the BIII aggregate fields rather than after them, the
		''' reverse of the BI and BII areas.
		''' </summary>
		Private dcCommentoBIII As System.Data.DataColumn
		
		''' <summary>
		''' The BIII aggregate has ten fields and starts at Incre. No field named BIII or Q_BIII is
		''' declared among these. BIIITot sits with the early totals near the top and Q_BIII_Abb
		''' near the end, so the aggregate value and its Q_ form are reached by those names.
		''' </summary>
		Private dcBIIIIncre As System.Data.DataColumn
		
		Private dcBIIIDecre As System.Data.DataColumn
		
		Private dcBIIISval As System.Data.DataColumn
		
		Private dcBIIIRival As System.Data.DataColumn
		
		Private dcBIIIRicla As System.Data.DataColumn
		
		Private dcBIIIAltreVar As System.Data.DataColumn
		
		Private dcBIIITotVar As System.Data.DataColumn
		
		Private dcBIIICosto As System.Data.DataColumn
		
		Private dcBIIIRivalTot As System.Data.DataColumn
		
		Private dcBIIISvalTot As System.Data.DataColumn
		
		''' <summary>
		''' The BTot family uses BTot as its code, giving names such as BTotIncre. Its twelve
		''' suffixes put AmmoTot last, after SvalTot, whereas the BI and BII groups put AmmoTot
		''' before SvalTot.
		''' </summary>
		Private dcBTotIncre As System.Data.DataColumn
		
		Private dcBTotDecre As System.Data.DataColumn
		
		Private dcBTotAmmo As System.Data.DataColumn
		
		Private dcBTotSval As System.Data.DataColumn
		
		Private dcBTotRival As System.Data.DataColumn
		
		Private dcBTotRicla As System.Data.DataColumn
		
		Private dcBTotAltreVar As System.Data.DataColumn
		
		Private dcBTotTotVar As System.Data.DataColumn
		
		Private dcBTotCosto As System.Data.DataColumn
		
		Private dcBTotRivalTot As System.Data.DataColumn
		
		Private dcBTotSvalTot As System.Data.DataColumn
		
		Private dcBTotAmmoTot As System.Data.DataColumn
		
		''' <summary>
		''' CommentoMovImmo and CommentoImmo close the whole B area after the BTot family. They have
		''' Intro counterparts IntroMovImmo and IntroImmo near the top.
		''' </summary>
		Private dcCommentoMovImmo As System.Data.DataColumn
		
		Private dcCommentoImmo As System.Data.DataColumn
		
		''' <summary>
		''' The BIII2 items use a five-field shape: code, Var, Entro, Oltre and Oltre5, for a, b, c,
		''' d, dbis and the BIII2 subtotal. This is the same shape as the CII items. Their Q_ fields
		''' are declared apart after CommentoCreImmGeo, and only for the lettered items.
		''' </summary>
		Private dcIntroBIII2 As System.Data.DataColumn
		
		Private dcBIII2a As System.Data.DataColumn
		
		Private dcBIII2aVar As System.Data.DataColumn
		
		Private dcBIII2aEntro As System.Data.DataColumn
		
		Private dcBIII2aOltre As System.Data.DataColumn
		
		Private dcBIII2aOltre5 As System.Data.DataColumn
		
		Private dcBIII2b As System.Data.DataColumn
		
		Private dcBIII2bVar As System.Data.DataColumn
		
		Private dcBIII2bEntro As System.Data.DataColumn
		
		Private dcBIII2bOltre As System.Data.DataColumn
		
		Private dcBIII2bOltre5 As System.Data.DataColumn
		
		Private dcBIII2c As System.Data.DataColumn
		
		Private dcBIII2cVar As System.Data.DataColumn
		
		Private dcBIII2cEntro As System.Data.DataColumn
		
		Private dcBIII2cOltre As System.Data.DataColumn
		
		Private dcBIII2cOltre5 As System.Data.DataColumn
		
		Private dcBIII2d As System.Data.DataColumn
		
		Private dcBIII2dVar As System.Data.DataColumn
		
		Private dcBIII2dEntro As System.Data.DataColumn
		
		Private dcBIII2dOltre As System.Data.DataColumn
		
		Private dcBIII2dOltre5 As System.Data.DataColumn
		
		Private dcBIII2dbis As System.Data.DataColumn
		
		Private dcBIII2dbisVar As System.Data.DataColumn
		
		Private dcBIII2dbisEntro As System.Data.DataColumn
		
		Private dcBIII2dbisOltre As System.Data.DataColumn
		
		Private dcBIII2dbisOltre5 As System.Data.DataColumn
		
		''' <summary>
		''' The BIII2 subtotal follows its items with the same five suffixes. No Q_BIII2 field is
		''' declared among the Q_BIII2 letters further down.
		''' </summary>
		Private dcBIII2 As System.Data.DataColumn
		
		Private dcBIII2Var As System.Data.DataColumn
		
		Private dcBIII2Entro As System.Data.DataColumn
		
		Private dcBIII2Oltre As System.Data.DataColumn
		
		Private dcBIII2Oltre5 As System.Data.DataColumn
		
		''' <summary>
		''' In this group and in the CII group of the same shape, the Calc column spells FSval while
		''' bridator siblings spell FndSval. Name-built lookups must use each spelling exactly.
		''' </summary>
		Private dcValIniFndSvalBIII2 As System.Data.DataColumn
		
		Private dcCalcValIniFSvalBIII2 As System.Data.DataColumn
		
		Private dcIncludiFndSvalBIII2 As System.Data.DataColumn
		
		Private dcIncreFndSvalBIII2 As System.Data.DataColumn
		
		Private dcDecreFndSvalBIII2 As System.Data.DataColumn
		
		Private dcValFinFndSvalBIII2 As System.Data.DataColumn
		
		''' <summary>
		''' CommentoBIII2 sits between the FndSval family and the participation fields, apart from
		''' CommentoBIII.
		''' </summary>
		Private dcCommentoBIII2 As System.Data.DataColumn
		
		''' <summary>
		''' PartContr and PartColl each get an Intro, Tot and Commento triple here. The AC-suffixed
		''' triples further down are separate columns with the same stems, so dropping the suffix
		''' when building a name selects these.
		''' </summary>
		Private dcIntroPartContr As System.Data.DataColumn
		
		Private dcTotPartContr As System.Data.DataColumn
		
		Private dcCommentoPartContr As System.Data.DataColumn
		
		Private dcIntroPartColl As System.Data.DataColumn
		
		Private dcTotPartColl As System.Data.DataColumn
		
		Private dcCommentoPartColl As System.Data.DataColumn
		
		''' <summary>
		''' IntroCreImmGeo and CommentoCreImmGeo have no value field between them; the Q_BIII2
		''' fields follow directly.
		''' </summary>
		Private dcIntroCreImmGeo As System.Data.DataColumn
		
		Private dcCommentoCreImmGeo As System.Data.DataColumn
		
		''' <summary>
		''' These Q_ fields cover BIII2a, b, c, d and dbis, in the same order as the item groups
		''' above.
		''' </summary>
		Private dcQ_BIII2a As System.Data.DataColumn
		
		Private dcQ_BIII2b As System.Data.DataColumn
		
		Private dcQ_BIII2c As System.Data.DataColumn
		
		Private dcQ_BIII2d As System.Data.DataColumn
		
		Private dcQ_BIII2dbis As System.Data.DataColumn
		
		''' <summary>
		''' The CreRetro family has six fields: Contr, Coll, Cranti, Controllo, Altri and Tot. Contr
		''' and Controllo are distinct columns, so a prefix match on CreRetroContr hits both. Cranti
		''' here differs from Canti in CreCantiValCont below, so the two families cannot share one
		''' stem list.
		''' </summary>
		Private dcIntroCreRetro As System.Data.DataColumn
		
		Private dcCreRetroContr As System.Data.DataColumn
		
		Private dcCreRetroColl As System.Data.DataColumn
		
		Private dcCreRetroCranti As System.Data.DataColumn
		
		Private dcCreRetroControllo As System.Data.DataColumn
		
		Private dcCreRetroAltri As System.Data.DataColumn
		
		Private dcCreRetroTot As System.Data.DataColumn
		
		Private dcCommentoCreRetro As System.Data.DataColumn
		
		''' <summary>
		''' After IntroValImmoFin come nine ValCont and Fair pairs: PartContr, PartSotto, PartAltre,
		''' CreContr, CreColl, CreCanti, CreAltri, CreSotto and AlTitoli. Within each pair the names
		''' differ only in the last part, so one stem list with both endings reaches all eighteen.
		''' </summary>
		Private dcIntroValImmoFin As System.Data.DataColumn
		
		Private dcPartContrValCont As System.Data.DataColumn
		
		Private dcPartContrFair As System.Data.DataColumn
		
		Private dcPartSottoValCont As System.Data.DataColumn
		
		Private dcPartSottoFair As System.Data.DataColumn
		
		Private dcPartAltreValCont As System.Data.DataColumn
		
		Private dcPartAltreFair As System.Data.DataColumn
		
		Private dcCreContrValCont As System.Data.DataColumn
		
		Private dcCreContrFair As System.Data.DataColumn
		
		Private dcCreCollValCont As System.Data.DataColumn
		
		Private dcCreCollFair As System.Data.DataColumn
		
		Private dcCreCantiValCont As System.Data.DataColumn
		
		Private dcCreCantiFair As System.Data.DataColumn
		
		Private dcCreAltriValCont As System.Data.DataColumn
		
		Private dcCreAltriFair As System.Data.DataColumn
		
		Private dcCreSottoValCont As System.Data.DataColumn
		
		Private dcCreSottoFair As System.Data.DataColumn
		
		Private dcAlTitoliValCont As System.Data.DataColumn
		
		Private dcAlTitoliFair As System.Data.DataColumn
		
		''' <summary>
		''' CommentoValImmoFin and CommentoImmoFin end the financial fixed-asset area.
		''' CommentoImmoFin matches IntroImmFin only loosely, with Immo against Imm.
		''' </summary>
		Private dcCommentoValImmoFin As System.Data.DataColumn
		
		Private dcCommentoImmoFin As System.Data.DataColumn
		
		''' <summary>
		''' IntroC and IntroCI open section C. CI1 to CI5 each have a code field and a Var field,
		''' and CI with CIVar follows as the aggregate. Two fields per item is the simplest shape
		''' among the C families.
		''' </summary>
		Private dcIntroC As System.Data.DataColumn
		
		Private dcIntroCI As System.Data.DataColumn
		
		Private dcCI1 As System.Data.DataColumn
		
		Private dcCI1Var As System.Data.DataColumn
		
		Private dcCI2 As System.Data.DataColumn
		
		Private dcCI2Var As System.Data.DataColumn
		
		Private dcCI3 As System.Data.DataColumn
		
		Private dcCI3Var As System.Data.DataColumn
		
		Private dcCI4 As System.Data.DataColumn
		
		Private dcCI4Var As System.Data.DataColumn
		
		Private dcCI5 As System.Data.DataColumn
		
		Private dcCI5Var As System.Data.DataColumn
		
		Private dcCI As System.Data.DataColumn
		
		Private dcCIVar As System.Data.DataColumn
		
		Private dcCommentoCI As System.Data.DataColumn
		
		''' <summary>
		''' IntroCIIVar is the only Intro field with a Var suffix, so a loop that adds Var to every
		''' Intro name finds a match only for CII.
		''' </summary>
		Private dcIntroCII As System.Data.DataColumn
		
		Private dcIntroCIIVar As System.Data.DataColumn
		
		''' <summary>
		''' The CII items use the same five-field shape as BIII2: code, Var, Entro, Oltre and
		''' Oltre5. The items are 1 to 5, 5bis, 5ter, 5quater and the CII aggregate. 5bis and 5ter
		''' depart from the shape, so a loop over the items has to treat them apart.
		''' </summary>
		Private dcCII1 As System.Data.DataColumn
		
		Private dcCII1Var As System.Data.DataColumn
		
		Private dcCII1Entro As System.Data.DataColumn
		
		Private dcCII1Oltre As System.Data.DataColumn
		
		Private dcCII1Oltre5 As System.Data.DataColumn
		
		Private dcCII2 As System.Data.DataColumn
		
		Private dcCII2Var As System.Data.DataColumn
		
		Private dcCII2Entro As System.Data.DataColumn
		
		Private dcCII2Oltre As System.Data.DataColumn
		
		Private dcCII2Oltre5 As System.Data.DataColumn
		
		Private dcCII3 As System.Data.DataColumn
		
		Private dcCII3Var As System.Data.DataColumn
		
		Private dcCII3Entro As System.Data.DataColumn
		
		Private dcCII3Oltre As System.Data.DataColumn
		
		Private dcCII3Oltre5 As System.Data.DataColumn
		
		Private dcCII4 As System.Data.DataColumn
		
		Private dcCII4Var As System.Data.DataColumn
		
		Private dcCII4Entro As System.Data.DataColumn
		
		Private dcCII4Oltre As System.Data.DataColumn
		
		Private dcCII4Oltre5 As System.Data.DataColumn
		
		Private dcCII5 As System.Data.DataColumn
		
		Private dcCII5Var As System.Data.DataColumn
		
		Private dcCII5Entro As System.Data.DataColumn
		
		Private dcCII5Oltre As System.Data.DataColumn
		
		Private dcCII5Oltre5 As System.Data.DataColumn
		
		''' <summary>
		''' CII5bis has seven fields: EntroCont and EntroImp come before Entro, so its Entro field
		''' is third-from-last rather than third.
		''' </summary>
		Private dcCII5bis As System.Data.DataColumn
		
		Private dcCII5bisVar As System.Data.DataColumn
		
		Private dcCII5bisEntroCont As System.Data.DataColumn
		
		Private dcCII5bisEntroImp As System.Data.DataColumn
		
		Private dcCII5bisEntro As System.Data.DataColumn
		
		Private dcCII5bisOltre As System.Data.DataColumn
		
		Private dcCII5bisOltre5 As System.Data.DataColumn
		
		''' <summary>
		''' CII5ter has only its code and Var fields here. The three slots that the shape would give
		''' to Entro, Oltre and Oltre5 are FILLER01 to FILLER03, so names such as CII5terEntro match
		''' no field declared here.
		''' </summary>
		Private dcCII5ter As System.Data.DataColumn
		
		Private dcCII5terVar As System.Data.DataColumn
		
		Private dcFILLER01 As System.Data.DataColumn
		
		Private dcFILLER02 As System.Data.DataColumn
		
		Private dcFILLER03 As System.Data.DataColumn
		
		''' <summary>
		''' CII5quater returns to the standard five fields, and the CII aggregate after it uses the
		''' same five.
		''' </summary>
		Private dcCII5quater As System.Data.DataColumn
		
		Private dcCII5quaterVar As System.Data.DataColumn
		
		Private dcCII5quaterEntro As System.Data.DataColumn
		
		Private dcCII5quaterOltre As System.Data.DataColumn
		
		Private dcCII5quaterOltre5 As System.Data.DataColumn
		
		Private dcCII As System.Data.DataColumn
		
		Private dcCIIVar As System.Data.DataColumn
		
		Private dcCIIEntro As System.Data.DataColumn
		
		Private dcCIIOltre As System.Data.DataColumn
		
		Private dcCIIOltre5 As System.Data.DataColumn
		
		''' <summary>
		''' This six-field family mirrors the BIII2 one with CII as the code at the end of each
		''' name: ValIni, CalcValIni, Includi, Incre, Decre and ValFin. A single stem list with a
		''' trailing code reaches both families.
		''' </summary>
		Private dcValIniFndSvalCII As System.Data.DataColumn
		
		Private dcCalcValIniFSvalCII As System.Data.DataColumn
		
		Private dcIncludiFndSvalCII As System.Data.DataColumn
		
		Private dcIncreFndSvalCII As System.Data.DataColumn
		
		Private dcDecreFndSvalCII As System.Data.DataColumn
		
		Private dcValFinFndSvalCII As System.Data.DataColumn
		
		Private dcCommentoCIIVar As System.Data.DataColumn
		
		''' <summary>
		''' IntroCIIGeo and CommentoCIIGeo, like the CreImmGeo pair, have no value field between
		''' them.
		''' </summary>
		Private dcIntroCIIGeo As System.Data.DataColumn
		
		Private dcCommentoCIIGeo As System.Data.DataColumn
		
		''' <summary>
		''' The eight Q_CII fields cover 1, 2, 3, 4, 5, 5bis, 5ter and 5quater. None is declared for
		''' the CII aggregate. These Q_ fields sit apart from their items, whereas the BI and BII
		''' groups keep Q_ inside each group.
		''' </summary>
		Private dcQ_CII1 As System.Data.DataColumn
		
		Private dcQ_CII2 As System.Data.DataColumn
		
		Private dcQ_CII3 As System.Data.DataColumn
		
		Private dcQ_CII4 As System.Data.DataColumn
		
		Private dcQ_CII5 As System.Data.DataColumn
		
		Private dcQ_CII5bis As System.Data.DataColumn
		
		Private dcQ_CII5ter As System.Data.DataColumn
		
		Private dcQ_CII5quater As System.Data.DataColumn
		
		''' <summary>
		''' The Retro fields cover CII1 to CII5, CII5quater and the aggregate CIIRetro. CII5bis and
		''' CII5ter have no Retro field here, so a loop over the eight CII items has to skip those
		''' two.
		''' </summary>
		Private dcIntroCIIRetro As System.Data.DataColumn
		
		Private dcCII1Retro As System.Data.DataColumn
		
		Private dcCII2Retro As System.Data.DataColumn
		
		Private dcCII3Retro As System.Data.DataColumn
		
		Private dcCII4Retro As System.Data.DataColumn
		
		Private dcCII5Retro As System.Data.DataColumn
		
		Private dcCII5quaterRetro As System.Data.DataColumn
		
		Private dcCIIRetro As System.Data.DataColumn
		
		''' <summary>
		''' CommentoCIIRetro closes the Retro fields and CommentoCII closes the whole CII area,
		''' after the CIIVar, CIIGeo and CIIRetro comments.
		''' </summary>
		Private dcCommentoCIIRetro As System.Data.DataColumn
		
		Private dcCommentoCII As System.Data.DataColumn
		
		''' <summary>
		''' CIII items 1, 2, 3, 3bis, 4, 5, 6 and 7 each have a code and a Var field, then the CIII
		''' aggregate with CIIIVar. Only CIII7 has a further field, DettCIII7_Memo, declared near
		''' the Blocca fields.
		''' </summary>
		Private dcIntroCIII As System.Data.DataColumn
		
		Private dcCIII1 As System.Data.DataColumn
		
		Private dcCIII1Var As System.Data.DataColumn
		
		Private dcCIII2 As System.Data.DataColumn
		
		Private dcCIII2Var As System.Data.DataColumn
		
		Private dcCIII3 As System.Data.DataColumn
		
		Private dcCIII3Var As System.Data.DataColumn
		
		Private dcCIII3bis As System.Data.DataColumn
		
		Private dcCIII3bisVar As System.Data.DataColumn
		
		Private dcCIII4 As System.Data.DataColumn
		
		Private dcCIII4Var As System.Data.DataColumn
		
		Private dcCIII5 As System.Data.DataColumn
		
		Private dcCIII5Var As System.Data.DataColumn
		
		Private dcCIII6 As System.Data.DataColumn
		
		Private dcCIII6Var As System.Data.DataColumn
		
		Private dcCIII7 As System.Data.DataColumn
		
		Private dcCIII7Var As System.Data.DataColumn
		
		Private dcCIII As System.Data.DataColumn
		
		Private dcCIIIVar As System.Data.DataColumn
		
		Private dcCommentoCIII As System.Data.DataColumn
		
		''' <summary>
		''' These AC triples repeat the Intro, Tot and Commento stems of the PartContr and PartColl
		''' fields above with AC appended. They are separate columns.
		''' </summary>
		Private dcIntroPartContrAC As System.Data.DataColumn
		
		Private dcTotPartContrAC As System.Data.DataColumn
		
		Private dcCommentoPartContrAC As System.Data.DataColumn
		
		Private dcIntroPartCollAC As System.Data.DataColumn
		
		Private dcTotPartCollAC As System.Data.DataColumn
		
		Private dcCommentoPartCollAC As System.Data.DataColumn
		
		''' <summary>
		''' CIV1 to CIV3 with their Var fields and the CIV aggregate follow the two-field shape of
		''' CI.
		''' </summary>
		Private dcIntroCIV As System.Data.DataColumn
		
		Private dcCIV1 As System.Data.DataColumn
		
		Private dcCIV1Var As System.Data.DataColumn
		
		Private dcCIV2 As System.Data.DataColumn
		
		Private dcCIV2Var As System.Data.DataColumn
		
		Private dcCIV3 As System.Data.DataColumn
		
		Private dcCIV3Var As System.Data.DataColumn
		
		Private dcCIV As System.Data.DataColumn
		
		Private dcCIVVar As System.Data.DataColumn
		
		''' <summary>
		''' CommentoCIV is followed by CommentoC, which closes all of section C.
		''' </summary>
		Private dcCommentoCIV As System.Data.DataColumn
		
		Private dcCommentoC As System.Data.DataColumn
		
		Private dcIntroD As System.Data.DataColumn
		
		''' <summary>
		''' Section D puts Var in front, as in VarD, VarRateiAttivi and VarRiscontiAttivi. A builder
		''' that appends Var the way CI1Var is formed yields DVar, which names no field declared
		''' here.
		''' </summary>
		Private dcD As System.Data.DataColumn
		
		Private dcVarD As System.Data.DataColumn
		
		Private dcRateiAttivi As System.Data.DataColumn
		
		Private dcVarRateiAttivi As System.Data.DataColumn
		
		Private dcRiscontiAttivi As System.Data.DataColumn
		
		Private dcVarRiscontiAttivi As System.Data.DataColumn
		
		''' <summary>
		''' Q_D follows the D value pairs rather than the code, and Q_TotDettD pairs with TotDettD.
		''' These are the only Q_ fields whose name carries Dett.
		''' </summary>
		Private dcQ_D As System.Data.DataColumn
		
		Private dcIncludiDettD As System.Data.DataColumn
		
		Private dcTotDettD As System.Data.DataColumn
		
		Private dcQ_TotDettD As System.Data.DataColumn
		
		Private dcCommentoD As System.Data.DataColumn
		
		''' <summary>
		''' The Oneri fields cover BI1 to BI5 and BII1 to BII5 with the code first. BIAltre replaces
		''' a BI aggregate, and ProdottiOneri, LavoriOneri, ProdFinitiOneri and AccontiOneri lead to
		''' TotaleOneri.
		''' </summary>
		Private dcIntroOneri As System.Data.DataColumn
		
		Private dcBI1Oneri As System.Data.DataColumn
		
		Private dcBI2Oneri As System.Data.DataColumn
		
		Private dcBI3Oneri As System.Data.DataColumn
		
		Private dcBI4Oneri As System.Data.DataColumn
		
		Private dcBI5Oneri As System.Data.DataColumn
		
		''' <summary>
		''' BIAltre is distinct from BIAltreVar in the BI aggregate and from BIAltreVarTot, yet a
		''' prefix search for BIAltre matches all three.
		''' </summary>
		Private dcBIAltre As System.Data.DataColumn
		
		Private dcBII1Oneri As System.Data.DataColumn
		
		Private dcBII2Oneri As System.Data.DataColumn
		
		Private dcBII3Oneri As System.Data.DataColumn
		
		Private dcBII4Oneri As System.Data.DataColumn
		
		Private dcBII5Oneri As System.Data.DataColumn
		
		Private dcProdottiOneri As System.Data.DataColumn
		
		Private dcLavoriOneri As System.Data.DataColumn
		
		Private dcProdFinitiOneri As System.Data.DataColumn
		
		Private dcAccontiOneri As System.Data.DataColumn
		
		Private dcTotaleOneri As System.Data.DataColumn
		
		''' <summary>
		''' These columns spell the suffix Abb, as do Q_BI_Abb and bridator siblings. The flags further
		''' down spell it Abbr, so each must be matched exactly.
		''' </summary>
		Private dcBIOneriAbb As System.Data.DataColumn
		
		Private dcBIIOneriAbb As System.Data.DataColumn
		
		Private dcRimOneriAbb As System.Data.DataColumn
		
		''' <summary>
		''' CommentoOneri closes the Oneri area, and CommentoAttivo follows as the last Commento
		''' before the Escludi flags.
		''' </summary>
		Private dcCommentoOneri As System.Data.DataColumn
		
		Private dcCommentoAttivo As System.Data.DataColumn
		
		''' <summary>
		''' The seven Escludi fields name the area they apply to: Geo, Retro and Oltre5 each for
		''' BIII and CII, plus Ratei. The CII ones line up with the IntroCIIGeo, CIIRetro and
		''' CIIOltre5 fields by name.
		''' </summary>
		Private dcEscludiBIIIGeo As System.Data.DataColumn
		
		Private dcEscludiBIIIRetro As System.Data.DataColumn
		
		Private dcEscludiCIIGeo As System.Data.DataColumn
		
		Private dcEscludiCIIRetro As System.Data.DataColumn
		
		Private dcEscludiRatei As System.Data.DataColumn
		
		Private dcEscludiBIIIOltre5 As System.Data.DataColumn
		
		Private dcEscludiCIIOltre5 As System.Data.DataColumn
		
		''' <summary>
		''' The first Blocca run covers B, BI, BII, BIII134, BIII2, CII, D and OneriFin. EditCampi
		''' and Provenienza use the same codes except D, and put OneriFin before BIII2. Matching the
		''' three families by position therefore pairs the wrong columns; matching by suffix does
		''' not.
		''' </summary>
		Private dcBloccaB As System.Data.DataColumn
		
		Private dcBloccaBI As System.Data.DataColumn
		
		Private dcBloccaBII As System.Data.DataColumn
		
		Private dcBloccaBIII134 As System.Data.DataColumn
		
		Private dcBloccaBIII2 As System.Data.DataColumn
		
		Private dcBloccaCII As System.Data.DataColumn
		
		Private dcBloccaD As System.Data.DataColumn
		
		Private dcBloccaOneriFin As System.Data.DataColumn
		
		''' <summary>
		''' CommImmobVendita uses the short Comm prefix, so a prefix search for Commento does not
		''' find it, although its siblings ImmobVendita, ImmobVenditaVar and IntroImmobVendita
		''' follow the usual forms.
		''' </summary>
		Private dcImmobVendita As System.Data.DataColumn
		
		Private dcImmobVenditaVar As System.Data.DataColumn
		
		Private dcIntroImmobVendita As System.Data.DataColumn
		
		Private dcCommImmobVendita As System.Data.DataColumn
		
		''' <summary>
		''' DettCIII7_Memo is the only field with a _Memo ending, and it is the only CIII field
		''' declared outside the CIII area.
		''' </summary>
		Private dcDettCIII7_Memo As System.Data.DataColumn
		
		''' <summary>
		''' The later Blocca fields add LocFin and ValImm, then PartContr and PartColl each with an
		''' _I and a _C ending. These four are the only Blocca names with an underscore.
		''' </summary>
		Private dcBloccaLocFin As System.Data.DataColumn
		
		Private dcBloccaValImm As System.Data.DataColumn
		
		Private dcBloccaPartContr_I As System.Data.DataColumn
		
		Private dcBloccaPartColl_I As System.Data.DataColumn
		
		Private dcBloccaPartContr_C As System.Data.DataColumn
		
		Private dcBloccaPartColl_C As System.Data.DataColumn
		
		''' <summary>
		''' The Abb-suffixed Q_ fields cover BI, BII and BIII, with an underscore before Abb.
		''' BIOneriAbb, BIIOneriAbb and RimOneriAbb attach Abb with no underscore, so a search for
		''' _Abb returns only these three Q_ fields.
		''' </summary>
		Private dcQ_BI_Abb As System.Data.DataColumn
		
		Private dcQ_BII_Abb As System.Data.DataColumn
		
		Private dcQ_BIII_Abb As System.Data.DataColumn
		
		''' <summary>
		''' The BI and BII Tot forms alternate in declaration: BITotAmmoConto, then UtiFndAmmo for
		''' BI and BII, then UtiFndSval for BI and BII. BII has no AmmoConto form, in line with its
		''' groups.
		''' </summary>
		Private dcBITotAmmoConto As System.Data.DataColumn
		
		Private dcBITotUtiFndAmmo As System.Data.DataColumn
		
		Private dcBIITotUtiFndAmmo As System.Data.DataColumn
		
		Private dcBITotUtiFndSval As System.Data.DataColumn
		
		Private dcBIITotUtiFndSval As System.Data.DataColumn
		
		''' <summary>
		''' The Abbr flags exist at B level for Ammo and Sval, and the Ord flags for BI and BII,
		''' each for Ammo and Sval. No BIII flag of either kind is declared among these.
		''' </summary>
		Private dcB_Ammo_Abbr_Flag As System.Data.DataColumn
		
		Private dcB_Sval_Abbr_Flag As System.Data.DataColumn
		
		Private dcBI_Ammo_Ord_Flag As System.Data.DataColumn
		
		Private dcBI_Sval_Ord_Flag As System.Data.DataColumn
		
		Private dcBII_Ammo_Ord_Flag As System.Data.DataColumn
		
		Private dcBII_Sval_Ord_Flag As System.Data.DataColumn
		
		''' <summary>
		''' AltreVarTot columns exist for BI1 to BI7, BI, BII1 to BII5 and BII, each aggregate
		''' followed by bridator _Flag. BAltreVarTot_Flag has no BAltreVarTot value column beside it.
		''' </summary>
		Private dcBI1AltreVarTot As System.Data.DataColumn
		
		Private dcBI2AltreVarTot As System.Data.DataColumn
		
		Private dcBI3AltreVarTot As System.Data.DataColumn
		
		Private dcBI4AltreVarTot As System.Data.DataColumn
		
		Private dcBI5AltreVarTot As System.Data.DataColumn
		
		Private dcBI6AltreVarTot As System.Data.DataColumn
		
		Private dcBI7AltreVarTot As System.Data.DataColumn
		
		Private dcBIAltreVarTot As System.Data.DataColumn
		
		Private dcBIAltreVarTot_Flag As System.Data.DataColumn
		
		Private dcBII1AltreVarTot As System.Data.DataColumn
		
		Private dcBII2AltreVarTot As System.Data.DataColumn
		
		Private dcBII3AltreVarTot As System.Data.DataColumn
		
		Private dcBII4AltreVarTot As System.Data.DataColumn
		
		Private dcBII5AltreVarTot As System.Data.DataColumn
		
		Private dcBIIAltreVarTot As System.Data.DataColumn
		
		Private dcBIIAltreVarTot_Flag As System.Data.DataColumn
		
		Private dcBAltreVarTot_Flag As System.Data.DataColumn
		
		''' <summary>
		''' Only the plain Entro and Oltre and their A variants have _Flag fields. The CIIEntroImp,
		''' CIIEntroAltri, CIIOltreImp and CIIOltreAltri fields near the top have none.
		''' </summary>
		Private dcCIIEntro_Flag As System.Data.DataColumn
		
		Private dcCIIEntroA_Flag As System.Data.DataColumn
		
		Private dcCIIOltre_Flag As System.Data.DataColumn
		
		Private dcCIIOltreA_Flag As System.Data.DataColumn
		
		''' <summary>
		''' These seven fields, from PrincReda to AltreInfo, carry no section code, prefix or suffix
		''' shared with the families above. Each one has to be reached by its own name.
		''' </summary>
		Private dcPrincReda As System.Data.DataColumn
		
		Private dcCasiEcc As System.Data.DataColumn
		
		Private dcCambioPrincipi As System.Data.DataColumn
		
		Private dcCorrezioneErrori As System.Data.DataColumn
		
		Private dcProbCompara As System.Data.DataColumn
		
		Private dcCriValApplicati As System.Data.DataColumn
		
		Private dcAltreInfo As System.Data.DataColumn
		
		Private dcIncludiOpLoc As System.Data.DataColumn
		
		''' <summary>
		''' CII_Flag is distinct from CIIEntro_Flag and the other CII flags above. A search for
		''' fields ending in _Flag whose name starts with CII returns all five.
		''' </summary>
		Private dcCII_Flag As System.Data.DataColumn
		
		''' <summary>
		''' NumArc, Identity and NumDic are the only fields with the Sys_ prefix, so that prefix
		''' alone selects exactly these three.
		''' </summary>
		Private dcSys_NumArc As System.Data.DataColumn
		
		Private dcSys_Identity As System.Data.DataColumn
		
		Private dcSys_NumDic As System.Data.DataColumn
		
		''' <summary>
		''' The seven EditCampi fields cover B, BI, BII, BIII134, OneriFin, BIII2 and CII in that
		''' order.
		''' </summary>
		Private dcEditCampiB As System.Data.DataColumn
		
		Private dcEditCampiBI As System.Data.DataColumn
		
		Private dcEditCampiBII As System.Data.DataColumn
		
		Private dcEditCampiBIII134 As System.Data.DataColumn
		
		Private dcEditCampiOneriFin As System.Data.DataColumn
		
		Private dcEditCampiBIII2 As System.Data.DataColumn
		
		Private dcEditCampiCII As System.Data.DataColumn
		
		''' <summary>
		''' The Provenienza fields repeat the EditCampi codes in the same order, so the two families
		''' can be paired by position as well as by suffix, which the Blocca run does not allow.
		''' </summary>
		Private dcProvenienzaB As System.Data.DataColumn
		
		Private dcProvenienzaBI As System.Data.DataColumn
		
		Private dcProvenienzaBII As System.Data.DataColumn
		
		Private dcProvenienzaBIII134 As System.Data.DataColumn
		
		Private dcProvenienzaOneriFin As System.Data.DataColumn
		
		Private dcProvenienzaBIII2 As System.Data.DataColumn
		
		Private dcProvenienzaCII As System.Data.DataColumn
	End Class
	
End Class
