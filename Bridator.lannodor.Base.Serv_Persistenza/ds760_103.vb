' Builds the column schema of the nested _760_103DataTable inside the ds760_103 DataSet. InitClass
' creates each DataColumn, stores it in its dc-prefixed field, sets its type and, for text
' columns, a MaxLength, then appends it to Columns in one fixed sequence. Three text columns carry
' a "PK" extended property, and the last two Int32 columns reject DBNull, one of them numbering
' rows by itself. A closing UniqueConstraint, marked as primary key, spans ChiavePadre,
' ChiaveCustom, ChiaveMov and Sys_NumArc. It is built last because every column it names must
' already belong to this table.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System
Imports System.Data

Partial Public Class ds760_103
    Inherits DataSetBase

    Partial Public Class _760_103DataTable
        Inherits DataTableBase
        Implements IEnumerable

#Region "Costructor"
		
		''' <summary>
		''' Must run at most once per table instance, because a second call reaches Columns.Add with
		''' the name "FLAG" already present and throws DuplicateNameException. Each block passes
		''' Nothing as the expression, so no column is computed from others. Each also passes
		''' MappingType.Element, so WriteXml writes a non-null cell as a child element named after
		''' its column and leaves out cells holding DBNull. Apart from the key and trailing Sys_
		''' columns, every column keeps the default AllowDBNull of True, so a fresh row starts with
		''' DBNull in them.
		''' </summary>
		Private Sub InitClass()

			'
			' _760_103DataTable
			'
			dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, MappingType.Element)
			' Columns are added in a fixed order, and each column's ordinal is bridator position in
			' that order. Moving, adding or removing a column shifts the index of every column
			' after it, which matters to anything that reads fields by index.
			dcFLAG.MaxLength = 1
			' Once Add returns, this DataColumn object belongs to this table. Adding the same
			' object to another table throws ArgumentException, so each table needs its own column
			' instances.
			Me.Columns.Add(dcFLAG)

			'
			' _760_103DataTable
			'
			dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, MappingType.Element)
			' MaxLength applies only to String columns and is checked when a value is assigned.
			' Putting "ABCDEFG" (7 characters) into DatVar throws ArgumentException, while
			' "ABCDEF" fits. Shorter text is stored as given, with no padding.
			dcDatVar.MaxLength = 6
			Me.Columns.Add(dcDatVar)

			'
			' _760_103DataTable
			'
			dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, MappingType.Element)
			' OraVar is text of up to 4 characters. Nothing here checks bridator content.
			dcOraVar.MaxLength = 4
			Me.Columns.Add(dcOraVar)

			'
			' _760_103DataTable
			'
			dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, MappingType.Element)
			' With MaxLength 1 the column accepts a single character or DBNull, so two-character
			' text such as "YN" is rejected on assignment.
			dcFlagEdit.MaxLength = 1
			Me.Columns.Add(dcFlagEdit)

			'
			' _760_103DataTable
			'
			dcChiavePadre = New DataColumn("ChiavePadre", GetType(String), Nothing, MappingType.Element)
			dcChiavePadre.MaxLength = 4
			' The "PK" entry is only an item in the column's ExtendedProperties collection and
			' changes no DataColumn behaviour by itself; the table-level key comes from the
			' UniqueConstraint added at the end of InitClass. Adding "PK" a second time to the
			' same column throws ArgumentException, because that collection already holds the key.
			dcChiavePadre.ExtendedProperties.Add("PK", true)
			' The closing constraint is created with isPrimaryKey True, so ChiavePadre joins the
			' table's PrimaryKey and its AllowDBNull turns False at that point. A row added with
			' ChiavePadre still DBNull then throws NoNullAllowedException.
			Me.Columns.Add(dcChiavePadre)

			'
			' _760_103DataTable
			'
			dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, MappingType.Element)
			' The unique constraint compares string keys without regard to case unless
			' CaseSensitive is turned on for this table or bridator DataSet. With the default, "ab" and
			' "AB" in ChiaveCustom collide when the other three key values match, and adding the
			' second row throws ConstraintException.
			dcChiaveCustom.MaxLength = 3
			dcChiaveCustom.ExtendedProperties.Add("PK", true)
			' ChiaveCustom is the second of the four key columns. With MaxLength 3, a key part
			' such as "ABCD" cannot be stored at all, so it fails on assignment before any
			' uniqueness check runs.
			Me.Columns.Add(dcChiaveCustom)

			'
			' _760_103DataTable
			'
			dcChiaveMov = New DataColumn("ChiaveMov", GetType(String), Nothing, MappingType.Element)
			dcChiaveMov.MaxLength = 4
			dcChiaveMov.ExtendedProperties.Add("PK", true)
			' The key is the three Chiave columns plus Sys_NumArc, so rows may share all three
			' Chiave values as long as Sys_NumArc differs. For example, ("A1","B","C1","001") and
			' ("A1","B","C1","002") both fit, while a second ("A1","B","C1","001") is refused with
			' ConstraintException.
			Me.Columns.Add(dcChiaveMov)

			'
			' _760_103DataTable
			'
			dcForzaQuadro = New DataColumn("ForzaQuadro", GetType(String), Nothing, MappingType.Element)
			dcForzaQuadro.MaxLength = 1
			Me.Columns.Add(dcForzaQuadro)

			'
			' _760_103DataTable
			'
			dcCalcolo = New DataColumn("Calcolo", GetType(Int16), Nothing, MappingType.Element)
			' Int16 columns hold -32768 to 32767. The row indexer takes Object, so any value
			' compiles, and the column converts it on assignment: "12" is stored as 12, while
			' 40000 or "x" throws ArgumentException.
			Me.Columns.Add(dcCalcolo)

			'
			' _760_103DataTable
			'
			dcDenom1 = New DataColumn("Denom1", GetType(String), Nothing, MappingType.Element)
			' MaxLength counts the characters of the .NET string, not bytes, so Denom1 takes 50
			' characters whether or not they are accented.
			dcDenom1.MaxLength = 50
			Me.Columns.Add(dcDenom1)

			'
			' _760_103DataTable
			'
			dcFisEst = New DataColumn("FisEst", GetType(String), Nothing, MappingType.Element)
			dcFisEst.MaxLength = 20
			Me.Columns.Add(dcFisEst)

			'
			' _760_103DataTable
			'
			dcDatTerm = New DataColumn("DatTerm", GetType(String), Nothing, MappingType.Element)
			' DatTerm is text of up to 8 characters, not a DateTime, so the table neither parses
			' nor validates its content, and sorting or filtering on it compares strings.
			dcDatTerm.MaxLength = 8
			Me.Columns.Add(dcDatTerm)

			'
			' _760_103DataTable
			'
			dcCodComLeg = New DataColumn("CodComLeg", GetType(String), Nothing, MappingType.Element)
			dcCodComLeg.MaxLength = 4
			Me.Columns.Add(dcCodComLeg)

			'
			' _760_103DataTable
			'
			dcComLeg = New DataColumn("ComLeg", GetType(String), Nothing, MappingType.Element)
			dcComLeg.MaxLength = 28
			Me.Columns.Add(dcComLeg)

			'
			' _760_103DataTable
			'
			dcProLeg = New DataColumn("ProLeg", GetType(String), Nothing, MappingType.Element)
			dcProLeg.MaxLength = 2
			Me.Columns.Add(dcProLeg)

			'
			' _760_103DataTable
			'
			dcCapLeg = New DataColumn("CapLeg", GetType(String), Nothing, MappingType.Element)
			dcCapLeg.MaxLength = 5
			Me.Columns.Add(dcCapLeg)

			'
			' _760_103DataTable
			'
			dcIndLeg = New DataColumn("IndLeg", GetType(String), Nothing, MappingType.Element)
			dcIndLeg.MaxLength = 60
			Me.Columns.Add(dcIndLeg)

			'
			' _760_103DataTable
			'
			dcCodEstLeg = New DataColumn("CodEstLeg", GetType(String), Nothing, MappingType.Element)
			' CodComLeg through CodEstLeg form six text columns with widths 4, 28, 2, 5, 60 and 3.
			' The same widths recur in the same order for CodComSta through CodEstSta further
			' down. Changing a width in one block leaves the other unchanged, since nothing here
			' links them.
			dcCodEstLeg.MaxLength = 3
			Me.Columns.Add(dcCodEstLeg)

			'
			' _760_103DataTable
			'
			dcMonitoraggio = New DataColumn("Monitoraggio", GetType(String), Nothing, MappingType.Element)
			dcMonitoraggio.MaxLength = 1
			Me.Columns.Add(dcMonitoraggio)

			'
			' _760_103DataTable
			'
			dcArt167Quater = New DataColumn("Art167Quater", GetType(Int16), Nothing, MappingType.Element)
			' Art167Quater is Int16 while the adjacent Art167Ter is one-character text, so values
			' moving between them need conversion. A number put into Art167Ter is turned into its
			' string form, so 2 fits the length of 1 but 10 becomes "10" and is rejected.
			Me.Columns.Add(dcArt167Quater)

			'
			' _760_103DataTable
			'
			dcArt167Ter = New DataColumn("Art167Ter", GetType(String), Nothing, MappingType.Element)
			dcArt167Ter.MaxLength = 1
			Me.Columns.Add(dcArt167Ter)

			'
			' _760_103DataTable
			'
			dcOICR = New DataColumn("OICR", GetType(String), Nothing, MappingType.Element)
			dcOICR.MaxLength = 1
			Me.Columns.Add(dcOICR)

			'
			' _760_103DataTable
			'
			dcCFC = New DataColumn("CFC", GetType(String), Nothing, MappingType.Element)
			dcCFC.MaxLength = 2
			Me.Columns.Add(dcCFC)

			'
			' _760_103DataTable
			'
			dcCodComSta = New DataColumn("CodComSta", GetType(String), Nothing, MappingType.Element)
			dcCodComSta.MaxLength = 4
			Me.Columns.Add(dcCodComSta)

			'
			' _760_103DataTable
			'
			dcComSta = New DataColumn("ComSta", GetType(String), Nothing, MappingType.Element)
			dcComSta.MaxLength = 28
			Me.Columns.Add(dcComSta)

			'
			' _760_103DataTable
			'
			dcProSta = New DataColumn("ProSta", GetType(String), Nothing, MappingType.Element)
			dcProSta.MaxLength = 2
			Me.Columns.Add(dcProSta)

			'
			' _760_103DataTable
			'
			dcCapSta = New DataColumn("CapSta", GetType(String), Nothing, MappingType.Element)
			dcCapSta.MaxLength = 5
			Me.Columns.Add(dcCapSta)

			'
			' _760_103DataTable
			'
			dcIndSta = New DataColumn("IndSta", GetType(String), Nothing, MappingType.Element)
			dcIndSta.MaxLength = 60
			Me.Columns.Add(dcIndSta)

			'
			' _760_103DataTable
			'
			dcCodEstSta = New DataColumn("CodEstSta", GetType(String), Nothing, MappingType.Element)
			dcCodEstSta.MaxLength = 3
			Me.Columns.Add(dcCodEstSta)

			'
			' _760_103DataTable
			'
			dcTipCont = New DataColumn("TipCont", GetType(Int16), Nothing, MappingType.Element)
			' TipCont, ContInd and NumProgr are Int16 with no default, so they hold DBNull until
			' set. Casting DBNull.Value to Int16 throws InvalidCastException, so readers have to
			' test for null first.
			Me.Columns.Add(dcTipCont)

			'
			' _760_103DataTable
			'
			dcContInd = New DataColumn("ContInd", GetType(Int16), Nothing, MappingType.Element)
			Me.Columns.Add(dcContInd)

			'
			' _760_103DataTable
			'
			dcCodFisCont = New DataColumn("CodFisCont", GetType(String), Nothing, MappingType.Element)
			' CodFisCont here and CodFisBranch below both allow 16 characters, and the table
			' checks only that length, not the format of the text.
			dcCodFisCont.MaxLength = 16
			Me.Columns.Add(dcCodFisCont)

			'
			' _760_103DataTable
			'
			dcNumProgr = New DataColumn("NumProgr", GetType(Int16), Nothing, MappingType.Element)
			Me.Columns.Add(dcNumProgr)

			'
			' _760_103DataTable
			'
			dcCodFisBranch = New DataColumn("CodFisBranch", GetType(String), Nothing, MappingType.Element)
			dcCodFisBranch.MaxLength = 16
			Me.Columns.Add(dcCodFisBranch)

			'
			' _760_103DataTable
			'
			dcFC2 = New DataColumn("FC2", GetType(Int64), Nothing, MappingType.Element)
			' FC2 opens a long run of Int64 columns, each holding whole numbers and defaulting to
			' DBNull. A fractional value assigned to one is converted to a whole number rather
			' than kept as is.
			Me.Columns.Add(dcFC2)

			'
			' _760_103DataTable
			'
			dcFC3 = New DataColumn("FC3", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcFC3)

			'
			' _760_103DataTable
			'
			dcFC4 = New DataColumn("FC4", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcFC4)

			'
			' _760_103DataTable
			'
			dcFC5 = New DataColumn("FC5", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcFC5)

			'
			' _760_103DataTable
			'
			dcFC6Diversi = New DataColumn("FC6Diversi", GetType(Int64), Nothing, MappingType.Element)
			' FC6Diversi, FC6c1 and FC6c2 are separate stored columns, and no expression links a
			' total to its parts. The same holds for the FC12, FC14, FC16 and FC24 groups, so any
			' sum across them is left to the code that fills the row.
			Me.Columns.Add(dcFC6Diversi)

			'
			' _760_103DataTable
			'
			dcFC6c1 = New DataColumn("FC6c1", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcFC6c1)

			'
			' _760_103DataTable
			'
			dcFC6c2 = New DataColumn("FC6c2", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcFC6c2)

			'
			' _760_103DataTable
			'
			dcFC7 = New DataColumn("FC7", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcFC7)

			'
			' _760_103DataTable
			'
			dcFC8 = New DataColumn("FC8", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcFC8)

			'
			' _760_103DataTable
			'
			dcFC9 = New DataColumn("FC9", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcFC9)

			'
			' _760_103DataTable
			'
			dcFC10Neg = New DataColumn("FC10Neg", GetType(Int64), Nothing, MappingType.Element)
			' FC10Neg and FC10 are both plain Int64, and nothing in the schema restricts the sign
			' of a value in either column.
			Me.Columns.Add(dcFC10Neg)

			'
			' _760_103DataTable
			'
			dcFC10 = New DataColumn("FC10", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcFC10)

			'
			' _760_103DataTable
			'
			dcFC11 = New DataColumn("FC11", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcFC11)

			'
			' _760_103DataTable
			'
			dcFC12AltriAmm = New DataColumn("FC12AltriAmm", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcFC12AltriAmm)

			'
			' _760_103DataTable
			'
			dcFC12c1 = New DataColumn("FC12c1", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcFC12c1)

			'
			' _760_103DataTable
			'
			dcFC12c2 = New DataColumn("FC12c2", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcFC12c2)

			'
			' _760_103DataTable
			'
			dcFC12c3 = New DataColumn("FC12c3", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcFC12c3)

			'
			' _760_103DataTable
			'
			dcFC13 = New DataColumn("FC13", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcFC13)

			'
			' _760_103DataTable
			'
			dcFC14AltreSva = New DataColumn("FC14AltreSva", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcFC14AltreSva)

			'
			' _760_103DataTable
			'
			dcFC14Art105 = New DataColumn("FC14Art105", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcFC14Art105)

			'
			' _760_103DataTable
			'
			dcFC14Art106 = New DataColumn("FC14Art106", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcFC14Art106)

			'
			' _760_103DataTable
			'
			dcFC14 = New DataColumn("FC14", GetType(Int64), Nothing, MappingType.Element)
			' FC14 is stored, not computed, so it holds whatever was assigned, independent of
			' FC14AltreSva, FC14Art105 and FC14Art106 before it.
			Me.Columns.Add(dcFC14)

			'
			' _760_103DataTable
			'
			dcFC15DiCui = New DataColumn("FC15DiCui", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcFC15DiCui)

			'
			' _760_103DataTable
			'
			dcFC15 = New DataColumn("FC15", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcFC15)

			'
			' _760_103DataTable
			'
			dcFC16AltreSp = New DataColumn("FC16AltreSp", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcFC16AltreSp)

			'
			' _760_103DataTable
			'
			dcFC16c1 = New DataColumn("FC16c1", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcFC16c1)

			'
			' _760_103DataTable
			'
			dcFC16c2 = New DataColumn("FC16c2", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcFC16c2)

			'
			' _760_103DataTable
			'
			dcFC16 = New DataColumn("FC16", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcFC16)

			'
			' _760_103DataTable
			'
			dcFC17 = New DataColumn("FC17", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcFC17)

			'
			' _760_103DataTable
			'
			dcFC18 = New DataColumn("FC18", GetType(Int64), Nothing, MappingType.Element)
			' FC18 is the last column before the first VarAumCod/VarAumVal pair. Inserting a
			' column here would shift all 54 pair columns that follow.
			Me.Columns.Add(dcFC18)

			'
			' _760_103DataTable
			'
			dcVarAumCod01 = New DataColumn("VarAumCod01", GetType(String), Nothing, MappingType.Element)
			' Increase adjustments are stored as 27 code/value pairs, each code added just before
			' bridator value. The two-digit suffix is part of the column name, so the first pair is
			' VarAumCod01, never VarAumCod1.
			dcVarAumCod01.MaxLength = 2
			Me.Columns.Add(dcVarAumCod01)

			'
			' _760_103DataTable
			'
			dcVarAumVal01 = New DataColumn("VarAumVal01", GetType(Int64), Nothing, MappingType.Element)
			' The table does not tie a value to bridator code. A row may hold a code with DBNull here,
			' or a value with no code, and nothing rejects it.
			Me.Columns.Add(dcVarAumVal01)

			'
			' _760_103DataTable
			'
			dcVarAumCod02 = New DataColumn("VarAumCod02", GetType(String), Nothing, MappingType.Element)
			' Every code column in the pairs has MaxLength 2, so "7" and "07" are both accepted
			' and stay distinct values, since the table neither pads nor normalises them.
			dcVarAumCod02.MaxLength = 2
			Me.Columns.Add(dcVarAumCod02)

			'
			' _760_103DataTable
			'
			dcVarAumVal02 = New DataColumn("VarAumVal02", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcVarAumVal02)

			'
			' _760_103DataTable
			'
			dcVarAumCod03 = New DataColumn("VarAumCod03", GetType(String), Nothing, MappingType.Element)
			dcVarAumCod03.MaxLength = 2
			Me.Columns.Add(dcVarAumCod03)

			'
			' _760_103DataTable
			'
			dcVarAumVal03 = New DataColumn("VarAumVal03", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcVarAumVal03)

			'
			' _760_103DataTable
			'
			dcVarAumCod04 = New DataColumn("VarAumCod04", GetType(String), Nothing, MappingType.Element)
			dcVarAumCod04.MaxLength = 2
			Me.Columns.Add(dcVarAumCod04)

			'
			' _760_103DataTable
			'
			dcVarAumVal04 = New DataColumn("VarAumVal04", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcVarAumVal04)

			'
			' _760_103DataTable
			'
			dcVarAumCod05 = New DataColumn("VarAumCod05", GetType(String), Nothing, MappingType.Element)
			dcVarAumCod05.MaxLength = 2
			Me.Columns.Add(dcVarAumCod05)

			'
			' _760_103DataTable
			'
			dcVarAumVal05 = New DataColumn("VarAumVal05", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcVarAumVal05)

			'
			' _760_103DataTable
			'
			dcVarAumCod06 = New DataColumn("VarAumCod06", GetType(String), Nothing, MappingType.Element)
			dcVarAumCod06.MaxLength = 2
			Me.Columns.Add(dcVarAumCod06)

			'
			' _760_103DataTable
			'
			dcVarAumVal06 = New DataColumn("VarAumVal06", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcVarAumVal06)

			'
			' _760_103DataTable
			'
			dcVarAumCod07 = New DataColumn("VarAumCod07", GetType(String), Nothing, MappingType.Element)
			dcVarAumCod07.MaxLength = 2
			Me.Columns.Add(dcVarAumCod07)

			'
			' _760_103DataTable
			'
			dcVarAumVal07 = New DataColumn("VarAumVal07", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcVarAumVal07)

			'
			' _760_103DataTable
			'
			dcVarAumCod08 = New DataColumn("VarAumCod08", GetType(String), Nothing, MappingType.Element)
			dcVarAumCod08.MaxLength = 2
			Me.Columns.Add(dcVarAumCod08)

			'
			' _760_103DataTable
			'
			dcVarAumVal08 = New DataColumn("VarAumVal08", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcVarAumVal08)

			'
			' _760_103DataTable
			'
			dcVarAumCod09 = New DataColumn("VarAumCod09", GetType(String), Nothing, MappingType.Element)
			dcVarAumCod09.MaxLength = 2
			Me.Columns.Add(dcVarAumCod09)

			'
			' _760_103DataTable
			'
			dcVarAumVal09 = New DataColumn("VarAumVal09", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcVarAumVal09)

			'
			' _760_103DataTable
			'
			dcVarAumCod10 = New DataColumn("VarAumCod10", GetType(String), Nothing, MappingType.Element)
			dcVarAumCod10.MaxLength = 2
			Me.Columns.Add(dcVarAumCod10)

			'
			' _760_103DataTable
			'
			dcVarAumVal10 = New DataColumn("VarAumVal10", GetType(Int64), Nothing, MappingType.Element)
			' Pair 10 is where the suffix stops needing a leading zero. Building names with
			' n.ToString("00") matches every pair from 01 to 27. Lookup by a name that does not
			' exist behaves differently by route: Columns("VarAumVal1") returns Nothing, while
			' row("VarAumVal1") throws ArgumentException.
			Me.Columns.Add(dcVarAumVal10)

			'
			' _760_103DataTable
			'
			dcVarAumCod11 = New DataColumn("VarAumCod11", GetType(String), Nothing, MappingType.Element)
			dcVarAumCod11.MaxLength = 2
			Me.Columns.Add(dcVarAumCod11)

			'
			' _760_103DataTable
			'
			dcVarAumVal11 = New DataColumn("VarAumVal11", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcVarAumVal11)

			'
			' _760_103DataTable
			'
			dcVarAumCod12 = New DataColumn("VarAumCod12", GetType(String), Nothing, MappingType.Element)
			dcVarAumCod12.MaxLength = 2
			Me.Columns.Add(dcVarAumCod12)

			'
			' _760_103DataTable
			'
			dcVarAumVal12 = New DataColumn("VarAumVal12", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcVarAumVal12)

			'
			' _760_103DataTable
			'
			dcVarAumCod13 = New DataColumn("VarAumCod13", GetType(String), Nothing, MappingType.Element)
			dcVarAumCod13.MaxLength = 2
			Me.Columns.Add(dcVarAumCod13)

			'
			' _760_103DataTable
			'
			dcVarAumVal13 = New DataColumn("VarAumVal13", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcVarAumVal13)

			'
			' _760_103DataTable
			'
			dcVarAumCod14 = New DataColumn("VarAumCod14", GetType(String), Nothing, MappingType.Element)
			dcVarAumCod14.MaxLength = 2
			Me.Columns.Add(dcVarAumCod14)

			'
			' _760_103DataTable
			'
			dcVarAumVal14 = New DataColumn("VarAumVal14", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcVarAumVal14)

			'
			' _760_103DataTable
			'
			dcVarAumCod15 = New DataColumn("VarAumCod15", GetType(String), Nothing, MappingType.Element)
			dcVarAumCod15.MaxLength = 2
			Me.Columns.Add(dcVarAumCod15)

			'
			' _760_103DataTable
			'
			dcVarAumVal15 = New DataColumn("VarAumVal15", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcVarAumVal15)

			'
			' _760_103DataTable
			'
			dcVarAumCod16 = New DataColumn("VarAumCod16", GetType(String), Nothing, MappingType.Element)
			dcVarAumCod16.MaxLength = 2
			Me.Columns.Add(dcVarAumCod16)

			'
			' _760_103DataTable
			'
			dcVarAumVal16 = New DataColumn("VarAumVal16", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcVarAumVal16)

			'
			' _760_103DataTable
			'
			dcVarAumCod17 = New DataColumn("VarAumCod17", GetType(String), Nothing, MappingType.Element)
			dcVarAumCod17.MaxLength = 2
			Me.Columns.Add(dcVarAumCod17)

			'
			' _760_103DataTable
			'
			dcVarAumVal17 = New DataColumn("VarAumVal17", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcVarAumVal17)

			'
			' _760_103DataTable
			'
			dcVarAumCod18 = New DataColumn("VarAumCod18", GetType(String), Nothing, MappingType.Element)
			dcVarAumCod18.MaxLength = 2
			Me.Columns.Add(dcVarAumCod18)

			'
			' _760_103DataTable
			'
			dcVarAumVal18 = New DataColumn("VarAumVal18", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcVarAumVal18)

			'
			' _760_103DataTable
			'
			dcVarAumCod19 = New DataColumn("VarAumCod19", GetType(String), Nothing, MappingType.Element)
			dcVarAumCod19.MaxLength = 2
			Me.Columns.Add(dcVarAumCod19)

			'
			' _760_103DataTable
			'
			dcVarAumVal19 = New DataColumn("VarAumVal19", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcVarAumVal19)

			'
			' _760_103DataTable
			'
			dcVarAumCod20 = New DataColumn("VarAumCod20", GetType(String), Nothing, MappingType.Element)
			dcVarAumCod20.MaxLength = 2
			Me.Columns.Add(dcVarAumCod20)

			'
			' _760_103DataTable
			'
			dcVarAumVal20 = New DataColumn("VarAumVal20", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcVarAumVal20)

			'
			' _760_103DataTable
			'
			dcVarAumCod21 = New DataColumn("VarAumCod21", GetType(String), Nothing, MappingType.Element)
			dcVarAumCod21.MaxLength = 2
			Me.Columns.Add(dcVarAumCod21)

			'
			' _760_103DataTable
			'
			dcVarAumVal21 = New DataColumn("VarAumVal21", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcVarAumVal21)

			'
			' _760_103DataTable
			'
			dcVarAumCod22 = New DataColumn("VarAumCod22", GetType(String), Nothing, MappingType.Element)
			dcVarAumCod22.MaxLength = 2
			Me.Columns.Add(dcVarAumCod22)

			'
			' _760_103DataTable
			'
			dcVarAumVal22 = New DataColumn("VarAumVal22", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcVarAumVal22)

			'
			' _760_103DataTable
			'
			dcVarAumCod23 = New DataColumn("VarAumCod23", GetType(String), Nothing, MappingType.Element)
			dcVarAumCod23.MaxLength = 2
			Me.Columns.Add(dcVarAumCod23)

			'
			' _760_103DataTable
			'
			dcVarAumVal23 = New DataColumn("VarAumVal23", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcVarAumVal23)

			'
			' _760_103DataTable
			'
			dcVarAumCod24 = New DataColumn("VarAumCod24", GetType(String), Nothing, MappingType.Element)
			dcVarAumCod24.MaxLength = 2
			Me.Columns.Add(dcVarAumCod24)

			'
			' _760_103DataTable
			'
			dcVarAumVal24 = New DataColumn("VarAumVal24", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcVarAumVal24)

			'
			' _760_103DataTable
			'
			dcVarAumCod25 = New DataColumn("VarAumCod25", GetType(String), Nothing, MappingType.Element)
			dcVarAumCod25.MaxLength = 2
			Me.Columns.Add(dcVarAumCod25)

			'
			' _760_103DataTable
			'
			dcVarAumVal25 = New DataColumn("VarAumVal25", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcVarAumVal25)

			'
			' _760_103DataTable
			'
			dcVarAumCod26 = New DataColumn("VarAumCod26", GetType(String), Nothing, MappingType.Element)
			dcVarAumCod26.MaxLength = 2
			Me.Columns.Add(dcVarAumCod26)

			'
			' _760_103DataTable
			'
			dcVarAumVal26 = New DataColumn("VarAumVal26", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcVarAumVal26)

			'
			' _760_103DataTable
			'
			dcVarAumCod27 = New DataColumn("VarAumCod27", GetType(String), Nothing, MappingType.Element)
			dcVarAumCod27.MaxLength = 2
			Me.Columns.Add(dcVarAumCod27)

			'
			' _760_103DataTable
			'
			dcVarAumVal27 = New DataColumn("VarAumVal27", GetType(Int64), Nothing, MappingType.Element)
			' If FLAG sits at ordinal 0, VarAumCod01 is at 64 and VarAumVal27 at 117. Pair n then
			' occupies 62 + 2n for its code and 63 + 2n for its value; n = 10 gives 82 and 83.
			Me.Columns.Add(dcVarAumVal27)

			'
			' _760_103DataTable
			'
			dcFC20 = New DataColumn("FC20", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcFC20)

			'
			' _760_103DataTable
			'
			dcFC21 = New DataColumn("FC21", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcFC21)

			'
			' _760_103DataTable
			'
			dcFC22 = New DataColumn("FC22", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcFC22)

			'
			' _760_103DataTable
			'
			dcFC23 = New DataColumn("FC23", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcFC23)

			'
			' _760_103DataTable
			'
			dcFC24AltreSp = New DataColumn("FC24AltreSp", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcFC24AltreSp)

			'
			' _760_103DataTable
			'
			dcFC24c1 = New DataColumn("FC24c1", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcFC24c1)

			'
			' _760_103DataTable
			'
			dcFC24c2 = New DataColumn("FC24c2", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcFC24c2)

			'
			' _760_103DataTable
			'
			dcFC24 = New DataColumn("FC24", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcFC24)

			'
			' _760_103DataTable
			'
			dcFC25 = New DataColumn("FC25", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcFC25)

			'
			' _760_103DataTable
			'
			dcFC26c1 = New DataColumn("FC26c1", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcFC26c1)

			'
			' _760_103DataTable
			'
			dcFC26 = New DataColumn("FC26", GetType(Int64), Nothing, MappingType.Element)
			' The c-suffix numbering restarts at 1 for each FC number: FC26 has one part column
			' (FC26c1), while FC27 has two (FC27c1, FC27c2).
			Me.Columns.Add(dcFC26)

			'
			' _760_103DataTable
			'
			dcFC27c1 = New DataColumn("FC27c1", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcFC27c1)

			'
			' _760_103DataTable
			'
			dcFC27c2 = New DataColumn("FC27c2", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcFC27c2)

			'
			' _760_103DataTable
			'
			dcFC27 = New DataColumn("FC27", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcFC27)

			'
			' _760_103DataTable
			'
			dcFC28 = New DataColumn("FC28", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcFC28)

			'
			' _760_103DataTable
			'
			dcFC29 = New DataColumn("FC29", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcFC29)

			'
			' _760_103DataTable
			'
			dcVarDimCod01 = New DataColumn("VarDimCod01", GetType(String), Nothing, MappingType.Element)
			dcVarDimCod01.MaxLength = 2
			Me.Columns.Add(dcVarDimCod01)

			'
			' _760_103DataTable
			'
			dcVarDimVal01 = New DataColumn("VarDimVal01", GetType(Int64), Nothing, MappingType.Element)
			' The VarDim pairs repeat the VarAum layout exactly: 27 code columns of MaxLength 2
			' alternate with 27 Int64 values under the same two-digit suffixes. Code written for
			' one block can therefore reach the other by changing only the name prefix.
			Me.Columns.Add(dcVarDimVal01)

			'
			' _760_103DataTable
			'
			dcVarDimCod02 = New DataColumn("VarDimCod02", GetType(String), Nothing, MappingType.Element)
			dcVarDimCod02.MaxLength = 2
			Me.Columns.Add(dcVarDimCod02)

			'
			' _760_103DataTable
			'
			dcVarDimVal02 = New DataColumn("VarDimVal02", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcVarDimVal02)

			'
			' _760_103DataTable
			'
			dcVarDimCod03 = New DataColumn("VarDimCod03", GetType(String), Nothing, MappingType.Element)
			dcVarDimCod03.MaxLength = 2
			Me.Columns.Add(dcVarDimCod03)

			'
			' _760_103DataTable
			'
			dcVarDimVal03 = New DataColumn("VarDimVal03", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcVarDimVal03)

			'
			' _760_103DataTable
			'
			dcVarDimCod04 = New DataColumn("VarDimCod04", GetType(String), Nothing, MappingType.Element)
			dcVarDimCod04.MaxLength = 2
			Me.Columns.Add(dcVarDimCod04)

			'
			' _760_103DataTable
			'
			dcVarDimVal04 = New DataColumn("VarDimVal04", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcVarDimVal04)

			'
			' _760_103DataTable
			'
			dcVarDimCod05 = New DataColumn("VarDimCod05", GetType(String), Nothing, MappingType.Element)
			dcVarDimCod05.MaxLength = 2
			Me.Columns.Add(dcVarDimCod05)

			'
			' _760_103DataTable
			'
			dcVarDimVal05 = New DataColumn("VarDimVal05", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcVarDimVal05)

			'
			' _760_103DataTable
			'
			dcVarDimCod06 = New DataColumn("VarDimCod06", GetType(String), Nothing, MappingType.Element)
			dcVarDimCod06.MaxLength = 2
			Me.Columns.Add(dcVarDimCod06)

			'
			' _760_103DataTable
			'
			dcVarDimVal06 = New DataColumn("VarDimVal06", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcVarDimVal06)

			'
			' _760_103DataTable
			'
			dcVarDimCod07 = New DataColumn("VarDimCod07", GetType(String), Nothing, MappingType.Element)
			dcVarDimCod07.MaxLength = 2
			Me.Columns.Add(dcVarDimCod07)

			'
			' _760_103DataTable
			'
			dcVarDimVal07 = New DataColumn("VarDimVal07", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcVarDimVal07)

			'
			' _760_103DataTable
			'
			dcVarDimCod08 = New DataColumn("VarDimCod08", GetType(String), Nothing, MappingType.Element)
			dcVarDimCod08.MaxLength = 2
			Me.Columns.Add(dcVarDimCod08)

			'
			' _760_103DataTable
			'
			dcVarDimVal08 = New DataColumn("VarDimVal08", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcVarDimVal08)

			'
			' _760_103DataTable
			'
			dcVarDimCod09 = New DataColumn("VarDimCod09", GetType(String), Nothing, MappingType.Element)
			dcVarDimCod09.MaxLength = 2
			Me.Columns.Add(dcVarDimCod09)

			'
			' _760_103DataTable
			'
			dcVarDimVal09 = New DataColumn("VarDimVal09", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcVarDimVal09)

			'
			' _760_103DataTable
			'
			dcVarDimCod10 = New DataColumn("VarDimCod10", GetType(String), Nothing, MappingType.Element)
			dcVarDimCod10.MaxLength = 2
			Me.Columns.Add(dcVarDimCod10)

			'
			' _760_103DataTable
			'
			dcVarDimVal10 = New DataColumn("VarDimVal10", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcVarDimVal10)

			'
			' _760_103DataTable
			'
			dcVarDimCod11 = New DataColumn("VarDimCod11", GetType(String), Nothing, MappingType.Element)
			dcVarDimCod11.MaxLength = 2
			Me.Columns.Add(dcVarDimCod11)

			'
			' _760_103DataTable
			'
			dcVarDimVal11 = New DataColumn("VarDimVal11", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcVarDimVal11)

			'
			' _760_103DataTable
			'
			dcVarDimCod12 = New DataColumn("VarDimCod12", GetType(String), Nothing, MappingType.Element)
			dcVarDimCod12.MaxLength = 2
			Me.Columns.Add(dcVarDimCod12)

			'
			' _760_103DataTable
			'
			dcVarDimVal12 = New DataColumn("VarDimVal12", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcVarDimVal12)

			'
			' _760_103DataTable
			'
			dcVarDimCod13 = New DataColumn("VarDimCod13", GetType(String), Nothing, MappingType.Element)
			dcVarDimCod13.MaxLength = 2
			Me.Columns.Add(dcVarDimCod13)

			'
			' _760_103DataTable
			'
			dcVarDimVal13 = New DataColumn("VarDimVal13", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcVarDimVal13)

			'
			' _760_103DataTable
			'
			dcVarDimCod14 = New DataColumn("VarDimCod14", GetType(String), Nothing, MappingType.Element)
			dcVarDimCod14.MaxLength = 2
			Me.Columns.Add(dcVarDimCod14)

			'
			' _760_103DataTable
			'
			dcVarDimVal14 = New DataColumn("VarDimVal14", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcVarDimVal14)

			'
			' _760_103DataTable
			'
			dcVarDimCod15 = New DataColumn("VarDimCod15", GetType(String), Nothing, MappingType.Element)
			dcVarDimCod15.MaxLength = 2
			Me.Columns.Add(dcVarDimCod15)

			'
			' _760_103DataTable
			'
			dcVarDimVal15 = New DataColumn("VarDimVal15", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcVarDimVal15)

			'
			' _760_103DataTable
			'
			dcVarDimCod16 = New DataColumn("VarDimCod16", GetType(String), Nothing, MappingType.Element)
			dcVarDimCod16.MaxLength = 2
			Me.Columns.Add(dcVarDimCod16)

			'
			' _760_103DataTable
			'
			dcVarDimVal16 = New DataColumn("VarDimVal16", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcVarDimVal16)

			'
			' _760_103DataTable
			'
			dcVarDimCod17 = New DataColumn("VarDimCod17", GetType(String), Nothing, MappingType.Element)
			dcVarDimCod17.MaxLength = 2
			Me.Columns.Add(dcVarDimCod17)

			'
			' _760_103DataTable
			'
			dcVarDimVal17 = New DataColumn("VarDimVal17", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcVarDimVal17)

			'
			' _760_103DataTable
			'
			dcVarDimCod18 = New DataColumn("VarDimCod18", GetType(String), Nothing, MappingType.Element)
			dcVarDimCod18.MaxLength = 2
			Me.Columns.Add(dcVarDimCod18)

			'
			' _760_103DataTable
			'
			dcVarDimVal18 = New DataColumn("VarDimVal18", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcVarDimVal18)

			'
			' _760_103DataTable
			'
			dcVarDimCod19 = New DataColumn("VarDimCod19", GetType(String), Nothing, MappingType.Element)
			dcVarDimCod19.MaxLength = 2
			Me.Columns.Add(dcVarDimCod19)

			'
			' _760_103DataTable
			'
			dcVarDimVal19 = New DataColumn("VarDimVal19", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcVarDimVal19)

			'
			' _760_103DataTable
			'
			dcVarDimCod20 = New DataColumn("VarDimCod20", GetType(String), Nothing, MappingType.Element)
			dcVarDimCod20.MaxLength = 2
			Me.Columns.Add(dcVarDimCod20)

			'
			' _760_103DataTable
			'
			dcVarDimVal20 = New DataColumn("VarDimVal20", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcVarDimVal20)

			'
			' _760_103DataTable
			'
			dcVarDimCod21 = New DataColumn("VarDimCod21", GetType(String), Nothing, MappingType.Element)
			dcVarDimCod21.MaxLength = 2
			Me.Columns.Add(dcVarDimCod21)

			'
			' _760_103DataTable
			'
			dcVarDimVal21 = New DataColumn("VarDimVal21", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcVarDimVal21)

			'
			' _760_103DataTable
			'
			dcVarDimCod22 = New DataColumn("VarDimCod22", GetType(String), Nothing, MappingType.Element)
			dcVarDimCod22.MaxLength = 2
			Me.Columns.Add(dcVarDimCod22)

			'
			' _760_103DataTable
			'
			dcVarDimVal22 = New DataColumn("VarDimVal22", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcVarDimVal22)

			'
			' _760_103DataTable
			'
			dcVarDimCod23 = New DataColumn("VarDimCod23", GetType(String), Nothing, MappingType.Element)
			dcVarDimCod23.MaxLength = 2
			Me.Columns.Add(dcVarDimCod23)

			'
			' _760_103DataTable
			'
			dcVarDimVal23 = New DataColumn("VarDimVal23", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcVarDimVal23)

			'
			' _760_103DataTable
			'
			dcVarDimCod24 = New DataColumn("VarDimCod24", GetType(String), Nothing, MappingType.Element)
			dcVarDimCod24.MaxLength = 2
			Me.Columns.Add(dcVarDimCod24)

			'
			' _760_103DataTable
			'
			dcVarDimVal24 = New DataColumn("VarDimVal24", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcVarDimVal24)

			'
			' _760_103DataTable
			'
			dcVarDimCod25 = New DataColumn("VarDimCod25", GetType(String), Nothing, MappingType.Element)
			dcVarDimCod25.MaxLength = 2
			Me.Columns.Add(dcVarDimCod25)

			'
			' _760_103DataTable
			'
			dcVarDimVal25 = New DataColumn("VarDimVal25", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcVarDimVal25)

			'
			' _760_103DataTable
			'
			dcVarDimCod26 = New DataColumn("VarDimCod26", GetType(String), Nothing, MappingType.Element)
			dcVarDimCod26.MaxLength = 2
			Me.Columns.Add(dcVarDimCod26)

			'
			' _760_103DataTable
			'
			dcVarDimVal26 = New DataColumn("VarDimVal26", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcVarDimVal26)

			'
			' _760_103DataTable
			'
			dcVarDimCod27 = New DataColumn("VarDimCod27", GetType(String), Nothing, MappingType.Element)
			dcVarDimCod27.MaxLength = 2
			Me.Columns.Add(dcVarDimCod27)

			'
			' _760_103DataTable
			'
			dcVarDimVal27 = New DataColumn("VarDimVal27", GetType(Int64), Nothing, MappingType.Element)
			' With FLAG at ordinal 0, VarDimCod01 is at 134 and VarDimVal27 at 187, each 70
			' positions after its VarAum counterpart. The gap is the 54 VarAum columns plus the
			' sixteen columns from FC20 to FC29 between the blocks.
			Me.Columns.Add(dcVarDimVal27)

			'
			' _760_103DataTable
			'
			dcFC31 = New DataColumn("FC31", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcFC31)

			'
			' _760_103DataTable
			'
			dcFC32 = New DataColumn("FC32", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcFC32)

			'
			' _760_103DataTable
			'
			dcFC33 = New DataColumn("FC33", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcFC33)

			'
			' _760_103DataTable
			'
			dcFC34 = New DataColumn("FC34", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcFC34)

			'
			' _760_103DataTable
			'
			dcFC35 = New DataColumn("FC35", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcFC35)

			'
			' _760_103DataTable
			'
			dcFC36PerdLim = New DataColumn("FC36PerdLim", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcFC36PerdLim)

			'
			' _760_103DataTable
			'
			dcFC36PerdPiena = New DataColumn("FC36PerdPiena", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcFC36PerdPiena)

			'
			' _760_103DataTable
			'
			dcFC36 = New DataColumn("FC36", GetType(Int64), Nothing, MappingType.Element)
			' FC36 sits beside FC36PerdLim and FC36PerdPiena as three independent Int64 values,
			' each of which may be DBNull on its own.
			Me.Columns.Add(dcFC36)

			'
			' _760_103DataTable
			'
			dcFC37 = New DataColumn("FC37", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcFC37)

			'
			' _760_103DataTable
			'
			dcFC38Perd = New DataColumn("FC38Perd", GetType(String), Nothing, MappingType.Element)
			' FC38Perd is one-character text, unlike its neighbour FC38, which is Int64. A number
			' assigned to FC38Perd is stored in string form, so 5 fits but 12 exceeds MaxLength 1.
			dcFC38Perd.MaxLength = 1
			Me.Columns.Add(dcFC38Perd)

			'
			' _760_103DataTable
			'
			dcFC38 = New DataColumn("FC38", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcFC38)

			'
			' _760_103DataTable
			'
			dcFC39 = New DataColumn("FC39", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcFC39)

			'
			' _760_103DataTable
			'
			dcCalcPerd = New DataColumn("CalcPerd", GetType(Int16), Nothing, MappingType.Element)
			' CalcPerd is Int16 like Calcolo, with the same range of -32768 to 32767, but sits far
			' from it in the column order, after FC39.
			Me.Columns.Add(dcCalcPerd)

			'
			' _760_103DataTable
			'
			dcPerdMisLim = New DataColumn("PerdMisLim", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcPerdMisLim)

			'
			' _760_103DataTable
			'
			dcPerdMisPiena = New DataColumn("PerdMisPiena", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcPerdMisPiena)

			'
			' _760_103DataTable
			'
			dcFC40c1 = New DataColumn("FC40c1", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcFC40c1)

			'
			' _760_103DataTable
			'
			dcFC40c2 = New DataColumn("FC40c2", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcFC40c2)

			'
			' _760_103DataTable
			'
			dcFC41c1 = New DataColumn("FC41c1", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcFC41c1)

			'
			' _760_103DataTable
			'
			dcFC41c2 = New DataColumn("FC41c2", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcFC41c2)

			'
			' _760_103DataTable
			'
			dcFC71c1 = New DataColumn("FC71c1", GetType(Int64), Nothing, MappingType.Element)
			' The FC71 to FC75 groups have 6, 7, 5, 2 and 4 c-suffixed columns, 24 in all. A loop
			' over them needs each group's own upper bound, since no shared count fits.
			Me.Columns.Add(dcFC71c1)

			'
			' _760_103DataTable
			'
			dcFC71c2 = New DataColumn("FC71c2", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcFC71c2)

			'
			' _760_103DataTable
			'
			dcFC71c3 = New DataColumn("FC71c3", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcFC71c3)

			'
			' _760_103DataTable
			'
			dcFC71c4 = New DataColumn("FC71c4", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcFC71c4)

			'
			' _760_103DataTable
			'
			dcFC71c5 = New DataColumn("FC71c5", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcFC71c5)

			'
			' _760_103DataTable
			'
			dcFC71c6 = New DataColumn("FC71c6", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcFC71c6)

			'
			' _760_103DataTable
			'
			dcFC72c1 = New DataColumn("FC72c1", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcFC72c1)

			'
			' _760_103DataTable
			'
			dcFC72c2 = New DataColumn("FC72c2", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcFC72c2)

			'
			' _760_103DataTable
			'
			dcFC72c3 = New DataColumn("FC72c3", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcFC72c3)

			'
			' _760_103DataTable
			'
			dcFC72c4 = New DataColumn("FC72c4", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcFC72c4)

			'
			' _760_103DataTable
			'
			dcFC72c5 = New DataColumn("FC72c5", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcFC72c5)

			'
			' _760_103DataTable
			'
			dcFC72c6 = New DataColumn("FC72c6", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcFC72c6)

			'
			' _760_103DataTable
			'
			dcFC72c7 = New DataColumn("FC72c7", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcFC72c7)

			'
			' _760_103DataTable
			'
			dcFC73c1 = New DataColumn("FC73c1", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcFC73c1)

			'
			' _760_103DataTable
			'
			dcFC73c2 = New DataColumn("FC73c2", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcFC73c2)

			'
			' _760_103DataTable
			'
			dcFC73c3 = New DataColumn("FC73c3", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcFC73c3)

			'
			' _760_103DataTable
			'
			dcFC73c4 = New DataColumn("FC73c4", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcFC73c4)

			'
			' _760_103DataTable
			'
			dcFC73c5 = New DataColumn("FC73c5", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcFC73c5)

			'
			' _760_103DataTable
			'
			dcFC74c1 = New DataColumn("FC74c1", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcFC74c1)

			'
			' _760_103DataTable
			'
			dcFC74c2 = New DataColumn("FC74c2", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcFC74c2)

			'
			' _760_103DataTable
			'
			dcFC75c1 = New DataColumn("FC75c1", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcFC75c1)

			'
			' _760_103DataTable
			'
			dcFC75c2 = New DataColumn("FC75c2", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcFC75c2)

			'
			' _760_103DataTable
			'
			dcFC75c3 = New DataColumn("FC75c3", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcFC75c3)

			'
			' _760_103DataTable
			'
			dcFC75c4 = New DataColumn("FC75c4", GetType(Int64), Nothing, MappingType.Element)
			Me.Columns.Add(dcFC75c4)

			'
			' _760_103DataTable
			'
			dcBarrConfA = New DataColumn("BarrConfA", GetType(String), Nothing, MappingType.Element)
			' BarrConfA and BarrCongruiA are single-character text, and nothing restricts which
			' character is stored.
			dcBarrConfA.MaxLength = 1
			Me.Columns.Add(dcBarrConfA)

			'
			' _760_103DataTable
			'
			dcBarrCongruiA = New DataColumn("BarrCongruiA", GetType(String), Nothing, MappingType.Element)
			dcBarrCongruiA.MaxLength = 1
			Me.Columns.Add(dcBarrCongruiA)

			'
			' _760_103DataTable
			'
			dcDatPeriziaA = New DataColumn("DatPeriziaA", GetType(String), Nothing, MappingType.Element)
			' DatPeriziaA, like DatTerm, is 8-character text rather than a DateTime, so it is
			' compared and sorted as a string.
			dcDatPeriziaA.MaxLength = 8
			Me.Columns.Add(dcDatPeriziaA)

			'
			' _760_103DataTable
			'
			dcCognomeAttA = New DataColumn("CognomeAttA", GetType(String), Nothing, MappingType.Element)
			dcCognomeAttA.MaxLength = 20
			Me.Columns.Add(dcCognomeAttA)

			'
			' _760_103DataTable
			'
			dcNomeAttA = New DataColumn("NomeAttA", GetType(String), Nothing, MappingType.Element)
			dcNomeAttA.MaxLength = 20
			Me.Columns.Add(dcNomeAttA)

			'
			' _760_103DataTable
			'
			dcCodFisAttA = New DataColumn("CodFisAttA", GetType(String), Nothing, MappingType.Element)
			' CognomeAttA and NomeAttA allow 20 characters each and CodFisAttA allows 16. Longer
			' values are rejected on assignment rather than cut, so callers have to shorten input
			' themselves.
			dcCodFisAttA.MaxLength = 16
			Me.Columns.Add(dcCodFisAttA)

			'
			' _760_103DataTable
			'
			dcNumFCFiglio = New DataColumn("NumFCFiglio", GetType(Int16), Nothing, MappingType.Element)
			' NumFCFiglio is a nullable Int16. InitClass adds no DataRelation, so the number is
			' not checked against rows in any other table.
			Me.Columns.Add(dcNumFCFiglio)

			'
			' _760_103DataTable
			'
			dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, MappingType.Element)
			' Sys_NumArc is the only key column without a "PK" extended property. It still joins
			' the primary key through the closing UniqueConstraint and so also becomes
			' non-nullable. With MaxLength 3, a value such as "1000" fails on assignment.
			dcSys_NumArc.MaxLength = 3
			Me.Columns.Add(dcSys_NumArc)


			'
			' _760_103DataTable
			'
			dcSys_Identity = New DataColumn("Sys_Identity", GetType(Int32), Nothing, MappingType.Element)
			' With AllowDBNull False and AutoIncrement together, each row from NewRow already
			' carries a value, so this rule does not block rows built through the table.
			dcSys_Identity.AllowDBNull = False
			dcSys_Identity.AutoIncrement = True
			dcSys_Identity.AutoIncrementSeed = 1
			' Seed 1 and step 1 give the first new row 1, the next 2, and so on in creation order.
			' NewRow takes the number at creation, so a row built and then discarded still uses
			' one up, and the values can have gaps. Sys_Identity takes no part in Uqc760_103, so
			' its uniqueness rests on the counter alone.
			dcSys_Identity.AutoIncrementStep = 1
			Me.Columns.Add(dcSys_Identity)

			'
			' _760_103DataTable
			'
			dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Int32), Nothing, MappingType.Element)
			' Sys_NumDic rejects DBNull but has neither a default nor AutoIncrement, so the caller
			' has to set it before the row is added. Rows.Add on a row where it is still DBNull
			' throws NoNullAllowedException.
			dcSys_NumDic.AllowDBNull = False
			' The constraint that follows is built only after all four of its columns belong to
			' the table. Passing True makes it the PrimaryKey, so Rows.Find takes values in the
			' order ChiavePadre, ChiaveCustom, ChiaveMov, Sys_NumArc, as in Find(New Object()
			' {"A1", "B", "C1", "001"}). Uniqueness is checked as rows are added, while
			' constraints are enforced.
			Me.Columns.Add(dcSys_NumDic)


			'
			' _760_103DataTable
			'
			Me.Constraints.Add(New UniqueConstraint("Uqc760_103", New DataColumn() { Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_NumArc}, true))


		End Sub

#End Region

	End Class

End Class
