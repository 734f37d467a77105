Partial Public Class ds760_Obbligatori
	Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

       Partial Public Class _760_034DataTable
           Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase

#Region " Generated code "

           ''' <summary>
           ''' Builds the whole column set and the key of this table in one pass. Each Columns.Add
           ''' appends, so a column's ordinal is bridator place in this sequence: FLAG is 0, DatVar 1,
           ''' OraVar 2, and so on. Any access by index depends on this order, and inserting a
           ''' column in between shifts the ordinal of every later column. Every column uses
           ''' MappingType.Element, so when the DataSet is written as XML each value becomes a
           ''' child element of the row, named after the column. The Nothing passed as expression
           ''' means no column here is computed from others. A column not given AllowDBNull = False
           ''' accepts DBNull, and DBNull is the value such a field holds in a new row until it is
           ''' assigned.
           ''' </summary>
           Private Sub InitClass()
               ' String columns with a MaxLength reject a longer value with an ArgumentException
               ' when it is assigned. FLAG and FlagEdit hold a single character, so "AB" fails.
               ' The limit counts characters, and an empty string is accepted. Columns without a
               ' MaxLength have no length limit.
               dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, MappingType.Element)
               ' MaxLength is set before Columns.Add, so the limit is already in force when the
               ' column joins the table. Only the String columns here get a MaxLength, and setting
               ' one on a Decimal or Int64 column would throw.
               dcFLAG.MaxLength = 1
               ' Columns.Add ties the column object to this table and appends it at the end of the
               ' collection, and the dcFLAG field keeps a reference to that same object. A name
               ' already present in Columns makes Add throw DuplicateNameException, so running
               ' this method a second time on the same table fails at this first add, before any
               ' other column is touched.
               Columns.Add(dcFLAG)

               ' DatVar accepts up to 6 characters, so "123456" is stored and "1234567" throws.
               ' The field is assigned first and the column added second, so dcDatVar and the
               ' table's column are one object, and a property changed later through the field
               ' changes the column the table uses.
               dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, MappingType.Element)
               dcDatVar.MaxLength = 6
               Columns.Add(dcDatVar)

               ' OraVar is a 4-character string, so a value such as "0930" keeps its leading zero
               ' exactly as given. Nothing here converts it to a number or checks that it holds
               ' only digits.
               dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, MappingType.Element)
               dcOraVar.MaxLength = 4
               Columns.Add(dcOraVar)

               ' FlagEdit, like FLAG, takes at most one character. The two columns are not tied to
               ' each other, so setting one leaves the other as it was, and a new row holds DBNull
               ' in both until each is assigned.
               dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, MappingType.Element)
               dcFlagEdit.MaxLength = 1
               Columns.Add(dcFlagEdit)

               ' ChiavePadre holds at most 4 characters, so assigning a 5-character string throws
               ' before the row ever reaches the key check.
               dcChiavePadre = New DataColumn("ChiavePadre", GetType(String), Nothing, MappingType.Element)
               ' ChiavePadre lands at ordinal 4, after FLAG, DatVar, OraVar and FlagEdit, and
               ' ChiaveCustom at 5, so row(4) and row(5) reach the first two key columns. The
               ' third key column, Sys_NumArc, is added near the end, so the key columns are not
               ' contiguous.
               dcChiavePadre.MaxLength = 4
               ' The PK entry in ExtendedProperties is metadata only and ADO.NET does not act on
               ' it. The key actually enforced is the three-column constraint at the end of this
               ' method, which also covers Sys_NumArc, a column that carries no PK entry.
               dcChiavePadre.ExtendedProperties.Add("PK", True)
               ' Until the key constraint at the end of this method is added, ChiavePadre still
               ' accepts DBNull, and only that constraint turns this off. Once the constraint
               ' exists, Columns.Remove on ChiavePadre throws ArgumentException, because a column
               ' that belongs to a constraint cannot be removed.
               Columns.Add(dcChiavePadre)

               ' ChiaveCustom holds at most 3 characters and is the second column of the enforced
               ' key. Bridator position there fixes the order of the values passed to Rows.Find.
               dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, MappingType.Element)
               ' The column stores text, so "001" and "1" are different key values here and never
               ' collide, even though they would be equal as numbers.
               dcChiaveCustom.MaxLength = 3
               ' The extended property is stored under the key "PK". Adding the same key a second
               ' time to one column's ExtendedProperties would throw, because that collection
               ' rejects a duplicate key.
               dcChiaveCustom.ExtendedProperties.Add("PK", True)
               Columns.Add(dcChiaveCustom)

               ' DicOrig is a one-character string with no PK entry and no place in the key, so
               ' two rows that differ only in DicOrig still count as the same key.
               dcDicOrig = New DataColumn("DicOrig", GetType(String), Nothing, MappingType.Element)
               dcDicOrig.MaxLength = 1
               Columns.Add(dcDicOrig)

               ' Calc_X is Int16, so it holds only -32768 to 32767, and a value outside that
               ' range cannot be stored in it.
               dcCalc_X = New DataColumn("Calc_X", GetType(Int16), Nothing, MappingType.Element)
               ' Calc_X is the only Int16 column in this table. A value read from it arrives boxed
               ' as Short, so DirectCast of that value to Integer or Long throws
               ' InvalidCastException, and it has to be unboxed as Short or converted with CInt or
               ' CLng.
               Columns.Add(dcCalc_X)

               ' DataVer and NumVer are strings of up to 6 and 2 characters, so they compare and
               ' sort as text, not as numbers. For example "10" sorts before "9", and a version
               ' check must convert them before comparing.
               dcDataVer = New DataColumn("DataVer", GetType(String), Nothing, MappingType.Element)
               dcDataVer.MaxLength = 6
               Columns.Add(dcDataVer)

               dcNumVer = New DataColumn("NumVer", GetType(String), Nothing, MappingType.Element)
               ' NumVer holds at most 2 characters, so "9" and "99" fit but "100" throws on
               ' assignment. A caller that raises it as a number and writes it back has to stay
               ' below three digits.
               dcNumVer.MaxLength = 2
               Columns.Add(dcNumVer)

               ' The amount columns from here on are Decimal with no precision or scale rule, so
               ' the table keeps whatever scale it is given: 10.005 stays 10.005 and is neither
               ' rounded nor capped. They accept DBNull, so a reader must test for DBNull before
               ' converting a value.
               dcSalIrpeg = New DataColumn("SalIrpeg", GetType(Decimal), Nothing, MappingType.Element)
               ' SalIrpeg opens the first Decimal run at ordinal 10, right after NumVer at 9. Its
               ' twin I_SalIrpeg is added only after the last plain _Comp column, so the two sit
               ' far apart.
               Columns.Add(dcSalIrpeg)

               dcSalIrap = New DataColumn("SalIrap", GetType(Decimal), Nothing, MappingType.Element)
               ' Decimal keeps exact base-10 values, so 0.10 from one of these columns plus 0.20
               ' from another gives exactly 0.30, where Double arithmetic would leave a tiny error
               ' in the last digits.
               Columns.Add(dcSalIrap)

               dcAc1Irpeg = New DataColumn("Ac1Irpeg", GetType(Decimal), Nothing, MappingType.Element)
               ' Ac1Irpeg and Ac1Irap sit at ordinals 12 and 13. The Ac2 columns with the same
               ' endings come much later, after TotSal, so an Ac1 column and the Ac2 column of the
               ' same ending cannot be reached by a fixed ordinal step either.
               Columns.Add(dcAc1Irpeg)

               dcAc1Irap = New DataColumn("Ac1Irap", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcAc1Irap)

               ' A new row holds DBNull here, not 0, because no DefaultValue is set. CDec or
               ' DirectCast to Decimal on that value throws until something is assigned, while
               ' Field(Of Decimal?) returns Nothing for it.
               dcImpSosAgr = New DataColumn("ImpSosAgr", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcImpSosAgr)

               ' In a DataView sorted on one of these Decimal columns, DBNull sorts before any
               ' number, so the values 10, DBNull and 9 come out as DBNull, 9, 10 in ascending
               ' order. The numeric type is what puts 9 before 10, unlike the string columns
               ' above.
               dcEccVersTS = New DataColumn("EccVersTS", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcEccVersTS)

               ' A filter such as Select("EccAgrRU > 0") leaves out rows where this column is
               ' DBNull, because a comparison with a null value is not true in a DataColumn
               ' expression. A row has to hold 0, not DBNull, to match "EccAgrRU = 0".
               dcEccAgrRU = New DataColumn("EccAgrRU", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcEccAgrRU)

               ' Decimal holds about 28 to 29 significant digits and magnitudes up to
               ' 79,228,162,514,264,337,593,543,950,335, so an amount beyond that range cannot be
               ' assigned to any of these columns.
               dcImpSosQ8 = New DataColumn("ImpSosQ8", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcImpSosQ8)

               dcImpSosQ9 = New DataColumn("ImpSosQ9", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcImpSosQ9)

               ' DataTable.Compute("Sum(ImpSosQ14)", "") skips rows where this column is DBNull.
               ' If every row holds DBNull, or the table is empty, the result is DBNull rather
               ' than 0.
               dcImpSosQ14 = New DataColumn("ImpSosQ14", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcImpSosQ14)

               dcImpSosIAS = New DataColumn("ImpSosIAS", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcImpSosIAS)

               dcImpSosQ19_Ires = New DataColumn("ImpSosQ19_Ires", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcImpSosQ19_Ires)

               dcImpSosQ20 = New DataColumn("ImpSosQ20", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcImpSosQ20)

               dcImpSosQ24 = New DataColumn("ImpSosQ24", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcImpSosQ24)

               dcImpSosQ25c4 = New DataColumn("ImpSosQ25c4", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcImpSosQ25c4)

               dcImpSosQ25c6 = New DataColumn("ImpSosQ25c6", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcImpSosQ25c6)

               dcImpSosQ28 = New DataColumn("ImpSosQ28", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcImpSosQ28)

               dcImpSosQ37 = New DataColumn("ImpSosQ37", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcImpSosQ37)

               dcImpSosQ38c2 = New DataColumn("ImpSosQ38c2", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcImpSosQ38c2)

               dcImpSosQ42 = New DataColumn("ImpSosQ42", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcImpSosQ42)

               dcImpSosQ48Saldo = New DataColumn("ImpSosQ48Saldo", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcImpSosQ48Saldo)

               dcImpSosQ48IAcc = New DataColumn("ImpSosQ48IAcc", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcImpSosQ48IAcc)

               dcImpSosQ49Saldo = New DataColumn("ImpSosQ49Saldo", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcImpSosQ49Saldo)

               dcImpSosQ49IAcc = New DataColumn("ImpSosQ49IAcc", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcImpSosQ49IAcc)

               dcImpSosQ52 = New DataColumn("ImpSosQ52", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcImpSosQ52)

               dcImpSosQ53 = New DataColumn("ImpSosQ53", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcImpSosQ53)

               dcImpSosQ58IRata = New DataColumn("ImpSosQ58IRata", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcImpSosQ58IRata)

               dcImpSosQ60IRata = New DataColumn("ImpSosQ60IRata", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcImpSosQ60IRata)

               dcImpSosQ61IRata = New DataColumn("ImpSosQ61IRata", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcImpSosQ61IRata)

               dcImpSosQ69Cod1 = New DataColumn("ImpSosQ69Cod1", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcImpSosQ69Cod1)

               ' ImpSosQ62Saldo and ImpSosQ43Saldo are added here, while ImpSosQ62IAcc and
               ' ImpSosQ43IAcc come only after ImpSosT105. The Q48 and Q49 pairs, by contrast,
               ' have their Saldo and IAcc columns next to each other, so code that expects each
               ' IAcc column right after its Saldo column is correct for Q48 and Q49 only.
               dcImpSosQ62Saldo = New DataColumn("ImpSosQ62Saldo", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcImpSosQ62Saldo)

               dcImpSosQ43Saldo = New DataColumn("ImpSosQ43Saldo", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcImpSosQ43Saldo)

               dcImpSosNoleggio = New DataColumn("ImpSosNoleggio", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcImpSosNoleggio)

               dcRiconosciQ92IRata = New DataColumn("RiconosciQ92IRata", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcRiconosciQ92IRata)

               dcAffrancaQ93IRata = New DataColumn("AffrancaQ93IRata", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcAffrancaQ93IRata)

               dcImpSosT29 = New DataColumn("ImpSosT29", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcImpSosT29)

               dcImpSosT10 = New DataColumn("ImpSosT10", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcImpSosT10)

               dcImpSosT105 = New DataColumn("ImpSosT105", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcImpSosT105)

               dcImpSosQ62IAcc = New DataColumn("ImpSosQ62IAcc", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcImpSosQ62IAcc)

               dcImpSosQ43IAcc = New DataColumn("ImpSosQ43IAcc", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcImpSosQ43IAcc)

               dcEccVersVS = New DataColumn("EccVersVS", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcEccVersVS)

               dcTassPlusvIres = New DataColumn("TassPlusvIres", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcTassPlusvIres)

               dcTassPlusvMagg = New DataColumn("TassPlusvMagg", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcTassPlusvMagg)

               dcTassPlusvIntFin = New DataColumn("TassPlusvIntFin", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcTassPlusvIntFin)

               dcTassPlusvSocConc = New DataColumn("TassPlusvSocConc", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcTassPlusvSocConc)

               dcTassPlusvAdd = New DataColumn("TassPlusvAdd", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcTassPlusvAdd)

               ' ImpSosT is a column of its own, next to ImpSosT29, ImpSosT10 and ImpSosT105, and
               ' holds no sum of them because no expression is set. Columns("ImpSosT") matches
               ' whole names only, so it returns this column and never one of the longer names
               ' that begin the same way.
               dcImpSosT = New DataColumn("ImpSosT", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcImpSosT)

               dcImpSosM = New DataColumn("ImpSosM", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcImpSosM)

               dcImpSosM4 = New DataColumn("ImpSosM4", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcImpSosM4)

               dcImpSosM5 = New DataColumn("ImpSosM5", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcImpSosM5)

               dcImpSosMSezII = New DataColumn("ImpSosMSezII", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcImpSosMSezII)

               dcAc1QuadroM = New DataColumn("Ac1QuadroM", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcAc1QuadroM)

               dcImpSosMRataI = New DataColumn("ImpSosMRataI", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcImpSosMRataI)

               dcTotAdegua = New DataColumn("TotAdegua", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcTotAdegua)

               dcIvaStudi_E = New DataColumn("IvaStudi_E", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcIvaStudi_E)

               dcIvaStudi_F = New DataColumn("IvaStudi_F", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcIvaStudi_F)

               dcIvaStudi_G = New DataColumn("IvaStudi_G", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcIvaStudi_G)

               ' TotStudi is stored, not computed. With IvaStudi_E, IvaStudi_F and IvaStudi_G set
               ' to 1, 2 and 3, TotStudi stays DBNull until something writes 6 into it, and the
               ' table accepts any other value just as well without checking it against those
               ' parts.
               dcTotStudi = New DataColumn("TotStudi", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcTotStudi)

               dcDirCamPrinc = New DataColumn("DirCamPrinc", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcDirCamPrinc)

               dcDirCamUniLoc = New DataColumn("DirCamUniLoc", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcDirCamUniLoc)

               dcDirCamTot = New DataColumn("DirCamTot", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcDirCamTot)

               dcImpostaRM = New DataColumn("ImpostaRM", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcImpostaRM)

               ' ImpostaRM_IAcc has an underscore before IAcc, while ImpSosQ48IAcc has none. A
               ' name built by joining strings has to match each name as written, since
               ' Columns("ImpostaRMIAcc") finds no column here and returns Nothing.
               dcImpostaRM_IAcc = New DataColumn("ImpostaRM_IAcc", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcImpostaRM_IAcc)

               dcTotSal = New DataColumn("TotSal", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcTotSal)

               dcAc2Irpeg = New DataColumn("Ac2Irpeg", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcAc2Irpeg)

               dcAc2Irap = New DataColumn("Ac2Irap", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcAc2Irap)

               dcAc2QuadroM = New DataColumn("Ac2QuadroM", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcAc2QuadroM)

               ' Ac2Q48 and Ac2Q49 are single columns, while the ImpSosQ48 and ImpSosQ49 amounts
               ' are each split into a Saldo and an IAcc column. Nothing in the table ties Ac2Q48
               ' or Ac2Q49 to any of those.
               dcAc2Q48 = New DataColumn("Ac2Q48", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcAc2Q48)

               dcAc2Q49 = New DataColumn("Ac2Q49", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcAc2Q49)

               dcAc2MaggIres = New DataColumn("Ac2MaggIres", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcAc2MaggIres)

               dcAc2AddIres = New DataColumn("Ac2AddIres", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcAc2AddIres)

               dcTotAccII = New DataColumn("TotAccII", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcTotAccII)

               ' The _Comp columns are Int64, unlike the Decimal amounts before them, so they
               ' cannot keep a fractional part. They also accept DBNull.
               dcIrpeg_Comp = New DataColumn("Irpeg_Comp", GetType(Int64), Nothing, MappingType.Element)
               ' A value read from these columns is boxed as Long, so DirectCast to Integer throws
               ' InvalidCastException even for a small number such as 5. DirectCast to Long, or
               ' CInt and CLng, read it without that error.
               Columns.Add(dcIrpeg_Comp)

               dcIrap_Comp = New DataColumn("Irap_Comp", GetType(Int64), Nothing, MappingType.Element)
               ' Int64 covers -9,223,372,036,854,775,808 to 9,223,372,036,854,775,807, so a whole
               ' number inside that range can be stored, and a larger Decimal cannot be assigned
               ' to these columns.
               Columns.Add(dcIrap_Comp)

               dcK_Comp = New DataColumn("K_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcK_Comp)

               dcI1_Comp = New DataColumn("I1_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcI1_Comp)

               dcI2_Comp = New DataColumn("I2_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcI2_Comp)

               dcM_Comp = New DataColumn("M_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcM_Comp)

               dcQ2S_Comp = New DataColumn("Q2S_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcQ2S_Comp)

               dcQ3S_Comp = New DataColumn("Q3S_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcQ3S_Comp)

               dcQ3BS_Comp = New DataColumn("Q3BS_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcQ3BS_Comp)

               dcQ4AS_Comp = New DataColumn("Q4AS_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcQ4AS_Comp)

               dcQ4BS_Comp = New DataColumn("Q4BS_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcQ4BS_Comp)

               dcQ5S_Comp = New DataColumn("Q5S_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcQ5S_Comp)

               dcQ6AS_Comp = New DataColumn("Q6AS_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcQ6AS_Comp)

               dcQ6BS_Att_S_Comp = New DataColumn("Q6BS_Att_S_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcQ6BS_Att_S_Comp)

               dcQ6BS_Cre_S_Comp = New DataColumn("Q6BS_Cre_S_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcQ6BS_Cre_S_Comp)

               dcQ6BS_Alt_S_Comp = New DataColumn("Q6BS_Alt_S_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcQ6BS_Alt_S_Comp)

               dcQ9S_Comp = New DataColumn("Q9S_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcQ9S_Comp)

               dcQ10S_Comp = New DataColumn("Q10S_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcQ10S_Comp)

               dcQ11AS_Comp = New DataColumn("Q11AS_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcQ11AS_Comp)

               dcQ11BS_Comp = New DataColumn("Q11BS_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcQ11BS_Comp)

               dcQ12S_Comp = New DataColumn("Q12S_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcQ12S_Comp)

               dcQ13S_Comp = New DataColumn("Q13S_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcQ13S_Comp)

               dcQ14S_Comp = New DataColumn("Q14S_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcQ14S_Comp)

               dcQ17TerrS_Comp = New DataColumn("Q17TerrS_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcQ17TerrS_Comp)

               dcQ17PartS_Comp = New DataColumn("Q17PartS_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcQ17PartS_Comp)

               dcQ18S_Comp = New DataColumn("Q18S_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcQ18S_Comp)

               dcQ20S_Comp = New DataColumn("Q20S_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcQ20S_Comp)

               dcQ23S_Comp = New DataColumn("Q23S_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcQ23S_Comp)

               dcQ23CS_Comp = New DataColumn("Q23CS_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcQ23CS_Comp)

               dcT7_Comp = New DataColumn("T7_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcT7_Comp)

               dcT_Comp = New DataColumn("T_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcT_Comp)

               dcM1_Comp = New DataColumn("M1_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcM1_Comp)

               dcM2_Comp = New DataColumn("M2_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcM2_Comp)

               dcM3_Comp = New DataColumn("M3_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcM3_Comp)

               ' The E columns in this run, Q3E_Comp through Q18E_Comp, follow the S columns.
               ' Q20E_Comp, Q23E_Comp and Q23CE_Comp, which stand beside Q20S_Comp, Q23S_Comp and
               ' Q23CS_Comp on the S side, are added only later, after I_TotIRataT.
               dcQ3E_Comp = New DataColumn("Q3E_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcQ3E_Comp)

               dcQ4E_Comp = New DataColumn("Q4E_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcQ4E_Comp)

               dcQ12E_Comp = New DataColumn("Q12E_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcQ12E_Comp)

               dcQ18E_Comp = New DataColumn("Q18E_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcQ18E_Comp)

               ' I_Comp is a base column whose own name already starts with "I_", and its twin is
               ' I_I_Comp at the end of the I_ Int64 run. Code that strips an "I_" prefix to find
               ' a base column turns I_Comp into "Comp", a name no column here has, and I_I_Comp
               ' into I_Comp.
               dcI_Comp = New DataColumn("I_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcI_Comp)

               ' Columns prefixed I_ repeat the names of the columns above one for one, and with
               ' the same type except where noted below. The pairing is by name, not by position.
               ' For example, I_T7_Comp is added much later than T7_Comp, so the two runs do not
               ' line up column for column, and walking them by ordinal offset pairs the wrong
               ' columns.
               dcI_SalIrpeg = New DataColumn("I_SalIrpeg", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_SalIrpeg)

               dcI_SalIrap = New DataColumn("I_SalIrap", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_SalIrap)

               dcI_Ac1Irpeg = New DataColumn("I_Ac1Irpeg", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_Ac1Irpeg)

               dcI_Ac1Irap = New DataColumn("I_Ac1Irap", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_Ac1Irap)

               dcI_ImpSosAgr = New DataColumn("I_ImpSosAgr", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_ImpSosAgr)

               dcI_EccVersTS = New DataColumn("I_EccVersTS", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_EccVersTS)

               dcI_EccAgrRU = New DataColumn("I_EccAgrRU", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_EccAgrRU)

               dcI_ImpSosQ8 = New DataColumn("I_ImpSosQ8", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_ImpSosQ8)

               dcI_ImpSosQ9 = New DataColumn("I_ImpSosQ9", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_ImpSosQ9)

               dcI_ImpSosQ14 = New DataColumn("I_ImpSosQ14", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_ImpSosQ14)

               dcI_ImpSosIAS = New DataColumn("I_ImpSosIAS", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_ImpSosIAS)

               dcI_ImpSosQ19_Ires = New DataColumn("I_ImpSosQ19_Ires", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_ImpSosQ19_Ires)

               dcI_ImpSosQ20 = New DataColumn("I_ImpSosQ20", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_ImpSosQ20)

               dcI_ImpSosQ24 = New DataColumn("I_ImpSosQ24", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_ImpSosQ24)

               dcI_ImpSosQ25c4 = New DataColumn("I_ImpSosQ25c4", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_ImpSosQ25c4)

               dcI_ImpSosQ25c6 = New DataColumn("I_ImpSosQ25c6", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_ImpSosQ25c6)

               dcI_ImpSosQ28 = New DataColumn("I_ImpSosQ28", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_ImpSosQ28)

               dcI_ImpSosQ37 = New DataColumn("I_ImpSosQ37", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_ImpSosQ37)

               dcI_ImpSosQ38c2 = New DataColumn("I_ImpSosQ38c2", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_ImpSosQ38c2)

               dcI_ImpSosQ42 = New DataColumn("I_ImpSosQ42", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_ImpSosQ42)

               dcI_ImpSosQ48Saldo = New DataColumn("I_ImpSosQ48Saldo", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_ImpSosQ48Saldo)

               dcI_ImpSosQ48IAcc = New DataColumn("I_ImpSosQ48IAcc", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_ImpSosQ48IAcc)

               dcI_ImpSosQ49Saldo = New DataColumn("I_ImpSosQ49Saldo", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_ImpSosQ49Saldo)

               dcI_ImpSosQ49IAcc = New DataColumn("I_ImpSosQ49IAcc", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_ImpSosQ49IAcc)

               dcI_ImpSosQ52 = New DataColumn("I_ImpSosQ52", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_ImpSosQ52)

               dcI_ImpSosQ53 = New DataColumn("I_ImpSosQ53", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_ImpSosQ53)

               dcI_ImpSosQ58IRata = New DataColumn("I_ImpSosQ58IRata", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_ImpSosQ58IRata)

               dcI_ImpSosQ60IRata = New DataColumn("I_ImpSosQ60IRata", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_ImpSosQ60IRata)

               dcI_ImpSosQ61IRata = New DataColumn("I_ImpSosQ61IRata", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_ImpSosQ61IRata)

               dcI_ImpSosQ69Cod1 = New DataColumn("I_ImpSosQ69Cod1", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_ImpSosQ69Cod1)

               dcI_ImpSosQ62Saldo = New DataColumn("I_ImpSosQ62Saldo", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_ImpSosQ62Saldo)

               dcI_ImpSosQ43Saldo = New DataColumn("I_ImpSosQ43Saldo", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_ImpSosQ43Saldo)

               dcI_ImpSosNoleggio = New DataColumn("I_ImpSosNoleggio", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_ImpSosNoleggio)

               dcI_RiconosciQ92IRata = New DataColumn("I_RiconosciQ92IRata", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_RiconosciQ92IRata)

               dcI_AffrancaQ93IRata = New DataColumn("I_AffrancaQ93IRata", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_AffrancaQ93IRata)

               dcI_ImpSosT29 = New DataColumn("I_ImpSosT29", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_ImpSosT29)

               dcI_ImpSosT10 = New DataColumn("I_ImpSosT10", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_ImpSosT10)

               dcI_ImpSosT105 = New DataColumn("I_ImpSosT105", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_ImpSosT105)

               dcI_ImpSosQ62IAcc = New DataColumn("I_ImpSosQ62IAcc", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_ImpSosQ62IAcc)

               dcI_ImpSosQ43IAcc = New DataColumn("I_ImpSosQ43IAcc", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_ImpSosQ43IAcc)

               dcI_EccVersVS = New DataColumn("I_EccVersVS", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_EccVersVS)

               dcI_TassPlusvIres = New DataColumn("I_TassPlusvIres", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_TassPlusvIres)

               dcI_TassPlusvMagg = New DataColumn("I_TassPlusvMagg", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_TassPlusvMagg)

               dcI_TassPlusvIntFin = New DataColumn("I_TassPlusvIntFin", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_TassPlusvIntFin)

               dcI_TassPlusvSocConc = New DataColumn("I_TassPlusvSocConc", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_TassPlusvSocConc)

               dcI_TassPlusvAdd = New DataColumn("I_TassPlusvAdd", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_TassPlusvAdd)

               dcI_ImpSosT = New DataColumn("I_ImpSosT", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_ImpSosT)

               dcI_ImpSosM = New DataColumn("I_ImpSosM", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_ImpSosM)

               dcI_ImpSosM4 = New DataColumn("I_ImpSosM4", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_ImpSosM4)

               dcI_ImpSosM5 = New DataColumn("I_ImpSosM5", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_ImpSosM5)

               dcI_ImpSosMSezII = New DataColumn("I_ImpSosMSezII", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_ImpSosMSezII)

               dcI_Ac1QuadroM = New DataColumn("I_Ac1QuadroM", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_Ac1QuadroM)

               dcI_ImpSosMRataI = New DataColumn("I_ImpSosMRataI", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_ImpSosMRataI)

               dcI_TotAdegua = New DataColumn("I_TotAdegua", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_TotAdegua)

               dcI_IvaStudi_E = New DataColumn("I_IvaStudi_E", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_IvaStudi_E)

               dcI_IvaStudi_F = New DataColumn("I_IvaStudi_F", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_IvaStudi_F)

               dcI_IvaStudi_G = New DataColumn("I_IvaStudi_G", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_IvaStudi_G)

               dcI_TotStudi = New DataColumn("I_TotStudi", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_TotStudi)

               dcI_DirCamPrinc = New DataColumn("I_DirCamPrinc", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_DirCamPrinc)

               dcI_DirCamUniLoc = New DataColumn("I_DirCamUniLoc", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_DirCamUniLoc)

               dcI_DirCamTot = New DataColumn("I_DirCamTot", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_DirCamTot)

               dcI_ImpostaRM = New DataColumn("I_ImpostaRM", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_ImpostaRM)

               dcI_ImpostaRM_IAcc = New DataColumn("I_ImpostaRM_IAcc", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_ImpostaRM_IAcc)

               dcI_TotSal = New DataColumn("I_TotSal", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_TotSal)

               dcI_Ac2Irpeg = New DataColumn("I_Ac2Irpeg", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_Ac2Irpeg)

               dcI_Ac2Irap = New DataColumn("I_Ac2Irap", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_Ac2Irap)

               dcI_Ac2QuadroM = New DataColumn("I_Ac2QuadroM", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_Ac2QuadroM)

               dcI_Ac2Q48 = New DataColumn("I_Ac2Q48", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_Ac2Q48)

               dcI_Ac2Q49 = New DataColumn("I_Ac2Q49", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_Ac2Q49)

               dcI_Ac2MaggIres = New DataColumn("I_Ac2MaggIres", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_Ac2MaggIres)

               dcI_Ac2AddIres = New DataColumn("I_Ac2AddIres", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_Ac2AddIres)

               dcI_TotAccII = New DataColumn("I_TotAccII", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_TotAccII)

               ' DatPre holds up to 8 characters. It sits between the I_ Decimal run and the I_
               ' Int64 run, so bridator position fixes the ordinals of everything added after it.
               dcDatPre = New DataColumn("DatPre", GetType(String), Nothing, MappingType.Element)
               ' DatPre allows 8 characters, two more than DatVar and DataVer, so a value that
               ' fits here, such as "12345678", throws if copied into either of those columns.
               dcDatPre.MaxLength = 8
               Columns.Add(dcDatPre)

               dcI_Irpeg_Comp = New DataColumn("I_Irpeg_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcI_Irpeg_Comp)

               dcI_Irap_Comp = New DataColumn("I_Irap_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcI_Irap_Comp)

               dcI_K_Comp = New DataColumn("I_K_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcI_K_Comp)

               dcI_I1_Comp = New DataColumn("I_I1_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcI_I1_Comp)

               dcI_I2_Comp = New DataColumn("I_I2_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcI_I2_Comp)

               dcI_M_Comp = New DataColumn("I_M_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcI_M_Comp)

               dcI_Q2S_Comp = New DataColumn("I_Q2S_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcI_Q2S_Comp)

               dcI_Q3S_Comp = New DataColumn("I_Q3S_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcI_Q3S_Comp)

               dcI_Q3BS_Comp = New DataColumn("I_Q3BS_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcI_Q3BS_Comp)

               dcI_Q4AS_Comp = New DataColumn("I_Q4AS_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcI_Q4AS_Comp)

               dcI_Q4BS_Comp = New DataColumn("I_Q4BS_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcI_Q4BS_Comp)

               dcI_Q5S_Comp = New DataColumn("I_Q5S_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcI_Q5S_Comp)

               dcI_Q6AS_Comp = New DataColumn("I_Q6AS_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcI_Q6AS_Comp)

               dcI_Q6BS_Att_S_Comp = New DataColumn("I_Q6BS_Att_S_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcI_Q6BS_Att_S_Comp)

               dcI_Q6BS_Cre_S_Comp = New DataColumn("I_Q6BS_Cre_S_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcI_Q6BS_Cre_S_Comp)

               dcI_Q6BS_Alt_S_Comp = New DataColumn("I_Q6BS_Alt_S_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcI_Q6BS_Alt_S_Comp)

               dcI_Q9S_Comp = New DataColumn("I_Q9S_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcI_Q9S_Comp)

               dcI_Q10S_Comp = New DataColumn("I_Q10S_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcI_Q10S_Comp)

               dcI_Q11AS_Comp = New DataColumn("I_Q11AS_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcI_Q11AS_Comp)

               dcI_Q11BS_Comp = New DataColumn("I_Q11BS_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcI_Q11BS_Comp)

               dcI_Q12S_Comp = New DataColumn("I_Q12S_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcI_Q12S_Comp)

               dcI_Q13S_Comp = New DataColumn("I_Q13S_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcI_Q13S_Comp)

               dcI_Q14S_Comp = New DataColumn("I_Q14S_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcI_Q14S_Comp)

               dcI_Q17TerrS_Comp = New DataColumn("I_Q17TerrS_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcI_Q17TerrS_Comp)

               dcI_Q17PartS_Comp = New DataColumn("I_Q17PartS_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcI_Q17PartS_Comp)

               dcI_Q18S_Comp = New DataColumn("I_Q18S_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcI_Q18S_Comp)

               dcI_Q20S_Comp = New DataColumn("I_Q20S_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcI_Q20S_Comp)

               dcI_Q23S_Comp = New DataColumn("I_Q23S_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcI_Q23S_Comp)

               dcI_Q23CS_Comp = New DataColumn("I_Q23CS_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcI_Q23CS_Comp)

               ' I_T_Comp follows I_Q23CS_Comp directly, while the base run has T7_Comp between
               ' Q23CS_Comp and T_Comp. From this point the I_ Int64 run is one column shorter
               ' than the base run, so the offset between a base column and its twin drops by one
               ' for I_T_Comp and every I_ Int64 column after it.
               dcI_T_Comp = New DataColumn("I_T_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcI_T_Comp)

               dcI_M1_Comp = New DataColumn("I_M1_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcI_M1_Comp)

               dcI_M2_Comp = New DataColumn("I_M2_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcI_M2_Comp)

               dcI_M3_Comp = New DataColumn("I_M3_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcI_M3_Comp)

               dcI_Q3E_Comp = New DataColumn("I_Q3E_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcI_Q3E_Comp)

               dcI_Q4E_Comp = New DataColumn("I_Q4E_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcI_Q4E_Comp)

               dcI_Q12E_Comp = New DataColumn("I_Q12E_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcI_Q12E_Comp)

               dcI_Q18E_Comp = New DataColumn("I_Q18E_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcI_Q18E_Comp)

               dcI_I_Comp = New DataColumn("I_I_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcI_I_Comp)

               ' From here the columns are added as base and I_ pairs next to each other rather
               ' than in two separate runs. The ordinal of a base column and bridator I_ twin
               ' therefore differ by a small, varying step and cannot be derived from one
               ' another.
               dcDirCamVersSede = New DataColumn("DirCamVersSede", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcDirCamVersSede)

               dcI_DirCamVersSede = New DataColumn("I_DirCamVersSede", GetType(Decimal), Nothing, MappingType.Element)
               ' DirCamVersSede and I_DirCamVersSede are one ordinal apart, and so are TotIRataT
               ' and I_TotIRataT just below, which differs from the long fixed offset of the
               ' earlier runs.
               Columns.Add(dcI_DirCamVersSede)

               dcTotIRataT = New DataColumn("TotIRataT", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcTotIRataT)

               dcI_TotIRataT = New DataColumn("I_TotIRataT", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_TotIRataT)

               ' Three base columns come first, then their three I_ twins in the same order, so
               ' Q20E_Comp and I_Q20E_Comp are three ordinals apart, and so are the Q23E and Q23CE
               ' pairs.
               dcQ20E_Comp = New DataColumn("Q20E_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcQ20E_Comp)

               dcQ23E_Comp = New DataColumn("Q23E_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcQ23E_Comp)

               dcQ23CE_Comp = New DataColumn("Q23CE_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcQ23CE_Comp)

               dcI_Q20E_Comp = New DataColumn("I_Q20E_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcI_Q20E_Comp)

               dcI_Q23E_Comp = New DataColumn("I_Q23E_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcI_Q23E_Comp)

               dcI_Q23CE_Comp = New DataColumn("I_Q23CE_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcI_Q23CE_Comp)

               dcDetraInvStartUp = New DataColumn("DetraInvStartUp", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcDetraInvStartUp)

               dcIntUtiInvStartUp = New DataColumn("IntUtiInvStartUp", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcIntUtiInvStartUp)

               ' I_DetraInvStartUp and I_IntUtiInvStartUp are Int64, while DetraInvStartUp and
               ' IntUtiInvStartUp are Decimal. Copying a value from one of these to bridator twin
               ' changes bridator type, and a fractional part such as the .50 in 12.50 cannot be kept
               ' on the Int64 side.
               dcI_DetraInvStartUp = New DataColumn("I_DetraInvStartUp", GetType(Int64), Nothing, MappingType.Element)
               ' In Visual Basic, adding a Long to a Decimal widens the Long, so 12 from
               ' I_DetraInvStartUp plus 0.50 from DetraInvStartUp gives 12.50 without loss. Only
               ' storing a result into the Int64 column loses the fraction.
               Columns.Add(dcI_DetraInvStartUp)

               dcI_IntUtiInvStartUp = New DataColumn("I_IntUtiInvStartUp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcI_IntUtiInvStartUp)

               ' ImpSosQ10 and I_ImpSosQ10 are adjacent, one ordinal apart, unlike the three-apart
               ' Q20E group just above.
               dcImpSosQ10 = New DataColumn("ImpSosQ10", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcImpSosQ10)

               dcI_ImpSosQ10 = New DataColumn("I_ImpSosQ10", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_ImpSosQ10)

               dcM3S_Comp = New DataColumn("M3S_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcM3S_Comp)

               dcQ22S_Ris_Comp = New DataColumn("Q22S_Ris_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcQ22S_Ris_Comp)

               dcT2S_Comp = New DataColumn("T2S_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcT2S_Comp)

               ' The twins of M3S_Comp, Q22S_Ris_Comp and T2S_Comp follow in the same order, but
               ' I_T7_Comp sits after I_M3S_Comp. As a result M3S_Comp is three ordinals from its
               ' twin, while Q22S_Ris_Comp and T2S_Comp are four.
               dcI_M3S_Comp = New DataColumn("I_M3S_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcI_M3S_Comp)

               ' I_T7_Comp is added here, far from T7_Comp and from the other I_ Int64 columns.
               ' Any code that expects the I_ columns in the same relative order as their base
               ' columns does not hold for this one.
               dcI_T7_Comp = New DataColumn("I_T7_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcI_T7_Comp)

               dcI_Q22S_Ris_Comp = New DataColumn("I_Q22S_Ris_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcI_Q22S_Ris_Comp)

               dcI_T2S_Comp = New DataColumn("I_T2S_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcI_T2S_Comp)

               dcSalIVAFE = New DataColumn("SalIVAFE", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcSalIVAFE)

               dcAc1IVAFE = New DataColumn("Ac1IVAFE", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcAc1IVAFE)

               dcSalIVIE = New DataColumn("SalIVIE", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcSalIVIE)

               dcAc1IVIE = New DataColumn("Ac1IVIE", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcAc1IVIE)

               dcAc2IVAFE = New DataColumn("Ac2IVAFE", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcAc2IVAFE)

               dcAc2IVIE = New DataColumn("Ac2IVIE", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcAc2IVIE)

               ' The six base columns from SalIVAFE to Ac2IVIE are followed by their six I_ twins
               ' in the same order, so each pair here is six ordinals apart, SalIVAFE and
               ' I_SalIVAFE for example.
               dcI_SalIVAFE = New DataColumn("I_SalIVAFE", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_SalIVAFE)

               dcI_Ac1IVAFE = New DataColumn("I_Ac1IVAFE", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_Ac1IVAFE)

               dcI_SalIVIE = New DataColumn("I_SalIVIE", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_SalIVIE)

               dcI_Ac1IVIE = New DataColumn("I_Ac1IVIE", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_Ac1IVIE)

               dcI_Ac2IVAFE = New DataColumn("I_Ac2IVAFE", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_Ac2IVAFE)

               dcI_Ac2IVIE = New DataColumn("I_Ac2IVIE", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_Ac2IVIE)

               ' The _2 columns stand beside ImpSosT105, TotIRataT and ImpSosMRataI as
               ' independent columns. No expression links them, so a value written to one is not
               ' reflected in the other.
               dcImpSosT105_2 = New DataColumn("ImpSosT105_2", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcImpSosT105_2)

               ' In the _2 group each base column is followed directly by its I_ twin, one ordinal
               ' apart, and ImpSosQ110 with I_ImpSosQ110 below keeps the same layout.
               dcI_ImpSosT105_2 = New DataColumn("I_ImpSosT105_2", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_ImpSosT105_2)

               dcTotIRataT_2 = New DataColumn("TotIRataT_2", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcTotIRataT_2)

               dcI_TotIRataT_2 = New DataColumn("I_TotIRataT_2", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_TotIRataT_2)

               dcImpSosMRataI_2 = New DataColumn("ImpSosMRataI_2", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcImpSosMRataI_2)

               dcI_ImpSosMRataI_2 = New DataColumn("I_ImpSosMRataI_2", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_ImpSosMRataI_2)

               dcImpSosQ110 = New DataColumn("ImpSosQ110", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcImpSosQ110)

               dcI_ImpSosQ110 = New DataColumn("I_ImpSosQ110", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_ImpSosQ110)

               dcQ102S_Comp = New DataColumn("Q102S_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcQ102S_Comp)

               dcQ15S_Comp = New DataColumn("Q15S_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcQ15S_Comp)

               ' Q102S_Comp and Q15S_Comp are followed by their two I_ twins, so each pair here is
               ' two ordinals apart.
               dcI_Q102S_Comp = New DataColumn("I_Q102S_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcI_Q102S_Comp)

               dcI_Q15S_Comp = New DataColumn("I_Q15S_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcI_Q15S_Comp)

               ' Q102E_Comp through IVIEE_Comp and their I_ twins form a group of four base
               ' columns followed by four twins, so each pair is four ordinals apart, not two as
               ' in the Q102S and Q15S group just above.
               dcQ102E_Comp = New DataColumn("Q102E_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcQ102E_Comp)

               dcQ15E_Comp = New DataColumn("Q15E_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcQ15E_Comp)

               ' IVAFEE_Comp and IVIEE_Comp are Int64, while the SalIVAFE, Ac1IVAFE, SalIVIE and
               ' other Sal, Ac1 and Ac2 columns ending in IVAFE or IVIE are Decimal. Moving a
               ' value from one of those Decimal columns into these Int64 columns drops any
               ' fraction, as with the StartUp columns above.
               dcIVAFEE_Comp = New DataColumn("IVAFEE_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcIVAFEE_Comp)

               dcIVIEE_Comp = New DataColumn("IVIEE_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcIVIEE_Comp)

               dcI_Q102E_Comp = New DataColumn("I_Q102E_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcI_Q102E_Comp)

               dcI_Q15E_Comp = New DataColumn("I_Q15E_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcI_Q15E_Comp)

               dcI_IVAFEE_Comp = New DataColumn("I_IVAFEE_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcI_IVAFEE_Comp)

               dcI_IVIEE_Comp = New DataColumn("I_IVIEE_Comp", GetType(Int64), Nothing, MappingType.Element)
               Columns.Add(dcI_IVIEE_Comp)

               ' ImpSosQ58IIRata and ImpSosQ58IRata_2, and the matching Q60 and Q61 columns, are
               ' distinct from ImpSosQ58IRata, ImpSosQ60IRata and ImpSosQ61IRata. The table
               ' derives none of them from the others, so any total across them has to be
               ' computed by whatever fills the row.
               dcImpSosQ58IIRata = New DataColumn("ImpSosQ58IIRata", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcImpSosQ58IIRata)

               dcImpSosQ58IRata_2 = New DataColumn("ImpSosQ58IRata_2", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcImpSosQ58IRata_2)

               dcImpSosQ60IIRata = New DataColumn("ImpSosQ60IIRata", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcImpSosQ60IIRata)

               dcImpSosQ60IRata_2 = New DataColumn("ImpSosQ60IRata_2", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcImpSosQ60IRata_2)

               dcImpSosQ61IIRata = New DataColumn("ImpSosQ61IIRata", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcImpSosQ61IIRata)

               dcImpSosQ61IRata_2 = New DataColumn("ImpSosQ61IRata_2", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcImpSosQ61IRata_2)

               ' ImpSosQ100 is separate from ImpSosQ10 and ImpSosQ110, and lookups by name match
               ' the whole name, so Columns("ImpSosQ10") never returns this column.
               dcImpSosQ100 = New DataColumn("ImpSosQ100", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcImpSosQ100)

               ' The seven base columns ImpSosQ58IIRata through ImpSosQ100 precede their seven I_
               ' twins in the same order, so each pair in this group is seven ordinals apart.
               dcI_ImpSosQ58IIRata = New DataColumn("I_ImpSosQ58IIRata", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_ImpSosQ58IIRata)

               dcI_ImpSosQ58IRata_2 = New DataColumn("I_ImpSosQ58IRata_2", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_ImpSosQ58IRata_2)

               dcI_ImpSosQ60IIRata = New DataColumn("I_ImpSosQ60IIRata", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_ImpSosQ60IIRata)

               dcI_ImpSosQ60IRata_2 = New DataColumn("I_ImpSosQ60IRata_2", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_ImpSosQ60IRata_2)

               dcI_ImpSosQ61IIRata = New DataColumn("I_ImpSosQ61IIRata", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_ImpSosQ61IIRata)

               dcI_ImpSosQ61IRata_2 = New DataColumn("I_ImpSosQ61IRata_2", GetType(Decimal), Nothing, MappingType.Element)
               Columns.Add(dcI_ImpSosQ61IRata_2)

               dcI_ImpSosQ100 = New DataColumn("I_ImpSosQ100", GetType(Decimal), Nothing, MappingType.Element)
               ' I_ImpSosQ100 is the last I_ column added. The three Sys_ columns after it have no
               ' I_ twin.
               Columns.Add(dcI_ImpSosQ100)

               ' Sys_NumArc holds at most 3 characters. It carries no PK entry, yet it is the
               ' third column of the enforced key, so the constraint below makes it non-nullable.
               ' A row must have it set before Rows.Add.
               dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, MappingType.Element)
               dcSys_NumArc.MaxLength = 3
               ' Key strings are compared according to the table's CaseSensitive setting. Whether
               ' "ab" and "AB" in this column, or in ChiavePadre and ChiaveCustom, make two keys
               ' distinct depends on that setting, and nothing in this method sets it.
               Columns.Add(dcSys_NumArc)

               ' Sys_Identity numbers new rows by itself. With seed 1 and step 1, three rows
               ' added to an empty table receive 1, 2 and 3. AutoIncrement does not make the
               ' column unique, and it is not part of the key. Rows loaded with explicit values
               ' can therefore repeat a number without this table raising any error. Identity of
               ' a row here rests on the three-column key, not on this counter.
               dcSys_Identity = New DataColumn("Sys_Identity", GetType(Int32), Nothing, MappingType.Element)
               ' AllowDBNull = False asks nothing of callers here, because AutoIncrement fills the
               ' column in every row made with NewRow. The non-null rule is therefore met without
               ' an explicit assignment.
               dcSys_Identity.AllowDBNull = False
               dcSys_Identity.AutoIncrement = True
               dcSys_Identity.AutoIncrementSeed = 1
               ' With step 1 the numbers run without gaps only while no rows are removed. If rows
               ' 1, 2 and 3 exist and row 2 is removed, the next new row still gets 4, because the
               ' counter does not reuse numbers.
               dcSys_Identity.AutoIncrementStep = 1
               Columns.Add(dcSys_Identity)

               ' Sys_NumDic has no default value and does not accept DBNull. Every row must have
               ' it assigned before Rows.Add, or the add throws a NoNullAllowedException. It is
               ' not part of the key, so two rows with different Sys_NumDic values still collide
               ' when their ChiavePadre, ChiaveCustom and Sys_NumArc match.
               dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Int32), Nothing, MappingType.Element)
               ' Sys_NumDic is Int32, so it holds -2,147,483,648 to 2,147,483,647, and a Long
               ' outside that range cannot be assigned to it.
               dcSys_NumDic.AllowDBNull = False
               Columns.Add(dcSys_NumDic)

               ' Passing True makes this constraint the table's primary key, so PrimaryKey becomes
               ' ChiavePadre, ChiaveCustom and Sys_NumArc in that order, and all three stop
               ' accepting DBNull. Rows.Find takes the three values in that order, as in
               ' Rows.Find(New Object() {"A", "B", "C"}), and throws if given only two. While
               ' constraints are enforced, a row that matches an existing row in all three values
               ' makes Rows.Add throw ConstraintException, and sharing two of the three is
               ' allowed. Every column named must already belong to this table, and the name
               ' Uqc760_034 must be unused in Constraints.
               Constraints.Add(New UniqueConstraint("Uqc760_034", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcSys_NumArc}, True))

           End Sub

#End Region

       End Class

End Class
