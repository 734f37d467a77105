' Binds a typed data table, nested inside the ds760_289 data set, to its columns by name, so later
' code can reach each column through a field instead of a string lookup. The table class derives
' from DataTableBase and implements IEnumerable, and the data set derives from DataSetBase.
' InitVars reads the table's column collection through MyBase and writes one field per column.
' Those fields are state the table keeps between calls, so they are only as current as the last
' InitVars run. Option Strict Off lets each assignment compile without an explicit conversion from
' the collection's return type, and Option Explicit On means every field named here must be
' declared.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization
Imports System
Imports System.Collections
Imports System.Data


Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_289
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region "Typed DataTable definition"
    Partial Public Class _760_289DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable


#Region "InitVars"
        ''' <summary>
        ''' Caches a reference to each of the table's 252 columns in bridator own field, so the typed
        ''' accessors never have to search the column collection by name. Call it only once the
        ''' columns are in the collection. Any field whose column is not present yet stays Nothing.
        ''' A column that is removed and added again is a new DataColumn object, so the cached field
        ''' keeps pointing at the old one until this method runs again.
        ''' </summary>
        Friend Sub InitVars()
            ' Each statement is independent of the others: it looks up one name and overwrites one
            ' field. The order of the statements therefore has no effect on the result, and
            ' running the method twice simply refreshes every field. MyBase.Columns is used so the
            ' lookup goes to the base class member even if this class declares its own Columns.
            dcFLAG = MyBase.Columns("FLAG")
            ' ChiavePadre, ChiaveCustom and ChiaveMov are three separate columns with their own
            ' fields. The string literal is the only link between a field and its column, so
            ' renaming a column means editing its literal here as well, or the field will not
            ' refer to it.
            dcChiavePadre = MyBase.Columns("ChiavePadre")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcChiaveMov = MyBase.Columns("ChiaveMov")
            ' NEArt8 and NE1_CodFis each stand alone, with no numbered siblings, unlike the groups
            ' that follow.
            dcNEArt8 = MyBase.Columns("NEArt8")
            dcNE1_CodFis = MyBase.Columns("NE1_CodFis")
            ' NE2 through NE6 share one layout of 19 suffixes each, from CodEst through CreInd, so
            ' these five groups give 5 × 19 = 95 of the 252 columns. A suffix added to one group
            ' is not added to the others automatically; each group has to be edited on its own.
            dcNE2_CodEst = MyBase.Columns("NE2_CodEst")
            dcNE2_Anno = MyBase.Columns("NE2_Anno")
            dcNE2_ReddEst = MyBase.Columns("NE2_ReddEst")
            dcNE2_ImpEst = MyBase.Columns("NE2_ImpEst")
            dcNE2_ReddComp = MyBase.Columns("NE2_ReddComp")
            dcNE2_CrArt165 = MyBase.Columns("NE2_CrArt165")
            dcNE2_ImpLorda = MyBase.Columns("NE2_ImpLorda")
            dcNE2_Aliquota = MyBase.Columns("NE2_Aliquota")
            dcNE2_EccImpNaz = MyBase.Columns("NE2_EccImpNaz")
            dcNE2_EccImpEst = MyBase.Columns("NE2_EccImpEst")
            dcNE2_EccImpNazPrec = MyBase.Columns("NE2_EccImpNazPrec")
            dcNE2_EccImpNazNeg = MyBase.Columns("NE2_EccImpNazNeg")
            dcNE2_CrEccNazPrec = MyBase.Columns("NE2_CrEccNazPrec")
            dcNE2_EccImpEstPrec = MyBase.Columns("NE2_EccImpEstPrec")
            dcNE2_CrEccEstPrec = MyBase.Columns("NE2_CrEccEstPrec")
            dcNE2_EccImpNazRes = MyBase.Columns("NE2_EccImpNazRes")
            dcNE2_EccImpEstRes = MyBase.Columns("NE2_EccImpEstRes")
            dcNE2_Debito = MyBase.Columns("NE2_Debito")
            dcNE2_CreInd = MyBase.Columns("NE2_CreInd")
            ' The same 19 suffixes as the NE2 group, in the same order, prefixed NE3.
            dcNE3_CodEst = MyBase.Columns("NE3_CodEst")
            dcNE3_Anno = MyBase.Columns("NE3_Anno")
            dcNE3_ReddEst = MyBase.Columns("NE3_ReddEst")
            dcNE3_ImpEst = MyBase.Columns("NE3_ImpEst")
            dcNE3_ReddComp = MyBase.Columns("NE3_ReddComp")
            dcNE3_CrArt165 = MyBase.Columns("NE3_CrArt165")
            dcNE3_ImpLorda = MyBase.Columns("NE3_ImpLorda")
            dcNE3_Aliquota = MyBase.Columns("NE3_Aliquota")
            dcNE3_EccImpNaz = MyBase.Columns("NE3_EccImpNaz")
            dcNE3_EccImpEst = MyBase.Columns("NE3_EccImpEst")
            dcNE3_EccImpNazPrec = MyBase.Columns("NE3_EccImpNazPrec")
            dcNE3_EccImpNazNeg = MyBase.Columns("NE3_EccImpNazNeg")
            dcNE3_CrEccNazPrec = MyBase.Columns("NE3_CrEccNazPrec")
            dcNE3_EccImpEstPrec = MyBase.Columns("NE3_EccImpEstPrec")
            dcNE3_CrEccEstPrec = MyBase.Columns("NE3_CrEccEstPrec")
            dcNE3_EccImpNazRes = MyBase.Columns("NE3_EccImpNazRes")
            dcNE3_EccImpEstRes = MyBase.Columns("NE3_EccImpEstRes")
            dcNE3_Debito = MyBase.Columns("NE3_Debito")
            dcNE3_CreInd = MyBase.Columns("NE3_CreInd")
            ' NE4 repeats the layout; comparing it line by line with the NE3 block above shows any
            ' suffix left out.
            dcNE4_CodEst = MyBase.Columns("NE4_CodEst")
            dcNE4_Anno = MyBase.Columns("NE4_Anno")
            dcNE4_ReddEst = MyBase.Columns("NE4_ReddEst")
            dcNE4_ImpEst = MyBase.Columns("NE4_ImpEst")
            dcNE4_ReddComp = MyBase.Columns("NE4_ReddComp")
            dcNE4_CrArt165 = MyBase.Columns("NE4_CrArt165")
            dcNE4_ImpLorda = MyBase.Columns("NE4_ImpLorda")
            dcNE4_Aliquota = MyBase.Columns("NE4_Aliquota")
            dcNE4_EccImpNaz = MyBase.Columns("NE4_EccImpNaz")
            dcNE4_EccImpEst = MyBase.Columns("NE4_EccImpEst")
            dcNE4_EccImpNazPrec = MyBase.Columns("NE4_EccImpNazPrec")
            dcNE4_EccImpNazNeg = MyBase.Columns("NE4_EccImpNazNeg")
            dcNE4_CrEccNazPrec = MyBase.Columns("NE4_CrEccNazPrec")
            dcNE4_EccImpEstPrec = MyBase.Columns("NE4_EccImpEstPrec")
            dcNE4_CrEccEstPrec = MyBase.Columns("NE4_CrEccEstPrec")
            dcNE4_EccImpNazRes = MyBase.Columns("NE4_EccImpNazRes")
            dcNE4_EccImpEstRes = MyBase.Columns("NE4_EccImpEstRes")
            dcNE4_Debito = MyBase.Columns("NE4_Debito")
            dcNE4_CreInd = MyBase.Columns("NE4_CreInd")
            ' NE5 follows the same 19-column pattern.
            dcNE5_CodEst = MyBase.Columns("NE5_CodEst")
            dcNE5_Anno = MyBase.Columns("NE5_Anno")
            dcNE5_ReddEst = MyBase.Columns("NE5_ReddEst")
            dcNE5_ImpEst = MyBase.Columns("NE5_ImpEst")
            dcNE5_ReddComp = MyBase.Columns("NE5_ReddComp")
            dcNE5_CrArt165 = MyBase.Columns("NE5_CrArt165")
            dcNE5_ImpLorda = MyBase.Columns("NE5_ImpLorda")
            dcNE5_Aliquota = MyBase.Columns("NE5_Aliquota")
            dcNE5_EccImpNaz = MyBase.Columns("NE5_EccImpNaz")
            dcNE5_EccImpEst = MyBase.Columns("NE5_EccImpEst")
            dcNE5_EccImpNazPrec = MyBase.Columns("NE5_EccImpNazPrec")
            dcNE5_EccImpNazNeg = MyBase.Columns("NE5_EccImpNazNeg")
            dcNE5_CrEccNazPrec = MyBase.Columns("NE5_CrEccNazPrec")
            dcNE5_EccImpEstPrec = MyBase.Columns("NE5_EccImpEstPrec")
            dcNE5_CrEccEstPrec = MyBase.Columns("NE5_CrEccEstPrec")
            dcNE5_EccImpNazRes = MyBase.Columns("NE5_EccImpNazRes")
            dcNE5_EccImpEstRes = MyBase.Columns("NE5_EccImpEstRes")
            dcNE5_Debito = MyBase.Columns("NE5_Debito")
            dcNE5_CreInd = MyBase.Columns("NE5_CreInd")
            ' NE6 closes the five 19-column groups; with the four FLAG and key columns and the two
            ' single columns above, 6 + 95 = 101 fields are set by the end of this group.
            dcNE6_CodEst = MyBase.Columns("NE6_CodEst")
            dcNE6_Anno = MyBase.Columns("NE6_Anno")
            dcNE6_ReddEst = MyBase.Columns("NE6_ReddEst")
            dcNE6_ImpEst = MyBase.Columns("NE6_ImpEst")
            dcNE6_ReddComp = MyBase.Columns("NE6_ReddComp")
            dcNE6_CrArt165 = MyBase.Columns("NE6_CrArt165")
            dcNE6_ImpLorda = MyBase.Columns("NE6_ImpLorda")
            dcNE6_Aliquota = MyBase.Columns("NE6_Aliquota")
            dcNE6_EccImpNaz = MyBase.Columns("NE6_EccImpNaz")
            dcNE6_EccImpEst = MyBase.Columns("NE6_EccImpEst")
            dcNE6_EccImpNazPrec = MyBase.Columns("NE6_EccImpNazPrec")
            dcNE6_EccImpNazNeg = MyBase.Columns("NE6_EccImpNazNeg")
            dcNE6_CrEccNazPrec = MyBase.Columns("NE6_CrEccNazPrec")
            dcNE6_EccImpEstPrec = MyBase.Columns("NE6_EccImpEstPrec")
            dcNE6_CrEccEstPrec = MyBase.Columns("NE6_CrEccEstPrec")
            dcNE6_EccImpNazRes = MyBase.Columns("NE6_EccImpNazRes")
            dcNE6_EccImpEstRes = MyBase.Columns("NE6_EccImpEstRes")
            dcNE6_Debito = MyBase.Columns("NE6_Debito")
            dcNE6_CreInd = MyBase.Columns("NE6_CreInd")
            ' NE7, NE8 and NE9 use a shorter layout of six suffixes: CodEst, EccImpNaz, EccImpEst,
            ' Credito, EccImpNazRes and EccImpEstRes. Credito appears only in these three groups,
            ' while Debito, CreInd and the other NE2-style suffixes do not, so one loop over a
            ' single suffix list would not cover both layouts.
            dcNE7_CodEst = MyBase.Columns("NE7_CodEst")
            dcNE7_EccImpNaz = MyBase.Columns("NE7_EccImpNaz")
            dcNE7_EccImpEst = MyBase.Columns("NE7_EccImpEst")
            dcNE7_Credito = MyBase.Columns("NE7_Credito")
            dcNE7_EccImpNazRes = MyBase.Columns("NE7_EccImpNazRes")
            dcNE7_EccImpEstRes = MyBase.Columns("NE7_EccImpEstRes")
            ' NE8 copies the six-suffix layout of NE7.
            dcNE8_CodEst = MyBase.Columns("NE8_CodEst")
            dcNE8_EccImpNaz = MyBase.Columns("NE8_EccImpNaz")
            dcNE8_EccImpEst = MyBase.Columns("NE8_EccImpEst")
            dcNE8_Credito = MyBase.Columns("NE8_Credito")
            dcNE8_EccImpNazRes = MyBase.Columns("NE8_EccImpNazRes")
            dcNE8_EccImpEstRes = MyBase.Columns("NE8_EccImpEstRes")
            ' NE9 is the last six-suffix group, bringing the running total to 101 + 18 = 119
            ' fields.
            dcNE9_CodEst = MyBase.Columns("NE9_CodEst")
            dcNE9_EccImpNaz = MyBase.Columns("NE9_EccImpNaz")
            dcNE9_EccImpEst = MyBase.Columns("NE9_EccImpEst")
            dcNE9_Credito = MyBase.Columns("NE9_Credito")
            dcNE9_EccImpNazRes = MyBase.Columns("NE9_EccImpNazRes")
            dcNE9_EccImpEstRes = MyBase.Columns("NE9_EccImpEstRes")
            ' A block of 42 columns starts here and is repeated twice with the prefixes shifted by
            ' six: NE10 to NE15, then NE16 to NE21, then NE22 to NE27. Within a block the first
            ' prefix has three columns (CodEst, Art168ter, CasiPar), the next two have nine each,
            ' the next two have eight each and the last has five, so 3 + 9 + 9 + 8 + 8 + 5 = 42.
            dcNE10_CodEst = MyBase.Columns("NE10_CodEst")
            dcNE10_Art168ter = MyBase.Columns("NE10_Art168ter")
            dcNE10_CasiPar = MyBase.Columns("NE10_CasiPar")
            ' Suffixes c1 through c9 give nine columns under NE11; the digit is part of the column
            ' name, so a c10 would need its own line and its own field.
            dcNE11_EccImpNazc1 = MyBase.Columns("NE11_EccImpNazc1")
            dcNE11_EccImpNazc2 = MyBase.Columns("NE11_EccImpNazc2")
            dcNE11_EccImpNazc3 = MyBase.Columns("NE11_EccImpNazc3")
            dcNE11_EccImpNazc4 = MyBase.Columns("NE11_EccImpNazc4")
            dcNE11_EccImpNazc5 = MyBase.Columns("NE11_EccImpNazc5")
            dcNE11_EccImpNazc6 = MyBase.Columns("NE11_EccImpNazc6")
            dcNE11_EccImpNazc7 = MyBase.Columns("NE11_EccImpNazc7")
            dcNE11_EccImpNazc8 = MyBase.Columns("NE11_EccImpNazc8")
            dcNE11_EccImpNazc9 = MyBase.Columns("NE11_EccImpNazc9")
            ' NE12 mirrors NE11 with EccImpEst in place of EccImpNaz, again c1 through c9.
            dcNE12_EccImpEstc1 = MyBase.Columns("NE12_EccImpEstc1")
            dcNE12_EccImpEstc2 = MyBase.Columns("NE12_EccImpEstc2")
            dcNE12_EccImpEstc3 = MyBase.Columns("NE12_EccImpEstc3")
            dcNE12_EccImpEstc4 = MyBase.Columns("NE12_EccImpEstc4")
            dcNE12_EccImpEstc5 = MyBase.Columns("NE12_EccImpEstc5")
            dcNE12_EccImpEstc6 = MyBase.Columns("NE12_EccImpEstc6")
            dcNE12_EccImpEstc7 = MyBase.Columns("NE12_EccImpEstc7")
            dcNE12_EccImpEstc8 = MyBase.Columns("NE12_EccImpEstc8")
            dcNE12_EccImpEstc9 = MyBase.Columns("NE12_EccImpEstc9")
            ' NE13 starts at c2, not c1, so it has eight columns, c2 to c9. There is no
            ' NE13_ImpNazResc1 line, so the digits in this group line up with NE11 only from 2
            ' upward.
            dcNE13_ImpNazResc2 = MyBase.Columns("NE13_ImpNazResc2")
            dcNE13_ImpNazResc3 = MyBase.Columns("NE13_ImpNazResc3")
            dcNE13_ImpNazResc4 = MyBase.Columns("NE13_ImpNazResc4")
            dcNE13_ImpNazResc5 = MyBase.Columns("NE13_ImpNazResc5")
            dcNE13_ImpNazResc6 = MyBase.Columns("NE13_ImpNazResc6")
            dcNE13_ImpNazResc7 = MyBase.Columns("NE13_ImpNazResc7")
            dcNE13_ImpNazResc8 = MyBase.Columns("NE13_ImpNazResc8")
            dcNE13_ImpNazResc9 = MyBase.Columns("NE13_ImpNazResc9")
            ' NE14 has the same c2 to c9 range as NE13, eight columns.
            dcNE14_ImpEstResc2 = MyBase.Columns("NE14_ImpEstResc2")
            dcNE14_ImpEstResc3 = MyBase.Columns("NE14_ImpEstResc3")
            dcNE14_ImpEstResc4 = MyBase.Columns("NE14_ImpEstResc4")
            dcNE14_ImpEstResc5 = MyBase.Columns("NE14_ImpEstResc5")
            dcNE14_ImpEstResc6 = MyBase.Columns("NE14_ImpEstResc6")
            dcNE14_ImpEstResc7 = MyBase.Columns("NE14_ImpEstResc7")
            dcNE14_ImpEstResc8 = MyBase.Columns("NE14_ImpEstResc8")
            dcNE14_ImpEstResc9 = MyBase.Columns("NE14_ImpEstResc9")
            ' NE15 closes the first block with five columns, bringing the total to 119 + 42 = 161.
            dcNE15_TotNaz = MyBase.Columns("NE15_TotNaz")
            dcNE15_TotEst = MyBase.Columns("NE15_TotEst")
            dcNE15_Cred = MyBase.Columns("NE15_Cred")
            dcNE15_ValRif = MyBase.Columns("NE15_ValRif")
            dcNE15_QuoImpBranch = MyBase.Columns("NE15_QuoImpBranch")
            ' A second copy of the 42-column block, with prefix numbers six higher than in the
            ' first: NE16 matches NE10, NE17 matches NE11, and so on up to NE21 matching NE15. A
            ' suffix added to one block has to be added to the matching prefix in the other two
            ' blocks for the three to stay alike.
            dcNE16_CodEst = MyBase.Columns("NE16_CodEst")
            dcNE16_Art168ter = MyBase.Columns("NE16_Art168ter")
            dcNE16_CasiPar = MyBase.Columns("NE16_CasiPar")
            dcNE17_EccImpNazc1 = MyBase.Columns("NE17_EccImpNazc1")
            dcNE17_EccImpNazc2 = MyBase.Columns("NE17_EccImpNazc2")
            dcNE17_EccImpNazc3 = MyBase.Columns("NE17_EccImpNazc3")
            dcNE17_EccImpNazc4 = MyBase.Columns("NE17_EccImpNazc4")
            dcNE17_EccImpNazc5 = MyBase.Columns("NE17_EccImpNazc5")
            dcNE17_EccImpNazc6 = MyBase.Columns("NE17_EccImpNazc6")
            dcNE17_EccImpNazc7 = MyBase.Columns("NE17_EccImpNazc7")
            dcNE17_EccImpNazc8 = MyBase.Columns("NE17_EccImpNazc8")
            dcNE17_EccImpNazc9 = MyBase.Columns("NE17_EccImpNazc9")
            dcNE18_EccImpEstc1 = MyBase.Columns("NE18_EccImpEstc1")
            dcNE18_EccImpEstc2 = MyBase.Columns("NE18_EccImpEstc2")
            dcNE18_EccImpEstc3 = MyBase.Columns("NE18_EccImpEstc3")
            dcNE18_EccImpEstc4 = MyBase.Columns("NE18_EccImpEstc4")
            dcNE18_EccImpEstc5 = MyBase.Columns("NE18_EccImpEstc5")
            dcNE18_EccImpEstc6 = MyBase.Columns("NE18_EccImpEstc6")
            dcNE18_EccImpEstc7 = MyBase.Columns("NE18_EccImpEstc7")
            dcNE18_EccImpEstc8 = MyBase.Columns("NE18_EccImpEstc8")
            dcNE18_EccImpEstc9 = MyBase.Columns("NE18_EccImpEstc9")
            ' NE19 again begins at c2, like NE13.
            dcNE19_ImpNazResc2 = MyBase.Columns("NE19_ImpNazResc2")
            dcNE19_ImpNazResc3 = MyBase.Columns("NE19_ImpNazResc3")
            dcNE19_ImpNazResc4 = MyBase.Columns("NE19_ImpNazResc4")
            dcNE19_ImpNazResc5 = MyBase.Columns("NE19_ImpNazResc5")
            dcNE19_ImpNazResc6 = MyBase.Columns("NE19_ImpNazResc6")
            dcNE19_ImpNazResc7 = MyBase.Columns("NE19_ImpNazResc7")
            dcNE19_ImpNazResc8 = MyBase.Columns("NE19_ImpNazResc8")
            dcNE19_ImpNazResc9 = MyBase.Columns("NE19_ImpNazResc9")
            dcNE20_ImpEstResc2 = MyBase.Columns("NE20_ImpEstResc2")
            dcNE20_ImpEstResc3 = MyBase.Columns("NE20_ImpEstResc3")
            dcNE20_ImpEstResc4 = MyBase.Columns("NE20_ImpEstResc4")
            dcNE20_ImpEstResc5 = MyBase.Columns("NE20_ImpEstResc5")
            dcNE20_ImpEstResc6 = MyBase.Columns("NE20_ImpEstResc6")
            dcNE20_ImpEstResc7 = MyBase.Columns("NE20_ImpEstResc7")
            dcNE20_ImpEstResc8 = MyBase.Columns("NE20_ImpEstResc8")
            dcNE20_ImpEstResc9 = MyBase.Columns("NE20_ImpEstResc9")
            ' NE21 ends the second block; 161 + 42 = 203 fields are set at this point.
            dcNE21_TotNaz = MyBase.Columns("NE21_TotNaz")
            dcNE21_TotEst = MyBase.Columns("NE21_TotEst")
            dcNE21_Cred = MyBase.Columns("NE21_Cred")
            dcNE21_ValRif = MyBase.Columns("NE21_ValRif")
            dcNE21_QuoImpBranch = MyBase.Columns("NE21_QuoImpBranch")
            ' A third copy of the block, NE22 to NE27, with prefixes six above the second.
            dcNE22_CodEst = MyBase.Columns("NE22_CodEst")
            dcNE22_Art168ter = MyBase.Columns("NE22_Art168ter")
            dcNE22_CasiPar = MyBase.Columns("NE22_CasiPar")
            dcNE23_EccImpNazc1 = MyBase.Columns("NE23_EccImpNazc1")
            dcNE23_EccImpNazc2 = MyBase.Columns("NE23_EccImpNazc2")
            dcNE23_EccImpNazc3 = MyBase.Columns("NE23_EccImpNazc3")
            dcNE23_EccImpNazc4 = MyBase.Columns("NE23_EccImpNazc4")
            dcNE23_EccImpNazc5 = MyBase.Columns("NE23_EccImpNazc5")
            dcNE23_EccImpNazc6 = MyBase.Columns("NE23_EccImpNazc6")
            dcNE23_EccImpNazc7 = MyBase.Columns("NE23_EccImpNazc7")
            dcNE23_EccImpNazc8 = MyBase.Columns("NE23_EccImpNazc8")
            dcNE23_EccImpNazc9 = MyBase.Columns("NE23_EccImpNazc9")
            dcNE24_EccImpEstc1 = MyBase.Columns("NE24_EccImpEstc1")
            dcNE24_EccImpEstc2 = MyBase.Columns("NE24_EccImpEstc2")
            dcNE24_EccImpEstc3 = MyBase.Columns("NE24_EccImpEstc3")
            dcNE24_EccImpEstc4 = MyBase.Columns("NE24_EccImpEstc4")
            dcNE24_EccImpEstc5 = MyBase.Columns("NE24_EccImpEstc5")
            dcNE24_EccImpEstc6 = MyBase.Columns("NE24_EccImpEstc6")
            dcNE24_EccImpEstc7 = MyBase.Columns("NE24_EccImpEstc7")
            dcNE24_EccImpEstc8 = MyBase.Columns("NE24_EccImpEstc8")
            dcNE24_EccImpEstc9 = MyBase.Columns("NE24_EccImpEstc9")
            ' NE25 starts at c2, like NE13 and NE19.
            dcNE25_ImpNazResc2 = MyBase.Columns("NE25_ImpNazResc2")
            dcNE25_ImpNazResc3 = MyBase.Columns("NE25_ImpNazResc3")
            dcNE25_ImpNazResc4 = MyBase.Columns("NE25_ImpNazResc4")
            dcNE25_ImpNazResc5 = MyBase.Columns("NE25_ImpNazResc5")
            dcNE25_ImpNazResc6 = MyBase.Columns("NE25_ImpNazResc6")
            dcNE25_ImpNazResc7 = MyBase.Columns("NE25_ImpNazResc7")
            dcNE25_ImpNazResc8 = MyBase.Columns("NE25_ImpNazResc8")
            dcNE25_ImpNazResc9 = MyBase.Columns("NE25_ImpNazResc9")
            dcNE26_ImpEstResc2 = MyBase.Columns("NE26_ImpEstResc2")
            dcNE26_ImpEstResc3 = MyBase.Columns("NE26_ImpEstResc3")
            dcNE26_ImpEstResc4 = MyBase.Columns("NE26_ImpEstResc4")
            dcNE26_ImpEstResc5 = MyBase.Columns("NE26_ImpEstResc5")
            dcNE26_ImpEstResc6 = MyBase.Columns("NE26_ImpEstResc6")
            dcNE26_ImpEstResc7 = MyBase.Columns("NE26_ImpEstResc7")
            dcNE26_ImpEstResc8 = MyBase.Columns("NE26_ImpEstResc8")
            dcNE26_ImpEstResc9 = MyBase.Columns("NE26_ImpEstResc9")
            ' After NE27 the three blocks total 3 × 42 = 126 columns, and the running count is
            ' 245.
            dcNE27_TotNaz = MyBase.Columns("NE27_TotNaz")
            dcNE27_TotEst = MyBase.Columns("NE27_TotEst")
            dcNE27_Cred = MyBase.Columns("NE27_Cred")
            dcNE27_ValRif = MyBase.Columns("NE27_ValRif")
            dcNE27_QuoImpBranch = MyBase.Columns("NE27_QuoImpBranch")
            ' NC1 to NC4 add four columns, giving 249.
            dcNC1 = MyBase.Columns("NC1")
            dcNC2 = MyBase.Columns("NC2")
            dcNC3 = MyBase.Columns("NC3")
            dcNC4 = MyBase.Columns("NC4")
            ' The three Sys_ columns finish the list at 249 + 3 = 252, the count the summary
            ' gives; adding or removing a lookup changes that count.
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_ProcessId = MyBase.Columns("Sys_ProcessId")
            ' Sys_UserNumber is the last lookup, and nothing runs after the assignments, so the
            ' method's only effect is on these fields.
            dcSys_UserNumber = MyBase.Columns("Sys_UserNumber")
        End Sub

#End Region 'InitVars

    End Class

#End Region 'Typed DataTable definition


End Class
