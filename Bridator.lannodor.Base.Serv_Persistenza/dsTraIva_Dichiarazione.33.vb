' Builds the in-memory schema of one table in a typed ADO.NET data set. InitClass creates each
' column of _IVA_019DataTable with its CLR type and, for text, a maximum length, appends it to the
' table's column collection and keeps it in a matching dc-prefixed field. It finishes by declaring
' a primary key over three columns. Most amounts are Int64, the Calc and Flag columns are Int16, a
' few values are Decimal, and flags, dates and key parts are fixed-length strings. Order matters
' twice: the order of the Add calls fixes each column's position, and the key constraint can only
' be added once its columns belong to the table.
Partial Public Class dsTraIva_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _IVA_019DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase

        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Every column below is built the same way: a name, a CLR type, Nothing for the expression
        ''' so the value is stored rather than computed from other columns, and MappingType.Element
        ''' so the column is written as a child element when the data set is serialized to XML.
        ''' Columns.Add rejects a name that is already in the collection with a
        ''' DuplicateNameException. Running this method a second time on the same table therefore
        ''' fails at its first Add, so it has to run exactly once per instance, before any row is
        ''' created.
        ''' </summary>
        Private Sub InitClass()
            ' FLAG, like every column here except the last two, allows DBNull and has no default
            ' value. A freshly created row therefore holds DBNull.Value in it, not an empty
            ' string, and readers must test for DBNull before converting.
            dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength is checked when a value is assigned to a row. A longer string raises an
            ' ArgumentException instead of being cut, so with a limit of 1 a value such as "A" is
            ' stored while "AB" is refused. The numeric columns below carry no such limit; their
            ' type alone bounds them.
            dcFLAG.MaxLength = 1
            ' Each Add appends at the end of the collection, so the order of these calls fixes the
            ' relative ordinal positions: DatVar lands right after FLAG, OraVar after DatVar, and
            ' so on. Code that reads rows by index depends on that order, and inserting a new
            ' column anywhere but at the end shifts the ordinal of every column after it.
            Me.Columns.Add(dcFLAG)
            dcDatVar = New System.Data.DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            Me.Columns.Add(dcDatVar)
            ' DatVar (up to 6 characters) and OraVar (up to 4) are plain text, so DataView sorts
            ' and Select filters compare them character by character: "930" sorts after "1000",
            ' while "0930" sorts before it. Only values of equal width, padded with leading zeros,
            ' keep such comparisons in numeric order.
            dcOraVar = New System.Data.DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Me.Columns.Add(dcOraVar)
            ' FlagEdit, like FLAG and ForzaDati, holds at most one character. Nothing in the
            ' schema restricts which character, so any single letter or digit is accepted.
            dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Me.Columns.Add(dcFlagEdit)
            dcChiavePadre = New System.Data.DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 4
            ' The "PK" entry goes into the column's ExtendedProperties bag, which ADO.NET itself
            ' neither reads nor enforces; it is metadata for whatever code inspects it. Only
            ' ChiavePadre and ChiaveCustom carry it, while uniqueness comes from the constraint
            ' added at the end of this method, which also covers Sys_NumArc. Adding a second "PK"
            ' entry to the same column's bag throws an ArgumentException, another reason this
            ' method can run only once.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadre)
            dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' ChiaveCustom takes up to 7 characters against 4 for ChiavePadre. A key part that is
            ' too long is refused by MaxLength at assignment, before the row is added, so an
            ' over-long value never reaches the uniqueness check.
            dcChiaveCustom.MaxLength = 7
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiaveCustom)
            dcForzaDati = New System.Data.DataColumn("ForzaDati", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcForzaDati.MaxLength = 1
            Me.Columns.Add(dcForzaDati)
            ' CalcL is Int16, so it holds -32768 to 32767; assigning 40000 is refused with an
            ' exception rather than wrapped. The Calc-prefixed Int16 columns sit next to the Int64
            ' amounts they are named after, but the schema links them in no way.
            dcCalcL = New System.Data.DataColumn("CalcL", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCalcL)
            ' L1 and the L-columns after it are Int64: whole numbers up to about 9.2 × 10^18 in
            ' either direction. They cannot hold a fractional part, unlike the Decimal columns
            ' defined further down.
            dcL1 = New System.Data.DataColumn("L1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcL1)
            dcL2 = New System.Data.DataColumn("L2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcL2)
            dcL3 = New System.Data.DataColumn("L3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcL3)
            dcL4 = New System.Data.DataColumn("L4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcL4)
            dcL8 = New System.Data.DataColumn("L8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcL8)
            ' L8_DiCuiCred and L8_DaIvaAnnoPrec are separate stored columns, not expressions over
            ' L8. Changing L8 leaves them untouched, and the other way round, so any relation
            ' among them has to be kept by the code that fills the row.
            dcL8_DiCuiCred = New System.Data.DataColumn("L8_DiCuiCred", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcL8_DiCuiCred)
            dcL8_DaIvaAnnoPrec = New System.Data.DataColumn("L8_DaIvaAnnoPrec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcL8_DaIvaAnnoPrec)
            dcL9daVH = New System.Data.DataColumn("L9daVH", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcL9daVH)
            dcL9Altro = New System.Data.DataColumn("L9Altro", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcL9Altro)
            ' L9 is declared after L9daVH and L9Altro but has no expression. With L9daVH set to
            ' 100 and L9Altro to 50, L9 stays at whatever it held before (DBNull in a new row)
            ' until some code writes 150 into it.
            dcL9 = New System.Data.DataColumn("L9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcL9)
            dcCalcL10 = New System.Data.DataColumn("CalcL10", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCalcL10)
            ' L10 follows CalcL10 in ordinal order only; an Int16 value in CalcL10 neither drives
            ' nor locks L10 at this level.
            dcL10 = New System.Data.DataColumn("L10", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcL10)
            dcCalcL11 = New System.Data.DataColumn("CalcL11", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCalcL11)
            ' L11c1 and L11c2 are two independent Int64 columns under one L11 label. The same
            ' c-suffix split recurs later for L12 and L41, each again with no link between the
            ' parts.
            dcL11c1 = New System.Data.DataColumn("L11c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcL11c1)
            dcL11c2 = New System.Data.DataColumn("L11c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcL11c2)
            dcL20 = New System.Data.DataColumn("L20", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcL20)
            dcL21 = New System.Data.DataColumn("L21", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcL21)
            dcL22 = New System.Data.DataColumn("L22", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcL22)
            dcL23 = New System.Data.DataColumn("L23", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcL23)
            dcL24 = New System.Data.DataColumn("L24", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcL24)
            dcL25 = New System.Data.DataColumn("L25", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcL25)
            dcL26 = New System.Data.DataColumn("L26", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcL26)
            dcL27 = New System.Data.DataColumn("L27", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcL27)
            dcL28 = New System.Data.DataColumn("L28", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcL28)
            dcL29 = New System.Data.DataColumn("L29", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcL29)
            dcL30IvaPerDaCont = New System.Data.DataColumn("L30IvaPerDaCont", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcL30IvaPerDaCont)
            ' FlagL30Dovuta is the only Int16 among the L30 columns, so a value above 32767 that
            ' fits the neighbouring L30Dovuta is refused here.
            dcFlagL30Dovuta = New System.Data.DataColumn("FlagL30Dovuta", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcFlagL30Dovuta)
            dcL30Dovuta = New System.Data.DataColumn("L30Dovuta", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcL30Dovuta)
            dcL30Versata = New System.Data.DataColumn("L30Versata", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcL30Versata)
            dcL30RicComunica = New System.Data.DataColumn("L30RicComunica", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcL30RicComunica)
            ' L30 comes after L30IvaPerDaCont, L30Dovuta, L30Versata and L30RicComunica and, like
            ' L9, is stored independently of them. L30IvaPerCartPag, added much later, shares the
            ' name stem but sits at a distant ordinal.
            dcL30 = New System.Data.DataColumn("L30", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcL30)
            dcL31 = New System.Data.DataColumn("L31", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcL31)
            ' TotDeb, TotCre and TotIvaCre are stored values, not aggregates. With the expression
            ' left as Nothing, each must be assigned and does not change when the L-columns
            ' change.
            dcTotDeb = New System.Data.DataColumn("TotDeb", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotDeb)
            dcTotCre = New System.Data.DataColumn("TotCre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotCre)
            dcTotIvaCre = New System.Data.DataColumn("TotIvaCre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotIvaCre)
            dcL32 = New System.Data.DataColumn("L32", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcL32)
            dcL33 = New System.Data.DataColumn("L33", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcL33)
            dcL34 = New System.Data.DataColumn("L34", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcL34)
            dcL35 = New System.Data.DataColumn("L35", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcL35)
            dcL36 = New System.Data.DataColumn("L36", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcL36)
            ' CalcL36 is added after L36, the only break in the run of plain Int64 columns from
            ' L32 to L40. Like the other Calc columns, it does not control the amount beside it.
            dcCalcL36 = New System.Data.DataColumn("CalcL36", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCalcL36)
            dcL37 = New System.Data.DataColumn("L37", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcL37)
            dcL38 = New System.Data.DataColumn("L38", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcL38)
            dcL39 = New System.Data.DataColumn("L39", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcL39)
            dcL40 = New System.Data.DataColumn("L40", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcL40)
            dcL41c1 = New System.Data.DataColumn("L41c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcL41c1)
            dcL41c2 = New System.Data.DataColumn("L41c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcL41c2)
            ' The X-columns start here and follow the same pattern as the L block: Int64 amounts,
            ' Int16 columns and one-character strings, all nullable and without defaults.
            dcX1Iva = New System.Data.DataColumn("X1Iva", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcX1Iva)
            dcX2DiCui = New System.Data.DataColumn("X2DiCui", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcX2DiCui)
            dcX2 = New System.Data.DataColumn("X2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcX2)
            dcCalcX3 = New System.Data.DataColumn("CalcX3", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCalcX3)
            ' X3ImpVers and X3EccVers are two Int64 values after the Int16 CalcX3. A negative
            ' number is accepted in either, since Int64 is signed and nothing here adds a range
            ' check.
            dcX3ImpVers = New System.Data.DataColumn("X3ImpVers", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcX3ImpVers)
            dcX3EccVers = New System.Data.DataColumn("X3EccVers", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcX3EccVers)
            dcX4 = New System.Data.DataColumn("X4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcX4)
            dcX4DiCui = New System.Data.DataColumn("X4DiCui", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcX4DiCui)
            ' X4Causale and X4ContrAmm are nullable Int16, so a row can leave them as DBNull,
            ' which is different from 0. A filter such as X4Causale = 0 does not match rows where
            ' the column is DBNull.
            dcX4Causale = New System.Data.DataColumn("X4Causale", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcX4Causale)
            dcX4ContrAmm = New System.Data.DataColumn("X4ContrAmm", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcX4ContrAmm)
            dcX4ImpostaOpDicui = New System.Data.DataColumn("X4ImpostaOpDicui", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcX4ImpostaOpDicui)
            dcX4ImpArt17ter_daCont = New System.Data.DataColumn("X4ImpArt17ter_daCont", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcX4ImpArt17ter_daCont)
            dcX4EsoneroGara = New System.Data.DataColumn("X4EsoneroGara", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcX4EsoneroGara)
            ' X4AttSoc through X4c take one character each, and MaxLength counts String
            ' characters, not bytes.
            dcX4AttSoc = New System.Data.DataColumn("X4AttSoc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX4AttSoc.MaxLength = 1
            Me.Columns.Add(dcX4AttSoc)
            dcX4Interpello = New System.Data.DataColumn("X4Interpello", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX4Interpello.MaxLength = 1
            Me.Columns.Add(dcX4Interpello)
            dcX4Firma = New System.Data.DataColumn("X4Firma", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX4Firma.MaxLength = 1
            Me.Columns.Add(dcX4Firma)
            dcX4a = New System.Data.DataColumn("X4a", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX4a.MaxLength = 1
            Me.Columns.Add(dcX4a)
            dcX4b = New System.Data.DataColumn("X4b", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX4b.MaxLength = 1
            Me.Columns.Add(dcX4b)
            dcX4c = New System.Data.DataColumn("X4c", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX4c.MaxLength = 1
            Me.Columns.Add(dcX4c)
            dcX5 = New System.Data.DataColumn("X5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcX5)
            dcCreF24 = New System.Data.DataColumn("CreF24", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCreF24)
            dcNoCreIva = New System.Data.DataColumn("NoCreIva", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcNoCreIva.MaxLength = 1
            Me.Columns.Add(dcNoCreIva)
            ' FlagCreVY is Int16 and CreVY Int64. As elsewhere, the flag column does not gate its
            ' amount, so CreVY may hold a value while FlagCreVY is DBNull or zero.
            dcFlagCreVY = New System.Data.DataColumn("FlagCreVY", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcFlagCreVY)
            dcCreVY = New System.Data.DataColumn("CreVY", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCreVY)
            ' X6CodFis accepts at most 11 characters, and nothing here checks bridator content.
            dcX6CodFis = New System.Data.DataColumn("X6CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX6CodFis.MaxLength = 11
            Me.Columns.Add(dcX6CodFis)
            ' X6, X7 and X8 are Int64 amounts with no tie to X6CodFis. A row may carry X6 while
            ' X6CodFis is DBNull, as the schema requires neither.
            dcX6 = New System.Data.DataColumn("X6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcX6)
            dcX7 = New System.Data.DataColumn("X7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcX7)
            dcX8 = New System.Data.DataColumn("X8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcX8)
            ' IndAffEcoAnnoPrec is the first Decimal column. Unlike Int64, it keeps fractional
            ' digits exactly as assigned, so 12.345 is stored as 12.345 with no rounding at this
            ' level.
            dcIndAffEcoAnnoPrec = New System.Data.DataColumn("IndAffEcoAnnoPrec", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcIndAffEcoAnnoPrec)
            ' Versamento and ModVersamento are nullable Int16 columns with no default value, so a
            ' new row has DBNull in both until code sets them.
            dcVersamento = New System.Data.DataColumn("Versamento", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVersamento)
            dcModVersamento = New System.Data.DataColumn("ModVersamento", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcModVersamento)
            dcDataVerDatInt = New System.Data.DataColumn("DataVerDatInt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDataVerDatInt.MaxLength = 6
            Me.Columns.Add(dcDataVerDatInt)
            ' DataVerDatInt allows 6 characters and DataPresDichInt 8, so the same 8-character
            ' string is accepted by the second and refused by the first. The same split between 6
            ' and 8 repeats for DataVerDat and DatPresenta, and later for DataVer against
            ' DatPresenta_Int, DatCessazione and DatAccoglimentoDich.
            dcDataPresDichInt = New System.Data.DataColumn("DataPresDichInt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDataPresDichInt.MaxLength = 8
            Me.Columns.Add(dcDataPresDichInt)
            dcDataVerDat = New System.Data.DataColumn("DataVerDat", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDataVerDat.MaxLength = 6
            Me.Columns.Add(dcDataVerDat)
            dcDatPresenta = New System.Data.DataColumn("DatPresenta", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatPresenta.MaxLength = 8
            Me.Columns.Add(dcDatPresenta)
            ' F31_Studi_Int begins a run of Int64 columns whose names end in _Int. They are
            ' columns of their own, and nothing in this schema copies values into them.
            dcF31_Studi_Int = New System.Data.DataColumn("F31_Studi_Int", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF31_Studi_Int)
            dcF32_Studi_Int = New System.Data.DataColumn("F32_Studi_Int", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF32_Studi_Int)
            dcF33_Studi_Int = New System.Data.DataColumn("F33_Studi_Int", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF33_Studi_Int)
            dcF35A_Studi_Int = New System.Data.DataColumn("F35A_Studi_Int", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF35A_Studi_Int)
            dcF35B_Studi_Int = New System.Data.DataColumn("F35B_Studi_Int", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF35B_Studi_Int)
            dcE24c1_Int = New System.Data.DataColumn("E24c1_Int", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcE24c1_Int)
            dcE26_Int = New System.Data.DataColumn("E26_Int", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcE26_Int)
            dcE30_Int = New System.Data.DataColumn("E30_Int", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcE30_Int)
            dcE31_Int = New System.Data.DataColumn("E31_Int", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcE31_Int)
            dcE34_Int = New System.Data.DataColumn("E34_Int", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcE34_Int)
            dcE35_Int = New System.Data.DataColumn("E35_Int", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcE35_Int)
            dcE38_Int = New System.Data.DataColumn("E38_Int", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcE38_Int)
            dcE38_1_Int = New System.Data.DataColumn("E38_1_Int", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcE38_1_Int)
            dcE40_Int = New System.Data.DataColumn("E40_Int", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcE40_Int)
            dcF25_Int = New System.Data.DataColumn("F25_Int", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF25_Int)
            dcF27c1_Int = New System.Data.DataColumn("F27c1_Int", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF27c1_Int)
            dcF55_Int = New System.Data.DataColumn("F55_Int", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF55_Int)
            dcF_TotImp_Int = New System.Data.DataColumn("F_TotImp_Int", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF_TotImp_Int)
            ' L1_Int to L4_Int match L1 to L4 in name only. Writing L1 does not touch L1_Int, so
            ' the two sets can differ in the same row; for example, L1 can be 500 while L1_Int
            ' stays DBNull.
            dcL1_Int = New System.Data.DataColumn("L1_Int", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcL1_Int)
            dcL2_Int = New System.Data.DataColumn("L2_Int", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcL2_Int)
            dcL3_Int = New System.Data.DataColumn("L3_Int", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcL3_Int)
            dcL4_Int = New System.Data.DataColumn("L4_Int", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcL4_Int)
            ' L3DebDaInt and L4CreDaInt are further independent Int64 columns; their names echo L3
            ' and L4, but no expression ties them together.
            dcL3DebDaInt = New System.Data.DataColumn("L3DebDaInt", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcL3DebDaInt)
            dcL4CreDaInt = New System.Data.DataColumn("L4CreDaInt", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcL4CreDaInt)
            dcG1_10_Int = New System.Data.DataColumn("G1_10_Int", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcG1_10_Int)
            ' DicOrig is a single character. X1Iva_Orig and X2_Orig, which follow it, are stored
            ' separately from X1Iva and X2, so each pair is equal only when code copies one into
            ' the other.
            dcDicOrig = New System.Data.DataColumn("DicOrig", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDicOrig.MaxLength = 1
            Me.Columns.Add(dcDicOrig)
            dcX1Iva_Orig = New System.Data.DataColumn("X1Iva_Orig", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcX1Iva_Orig)
            dcX2_Orig = New System.Data.DataColumn("X2_Orig", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcX2_Orig)
            ' Calc_SezInt is another nullable Int16. X1Iva_Int, added after it, is independent of
            ' both X1Iva and X1Iva_Orig, which gives three unrelated columns with the X1Iva stem.
            dcCalc_SezInt = New System.Data.DataColumn("Calc_SezInt", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCalc_SezInt)
            dcX1Iva_Int = New System.Data.DataColumn("X1Iva_Int", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcX1Iva_Int)
            dcDatPresenta_Int = New System.Data.DataColumn("DatPresenta_Int", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatPresenta_Int.MaxLength = 8
            Me.Columns.Add(dcDatPresenta_Int)
            dcDataVer = New System.Data.DataColumn("DataVer", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDataVer.MaxLength = 6
            Me.Columns.Add(dcDataVer)
            dcNumVer = New System.Data.DataColumn("NumVer", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' NumVer holds up to two characters: "9" and "09" both fit and are different strings,
            ' while "100" is refused by MaxLength.
            dcNumVer.MaxLength = 2
            Me.Columns.Add(dcNumVer)
            ' Riporto1, Riporto2 and Riporto3 are Int16 columns, each placed before a run of Int64
            ' amounts; the placement affects ordinals only.
            dcRiporto1 = New System.Data.DataColumn("Riporto1", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRiporto1)
            ' Amounts come in pairs such as TotAcq and TotAcqImp, or AcqBeniAmm and AcqBeniAmmImp.
            ' Each member is its own Int64 column, and the schema keeps no total, difference or
            ' ratio between them.
            dcTotAcq = New System.Data.DataColumn("TotAcq", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotAcq)
            dcTotAcqImp = New System.Data.DataColumn("TotAcqImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotAcqImp)
            dcFlagAcqBeniAmm = New System.Data.DataColumn("FlagAcqBeniAmm", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcFlagAcqBeniAmm)
            dcAcqBeniAmm = New System.Data.DataColumn("AcqBeniAmm", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAcqBeniAmm)
            dcAcqBeniAmmImp = New System.Data.DataColumn("AcqBeniAmmImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAcqBeniAmmImp)
            dcTotAcqNetti = New System.Data.DataColumn("TotAcqNetti", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotAcqNetti)
            dcTotAcqNettiImp = New System.Data.DataColumn("TotAcqNettiImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotAcqNettiImp)
            dcTotOpAttive = New System.Data.DataColumn("TotOpAttive", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotOpAttive)
            dcTotOpAttiveImp = New System.Data.DataColumn("TotOpAttiveImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotOpAttiveImp)
            dcCesBeniAmm = New System.Data.DataColumn("CesBeniAmm", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCesBeniAmm)
            dcCesBeniAmmImp = New System.Data.DataColumn("CesBeniAmmImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCesBeniAmmImp)
            dcOpEffNormaArt17 = New System.Data.DataColumn("OpEffNormaArt17", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcOpEffNormaArt17)
            dcTotOpAttNette = New System.Data.DataColumn("TotOpAttNette", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotOpAttNette)
            dcTotOpAttNetteImp = New System.Data.DataColumn("TotOpAttNetteImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotOpAttNetteImp)
            ' AliMediaAcq, AliMediaOpEff and AliMediaMagg are Decimal, so a fractional value such
            ' as 0.1234 (1234 / 10000) is stored exactly, which an Int64 column could not do.
            dcAliMediaAcq = New System.Data.DataColumn("AliMediaAcq", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAliMediaAcq)
            dcAliMediaOpEff = New System.Data.DataColumn("AliMediaOpEff", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAliMediaOpEff)
            dcAliMediaMagg = New System.Data.DataColumn("AliMediaMagg", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAliMediaMagg)
            dcRiporto2 = New System.Data.DataColumn("Riporto2", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRiporto2)
            dcAmmOpNoImpon = New System.Data.DataColumn("AmmOpNoImpon", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAmmOpNoImpon)
            dcAmmOpEff = New System.Data.DataColumn("AmmOpEff", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAmmOpEff)
            ' Percentuale is Decimal as well. The schema fixes no scale or range, so both 20 and
            ' 0.2 are accepted, and nothing here says which form is meant.
            dcPercentuale = New System.Data.DataColumn("Percentuale", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPercentuale)
            dcImpBeniAmmAnnua = New System.Data.DataColumn("ImpBeniAmmAnnua", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpBeniAmmAnnua)
            dcImpBeniAmmPrec = New System.Data.DataColumn("ImpBeniAmmPrec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpBeniAmmPrec)
            dcImpBeniStudi = New System.Data.DataColumn("ImpBeniStudi", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpBeniStudi)
            dcOpNoSoggEstero = New System.Data.DataColumn("OpNoSoggEstero", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcOpNoSoggEstero)
            dcRiporto3 = New System.Data.DataColumn("Riporto3", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRiporto3)
            dcIvaOpNoImp = New System.Data.DataColumn("IvaOpNoImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcIvaOpNoImp)
            dcIvaOpNoImpPrec = New System.Data.DataColumn("IvaOpNoImpPrec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcIvaOpNoImpPrec)
            ' R3, R4 and EccDetrAnnua are Int64, like the three R5 columns after them. R5_c1 to
            ' R5_c3 follow the same c-suffix split as L11 and L12: three independent values.
            dcR3 = New System.Data.DataColumn("R3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcR3)
            dcR4 = New System.Data.DataColumn("R4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcR4)
            dcEccDetrAnnua = New System.Data.DataColumn("EccDetrAnnua", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcEccDetrAnnua)
            dcR5_c1 = New System.Data.DataColumn("R5_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcR5_c1)
            dcR5_c2 = New System.Data.DataColumn("R5_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcR5_c2)
            dcR5_c3 = New System.Data.DataColumn("R5_c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcR5_c3)
            ' NoCreIvaContF24 is one character, like NoCreIva further up. The two are separate
            ' columns, and the schema does not keep them consistent with each other.
            dcNoCreIvaContF24 = New System.Data.DataColumn("NoCreIvaContF24", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcNoCreIvaContF24.MaxLength = 1
            Me.Columns.Add(dcNoCreIvaContF24)
            ' CalcL12, with L12c1 and L12c2, mirrors the CalcL11 group but is added at this later
            ' position. Code that walks the columns by index therefore meets L12 long after L11.
            dcCalcL12 = New System.Data.DataColumn("CalcL12", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCalcL12)
            dcL12c1 = New System.Data.DataColumn("L12c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcL12c1)
            dcL12c2 = New System.Data.DataColumn("L12c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcL12c2)
            ' L8_DaSocIvaGruppo joins the L8 group by name, yet it is appended here rather than
            ' next to L8_DiCuiCred, which places it at a late ordinal.
            dcL8_DaSocIvaGruppo = New System.Data.DataColumn("L8_DaSocIvaGruppo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcL8_DaSocIvaGruppo)
            dcL30IvaPerCartPag = New System.Data.DataColumn("L30IvaPerCartPag", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcL30IvaPerCartPag)
            ' VariazioneVers is Int16. DatCessazione, after it, takes up to 8 characters, and
            ' ContrPeriodiDiv and IvaGruppo take one character each.
            dcVariazioneVers = New System.Data.DataColumn("VariazioneVers", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVariazioneVers)
            dcDatCessazione = New System.Data.DataColumn("DatCessazione", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatCessazione.MaxLength = 8
            Me.Columns.Add(dcDatCessazione)
            dcContrPeriodiDiv = New System.Data.DataColumn("ContrPeriodiDiv", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcContrPeriodiDiv.MaxLength = 1
            Me.Columns.Add(dcContrPeriodiDiv)
            dcIvaGruppo = New System.Data.DataColumn("IvaGruppo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcIvaGruppo.MaxLength = 1
            Me.Columns.Add(dcIvaGruppo)
            ' From CreditoDicembre on, several amounts are Decimal rather than Int64, with
            ' IvaDebito and LiqPeriodiche as the Int64 exceptions. Code that moves values between
            ' the two kinds of column has to deal with any fraction itself.
            dcCreditoDicembre = New System.Data.DataColumn("CreditoDicembre", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCreditoDicembre)
            dcDebitoOttobre = New System.Data.DataColumn("DebitoOttobre", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcDebitoOttobre)
            dcDebitoNovembre = New System.Data.DataColumn("DebitoNovembre", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcDebitoNovembre)
            dcDebitoDicembre = New System.Data.DataColumn("DebitoDicembre", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcDebitoDicembre)
            dcTotaleMensili = New System.Data.DataColumn("TotaleMensili", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotaleMensili)
            dcIvaDebito = New System.Data.DataColumn("IvaDebito", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcIvaDebito)
            dcAccontoIvaDovuto = New System.Data.DataColumn("AccontoIvaDovuto", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAccontoIvaDovuto)
            dcLiqPeriodiche = New System.Data.DataColumn("LiqPeriodiche", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLiqPeriodiche)
            ' ImpAcconto_Flag is Int16 and ImpAcconto is Decimal. As with the other flag columns,
            ' the schema lets ImpAcconto hold a value whatever the flag says.
            dcImpAcconto_Flag = New System.Data.DataColumn("ImpAcconto_Flag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpAcconto_Flag)
            dcImpAcconto = New System.Data.DataColumn("ImpAcconto", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpAcconto)
            dcSpecialiCreditiRes = New System.Data.DataColumn("SpecialiCreditiRes", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpecialiCreditiRes)
            ' TotaleAcconto and TotaleAccontoDaVers are stored Decimal values, not expressions
            ' over ImpAcconto and the SpecialiCrediti columns. For example, setting ImpAcconto to
            ' 100 and SpecialiCreditiUti to 30 leaves TotaleAccontoDaVers unchanged until code
            ' writes it.
            dcTotaleAcconto = New System.Data.DataColumn("TotaleAcconto", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotaleAcconto)
            dcSpecialiCreditiUti = New System.Data.DataColumn("SpecialiCreditiUti", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSpecialiCreditiUti)
            dcTotaleAccontoDaVers = New System.Data.DataColumn("TotaleAccontoDaVers", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotaleAccontoDaVers)
            ' X4ImpostaDiCui_Flag sits here, far from X4ImpostaOpDicui in ordinal order.
            ' MediaIndiciISA, after it, is Decimal and FlagCesBeniAmm is Int16; neither is tied to
            ' CesBeniAmm.
            dcX4ImpostaDiCui_Flag = New System.Data.DataColumn("X4ImpostaDiCui_Flag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcX4ImpostaDiCui_Flag)
            dcMediaIndiciISA = New System.Data.DataColumn("MediaIndiciISA", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcMediaIndiciISA)
            dcFlagCesBeniAmm = New System.Data.DataColumn("FlagCesBeniAmm", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcFlagCesBeniAmm)
            dcDatAccoglimentoDich = New System.Data.DataColumn("DatAccoglimentoDich", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatAccoglimentoDich.MaxLength = 8
            Me.Columns.Add(dcDatAccoglimentoDich)
            ' DataVerDatInt_Flag and DataVerDat_Flag are Int16 columns paired by name with the
            ' 6-character text columns DataVerDatInt and DataVerDat. The schema does not check
            ' that a date is present when a flag is set, nor the reverse.
            dcDataVerDatInt_Flag = New System.Data.DataColumn("DataVerDatInt_Flag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcDataVerDatInt_Flag)
            dcDataVerDat_Flag = New System.Data.DataColumn("DataVerDat_Flag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcDataVerDat_Flag)
            ' F24_Studi_Int to F27_Studi_Int extend the _Int group started by F31_Studi_Int, but
            ' at the end of the column list. F25_Studi is split into c1, c2 and c3 as three
            ' independent Int64 columns.
            dcF24_Studi_Int = New System.Data.DataColumn("F24_Studi_Int", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF24_Studi_Int)
            dcF25_Studi_c1_Int = New System.Data.DataColumn("F25_Studi_c1_Int", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF25_Studi_c1_Int)
            dcF25_Studi_c2_Int = New System.Data.DataColumn("F25_Studi_c2_Int", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF25_Studi_c2_Int)
            dcF25_Studi_c3_Int = New System.Data.DataColumn("F25_Studi_c3_Int", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF25_Studi_c3_Int)
            dcF26_Studi_Int = New System.Data.DataColumn("F26_Studi_Int", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF26_Studi_Int)
            dcF27_Studi_Int = New System.Data.DataColumn("F27_Studi_Int", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcF27_Studi_Int)
            ' Sys_NumArc is the third key part. As a string of up to 3 characters it compares as
            ' text, so "1" and "001" are different values. Two rows that are equal in ChiavePadre
            ' and ChiaveCustom but hold "1" and "001" both pass the key check.
            dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(dcSys_NumArc)
            ' Sys_Identity gets its value from the table: with seed 1 and step 1, rows added
            ' without a value receive 1, 2, 3 and so on, counted per DataTable instance.
            ' AllowDBNull False makes a value required. The column is not part of the key
            ' constraint, so an explicitly assigned value that repeats another row's Sys_Identity
            ' is not rejected by any constraint defined here.
            dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)
            ' Sys_NumDic also refuses DBNull but, unlike Sys_Identity, has neither AutoIncrement
            ' nor a default value, so code must assign it before Rows.Add. A row added while it is
            ' still DBNull throws a NoNullAllowedException.
            dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(dcSys_NumDic)

            ' The three columns become the table's primary key, and the constraint has to be added
            ' here, after all three are already in Me.Columns, because a constraint naming a
            ' column of no table or of another table throws. While constraints are enforced,
            ' adding or editing a row so that ChiavePadre, ChiaveCustom and Sys_NumArc all equal
            ' another row's throws a ConstraintException. For example, two rows with the same
            ' parent and custom keys can coexist only if their Sys_NumArc values differ, such as
            ' "001" and "002". The True argument marks this constraint as the primary key, and a
            ' table that already has a primary key rejects a second one, so this must stay the
            ' only such constraint. Rows.Find expects bridator values in this same order: parent key,
            ' custom key, archive number. Setting EnforceConstraints to False on the data set
            ' postpones the check, and existing duplicates throw when it is set back to True.
            Me.Constraints.Add(New System.Data.UniqueConstraint("UqcIVA_019", New System.Data.DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcSys_NumArc}, True))
        End Sub

    End Class

End Class
