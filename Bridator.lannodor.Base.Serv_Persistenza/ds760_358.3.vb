Partial Public Class ds760_358
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


    '''<summary>
    ''' Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class _760_358DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Builds the whole schema: each column's name, type and length, then the key constraint
        ''' last. Column names double as XML element names, because every column uses
        ''' MappingType.Element. Renaming a column therefore changes both name lookups and the shape
        ''' of WriteXml output. Adding two columns with the same name throws DuplicateNameException.
        ''' </summary>
        Private Sub InitClass()
            ' FLAG holds at most one character.
            dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength is checked whenever a value is assigned. A string longer than the limit
            ' throws ArgumentException instead of being cut short. Callers must therefore trim or
            ' pad values to these lengths before assigning them. The limit counts characters, not
            ' bytes.
            dcFLAG.MaxLength = 1
            ' FLAG takes ordinal 0 here. Each Columns.Add appends the column at the next free
            ' ordinal. The order of the Add calls in this method is therefore the order of
            ' ItemArray, of index-based access such as row(0), and of the child elements each row
            ' writes in WriteXml.
            Me.Columns.Add(dcFLAG)
            ' ChiavePadre gets ordinal 1 when added below. It is the first of the five columns
            ' named in the key constraint at the end of the method.
            dcChiavePadre = New System.Data.DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' ChiavePadre and ChiaveMov are limited to 4 characters, and ChiaveCustom to 3.
            dcChiavePadre.MaxLength = 4
            ' The "PK" entry is only an extended property, and DataTable itself does not act on
            ' it. Only ChiavePadre, ChiaveCustom and ChiaveMov carry it. The enforced key is the
            ' five-column constraint at the end, which also adds Sys_ProcessId and Sys_UserNumber.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            ' Key values are compared as the strings they are stored as, so "0001" and "1" are two
            ' different ChiavePadre values. Nothing in this table pads or normalises a key before
            ' the constraint checks it.
            Me.Columns.Add(dcChiavePadre)
            ' ChiaveCustom is the second key column and takes ordinal 2. With its limit of 3,
            ' "001" is stored, while "0001" throws ArgumentException on assignment.
            dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            ' ExtendedProperties is a hashtable-backed collection, so calling Add with "PK" a
            ' second time on the same column throws ArgumentException. Each column can carry the
            ' entry only once.
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiaveCustom)
            ' ChiaveMov is the third key column, at ordinal 3, and has the same 4-character limit
            ' as ChiavePadre.
            dcChiaveMov = New System.Data.DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            ' After this Add, the three record keys sit side by side at ordinals 1, 2 and 3. The
            ' other two key columns, Sys_ProcessId and Sys_UserNumber, are added much later at
            ' ordinals 208 and 209. Keys that differ only in letter case, such as "ab01" and
            ' "AB01", may or may not count as duplicates under the constraint. That depends on the
            ' table's CaseSensitive setting, which this method does not set.
            Me.Columns.Add(dcChiaveMov)
            ' G1_Codif allows up to 6 characters.
            dcG1_Codif = New System.Data.DataColumn("G1_Codif", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' The limit counts characters, so "ABC123" is stored and "ABC1234" is rejected.
            dcG1_Codif.MaxLength = 6
            ' G1_Codif sits at ordinal 4.
            Me.Columns.Add(dcG1_Codif)
            ' Int16 columns accept only values from -32768 to 32767. A value outside that range
            ' cannot be stored and the assignment fails.
            dcG1_CausaEsclStudi = New System.Data.DataColumn("G1_CausaEsclStudi", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' G1_CausaEsclStudi, at ordinal 5, is the first of three Int16 columns; the others are
            ' G4_RicArt145_FlagDed and G41_Art167. A value read back from one of them is a boxed
            ' Short. VB code must convert it with CType or CLng, because
            ' DirectCast(row("G1_CausaEsclStudi"), Long) throws InvalidCastException: a boxed
            ' Short is not a boxed Long.
            Me.Columns.Add(dcG1_CausaEsclStudi)
            ' Amounts are Int64 and hold no fractional part, so any rounding must be done before a
            ' value is assigned. None of these columns gets a default value, so a field never set
            ' reads as DBNull, not 0.
            dcG2_RicArt85_c1 = New System.Data.DataColumn("G2_RicArt85_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' G2_RicArt85_c1 starts the run of Int64 amounts at ordinal 6. Int64 spans
            ' -9,223,372,036,854,775,808 to 9,223,372,036,854,775,807, so range limits matter far
            ' less here than on the Int16 columns. When WriteXml writes a row, an amount left as
            ' DBNull gets no element at all, so a reader finds the element missing rather than
            ' empty or zero.
            Me.Columns.Add(dcG2_RicArt85_c1)
            dcG2_RicArt85_DedForf = New System.Data.DataColumn("G2_RicArt85_DedForf", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG2_RicArt85_DedForf)
            dcG2_RicAttSin_Forf = New System.Data.DataColumn("G2_RicAttSin_Forf", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG2_RicAttSin_Forf)
            dcG2_RicAltreAtt_Forf = New System.Data.DataColumn("G2_RicAltreAtt_Forf", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG2_RicAltreAtt_Forf)
            dcG2_RicFontiRinno_For = New System.Data.DataColumn("G2_RicFontiRinno_For", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG2_RicFontiRinno_For)
            dcG2_RicEno_Oleo = New System.Data.DataColumn("G2_RicEno_Oleo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG2_RicEno_Oleo)
            dcG2_RicArt85_c2 = New System.Data.DataColumn("G2_RicArt85_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The seven G2 columns take ordinals 6 to 12 in the order they are added.
            ' G2_RicArt85_c2 comes last at 12, six places away from G2_RicArt85_c1 at 6, even
            ' though the two share a name stem.
            Me.Columns.Add(dcG2_RicArt85_c2)
            dcG3_AltriRicavi = New System.Data.DataColumn("G3_AltriRicavi", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' G3_AltriRicavi is at ordinal 13.
            Me.Columns.Add(dcG3_AltriRicavi)
            ' G4_RicArt145_FlagDed is Int16 while the G4_RicArt145 column next to it is Int64. The
            ' two G4 columns, at ordinals 14 and 15, therefore cannot be read with the same cast.
            dcG4_RicArt145_FlagDed = New System.Data.DataColumn("G4_RicArt145_FlagDed", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG4_RicArt145_FlagDed)
            dcG4_RicArt145 = New System.Data.DataColumn("G4_RicArt145", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG4_RicArt145)
            dcG5_AdegParStudi = New System.Data.DataColumn("G5_AdegParStudi", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG5_AdegParStudi)
            dcG5_RicNoAnnotati = New System.Data.DataColumn("G5_RicNoAnnotati", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' G5_AdegParStudi and G5_RicNoAnnotati take ordinals 16 and 17.
            Me.Columns.Add(dcG5_RicNoAnnotati)
            dcG6_PlusvAut_c1 = New System.Data.DataColumn("G6_PlusvAut_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG6_PlusvAut_c1)
            dcG6_PlusvAut_c2 = New System.Data.DataColumn("G6_PlusvAut_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG6_PlusvAut_c2)
            dcG7_ContrAut = New System.Data.DataColumn("G7_ContrAut", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' G6_PlusvAut_c1 and G6_PlusvAut_c2 are at ordinals 18 and 19, and G7_ContrAut is at
            ' 20.
            Me.Columns.Add(dcG7_ContrAut)
            dcG8_RimFinaliArt92 = New System.Data.DataColumn("G8_RimFinaliArt92", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG8_RimFinaliArt92)
            dcG9_RimFinaliArt93 = New System.Data.DataColumn("G9_RimFinaliArt93", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' G8_RimFinaliArt92 and G9_RimFinaliArt93 close the opening block at ordinals 21 and
            ' 22. G38_RimFinaliArt92 and G38_RimFinaliArt93, added later at 190 and 191, are
            ' separate columns with values of their own, and no expression links either pair.
            Me.Columns.Add(dcG9_RimFinaliArt93)
            ' Each code column (String, length 2) is added directly before bridator amount column
            ' (Int64). The two-digit suffix in the name is the slot number.
            dcG10_VarAumCod01 = New System.Data.DataColumn("G10_VarAumCod01", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' The limit of 2 counts characters, so "01" and "A1" fit and "001" throws. Because the
            ' code is a string, "01" and "1" are stored and compared as different codes.
            dcG10_VarAumCod01.MaxLength = 2
            ' G10_VarAumCod01 opens the G10 block at ordinal 23.
            Me.Columns.Add(dcG10_VarAumCod01)
            dcG10_VarAumVal01 = New System.Data.DataColumn("G10_VarAumVal01", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Each code in the G10 block is followed by exactly one Int64 column. Counting pairs
            ' from k = 0, pair k therefore sits at ordinals 23 + 2k and 24 + 2k. Slot 01 is k = 0
            ' at 23 and 24, and the last code, Cod99, is k = 20 at 63 and 64.
            Me.Columns.Add(dcG10_VarAumVal01)
            dcG10_VarAumCod02 = New System.Data.DataColumn("G10_VarAumCod02", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcG10_VarAumCod02.MaxLength = 2
            Me.Columns.Add(dcG10_VarAumCod02)
            dcG10_VarAumVal02 = New System.Data.DataColumn("G10_VarAumVal02", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Slot 02 is pair k = 1, so Val02 lands at 24 + 2 = 26.
            Me.Columns.Add(dcG10_VarAumVal02)
            ' Slot 03 has no G10_VarAumVal03 column. The column added next is G10_AlloggiSociali.
            dcG10_VarAumCod03 = New System.Data.DataColumn("G10_VarAumCod03", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcG10_VarAumCod03.MaxLength = 2
            ' Cod03 is at ordinal 27 and the Int64 after it, G10_AlloggiSociali, at 28. Stepping
            ' one ordinal past a code still reaches this amount, while building the amount's name
            ' from the slot number does not.
            Me.Columns.Add(dcG10_VarAumCod03)
            dcG10_AlloggiSociali = New System.Data.DataColumn("G10_AlloggiSociali", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG10_AlloggiSociali)
            dcG10_VarAumCod04 = New System.Data.DataColumn("G10_VarAumCod04", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcG10_VarAumCod04.MaxLength = 2
            Me.Columns.Add(dcG10_VarAumCod04)
            dcG10_VarAumVal04 = New System.Data.DataColumn("G10_VarAumVal04", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Cod04 and Val04 are at ordinals 29 and 30.
            Me.Columns.Add(dcG10_VarAumVal04)
            ' There is no slot 05 or 07 among the G10 pairs. Looking up a name that was never
            ' added, such as "G10_VarAumCod05", returns Nothing from Columns, so any loop that
            ' builds names from numbers has to skip these.
            dcG10_VarAumCod06 = New System.Data.DataColumn("G10_VarAumCod06", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcG10_VarAumCod06.MaxLength = 2
            Me.Columns.Add(dcG10_VarAumCod06)
            dcG10_VarAumVal06 = New System.Data.DataColumn("G10_VarAumVal06", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Cod06 and Val06 take ordinals 31 and 32. The pair index keeps counting without gaps
            ' even where the slot numbers jump, so slot 06 is pair k = 4.
            Me.Columns.Add(dcG10_VarAumVal06)
            ' Slots 08, 09, 10, 11 and 99 also have no VarAumVal column. Each is followed by a
            ' column with bridator own name, for example G10_UtiliSoggEstero here.
            dcG10_VarAumCod08 = New System.Data.DataColumn("G10_VarAumCod08", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcG10_VarAumCod08.MaxLength = 2
            Me.Columns.Add(dcG10_VarAumCod08)
            dcG10_UtiliSoggEstero = New System.Data.DataColumn("G10_UtiliSoggEstero", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' G10_UtiliSoggEstero, at ordinal 34, is the Int64 directly after Cod08 at 33.
            Me.Columns.Add(dcG10_UtiliSoggEstero)
            dcG10_VarAumCod09 = New System.Data.DataColumn("G10_VarAumCod09", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcG10_VarAumCod09.MaxLength = 2
            Me.Columns.Add(dcG10_VarAumCod09)
            dcG10_RedditoDaTrust = New System.Data.DataColumn("G10_RedditoDaTrust", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' G10_RedditoDaTrust is at ordinal 36, directly after Cod09 at 35.
            Me.Columns.Add(dcG10_RedditoDaTrust)
            dcG10_VarAumCod10 = New System.Data.DataColumn("G10_VarAumCod10", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcG10_VarAumCod10.MaxLength = 2
            Me.Columns.Add(dcG10_VarAumCod10)
            dcG10_RecRetiImprese = New System.Data.DataColumn("G10_RecRetiImprese", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' G10_RecRetiImprese is at ordinal 38, directly after Cod10 at 37.
            Me.Columns.Add(dcG10_RecRetiImprese)
            dcG10_VarAumCod11 = New System.Data.DataColumn("G10_VarAumCod11", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcG10_VarAumCod11.MaxLength = 2
            Me.Columns.Add(dcG10_VarAumCod11)
            dcG10_PlusvResidenzaEs = New System.Data.DataColumn("G10_PlusvResidenzaEs", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' G10_PlusvResidenzaEs is at ordinal 40, directly after Cod11 at 39.
            Me.Columns.Add(dcG10_PlusvResidenzaEs)
            dcG10_VarAumCod12 = New System.Data.DataColumn("G10_VarAumCod12", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcG10_VarAumCod12.MaxLength = 2
            Me.Columns.Add(dcG10_VarAumCod12)
            dcG10_VarAumVal12 = New System.Data.DataColumn("G10_VarAumVal12", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Slot 12 is an ordinary pair again, with Cod12 and Val12 at ordinals 41 and 42.
            Me.Columns.Add(dcG10_VarAumVal12)
            dcG10_VarAumCod13 = New System.Data.DataColumn("G10_VarAumCod13", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcG10_VarAumCod13.MaxLength = 2
            Me.Columns.Add(dcG10_VarAumCod13)
            dcG10_VarAumVal13 = New System.Data.DataColumn("G10_VarAumVal13", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Cod13 and Val13 are at ordinals 43 and 44. There is no slot 14, so the next pair is
            ' slot 15.
            Me.Columns.Add(dcG10_VarAumVal13)
            dcG10_VarAumCod15 = New System.Data.DataColumn("G10_VarAumCod15", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcG10_VarAumCod15.MaxLength = 2
            Me.Columns.Add(dcG10_VarAumCod15)
            dcG10_VarAumVal15 = New System.Data.DataColumn("G10_VarAumVal15", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Cod15 and Val15 take ordinals 45 and 46 as pair k = 11, so from here on a slot
            ' number no longer equals its pair index plus one.
            Me.Columns.Add(dcG10_VarAumVal15)
            dcG10_VarAumCod16 = New System.Data.DataColumn("G10_VarAumCod16", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcG10_VarAumCod16.MaxLength = 2
            Me.Columns.Add(dcG10_VarAumCod16)
            dcG10_VarAumVal16 = New System.Data.DataColumn("G10_VarAumVal16", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Cod16 and Val16 are at ordinals 47 and 48. Slots 17, 18 and 19 do not exist, and the
            ' two filler columns come next.
            Me.Columns.Add(dcG10_VarAumVal16)
            ' Filler01 and Filler02 have the same String(2) and Int64 shape as the code and amount
            ' pairs around them. The same holds for Filler03 to Filler06 further down.
            dcFiller01 = New System.Data.DataColumn("Filler01", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFiller01.MaxLength = 2
            ' Filler01 is at ordinal 49. Its name fits no G10 pattern, so code that finds code
            ' columns by the "G10_VarAumCod" prefix skips it, while code that steps through
            ' ordinals in twos treats it as a code column.
            Me.Columns.Add(dcFiller01)
            dcFiller02 = New System.Data.DataColumn("Filler02", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Filler02, at ordinal 50, is the Int64 half of the filler pair.
            Me.Columns.Add(dcFiller02)
            ' Cod20 resumes the named pairs at ordinal 51, which is pair k = 14.
            dcG10_VarAumCod20 = New System.Data.DataColumn("G10_VarAumCod20", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcG10_VarAumCod20.MaxLength = 2
            Me.Columns.Add(dcG10_VarAumCod20)
            dcG10_VarAumVal20 = New System.Data.DataColumn("G10_VarAumVal20", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG10_VarAumVal20)
            dcG10_VarAumCod21 = New System.Data.DataColumn("G10_VarAumCod21", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcG10_VarAumCod21.MaxLength = 2
            Me.Columns.Add(dcG10_VarAumCod21)
            dcG10_VarAumVal21 = New System.Data.DataColumn("G10_VarAumVal21", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG10_VarAumVal21)
            dcG10_VarAumCod22 = New System.Data.DataColumn("G10_VarAumCod22", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcG10_VarAumCod22.MaxLength = 2
            Me.Columns.Add(dcG10_VarAumCod22)
            dcG10_VarAumVal22 = New System.Data.DataColumn("G10_VarAumVal22", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG10_VarAumVal22)
            dcG10_VarAumCod23 = New System.Data.DataColumn("G10_VarAumCod23", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcG10_VarAumCod23.MaxLength = 2
            Me.Columns.Add(dcG10_VarAumCod23)
            dcG10_VarAumVal23 = New System.Data.DataColumn("G10_VarAumVal23", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Cod23 and Val23 are at ordinals 57 and 58. There is no slot 24, so slot 25 follows.
            Me.Columns.Add(dcG10_VarAumVal23)
            dcG10_VarAumCod25 = New System.Data.DataColumn("G10_VarAumCod25", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcG10_VarAumCod25.MaxLength = 2
            Me.Columns.Add(dcG10_VarAumCod25)
            dcG10_VarAumVal25 = New System.Data.DataColumn("G10_VarAumVal25", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Cod25 and Val25 take ordinals 59 and 60.
            Me.Columns.Add(dcG10_VarAumVal25)
            dcG10_VarAumCod26 = New System.Data.DataColumn("G10_VarAumCod26", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcG10_VarAumCod26.MaxLength = 2
            Me.Columns.Add(dcG10_VarAumCod26)
            dcG10_VarAumVal26 = New System.Data.DataColumn("G10_VarAumVal26", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Cod26 and Val26 take ordinals 61 and 62.
            Me.Columns.Add(dcG10_VarAumVal26)
            dcG10_VarAumCod99 = New System.Data.DataColumn("G10_VarAumCod99", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcG10_VarAumCod99.MaxLength = 2
            ' Cod99, at ordinal 63, jumps from slot 26 straight to 99. A loop over the names
            ' G10_VarAumCod01 to G10_VarAumCod99 therefore finds 20 real code columns among 99
            ' names.
            Me.Columns.Add(dcG10_VarAumCod99)
            dcG10_AltriCompPosDivS = New System.Data.DataColumn("G10_AltriCompPosDivS", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' G10_AltriCompPosDivS, at ordinal 64, ends the G10 pairs. It is the Int64 after
            ' Cod99, not a VarAumVal column.
            Me.Columns.Add(dcG10_AltriCompPosDivS)
            ' Totals such as this one are plain columns built with no Expression, so the table
            ' never recalculates them. Whatever fills the row must keep the total in step with the
            ' amounts it sums.
            dcG10_TotAltriCompPos = New System.Data.DataColumn("G10_TotAltriCompPos", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' G10_TotAltriCompPos is at ordinal 65, right after the 42 columns of the G10 block.
            ' Changing any of those 42 leaves this stored value as it was.
            Me.Columns.Add(dcG10_TotAltriCompPos)
            dcG12_TotCompPos = New System.Data.DataColumn("G12_TotCompPos", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' G12_TotCompPos, at ordinal 66, is likewise a stored value.
            Me.Columns.Add(dcG12_TotCompPos)
            dcG13_EsistIniziaArt92 = New System.Data.DataColumn("G13_EsistIniziaArt92", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG13_EsistIniziaArt92)
            dcG13_EsistIniziaArt93 = New System.Data.DataColumn("G13_EsistIniziaArt93", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG13_EsistIniziaArt93)
            dcG13_EsistIniziaArt94 = New System.Data.DataColumn("G13_EsistIniziaArt94", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG13_EsistIniziaArt94)
            dcG13_TotEsistIniziali = New System.Data.DataColumn("G13_TotEsistIniziali", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The three G13_EsistIniziaArt columns take ordinals 67, 68 and 69, and
            ' G13_TotEsistIniziali takes 70.
            Me.Columns.Add(dcG13_TotEsistIniziali)
            dcG15_CostiMatPrime = New System.Data.DataColumn("G15_CostiMatPrime", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG15_CostiMatPrime)
            dcG16_TotSpeseLavDip = New System.Data.DataColumn("G16_TotSpeseLavDip", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG16_TotSpeseLavDip)
            dcG17_UtiliAssociati = New System.Data.DataColumn("G17_UtiliAssociati", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG17_UtiliAssociati)
            dcG18_QuoteAmmortament = New System.Data.DataColumn("G18_QuoteAmmortament", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG18_QuoteAmmortament)
            dcG19_BeniNoSupEuro516 = New System.Data.DataColumn("G19_BeniNoSupEuro516", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG19_BeniNoSupEuro516)
            dcG20_CanoniLocFinanzi = New System.Data.DataColumn("G20_CanoniLocFinanzi", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG20_CanoniLocFinanzi)
            dcG21_DedForfRicaviG2 = New System.Data.DataColumn("G21_DedForfRicaviG2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG21_DedForfRicaviG2)
            dcG21_DedForfRicaviG4 = New System.Data.DataColumn("G21_DedForfRicaviG4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG21_DedForfRicaviG4)
            dcG21_TotDedForfRicavi = New System.Data.DataColumn("G21_TotDedForfRicavi", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The columns from G15_CostiMatPrime to the three G21 columns fill ordinals 71 to 79,
            ' ending with G21_TotDedForfRicavi at 79.
            Me.Columns.Add(dcG21_TotDedForfRicavi)
            ' The G22 code slots start at 02 and skip 18, 21, 24, 25, 30 to 33 and 39. Code that
            ' walks these columns by number must allow for the gaps.
            dcG22_VarDimCod02 = New System.Data.DataColumn("G22_VarDimCod02", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcG22_VarDimCod02.MaxLength = 2
            ' G22_VarDimCod02 opens the G22 block at ordinal 80.
            Me.Columns.Add(dcG22_VarDimCod02)
            dcG22_VarDimVal02 = New System.Data.DataColumn("G22_VarDimVal02", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' As in G10, each G22 code is followed by exactly one Int64 column, so pair k, counted
            ' from 0, sits at ordinals 80 + 2k and 81 + 2k. Val02 is at 81, and Cod99 near the end
            ' is k = 39 at 158 and 159.
            Me.Columns.Add(dcG22_VarDimVal02)
            dcG22_VarDimCod03 = New System.Data.DataColumn("G22_VarDimCod03", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcG22_VarDimCod03.MaxLength = 2
            Me.Columns.Add(dcG22_VarDimCod03)
            dcG22_VarDimVal03 = New System.Data.DataColumn("G22_VarDimVal03", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG22_VarDimVal03)
            dcG22_VarDimCod04 = New System.Data.DataColumn("G22_VarDimCod04", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcG22_VarDimCod04.MaxLength = 2
            Me.Columns.Add(dcG22_VarDimCod04)
            dcG22_VarDimVal04 = New System.Data.DataColumn("G22_VarDimVal04", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG22_VarDimVal04)
            dcG22_VarDimCod05 = New System.Data.DataColumn("G22_VarDimCod05", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcG22_VarDimCod05.MaxLength = 2
            Me.Columns.Add(dcG22_VarDimCod05)
            dcG22_VarDimVal05 = New System.Data.DataColumn("G22_VarDimVal05", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG22_VarDimVal05)
            dcG22_VarDimCod06 = New System.Data.DataColumn("G22_VarDimCod06", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcG22_VarDimCod06.MaxLength = 2
            Me.Columns.Add(dcG22_VarDimCod06)
            dcG22_VarDimVal06 = New System.Data.DataColumn("G22_VarDimVal06", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG22_VarDimVal06)
            dcG22_VarDimCod07 = New System.Data.DataColumn("G22_VarDimCod07", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcG22_VarDimCod07.MaxLength = 2
            Me.Columns.Add(dcG22_VarDimCod07)
            dcG22_VarDimVal07 = New System.Data.DataColumn("G22_VarDimVal07", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Cod07 and Val07, at ordinals 90 and 91, are pair k = 5, the last ordinary pair
            ' before the first named amount.
            Me.Columns.Add(dcG22_VarDimVal07)
            ' Slots 08, 14, 15 and 23 have no VarDimVal column. The column that follows each one
            ' has bridator own name, such as G22_TotSpeRapp here.
            dcG22_VarDimCod08 = New System.Data.DataColumn("G22_VarDimCod08", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcG22_VarDimCod08.MaxLength = 2
            Me.Columns.Add(dcG22_VarDimCod08)
            dcG22_TotSpeRapp = New System.Data.DataColumn("G22_TotSpeRapp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' G22_TotSpeRapp, at ordinal 93, is the Int64 directly after Cod08 at 92. Like every
            ' column here, it is a stored value with no expression.
            Me.Columns.Add(dcG22_TotSpeRapp)
            dcG22_VarDimCod09 = New System.Data.DataColumn("G22_VarDimCod09", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcG22_VarDimCod09.MaxLength = 2
            Me.Columns.Add(dcG22_VarDimCod09)
            dcG22_VarDimVal09 = New System.Data.DataColumn("G22_VarDimVal09", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Cod09 and Val09 take ordinals 94 and 95.
            Me.Columns.Add(dcG22_VarDimVal09)
            dcG22_VarDimCod10 = New System.Data.DataColumn("G22_VarDimCod10", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcG22_VarDimCod10.MaxLength = 2
            Me.Columns.Add(dcG22_VarDimCod10)
            dcG22_VarDimVal10 = New System.Data.DataColumn("G22_VarDimVal10", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG22_VarDimVal10)
            dcG22_VarDimCod11 = New System.Data.DataColumn("G22_VarDimCod11", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcG22_VarDimCod11.MaxLength = 2
            Me.Columns.Add(dcG22_VarDimCod11)
            dcG22_VarDimVal11 = New System.Data.DataColumn("G22_VarDimVal11", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG22_VarDimVal11)
            dcG22_VarDimCod12 = New System.Data.DataColumn("G22_VarDimCod12", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcG22_VarDimCod12.MaxLength = 2
            Me.Columns.Add(dcG22_VarDimCod12)
            dcG22_VarDimVal12 = New System.Data.DataColumn("G22_VarDimVal12", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG22_VarDimVal12)
            dcG22_VarDimCod13 = New System.Data.DataColumn("G22_VarDimCod13", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcG22_VarDimCod13.MaxLength = 2
            Me.Columns.Add(dcG22_VarDimCod13)
            dcG22_VarDimVal13 = New System.Data.DataColumn("G22_VarDimVal13", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG22_VarDimVal13)
            dcG22_VarDimCod14 = New System.Data.DataColumn("G22_VarDimCod14", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcG22_VarDimCod14.MaxLength = 2
            Me.Columns.Add(dcG22_VarDimCod14)
            dcG22_IrapVirtuale10 = New System.Data.DataColumn("G22_IrapVirtuale10", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' G22_IrapVirtuale10, at ordinal 105, follows Cod14 at 104. The digits in its name are
            ' not the slot number it follows, so deriving an amount name from the code's number
            ' cannot reach it.
            Me.Columns.Add(dcG22_IrapVirtuale10)
            dcG22_VarDimCod15 = New System.Data.DataColumn("G22_VarDimCod15", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcG22_VarDimCod15.MaxLength = 2
            Me.Columns.Add(dcG22_VarDimCod15)
            dcG22_IrapDipendente = New System.Data.DataColumn("G22_IrapDipendente", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' G22_IrapDipendente, at ordinal 107, follows Cod15 at 106.
            Me.Columns.Add(dcG22_IrapDipendente)
            dcG22_VarDimCod16 = New System.Data.DataColumn("G22_VarDimCod16", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcG22_VarDimCod16.MaxLength = 2
            Me.Columns.Add(dcG22_VarDimCod16)
            dcG22_VarDimVal16 = New System.Data.DataColumn("G22_VarDimVal16", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG22_VarDimVal16)
            dcG22_VarDimCod17 = New System.Data.DataColumn("G22_VarDimCod17", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcG22_VarDimCod17.MaxLength = 2
            Me.Columns.Add(dcG22_VarDimCod17)
            dcG22_VarDimVal17 = New System.Data.DataColumn("G22_VarDimVal17", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Cod17 and Val17 are at ordinals 110 and 111. There is no slot 18, so Cod19 comes
            ' next at 112.
            Me.Columns.Add(dcG22_VarDimVal17)
            dcG22_VarDimCod19 = New System.Data.DataColumn("G22_VarDimCod19", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcG22_VarDimCod19.MaxLength = 2
            Me.Columns.Add(dcG22_VarDimCod19)
            dcG22_VarDimVal19 = New System.Data.DataColumn("G22_VarDimVal19", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG22_VarDimVal19)
            dcG22_VarDimCod20 = New System.Data.DataColumn("G22_VarDimCod20", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcG22_VarDimCod20.MaxLength = 2
            Me.Columns.Add(dcG22_VarDimCod20)
            dcG22_VarDimVal20 = New System.Data.DataColumn("G22_VarDimVal20", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Cod20 and Val20 are at ordinals 114 and 115. There is no slot 21, and Cod22 follows
            ' at 116.
            Me.Columns.Add(dcG22_VarDimVal20)
            dcG22_VarDimCod22 = New System.Data.DataColumn("G22_VarDimCod22", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcG22_VarDimCod22.MaxLength = 2
            Me.Columns.Add(dcG22_VarDimCod22)
            dcG22_VarDimVal22 = New System.Data.DataColumn("G22_VarDimVal22", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG22_VarDimVal22)
            dcG22_VarDimCod23 = New System.Data.DataColumn("G22_VarDimCod23", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcG22_VarDimCod23.MaxLength = 2
            Me.Columns.Add(dcG22_VarDimCod23)
            dcG22_ImuDed = New System.Data.DataColumn("G22_ImuDed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' G22_ImuDed, at ordinal 119, follows Cod23 at 118. Slots 24 and 25 do not exist.
            Me.Columns.Add(dcG22_ImuDed)
            dcG22_VarDimCod26 = New System.Data.DataColumn("G22_VarDimCod26", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcG22_VarDimCod26.MaxLength = 2
            Me.Columns.Add(dcG22_VarDimCod26)
            dcG22_VarDimVal26 = New System.Data.DataColumn("G22_VarDimVal26", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Cod26 and Val26 take ordinals 120 and 121.
            Me.Columns.Add(dcG22_VarDimVal26)
            dcG22_VarDimCod27 = New System.Data.DataColumn("G22_VarDimCod27", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcG22_VarDimCod27.MaxLength = 2
            Me.Columns.Add(dcG22_VarDimCod27)
            dcG22_VarDimVal27 = New System.Data.DataColumn("G22_VarDimVal27", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG22_VarDimVal27)
            dcG22_VarDimCod28 = New System.Data.DataColumn("G22_VarDimCod28", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcG22_VarDimCod28.MaxLength = 2
            Me.Columns.Add(dcG22_VarDimCod28)
            dcG22_VarDimVal28 = New System.Data.DataColumn("G22_VarDimVal28", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG22_VarDimVal28)
            dcG22_VarDimCod29 = New System.Data.DataColumn("G22_VarDimCod29", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcG22_VarDimCod29.MaxLength = 2
            Me.Columns.Add(dcG22_VarDimCod29)
            dcG22_VarDimVal29 = New System.Data.DataColumn("G22_VarDimVal29", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Cod29 and Val29, at ordinals 126 and 127, are pair k = 23, since 80 + 2 × 23 = 126.
            Me.Columns.Add(dcG22_VarDimVal29)
            ' Filler03 to Filler06 sit in the G22 sequence in the same place as the skipped slots
            ' 30 to 33.
            dcFiller03 = New System.Data.DataColumn("Filler03", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFiller03.MaxLength = 2
            ' Filler03 is a length-2 string at ordinal 128, and Filler05 matches it at 130. A
            ' search for "G22_VarDimCod" names does not see either of them.
            Me.Columns.Add(dcFiller03)
            dcFiller04 = New System.Data.DataColumn("Filler04", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcFiller04)
            dcFiller05 = New System.Data.DataColumn("Filler05", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFiller05.MaxLength = 2
            Me.Columns.Add(dcFiller05)
            dcFiller06 = New System.Data.DataColumn("Filler06", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Filler06, at ordinal 131, closes the filler pairs, and the named codes resume at
            ' 132.
            Me.Columns.Add(dcFiller06)
            dcG22_VarDimCod34 = New System.Data.DataColumn("G22_VarDimCod34", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcG22_VarDimCod34.MaxLength = 2
            ' Cod34 is at ordinal 132, which is pair k = 26.
            Me.Columns.Add(dcG22_VarDimCod34)
            dcG22_VarDimVal34 = New System.Data.DataColumn("G22_VarDimVal34", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG22_VarDimVal34)
            dcG22_VarDimCod35 = New System.Data.DataColumn("G22_VarDimCod35", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcG22_VarDimCod35.MaxLength = 2
            Me.Columns.Add(dcG22_VarDimCod35)
            dcG22_VarDimVal35 = New System.Data.DataColumn("G22_VarDimVal35", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG22_VarDimVal35)
            dcG22_VarDimCod36 = New System.Data.DataColumn("G22_VarDimCod36", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcG22_VarDimCod36.MaxLength = 2
            Me.Columns.Add(dcG22_VarDimCod36)
            dcG22_VarDimVal36 = New System.Data.DataColumn("G22_VarDimVal36", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG22_VarDimVal36)
            dcG22_VarDimCod37 = New System.Data.DataColumn("G22_VarDimCod37", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcG22_VarDimCod37.MaxLength = 2
            Me.Columns.Add(dcG22_VarDimCod37)
            dcG22_VarDimVal37 = New System.Data.DataColumn("G22_VarDimVal37", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG22_VarDimVal37)
            dcG22_VarDimCod38 = New System.Data.DataColumn("G22_VarDimCod38", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcG22_VarDimCod38.MaxLength = 2
            Me.Columns.Add(dcG22_VarDimCod38)
            dcG22_VarDimVal38 = New System.Data.DataColumn("G22_VarDimVal38", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Cod38 and Val38 are at ordinals 140 and 141. There is no slot 39, so Cod40 follows
            ' at 142.
            Me.Columns.Add(dcG22_VarDimVal38)
            dcG22_VarDimCod40 = New System.Data.DataColumn("G22_VarDimCod40", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcG22_VarDimCod40.MaxLength = 2
            Me.Columns.Add(dcG22_VarDimCod40)
            dcG22_VarDimVal40 = New System.Data.DataColumn("G22_VarDimVal40", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG22_VarDimVal40)
            dcG22_VarDimCod41 = New System.Data.DataColumn("G22_VarDimCod41", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcG22_VarDimCod41.MaxLength = 2
            Me.Columns.Add(dcG22_VarDimCod41)
            dcG22_VarDimVal41 = New System.Data.DataColumn("G22_VarDimVal41", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG22_VarDimVal41)
            dcG22_VarDimCod42 = New System.Data.DataColumn("G22_VarDimCod42", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcG22_VarDimCod42.MaxLength = 2
            Me.Columns.Add(dcG22_VarDimCod42)
            dcG22_VarDimVal42 = New System.Data.DataColumn("G22_VarDimVal42", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG22_VarDimVal42)
            dcG22_VarDimCod43 = New System.Data.DataColumn("G22_VarDimCod43", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcG22_VarDimCod43.MaxLength = 2
            Me.Columns.Add(dcG22_VarDimCod43)
            dcG22_VarDimVal43 = New System.Data.DataColumn("G22_VarDimVal43", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG22_VarDimVal43)
            dcG22_VarDimCod44 = New System.Data.DataColumn("G22_VarDimCod44", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcG22_VarDimCod44.MaxLength = 2
            Me.Columns.Add(dcG22_VarDimCod44)
            dcG22_VarDimVal44 = New System.Data.DataColumn("G22_VarDimVal44", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG22_VarDimVal44)
            dcG22_VarDimCod45 = New System.Data.DataColumn("G22_VarDimCod45", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcG22_VarDimCod45.MaxLength = 2
            Me.Columns.Add(dcG22_VarDimCod45)
            dcG22_VarDimVal45 = New System.Data.DataColumn("G22_VarDimVal45", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG22_VarDimVal45)
            dcG22_VarDimCod46 = New System.Data.DataColumn("G22_VarDimCod46", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcG22_VarDimCod46.MaxLength = 2
            Me.Columns.Add(dcG22_VarDimCod46)
            dcG22_VarDimVal46 = New System.Data.DataColumn("G22_VarDimVal46", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG22_VarDimVal46)
            dcG22_VarDimCod47 = New System.Data.DataColumn("G22_VarDimCod47", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcG22_VarDimCod47.MaxLength = 2
            Me.Columns.Add(dcG22_VarDimCod47)
            dcG22_VarDimVal47 = New System.Data.DataColumn("G22_VarDimVal47", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Cod47 and Val47 take ordinals 156 and 157.
            Me.Columns.Add(dcG22_VarDimVal47)
            dcG22_VarDimCod99 = New System.Data.DataColumn("G22_VarDimCod99", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcG22_VarDimCod99.MaxLength = 2
            ' Cod99 is at ordinal 158. No codes between 47 and 99 appear in this contiguous run,
            ' because codes 48 to 50 are added only after the Sys_ columns.
            Me.Columns.Add(dcG22_VarDimCod99)
            dcG22_VarDimVal99 = New System.Data.DataColumn("G22_VarDimVal99", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Val99, at ordinal 159, is the last column of the contiguous G22 block.
            Me.Columns.Add(dcG22_VarDimVal99)
            dcG22_TotAltriCompNeg = New System.Data.DataColumn("G22_TotAltriCompNeg", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' G22_TotAltriCompNeg is at ordinal 160 and keeps whatever is assigned to it.
            Me.Columns.Add(dcG22_TotAltriCompNeg)
            dcG23_BonusCap = New System.Data.DataColumn("G23_BonusCap", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG23_BonusCap)
            dcG23_PatentBox_c2 = New System.Data.DataColumn("G23_PatentBox_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG23_PatentBox_c2)
            dcG23_Documentazionec3 = New System.Data.DataColumn("G23_Documentazionec3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG23_Documentazionec3)
            dcG23_EsenteImpSocC3 = New System.Data.DataColumn("G23_EsenteImpSocC3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG23_EsenteImpSocC3)
            dcG23_EsenteImpSocC4 = New System.Data.DataColumn("G23_EsenteImpSocC4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG23_EsenteImpSocC4)
            dcG23_ReddDetTOT = New System.Data.DataColumn("G23_ReddDetTOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The six G23 columns fill ordinals 161 to 166, with G23_ReddDetTOT last.
            Me.Columns.Add(dcG23_ReddDetTOT)
            ' Like the G10 total, G24_TotCompNeg and the following result columns hold whatever is
            ' assigned to them, since no expression is set on any of them.
            dcG24_TotCompNeg = New System.Data.DataColumn("G24_TotCompNeg", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG24_TotCompNeg)
            dcG25_Differenza = New System.Data.DataColumn("G25_Differenza", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG25_Differenza)
            dcG26_ReddPart_c3 = New System.Data.DataColumn("G26_ReddPart_c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG26_ReddPart_c3)
            dcG26_ReddPart_TOT = New System.Data.DataColumn("G26_ReddPart_TOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG26_ReddPart_TOT)
            dcG27_PerdPart_TOT = New System.Data.DataColumn("G27_PerdPart_TOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG27_PerdPart_TOT)
            dcG28_PerditeNoComp = New System.Data.DataColumn("G28_PerditeNoComp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG28_PerditeNoComp)
            dcG28_ReddLordo_c2 = New System.Data.DataColumn("G28_ReddLordo_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' G24_TotCompNeg through G27_PerdPart_TOT occupy ordinals 167 to 171, and the two G28
            ' columns take 172 and 173.
            Me.Columns.Add(dcG28_ReddLordo_c2)
            dcG29_ErogLib_c2 = New System.Data.DataColumn("G29_ErogLib_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG29_ErogLib_c2)
            dcG30_ProvEse_c2 = New System.Data.DataColumn("G30_ProvEse_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG30_ProvEse_c2)
            dcG31_ReddPerd_EncSpPf = New System.Data.DataColumn("G31_ReddPerd_EncSpPf", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG31_ReddPerd_EncSpPf)
            dcG32_PerditeComp_c1 = New System.Data.DataColumn("G32_PerditeComp_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG32_PerditeComp_c1)
            dcG32_PerditeComp_c2 = New System.Data.DataColumn("G32_PerditeComp_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG32_PerditeComp_c2)
            dcG32_PerditeComp_c3 = New System.Data.DataColumn("G32_PerditeComp_c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The three G32_PerditeComp columns sit at ordinals 177, 178 and 179, after G29, G30
            ' and G31 at 174, 175 and 176.
            Me.Columns.Add(dcG32_PerditeComp_c3)
            dcG33_Reddito_ENC_PF = New System.Data.DataColumn("G33_Reddito_ENC_PF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' G33_Reddito_ENC_PF is at ordinal 180.
            Me.Columns.Add(dcG33_Reddito_ENC_PF)
            dcG34_AV_CreFondC1 = New System.Data.DataColumn("G34_AV_CreFondC1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG34_AV_CreFondC1)
            dcG34_AV_CreEsteroC1 = New System.Data.DataColumn("G34_AV_CreEsteroC1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG34_AV_CreEsteroC1)
            dcG34_AV_RitC1 = New System.Data.DataColumn("G34_AV_RitC1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG34_AV_RitC1)
            dcG34_AV_EccTrasC1 = New System.Data.DataColumn("G34_AV_EccTrasC1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG34_AV_EccTrasC1)
            dcG34_AV_CreAltriC1 = New System.Data.DataColumn("G34_AV_CreAltriC1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG34_AV_CreAltriC1)
            dcG34_AV_AccTrasC1 = New System.Data.DataColumn("G34_AV_AccTrasC1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG34_AV_AccTrasC1)
            dcG34_AV_ImpEstereC1 = New System.Data.DataColumn("G34_AV_ImpEstereC1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG34_AV_ImpEstereC1)
            dcG34_AV_ImpSostC1 = New System.Data.DataColumn("G34_AV_ImpSostC1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The eight G34 columns, all ending in C1, take ordinals 181 to 188, with
            ' G34_AV_ImpSostC1 last.
            Me.Columns.Add(dcG34_AV_ImpSostC1)
            ' This is a single-character string column, like FLAG. Assigning more than one
            ' character throws ArgumentException.
            dcG38_InsusRimanenze = New System.Data.DataColumn("G38_InsusRimanenze", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcG38_InsusRimanenze.MaxLength = 1
            ' G38_InsusRimanenze sits at ordinal 189.
            Me.Columns.Add(dcG38_InsusRimanenze)
            dcG38_RimFinaliArt92 = New System.Data.DataColumn("G38_RimFinaliArt92", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG38_RimFinaliArt92)
            dcG38_RimFinaliArt93 = New System.Data.DataColumn("G38_RimFinaliArt93", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG38_RimFinaliArt93)
            dcG38_RimFinaliArt94 = New System.Data.DataColumn("G38_RimFinaliArt94", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The three G38 Int64 columns take ordinals 190 to 192. Each stores its own value,
            ' independent of G8_RimFinaliArt92, G9_RimFinaliArt93 and G13_EsistIniziaArt94, whose
            ' names end the same way.
            Me.Columns.Add(dcG38_RimFinaliArt94)
            ' G41_Art167 is Int16, not Int64 like the G41 amounts that follow it.
            dcG41_Art167 = New System.Data.DataColumn("G41_Art167", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' G41_Art167 is at ordinal 193. As with the other Int16 columns, reading it with
            ' DirectCast to Long throws.
            Me.Columns.Add(dcG41_Art167)
            ' The foreign identifier allows up to 20 characters and the country code exactly 3.
            dcG41_CodIdEst = New System.Data.DataColumn("G41_CodIdEst", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcG41_CodIdEst.MaxLength = 20
            ' G41_CodIdEst is at ordinal 194, and a 21-character value is rejected.
            Me.Columns.Add(dcG41_CodIdEst)
            dcG41_CodEst = New System.Data.DataColumn("G41_CodEst", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcG41_CodEst.MaxLength = 3
            ' G41_CodEst is at ordinal 195. MaxLength sets only an upper bound, so a two-character
            ' value such as "AB" is accepted as well, and nothing in this method pads or requires
            ' a third character.
            Me.Columns.Add(dcG41_CodEst)
            ' The five periods are added from 5 down to 1. Their ordinals rise as the period
            ' number falls.
            dcG41_Periodo5 = New System.Data.DataColumn("G41_Periodo5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG41_Periodo5)
            dcG41_Periodo4 = New System.Data.DataColumn("G41_Periodo4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG41_Periodo4)
            dcG41_Periodo3 = New System.Data.DataColumn("G41_Periodo3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG41_Periodo3)
            dcG41_Periodo2 = New System.Data.DataColumn("G41_Periodo2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG41_Periodo2)
            dcG41_Periodo1 = New System.Data.DataColumn("G41_Periodo1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' G41_PeriodoN lands at ordinal 201 − N, so Periodo5 is at 196, Periodo3 at 198 and
            ' Periodo1 at 200. A loop from 1 to 5 that reads these by ordinal has to walk down
            ' from 200.
            Me.Columns.Add(dcG41_Periodo1)
            dcG41_PerdNetta = New System.Data.DataColumn("G41_PerdNetta", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG41_PerdNetta)
            dcG41_PerdNettaRic = New System.Data.DataColumn("G41_PerdNettaRic", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG41_PerdNettaRic)
            dcG41_ReddImp = New System.Data.DataColumn("G41_ReddImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG41_ReddImp)
            dcG41_PerdNettaRes = New System.Data.DataColumn("G41_PerdNettaRes", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG41_PerdNettaRes)
            dcG41_PerdNettaResTr = New System.Data.DataColumn("G41_PerdNettaResTr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' G41_PerdNetta, G41_PerdNettaRic, G41_ReddImp, G41_PerdNettaRes and
            ' G41_PerdNettaResTr follow in that order at ordinals 201 to 205.
            Me.Columns.Add(dcG41_PerdNettaResTr)
            ' The tax code column holds up to 16 characters. A longer value is rejected on
            ' assignment, not truncated.
            dcG41_CodFis = New System.Data.DataColumn("G41_CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcG41_CodFis.MaxLength = 16
            ' G41_CodFis, at ordinal 206, is the last data column before the Sys_ columns, and a
            ' 17-character value is rejected.
            Me.Columns.Add(dcG41_CodFis)
            ' Sys_Identity is not part of the unique key, and AutoIncrement does not make it
            ' unique. Only the constraint at the end of this method decides which rows count as
            ' duplicates.
            dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' AllowDBNull is False, so this column must always hold a value. AutoIncrement
            ' supplies one on NewRow, so rows added without setting it are still accepted.
            dcSys_Identity.AllowDBNull = False
            ' The counter is local to this DataTable instance and starts at 1, rising by 1 for
            ' each new row. The first three rows created here get 1, 2 and 3, whatever the
            ' database holds. A value assigned explicitly is stored as given.
            dcSys_Identity.AutoIncrement = True
            ' Numbers are not handed back: after rows 1, 2 and 3 are created and row 2 is removed,
            ' the next new row still gets 4.
            dcSys_Identity.AutoIncrementSeed = 1
            ' A step of 0 throws ArgumentException when assigned, so this value must stay
            ' non-zero.
            dcSys_Identity.AutoIncrementStep = 1
            ' Sys_Identity sits at ordinal 207. Being Int32, its counter can go no higher than
            ' 2,147,483,647.
            Me.Columns.Add(dcSys_Identity)
            ' Sys_ProcessId and Sys_UserNumber are plain nullable Int32 columns here. They only
            ' become non-null once the key constraint at the end of this method includes them.
            dcSys_ProcessId = New System.Data.DataColumn("Sys_ProcessId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Sys_ProcessId, at ordinal 208, is the fourth key column.
            Me.Columns.Add(dcSys_ProcessId)
            dcSys_UserNumber = New System.Data.DataColumn("Sys_UserNumber", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Sys_UserNumber, at ordinal 209, is the fifth and last key column. Rows.Find must
            ' receive exactly five values in key order. Passing only the three record keys throws
            ' ArgumentException, and a full key with no matching row returns Nothing.
            Me.Columns.Add(dcSys_UserNumber)
            ' These code and amount pairs come after the Sys_ columns, not with the other G22
            ' pairs. Columns take their ordinals in Add order. Inserting columns higher up shifts
            ' the ordinal of every later column, which breaks any code that reads columns by
            ' index.
            dcG22_VarDimCod48 = New System.Data.DataColumn("G22_VarDimCod48", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcG22_VarDimCod48.MaxLength = 2
            ' G22_VarDimCod48 is at ordinal 210, after the Sys_ columns rather than after Val47 at
            ' 157. The 80 + 2k rule for G22 pairs therefore does not reach pairs 48, 49 and 50.
            Me.Columns.Add(dcG22_VarDimCod48)
            dcG22_VarDimVal48 = New System.Data.DataColumn("G22_VarDimVal48", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG22_VarDimVal48)
            dcG22_VarDimCod49 = New System.Data.DataColumn("G22_VarDimCod49", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcG22_VarDimCod49.MaxLength = 2
            Me.Columns.Add(dcG22_VarDimCod49)
            dcG22_VarDimVal49 = New System.Data.DataColumn("G22_VarDimVal49", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Cod49 and Val49 take ordinals 212 and 213.
            Me.Columns.Add(dcG22_VarDimVal49)
            dcG22_VarDimCod50 = New System.Data.DataColumn("G22_VarDimCod50", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcG22_VarDimCod50.MaxLength = 2
            Me.Columns.Add(dcG22_VarDimCod50)
            dcG22_VarDimVal50 = New System.Data.DataColumn("G22_VarDimVal50", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Val50, at ordinal 215, is the last column, so Columns.Count is 216 when this method
            ' returns. A column appended after it would take ordinal 216 and leave every existing
            ' ordinal unchanged.
            Me.Columns.Add(dcG22_VarDimVal50)
            ' Passing True makes this constraint the table's PrimaryKey as well as a uniqueness
            ' rule. ADO.NET then sets AllowDBNull to False on all five columns, so a row with
            ' DBNull in ChiavePadre, ChiaveCustom, ChiaveMov, Sys_ProcessId or Sys_UserNumber is
            ' rejected when added. A second row with the same five values throws
            ' ConstraintException while constraints are enforced. Rows.Find takes the keys in this
            ' exact order. For example, Find(New Object() {"0001", "001", "0001", 12, 3}) matches
            ' the one row with those three record keys for process 12 and user 3. The constraint
            ' refers to the column fields, so it has to stay after every Columns.Add it depends
            ' on. The name Uqc760_358 must be unique among this table's constraints, or the Add
            ' throws DuplicateNameException.
            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc760_358", New System.Data.DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_ProcessId, Me.dcSys_UserNumber}, True))
        End Sub 'InitClass


    End Class 'class datatable

End Class 'ds
