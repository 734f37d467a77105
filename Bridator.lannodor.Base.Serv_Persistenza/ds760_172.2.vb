' Defines the columns and the key of a typed data table nested inside a data set class. A private
' initializer creates each column, keeps it in a matching dc field and appends it to the table's
' Columns collection, then adds one unique constraint over three text columns that also serves as
' the primary key. Control runs straight down that one method with no branches, loops or return
' value. The dc fields and the Columns entries point to the same column objects, so reading a cell
' through either gives the same value. The order of the Add calls fixes each column's position,
' and the constraint has to follow the last Add.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_172
    Inherits DataSetBase

#Region "_760_172DataTable"

    Partial Public Class _760_172DataTable
        Inherits DataTableBase
#Region "Collection"
        Implements IEnumerable
#End Region
#Region "InitClass"
        ''' <summary>
        ''' Each column goes through create, configure, add, so its MaxLength, AllowDBNull or
        ''' AutoIncrement setting is applied before the column is in the table, when there is no
        ''' stored data to check. A second call on the same instance fails at the first Add: the
        ''' collection already holds a column named FLAG, and DataColumnCollection.Add throws a
        ''' DuplicateNameException. A new column that is to take part in the key must be added
        ''' before the constraint at the bottom.
        ''' </summary>
        Private Sub InitClass()
            'dcFLAG
            Me.dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            ' One character at most. Assigning "Y" to a row's FLAG cell is accepted, while "YN"
            ' makes the assignment throw an ArgumentException and the cell keeps its previous
            ' value. The limit only restricts string length. DBNull is still allowed, so a row
            ' whose flag was never written holds DBNull rather than any character.
            Me.dcFLAG.MaxLength = 1
            ' FLAG is added before every other column in this method, so it comes first among them
            ' in ItemArray and in any code that reads cells by position. Inserting a new column
            ' above it would shift the position of every column that follows.
            Me.Columns.Add(dcFLAG)
            'dcDatVar
            Me.dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            ' DatVar is plain text capped at six characters, and the table does no parsing or
            ' range check on it: "123456" is stored as given and "1234567" is refused. Comparisons
            ' in Select, Sort or DataView filters are string comparisons, so "99" sorts after
            ' "100000". Ordering by this column follows numeric order only when every value has
            ' the same width.
            Me.dcDatVar.MaxLength = 6
            Me.Columns.Add(dcDatVar)
            'dcOraVar
            Me.dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            ' OraVar follows the same rule with a four-character cap: "0123" fits and "01234" is
            ' refused. A shorter value such as "123" is compared as text, so it sorts after both
            ' "0123" and "1000". Equal-width values are needed if ordering matters.
            Me.dcOraVar.MaxLength = 4
            ' Each column here is mapped with MappingType.Element. DataSet.WriteXml therefore
            ' writes every cell as a child element named after its column, and a DBNull cell is
            ' left out of the row's element rather than written as an empty one.
            Me.Columns.Add(dcOraVar)
            'dcFlagEdit
            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            ' FlagEdit is a separate one-character column from FLAG, so writing one never changes
            ' the other. A lookup such as row("flag") still reaches FLAG. DataColumnCollection
            ' first tries an exact match and then falls back to a case-insensitive one when only
            ' one column fits, and FlagEdit differs from FLAG by more than letter case.
            Me.dcFlagEdit.MaxLength = 1
            Me.Columns.Add(dcFlagEdit)
            'dcChiavePadre
            Me.dcChiavePadre = New DataColumn("ChiavePadre", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadre.MaxLength = 4
            ' The "PK" entry is only a label in ExtendedProperties. DataTable does not read it, so
            ' on bridator own it neither sets the primary key nor blocks duplicates or nulls. Those
            ' rules come from the UniqueConstraint added at the end of this method. The value is
            ' limited to 4 characters, so a five-character string is refused.
            Me.dcChiavePadre.ExtendedProperties.Add("PK", True)
            ' ChiavePadre is added before ChiaveCustom, but the Add order does not set the order
            ' of the key's parts. That order comes from the column array passed to the constraint
            ' at the bottom, and both orders happen to agree here.
            Me.Columns.Add(dcChiavePadre)
            'dcChiaveCustom
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            ' ChiaveCustom allows three characters, one fewer than ChiavePadre. A value that fits
            ' ChiavePadre, such as "ABCD", cannot be written here, while "ABC" can. As a key part
            ' it is compared only as text, so "01" and "1" are two different key values.
            Me.dcChiaveCustom.MaxLength = 3
            ' This is the same "PK" label as on ChiavePadre. ExtendedProperties is a Hashtable
            ' keyed by name, so calling Add with "PK" a second time on this column throws an
            ' ArgumentException. Changing the label needs the indexer instead.
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            ' After this Add, ChiavePadre and ChiaveCustom sit next to each other in column order.
            ' Sys_NumArc, the third key part, is added far below. Code that walks the key by
            ' column position cannot assume the key columns are contiguous.
            Me.Columns.Add(dcChiaveCustom)
            'dcCalc_GC
            Me.dcCalc_GC = New DataColumn("Calc_GC", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' Calc_GC is a 16-bit Short, so it holds whole numbers from -32,768 to 32,767. Writing
            ' 32,768 raises an exception and leaves the cell unchanged. No MaxLength is set
            ' because that limit applies to text; for numeric columns the range of the type is the
            ' only bound.
            Me.Columns.Add(dcCalc_GC)
            'dcGC1Legge112
            Me.dcGC1Legge112 = New DataColumn("GC1Legge112", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' From here on, the amount columns are Long (Int64) with no Expression. Each one keeps
            ' whatever value was last written to it. For example, GC1 does not follow changes made
            ' to GC1Legge112 or GC1Lib; any code that keeps such columns in line must write each
            ' one itself. AllowDBNull stays at bridator default of True and no DefaultValue is set, so
            ' an amount that was never written reads as DBNull, not 0.
            Me.Columns.Add(dcGC1Legge112)
            'dcGC1Lib
            Me.dcGC1Lib = New DataColumn("GC1Lib", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' Reading an amount that was never written gives DBNull.Value, and CLng(row("GC1Lib"))
            ' on that value throws an InvalidCastException. Callers have to check
            ' row.IsNull("GC1Lib") first, or handle DBNull in some other explicit way, before
            ' converting.
            Me.Columns.Add(dcGC1Lib)
            'dcGC1
            Me.dcGC1 = New DataColumn("GC1", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' Totals over the table can be taken with Compute, for example
            ' table.Compute("Sum(GC1)", Nothing). Rows whose GC1 is DBNull are skipped, so cells
            ' of 100, DBNull and 250 give 350. A table where every GC1 is DBNull gives DBNull, not
            ' 0.
            Me.Columns.Add(dcGC1)
            'dcGC2
            Me.dcGC2 = New DataColumn("GC2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGC2)
            'dcGC3c1
            Me.dcGC3c1 = New DataColumn("GC3c1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGC3c1)
            'dcGC3c2
            Me.dcGC3c2 = New DataColumn("GC3c2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGC3c2)
            'dcGC3
            Me.dcGC3 = New DataColumn("GC3", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' Int64 cells accept whole numbers up to 9,223,372,036,854,775,807 in either sign, so
            ' large amounts fit without overflow in the column itself. A fractional part cannot be
            ' kept, because the column stores only whole numbers.
            Me.Columns.Add(dcGC3)
            'dcGC4DiCui
            Me.dcGC4DiCui = New DataColumn("GC4DiCui", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGC4DiCui)
            'dcGC4PerdPiena
            Me.dcGC4PerdPiena = New DataColumn("GC4PerdPiena", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGC4PerdPiena)
            'dcGC4Ricevuta
            Me.dcGC4Ricevuta = New DataColumn("GC4Ricevuta", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGC4Ricevuta)
            'dcGC4
            Me.dcGC4 = New DataColumn("GC4", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' GC4 and the three GC4 columns before it accept negative values as readily as
            ' positive ones. Int64 is signed and nothing in this method sets a lower bound, so a
            ' write of -1,000 is stored as given.
            Me.Columns.Add(dcGC4)
            'dcGC5_PerdNoComp
            Me.dcGC5_PerdNoComp = New DataColumn("GC5_PerdNoComp", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGC5_PerdNoComp)
            'dcGC5_ProvEsenti
            Me.dcGC5_ProvEsenti = New DataColumn("GC5_ProvEsenti", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGC5_ProvEsenti)
            'dcGC5
            Me.dcGC5 = New DataColumn("GC5", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGC5)
            'dcGC6ReddMin
            Me.dcGC6ReddMin = New DataColumn("GC6ReddMin", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGC6ReddMin)
            'dcGC6Redd
            Me.dcGC6Redd = New DataColumn("GC6Redd", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGC6Redd)
            'dcGC6StartUp
            Me.dcGC6StartUp = New DataColumn("GC6StartUp", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGC6StartUp)
            'dcGC6ACE
            Me.dcGC6ACE = New DataColumn("GC6ACE", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGC6ACE)
            'dcGC6TerzoSettore
            Me.dcGC6TerzoSettore = New DataColumn("GC6TerzoSettore", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGC6TerzoSettore)
            'dcGC6
            Me.dcGC6 = New DataColumn("GC6", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGC6)
            'dcRipGC6_Ires
            Me.dcRipGC6_Ires = New DataColumn("RipGC6_Ires", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' RipGC6_Ires switches back to Short between two Long columns. Assigning a Long such
            ' as 12L is converted and stored, while 40000L is outside the Short range and raises
            ' an exception. Values taken from the neighbouring GC6_Ires column therefore cannot
            ' always be copied here.
            Me.Columns.Add(dcRipGC6_Ires)
            'dcGC6_Ires
            Me.dcGC6_Ires = New DataColumn("GC6_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGC6_Ires)
            'dcRipGC6ReddMin_Ires
            Me.dcRipGC6ReddMin_Ires = New DataColumn("RipGC6ReddMin_Ires", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRipGC6ReddMin_Ires)
            'dcGC6ReddMin_Ires
            Me.dcGC6ReddMin_Ires = New DataColumn("GC6ReddMin_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGC6ReddMin_Ires)
            'dcGC7
            Me.dcGC7 = New DataColumn("GC7", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGC7)
            'dcGC8
            Me.dcGC8 = New DataColumn("GC8", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGC8)
            'dcGC10
            Me.dcGC10 = New DataColumn("GC10", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGC10)
            'dcGC11
            Me.dcGC11 = New DataColumn("GC11", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGC11)
            'dcGC11_RQSezI
            Me.dcGC11_RQSezI = New DataColumn("GC11_RQSezI", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGC11_RQSezI)
            'dcGC11_CreIres
            Me.dcGC11_CreIres = New DataColumn("GC11_CreIres", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGC11_CreIres)
            'dcGC11_EccIres
            Me.dcGC11_EccIres = New DataColumn("GC11_EccIres", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGC11_EccIres)
            'dcTotEcc_III
            Me.dcTotEcc_III = New DataColumn("TotEcc_III", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotEcc_III)
            'dcNumMod_III
            Me.dcNumMod_III = New DataColumn("NumMod_III", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' NumMod_III is a Short like the other NumMod_ and NumSez_ columns. The table does not
            ' count rows, compare it with TotEcc_III just above it, or link it to any other
            ' column. Keeping such values consistent is left to the code that writes them.
            Me.Columns.Add(dcNumMod_III)
            'dcRipGC15
            Me.dcRipGC15 = New DataColumn("RipGC15", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRipGC15)
            'dcGC15VocSociale
            Me.dcGC15VocSociale = New DataColumn("GC15VocSociale", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGC15VocSociale)
            'dcGC15Erog
            Me.dcGC15Erog = New DataColumn("GC15Erog", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGC15Erog)
            'dcGC15AltriOneri
            Me.dcGC15AltriOneri = New DataColumn("GC15AltriOneri", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGC15AltriOneri)
            'dcTotSpese_IV
            Me.dcTotSpese_IV = New DataColumn("TotSpese_IV", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotSpese_IV)
            'dcNumMod_IV
            Me.dcNumMod_IV = New DataColumn("NumMod_IV", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumMod_IV)
            'dcGC17
            Me.dcGC17 = New DataColumn("GC17", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGC17)
            'dcGC18_Abruzzo
            Me.dcGC18_Abruzzo = New DataColumn("GC18_Abruzzo", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGC18_Abruzzo)
            'dcGC18_AlloggiSoc
            Me.dcGC18_AlloggiSoc = New DataColumn("GC18_AlloggiSoc", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGC18_AlloggiSoc)
            'dcGC18
            Me.dcGC18 = New DataColumn("GC18", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGC18)
            'dcGC19
            Me.dcGC19 = New DataColumn("GC19", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGC19)
            'dcGC21Ecc
            Me.dcGC21Ecc = New DataColumn("GC21Ecc", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGC21Ecc)
            'dcGC21ImpVer
            Me.dcGC21ImpVer = New DataColumn("GC21ImpVer", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGC21ImpVer)
            'dcGC21Riduzione
            Me.dcGC21Riduzione = New DataColumn("GC21Riduzione", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGC21Riduzione)
            'dcGC21AccCed
            Me.dcGC21AccCed = New DataColumn("GC21AccCed", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGC21AccCed)
            'dcGC21_NXSezIX
            Me.dcGC21_NXSezIX = New DataColumn("GC21_NXSezIX", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGC21_NXSezIX)
            'dcGC21RecImpSos
            Me.dcGC21RecImpSos = New DataColumn("GC21RecImpSos", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGC21RecImpSos)
            'dcGC21CreRecupero
            Me.dcGC21CreRecupero = New DataColumn("GC21CreRecupero", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGC21CreRecupero)
            'dcGC21Tot
            Me.dcGC21Tot = New DataColumn("GC21Tot", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' GC21Tot is stored like any other column, not summed by the table. If GC21Ecc or
            ' GC21ImpVer is changed afterwards, GC21Tot keeps bridator earlier value until it is
            ' written again.
            Me.Columns.Add(dcGC21Tot)
            'dcRipGC22
            Me.dcRipGC22 = New DataColumn("RipGC22", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' RipGC22 is another Short with no default value, so a newly created row holds DBNull
            ' here. DBNull and 0 are two different states when this cell is read.
            Me.Columns.Add(dcRipGC22)
            'dcGC22Ace
            Me.dcGC22Ace = New DataColumn("GC22Ace", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGC22Ace)
            'dcGC22StartUp
            Me.dcGC22StartUp = New DataColumn("GC22StartUp", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGC22StartUp)
            'dcGC22PlusDet
            Me.dcGC22PlusDet = New DataColumn("GC22PlusDet", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGC22PlusDet)
            'dcTotImpCed_V
            Me.dcTotImpCed_V = New DataColumn("TotImpCed_V", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotImpCed_V)
            'dcNumMod_V
            Me.dcNumMod_V = New DataColumn("NumMod_V", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumMod_V)
            'dcTotRedEst_VI
            Me.dcTotRedEst_VI = New DataColumn("TotRedEst_VI", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotRedEst_VI)
            'dcTotImpEst_VI
            Me.dcTotImpEst_VI = New DataColumn("TotImpEst_VI", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotImpEst_VI)
            'dcNumSez_VI
            Me.dcNumSez_VI = New DataColumn("NumSez_VI", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumSez_VI)
            'dcNumMod_VI
            Me.dcNumMod_VI = New DataColumn("NumMod_VI", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumMod_VI)
            'dcTotNaz_VII
            Me.dcTotNaz_VII = New DataColumn("TotNaz_VII", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotNaz_VII)
            'dcTotEst_VII
            Me.dcTotEst_VII = New DataColumn("TotEst_VII", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotEst_VII)
            'dcNumSez_VII
            Me.dcNumSez_VII = New DataColumn("NumSez_VII", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumSez_VII)
            'dcNumMod_VII
            Me.dcNumMod_VII = New DataColumn("NumMod_VII", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumMod_VII)
            'dcGC35c1
            Me.dcGC35c1 = New DataColumn("GC35c1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGC35c1)
            'dcGC35c2
            Me.dcGC35c2 = New DataColumn("GC35c2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGC35c2)
            'dcGC36c1
            Me.dcGC36c1 = New DataColumn("GC36c1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGC36c1)
            'dcGC36c2
            Me.dcGC36c2 = New DataColumn("GC36c2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGC36c2)
            'dcGC37Civ
            Me.dcGC37Civ = New DataColumn("GC37Civ", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGC37Civ)
            'dcGC37Fis
            Me.dcGC37Fis = New DataColumn("GC37Fis", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGC37Fis)
            'dcNumMod_IX
            Me.dcNumMod_IX = New DataColumn("NumMod_IX", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' NumMod_IX is added right after the GC37 columns, and NumSez_V follows it instead of
            ' sitting beside NumMod_V further up. The column order does not group columns by their
            ' suffix. Code that reads or writes by position, for example through ItemArray, must
            ' follow this exact sequence, and a column inserted here would move every later
            ' position by one.
            Me.Columns.Add(dcNumMod_IX)
            'dcNumSez_V
            Me.dcNumSez_V = New DataColumn("NumSez_V", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumSez_V)
            'dcTotSisma_IV
            Me.dcTotSisma_IV = New DataColumn("TotSisma_IV", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' TotSisma_IV comes after the section IX columns even though it carries the IV suffix.
            ' Like every other Long amount, it is stored as written and is not tied to TotSpese_IV
            ' or to any other IV column.
            Me.Columns.Add(dcTotSisma_IV)
            'dcGC15VocSociale_Ires
            Me.dcGC15VocSociale_Ires = New DataColumn("GC15VocSociale_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' The _Ires columns from here to GC22PlusDet_Ires are cells separate from the columns
            ' with the same stem. Writing GC15Erog = 500 leaves GC15Erog_Ires as it was, which is
            ' DBNull on a new row, until it is written on its own.
            Me.Columns.Add(dcGC15VocSociale_Ires)
            'dcGC15Erog_Ires
            Me.dcGC15Erog_Ires = New DataColumn("GC15Erog_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGC15Erog_Ires)
            'dcGC17_Ires
            Me.dcGC17_Ires = New DataColumn("GC17_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGC17_Ires)
            'dcGC22Ace_Ires
            Me.dcGC22Ace_Ires = New DataColumn("GC22Ace_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGC22Ace_Ires)
            'dcGC22StartUp_Ires
            Me.dcGC22StartUp_Ires = New DataColumn("GC22StartUp_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGC22StartUp_Ires)
            'dcGC22PlusDet_Ires
            Me.dcGC22PlusDet_Ires = New DataColumn("GC22PlusDet_Ires", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGC22PlusDet_Ires)
            'dcRipEccedenza
            Me.dcRipEccedenza = New DataColumn("RipEccedenza", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' RipEccedenza is a Long, unlike the Rip columns declared as Short earlier. A value
            ' such as 40,000 fits here but would be refused by RipGC22 or RipGC15. Code that
            ' handles several Rip columns together cannot assume one type for all of them.
            Me.Columns.Add(dcRipEccedenza)
            'dcTot_S1_Cod01
            Me.dcTot_S1_Cod01 = New DataColumn("Tot_S1_Cod01", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' The Tot_S1_Cod columns start here. Each is a distinct Long column; its numeric or
            ' letter suffix is only part of its name, and the sequence has gaps. Tot_S1_Cod04 is
            ' not among the columns added here, so code that builds these names at run time must
            ' use only suffixes that appear in this list, or row(name) throws an
            ' ArgumentException.
            Me.Columns.Add(dcTot_S1_Cod01)
            'dcTot_S1_Cod02
            Me.dcTot_S1_Cod02 = New DataColumn("Tot_S1_Cod02", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod02)
            'dcTot_S1_Cod03
            Me.dcTot_S1_Cod03 = New DataColumn("Tot_S1_Cod03", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod03)
            'dcTot_S1_Cod05
            Me.dcTot_S1_Cod05 = New DataColumn("Tot_S1_Cod05", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod05)
            'dcTot_S1_Cod06
            Me.dcTot_S1_Cod06 = New DataColumn("Tot_S1_Cod06", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod06)
            'dcTot_S1_Cod09
            Me.dcTot_S1_Cod09 = New DataColumn("Tot_S1_Cod09", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod09)
            'dcTot_S1_CodVS
            Me.dcTot_S1_CodVS = New DataColumn("Tot_S1_CodVS", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodVS)
            'dcTot_S1_CodTS
            Me.dcTot_S1_CodTS = New DataColumn("Tot_S1_CodTS", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodTS)
            'dcTot_S1_Cod17
            Me.dcTot_S1_Cod17 = New DataColumn("Tot_S1_Cod17", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod17)
            'dcTot_S1_Cod20
            Me.dcTot_S1_Cod20 = New DataColumn("Tot_S1_Cod20", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod20)
            'dcTot_S1_Cod24
            Me.dcTot_S1_Cod24 = New DataColumn("Tot_S1_Cod24", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod24)
            'dcTot_S1_Cod28
            Me.dcTot_S1_Cod28 = New DataColumn("Tot_S1_Cod28", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod28)
            'dcTot_S1_Cod34
            Me.dcTot_S1_Cod34 = New DataColumn("Tot_S1_Cod34", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod34)
            'dcTot_S1_Cod38
            Me.dcTot_S1_Cod38 = New DataColumn("Tot_S1_Cod38", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod38)
            'dcTot_S1_Cod41
            Me.dcTot_S1_Cod41 = New DataColumn("Tot_S1_Cod41", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod41)
            'dcTot_S1_Cod42
            Me.dcTot_S1_Cod42 = New DataColumn("Tot_S1_Cod42", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod42)
            'dcTot_S1_Cod43
            Me.dcTot_S1_Cod43 = New DataColumn("Tot_S1_Cod43", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod43)
            'dcTot_S1_Cod44
            Me.dcTot_S1_Cod44 = New DataColumn("Tot_S1_Cod44", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod44)
            'dcTot_S1_Cod45
            Me.dcTot_S1_Cod45 = New DataColumn("Tot_S1_Cod45", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod45)
            'dcTot_S1_Cod48
            Me.dcTot_S1_Cod48 = New DataColumn("Tot_S1_Cod48", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod48)
            'dcTot_S1_Cod49
            Me.dcTot_S1_Cod49 = New DataColumn("Tot_S1_Cod49", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod49)
            'dcTot_S1_Cod50
            Me.dcTot_S1_Cod50 = New DataColumn("Tot_S1_Cod50", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod50)
            'dcTot_S1_Cod51
            Me.dcTot_S1_Cod51 = New DataColumn("Tot_S1_Cod51", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod51)
            'dcTot_S1_Cod53
            Me.dcTot_S1_Cod53 = New DataColumn("Tot_S1_Cod53", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod53)
            'dcTot_S1_Cod54
            Me.dcTot_S1_Cod54 = New DataColumn("Tot_S1_Cod54", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod54)
            'dcTot_S1_Cod55
            Me.dcTot_S1_Cod55 = New DataColumn("Tot_S1_Cod55", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod55)
            'dcTot_S1_Cod57
            Me.dcTot_S1_Cod57 = New DataColumn("Tot_S1_Cod57", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod57)
            'dcTot_S1_Cod58
            Me.dcTot_S1_Cod58 = New DataColumn("Tot_S1_Cod58", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod58)
            'dcTot_S1_Cod59
            Me.dcTot_S1_Cod59 = New DataColumn("Tot_S1_Cod59", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod59)
            'dcTot_S1_Cod60
            Me.dcTot_S1_Cod60 = New DataColumn("Tot_S1_Cod60", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod60)
            'dcTot_S1_Cod62
            Me.dcTot_S1_Cod62 = New DataColumn("Tot_S1_Cod62", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod62)
            'dcTot_S1_Cod63
            Me.dcTot_S1_Cod63 = New DataColumn("Tot_S1_Cod63", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod63)
            'dcTot_S1_Cod69
            Me.dcTot_S1_Cod69 = New DataColumn("Tot_S1_Cod69", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod69)
            'dcTot_S1_Cod70
            Me.dcTot_S1_Cod70 = New DataColumn("Tot_S1_Cod70", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod70)
            'dcTot_S1_Cod71
            Me.dcTot_S1_Cod71 = New DataColumn("Tot_S1_Cod71", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod71)
            'dcTot_S1_Cod72
            Me.dcTot_S1_Cod72 = New DataColumn("Tot_S1_Cod72", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod72)
            'dcTot_S1_Cod73
            Me.dcTot_S1_Cod73 = New DataColumn("Tot_S1_Cod73", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod73)
            'dcTot_S1_Cod74
            Me.dcTot_S1_Cod74 = New DataColumn("Tot_S1_Cod74", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod74)
            'dcTot_S1_Cod75
            Me.dcTot_S1_Cod75 = New DataColumn("Tot_S1_Cod75", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod75)
            'dcTot_S1_Cod77
            Me.dcTot_S1_Cod77 = New DataColumn("Tot_S1_Cod77", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod77)
            'dcTot_S1_Cod78
            Me.dcTot_S1_Cod78 = New DataColumn("Tot_S1_Cod78", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod78)
            'dcTot_S1_Cod80
            Me.dcTot_S1_Cod80 = New DataColumn("Tot_S1_Cod80", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod80)
            'dcTot_S1_Cod81
            Me.dcTot_S1_Cod81 = New DataColumn("Tot_S1_Cod81", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod81)
            'dcTot_S1_Cod85
            Me.dcTot_S1_Cod85 = New DataColumn("Tot_S1_Cod85", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod85)
            'dcTot_S1_Cod86
            Me.dcTot_S1_Cod86 = New DataColumn("Tot_S1_Cod86", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod86)
            'dcTot_S1_Cod87
            Me.dcTot_S1_Cod87 = New DataColumn("Tot_S1_Cod87", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod87)
            'dcTot_S1_Cod88
            Me.dcTot_S1_Cod88 = New DataColumn("Tot_S1_Cod88", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod88)
            'dcTot_S1_Cod89
            Me.dcTot_S1_Cod89 = New DataColumn("Tot_S1_Cod89", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod89)
            'dcTot_S1_Cod90
            Me.dcTot_S1_Cod90 = New DataColumn("Tot_S1_Cod90", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod90)
            'dcTot_S1_Cod93
            Me.dcTot_S1_Cod93 = New DataColumn("Tot_S1_Cod93", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod93)
            'dcTot_S1_Cod94
            Me.dcTot_S1_Cod94 = New DataColumn("Tot_S1_Cod94", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod94)
            'dcTot_S1_Cod96
            Me.dcTot_S1_Cod96 = New DataColumn("Tot_S1_Cod96", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod96)
            'dcTot_S1_CodA1
            Me.dcTot_S1_CodA1 = New DataColumn("Tot_S1_CodA1", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' After Cod96 the suffixes switch to letter-and-digit pairs such as A1. A lookup with
            ' "tot_s1_coda1" still reaches this column, because the case-insensitive fallback
            ' finds exactly one matching name.
            Me.Columns.Add(dcTot_S1_CodA1)
            'dcTot_S1_CodA2
            Me.dcTot_S1_CodA2 = New DataColumn("Tot_S1_CodA2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodA2)
            'dcTot_S1_CodA3
            Me.dcTot_S1_CodA3 = New DataColumn("Tot_S1_CodA3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodA3)
            'dcTot_S1_CodA4
            Me.dcTot_S1_CodA4 = New DataColumn("Tot_S1_CodA4", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodA4)
            'dcTot_S1_CodA5
            Me.dcTot_S1_CodA5 = New DataColumn("Tot_S1_CodA5", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodA5)
            'dcTot_S1_CodA6
            Me.dcTot_S1_CodA6 = New DataColumn("Tot_S1_CodA6", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodA6)
            'dcTot_S1_CodA7
            Me.dcTot_S1_CodA7 = New DataColumn("Tot_S1_CodA7", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodA7)
            'dcTot_S1_CodA8
            Me.dcTot_S1_CodA8 = New DataColumn("Tot_S1_CodA8", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodA8)
            'dcTot_S1_CodA9
            Me.dcTot_S1_CodA9 = New DataColumn("Tot_S1_CodA9", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodA9)
            'dcTot_S1_CodB1
            Me.dcTot_S1_CodB1 = New DataColumn("Tot_S1_CodB1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodB1)
            'dcTot_S1_CodB2
            Me.dcTot_S1_CodB2 = New DataColumn("Tot_S1_CodB2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodB2)
            'dcTot_S1_CodB3
            Me.dcTot_S1_CodB3 = New DataColumn("Tot_S1_CodB3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodB3)
            'dcTot_S1_CodB4
            Me.dcTot_S1_CodB4 = New DataColumn("Tot_S1_CodB4", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodB4)
            'dcTot_S1_CodB9
            Me.dcTot_S1_CodB9 = New DataColumn("Tot_S1_CodB9", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodB9)
            'dcTot_S1_CodC1
            Me.dcTot_S1_CodC1 = New DataColumn("Tot_S1_CodC1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodC1)
            'dcTot_S1_CodC2
            Me.dcTot_S1_CodC2 = New DataColumn("Tot_S1_CodC2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodC2)
            'dcTot_S1_CodC3
            Me.dcTot_S1_CodC3 = New DataColumn("Tot_S1_CodC3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodC3)
            'dcTot_S1_CodC4
            Me.dcTot_S1_CodC4 = New DataColumn("Tot_S1_CodC4", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodC4)
            'dcTot_S1_CodC5
            Me.dcTot_S1_CodC5 = New DataColumn("Tot_S1_CodC5", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodC5)
            'dcTot_S1_CodC6
            Me.dcTot_S1_CodC6 = New DataColumn("Tot_S1_CodC6", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodC6)
            'dcTot_S1_CodC7
            Me.dcTot_S1_CodC7 = New DataColumn("Tot_S1_CodC7", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodC7)
            'dcTot_S1_CodC8
            Me.dcTot_S1_CodC8 = New DataColumn("Tot_S1_CodC8", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodC8)
            'dcTot_S1_CodC9
            Me.dcTot_S1_CodC9 = New DataColumn("Tot_S1_CodC9", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodC9)
            'dcTot_S1_CodD1
            Me.dcTot_S1_CodD1 = New DataColumn("Tot_S1_CodD1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodD1)
            'dcTot_S1_CodD2
            Me.dcTot_S1_CodD2 = New DataColumn("Tot_S1_CodD2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodD2)
            'dcTot_S1_CodD3
            Me.dcTot_S1_CodD3 = New DataColumn("Tot_S1_CodD3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodD3)
            'dcTot_S1_CodD4
            Me.dcTot_S1_CodD4 = New DataColumn("Tot_S1_CodD4", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodD4)
            'dcTot_S1_CodD5
            Me.dcTot_S1_CodD5 = New DataColumn("Tot_S1_CodD5", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodD5)
            'dcTot_S1_CodD6
            Me.dcTot_S1_CodD6 = New DataColumn("Tot_S1_CodD6", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodD6)
            'dcTot_S1_CodD7
            Me.dcTot_S1_CodD7 = New DataColumn("Tot_S1_CodD7", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodD7)
            'dcTot_S1_CodD8
            Me.dcTot_S1_CodD8 = New DataColumn("Tot_S1_CodD8", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodD8)
            'dcTot_S1_CodE1
            Me.dcTot_S1_CodE1 = New DataColumn("Tot_S1_CodE1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodE1)
            'dcTot_S1_CodE2
            Me.dcTot_S1_CodE2 = New DataColumn("Tot_S1_CodE2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodE2)
            'dcTot_S1_CodE3
            Me.dcTot_S1_CodE3 = New DataColumn("Tot_S1_CodE3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodE3)
            'dcTot_S1_CodE4
            Me.dcTot_S1_CodE4 = New DataColumn("Tot_S1_CodE4", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodE4)
            'dcTot_S1_CodE5
            Me.dcTot_S1_CodE5 = New DataColumn("Tot_S1_CodE5", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodE5)
            'dcTot_S1_CodE6
            Me.dcTot_S1_CodE6 = New DataColumn("Tot_S1_CodE6", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodE6)
            'dcTot_S1_CodE7
            Me.dcTot_S1_CodE7 = New DataColumn("Tot_S1_CodE7", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodE7)
            'dcTot_S1_CodE8
            Me.dcTot_S1_CodE8 = New DataColumn("Tot_S1_CodE8", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodE8)
            'dcTot_S1_CodE9
            Me.dcTot_S1_CodE9 = New DataColumn("Tot_S1_CodE9", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodE9)
            'dcTot_S1_CodF1
            Me.dcTot_S1_CodF1 = New DataColumn("Tot_S1_CodF1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodF1)
            'dcTot_S1_CodF2
            Me.dcTot_S1_CodF2 = New DataColumn("Tot_S1_CodF2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodF2)
            'dcTot_S1_CodF3
            Me.dcTot_S1_CodF3 = New DataColumn("Tot_S1_CodF3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodF3)
            'dcTot_S1_CodF4
            Me.dcTot_S1_CodF4 = New DataColumn("Tot_S1_CodF4", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodF4)
            'dcTot_S1_CodF5
            Me.dcTot_S1_CodF5 = New DataColumn("Tot_S1_CodF5", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodF5)
            'dcTot_S1_CodF6
            Me.dcTot_S1_CodF6 = New DataColumn("Tot_S1_CodF6", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodF6)
            'dcTot_S1_CodF7
            Me.dcTot_S1_CodF7 = New DataColumn("Tot_S1_CodF7", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodF7)
            'dcTot_S1_CodF8
            Me.dcTot_S1_CodF8 = New DataColumn("Tot_S1_CodF8", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodF8)
            'dcTot_S1_CodF9
            Me.dcTot_S1_CodF9 = New DataColumn("Tot_S1_CodF9", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodF9)
            'dcTot_S1_CodG1
            Me.dcTot_S1_CodG1 = New DataColumn("Tot_S1_CodG1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodG1)
            'dcTot_S1_CodG2
            Me.dcTot_S1_CodG2 = New DataColumn("Tot_S1_CodG2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodG2)
            'dcTot_S1_CodG3
            Me.dcTot_S1_CodG3 = New DataColumn("Tot_S1_CodG3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodG3)
            'dcTot_S1_CodG4
            Me.dcTot_S1_CodG4 = New DataColumn("Tot_S1_CodG4", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodG4)
            'dcTot_U26_c1_Cod23
            Me.dcTot_U26_c1_Cod23 = New DataColumn("Tot_U26_c1_Cod23", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' The Tot_U columns use a different naming pattern from the Tot_S1 group, and none of
            ' them repeats a Tot_S1 name. Column names in the collection must be unique, so adding
            ' another column with exactly one of these names throws a DuplicateNameException.
            Me.Columns.Add(dcTot_U26_c1_Cod23)
            'dcTot_U26_c2_Cod23
            Me.dcTot_U26_c2_Cod23 = New DataColumn("Tot_U26_c2_Cod23", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_U26_c2_Cod23)
            'dcTot_U36_Int_Cod76
            Me.dcTot_U36_Int_Cod76 = New DataColumn("Tot_U36_Int_Cod76", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_U36_Int_Cod76)
            'dcTot_U36_Cap_Cod76
            Me.dcTot_U36_Cap_Cod76 = New DataColumn("Tot_U36_Cap_Cod76", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_U36_Cap_Cod76)
            'dcTot_U406_Cod99
            Me.dcTot_U406_Cod99 = New DataColumn("Tot_U406_Cod99", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_U406_Cod99)
            'dcTotVeicEle_IV
            Me.dcTotVeicEle_IV = New DataColumn("TotVeicEle_IV", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotVeicEle_IV)
            'dcGC36c3
            Me.dcGC36c3 = New DataColumn("GC36c3", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' GC36c3 is added here, well after GC36c1 and GC36c2, so the three GC36 columns are
            ' not adjacent in column order even though their names run in sequence. Positional
            ' code must use the positions this order produces, not the name sequence.
            Me.Columns.Add(dcGC36c3)
            'dcTotElimBarr_IV
            Me.dcTotElimBarr_IV = New DataColumn("TotElimBarr_IV", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotElimBarr_IV)
            'dcTot_S1_Cod2H
            Me.dcTot_S1_Cod2H = New DataColumn("Tot_S1_Cod2H", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' Cod2H and Cod2L, and likewise Cod3H and Cod3L, are four separate columns whose names
            ' differ only in the final letter. The Tot_S1_Cod02 and Tot_S1_Cod03 columns higher up
            ' are different columns again, so a value written under one of these names is not
            ' visible under any of the others.
            Me.Columns.Add(dcTot_S1_Cod2H)
            'dcTot_S1_Cod2L
            Me.dcTot_S1_Cod2L = New DataColumn("Tot_S1_Cod2L", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod2L)
            'dcTot_S1_Cod3H
            Me.dcTot_S1_Cod3H = New DataColumn("Tot_S1_Cod3H", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod3H)
            'dcTot_S1_Cod3L
            Me.dcTot_S1_Cod3L = New DataColumn("Tot_S1_Cod3L", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod3L)
            'dcTot_S1_CodG5
            Me.dcTot_S1_CodG5 = New DataColumn("Tot_S1_CodG5", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodG5)
            'dcTot_S1_CodG6
            Me.dcTot_S1_CodG6 = New DataColumn("Tot_S1_CodG6", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodG6)
            'dcTot_S1_CodG8
            Me.dcTot_S1_CodG8 = New DataColumn("Tot_S1_CodG8", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodG8)
            'dcTot_S1_CodH1
            Me.dcTot_S1_CodH1 = New DataColumn("Tot_S1_CodH1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodH1)
            'dcTot_S1_CodH3
            Me.dcTot_S1_CodH3 = New DataColumn("Tot_S1_CodH3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodH3)
            'dcTot_S1_CodH4
            Me.dcTot_S1_CodH4 = New DataColumn("Tot_S1_CodH4", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodH4)
            'dcTot_S1_CodH5
            Me.dcTot_S1_CodH5 = New DataColumn("Tot_S1_CodH5", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodH5)
            'dcTot_S1_CodH8
            Me.dcTot_S1_CodH8 = New DataColumn("Tot_S1_CodH8", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodH8)
            'dcTot_S1_CodH9
            Me.dcTot_S1_CodH9 = New DataColumn("Tot_S1_CodH9", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodH9)
            'dcTot_S1_CodI1
            Me.dcTot_S1_CodI1 = New DataColumn("Tot_S1_CodI1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodI1)
            'dcTot_S1_CodI2
            Me.dcTot_S1_CodI2 = New DataColumn("Tot_S1_CodI2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodI2)
            'dcTot_S1_CodI4
            Me.dcTot_S1_CodI4 = New DataColumn("Tot_S1_CodI4", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodI4)
            'dcTot_S1_CodI5
            Me.dcTot_S1_CodI5 = New DataColumn("Tot_S1_CodI5", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodI5)
            'dcTot_S1_CodI7
            Me.dcTot_S1_CodI7 = New DataColumn("Tot_S1_CodI7", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodI7)
            'dcTot_S1_CodI8
            Me.dcTot_S1_CodI8 = New DataColumn("Tot_S1_CodI8", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodI8)
            'dcTot_S1_CodI9
            Me.dcTot_S1_CodI9 = New DataColumn("Tot_S1_CodI9", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodI9)
            'dcTot_S1_CodL1
            Me.dcTot_S1_CodL1 = New DataColumn("Tot_S1_CodL1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodL1)
            'dcTot_S1_CodL2
            Me.dcTot_S1_CodL2 = New DataColumn("Tot_S1_CodL2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodL2)
            'dcTot_S1_CodL3
            Me.dcTot_S1_CodL3 = New DataColumn("Tot_S1_CodL3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodL3)
            'dcTot_S1_CodL4
            Me.dcTot_S1_CodL4 = New DataColumn("Tot_S1_CodL4", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodL4)
            'dcTot_S1_CodL5
            Me.dcTot_S1_CodL5 = New DataColumn("Tot_S1_CodL5", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodL5)
            'dcTot_S1_CodL6
            Me.dcTot_S1_CodL6 = New DataColumn("Tot_S1_CodL6", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodL6)
            'dcTot_S1_CodL7
            Me.dcTot_S1_CodL7 = New DataColumn("Tot_S1_CodL7", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodL7)
            'dcTot_S1_CodL8
            Me.dcTot_S1_CodL8 = New DataColumn("Tot_S1_CodL8", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodL8)
            'dcTot_S1_CodL9
            Me.dcTot_S1_CodL9 = New DataColumn("Tot_S1_CodL9", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodL9)
            'dcTot_S1_CodM1
            Me.dcTot_S1_CodM1 = New DataColumn("Tot_S1_CodM1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodM1)
            'dcTot_S1_CodM2
            Me.dcTot_S1_CodM2 = New DataColumn("Tot_S1_CodM2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodM2)
            'dcTot_S1_CodM3
            Me.dcTot_S1_CodM3 = New DataColumn("Tot_S1_CodM3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodM3)
            'dcTot_S1_CodM4
            Me.dcTot_S1_CodM4 = New DataColumn("Tot_S1_CodM4", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodM4)
            'dcTot_S1_CodM5
            Me.dcTot_S1_CodM5 = New DataColumn("Tot_S1_CodM5", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodM5)
            'dcTot_S1_CodM8
            Me.dcTot_S1_CodM8 = New DataColumn("Tot_S1_CodM8", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodM8)
            'dcTot_S1_CodM9
            Me.dcTot_S1_CodM9 = New DataColumn("Tot_S1_CodM9", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodM9)
            'dcTot_S1_CodN1
            Me.dcTot_S1_CodN1 = New DataColumn("Tot_S1_CodN1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodN1)
            'dcTot_S1_CodN2
            Me.dcTot_S1_CodN2 = New DataColumn("Tot_S1_CodN2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodN2)
            'dcTot_S1_CodN3
            Me.dcTot_S1_CodN3 = New DataColumn("Tot_S1_CodN3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodN3)
            'dcTot_S1_CodN4
            Me.dcTot_S1_CodN4 = New DataColumn("Tot_S1_CodN4", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodN4)
            'dcTot_S1_CodN5
            Me.dcTot_S1_CodN5 = New DataColumn("Tot_S1_CodN5", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodN5)
            'dcTot_S1_CodN6
            Me.dcTot_S1_CodN6 = New DataColumn("Tot_S1_CodN6", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' Tot_S1_CodN6 is the last Long amount column; every column after it is text or
            ' Integer. No Long or Short column in this method carries any limit beyond the range
            ' of its type.
            Me.Columns.Add(dcTot_S1_CodN6)
            'dcSys_NumArc
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, MappingType.Element)
            ' Sys_NumArc takes up to three characters and is compared as text, so "1" and "001"
            ' are distinct key parts. Rows ("A","B","1") and ("A","B","001") can both exist.
            ' Because this column belongs to the primary key, a new row must have it set before
            ' Rows.Add.
            Me.dcSys_NumArc.MaxLength = 3
            ' The key's column order is ChiavePadre, ChiaveCustom, Sys_NumArc, so Rows.Find
            ' expects its values in that order, for example table.Rows.Find(New Object() {"A",
            ' "B", "001"}). Values in another order search for a different key. Passing fewer than
            ' three values throws an ArgumentException.
            Me.Columns.Add(dcSys_NumArc)
            'dcSys_Identity
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, MappingType.Element)
            ' AllowDBNull False works together with the AutoIncrement setting below. NewRow fills
            ' the cell with the next generated number, so it is not DBNull on a new row.
            ' Explicitly assigning DBNull.Value is rejected with a NoNullAllowedException, either
            ' at once or when the row is added.
            Me.dcSys_Identity.AllowDBNull = False
            ' Generated numbers are not protected by any uniqueness rule: the column has no Unique
            ' setting and is not in the constraint, so an explicit write can give two rows the
            ' same value. Writing a value higher than the current counter moves the counter past
            ' it, so after explicitly storing 50 the next generated row gets 51.
            Me.dcSys_Identity.AutoIncrement = True
            ' With a seed of 1 and a step of 1, the first three rows created get 1, 2 and 3.
            ' Removing a row does not give bridator number back, so later rows continue from the
            ' highest number handed out. The column is an Integer, so numbers stop at
            ' 2,147,483,647.
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            ' Rows brought in with ImportRow or Merge keep the Sys_Identity value they already had
            ' instead of drawing a new one. Rows coming from another table can therefore carry
            ' numbers equal to ones already present here.
            Me.Columns.Add(dcSys_Identity)
            'dcSys_NumDic
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, MappingType.Element)
            ' Sys_NumDic must be non-null but, unlike Sys_Identity, gets no generated value and no
            ' default, so NewRow leaves it DBNull. The caller has to assign it before Rows.Add.
            ' Otherwise the add fails with a NoNullAllowedException while constraints are
            ' enforced.
            Me.dcSys_NumDic.AllowDBNull = False
            ' Sys_NumDic is not part of the key and has no uniqueness rule, so any number of rows
            ' may share one value, and it plays no part in Rows.Find.
            Me.Columns.Add(dcSys_NumDic)
            ' This constraint is added only after all three of bridator columns are in Columns, because
            ' a UniqueConstraint can only use columns that already belong to this table; moving
            ' the line above any of those Add calls makes construction fail. The final True
            ' argument makes ChiavePadre, ChiaveCustom and Sys_NumArc the table's primary key. As
            ' a result, none of the three may hold DBNull. A second row that repeats all three
            ' values is rejected with a ConstraintException when it is added, unless constraints
            ' are turned off on the owning DataSet, in which case the duplicate is reported when
            ' they are turned back on. Rows with keys ("A","B","C") and ("A","B","D") can both
            ' exist, because only the full triple must be unique. String matching follows the
            ' table's CaseSensitive setting, so with the default of False the values "a" and "A"
            ' count as the same key part.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_172", New DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcSys_NumArc}, True))
        End Sub
#End Region
    End Class
#End Region

End Class
