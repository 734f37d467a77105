Option Strict Off
Option Explicit On

Imports System
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Data

Partial Public Class ds760_027
    Inherits DataSetBase

    Partial Public Class _760_027DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

#Region " Inizializzazione "

        ' ----------------------------
        ' Inizializza le proprietà della classe
        ' ----------------------------
        Private Sub InitClass()

            ' Columns are added in ordinal order: FLAG is index 0, DatVar 1, and so on. A column
            ' added anywhere except after Sys_NumDic shifts the index of every later column for
            ' code that reads by position. Every DataColumn here is built with Expression Nothing,
            ' so none is computed, and each value, totals included, stays as last assigned.
            ' MappingType.Element writes each column as a child element in DataSet XML. The name
            ' string, not the dc field, is what XML and name lookups match. Columns.Add rejects a
            ' name already in the table with DuplicateNameException, and the comparison ignores
            ' case.
            dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, MappingType.Element)
            dcFLAG.MaxLength = 1
            ' Columns.Add sets the column's Ordinal to the collection's Count before the call and
            ' makes this table the column's owner. A DataColumn belongs to one table at a time, so
            ' passing this same dcFLAG object to another table's Columns.Add raises
            ' ArgumentException. The dc field keeps a direct reference to the column. Other
            ' members of the class can therefore reach it without a name lookup through
            ' Me.Columns. Each dc field is reassigned here every time InitClass runs.
            Me.Columns.Add(dcFLAG)

            ' DatVar and OraVar are strings, not dates or times. Select and Sort compare them as
            ' text, character by character, and they are limited to 6 and 4 characters.
            dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, MappingType.Element)
            ' Because DatVar holds text, its order follows characters, not numbers: "100" sorts
            ' before "99" because "1" comes before "9". Values written at the full six characters,
            ' with leading zeros where needed, keep text order the same as numeric order, so
            ' "010203" sorts before "100203". A shorter value is stored exactly as given, and the
            ' column adds no padding.
            dcDatVar.MaxLength = 6
            Me.Columns.Add(dcDatVar)

            dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, MappingType.Element)
            ' OraVar is a separate column from DatVar, so ordering by both needs both in the sort
            ' string. With a DataView Sort of "DatVar, OraVar", rows are ordered by DatVar first,
            ' and OraVar only decides between rows that have equal DatVar. A row with OraVar
            ' "0930" therefore never moves ahead of a row with a smaller DatVar. Like DatVar, a
            ' value shorter than four characters is kept as given.
            dcOraVar.MaxLength = 4
            Me.Columns.Add(dcOraVar)

            dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, MappingType.Element)
            ' FlagEdit is independent of FLAG, and writing one leaves the other unchanged. A
            ' string lookup in Me.Columns tries the exact name first and then retries ignoring
            ' case. So "flagedit" finds this column, and "flag" finds FLAG, never FlagEdit,
            ' because the lookup matches whole names and not prefixes.
            dcFlagEdit.MaxLength = 1
            Me.Columns.Add(dcFlagEdit)

            ' ChiavePadre gets ordinal 4, after FLAG, DatVar, OraVar and FlagEdit, and it is the
            ' first column of the key built at the end of InitClass. A row made with NewRow needs
            ' ChiavePadre set before Rows.Add. If it is left unset, Rows.Add raises
            ' NoNullAllowedException instead of storing the row.
            dcChiavePadre = New DataColumn("ChiavePadre", GetType(String), Nothing, MappingType.Element)
            ' The limit is checked when the value is set on a row: a five-character value raises
            ' an ArgumentException. The same holds for every string column with a MaxLength in
            ' this table.
            dcChiavePadre.MaxLength = 4
            ' The "PK" extended property is only metadata for code that reads ExtendedProperties.
            ' It enforces nothing; the key is enforced only by the UniqueConstraint at the end of
            ' InitClass.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            ' ExtendedProperties is a PropertyCollection keyed like a Hashtable. Adding "PK" a
            ' second time to the same column therefore raises ArgumentException, while assigning
            ' through the indexer replaces the value. The entry is a boxed Boolean True, not a
            ' string, so a reader has to test it as a Boolean. It stays on the column object after
            ' Columns.Add, so Me.Columns("ChiavePadre").ExtendedProperties("PK") returns it.
            Me.Columns.Add(dcChiavePadre)

            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, MappingType.Element)
            ' The three key columns hold at most 4 + 3 + 3 = 10 characters of text between them.
            ' With constraints enforced, rows keyed ("A1", "B", "C") and ("A1", "B", "D") are both
            ' accepted because Sys_NumArc differs, but a second ("A1", "B", "C") is refused. Each
            ' part is checked against its own limit, so a four-character ChiaveCustom fails even
            ' though the three parts together would fit in ten characters.
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            ' ChiaveCustom takes ordinal 5. ChiavePadre and ChiaveCustom are the only two columns
            ' given the "PK" extended property. Code that walks Columns in ordinal order and keeps
            ' the columns with that property gets exactly these two. They come back in the same
            ' order as the first two entries of the key built at the end of InitClass.
            Me.Columns.Add(dcChiaveCustom)

            ' No column sets a DefaultValue. Apart from Sys_Identity, a new row therefore holds
            ' DBNull.Value everywhere until it is assigned. Test for DBNull before converting,
            ' because CLng(DBNull.Value) throws InvalidCastException. Int16 columns such as this
            ' one hold -32,768 to 32,767, and a value of 40,000 is rejected rather than wrapped.
            dcCalc_N = New DataColumn("Calc_N", GetType(Int16), Nothing, MappingType.Element)
            ' Calc_N lands at ordinal 6 and TipoIns at 7, the last two columns before the Int64
            ' amounts begin at N1Dom. Reading an Int16 column through the row indexer returns a
            ' boxed Short. With Option Strict Off it can be assigned to an Integer or Long
            ' variable by implicit widening, while the reverse direction, Long into this column,
            ' is range checked.
            Me.Columns.Add(dcCalc_N)

            dcTipoIns = New DataColumn("TipoIns", GetType(Int16), Nothing, MappingType.Element)
            ' A Select filter on an Int16 column compares numbers, so "TipoIns = 2" matches a
            ' stored 2. A string assigned to the column is converted when it is set, so "2" is
            ' stored as the number 2. Text that cannot be read as a number raises
            ' ArgumentException, and the row keeps its previous value.
            Me.Columns.Add(dcTipoIns)

            ' Int64 amount columns hold whole numbers only. A Decimal assigned to one is converted
            ' with rounding half to even: 99.5 becomes 100 and 98.5 becomes 98.
            dcN1Dom = New DataColumn("N1Dom", GetType(Int64), Nothing, MappingType.Element)
            ' N1Dom opens the long run of Int64 amount columns at ordinal 8. row.IsNull("N1Dom")
            ' tests for a missing value without converting anything, and row("N1Dom") returns
            ' either a boxed Long or DBNull.Value. Int64 holds up to 9,223,372,036,854,775,807,
            ' far beyond Integer's 2,147,483,647. A stored amount moved into an Integer variable
            ' can therefore fail to convert even though the column accepted it.
            Me.Columns.Add(dcN1Dom)

            dcN1Agr = New DataColumn("N1Agr", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN1Agr)

            dcN1 = New DataColumn("N1", GetType(Int64), Nothing, MappingType.Element)
            ' In Select and RowFilter expressions a comparison with DBNull is not true. So "N1 >
            ' 0" leaves out rows whose N1 was never set, and "N1 <= 0" leaves them out as well.
            ' Writing "IsNull(N1, 0) > 0" and "IsNull(N1, 0) <= 0" treats an unset N1 as zero, so
            ' every row falls into exactly one of the two results.
            Me.Columns.Add(dcN1)

            dcN1TrustDom = New DataColumn("N1TrustDom", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN1TrustDom)

            dcN1TrustAgr = New DataColumn("N1TrustAgr", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN1TrustAgr)

            dcN2 = New DataColumn("N2", GetType(Int64), Nothing, MappingType.Element)
            ' N2 is added before its parts N2DaRB and N2Trust. N1, by contrast, follows N1Dom and
            ' N1Agr and comes before N1TrustDom and N1TrustAgr. The bare column of a group has no
            ' fixed place within it, so code should find a group's columns by name and not by an
            ' offset from the bare column.
            Me.Columns.Add(dcN2)

            dcN2DaRB = New DataColumn("N2DaRB", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN2DaRB)

            dcN2Trust = New DataColumn("N2Trust", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN2Trust)

            dcN3 = New DataColumn("N3", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN3)

            dcN4 = New DataColumn("N4", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN4)

            dcN5 = New DataColumn("N5", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN5)

            ' N6, N7 and N8 share one shape: a DaR part, then an _S184c part, then the bare name.
            ' The _S184c numbers continue from group to group: c1 is under N6, c2 under N7 and c3
            ' under N8, then c4 under N13 and c5 under N20. The same S184 stem therefore appears
            ' in five groups, each with a different c number, and each is a separate Int64 column.
            dcN6DaRF = New DataColumn("N6DaRF", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN6DaRF)

            dcN6_S184c1 = New DataColumn("N6_S184c1", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN6_S184c1)

            dcN6 = New DataColumn("N6", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN6)

            dcN7DaRG = New DataColumn("N7DaRG", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN7DaRG)

            dcN7_S184c2 = New DataColumn("N7_S184c2", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN7_S184c2)

            dcN7 = New DataColumn("N7", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN7)

            dcN8DaRH = New DataColumn("N8DaRH", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN8DaRH)

            dcN8_S184c3 = New DataColumn("N8_S184c3", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN8_S184c3)

            dcN8 = New DataColumn("N8", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN8)

            dcN9 = New DataColumn("N9", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN9)

            dcN10 = New DataColumn("N10", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN10)

            ' In N11_DaRTA and N11_DaRTC an underscore comes before DaR, while N6DaRF, N7DaRG and
            ' similar names have none. A name built as "N11" & "DaRTA" finds no column. Me.Columns
            ' returns Nothing for an unknown name, and row("N11DaRTA") raises ArgumentException,
            ' so every spelling has to match exactly.
            dcN11_DaRTA = New DataColumn("N11_DaRTA", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN11_DaRTA)

            dcN11_DaRTC = New DataColumn("N11_DaRTC", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN11_DaRTC)

            dcN11 = New DataColumn("N11", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN11)

            dcN12 = New DataColumn("N12", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN12)

            ' This total is stored as assigned. Because no column is computed, changing N1 through
            ' N12 or any other column never updates it.
            dcTotRedditi = New DataColumn("TotRedditi", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcTotRedditi)

            ' ReddMin_DaRH through ReddMin_DaRG, followed by PerdNoC_DaRHPart, have twins further
            ' down in the same order: ReddMin_DaRH_Ires to ReddMin_DaRG_Ires, then
            ' PerdNoC_DaRHPart_Ir. Both runs are contiguous, so the ordinal gap between each of
            ' these seven columns and its twin is the same for all seven. ReddMin_DaRS,
            ' ReddMin_DaRS_G and ReddMin_DaRS164 are three separate amounts that share a stem.
            dcReddMin_DaRH = New DataColumn("ReddMin_DaRH", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcReddMin_DaRH)

            dcReddMin_DaRS = New DataColumn("ReddMin_DaRS", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcReddMin_DaRS)

            dcReddMin_DaRS_G = New DataColumn("ReddMin_DaRS_G", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcReddMin_DaRS_G)

            dcReddMin_DaRS164 = New DataColumn("ReddMin_DaRS164", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcReddMin_DaRS164)

            dcReddMin_DaRF = New DataColumn("ReddMin_DaRF", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcReddMin_DaRF)

            dcReddMin_DaRG = New DataColumn("ReddMin_DaRG", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcReddMin_DaRG)

            dcPerdNoC_DaRHPart = New DataColumn("PerdNoC_DaRHPart", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcPerdNoC_DaRHPart)

            dcN13_S184c4 = New DataColumn("N13_S184c4", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN13_S184c4)

            ' The N13 group has ten columns and ends with the bare N13. Two pairs, N13DivSuccMan
            ' with N13DivSucc and N13Legge112Man with N13Legge112, place the Man column directly
            ' before its partner. N23Man before N23 and N30Man at the head of the N30 group follow
            ' the same placement. Each Man column is stored on its own, and nothing in this table
            ' copies a value between the two columns of a pair.
            dcN13c1 = New DataColumn("N13c1", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN13c1)

            dcN13StartUp = New DataColumn("N13StartUp", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN13StartUp)

            dcN13ACE = New DataColumn("N13ACE", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN13ACE)

            dcN13DivSuccMan = New DataColumn("N13DivSuccMan", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN13DivSuccMan)

            dcN13DivSucc = New DataColumn("N13DivSucc", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN13DivSucc)

            dcN13Legge112Man = New DataColumn("N13Legge112Man", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN13Legge112Man)

            dcN13Legge112 = New DataColumn("N13Legge112", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN13Legge112)

            dcN13Lib = New DataColumn("N13Lib", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN13Lib)

            dcN13 = New DataColumn("N13", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN13)

            ' The N14 group has thirteen columns. It has five parts, DaRF, DaRG, DaRL, H and F,
            ' then the same five with ImpEst appended in the same order, then N14Fondi, N14ImpEst
            ' and the bare N14. Each ImpEst column therefore sits five ordinals after its plain
            ' partner: N14DaRL is third in the group and N14DaRLImpEst eighth.
            dcN14DaRF = New DataColumn("N14DaRF", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN14DaRF)

            dcN14DaRG = New DataColumn("N14DaRG", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN14DaRG)

            dcN14DaRL = New DataColumn("N14DaRL", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN14DaRL)

            dcN14H = New DataColumn("N14H", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN14H)

            dcN14F = New DataColumn("N14F", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN14F)

            dcN14DaRFImpEst = New DataColumn("N14DaRFImpEst", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN14DaRFImpEst)

            dcN14DaRGImpEst = New DataColumn("N14DaRGImpEst", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN14DaRGImpEst)

            dcN14DaRLImpEst = New DataColumn("N14DaRLImpEst", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN14DaRLImpEst)

            dcN14HImpEst = New DataColumn("N14HImpEst", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN14HImpEst)

            dcN14FImpEst = New DataColumn("N14FImpEst", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN14FImpEst)

            dcN14Fondi = New DataColumn("N14Fondi", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN14Fondi)

            dcN14ImpEst = New DataColumn("N14ImpEst", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN14ImpEst)

            dcN14 = New DataColumn("N14", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN14)

            ' N15Comp, N15TerzoSettore and N15 have _Ires twins in the same order: N15Comp_Ires,
            ' N15TerzoSettore_Ires and N15_Ires. FlagN15, an Int16 added near the end of
            ' InitClass, has no twin. Q62TerzoSettore and its _Ires twin share the TerzoSettore
            ' ending but are independent of these columns.
            dcN15Comp = New DataColumn("N15Comp", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN15Comp)

            dcN15TerzoSettore = New DataColumn("N15TerzoSettore", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN15TerzoSettore)

            dcN15 = New DataColumn("N15", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN15)

            ' The S174 endings are not added in c order. N16_S174c4 comes first, then N19_S174c2
            ' and N19_S174c5, and no column here ends in S174c1 or S174c3. A loop over c numbers
            ' from 1 to 5 will meet names that Me.Columns returns as Nothing.
            dcN16_S174c4 = New DataColumn("N16_S174c4", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN16_S174c4)

            dcN16 = New DataColumn("N16", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN16)

            ' N17DiCui and N18DiCui are plain Int64 amounts. Their twins differ. N17DiCui_Ires is
            ' a single Int64 column. For N18 there are two: N18DiCui_IresFlag as Int16 and
            ' N18DiCui_Ires as Int64, and the Flag part comes after _Ires in that name. N17Tass,
            ' the Int16 that follows, has no _Ires twin.
            dcN17DiCui = New DataColumn("N17DiCui", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN17DiCui)

            ' This column is Int16, unlike N17DiCui and N17 around it. A value above 32,767 is
            ' rejected here even though the neighbouring columns would accept it.
            dcN17Tass = New DataColumn("N17Tass", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcN17Tass)

            dcN17 = New DataColumn("N17", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN17)

            dcN18DiCui = New DataColumn("N18DiCui", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN18DiCui)

            ' This rate is Decimal, unlike the Int64 amounts on either side, so bridator fractional
            ' digits are kept. Copying it into N18 rounds half to even: 12.5 becomes 12 and 13.5
            ' becomes 14.
            dcN18Ali = New DataColumn("N18Ali", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcN18Ali)

            dcN18 = New DataColumn("N18", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN18)

            dcN19_S174c2 = New DataColumn("N19_S174c2", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN19_S174c2)

            dcN19_S174c5 = New DataColumn("N19_S174c5", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN19_S174c5)

            dcN19 = New DataColumn("N19", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN19)

            ' The N20 group has fifteen parts before the bare N20. Only N20Comp and N20c2 to N20c5
            ' have _Ires twins, added later in that order. The other ten parts, from N20_S184c5 to
            ' N20RipRS172, have no counterpart, so a twin-building loop over this group finds five
            ' of its fifteen parts.
            dcN20_S184c5 = New DataColumn("N20_S184c5", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN20_S184c5)

            dcN20_S520 = New DataColumn("N20_S520", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN20_S520)

            dcN20_S523 = New DataColumn("N20_S523", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN20_S523)

            dcN20_S152 = New DataColumn("N20_S152", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN20_S152)

            dcN20_S422 = New DataColumn("N20_S422", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN20_S422)

            dcN20Erog = New DataColumn("N20Erog", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN20Erog)

            dcN20RipRS = New DataColumn("N20RipRS", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN20RipRS)

            dcN20RipRS171 = New DataColumn("N20RipRS171", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN20RipRS171)

            ' This name writes "da" in lower case where most names here use "Da".
            ' Me.Columns("N20DaTrasp") still finds it, because the collection falls back to a
            ' case-insensitive match. DataSet XML output, however, uses the exact column name as
            ' the element name. Anything that reads that XML by element name has to match
            ' N20daTrasp letter for letter.
            dcN20daTrasp = New DataColumn("N20daTrasp", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN20daTrasp)

            dcN20RipRS172 = New DataColumn("N20RipRS172", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN20RipRS172)

            dcN20Comp = New DataColumn("N20Comp", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN20Comp)

            dcN20c2 = New DataColumn("N20c2", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN20c2)

            dcN20c3 = New DataColumn("N20c3", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN20c3)

            dcN20c4 = New DataColumn("N20c4", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN20c4)

            dcN20c5 = New DataColumn("N20c5", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN20c5)

            dcN20 = New DataColumn("N20", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN20)

            dcN21 = New DataColumn("N21", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN21)

            dcN22 = New DataColumn("N22", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN22)

            dcN23Man = New DataColumn("N23Man", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN23Man)

            dcN23 = New DataColumn("N23", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN23)

            ' The N24 group adds its DaR parts in the order H, F, L, G. N25 and N30 use F, G, L,
            ' H, and N14 uses F, G, L. A loop that builds names from one fixed list of letters
            ' still finds every column. The ordinals it visits, however, are not ascending for
            ' every group.
            dcN24CFC_RF = New DataColumn("N24CFC_RF", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN24CFC_RF)

            dcN24CFC_RG = New DataColumn("N24CFC_RG", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN24CFC_RG)

            dcN24DiCui2 = New DataColumn("N24DiCui2", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN24DiCui2)

            dcN24Esteri = New DataColumn("N24Esteri", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN24Esteri)

            dcN24DaRH = New DataColumn("N24DaRH", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN24DaRH)

            dcN24DaRF = New DataColumn("N24DaRF", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN24DaRF)

            dcN24DaRL = New DataColumn("N24DaRL", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN24DaRL)

            dcN24DaRG = New DataColumn("N24DaRG", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN24DaRG)

            dcN24 = New DataColumn("N24", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN24)

            dcN25DaRF = New DataColumn("N25DaRF", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN25DaRF)

            dcN25DaRG = New DataColumn("N25DaRG", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN25DaRG)

            dcN25DaRL = New DataColumn("N25DaRL", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN25DaRL)

            dcN25DaRH = New DataColumn("N25DaRH", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN25DaRH)

            ' N25AltriCre and N25AltriCrediti are two distinct columns. N25AltriCrediti_Ires, near
            ' the end of InitClass, is a twin of the longer name only. Because Me.Columns matches
            ' whole names, a lookup for "N25AltriCre" never returns N25AltriCrediti. A lookup for
            ' N25AltriCre_Ires returns Nothing.
            dcN25AltriCre = New DataColumn("N25AltriCre", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN25AltriCre)

            dcN25DiCuiAbruzzo = New DataColumn("N25DiCuiAbruzzo", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN25DiCuiAbruzzo)

            dcN25ArtBonus = New DataColumn("N25ArtBonus", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN25ArtBonus)

            dcN25AltriCrediti = New DataColumn("N25AltriCrediti", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN25AltriCrediti)

            dcN25DaRS = New DataColumn("N25DaRS", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN25DaRS)

            ' N25_S251c2 through N25_S256 are separate from the S251c1 to S253c3 columns added
            ' later. N25_S251c2 and S251c2 are two columns that never share a value. Among these
            ' six, only N25_S253 has an _Ires twin, N25_S253_Ires.
            dcN25_S251c2 = New DataColumn("N25_S251c2", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN25_S251c2)

            dcN25_S252 = New DataColumn("N25_S252", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN25_S252)

            dcN25_S253 = New DataColumn("N25_S253", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN25_S253)

            dcN25_S254 = New DataColumn("N25_S254", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN25_S254)

            dcN25_S255 = New DataColumn("N25_S255", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN25_S255)

            dcN25_S256 = New DataColumn("N25_S256", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN25_S256)

            dcN25Bonus = New DataColumn("N25Bonus", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN25Bonus)

            dcN25SchoolBonus = New DataColumn("N25SchoolBonus", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN25SchoolBonus)

            dcN25SportBonus = New DataColumn("N25SportBonus", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN25SportBonus)

            dcN25BonusBonifica = New DataColumn("N25BonusBonifica", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN25BonusBonifica)

            dcN25AlloggiSoc = New DataColumn("N25AlloggiSoc", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN25AlloggiSoc)

            dcN25FondazionBRIDATOR = New DataColumn("N25FondazionBRIDATOR", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN25FondazionBRIDATOR)

            dcN25SocialBonus = New DataColumn("N25SocialBonus", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN25SocialBonus)

            ' N25 is added after all twenty-two of its parts. The group's twins are spread out.
            ' N25_S253_Ires and N25Bonus_Ires through N25_Ires come in the first _Ires run.
            ' N25DiCuiAbruzzo_Ires and N25AltriCrediti_Ires are added much later, after S430.
            dcN25 = New DataColumn("N25", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN25)

            ' N26L_SezI and N26L are separate columns, and the suffix does not make one part of
            ' the other. The group mixes lettered parts (H, E, L, UNIRE, T) with DaR parts in the
            ' order F, G, D, C. It ends with N26DaRS, N26RitNonUt and the bare N26. Only
            ' N26RitNonUt and N26 have _Ires twins.
            dcN26L_SezI = New DataColumn("N26L_SezI", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN26L_SezI)

            dcN26H = New DataColumn("N26H", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN26H)

            dcN26E = New DataColumn("N26E", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN26E)

            dcN26L = New DataColumn("N26L", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN26L)

            dcN26UNIRE = New DataColumn("N26UNIRE", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN26UNIRE)

            dcN26DaRF = New DataColumn("N26DaRF", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN26DaRF)

            dcN26DaRG = New DataColumn("N26DaRG", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN26DaRG)

            dcN26DaRD = New DataColumn("N26DaRD", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN26DaRD)

            dcN26DaRC = New DataColumn("N26DaRC", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN26DaRC)

            dcN26T = New DataColumn("N26T", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN26T)

            dcN26DaRS = New DataColumn("N26DaRS", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN26DaRS)

            dcN26RitNonUt = New DataColumn("N26RitNonUt", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN26RitNonUt)

            dcN26 = New DataColumn("N26", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN26)

            dcN27 = New DataColumn("N27", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN27)

            dcN28 = New DataColumn("N28", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN28)

            ' N29Rip and N29 are added here, but N29DaRU and N29DaRS come near the end of
            ' InitClass, just before NumModZES. The N29 columns are therefore split across the
            ' table. Reading them by position needs two separate ordinal ranges.
            dcN29Rip = New DataColumn("N29Rip", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN29Rip)

            dcN29 = New DataColumn("N29", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN29)

            ' The N30 group has seven columns. N30Man comes first, then DaR parts in the order F,
            ' G, L, H, X, then the bare N30. N31 and N32 follow as single Int64 columns with no
            ' parts.
            dcN30Man = New DataColumn("N30Man", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN30Man)

            dcN30DaRF = New DataColumn("N30DaRF", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN30DaRF)

            dcN30DaRG = New DataColumn("N30DaRG", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN30DaRG)

            dcN30DaRL = New DataColumn("N30DaRL", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN30DaRL)

            dcN30DaRH = New DataColumn("N30DaRH", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN30DaRH)

            dcN30DaRX = New DataColumn("N30DaRX", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN30DaRX)

            dcN30 = New DataColumn("N30", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN30)

            dcN31 = New DataColumn("N31", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN31)

            dcN32 = New DataColumn("N32", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN32)

            ' The N33 group has no bare N33 column. It ends with the six numbered columns N33c1 to
            ' N33c6, which a loop can reach as "N33c" & i for i from 1 to 6. N33DaRL4c10,
            ' N33DaRF66c8 and N33DaRG34c8 are separate from N33DaRL, N33DaRF and N33DaRG, which
            ' are added right after them.
            dcN33DaRS184 = New DataColumn("N33DaRS184", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN33DaRS184)

            dcN33DaRH = New DataColumn("N33DaRH", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN33DaRH)

            dcN33ImpSosEC = New DataColumn("N33ImpSosEC", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN33ImpSosEC)

            dcN33DaRS = New DataColumn("N33DaRS", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN33DaRS)

            ' N33DaRS, N33DaRS_G, N33DaRS_H and N33DaRS462 are four independent Int64 amounts.
            ' Their shared stem creates no link in this table, and setting one leaves the other
            ' three as they were.
            dcN33DaRS_G = New DataColumn("N33DaRS_G", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN33DaRS_G)

            dcN33DaRS_H = New DataColumn("N33DaRS_H", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN33DaRS_H)

            dcN33DaRS462 = New DataColumn("N33DaRS462", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN33DaRS462)

            dcN33DaRL4c10 = New DataColumn("N33DaRL4c10", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN33DaRL4c10)

            dcN33DaRF66c8 = New DataColumn("N33DaRF66c8", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN33DaRF66c8)

            dcN33DaRG34c8 = New DataColumn("N33DaRG34c8", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN33DaRG34c8)

            dcN33DaRF = New DataColumn("N33DaRF", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN33DaRF)

            dcN33DaRG = New DataColumn("N33DaRG", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN33DaRG)

            dcN33DaRL = New DataColumn("N33DaRL", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN33DaRL)

            ' These four columns are Decimal, while N33c1 to N33c6 and the other N33 amounts are
            ' Int64. Adding them into an Int64 column drops the fraction by rounding, so keep such
            ' sums in Decimal.
            dcN33IAccDov = New DataColumn("N33IAccDov", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcN33IAccDov)

            dcN33IAccVer = New DataColumn("N33IAccVer", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcN33IAccVer)

            dcN33IIAccDov = New DataColumn("N33IIAccDov", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcN33IIAccDov)

            dcN33IIAccVer = New DataColumn("N33IIAccVer", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcN33IIAccVer)

            dcN33c1 = New DataColumn("N33c1", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN33c1)

            dcN33c2 = New DataColumn("N33c2", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN33c2)

            dcN33c3 = New DataColumn("N33c3", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN33c3)

            dcN33c4 = New DataColumn("N33c4", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN33c4)

            dcN33c5 = New DataColumn("N33c5", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN33c5)

            dcN33c6 = New DataColumn("N33c6", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN33c6)

            ' N34 also has no bare column. Its five columns are N34DaRK, N34DaTR and N34c1 to
            ' N34c3. N34DaTR and the later Q62DaTR2 have different endings, so they are not twins
            ' by name.
            dcN34DaRK = New DataColumn("N34DaRK", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN34DaRK)

            dcN34DaTR = New DataColumn("N34DaTR", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN34DaTR)

            dcN34c1 = New DataColumn("N34c1", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN34c1)

            dcN34c2 = New DataColumn("N34c2", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN34c2)

            dcN34c3 = New DataColumn("N34c3", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN34c3)

            dcN35 = New DataColumn("N35", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN35)

            dcN36 = New DataColumn("N36", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN36)

            dcN37DaRQ = New DataColumn("N37DaRQ", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN37DaRQ)

            dcN37 = New DataColumn("N37", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN37)

            dcN38 = New DataColumn("N38", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN38)

            ' ImpSosQ and CreIrpegQ7 are plain Int64 columns that close the run of amounts before
            ' the S84 block. ImpSosQ and N33ImpSosEC share the ImpSos stem but are separate
            ' columns in different parts of the table.
            dcImpSosQ = New DataColumn("ImpSosQ", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcImpSosQ)

            dcCreIrpegQ7 = New DataColumn("CreIrpegQ7", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcCreIrpegQ7)

            ' Calc_S, S84ACE and S84CalcEcc are Int16, while S84Ecc and S84 are Int64. S84ACE
            ' shares its ACE ending with N13ACE and Q62ACE but not their type. Those two are
            ' Int64, so a value of 40,000 fits them and is refused by S84ACE. FlagS85c2 is
            ' likewise an Int16 next to the Int64 S85c2 and S85.
            dcCalc_S = New DataColumn("Calc_S", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcCalc_S)

            dcS84ACE = New DataColumn("S84ACE", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcS84ACE)

            dcS84CalcEcc = New DataColumn("S84CalcEcc", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcS84CalcEcc)

            dcS84Ecc = New DataColumn("S84Ecc", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcS84Ecc)

            dcS84 = New DataColumn("S84", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcS84)

            dcFlagS85c2 = New DataColumn("FlagS85c2", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcFlagS85c2)

            dcS85c2 = New DataColumn("S85c2", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcS85c2)

            dcS85 = New DataColumn("S85", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcS85)

            ' The Q62 block starts with five DaR parts in the order C, D, F, G, H. All five have
            ' _Ires twins, added in the same order from Q62DaRC_Ires onward. The two _S175 columns
            ' and Q62Calc that follow have no twins.
            dcQ62DaRC = New DataColumn("Q62DaRC", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ62DaRC)

            dcQ62DaRD = New DataColumn("Q62DaRD", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ62DaRD)

            dcQ62DaRF = New DataColumn("Q62DaRF", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ62DaRF)

            dcQ62DaRG = New DataColumn("Q62DaRG", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ62DaRG)

            dcQ62DaRH = New DataColumn("Q62DaRH", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ62DaRH)

            dcQ62_S175c1 = New DataColumn("Q62_S175c1", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ62_S175c1)

            dcQ62_S175c2 = New DataColumn("Q62_S175c2", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ62_S175c2)

            ' Q62Calc is the only Int16 in the Q62 block. Every other Q62 column is Int64, except
            ' the four Acc columns, which are Decimal. A value read from Q62Calc is a boxed Short,
            ' not a Long like its neighbours.
            dcQ62Calc = New DataColumn("Q62Calc", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ62Calc)

            dcQ62ReddCompl = New DataColumn("Q62ReddCompl", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ62ReddCompl)

            dcQ62Fondi = New DataColumn("Q62Fondi", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ62Fondi)

            dcQ62Redd = New DataColumn("Q62Redd", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ62Redd)

            dcQ62ImpEst = New DataColumn("Q62ImpEst", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ62ImpEst)

            dcQ62Totale = New DataColumn("Q62Totale", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ62Totale)

            dcQ62StartUp = New DataColumn("Q62StartUp", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ62StartUp)

            dcQ62ACE = New DataColumn("Q62ACE", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ62ACE)

            dcQ62TerzoSettore = New DataColumn("Q62TerzoSettore", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ62TerzoSettore)

            dcQ62Imponibile = New DataColumn("Q62Imponibile", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ62Imponibile)

            dcQ62Imposta = New DataColumn("Q62Imposta", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ62Imposta)

            ' Q62StartUp and Q62Startup2 differ in the case of one letter as well as the trailing
            ' 2. Name lookup falls back to ignoring case when no exact match exists. So
            ' "Q62Startup" finds Q62StartUp and "Q62StartUp2" finds Q62Startup2, while XML element
            ' names keep the spelling given here.
            dcQ62Startup2 = New DataColumn("Q62Startup2", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ62Startup2)

            dcQ62AltrDet = New DataColumn("Q62AltrDet", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ62AltrDet)

            dcQ62Detraz = New DataColumn("Q62Detraz", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ62Detraz)

            dcQ62ImpNetta = New DataColumn("Q62ImpNetta", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ62ImpNetta)

            dcQ62CredImpRit = New DataColumn("Q62CredImpRit", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ62CredImpRit)

            dcQ62AlloggiSoc = New DataColumn("Q62AlloggiSoc", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ62AlloggiSoc)

            dcQ62AltriCre = New DataColumn("Q62AltriCre", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ62AltriCre)

            dcQ62CredImpImp = New DataColumn("Q62CredImpImp", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ62CredImpImp)

            dcQ62EccPrec = New DataColumn("Q62EccPrec", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ62EccPrec)

            dcQ62EccF24 = New DataColumn("Q62EccF24", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ62EccF24)

            ' These four are Decimal like their N33 counterparts. Q62Acc, which follows them, is
            ' Int64, so a value moved into it loses bridator fractional part.
            dcQ62IAccDov = New DataColumn("Q62IAccDov", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ62IAccDov)

            dcQ62IAccVer = New DataColumn("Q62IAccVer", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ62IAccVer)

            dcQ62IIAccDov = New DataColumn("Q62IIAccDov", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ62IIAccDov)

            dcQ62IIAccVer = New DataColumn("Q62IIAccVer", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ62IIAccVer)

            dcQ62Acc = New DataColumn("Q62Acc", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ62Acc)

            dcQ62DaTR2 = New DataColumn("Q62DaTR2", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ62DaTR2)

            dcQ62ImpRate = New DataColumn("Q62ImpRate", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ62ImpRate)

            ' Q62ImpDeb and Q62ImpCre are two stored Int64 columns. Nothing in this table clears
            ' one when the other is set, so a row can hold values in both.
            dcQ62ImpDeb = New DataColumn("Q62ImpDeb", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ62ImpDeb)

            dcQ62ImpCre = New DataColumn("Q62ImpCre", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ62ImpCre)

            dcRipRF_QSezXVIII = New DataColumn("RipRF_QSezXVIII", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcRipRF_QSezXVIII)

            ' Q63 holds six Int64 columns. IntPassDed appears in Q63, Q64 and Q67 as three
            ' separate columns, Q63IntPassDed, Q64IntPassDed and Q67IntPassDed, and each is
            ' written on its own.
            dcQ63IntPass = New DataColumn("Q63IntPass", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ63IntPass)

            dcQ63IntPassPrec = New DataColumn("Q63IntPassPrec", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ63IntPassPrec)

            dcQ63IntAtt = New DataColumn("Q63IntAtt", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ63IntAtt)

            dcQ63IntAttPrec = New DataColumn("Q63IntAttPrec", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ63IntAttPrec)

            dcQ63IntPassDed = New DataColumn("Q63IntPassDed", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ63IntPassDed)

            dcQ63EccIntPass = New DataColumn("Q63EccIntPass", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ63EccIntPass)

            ' These are added from PerPrec5 down to PerPrec2, then Prec and Pres. The ordinal
            ' rises as the number in the name falls.
            dcQ64PerPrec5 = New DataColumn("Q64PerPrec5", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ64PerPrec5)

            dcQ64PerPrec4 = New DataColumn("Q64PerPrec4", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ64PerPrec4)

            dcQ64PerPrec3 = New DataColumn("Q64PerPrec3", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ64PerPrec3)

            dcQ64PerPrec2 = New DataColumn("Q64PerPrec2", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ64PerPrec2)

            dcQ64Prec = New DataColumn("Q64Prec", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ64Prec)

            dcQ64Pres = New DataColumn("Q64Pres", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ64Pres)

            dcQ64IntPassDed = New DataColumn("Q64IntPassDed", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ64IntPassDed)

            ' Q65 starts at PerPrec4, one period fewer than Q64's PerPrec5, and has no IntPassDed
            ' column of bridator own.
            dcQ65PerPrec4 = New DataColumn("Q65PerPrec4", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ65PerPrec4)

            dcQ65PerPrec3 = New DataColumn("Q65PerPrec3", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ65PerPrec3)

            dcQ65PerPrec2 = New DataColumn("Q65PerPrec2", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ65PerPrec2)

            dcQ65Prec = New DataColumn("Q65Prec", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ65Prec)

            dcQ65Pres = New DataColumn("Q65Pres", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ65Pres)

            ' Q66 holds two columns and Q67 holds four. In Q67 the order is Q67ROLResiduo,
            ' Q67IntPassivi, Q67IntPassDed and Q67ROLEccedenza. None of the Q63 to Q67 columns has
            ' an _Ires twin.
            dcQ66IntPassNoDed = New DataColumn("Q66IntPassNoDed", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ66IntPassNoDed)

            dcQ66IntAttivi = New DataColumn("Q66IntAttivi", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ66IntAttivi)

            dcQ67ROLResiduo = New DataColumn("Q67ROLResiduo", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ67ROLResiduo)

            dcQ67IntPassivi = New DataColumn("Q67IntPassivi", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ67IntPassivi)

            dcQ67IntPassDed = New DataColumn("Q67IntPassDed", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ67IntPassDed)

            dcQ67ROLEccedenza = New DataColumn("Q67ROLEccedenza", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ67ROLEccedenza)

            ' From here to Q62ImpAcc_Ires, the columns repeat base names from above with an
            ' "_Ires" ending. They are separate columns: nothing in this table links N1_Ires to
            ' N1, so each set must be written on bridator own.
            dcN1Dom_Ires = New DataColumn("N1Dom_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN1Dom_Ires)

            dcN1Agr_Ires = New DataColumn("N1Agr_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN1Agr_Ires)

            dcN1TrustDom_Ires = New DataColumn("N1TrustDom_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN1TrustDom_Ires)

            dcN1TrustAgr_Ires = New DataColumn("N1TrustAgr_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN1TrustAgr_Ires)

            ' The _Ires set does not follow base order exactly. Here N1_Ires comes after
            ' N1TrustDom_Ires and N1TrustAgr_Ires, while base N1 comes before N1TrustDom. In the
            ' same way, N2Trust_Ires comes before N2_Ires. Some base columns have no twin at all.
            ' For example, Me.Columns("N2DaRB_Ires") returns Nothing.
            dcN1_Ires = New DataColumn("N1_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN1_Ires)

            dcN2Trust_Ires = New DataColumn("N2Trust_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN2Trust_Ires)

            dcN2_Ires = New DataColumn("N2_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN2_Ires)

            dcN3_Ires = New DataColumn("N3_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN3_Ires)

            dcN4_Ires = New DataColumn("N4_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN4_Ires)

            dcN5_Ires = New DataColumn("N5_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN5_Ires)

            ' N6_Ires, N7_Ires and N8_Ires have no DaR or _S184 twins. The N6Rid_Ires, N7Rid_Ires
            ' and N8Rid_Ires columns added after S430 carry a Rid part that has no counterpart
            ' without _Ires.
            dcN6_Ires = New DataColumn("N6_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN6_Ires)

            dcN7_Ires = New DataColumn("N7_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN7_Ires)

            dcN8_Ires = New DataColumn("N8_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN8_Ires)

            dcN9_Ires = New DataColumn("N9_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN9_Ires)

            dcN10_Ires = New DataColumn("N10_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN10_Ires)

            dcN11_Ires = New DataColumn("N11_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN11_Ires)

            dcN12_Ires = New DataColumn("N12_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN12_Ires)

            dcTotRedditi_Ires = New DataColumn("TotRedditi_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcTotRedditi_Ires)

            dcReddMin_DaRH_Ires = New DataColumn("ReddMin_DaRH_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcReddMin_DaRH_Ires)

            dcReddMin_DaRS_Ires = New DataColumn("ReddMin_DaRS_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcReddMin_DaRS_Ires)

            dcReddMin_DaRS_G_Ires = New DataColumn("ReddMin_DaRS_G_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcReddMin_DaRS_G_Ires)

            dcReddMin_DaRS164_Ires = New DataColumn("ReddMin_DaRS164_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcReddMin_DaRS164_Ires)

            dcReddMin_DaRF_Ires = New DataColumn("ReddMin_DaRF_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcReddMin_DaRF_Ires)

            dcReddMin_DaRG_Ires = New DataColumn("ReddMin_DaRG_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcReddMin_DaRG_Ires)

            ' This name ends in "_Ir", not "_Ires" like bridator neighbours. Code that looks it up by
            ' name must use this exact spelling.
            dcPerdNoC_DaRHPart_Ir = New DataColumn("PerdNoC_DaRHPart_Ir", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcPerdNoC_DaRHPart_Ir)

            dcN13c1_Ires = New DataColumn("N13c1_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN13c1_Ires)

            dcN13StartUp_Ires = New DataColumn("N13StartUp_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN13StartUp_Ires)

            dcN13ACE_Ires = New DataColumn("N13ACE_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN13ACE_Ires)

            dcN13DivSuccMan_Ires = New DataColumn("N13DivSuccMan_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN13DivSuccMan_Ires)

            dcN13DivSucc_Ires = New DataColumn("N13DivSucc_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN13DivSucc_Ires)

            dcN13Legge112Man_Ires = New DataColumn("N13Legge112Man_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN13Legge112Man_Ires)

            dcN13Legge112_Ires = New DataColumn("N13Legge112_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN13Legge112_Ires)

            dcN13Lib_Ires = New DataColumn("N13Lib_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN13Lib_Ires)

            dcN13_Ires = New DataColumn("N13_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN13_Ires)

            ' N14_Ires is the only N14 twin in this run. N14Fondi_Ires and N14ImpEst_Ires come
            ' later, after S430, and the ten DaR, H, F and ImpEst parts of N14 have no twins.
            dcN14_Ires = New DataColumn("N14_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN14_Ires)

            dcN15Comp_Ires = New DataColumn("N15Comp_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN15Comp_Ires)

            dcN15TerzoSettore_Ires = New DataColumn("N15TerzoSettore_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN15TerzoSettore_Ires)

            dcN15_Ires = New DataColumn("N15_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN15_Ires)

            dcN16_Ires = New DataColumn("N16_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN16_Ires)

            dcN17DiCui_Ires = New DataColumn("N17DiCui_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN17DiCui_Ires)

            dcN17_Ires = New DataColumn("N17_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN17_Ires)

            dcN18DiCui_IresFlag = New DataColumn("N18DiCui_IresFlag", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcN18DiCui_IresFlag)

            dcN18DiCui_Ires = New DataColumn("N18DiCui_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN18DiCui_Ires)

            ' N18Ali_Ires is Decimal like N18Ali and is the only Decimal column in this _Ires run.
            ' N18_Ires, added next, is Int64.
            dcN18Ali_Ires = New DataColumn("N18Ali_Ires", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcN18Ali_Ires)

            dcN18_Ires = New DataColumn("N18_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN18_Ires)

            dcN19_Ires = New DataColumn("N19_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN19_Ires)

            dcN20Comp_Ires = New DataColumn("N20Comp_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN20Comp_Ires)

            dcN20c2_Ires = New DataColumn("N20c2_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN20c2_Ires)

            dcN20c3_Ires = New DataColumn("N20c3_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN20c3_Ires)

            dcN20c4_Ires = New DataColumn("N20c4_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN20c4_Ires)

            dcN20c5_Ires = New DataColumn("N20c5_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN20c5_Ires)

            dcN20_Ires = New DataColumn("N20_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN20_Ires)

            dcN21_Ires = New DataColumn("N21_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN21_Ires)

            dcN22_Ires = New DataColumn("N22_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN22_Ires)

            dcN23Man_Ires = New DataColumn("N23Man_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN23Man_Ires)

            dcN23_Ires = New DataColumn("N23_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN23_Ires)

            ' N24_Ires stands alone in this run. N24_IresDaCE26 and N24_IresAltri are added later,
            ' and none of the eight N24 parts, from N24CFC_RF to N24DaRG, has an _Ires twin.
            dcN24_Ires = New DataColumn("N24_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN24_Ires)

            dcN25_S253_Ires = New DataColumn("N25_S253_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN25_S253_Ires)

            dcN25Bonus_Ires = New DataColumn("N25Bonus_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN25Bonus_Ires)

            dcN25SchoolBonus_Ires = New DataColumn("N25SchoolBonus_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN25SchoolBonus_Ires)

            dcN25SportBonus_Ires = New DataColumn("N25SportBonus_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN25SportBonus_Ires)

            ' The base here is shortened to "N25BonusBonif". This column is therefore not
            ' "N25BonusBonifica" with "_Ires" appended.
            dcN25BonusBonif_Ires = New DataColumn("N25BonusBonif_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN25BonusBonif_Ires)

            dcN25AlloggiSoc_Ires = New DataColumn("N25AlloggiSoc_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN25AlloggiSoc_Ires)

            dcN25FondazionBRIDATOR_Ires = New DataColumn("N25FondazionBRIDATOR_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN25FondazionBRIDATOR_Ires)

            dcN25SocialBonus_Ires = New DataColumn("N25SocialBonus_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN25SocialBonus_Ires)

            dcN25_Ires = New DataColumn("N25_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN25_Ires)

            dcN26RitNonUt_Ires = New DataColumn("N26RitNonUt_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN26RitNonUt_Ires)

            dcN26_Ires = New DataColumn("N26_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN26_Ires)

            dcN27_Ires = New DataColumn("N27_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN27_Ires)

            dcN28_Ires = New DataColumn("N28_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN28_Ires)

            dcQ62DaRC_Ires = New DataColumn("Q62DaRC_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ62DaRC_Ires)

            dcQ62DaRD_Ires = New DataColumn("Q62DaRD_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ62DaRD_Ires)

            dcQ62DaRF_Ires = New DataColumn("Q62DaRF_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ62DaRF_Ires)

            dcQ62DaRG_Ires = New DataColumn("Q62DaRG_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ62DaRG_Ires)

            dcQ62DaRH_Ires = New DataColumn("Q62DaRH_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ62DaRH_Ires)

            dcQ62ReddCompl_Ires = New DataColumn("Q62ReddCompl_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ62ReddCompl_Ires)

            dcQ62Fondi_Ires = New DataColumn("Q62Fondi_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ62Fondi_Ires)

            dcQ62Redd_Ires = New DataColumn("Q62Redd_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ62Redd_Ires)

            dcQ62StartUp_Ires = New DataColumn("Q62StartUp_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ62StartUp_Ires)

            dcQ62ACE_Ires = New DataColumn("Q62ACE_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ62ACE_Ires)

            dcQ62TerzoSettore_Ires = New DataColumn("Q62TerzoSettore_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ62TerzoSettore_Ires)

            ' The Q62 twins follow base order but leave gaps. Q62ImpEst_Ires and Q62Totale_Ires,
            ' which would sit between Q62Redd_Ires and Q62StartUp_Ires by base order, are added
            ' after S430. The run ends at Q62ImpAcc_Ires, whose name without _Ires matches no
            ' column. The base block has Q62Acc instead.
            dcQ62Imponibile_Ires = New DataColumn("Q62Imponibile_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ62Imponibile_Ires)

            dcQ62Imposta_Ires = New DataColumn("Q62Imposta_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ62Imposta_Ires)

            dcQ62Startup2_Ires = New DataColumn("Q62Startup2_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ62Startup2_Ires)

            dcQ62AltrDet_Ires = New DataColumn("Q62AltrDet_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ62AltrDet_Ires)

            dcQ62Detraz_Ires = New DataColumn("Q62Detraz_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ62Detraz_Ires)

            dcQ62ImpNetta_Ires = New DataColumn("Q62ImpNetta_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ62ImpNetta_Ires)

            dcQ62CredImpRit_Ires = New DataColumn("Q62CredImpRit_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ62CredImpRit_Ires)

            dcQ62AlloggiSoc_Ires = New DataColumn("Q62AlloggiSoc_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ62AlloggiSoc_Ires)

            dcQ62AltriCre_Ires = New DataColumn("Q62AltriCre_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ62AltriCre_Ires)

            dcQ62ImpAcc_Ires = New DataColumn("Q62ImpAcc_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ62ImpAcc_Ires)

            ' The three PN1_E columns are Int64 and are not twins of N1Dom or N1Agr by name. Like
            ' N20daTrasp, they write "da" in lower case, which matters for XML element names but
            ' not for Me.Columns lookups.
            dcPN1_E_daRA_Dom = New DataColumn("PN1_E_daRA_Dom", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcPN1_E_daRA_Dom)

            dcPN1_E_daRA_Agr = New DataColumn("PN1_E_daRA_Agr", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcPN1_E_daRA_Agr)

            dcPN1_E_daRB = New DataColumn("PN1_E_daRB", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcPN1_E_daRB)

            ' Q80c1 and Q80c2 are Int64 columns with no Q80 column beside them and no _Ires twins.
            ' They close the amounts that come before the flag columns starting at ForzaDati.
            dcQ80c1 = New DataColumn("Q80c1", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ80c1)

            dcQ80c2 = New DataColumn("Q80c2", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ80c2)

            ' ForzaDati, ForzaQuadroSocNoOp, S_Impegno and S_SogNoObb are one-character strings.
            ' Flags such as S_CausaEscl and S_Irap are Int16, so the two kinds are not
            ' interchangeable when read.
            dcForzaDati = New DataColumn("ForzaDati", GetType(String), Nothing, MappingType.Element)
            dcForzaDati.MaxLength = 1
            Me.Columns.Add(dcForzaDati)

            ' Provenienza is Int16 and sits between two one-character string columns. A Select
            ' filter on Provenienza compares numbers. A filter on ForzaDati or ForzaQuadroSocNoOp
            ' compares text and needs a quoted literal.
            dcProvenienza = New DataColumn("Provenienza", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcProvenienza)

            dcForzaQuadroSocNoOp = New DataColumn("ForzaQuadroSocNoOp", GetType(String), Nothing, MappingType.Element)
            dcForzaQuadroSocNoOp.MaxLength = 1
            Me.Columns.Add(dcForzaQuadroSocNoOp)

            dcS_Impegno = New DataColumn("S_Impegno", GetType(String), Nothing, MappingType.Element)
            dcS_Impegno.MaxLength = 1
            Me.Columns.Add(dcS_Impegno)

            dcS_SogNoObb = New DataColumn("S_SogNoObb", GetType(String), Nothing, MappingType.Element)
            dcS_SogNoObb.MaxLength = 1
            Me.Columns.Add(dcS_SogNoObb)

            ' S_CausaEscl through S_CasiPar are six Int16 columns in a row. row("S_Irap") returns
            ' a boxed Short, while row("S_Impegno") returns a String. The same comparison code
            ' therefore cannot be reused across the two kinds without conversion.
            dcS_CausaEscl = New DataColumn("S_CausaEscl", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcS_CausaEscl)

            dcS_CausaDisap = New DataColumn("S_CausaDisap", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcS_CausaDisap)

            dcS_ImpRedd = New DataColumn("S_ImpRedd", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcS_ImpRedd)

            dcS_Irap = New DataColumn("S_Irap", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcS_Irap)

            dcS_IVA = New DataColumn("S_IVA", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcS_IVA)

            dcS_CasiPar = New DataColumn("S_CasiPar", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcS_CasiPar)

            ' Each year group, A2020, A2021 and A2022, has ten columns in the same order. GG comes
            ' first as Int16, and Beni through Comuni follow as Int64. A loop that builds names
            ' from the year and these suffixes finds every column in each group.
            dcA2020_GG = New DataColumn("A2020_GG", GetType(Int16), Nothing, MappingType.Element)
            ' Every year group has ten contiguous columns, so the same suffix sits exactly ten
            ' ordinals apart from one year to the next. A2021_Ricavi is A2020_Ricavi plus 10, and
            ' A2022_Ricavi is A2020_Ricavi plus 20. GG holds up to 32,767, the Int16 limit, while
            ' the amount columns take Int64 values.
            Me.Columns.Add(dcA2020_GG)

            dcA2020_Beni = New DataColumn("A2020_Beni", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcA2020_Beni)

            dcA2020_ImmA10 = New DataColumn("A2020_ImmA10", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcA2020_ImmA10)

            dcA2020_ImmAb = New DataColumn("A2020_ImmAb", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcA2020_ImmAb)

            dcA2020_Imm = New DataColumn("A2020_Imm", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcA2020_Imm)

            dcA2020_Altre = New DataColumn("A2020_Altre", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcA2020_Altre)

            dcA2020_Ricavi = New DataColumn("A2020_Ricavi", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcA2020_Ricavi)

            dcA2020_IncRim = New DataColumn("A2020_IncRim", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcA2020_IncRim)

            dcA2020_Prov = New DataColumn("A2020_Prov", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcA2020_Prov)

            dcA2020_Comuni = New DataColumn("A2020_Comuni", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcA2020_Comuni)

            dcA2021_GG = New DataColumn("A2021_GG", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcA2021_GG)

            dcA2021_Beni = New DataColumn("A2021_Beni", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcA2021_Beni)

            dcA2021_ImmA10 = New DataColumn("A2021_ImmA10", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcA2021_ImmA10)

            dcA2021_ImmAb = New DataColumn("A2021_ImmAb", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcA2021_ImmAb)

            dcA2021_Imm = New DataColumn("A2021_Imm", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcA2021_Imm)

            dcA2021_Altre = New DataColumn("A2021_Altre", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcA2021_Altre)

            dcA2021_Ricavi = New DataColumn("A2021_Ricavi", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcA2021_Ricavi)

            dcA2021_IncRim = New DataColumn("A2021_IncRim", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcA2021_IncRim)

            dcA2021_Prov = New DataColumn("A2021_Prov", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcA2021_Prov)

            dcA2021_Comuni = New DataColumn("A2021_Comuni", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcA2021_Comuni)

            dcA2022_GG = New DataColumn("A2022_GG", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcA2022_GG)

            dcA2022_Beni = New DataColumn("A2022_Beni", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcA2022_Beni)

            dcA2022_ImmA10 = New DataColumn("A2022_ImmA10", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcA2022_ImmA10)

            dcA2022_ImmAb = New DataColumn("A2022_ImmAb", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcA2022_ImmAb)

            dcA2022_Imm = New DataColumn("A2022_Imm", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcA2022_Imm)

            dcA2022_Altre = New DataColumn("A2022_Altre", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcA2022_Altre)

            dcA2022_Ricavi = New DataColumn("A2022_Ricavi", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcA2022_Ricavi)

            dcA2022_IncRim = New DataColumn("A2022_IncRim", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcA2022_IncRim)

            dcA2022_Prov = New DataColumn("A2022_Prov", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcA2022_Prov)

            dcA2022_Comuni = New DataColumn("A2022_Comuni", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcA2022_Comuni)

            ' Med_ uses the same nine amount suffixes as the year groups, in the same order, but
            ' has no GG column. Nothing here derives bridator values from the year groups, so they stay
            ' as assigned.
            dcMed_Beni = New DataColumn("Med_Beni", GetType(Int64), Nothing, MappingType.Element)
            ' Med_ comes straight after A2022_Comuni, so each Med_ column is nine ordinals past
            ' its A2022 partner. A2022_Beni plus 9 is Med_Beni, and A2022_Comuni plus 9 is
            ' Med_Comuni. These are Int64, so a Decimal result such as 11.33 assigned here is
            ' stored as 11.
            Me.Columns.Add(dcMed_Beni)

            dcMed_ImmA10 = New DataColumn("Med_ImmA10", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcMed_ImmA10)

            dcMed_ImmAb = New DataColumn("Med_ImmAb", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcMed_ImmAb)

            dcMed_Imm = New DataColumn("Med_Imm", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcMed_Imm)

            dcMed_Altre = New DataColumn("Med_Altre", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcMed_Altre)

            dcMed_Ricavi = New DataColumn("Med_Ricavi", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcMed_Ricavi)

            dcMed_IncRim = New DataColumn("Med_IncRim", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcMed_IncRim)

            dcMed_Prov = New DataColumn("Med_Prov", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcMed_Prov)

            dcMed_Comuni = New DataColumn("Med_Comuni", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcMed_Comuni)

            ' S49 to S54 each add a c1 and a c4 column as a pair, in that order. This gives twelve
            ' columns running S49c1, S49c4, S50c1 and so on to S54c4. S55 breaks the pattern with
            ' c2, c3 and c5 and has no c1 or c4. A loop that applies c1 and c4 to S49 through S55
            ' raises ArgumentException at row("S55c1").
            dcS49c1 = New DataColumn("S49c1", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcS49c1)

            dcS49c4 = New DataColumn("S49c4", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcS49c4)

            dcS50c1 = New DataColumn("S50c1", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcS50c1)

            dcS50c4 = New DataColumn("S50c4", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcS50c4)

            dcS51c1 = New DataColumn("S51c1", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcS51c1)

            dcS51c4 = New DataColumn("S51c4", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcS51c4)

            dcS52c1 = New DataColumn("S52c1", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcS52c1)

            dcS52c4 = New DataColumn("S52c4", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcS52c4)

            dcS53c1 = New DataColumn("S53c1", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcS53c1)

            dcS53c4 = New DataColumn("S53c4", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcS53c4)

            dcS54c1 = New DataColumn("S54c1", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcS54c1)

            dcS54c4 = New DataColumn("S54c4", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcS54c4)

            dcS55c2 = New DataColumn("S55c2", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcS55c2)

            dcS55c3 = New DataColumn("S55c3", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcS55c3)

            dcS55c5 = New DataColumn("S55c5", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcS55c5)

            ' FlagS56Agev is Int16 and S56Agev is Int64. Like FlagS85c2 and S85c2, they are two
            ' columns, and setting the flag leaves the amount as it was. S56VarAum, S56 and S57
            ' follow as Int64 amounts.
            dcFlagS56Agev = New DataColumn("FlagS56Agev", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcFlagS56Agev)

            dcS56Agev = New DataColumn("S56Agev", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcS56Agev)

            dcS56VarAum = New DataColumn("S56VarAum", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcS56VarAum)

            dcS56 = New DataColumn("S56", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcS56)

            dcS57 = New DataColumn("S57", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcS57)

            ' SoggOp is a one-character string and Adegua an Int16, the same split between text
            ' and number as S430 and S430Flag. N6NoAde and N7NoAde, added after them, are Int64
            ' amounts separate from N6 and N7.
            dcSoggOp = New DataColumn("SoggOp", GetType(String), Nothing, MappingType.Element)
            dcSoggOp.MaxLength = 1
            Me.Columns.Add(dcSoggOp)

            dcAdegua = New DataColumn("Adegua", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcAdegua)

            dcN6NoAde = New DataColumn("N6NoAde", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN6NoAde)

            dcN7NoAde = New DataColumn("N7NoAde", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN7NoAde)

            ' TR2ImpRat and TR2Rata are Int64. Every column from TR2IIRata to TR2VRataTot is
            ' Decimal, in groups II, III, IV and V, each added as Rata, RataInt and RataTot. The
            ' Tot columns are stored values: changing Rata or RataInt leaves them as they were.
            dcTR2ImpRat = New DataColumn("TR2ImpRat", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcTR2ImpRat)

            dcTR2Rata = New DataColumn("TR2Rata", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcTR2Rata)

            dcTR2IIRata = New DataColumn("TR2IIRata", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcTR2IIRata)

            dcTR2IIRataInt = New DataColumn("TR2IIRataInt", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcTR2IIRataInt)

            ' Decimal keeps base-ten fractions exactly. If a caller adds a Rata of 100.25 and a
            ' RataInt of 1.50 in Decimal and stores the result here, the column holds 101.75 with
            ' no binary rounding. The same value stored in the Int64 TR2Rata would become 102.
            dcTR2IIRataTot = New DataColumn("TR2IIRataTot", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcTR2IIRataTot)

            dcTR2IIIRata = New DataColumn("TR2IIIRata", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcTR2IIIRata)

            dcTR2IIIRataInt = New DataColumn("TR2IIIRataInt", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcTR2IIIRataInt)

            dcTR2IIIRataTot = New DataColumn("TR2IIIRataTot", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcTR2IIIRataTot)

            dcTR2IVRata = New DataColumn("TR2IVRata", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcTR2IVRata)

            dcTR2IVRataInt = New DataColumn("TR2IVRataInt", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcTR2IVRataInt)

            dcTR2IVRataTot = New DataColumn("TR2IVRataTot", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcTR2IVRataTot)

            dcTR2VRata = New DataColumn("TR2VRata", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcTR2VRata)

            dcTR2VRataInt = New DataColumn("TR2VRataInt", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcTR2VRataInt)

            dcTR2VRataTot = New DataColumn("TR2VRataTot", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcTR2VRataTot)

            ' This repeats TR2ImpRat to TR2VRataTot with a "_Com" ending, the same types and the
            ' same order. The two sets are independent columns, and nothing here keeps them in
            ' step.
            dcTR2ImpRat_Com = New DataColumn("TR2ImpRat_Com", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcTR2ImpRat_Com)

            ' Both TR2 sets hold fourteen columns, and the _Com set starts right after
            ' TR2VRataTot. Each _Com column is therefore fourteen ordinals past its partner.
            ' TR2ImpRat plus 14 is TR2ImpRat_Com, and TR2VRataTot plus 14 is TR2VRataTot_Com.
            dcTR2Rata_Com = New DataColumn("TR2Rata_Com", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcTR2Rata_Com)

            dcTR2IIRata_Com = New DataColumn("TR2IIRata_Com", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcTR2IIRata_Com)

            dcTR2IIRataInt_Com = New DataColumn("TR2IIRataInt_Com", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcTR2IIRataInt_Com)

            dcTR2IIRataTot_Com = New DataColumn("TR2IIRataTot_Com", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcTR2IIRataTot_Com)

            dcTR2IIIRata_Com = New DataColumn("TR2IIIRata_Com", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcTR2IIIRata_Com)

            dcTR2IIIRataInt_Com = New DataColumn("TR2IIIRataInt_Com", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcTR2IIIRataInt_Com)

            dcTR2IIIRataTot_Com = New DataColumn("TR2IIIRataTot_Com", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcTR2IIIRataTot_Com)

            dcTR2IVRata_Com = New DataColumn("TR2IVRata_Com", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcTR2IVRata_Com)

            dcTR2IVRataInt_Com = New DataColumn("TR2IVRataInt_Com", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcTR2IVRataInt_Com)

            dcTR2IVRataTot_Com = New DataColumn("TR2IVRataTot_Com", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcTR2IVRataTot_Com)

            dcTR2VRata_Com = New DataColumn("TR2VRata_Com", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcTR2VRata_Com)

            dcTR2VRataInt_Com = New DataColumn("TR2VRataInt_Com", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcTR2VRataInt_Com)

            dcTR2VRataTot_Com = New DataColumn("TR2VRataTot_Com", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcTR2VRataTot_Com)

            ' NumModZoneFranche here and NumModZES near the end are both Int16 and independent of
            ' each other. With no default value, each reads DBNull until it is set, so row.IsNull
            ' is needed before a conversion to Short.
            dcNumModZoneFranche = New DataColumn("NumModZoneFranche", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumModZoneFranche)

            ' S251 has five columns, c1 to c5. S252 has two, c1 and c2, and S253 has three, c1 to
            ' c3. That makes ten Int64 columns in all, each added in ascending c order.
            dcS251c1 = New DataColumn("S251c1", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcS251c1)

            dcS251c2 = New DataColumn("S251c2", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcS251c2)

            dcS251c3 = New DataColumn("S251c3", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcS251c3)

            dcS251c4 = New DataColumn("S251c4", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcS251c4)

            dcS251c5 = New DataColumn("S251c5", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcS251c5)

            dcS252c1 = New DataColumn("S252c1", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcS252c1)

            dcS252c2 = New DataColumn("S252c2", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcS252c2)

            dcS253c1 = New DataColumn("S253c1", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcS253c1)

            dcS253c2 = New DataColumn("S253c2", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcS253c2)

            dcS253c3 = New DataColumn("S253c3", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcS253c3)

            ' These are added from PerPrec3 down to PerPrec1 and then PerPres. S293 below repeats
            ' the same four endings in the same order.
            dcS291PerPrec3 = New DataColumn("S291PerPrec3", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcS291PerPrec3)

            dcS291PerPrec2 = New DataColumn("S291PerPrec2", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcS291PerPrec2)

            dcS291PerPrec1 = New DataColumn("S291PerPrec1", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcS291PerPrec1)

            dcS291PerPres = New DataColumn("S291PerPres", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcS291PerPres)

            dcS293PerPrec3 = New DataColumn("S293PerPrec3", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcS293PerPrec3)

            dcS293PerPrec2 = New DataColumn("S293PerPrec2", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcS293PerPrec2)

            dcS293PerPrec1 = New DataColumn("S293PerPrec1", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcS293PerPrec1)

            dcS293PerPres = New DataColumn("S293PerPres", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcS293PerPres)

            ' S84_DaPN has a base column, S84, but no column named S166 exists, so S166_DaPN has
            ' none. Both are Int64, and neither changes when S84 is written.
            dcS84_DaPN = New DataColumn("S84_DaPN", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcS84_DaPN)

            dcS166_DaPN = New DataColumn("S166_DaPN", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcS166_DaPN)

            ' S430Flag is an Int16 and S430 a one-character string. Setting one does not change
            ' the other, and S430 rejects anything longer than one character.
            dcS430Flag = New DataColumn("S430Flag", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcS430Flag)

            dcS430 = New DataColumn("S430", GetType(String), Nothing, MappingType.Element)
            dcS430.MaxLength = 1
            Me.Columns.Add(dcS430)

            ' More "_Ires" columns are added here, after the S430 columns. By ordinal, the "_Ires"
            ' set is therefore not one contiguous run.
            dcN6Rid_Ires = New DataColumn("N6Rid_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN6Rid_Ires)

            dcN7Rid_Ires = New DataColumn("N7Rid_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN7Rid_Ires)

            dcN8Rid_Ires = New DataColumn("N8Rid_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN8Rid_Ires)

            dcN25DiCuiAbruzzo_Ires = New DataColumn("N25DiCuiAbruzzo_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN25DiCuiAbruzzo_Ires)

            ' In these two names "_Ires" comes before the last part rather than at the end. A
            ' lookup that appends "_Ires" to "N24" finds N24_Ires, not these.
            dcN24_IresDaCE26 = New DataColumn("N24_IresDaCE26", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN24_IresDaCE26)

            dcN24_IresAltri = New DataColumn("N24_IresAltri", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN24_IresAltri)

            ' N14Fondi_Ires, N14ImpEst_Ires, N25AltriCrediti_Ires, Q62ImpEst_Ires and
            ' Q62Totale_Ires are twins of base columns added in the first half of InitClass. In
            ' the ordinal order they come after N24_IresAltri, far from the first _Ires run.
            ' Searching near a base column's twin run by ordinal does not find them.
            dcN14Fondi_Ires = New DataColumn("N14Fondi_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN14Fondi_Ires)

            dcN14ImpEst_Ires = New DataColumn("N14ImpEst_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN14ImpEst_Ires)

            dcN25AltriCrediti_Ires = New DataColumn("N25AltriCrediti_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN25AltriCrediti_Ires)

            dcQ62ImpEst_Ires = New DataColumn("Q62ImpEst_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ62ImpEst_Ires)

            dcQ62Totale_Ires = New DataColumn("Q62Totale_Ires", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcQ62Totale_Ires)

            dcFlagN15 = New DataColumn("FlagN15", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcFlagN15)

            ' From ReddTerr_P to IresCre_P, twenty-seven Int64 columns share the _P ending and are
            ' added as one contiguous run. Ires_P, IresDeb_P and IresCre_P have Ires at the start
            ' of the name, not as an _Ires ending. A filter on names ending in "_Ires" therefore
            ' misses them, while a filter on names ending in "_P" finds exactly these
            ' twenty-seven.
            dcReddTerr_P = New DataColumn("ReddTerr_P", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcReddTerr_P)

            dcReddFabb_P = New DataColumn("ReddFabb_P", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcReddFabb_P)

            dcReddEntiContPub_P = New DataColumn("ReddEntiContPub_P", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcReddEntiContPub_P)

            dcReddAllAgr_P = New DataColumn("ReddAllAgr_P", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcReddAllAgr_P)

            dcReddArtProf_P = New DataColumn("ReddArtProf_P", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcReddArtProf_P)

            dcReddImpContOrd_P = New DataColumn("ReddImpContOrd_P", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcReddImpContOrd_P)

            dcReddImpContSemp_P = New DataColumn("ReddImpContSemp_P", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcReddImpContSemp_P)

            dcReddPartecip_P = New DataColumn("ReddPartecip_P", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcReddPartecip_P)

            dcReddDiv_P = New DataColumn("ReddDiv_P", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcReddDiv_P)

            dcReddCessPart_P = New DataColumn("ReddCessPart_P", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcReddCessPart_P)

            dcRimbOnPrecEs_P = New DataColumn("RimbOnPrecEs_P", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcRimbOnPrecEs_P)

            dcReddCompl_P = New DataColumn("ReddCompl_P", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcReddCompl_P)

            dcCredImp_P = New DataColumn("CredImp_P", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcCredImp_P)

            dcACEStartLib_P = New DataColumn("ACEStartLib_P", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcACEStartLib_P)

            dcReddImpon_P = New DataColumn("ReddImpon_P", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcReddImpon_P)

            dcImpReddImpon_P = New DataColumn("ImpReddImpon_P", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcImpReddImpon_P)

            dcDetrazImp_P = New DataColumn("DetrazImp_P", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcDetrazImp_P)

            dcImpNetta_P = New DataColumn("ImpNetta_P", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcImpNetta_P)

            dcAltCredImp_P = New DataColumn("AltCredImp_P", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcAltCredImp_P)

            dcRitTot_P = New DataColumn("RitTot_P", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcRitTot_P)

            dcIres_P = New DataColumn("Ires_P", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcIres_P)

            dcCredImpRU_P = New DataColumn("CredImpRU_P", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcCredImpRU_P)

            dcEccPrecDic_P = New DataColumn("EccPrecDic_P", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcEccPrecDic_P)

            dcEccCompF24_P = New DataColumn("EccCompF24_P", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcEccCompF24_P)

            dcAccEcc_P = New DataColumn("AccEcc_P", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcAccEcc_P)

            dcIresDeb_P = New DataColumn("IresDeb_P", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcIresDeb_P)

            dcIresCre_P = New DataColumn("IresCre_P", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcIresCre_P)

            ' The five CI_Red columns are added as E, F, G, D, C, not in letter order. CI_RedE
            ' gets the lowest ordinal of the five and CI_RedC the highest.
            dcCI_RedE = New DataColumn("CI_RedE", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcCI_RedE)

            dcCI_RedF = New DataColumn("CI_RedF", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcCI_RedF)

            dcCI_RedG = New DataColumn("CI_RedG", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcCI_RedG)

            dcCI_RedD = New DataColumn("CI_RedD", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcCI_RedD)

            dcCI_RedC = New DataColumn("CI_RedC", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcCI_RedC)

            ' Filler01 is an ordinary Int64 column. It holds DBNull until set, like its
            ' neighbours, and when it has a value it is written to XML as an element.
            dcFiller01 = New DataColumn("Filler01", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcFiller01)

            dcN29DaRU = New DataColumn("N29DaRU", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN29DaRU)

            dcN29DaRS = New DataColumn("N29DaRS", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcN29DaRS)

            dcNumModZES = New DataColumn("NumModZES", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumModZES)

            ' This is the third column of the unique key. It carries no "PK" extended property, so
            ' code that finds key columns through that property sees only ChiavePadre and
            ' ChiaveCustom. The constraint at the end covers all three. Values are limited to 3
            ' characters.
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            ' Sys_NumArc, Sys_Identity and Sys_NumDic are the last three columns, at ordinals
            ' Columns.Count - 3, Count - 2 and Count - 1 once InitClass ends. The key's third
            ' column therefore sits far from the first two, which are at ordinals 4 and 5.
            ' Rows.Find takes values in key order, which here happens to match ascending ordinal
            ' order.
            Me.Columns.Add(dcSys_NumArc)

            ' The table numbers this column itself. With seed 1 and step 1, the first three rows
            ' added to an empty table get 1, 2 and 3. A row loaded with a larger explicit value
            ' moves the counter past it: after a row with 40 is loaded, the next new row gets 41.
            ' The generated value satisfies AllowDBNull False, so callers need not set it. It is
            ' not part of the unique key, so it plays no part in duplicate detection.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Int32), Nothing, MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            ' The number is taken when NewRow creates a row, not when Rows.Add stores it. Three
            ' NewRow calls on an empty table hand out 1, 2 and 3 even if only the second row is
            ' added, so the stored row holds 2 and the sequence has gaps. Assigning Sys_Identity
            ' by hand is allowed because the column is not ReadOnly.
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)

            ' This column has no default and no auto numbering. A new row must get a value here
            ' before it is added to Rows, or it is rejected as null. As an Int32 it holds up to
            ' 2,147,483,647.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Int32), Nothing, MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            ' Sys_NumDic closes the column list. InitClass creates every column with New and adds
            ' it to the table. Running it a second time on the same table would therefore raise
            ' DuplicateNameException at the first Columns.Add, for FLAG, before any later column
            ' is touched.
            Me.Columns.Add(dcSys_NumDic)

            ' Because this constraint is flagged as primary key, it also becomes the table's
            ' PrimaryKey over ChiavePadre, ChiaveCustom and Sys_NumArc, in that order. Rows.Find
            ' must get the three values in that same order. The three columns then refuse DBNull,
            ' and no second primary-key constraint can be added to this table. While constraints
            ' are enforced, two rows equal in all three columns raise a ConstraintException when
            ' the second is added. Rows that share only two of the three values are accepted. The
            ' table's CaseSensitive is left at bridator default of False, so keys differing only in
            ' letter case, such as "a01" and "A01", count as equal. The constraint has to come
            ' after the last Columns.Add, because every column in it must already belong to this
            ' table.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_027", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcSys_NumArc}, True))


        End Sub

#End Region

    End Class

End Class
