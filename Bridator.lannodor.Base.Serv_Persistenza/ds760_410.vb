' Defines the column layout and key of the _760_410 table inside the ds760_410 DataSet. InitClass
' creates every column in a fixed order, caps the length of each string column, keeps each column
' in its own dc field, and adds it to the table's Columns collection. Most columns are
' one-character strings in numbered O groups. A few header strings come before them and three
' system columns come after. Two key columns carry a "PK" extended property, and a final unique
' constraint over ChiavePadre, ChiaveCustom and Sys_NumArc becomes the table's primary key.
' InitClass must run once, before any rows are added.
Option Strict Off
Option Explicit On

Imports System
Imports System.Collections
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_410
    Inherits DataSetBase

#Region "Classi del DataSet"

    Partial Public Class _760_410DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Builds the whole column set in one pass. Counting from an empty table, it adds 183
        ''' columns, so ordinals run from FLAG at 0 to Sys_NumDic at 182. A second call on the same
        ''' instance fails at the first Columns.Add, because the collection rejects a second column
        ''' named FLAG with a DuplicateNameException. Any code that reads rows by ordinal depends on
        ''' the order of the Add calls below, so inserting a column anywhere shifts every later
        ''' index by one.
        ''' </summary>
        Private Sub InitClass()
            ' The four-argument constructor gives the name, the type, no computed expression
            ' (Nothing) and MappingType.Element. When the DataSet is written as XML, the value
            ' therefore appears as a child element rather than an attribute. Every string column
            ' below uses the same form.
            dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, Data.MappingType.Element)
            ' MaxLength is checked on string values. Setting FLAG to "AB" on a row throws an
            ' ArgumentException, while "A" or an empty string passes. DBNull is also allowed,
            ' because AllowDBNull keeps its default of True for this column.
            dcFLAG.MaxLength = 1
            Columns.Add(dcFLAG)
            ' DatVar holds up to 6 characters and OraVar up to 4. A 7-character DatVar or a
            ' 5-character OraVar is rejected in the same way as an over-long FLAG. Both are plain
            ' strings, so the column itself checks only the length, never the content or format.
            dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            Columns.Add(dcDatVar)
            ' OraVar sits at ordinal 2, between DatVar at 1 and FlagEdit at 3.
            dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Columns.Add(dcOraVar)
            ' FlagEdit is a second one-character flag, separate from FLAG at ordinal 0. It sits at
            ' ordinal 3, just before the key columns.
            dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Columns.Add(dcFlagEdit)
            ' ChiavePadre, at ordinal 4 and up to 4 characters, is the first of the three
            ' primary-key columns. The key order comes from the constraint, not from the Columns
            ' collection, and it fixes the order in which Rows.Find expects values: ChiavePadre,
            ' then ChiaveCustom, then Sys_NumArc.
            dcChiavePadre = New DataColumn("ChiavePadre", GetType(String), Nothing, Data.MappingType.Element)
            dcChiavePadre.MaxLength = 4
            ' The "PK" entry in ExtendedProperties is only a marker. ADO.NET stores it and writes
            ' it into the XML schema but never enforces anything because of it. Uniqueness comes
            ' solely from the constraint added at the end of InitClass.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadre)
            ' ChiaveCustom follows at ordinal 5 as the second key part.
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, Data.MappingType.Element)
            ' Second part of the key, at most three characters. With ChiavePadre at 4 and
            ' Sys_NumArc at 3, a full key holds at most 10 characters across bridator three parts.
            dcChiaveCustom.MaxLength = 3
            ' Marked the same way as ChiavePadre. Within this method, the "PK" marker therefore
            ' sits on exactly the two columns at ordinals 4 and 5.
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveCustom)
            ' From here through O50Rev2, every column follows one three-step pattern: create a
            ' one-character String column, set MaxLength to 1, add it. O1 has a single column,
            ' O1Opz1, at ordinal 6. When copying the pattern for a new column, keep the field and
            ' the name string in step, since the name string is what lookups by name and XML
            ' element names use.
            dcO1Opz1 = New DataColumn("O1Opz1", GetType(String), Nothing, Data.MappingType.Element)
            dcO1Opz1.MaxLength = 1
            Columns.Add(dcO1Opz1)
            ' Most O groups are pairs named Opz1 and Rev2, such as O2Opz1 at ordinal 7 and O2Rev2
            ' at ordinal 8. The same pair shape repeats for O4 to O8, O12, O14, O15, O20 to O26,
            ' O30 to O33, O35, O40 and O50.
            dcO2Opz1 = New DataColumn("O2Opz1", GetType(String), Nothing, Data.MappingType.Element)
            dcO2Opz1.MaxLength = 1
            Columns.Add(dcO2Opz1)
            dcO2Rev2 = New DataColumn("O2Rev2", GetType(String), Nothing, Data.MappingType.Element)
            dcO2Rev2.MaxLength = 1
            Columns.Add(dcO2Rev2)
            ' O3 has six columns, the most of any group with numeric suffixes. Their trailing
            ' digits run 1 to 6, while the middle part changes between Rin, Rev and Opz. They take
            ' ordinals 9 to 14.
            dcO3Rin1 = New DataColumn("O3Rin1", GetType(String), Nothing, Data.MappingType.Element)
            dcO3Rin1.MaxLength = 1
            Columns.Add(dcO3Rin1)
            dcO3Rev2 = New DataColumn("O3Rev2", GetType(String), Nothing, Data.MappingType.Element)
            dcO3Rev2.MaxLength = 1
            Columns.Add(dcO3Rev2)
            dcO3Opz3 = New DataColumn("O3Opz3", GetType(String), Nothing, Data.MappingType.Element)
            dcO3Opz3.MaxLength = 1
            Columns.Add(dcO3Opz3)
            dcO3Rev4 = New DataColumn("O3Rev4", GetType(String), Nothing, Data.MappingType.Element)
            dcO3Rev4.MaxLength = 1
            Columns.Add(dcO3Rev4)
            dcO3Opz5 = New DataColumn("O3Opz5", GetType(String), Nothing, Data.MappingType.Element)
            dcO3Opz5.MaxLength = 1
            Columns.Add(dcO3Opz5)
            dcO3Rev6 = New DataColumn("O3Rev6", GetType(String), Nothing, Data.MappingType.Element)
            dcO3Rev6.MaxLength = 1
            Columns.Add(dcO3Rev6)
            ' O4 through O8 return to the Opz1/Rev2 pair and take ordinals 15 to 24, two per
            ' group.
            dcO4Opz1 = New DataColumn("O4Opz1", GetType(String), Nothing, Data.MappingType.Element)
            dcO4Opz1.MaxLength = 1
            Columns.Add(dcO4Opz1)
            dcO4Rev2 = New DataColumn("O4Rev2", GetType(String), Nothing, Data.MappingType.Element)
            dcO4Rev2.MaxLength = 1
            Columns.Add(dcO4Rev2)
            dcO5Opz1 = New DataColumn("O5Opz1", GetType(String), Nothing, Data.MappingType.Element)
            dcO5Opz1.MaxLength = 1
            Columns.Add(dcO5Opz1)
            dcO5Rev2 = New DataColumn("O5Rev2", GetType(String), Nothing, Data.MappingType.Element)
            dcO5Rev2.MaxLength = 1
            Columns.Add(dcO5Rev2)
            dcO6Opz1 = New DataColumn("O6Opz1", GetType(String), Nothing, Data.MappingType.Element)
            dcO6Opz1.MaxLength = 1
            Columns.Add(dcO6Opz1)
            dcO6Rev2 = New DataColumn("O6Rev2", GetType(String), Nothing, Data.MappingType.Element)
            dcO6Rev2.MaxLength = 1
            Columns.Add(dcO6Rev2)
            dcO7Opz1 = New DataColumn("O7Opz1", GetType(String), Nothing, Data.MappingType.Element)
            dcO7Opz1.MaxLength = 1
            Columns.Add(dcO7Opz1)
            dcO7Rev2 = New DataColumn("O7Rev2", GetType(String), Nothing, Data.MappingType.Element)
            dcO7Rev2.MaxLength = 1
            Columns.Add(dcO7Rev2)
            dcO8Opz1 = New DataColumn("O8Opz1", GetType(String), Nothing, Data.MappingType.Element)
            dcO8Opz1.MaxLength = 1
            Columns.Add(dcO8Opz1)
            dcO8Rev2 = New DataColumn("O8Rev2", GetType(String), Nothing, Data.MappingType.Element)
            dcO8Rev2.MaxLength = 1
            Columns.Add(dcO8Rev2)
            ' O9 has five columns, O9Opz1 to O9Opz3 followed by O9Rev4 and O9Rev5, at ordinals 25
            ' to 29.
            dcO9Opz1 = New DataColumn("O9Opz1", GetType(String), Nothing, Data.MappingType.Element)
            dcO9Opz1.MaxLength = 1
            Columns.Add(dcO9Opz1)
            dcO9Opz2 = New DataColumn("O9Opz2", GetType(String), Nothing, Data.MappingType.Element)
            dcO9Opz2.MaxLength = 1
            Columns.Add(dcO9Opz2)
            dcO9Opz3 = New DataColumn("O9Opz3", GetType(String), Nothing, Data.MappingType.Element)
            dcO9Opz3.MaxLength = 1
            Columns.Add(dcO9Opz3)
            dcO9Rev4 = New DataColumn("O9Rev4", GetType(String), Nothing, Data.MappingType.Element)
            dcO9Rev4.MaxLength = 1
            Columns.Add(dcO9Rev4)
            dcO9Rev5 = New DataColumn("O9Rev5", GetType(String), Nothing, Data.MappingType.Element)
            dcO9Rev5.MaxLength = 1
            Columns.Add(dcO9Rev5)
            ' O10 switches from numeric suffixes to two-letter ones: 28 columns from O10OpzBe to
            ' O10OpzHR, at ordinals 30 to 57. O11 below repeats this suffix list in the same
            ' order, so keep the two lists parallel when adding or removing a suffix.
            dcO10OpzBe = New DataColumn("O10OpzBe", GetType(String), Nothing, Data.MappingType.Element)
            dcO10OpzBe.MaxLength = 1
            Columns.Add(dcO10OpzBe)
            dcO10OpzDe = New DataColumn("O10OpzDe", GetType(String), Nothing, Data.MappingType.Element)
            dcO10OpzDe.MaxLength = 1
            Columns.Add(dcO10OpzDe)
            dcO10OpzDk = New DataColumn("O10OpzDk", GetType(String), Nothing, Data.MappingType.Element)
            dcO10OpzDk.MaxLength = 1
            Columns.Add(dcO10OpzDk)
            dcO10OpzEl = New DataColumn("O10OpzEl", GetType(String), Nothing, Data.MappingType.Element)
            dcO10OpzEl.MaxLength = 1
            Columns.Add(dcO10OpzEl)
            dcO10OpzEs = New DataColumn("O10OpzEs", GetType(String), Nothing, Data.MappingType.Element)
            dcO10OpzEs.MaxLength = 1
            Columns.Add(dcO10OpzEs)
            dcO10OpzFr = New DataColumn("O10OpzFr", GetType(String), Nothing, Data.MappingType.Element)
            dcO10OpzFr.MaxLength = 1
            Columns.Add(dcO10OpzFr)
            ' Xi here, and Sm a few columns later, appear in O10 and O11 but not in O16 or O17.
            ' That is why those two later groups hold 26 columns instead of 28.
            dcO10OpzXi = New DataColumn("O10OpzXi", GetType(String), Nothing, Data.MappingType.Element)
            dcO10OpzXi.MaxLength = 1
            Columns.Add(dcO10OpzXi)
            dcO10OpzIe = New DataColumn("O10OpzIe", GetType(String), Nothing, Data.MappingType.Element)
            dcO10OpzIe.MaxLength = 1
            Columns.Add(dcO10OpzIe)
            dcO10OpzLu = New DataColumn("O10OpzLu", GetType(String), Nothing, Data.MappingType.Element)
            dcO10OpzLu.MaxLength = 1
            Columns.Add(dcO10OpzLu)
            dcO10OpzNl = New DataColumn("O10OpzNl", GetType(String), Nothing, Data.MappingType.Element)
            dcO10OpzNl.MaxLength = 1
            Columns.Add(dcO10OpzNl)
            dcO10OpzPt = New DataColumn("O10OpzPt", GetType(String), Nothing, Data.MappingType.Element)
            dcO10OpzPt.MaxLength = 1
            Columns.Add(dcO10OpzPt)
            dcO10OpzSm = New DataColumn("O10OpzSm", GetType(String), Nothing, Data.MappingType.Element)
            dcO10OpzSm.MaxLength = 1
            Columns.Add(dcO10OpzSm)
            dcO10OpzAt = New DataColumn("O10OpzAt", GetType(String), Nothing, Data.MappingType.Element)
            dcO10OpzAt.MaxLength = 1
            Columns.Add(dcO10OpzAt)
            dcO10OpzFi = New DataColumn("O10OpzFi", GetType(String), Nothing, Data.MappingType.Element)
            dcO10OpzFi.MaxLength = 1
            Columns.Add(dcO10OpzFi)
            dcO10OpzSe = New DataColumn("O10OpzSe", GetType(String), Nothing, Data.MappingType.Element)
            dcO10OpzSe.MaxLength = 1
            Columns.Add(dcO10OpzSe)
            dcO10OpzCy = New DataColumn("O10OpzCy", GetType(String), Nothing, Data.MappingType.Element)
            dcO10OpzCy.MaxLength = 1
            Columns.Add(dcO10OpzCy)
            dcO10OpzEe = New DataColumn("O10OpzEe", GetType(String), Nothing, Data.MappingType.Element)
            dcO10OpzEe.MaxLength = 1
            Columns.Add(dcO10OpzEe)
            dcO10OpzLv = New DataColumn("O10OpzLv", GetType(String), Nothing, Data.MappingType.Element)
            dcO10OpzLv.MaxLength = 1
            Columns.Add(dcO10OpzLv)
            dcO10OpzLt = New DataColumn("O10OpzLt", GetType(String), Nothing, Data.MappingType.Element)
            dcO10OpzLt.MaxLength = 1
            Columns.Add(dcO10OpzLt)
            dcO10OpzMt = New DataColumn("O10OpzMt", GetType(String), Nothing, Data.MappingType.Element)
            dcO10OpzMt.MaxLength = 1
            Columns.Add(dcO10OpzMt)
            dcO10OpzPl = New DataColumn("O10OpzPl", GetType(String), Nothing, Data.MappingType.Element)
            dcO10OpzPl.MaxLength = 1
            Columns.Add(dcO10OpzPl)
            dcO10OpzCz = New DataColumn("O10OpzCz", GetType(String), Nothing, Data.MappingType.Element)
            dcO10OpzCz.MaxLength = 1
            Columns.Add(dcO10OpzCz)
            dcO10OpzSk = New DataColumn("O10OpzSk", GetType(String), Nothing, Data.MappingType.Element)
            dcO10OpzSk.MaxLength = 1
            Columns.Add(dcO10OpzSk)
            dcO10OpzSi = New DataColumn("O10OpzSi", GetType(String), Nothing, Data.MappingType.Element)
            dcO10OpzSi.MaxLength = 1
            Columns.Add(dcO10OpzSi)
            dcO10OpzHu = New DataColumn("O10OpzHu", GetType(String), Nothing, Data.MappingType.Element)
            dcO10OpzHu.MaxLength = 1
            Columns.Add(dcO10OpzHu)
            ' In O10 the suffixes are written as a capital plus a lowercase letter through Hu, and
            ' fully uppercase for the last three: BG, RO and HR.
            dcO10OpzBG = New DataColumn("O10OpzBG", GetType(String), Nothing, Data.MappingType.Element)
            dcO10OpzBG.MaxLength = 1
            Columns.Add(dcO10OpzBG)
            dcO10OpzRO = New DataColumn("O10OpzRO", GetType(String), Nothing, Data.MappingType.Element)
            dcO10OpzRO.MaxLength = 1
            Columns.Add(dcO10OpzRO)
            dcO10OpzHR = New DataColumn("O10OpzHR", GetType(String), Nothing, Data.MappingType.Element)
            dcO10OpzHR.MaxLength = 1
            Columns.Add(dcO10OpzHR)
            ' O11 repeats the O10 suffix list in the same order, with Rev in place of Opz. It has
            ' 28 columns at ordinals 58 to 85.
            dcO11RevBe = New DataColumn("O11RevBe", GetType(String), Nothing, Data.MappingType.Element)
            dcO11RevBe.MaxLength = 1
            Columns.Add(dcO11RevBe)
            dcO11RevDe = New DataColumn("O11RevDe", GetType(String), Nothing, Data.MappingType.Element)
            dcO11RevDe.MaxLength = 1
            Columns.Add(dcO11RevDe)
            dcO11RevDk = New DataColumn("O11RevDk", GetType(String), Nothing, Data.MappingType.Element)
            dcO11RevDk.MaxLength = 1
            Columns.Add(dcO11RevDk)
            dcO11RevEl = New DataColumn("O11RevEl", GetType(String), Nothing, Data.MappingType.Element)
            dcO11RevEl.MaxLength = 1
            Columns.Add(dcO11RevEl)
            dcO11RevEs = New DataColumn("O11RevEs", GetType(String), Nothing, Data.MappingType.Element)
            dcO11RevEs.MaxLength = 1
            Columns.Add(dcO11RevEs)
            dcO11RevFr = New DataColumn("O11RevFr", GetType(String), Nothing, Data.MappingType.Element)
            dcO11RevFr.MaxLength = 1
            Columns.Add(dcO11RevFr)
            dcO11RevXi = New DataColumn("O11RevXi", GetType(String), Nothing, Data.MappingType.Element)
            dcO11RevXi.MaxLength = 1
            Columns.Add(dcO11RevXi)
            dcO11RevIe = New DataColumn("O11RevIe", GetType(String), Nothing, Data.MappingType.Element)
            dcO11RevIe.MaxLength = 1
            Columns.Add(dcO11RevIe)
            dcO11RevLu = New DataColumn("O11RevLu", GetType(String), Nothing, Data.MappingType.Element)
            dcO11RevLu.MaxLength = 1
            Columns.Add(dcO11RevLu)
            dcO11RevNl = New DataColumn("O11RevNl", GetType(String), Nothing, Data.MappingType.Element)
            dcO11RevNl.MaxLength = 1
            Columns.Add(dcO11RevNl)
            dcO11RevPt = New DataColumn("O11RevPt", GetType(String), Nothing, Data.MappingType.Element)
            dcO11RevPt.MaxLength = 1
            Columns.Add(dcO11RevPt)
            dcO11RevSm = New DataColumn("O11RevSm", GetType(String), Nothing, Data.MappingType.Element)
            dcO11RevSm.MaxLength = 1
            Columns.Add(dcO11RevSm)
            dcO11RevAt = New DataColumn("O11RevAt", GetType(String), Nothing, Data.MappingType.Element)
            dcO11RevAt.MaxLength = 1
            Columns.Add(dcO11RevAt)
            dcO11RevFi = New DataColumn("O11RevFi", GetType(String), Nothing, Data.MappingType.Element)
            dcO11RevFi.MaxLength = 1
            Columns.Add(dcO11RevFi)
            dcO11RevSe = New DataColumn("O11RevSe", GetType(String), Nothing, Data.MappingType.Element)
            dcO11RevSe.MaxLength = 1
            Columns.Add(dcO11RevSe)
            ' From CY onward, the O11 suffixes are fully uppercase (CY, EE, LV and so on), while
            ' O10 writes Cy, Ee, Lv. The exact spelling becomes the column name and the XML
            ' element name. A name built from an O10 name by swapping Opz for Rev therefore
            ' differs in case from here on, which matters to any case-sensitive comparison or XML
            ' reader.
            dcO11RevCY = New DataColumn("O11RevCY", GetType(String), Nothing, Data.MappingType.Element)
            dcO11RevCY.MaxLength = 1
            Columns.Add(dcO11RevCY)
            dcO11RevEE = New DataColumn("O11RevEE", GetType(String), Nothing, Data.MappingType.Element)
            dcO11RevEE.MaxLength = 1
            Columns.Add(dcO11RevEE)
            dcO11RevLV = New DataColumn("O11RevLV", GetType(String), Nothing, Data.MappingType.Element)
            dcO11RevLV.MaxLength = 1
            Columns.Add(dcO11RevLV)
            dcO11RevLT = New DataColumn("O11RevLT", GetType(String), Nothing, Data.MappingType.Element)
            dcO11RevLT.MaxLength = 1
            Columns.Add(dcO11RevLT)
            dcO11RevMT = New DataColumn("O11RevMT", GetType(String), Nothing, Data.MappingType.Element)
            dcO11RevMT.MaxLength = 1
            Columns.Add(dcO11RevMT)
            dcO11RevPL = New DataColumn("O11RevPL", GetType(String), Nothing, Data.MappingType.Element)
            dcO11RevPL.MaxLength = 1
            Columns.Add(dcO11RevPL)
            dcO11RevCZ = New DataColumn("O11RevCZ", GetType(String), Nothing, Data.MappingType.Element)
            dcO11RevCZ.MaxLength = 1
            Columns.Add(dcO11RevCZ)
            dcO11RevSK = New DataColumn("O11RevSK", GetType(String), Nothing, Data.MappingType.Element)
            dcO11RevSK.MaxLength = 1
            Columns.Add(dcO11RevSK)
            dcO11RevSI = New DataColumn("O11RevSI", GetType(String), Nothing, Data.MappingType.Element)
            dcO11RevSI.MaxLength = 1
            Columns.Add(dcO11RevSI)
            dcO11RevHU = New DataColumn("O11RevHU", GetType(String), Nothing, Data.MappingType.Element)
            dcO11RevHU.MaxLength = 1
            Columns.Add(dcO11RevHU)
            dcO11RevBG = New DataColumn("O11RevBG", GetType(String), Nothing, Data.MappingType.Element)
            dcO11RevBG.MaxLength = 1
            Columns.Add(dcO11RevBG)
            dcO11RevRO = New DataColumn("O11RevRO", GetType(String), Nothing, Data.MappingType.Element)
            dcO11RevRO.MaxLength = 1
            Columns.Add(dcO11RevRO)
            dcO11RevHR = New DataColumn("O11RevHR", GetType(String), Nothing, Data.MappingType.Element)
            dcO11RevHR.MaxLength = 1
            Columns.Add(dcO11RevHR)
            ' O12 returns to the pair shape at ordinals 86 and 87.
            dcO12Opz1 = New DataColumn("O12Opz1", GetType(String), Nothing, Data.MappingType.Element)
            dcO12Opz1.MaxLength = 1
            Columns.Add(dcO12Opz1)
            dcO12Rev2 = New DataColumn("O12Rev2", GetType(String), Nothing, Data.MappingType.Element)
            dcO12Rev2.MaxLength = 1
            Columns.Add(dcO12Rev2)
            ' O13 mixes the pattern: Opz1 and Opz2, then Rev3, then Opz4, at ordinals 88 to 91.
            ' O14 and O15 that follow are plain pairs at 92 to 95.
            dcO13Opz1 = New DataColumn("O13Opz1", GetType(String), Nothing, Data.MappingType.Element)
            dcO13Opz1.MaxLength = 1
            Columns.Add(dcO13Opz1)
            dcO13Opz2 = New DataColumn("O13Opz2", GetType(String), Nothing, Data.MappingType.Element)
            dcO13Opz2.MaxLength = 1
            Columns.Add(dcO13Opz2)
            dcO13Rev3 = New DataColumn("O13Rev3", GetType(String), Nothing, Data.MappingType.Element)
            dcO13Rev3.MaxLength = 1
            Columns.Add(dcO13Rev3)
            dcO13Opz4 = New DataColumn("O13Opz4", GetType(String), Nothing, Data.MappingType.Element)
            dcO13Opz4.MaxLength = 1
            Columns.Add(dcO13Opz4)
            dcO14Opz1 = New DataColumn("O14Opz1", GetType(String), Nothing, Data.MappingType.Element)
            dcO14Opz1.MaxLength = 1
            Columns.Add(dcO14Opz1)
            dcO14Rev2 = New DataColumn("O14Rev2", GetType(String), Nothing, Data.MappingType.Element)
            dcO14Rev2.MaxLength = 1
            Columns.Add(dcO14Rev2)
            dcO15Opz1 = New DataColumn("O15Opz1", GetType(String), Nothing, Data.MappingType.Element)
            dcO15Opz1.MaxLength = 1
            Columns.Add(dcO15Opz1)
            dcO15Rev2 = New DataColumn("O15Rev2", GetType(String), Nothing, Data.MappingType.Element)
            dcO15Rev2.MaxLength = 1
            Columns.Add(dcO15Rev2)
            ' O16 lists 26 two-letter suffixes at ordinals 96 to 121. They are the O10 list
            ' without Xi and Sm, in the same relative order. O17 below repeats the list with Rev
            ' in place of Opz.
            dcO16OpzBe = New DataColumn("O16OpzBe", GetType(String), Nothing, Data.MappingType.Element)
            dcO16OpzBe.MaxLength = 1
            Columns.Add(dcO16OpzBe)
            dcO16OpzDe = New DataColumn("O16OpzDe", GetType(String), Nothing, Data.MappingType.Element)
            dcO16OpzDe.MaxLength = 1
            Columns.Add(dcO16OpzDe)
            dcO16OpzDk = New DataColumn("O16OpzDk", GetType(String), Nothing, Data.MappingType.Element)
            dcO16OpzDk.MaxLength = 1
            Columns.Add(dcO16OpzDk)
            dcO16OpzEl = New DataColumn("O16OpzEl", GetType(String), Nothing, Data.MappingType.Element)
            dcO16OpzEl.MaxLength = 1
            Columns.Add(dcO16OpzEl)
            dcO16OpzEs = New DataColumn("O16OpzEs", GetType(String), Nothing, Data.MappingType.Element)
            dcO16OpzEs.MaxLength = 1
            Columns.Add(dcO16OpzEs)
            dcO16OpzFr = New DataColumn("O16OpzFr", GetType(String), Nothing, Data.MappingType.Element)
            dcO16OpzFr.MaxLength = 1
            Columns.Add(dcO16OpzFr)
            dcO16OpzIe = New DataColumn("O16OpzIe", GetType(String), Nothing, Data.MappingType.Element)
            dcO16OpzIe.MaxLength = 1
            Columns.Add(dcO16OpzIe)
            dcO16OpzLu = New DataColumn("O16OpzLu", GetType(String), Nothing, Data.MappingType.Element)
            dcO16OpzLu.MaxLength = 1
            Columns.Add(dcO16OpzLu)
            dcO16OpzNl = New DataColumn("O16OpzNl", GetType(String), Nothing, Data.MappingType.Element)
            dcO16OpzNl.MaxLength = 1
            Columns.Add(dcO16OpzNl)
            dcO16OpzPt = New DataColumn("O16OpzPt", GetType(String), Nothing, Data.MappingType.Element)
            dcO16OpzPt.MaxLength = 1
            Columns.Add(dcO16OpzPt)
            dcO16OpzAt = New DataColumn("O16OpzAt", GetType(String), Nothing, Data.MappingType.Element)
            dcO16OpzAt.MaxLength = 1
            Columns.Add(dcO16OpzAt)
            dcO16OpzFi = New DataColumn("O16OpzFi", GetType(String), Nothing, Data.MappingType.Element)
            dcO16OpzFi.MaxLength = 1
            Columns.Add(dcO16OpzFi)
            dcO16OpzSe = New DataColumn("O16OpzSe", GetType(String), Nothing, Data.MappingType.Element)
            dcO16OpzSe.MaxLength = 1
            Columns.Add(dcO16OpzSe)
            dcO16OpzCy = New DataColumn("O16OpzCy", GetType(String), Nothing, Data.MappingType.Element)
            dcO16OpzCy.MaxLength = 1
            Columns.Add(dcO16OpzCy)
            dcO16OpzEe = New DataColumn("O16OpzEe", GetType(String), Nothing, Data.MappingType.Element)
            dcO16OpzEe.MaxLength = 1
            Columns.Add(dcO16OpzEe)
            dcO16OpzLv = New DataColumn("O16OpzLv", GetType(String), Nothing, Data.MappingType.Element)
            dcO16OpzLv.MaxLength = 1
            Columns.Add(dcO16OpzLv)
            dcO16OpzLt = New DataColumn("O16OpzLt", GetType(String), Nothing, Data.MappingType.Element)
            dcO16OpzLt.MaxLength = 1
            Columns.Add(dcO16OpzLt)
            dcO16OpzMt = New DataColumn("O16OpzMt", GetType(String), Nothing, Data.MappingType.Element)
            dcO16OpzMt.MaxLength = 1
            Columns.Add(dcO16OpzMt)
            dcO16OpzPl = New DataColumn("O16OpzPl", GetType(String), Nothing, Data.MappingType.Element)
            dcO16OpzPl.MaxLength = 1
            Columns.Add(dcO16OpzPl)
            dcO16OpzCz = New DataColumn("O16OpzCz", GetType(String), Nothing, Data.MappingType.Element)
            dcO16OpzCz.MaxLength = 1
            Columns.Add(dcO16OpzCz)
            dcO16OpzSk = New DataColumn("O16OpzSk", GetType(String), Nothing, Data.MappingType.Element)
            dcO16OpzSk.MaxLength = 1
            Columns.Add(dcO16OpzSk)
            dcO16OpzSi = New DataColumn("O16OpzSi", GetType(String), Nothing, Data.MappingType.Element)
            dcO16OpzSi.MaxLength = 1
            Columns.Add(dcO16OpzSi)
            dcO16OpzHu = New DataColumn("O16OpzHu", GetType(String), Nothing, Data.MappingType.Element)
            dcO16OpzHu.MaxLength = 1
            Columns.Add(dcO16OpzHu)
            dcO16OpzBG = New DataColumn("O16OpzBG", GetType(String), Nothing, Data.MappingType.Element)
            dcO16OpzBG.MaxLength = 1
            Columns.Add(dcO16OpzBG)
            dcO16OpzRO = New DataColumn("O16OpzRO", GetType(String), Nothing, Data.MappingType.Element)
            dcO16OpzRO.MaxLength = 1
            Columns.Add(dcO16OpzRO)
            dcO16OpzHR = New DataColumn("O16OpzHR", GetType(String), Nothing, Data.MappingType.Element)
            dcO16OpzHR.MaxLength = 1
            Columns.Add(dcO16OpzHR)
            ' O17 occupies ordinals 122 to 147. Unlike O11, it keeps the capital-plus-lowercase
            ' spelling (Cy, Ee, Lv) through Hu, with only BG, RO and HR fully uppercase, exactly
            ' as in O16.
            dcO17RevBe = New DataColumn("O17RevBe", GetType(String), Nothing, Data.MappingType.Element)
            dcO17RevBe.MaxLength = 1
            Columns.Add(dcO17RevBe)
            dcO17RevDe = New DataColumn("O17RevDe", GetType(String), Nothing, Data.MappingType.Element)
            dcO17RevDe.MaxLength = 1
            Columns.Add(dcO17RevDe)
            dcO17RevDk = New DataColumn("O17RevDk", GetType(String), Nothing, Data.MappingType.Element)
            dcO17RevDk.MaxLength = 1
            Columns.Add(dcO17RevDk)
            dcO17RevEl = New DataColumn("O17RevEl", GetType(String), Nothing, Data.MappingType.Element)
            dcO17RevEl.MaxLength = 1
            Columns.Add(dcO17RevEl)
            dcO17RevEs = New DataColumn("O17RevEs", GetType(String), Nothing, Data.MappingType.Element)
            dcO17RevEs.MaxLength = 1
            Columns.Add(dcO17RevEs)
            dcO17RevFr = New DataColumn("O17RevFr", GetType(String), Nothing, Data.MappingType.Element)
            dcO17RevFr.MaxLength = 1
            Columns.Add(dcO17RevFr)
            dcO17RevIe = New DataColumn("O17RevIe", GetType(String), Nothing, Data.MappingType.Element)
            dcO17RevIe.MaxLength = 1
            Columns.Add(dcO17RevIe)
            dcO17RevLu = New DataColumn("O17RevLu", GetType(String), Nothing, Data.MappingType.Element)
            dcO17RevLu.MaxLength = 1
            Columns.Add(dcO17RevLu)
            dcO17RevNl = New DataColumn("O17RevNl", GetType(String), Nothing, Data.MappingType.Element)
            dcO17RevNl.MaxLength = 1
            Columns.Add(dcO17RevNl)
            dcO17RevPt = New DataColumn("O17RevPt", GetType(String), Nothing, Data.MappingType.Element)
            dcO17RevPt.MaxLength = 1
            Columns.Add(dcO17RevPt)
            dcO17RevAt = New DataColumn("O17RevAt", GetType(String), Nothing, Data.MappingType.Element)
            dcO17RevAt.MaxLength = 1
            Columns.Add(dcO17RevAt)
            dcO17RevFi = New DataColumn("O17RevFi", GetType(String), Nothing, Data.MappingType.Element)
            dcO17RevFi.MaxLength = 1
            Columns.Add(dcO17RevFi)
            dcO17RevSe = New DataColumn("O17RevSe", GetType(String), Nothing, Data.MappingType.Element)
            dcO17RevSe.MaxLength = 1
            Columns.Add(dcO17RevSe)
            dcO17RevCy = New DataColumn("O17RevCy", GetType(String), Nothing, Data.MappingType.Element)
            dcO17RevCy.MaxLength = 1
            Columns.Add(dcO17RevCy)
            dcO17RevEe = New DataColumn("O17RevEe", GetType(String), Nothing, Data.MappingType.Element)
            dcO17RevEe.MaxLength = 1
            Columns.Add(dcO17RevEe)
            dcO17RevLv = New DataColumn("O17RevLv", GetType(String), Nothing, Data.MappingType.Element)
            dcO17RevLv.MaxLength = 1
            Columns.Add(dcO17RevLv)
            dcO17RevLt = New DataColumn("O17RevLt", GetType(String), Nothing, Data.MappingType.Element)
            dcO17RevLt.MaxLength = 1
            Columns.Add(dcO17RevLt)
            dcO17RevMt = New DataColumn("O17RevMt", GetType(String), Nothing, Data.MappingType.Element)
            dcO17RevMt.MaxLength = 1
            Columns.Add(dcO17RevMt)
            dcO17RevPl = New DataColumn("O17RevPl", GetType(String), Nothing, Data.MappingType.Element)
            dcO17RevPl.MaxLength = 1
            Columns.Add(dcO17RevPl)
            dcO17RevCz = New DataColumn("O17RevCz", GetType(String), Nothing, Data.MappingType.Element)
            dcO17RevCz.MaxLength = 1
            Columns.Add(dcO17RevCz)
            dcO17RevSk = New DataColumn("O17RevSk", GetType(String), Nothing, Data.MappingType.Element)
            dcO17RevSk.MaxLength = 1
            Columns.Add(dcO17RevSk)
            dcO17RevSi = New DataColumn("O17RevSi", GetType(String), Nothing, Data.MappingType.Element)
            dcO17RevSi.MaxLength = 1
            Columns.Add(dcO17RevSi)
            dcO17RevHu = New DataColumn("O17RevHu", GetType(String), Nothing, Data.MappingType.Element)
            dcO17RevHu.MaxLength = 1
            Columns.Add(dcO17RevHu)
            dcO17RevBG = New DataColumn("O17RevBG", GetType(String), Nothing, Data.MappingType.Element)
            dcO17RevBG.MaxLength = 1
            Columns.Add(dcO17RevBG)
            dcO17RevRO = New DataColumn("O17RevRO", GetType(String), Nothing, Data.MappingType.Element)
            dcO17RevRO.MaxLength = 1
            Columns.Add(dcO17RevRO)
            dcO17RevHR = New DataColumn("O17RevHR", GetType(String), Nothing, Data.MappingType.Element)
            dcO17RevHR.MaxLength = 1
            Columns.Add(dcO17RevHR)
            ' The numbering jumps from O17 to O20. O20 to O26 are seven Opz1/Rev2 pairs filling
            ' ordinals 148 to 161. The O numbers exist only inside the column names, so the gaps
            ' have no effect on the table.
            dcO20Opz1 = New DataColumn("O20Opz1", GetType(String), Nothing, Data.MappingType.Element)
            dcO20Opz1.MaxLength = 1
            Columns.Add(dcO20Opz1)
            dcO20Rev2 = New DataColumn("O20Rev2", GetType(String), Nothing, Data.MappingType.Element)
            dcO20Rev2.MaxLength = 1
            Columns.Add(dcO20Rev2)
            dcO21Opz1 = New DataColumn("O21Opz1", GetType(String), Nothing, Data.MappingType.Element)
            dcO21Opz1.MaxLength = 1
            Columns.Add(dcO21Opz1)
            dcO21Rev2 = New DataColumn("O21Rev2", GetType(String), Nothing, Data.MappingType.Element)
            dcO21Rev2.MaxLength = 1
            Columns.Add(dcO21Rev2)
            dcO22Opz1 = New DataColumn("O22Opz1", GetType(String), Nothing, Data.MappingType.Element)
            dcO22Opz1.MaxLength = 1
            Columns.Add(dcO22Opz1)
            dcO22Rev2 = New DataColumn("O22Rev2", GetType(String), Nothing, Data.MappingType.Element)
            dcO22Rev2.MaxLength = 1
            Columns.Add(dcO22Rev2)
            dcO23Opz1 = New DataColumn("O23Opz1", GetType(String), Nothing, Data.MappingType.Element)
            dcO23Opz1.MaxLength = 1
            Columns.Add(dcO23Opz1)
            dcO23Rev2 = New DataColumn("O23Rev2", GetType(String), Nothing, Data.MappingType.Element)
            dcO23Rev2.MaxLength = 1
            Columns.Add(dcO23Rev2)
            dcO24Opz1 = New DataColumn("O24Opz1", GetType(String), Nothing, Data.MappingType.Element)
            dcO24Opz1.MaxLength = 1
            Columns.Add(dcO24Opz1)
            dcO24Rev2 = New DataColumn("O24Rev2", GetType(String), Nothing, Data.MappingType.Element)
            dcO24Rev2.MaxLength = 1
            Columns.Add(dcO24Rev2)
            dcO25Opz1 = New DataColumn("O25Opz1", GetType(String), Nothing, Data.MappingType.Element)
            dcO25Opz1.MaxLength = 1
            Columns.Add(dcO25Opz1)
            dcO25Rev2 = New DataColumn("O25Rev2", GetType(String), Nothing, Data.MappingType.Element)
            dcO25Rev2.MaxLength = 1
            Columns.Add(dcO25Rev2)
            dcO26Opz1 = New DataColumn("O26Opz1", GetType(String), Nothing, Data.MappingType.Element)
            dcO26Opz1.MaxLength = 1
            Columns.Add(dcO26Opz1)
            dcO26Rev2 = New DataColumn("O26Rev2", GetType(String), Nothing, Data.MappingType.Element)
            dcO26Rev2.MaxLength = 1
            Columns.Add(dcO26Rev2)
            ' O30 to O33 are four more pairs at ordinals 162 to 169, again after a gap in the
            ' numbering.
            dcO30Opz1 = New DataColumn("O30Opz1", GetType(String), Nothing, Data.MappingType.Element)
            dcO30Opz1.MaxLength = 1
            Columns.Add(dcO30Opz1)
            dcO30Rev2 = New DataColumn("O30Rev2", GetType(String), Nothing, Data.MappingType.Element)
            dcO30Rev2.MaxLength = 1
            Columns.Add(dcO30Rev2)
            dcO31Opz1 = New DataColumn("O31Opz1", GetType(String), Nothing, Data.MappingType.Element)
            dcO31Opz1.MaxLength = 1
            Columns.Add(dcO31Opz1)
            dcO31Rev2 = New DataColumn("O31Rev2", GetType(String), Nothing, Data.MappingType.Element)
            dcO31Rev2.MaxLength = 1
            Columns.Add(dcO31Rev2)
            dcO32Opz1 = New DataColumn("O32Opz1", GetType(String), Nothing, Data.MappingType.Element)
            dcO32Opz1.MaxLength = 1
            Columns.Add(dcO32Opz1)
            dcO32Rev2 = New DataColumn("O32Rev2", GetType(String), Nothing, Data.MappingType.Element)
            dcO32Rev2.MaxLength = 1
            Columns.Add(dcO32Rev2)
            dcO33Opz1 = New DataColumn("O33Opz1", GetType(String), Nothing, Data.MappingType.Element)
            dcO33Opz1.MaxLength = 1
            Columns.Add(dcO33Opz1)
            dcO33Rev2 = New DataColumn("O33Rev2", GetType(String), Nothing, Data.MappingType.Element)
            dcO33Rev2.MaxLength = 1
            Columns.Add(dcO33Rev2)
            dcO34Opz1 = New DataColumn("O34Opz1", GetType(String), Nothing, Data.MappingType.Element)
            dcO34Opz1.MaxLength = 1
            Columns.Add(dcO34Opz1)
            dcO34Rev2 = New DataColumn("O34Rev2", GetType(String), Nothing, Data.MappingType.Element)
            dcO34Rev2.MaxLength = 1
            Columns.Add(dcO34Rev2)
            ' O34 adds a third column, O34Rev3, after its pair, so O34 spans ordinals 170 to 172.
            ' O35 follows at 173 and 174.
            dcO34Rev3 = New DataColumn("O34Rev3", GetType(String), Nothing, Data.MappingType.Element)
            dcO34Rev3.MaxLength = 1
            Columns.Add(dcO34Rev3)
            dcO35Opz1 = New DataColumn("O35Opz1", GetType(String), Nothing, Data.MappingType.Element)
            dcO35Opz1.MaxLength = 1
            Columns.Add(dcO35Opz1)
            dcO35Rev2 = New DataColumn("O35Rev2", GetType(String), Nothing, Data.MappingType.Element)
            dcO35Rev2.MaxLength = 1
            Columns.Add(dcO35Rev2)
            ' O36 has only an Opz column and no Rev partner, unlike bridator neighbours.
            dcO36Opz1 = New DataColumn("O36Opz1", GetType(String), Nothing, Data.MappingType.Element)
            ' O36Opz1 takes ordinal 175 on its own.
            dcO36Opz1.MaxLength = 1
            Columns.Add(dcO36Opz1)
            ' O40 and O50 close the option columns at ordinals 176 to 179. Like every O column,
            ' they keep AllowDBNull True and no default value, so a new row holds DBNull in each
            ' until it is set.
            dcO40Opz1 = New DataColumn("O40Opz1", GetType(String), Nothing, Data.MappingType.Element)
            dcO40Opz1.MaxLength = 1
            Columns.Add(dcO40Opz1)
            dcO40Rev2 = New DataColumn("O40Rev2", GetType(String), Nothing, Data.MappingType.Element)
            dcO40Rev2.MaxLength = 1
            Columns.Add(dcO40Rev2)
            dcO50Opz1 = New DataColumn("O50Opz1", GetType(String), Nothing, Data.MappingType.Element)
            dcO50Opz1.MaxLength = 1
            Columns.Add(dcO50Opz1)
            dcO50Rev2 = New DataColumn("O50Rev2", GetType(String), Nothing, Data.MappingType.Element)
            dcO50Rev2.MaxLength = 1
            Columns.Add(dcO50Rev2)
            ' Sys_NumArc, at ordinal 180 and up to 3 characters, is the third key part. Its place
            ' after all the option columns has no effect on the key, because the constraint names
            ' its columns explicitly.
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Columns.Add(dcSys_NumArc)
            ' Sys_Identity is an Integer that the table numbers itself. With seed 1 and step 1,
            ' the first row created by NewRow on a fresh table gets 1, the next 2, then 3. The
            ' value is taken when NewRow is called, so a row that is created but never added still
            ' uses up its number and leaves a gap.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, Data.MappingType.Element)
            ' For rows made through NewRow, AllowDBNull False is always met, because AutoIncrement
            ' has already filled the value. Only an explicit DBNull assignment would make adding
            ' the row fail with a NoNullAllowedException.
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)
            ' Sys_NumDic is a required Integer with no auto value and no default, so the caller
            ' must supply it. Adding a row without setting it throws a NoNullAllowedException,
            ' unlike Sys_Identity above.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            ' The unique constraint that follows this column can only be built once all three of
            ' its columns exist, which is why it comes last. Its True argument makes it the
            ' primary key, so the key columns reject DBNull. For example, with a row keyed "A",
            ' "B", "1" present, adding another with those values throws a ConstraintException,
            ' while "A", "B", "2" is accepted. Under the default CaseSensitive of False, "a", "b",
            ' "1" is also a duplicate. A table takes only one primary key, so this step also
            ' limits InitClass to one run.
            Columns.Add(dcSys_NumDic)

            'definisco le chiavi primarie
            Constraints.Add(New UniqueConstraint("Uqc760_410", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcSys_NumArc}, True))
        End Sub

    End Class


#End Region

End Class
