Option Strict Off
Option Explicit On

Imports System
Imports System.Data

'''<summary>
''' Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class ds760_034 : Inherits Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_034DataTable : Inherits Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' InitClass builds every column of the table and then bridator unique key. Columns get
        ''' their ordinal positions in the order they are added here. Any code that reads values
        ''' by index depends on this sequence, and inserting a column in the middle shifts every
        ''' later ordinal. Column names must be unique within a table, so running this a second
        ''' time on the same table throws DuplicateNameException at the first Columns.Add. Every
        ''' column is created with no expression and with MappingType.Element. All values are
        ''' therefore stored, none computed, and WriteXml writes each one as an XML element.
        ''' </summary>
        Private Sub InitClass()

            ' FLAG accepts at most one character. Assigning "AB" throws ArgumentException,
            ' while an empty string is accepted and is distinct from DBNull. When there is no
            ' exact match, a column name is looked up without regard to case, so "flag"
            ' resolves to this column.
            dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Counting from an empty column collection, FLAG takes ordinal 0, so row(0) reads it.
            ' The length limit is set before the column joins the table, at a point where no
            ' stored value exists yet that it could conflict with.
            dcFLAG.MaxLength = 1
            ' A DataColumn object belongs to one table at a time. While dcFLAG stays in this
            ' table, adding the same object to another table throws ArgumentException.
            Me.Columns.Add(dcFLAG)

            ' DatVar and OraVar are plain strings of at most 6 and 4 characters. The table
            ' does no parsing or checking of their content, so any text within the length
            ' limit is kept as given.
            dcDatVar = New System.Data.DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' DatVar is ordinal 1. Length is measured on the string exactly as given, with no
            ' trimming. "123456" is stored, but "123456 " with a trailing space has seven
            ' characters and is rejected.
            dcDatVar.MaxLength = 6
            Me.Columns.Add(dcDatVar)

            dcOraVar = New System.Data.DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' OraVar is ordinal 2. "ABCD" fits and "ABCDE" throws on assignment. Length is counted
            ' in .NET characters, so a character outside the Basic Multilingual Plane uses two of
            ' the four.
            dcOraVar.MaxLength = 4
            Me.Columns.Add(dcOraVar)

            dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' FlagEdit is ordinal 3 and has the same one-character limit as FLAG. The two columns
            ' are stored independently, and the table never sets one from the other.
            dcFlagEdit.MaxLength = 1
            Me.Columns.Add(dcFlagEdit)

            ' The "PK" entry in ExtendedProperties is only a tag for code that reads column
            ' metadata; ADO.NET enforces nothing from it. The key that is enforced is the
            ' unique constraint added at the end of InitClass. That constraint also covers
            ' Sys_NumArc, which carries no such tag.
            dcChiavePadre = New System.Data.DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' ChiavePadre is ordinal 4. Stored values are at most four characters, so a
            ' five-character first key value passed to Rows.Find can never match a row.
            dcChiavePadre.MaxLength = 4
            ' ExtendedProperties is a keyed collection, so adding "PK" a second time to the same
            ' column object throws ArgumentException. WriteXmlSchema writes string-convertible
            ' extended properties as msprop attributes, so this tag is carried along in a saved
            ' schema.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            ' Until the unique constraint is added at the end of InitClass, this column still
            ' allows DBNull and duplicate values. Adding that constraint checks any rows already
            ' present and throws if they break it, so rows loaded earlier are not exempt.
            Me.Columns.Add(dcChiavePadre)

            ' ChiaveCustom is the second key column and carries the same metadata-only "PK"
            ' tag as ChiavePadre. Bridator MaxLength of 3 is enforced on assignment: a fourth
            ' character throws ArgumentException rather than being cut off.
            dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' ChiaveCustom is ordinal 5, right after ChiavePadre. The third key part, Sys_NumArc,
            ' sits near the end at ordinal 301. Code that reads the key by ordinal must use 4, 5
            ' and 301, not three adjacent positions.
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiaveCustom)

            dcDicOrig = New System.Data.DataColumn("DicOrig", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' DicOrig, ordinal 6, takes one character like FLAG and FlagEdit. "X" is stored and
            ' "XY" is rejected.
            dcDicOrig.MaxLength = 1
            Me.Columns.Add(dcDicOrig)

            ' Calc_X is Int16, so a value outside -32768 to 32767 cannot be stored in it.
            dcCalc_X = New System.Data.DataColumn("Calc_X", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCalc_X)

            dcDataVer = New System.Data.DataColumn("DataVer", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' DataVer is ordinal 8 and has the same six-character limit as DatVar, so a value
            ' copied between these two always passes the length check.
            dcDataVer.MaxLength = 6
            Me.Columns.Add(dcDataVer)

            ' NumVer is text of at most two characters, not a number. Sorting or comparing it
            ' as a string puts "10" before "9".
            dcNumVer = New System.Data.DataColumn("NumVer", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' NumVer is ordinal 9, the last of the leading string columns. With a two-character
            ' limit, "99" is the largest all-digit value it can hold.
            dcNumVer.MaxLength = 2
            Me.Columns.Add(dcNumVer)

            ' SalIrpeg is the first of the Decimal amount columns. No default is set, so each
            ' one starts as DBNull, and readers must test for DBNull before converting. No
            ' scale is fixed on the column, so any rounding to whole units or to cents is left
            ' to the code that writes the value.
            dcSalIrpeg = New System.Data.DataColumn("SalIrpeg", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' SalIrpeg is ordinal 10. Its partner I_SalIrpeg is ordinal 121, 111 positions later,
            ' and the same gap of 111 holds for every amount from SalIrpeg through TotAccII (10 to
            ' 81) and its partner (121 to 192). Compute("SUM(SalIrpeg)", "") skips DBNull, so rows
            ' holding 100, DBNull and 50 sum to 150.
            Me.Columns.Add(dcSalIrpeg)

            dcSalIrap = New System.Data.DataColumn("SalIrap", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' SalIrap is ordinal 11. DirectCast(row("SalIrap"), Decimal) and CDec(row("SalIrap"))
            ' both throw InvalidCastException while the value is DBNull. row.IsNull("SalIrap") is
            ' the check to make first.
            Me.Columns.Add(dcSalIrap)

            dcAc1Irpeg = New System.Data.DataColumn("Ac1Irpeg", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' Ac1Irpeg (12) and Ac1Irap (13) are separate stored amounts from Ac2Irpeg (74) and
            ' Ac2Irap (75). Nothing in the table relates the first pair to the second.
            Me.Columns.Add(dcAc1Irpeg)

            dcAc1Irap = New System.Data.DataColumn("Ac1Irap", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAc1Irap)

            dcImpSosAgr = New System.Data.DataColumn("ImpSosAgr", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpSosAgr)

            dcEccVersTS = New System.Data.DataColumn("EccVersTS", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' EccVersTS is ordinal 15 and EccAgrRU 16. EccVersVS, despite the similar name, is
            ' added much later at 50.
            Me.Columns.Add(dcEccVersTS)

            dcEccAgrRU = New System.Data.DataColumn("EccAgrRU", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcEccAgrRU)

            dcImpSosQ8 = New System.Data.DataColumn("ImpSosQ8", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpSosQ8)

            dcImpSosQ9 = New System.Data.DataColumn("ImpSosQ9", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpSosQ9)

            dcImpSosQ14 = New System.Data.DataColumn("ImpSosQ14", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpSosQ14)

            dcImpSosIAS = New System.Data.DataColumn("ImpSosIAS", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpSosIAS)

            dcImpSosQ19_Ires = New System.Data.DataColumn("ImpSosQ19_Ires", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpSosQ19_Ires)

            dcImpSosQ20 = New System.Data.DataColumn("ImpSosQ20", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpSosQ20)

            dcImpSosQ24 = New System.Data.DataColumn("ImpSosQ24", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpSosQ24)

            dcImpSosQ25c4 = New System.Data.DataColumn("ImpSosQ25c4", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpSosQ25c4)

            dcImpSosQ25c6 = New System.Data.DataColumn("ImpSosQ25c6", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpSosQ25c6)

            dcImpSosQ28 = New System.Data.DataColumn("ImpSosQ28", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpSosQ28)

            dcImpSosQ37 = New System.Data.DataColumn("ImpSosQ37", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpSosQ37)

            dcImpSosQ38c2 = New System.Data.DataColumn("ImpSosQ38c2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpSosQ38c2)

            dcImpSosQ42 = New System.Data.DataColumn("ImpSosQ42", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpSosQ42)

            dcImpSosQ48Saldo = New System.Data.DataColumn("ImpSosQ48Saldo", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' ImpSosQ48Saldo (30) and ImpSosQ48IAcc (31) sit side by side, and so does the Q49
            ' pair (32, 33). The Q62 and Q43 pairs are split: their Saldo columns are at 40 and 41
            ' and their IAcc columns at 48 and 49.
            Me.Columns.Add(dcImpSosQ48Saldo)

            dcImpSosQ48IAcc = New System.Data.DataColumn("ImpSosQ48IAcc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpSosQ48IAcc)

            dcImpSosQ49Saldo = New System.Data.DataColumn("ImpSosQ49Saldo", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpSosQ49Saldo)

            dcImpSosQ49IAcc = New System.Data.DataColumn("ImpSosQ49IAcc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpSosQ49IAcc)

            dcImpSosQ52 = New System.Data.DataColumn("ImpSosQ52", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpSosQ52)

            dcImpSosQ53 = New System.Data.DataColumn("ImpSosQ53", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpSosQ53)

            dcImpSosQ58IRata = New System.Data.DataColumn("ImpSosQ58IRata", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' ImpSosQ58IRata, ImpSosQ60IRata and ImpSosQ61IRata take ordinals 36 to 38. Matching
            ' column names on the text "IRata" also hits RiconosciQ92IRata, TotIRataT, the IIRata
            ' columns and the _2 columns, so a substring search returns far more than these three.
            Me.Columns.Add(dcImpSosQ58IRata)

            dcImpSosQ60IRata = New System.Data.DataColumn("ImpSosQ60IRata", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpSosQ60IRata)

            dcImpSosQ61IRata = New System.Data.DataColumn("ImpSosQ61IRata", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpSosQ61IRata)

            dcImpSosQ69Cod1 = New System.Data.DataColumn("ImpSosQ69Cod1", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpSosQ69Cod1)

            dcImpSosQ62Saldo = New System.Data.DataColumn("ImpSosQ62Saldo", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpSosQ62Saldo)

            dcImpSosQ43Saldo = New System.Data.DataColumn("ImpSosQ43Saldo", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpSosQ43Saldo)

            dcImpSosNoleggio = New System.Data.DataColumn("ImpSosNoleggio", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpSosNoleggio)

            dcRiconosciQ92IRata = New System.Data.DataColumn("RiconosciQ92IRata", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRiconosciQ92IRata)

            dcAffrancaQ93IRata = New System.Data.DataColumn("AffrancaQ93IRata", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAffrancaQ93IRata)

            dcImpSosT29 = New System.Data.DataColumn("ImpSosT29", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpSosT29)

            dcImpSosT10 = New System.Data.DataColumn("ImpSosT10", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpSosT10)

            dcImpSosT105 = New System.Data.DataColumn("ImpSosT105", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' ImpSosT105 is ordinal 47, while ImpSosT105_2 is added at 267. A loop over ordinals
            ' meets the two 220 positions apart.
            Me.Columns.Add(dcImpSosT105)

            dcImpSosQ62IAcc = New System.Data.DataColumn("ImpSosQ62IAcc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpSosQ62IAcc)

            dcImpSosQ43IAcc = New System.Data.DataColumn("ImpSosQ43IAcc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpSosQ43IAcc)

            dcEccVersVS = New System.Data.DataColumn("EccVersVS", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcEccVersVS)

            dcTassPlusvIres = New System.Data.DataColumn("TassPlusvIres", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' TassPlusvIres through TassPlusvAdd take ordinals 51 to 55, and their I_ partners sit
            ' at 162 to 166.
            Me.Columns.Add(dcTassPlusvIres)

            dcTassPlusvMagg = New System.Data.DataColumn("TassPlusvMagg", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTassPlusvMagg)

            dcTassPlusvIntFin = New System.Data.DataColumn("TassPlusvIntFin", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTassPlusvIntFin)

            dcTassPlusvSocConc = New System.Data.DataColumn("TassPlusvSocConc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTassPlusvSocConc)

            dcTassPlusvAdd = New System.Data.DataColumn("TassPlusvAdd", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTassPlusvAdd)

            dcImpSosT = New System.Data.DataColumn("ImpSosT", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' ImpSosT, ordinal 56, is a prefix of ImpSosT29, ImpSosT10, ImpSosT105 and
            ' ImpSosT105_2. StartsWith("ImpSosT") matches all five, so this column alone can be
            ' reached only by its exact name.
            Me.Columns.Add(dcImpSosT)

            dcImpSosM = New System.Data.DataColumn("ImpSosM", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' ImpSosM, ordinal 57, is likewise a prefix of ImpSosM4, ImpSosM5, ImpSosMSezII,
            ' ImpSosMRataI and ImpSosMRataI_2.
            Me.Columns.Add(dcImpSosM)

            dcImpSosM4 = New System.Data.DataColumn("ImpSosM4", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpSosM4)

            dcImpSosM5 = New System.Data.DataColumn("ImpSosM5", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpSosM5)

            dcImpSosMSezII = New System.Data.DataColumn("ImpSosMSezII", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpSosMSezII)

            dcAc1QuadroM = New System.Data.DataColumn("Ac1QuadroM", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' Ac1QuadroM is ordinal 61. Its counterpart Ac2QuadroM is at 76, in the run of Ac2
            ' amounts.
            Me.Columns.Add(dcAc1QuadroM)

            dcImpSosMRataI = New System.Data.DataColumn("ImpSosMRataI", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpSosMRataI)

            dcTotAdegua = New System.Data.DataColumn("TotAdegua", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotAdegua)

            dcIvaStudi_E = New System.Data.DataColumn("IvaStudi_E", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcIvaStudi_E)

            dcIvaStudi_F = New System.Data.DataColumn("IvaStudi_F", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcIvaStudi_F)

            dcIvaStudi_G = New System.Data.DataColumn("IvaStudi_G", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' IvaStudi_E, _F and _G take ordinals 64 to 66, and TotStudi follows at 67.
            ' Compute("SUM(IvaStudi_E)", "") adds one column down all rows, not these three
            ' columns across one row.
            Me.Columns.Add(dcIvaStudi_G)

            dcTotStudi = New System.Data.DataColumn("TotStudi", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotStudi)

            dcDirCamPrinc = New System.Data.DataColumn("DirCamPrinc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcDirCamPrinc)

            dcDirCamUniLoc = New System.Data.DataColumn("DirCamUniLoc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcDirCamUniLoc)

            dcDirCamTot = New System.Data.DataColumn("DirCamTot", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' DirCamPrinc, DirCamUniLoc and DirCamTot take ordinals 68 to 70. DirCamVersSede is
            ' added much later at 232, outside this run.
            Me.Columns.Add(dcDirCamTot)

            dcImpostaRM = New System.Data.DataColumn("ImpostaRM", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' ImpostaRM is ordinal 71 and ImpostaRM_IAcc 72. Their partners are at 182 and 183.
            Me.Columns.Add(dcImpostaRM)

            dcImpostaRM_IAcc = New System.Data.DataColumn("ImpostaRM_IAcc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpostaRM_IAcc)

            ' TotSal has no expression, so the table never recomputes it from the other
            ' amounts; whoever fills the row must keep it in step. The same holds for
            ' TotAccII, TotStudi, DirCamTot, TotAdegua and TotIRataT.
            dcTotSal = New System.Data.DataColumn("TotSal", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotSal)

            dcAc2Irpeg = New System.Data.DataColumn("Ac2Irpeg", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' Ac2Irpeg opens a run of seven Ac2 amounts (ordinals 74 to 80) ahead of TotAccII at
            ' 81. Ac2IVAFE and Ac2IVIE are added much later, at 259 and 260, so this run does not
            ' hold every Ac2 column.
            Me.Columns.Add(dcAc2Irpeg)

            dcAc2Irap = New System.Data.DataColumn("Ac2Irap", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAc2Irap)

            dcAc2QuadroM = New System.Data.DataColumn("Ac2QuadroM", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAc2QuadroM)

            dcAc2Q48 = New System.Data.DataColumn("Ac2Q48", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAc2Q48)

            dcAc2Q49 = New System.Data.DataColumn("Ac2Q49", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAc2Q49)

            dcAc2MaggIres = New System.Data.DataColumn("Ac2MaggIres", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAc2MaggIres)

            dcAc2AddIres = New System.Data.DataColumn("Ac2AddIres", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAc2AddIres)

            dcTotAccII = New System.Data.DataColumn("TotAccII", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' TotAccII, ordinal 81, closes the first run of 72 Decimal amounts, and the next
            ' column starts the Int64 group. Code that treats ordinals 10 to 81 as the amounts
            ' goes out of step if a column is inserted anywhere before 82.
            Me.Columns.Add(dcTotAccII)

            ' Irpeg_Comp opens the Int64 _Comp group. Unlike the Decimal amounts, these
            ' columns take no fractional part. Like every column in this table, they start as
            ' DBNull until a value is set.
            dcIrpeg_Comp = New System.Data.DataColumn("Irpeg_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Irpeg_Comp is ordinal 82. The Int64 run ends at I_Comp, ordinal 120, which makes 39
            ' columns. Int64 holds at most 9,223,372,036,854,775,807, so a Decimal amount above
            ' that cannot be stored here.
            Me.Columns.Add(dcIrpeg_Comp)

            dcIrap_Comp = New System.Data.DataColumn("Irap_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcIrap_Comp)

            dcK_Comp = New System.Data.DataColumn("K_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' K_Comp (84), I1_Comp (85) and I2_Comp (86) are distinct from I_Comp (120). I1_Comp
            ' and I2_Comp do not begin with "I_", so a test for that prefix does not count them
            ' among the partner columns.
            Me.Columns.Add(dcK_Comp)

            dcI1_Comp = New System.Data.DataColumn("I1_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI1_Comp)

            dcI2_Comp = New System.Data.DataColumn("I2_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI2_Comp)

            dcM_Comp = New System.Data.DataColumn("M_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcM_Comp)

            dcQ2S_Comp = New System.Data.DataColumn("Q2S_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The S-named entries run from Q2S_Comp (88) to Q23CS_Comp (110), and the E-named
            ' entries Q3E_Comp to Q18E_Comp follow at 116 to 119. More S and E entries are added
            ' after ordinal 231.
            Me.Columns.Add(dcQ2S_Comp)

            dcQ3S_Comp = New System.Data.DataColumn("Q3S_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcQ3S_Comp)

            dcQ3BS_Comp = New System.Data.DataColumn("Q3BS_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcQ3BS_Comp)

            dcQ4AS_Comp = New System.Data.DataColumn("Q4AS_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcQ4AS_Comp)

            dcQ4BS_Comp = New System.Data.DataColumn("Q4BS_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcQ4BS_Comp)

            dcQ5S_Comp = New System.Data.DataColumn("Q5S_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcQ5S_Comp)

            dcQ6AS_Comp = New System.Data.DataColumn("Q6AS_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcQ6AS_Comp)

            dcQ6BS_Att_S_Comp = New System.Data.DataColumn("Q6BS_Att_S_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcQ6BS_Att_S_Comp)

            dcQ6BS_Cre_S_Comp = New System.Data.DataColumn("Q6BS_Cre_S_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcQ6BS_Cre_S_Comp)

            dcQ6BS_Alt_S_Comp = New System.Data.DataColumn("Q6BS_Alt_S_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcQ6BS_Alt_S_Comp)

            dcQ9S_Comp = New System.Data.DataColumn("Q9S_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcQ9S_Comp)

            dcQ10S_Comp = New System.Data.DataColumn("Q10S_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcQ10S_Comp)

            dcQ11AS_Comp = New System.Data.DataColumn("Q11AS_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcQ11AS_Comp)

            dcQ11BS_Comp = New System.Data.DataColumn("Q11BS_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcQ11BS_Comp)

            dcQ12S_Comp = New System.Data.DataColumn("Q12S_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcQ12S_Comp)

            dcQ13S_Comp = New System.Data.DataColumn("Q13S_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcQ13S_Comp)

            dcQ14S_Comp = New System.Data.DataColumn("Q14S_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcQ14S_Comp)

            dcQ17TerrS_Comp = New System.Data.DataColumn("Q17TerrS_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcQ17TerrS_Comp)

            dcQ17PartS_Comp = New System.Data.DataColumn("Q17PartS_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcQ17PartS_Comp)

            dcQ18S_Comp = New System.Data.DataColumn("Q18S_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcQ18S_Comp)

            dcQ20S_Comp = New System.Data.DataColumn("Q20S_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcQ20S_Comp)

            dcQ23S_Comp = New System.Data.DataColumn("Q23S_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcQ23S_Comp)

            dcQ23CS_Comp = New System.Data.DataColumn("Q23CS_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcQ23CS_Comp)

            dcT7_Comp = New System.Data.DataColumn("T7_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' T7_Comp is ordinal 111 and T_Comp 112. Their partners are I_T7_Comp at 252 and
            ' I_T_Comp at 223.
            Me.Columns.Add(dcT7_Comp)

            dcT_Comp = New System.Data.DataColumn("T_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcT_Comp)

            dcM1_Comp = New System.Data.DataColumn("M1_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcM1_Comp)

            dcM2_Comp = New System.Data.DataColumn("M2_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcM2_Comp)

            dcM3_Comp = New System.Data.DataColumn("M3_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcM3_Comp)

            dcQ3E_Comp = New System.Data.DataColumn("Q3E_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcQ3E_Comp)

            dcQ4E_Comp = New System.Data.DataColumn("Q4E_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcQ4E_Comp)

            dcQ12E_Comp = New System.Data.DataColumn("Q12E_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcQ12E_Comp)

            dcQ18E_Comp = New System.Data.DataColumn("Q18E_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcQ18E_Comp)

            dcI_Comp = New System.Data.DataColumn("I_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' I_Comp, ordinal 120, ends this run but its name begins with "I_". A test on that
            ' prefix would place it among the partner columns. Its own partner is I_I_Comp at 231.
            Me.Columns.Add(dcI_Comp)

            ' The I_ columns hold the paired second value of each amount above, under the same
            ' name with an I_ prefix; SalIrpeg pairs with I_SalIrpeg. The pairing exists only
            ' by name: nothing in the table links the two values or copies one into the other.
            dcI_SalIrpeg = New System.Data.DataColumn("I_SalIrpeg", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_SalIrpeg)

            dcI_SalIrap = New System.Data.DataColumn("I_SalIrap", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' In WriteXml output a DBNull value produces no element. A row with SalIrap set and
            ' I_SalIrap unset carries only the former, and ReadXml gives DBNull back for the
            ' missing one.
            Me.Columns.Add(dcI_SalIrap)

            dcI_Ac1Irpeg = New System.Data.DataColumn("I_Ac1Irpeg", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_Ac1Irpeg)

            dcI_Ac1Irap = New System.Data.DataColumn("I_Ac1Irap", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_Ac1Irap)

            dcI_ImpSosAgr = New System.Data.DataColumn("I_ImpSosAgr", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_ImpSosAgr)

            dcI_EccVersTS = New System.Data.DataColumn("I_EccVersTS", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_EccVersTS)

            dcI_EccAgrRU = New System.Data.DataColumn("I_EccAgrRU", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_EccAgrRU)

            dcI_ImpSosQ8 = New System.Data.DataColumn("I_ImpSosQ8", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_ImpSosQ8)

            dcI_ImpSosQ9 = New System.Data.DataColumn("I_ImpSosQ9", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_ImpSosQ9)

            dcI_ImpSosQ14 = New System.Data.DataColumn("I_ImpSosQ14", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_ImpSosQ14)

            dcI_ImpSosIAS = New System.Data.DataColumn("I_ImpSosIAS", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_ImpSosIAS)

            dcI_ImpSosQ19_Ires = New System.Data.DataColumn("I_ImpSosQ19_Ires", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_ImpSosQ19_Ires)

            dcI_ImpSosQ20 = New System.Data.DataColumn("I_ImpSosQ20", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_ImpSosQ20)

            dcI_ImpSosQ24 = New System.Data.DataColumn("I_ImpSosQ24", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_ImpSosQ24)

            dcI_ImpSosQ25c4 = New System.Data.DataColumn("I_ImpSosQ25c4", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_ImpSosQ25c4)

            dcI_ImpSosQ25c6 = New System.Data.DataColumn("I_ImpSosQ25c6", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_ImpSosQ25c6)

            dcI_ImpSosQ28 = New System.Data.DataColumn("I_ImpSosQ28", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_ImpSosQ28)

            dcI_ImpSosQ37 = New System.Data.DataColumn("I_ImpSosQ37", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_ImpSosQ37)

            dcI_ImpSosQ38c2 = New System.Data.DataColumn("I_ImpSosQ38c2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_ImpSosQ38c2)

            dcI_ImpSosQ42 = New System.Data.DataColumn("I_ImpSosQ42", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_ImpSosQ42)

            dcI_ImpSosQ48Saldo = New System.Data.DataColumn("I_ImpSosQ48Saldo", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_ImpSosQ48Saldo)

            dcI_ImpSosQ48IAcc = New System.Data.DataColumn("I_ImpSosQ48IAcc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_ImpSosQ48IAcc)

            dcI_ImpSosQ49Saldo = New System.Data.DataColumn("I_ImpSosQ49Saldo", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_ImpSosQ49Saldo)

            dcI_ImpSosQ49IAcc = New System.Data.DataColumn("I_ImpSosQ49IAcc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_ImpSosQ49IAcc)

            dcI_ImpSosQ52 = New System.Data.DataColumn("I_ImpSosQ52", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_ImpSosQ52)

            dcI_ImpSosQ53 = New System.Data.DataColumn("I_ImpSosQ53", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_ImpSosQ53)

            dcI_ImpSosQ58IRata = New System.Data.DataColumn("I_ImpSosQ58IRata", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_ImpSosQ58IRata)

            dcI_ImpSosQ60IRata = New System.Data.DataColumn("I_ImpSosQ60IRata", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_ImpSosQ60IRata)

            dcI_ImpSosQ61IRata = New System.Data.DataColumn("I_ImpSosQ61IRata", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_ImpSosQ61IRata)

            dcI_ImpSosQ69Cod1 = New System.Data.DataColumn("I_ImpSosQ69Cod1", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_ImpSosQ69Cod1)

            dcI_ImpSosQ62Saldo = New System.Data.DataColumn("I_ImpSosQ62Saldo", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_ImpSosQ62Saldo)

            dcI_ImpSosQ43Saldo = New System.Data.DataColumn("I_ImpSosQ43Saldo", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_ImpSosQ43Saldo)

            dcI_ImpSosNoleggio = New System.Data.DataColumn("I_ImpSosNoleggio", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_ImpSosNoleggio)

            dcI_RiconosciQ92IRata = New System.Data.DataColumn("I_RiconosciQ92IRata", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_RiconosciQ92IRata)

            dcI_AffrancaQ93IRata = New System.Data.DataColumn("I_AffrancaQ93IRata", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_AffrancaQ93IRata)

            dcI_ImpSosT29 = New System.Data.DataColumn("I_ImpSosT29", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_ImpSosT29)

            dcI_ImpSosT10 = New System.Data.DataColumn("I_ImpSosT10", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_ImpSosT10)

            dcI_ImpSosT105 = New System.Data.DataColumn("I_ImpSosT105", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_ImpSosT105)

            dcI_ImpSosQ62IAcc = New System.Data.DataColumn("I_ImpSosQ62IAcc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_ImpSosQ62IAcc)

            dcI_ImpSosQ43IAcc = New System.Data.DataColumn("I_ImpSosQ43IAcc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_ImpSosQ43IAcc)

            dcI_EccVersVS = New System.Data.DataColumn("I_EccVersVS", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_EccVersVS)

            dcI_TassPlusvIres = New System.Data.DataColumn("I_TassPlusvIres", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_TassPlusvIres)

            dcI_TassPlusvMagg = New System.Data.DataColumn("I_TassPlusvMagg", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_TassPlusvMagg)

            dcI_TassPlusvIntFin = New System.Data.DataColumn("I_TassPlusvIntFin", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_TassPlusvIntFin)

            dcI_TassPlusvSocConc = New System.Data.DataColumn("I_TassPlusvSocConc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_TassPlusvSocConc)

            dcI_TassPlusvAdd = New System.Data.DataColumn("I_TassPlusvAdd", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_TassPlusvAdd)

            dcI_ImpSosT = New System.Data.DataColumn("I_ImpSosT", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_ImpSosT)

            dcI_ImpSosM = New System.Data.DataColumn("I_ImpSosM", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_ImpSosM)

            dcI_ImpSosM4 = New System.Data.DataColumn("I_ImpSosM4", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_ImpSosM4)

            dcI_ImpSosM5 = New System.Data.DataColumn("I_ImpSosM5", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_ImpSosM5)

            dcI_ImpSosMSezII = New System.Data.DataColumn("I_ImpSosMSezII", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_ImpSosMSezII)

            dcI_Ac1QuadroM = New System.Data.DataColumn("I_Ac1QuadroM", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_Ac1QuadroM)

            dcI_ImpSosMRataI = New System.Data.DataColumn("I_ImpSosMRataI", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_ImpSosMRataI)

            dcI_TotAdegua = New System.Data.DataColumn("I_TotAdegua", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_TotAdegua)

            dcI_IvaStudi_E = New System.Data.DataColumn("I_IvaStudi_E", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_IvaStudi_E)

            dcI_IvaStudi_F = New System.Data.DataColumn("I_IvaStudi_F", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_IvaStudi_F)

            dcI_IvaStudi_G = New System.Data.DataColumn("I_IvaStudi_G", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_IvaStudi_G)

            dcI_TotStudi = New System.Data.DataColumn("I_TotStudi", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_TotStudi)

            dcI_DirCamPrinc = New System.Data.DataColumn("I_DirCamPrinc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_DirCamPrinc)

            dcI_DirCamUniLoc = New System.Data.DataColumn("I_DirCamUniLoc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_DirCamUniLoc)

            dcI_DirCamTot = New System.Data.DataColumn("I_DirCamTot", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_DirCamTot)

            dcI_ImpostaRM = New System.Data.DataColumn("I_ImpostaRM", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_ImpostaRM)

            dcI_ImpostaRM_IAcc = New System.Data.DataColumn("I_ImpostaRM_IAcc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_ImpostaRM_IAcc)

            dcI_TotSal = New System.Data.DataColumn("I_TotSal", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' I_TotSal is ordinal 184, 111 after TotSal at 73. It holds its own stored value and
            ' is not summed from the other I_ amounts.
            Me.Columns.Add(dcI_TotSal)

            dcI_Ac2Irpeg = New System.Data.DataColumn("I_Ac2Irpeg", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_Ac2Irpeg)

            dcI_Ac2Irap = New System.Data.DataColumn("I_Ac2Irap", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_Ac2Irap)

            dcI_Ac2QuadroM = New System.Data.DataColumn("I_Ac2QuadroM", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_Ac2QuadroM)

            dcI_Ac2Q48 = New System.Data.DataColumn("I_Ac2Q48", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_Ac2Q48)

            dcI_Ac2Q49 = New System.Data.DataColumn("I_Ac2Q49", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_Ac2Q49)

            dcI_Ac2MaggIres = New System.Data.DataColumn("I_Ac2MaggIres", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_Ac2MaggIres)

            dcI_Ac2AddIres = New System.Data.DataColumn("I_Ac2AddIres", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_Ac2AddIres)

            dcI_TotAccII = New System.Data.DataColumn("I_TotAccII", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' I_TotAccII is ordinal 192, the last of the 72 I_ amounts. DatPre comes next at 193,
            ' which shifts the gap for the Int64 partners that follow from 111 to 112.
            Me.Columns.Add(dcI_TotAccII)

            ' DatPre allows 8 characters, two more than DatVar and DataVer. A value copied
            ' from here into either of those is rejected if it is longer than 6 characters.
            dcDatPre = New System.Data.DataColumn("DatPre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' DatPre is ordinal 193. It is the only string column between NumVer (9) and
            ' Sys_NumArc (301), and an eight-character value such as "ABCDEFGH" fits here.
            dcDatPre.MaxLength = 8
            Me.Columns.Add(dcDatPre)

            dcI_Irpeg_Comp = New System.Data.DataColumn("I_Irpeg_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' I_Irpeg_Comp is ordinal 194, 112 after Irpeg_Comp at 82. That is one more than the
            ' 111 gap of the Decimal pairs, because DatPre sits in between.
            Me.Columns.Add(dcI_Irpeg_Comp)

            dcI_Irap_Comp = New System.Data.DataColumn("I_Irap_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_Irap_Comp)

            dcI_K_Comp = New System.Data.DataColumn("I_K_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_K_Comp)

            dcI_I1_Comp = New System.Data.DataColumn("I_I1_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_I1_Comp)

            dcI_I2_Comp = New System.Data.DataColumn("I_I2_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_I2_Comp)

            dcI_M_Comp = New System.Data.DataColumn("I_M_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_M_Comp)

            dcI_Q2S_Comp = New System.Data.DataColumn("I_Q2S_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_Q2S_Comp)

            dcI_Q3S_Comp = New System.Data.DataColumn("I_Q3S_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_Q3S_Comp)

            dcI_Q3BS_Comp = New System.Data.DataColumn("I_Q3BS_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_Q3BS_Comp)

            dcI_Q4AS_Comp = New System.Data.DataColumn("I_Q4AS_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_Q4AS_Comp)

            dcI_Q4BS_Comp = New System.Data.DataColumn("I_Q4BS_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_Q4BS_Comp)

            dcI_Q5S_Comp = New System.Data.DataColumn("I_Q5S_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_Q5S_Comp)

            dcI_Q6AS_Comp = New System.Data.DataColumn("I_Q6AS_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_Q6AS_Comp)

            dcI_Q6BS_Att_S_Comp = New System.Data.DataColumn("I_Q6BS_Att_S_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_Q6BS_Att_S_Comp)

            dcI_Q6BS_Cre_S_Comp = New System.Data.DataColumn("I_Q6BS_Cre_S_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_Q6BS_Cre_S_Comp)

            dcI_Q6BS_Alt_S_Comp = New System.Data.DataColumn("I_Q6BS_Alt_S_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_Q6BS_Alt_S_Comp)

            dcI_Q9S_Comp = New System.Data.DataColumn("I_Q9S_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_Q9S_Comp)

            dcI_Q10S_Comp = New System.Data.DataColumn("I_Q10S_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_Q10S_Comp)

            dcI_Q11AS_Comp = New System.Data.DataColumn("I_Q11AS_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_Q11AS_Comp)

            dcI_Q11BS_Comp = New System.Data.DataColumn("I_Q11BS_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_Q11BS_Comp)

            dcI_Q12S_Comp = New System.Data.DataColumn("I_Q12S_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_Q12S_Comp)

            dcI_Q13S_Comp = New System.Data.DataColumn("I_Q13S_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_Q13S_Comp)

            dcI_Q14S_Comp = New System.Data.DataColumn("I_Q14S_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_Q14S_Comp)

            dcI_Q17TerrS_Comp = New System.Data.DataColumn("I_Q17TerrS_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_Q17TerrS_Comp)

            dcI_Q17PartS_Comp = New System.Data.DataColumn("I_Q17PartS_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_Q17PartS_Comp)

            dcI_Q18S_Comp = New System.Data.DataColumn("I_Q18S_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_Q18S_Comp)

            dcI_Q20S_Comp = New System.Data.DataColumn("I_Q20S_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_Q20S_Comp)

            dcI_Q23S_Comp = New System.Data.DataColumn("I_Q23S_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_Q23S_Comp)

            dcI_Q23CS_Comp = New System.Data.DataColumn("I_Q23CS_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_Q23CS_Comp)

            dcI_T_Comp = New System.Data.DataColumn("I_T_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' I_T_Comp is ordinal 223 and T_Comp 112, a gap of 111, while I_Q23CS_Comp (222) and
            ' Q23CS_Comp (110) are 112 apart. I_T7_Comp is not in this run, so every I_ Int64
            ' column from here on sits one place earlier than the gap at the start of the run
            ' predicts.
            Me.Columns.Add(dcI_T_Comp)

            dcI_M1_Comp = New System.Data.DataColumn("I_M1_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_M1_Comp)

            dcI_M2_Comp = New System.Data.DataColumn("I_M2_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_M2_Comp)

            dcI_M3_Comp = New System.Data.DataColumn("I_M3_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_M3_Comp)

            dcI_Q3E_Comp = New System.Data.DataColumn("I_Q3E_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_Q3E_Comp)

            dcI_Q4E_Comp = New System.Data.DataColumn("I_Q4E_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_Q4E_Comp)

            dcI_Q12E_Comp = New System.Data.DataColumn("I_Q12E_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_Q12E_Comp)

            dcI_Q18E_Comp = New System.Data.DataColumn("I_Q18E_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_Q18E_Comp)

            dcI_I_Comp = New System.Data.DataColumn("I_I_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' I_I_Comp, ordinal 231, is the partner of I_Comp. Removing one "I_" from its name
            ' gives I_Comp, which again begins with "I_", so a base name cannot be found by
            ' stripping every leading "I_".
            Me.Columns.Add(dcI_I_Comp)

            dcDirCamVersSede = New System.Data.DataColumn("DirCamVersSede", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' DirCamVersSede (232) and I_DirCamVersSede (233) are added back to back. The earlier
            ' DirCam amounts at 68 to 70 have their partners 111 places later.
            Me.Columns.Add(dcDirCamVersSede)

            dcI_DirCamVersSede = New System.Data.DataColumn("I_DirCamVersSede", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_DirCamVersSede)

            dcTotIRataT = New System.Data.DataColumn("TotIRataT", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' TotIRataT (234) and its partner (235) are also adjacent. TotIRataT_2 at 269 is a
            ' separate stored column.
            Me.Columns.Add(dcTotIRataT)

            dcI_TotIRataT = New System.Data.DataColumn("I_TotIRataT", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_TotIRataT)

            dcQ20E_Comp = New System.Data.DataColumn("Q20E_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q20E_Comp, Q23E_Comp and Q23CE_Comp take ordinals 236 to 238, and their I_ partners
            ' take 239 to 241, three places later. The S columns with the same numbers are at 108
            ' to 110.
            Me.Columns.Add(dcQ20E_Comp)

            dcQ23E_Comp = New System.Data.DataColumn("Q23E_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcQ23E_Comp)

            dcQ23CE_Comp = New System.Data.DataColumn("Q23CE_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcQ23CE_Comp)

            dcI_Q20E_Comp = New System.Data.DataColumn("I_Q20E_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_Q20E_Comp)

            dcI_Q23E_Comp = New System.Data.DataColumn("I_Q23E_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_Q23E_Comp)

            dcI_Q23CE_Comp = New System.Data.DataColumn("I_Q23CE_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_Q23CE_Comp)

            dcDetraInvStartUp = New System.Data.DataColumn("DetraInvStartUp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' DetraInvStartUp and IntUtiInvStartUp take ordinals 242 and 243, and their partners
            ' follow at 244 and 245, two places later.
            Me.Columns.Add(dcDetraInvStartUp)

            dcIntUtiInvStartUp = New System.Data.DataColumn("IntUtiInvStartUp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcIntUtiInvStartUp)

            ' This column is Int64, while bridator partner DetraInvStartUp is Decimal. It holds
            ' whole numbers only, so a value with a fractional part copied over from the
            ' partner cannot keep bridator fraction. I_IntUtiInvStartUp differs from
            ' IntUtiInvStartUp in the same way.
            dcI_DetraInvStartUp = New System.Data.DataColumn("I_DetraInvStartUp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_DetraInvStartUp)

            dcI_IntUtiInvStartUp = New System.Data.DataColumn("I_IntUtiInvStartUp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_IntUtiInvStartUp)

            dcImpSosQ10 = New System.Data.DataColumn("ImpSosQ10", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' ImpSosQ10, ordinal 246, is a prefix of ImpSosQ100 (293) and ImpSosQ110 (273), so
            ' StartsWith("ImpSosQ10") matches all three. Its partner I_ImpSosQ10 is at 247.
            Me.Columns.Add(dcImpSosQ10)

            dcI_ImpSosQ10 = New System.Data.DataColumn("I_ImpSosQ10", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_ImpSosQ10)

            dcM3S_Comp = New System.Data.DataColumn("M3S_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' M3S_Comp, ordinal 248, is a separate column from M3_Comp at 115. Its partner
            ' I_M3S_Comp is at 251, three places later.
            Me.Columns.Add(dcM3S_Comp)

            dcQ22S_Ris_Comp = New System.Data.DataColumn("Q22S_Ris_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q22S_Ris_Comp (249) and T2S_Comp (250) have partners at 253 and 254, four places
            ' later, because I_T7_Comp takes 252 between I_M3S_Comp and them.
            Me.Columns.Add(dcQ22S_Ris_Comp)

            dcT2S_Comp = New System.Data.DataColumn("T2S_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcT2S_Comp)

            dcI_M3S_Comp = New System.Data.DataColumn("I_M3S_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_M3S_Comp)

            ' I_T7_Comp is added here, far from both T7_Comp and I_T_Comp. The I_ columns
            ' therefore do not mirror the first group position for position, and partners have
            ' to be matched by name, never by ordinal offset.
            dcI_T7_Comp = New System.Data.DataColumn("I_T7_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_T7_Comp)

            dcI_Q22S_Ris_Comp = New System.Data.DataColumn("I_Q22S_Ris_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_Q22S_Ris_Comp)

            dcI_T2S_Comp = New System.Data.DataColumn("I_T2S_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_T2S_Comp)

            dcSalIVAFE = New System.Data.DataColumn("SalIVAFE", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' SalIVAFE through Ac2IVIE take ordinals 255 to 260, and their I_ partners take 261 to
            ' 266, six places later. These six are Decimal, while IVAFEE_Comp and IVIEE_Comp,
            ' added at 281 and 282, are Int64.
            Me.Columns.Add(dcSalIVAFE)

            dcAc1IVAFE = New System.Data.DataColumn("Ac1IVAFE", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAc1IVAFE)

            dcSalIVIE = New System.Data.DataColumn("SalIVIE", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSalIVIE)

            dcAc1IVIE = New System.Data.DataColumn("Ac1IVIE", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAc1IVIE)

            dcAc2IVAFE = New System.Data.DataColumn("Ac2IVAFE", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAc2IVAFE)

            dcAc2IVIE = New System.Data.DataColumn("Ac2IVIE", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAc2IVIE)

            dcI_SalIVAFE = New System.Data.DataColumn("I_SalIVAFE", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_SalIVAFE)

            dcI_Ac1IVAFE = New System.Data.DataColumn("I_Ac1IVAFE", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_Ac1IVAFE)

            dcI_SalIVIE = New System.Data.DataColumn("I_SalIVIE", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_SalIVIE)

            dcI_Ac1IVIE = New System.Data.DataColumn("I_Ac1IVIE", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_Ac1IVIE)

            dcI_Ac2IVAFE = New System.Data.DataColumn("I_Ac2IVAFE", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_Ac2IVAFE)

            dcI_Ac2IVIE = New System.Data.DataColumn("I_Ac2IVIE", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_Ac2IVIE)

            ' ImpSosT105_2 and ImpSosT105 are related only by name; they are separate stored
            ' values, and nothing in the table ties one to the other.
            dcImpSosT105_2 = New System.Data.DataColumn("ImpSosT105_2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpSosT105_2)

            dcI_ImpSosT105_2 = New System.Data.DataColumn("I_ImpSosT105_2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' I_ImpSosT105_2 at 268 directly follows its base at 267. The same adjacent pattern
            ' holds for TotIRataT_2 (269, 270), ImpSosMRataI_2 (271, 272) and ImpSosQ110 (273,
            ' 274).
            Me.Columns.Add(dcI_ImpSosT105_2)

            dcTotIRataT_2 = New System.Data.DataColumn("TotIRataT_2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotIRataT_2)

            dcI_TotIRataT_2 = New System.Data.DataColumn("I_TotIRataT_2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_TotIRataT_2)

            dcImpSosMRataI_2 = New System.Data.DataColumn("ImpSosMRataI_2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpSosMRataI_2)

            dcI_ImpSosMRataI_2 = New System.Data.DataColumn("I_ImpSosMRataI_2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_ImpSosMRataI_2)

            dcImpSosQ110 = New System.Data.DataColumn("ImpSosQ110", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpSosQ110)

            dcI_ImpSosQ110 = New System.Data.DataColumn("I_ImpSosQ110", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_ImpSosQ110)

            dcQ102S_Comp = New System.Data.DataColumn("Q102S_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q102S_Comp and Q15S_Comp take ordinals 275 and 276, and their partners take 277 and
            ' 278. Q15S_Comp is separate from Q14S_Comp at 104.
            Me.Columns.Add(dcQ102S_Comp)

            dcQ15S_Comp = New System.Data.DataColumn("Q15S_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcQ15S_Comp)

            dcI_Q102S_Comp = New System.Data.DataColumn("I_Q102S_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_Q102S_Comp)

            dcI_Q15S_Comp = New System.Data.DataColumn("I_Q15S_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_Q15S_Comp)

            dcQ102E_Comp = New System.Data.DataColumn("Q102E_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q102E_Comp, Q15E_Comp, IVAFEE_Comp and IVIEE_Comp take ordinals 279 to 282, and
            ' their partners take 283 to 286, four places later.
            Me.Columns.Add(dcQ102E_Comp)

            dcQ15E_Comp = New System.Data.DataColumn("Q15E_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcQ15E_Comp)

            dcIVAFEE_Comp = New System.Data.DataColumn("IVAFEE_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcIVAFEE_Comp)

            dcIVIEE_Comp = New System.Data.DataColumn("IVIEE_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcIVIEE_Comp)

            dcI_Q102E_Comp = New System.Data.DataColumn("I_Q102E_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_Q102E_Comp)

            dcI_Q15E_Comp = New System.Data.DataColumn("I_Q15E_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_Q15E_Comp)

            dcI_IVAFEE_Comp = New System.Data.DataColumn("I_IVAFEE_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_IVAFEE_Comp)

            dcI_IVIEE_Comp = New System.Data.DataColumn("I_IVIEE_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_IVIEE_Comp)

            dcImpSosQ58IIRata = New System.Data.DataColumn("ImpSosQ58IIRata", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' ImpSosQ58IIRata, ImpSosQ58IRata_2 and the matching Q60 and Q61 pairs take ordinals
            ' 287 to 292, and ImpSosQ100 takes 293. Their I_ partners run from 294 to 300, seven
            ' places later. ImpSosQ58IRata itself stays at 36, far from its _2 column.
            Me.Columns.Add(dcImpSosQ58IIRata)

            dcImpSosQ58IRata_2 = New System.Data.DataColumn("ImpSosQ58IRata_2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpSosQ58IRata_2)

            dcImpSosQ60IIRata = New System.Data.DataColumn("ImpSosQ60IIRata", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpSosQ60IIRata)

            dcImpSosQ60IRata_2 = New System.Data.DataColumn("ImpSosQ60IRata_2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpSosQ60IRata_2)

            dcImpSosQ61IIRata = New System.Data.DataColumn("ImpSosQ61IIRata", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpSosQ61IIRata)

            dcImpSosQ61IRata_2 = New System.Data.DataColumn("ImpSosQ61IRata_2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpSosQ61IRata_2)

            dcImpSosQ100 = New System.Data.DataColumn("ImpSosQ100", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpSosQ100)

            dcI_ImpSosQ58IIRata = New System.Data.DataColumn("I_ImpSosQ58IIRata", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_ImpSosQ58IIRata)

            dcI_ImpSosQ58IRata_2 = New System.Data.DataColumn("I_ImpSosQ58IRata_2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_ImpSosQ58IRata_2)

            dcI_ImpSosQ60IIRata = New System.Data.DataColumn("I_ImpSosQ60IIRata", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_ImpSosQ60IIRata)

            dcI_ImpSosQ60IRata_2 = New System.Data.DataColumn("I_ImpSosQ60IRata_2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_ImpSosQ60IRata_2)

            dcI_ImpSosQ61IIRata = New System.Data.DataColumn("I_ImpSosQ61IIRata", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_ImpSosQ61IIRata)

            dcI_ImpSosQ61IRata_2 = New System.Data.DataColumn("I_ImpSosQ61IRata_2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcI_ImpSosQ61IRata_2)

            dcI_ImpSosQ100 = New System.Data.DataColumn("I_ImpSosQ100", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' I_ImpSosQ100, ordinal 300, is the last amount column. The three Sys_ columns follow
            ' at 301 to 303, for 304 columns in all.
            Me.Columns.Add(dcI_ImpSosQ100)

            ' Sys_NumArc is the third column of the unique key added at the end of InitClass,
            ' after ChiavePadre and ChiaveCustom. Rows.Find expects bridator key values in that
            ' same order. The constraint is created as a primary key, so ADO.NET sets
            ' AllowDBNull to False on all three columns. A row without an archive number
            ' cannot be added, even though nothing on this column says so. While constraints
            ' are enforced, a second row with the same three values throws a
            ' ConstraintException. String comparison for that check follows the table's
            ' CaseSensitive setting. The constraint can only be added once this column is in
            ' Me.Columns, because a constraint naming a column outside the table is rejected.
            dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            ' Sys_NumArc is ordinal 301. Key values are compared as strings, so "1" and "001" are
            ' different archive numbers and do not collide under the key.
            Me.Columns.Add(dcSys_NumArc)

            ' Sys_Identity numbers rows as they are added. With seed 1 and step 1, the first
            ' three rows added to a fresh table get 1, 2 and 3. AllowDBNull False is met
            ' without help, because the counter fills the value when a new row is created.
            ' This column is not part of the unique key built at the end of InitClass.
            ' Rows.Find therefore locates rows by ChiavePadre, ChiaveCustom and Sys_NumArc,
            ' never by this number.
            dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            ' Sys_Identity is ordinal 302 and Int32, so the largest number it can hold is
            ' 2,147,483,647.
            dcSys_Identity.AllowDBNull = False
            ' The number is taken when NewRow builds the row. A row that is created but never
            ' added still uses up its value, and deleting rows also leaves gaps. AutoIncrement
            ' does not make the column read-only, so an explicit value can be assigned in place of
            ' the generated one.
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)

            ' Sys_NumDic refuses DBNull but, unlike Sys_Identity, has no auto-increment and no
            ' default value. Every new row must be given a value here before Rows.Add, or a
            ' NoNullAllowedException is thrown.
            dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
            ' Sys_NumDic is ordinal 303 and Int32, like Sys_Identity.
            dcSys_NumDic.AllowDBNull = False
            ' Sys_NumDic is not part of the key that follows, so two rows with the same
            ' ChiavePadre, ChiaveCustom and Sys_NumArc collide even when their Sys_NumDic values
            ' differ. Once the key is in place, table.PrimaryKey returns those three columns, and
            ' Rows.Find no longer throws MissingPrimaryKeyException. DataSet.Merge matches
            ' incoming rows on the three values, and LoadDataRow updates an existing row with
            ' equal key values instead of adding a new one.
            Me.Columns.Add(dcSys_NumDic)

            '-------------------------------------
            ' Inizializzazione chiavi tabella
            '-------------------------------------

            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc760_034", New System.Data.DataColumn() _
                                {dcChiavePadre, dcChiaveCustom, dcSys_NumArc}, True))

        End Sub 'InitClass

    End Class '_760_034DataTable

End Class 'ds760_034
