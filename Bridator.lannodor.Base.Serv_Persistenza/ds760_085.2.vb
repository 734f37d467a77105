' Builds the schema of a typed DataTable nested in a DataSet class: InitClass creates each column
' with a name, a CLR type and, for strings, a maximum length, adds them in a fixed order and ends
' with a four-column unique constraint used as the primary key. The column fields assigned in
' InitClass are the state shared with the read-only Column properties, which hand callers direct
' DataColumn references instead of name lookups. InitClass has to run before rows are added or
' those properties are read. Calling it a second time on the same table fails, because Columns.Add
' rejects a second column with an existing name.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_085
    Inherits DataSetBase

    Partial Public Class _760_085DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

#Region " Codice generato automaticamente "
        ''' <summary>
        ''' Adds every column in one pass and then the key constraint. The order of the Columns.Add
        ''' calls fixes each column's ordinal: FLAG is 0, DatVar 1, OraVar 2, FlagEdit 3,
        ''' ChiavePadre 4, ChiaveCustom 5, Calcolo 6. Any code that reads rows by index depends on
        ''' this order. Inserting a column in the middle shifts every later ordinal by one.
        ''' </summary>
        Private Sub InitClass()
            ' Every column is built with the same four-argument constructor. The third argument,
            ' Nothing, means no expression, so the value is stored, not computed.
            ' MappingType.Element makes the column serialize as a child XML element when the
            ' DataSet is written or read as XML.
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength only has effect on string columns. Assigning a longer value raises an
            ' ArgumentException, so a two-character FLAG is rejected rather than cut short.
            dcFLAG.MaxLength = 1
            Me.Columns.Add(dcFLAG)

            ' DatVar accepts at most 6 characters. A 6-character value such as "123456" is stored,
            ' but "1234567" raises an ArgumentException when it is set on a row.
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            Me.Columns.Add(dcDatVar)

            ' OraVar is limited to 4 characters, which is two fewer than DatVar. Both are plain
            ' strings, so ADO.NET checks only their length, not their content.
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Me.Columns.Add(dcOraVar)

            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Me.Columns.Add(dcFlagEdit)

            ' ChiavePadre is one of the four columns in the unique constraint at the end of
            ' InitClass. Besides the 4-character limit, that constraint makes it non-nullable once
            ' it is added.
            dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 4
            ' The "PK" entry is a custom extended property that ADO.NET itself ignores; it only
            ' travels with the column for code that reads ExtendedProperties. Only ChiavePadre and
            ' ChiaveCustom carry it, while the constraint at the end of InitClass also covers
            ' Sys_NumArc and Sys_Identity.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadre)

            ' ChiaveCustom is the second key column and is limited to 3 characters. It carries the
            ' same "PK" marker as ChiavePadre.
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiaveCustom)

            ' Int16 columns hold -32768 through 32767. Setting 40000 here fails, because ADO.NET
            ' must convert the value to the column type before it stores it.
            dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCalcolo)

            ' V10_Utilizzo has the same Int16 range as Calcolo. Numeric columns take no MaxLength,
            ' so range is the only limit on them.
            dcV10_Utilizzo = New DataColumn("V10_Utilizzo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV10_Utilizzo)

            ' The CodFis (11), Denom (60), Codif (6), Descr (50), Mod (1), Anno (4) and Data (8)
            ' string lengths recur with the same values for the V10/V12, V35/V36, V70/V72 and
            ' V74/V76 groups. A length changed in one group does not change the others.
            dcV10_CodFis = New DataColumn("V10_CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcV10_CodFis.MaxLength = 11
            Me.Columns.Add(dcV10_CodFis)

            dcV10_Denom = New DataColumn("V10_Denom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcV10_Denom.MaxLength = 60
            Me.Columns.Add(dcV10_Denom)

            dcV12_Codif = New DataColumn("V12_Codif", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcV12_Codif.MaxLength = 6
            Me.Columns.Add(dcV12_Codif)

            dcV12_Descr = New DataColumn("V12_Descr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcV12_Descr.MaxLength = 50
            Me.Columns.Add(dcV12_Descr)

            dcV12_Mod = New DataColumn("V12_Mod", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcV12_Mod.MaxLength = 1
            Me.Columns.Add(dcV12_Mod)

            dcV12_Anno = New DataColumn("V12_Anno", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcV12_Anno.MaxLength = 4
            Me.Columns.Add(dcV12_Anno)

            ' V13_TipoOp and V13_NumSogg are Int16, while the related V13_Data is an 8-character
            ' string. Dates in this table are stored as text, so DataTable sorting and filtering
            ' compare them as strings.
            dcV13_TipoOp = New DataColumn("V13_TipoOp", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV13_TipoOp)

            dcV13_NumSogg = New DataColumn("V13_NumSogg", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV13_NumSogg)

            dcV13_Data = New DataColumn("V13_Data", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcV13_Data.MaxLength = 8
            Me.Columns.Add(dcV13_Data)

            ' Decimal columns keep exact base-10 values, unlike the Int64 columns further down,
            ' which reject fractional input. V14, V15, V22, V37, V73, V77, V55c1 and V56c1 are the
            ' Decimal columns.
            dcV14 = New DataColumn("V14", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV14)

            dcV15 = New DataColumn("V15", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV15)

            ' The three V16 columns are each limited to one character, the same limit as FLAG and
            ' FlagEdit.
            dcV16_c1 = New DataColumn("V16_c1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcV16_c1.MaxLength = 1
            Me.Columns.Add(dcV16_c1)

            dcV16_c2 = New DataColumn("V16_c2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcV16_c2.MaxLength = 1
            Me.Columns.Add(dcV16_c2)

            dcV16_c3 = New DataColumn("V16_c3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcV16_c3.MaxLength = 1
            Me.Columns.Add(dcV16_c3)

            ' V17_Partec is Int16, so it cannot hold values beyond 32767. Widening it to Int64
            ' like most later numeric columns would change the type that callers read back.
            dcV17_Partec = New DataColumn("V17_Partec", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV17_Partec)

            ' The three V18 columns are 8-character strings, the same width as V13_Data and the
            ' other Data columns.
            dcV18_c1 = New DataColumn("V18_c1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcV18_c1.MaxLength = 8
            Me.Columns.Add(dcV18_c1)

            dcV18_c2 = New DataColumn("V18_c2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcV18_c2.MaxLength = 8
            Me.Columns.Add(dcV18_c2)

            dcV18_c3 = New DataColumn("V18_c3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcV18_c3.MaxLength = 8
            Me.Columns.Add(dcV18_c3)

            ' Int64 columns have no practical range limit for whole amounts, but fractional values
            ' cannot be stored in them exactly. Switching a column between Int64 and Decimal
            ' changes the type that row readers get back.
            dcV19_c1 = New DataColumn("V19_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV19_c1)

            dcV19_c2 = New DataColumn("V19_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV19_c2)

            dcV19_c3 = New DataColumn("V19_c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV19_c3)

            dcV20 = New DataColumn("V20", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV20)

            dcV21 = New DataColumn("V21", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV21)

            ' V22 is a Decimal column placed between the Int64 columns V21 and V27_c1.
            dcV22 = New DataColumn("V22", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV22)

            ' The _c1/_c2 pairs from V27 through V33 are all Int64 and are added in ascending name
            ' order. V32_c1, V32_c2, V34_c1 and V34_c2 are added much later, so their ordinals do
            ' not follow their names.
            dcV27_c1 = New DataColumn("V27_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV27_c1)

            dcV27_c2 = New DataColumn("V27_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV27_c2)

            dcV28_c1 = New DataColumn("V28_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV28_c1)

            dcV28_c2 = New DataColumn("V28_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV28_c2)

            dcV29_c1 = New DataColumn("V29_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV29_c1)

            dcV29_c2 = New DataColumn("V29_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV29_c2)

            dcV30_c1 = New DataColumn("V30_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV30_c1)

            dcV30_c2 = New DataColumn("V30_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV30_c2)

            dcV31_c1 = New DataColumn("V31_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV31_c1)

            dcV31_c2 = New DataColumn("V31_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV31_c2)

            dcV33_c1 = New DataColumn("V33_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV33_c1)

            dcV33_c2 = New DataColumn("V33_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV33_c2)

            ' The V35/V36 group repeats the V10/V12 layout with the same lengths. Unlike V12, it
            ' adds an 8-character V36_Data column.
            dcV35_CodFis = New DataColumn("V35_CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcV35_CodFis.MaxLength = 11
            Me.Columns.Add(dcV35_CodFis)

            dcV35_Denom = New DataColumn("V35_Denom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcV35_Denom.MaxLength = 60
            Me.Columns.Add(dcV35_Denom)

            dcV36_Codif = New DataColumn("V36_Codif", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcV36_Codif.MaxLength = 6
            Me.Columns.Add(dcV36_Codif)

            dcV36_Descr = New DataColumn("V36_Descr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcV36_Descr.MaxLength = 50
            Me.Columns.Add(dcV36_Descr)

            dcV36_Mod = New DataColumn("V36_Mod", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcV36_Mod.MaxLength = 1
            Me.Columns.Add(dcV36_Mod)

            dcV36_Anno = New DataColumn("V36_Anno", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcV36_Anno.MaxLength = 4
            Me.Columns.Add(dcV36_Anno)

            dcV36_Data = New DataColumn("V36_Data", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcV36_Data.MaxLength = 8
            Me.Columns.Add(dcV36_Data)

            ' V37 is a single Decimal column that follows the V36 strings, in the same layout as
            ' V73 after V72 and V77 after V76.
            dcV37 = New DataColumn("V37", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV37)

            ' V38c2 is Int16 and V38c3 is Int64. Neighbouring columns with similar names do not
            ' share a type, so each must be checked on its own before values are assigned.
            dcV38c2 = New DataColumn("V38c2", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV38c2)

            dcV38c3 = New DataColumn("V38c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV38c3)

            dcV39c4 = New DataColumn("V39c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV39c4)

            ' Each of V40 to V43 is a triplet: a 24-character string, then an Int16, then an
            ' Int64. From V45 to V48 the second column of the triplet is Int64 instead of Int16.
            dcV40c1 = New DataColumn("V40c1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcV40c1.MaxLength = 24
            Me.Columns.Add(dcV40c1)

            ' Because V40c2 is Int16, assigning a value above 32767 fails here, while the same
            ' value is accepted by V45c2.
            dcV40c2 = New DataColumn("V40c2", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV40c2)

            dcV40c3 = New DataColumn("V40c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV40c3)

            dcV41c1 = New DataColumn("V41c1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcV41c1.MaxLength = 24
            Me.Columns.Add(dcV41c1)

            dcV41c2 = New DataColumn("V41c2", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV41c2)

            dcV41c3 = New DataColumn("V41c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV41c3)

            dcV42c1 = New DataColumn("V42c1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcV42c1.MaxLength = 24
            Me.Columns.Add(dcV42c1)

            dcV42c2 = New DataColumn("V42c2", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV42c2)

            dcV42c3 = New DataColumn("V42c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV42c3)

            dcV43c1 = New DataColumn("V43c1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcV43c1.MaxLength = 24
            Me.Columns.Add(dcV43c1)

            dcV43c2 = New DataColumn("V43c2", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV43c2)

            dcV43c3 = New DataColumn("V43c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV43c3)

            ' V44 has only c2 and c3, both Int64, and no string c1 column, unlike the triplets
            ' around it.
            dcV44c2 = New DataColumn("V44c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV44c2)

            dcV44c3 = New DataColumn("V44c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV44c3)

            dcV45c1 = New DataColumn("V45c1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcV45c1.MaxLength = 24
            Me.Columns.Add(dcV45c1)

            ' V45c2 is Int64, unlike the Int16 c2 columns of V40 to V43. Copying values between
            ' these columns by position must allow for the wider type.
            dcV45c2 = New DataColumn("V45c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV45c2)

            dcV45c3 = New DataColumn("V45c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV45c3)

            dcV46c1 = New DataColumn("V46c1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcV46c1.MaxLength = 24
            Me.Columns.Add(dcV46c1)

            dcV46c2 = New DataColumn("V46c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV46c2)

            dcV46c3 = New DataColumn("V46c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV46c3)

            dcV47c1 = New DataColumn("V47c1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcV47c1.MaxLength = 24
            Me.Columns.Add(dcV47c1)

            dcV47c2 = New DataColumn("V47c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV47c2)

            dcV47c3 = New DataColumn("V47c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV47c3)

            dcV48c1 = New DataColumn("V48c1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcV48c1.MaxLength = 24
            Me.Columns.Add(dcV48c1)

            dcV48c2 = New DataColumn("V48c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV48c2)

            dcV48c3 = New DataColumn("V48c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV48c3)

            ' V49 through V54 are six single Int64 columns added in name order.
            dcV49 = New DataColumn("V49", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV49)

            dcV50 = New DataColumn("V50", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV50)

            dcV51 = New DataColumn("V51", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV51)

            dcV52 = New DataColumn("V52", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV52)

            dcV53 = New DataColumn("V53", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV53)

            dcV54 = New DataColumn("V54", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV54)

            ' V56c1 is Decimal and V56c2 is Int64. The matching V55 pair, with the same types, is
            ' added far below, after V77.
            dcV56c1 = New DataColumn("V56c1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV56c1)

            dcV56c2 = New DataColumn("V56c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV56c2)

            ' The _c1/_c2 pairs from V58 through V64 are all Int64. V63_c1, V63_c2, V65_c1 and
            ' V65_c2 are added near the end instead, so their ordinals are not in name order.
            dcV58_c1 = New DataColumn("V58_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV58_c1)

            dcV58_c2 = New DataColumn("V58_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV58_c2)

            dcV59_c1 = New DataColumn("V59_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV59_c1)

            dcV59_c2 = New DataColumn("V59_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV59_c2)

            dcV60_c1 = New DataColumn("V60_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV60_c1)

            dcV60_c2 = New DataColumn("V60_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV60_c2)

            dcV61_c1 = New DataColumn("V61_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV61_c1)

            dcV61_c2 = New DataColumn("V61_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV61_c2)

            dcV62_c1 = New DataColumn("V62_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV62_c1)

            dcV62_c2 = New DataColumn("V62_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV62_c2)

            dcV64_c1 = New DataColumn("V64_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV64_c1)

            dcV64_c2 = New DataColumn("V64_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV64_c2)

            ' The V66 columns are all Int64 amounts. V66AddIRES is added near the end of
            ' InitClass, not with this block, so it does not sit next to them by ordinal.
            dcV66Ires = New DataColumn("V66Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV66Ires)

            dcV66EccArt43 = New DataColumn("V66EccArt43", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV66EccArt43)

            dcV66EccCFC = New DataColumn("V66EccCFC", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV66EccCFC)

            dcV66LibyanTax = New DataColumn("V66LibyanTax", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV66LibyanTax)

            dcV66TassaEtica = New DataColumn("V66TassaEtica", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV66TassaEtica)

            dcV66MaggSoc = New DataColumn("V66MaggSoc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV66MaggSoc)

            ' V67 and V68 each have six columns that alternate between an 8-character string (c1,
            ' c3, c5) and an Int64 (c2, c4, c6).
            dcV67c1 = New DataColumn("V67c1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcV67c1.MaxLength = 8
            Me.Columns.Add(dcV67c1)

            ' V67c2, V67c4 and V67c6 have Int16 companions named V67Calc_c2, V67Calc_c4 and
            ' V67Calc_c6, added further down. The name match is the only link between them in this
            ' code.
            dcV67c2 = New DataColumn("V67c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV67c2)

            dcV67c3 = New DataColumn("V67c3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcV67c3.MaxLength = 8
            Me.Columns.Add(dcV67c3)

            dcV67c4 = New DataColumn("V67c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV67c4)

            dcV67c5 = New DataColumn("V67c5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcV67c5.MaxLength = 8
            Me.Columns.Add(dcV67c5)

            dcV67c6 = New DataColumn("V67c6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV67c6)

            dcV68c1 = New DataColumn("V68c1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcV68c1.MaxLength = 8
            Me.Columns.Add(dcV68c1)

            dcV68c2 = New DataColumn("V68c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV68c2)

            dcV68c3 = New DataColumn("V68c3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcV68c3.MaxLength = 8
            Me.Columns.Add(dcV68c3)

            dcV68c4 = New DataColumn("V68c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV68c4)

            dcV68c5 = New DataColumn("V68c5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcV68c5.MaxLength = 8
            Me.Columns.Add(dcV68c5)

            dcV68c6 = New DataColumn("V68c6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV68c6)

            ' The V70/V72 group has the same lengths as V35/V36, including an 8-character Data
            ' column, followed by the Decimal V73.
            dcV70_CodFis = New DataColumn("V70_CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcV70_CodFis.MaxLength = 11
            Me.Columns.Add(dcV70_CodFis)

            dcV70_Denom = New DataColumn("V70_Denom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcV70_Denom.MaxLength = 60
            Me.Columns.Add(dcV70_Denom)

            dcV72_Codif = New DataColumn("V72_Codif", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcV72_Codif.MaxLength = 6
            Me.Columns.Add(dcV72_Codif)

            dcV72_Descr = New DataColumn("V72_Descr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcV72_Descr.MaxLength = 50
            Me.Columns.Add(dcV72_Descr)

            dcV72_Mod = New DataColumn("V72_Mod", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcV72_Mod.MaxLength = 1
            Me.Columns.Add(dcV72_Mod)

            dcV72_Anno = New DataColumn("V72_Anno", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcV72_Anno.MaxLength = 4
            Me.Columns.Add(dcV72_Anno)

            dcV72_Data = New DataColumn("V72_Data", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcV72_Data.MaxLength = 8
            Me.Columns.Add(dcV72_Data)

            dcV73 = New DataColumn("V73", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV73)

            ' The V74/V76 group repeats the V70/V72 layout and is followed by the Decimal V77.
            dcV74_CodFis = New DataColumn("V74_CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcV74_CodFis.MaxLength = 11
            Me.Columns.Add(dcV74_CodFis)

            dcV74_Denom = New DataColumn("V74_Denom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcV74_Denom.MaxLength = 60
            Me.Columns.Add(dcV74_Denom)

            dcV76_Codif = New DataColumn("V76_Codif", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcV76_Codif.MaxLength = 6
            Me.Columns.Add(dcV76_Codif)

            dcV76_Descr = New DataColumn("V76_Descr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcV76_Descr.MaxLength = 50
            Me.Columns.Add(dcV76_Descr)

            dcV76_Mod = New DataColumn("V76_Mod", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcV76_Mod.MaxLength = 1
            Me.Columns.Add(dcV76_Mod)

            dcV76_Anno = New DataColumn("V76_Anno", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcV76_Anno.MaxLength = 4
            Me.Columns.Add(dcV76_Anno)

            dcV76_Data = New DataColumn("V76_Data", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcV76_Data.MaxLength = 8
            Me.Columns.Add(dcV76_Data)

            dcV77 = New DataColumn("V77", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV77)

            ' V55c1 is added after V77, although its name sorts before V56c1. Its ordinal
            ' therefore comes after all of the V70 to V77 columns.
            dcV55c1 = New DataColumn("V55c1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV55c1)

            dcV55c2 = New DataColumn("V55c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV55c2)

            ' The six Calc columns are Int16, narrower than the Int64 V67 and V68 values whose
            ' names they echo. Each holds only -32768 through 32767.
            dcV67Calc_c2 = New DataColumn("V67Calc_c2", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV67Calc_c2)

            dcV67Calc_c4 = New DataColumn("V67Calc_c4", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV67Calc_c4)

            dcV67Calc_c6 = New DataColumn("V67Calc_c6", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV67Calc_c6)

            dcV68Calc_c2 = New DataColumn("V68Calc_c2", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV68Calc_c2)

            dcV68Calc_c4 = New DataColumn("V68Calc_c4", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV68Calc_c4)

            dcV68Calc_c6 = New DataColumn("V68Calc_c6", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV68Calc_c6)

            ' From here the V32, V63, V65 and V34 pairs are added as Int64. They get ordinals
            ' after the Calc columns, not the ones their names would suggest.
            dcV32_c1 = New DataColumn("V32_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV32_c1)

            dcV32_c2 = New DataColumn("V32_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV32_c2)

            dcV63_c1 = New DataColumn("V63_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV63_c1)

            dcV63_c2 = New DataColumn("V63_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV63_c2)

            dcV65_c1 = New DataColumn("V65_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV65_c1)

            dcV65_c2 = New DataColumn("V65_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV65_c2)

            dcV34_c1 = New DataColumn("V34_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV34_c1)

            dcV34_c2 = New DataColumn("V34_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV34_c2)

            ' V66AddIRES is the last V66 column. It sits apart from the other V66 amounts, right
            ' before the Sys_ columns.
            dcV66AddIRES = New DataColumn("V66AddIRES", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcV66AddIRES)

            ' Sys_NumArc is limited to 3 characters. It has no "PK" marker, but it is the third
            ' column of the unique constraint.
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(dcSys_NumArc)

            ' Sys_Identity is Int32 and is the fourth column of the key. Its generated values keep
            ' rows unique even when the other three key values repeat.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' The column must always hold a value, but AutoIncrement fills it whenever a new row
            ' leaves it unset.
            dcSys_Identity.AllowDBNull = False
            ' AutoIncrement makes the table assign the value when a row is created, so callers do
            ' not need to set it.
            dcSys_Identity.AutoIncrement = True
            ' With seed 1 and step 1, the first new row in an empty table gets 1, the second gets
            ' 2 and the third gets 3.
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)

            ' Sys_NumDic is a required Int32 column with no auto-increment and no default value.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Because nothing fills it automatically, a row must have Sys_NumDic set before it is
            ' added to the table, or adding it raises a NoNullAllowedException.
            dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(dcSys_NumDic)

            ' Passing True makes these four columns the table's primary key, so ADO.NET also marks
            ' all four as not allowing null. A row with a null ChiavePadre, ChiaveCustom or
            ' Sys_NumArc is rejected when it is added. Two rows that match on all four values
            ' raise a ConstraintException. Because Sys_Identity auto-increments and is part of the
            ' key, rows that share the other three values are still told apart by it. Whether the
            ' string key columns compare with case follows the table's CaseSensitive setting. This
            ' line must stay after every Columns.Add, since a constraint can only name columns
            ' already in this table. Bridator name must also be unique among the table's constraints.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_085", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
        End Sub

        ''' <summary>
        ''' Returns the column object stored by InitClass, so row(table.FLAGColumn) reaches the
        ''' value without a lookup by column name. The same holds for every Column property below.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return dcFLAG
            End Get
        End Property

        ''' <summary>
        ''' Hands out the DatVar column object, which keeps the 6-character limit set in InitClass.
        ''' </summary>
        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return dcDatVar
            End Get
        End Property

        ''' <summary>
        ''' Returns the OraVar column object, which has a 4-character limit.
        ''' </summary>
        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return dcOraVar
            End Get
        End Property

        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property

        ''' <summary>
        ''' Returns the first key column, which carries the "PK" extended property.
        ''' </summary>
        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return dcChiavePadre
            End Get
        End Property

        ''' <summary>
        ''' Returns the second key column, which is limited to 3 characters.
        ''' </summary>
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        ''' <summary>
        ''' Returns the Int16 Calcolo column, so values read through it come back as Short.
        ''' </summary>
        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return dcCalcolo
            End Get
        End Property

        ''' <summary>
        ''' Returns the Int16 V10_Utilizzo column.
        ''' </summary>
        Public ReadOnly Property V10_UtilizzoColumn() As DataColumn
            Get
                Return dcV10_Utilizzo
            End Get
        End Property

        ''' <summary>
        ''' Returns the 11-character V10_CodFis column.
        ''' </summary>
        Public ReadOnly Property V10_CodFisColumn() As DataColumn
            Get
                Return dcV10_CodFis
            End Get
        End Property

        ''' <summary>
        ''' Returns the 60-character V10_Denom column.
        ''' </summary>
        Public ReadOnly Property V10_DenomColumn() As DataColumn
            Get
                Return dcV10_Denom
            End Get
        End Property

        ''' <summary>
        ''' Returns the 6-character V12_Codif column.
        ''' </summary>
        Public ReadOnly Property V12_CodifColumn() As DataColumn
            Get
                Return dcV12_Codif
            End Get
        End Property

        ''' <summary>
        ''' Returns the 50-character V12_Descr column, the last property in this region.
        ''' </summary>
        Public ReadOnly Property V12_DescrColumn() As DataColumn
            Get
                Return dcV12_Descr
            End Get
        End Property

#End Region

    End Class

End Class
