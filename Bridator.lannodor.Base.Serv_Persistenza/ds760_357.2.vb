Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_357
	Inherits DataSetBase
	
	''' <summary>
	''' Represents the strongly named DataTable class.
	''' </summary>
    Partial Public Class _760_357DataTable

        Inherits DataTableBase
        Implements System.Collections.IEnumerable

#Region "InitClass"
        ''' <summary>
        ''' Builds the whole schema in one pass. Columns.Add appends, so each column's ordinal is
        ''' bridator position in this sequence. Inserting, removing or moving a column shifts the ordinal
        ''' of every column after it, which matters to anything that maps columns by position rather
        ''' than by name.
        ''' </summary>
        Private Sub InitClass()
            ' MaxLength applies only to String columns. Assigning a longer string raises an
            ' ArgumentException rather than truncating the value, so FLAG holds at most one
            ' character.
            dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' FLAG is the first column added, so when the Columns collection starts empty it takes
            ' ordinal 0 and row.ItemArray(0) holds it. The limit is set before Columns.Add, so it
            ' is in force from the first row. An empty string passes the one-character check.
            ' DBNull also passes, because this column keeps the DataColumn default of AllowDBNull
            ' True.
            dcFLAG.MaxLength = 1
            ' Columns.Add raises a DuplicateNameException when the collection already holds a
            ' column of the same name. A second call to InitClass on the same table would
            ' therefore fail here, at the first Add, before any later column is reached. The
            ' schema can be built only once per table instance.
            Columns.Add(dcFLAG)

            ' ChiavePadre takes at most 4 characters. A 5-character value such as "ABCDE" is
            ' rejected on assignment, so key values must be produced at this width or shorter.
            dcChiavePadre = New System.Data.DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' The limit counts the characters of the .NET string, not bytes or digits. "0001" fits
            ' exactly, but "0001 " with a trailing space has five characters and is rejected.
            ' Values are stored as given and never padded to four, so "1" and "0001" are different
            ' keys.
            dcChiavePadre.MaxLength = 4
            ' The "PK" entry is only metadata in ExtendedProperties, and ADO.NET does not enforce
            ' it. Uniqueness comes from the constraint at the end of this method, which also
            ' covers Sys_ProcessId and Sys_UserNumber. These three columns can therefore repeat
            ' across rows that differ in process or user number.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            ' ChiavePadre takes ordinal 1. It is first in the column array passed to the unique
            ' constraint at the end, so it is also first in the table's PrimaryKey array.
            ' Rows.Find therefore expects its value at index 0 of the key array it receives.
            Columns.Add(dcChiavePadre)

            ' The third constructor argument is the column expression. Every column in this method
            ' passes Nothing, so each one stores values instead of computing them.
            ' MappingType.Element makes DataSet XML output write the value as a child element of
            ' the row element rather than as an attribute.
            dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' ChiaveCustom is limited to 3 characters, one fewer than the other two string key
            ' parts.
            dcChiaveCustom.MaxLength = 3
            ' Same metadata flag as on ChiavePadre, and it is equally unenforced by itself. The
            ' rule actually applied is the five-column constraint at the end.
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            ' ChiaveCustom takes ordinal 2 and is the second key part, so its value goes at index
            ' 1 of the array given to Rows.Find. A four-character value that would fit ChiavePadre
            ' or ChiaveMov is rejected here.
            Columns.Add(dcChiaveCustom)

            dcChiaveMov = New System.Data.DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' ChiaveMov has the same 4-character limit as ChiavePadre.
            dcChiaveMov.MaxLength = 4
            ' Third and last column flagged "PK". The enforced key still has five parts, not these
            ' three.
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            ' ChiaveMov takes ordinal 3. The five key columns do not sit in one block of ordinals.
            ' The string parts are at 1, 2 and 3, while Sys_ProcessId and Sys_UserNumber are added
            ' near the end, at 328 and 329 when counting from an empty collection. Code that reads
            ' the key by position must use those five ordinals, not a contiguous range.
            Columns.Add(dcChiaveMov)

            ' The F_ flags are single-character strings like FLAG, and a second character is
            ' rejected.
            dcF_AttAgr = New System.Data.DataColumn("F_AttAgr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' F_AttAgr takes ordinal 4. Apart from Sys_Identity, every column outside the key
            ' allows DBNull. A row that never sets this column holds DBNull.Value rather than an
            ' empty string, so reading it needs an IsNull check before any cast to String.
            dcF_AttAgr.MaxLength = 1
            Columns.Add(dcF_AttAgr)

            dcF_AttEnoEleo = New System.Data.DataColumn("F_AttEnoEleo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' F_AttEnoEleo takes ordinal 5. A single space is one character and is accepted, so a
            ' flag stored as " " differs both from an empty string and from DBNull.
            dcF_AttEnoEleo.MaxLength = 1
            Columns.Add(dcF_AttEnoEleo)

            dcF_AssFisc = New System.Data.DataColumn("F_AssFisc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' F_AssFisc takes ordinal 6, the last of the three F_ flags added one after another.
            dcF_AssFisc.MaxLength = 1
            Columns.Add(dcF_AssFisc)

            ' F1Codif holds up to 6 characters.
            dcF1Codif = New System.Data.DataColumn("F1Codif", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' F1Codif takes ordinal 7. With the limit at 6, a value such as "123456" is accepted,
            ' while "1234567" raises an ArgumentException on assignment.
            dcF1Codif.MaxLength = 6
            Columns.Add(dcF1Codif)

            ' Int16 covers -32768 to 32767. A value outside that range raises an exception when
            ' assigned instead of wrapping around.
            dcF1_CausaEsclStudi = New System.Data.DataColumn("F1_CausaEsclStudi", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' F1_CausaEsclStudi takes ordinal 8. It is the only column among the first nine that
            ' is not a string. It has no MaxLength, so its only bound is the Int16 range, and it
            ' holds DBNull when left unset.
            Columns.Add(dcF1_CausaEsclStudi)

            ' From here on, amounts are Int64 columns. They hold whole numbers in a range of
            ' roughly ±9.2 × 10^18 and have no fractional part.
            dcF2_ImpScritCont = New System.Data.DataColumn("F2_ImpScritCont", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' F2_ImpScritCont takes ordinal 9. No DefaultValue is set on any amount column, so in
            ' a new row each one holds DBNull, not 0, until it is written. Code that totals
            ' several amounts must decide how to treat an unset column rather than assume zero.
            Columns.Add(dcF2_ImpScritCont)

            dcF4_UtileEserc = New System.Data.DataColumn("F4_UtileEserc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' F4_UtileEserc takes ordinal 10, and F5_PerditaEserc, added next, takes 11.
            Columns.Add(dcF4_UtileEserc)

            dcF5_PerditaEserc = New System.Data.DataColumn("F5_PerditaEserc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF5_PerditaEserc)

            dcF6_CompPos_AmmortUni = New System.Data.DataColumn("F6_CompPos_AmmortUni", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The three F6 component columns take ordinals 12, 13 and 14, and the F6 total added
            ' after them takes 15.
            Columns.Add(dcF6_CompPos_AmmortUni)

            dcF6_CompPos_RettifUni = New System.Data.DataColumn("F6_CompPos_RettifUni", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF6_CompPos_RettifUni)

            dcF6_CompPos_AccantUni = New System.Data.DataColumn("F6_CompPos_AccantUni", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF6_CompPos_AccantUni)

            ' Nothing in this table ties this total to the three F6 columns above it. Any relation
            ' between them has to be maintained by the code that writes the row.
            dcF6_CompPos_TotUnico = New System.Data.DataColumn("F6_CompPos_TotUnico", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' F6_CompPos_TotUnico takes ordinal 15. Suppose a writer stores 100 here while the
            ' three F6 parts hold 40, 30 and 20. The row is accepted as it stands, because no
            ' check compares the total with the parts.
            Columns.Add(dcF6_CompPos_TotUnico)

            dcF7_PlusvAut_c1 = New System.Data.DataColumn("F7_PlusvAut_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' F7_PlusvAut_c1 takes ordinal 16 and F7_PlusvAut takes 17. Writing one of them leaves
            ' the other unchanged.
            Columns.Add(dcF7_PlusvAut_c1)

            dcF7_PlusvAut = New System.Data.DataColumn("F7_PlusvAut", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF7_PlusvAut)

            dcF8_ContrAut = New System.Data.DataColumn("F8_ContrAut", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Ordinals continue at one per column. F8_ContrAut is 18, F9_RedDetTOT is 19,
            ' F10_ReddImmobiliTOT is 20 and F11_SpeImmobili is 21.
            Columns.Add(dcF8_ContrAut)

            dcF9_RedDetTOT = New System.Data.DataColumn("F9_RedDetTOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF9_RedDetTOT)

            dcF10_ReddImmobiliTOT = New System.Data.DataColumn("F10_ReddImmobiliTOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF10_ReddImmobiliTOT)

            dcF11_SpeImmobili = New System.Data.DataColumn("F11_SpeImmobili", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF11_SpeImmobili)

            dcF12_AdegParStudi = New System.Data.DataColumn("F12_AdegParStudi", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The two F12 columns take ordinals 22 and 23. F13_Rim92_92b_93_94 takes 24 and
            ' F14_CompAmmNoCorr takes 25.
            Columns.Add(dcF12_AdegParStudi)

            dcF12_RicNoAnnotati = New System.Data.DataColumn("F12_RicNoAnnotati", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF12_RicNoAnnotati)

            dcF13_Rim92_92b_93_94 = New System.Data.DataColumn("F13_Rim92_92b_93_94", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF13_Rim92_92b_93_94)

            dcF14_CompAmmNoCorr = New System.Data.DataColumn("F14_CompAmmNoCorr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF14_CompAmmNoCorr)

            dcF15_IntArt_96_61 = New System.Data.DataColumn("F15_IntArt_96_61", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' F15_IntArt_96_61 takes ordinal 26 and F15_IntTOT takes 27. The digits and
            ' underscores are simply part of the name, so row("F15_IntArt_96_61") must use the
            ' full string. Indexing a row by a name that no column has raises an
            ' ArgumentException.
            Columns.Add(dcF15_IntArt_96_61)

            dcF15_IntTOT = New System.Data.DataColumn("F15_IntTOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF15_IntTOT)

            dcF16_ImpIndedTOT = New System.Data.DataColumn("F16_ImpIndedTOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' F16_ImpIndedTOT takes ordinal 28, and the F17 pair after it takes 29 and 30.
            Columns.Add(dcF16_ImpIndedTOT)

            dcF17_Oneri_c1 = New System.Data.DataColumn("F17_Oneri_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF17_Oneri_c1)

            dcF17_OneriTOT = New System.Data.DataColumn("F17_OneriTOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF17_OneriTOT)

            dcF18_SpeseArt164 = New System.Data.DataColumn("F18_SpeseArt164", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' F18_SpeseArt164 takes ordinal 31. The F19 pair takes 32 and 33, and F20_MinusvEsenti
            ' takes 34.
            Columns.Add(dcF18_SpeseArt164)

            dcF19_MinusvNeg = New System.Data.DataColumn("F19_MinusvNeg", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF19_MinusvNeg)

            dcF19_MinusvTOT = New System.Data.DataColumn("F19_MinusvTOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF19_MinusvTOT)

            dcF20_MinusvEsenti = New System.Data.DataColumn("F20_MinusvEsenti", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF20_MinusvEsenti)

            dcF21_AmmNoDed_c1 = New System.Data.DataColumn("F21_AmmNoDed_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The three F21 columns take ordinals 35, 36 and 37. Their total comes last, as in the
            ' F23 and F25 groups that follow.
            Columns.Add(dcF21_AmmNoDed_c1)

            dcF21_AmmNoDed104 = New System.Data.DataColumn("F21_AmmNoDed104", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF21_AmmNoDed104)

            dcF21_AmmNoDedTOT = New System.Data.DataColumn("F21_AmmNoDedTOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF21_AmmNoDedTOT)

            dcF23_SpeseRapp_c1 = New System.Data.DataColumn("F23_SpeseRapp_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The F23 columns take ordinals 38 to 40, and F24_SpManutenzione takes 41.
            Columns.Add(dcF23_SpeseRapp_c1)

            dcF23_SpeseRapp_c2 = New System.Data.DataColumn("F23_SpeseRapp_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF23_SpeseRapp_c2)

            dcF23_SpeseTOT = New System.Data.DataColumn("F23_SpeseTOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF23_SpeseTOT)

            dcF24_SpManutenzione = New System.Data.DataColumn("F24_SpManutenzione", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF24_SpManutenzione)

            dcF25_Art105_c1 = New System.Data.DataColumn("F25_Art105_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The F25 columns take ordinals 42 to 44. F25_AccSvalTOT is stored like the other
            ' totals, so a row with 0 in both parts and 500 in the total is valid.
            Columns.Add(dcF25_Art105_c1)

            dcF25_Art106_c2 = New System.Data.DataColumn("F25_Art106_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF25_Art106_c2)

            dcF25_AccSvalTOT = New System.Data.DataColumn("F25_AccSvalTOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF25_AccSvalTOT)

            dcF27_SpEccQuotaDed = New System.Data.DataColumn("F27_SpEccQuotaDed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' F27_SpEccQuotaDed takes ordinal 45.
            Columns.Add(dcF27_SpEccQuotaDed)

            dcF28_DiffCambiAum = New System.Data.DataColumn("F28_DiffCambiAum", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' F28_DiffCambiAum takes ordinal 46. It is the last single amount before the F31 run,
            ' which begins at ordinal 47.
            Columns.Add(dcF28_DiffCambiAum)

            ' Start of the F31 code/value run. Each code column, limited to 2 characters, is added
            ' immediately before bridator Int64 value column, so within a pair the value's ordinal is
            ' the code's ordinal plus one.
            dcF31_VarAumCod01 = New System.Data.DataColumn("F31_VarAumCod01", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' F31_VarAumCod01 takes ordinal 47 and its value column takes 48. The 2-character
            ' limit applies only to the code. "01" and "1" are both accepted and remain different
            ' strings, since nothing pads or normalizes them.
            dcF31_VarAumCod01.MaxLength = 2
            Columns.Add(dcF31_VarAumCod01)

            ' Nothing links a value to its code. A row may hold a value next to a DBNull code, or
            ' a code next to a DBNull value, and the schema accepts both.
            dcF31_VarAumVal01 = New System.Data.DataColumn("F31_VarAumVal01", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF31_VarAumVal01)

            ' The suffixes skip numbers, so there is no F31_VarAumCod02.
            ' Columns("F31_VarAumCod02") returns Nothing, and code that builds names from a
            ' counter starting at 01 must check for that. Cod03 takes ordinal 49 and Val03 takes
            ' 50.
            dcF31_VarAumCod03 = New System.Data.DataColumn("F31_VarAumCod03", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod03.MaxLength = 2
            Columns.Add(dcF31_VarAumCod03)

            dcF31_VarAumVal03 = New System.Data.DataColumn("F31_VarAumVal03", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF31_VarAumVal03)

            ' Each pair in this run is two ordinals wide. The pair at position k, counting from 0,
            ' therefore has its code at 47 + 2k. Cod04 is at k = 2, so its code takes 51 and Val04
            ' takes 52.
            dcF31_VarAumCod04 = New System.Data.DataColumn("F31_VarAumCod04", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod04.MaxLength = 2
            Columns.Add(dcF31_VarAumCod04)

            dcF31_VarAumVal04 = New System.Data.DataColumn("F31_VarAumVal04", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF31_VarAumVal04)

            dcF31_VarAumCod05 = New System.Data.DataColumn("F31_VarAumCod05", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod05.MaxLength = 2
            Columns.Add(dcF31_VarAumCod05)

            dcF31_VarAumVal05 = New System.Data.DataColumn("F31_VarAumVal05", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF31_VarAumVal05)

            dcF31_VarAumCod06 = New System.Data.DataColumn("F31_VarAumCod06", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod06.MaxLength = 2
            Columns.Add(dcF31_VarAumCod06)

            dcF31_VarAumVal06 = New System.Data.DataColumn("F31_VarAumVal06", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF31_VarAumVal06)

            dcF31_VarAumCod07 = New System.Data.DataColumn("F31_VarAumCod07", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod07.MaxLength = 2
            Columns.Add(dcF31_VarAumCod07)

            dcF31_VarAumVal07 = New System.Data.DataColumn("F31_VarAumVal07", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF31_VarAumVal07)

            ' Cod10 follows Cod07, with no 08 or 09 in between. It is the seventh pair, k = 6, so
            ' its code takes 59 and its value takes 60.
            dcF31_VarAumCod10 = New System.Data.DataColumn("F31_VarAumCod10", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod10.MaxLength = 2
            Columns.Add(dcF31_VarAumCod10)

            dcF31_VarAumVal10 = New System.Data.DataColumn("F31_VarAumVal10", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF31_VarAumVal10)

            dcF31_VarAumCod13 = New System.Data.DataColumn("F31_VarAumCod13", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod13.MaxLength = 2
            Columns.Add(dcF31_VarAumCod13)

            dcF31_VarAumVal13 = New System.Data.DataColumn("F31_VarAumVal13", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF31_VarAumVal13)

            dcF31_VarAumCod14 = New System.Data.DataColumn("F31_VarAumCod14", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod14.MaxLength = 2
            Columns.Add(dcF31_VarAumCod14)

            dcF31_VarAumVal14 = New System.Data.DataColumn("F31_VarAumVal14", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF31_VarAumVal14)

            dcF31_VarAumCod15 = New System.Data.DataColumn("F31_VarAumCod15", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod15.MaxLength = 2
            Columns.Add(dcF31_VarAumCod15)

            dcF31_VarAumVal15 = New System.Data.DataColumn("F31_VarAumVal15", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF31_VarAumVal15)

            dcF31_VarAumCod16 = New System.Data.DataColumn("F31_VarAumCod16", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod16.MaxLength = 2
            Columns.Add(dcF31_VarAumCod16)

            dcF31_VarAumVal16 = New System.Data.DataColumn("F31_VarAumVal16", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF31_VarAumVal16)

            dcF31_VarAumCod17 = New System.Data.DataColumn("F31_VarAumCod17", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod17.MaxLength = 2
            Columns.Add(dcF31_VarAumCod17)

            dcF31_VarAumVal17 = New System.Data.DataColumn("F31_VarAumVal17", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF31_VarAumVal17)

            dcF31_VarAumCod18 = New System.Data.DataColumn("F31_VarAumCod18", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod18.MaxLength = 2
            Columns.Add(dcF31_VarAumCod18)

            dcF31_VarAumVal18 = New System.Data.DataColumn("F31_VarAumVal18", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF31_VarAumVal18)

            ' Cod27 follows Cod18, and no columns exist for 19 to 26. It is pair k = 13, which
            ' places its code at 73 and its value at 74.
            dcF31_VarAumCod27 = New System.Data.DataColumn("F31_VarAumCod27", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod27.MaxLength = 2
            Columns.Add(dcF31_VarAumCod27)

            dcF31_VarAumVal27 = New System.Data.DataColumn("F31_VarAumVal27", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF31_VarAumVal27)

            dcF31_VarAumCod29 = New System.Data.DataColumn("F31_VarAumCod29", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod29.MaxLength = 2
            Columns.Add(dcF31_VarAumCod29)

            dcF31_VarAumVal29 = New System.Data.DataColumn("F31_VarAumVal29", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF31_VarAumVal29)

            dcF31_VarAumCod30 = New System.Data.DataColumn("F31_VarAumCod30", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod30.MaxLength = 2
            Columns.Add(dcF31_VarAumCod30)

            dcF31_VarAumVal30 = New System.Data.DataColumn("F31_VarAumVal30", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF31_VarAumVal30)

            dcF31_VarAumCod32 = New System.Data.DataColumn("F31_VarAumCod32", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod32.MaxLength = 2
            Columns.Add(dcF31_VarAumCod32)

            dcF31_VarAumVal32 = New System.Data.DataColumn("F31_VarAumVal32", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF31_VarAumVal32)

            dcF31_VarAumCod33 = New System.Data.DataColumn("F31_VarAumCod33", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod33.MaxLength = 2
            Columns.Add(dcF31_VarAumCod33)

            dcF31_VarAumVal33 = New System.Data.DataColumn("F31_VarAumVal33", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF31_VarAumVal33)

            dcF31_VarAumCod34 = New System.Data.DataColumn("F31_VarAumCod34", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod34.MaxLength = 2
            Columns.Add(dcF31_VarAumCod34)

            dcF31_VarAumVal34 = New System.Data.DataColumn("F31_VarAumVal34", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF31_VarAumVal34)

            dcF31_VarAumCod35 = New System.Data.DataColumn("F31_VarAumCod35", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod35.MaxLength = 2
            Columns.Add(dcF31_VarAumCod35)

            dcF31_VarAumVal35 = New System.Data.DataColumn("F31_VarAumVal35", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF31_VarAumVal35)

            ' Cod39 follows Cod35 with no 36 to 38. It is pair k = 20, so its code takes 87 and
            ' its value takes 88.
            dcF31_VarAumCod39 = New System.Data.DataColumn("F31_VarAumCod39", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod39.MaxLength = 2
            Columns.Add(dcF31_VarAumCod39)

            dcF31_VarAumVal39 = New System.Data.DataColumn("F31_VarAumVal39", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF31_VarAumVal39)

            dcF31_VarAumCod41 = New System.Data.DataColumn("F31_VarAumCod41", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod41.MaxLength = 2
            Columns.Add(dcF31_VarAumCod41)

            dcF31_VarAumVal41 = New System.Data.DataColumn("F31_VarAumVal41", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF31_VarAumVal41)

            dcF31_VarAumCod42 = New System.Data.DataColumn("F31_VarAumCod42", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod42.MaxLength = 2
            Columns.Add(dcF31_VarAumCod42)

            dcF31_VarAumVal42 = New System.Data.DataColumn("F31_VarAumVal42", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF31_VarAumVal42)

            dcF31_VarAumCod43 = New System.Data.DataColumn("F31_VarAumCod43", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod43.MaxLength = 2
            Columns.Add(dcF31_VarAumCod43)

            dcF31_VarAumVal43 = New System.Data.DataColumn("F31_VarAumVal43", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF31_VarAumVal43)

            ' Cod44 is pair k = 24, with its code at 95 and its value at 96.
            dcF31_VarAumCod44 = New System.Data.DataColumn("F31_VarAumCod44", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod44.MaxLength = 2
            Columns.Add(dcF31_VarAumCod44)

            dcF31_VarAumVal44 = New System.Data.DataColumn("F31_VarAumVal44", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF31_VarAumVal44)

            dcF31_VarAumCod45 = New System.Data.DataColumn("F31_VarAumCod45", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod45.MaxLength = 2
            Columns.Add(dcF31_VarAumCod45)

            dcF31_VarAumVal45 = New System.Data.DataColumn("F31_VarAumVal45", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF31_VarAumVal45)

            dcF31_VarAumCod46 = New System.Data.DataColumn("F31_VarAumCod46", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod46.MaxLength = 2
            Columns.Add(dcF31_VarAumCod46)

            dcF31_VarAumVal46 = New System.Data.DataColumn("F31_VarAumVal46", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF31_VarAumVal46)

            dcF31_VarAumCod47 = New System.Data.DataColumn("F31_VarAumCod47", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod47.MaxLength = 2
            Columns.Add(dcF31_VarAumCod47)

            dcF31_VarAumVal47 = New System.Data.DataColumn("F31_VarAumVal47", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF31_VarAumVal47)

            dcF31_VarAumCod48 = New System.Data.DataColumn("F31_VarAumCod48", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod48.MaxLength = 2
            Columns.Add(dcF31_VarAumCod48)

            dcF31_VarAumVal48 = New System.Data.DataColumn("F31_VarAumVal48", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF31_VarAumVal48)

            ' Cod56 follows Cod48, so no columns exist for 49 to 55. It is pair k = 29, at
            ' ordinals 105 and 106.
            dcF31_VarAumCod56 = New System.Data.DataColumn("F31_VarAumCod56", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod56.MaxLength = 2
            Columns.Add(dcF31_VarAumCod56)

            dcF31_VarAumVal56 = New System.Data.DataColumn("F31_VarAumVal56", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF31_VarAumVal56)

            dcF31_VarAumCod57 = New System.Data.DataColumn("F31_VarAumCod57", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod57.MaxLength = 2
            Columns.Add(dcF31_VarAumCod57)

            dcF31_VarAumVal57 = New System.Data.DataColumn("F31_VarAumVal57", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF31_VarAumVal57)

            dcF31_VarAumCod58 = New System.Data.DataColumn("F31_VarAumCod58", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod58.MaxLength = 2
            Columns.Add(dcF31_VarAumCod58)

            dcF31_VarAumVal58 = New System.Data.DataColumn("F31_VarAumVal58", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF31_VarAumVal58)

            dcF31_VarAumCod59 = New System.Data.DataColumn("F31_VarAumCod59", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod59.MaxLength = 2
            Columns.Add(dcF31_VarAumCod59)

            dcF31_VarAumVal59 = New System.Data.DataColumn("F31_VarAumVal59", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF31_VarAumVal59)

            dcF31_VarAumCod61 = New System.Data.DataColumn("F31_VarAumCod61", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod61.MaxLength = 2
            Columns.Add(dcF31_VarAumCod61)

            dcF31_VarAumVal61 = New System.Data.DataColumn("F31_VarAumVal61", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF31_VarAumVal61)

            dcF31_VarAumCod62 = New System.Data.DataColumn("F31_VarAumCod62", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod62.MaxLength = 2
            Columns.Add(dcF31_VarAumCod62)

            dcF31_VarAumVal62 = New System.Data.DataColumn("F31_VarAumVal62", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF31_VarAumVal62)

            dcF31_VarAumCod63 = New System.Data.DataColumn("F31_VarAumCod63", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod63.MaxLength = 2
            Columns.Add(dcF31_VarAumCod63)

            dcF31_VarAumVal63 = New System.Data.DataColumn("F31_VarAumVal63", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF31_VarAumVal63)

            ' Cod66 follows Cod63. It is pair k = 36, so its code takes 119 and its value takes
            ' 120.
            dcF31_VarAumCod66 = New System.Data.DataColumn("F31_VarAumCod66", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod66.MaxLength = 2
            Columns.Add(dcF31_VarAumCod66)

            dcF31_VarAumVal66 = New System.Data.DataColumn("F31_VarAumVal66", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF31_VarAumVal66)

            dcF31_VarAumCod67 = New System.Data.DataColumn("F31_VarAumCod67", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod67.MaxLength = 2
            Columns.Add(dcF31_VarAumCod67)

            dcF31_VarAumVal67 = New System.Data.DataColumn("F31_VarAumVal67", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF31_VarAumVal67)

            dcF31_VarAumCod68 = New System.Data.DataColumn("F31_VarAumCod68", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod68.MaxLength = 2
            Columns.Add(dcF31_VarAumCod68)

            dcF31_VarAumVal68 = New System.Data.DataColumn("F31_VarAumVal68", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF31_VarAumVal68)

            ' F31_VarAumCod99 is the 40th and last pair of this run, so its code takes ordinal 125
            ' and its value takes 126. The F31 pairs for 69, 70 and 71 are not part of this run.
            dcF31_VarAumCod99 = New System.Data.DataColumn("F31_VarAumCod99", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod99.MaxLength = 2
            Columns.Add(dcF31_VarAumCod99)

            dcF31_VarAumVal99 = New System.Data.DataColumn("F31_VarAumVal99", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF31_VarAumVal99)

            ' AltreVarAumTOT and the VarAumTOT column that follows have no expression. Changing a
            ' value column in the F31 run does not update either of them.
            dcF31_AltreVarAumTOT = New System.Data.DataColumn("F31_AltreVarAumTOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' F31_AltreVarAumTOT takes ordinal 127 and F32_VarAumTOT takes 128. If the F31 values
            ' hold 10 and 20 and the writer stores 0 here, the row keeps exactly those figures.
            Columns.Add(dcF31_AltreVarAumTOT)

            dcF32_VarAumTOT = New System.Data.DataColumn("F32_VarAumTOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF32_VarAumTOT)

            ' The _c1 column and the column without a suffix that follows are separate stored
            ' values. Neither is derived from the other here.
            dcF34_PlusvDim_c1 = New System.Data.DataColumn("F34_PlusvDim_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' F34_PlusvDim_c1 takes ordinal 129 and F34_PlusvDim takes 130.
            Columns.Add(dcF34_PlusvDim_c1)

            dcF34_PlusvDim = New System.Data.DataColumn("F34_PlusvDim", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF34_PlusvDim)

            dcF35_ContrDim = New System.Data.DataColumn("F35_ContrDim", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The next columns take ordinals in the order they are added: F35_ContrDim 131,
            ' F36_UtiPar 132, F39_ProvImmNoStrum 133 and F40_UtiCompTOT 134.
            Columns.Add(dcF35_ContrDim)

            dcF36_UtiPar = New System.Data.DataColumn("F36_UtiPar", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF36_UtiPar)

            dcF39_ProvImmNoStrum = New System.Data.DataColumn("F39_ProvImmNoStrum", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF39_ProvImmNoStrum)

            dcF40_UtiCompTOT = New System.Data.DataColumn("F40_UtiCompTOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF40_UtiCompTOT)

            dcF43_SpRapprDedC1 = New System.Data.DataColumn("F43_SpRapprDedC1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The F43 columns take 135, 136 and 137. Their suffixes run C1, C2, C4, so there is no
            ' F43_SpRapprDedC3 column to read.
            Columns.Add(dcF43_SpRapprDedC1)

            dcF43_SpRapprDedC2 = New System.Data.DataColumn("F43_SpRapprDedC2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF43_SpRapprDedC2)

            dcF43_SpRapprDedC4 = New System.Data.DataColumn("F43_SpRapprDedC4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF43_SpRapprDedC4)

            dcF44_ProvNoCompUnico = New System.Data.DataColumn("F44_ProvNoCompUnico", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' F44_ProvNoCompUnico takes ordinal 138 and F45_DiffCambiDim takes 139.
            Columns.Add(dcF44_ProvNoCompUnico)

            dcF45_DiffCambiDim = New System.Data.DataColumn("F45_DiffCambiDim", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF45_DiffCambiDim)

            dcF46_PlusvPartEs_Blac = New System.Data.DataColumn("F46_PlusvPartEs_Blac", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The F46 pair takes 140 and 141, and the F47 pair takes 142 and 143. F48_UtiPrivUnico
            ' follows at 144.
            Columns.Add(dcF46_PlusvPartEs_Blac)

            dcF46_PlusvPartEs_Unic = New System.Data.DataColumn("F46_PlusvPartEs_Unic", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF46_PlusvPartEs_Unic)

            dcF47_DivEsclusi_Black = New System.Data.DataColumn("F47_DivEsclusi_Black", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF47_DivEsclusi_Black)

            dcF47_DivEsclusi_Unico = New System.Data.DataColumn("F47_DivEsclusi_Unico", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF47_DivEsclusi_Unico)

            dcF48_UtiPrivUnico = New System.Data.DataColumn("F48_UtiPrivUnico", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF48_UtiPrivUnico)

            dcF50_BonusCapEsente = New System.Data.DataColumn("F50_BonusCapEsente", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The seven F50 columns take ordinals 145 to 151, with F50_ReddEsenteTOT last at 151.
            ' That total is stored like the others and equals the sum of the six columns before it
            ' only if the writer makes it so.
            Columns.Add(dcF50_BonusCapEsente)

            dcF50_PatentBox_c2 = New System.Data.DataColumn("F50_PatentBox_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF50_PatentBox_c2)

            dcF50_EsenteDoc = New System.Data.DataColumn("F50_EsenteDoc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF50_EsenteDoc)

            dcF50_EsenteImpSocC3 = New System.Data.DataColumn("F50_EsenteImpSocC3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF50_EsenteImpSocC3)

            dcF50_EsenteImpSocC4 = New System.Data.DataColumn("F50_EsenteImpSocC4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF50_EsenteImpSocC4)

            dcF50_AltroEsenteC5 = New System.Data.DataColumn("F50_AltroEsenteC5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF50_AltroEsenteC5)

            dcF50_ReddEsenteTOT = New System.Data.DataColumn("F50_ReddEsenteTOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF50_ReddEsenteTOT)

            ' Start of the F55 run, laid out like the F31 run: each 2-character code column comes
            ' right before bridator Int64 value column. The suffixes here also skip numbers.
            dcF55_VarDimCod01 = New System.Data.DataColumn("F55_VarDimCod01", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' F55_VarDimCod01 takes ordinal 152 and its value takes 153. The run holds 30 pairs
            ' before Filler01. By 152 + 2k, the last of them, Cod53 at k = 29, lands on 210.
            dcF55_VarDimCod01.MaxLength = 2
            Columns.Add(dcF55_VarDimCod01)

            dcF55_VarDimVal01 = New System.Data.DataColumn("F55_VarDimVal01", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF55_VarDimVal01)

            dcF55_VarDimCod03 = New System.Data.DataColumn("F55_VarDimCod03", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod03.MaxLength = 2
            Columns.Add(dcF55_VarDimCod03)

            dcF55_VarDimVal03 = New System.Data.DataColumn("F55_VarDimVal03", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF55_VarDimVal03)

            dcF55_VarDimCod04 = New System.Data.DataColumn("F55_VarDimCod04", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod04.MaxLength = 2
            Columns.Add(dcF55_VarDimCod04)

            dcF55_VarDimVal04 = New System.Data.DataColumn("F55_VarDimVal04", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF55_VarDimVal04)

            dcF55_VarDimCod05 = New System.Data.DataColumn("F55_VarDimCod05", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod05.MaxLength = 2
            Columns.Add(dcF55_VarDimCod05)

            dcF55_VarDimVal05 = New System.Data.DataColumn("F55_VarDimVal05", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF55_VarDimVal05)

            dcF55_VarDimCod06 = New System.Data.DataColumn("F55_VarDimCod06", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod06.MaxLength = 2
            Columns.Add(dcF55_VarDimCod06)

            dcF55_VarDimVal06 = New System.Data.DataColumn("F55_VarDimVal06", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF55_VarDimVal06)

            ' This run has no Cod07 or Cod08, while the F31 run does have Cod07, so the two runs
            ' do not share a suffix list. Cod09 is pair k = 5, at ordinals 162 and 163.
            dcF55_VarDimCod09 = New System.Data.DataColumn("F55_VarDimCod09", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod09.MaxLength = 2
            Columns.Add(dcF55_VarDimCod09)

            dcF55_VarDimVal09 = New System.Data.DataColumn("F55_VarDimVal09", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF55_VarDimVal09)

            dcF55_VarDimCod12 = New System.Data.DataColumn("F55_VarDimCod12", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod12.MaxLength = 2
            Columns.Add(dcF55_VarDimCod12)

            dcF55_VarDimVal12 = New System.Data.DataColumn("F55_VarDimVal12", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF55_VarDimVal12)

            dcF55_VarDimCod13 = New System.Data.DataColumn("F55_VarDimCod13", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod13.MaxLength = 2
            Columns.Add(dcF55_VarDimCod13)

            dcF55_VarDimVal13 = New System.Data.DataColumn("F55_VarDimVal13", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF55_VarDimVal13)

            dcF55_VarDimCod14 = New System.Data.DataColumn("F55_VarDimCod14", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod14.MaxLength = 2
            Columns.Add(dcF55_VarDimCod14)

            dcF55_VarDimVal14 = New System.Data.DataColumn("F55_VarDimVal14", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF55_VarDimVal14)

            dcF55_VarDimCod15 = New System.Data.DataColumn("F55_VarDimCod15", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod15.MaxLength = 2
            Columns.Add(dcF55_VarDimCod15)

            dcF55_VarDimVal15 = New System.Data.DataColumn("F55_VarDimVal15", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF55_VarDimVal15)

            dcF55_VarDimCod16 = New System.Data.DataColumn("F55_VarDimCod16", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod16.MaxLength = 2
            Columns.Add(dcF55_VarDimCod16)

            dcF55_VarDimVal16 = New System.Data.DataColumn("F55_VarDimVal16", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF55_VarDimVal16)

            ' Cod21 follows Cod16. It is pair k = 11, so its code takes 174 and its value takes
            ' 175.
            dcF55_VarDimCod21 = New System.Data.DataColumn("F55_VarDimCod21", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod21.MaxLength = 2
            Columns.Add(dcF55_VarDimCod21)

            dcF55_VarDimVal21 = New System.Data.DataColumn("F55_VarDimVal21", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF55_VarDimVal21)

            dcF55_VarDimCod24 = New System.Data.DataColumn("F55_VarDimCod24", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod24.MaxLength = 2
            Columns.Add(dcF55_VarDimCod24)

            dcF55_VarDimVal24 = New System.Data.DataColumn("F55_VarDimVal24", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF55_VarDimVal24)

            dcF55_VarDimCod25 = New System.Data.DataColumn("F55_VarDimCod25", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod25.MaxLength = 2
            Columns.Add(dcF55_VarDimCod25)

            dcF55_VarDimVal25 = New System.Data.DataColumn("F55_VarDimVal25", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF55_VarDimVal25)

            dcF55_VarDimCod26 = New System.Data.DataColumn("F55_VarDimCod26", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod26.MaxLength = 2
            Columns.Add(dcF55_VarDimCod26)

            dcF55_VarDimVal26 = New System.Data.DataColumn("F55_VarDimVal26", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF55_VarDimVal26)

            dcF55_VarDimCod29 = New System.Data.DataColumn("F55_VarDimCod29", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod29.MaxLength = 2
            Columns.Add(dcF55_VarDimCod29)

            dcF55_VarDimVal29 = New System.Data.DataColumn("F55_VarDimVal29", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF55_VarDimVal29)

            dcF55_VarDimCod30 = New System.Data.DataColumn("F55_VarDimCod30", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod30.MaxLength = 2
            Columns.Add(dcF55_VarDimCod30)

            dcF55_VarDimVal30 = New System.Data.DataColumn("F55_VarDimVal30", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF55_VarDimVal30)

            dcF55_VarDimCod31 = New System.Data.DataColumn("F55_VarDimCod31", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod31.MaxLength = 2
            Columns.Add(dcF55_VarDimCod31)

            dcF55_VarDimVal31 = New System.Data.DataColumn("F55_VarDimVal31", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF55_VarDimVal31)

            dcF55_VarDimCod32 = New System.Data.DataColumn("F55_VarDimCod32", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod32.MaxLength = 2
            Columns.Add(dcF55_VarDimCod32)

            dcF55_VarDimVal32 = New System.Data.DataColumn("F55_VarDimVal32", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF55_VarDimVal32)

            dcF55_VarDimCod33 = New System.Data.DataColumn("F55_VarDimCod33", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod33.MaxLength = 2
            Columns.Add(dcF55_VarDimCod33)

            dcF55_VarDimVal33 = New System.Data.DataColumn("F55_VarDimVal33", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF55_VarDimVal33)

            dcF55_VarDimCod34 = New System.Data.DataColumn("F55_VarDimCod34", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod34.MaxLength = 2
            Columns.Add(dcF55_VarDimCod34)

            dcF55_VarDimVal34 = New System.Data.DataColumn("F55_VarDimVal34", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF55_VarDimVal34)

            ' Cod38 follows Cod34. It is pair k = 21, at ordinals 194 and 195.
            dcF55_VarDimCod38 = New System.Data.DataColumn("F55_VarDimCod38", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod38.MaxLength = 2
            Columns.Add(dcF55_VarDimCod38)

            dcF55_VarDimVal38 = New System.Data.DataColumn("F55_VarDimVal38", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF55_VarDimVal38)

            dcF55_VarDimCod40 = New System.Data.DataColumn("F55_VarDimCod40", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod40.MaxLength = 2
            Columns.Add(dcF55_VarDimCod40)

            dcF55_VarDimVal40 = New System.Data.DataColumn("F55_VarDimVal40", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF55_VarDimVal40)

            dcF55_VarDimCod41 = New System.Data.DataColumn("F55_VarDimCod41", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod41.MaxLength = 2
            Columns.Add(dcF55_VarDimCod41)

            dcF55_VarDimVal41 = New System.Data.DataColumn("F55_VarDimVal41", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF55_VarDimVal41)

            dcF55_VarDimCod42 = New System.Data.DataColumn("F55_VarDimCod42", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod42.MaxLength = 2
            Columns.Add(dcF55_VarDimCod42)

            dcF55_VarDimVal42 = New System.Data.DataColumn("F55_VarDimVal42", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF55_VarDimVal42)

            dcF55_VarDimCod43 = New System.Data.DataColumn("F55_VarDimCod43", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod43.MaxLength = 2
            Columns.Add(dcF55_VarDimCod43)

            dcF55_VarDimVal43 = New System.Data.DataColumn("F55_VarDimVal43", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF55_VarDimVal43)

            dcF55_VarDimCod44 = New System.Data.DataColumn("F55_VarDimCod44", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod44.MaxLength = 2
            Columns.Add(dcF55_VarDimCod44)

            dcF55_VarDimVal44 = New System.Data.DataColumn("F55_VarDimVal44", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF55_VarDimVal44)

            dcF55_VarDimCod47 = New System.Data.DataColumn("F55_VarDimCod47", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod47.MaxLength = 2
            Columns.Add(dcF55_VarDimCod47)

            dcF55_VarDimVal47 = New System.Data.DataColumn("F55_VarDimVal47", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF55_VarDimVal47)

            dcF55_VarDimCod50 = New System.Data.DataColumn("F55_VarDimCod50", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod50.MaxLength = 2
            Columns.Add(dcF55_VarDimCod50)

            dcF55_VarDimVal50 = New System.Data.DataColumn("F55_VarDimVal50", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF55_VarDimVal50)

            ' Cod53 closes the first stretch of F55 pairs at ordinals 210 and 211, directly before
            ' Filler01.
            dcF55_VarDimCod53 = New System.Data.DataColumn("F55_VarDimCod53", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod53.MaxLength = 2
            Columns.Add(dcF55_VarDimCod53)

            dcF55_VarDimVal53 = New System.Data.DataColumn("F55_VarDimVal53", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF55_VarDimVal53)

            ' Filler01 and Filler02 have the same shapes as a code/value pair, a 2-character
            ' string followed by an Int64, and sit inside the F55 run. Removing or moving them
            ' would shift the ordinal of every column after them.
            dcFiller01 = New System.Data.DataColumn("Filler01", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Filler01 takes ordinal 212 and Filler02 takes 213. Their names do not start with
            ' F55_VarDim, so code that gathers the pairs by name prefix skips them. Code that
            ' walks the run by ordinal two columns at a time meets them as if they were a pair.
            dcFiller01.MaxLength = 2
            Columns.Add(dcFiller01)

            dcFiller02 = New System.Data.DataColumn("Filler02", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcFiller02)

            ' Cod55 takes ordinal 214. Nine pairs run from here to Filler03, covering 214 to 231,
            ' so Cod63 ends up at 230 and Val63 at 231.
            dcF55_VarDimCod55 = New System.Data.DataColumn("F55_VarDimCod55", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod55.MaxLength = 2
            Columns.Add(dcF55_VarDimCod55)

            dcF55_VarDimVal55 = New System.Data.DataColumn("F55_VarDimVal55", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF55_VarDimVal55)

            dcF55_VarDimCod56 = New System.Data.DataColumn("F55_VarDimCod56", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod56.MaxLength = 2
            Columns.Add(dcF55_VarDimCod56)

            dcF55_VarDimVal56 = New System.Data.DataColumn("F55_VarDimVal56", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF55_VarDimVal56)

            dcF55_VarDimCod57 = New System.Data.DataColumn("F55_VarDimCod57", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod57.MaxLength = 2
            Columns.Add(dcF55_VarDimCod57)

            dcF55_VarDimVal57 = New System.Data.DataColumn("F55_VarDimVal57", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF55_VarDimVal57)

            dcF55_VarDimCod58 = New System.Data.DataColumn("F55_VarDimCod58", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod58.MaxLength = 2
            Columns.Add(dcF55_VarDimCod58)

            dcF55_VarDimVal58 = New System.Data.DataColumn("F55_VarDimVal58", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF55_VarDimVal58)

            dcF55_VarDimCod59 = New System.Data.DataColumn("F55_VarDimCod59", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod59.MaxLength = 2
            Columns.Add(dcF55_VarDimCod59)

            dcF55_VarDimVal59 = New System.Data.DataColumn("F55_VarDimVal59", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF55_VarDimVal59)

            dcF55_VarDimCod60 = New System.Data.DataColumn("F55_VarDimCod60", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod60.MaxLength = 2
            Columns.Add(dcF55_VarDimCod60)

            dcF55_VarDimVal60 = New System.Data.DataColumn("F55_VarDimVal60", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF55_VarDimVal60)

            dcF55_VarDimCod61 = New System.Data.DataColumn("F55_VarDimCod61", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod61.MaxLength = 2
            Columns.Add(dcF55_VarDimCod61)

            dcF55_VarDimVal61 = New System.Data.DataColumn("F55_VarDimVal61", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF55_VarDimVal61)

            dcF55_VarDimCod62 = New System.Data.DataColumn("F55_VarDimCod62", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod62.MaxLength = 2
            Columns.Add(dcF55_VarDimCod62)

            dcF55_VarDimVal62 = New System.Data.DataColumn("F55_VarDimVal62", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF55_VarDimVal62)

            dcF55_VarDimCod63 = New System.Data.DataColumn("F55_VarDimCod63", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod63.MaxLength = 2
            Columns.Add(dcF55_VarDimCod63)

            dcF55_VarDimVal63 = New System.Data.DataColumn("F55_VarDimVal63", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF55_VarDimVal63)

            ' Filler03 and Filler04 repeat that code/value shape inside the F55 run. Their
            ' position fixes the ordinals of every later column just as the first filler pair
            ' does.
            dcFiller03 = New System.Data.DataColumn("Filler03", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Filler03 takes 232 and Filler04 takes 233. Like the first filler pair, they accept a
            ' 2-character string and an Int64, or DBNull, and no expression in the table refers to
            ' them.
            dcFiller03.MaxLength = 2
            Columns.Add(dcFiller03)

            dcFiller04 = New System.Data.DataColumn("Filler04", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcFiller04)

            ' Cod67 takes ordinal 234 and starts the last stretch of this run: 12 pairs covering
            ' 234 to 257.
            dcF55_VarDimCod67 = New System.Data.DataColumn("F55_VarDimCod67", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod67.MaxLength = 2
            Columns.Add(dcF55_VarDimCod67)

            dcF55_VarDimVal67 = New System.Data.DataColumn("F55_VarDimVal67", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF55_VarDimVal67)

            dcF55_VarDimCod70 = New System.Data.DataColumn("F55_VarDimCod70", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod70.MaxLength = 2
            Columns.Add(dcF55_VarDimCod70)

            dcF55_VarDimVal70 = New System.Data.DataColumn("F55_VarDimVal70", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF55_VarDimVal70)

            dcF55_VarDimCod71 = New System.Data.DataColumn("F55_VarDimCod71", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod71.MaxLength = 2
            Columns.Add(dcF55_VarDimCod71)

            dcF55_VarDimVal71 = New System.Data.DataColumn("F55_VarDimVal71", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF55_VarDimVal71)

            dcF55_VarDimCod75 = New System.Data.DataColumn("F55_VarDimCod75", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod75.MaxLength = 2
            Columns.Add(dcF55_VarDimCod75)

            dcF55_VarDimVal75 = New System.Data.DataColumn("F55_VarDimVal75", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF55_VarDimVal75)

            dcF55_VarDimCod76 = New System.Data.DataColumn("F55_VarDimCod76", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod76.MaxLength = 2
            Columns.Add(dcF55_VarDimCod76)

            dcF55_VarDimVal76 = New System.Data.DataColumn("F55_VarDimVal76", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF55_VarDimVal76)

            dcF55_VarDimCod77 = New System.Data.DataColumn("F55_VarDimCod77", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod77.MaxLength = 2
            Columns.Add(dcF55_VarDimCod77)

            dcF55_VarDimVal77 = New System.Data.DataColumn("F55_VarDimVal77", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF55_VarDimVal77)

            dcF55_VarDimCod79 = New System.Data.DataColumn("F55_VarDimCod79", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod79.MaxLength = 2
            Columns.Add(dcF55_VarDimCod79)

            dcF55_VarDimVal79 = New System.Data.DataColumn("F55_VarDimVal79", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF55_VarDimVal79)

            dcF55_VarDimCod80 = New System.Data.DataColumn("F55_VarDimCod80", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod80.MaxLength = 2
            Columns.Add(dcF55_VarDimCod80)

            dcF55_VarDimVal80 = New System.Data.DataColumn("F55_VarDimVal80", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF55_VarDimVal80)

            dcF55_VarDimCod81 = New System.Data.DataColumn("F55_VarDimCod81", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod81.MaxLength = 2
            Columns.Add(dcF55_VarDimCod81)

            dcF55_VarDimVal81 = New System.Data.DataColumn("F55_VarDimVal81", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF55_VarDimVal81)

            dcF55_VarDimCod82 = New System.Data.DataColumn("F55_VarDimCod82", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod82.MaxLength = 2
            Columns.Add(dcF55_VarDimCod82)

            dcF55_VarDimVal82 = New System.Data.DataColumn("F55_VarDimVal82", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF55_VarDimVal82)

            dcF55_VarDimCod85 = New System.Data.DataColumn("F55_VarDimCod85", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod85.MaxLength = 2
            Columns.Add(dcF55_VarDimCod85)

            dcF55_VarDimVal85 = New System.Data.DataColumn("F55_VarDimVal85", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF55_VarDimVal85)

            ' Cod99 is the twelfth pair of that stretch, so its code takes 256 and its value takes
            ' 257. The F55 pairs for 86, 88, 89, 91 to 94 and 87 are added later, not here.
            dcF55_VarDimCod99 = New System.Data.DataColumn("F55_VarDimCod99", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod99.MaxLength = 2
            Columns.Add(dcF55_VarDimCod99)

            dcF55_VarDimVal99 = New System.Data.DataColumn("F55_VarDimVal99", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF55_VarDimVal99)

            ' AltreVarDimTOT and the VarDimTOT column that follows are stored, not computed.
            ' Editing an F55 value column leaves them unchanged.
            dcF55_AltreVarDimTOT = New System.Data.DataColumn("F55_AltreVarDimTOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' F55_AltreVarDimTOT takes ordinal 258 and F56_VarDimTOT takes 259.
            Columns.Add(dcF55_AltreVarDimTOT)

            dcF56_VarDimTOT = New System.Data.DataColumn("F56_VarDimTOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF56_VarDimTOT)

            ' SommaAlg is a stored column with no expression. It does not follow the totals above
            ' it on bridator own.
            dcF57_SommaAlg = New System.Data.DataColumn("F57_SommaAlg", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' F57_SommaAlg takes ordinal 260. Int64 is signed, so a result below zero is stored
            ' here directly, with no separate sign column.
            Columns.Add(dcF57_SommaAlg)

            dcF58_ReddPart_c3 = New System.Data.DataColumn("F58_ReddPart_c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The F58 pair takes 261 and 262, F59_PerdPart_TOT takes 263, and the F60 pair takes
            ' 264 and 265.
            Columns.Add(dcF58_ReddPart_c3)

            dcF58_ReddPart_TOT = New System.Data.DataColumn("F58_ReddPart_TOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF58_ReddPart_TOT)

            dcF59_PerdPart_TOT = New System.Data.DataColumn("F59_PerdPart_TOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF59_PerdPart_TOT)

            dcF60_PerditeNoComp = New System.Data.DataColumn("F60_PerditeNoComp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF60_PerditeNoComp)

            dcF60_ReddLordo_c2 = New System.Data.DataColumn("F60_ReddLordo_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF60_ReddLordo_c2)

            dcF61_ErogLib_c2 = New System.Data.DataColumn("F61_ErogLib_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' F61_ErogLib_c2, F62_ProvEse_c2 and F63_ReddPerd_EncSpPf take 266, 267 and 268.
            Columns.Add(dcF61_ErogLib_c2)

            dcF62_ProvEse_c2 = New System.Data.DataColumn("F62_ProvEse_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF62_ProvEse_c2)

            dcF63_ReddPerd_EncSpPf = New System.Data.DataColumn("F63_ReddPerd_EncSpPf", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF63_ReddPerd_EncSpPf)

            dcF64_PerditeComp_c1 = New System.Data.DataColumn("F64_PerditeComp_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The three F64 columns take 269, 270 and 271. F65_Reddito_ENC_PF, the next column,
            ' takes 272.
            Columns.Add(dcF64_PerditeComp_c1)

            dcF64_PerditeComp_c2 = New System.Data.DataColumn("F64_PerditeComp_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF64_PerditeComp_c2)

            dcF64_PerditeComp_c3 = New System.Data.DataColumn("F64_PerditeComp_c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF64_PerditeComp_c3)

            ' Like every amount in this table, this is a stored Int64 with no link to other
            ' columns. Bridator value is whatever the writer puts into it.
            dcF65_Reddito_ENC_PF = New System.Data.DataColumn("F65_Reddito_ENC_PF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF65_Reddito_ENC_PF)

            dcF66_AV_CreFondC1 = New System.Data.DataColumn("F66_AV_CreFondC1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The eight F66 columns take ordinals 273 to 280 in the order they are added, from
            ' F66_AV_CreFondC1 to F66_AV_ImpSostC1.
            Columns.Add(dcF66_AV_CreFondC1)

            dcF66_AV_CreEsteroC1 = New System.Data.DataColumn("F66_AV_CreEsteroC1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF66_AV_CreEsteroC1)

            dcF66_AV_RitC1 = New System.Data.DataColumn("F66_AV_RitC1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF66_AV_RitC1)

            dcF66_AV_EccTrasC1 = New System.Data.DataColumn("F66_AV_EccTrasC1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF66_AV_EccTrasC1)

            dcF66_AV_CreAltriC1 = New System.Data.DataColumn("F66_AV_CreAltriC1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF66_AV_CreAltriC1)

            dcF66_AV_AccTrasC1 = New System.Data.DataColumn("F66_AV_AccTrasC1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF66_AV_AccTrasC1)

            dcF66_AV_ImpEstereC1 = New System.Data.DataColumn("F66_AV_ImpEstereC1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF66_AV_ImpEstereC1)

            dcF66_AV_ImpSostC1 = New System.Data.DataColumn("F66_AV_ImpSostC1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF66_AV_ImpSostC1)

            ' The F118, F119 and F120 columns are independent stored Int64 values. No relation
            ' among them is enforced by this schema.
            dcF118_c1_Tot = New System.Data.DataColumn("F118_c1_Tot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' F118_c1_Tot takes ordinal 281, and the six F118 columns end at 286.
            Columns.Add(dcF118_c1_Tot)

            dcF118_c2_Tot = New System.Data.DataColumn("F118_c2_Tot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF118_c2_Tot)

            dcF118_c3 = New System.Data.DataColumn("F118_c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF118_c3)

            dcF118_c4 = New System.Data.DataColumn("F118_c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF118_c4)

            dcF118_c5 = New System.Data.DataColumn("F118_c5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF118_c5)

            dcF118_c6 = New System.Data.DataColumn("F118_c6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF118_c6)

            dcF119_c1 = New System.Data.DataColumn("F119_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The seven F119 columns take 287 to 293, with suffixes c1 to c7 in order.
            Columns.Add(dcF119_c1)

            dcF119_c2 = New System.Data.DataColumn("F119_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF119_c2)

            dcF119_c3 = New System.Data.DataColumn("F119_c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF119_c3)

            dcF119_c4 = New System.Data.DataColumn("F119_c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF119_c4)

            dcF119_c5 = New System.Data.DataColumn("F119_c5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF119_c5)

            dcF119_c6 = New System.Data.DataColumn("F119_c6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF119_c6)

            dcF119_c7 = New System.Data.DataColumn("F119_c7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF119_c7)

            dcF120_c3 = New System.Data.DataColumn("F120_c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' F120 starts at c3, so there is no F120_c1 or F120_c2 column. Its five columns take
            ' 294 to 298.
            Columns.Add(dcF120_c3)

            dcF120_c4 = New System.Data.DataColumn("F120_c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF120_c4)

            dcF120_c5 = New System.Data.DataColumn("F120_c5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF120_c5)

            dcF120_c6 = New System.Data.DataColumn("F120_c6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF120_c6)

            dcF120_c7 = New System.Data.DataColumn("F120_c7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF120_c7)

            dcF121 = New System.Data.DataColumn("F121", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' F121 takes ordinal 299 and F121Att takes 300. The four F122 columns follow at 301 to
            ' 304.
            Columns.Add(dcF121)

            dcF121Att = New System.Data.DataColumn("F121Att", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF121Att)

            dcF122_ROLRes = New System.Data.DataColumn("F122_ROLRes", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF122_ROLRes)

            dcF122_IntPass = New System.Data.DataColumn("F122_IntPass", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF122_IntPass)

            dcF122_IntPassDed = New System.Data.DataColumn("F122_IntPassDed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF122_IntPassDed)

            dcF122_Ecc = New System.Data.DataColumn("F122_Ecc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF122_Ecc)

            ' F130_Art167 is Int16 like F1_CausaEsclStudi and has the same range limit.
            dcF130_Art167 = New System.Data.DataColumn("F130_Art167", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' F130_Art167 takes ordinal 305 and holds DBNull when it is not set.
            Columns.Add(dcF130_Art167)

            ' Holds up to 20 characters, and longer identifiers are rejected on assignment.
            dcF130_CodIdEst = New System.Data.DataColumn("F130_CodIdEst", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF130_CodIdEst.MaxLength = 20
            ' F130_CodIdEst takes ordinal 306. Its 20-character limit is the largest of any string
            ' column in the table.
            Columns.Add(dcF130_CodIdEst)

            ' Limited to 3 characters.
            dcF130_CodEst = New System.Data.DataColumn("F130_CodEst", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF130_CodEst.MaxLength = 3
            ' F130_CodEst takes ordinal 307 and has the same 3-character limit as ChiaveCustom.
            Columns.Add(dcF130_CodEst)

            ' The five period columns are added from Periodo5 down to Periodo1, so their ordinals
            ' run in the opposite order to their name suffixes.
            dcF130_Periodo5 = New System.Data.DataColumn("F130_Periodo5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' F130_Periodo5 takes ordinal 308, and Periodo1 ends up at 312. A reader that assumes
            ' ascending suffixes from 308 would read Periodo5 as if it were Periodo1.
            Columns.Add(dcF130_Periodo5)

            dcF130_Periodo4 = New System.Data.DataColumn("F130_Periodo4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF130_Periodo4)

            dcF130_Periodo3 = New System.Data.DataColumn("F130_Periodo3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF130_Periodo3)

            dcF130_Periodo2 = New System.Data.DataColumn("F130_Periodo2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF130_Periodo2)

            dcF130_Periodo1 = New System.Data.DataColumn("F130_Periodo1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF130_Periodo1)

            dcF130_PerdNetta = New System.Data.DataColumn("F130_PerdNetta", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The five F130 columns from F130_PerdNetta to F130_PerdNettaResTr take ordinals 313
            ' to 317.
            Columns.Add(dcF130_PerdNetta)

            dcF130_PerdNettaRic = New System.Data.DataColumn("F130_PerdNettaRic", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF130_PerdNettaRic)

            dcF130_ReddImp = New System.Data.DataColumn("F130_ReddImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF130_ReddImp)

            dcF130_PerdNettaRes = New System.Data.DataColumn("F130_PerdNettaRes", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF130_PerdNettaRes)

            dcF130_PerdNettaResTr = New System.Data.DataColumn("F130_PerdNettaResTr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF130_PerdNettaResTr)

            ' Holds up to 16 characters.
            dcF130_CodFis = New System.Data.DataColumn("F130_CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF130_CodFis.MaxLength = 16
            ' F130_CodFis takes ordinal 318, the last column of the F130 block. A 16-character
            ' value fits exactly, and a seventeenth character is rejected.
            Columns.Add(dcF130_CodFis)

            ' This F31 pair and the F55 pairs that follow are placed after the F130 block, away
            ' from the rest of their runs. Column position therefore does not follow name order
            ' for them. Lookups by name are unaffected, but positional readers must use this exact
            ' sequence.
            dcF31_VarAumCod69 = New System.Data.DataColumn("F31_VarAumCod69", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod69.MaxLength = 2
            ' F31_VarAumCod69 takes ordinal 319 and its value takes 320. They come right after
            ' F130_CodFis, not after Cod68, which sits at 123.
            Columns.Add(dcF31_VarAumCod69)

            dcF31_VarAumVal69 = New System.Data.DataColumn("F31_VarAumVal69", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF31_VarAumVal69)

            dcF55_VarDimCod86 = New System.Data.DataColumn("F55_VarDimCod86", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' The F55 pairs for 86, 88 and 89 take ordinals 321 to 326. Suffix 87 is not among
            ' them; it is added as the final pair of the table.
            dcF55_VarDimCod86.MaxLength = 2
            Columns.Add(dcF55_VarDimCod86)

            dcF55_VarDimVal86 = New System.Data.DataColumn("F55_VarDimVal86", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF55_VarDimVal86)

            dcF55_VarDimCod88 = New System.Data.DataColumn("F55_VarDimCod88", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod88.MaxLength = 2
            Columns.Add(dcF55_VarDimCod88)

            dcF55_VarDimVal88 = New System.Data.DataColumn("F55_VarDimVal88", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF55_VarDimVal88)

            dcF55_VarDimCod89 = New System.Data.DataColumn("F55_VarDimCod89", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod89.MaxLength = 2
            Columns.Add(dcF55_VarDimCod89)

            dcF55_VarDimVal89 = New System.Data.DataColumn("F55_VarDimVal89", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF55_VarDimVal89)

            ' Sys_Identity is not part of the unique key, so the constraint does not stop two rows
            ' sharing a value here. It also sits among the data columns rather than at the end,
            ' and columns added after it take later ordinals.
            dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' For new rows this costs nothing, because AutoIncrement always supplies a value. It
            ' still rejects an explicit DBNull assigned or loaded into the column.
            dcSys_Identity.AllowDBNull = False
            ' With seed 1 and step 1, rows added to an empty, newly built table are numbered 1, 2,
            ' 3 and so on, in the order they are added. A value assigned explicitly is kept as
            ' given.
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            ' Sys_Identity takes ordinal 327. Rows.Find works only on the primary key, so it
            ' cannot look a row up by this column. A lookup by Sys_Identity needs Select or a scan
            ' of the rows.
            Columns.Add(dcSys_Identity)

            ' Part of the unique key, so the primary key makes it non-null. It has no default
            ' value and no auto-increment, so a row added without it is rejected.
            dcSys_ProcessId = New System.Data.DataColumn("Sys_ProcessId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Sys_ProcessId takes ordinal 328. As the fourth key part, its value goes at index 3
            ' of the array given to Rows.Find. For example, Find(New Object() {"A1", "B", "C1",
            ' 10, 2}) looks for ChiavePadre "A1", ChiaveCustom "B", ChiaveMov "C1", Sys_ProcessId
            ' 10 and Sys_UserNumber 2, and returns Nothing when no row matches.
            Columns.Add(dcSys_ProcessId)

            ' Same rule as Sys_ProcessId: this is the fifth key part, it is non-null under the
            ' primary key, and it has no default. It must be set before the row is added.
            dcSys_UserNumber = New System.Data.DataColumn("Sys_UserNumber", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Sys_UserNumber takes ordinal 329 and is the fifth and last key part. Passing Find an
            ' array with other than five values raises an ArgumentException. String key parts are
            ' compared under the table's CaseSensitive setting; with it off, "ab" and "AB" in
            ' ChiavePadre count as the same key.
            Columns.Add(dcSys_UserNumber)

            ' More F31 pairs, added after the Sys_ columns. They keep the code-then-value layout,
            ' with the value's ordinal equal to the code's ordinal plus one.
            dcF31_VarAumCod70 = New System.Data.DataColumn("F31_VarAumCod70", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod70.MaxLength = 2
            ' F31_VarAumCod70 takes ordinal 330 and its value takes 331, and Cod71 and Val71
            ' follow at 332 and 333. These four columns come after the key columns, so a
            ' positional reader that stops at Sys_UserNumber misses them.
            Columns.Add(dcF31_VarAumCod70)

            dcF31_VarAumVal70 = New System.Data.DataColumn("F31_VarAumVal70", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF31_VarAumVal70)

            dcF31_VarAumCod71 = New System.Data.DataColumn("F31_VarAumCod71", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF31_VarAumCod71.MaxLength = 2
            Columns.Add(dcF31_VarAumCod71)

            dcF31_VarAumVal71 = New System.Data.DataColumn("F31_VarAumVal71", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF31_VarAumVal71)

            ' More F55 pairs in the same code-then-value layout. Their suffixes run 91 to 94, and
            ' then 87 is added last.
            dcF55_VarDimCod91 = New System.Data.DataColumn("F55_VarDimCod91", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod91.MaxLength = 2
            ' The F55 pairs for 91 to 94 take ordinals 334 to 341, two per pair: Cod91 at 334,
            ' Cod92 at 336, Cod93 at 338 and Cod94 at 340.
            Columns.Add(dcF55_VarDimCod91)

            dcF55_VarDimVal91 = New System.Data.DataColumn("F55_VarDimVal91", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF55_VarDimVal91)

            dcF55_VarDimCod92 = New System.Data.DataColumn("F55_VarDimCod92", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod92.MaxLength = 2
            Columns.Add(dcF55_VarDimCod92)

            dcF55_VarDimVal92 = New System.Data.DataColumn("F55_VarDimVal92", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF55_VarDimVal92)

            dcF55_VarDimCod93 = New System.Data.DataColumn("F55_VarDimCod93", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod93.MaxLength = 2
            Columns.Add(dcF55_VarDimCod93)

            dcF55_VarDimVal93 = New System.Data.DataColumn("F55_VarDimVal93", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF55_VarDimVal93)

            dcF55_VarDimCod94 = New System.Data.DataColumn("F55_VarDimCod94", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod94.MaxLength = 2
            Columns.Add(dcF55_VarDimCod94)

            dcF55_VarDimVal94 = New System.Data.DataColumn("F55_VarDimVal94", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF55_VarDimVal94)

            ' Cod87 and bridator value are the final columns, coming after Cod94 rather than near Cod86
            ' and Cod88. Moving them would change their ordinals and those of any column added
            ' later.
            dcF55_VarDimCod87 = New System.Data.DataColumn("F55_VarDimCod87", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcF55_VarDimCod87.MaxLength = 2
            ' F55_VarDimCod87 takes ordinal 342 and F55_VarDimVal87 takes 343, the highest
            ' ordinal. When the collection started empty, Columns.Count reads 344 once this method
            ' has run.
            Columns.Add(dcF55_VarDimCod87)

            dcF55_VarDimVal87 = New System.Data.DataColumn("F55_VarDimVal87", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The unique constraint that follows is added only after every column, so all five key
            ' columns already belong to the table when the constraint is built. A UniqueConstraint
            ' over columns that are not in the table cannot be added to its Constraints
            ' collection.
            Columns.Add(dcF55_VarDimVal87)

            ' Adding this constraint with isPrimaryKey set to True makes these five columns the
            ' table's primary key. That also sets AllowDBNull to False on each of them, so a row
            ' is rejected when added if any of the five has no value. Sys_ProcessId and
            ' Sys_UserNumber have no default value, so whoever adds a row must fill them first. A
            ' second row with the same five values raises a ConstraintException. For example, rows
            ' keyed "0001", "001", "0001", 7, 3 and "0001", "001", "0001", 7, 4 can coexist, but
            ' adding another row ending in 7, 3 fails.
            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc760_357", New System.Data.DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_ProcessId, Me.dcSys_UserNumber}, True))
        End Sub
#End Region

    End Class

End Class
