' Declares the columns of the single table nested in the ds760_005 dataset and the key that
' identifies its rows. InitClass creates each column with a name, a CLR type and element mapping,
' sets a character limit on the string columns and the generation settings on Sys_Identity, and
' adds it to the table's Columns collection in a fixed sequence. Most columns are Long amounts, a
' smaller set are Short flags or short fixed-width strings, and the two Integer columns reject
' DBNull. Only after every column belongs to the table does InitClass add a unique primary-key
' constraint over ChiavePadre, ChiaveCustom and Sys_NumArc. A row can therefore join the table
' only once those three values and Sys_NumDic are set.
Partial Public Class ds760_005
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_005DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase

        ''' <summary>
        ''' Builds every column of the table in one pass, then adds the key constraint last. Columns
        ''' get their ordinals in the order they are added here, so inserting a column in the middle
        ''' shifts the ordinal of every column after it, and anything that reads rows by index
        ''' rather than by name would then pick up the wrong field. No column sets a DefaultValue or
        ''' an Expression. A new row therefore starts with DBNull in every column except
        ''' Sys_Identity, which is generated, and nothing here is computed from other columns. Every
        ''' column uses MappingType.Element, so XML written from the dataset puts each value in bridator
        ''' own child element named after the column, and XML read back is matched to columns by
        ''' that same name. Renaming a column means values saved under the old name no longer land
        ''' in it.
        ''' </summary>
        Private Sub InitClass()
            ' FLAG holds at most one character, and MaxLength is checked whenever a value is
            ' written to the row. Assigning "Y" succeeds, while assigning "YN" raises an
            ' ArgumentException. An empty string is a real stored value and is not DBNull, so
            ' IsNull on this column returns False once "" has been assigned.
            dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            ' The limit counts characters of the .NET string, not bytes in any storage format.
            ' When the dataset writes an XML schema, a string column with a MaxLength shows the
            ' limit as a maxLength restriction on its element.
            dcFLAG.MaxLength = 1
            Columns.Add(dcFLAG)
            ' DatVar and OraVar are text, so sorting and filtering through a DataView or Select
            ' compare them as strings. "900" sorts after "1000" because the first characters
            ' decide. Only values padded to the full width of six or four characters order the way
            ' their numbers would. Nothing here restricts the content to digits.
            dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Columns.Add(dcOraVar)
            ' FlagEdit is a separate one-character column. Nothing ties its value to FLAG.
            dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Columns.Add(dcFlagEdit)
            ' As the first key column, ChiavePadre is compared as a string, so "1" and "0001" are
            ' different keys. A value longer than four characters is rejected on assignment before
            ' the key check is ever reached.
            dcChiavePadre = New DataColumn("ChiavePadre", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 4
            ' The "PK" entry is only an item in the column's ExtendedProperties collection.
            ' ADO.NET does not use it to check nulls or uniqueness, and that enforcement comes
            ' solely from the constraint added at the end of InitClass. Add raises an
            ' ArgumentException if the key is already present, which cannot happen here because
            ' the column was created just above.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadre)
            ' ChiaveCustom is the second key column and is limited to three characters. Only
            ' ChiavePadre and ChiaveCustom receive the "PK" extended property. Sys_NumArc is also
            ' in the unique constraint but gets no such entry, so code that collects columns by
            ' that property finds two of the three key columns.
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveCustom)
            ' Calc_Perd is Int16, holding -32768 to 32767. Storing 40000 raises an exception
            ' instead of wrapping around. A read returns a boxed Short, so CType(row("Calc_Perd"),
            ' Integer) converts it, while DirectCast(row("Calc_Perd"), Integer) raises an
            ' InvalidCastException.
            dcCalc_Perd = New DataColumn("Calc_Perd", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalc_Perd)
            ' DataColumn converts incoming values to the column type. Assigning the Integer 7 or
            ' the string "7" to TipoIns stores the Short 7, and a value that cannot be converted
            ' raises an exception at assignment.
            dcTipoIns = New DataColumn("TipoIns", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTipoIns)
            ' Long columns are Int64, so amounts up to about 9.2 × 10^18 fit. MaxLength is left at
            ' bridator default of -1 because it only limits strings. These columns allow DBNull, and a
            ' row that was never assigned still holds DBNull, so readers must test for DBNull
            ' before converting; CLng on DBNull throws.
            dcUtiNoTass = New DataColumn("UtiNoTass", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcUtiNoTass)
            dcUtiNoTassPrec = New DataColumn("UtiNoTassPrec", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcUtiNoTassPrec)
            ' The next six columns form three pairs, SIIQ, Magg and Banche, each written as _Lim
            ' then _Piena. The pairing exists only in the names, and each column is filled and
            ' read on its own.
            dcPerdPrecSIIQ_Lim = New DataColumn("PerdPrecSIIQ_Lim", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdPrecSIIQ_Lim)
            dcPerdPrecSIIQ_Piena = New DataColumn("PerdPrecSIIQ_Piena", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdPrecSIIQ_Piena)
            dcPerdPrecMagg_Lim = New DataColumn("PerdPrecMagg_Lim", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdPrecMagg_Lim)
            dcPerdPrecMagg_Piena = New DataColumn("PerdPrecMagg_Piena", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdPrecMagg_Piena)
            dcPerdPrecBanche_Lim = New DataColumn("PerdPrecBanche_Lim", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdPrecBanche_Lim)
            dcPerdPrecBanche_Piena = New DataColumn("PerdPrecBanche_Piena", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdPrecBanche_Piena)
            ' PerdLimit_, PerdLimitB_, PerdPiena_ and PerdPienaB_ each get the same four suffixes
            ' in the same order: SIIQ, Ires, Magg, AddIres. A name built by joining one of these
            ' prefixes with one of these suffixes matches a column only while every spelling stays
            ' identical. For a name that matches nothing, Columns returns Nothing and row("name")
            ' raises an ArgumentException.
            dcPerdLimit_SIIQ = New DataColumn("PerdLimit_SIIQ", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdLimit_SIIQ)
            dcPerdLimit_Ires = New DataColumn("PerdLimit_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdLimit_Ires)
            dcPerdLimit_Magg = New DataColumn("PerdLimit_Magg", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdLimit_Magg)
            dcPerdLimit_AddIres = New DataColumn("PerdLimit_AddIres", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdLimit_AddIres)
            dcPerdLimitB_SIIQ = New DataColumn("PerdLimitB_SIIQ", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdLimitB_SIIQ)
            dcPerdLimitB_Ires = New DataColumn("PerdLimitB_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdLimitB_Ires)
            dcPerdLimitB_Magg = New DataColumn("PerdLimitB_Magg", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdLimitB_Magg)
            dcPerdLimitB_AddIres = New DataColumn("PerdLimitB_AddIres", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdLimitB_AddIres)
            dcPerdPiena_SIIQ = New DataColumn("PerdPiena_SIIQ", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdPiena_SIIQ)
            dcPerdPiena_Ires = New DataColumn("PerdPiena_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdPiena_Ires)
            dcPerdPiena_Magg = New DataColumn("PerdPiena_Magg", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdPiena_Magg)
            dcPerdPiena_AddIres = New DataColumn("PerdPiena_AddIres", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdPiena_AddIres)
            dcPerdPienaB_SIIQ = New DataColumn("PerdPienaB_SIIQ", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdPienaB_SIIQ)
            dcPerdPienaB_Ires = New DataColumn("PerdPienaB_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdPienaB_Ires)
            dcPerdPienaB_Magg = New DataColumn("PerdPienaB_Magg", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdPienaB_Magg)
            dcPerdPienaB_AddIres = New DataColumn("PerdPienaB_AddIres", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdPienaB_AddIres)
            ' S45Cessione is another one-character string, unlike the Short flag columns such as
            ' Calc_Perd. A value assigned as a number is stored in bridator string form.
            dcS45Cessione = New DataColumn("S45Cessione", GetType(String), Nothing, System.Data.MappingType.Element)
            dcS45Cessione.MaxLength = 1
            Columns.Add(dcS45Cessione)
            ' S45CodFis1 to S45CodFis5 each allow eleven characters. An eleven-character value
            ' fits and a twelve-character one raises an ArgumentException. Because the type is
            ' String, leading zeros are kept, so "00123456789" is stored exactly as given, which a
            ' numeric column could not do.
            dcS45CodFis1 = New DataColumn("S45CodFis1", GetType(String), Nothing, System.Data.MappingType.Element)
            dcS45CodFis1.MaxLength = 11
            Columns.Add(dcS45CodFis1)
            dcS45CodFis2 = New DataColumn("S45CodFis2", GetType(String), Nothing, System.Data.MappingType.Element)
            dcS45CodFis2.MaxLength = 11
            Columns.Add(dcS45CodFis2)
            dcS45CodFis3 = New DataColumn("S45CodFis3", GetType(String), Nothing, System.Data.MappingType.Element)
            dcS45CodFis3.MaxLength = 11
            Columns.Add(dcS45CodFis3)
            dcS45CodFis4 = New DataColumn("S45CodFis4", GetType(String), Nothing, System.Data.MappingType.Element)
            dcS45CodFis4.MaxLength = 11
            Columns.Add(dcS45CodFis4)
            dcS45CodFis5 = New DataColumn("S45CodFis5", GetType(String), Nothing, System.Data.MappingType.Element)
            dcS45CodFis5.MaxLength = 11
            Columns.Add(dcS45CodFis5)
            ' PerdPrec_ and PerdPrecB_ share the same three suffixes in the same order: DaTN,
            ' DaGN, DaPN. Each combination is its own Long column.
            dcPerdPrec_DaTN = New DataColumn("PerdPrec_DaTN", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdPrec_DaTN)
            dcPerdPrec_DaGN = New DataColumn("PerdPrec_DaGN", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdPrec_DaGN)
            dcPerdPrec_DaPN = New DataColumn("PerdPrec_DaPN", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdPrec_DaPN)
            dcPerdPrecB_DaTN = New DataColumn("PerdPrecB_DaTN", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdPrecB_DaTN)
            dcPerdPrecB_DaGN = New DataColumn("PerdPrecB_DaGN", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdPrecB_DaGN)
            dcPerdPrecB_DaPN = New DataColumn("PerdPrecB_DaPN", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdPrecB_DaPN)
            ' PerdCorr_ has only two columns, and the second uses DaRF where the PerdPrec blocks
            ' use DaGN. The suffix sets are therefore not interchangeable between the PerdPrec and
            ' PerdCorr prefixes.
            dcPerdCorr_DaTN = New DataColumn("PerdCorr_DaTN", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdCorr_DaTN)
            dcPerdCorr_DaRF = New DataColumn("PerdCorr_DaRF", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdCorr_DaRF)
            dcUtiNoTassFuturi = New DataColumn("UtiNoTassFuturi", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcUtiNoTassFuturi)
            dcCompNeg = New DataColumn("CompNeg", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCompNeg)
            ' Within the S113 group, S113ACE and S113CalcEcc are Short while S113EcccreIRAP and
            ' S113EccRip are Long. Copying a Long value into one of the Short columns works only
            ' up to 32767. Beyond that the assignment raises an exception.
            dcS113ACE = New DataColumn("S113ACE", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS113ACE)
            dcS113CalcEcc = New DataColumn("S113CalcEcc", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS113CalcEcc)
            dcS113EcccreIRAP = New DataColumn("S113EcccreIRAP", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS113EcccreIRAP)
            dcS113EccRip = New DataColumn("S113EccRip", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS113EccRip)
            ' The S114 group mixes the same two types. S114CalcRendTot and S114CalcEcc are Short,
            ' and the rest are Long. S114_RendTot has an underscore that S114EccRip and
            ' S114AddBanche lack, so a name built by simple concatenation must follow each
            ' spelling exactly.
            dcS114CalcRendTot = New DataColumn("S114CalcRendTot", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS114CalcRendTot)
            dcS114_RendTot = New DataColumn("S114_RendTot", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS114_RendTot)
            dcS114EccRip = New DataColumn("S114EccRip", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS114EccRip)
            dcS114CalcEcc = New DataColumn("S114CalcEcc", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS114CalcEcc)
            dcS114EcccreIRAP = New DataColumn("S114EcccreIRAP", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS114EcccreIRAP)
            dcS114AddBanche = New DataColumn("S114AddBanche", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS114AddBanche)
            ' The S184 columns are mostly Long amounts. S184TraspStrada is a one-character string,
            ' and S184TotDip and S184GG are Short, so the group cannot be read with one conversion
            ' for every member.
            dcS184DaRN = New DataColumn("S184DaRN", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS184DaRN)
            dcS184DaTN = New DataColumn("S184DaTN", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS184DaTN)
            dcS184DaGN = New DataColumn("S184DaGN", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS184DaGN)
            dcS184Diff = New DataColumn("S184Diff", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS184Diff)
            dcS184ReddEse_RF = New DataColumn("S184ReddEse_RF", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS184ReddEse_RF)
            dcS184ReddEse_RH = New DataColumn("S184ReddEse_RH", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS184ReddEse_RH)
            dcS184Fruito = New DataColumn("S184Fruito", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS184Fruito)
            dcS184TotAgev = New DataColumn("S184TotAgev", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS184TotAgev)
            dcS184Perdite = New DataColumn("S184Perdite", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS184Perdite)
            dcS184Perdite_RHOrd = New DataColumn("S184Perdite_RHOrd", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS184Perdite_RHOrd)
            ' S184TraspStrada sits among Long columns yet holds text limited to one character. A
            ' numeric value assigned here is stored as its string form, and a two-digit number
            ' raises the length error.
            dcS184TraspStrada = New DataColumn("S184TraspStrada", GetType(String), Nothing, System.Data.MappingType.Element)
            dcS184TraspStrada.MaxLength = 1
            Columns.Add(dcS184TraspStrada)
            dcS184LimDed = New DataColumn("S184LimDed", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS184LimDed)
            ' S184TotDip and S184GG accept only whole numbers from -32768 to 32767. A value such
            ' as 40000 cannot be stored in either.
            dcS184TotDip = New DataColumn("S184TotDip", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS184TotDip)
            dcS184GG = New DataColumn("S184GG", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS184GG)
            dcS184LimMaxDed = New DataColumn("S184LimMaxDed", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS184LimMaxDed)
            dcS184LimMaxDedRes = New DataColumn("S184LimMaxDedRes", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS184LimMaxDedRes)
            dcS184TotAgevAcc = New DataColumn("S184TotAgevAcc", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS184TotAgevAcc)
            ' Each of S166, S168, S168B and S173 is laid out as IIPer, then IPer, then the bare
            ' name. IIPer precedes IPer, so a loop walking the ordinals meets the second suffix
            ' before the first.
            dcS166IIPer = New DataColumn("S166IIPer", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS166IIPer)
            dcS166IPer = New DataColumn("S166IPer", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS166IPer)
            dcS166 = New DataColumn("S166", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS166)
            dcS168IIPer = New DataColumn("S168IIPer", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS168IIPer)
            dcS168IPer = New DataColumn("S168IPer", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS168IPer)
            dcS168 = New DataColumn("S168", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS168)
            dcS168BIIPer = New DataColumn("S168BIIPer", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS168BIIPer)
            dcS168BIPer = New DataColumn("S168BIPer", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS168BIPer)
            dcS168B = New DataColumn("S168B", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS168B)
            dcS173IIPer = New DataColumn("S173IIPer", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS173IIPer)
            dcS173IPer = New DataColumn("S173IPer", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS173IPer)
            dcS173 = New DataColumn("S173", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS173)
            ' NoLimitH, NoLimitF, NoLimitG and NoLimitC come in the order H, F, G, C. The PerdDaR
            ' columns that follow come in the order RF, RC, RH, RD, RG. Neither list is
            ' alphabetical, and both orders fix the ordinals and the XML element sequence.
            dcNoLimitH = New DataColumn("NoLimitH", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNoLimitH)
            dcNoLimitF = New DataColumn("NoLimitF", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNoLimitF)
            dcNoLimitG = New DataColumn("NoLimitG", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNoLimitG)
            dcNoLimitC = New DataColumn("NoLimitC", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNoLimitC)
            dcPerdDaRF = New DataColumn("PerdDaRF", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdDaRF)
            dcPerdDaRC = New DataColumn("PerdDaRC", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdDaRC)
            dcPerdDaRH = New DataColumn("PerdDaRH", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdDaRH)
            dcPerdDaRD = New DataColumn("PerdDaRD", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdDaRD)
            dcPerdDaRG = New DataColumn("PerdDaRG", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdDaRG)
            ' The three PerdZFU columns end in c6, c7 and c8 with no c1 to c5 in this table.
            dcPerdZFU_S184c6 = New DataColumn("PerdZFU_S184c6", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdZFU_S184c6)
            dcPerdZFU_S184c7 = New DataColumn("PerdZFU_S184c7", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdZFU_S184c7)
            dcPerdZFU_S184c8 = New DataColumn("PerdZFU_S184c8", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdZFU_S184c8)
            ' The numbered groups have gaps. F_ and G_ have 1, 3, 4 and 5. H_ has 1, 2, 3, 5 and
            ' 6. C_ has 1, 2, 4, 5 and 6. A loop from 1 to 6 that builds names such as "F_2" finds
            ' no column: Columns("F_2") returns Nothing, and row("F_2") raises an
            ' ArgumentException.
            dcF_1 = New DataColumn("F_1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF_1)
            dcF_3 = New DataColumn("F_3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF_3)
            dcF_4 = New DataColumn("F_4", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF_4)
            dcF_5 = New DataColumn("F_5", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF_5)
            dcG_1 = New DataColumn("G_1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcG_1)
            dcG_3 = New DataColumn("G_3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcG_3)
            dcG_4 = New DataColumn("G_4", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcG_4)
            dcG_5 = New DataColumn("G_5", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcG_5)
            ' The H_ series skips 4, so H_5 directly follows H_3 and takes the next ordinal.
            dcH_1 = New DataColumn("H_1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcH_1)
            dcH_2 = New DataColumn("H_2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcH_2)
            dcH_3 = New DataColumn("H_3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcH_3)
            dcH_5 = New DataColumn("H_5", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcH_5)
            dcH_6 = New DataColumn("H_6", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcH_6)
            dcC_1 = New DataColumn("C_1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcC_1)
            dcC_2 = New DataColumn("C_2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcC_2)
            dcC_4 = New DataColumn("C_4", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcC_4)
            dcC_5 = New DataColumn("C_5", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcC_5)
            dcC_6 = New DataColumn("C_6", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcC_6)
            ' S11Piena_, PerdIll_ and TotPerdite_ each run from 1 to 6 without gaps, unlike the F,
            ' G, H and C series above.
            dcS11Piena_1 = New DataColumn("S11Piena_1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS11Piena_1)
            dcS11Piena_2 = New DataColumn("S11Piena_2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS11Piena_2)
            dcS11Piena_3 = New DataColumn("S11Piena_3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS11Piena_3)
            dcS11Piena_4 = New DataColumn("S11Piena_4", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS11Piena_4)
            dcS11Piena_5 = New DataColumn("S11Piena_5", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS11Piena_5)
            dcS11Piena_6 = New DataColumn("S11Piena_6", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS11Piena_6)
            dcPerdIll_1 = New DataColumn("PerdIll_1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdIll_1)
            dcPerdIll_2 = New DataColumn("PerdIll_2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdIll_2)
            dcPerdIll_3 = New DataColumn("PerdIll_3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdIll_3)
            dcPerdIll_4 = New DataColumn("PerdIll_4", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdIll_4)
            dcPerdIll_5 = New DataColumn("PerdIll_5", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdIll_5)
            dcPerdIll_6 = New DataColumn("PerdIll_6", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdIll_6)
            dcTotPerdite_1 = New DataColumn("TotPerdite_1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTotPerdite_1)
            dcTotPerdite_2 = New DataColumn("TotPerdite_2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTotPerdite_2)
            dcTotPerdite_3 = New DataColumn("TotPerdite_3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTotPerdite_3)
            dcTotPerdite_4 = New DataColumn("TotPerdite_4", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTotPerdite_4)
            dcTotPerdite_5 = New DataColumn("TotPerdite_5", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTotPerdite_5)
            dcTotPerdite_6 = New DataColumn("TotPerdite_6", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTotPerdite_6)
            ' H_MaxPerd and the four ReddDaR and ReddImpDaR columns follow TotPerdite_6, so they
            ' fall outside the range mirrored by the _Ires block. Their own _Ires twins are added
            ' later, after the mirror block and several other columns.
            dcH_MaxPerd = New DataColumn("H_MaxPerd", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcH_MaxPerd)
            dcReddDaRF = New DataColumn("ReddDaRF", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcReddDaRF)
            dcReddImpDaRF = New DataColumn("ReddImpDaRF", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcReddImpDaRF)
            dcReddDaRG = New DataColumn("ReddDaRG", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcReddDaRG)
            dcReddImpDaRG = New DataColumn("ReddImpDaRG", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcReddImpDaRG)
            ' From PerdDaRF_Ires to TotPerdite_6_Ires, each column repeats the name of one column
            ' in the block from PerdDaRF to TotPerdite_6, in the same order, with _Ires appended.
            ' The two sets are independent columns, and nothing in the schema keeps a value equal
            ' to or derived from bridator counterpart.
            dcPerdDaRF_Ires = New DataColumn("PerdDaRF_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdDaRF_Ires)
            dcPerdDaRC_Ires = New DataColumn("PerdDaRC_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdDaRC_Ires)
            dcPerdDaRH_Ires = New DataColumn("PerdDaRH_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdDaRH_Ires)
            dcPerdDaRD_Ires = New DataColumn("PerdDaRD_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdDaRD_Ires)
            dcPerdDaRG_Ires = New DataColumn("PerdDaRG_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdDaRG_Ires)
            ' Because the mirror block repeats the source names exactly, the same gaps appear
            ' here. There is no F_2_Ires, H_4_Ires or C_3_Ires.
            dcF_1_Ires = New DataColumn("F_1_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF_1_Ires)
            dcF_3_Ires = New DataColumn("F_3_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF_3_Ires)
            dcF_4_Ires = New DataColumn("F_4_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF_4_Ires)
            dcF_5_Ires = New DataColumn("F_5_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF_5_Ires)
            dcG_1_Ires = New DataColumn("G_1_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcG_1_Ires)
            dcG_3_Ires = New DataColumn("G_3_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcG_3_Ires)
            dcG_4_Ires = New DataColumn("G_4_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcG_4_Ires)
            dcG_5_Ires = New DataColumn("G_5_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcG_5_Ires)
            dcH_1_Ires = New DataColumn("H_1_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcH_1_Ires)
            dcH_2_Ires = New DataColumn("H_2_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcH_2_Ires)
            dcH_3_Ires = New DataColumn("H_3_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcH_3_Ires)
            dcH_5_Ires = New DataColumn("H_5_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcH_5_Ires)
            dcH_6_Ires = New DataColumn("H_6_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcH_6_Ires)
            dcC_1_Ires = New DataColumn("C_1_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcC_1_Ires)
            dcC_2_Ires = New DataColumn("C_2_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcC_2_Ires)
            dcC_4_Ires = New DataColumn("C_4_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcC_4_Ires)
            dcC_5_Ires = New DataColumn("C_5_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcC_5_Ires)
            dcC_6_Ires = New DataColumn("C_6_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcC_6_Ires)
            dcS11Piena_1_Ires = New DataColumn("S11Piena_1_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS11Piena_1_Ires)
            dcS11Piena_2_Ires = New DataColumn("S11Piena_2_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS11Piena_2_Ires)
            dcS11Piena_3_Ires = New DataColumn("S11Piena_3_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS11Piena_3_Ires)
            dcS11Piena_4_Ires = New DataColumn("S11Piena_4_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS11Piena_4_Ires)
            dcS11Piena_5_Ires = New DataColumn("S11Piena_5_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS11Piena_5_Ires)
            dcS11Piena_6_Ires = New DataColumn("S11Piena_6_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS11Piena_6_Ires)
            dcPerdIll_1_Ires = New DataColumn("PerdIll_1_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdIll_1_Ires)
            dcPerdIll_2_Ires = New DataColumn("PerdIll_2_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdIll_2_Ires)
            dcPerdIll_3_Ires = New DataColumn("PerdIll_3_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdIll_3_Ires)
            dcPerdIll_4_Ires = New DataColumn("PerdIll_4_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdIll_4_Ires)
            dcPerdIll_5_Ires = New DataColumn("PerdIll_5_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdIll_5_Ires)
            dcPerdIll_6_Ires = New DataColumn("PerdIll_6_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdIll_6_Ires)
            dcTotPerdite_1_Ires = New DataColumn("TotPerdite_1_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTotPerdite_1_Ires)
            dcTotPerdite_2_Ires = New DataColumn("TotPerdite_2_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTotPerdite_2_Ires)
            dcTotPerdite_3_Ires = New DataColumn("TotPerdite_3_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTotPerdite_3_Ires)
            dcTotPerdite_4_Ires = New DataColumn("TotPerdite_4_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTotPerdite_4_Ires)
            dcTotPerdite_5_Ires = New DataColumn("TotPerdite_5_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTotPerdite_5_Ires)
            dcTotPerdite_6_Ires = New DataColumn("TotPerdite_6_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTotPerdite_6_Ires)
            ' PerdNoRip is another one-character string after the Long mirror block. An empty
            ' string and DBNull remain two distinct states here.
            dcPerdNoRip = New DataColumn("PerdNoRip", GetType(String), Nothing, System.Data.MappingType.Element)
            dcPerdNoRip.MaxLength = 1
            Columns.Add(dcPerdNoRip)
            dcPerdRicSocCed = New DataColumn("PerdRicSocCed", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdRicSocCed)
            ' ProspRS_Flag is Short like the other flag columns. Nothing restricts it to
            ' particular values within the Int16 range.
            dcProspRS_Flag = New DataColumn("ProspRS_Flag", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcProspRS_Flag)
            ' S2PerdNoLimMan precedes S2PerdNoLim. S10LimMan and S10Lim, and S11PienaMan and
            ' S11Piena, follow the same Man-then-plain order. As with the other pairs, the link
            ' exists only in the names and positions.
            dcS2PerdNoLimMan = New DataColumn("S2PerdNoLimMan", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS2PerdNoLimMan)
            dcS2PerdNoLim = New DataColumn("S2PerdNoLim", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS2PerdNoLim)
            ' E21, S284 and E22 are each followed immediately by their _Ires column. This
            ' interleaved layout differs from the earlier mirror block, where all _Ires columns
            ' come after all of their counterparts.
            dcE21 = New DataColumn("E21", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcE21)
            dcE21_Ires = New DataColumn("E21_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcE21_Ires)
            dcS284 = New DataColumn("S284", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS284)
            dcS284_Ires = New DataColumn("S284_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS284_Ires)
            dcE22 = New DataColumn("E22", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcE22)
            dcE22_Ires = New DataColumn("E22_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcE22_Ires)
            ' AddIresPrec contains Ires in the middle of its name, not as an _Ires suffix, and no
            ' other column in this table is its counterpart. A search for the text "Ires" anywhere
            ' in a name still matches it.
            dcAddIresPrec = New DataColumn("AddIresPrec", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcAddIresPrec)
            ' These five _Ires twins mirror H_MaxPerd, ReddDaRF, ReddImpDaRF, ReddDaRG and
            ' ReddImpDaRG in the same order as those columns.
            dcH_MaxPerd_Ires = New DataColumn("H_MaxPerd_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcH_MaxPerd_Ires)
            dcReddDaRF_Ires = New DataColumn("ReddDaRF_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcReddDaRF_Ires)
            dcReddImpDaRF_Ires = New DataColumn("ReddImpDaRF_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcReddImpDaRF_Ires)
            dcReddDaRG_Ires = New DataColumn("ReddDaRG_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcReddDaRG_Ires)
            dcReddImpDaRG_Ires = New DataColumn("ReddImpDaRG_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcReddImpDaRG_Ires)
            ' TipoPerd is a Short flag placed between the Ires twins and the S9 amounts.
            dcTipoPerd = New DataColumn("TipoPerd", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTipoPerd)
            ' S9MisuraLim and S9MisuraPiena form a Lim/Piena pair. The later S46MisLim and
            ' S46MisPiena use a shorter spelling of the same suffix pattern.
            dcS9MisuraLim = New DataColumn("S9MisuraLim", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS9MisuraLim)
            dcS9MisuraPiena = New DataColumn("S9MisuraPiena", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS9MisuraPiena)
            dcS10PresPer = New DataColumn("S10PresPer", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS10PresPer)
            dcS10LimMan = New DataColumn("S10LimMan", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS10LimMan)
            dcS10Lim = New DataColumn("S10Lim", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS10Lim)
            dcS11PresPer = New DataColumn("S11PresPer", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS11PresPer)
            dcS11PienaMan = New DataColumn("S11PienaMan", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS11PienaMan)
            ' S11Piena is a column of its own, separate from S11Piena_1 to S11Piena_6 and their
            ' _Ires twins. A prefix match on "S11Piena" with StartsWith selects the bare column,
            ' S11PienaMan, the six numbered columns and the six _Ires columns.
            dcS11Piena = New DataColumn("S11Piena", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS11Piena)
            ' The _Z columns begin here. RF_Z and RG_Z are plain amounts, and no ZTrust twin
            ' follows them.
            dcRF_Z = New DataColumn("RF_Z", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRF_Z)
            dcRG_Z = New DataColumn("RG_Z", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRG_Z)
            dcDiCuiIll_Z = New DataColumn("DiCuiIll_Z", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcDiCuiIll_Z)
            dcTotAgevAcc_Z = New DataColumn("TotAgevAcc_Z", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTotAgevAcc_Z)
            dcRH16_Z = New DataColumn("RH16_Z", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRH16_Z)
            dcTotDiff_Z = New DataColumn("TotDiff_Z", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTotDiff_Z)
            dcTotDiffTrust_Z = New DataColumn("TotDiffTrust_Z", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTotDiffTrust_Z)
            ' The ReddEs and TotAgev columns alternate: each _Z column is followed by a column
            ' ending in _ZTrust. TotDiffTrust_Z instead places Trust before _Z, so a suffix search
            ' for "_ZTrust" does not find it.
            dcReddEsRF_Z = New DataColumn("ReddEsRF_Z", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcReddEsRF_Z)
            dcReddEsRF_ZTrust = New DataColumn("ReddEsRF_ZTrust", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcReddEsRF_ZTrust)
            dcReddEsRG_Z = New DataColumn("ReddEsRG_Z", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcReddEsRG_Z)
            dcReddEsRG_ZTrust = New DataColumn("ReddEsRG_ZTrust", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcReddEsRG_ZTrust)
            dcReddEsRH_Z = New DataColumn("ReddEsRH_Z", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcReddEsRH_Z)
            dcReddEsRH_ZTrust = New DataColumn("ReddEsRH_ZTrust", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcReddEsRH_ZTrust)
            dcReddEsFruito_Z = New DataColumn("ReddEsFruito_Z", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcReddEsFruito_Z)
            dcReddEsFruito_ZTrust = New DataColumn("ReddEsFruito_ZTrust", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcReddEsFruito_ZTrust)
            dcTotAgev_Z = New DataColumn("TotAgev_Z", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTotAgev_Z)
            dcTotAgev_ZTrust = New DataColumn("TotAgev_ZTrust", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTotAgev_ZTrust)
            dcPerdRF_Z = New DataColumn("PerdRF_Z", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdRF_Z)
            dcPerdRG_Z = New DataColumn("PerdRG_Z", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdRG_Z)
            ' FlagPerdRHOrd_Z is Short and sits directly before bridator amount PerdRHOrd_Z.
            ' FlagPerdDiCuiPiena_Z and PerdDiCuiPiena_Z follow the same flag-then-amount layout.
            ' The pairing exists only by name and position.
            dcFlagPerdRHOrd_Z = New DataColumn("FlagPerdRHOrd_Z", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcFlagPerdRHOrd_Z)
            dcPerdRHOrd_Z = New DataColumn("PerdRHOrd_Z", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdRHOrd_Z)
            dcFlagPerdDiCuiPiena_Z = New DataColumn("FlagPerdDiCuiPiena_Z", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcFlagPerdDiCuiPiena_Z)
            dcPerdDiCuiPiena_Z = New DataColumn("PerdDiCuiPiena_Z", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdDiCuiPiena_Z)
            dcReddEsRC_Z = New DataColumn("ReddEsRC_Z", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcReddEsRC_Z)
            dcReddEsRD_Z = New DataColumn("ReddEsRD_Z", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcReddEsRD_Z)
            ' PerdRH_ZTrust, PerdIll_ZTrust and, further on, PerdRHSempl_ZTrust have no plain _Z
            ' partner in this table. PerdRF_ZTrust and PerdRG_ZTrust do have one, PerdRF_Z and
            ' PerdRG_Z.
            dcPerdRF_ZTrust = New DataColumn("PerdRF_ZTrust", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdRF_ZTrust)
            dcPerdRH_ZTrust = New DataColumn("PerdRH_ZTrust", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdRH_ZTrust)
            dcPerdIll_ZTrust = New DataColumn("PerdIll_ZTrust", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdIll_ZTrust)
            ' F_1DaRF, H_1DaRH and, further down, G_1DaRG and H_1DaRHSempl each extend a numbered
            ' column name with a source suffix. Each has bridator own _Ires twin placed separately.
            dcF_1DaRF = New DataColumn("F_1DaRF", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF_1DaRF)
            dcH_1DaRH = New DataColumn("H_1DaRH", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcH_1DaRH)
            dcPerdRHSempl_ZTrust = New DataColumn("PerdRHSempl_ZTrust", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdRHSempl_ZTrust)
            dcPerdRG_ZTrust = New DataColumn("PerdRG_ZTrust", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdRG_ZTrust)
            ' S113_DaPN, S166_DaPN and S184_DaPN add an underscore and the DaPN suffix to a group
            ' name. Each is a separate Long column, not part of the S113, S166 or S184 columns
            ' added earlier.
            dcS113_DaPN = New DataColumn("S113_DaPN", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS113_DaPN)
            dcS166_DaPN = New DataColumn("S166_DaPN", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS166_DaPN)
            dcS184_DaPN = New DataColumn("S184_DaPN", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS184_DaPN)
            dcF_1DaRF_Ires = New DataColumn("F_1DaRF_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcF_1DaRF_Ires)
            dcH_1DaRH_Ires = New DataColumn("H_1DaRH_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcH_1DaRH_Ires)
            ' The S25x and S26x groups have different lengths. S251, S254 and S256 go from c1 to
            ' c5, S255 from c1 to c6, S253 from c1 to c3, and S252, S261 and S262 stop at c2. A
            ' loop over a fixed c1 to c6 range finds nothing for most of the higher indices.
            dcS251c1 = New DataColumn("S251c1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS251c1)
            dcS251c2 = New DataColumn("S251c2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS251c2)
            dcS251c3 = New DataColumn("S251c3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS251c3)
            dcS251c4 = New DataColumn("S251c4", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS251c4)
            dcS251c5 = New DataColumn("S251c5", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS251c5)
            dcS252c1 = New DataColumn("S252c1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS252c1)
            dcS252c2 = New DataColumn("S252c2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS252c2)
            dcS253c1 = New DataColumn("S253c1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS253c1)
            dcS253c2 = New DataColumn("S253c2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS253c2)
            dcS253c3 = New DataColumn("S253c3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS253c3)
            dcS254c1 = New DataColumn("S254c1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS254c1)
            dcS254c2 = New DataColumn("S254c2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS254c2)
            dcS254c3 = New DataColumn("S254c3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS254c3)
            dcS254c4 = New DataColumn("S254c4", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS254c4)
            dcS254c5 = New DataColumn("S254c5", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS254c5)
            dcS255c1 = New DataColumn("S255c1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS255c1)
            dcS255c2 = New DataColumn("S255c2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS255c2)
            dcS255c3 = New DataColumn("S255c3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS255c3)
            dcS255c4 = New DataColumn("S255c4", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS255c4)
            dcS255c5 = New DataColumn("S255c5", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS255c5)
            dcS255c6 = New DataColumn("S255c6", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS255c6)
            dcS256c1 = New DataColumn("S256c1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS256c1)
            dcS256c2 = New DataColumn("S256c2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS256c2)
            dcS256c3 = New DataColumn("S256c3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS256c3)
            dcS256c4 = New DataColumn("S256c4", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS256c4)
            dcS256c5 = New DataColumn("S256c5", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS256c5)
            dcS261c1 = New DataColumn("S261c1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS261c1)
            dcS261c2 = New DataColumn("S261c2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS261c2)
            dcS262c1 = New DataColumn("S262c1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS262c1)
            dcS262c2 = New DataColumn("S262c2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS262c2)
            ' S470c3 is the only S470 column, and S493 has just Totale and Reddito.
            dcS470c3 = New DataColumn("S470c3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS470c3)
            dcS493Totale = New DataColumn("S493Totale", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS493Totale)
            dcS493Reddito = New DataColumn("S493Reddito", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS493Reddito)
            ' S291, S293 and S295 each take the order PerPrec3, PerPrec2, PerPrec, Periodo, so the
            ' ordinals fall as the suffix number falls. S291c2 is added much later and is not part
            ' of this block.
            dcS291PerPrec3 = New DataColumn("S291PerPrec3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS291PerPrec3)
            dcS291PerPrec2 = New DataColumn("S291PerPrec2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS291PerPrec2)
            dcS291PerPrec = New DataColumn("S291PerPrec", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS291PerPrec)
            dcS291Periodo = New DataColumn("S291Periodo", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS291Periodo)
            dcS293PerPrec3 = New DataColumn("S293PerPrec3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS293PerPrec3)
            dcS293PerPrec2 = New DataColumn("S293PerPrec2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS293PerPrec2)
            dcS293PerPrec = New DataColumn("S293PerPrec", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS293PerPrec)
            dcS293Periodo = New DataColumn("S293Periodo", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS293Periodo)
            dcS295PerPrec3 = New DataColumn("S295PerPrec3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS295PerPrec3)
            dcS295PerPrec2 = New DataColumn("S295PerPrec2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS295PerPrec2)
            dcS295PerPrec = New DataColumn("S295PerPrec", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS295PerPrec)
            dcS295Periodo = New DataColumn("S295Periodo", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS295Periodo)
            ' Calc_ZFU is a Short flag. It shares the Calc_ prefix with Calc_Perd but sits far
            ' from it in column order.
            dcCalc_ZFU = New DataColumn("Calc_ZFU", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalc_ZFU)
            ' The four columns that follow PerdPiena_c3 repeat PerdLimOrd_Prov, PerdLimOrd_Acc,
            ' PerdPiena_Prov and PerdPiena_c3 with an uppercase _IRES suffix. A case-sensitive
            ' EndsWith("_Ires") test skips these four.
            dcPerdLimOrd_Prov = New DataColumn("PerdLimOrd_Prov", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdLimOrd_Prov)
            dcPerdLimOrd_Acc = New DataColumn("PerdLimOrd_Acc", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdLimOrd_Acc)
            dcPerdPiena_Prov = New DataColumn("PerdPiena_Prov", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdPiena_Prov)
            dcPerdPiena_c3 = New DataColumn("PerdPiena_c3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdPiena_c3)
            dcPerdLimOrd_Prov_IRES = New DataColumn("PerdLimOrd_Prov_IRES", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdLimOrd_Prov_IRES)
            dcPerdLimOrd_Acc_IRES = New DataColumn("PerdLimOrd_Acc_IRES", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdLimOrd_Acc_IRES)
            dcPerdPiena_Prov_IRES = New DataColumn("PerdPiena_Prov_IRES", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdPiena_Prov_IRES)
            dcPerdPiena_c3_IRES = New DataColumn("PerdPiena_c3_IRES", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdPiena_c3_IRES)
            ' UtPerdite is a Short flag. PerdPrec_01 and PerdPrec_02 that follow are Long amounts
            ' whose names carry two-digit numbers.
            dcUtPerdite = New DataColumn("UtPerdite", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcUtPerdite)
            dcPerdPrec_01 = New DataColumn("PerdPrec_01", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdPrec_01)
            dcPerdPrec_02 = New DataColumn("PerdPrec_02", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdPrec_02)
            ' G_1DaRG is followed directly by its _Ires twin, and H_1DaRHSempl likewise. F_1DaRF
            ' and H_1DaRH instead have their twins placed after several other columns.
            dcG_1DaRG = New DataColumn("G_1DaRG", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcG_1DaRG)
            dcG_1DaRG_Ires = New DataColumn("G_1DaRG_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcG_1DaRG_Ires)
            dcH_1DaRHSempl = New DataColumn("H_1DaRHSempl", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcH_1DaRHSempl)
            dcH_1DaRHSempl_Ires = New DataColumn("H_1DaRHSempl_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcH_1DaRHSempl_Ires)
            ' S291c2 belongs by name to S291 but is added on its own, with no S291c1 in the table.
            dcS291c2 = New DataColumn("S291c2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS291c2)
            ' PerdPrec_V58_Flag and PerdPrec_V59_Flag are Short and each directly precedes its
            ' Long amount. This is the flag-then-amount layout used by the _Z pairs, but here the
            ' flag marker is a suffix instead of a prefix.
            dcPerdPrec_V58_Flag = New DataColumn("PerdPrec_V58_Flag", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdPrec_V58_Flag)
            dcPerdPrec_V58 = New DataColumn("PerdPrec_V58", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdPrec_V58)
            dcPerdPrec_V59_Flag = New DataColumn("PerdPrec_V59_Flag", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdPrec_V59_Flag)
            dcPerdPrec_V59 = New DataColumn("PerdPrec_V59", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdPrec_V59)
            ' PerdLimitB_Ires_Flag and PerdPienaB_Ires_Flag are Short, and their names extend the
            ' Long columns PerdLimitB_Ires and PerdPienaB_Ires added near the top. No schema rule
            ' connects a flag to its amount column.
            dcPerdLimitB_Ires_Flag = New DataColumn("PerdLimitB_Ires_Flag", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdLimitB_Ires_Flag)
            dcPerdPienaB_Ires_Flag = New DataColumn("PerdPienaB_Ires_Flag", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdPienaB_Ires_Flag)
            ' S46MisLim and S46MisPiena are the last plain amount columns before the Sys_ columns.
            dcS46MisLim = New DataColumn("S46MisLim", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS46MisLim)
            dcS46MisPiena = New DataColumn("S46MisPiena", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS46MisPiena)
            ' Sys_NumArc is the third key column, limited to three characters and compared as
            ' text. With the same ChiavePadre and ChiaveCustom, the values "1" and "001" make two
            ' different keys. Unlike the other two key columns, it carries no "PK" extended
            ' property.
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Columns.Add(dcSys_NumArc)
            ' Sys_Identity is generated per table instance. The first row added gets 1, the next
            ' 2, then 3, and so on. Deleting a row does not free bridator number. It is not part of the
            ' key, and nothing in this schema makes bridator values unique.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            ' Rows created by NewRow already receive a generated value, so this restriction does
            ' not block them. It does reject an explicit assignment of DBNull to Sys_Identity.
            dcSys_Identity.AllowDBNull = False
            ' AutoIncrement works here because the column type is Integer. Generated values are
            ' Int32 and cannot go beyond 2147483647.
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)
            ' Sys_NumDic is an Integer that rejects DBNull but has neither a default nor
            ' AutoIncrement. After NewRow it holds DBNull, and Rows.Add raises a
            ' NoNullAllowedException unless a value is assigned first. The three key columns
            ' behave the same way once the primary-key constraint below makes them non-nullable.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            Columns.Add(dcSys_NumDic)
            ' The constraint must come after the Columns.Add calls, because bridator columns have to
            ' belong to this table already. Passing True makes it the primary key. This forces
            ' ChiavePadre, ChiaveCustom and Sys_NumArc to be non-null and lets Rows.Find locate a
            ' row from three values given in that order. While constraints are enforced, adding a
            ' second row with the same three values raises a ConstraintException. For example,
            ' ("0001", "001", "001") twice is rejected, while ("0001", "001", "002") is accepted.
            ' String comparison follows the table's CaseSensitive setting, which is off unless
            ' changed, so values differing only in letter case count as duplicates. Sys_Identity
            ' and Sys_NumDic are not in the key, so different values there do not keep two rows
            ' with the same key apart. The name Uqc760_005 is how the constraint is found in
            ' Constraints, and adding a second constraint with that name to the table raises an
            ' exception.
            Constraints.Add(New UniqueConstraint("Uqc760_005", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcSys_NumArc}, True))
        End Sub

    End Class

End Class
