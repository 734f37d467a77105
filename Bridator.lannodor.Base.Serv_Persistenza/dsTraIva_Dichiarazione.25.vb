' Defines the schema of one table in a dataset: single-character flag strings, two text key
' columns, many whole-number amount columns, a few small-integer and one decimal column, and three
' system columns. InitClass builds every column, adds them to Columns in a fixed order and closes
' with a unique constraint over ChiavePadre, ChiaveCustom and Sys_NumArc. Each read-only accessor
' returns a field that InitClass assigned, so InitClass must run on a table before any accessor is
' used. The table holds stored values only: no column has an expression, so nothing here keeps one
' amount consistent with another.
Imports System
Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class dsTraIva_Dichiarazione
    Inherits DataSetBase

#Region " DataTable "
    Partial Public Class _IVA_017DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Builds the full schema of this table: every column with bridator type and length limits, then
        ''' the unique key. The accessors below return the fields assigned here, so this must run
        ''' before they are used. Calling it a second time on the same table would try to add column
        ''' names that already exist, which DataColumnCollection rejects with a
        ''' DuplicateNameException. Apart from Sys_Identity, Sys_NumDic and the three key columns,
        ''' every column accepts DBNull, so readers must allow for missing values.
        ''' </summary>
        Private Sub InitClass()
            ' All three constructor arguments after the type apply to every column in this method:
            ' Nothing as the expression means the column stores values instead of computing them,
            ' and MappingType.Element writes each value as a child element when the table is
            ' serialised to XML.
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength is checked when a value is assigned. A longer string throws an
            ' ArgumentException rather than being truncated. Every one-character flag column in
            ' this table is held to bridator limit the same way.
            Me.dcFLAG.MaxLength = 1
            ' Ordinals follow the order of Add calls, so FLAG is ordinal 0, DatVar 1, OraVar 2 and
            ' so on. Any code that reads row values by index depends on this sequence, and
            ' inserting a new Add call shifts the ordinal of every column after it.
            Me.Columns.Add(Me.dcFLAG)
            ' DatVar is a plain string, not a date type, so sorting, filtering and comparison on
            ' it are text operations. A six-character value is accepted and a seven-character one
            ' is rejected.
            Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            Me.Columns.Add(Me.dcDatVar)
            ' OraVar is also text, limited to four characters, so a four-character value fits and
            ' a five-character one is rejected on assignment.
            Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            Me.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            Me.Columns.Add(Me.dcFlagEdit)
            Me.dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadre.MaxLength = 4
            ' ExtendedProperties is a free-form table of custom metadata that DataTable does not
            ' interpret itself. Uniqueness is enforced only by the constraint added at the end of
            ' this method, not by this marker.
            Me.dcChiavePadre.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiavePadre)
            ' ChiaveCustom allows seven characters against four for ChiavePadre. Together with
            ' Sys_NumArc it makes up the unique key of each row.
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 7
            ' Only ChiavePadre and ChiaveCustom carry the PK marker. Sys_NumArc joins them in the
            ' unique constraint at the end of the method but has no such entry.
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiaveCustom)
            ' ForzaDati follows the same one-character string rule as FLAG and FlagEdit.
            Me.dcForzaDati = New DataColumn("ForzaDati", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcForzaDati.MaxLength = 1
            Me.Columns.Add(Me.dcForzaDati)
            ' CalcF is an Int16 column, not a string flag, so it holds numbers from -32768 to
            ' 32767 instead of a single character.
            Me.dcCalcF = New DataColumn("CalcF", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCalcF)
            ' From here the amounts are Int64 columns, so they hold whole numbers only. Imp and
            ' Iva columns come in pairs numbered 1 to 13, one pair per number.
            Me.dcF1Imp = New DataColumn("F1Imp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF1Imp)
            Me.dcF1Iva = New DataColumn("F1Iva", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF1Iva)
            Me.dcF2Imp = New DataColumn("F2Imp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF2Imp)
            Me.dcF2Iva = New DataColumn("F2Iva", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF2Iva)
            Me.dcF3Imp = New DataColumn("F3Imp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF3Imp)
            Me.dcF3Iva = New DataColumn("F3Iva", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF3Iva)
            Me.dcF4Imp = New DataColumn("F4Imp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF4Imp)
            Me.dcF4Iva = New DataColumn("F4Iva", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF4Iva)
            Me.dcF5Imp = New DataColumn("F5Imp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF5Imp)
            Me.dcF5Iva = New DataColumn("F5Iva", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF5Iva)
            Me.dcF6Imp = New DataColumn("F6Imp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF6Imp)
            Me.dcF6Iva = New DataColumn("F6Iva", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF6Iva)
            Me.dcF7Imp = New DataColumn("F7Imp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF7Imp)
            Me.dcF7Iva = New DataColumn("F7Iva", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF7Iva)
            Me.dcF8Imp = New DataColumn("F8Imp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF8Imp)
            Me.dcF8Iva = New DataColumn("F8Iva", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF8Iva)
            Me.dcF9Imp = New DataColumn("F9Imp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF9Imp)
            Me.dcF9Iva = New DataColumn("F9Iva", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF9Iva)
            Me.dcF10Imp = New DataColumn("F10Imp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF10Imp)
            Me.dcF10Iva = New DataColumn("F10Iva", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF10Iva)
            Me.dcF11Imp = New DataColumn("F11Imp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF11Imp)
            Me.dcF11Iva = New DataColumn("F11Iva", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF11Iva)
            Me.dcF12Imp = New DataColumn("F12Imp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF12Imp)
            Me.dcF12Iva = New DataColumn("F12Iva", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF12Iva)
            ' The last Imp/Iva pair is number 13. The next column created is F17, and no columns
            ' named F14, F15 or F16 exist in this table.
            Me.dcF13Imp = New DataColumn("F13Imp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF13Imp)
            Me.dcF13Iva = New DataColumn("F13Iva", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF13Iva)
            Me.dcF17 = New DataColumn("F17", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF17)
            ' The F18 group has five independent stored columns: F18Ins, F18BeniUsati, F18c1 and
            ' F18c2. None is computed from the others, so code that fills them must keep any
            ' relation between them itself.
            Me.dcF18Ins = New DataColumn("F18Ins", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF18Ins)
            Me.dcF18BeniUsati = New DataColumn("F18BeniUsati", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF18BeniUsati)
            Me.dcF18c1 = New DataColumn("F18c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF18c1)
            Me.dcF18c2 = New DataColumn("F18c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF18c2)
            ' Each of F19c1 and F19c2 has Man and BeniUsati columns beside it, created a few lines
            ' before the plain F19c1 and F19c2. All six columns are stored separately with no
            ' expression linking them.
            Me.dcF19c1Man = New DataColumn("F19c1Man", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF19c1Man)
            Me.dcF19c1BeniUsati = New DataColumn("F19c1BeniUsati", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF19c1BeniUsati)
            Me.dcF19c2Man = New DataColumn("F19c2Man", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF19c2Man)
            Me.dcF19c2BeniUsati = New DataColumn("F19c2BeniUsati", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF19c2BeniUsati)
            Me.dcF19c1 = New DataColumn("F19c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF19c1)
            Me.dcF19c2 = New DataColumn("F19c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF19c2)
            Me.dcF20 = New DataColumn("F20", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF20)
            Me.dcF21 = New DataColumn("F21", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF21)
            Me.dcF22 = New DataColumn("F22", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF22)
            ' F23AltrAcq and F23Art32 are created before F23 itself. As elsewhere, F23 is not
            ' derived from them by the table.
            Me.dcF23AltrAcq = New DataColumn("F23AltrAcq", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF23AltrAcq)
            Me.dcF23Art32 = New DataColumn("F23Art32", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF23Art32)
            Me.dcF23 = New DataColumn("F23", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF23)
            Me.dcF24 = New DataColumn("F24", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF24)
            Me.dcF25c1 = New DataColumn("F25c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF25c1)
            Me.dcF25c2 = New DataColumn("F25c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF25c2)
            Me.dcF26 = New DataColumn("F26", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF26)
            ' F26rip is a separate Int64 column from F26, so a value written to one is never
            ' reflected in the other.
            Me.dcF26rip = New DataColumn("F26rip", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF26rip)
            Me.dcF27 = New DataColumn("F27", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF27)
            ' The F28 group holds six Int64 columns, as C1/C2 pairs for Acq, Imp and AcqRsm, added
            ' in that order.
            Me.dcF28AcqC1 = New DataColumn("F28AcqC1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF28AcqC1)
            Me.dcF28AcqC2 = New DataColumn("F28AcqC2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF28AcqC2)
            Me.dcF28ImpC1 = New DataColumn("F28ImpC1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF28ImpC1)
            Me.dcF28ImpC2 = New DataColumn("F28ImpC2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF28ImpC2)
            Me.dcF28AcqRsmC1 = New DataColumn("F28AcqRsmC1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF28AcqRsmC1)
            Me.dcF28AcqRsmC2 = New DataColumn("F28AcqRsmC2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF28AcqRsmC2)
            Me.dcF29Diff = New DataColumn("F29Diff", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF29Diff)
            Me.dcF29c1 = New DataColumn("F29c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF29c1)
            Me.dcF29c2 = New DataColumn("F29c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF29c2)
            Me.dcF29c3 = New DataColumn("F29c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF29c3)
            ' F29c4Man is added just before F29c4 and is stored separately from it, like the other
            ' Man columns in this table.
            Me.dcF29c4Man = New DataColumn("F29c4Man", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF29c4Man)
            Me.dcF29c4 = New DataColumn("F29c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF29c4)
            ' CalcSez3_4 is an Int16 column, unlike the one-character BarSez string columns that
            ' follow.
            Me.dcCalcSez3_4 = New DataColumn("CalcSez3_4", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCalcSez3_4)
            ' BarSez1, BarSez2 and BarSez3 are created one after another. From section 4 on, each
            ' BarSez string column is preceded by a CalSez Int16 column of the same number.
            Me.dcBarSez1 = New DataColumn("BarSez1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcBarSez1.MaxLength = 1
            Me.Columns.Add(Me.dcBarSez1)
            Me.dcBarSez2 = New DataColumn("BarSez2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcBarSez2.MaxLength = 1
            Me.Columns.Add(Me.dcBarSez2)
            Me.dcBarSez3 = New DataColumn("BarSez3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcBarSez3.MaxLength = 1
            Me.Columns.Add(Me.dcBarSez3)
            ' This starts the CalSez/BarSez alternation that runs from 4 to 10, giving seven Int16
            ' CalSez columns, each followed by a one-character BarSez column.
            Me.dcCalSez4 = New DataColumn("CalSez4", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCalSez4)
            Me.dcBarSez4 = New DataColumn("BarSez4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcBarSez4.MaxLength = 1
            Me.Columns.Add(Me.dcBarSez4)
            Me.dcCalSez5 = New DataColumn("CalSez5", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCalSez5)
            Me.dcBarSez5 = New DataColumn("BarSez5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcBarSez5.MaxLength = 1
            Me.Columns.Add(Me.dcBarSez5)
            Me.dcCalSez6 = New DataColumn("CalSez6", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCalSez6)
            Me.dcBarSez6 = New DataColumn("BarSez6", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcBarSez6.MaxLength = 1
            Me.Columns.Add(Me.dcBarSez6)
            Me.dcCalSez7 = New DataColumn("CalSez7", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCalSez7)
            Me.dcBarSez7 = New DataColumn("BarSez7", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcBarSez7.MaxLength = 1
            Me.Columns.Add(Me.dcBarSez7)
            Me.dcCalSez8 = New DataColumn("CalSez8", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCalSez8)
            Me.dcBarSez8 = New DataColumn("BarSez8", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcBarSez8.MaxLength = 1
            Me.Columns.Add(Me.dcBarSez8)
            Me.dcCalSez9 = New DataColumn("CalSez9", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCalSez9)
            Me.dcBarSez9 = New DataColumn("BarSez9", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcBarSez9.MaxLength = 1
            Me.Columns.Add(Me.dcBarSez9)
            ' CalSez10 and BarSez10 are the last pair of the alternation.
            Me.dcCalSez10 = New DataColumn("CalSez10", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCalSez10)
            Me.dcBarSez10 = New DataColumn("BarSez10", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcBarSez10.MaxLength = 1
            Me.Columns.Add(Me.dcBarSez10)
            Me.dcF31c1 = New DataColumn("F31c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF31c1)
            Me.dcF31c2 = New DataColumn("F31c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF31c2)
            ' F32 and F33 are one-character string columns placed among Int64 amounts, so they
            ' take text and not numbers, unlike the F31 and F34 columns on either side.
            Me.dcF32 = New DataColumn("F32", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcF32.MaxLength = 1
            Me.Columns.Add(Me.dcF32)
            Me.dcF33 = New DataColumn("F33", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcF33.MaxLength = 1
            Me.Columns.Add(Me.dcF33)
            ' F34OpEsentiVE and F34OpEsentiEsc come before the numbered F34c1 to F34c9 columns,
            ' all Int64.
            Me.dcF34OpEsentiVE = New DataColumn("F34OpEsentiVE", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF34OpEsentiVE)
            Me.dcF34OpEsentiEsc = New DataColumn("F34OpEsentiEsc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF34OpEsentiEsc)
            Me.dcF34c1 = New DataColumn("F34c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF34c1)
            Me.dcF34c2 = New DataColumn("F34c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF34c2)
            Me.dcF34c3 = New DataColumn("F34c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF34c3)
            Me.dcF34c4 = New DataColumn("F34c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF34c4)
            Me.dcF34c5 = New DataColumn("F34c5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF34c5)
            Me.dcF34c6 = New DataColumn("F34c6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF34c6)
            Me.dcF34c7 = New DataColumn("F34c7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF34c7)
            Me.dcF34c8 = New DataColumn("F34c8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF34c8)
            Me.dcF34c9 = New DataColumn("F34c9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF34c9)
            ' F34Calc10 and F34c10Man are Int16 columns, while F34c10 after them uses a different
            ' type.
            Me.dcF34Calc10 = New DataColumn("F34Calc10", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF34Calc10)
            Me.dcF34c10Man = New DataColumn("F34c10Man", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF34c10Man)
            ' F34c10 is the only Decimal column in the table, so it alone can hold a fractional
            ' value such as 12.5. Every amount around it is Int64 and holds whole numbers only.
            Me.dcF34c10 = New DataColumn("F34c10", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF34c10)
            Me.dcF35 = New DataColumn("F35", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF35)
            Me.dcF36 = New DataColumn("F36", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF36)
            Me.dcF37 = New DataColumn("F37", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF37)
            ' RipDaVE is an Int16 column between two groups of Int64 amounts.
            Me.dcRipDaVE = New DataColumn("RipDaVE", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcRipDaVE)
            ' From F38 to F49, each number has a c1 and a c2 Int64 column, added in that order,
            ' which gives 24 columns.
            Me.dcF38c1 = New DataColumn("F38c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF38c1)
            Me.dcF38c2 = New DataColumn("F38c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF38c2)
            Me.dcF39c1 = New DataColumn("F39c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF39c1)
            Me.dcF39c2 = New DataColumn("F39c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF39c2)
            Me.dcF40c1 = New DataColumn("F40c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF40c1)
            Me.dcF40c2 = New DataColumn("F40c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF40c2)
            Me.dcF41c1 = New DataColumn("F41c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF41c1)
            Me.dcF41c2 = New DataColumn("F41c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF41c2)
            Me.dcF42c1 = New DataColumn("F42c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF42c1)
            Me.dcF42c2 = New DataColumn("F42c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF42c2)
            Me.dcF43c1 = New DataColumn("F43c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF43c1)
            Me.dcF43c2 = New DataColumn("F43c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF43c2)
            Me.dcF44c1 = New DataColumn("F44c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF44c1)
            Me.dcF44c2 = New DataColumn("F44c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF44c2)
            Me.dcF45c1 = New DataColumn("F45c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF45c1)
            Me.dcF45c2 = New DataColumn("F45c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF45c2)
            Me.dcF46c1 = New DataColumn("F46c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF46c1)
            Me.dcF46c2 = New DataColumn("F46c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF46c2)
            Me.dcF47c1 = New DataColumn("F47c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF47c1)
            Me.dcF47c2 = New DataColumn("F47c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF47c2)
            Me.dcF48c1 = New DataColumn("F48c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF48c1)
            Me.dcF48c2 = New DataColumn("F48c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF48c2)
            Me.dcF49c1 = New DataColumn("F49c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF49c1)
            Me.dcF49c2 = New DataColumn("F49c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF49c2)
            ' F51Iva is added before F51, and the two are stored separately.
            Me.dcF51Iva = New DataColumn("F51Iva", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF51Iva)
            Me.dcF51 = New DataColumn("F51", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF51)
            Me.dcF52c1 = New DataColumn("F52c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF52c1)
            Me.dcF52c2 = New DataColumn("F52c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF52c2)
            Me.dcF53 = New DataColumn("F53", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF53)
            Me.dcF54 = New DataColumn("F54", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF54)
            Me.dcF55 = New DataColumn("F55", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF55)
            ' F60OpOcc, F60 and F61 are one-character string columns, each limited to a single
            ' character.
            Me.dcF60OpOcc = New DataColumn("F60OpOcc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcF60OpOcc.MaxLength = 1
            Me.Columns.Add(Me.dcF60OpOcc)
            Me.dcF60 = New DataColumn("F60", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcF60.MaxLength = 1
            Me.Columns.Add(Me.dcF60)
            Me.dcF61 = New DataColumn("F61", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcF61.MaxLength = 1
            Me.Columns.Add(Me.dcF61)
            Me.dcF62c1 = New DataColumn("F62c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF62c1)
            Me.dcF62c2 = New DataColumn("F62c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF62c2)
            ' F70 and F71 are the last amount columns before the system columns.
            Me.dcF70 = New DataColumn("F70", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF70)
            Me.dcF71 = New DataColumn("F71", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcF71)
            ' Sys_NumArc is text limited to three characters. It is the third column of the unique
            ' key built at the end of the method.
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(Me.dcSys_NumArc)
            ' AutoIncrement fills this column when a new row is created. With seed 1 and step 1,
            ' the first three rows made in an empty table get 1, 2 and 3, and a caller does not
            ' need to set it.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(Me.dcSys_Identity)
            ' Sys_NumDic must be non-null but has no default and is not auto-incremented. A row
            ' added without a value set here is rejected with a NoNullAllowedException when it is
            ' added to the table.
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(Me.dcSys_NumDic)
            ' This call must come after all three key columns are in Columns, because a constraint
            ' can only use columns of its own table. With True as the last argument the constraint
            ' becomes the table's primary key. Adding a second row with the same ChiavePadre,
            ' ChiaveCustom and Sys_NumArc throws a ConstraintException, while two rows that differ
            ' only in Sys_NumArc are both accepted. Text comparison follows the table's
            ' CaseSensitive setting.
            Me.Constraints.Add(New System.Data.UniqueConstraint("UqcIVA_017", New System.Data.DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcSys_NumArc}, True))
        End Sub

#Region " Column Accessors "
        ''' <summary>
        ''' Returns the same DataColumn instance on every call. Callers can index rows with it, such
        ''' as row(table.FLAGColumn), and skip a lookup by name. Passing it to a row of another
        ''' table throws an ArgumentException.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As System.Data.DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property

        ''' <summary>
        ''' ReadOnly stops callers from replacing the column, but the object returned is the table's
        ''' own column. Changing a setting on it, such as MaxLength, changes the schema of this
        ''' table.
        ''' </summary>
        Public ReadOnly Property DatVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property

        ''' <summary>
        ''' Values read through OraVar come back as text of at most four characters, or DBNull when
        ''' unset.
        ''' </summary>
        Public ReadOnly Property OraVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property

        Public ReadOnly Property FlagEditColumn() As System.Data.DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property

        ''' <summary>
        ''' Because this column is part of the primary key, changing its value on a row already in
        ''' the table checks uniqueness again. The change throws if it would duplicate another row's
        ''' key.
        ''' </summary>
        Public ReadOnly Property ChiavePadreColumn() As System.Data.DataColumn
            Get
                Return Me.dcChiavePadre
            End Get
        End Property

        ''' <summary>
        ''' ChiaveCustom is the second key column, so the same uniqueness check applies when its
        ''' value changes.
        ''' </summary>
        Public ReadOnly Property ChiaveCustomColumn() As System.Data.DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property

        ''' <summary>
        ''' ForzaDati returns a one-character string column that may hold DBNull.
        ''' </summary>
        Public ReadOnly Property ForzaDatiColumn() As System.Data.DataColumn
            Get
                Return Me.dcForzaDati
            End Get
        End Property

        ''' <summary>
        ''' Values of this column are Int16. Writing a number outside -32768 to 32767 cannot be
        ''' stored here.
        ''' </summary>
        Public ReadOnly Property CalcFColumn() As System.Data.DataColumn
            Get
                Return Me.dcCalcF
            End Get
        End Property

        ''' <summary>
        ''' Reading a row through this column returns Object. An unset amount is DBNull, so check
        ''' row.IsNull with this column before converting to Long, because converting DBNull to Long
        ''' throws an InvalidCastException.
        ''' </summary>
        Public ReadOnly Property F1ImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcF1Imp
            End Get
        End Property

        ''' <summary>
        ''' F1Iva is the second column of the first Imp/Iva pair and follows the same DBNull rule as
        ''' F1Imp.
        ''' </summary>
        Public ReadOnly Property F1IvaColumn() As System.Data.DataColumn
            Get
                Return Me.dcF1Iva
            End Get
        End Property

        Public ReadOnly Property F2ImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcF2Imp
            End Get
        End Property

        Public ReadOnly Property F2IvaColumn() As System.Data.DataColumn
            Get
                Return Me.dcF2Iva
            End Get
        End Property

        Public ReadOnly Property F3ImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcF3Imp
            End Get
        End Property

        Public ReadOnly Property F3IvaColumn() As System.Data.DataColumn
            Get
                Return Me.dcF3Iva
            End Get
        End Property

        ''' <summary>
        ''' This and the other numbered Imp accessors return Int64 columns, each paired with the Iva
        ''' accessor that follows it.
        ''' </summary>
        Public ReadOnly Property F4ImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcF4Imp
            End Get
        End Property

        Public ReadOnly Property F4IvaColumn() As System.Data.DataColumn
            Get
                Return Me.dcF4Iva
            End Get
        End Property

        Public ReadOnly Property F5ImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcF5Imp
            End Get
        End Property

        Public ReadOnly Property F5IvaColumn() As System.Data.DataColumn
            Get
                Return Me.dcF5Iva
            End Get
        End Property

        Public ReadOnly Property F6ImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcF6Imp
            End Get
        End Property

        Public ReadOnly Property F6IvaColumn() As System.Data.DataColumn
            Get
                Return Me.dcF6Iva
            End Get
        End Property

        Public ReadOnly Property F7ImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcF7Imp
            End Get
        End Property

        Public ReadOnly Property F7IvaColumn() As System.Data.DataColumn
            Get
                Return Me.dcF7Iva
            End Get
        End Property

        Public ReadOnly Property F8ImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcF8Imp
            End Get
        End Property

        Public ReadOnly Property F8IvaColumn() As System.Data.DataColumn
            Get
                Return Me.dcF8Iva
            End Get
        End Property

        Public ReadOnly Property F9ImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcF9Imp
            End Get
        End Property

        Public ReadOnly Property F9IvaColumn() As System.Data.DataColumn
            Get
                Return Me.dcF9Iva
            End Get
        End Property

        ''' <summary>
        ''' F10Imp follows the same Int64 rule and DBNull handling as the other numbered Imp
        ''' columns.
        ''' </summary>
        Public ReadOnly Property F10ImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcF10Imp
            End Get
        End Property

        Public ReadOnly Property F10IvaColumn() As System.Data.DataColumn
            Get
                Return Me.dcF10Iva
            End Get
        End Property

        Public ReadOnly Property F11ImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcF11Imp
            End Get
        End Property

        Public ReadOnly Property F11IvaColumn() As System.Data.DataColumn
            Get
                Return Me.dcF11Iva
            End Get
        End Property

        Public ReadOnly Property F12ImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcF12Imp
            End Get
        End Property

        Public ReadOnly Property F12IvaColumn() As System.Data.DataColumn
            Get
                Return Me.dcF12Iva
            End Get
        End Property

        Public ReadOnly Property F13ImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcF13Imp
            End Get
        End Property

        ''' <summary>
        ''' F13Iva is the last of the numbered Iva accessors. The next accessor returns F17.
        ''' </summary>
        Public ReadOnly Property F13IvaColumn() As System.Data.DataColumn
            Get
                Return Me.dcF13Iva
            End Get
        End Property

        ''' <summary>
        ''' F17 is an Int64 amount and can be DBNull until a value is written.
        ''' </summary>
        Public ReadOnly Property F17Column() As System.Data.DataColumn
            Get
                Return Me.dcF17
            End Get
        End Property

        ''' <summary>
        ''' F18Ins is stored independently of F18c1 and F18c2, so updating one through its accessor
        ''' leaves the others unchanged.
        ''' </summary>
        Public ReadOnly Property F18InsColumn() As System.Data.DataColumn
            Get
                Return Me.dcF18Ins
            End Get
        End Property

        ''' <summary>
        ''' F18BeniUsati returns its own Int64 column. No expression ties it to the other F18
        ''' columns.
        ''' </summary>
        Public ReadOnly Property F18BeniUsatiColumn() As System.Data.DataColumn
            Get
                Return Me.dcF18BeniUsati
            End Get
        End Property

        ''' <summary>
        ''' F18c1 is an Int64 column that may hold DBNull, so readers must check for a missing value
        ''' before converting.
        ''' </summary>
        Public ReadOnly Property F18c1Column() As System.Data.DataColumn
            Get
                Return Me.dcF18c1
            End Get
        End Property

        ''' <summary>
        ''' Like every accessor here, this returns Nothing if InitClass has not run on this table
        ''' instance.
        ''' </summary>
        Public ReadOnly Property F18c2Column() As System.Data.DataColumn
            Get
                Return Me.dcF18c2
            End Get
        End Property

#End Region

    End Class
#End Region

End Class
