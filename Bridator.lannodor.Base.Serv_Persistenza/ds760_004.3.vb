' Defines the columns and the key of one table nested in the ds760_004 dataset class. InitClass
' creates each DataColumn in a fixed sequence. It gives each column a CLR type (String, Int16,
' Int64, Decimal or Integer) and, for text columns, a maximum length, then appends it to the
' table. Only after every column is in place does it add a composite unique constraint, marked as
' primary key, over ChiavePadre, ChiaveCustom, ChiaveMov and Sys_NumArc. The sequence of Add calls
' fixes each column's relative position and the order of its elements when the table is written as
' XML. Beyond type, length, nullability and key uniqueness, nothing here computes or checks
' values; other code fills and reads every column.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Data.SqlClient


Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_004
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region " Partial Class _760_004 "

    Partial Public Class _760_004DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Builds the whole schema in one pass and must run once per table instance, before any row
        ''' exists. A second call would construct fresh columns whose names are already taken, and
        ''' the first Add, for FLAG, would throw DuplicateNameException. Each Add changes the table
        ''' at once, so an exception partway through leaves the columns added so far in place and
        ''' the unique constraint, which comes last, absent. Reorder columns only with care:
        ''' positions, XML element order and any code that reads rows by index all follow this
        ''' sequence of calls.
        ''' </summary>
        Private Sub InitClass()

            ' Every column passes Nothing as bridator expression, so the DataTable computes none of
            ' them. The totals further down are plain stored values that change only when
            ' written explicitly. MappingType.Element writes each column as a child element in
            ' the table's XML form. MaxLength 1 means that assigning a two-character string
            ' throws ArgumentException as soon as it is set, before the row goes anywhere.
            Me.dcFLAG = New System.Data.DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            ' Add appends at the end of the collection, so the columns keep the order of these
            ' calls. On a table that starts with no columns, FLAG takes ordinal 0, DatVar 1,
            ' OraVar 2, FlagEdit 3 and ChiavePadre 4, and row(4) returns ChiavePadre. Inserting a
            ' new column anywhere above silently moves such an index lookup to a different column,
            ' with no error to reveal it.
            Me.columns.add(Me.dcFLAG)

            Me.dcDatVar = New System.Data.DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Six characters at most: "123456" is stored, "1234567" is refused. The column checks
            ' only the count of characters, never their content, so letters, digits, punctuation
            ' and spaces are all accepted as long as the count fits.
            Me.dcDatVar.MaxLength = 6
            Me.columns.add(Me.dcDatVar)

            Me.dcOraVar = New System.Data.DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Four-character text whose AllowDBNull keeps its default of true. A new row therefore
            ' holds DBNull here until something is written, and that is distinct from an empty
            ' string, which also passes the length check. Readers must handle both.
            Me.dcOraVar.MaxLength = 4
            Me.columns.add(Me.dcOraVar)

            Me.dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            ' One character again. Because the type is String, a flag here is text, unlike the
            ' Int16 flag columns further down the table. Code that reads it must compare against
            ' text such as "1" rather than the number 1.
            Me.dcFlagEdit.MaxLength = 1
            Me.columns.add(Me.dcFlagEdit)

            Me.dcChiavePadre = New System.Data.DataColumn("ChiavePadre", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadre.MaxLength = 4
            ' ExtendedProperties is a free-form property bag, and the DataTable itself attaches no
            ' behaviour to the "PK" entry. It only marks the column for code that inspects column
            ' metadata. The actual uniqueness and non-null rule for this column come from the
            ' constraint at the end of the method. Adding "PK" twice to the same bag would throw,
            ' which cannot happen here because the column object is created just above.
            Me.dcChiavePadre.ExtendedProperties.Add("PK", True)
            Me.columns.add(Me.dcChiavePadre)

            Me.dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Key parts differ in width: ChiavePadre and ChiaveMov allow four characters,
            ' ChiaveCustom and Sys_NumArc three. A key part that is one character too long, such
            ' as "0001" here, fails on assignment, so it never reaches the uniqueness check made
            ' when the row is added.
            Me.dcChiaveCustom.MaxLength = 3
            ' Carries the same tag as ChiavePadre and ChiaveMov. Sys_NumArc has no "PK" entry,
            ' although it is the fourth column of the unique constraint. Code that builds a key
            ' only from these tags therefore works with three columns, while the table compares
            ' four.
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.columns.add(Me.dcChiaveCustom)

            Me.dcChiaveMov = New System.Data.DataColumn("ChiaveMov", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveMov.MaxLength = 4
            Me.dcChiaveMov.ExtendedProperties.Add("PK", True)
            ' After this Add the three tagged key columns sit at consecutive positions, directly
            ' after FlagEdit. The fourth key column, Sys_NumArc, is added near the end of the
            ' method, so the columns of the key are not contiguous.
            Me.columns.add(Me.dcChiaveMov)

            ' First Int16 column. Int16 spans -32768 to 32767, so a value outside that range, such
            ' as 40000, cannot be stored and the assignment throws. Values computed in a wider
            ' type need a range check before they are written to this column or to any other Int16
            ' column below.
            Me.dcProvenienza = New System.Data.DataColumn("Provenienza", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcProvenienza)

            Me.dcUnicoStp = New System.Data.DataColumn("UnicoStp", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcUnicoStp.MaxLength = 1
            Me.columns.add(Me.dcUnicoStp)

            Me.dcCalc_G = New System.Data.DataColumn("Calc_G", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcCalc_G)

            Me.dcCodifOld = New System.Data.DataColumn("CodifOld", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Five characters at most, and every character counts, trailing spaces included. "AB"
            ' passes, but the same value padded to six characters, "AB" plus four spaces, is
            ' refused. Values taken from fixed-width sources must be trimmed to five or fewer
            ' characters first.
            Me.dcCodifOld.MaxLength = 5
            Me.columns.add(Me.dcCodifOld)

            Me.dcCausaEsclPar = New System.Data.DataColumn("CausaEsclPar", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' Reading an Int16 column yields a boxed Short. DirectCast to Integer or Long throws
            ' InvalidCastException, because unboxing needs the exact type. CShort, CInt or CType
            ' convert the value instead, and all of them also throw when the cell holds DBNull.
            Me.columns.add(Me.dcCausaEsclPar)

            Me.dcDatCessAtt = New System.Data.DataColumn("DatCessAtt", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Text of up to eight characters, checked for length only. Sorting or filtering on it
            ' through a DataView compares strings, not numbers, so "9" sorts after "10000000"
            ' because "9" is greater than "1" in the first position.
            Me.dcDatCessAtt.MaxLength = 8
            Me.columns.add(Me.dcDatCessAtt)

            Me.dcBarArt = New System.Data.DataColumn("BarArt", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcBarArt.MaxLength = 1
            Me.columns.add(Me.dcBarArt)

            Me.dcSocAgricola = New System.Data.DataColumn("SocAgricola", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcSocAgricola.MaxLength = 1
            Me.columns.add(Me.dcSocAgricola)

            Me.dcAttAgr = New System.Data.DataColumn("AttAgr", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAttAgr.MaxLength = 1
            Me.columns.add(Me.dcAttAgr)

            Me.dcAtt1094 = New System.Data.DataColumn("Att1094", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAtt1094.MaxLength = 1
            Me.columns.add(Me.dcAtt1094)

            Me.dcRientroLav = New System.Data.DataColumn("RientroLav", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRientroLav.MaxLength = 1
            Me.columns.add(Me.dcRientroLav)

            Me.dcAzCong = New System.Data.DataColumn("AzCong", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAzCong.MaxLength = 1
            Me.columns.add(Me.dcAzCong)

            Me.dcImpFam = New System.Data.DataColumn("ImpFam", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcImpFam.MaxLength = 1
            ' One-character text like the flags just above. The row stores exactly what is
            ' written, so "s" and "S" are different stored values. Whether a DataView filter or
            ' the unique constraint treats such values as equal depends on the table's
            ' CaseSensitive setting, not on this column.
            Me.columns.add(Me.dcImpFam)

            ' First Decimal column. It keeps values such as 33.33 exactly in base ten, while the
            ' Int64 amounts that follow hold whole numbers only. Arithmetic that mixes the two
            ' must convert explicitly, and accept that any fraction disappears when a result is
            ' written back into an Int64 column.
            Me.dcQuotaImpresa = New System.Data.DataColumn("QuotaImpresa", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcQuotaImpresa)

            Me.dcRegContrSucc = New System.Data.DataColumn("RegContrSucc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRegContrSucc.MaxLength = 1
            Me.columns.add(Me.dcRegContrSucc)

            Me.dcNoDetrArt13c5 = New System.Data.DataColumn("NoDetrArt13c5", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcNoDetrArt13c5.MaxLength = 1
            Me.columns.add(Me.dcNoDetrArt13c5)

            ' First Int64 amount. Int64 is signed and reaches 9,223,372,036,854,775,807, so
            ' magnitude is rarely a limit, but fractions are. A Decimal such as 12.5 written here
            ' cannot keep its .5. Callers who care how it is rounded should round before
            ' assigning, rather than leave the choice to the column's conversion.
            Me.dcRicArt85_c1 = New System.Data.DataColumn("RicArt85_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcRicArt85_c1)

            Me.dcRicArt85_DedForf = New System.Data.DataColumn("RicArt85_DedForf", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcRicArt85_DedForf)

            ' An Int16 placed directly after Int64 amounts. A loop that reads the RicArt85 columns
            ' by ordinal meets a boxed Short at this position among boxed Longs. Such a loop must
            ' convert each value with CLng or CType rather than DirectCast them all to one type.
            Me.dcRicArt85_FlagDed = New System.Data.DataColumn("RicArt85_FlagDed", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcRicArt85_FlagDed)

            Me.dcRicArt85_Agrit = New System.Data.DataColumn("RicArt85_Agrit", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcRicArt85_Agrit)

            Me.dcRicArt85_c1094 = New System.Data.DataColumn("RicArt85_c1094", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcRicArt85_c1094)

            Me.dcRicArt85_c2 = New System.Data.DataColumn("RicArt85_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcRicArt85_c2)

            Me.dcAltriRicavi = New System.Data.DataColumn("AltriRicavi", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcAltriRicavi)

            ' Another Int16 flag placed before bridator Int64 amount, this time ahead of it rather
            ' than after.
            Me.dcRicArt145_FlagDed = New System.Data.DataColumn("RicArt145_FlagDed", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcRicArt145_FlagDed)

            Me.dcRicArt145 = New System.Data.DataColumn("RicArt145", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcRicArt145)

            Me.dcAdegParStudi = New System.Data.DataColumn("AdegParStudi", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcAdegParStudi)

            Me.dcRicAltro = New System.Data.DataColumn("RicAltro", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcRicAltro)

            Me.dcRicNoAnnotati = New System.Data.DataColumn("RicNoAnnotati", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcRicNoAnnotati)

            ' The Plusv columns come in _c1 and _c2 variants, each an independent Int64. Nothing
            ' keeps a _c1 value consistent with its _c2 partner, and either may be DBNull while
            ' the other is filled.
            Me.dcPlusvAut_daAltA_c1 = New System.Data.DataColumn("PlusvAut_daAltA_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcPlusvAut_daAltA_c1)

            Me.dcPlusvAut_daAltA_c2 = New System.Data.DataColumn("PlusvAut_daAltA_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcPlusvAut_daAltA_c2)

            Me.dcPlusvNoRateizz_c1 = New System.Data.DataColumn("PlusvNoRateizz_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcPlusvNoRateizz_c1)

            Me.dcPlusvRamoAz_c1 = New System.Data.DataColumn("PlusvRamoAz_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcPlusvRamoAz_c1)

            ' PlusvNoRateizz_c2 is separated from PlusvNoRateizz_c1 by PlusvRamoAz_c1. The _c1 and
            ' _c2 columns of one name therefore do not always occupy neighbouring ordinals. Code
            ' that finds a partner by adding one to an ordinal lands on the wrong column here.
            Me.dcPlusvNoRateizz_c2 = New System.Data.DataColumn("PlusvNoRateizz_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcPlusvNoRateizz_c2)

            Me.dcPlusvAut_c1 = New System.Data.DataColumn("PlusvAut_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcPlusvAut_c1)

            Me.dcPlusvAut_c2 = New System.Data.DataColumn("PlusvAut_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcPlusvAut_c2)

            ' ContrAut_daAltA, ContrNoRateizz and ContrAut each have a single column, with no _c1
            ' or _c2 split like the Plusv names just above. Each is read and written on its own.
            Me.dcContrAut_daAltA = New System.Data.DataColumn("ContrAut_daAltA", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcContrAut_daAltA)

            Me.dcContrNoRateizz = New System.Data.DataColumn("ContrNoRateizz", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcContrNoRateizz)

            Me.dcContrAut = New System.Data.DataColumn("ContrAut", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcContrAut)

            Me.dcAltriCompPosDivSucc = New System.Data.DataColumn("AltriCompPosDivSucc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcAltriCompPosDivSucc)

            Me.dcTerreni = New System.Data.DataColumn("Terreni", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcTerreni)

            Me.dcFabbricati = New System.Data.DataColumn("Fabbricati", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcFabbricati)

            Me.dcCompPosDivAltriPF = New System.Data.DataColumn("CompPosDivAltriPF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcCompPosDivAltriPF)

            Me.dcCompPosDivAltAPF = New System.Data.DataColumn("CompPosDivAltAPF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcCompPosDivAltAPF)

            ' Stored right after CompPosDivAltriPF and CompPosDivAltAPF, but the table keeps no
            ' link to them. With parts 100 and 20 and TotCompPosPF written as 120, changing the
            ' second part to 30 leaves TotCompPosPF at 120 until other code writes 130.
            Me.dcTotCompPosPF = New System.Data.DataColumn("TotCompPosPF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcTotCompPosPF)

            Me.dcUtiliSoggEstero = New System.Data.DataColumn("UtiliSoggEstero", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcUtiliSoggEstero)

            Me.dcRedditoDaTrust = New System.Data.DataColumn("RedditoDaTrust", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcRedditoDaTrust)

            Me.dcRecRetiImprese = New System.Data.DataColumn("RecRetiImprese", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcRecRetiImprese)

            Me.dcTotAltriCompPos = New System.Data.DataColumn("TotAltriCompPos", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcTotAltriCompPos)

            Me.dcReddArt32 = New System.Data.DataColumn("ReddArt32", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcReddArt32)

            ' TotCompPos sits after ReddArt32 and ahead of the EsistIniziali columns. Like
            ' TotCompPosPF and TotAltriCompPos, it is an ordinary Int64. The three totals in this
            ' stretch can disagree with each other, and with their parts, whenever only some of
            ' them are rewritten.
            Me.dcTotCompPos = New System.Data.DataColumn("TotCompPos", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcTotCompPos)

            ' EsistInizialiArt92 and EsistInizialiArt93 are added here, while EsistInizialiArt94
            ' and TotEsistIniziali are added much later in the method. The four therefore sit at
            ' distant ordinals, and in XML written from the table their elements appear apart, in
            ' column order.
            Me.dcEsistInizialiArt92 = New System.Data.DataColumn("EsistInizialiArt92", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcEsistInizialiArt92)

            Me.dcEsistInizialiArt93 = New System.Data.DataColumn("EsistInizialiArt93", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcEsistInizialiArt93)

            Me.dcCostiMatPrime = New System.Data.DataColumn("CostiMatPrime", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcCostiMatPrime)

            Me.dcAltreSpeseLavDip = New System.Data.DataColumn("AltreSpeseLavDip", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcAltreSpeseLavDip)

            Me.dcCompAmmArt95c5 = New System.Data.DataColumn("CompAmmArt95c5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcCompAmmArt95c5)

            ' A new row holds DBNull in this Int16 column until something is written, and DBNull
            ' is not the same as a count of 0. CShort(DBNull.Value) throws InvalidCastException,
            ' so readers test for DBNull before converting, or they treat an empty cell as a value
            ' they choose.
            Me.dcNumGGIta = New System.Data.DataColumn("NumGGIta", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcNumGGIta)

            Me.dcNumGGEst = New System.Data.DataColumn("NumGGEst", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcNumGGEst)

            Me.dcSpeTrasCorr = New System.Data.DataColumn("SpeTrasCorr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcSpeTrasCorr)

            Me.dcDedComplessiva = New System.Data.DataColumn("DedComplessiva", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcDedComplessiva)

            Me.dcTotSpeseLavDip = New System.Data.DataColumn("TotSpeseLavDip", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcTotSpeseLavDip)

            ' No rule relates the three G15 columns to each other. Any combination of values is
            ' accepted, including one column holding more than another, and each may independently
            ' be DBNull.
            Me.dcG15SpeLavDip = New System.Data.DataColumn("G15SpeLavDip", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcG15SpeLavDip)

            Me.dcG15DiCuiProf = New System.Data.DataColumn("G15DiCuiProf", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcG15DiCuiProf)

            Me.dcG15CoCoCo = New System.Data.DataColumn("G15CoCoCo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcG15CoCoCo)

            Me.dcUtiliAssociati = New System.Data.DataColumn("UtiliAssociati", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcUtiliAssociati)

            Me.dcQuoteAmmortamento = New System.Data.DataColumn("QuoteAmmortamento", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcQuoteAmmortamento)

            Me.dcBeniNoSupEuro516 = New System.Data.DataColumn("BeniNoSupEuro516", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcBeniNoSupEuro516)

            Me.dcCanoniLocFinanziaria = New System.Data.DataColumn("CanoniLocFinanziaria", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcCanoniLocFinanziaria)

            Me.dcAltriCompNegDivSucc = New System.Data.DataColumn("AltriCompNegDivSucc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcAltriCompNegDivSucc)

            Me.dcDedAttRegimeForf = New System.Data.DataColumn("DedAttRegimeForf", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcDedAttRegimeForf)

            ' These four parts are Decimal and keep fractional digits, while SpesePiuEs below
            ' is Int64 and holds whole numbers only. A sum such as 10.40 + 5.30 + 0 + 0 =
            ' 15.70 cannot be stored there with bridator fraction.
            Me.dcSpesePiuEs_C = New System.Data.DataColumn("SpesePiuEs_C", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcSpesePiuEs_C)

            Me.dcSpesePiuEs_D = New System.Data.DataColumn("SpesePiuEs_D", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcSpesePiuEs_D)

            Me.dcSpesePiuEs_E = New System.Data.DataColumn("SpesePiuEs_E", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcSpesePiuEs_E)

            Me.dcSpesePiuEs_G = New System.Data.DataColumn("SpesePiuEs_G", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcSpesePiuEs_G)

            Me.dcSpesePiuEs = New System.Data.DataColumn("SpesePiuEs", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcSpesePiuEs)

            ' Two more Int16 counts, stored independently of NumGGIta and NumGGEst above. A value
            ' here is never derived from those columns and does not change when they do.
            Me.dcNumGGComAut = New System.Data.DataColumn("NumGGComAut", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcNumGGComAut)

            Me.dcNumGGItaAut = New System.Data.DataColumn("NumGGItaAut", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcNumGGItaAut)

            Me.dcDedForfAut = New System.Data.DataColumn("DedForfAut", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcDedForfAut)

            Me.dcNumAutoMoto = New System.Data.DataColumn("NumAutoMoto", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcNumAutoMoto)

            ' DedAutoMoto is Decimal, while its neighbour NumAutoMoto is Int16 and the deduction
            ' columns around it are Int64. A value such as 37.50 keeps its fraction here but would
            ' lose it if copied into DedForfAut or UlterioreDed.
            Me.dcDedAutoMoto = New System.Data.DataColumn("DedAutoMoto", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcDedAutoMoto)

            ' Its Int16 companion FlagUlterioreDed is added much later, after the S-prefixed Int64
            ' block. The two columns are far apart in ordinal and in written XML, and setting one
            ' has no effect on the other.
            Me.dcUlterioreDed = New System.Data.DataColumn("UlterioreDed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcUlterioreDed)

            Me.dcSpBeniUsoProm = New System.Data.DataColumn("SpBeniUsoProm", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcSpBeniUsoProm)

            Me.dcSpeRappDed100 = New System.Data.DataColumn("SpeRappDed100", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcSpeRappDed100)

            Me.dcSpeDedParziale = New System.Data.DataColumn("SpeDedParziale", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcSpeDedParziale)

            Me.dcSpeDedParziale75 = New System.Data.DataColumn("SpeDedParziale75", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcSpeDedParziale75)

            Me.dcRicGestCaratt = New System.Data.DataColumn("RicGestCaratt", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcRicGestCaratt)

            Me.dcRapprLimDed = New System.Data.DataColumn("RapprLimDed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcRapprLimDed)

            Me.dcSpeseNewCostDed = New System.Data.DataColumn("SpeseNewCostDed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcSpeseNewCostDed)

            Me.dcSpeAlb = New System.Data.DataColumn("SpeAlb", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcSpeAlb)

            Me.dcSpeAlbDed = New System.Data.DataColumn("SpeAlbDed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcSpeAlbDed)

            Me.dcSpeRappAltA = New System.Data.DataColumn("SpeRappAltA", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcSpeRappAltA)

            Me.dcTotSpeRapp = New System.Data.DataColumn("TotSpeRapp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcTotSpeRapp)

            Me.dcDedAttAgrit = New System.Data.DataColumn("DedAttAgrit", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcDedAttAgrit)

            Me.dcIrapVirtuale10 = New System.Data.DataColumn("IrapVirtuale10", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcIrapVirtuale10)

            Me.dcTotAltriCompNeg = New System.Data.DataColumn("TotAltriCompNeg", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcTotAltriCompNeg)

            Me.dcTotCompNeg = New System.Data.DataColumn("TotCompNeg", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcTotCompNeg)

            Me.dcReddDetAltro = New System.Data.DataColumn("ReddDetAltro", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcReddDetAltro)

            Me.dcBonusCap = New System.Data.DataColumn("BonusCap", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcBonusCap)

            Me.dcRetiImprese = New System.Data.DataColumn("RetiImprese", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcRetiImprese)

            Me.dcReddDetTOT = New System.Data.DataColumn("ReddDetTOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcReddDetTOT)

            ' Int64 is signed, so a negative result such as 100 - 250 = -150 is stored unchanged.
            ' Nothing in this column, or in any other Int64 column of the table, limits values to
            ' zero or above.
            Me.dcDifferenza = New System.Data.DataColumn("Differenza", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcDifferenza)

            Me.dcReddPart_c1 = New System.Data.DataColumn("ReddPart_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcReddPart_c1)

            Me.dcReddPart_c2 = New System.Data.DataColumn("ReddPart_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcReddPart_c2)

            Me.dcReddPart_c3 = New System.Data.DataColumn("ReddPart_c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcReddPart_c3)

            Me.dcReddPart_TOT = New System.Data.DataColumn("ReddPart_TOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcReddPart_TOT)

            Me.dcPerdPart_c1 = New System.Data.DataColumn("PerdPart_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcPerdPart_c1)

            Me.dcPerdPart_c2 = New System.Data.DataColumn("PerdPart_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcPerdPart_c2)

            ' Stored total. It does not follow PerdPart_c1 or PerdPart_c2 on bridator own.
            Me.dcPerdPart_TOT = New System.Data.DataColumn("PerdPart_TOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcPerdPart_TOT)

            Me.dcPerditeNoComp = New System.Data.DataColumn("PerditeNoComp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcPerditeNoComp)

            Me.dcReddLordo_c2 = New System.Data.DataColumn("ReddLordo_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcReddLordo_c2)

            Me.dcPerdNoCompIll = New System.Data.DataColumn("PerdNoCompIll", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcPerdNoCompIll)

            Me.dcErogLib_c1 = New System.Data.DataColumn("ErogLib_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcErogLib_c1)

            ' ErogLib_c2 has an Int16 companion, ErogLib_c2_Flag, which is added among the last
            ' business columns of the table. ErogLib_c1 has no flag, and ErogLib_c1_Ires appears
            ' later with the other _Ires columns.
            Me.dcErogLib_c2 = New System.Data.DataColumn("ErogLib_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcErogLib_c2)

            Me.dcProvEse_c1 = New System.Data.DataColumn("ProvEse_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcProvEse_c1)

            Me.dcProvEse_c2 = New System.Data.DataColumn("ProvEse_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcProvEse_c2)

            Me.dcPerdTrasfLim = New System.Data.DataColumn("PerdTrasfLim", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcPerdTrasfLim)

            Me.dcPerdTrasfPiena = New System.Data.DataColumn("PerdTrasfPiena", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcPerdTrasfPiena)

            Me.dcACE_SP = New System.Data.DataColumn("ACE_SP", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcACE_SP)

            Me.dcReddPerd_EncSpPf = New System.Data.DataColumn("ReddPerd_EncSpPf", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcReddPerd_EncSpPf)

            ' ImpSost is an Int64 amount. The Int16 CodImpSost is defined much later, after the
            ' G35c5 columns, and the table applies no rule linking the two.
            Me.dcImpSost = New System.Data.DataColumn("ImpSost", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcImpSost)

            Me.dcConiugalePF = New System.Data.DataColumn("ConiugalePF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcConiugalePF)

            Me.dcReddImprPF = New System.Data.DataColumn("ReddImprPF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcReddImprPF)

            Me.dcConReddMin = New System.Data.DataColumn("ConReddMin", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcConReddMin)

            Me.dcImprReddMin = New System.Data.DataColumn("ImprReddMin", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcImprReddMin)

            Me.dcConPerdNoComp = New System.Data.DataColumn("ConPerdNoComp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcConPerdNoComp)

            Me.dcImpPerdNoComp = New System.Data.DataColumn("ImpPerdNoComp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcImpPerdNoComp)

            Me.dcPerditeAnno = New System.Data.DataColumn("PerditeAnno", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcPerditeAnno)

            Me.dcPerditePrec = New System.Data.DataColumn("PerditePrec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcPerditePrec)

            ' PerditeComp_c1, _c2 and _c3 are three Int64 columns added one after another. Unlike
            ' the Plusv variants above, they occupy consecutive ordinals and can be read in a loop
            ' starting at PerditeComp_c1's ordinal.
            Me.dcPerditeComp_c1 = New System.Data.DataColumn("PerditeComp_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcPerditeComp_c1)

            Me.dcPerditeComp_c2 = New System.Data.DataColumn("PerditeComp_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcPerditeComp_c2)

            Me.dcPerditeComp_c3 = New System.Data.DataColumn("PerditeComp_c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcPerditeComp_c3)

            Me.dcReddito_ENC_PF = New System.Data.DataColumn("Reddito_ENC_PF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcReddito_ENC_PF)

            Me.dcRitNonUtil = New System.Data.DataColumn("RitNonUtil", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcRitNonUtil)

            ' RitNonUtil_Flag directly follows RitNonUtil, so this flag sits next to its amount.
            ' Other flags, such as ErogLib_c2_Flag and FlagUlterioreDed, are placed far from the
            ' amounts whose names they share.
            Me.dcRitNonUtil_Flag = New System.Data.DataColumn("RitNonUtil_Flag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcRitNonUtil_Flag)

            Me.dcRendACE = New System.Data.DataColumn("RendACE", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcRendACE)

            ' The AV_ columns ending in C2 form a run of six consecutive Int64 columns.
            ' AV_ImposteEstereC1 and AV_ImpEstereC2, which have similar prefixes, are added much
            ' later and apart from this run.
            Me.dcAV_CreFondC2 = New System.Data.DataColumn("AV_CreFondC2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcAV_CreFondC2)

            Me.dcAV_CreEsteroC2 = New System.Data.DataColumn("AV_CreEsteroC2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcAV_CreEsteroC2)

            Me.dcAV_CreAltriC2 = New System.Data.DataColumn("AV_CreAltriC2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcAV_CreAltriC2)

            Me.dcAV_RitC2 = New System.Data.DataColumn("AV_RitC2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcAV_RitC2)

            Me.dcAV_EccTrasC2 = New System.Data.DataColumn("AV_EccTrasC2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcAV_EccTrasC2)

            Me.dcAV_AccTrasC2 = New System.Data.DataColumn("AV_AccTrasC2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcAV_AccTrasC2)

            Me.dcSituazione = New System.Data.DataColumn("Situazione", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcSituazione)

            ' Each _Ires column repeats the name of a column defined earlier, with a suffix, but
            ' each is a separate Int64 slot with its own ordinal. Writing ReddPart_c1 leaves
            ' ReddPart_c1_Ires unchanged, and the reverse also holds.
            Me.dcReddPart_c1_Ires = New System.Data.DataColumn("ReddPart_c1_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcReddPart_c1_Ires)

            Me.dcReddPart_c2_Ires = New System.Data.DataColumn("ReddPart_c2_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcReddPart_c2_Ires)

            Me.dcPerdPart_c1_Ires = New System.Data.DataColumn("PerdPart_c1_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcPerdPart_c1_Ires)

            Me.dcPerdPart_c2_Ires = New System.Data.DataColumn("PerdPart_c2_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcPerdPart_c2_Ires)

            Me.dcPerdNoCompIll_Ires = New System.Data.DataColumn("PerdNoCompIll_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcPerdNoCompIll_Ires)

            Me.dcErogLib_c1_Ires = New System.Data.DataColumn("ErogLib_c1_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcErogLib_c1_Ires)

            Me.dcProvEse_c1_Ires = New System.Data.DataColumn("ProvEse_c1_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcProvEse_c1_Ires)

            Me.dcPerdTrasfLim_Ires = New System.Data.DataColumn("PerdTrasfLim_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcPerdTrasfLim_Ires)

            Me.dcPerdTrasfPiena_Ires = New System.Data.DataColumn("PerdTrasfPiena_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcPerdTrasfPiena_Ires)

            Me.dcACE_SP_Ires = New System.Data.DataColumn("ACE_SP_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcACE_SP_Ires)

            Me.dcConiugalePF_Ires = New System.Data.DataColumn("ConiugalePF_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcConiugalePF_Ires)

            Me.dcReddImprPF_Ires = New System.Data.DataColumn("ReddImprPF_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcReddImprPF_Ires)

            Me.dcConReddMin_Ires = New System.Data.DataColumn("ConReddMin_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcConReddMin_Ires)

            Me.dcImprReddMin_Ires = New System.Data.DataColumn("ImprReddMin_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcImprReddMin_Ires)

            Me.dcConPerdNoComp_Ires = New System.Data.DataColumn("ConPerdNoComp_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcConPerdNoComp_Ires)

            Me.dcImpPerdNoComp_Ires = New System.Data.DataColumn("ImpPerdNoComp_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcImpPerdNoComp_Ires)

            Me.dcPerditePrec_Ires = New System.Data.DataColumn("PerditePrec_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcPerditePrec_Ires)

            Me.dcCompNegDivAltriPF = New System.Data.DataColumn("CompNegDivAltriPF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcCompNegDivAltriPF)

            Me.dcCompNegDivAltAPF = New System.Data.DataColumn("CompNegDivAltAPF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcCompNegDivAltAPF)

            Me.dcTotCompNegPF = New System.Data.DataColumn("TotCompNegPF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcTotCompNegPF)

            Me.dcIrapDipendente = New System.Data.DataColumn("IrapDipendente", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcIrapDipendente)

            Me.dcDedAutotrasportatori = New System.Data.DataColumn("DedAutotrasportatori", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcDedAutotrasportatori)

            ' These names exist only with the suffixes _c2 and _c4. Looking up "FabbStrumImp_c3"
            ' or "AltriFabbImp_c1" by name in the column collection returns Nothing, so code that
            ' builds names from a counter must skip such numbers.
            Me.dcFabbStrumImp_c2 = New System.Data.DataColumn("FabbStrumImp_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcFabbStrumImp_c2)

            Me.dcFabbStrumImp_c4 = New System.Data.DataColumn("FabbStrumImp_c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcFabbStrumImp_c4)

            Me.dcAltriFabbImp_c2 = New System.Data.DataColumn("AltriFabbImp_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcAltriFabbImp_c2)

            Me.dcAltriFabbImp_c4 = New System.Data.DataColumn("AltriFabbImp_c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcAltriFabbImp_c4)

            Me.dcReddSocioIres = New System.Data.DataColumn("ReddSocioIres", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcReddSocioIres)

            Me.dcPerdSocioIres = New System.Data.DataColumn("PerdSocioIres", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcPerdSocioIres)

            Me.dcPossessoDoc = New System.Data.DataColumn("PossessoDoc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcPossessoDoc.MaxLength = 1
            Me.columns.add(Me.dcPossessoDoc)

            ' Three independent one-character columns. Nothing limits how many of them are filled
            ' in a row, so all three may hold a value at the same time, or none of them.
            Me.dcTipoContrattoA = New System.Data.DataColumn("TipoContrattoA", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcTipoContrattoA.MaxLength = 1
            Me.columns.add(Me.dcTipoContrattoA)

            Me.dcTipoContrattoB = New System.Data.DataColumn("TipoContrattoB", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcTipoContrattoB.MaxLength = 1
            Me.columns.add(Me.dcTipoContrattoB)

            Me.dcTipoContrattoC = New System.Data.DataColumn("TipoContrattoC", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcTipoContrattoC.MaxLength = 1
            Me.columns.add(Me.dcTipoContrattoC)

            ' CompPositivi and CompNegativi are held apart from TotCompPos and TotCompNeg, which
            ' are defined earlier. The table stores both pairs without comparing them.
            Me.dcCompPositivi = New System.Data.DataColumn("CompPositivi", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcCompPositivi)

            Me.dcCompNegativi = New System.Data.DataColumn("CompNegativi", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcCompNegativi)

            Me.dcFlagDedArt95c4 = New System.Data.DataColumn("FlagDedArt95c4", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcFlagDedArt95c4)

            Me.dcFlagDedArt66c5 = New System.Data.DataColumn("FlagDedArt66c5", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcFlagDedArt66c5)

            Me.dcNumModImpFam = New System.Data.DataColumn("NumModImpFam", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcNumModImpFam)

            Me.dcIvaDovPar = New System.Data.DataColumn("IvaDovPar", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcIvaDovPar)

            ' G35c5Man and G35c5 are two separate Int64 columns. When both hold values, nothing
            ' here decides which one readers should use.
            Me.dcG35c5Man = New System.Data.DataColumn("G35c5Man", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcG35c5Man)

            Me.dcG35c5 = New System.Data.DataColumn("G35c5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcG35c5)

            Me.dcCodImpSost = New System.Data.DataColumn("CodImpSost", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcCodImpSost)

            ' Twelve Int64 columns added in the order S2c1 to S2c4, then S3c1 to S3c4, then S4c1
            ' to S4c4, so their ordinals run consecutively in that sequence. A loop that reads
            ' them by ordinal starts at S2c1 and steps by one.
            Me.dcS2c1 = New System.Data.DataColumn("S2c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcS2c1)

            Me.dcS2c2 = New System.Data.DataColumn("S2c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcS2c2)

            Me.dcS2c3 = New System.Data.DataColumn("S2c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcS2c3)

            Me.dcS2c4 = New System.Data.DataColumn("S2c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcS2c4)

            Me.dcS3c1 = New System.Data.DataColumn("S3c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcS3c1)

            Me.dcS3c2 = New System.Data.DataColumn("S3c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcS3c2)

            Me.dcS3c3 = New System.Data.DataColumn("S3c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcS3c3)

            Me.dcS3c4 = New System.Data.DataColumn("S3c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcS3c4)

            Me.dcS4c1 = New System.Data.DataColumn("S4c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcS4c1)

            Me.dcS4c2 = New System.Data.DataColumn("S4c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcS4c2)

            Me.dcS4c3 = New System.Data.DataColumn("S4c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcS4c3)

            Me.dcS4c4 = New System.Data.DataColumn("S4c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcS4c4)

            Me.dcNumModSocAgr = New System.Data.DataColumn("NumModSocAgr", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcNumModSocAgr)

            Me.dcFlagUlterioreDed = New System.Data.DataColumn("FlagUlterioreDed", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcFlagUlterioreDed)

            ' A second one-character column next to UnicoStp, which is defined near the start of
            ' the table. The two are independent, and writing one leaves the other unchanged.
            Me.dcUnicoStpRS = New System.Data.DataColumn("UnicoStpRS", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcUnicoStpRS.MaxLength = 1
            Me.columns.add(Me.dcUnicoStpRS)

            Me.dcPlusvResidenzaEstero = New System.Data.DataColumn("PlusvResidenzaEstero", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcPlusvResidenzaEstero)

            ' FlagIMU is an Int16 and ImuDed, which follows it, is an Int64. Reading the pair
            ' needs two conversions of different widths, and either cell may be DBNull on its own.
            Me.dcFlagIMU = New System.Data.DataColumn("FlagIMU", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcFlagIMU)

            Me.dcImuDed = New System.Data.DataColumn("ImuDed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcImuDed)

            ' PerdTrasf_TOT and PerdTrasf_TOTIres are added here, well after PerdTrasfLim,
            ' PerdTrasfPiena and their _Ires twins. If code keeps a total as the sum of such
            ' parts, for example 300 + 200 = 500, that total exists only once the code writes it.
            Me.dcPerdTrasf_TOT = New System.Data.DataColumn("PerdTrasf_TOT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcPerdTrasf_TOT)

            Me.dcPerdTrasf_TOTIres = New System.Data.DataColumn("PerdTrasf_TOTIres", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcPerdTrasf_TOTIres)

            Me.dcRendNozionale = New System.Data.DataColumn("RendNozionale", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcRendNozionale)

            ' DedCarburanti is a different column from DeduzioneCarburanti, which is added much
            ' later. The two have different names and ordinals, and nothing copies a value from
            ' one to the other.
            Me.dcDedCarburanti = New System.Data.DataColumn("DedCarburanti", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcDedCarburanti)

            Me.dcAlloggiSociali = New System.Data.DataColumn("AlloggiSociali", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcAlloggiSociali)

            Me.dcDedAutoEntroComune = New System.Data.DataColumn("DedAutoEntroComune", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcDedAutoEntroComune)

            Me.dcFlagDedRegione = New System.Data.DataColumn("FlagDedRegione", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcFlagDedRegione)

            Me.dcDedAutoRegione = New System.Data.DataColumn("DedAutoRegione", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcDedAutoRegione)

            Me.dcReddEsenteZFU = New System.Data.DataColumn("ReddEsenteZFU", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcReddEsenteZFU)

            Me.dcReddZFUDicuiColl = New System.Data.DataColumn("ReddZFUDicuiColl", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcReddZFUDicuiColl)

            Me.dcFontiRinno = New System.Data.DataColumn("FontiRinno", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFontiRinno.MaxLength = 1
            Me.columns.add(Me.dcFontiRinno)

            Me.dcRicaviRinno = New System.Data.DataColumn("RicaviRinno", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcRicaviRinno)

            Me.dcDedRinno = New System.Data.DataColumn("DedRinno", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcDedRinno)

            Me.dcRegForfSucc = New System.Data.DataColumn("RegForfSucc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRegForfSucc.MaxLength = 1
            Me.columns.add(Me.dcRegForfSucc)

            ' Another Decimal column inside a run of Int64 values. A value such as 1234.56 is kept
            ' exactly here, while the AV_ amount added next stores whole numbers only.
            Me.dcRitBonifici = New System.Data.DataColumn("RitBonifici", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcRitBonifici)

            Me.dcAV_ImposteEstereC1 = New System.Data.DataColumn("AV_ImposteEstereC1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcAV_ImposteEstereC1)

            ' First VarDim code column. Each code is text of at most two characters, so "7" and
            ' "07" are both accepted and are stored as different values. Code that compares or
            ' searches codes must use the same padding that was used when they were written.
            Me.dcVarDimCod01 = New System.Data.DataColumn("VarDimCod01", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod01.MaxLength = 2
            Me.columns.add(Me.dcVarDimCod01)

            Me.dcVarDimCod02 = New System.Data.DataColumn("VarDimCod02", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod02.MaxLength = 2
            Me.columns.add(Me.dcVarDimCod02)

            ' Value columns are Int64 and stand apart from the code columns. Nothing ties
            ' VarDimVal02 to VarDimCod02, and VarDimCod01 has no value column beside it, so any
            ' pairing of code and value exists only by name.
            Me.dcVarDimVal02 = New System.Data.DataColumn("VarDimVal02", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcVarDimVal02)

            Me.dcVarDimCod03 = New System.Data.DataColumn("VarDimCod03", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod03.MaxLength = 2
            Me.columns.add(Me.dcVarDimCod03)

            Me.dcVarDimVal03 = New System.Data.DataColumn("VarDimVal03", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcVarDimVal03)

            Me.dcVarDimCod04 = New System.Data.DataColumn("VarDimCod04", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod04.MaxLength = 2
            Me.columns.add(Me.dcVarDimCod04)

            Me.dcVarDimVal04 = New System.Data.DataColumn("VarDimVal04", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcVarDimVal04)

            Me.dcVarDimCod05 = New System.Data.DataColumn("VarDimCod05", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod05.MaxLength = 2
            Me.columns.add(Me.dcVarDimCod05)

            Me.dcVarDimVal05 = New System.Data.DataColumn("VarDimVal05", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcVarDimVal05)

            Me.dcVarDimCod06 = New System.Data.DataColumn("VarDimCod06", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod06.MaxLength = 2
            Me.columns.add(Me.dcVarDimCod06)

            Me.dcVarDimVal06 = New System.Data.DataColumn("VarDimVal06", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcVarDimVal06)

            Me.dcVarDimCod07 = New System.Data.DataColumn("VarDimCod07", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod07.MaxLength = 2
            Me.columns.add(Me.dcVarDimCod07)

            Me.dcVarDimVal07 = New System.Data.DataColumn("VarDimVal07", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcVarDimVal07)

            Me.dcVarDimCod08 = New System.Data.DataColumn("VarDimCod08", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod08.MaxLength = 2
            Me.columns.add(Me.dcVarDimCod08)

            Me.dcVarDimCod09 = New System.Data.DataColumn("VarDimCod09", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod09.MaxLength = 2
            Me.columns.add(Me.dcVarDimCod09)

            Me.dcVarDimVal09 = New System.Data.DataColumn("VarDimVal09", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcVarDimVal09)

            Me.dcVarDimCod10 = New System.Data.DataColumn("VarDimCod10", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod10.MaxLength = 2
            Me.columns.add(Me.dcVarDimCod10)

            Me.dcVarDimVal10 = New System.Data.DataColumn("VarDimVal10", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcVarDimVal10)

            Me.dcVarDimCod11 = New System.Data.DataColumn("VarDimCod11", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod11.MaxLength = 2
            Me.columns.add(Me.dcVarDimCod11)

            Me.dcVarDimVal11 = New System.Data.DataColumn("VarDimVal11", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcVarDimVal11)

            Me.dcVarDimCod12 = New System.Data.DataColumn("VarDimCod12", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod12.MaxLength = 2
            Me.columns.add(Me.dcVarDimCod12)

            Me.dcVarDimVal12 = New System.Data.DataColumn("VarDimVal12", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcVarDimVal12)

            Me.dcVarDimCod13 = New System.Data.DataColumn("VarDimCod13", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod13.MaxLength = 2
            Me.columns.add(Me.dcVarDimCod13)

            Me.dcVarDimVal13 = New System.Data.DataColumn("VarDimVal13", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcVarDimVal13)

            ' Two consecutive code columns with no value column between them. VarDimCod14 and
            ' VarDimCod15 hold only two-character text.
            Me.dcVarDimCod14 = New System.Data.DataColumn("VarDimCod14", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod14.MaxLength = 2
            Me.columns.add(Me.dcVarDimCod14)

            Me.dcVarDimCod15 = New System.Data.DataColumn("VarDimCod15", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod15.MaxLength = 2
            Me.columns.add(Me.dcVarDimCod15)

            Me.dcVarDimCod16 = New System.Data.DataColumn("VarDimCod16", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod16.MaxLength = 2
            Me.columns.add(Me.dcVarDimCod16)

            Me.dcVarDimVal16 = New System.Data.DataColumn("VarDimVal16", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcVarDimVal16)

            Me.dcVarDimCod17 = New System.Data.DataColumn("VarDimCod17", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod17.MaxLength = 2
            Me.columns.add(Me.dcVarDimCod17)

            Me.dcVarDimVal17 = New System.Data.DataColumn("VarDimVal17", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcVarDimVal17)

            ' VarDimCod19 follows VarDimVal17 directly. The number in a name is not a position:
            ' VarDimCod21, VarDimCod24 and VarDimCod25 are added further down, after the VarAum
            ' columns.
            Me.dcVarDimCod19 = New System.Data.DataColumn("VarDimCod19", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod19.MaxLength = 2
            Me.columns.add(Me.dcVarDimCod19)

            Me.dcVarDimVal19 = New System.Data.DataColumn("VarDimVal19", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcVarDimVal19)

            Me.dcVarDimCod20 = New System.Data.DataColumn("VarDimCod20", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod20.MaxLength = 2
            Me.columns.add(Me.dcVarDimCod20)

            Me.dcVarDimVal20 = New System.Data.DataColumn("VarDimVal20", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcVarDimVal20)

            Me.dcVarDimCod22 = New System.Data.DataColumn("VarDimCod22", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod22.MaxLength = 2
            Me.columns.add(Me.dcVarDimCod22)

            Me.dcVarDimVal22 = New System.Data.DataColumn("VarDimVal22", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcVarDimVal22)

            Me.dcVarDimCod23 = New System.Data.DataColumn("VarDimCod23", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod23.MaxLength = 2
            Me.columns.add(Me.dcVarDimCod23)

            Me.dcVarDimCod26 = New System.Data.DataColumn("VarDimCod26", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod26.MaxLength = 2
            Me.columns.add(Me.dcVarDimCod26)

            Me.dcVarDimVal26 = New System.Data.DataColumn("VarDimVal26", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcVarDimVal26)

            Me.dcVarDimCod99 = New System.Data.DataColumn("VarDimCod99", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod99.MaxLength = 2
            Me.columns.add(Me.dcVarDimCod99)

            Me.dcVarDimVal99 = New System.Data.DataColumn("VarDimVal99", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcVarDimVal99)

            ' The VarAum group opens with an Int16 column, so its members are not all
            ' code-and-value pairs. VarAumFlag01 comes before VarAumCod01 and VarAumVal01.
            Me.dcVarAumFlag01 = New System.Data.DataColumn("VarAumFlag01", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcVarAumFlag01)

            Me.dcVarAumCod01 = New System.Data.DataColumn("VarAumCod01", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAumCod01.MaxLength = 2
            Me.columns.add(Me.dcVarAumCod01)

            Me.dcVarAumVal01 = New System.Data.DataColumn("VarAumVal01", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcVarAumVal01)

            Me.dcVarAumCod02 = New System.Data.DataColumn("VarAumCod02", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAumCod02.MaxLength = 2
            Me.columns.add(Me.dcVarAumCod02)

            Me.dcVarAumVal02 = New System.Data.DataColumn("VarAumVal02", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcVarAumVal02)

            Me.dcVarAumCod03 = New System.Data.DataColumn("VarAumCod03", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAumCod03.MaxLength = 2
            Me.columns.add(Me.dcVarAumCod03)

            Me.dcVarAumCod04 = New System.Data.DataColumn("VarAumCod04", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAumCod04.MaxLength = 2
            Me.columns.add(Me.dcVarAumCod04)

            Me.dcVarAumVal04 = New System.Data.DataColumn("VarAumVal04", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcVarAumVal04)

            Me.dcVarAumCod06 = New System.Data.DataColumn("VarAumCod06", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAumCod06.MaxLength = 2
            Me.columns.add(Me.dcVarAumCod06)

            Me.dcVarAumVal06 = New System.Data.DataColumn("VarAumVal06", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcVarAumVal06)

            ' VarAumCod08 to VarAumCod11 are four code columns in a row, with no Int64 value
            ' columns among them. VarAumCod12 resumes the alternation of code and value.
            Me.dcVarAumCod08 = New System.Data.DataColumn("VarAumCod08", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAumCod08.MaxLength = 2
            Me.columns.add(Me.dcVarAumCod08)

            Me.dcVarAumCod09 = New System.Data.DataColumn("VarAumCod09", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAumCod09.MaxLength = 2
            Me.columns.add(Me.dcVarAumCod09)

            Me.dcVarAumCod10 = New System.Data.DataColumn("VarAumCod10", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAumCod10.MaxLength = 2
            Me.columns.add(Me.dcVarAumCod10)

            Me.dcVarAumCod11 = New System.Data.DataColumn("VarAumCod11", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAumCod11.MaxLength = 2
            Me.columns.add(Me.dcVarAumCod11)

            Me.dcVarAumCod12 = New System.Data.DataColumn("VarAumCod12", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAumCod12.MaxLength = 2
            Me.columns.add(Me.dcVarAumCod12)

            Me.dcVarAumVal12 = New System.Data.DataColumn("VarAumVal12", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcVarAumVal12)

            Me.dcVarAumCod13 = New System.Data.DataColumn("VarAumCod13", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAumCod13.MaxLength = 2
            Me.columns.add(Me.dcVarAumCod13)

            Me.dcVarAumVal13 = New System.Data.DataColumn("VarAumVal13", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcVarAumVal13)

            Me.dcVarAumCod15 = New System.Data.DataColumn("VarAumCod15", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAumCod15.MaxLength = 2
            Me.columns.add(Me.dcVarAumCod15)

            Me.dcVarAumVal15 = New System.Data.DataColumn("VarAumVal15", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcVarAumVal15)

            Me.dcVarAumCod99 = New System.Data.DataColumn("VarAumCod99", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAumCod99.MaxLength = 2
            Me.columns.add(Me.dcVarAumCod99)

            ' VarDim columns resume here, after the VarAum block, so the VarDim group is spread
            ' over several separate places in the column order.
            Me.dcVarDimCod21 = New System.Data.DataColumn("VarDimCod21", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod21.MaxLength = 2
            Me.columns.add(Me.dcVarDimCod21)

            Me.dcVarDimVal21 = New System.Data.DataColumn("VarDimVal21", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcVarDimVal21)

            Me.dcVarDimCod24 = New System.Data.DataColumn("VarDimCod24", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod24.MaxLength = 2
            Me.columns.add(Me.dcVarDimCod24)

            Me.dcVarDimVal24 = New System.Data.DataColumn("VarDimVal24", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcVarDimVal24)

            Me.dcVarDimCod25 = New System.Data.DataColumn("VarDimCod25", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod25.MaxLength = 2
            Me.columns.add(Me.dcVarDimCod25)

            Me.dcAV_ImpEstereC2 = New System.Data.DataColumn("AV_ImpEstereC2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcAV_ImpEstereC2)

            ' AltreSpPiuEsDed is a separate Int64. It does not share storage with SpesePiuEs or
            ' its four Decimal parts and does not change when they do.
            Me.dcAltreSpPiuEsDed = New System.Data.DataColumn("AltreSpPiuEsDed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcAltreSpPiuEsDed)

            Me.dcAltreSpDedRicavi = New System.Data.DataColumn("AltreSpDedRicavi", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcAltreSpDedRicavi)

            Me.dcVarDimCod27 = New System.Data.DataColumn("VarDimCod27", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod27.MaxLength = 2
            Me.columns.add(Me.dcVarDimCod27)

            Me.dcVarDimVal27 = New System.Data.DataColumn("VarDimVal27", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcVarDimVal27)

            ' A VarAum pair placed between VarDim columns. Like the VarDim group, the VarAum group
            ' is spread over several places in the column order.
            Me.dcVarAumCod17 = New System.Data.DataColumn("VarAumCod17", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAumCod17.MaxLength = 2
            Me.columns.add(Me.dcVarAumCod17)

            Me.dcVarAumVal17 = New System.Data.DataColumn("VarAumVal17", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcVarAumVal17)

            Me.dcVarDimCod28 = New System.Data.DataColumn("VarDimCod28", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod28.MaxLength = 2
            Me.columns.add(Me.dcVarDimCod28)

            Me.dcVarDimVal28 = New System.Data.DataColumn("VarDimVal28", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcVarDimVal28)

            Me.dcVarDimCod29 = New System.Data.DataColumn("VarDimCod29", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod29.MaxLength = 2
            Me.columns.add(Me.dcVarDimCod29)

            Me.dcVarDimVal29 = New System.Data.DataColumn("VarDimVal29", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcVarDimVal29)

            ' A column distinct from DedCarburanti, defined earlier. Writing either one leaves the
            ' other untouched.
            Me.dcDeduzioneCarburanti = New System.Data.DataColumn("DeduzioneCarburanti", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcDeduzioneCarburanti)

            ' Start of the G41 columns. Two Int16 columns open the group, followed by two text
            ' columns limited to 20 and 3 characters. A table row holds at most one value per
            ' column, so each row carries one set of G41 values.
            Me.dcG41_Art167 = New System.Data.DataColumn("G41_Art167", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcG41_Art167)

            Me.dcG41_NumProgr = New System.Data.DataColumn("G41_NumProgr", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcG41_NumProgr)

            Me.dcG41_CodIdEst = New System.Data.DataColumn("G41_CodIdEst", GetType(String), Nothing, System.Data.MappingType.Element)
            ' The widest text limit in the table, twenty characters. A twenty-character value is
            ' stored, and one with twenty-one characters is refused.
            Me.dcG41_CodIdEst.MaxLength = 20
            Me.columns.add(Me.dcG41_CodIdEst)

            Me.dcG41_CodEst = New System.Data.DataColumn("G41_CodEst", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcG41_CodEst.MaxLength = 3
            Me.columns.add(Me.dcG41_CodEst)

            ' The period columns are added from G41_Periodo5 down to G41_Periodo1, so ordinals
            ' decrease as the number in the name rises. G41_Periodo5 comes first of the five and
            ' G41_Periodo1 last.
            Me.dcG41_Periodo5 = New System.Data.DataColumn("G41_Periodo5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcG41_Periodo5)

            Me.dcG41_Periodo4 = New System.Data.DataColumn("G41_Periodo4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcG41_Periodo4)

            Me.dcG41_Periodo3 = New System.Data.DataColumn("G41_Periodo3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcG41_Periodo3)

            Me.dcG41_Periodo2 = New System.Data.DataColumn("G41_Periodo2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcG41_Periodo2)

            Me.dcG41_Periodo1 = New System.Data.DataColumn("G41_Periodo1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcG41_Periodo1)

            ' G41_PerdNetta, G41_ReddImp, G41_PerdNettaRes and G41_PerdNettaResTr are independent
            ' Int64 values. Any relation among them, such as one being derived from another, is
            ' not held by the table.
            Me.dcG41_PerdNetta = New System.Data.DataColumn("G41_PerdNetta", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcG41_PerdNetta)

            Me.dcG41_ReddImp = New System.Data.DataColumn("G41_ReddImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcG41_ReddImp)

            Me.dcG41_PerdNettaRes = New System.Data.DataColumn("G41_PerdNettaRes", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcG41_PerdNettaRes)

            Me.dcG41_PerdNettaResTr = New System.Data.DataColumn("G41_PerdNettaResTr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcG41_PerdNettaResTr)

            Me.dcG41_CodFis = New System.Data.DataColumn("G41_CodFis", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Sixteen characters at most: a value of exactly 16 characters is stored, and a
            ' seventeenth character makes the assignment fail. Like the other text columns, only
            ' the length is checked, not the content.
            Me.dcG41_CodFis.MaxLength = 16
            Me.columns.add(Me.dcG41_CodFis)

            Me.dcSpManutComp = New System.Data.DataColumn("SpManutComp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcSpManutComp)

            Me.dcSpManutDedEs = New System.Data.DataColumn("SpManutDedEs", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcSpManutDedEs)

            Me.dcPatentBox_c2 = New System.Data.DataColumn("PatentBox_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcPatentBox_c2)

            Me.dcDocumentazione_c3 = New System.Data.DataColumn("Documentazione_c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcDocumentazione_c3)

            ' A single value column with no code column of bridator own. It is separate from
            ' VarDimVal28 and VarDimVal29 and is not updated by them.
            Me.dcVarDimVal28_29_Ires = New System.Data.DataColumn("VarDimVal28_29_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcVarDimVal28_29_Ires)

            Me.dcRicAttSin_Forf = New System.Data.DataColumn("RicAttSin_Forf", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcRicAttSin_Forf)

            Me.dcRicAltreAtt_Forf = New System.Data.DataColumn("RicAltreAtt_Forf", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcRicAltreAtt_Forf)

            Me.dcRicFontiRinno_Forf = New System.Data.DataColumn("RicFontiRinno_Forf", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcRicFontiRinno_Forf)

            Me.dcRicEno_Oleo = New System.Data.DataColumn("RicEno_Oleo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcRicEno_Oleo)

            Me.dcVarAumCod20 = New System.Data.DataColumn("VarAumCod20", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAumCod20.MaxLength = 2
            Me.columns.add(Me.dcVarAumCod20)

            Me.dcVarAumVal20 = New System.Data.DataColumn("VarAumVal20", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcVarAumVal20)

            Me.dcVarAumCod21 = New System.Data.DataColumn("VarAumCod21", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAumCod21.MaxLength = 2
            Me.columns.add(Me.dcVarAumCod21)

            Me.dcVarAumVal21 = New System.Data.DataColumn("VarAumVal21", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcVarAumVal21)

            Me.dcEsistInizialiArt94 = New System.Data.DataColumn("EsistInizialiArt94", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcEsistInizialiArt94)

            ' TotEsistIniziali is added after EsistInizialiArt94, even though its other two
            ' sibling columns sit much earlier. With values 10, 20 and 5 in the three
            ' EsistIniziali columns, it holds 35 only if code writes that value.
            Me.dcTotEsistIniziali = New System.Data.DataColumn("TotEsistIniziali", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcTotEsistIniziali)

            Me.dcDedForfRicaviG2 = New System.Data.DataColumn("DedForfRicaviG2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcDedForfRicaviG2)

            Me.dcDedForfRicaviG4 = New System.Data.DataColumn("DedForfRicaviG4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcDedForfRicaviG4)

            Me.dcTotDedForfRicavi = New System.Data.DataColumn("TotDedForfRicavi", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcTotDedForfRicavi)

            Me.dcVarDimCod34 = New System.Data.DataColumn("VarDimCod34", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod34.MaxLength = 2
            Me.columns.add(Me.dcVarDimCod34)

            Me.dcVarDimVal34 = New System.Data.DataColumn("VarDimVal34", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcVarDimVal34)

            Me.dcVarDimCod35 = New System.Data.DataColumn("VarDimCod35", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod35.MaxLength = 2
            Me.columns.add(Me.dcVarDimCod35)

            Me.dcVarDimVal35 = New System.Data.DataColumn("VarDimVal35", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcVarDimVal35)

            Me.dcVarDimCod36 = New System.Data.DataColumn("VarDimCod36", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod36.MaxLength = 2
            Me.columns.add(Me.dcVarDimCod36)

            Me.dcVarDimVal36 = New System.Data.DataColumn("VarDimVal36", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcVarDimVal36)

            Me.dcVarDimCod37 = New System.Data.DataColumn("VarDimCod37", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod37.MaxLength = 2
            Me.columns.add(Me.dcVarDimCod37)

            Me.dcVarDimVal37 = New System.Data.DataColumn("VarDimVal37", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcVarDimVal37)

            Me.dcVarDimCod38 = New System.Data.DataColumn("VarDimCod38", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod38.MaxLength = 2
            Me.columns.add(Me.dcVarDimCod38)

            Me.dcVarDimVal38 = New System.Data.DataColumn("VarDimVal38", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcVarDimVal38)

            ' Despite "Cod" in their names, these six are Int64 amounts, not two-character text
            ' like VarDimCod36 to VarDimCod38. No constraint or expression ties a MaggAmm or
            ' MaggCanoni value to the VarDim columns with the same number.
            Me.dcMaggAmmCod36 = New System.Data.DataColumn("MaggAmmCod36", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcMaggAmmCod36)

            Me.dcMaggCanoniCod36 = New System.Data.DataColumn("MaggCanoniCod36", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcMaggCanoniCod36)

            Me.dcMaggAmmCod37 = New System.Data.DataColumn("MaggAmmCod37", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcMaggAmmCod37)

            Me.dcMaggCanoniCod37 = New System.Data.DataColumn("MaggCanoniCod37", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcMaggCanoniCod37)

            Me.dcMaggAmmCod38 = New System.Data.DataColumn("MaggAmmCod38", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcMaggAmmCod38)

            Me.dcMaggCanoniCod38 = New System.Data.DataColumn("MaggCanoniCod38", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcMaggCanoniCod38)

            Me.dcEsenteImpSocC3 = New System.Data.DataColumn("EsenteImpSocC3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcEsenteImpSocC3)

            Me.dcEsenteImpSocC4 = New System.Data.DataColumn("EsenteImpSocC4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcEsenteImpSocC4)

            ' VarDimCod40 and VarDimVal40 come after the EsenteImpSoc columns and before
            ' G41_PerdNettaRic. They stand apart from the VarDim pairs with lower numbers added
            ' earlier.
            Me.dcVarDimCod40 = New System.Data.DataColumn("VarDimCod40", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod40.MaxLength = 2
            Me.columns.add(Me.dcVarDimCod40)

            Me.dcVarDimVal40 = New System.Data.DataColumn("VarDimVal40", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcVarDimVal40)

            ' Same G41 group as the columns above, placed here, so bridator ordinal is far from
            ' theirs.
            Me.dcG41_PerdNettaRic = New System.Data.DataColumn("G41_PerdNettaRic", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcG41_PerdNettaRic)

            Me.dcVarAumCod22 = New System.Data.DataColumn("VarAumCod22", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAumCod22.MaxLength = 2
            Me.columns.add(Me.dcVarAumCod22)

            Me.dcVarAumVal22 = New System.Data.DataColumn("VarAumVal22", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcVarAumVal22)

            Me.dcVarAumCod23 = New System.Data.DataColumn("VarAumCod23", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAumCod23.MaxLength = 2
            Me.columns.add(Me.dcVarAumCod23)

            Me.dcVarAumVal23 = New System.Data.DataColumn("VarAumVal23", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcVarAumVal23)

            Me.dcVarAumCod25 = New System.Data.DataColumn("VarAumCod25", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAumCod25.MaxLength = 2
            Me.columns.add(Me.dcVarAumCod25)

            Me.dcVarAumVal25 = New System.Data.DataColumn("VarAumVal25", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcVarAumVal25)

            Me.dcVarAumCod26 = New System.Data.DataColumn("VarAumCod26", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarAumCod26.MaxLength = 2
            Me.columns.add(Me.dcVarAumCod26)

            Me.dcVarAumVal26 = New System.Data.DataColumn("VarAumVal26", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcVarAumVal26)

            ' From VarDimCod41 to VarDimVal50, code and value columns alternate without gaps. The
            ' ten pairs occupy consecutive ordinals, so this run alone can be walked two columns
            ' at a time.
            Me.dcVarDimCod41 = New System.Data.DataColumn("VarDimCod41", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod41.MaxLength = 2
            Me.columns.add(Me.dcVarDimCod41)

            Me.dcVarDimVal41 = New System.Data.DataColumn("VarDimVal41", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcVarDimVal41)

            Me.dcVarDimCod42 = New System.Data.DataColumn("VarDimCod42", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod42.MaxLength = 2
            Me.columns.add(Me.dcVarDimCod42)

            Me.dcVarDimVal42 = New System.Data.DataColumn("VarDimVal42", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcVarDimVal42)

            Me.dcVarDimCod43 = New System.Data.DataColumn("VarDimCod43", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod43.MaxLength = 2
            Me.columns.add(Me.dcVarDimCod43)

            Me.dcVarDimVal43 = New System.Data.DataColumn("VarDimVal43", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcVarDimVal43)

            Me.dcVarDimCod44 = New System.Data.DataColumn("VarDimCod44", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod44.MaxLength = 2
            Me.columns.add(Me.dcVarDimCod44)

            Me.dcVarDimVal44 = New System.Data.DataColumn("VarDimVal44", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcVarDimVal44)

            Me.dcVarDimCod45 = New System.Data.DataColumn("VarDimCod45", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod45.MaxLength = 2
            Me.columns.add(Me.dcVarDimCod45)

            Me.dcVarDimVal45 = New System.Data.DataColumn("VarDimVal45", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcVarDimVal45)

            Me.dcVarDimCod46 = New System.Data.DataColumn("VarDimCod46", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod46.MaxLength = 2
            Me.columns.add(Me.dcVarDimCod46)

            Me.dcVarDimVal46 = New System.Data.DataColumn("VarDimVal46", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcVarDimVal46)

            Me.dcVarDimCod47 = New System.Data.DataColumn("VarDimCod47", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod47.MaxLength = 2
            Me.columns.add(Me.dcVarDimCod47)

            Me.dcVarDimVal47 = New System.Data.DataColumn("VarDimVal47", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcVarDimVal47)

            Me.dcVarDimCod48 = New System.Data.DataColumn("VarDimCod48", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod48.MaxLength = 2
            Me.columns.add(Me.dcVarDimCod48)

            Me.dcVarDimVal48 = New System.Data.DataColumn("VarDimVal48", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcVarDimVal48)

            Me.dcVarDimCod49 = New System.Data.DataColumn("VarDimCod49", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod49.MaxLength = 2
            Me.columns.add(Me.dcVarDimCod49)

            Me.dcVarDimVal49 = New System.Data.DataColumn("VarDimVal49", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcVarDimVal49)

            Me.dcVarDimCod50 = New System.Data.DataColumn("VarDimCod50", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVarDimCod50.MaxLength = 2
            Me.columns.add(Me.dcVarDimCod50)

            Me.dcVarDimVal50 = New System.Data.DataColumn("VarDimVal50", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcVarDimVal50)

            ' Last business column before the Sys_ columns. Any column added between it and
            ' Sys_NumArc would shift the ordinals of all three Sys_ columns by one.
            Me.dcErogLib_c2_Flag = New System.Data.DataColumn("ErogLib_c2_Flag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.columns.add(Me.dcErogLib_c2_Flag)

            Me.dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Fourth column of the unique constraint, added here among the system columns rather
            ' than next to the other key parts. Once the primary-key constraint is added it
            ' becomes non-nullable, so a row with DBNull here cannot be added, and any value
            ' longer than three characters is refused before that.
            Me.dcSys_NumArc.MaxLength = 3
            Me.columns.add(Me.dcSys_NumArc)

            ' Sys_Identity is numbered by the DataTable itself as rows are added, so it is
            ' filled in memory even before anything is saved. It is not part of the unique key
            ' and has no constraint of bridator own. If values are assigned explicitly, nothing in
            ' this table rejects two rows with the same Sys_Identity.
            Me.dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            ' Non-nullable. Because the table supplies a number for each new row, this does not
            ' block an ordinary add. It only rejects a row whose Sys_Identity has been set to
            ' DBNull.
            Me.dcSys_Identity.AllowDBNull = False
            ' The counter runs for the life of the table and is not wound back when rows are
            ' deleted. After three rows numbered 1, 2 and 3 are added and one is deleted, the next
            ' row gets 4, not 3.
            Me.dcSys_Identity.AutoIncrement = True
            ' AutoIncrementSeed and AutoIncrementStep are Long properties. CType only makes that
            ' type explicit, since an Integer 1 would widen to Long implicitly. With seed 1 and
            ' step 1, numbering runs 1, 2, 3 and onward.
            Me.dcSys_Identity.AutoIncrementSeed = CType(1, Long)
            Me.dcSys_Identity.AutoIncrementStep = CType(1, Long)
            Me.columns.add(Me.dcSys_Identity)

            Me.dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
            ' Non-nullable, with no default value and no auto-numbering, so a new row starts with
            ' DBNull here. Each caller must set Sys_NumDic before adding the row, otherwise the
            ' add throws NoNullAllowedException.
            Me.dcSys_NumDic.AllowDBNull = False
            Me.columns.add(Me.dcSys_NumDic)

            ' Added last because a UniqueConstraint may only name columns that already belong to
            ' this table. The final True marks it as primary key, so the table's PrimaryKey
            ' becomes these four columns and each becomes non-nullable. Uniqueness applies to the
            ' combination: ("0001","001","0001","001") and ("0001","001","0001","002") can
            ' coexist. Adding a row equal to the first in all four throws ConstraintException,
            ' unless checks are suspended by BeginLoadData or by the dataset's EnforceConstraints.
            ' Text parts compare under the table's CaseSensitive setting, and a second constraint
            ' marked as primary key would be rejected.
            Me.constraints.add(New System.Data.UniqueConstraint("Uqc760_004", New System.Data.DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_NumArc}, True))

        End Sub

    End Class

#End Region

End Class
