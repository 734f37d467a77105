Imports System.Data
Imports System.Data.SqlTypes

Imports Bridator.Framework.Base.Serv_DefBase



Partial Public Class ds760_003
    Inherits DataSetBase


    Partial Public Class _760_003DataTable
        Inherits DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' Builds every column of the table in one pass and then adds the key constraint. Each
        ''' column's position is the order of bridator Columns.Add call. Inserting a line in the middle
        ''' therefore shifts the index of every column after it. Code that reads or maps fields by
        ''' position, rather than by name, depends on this exact order. Every column is created with
        ''' Nothing as bridator expression, so the table computes no column itself. Totals hold whatever
        ''' was last stored in them and do not follow their parts. MappingType.Element makes each
        ''' column a child element when the data set is written as XML. Column names are compared
        ''' without regard to case when a column is added. A new name that matches an existing one
        ''' in a different case fails with DuplicateNameException. Apart from the key columns and
        ''' the two Sys_ columns with AllowDBNull set to False, every column accepts DBNull. A field
        ''' that was never set reads back as DBNull, not as zero or an empty string.
        ''' </summary>
        Private Sub InitClass()
            ' Single-character string column. MaxLength is checked on every assignment, including
            ' values loaded from a data source. "A" is stored, while "AB" raises an
            ' ArgumentException and leaves the field unchanged.
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Setting MaxLength on the column object before it joins the table means no existing
            ' row has to be checked against the limit. An empty string fits within one character
            ' and is stored as a real value. IsNull("FLAG") returns False for "", but True for a
            ' field that was never written, so a test for "unset" has to check for both.
            dcFLAG.MaxLength = 1
            ' Add appends the column after every column already in the table and makes the table
            ' its owner. From here on dcFLAG and Columns("FLAG") are the same object, so a
            ' property later changed through the field, such as MaxLength, changes the table's
            ' column too. A DataColumn belongs to one table at a time, so passing dcFLAG to
            ' another table's Columns.Add raises ArgumentException.
            Me.Columns.Add(dcFLAG)
            ' DatVar and OraVar are strings of at most six and four characters. The table checks
            ' only their length, never their content. Sorting or comparing them compares text,
            ' character by character.
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' The six-character limit is counted as String.Length: "123456" is stored and
            ' "1234567" is rejected. Leading zeros are kept exactly as written, because the value
            ' is never turned into a number.
            dcDatVar.MaxLength = 6
            ' Because DatVar holds text, a DataView sorted on it puts "10" before "9", since the
            ' first characters are compared first. Values that must sort in numeric order need a
            ' fixed width, such as "09" and "10", before they are stored.
            Me.Columns.Add(dcDatVar)
            ' OraVar converts whatever it is given to text before the length check. Assigning the
            ' number 930 stores "930", not padded to four characters. Assigning 12345 produces
            ' "12345", which then fails the four-character limit.
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' "1234" is accepted and "12345" raises ArgumentException. After a rejected assignment
            ' the field keeps the value it held before, so the row is not left half-written by
            ' that call.
            dcOraVar.MaxLength = 4
            Me.Columns.Add(dcOraVar)
            ' FlagEdit is a separate column and shares no value with FLAG. A lookup by name
            ' ignores case when only one column matches. Columns("flagedit") therefore finds this
            ' column, and Columns("flag") finds FLAG, because no two names here differ only in
            ' case.
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' With a one-character limit, "S" fits and "SI" is refused. While the table's
            ' CaseSensitive is False, a Select filter "FlagEdit = 's'" also matches a stored "S".
            ' Comparisons of these flags therefore depend on that table setting.
            dcFlagEdit.MaxLength = 1
            Me.Columns.Add(dcFlagEdit)
            ' The three Chiave columns carry a "PK" entry in ExtendedProperties. ADO.NET itself
            ' does not act on ExtendedProperties. Only code that reads this entry sees it, for
            ' example to pick out key fields. Uniqueness is enforced by the constraint added at
            ' the end of the method, not by this property.
            dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' The key parts are strings of at most 4, 3 and 4 characters. A longer value is
            ' rejected when it is assigned, not cut short. Because the keys are text, "1" and
            ' "0001" are different values, and a lookup has to use the same form that was stored.
            ' Unless CaseSensitive is set on the table or bridator data set, key values that differ
            ' only in letter case count as equal for the unique constraint.
            dcChiavePadre.MaxLength = 4
            ' ExtendedProperties is a PropertyCollection, which is a Hashtable keyed here by "PK".
            ' Adding the same key to this column a second time raises ArgumentException. Reading
            ' the entry returns the boxed Boolean True. Reading it on a column that never got one,
            ' such as FLAG, returns Nothing, so a check has to test for Nothing before it converts
            ' the result.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            ' ChiavePadre is the first of the three Chiave key columns. ChiaveCustom and ChiaveMov
            ' are added right after it, so these three are contiguous by position. The fourth part
            ' of the unique key, Sys_NumArc, is added only at the very end of the method, far from
            ' them.
            Me.Columns.Add(dcChiavePadre)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' At most three characters: "ABC" fits and "ABCD" is rejected on assignment. A number
            ' assigned here is turned into text first, so 7 is stored as "7". As a key part, "7"
            ' differs from "007", and a row stored with one form is not found with the other.
            dcChiaveCustom.MaxLength = 3
            ' The entry is the same boxed True that ChiavePadre got, so code that filters columns
            ' on ExtendedProperties("PK") treats the three Chiave columns alike and cannot tell
            ' them apart by this entry.
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiaveCustom)
            dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' ChiaveMov has the same four-character limit as ChiavePadre. The three Chiave limits
            ' add up to 4 + 3 + 4 = 11 characters, and Sys_NumArc can add up to three more to the
            ' combined key.
            dcChiaveMov.MaxLength = 4
            ' The extended property is set before the Add call, but the order of the two calls
            ' does not matter to ADO.NET. The PropertyCollection belongs to the column object and
            ' travels with it into the table.
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiaveMov)
            ' Provenienza is Int16, so it holds -32,768 to 32,767. A larger number, such as
            ' 40,000, makes the assignment fail instead of wrapping or being cut short.
            dcProvenienza = New DataColumn("Provenienza", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' Text that parses as a whole number is converted on assignment: "7" is stored as the
            ' Short 7. "x", or "7.5" given as text, cannot be parsed as Int16, and the assignment
            ' fails with ArgumentException.
            Me.Columns.Add(dcProvenienza)
            ' Calc_F is Int16 as well. A Boolean is converted, True to 1 and False to 0. A Double
            ' is rounded to the nearest whole number, with halves going to the even neighbour, so
            ' 1.5 becomes 2 and 2.5 also becomes 2.
            dcCalc_F = New DataColumn("Calc_F", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCalc_F)
            ' UtileLordo and PerditaLordo are Decimal and keep fractional digits. UtileEserc and
            ' PerditaEserc, a few lines below, are Int64 and hold whole numbers only. Moving a
            ' value from one pair to the other drops the fraction, so any rounding rule has to be
            ' applied before storing.
            dcUtileLordo = New DataColumn("UtileLordo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' Decimal keeps 28 to 29 significant digits, so 1234.56 is stored exactly. A Double
            ' assigned here is converted first, and the Double 0.1 arrives as the Decimal 0.1.
            ' Text is parsed with the table's culture, so the decimal separator that is accepted
            ' depends on that culture.
            Me.Columns.Add(dcUtileLordo)
            dcPerditaLordo = New DataColumn("PerditaLordo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' Nothing in the table stops UtileLordo and PerditaLordo from both holding values in
            ' the same row. Neither column restricts the sign, so -50 is accepted in either one.
            ' Any rule about which of the two is filled has to be kept by the code that writes
            ' them.
            Me.Columns.Add(dcPerditaLordo)
            ' From here on, most amounts are Int64. A value such as 1234.56 cannot be kept whole
            ' in these columns; the fraction is lost on assignment. Int64 reaches about 9.2
            ' quintillion, so overflow is not a practical limit for amounts.
            dcUtileEserc = New DataColumn("UtileEserc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Assigning a Decimal or Double to this Int64 column rounds to the nearest whole
            ' number, with halves going to the even neighbour. 1234.5 is stored as 1234 and 1235.5
            ' as 1236. Code that needs a different rounding rule has to round before it assigns.
            Me.Columns.Add(dcUtileEserc)
            dcPerditaEserc = New DataColumn("PerditaEserc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' PerditaEserc has no sign rule either. A loss can be stored as a positive or a
            ' negative number, and the table does not decide which convention is used.
            Me.Columns.Add(dcPerditaEserc)
            ' IAS through RegContrSucc, apart from QuotaImpresa, are single-character strings.
            ' Each rejects a second character on assignment. The table does not restrict which
            ' character is used, so any check of allowed letters has to happen before the value is
            ' set.
            dcIAS = New DataColumn("IAS", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' A value with a trailing space, such as "S ", has two characters and is rejected.
            ' Input that may carry padding has to be trimmed before it is assigned.
            dcIAS.MaxLength = 1
            ' IAS is also the start of later names such as IASImmobili_c1, but lookups use the
            ' whole name. Columns("IAS") returns only this one-character string column and never
            ' one of the Int64 IAS pairs.
            Me.Columns.Add(dcIAS)
            dcRim = New DataColumn("Rim", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRim.MaxLength = 1
            ' Rim and the Int64 column Rim92_92b_93_94 are unrelated as far as the table goes. A
            ' value in one neither sets nor checks the other.
            Me.Columns.Add(dcRim)
            dcOpe = New DataColumn("Ope", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOpe.MaxLength = 1
            ' Ope stores any single character, including a digit or a space. A single space " " is
            ' kept as a value and is not turned into DBNull, so it reads back as a one-character
            ' string.
            Me.Columns.Add(dcOpe)
            dcBarArt = New DataColumn("BarArt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcBarArt.MaxLength = 1
            ' BarArt and the later F49Bar are two separate one-character columns. The shared part
            ' of their names does not link them in any way.
            Me.Columns.Add(dcBarArt)
            dcAtt1094 = New DataColumn("Att1094", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAtt1094.MaxLength = 1
            ' The digits in Att1094 are part of the name only. The table ties this column neither
            ' to SocAgr1094 nor to C08C1094.
            Me.Columns.Add(dcAtt1094)
            dcAssFisc = New DataColumn("AssFisc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAssFisc.MaxLength = 1
            ' When the data set is written as XML, a field still at DBNull produces no AssFisc
            ' element for that row. Reading that XML back leaves the field at DBNull rather than
            ' an empty string, so a missing element and an unset value round-trip the same way.
            Me.Columns.Add(dcAssFisc)
            ' QuotaImpresa is Decimal, unlike the Int64 amounts around it, so it can hold a value
            ' with fractional digits such as 0.5. Changing bridator type to Int64 would drop those
            ' digits from rows already stored.
            dcQuotaImpresa = New DataColumn("QuotaImpresa", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' QuotaImpresa accepts any Decimal, with no range check, so values such as -3 or 250
            ' are stored as given. Text assigned to it is parsed with the table's culture, the
            ' same way as for the other Decimal columns.
            Me.Columns.Add(dcQuotaImpresa)
            dcAzCong = New DataColumn("AzCong", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAzCong.MaxLength = 1
            ' AzCong, ImpFam, RientroLav and RegContrSucc follow one another by position. That
            ' matters only to code that reads fields by index, such as ItemArray or a positional
            ' Rows.Add.
            Me.Columns.Add(dcAzCong)
            dcImpFam = New DataColumn("ImpFam", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcImpFam.MaxLength = 1
            Me.Columns.Add(dcImpFam)
            dcRientroLav = New DataColumn("RientroLav", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRientroLav.MaxLength = 1
            Me.Columns.Add(dcRientroLav)
            dcRegContrSucc = New DataColumn("RegContrSucc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRegContrSucc.MaxLength = 1
            Me.Columns.Add(dcRegContrSucc)
            ' Columns ending in Tot or TOT, such as CompPos_TotUnico, are stored like any other
            ' column. The table does not derive them from neighbouring columns. For example,
            ' storing 100 in CompPos_AmmortUnico leaves CompPos_TotUnico as DBNull until something
            ' writes it. Turning such a column into an expression would make it read-only, and any
            ' code that sets it would then fail.
            dcCompPos_AmmortUnico = New DataColumn("CompPos_AmmortUnico", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Text assigned to this Int64 column is parsed as an integer, so "100" is stored as
            ' 100. Text with a thousands separator, such as "1,000", does not parse as an integer
            ' and the assignment fails with ArgumentException.
            Me.Columns.Add(dcCompPos_AmmortUnico)
            dcCompPos_RettifUnico = New DataColumn("CompPos_RettifUnico", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Each of the three CompPos_*Unico parts can be DBNull on its own. Code that adds them
            ' up has to decide how to treat a DBNull part, because
            ' CLng(row("CompPos_RettifUnico")) on a DBNull field throws InvalidCastException.
            Me.Columns.Add(dcCompPos_RettifUnico)
            dcCompPos_AccantUnico = New DataColumn("CompPos_AccantUnico", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' An aggregate over rows, such as Compute("Sum(CompPos_AccantUnico)", ""), skips rows
            ' where the field is DBNull and returns a Long. It returns DBNull when no row holds a
            ' value, so the result has to be checked before it is converted.
            Me.Columns.Add(dcCompPos_AccantUnico)
            dcCompPos_TotUnico = New DataColumn("CompPos_TotUnico", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCompPos_TotUnico)
            dcPlusvAut_c1 = New DataColumn("PlusvAut_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' PlusvAut_c1 is added before PlusvAut, so by position the name with the suffix comes
            ' first. The suffix does not make it a part of PlusvAut in any way the table enforces.
            Me.Columns.Add(dcPlusvAut_c1)
            dcPlusvAut = New DataColumn("PlusvAut", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPlusvAut)
            dcContrAut = New DataColumn("ContrAut", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcContrAut)
            dcCompStra = New DataColumn("CompStra", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCompStra)
            dcTonnageTax = New DataColumn("TonnageTax", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' None of these Int64 columns has a default value. A row created by NewRow starts with
            ' DBNull in every one of them, not 0, and stays that way until something writes the
            ' field.
            Me.Columns.Add(dcTonnageTax)
            dcSocAgr1093 = New DataColumn("SocAgr1093", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSocAgr1093)
            dcSocAgr1094 = New DataColumn("SocAgr1094", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' SocAgr1093 and SocAgr1094 are two independent amounts. The numbers in their names
            ' are not read or used by the table.
            Me.Columns.Add(dcSocAgr1094)
            dcAgriturismo = New DataColumn("Agriturismo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Agriturismo, ReddAgriturismo and RicAgriturismo_SP share a word but are three
            ' independent columns. A change to one is not carried to the others.
            Me.Columns.Add(dcAgriturismo)
            dcRedDetAltro = New DataColumn("RedDetAltro", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRedDetAltro)
            ' RedDetTOT is a plain stored column like the others. Nothing in the table ties it to
            ' SocAgr1093, Agriturismo or RedDetAltro, and changing any of those leaves it as it
            ' was.
            dcRedDetTOT = New DataColumn("RedDetTOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRedDetTOT)
            dcReddTerreni = New DataColumn("ReddTerreni", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' A Select filter such as "ReddTerreni > 0" leaves out rows where ReddTerreni is
            ' DBNull, because a comparison with DBNull is never true. Rows that were never filled
            ' therefore drop out of such filters silently.
            Me.Columns.Add(dcReddTerreni)
            dcReddFabb = New DataColumn("ReddFabb", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddFabb)
            dcReddAgriturismo = New DataColumn("ReddAgriturismo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddAgriturismo)
            ' ReddImmobiliTOT is stored, not computed. Setting ReddTerreni, ReddFabb or
            ' ReddAgriturismo does not change it.
            dcReddImmobiliTOT = New DataColumn("ReddImmobiliTOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddImmobiliTOT)
            dcSpeImmobili = New DataColumn("SpeImmobili", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpeImmobili)
            dcAdegParStudi = New DataColumn("AdegParStudi", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAdegParStudi)
            dcRicAltro = New DataColumn("RicAltro", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRicAltro)
            dcRicNoAnnotati = New DataColumn("RicNoAnnotati", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRicNoAnnotati)
            dcRim92_92b_93_94 = New DataColumn("Rim92_92b_93_94", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The name Rim92_92b_93_94 starts with a letter and uses only letters, digits and
            ' underscores. It can be written in a filter expression without brackets and is a
            ' valid XML element name for the Element mapping.
            Me.Columns.Add(dcRim92_92b_93_94)
            dcCompAmmNoCorr = New DataColumn("CompAmmNoCorr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCompAmmNoCorr)
            dcIntArt_96_61 = New DataColumn("IntArt_96_61", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The digits in IntArt_96_61 are part of the name. The column is an ordinary Int64 and
            ' is not tied to any other column that uses the same numbers.
            Me.Columns.Add(dcIntArt_96_61)
            dcAltriInt = New DataColumn("AltriInt", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAltriInt)
            ' IntTOT is written by whoever sets the interest columns. The table keeps no link
            ' between IntTOT and IntArt_96_61 or AltriInt.
            dcIntTOT = New DataColumn("IntTOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcIntTOT)
            dcImpCorrDiffAntInd = New DataColumn("ImpCorrDiffAntInd", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' ImpCorrDiffAntInd, EccRivDiffAnt, ImpDiffEsPrec and AltreImpInd are added in a run,
            ' so a positional reader meets them together. Each one still holds its own value
            ' independently of the others.
            Me.Columns.Add(dcImpCorrDiffAntInd)
            dcEccRivDiffAnt = New DataColumn("EccRivDiffAnt", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcEccRivDiffAnt)
            dcImpDiffEsPrec = New DataColumn("ImpDiffEsPrec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpDiffEsPrec)
            dcAltreImpInd = New DataColumn("AltreImpInd", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAltreImpInd)
            ' ImpIndedTOT is an ordinary Int64 column. It reads DBNull until it is written,
            ' whatever the columns before it hold.
            dcImpIndedTOT = New DataColumn("ImpIndedTOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpIndedTOT)
            dcOneriInded = New DataColumn("OneriInded", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' OneriInded and OneriDedRedd are separate columns. A row may hold a value in both, in
            ' one, or in neither, and the table raises no error in any of those cases.
            Me.Columns.Add(dcOneriInded)
            dcOneriDedRedd = New DataColumn("OneriDedRedd", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcOneriDedRedd)
            dcOneri_c1 = New DataColumn("Oneri_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcOneri_c1)
            dcOneriAltro = New DataColumn("OneriAltro", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcOneriAltro)
            ' OneriTOT is stored independently of OneriInded, OneriDedRedd, Oneri_c1 and
            ' OneriAltro. Editing one of them leaves OneriTOT unchanged.
            dcOneriTOT = New DataColumn("OneriTOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcOneriTOT)
            dcSpeseArt164 = New DataColumn("SpeseArt164", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpeseArt164)
            dcMinusvNeg = New DataColumn("MinusvNeg", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' A column named for negative amounts still accepts positive values. Int64 carries no
            ' sign rule, so the sign convention lives in the code that writes it.
            Me.Columns.Add(dcMinusvNeg)
            dcAltreMinusv = New DataColumn("AltreMinusv", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAltreMinusv)
            ' MinusvTOT is stored, not derived. Setting MinusvNeg or AltreMinusv leaves it
            ' untouched.
            dcMinusvTOT = New DataColumn("MinusvTOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcMinusvTOT)
            dcMinusvEsenti = New DataColumn("MinusvEsenti", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' MinusvEsenti is added after MinusvTOT, so by position it sits outside the run of
            ' columns that precede that total.
            Me.Columns.Add(dcMinusvEsenti)
            dcAmmNoDedBeniMat = New DataColumn("AmmNoDedBeniMat", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAmmNoDedBeniMat)
            dcAmmNoDedBeniNoMat = New DataColumn("AmmNoDedBeniNoMat", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAmmNoDedBeniNoMat)
            dcAmmNoDed102bis = New DataColumn("AmmNoDed102bis", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' AmmNoDed102bis keeps the "bis" text in its name. Code that builds names from a
            ' number alone, such as "AmmNoDed" & 102, produces "AmmNoDed102", which this method
            ' does not create.
            Me.Columns.Add(dcAmmNoDed102bis)
            dcAmmNoDed_c1 = New DataColumn("AmmNoDed_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAmmNoDed_c1)
            dcAmmNoDed104 = New DataColumn("AmmNoDed104", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAmmNoDed104)
            ' AmmNoDedTOT is a stored value. The five AmmNoDed columns before it do not feed into
            ' it inside the table.
            dcAmmNoDedTOT = New DataColumn("AmmNoDedTOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAmmNoDedTOT)
            dcVariazExArt_c1 = New DataColumn("VariazExArt_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The three VariazExArt parts use the _c1, _c2, _c3 suffixes with an underscore, while
            ' their total is VariazExArt_TOT. Name-building code has to reproduce each spelling
            ' exactly.
            Me.Columns.Add(dcVariazExArt_c1)
            dcVariazExArt_c2 = New DataColumn("VariazExArt_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVariazExArt_c2)
            dcVariazExArt_c3 = New DataColumn("VariazExArt_c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVariazExArt_c3)
            ' VariazExArt_TOT is an ordinary stored column. A change to VariazExArt_c1, _c2 or _c3
            ' does not reach it here.
            dcVariazExArt_TOT = New DataColumn("VariazExArt_TOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVariazExArt_TOT)
            dcAltreSpSost = New DataColumn("AltreSpSost", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAltreSpSost)
            dcSpesePiuEs = New DataColumn("SpesePiuEs", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' SpesePiuEs has a counterpart, SpesePiuEsDim, added much later. The two are separate
            ' columns, and writing one does not touch the other.
            Me.Columns.Add(dcSpesePiuEs)
            dcCostiInd = New DataColumn("CostiInd", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCostiInd)
            dcAltreSpese = New DataColumn("AltreSpese", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAltreSpese)
            dcSpeRappInded = New DataColumn("SpeRappInded", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpeRappInded)
            ' The digits in SpeRappDed100 are part of the name. No percentage is applied to any
            ' value by the table.
            dcSpeRappDed100 = New DataColumn("SpeRappDed100", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpeRappDed100)
            dcSpeDedParziale = New DataColumn("SpeDedParziale", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpeDedParziale)
            ' SpeDedParziale75 is Int64 like the rest, so any partial figure is stored already
            ' computed as a whole number. The table applies no percentage itself.
            dcSpeDedParziale75 = New DataColumn("SpeDedParziale75", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpeDedParziale75)
            dcRicGestCaratt = New DataColumn("RicGestCaratt", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' RicGestCaratt, RapprLimDed and SpeAlb are plain Int64 columns. Each starts at DBNull
            ' in a new row and accepts any whole number in the Int64 range.
            Me.Columns.Add(dcRicGestCaratt)
            dcRapprLimDed = New DataColumn("RapprLimDed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRapprLimDed)
            dcSpeAlb = New DataColumn("SpeAlb", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpeAlb)
            dcSpeseRapp_c1 = New DataColumn("SpeseRapp_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' SpeseRapp_c1 and SpeseRapp_c2 are added just before SpeseTOT, yet SpeseTOT holds
            ' only what is written into it, whatever values these two parts carry.
            Me.Columns.Add(dcSpeseRapp_c1)
            dcSpeseRapp_c2 = New DataColumn("SpeseRapp_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpeseRapp_c2)
            ' SpeseTOT is stored. The many Spe columns above it do not feed it inside this table.
            dcSpeseTOT = New DataColumn("SpeseTOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpeseTOT)
            dcSpManutenzione = New DataColumn("SpManutenzione", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' SpManutenzione is spelled with "Sp", while many neighbouring columns start with
            ' "Spe". A prefix search on "Spe" does not find it.
            Me.Columns.Add(dcSpManutenzione)
            dcArt105_c1 = New DataColumn("Art105_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcArt105_c1)
            dcArt106_c2 = New DataColumn("Art106_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcArt106_c2)
            dcAltriAccSval = New DataColumn("AltriAccSval", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Art105_c1 and Art106_c2 carry different article numbers and different suffixes. The
            ' later Art106_c2_Flag is a separate Int16 column, not part of this Int64 amount.
            Me.Columns.Add(dcAltriAccSval)
            ' AccSvalTOT is stored, separate from Art105_c1, Art106_c2 and AltriAccSval.
            dcAccSvalTOT = New DataColumn("AccSvalTOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAccSvalTOT)
            dcSinistriAltro = New DataColumn("SinistriAltro", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSinistriAltro)
            ' SinistriAltro and SinistriC3 use "C3" without an underscore, unlike the _c suffixes
            ' elsewhere. Exact spelling, including the letter case of the suffix, keeps names
            ' readable in filters, even though lookup by name ignores case when only one column
            ' matches.
            dcSinistriC3 = New DataColumn("SinistriC3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSinistriC3)
            ' SinistriTOT is stored. It does not follow SinistriAltro or SinistriC3.
            dcSinistriTOT = New DataColumn("SinistriTOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSinistriTOT)
            dcSpEccQuotaDed = New DataColumn("SpEccQuotaDed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' SpEccQuotaDed and DiffCambiAum are independent Int64 columns. DiffCambiAum has a
            ' counterpart, DiffCambiDim, added later, and the two are not linked.
            Me.Columns.Add(dcSpEccQuotaDed)
            dcDiffCambiAum = New DataColumn("DiffCambiAum", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcDiffCambiAum)
            ' The P_ columns are four separate Int64 amounts added in a run. P_SedeMan and P_Sede
            ' are two columns, and neither is derived from the other.
            dcP_Rimanenza = New DataColumn("P_Rimanenza", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcP_Rimanenza)
            dcP_Opere = New DataColumn("P_Opere", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcP_Opere)
            ' P_SedeMan is added before P_Sede. A positional reader meets the "Man" form first.
            dcP_SedeMan = New DataColumn("P_SedeMan", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcP_SedeMan)
            dcP_Sede = New DataColumn("P_Sede", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcP_Sede)
            dcVarDivAum = New DataColumn("VarDivAum", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDivAum)
            dcSpeTrasfContab = New DataColumn("SpeTrasfContab", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpeTrasfContab)
            ' SpeTrasfContab and SpeTrasfArt95c4 are separate columns. Writing one leaves the
            ' other at whatever it held.
            dcSpeTrasfArt95c4 = New DataColumn("SpeTrasfArt95c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpeTrasfArt95c4)
            dcVarAumDaRT = New DataColumn("VarAumDaRT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumDaRT)
            ' DaAltAProspettoL is a single Int64. Its name does not connect it to any other table
            ' or column here.
            dcDaAltAProspettoL = New DataColumn("DaAltAProspettoL", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcDaAltAProspettoL)
            dcCompPosDivAltri = New DataColumn("CompPosDivAltri", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCompPosDivAltri)
            ' CompPosDivAltri and CompPosDivALTA differ only after "CompPosDiv", and lookup
            ' ignores case only when a name matches a single column. Both names are distinct, so
            ' each resolves to its own column.
            dcCompPosDivALTA = New DataColumn("CompPosDivALTA", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCompPosDivALTA)
            ' The VarAumCod and VarAumVal columns come in numbered groups: code strings of up to
            ' two characters and Int64 values. In this block the numbers are 01, 03 to 18, 24, 25,
            ' 27 to 34 and 99. Further numbers (35, 39 to 44, 47 to 52, 56 to 63, 65 to 71) are
            ' added much further down. Column positions therefore do not follow numeric order.
            ' Code that builds names from a counter, such as "VarAumCod" & n.ToString("00"), has
            ' to allow for absent numbers: Columns("VarAumCod02") returns Nothing. A code of "05"
            ' fits, while "105" is rejected when assigned.
            dcVarAumCod01 = New DataColumn("VarAumCod01", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Each VarAum code is a string, so "5" and "05" are different values. A Select filter
            ' "VarAumCod01 = '5'" does not find a row holding "05". Code that writes these codes
            ' has to use one form throughout.
            dcVarAumCod01.MaxLength = 2
            ' Two characters is the cap. A number assigned here is turned into text, so 5 becomes
            ' "5" with no leading zero, and 123 becomes "123", which then fails the length check.
            Me.Columns.Add(dcVarAumCod01)
            ' A value column has no link to its code. A row may hold a value with a DBNull code,
            ' or a code with a DBNull value, and the table accepts both.
            dcVarAumVal01 = New DataColumn("VarAumVal01", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal01)
            ' VarAumCod01 is followed by VarAumCod03. This method creates no VarAum pair for 02,
            ' so the numbering of VarAum columns starts with a gap.
            dcVarAumCod03 = New DataColumn("VarAumCod03", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod03.MaxLength = 2
            Me.Columns.Add(dcVarAumCod03)
            dcVarAumVal03 = New DataColumn("VarAumVal03", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal03)
            dcVarAumCod04 = New DataColumn("VarAumCod04", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod04.MaxLength = 2
            Me.Columns.Add(dcVarAumCod04)
            dcVarAumVal04 = New DataColumn("VarAumVal04", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal04)
            dcVarAumCod05 = New DataColumn("VarAumCod05", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod05.MaxLength = 2
            Me.Columns.Add(dcVarAumCod05)
            dcVarAumVal05 = New DataColumn("VarAumVal05", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal05)
            dcVarAumCod06 = New DataColumn("VarAumCod06", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod06.MaxLength = 2
            Me.Columns.Add(dcVarAumCod06)
            dcVarAumVal06 = New DataColumn("VarAumVal06", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal06)
            dcVarAumCod07 = New DataColumn("VarAumCod07", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod07.MaxLength = 2
            Me.Columns.Add(dcVarAumCod07)
            dcVarAumVal07 = New DataColumn("VarAumVal07", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal07)
            dcVarAumCod08 = New DataColumn("VarAumCod08", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod08.MaxLength = 2
            Me.Columns.Add(dcVarAumCod08)
            dcVarAumVal08 = New DataColumn("VarAumVal08", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal08)
            dcVarAumCod09 = New DataColumn("VarAumCod09", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod09.MaxLength = 2
            Me.Columns.Add(dcVarAumCod09)
            dcVarAumVal09 = New DataColumn("VarAumVal09", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal09)
            dcVarAumCod10 = New DataColumn("VarAumCod10", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod10.MaxLength = 2
            Me.Columns.Add(dcVarAumCod10)
            dcVarAumVal10 = New DataColumn("VarAumVal10", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal10)
            dcVarAumCod11 = New DataColumn("VarAumCod11", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod11.MaxLength = 2
            Me.Columns.Add(dcVarAumCod11)
            dcVarAumVal11 = New DataColumn("VarAumVal11", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal11)
            dcVarAumCod12 = New DataColumn("VarAumCod12", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod12.MaxLength = 2
            Me.Columns.Add(dcVarAumCod12)
            dcVarAumVal12 = New DataColumn("VarAumVal12", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal12)
            dcVarAumCod13 = New DataColumn("VarAumCod13", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod13.MaxLength = 2
            Me.Columns.Add(dcVarAumCod13)
            dcVarAumVal13 = New DataColumn("VarAumVal13", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal13)
            dcVarAumCod14 = New DataColumn("VarAumCod14", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod14.MaxLength = 2
            Me.Columns.Add(dcVarAumCod14)
            dcVarAumVal14 = New DataColumn("VarAumVal14", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal14)
            dcVarAumCod15 = New DataColumn("VarAumCod15", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod15.MaxLength = 2
            Me.Columns.Add(dcVarAumCod15)
            dcVarAumVal15 = New DataColumn("VarAumVal15", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal15)
            dcVarAumCod16 = New DataColumn("VarAumCod16", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod16.MaxLength = 2
            Me.Columns.Add(dcVarAumCod16)
            dcVarAumVal16 = New DataColumn("VarAumVal16", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal16)
            dcVarAumCod17 = New DataColumn("VarAumCod17", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod17.MaxLength = 2
            Me.Columns.Add(dcVarAumCod17)
            dcVarAumVal17 = New DataColumn("VarAumVal17", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal17)
            dcVarAumCod18 = New DataColumn("VarAumCod18", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod18.MaxLength = 2
            Me.Columns.Add(dcVarAumCod18)
            ' After 18, the next VarAum pair is 24. This method creates no VarAum columns for 19
            ' to 23, and Columns.Contains("VarAumCod19") is the way to test for a name before
            ' reading it.
            dcVarAumVal18 = New DataColumn("VarAumVal18", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal18)
            dcVarAumCod24 = New DataColumn("VarAumCod24", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod24.MaxLength = 2
            Me.Columns.Add(dcVarAumCod24)
            dcVarAumVal24 = New DataColumn("VarAumVal24", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal24)
            dcVarAumCod25 = New DataColumn("VarAumCod25", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod25.MaxLength = 2
            Me.Columns.Add(dcVarAumCod25)
            dcVarAumVal25 = New DataColumn("VarAumVal25", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal25)
            ' VarAumCod27 follows VarAumVal25, so no VarAum column exists for 26.
            dcVarAumCod27 = New DataColumn("VarAumCod27", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod27.MaxLength = 2
            Me.Columns.Add(dcVarAumCod27)
            dcVarAumVal27 = New DataColumn("VarAumVal27", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal27)
            dcVarAumCod28 = New DataColumn("VarAumCod28", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod28.MaxLength = 2
            ' VarAumCod28 is followed directly by VarAumCod29, so the Cod and Val columns do not
            ' strictly alternate here. Code that walks the columns in pairs by position will go
            ' out of step from this point.
            Me.Columns.Add(dcVarAumCod28)
            dcVarAumCod29 = New DataColumn("VarAumCod29", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod29.MaxLength = 2
            Me.Columns.Add(dcVarAumCod29)
            dcVarAumVal29 = New DataColumn("VarAumVal29", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal29)
            dcVarAumCod30 = New DataColumn("VarAumCod30", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod30.MaxLength = 2
            Me.Columns.Add(dcVarAumCod30)
            dcVarAumVal30 = New DataColumn("VarAumVal30", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal30)
            dcVarAumCod31 = New DataColumn("VarAumCod31", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod31.MaxLength = 2
            Me.Columns.Add(dcVarAumCod31)
            dcVarAumVal31 = New DataColumn("VarAumVal31", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal31)
            dcVarAumCod32 = New DataColumn("VarAumCod32", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod32.MaxLength = 2
            Me.Columns.Add(dcVarAumCod32)
            dcVarAumVal32 = New DataColumn("VarAumVal32", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal32)
            dcVarAumCod33 = New DataColumn("VarAumCod33", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod33.MaxLength = 2
            Me.Columns.Add(dcVarAumCod33)
            dcVarAumVal33 = New DataColumn("VarAumVal33", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal33)
            dcVarAumCod34 = New DataColumn("VarAumCod34", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod34.MaxLength = 2
            Me.Columns.Add(dcVarAumCod34)
            dcVarAumVal34 = New DataColumn("VarAumVal34", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal34)
            ' The 99 pair closes this block by position. Later Add calls append more VarAum pairs
            ' after many other columns, so 99 is the highest number but not the last VarAum column
            ' by position.
            dcVarAumCod99 = New DataColumn("VarAumCod99", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod99.MaxLength = 2
            Me.Columns.Add(dcVarAumCod99)
            dcVarAumVal99 = New DataColumn("VarAumVal99", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal99)
            ' AltreVarAumTOT and VarAumTOT are stored values. The table does not add up any of the
            ' VarAumVal columns into them.
            dcAltreVarAumTOT = New DataColumn("AltreVarAumTOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAltreVarAumTOT)
            dcVarAumTOT = New DataColumn("VarAumTOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' AltreVarAumTOT is added just before VarAumTOT, and both come right after the 99
            ' pair. Every VarAum pair added later in the method sits after these two totals by
            ' position.
            Me.Columns.Add(dcVarAumTOT)
            ' PlusvDim_c1 precedes PlusvDim, the same order as PlusvAut_c1 and PlusvAut earlier.
            ' The two Plusv groups are independent of each other.
            dcPlusvDim_c1 = New DataColumn("PlusvDim_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPlusvDim_c1)
            dcPlusvDim = New DataColumn("PlusvDim", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPlusvDim)
            dcContrDim = New DataColumn("ContrDim", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcContrDim)
            ' UtiPar, PerdMarittUnico and UtiTraspUnico are plain Int64 columns with no default
            ' value. A new row holds DBNull in each.
            dcUtiPar = New DataColumn("UtiPar", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcUtiPar)
            dcPerdMarittUnico = New DataColumn("PerdMarittUnico", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPerdMarittUnico)
            ' UtiTraspUnico and the earlier UtileEserc are unrelated columns. Neither is copied
            ' into the other by the table.
            dcUtiTraspUnico = New DataColumn("UtiTraspUnico", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcUtiTraspUnico)
            dcProvImmNoStrum = New DataColumn("ProvImmNoStrum", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcProvImmNoStrum)
            ' Util95c6 and the Comp95c5 columns share digits in their names, but the table links
            ' none of them.
            dcUtil95c6 = New DataColumn("Util95c6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcUtil95c6)
            ' Comp95c5_H and Comp95c5_L are Decimal, while Comp95c5 right after them is Int64. A
            ' value carried from the first two into the third loses bridator fractional part.
            dcComp95c5_H = New DataColumn("Comp95c5_H", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' Comp95c5_H is Decimal. 12.75 is stored as 12.75 here, while the same value written
            ' to Comp95c5 would be rounded to 13.
            Me.Columns.Add(dcComp95c5_H)
            dcComp95c5_L = New DataColumn("Comp95c5_L", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcComp95c5_L)
            ' Comp95c5 is Int64. Values coming from the two Decimal columns above follow the
            ' whole-number rounding of this column, with halves going to the even neighbour.
            dcComp95c5 = New DataColumn("Comp95c5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcComp95c5)
            ' UtiCompTOT is stored, not derived from the columns before it.
            dcUtiCompTOT = New DataColumn("UtiCompTOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcUtiCompTOT)
            dcSval_106TOT = New DataColumn("Sval_106TOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Sval_106TOT is a single stored amount. It is added on its own, with no part columns
            ' immediately before it.
            Me.Columns.Add(dcSval_106TOT)
            dcRisSinistriAltro = New DataColumn("RisSinistriAltro", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRisSinistriAltro)
            dcRisSinistriC3 = New DataColumn("RisSinistriC3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRisSinistriC3)
            ' RisSinistriTOT is an ordinary stored column, kept apart from RisSinistriAltro and
            ' RisSinistriC3.
            dcRisSinistriTOT = New DataColumn("RisSinistriTOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRisSinistriTOT)
            ' SpesePiuEsDim and AltreSpeseDim are separate from SpesePiuEs and AltreSpese. The
            ' table copies nothing between the two sets.
            dcSpesePiuEsDim = New DataColumn("SpesePiuEsDim", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpesePiuEsDim)
            dcAltreSpeseDim = New DataColumn("AltreSpeseDim", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAltreSpeseDim)
            dcQuoDedSpRappr = New DataColumn("QuoDedSpRappr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcQuoDedSpRappr)
            ' The 75 in SpeAlbDed75 is part of the name. The table does not scale any value by it.
            dcSpeAlbDed75 = New DataColumn("SpeAlbDed75", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpeAlbDed75)
            dcSpRapprDedC1 = New DataColumn("SpRapprDedC1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpRapprDedC1)
            dcSpRapprDedC2 = New DataColumn("SpRapprDedC2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpRapprDedC2)
            dcSpRapprDedC4 = New DataColumn("SpRapprDedC4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpRapprDedC4)
            dcProvNoCompUnico = New DataColumn("ProvNoCompUnico", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcProvNoCompUnico)
            ' PlusvPartEs_Unico and DivEsclusi_Unico have later counterparts with _DivSucc and
            ' Black suffixes. Each is its own column.
            dcPlusvPartEs_Unico = New DataColumn("PlusvPartEs_Unico", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPlusvPartEs_Unico)
            dcDivEsclusi_Unico = New DataColumn("DivEsclusi_Unico", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcDivEsclusi_Unico)
            dcRicAgriturismo_SP = New DataColumn("RicAgriturismo_SP", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRicAgriturismo_SP)
            dcUtiPrivUnico = New DataColumn("UtiPrivUnico", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcUtiPrivUnico)
            ' ReddEsenteAltro and BonusCapEsente are added just before ReddEsenteTOT, but that
            ' total does not read them.
            dcReddEsenteAltro = New DataColumn("ReddEsenteAltro", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddEsenteAltro)
            dcBonusCapEsente = New DataColumn("BonusCapEsente", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcBonusCapEsente)
            ' ReddEsenteTOT is stored and does not follow ReddEsenteAltro or BonusCapEsente.
            dcReddEsenteTOT = New DataColumn("ReddEsenteTOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddEsenteTOT)
            dcDiffCambiDim = New DataColumn("DiffCambiDim", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcDiffCambiDim)
            ' RimanOp_SP_ENC, RimanenzaSC_SP and CompNegSC_SP use different mixes of suffixes.
            ' Code that builds names from parts has to match each spelling exactly.
            dcRimanOp_SP_ENC = New DataColumn("RimanOp_SP_ENC", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRimanOp_SP_ENC)
            dcRimanenzaSC_SP = New DataColumn("RimanenzaSC_SP", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRimanenzaSC_SP)
            dcCompNegSC_SP = New DataColumn("CompNegSC_SP", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCompNegSC_SP)
            ' CompNegTOT is a stored column with no link inside the table to the columns before
            ' it.
            dcCompNegTOT = New DataColumn("CompNegTOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCompNegTOT)
            ' NumGGIta and NumGGEst are Int16, limited to 32,767. A value above that fails on
            ' assignment rather than being trimmed.
            dcNumGGIta = New DataColumn("NumGGIta", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' NumGGIta accepts any Int16, including negative numbers and zero. The table enforces
            ' no range narrower than the type's own.
            Me.Columns.Add(dcNumGGIta)
            dcNumGGEst = New DataColumn("NumGGEst", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumGGEst)
            dcC06SpeseMan = New DataColumn("C06SpeseMan", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC06SpeseMan)
            ' The C-numbered columns here are plain Int64 amounts. The numbers and letters in
            ' their names are not used by the table.
            dcC07AbPrinc = New DataColumn("C07AbPrinc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC07AbPrinc)
            dcC08C1093 = New DataColumn("C08C1093", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC08C1093)
            dcC08C1094 = New DataColumn("C08C1094", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC08C1094)
            dcC9AttAgri_ENC = New DataColumn("C9AttAgri_ENC", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC9AttAgri_ENC)
            dcC10CompNeg_PF = New DataColumn("C10CompNeg_PF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC10CompNeg_PF)
            ' The 10 in IrapVirtuale10 is part of the name. The column holds whole numbers only,
            ' like the other Int64 amounts.
            dcIrapVirtuale10 = New DataColumn("IrapVirtuale10", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcIrapVirtuale10)
            dcDedCarbMan = New DataColumn("DedCarbMan", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcDedCarbMan)
            ' DedCarbMan and DedCarb are two separate columns. Storing a value in one does not
            ' fill or override the other.
            dcDedCarb = New DataColumn("DedCarb", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcDedCarb)
            dcVarDivSucc99 = New DataColumn("VarDivSucc99", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDivSucc99)
            ' The columns ending in 99 here are independent Int64 amounts. They are not related to
            ' the VarAum or VarDim 99 pairs.
            dcEntiFin99 = New DataColumn("EntiFin99", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcEntiFin99)
            dcRecFiscBeniMat99 = New DataColumn("RecFiscBeniMat99", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRecFiscBeniMat99)
            dcRecFiscBeniNoMat99 = New DataColumn("RecFiscBeniNoMat99", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRecFiscBeniNoMat99)
            dcRecFiscBeniGrat99 = New DataColumn("RecFiscBeniGrat99", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRecFiscBeniGrat99)
            dcCreImp99 = New DataColumn("CreImp99", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCreImp99)
            ' NumGGCom99 and NumGGIta99 are Int16, like the other NumGG columns, so they share the
            ' 32,767 ceiling.
            dcNumGGCom99 = New DataColumn("NumGGCom99", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' NumGGCom99 and NumGGIta99 are separate from NumGGIta. A value in one does not appear
            ' in the others.
            Me.Columns.Add(dcNumGGCom99)
            dcNumGGIta99 = New DataColumn("NumGGIta99", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumGGIta99)
            ' The VarDimCod and VarDimVal columns follow the same scheme as the VarAum ones. Here
            ' the numbers run 01 to 22, 24 to 32 and 99. Later additions come further down, in
            ' this order: 33, 34, 37, 38, 42, 40, 43, 44, 46 to 53, 55 to 65, 67, 41, 70, 71, 73,
            ' 75 to 82, 85 to 89 and 91 to 94. Even among the later ones, 42 comes before 40, and
            ' 41 comes after 67. Any listing made by column position is therefore out of numeric
            ' order. Columns for numbers not listed here do not exist.
            dcVarDimCod01 = New DataColumn("VarDimCod01", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' VarDimCod01 starts a run of pairs built like the VarAum ones: a two-character code
            ' string followed directly by its Int64 value.
            dcVarDimCod01.MaxLength = 2
            Me.Columns.Add(dcVarDimCod01)
            dcVarDimVal01 = New DataColumn("VarDimVal01", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal01)
            dcVarDimCod02 = New DataColumn("VarDimCod02", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod02.MaxLength = 2
            Me.Columns.Add(dcVarDimCod02)
            ' Unlike the VarAum series, VarDim has a pair for 02. The two series cover different
            ' sets of numbers, so a single list of numbers cannot serve both.
            dcVarDimVal02 = New DataColumn("VarDimVal02", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal02)
            dcVarDimCod03 = New DataColumn("VarDimCod03", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod03.MaxLength = 2
            Me.Columns.Add(dcVarDimCod03)
            dcVarDimVal03 = New DataColumn("VarDimVal03", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal03)
            dcVarDimCod04 = New DataColumn("VarDimCod04", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod04.MaxLength = 2
            Me.Columns.Add(dcVarDimCod04)
            dcVarDimVal04 = New DataColumn("VarDimVal04", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal04)
            dcVarDimCod05 = New DataColumn("VarDimCod05", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod05.MaxLength = 2
            Me.Columns.Add(dcVarDimCod05)
            dcVarDimVal05 = New DataColumn("VarDimVal05", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal05)
            dcVarDimCod06 = New DataColumn("VarDimCod06", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod06.MaxLength = 2
            Me.Columns.Add(dcVarDimCod06)
            dcVarDimVal06 = New DataColumn("VarDimVal06", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal06)
            dcVarDimCod07 = New DataColumn("VarDimCod07", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod07.MaxLength = 2
            Me.Columns.Add(dcVarDimCod07)
            dcVarDimVal07 = New DataColumn("VarDimVal07", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal07)
            dcVarDimCod08 = New DataColumn("VarDimCod08", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod08.MaxLength = 2
            Me.Columns.Add(dcVarDimCod08)
            dcVarDimVal08 = New DataColumn("VarDimVal08", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal08)
            dcVarDimCod09 = New DataColumn("VarDimCod09", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod09.MaxLength = 2
            Me.Columns.Add(dcVarDimCod09)
            dcVarDimVal09 = New DataColumn("VarDimVal09", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal09)
            dcVarDimCod10 = New DataColumn("VarDimCod10", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod10.MaxLength = 2
            Me.Columns.Add(dcVarDimCod10)
            dcVarDimVal10 = New DataColumn("VarDimVal10", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal10)
            dcVarDimCod11 = New DataColumn("VarDimCod11", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod11.MaxLength = 2
            Me.Columns.Add(dcVarDimCod11)
            ' The eleventh VarDim pair uses the same shapes as every other pair: a string capped
            ' at two characters and an Int64 value.
            dcVarDimVal11 = New DataColumn("VarDimVal11", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal11)
            dcVarDimCod12 = New DataColumn("VarDimCod12", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod12.MaxLength = 2
            Me.Columns.Add(dcVarDimCod12)
            dcVarDimVal12 = New DataColumn("VarDimVal12", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal12)
            dcVarDimCod13 = New DataColumn("VarDimCod13", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod13.MaxLength = 2
            Me.Columns.Add(dcVarDimCod13)
            dcVarDimVal13 = New DataColumn("VarDimVal13", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal13)
            dcVarDimCod14 = New DataColumn("VarDimCod14", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod14.MaxLength = 2
            Me.Columns.Add(dcVarDimCod14)
            dcVarDimVal14 = New DataColumn("VarDimVal14", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal14)
            dcVarDimCod15 = New DataColumn("VarDimCod15", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod15.MaxLength = 2
            Me.Columns.Add(dcVarDimCod15)
            dcVarDimVal15 = New DataColumn("VarDimVal15", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal15)
            dcVarDimCod16 = New DataColumn("VarDimCod16", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod16.MaxLength = 2
            Me.Columns.Add(dcVarDimCod16)
            dcVarDimVal16 = New DataColumn("VarDimVal16", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal16)
            dcVarDimCod17 = New DataColumn("VarDimCod17", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod17.MaxLength = 2
            Me.Columns.Add(dcVarDimCod17)
            dcVarDimVal17 = New DataColumn("VarDimVal17", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal17)
            dcVarDimCod18 = New DataColumn("VarDimCod18", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod18.MaxLength = 2
            Me.Columns.Add(dcVarDimCod18)
            dcVarDimVal18 = New DataColumn("VarDimVal18", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal18)
            dcVarDimCod19 = New DataColumn("VarDimCod19", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod19.MaxLength = 2
            Me.Columns.Add(dcVarDimCod19)
            dcVarDimVal19 = New DataColumn("VarDimVal19", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal19)
            dcVarDimCod20 = New DataColumn("VarDimCod20", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod20.MaxLength = 2
            Me.Columns.Add(dcVarDimCod20)
            dcVarDimVal20 = New DataColumn("VarDimVal20", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal20)
            dcVarDimCod21 = New DataColumn("VarDimCod21", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod21.MaxLength = 2
            Me.Columns.Add(dcVarDimCod21)
            dcVarDimVal21 = New DataColumn("VarDimVal21", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal21)
            dcVarDimCod22 = New DataColumn("VarDimCod22", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod22.MaxLength = 2
            Me.Columns.Add(dcVarDimCod22)
            ' After 22, the next VarDim pair is 24, so no VarDim column exists for 23.
            dcVarDimVal22 = New DataColumn("VarDimVal22", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal22)
            dcVarDimCod24 = New DataColumn("VarDimCod24", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod24.MaxLength = 2
            Me.Columns.Add(dcVarDimCod24)
            dcVarDimVal24 = New DataColumn("VarDimVal24", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal24)
            dcVarDimCod25 = New DataColumn("VarDimCod25", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod25.MaxLength = 2
            Me.Columns.Add(dcVarDimCod25)
            dcVarDimVal25 = New DataColumn("VarDimVal25", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal25)
            dcVarDimCod26 = New DataColumn("VarDimCod26", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod26.MaxLength = 2
            Me.Columns.Add(dcVarDimCod26)
            dcVarDimVal26 = New DataColumn("VarDimVal26", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal26)
            dcVarDimCod27 = New DataColumn("VarDimCod27", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod27.MaxLength = 2
            Me.Columns.Add(dcVarDimCod27)
            dcVarDimVal27 = New DataColumn("VarDimVal27", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal27)
            dcVarDimCod28 = New DataColumn("VarDimCod28", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod28.MaxLength = 2
            Me.Columns.Add(dcVarDimCod28)
            dcVarDimVal28 = New DataColumn("VarDimVal28", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal28)
            dcVarDimCod29 = New DataColumn("VarDimCod29", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod29.MaxLength = 2
            Me.Columns.Add(dcVarDimCod29)
            dcVarDimVal29 = New DataColumn("VarDimVal29", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal29)
            dcVarDimCod30 = New DataColumn("VarDimCod30", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod30.MaxLength = 2
            Me.Columns.Add(dcVarDimCod30)
            dcVarDimVal30 = New DataColumn("VarDimVal30", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal30)
            dcVarDimCod31 = New DataColumn("VarDimCod31", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod31.MaxLength = 2
            Me.Columns.Add(dcVarDimCod31)
            dcVarDimVal31 = New DataColumn("VarDimVal31", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal31)
            dcVarDimCod32 = New DataColumn("VarDimCod32", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod32.MaxLength = 2
            Me.Columns.Add(dcVarDimCod32)
            dcVarDimVal32 = New DataColumn("VarDimVal32", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' 32 is the last consecutive VarDim number in this block before the jump to 99.
            Me.Columns.Add(dcVarDimVal32)
            dcVarDimCod99 = New DataColumn("VarDimCod99", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod99.MaxLength = 2
            Me.Columns.Add(dcVarDimCod99)
            dcVarDimVal99 = New DataColumn("VarDimVal99", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal99)
            ' AltreVarDimTOT and VarDimTOT are stored, not computed from the VarDimVal columns.
            dcAltreVarDimTOT = New DataColumn("AltreVarDimTOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAltreVarDimTOT)
            ' VarDimTOT is added after AltreVarDimTOT. VarDim pairs appended later sit after both
            ' totals by position, as with VarAum.
            dcVarDimTOT = New DataColumn("VarDimTOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimTOT)
            ' SommaAlg is a stored Int64 like the amounts around it. The table computes no sum
            ' into it.
            dcSommaAlg = New DataColumn("SommaAlg", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSommaAlg)
            ' S100_c2 is added before S100_c1, so by position the _c2 column comes first. Code
            ' that walks suffixes in position order meets them reversed.
            dcS100_c2 = New DataColumn("S100_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS100_c2)
            dcS100_c1 = New DataColumn("S100_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS100_c1)
            ' RedPartAltroMin, spelled with a single "d", sits between ReddPart_c1 and
            ' ReddPart_c2. A search for names starting with "ReddPart" does not match it, while
            ' the later ReddPartAltro does.
            dcReddPart_c1 = New DataColumn("ReddPart_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddPart_c1)
            dcRedPartAltroMin = New DataColumn("RedPartAltroMin", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRedPartAltroMin)
            dcReddPart_c2 = New DataColumn("ReddPart_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddPart_c2)
            dcReddPart_c3 = New DataColumn("ReddPart_c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddPart_c3)
            ' ReddPart_TOT is stored and is not updated when ReddPart_c1, _c2, _c3 or
            ' RedPartAltroMin change.
            dcReddPart_TOT = New DataColumn("ReddPart_TOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddPart_TOT)
            dcPerdPart_c1 = New DataColumn("PerdPart_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPerdPart_c1)
            dcPerdPart_c2 = New DataColumn("PerdPart_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPerdPart_c2)
            ' PerdPart_TOT is stored independently of PerdPart_c1 and PerdPart_c2.
            dcPerdPart_TOT = New DataColumn("PerdPart_TOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPerdPart_TOT)
            ' PerditeNoComp is independent of the later ConPerdNoComp, ImpPerdNoComp and their
            ' Ires forms.
            dcPerditeNoComp = New DataColumn("PerditeNoComp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPerditeNoComp)
            dcReddLordo_c2 = New DataColumn("ReddLordo_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddLordo_c2)
            dcErogLib_c1 = New DataColumn("ErogLib_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcErogLib_c1)
            dcErogLib_c2 = New DataColumn("ErogLib_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcErogLib_c2)
            dcProvEse_c1 = New DataColumn("ProvEse_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcProvEse_c1)
            dcProvEse_c2 = New DataColumn("ProvEse_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcProvEse_c2)
            ' Reddito is an exact name. Columns("Reddito") returns this column only, and
            ' Reddito_ENC_PF is a separate column.
            dcReddito = New DataColumn("Reddito", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddito)
            ' PerdTrasfLim and PerdTrasfPiena are two separate amounts. Their Ires forms and
            ' PerdTrasf_TOT come later and hold their own values.
            dcPerdTrasfLim = New DataColumn("PerdTrasfLim", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPerdTrasfLim)
            dcPerdTrasfPiena = New DataColumn("PerdTrasfPiena", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPerdTrasfPiena)
            dcACE_SP = New DataColumn("ACE_SP", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcACE_SP)
            dcReddPerd_EncSpPf = New DataColumn("ReddPerd_EncSpPf", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddPerd_EncSpPf)
            ' ConiugalePF and ReddImprPF are plain Int64 amounts. Each has an Ires twin added a
            ' little further down.
            dcConiugalePF = New DataColumn("ConiugalePF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcConiugalePF)
            dcReddImprPF = New DataColumn("ReddImprPF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddImprPF)
            dcConReddMin = New DataColumn("ConReddMin", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcConReddMin)
            dcImprReddMin = New DataColumn("ImprReddMin", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImprReddMin)
            dcConPerdNoComp = New DataColumn("ConPerdNoComp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcConPerdNoComp)
            dcImpPerdNoComp = New DataColumn("ImpPerdNoComp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpPerdNoComp)
            dcPerditeAnno = New DataColumn("PerditeAnno", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPerditeAnno)
            dcPerditePrec = New DataColumn("PerditePrec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPerditePrec)
            dcPerditeComp_c1 = New DataColumn("PerditeComp_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPerditeComp_c1)
            dcPerditeComp_c2 = New DataColumn("PerditeComp_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPerditeComp_c2)
            dcPerditeComp_c3 = New DataColumn("PerditeComp_c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPerditeComp_c3)
            dcPerditeComp_c4 = New DataColumn("PerditeComp_c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPerditeComp_c4)
            ' Reddito_ENC_PF is added after the PerditeComp columns, far from Reddito. Positions
            ' follow the Add calls, not related names.
            dcReddito_ENC_PF = New DataColumn("Reddito_ENC_PF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddito_ENC_PF)
            dcReddTrustPN = New DataColumn("ReddTrustPN", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddTrustPN)
            dcRitNonUtil = New DataColumn("RitNonUtil", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRitNonUtil)
            dcRendACE = New DataColumn("RendACE", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRendACE)
            ' The AV_ columns ending in C2 are added as a run here. AV_ImpEstereC2 belongs with
            ' them by name but is added much later, between the VarDim 49 and 50 pairs.
            dcAV_CreFondC2 = New DataColumn("AV_CreFondC2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAV_CreFondC2)
            dcAV_CreEsteroC2 = New DataColumn("AV_CreEsteroC2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAV_CreEsteroC2)
            dcAV_CreAltriC2 = New DataColumn("AV_CreAltriC2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAV_CreAltriC2)
            dcAV_RitC2 = New DataColumn("AV_RitC2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAV_RitC2)
            dcAV_EccTrasC2 = New DataColumn("AV_EccTrasC2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAV_EccTrasC2)
            dcAV_AccTrasC2 = New DataColumn("AV_AccTrasC2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAV_AccTrasC2)
            dcAV_EccTrasTrust = New DataColumn("AV_EccTrasTrust", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAV_EccTrasTrust)
            ' From ErogLib_c1Ires to PerditePrecIres, each column repeats the name of an earlier
            ' column with an Ires suffix. The two sets are separate columns, and nothing in the
            ' table copies values from one to the other.
            dcErogLib_c1Ires = New DataColumn("ErogLib_c1Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcErogLib_c1Ires)
            dcProvEse_c1Ires = New DataColumn("ProvEse_c1Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Each Ires column can differ from its namesake. ProvEse_c1 may hold 500 while
            ' ProvEse_c1Ires holds 300 or DBNull, and the table raises no error.
            Me.Columns.Add(dcProvEse_c1Ires)
            dcPerdTrasfLimIres = New DataColumn("PerdTrasfLimIres", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPerdTrasfLimIres)
            dcPerdTrasfPienaIres = New DataColumn("PerdTrasfPienaIres", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPerdTrasfPienaIres)
            ' ACE_SPIres is independent of ACE_SP and of AgevACE. None of the three is derived
            ' from another.
            dcACE_SPIres = New DataColumn("ACE_SPIres", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcACE_SPIres)
            dcConiugalePFIres = New DataColumn("ConiugalePFIres", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcConiugalePFIres)
            dcReddImprPFIres = New DataColumn("ReddImprPFIres", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddImprPFIres)
            dcConReddMinIres = New DataColumn("ConReddMinIres", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcConReddMinIres)
            dcImprReddMinIres = New DataColumn("ImprReddMinIres", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImprReddMinIres)
            dcConPerdNoCompIres = New DataColumn("ConPerdNoCompIres", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcConPerdNoCompIres)
            dcImpPerdNoCompIres = New DataColumn("ImpPerdNoCompIres", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpPerdNoCompIres)
            ' This method creates no ErogLib_c2Ires or ProvEse_c2Ires column. Only the _c1 forms
            ' of those two have an Ires counterpart.
            dcPerditePrecIres = New DataColumn("PerditePrecIres", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPerditePrecIres)
            ' ProvenienzaBil is Int16, like Provenienza, and has the same -32,768 to 32,767 range.
            dcProvenienzaBil = New DataColumn("ProvenienzaBil", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' ProvenienzaBil is a separate Int16 column from Provenienza. Setting one leaves the
            ' other as it was.
            Me.Columns.Add(dcProvenienzaBil)
            dcBILANCI_Ric85 = New DataColumn("BILANCI_Ric85", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcBILANCI_Ric85)
            ' BILANCI_Ric85 is added before BILANCI_Ric. The 85 is part of the name and has no
            ' meaning to the table.
            dcBILANCI_Ric = New DataColumn("BILANCI_Ric", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcBILANCI_Ric)
            dcBILANCI_CostiDip = New DataColumn("BILANCI_CostiDip", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcBILANCI_CostiDip)
            dcBILANCI_Costi = New DataColumn("BILANCI_Costi", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcBILANCI_Costi)
            dcBILANCI_ImmImmat = New DataColumn("BILANCI_ImmImmat", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcBILANCI_ImmImmat)
            dcBILANCI_FdoAmmort = New DataColumn("BILANCI_FdoAmmort", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcBILANCI_FdoAmmort)
            dcBILANCI_ImmMat = New DataColumn("BILANCI_ImmMat", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcBILANCI_ImmMat)
            dcBILANCI_ImmFin = New DataColumn("BILANCI_ImmFin", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcBILANCI_ImmFin)
            ' The BILANCI asset columns are plain Int64 amounts. Each starts at DBNull in a new
            ' row.
            dcBILANCI_Rimanenze = New DataColumn("BILANCI_Rimanenze", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcBILANCI_Rimanenze)
            dcBILANCI_CrClienti = New DataColumn("BILANCI_CrClienti", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcBILANCI_CrClienti)
            dcBILANCI_AltriCred = New DataColumn("BILANCI_AltriCred", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcBILANCI_AltriCred)
            dcBILANCI_AttFinNoImm = New DataColumn("BILANCI_AttFinNoImm", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcBILANCI_AttFinNoImm)
            dcBILANCI_DispLiq = New DataColumn("BILANCI_DispLiq", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcBILANCI_DispLiq)
            dcBILANCI_RatRiscAtt = New DataColumn("BILANCI_RatRiscAtt", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcBILANCI_RatRiscAtt)
            ' TotAttivo is stored. The BILANCI asset columns above it do not feed it here.
            dcTotAttivo = New DataColumn("TotAttivo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotAttivo)
            dcBILANCI_PN_Iniz = New DataColumn("BILANCI_PN_Iniz", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcBILANCI_PN_Iniz)
            ' BILANCI_PN_Iniz and BILANCI_PN are added here, while BILANCI_PN_Tot is added far
            ' later. Position order does not keep the three together.
            dcBILANCI_PN = New DataColumn("BILANCI_PN", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcBILANCI_PN)
            dcBILANCI_FdoRisc = New DataColumn("BILANCI_FdoRisc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcBILANCI_FdoRisc)
            dcBILANCI_TFR = New DataColumn("BILANCI_TFR", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcBILANCI_TFR)
            ' The numbers in BILANCI_DebEntro12 and BILANCI_DebOltre12 are part of the names. Each
            ' column is a plain Int64 amount.
            dcBILANCI_DebEntro12 = New DataColumn("BILANCI_DebEntro12", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcBILANCI_DebEntro12)
            dcBILANCI_DebOltre12 = New DataColumn("BILANCI_DebOltre12", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcBILANCI_DebOltre12)
            dcBILANCI_DebFor = New DataColumn("BILANCI_DebFor", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcBILANCI_DebFor)
            dcBILANCI_AltriDeb = New DataColumn("BILANCI_AltriDeb", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcBILANCI_AltriDeb)
            dcBILANCI_RatRiscPass = New DataColumn("BILANCI_RatRiscPass", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcBILANCI_RatRiscPass)
            ' TotPassivo is stored. It does not follow the BILANCI liability columns, and the
            ' table does not compare it with TotAttivo.
            dcTotPassivo = New DataColumn("TotPassivo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotPassivo)
            ' Quadratura is a single-character string. Nothing in the table sets it from TotAttivo
            ' or TotPassivo, so it stays as last written.
            dcQuadratura = New DataColumn("Quadratura", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Quadratura holds at most one character. A value such as "OK" is rejected on
            ' assignment.
            dcQuadratura.MaxLength = 1
            Me.Columns.Add(dcQuadratura)
            ' F118_c1_Tot and F118_c2_Tot are stored like every other column here. No F118 column
            ' is computed from another.
            dcF118_c1_Tot = New DataColumn("F118_c1_Tot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' F118_c1_Tot and F118_c2_Tot end in _Tot, while F118_c3 to F118_c6 do not.
            ' Name-building code cannot use a single pattern for the whole F118 group.
            Me.Columns.Add(dcF118_c1_Tot)
            dcF118_c2_Tot = New DataColumn("F118_c2_Tot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF118_c2_Tot)
            dcF118_c3 = New DataColumn("F118_c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF118_c3)
            dcF118_c4 = New DataColumn("F118_c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF118_c4)
            dcF118_c5 = New DataColumn("F118_c5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF118_c5)
            dcF118_c6 = New DataColumn("F118_c6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF118_c6)
            ' The F119 group runs from _c1 to _c7, one more member than the F118 group.
            dcF119_c1 = New DataColumn("F119_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF119_c1)
            dcF119_c2 = New DataColumn("F119_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF119_c2)
            dcF119_c3 = New DataColumn("F119_c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF119_c3)
            dcF119_c4 = New DataColumn("F119_c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF119_c4)
            dcF119_c5 = New DataColumn("F119_c5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF119_c5)
            dcF119_c6 = New DataColumn("F119_c6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF119_c6)
            dcF119_c7 = New DataColumn("F119_c7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF119_c7)
            ' F120 also runs from _c1 to _c7, all Int64 amounts added in order.
            dcF120_c1 = New DataColumn("F120_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF120_c1)
            dcF120_c2 = New DataColumn("F120_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF120_c2)
            dcF120_c3 = New DataColumn("F120_c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF120_c3)
            dcF120_c4 = New DataColumn("F120_c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF120_c4)
            dcF120_c5 = New DataColumn("F120_c5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF120_c5)
            dcF120_c6 = New DataColumn("F120_c6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF120_c6)
            dcF120_c7 = New DataColumn("F120_c7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF120_c7)
            ' F121_NoTras and F121_Tras are separate amounts, with their Att forms added just
            ' after F121.
            dcF121_NoTras = New DataColumn("F121_NoTras", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF121_NoTras)
            dcF121_Tras = New DataColumn("F121_Tras", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF121_Tras)
            ' F121 is stored alongside F121_NoTras and F121_Tras and is not derived from them. The
            ' same holds for F121Att.
            dcF121 = New DataColumn("F121", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF121)
            dcF121_NoTrasAtt = New DataColumn("F121_NoTrasAtt", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF121_NoTrasAtt)
            dcF121_TrasAtt = New DataColumn("F121_TrasAtt", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF121_TrasAtt)
            dcF121Att = New DataColumn("F121Att", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF121Att)
            ' F122_ROLRes and F122_IntPass are plain Int64 amounts with no link between them.
            dcF122_ROLRes = New DataColumn("F122_ROLRes", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF122_ROLRes)
            dcF122_IntPass = New DataColumn("F122_IntPass", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF122_IntPass)
            ' The flag columns do not share one type. FLAG, FlagEdit, FlagPerditaIlli, UnicoStp
            ' and similar columns are one-character strings. F122_IntPassDed_Flag, FlagCod03,
            ' FlagExArt118e123, FlagArt96, RitNoUtil_Flag, TerrFabbr_Flag, Art106_c2_Flag,
            ' Aum_RidCoopFlag, FlagAmmInded, FlagDedArt66c5, FlagDedRegione and ErogLib_c2_Flag
            ' are Int16. Reading or setting a flag needs the matching type: a string column holds
            ' "1", while an Int16 column holds the number 1.
            dcF122_IntPassDed_Flag = New DataColumn("F122_IntPassDed_Flag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' Assigning the text "1" converts to the number 1, and True converts to 1 as well. "S"
            ' cannot be converted and raises ArgumentException. A read returns a Short, so
            ' comparing it with the string "1" needs a conversion first.
            Me.Columns.Add(dcF122_IntPassDed_Flag)
            dcF122_IntPassDed = New DataColumn("F122_IntPassDed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF122_IntPassDed)
            ' F122_Ecc follows F122_IntPassDed by position, but the table does not compute it.
            dcF122_Ecc = New DataColumn("F122_Ecc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF122_Ecc)
            ' NumModECred and NumModStrumFin are Int16 counts. The other NumMod columns further
            ' down use the same type and the same 32,767 limit.
            dcNumModECred = New DataColumn("NumModECred", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' As counts, these columns still accept negative numbers, because Int16 has no lower
            ' bound at zero. The table does not reject -1.
            Me.Columns.Add(dcNumModECred)
            dcNumModStrumFin = New DataColumn("NumModStrumFin", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumModStrumFin)
            dcUnicoStp = New DataColumn("UnicoStp", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' UnicoStp holds one character. Its later twin UnicoStpRS is a separate column.
            dcUnicoStp.MaxLength = 1
            Me.Columns.Add(dcUnicoStp)
            ' C10AltriCompNeg_PF sits here, far from C10CompNeg_PF, because positions follow the
            ' order of the Add calls and not related names.
            dcC10AltriCompNeg_PF = New DataColumn("C10AltriCompNeg_PF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC10AltriCompNeg_PF)
            ' VarAumCod35 is added here rather than in the main VarAum block. By position it
            ' follows C10AltriCompNeg_PF, not VarAumVal34.
            dcVarAumCod35 = New DataColumn("VarAumCod35", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' The VarAum 35 pair is the first of several late additions. Its code keeps the
            ' two-character limit of the main block.
            dcVarAumCod35.MaxLength = 2
            Me.Columns.Add(dcVarAumCod35)
            dcVarAumVal35 = New DataColumn("VarAumVal35", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal35)
            ' Aum_RidSommaAlgCoop and Dim_RidSommaAlgCoop are separate amounts. Neither is
            ' computed from SommaAlg.
            dcAum_RidSommaAlgCoop = New DataColumn("Aum_RidSommaAlgCoop", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAum_RidSommaAlgCoop)
            dcDim_RidSommaAlgCoop = New DataColumn("Dim_RidSommaAlgCoop", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcDim_RidSommaAlgCoop)
            ' VarDimCod33 and VarDimCod34 are added here, after the VarDim99 pair. Position order
            ' and numeric order differ from this point on.
            dcVarDimCod33 = New DataColumn("VarDimCod33", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod33.MaxLength = 2
            ' VarDimCod33 keeps the two-character limit of the earlier VarDim codes.
            Me.Columns.Add(dcVarDimCod33)
            dcVarDimVal33 = New DataColumn("VarDimVal33", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal33)
            dcVarDimCod34 = New DataColumn("VarDimCod34", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod34.MaxLength = 2
            Me.Columns.Add(dcVarDimCod34)
            dcVarDimVal34 = New DataColumn("VarDimVal34", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal34)
            dcFabbStrumImp_c2 = New DataColumn("FabbStrumImp_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FabbStrumImp_c2 and _c4 are Int64 amounts. Their Int16 count partners, _c1 and _c3,
            ' are added much later.
            Me.Columns.Add(dcFabbStrumImp_c2)
            dcFabbStrumImp_c4 = New DataColumn("FabbStrumImp_c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcFabbStrumImp_c4)
            dcAltriFabbImp_c2 = New DataColumn("AltriFabbImp_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAltriFabbImp_c2)
            dcAltriFabbImp_c4 = New DataColumn("AltriFabbImp_c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAltriFabbImp_c4)
            ' Three groups, _1 to _3, each made of a Tipo (2 characters), a Stato (1), an AnnDecor
            ' (4), an AnnRich (4) and a Pr (2). All are strings, so the year-like fields are not
            ' checked as numbers. The matching Int64 columns are named AvegTerrReddito_1 to _3 and
            ' are added much further down. Code that builds every name from the AgevTerr prefix
            ' will not find them.
            dcAgevTerrTipo_1 = New DataColumn("AgevTerrTipo_1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' AgevTerrTipo_1 holds up to two characters, so "AB" fits and "ABC" is rejected.
            dcAgevTerrTipo_1.MaxLength = 2
            Me.Columns.Add(dcAgevTerrTipo_1)
            dcAgevTerrStato_1 = New DataColumn("AgevTerrStato_1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAgevTerrStato_1.MaxLength = 1
            ' The Stato field of each group holds a single character.
            Me.Columns.Add(dcAgevTerrStato_1)
            dcAgevTerrAnnDecor_1 = New DataColumn("AgevTerrAnnDecor_1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' The AnnDecor field holds four characters of text. A filter comparing it with '0999'
            ' compares text, not numbers.
            dcAgevTerrAnnDecor_1.MaxLength = 4
            Me.Columns.Add(dcAgevTerrAnnDecor_1)
            dcAgevTerrAnnRich_1 = New DataColumn("AgevTerrAnnRich_1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAgevTerrAnnRich_1.MaxLength = 4
            Me.Columns.Add(dcAgevTerrAnnRich_1)
            dcAgevTerrPr_1 = New DataColumn("AgevTerrPr_1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' The Pr field of each group holds up to two characters, the same limit as Tipo.
            dcAgevTerrPr_1.MaxLength = 2
            Me.Columns.Add(dcAgevTerrPr_1)
            dcAgevTerrTipo_2 = New DataColumn("AgevTerrTipo_2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAgevTerrTipo_2.MaxLength = 2
            Me.Columns.Add(dcAgevTerrTipo_2)
            dcAgevTerrStato_2 = New DataColumn("AgevTerrStato_2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAgevTerrStato_2.MaxLength = 1
            Me.Columns.Add(dcAgevTerrStato_2)
            dcAgevTerrAnnDecor_2 = New DataColumn("AgevTerrAnnDecor_2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAgevTerrAnnDecor_2.MaxLength = 4
            Me.Columns.Add(dcAgevTerrAnnDecor_2)
            dcAgevTerrAnnRich_2 = New DataColumn("AgevTerrAnnRich_2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAgevTerrAnnRich_2.MaxLength = 4
            Me.Columns.Add(dcAgevTerrAnnRich_2)
            dcAgevTerrPr_2 = New DataColumn("AgevTerrPr_2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAgevTerrPr_2.MaxLength = 2
            Me.Columns.Add(dcAgevTerrPr_2)
            dcAgevTerrTipo_3 = New DataColumn("AgevTerrTipo_3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAgevTerrTipo_3.MaxLength = 2
            Me.Columns.Add(dcAgevTerrTipo_3)
            dcAgevTerrStato_3 = New DataColumn("AgevTerrStato_3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAgevTerrStato_3.MaxLength = 1
            Me.Columns.Add(dcAgevTerrStato_3)
            dcAgevTerrAnnDecor_3 = New DataColumn("AgevTerrAnnDecor_3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAgevTerrAnnDecor_3.MaxLength = 4
            Me.Columns.Add(dcAgevTerrAnnDecor_3)
            dcAgevTerrAnnRich_3 = New DataColumn("AgevTerrAnnRich_3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAgevTerrAnnRich_3.MaxLength = 4
            Me.Columns.Add(dcAgevTerrAnnRich_3)
            dcAgevTerrPr_3 = New DataColumn("AgevTerrPr_3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAgevTerrPr_3.MaxLength = 2
            Me.Columns.Add(dcAgevTerrPr_3)
            ' AgevTerrTotReddito is stored. It does not follow AvegTerrReddito_1 to _3, which are
            ' added later.
            dcAgevTerrTotReddito = New DataColumn("AgevTerrTotReddito", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' AgevTerrTotReddito follows the three groups by position but does not read their
            ' fields.
            Me.Columns.Add(dcAgevTerrTotReddito)
            ' RicProv_S24 to RisConOrigine_S47 carry S numbers in their names. The table does not
            ' use those numbers.
            dcRicProv_S24 = New DataColumn("RicProv_S24", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRicProv_S24)
            dcRicProvAttIst_S25 = New DataColumn("RicProvAttIst_S25", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRicProvAttIst_S25)
            dcSpeseCompNeg_S26 = New DataColumn("SpeseCompNeg_S26", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpeseCompNeg_S26)
            ' RisAnteTrasf_S44 and the S45 to S47 columns are independent Int64 amounts added in a
            ' run.
            dcRisAnteTrasf_S44 = New DataColumn("RisAnteTrasf_S44", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRisAnteTrasf_S44)
            dcRisDivCopPerd_S45 = New DataColumn("RisDivCopPerd_S45", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRisDivCopPerd_S45)
            dcRisSenzaOrigine_S46 = New DataColumn("RisSenzaOrigine_S46", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRisSenzaOrigine_S46)
            dcRisConOrigine_S47 = New DataColumn("RisConOrigine_S47", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRisConOrigine_S47)
            ' NumModAccCeduto is an Int16 count and TotAccontoCeduto is a stored Int64 that does
            ' not depend on it.
            dcNumModAccCeduto = New DataColumn("NumModAccCeduto", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' NumModAccCeduto is Int16, so a value above 32,767 fails on assignment.
            Me.Columns.Add(dcNumModAccCeduto)
            dcTotAccontoCeduto = New DataColumn("TotAccontoCeduto", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotAccontoCeduto)
            ' The four SpNewCost columns are separate amounts. SpNewCostResiduo is not computed
            ' from the others.
            dcSpNewCostEsPrec = New DataColumn("SpNewCostEsPrec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpNewCostEsPrec)
            dcSpNewCostEsCorr = New DataColumn("SpNewCostEsCorr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpNewCostEsCorr)
            dcSpNewCostImpDed = New DataColumn("SpNewCostImpDed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpNewCostImpDed)
            dcSpNewCostResiduo = New DataColumn("SpNewCostResiduo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpNewCostResiduo)
            ' NumModUtiliEst is Int16. TotUtiliDistribuiti and the TotCred columns that follow are
            ' stored Int64 values, not aggregates kept by the table.
            dcNumModUtiliEst = New DataColumn("NumModUtiliEst", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' NumModUtiliEst, like the other NumMod counts, accepts any Int16.
            Me.Columns.Add(dcNumModUtiliEst)
            dcTotUtiliDistribuiti = New DataColumn("TotUtiliDistribuiti", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotUtiliDistribuiti)
            dcTotCredRedditi = New DataColumn("TotCredRedditi", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotCredRedditi)
            dcTotCredReddPN = New DataColumn("TotCredReddPN", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotCredReddPN)
            dcTotCredUtiliDist = New DataColumn("TotCredUtiliDist", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotCredUtiliDist)
            dcTotCredUtiliPN = New DataColumn("TotCredUtiliPN", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotCredUtiliPN)
            ' PossessoDoc and TipoContrattoA to TipoContrattoC are single-character strings. A
            ' second character is rejected on assignment.
            dcPossessoDoc = New DataColumn("PossessoDoc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' PossessoDoc holds one character, so "SI" is rejected.
            dcPossessoDoc.MaxLength = 1
            Me.Columns.Add(dcPossessoDoc)
            dcTipoContrattoA = New DataColumn("TipoContrattoA", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTipoContrattoA.MaxLength = 1
            Me.Columns.Add(dcTipoContrattoA)
            dcTipoContrattoB = New DataColumn("TipoContrattoB", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTipoContrattoB.MaxLength = 1
            Me.Columns.Add(dcTipoContrattoB)
            dcTipoContrattoC = New DataColumn("TipoContrattoC", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTipoContrattoC.MaxLength = 1
            Me.Columns.Add(dcTipoContrattoC)
            ' CompPositivi and CompNegativi are separate from the earlier CompPos_* columns and
            ' from CompNegTOT.
            dcCompPositivi = New DataColumn("CompPositivi", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCompPositivi)
            dcCompNegativi = New DataColumn("CompNegativi", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCompNegativi)
            dcFlagPerditaIlli = New DataColumn("FlagPerditaIlli", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' FlagPerditaIlli is a string flag, so it holds "1" as text, not the number 1.
            dcFlagPerditaIlli.MaxLength = 1
            Me.Columns.Add(dcFlagPerditaIlli)
            dcPerdNoCompPNIres = New DataColumn("PerdNoCompPNIres", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPerdNoCompPNIres)
            ' AvegTerrReddito_1 to _3 hold the Int64 amounts for the three AgevTerr groups above.
            ' They are spelled with "Aveg", so they are reached by these exact names.
            dcAvegTerrReddito_1 = New DataColumn("AvegTerrReddito_1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' AvegTerrReddito_1 is reached only by this exact spelling.
            ' Columns("AgevTerrReddito_1") finds nothing.
            Me.Columns.Add(dcAvegTerrReddito_1)
            dcAvegTerrReddito_2 = New DataColumn("AvegTerrReddito_2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAvegTerrReddito_2)
            dcAvegTerrReddito_3 = New DataColumn("AvegTerrReddito_3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAvegTerrReddito_3)
            dcReddPartAltro = New DataColumn("ReddPartAltro", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddPartAltro)
            ' AttAgr holds a single character, like the later AttEnoEleo.
            dcAttAgr = New DataColumn("AttAgr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAttAgr.MaxLength = 1
            Me.Columns.Add(dcAttAgr)
            ' TotOnPas, TotOnPasDed and TotOnPasInd are separate stored columns. The table keeps
            ' no relation between them.
            dcTotOnPas = New DataColumn("TotOnPas", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' TotOnPas is added before TotRicComp and TotRicNoTas, which are also plain stored
            ' amounts.
            Me.Columns.Add(dcTotOnPas)
            dcTotRicComp = New DataColumn("TotRicComp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotRicComp)
            dcTotRicNoTas = New DataColumn("TotRicNoTas", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotRicNoTas)
            ' RappDed is Decimal, so it can hold a fractional value. TotOnPasDed, added next, is
            ' Int64 and keeps only whole numbers.
            dcRappDed = New DataColumn("RappDed", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' RappDed accepts fractional values. Text is parsed with the table's culture, so which
            ' decimal separator is accepted depends on that culture.
            Me.Columns.Add(dcRappDed)
            dcTotOnPasDed = New DataColumn("TotOnPasDed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotOnPasDed)
            dcTotOnPasInd = New DataColumn("TotOnPasInd", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotOnPasInd)
            ' FlagCod03 is Int16, while VarAumCod03 is a two-character string. The shared "Cod03"
            ' links nothing.
            dcFlagCod03 = New DataColumn("FlagCod03", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcFlagCod03)
            ' RipToQ29 to RipToQ31 are plain Int64 columns. The numbers in their names do not
            ' match any column position.
            dcRipToQ29 = New DataColumn("RipToQ29", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' RipToQ29 to RipToQ31 are added in numeric order.
            Me.Columns.Add(dcRipToQ29)
            dcRipToQ30 = New DataColumn("RipToQ30", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRipToQ30)
            dcRipToQ31 = New DataColumn("RipToQ31", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRipToQ31)
            ' FlagExArt118e123 and FlagArt96 are Int16 flags. The numbers in their names are not
            ' used.
            dcFlagExArt118e123 = New DataColumn("FlagExArt118e123", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcFlagExArt118e123)
            dcFlagArt96 = New DataColumn("FlagArt96", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcFlagArt96)
            ' FabbStrumNum_c1 and _c3 and AltriFabbNum_c1 and _c3 are Int16 counts. The matching
            ' _c2 and _c4 amounts, added earlier, are Int64.
            dcFabbStrumNum_c1 = New DataColumn("FabbStrumNum_c1", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' FabbStrumNum_c1 and _c3 are Int16 counts. 40,000 would fail on assignment.
            Me.Columns.Add(dcFabbStrumNum_c1)
            dcFabbStrumNum_c3 = New DataColumn("FabbStrumNum_c3", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcFabbStrumNum_c3)
            dcAltriFabbNum_c1 = New DataColumn("AltriFabbNum_c1", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAltriFabbNum_c1)
            dcAltriFabbNum_c3 = New DataColumn("AltriFabbNum_c3", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAltriFabbNum_c3)
            ' DatCessAtt is a string of at most eight characters. The table checks only that
            ' length, so any value that fits is accepted.
            dcDatCessAtt = New DataColumn("DatCessAtt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' DatCessAtt holds up to eight characters, so "12345678" fits and "123456789" is
            ' rejected.
            dcDatCessAtt.MaxLength = 8
            Me.Columns.Add(dcDatCessAtt)
            dcF49DiCui = New DataColumn("F49DiCui", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' F49DiCui is an Int64 amount, so a fraction assigned to it is rounded to a whole
            ' number.
            Me.Columns.Add(dcF49DiCui)
            ' F49Bar is a single-character string, while F49DiCui before it is an Int64 amount.
            dcF49Bar = New DataColumn("F49Bar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' F49Bar holds a single character of text.
            dcF49Bar.MaxLength = 1
            Me.Columns.Add(dcF49Bar)
            ' F52c5Man and F52c5 are two independent stored columns. Writing one does not change
            ' the other.
            dcF52c5Man = New DataColumn("F52c5Man", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' F52c5Man is added before F52c5, and each keeps its own value.
            Me.Columns.Add(dcF52c5Man)
            dcF52c5 = New DataColumn("F52c5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF52c5)
            ' NumModImpFam is Int16, like the other NumMod counts.
            dcNumModImpFam = New DataColumn("NumModImpFam", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' NumModImpFam is an Int16 count. The earlier ImpFam column is a separate
            ' one-character string.
            Me.Columns.Add(dcNumModImpFam)
            dcRitNoUtil_Flag = New DataColumn("RitNoUtil_Flag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' RitNoUtil_Flag is spelled with "No", while the earlier amount is RitNonUtil with
            ' "Non". A lookup needs the exact spelling of each.
            Me.Columns.Add(dcRitNoUtil_Flag)
            dcPerdNoCompIlliImpr = New DataColumn("PerdNoCompIlliImpr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPerdNoCompIlliImpr)
            ' The IAS columns come in _c1 and _c2 pairs, all Int64. Each member of a pair is bridator
            ' own column, and the table never copies or compares one against the other.
            dcIASImmobili_c1 = New DataColumn("IASImmobili_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' IASImmobili_c1 and _c2 are the first of the IAS pairs. Each member keeps its own
            ' value.
            Me.Columns.Add(dcIASImmobili_c1)
            dcIASImmobili_c2 = New DataColumn("IASImmobili_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcIASImmobili_c2)
            dcIASAttiImmat_c1 = New DataColumn("IASAttiImmat_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcIASAttiImmat_c1)
            dcIASAttiImmat_c2 = New DataColumn("IASAttiImmat_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcIASAttiImmat_c2)
            dcIASAltreAtt_c1 = New DataColumn("IASAltreAtt_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcIASAltreAtt_c1)
            dcIASAltreAtt_c2 = New DataColumn("IASAltreAtt_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcIASAltreAtt_c2)
            dcIASPartec_c1 = New DataColumn("IASPartec_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcIASPartec_c1)
            dcIASPartec_c2 = New DataColumn("IASPartec_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcIASPartec_c2)
            dcIASAltreAttFin_c1 = New DataColumn("IASAltreAttFin_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcIASAltreAttFin_c1)
            dcIASAltreAttFin_c2 = New DataColumn("IASAltreAttFin_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcIASAltreAttFin_c2)
            dcIASImpDiff_c1 = New DataColumn("IASImpDiff_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcIASImpDiff_c1)
            dcIASImpDiff_c2 = New DataColumn("IASImpDiff_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcIASImpDiff_c2)
            dcIASInvImm_c1 = New DataColumn("IASInvImm_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcIASInvImm_c1)
            dcIASInvImm_c2 = New DataColumn("IASInvImm_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcIASInvImm_c2)
            dcIASRim_c1 = New DataColumn("IASRim_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcIASRim_c1)
            dcIASRim_c2 = New DataColumn("IASRim_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcIASRim_c2)
            dcIASCrediti_c1 = New DataColumn("IASCrediti_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcIASCrediti_c1)
            dcIASCrediti_c2 = New DataColumn("IASCrediti_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcIASCrediti_c2)
            dcIASAttFin_c1 = New DataColumn("IASAttFin_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcIASAttFin_c1)
            dcIASAttFin_c2 = New DataColumn("IASAttFin_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcIASAttFin_c2)
            dcFondiLiq_c1 = New DataColumn("FondiLiq_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcFondiLiq_c1)
            dcFondiLiq_c2 = New DataColumn("FondiLiq_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcFondiLiq_c2)
            dcLavCorso_c1 = New DataColumn("LavCorso_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLavCorso_c1)
            dcLavCorso_c2 = New DataColumn("LavCorso_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLavCorso_c2)
            ' CapSociale and Fondi run from _c1 to _c4, while the other balance-sheet groups here
            ' stop at _c2. Code that assumes two members per group will miss the last two.
            dcCapSociale_c1 = New DataColumn("CapSociale_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CapSociale_c1 to _c4 are added in order, all Int64.
            Me.Columns.Add(dcCapSociale_c1)
            dcCapSociale_c2 = New DataColumn("CapSociale_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCapSociale_c2)
            dcCapSociale_c3 = New DataColumn("CapSociale_c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCapSociale_c3)
            dcCapSociale_c4 = New DataColumn("CapSociale_c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCapSociale_c4)
            ' Riserve_c1 and _c2 are a two-member group.
            dcRiserve_c1 = New DataColumn("Riserve_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRiserve_c1)
            dcRiserve_c2 = New DataColumn("Riserve_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRiserve_c2)
            dcUtiliEsPrec_c1 = New DataColumn("UtiliEsPrec_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcUtiliEsPrec_c1)
            dcUtiliEsPrec_c2 = New DataColumn("UtiliEsPrec_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcUtiliEsPrec_c2)
            dcUtiliEs_c1 = New DataColumn("UtiliEs_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcUtiliEs_c1)
            dcUtiliEs_c2 = New DataColumn("UtiliEs_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcUtiliEs_c2)
            dcFinObblig_c1 = New DataColumn("FinObblig_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcFinObblig_c1)
            dcFinObblig_c2 = New DataColumn("FinObblig_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcFinObblig_c2)
            dcBanche_c1 = New DataColumn("Banche_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcBanche_c1)
            dcBanche_c2 = New DataColumn("Banche_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcBanche_c2)
            dcAltrePass_c1 = New DataColumn("AltrePass_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAltrePass_c1)
            dcAltrePass_c2 = New DataColumn("AltrePass_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAltrePass_c2)
            dcImpDiff_c1 = New DataColumn("ImpDiff_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpDiff_c1)
            dcImpDiff_c2 = New DataColumn("ImpDiff_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpDiff_c2)
            dcFondi_c1 = New DataColumn("Fondi_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcFondi_c1)
            dcFondi_c2 = New DataColumn("Fondi_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcFondi_c2)
            dcFondi_c3 = New DataColumn("Fondi_c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcFondi_c3)
            dcFondi_c4 = New DataColumn("Fondi_c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcFondi_c4)
            dcDebiti_c1 = New DataColumn("Debiti_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcDebiti_c1)
            dcDebiti_c2 = New DataColumn("Debiti_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcDebiti_c2)
            dcFinanz_c1 = New DataColumn("Finanz_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcFinanz_c1)
            dcFinanz_c2 = New DataColumn("Finanz_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcFinanz_c2)
            dcAnticipi_c1 = New DataColumn("Anticipi_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAnticipi_c1)
            dcAnticipi_c2 = New DataColumn("Anticipi_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAnticipi_c2)
            dcPassivita_c1 = New DataColumn("Passivita_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPassivita_c1)
            dcPassivita_c2 = New DataColumn("Passivita_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPassivita_c2)
            ' Ricavi, AltriRic and the cost columns that follow are plain Int64 amounts.
            dcRicavi = New DataColumn("Ricavi", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRicavi)
            dcAltriRic = New DataColumn("AltriRic", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAltriRic)
            dcVarRimanenze = New DataColumn("VarRimanenze", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarRimanenze)
            dcMateriePrime = New DataColumn("MateriePrime", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcMateriePrime)
            dcCostiDip = New DataColumn("CostiDip", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCostiDip)
            dcSvalAmm = New DataColumn("SvalAmm", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSvalAmm)
            dcAltriCosti = New DataColumn("AltriCosti", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAltriCosti)
            ' CostiTot is stored and does not follow the cost columns before it.
            dcCostiTot = New DataColumn("CostiTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CostiTot is added after the cost columns but holds only what is written to it.
            Me.Columns.Add(dcCostiTot)
            dcRicaviDest = New DataColumn("RicaviDest", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRicaviDest)
            dcCostiDest = New DataColumn("CostiDest", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCostiDest)
            ' UtLordo is Int64 and keeps whole numbers only, while the earlier UtileLordo is
            ' Decimal.
            dcUtLordo = New DataColumn("UtLordo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcUtLordo)
            dcAltriRicaviDest = New DataColumn("AltriRicaviDest", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAltriRicaviDest)
            dcCostiDistrib = New DataColumn("CostiDistrib", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCostiDistrib)
            dcCostiAmm = New DataColumn("CostiAmm", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCostiAmm)
            dcAltriCostiOp = New DataColumn("AltriCostiOp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAltriCostiOp)
            ' RisGestOp and the later RisGestOperativa are two separate columns.
            dcRisGestOp = New DataColumn("RisGestOp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRisGestOp)
            dcProvFinanz = New DataColumn("ProvFinanz", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcProvFinanz)
            ' S2c1 to S4c4 form three groups of four Int64 columns, added group by group.
            dcS2c1 = New DataColumn("S2c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The S2 group starts here, with members _c1 to _c4.
            Me.Columns.Add(dcS2c1)
            dcS2c2 = New DataColumn("S2c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS2c2)
            dcS2c3 = New DataColumn("S2c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS2c3)
            dcS2c4 = New DataColumn("S2c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS2c4)
            dcS3c1 = New DataColumn("S3c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS3c1)
            dcS3c2 = New DataColumn("S3c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS3c2)
            dcS3c3 = New DataColumn("S3c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS3c3)
            dcS3c4 = New DataColumn("S3c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS3c4)
            dcS4c1 = New DataColumn("S4c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS4c1)
            dcS4c2 = New DataColumn("S4c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS4c2)
            dcS4c3 = New DataColumn("S4c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS4c3)
            dcS4c4 = New DataColumn("S4c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS4c4)
            ' NumModSocAgr is Int16. TerrFabbr_Flag and Art106_c2_Flag below are Int16 flags, not
            ' strings.
            dcNumModSocAgr = New DataColumn("NumModSocAgr", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' NumModSocAgr is an Int16 count, independent of SocAgr1093 and SocAgr1094.
            Me.Columns.Add(dcNumModSocAgr)
            dcTerrFabbr_Flag = New DataColumn("TerrFabbr_Flag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTerrFabbr_Flag)
            dcArt106_c2_Flag = New DataColumn("Art106_c2_Flag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcArt106_c2_Flag)
            ' UnicoStpRS is a separate one-character column from UnicoStp. Setting one does not
            ' set the other.
            dcUnicoStpRS = New DataColumn("UnicoStpRS", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' UnicoStpRS holds one character and is independent of UnicoStp.
            dcUnicoStpRS.MaxLength = 1
            Me.Columns.Add(dcUnicoStpRS)
            ' VarAumCod39 and 40 and VarDimCod37 and 38 are added here, after earlier later-added
            ' numbers. Position order keeps moving away from numeric order.
            dcVarAumCod39 = New DataColumn("VarAumCod39", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod39.MaxLength = 2
            ' VarAumCod39 follows the 35 pair by number. No VarAum column exists for 36, 37 or 38.
            Me.Columns.Add(dcVarAumCod39)
            dcVarAumVal39 = New DataColumn("VarAumVal39", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal39)
            dcVarAumCod40 = New DataColumn("VarAumCod40", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod40.MaxLength = 2
            Me.Columns.Add(dcVarAumCod40)
            dcVarAumVal40 = New DataColumn("VarAumVal40", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal40)
            dcVarDimCod37 = New DataColumn("VarDimCod37", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod37.MaxLength = 2
            Me.Columns.Add(dcVarDimCod37)
            dcVarDimVal37 = New DataColumn("VarDimVal37", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal37)
            dcVarDimCod38 = New DataColumn("VarDimCod38", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod38.MaxLength = 2
            Me.Columns.Add(dcVarDimCod38)
            dcVarDimVal38 = New DataColumn("VarDimVal38", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal38)
            ' ImuVersata and RisGestOperativa are plain Int64 amounts.
            dcImuVersata = New DataColumn("ImuVersata", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImuVersata)
            dcRisGestOperativa = New DataColumn("RisGestOperativa", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRisGestOperativa)
            ' PerdTrasf_TOT and PerdTrasf_TOTIres are stored. PerdTrasfLim and PerdTrasfPiena, and
            ' their Ires forms, do not feed them inside the table.
            dcPerdTrasf_TOT = New DataColumn("PerdTrasf_TOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' PerdTrasf_TOT is stored and does not follow PerdTrasfLim.
            Me.Columns.Add(dcPerdTrasf_TOT)
            dcPerdTrasf_TOTIres = New DataColumn("PerdTrasf_TOTIres", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPerdTrasf_TOTIres)
            dcProvNoCompAltro = New DataColumn("ProvNoCompAltro", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcProvNoCompAltro)
            dcProvNoCompDaRQ = New DataColumn("ProvNoCompDaRQ", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcProvNoCompDaRQ)
            ' NumAttiDisp_1 to _3 are Int64, unlike the Int16 NumMod counts. They are paired by
            ' suffix with Minusvalenze_1 to _3, and Dividendi_4 continues the numbering as a
            ' separate column.
            dcNumAttiDisp_1 = New DataColumn("NumAttiDisp_1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' NumAttiDisp_1 is Int64, so it has a much larger range than the Int16 NumMod counts.
            Me.Columns.Add(dcNumAttiDisp_1)
            dcMinusvalenze_1 = New DataColumn("Minusvalenze_1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcMinusvalenze_1)
            dcNumAttiDisp_2 = New DataColumn("NumAttiDisp_2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumAttiDisp_2)
            dcMinusvalenze_2 = New DataColumn("Minusvalenze_2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcMinusvalenze_2)
            dcNumAttiDisp_3 = New DataColumn("NumAttiDisp_3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumAttiDisp_3)
            dcMinusvalenze_3 = New DataColumn("Minusvalenze_3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcMinusvalenze_3)
            dcDividendi_4 = New DataColumn("Dividendi_4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcDividendi_4)
            ' VarCriteriVal is a single-character string. NumModErrCont, added next, is an Int16
            ' count.
            dcVarCriteriVal = New DataColumn("VarCriteriVal", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' VarCriteriVal holds a single character.
            dcVarCriteriVal.MaxLength = 1
            Me.Columns.Add(dcVarCriteriVal)
            ' NumModErrCont is an Int16 count.
            dcNumModErrCont = New DataColumn("NumModErrCont", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumModErrCont)
            dcRendNozionale = New DataColumn("RendNozionale", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRendNozionale)
            ' DiffArrotondamento is stored like any other amount. The table does no rounding that
            ' would fill it.
            dcDiffArrotondamento = New DataColumn("DiffArrotondamento", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcDiffArrotondamento)
            ' BILANCI_PN_Tot is stored, separate from BILANCI_PN_Iniz and BILANCI_PN.
            dcBILANCI_PN_Tot = New DataColumn("BILANCI_PN_Tot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BILANCI_PN_Tot is added far from BILANCI_PN.
            Me.Columns.Add(dcBILANCI_PN_Tot)
            ' VarAumCod41 and VarAumCod42 are split by Aum_RidCoopFlag, so by position they are
            ' not neighbours.
            dcVarAumCod41 = New DataColumn("VarAumCod41", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod41.MaxLength = 2
            Me.Columns.Add(dcVarAumCod41)
            dcVarAumVal41 = New DataColumn("VarAumVal41", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal41)
            ' Aum_RidCoopFlag is Int16, not a string.
            dcAum_RidCoopFlag = New DataColumn("Aum_RidCoopFlag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAum_RidCoopFlag)
            dcVarAumCod42 = New DataColumn("VarAumCod42", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod42.MaxLength = 2
            Me.Columns.Add(dcVarAumCod42)
            dcVarAumVal42 = New DataColumn("VarAumVal42", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal42)
            ' RisSinistriPerPrec is a plain stored amount.
            dcRisSinistriPerPrec = New DataColumn("RisSinistriPerPrec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRisSinistriPerPrec)
            ' VarDimCod42 comes before VarDimCod40, which is added further down.
            dcVarDimCod42 = New DataColumn("VarDimCod42", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' VarDimCod42 keeps the two-character limit of the other VarDim codes.
            dcVarDimCod42.MaxLength = 2
            Me.Columns.Add(dcVarDimCod42)
            dcVarDimVal42 = New DataColumn("VarDimVal42", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal42)
            ' CorrIVA and the ReddEsente columns after it are plain stored amounts.
            dcCorrIVA = New DataColumn("CorrIVA", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCorrIVA)
            dcReddEsenteZFU = New DataColumn("ReddEsenteZFU", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddEsenteZFU)
            dcReddZFUDicuiColl = New DataColumn("ReddZFUDicuiColl", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddZFUDicuiColl)
            dcReddEsenteCoop = New DataColumn("ReddEsenteCoop", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddEsenteCoop)
            ' FontiRinno and RegForfSucc are single-character strings. FlagAmmInded, between them
            ' in the list, is Int16.
            dcFontiRinno = New DataColumn("FontiRinno", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' FontiRinno holds a single character.
            dcFontiRinno.MaxLength = 1
            Me.Columns.Add(dcFontiRinno)
            dcSterilCoopAum = New DataColumn("SterilCoopAum", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSterilCoopAum)
            dcSterilCoopDim = New DataColumn("SterilCoopDim", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSterilCoopDim)
            dcRegForfSucc = New DataColumn("RegForfSucc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRegForfSucc.MaxLength = 1
            Me.Columns.Add(dcRegForfSucc)
            ' FlagAmmInded is Int16, unlike the string flags around it.
            dcFlagAmmInded = New DataColumn("FlagAmmInded", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcFlagAmmInded)
            ' AltriAmmoInded is a plain stored amount.
            dcAltriAmmoInded = New DataColumn("AltriAmmoInded", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAltriAmmoInded)
            ' VarAumCod43 and 44 are followed directly by 47 to 50. No VarAum column exists for 45
            ' or 46.
            dcVarAumCod43 = New DataColumn("VarAumCod43", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod43.MaxLength = 2
            Me.Columns.Add(dcVarAumCod43)
            dcVarAumVal43 = New DataColumn("VarAumVal43", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal43)
            dcVarAumCod44 = New DataColumn("VarAumCod44", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod44.MaxLength = 2
            Me.Columns.Add(dcVarAumCod44)
            dcVarAumVal44 = New DataColumn("VarAumVal44", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal44)
            ' VarAumCod47 follows 44. No VarAum column exists for 45 or 46.
            dcVarAumCod47 = New DataColumn("VarAumCod47", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod47.MaxLength = 2
            Me.Columns.Add(dcVarAumCod47)
            dcVarAumVal47 = New DataColumn("VarAumVal47", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal47)
            dcVarAumCod48 = New DataColumn("VarAumCod48", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod48.MaxLength = 2
            Me.Columns.Add(dcVarAumCod48)
            dcVarAumVal48 = New DataColumn("VarAumVal48", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal48)
            dcVarAumCod49 = New DataColumn("VarAumCod49", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod49.MaxLength = 2
            Me.Columns.Add(dcVarAumCod49)
            dcVarAumVal49 = New DataColumn("VarAumVal49", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal49)
            dcVarAumCod50 = New DataColumn("VarAumCod50", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod50.MaxLength = 2
            Me.Columns.Add(dcVarAumCod50)
            dcVarAumVal50 = New DataColumn("VarAumVal50", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal50)
            ' The DivSucc and BlackLis or BlackList forms are separate stored columns from
            ' PlusvPartEs_Unico and DivEsclusi_Unico. The two BlackList names are spelled
            ' differently, so each has to be addressed exactly as written.
            dcPlusvPartEs_DivSucc = New DataColumn("PlusvPartEs_DivSucc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' PlusvPartEs_DivSucc is separate from PlusvPartEs_Unico.
            Me.Columns.Add(dcPlusvPartEs_DivSucc)
            dcPlusvPartEs_BlackLis = New DataColumn("PlusvPartEs_BlackLis", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPlusvPartEs_BlackLis)
            dcDivEsclusi_DivSucc = New DataColumn("DivEsclusi_DivSucc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcDivEsclusi_DivSucc)
            dcDivEsclusi_BlackList = New DataColumn("DivEsclusi_BlackList", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcDivEsclusi_BlackList)
            ' VarDimCod40 is added after VarDimCod42 by position.
            dcVarDimCod40 = New DataColumn("VarDimCod40", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod40.MaxLength = 2
            Me.Columns.Add(dcVarDimCod40)
            dcVarDimVal40 = New DataColumn("VarDimVal40", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal40)
            ' FlagDedArt66c5 and FlagDedRegione are Int16 flags. The table does not tie DedForfAut
            ' or DedAutoRegione to them.
            dcFlagDedArt66c5 = New DataColumn("FlagDedArt66c5", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' FlagDedArt66c5 is an Int16 flag.
            Me.Columns.Add(dcFlagDedArt66c5)
            dcDedForfAut = New DataColumn("DedForfAut", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcDedForfAut)
            dcFlagDedRegione = New DataColumn("FlagDedRegione", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcFlagDedRegione)
            ' DedAutoRegione is a plain stored amount.
            dcDedAutoRegione = New DataColumn("DedAutoRegione", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcDedAutoRegione)
            dcVarDimCod43 = New DataColumn("VarDimCod43", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod43.MaxLength = 2
            Me.Columns.Add(dcVarDimCod43)
            dcVarDimVal43 = New DataColumn("VarDimVal43", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal43)
            dcVarDimCod44 = New DataColumn("VarDimCod44", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod44.MaxLength = 2
            Me.Columns.Add(dcVarDimCod44)
            dcVarDimVal44 = New DataColumn("VarDimVal44", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal44)
            ' VarDimCod46 follows 44, so no VarDim column exists for 45.
            dcVarDimCod46 = New DataColumn("VarDimCod46", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod46.MaxLength = 2
            Me.Columns.Add(dcVarDimCod46)
            dcVarDimVal46 = New DataColumn("VarDimVal46", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal46)
            dcVarDimCod47 = New DataColumn("VarDimCod47", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod47.MaxLength = 2
            Me.Columns.Add(dcVarDimCod47)
            dcVarDimVal47 = New DataColumn("VarDimVal47", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal47)
            dcVarDimCod48 = New DataColumn("VarDimCod48", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod48.MaxLength = 2
            Me.Columns.Add(dcVarDimCod48)
            dcVarDimVal48 = New DataColumn("VarDimVal48", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal48)
            dcVarDimCod49 = New DataColumn("VarDimCod49", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod49.MaxLength = 2
            Me.Columns.Add(dcVarDimCod49)
            dcVarDimVal49 = New DataColumn("VarDimVal49", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal49)
            ' AV_ImpEstereC2 is added here, far from the other AV_ C2 columns.
            dcAV_ImpEstereC2 = New DataColumn("AV_ImpEstereC2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAV_ImpEstereC2)
            dcVarDimCod50 = New DataColumn("VarDimCod50", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod50.MaxLength = 2
            Me.Columns.Add(dcVarDimCod50)
            dcVarDimVal50 = New DataColumn("VarDimVal50", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal50)
            ' F130_Art167 is an Int16 flag. The F130 code columns are strings capped at 20, 3 and
            ' 16 characters. A 17-character value in F130_CodFis is rejected on assignment.
            dcF130_Art167 = New DataColumn("F130_Art167", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' F130_Art167 is an Int16 flag.
            Me.Columns.Add(dcF130_Art167)
            dcF130_CodIdEst = New DataColumn("F130_CodIdEst", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' F130_CodIdEst holds up to 20 characters.
            dcF130_CodIdEst.MaxLength = 20
            Me.Columns.Add(dcF130_CodIdEst)
            dcF130_CodEst = New DataColumn("F130_CodEst", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' F130_CodEst holds up to three characters, so "ABCD" is rejected.
            dcF130_CodEst.MaxLength = 3
            Me.Columns.Add(dcF130_CodEst)
            ' The F130 period columns are added from Periodo5 down to Periodo1, so by position
            ' Periodo5 comes first.
            dcF130_Periodo5 = New DataColumn("F130_Periodo5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' F130_Periodo5 comes first by position.
            Me.Columns.Add(dcF130_Periodo5)
            dcF130_Periodo4 = New DataColumn("F130_Periodo4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF130_Periodo4)
            dcF130_Periodo3 = New DataColumn("F130_Periodo3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF130_Periodo3)
            dcF130_Periodo2 = New DataColumn("F130_Periodo2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF130_Periodo2)
            dcF130_Periodo1 = New DataColumn("F130_Periodo1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF130_Periodo1)
            ' F130_PerdNetta, PerdNettaRic, ReddImp, PerdNettaRes and PerdNettaResTr are separate
            ' stored values. None is computed from another.
            dcF130_PerdNetta = New DataColumn("F130_PerdNetta", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' F130_PerdNetta is a stored amount.
            Me.Columns.Add(dcF130_PerdNetta)
            dcF130_PerdNettaRic = New DataColumn("F130_PerdNettaRic", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF130_PerdNettaRic)
            dcF130_ReddImp = New DataColumn("F130_ReddImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF130_ReddImp)
            dcF130_PerdNettaRes = New DataColumn("F130_PerdNettaRes", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF130_PerdNettaRes)
            dcF130_PerdNettaResTr = New DataColumn("F130_PerdNettaResTr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF130_PerdNettaResTr)
            ' F130_CodFis holds up to 16 characters.
            dcF130_CodFis = New DataColumn("F130_CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF130_CodFis.MaxLength = 16
            Me.Columns.Add(dcF130_CodFis)
            dcVarAumCod51 = New DataColumn("VarAumCod51", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' VarAumCod51 follows 50 in number, and its code holds up to two characters like the
            ' rest.
            dcVarAumCod51.MaxLength = 2
            Me.Columns.Add(dcVarAumCod51)
            dcVarAumVal51 = New DataColumn("VarAumVal51", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal51)
            dcVarAumCod52 = New DataColumn("VarAumCod52", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod52.MaxLength = 2
            Me.Columns.Add(dcVarAumCod52)
            dcVarAumVal52 = New DataColumn("VarAumVal52", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal52)
            ' PatentBox_c2 sits between the VarAum 51 and 52 pair and the VarDim 51 and 52 pair
            ' only because of the order of the Add calls.
            dcPatentBox_c2 = New DataColumn("PatentBox_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' PatentBox_c2 is a plain stored amount.
            Me.Columns.Add(dcPatentBox_c2)
            dcVarDimCod51 = New DataColumn("VarDimCod51", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod51.MaxLength = 2
            Me.Columns.Add(dcVarDimCod51)
            dcVarDimVal51 = New DataColumn("VarDimVal51", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal51)
            dcVarDimCod52 = New DataColumn("VarDimCod52", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod52.MaxLength = 2
            Me.Columns.Add(dcVarDimCod52)
            dcVarDimVal52 = New DataColumn("VarDimVal52", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal52)
            ' Sinistri_c2 and RisTecniche_c3 are separate from the Sinistri and RisSinistri groups
            ' above. No total in the table includes them.
            dcSinistri_c2 = New DataColumn("Sinistri_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Sinistri_c2 uses the _c2 suffix with an underscore, unlike SinistriC3.
            Me.Columns.Add(dcSinistri_c2)
            dcRisTecniche_c3 = New DataColumn("RisTecniche_c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRisTecniche_c3)
            dcVarDimCod53 = New DataColumn("VarDimCod53", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod53.MaxLength = 2
            Me.Columns.Add(dcVarDimCod53)
            dcVarDimVal53 = New DataColumn("VarDimVal53", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal53)
            ' VarDimCod53 is followed by 55 and 56. No VarDim column exists for 54.
            dcVarDimCod55 = New DataColumn("VarDimCod55", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' VarDimCod55 keeps the two-character code limit.
            dcVarDimCod55.MaxLength = 2
            Me.Columns.Add(dcVarDimCod55)
            dcVarDimVal55 = New DataColumn("VarDimVal55", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal55)
            dcVarDimCod56 = New DataColumn("VarDimCod56", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod56.MaxLength = 2
            Me.Columns.Add(dcVarDimCod56)
            dcVarDimVal56 = New DataColumn("VarDimVal56", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal56)
            ' VarDimVal55_56_Ires has no matching code column and bridator name does not follow the Cod
            ' and Val numbering. A loop over VarDim numbers will not reach it, so it has to be
            ' handled by name.
            dcVarDimVal55_56_Ires = New DataColumn("VarDimVal55_56_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' VarDimVal55_56_Ires is an ordinary Int64 column.
            Me.Columns.Add(dcVarDimVal55_56_Ires)
            ' VarAumCod56 follows 52. No VarAum column exists for 53, 54 or 55.
            dcVarAumCod56 = New DataColumn("VarAumCod56", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod56.MaxLength = 2
            Me.Columns.Add(dcVarAumCod56)
            dcVarAumVal56 = New DataColumn("VarAumVal56", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal56)
            dcVarAumCod57 = New DataColumn("VarAumCod57", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod57.MaxLength = 2
            Me.Columns.Add(dcVarAumCod57)
            dcVarAumVal57 = New DataColumn("VarAumVal57", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal57)
            dcVarAumCod58 = New DataColumn("VarAumCod58", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod58.MaxLength = 2
            Me.Columns.Add(dcVarAumCod58)
            dcVarAumVal58 = New DataColumn("VarAumVal58", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal58)
            dcVarAumCod59 = New DataColumn("VarAumCod59", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod59.MaxLength = 2
            Me.Columns.Add(dcVarAumCod59)
            dcVarAumVal59 = New DataColumn("VarAumVal59", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal59)
            dcVarAumCod60 = New DataColumn("VarAumCod60", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod60.MaxLength = 2
            Me.Columns.Add(dcVarAumCod60)
            dcVarAumVal60 = New DataColumn("VarAumVal60", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal60)
            ' EsenteImpSocC3 to AltroEsenteC5 are stored Int64 columns. They do not feed
            ' ReddEsenteTOT inside the table.
            dcEsenteImpSocC3 = New DataColumn("EsenteImpSocC3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' EsenteImpSocC3 and EsenteImpSocC4 are separate amounts.
            Me.Columns.Add(dcEsenteImpSocC3)
            dcEsenteImpSocC4 = New DataColumn("EsenteImpSocC4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcEsenteImpSocC4)
            dcEsNaviPescaC5 = New DataColumn("EsNaviPescaC5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcEsNaviPescaC5)
            dcAltroEsenteC5 = New DataColumn("AltroEsenteC5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAltroEsenteC5)
            ' AgevACE is independent of ACE_SP.
            dcAgevACE = New DataColumn("AgevACE", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAgevACE)
            dcVarDimCod57 = New DataColumn("VarDimCod57", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod57.MaxLength = 2
            Me.Columns.Add(dcVarDimCod57)
            dcVarDimVal57 = New DataColumn("VarDimVal57", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal57)
            dcVarDimCod58 = New DataColumn("VarDimCod58", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod58.MaxLength = 2
            Me.Columns.Add(dcVarDimCod58)
            dcVarDimVal58 = New DataColumn("VarDimVal58", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal58)
            dcVarDimCod59 = New DataColumn("VarDimCod59", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod59.MaxLength = 2
            Me.Columns.Add(dcVarDimCod59)
            dcVarDimVal59 = New DataColumn("VarDimVal59", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal59)
            dcVarDimCod60 = New DataColumn("VarDimCod60", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod60.MaxLength = 2
            Me.Columns.Add(dcVarDimCod60)
            dcVarDimVal60 = New DataColumn("VarDimVal60", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal60)
            dcVarDimCod61 = New DataColumn("VarDimCod61", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod61.MaxLength = 2
            Me.Columns.Add(dcVarDimCod61)
            dcVarDimVal61 = New DataColumn("VarDimVal61", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal61)
            dcVarDimCod62 = New DataColumn("VarDimCod62", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod62.MaxLength = 2
            Me.Columns.Add(dcVarDimCod62)
            dcVarDimVal62 = New DataColumn("VarDimVal62", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal62)
            dcVarDimCod63 = New DataColumn("VarDimCod63", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod63.MaxLength = 2
            Me.Columns.Add(dcVarDimCod63)
            dcVarDimVal63 = New DataColumn("VarDimVal63", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal63)
            dcVarDimCod64 = New DataColumn("VarDimCod64", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod64.MaxLength = 2
            Me.Columns.Add(dcVarDimCod64)
            dcVarDimVal64 = New DataColumn("VarDimVal64", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal64)
            dcVarDimCod65 = New DataColumn("VarDimCod65", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod65.MaxLength = 2
            Me.Columns.Add(dcVarDimCod65)
            dcVarDimVal65 = New DataColumn("VarDimVal65", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal65)
            ' VarDimCod67 follows 65, so no VarDim column exists for 66.
            dcVarDimCod67 = New DataColumn("VarDimCod67", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod67.MaxLength = 2
            Me.Columns.Add(dcVarDimCod67)
            dcVarDimVal67 = New DataColumn("VarDimVal67", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal67)
            ' ReddImpCoop is an ordinary stored Int64 column.
            dcReddImpCoop = New DataColumn("ReddImpCoop", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' ReddImpCoop is independent of ReddEsenteCoop.
            Me.Columns.Add(dcReddImpCoop)
            ' The S113 columns are mostly Int64, but S113c15 is a string of up to 3 characters and
            ' S113c17 a string of up to 11. The suffix numbers skip 8, 9 and 13, and S113c14 is
            ' added much later. Code that loops over S113c1 to S113c17 must check that each name
            ' exists and what bridator type is.
            dcS113c1 = New DataColumn("S113c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' S113c1 starts the S113 run, and its members do not all share one type.
            Me.Columns.Add(dcS113c1)
            dcS113c2 = New DataColumn("S113c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS113c2)
            dcS113c3 = New DataColumn("S113c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS113c3)
            dcS113c4 = New DataColumn("S113c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS113c4)
            dcS113c5 = New DataColumn("S113c5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS113c5)
            dcS113c6 = New DataColumn("S113c6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS113c6)
            dcS113c7 = New DataColumn("S113c7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS113c7)
            dcS113c10 = New DataColumn("S113c10", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS113c10)
            dcS113c11 = New DataColumn("S113c11", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS113c11)
            dcS113c12 = New DataColumn("S113c12", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS113c12)
            dcS113c15 = New DataColumn("S113c15", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' S113c15 holds up to three characters.
            dcS113c15.MaxLength = 3
            Me.Columns.Add(dcS113c15)
            dcS113c16 = New DataColumn("S113c16", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS113c16)
            dcS113c17 = New DataColumn("S113c17", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' S113c17 holds up to eleven characters, so a twelve-character value is rejected.
            dcS113c17.MaxLength = 11
            Me.Columns.Add(dcS113c17)
            ' VarDimCod41 is added here, after 67, together with 70.
            dcVarDimCod41 = New DataColumn("VarDimCod41", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' VarDimCod41 is added here, well after VarDimCod42 and VarDimCod40 by position.
            dcVarDimCod41.MaxLength = 2
            Me.Columns.Add(dcVarDimCod41)
            dcVarDimVal41 = New DataColumn("VarDimVal41", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal41)
            ' No VarDim column exists for 66, 68 or 69.
            dcVarDimCod70 = New DataColumn("VarDimCod70", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod70.MaxLength = 2
            Me.Columns.Add(dcVarDimCod70)
            dcVarDimVal70 = New DataColumn("VarDimVal70", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal70)
            ' S113GGCalc and S113GG are separate Int16 columns. Setting one does not update the
            ' other.
            dcS113GGCalc = New DataColumn("S113GGCalc", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' S113GGCalc is Int16.
            Me.Columns.Add(dcS113GGCalc)
            dcS113GG = New DataColumn("S113GG", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS113GG)
            ' VarAumCod61 follows 60, and its code keeps the two-character limit.
            dcVarAumCod61 = New DataColumn("VarAumCod61", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod61.MaxLength = 2
            Me.Columns.Add(dcVarAumCod61)
            dcVarAumVal61 = New DataColumn("VarAumVal61", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal61)
            ' FinEticaDet sits between VarAumCod61 and VarAumCod62, so the VarAum pairs are not
            ' contiguous here.
            dcFinEticaDet = New DataColumn("FinEticaDet", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FinEticaDet is a plain stored amount.
            Me.Columns.Add(dcFinEticaDet)
            dcVarAumCod62 = New DataColumn("VarAumCod62", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod62.MaxLength = 2
            Me.Columns.Add(dcVarAumCod62)
            dcVarAumVal62 = New DataColumn("VarAumVal62", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal62)
            dcVarAumCod63 = New DataColumn("VarAumCod63", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod63.MaxLength = 2
            Me.Columns.Add(dcVarAumCod63)
            dcVarAumVal63 = New DataColumn("VarAumVal63", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal63)
            ' VarAumCod65 to 69 follow 63 directly. No VarAum column exists for 64.
            dcVarAumCod65 = New DataColumn("VarAumCod65", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod65.MaxLength = 2
            Me.Columns.Add(dcVarAumCod65)
            dcVarAumVal65 = New DataColumn("VarAumVal65", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal65)
            dcVarAumCod66 = New DataColumn("VarAumCod66", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod66.MaxLength = 2
            Me.Columns.Add(dcVarAumCod66)
            dcVarAumVal66 = New DataColumn("VarAumVal66", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal66)
            dcVarAumCod67 = New DataColumn("VarAumCod67", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod67.MaxLength = 2
            Me.Columns.Add(dcVarAumCod67)
            dcVarAumVal67 = New DataColumn("VarAumVal67", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal67)
            dcVarAumCod68 = New DataColumn("VarAumCod68", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod68.MaxLength = 2
            Me.Columns.Add(dcVarAumCod68)
            dcVarAumVal68 = New DataColumn("VarAumVal68", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal68)
            dcVarAumCod69 = New DataColumn("VarAumCod69", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod69.MaxLength = 2
            Me.Columns.Add(dcVarAumCod69)
            dcVarAumVal69 = New DataColumn("VarAumVal69", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal69)
            ' VarDimCod71 is followed by 73 and then 75 to 80. No VarDim column exists for 72 or
            ' 74.
            dcVarDimCod71 = New DataColumn("VarDimCod71", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod71.MaxLength = 2
            Me.Columns.Add(dcVarDimCod71)
            dcVarDimVal71 = New DataColumn("VarDimVal71", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal71)
            dcVarDimCod73 = New DataColumn("VarDimCod73", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod73.MaxLength = 2
            Me.Columns.Add(dcVarDimCod73)
            dcVarDimVal73 = New DataColumn("VarDimVal73", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal73)
            dcVarDimCod75 = New DataColumn("VarDimCod75", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod75.MaxLength = 2
            Me.Columns.Add(dcVarDimCod75)
            dcVarDimVal75 = New DataColumn("VarDimVal75", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal75)
            dcVarDimCod76 = New DataColumn("VarDimCod76", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod76.MaxLength = 2
            Me.Columns.Add(dcVarDimCod76)
            dcVarDimVal76 = New DataColumn("VarDimVal76", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal76)
            dcVarDimCod77 = New DataColumn("VarDimCod77", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod77.MaxLength = 2
            Me.Columns.Add(dcVarDimCod77)
            dcVarDimVal77 = New DataColumn("VarDimVal77", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal77)
            dcVarDimCod78 = New DataColumn("VarDimCod78", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod78.MaxLength = 2
            Me.Columns.Add(dcVarDimCod78)
            dcVarDimVal78 = New DataColumn("VarDimVal78", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal78)
            dcVarDimCod79 = New DataColumn("VarDimCod79", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod79.MaxLength = 2
            Me.Columns.Add(dcVarDimCod79)
            dcVarDimVal79 = New DataColumn("VarDimVal79", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal79)
            dcVarDimCod80 = New DataColumn("VarDimCod80", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod80.MaxLength = 2
            Me.Columns.Add(dcVarDimCod80)
            dcVarDimVal80 = New DataColumn("VarDimVal80", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal80)
            ' UtiliInt_BlackList, EsclInt_BlackList and IntEsclusi_BlackList are stored Int64
            ' columns. The table keeps no link between them.
            dcUtiliInt_BlackList = New DataColumn("UtiliInt_BlackList", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' UtiliInt_BlackList is a stored Int64 amount.
            Me.Columns.Add(dcUtiliInt_BlackList)
            dcEsclInt_BlackList = New DataColumn("EsclInt_BlackList", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcEsclInt_BlackList)
            dcIntEsclusi_BlackList = New DataColumn("IntEsclusi_BlackList", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcIntEsclusi_BlackList)
            ' IFRS9 is a plain stored amount.
            dcIFRS9 = New DataColumn("IFRS9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcIFRS9)
            ' S113c14 belongs with the S113 columns by name but is added here, so by position it
            ' follows IFRS9.
            dcS113c14 = New DataColumn("S113c14", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' S113c14 is an Int64.
            Me.Columns.Add(dcS113c14)
            ' ErogLib_c2_Flag is an Int16 flag, while ErogLib_c2 itself is an Int64 amount added
            ' much earlier.
            dcErogLib_c2_Flag = New DataColumn("ErogLib_c2_Flag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' ErogLib_c2_Flag is an Int16 flag, separate from the ErogLib_c2 amount.
            Me.Columns.Add(dcErogLib_c2_Flag)
            dcEsenteDoc = New DataColumn("EsenteDoc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' EsenteDoc and the EsenteNavi columns are plain stored amounts.
            Me.Columns.Add(dcEsenteDoc)
            dcEsenteNaviInt = New DataColumn("EsenteNaviInt", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcEsenteNaviInt)
            dcEsenteNaviIntPlus = New DataColumn("EsenteNaviIntPlus", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcEsenteNaviIntPlus)
            ' AttEnoEleo is a single-character string placed between Int64 columns.
            dcAttEnoEleo = New DataColumn("AttEnoEleo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' AttEnoEleo holds a single character.
            dcAttEnoEleo.MaxLength = 1
            Me.Columns.Add(dcAttEnoEleo)
            dcVarDimCod81 = New DataColumn("VarDimCod81", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod81.MaxLength = 2
            Me.Columns.Add(dcVarDimCod81)
            dcVarDimVal81 = New DataColumn("VarDimVal81", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal81)
            dcVarDimCod82 = New DataColumn("VarDimCod82", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod82.MaxLength = 2
            Me.Columns.Add(dcVarDimCod82)
            dcVarDimVal82 = New DataColumn("VarDimVal82", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal82)
            ' VarDimCod85 follows 82 directly, and 91 follows 89. No VarDim column exists for 83,
            ' 84 or 90.
            dcVarDimCod85 = New DataColumn("VarDimCod85", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' VarDimCod85 keeps the two-character code limit.
            dcVarDimCod85.MaxLength = 2
            Me.Columns.Add(dcVarDimCod85)
            dcVarDimVal85 = New DataColumn("VarDimVal85", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal85)
            dcVarDimCod86 = New DataColumn("VarDimCod86", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod86.MaxLength = 2
            Me.Columns.Add(dcVarDimCod86)
            dcVarDimVal86 = New DataColumn("VarDimVal86", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal86)
            dcVarDimCod87 = New DataColumn("VarDimCod87", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod87.MaxLength = 2
            Me.Columns.Add(dcVarDimCod87)
            dcVarDimVal87 = New DataColumn("VarDimVal87", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal87)
            dcVarDimCod88 = New DataColumn("VarDimCod88", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod88.MaxLength = 2
            Me.Columns.Add(dcVarDimCod88)
            dcVarDimVal88 = New DataColumn("VarDimVal88", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal88)
            dcVarDimCod89 = New DataColumn("VarDimCod89", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod89.MaxLength = 2
            Me.Columns.Add(dcVarDimCod89)
            dcVarDimVal89 = New DataColumn("VarDimVal89", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal89)
            ' VarDimCod91 follows 89.
            dcVarDimCod91 = New DataColumn("VarDimCod91", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod91.MaxLength = 2
            Me.Columns.Add(dcVarDimCod91)
            dcVarDimVal91 = New DataColumn("VarDimVal91", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal91)
            dcVarDimCod92 = New DataColumn("VarDimCod92", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod92.MaxLength = 2
            Me.Columns.Add(dcVarDimCod92)
            dcVarDimVal92 = New DataColumn("VarDimVal92", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal92)
            dcVarDimCod93 = New DataColumn("VarDimCod93", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod93.MaxLength = 2
            Me.Columns.Add(dcVarDimCod93)
            dcVarDimVal93 = New DataColumn("VarDimVal93", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarDimVal93)
            dcVarDimCod94 = New DataColumn("VarDimCod94", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarDimCod94.MaxLength = 2
            Me.Columns.Add(dcVarDimCod94)
            dcVarDimVal94 = New DataColumn("VarDimVal94", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' VarDimVal94 is the last VarDim column added.
            Me.Columns.Add(dcVarDimVal94)
            ' VarAumCod70 and 71 are the last VarAum pair added. Any code that lists VarAum
            ' numbers has to include numbers added this late.
            dcVarAumCod70 = New DataColumn("VarAumCod70", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' VarAumCod70 keeps the two-character code limit.
            dcVarAumCod70.MaxLength = 2
            Me.Columns.Add(dcVarAumCod70)
            dcVarAumVal70 = New DataColumn("VarAumVal70", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal70)
            dcVarAumCod71 = New DataColumn("VarAumCod71", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVarAumCod71.MaxLength = 2
            Me.Columns.Add(dcVarAumCod71)
            ' VarAumVal71 is the last VarAum column added.
            dcVarAumVal71 = New DataColumn("VarAumVal71", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarAumVal71)
            ' Sys_NumArc is the fourth column of the unique key but carries no "PK" extended
            ' property. Code that collects key columns from that property alone will find three
            ' columns, not the four the constraint uses. Bridator values are strings of at most three
            ' characters.
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Sys_NumArc holds up to three characters, so "001" and "1" are different key values.
            dcSys_NumArc.MaxLength = 3
            ' Sys_NumArc becomes part of the primary key, so Columns.Remove on it raises
            ' ArgumentException once the constraint is in place.
            Me.Columns.Add(dcSys_NumArc)
            ' Sys_Identity is filled by the DataTable itself and not by the caller. The first row
            ' added to this table instance gets 1, the next 2, then 3, because both the seed and
            ' the step are 1. The counter lives in memory with the table instance, so a new
            ' instance starts again at 1. Deleting a row does not move the counter back, so bridator
            ' number is not handed out a second time. Int32 caps the sequence at 2,147,483,647.
            ' The column does not accept DBNull, so the generated value is always there once a row
            ' has been added.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' AllowDBNull is set on an empty column, so there are no rows to check.
            dcSys_Identity.AllowDBNull = False
            ' AutoIncrement draws the next number when NewRow creates a row, so a row that is
            ' created but never added still uses up a number.
            dcSys_Identity.AutoIncrement = True
            ' The seed of 1 makes the first generated value 1.
            dcSys_Identity.AutoIncrementSeed = 1
            ' A step of 1 means each new row gets the next whole number.
            dcSys_Identity.AutoIncrementStep = 1
            ' Sys_Identity is not ReadOnly and is not part of the unique key, so code can store
            ' its own number and two rows may end up with the same value. Passing Nothing for this
            ' column in Rows.Add keeps the generated number.
            Me.Columns.Add(dcSys_Identity)
            ' Sys_NumDic has no default value and does not accept DBNull. Every new row must have
            ' it set before it goes into Rows. Otherwise the add is rejected with a
            ' NoNullAllowedException. Nothing in this table fills it automatically, unlike
            ' Sys_Identity just above.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Because the table has no rows yet, setting AllowDBNull to False cannot fail here.
            dcSys_NumDic.AllowDBNull = False
            ' A new row holds DBNull in Sys_NumDic until it is set. The check happens at Rows.Add,
            ' not at NewRow, and assigning 0 satisfies it.
            Me.Columns.Add(dcSys_NumDic)
            ' The four columns become the table's primary key, so no two rows may share the same
            ' combination of ChiavePadre, ChiaveCustom, ChiaveMov and Sys_NumArc. While
            ' constraints are enforced, adding a second row with the same four values fails with a
            ' ConstraintException. Rows that differ in any one of the four are accepted:
            ' ("A","B","C","001") and ("A","B","C","002") can both be added. Because the
            ' constraint is a primary key, none of the four columns may hold DBNull. Rows.Find
            ' takes bridator values in the order of this array: parent key, custom key, entry key, then
            ' archive number. The constraint holds references to the column objects, so it must be
            ' added after all four columns are in Columns. Moving it above any of those Add calls
            ' makes the constraint fail. The name "Uqc760_003" is the handle for finding or
            ' removing the constraint through Constraints.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_003", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))
        End Sub

    End Class

End Class
