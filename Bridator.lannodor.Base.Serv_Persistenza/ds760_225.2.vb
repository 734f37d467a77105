' Builds the schema of a typed data table for record 760_225. InitClass adds fixed-length string
' columns, Short and Long numeric columns and three system columns in a fixed order, then closes
' with a composite primary key. The column fields it assigns are the same objects the read-only
' properties later hand out, so code that reads or writes rows can index them by DataColumn
' instead of by name. The order of the additions fixes each column's ordinal, and the key
' constraint can only be added once its columns already belong to the table.
Imports System
Imports System.Data

Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_225
	Inherits DataSetBase

#Region " Definizione Tabella "

	''' <summary>
	''' Definisce lo schema della tabella 760_225
	''' </summary>
	Partial Public Class _760_225DataTable
		Inherits DataTableBase
		Implements IEnumerable

#Region " Definizione Strutture dati "

           ''' <summary>
           ''' Every column is created with a Nothing expression, so the table computes nothing
           ''' itself, and each total or derived field (such as SezI_Tot, or NX15 beside NX15_DaGN
           ''' and NX15_DaGC) holds only what callers store in it. Running this method a second time
           ''' on the same table would add columns whose names already exist, which
           ''' DataColumnCollection rejects with a DuplicateNameException.
           ''' </summary>
           Private Sub InitClass()

               ' MappingType.Element makes the column serialize as a child element when the table
               ' is written as XML. With MaxLength 1, assigning a string of two or more characters
               ' to this field is refused.
               dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, MappingType.Element)
               dcFLAG.MaxLength = 1
               Me.Columns.Add(dcFLAG)

               ' DatVar and OraVar are plain strings of at most 6 and 4 characters. The table
               ' neither parses nor validates their content, so any format rules belong to the
               ' code that fills them.
               dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, MappingType.Element)
               dcDatVar.MaxLength = 6
               Me.Columns.Add(dcDatVar)

               dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, MappingType.Element)
               dcOraVar.MaxLength = 4
               Me.Columns.Add(dcOraVar)

               ' Ordinals follow the order of the Add calls: FLAG is 0, DatVar 1, OraVar 2,
               ' FlagEdit 3, ChiavePadre 4, ChiaveCustom 5 and Calc_NX 6. Inserting a column
               ' anywhere above shifts every later ordinal by one, which breaks any code that
               ' addresses columns by index.
               dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, MappingType.Element)
               dcFlagEdit.MaxLength = 1
               Me.Columns.Add(dcFlagEdit)

               dcChiavePadre = New DataColumn("ChiavePadre", GetType(String), Nothing, MappingType.Element)
               dcChiavePadre.MaxLength = 4
               ' The "PK" entry is only metadata attached to the column and enforces nothing on
               ' bridator own. Key uniqueness comes from the constraint at the end of this method.
               ' Values longer than 4 characters are rejected on assignment.
               dcChiavePadre.ExtendedProperties.Add("PK", True)
               Me.Columns.Add(dcChiavePadre)

               ' ChiaveCustom, limited to 3 characters, is the second of the three columns that
               ' the constraint at the end of this method turns into the row identity.
               dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, MappingType.Element)
               dcChiaveCustom.MaxLength = 3
               dcChiaveCustom.ExtendedProperties.Add("PK", True)
               Me.Columns.Add(dcChiaveCustom)

               ' Calc_NX is a Short (Int16), so it accepts only values from -32768 to 32767. Like
               ' the other columns that are neither key columns nor marked AllowDBNull False, it
               ' can hold DBNull.
               dcCalc_NX = New DataColumn("Calc_NX", GetType(Short), Nothing, MappingType.Element)
               Me.Columns.Add(dcCalc_NX)

               ' From here most amount columns are Long (Int64). Many come as a DaGN and DaGC pair
               ' followed by a column without that suffix, but nothing in the schema ties them
               ' together: a pair holding 100 and 250 leaves the following column at whatever was
               ' written there, not 350.
               dcNX1_DaGN = New DataColumn("NX1_DaGN", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX1_DaGN)

               dcNX1_DaGC = New DataColumn("NX1_DaGC", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX1_DaGC)

               dcNX1_ErogDaGN = New DataColumn("NX1_ErogDaGN", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX1_ErogDaGN)

               dcNX1_ErogDaGC = New DataColumn("NX1_ErogDaGC", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX1_ErogDaGC)

               dcTotOneri = New DataColumn("TotOneri", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcTotOneri)

               dcTotErog = New DataColumn("TotErog", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcTotErog)

               dcSezI_Tot = New DataColumn("SezI_Tot", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcSezI_Tot)

               dcSezI_TotErog = New DataColumn("SezI_TotErog", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcSezI_TotErog)

               dcNX7c1 = New DataColumn("NX7c1", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX7c1)

               dcNX7 = New DataColumn("NX7", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX7)

               dcNX8_DaGN3 = New DataColumn("NX8_DaGN3", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX8_DaGN3)

               dcNX8_DaGC3 = New DataColumn("NX8_DaGC3", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX8_DaGC3)

               dcNX8 = New DataColumn("NX8", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX8)

               dcSezII_Tot = New DataColumn("SezII_Tot", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcSezII_Tot)

               dcNX14 = New DataColumn("NX14", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX14)

               dcNX15_DaGN = New DataColumn("NX15_DaGN", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX15_DaGN)

               dcNX15_DaGC = New DataColumn("NX15_DaGC", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX15_DaGC)

               dcNX15 = New DataColumn("NX15", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX15)

               dcSezIII_Tot = New DataColumn("SezIII_Tot", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcSezIII_Tot)

               dcNX21 = New DataColumn("NX21", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX21)

               dcNX22_DaGN = New DataColumn("NX22_DaGN", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX22_DaGN)

               dcNX22_DaGC = New DataColumn("NX22_DaGC", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX22_DaGC)

               ' The _Abruzzo and _Cons variants are independent Long columns, with no expression
               ' or relation linking them to NX22_DaGN or NX22_DaGC.
               dcNX22_DaGN_Abruzzo = New DataColumn("NX22_DaGN_Abruzzo", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX22_DaGN_Abruzzo)

               dcNX22_DaGC_Abruzzo = New DataColumn("NX22_DaGC_Abruzzo", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX22_DaGC_Abruzzo)

               dcNX22_Cons_Abruzzo = New DataColumn("NX22_Cons_Abruzzo", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX22_Cons_Abruzzo)

               dcNX22_Cons = New DataColumn("NX22_Cons", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX22_Cons)

               dcSezIV_Tot = New DataColumn("SezIV_Tot", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcSezIV_Tot)

               dcNX28 = New DataColumn("NX28", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX28)

               dcNX29_DaGN = New DataColumn("NX29_DaGN", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX29_DaGN)

               dcNX29_DaGC = New DataColumn("NX29_DaGC", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX29_DaGC)

               dcNX29 = New DataColumn("NX29", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX29)

               dcSezV_Tot = New DataColumn("SezV_Tot", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcSezV_Tot)

               dcNX35 = New DataColumn("NX35", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX35)

               dcSezVI_Tot = New DataColumn("SezVI_Tot", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcSezVI_Tot)

               dcNX41_DaRX = New DataColumn("NX41_DaRX", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX41_DaRX)

               dcNX41 = New DataColumn("NX41", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX41)

               dcSezVII_Tot = New DataColumn("SezVII_Tot", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcSezVII_Tot)

               dcNX47 = New DataColumn("NX47", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX47)

               dcNX48_DaRX = New DataColumn("NX48_DaRX", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX48_DaRX)

               dcNX48 = New DataColumn("NX48", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX48)

               dcSezVIII_Tot = New DataColumn("SezVIII_Tot", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcSezVIII_Tot)

               dcNX54 = New DataColumn("NX54", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX54)

               ' NX55Saldo, NX55Acconto and NX55c1 to NX55c4 are separate stored values. The
               ' c-numbered suffix is only part of the name and creates no grouping inside the
               ' DataTable.
               dcNX55Saldo = New DataColumn("NX55Saldo", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX55Saldo)

               dcNX55Acconto = New DataColumn("NX55Acconto", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX55Acconto)

               dcNX55c1 = New DataColumn("NX55c1", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX55c1)

               dcNX55c2 = New DataColumn("NX55c2", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX55c2)

               dcNX55c3 = New DataColumn("NX55c3", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX55c3)

               dcNX55c4 = New DataColumn("NX55c4", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX55c4)

               dcEccUtilGN21 = New DataColumn("EccUtilGN21", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcEccUtilGN21)

               dcEccUtilGC21 = New DataColumn("EccUtilGC21", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcEccUtilGC21)

               dcNX56_IAccGN21 = New DataColumn("NX56_IAccGN21", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX56_IAccGN21)

               dcNX56_IAccGC21 = New DataColumn("NX56_IAccGC21", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX56_IAccGC21)

               dcNX56_IIAccGN21 = New DataColumn("NX56_IIAccGN21", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX56_IIAccGN21)

               dcNX56_IIAccGC21 = New DataColumn("NX56_IIAccGC21", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX56_IIAccGC21)

               ' FlagNX56 is a Short, unlike the one-character string flags FLAG and FlagEdit, so
               ' it is assigned and compared as a number.
               dcFlagNX56 = New DataColumn("FlagNX56", GetType(Short), Nothing, MappingType.Element)
               Me.Columns.Add(dcFlagNX56)

               dcNX56c1 = New DataColumn("NX56c1", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX56c1)

               dcNX56c2 = New DataColumn("NX56c2", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX56c2)

               dcNX56c3 = New DataColumn("NX56c3", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX56c3)

               dcEccUtil = New DataColumn("EccUtil", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcEccUtil)

               dcSezIX_Totc1 = New DataColumn("SezIX_Totc1", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcSezIX_Totc1)

               dcSezIX_Totc2 = New DataColumn("SezIX_Totc2", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcSezIX_Totc2)

               dcNX62c1 = New DataColumn("NX62c1", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX62c1)

               dcNX62c2 = New DataColumn("NX62c2", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX62c2)

               dcNX62c3 = New DataColumn("NX62c3", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX62c3)

               dcNX74_DaGN = New DataColumn("NX74_DaGN", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX74_DaGN)

               dcNX74_DaGC = New DataColumn("NX74_DaGC", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX74_DaGC)

               dcNX74 = New DataColumn("NX74", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX74)

               dcSezXII_Tot = New DataColumn("SezXII_Tot", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcSezXII_Tot)

               dcNX80 = New DataColumn("NX80", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX80)

               dcNX81_DaGN = New DataColumn("NX81_DaGN", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX81_DaGN)

               dcNX81_DaGC = New DataColumn("NX81_DaGC", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX81_DaGC)

               dcNX81_DaGN15c1 = New DataColumn("NX81_DaGN15c1", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX81_DaGN15c1)

               dcNX81_DaGC15c1 = New DataColumn("NX81_DaGC15c1", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX81_DaGC15c1)

               dcNX81_ImpDeducibile = New DataColumn("NX81_ImpDeducibile", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX81_ImpDeducibile)

               dcNX81_StartupSoc = New DataColumn("NX81_StartupSoc", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX81_StartupSoc)

               dcSez_XIII_TotDedu = New DataColumn("Sez_XIII_TotDedu", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcSez_XIII_TotDedu)

               dcSez_XIII_TotSoc = New DataColumn("Sez_XIII_TotSoc", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcSez_XIII_TotSoc)

               dcNX87_TotDeducibile = New DataColumn("NX87_TotDeducibile", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX87_TotDeducibile)

               dcNX87_TotSoc = New DataColumn("NX87_TotSoc", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX87_TotSoc)

               dcNX94_DaGN = New DataColumn("NX94_DaGN", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX94_DaGN)

               dcNX94_DaGC = New DataColumn("NX94_DaGC", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX94_DaGC)

               dcNX94_UniDetCons = New DataColumn("NX94_UniDetCons", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX94_UniDetCons)

               dcNX94_UniDet = New DataColumn("NX94_UniDet", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX94_UniDet)

               dcNX94_TotUniDet = New DataColumn("NX94_TotUniDet", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX94_TotUniDet)

               ' All the NumSez counters are Short and limited to -32768 to 32767. Assigning a
               ' larger Long value to one of them fails the conversion when the field is set.
               dcNumSezI_Cons = New DataColumn("NumSezI_Cons", GetType(Short), Nothing, MappingType.Element)
               Me.Columns.Add(dcNumSezI_Cons)

               dcNumSezII = New DataColumn("NumSezII", GetType(Short), Nothing, MappingType.Element)
               Me.Columns.Add(dcNumSezII)

               dcNumSezIII = New DataColumn("NumSezIII", GetType(Short), Nothing, MappingType.Element)
               Me.Columns.Add(dcNumSezIII)

               dcNumSezIV = New DataColumn("NumSezIV", GetType(Short), Nothing, MappingType.Element)
               Me.Columns.Add(dcNumSezIV)

               dcNumSezV = New DataColumn("NumSezV", GetType(Short), Nothing, MappingType.Element)
               Me.Columns.Add(dcNumSezV)

               dcNumSezVI = New DataColumn("NumSezVI", GetType(Short), Nothing, MappingType.Element)
               Me.Columns.Add(dcNumSezVI)

               dcNumSezVII = New DataColumn("NumSezVII", GetType(Short), Nothing, MappingType.Element)
               Me.Columns.Add(dcNumSezVII)

               dcNumSezVIII = New DataColumn("NumSezVIII", GetType(Short), Nothing, MappingType.Element)
               Me.Columns.Add(dcNumSezVIII)

               dcNumSezIX = New DataColumn("NumSezIX", GetType(Short), Nothing, MappingType.Element)
               Me.Columns.Add(dcNumSezIX)

               dcNumSezXA = New DataColumn("NumSezXA", GetType(Short), Nothing, MappingType.Element)
               Me.Columns.Add(dcNumSezXA)

               dcNumSezXB = New DataColumn("NumSezXB", GetType(Short), Nothing, MappingType.Element)
               Me.Columns.Add(dcNumSezXB)

               dcNumSezXI = New DataColumn("NumSezXI", GetType(Short), Nothing, MappingType.Element)
               Me.Columns.Add(dcNumSezXI)

               dcNumSezXII = New DataColumn("NumSezXII", GetType(Short), Nothing, MappingType.Element)
               Me.Columns.Add(dcNumSezXII)

               dcNumSezXIII = New DataColumn("NumSezXIII", GetType(Short), Nothing, MappingType.Element)
               Me.Columns.Add(dcNumSezXIII)

               dcNumSezXIV = New DataColumn("NumSezXIV", GetType(Short), Nothing, MappingType.Element)
               Me.Columns.Add(dcNumSezXIV)

               dcForzaDati = New DataColumn("ForzaDati", GetType(String), Nothing, MappingType.Element)
               dcForzaDati.MaxLength = 1
               Me.Columns.Add(dcForzaDati)

               dcNX56GN21 = New DataColumn("NX56GN21", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX56GN21)

               dcNX56GC21 = New DataColumn("NX56GC21", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX56GC21)

               dcNX56Totale = New DataColumn("NX56Totale", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX56Totale)

               ' The _Ires columns added from here reuse earlier names (NX1_ErogDaGN, NX74, NX15
               ' and others) with a suffix. Each is a distinct column with its own storage, so
               ' writing NX74 leaves NX74_Ires unchanged.
               dcNX1_ErogDaGN_Ires = New DataColumn("NX1_ErogDaGN_Ires", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX1_ErogDaGN_Ires)

               dcNX1_ErogDaGC_Ires = New DataColumn("NX1_ErogDaGC_Ires", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX1_ErogDaGC_Ires)

               dcSezI_TotErog_Ires = New DataColumn("SezI_TotErog_Ires", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcSezI_TotErog_Ires)

               dcNX74_Ires = New DataColumn("NX74_Ires", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX74_Ires)

               dcNX80_Ires = New DataColumn("NX80_Ires", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX80_Ires)

               dcNX81_Ires = New DataColumn("NX81_Ires", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX81_Ires)

               dcNX81Det_Ires = New DataColumn("NX81Det_Ires", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX81Det_Ires)

               dcNX87_Ires = New DataColumn("NX87_Ires", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX87_Ires)

               dcNX87Det_Ires = New DataColumn("NX87Det_Ires", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX87Det_Ires)

               dcNX94_UniDetCons_Ires = New DataColumn("NX94_UniDetCons_Ires", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX94_UniDetCons_Ires)

               dcNX94_TotUniDet_Ires = New DataColumn("NX94_TotUniDet_Ires", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX94_TotUniDet_Ires)

               dcNX15_DaGN_Ires = New DataColumn("NX15_DaGN_Ires", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX15_DaGN_Ires)

               dcNX15_DaGC_Ires = New DataColumn("NX15_DaGC_Ires", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX15_DaGC_Ires)

               dcNX15_Ires = New DataColumn("NX15_Ires", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX15_Ires)

               dcSezIII_Tot_Ires = New DataColumn("SezIII_Tot_Ires", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcSezIII_Tot_Ires)

               dcNX21_Ires = New DataColumn("NX21_Ires", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX21_Ires)

               dcNX22_DaGN_AllSoc = New DataColumn("NX22_DaGN_AllSoc", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX22_DaGN_AllSoc)

               dcNX22_DaGC_AllSoc = New DataColumn("NX22_DaGC_AllSoc", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX22_DaGC_AllSoc)

               dcNX22_AllSoc = New DataColumn("NX22_AllSoc", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX22_AllSoc)

               dcSezIV_AllSoc = New DataColumn("SezIV_AllSoc", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcSezIV_AllSoc)

               dcNX28_c1 = New DataColumn("NX28_c1", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX28_c1)

               dcNX56GN21_ImpSost = New DataColumn("NX56GN21_ImpSost", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX56GN21_ImpSost)

               dcNX56GC21_ImpSost = New DataColumn("NX56GC21_ImpSost", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX56GC21_ImpSost)

               dcNX56c4 = New DataColumn("NX56c4", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX56c4)

               dcSezIX_ImpSost = New DataColumn("SezIX_ImpSost", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcSezIX_ImpSost)

               dcNX62c4 = New DataColumn("NX62c4", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX62c4)

               dcNX74_DaRS = New DataColumn("NX74_DaRS", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX74_DaRS)

               dcNX74Ded = New DataColumn("NX74Ded", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX74Ded)

               dcSezXII_Ded = New DataColumn("SezXII_Ded", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcSezXII_Ded)

               dcNX80Ded = New DataColumn("NX80Ded", GetType(Long), Nothing, MappingType.Element)
               Me.Columns.Add(dcNX80Ded)

               ' The Sys_ columns use the two-argument DataColumn constructor, which keeps the
               ' default Element mapping, so they serialize like the other columns. Sys_NumArc has
               ' no "PK" entry in ExtendedProperties, yet it is part of the unique key below. Code
               ' reading the PK entries therefore finds two columns, while the constraint covers
               ' three.
               dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String))
               dcSys_NumArc.MaxLength = 3
               Me.Columns.Add(dcSys_NumArc)

               ' The table numbers Sys_Identity itself: with seed 1 and step 1, the first, second
               ' and third rows added to an empty table get 1, 2 and 3 without the caller setting
               ' anything. AllowDBNull False means it can never be cleared to DBNull.
               dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer))
               dcSys_Identity.AllowDBNull = False
               dcSys_Identity.AutoIncrement = True
               dcSys_Identity.AutoIncrementSeed = 1
               dcSys_Identity.AutoIncrementStep = 1
               Me.Columns.Add(dcSys_Identity)

               ' Sys_NumDic has AllowDBNull False and no default value, so it must be set before
               ' Rows.Add. A row added without it raises a NoNullAllowedException.
               dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer))
               dcSys_NumDic.AllowDBNull = False
               Me.Columns.Add(dcSys_NumDic)

               ' The final True makes this constraint the table's primary key, which also makes
               ' ChiavePadre, ChiaveCustom and Sys_NumArc non-nullable. With constraints enforced,
               ' adding "A1","X","001" twice raises a ConstraintException, while "A1","X","002"
               ' next to it is accepted. This line must follow the three Columns.Add calls,
               ' because a UniqueConstraint on columns that do not yet belong to the table cannot
               ' be added.
               Me.Constraints.Add(New UniqueConstraint("Uqc760_225", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcSys_NumArc}, True))

           End Sub


#End Region


#Region "Proprieta"
           ''' <summary>
           ''' Each property here returns the DataColumn that InitClass stored in the matching
           ''' field, the same instance held in Columns. Indexing a row with it, as in
           ''' row(table.FLAGColumn), skips the lookup by name and does not depend on the column's
           ''' ordinal.
           ''' </summary>
           Public ReadOnly Property FLAGColumn() As DataColumn
               Get
                   Return dcFLAG
               End Get
           End Property
           ''' <summary>
           ''' Values set through this column are still checked against its 6-character MaxLength by
           ''' the row.
           ''' </summary>
           Public ReadOnly Property DatVarColumn() As DataColumn
               Get
                   Return dcDatVar
               End Get
           End Property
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
           ''' ChiavePadreColumn and ChiaveCustomColumn expose two of the three primary-key columns.
           ''' A change made through them that duplicates another row's key is rejected with a
           ''' ConstraintException when the change is applied to the row.
           ''' </summary>
           Public ReadOnly Property ChiavePadreColumn() As DataColumn
               Get
                   Return dcChiavePadre
               End Get
           End Property
           Public ReadOnly Property ChiaveCustomColumn() As DataColumn
               Get
                   Return dcChiaveCustom
               End Get
           End Property
           ''' <summary>
           ''' Values read through Calc_NXColumn come back as a boxed Int16, or DBNull when unset,
           ''' not as Long like the amount columns that follow.
           ''' </summary>
           Public ReadOnly Property Calc_NXColumn() As DataColumn
               Get
                   Return dcCalc_NX
               End Get
           End Property
           ''' <summary>
           ''' From NX1_DaGNColumn on, the properties expose Int64 columns. A new row holds DBNull
           ''' in them until they are set, so callers converting a value to Long must test for
           ''' DBNull first.
           ''' </summary>
           Public ReadOnly Property NX1_DaGNColumn() As DataColumn
               Get
                   Return dcNX1_DaGN
               End Get
           End Property
           Public ReadOnly Property NX1_DaGCColumn() As DataColumn
               Get
                   Return dcNX1_DaGC
               End Get
           End Property
           Public ReadOnly Property NX1_ErogDaGNColumn() As DataColumn
               Get
                   Return dcNX1_ErogDaGN
               End Get
           End Property
           Public ReadOnly Property NX1_ErogDaGCColumn() As DataColumn
               Get
                   Return dcNX1_ErogDaGC
               End Get
           End Property
           ''' <summary>
           ''' TotOneri and TotErog are stored values, not expressions. Reading them returns
           ''' whatever was last written, however the component columns have changed since.
           ''' </summary>
           Public ReadOnly Property TotOneriColumn() As DataColumn
               Get
                   Return dcTotOneri
               End Get
           End Property
           Public ReadOnly Property TotErogColumn() As DataColumn
               Get
                   Return dcTotErog
               End Get
           End Property
           Public ReadOnly Property SezI_TotColumn() As DataColumn
               Get
                   Return dcSezI_Tot
               End Get
           End Property
           Public ReadOnly Property SezI_TotErogColumn() As DataColumn
               Get
                   Return dcSezI_TotErog
               End Get
           End Property
           Public ReadOnly Property NX7c1Column() As DataColumn
               Get
                   Return dcNX7c1
               End Get
           End Property
           ''' <summary>
           ''' NX7 and NX7c1 are independent columns; the c1 suffix does not make one part of the
           ''' other.
           ''' </summary>
           Public ReadOnly Property NX7Column() As DataColumn
               Get
                   Return dcNX7
               End Get
           End Property
           Public ReadOnly Property NX8_DaGN3Column() As DataColumn
               Get
                   Return dcNX8_DaGN3
               End Get
           End Property
           Public ReadOnly Property NX8_DaGC3Column() As DataColumn
               Get
                   Return dcNX8_DaGC3
               End Get
           End Property
           Public ReadOnly Property NX8Column() As DataColumn
               Get
                   Return dcNX8
               End Get
           End Property
           Public ReadOnly Property SezII_TotColumn() As DataColumn
               Get
                   Return dcSezII_Tot
               End Get
           End Property
           Public ReadOnly Property NX14Column() As DataColumn
               Get
                   Return dcNX14
               End Get
           End Property
           Public ReadOnly Property NX15_DaGNColumn() As DataColumn
               Get
                   Return dcNX15_DaGN
               End Get
           End Property
           Public ReadOnly Property NX15_DaGCColumn() As DataColumn
               Get
                   Return dcNX15_DaGC
               End Get
           End Property
           ''' <summary>
           ''' NX15 sits right after NX15_DaGN and NX15_DaGC only by ordinal position. No rule in
           ''' the table keeps the three consistent.
           ''' </summary>
           Public ReadOnly Property NX15Column() As DataColumn
               Get
                   Return dcNX15
               End Get
           End Property
           Public ReadOnly Property SezIII_TotColumn() As DataColumn
               Get
                   Return dcSezIII_Tot
               End Get
           End Property
           Public ReadOnly Property NX21Column() As DataColumn
               Get
                   Return dcNX21
               End Get
           End Property
           ''' <summary>
           ''' This returns only the base NX22_DaGN column. The _Abruzzo and _AllSoc variants built
           ''' in InitClass are separate columns held in their own fields.
           ''' </summary>
           Public ReadOnly Property NX22_DaGNColumn() As DataColumn
               Get
                   Return dcNX22_DaGN
               End Get
           End Property
#End Region


	End Class

#End Region

End Class
