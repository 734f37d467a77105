' Builds the full column schema of one nested data table of a typed data set, then declares which
' columns form its key. A single routine creates each column with its CLR type, and for text
' columns a maximum length, and adds it to the table in a fixed order. It also stores each column
' in a field so other members of the class can reach it without a name lookup. After all columns
' exist, a unique constraint over three of them is added and marked as primary key. Every check on
' row data is done by the DataTable at write or add time: type conversion, length, non-null and
' key uniqueness.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_063
    Inherits DataSetBase

    Partial Public Class _760_063DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

#Region "Costruttori e proprietà"

        ''' <summary>
        ''' Builds the schema of this table: every column in a fixed order, then the key rule.
        ''' It can run only once per table instance. A second call would add columns whose names
        ''' already exist, and the column collection rejects that with DuplicateNameException.
        ''' No column sets DefaultValue, so on NewRow every field except Sys_Identity starts as
        ''' DBNull. Every column passes Nothing as bridator expression, so each value is stored as
        ''' given and none is computed by the table.
        ''' </summary>
        Private Sub InitClass()
            ' colonna FLAG
            dcFLAG = New System.Data.DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            ' MaxLength is checked on assignment. A longer string throws ArgumentException
            ' instead of being cut, so "AB" cannot go into FLAG. Null is still allowed,
            ' because AllowDBNull keeps bridator default. The same rule applies to every string
            ' column with a length below.
            dcFLAG.MaxLength = 1
            ' Columns.Add places each column at the next free ordinal, so the order of these calls
            ' fixes every index: FLAG is 0, DatVar 1, OraVar 2, FlagEdit 3, ChiavePadre 4,
            ' ChiaveCustom 5, and so on to the last column. Code that reads row values by position
            ' depends on this order. Moving a block or inserting a column anywhere here shifts the
            ' ordinal of every column added after it.
            Me.Columns.Add(dcFLAG)

            ' colonna DatVar
            dcDatVar = New System.Data.DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            ' DatVar takes up to six characters. A six-character value is stored and a
            ' seven-character one is rejected. Shorter values are kept exactly as given, with no
            ' padding, so the table does not enforce a fixed width.
            dcDatVar.MaxLength = 6
            Me.Columns.Add(dcDatVar)

            ' colonna OraVar
            dcOraVar = New System.Data.DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            ' OraVar allows four characters. Because the column is text, anything within four
            ' characters passes, letters included; the table checks only type and length, never
            ' content or format.
            dcOraVar.MaxLength = 4
            Me.Columns.Add(dcOraVar)

            ' colonna FlagEdit
            dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            ' FlagEdit has the same one-character limit as FLAG. An empty string has length zero
            ' and is a real stored value, distinct from DBNull, so DataRow.IsNull reports False
            ' for it.
            dcFlagEdit.MaxLength = 1
            Me.Columns.Add(dcFlagEdit)

            ' colonna ChiavePadre
            dcChiavePadre = New System.Data.DataColumn("ChiavePadre", GetType(String), Nothing, System.Data.MappingType.Element)
            ' ChiavePadre is the first column of the three-column key and is limited to four
            ' characters. Key equality for text follows the table's CaseSensitive setting: when it
            ' is False, "ab" and "AB" count as the same key value and the second such row is
            ' rejected as a duplicate.
            dcChiavePadre.MaxLength = 4
            ' The "PK" entry lives only in the column's ExtendedProperties bag, which the
            ' DataTable itself never reads. It marks the column for code that looks up that entry,
            ' while uniqueness is enforced by the constraint added at the end of this routine.
            ' Adding "PK" a second time to the same bag would throw ArgumentException.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            ' ChiavePadre is added before ChiaveCustom and Sys_NumArc, and the key constraint
            ' lists the three in that same order. Rows.Find takes its key values in that order:
            ' ChiavePadre first, then ChiaveCustom, then Sys_NumArc.
            Me.Columns.Add(dcChiavePadre)

            ' colonna ChiaveCustom
            dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            ' ChiaveCustom gets the same "PK" entry as ChiavePadre. Sys_NumArc, the third column
            ' of the key constraint, gets no such entry. Code that collects key columns from this
            ' property therefore finds two of them, while the table treats three as its primary
            ' key.
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiaveCustom)

            ' colonna Calc_S
            dcCalc_S = New System.Data.DataColumn("Calc_S", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' Calc_S holds an Int16. The column converts each written value to that type: the
            ' string "12" is stored as 12. The value 40000 lies outside -32768..32767, so writing
            ' it fails with ArgumentException rather than wrapping around.
            Me.Columns.Add(dcCalc_S)

            ' colonna ForzaDati
            dcForzaDati = New System.Data.DataColumn("ForzaDati", GetType(String), Nothing, System.Data.MappingType.Element)
            dcForzaDati.MaxLength = 1
            ' ForzaDati is another one-character text column. MaxLength counts UTF-16 characters,
            ' not bytes, so any single character passes, including one outside ASCII.
            Me.Columns.Add(dcForzaDati)

            ' colonna S12BarA
            dcS12BarA = New System.Data.DataColumn("S12BarA", GetType(String), Nothing, System.Data.MappingType.Element)
            dcS12BarA.MaxLength = 1
            ' S12BarA, S12BarB, S12BarC and S12Doc form a run of one-character text columns with
            ' adjacent ordinals. Nothing in the schema ties their values to one another, so any
            ' combination of values or nulls is accepted.
            Me.Columns.Add(dcS12BarA)

            ' colonna S12BarB
            dcS12BarB = New System.Data.DataColumn("S12BarB", GetType(String), Nothing, System.Data.MappingType.Element)
            dcS12BarB.MaxLength = 1
            Me.Columns.Add(dcS12BarB)

            ' colonna S12BarC
            dcS12BarC = New System.Data.DataColumn("S12BarC", GetType(String), Nothing, System.Data.MappingType.Element)
            dcS12BarC.MaxLength = 1
            Me.Columns.Add(dcS12BarC)

            ' colonna S12Doc
            dcS12Doc = New System.Data.DataColumn("S12Doc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcS12Doc.MaxLength = 1
            Me.Columns.Add(dcS12Doc)

            ' colonna S12CompPos
            dcS12CompPos = New System.Data.DataColumn("S12CompPos", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' S12CompPos is an Int64 column. A fractional value written to it is converted by
            ' rounding half to even, not by truncation: 12.7 is stored as 13, 12.5 as 12 and 13.5
            ' as 14. Callers that need another rounding must round before writing.
            Me.Columns.Add(dcS12CompPos)

            ' colonna S12CompNeg
            dcS12CompNeg = New System.Data.DataColumn("S12CompNeg", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' S12CompNeg, like every Long column here, has no sign or range rule beyond Int64
            ' itself. Positive, negative and zero values are all accepted.
            Me.Columns.Add(dcS12CompNeg)

            ' colonna NumModS13
            dcNumModS13 = New System.Data.DataColumn("NumModS13", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' Every column whose name begins with NumMod is an Int16, so none of them can exceed
            ' 32767. A larger count is rejected on write with ArgumentException, and the row keeps
            ' its previous value.
            Me.Columns.Add(dcNumModS13)

            ' colonna S13_TotRit
            dcS13_TotRit = New System.Data.DataColumn("S13_TotRit", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' An unset Long column reads back as DBNull.Value, not 0. With Option Strict Off, CLng
            ' on that value compiles but throws InvalidCastException at run time. Readers must
            ' test IsNull first or use a conversion that maps DBNull to a number.
            Me.Columns.Add(dcS13_TotRit)

            ' colonna S13_TrustPN
            dcS13_TrustPN = New System.Data.DataColumn("S13_TrustPN", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' Aggregates such as Compute("Sum(S13_TrustPN)", "") skip rows where the column is
            ' DBNull. If every row is null, the result is DBNull rather than 0.
            Me.Columns.Add(dcS13_TrustPN)

            ' colonna S14_c1Num
            dcS14_c1Num = New System.Data.DataColumn("S14_c1Num", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' The S14 block alternates types: S14_c1Num and S14_c3Num are Int16, while S14_c2Imp
            ' and S14_c4Imp are Int64. A count above 32767 fits only in the Imp columns.
            Me.Columns.Add(dcS14_c1Num)

            ' colonna S14_c2Imp
            dcS14_c2Imp = New System.Data.DataColumn("S14_c2Imp", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS14_c2Imp)

            ' colonna S14_c3Num
            dcS14_c3Num = New System.Data.DataColumn("S14_c3Num", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS14_c3Num)

            ' colonna S14_c4Imp
            dcS14_c4Imp = New System.Data.DataColumn("S14_c4Imp", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS14_c4Imp)

            ' colonna S15_c1Num
            dcS15_c1Num = New System.Data.DataColumn("S15_c1Num", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' The S15 block repeats the S14 pattern exactly, with Int16 for c1Num and c3Num and
            ' Int64 for c2Imp and c4Imp. The two blocks share the same range limits.
            Me.Columns.Add(dcS15_c1Num)

            ' colonna S15_c2Imp
            dcS15_c2Imp = New System.Data.DataColumn("S15_c2Imp", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS15_c2Imp)

            ' colonna S15_c3Num
            dcS15_c3Num = New System.Data.DataColumn("S15_c3Num", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS15_c3Num)

            ' colonna S15_c4Imp
            dcS15_c4Imp = New System.Data.DataColumn("S15_c4Imp", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS15_c4Imp)

            ' colonna S16Reddcompl
            dcS16Reddcompl = New System.Data.DataColumn("S16Reddcompl", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' Long columns compare numerically in DataTable.Select and DataView filters, so
            ' "S16Reddcompl > 9" matches 10. A text column holding the same digits would not
            ' match, because "10" sorts before "9".
            Me.Columns.Add(dcS16Reddcompl)

            ' colonna S16ImpRid
            dcS16ImpRid = New System.Data.DataColumn("S16ImpRid", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS16ImpRid)

            ' colonna S16AccRid
            dcS16AccRid = New System.Data.DataColumn("S16AccRid", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS16AccRid)

            ' colonna S27
            dcS27 = New System.Data.DataColumn("S27", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' From S27 through S43 every column is a plain Int64 with no length, default or key
            ' role. Their ordinals follow one another in the order written here.
            Me.Columns.Add(dcS27)

            ' colonna S28
            dcS28 = New System.Data.DataColumn("S28", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS28)

            ' colonna S29
            dcS29 = New System.Data.DataColumn("S29", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS29)

            ' colonna S30
            dcS30 = New System.Data.DataColumn("S30", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS30)

            ' colonna S31
            dcS31 = New System.Data.DataColumn("S31", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS31)

            ' colonna S31Trust
            dcS31Trust = New System.Data.DataColumn("S31Trust", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS31Trust)

            ' colonna S32
            dcS32 = New System.Data.DataColumn("S32", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS32)

            ' colonna S33
            dcS33 = New System.Data.DataColumn("S33", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS33)

            ' colonna S34
            dcS34 = New System.Data.DataColumn("S34", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS34)

            ' colonna S35
            dcS35 = New System.Data.DataColumn("S35", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS35)

            ' colonna S36
            dcS36 = New System.Data.DataColumn("S36", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS36)

            ' colonna S37
            dcS37 = New System.Data.DataColumn("S37", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS37)

            ' colonna S38
            dcS38 = New System.Data.DataColumn("S38", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS38)

            ' colonna S40
            dcS40 = New System.Data.DataColumn("S40", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS40)

            ' colonna S41
            dcS41 = New System.Data.DataColumn("S41", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS41)

            ' colonna S42
            dcS42 = New System.Data.DataColumn("S42", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS42)

            ' colonna S43
            dcS43 = New System.Data.DataColumn("S43", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS43)

            ' colonna DonazOsp
            dcDonazOsp = New System.Data.DataColumn("DonazOsp", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' DonazOsp is an ordinary Int64 column between the S43 block and NumModAbruzzo. Its
            ' ordinal depends on every column added above it.
            Me.Columns.Add(dcDonazOsp)

            ' colonna NumModAbruzzo
            dcNumModAbruzzo = New System.Data.DataColumn("NumModAbruzzo", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' NumModAbruzzo is Int16, like the other NumMod columns. The Long columns that follow
            ' it start a new run of Int64 values.
            Me.Columns.Add(dcNumModAbruzzo)

            ' colonna S67DiCui
            dcS67DiCui = New System.Data.DataColumn("S67DiCui", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS67DiCui)

            ' colonna S67TotCre
            dcS67TotCre = New System.Data.DataColumn("S67TotCre", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS67TotCre)

            ' colonna S67QuoAnn
            dcS67QuoAnn = New System.Data.DataColumn("S67QuoAnn", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS67QuoAnn)

            ' colonna NumModEstremi
            dcNumModEstremi = New System.Data.DataColumn("NumModEstremi", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumModEstremi)

            ' colonna NumModRAI
            dcNumModRAI = New System.Data.DataColumn("NumModRAI", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumModRAI)

            ' colonna S83Conservazione
            dcS83Conservazione = New System.Data.DataColumn("S83Conservazione", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS83Conservazione)

            ' colonna DedAceResPrecDich
            dcDedAceResPrecDich = New System.Data.DataColumn("DedAceResPrecDich", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' The DedAce columns, from DedAceResPrecDich to DedAceRiversato, are all Int64 and
            ' independent of one another in the schema. The table does not check any relation
            ' between them, such as one value not exceeding another.
            Me.Columns.Add(dcDedAceResPrecDich)

            ' colonna DedAceRicevuto
            dcDedAceRicevuto = New System.Data.DataColumn("DedAceRicevuto", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcDedAceRicevuto)

            ' colonna DedAceAttribuito
            dcDedAceAttribuito = New System.Data.DataColumn("DedAceAttribuito", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcDedAceAttribuito)

            ' colonna DedAceCompensato
            dcDedAceCompensato = New System.Data.DataColumn("DedAceCompensato", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcDedAceCompensato)

            ' colonna DedAceCeduto
            dcDedAceCeduto = New System.Data.DataColumn("DedAceCeduto", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcDedAceCeduto)

            ' colonna DedAceRimborso
            dcDedAceRimborso = New System.Data.DataColumn("DedAceRimborso", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcDedAceRimborso)

            ' colonna DedAceImpBen
            dcDedAceImpBen = New System.Data.DataColumn("DedAceImpBen", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcDedAceImpBen)

            ' colonna DedAceResiduo
            dcDedAceResiduo = New System.Data.DataColumn("DedAceResiduo", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcDedAceResiduo)

            ' colonna DedAceRiversato
            dcDedAceRiversato = New System.Data.DataColumn("DedAceRiversato", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcDedAceRiversato)

            ' colonna TotRendAttr
            dcTotRendAttr = New System.Data.DataColumn("TotRendAttr", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotRendAttr)

            ' colonna TotRendTot
            dcTotRendTot = New System.Data.DataColumn("TotRendTot", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotRendTot)

            ' colonna TotRecACEInn
            dcTotRecACEInn = New System.Data.DataColumn("TotRecACEInn", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' TotRecACEInn is stored as given like every other column here; the table keeps no
            ' link between it and S84RecACEInn or any other column.
            Me.Columns.Add(dcTotRecACEInn)

            ' colonna NumModACE
            dcNumModACE = New System.Data.DataColumn("NumModACE", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumModACE)

            ' colonna Tuir84
            dcTuir84 = New System.Data.DataColumn("Tuir84", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Tuir84 is a one-character text column. The S84 columns that follow are either Int64
            ' or 16-character text.
            dcTuir84.MaxLength = 1
            Me.Columns.Add(dcTuir84)

            ' colonna S84CodFis
            dcS84CodFis = New System.Data.DataColumn("S84CodFis", GetType(String), Nothing, System.Data.MappingType.Element)
            ' S84CodFis takes up to sixteen characters. A value of exactly sixteen is stored and a
            ' seventeenth character causes rejection; shorter values are kept unpadded.
            dcS84CodFis.MaxLength = 16
            Me.Columns.Add(dcS84CodFis)

            ' colonna S84RendAttr
            dcS84RendAttr = New System.Data.DataColumn("S84RendAttr", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS84RendAttr)

            ' colonna S84EccPre
            dcS84EccPre = New System.Data.DataColumn("S84EccPre", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS84EccPre)

            ' colonna S84
            dcS84 = New System.Data.DataColumn("S84", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS84)

            ' colonna S84DiCuiPN
            dcS84DiCuiPN = New System.Data.DataColumn("S84DiCuiPN", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS84DiCuiPN)

            ' colonna S84RecACEInn
            dcS84RecACEInn = New System.Data.DataColumn("S84RecACEInn", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS84RecACEInn)

            ' colonna S84CodFis_c9
            dcS84CodFis_c9 = New System.Data.DataColumn("S84CodFis_c9", GetType(String), Nothing, System.Data.MappingType.Element)
            ' S84CodFis_c9 has the same sixteen-character limit as S84CodFis. Nothing in the
            ' schema requires the two to differ or to match.
            dcS84CodFis_c9.MaxLength = 16
            Me.Columns.Add(dcS84CodFis_c9)

            ' colonna Tuir85
            dcTuir85 = New System.Data.DataColumn("Tuir85", GetType(String), Nothing, System.Data.MappingType.Element)
            dcTuir85.MaxLength = 1
            Me.Columns.Add(dcTuir85)

            ' colonna S85MagIresAP
            dcS85MagIresAP = New System.Data.DataColumn("S85MagIresAP", GetType(String), Nothing, System.Data.MappingType.Element)
            ' S85MagIresAP and S85MagIresIA are both one-character text columns. Either can be
            ' null independently of the other.
            dcS85MagIresAP.MaxLength = 1
            Me.Columns.Add(dcS85MagIresAP)

            ' colonna S85MagIresIA
            dcS85MagIresIA = New System.Data.DataColumn("S85MagIresIA", GetType(String), Nothing, System.Data.MappingType.Element)
            dcS85MagIresIA.MaxLength = 1
            Me.Columns.Add(dcS85MagIresIA)

            ' colonna S85EccPre
            dcS85EccPre = New System.Data.DataColumn("S85EccPre", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS85EccPre)

            ' colonna S85AceInno
            dcS85AceInno = New System.Data.DataColumn("S85AceInno", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS85AceInno)

            ' colonna ProvenienzaBil
            dcProvenienzaBil = New System.Data.DataColumn("ProvenienzaBil", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' ProvenienzaBil is an Int16, not text. Writing "3" stores the number 3, while a
            ' non-numeric string such as "A" fails conversion with ArgumentException.
            Me.Columns.Add(dcProvenienzaBil)

            ' colonna S92ImmImmat
            dcS92ImmImmat = New System.Data.DataColumn("S92ImmImmat", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS92ImmImmat)

            ' colonna S93_c1FdoAmmort
            dcS93_c1FdoAmmort = New System.Data.DataColumn("S93_c1FdoAmmort", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS93_c1FdoAmmort)

            ' colonna S93_c2ImmMat
            dcS93_c2ImmMat = New System.Data.DataColumn("S93_c2ImmMat", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS93_c2ImmMat)

            ' colonna S94ImmFin
            dcS94ImmFin = New System.Data.DataColumn("S94ImmFin", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS94ImmFin)

            ' colonna S95Rimanenze
            dcS95Rimanenze = New System.Data.DataColumn("S95Rimanenze", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS95Rimanenze)

            ' colonna S96CrClienti
            dcS96CrClienti = New System.Data.DataColumn("S96CrClienti", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS96CrClienti)

            ' colonna S97AltriCred
            dcS97AltriCred = New System.Data.DataColumn("S97AltriCred", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS97AltriCred)

            ' colonna S98AttFinNoImm
            dcS98AttFinNoImm = New System.Data.DataColumn("S98AttFinNoImm", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS98AttFinNoImm)

            ' colonna S99DispLiq
            dcS99DispLiq = New System.Data.DataColumn("S99DispLiq", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS99DispLiq)

            ' colonna S100RatRiscAtt
            dcS100RatRiscAtt = New System.Data.DataColumn("S100RatRiscAtt", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS100RatRiscAtt)

            ' colonna S101TotAttivo
            dcS101TotAttivo = New System.Data.DataColumn("S101TotAttivo", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' S101TotAttivo is a stored Int64. The table does not derive it from the S92 through
            ' S100 columns above it, so code that changes those columns must also write this one
            ' if the two are meant to agree.
            Me.Columns.Add(dcS101TotAttivo)

            ' colonna PNDaContab
            dcPNDaContab = New System.Data.DataColumn("PNDaContab", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPNDaContab)

            ' colonna DiffArrotondamento
            dcDiffArrotondamento = New System.Data.DataColumn("DiffArrotondamento", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' DiffArrotondamento, like every Int64 column here, accepts negative values. -1 and 1
            ' are both stored without change.
            Me.Columns.Add(dcDiffArrotondamento)

            ' colonna S102PN
            dcS102PN = New System.Data.DataColumn("S102PN", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS102PN)

            ' colonna S103FdoRisc
            dcS103FdoRisc = New System.Data.DataColumn("S103FdoRisc", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS103FdoRisc)

            ' colonna S104TFR
            dcS104TFR = New System.Data.DataColumn("S104TFR", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS104TFR)

            ' colonna S105DebEntro12
            dcS105DebEntro12 = New System.Data.DataColumn("S105DebEntro12", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS105DebEntro12)

            ' colonna S106DebOltre12
            dcS106DebOltre12 = New System.Data.DataColumn("S106DebOltre12", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS106DebOltre12)

            ' colonna S107DebFor
            dcS107DebFor = New System.Data.DataColumn("S107DebFor", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS107DebFor)

            ' colonna S108AltriDeb
            dcS108AltriDeb = New System.Data.DataColumn("S108AltriDeb", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS108AltriDeb)

            ' colonna S109RatRiscPass
            dcS109RatRiscPass = New System.Data.DataColumn("S109RatRiscPass", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS109RatRiscPass)

            ' colonna S110TotPassivo
            dcS110TotPassivo = New System.Data.DataColumn("S110TotPassivo", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' S110TotPassivo is a stored Int64, just like S101TotAttivo. Each has a separate Int16
            ' companion column, S101TotAttivo_Flag and S110TotPassivo_Flag, added much later in
            ' the column order.
            Me.Columns.Add(dcS110TotPassivo)

            ' colonna S111Ric
            dcS111Ric = New System.Data.DataColumn("S111Ric", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS111Ric)

            ' colonna S112_c1CostiDip
            dcS112_c1CostiDip = New System.Data.DataColumn("S112_c1CostiDip", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS112_c1CostiDip)

            ' colonna S112_c2Costi
            dcS112_c2Costi = New System.Data.DataColumn("S112_c2Costi", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS112_c2Costi)

            ' colonna NumModRiqEne
            dcNumModRiqEne = New System.Data.DataColumn("NumModRiqEne", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumModRiqEne)

            ' colonna S129
            dcS129 = New System.Data.DataColumn("S129", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS129)

            ' colonna S142_c1Num
            dcS142_c1Num = New System.Data.DataColumn("S142_c1Num", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' S142_c1Num and the S143 Num columns are Int64. By contrast, S14_c1Num and S15_c1Num
            ' are Int16. So 40000 can be stored in S142_c1Num but is rejected by S14_c1Num.
            Me.Columns.Add(dcS142_c1Num)

            ' colonna S142_c2Imp
            dcS142_c2Imp = New System.Data.DataColumn("S142_c2Imp", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS142_c2Imp)

            ' colonna S143_c1Num
            dcS143_c1Num = New System.Data.DataColumn("S143_c1Num", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS143_c1Num)

            ' colonna S143_c2Imp
            dcS143_c2Imp = New System.Data.DataColumn("S143_c2Imp", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS143_c2Imp)

            ' colonna S143_c3Num
            dcS143_c3Num = New System.Data.DataColumn("S143_c3Num", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS143_c3Num)

            ' colonna S143_c4Imp
            dcS143_c4Imp = New System.Data.DataColumn("S143_c4Imp", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS143_c4Imp)

            ' colonna S143_c5Imp
            dcS143_c5Imp = New System.Data.DataColumn("S143_c5Imp", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS143_c5Imp)

            ' colonna S144VarCritVal
            dcS144VarCritVal = New System.Data.DataColumn("S144VarCritVal", GetType(String), Nothing, System.Data.MappingType.Element)
            ' S144VarCritVal is a one-character text column placed between Int64 blocks. Its
            ' ordinal, not its type, decides its position in positional reads.
            dcS144VarCritVal.MaxLength = 1
            Me.Columns.Add(dcS144VarCritVal)

            ' colonna NumModSismiche
            dcNumModSismiche = New System.Data.DataColumn("NumModSismiche", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumModSismiche)

            ' colonna S152TotDet65
            dcS152TotDet65 = New System.Data.DataColumn("S152TotDet65", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS152TotDet65)

            ' colonna NumMod153_154
            dcNumMod153_154 = New System.Data.DataColumn("NumMod153_154", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumMod153_154)

            ' colonna NumMod155
            dcNumMod155 = New System.Data.DataColumn("NumMod155", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumMod155)

            ' colonna NumModStartup
            dcNumModStartup = New System.Data.DataColumn("NumModStartup", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumModStartup)

            ' colonna S162TotDed
            dcS162TotDed = New System.Data.DataColumn("S162TotDed", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS162TotDed)

            ' colonna NumModS163
            dcNumModS163 = New System.Data.DataColumn("NumModS163", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumModS163)

            ' colonna S163TotEccAttr
            dcS163TotEccAttr = New System.Data.DataColumn("S163TotEccAttr", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS163TotEccAttr)

            ' colonna S164TotDed
            dcS164TotDed = New System.Data.DataColumn("S164TotDed", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS164TotDed)

            ' colonna S164TotDedTrust
            dcS164TotDedTrust = New System.Data.DataColumn("S164TotDedTrust", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS164TotDedTrust)

            ' colonna S165EcceResDaSCS1661
            dcS165EcceResDaSCS1661 = New System.Data.DataColumn("S165EcceResDaSCS1661", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' The S165 columns with names ending in 1661 and 1662, together with S165EcceResDaSC,
            ' are three independent Int64 values. The table does not add them up or compare them.
            Me.Columns.Add(dcS165EcceResDaSCS1661)

            ' colonna S165EcceResDaSCS1662
            dcS165EcceResDaSCS1662 = New System.Data.DataColumn("S165EcceResDaSCS1662", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS165EcceResDaSCS1662)

            ' colonna S165EcceResDaSC
            dcS165EcceResDaSC = New System.Data.DataColumn("S165EcceResDaSC", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS165EcceResDaSC)

            ' colonna S165CasiPart
            dcS165CasiPart = New System.Data.DataColumn("S165CasiPart", GetType(String), Nothing, System.Data.MappingType.Element)
            ' S165CasiPart is one-character text. Values are compared according to the table's
            ' CaseSensitive setting in filters such as "S165CasiPart = 'x'".
            dcS165CasiPart.MaxLength = 1
            Me.Columns.Add(dcS165CasiPart)

            ' colonna S165TerzoPerPrec
            dcS165TerzoPerPrec = New System.Data.DataColumn("S165TerzoPerPrec", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS165TerzoPerPrec)

            ' colonna S165SecPerPrec
            dcS165SecPerPrec = New System.Data.DataColumn("S165SecPerPrec", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS165SecPerPrec)

            ' colonna S165PrimoPerPrec
            dcS165PrimoPerPrec = New System.Data.DataColumn("S165PrimoPerPrec", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS165PrimoPerPrec)

            ' colonna S165TrustMisto2
            dcS165TrustMisto2 = New System.Data.DataColumn("S165TrustMisto2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS165TrustMisto2)

            ' colonna S165TrustMisto3
            dcS165TrustMisto3 = New System.Data.DataColumn("S165TrustMisto3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS165TrustMisto3)

            ' colonna S165TrustMisto4
            dcS165TrustMisto4 = New System.Data.DataColumn("S165TrustMisto4", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS165TrustMisto4)

            ' colonna S167EcceResDaSCS1681
            dcS167EcceResDaSCS1681 = New System.Data.DataColumn("S167EcceResDaSCS1681", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS167EcceResDaSCS1681)

            ' colonna S167EcceResDaSCS1682
            dcS167EcceResDaSCS1682 = New System.Data.DataColumn("S167EcceResDaSCS1682", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS167EcceResDaSCS1682)

            ' colonna S167EcceResDaSC
            dcS167EcceResDaSC = New System.Data.DataColumn("S167EcceResDaSC", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS167EcceResDaSC)

            ' colonna S167TerzoPerPrec
            dcS167TerzoPerPrec = New System.Data.DataColumn("S167TerzoPerPrec", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS167TerzoPerPrec)

            ' colonna S167SecPerPrec
            dcS167SecPerPrec = New System.Data.DataColumn("S167SecPerPrec", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS167SecPerPrec)

            ' colonna S167PrimoPerPrec
            dcS167PrimoPerPrec = New System.Data.DataColumn("S167PrimoPerPrec", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS167PrimoPerPrec)

            ' colonna NumModS171
            dcNumModS171 = New System.Data.DataColumn("NumModS171", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumModS171)

            ' colonna S171TotDetraz
            dcS171TotDetraz = New System.Data.DataColumn("S171TotDetraz", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS171TotDetraz)

            ' colonna S172EcceResDaSCS1731
            dcS172EcceResDaSCS1731 = New System.Data.DataColumn("S172EcceResDaSCS1731", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS172EcceResDaSCS1731)

            ' colonna S172EcceResDaSC
            dcS172EcceResDaSC = New System.Data.DataColumn("S172EcceResDaSC", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS172EcceResDaSC)

            ' colonna S172EcceResDaSCS1733
            dcS172EcceResDaSCS1733 = New System.Data.DataColumn("S172EcceResDaSCS1733", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS172EcceResDaSCS1733)

            ' colonna S172CasiPart
            dcS172CasiPart = New System.Data.DataColumn("S172CasiPart", GetType(String), Nothing, System.Data.MappingType.Element)
            ' S172CasiPart mirrors S165CasiPart: one character of text, null until written, with
            ' no link between the two columns.
            dcS172CasiPart.MaxLength = 1
            Me.Columns.Add(dcS172CasiPart)

            ' colonna S172TerzoPerPrec
            dcS172TerzoPerPrec = New System.Data.DataColumn("S172TerzoPerPrec", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS172TerzoPerPrec)

            ' colonna S172SecPerPrec
            dcS172SecPerPrec = New System.Data.DataColumn("S172SecPerPrec", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS172SecPerPrec)

            ' colonna S172PrimoPerPrec
            dcS172PrimoPerPrec = New System.Data.DataColumn("S172PrimoPerPrec", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS172PrimoPerPrec)

            ' colonna S174DiCui_c1
            dcS174DiCui_c1 = New System.Data.DataColumn("S174DiCui_c1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS174DiCui_c1)

            ' colonna S174_c1
            dcS174_c1 = New System.Data.DataColumn("S174_c1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS174_c1)

            ' colonna S174_c2
            dcS174_c2 = New System.Data.DataColumn("S174_c2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS174_c2)

            ' colonna S174_c3
            dcS174_c3 = New System.Data.DataColumn("S174_c3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS174_c3)

            ' colonna S174Dicui_c3
            dcS174Dicui_c3 = New System.Data.DataColumn("S174Dicui_c3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS174Dicui_c3)

            ' colonna S174_c4
            dcS174_c4 = New System.Data.DataColumn("S174_c4", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS174_c4)

            ' colonna S174_c5
            dcS174_c5 = New System.Data.DataColumn("S174_c5", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS174_c5)

            ' colonna S174_c6
            dcS174_c6 = New System.Data.DataColumn("S174_c6", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS174_c6)

            ' colonna S175_c1
            dcS175_c1 = New System.Data.DataColumn("S175_c1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS175_c1)

            ' colonna S175_c2
            dcS175_c2 = New System.Data.DataColumn("S175_c2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS175_c2)

            ' colonna S175_c3
            dcS175_c3 = New System.Data.DataColumn("S175_c3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS175_c3)

            ' colonna S101TotAttivo_Flag
            dcS101TotAttivo_Flag = New System.Data.DataColumn("S101TotAttivo_Flag", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' S101TotAttivo_Flag and S110TotPassivo_Flag are Int16, not Boolean or text. True
            ' written here converts to 1, and the string "Y" fails conversion with
            ' ArgumentException.
            Me.Columns.Add(dcS101TotAttivo_Flag)

            ' colonna S110TotPassivo_Flag
            dcS110TotPassivo_Flag = New System.Data.DataColumn("S110TotPassivo_Flag", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS110TotPassivo_Flag)

            ' colonna S269
            dcS269 = New System.Data.DataColumn("S269", GetType(String), Nothing, System.Data.MappingType.Element)
            ' S269 is a one-character text column between the S110 flag and the S290 block.
            dcS269.MaxLength = 1
            Me.Columns.Add(dcS269)

            ' colonna S290PerPrec4
            dcS290PerPrec4 = New System.Data.DataColumn("S290PerPrec4", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' The S290 columns, PerPrec4 down to PerPres, are added from the highest suffix to
            ' PerPres. Positional readers see PerPrec4 at the lowest ordinal of the group.
            Me.Columns.Add(dcS290PerPrec4)

            ' colonna S290PerPrec3
            dcS290PerPrec3 = New System.Data.DataColumn("S290PerPrec3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS290PerPrec3)

            ' colonna S290PerPrec2
            dcS290PerPrec2 = New System.Data.DataColumn("S290PerPrec2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS290PerPrec2)

            ' colonna S290PerPrec1
            dcS290PerPrec1 = New System.Data.DataColumn("S290PerPrec1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS290PerPrec1)

            ' colonna S290PerPres
            dcS290PerPres = New System.Data.DataColumn("S290PerPres", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS290PerPres)

            ' colonna S290PerPrec4_Trust
            dcS290PerPrec4_Trust = New System.Data.DataColumn("S290PerPrec4_Trust", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' The S290 _Trust columns repeat the same five names with a _Trust suffix, in the same
            ' order, as separate Int64 values. The table keeps no link between each pair.
            Me.Columns.Add(dcS290PerPrec4_Trust)

            ' colonna S290PerPrec3_Trust
            dcS290PerPrec3_Trust = New System.Data.DataColumn("S290PerPrec3_Trust", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS290PerPrec3_Trust)

            ' colonna S290PerPrec2_Trust
            dcS290PerPrec2_Trust = New System.Data.DataColumn("S290PerPrec2_Trust", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS290PerPrec2_Trust)

            ' colonna S290PerPrec1_Trust
            dcS290PerPrec1_Trust = New System.Data.DataColumn("S290PerPrec1_Trust", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS290PerPrec1_Trust)

            ' colonna S290PerPres_Trust
            dcS290PerPres_Trust = New System.Data.DataColumn("S290PerPres_Trust", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS290PerPres_Trust)

            ' colonna S292PerPrec4
            dcS292PerPrec4 = New System.Data.DataColumn("S292PerPrec4", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS292PerPrec4)

            ' colonna S292PerPrec3
            dcS292PerPrec3 = New System.Data.DataColumn("S292PerPrec3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS292PerPrec3)

            ' colonna S292PerPrec2
            dcS292PerPrec2 = New System.Data.DataColumn("S292PerPrec2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS292PerPrec2)

            ' colonna S292PerPrec1
            dcS292PerPrec1 = New System.Data.DataColumn("S292PerPrec1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS292PerPrec1)

            ' colonna NumModRS401
            dcNumModRS401 = New System.Data.DataColumn("NumModRS401", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumModRS401)

            ' colonna CodAiuto
            dcCodAiuto = New System.Data.DataColumn("CodAiuto", GetType(String), Nothing, System.Data.MappingType.Element)
            ' CodAiuto holds up to three characters of text. A value such as "1234" is rejected,
            ' while "12" is stored as given, without padding.
            dcCodAiuto.MaxLength = 3
            Me.Columns.Add(dcCodAiuto)

            ' colonna Quadro
            dcQuadro = New System.Data.DataColumn("Quadro", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' Quadro and TipoNorma are Int16. A numeric string such as "5" converts on write, and
            ' a value outside the Int16 range is rejected.
            Me.Columns.Add(dcQuadro)

            ' colonna TipoNorma
            dcTipoNorma = New System.Data.DataColumn("TipoNorma", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTipoNorma)

            ' colonna Anno
            dcAnno = New System.Data.DataColumn("Anno", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAnno.MaxLength = 4
            ' Anno is text of up to four characters, not a number. Leading zeros are kept, and
            ' sorting or comparing it in a DataView is lexical, so "10" sorts before "9".
            Me.Columns.Add(dcAnno)

            ' colonna Numero
            dcNumero = New System.Data.DataColumn("Numero", GetType(String), Nothing, System.Data.MappingType.Element)
            dcNumero.MaxLength = 5
            ' Numero and Articolo each take up to five characters of text, so a value with more
            ' than five digits is rejected even though it is all numeric.
            Me.Columns.Add(dcNumero)

            ' colonna Articolo
            dcArticolo = New System.Data.DataColumn("Articolo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcArticolo.MaxLength = 5
            Me.Columns.Add(dcArticolo)

            ' colonna Estensione
            dcEstensione = New System.Data.DataColumn("Estensione", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcEstensione)

            ' colonna Comma_Num
            dcComma_Num = New System.Data.DataColumn("Comma_Num", GetType(String), Nothing, System.Data.MappingType.Element)
            dcComma_Num.MaxLength = 5
            ' Comma_Num is five characters of text, while Comma_Est, added right after it, is
            ' Int16. Comma_Let is again five characters of text. Each is written and checked
            ' separately.
            Me.Columns.Add(dcComma_Num)

            ' colonna Comma_Est
            dcComma_Est = New System.Data.DataColumn("Comma_Est", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcComma_Est)

            ' colonna Comma_Let
            dcComma_Let = New System.Data.DataColumn("Comma_Let", GetType(String), Nothing, System.Data.MappingType.Element)
            dcComma_Let.MaxLength = 5
            Me.Columns.Add(dcComma_Let)

            ' colonna CodCar
            dcCodCar = New System.Data.DataColumn("CodCar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodCar.MaxLength = 20
            ' CodCar allows twenty characters, the widest text limit in the table, together with
            ' S490.
            Me.Columns.Add(dcCodCar)

            ' colonna CodForGiu
            dcCodForGiu = New System.Data.DataColumn("CodForGiu", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodForGiu.MaxLength = 2
            Me.Columns.Add(dcCodForGiu)

            ' colonna DimImpresa
            dcDimImpresa = New System.Data.DataColumn("DimImpresa", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcDimImpresa)

            ' colonna CodAtt
            dcCodAtt = New System.Data.DataColumn("CodAtt", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodAtt.MaxLength = 6
            ' CodAtt is six characters of text; Settore and TipoSIEG, which follow it, are Int16.
            Me.Columns.Add(dcCodAtt)

            ' colonna Settore
            dcSettore = New System.Data.DataColumn("Settore", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSettore)

            ' colonna TipoSIEG
            dcTipoSIEG = New System.Data.DataColumn("TipoSIEG", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTipoSIEG)

            ' colonna Importo
            dcImporto = New System.Data.DataColumn("Importo", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImporto)

            ' colonna DataIni
            dcDataIni = New System.Data.DataColumn("DataIni", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDataIni.MaxLength = 8
            ' DataIni is eight characters of text, so the table does not parse or validate it as a
            ' date. Comparisons in filters are string comparisons.
            Me.Columns.Add(dcDataIni)

            ' colonna DataFin
            dcDataFin = New System.Data.DataColumn("DataFin", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDataFin.MaxLength = 8
            ' DataFin has the same eight-character text rule as DataIni. The schema does not check
            ' how the two values relate to each other.
            Me.Columns.Add(dcDataFin)

            ' colonna CodRegProg
            dcCodRegProg = New System.Data.DataColumn("CodRegProg", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodRegProg.MaxLength = 2
            ' CodRegProg takes two characters and CodCom four. Both are text, so codes with
            ' leading zeros keep them.
            Me.Columns.Add(dcCodRegProg)

            ' colonna CodCom
            dcCodCom = New System.Data.DataColumn("CodCom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodCom.MaxLength = 4
            Me.Columns.Add(dcCodCom)

            ' colonna Obbiettivo
            dcObbiettivo = New System.Data.DataColumn("Obbiettivo", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcObbiettivo)

            ' colonna TipologiaCosti
            dcTipologiaCosti = New System.Data.DataColumn("TipologiaCosti", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTipologiaCosti)

            ' colonna CostiAgev
            dcCostiAgev = New System.Data.DataColumn("CostiAgev", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCostiAgev)

            ' colonna IntAiuto
            dcIntAiuto = New System.Data.DataColumn("IntAiuto", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' IntAiuto is the only Decimal column in the table, so it keeps fractional values:
            ' 12.5 stays 12.5 here. In any Long column the same value would be stored as 12.
            Me.Columns.Add(dcIntAiuto)

            ' colonna ImpAiutoSpet
            dcImpAiutoSpet = New System.Data.DataColumn("ImpAiutoSpet", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpAiutoSpet)

            ' colonna NumModRS402
            dcNumModRS402 = New System.Data.DataColumn("NumModRS402", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumModRS402)

            ' colonna Ass_ImprUnica
            dcAss_ImprUnica = New System.Data.DataColumn("Ass_ImprUnica", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAss_ImprUnica.MaxLength = 1
            Me.Columns.Add(dcAss_ImprUnica)

            ' colonna ParIva1
            dcParIva1 = New System.Data.DataColumn("ParIva1", GetType(String), Nothing, System.Data.MappingType.Element)
            ' ParIva1 through ParIva6 each take up to eleven characters of text. They are six
            ' independent columns, so the table does not prevent the same value from appearing in
            ' more than one of them.
            dcParIva1.MaxLength = 11
            Me.Columns.Add(dcParIva1)

            ' colonna ParIva2
            dcParIva2 = New System.Data.DataColumn("ParIva2", GetType(String), Nothing, System.Data.MappingType.Element)
            dcParIva2.MaxLength = 11
            Me.Columns.Add(dcParIva2)

            ' colonna ParIva3
            dcParIva3 = New System.Data.DataColumn("ParIva3", GetType(String), Nothing, System.Data.MappingType.Element)
            dcParIva3.MaxLength = 11
            Me.Columns.Add(dcParIva3)

            ' colonna ParIva4
            dcParIva4 = New System.Data.DataColumn("ParIva4", GetType(String), Nothing, System.Data.MappingType.Element)
            dcParIva4.MaxLength = 11
            Me.Columns.Add(dcParIva4)

            ' colonna ParIva5
            dcParIva5 = New System.Data.DataColumn("ParIva5", GetType(String), Nothing, System.Data.MappingType.Element)
            dcParIva5.MaxLength = 11
            Me.Columns.Add(dcParIva5)

            ' colonna ParIva6
            dcParIva6 = New System.Data.DataColumn("ParIva6", GetType(String), Nothing, System.Data.MappingType.Element)
            dcParIva6.MaxLength = 11
            ' ParIva6 is the last of the six and sits at the next ordinal after ParIva5.
            ' TotImpSpetUlt follows as an Int64.
            Me.Columns.Add(dcParIva6)

            ' colonna TotImpSpetUlt
            dcTotImpSpetUlt = New System.Data.DataColumn("TotImpSpetUlt", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotImpSpetUlt)

            ' colonna NumRighiProg
            dcNumRighiProg = New System.Data.DataColumn("NumRighiProg", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumRighiProg)

            ' colonna NumRighi1Ult
            dcNumRighi1Ult = New System.Data.DataColumn("NumRighi1Ult", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumRighi1Ult)

            ' colonna NumRighi1UltUnica
            dcNumRighi1UltUnica = New System.Data.DataColumn("NumRighi1UltUnica", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' The NumRighi columns are Int16, like the NumMod ones, so counts above 32767 cannot
            ' be stored.
            Me.Columns.Add(dcNumRighi1UltUnica)

            ' colonna TotAmmDedStartUp
            dcTotAmmDedStartUp = New System.Data.DataColumn("TotAmmDedStartUp", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotAmmDedStartUp)

            ' colonna TotAmmDedPMInn
            dcTotAmmDedPMInn = New System.Data.DataColumn("TotAmmDedPMInn", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotAmmDedPMInn)
            ' colonna S410Codice
            dcS410Codice = New System.Data.DataColumn("S410Codice", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS410Codice)

            ' colonna S410Importo
            dcS410Importo = New System.Data.DataColumn("S410Importo", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' S410Codice, added just before this column, is an Int16, and S410Importo is an Int64.
            ' A code and an amount written together are checked against different ranges.
            Me.Columns.Add(dcS410Importo)

            ' colonna S411c1
            dcS411c1 = New System.Data.DataColumn("S411c1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS411c1)

            ' colonna S411c2
            dcS411c2 = New System.Data.DataColumn("S411c2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS411c2)

            ' colonna S411c3
            dcS411c3 = New System.Data.DataColumn("S411c3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS411c3)

            ' colonna S420TotDetraibile
            dcS420TotDetraibile = New System.Data.DataColumn("S420TotDetraibile", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS420TotDetraibile)

            ' colonna S421TotDetraibile
            dcS421TotDetraibile = New System.Data.DataColumn("S421TotDetraibile", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS421TotDetraibile)

            ' colonna NumModRS420
            dcNumModRS420 = New System.Data.DataColumn("NumModRS420", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumModRS420)

            ' colonna NumModRS421
            dcNumModRS421 = New System.Data.DataColumn("NumModRS421", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumModRS421)

            ' colonna S422
            dcS422 = New System.Data.DataColumn("S422", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS422)

            ' colonna NumModImpSost
            dcNumModImpSost = New System.Data.DataColumn("NumModImpSost", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumModImpSost)

            ' colonna S462
            dcS462 = New System.Data.DataColumn("S462", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS462)

            ' colonna S462Trust
            dcS462Trust = New System.Data.DataColumn("S462Trust", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS462Trust)

            ' colonna S470Res
            dcS470Res = New System.Data.DataColumn("S470Res", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS470Res)

            ' colonna S470
            dcS470 = New System.Data.DataColumn("S470", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS470)

            ' colonna S480
            dcS480 = New System.Data.DataColumn("S480", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS480)

            ' colonna S490
            dcS490 = New System.Data.DataColumn("S490", GetType(String), Nothing, System.Data.MappingType.Element)
            dcS490.MaxLength = 20
            ' S490 is twenty characters of text, placed among Int64 columns. Numbers written to it
            ' are stored as their string form, still subject to the twenty-character limit.
            Me.Columns.Add(dcS490)

            ' colonna NumModRS410
            dcNumModRS410 = New System.Data.DataColumn("NumModRS410", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumModRS410)

            ' colonna NumModRS410_Son
            dcNumModRS410_Son = New System.Data.DataColumn("NumModRS410_Son", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumModRS410_Son)

            ' colonna Importo_4
            dcImporto_4 = New System.Data.DataColumn("Importo_4", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' Importo_4, Importo_5 and Importo_No4_5 are three separate Int64 columns, as are the
            ' three TotImpSpetUlt variants below. The table does not require any of them to sum to
            ' Importo or TotImpSpetUlt.
            Me.Columns.Add(dcImporto_4)

            ' colonna Importo_5
            dcImporto_5 = New System.Data.DataColumn("Importo_5", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImporto_5)

            ' colonna Importo_No4_5
            dcImporto_No4_5 = New System.Data.DataColumn("Importo_No4_5", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImporto_No4_5)

            ' colonna TotImpSpetUlt_4
            dcTotImpSpetUlt_4 = New System.Data.DataColumn("TotImpSpetUlt_4", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotImpSpetUlt_4)

            ' colonna TotImpSpetUlt_5
            dcTotImpSpetUlt_5 = New System.Data.DataColumn("TotImpSpetUlt_5", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotImpSpetUlt_5)

            ' colonna TotImpSpetUlt_No4_5
            dcTotImpSpetUlt_No4_5 = New System.Data.DataColumn("TotImpSpetUlt_No4_5", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotImpSpetUlt_No4_5)

            ' colonna NumModMeccFront
            dcNumModMeccFront = New System.Data.DataColumn("NumModMeccFront", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumModMeccFront)

            ' colonna NumRighiMeccFront
            dcNumRighiMeccFront = New System.Data.DataColumn("NumRighiMeccFront", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumRighiMeccFront)

            ' colonna NumModBarArch
            dcNumModBarArch = New System.Data.DataColumn("NumModBarArch", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumModBarArch)

            ' colonna TotaleDetr
            dcTotaleDetr = New System.Data.DataColumn("TotaleDetr", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotaleDetr)

            ' colonna NumModPatentBox
            dcNumModPatentBox = New System.Data.DataColumn("NumModPatentBox", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumModPatentBox)

            ' colonna ImpDaPDS
            dcImpDaPDS = New System.Data.DataColumn("ImpDaPDS", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' ImpDaPDS and ImpDaPDS_2 are Int16 even though other amount-like columns here are
            ' Int64. Values above 32767 are rejected on write.
            Me.Columns.Add(dcImpDaPDS)

            ' colonna ImpDaPDS_2
            dcImpDaPDS_2 = New System.Data.DataColumn("ImpDaPDS_2", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpDaPDS_2)

            ' colonna Sys_NumArc
            dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            ' Sys_NumArc takes up to three characters and is the third column of the key. Two rows
            ' may share ChiavePadre and ChiaveCustom if their Sys_NumArc values differ. For
            ' example, keys ("A","B","1") and ("A","B","2") coexist, but a second ("A","B","1") is
            ' rejected with ConstraintException.
            Me.Columns.Add(dcSys_NumArc)

            ' colonna Sys_Identity
            dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            ' Sys_Identity forbids DBNull. Since it also auto-increments, each new row gets a
            ' number without the caller setting one; writing DBNull to it explicitly is rejected.
            dcSys_Identity.AllowDBNull = False
            ' Seed 1 and step 1 mean that on a fresh table the first row created gets 1, the next
            ' 2, and so on. Sys_Identity is not part of the key constraint, so the table itself
            ' does not reject two rows that end up with the same value.
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)

            ' colonna Sys_NumDic
            dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            ' Sys_NumDic forbids DBNull but has neither a default nor auto-increment. A new row
            ' must have it set before Rows.Add, or the add fails with NoNullAllowedException.
            Me.Columns.Add(dcSys_NumDic)

            ' colonna S1Art119
            dcS1Art119 = New System.Data.DataColumn("S1Art119", GetType(String), Nothing, System.Data.MappingType.Element)
            dcS1Art119.MaxLength = 1
            ' S1Art119 is the last column added, so it has the highest ordinal. Once it exists,
            ' the key constraint over ChiavePadre, ChiaveCustom and Sys_NumArc is added. It must
            ' follow the three Columns.Add calls, because a constraint over columns not yet in
            ' this table is rejected. Being marked as primary key, it also lets Rows.Find and
            ' DataSet.Merge match rows by those three values. If the owning DataSet has
            ' EnforceConstraints set to False, uniqueness is checked only when it is turned back
            ' on.
            Me.Columns.Add(dcS1Art119)

            ' vincoli delle chiavi
            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc760_063", New System.Data.DataColumn() {dcChiavePadre, dcChiaveCustom, dcSys_NumArc}, True))
        End Sub
#End Region

    End Class

End Class
