' Defines the column schema of one data table inside a typed data set. A single private routine
' creates each column with its .NET type, string length limit and XML mapping, adds it to the
' table, and keeps a reference to the same column object in a matching dc field. Most columns are
' Int64 amounts and short string codes grouped by an F-number prefix, many of them in repeated
' Cod/Val, Cod/Imp and Anno/Valore pairs. Three bookkeeping columns hold an auto-numbered row
' identity, a process number and a user number. The routine ends by declaring a five-column unique
' primary key, so it has to run after every one of those columns exists; within the table itself,
' checking goes no further than types, lengths, non-null keys and key uniqueness.
Imports System
Imports System.Data
Imports System.Data.SqlTypes
Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class ds760_355
    Inherits DataSetBase

#Region " Column Schema "

    Partial Public Class _760_355DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

#Region " Columns "

        ''' <summary>
        ''' Builds the whole schema of this table in one pass: every column, bridator type and length
        ''' limit, then the five-column primary key. Columns.Add appends, so a column's ordinal
        ''' is bridator position in this method. Moving, inserting or deleting a line shifts the
        ''' ordinal of every column added after it, which matters to any code that reads or
        ''' fills rows by index instead of by name. Running the method twice on the same
        ''' instance throws DuplicateNameException at the first Columns.Add, because the names
        ''' are already present.
        ''' </summary>
        Private Sub InitClass()
            ' Every column here is created with Nothing as bridator expression, so each one is a
            ' plain stored value and the table computes none of them. The TOT and Tot columns
            ' below hold whatever was assigned to them. MappingType.Element means XML written
            ' from the table puts each value in bridator own child element. Nothing sets
            ' DefaultValue, so a new row starts with DBNull in every column except
            ' Sys_Identity. Readers must handle DBNull instead of assuming zero or an empty
            ' string.
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' With MaxLength 1, assigning a string of two or more characters to FLAG through a row
            ' throws an ArgumentException that names the length limit. An empty string and DBNull
            ' both pass, so code that needs a filled flag has to test for both cases itself
            ' instead of relying on the column to refuse them.
            dcFLAG.MaxLength = 1
            ' FLAG is the first column this method adds. Counting it as position 0, the key
            ' strings ChiavePadre, ChiaveCustom and ChiaveMov land at positions 1, 2 and 3, and
            ' F1Codif lands at 4. Any code that reads or fills rows by index relies on these
            ' positions, so they stay correct only while this order of Add calls is kept.
            Me.Columns.Add(dcFLAG)
            dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 4
            ' The PK entry in ExtendedProperties is plain metadata that the DataTable itself does
            ' not act on. ChiavePadre, ChiaveCustom and ChiaveMov carry it, while Sys_ProcessId
            ' and Sys_UserNumber, which are also part of the unique key built at the end, do not.
            ' Code that finds key columns by reading this property therefore sees three columns
            ' where the constraint uses five.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            ' Because ChiavePadre is part of the primary-key constraint added at the end, a row
            ' carrying DBNull here is refused when it is added to the table, even though this
            ' column is created without setting AllowDBNull. Values are limited to four
            ' characters, so a five-character key such as AB123 cannot be stored in it at all.
            Me.Columns.Add(dcChiavePadre)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            ' ChiaveCustom allows at most three characters, one fewer than the other two key
            ' strings. A four-character value that fits ChiavePadre or ChiaveMov throws an
            ' ArgumentException here, so code that copies or swaps key parts between these columns
            ' has to respect the shorter limit or trim the value first.
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiaveCustom)
            ' Third key string, at most four characters. The key array at the end lists
            ' ChiavePadre, ChiaveCustom, ChiaveMov, then process and user, and Rows.Find
            ' expects bridator values in that same order.
            dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            ' ChiaveMov is the last column to receive the PK extended property. FLAG before the
            ' keys and F1Codif after them are ordinary columns, nullable and outside the unique
            ' constraint, so two rows may hold equal values in them without any error.
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiaveMov)
            dcF1Codif = New DataColumn("F1Codif", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' F1Codif holds up to six characters and takes no part in the key, so several rows may
            ' share the same F1Codif value, and any number of rows may leave it as DBNull. A
            ' seven-character value throws on assignment like the other length-limited strings.
            dcF1Codif.MaxLength = 6
            Me.Columns.Add(dcF1Codif)
            ' Int16 columns accept whole numbers from -32768 to 32767. A value outside that range,
            ' such as 40000, cannot be converted to the column type, and the assignment throws an
            ' ArgumentException saying the value could not be stored. F68_Situazione,
            ' F123_Interpello_1, F124_Interpello_2 and F130_Art167 use the same type and so the
            ' same range.
            dcF1_CausaEsclStudi = New DataColumn("F1_CausaEsclStudi", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF1_CausaEsclStudi)
            ' Int64 columns store whole numbers from -9223372036854775808 to 9223372036854775807
            ' and carry no scale or unit. The table keeps exactly the number it is given, so the
            ' unit a writer chooses is the unit every reader gets back, and mixing units between
            ' columns would not be caught by the schema.
            dcF2_ImpScritCont = New DataColumn("F2_ImpScritCont", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF2_ImpScritCont)
            dcF3_IAS = New DataColumn("F3_IAS", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' F3_IAS, F3_Rim and F3_Ope are three separate one-character strings rather than one
            ' combined code. Each can be set, cleared or left as DBNull on its own, so a reader
            ' that needs the full F3 state has to inspect all three columns, and no combination of
            ' values is refused by the table.
            dcF3_IAS.MaxLength = 1
            Me.Columns.Add(dcF3_IAS)
            dcF3_Rim = New DataColumn("F3_Rim", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF3_Rim.MaxLength = 1
            Me.Columns.Add(dcF3_Rim)
            dcF3_Ope = New DataColumn("F3_Ope", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF3_Ope.MaxLength = 1
            Me.Columns.Add(dcF3_Ope)
            ' F4_UtileEserc and F5_PerditaEserc are independent columns. The schema does not stop
            ' a row from holding values in both at once, does not force either to be filled, and
            ' puts no sign rule on them, so a negative number is accepted in either column.
            dcF4_UtileEserc = New DataColumn("F4_UtileEserc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF4_UtileEserc)
            dcF5_PerditaEserc = New DataColumn("F5_PerditaEserc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF5_PerditaEserc)
            ' F6 has three parts, AmmortUni, RettifUni and AccantUni, followed by
            ' F6_CompPos_TotUnico. Code that changes a part has to refresh the total itself: with
            ' parts 100, 200 and 300, TotUnico stays DBNull, or keeps its earlier value, until
            ' something assigns 600 to it.
            dcF6_CompPos_AmmortUni = New DataColumn("F6_CompPos_AmmortUni", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF6_CompPos_AmmortUni)
            dcF6_CompPos_RettifUni = New DataColumn("F6_CompPos_RettifUni", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF6_CompPos_RettifUni)
            dcF6_CompPos_AccantUni = New DataColumn("F6_CompPos_AccantUni", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF6_CompPos_AccantUni)
            dcF6_CompPos_TotUnico = New DataColumn("F6_CompPos_TotUnico", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF6_CompPos_TotUnico)
            ' F7 has a _c1 part and an unsuffixed amount. The schema links them in no way, and
            ' each is read and written on bridator own. F17, F34 and F98 follow similar patterns
            ' with their own parts.
            dcF7_PlusvAut_c1 = New DataColumn("F7_PlusvAut_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF7_PlusvAut_c1)
            dcF7_PlusvAut = New DataColumn("F7_PlusvAut", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF7_PlusvAut)
            ' F8_ContrAut is a single amount with no part columns. F9_RedDetTOT and
            ' F10_ReddImmobiliTOT after it carry a TOT suffix but have no part columns in this
            ' table, so nothing stored in the row can be used to check those two totals.
            dcF8_ContrAut = New DataColumn("F8_ContrAut", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF8_ContrAut)
            dcF9_RedDetTOT = New DataColumn("F9_RedDetTOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF9_RedDetTOT)
            dcF10_ReddImmobiliTOT = New DataColumn("F10_ReddImmobiliTOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF10_ReddImmobiliTOT)
            dcF11_SpeImmobili = New DataColumn("F11_SpeImmobili", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF11_SpeImmobili)
            ' F12 has two independent amounts, AdegParStudi and RicNoAnnotati, and no total column
            ' of its own. Either may be filled while the other stays DBNull, and the table relates
            ' them in no way.
            dcF12_AdegParStudi = New DataColumn("F12_AdegParStudi", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF12_AdegParStudi)
            dcF12_RicNoAnnotati = New DataColumn("F12_RicNoAnnotati", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF12_RicNoAnnotati)
            ' F13_Rim92_92b_93_94 is one Int64 column; the several numbers in its name do not mean
            ' several stored values. A row holds a single number here, and code that needs those
            ' items apart cannot recover them from this column.
            dcF13_Rim92_92b_93_94 = New DataColumn("F13_Rim92_92b_93_94", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF13_Rim92_92b_93_94)
            dcF14_CompAmmNoCorr = New DataColumn("F14_CompAmmNoCorr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF14_CompAmmNoCorr)
            ' F15_IntArt_96_61 and F15_IntTOT form a part-and-total pair, F16_ImpIndedTOT is a
            ' total standing alone, and F17 repeats the part-and-total shape with _c1 and
            ' OneriTOT. None of these totals is derived from the parts; each is whatever was last
            ' assigned to it.
            dcF15_IntArt_96_61 = New DataColumn("F15_IntArt_96_61", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF15_IntArt_96_61)
            dcF15_IntTOT = New DataColumn("F15_IntTOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF15_IntTOT)
            dcF16_ImpIndedTOT = New DataColumn("F16_ImpIndedTOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF16_ImpIndedTOT)
            dcF17_Oneri_c1 = New DataColumn("F17_Oneri_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF17_Oneri_c1)
            dcF17_OneriTOT = New DataColumn("F17_OneriTOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF17_OneriTOT)
            dcF18_SpeseArt164 = New DataColumn("F18_SpeseArt164", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF18_SpeseArt164)
            ' F19_MinusvNeg and F19_MinusvTOT are stored independently. Negative and positive
            ' numbers are both accepted in either column, because Int64 columns here carry no
            ' range check beyond the limits of the type itself.
            dcF19_MinusvNeg = New DataColumn("F19_MinusvNeg", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF19_MinusvNeg)
            dcF19_MinusvTOT = New DataColumn("F19_MinusvTOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF19_MinusvTOT)
            dcF20_MinusvEsenti = New DataColumn("F20_MinusvEsenti", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF20_MinusvEsenti)
            ' F21 has two parts with different suffix styles, _c1 and 104, followed by
            ' F21_AmmNoDedTOT. Code that finds the parts of a group by a _cN pattern will find
            ' F21_AmmNoDed_c1 but not F21_AmmNoDed104, so this group has to be handled by its
            ' exact names.
            dcF21_AmmNoDed_c1 = New DataColumn("F21_AmmNoDed_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF21_AmmNoDed_c1)
            dcF21_AmmNoDed104 = New DataColumn("F21_AmmNoDed104", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF21_AmmNoDed104)
            dcF21_AmmNoDedTOT = New DataColumn("F21_AmmNoDedTOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF21_AmmNoDedTOT)
            ' F22 has three numbered parts _c1 to _c3 and a total written _TOT with an underscore,
            ' while F23 uses _c1, _c2 and a total with no underscore and a shorter stem,
            ' F23_SpeseTOT. Code that builds column names from a prefix and a suffix has to use
            ' each spelling exactly as written, because a mistyped name makes the row indexer
            ' throw.
            dcF22_VariazExArt_c1 = New DataColumn("F22_VariazExArt_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF22_VariazExArt_c1)
            dcF22_VariazExArt_c2 = New DataColumn("F22_VariazExArt_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF22_VariazExArt_c2)
            dcF22_VariazExArt_c3 = New DataColumn("F22_VariazExArt_c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF22_VariazExArt_c3)
            dcF22_VariazExArt_TOT = New DataColumn("F22_VariazExArt_TOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF22_VariazExArt_TOT)
            dcF23_SpeseRapp_c1 = New DataColumn("F23_SpeseRapp_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF23_SpeseRapp_c1)
            dcF23_SpeseRapp_c2 = New DataColumn("F23_SpeseRapp_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF23_SpeseRapp_c2)
            dcF23_SpeseTOT = New DataColumn("F23_SpeseTOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF23_SpeseTOT)
            dcF24_SpManutenzione = New DataColumn("F24_SpManutenzione", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF24_SpManutenzione)
            ' F25 parts use _c1 and _c2 suffixes, but the stems before them differ, Art105 and
            ' Art106, so the two part names cannot be produced from one base name plus a suffix.
            ' F25_AccSvalTOT follows them as a stored total.
            dcF25_Art105_c1 = New DataColumn("F25_Art105_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF25_Art105_c1)
            dcF25_Art106_c2 = New DataColumn("F25_Art106_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF25_Art106_c2)
            dcF25_AccSvalTOT = New DataColumn("F25_AccSvalTOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF25_AccSvalTOT)
            ' F26 adds SinistriC3 before Sinistri_c2, so the C3 part has the lower position of the
            ' two. The names also differ in case and in whether an underscore comes before the c.
            ' F26_SinistriTOT follows both as a stored total.
            dcF26_SinistriC3 = New DataColumn("F26_SinistriC3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF26_SinistriC3)
            dcF26_Sinistri_c2 = New DataColumn("F26_Sinistri_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF26_Sinistri_c2)
            dcF26_SinistriTOT = New DataColumn("F26_SinistriTOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF26_SinistriTOT)
            ' F27_SpEccQuotaDed and F28_DiffCambiAum are single amounts. F28 is followed directly
            ' by the F30 columns, and no F29 column exists in this table, so code that maps
            ' F-numbers to columns has to skip 29.
            dcF27_SpEccQuotaDed = New DataColumn("F27_SpEccQuotaDed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF27_SpEccQuotaDed)
            dcF28_DiffCambiAum = New DataColumn("F28_DiffCambiAum", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF28_DiffCambiAum)
            ' F30 has three separate amounts with a P_ infix and no total column. F30_P_Sede is
            ' the last column added before F31_VarAumCod01, which is why the F31 pairs begin at
            ' position 57 counting FLAG as 0.
            dcF30_P_Rimanenza = New DataColumn("F30_P_Rimanenza", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF30_P_Rimanenza)
            dcF30_P_Opere = New DataColumn("F30_P_Opere", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF30_P_Opere)
            dcF30_P_Sede = New DataColumn("F30_P_Sede", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF30_P_Sede)
            ' Start of the F31 block. Each entry is a pair: a two-character code column and an
            ' Int64 value column with the same two-digit suffix. Nothing in the table ties the
            ' code stored in a Cod column to the suffix in bridator name or to bridator Val column. A
            ' Val may be set while bridator Cod stays DBNull. The suffixes skip numbers (02, 09, 19
            ' to 23, 26 to 28 and others), so loops over the block cannot simply count up from
            ' 01.
            dcF31_VarAumCod01 = New DataColumn("F31_VarAumCod01", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' F31_VarAumCod01 is at position 57, counting FLAG as 0, and Val01 follows at 58.
            ' Within this run each pair adds two columns, so a Cod lands at 57 plus twice the
            ' number of pairs before it. Cod24 is the seventeenth pair, so it sits at 57 + 2 × 16
            ' = 89, not at any position worked out from the number 24.
            dcF31_VarAumCod01.MaxLength = 2
            Me.Columns.Add(dcF31_VarAumCod01)
            ' The Val columns start as DBNull. Converting DBNull straight to Long with CType or
            ' Convert throws an InvalidCastException, so code that sums this block has to test
            ' each Val for DBNull before converting it.
            dcF31_VarAumVal01 = New DataColumn("F31_VarAumVal01", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF31_VarAumVal01)
            dcF31_VarAumCod03 = New DataColumn("F31_VarAumCod03", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod03.MaxLength = 2
            Me.Columns.Add(dcF31_VarAumCod03)
            dcF31_VarAumVal03 = New DataColumn("F31_VarAumVal03", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF31_VarAumVal03)
            dcF31_VarAumCod04 = New DataColumn("F31_VarAumCod04", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod04.MaxLength = 2
            Me.Columns.Add(dcF31_VarAumCod04)
            dcF31_VarAumVal04 = New DataColumn("F31_VarAumVal04", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF31_VarAumVal04)
            dcF31_VarAumCod05 = New DataColumn("F31_VarAumCod05", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod05.MaxLength = 2
            Me.Columns.Add(dcF31_VarAumCod05)
            dcF31_VarAumVal05 = New DataColumn("F31_VarAumVal05", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF31_VarAumVal05)
            dcF31_VarAumCod06 = New DataColumn("F31_VarAumCod06", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod06.MaxLength = 2
            Me.Columns.Add(dcF31_VarAumCod06)
            dcF31_VarAumVal06 = New DataColumn("F31_VarAumVal06", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF31_VarAumVal06)
            dcF31_VarAumCod07 = New DataColumn("F31_VarAumCod07", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod07.MaxLength = 2
            Me.Columns.Add(dcF31_VarAumCod07)
            dcF31_VarAumVal07 = New DataColumn("F31_VarAumVal07", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF31_VarAumVal07)
            dcF31_VarAumCod08 = New DataColumn("F31_VarAumCod08", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod08.MaxLength = 2
            Me.Columns.Add(dcF31_VarAumCod08)
            dcF31_VarAumVal08 = New DataColumn("F31_VarAumVal08", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF31_VarAumVal08)
            ' After pair 08 the block continues with 10. No column named F31_VarAumCod09 or
            ' F31_VarAumVal09 exists, so looking that name up in the Columns collection returns
            ' Nothing, and indexing a row by it throws an ArgumentException.
            dcF31_VarAumCod10 = New DataColumn("F31_VarAumCod10", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod10.MaxLength = 2
            Me.Columns.Add(dcF31_VarAumCod10)
            dcF31_VarAumVal10 = New DataColumn("F31_VarAumVal10", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF31_VarAumVal10)
            dcF31_VarAumCod11 = New DataColumn("F31_VarAumCod11", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod11.MaxLength = 2
            Me.Columns.Add(dcF31_VarAumCod11)
            dcF31_VarAumVal11 = New DataColumn("F31_VarAumVal11", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF31_VarAumVal11)
            dcF31_VarAumCod12 = New DataColumn("F31_VarAumCod12", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod12.MaxLength = 2
            Me.Columns.Add(dcF31_VarAumCod12)
            dcF31_VarAumVal12 = New DataColumn("F31_VarAumVal12", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF31_VarAumVal12)
            dcF31_VarAumCod13 = New DataColumn("F31_VarAumCod13", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod13.MaxLength = 2
            Me.Columns.Add(dcF31_VarAumCod13)
            dcF31_VarAumVal13 = New DataColumn("F31_VarAumVal13", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF31_VarAumVal13)
            dcF31_VarAumCod14 = New DataColumn("F31_VarAumCod14", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod14.MaxLength = 2
            Me.Columns.Add(dcF31_VarAumCod14)
            dcF31_VarAumVal14 = New DataColumn("F31_VarAumVal14", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF31_VarAumVal14)
            dcF31_VarAumCod15 = New DataColumn("F31_VarAumCod15", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod15.MaxLength = 2
            Me.Columns.Add(dcF31_VarAumCod15)
            dcF31_VarAumVal15 = New DataColumn("F31_VarAumVal15", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF31_VarAumVal15)
            dcF31_VarAumCod16 = New DataColumn("F31_VarAumCod16", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod16.MaxLength = 2
            Me.Columns.Add(dcF31_VarAumCod16)
            dcF31_VarAumVal16 = New DataColumn("F31_VarAumVal16", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF31_VarAumVal16)
            dcF31_VarAumCod17 = New DataColumn("F31_VarAumCod17", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod17.MaxLength = 2
            Me.Columns.Add(dcF31_VarAumCod17)
            dcF31_VarAumVal17 = New DataColumn("F31_VarAumVal17", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF31_VarAumVal17)
            dcF31_VarAumCod18 = New DataColumn("F31_VarAumCod18", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod18.MaxLength = 2
            Me.Columns.Add(dcF31_VarAumCod18)
            dcF31_VarAumVal18 = New DataColumn("F31_VarAumVal18", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF31_VarAumVal18)
            ' Pair 24 follows pair 18 directly, and suffixes 19 to 23 have no columns. Removing or
            ' reordering a pair in this run shifts every later column by two positions, including
            ' the key columns Sys_ProcessId and Sys_UserNumber added much further down.
            dcF31_VarAumCod24 = New DataColumn("F31_VarAumCod24", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod24.MaxLength = 2
            Me.Columns.Add(dcF31_VarAumCod24)
            dcF31_VarAumVal24 = New DataColumn("F31_VarAumVal24", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF31_VarAumVal24)
            dcF31_VarAumCod25 = New DataColumn("F31_VarAumCod25", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod25.MaxLength = 2
            Me.Columns.Add(dcF31_VarAumCod25)
            dcF31_VarAumVal25 = New DataColumn("F31_VarAumVal25", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF31_VarAumVal25)
            dcF31_VarAumCod29 = New DataColumn("F31_VarAumCod29", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod29.MaxLength = 2
            Me.Columns.Add(dcF31_VarAumCod29)
            dcF31_VarAumVal29 = New DataColumn("F31_VarAumVal29", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF31_VarAumVal29)
            dcF31_VarAumCod30 = New DataColumn("F31_VarAumCod30", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod30.MaxLength = 2
            Me.Columns.Add(dcF31_VarAumCod30)
            dcF31_VarAumVal30 = New DataColumn("F31_VarAumVal30", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF31_VarAumVal30)
            dcF31_VarAumCod31 = New DataColumn("F31_VarAumCod31", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod31.MaxLength = 2
            Me.Columns.Add(dcF31_VarAumCod31)
            dcF31_VarAumVal31 = New DataColumn("F31_VarAumVal31", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF31_VarAumVal31)
            dcF31_VarAumCod32 = New DataColumn("F31_VarAumCod32", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod32.MaxLength = 2
            Me.Columns.Add(dcF31_VarAumCod32)
            dcF31_VarAumVal32 = New DataColumn("F31_VarAumVal32", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF31_VarAumVal32)
            dcF31_VarAumCod33 = New DataColumn("F31_VarAumCod33", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod33.MaxLength = 2
            Me.Columns.Add(dcF31_VarAumCod33)
            dcF31_VarAumVal33 = New DataColumn("F31_VarAumVal33", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF31_VarAumVal33)
            dcF31_VarAumCod34 = New DataColumn("F31_VarAumCod34", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod34.MaxLength = 2
            Me.Columns.Add(dcF31_VarAumCod34)
            dcF31_VarAumVal34 = New DataColumn("F31_VarAumVal34", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF31_VarAumVal34)
            dcF31_VarAumCod35 = New DataColumn("F31_VarAumCod35", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod35.MaxLength = 2
            Me.Columns.Add(dcF31_VarAumCod35)
            dcF31_VarAumVal35 = New DataColumn("F31_VarAumVal35", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF31_VarAumVal35)
            ' Pair 39 follows pair 35, with no columns for 36 to 38. Twenty-five pairs come before
            ' it in this run, so F31_VarAumCod39 sits at 57 + 2 × 25 = 107 and its Val at 108.
            dcF31_VarAumCod39 = New DataColumn("F31_VarAumCod39", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod39.MaxLength = 2
            Me.Columns.Add(dcF31_VarAumCod39)
            dcF31_VarAumVal39 = New DataColumn("F31_VarAumVal39", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF31_VarAumVal39)
            dcF31_VarAumCod40 = New DataColumn("F31_VarAumCod40", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod40.MaxLength = 2
            Me.Columns.Add(dcF31_VarAumCod40)
            dcF31_VarAumVal40 = New DataColumn("F31_VarAumVal40", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF31_VarAumVal40)
            dcF31_VarAumCod41 = New DataColumn("F31_VarAumCod41", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod41.MaxLength = 2
            Me.Columns.Add(dcF31_VarAumCod41)
            dcF31_VarAumVal41 = New DataColumn("F31_VarAumVal41", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF31_VarAumVal41)
            dcF31_VarAumCod42 = New DataColumn("F31_VarAumCod42", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod42.MaxLength = 2
            Me.Columns.Add(dcF31_VarAumCod42)
            dcF31_VarAumVal42 = New DataColumn("F31_VarAumVal42", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF31_VarAumVal42)
            dcF31_VarAumCod43 = New DataColumn("F31_VarAumCod43", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod43.MaxLength = 2
            Me.Columns.Add(dcF31_VarAumCod43)
            dcF31_VarAumVal43 = New DataColumn("F31_VarAumVal43", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF31_VarAumVal43)
            dcF31_VarAumCod44 = New DataColumn("F31_VarAumCod44", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod44.MaxLength = 2
            Me.Columns.Add(dcF31_VarAumCod44)
            dcF31_VarAumVal44 = New DataColumn("F31_VarAumVal44", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF31_VarAumVal44)
            dcF31_VarAumCod45 = New DataColumn("F31_VarAumCod45", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod45.MaxLength = 2
            Me.Columns.Add(dcF31_VarAumCod45)
            dcF31_VarAumVal45 = New DataColumn("F31_VarAumVal45", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF31_VarAumVal45)
            dcF31_VarAumCod46 = New DataColumn("F31_VarAumCod46", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod46.MaxLength = 2
            Me.Columns.Add(dcF31_VarAumCod46)
            dcF31_VarAumVal46 = New DataColumn("F31_VarAumVal46", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF31_VarAumVal46)
            dcF31_VarAumCod47 = New DataColumn("F31_VarAumCod47", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod47.MaxLength = 2
            Me.Columns.Add(dcF31_VarAumCod47)
            dcF31_VarAumVal47 = New DataColumn("F31_VarAumVal47", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF31_VarAumVal47)
            dcF31_VarAumCod48 = New DataColumn("F31_VarAumCod48", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod48.MaxLength = 2
            Me.Columns.Add(dcF31_VarAumCod48)
            dcF31_VarAumVal48 = New DataColumn("F31_VarAumVal48", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF31_VarAumVal48)
            dcF31_VarAumCod49 = New DataColumn("F31_VarAumCod49", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod49.MaxLength = 2
            Me.Columns.Add(dcF31_VarAumCod49)
            dcF31_VarAumVal49 = New DataColumn("F31_VarAumVal49", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF31_VarAumVal49)
            dcF31_VarAumCod50 = New DataColumn("F31_VarAumCod50", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod50.MaxLength = 2
            Me.Columns.Add(dcF31_VarAumCod50)
            dcF31_VarAumVal50 = New DataColumn("F31_VarAumVal50", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF31_VarAumVal50)
            ' Pair 52 follows pair 50 in this run. A pair 51 does exist, but it is added near the
            ' end of the method, after the F55 pairs 91 to 94, so its two columns sit far from
            ' pairs 50 and 52 in position even though they belong to the same block by name.
            dcF31_VarAumCod52 = New DataColumn("F31_VarAumCod52", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod52.MaxLength = 2
            Me.Columns.Add(dcF31_VarAumCod52)
            dcF31_VarAumVal52 = New DataColumn("F31_VarAumVal52", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF31_VarAumVal52)
            dcF31_VarAumCod56 = New DataColumn("F31_VarAumCod56", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod56.MaxLength = 2
            Me.Columns.Add(dcF31_VarAumCod56)
            dcF31_VarAumVal56 = New DataColumn("F31_VarAumVal56", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF31_VarAumVal56)
            dcF31_VarAumCod57 = New DataColumn("F31_VarAumCod57", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod57.MaxLength = 2
            Me.Columns.Add(dcF31_VarAumCod57)
            dcF31_VarAumVal57 = New DataColumn("F31_VarAumVal57", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF31_VarAumVal57)
            dcF31_VarAumCod58 = New DataColumn("F31_VarAumCod58", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod58.MaxLength = 2
            Me.Columns.Add(dcF31_VarAumCod58)
            dcF31_VarAumVal58 = New DataColumn("F31_VarAumVal58", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF31_VarAumVal58)
            dcF31_VarAumCod59 = New DataColumn("F31_VarAumCod59", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod59.MaxLength = 2
            Me.Columns.Add(dcF31_VarAumCod59)
            dcF31_VarAumVal59 = New DataColumn("F31_VarAumVal59", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF31_VarAumVal59)
            dcF31_VarAumCod60 = New DataColumn("F31_VarAumCod60", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod60.MaxLength = 2
            Me.Columns.Add(dcF31_VarAumCod60)
            dcF31_VarAumVal60 = New DataColumn("F31_VarAumVal60", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF31_VarAumVal60)
            ' Pair 62 follows pair 60 and pair 65 follows pair 63, so the F31 block has no columns
            ' for suffixes 61 and 64. Looking either name up fails the same way as for the other
            ' missing suffixes.
            dcF31_VarAumCod62 = New DataColumn("F31_VarAumCod62", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod62.MaxLength = 2
            Me.Columns.Add(dcF31_VarAumCod62)
            dcF31_VarAumVal62 = New DataColumn("F31_VarAumVal62", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF31_VarAumVal62)
            dcF31_VarAumCod63 = New DataColumn("F31_VarAumCod63", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod63.MaxLength = 2
            Me.Columns.Add(dcF31_VarAumCod63)
            dcF31_VarAumVal63 = New DataColumn("F31_VarAumVal63", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF31_VarAumVal63)
            dcF31_VarAumCod65 = New DataColumn("F31_VarAumCod65", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod65.MaxLength = 2
            Me.Columns.Add(dcF31_VarAumCod65)
            dcF31_VarAumVal65 = New DataColumn("F31_VarAumVal65", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF31_VarAumVal65)
            dcF31_VarAumCod66 = New DataColumn("F31_VarAumCod66", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod66.MaxLength = 2
            Me.Columns.Add(dcF31_VarAumCod66)
            dcF31_VarAumVal66 = New DataColumn("F31_VarAumVal66", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF31_VarAumVal66)
            dcF31_VarAumCod67 = New DataColumn("F31_VarAumCod67", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod67.MaxLength = 2
            Me.Columns.Add(dcF31_VarAumCod67)
            dcF31_VarAumVal67 = New DataColumn("F31_VarAumVal67", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF31_VarAumVal67)
            dcF31_VarAumCod68 = New DataColumn("F31_VarAumCod68", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod68.MaxLength = 2
            Me.Columns.Add(dcF31_VarAumCod68)
            dcF31_VarAumVal68 = New DataColumn("F31_VarAumVal68", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF31_VarAumVal68)
            ' Pair 99 closes this run right after pair 68. It is the fiftieth pair of the run, so
            ' F31_VarAumCod99 sits at 155, Val99 at 156 and F31_AltreVarAumTOT at 157. Pairs 69,
            ' 70 and 71 are added later, after F140 and after the Sys columns.
            dcF31_VarAumCod99 = New DataColumn("F31_VarAumCod99", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod99.MaxLength = 2
            Me.Columns.Add(dcF31_VarAumCod99)
            dcF31_VarAumVal99 = New DataColumn("F31_VarAumVal99", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF31_VarAumVal99)
            ' F31_AltreVarAumTOT is a stored figure. Bridator relation to the F31 values, including
            ' the four pairs added at the end, is not enforced by the table.
            dcF31_AltreVarAumTOT = New DataColumn("F31_AltreVarAumTOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF31_AltreVarAumTOT)
            ' F32_VarAumTOT is a second stored total following F31_AltreVarAumTOT. Like that one,
            ' it has no expression, so the table links it to no other column and it holds whatever
            ' was last assigned to it.
            dcF32_VarAumTOT = New DataColumn("F32_VarAumTOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF32_VarAumTOT)
            dcF34_PlusvDim_c1 = New DataColumn("F34_PlusvDim_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF34_PlusvDim_c1)
            dcF34_PlusvDim = New DataColumn("F34_PlusvDim", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF34_PlusvDim)
            ' No F33 column exists; F32 is followed by F34. F35 to F41 are single amounts, several
            ' with Unico or TOT in their names, and none of them has part columns in this table,
            ' so their values cannot be checked against anything stored in the row.
            dcF35_ContrDim = New DataColumn("F35_ContrDim", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF35_ContrDim)
            dcF36_UtiPar = New DataColumn("F36_UtiPar", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF36_UtiPar)
            dcF37_PerdMarittUnico = New DataColumn("F37_PerdMarittUnico", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF37_PerdMarittUnico)
            dcF38_UtiTraspUnico = New DataColumn("F38_UtiTraspUnico", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF38_UtiTraspUnico)
            dcF39_ProvImmNoStrum = New DataColumn("F39_ProvImmNoStrum", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF39_ProvImmNoStrum)
            dcF40_UtiCompTOT = New DataColumn("F40_UtiCompTOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF40_UtiCompTOT)
            dcF41_Sval_106TOT = New DataColumn("F41_Sval_106TOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF41_Sval_106TOT)
            ' F42 has three parts, RisSinistriC3, RisSinistriPerPr and RisTecniche_c3, then
            ' F42_RisSinistriTOT. Two parts carry a c3 marker in different spellings and with
            ' different stems, so they can be told apart only by their full names.
            dcF42_RisSinistriC3 = New DataColumn("F42_RisSinistriC3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF42_RisSinistriC3)
            dcF42_RisSinistriPerPr = New DataColumn("F42_RisSinistriPerPr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF42_RisSinistriPerPr)
            dcF42_RisTecniche_c3 = New DataColumn("F42_RisTecniche_c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF42_RisTecniche_c3)
            dcF42_RisSinistriTOT = New DataColumn("F42_RisSinistriTOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF42_RisSinistriTOT)
            ' F43 has C1, C2 and C4 parts, with no C3 column and no total. Code that loops over C1
            ' to C4 to build names would reach a C3 name that does not exist and fail when
            ' indexing a row with it.
            dcF43_SpRapprDedC1 = New DataColumn("F43_SpRapprDedC1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF43_SpRapprDedC1)
            dcF43_SpRapprDedC2 = New DataColumn("F43_SpRapprDedC2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF43_SpRapprDedC2)
            dcF43_SpRapprDedC4 = New DataColumn("F43_SpRapprDedC4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF43_SpRapprDedC4)
            dcF44_ProvNoCompUnico = New DataColumn("F44_ProvNoCompUnico", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF44_ProvNoCompUnico)
            dcF45_DiffCambiDim = New DataColumn("F45_DiffCambiDim", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF45_DiffCambiDim)
            ' F46 and F47 separate amounts by suffix, but the spellings differ: F46 uses Blac and
            ' Unic, while F47 uses Black and Unico. Shared code cannot build both sets of names
            ' from one suffix string, and F47 has two Black columns against one Unico.
            dcF46_PlusvPartEs_Blac = New DataColumn("F46_PlusvPartEs_Blac", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF46_PlusvPartEs_Blac)
            dcF46_PlusvPartEs_Unic = New DataColumn("F46_PlusvPartEs_Unic", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF46_PlusvPartEs_Unic)
            dcF47_DivEsclusi_Black = New DataColumn("F47_DivEsclusi_Black", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF47_DivEsclusi_Black)
            dcF47_IntEsclusi_Black = New DataColumn("F47_IntEsclusi_Black", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF47_IntEsclusi_Black)
            dcF47_DivEsclusi_Unico = New DataColumn("F47_DivEsclusi_Unico", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF47_DivEsclusi_Unico)
            dcF48_UtiPrivUnico = New DataColumn("F48_UtiPrivUnico", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF48_UtiPrivUnico)
            ' F50 has nine separate amounts followed by F50_ReddEsenteTOT, at positions 183 to 192
            ' counting FLAG as 0. The parts mix C3, C4, C5 and _c2 markers with unmarked names. No
            ' F49, F51 or F52 columns exist.
            dcF50_BonusCapEsente = New DataColumn("F50_BonusCapEsente", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF50_BonusCapEsente)
            dcF50_PatentBox_c2 = New DataColumn("F50_PatentBox_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF50_PatentBox_c2)
            dcF50_EsenteDoc = New DataColumn("F50_EsenteDoc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF50_EsenteDoc)
            dcF50_EsenteImpSocC3 = New DataColumn("F50_EsenteImpSocC3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF50_EsenteImpSocC3)
            dcF50_EsenteImpSocC4 = New DataColumn("F50_EsenteImpSocC4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF50_EsenteImpSocC4)
            dcF50_EsenteNaviInt = New DataColumn("F50_EsenteNaviInt", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF50_EsenteNaviInt)
            dcF50_EsenteNaviIntPlu = New DataColumn("F50_EsenteNaviIntPlu", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF50_EsenteNaviIntPlu)
            dcF50_EsNaviPescaC5 = New DataColumn("F50_EsNaviPescaC5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF50_EsNaviPescaC5)
            dcF50_FinEticaDet = New DataColumn("F50_FinEticaDet", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF50_FinEticaDet)
            dcF50_ReddEsenteTOT = New DataColumn("F50_ReddEsenteTOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF50_ReddEsenteTOT)
            ' F53 has two parts and a stored total, F53_CompNegTOT. Bridator relation to the parts
            ' is not checked.
            dcF53_RimanenzaSC_SP = New DataColumn("F53_RimanenzaSC_SP", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF53_RimanenzaSC_SP)
            ' F53_IFRS9 is an ordinary Int64 amount with no special handling in the schema; it
            ' sits between F53_RimanenzaSC_SP and the stored total F53_CompNegTOT.
            dcF53_IFRS9 = New DataColumn("F53_IFRS9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF53_IFRS9)
            dcF53_CompNegTOT = New DataColumn("F53_CompNegTOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF53_CompNegTOT)
            ' F54_RimanOp_SP_ENC is a lone amount and the last column added before the F55 pairs,
            ' so F55_VarDimCod01 lands at position 197 counting FLAG as 0, and each F55 pair in
            ' this run again adds two positions.
            dcF54_RimanOp_SP_ENC = New DataColumn("F54_RimanOp_SP_ENC", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF54_RimanOp_SP_ENC)
            ' Start of the F55 block, built like F31: a two-character Cod, an Int64 Val, a
            ' matching suffix, and no link enforced between a code, bridator suffix and bridator value.
            ' Suffixes skip numbers here too (09, 10, 23, 26, 35, 36, 43 to 45 and others).
            ' Pairs 51, 86, 88, 89 and 91 to 94 are added after the F140 block, outside this
            ' run.
            dcF55_VarDimCod01 = New DataColumn("F55_VarDimCod01", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Unlike F31, the F55 block runs from 01 to 08 without a gap before skipping to 11.
            ' Each Cod column here allows two characters, so a three-character code throws an
            ' ArgumentException on assignment, the same as in the F31 block.
            dcF55_VarDimCod01.MaxLength = 2
            Me.Columns.Add(dcF55_VarDimCod01)
            dcF55_VarDimVal01 = New DataColumn("F55_VarDimVal01", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF55_VarDimVal01)
            dcF55_VarDimCod02 = New DataColumn("F55_VarDimCod02", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod02.MaxLength = 2
            Me.Columns.Add(dcF55_VarDimCod02)
            dcF55_VarDimVal02 = New DataColumn("F55_VarDimVal02", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF55_VarDimVal02)
            dcF55_VarDimCod03 = New DataColumn("F55_VarDimCod03", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod03.MaxLength = 2
            Me.Columns.Add(dcF55_VarDimCod03)
            dcF55_VarDimVal03 = New DataColumn("F55_VarDimVal03", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF55_VarDimVal03)
            dcF55_VarDimCod04 = New DataColumn("F55_VarDimCod04", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod04.MaxLength = 2
            Me.Columns.Add(dcF55_VarDimCod04)
            dcF55_VarDimVal04 = New DataColumn("F55_VarDimVal04", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF55_VarDimVal04)
            dcF55_VarDimCod05 = New DataColumn("F55_VarDimCod05", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod05.MaxLength = 2
            Me.Columns.Add(dcF55_VarDimCod05)
            dcF55_VarDimVal05 = New DataColumn("F55_VarDimVal05", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF55_VarDimVal05)
            dcF55_VarDimCod06 = New DataColumn("F55_VarDimCod06", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod06.MaxLength = 2
            Me.Columns.Add(dcF55_VarDimCod06)
            dcF55_VarDimVal06 = New DataColumn("F55_VarDimVal06", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF55_VarDimVal06)
            dcF55_VarDimCod07 = New DataColumn("F55_VarDimCod07", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod07.MaxLength = 2
            Me.Columns.Add(dcF55_VarDimCod07)
            dcF55_VarDimVal07 = New DataColumn("F55_VarDimVal07", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF55_VarDimVal07)
            dcF55_VarDimCod08 = New DataColumn("F55_VarDimCod08", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod08.MaxLength = 2
            Me.Columns.Add(dcF55_VarDimCod08)
            dcF55_VarDimVal08 = New DataColumn("F55_VarDimVal08", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF55_VarDimVal08)
            dcF55_VarDimCod11 = New DataColumn("F55_VarDimCod11", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod11.MaxLength = 2
            Me.Columns.Add(dcF55_VarDimCod11)
            dcF55_VarDimVal11 = New DataColumn("F55_VarDimVal11", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF55_VarDimVal11)
            dcF55_VarDimCod12 = New DataColumn("F55_VarDimCod12", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod12.MaxLength = 2
            Me.Columns.Add(dcF55_VarDimCod12)
            dcF55_VarDimVal12 = New DataColumn("F55_VarDimVal12", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF55_VarDimVal12)
            dcF55_VarDimCod13 = New DataColumn("F55_VarDimCod13", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod13.MaxLength = 2
            Me.Columns.Add(dcF55_VarDimCod13)
            dcF55_VarDimVal13 = New DataColumn("F55_VarDimVal13", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF55_VarDimVal13)
            dcF55_VarDimCod14 = New DataColumn("F55_VarDimCod14", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod14.MaxLength = 2
            Me.Columns.Add(dcF55_VarDimCod14)
            dcF55_VarDimVal14 = New DataColumn("F55_VarDimVal14", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF55_VarDimVal14)
            dcF55_VarDimCod15 = New DataColumn("F55_VarDimCod15", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod15.MaxLength = 2
            Me.Columns.Add(dcF55_VarDimCod15)
            dcF55_VarDimVal15 = New DataColumn("F55_VarDimVal15", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF55_VarDimVal15)
            dcF55_VarDimCod16 = New DataColumn("F55_VarDimCod16", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod16.MaxLength = 2
            Me.Columns.Add(dcF55_VarDimCod16)
            dcF55_VarDimVal16 = New DataColumn("F55_VarDimVal16", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF55_VarDimVal16)
            dcF55_VarDimCod17 = New DataColumn("F55_VarDimCod17", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod17.MaxLength = 2
            Me.Columns.Add(dcF55_VarDimCod17)
            dcF55_VarDimVal17 = New DataColumn("F55_VarDimVal17", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF55_VarDimVal17)
            dcF55_VarDimCod18 = New DataColumn("F55_VarDimCod18", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod18.MaxLength = 2
            Me.Columns.Add(dcF55_VarDimCod18)
            dcF55_VarDimVal18 = New DataColumn("F55_VarDimVal18", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF55_VarDimVal18)
            dcF55_VarDimCod19 = New DataColumn("F55_VarDimCod19", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod19.MaxLength = 2
            Me.Columns.Add(dcF55_VarDimCod19)
            dcF55_VarDimVal19 = New DataColumn("F55_VarDimVal19", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF55_VarDimVal19)
            dcF55_VarDimCod20 = New DataColumn("F55_VarDimCod20", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod20.MaxLength = 2
            Me.Columns.Add(dcF55_VarDimCod20)
            dcF55_VarDimVal20 = New DataColumn("F55_VarDimVal20", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF55_VarDimVal20)
            dcF55_VarDimCod21 = New DataColumn("F55_VarDimCod21", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod21.MaxLength = 2
            Me.Columns.Add(dcF55_VarDimCod21)
            dcF55_VarDimVal21 = New DataColumn("F55_VarDimVal21", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF55_VarDimVal21)
            dcF55_VarDimCod22 = New DataColumn("F55_VarDimCod22", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod22.MaxLength = 2
            Me.Columns.Add(dcF55_VarDimCod22)
            dcF55_VarDimVal22 = New DataColumn("F55_VarDimVal22", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF55_VarDimVal22)
            ' Pair 24 follows pair 22 here, so F55 has no 23, whereas F31 has no 19 to 23. The two
            ' blocks use different suffix sets, so a suffix that has a column in one block may
            ' have none in the other, and code shared between the blocks has to check names
            ' separately.
            dcF55_VarDimCod24 = New DataColumn("F55_VarDimCod24", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod24.MaxLength = 2
            Me.Columns.Add(dcF55_VarDimCod24)
            dcF55_VarDimVal24 = New DataColumn("F55_VarDimVal24", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF55_VarDimVal24)
            dcF55_VarDimCod25 = New DataColumn("F55_VarDimCod25", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod25.MaxLength = 2
            Me.Columns.Add(dcF55_VarDimCod25)
            dcF55_VarDimVal25 = New DataColumn("F55_VarDimVal25", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF55_VarDimVal25)
            dcF55_VarDimCod27 = New DataColumn("F55_VarDimCod27", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod27.MaxLength = 2
            Me.Columns.Add(dcF55_VarDimCod27)
            dcF55_VarDimVal27 = New DataColumn("F55_VarDimVal27", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF55_VarDimVal27)
            dcF55_VarDimCod28 = New DataColumn("F55_VarDimCod28", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod28.MaxLength = 2
            Me.Columns.Add(dcF55_VarDimCod28)
            dcF55_VarDimVal28 = New DataColumn("F55_VarDimVal28", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF55_VarDimVal28)
            dcF55_VarDimCod29 = New DataColumn("F55_VarDimCod29", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod29.MaxLength = 2
            Me.Columns.Add(dcF55_VarDimCod29)
            dcF55_VarDimVal29 = New DataColumn("F55_VarDimVal29", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF55_VarDimVal29)
            dcF55_VarDimCod30 = New DataColumn("F55_VarDimCod30", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod30.MaxLength = 2
            Me.Columns.Add(dcF55_VarDimCod30)
            dcF55_VarDimVal30 = New DataColumn("F55_VarDimVal30", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF55_VarDimVal30)
            dcF55_VarDimCod31 = New DataColumn("F55_VarDimCod31", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod31.MaxLength = 2
            Me.Columns.Add(dcF55_VarDimCod31)
            dcF55_VarDimVal31 = New DataColumn("F55_VarDimVal31", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF55_VarDimVal31)
            dcF55_VarDimCod32 = New DataColumn("F55_VarDimCod32", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod32.MaxLength = 2
            Me.Columns.Add(dcF55_VarDimCod32)
            dcF55_VarDimVal32 = New DataColumn("F55_VarDimVal32", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF55_VarDimVal32)
            dcF55_VarDimCod33 = New DataColumn("F55_VarDimCod33", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod33.MaxLength = 2
            Me.Columns.Add(dcF55_VarDimCod33)
            dcF55_VarDimVal33 = New DataColumn("F55_VarDimVal33", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF55_VarDimVal33)
            dcF55_VarDimCod34 = New DataColumn("F55_VarDimCod34", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod34.MaxLength = 2
            Me.Columns.Add(dcF55_VarDimCod34)
            dcF55_VarDimVal34 = New DataColumn("F55_VarDimVal34", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF55_VarDimVal34)
            dcF55_VarDimCod37 = New DataColumn("F55_VarDimCod37", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod37.MaxLength = 2
            Me.Columns.Add(dcF55_VarDimCod37)
            dcF55_VarDimVal37 = New DataColumn("F55_VarDimVal37", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF55_VarDimVal37)
            dcF55_VarDimCod38 = New DataColumn("F55_VarDimCod38", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod38.MaxLength = 2
            Me.Columns.Add(dcF55_VarDimCod38)
            dcF55_VarDimVal38 = New DataColumn("F55_VarDimVal38", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF55_VarDimVal38)
            ' Filler01 and Filler02 repeat the Cod/Val shape, a two-character string then an
            ' Int64, in the slot between pairs 38 and 40, at positions 261 and 262. Leaving them
            ' in place keeps every later F55 pair, and every column after the block, at its
            ' current position.
            dcFiller01 = New DataColumn("Filler01", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFiller01.MaxLength = 2
            Me.Columns.Add(dcFiller01)
            dcFiller02 = New DataColumn("Filler02", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcFiller02)
            dcF55_VarDimCod40 = New DataColumn("F55_VarDimCod40", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod40.MaxLength = 2
            Me.Columns.Add(dcF55_VarDimCod40)
            dcF55_VarDimVal40 = New DataColumn("F55_VarDimVal40", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF55_VarDimVal40)
            dcF55_VarDimCod41 = New DataColumn("F55_VarDimCod41", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod41.MaxLength = 2
            Me.Columns.Add(dcF55_VarDimCod41)
            dcF55_VarDimVal41 = New DataColumn("F55_VarDimVal41", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF55_VarDimVal41)
            dcF55_VarDimCod42 = New DataColumn("F55_VarDimCod42", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod42.MaxLength = 2
            Me.Columns.Add(dcF55_VarDimCod42)
            dcF55_VarDimVal42 = New DataColumn("F55_VarDimVal42", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF55_VarDimVal42)
            dcF55_VarDimCod46 = New DataColumn("F55_VarDimCod46", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod46.MaxLength = 2
            Me.Columns.Add(dcF55_VarDimCod46)
            dcF55_VarDimVal46 = New DataColumn("F55_VarDimVal46", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF55_VarDimVal46)
            dcF55_VarDimCod47 = New DataColumn("F55_VarDimCod47", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod47.MaxLength = 2
            Me.Columns.Add(dcF55_VarDimCod47)
            dcF55_VarDimVal47 = New DataColumn("F55_VarDimVal47", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF55_VarDimVal47)
            dcF55_VarDimCod48 = New DataColumn("F55_VarDimCod48", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod48.MaxLength = 2
            Me.Columns.Add(dcF55_VarDimCod48)
            dcF55_VarDimVal48 = New DataColumn("F55_VarDimVal48", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF55_VarDimVal48)
            dcF55_VarDimCod49 = New DataColumn("F55_VarDimCod49", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod49.MaxLength = 2
            Me.Columns.Add(dcF55_VarDimCod49)
            dcF55_VarDimVal49 = New DataColumn("F55_VarDimVal49", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF55_VarDimVal49)
            dcF55_VarDimCod50 = New DataColumn("F55_VarDimCod50", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod50.MaxLength = 2
            Me.Columns.Add(dcF55_VarDimCod50)
            dcF55_VarDimVal50 = New DataColumn("F55_VarDimVal50", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF55_VarDimVal50)
            dcF55_VarDimCod52 = New DataColumn("F55_VarDimCod52", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod52.MaxLength = 2
            Me.Columns.Add(dcF55_VarDimCod52)
            dcF55_VarDimVal52 = New DataColumn("F55_VarDimVal52", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF55_VarDimVal52)
            dcF55_VarDimCod53 = New DataColumn("F55_VarDimCod53", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod53.MaxLength = 2
            Me.Columns.Add(dcF55_VarDimCod53)
            dcF55_VarDimVal53 = New DataColumn("F55_VarDimVal53", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF55_VarDimVal53)
            ' Filler03 and Filler04 take the slot between pairs 53 and 55 with the same two types
            ' and length limit. They are ordinary columns, nullable and outside the key, and they
            ' are written to XML like the other Element columns whenever they hold a value.
            dcFiller03 = New DataColumn("Filler03", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFiller03.MaxLength = 2
            Me.Columns.Add(dcFiller03)
            dcFiller04 = New DataColumn("Filler04", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcFiller04)
            dcF55_VarDimCod55 = New DataColumn("F55_VarDimCod55", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod55.MaxLength = 2
            Me.Columns.Add(dcF55_VarDimCod55)
            dcF55_VarDimVal55 = New DataColumn("F55_VarDimVal55", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF55_VarDimVal55)
            dcF55_VarDimCod56 = New DataColumn("F55_VarDimCod56", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod56.MaxLength = 2
            Me.Columns.Add(dcF55_VarDimCod56)
            dcF55_VarDimVal56 = New DataColumn("F55_VarDimVal56", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF55_VarDimVal56)
            dcF55_VarDimCod57 = New DataColumn("F55_VarDimCod57", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod57.MaxLength = 2
            Me.Columns.Add(dcF55_VarDimCod57)
            dcF55_VarDimVal57 = New DataColumn("F55_VarDimVal57", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF55_VarDimVal57)
            dcF55_VarDimCod58 = New DataColumn("F55_VarDimCod58", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod58.MaxLength = 2
            Me.Columns.Add(dcF55_VarDimCod58)
            dcF55_VarDimVal58 = New DataColumn("F55_VarDimVal58", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF55_VarDimVal58)
            dcF55_VarDimCod59 = New DataColumn("F55_VarDimCod59", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod59.MaxLength = 2
            Me.Columns.Add(dcF55_VarDimCod59)
            dcF55_VarDimVal59 = New DataColumn("F55_VarDimVal59", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF55_VarDimVal59)
            dcF55_VarDimCod60 = New DataColumn("F55_VarDimCod60", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod60.MaxLength = 2
            Me.Columns.Add(dcF55_VarDimCod60)
            dcF55_VarDimVal60 = New DataColumn("F55_VarDimVal60", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF55_VarDimVal60)
            dcF55_VarDimCod61 = New DataColumn("F55_VarDimCod61", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod61.MaxLength = 2
            Me.Columns.Add(dcF55_VarDimCod61)
            dcF55_VarDimVal61 = New DataColumn("F55_VarDimVal61", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF55_VarDimVal61)
            dcF55_VarDimCod62 = New DataColumn("F55_VarDimCod62", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod62.MaxLength = 2
            Me.Columns.Add(dcF55_VarDimCod62)
            dcF55_VarDimVal62 = New DataColumn("F55_VarDimVal62", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF55_VarDimVal62)
            dcF55_VarDimCod63 = New DataColumn("F55_VarDimCod63", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod63.MaxLength = 2
            Me.Columns.Add(dcF55_VarDimCod63)
            dcF55_VarDimVal63 = New DataColumn("F55_VarDimVal63", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF55_VarDimVal63)
            dcF55_VarDimCod64 = New DataColumn("F55_VarDimCod64", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod64.MaxLength = 2
            Me.Columns.Add(dcF55_VarDimCod64)
            dcF55_VarDimVal64 = New DataColumn("F55_VarDimVal64", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF55_VarDimVal64)
            dcF55_VarDimCod65 = New DataColumn("F55_VarDimCod65", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod65.MaxLength = 2
            Me.Columns.Add(dcF55_VarDimCod65)
            dcF55_VarDimVal65 = New DataColumn("F55_VarDimVal65", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF55_VarDimVal65)
            ' Filler05 and Filler06 take the slot between pairs 65 and 67, the third filler pair
            ' in this F55 run. Like the first two filler pairs, they keep the F55 columns that
            ' follow at fixed positions.
            dcFiller05 = New DataColumn("Filler05", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFiller05.MaxLength = 2
            Me.Columns.Add(dcFiller05)
            dcFiller06 = New DataColumn("Filler06", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcFiller06)
            dcF55_VarDimCod67 = New DataColumn("F55_VarDimCod67", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod67.MaxLength = 2
            Me.Columns.Add(dcF55_VarDimCod67)
            dcF55_VarDimVal67 = New DataColumn("F55_VarDimVal67", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF55_VarDimVal67)
            ' After pair 67 the block jumps to 70, and later it skips 72, 74, 83 and 84 before
            ' closing with 85 and 99. Suffixes 68 and 69 have no F55 columns, while both exist in
            ' F31.
            dcF55_VarDimCod70 = New DataColumn("F55_VarDimCod70", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod70.MaxLength = 2
            Me.Columns.Add(dcF55_VarDimCod70)
            dcF55_VarDimVal70 = New DataColumn("F55_VarDimVal70", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF55_VarDimVal70)
            dcF55_VarDimCod71 = New DataColumn("F55_VarDimCod71", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod71.MaxLength = 2
            Me.Columns.Add(dcF55_VarDimCod71)
            dcF55_VarDimVal71 = New DataColumn("F55_VarDimVal71", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF55_VarDimVal71)
            dcF55_VarDimCod73 = New DataColumn("F55_VarDimCod73", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod73.MaxLength = 2
            Me.Columns.Add(dcF55_VarDimCod73)
            dcF55_VarDimVal73 = New DataColumn("F55_VarDimVal73", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF55_VarDimVal73)
            dcF55_VarDimCod75 = New DataColumn("F55_VarDimCod75", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod75.MaxLength = 2
            Me.Columns.Add(dcF55_VarDimCod75)
            dcF55_VarDimVal75 = New DataColumn("F55_VarDimVal75", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF55_VarDimVal75)
            dcF55_VarDimCod76 = New DataColumn("F55_VarDimCod76", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod76.MaxLength = 2
            Me.Columns.Add(dcF55_VarDimCod76)
            dcF55_VarDimVal76 = New DataColumn("F55_VarDimVal76", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF55_VarDimVal76)
            dcF55_VarDimCod77 = New DataColumn("F55_VarDimCod77", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod77.MaxLength = 2
            Me.Columns.Add(dcF55_VarDimCod77)
            dcF55_VarDimVal77 = New DataColumn("F55_VarDimVal77", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF55_VarDimVal77)
            dcF55_VarDimCod78 = New DataColumn("F55_VarDimCod78", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod78.MaxLength = 2
            Me.Columns.Add(dcF55_VarDimCod78)
            dcF55_VarDimVal78 = New DataColumn("F55_VarDimVal78", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF55_VarDimVal78)
            dcF55_VarDimCod79 = New DataColumn("F55_VarDimCod79", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod79.MaxLength = 2
            Me.Columns.Add(dcF55_VarDimCod79)
            dcF55_VarDimVal79 = New DataColumn("F55_VarDimVal79", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF55_VarDimVal79)
            dcF55_VarDimCod80 = New DataColumn("F55_VarDimCod80", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod80.MaxLength = 2
            Me.Columns.Add(dcF55_VarDimCod80)
            dcF55_VarDimVal80 = New DataColumn("F55_VarDimVal80", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF55_VarDimVal80)
            dcF55_VarDimCod81 = New DataColumn("F55_VarDimCod81", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod81.MaxLength = 2
            Me.Columns.Add(dcF55_VarDimCod81)
            dcF55_VarDimVal81 = New DataColumn("F55_VarDimVal81", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF55_VarDimVal81)
            dcF55_VarDimCod82 = New DataColumn("F55_VarDimCod82", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod82.MaxLength = 2
            Me.Columns.Add(dcF55_VarDimCod82)
            dcF55_VarDimVal82 = New DataColumn("F55_VarDimVal82", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF55_VarDimVal82)
            dcF55_VarDimCod85 = New DataColumn("F55_VarDimCod85", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod85.MaxLength = 2
            Me.Columns.Add(dcF55_VarDimCod85)
            dcF55_VarDimVal85 = New DataColumn("F55_VarDimVal85", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF55_VarDimVal85)
            dcF55_VarDimCod99 = New DataColumn("F55_VarDimCod99", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod99.MaxLength = 2
            Me.Columns.Add(dcF55_VarDimCod99)
            dcF55_VarDimVal99 = New DataColumn("F55_VarDimVal99", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF55_VarDimVal99)
            ' F55_AltreVarDimTOT and F56_VarDimTOT follow the block as stored totals, the same
            ' arrangement as F31_AltreVarAumTOT and F32_VarAumTOT after the F31 block. Neither is
            ' tied by the table to the F55 values or to each other.
            dcF55_AltreVarDimTOT = New DataColumn("F55_AltreVarDimTOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF55_AltreVarDimTOT)
            dcF56_VarDimTOT = New DataColumn("F56_VarDimTOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF56_VarDimTOT)
            ' F57_SommaAlg changes only by assignment; the table sums nothing into it. Code that
            ' recomputes the other totals has to decide separately whether this one needs
            ' refreshing too.
            dcF57_SommaAlg = New DataColumn("F57_SommaAlg", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF57_SommaAlg)
            ' F58 has three parts _c1 to _c3 and a _TOT column, while F59 has two parts and a _TOT
            ' column. Both totals are stored values that the table does not keep in step with
            ' their parts.
            dcF58_ReddPart_c1 = New DataColumn("F58_ReddPart_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF58_ReddPart_c1)
            dcF58_ReddPart_c2 = New DataColumn("F58_ReddPart_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF58_ReddPart_c2)
            dcF58_ReddPart_c3 = New DataColumn("F58_ReddPart_c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF58_ReddPart_c3)
            dcF58_ReddPart_TOT = New DataColumn("F58_ReddPart_TOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF58_ReddPart_TOT)
            dcF59_PerdPart_c1 = New DataColumn("F59_PerdPart_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF59_PerdPart_c1)
            dcF59_PerdPart_c2 = New DataColumn("F59_PerdPart_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF59_PerdPart_c2)
            dcF59_PerdPart_TOT = New DataColumn("F59_PerdPart_TOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF59_PerdPart_TOT)
            ' F60 has PerditeNoComp and ReddLordo_c2 but no _c1 column, and F61 has only a _c2
            ' column. No F62 or F64 columns exist, and F63_Reddito and F65_AgevACE are single
            ' amounts.
            dcF60_PerditeNoComp = New DataColumn("F60_PerditeNoComp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF60_PerditeNoComp)
            dcF60_ReddLordo_c2 = New DataColumn("F60_ReddLordo_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF60_ReddLordo_c2)
            dcF61_ErogLib_c2 = New DataColumn("F61_ErogLib_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF61_ErogLib_c2)
            dcF63_Reddito = New DataColumn("F63_Reddito", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF63_Reddito)
            dcF65_AgevACE = New DataColumn("F65_AgevACE", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF65_AgevACE)
            ' F66 and F67 each have three parts, _c1 to _c3, and no total column. A row can hold
            ' any mix of filled and DBNull parts across them without error.
            dcF66_ReddTrust_c1 = New DataColumn("F66_ReddTrust_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF66_ReddTrust_c1)
            dcF66_ReddTrust_c2 = New DataColumn("F66_ReddTrust_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF66_ReddTrust_c2)
            dcF66_ReddTrust_c3 = New DataColumn("F66_ReddTrust_c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF66_ReddTrust_c3)
            dcF67_PerdPrecTrust_c1 = New DataColumn("F67_PerdPrecTrust_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF67_PerdPrecTrust_c1)
            dcF67_PerdPrecTrust_c2 = New DataColumn("F67_PerdPrecTrust_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF67_PerdPrecTrust_c2)
            dcF67_PerdPrecTrust_c3 = New DataColumn("F67_PerdPrecTrust_c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF67_PerdPrecTrust_c3)
            ' F68_Situazione is a small Int16 value, while the eight F68_AV amounts after it are
            ' Int64 and each carry a C1 marker with no C2 counterparts. The table relates
            ' F68_Situazione to those amounts in no way.
            dcF68_Situazione = New DataColumn("F68_Situazione", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF68_Situazione)
            dcF68_AV_CreFondC1 = New DataColumn("F68_AV_CreFondC1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF68_AV_CreFondC1)
            dcF68_AV_CreEsteroC1 = New DataColumn("F68_AV_CreEsteroC1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF68_AV_CreEsteroC1)
            dcF68_AV_CreAltriC1 = New DataColumn("F68_AV_CreAltriC1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF68_AV_CreAltriC1)
            dcF68_AV_RitC1 = New DataColumn("F68_AV_RitC1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF68_AV_RitC1)
            dcF68_AV_EccTrasC1 = New DataColumn("F68_AV_EccTrasC1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF68_AV_EccTrasC1)
            dcF68_AV_AccTrasC1 = New DataColumn("F68_AV_AccTrasC1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF68_AV_AccTrasC1)
            dcF68_AV_ImpEstereC1 = New DataColumn("F68_AV_ImpEstereC1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF68_AV_ImpEstereC1)
            dcF68_AV_ImpSostC1 = New DataColumn("F68_AV_ImpSostC1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF68_AV_ImpSostC1)
            ' F70 has C1 and C2 amounts, F71 a single amount, F72 only a C2 amount, and F73 C1 and
            ' C2 amounts. After F73 the F-numbers jump straight to F96.
            dcF70_ProventiC1 = New DataColumn("F70_ProventiC1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF70_ProventiC1)
            dcF70_ProventiC2 = New DataColumn("F70_ProventiC2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF70_ProventiC2)
            dcF71_PlusvPatr = New DataColumn("F71_PlusvPatr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF71_PlusvPatr)
            dcF72_PerdScomC2 = New DataColumn("F72_PerdScomC2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF72_PerdScomC2)
            dcF73_ReddImpC1 = New DataColumn("F73_ReddImpC1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF73_ReddImpC1)
            dcF73_ReddImpC2 = New DataColumn("F73_ReddImpC2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF73_ReddImpC2)
            ' F96 and F97 are bare amounts with no parts. F98 after them has four parts, _c1 to
            ' _c4, and no total column in this table.
            dcF96 = New DataColumn("F96", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF96)
            dcF97 = New DataColumn("F97", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF97)
            dcF98_c1 = New DataColumn("F98_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF98_c1)
            dcF98_c2 = New DataColumn("F98_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF98_c2)
            dcF98_c3 = New DataColumn("F98_c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF98_c3)
            dcF98_c4 = New DataColumn("F98_c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF98_c4)
            ' F99 holds up to four coded entries, A to D, each a code of at most four characters
            ' with its own Int64 amount, followed by the bare F99 amount. A row has no room for a
            ' fifth entry without new columns, and a code may stay DBNull while its amount is set.
            dcF99CodA = New DataColumn("F99CodA", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF99CodA.MaxLength = 4
            Me.Columns.Add(dcF99CodA)
            dcF99ImpA = New DataColumn("F99ImpA", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF99ImpA)
            dcF99CodB = New DataColumn("F99CodB", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF99CodB.MaxLength = 4
            Me.Columns.Add(dcF99CodB)
            dcF99ImpB = New DataColumn("F99ImpB", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF99ImpB)
            dcF99CodC = New DataColumn("F99CodC", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF99CodC.MaxLength = 4
            Me.Columns.Add(dcF99CodC)
            dcF99ImpC = New DataColumn("F99ImpC", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF99ImpC)
            dcF99CodD = New DataColumn("F99CodD", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF99CodD.MaxLength = 4
            Me.Columns.Add(dcF99CodD)
            dcF99ImpD = New DataColumn("F99ImpD", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF99ImpD)
            dcF99 = New DataColumn("F99", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF99)
            ' F100 has the same A to D shape as F99, but its codes allow only two characters.
            ' Moving a four-character F99 code into an F100 code column throws, so code copying
            ' between the two groups has to check the length first.
            dcF100CodA = New DataColumn("F100CodA", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF100CodA.MaxLength = 2
            Me.Columns.Add(dcF100CodA)
            dcF100ImpA = New DataColumn("F100ImpA", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF100ImpA)
            dcF100CodB = New DataColumn("F100CodB", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF100CodB.MaxLength = 2
            Me.Columns.Add(dcF100CodB)
            dcF100ImpB = New DataColumn("F100ImpB", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF100ImpB)
            dcF100CodC = New DataColumn("F100CodC", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF100CodC.MaxLength = 2
            Me.Columns.Add(dcF100CodC)
            dcF100ImpC = New DataColumn("F100ImpC", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF100ImpC)
            dcF100CodD = New DataColumn("F100CodD", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF100CodD.MaxLength = 2
            Me.Columns.Add(dcF100CodD)
            dcF100ImpD = New DataColumn("F100ImpD", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF100ImpD)
            dcF100 = New DataColumn("F100", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF100)
            ' F101 is a bare amount between the F100 and F102 groups, with no code columns of its
            ' own.
            dcF101 = New DataColumn("F101", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF101)
            ' F102 follows the F99 pattern with four-character codes A to D and a bare F102
            ' amount, and F103 after it follows F100 with two-character codes. The length limit
            ' alternates between neighbouring groups, so each group has to be checked on its own.
            dcF102CodA = New DataColumn("F102CodA", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF102CodA.MaxLength = 4
            Me.Columns.Add(dcF102CodA)
            dcF102ImpA = New DataColumn("F102ImpA", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF102ImpA)
            dcF102CodB = New DataColumn("F102CodB", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF102CodB.MaxLength = 4
            Me.Columns.Add(dcF102CodB)
            dcF102ImpB = New DataColumn("F102ImpB", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF102ImpB)
            dcF102CodC = New DataColumn("F102CodC", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF102CodC.MaxLength = 4
            Me.Columns.Add(dcF102CodC)
            dcF102ImpC = New DataColumn("F102ImpC", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF102ImpC)
            dcF102CodD = New DataColumn("F102CodD", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF102CodD.MaxLength = 4
            Me.Columns.Add(dcF102CodD)
            dcF102ImpD = New DataColumn("F102ImpD", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF102ImpD)
            dcF102 = New DataColumn("F102", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF102)
            dcF103CodA = New DataColumn("F103CodA", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF103CodA.MaxLength = 2
            Me.Columns.Add(dcF103CodA)
            dcF103ImpA = New DataColumn("F103ImpA", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF103ImpA)
            dcF103CodB = New DataColumn("F103CodB", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF103CodB.MaxLength = 2
            Me.Columns.Add(dcF103CodB)
            dcF103ImpB = New DataColumn("F103ImpB", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF103ImpB)
            dcF103CodC = New DataColumn("F103CodC", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF103CodC.MaxLength = 2
            Me.Columns.Add(dcF103CodC)
            dcF103ImpC = New DataColumn("F103ImpC", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF103ImpC)
            dcF103CodD = New DataColumn("F103CodD", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF103CodD.MaxLength = 2
            Me.Columns.Add(dcF103CodD)
            dcF103ImpD = New DataColumn("F103ImpD", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF103ImpD)
            dcF103 = New DataColumn("F103", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF103)
            ' F104 and F105 are bare amounts. The F-numbers then jump to F118, with no columns for
            ' 106 to 117.
            dcF104 = New DataColumn("F104", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF104)
            dcF105 = New DataColumn("F105", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF105)
            ' In F118, the first two parts carry a _Tot suffix, F118_c1_Tot and F118_c2_Tot, while
            ' _c3 to _c6 do not. Building names as F118 plus _cN finds only the last four parts.
            dcF118_c1_Tot = New DataColumn("F118_c1_Tot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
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
            ' F119 and F120 each have seven parts, _c1 to _c7, and no total column. The two groups
            ' share suffixes but are separate columns, so filling one does not touch the other.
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
            ' F121 adds NoTras, Tras and a bare F121 amount, then repeats the three with an Att
            ' ending. The bare Att column is named F121Att without an underscore, unlike
            ' F121_NoTrasAtt and F121_TrasAtt.
            dcF121_NoTras = New DataColumn("F121_NoTras", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF121_NoTras)
            dcF121_Tras = New DataColumn("F121_Tras", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF121_Tras)
            dcF121 = New DataColumn("F121", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF121)
            dcF121_NoTrasAtt = New DataColumn("F121_NoTrasAtt", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF121_NoTrasAtt)
            dcF121_TrasAtt = New DataColumn("F121_TrasAtt", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF121_TrasAtt)
            dcF121Att = New DataColumn("F121Att", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF121Att)
            ' F122 holds four independent amounts, ROLRes, IntPass, IntPassDed and Ecc. No
            ' relation between them is enforced, so a row may hold IntPassDed larger than IntPass
            ' without error.
            dcF122_ROLRes = New DataColumn("F122_ROLRes", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF122_ROLRes)
            dcF122_IntPass = New DataColumn("F122_IntPass", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF122_IntPass)
            dcF122_IntPassDed = New DataColumn("F122_IntPassDed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF122_IntPassDed)
            dcF122_Ecc = New DataColumn("F122_Ecc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF122_Ecc)
            ' F123 and F124 mirror each other with _1 and _2 suffixes: an Int16 Interpello value
            ' followed by three Int64 amounts. Code handling one group can reach the other by
            ' swapping both the F-number and the trailing digit.
            dcF123_Interpello_1 = New DataColumn("F123_Interpello_1", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF123_Interpello_1)
            dcF123_CompDedotti_1 = New DataColumn("F123_CompDedotti_1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF123_CompDedotti_1)
            dcF123_CredInAzioni_1 = New DataColumn("F123_CredInAzioni_1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF123_CredInAzioni_1)
            dcF123_CredInStrum_1 = New DataColumn("F123_CredInStrum_1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF123_CredInStrum_1)
            dcF124_Interpello_2 = New DataColumn("F124_Interpello_2", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF124_Interpello_2)
            dcF124_CompDedotti_2 = New DataColumn("F124_CompDedotti_2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF124_CompDedotti_2)
            dcF124_CredInAzioni_2 = New DataColumn("F124_CredInAzioni_2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF124_CredInAzioni_2)
            dcF124_CredInStrum_2 = New DataColumn("F124_CredInStrum_2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF124_CredInStrum_2)
            dcF130_Art167 = New DataColumn("F130_Art167", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF130_Art167)
            ' F130_CodIdEst allows up to 20 characters, F130_CodEst up to 3 and F130_CodFis up to
            ' 16. These are maximums only, so shorter strings, including empty ones, are accepted
            ' without error.
            dcF130_CodIdEst = New DataColumn("F130_CodIdEst", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF130_CodIdEst.MaxLength = 20
            Me.Columns.Add(dcF130_CodIdEst)
            dcF130_CodEst = New DataColumn("F130_CodEst", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF130_CodEst.MaxLength = 3
            Me.Columns.Add(dcF130_CodEst)
            ' The Periodo columns are added from 5 down to 1, so F130_Periodo5 has the lowest
            ' position of the five and F130_Periodo1 the highest. A loop over positions meets them
            ' in descending order of their suffix.
            dcF130_Periodo5 = New DataColumn("F130_Periodo5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF130_Periodo5)
            dcF130_Periodo4 = New DataColumn("F130_Periodo4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF130_Periodo4)
            dcF130_Periodo3 = New DataColumn("F130_Periodo3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF130_Periodo3)
            dcF130_Periodo2 = New DataColumn("F130_Periodo2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF130_Periodo2)
            dcF130_Periodo1 = New DataColumn("F130_Periodo1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF130_Periodo1)
            ' F130_PerdNetta, PerdNettaRic, ReddImp, PerdNettaRes and PerdNettaResTr are
            ' independent amounts. None of them is derived from the Periodo columns by the table.
            dcF130_PerdNetta = New DataColumn("F130_PerdNetta", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF130_PerdNetta)
            dcF130_PerdNettaRic = New DataColumn("F130_PerdNettaRic", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF130_PerdNettaRic)
            dcF130_ReddImp = New DataColumn("F130_ReddImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF130_ReddImp)
            dcF130_PerdNettaRes = New DataColumn("F130_PerdNettaRes", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF130_PerdNettaRes)
            dcF130_PerdNettaResTr = New DataColumn("F130_PerdNettaResTr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF130_PerdNettaResTr)
            ' F130_CodFis is the last F130 column. It is followed by the F140 pairs, so F131 to
            ' F139 have no columns.
            dcF130_CodFis = New DataColumn("F130_CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF130_CodFis.MaxLength = 16
            Me.Columns.Add(dcF130_CodFis)
            ' F140 has eight Anno/Valore pairs. Anno is a four-character string, not a number,
            ' so any four characters are accepted. Sorting on it matches numeric order only
            ' while every value has exactly four digits. An Anno may be set without bridator
            ' Valore, and the reverse.
            dcF140_Anno_1 = New DataColumn("F140_Anno_1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF140_Anno_1.MaxLength = 4
            Me.Columns.Add(dcF140_Anno_1)
            ' F140_Valore_1 belongs with F140_Anno_1 only by its matching suffix. Keeping Anno and
            ' Valore aligned within a suffix is left to the code that writes them.
            dcF140_Valore_1 = New DataColumn("F140_Valore_1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF140_Valore_1)
            dcF140_Anno_2 = New DataColumn("F140_Anno_2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF140_Anno_2.MaxLength = 4
            Me.Columns.Add(dcF140_Anno_2)
            dcF140_Valore_2 = New DataColumn("F140_Valore_2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF140_Valore_2)
            dcF140_Anno_3 = New DataColumn("F140_Anno_3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF140_Anno_3.MaxLength = 4
            Me.Columns.Add(dcF140_Anno_3)
            dcF140_Valore_3 = New DataColumn("F140_Valore_3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF140_Valore_3)
            dcF140_Anno_4 = New DataColumn("F140_Anno_4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF140_Anno_4.MaxLength = 4
            Me.Columns.Add(dcF140_Anno_4)
            dcF140_Valore_4 = New DataColumn("F140_Valore_4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF140_Valore_4)
            dcF140_Anno_5 = New DataColumn("F140_Anno_5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF140_Anno_5.MaxLength = 4
            Me.Columns.Add(dcF140_Anno_5)
            dcF140_Valore_5 = New DataColumn("F140_Valore_5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF140_Valore_5)
            dcF140_Anno_6 = New DataColumn("F140_Anno_6", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF140_Anno_6.MaxLength = 4
            Me.Columns.Add(dcF140_Anno_6)
            dcF140_Valore_6 = New DataColumn("F140_Valore_6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF140_Valore_6)
            dcF140_Anno_7 = New DataColumn("F140_Anno_7", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF140_Anno_7.MaxLength = 4
            Me.Columns.Add(dcF140_Anno_7)
            dcF140_Valore_7 = New DataColumn("F140_Valore_7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF140_Valore_7)
            dcF140_Anno_8 = New DataColumn("F140_Anno_8", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF140_Anno_8.MaxLength = 4
            Me.Columns.Add(dcF140_Anno_8)
            dcF140_Valore_8 = New DataColumn("F140_Valore_8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF140_Valore_8)
            ' Pair 69 joins the F31 block here, far from pairs 68 and 99 in position. Reading F31
            ' by name reaches it, but reading F31 as one range of positions from Cod01 to Val99
            ' misses this pair and pairs 70, 71 and 51.
            dcF31_VarAumCod69 = New DataColumn("F31_VarAumCod69", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod69.MaxLength = 2
            Me.Columns.Add(dcF31_VarAumCod69)
            dcF31_VarAumVal69 = New DataColumn("F31_VarAumVal69", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF31_VarAumVal69)
            ' F55 pairs 86, 88 and 89 are added here, with no column for 87. The F55 block is
            ' therefore spread over three places in the column order, and lookups by name are the
            ' reliable way to reach its pairs.
            dcF55_VarDimCod86 = New DataColumn("F55_VarDimCod86", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod86.MaxLength = 2
            Me.Columns.Add(dcF55_VarDimCod86)
            dcF55_VarDimVal86 = New DataColumn("F55_VarDimVal86", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF55_VarDimVal86)
            dcF55_VarDimCod88 = New DataColumn("F55_VarDimCod88", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod88.MaxLength = 2
            Me.Columns.Add(dcF55_VarDimCod88)
            dcF55_VarDimVal88 = New DataColumn("F55_VarDimVal88", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF55_VarDimVal88)
            dcF55_VarDimCod89 = New DataColumn("F55_VarDimCod89", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod89.MaxLength = 2
            Me.Columns.Add(dcF55_VarDimCod89)
            dcF55_VarDimVal89 = New DataColumn("F55_VarDimVal89", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF55_VarDimVal89)
            ' Sys_Identity is an Int32 numbered by the table: seed 1 and step 1 give the first new
            ' row 1, the next 2, and so on. It is not part of the unique key, and no constraint
            ' here stops two rows from holding the same value.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' With AllowDBNull False, adding a row whose Sys_Identity is DBNull throws. The
            ' auto-numbering normally supplies a value, so this matters when code clears the
            ' column or loads rows with explicit values.
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)
            ' Sys_ProcessId and Sys_UserNumber are plain Int32 columns with no auto-numbering, yet
            ' both belong to the unique key. Two rows with keys A001, X01, M001 and process 7 can
            ' coexist if their user numbers differ, for example 3 and 4.
            dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSys_ProcessId)
            dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSys_UserNumber)
            ' F31 pairs 70 and 71 are added after the Sys columns, so the Sys columns do not sit
            ' at the end of the column order. Code that expects them to be the last positions
            ' would read F31 and F55 columns instead.
            dcF31_VarAumCod70 = New DataColumn("F31_VarAumCod70", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod70.MaxLength = 2
            Me.Columns.Add(dcF31_VarAumCod70)
            dcF31_VarAumVal70 = New DataColumn("F31_VarAumVal70", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF31_VarAumVal70)
            dcF31_VarAumCod71 = New DataColumn("F31_VarAumCod71", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod71.MaxLength = 2
            Me.Columns.Add(dcF31_VarAumCod71)
            dcF31_VarAumVal71 = New DataColumn("F31_VarAumVal71", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF31_VarAumVal71)
            ' F55 pairs 91 to 94 are added as a group after F31 pairs 70 and 71. No F55 column
            ' exists for 90.
            dcF55_VarDimCod91 = New DataColumn("F55_VarDimCod91", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod91.MaxLength = 2
            Me.Columns.Add(dcF55_VarDimCod91)
            dcF55_VarDimVal91 = New DataColumn("F55_VarDimVal91", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF55_VarDimVal91)
            dcF55_VarDimCod92 = New DataColumn("F55_VarDimCod92", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod92.MaxLength = 2
            Me.Columns.Add(dcF55_VarDimCod92)
            dcF55_VarDimVal92 = New DataColumn("F55_VarDimVal92", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF55_VarDimVal92)
            dcF55_VarDimCod93 = New DataColumn("F55_VarDimCod93", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod93.MaxLength = 2
            Me.Columns.Add(dcF55_VarDimCod93)
            dcF55_VarDimVal93 = New DataColumn("F55_VarDimVal93", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF55_VarDimVal93)
            dcF55_VarDimCod94 = New DataColumn("F55_VarDimCod94", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod94.MaxLength = 2
            Me.Columns.Add(dcF55_VarDimCod94)
            dcF55_VarDimVal94 = New DataColumn("F55_VarDimVal94", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF55_VarDimVal94)
            ' F31 pair 51 and then F55 pair 51 are the last columns this method adds. In both
            ' blocks, suffix 51 sits at the end of the column order rather than between pairs 50
            ' and 52.
            dcF31_VarAumCod51 = New DataColumn("F31_VarAumCod51", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod51.MaxLength = 2
            Me.Columns.Add(dcF31_VarAumCod51)
            dcF31_VarAumVal51 = New DataColumn("F31_VarAumVal51", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF31_VarAumVal51)
            dcF55_VarDimCod51 = New DataColumn("F55_VarDimCod51", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod51.MaxLength = 2
            Me.Columns.Add(dcF55_VarDimCod51)
            dcF55_VarDimVal51 = New DataColumn("F55_VarDimVal51", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF55_VarDimVal51)
            ' The key array lists the three string keys first and then Sys_ProcessId and
            ' Sys_UserNumber. That array order, not the column positions, sets the order of the
            ' key. The two Sys columns lie far from the string keys in position.
            Dim pk() As DataColumn = {dcChiavePadre, dcChiaveCustom, dcChiaveMov, dcSys_ProcessId, dcSys_UserNumber}
            ' Adding this constraint with its last argument True makes these five columns the
            ' table's PrimaryKey and sets AllowDBNull False on each of them. While constraints are
            ' enforced, adding a row whose five values equal those of an existing row throws a
            ' ConstraintException. The constraint can only be added after all five columns belong
            ' to this table, which is why it comes last.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_355", pk, True))
        End Sub

#End Region 'Columns

    End Class

#End Region 'Column Schema

End Class
