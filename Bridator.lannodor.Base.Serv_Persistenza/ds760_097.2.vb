' Builds the schema of one DataTable nested inside a typed DataSet, all within InitClass.
' InitClass creates each column with its name and CLR type and caps string columns with MaxLength.
' It marks six key columns with a "PK" extended property and gives one Int32 column auto-increment
' numbering. Amounts are stored in Int64, Decimal or Int16 columns, and years, dates and flags in
' short strings, with no expression linking any column to another. Only after every column is in
' the Columns collection does the method add a primary-key UniqueConstraint over five columns,
' because a constraint can only name columns that already belong to the table.
Partial Public Class ds760_097
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    Partial Public Class _760_097DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable


#Region " Code di inizializzazione tabella e colonne "
        '''<summary>
        ''' InitClass.
        ''' </summary>
        Private Sub InitClass()
            ' This method must run once per table instance. Running it again throws
            ' DuplicateNameException at the first Columns.Add, because a column named "FLAG"
            ' already exists. Each column's Ordinal is bridator position in this sequence, so inserting
            ' a new column anywhere but at the end shifts the ordinal of every column after it.
            ' Every column passes Nothing as bridator expression, so all values are stored, none are
            ' computed, and all start as DBNull until set. MappingType.Element writes each column
            ' as a child element when the DataSet is serialized to XML.
            dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength counts characters and applies only to String columns, which is why the
            ' numeric columns below never set it. Assigning "AB" here makes the row setter throw
            ' ArgumentException for exceeding the limit of 1. "A", the empty string and DBNull are
            ' all accepted, and the empty string and DBNull stay distinct values, so code reading
            ' this column must handle both.
            dcFLAG.MaxLength = 1
            Me.Columns.Add(dcFLAG)
            ' DatVar and OraVar are plain strings limited to 6 and 4 characters, and the table
            ' checks only the length, never the content. A 6-character DatVar value is stored as
            ' given and a 7-character one is rejected when assigned. Any letters or separators
            ' within the limit pass unchanged, so format rules belong to whatever code fills these
            ' columns.
            dcDatVar = New System.Data.DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            Me.Columns.Add(dcDatVar)
            dcOraVar = New System.Data.DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Me.Columns.Add(dcOraVar)
            ' FlagEdit follows the same one-character rule as FLAG. The two are separate columns
            ' with no link between them, so setting one leaves the other at its current value,
            ' which is DBNull on a new row.
            dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Me.Columns.Add(dcFlagEdit)
            ' The "PK" entry added below is only an item in the column's ExtendedProperties
            ' hashtable, and the DataTable itself does not act on it. Adding the key "PK" a second
            ' time to the same column throws ArgumentException. What actually blocks duplicate
            ' keys is the UniqueConstraint added at the end of InitClass, which includes this
            ' 4-character column.
            dcChiavePadreDic = New System.Data.DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadreDic)
            ' ChiavePadreCustom and ChiaveCustom are both capped at 3 characters and both carry
            ' the "PK" mark. Each is a member of the final unique constraint, so a row with DBNull
            ' in either is refused while constraints are enforced.
            dcChiavePadreCustom = New System.Data.DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadreCustom)
            dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiaveCustom)
            ' ChiaveMov, limited to 4 characters, is the last "PK"-marked column that also belongs
            ' to the unique constraint. As the fourth column listed there, it takes the fourth
            ' slot of the key array that Rows.Find expects.
            dcChiaveMov = New System.Data.DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiaveMov)
            ' Tipo and KeyDescr below carry the same "PK" extended property, yet neither is listed
            ' in the UniqueConstraint at the end of this method. Two rows that agree on
            ' ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov and Sys_NumArc therefore
            ' collide even when their Tipo values differ. Uniqueness does not depend on these two
            ' columns.
            dcTipo = New System.Data.DataColumn("Tipo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTipo.MaxLength = 2
            dcTipo.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcTipo)
            ' KeyDescr and, further on, U1Des allow up to 60 characters each. A 61-character
            ' string raises ArgumentException at assignment rather than being trimmed, so callers
            ' that take text from longer sources must shorten it first.
            dcKeyDescr = New System.Data.DataColumn("KeyDescr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcKeyDescr.MaxLength = 60
            dcKeyDescr.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcKeyDescr)
            ' Int16 columns hold whole numbers from -32768 to 32767. Assigning 40000 fails to
            ' convert, so the setter throws ArgumentException and the previous value stays in
            ' place. Calcolo has no MaxLength because that limit has no meaning for a numeric
            ' type.
            dcCalcolo = New System.Data.DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCalcolo)
            dcU1Des = New System.Data.DataColumn("U1Des", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcU1Des.MaxLength = 60
            Me.Columns.Add(dcU1Des)
            ' Int64 columns such as U2 and U3 store whole numbers only. A Decimal or Double
            ' assigned here is converted to Int64, so any fractional part is lost, while the
            ' Decimal columns further on, such as S10_1_Int, keep it. Code copying values between
            ' the two kinds must expect that difference.
            dcU2 = New System.Data.DataColumn("U2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcU2)
            dcU3 = New System.Data.DataColumn("U3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcU3)
            ' U5DiCui through U5DiCuiE2 are six independent Int64 columns placed before U5 itself.
            ' No expression ties them to U5, so changing any of them leaves U5 as stored. Keeping
            ' a total consistent with its parts is left to the code that writes them.
            dcU5DiCui = New System.Data.DataColumn("U5DiCui", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcU5DiCui)
            dcU5DiCui2 = New System.Data.DataColumn("U5DiCui2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcU5DiCui2)
            dcU5DiCuiB2 = New System.Data.DataColumn("U5DiCuiB2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcU5DiCuiB2)
            dcU5DiCuiC2 = New System.Data.DataColumn("U5DiCuiC2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcU5DiCuiC2)
            dcU5DiCuiD2 = New System.Data.DataColumn("U5DiCuiD2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcU5DiCuiD2)
            dcU5DiCuiE2 = New System.Data.DataColumn("U5DiCuiE2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcU5DiCuiE2)
            ' U5 and U6 are added after the U5DiCui group, so their ordinals follow those six
            ' columns. Code that indexes columns by number must use this order, not the numbering
            ' in the names.
            dcU5 = New System.Data.DataColumn("U5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcU5)
            dcU6 = New System.Data.DataColumn("U6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcU6)
            ' U7Rit through U7Irap are seven stored Int64 columns. There is no plain U7 column in
            ' this table, only these seven and U7Prec further on, so any combined U7 figure has to
            ' be computed by the caller.
            dcU7Rit = New System.Data.DataColumn("U7Rit", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcU7Rit)
            dcU7IvaPerAcc = New System.Data.DataColumn("U7IvaPerAcc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcU7IvaPerAcc)
            dcU7IvaSal = New System.Data.DataColumn("U7IvaSal", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcU7IvaSal)
            dcU7IresAcc = New System.Data.DataColumn("U7IresAcc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcU7IresAcc)
            dcU7IresSal = New System.Data.DataColumn("U7IresSal", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcU7IresSal)
            dcU7ImpSost = New System.Data.DataColumn("U7ImpSost", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcU7ImpSost)
            dcU7Irap = New System.Data.DataColumn("U7Irap", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcU7Irap)
            dcU8 = New System.Data.DataColumn("U8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcU8)
            ' U9_1260Rip and U9Rip are added here, while U9_1260 and U9 come much later, after the
            ' RataH4 block. Although the names pair up, their ordinals are far apart, so
            ' positional access must not assume they are neighbours.
            dcU9_1260Rip = New System.Data.DataColumn("U9_1260Rip", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcU9_1260Rip)
            dcU9Rip = New System.Data.DataColumn("U9Rip", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcU9Rip)
            ' The three CreTrasf columns are separate Int64 amounts. A new row starts them as
            ' DBNull, not zero, so arithmetic over them must first test for DBNull, or converting
            ' the cell value to Long fails with InvalidCastException.
            dcCreTrasfTN = New System.Data.DataColumn("CreTrasfTN", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCreTrasfTN)
            dcCreTrasfGNGC = New System.Data.DataColumn("CreTrasfGNGC", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCreTrasfGNGC)
            dcCreTrasfPN = New System.Data.DataColumn("CreTrasfPN", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCreTrasfPN)
            dcU10 = New System.Data.DataColumn("U10", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcU10)
            dcU11 = New System.Data.DataColumn("U11", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcU11)
            dcU12 = New System.Data.DataColumn("U12", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcU12)
            dcU12daF24 = New System.Data.DataColumn("U12daF24", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcU12daF24)
            ' U17DiCuic1 to U17DiCuic11 are eleven consecutive columns, so their ordinals run in
            ' the same order as their suffixes. A twelfth added here instead of at the end would
            ' shift every later ordinal, including those of the key and identity columns.
            dcU17DiCuic1 = New System.Data.DataColumn("U17DiCuic1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcU17DiCuic1)
            dcU17DiCuic2 = New System.Data.DataColumn("U17DiCuic2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcU17DiCuic2)
            dcU17DiCuic3 = New System.Data.DataColumn("U17DiCuic3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcU17DiCuic3)
            dcU17DiCuic4 = New System.Data.DataColumn("U17DiCuic4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcU17DiCuic4)
            dcU17DiCuic5 = New System.Data.DataColumn("U17DiCuic5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcU17DiCuic5)
            dcU17DiCuic6 = New System.Data.DataColumn("U17DiCuic6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcU17DiCuic6)
            dcU17DiCuic7 = New System.Data.DataColumn("U17DiCuic7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcU17DiCuic7)
            dcU17DiCuic8 = New System.Data.DataColumn("U17DiCuic8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcU17DiCuic8)
            dcU17DiCuic9 = New System.Data.DataColumn("U17DiCuic9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcU17DiCuic9)
            dcU17DiCuic10 = New System.Data.DataColumn("U17DiCuic10", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcU17DiCuic10)
            dcU17DiCuic11 = New System.Data.DataColumn("U17DiCuic11", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcU17DiCuic11)
            ' S10_1_Int and S10_1_CrRivInt are Decimal, so a value such as 12.50 keeps its
            ' fraction, whereas the next column, S10_1_ResF24, is Int64. An expression that mixes
            ' the two in Visual Basic widens the Long to Decimal, so the result is a Decimal.
            dcS10_1_Int = New System.Data.DataColumn("S10_1_Int", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS10_1_Int)
            dcS10_1_CrRivInt = New System.Data.DataColumn("S10_1_CrRivInt", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS10_1_CrRivInt)
            dcS10_1_ResF24 = New System.Data.DataColumn("S10_1_ResF24", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS10_1_ResF24)
            dcS11DiCuiIres = New System.Data.DataColumn("S11DiCuiIres", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS11DiCuiIres)
            ' Only TrasfF24_1 to TrasfF24_3 are added here. TrasfF24_4 through TrasfF24_11 are
            ' scattered through the rest of the method: _4 comes right after AnnoSosCos, for
            ' example, and _11 after U12VarCredSezIV. The numeric suffixes therefore do not follow
            ' column ordinals, and any loop over them must go by name.
            dcTrasfF24_1 = New System.Data.DataColumn("TrasfF24_1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTrasfF24_1)
            dcTrasfF24_2 = New System.Data.DataColumn("TrasfF24_2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTrasfF24_2)
            dcTrasfF24_3 = New System.Data.DataColumn("TrasfF24_3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTrasfF24_3)
            dcDiCuiRegIst = New System.Data.DataColumn("DiCuiRegIst", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcDiCuiRegIst)
            dcDiCui2007Aut = New System.Data.DataColumn("DiCui2007Aut", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcDiCui2007Aut)
            dcDiCui2007Ist = New System.Data.DataColumn("DiCui2007Ist", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcDiCui2007Ist)
            ' The three ContrCO2 columns are independent stored Int64 values with no default, so
            ' each starts as DBNull on a new row. No value in this table is derived from them.
            dcContrCO2_50 = New System.Data.DataColumn("ContrCO2_50", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcContrCO2_50)
            dcContrCO2_95 = New System.Data.DataColumn("ContrCO2_95", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcContrCO2_95)
            dcContrCO2_120 = New System.Data.DataColumn("ContrCO2_120", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcContrCO2_120)
            ' CreA9I to CreA9III and CreA3I to CreA3III are Decimal and keep fractions, while the
            ' matching CalCreA9I to CalCreA3III columns further down are Int16. Nothing links a
            ' Cre column to its CalCre column, so each must be written separately.
            dcCreA9I = New System.Data.DataColumn("CreA9I", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCreA9I)
            dcCreA9II = New System.Data.DataColumn("CreA9II", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCreA9II)
            dcCreA9III = New System.Data.DataColumn("CreA9III", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCreA9III)
            dcCreA3I = New System.Data.DataColumn("CreA3I", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCreA3I)
            dcCreA3II = New System.Data.DataColumn("CreA3II", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCreA3II)
            dcCreA3III = New System.Data.DataColumn("CreA3III", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCreA3III)
            ' Year-like columns such as AnnoPersAltQua are strings capped at 4 characters, so
            ' sorting or comparing them is textual. For example, "999" sorts after "2020" because
            ' "9" is greater than "2". Values shorter than four characters must be padded by the
            ' caller if numeric order matters, and a five-character value is rejected.
            dcAnnoPersAltQua = New System.Data.DataColumn("AnnoPersAltQua", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnoPersAltQua.MaxLength = 4
            Me.Columns.Add(dcAnnoPersAltQua)
            dcAnnoSosCos = New System.Data.DataColumn("AnnoSosCos", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnoSosCos.MaxLength = 4
            Me.Columns.Add(dcAnnoSosCos)
            dcTrasfF24_4 = New System.Data.DataColumn("TrasfF24_4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTrasfF24_4)
            dcAnnoPresIst = New System.Data.DataColumn("AnnoPresIst", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnoPresIst.MaxLength = 4
            Me.Columns.Add(dcAnnoPresIst)
            ' CreB4I to CreB4III follow the same Decimal pattern as the CreA groups. Unlike those
            ' groups, they have no matching Int16 Cal columns in this table.
            dcCreB4I = New System.Data.DataColumn("CreB4I", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCreB4I)
            dcCreB4II = New System.Data.DataColumn("CreB4II", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCreB4II)
            dcCreB4III = New System.Data.DataColumn("CreB4III", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCreB4III)
            ' AnnoInv is another 4-character string. Because it is added between CreB4III and the
            ' CalCre columns, its ordinal falls inside that run.
            dcAnnoInv = New System.Data.DataColumn("AnnoInv", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnoInv.MaxLength = 4
            Me.Columns.Add(dcAnnoInv)
            ' The six CalCre columns are Int16, with range -32768 to 32767, and assigning a value
            ' outside that range throws ArgumentException on the setter. They are not recomputed
            ' when the Decimal CreA9 or CreA3 columns change.
            dcCalCreA9I = New System.Data.DataColumn("CalCreA9I", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCalCreA9I)
            dcCalCreA9II = New System.Data.DataColumn("CalCreA9II", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCalCreA9II)
            dcCalCreA9III = New System.Data.DataColumn("CalCreA9III", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCalCreA9III)
            dcCalCreA3I = New System.Data.DataColumn("CalCreA3I", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCalCreA3I)
            dcCalCreA3II = New System.Data.DataColumn("CalCreA3II", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCalCreA3II)
            dcCalCreA3III = New System.Data.DataColumn("CalCreA3III", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCalCreA3III)
            dcAnnoCompC2 = New System.Data.DataColumn("AnnoCompC2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnoCompC2.MaxLength = 4
            Me.Columns.Add(dcAnnoCompC2)
            ' U6Prec through U11Prec are five stored Int64 columns with no expression, kept
            ' separate from U6, U8, U9 and U11. There is no U10Prec, so code that loops over these
            ' by suffix must skip that name.
            dcU6Prec = New System.Data.DataColumn("U6Prec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcU6Prec)
            dcU7Prec = New System.Data.DataColumn("U7Prec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcU7Prec)
            dcU8Prec = New System.Data.DataColumn("U8Prec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcU8Prec)
            dcU9Prec = New System.Data.DataColumn("U9Prec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcU9Prec)
            dcU11Prec = New System.Data.DataColumn("U11Prec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcU11Prec)
            ' TotCreCorrA3 is an Int64 total that is not computed from CreA3I to CreA3III. Those
            ' columns are Decimal, so any fractional parts in them are lost when converted for
            ' storage here.
            dcTotCreCorrA3 = New System.Data.DataColumn("TotCreCorrA3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotCreCorrA3)
            dcTotCrePrec = New System.Data.DataColumn("TotCrePrec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotCrePrec)
            dcTrasfF24_5 = New System.Data.DataColumn("TrasfF24_5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTrasfF24_5)
            ' IRataC to IIIRataC are Decimal, unlike most Rata columns in this table, which are
            ' Int64. AnnoC after them is a 4-character string.
            dcIRataC = New System.Data.DataColumn("IRataC", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcIRataC)
            dcIIRataC = New System.Data.DataColumn("IIRataC", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcIIRataC)
            dcIIIRataC = New System.Data.DataColumn("IIIRataC", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcIIIRataC)
            dcAnnoC = New System.Data.DataColumn("AnnoC", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnoC.MaxLength = 4
            Me.Columns.Add(dcAnnoC)
            dcTrasfF24_6 = New System.Data.DataColumn("TrasfF24_6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTrasfF24_6)
            ' D150Euro is a plain Int64 amount. Like every column here except the auto-increment
            ' Sys_Identity, it starts as DBNull in each new row.
            dcD150Euro = New System.Data.DataColumn("D150Euro", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD150Euro)
            dcAnnoCosD1 = New System.Data.DataColumn("AnnoCosD1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnoCosD1.MaxLength = 4
            Me.Columns.Add(dcAnnoCosD1)
            dcAnnoSpeC8 = New System.Data.DataColumn("AnnoSpeC8", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnoSpeC8.MaxLength = 4
            Me.Columns.Add(dcAnnoSpeC8)
            ' RettCredito holds at most one character. No default is set, so a new row holds
            ' DBNull here until code assigns "" or a letter.
            dcRettCredito = New System.Data.DataColumn("RettCredito", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRettCredito.MaxLength = 1
            Me.Columns.Add(dcRettCredito)
            dcAnnoSosSpe = New System.Data.DataColumn("AnnoSosSpe", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnoSosSpe.MaxLength = 4
            Me.Columns.Add(dcAnnoSosSpe)
            dcTrasfF24_7 = New System.Data.DataColumn("TrasfF24_7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTrasfF24_7)
            dcAnnoInv62 = New System.Data.DataColumn("AnnoInv62", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnoInv62.MaxLength = 4
            Me.Columns.Add(dcAnnoInv62)
            dcAnnoRicCreImpE9 = New System.Data.DataColumn("AnnoRicCreImpE9", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnoRicCreImpE9.MaxLength = 4
            Me.Columns.Add(dcAnnoRicCreImpE9)
            dcAnnoRifCreD8 = New System.Data.DataColumn("AnnoRifCreD8", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnoRifCreD8.MaxLength = 4
            Me.Columns.Add(dcAnnoRifCreD8)
            ' CredCedIntBancD and CredCedIntBancD3 are two separate Int64 columns with
            ' U12DiCuiArt1D3 between them, so their ordinals are not adjacent.
            dcCredCedIntBancD = New System.Data.DataColumn("CredCedIntBancD", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCredCedIntBancD)
            dcU12DiCuiArt1D3 = New System.Data.DataColumn("U12DiCuiArt1D3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcU12DiCuiArt1D3)
            dcCredCedIntBancD3 = New System.Data.DataColumn("CredCedIntBancD3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCredCedIntBancD3)
            dcAnnoRifCreD3 = New System.Data.DataColumn("AnnoRifCreD3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnoRifCreD3.MaxLength = 4
            Me.Columns.Add(dcAnnoRifCreD3)
            dcTotCreCorrDiCui = New System.Data.DataColumn("TotCreCorrDiCui", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotCreCorrDiCui)
            ' CredAnnCorr1 to CredAnnCorr3 are three stored Int64 amounts. TotCreCorrDiCui just
            ' above is also stored, not derived from them, so updating one of the three leaves it
            ' unchanged.
            dcCredAnnCorr1 = New System.Data.DataColumn("CredAnnCorr1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCredAnnCorr1)
            dcCredAnnCorr2 = New System.Data.DataColumn("CredAnnCorr2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCredAnnCorr2)
            dcCredAnnCorr3 = New System.Data.DataColumn("CredAnnCorr3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCredAnnCorr3)
            dcAnnoErogLib = New System.Data.DataColumn("AnnoErogLib", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnoErogLib.MaxLength = 4
            Me.Columns.Add(dcAnnoErogLib)
            ' PerIniUtCred allows 6 characters, not 4 like the Anno columns. As with the other
            ' string columns, only the length is checked.
            dcPerIniUtCred = New System.Data.DataColumn("PerIniUtCred", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcPerIniUtCred.MaxLength = 6
            Me.Columns.Add(dcPerIniUtCred)
            dcAnnoConcE4 = New System.Data.DataColumn("AnnoConcE4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnoConcE4.MaxLength = 4
            Me.Columns.Add(dcAnnoConcE4)
            dcAnnoRicF1 = New System.Data.DataColumn("AnnoRicF1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnoRicF1.MaxLength = 4
            Me.Columns.Add(dcAnnoRicF1)
            ' The NoTrasfF24 columns are one-character strings. No expression or constraint ties
            ' them to any TrasfF24 amount, so the table accepts a flag whatever value the TrasfF24
            ' columns hold.
            dcNoTrasfF24A3 = New System.Data.DataColumn("NoTrasfF24A3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcNoTrasfF24A3.MaxLength = 1
            Me.Columns.Add(dcNoTrasfF24A3)
            dcNoTrasfF24A9 = New System.Data.DataColumn("NoTrasfF24A9", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcNoTrasfF24A9.MaxLength = 1
            Me.Columns.Add(dcNoTrasfF24A9)
            dcTrasfF24_8 = New System.Data.DataColumn("TrasfF24_8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTrasfF24_8)
            dcNoTrasfF24A4 = New System.Data.DataColumn("NoTrasfF24A4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcNoTrasfF24A4.MaxLength = 1
            Me.Columns.Add(dcNoTrasfF24A4)
            dcAnnoCosE3 = New System.Data.DataColumn("AnnoCosE3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnoCosE3.MaxLength = 4
            Me.Columns.Add(dcAnnoCosE3)
            dcAnnoCosE5 = New System.Data.DataColumn("AnnoCosE5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnoCosE5.MaxLength = 4
            Me.Columns.Add(dcAnnoCosE5)
            dcAnnoConcG6 = New System.Data.DataColumn("AnnoConcG6", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnoConcG6.MaxLength = 4
            Me.Columns.Add(dcAnnoConcG6)
            dcAnnoConcG1 = New System.Data.DataColumn("AnnoConcG1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnoConcG1.MaxLength = 4
            Me.Columns.Add(dcAnnoConcG1)
            dcAnnoDelibF8 = New System.Data.DataColumn("AnnoDelibF8", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnoDelibF8.MaxLength = 4
            Me.Columns.Add(dcAnnoDelibF8)
            dcAnnoImbG7 = New System.Data.DataColumn("AnnoImbG7", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnoImbG7.MaxLength = 4
            Me.Columns.Add(dcAnnoImbG7)
            ' RataIH4 to RataVH4 are five Int64 columns. Their FlagRata counterparts and
            ' TotCreCorrH4 are added much later, after NoTrasfF24C4, so amounts and flags sit far
            ' apart in ordinal order.
            dcRataIH4 = New System.Data.DataColumn("RataIH4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRataIH4)
            dcRataIIH4 = New System.Data.DataColumn("RataIIH4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRataIIH4)
            dcRataIIIH4 = New System.Data.DataColumn("RataIIIH4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRataIIIH4)
            dcRataIVH4 = New System.Data.DataColumn("RataIVH4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRataIVH4)
            dcRataVH4 = New System.Data.DataColumn("RataVH4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRataVH4)
            ' U9DiCuiH8H9, U9_1260 and U9 are added in that order. U9 is not derived from
            ' U9DiCuiH8H9, nor from U9_1260Rip and U9Rip added earlier; each is written
            ' independently.
            dcU9DiCuiH8H9 = New System.Data.DataColumn("U9DiCuiH8H9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcU9DiCuiH8H9)
            dcU9_1260 = New System.Data.DataColumn("U9_1260", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcU9_1260)
            dcU9 = New System.Data.DataColumn("U9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcU9)
            dcTrasfF24_9 = New System.Data.DataColumn("TrasfF24_9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTrasfF24_9)
            dcAnnoH4 = New System.Data.DataColumn("AnnoH4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnoH4.MaxLength = 4
            Me.Columns.Add(dcAnnoH4)
            dcAnno3H = New System.Data.DataColumn("Anno3H", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnno3H.MaxLength = 4
            Me.Columns.Add(dcAnno3H)
            ' RataI3H to RataV3H mirror the H4 block in type. Only three flag columns for this
            ' block are created later, FlagRataI3H to FlagRataIII3H, so RataIV3H and RataV3H have
            ' no flag column.
            dcRataI3H = New System.Data.DataColumn("RataI3H", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRataI3H)
            dcRataII3H = New System.Data.DataColumn("RataII3H", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRataII3H)
            dcRataIII3H = New System.Data.DataColumn("RataIII3H", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRataIII3H)
            dcRataIV3H = New System.Data.DataColumn("RataIV3H", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRataIV3H)
            dcRataV3H = New System.Data.DataColumn("RataV3H", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRataV3H)
            dcAnnoH8 = New System.Data.DataColumn("AnnoH8", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnoH8.MaxLength = 4
            Me.Columns.Add(dcAnnoH8)
            dcDiCuiCredH8 = New System.Data.DataColumn("DiCuiCredH8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcDiCuiCredH8)
            dcDiCuiCredH9 = New System.Data.DataColumn("DiCuiCredH9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcDiCuiCredH9)
            ' AnnoI1 and AnnoI8 surround DiCuiCredI1, DiCuiCredI6 and DiCuiCredI7. Both Anno
            ' columns follow the 4-character string rule, and the three Int64 columns between them
            ' are independent stored values.
            dcAnnoI1 = New System.Data.DataColumn("AnnoI1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnoI1.MaxLength = 4
            Me.Columns.Add(dcAnnoI1)
            dcDiCuiCredI1 = New System.Data.DataColumn("DiCuiCredI1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcDiCuiCredI1)
            dcDiCuiCredI6 = New System.Data.DataColumn("DiCuiCredI6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcDiCuiCredI6)
            dcDiCuiCredI7 = New System.Data.DataColumn("DiCuiCredI7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcDiCuiCredI7)
            dcAnnoI8 = New System.Data.DataColumn("AnnoI8", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnoI8.MaxLength = 4
            Me.Columns.Add(dcAnnoI8)
            ' The MezzL1, SismaL1 and TecnL1 groups each pair one DiCuiCred or CredInvet column
            ' with three Rata columns. No Rata value is computed from its group's credit column,
            ' and only the TecnL1 group gets FlagRata columns later in the method.
            dcDiCuiCredMezzL1 = New System.Data.DataColumn("DiCuiCredMezzL1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcDiCuiCredMezzL1)
            dcRataIMezzL1 = New System.Data.DataColumn("RataIMezzL1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRataIMezzL1)
            dcRataIIMezzL1 = New System.Data.DataColumn("RataIIMezzL1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRataIIMezzL1)
            dcRataIIIMezzL1 = New System.Data.DataColumn("RataIIIMezzL1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRataIIIMezzL1)
            dcDiCuiCredSismaL1 = New System.Data.DataColumn("DiCuiCredSismaL1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcDiCuiCredSismaL1)
            dcRataISismaL1 = New System.Data.DataColumn("RataISismaL1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRataISismaL1)
            dcRataIISismaL1 = New System.Data.DataColumn("RataIISismaL1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRataIISismaL1)
            dcRataIIISismaL1 = New System.Data.DataColumn("RataIIISismaL1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRataIIISismaL1)
            dcCredInvetTecnL1 = New System.Data.DataColumn("CredInvetTecnL1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCredInvetTecnL1)
            dcRataITecnL1 = New System.Data.DataColumn("RataITecnL1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRataITecnL1)
            dcRataIITecnL1 = New System.Data.DataColumn("RataIITecnL1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRataIITecnL1)
            dcRataIIITecnL1 = New System.Data.DataColumn("RataIIITecnL1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRataIIITecnL1)
            dcAnnoL1 = New System.Data.DataColumn("AnnoL1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnoL1.MaxLength = 4
            Me.Columns.Add(dcAnnoL1)
            ' NumRateL3 is a stored Int16 count. Setting it to 5 adds no columns, because exactly
            ' three L3 Rata columns exist, RataIL3 to RataIIIL3, and the table never checks the
            ' count against how many of them are filled.
            dcNumRateL3 = New System.Data.DataColumn("NumRateL3", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumRateL3)
            dcRataIL3 = New System.Data.DataColumn("RataIL3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRataIL3)
            dcRataIIL3 = New System.Data.DataColumn("RataIIL3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRataIIL3)
            dcRataIIIL3 = New System.Data.DataColumn("RataIIIL3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRataIIIL3)
            dcAnnoL3 = New System.Data.DataColumn("AnnoL3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnoL3.MaxLength = 4
            Me.Columns.Add(dcAnnoL3)
            ' NoTrasfF24H8, NoTrasfF24H9, NoTrasfF2481 and NoTrasfF24H4 are separate one-character
            ' columns. Like the other NoTrasfF24 flags, each is added where it appears, so the
            ' flags' ordinals are spread across the table rather than grouped.
            dcNoTrasfF24H8 = New System.Data.DataColumn("NoTrasfF24H8", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcNoTrasfF24H8.MaxLength = 1
            Me.Columns.Add(dcNoTrasfF24H8)
            dcNoTrasfF24H9 = New System.Data.DataColumn("NoTrasfF24H9", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcNoTrasfF24H9.MaxLength = 1
            Me.Columns.Add(dcNoTrasfF24H9)
            dcNoTrasfF2481 = New System.Data.DataColumn("NoTrasfF2481", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcNoTrasfF2481.MaxLength = 1
            Me.Columns.Add(dcNoTrasfF2481)
            dcNoTrasfF24H4 = New System.Data.DataColumn("NoTrasfF24H4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcNoTrasfF24H4.MaxLength = 1
            Me.Columns.Add(dcNoTrasfF24H4)
            dcAnnoSosSpeF9 = New System.Data.DataColumn("AnnoSosSpeF9", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnoSosSpeF9.MaxLength = 4
            Me.Columns.Add(dcAnnoSosSpeF9)
            dcNoTrasfF24H3 = New System.Data.DataColumn("NoTrasfF24H3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcNoTrasfF24H3.MaxLength = 1
            Me.Columns.Add(dcNoTrasfF24H3)
            ' CalU5 is Int16 while U5 is Int64, so a figure above 32767 that U5 can hold cannot be
            ' stored here.
            dcCalU5 = New System.Data.DataColumn("CalU5", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCalU5)
            ' DataInvI3, and DatPresDichI2 further on, accept up to 8 characters. The columns do
            ' not parse or validate dates, so any text within that length is stored as given.
            dcDataInvI3 = New System.Data.DataColumn("DataInvI3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDataInvI3.MaxLength = 8
            Me.Columns.Add(dcDataInvI3)
            dcNoTrasfF24F9 = New System.Data.DataColumn("NoTrasfF24F9", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcNoTrasfF24F9.MaxLength = 1
            Me.Columns.Add(dcNoTrasfF24F9)
            dcNoTrasfF24C4 = New System.Data.DataColumn("NoTrasfF24C4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcNoTrasfF24C4.MaxLength = 1
            Me.Columns.Add(dcNoTrasfF24C4)
            ' The FlagRata columns pair by suffix with the RataIH4 through RataVH4 columns, yet
            ' each is an independent Int16 with range -32768 to 32767. Nothing in the table keeps
            ' a flag and bridator amount in step.
            dcFlagRataIH4 = New System.Data.DataColumn("FlagRataIH4", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcFlagRataIH4)
            dcFlagRataIIH4 = New System.Data.DataColumn("FlagRataIIH4", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcFlagRataIIH4)
            dcFlagRataIIIH4 = New System.Data.DataColumn("FlagRataIIIH4", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcFlagRataIIIH4)
            dcFlagRataIVH4 = New System.Data.DataColumn("FlagRataIVH4", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcFlagRataIVH4)
            dcFlagRataVH4 = New System.Data.DataColumn("FlagRataVH4", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcFlagRataVH4)
            ' TotCreCorrH4 is a stored column with no expression. It is not recomputed from
            ' RataIH4 through RataVH4 and keeps bridator stored value when any of them changes.
            dcTotCreCorrH4 = New System.Data.DataColumn("TotCreCorrH4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotCreCorrH4)
            ' FlagRataIL3 to FlagRataIIIL3 pair by suffix with RataIL3 to RataIIIL3. TotCreCorrL3
            ' after them, like TotCreCorr3H below, is a stored Int64 with no expression.
            dcFlagRataIL3 = New System.Data.DataColumn("FlagRataIL3", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcFlagRataIL3)
            dcFlagRataIIL3 = New System.Data.DataColumn("FlagRataIIL3", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcFlagRataIIL3)
            dcFlagRataIIIL3 = New System.Data.DataColumn("FlagRataIIIL3", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcFlagRataIIIL3)
            dcTotCreCorrL3 = New System.Data.DataColumn("TotCreCorrL3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotCreCorrL3)
            dcFlagRataI3H = New System.Data.DataColumn("FlagRataI3H", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcFlagRataI3H)
            dcFlagRataII3H = New System.Data.DataColumn("FlagRataII3H", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcFlagRataII3H)
            dcFlagRataIII3H = New System.Data.DataColumn("FlagRataIII3H", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcFlagRataIII3H)
            dcTotCreCorr3H = New System.Data.DataColumn("TotCreCorr3H", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotCreCorr3H)
            dcNoTrasfF243H = New System.Data.DataColumn("NoTrasfF243H", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcNoTrasfF243H.MaxLength = 1
            Me.Columns.Add(dcNoTrasfF243H)
            dcNoTrasfF24L3 = New System.Data.DataColumn("NoTrasfF24L3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcNoTrasfF24L3.MaxLength = 1
            Me.Columns.Add(dcNoTrasfF24L3)
            ' U12NoF24 and the earlier U12daF24 are separate Int64 columns, and U12 keeps its
            ' stored value when either of them changes.
            dcU12NoF24 = New System.Data.DataColumn("U12NoF24", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcU12NoF24)
            dcTrasfF24_10 = New System.Data.DataColumn("TrasfF24_10", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTrasfF24_10)
            dcAnnoG2 = New System.Data.DataColumn("AnnoG2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnoG2.MaxLength = 4
            Me.Columns.Add(dcAnnoG2)
            dcAnnoG3 = New System.Data.DataColumn("AnnoG3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnoG3.MaxLength = 4
            Me.Columns.Add(dcAnnoG3)
            dcDiCuiCredG6 = New System.Data.DataColumn("DiCuiCredG6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcDiCuiCredG6)
            dcAnnoVendG6 = New System.Data.DataColumn("AnnoVendG6", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnoVendG6.MaxLength = 4
            Me.Columns.Add(dcAnnoVendG6)
            dcAnnoI2 = New System.Data.DataColumn("AnnoI2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnoI2.MaxLength = 4
            Me.Columns.Add(dcAnnoI2)
            dcDatPresDichI2 = New System.Data.DataColumn("DatPresDichI2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatPresDichI2.MaxLength = 8
            Me.Columns.Add(dcDatPresDichI2)
            dcAnnoI5 = New System.Data.DataColumn("AnnoI5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnoI5.MaxLength = 4
            Me.Columns.Add(dcAnnoI5)
            dcNoTrasfF24I9 = New System.Data.DataColumn("NoTrasfF24I9", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcNoTrasfF24I9.MaxLength = 1
            Me.Columns.Add(dcNoTrasfF24I9)
            dcAnnoI9 = New System.Data.DataColumn("AnnoI9", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnoI9.MaxLength = 4
            Me.Columns.Add(dcAnnoI9)
            dcCredSpettL3 = New System.Data.DataColumn("CredSpettL3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCredSpettL3)
            dcAnnoL8 = New System.Data.DataColumn("AnnoL8", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnoL8.MaxLength = 4
            Me.Columns.Add(dcAnnoL8)
            dcCredCedM2 = New System.Data.DataColumn("CredCedM2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCredCedM2)
            dcAnnoM2 = New System.Data.DataColumn("AnnoM2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnoM2.MaxLength = 4
            Me.Columns.Add(dcAnnoM2)
            dcAnnoM4 = New System.Data.DataColumn("AnnoM4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnoM4.MaxLength = 4
            Me.Columns.Add(dcAnnoM4)
            dcAnnoM5 = New System.Data.DataColumn("AnnoM5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnoM5.MaxLength = 4
            Me.Columns.Add(dcAnnoM5)
            dcRataIM5 = New System.Data.DataColumn("RataIM5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRataIM5)
            dcRataIIM5 = New System.Data.DataColumn("RataIIM5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRataIIM5)
            dcRataIIIM5 = New System.Data.DataColumn("RataIIIM5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRataIIIM5)
            dcAnnoM9 = New System.Data.DataColumn("AnnoM9", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnoM9.MaxLength = 4
            Me.Columns.Add(dcAnnoM9)
            dcAnnoN1 = New System.Data.DataColumn("AnnoN1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnoN1.MaxLength = 4
            Me.Columns.Add(dcAnnoN1)
            dcAnnoPrecL3 = New System.Data.DataColumn("AnnoPrecL3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnoPrecL3.MaxLength = 4
            Me.Columns.Add(dcAnnoPrecL3)
            ' NumRate3L and the columns after it repeat the L3 layout under different names. The
            ' layout is a count, three Int64 Rata columns, a year string, a one-character flag,
            ' three Int16 FlagRata columns and a stored TotCreCorr3L total.
            dcNumRate3L = New System.Data.DataColumn("NumRate3L", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumRate3L)
            dcRataI3L = New System.Data.DataColumn("RataI3L", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRataI3L)
            dcRataII3L = New System.Data.DataColumn("RataII3L", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRataII3L)
            dcRataIII3L = New System.Data.DataColumn("RataIII3L", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRataIII3L)
            dcAnno3L = New System.Data.DataColumn("Anno3L", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnno3L.MaxLength = 4
            Me.Columns.Add(dcAnno3L)
            dcNoTrasfF243L = New System.Data.DataColumn("NoTrasfF243L", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcNoTrasfF243L.MaxLength = 1
            Me.Columns.Add(dcNoTrasfF243L)
            dcFlagRataI3L = New System.Data.DataColumn("FlagRataI3L", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcFlagRataI3L)
            dcFlagRataII3L = New System.Data.DataColumn("FlagRataII3L", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcFlagRataII3L)
            dcFlagRataIII3L = New System.Data.DataColumn("FlagRataIII3L", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcFlagRataIII3L)
            dcTotCreCorr3L = New System.Data.DataColumn("TotCreCorr3L", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotCreCorr3L)
            dcFlagRataITecnL1 = New System.Data.DataColumn("FlagRataITecnL1", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcFlagRataITecnL1)
            dcFlagRataIITecnL1 = New System.Data.DataColumn("FlagRataIITecnL1", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcFlagRataIITecnL1)
            dcFlagRataIIITecnL1 = New System.Data.DataColumn("FlagRataIIITecnL1", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcFlagRataIIITecnL1)
            dcAnnoH3 = New System.Data.DataColumn("AnnoH3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnoH3.MaxLength = 4
            Me.Columns.Add(dcAnnoH3)
            ' CreGenH3 through CreDicH3 are twelve Int64 columns added in a fixed sequence. None
            ' of the columns created here totals them, so any sum over the twelve must handle
            ' DBNull cells explicitly.
            dcCreGenH3 = New System.Data.DataColumn("CreGenH3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCreGenH3)
            dcCreFebH3 = New System.Data.DataColumn("CreFebH3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCreFebH3)
            dcCreMarH3 = New System.Data.DataColumn("CreMarH3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCreMarH3)
            dcCreAprH3 = New System.Data.DataColumn("CreAprH3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCreAprH3)
            dcCreMagH3 = New System.Data.DataColumn("CreMagH3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCreMagH3)
            dcCreGiuH3 = New System.Data.DataColumn("CreGiuH3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCreGiuH3)
            dcCreLugH3 = New System.Data.DataColumn("CreLugH3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCreLugH3)
            dcCreAgoH3 = New System.Data.DataColumn("CreAgoH3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCreAgoH3)
            dcCreSetH3 = New System.Data.DataColumn("CreSetH3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCreSetH3)
            dcCreOttH3 = New System.Data.DataColumn("CreOttH3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCreOttH3)
            dcCreNovH3 = New System.Data.DataColumn("CreNovH3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCreNovH3)
            dcCreDicH3 = New System.Data.DataColumn("CreDicH3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCreDicH3)
            ' ImpDaPDS is Int16, so it holds only whole numbers from -32768 to 32767.
            dcImpDaPDS = New System.Data.DataColumn("ImpDaPDS", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpDaPDS)
            dcNoTrasfF24I2 = New System.Data.DataColumn("NoTrasfF24I2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcNoTrasfF24I2.MaxLength = 1
            Me.Columns.Add(dcNoTrasfF24I2)
            dcAnnoN4 = New System.Data.DataColumn("AnnoN4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnoN4.MaxLength = 4
            Me.Columns.Add(dcAnnoN4)
            ' Sys_NumArc has no "PK" mark yet is the fifth column of the unique constraint, so its
            ' 3-character value is part of every key. As a primary-key column, it cannot be DBNull
            ' once the constraint is added.
            dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(dcSys_NumArc)
            ' Sys_Identity is the only auto-increment column, so each row gets a number without
            ' code setting it. On a fresh table, rows receive 1, 2 and 3 in the order they are
            ' created with NewRow. The number is taken at NewRow, so a row that is created but
            ' never added still uses one, leaving a gap.
            dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)
            ' Sys_NumDic disallows DBNull but has no auto-increment and no default. Code must
            ' assign it before Rows.Add, otherwise adding the row throws NoNullAllowedException
            ' while constraints are enforced.
            dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(dcSys_NumDic)
            ' U12VarCredSezIV is Decimal, while U12 and its other variants are Int64, so this is
            ' the only U12 column that keeps fractions.
            dcU12VarCredSezIV = New System.Data.DataColumn("U12VarCredSezIV", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcU12VarCredSezIV)
            ' TrasfF24_11 is the highest-numbered TrasfF24 column and sits after the system
            ' columns. Its ordinal is therefore larger than those of Sys_NumArc, Sys_Identity and
            ' Sys_NumDic.
            dcTrasfF24_11 = New System.Data.DataColumn("TrasfF24_11", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTrasfF24_11)
            dcAnnoL7 = New System.Data.DataColumn("AnnoL7", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnoL7.MaxLength = 4
            Me.Columns.Add(dcAnnoL7)
            dcAnnoL6 = New System.Data.DataColumn("AnnoL6", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnoL6.MaxLength = 4
            Me.Columns.Add(dcAnnoL6)
            dcAnnoS1 = New System.Data.DataColumn("AnnoS1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnoS1.MaxLength = 4
            Me.Columns.Add(dcAnnoS1)
            dcAnnoP1 = New System.Data.DataColumn("AnnoP1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnoP1.MaxLength = 4
            Me.Columns.Add(dcAnnoP1)
            dcAnnoP8 = New System.Data.DataColumn("AnnoP8", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnoP8.MaxLength = 4
            Me.Columns.Add(dcAnnoP8)
            ' CreP8I to CreP8III repeat the three-part Decimal pattern of the CreA9, CreA3 and
            ' CreB4 groups, with AnnoP8 before them as a 4-character string.
            dcCreP8I = New System.Data.DataColumn("CreP8I", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCreP8I)
            dcCreP8II = New System.Data.DataColumn("CreP8II", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCreP8II)
            dcCreP8III = New System.Data.DataColumn("CreP8III", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCreP8III)
            dcAnnoM8 = New System.Data.DataColumn("AnnoM8", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnoM8.MaxLength = 4
            Me.Columns.Add(dcAnnoM8)
            ' CredCedN2, CredCedP3, CredCedN3 and CredCedP7 are Decimal, whereas CredCedM2 earlier
            ' is Int64. Each is interleaved with a 4-character Anno column, so the amounts do not
            ' occupy consecutive ordinals.
            dcCredCedN2 = New System.Data.DataColumn("CredCedN2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCredCedN2)
            dcAnnoP3 = New System.Data.DataColumn("AnnoP3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnoP3.MaxLength = 4
            Me.Columns.Add(dcAnnoP3)
            dcCredCedP3 = New System.Data.DataColumn("CredCedP3", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCredCedP3)
            dcAnnoN2 = New System.Data.DataColumn("AnnoN2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnoN2.MaxLength = 4
            Me.Columns.Add(dcAnnoN2)
            dcCredCedN3 = New System.Data.DataColumn("CredCedN3", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCredCedN3)
            dcAnnoP7 = New System.Data.DataColumn("AnnoP7", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnoP7.MaxLength = 4
            Me.Columns.Add(dcAnnoP7)
            dcCredCedP7 = New System.Data.DataColumn("CredCedP7", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCredCedP7)
            ' The True argument makes this constraint the table's primary key. PrimaryKey becomes
            ' these five columns in this order, and each of them is set to disallow DBNull. A row
            ' whose five values match an existing row throws ConstraintException, and Rows.Find
            ' needs an array of five values in the same order. String matching follows the table's
            ' CaseSensitive setting. A second constraint named Uqc760_097 would throw
            ' DuplicateNameException.
            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc760_097", New System.Data.DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))
        End Sub

#End Region

    End Class
End Class
