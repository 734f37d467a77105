' Defines the schema of one strongly typed table nested in the ds760_125 dataset. InitClass builds
' it in a single pass. It creates each DataColumn with its .NET type, gives string columns a
' MaxLength, and tags four key columns with a "PK" extended property. It then adds the
' auto-increment Sys_Identity and the required Sys_NumDic, and closes with a five-column
' primary-key UniqueConstraint. The Column properties hand out the same DataColumn objects
' InitClass stored, so they return columns of this table only after InitClass has run on the
' instance. Option Strict Off lets the file rely on implicit narrowing conversions and late
' binding.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_125
	Inherits DataSetBase

#Region "Classe DataTable"
	'''<summary>
	'''Represents the strongly named DataTable class.
	'''</summary>
	Partial Public Class _760_125DataTable
		Inherits DataTableBase
		Implements IEnumerable

#Region "Costruttore"
		''' <summary>
		''' Builds the table schema: every column with bridator type and length limit, then the key
		''' constraint. Columns get their ordinals in the order they are added here, so
		''' inserting a column in the middle shifts the ordinal of every later column. The
		''' constraint has to stay after the columns it lists, because a UniqueConstraint can
		''' only be added for columns that already belong to this table.
		''' </summary>
		Private Sub InitClass()

			' Every column passes Nothing as its expression, so values are stored rather than
			' computed. Every column also uses MappingType.Element, so it is written as a child
			' element when the dataset is serialized to XML. A string longer than MaxLength is
			' rejected with an ArgumentException when assigned: FLAG accepts "A" but not "AB".
			Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcFLAG.MaxLength = 1
			' Columns.Add throws DuplicateNameException for a name already in the table, so
			' InitClass can run only once per instance; a second call would fail at this first
			' Add.
			Me.Columns.Add(Me.dcFLAG)

			' DatVar allows 6 characters, while DatVarAna and DatVarCar below allow 8. Likewise
			' OraVar allows 4, against 6 for OraVarAna and OraVarCar. Copying an 8-character
			' DatVarAna value into DatVar is therefore rejected on length.
			Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcDatVar.MaxLength = 6
			Me.Columns.Add(Me.dcDatVar)

			Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcOraVar.MaxLength = 4
			Me.Columns.Add(Me.dcOraVar)

			Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcFlagEdit.MaxLength = 1
			Me.Columns.Add(Me.dcFlagEdit)

			' The "PK" extended property is plain metadata stored in the column's
			' ExtendedProperties collection, and ADO.NET does not enforce it, so it matters only
			' where code reads that key. ExtendedProperties is a Hashtable, so adding "PK" a
			' second time to the same column throws ArgumentException.
			Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChiavePadreDic.MaxLength = 4
			Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
			Me.Columns.Add(Me.dcChiavePadreDic)

			Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChiavePadreCustom.MaxLength = 3
			Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
			Me.Columns.Add(Me.dcChiavePadreCustom)

			Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChiaveCustom.MaxLength = 3
			Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
			Me.Columns.Add(Me.dcChiaveCustom)

			' KeyCodFis carries the "PK" tag like the three columns above, yet it is not one of
			' the columns of Uqc760_125 at the end of InitClass. Rows with equal ChiavePadreDic,
			' ChiavePadreCustom, ChiaveCustom and KeyCodFis are therefore still accepted when
			' their Sys_NumArc or Sys_Identity differ.
			Me.dcKeyCodFis = New DataColumn("KeyCodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcKeyCodFis.MaxLength = 16
			Me.dcKeyCodFis.ExtendedProperties.Add("PK", True)
			Me.Columns.Add(Me.dcKeyCodFis)

			' Calcolo is an Int16, so its values must lie between -32768 and 32767. A number such
			' as 40000 cannot be stored and is rejected when assigned, not truncated.
			Me.dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcCalcolo)

			Me.dcCodAna = New DataColumn("CodAna", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcCodAna.MaxLength = 12
			Me.Columns.Add(Me.dcCodAna)

			Me.dcDatVarAna = New DataColumn("DatVarAna", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcDatVarAna.MaxLength = 8
			Me.Columns.Add(Me.dcDatVarAna)

			Me.dcOraVarAna = New DataColumn("OraVarAna", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcOraVarAna.MaxLength = 6
			Me.Columns.Add(Me.dcOraVarAna)

			Me.dcDatVarCar = New DataColumn("DatVarCar", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcDatVarCar.MaxLength = 8
			Me.Columns.Add(Me.dcDatVarCar)

			Me.dcOraVarCar = New DataColumn("OraVarCar", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcOraVarCar.MaxLength = 6
			Me.Columns.Add(Me.dcOraVarCar)

			' CodFis has the same 16-character limit as KeyCodFis, so a value copied between them
			' never fails on length. CodFis has no "PK" tag, and nothing here keeps the two values
			' equal.
			Me.dcCodFis = New DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcCodFis.MaxLength = 16
			Me.Columns.Add(Me.dcCodFis)

			Me.dcDenCogn = New DataColumn("DenCogn", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcDenCogn.MaxLength = 40
			Me.Columns.Add(Me.dcDenCogn)

			Me.dcNome = New DataColumn("Nome", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcNome.MaxLength = 20
			Me.Columns.Add(Me.dcNome)

			Me.dcSocFid = New DataColumn("SocFid", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcSocFid.MaxLength = 1
			Me.Columns.Add(Me.dcSocFid)

			' DatNas is a String of at most 8 characters, not a DateTime, so the table performs no
			' date validation. Any text up to that length is accepted.
			Me.dcDatNas = New DataColumn("DatNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcDatNas.MaxLength = 8
			Me.Columns.Add(Me.dcDatNas)

			Me.dcSesso = New DataColumn("Sesso", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcSesso.MaxLength = 1
			Me.Columns.Add(Me.dcSesso)

			Me.dcCodComNas = New DataColumn("CodComNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcCodComNas.MaxLength = 4
			Me.Columns.Add(Me.dcCodComNas)

			Me.dcComNas = New DataColumn("ComNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcComNas.MaxLength = 28
			Me.Columns.Add(Me.dcComNas)

			Me.dcProNas = New DataColumn("ProNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcProNas.MaxLength = 2
			Me.Columns.Add(Me.dcProNas)

			Me.dcPref = New DataColumn("Pref", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcPref.MaxLength = 4
			Me.Columns.Add(Me.dcPref)

			Me.dcTel = New DataColumn("Tel", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcTel.MaxLength = 10
			Me.Columns.Add(Me.dcTel)

			' The Res columns repeat the limits of the Nas columns: 4 characters for the code
			' column, 28 for the name column and 2 for the next one. A value that fits one group
			' therefore fits the other.
			Me.dcCodComRes = New DataColumn("CodComRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcCodComRes.MaxLength = 4
			Me.Columns.Add(Me.dcCodComRes)

			Me.dcComRes = New DataColumn("ComRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcComRes.MaxLength = 28
			Me.Columns.Add(Me.dcComRes)

			Me.dcProRes = New DataColumn("ProRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcProRes.MaxLength = 2
			Me.Columns.Add(Me.dcProRes)

			' Keeping CapRes as a String preserves leading zeros. "00100" stays five characters,
			' where an integer column would store 100; a sixth character is rejected by MaxLength
			' 5.
			Me.dcCapRes = New DataColumn("CapRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcCapRes.MaxLength = 5
			Me.Columns.Add(Me.dcCapRes)

			Me.dcIndRes = New DataColumn("IndRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcIndRes.MaxLength = 30
			Me.Columns.Add(Me.dcIndRes)

			' PartUtili and PartPerd are the only Decimal columns, so they are the only ones in
			' the table that keep fractional values. Every other numeric column is Int16, Int32 or
			' Int64.
			Me.dcPartUtili = New DataColumn("PartUtili", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcPartUtili)

			Me.dcPartPerd = New DataColumn("PartPerd", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcPartPerd)

			Me.dcPerdIll = New DataColumn("PerdIll", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcPerdIll.MaxLength = 1
			Me.Columns.Add(Me.dcPerdIll)

			Me.dcPerdNoCompIll = New DataColumn("PerdNoCompIll", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcPerdNoCompIll.MaxLength = 1
			Me.Columns.Add(Me.dcPerdNoCompIll)

			' The amount columns from here on are Int64 with no MaxLength, since MaxLength only
			' constrains string columns. Their default value is DBNull, so a new row reads as
			' DBNull in each of them until a value is assigned, not as zero.
			Me.dcS_PatrNetto = New DataColumn("S_PatrNetto", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcS_PatrNetto)

			Me.dcS_Perdita = New DataColumn("S_Perdita", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcS_Perdita)

			Me.dcS_ReddMin = New DataColumn("S_ReddMin", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcS_ReddMin)

			Me.dcS_ReddImp = New DataColumn("S_ReddImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcS_ReddImp)

			Me.dcS_EccSoci = New DataColumn("S_EccSoci", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcS_EccSoci)

			Me.dcS_RitAcc = New DataColumn("S_RitAcc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcS_RitAcc)

			Me.dcS_RedEst = New DataColumn("S_RedEst", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcS_RedEst)

			Me.dcS_ImpPagEst = New DataColumn("S_ImpPagEst", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcS_ImpPagEst)

			Me.dcS_AccVers = New DataColumn("S_AccVers", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcS_AccVers)

			Me.dcS_AccCed = New DataColumn("S_AccCed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcS_AccCed)

			Me.dcS_CreImpFondi = New DataColumn("S_CreImpFondi", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcS_CreImpFondi)

			Me.dcS_CreImpImpEst = New DataColumn("S_CreImpImpEst", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcS_CreImpImpEst)

			Me.dcS_AltCreImp = New DataColumn("S_AltCreImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcS_AltCreImp)

			Me.dcS_RedCFC_S = New DataColumn("S_RedCFC_S", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcS_RedCFC_S)

			Me.dcS_SalFinCFC_S = New DataColumn("S_SalFinCFC_S", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcS_SalFinCFC_S)

			Me.dcS_ImpPagEst_S = New DataColumn("S_ImpPagEst_S", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcS_ImpPagEst_S)

			Me.dcS_ImpEstPrec_S = New DataColumn("S_ImpEstPrec_S", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcS_ImpEstPrec_S)

			Me.dcS_UtDistr_S = New DataColumn("S_UtDistr_S", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcS_UtDistr_S)

			Me.dcS_ImpUtDistr_S = New DataColumn("S_ImpUtDistr_S", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcS_ImpUtDistr_S)

			Me.dcS_OnDetr = New DataColumn("S_OnDetr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcS_OnDetr)

			Me.dcS_RispEne = New DataColumn("S_RispEne", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcS_RispEne)

			Me.dcS_ZoneSis = New DataColumn("S_ZoneSis", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcS_ZoneSis)

			Me.dcS_Noleggio = New DataColumn("S_Noleggio", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcS_Noleggio)

			Me.dcS_CredImpRU = New DataColumn("S_CredImpRU", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcS_CredImpRU)

			Me.dcS_ImpAnt = New DataColumn("S_ImpAnt", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcS_ImpAnt)

			Me.dcS_ImpDiff = New DataColumn("S_ImpDiff", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcS_ImpDiff)

			Me.dcS_ReddRid = New DataColumn("S_ReddRid", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcS_ReddRid)

			Me.dcS_PerdRid = New DataColumn("S_PerdRid", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcS_PerdRid)

			Me.dcS_Aiuto = New DataColumn("S_Aiuto", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcS_Aiuto)

			' The Q_ block mirrors most S_ names but not in the same order or count. Q_PerdNoComp
			' has no S_ counterpart, and PerdRidPatr and Disall sit between Q_CredImpRU and
			' Q_ImpAnt. A Q_ column's ordinal is therefore not a fixed offset from its S_ partner.
			Me.dcQ_PatrNetto = New DataColumn("Q_PatrNetto", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcQ_PatrNetto)

			Me.dcQ_Perdita = New DataColumn("Q_Perdita", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcQ_Perdita)

			Me.dcQ_ReddMin = New DataColumn("Q_ReddMin", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcQ_ReddMin)

			Me.dcQ_PerdNoComp = New DataColumn("Q_PerdNoComp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcQ_PerdNoComp)

			Me.dcQ_ReddImp = New DataColumn("Q_ReddImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcQ_ReddImp)

			Me.dcQ_EccSoci = New DataColumn("Q_EccSoci", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcQ_EccSoci)

			Me.dcQ_RitAcc = New DataColumn("Q_RitAcc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcQ_RitAcc)

			Me.dcQ_RedEst = New DataColumn("Q_RedEst", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcQ_RedEst)

			Me.dcQ_ImpPagEst = New DataColumn("Q_ImpPagEst", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcQ_ImpPagEst)

			Me.dcQ_AccVers = New DataColumn("Q_AccVers", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcQ_AccVers)

			Me.dcQ_AccCed = New DataColumn("Q_AccCed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcQ_AccCed)

			Me.dcQ_CreImpFondi = New DataColumn("Q_CreImpFondi", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcQ_CreImpFondi)

			Me.dcQ_CreImpImpEst = New DataColumn("Q_CreImpImpEst", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcQ_CreImpImpEst)

			Me.dcQ_AltCreImp = New DataColumn("Q_AltCreImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcQ_AltCreImp)

			Me.dcQ_RedCFC_S = New DataColumn("Q_RedCFC_S", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcQ_RedCFC_S)

			Me.dcQ_SalFinCFC_S = New DataColumn("Q_SalFinCFC_S", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcQ_SalFinCFC_S)

			Me.dcQ_ImpPagEst_S = New DataColumn("Q_ImpPagEst_S", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcQ_ImpPagEst_S)

			Me.dcQ_ImpEstPrec_S = New DataColumn("Q_ImpEstPrec_S", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcQ_ImpEstPrec_S)

			Me.dcQ_UtDistr_S = New DataColumn("Q_UtDistr_S", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcQ_UtDistr_S)

			Me.dcQ_ImpUtDistr_S = New DataColumn("Q_ImpUtDistr_S", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcQ_ImpUtDistr_S)

			Me.dcQ_OnDetr = New DataColumn("Q_OnDetr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcQ_OnDetr)

			Me.dcQ_RispEne = New DataColumn("Q_RispEne", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcQ_RispEne)

			Me.dcQ_ZoneSis = New DataColumn("Q_ZoneSis", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcQ_ZoneSis)

			Me.dcQ_Noleggio = New DataColumn("Q_Noleggio", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcQ_Noleggio)

			Me.dcQ_CredImpRU = New DataColumn("Q_CredImpRU", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcQ_CredImpRU)

			' PerdRidPatr and Disall have neither prefix, yet they are Int64 like the Q_ columns
			' around them and take part in the same Q_ ordinal sequence.
			Me.dcPerdRidPatr = New DataColumn("PerdRidPatr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcPerdRidPatr)

			Me.dcDisall = New DataColumn("Disall", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcDisall)

			Me.dcQ_ImpAnt = New DataColumn("Q_ImpAnt", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcQ_ImpAnt)

			Me.dcQ_ImpDiff = New DataColumn("Q_ImpDiff", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcQ_ImpDiff)

			Me.dcQ_ReddRid = New DataColumn("Q_ReddRid", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcQ_ReddRid)

			Me.dcQ_PerdRid = New DataColumn("Q_PerdRid", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcQ_PerdRid)

			' PerdAcc and Q_PerdNoCompAcc, like Q_PerdNoComp, have no S_ column, so code that
			' walks S_ and Q_ names in pairs has to handle these separately.
			Me.dcPerdAcc = New DataColumn("PerdAcc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcPerdAcc)

			Me.dcQ_PerdNoCompAcc = New DataColumn("Q_PerdNoCompAcc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcQ_PerdNoCompAcc)

			Me.dcQ_Aiuto = New DataColumn("Q_Aiuto", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcQ_Aiuto)

			' CategIVS, PassCreditiRU and CreaFro740 are Int16 like Calcolo, with the same -32768
			' to 32767 range. They hold numbers, not one-character strings like FLAG or SocFid.
			Me.dcCategIVS = New DataColumn("CategIVS", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcCategIVS)

			Me.dcS_AltCreAbr = New DataColumn("S_AltCreAbr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcS_AltCreAbr)

			Me.dcQ_AltCreAbr = New DataColumn("Q_AltCreAbr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcQ_AltCreAbr)


			Me.dcPassCreditiRU = New DataColumn("PassCreditiRU", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcPassCreditiRU)

			Me.dcCreaFro740 = New DataColumn("CreaFro740", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcCreaFro740)

			' S_AceUtil and S_AceUtilRid are both added before Q_AceUtil and Q_AceUtilRid rather
			' than alternating with them.
			Me.dcS_AceUtil = New DataColumn("S_AceUtil", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcS_AceUtil)

			Me.dcS_AceUtilRid = New DataColumn("S_AceUtilRid", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcS_AceUtilRid)

			Me.dcQ_AceUtil = New DataColumn("Q_AceUtil", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcQ_AceUtil)

			Me.dcQ_AceUtilRid = New DataColumn("Q_AceUtilRid", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcQ_AceUtilRid)

			' From S_AiutoRid through Q_ElimBarr the columns alternate in adjacent S_/Q_ pairs, so
			' within that range each Q_ column's ordinal is exactly one more than its S_
			' partner's.
			Me.dcS_AiutoRid = New DataColumn("S_AiutoRid", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcS_AiutoRid)

			Me.dcQ_AiutoRid = New DataColumn("Q_AiutoRid", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcQ_AiutoRid)

			Me.dcS_NoleggioRid = New DataColumn("S_NoleggioRid", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcS_NoleggioRid)

			Me.dcQ_NoleggioRid = New DataColumn("Q_NoleggioRid", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcQ_NoleggioRid)

			Me.dcS_PlusDet = New DataColumn("S_PlusDet", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcS_PlusDet)

			Me.dcQ_PlusDet = New DataColumn("Q_PlusDet", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcQ_PlusDet)

			Me.dcS_StartUp = New DataColumn("S_StartUp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcS_StartUp)

			Me.dcQ_StartUp = New DataColumn("Q_StartUp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcQ_StartUp)

			Me.dcS_StartUpRes = New DataColumn("S_StartUpRes", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcS_StartUpRes)

			Me.dcQ_StartUpRes = New DataColumn("Q_StartUpRes", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcQ_StartUpRes)

			Me.dcS_StartUpVocSoc = New DataColumn("S_StartUpVocSoc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcS_StartUpVocSoc)

			Me.dcQ_StartUpVocSoc = New DataColumn("Q_StartUpVocSoc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcQ_StartUpVocSoc)

			Me.dcS_ErogPartiti = New DataColumn("S_ErogPartiti", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcS_ErogPartiti)

			Me.dcQ_ErogPartiti = New DataColumn("Q_ErogPartiti", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcQ_ErogPartiti)

			Me.dcS_CreRivAtti = New DataColumn("S_CreRivAtti", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcS_CreRivAtti)

			Me.dcQ_CreRivAtti = New DataColumn("Q_CreRivAtti", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcQ_CreRivAtti)

			Me.dcS_StartUpRid = New DataColumn("S_StartUpRid", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcS_StartUpRid)

			Me.dcQ_StartUpRid = New DataColumn("Q_StartUpRid", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcQ_StartUpRid)

			Me.dcS_StartUpResRid = New DataColumn("S_StartUpResRid", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcS_StartUpResRid)

			Me.dcQ_StartUpResRid = New DataColumn("Q_StartUpResRid", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcQ_StartUpResRid)

			Me.dcS_PlusDetRid = New DataColumn("S_PlusDetRid", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcS_PlusDetRid)

			Me.dcQ_PlusDetRid = New DataColumn("Q_PlusDetRid", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcQ_PlusDetRid)

			Me.dcS_ReddZFU = New DataColumn("S_ReddZFU", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcS_ReddZFU)

			Me.dcQ_ReddZFU = New DataColumn("Q_ReddZFU", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcQ_ReddZFU)

			Me.dcS_VeicEle = New DataColumn("S_VeicEle", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcS_VeicEle)

			Me.dcQ_VeicEle = New DataColumn("Q_VeicEle", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcQ_VeicEle)

			Me.dcS_CampioneIta = New DataColumn("S_CampioneIta", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcS_CampioneIta)

			Me.dcQ_CampioneIta = New DataColumn("Q_CampioneIta", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcQ_CampioneIta)

			Me.dcS_ZES = New DataColumn("S_ZES", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcS_ZES)

			Me.dcQ_ZES = New DataColumn("Q_ZES", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcQ_ZES)

			Me.dcS_RecImpSos = New DataColumn("S_RecImpSos", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcS_RecImpSos)

			Me.dcQ_RecImpSos = New DataColumn("Q_RecImpSos", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcQ_RecImpSos)

			Me.dcS_ElimBarr = New DataColumn("S_ElimBarr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcS_ElimBarr)

			Me.dcQ_ElimBarr = New DataColumn("Q_ElimBarr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcQ_ElimBarr)

			' RagSoc has the same 40-character limit as DenCogn, so a value that fits one fits the
			' other.
			Me.dcRagSoc = New DataColumn("RagSoc", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcRagSoc.MaxLength = 40
			Me.Columns.Add(Me.dcRagSoc)

			' Sys_NumArc is one of the five columns of Uqc760_125. For duplicate detection, its
			' value together with the other four decides whether two rows count as the same key.
			Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcSys_NumArc.MaxLength = 3
			Me.Columns.Add(Me.dcSys_NumArc)

			' Seed 1 and step 1 give the first row created by the table the value 1, the next 2,
			' and so on. AllowDBNull False causes no failure for new rows, because the generated
			' value is filled in when the row is created. The generated value also keeps the
			' five-column key unique when the other four key columns repeat across rows.
			Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			Me.dcSys_Identity.AllowDBNull = False
			Me.dcSys_Identity.AutoIncrement = True
			Me.dcSys_Identity.AutoIncrementSeed = 1
			Me.dcSys_Identity.AutoIncrementStep = 1
			Me.Columns.Add(Me.dcSys_Identity)

			' Sys_NumDic is required but gets neither a default nor an auto-increment value. A row
			' added without setting it fails with NoNullAllowedException.
			Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			Me.dcSys_NumDic.AllowDBNull = False
			Me.Columns.Add(Me.dcSys_NumDic)

			' S_RecACEInn and Q_RecACEInn sit after the Sys_ columns rather than beside the other
			' S_/Q_ pairs. A positional loop over amount columns that stops at the first Sys_
			' column misses them.
			Me.dcS_RecACEInn = New DataColumn("S_RecACEInn", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcS_RecACEInn)

			Me.dcQ_RecACEInn = New DataColumn("Q_RecACEInn", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcQ_RecACEInn)

			' Telefono allows 14 characters, whereas Tel allows 10 and Pref 4. These are separate
			' columns, and nothing here keeps them in step.
			Me.dcTelefono = New DataColumn("Telefono", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcTelefono.MaxLength = 14
			Me.Columns.Add(Me.dcTelefono)

			' The final True makes Uqc760_125 the table's primary key, so Rows.Find takes the five
			' values in this order. For example, with ChiavePadreDic, ChiavePadreCustom,
			' ChiaveCustom and Sys_NumArc equal, two rows conflict only if Sys_Identity is also
			' equal. The conflicting row is refused with ConstraintException while constraints are
			' enforced.
			Me.Constraints.Add(New UniqueConstraint("Uqc760_125", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, True))

		End Sub
#End Region

#Region "Columns"
		''' <summary>
		''' Each accessor returns the DataColumn field that InitClass creates. Passing it to a
		''' row indexer avoids looking up the column by bridator name string.
		''' </summary>
		Public ReadOnly Property FLAGColumn() As DataColumn
			Get
				' This is the very object InitClass added, so Columns("FLAG") returns the same
				' instance, and either one can index a row.
				Return Me.dcFLAG
			End Get
		End Property

		Public ReadOnly Property DatVarColumn() As DataColumn
			Get
				Return Me.dcDatVar
			End Get
		End Property

		Public ReadOnly Property OraVarColumn() As DataColumn
			Get
				Return Me.dcOraVar
			End Get
		End Property

		Public ReadOnly Property FlagEditColumn() As DataColumn
			Get
				Return Me.dcFlagEdit
			End Get
		End Property

		''' <summary>
		''' ChiavePadreDicColumn, ChiavePadreCustomColumn and ChiaveCustomColumn expose the first
		''' three columns of Uqc760_125, matching the first three values Rows.Find expects.
		''' </summary>
		Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
			Get
				Return Me.dcChiavePadreDic
			End Get
		End Property

		Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
			Get
				Return Me.dcChiavePadreCustom
			End Get
		End Property

		Public ReadOnly Property ChiaveCustomColumn() As DataColumn
			Get
				Return Me.dcChiaveCustom
			End Get
		End Property

		''' <summary>
		''' KeyCodFisColumn returns the 16-character key-tagged column. The tag travels with the
		''' returned object in its ExtendedProperties.
		''' </summary>
		Public ReadOnly Property KeyCodFisColumn() As DataColumn
			Get
				Return Me.dcKeyCodFis
			End Get
		End Property

		Public ReadOnly Property CalcoloColumn() As DataColumn
			Get
				' row(CalcoloColumn) yields a boxed Short, or DBNull.Value while unset, so callers
				' must test for DBNull before converting the value.
				Return Me.dcCalcolo
			End Get
		End Property

#End Region
	End Class
#End Region

End Class
