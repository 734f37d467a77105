' Builds the in-memory schema of one table of a typed DataSet. InitClass creates each column in
' turn, keeps it in its own dc field and appends it to the table's Columns, so the order of the
' calls fixes the columns' relative ordinals. Columns hold length-capped strings or Short, Long
' and Integer values. Only Sys_Identity gets a value on its own, and only Sys_Identity and
' Sys_NumDic are set here to refuse DBNull. Two key columns carry a "PK" extended property, and
' the method ends by adding a unique constraint over ChiavePadre, ChiaveCustom and Sys_NumArc,
' declared as the primary key, which can only be added once all three of those columns are already
' in the collection.
Option Explicit On

Imports System
Imports System.Data
Imports System.Data.SqlTypes
Imports System.Xml.Serialization
Imports System.Collections

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_Obbligatori
    Inherits DataSetBase
    
    Partial Public Class _760_005DataTable
        Inherits DataTableBase
        Implements IEnumerable
        
        
        ''' <summary>
        ''' InitClass defines the whole schema in one pass and can run only once per table instance,
        ''' because a second run would add names that are already present and
        ''' DataColumnCollection.Add rejects a duplicate name with DuplicateNameException. Every
        ''' column is built with a Nothing expression, so the table computes none of them, and each
        ''' value, totals included, is whatever code stores there. MappingType.Element makes each
        ''' column a child element in the table's XML, named exactly like the column.
        ''' </summary>
        Private Sub InitClass()
            ' Ordinals count from wherever Columns stands when InitClass starts. On an empty table
            ' FLAG is 0, DatVar 1, OraVar 2, FlagEdit 3, ChiavePadre 4, ChiaveCustom 5 and
            ' Calc_Perd 6. Code that reads rows by index rather than by name depends on this
            ' sequence, and inserting a new Columns.Add above any column shifts that column's
            ' ordinal by one.
            Me.dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            ' MaxLength is enforced on assignment. Putting a string longer than one character into
            ' FLAG throws ArgumentException instead of truncating, so callers must shorten or
            ' validate first. The same holds for every string column below with bridator own limit.
            Me.dcFLAG.MaxLength = 1
            Me.Columns.Add(Me.dcFLAG)
            ' DatVar and OraVar are plain strings, and nothing checks their content beyond
            ' MaxLength, which counts characters including spaces. A five-character value padded
            ' with two spaces is seven characters long and is refused by DatVar, even though its
            ' visible part fits.
            Me.dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            Me.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            Me.Columns.Add(Me.dcOraVar)
            ' FlagEdit, like FLAG, is a one-character string rather than a Boolean, so any single
            ' character is accepted. An empty string is stored as an empty string and is not
            ' turned into DBNull, so code testing the flag has to handle three states: DBNull,
            ' empty and one character.
            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            Me.Columns.Add(Me.dcFlagEdit)
            ' ChiavePadre (at most four characters) and ChiaveCustom (at most three) are the two
            ' columns marked with the "PK" extended property. ExtendedProperties is a free-form
            ' collection that the DataTable never acts on, so the mark matters only to code that
            ' reads it. The uniqueness the table actually enforces comes from the constraint added
            ' at the end of InitClass.
            Me.dcChiavePadre = New DataColumn("ChiavePadre", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadre.MaxLength = 4
            Me.dcChiavePadre.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiavePadre)
            ' The enforced key also includes Sys_NumArc, which carries no "PK" mark. Two rows may
            ' therefore share the same ChiavePadre and ChiaveCustom as long as their Sys_NumArc
            ' values differ.
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiaveCustom)
            ' A new row holds DBNull.Value in these Short columns until something is assigned.
            ' CShort(row("Calc_Perd")) on such a row throws InvalidCastException, so readers must
            ' test for DBNull first.
            Me.dcCalc_Perd = New DataColumn("Calc_Perd", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCalc_Perd)
            Me.dcTipoIns = New DataColumn("TipoIns", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTipoIns)
            ' Here the long run of Long (Int64) columns begins. Values passed as Short or Integer
            ' widen into them without loss. An amount that was never set stays DBNull rather than
            ' zero, so code summing these columns must decide how to treat DBNull, or the sum will
            ' fail on the first unset cell.
            Me.dcUtiNoTass = New DataColumn("UtiNoTass", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcUtiNoTass)
            Me.dcUtiNoTassPrec = New DataColumn("UtiNoTassPrec", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcUtiNoTassPrec)
            ' The six PerdPrec columns form three stems (SIIQ, Magg, Banche), each split into a
            ' _Lim column followed by a _Piena column. No expression or constraint relates the two
            ' halves, so a total across them has to be computed and stored by the caller.
            Me.dcPerdPrecSIIQ_Lim = New DataColumn("PerdPrecSIIQ_Lim", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdPrecSIIQ_Lim)
            Me.dcPerdPrecSIIQ_Piena = New DataColumn("PerdPrecSIIQ_Piena", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdPrecSIIQ_Piena)
            Me.dcPerdPrecMagg_Lim = New DataColumn("PerdPrecMagg_Lim", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdPrecMagg_Lim)
            Me.dcPerdPrecMagg_Piena = New DataColumn("PerdPrecMagg_Piena", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdPrecMagg_Piena)
            Me.dcPerdPrecBanche_Lim = New DataColumn("PerdPrecBanche_Lim", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdPrecBanche_Lim)
            Me.dcPerdPrecBanche_Piena = New DataColumn("PerdPrecBanche_Piena", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdPrecBanche_Piena)
            ' The next sixteen columns form a grid of four prefixes (PerdLimit, PerdLimitB,
            ' PerdPiena, PerdPienaB), each with the same four suffixes in the same order: _SIIQ,
            ' _Ires, _Magg, _AddIres. Code that walks the grid by offset depends on every prefix
            ' keeping exactly these four suffixes in this order.
            Me.dcPerdLimit_SIIQ = New DataColumn("PerdLimit_SIIQ", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdLimit_SIIQ)
            Me.dcPerdLimit_Ires = New DataColumn("PerdLimit_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdLimit_Ires)
            Me.dcPerdLimit_Magg = New DataColumn("PerdLimit_Magg", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdLimit_Magg)
            Me.dcPerdLimit_AddIres = New DataColumn("PerdLimit_AddIres", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdLimit_AddIres)
            ' PerdLimitB_Ires, and PerdPienaB_Ires further down, each have a Short companion named
            ' with a _Flag suffix. Those flag columns are added near the end of InitClass, so
            ' their ordinals lie far from the amounts they are named after.
            Me.dcPerdLimitB_SIIQ = New DataColumn("PerdLimitB_SIIQ", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdLimitB_SIIQ)
            Me.dcPerdLimitB_Ires = New DataColumn("PerdLimitB_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdLimitB_Ires)
            Me.dcPerdLimitB_Magg = New DataColumn("PerdLimitB_Magg", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdLimitB_Magg)
            Me.dcPerdLimitB_AddIres = New DataColumn("PerdLimitB_AddIres", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdLimitB_AddIres)
            ' For any of the four suffixes s, PerdLimit_s and PerdPiena_s lie eight positions
            ' apart, and so do PerdLimitB_s and PerdPienaB_s. For example, PerdLimit_Magg is
            ' followed eight places later by PerdPiena_Magg.
            Me.dcPerdPiena_SIIQ = New DataColumn("PerdPiena_SIIQ", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdPiena_SIIQ)
            Me.dcPerdPiena_Ires = New DataColumn("PerdPiena_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdPiena_Ires)
            Me.dcPerdPiena_Magg = New DataColumn("PerdPiena_Magg", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdPiena_Magg)
            Me.dcPerdPiena_AddIres = New DataColumn("PerdPiena_AddIres", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdPiena_AddIres)
            Me.dcPerdPienaB_SIIQ = New DataColumn("PerdPienaB_SIIQ", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdPienaB_SIIQ)
            Me.dcPerdPienaB_Ires = New DataColumn("PerdPienaB_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdPienaB_Ires)
            Me.dcPerdPienaB_Magg = New DataColumn("PerdPienaB_Magg", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdPienaB_Magg)
            Me.dcPerdPienaB_AddIres = New DataColumn("PerdPienaB_AddIres", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdPienaB_AddIres)
            ' S45Cessione is a one-character string, followed by five parallel eleven-character
            ' columns, S45CodFis1 to S45CodFis5. Each of the five can be DBNull on its own, so a
            ' row may fill S45CodFis3 while S45CodFis1 stays DBNull. The table neither compacts
            ' nor orders them.
            Me.dcS45Cessione = New DataColumn("S45Cessione", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS45Cessione.MaxLength = 1
            Me.Columns.Add(Me.dcS45Cessione)
            Me.dcS45CodFis1 = New DataColumn("S45CodFis1", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS45CodFis1.MaxLength = 11
            Me.Columns.Add(Me.dcS45CodFis1)
            Me.dcS45CodFis2 = New DataColumn("S45CodFis2", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS45CodFis2.MaxLength = 11
            Me.Columns.Add(Me.dcS45CodFis2)
            Me.dcS45CodFis3 = New DataColumn("S45CodFis3", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS45CodFis3.MaxLength = 11
            Me.Columns.Add(Me.dcS45CodFis3)
            Me.dcS45CodFis4 = New DataColumn("S45CodFis4", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS45CodFis4.MaxLength = 11
            Me.Columns.Add(Me.dcS45CodFis4)
            Me.dcS45CodFis5 = New DataColumn("S45CodFis5", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS45CodFis5.MaxLength = 11
            Me.Columns.Add(Me.dcS45CodFis5)
            ' PerdPrec_ and PerdPrecB_ share the suffixes _DaTN, _DaGN and _DaPN in the same
            ' order. PerdCorr_ keeps _DaTN but pairs it with _DaRF, so the three prefixes do not
            ' share one suffix set, and PerdCorr_DaGN or PerdCorr_DaPN do not exist.
            Me.dcPerdPrec_DaTN = New DataColumn("PerdPrec_DaTN", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdPrec_DaTN)
            Me.dcPerdPrec_DaGN = New DataColumn("PerdPrec_DaGN", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdPrec_DaGN)
            Me.dcPerdPrec_DaPN = New DataColumn("PerdPrec_DaPN", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdPrec_DaPN)
            Me.dcPerdPrecB_DaTN = New DataColumn("PerdPrecB_DaTN", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdPrecB_DaTN)
            Me.dcPerdPrecB_DaGN = New DataColumn("PerdPrecB_DaGN", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdPrecB_DaGN)
            Me.dcPerdPrecB_DaPN = New DataColumn("PerdPrecB_DaPN", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdPrecB_DaPN)
            Me.dcPerdCorr_DaTN = New DataColumn("PerdCorr_DaTN", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdCorr_DaTN)
            Me.dcPerdCorr_DaRF = New DataColumn("PerdCorr_DaRF", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdCorr_DaRF)
            ' UtiNoTassFuturi and CompNeg are standalone Long amounts, with no companion flag or
            ' _Ires column anywhere in this table.
            Me.dcUtiNoTassFuturi = New DataColumn("UtiNoTassFuturi", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcUtiNoTassFuturi)
            Me.dcCompNeg = New DataColumn("CompNeg", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCompNeg)
            ' The S113 and S114 columns mix types. S113ACE, S113CalcEcc, S114CalcRendTot and
            ' S114CalcEcc are Short, while S113EcccreIRAP, S113EccRip, S114_RendTot, S114EccRip,
            ' S114EcccreIRAP and S114AddBanche are Long. A Short value copied into one of the Long
            ' columns widens without loss, but a Long amount above 32767 cannot go into a Short
            ' column. The two blocks are not in parallel order: S113 puts CalcEcc before EccRip,
            ' while S114 puts EccRip before CalcEcc.
            Me.dcS113ACE = New DataColumn("S113ACE", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS113ACE)
            Me.dcS113CalcEcc = New DataColumn("S113CalcEcc", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS113CalcEcc)
            Me.dcS113EcccreIRAP = New DataColumn("S113EcccreIRAP", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS113EcccreIRAP)
            Me.dcS113EccRip = New DataColumn("S113EccRip", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS113EccRip)
            Me.dcS114CalcRendTot = New DataColumn("S114CalcRendTot", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS114CalcRendTot)
            Me.dcS114_RendTot = New DataColumn("S114_RendTot", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS114_RendTot)
            Me.dcS114EccRip = New DataColumn("S114EccRip", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS114EccRip)
            Me.dcS114CalcEcc = New DataColumn("S114CalcEcc", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS114CalcEcc)
            Me.dcS114EcccreIRAP = New DataColumn("S114EcccreIRAP", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS114EcccreIRAP)
            Me.dcS114AddBanche = New DataColumn("S114AddBanche", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS114AddBanche)
            ' The S184 block holds mostly Long amounts, but S184TotDip and S184GG are Short and
            ' S184TraspStrada is a string. Several columns differ only by a suffix, such as
            ' S184ReddEse_RF and S184ReddEse_RH, S184Perdite and S184Perdite_RHOrd, S184TotAgev
            ' and S184TotAgevAcc, and S184LimMaxDed and S184LimMaxDedRes. None of them is computed
            ' from its partner.
            Me.dcS184DaRN = New DataColumn("S184DaRN", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS184DaRN)
            Me.dcS184DaTN = New DataColumn("S184DaTN", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS184DaTN)
            Me.dcS184DaGN = New DataColumn("S184DaGN", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS184DaGN)
            Me.dcS184Diff = New DataColumn("S184Diff", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS184Diff)
            Me.dcS184ReddEse_RF = New DataColumn("S184ReddEse_RF", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS184ReddEse_RF)
            Me.dcS184ReddEse_RH = New DataColumn("S184ReddEse_RH", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS184ReddEse_RH)
            Me.dcS184Fruito = New DataColumn("S184Fruito", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS184Fruito)
            Me.dcS184TotAgev = New DataColumn("S184TotAgev", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS184TotAgev)
            Me.dcS184Perdite = New DataColumn("S184Perdite", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS184Perdite)
            Me.dcS184Perdite_RHOrd = New DataColumn("S184Perdite_RHOrd", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS184Perdite_RHOrd)
            ' S184TraspStrada is the only string column in the S184 block. Code that treats this
            ' stretch as uniformly numeric should check DataColumn.DataType before reading it, or
            ' it will mishandle this one-character value.
            Me.dcS184TraspStrada = New DataColumn("S184TraspStrada", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcS184TraspStrada.MaxLength = 1
            Me.Columns.Add(Me.dcS184TraspStrada)
            Me.dcS184LimDed = New DataColumn("S184LimDed", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS184LimDed)
            Me.dcS184TotDip = New DataColumn("S184TotDip", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS184TotDip)
            Me.dcS184GG = New DataColumn("S184GG", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS184GG)
            Me.dcS184LimMaxDed = New DataColumn("S184LimMaxDed", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS184LimMaxDed)
            Me.dcS184LimMaxDedRes = New DataColumn("S184LimMaxDedRes", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS184LimMaxDedRes)
            Me.dcS184TotAgevAcc = New DataColumn("S184TotAgevAcc", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS184TotAgevAcc)
            ' The S166, S168, S168B and S173 groups each add three Long columns in the same order:
            ' the IIPer column, then IPer, then the bare stem, as with S168BIIPer, S168BIPer and
            ' S168B. No expression links them. With S166IIPer = 100 and S166IPer = 50, S166 keeps
            ' whatever was stored there, DBNull on a new row, until code writes 150 or any other
            ' value.
            Me.dcS166IIPer = New DataColumn("S166IIPer", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS166IIPer)
            Me.dcS166IPer = New DataColumn("S166IPer", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS166IPer)
            Me.dcS166 = New DataColumn("S166", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS166)
            Me.dcS168IIPer = New DataColumn("S168IIPer", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS168IIPer)
            Me.dcS168IPer = New DataColumn("S168IPer", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS168IPer)
            Me.dcS168 = New DataColumn("S168", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS168)
            Me.dcS168BIIPer = New DataColumn("S168BIIPer", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS168BIIPer)
            Me.dcS168BIPer = New DataColumn("S168BIPer", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS168BIPer)
            Me.dcS168B = New DataColumn("S168B", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS168B)
            Me.dcS173IIPer = New DataColumn("S173IIPer", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS173IIPer)
            Me.dcS173IPer = New DataColumn("S173IPer", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS173IPer)
            Me.dcS173 = New DataColumn("S173", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS173)
            ' NoLimitH, NoLimitF, NoLimitG and NoLimitC use the same letters as the F_, G_, H_ and
            ' C_ groups below, but in a different order: H, F, G, C here against F, G, H, C there.
            ' Code that maps one family onto the other must go by name, not by position.
            Me.dcNoLimitH = New DataColumn("NoLimitH", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcNoLimitH)
            Me.dcNoLimitF = New DataColumn("NoLimitF", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcNoLimitF)
            Me.dcNoLimitG = New DataColumn("NoLimitG", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcNoLimitG)
            Me.dcNoLimitC = New DataColumn("NoLimitC", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcNoLimitC)
            ' PerdDaRF, PerdDaRC, PerdDaRH, PerdDaRD and PerdDaRG are repeated further down with
            ' an _Ires suffix, in the same order. Each _Ires twin is separate storage, and a value
            ' set in one is never copied to the other by the table.
            Me.dcPerdDaRF = New DataColumn("PerdDaRF", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdDaRF)
            Me.dcPerdDaRC = New DataColumn("PerdDaRC", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdDaRC)
            Me.dcPerdDaRH = New DataColumn("PerdDaRH", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdDaRH)
            Me.dcPerdDaRD = New DataColumn("PerdDaRD", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdDaRD)
            Me.dcPerdDaRG = New DataColumn("PerdDaRG", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdDaRG)
            ' The PerdZFU_S184 columns exist only for c6, c7 and c8. A loop that builds names for
            ' c1 to c8 would ask for columns that do not exist, and these three have no _Ires
            ' copies.
            Me.dcPerdZFU_S184c6 = New DataColumn("PerdZFU_S184c6", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdZFU_S184c6)
            Me.dcPerdZFU_S184c7 = New DataColumn("PerdZFU_S184c7", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdZFU_S184c7)
            Me.dcPerdZFU_S184c8 = New DataColumn("PerdZFU_S184c8", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdZFU_S184c8)
            ' The F_, G_, H_ and C_ groups skip numbers. F_ and G_ have 1, 3, 4 and 5; H_ has 1,
            ' 2, 3, 5 and 6; C_ has 1, 2, 4, 5 and 6. Reading row("F_2") throws ArgumentException
            ' because no such column exists, so name-building loops must use exactly these
            ' suffixes. The _Ires copies below repeat the same gaps.
            Me.dcF_1 = New DataColumn("F_1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF_1)
            Me.dcF_3 = New DataColumn("F_3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF_3)
            Me.dcF_4 = New DataColumn("F_4", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF_4)
            Me.dcF_5 = New DataColumn("F_5", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF_5)
            Me.dcG_1 = New DataColumn("G_1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcG_1)
            Me.dcG_3 = New DataColumn("G_3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcG_3)
            Me.dcG_4 = New DataColumn("G_4", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcG_4)
            Me.dcG_5 = New DataColumn("G_5", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcG_5)
            Me.dcH_1 = New DataColumn("H_1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcH_1)
            Me.dcH_2 = New DataColumn("H_2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcH_2)
            Me.dcH_3 = New DataColumn("H_3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcH_3)
            Me.dcH_5 = New DataColumn("H_5", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcH_5)
            Me.dcH_6 = New DataColumn("H_6", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcH_6)
            Me.dcC_1 = New DataColumn("C_1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcC_1)
            Me.dcC_2 = New DataColumn("C_2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcC_2)
            Me.dcC_4 = New DataColumn("C_4", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcC_4)
            Me.dcC_5 = New DataColumn("C_5", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcC_5)
            Me.dcC_6 = New DataColumn("C_6", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcC_6)
            ' S11Piena_1 to _6, PerdIll_1 to _6 and TotPerdite_1 to _6 are complete runs of six,
            ' added group by group rather than interleaved, so S11Piena_n and PerdIll_n lie six
            ' positions apart. TotPerdite_n is a plain stored column: setting S11Piena_1 and
            ' PerdIll_1 leaves TotPerdite_1 unchanged until code writes it.
            Me.dcS11Piena_1 = New DataColumn("S11Piena_1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS11Piena_1)
            Me.dcS11Piena_2 = New DataColumn("S11Piena_2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS11Piena_2)
            Me.dcS11Piena_3 = New DataColumn("S11Piena_3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS11Piena_3)
            Me.dcS11Piena_4 = New DataColumn("S11Piena_4", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS11Piena_4)
            Me.dcS11Piena_5 = New DataColumn("S11Piena_5", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS11Piena_5)
            Me.dcS11Piena_6 = New DataColumn("S11Piena_6", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS11Piena_6)
            Me.dcPerdIll_1 = New DataColumn("PerdIll_1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdIll_1)
            Me.dcPerdIll_2 = New DataColumn("PerdIll_2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdIll_2)
            Me.dcPerdIll_3 = New DataColumn("PerdIll_3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdIll_3)
            Me.dcPerdIll_4 = New DataColumn("PerdIll_4", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdIll_4)
            Me.dcPerdIll_5 = New DataColumn("PerdIll_5", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdIll_5)
            Me.dcPerdIll_6 = New DataColumn("PerdIll_6", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdIll_6)
            Me.dcTotPerdite_1 = New DataColumn("TotPerdite_1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTotPerdite_1)
            Me.dcTotPerdite_2 = New DataColumn("TotPerdite_2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTotPerdite_2)
            Me.dcTotPerdite_3 = New DataColumn("TotPerdite_3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTotPerdite_3)
            Me.dcTotPerdite_4 = New DataColumn("TotPerdite_4", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTotPerdite_4)
            Me.dcTotPerdite_5 = New DataColumn("TotPerdite_5", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTotPerdite_5)
            Me.dcTotPerdite_6 = New DataColumn("TotPerdite_6", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTotPerdite_6)
            ' H_MaxPerd is followed by ReddDaRF, ReddImpDaRF, ReddDaRG and ReddImpDaRG, with each
            ' Imp column separate from its plain one. The same five-column sequence reappears
            ' later with the _Ires suffix, right after AddIresPrec.
            Me.dcH_MaxPerd = New DataColumn("H_MaxPerd", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcH_MaxPerd)
            Me.dcReddDaRF = New DataColumn("ReddDaRF", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcReddDaRF)
            Me.dcReddImpDaRF = New DataColumn("ReddImpDaRF", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcReddImpDaRF)
            Me.dcReddDaRG = New DataColumn("ReddDaRG", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcReddDaRG)
            Me.dcReddImpDaRG = New DataColumn("ReddImpDaRG", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcReddImpDaRG)
            ' The first _Ires twins start here. From F_1_Ires through TotPerdite_6_Ires the block
            ' is contiguous and in the same order as F_1 through TotPerdite_6, so every twin in
            ' that stretch lies the same number of positions after its original. The five PerdDaR
            ' twins have a different offset, because the three PerdZFU_S184 columns between
            ' PerdDaRG and F_1 have no copy here.
            Me.dcPerdDaRF_Ires = New DataColumn("PerdDaRF_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdDaRF_Ires)
            Me.dcPerdDaRC_Ires = New DataColumn("PerdDaRC_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdDaRC_Ires)
            Me.dcPerdDaRH_Ires = New DataColumn("PerdDaRH_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdDaRH_Ires)
            Me.dcPerdDaRD_Ires = New DataColumn("PerdDaRD_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdDaRD_Ires)
            Me.dcPerdDaRG_Ires = New DataColumn("PerdDaRG_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdDaRG_Ires)
            Me.dcF_1_Ires = New DataColumn("F_1_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF_1_Ires)
            Me.dcF_3_Ires = New DataColumn("F_3_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF_3_Ires)
            Me.dcF_4_Ires = New DataColumn("F_4_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF_4_Ires)
            Me.dcF_5_Ires = New DataColumn("F_5_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF_5_Ires)
            Me.dcG_1_Ires = New DataColumn("G_1_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcG_1_Ires)
            Me.dcG_3_Ires = New DataColumn("G_3_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcG_3_Ires)
            Me.dcG_4_Ires = New DataColumn("G_4_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcG_4_Ires)
            Me.dcG_5_Ires = New DataColumn("G_5_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcG_5_Ires)
            Me.dcH_1_Ires = New DataColumn("H_1_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcH_1_Ires)
            Me.dcH_2_Ires = New DataColumn("H_2_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcH_2_Ires)
            Me.dcH_3_Ires = New DataColumn("H_3_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcH_3_Ires)
            Me.dcH_5_Ires = New DataColumn("H_5_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcH_5_Ires)
            Me.dcH_6_Ires = New DataColumn("H_6_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcH_6_Ires)
            Me.dcC_1_Ires = New DataColumn("C_1_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcC_1_Ires)
            Me.dcC_2_Ires = New DataColumn("C_2_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcC_2_Ires)
            Me.dcC_4_Ires = New DataColumn("C_4_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcC_4_Ires)
            Me.dcC_5_Ires = New DataColumn("C_5_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcC_5_Ires)
            Me.dcC_6_Ires = New DataColumn("C_6_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcC_6_Ires)
            Me.dcS11Piena_1_Ires = New DataColumn("S11Piena_1_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS11Piena_1_Ires)
            Me.dcS11Piena_2_Ires = New DataColumn("S11Piena_2_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS11Piena_2_Ires)
            Me.dcS11Piena_3_Ires = New DataColumn("S11Piena_3_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS11Piena_3_Ires)
            Me.dcS11Piena_4_Ires = New DataColumn("S11Piena_4_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS11Piena_4_Ires)
            Me.dcS11Piena_5_Ires = New DataColumn("S11Piena_5_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS11Piena_5_Ires)
            Me.dcS11Piena_6_Ires = New DataColumn("S11Piena_6_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS11Piena_6_Ires)
            Me.dcPerdIll_1_Ires = New DataColumn("PerdIll_1_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdIll_1_Ires)
            Me.dcPerdIll_2_Ires = New DataColumn("PerdIll_2_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdIll_2_Ires)
            Me.dcPerdIll_3_Ires = New DataColumn("PerdIll_3_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdIll_3_Ires)
            Me.dcPerdIll_4_Ires = New DataColumn("PerdIll_4_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdIll_4_Ires)
            Me.dcPerdIll_5_Ires = New DataColumn("PerdIll_5_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdIll_5_Ires)
            Me.dcPerdIll_6_Ires = New DataColumn("PerdIll_6_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdIll_6_Ires)
            Me.dcTotPerdite_1_Ires = New DataColumn("TotPerdite_1_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTotPerdite_1_Ires)
            Me.dcTotPerdite_2_Ires = New DataColumn("TotPerdite_2_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTotPerdite_2_Ires)
            Me.dcTotPerdite_3_Ires = New DataColumn("TotPerdite_3_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTotPerdite_3_Ires)
            Me.dcTotPerdite_4_Ires = New DataColumn("TotPerdite_4_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTotPerdite_4_Ires)
            Me.dcTotPerdite_5_Ires = New DataColumn("TotPerdite_5_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTotPerdite_5_Ires)
            Me.dcTotPerdite_6_Ires = New DataColumn("TotPerdite_6_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTotPerdite_6_Ires)
            ' PerdNoRip is a one-character string among Long amounts. DBNull, an empty string and
            ' a single character are three distinct stored states.
            Me.dcPerdNoRip = New DataColumn("PerdNoRip", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcPerdNoRip.MaxLength = 1
            Me.Columns.Add(Me.dcPerdNoRip)
            Me.dcPerdRicSocCed = New DataColumn("PerdRicSocCed", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdRicSocCed)
            ' Despite its _Flag suffix, ProspRS_Flag is Short, not Boolean, so it accepts any
            ' Int16 value. Readers should not assume it holds only 0 and 1.
            Me.dcProspRS_Flag = New DataColumn("ProspRS_Flag", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcProspRS_Flag)
            ' S2PerdNoLimMan and S2PerdNoLim are a Man column followed by its plain counterpart,
            ' the same pattern as S10LimMan/S10Lim and S11PienaMan/S11Piena below. The table
            ' neither copies one into the other nor prefers either, so the two can differ or be
            ' DBNull independently.
            Me.dcS2PerdNoLimMan = New DataColumn("S2PerdNoLimMan", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS2PerdNoLimMan)
            Me.dcS2PerdNoLim = New DataColumn("S2PerdNoLim", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS2PerdNoLim)
            ' E21, S284 and E22 are each followed directly by their _Ires twin, one position
            ' later, unlike the earlier groups whose _Ires copies form a separate block.
            Me.dcE21 = New DataColumn("E21", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcE21)
            Me.dcE21_Ires = New DataColumn("E21_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcE21_Ires)
            Me.dcS284 = New DataColumn("S284", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS284)
            Me.dcS284_Ires = New DataColumn("S284_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS284_Ires)
            Me.dcE22 = New DataColumn("E22", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcE22)
            Me.dcE22_Ires = New DataColumn("E22_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcE22_Ires)
            ' AddIresPrec has no twin. It separates the E22 pair from the _Ires copies of
            ' H_MaxPerd and the Redd columns, which keep the order of the originals.
            Me.dcAddIresPrec = New DataColumn("AddIresPrec", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAddIresPrec)
            Me.dcH_MaxPerd_Ires = New DataColumn("H_MaxPerd_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcH_MaxPerd_Ires)
            Me.dcReddDaRF_Ires = New DataColumn("ReddDaRF_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcReddDaRF_Ires)
            Me.dcReddImpDaRF_Ires = New DataColumn("ReddImpDaRF_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcReddImpDaRF_Ires)
            Me.dcReddDaRG_Ires = New DataColumn("ReddDaRG_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcReddDaRG_Ires)
            Me.dcReddImpDaRG_Ires = New DataColumn("ReddImpDaRG_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcReddImpDaRG_Ires)
            ' TipoPerd is Short, like Calc_Perd and TipoIns, so bridator values are limited to the
            ' Int16 range.
            Me.dcTipoPerd = New DataColumn("TipoPerd", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTipoPerd)
            ' S9MisuraLim and S9MisuraPiena repeat the Lim/Piena split of the PerdPrec columns
            ' near the top, and S46MisLim and S46MisPiena near the end follow the same pattern
            ' with shorter names. All of them are independent Long cells.
            Me.dcS9MisuraLim = New DataColumn("S9MisuraLim", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS9MisuraLim)
            Me.dcS9MisuraPiena = New DataColumn("S9MisuraPiena", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS9MisuraPiena)
            ' S10PresPer and S11PresPer each come before a Man/plain pair. S11Piena here is one
            ' column, distinct from S11Piena_1 to _6 and their _Ires copies, so selecting columns
            ' by the prefix "S11Piena" picks up all of them, not only this one.
            Me.dcS10PresPer = New DataColumn("S10PresPer", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS10PresPer)
            Me.dcS10LimMan = New DataColumn("S10LimMan", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS10LimMan)
            Me.dcS10Lim = New DataColumn("S10Lim", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS10Lim)
            Me.dcS11PresPer = New DataColumn("S11PresPer", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS11PresPer)
            Me.dcS11PienaMan = New DataColumn("S11PienaMan", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS11PienaMan)
            Me.dcS11Piena = New DataColumn("S11Piena", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS11Piena)
            ' The _Z columns begin here, and several have a counterpart ending in _ZTrust, such as
            ' ReddEsRF_Z/ReddEsRF_ZTrust and TotAgev_Z/TotAgev_ZTrust. The suffix is not applied
            ' the same way everywhere: TotDiffTrust_Z puts Trust before _Z, so a search for names
            ' ending in "_ZTrust" does not find it.
            Me.dcRF_Z = New DataColumn("RF_Z", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcRF_Z)
            Me.dcRG_Z = New DataColumn("RG_Z", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcRG_Z)
            Me.dcDiCuiIll_Z = New DataColumn("DiCuiIll_Z", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcDiCuiIll_Z)
            Me.dcTotAgevAcc_Z = New DataColumn("TotAgevAcc_Z", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTotAgevAcc_Z)
            Me.dcRH16_Z = New DataColumn("RH16_Z", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcRH16_Z)
            Me.dcTotDiff_Z = New DataColumn("TotDiff_Z", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTotDiff_Z)
            Me.dcTotDiffTrust_Z = New DataColumn("TotDiffTrust_Z", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTotDiffTrust_Z)
            Me.dcReddEsRF_Z = New DataColumn("ReddEsRF_Z", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcReddEsRF_Z)
            Me.dcReddEsRF_ZTrust = New DataColumn("ReddEsRF_ZTrust", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcReddEsRF_ZTrust)
            Me.dcReddEsRG_Z = New DataColumn("ReddEsRG_Z", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcReddEsRG_Z)
            Me.dcReddEsRG_ZTrust = New DataColumn("ReddEsRG_ZTrust", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcReddEsRG_ZTrust)
            Me.dcReddEsRH_Z = New DataColumn("ReddEsRH_Z", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcReddEsRH_Z)
            Me.dcReddEsRH_ZTrust = New DataColumn("ReddEsRH_ZTrust", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcReddEsRH_ZTrust)
            Me.dcReddEsFruito_Z = New DataColumn("ReddEsFruito_Z", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcReddEsFruito_Z)
            Me.dcReddEsFruito_ZTrust = New DataColumn("ReddEsFruito_ZTrust", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcReddEsFruito_ZTrust)
            Me.dcTotAgev_Z = New DataColumn("TotAgev_Z", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTotAgev_Z)
            Me.dcTotAgev_ZTrust = New DataColumn("TotAgev_ZTrust", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTotAgev_ZTrust)
            Me.dcPerdRF_Z = New DataColumn("PerdRF_Z", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdRF_Z)
            Me.dcPerdRG_Z = New DataColumn("PerdRG_Z", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdRG_Z)
            ' FlagPerdRHOrd_Z and FlagPerdDiCuiPiena_Z are Short and sit just before the amounts
            ' they share a name with. No constraint ties each flag to bridator amount, so a flag can be
            ' set while the amount stays DBNull, or the reverse.
            Me.dcFlagPerdRHOrd_Z = New DataColumn("FlagPerdRHOrd_Z", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcFlagPerdRHOrd_Z)
            Me.dcPerdRHOrd_Z = New DataColumn("PerdRHOrd_Z", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdRHOrd_Z)
            Me.dcFlagPerdDiCuiPiena_Z = New DataColumn("FlagPerdDiCuiPiena_Z", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcFlagPerdDiCuiPiena_Z)
            Me.dcPerdDiCuiPiena_Z = New DataColumn("PerdDiCuiPiena_Z", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdDiCuiPiena_Z)
            ' ReddEsRC_Z and ReddEsRD_Z have no _ZTrust counterpart, while the RF, RG, RH and
            ' Fruito ReddEs columns do. PerdRF_ZTrust and PerdRG_ZTrust lie apart from PerdRF_Z
            ' and PerdRG_Z, and PerdRH_ZTrust has no PerdRH_Z partner in this table at all.
            Me.dcReddEsRC_Z = New DataColumn("ReddEsRC_Z", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcReddEsRC_Z)
            Me.dcReddEsRD_Z = New DataColumn("ReddEsRD_Z", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcReddEsRD_Z)
            Me.dcPerdRF_ZTrust = New DataColumn("PerdRF_ZTrust", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdRF_ZTrust)
            Me.dcPerdRH_ZTrust = New DataColumn("PerdRH_ZTrust", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdRH_ZTrust)
            Me.dcPerdIll_ZTrust = New DataColumn("PerdIll_ZTrust", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdIll_ZTrust)
            ' F_1DaRF and H_1DaRH get their _Ires twins seven positions later, after
            ' PerdRHSempl_ZTrust, PerdRG_ZTrust and the three _DaPN columns. G_1DaRG and
            ' H_1DaRHSempl further down are each followed directly by theirs, so these twins do
            ' not share a single offset.
            Me.dcF_1DaRF = New DataColumn("F_1DaRF", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF_1DaRF)
            Me.dcH_1DaRH = New DataColumn("H_1DaRH", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcH_1DaRH)
            Me.dcPerdRHSempl_ZTrust = New DataColumn("PerdRHSempl_ZTrust", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdRHSempl_ZTrust)
            Me.dcPerdRG_ZTrust = New DataColumn("PerdRG_ZTrust", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdRG_ZTrust)
            ' S113_DaPN, S166_DaPN and S184_DaPN are stored independently of the S113, S166 and
            ' S184 columns added earlier; none of them is derived from those columns.
            Me.dcS113_DaPN = New DataColumn("S113_DaPN", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS113_DaPN)
            Me.dcS166_DaPN = New DataColumn("S166_DaPN", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS166_DaPN)
            Me.dcS184_DaPN = New DataColumn("S184_DaPN", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS184_DaPN)
            Me.dcF_1DaRF_Ires = New DataColumn("F_1DaRF_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF_1DaRF_Ires)
            Me.dcH_1DaRH_Ires = New DataColumn("H_1DaRH_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcH_1DaRH_Ires)
            ' The S25x groups have different lengths: S251 runs c1 to c5, S252 c1 and c2, S253 c1
            ' to c3, S254 c1 to c5, S255 c1 to c6 and S256 c1 to c5, while S261 and S262 below
            ' have c1 and c2. A name such as S252c3 does not exist, so generated names must follow
            ' these counts.
            Me.dcS251c1 = New DataColumn("S251c1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS251c1)
            Me.dcS251c2 = New DataColumn("S251c2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS251c2)
            Me.dcS251c3 = New DataColumn("S251c3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS251c3)
            Me.dcS251c4 = New DataColumn("S251c4", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS251c4)
            Me.dcS251c5 = New DataColumn("S251c5", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS251c5)
            Me.dcS252c1 = New DataColumn("S252c1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS252c1)
            Me.dcS252c2 = New DataColumn("S252c2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS252c2)
            Me.dcS253c1 = New DataColumn("S253c1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS253c1)
            Me.dcS253c2 = New DataColumn("S253c2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS253c2)
            Me.dcS253c3 = New DataColumn("S253c3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS253c3)
            Me.dcS254c1 = New DataColumn("S254c1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS254c1)
            Me.dcS254c2 = New DataColumn("S254c2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS254c2)
            Me.dcS254c3 = New DataColumn("S254c3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS254c3)
            Me.dcS254c4 = New DataColumn("S254c4", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS254c4)
            Me.dcS254c5 = New DataColumn("S254c5", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS254c5)
            Me.dcS255c1 = New DataColumn("S255c1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS255c1)
            Me.dcS255c2 = New DataColumn("S255c2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS255c2)
            Me.dcS255c3 = New DataColumn("S255c3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS255c3)
            Me.dcS255c4 = New DataColumn("S255c4", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS255c4)
            Me.dcS255c5 = New DataColumn("S255c5", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS255c5)
            Me.dcS255c6 = New DataColumn("S255c6", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS255c6)
            Me.dcS256c1 = New DataColumn("S256c1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS256c1)
            Me.dcS256c2 = New DataColumn("S256c2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS256c2)
            Me.dcS256c3 = New DataColumn("S256c3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS256c3)
            Me.dcS256c4 = New DataColumn("S256c4", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS256c4)
            Me.dcS256c5 = New DataColumn("S256c5", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS256c5)
            Me.dcS261c1 = New DataColumn("S261c1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS261c1)
            Me.dcS261c2 = New DataColumn("S261c2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS261c2)
            Me.dcS262c1 = New DataColumn("S262c1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS262c1)
            Me.dcS262c2 = New DataColumn("S262c2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS262c2)
            ' S470c3 is the only S470 column, with no c1 or c2. S493Totale and S493Reddito are
            ' stored separately, and no expression links them.
            Me.dcS470c3 = New DataColumn("S470c3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS470c3)
            Me.dcS493Totale = New DataColumn("S493Totale", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS493Totale)
            Me.dcS493Reddito = New DataColumn("S493Reddito", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS493Reddito)
            ' S291, S293 and S295 each add four Long columns from PerPrec3 down to Periodo, so
            ' within each stem the ordinals run PerPrec3, PerPrec2, PerPrec, Periodo. That is the
            ' reverse of an ascending index, so code that fills them from a list must reverse it
            ' first.
            Me.dcS291PerPrec3 = New DataColumn("S291PerPrec3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS291PerPrec3)
            Me.dcS291PerPrec2 = New DataColumn("S291PerPrec2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS291PerPrec2)
            Me.dcS291PerPrec = New DataColumn("S291PerPrec", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS291PerPrec)
            Me.dcS291Periodo = New DataColumn("S291Periodo", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS291Periodo)
            Me.dcS293PerPrec3 = New DataColumn("S293PerPrec3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS293PerPrec3)
            Me.dcS293PerPrec2 = New DataColumn("S293PerPrec2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS293PerPrec2)
            Me.dcS293PerPrec = New DataColumn("S293PerPrec", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS293PerPrec)
            Me.dcS293Periodo = New DataColumn("S293Periodo", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS293Periodo)
            Me.dcS295PerPrec3 = New DataColumn("S295PerPrec3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS295PerPrec3)
            Me.dcS295PerPrec2 = New DataColumn("S295PerPrec2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS295PerPrec2)
            Me.dcS295PerPrec = New DataColumn("S295PerPrec", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS295PerPrec)
            Me.dcS295Periodo = New DataColumn("S295Periodo", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS295Periodo)
            Me.dcCalc_ZFU = New DataColumn("Calc_ZFU", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCalc_ZFU)
            ' These four columns are repeated below with an upper-case _IRES suffix, not the _Ires
            ' used elsewhere. Column lookup by name falls back to a case-insensitive match when
            ' there is no exact one, so row("PerdPiena_c3_Ires") still finds PerdPiena_c3_IRES.
            ' WriteXml, however, emits the upper-case spelling as the element name.
            Me.dcPerdLimOrd_Prov = New DataColumn("PerdLimOrd_Prov", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdLimOrd_Prov)
            Me.dcPerdLimOrd_Acc = New DataColumn("PerdLimOrd_Acc", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdLimOrd_Acc)
            Me.dcPerdPiena_Prov = New DataColumn("PerdPiena_Prov", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdPiena_Prov)
            Me.dcPerdPiena_c3 = New DataColumn("PerdPiena_c3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdPiena_c3)
            ' The four _IRES columns follow the originals directly and in the same order, so each
            ' lies exactly four positions after its partner. For example, PerdLimOrd_Acc_IRES
            ' comes four places after PerdLimOrd_Acc.
            Me.dcPerdLimOrd_Prov_IRES = New DataColumn("PerdLimOrd_Prov_IRES", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdLimOrd_Prov_IRES)
            Me.dcPerdLimOrd_Acc_IRES = New DataColumn("PerdLimOrd_Acc_IRES", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdLimOrd_Acc_IRES)
            Me.dcPerdPiena_Prov_IRES = New DataColumn("PerdPiena_Prov_IRES", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdPiena_Prov_IRES)
            Me.dcPerdPiena_c3_IRES = New DataColumn("PerdPiena_c3_IRES", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdPiena_c3_IRES)
            ' UtPerdite is Short. The PerdPrec_01 and PerdPrec_02 columns that follow use
            ' two-digit suffixes, unlike the _1 to _6 of the S11Piena, PerdIll and TotPerdite
            ' groups, so a name built as "PerdPrec_" & 1 gives "PerdPrec_1", which does not exist.
            Me.dcUtPerdite = New DataColumn("UtPerdite", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcUtPerdite)
            Me.dcPerdPrec_01 = New DataColumn("PerdPrec_01", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdPrec_01)
            Me.dcPerdPrec_02 = New DataColumn("PerdPrec_02", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdPrec_02)
            Me.dcG_1DaRG = New DataColumn("G_1DaRG", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcG_1DaRG)
            Me.dcG_1DaRG_Ires = New DataColumn("G_1DaRG_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcG_1DaRG_Ires)
            Me.dcH_1DaRHSempl = New DataColumn("H_1DaRHSempl", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcH_1DaRHSempl)
            Me.dcH_1DaRHSempl_Ires = New DataColumn("H_1DaRHSempl_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcH_1DaRHSempl_Ires)
            ' S291c2 stands apart from the S291 period columns and is added late in the sequence.
            ' Bridator ordinal follows G_1DaRG and H_1DaRHSempl, not the other S291 columns.
            Me.dcS291c2 = New DataColumn("S291c2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS291c2)
            ' Each of these Short _Flag columns comes just before, or belongs to, a Long amount
            ' with the same stem. No constraint links a flag to bridator amount, so code reading the
            ' amount must check the flag itself if the two are meant to go together.
            Me.dcPerdPrec_V58_Flag = New DataColumn("PerdPrec_V58_Flag", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdPrec_V58_Flag)
            Me.dcPerdPrec_V58 = New DataColumn("PerdPrec_V58", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdPrec_V58)
            Me.dcPerdPrec_V59_Flag = New DataColumn("PerdPrec_V59_Flag", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdPrec_V59_Flag)
            Me.dcPerdPrec_V59 = New DataColumn("PerdPrec_V59", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdPrec_V59)
            ' PerdLimitB_Ires_Flag and PerdPienaB_Ires_Flag sit side by side here, dozens of
            ' positions after the amounts they are named after. By contrast, PerdPrec_V58_Flag and
            ' PerdPrec_V59_Flag each sit directly before their amounts. A flag's ordinal therefore
            ' cannot be derived from its amount's ordinal by a fixed step.
            Me.dcPerdLimitB_Ires_Flag = New DataColumn("PerdLimitB_Ires_Flag", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdLimitB_Ires_Flag)
            Me.dcPerdPienaB_Ires_Flag = New DataColumn("PerdPienaB_Ires_Flag", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPerdPienaB_Ires_Flag)
            Me.dcS46MisLim = New DataColumn("S46MisLim", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS46MisLim)
            Me.dcS46MisPiena = New DataColumn("S46MisPiena", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcS46MisPiena)
            ' Sys_NumArc is a string of at most three characters. Unlike ChiavePadre and
            ' ChiaveCustom it carries no "PK" extended property, yet it is the third column of the
            ' enforced key, so code that collects key columns by reading "PK" finds only two of
            ' the three.
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(Me.dcSys_NumArc)
            ' Sys_Identity is an Integer, so its counter is limited to the Int32 range. With
            ' AllowDBNull False it can never be cleared to DBNull. It is outside the unique
            ' constraint, so the table does not check it for duplicates, and an explicitly
            ' assigned value may repeat one the counter has already produced.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            ' With seed 1 and step 1, rows are numbered 1, 2, 3 in creation order, so after three
            ' rows the next NewRow yields 4. A row made with NewRow but never added still uses up
            ' its number, which leaves gaps. If a row is added with a larger explicit value, such
            ' as 10, the counter moves past it and the next generated value is 11.
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(Me.dcSys_Identity)
            ' Sys_NumDic is an Integer with no default and no auto-increment, so a row created by
            ' NewRow holds DBNull here. Because AllowDBNull is False, Rows.Add then fails with
            ' NoNullAllowedException unless a value is assigned first, and assigning DBNull later
            ' fails as well.
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(Me.dcSys_NumDic)
            ' The constraint covers three columns and is created with isPrimaryKey True, which
            ' makes ChiavePadre, ChiaveCustom and Sys_NumArc together the table's primary key, so
            ' Rows.Find takes three values in that order. It comes last because a constraint can
            ' only reference columns already in this table. While constraints are enforced, adding
            ' ("A001","X01","001") twice fails with ConstraintException, whereas
            ' ("A001","X01","002") is accepted.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_005", New DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcSys_NumArc}, True))
        End Sub
        
    End Class
    
End Class
