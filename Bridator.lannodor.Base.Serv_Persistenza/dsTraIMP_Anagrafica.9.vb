' Builds the column layout of the nested _IMP_088DataTable inside one private initializer, adding
' the columns to Columns in a fixed order, so each column's ordinal follows the order of its Add
' call. Most columns are strings with a small MaxLength, a smaller group are Int16 counters and
' states, and two Int32 columns close the list. Once all columns exist, a unique constraint marked
' as primary key is built over ChiavePadre, ChiaveCustom and Sys_NumArc; this needs all three
' columns to already belong to the table. Each dc field is assigned only here, so reading one
' before InitClass has run yields Nothing.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIMP_Anagrafica
	Inherits DataSetBase

	Partial Public Class _IMP_088DataTable
		Inherits DataTableBase
		Implements System.Collections.IEnumerable

#Region "Code per la gestione delle colonne della tabella"

		'''<summary>
		''' Inizializzazione della tabella.
		''' Esegue la creazione delle colonne della tabella e delle eventuali chiavi primarie.
		'''</summary>
		Private Sub InitClass()

			' Every column in this method is created the same way: its name, its type, a Nothing
			' expression so the value is stored rather than computed, and MappingType.Element so
			' XML serialization writes it as a child element. MaxLength is checked by ADO.NET when
			' a value is assigned, so a two-character string put into FLAG throws rather than
			' being cut to one character. DBNull is still accepted, because AllowDBNull keeps its
			' default of True.
			Me.dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcFLAG.MaxLength = 1
			' Running InitClass a second time on the same table would fail here at the first Add,
			' because a column named FLAG would already exist and the column collection refuses
			' duplicate names.
			Me.Columns.Add(Me.dcFLAG)

			' DatVar allows 6 characters, while the later Var_Data, DatCtrl and DatImpCorr columns
			' allow 8. A value that uses all 8 characters of one of those columns cannot be copied
			' into DatVar unchanged; it must be shortened first or the assignment throws.
			Me.dcDatVar = New System.Data.DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcDatVar.MaxLength = 6
			Me.Columns.Add(Me.dcDatVar)

			' OraVar allows 4 characters, against 6 for Var_Ora, OraCtrl and OraImpCorr. A
			' 6-character value fits Var_Ora but is rejected here, so moving values between these
			' widths needs the same shortening as the date columns above.
			Me.dcOraVar = New System.Data.DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcOraVar.MaxLength = 4
			Me.Columns.Add(Me.dcOraVar)

			' FlagEdit is a one-character string like FLAG. Nothing in the table relates the two,
			' so setting one leaves the other unchanged, including when it is DBNull.
			Me.dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcFlagEdit.MaxLength = 1
			Me.Columns.Add(Me.dcFlagEdit)

			' The PK entry in ExtendedProperties is plain metadata that ADO.NET does not act on.
			' Uniqueness and the ban on nulls come from the constraint added at the end of
			' InitClass, which covers ChiavePadre, ChiaveCustom and Sys_NumArc. Sys_NumArc carries
			' no PK entry, so building a key list from these markers alone yields two columns, not
			' the three the real key uses.
			Me.dcChiavePadre = New System.Data.DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChiavePadre.MaxLength = 6
			Me.dcChiavePadre.ExtendedProperties.Add("PK", True)
			Me.Columns.Add(Me.dcChiavePadre)

			' ChiaveCustom is the second key part, at most 3 characters. The key is compared as a
			' whole, so two rows may share ChiavePadre as long as ChiaveCustom or Sys_NumArc
			' differs. For example, ChiaveCustom "001" and "002", each with Sys_NumArc "00001",
			' can coexist under the same ChiavePadre.
			Me.dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChiaveCustom.MaxLength = 3
			Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
			Me.Columns.Add(Me.dcChiaveCustom)

			' Var_Data, Var_Ora and Var_SiglaOp form a triplet with widths 8, 6 and 10. The same
			' widths repeat for DatCtrl/OraCtrl/SiglaOpCtrl and
			' DatImpCorr/OraImpCorr/SiglaOpImpCorr, so one value shape fits all three triplets.
			' Nothing here ties the three columns together: any of them can be set or left null on
			' bridator own.
			Me.dcVar_Data = New System.Data.DataColumn("Var_Data", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcVar_Data.MaxLength = 8
			Me.Columns.Add(Me.dcVar_Data)

			Me.dcVar_Ora = New System.Data.DataColumn("Var_Ora", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcVar_Ora.MaxLength = 6
			Me.Columns.Add(Me.dcVar_Ora)

			Me.dcVar_SiglaOp = New System.Data.DataColumn("Var_SiglaOp", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcVar_SiglaOp.MaxLength = 10
			Me.Columns.Add(Me.dcVar_SiglaOp)

			Me.dcDatCtrl = New System.Data.DataColumn("DatCtrl", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcDatCtrl.MaxLength = 8
			Me.Columns.Add(Me.dcDatCtrl)

			Me.dcOraCtrl = New System.Data.DataColumn("OraCtrl", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcOraCtrl.MaxLength = 6
			Me.Columns.Add(Me.dcOraCtrl)

			Me.dcSiglaOpCtrl = New System.Data.DataColumn("SiglaOpCtrl", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcSiglaOpCtrl.MaxLength = 10
			Me.Columns.Add(Me.dcSiglaOpCtrl)

			' PronSta and DaCalcolare are one-character flags placed between the control triplet
			' and the R_ block. The table does not restrict which character is stored in them, so
			' any single character or DBNull is accepted, and any meaning given to particular
			' letters is up to the code that reads them.
			Me.dcPronSta = New System.Data.DataColumn("PronSta", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcPronSta.MaxLength = 1
			Me.Columns.Add(Me.dcPronSta)

			Me.dcDaCalcolare = New System.Data.DataColumn("DaCalcolare", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcDaCalcolare.MaxLength = 1
			Me.Columns.Add(Me.dcDaCalcolare)

			' The R_ block holds 24 one-character flags, from R_PlusPatr to R_AltroRS. The C_
			' block further down repeats the same 24 names in the same order. Nothing in the table
			' links an R_ column to bridator C_ partner. A section added to one block without the other
			' breaks that pairing by name, and any code that walks both blocks side by side by
			' ordinal would go out of step.
			Me.dcR_PlusPatr = New System.Data.DataColumn("R_PlusPatr", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcR_PlusPatr.MaxLength = 1
			Me.Columns.Add(Me.dcR_PlusPatr)

			Me.dcR_LeaseBack = New System.Data.DataColumn("R_LeaseBack", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcR_LeaseBack.MaxLength = 1
			Me.Columns.Add(Me.dcR_LeaseBack)

			Me.dcR_SoprAtt = New System.Data.DataColumn("R_SoprAtt", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcR_SoprAtt.MaxLength = 1
			Me.Columns.Add(Me.dcR_SoprAtt)

			Me.dcR_SpeEs = New System.Data.DataColumn("R_SpeEs", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcR_SpeEs.MaxLength = 1
			Me.Columns.Add(Me.dcR_SpeEs)

			Me.dcR_SpeStu = New System.Data.DataColumn("R_SpeStu", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcR_SpeStu.MaxLength = 1
			Me.Columns.Add(Me.dcR_SpeStu)

			' The order inside the R_ block is fixed by these Add calls. R_Manut is the sixth R_
			' column and C_Manut is likewise the sixth C_ column. C_OldManut, however, is the
			' seventh C_Old column, because C_OldImpostazioni and C_OldAnagrafica come first and
			' C_OldLeaseBack is moved further down.
			Me.dcR_Manut = New System.Data.DataColumn("R_Manut", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcR_Manut.MaxLength = 1
			Me.Columns.Add(Me.dcR_Manut)

			Me.dcR_ContrLib = New System.Data.DataColumn("R_ContrLib", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcR_ContrLib.MaxLength = 1
			Me.Columns.Add(Me.dcR_ContrLib)

			Me.dcR_CompAmm = New System.Data.DataColumn("R_CompAmm", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcR_CompAmm.MaxLength = 1
			Me.Columns.Add(Me.dcR_CompAmm)

			Me.dcR_CompAmmCorr = New System.Data.DataColumn("R_CompAmmCorr", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcR_CompAmmCorr.MaxLength = 1
			Me.Columns.Add(Me.dcR_CompAmmCorr)

			Me.dcR_ImpNoPag = New System.Data.DataColumn("R_ImpNoPag", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcR_ImpNoPag.MaxLength = 1
			Me.Columns.Add(Me.dcR_ImpNoPag)

			Me.dcR_ImpCompFut = New System.Data.DataColumn("R_ImpCompFut", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcR_ImpCompFut.MaxLength = 1
			Me.Columns.Add(Me.dcR_ImpCompFut)

			Me.dcR_Quiescenza = New System.Data.DataColumn("R_Quiescenza", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcR_Quiescenza.MaxLength = 1
			Me.Columns.Add(Me.dcR_Quiescenza)

			Me.dcR_CompNeg = New System.Data.DataColumn("R_CompNeg", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcR_CompNeg.MaxLength = 1
			Me.Columns.Add(Me.dcR_CompNeg)

			Me.dcR_RicGen = New System.Data.DataColumn("R_RicGen", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcR_RicGen.MaxLength = 1
			Me.Columns.Add(Me.dcR_RicGen)

			Me.dcR_AmmAnt = New System.Data.DataColumn("R_AmmAnt", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcR_AmmAnt.MaxLength = 1
			Me.Columns.Add(Me.dcR_AmmAnt)

			Me.dcR_UtPer = New System.Data.DataColumn("R_UtPer", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcR_UtPer.MaxLength = 1
			Me.Columns.Add(Me.dcR_UtPer)

			Me.dcR_PerdFis = New System.Data.DataColumn("R_PerdFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcR_PerdFis.MaxLength = 1
			Me.Columns.Add(Me.dcR_PerdFis)

			Me.dcR_RiepFin = New System.Data.DataColumn("R_RiepFin", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcR_RiepFin.MaxLength = 1
			Me.Columns.Add(Me.dcR_RiepFin)

			Me.dcR_SocNoOp = New System.Data.DataColumn("R_SocNoOp", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcR_SocNoOp.MaxLength = 1
			Me.Columns.Add(Me.dcR_SocNoOp)

			Me.dcR_RivCiv = New System.Data.DataColumn("R_RivCiv", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcR_RivCiv.MaxLength = 1
			Me.Columns.Add(Me.dcR_RivCiv)

			Me.dcR_FG = New System.Data.DataColumn("R_FG", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcR_FG.MaxLength = 1
			Me.Columns.Add(Me.dcR_FG)

			Me.dcR_IrapUni = New System.Data.DataColumn("R_IrapUni", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcR_IrapUni.MaxLength = 1
			Me.Columns.Add(Me.dcR_IrapUni)

			Me.dcR_ACE = New System.Data.DataColumn("R_ACE", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcR_ACE.MaxLength = 1
			Me.Columns.Add(Me.dcR_ACE)

			' R_AltroRS closes the 24-column R_ run. R_Terreni, R_Fabbricati and the eight R_Qua
			' columns are added much later, so a loop by ordinal from R_PlusPatr to R_AltroRS
			' covers 24 columns and misses those ten.
			Me.dcR_AltroRS = New System.Data.DataColumn("R_AltroRS", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcR_AltroRS.MaxLength = 1
			Me.Columns.Add(Me.dcR_AltroRS)

			' C_PlusPatr opens the C_ block directly after R_AltroRS, with no column between them.
			' Each C_ column's ordinal is therefore exactly 24 above that of its R_ namesake:
			' R_PlusPatr at ordinal n pairs with C_PlusPatr at n + 24, and R_AltroRS at n + 23
			' pairs with C_AltroRS at n + 47.
			Me.dcC_PlusPatr = New System.Data.DataColumn("C_PlusPatr", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcC_PlusPatr.MaxLength = 1
			Me.Columns.Add(Me.dcC_PlusPatr)

			Me.dcC_LeaseBack = New System.Data.DataColumn("C_LeaseBack", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcC_LeaseBack.MaxLength = 1
			Me.Columns.Add(Me.dcC_LeaseBack)

			Me.dcC_SoprAtt = New System.Data.DataColumn("C_SoprAtt", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcC_SoprAtt.MaxLength = 1
			Me.Columns.Add(Me.dcC_SoprAtt)

			Me.dcC_SpeEs = New System.Data.DataColumn("C_SpeEs", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcC_SpeEs.MaxLength = 1
			Me.Columns.Add(Me.dcC_SpeEs)

			Me.dcC_SpeStu = New System.Data.DataColumn("C_SpeStu", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcC_SpeStu.MaxLength = 1
			Me.Columns.Add(Me.dcC_SpeStu)

			Me.dcC_Manut = New System.Data.DataColumn("C_Manut", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcC_Manut.MaxLength = 1
			Me.Columns.Add(Me.dcC_Manut)

			Me.dcC_ContrLib = New System.Data.DataColumn("C_ContrLib", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcC_ContrLib.MaxLength = 1
			Me.Columns.Add(Me.dcC_ContrLib)

			Me.dcC_CompAmm = New System.Data.DataColumn("C_CompAmm", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcC_CompAmm.MaxLength = 1
			Me.Columns.Add(Me.dcC_CompAmm)

			Me.dcC_CompAmmCorr = New System.Data.DataColumn("C_CompAmmCorr", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcC_CompAmmCorr.MaxLength = 1
			Me.Columns.Add(Me.dcC_CompAmmCorr)

			Me.dcC_ImpNoPag = New System.Data.DataColumn("C_ImpNoPag", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcC_ImpNoPag.MaxLength = 1
			Me.Columns.Add(Me.dcC_ImpNoPag)

			Me.dcC_ImpCompFut = New System.Data.DataColumn("C_ImpCompFut", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcC_ImpCompFut.MaxLength = 1
			Me.Columns.Add(Me.dcC_ImpCompFut)

			Me.dcC_Quiescenza = New System.Data.DataColumn("C_Quiescenza", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcC_Quiescenza.MaxLength = 1
			Me.Columns.Add(Me.dcC_Quiescenza)

			Me.dcC_CompNeg = New System.Data.DataColumn("C_CompNeg", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcC_CompNeg.MaxLength = 1
			Me.Columns.Add(Me.dcC_CompNeg)

			Me.dcC_RicGen = New System.Data.DataColumn("C_RicGen", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcC_RicGen.MaxLength = 1
			Me.Columns.Add(Me.dcC_RicGen)

			Me.dcC_AmmAnt = New System.Data.DataColumn("C_AmmAnt", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcC_AmmAnt.MaxLength = 1
			Me.Columns.Add(Me.dcC_AmmAnt)

			Me.dcC_UtPer = New System.Data.DataColumn("C_UtPer", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcC_UtPer.MaxLength = 1
			Me.Columns.Add(Me.dcC_UtPer)

			Me.dcC_PerdFis = New System.Data.DataColumn("C_PerdFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcC_PerdFis.MaxLength = 1
			Me.Columns.Add(Me.dcC_PerdFis)

			Me.dcC_RiepFin = New System.Data.DataColumn("C_RiepFin", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcC_RiepFin.MaxLength = 1
			Me.Columns.Add(Me.dcC_RiepFin)

			Me.dcC_SocNoOp = New System.Data.DataColumn("C_SocNoOp", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcC_SocNoOp.MaxLength = 1
			Me.Columns.Add(Me.dcC_SocNoOp)

			Me.dcC_RivCiv = New System.Data.DataColumn("C_RivCiv", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcC_RivCiv.MaxLength = 1
			Me.Columns.Add(Me.dcC_RivCiv)

			Me.dcC_FG = New System.Data.DataColumn("C_FG", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcC_FG.MaxLength = 1
			Me.Columns.Add(Me.dcC_FG)

			Me.dcC_IrapUni = New System.Data.DataColumn("C_IrapUni", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcC_IrapUni.MaxLength = 1
			Me.Columns.Add(Me.dcC_IrapUni)

			' C_ACE has no C_Old counterpart anywhere in the table. By contrast, C_Terreni,
			' C_Fabbricati and the C_Qua columns each gain a matching C_Old column later, so a
			' loop that reads the C_Old partner of every C_ column must allow for ACE being
			' absent.
			Me.dcC_ACE = New System.Data.DataColumn("C_ACE", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcC_ACE.MaxLength = 1
			Me.Columns.Add(Me.dcC_ACE)

			Me.dcC_AltroRS = New System.Data.DataColumn("C_AltroRS", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcC_AltroRS.MaxLength = 1
			Me.Columns.Add(Me.dcC_AltroRS)

			' TipoStampa opens a short run of standalone settings after the C_ block. Being one
			' character, it holds a single code letter or DBNull, and a longer string is refused
			' on assignment.
			Me.dcTipoStampa = New System.Data.DataColumn("TipoStampa", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcTipoStampa.MaxLength = 1
			Me.Columns.Add(Me.dcTipoStampa)

			' DisplaySt allows 18 characters, the widest string in the table outside the
			' 100-character Dex columns. A longer display text throws on assignment rather than
			' being cut to 18.
			Me.dcDisplaySt = New System.Data.DataColumn("DisplaySt", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcDisplaySt.MaxLength = 18
			Me.Columns.Add(Me.dcDisplaySt)

			' Messaggi is the first Int16 column. MaxLength is not set, because it only applies to
			' string columns; the limit here is the Int16 range, so 32767 is stored while 32768 is
			' rejected.
			Me.dcMessaggi = New System.Data.DataColumn("Messaggi", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcMessaggi)

			Me.dcEseguiMes = New System.Data.DataColumn("EseguiMes", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcEseguiMes.MaxLength = 1
			Me.Columns.Add(Me.dcEseguiMes)

			' CodTabRacc_Ires and CodTabRacc_Irap are parallel 3-character codes. Each is stored
			' independently, so a row can hold a code in one and DBNull in the other.
			Me.dcCodTabRacc_Ires = New System.Data.DataColumn("CodTabRacc_Ires", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcCodTabRacc_Ires.MaxLength = 3
			Me.Columns.Add(Me.dcCodTabRacc_Ires)

			Me.dcCodTabRacc_Irap = New System.Data.DataColumn("CodTabRacc_Irap", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcCodTabRacc_Irap.MaxLength = 3
			Me.Columns.Add(Me.dcCodTabRacc_Irap)

			Me.dcBlackOut = New System.Data.DataColumn("BlackOut", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcBlackOut.MaxLength = 1
			Me.Columns.Add(Me.dcBlackOut)

			' ExpSc1N is the first of many checklist triplets, each made of Yes, No and UnNec
			' columns. Each member is a separate one-character column, so the table does not stop
			' a row from setting all three or none. Code that reads a triplet has to decide what
			' happens when more than one member is set.
			Me.dcChkLst_ExpSc1NYes = New System.Data.DataColumn("ChkLst_ExpSc1NYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_ExpSc1NYes.MaxLength = 1
			Me.Columns.Add(Me.dcChkLst_ExpSc1NYes)

			Me.dcChkLst_ExpSc1NNo = New System.Data.DataColumn("ChkLst_ExpSc1NNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_ExpSc1NNo.MaxLength = 1
			Me.Columns.Add(Me.dcChkLst_ExpSc1NNo)

			Me.dcChkLst_ExpSc1NUnNec = New System.Data.DataColumn("ChkLst_ExpSc1NUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_ExpSc1NUnNec.MaxLength = 1
			Me.Columns.Add(Me.dcChkLst_ExpSc1NUnNec)

			' Var_DataExpSc1N and Var_OraExpSc1N form an 8 and 6 character date and time pair,
			' tied to the ExpSc1N checklist before them only by name and position. Unlike the
			' Var_Data triplet near the top, the pair has no operator column.
			Me.dcVar_DataExpSc1N = New System.Data.DataColumn("Var_DataExpSc1N", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcVar_DataExpSc1N.MaxLength = 8
			Me.Columns.Add(Me.dcVar_DataExpSc1N)

			Me.dcVar_OraExpSc1N = New System.Data.DataColumn("Var_OraExpSc1N", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcVar_OraExpSc1N.MaxLength = 6
			Me.Columns.Add(Me.dcVar_OraExpSc1N)

			' From OpzFro through VerQuaV, eight checklist triplets (24 columns) follow back to
			' back with no date or time column between them. Only the Conv triplet after them is
			' followed by a pair of its own.
			Me.dcChkLst_OpzFroYes = New System.Data.DataColumn("ChkLst_OpzFroYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_OpzFroYes.MaxLength = 1
			Me.Columns.Add(Me.dcChkLst_OpzFroYes)

			Me.dcChkLst_OpzFroNo = New System.Data.DataColumn("ChkLst_OpzFroNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_OpzFroNo.MaxLength = 1
			Me.Columns.Add(Me.dcChkLst_OpzFroNo)

			Me.dcChkLst_OpzFroUnNec = New System.Data.DataColumn("ChkLst_OpzFroUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_OpzFroUnNec.MaxLength = 1
			Me.Columns.Add(Me.dcChkLst_OpzFroUnNec)

			Me.dcChkLst_SocNoOpYes = New System.Data.DataColumn("ChkLst_SocNoOpYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_SocNoOpYes.MaxLength = 1
			Me.Columns.Add(Me.dcChkLst_SocNoOpYes)

			Me.dcChkLst_SocNoOpNo = New System.Data.DataColumn("ChkLst_SocNoOpNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_SocNoOpNo.MaxLength = 1
			Me.Columns.Add(Me.dcChkLst_SocNoOpNo)

			Me.dcChkLst_SocNoOpUnNec = New System.Data.DataColumn("ChkLst_SocNoOpUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_SocNoOpUnNec.MaxLength = 1
			Me.Columns.Add(Me.dcChkLst_SocNoOpUnNec)

			Me.dcChkLst_IntPassYes = New System.Data.DataColumn("ChkLst_IntPassYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_IntPassYes.MaxLength = 1
			Me.Columns.Add(Me.dcChkLst_IntPassYes)

			Me.dcChkLst_IntPassNo = New System.Data.DataColumn("ChkLst_IntPassNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_IntPassNo.MaxLength = 1
			Me.Columns.Add(Me.dcChkLst_IntPassNo)

			Me.dcChkLst_IntPassUnNec = New System.Data.DataColumn("ChkLst_IntPassUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_IntPassUnNec.MaxLength = 1
			Me.Columns.Add(Me.dcChkLst_IntPassUnNec)

			Me.dcChkLst_ImpCorrYes = New System.Data.DataColumn("ChkLst_ImpCorrYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_ImpCorrYes.MaxLength = 1
			Me.Columns.Add(Me.dcChkLst_ImpCorrYes)

			Me.dcChkLst_ImpCorrNo = New System.Data.DataColumn("ChkLst_ImpCorrNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_ImpCorrNo.MaxLength = 1
			Me.Columns.Add(Me.dcChkLst_ImpCorrNo)

			Me.dcChkLst_ImpCorrUnNec = New System.Data.DataColumn("ChkLst_ImpCorrUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_ImpCorrUnNec.MaxLength = 1
			Me.Columns.Add(Me.dcChkLst_ImpCorrUnNec)

			Me.dcChkLst_PerditeYes = New System.Data.DataColumn("ChkLst_PerditeYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_PerditeYes.MaxLength = 1
			Me.Columns.Add(Me.dcChkLst_PerditeYes)

			Me.dcChkLst_PerditeNo = New System.Data.DataColumn("ChkLst_PerditeNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_PerditeNo.MaxLength = 1
			Me.Columns.Add(Me.dcChkLst_PerditeNo)

			Me.dcChkLst_PerditeUnNec = New System.Data.DataColumn("ChkLst_PerditeUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_PerditeUnNec.MaxLength = 1
			Me.Columns.Add(Me.dcChkLst_PerditeUnNec)

			Me.dcChkLst_SimIrapYes = New System.Data.DataColumn("ChkLst_SimIrapYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_SimIrapYes.MaxLength = 1
			Me.Columns.Add(Me.dcChkLst_SimIrapYes)

			Me.dcChkLst_SimIrapNo = New System.Data.DataColumn("ChkLst_SimIrapNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_SimIrapNo.MaxLength = 1
			Me.Columns.Add(Me.dcChkLst_SimIrapNo)

			Me.dcChkLst_SimIrapUnNec = New System.Data.DataColumn("ChkLst_SimIrapUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_SimIrapUnNec.MaxLength = 1
			Me.Columns.Add(Me.dcChkLst_SimIrapUnNec)

			Me.dcChkLst_DebCreVYes = New System.Data.DataColumn("ChkLst_DebCreVYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_DebCreVYes.MaxLength = 1
			Me.Columns.Add(Me.dcChkLst_DebCreVYes)

			Me.dcChkLst_DebCreVNo = New System.Data.DataColumn("ChkLst_DebCreVNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_DebCreVNo.MaxLength = 1
			Me.Columns.Add(Me.dcChkLst_DebCreVNo)

			Me.dcChkLst_DebCreVUnNec = New System.Data.DataColumn("ChkLst_DebCreVUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_DebCreVUnNec.MaxLength = 1
			Me.Columns.Add(Me.dcChkLst_DebCreVUnNec)

			Me.dcChkLst_VerQuaVYes = New System.Data.DataColumn("ChkLst_VerQuaVYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_VerQuaVYes.MaxLength = 1
			Me.Columns.Add(Me.dcChkLst_VerQuaVYes)

			Me.dcChkLst_VerQuaVNo = New System.Data.DataColumn("ChkLst_VerQuaVNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_VerQuaVNo.MaxLength = 1
			Me.Columns.Add(Me.dcChkLst_VerQuaVNo)

			Me.dcChkLst_VerQuaVUnNec = New System.Data.DataColumn("ChkLst_VerQuaVUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_VerQuaVUnNec.MaxLength = 1
			Me.Columns.Add(Me.dcChkLst_VerQuaVUnNec)

			Me.dcChkLst_ConvYes = New System.Data.DataColumn("ChkLst_ConvYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_ConvYes.MaxLength = 1
			Me.Columns.Add(Me.dcChkLst_ConvYes)

			Me.dcChkLst_ConvNo = New System.Data.DataColumn("ChkLst_ConvNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_ConvNo.MaxLength = 1
			Me.Columns.Add(Me.dcChkLst_ConvNo)

			Me.dcChkLst_ConvUnNec = New System.Data.DataColumn("ChkLst_ConvUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_ConvUnNec.MaxLength = 1
			Me.Columns.Add(Me.dcChkLst_ConvUnNec)

			' DatVarConv and OraVarConv drop the Var_ prefix that most other pairs use. A lookup
			' built as "Var_Data" plus a suffix finds Var_DataF24 but not DatVarConv, and the same
			' holds for DatVarOmn and DatVarImpCaFi below.
			Me.dcDatVarConv = New System.Data.DataColumn("DatVarConv", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcDatVarConv.MaxLength = 8
			Me.Columns.Add(Me.dcDatVarConv)

			Me.dcOraVarConv = New System.Data.DataColumn("OraVarConv", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcOraVarConv.MaxLength = 6
			Me.Columns.Add(Me.dcOraVarConv)

			Me.dcChkLst_AnagYes = New System.Data.DataColumn("ChkLst_AnagYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_AnagYes.MaxLength = 1
			Me.Columns.Add(Me.dcChkLst_AnagYes)

			Me.dcChkLst_AnagNo = New System.Data.DataColumn("ChkLst_AnagNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_AnagNo.MaxLength = 1
			Me.Columns.Add(Me.dcChkLst_AnagNo)

			Me.dcChkLst_AnagUnNec = New System.Data.DataColumn("ChkLst_AnagUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_AnagUnNec.MaxLength = 1
			Me.Columns.Add(Me.dcChkLst_AnagUnNec)

			' The pair after the Anag triplet uses the suffix Omn rather than Anag, so matching by
			' a shared suffix does not link them; only their position next to each other does.
			Me.dcDatVarOmn = New System.Data.DataColumn("DatVarOmn", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcDatVarOmn.MaxLength = 8
			Me.Columns.Add(Me.dcDatVarOmn)

			Me.dcOraVarOmn = New System.Data.DataColumn("OraVarOmn", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcOraVarOmn.MaxLength = 6
			Me.Columns.Add(Me.dcOraVarOmn)

			Me.dcChkLst_TraVerYes = New System.Data.DataColumn("ChkLst_TraVerYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_TraVerYes.MaxLength = 1
			Me.Columns.Add(Me.dcChkLst_TraVerYes)

			Me.dcChkLst_TraVerNo = New System.Data.DataColumn("ChkLst_TraVerNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_TraVerNo.MaxLength = 1
			Me.Columns.Add(Me.dcChkLst_TraVerNo)

			Me.dcChkLst_TraVerUnNec = New System.Data.DataColumn("ChkLst_TraVerUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_TraVerUnNec.MaxLength = 1
			Me.Columns.Add(Me.dcChkLst_TraVerUnNec)

			' Each Tra triplet is followed by a Var_Data and Var_Ora pair whose suffix differs
			' from the triplet name: TraVer pairs with F24, TraCont with Contab, TraPaghe with
			' Paghe and TraUni with Unico. A name-based lookup therefore needs an explicit mapping
			' between the two suffixes.
			Me.dcVar_DataF24 = New System.Data.DataColumn("Var_DataF24", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcVar_DataF24.MaxLength = 8
			Me.Columns.Add(Me.dcVar_DataF24)

			Me.dcVar_OraF24 = New System.Data.DataColumn("Var_OraF24", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcVar_OraF24.MaxLength = 6
			Me.Columns.Add(Me.dcVar_OraF24)

			Me.dcChkLst_TraContYes = New System.Data.DataColumn("ChkLst_TraContYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_TraContYes.MaxLength = 1
			Me.Columns.Add(Me.dcChkLst_TraContYes)

			Me.dcChkLst_TraContNo = New System.Data.DataColumn("ChkLst_TraContNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_TraContNo.MaxLength = 1
			Me.Columns.Add(Me.dcChkLst_TraContNo)

			Me.dcChkLst_TraContUnNec = New System.Data.DataColumn("ChkLst_TraContUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_TraContUnNec.MaxLength = 1
			Me.Columns.Add(Me.dcChkLst_TraContUnNec)

			Me.dcVar_DataContab = New System.Data.DataColumn("Var_DataContab", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcVar_DataContab.MaxLength = 8
			Me.Columns.Add(Me.dcVar_DataContab)

			Me.dcVar_OraContab = New System.Data.DataColumn("Var_OraContab", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcVar_OraContab.MaxLength = 6
			Me.Columns.Add(Me.dcVar_OraContab)

			Me.dcChkLst_TraPagheYes = New System.Data.DataColumn("ChkLst_TraPagheYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_TraPagheYes.MaxLength = 1
			Me.Columns.Add(Me.dcChkLst_TraPagheYes)

			Me.dcChkLst_TraPagheNo = New System.Data.DataColumn("ChkLst_TraPagheNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_TraPagheNo.MaxLength = 1
			Me.Columns.Add(Me.dcChkLst_TraPagheNo)

			Me.dcChkLst_TraPagheUnNec = New System.Data.DataColumn("ChkLst_TraPagheUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_TraPagheUnNec.MaxLength = 1
			Me.Columns.Add(Me.dcChkLst_TraPagheUnNec)

			Me.dcVar_DataPaghe = New System.Data.DataColumn("Var_DataPaghe", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcVar_DataPaghe.MaxLength = 8
			Me.Columns.Add(Me.dcVar_DataPaghe)

			Me.dcVar_OraPaghe = New System.Data.DataColumn("Var_OraPaghe", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcVar_OraPaghe.MaxLength = 6
			Me.Columns.Add(Me.dcVar_OraPaghe)

			Me.dcChkLst_TraUniYes = New System.Data.DataColumn("ChkLst_TraUniYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_TraUniYes.MaxLength = 1
			Me.Columns.Add(Me.dcChkLst_TraUniYes)

			Me.dcChkLst_TraUniNo = New System.Data.DataColumn("ChkLst_TraUniNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_TraUniNo.MaxLength = 1
			Me.Columns.Add(Me.dcChkLst_TraUniNo)

			Me.dcChkLst_TraUniUnNec = New System.Data.DataColumn("ChkLst_TraUniUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_TraUniUnNec.MaxLength = 1
			Me.Columns.Add(Me.dcChkLst_TraUniUnNec)

			Me.dcVar_DataUnico = New System.Data.DataColumn("Var_DataUnico", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcVar_DataUnico.MaxLength = 8
			Me.Columns.Add(Me.dcVar_DataUnico)

			Me.dcVar_OraUnico = New System.Data.DataColumn("Var_OraUnico", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcVar_OraUnico.MaxLength = 6
			Me.Columns.Add(Me.dcVar_OraUnico)

			' Var_DataIrap and Var_OraIrap follow the Unico pair directly and have no checklist
			' triplet in front of them. They are the last date and time pair before the numbered
			' Altro groups.
			Me.dcVar_DataIrap = New System.Data.DataColumn("Var_DataIrap", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcVar_DataIrap.MaxLength = 8
			Me.Columns.Add(Me.dcVar_DataIrap)

			Me.dcVar_OraIrap = New System.Data.DataColumn("Var_OraIrap", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcVar_OraIrap.MaxLength = 6
			Me.Columns.Add(Me.dcVar_OraIrap)

			' ChkLst_Altro01 to ChkLst_Altro10 form ten groups of four columns each, 40 in all: a
			' 3-character code, a 100-character description, and Yes and No flags. There is no
			' UnNec column here, so each group has two flags plus DBNull. The group number is part
			' of each name, padded to two digits, so group 7's description is ChkLst_Altro07Dex.
			Me.dcChkLst_Altro01Cod = New System.Data.DataColumn("ChkLst_Altro01Cod", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_Altro01Cod.MaxLength = 3
			Me.Columns.Add(Me.dcChkLst_Altro01Cod)

			' The Dex columns are the widest in the table at 100 characters, and a 101-character
			' description throws on assignment. Every Dex column from 01 to 10 has the same limit.
			Me.dcChkLst_Altro01Dex = New System.Data.DataColumn("ChkLst_Altro01Dex", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_Altro01Dex.MaxLength = 100
			Me.Columns.Add(Me.dcChkLst_Altro01Dex)

			Me.dcChkLst_Altro01Yes = New System.Data.DataColumn("ChkLst_Altro01Yes", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_Altro01Yes.MaxLength = 1
			Me.Columns.Add(Me.dcChkLst_Altro01Yes)

			Me.dcChkLst_Altro01No = New System.Data.DataColumn("ChkLst_Altro01No", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_Altro01No.MaxLength = 1
			Me.Columns.Add(Me.dcChkLst_Altro01No)

			Me.dcChkLst_Altro02Cod = New System.Data.DataColumn("ChkLst_Altro02Cod", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_Altro02Cod.MaxLength = 3
			Me.Columns.Add(Me.dcChkLst_Altro02Cod)

			Me.dcChkLst_Altro02Dex = New System.Data.DataColumn("ChkLst_Altro02Dex", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_Altro02Dex.MaxLength = 100
			Me.Columns.Add(Me.dcChkLst_Altro02Dex)

			Me.dcChkLst_Altro02Yes = New System.Data.DataColumn("ChkLst_Altro02Yes", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_Altro02Yes.MaxLength = 1
			Me.Columns.Add(Me.dcChkLst_Altro02Yes)

			Me.dcChkLst_Altro02No = New System.Data.DataColumn("ChkLst_Altro02No", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_Altro02No.MaxLength = 1
			Me.Columns.Add(Me.dcChkLst_Altro02No)

			Me.dcChkLst_Altro03Cod = New System.Data.DataColumn("ChkLst_Altro03Cod", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_Altro03Cod.MaxLength = 3
			Me.Columns.Add(Me.dcChkLst_Altro03Cod)

			Me.dcChkLst_Altro03Dex = New System.Data.DataColumn("ChkLst_Altro03Dex", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_Altro03Dex.MaxLength = 100
			Me.Columns.Add(Me.dcChkLst_Altro03Dex)

			Me.dcChkLst_Altro03Yes = New System.Data.DataColumn("ChkLst_Altro03Yes", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_Altro03Yes.MaxLength = 1
			Me.Columns.Add(Me.dcChkLst_Altro03Yes)

			Me.dcChkLst_Altro03No = New System.Data.DataColumn("ChkLst_Altro03No", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_Altro03No.MaxLength = 1
			Me.Columns.Add(Me.dcChkLst_Altro03No)

			Me.dcChkLst_Altro04Cod = New System.Data.DataColumn("ChkLst_Altro04Cod", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_Altro04Cod.MaxLength = 3
			Me.Columns.Add(Me.dcChkLst_Altro04Cod)

			Me.dcChkLst_Altro04Dex = New System.Data.DataColumn("ChkLst_Altro04Dex", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_Altro04Dex.MaxLength = 100
			Me.Columns.Add(Me.dcChkLst_Altro04Dex)

			Me.dcChkLst_Altro04Yes = New System.Data.DataColumn("ChkLst_Altro04Yes", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_Altro04Yes.MaxLength = 1
			Me.Columns.Add(Me.dcChkLst_Altro04Yes)

			Me.dcChkLst_Altro04No = New System.Data.DataColumn("ChkLst_Altro04No", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_Altro04No.MaxLength = 1
			Me.Columns.Add(Me.dcChkLst_Altro04No)

			Me.dcChkLst_Altro05Cod = New System.Data.DataColumn("ChkLst_Altro05Cod", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_Altro05Cod.MaxLength = 3
			Me.Columns.Add(Me.dcChkLst_Altro05Cod)

			Me.dcChkLst_Altro05Dex = New System.Data.DataColumn("ChkLst_Altro05Dex", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_Altro05Dex.MaxLength = 100
			Me.Columns.Add(Me.dcChkLst_Altro05Dex)

			Me.dcChkLst_Altro05Yes = New System.Data.DataColumn("ChkLst_Altro05Yes", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_Altro05Yes.MaxLength = 1
			Me.Columns.Add(Me.dcChkLst_Altro05Yes)

			Me.dcChkLst_Altro05No = New System.Data.DataColumn("ChkLst_Altro05No", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_Altro05No.MaxLength = 1
			Me.Columns.Add(Me.dcChkLst_Altro05No)

			Me.dcChkLst_Altro06Cod = New System.Data.DataColumn("ChkLst_Altro06Cod", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_Altro06Cod.MaxLength = 3
			Me.Columns.Add(Me.dcChkLst_Altro06Cod)

			Me.dcChkLst_Altro06Dex = New System.Data.DataColumn("ChkLst_Altro06Dex", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_Altro06Dex.MaxLength = 100
			Me.Columns.Add(Me.dcChkLst_Altro06Dex)

			Me.dcChkLst_Altro06Yes = New System.Data.DataColumn("ChkLst_Altro06Yes", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_Altro06Yes.MaxLength = 1
			Me.Columns.Add(Me.dcChkLst_Altro06Yes)

			Me.dcChkLst_Altro06No = New System.Data.DataColumn("ChkLst_Altro06No", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_Altro06No.MaxLength = 1
			Me.Columns.Add(Me.dcChkLst_Altro06No)

			Me.dcChkLst_Altro07Cod = New System.Data.DataColumn("ChkLst_Altro07Cod", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_Altro07Cod.MaxLength = 3
			Me.Columns.Add(Me.dcChkLst_Altro07Cod)

			Me.dcChkLst_Altro07Dex = New System.Data.DataColumn("ChkLst_Altro07Dex", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_Altro07Dex.MaxLength = 100
			Me.Columns.Add(Me.dcChkLst_Altro07Dex)

			Me.dcChkLst_Altro07Yes = New System.Data.DataColumn("ChkLst_Altro07Yes", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_Altro07Yes.MaxLength = 1
			Me.Columns.Add(Me.dcChkLst_Altro07Yes)

			Me.dcChkLst_Altro07No = New System.Data.DataColumn("ChkLst_Altro07No", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_Altro07No.MaxLength = 1
			Me.Columns.Add(Me.dcChkLst_Altro07No)

			Me.dcChkLst_Altro08Cod = New System.Data.DataColumn("ChkLst_Altro08Cod", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_Altro08Cod.MaxLength = 3
			Me.Columns.Add(Me.dcChkLst_Altro08Cod)

			Me.dcChkLst_Altro08Dex = New System.Data.DataColumn("ChkLst_Altro08Dex", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_Altro08Dex.MaxLength = 100
			Me.Columns.Add(Me.dcChkLst_Altro08Dex)

			Me.dcChkLst_Altro08Yes = New System.Data.DataColumn("ChkLst_Altro08Yes", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_Altro08Yes.MaxLength = 1
			Me.Columns.Add(Me.dcChkLst_Altro08Yes)

			Me.dcChkLst_Altro08No = New System.Data.DataColumn("ChkLst_Altro08No", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_Altro08No.MaxLength = 1
			Me.Columns.Add(Me.dcChkLst_Altro08No)

			Me.dcChkLst_Altro09Cod = New System.Data.DataColumn("ChkLst_Altro09Cod", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_Altro09Cod.MaxLength = 3
			Me.Columns.Add(Me.dcChkLst_Altro09Cod)

			Me.dcChkLst_Altro09Dex = New System.Data.DataColumn("ChkLst_Altro09Dex", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_Altro09Dex.MaxLength = 100
			Me.Columns.Add(Me.dcChkLst_Altro09Dex)

			Me.dcChkLst_Altro09Yes = New System.Data.DataColumn("ChkLst_Altro09Yes", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_Altro09Yes.MaxLength = 1
			Me.Columns.Add(Me.dcChkLst_Altro09Yes)

			Me.dcChkLst_Altro09No = New System.Data.DataColumn("ChkLst_Altro09No", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_Altro09No.MaxLength = 1
			Me.Columns.Add(Me.dcChkLst_Altro09No)

			' Altro10 is the last group. A numbered loop from 1 to 10 reaches every group, while
			' an index of 11 names a column that InitClass never adds, and the string lookup on
			' Columns returns Nothing for it.
			Me.dcChkLst_Altro10Cod = New System.Data.DataColumn("ChkLst_Altro10Cod", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_Altro10Cod.MaxLength = 3
			Me.Columns.Add(Me.dcChkLst_Altro10Cod)

			Me.dcChkLst_Altro10Dex = New System.Data.DataColumn("ChkLst_Altro10Dex", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_Altro10Dex.MaxLength = 100
			Me.Columns.Add(Me.dcChkLst_Altro10Dex)

			Me.dcChkLst_Altro10Yes = New System.Data.DataColumn("ChkLst_Altro10Yes", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_Altro10Yes.MaxLength = 1
			Me.Columns.Add(Me.dcChkLst_Altro10Yes)

			Me.dcChkLst_Altro10No = New System.Data.DataColumn("ChkLst_Altro10No", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_Altro10No.MaxLength = 1
			Me.Columns.Add(Me.dcChkLst_Altro10No)

			' TrasfDaF24Avvenuto and NoTrasfDaF24 are two separate one-character columns. The
			' table allows both to be set at once, so nothing in the layout keeps them as
			' opposites.
			Me.dcTrasfDaF24Avvenuto = New System.Data.DataColumn("TrasfDaF24Avvenuto", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcTrasfDaF24Avvenuto.MaxLength = 1
			Me.Columns.Add(Me.dcTrasfDaF24Avvenuto)

			Me.dcNoTrasfDaF24 = New System.Data.DataColumn("NoTrasfDaF24", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcNoTrasfDaF24.MaxLength = 1
			Me.Columns.Add(Me.dcNoTrasfDaF24)

			' The TRAS_ block holds 13 one-character markers, from TRAS_CONV to TRAS_IMM. Each is
			' set or cleared on bridator own; none is derived from another.
			Me.dcTRAS_CONV = New System.Data.DataColumn("TRAS_CONV", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcTRAS_CONV.MaxLength = 1
			Me.Columns.Add(Me.dcTRAS_CONV)

			Me.dcTRAS_740 = New System.Data.DataColumn("TRAS_740", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcTRAS_740.MaxLength = 1
			Me.Columns.Add(Me.dcTRAS_740)

			Me.dcTRAS_750 = New System.Data.DataColumn("TRAS_750", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcTRAS_750.MaxLength = 1
			Me.Columns.Add(Me.dcTRAS_750)

			Me.dcTRAS_760 = New System.Data.DataColumn("TRAS_760", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcTRAS_760.MaxLength = 1
			Me.Columns.Add(Me.dcTRAS_760)

			' TRAS_F24 shares the F24 suffix with Var_DataF24 and the two TrasfDaF24 flags above,
			' but no expression or constraint links them, so each keeps whatever value was last
			' written to it.
			Me.dcTRAS_F24 = New System.Data.DataColumn("TRAS_F24", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcTRAS_F24.MaxLength = 1
			Me.Columns.Add(Me.dcTRAS_F24)

			Me.dcTRAS_BIL = New System.Data.DataColumn("TRAS_BIL", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcTRAS_BIL.MaxLength = 1
			Me.Columns.Add(Me.dcTRAS_BIL)

			Me.dcTRAS_IVA = New System.Data.DataColumn("TRAS_IVA", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcTRAS_IVA.MaxLength = 1
			Me.Columns.Add(Me.dcTRAS_IVA)

			Me.dcTRAS_IMP = New System.Data.DataColumn("TRAS_IMP", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcTRAS_IMP.MaxLength = 1
			Me.Columns.Add(Me.dcTRAS_IMP)

			Me.dcTRAS_STS = New System.Data.DataColumn("TRAS_STS", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcTRAS_STS.MaxLength = 1
			Me.Columns.Add(Me.dcTRAS_STS)

			Me.dcTRAS_CTB = New System.Data.DataColumn("TRAS_CTB", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcTRAS_CTB.MaxLength = 1
			Me.Columns.Add(Me.dcTRAS_CTB)

			Me.dcTRAS_ANA = New System.Data.DataColumn("TRAS_ANA", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcTRAS_ANA.MaxLength = 1
			Me.Columns.Add(Me.dcTRAS_ANA)

			Me.dcTRAS_IMM = New System.Data.DataColumn("TRAS_IMM", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcTRAS_IMM.MaxLength = 1
			Me.Columns.Add(Me.dcTRAS_IMM)

			' PeriodoUtDal and PeriodoUtAl are 6-character strings. The table does not check that
			' the Dal value comes before the Al value, so any ordering rule must be kept by the
			' code that writes them.
			Me.dcPeriodoUtDal = New System.Data.DataColumn("PeriodoUtDal", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcPeriodoUtDal.MaxLength = 6
			Me.Columns.Add(Me.dcPeriodoUtDal)

			Me.dcPeriodoUtAl = New System.Data.DataColumn("PeriodoUtAl", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcPeriodoUtAl.MaxLength = 6
			Me.Columns.Add(Me.dcPeriodoUtAl)

			Me.dcSoloUnico = New System.Data.DataColumn("SoloUnico", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcSoloUnico.MaxLength = 1
			Me.Columns.Add(Me.dcSoloUnico)

			' The C_Old block does not copy the C_ block one to one. It adds C_OldImpostazioni,
			' C_OldAnagrafica and C_OldIntPass, which have no C_ column, and it has no column for
			' ACE. Bridator order also differs: LeaseBack comes after CompNeg, UtPer comes before
			' AmmAnt, and RivCiv comes before SocNoOp. Match C_ and C_Old columns by name, never
			' by position.
			Me.dcC_OldImpostazioni = New System.Data.DataColumn("C_OldImpostazioni", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcC_OldImpostazioni.MaxLength = 1
			Me.Columns.Add(Me.dcC_OldImpostazioni)

			Me.dcC_OldAnagrafica = New System.Data.DataColumn("C_OldAnagrafica", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcC_OldAnagrafica.MaxLength = 1
			Me.Columns.Add(Me.dcC_OldAnagrafica)

			Me.dcC_OldPlusPatr = New System.Data.DataColumn("C_OldPlusPatr", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcC_OldPlusPatr.MaxLength = 1
			Me.Columns.Add(Me.dcC_OldPlusPatr)

			Me.dcC_OldSoprAtt = New System.Data.DataColumn("C_OldSoprAtt", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcC_OldSoprAtt.MaxLength = 1
			Me.Columns.Add(Me.dcC_OldSoprAtt)

			Me.dcC_OldSpeEs = New System.Data.DataColumn("C_OldSpeEs", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcC_OldSpeEs.MaxLength = 1
			Me.Columns.Add(Me.dcC_OldSpeEs)

			Me.dcC_OldSpeStu = New System.Data.DataColumn("C_OldSpeStu", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcC_OldSpeStu.MaxLength = 1
			Me.Columns.Add(Me.dcC_OldSpeStu)

			Me.dcC_OldManut = New System.Data.DataColumn("C_OldManut", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcC_OldManut.MaxLength = 1
			Me.Columns.Add(Me.dcC_OldManut)

			Me.dcC_OldContrLib = New System.Data.DataColumn("C_OldContrLib", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcC_OldContrLib.MaxLength = 1
			Me.Columns.Add(Me.dcC_OldContrLib)

			Me.dcC_OldCompAmm = New System.Data.DataColumn("C_OldCompAmm", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcC_OldCompAmm.MaxLength = 1
			Me.Columns.Add(Me.dcC_OldCompAmm)

			Me.dcC_OldCompAmmCorr = New System.Data.DataColumn("C_OldCompAmmCorr", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcC_OldCompAmmCorr.MaxLength = 1
			Me.Columns.Add(Me.dcC_OldCompAmmCorr)

			Me.dcC_OldImpNoPag = New System.Data.DataColumn("C_OldImpNoPag", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcC_OldImpNoPag.MaxLength = 1
			Me.Columns.Add(Me.dcC_OldImpNoPag)

			Me.dcC_OldImpCompFut = New System.Data.DataColumn("C_OldImpCompFut", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcC_OldImpCompFut.MaxLength = 1
			Me.Columns.Add(Me.dcC_OldImpCompFut)

			Me.dcC_OldQuiescenza = New System.Data.DataColumn("C_OldQuiescenza", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcC_OldQuiescenza.MaxLength = 1
			Me.Columns.Add(Me.dcC_OldQuiescenza)

			Me.dcC_OldCompNeg = New System.Data.DataColumn("C_OldCompNeg", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcC_OldCompNeg.MaxLength = 1
			Me.Columns.Add(Me.dcC_OldCompNeg)

			Me.dcC_OldLeaseBack = New System.Data.DataColumn("C_OldLeaseBack", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcC_OldLeaseBack.MaxLength = 1
			Me.Columns.Add(Me.dcC_OldLeaseBack)

			Me.dcC_OldRicGen = New System.Data.DataColumn("C_OldRicGen", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcC_OldRicGen.MaxLength = 1
			Me.Columns.Add(Me.dcC_OldRicGen)

			Me.dcC_OldUtPer = New System.Data.DataColumn("C_OldUtPer", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcC_OldUtPer.MaxLength = 1
			Me.Columns.Add(Me.dcC_OldUtPer)

			Me.dcC_OldAmmAnt = New System.Data.DataColumn("C_OldAmmAnt", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcC_OldAmmAnt.MaxLength = 1
			Me.Columns.Add(Me.dcC_OldAmmAnt)

			Me.dcC_OldPerdFis = New System.Data.DataColumn("C_OldPerdFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcC_OldPerdFis.MaxLength = 1
			Me.Columns.Add(Me.dcC_OldPerdFis)

			Me.dcC_OldRivCiv = New System.Data.DataColumn("C_OldRivCiv", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcC_OldRivCiv.MaxLength = 1
			Me.Columns.Add(Me.dcC_OldRivCiv)

			Me.dcC_OldSocNoOp = New System.Data.DataColumn("C_OldSocNoOp", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcC_OldSocNoOp.MaxLength = 1
			Me.Columns.Add(Me.dcC_OldSocNoOp)

			' C_OldIntPass sits between C_OldSocNoOp and C_OldFG. It has no R_ or C_ partner,
			' though its suffix matches the ChkLst_IntPass triplet.
			Me.dcC_OldIntPass = New System.Data.DataColumn("C_OldIntPass", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcC_OldIntPass.MaxLength = 1
			Me.Columns.Add(Me.dcC_OldIntPass)

			Me.dcC_OldFG = New System.Data.DataColumn("C_OldFG", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcC_OldFG.MaxLength = 1
			Me.Columns.Add(Me.dcC_OldFG)

			' After C_OldFG the order departs from the C_ block again: C_OldAltroRS comes before
			' C_OldIrapUni, and C_OldRiepFin, which follows PerdFis in the C_ block, comes last
			' here. With the 23 names it shares with the C_ block (all but ACE) plus three extra,
			' the C_Old run holds 26 columns.
			Me.dcC_OldAltroRS = New System.Data.DataColumn("C_OldAltroRS", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcC_OldAltroRS.MaxLength = 1
			Me.Columns.Add(Me.dcC_OldAltroRS)

			Me.dcC_OldIrapUni = New System.Data.DataColumn("C_OldIrapUni", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcC_OldIrapUni.MaxLength = 1
			Me.Columns.Add(Me.dcC_OldIrapUni)

			Me.dcC_OldRiepFin = New System.Data.DataColumn("C_OldRiepFin", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcC_OldRiepFin.MaxLength = 1
			Me.Columns.Add(Me.dcC_OldRiepFin)

			' NumE_Irap, NumQ_Irap and NumP_Irap are Int16 counters with no default value. A new
			' row holds DBNull in each until one is written, and converting that DBNull to a
			' number fails, so a counter must be given a starting value before it is added to.
			Me.dcNumE_Irap = New System.Data.DataColumn("NumE_Irap", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcNumE_Irap)

			Me.dcNumQ_Irap = New System.Data.DataColumn("NumQ_Irap", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcNumQ_Irap)

			Me.dcNumP_Irap = New System.Data.DataColumn("NumP_Irap", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcNumP_Irap)

			' The Las flags from LasF_Ord to LasSC_IrapIS are one-character strings, not Booleans.
			' Their values are compared as text, and DBNull is a third state, separate from any
			' letter.
			Me.dcLasF_Ord = New System.Data.DataColumn("LasF_Ord", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcLasF_Ord.MaxLength = 1
			Me.Columns.Add(Me.dcLasF_Ord)

			Me.dcLasK_Ord = New System.Data.DataColumn("LasK_Ord", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcLasK_Ord.MaxLength = 1
			Me.Columns.Add(Me.dcLasK_Ord)

			Me.dcLasN_Ord = New System.Data.DataColumn("LasN_Ord", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcLasN_Ord.MaxLength = 1
			Me.Columns.Add(Me.dcLasN_Ord)

			Me.dcLasQ_Ord = New System.Data.DataColumn("LasQ_Ord", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcLasQ_Ord.MaxLength = 1
			Me.Columns.Add(Me.dcLasQ_Ord)

			Me.dcLasS_Ord = New System.Data.DataColumn("LasS_Ord", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcLasS_Ord.MaxLength = 1
			Me.Columns.Add(Me.dcLasS_Ord)

			Me.dcLasEC_Ord = New System.Data.DataColumn("LasEC_Ord", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcLasEC_Ord.MaxLength = 1
			Me.Columns.Add(Me.dcLasEC_Ord)

			Me.dcLasSC_IC = New System.Data.DataColumn("LasSC_IC", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcLasSC_IC.MaxLength = 1
			Me.Columns.Add(Me.dcLasSC_IC)

			Me.dcLasSC_IrapIR = New System.Data.DataColumn("LasSC_IrapIR", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcLasSC_IrapIR.MaxLength = 1
			Me.Columns.Add(Me.dcLasSC_IrapIR)

			Me.dcLasSC_IrapIS = New System.Data.DataColumn("LasSC_IrapIS", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcLasSC_IrapIS.MaxLength = 1
			Me.Columns.Add(Me.dcLasSC_IrapIS)

			' RiepStp and UnicoStp sit between LasSC_IrapIS and LasTR_Ord, so the Las flags are
			' split into two runs of ordinals rather than forming one.
			Me.dcRiepStp = New System.Data.DataColumn("RiepStp", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcRiepStp.MaxLength = 1
			Me.Columns.Add(Me.dcRiepStp)

			Me.dcUnicoStp = New System.Data.DataColumn("UnicoStp", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcUnicoStp.MaxLength = 1
			Me.Columns.Add(Me.dcUnicoStp)

			Me.dcLasTR_Ord = New System.Data.DataColumn("LasTR_Ord", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcLasTR_Ord.MaxLength = 1
			Me.Columns.Add(Me.dcLasTR_Ord)

			' R_Terreni and R_Fabbricati extend the R_ group outside its 24-column run, followed
			' by C_Terreni, C_Fabbricati, C_OldTerreni and C_OldFabbricati. Within these six
			' columns, each R_ column is two ordinals before its C_ namesake, and each C_ column
			' is two ordinals before its C_Old namesake.
			Me.dcR_Terreni = New System.Data.DataColumn("R_Terreni", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcR_Terreni.MaxLength = 1
			Me.Columns.Add(Me.dcR_Terreni)

			Me.dcR_Fabbricati = New System.Data.DataColumn("R_Fabbricati", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcR_Fabbricati.MaxLength = 1
			Me.Columns.Add(Me.dcR_Fabbricati)

			Me.dcC_Terreni = New System.Data.DataColumn("C_Terreni", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcC_Terreni.MaxLength = 1
			Me.Columns.Add(Me.dcC_Terreni)

			Me.dcC_Fabbricati = New System.Data.DataColumn("C_Fabbricati", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcC_Fabbricati.MaxLength = 1
			Me.Columns.Add(Me.dcC_Fabbricati)

			Me.dcC_OldTerreni = New System.Data.DataColumn("C_OldTerreni", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcC_OldTerreni.MaxLength = 1
			Me.Columns.Add(Me.dcC_OldTerreni)

			Me.dcC_OldFabbricati = New System.Data.DataColumn("C_OldFabbricati", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcC_OldFabbricati.MaxLength = 1
			Me.Columns.Add(Me.dcC_OldFabbricati)

			Me.dcChkLst_GetImmoYes = New System.Data.DataColumn("ChkLst_GetImmoYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_GetImmoYes.MaxLength = 1
			Me.Columns.Add(Me.dcChkLst_GetImmoYes)

			Me.dcChkLst_GetImmoNo = New System.Data.DataColumn("ChkLst_GetImmoNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_GetImmoNo.MaxLength = 1
			Me.Columns.Add(Me.dcChkLst_GetImmoNo)

			Me.dcChkLst_GetImmoUnNec = New System.Data.DataColumn("ChkLst_GetImmoUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_GetImmoUnNec.MaxLength = 1
			Me.Columns.Add(Me.dcChkLst_GetImmoUnNec)

			' NumTer and NumFab are Int16 counts stored next to the Terreni and Fabbricati flags.
			' Neither has an expression, so no count is derived from a flag and each must be
			' written on its own.
			Me.dcNumTer = New System.Data.DataColumn("NumTer", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcNumTer)

			Me.dcNumFab = New System.Data.DataColumn("NumFab", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcNumFab)

			Me.dcLasA = New System.Data.DataColumn("LasA", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcLasA.MaxLength = 1
			Me.Columns.Add(Me.dcLasA)

			Me.dcLasB = New System.Data.DataColumn("LasB", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcLasB.MaxLength = 1
			Me.Columns.Add(Me.dcLasB)

			' R_QuaTR to R_QuaRJ are eight one-character flags. The C_Qua run right after lists
			' the same eight names in the same order, so R_QuaRK at ordinal n pairs with C_QuaRK
			' at n + 8. The C_OldQua run added much later also keeps this order.
			Me.dcR_QuaTR = New System.Data.DataColumn("R_QuaTR", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcR_QuaTR.MaxLength = 1
			Me.Columns.Add(Me.dcR_QuaTR)

			Me.dcR_QuaRK = New System.Data.DataColumn("R_QuaRK", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcR_QuaRK.MaxLength = 1
			Me.Columns.Add(Me.dcR_QuaRK)

			Me.dcR_QuaRU = New System.Data.DataColumn("R_QuaRU", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcR_QuaRU.MaxLength = 1
			Me.Columns.Add(Me.dcR_QuaRU)

			Me.dcR_QuaCE = New System.Data.DataColumn("R_QuaCE", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcR_QuaCE.MaxLength = 1
			Me.Columns.Add(Me.dcR_QuaCE)

			Me.dcR_QuaRH = New System.Data.DataColumn("R_QuaRH", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcR_QuaRH.MaxLength = 1
			Me.Columns.Add(Me.dcR_QuaRH)

			Me.dcR_QuaRL = New System.Data.DataColumn("R_QuaRL", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcR_QuaRL.MaxLength = 1
			Me.Columns.Add(Me.dcR_QuaRL)

			Me.dcR_QuaRT = New System.Data.DataColumn("R_QuaRT", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcR_QuaRT.MaxLength = 1
			Me.Columns.Add(Me.dcR_QuaRT)

			Me.dcR_QuaRJ = New System.Data.DataColumn("R_QuaRJ", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcR_QuaRJ.MaxLength = 1
			Me.Columns.Add(Me.dcR_QuaRJ)

			Me.dcC_QuaTR = New System.Data.DataColumn("C_QuaTR", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcC_QuaTR.MaxLength = 1
			Me.Columns.Add(Me.dcC_QuaTR)

			Me.dcC_QuaRK = New System.Data.DataColumn("C_QuaRK", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcC_QuaRK.MaxLength = 1
			Me.Columns.Add(Me.dcC_QuaRK)

			Me.dcC_QuaRU = New System.Data.DataColumn("C_QuaRU", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcC_QuaRU.MaxLength = 1
			Me.Columns.Add(Me.dcC_QuaRU)

			Me.dcC_QuaCE = New System.Data.DataColumn("C_QuaCE", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcC_QuaCE.MaxLength = 1
			Me.Columns.Add(Me.dcC_QuaCE)

			Me.dcC_QuaRH = New System.Data.DataColumn("C_QuaRH", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcC_QuaRH.MaxLength = 1
			Me.Columns.Add(Me.dcC_QuaRH)

			Me.dcC_QuaRL = New System.Data.DataColumn("C_QuaRL", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcC_QuaRL.MaxLength = 1
			Me.Columns.Add(Me.dcC_QuaRL)

			Me.dcC_QuaRT = New System.Data.DataColumn("C_QuaRT", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcC_QuaRT.MaxLength = 1
			Me.Columns.Add(Me.dcC_QuaRT)

			Me.dcC_QuaRJ = New System.Data.DataColumn("C_QuaRJ", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcC_QuaRJ.MaxLength = 1
			Me.Columns.Add(Me.dcC_QuaRJ)

			' These Las flags cover RJ, RU, CE, RH, RL and RT, six of the eight Qua names. There
			' is no LasRK_Ord, and TR has its own LasTR_Ord added earlier. They are listed in a
			' different order from the Qua run, so they cannot be paired with it by position.
			Me.dcLasRJ_Ord = New System.Data.DataColumn("LasRJ_Ord", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcLasRJ_Ord.MaxLength = 1
			Me.Columns.Add(Me.dcLasRJ_Ord)

			Me.dcLasRU_Ord = New System.Data.DataColumn("LasRU_Ord", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcLasRU_Ord.MaxLength = 1
			Me.Columns.Add(Me.dcLasRU_Ord)

			Me.dcLasCE_Ord = New System.Data.DataColumn("LasCE_Ord", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcLasCE_Ord.MaxLength = 1
			Me.Columns.Add(Me.dcLasCE_Ord)

			Me.dcLasRH_Ord = New System.Data.DataColumn("LasRH_Ord", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcLasRH_Ord.MaxLength = 1
			Me.Columns.Add(Me.dcLasRH_Ord)

			Me.dcLasRL_Ord = New System.Data.DataColumn("LasRL_Ord", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcLasRL_Ord.MaxLength = 1
			Me.Columns.Add(Me.dcLasRL_Ord)

			Me.dcLasRT_Ord = New System.Data.DataColumn("LasRT_Ord", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcLasRT_Ord.MaxLength = 1
			Me.Columns.Add(Me.dcLasRT_Ord)

			' NumS_L1, NumS_L2 and NumS_L4 are Int16 counters. The numbered set is 1, 2 and 4, so
			' a loop from 1 to 4 that builds the names would ask for NumS_L3, which InitClass does
			' not add, and Columns("NumS_L3") returns Nothing.
			Me.dcNumS_L1 = New System.Data.DataColumn("NumS_L1", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcNumS_L1)

			Me.dcNumS_L2 = New System.Data.DataColumn("NumS_L2", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcNumS_L2)

			Me.dcNumS_L4 = New System.Data.DataColumn("NumS_L4", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcNumS_L4)

			Me.dcChkLst_PartYes = New System.Data.DataColumn("ChkLst_PartYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_PartYes.MaxLength = 1
			Me.Columns.Add(Me.dcChkLst_PartYes)

			Me.dcChkLst_PartNo = New System.Data.DataColumn("ChkLst_PartNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_PartNo.MaxLength = 1
			Me.Columns.Add(Me.dcChkLst_PartNo)

			Me.dcChkLst_PartUnNec = New System.Data.DataColumn("ChkLst_PartUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_PartUnNec.MaxLength = 1
			Me.Columns.Add(Me.dcChkLst_PartUnNec)

			' StatoMessaggiRedd is an Int16 on bridator own. It sits apart from the StatoMessaggi block
			' further down, so code that walks that block by ordinal does not reach it.
			Me.dcStatoMessaggiRedd = New System.Data.DataColumn("StatoMessaggiRedd", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcStatoMessaggiRedd)

			' The BilChius checklist is followed by bridator own Var_DataBilChius/Var_OraBilChius pair
			' at the usual 8/6 widths. Setting the Yes, No or UnNec flag does not fill that pair.
			Me.dcChkLst_BilChiusYes = New System.Data.DataColumn("ChkLst_BilChiusYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_BilChiusYes.MaxLength = 1
			Me.Columns.Add(Me.dcChkLst_BilChiusYes)

			Me.dcChkLst_BilChiusNo = New System.Data.DataColumn("ChkLst_BilChiusNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_BilChiusNo.MaxLength = 1
			Me.Columns.Add(Me.dcChkLst_BilChiusNo)

			Me.dcChkLst_BilChiusUnNec = New System.Data.DataColumn("ChkLst_BilChiusUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_BilChiusUnNec.MaxLength = 1
			Me.Columns.Add(Me.dcChkLst_BilChiusUnNec)

			Me.dcVar_DataBilChius = New System.Data.DataColumn("Var_DataBilChius", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcVar_DataBilChius.MaxLength = 8
			Me.Columns.Add(Me.dcVar_DataBilChius)

			Me.dcVar_OraBilChius = New System.Data.DataColumn("Var_OraBilChius", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcVar_OraBilChius.MaxLength = 6
			Me.Columns.Add(Me.dcVar_OraBilChius)

			' DatImpCorr, OraImpCorr and SiglaOpImpCorr come after the BilChius checklist and its
			' pair, far from DatCtrl. No fixed ordinal offset reaches this triplet from the Ctrl
			' triplet, even though the widths match.
			Me.dcDatImpCorr = New System.Data.DataColumn("DatImpCorr", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcDatImpCorr.MaxLength = 8
			Me.Columns.Add(Me.dcDatImpCorr)

			Me.dcOraImpCorr = New System.Data.DataColumn("OraImpCorr", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcOraImpCorr.MaxLength = 6
			Me.Columns.Add(Me.dcOraImpCorr)

			Me.dcSiglaOpImpCorr = New System.Data.DataColumn("SiglaOpImpCorr", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcSiglaOpImpCorr.MaxLength = 10
			Me.Columns.Add(Me.dcSiglaOpImpCorr)

			' The C_OldQua run repeats the eight Qua names in the same order as R_Qua and C_Qua,
			' so a loop over those eight names covers all three groups. By position it starts well
			' after C_QuaRJ, with the Las, NumS, Part, Redd, BilChius and ImpCorr columns in
			' between.
			Me.dcC_OldQuaTR = New System.Data.DataColumn("C_OldQuaTR", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcC_OldQuaTR.MaxLength = 1
			Me.Columns.Add(Me.dcC_OldQuaTR)

			Me.dcC_OldQuaRK = New System.Data.DataColumn("C_OldQuaRK", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcC_OldQuaRK.MaxLength = 1
			Me.Columns.Add(Me.dcC_OldQuaRK)

			Me.dcC_OldQuaRU = New System.Data.DataColumn("C_OldQuaRU", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcC_OldQuaRU.MaxLength = 1
			Me.Columns.Add(Me.dcC_OldQuaRU)

			Me.dcC_OldQuaCE = New System.Data.DataColumn("C_OldQuaCE", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcC_OldQuaCE.MaxLength = 1
			Me.Columns.Add(Me.dcC_OldQuaCE)

			Me.dcC_OldQuaRH = New System.Data.DataColumn("C_OldQuaRH", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcC_OldQuaRH.MaxLength = 1
			Me.Columns.Add(Me.dcC_OldQuaRH)

			Me.dcC_OldQuaRL = New System.Data.DataColumn("C_OldQuaRL", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcC_OldQuaRL.MaxLength = 1
			Me.Columns.Add(Me.dcC_OldQuaRL)

			Me.dcC_OldQuaRT = New System.Data.DataColumn("C_OldQuaRT", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcC_OldQuaRT.MaxLength = 1
			Me.Columns.Add(Me.dcC_OldQuaRT)

			Me.dcC_OldQuaRJ = New System.Data.DataColumn("C_OldQuaRJ", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcC_OldQuaRJ.MaxLength = 1
			Me.Columns.Add(Me.dcC_OldQuaRJ)

			' The StatoMessaggi run is 36 Int16 columns, StatoMessaggiIMP through
			' StatoMessaggiACE, added back to back. Their suffixes are short codes whose order
			' does not follow the R_, C_ or C_Old runs, so no fixed offset links a StatoMessaggi
			' column to any flag column.
			Me.dcStatoMessaggiIMP = New System.Data.DataColumn("StatoMessaggiIMP", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcStatoMessaggiIMP)

			Me.dcStatoMessaggiANA = New System.Data.DataColumn("StatoMessaggiANA", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcStatoMessaggiANA)

			Me.dcStatoMessaggiTER = New System.Data.DataColumn("StatoMessaggiTER", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcStatoMessaggiTER)

			Me.dcStatoMessaggiFAB = New System.Data.DataColumn("StatoMessaggiFAB", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcStatoMessaggiFAB)

			Me.dcStatoMessaggiFG = New System.Data.DataColumn("StatoMessaggiFG", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcStatoMessaggiFG)

			Me.dcStatoMessaggiPLU = New System.Data.DataColumn("StatoMessaggiPLU", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcStatoMessaggiPLU)

			Me.dcStatoMessaggiSOP = New System.Data.DataColumn("StatoMessaggiSOP", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcStatoMessaggiSOP)

			Me.dcStatoMessaggiSPE = New System.Data.DataColumn("StatoMessaggiSPE", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcStatoMessaggiSPE)

			Me.dcStatoMessaggiSPP = New System.Data.DataColumn("StatoMessaggiSPP", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcStatoMessaggiSPP)

			Me.dcStatoMessaggiSPS = New System.Data.DataColumn("StatoMessaggiSPS", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcStatoMessaggiSPS)

			Me.dcStatoMessaggiMAN = New System.Data.DataColumn("StatoMessaggiMAN", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcStatoMessaggiMAN)

			Me.dcStatoMessaggiCON = New System.Data.DataColumn("StatoMessaggiCON", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcStatoMessaggiCON)

			Me.dcStatoMessaggiLEA = New System.Data.DataColumn("StatoMessaggiLEA", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcStatoMessaggiLEA)

			Me.dcStatoMessaggiCA = New System.Data.DataColumn("StatoMessaggiCA", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcStatoMessaggiCA)

			Me.dcStatoMessaggiCAC = New System.Data.DataColumn("StatoMessaggiCAC", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcStatoMessaggiCAC)

			Me.dcStatoMessaggiINP = New System.Data.DataColumn("StatoMessaggiINP", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcStatoMessaggiINP)

			Me.dcStatoMessaggiICF = New System.Data.DataColumn("StatoMessaggiICF", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcStatoMessaggiICF)

			Me.dcStatoMessaggiQUI = New System.Data.DataColumn("StatoMessaggiQUI", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcStatoMessaggiQUI)

			Me.dcStatoMessaggiCN = New System.Data.DataColumn("StatoMessaggiCN", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcStatoMessaggiCN)

			Me.dcStatoMessaggiGEN = New System.Data.DataColumn("StatoMessaggiGEN", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcStatoMessaggiGEN)

			Me.dcStatoMessaggiUTP = New System.Data.DataColumn("StatoMessaggiUTP", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcStatoMessaggiUTP)

			Me.dcStatoMessaggiPER = New System.Data.DataColumn("StatoMessaggiPER", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcStatoMessaggiPER)

			Me.dcStatoMessaggiSOC = New System.Data.DataColumn("StatoMessaggiSOC", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcStatoMessaggiSOC)

			Me.dcStatoMessaggiRS = New System.Data.DataColumn("StatoMessaggiRS", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcStatoMessaggiRS)

			Me.dcStatoMessaggiRIE = New System.Data.DataColumn("StatoMessaggiRIE", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcStatoMessaggiRIE)

			Me.dcStatoMessaggiRIV = New System.Data.DataColumn("StatoMessaggiRIV", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcStatoMessaggiRIV)

			Me.dcStatoMessaggiCE = New System.Data.DataColumn("StatoMessaggiCE", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcStatoMessaggiCE)

			Me.dcStatoMessaggiRL = New System.Data.DataColumn("StatoMessaggiRL", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcStatoMessaggiRL)

			Me.dcStatoMessaggiIRA = New System.Data.DataColumn("StatoMessaggiIRA", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcStatoMessaggiIRA)

			Me.dcStatoMessaggiRK = New System.Data.DataColumn("StatoMessaggiRK", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcStatoMessaggiRK)

			Me.dcStatoMessaggiRJ = New System.Data.DataColumn("StatoMessaggiRJ", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcStatoMessaggiRJ)

			Me.dcStatoMessaggiTR = New System.Data.DataColumn("StatoMessaggiTR", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcStatoMessaggiTR)

			Me.dcStatoMessaggiRU = New System.Data.DataColumn("StatoMessaggiRU", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcStatoMessaggiRU)

			Me.dcStatoMessaggiRH = New System.Data.DataColumn("StatoMessaggiRH", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcStatoMessaggiRH)

			Me.dcStatoMessaggiRT = New System.Data.DataColumn("StatoMessaggiRT", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcStatoMessaggiRT)

			' StatoMessaggiACE closes the run. Because StatoMessaggiRedd was added much earlier,
			' counting StatoMessaggi columns from IMP to ACE by ordinal gives 36, while a search
			' by name prefix finds 37.
			Me.dcStatoMessaggiACE = New System.Data.DataColumn("StatoMessaggiACE", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcStatoMessaggiACE)

			' DatVarImpCaFi and OraVarImpCaFi come before their ChkLst_ImpCaFi triplet, the
			' reverse of the Conv, Anag and Tra triplets, where the triplet comes first. Code that
			' expects the pair directly after its triplet would look in the wrong place here.
			Me.dcDatVarImpCaFi = New System.Data.DataColumn("DatVarImpCaFi", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcDatVarImpCaFi.MaxLength = 8
			Me.Columns.Add(Me.dcDatVarImpCaFi)

			Me.dcOraVarImpCaFi = New System.Data.DataColumn("OraVarImpCaFi", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcOraVarImpCaFi.MaxLength = 6
			Me.Columns.Add(Me.dcOraVarImpCaFi)

			Me.dcChkLst_ImpCaFiYes = New System.Data.DataColumn("ChkLst_ImpCaFiYes", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_ImpCaFiYes.MaxLength = 1
			Me.Columns.Add(Me.dcChkLst_ImpCaFiYes)

			Me.dcChkLst_ImpCaFiNo = New System.Data.DataColumn("ChkLst_ImpCaFiNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_ImpCaFiNo.MaxLength = 1
			Me.Columns.Add(Me.dcChkLst_ImpCaFiNo)

			Me.dcChkLst_ImpCaFiUnNec = New System.Data.DataColumn("ChkLst_ImpCaFiUnNec", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChkLst_ImpCaFiUnNec.MaxLength = 1
			Me.Columns.Add(Me.dcChkLst_ImpCaFiUnNec)

			' ImpCasFiscEseguito is a separate one-character flag placed after the ImpCaFi
			' checklist. Changing a checklist member does not update it, and writing it does not
			' touch the checklist.
			Me.dcImpCasFiscEseguito = New System.Data.DataColumn("ImpCasFiscEseguito", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcImpCasFiscEseguito.MaxLength = 1
			Me.Columns.Add(Me.dcImpCasFiscEseguito)

			Me.dcDichDaRedditi = New System.Data.DataColumn("DichDaRedditi", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcDichDaRedditi.MaxLength = 1
			Me.Columns.Add(Me.dcDichDaRedditi)

			' ConsideraVersato and TipoBilancio are Int16 rather than one-character strings, so
			' they hold numbers and are compared numerically. A value outside the Int16 range, or
			' one that cannot be turned into a number, is rejected on assignment.
			Me.dcConsideraVersato = New System.Data.DataColumn("ConsideraVersato", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcConsideraVersato)

			Me.dcTipoBilancio = New System.Data.DataColumn("TipoBilancio", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcTipoBilancio)

			' Sys_NumArc, at most 5 characters, is the third key column. The primary key set at
			' the end forbids DBNull in it, so a row added with Sys_NumArc still DBNull is
			' refused, even though AllowDBNull is never set to False on this column here.
			Me.dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcSys_NumArc.MaxLength = 5
			Me.Columns.Add(Me.dcSys_NumArc)

			' Sys_Identity is filled by the table itself: with seed 1 and step 1, the first three
			' rows added to an empty table receive 1, 2 and 3. AllowDBNull = False asks nothing
			' extra of callers, because a value is supplied when each new row is created. It is
			' not part of the unique constraint, so the key still rests on the three string
			' columns.
			Me.dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			Me.dcSys_Identity.AllowDBNull = False
			Me.dcSys_Identity.AutoIncrement = True
			Me.dcSys_Identity.AutoIncrementSeed = 1
			Me.dcSys_Identity.AutoIncrementStep = 1
			Me.Columns.Add(Me.dcSys_Identity)

			' Sys_NumDic has AllowDBNull = False but no auto-increment and no default value. Every
			' row must therefore receive a Sys_NumDic before it is added to the table; adding a
			' row that still holds DBNull raises NoNullAllowedException.
			Me.dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			Me.dcSys_NumDic.AllowDBNull = False
			Me.Columns.Add(Me.dcSys_NumDic)
			' The constraint is built last because all three of its columns must already be in
			' Columns. Passing True marks it as the primary key, so adding it also sets PrimaryKey
			' to ChiavePadre, ChiaveCustom and Sys_NumArc and forbids DBNull in them. A second row
			' with the same three values, such as "000001", "001" and "00001", fails with a
			' ConstraintException, while changing any one of them lets the row in.
			Me.Constraints.Add(New System.Data.UniqueConstraint("UqcIMP_088", New System.Data.DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcSys_NumArc}, True))

		End Sub

#End Region

	End Class

End Class
