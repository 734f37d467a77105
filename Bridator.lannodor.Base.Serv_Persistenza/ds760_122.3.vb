' Builds the in-memory schema of one table nested inside the ds760_122 data set; the data set
' derives from DataSetBase and the table from DataTableBase. InitClass is the only method shown.
' It creates each DataColumn, stores it in a field of the table, fixes its type and, for text
' columns, a maximum length, then appends it to Columns. Most columns are nullable Int64 amounts,
' with some Int16 counters and short text fields, so a row carries stored figures with no
' expressions linking them. The method ends by declaring a three-column primary key, so row
' identity rests on ChiavePadre, ChiaveCustom and Sys_NumArc.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_122

    Inherits DataSetBase

    Partial Public Class _760_122DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        


#Region " Schema "
        ''' <summary>
        ''' Builds every column of the table and then bridator key. Each column's position comes from the
        ''' order of the Columns.Add calls, so code that reads by position depends on this sequence.
        ''' Run it once per table instance, before any row is added. A second call on the same
        ''' instance would re-add names that already exist, and Columns.Add would throw
        ''' DuplicateNameException.
        ''' </summary>
        Private Sub InitClass()
            ' Every column here passes Nothing as bridator expression, so each value is stored rather
            ' than computed. The table never derives a total from bridator parts, and whoever fills a
            ' row must keep related amounts consistent. MappingType.Element makes each column a
            ' child element when the table is written or read as XML.
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength is checked whenever a value is assigned. Setting FLAG to "YN" raises
            ' ArgumentException because its length of 2 exceeds 1, while a single character or
            ' DBNull is accepted. No list of allowed characters is enforced, so any one character
            ' passes.
            dcFLAG.MaxLength = 1
            ' Columns.Add appends to the end of the collection, so FLAG comes before every column
            ' added later in this method, and each following Add places its column one position
            ' further along.
            Me.Columns.Add(dcFLAG)

            Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' DatVar is a string, not a date, with room for six characters. The table runs no
            ' format check, so "ABCDEF" is stored as readily as digits, and "1234567" is rejected
            ' with ArgumentException because 7 exceeds 6. Sorting or filtering on it compares
            ' text, so "9" orders after "10".
            dcDatVar.MaxLength = 6
            Me.Columns.Add(dcDatVar)

            Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' OraVar keeps up to four characters as text, so leading zeros survive: "0930" is
            ' stored unchanged, whereas converting it to a number would give 930. A five-character
            ' value raises ArgumentException on assignment.
            dcOraVar.MaxLength = 4
            Me.Columns.Add(dcOraVar)

            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' FlagEdit repeats the one-character limit of FLAG. The two flags are separate
            ' columns, and setting one does not change the other.
            dcFlagEdit.MaxLength = 1
            Me.Columns.Add(dcFlagEdit)

            Me.dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' A value longer than four characters raises ArgumentException on assignment rather
            ' than being cut. Any shortening of a longer key has to be done by the caller before
            ' the value reaches the row.
            dcChiavePadre.MaxLength = 4
            ' The "PK" entry is a plain ExtendedProperties item that DataTable does not act on.
            ' Uniqueness and the ban on nulls come from the UniqueConstraint added at the end of
            ' InitClass. Only code that reads ExtendedProperties sees this marker.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadre)

            ' Second key part, limited to 3 characters. Like ChiavePadre, it becomes non-nullable
            ' through the key constraint rather than through bridator own settings.
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            ' With ChiavePadre, this is one of the two columns carrying the "PK" marker.
            ' Sys_NumArc joins them in the constraint without a marker, so code that collects key
            ' columns through the marker finds two, while the table's PrimaryKey holds three.
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiaveCustom)

            ' Calc_TN is Int16, so it accepts values from -32768 to 32767. Assigning 40000 fails,
            ' because the row must convert the value to Int16 and that conversion overflows.
            Me.dcCalc_TN = New DataColumn("Calc_TN", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCalc_TN)

            ' One-character flag with the same length rule as FLAG. Bridator value has no effect inside
            ' this table.
            Me.dcForzaDati = New DataColumn("ForzaDati", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcForzaDati.MaxLength = 1
            Me.Columns.Add(dcForzaDati)

            ' TipoTra is another Int16 with no list of allowed values. Any number in the Int16
            ' range is stored as given, and DBNull is allowed because nothing sets AllowDBNull to
            ' False.
            Me.dcTipoTra = New DataColumn("TipoTra", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTipoTra)

            ' Start of the TN1 block; every column in it is Int64. A new row holds DBNull in each
            ' of these columns until they are assigned, so row.Field(Of Long)("TN1_DaRJ") raises
            ' InvalidCastException on an unfilled row. Read them with Field(Of Long?) or check
            ' IsNull first.
            Me.dcTN1_DaRJ = New DataColumn("TN1_DaRJ", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN1_DaRJ)

            Me.dcTN1_DaRF = New DataColumn("TN1_DaRF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN1_DaRF)

            Me.dcTN1_DaRF73 = New DataColumn("TN1_DaRF73", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN1_DaRF73)

            Me.dcTN1_DaRS = New DataColumn("TN1_DaRS", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN1_DaRS)

            ' TN1DivMan and TN1Div, like the Legge112Man and Legge112 pair below, are two separate
            ' stored values. Writing one leaves its partner unchanged, and the table holds no rule
            ' that picks one of them.
            Me.dcTN1DivMan = New DataColumn("TN1DivMan", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN1DivMan)

            Me.dcTN1Div = New DataColumn("TN1Div", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN1Div)

            Me.dcTN1_Legge112Man = New DataColumn("TN1_Legge112Man", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN1_Legge112Man)

            Me.dcTN1_Legge112 = New DataColumn("TN1_Legge112", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN1_Legge112)

            Me.dcTN1_Liber = New DataColumn("TN1_Liber", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN1_Liber)

            ' TN1 comes after its nine sibling columns, so it sits nine positions past TN1_DaRJ.
            ' Any reader that takes TN1 by offset from TN1_DaRJ depends on no column being
            ' inserted into this block.
            Me.dcTN1 = New DataColumn("TN1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN1)

            ' The TN2 block has ten columns and no column named plain TN2, so Columns("TN2")
            ' returns Nothing. Names mix styles, as in TN2_DaRJ next to TN2DaRF58. Lookup by name
            ' tolerates differences of letter case but not a missing or extra underscore:
            ' "tn2darf58" resolves, "TN2_DaRF58" does not.
            Me.dcTN2PerdEs_Rip = New DataColumn("TN2PerdEs_Rip", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN2PerdEs_Rip)

            Me.dcTN2_DaRJ = New DataColumn("TN2_DaRJ", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN2_DaRJ)

            Me.dcTN2DaRF58 = New DataColumn("TN2DaRF58", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN2DaRF58)

            Me.dcTN2DaRF60 = New DataColumn("TN2DaRF60", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN2DaRF60)

            Me.dcTN2DaRF72 = New DataColumn("TN2DaRF72", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN2DaRF72)

            Me.dcTN2NoAssog = New DataColumn("TN2NoAssog", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN2NoAssog)

            Me.dcTN2ProvEs = New DataColumn("TN2ProvEs", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN2ProvEs)

            ' TN2PerdEs is separate from TN2PerdEs_Rip at the start of the block. A name test with
            ' StartsWith("TN2PerdEs") matches both of them, plus TN2PerdEs_Ires and
            ' TN2PerdEs_Rip_Ires from the suffixed block further down.
            Me.dcTN2PerdEs = New DataColumn("TN2PerdEs", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN2PerdEs)

            Me.dcTN2PatrNet = New DataColumn("TN2PatrNet", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN2PatrNet)

            Me.dcTN2PerdEcc = New DataColumn("TN2PerdEcc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN2PerdEcc)

            ' The TN3 block holds six Int64 amounts and one Int16 counter, with the total TN3
            ' last. TN3_DaRS and TN3_DaRSPiena are independent columns, and the table does not
            ' require one value to lie within the other.
            Me.dcTN3_DaRS = New DataColumn("TN3_DaRS", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN3_DaRS)

            Me.dcTN3_DaRSPiena = New DataColumn("TN3_DaRSPiena", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN3_DaRSPiena)

            ' TN3Con is Int16 in the middle of Int64 columns. A loop that reads the TN3 block with
            ' Field(Of Long) raises InvalidCastException on this column, because Field does not
            ' widen a boxed Int16 to Int64. Convert.ToInt64 on the raw value works for both types.
            Me.dcTN3Con = New DataColumn("TN3Con", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN3Con)

            Me.dcTN3_PerdLim = New DataColumn("TN3_PerdLim", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN3_PerdLim)

            Me.dcTN3_PerdPiena = New DataColumn("TN3_PerdPiena", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN3_PerdPiena)

            Me.dcTN3_Ricevuta = New DataColumn("TN3_Ricevuta", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN3_Ricevuta)

            ' Stored like TN1; nothing in the table recalculates it when bridator neighbours change.
            Me.dcTN3 = New DataColumn("TN3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN3)

            ' The TN4 block is RedMin, Redd, StartUp, ACE, TerzoSettore and the total TN4, six
            ' Int64 columns. Each of the six has an _Ires counterpart later, but in a different
            ' order.
            Me.dcTN4RedMin = New DataColumn("TN4RedMin", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN4RedMin)

            Me.dcTN4Redd = New DataColumn("TN4Redd", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN4Redd)

            Me.dcTN4StartUp = New DataColumn("TN4StartUp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN4StartUp)

            Me.dcTN4ACE = New DataColumn("TN4ACE", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN4ACE)

            Me.dcTN4TerzoSettore = New DataColumn("TN4TerzoSettore", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN4TerzoSettore)

            Me.dcTN4 = New DataColumn("TN4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN4)

            ' From TN5 through TN9 none of the columns has an _Ires counterpart. Code that builds
            ' a name by appending "_Ires" must check that the column exists: Columns("TN5_Ires")
            ' returns Nothing, and row("TN5_Ires") raises ArgumentException.
            Me.dcTN5DaRX1 = New DataColumn("TN5DaRX1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN5DaRX1)

            ' TN5EccIresCNM contains "Ires" in the middle of its name. A filter on
            ' Contains("Ires") picks it up, while one on EndsWith("_Ires") does not.
            Me.dcTN5EccIresCNM = New DataColumn("TN5EccIresCNM", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN5EccIresCNM)

            Me.dcTN5DaRV = New DataColumn("TN5DaRV", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN5DaRV)

            Me.dcTN5DaRF = New DataColumn("TN5DaRF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN5DaRF)

            ' TN5 is the last of five TN5 columns, so here the total trails its four parts, as in
            ' the TN1 and TN3 blocks.
            Me.dcTN5 = New DataColumn("TN5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN5)

            ' TN6, TN7 and TN8 are single Int64 columns with no part columns next to them.
            Me.dcTN6 = New DataColumn("TN6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN6)

            Me.dcTN7 = New DataColumn("TN7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN7)

            Me.dcTN8 = New DataColumn("TN8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN8)

            ' TN9 is added before its three companions, unlike TN1 and TN5, where the total comes
            ' last. TN9_CreIres and TN9_EccIres end in "Ires" with no underscore before it, so
            ' EndsWith("_Ires") skips them while EndsWith("Ires") includes them along with every
            ' suffixed column.
            Me.dcTN9 = New DataColumn("TN9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN9)

            Me.dcTN9_RQSezI = New DataColumn("TN9_RQSezI", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN9_RQSezI)

            Me.dcTN9_CreIres = New DataColumn("TN9_CreIres", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN9_CreIres)

            Me.dcTN9_EccIres = New DataColumn("TN9_EccIres", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN9_EccIres)

            ' These are the first three TN10 columns. More TN10 columns follow much later, after
            ' the _Ires block, so the TN10 family is split across the table and only a name search
            ' finds all of it.
            Me.dcTN10VocSociale = New DataColumn("TN10VocSociale", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN10VocSociale)

            Me.dcTN10Erog = New DataColumn("TN10Erog", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN10Erog)

            Me.dcTN10 = New DataColumn("TN10", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN10)

            ' The first _III columns are two Int64 totals and an Int16 counter. Two further _III
            ' totals are added much later, away from this group.
            Me.dcTotSpese_III = New DataColumn("TotSpese_III", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotSpese_III)

            Me.dcTotSpeseSism_III = New DataColumn("TotSpeseSism_III", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotSpeseSism_III)

            ' NumMod_III is Int16 like the other NumMod counters, so a value above 32767 cannot be
            ' stored in it.
            Me.dcNumMod_III = New DataColumn("NumMod_III", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumMod_III)

            ' The TN12 block is _DaCE, DaRF, Altri and the total TN12. Only TN12_DaCE has an
            ' underscore after the number; TN12DaRF and TN12Altri have none, so names must be
            ' copied exactly.
            Me.dcTN12_DaCE = New DataColumn("TN12_DaCE", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN12_DaCE)

            Me.dcTN12DaRF = New DataColumn("TN12DaRF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN12DaRF)

            Me.dcTN12Altri = New DataColumn("TN12Altri", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN12Altri)

            Me.dcTN12 = New DataColumn("TN12", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN12)

            ' The TN13 block is DaRF, AltriCred, c1, then TN13. TN14 follows with the same DaRF
            ' and AltriCred endings, so a search on "DaRF" alone matches columns from many blocks,
            ' and only the TN number prefix tells them apart.
            Me.dcTN13DaRF = New DataColumn("TN13DaRF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN13DaRF)

            Me.dcTN13AltriCred = New DataColumn("TN13AltriCred", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN13AltriCred)

            Me.dcTN13c1 = New DataColumn("TN13c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN13c1)

            Me.dcTN13 = New DataColumn("TN13", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN13)

            Me.dcTN14DaRF = New DataColumn("TN14DaRF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN14DaRF)

            Me.dcTN14AltriCred = New DataColumn("TN14AltriCred", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN14AltriCred)

            ' TN14_Abruzzo is the only TN14 part with an underscore after the number. Like the
            ' rest of the TN14 block, it has no _Ires twin.
            Me.dcTN14_Abruzzo = New DataColumn("TN14_Abruzzo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN14_Abruzzo)

            Me.dcTN14DaRS = New DataColumn("TN14DaRS", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN14DaRS)

            Me.dcTN14 = New DataColumn("TN14", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN14)

            ' The TN15 block is DaRF62, DaRF, DaRS, AltreRit and TN15. TN15DaRF62 and TN15DaRF are
            ' separate columns, and neither is filled from the other by the table.
            Me.dcTN15DaRF62 = New DataColumn("TN15DaRF62", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN15DaRF62)

            Me.dcTN15DaRF = New DataColumn("TN15DaRF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN15DaRF)

            Me.dcTN15DaRS = New DataColumn("TN15DaRS", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN15DaRS)

            Me.dcTN15AltreRit = New DataColumn("TN15AltreRit", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN15AltreRit)

            Me.dcTN15 = New DataColumn("TN15", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN15)

            ' The TN16 block has nine Int64 columns and ends with TN16Tot rather than a column
            ' named TN16. Three more TN16 columns are appended much later, after the S291 columns.
            Me.dcTN16DaRK17 = New DataColumn("TN16DaRK17", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN16DaRK17)

            Me.dcTN16DaRF = New DataColumn("TN16DaRF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN16DaRF)

            Me.dcTN16AltriAcc = New DataColumn("TN16AltriAcc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN16AltriAcc)

            Me.dcTN16DaRK18 = New DataColumn("TN16DaRK18", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN16DaRK18)

            Me.dcTN16Ecc = New DataColumn("TN16Ecc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN16Ecc)

            Me.dcTN16Vers = New DataColumn("TN16Vers", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN16Vers)

            Me.dcTN16AccCed = New DataColumn("TN16AccCed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN16AccCed)

            Me.dcTN16CreRiv = New DataColumn("TN16CreRiv", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN16CreRiv)

            ' Because this total is named TN16Tot, a loop that builds "TN" & n for n = 1 to 17
            ' finds TN1, TN3 to TN10 and TN12 to TN15. Columns returns Nothing for TN2, TN11, TN16
            ' and TN17.
            Me.dcTN16Tot = New DataColumn("TN16Tot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN16Tot)

            ' The TN17 block has six Int64 columns and no total column. The same six names
            ' reappear with _Ires later, and five more TN17 columns are appended near the end of
            ' the table, the last of them after the Sys_ columns.
            Me.dcTN17AceRes = New DataColumn("TN17AceRes", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN17AceRes)

            Me.dcTN17StartUpRes = New DataColumn("TN17StartUpRes", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN17StartUpRes)

            Me.dcTN17DiCuiNoAttr = New DataColumn("TN17DiCuiNoAttr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN17DiCuiNoAttr)

            Me.dcTN17Ace = New DataColumn("TN17Ace", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN17Ace)

            Me.dcTN17StartUp = New DataColumn("TN17StartUp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN17StartUp)

            Me.dcTN17PlusDet = New DataColumn("TN17PlusDet", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN17PlusDet)

            ' The _IV group is one Int64 total and one Int16 counter, added one after the other.
            Me.dcTotImpCed_IV = New DataColumn("TotImpCed_IV", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotImpCed_IV)

            Me.dcNumMod_IV = New DataColumn("NumMod_IV", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumMod_IV)

            ' The _V group mixes two Int64 totals with two Int16 counters. Each column has bridator own
            ' type, so values cannot be copied across the group as one type.
            Me.dcTotRedEst_V = New DataColumn("TotRedEst_V", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotRedEst_V)

            Me.dcTotImpEst_V = New DataColumn("TotImpEst_V", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotImpEst_V)

            Me.dcNumSez_V = New DataColumn("NumSez_V", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumSez_V)

            Me.dcNumMod_V = New DataColumn("NumMod_V", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumMod_V)

            ' The _VI group mirrors the _V layout: two Int64 totals followed by NumSez and NumMod
            ' as Int16. Within each group, NumMod sits three positions after the first total.
            Me.dcTotNaz_VI = New DataColumn("TotNaz_VI", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotNaz_VI)

            Me.dcTotEst_VI = New DataColumn("TotEst_VI", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotEst_VI)

            Me.dcNumSez_VI = New DataColumn("NumSez_VI", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumSez_VI)

            Me.dcNumMod_VI = New DataColumn("NumMod_VI", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumMod_VI)

            ' PerdNoLimit is a one-character string among numeric columns. Assigning any value
            ' whose text form is longer than one character raises ArgumentException.
            Me.dcPerdNoLimit = New DataColumn("PerdNoLimit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcPerdNoLimit.MaxLength = 1
            Me.Columns.Add(dcPerdNoLimit)

            ' NumMod_VII stands alone. Unlike _V and _VI, there is no total column for VII in this
            ' table.
            Me.dcNumMod_VII = New DataColumn("NumMod_VII", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumMod_VII)

            ' RipRM is Int16 like the NumMod counters and, as with them, accepts DBNull.
            Me.dcRipRM = New DataColumn("RipRM", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRipRM)

            ' The TN34 block has six Int64 columns. Numbering jumps from TN17 to TN34, and no TN
            ' column with a number between them is added here.
            Me.dcTN34UtDistr = New DataColumn("TN34UtDistr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN34UtDistr)

            Me.dcTN34SaldoFin = New DataColumn("TN34SaldoFin", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN34SaldoFin)

            Me.dcTN34Red = New DataColumn("TN34Red", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN34Red)

            Me.dcTN34ImpAnno = New DataColumn("TN34ImpAnno", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN34ImpAnno)

            Me.dcTN34ImpPrec = New DataColumn("TN34ImpPrec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN34ImpPrec)

            Me.dcTN34ImpEst = New DataColumn("TN34ImpEst", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN34ImpEst)

            ' S113 is Int64, while S113ACE and S113CalcEcc, added much later, are Int16. The
            ' shared prefix says nothing about a shared type.
            Me.dcS113 = New DataColumn("S113", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS113)

            ' S166c1 to S166c3 are three separate Int64 columns. No S166 column without a suffix
            ' is added.
            Me.dcS166c1 = New DataColumn("S166c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS166c1)

            Me.dcS166c2 = New DataColumn("S166c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS166c2)

            Me.dcS166c3 = New DataColumn("S166c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS166c3)

            ' From here the table repeats earlier names with the _Ires suffix. Each suffixed
            ' column is independent storage: nothing in the table copies, compares or derives one
            ' from bridator unsuffixed counterpart, so each side has to be filled on bridator own.
            Me.dcTN1_DaRJ_Ires = New DataColumn("TN1_DaRJ_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN1_DaRJ_Ires)

            Me.dcTN1_DaRF_Ires = New DataColumn("TN1_DaRF_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN1_DaRF_Ires)

            Me.dcTN1_DaRF73_Ires = New DataColumn("TN1_DaRF73_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN1_DaRF73_Ires)

            Me.dcTN1DivMan_Ires = New DataColumn("TN1DivMan_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN1DivMan_Ires)

            Me.dcTN1Div_Ires = New DataColumn("TN1Div_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN1Div_Ires)

            Me.dcTN1_Legge112Man_Ires = New DataColumn("TN1_Legge112Man_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN1_Legge112Man_Ires)

            Me.dcTN1_Legge112_Ires = New DataColumn("TN1_Legge112_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN1_Legge112_Ires)

            Me.dcTN1_Liber_Ires = New DataColumn("TN1_Liber_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN1_Liber_Ires)

            ' TN1_Ires sits eight positions past TN1_DaRJ_Ires, because this block has no
            ' TN1_DaRS_Ires. An offset of nine taken from the unsuffixed block would land on
            ' TN2PerdEs_Rip_Ires instead.
            Me.dcTN1_Ires = New DataColumn("TN1_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN1_Ires)

            ' The TN2 _Ires block has the same ten names, in the same order, as the unsuffixed TN2
            ' block. Within TN2, the offsets of the two blocks therefore agree.
            Me.dcTN2PerdEs_Rip_Ires = New DataColumn("TN2PerdEs_Rip_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN2PerdEs_Rip_Ires)

            Me.dcTN2_DaRJ_Ires = New DataColumn("TN2_DaRJ_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN2_DaRJ_Ires)

            Me.dcTN2DaRF58_Ires = New DataColumn("TN2DaRF58_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN2DaRF58_Ires)

            Me.dcTN2DaRF60_Ires = New DataColumn("TN2DaRF60_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN2DaRF60_Ires)

            Me.dcTN2DaRF72_Ires = New DataColumn("TN2DaRF72_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN2DaRF72_Ires)

            Me.dcTN2NoAssog_Ires = New DataColumn("TN2NoAssog_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN2NoAssog_Ires)

            Me.dcTN2ProvEs_Ires = New DataColumn("TN2ProvEs_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN2ProvEs_Ires)

            Me.dcTN2PerdEs_Ires = New DataColumn("TN2PerdEs_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN2PerdEs_Ires)

            Me.dcTN2PatrNet_Ires = New DataColumn("TN2PatrNet_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN2PatrNet_Ires)

            Me.dcTN2PerdEcc_Ires = New DataColumn("TN2PerdEcc_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN2PerdEcc_Ires)

            Me.dcTN3_DaRS_Ires = New DataColumn("TN3_DaRS_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN3_DaRS_Ires)

            Me.dcTN3_DaRSPiena_Ires = New DataColumn("TN3_DaRSPiena_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN3_DaRSPiena_Ires)

            ' TN3Con_Ires keeps the Int16 type of TN3Con, so the suffixed TN3 block has the same
            ' mix of types in the same order as the plain one.
            Me.dcTN3Con_Ires = New DataColumn("TN3Con_Ires", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN3Con_Ires)

            Me.dcTN3_PerdLim_Ires = New DataColumn("TN3_PerdLim_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN3_PerdLim_Ires)

            Me.dcTN3_PerdPiena_Ires = New DataColumn("TN3_PerdPiena_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN3_PerdPiena_Ires)

            Me.dcTN3_Ricevuta_Ires = New DataColumn("TN3_Ricevuta_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN3_Ricevuta_Ires)

            Me.dcTN3_Ires = New DataColumn("TN3_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN3_Ires)

            ' The TN4 _Ires block lists RedMin, Redd, ACE and TerzoSettore, then TN4_Ires.
            ' TN4_Ires is therefore four places past TN4RedMin_Ires, while TN4 is five places past
            ' TN4RedMin.
            Me.dcTN4RedMin_Ires = New DataColumn("TN4RedMin_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN4RedMin_Ires)

            Me.dcTN4Redd_Ires = New DataColumn("TN4Redd_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN4Redd_Ires)

            Me.dcTN4ACE_Ires = New DataColumn("TN4ACE_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN4ACE_Ires)

            Me.dcTN4TerzoSettore_Ires = New DataColumn("TN4TerzoSettore_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN4TerzoSettore_Ires)

            Me.dcTN4_Ires = New DataColumn("TN4_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN4_Ires)

            ' Of the first three TN10 columns, only TN10VocSociale gets an _Ires twin.
            ' TN10Erog_Ires and TN10_Ires are not added.
            Me.dcTN10VocSociale_Ires = New DataColumn("TN10VocSociale_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN10VocSociale_Ires)

            ' The TN17 _Ires block repeats AceRes, StartUpRes, DiCuiNoAttr, Ace and StartUp in the
            ' same order as the unsuffixed TN17 block.
            Me.dcTN17AceRes_Ires = New DataColumn("TN17AceRes_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN17AceRes_Ires)

            Me.dcTN17StartUpRes_Ires = New DataColumn("TN17StartUpRes_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN17StartUpRes_Ires)

            Me.dcTN17DiCuiNoAttr_Ires = New DataColumn("TN17DiCuiNoAttr_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN17DiCuiNoAttr_Ires)

            Me.dcTN17Ace_Ires = New DataColumn("TN17Ace_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN17Ace_Ires)

            Me.dcTN17StartUp_Ires = New DataColumn("TN17StartUp_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN17StartUp_Ires)

            ' Added after the TN17 _Ires columns instead of next to the other TN4 _Ires columns.
            ' Bridator position therefore differs from the order of the unsuffixed group, and
            ' positional code must not assume the two blocks line up.
            Me.dcTN4StartUp_Ires = New DataColumn("TN4StartUp_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN4StartUp_Ires)

            ' TN17PlusDet_Ires follows TN4StartUp_Ires, so it lies six places from
            ' TN17AceRes_Ires, while TN17PlusDet lies five places from TN17AceRes.
            Me.dcTN17PlusDet_Ires = New DataColumn("TN17PlusDet_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN17PlusDet_Ires)

            ' TN10DaRS and TN10PrecDich are added first and their _Ires twins right after. In this
            ' stretch each twin sits two places after its plain column instead of in a separate
            ' block.
            Me.dcTN10DaRS = New DataColumn("TN10DaRS", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN10DaRS)

            Me.dcTN10PrecDich = New DataColumn("TN10PrecDich", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN10PrecDich)

            Me.dcTN10DaRS_Ires = New DataColumn("TN10DaRS_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN10DaRS_Ires)

            Me.dcTN10PrecDich_Ires = New DataColumn("TN10PrecDich_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN10PrecDich_Ires)

            ' S173c1 and S173c2 have no _Ires twins and, as with S166, no S173 column without a
            ' suffix.
            Me.dcS173c1 = New DataColumn("S173c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS173c1)

            Me.dcS173c2 = New DataColumn("S173c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS173c2)

            ' There are four TN10DaRQ columns, but only TN10DaRQ62 and TN10DaRQ43c11 get _Ires
            ' twins below. TN10DaRQ62 is a prefix of TN10DaRQ62c12, so StartsWith("TN10DaRQ62")
            ' matches both, plus TN10DaRQ62_Ires.
            Me.dcTN10DaRQ62 = New DataColumn("TN10DaRQ62", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN10DaRQ62)

            Me.dcTN10DaRQ62c12 = New DataColumn("TN10DaRQ62c12", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN10DaRQ62c12)

            Me.dcTN10DaRQ43c11 = New DataColumn("TN10DaRQ43c11", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN10DaRQ43c11)

            Me.dcTN10DaRQ43c12 = New DataColumn("TN10DaRQ43c12", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN10DaRQ43c12)

            Me.dcTN10DaRQ62_Ires = New DataColumn("TN10DaRQ62_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN10DaRQ62_Ires)

            Me.dcTN10DaRQ43c11_Ires = New DataColumn("TN10DaRQ43c11_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN10DaRQ43c11_Ires)

            ' S113ACE and S113CalcEcc are Int16 although they share the S113 prefix with Int64
            ' columns. Copying a value from S113 into S113ACE fails once it exceeds 32767.
            Me.dcS113ACE = New DataColumn("S113ACE", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS113ACE)

            Me.dcS113CalcEcc = New DataColumn("S113CalcEcc", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS113CalcEcc)

            ' S113EcccreIRAP must be looked up with this spelling, though letter case may differ.
            ' Lookup by name finds "S113ECCCREIRAP" but not a variant with different letters.
            Me.dcS113EcccreIRAP = New DataColumn("S113EcccreIRAP", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS113EcccreIRAP)

            ' The _P block has nineteen Int64 columns, from ReddImpr_P to ReddImpEstPart_P. None
            ' of them has an _Ires twin, and each accepts DBNull.
            Me.dcReddImpr_P = New DataColumn("ReddImpr_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddImpr_P)

            Me.dcReddImpMar_P = New DataColumn("ReddImpMar_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddImpMar_P)

            Me.dcReddCompl_P = New DataColumn("ReddCompl_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddCompl_P)

            Me.dcPerd_P = New DataColumn("Perd_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPerd_P)

            Me.dcPerdPerImpPrec_P = New DataColumn("PerdPerImpPrec_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPerdPerImpPrec_P)

            Me.dcACEStartLib_P = New DataColumn("ACEStartLib_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcACEStartLib_P)

            Me.dcReddImpon_P = New DataColumn("ReddImpon_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddImpon_P)

            Me.dcEccPrecDic_P = New DataColumn("EccPrecDic_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcEccPrecDic_P)

            Me.dcEccCompF24_P = New DataColumn("EccCompF24_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcEccCompF24_P)

            Me.dcEccUtil_P = New DataColumn("EccUtil_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcEccUtil_P)

            Me.dcOnDetr_P = New DataColumn("OnDetr_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcOnDetr_P)

            Me.dcCredImp_P = New DataColumn("CredImp_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCredImp_P)

            Me.dcRit_P = New DataColumn("Rit_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRit_P)

            Me.dcAcc_P = New DataColumn("Acc_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAcc_P)

            Me.dcAltri_P = New DataColumn("Altri_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAltri_P)

            Me.dcCreImpSoci_P = New DataColumn("CreImpSoci_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCreImpSoci_P)

            Me.dcReddEst_P = New DataColumn("ReddEst_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddEst_P)

            Me.dcEccImp_P = New DataColumn("EccImp_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcEccImp_P)

            Me.dcReddImpEstPart_P = New DataColumn("ReddImpEstPart_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddImpEstPart_P)

            ' The Tot_S1_Cod totals start here, one Int64 column per code suffix. The suffixes are
            ' not consecutive: Cod03 is followed by Cod05, so Columns("Tot_S1_Cod04") returns
            ' Nothing. A loop that formats numbers into names must therefore skip the missing
            ' ones.
            Me.dcTot_S1_Cod01 = New DataColumn("Tot_S1_Cod01", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod01)

            Me.dcTot_S1_Cod02 = New DataColumn("Tot_S1_Cod02", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod02)

            Me.dcTot_S1_Cod03 = New DataColumn("Tot_S1_Cod03", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod03)

            Me.dcTot_S1_Cod05 = New DataColumn("Tot_S1_Cod05", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod05)

            Me.dcTot_S1_Cod06 = New DataColumn("Tot_S1_Cod06", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod06)

            Me.dcTot_S1_Cod09 = New DataColumn("Tot_S1_Cod09", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod09)

            ' CodVS and CodTS sit between Cod09 and Cod17, so the column order is not the sorted
            ' order of the names. A sorted list of names would place them after all numeric and
            ' A-to-N codes.
            Me.dcTot_S1_CodVS = New DataColumn("Tot_S1_CodVS", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodVS)

            Me.dcTot_S1_CodTS = New DataColumn("Tot_S1_CodTS", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodTS)

            Me.dcTot_S1_Cod17 = New DataColumn("Tot_S1_Cod17", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod17)

            Me.dcTot_S1_Cod20 = New DataColumn("Tot_S1_Cod20", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod20)

            Me.dcTot_S1_Cod24 = New DataColumn("Tot_S1_Cod24", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod24)

            Me.dcTot_S1_Cod28 = New DataColumn("Tot_S1_Cod28", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod28)

            Me.dcTot_S1_Cod34 = New DataColumn("Tot_S1_Cod34", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod34)

            Me.dcTot_S1_Cod38 = New DataColumn("Tot_S1_Cod38", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod38)

            Me.dcTot_S1_Cod41 = New DataColumn("Tot_S1_Cod41", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod41)

            Me.dcTot_S1_Cod42 = New DataColumn("Tot_S1_Cod42", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod42)

            Me.dcTot_S1_Cod43 = New DataColumn("Tot_S1_Cod43", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod43)

            Me.dcTot_S1_Cod44 = New DataColumn("Tot_S1_Cod44", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod44)

            Me.dcTot_S1_Cod45 = New DataColumn("Tot_S1_Cod45", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod45)

            Me.dcTot_S1_Cod48 = New DataColumn("Tot_S1_Cod48", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod48)

            Me.dcTot_S1_Cod49 = New DataColumn("Tot_S1_Cod49", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod49)

            Me.dcTot_S1_Cod50 = New DataColumn("Tot_S1_Cod50", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod50)

            Me.dcTot_S1_Cod51 = New DataColumn("Tot_S1_Cod51", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod51)

            Me.dcTot_S1_Cod53 = New DataColumn("Tot_S1_Cod53", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod53)

            Me.dcTot_S1_Cod54 = New DataColumn("Tot_S1_Cod54", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod54)

            Me.dcTot_S1_Cod55 = New DataColumn("Tot_S1_Cod55", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod55)

            Me.dcTot_S1_Cod57 = New DataColumn("Tot_S1_Cod57", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod57)

            Me.dcTot_S1_Cod58 = New DataColumn("Tot_S1_Cod58", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod58)

            Me.dcTot_S1_Cod59 = New DataColumn("Tot_S1_Cod59", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod59)

            Me.dcTot_S1_Cod60 = New DataColumn("Tot_S1_Cod60", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod60)

            Me.dcTot_S1_Cod62 = New DataColumn("Tot_S1_Cod62", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod62)

            Me.dcTot_S1_Cod63 = New DataColumn("Tot_S1_Cod63", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod63)

            Me.dcTot_S1_Cod69 = New DataColumn("Tot_S1_Cod69", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod69)

            Me.dcTot_S1_Cod70 = New DataColumn("Tot_S1_Cod70", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod70)

            Me.dcTot_S1_Cod71 = New DataColumn("Tot_S1_Cod71", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod71)

            Me.dcTot_S1_Cod72 = New DataColumn("Tot_S1_Cod72", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod72)

            Me.dcTot_S1_Cod73 = New DataColumn("Tot_S1_Cod73", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod73)

            Me.dcTot_S1_Cod74 = New DataColumn("Tot_S1_Cod74", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod74)

            Me.dcTot_S1_Cod75 = New DataColumn("Tot_S1_Cod75", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod75)

            Me.dcTot_S1_Cod77 = New DataColumn("Tot_S1_Cod77", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod77)

            Me.dcTot_S1_Cod78 = New DataColumn("Tot_S1_Cod78", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod78)

            Me.dcTot_S1_Cod80 = New DataColumn("Tot_S1_Cod80", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod80)

            Me.dcTot_S1_Cod81 = New DataColumn("Tot_S1_Cod81", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod81)

            Me.dcTot_S1_Cod85 = New DataColumn("Tot_S1_Cod85", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod85)

            Me.dcTot_S1_Cod86 = New DataColumn("Tot_S1_Cod86", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod86)

            Me.dcTot_S1_Cod87 = New DataColumn("Tot_S1_Cod87", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod87)

            Me.dcTot_S1_Cod88 = New DataColumn("Tot_S1_Cod88", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod88)

            Me.dcTot_S1_Cod89 = New DataColumn("Tot_S1_Cod89", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod89)

            Me.dcTot_S1_Cod90 = New DataColumn("Tot_S1_Cod90", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod90)

            Me.dcTot_S1_Cod93 = New DataColumn("Tot_S1_Cod93", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod93)

            Me.dcTot_S1_Cod94 = New DataColumn("Tot_S1_Cod94", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod94)

            Me.dcTot_S1_Cod96 = New DataColumn("Tot_S1_Cod96", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod96)

            ' The letter-digit codes start here. In the A-to-D range, A1 to A9, B1 to B4, B9, C1
            ' to C9 and D1 to D8 are added, while B5 to B8 are absent.
            Me.dcTot_S1_CodA1 = New DataColumn("Tot_S1_CodA1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodA1)

            Me.dcTot_S1_CodA2 = New DataColumn("Tot_S1_CodA2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodA2)

            Me.dcTot_S1_CodA3 = New DataColumn("Tot_S1_CodA3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodA3)

            Me.dcTot_S1_CodA4 = New DataColumn("Tot_S1_CodA4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodA4)

            Me.dcTot_S1_CodA5 = New DataColumn("Tot_S1_CodA5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodA5)

            Me.dcTot_S1_CodA6 = New DataColumn("Tot_S1_CodA6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodA6)

            Me.dcTot_S1_CodA7 = New DataColumn("Tot_S1_CodA7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodA7)

            Me.dcTot_S1_CodA8 = New DataColumn("Tot_S1_CodA8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodA8)

            Me.dcTot_S1_CodA9 = New DataColumn("Tot_S1_CodA9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodA9)

            Me.dcTot_S1_CodB1 = New DataColumn("Tot_S1_CodB1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodB1)

            Me.dcTot_S1_CodB2 = New DataColumn("Tot_S1_CodB2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodB2)

            Me.dcTot_S1_CodB3 = New DataColumn("Tot_S1_CodB3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodB3)

            Me.dcTot_S1_CodB4 = New DataColumn("Tot_S1_CodB4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodB4)

            Me.dcTot_S1_CodB9 = New DataColumn("Tot_S1_CodB9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodB9)

            Me.dcTot_S1_CodC1 = New DataColumn("Tot_S1_CodC1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodC1)

            Me.dcTot_S1_CodC2 = New DataColumn("Tot_S1_CodC2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodC2)

            Me.dcTot_S1_CodC3 = New DataColumn("Tot_S1_CodC3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodC3)

            Me.dcTot_S1_CodC4 = New DataColumn("Tot_S1_CodC4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodC4)

            Me.dcTot_S1_CodC5 = New DataColumn("Tot_S1_CodC5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodC5)

            Me.dcTot_S1_CodC6 = New DataColumn("Tot_S1_CodC6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodC6)

            Me.dcTot_S1_CodC7 = New DataColumn("Tot_S1_CodC7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodC7)

            Me.dcTot_S1_CodC8 = New DataColumn("Tot_S1_CodC8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodC8)

            Me.dcTot_S1_CodC9 = New DataColumn("Tot_S1_CodC9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodC9)

            Me.dcTot_S1_CodD1 = New DataColumn("Tot_S1_CodD1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodD1)

            Me.dcTot_S1_CodD2 = New DataColumn("Tot_S1_CodD2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodD2)

            Me.dcTot_S1_CodD3 = New DataColumn("Tot_S1_CodD3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodD3)

            Me.dcTot_S1_CodD4 = New DataColumn("Tot_S1_CodD4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodD4)

            Me.dcTot_S1_CodD5 = New DataColumn("Tot_S1_CodD5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodD5)

            Me.dcTot_S1_CodD6 = New DataColumn("Tot_S1_CodD6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodD6)

            Me.dcTot_S1_CodD7 = New DataColumn("Tot_S1_CodD7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodD7)

            Me.dcTot_S1_CodD8 = New DataColumn("Tot_S1_CodD8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodD8)

            ' E1 to E9 and F1 to F9 are complete runs. The G run stops at G4 here and resumes with
            ' G5, G6 and G8 near the end of the table; there is no G7.
            Me.dcTot_S1_CodE1 = New DataColumn("Tot_S1_CodE1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodE1)

            Me.dcTot_S1_CodE2 = New DataColumn("Tot_S1_CodE2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodE2)

            Me.dcTot_S1_CodE3 = New DataColumn("Tot_S1_CodE3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodE3)

            Me.dcTot_S1_CodE4 = New DataColumn("Tot_S1_CodE4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodE4)

            Me.dcTot_S1_CodE5 = New DataColumn("Tot_S1_CodE5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodE5)

            Me.dcTot_S1_CodE6 = New DataColumn("Tot_S1_CodE6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodE6)

            Me.dcTot_S1_CodE7 = New DataColumn("Tot_S1_CodE7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodE7)

            Me.dcTot_S1_CodE8 = New DataColumn("Tot_S1_CodE8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodE8)

            Me.dcTot_S1_CodE9 = New DataColumn("Tot_S1_CodE9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodE9)

            Me.dcTot_S1_CodF1 = New DataColumn("Tot_S1_CodF1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodF1)

            Me.dcTot_S1_CodF2 = New DataColumn("Tot_S1_CodF2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodF2)

            Me.dcTot_S1_CodF3 = New DataColumn("Tot_S1_CodF3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodF3)

            Me.dcTot_S1_CodF4 = New DataColumn("Tot_S1_CodF4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodF4)

            Me.dcTot_S1_CodF5 = New DataColumn("Tot_S1_CodF5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodF5)

            Me.dcTot_S1_CodF6 = New DataColumn("Tot_S1_CodF6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodF6)

            Me.dcTot_S1_CodF7 = New DataColumn("Tot_S1_CodF7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodF7)

            Me.dcTot_S1_CodF8 = New DataColumn("Tot_S1_CodF8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodF8)

            Me.dcTot_S1_CodF9 = New DataColumn("Tot_S1_CodF9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodF9)

            Me.dcTot_S1_CodG1 = New DataColumn("Tot_S1_CodG1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodG1)

            Me.dcTot_S1_CodG2 = New DataColumn("Tot_S1_CodG2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodG2)

            Me.dcTot_S1_CodG3 = New DataColumn("Tot_S1_CodG3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodG3)

            Me.dcTot_S1_CodG4 = New DataColumn("Tot_S1_CodG4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodG4)

            ' The next five totals use other prefixes: Tot_U26_, Tot_U36_ and Tot_U406_. A filter
            ' on StartsWith("Tot_S1_") leaves them out, even though they sit between two runs of
            ' S1 columns.
            Me.dcTot_U26_c1_Cod23 = New DataColumn("Tot_U26_c1_Cod23", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_U26_c1_Cod23)

            Me.dcTot_U26_c2_Cod23 = New DataColumn("Tot_U26_c2_Cod23", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_U26_c2_Cod23)

            ' The two Cod76 totals differ only in Int and Cap. Both are Int64 and stored
            ' independently.
            Me.dcTot_U36_Int_Cod76 = New DataColumn("Tot_U36_Int_Cod76", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_U36_Int_Cod76)

            Me.dcTot_U36_Cap_Cod76 = New DataColumn("Tot_U36_Cap_Cod76", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_U36_Cap_Cod76)

            Me.dcTot_U406_Cod99 = New DataColumn("Tot_U406_Cod99", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_U406_Cod99)

            ' Appended after the per-code totals instead of next to the other TN12 columns. Bridator
            ' ordinal is well past the earlier TN12 group.
            Me.dcTN12DaRQ43 = New DataColumn("TN12DaRQ43", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN12DaRQ43)

            Me.dcTN12DaRQ62 = New DataColumn("TN12DaRQ62", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN12DaRQ62)

            ' This _III total sits apart from the rest of bridator group, which begins with
            ' TotSpese_III, and is found reliably only by name.
            Me.dcTotSpeseVeicEle_III = New DataColumn("TotSpeseVeicEle_III", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotSpeseVeicEle_III)

            ' The TN12 _Ires block starts with the two DaRQ twins, then lists _DaCE, DaRF, Altri
            ' and TN12_Ires. TN12_Ires is therefore five places past TN12DaRQ43_Ires, whereas
            ' among the unsuffixed columns TN12 comes well before TN12DaRQ43.
            Me.dcTN12DaRQ43_Ires = New DataColumn("TN12DaRQ43_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN12DaRQ43_Ires)

            Me.dcTN12DaRQ62_Ires = New DataColumn("TN12DaRQ62_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN12DaRQ62_Ires)

            Me.dcTN12_DaCE_Ires = New DataColumn("TN12_DaCE_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN12_DaCE_Ires)

            Me.dcTN12DaRF_Ires = New DataColumn("TN12DaRF_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN12DaRF_Ires)

            Me.dcTN12Altri_Ires = New DataColumn("TN12Altri_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN12Altri_Ires)

            Me.dcTN12_Ires = New DataColumn("TN12_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN12_Ires)

            ' Four S291 columns are added from PerPrec3 down to Periodo, so the suffix number
            ' falls as the position rises.
            Me.dcS291PerPrec3 = New DataColumn("S291PerPrec3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS291PerPrec3)

            Me.dcS291PerPrec2 = New DataColumn("S291PerPrec2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS291PerPrec2)

            Me.dcS291PerPrec = New DataColumn("S291PerPrec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS291PerPrec)

            Me.dcS291Periodo = New DataColumn("S291Periodo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS291Periodo)

            ' These three TN16 columns come many positions after TN16Tot, so TN16Tot is not the
            ' last TN16 column in the table.
            Me.dcTN16DaRS462 = New DataColumn("TN16DaRS462", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN16DaRS462)

            Me.dcTN16DaRF68c9 = New DataColumn("TN16DaRF68c9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN16DaRF68c9)

            Me.dcTN16RecImpSos = New DataColumn("TN16RecImpSos", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN16RecImpSos)

            ' Four TN17 columns are appended here, long after the first TN17 block, and none of
            ' them has an _Ires twin.
            Me.dcTN17DaRS411 = New DataColumn("TN17DaRS411", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN17DaRS411)

            Me.dcTN17DaRS493 = New DataColumn("TN17DaRS493", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN17DaRS493)

            Me.dcTN17CampioneIta = New DataColumn("TN17CampioneIta", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN17CampioneIta)

            Me.dcTN17ZES = New DataColumn("TN17ZES", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN17ZES)

            ' Another _III total added apart from bridator group. Reach it by name, not by position.
            Me.dcTotSpeseElimBarr_III = New DataColumn("TotSpeseElimBarr_III", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotSpeseElimBarr_III)

            ' Cod2H, Cod2L, Cod3H and Cod3L put a digit before the letter, the reverse of codes
            ' such as A1. They are added after the second late _III total, not next to Cod02 or
            ' Cod03.
            Me.dcTot_S1_Cod2H = New DataColumn("Tot_S1_Cod2H", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod2H)

            Me.dcTot_S1_Cod2L = New DataColumn("Tot_S1_Cod2L", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod2L)

            Me.dcTot_S1_Cod3H = New DataColumn("Tot_S1_Cod3H", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod3H)

            Me.dcTot_S1_Cod3L = New DataColumn("Tot_S1_Cod3L", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod3L)

            Me.dcTot_S1_CodG5 = New DataColumn("Tot_S1_CodG5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodG5)

            Me.dcTot_S1_CodG6 = New DataColumn("Tot_S1_CodG6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodG6)

            Me.dcTot_S1_CodG8 = New DataColumn("Tot_S1_CodG8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodG8)

            Me.dcTot_S1_CodH1 = New DataColumn("Tot_S1_CodH1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodH1)

            Me.dcTot_S1_CodH3 = New DataColumn("Tot_S1_CodH3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodH3)

            Me.dcTot_S1_CodH4 = New DataColumn("Tot_S1_CodH4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodH4)

            Me.dcTot_S1_CodH5 = New DataColumn("Tot_S1_CodH5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodH5)

            Me.dcTot_S1_CodH8 = New DataColumn("Tot_S1_CodH8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodH8)

            Me.dcTot_S1_CodH9 = New DataColumn("Tot_S1_CodH9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodH9)

            Me.dcTot_S1_CodI1 = New DataColumn("Tot_S1_CodI1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodI1)

            Me.dcTot_S1_CodI2 = New DataColumn("Tot_S1_CodI2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodI2)

            Me.dcTot_S1_CodI4 = New DataColumn("Tot_S1_CodI4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodI4)

            Me.dcTot_S1_CodI5 = New DataColumn("Tot_S1_CodI5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodI5)

            Me.dcTot_S1_CodI7 = New DataColumn("Tot_S1_CodI7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodI7)

            Me.dcTot_S1_CodI8 = New DataColumn("Tot_S1_CodI8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodI8)

            Me.dcTot_S1_CodI9 = New DataColumn("Tot_S1_CodI9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodI9)

            Me.dcTot_S1_CodL1 = New DataColumn("Tot_S1_CodL1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodL1)

            Me.dcTot_S1_CodL2 = New DataColumn("Tot_S1_CodL2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodL2)

            Me.dcTot_S1_CodL3 = New DataColumn("Tot_S1_CodL3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodL3)

            Me.dcTot_S1_CodL4 = New DataColumn("Tot_S1_CodL4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodL4)

            Me.dcTot_S1_CodL5 = New DataColumn("Tot_S1_CodL5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodL5)

            Me.dcTot_S1_CodL6 = New DataColumn("Tot_S1_CodL6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodL6)

            Me.dcTot_S1_CodL7 = New DataColumn("Tot_S1_CodL7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodL7)

            Me.dcTot_S1_CodL8 = New DataColumn("Tot_S1_CodL8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodL8)

            Me.dcTot_S1_CodL9 = New DataColumn("Tot_S1_CodL9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodL9)

            Me.dcTot_S1_CodM1 = New DataColumn("Tot_S1_CodM1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodM1)

            Me.dcTot_S1_CodM2 = New DataColumn("Tot_S1_CodM2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodM2)

            Me.dcTot_S1_CodM3 = New DataColumn("Tot_S1_CodM3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodM3)

            Me.dcTot_S1_CodM4 = New DataColumn("Tot_S1_CodM4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodM4)

            Me.dcTot_S1_CodM5 = New DataColumn("Tot_S1_CodM5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodM5)

            Me.dcTot_S1_CodM8 = New DataColumn("Tot_S1_CodM8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodM8)

            Me.dcTot_S1_CodM9 = New DataColumn("Tot_S1_CodM9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodM9)

            Me.dcTot_S1_CodN1 = New DataColumn("Tot_S1_CodN1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodN1)

            Me.dcTot_S1_CodN2 = New DataColumn("Tot_S1_CodN2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodN2)

            Me.dcTot_S1_CodN3 = New DataColumn("Tot_S1_CodN3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodN3)

            Me.dcTot_S1_CodN4 = New DataColumn("Tot_S1_CodN4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodN4)

            Me.dcTot_S1_CodN5 = New DataColumn("Tot_S1_CodN5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodN5)

            Me.dcTot_S1_CodN6 = New DataColumn("Tot_S1_CodN6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodN6)

            'Chiavi non visibili in stampa o riferimento
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Sys_NumArc holds three characters at most. As a key part, it must hold a non-null
            ' value before the row is added, since the primary key forbids DBNull in each of its
            ' columns.
            dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(dcSys_NumArc)

            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' AllowDBNull False puts no burden on callers here, because AutoIncrement fills the
            ' column as soon as NewRow creates a row.
            dcSys_Identity.AllowDBNull = False
            ' With seed 1 and step 1, the first row created gets 1, the second 2, and so on.
            ' Removing a row does not lower the counter. Because Sys_Identity is not part of the
            ' unique constraint, the table does not reject a duplicate value written into it by a
            ' caller.
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)

            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Unlike Sys_Identity, Sys_NumDic has no AutoIncrement and no DefaultValue set, so a
            ' new row starts with DBNull here. Rows.Add raises NoNullAllowedException unless the
            ' caller assigns a number first.
            dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(dcSys_NumDic)

            ' TN17RecACEInn is added after the Sys_ columns, so they are not the last columns in
            ' the table. Code that finds them by counting back from the end would get this column
            ' instead.
            Me.dcTN17RecACEInn = New DataColumn("TN17RecACEInn", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTN17RecACEInn)


            ' The third argument True makes this the table's primary key, over ChiavePadre,
            ' ChiaveCustom and Sys_NumArc in that order. Rows ("A001","X1","001") and
            ' ("A001","X1","002") can coexist, but while constraints are enforced, adding a second
            ' ("A001","X1","001") raises ConstraintException. Rows.Find takes the three values in
            ' the same order. The constraint can only be added once all three columns are in
            ' Columns, which is why it is the last step. With CaseSensitive False, "a001" and
            ' "A001" count as the same key value.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_122", New DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcSys_NumArc}, True))

        End Sub



#End Region

    End Class


End Class
