Partial Public Class dsAnagrafica760
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_088DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' Builds every column of the table in a fixed order, then the composite key. The order of
        ''' the Columns.Add calls fixes each column's position relative to the others. ItemArray,
        ''' LoadDataRow with an object array and any lookup by index all follow that order, so
        ''' inserting a column in the middle shifts every later position by one. A second column
        ''' with a name already present throws DuplicateNameException. Columns that never set
        ''' AllowDBNull accept DBNull. Every column is built with no expression, so none is
        ''' computed. Every column uses MappingType.Element, so WriteXml writes each one as a child
        ''' element and leaves out columns that hold DBNull.
        ''' </summary>
        Private Sub InitClass()
            ' FLAG holds one character at most. A two-character value is refused with an
            ' ArgumentException, not truncated, and the same applies to every column below with
            ' MaxLength 1. DBNull is still accepted.
            Me.dcFLAG = New System.Data.DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            ' MaxLength is set before the column joins the table and before any row exists, so no
            ' stored value can conflict with it. Lowering it later on a table that already holds
            ' longer strings throws instead of truncating.
            Me.dcFLAG.MaxLength = 1
            ' Positions given in these comments count the columns this method adds, with FLAG at
            ' 0. They equal Columns ordinals whenever the table holds no other column when this
            ' method starts. Columns.Add binds the column object to this table. Passing the same
            ' DataColumn instance to a second table's Columns.Add throws ArgumentException, so
            ' every table instance needs its own column objects, which the New calls here provide.
            ' After the call, the dcFLAG field and Columns("FLAG") return the same object.
            Me.Columns.Add(Me.dcFLAG)
            ' DatVar holds at most 6 characters, narrower than the 8 used by DatVarConv, DatVarOmn
            ' and the other change-date columns further down. An 8-character value copied from one
            ' of those is refused here with an ArgumentException.
            Me.dcDatVar = New System.Data.DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            ' MaxLength is compared with String.Length, which counts UTF-16 code units. Six Latin
            ' letters fill DatVar exactly, while one character outside the Basic Multilingual
            ' Plane uses two of the six. The empty string has length 0 and is accepted. It stays a
            ' real value, so IsNull reports False for it, unlike a cell left at DBNull.
            Me.dcDatVar.MaxLength = 6
            ' DatVar takes position 1. An unset DatVar reads back as DBNull.Value, not Nothing and
            ' not an empty string. Passing that through CStr throws InvalidCastException, so a
            ' read of this column, or of any other column built here, needs an IsNull test first
            ' whenever the row may not have been filled.
            Me.Columns.Add(Me.dcDatVar)
            ' OraVar holds at most 4 characters, against 6 for OraVarConv and bridator siblings. A
            ' 6-character value copied across fails the MaxLength check.
            Me.dcOraVar = New System.Data.DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            ' The four-character limit applies to the string exactly as given, with no trimming.
            ' "ABCD" fits. "ABC " also fits, because the trailing space counts as the fourth
            ' character. "ABCD " is five characters and is refused.
            Me.dcOraVar.MaxLength = 4
            ' OraVar takes position 2. FLAG, DatVar, OraVar and FlagEdit fill positions 0 to 3 in
            ' that order, so code that copies or compares these four by index relies on the Add
            ' calls staying in this sequence.
            Me.Columns.Add(Me.dcOraVar)
            ' FlagEdit holds one character and is separate from FLAG above. The two names differ
            ' beyond letter case, so a name lookup never confuses them.
            Me.dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Neither FlagEdit nor FLAG sets a DefaultValue, so a row fresh from NewRow holds
            ' DBNull in both until code assigns them. Code that reads either one as a String has
            ' to handle that empty state first.
            Me.dcFlagEdit.MaxLength = 1
            ' FlagEdit takes position 3, the last column before ChiavePadre, the first part of the
            ' key, at position 4.
            Me.Columns.Add(Me.dcFlagEdit)
            ' ChiavePadre is the fifth column added here, after FLAG, DatVar, OraVar and FlagEdit,
            ' and the first part of the composite key. It holds at most 4 characters. A
            ' five-character value such as "ABCDE" is refused with an ArgumentException rather
            ' than cut to fit.
            Me.dcChiavePadre = New System.Data.DataColumn("ChiavePadre", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Because ChiavePadre belongs to the primary key, its four-character cap also shapes
            ' lookups. Rows.Find converts the search values to the column type but does not apply
            ' MaxLength. A search for a five-character value therefore runs without error and
            ' returns Nothing, since no stored key can be that long.
            Me.dcChiavePadre.MaxLength = 4
            ' ADO.NET does not read ExtendedProperties. This "PK" entry neither makes the column
            ' part of a key nor forbids DBNull; the constraint at the end of this method does
            ' both. That constraint also covers Sys_NumArc, which carries no "PK" entry. Anything
            ' that gathers key columns by this marker therefore finds two columns, while the
            ' enforced key has three.
            Me.dcChiavePadre.ExtendedProperties.Add("PK", True)
            ' ChiavePadre takes position 4 and ChiaveCustom position 5, but the third key part,
            ' Sys_NumArc, is added near the very end, at position 689. An object array passed to
            ' LoadDataRow must carry the three key values at positions 4, 5 and 689, not side by
            ' side.
            Me.Columns.Add(Me.dcChiavePadre)
            ' ChiaveCustom is the second column of the unique constraint created at the end of
            ' this method. An empty string is a value here, not DBNull. A row holding ChiaveCustom
            ' = "" therefore meets the key's non-null rule, and it is a different key from a row
            ' that holds "A" with the same other two parts.
            Me.dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            ' MaxLength 3 accepts "A", "AB" and "ABC" and refuses four characters. A
            ' four-character code that fits ChiavePadre therefore cannot be copied into
            ' ChiaveCustom unchanged.
            Me.dcChiaveCustom.MaxLength = 3
            ' ChiaveCustom is the second key column and the second value for Rows.Find. At 3
            ' characters it brings the first two key parts to at most 7 characters. Bridator "PK"
            ' entry is informational only, like the one on ChiavePadre.
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            ' ChiaveCustom takes position 5. A row built with NewRow must receive a value for
            ' ChiavePadre, ChiaveCustom and Sys_NumArc before it is added, because the primary key
            ' created at the end of the method accepts no empty part. The three parts allow at
            ' most 4 + 3 + 3 = 10 characters in all.
            Me.Columns.Add(Me.dcChiaveCustom)
            ' TipoStampa holds a single character and accepts DBNull.
            Me.dcTipoStampa = New System.Data.DataColumn("TipoStampa", GetType(String), Nothing, System.Data.MappingType.Element)
            ' TipoStampa begins a stretch of mostly one-character strings that runs up to
            ' CompTrust. Each column in the stretch is checked only for length, never for which
            ' character it holds.
            Me.dcTipoStampa.MaxLength = 1
            ' TipoStampa takes position 6. Like every column in this method, it has no
            ' DefaultValue and starts each new row at DBNull.
            Me.Columns.Add(Me.dcTipoStampa)
            ' DisplaySt takes up to 18 characters. A 19-character value is refused.
            Me.dcDisplaySt = New System.Data.DataColumn("DisplaySt", GetType(String), Nothing, System.Data.MappingType.Element)
            ' At 18 characters, DisplaySt is narrower than Annotazioni (20) and each
            ' ChkLst_AltroNNDex (100). A string that fits here therefore also fits those columns,
            ' but a 19- or 20-character note copied from Annotazioni is refused.
            Me.dcDisplaySt.MaxLength = 18
            ' DisplaySt takes position 7.
            Me.Columns.Add(Me.dcDisplaySt)
            ' PronSta, CompRedditi, CompVO and ISA take positions 8 to 11. The table sets no rule
            ' between their values, so each one is set and read independently.
            Me.dcPronSta = New System.Data.DataColumn("PronSta", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcPronSta.MaxLength = 1
            Me.Columns.Add(Me.dcPronSta)
            Me.dcCompRedditi = New System.Data.DataColumn("CompRedditi", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompRedditi.MaxLength = 1
            Me.Columns.Add(Me.dcCompRedditi)
            Me.dcCompVO = New System.Data.DataColumn("CompVO", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompVO.MaxLength = 1
            Me.Columns.Add(Me.dcCompVO)
            ' Columns("ISA") returns only this column. ChkLst_ISAYes, ChkLst_ISANo and
            ' ChkLst_ISAUnNec, at positions 415 to 417, are separate columns, and an exact name
            ' lookup for "ISA" never reaches them.
            Me.dcISA = New System.Data.DataColumn("ISA", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcISA.MaxLength = 1
            ' ISA takes position 11, directly before CompTrust at position 12, the first column
            ' whose type is Short.
            Me.Columns.Add(Me.dcISA)
            ' CompTrust is the first Short column. Values are converted to Int16 on assignment, so
            ' anything outside -32768 to 32767, such as 40000, or a non-numeric string is refused.
            ' Short columns set no MaxLength; setting it on a non-string column throws.
            Me.dcCompTrust = New System.Data.DataColumn("CompTrust", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' A Short cell that has never been set holds DBNull.Value, not 0.
            ' CShort(row("CompTrust")) on such a row throws InvalidCastException. Numeric reads of
            ' this and the other Short columns therefore test IsNull first and pick a value for
            ' the empty case themselves.
            Me.Columns.Add(Me.dcCompTrust)
            ' RettPrimaPres and RettPrimaPresIRAP are separate one-character columns. The IRAP
            ' form here is appended with no underscore.
            Me.dcRettPrimaPres = New System.Data.DataColumn("RettPrimaPres", GetType(String), Nothing, System.Data.MappingType.Element)
            ' RettPrimaPres and RettPrimaPresIRAP take positions 13 and 14. A
            ' StartsWith("RettPrimaPres") scan over Columns returns both, so only an exact name
            ' selects the plain column.
            Me.dcRettPrimaPres.MaxLength = 1
            Me.Columns.Add(Me.dcRettPrimaPres)
            Me.dcRettPrimaPresIRAP = New System.Data.DataColumn("RettPrimaPresIRAP", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRettPrimaPresIRAP.MaxLength = 1
            Me.Columns.Add(Me.dcRettPrimaPresIRAP)
            ' The order here is base, IRAP, CNM. The notice sets further down put _CNM before
            ' _IRAP, so the suffixes do not follow one fixed order across the table.
            Me.dcIntErroriCont = New System.Data.DataColumn("IntErroriCont", GetType(String), Nothing, System.Data.MappingType.Element)
            ' IntErroriCont, IntErroriContIRAP and IntErroriContCNM take positions 15, 16 and 17.
            ' A prefix scan on "IntErroriCont" returns all three, so only the full name picks out
            ' one of them.
            Me.dcIntErroriCont.MaxLength = 1
            Me.Columns.Add(Me.dcIntErroriCont)
            Me.dcIntErroriContIRAP = New System.Data.DataColumn("IntErroriContIRAP", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcIntErroriContIRAP.MaxLength = 1
            Me.Columns.Add(Me.dcIntErroriContIRAP)
            ' Here the CNM suffix is joined with no underscore, while the notice columns further
            ' down write "_CNM". A name built as "IntErroriCont_CNM" therefore matches no column,
            ' and Columns() returns Nothing for it.
            Me.dcIntErroriContCNM = New System.Data.DataColumn("IntErroriContCNM", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcIntErroriContCNM.MaxLength = 1
            Me.Columns.Add(Me.dcIntErroriContCNM)
            ' BarISARH is a one-character column.
            Me.dcBarISARH = New System.Data.DataColumn("BarISARH", GetType(String), Nothing, System.Data.MappingType.Element)
            ' BarISARH takes position 18. It shares the "Bar" prefix with BarAttest and
            ' BarAttestIRAP at positions 296 and 297, so a prefix match on "Bar" returns three
            ' columns that lie far apart.
            Me.dcBarISARH.MaxLength = 1
            Me.Columns.Add(Me.dcBarISARH)
            ' NoStudiFComp and NoStudiGComp are separate one-character columns.
            Me.dcNoStudiFComp = New System.Data.DataColumn("NoStudiFComp", GetType(String), Nothing, System.Data.MappingType.Element)
            ' NoStudiFComp and NoStudiGComp, at positions 19 and 20, differ by one letter in the
            ' middle of the name, F or G, not by a suffix. A name built by substitution must
            ' replace that inner letter. AssStudiRFComp and AssStudiRGComp further down follow the
            ' same F and G pattern.
            Me.dcNoStudiFComp.MaxLength = 1
            Me.Columns.Add(Me.dcNoStudiFComp)
            Me.dcNoStudiGComp = New System.Data.DataColumn("NoStudiGComp", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcNoStudiGComp.MaxLength = 1
            Me.Columns.Add(Me.dcNoStudiGComp)
            ' TipoSocCons and TipoSocTrasp are Short. ConsolNaz and ConsolMond between them are
            ' one-character strings.
            Me.dcTipoSocCons = New System.Data.DataColumn("TipoSocCons", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' TipoSocCons at position 21 is Short, ConsolNaz and ConsolMond at 22 and 23 are
            ' strings, and TipoSocTrasp at 24 is Short again. Code that assumes neighbouring
            ' columns share a data type goes wrong inside this run.
            Me.Columns.Add(Me.dcTipoSocCons)
            Me.dcConsolNaz = New System.Data.DataColumn("ConsolNaz", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcConsolNaz.MaxLength = 1
            Me.Columns.Add(Me.dcConsolNaz)
            Me.dcConsolMond = New System.Data.DataColumn("ConsolMond", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcConsolMond.MaxLength = 1
            ' ConsolMond takes position 23, between ConsolNaz and TipoSocTrasp.
            Me.Columns.Add(Me.dcConsolMond)
            Me.dcTipoSocTrasp = New System.Data.DataColumn("TipoSocTrasp", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTipoSocTrasp)
            ' Messaggi is Short while EseguiMes right after it is a one-character string. The two
            ' take different kinds of value despite related names.
            Me.dcMessaggi = New System.Data.DataColumn("Messaggi", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' Messaggi takes position 25. A StartsWith("Messaggi") scan finds only this column,
            ' because every StatoMessaggi column begins with "Stato". A Contains("Messaggi") scan
            ' would also match every StatoMessaggi column, and all of those are Short too.
            Me.Columns.Add(Me.dcMessaggi)
            Me.dcEseguiMes = New System.Data.DataColumn("EseguiMes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcEseguiMes.MaxLength = 1
            Me.Columns.Add(Me.dcEseguiMes)
            ' GestF24 is Short and accepts DBNull like the other numeric flags.
            Me.dcGestF24 = New System.Data.DataColumn("GestF24", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' GestF24 takes position 27. "F24" also appears in NoTrasfDaF24, TrasfDaF24Avvenuto,
            ' Var_DataF24, Var_OraF24 and the ChkLst_TraDaF24, ChkLst_TraInF24, ChkLst_ConF24Sal
            ' and ChkLst_ConF24Acc groups. A Contains("F24") scan mixes this Short column with
            ' one-, six- and eight-character strings.
            Me.Columns.Add(Me.dcGestF24)
            Me.dcBlackOut = New System.Data.DataColumn("BlackOut", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcBlackOut.MaxLength = 1
            ' BlackOut takes position 28.
            Me.Columns.Add(Me.dcBlackOut)
            ' DaCalcolare and Ricalcola760 are independent one-character columns. Nothing in the
            ' table links their values.
            Me.dcDaCalcolare = New System.Data.DataColumn("DaCalcolare", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDaCalcolare.MaxLength = 1
            ' DaCalcolare takes position 29 and Ricalcola760 position 30.
            Me.Columns.Add(Me.dcDaCalcolare)
            Me.dcRicalcola760 = New System.Data.DataColumn("Ricalcola760", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRicalcola760.MaxLength = 1
            Me.Columns.Add(Me.dcRicalcola760)
            ' The four Forzatura columns are Short: base, CNM, S_Irap and E_Irap. Each accepts
            ' DBNull, and values beyond 32767 are refused.
            Me.dcForzatura = New System.Data.DataColumn("Forzatura", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' The four Forzatura columns take positions 31 to 34, and the S_Rich block starts
            ' right after them at 35. Adding a column anywhere before here moves every later
            ' position, the whole S_Rich block included.
            Me.Columns.Add(Me.dcForzatura)
            Me.dcForzaturaCNM = New System.Data.DataColumn("ForzaturaCNM", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcForzaturaCNM)
            Me.dcForzaturaS_Irap = New System.Data.DataColumn("ForzaturaS_Irap", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' The Irap forms here are written "S_Irap" and "E_Irap" after the stem, while the CNM
            ' form has no underscore. Names in this family have to be typed exactly as declared.
            ' Appending "_IRAP" to "Forzatura" finds nothing.
            Me.Columns.Add(Me.dcForzaturaS_Irap)
            Me.dcForzaturaE_Irap = New System.Data.DataColumn("ForzaturaE_Irap", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcForzaturaE_Irap)
            ' The S_Rich block runs 38 one-character columns, each accepting DBNull. Offsets taken
            ' from bridator first column stop at S_RichSocNoOp. S_RichIntCorr belongs to the same
            ' naming family but is added near the end of the table.
            Me.dcS_RichIC = New System.Data.DataColumn("S_RichIC", GetType(String), Nothing, System.Data.MappingType.Element)
            ' S_RichIC opens the S_Rich block at position 35. With 38 columns, the block ends at
            ' 35 + 38 - 1 = 72, and S_CompIC opens S_Comp at position 73.
            Me.dcS_RichIC.MaxLength = 1
            Me.Columns.Add(Me.dcS_RichIC)
            Me.dcS_RichF = New System.Data.DataColumn("S_RichF", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_RichF.MaxLength = 1
            Me.Columns.Add(Me.dcS_RichF)
            Me.dcS_RichS = New System.Data.DataColumn("S_RichS", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_RichS.MaxLength = 1
            ' S_RichS is the third column of S_Rich, at position 37, while S_CompS is the 32nd
            ' column of S_Comp, at position 104. Stepping through the two blocks with a shared
            ' index pairs S_RichS with S_CompA, the third column of S_Comp.
            Me.Columns.Add(Me.dcS_RichS)
            Me.dcS_RichA = New System.Data.DataColumn("S_RichA", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_RichA.MaxLength = 1
            Me.Columns.Add(Me.dcS_RichA)
            Me.dcS_RichB = New System.Data.DataColumn("S_RichB", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_RichB.MaxLength = 1
            Me.Columns.Add(Me.dcS_RichB)
            Me.dcS_RichH = New System.Data.DataColumn("S_RichH", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_RichH.MaxLength = 1
            Me.Columns.Add(Me.dcS_RichH)
            Me.dcS_RichL = New System.Data.DataColumn("S_RichL", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_RichL.MaxLength = 1
            Me.Columns.Add(Me.dcS_RichL)
            Me.dcS_RichT = New System.Data.DataColumn("S_RichT", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_RichT.MaxLength = 1
            Me.Columns.Add(Me.dcS_RichT)
            Me.dcS_RichTR = New System.Data.DataColumn("S_RichTR", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_RichTR.MaxLength = 1
            Me.Columns.Add(Me.dcS_RichTR)
            Me.dcS_RichI = New System.Data.DataColumn("S_RichI", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_RichI.MaxLength = 1
            Me.Columns.Add(Me.dcS_RichI)
            ' "_2" is part of the column name, so S_RichI and S_RichI_2 are two distinct columns.
            ' The same holds for the O_2 and V_2 columns in the S_ blocks.
            Me.dcS_RichI_2 = New System.Data.DataColumn("S_RichI_2", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_RichI_2.MaxLength = 1
            Me.Columns.Add(Me.dcS_RichI_2)
            Me.dcS_RichK = New System.Data.DataColumn("S_RichK", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_RichK.MaxLength = 1
            Me.Columns.Add(Me.dcS_RichK)
            Me.dcS_RichM = New System.Data.DataColumn("S_RichM", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_RichM.MaxLength = 1
            Me.Columns.Add(Me.dcS_RichM)
            Me.dcS_RichN = New System.Data.DataColumn("S_RichN", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_RichN.MaxLength = 1
            Me.Columns.Add(Me.dcS_RichN)
            Me.dcS_RichPN = New System.Data.DataColumn("S_RichPN", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_RichPN.MaxLength = 1
            Me.Columns.Add(Me.dcS_RichPN)
            Me.dcS_RichX = New System.Data.DataColumn("S_RichX", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_RichX.MaxLength = 1
            Me.Columns.Add(Me.dcS_RichX)
            Me.dcS_RichO = New System.Data.DataColumn("S_RichO", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_RichO.MaxLength = 1
            ' A prefix scan on "S_RichO" returns S_RichO, S_RichO_2 and S_RichOP, three columns
            ' with different roles in the block. Only exact names single out one of them.
            Me.Columns.Add(Me.dcS_RichO)
            Me.dcS_RichO_2 = New System.Data.DataColumn("S_RichO_2", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_RichO_2.MaxLength = 1
            Me.Columns.Add(Me.dcS_RichO_2)
            Me.dcS_RichQ = New System.Data.DataColumn("S_RichQ", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_RichQ.MaxLength = 1
            Me.Columns.Add(Me.dcS_RichQ)
            Me.dcS_RichU = New System.Data.DataColumn("S_RichU", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_RichU.MaxLength = 1
            Me.Columns.Add(Me.dcS_RichU)
            Me.dcS_RichComp = New System.Data.DataColumn("S_RichComp", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_RichComp.MaxLength = 1
            ' S_RichComp is the 21st column of S_Rich, between U and V, at position 55. S_CompComp
            ' is the 37th column of S_Comp, after Acconti, at position 109. The two blocks
            ' therefore fall out of step at this suffix as well.
            Me.Columns.Add(Me.dcS_RichComp)
            Me.dcS_RichV = New System.Data.DataColumn("S_RichV", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_RichV.MaxLength = 1
            Me.Columns.Add(Me.dcS_RichV)
            Me.dcS_RichV_2 = New System.Data.DataColumn("S_RichV_2", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_RichV_2.MaxLength = 1
            Me.Columns.Add(Me.dcS_RichV_2)
            Me.dcS_RichZ = New System.Data.DataColumn("S_RichZ", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_RichZ.MaxLength = 1
            Me.Columns.Add(Me.dcS_RichZ)
            Me.dcS_RichAC = New System.Data.DataColumn("S_RichAC", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_RichAC.MaxLength = 1
            ' A prefix scan on "S_RichA" returns S_RichA, S_RichAC and S_RichAcconti. The scan
            ' matches the ordinal string, so the case difference between "AC" and "Acconti" does
            ' not separate them.
            Me.Columns.Add(Me.dcS_RichAC)
            Me.dcS_RichFC = New System.Data.DataColumn("S_RichFC", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_RichFC.MaxLength = 1
            Me.Columns.Add(Me.dcS_RichFC)
            Me.dcS_RichTN = New System.Data.DataColumn("S_RichTN", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_RichTN.MaxLength = 1
            Me.Columns.Add(Me.dcS_RichTN)
            Me.dcS_RichGN = New System.Data.DataColumn("S_RichGN", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_RichGN.MaxLength = 1
            Me.Columns.Add(Me.dcS_RichGN)
            Me.dcS_RichGC = New System.Data.DataColumn("S_RichGC", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_RichGC.MaxLength = 1
            Me.Columns.Add(Me.dcS_RichGC)
            Me.dcS_RichRJ = New System.Data.DataColumn("S_RichRJ", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_RichRJ.MaxLength = 1
            Me.Columns.Add(Me.dcS_RichRJ)
            Me.dcS_RichCE = New System.Data.DataColumn("S_RichCE", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_RichCE.MaxLength = 1
            Me.Columns.Add(Me.dcS_RichCE)
            Me.dcS_RichNI = New System.Data.DataColumn("S_RichNI", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_RichNI.MaxLength = 1
            Me.Columns.Add(Me.dcS_RichNI)
            Me.dcS_RichOP = New System.Data.DataColumn("S_RichOP", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_RichOP.MaxLength = 1
            ' S_RichOP sits 33rd in S_Rich, near the end, while E_RichOP is the tenth column of
            ' E_Rich, between TR and H. Suffix order is not shared between the S_ and E_ blocks
            ' either.
            Me.Columns.Add(Me.dcS_RichOP)
            Me.dcS_RichVO = New System.Data.DataColumn("S_RichVO", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_RichVO.MaxLength = 1
            Me.Columns.Add(Me.dcS_RichVO)
            Me.dcS_RichDI = New System.Data.DataColumn("S_RichDI", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_RichDI.MaxLength = 1
            Me.Columns.Add(Me.dcS_RichDI)
            Me.dcS_RichAcconti = New System.Data.DataColumn("S_RichAcconti", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_RichAcconti.MaxLength = 1
            Me.Columns.Add(Me.dcS_RichAcconti)
            Me.dcS_RichDirCam = New System.Data.DataColumn("S_RichDirCam", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_RichDirCam.MaxLength = 1
            Me.Columns.Add(Me.dcS_RichDirCam)
            Me.dcS_RichSocNoOp = New System.Data.DataColumn("S_RichSocNoOp", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_RichSocNoOp.MaxLength = 1
            ' S_RichSocNoOp closes the block at position 72. The last position of any block here
            ' is its first position plus its count minus one: 35 + 38 - 1 = 72 for S_Rich.
            Me.Columns.Add(Me.dcS_RichSocNoOp)
            ' S_Comp holds 40 columns against 38 in S_Rich, and the two lists are not aligned. S
            ' sits third in S_Rich but later here, and OS and EC exist only here. S_RichIntCorr
            ' and S_CompIntCorr are declared much later, outside both blocks.
            Me.dcS_CompIC = New System.Data.DataColumn("S_CompIC", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_CompIC.MaxLength = 1
            ' S_CompIC takes position 73. With 40 columns, S_Comp covers 73 to 112, and E_RichIE
            ' follows at 113.
            Me.Columns.Add(Me.dcS_CompIC)
            Me.dcS_CompF = New System.Data.DataColumn("S_CompF", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_CompF.MaxLength = 1
            Me.Columns.Add(Me.dcS_CompF)
            Me.dcS_CompA = New System.Data.DataColumn("S_CompA", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_CompA.MaxLength = 1
            Me.Columns.Add(Me.dcS_CompA)
            Me.dcS_CompB = New System.Data.DataColumn("S_CompB", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_CompB.MaxLength = 1
            Me.Columns.Add(Me.dcS_CompB)
            Me.dcS_CompH = New System.Data.DataColumn("S_CompH", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_CompH.MaxLength = 1
            Me.Columns.Add(Me.dcS_CompH)
            Me.dcS_CompL = New System.Data.DataColumn("S_CompL", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_CompL.MaxLength = 1
            Me.Columns.Add(Me.dcS_CompL)
            Me.dcS_CompT = New System.Data.DataColumn("S_CompT", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_CompT.MaxLength = 1
            Me.Columns.Add(Me.dcS_CompT)
            Me.dcS_CompTR = New System.Data.DataColumn("S_CompTR", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_CompTR.MaxLength = 1
            Me.Columns.Add(Me.dcS_CompTR)
            Me.dcS_CompI = New System.Data.DataColumn("S_CompI", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_CompI.MaxLength = 1
            Me.Columns.Add(Me.dcS_CompI)
            Me.dcS_CompI_2 = New System.Data.DataColumn("S_CompI_2", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_CompI_2.MaxLength = 1
            Me.Columns.Add(Me.dcS_CompI_2)
            Me.dcS_CompK = New System.Data.DataColumn("S_CompK", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_CompK.MaxLength = 1
            Me.Columns.Add(Me.dcS_CompK)
            Me.dcS_CompM = New System.Data.DataColumn("S_CompM", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_CompM.MaxLength = 1
            Me.Columns.Add(Me.dcS_CompM)
            Me.dcS_CompN = New System.Data.DataColumn("S_CompN", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_CompN.MaxLength = 1
            Me.Columns.Add(Me.dcS_CompN)
            Me.dcS_CompPN = New System.Data.DataColumn("S_CompPN", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_CompPN.MaxLength = 1
            Me.Columns.Add(Me.dcS_CompPN)
            Me.dcS_CompX = New System.Data.DataColumn("S_CompX", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_CompX.MaxLength = 1
            Me.Columns.Add(Me.dcS_CompX)
            Me.dcS_CompO = New System.Data.DataColumn("S_CompO", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_CompO.MaxLength = 1
            Me.Columns.Add(Me.dcS_CompO)
            Me.dcS_CompO_2 = New System.Data.DataColumn("S_CompO_2", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_CompO_2.MaxLength = 1
            Me.Columns.Add(Me.dcS_CompO_2)
            Me.dcS_CompQ = New System.Data.DataColumn("S_CompQ", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_CompQ.MaxLength = 1
            Me.Columns.Add(Me.dcS_CompQ)
            Me.dcS_CompU = New System.Data.DataColumn("S_CompU", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_CompU.MaxLength = 1
            Me.Columns.Add(Me.dcS_CompU)
            Me.dcS_CompV = New System.Data.DataColumn("S_CompV", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_CompV.MaxLength = 1
            Me.Columns.Add(Me.dcS_CompV)
            Me.dcS_CompV_2 = New System.Data.DataColumn("S_CompV_2", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_CompV_2.MaxLength = 1
            Me.Columns.Add(Me.dcS_CompV_2)
            Me.dcS_CompZ = New System.Data.DataColumn("S_CompZ", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_CompZ.MaxLength = 1
            Me.Columns.Add(Me.dcS_CompZ)
            Me.dcS_CompAC = New System.Data.DataColumn("S_CompAC", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_CompAC.MaxLength = 1
            Me.Columns.Add(Me.dcS_CompAC)
            Me.dcS_CompFC = New System.Data.DataColumn("S_CompFC", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_CompFC.MaxLength = 1
            Me.Columns.Add(Me.dcS_CompFC)
            Me.dcS_CompTN = New System.Data.DataColumn("S_CompTN", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_CompTN.MaxLength = 1
            Me.Columns.Add(Me.dcS_CompTN)
            Me.dcS_CompGN = New System.Data.DataColumn("S_CompGN", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_CompGN.MaxLength = 1
            Me.Columns.Add(Me.dcS_CompGN)
            Me.dcS_CompGC = New System.Data.DataColumn("S_CompGC", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_CompGC.MaxLength = 1
            Me.Columns.Add(Me.dcS_CompGC)
            Me.dcS_CompRJ = New System.Data.DataColumn("S_CompRJ", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_CompRJ.MaxLength = 1
            Me.Columns.Add(Me.dcS_CompRJ)
            Me.dcS_CompCE = New System.Data.DataColumn("S_CompCE", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_CompCE.MaxLength = 1
            Me.Columns.Add(Me.dcS_CompCE)
            Me.dcS_CompNI = New System.Data.DataColumn("S_CompNI", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_CompNI.MaxLength = 1
            Me.Columns.Add(Me.dcS_CompNI)
            Me.dcS_CompOS = New System.Data.DataColumn("S_CompOS", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_CompOS.MaxLength = 1
            ' S_CompOS takes position 103 and S_CompS position 104. S_RichS is at 37, so the two S
            ' columns lie 67 positions apart, while the two IC columns lie 38 apart.
            Me.Columns.Add(Me.dcS_CompOS)
            Me.dcS_CompS = New System.Data.DataColumn("S_CompS", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_CompS.MaxLength = 1
            Me.Columns.Add(Me.dcS_CompS)
            Me.dcS_CompOP = New System.Data.DataColumn("S_CompOP", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_CompOP.MaxLength = 1
            Me.Columns.Add(Me.dcS_CompOP)
            Me.dcS_CompVO = New System.Data.DataColumn("S_CompVO", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_CompVO.MaxLength = 1
            Me.Columns.Add(Me.dcS_CompVO)
            Me.dcS_CompDI = New System.Data.DataColumn("S_CompDI", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_CompDI.MaxLength = 1
            Me.Columns.Add(Me.dcS_CompDI)
            Me.dcS_CompAcconti = New System.Data.DataColumn("S_CompAcconti", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_CompAcconti.MaxLength = 1
            Me.Columns.Add(Me.dcS_CompAcconti)
            Me.dcS_CompComp = New System.Data.DataColumn("S_CompComp", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_CompComp.MaxLength = 1
            ' S_CompComp takes position 109, between Acconti and EC. A Contains("Comp") scan
            ' returns every column of this block, and every E_Comp column as well, because the
            ' stem itself contains "Comp". Only the exact name finds this single column.
            Me.Columns.Add(Me.dcS_CompComp)
            Me.dcS_CompEC = New System.Data.DataColumn("S_CompEC", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_CompEC.MaxLength = 1
            ' S_CompEC and E_CompEC are the only EC columns. Neither Rich block has one, and
            ' neither has an "_F" partner.
            Me.Columns.Add(Me.dcS_CompEC)
            Me.dcS_CompDirCam = New System.Data.DataColumn("S_CompDirCam", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_CompDirCam.MaxLength = 1
            Me.Columns.Add(Me.dcS_CompDirCam)
            Me.dcS_CompSocNoOp = New System.Data.DataColumn("S_CompSocNoOp", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_CompSocNoOp.MaxLength = 1
            ' S_CompSocNoOp closes S_Comp at position 112.
            Me.Columns.Add(Me.dcS_CompSocNoOp)
            ' The E_Rich block has 34 one-character columns. E_RichIntCorr is declared separately
            ' near the end of the table.
            Me.dcE_RichIE = New System.Data.DataColumn("E_RichIE", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_RichIE.MaxLength = 1
            ' E_RichIE opens E_Rich at position 113. With 34 columns, the block covers 113 to 146.
            Me.Columns.Add(Me.dcE_RichIE)
            Me.dcE_RichA = New System.Data.DataColumn("E_RichA", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_RichA.MaxLength = 1
            Me.Columns.Add(Me.dcE_RichA)
            Me.dcE_RichB = New System.Data.DataColumn("E_RichB", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_RichB.MaxLength = 1
            Me.Columns.Add(Me.dcE_RichB)
            Me.dcE_RichC = New System.Data.DataColumn("E_RichC", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_RichC.MaxLength = 1
            ' E_RichC, E_RichD, E_RichE and E_RichG have no S_Rich or S_Comp counterpart. A suffix
            ' list shared between the S_ and E_ blocks finds nothing for these names under the S_
            ' prefixes.
            Me.Columns.Add(Me.dcE_RichC)
            Me.dcE_RichD = New System.Data.DataColumn("E_RichD", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_RichD.MaxLength = 1
            Me.Columns.Add(Me.dcE_RichD)
            Me.dcE_RichE = New System.Data.DataColumn("E_RichE", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_RichE.MaxLength = 1
            Me.Columns.Add(Me.dcE_RichE)
            Me.dcE_RichF = New System.Data.DataColumn("E_RichF", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_RichF.MaxLength = 1
            Me.Columns.Add(Me.dcE_RichF)
            Me.dcE_RichG = New System.Data.DataColumn("E_RichG", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_RichG.MaxLength = 1
            Me.Columns.Add(Me.dcE_RichG)
            Me.dcE_RichTR = New System.Data.DataColumn("E_RichTR", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_RichTR.MaxLength = 1
            Me.Columns.Add(Me.dcE_RichTR)
            Me.dcE_RichOP = New System.Data.DataColumn("E_RichOP", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_RichOP.MaxLength = 1
            ' E_RichOP is the tenth column of E_Rich, at position 122. This block places OP
            ' between TR and H, so suffix order learned from the S_ blocks does not carry over.
            Me.Columns.Add(Me.dcE_RichOP)
            Me.dcE_RichH = New System.Data.DataColumn("E_RichH", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_RichH.MaxLength = 1
            Me.Columns.Add(Me.dcE_RichH)
            Me.dcE_RichI = New System.Data.DataColumn("E_RichI", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_RichI.MaxLength = 1
            Me.Columns.Add(Me.dcE_RichI)
            Me.dcE_RichK = New System.Data.DataColumn("E_RichK", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_RichK.MaxLength = 1
            Me.Columns.Add(Me.dcE_RichK)
            Me.dcE_RichL = New System.Data.DataColumn("E_RichL", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_RichL.MaxLength = 1
            Me.Columns.Add(Me.dcE_RichL)
            Me.dcE_RichM = New System.Data.DataColumn("E_RichM", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_RichM.MaxLength = 1
            Me.Columns.Add(Me.dcE_RichM)
            Me.dcE_RichN = New System.Data.DataColumn("E_RichN", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_RichN.MaxLength = 1
            Me.Columns.Add(Me.dcE_RichN)
            Me.dcE_RichPN = New System.Data.DataColumn("E_RichPN", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_RichPN.MaxLength = 1
            Me.Columns.Add(Me.dcE_RichPN)
            Me.dcE_RichX = New System.Data.DataColumn("E_RichX", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_RichX.MaxLength = 1
            Me.Columns.Add(Me.dcE_RichX)
            Me.dcE_RichO = New System.Data.DataColumn("E_RichO", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_RichO.MaxLength = 1
            Me.Columns.Add(Me.dcE_RichO)
            Me.dcE_RichQ = New System.Data.DataColumn("E_RichQ", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_RichQ.MaxLength = 1
            Me.Columns.Add(Me.dcE_RichQ)
            Me.dcE_RichZ = New System.Data.DataColumn("E_RichZ", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_RichZ.MaxLength = 1
            Me.Columns.Add(Me.dcE_RichZ)
            Me.dcE_RichProOneri = New System.Data.DataColumn("E_RichProOneri", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_RichProOneri.MaxLength = 1
            ' E_RichProOneri and E_CompProOneri are the only ProOneri columns. The E_Comp..._F
            ' block has no E_CompProOneri_F, so a loop that appends "_F" to every E_Comp name
            ' finds nothing for this one.
            Me.Columns.Add(Me.dcE_RichProOneri)
            Me.dcE_RichT = New System.Data.DataColumn("E_RichT", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_RichT.MaxLength = 1
            Me.Columns.Add(Me.dcE_RichT)
            Me.dcE_RichU = New System.Data.DataColumn("E_RichU", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_RichU.MaxLength = 1
            Me.Columns.Add(Me.dcE_RichU)
            Me.dcE_RichW = New System.Data.DataColumn("E_RichW", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_RichW.MaxLength = 1
            ' E_RichW and E_CompW exist only in the E_ blocks. Neither has an "_F" partner.
            Me.Columns.Add(Me.dcE_RichW)
            Me.dcE_RichAC = New System.Data.DataColumn("E_RichAC", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_RichAC.MaxLength = 1
            Me.Columns.Add(Me.dcE_RichAC)
            Me.dcE_RichFC = New System.Data.DataColumn("E_RichFC", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_RichFC.MaxLength = 1
            Me.Columns.Add(Me.dcE_RichFC)
            Me.dcE_RichCE = New System.Data.DataColumn("E_RichCE", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_RichCE.MaxLength = 1
            Me.Columns.Add(Me.dcE_RichCE)
            Me.dcE_RichComp = New System.Data.DataColumn("E_RichComp", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_RichComp.MaxLength = 1
            Me.Columns.Add(Me.dcE_RichComp)
            Me.dcE_RichVO = New System.Data.DataColumn("E_RichVO", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_RichVO.MaxLength = 1
            Me.Columns.Add(Me.dcE_RichVO)
            Me.dcE_RichDI = New System.Data.DataColumn("E_RichDI", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_RichDI.MaxLength = 1
            Me.Columns.Add(Me.dcE_RichDI)
            Me.dcE_RichAcconti = New System.Data.DataColumn("E_RichAcconti", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_RichAcconti.MaxLength = 1
            Me.Columns.Add(Me.dcE_RichAcconti)
            Me.dcE_RichDirCam = New System.Data.DataColumn("E_RichDirCam", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_RichDirCam.MaxLength = 1
            Me.Columns.Add(Me.dcE_RichDirCam)
            Me.dcE_RichSocNoOp = New System.Data.DataColumn("E_RichSocNoOp", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_RichSocNoOp.MaxLength = 1
            ' E_RichSocNoOp closes E_Rich at position 146.
            Me.Columns.Add(Me.dcE_RichSocNoOp)
            ' E_Comp lines up with E_Rich for bridator first 29 columns, IE through Comp. From
            ' there E_Comp inserts S and IKFunz and later EC, so the two blocks have 37 and 34
            ' columns. Pairing by a fixed offset of 34 holds only for those first 29.
            Me.dcE_CompIE = New System.Data.DataColumn("E_CompIE", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_CompIE.MaxLength = 1
            ' E_CompIE opens E_Comp at position 147. With 37 columns, E_Comp covers 147 to 183.
            ' For the shared first 29, each E_Comp column sits 34 positions after its E_Rich
            ' partner, so E_RichComp at 141 pairs with E_CompComp at 175.
            Me.Columns.Add(Me.dcE_CompIE)
            Me.dcE_CompA = New System.Data.DataColumn("E_CompA", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_CompA.MaxLength = 1
            Me.Columns.Add(Me.dcE_CompA)
            Me.dcE_CompB = New System.Data.DataColumn("E_CompB", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_CompB.MaxLength = 1
            Me.Columns.Add(Me.dcE_CompB)
            Me.dcE_CompC = New System.Data.DataColumn("E_CompC", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_CompC.MaxLength = 1
            Me.Columns.Add(Me.dcE_CompC)
            Me.dcE_CompD = New System.Data.DataColumn("E_CompD", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_CompD.MaxLength = 1
            Me.Columns.Add(Me.dcE_CompD)
            Me.dcE_CompE = New System.Data.DataColumn("E_CompE", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_CompE.MaxLength = 1
            Me.Columns.Add(Me.dcE_CompE)
            Me.dcE_CompF = New System.Data.DataColumn("E_CompF", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_CompF.MaxLength = 1
            Me.Columns.Add(Me.dcE_CompF)
            Me.dcE_CompG = New System.Data.DataColumn("E_CompG", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_CompG.MaxLength = 1
            Me.Columns.Add(Me.dcE_CompG)
            Me.dcE_CompTR = New System.Data.DataColumn("E_CompTR", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_CompTR.MaxLength = 1
            Me.Columns.Add(Me.dcE_CompTR)
            Me.dcE_CompOP = New System.Data.DataColumn("E_CompOP", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_CompOP.MaxLength = 1
            Me.Columns.Add(Me.dcE_CompOP)
            Me.dcE_CompH = New System.Data.DataColumn("E_CompH", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_CompH.MaxLength = 1
            Me.Columns.Add(Me.dcE_CompH)
            Me.dcE_CompI = New System.Data.DataColumn("E_CompI", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_CompI.MaxLength = 1
            Me.Columns.Add(Me.dcE_CompI)
            Me.dcE_CompK = New System.Data.DataColumn("E_CompK", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_CompK.MaxLength = 1
            Me.Columns.Add(Me.dcE_CompK)
            Me.dcE_CompL = New System.Data.DataColumn("E_CompL", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_CompL.MaxLength = 1
            Me.Columns.Add(Me.dcE_CompL)
            Me.dcE_CompM = New System.Data.DataColumn("E_CompM", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_CompM.MaxLength = 1
            Me.Columns.Add(Me.dcE_CompM)
            Me.dcE_CompN = New System.Data.DataColumn("E_CompN", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_CompN.MaxLength = 1
            Me.Columns.Add(Me.dcE_CompN)
            Me.dcE_CompPN = New System.Data.DataColumn("E_CompPN", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_CompPN.MaxLength = 1
            Me.Columns.Add(Me.dcE_CompPN)
            Me.dcE_CompX = New System.Data.DataColumn("E_CompX", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_CompX.MaxLength = 1
            Me.Columns.Add(Me.dcE_CompX)
            Me.dcE_CompO = New System.Data.DataColumn("E_CompO", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_CompO.MaxLength = 1
            Me.Columns.Add(Me.dcE_CompO)
            Me.dcE_CompQ = New System.Data.DataColumn("E_CompQ", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_CompQ.MaxLength = 1
            Me.Columns.Add(Me.dcE_CompQ)
            Me.dcE_CompZ = New System.Data.DataColumn("E_CompZ", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_CompZ.MaxLength = 1
            Me.Columns.Add(Me.dcE_CompZ)
            Me.dcE_CompProOneri = New System.Data.DataColumn("E_CompProOneri", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_CompProOneri.MaxLength = 1
            Me.Columns.Add(Me.dcE_CompProOneri)
            Me.dcE_CompT = New System.Data.DataColumn("E_CompT", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_CompT.MaxLength = 1
            Me.Columns.Add(Me.dcE_CompT)
            Me.dcE_CompU = New System.Data.DataColumn("E_CompU", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_CompU.MaxLength = 1
            Me.Columns.Add(Me.dcE_CompU)
            Me.dcE_CompW = New System.Data.DataColumn("E_CompW", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_CompW.MaxLength = 1
            Me.Columns.Add(Me.dcE_CompW)
            Me.dcE_CompAC = New System.Data.DataColumn("E_CompAC", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_CompAC.MaxLength = 1
            Me.Columns.Add(Me.dcE_CompAC)
            Me.dcE_CompFC = New System.Data.DataColumn("E_CompFC", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_CompFC.MaxLength = 1
            Me.Columns.Add(Me.dcE_CompFC)
            Me.dcE_CompCE = New System.Data.DataColumn("E_CompCE", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_CompCE.MaxLength = 1
            Me.Columns.Add(Me.dcE_CompCE)
            Me.dcE_CompComp = New System.Data.DataColumn("E_CompComp", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_CompComp.MaxLength = 1
            Me.Columns.Add(Me.dcE_CompComp)
            Me.dcE_CompS = New System.Data.DataColumn("E_CompS", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_CompS.MaxLength = 1
            ' E_CompS has no E_Rich counterpart. Its insertion at position 176, together with
            ' IKFunz at 177, pushes the remaining E_Comp columns out of step with E_Rich.
            Me.Columns.Add(Me.dcE_CompS)
            ' E_CompIKFunz is written without an underscore between IK and Funz. Bridator flag
            ' column further down is E_CompIK_Funz_F. Appending "_F" to this name gives
            ' "E_CompIKFunz_F", which does not exist, and Columns("E_CompIKFunz_F") returns
            ' Nothing.
            Me.dcE_CompIKFunz = New System.Data.DataColumn("E_CompIKFunz", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_CompIKFunz.MaxLength = 1
            Me.Columns.Add(Me.dcE_CompIKFunz)
            Me.dcE_CompVO = New System.Data.DataColumn("E_CompVO", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_CompVO.MaxLength = 1
            ' E_CompVO takes position 178, while E_RichVO is at 142, so here the gap is 36, not
            ' 34. E_CompDirCam at 182 and E_RichDirCam at 145 are 37 apart, because EC is also
            ' inserted before DirCam.
            Me.Columns.Add(Me.dcE_CompVO)
            Me.dcE_CompDI = New System.Data.DataColumn("E_CompDI", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_CompDI.MaxLength = 1
            Me.Columns.Add(Me.dcE_CompDI)
            Me.dcE_CompAcconti = New System.Data.DataColumn("E_CompAcconti", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_CompAcconti.MaxLength = 1
            Me.Columns.Add(Me.dcE_CompAcconti)
            Me.dcE_CompEC = New System.Data.DataColumn("E_CompEC", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_CompEC.MaxLength = 1
            ' E_CompEC takes position 181. It belongs only to E_Comp and has no "_F" partner.
            Me.Columns.Add(Me.dcE_CompEC)
            Me.dcE_CompDirCam = New System.Data.DataColumn("E_CompDirCam", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_CompDirCam.MaxLength = 1
            Me.Columns.Add(Me.dcE_CompDirCam)
            Me.dcE_CompSocNoOp = New System.Data.DataColumn("E_CompSocNoOp", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_CompSocNoOp.MaxLength = 1
            ' E_CompSocNoOp closes E_Comp at position 183.
            Me.Columns.Add(Me.dcE_CompSocNoOp)
            ' This M_Rich block has 14 one-character columns. It is mirrored one for one by the
            ' M_Comp block that follows.
            Me.dcM_RichNF = New System.Data.DataColumn("M_RichNF", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcM_RichNF.MaxLength = 1
            ' M_RichNF opens M_Rich at position 184. Its 14 columns cover 184 to 197.
            Me.Columns.Add(Me.dcM_RichNF)
            Me.dcM_RichNX = New System.Data.DataColumn("M_RichNX", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcM_RichNX.MaxLength = 1
            Me.Columns.Add(Me.dcM_RichNX)
            Me.dcM_RichNR = New System.Data.DataColumn("M_RichNR", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcM_RichNR.MaxLength = 1
            Me.Columns.Add(Me.dcM_RichNR)
            Me.dcM_RichNE = New System.Data.DataColumn("M_RichNE", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcM_RichNE.MaxLength = 1
            Me.Columns.Add(Me.dcM_RichNE)
            Me.dcM_RichNC = New System.Data.DataColumn("M_RichNC", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcM_RichNC.MaxLength = 1
            Me.Columns.Add(Me.dcM_RichNC)
            Me.dcM_RichMF = New System.Data.DataColumn("M_RichMF", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcM_RichMF.MaxLength = 1
            Me.Columns.Add(Me.dcM_RichMF)
            Me.dcM_RichMX = New System.Data.DataColumn("M_RichMX", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcM_RichMX.MaxLength = 1
            Me.Columns.Add(Me.dcM_RichMX)
            Me.dcM_RichMR = New System.Data.DataColumn("M_RichMR", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcM_RichMR.MaxLength = 1
            Me.Columns.Add(Me.dcM_RichMR)
            Me.dcM_RichME = New System.Data.DataColumn("M_RichME", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcM_RichME.MaxLength = 1
            Me.Columns.Add(Me.dcM_RichME)
            Me.dcM_RichMC = New System.Data.DataColumn("M_RichMC", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcM_RichMC.MaxLength = 1
            Me.Columns.Add(Me.dcM_RichMC)
            Me.dcM_RichCC = New System.Data.DataColumn("M_RichCC", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcM_RichCC.MaxLength = 1
            Me.Columns.Add(Me.dcM_RichCC)
            Me.dcM_RichCN = New System.Data.DataColumn("M_RichCN", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcM_RichCN.MaxLength = 1
            Me.Columns.Add(Me.dcM_RichCN)
            Me.dcM_RichCK = New System.Data.DataColumn("M_RichCK", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcM_RichCK.MaxLength = 1
            Me.Columns.Add(Me.dcM_RichCK)
            Me.dcM_RichCS = New System.Data.DataColumn("M_RichCS", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcM_RichCS.MaxLength = 1
            ' M_RichCS closes M_Rich at position 197.
            Me.Columns.Add(Me.dcM_RichCS)
            ' M_Comp repeats the 14 M_Rich suffixes in the same order. Each M_Comp column sits
            ' exactly 14 places after bridator M_Rich partner, so M_RichNF pairs with M_CompNF and
            ' M_RichCS with M_CompCS. Inserting a column between the blocks breaks that offset.
            Me.dcM_CompNF = New System.Data.DataColumn("M_CompNF", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcM_CompNF.MaxLength = 1
            ' M_CompNF takes position 198, exactly 14 after M_RichNF at 184.
            Me.Columns.Add(Me.dcM_CompNF)
            Me.dcM_CompNX = New System.Data.DataColumn("M_CompNX", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcM_CompNX.MaxLength = 1
            Me.Columns.Add(Me.dcM_CompNX)
            Me.dcM_CompNR = New System.Data.DataColumn("M_CompNR", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcM_CompNR.MaxLength = 1
            Me.Columns.Add(Me.dcM_CompNR)
            Me.dcM_CompNE = New System.Data.DataColumn("M_CompNE", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcM_CompNE.MaxLength = 1
            Me.Columns.Add(Me.dcM_CompNE)
            Me.dcM_CompNC = New System.Data.DataColumn("M_CompNC", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcM_CompNC.MaxLength = 1
            Me.Columns.Add(Me.dcM_CompNC)
            Me.dcM_CompMF = New System.Data.DataColumn("M_CompMF", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcM_CompMF.MaxLength = 1
            Me.Columns.Add(Me.dcM_CompMF)
            Me.dcM_CompMX = New System.Data.DataColumn("M_CompMX", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcM_CompMX.MaxLength = 1
            Me.Columns.Add(Me.dcM_CompMX)
            Me.dcM_CompMR = New System.Data.DataColumn("M_CompMR", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcM_CompMR.MaxLength = 1
            Me.Columns.Add(Me.dcM_CompMR)
            Me.dcM_CompME = New System.Data.DataColumn("M_CompME", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcM_CompME.MaxLength = 1
            Me.Columns.Add(Me.dcM_CompME)
            Me.dcM_CompMC = New System.Data.DataColumn("M_CompMC", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcM_CompMC.MaxLength = 1
            Me.Columns.Add(Me.dcM_CompMC)
            Me.dcM_CompCC = New System.Data.DataColumn("M_CompCC", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcM_CompCC.MaxLength = 1
            Me.Columns.Add(Me.dcM_CompCC)
            Me.dcM_CompCN = New System.Data.DataColumn("M_CompCN", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcM_CompCN.MaxLength = 1
            Me.Columns.Add(Me.dcM_CompCN)
            Me.dcM_CompCK = New System.Data.DataColumn("M_CompCK", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcM_CompCK.MaxLength = 1
            Me.Columns.Add(Me.dcM_CompCK)
            Me.dcM_CompCS = New System.Data.DataColumn("M_CompCS", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcM_CompCS.MaxLength = 1
            ' M_CompCS closes M_Comp at position 211, which is 197 + 14.
            Me.Columns.Add(Me.dcM_CompCS)
            ' NumAmm is a Short column placed between the M_Comp block and the S_Comp..._F block.
            ' Ranges computed across those blocks must step over it.
            Me.dcNumAmm = New System.Data.DataColumn("NumAmm", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' NumAmm takes position 212. It is the only Short column between M_RichNF at 184 and
            ' NumIntSTS at 295. Code that assumes a Short type for it must not assume the same of
            ' its one-character neighbours.
            Me.Columns.Add(Me.dcNumAmm)
            ' The S_Comp..._F block holds 32 columns, fewer than the 40 in S_Comp. Not every
            ' S_Comp suffix has an "_F" partner: I_2, O_2, V_2, AC, RJ, OS, EC, Acconti, Comp,
            ' DirCam and SocNoOp have none. J_F, IR_F and IS_F have no plain S_Comp column. Their
            ' order also differs from S_Comp, so positions cannot be mapped by offset.
            Me.dcS_CompF_F = New System.Data.DataColumn("S_CompF_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_CompF_F.MaxLength = 1
            ' S_CompF_F opens the S_Comp..._F block at position 213. With 32 columns, it covers
            ' 213 to 244.
            Me.Columns.Add(Me.dcS_CompF_F)
            Me.dcS_CompA_F = New System.Data.DataColumn("S_CompA_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_CompA_F.MaxLength = 1
            Me.Columns.Add(Me.dcS_CompA_F)
            Me.dcS_CompB_F = New System.Data.DataColumn("S_CompB_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_CompB_F.MaxLength = 1
            Me.Columns.Add(Me.dcS_CompB_F)
            Me.dcS_CompH_F = New System.Data.DataColumn("S_CompH_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_CompH_F.MaxLength = 1
            Me.Columns.Add(Me.dcS_CompH_F)
            Me.dcS_CompL_F = New System.Data.DataColumn("S_CompL_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_CompL_F.MaxLength = 1
            Me.Columns.Add(Me.dcS_CompL_F)
            Me.dcS_CompT_F = New System.Data.DataColumn("S_CompT_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_CompT_F.MaxLength = 1
            Me.Columns.Add(Me.dcS_CompT_F)
            Me.dcS_CompI_F = New System.Data.DataColumn("S_CompI_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_CompI_F.MaxLength = 1
            Me.Columns.Add(Me.dcS_CompI_F)
            Me.dcS_CompK_F = New System.Data.DataColumn("S_CompK_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_CompK_F.MaxLength = 1
            Me.Columns.Add(Me.dcS_CompK_F)
            Me.dcS_CompM_F = New System.Data.DataColumn("S_CompM_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_CompM_F.MaxLength = 1
            Me.Columns.Add(Me.dcS_CompM_F)
            Me.dcS_CompN_F = New System.Data.DataColumn("S_CompN_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_CompN_F.MaxLength = 1
            Me.Columns.Add(Me.dcS_CompN_F)
            Me.dcS_CompO_F = New System.Data.DataColumn("S_CompO_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_CompO_F.MaxLength = 1
            Me.Columns.Add(Me.dcS_CompO_F)
            Me.dcS_CompQ_F = New System.Data.DataColumn("S_CompQ_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_CompQ_F.MaxLength = 1
            Me.Columns.Add(Me.dcS_CompQ_F)
            Me.dcS_CompS_F = New System.Data.DataColumn("S_CompS_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_CompS_F.MaxLength = 1
            ' S_CompS_F is the 13th column of the "_F" block, at position 225, while S_CompS is at
            ' 104. The gap of 121 differs from that of other pairs. S_CompF at 74 and S_CompF_F at
            ' 213 are 139 apart.
            Me.Columns.Add(Me.dcS_CompS_F)
            Me.dcS_CompJ_F = New System.Data.DataColumn("S_CompJ_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_CompJ_F.MaxLength = 1
            ' S_CompJ_F has no S_CompJ and no S_RichJ counterpart. A loop that drops "_F" to find
            ' the plain column gets Nothing back from Columns() for this name.
            Me.Columns.Add(Me.dcS_CompJ_F)
            Me.dcS_CompU_F = New System.Data.DataColumn("S_CompU_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_CompU_F.MaxLength = 1
            Me.Columns.Add(Me.dcS_CompU_F)
            Me.dcS_CompV_F = New System.Data.DataColumn("S_CompV_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_CompV_F.MaxLength = 1
            Me.Columns.Add(Me.dcS_CompV_F)
            Me.dcS_CompX_F = New System.Data.DataColumn("S_CompX_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_CompX_F.MaxLength = 1
            Me.Columns.Add(Me.dcS_CompX_F)
            Me.dcS_CompZ_F = New System.Data.DataColumn("S_CompZ_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_CompZ_F.MaxLength = 1
            Me.Columns.Add(Me.dcS_CompZ_F)
            Me.dcS_CompCE_F = New System.Data.DataColumn("S_CompCE_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_CompCE_F.MaxLength = 1
            Me.Columns.Add(Me.dcS_CompCE_F)
            Me.dcS_CompFC_F = New System.Data.DataColumn("S_CompFC_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_CompFC_F.MaxLength = 1
            Me.Columns.Add(Me.dcS_CompFC_F)
            Me.dcS_CompDI_F = New System.Data.DataColumn("S_CompDI_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_CompDI_F.MaxLength = 1
            Me.Columns.Add(Me.dcS_CompDI_F)
            Me.dcS_CompVO_F = New System.Data.DataColumn("S_CompVO_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_CompVO_F.MaxLength = 1
            Me.Columns.Add(Me.dcS_CompVO_F)
            Me.dcS_CompTR_F = New System.Data.DataColumn("S_CompTR_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_CompTR_F.MaxLength = 1
            Me.Columns.Add(Me.dcS_CompTR_F)
            Me.dcS_CompTN_F = New System.Data.DataColumn("S_CompTN_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_CompTN_F.MaxLength = 1
            Me.Columns.Add(Me.dcS_CompTN_F)
            Me.dcS_CompGN_F = New System.Data.DataColumn("S_CompGN_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_CompGN_F.MaxLength = 1
            Me.Columns.Add(Me.dcS_CompGN_F)
            Me.dcS_CompGC_F = New System.Data.DataColumn("S_CompGC_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_CompGC_F.MaxLength = 1
            Me.Columns.Add(Me.dcS_CompGC_F)
            Me.dcS_CompOP_F = New System.Data.DataColumn("S_CompOP_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_CompOP_F.MaxLength = 1
            Me.Columns.Add(Me.dcS_CompOP_F)
            Me.dcS_CompPN_F = New System.Data.DataColumn("S_CompPN_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_CompPN_F.MaxLength = 1
            Me.Columns.Add(Me.dcS_CompPN_F)
            Me.dcS_CompNI_F = New System.Data.DataColumn("S_CompNI_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_CompNI_F.MaxLength = 1
            Me.Columns.Add(Me.dcS_CompNI_F)
            Me.dcS_CompIC_F = New System.Data.DataColumn("S_CompIC_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_CompIC_F.MaxLength = 1
            Me.Columns.Add(Me.dcS_CompIC_F)
            Me.dcS_CompIR_F = New System.Data.DataColumn("S_CompIR_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_CompIR_F.MaxLength = 1
            ' S_CompIR_F and S_CompIS_F at positions 243 and 244 have no plain S_Comp counterpart.
            ' S_CompIS_F closes the block at 244.
            Me.Columns.Add(Me.dcS_CompIR_F)
            Me.dcS_CompIS_F = New System.Data.DataColumn("S_CompIS_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_CompIS_F.MaxLength = 1
            Me.Columns.Add(Me.dcS_CompIS_F)
            ' The E_Comp..._F block holds 35 columns against 37 in E_Comp, in a different order.
            ' It adds IK_F, IR_F, IS_F and the Amm and Funz variants, which have no plain
            ' counterpart. Names must be matched one by one.
            Me.dcE_CompA_F = New System.Data.DataColumn("E_CompA_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_CompA_F.MaxLength = 1
            ' E_CompA_F opens the E_Comp..._F block at position 245. With 35 columns, it covers
            ' 245 to 279. Unlike E_Comp, it does not start with IE.
            Me.Columns.Add(Me.dcE_CompA_F)
            Me.dcE_CompB_F = New System.Data.DataColumn("E_CompB_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_CompB_F.MaxLength = 1
            Me.Columns.Add(Me.dcE_CompB_F)
            Me.dcE_CompC_F = New System.Data.DataColumn("E_CompC_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_CompC_F.MaxLength = 1
            Me.Columns.Add(Me.dcE_CompC_F)
            Me.dcE_CompD_F = New System.Data.DataColumn("E_CompD_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_CompD_F.MaxLength = 1
            Me.Columns.Add(Me.dcE_CompD_F)
            Me.dcE_CompE_F = New System.Data.DataColumn("E_CompE_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_CompE_F.MaxLength = 1
            Me.Columns.Add(Me.dcE_CompE_F)
            Me.dcE_CompF_F = New System.Data.DataColumn("E_CompF_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_CompF_F.MaxLength = 1
            Me.Columns.Add(Me.dcE_CompF_F)
            Me.dcE_CompG_F = New System.Data.DataColumn("E_CompG_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_CompG_F.MaxLength = 1
            Me.Columns.Add(Me.dcE_CompG_F)
            Me.dcE_CompH_F = New System.Data.DataColumn("E_CompH_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_CompH_F.MaxLength = 1
            Me.Columns.Add(Me.dcE_CompH_F)
            Me.dcE_CompI_F = New System.Data.DataColumn("E_CompI_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_CompI_F.MaxLength = 1
            Me.Columns.Add(Me.dcE_CompI_F)
            Me.dcE_CompK_F = New System.Data.DataColumn("E_CompK_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_CompK_F.MaxLength = 1
            Me.Columns.Add(Me.dcE_CompK_F)
            Me.dcE_CompL_F = New System.Data.DataColumn("E_CompL_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_CompL_F.MaxLength = 1
            Me.Columns.Add(Me.dcE_CompL_F)
            Me.dcE_CompM_F = New System.Data.DataColumn("E_CompM_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_CompM_F.MaxLength = 1
            Me.Columns.Add(Me.dcE_CompM_F)
            Me.dcE_CompN_F = New System.Data.DataColumn("E_CompN_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_CompN_F.MaxLength = 1
            Me.Columns.Add(Me.dcE_CompN_F)
            Me.dcE_CompO_F = New System.Data.DataColumn("E_CompO_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_CompO_F.MaxLength = 1
            Me.Columns.Add(Me.dcE_CompO_F)
            Me.dcE_CompQ_F = New System.Data.DataColumn("E_CompQ_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_CompQ_F.MaxLength = 1
            Me.Columns.Add(Me.dcE_CompQ_F)
            Me.dcE_CompS_F = New System.Data.DataColumn("E_CompS_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_CompS_F.MaxLength = 1
            Me.Columns.Add(Me.dcE_CompS_F)
            Me.dcE_CompT_F = New System.Data.DataColumn("E_CompT_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_CompT_F.MaxLength = 1
            Me.Columns.Add(Me.dcE_CompT_F)
            Me.dcE_CompU_F = New System.Data.DataColumn("E_CompU_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_CompU_F.MaxLength = 1
            Me.Columns.Add(Me.dcE_CompU_F)
            Me.dcE_CompX_F = New System.Data.DataColumn("E_CompX_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_CompX_F.MaxLength = 1
            Me.Columns.Add(Me.dcE_CompX_F)
            Me.dcE_CompZ_F = New System.Data.DataColumn("E_CompZ_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_CompZ_F.MaxLength = 1
            Me.Columns.Add(Me.dcE_CompZ_F)
            Me.dcE_CompFC_F = New System.Data.DataColumn("E_CompFC_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_CompFC_F.MaxLength = 1
            Me.Columns.Add(Me.dcE_CompFC_F)
            Me.dcE_CompDI_F = New System.Data.DataColumn("E_CompDI_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_CompDI_F.MaxLength = 1
            Me.Columns.Add(Me.dcE_CompDI_F)
            Me.dcE_CompVO_F = New System.Data.DataColumn("E_CompVO_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_CompVO_F.MaxLength = 1
            Me.Columns.Add(Me.dcE_CompVO_F)
            Me.dcE_CompTR_F = New System.Data.DataColumn("E_CompTR_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_CompTR_F.MaxLength = 1
            Me.Columns.Add(Me.dcE_CompTR_F)
            Me.dcE_CompOP_F = New System.Data.DataColumn("E_CompOP_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_CompOP_F.MaxLength = 1
            Me.Columns.Add(Me.dcE_CompOP_F)
            Me.dcE_CompCE_F = New System.Data.DataColumn("E_CompCE_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_CompCE_F.MaxLength = 1
            Me.Columns.Add(Me.dcE_CompCE_F)
            Me.dcE_CompPN_F = New System.Data.DataColumn("E_CompPN_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_CompPN_F.MaxLength = 1
            Me.Columns.Add(Me.dcE_CompPN_F)
            Me.dcE_CompIE_F = New System.Data.DataColumn("E_CompIE_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_CompIE_F.MaxLength = 1
            ' E_CompIE_F takes position 272, near the end of the block, while E_CompIE opens
            ' E_Comp at 147. The IE pair lies 125 positions apart.
            Me.Columns.Add(Me.dcE_CompIE_F)
            Me.dcE_CompIK_F = New System.Data.DataColumn("E_CompIK_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_CompIK_F.MaxLength = 1
            ' A prefix scan on "E_CompIK" returns E_CompIKFunz, E_CompIK_F and E_CompIK_Funz_F,
            ' three columns with different spellings. Only exact names tell them apart.
            Me.Columns.Add(Me.dcE_CompIK_F)
            Me.dcE_CompIR_F = New System.Data.DataColumn("E_CompIR_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_CompIR_F.MaxLength = 1
            Me.Columns.Add(Me.dcE_CompIR_F)
            Me.dcE_CompIS_F = New System.Data.DataColumn("E_CompIS_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_CompIS_F.MaxLength = 1
            Me.Columns.Add(Me.dcE_CompIS_F)
            ' E_CompIK_Funz_F is spelled with an underscore before Funz, unlike E_CompIKFunz
            ' above. The IR_Amm_F, IS_Amm_F and IR_Funz_F columns that follow have no matching
            ' E_Comp column without the "_F" ending.
            Me.dcE_CompIK_Funz_F = New System.Data.DataColumn("E_CompIK_Funz_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_CompIK_Funz_F.MaxLength = 1
            ' E_CompIK_Funz_F takes position 276. Stripping "_F" gives "E_CompIK_Funz", which
            ' matches no column, because the plain column is spelled E_CompIKFunz.
            Me.Columns.Add(Me.dcE_CompIK_Funz_F)
            Me.dcE_CompIR_Amm_F = New System.Data.DataColumn("E_CompIR_Amm_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_CompIR_Amm_F.MaxLength = 1
            Me.Columns.Add(Me.dcE_CompIR_Amm_F)
            Me.dcE_CompIS_Amm_F = New System.Data.DataColumn("E_CompIS_Amm_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_CompIS_Amm_F.MaxLength = 1
            Me.Columns.Add(Me.dcE_CompIS_Amm_F)
            Me.dcE_CompIR_Funz_F = New System.Data.DataColumn("E_CompIR_Funz_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_CompIR_Funz_F.MaxLength = 1
            ' E_CompIR_Funz_F closes the block at position 279. A prefix scan on "E_CompIR"
            ' returns E_CompIR_F, E_CompIR_Amm_F and E_CompIR_Funz_F.
            Me.Columns.Add(Me.dcE_CompIR_Funz_F)
            ' The M_Comp..._F block has 15 columns, one more than M_Comp, because M_CompNI_F has
            ' no M_CompNI partner. Bridator order also differs from M_Comp, with NR before NX and
            ' CN, CS ahead of NE, NC.
            Me.dcM_CompNF_F = New System.Data.DataColumn("M_CompNF_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcM_CompNF_F.MaxLength = 1
            ' M_CompNF_F opens the M_Comp..._F block at position 280. With 15 columns, it covers
            ' 280 to 294.
            Me.Columns.Add(Me.dcM_CompNF_F)
            Me.dcM_CompNR_F = New System.Data.DataColumn("M_CompNR_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcM_CompNR_F.MaxLength = 1
            Me.Columns.Add(Me.dcM_CompNR_F)
            Me.dcM_CompNX_F = New System.Data.DataColumn("M_CompNX_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcM_CompNX_F.MaxLength = 1
            Me.Columns.Add(Me.dcM_CompNX_F)
            Me.dcM_CompMF_F = New System.Data.DataColumn("M_CompMF_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcM_CompMF_F.MaxLength = 1
            Me.Columns.Add(Me.dcM_CompMF_F)
            Me.dcM_CompMR_F = New System.Data.DataColumn("M_CompMR_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcM_CompMR_F.MaxLength = 1
            Me.Columns.Add(Me.dcM_CompMR_F)
            Me.dcM_CompMX_F = New System.Data.DataColumn("M_CompMX_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcM_CompMX_F.MaxLength = 1
            Me.Columns.Add(Me.dcM_CompMX_F)
            Me.dcM_CompCN_F = New System.Data.DataColumn("M_CompCN_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcM_CompCN_F.MaxLength = 1
            Me.Columns.Add(Me.dcM_CompCN_F)
            Me.dcM_CompCS_F = New System.Data.DataColumn("M_CompCS_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcM_CompCS_F.MaxLength = 1
            Me.Columns.Add(Me.dcM_CompCS_F)
            Me.dcM_CompNE_F = New System.Data.DataColumn("M_CompNE_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcM_CompNE_F.MaxLength = 1
            Me.Columns.Add(Me.dcM_CompNE_F)
            Me.dcM_CompNC_F = New System.Data.DataColumn("M_CompNC_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcM_CompNC_F.MaxLength = 1
            Me.Columns.Add(Me.dcM_CompNC_F)
            Me.dcM_CompCC_F = New System.Data.DataColumn("M_CompCC_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcM_CompCC_F.MaxLength = 1
            Me.Columns.Add(Me.dcM_CompCC_F)
            Me.dcM_CompCK_F = New System.Data.DataColumn("M_CompCK_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcM_CompCK_F.MaxLength = 1
            Me.Columns.Add(Me.dcM_CompCK_F)
            Me.dcM_CompME_F = New System.Data.DataColumn("M_CompME_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcM_CompME_F.MaxLength = 1
            Me.Columns.Add(Me.dcM_CompME_F)
            Me.dcM_CompMC_F = New System.Data.DataColumn("M_CompMC_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcM_CompMC_F.MaxLength = 1
            Me.Columns.Add(Me.dcM_CompMC_F)
            Me.dcM_CompNI_F = New System.Data.DataColumn("M_CompNI_F", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcM_CompNI_F.MaxLength = 1
            ' M_CompNI_F closes the block at position 294. Dropping "_F" gives M_CompNI, which
            ' matches no column.
            Me.Columns.Add(Me.dcM_CompNI_F)
            ' NumIntSTS is Short and sits between the M_Comp..._F block and the BarAttest columns.
            Me.dcNumIntSTS = New System.Data.DataColumn("NumIntSTS", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' NumIntSTS takes position 295.
            Me.Columns.Add(Me.dcNumIntSTS)
            ' BarAttest and BarAttestIRAP are one-character columns. The IRAP suffix again has no
            ' underscore.
            Me.dcBarAttest = New System.Data.DataColumn("BarAttest", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcBarAttest.MaxLength = 1
            Me.Columns.Add(Me.dcBarAttest)
            Me.dcBarAttestIRAP = New System.Data.DataColumn("BarAttestIRAP", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcBarAttestIRAP.MaxLength = 1
            ' BarAttest and BarAttestIRAP take positions 296 and 297.
            Me.Columns.Add(Me.dcBarAttestIRAP)
            ' The base notice set runs InvioAvviso, InvioAltreCom, RicezAvviso, RicezAltreCom. The
            ' _CNM and _IRAP sets put the two Ricez columns in a different order: InvioAvviso,
            ' RicezAvviso, InvioAltreCom, RicezAltreCom. The three sets cannot be paired by
            ' offset.
            Me.dcInvioAvviso = New System.Data.DataColumn("InvioAvviso", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcInvioAvviso.MaxLength = 1
            ' InvioAvviso opens the base notice set at position 298.
            Me.Columns.Add(Me.dcInvioAvviso)
            Me.dcInvioAltreCom = New System.Data.DataColumn("InvioAltreCom", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcInvioAltreCom.MaxLength = 1
            Me.Columns.Add(Me.dcInvioAltreCom)
            Me.dcRicezAvviso = New System.Data.DataColumn("RicezAvviso", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRicezAvviso.MaxLength = 1
            Me.Columns.Add(Me.dcRicezAvviso)
            Me.dcRicezAltreCom = New System.Data.DataColumn("RicezAltreCom", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRicezAltreCom.MaxLength = 1
            ' RicezAltreCom takes position 301. In this base set the four columns run 298 to 301.
            Me.Columns.Add(Me.dcRicezAltreCom)
            Me.dcVistoConf = New System.Data.DataColumn("VistoConf", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVistoConf.MaxLength = 1
            ' VistoConf takes position 302. The checklist groups spell the stem "VistoCon" without
            ' the final f: ChkLst_VistoConYes and ChkLstI_VistoConYes. A name built as "ChkLst_" &
            ' "VistoConf" & "Yes" matches no column.
            Me.Columns.Add(Me.dcVistoConf)
            Me.dcCerTrib = New System.Data.DataColumn("CerTrib", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCerTrib.MaxLength = 1
            ' CerTrib takes position 303.
            Me.Columns.Add(Me.dcCerTrib)
            Me.dcScritCont = New System.Data.DataColumn("ScritCont", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcScritCont.MaxLength = 1
            ' ScritCont takes position 304. ChkLst_ScritContYes and ChkLstI_ScritContYes share the
            ' stem, so EndsWith("ScritCont") picks out only this column. Contains("ScritCont")
            ' also returns four checklist columns.
            Me.Columns.Add(Me.dcScritCont)
            ' Presenta is Short inside a run of one-character string columns, and so are
            ' Presenta_CNM and Presenta_IRAP. A character value assigned here has to convert to a
            ' number.
            Me.dcPresenta = New System.Data.DataColumn("Presenta", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' Presenta takes position 305. A StartsWith("Presenta") scan returns Presenta,
            ' Presenta_CNM and Presenta_IRAP, all Short. It does not return PresenzaSuperBonus,
            ' whose sixth letter is z.
            Me.Columns.Add(Me.dcPresenta)
            ' DatConsegna, DatConsegna_CNM and DatConsegna_IRAP all take 8 characters.
            Me.dcDatConsegna = New System.Data.DataColumn("DatConsegna", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatConsegna.MaxLength = 8
            ' DatConsegna takes position 306.
            Me.Columns.Add(Me.dcDatConsegna)
            ' NumProtTel1 takes up to 17 characters and NumProtTel2 up to 6, stored as two
            ' columns. The _CNM and _IRAP sets use the same widths. A value copied between sets
            ' fits only while those widths stay equal.
            Me.dcNumProtTel1 = New System.Data.DataColumn("NumProtTel1", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcNumProtTel1.MaxLength = 17
            ' NumProtTel1 takes position 307 and NumProtTel2 position 308. Stored together, the
            ' pair holds at most 17 + 6 = 23 characters.
            Me.Columns.Add(Me.dcNumProtTel1)
            ' NumProtTel2 is capped at 6 characters, far narrower than NumProtTel1. A value sized
            ' for the first column does not fit here.
            Me.dcNumProtTel2 = New System.Data.DataColumn("NumProtTel2", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcNumProtTel2.MaxLength = 6
            Me.Columns.Add(Me.dcNumProtTel2)
            ' DicErrRedditi and DicErrStudi are independent one-character columns.
            Me.dcDicErrRedditi = New System.Data.DataColumn("DicErrRedditi", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDicErrRedditi.MaxLength = 1
            ' DicErrRedditi takes position 309 and DicErrStudi position 310.
            Me.Columns.Add(Me.dcDicErrRedditi)
            Me.dcDicErrStudi = New System.Data.DataColumn("DicErrStudi", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDicErrStudi.MaxLength = 1
            Me.Columns.Add(Me.dcDicErrStudi)
            ' Annotazioni is capped at 20 characters. A longer string raises ArgumentException on
            ' assignment rather than being shortened.
            Me.dcAnnotazioni = New System.Data.DataColumn("Annotazioni", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnotazioni.MaxLength = 20
            ' Annotazioni takes position 311. Only the base set and the _CNM set have an
            ' Annotazioni column, at 311 and 325.
            Me.Columns.Add(Me.dcAnnotazioni)
            ' AssStudiRFComp and AssStudiRGComp are one-character columns.
            Me.dcAssStudiRFComp = New System.Data.DataColumn("AssStudiRFComp", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAssStudiRFComp.MaxLength = 1
            Me.Columns.Add(Me.dcAssStudiRFComp)
            Me.dcAssStudiRGComp = New System.Data.DataColumn("AssStudiRGComp", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAssStudiRGComp.MaxLength = 1
            ' AssStudiRFComp and AssStudiRGComp take positions 312 and 313.
            Me.Columns.Add(Me.dcAssStudiRGComp)
            ' PresenzaSuperBonus is a single character and accepts DBNull.
            Me.dcPresenzaSuperBonus = New System.Data.DataColumn("PresenzaSuperBonus", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcPresenzaSuperBonus.MaxLength = 1
            ' PresenzaSuperBonus takes position 314, the last column of the base notice set.
            Me.Columns.Add(Me.dcPresenzaSuperBonus)
            ' The _CNM set has a Scartata column and an Annotazioni column. The base set has no
            ' Scartata. Code that treats the three sets alike has to allow for that difference.
            Me.dcInvioAvviso_CNM = New System.Data.DataColumn("InvioAvviso_CNM", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcInvioAvviso_CNM.MaxLength = 1
            ' InvioAvviso_CNM takes position 315, 17 after InvioAvviso at 298. RicezAvviso_CNM at
            ' 316 is 16 after RicezAvviso at 300, and Presenta_CNM at 320 is 15 after Presenta at
            ' 305. The offset changes within the set, so the base set and the _CNM set can only be
            ' paired by name.
            Me.Columns.Add(Me.dcInvioAvviso_CNM)
            Me.dcRicezAvviso_CNM = New System.Data.DataColumn("RicezAvviso_CNM", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRicezAvviso_CNM.MaxLength = 1
            Me.Columns.Add(Me.dcRicezAvviso_CNM)
            Me.dcInvioAltreCom_CNM = New System.Data.DataColumn("InvioAltreCom_CNM", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcInvioAltreCom_CNM.MaxLength = 1
            Me.Columns.Add(Me.dcInvioAltreCom_CNM)
            Me.dcRicezAltreCom_CNM = New System.Data.DataColumn("RicezAltreCom_CNM", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRicezAltreCom_CNM.MaxLength = 1
            Me.Columns.Add(Me.dcRicezAltreCom_CNM)
            Me.dcVistoConf_CNM = New System.Data.DataColumn("VistoConf_CNM", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVistoConf_CNM.MaxLength = 1
            Me.Columns.Add(Me.dcVistoConf_CNM)
            ' Presenta_CNM is Short, matching Presenta and Presenta_IRAP.
            Me.dcPresenta_CNM = New System.Data.DataColumn("Presenta_CNM", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' Presenta_CNM takes position 320.
            Me.Columns.Add(Me.dcPresenta_CNM)
            Me.dcDatConsegna_CNM = New System.Data.DataColumn("DatConsegna_CNM", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatConsegna_CNM.MaxLength = 8
            Me.Columns.Add(Me.dcDatConsegna_CNM)
            Me.dcNumProtTel1_CNM = New System.Data.DataColumn("NumProtTel1_CNM", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcNumProtTel1_CNM.MaxLength = 17
            Me.Columns.Add(Me.dcNumProtTel1_CNM)
            Me.dcNumProtTel2_CNM = New System.Data.DataColumn("NumProtTel2_CNM", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcNumProtTel2_CNM.MaxLength = 6
            Me.Columns.Add(Me.dcNumProtTel2_CNM)
            ' Scartata_CNM is one character. Scartata_IRAP mirrors it further down.
            Me.dcScartata_CNM = New System.Data.DataColumn("Scartata_CNM", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcScartata_CNM.MaxLength = 1
            ' Scartata_CNM takes position 324. The base set has no Scartata column, so
            ' Columns("Scartata") returns Nothing.
            Me.Columns.Add(Me.dcScartata_CNM)
            ' Annotazioni_CNM holds 20 characters, the same as Annotazioni. A 21-character note is
            ' refused.
            Me.dcAnnotazioni_CNM = New System.Data.DataColumn("Annotazioni_CNM", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnotazioni_CNM.MaxLength = 20
            ' Annotazioni_CNM takes position 325 and closes the _CNM set.
            Me.Columns.Add(Me.dcAnnotazioni_CNM)
            ' The _IRAP set ends with Scartata_IRAP and has no Annotazioni column, unlike the _CNM
            ' set just above.
            Me.dcInvioAvviso_IRAP = New System.Data.DataColumn("InvioAvviso_IRAP", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcInvioAvviso_IRAP.MaxLength = 1
            ' InvioAvviso_IRAP takes position 326, 11 after InvioAvviso_CNM at 315. The _IRAP set
            ' repeats the first ten _CNM columns in the same order, so each of its ten columns
            ' sits 11 positions after its _CNM partner.
            Me.Columns.Add(Me.dcInvioAvviso_IRAP)
            Me.dcRicezAvviso_IRAP = New System.Data.DataColumn("RicezAvviso_IRAP", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRicezAvviso_IRAP.MaxLength = 1
            Me.Columns.Add(Me.dcRicezAvviso_IRAP)
            Me.dcInvioAltreCom_IRAP = New System.Data.DataColumn("InvioAltreCom_IRAP", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcInvioAltreCom_IRAP.MaxLength = 1
            Me.Columns.Add(Me.dcInvioAltreCom_IRAP)
            Me.dcRicezAltreCom_IRAP = New System.Data.DataColumn("RicezAltreCom_IRAP", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRicezAltreCom_IRAP.MaxLength = 1
            Me.Columns.Add(Me.dcRicezAltreCom_IRAP)
            Me.dcVistoConf_IRAP = New System.Data.DataColumn("VistoConf_IRAP", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVistoConf_IRAP.MaxLength = 1
            Me.Columns.Add(Me.dcVistoConf_IRAP)
            ' Presenta_IRAP is Short, like bridator base and _CNM counterparts.
            Me.dcPresenta_IRAP = New System.Data.DataColumn("Presenta_IRAP", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' Presenta_IRAP takes position 331, which is 320 + 11.
            Me.Columns.Add(Me.dcPresenta_IRAP)
            Me.dcDatConsegna_IRAP = New System.Data.DataColumn("DatConsegna_IRAP", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatConsegna_IRAP.MaxLength = 8
            Me.Columns.Add(Me.dcDatConsegna_IRAP)
            Me.dcNumProtTel1_IRAP = New System.Data.DataColumn("NumProtTel1_IRAP", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcNumProtTel1_IRAP.MaxLength = 17
            Me.Columns.Add(Me.dcNumProtTel1_IRAP)
            Me.dcNumProtTel2_IRAP = New System.Data.DataColumn("NumProtTel2_IRAP", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcNumProtTel2_IRAP.MaxLength = 6
            Me.Columns.Add(Me.dcNumProtTel2_IRAP)
            ' Scartata_IRAP is the last column of the _IRAP notice set.
            Me.dcScartata_IRAP = New System.Data.DataColumn("Scartata_IRAP", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcScartata_IRAP.MaxLength = 1
            ' Scartata_IRAP takes position 335, which is 324 + 11.
            Me.Columns.Add(Me.dcScartata_IRAP)
            ' TrasfDaF24Avvenuto and NoTrasfDaF24 are independent one-character columns. Nothing
            ' in the table ties one to the other.
            Me.dcTrasfDaF24Avvenuto = New System.Data.DataColumn("TrasfDaF24Avvenuto", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcTrasfDaF24Avvenuto.MaxLength = 1
            ' TrasfDaF24Avvenuto takes position 336 and NoTrasfDaF24 position 483, so the two are
            ' far apart despite sharing "TrasfDaF24".
            Me.Columns.Add(Me.dcTrasfDaF24Avvenuto)
            ' The three SitPart columns are Short and use the suffixes "_Irap" and "_CNM". Other
            ' sets in this table spell the first one "_IRAP", so exact names matter wherever they
            ' are compared case-sensitively, as in XML.
            Me.dcSitPart = New System.Data.DataColumn("SitPart", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' The SitPart columns take positions 337 to 339 in the order base, _Irap, _CNM. The
            ' notice sets above use the order _CNM then _IRAP.
            Me.Columns.Add(Me.dcSitPart)
            Me.dcSitPart_Irap = New System.Data.DataColumn("SitPart_Irap", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSitPart_Irap)
            Me.dcSitPart_CNM = New System.Data.DataColumn("SitPart_CNM", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' SitPart_CNM closes the SitPart trio at 339. ChkLst_ConvYes follows at 340.
            Me.Columns.Add(Me.dcSitPart_CNM)
            ' Each tri-state group is three separate one-character columns in Yes, No, UnNec
            ' order, taking three consecutive positions. This run holds 32 groups, 96 columns.
            ' Nothing in the table keeps the three exclusive: all three accept a value at once,
            ' and all may be DBNull. The TraSoc, ImpCaFi and ImpPDS groups follow the same pattern
            ' but are added outside this run.
            Me.dcChkLst_ConvYes = New System.Data.DataColumn("ChkLst_ConvYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ConvYes.MaxLength = 1
            ' ChkLst_ConvYes opens the tri-state run at position 340. Group k, counted from 1, has
            ' its Yes column at 340 + 3 × (k - 1). FornCNM is group 32: 340 + 93 = 433, so
            ' FornCNMUnNec is at 435.
            Me.Columns.Add(Me.dcChkLst_ConvYes)
            Me.dcChkLst_ConvNo = New System.Data.DataColumn("ChkLst_ConvNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ConvNo.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_ConvNo)
            Me.dcChkLst_ConvUnNec = New System.Data.DataColumn("ChkLst_ConvUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ConvUnNec.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_ConvUnNec)
            Me.dcChkLst_AnagYes = New System.Data.DataColumn("ChkLst_AnagYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_AnagYes.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_AnagYes)
            Me.dcChkLst_AnagNo = New System.Data.DataColumn("ChkLst_AnagNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_AnagNo.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_AnagNo)
            Me.dcChkLst_AnagUnNec = New System.Data.DataColumn("ChkLst_AnagUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_AnagUnNec.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_AnagUnNec)
            Me.dcChkLst_RappYes = New System.Data.DataColumn("ChkLst_RappYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_RappYes.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_RappYes)
            Me.dcChkLst_RappNo = New System.Data.DataColumn("ChkLst_RappNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_RappNo.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_RappNo)
            Me.dcChkLst_RappUnNec = New System.Data.DataColumn("ChkLst_RappUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_RappUnNec.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_RappUnNec)
            Me.dcChkLst_IncYes = New System.Data.DataColumn("ChkLst_IncYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_IncYes.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_IncYes)
            Me.dcChkLst_IncNo = New System.Data.DataColumn("ChkLst_IncNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_IncNo.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_IncNo)
            Me.dcChkLst_IncUnNec = New System.Data.DataColumn("ChkLst_IncUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_IncUnNec.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_IncUnNec)
            Me.dcChkLst_AmmYes = New System.Data.DataColumn("ChkLst_AmmYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_AmmYes.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_AmmYes)
            Me.dcChkLst_AmmNo = New System.Data.DataColumn("ChkLst_AmmNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_AmmNo.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_AmmNo)
            Me.dcChkLst_AmmUnNec = New System.Data.DataColumn("ChkLst_AmmUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_AmmUnNec.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_AmmUnNec)
            Me.dcChkLst_PartYes = New System.Data.DataColumn("ChkLst_PartYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_PartYes.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_PartYes)
            Me.dcChkLst_PartNo = New System.Data.DataColumn("ChkLst_PartNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_PartNo.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_PartNo)
            Me.dcChkLst_PartUnNec = New System.Data.DataColumn("ChkLst_PartUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_PartUnNec.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_PartUnNec)
            Me.dcChkLst_TraDaF24Yes = New System.Data.DataColumn("ChkLst_TraDaF24Yes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_TraDaF24Yes.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_TraDaF24Yes)
            Me.dcChkLst_TraDaF24No = New System.Data.DataColumn("ChkLst_TraDaF24No", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_TraDaF24No.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_TraDaF24No)
            Me.dcChkLst_TraDaF24UnNec = New System.Data.DataColumn("ChkLst_TraDaF24UnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_TraDaF24UnNec.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_TraDaF24UnNec)
            Me.dcChkLst_QuaVarYes = New System.Data.DataColumn("ChkLst_QuaVarYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_QuaVarYes.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_QuaVarYes)
            Me.dcChkLst_QuaVarNo = New System.Data.DataColumn("ChkLst_QuaVarNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_QuaVarNo.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_QuaVarNo)
            Me.dcChkLst_QuaVarUnNec = New System.Data.DataColumn("ChkLst_QuaVarUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_QuaVarUnNec.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_QuaVarUnNec)
            Me.dcChkLst_GetImmoYes = New System.Data.DataColumn("ChkLst_GetImmoYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_GetImmoYes.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_GetImmoYes)
            Me.dcChkLst_GetImmoNo = New System.Data.DataColumn("ChkLst_GetImmoNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_GetImmoNo.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_GetImmoNo)
            Me.dcChkLst_GetImmoUnNec = New System.Data.DataColumn("ChkLst_GetImmoUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_GetImmoUnNec.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_GetImmoUnNec)
            Me.dcChkLst_TraIvaYes = New System.Data.DataColumn("ChkLst_TraIvaYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_TraIvaYes.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_TraIvaYes)
            Me.dcChkLst_TraIvaNo = New System.Data.DataColumn("ChkLst_TraIvaNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_TraIvaNo.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_TraIvaNo)
            Me.dcChkLst_TraIvaUnNec = New System.Data.DataColumn("ChkLst_TraIvaUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_TraIvaUnNec.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_TraIvaUnNec)
            Me.dcChkLst_TraImpYes = New System.Data.DataColumn("ChkLst_TraImpYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_TraImpYes.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_TraImpYes)
            Me.dcChkLst_TraImpNo = New System.Data.DataColumn("ChkLst_TraImpNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_TraImpNo.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_TraImpNo)
            Me.dcChkLst_TraImpUnNec = New System.Data.DataColumn("ChkLst_TraImpUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_TraImpUnNec.MaxLength = 1
            ' ChkLst_TraImp is a tri-state group of strings. ChkLst_TraImpCalc at position 510 is
            ' a Short column with the same stem. A StartsWith("ChkLst_TraImp") scan therefore
            ' mixes one-character strings with a numeric column.
            Me.Columns.Add(Me.dcChkLst_TraImpUnNec)
            Me.dcChkLst_TraBilYes = New System.Data.DataColumn("ChkLst_TraBilYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_TraBilYes.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_TraBilYes)
            Me.dcChkLst_TraBilNo = New System.Data.DataColumn("ChkLst_TraBilNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_TraBilNo.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_TraBilNo)
            Me.dcChkLst_TraBilUnNec = New System.Data.DataColumn("ChkLst_TraBilUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_TraBilUnNec.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_TraBilUnNec)
            Me.dcChkLst_TraContYes = New System.Data.DataColumn("ChkLst_TraContYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_TraContYes.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_TraContYes)
            Me.dcChkLst_TraContNo = New System.Data.DataColumn("ChkLst_TraContNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_TraContNo.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_TraContNo)
            Me.dcChkLst_TraContUnNec = New System.Data.DataColumn("ChkLst_TraContUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_TraContUnNec.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_TraContUnNec)
            Me.dcChkLst_PagheYes = New System.Data.DataColumn("ChkLst_PagheYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_PagheYes.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_PagheYes)
            Me.dcChkLst_PagheNo = New System.Data.DataColumn("ChkLst_PagheNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_PagheNo.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_PagheNo)
            Me.dcChkLst_PagheUnNec = New System.Data.DataColumn("ChkLst_PagheUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_PagheUnNec.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_PagheUnNec)
            Me.dcChkLst_TraInF24Yes = New System.Data.DataColumn("ChkLst_TraInF24Yes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_TraInF24Yes.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_TraInF24Yes)
            Me.dcChkLst_TraInF24No = New System.Data.DataColumn("ChkLst_TraInF24No", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_TraInF24No.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_TraInF24No)
            Me.dcChkLst_TraInF24UnNec = New System.Data.DataColumn("ChkLst_TraInF24UnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_TraInF24UnNec.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_TraInF24UnNec)
            Me.dcChkLst_ImpTelYes = New System.Data.DataColumn("ChkLst_ImpTelYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ImpTelYes.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_ImpTelYes)
            Me.dcChkLst_ImpTelNo = New System.Data.DataColumn("ChkLst_ImpTelNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ImpTelNo.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_ImpTelNo)
            Me.dcChkLst_ImpTelUnNec = New System.Data.DataColumn("ChkLst_ImpTelUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ImpTelUnNec.MaxLength = 1
            ' ChkLst_ImpTel is group 16, at positions 385 to 387. ChkLst_ImpTel_I is group 17, at
            ' 388 to 390. A StartsWith("ChkLst_ImpTel") scan returns all six columns.
            Me.Columns.Add(Me.dcChkLst_ImpTelUnNec)
            ' "ImpTel_I" is the whole item name, so the columns read ChkLst_ImpTel_IYes,
            ' ChkLst_ImpTel_INo and ChkLst_ImpTel_IUnNec. They are a group separate from
            ' ChkLst_ImpTel above.
            Me.dcChkLst_ImpTel_IYes = New System.Data.DataColumn("ChkLst_ImpTel_IYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ImpTel_IYes.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_ImpTel_IYes)
            Me.dcChkLst_ImpTel_INo = New System.Data.DataColumn("ChkLst_ImpTel_INo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ImpTel_INo.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_ImpTel_INo)
            Me.dcChkLst_ImpTel_IUnNec = New System.Data.DataColumn("ChkLst_ImpTel_IUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ImpTel_IUnNec.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_ImpTel_IUnNec)
            Me.dcChkLst_AbLasYes = New System.Data.DataColumn("ChkLst_AbLasYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_AbLasYes.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_AbLasYes)
            Me.dcChkLst_AbLasNo = New System.Data.DataColumn("ChkLst_AbLasNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_AbLasNo.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_AbLasNo)
            Me.dcChkLst_AbLasUnNec = New System.Data.DataColumn("ChkLst_AbLasUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_AbLasUnNec.MaxLength = 1
            ' ChkLst_AbLasUnNec closes group 18 at position 393.
            Me.Columns.Add(Me.dcChkLst_AbLasUnNec)
            Me.dcChkLst_LettYes = New System.Data.DataColumn("ChkLst_LettYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_LettYes.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_LettYes)
            Me.dcChkLst_LettNo = New System.Data.DataColumn("ChkLst_LettNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_LettNo.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_LettNo)
            Me.dcChkLst_LettUnNec = New System.Data.DataColumn("ChkLst_LettUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_LettUnNec.MaxLength = 1
            ' A StartsWith("ChkLst_Lett") scan returns the Lett, LettSal and LettAcc groups, nine
            ' columns at positions 394 to 402. An exact name selects one group.
            Me.Columns.Add(Me.dcChkLst_LettUnNec)
            Me.dcChkLst_LettSalYes = New System.Data.DataColumn("ChkLst_LettSalYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_LettSalYes.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_LettSalYes)
            Me.dcChkLst_LettSalNo = New System.Data.DataColumn("ChkLst_LettSalNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_LettSalNo.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_LettSalNo)
            Me.dcChkLst_LettSalUnNec = New System.Data.DataColumn("ChkLst_LettSalUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_LettSalUnNec.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_LettSalUnNec)
            Me.dcChkLst_LettAccYes = New System.Data.DataColumn("ChkLst_LettAccYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_LettAccYes.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_LettAccYes)
            Me.dcChkLst_LettAccNo = New System.Data.DataColumn("ChkLst_LettAccNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_LettAccNo.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_LettAccNo)
            Me.dcChkLst_LettAccUnNec = New System.Data.DataColumn("ChkLst_LettAccUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_LettAccUnNec.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_LettAccUnNec)
            Me.dcChkLst_CompYes = New System.Data.DataColumn("ChkLst_CompYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_CompYes.MaxLength = 1
            ' ChkLst_CompYes belongs to the tri-state group 22. ChkLst_CompAnnoYes and
            ' ChkLst_CompAnnoNo, far below, form a Yes/No pair. A StartsWith("ChkLst_Comp") scan
            ' returns both kinds.
            Me.Columns.Add(Me.dcChkLst_CompYes)
            Me.dcChkLst_CompNo = New System.Data.DataColumn("ChkLst_CompNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_CompNo.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_CompNo)
            Me.dcChkLst_CompUnNec = New System.Data.DataColumn("ChkLst_CompUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_CompUnNec.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_CompUnNec)
            Me.dcChkLst_AnomYes = New System.Data.DataColumn("ChkLst_AnomYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_AnomYes.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_AnomYes)
            Me.dcChkLst_AnomNo = New System.Data.DataColumn("ChkLst_AnomNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_AnomNo.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_AnomNo)
            Me.dcChkLst_AnomUnNec = New System.Data.DataColumn("ChkLst_AnomUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_AnomUnNec.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_AnomUnNec)
            Me.dcChkLst_DocYes = New System.Data.DataColumn("ChkLst_DocYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_DocYes.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_DocYes)
            Me.dcChkLst_DocNo = New System.Data.DataColumn("ChkLst_DocNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_DocNo.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_DocNo)
            Me.dcChkLst_DocUnNec = New System.Data.DataColumn("ChkLst_DocUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_DocUnNec.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_DocUnNec)
            Me.dcChkLst_RFYes = New System.Data.DataColumn("ChkLst_RFYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_RFYes.MaxLength = 1
            ' ChkLst_RFYes belongs to group 25, at position 412. StatoMessaggiRF is a separate
            ' Short column. The RF suffix alone does not link them.
            Me.Columns.Add(Me.dcChkLst_RFYes)
            Me.dcChkLst_RFNo = New System.Data.DataColumn("ChkLst_RFNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_RFNo.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_RFNo)
            Me.dcChkLst_RFUnNec = New System.Data.DataColumn("ChkLst_RFUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_RFUnNec.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_RFUnNec)
            Me.dcChkLst_ISAYes = New System.Data.DataColumn("ChkLst_ISAYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ISAYes.MaxLength = 1
            ' ChkLst_ISAYes opens group 26 at position 415, which is 340 + 3 × 25.
            Me.Columns.Add(Me.dcChkLst_ISAYes)
            Me.dcChkLst_ISANo = New System.Data.DataColumn("ChkLst_ISANo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ISANo.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_ISANo)
            Me.dcChkLst_ISAUnNec = New System.Data.DataColumn("ChkLst_ISAUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ISAUnNec.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_ISAUnNec)
            Me.dcChkLst_FornTempYes = New System.Data.DataColumn("ChkLst_FornTempYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_FornTempYes.MaxLength = 1
            ' ChkLst_FornTempYes opens group 27 at 418. A StartsWith("ChkLst_Forn") scan returns
            ' FornTemp, Forn, FornIRAP and FornCNM, twelve columns. It does not return the FTmp
            ' groups, whose stem is spelled differently.
            Me.Columns.Add(Me.dcChkLst_FornTempYes)
            Me.dcChkLst_FornTempNo = New System.Data.DataColumn("ChkLst_FornTempNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_FornTempNo.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_FornTempNo)
            Me.dcChkLst_FornTempUnNec = New System.Data.DataColumn("ChkLst_FornTempUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_FornTempUnNec.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_FornTempUnNec)
            ' The FTmp_IRP and FTmp_CNM groups follow the same three-column pattern as FornTemp
            ' just above. Their change dates are the DatVarFTmp_IRP and DatVarFTmp_CNM pairs
            ' further down.
            Me.dcChkLst_FTmp_IRPYes = New System.Data.DataColumn("ChkLst_FTmp_IRPYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_FTmp_IRPYes.MaxLength = 1
            ' The FTmp group ends in "IRP", without the A. ChkLst_FornIRAP further down spells
            ' "IRAP". A name built with one spelling does not find the other.
            Me.Columns.Add(Me.dcChkLst_FTmp_IRPYes)
            Me.dcChkLst_FTmp_IRPNo = New System.Data.DataColumn("ChkLst_FTmp_IRPNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_FTmp_IRPNo.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_FTmp_IRPNo)
            Me.dcChkLst_FTmp_IRPUnNec = New System.Data.DataColumn("ChkLst_FTmp_IRPUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_FTmp_IRPUnNec.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_FTmp_IRPUnNec)
            Me.dcChkLst_FTmp_CNMYes = New System.Data.DataColumn("ChkLst_FTmp_CNMYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_FTmp_CNMYes.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_FTmp_CNMYes)
            Me.dcChkLst_FTmp_CNMNo = New System.Data.DataColumn("ChkLst_FTmp_CNMNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_FTmp_CNMNo.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_FTmp_CNMNo)
            Me.dcChkLst_FTmp_CNMUnNec = New System.Data.DataColumn("ChkLst_FTmp_CNMUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_FTmp_CNMUnNec.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_FTmp_CNMUnNec)
            Me.dcChkLst_FornYes = New System.Data.DataColumn("ChkLst_FornYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_FornYes.MaxLength = 1
            ' ChkLst_FornYes opens group 30 at position 427, which is 340 + 3 × 29.
            Me.Columns.Add(Me.dcChkLst_FornYes)
            Me.dcChkLst_FornNo = New System.Data.DataColumn("ChkLst_FornNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_FornNo.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_FornNo)
            Me.dcChkLst_FornUnNec = New System.Data.DataColumn("ChkLst_FornUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_FornUnNec.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_FornUnNec)
            Me.dcChkLst_FornIRAPYes = New System.Data.DataColumn("ChkLst_FornIRAPYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_FornIRAPYes.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_FornIRAPYes)
            Me.dcChkLst_FornIRAPNo = New System.Data.DataColumn("ChkLst_FornIRAPNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_FornIRAPNo.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_FornIRAPNo)
            Me.dcChkLst_FornIRAPUnNec = New System.Data.DataColumn("ChkLst_FornIRAPUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_FornIRAPUnNec.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_FornIRAPUnNec)
            Me.dcChkLst_FornCNMYes = New System.Data.DataColumn("ChkLst_FornCNMYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_FornCNMYes.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_FornCNMYes)
            Me.dcChkLst_FornCNMNo = New System.Data.DataColumn("ChkLst_FornCNMNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_FornCNMNo.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_FornCNMNo)
            Me.dcChkLst_FornCNMUnNec = New System.Data.DataColumn("ChkLst_FornCNMUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_FornCNMUnNec.MaxLength = 1
            ' ChkLst_FornCNMUnNec closes the tri-state run at position 435, which is 340 + 96 - 1.
            Me.Columns.Add(Me.dcChkLst_FornCNMUnNec)
            ' Each Altro group has four columns: Cod (3 characters), Dex (100 characters), Yes and
            ' No, with no UnNec. The ten groups are numbered with two digits. A name built from a
            ' number must be padded: "ChkLst_Altro" & n.ToString("00") & "Cod" gives
            ' ChkLst_Altro07Cod for 7. "ChkLst_Altro7Cod" matches no column, and Columns() returns
            ' Nothing.
            Me.dcChkLst_Altro01Cod = New System.Data.DataColumn("ChkLst_Altro01Cod", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro01Cod.MaxLength = 3
            ' ChkLst_Altro01Cod takes position 436. Group n, from 1 to 10, has Cod at 436 + 4 × (n
            ' - 1), with Dex, Yes and No at the next three positions. Group 7 therefore runs 460
            ' to 463.
            Me.Columns.Add(Me.dcChkLst_Altro01Cod)
            Me.dcChkLst_Altro01Dex = New System.Data.DataColumn("ChkLst_Altro01Dex", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro01Dex.MaxLength = 100
            ' At 100 characters, each AltroNNDex column is the widest column this method builds.
            ' The next widest, Annotazioni and Annotazioni_CNM, allow 20.
            Me.Columns.Add(Me.dcChkLst_Altro01Dex)
            Me.dcChkLst_Altro01Yes = New System.Data.DataColumn("ChkLst_Altro01Yes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro01Yes.MaxLength = 1
            ' The Altro Yes and No columns have no UnNec partner. A loop that handles the
            ' tri-state run through the suffixes "Yes", "No" and "UnNec" finds Nothing for
            ' ChkLst_Altro01UnNec.
            Me.Columns.Add(Me.dcChkLst_Altro01Yes)
            Me.dcChkLst_Altro01No = New System.Data.DataColumn("ChkLst_Altro01No", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro01No.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_Altro01No)
            Me.dcChkLst_Altro02Cod = New System.Data.DataColumn("ChkLst_Altro02Cod", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro02Cod.MaxLength = 3
            Me.Columns.Add(Me.dcChkLst_Altro02Cod)
            Me.dcChkLst_Altro02Dex = New System.Data.DataColumn("ChkLst_Altro02Dex", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro02Dex.MaxLength = 100
            Me.Columns.Add(Me.dcChkLst_Altro02Dex)
            Me.dcChkLst_Altro02Yes = New System.Data.DataColumn("ChkLst_Altro02Yes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro02Yes.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_Altro02Yes)
            Me.dcChkLst_Altro02No = New System.Data.DataColumn("ChkLst_Altro02No", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro02No.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_Altro02No)
            Me.dcChkLst_Altro03Cod = New System.Data.DataColumn("ChkLst_Altro03Cod", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro03Cod.MaxLength = 3
            Me.Columns.Add(Me.dcChkLst_Altro03Cod)
            Me.dcChkLst_Altro03Dex = New System.Data.DataColumn("ChkLst_Altro03Dex", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro03Dex.MaxLength = 100
            Me.Columns.Add(Me.dcChkLst_Altro03Dex)
            Me.dcChkLst_Altro03Yes = New System.Data.DataColumn("ChkLst_Altro03Yes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro03Yes.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_Altro03Yes)
            Me.dcChkLst_Altro03No = New System.Data.DataColumn("ChkLst_Altro03No", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro03No.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_Altro03No)
            Me.dcChkLst_Altro04Cod = New System.Data.DataColumn("ChkLst_Altro04Cod", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro04Cod.MaxLength = 3
            Me.Columns.Add(Me.dcChkLst_Altro04Cod)
            Me.dcChkLst_Altro04Dex = New System.Data.DataColumn("ChkLst_Altro04Dex", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro04Dex.MaxLength = 100
            Me.Columns.Add(Me.dcChkLst_Altro04Dex)
            Me.dcChkLst_Altro04Yes = New System.Data.DataColumn("ChkLst_Altro04Yes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro04Yes.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_Altro04Yes)
            Me.dcChkLst_Altro04No = New System.Data.DataColumn("ChkLst_Altro04No", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro04No.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_Altro04No)
            Me.dcChkLst_Altro05Cod = New System.Data.DataColumn("ChkLst_Altro05Cod", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro05Cod.MaxLength = 3
            Me.Columns.Add(Me.dcChkLst_Altro05Cod)
            Me.dcChkLst_Altro05Dex = New System.Data.DataColumn("ChkLst_Altro05Dex", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro05Dex.MaxLength = 100
            Me.Columns.Add(Me.dcChkLst_Altro05Dex)
            Me.dcChkLst_Altro05Yes = New System.Data.DataColumn("ChkLst_Altro05Yes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro05Yes.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_Altro05Yes)
            Me.dcChkLst_Altro05No = New System.Data.DataColumn("ChkLst_Altro05No", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro05No.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_Altro05No)
            Me.dcChkLst_Altro06Cod = New System.Data.DataColumn("ChkLst_Altro06Cod", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro06Cod.MaxLength = 3
            Me.Columns.Add(Me.dcChkLst_Altro06Cod)
            Me.dcChkLst_Altro06Dex = New System.Data.DataColumn("ChkLst_Altro06Dex", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro06Dex.MaxLength = 100
            Me.Columns.Add(Me.dcChkLst_Altro06Dex)
            Me.dcChkLst_Altro06Yes = New System.Data.DataColumn("ChkLst_Altro06Yes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro06Yes.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_Altro06Yes)
            Me.dcChkLst_Altro06No = New System.Data.DataColumn("ChkLst_Altro06No", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro06No.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_Altro06No)
            Me.dcChkLst_Altro07Cod = New System.Data.DataColumn("ChkLst_Altro07Cod", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro07Cod.MaxLength = 3
            Me.Columns.Add(Me.dcChkLst_Altro07Cod)
            Me.dcChkLst_Altro07Dex = New System.Data.DataColumn("ChkLst_Altro07Dex", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro07Dex.MaxLength = 100
            Me.Columns.Add(Me.dcChkLst_Altro07Dex)
            Me.dcChkLst_Altro07Yes = New System.Data.DataColumn("ChkLst_Altro07Yes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro07Yes.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_Altro07Yes)
            Me.dcChkLst_Altro07No = New System.Data.DataColumn("ChkLst_Altro07No", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro07No.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_Altro07No)
            Me.dcChkLst_Altro08Cod = New System.Data.DataColumn("ChkLst_Altro08Cod", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro08Cod.MaxLength = 3
            Me.Columns.Add(Me.dcChkLst_Altro08Cod)
            Me.dcChkLst_Altro08Dex = New System.Data.DataColumn("ChkLst_Altro08Dex", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro08Dex.MaxLength = 100
            Me.Columns.Add(Me.dcChkLst_Altro08Dex)
            Me.dcChkLst_Altro08Yes = New System.Data.DataColumn("ChkLst_Altro08Yes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro08Yes.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_Altro08Yes)
            Me.dcChkLst_Altro08No = New System.Data.DataColumn("ChkLst_Altro08No", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro08No.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_Altro08No)
            Me.dcChkLst_Altro09Cod = New System.Data.DataColumn("ChkLst_Altro09Cod", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro09Cod.MaxLength = 3
            Me.Columns.Add(Me.dcChkLst_Altro09Cod)
            Me.dcChkLst_Altro09Dex = New System.Data.DataColumn("ChkLst_Altro09Dex", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro09Dex.MaxLength = 100
            Me.Columns.Add(Me.dcChkLst_Altro09Dex)
            Me.dcChkLst_Altro09Yes = New System.Data.DataColumn("ChkLst_Altro09Yes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro09Yes.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_Altro09Yes)
            Me.dcChkLst_Altro09No = New System.Data.DataColumn("ChkLst_Altro09No", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro09No.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_Altro09No)
            ' Altro10 is the last group. Numbering past 10 finds no column.
            Me.dcChkLst_Altro10Cod = New System.Data.DataColumn("ChkLst_Altro10Cod", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro10Cod.MaxLength = 3
            Me.Columns.Add(Me.dcChkLst_Altro10Cod)
            Me.dcChkLst_Altro10Dex = New System.Data.DataColumn("ChkLst_Altro10Dex", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro10Dex.MaxLength = 100
            Me.Columns.Add(Me.dcChkLst_Altro10Dex)
            Me.dcChkLst_Altro10Yes = New System.Data.DataColumn("ChkLst_Altro10Yes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro10Yes.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_Altro10Yes)
            Me.dcChkLst_Altro10No = New System.Data.DataColumn("ChkLst_Altro10No", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_Altro10No.MaxLength = 1
            ' ChkLst_Altro10No closes the Altro run at position 475, which is 436 + 40 - 1.
            Me.Columns.Add(Me.dcChkLst_Altro10No)
            ' ProvConv is Short. DatVarConv and OraVarConv that follow are strings of 8 and 6
            ' characters.
            Me.dcProvConv = New System.Data.DataColumn("ProvConv", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' ProvConv takes position 476.
            Me.Columns.Add(Me.dcProvConv)
            ' From here each 8-character date column is followed directly by bridator 6-character
            ' time partner. That layout holds through OraVarFTmp_CNM, and again for the Soci,
            ' ImpCaFi and ImpPDS pairs further down.
            Me.dcDatVarConv = New System.Data.DataColumn("DatVarConv", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarConv.MaxLength = 8
            ' DatVarConv takes position 477, with OraVarConv at 478. The eight-character columns
            ' fall at 477, 479 and 481.
            Me.Columns.Add(Me.dcDatVarConv)
            Me.dcOraVarConv = New System.Data.DataColumn("OraVarConv", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarConv.MaxLength = 6
            Me.Columns.Add(Me.dcOraVarConv)
            Me.dcDatVarOmn = New System.Data.DataColumn("DatVarOmn", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarOmn.MaxLength = 8
            Me.Columns.Add(Me.dcDatVarOmn)
            Me.dcOraVarOmn = New System.Data.DataColumn("OraVarOmn", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarOmn.MaxLength = 6
            Me.Columns.Add(Me.dcOraVarOmn)
            Me.dcDatVarPerd = New System.Data.DataColumn("DatVarPerd", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarPerd.MaxLength = 8
            ' DatVarPerd takes position 481 and OraVarPerd position 482.
            Me.Columns.Add(Me.dcDatVarPerd)
            Me.dcOraVarPerd = New System.Data.DataColumn("OraVarPerd", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarPerd.MaxLength = 6
            Me.Columns.Add(Me.dcOraVarPerd)
            Me.dcNoTrasfDaF24 = New System.Data.DataColumn("NoTrasfDaF24", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcNoTrasfDaF24.MaxLength = 1
            ' NoTrasfDaF24 takes position 483 and breaks the even and odd alternation. A walk that
            ' assumes every second column from 477 onward is eight characters wide would read this
            ' one-character column at 483. The next eight-character column, Var_DataF24, is at
            ' 484.
            Me.Columns.Add(Me.dcNoTrasfDaF24)
            ' The pairs from here to Var_OraContab are named Var_Data.../Var_Ora... rather than
            ' DatVar.../OraVar.... A name built as "DatVar" & "F24" matches nothing and Columns()
            ' returns Nothing. DatVarTraIva keeps the other pattern, so the two naming styles
            ' alternate within the same run.
            Me.dcVar_DataF24 = New System.Data.DataColumn("Var_DataF24", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVar_DataF24.MaxLength = 8
            ' Var_DataF24 takes position 484 and Var_OraF24 position 485.
            Me.Columns.Add(Me.dcVar_DataF24)
            Me.dcVar_OraF24 = New System.Data.DataColumn("Var_OraF24", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVar_OraF24.MaxLength = 6
            Me.Columns.Add(Me.dcVar_OraF24)
            Me.dcDatVarTraIva = New System.Data.DataColumn("DatVarTraIva", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarTraIva.MaxLength = 8
            ' DatVarTraIva takes position 486, between two Var_ pairs.
            Me.Columns.Add(Me.dcDatVarTraIva)
            Me.dcOraVarTraIva = New System.Data.DataColumn("OraVarTraIva", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarTraIva.MaxLength = 6
            Me.Columns.Add(Me.dcOraVarTraIva)
            Me.dcVar_DataImp = New System.Data.DataColumn("Var_DataImp", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVar_DataImp.MaxLength = 8
            Me.Columns.Add(Me.dcVar_DataImp)
            Me.dcVar_OraImp = New System.Data.DataColumn("Var_OraImp", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVar_OraImp.MaxLength = 6
            Me.Columns.Add(Me.dcVar_OraImp)
            Me.dcVar_DataBil = New System.Data.DataColumn("Var_DataBil", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVar_DataBil.MaxLength = 8
            Me.Columns.Add(Me.dcVar_DataBil)
            Me.dcVar_OraBil = New System.Data.DataColumn("Var_OraBil", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVar_OraBil.MaxLength = 6
            Me.Columns.Add(Me.dcVar_OraBil)
            Me.dcVar_DataContab = New System.Data.DataColumn("Var_DataContab", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVar_DataContab.MaxLength = 8
            Me.Columns.Add(Me.dcVar_DataContab)
            Me.dcVar_OraContab = New System.Data.DataColumn("Var_OraContab", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVar_OraContab.MaxLength = 6
            ' Var_OraContab takes position 493 and closes the last Var_ pair.
            Me.Columns.Add(Me.dcVar_OraContab)
            Me.dcDatVarPaghe = New System.Data.DataColumn("DatVarPaghe", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarPaghe.MaxLength = 8
            Me.Columns.Add(Me.dcDatVarPaghe)
            Me.dcOraVarPaghe = New System.Data.DataColumn("OraVarPaghe", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarPaghe.MaxLength = 6
            Me.Columns.Add(Me.dcOraVarPaghe)
            Me.dcDatVarFornTmp = New System.Data.DataColumn("DatVarFornTmp", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarFornTmp.MaxLength = 8
            Me.Columns.Add(Me.dcDatVarFornTmp)
            Me.dcOraVarFornTmp = New System.Data.DataColumn("OraVarFornTmp", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarFornTmp.MaxLength = 6
            Me.Columns.Add(Me.dcOraVarFornTmp)
            Me.dcDatVarFTmp_IRP = New System.Data.DataColumn("DatVarFTmp_IRP", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarFTmp_IRP.MaxLength = 8
            Me.Columns.Add(Me.dcDatVarFTmp_IRP)
            Me.dcOraVarFTmp_IRP = New System.Data.DataColumn("OraVarFTmp_IRP", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarFTmp_IRP.MaxLength = 6
            Me.Columns.Add(Me.dcOraVarFTmp_IRP)
            Me.dcDatVarFTmp_CNM = New System.Data.DataColumn("DatVarFTmp_CNM", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarFTmp_CNM.MaxLength = 8
            Me.Columns.Add(Me.dcDatVarFTmp_CNM)
            Me.dcOraVarFTmp_CNM = New System.Data.DataColumn("OraVarFTmp_CNM", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarFTmp_CNM.MaxLength = 6
            ' OraVarFTmp_CNM takes position 501 and closes the run of 8- and 6-character pairs
            ' that began at 477.
            Me.Columns.Add(Me.dcOraVarFTmp_CNM)
            ' Provenienza is Short, like ProvConv earlier. A character code assigned here has to
            ' convert to a number.
            Me.dcProvenienza = New System.Data.DataColumn("Provenienza", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' Provenienza takes position 502.
            Me.Columns.Add(Me.dcProvenienza)
            ' The TraSoc tri-state group is added after Provenienza, well outside the main
            ' tri-state run. Bridator date and time pair, DatVarSoci and OraVarSoci, follows right
            ' after it.
            Me.dcChkLst_TraSocYes = New System.Data.DataColumn("ChkLst_TraSocYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_TraSocYes.MaxLength = 1
            ' ChkLst_TraSocYes, No and UnNec take positions 503 to 505. They keep the Yes, No,
            ' UnNec order of the main tri-state run, although that run ended at 435.
            Me.Columns.Add(Me.dcChkLst_TraSocYes)
            Me.dcChkLst_TraSocNo = New System.Data.DataColumn("ChkLst_TraSocNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_TraSocNo.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_TraSocNo)
            Me.dcChkLst_TraSocUnNec = New System.Data.DataColumn("ChkLst_TraSocUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_TraSocUnNec.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_TraSocUnNec)
            Me.dcDatVarSoci = New System.Data.DataColumn("DatVarSoci", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarSoci.MaxLength = 8
            Me.Columns.Add(Me.dcDatVarSoci)
            Me.dcOraVarSoci = New System.Data.DataColumn("OraVarSoci", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarSoci.MaxLength = 6
            ' DatVarSoci and OraVarSoci take positions 506 and 507.
            Me.Columns.Add(Me.dcOraVarSoci)
            ' PeriodoUtDal and PeriodoUtAl take 6 characters each, narrower than the 8 used by the
            ' date columns around them.
            Me.dcPeriodoUtDal = New System.Data.DataColumn("PeriodoUtDal", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcPeriodoUtDal.MaxLength = 6
            Me.Columns.Add(Me.dcPeriodoUtDal)
            Me.dcPeriodoUtAl = New System.Data.DataColumn("PeriodoUtAl", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcPeriodoUtAl.MaxLength = 6
            ' PeriodoUtDal and PeriodoUtAl take positions 508 and 509. Both are six characters
            ' wide, the same width as the Ora columns, not the Dat columns.
            Me.Columns.Add(Me.dcPeriodoUtAl)
            ' ChkLst_TraImpCalc is Short, unlike the one-character ChkLst_ columns around it. A
            ' digit string such as "1" is converted, but a letter fails the Int16 conversion and
            ' is refused.
            Me.dcChkLst_TraImpCalc = New System.Data.DataColumn("ChkLst_TraImpCalc", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' ChkLst_TraImpCalc takes position 510.
            Me.Columns.Add(Me.dcChkLst_TraImpCalc)
            ' NumE_TSezT50, Num_TerRF and Num_FabRF are Short counts. A count above 32767 is
            ' refused.
            Me.dcNumE_TSezT50 = New System.Data.DataColumn("NumE_TSezT50", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcNumE_TSezT50)
            Me.dcNum_TerRF = New System.Data.DataColumn("Num_TerRF", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcNum_TerRF)
            Me.dcNum_FabRF = New System.Data.DataColumn("Num_FabRF", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' NumE_TSezT50, Num_TerRF and Num_FabRF take positions 511 to 513. The first has no
            ' underscore after "Num", the other two do, so a name built from "Num_" & "E_TSezT50"
            ' matches no column.
            Me.Columns.Add(Me.dcNum_FabRF)
            ' StabOrg and SocNoRes are independent one-character columns.
            Me.dcStabOrg = New System.Data.DataColumn("StabOrg", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcStabOrg.MaxLength = 1
            Me.Columns.Add(Me.dcStabOrg)
            Me.dcSocNoRes = New System.Data.DataColumn("SocNoRes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcSocNoRes.MaxLength = 1
            ' StabOrg and SocNoRes take positions 514 and 515.
            Me.Columns.Add(Me.dcSocNoRes)
            ' DicCompilata and DicCompilata_Irap are one-character columns. Their suffix is
            ' spelled "_Irap".
            Me.dcDicCompilata = New System.Data.DataColumn("DicCompilata", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDicCompilata.MaxLength = 1
            Me.Columns.Add(Me.dcDicCompilata)
            Me.dcDicCompilata_Irap = New System.Data.DataColumn("DicCompilata_Irap", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDicCompilata_Irap.MaxLength = 1
            ' DicCompilata and DicCompilata_Irap take positions 516 and 517.
            Me.Columns.Add(Me.dcDicCompilata_Irap)
            ' Infedele and Infedele_Irap are Short, while DicCompilata and DicCompilata_Irap just
            ' above are one-character strings.
            Me.dcInfedele = New System.Data.DataColumn("Infedele", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcInfedele)
            Me.dcInfedele_Irap = New System.Data.DataColumn("Infedele_Irap", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' Infedele and Infedele_Irap take positions 518 and 519.
            Me.Columns.Add(Me.dcInfedele_Irap)
            ' CollegamentoStudi is one character.
            Me.dcCollegamentoStudi = New System.Data.DataColumn("CollegamentoStudi", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCollegamentoStudi.MaxLength = 1
            ' CollegamentoStudi takes position 520.
            Me.Columns.Add(Me.dcCollegamentoStudi)
            ' StatoMessaggiRedd and StatoMessaggiIrap are Short. They open the StatoMessaggi
            ' family, which continues after PresTardiva.
            Me.dcStatoMessaggiRedd = New System.Data.DataColumn("StatoMessaggiRedd", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoMessaggiRedd)
            Me.dcStatoMessaggiIrap = New System.Data.DataColumn("StatoMessaggiIrap", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' StatoMessaggiRedd and StatoMessaggiIrap take positions 521 and 522. The next
            ' StatoMessaggi column, StatoMessaggiCNM, comes 79 positions later at 601.
            Me.Columns.Add(Me.dcStatoMessaggiIrap)
            ' From here the ChkLst_ groups are pairs, Yes then No, with no UnNec column. There are
            ' 20 pairs, 40 columns, ending before DatChkLst_Redd.
            Me.dcChkLst_LibriContYes = New System.Data.DataColumn("ChkLst_LibriContYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_LibriContYes.MaxLength = 1
            ' ChkLst_LibriContYes opens the Yes/No pair run at position 523. Pair k, counted from
            ' 1, has Yes at 523 + 2 × (k - 1). VistoCon is pair 20, at 561 and 562.
            Me.Columns.Add(Me.dcChkLst_LibriContYes)
            Me.dcChkLst_LibriContNo = New System.Data.DataColumn("ChkLst_LibriContNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_LibriContNo.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_LibriContNo)
            Me.dcChkLst_LibroGiorYes = New System.Data.DataColumn("ChkLst_LibroGiorYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_LibroGiorYes.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_LibroGiorYes)
            Me.dcChkLst_LibroGiorNo = New System.Data.DataColumn("ChkLst_LibroGiorNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_LibroGiorNo.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_LibroGiorNo)
            Me.dcChkLst_RegBeniYes = New System.Data.DataColumn("ChkLst_RegBeniYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_RegBeniYes.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_RegBeniYes)
            Me.dcChkLst_RegBeniNo = New System.Data.DataColumn("ChkLst_RegBeniNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_RegBeniNo.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_RegBeniNo)
            Me.dcChkLst_LibroInveYes = New System.Data.DataColumn("ChkLst_LibroInveYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_LibroInveYes.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_LibroInveYes)
            Me.dcChkLst_LibroInveNo = New System.Data.DataColumn("ChkLst_LibroInveNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_LibroInveNo.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_LibroInveNo)
            Me.dcChkLst_ScritContYes = New System.Data.DataColumn("ChkLst_ScritContYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ScritContYes.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_ScritContYes)
            Me.dcChkLst_ScritContNo = New System.Data.DataColumn("ChkLst_ScritContNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ScritContNo.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_ScritContNo)
            Me.dcChkLst_RegScrittYes = New System.Data.DataColumn("ChkLst_RegScrittYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_RegScrittYes.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_RegScrittYes)
            Me.dcChkLst_RegScrittNo = New System.Data.DataColumn("ChkLst_RegScrittNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_RegScrittNo.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_RegScrittNo)
            Me.dcChkLst_DepBilYes = New System.Data.DataColumn("ChkLst_DepBilYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_DepBilYes.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_DepBilYes)
            Me.dcChkLst_DepBilNo = New System.Data.DataColumn("ChkLst_DepBilNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_DepBilNo.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_DepBilNo)
            Me.dcChkLst_UtileRFYes = New System.Data.DataColumn("ChkLst_UtileRFYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_UtileRFYes.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_UtileRFYes)
            Me.dcChkLst_UtileRFNo = New System.Data.DataColumn("ChkLst_UtileRFNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_UtileRFNo.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_UtileRFNo)
            Me.dcChkLst_RettFiscFYes = New System.Data.DataColumn("ChkLst_RettFiscFYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_RettFiscFYes.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_RettFiscFYes)
            Me.dcChkLst_RettFiscFNo = New System.Data.DataColumn("ChkLst_RettFiscFNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_RettFiscFNo.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_RettFiscFNo)
            Me.dcChkLst_RettFiscGYes = New System.Data.DataColumn("ChkLst_RettFiscGYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_RettFiscGYes.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_RettFiscGYes)
            Me.dcChkLst_RettFiscGNo = New System.Data.DataColumn("ChkLst_RettFiscGNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_RettFiscGNo.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_RettFiscGNo)
            Me.dcChkLst_CredEmergYes = New System.Data.DataColumn("ChkLst_CredEmergYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_CredEmergYes.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_CredEmergYes)
            Me.dcChkLst_CredEmergNo = New System.Data.DataColumn("ChkLst_CredEmergNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_CredEmergNo.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_CredEmergNo)
            Me.dcChkLst_CompAnnoYes = New System.Data.DataColumn("ChkLst_CompAnnoYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_CompAnnoYes.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_CompAnnoYes)
            Me.dcChkLst_CompAnnoNo = New System.Data.DataColumn("ChkLst_CompAnnoNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_CompAnnoNo.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_CompAnnoNo)
            Me.dcChkLst_ConF24SalYes = New System.Data.DataColumn("ChkLst_ConF24SalYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ConF24SalYes.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_ConF24SalYes)
            Me.dcChkLst_ConF24SalNo = New System.Data.DataColumn("ChkLst_ConF24SalNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ConF24SalNo.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_ConF24SalNo)
            Me.dcChkLst_ConF24AccYes = New System.Data.DataColumn("ChkLst_ConF24AccYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ConF24AccYes.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_ConF24AccYes)
            Me.dcChkLst_ConF24AccNo = New System.Data.DataColumn("ChkLst_ConF24AccNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ConF24AccNo.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_ConF24AccNo)
            Me.dcChkLst_RitenSubYes = New System.Data.DataColumn("ChkLst_RitenSubYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_RitenSubYes.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_RitenSubYes)
            Me.dcChkLst_RitenSubNo = New System.Data.DataColumn("ChkLst_RitenSubNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_RitenSubNo.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_RitenSubNo)
            Me.dcChkLst_CreImpIndYes = New System.Data.DataColumn("ChkLst_CreImpIndYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_CreImpIndYes.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_CreImpIndYes)
            Me.dcChkLst_CreImpIndNo = New System.Data.DataColumn("ChkLst_CreImpIndNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_CreImpIndNo.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_CreImpIndNo)
            Me.dcChkLst_PerdPregYes = New System.Data.DataColumn("ChkLst_PerdPregYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_PerdPregYes.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_PerdPregYes)
            Me.dcChkLst_PerdPregNo = New System.Data.DataColumn("ChkLst_PerdPregNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_PerdPregNo.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_PerdPregNo)
            Me.dcChkLst_UtiPerPreYes = New System.Data.DataColumn("ChkLst_UtiPerPreYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_UtiPerPreYes.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_UtiPerPreYes)
            Me.dcChkLst_UtiPerPreNo = New System.Data.DataColumn("ChkLst_UtiPerPreNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_UtiPerPreNo.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_UtiPerPreNo)
            Me.dcChkLst_ContrPosYes = New System.Data.DataColumn("ChkLst_ContrPosYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ContrPosYes.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_ContrPosYes)
            Me.dcChkLst_ContrPosNo = New System.Data.DataColumn("ChkLst_ContrPosNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ContrPosNo.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_ContrPosNo)
            Me.dcChkLst_VistoConYes = New System.Data.DataColumn("ChkLst_VistoConYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_VistoConYes.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_VistoConYes)
            Me.dcChkLst_VistoConNo = New System.Data.DataColumn("ChkLst_VistoConNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_VistoConNo.MaxLength = 1
            ' ChkLst_VistoConNo closes the pair run at position 562.
            Me.Columns.Add(Me.dcChkLst_VistoConNo)
            ' DatChkLst_Redd closes the ChkLst_ pair block with an 8-character date.
            ' DatChkLst_Irap plays the same role after the ChkLstI_ block.
            Me.dcDatChkLst_Redd = New System.Data.DataColumn("DatChkLst_Redd", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatChkLst_Redd.MaxLength = 8
            ' DatChkLst_Redd takes position 563.
            Me.Columns.Add(Me.dcDatChkLst_Redd)
            ' ChkLstI_ pairs share many item names with the ChkLst_ pairs above, but the lists
            ' differ. BilIrap, DedIrap and RettFiscI exist only here. UtileRF, RettFiscF,
            ' RettFiscG, RitenSub, CreImpInd, PerdPreg and UtiPerPre exist only in the ChkLst_
            ' block. A single name list used with both prefixes finds columns only for the shared
            ' entries: 16 pairs here against 20 there.
            Me.dcChkLstI_LibriContYes = New System.Data.DataColumn("ChkLstI_LibriContYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLstI_LibriContYes.MaxLength = 1
            ' ChkLstI_LibriContYes opens the ChkLstI_ run at position 564. Its 16 pairs cover 564
            ' to 595. A StartsWith("ChkLst") scan without the underscore returns both runs and
            ' every ChkLst_ tri-state column. Its 13 shared item names account for 26 columns in
            ' each run.
            Me.Columns.Add(Me.dcChkLstI_LibriContYes)
            Me.dcChkLstI_LibriContNo = New System.Data.DataColumn("ChkLstI_LibriContNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLstI_LibriContNo.MaxLength = 1
            Me.Columns.Add(Me.dcChkLstI_LibriContNo)
            Me.dcChkLstI_LibroGiorYes = New System.Data.DataColumn("ChkLstI_LibroGiorYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLstI_LibroGiorYes.MaxLength = 1
            Me.Columns.Add(Me.dcChkLstI_LibroGiorYes)
            Me.dcChkLstI_LibroGiorNo = New System.Data.DataColumn("ChkLstI_LibroGiorNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLstI_LibroGiorNo.MaxLength = 1
            Me.Columns.Add(Me.dcChkLstI_LibroGiorNo)
            Me.dcChkLstI_RegBeniYes = New System.Data.DataColumn("ChkLstI_RegBeniYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLstI_RegBeniYes.MaxLength = 1
            Me.Columns.Add(Me.dcChkLstI_RegBeniYes)
            Me.dcChkLstI_RegBeniNo = New System.Data.DataColumn("ChkLstI_RegBeniNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLstI_RegBeniNo.MaxLength = 1
            Me.Columns.Add(Me.dcChkLstI_RegBeniNo)
            Me.dcChkLstI_LibroInveYes = New System.Data.DataColumn("ChkLstI_LibroInveYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLstI_LibroInveYes.MaxLength = 1
            Me.Columns.Add(Me.dcChkLstI_LibroInveYes)
            Me.dcChkLstI_LibroInveNo = New System.Data.DataColumn("ChkLstI_LibroInveNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLstI_LibroInveNo.MaxLength = 1
            Me.Columns.Add(Me.dcChkLstI_LibroInveNo)
            Me.dcChkLstI_ScritContYes = New System.Data.DataColumn("ChkLstI_ScritContYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLstI_ScritContYes.MaxLength = 1
            Me.Columns.Add(Me.dcChkLstI_ScritContYes)
            Me.dcChkLstI_ScritContNo = New System.Data.DataColumn("ChkLstI_ScritContNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLstI_ScritContNo.MaxLength = 1
            Me.Columns.Add(Me.dcChkLstI_ScritContNo)
            Me.dcChkLstI_RegScrittYes = New System.Data.DataColumn("ChkLstI_RegScrittYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLstI_RegScrittYes.MaxLength = 1
            Me.Columns.Add(Me.dcChkLstI_RegScrittYes)
            Me.dcChkLstI_RegScrittNo = New System.Data.DataColumn("ChkLstI_RegScrittNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLstI_RegScrittNo.MaxLength = 1
            Me.Columns.Add(Me.dcChkLstI_RegScrittNo)
            Me.dcChkLstI_DepBilYes = New System.Data.DataColumn("ChkLstI_DepBilYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLstI_DepBilYes.MaxLength = 1
            Me.Columns.Add(Me.dcChkLstI_DepBilYes)
            Me.dcChkLstI_DepBilNo = New System.Data.DataColumn("ChkLstI_DepBilNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLstI_DepBilNo.MaxLength = 1
            Me.Columns.Add(Me.dcChkLstI_DepBilNo)
            Me.dcChkLstI_BilIrapYes = New System.Data.DataColumn("ChkLstI_BilIrapYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLstI_BilIrapYes.MaxLength = 1
            ' ChkLstI_BilIrap, ChkLstI_DedIrap and ChkLstI_RettFiscI have no ChkLst_ partner. A
            ' loop that swaps the prefix gets Nothing back from Columns() for all three.
            Me.Columns.Add(Me.dcChkLstI_BilIrapYes)
            Me.dcChkLstI_BilIrapNo = New System.Data.DataColumn("ChkLstI_BilIrapNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLstI_BilIrapNo.MaxLength = 1
            Me.Columns.Add(Me.dcChkLstI_BilIrapNo)
            Me.dcChkLstI_DedIrapYes = New System.Data.DataColumn("ChkLstI_DedIrapYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLstI_DedIrapYes.MaxLength = 1
            Me.Columns.Add(Me.dcChkLstI_DedIrapYes)
            Me.dcChkLstI_DedIrapNo = New System.Data.DataColumn("ChkLstI_DedIrapNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLstI_DedIrapNo.MaxLength = 1
            Me.Columns.Add(Me.dcChkLstI_DedIrapNo)
            Me.dcChkLstI_RettFiscIYes = New System.Data.DataColumn("ChkLstI_RettFiscIYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLstI_RettFiscIYes.MaxLength = 1
            Me.Columns.Add(Me.dcChkLstI_RettFiscIYes)
            Me.dcChkLstI_RettFiscINo = New System.Data.DataColumn("ChkLstI_RettFiscINo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLstI_RettFiscINo.MaxLength = 1
            Me.Columns.Add(Me.dcChkLstI_RettFiscINo)
            Me.dcChkLstI_CredEmergYes = New System.Data.DataColumn("ChkLstI_CredEmergYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLstI_CredEmergYes.MaxLength = 1
            Me.Columns.Add(Me.dcChkLstI_CredEmergYes)
            Me.dcChkLstI_CredEmergNo = New System.Data.DataColumn("ChkLstI_CredEmergNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLstI_CredEmergNo.MaxLength = 1
            Me.Columns.Add(Me.dcChkLstI_CredEmergNo)
            Me.dcChkLstI_CompAnnoYes = New System.Data.DataColumn("ChkLstI_CompAnnoYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLstI_CompAnnoYes.MaxLength = 1
            Me.Columns.Add(Me.dcChkLstI_CompAnnoYes)
            Me.dcChkLstI_CompAnnoNo = New System.Data.DataColumn("ChkLstI_CompAnnoNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLstI_CompAnnoNo.MaxLength = 1
            Me.Columns.Add(Me.dcChkLstI_CompAnnoNo)
            Me.dcChkLstI_ConF24SalYes = New System.Data.DataColumn("ChkLstI_ConF24SalYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLstI_ConF24SalYes.MaxLength = 1
            Me.Columns.Add(Me.dcChkLstI_ConF24SalYes)
            Me.dcChkLstI_ConF24SalNo = New System.Data.DataColumn("ChkLstI_ConF24SalNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLstI_ConF24SalNo.MaxLength = 1
            Me.Columns.Add(Me.dcChkLstI_ConF24SalNo)
            Me.dcChkLstI_ConF24AccYes = New System.Data.DataColumn("ChkLstI_ConF24AccYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLstI_ConF24AccYes.MaxLength = 1
            Me.Columns.Add(Me.dcChkLstI_ConF24AccYes)
            Me.dcChkLstI_ConF24AccNo = New System.Data.DataColumn("ChkLstI_ConF24AccNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLstI_ConF24AccNo.MaxLength = 1
            Me.Columns.Add(Me.dcChkLstI_ConF24AccNo)
            Me.dcChkLstI_ContrPosYes = New System.Data.DataColumn("ChkLstI_ContrPosYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLstI_ContrPosYes.MaxLength = 1
            Me.Columns.Add(Me.dcChkLstI_ContrPosYes)
            Me.dcChkLstI_ContrPosNo = New System.Data.DataColumn("ChkLstI_ContrPosNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLstI_ContrPosNo.MaxLength = 1
            Me.Columns.Add(Me.dcChkLstI_ContrPosNo)
            Me.dcChkLstI_VistoConYes = New System.Data.DataColumn("ChkLstI_VistoConYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLstI_VistoConYes.MaxLength = 1
            Me.Columns.Add(Me.dcChkLstI_VistoConYes)
            Me.dcChkLstI_VistoConNo = New System.Data.DataColumn("ChkLstI_VistoConNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLstI_VistoConNo.MaxLength = 1
            ' ChkLstI_VistoConNo closes the ChkLstI_ run at position 595.
            Me.Columns.Add(Me.dcChkLstI_VistoConNo)
            ' DatChkLst_Irap is 8 characters wide, matching DatChkLst_Redd.
            Me.dcDatChkLst_Irap = New System.Data.DataColumn("DatChkLst_Irap", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatChkLst_Irap.MaxLength = 8
            ' DatChkLst_Irap takes position 596. Its name carries "_Irap" as a suffix, while the
            ' run it follows uses the prefix "ChkLstI_". The two spellings cannot be derived from
            ' each other by a fixed rule.
            Me.Columns.Add(Me.dcDatChkLst_Irap)
            ' FromPCH4 and Art13Bis are one-character columns that accept DBNull.
            Me.dcFromPCH4 = New System.Data.DataColumn("FromPCH4", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFromPCH4.MaxLength = 1
            Me.Columns.Add(Me.dcFromPCH4)
            Me.dcArt13Bis = New System.Data.DataColumn("Art13Bis", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcArt13Bis.MaxLength = 1
            ' FromPCH4 and Art13Bis take positions 597 and 598.
            Me.Columns.Add(Me.dcArt13Bis)
            ' PresTardiva and PresTardiva_Irap are Short. They sit between the one-character flags
            ' and the StatoMessaggi run.
            Me.dcPresTardiva = New System.Data.DataColumn("PresTardiva", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPresTardiva)
            Me.dcPresTardiva_Irap = New System.Data.DataColumn("PresTardiva_Irap", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' PresTardiva and PresTardiva_Irap take positions 599 and 600.
            Me.Columns.Add(Me.dcPresTardiva_Irap)
            ' The StatoMessaggi columns are all Short and accept DBNull. This run of 48 columns is
            ' one of three places where they are declared: Redd and Irap sit earlier, and NF
            ' through INTCORR come later. The numbered forms are written RI2, RO2 and RV2 with no
            ' underscore, unlike S_RichI_2 and bridator kin. A name built with "_2" finds nothing
            ' here.
            Me.dcStatoMessaggiCNM = New System.Data.DataColumn("StatoMessaggiCNM", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' StatoMessaggiCNM opens a run of 48 Short columns at position 601. The run covers 601
            ' to 648.
            Me.Columns.Add(Me.dcStatoMessaggiCNM)
            Me.dcStatoMessaggiAC = New System.Data.DataColumn("StatoMessaggiAC", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoMessaggiAC)
            Me.dcStatoMessaggiACC = New System.Data.DataColumn("StatoMessaggiACC", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' A StartsWith("StatoMessaggiAC") scan returns both StatoMessaggiAC and
            ' StatoMessaggiACC, so the longer name has to be matched exactly.
            Me.Columns.Add(Me.dcStatoMessaggiACC)
            Me.dcStatoMessaggiANA = New System.Data.DataColumn("StatoMessaggiANA", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoMessaggiANA)
            Me.dcStatoMessaggiCE = New System.Data.DataColumn("StatoMessaggiCE", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoMessaggiCE)
            Me.dcStatoMessaggiCOMP = New System.Data.DataColumn("StatoMessaggiCOMP", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoMessaggiCOMP)
            Me.dcStatoMessaggiDI = New System.Data.DataColumn("StatoMessaggiDI", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoMessaggiDI)
            Me.dcStatoMessaggiDIRCAM = New System.Data.DataColumn("StatoMessaggiDIRCAM", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoMessaggiDIRCAM)
            Me.dcStatoMessaggiFC = New System.Data.DataColumn("StatoMessaggiFC", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoMessaggiFC)
            Me.dcStatoMessaggiGC = New System.Data.DataColumn("StatoMessaggiGC", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoMessaggiGC)
            Me.dcStatoMessaggiGN = New System.Data.DataColumn("StatoMessaggiGN", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoMessaggiGN)
            Me.dcStatoMessaggiIC = New System.Data.DataColumn("StatoMessaggiIC", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoMessaggiIC)
            Me.dcStatoMessaggiIE = New System.Data.DataColumn("StatoMessaggiIE", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoMessaggiIE)
            Me.dcStatoMessaggiIK = New System.Data.DataColumn("StatoMessaggiIK", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoMessaggiIK)
            Me.dcStatoMessaggiIMP = New System.Data.DataColumn("StatoMessaggiIMP", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoMessaggiIMP)
            Me.dcStatoMessaggiNI = New System.Data.DataColumn("StatoMessaggiNI", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoMessaggiNI)
            Me.dcStatoMessaggiOP = New System.Data.DataColumn("StatoMessaggiOP", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoMessaggiOP)
            Me.dcStatoMessaggiPN = New System.Data.DataColumn("StatoMessaggiPN", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoMessaggiPN)
            Me.dcStatoMessaggiRA = New System.Data.DataColumn("StatoMessaggiRA", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoMessaggiRA)
            Me.dcStatoMessaggiRB = New System.Data.DataColumn("StatoMessaggiRB", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoMessaggiRB)
            Me.dcStatoMessaggiRC = New System.Data.DataColumn("StatoMessaggiRC", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoMessaggiRC)
            Me.dcStatoMessaggiRD = New System.Data.DataColumn("StatoMessaggiRD", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoMessaggiRD)
            Me.dcStatoMessaggiRE = New System.Data.DataColumn("StatoMessaggiRE", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoMessaggiRE)
            Me.dcStatoMessaggiRF = New System.Data.DataColumn("StatoMessaggiRF", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoMessaggiRF)
            Me.dcStatoMessaggiRG = New System.Data.DataColumn("StatoMessaggiRG", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoMessaggiRG)
            Me.dcStatoMessaggiRH = New System.Data.DataColumn("StatoMessaggiRH", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoMessaggiRH)
            Me.dcStatoMessaggiRI = New System.Data.DataColumn("StatoMessaggiRI", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoMessaggiRI)
            Me.dcStatoMessaggiRI2 = New System.Data.DataColumn("StatoMessaggiRI2", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' StatoMessaggiRI2 takes position 629, directly after StatoMessaggiRI at 628. A
            ' StartsWith("StatoMessaggiRI") scan returns both.
            Me.Columns.Add(Me.dcStatoMessaggiRI2)
            Me.dcStatoMessaggiRJ = New System.Data.DataColumn("StatoMessaggiRJ", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoMessaggiRJ)
            Me.dcStatoMessaggiRK = New System.Data.DataColumn("StatoMessaggiRK", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoMessaggiRK)
            Me.dcStatoMessaggiRL = New System.Data.DataColumn("StatoMessaggiRL", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoMessaggiRL)
            Me.dcStatoMessaggiRM = New System.Data.DataColumn("StatoMessaggiRM", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoMessaggiRM)
            Me.dcStatoMessaggiRN = New System.Data.DataColumn("StatoMessaggiRN", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoMessaggiRN)
            Me.dcStatoMessaggiRO = New System.Data.DataColumn("StatoMessaggiRO", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoMessaggiRO)
            Me.dcStatoMessaggiRO2 = New System.Data.DataColumn("StatoMessaggiRO2", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoMessaggiRO2)
            Me.dcStatoMessaggiRQ = New System.Data.DataColumn("StatoMessaggiRQ", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoMessaggiRQ)
            Me.dcStatoMessaggiRS = New System.Data.DataColumn("StatoMessaggiRS", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoMessaggiRS)
            Me.dcStatoMessaggiRT = New System.Data.DataColumn("StatoMessaggiRT", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoMessaggiRT)
            Me.dcStatoMessaggiRU = New System.Data.DataColumn("StatoMessaggiRU", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoMessaggiRU)
            Me.dcStatoMessaggiRV = New System.Data.DataColumn("StatoMessaggiRV", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoMessaggiRV)
            Me.dcStatoMessaggiRV2 = New System.Data.DataColumn("StatoMessaggiRV2", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoMessaggiRV2)
            Me.dcStatoMessaggiRW = New System.Data.DataColumn("StatoMessaggiRW", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoMessaggiRW)
            Me.dcStatoMessaggiRX = New System.Data.DataColumn("StatoMessaggiRX", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoMessaggiRX)
            Me.dcStatoMessaggiRZ = New System.Data.DataColumn("StatoMessaggiRZ", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoMessaggiRZ)
            Me.dcStatoMessaggiSOCNOOP = New System.Data.DataColumn("StatoMessaggiSOCNOOP", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' StatoMessaggiSOCNOOP is written in capitals, while S_RichSocNoOp and its kin use
            ' mixed case. Columns() still resolves the mixed-case spelling through its
            ' case-insensitive fallback, but XML element matching does not.
            Me.Columns.Add(Me.dcStatoMessaggiSOCNOOP)
            Me.dcStatoMessaggiTN = New System.Data.DataColumn("StatoMessaggiTN", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoMessaggiTN)
            Me.dcStatoMessaggiTR = New System.Data.DataColumn("StatoMessaggiTR", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoMessaggiTR)
            Me.dcStatoMessaggiVO = New System.Data.DataColumn("StatoMessaggiVO", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' StatoMessaggiVO closes the 48-column run at position 648, which is 601 + 48 - 1.
            Me.Columns.Add(Me.dcStatoMessaggiVO)
            ' The ImpCaFi date pair comes before bridator checklist group. For ImpPDS the pair
            ' also comes first, so both follow the same date, group, result order.
            Me.dcDatVarImpCaFi = New System.Data.DataColumn("DatVarImpCaFi", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarImpCaFi.MaxLength = 8
            ' DatVarImpCaFi takes position 649 and OraVarImpCaFi position 650.
            Me.Columns.Add(Me.dcDatVarImpCaFi)
            Me.dcOraVarImpCaFi = New System.Data.DataColumn("OraVarImpCaFi", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarImpCaFi.MaxLength = 6
            Me.Columns.Add(Me.dcOraVarImpCaFi)
            ' The ImpCaFi group keeps the Yes, No, UnNec order.
            Me.dcChkLst_ImpCaFiYes = New System.Data.DataColumn("ChkLst_ImpCaFiYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ImpCaFiYes.MaxLength = 1
            ' ChkLst_ImpCaFiYes, No and UnNec take positions 651 to 653.
            Me.Columns.Add(Me.dcChkLst_ImpCaFiYes)
            Me.dcChkLst_ImpCaFiNo = New System.Data.DataColumn("ChkLst_ImpCaFiNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ImpCaFiNo.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_ImpCaFiNo)
            Me.dcChkLst_ImpCaFiUnNec = New System.Data.DataColumn("ChkLst_ImpCaFiUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ImpCaFiUnNec.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_ImpCaFiUnNec)
            ' ImpCasFiscEseguito spells bridator stem "ImpCasFisc", while the date pair and
            ' checklist group above use "ImpCaFi". A name derived from one stem does not find the
            ' other.
            Me.dcImpCasFiscEseguito = New System.Data.DataColumn("ImpCasFiscEseguito", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcImpCasFiscEseguito.MaxLength = 1
            ' ImpCasFiscEseguito takes position 654.
            Me.Columns.Add(Me.dcImpCasFiscEseguito)
            ' DatPresDich and DatPresDich_IRAP are 8 characters each.
            Me.dcDatPresDich = New System.Data.DataColumn("DatPresDich", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatPresDich.MaxLength = 8
            Me.Columns.Add(Me.dcDatPresDich)
            Me.dcDatPresDich_IRAP = New System.Data.DataColumn("DatPresDich_IRAP", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatPresDich_IRAP.MaxLength = 8
            ' DatPresDich and DatPresDich_IRAP take positions 655 and 656.
            Me.Columns.Add(Me.dcDatPresDich_IRAP)
            ' These fifteen Short columns share their suffixes with the M_Rich and M_Comp blocks,
            ' but not their order. Here CC, CN, CK and CS come before MF through MC, while in the
            ' M_ blocks they come last. Pairing by name lines the columns up; pairing by offset
            ' does not.
            Me.dcStatoMessaggiNF = New System.Data.DataColumn("StatoMessaggiNF", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' StatoMessaggiNF takes position 657. This run covers 657 to 670. StatoMessaggiNF,
            ' M_RichNF at 184 and M_CompNF at 198 share only the NF suffix. Finding one from
            ' another means rebuilding the name, never adding an offset.
            Me.Columns.Add(Me.dcStatoMessaggiNF)
            Me.dcStatoMessaggiNX = New System.Data.DataColumn("StatoMessaggiNX", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoMessaggiNX)
            Me.dcStatoMessaggiNR = New System.Data.DataColumn("StatoMessaggiNR", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoMessaggiNR)
            Me.dcStatoMessaggiNE = New System.Data.DataColumn("StatoMessaggiNE", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoMessaggiNE)
            Me.dcStatoMessaggiNC = New System.Data.DataColumn("StatoMessaggiNC", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoMessaggiNC)
            Me.dcStatoMessaggiCC = New System.Data.DataColumn("StatoMessaggiCC", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoMessaggiCC)
            Me.dcStatoMessaggiCN = New System.Data.DataColumn("StatoMessaggiCN", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoMessaggiCN)
            Me.dcStatoMessaggiCK = New System.Data.DataColumn("StatoMessaggiCK", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoMessaggiCK)
            Me.dcStatoMessaggiCS = New System.Data.DataColumn("StatoMessaggiCS", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoMessaggiCS)
            Me.dcStatoMessaggiMF = New System.Data.DataColumn("StatoMessaggiMF", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoMessaggiMF)
            Me.dcStatoMessaggiMX = New System.Data.DataColumn("StatoMessaggiMX", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoMessaggiMX)
            Me.dcStatoMessaggiMR = New System.Data.DataColumn("StatoMessaggiMR", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoMessaggiMR)
            Me.dcStatoMessaggiME = New System.Data.DataColumn("StatoMessaggiME", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoMessaggiME)
            Me.dcStatoMessaggiMC = New System.Data.DataColumn("StatoMessaggiMC", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' StatoMessaggiMC closes this run at position 670.
            Me.Columns.Add(Me.dcStatoMessaggiMC)
            ' StatoMessaggiINTCORR is upper case, while the four IntCorr flag columns below use
            ' mixed case. Columns() by name falls back to a case-insensitive match when no exact
            ' one exists. XML element names are compared exactly, so the casing must stay as
            ' declared.
            Me.dcStatoMessaggiINTCORR = New System.Data.DataColumn("StatoMessaggiINTCORR", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' StatoMessaggiINTCORR takes position 671.
            Me.Columns.Add(Me.dcStatoMessaggiINTCORR)
            ' The IntCorr flags for S_Comp, S_Rich, E_Comp and E_Rich are added here rather than
            ' inside their blocks. Any position range taken from those blocks does not include
            ' them.
            Me.dcS_CompIntCorr = New System.Data.DataColumn("S_CompIntCorr", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_CompIntCorr.MaxLength = 1
            ' S_CompIntCorr takes position 672, then S_RichIntCorr 673, E_CompIntCorr 674 and
            ' E_RichIntCorr 675. Here Comp comes before Rich, the reverse of the main blocks,
            ' where each Rich block precedes its Comp block.
            Me.Columns.Add(Me.dcS_CompIntCorr)
            Me.dcS_RichIntCorr = New System.Data.DataColumn("S_RichIntCorr", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS_RichIntCorr.MaxLength = 1
            Me.Columns.Add(Me.dcS_RichIntCorr)
            Me.dcE_CompIntCorr = New System.Data.DataColumn("E_CompIntCorr", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_CompIntCorr.MaxLength = 1
            Me.Columns.Add(Me.dcE_CompIntCorr)
            Me.dcE_RichIntCorr = New System.Data.DataColumn("E_RichIntCorr", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcE_RichIntCorr.MaxLength = 1
            ' E_RichIntCorr takes position 675 and closes the four IntCorr columns.
            Me.Columns.Add(Me.dcE_RichIntCorr)
            ' ConsideraVersato is Short and accepts DBNull.
            Me.dcConsideraVersato = New System.Data.DataColumn("ConsideraVersato", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' ConsideraVersato takes position 676.
            Me.Columns.Add(Me.dcConsideraVersato)
            ' DataAcc and DataAcc_IRAP take 8 characters. Their names start with "Data", not
            ' "Dat".
            Me.dcDataAcc = New System.Data.DataColumn("DataAcc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDataAcc.MaxLength = 8
            Me.Columns.Add(Me.dcDataAcc)
            Me.dcDataAcc_IRAP = New System.Data.DataColumn("DataAcc_IRAP", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDataAcc_IRAP.MaxLength = 8
            ' DataAcc and DataAcc_IRAP take positions 677 and 678. A StartsWith("Dat") scan
            ' returns them together with every DatVar, DatConsegna and DatPresDich column,
            ' whatever their width.
            Me.Columns.Add(Me.dcDataAcc_IRAP)
            ' EsoneroVistoConf is a one-character string, while FlagEsoneroVistoConf is Short. The
            ' same split holds for EsoneroVC_IRAP and FlagEsoneroVC_IRAP. Values cannot be copied
            ' between the two members of a pair without conversion.
            Me.dcEsoneroVistoConf = New System.Data.DataColumn("EsoneroVistoConf", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcEsoneroVistoConf.MaxLength = 1
            Me.Columns.Add(Me.dcEsoneroVistoConf)
            Me.dcFlagEsoneroVistoConf = New System.Data.DataColumn("FlagEsoneroVistoConf", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' EsoneroVistoConf takes position 679 and FlagEsoneroVistoConf position 680. The Flag
            ' member holds a number, so a value read from one cannot be assigned to the other
            ' without conversion.
            Me.Columns.Add(Me.dcFlagEsoneroVistoConf)
            Me.dcEsoneroVC_IRAP = New System.Data.DataColumn("EsoneroVC_IRAP", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcEsoneroVC_IRAP.MaxLength = 1
            Me.Columns.Add(Me.dcEsoneroVC_IRAP)
            Me.dcFlagEsoneroVC_IRAP = New System.Data.DataColumn("FlagEsoneroVC_IRAP", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' EsoneroVC_IRAP and FlagEsoneroVC_IRAP take positions 681 and 682. Here the stem is
            ' shortened to "VC", so a name built from "EsoneroVistoConf" & "_IRAP" matches no
            ' column.
            Me.Columns.Add(Me.dcFlagEsoneroVC_IRAP)
            ' DatVarImpPDS and OraVarImpPDS take 8 and 6 characters, like the other change-date
            ' pairs.
            Me.dcDatVarImpPDS = New System.Data.DataColumn("DatVarImpPDS", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarImpPDS.MaxLength = 8
            Me.Columns.Add(Me.dcDatVarImpPDS)
            Me.dcOraVarImpPDS = New System.Data.DataColumn("OraVarImpPDS", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarImpPDS.MaxLength = 6
            ' DatVarImpPDS and OraVarImpPDS take positions 683 and 684.
            Me.Columns.Add(Me.dcOraVarImpPDS)
            ' The ImpPDS group keeps the Yes, No, UnNec order of the main tri-state run.
            Me.dcChkLst_ImpPDSYes = New System.Data.DataColumn("ChkLst_ImpPDSYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ImpPDSYes.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_ImpPDSYes)
            Me.dcChkLst_ImpPDSNo = New System.Data.DataColumn("ChkLst_ImpPDSNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ImpPDSNo.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_ImpPDSNo)
            Me.dcChkLst_ImpPDSUnNec = New System.Data.DataColumn("ChkLst_ImpPDSUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_ImpPDSUnNec.MaxLength = 1
            ' ChkLst_ImpPDSYes, No and UnNec take positions 685 to 687.
            Me.Columns.Add(Me.dcChkLst_ImpPDSUnNec)
            ' ImpPDSEseguito follows the ImpPDS group and shares bridator stem exactly, unlike the
            ' ImpCaFi and ImpCasFisc pair.
            Me.dcImpPDSEseguito = New System.Data.DataColumn("ImpPDSEseguito", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcImpPDSEseguito.MaxLength = 1
            ' ImpPDSEseguito takes position 688.
            Me.Columns.Add(Me.dcImpPDSEseguito)
            ' Sys_NumArc is the third column of the composite key and the third value Rows.Find
            ' expects. It holds up to 3 characters. This block leaves AllowDBNull at bridator
            ' default, yet the primary key added below still makes DBNull impossible here.
            Me.dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            ' Sys_NumArc takes position 689, which is 685 positions after ChiavePadre. Despite
            ' that distance, it is the third value in every Rows.Find call and in the PrimaryKey
            ' array.
            Me.Columns.Add(Me.dcSys_NumArc)
            ' Sys_Identity is numbered by the table in memory. With seed 1 and step 1, the first
            ' three rows created through NewRow get 1, 2 and 3. The number is taken when NewRow is
            ' called, not when the row is added. Creating two rows and adding only the second
            ' leaves the table holding a row numbered 2 and none numbered 1. AllowDBNull False
            ' never trips for a generated value, but an explicit DBNull assignment is refused. The
            ' column is outside the unique key and has no constraint of bridator own, so two rows
            ' with the same number are accepted when the value is set by hand.
            Me.dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            ' AllowDBNull False is set before Columns.Add. The column therefore joins the table
            ' already closed to DBNull.
            Me.dcSys_Identity.AllowDBNull = False
            ' AutoIncrement needs an integer data type, and Integer already is one. An
            ' AutoIncrementStep of 0 is refused with ArgumentException. A negative step such as -1
            ' would make numbering count down from the seed: 1, 0, -1.
            Me.dcSys_Identity.AutoIncrement = True
            ' With seed 1 and step 1, numbering starts at 1 and rises by one per NewRow call. The
            ' tenth row created gets 10.
            Me.dcSys_Identity.AutoIncrementSeed = 1
            ' The step sets the gap between numbers handed out by consecutive NewRow calls. Had it
            ' been 5 with seed 1, the first three rows would receive 1, 6 and 11.
            Me.dcSys_Identity.AutoIncrementStep = 1
            ' Sys_Identity takes position 690.
            Me.Columns.Add(Me.dcSys_Identity)
            ' Sys_NumDic has AllowDBNull False and no DefaultValue, so a row fresh from NewRow
            ' holds DBNull here. It must be given a value before the row joins the table, or
            ' Rows.Add throws NoNullAllowedException. Unlike Sys_Identity, nothing fills it
            ' automatically. The Integer range runs from -2147483648 to 2147483647.
            Me.dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = False
            ' Sys_NumDic takes position 691. It is the last column added, which brings the columns
            ' built here to 692.
            Me.Columns.Add(Me.dcSys_NumDic)
            ' Passing True makes this the table's primary key, so PrimaryKey returns ChiavePadre,
            ' ChiaveCustom and Sys_NumArc in that order. Rows.Find with only two values throws
            ' ArgumentException. A second row with the same three values raises
            ' ConstraintException. Whether "ab" and "AB" count as equal follows the table's
            ' CaseSensitive setting. LoadDataRow uses this key to update a matching row rather
            ' than add one. The constraint comes after every Columns.Add because its columns must
            ' already belong to this table. Adding another constraint named "Uqc760_088" throws
            ' DuplicateNameException.
            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc760_088", New System.Data.DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcSys_NumArc}, True))
        End Sub

    End Class

End Class
