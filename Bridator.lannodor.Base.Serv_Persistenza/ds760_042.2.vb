' Builds the schema of one table inside the typed DataSet ds760_042. InitClass creates every
' stored column in a fixed order, setting its type, its character limit and its nullability, then
' adds a composite unique key over ChiavePadre, ChiaveCustom and Sys_NumArc. The read-only
' properties return the DataColumn objects that InitClass kept in fields, so callers can read and
' write row values without looking up column names. InitClass has to run before those properties
' are read. Column positions follow the order of the Add calls, so moving or inserting an Add call
' shifts the ordinal of every column after it.
Imports System
Imports System.Collections
Imports System.ComponentModel
Imports System.Data
Imports System.Data.SqlTypes

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_042
    Inherits DataSetBase

#Region " Classe DataTable "

    Partial Public Class _760_042DataTable
        Inherits DataTableBase
        Implements IEnumerable

#Region " Codice inizializzazione Tabella "

        '-- Inizializza le colonne e la PK della tabella
        Private Sub InitClass()

            ' The four constructor arguments are the column name, its .NET type, no expression and
            ' element mapping. With no expression the value is stored rather than computed. With
            ' element mapping, WriteXml writes FLAG as a child element of each row. Every column
            ' in this method is built the same way, and columns added later sit after it in the
            ' Columns collection.
            dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, MappingType.Element)
            ' MaxLength on a String column is checked when a value is assigned. Storing a value
            ' longer than one character in FLAG raises an ArgumentException instead of truncating
            ' it. The same rule applies to every string column below, each with bridator own limit.
            dcFLAG.MaxLength = 1
            ' Add makes this table the owner of the column. A DataColumn can belong to only one
            ' table, so adding this same dcFLAG instance to a second table raises an
            ' ArgumentException.
            Me.Columns.Add(dcFLAG)

            dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, MappingType.Element)
            ' DatVar takes at most six characters, so assigning "1234567" is rejected while
            ' "123456" is stored as is. OraVar, just below, stops at four characters.
            dcDatVar.MaxLength = 6
            Me.Columns.Add(dcDatVar)

            dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, MappingType.Element)
            dcOraVar.MaxLength = 4
            Me.Columns.Add(dcOraVar)

            dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, MappingType.Element)
            ' FlagEdit, like FLAG, holds a single character. Neither column sets AllowDBNull, so
            ' both keep the default of True and a new row starts with DBNull in them until a value
            ' is written.
            dcFlagEdit.MaxLength = 1
            Me.Columns.Add(dcFlagEdit)

            ' ChiavePadre is four characters wide. It is the first column of the composite key
            ' built at the end of this method, so its value comes first in any Rows.Find call on
            ' that key.
            dcChiavePadre = New DataColumn("ChiavePadre", GetType(String), Nothing, MappingType.Element)
            dcChiavePadre.MaxLength = 4
            ' The "PK" entry is only a tag in the column's ExtendedProperties bag. The DataTable
            ' enforces nothing because of it, and code that scans ExtendedProperties can read it.
            ' Uniqueness comes solely from the constraint added at the end of InitClass.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadre)

            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            ' ChiaveCustom carries the same tag and takes up to three characters. Sys_NumArc also
            ' belongs to the key constraint but is created without the tag, so a scan for "PK"
            ' finds two columns while the constraint covers three.
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiaveCustom)

            ' Calc_L is Int16 and holds whole numbers from -32768 to 32767. Assigning 40000, for
            ' example, raises an exception instead of storing a wrapped value.
            dcCalc_L = New DataColumn("Calc_L", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcCalc_L)

            ' Each L1 group, the unlettered one and B through E, has four columns in the same
            ' order: Tipo as Int16, then Uti, UtiDiCui and Red as Int64. Keeping that shape
            ' parallel means a column in one group sits at a fixed distance from bridator match in the
            ' next.
            dcL1Tipo = New DataColumn("L1Tipo", GetType(Int16), Nothing, MappingType.Element)
            ' Each Tipo column is Int16 like Calc_L, while the amount columns in these groups are
            ' Int64. Int64 holds whole numbers only, up to about 9.2 × 10^18.
            Me.Columns.Add(dcL1Tipo)

            ' L1Uti and L1UtiDiCui are separate stored columns, and no expression links the second
            ' to the first. Any relation between their values has to be kept by the code that
            ' writes the rows.
            dcL1Uti = New DataColumn("L1Uti", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL1Uti)

            dcL1UtiDiCui = New DataColumn("L1UtiDiCui", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL1UtiDiCui)

            dcL1Red = New DataColumn("L1Red", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL1Red)

            dcL1BTipo = New DataColumn("L1BTipo", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcL1BTipo)

            dcL1BUti = New DataColumn("L1BUti", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL1BUti)

            dcL1BUtiDiCui = New DataColumn("L1BUtiDiCui", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL1BUtiDiCui)

            dcL1BRed = New DataColumn("L1BRed", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL1BRed)

            dcL1CTipo = New DataColumn("L1CTipo", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcL1CTipo)

            dcL1CUti = New DataColumn("L1CUti", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL1CUti)

            dcL1CUtiDiCui = New DataColumn("L1CUtiDiCui", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL1CUtiDiCui)

            dcL1CRed = New DataColumn("L1CRed", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL1CRed)

            dcL1DTipo = New DataColumn("L1DTipo", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcL1DTipo)

            dcL1DUti = New DataColumn("L1DUti", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL1DUti)

            dcL1DUtiDiCui = New DataColumn("L1DUtiDiCui", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL1DUtiDiCui)

            dcL1DRed = New DataColumn("L1DRed", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL1DRed)

            ' The E group is the last of the five L1 groups, which together add twenty columns.
            ' The L2 groups follow directly after L1ERed.
            dcL1ETipo = New DataColumn("L1ETipo", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcL1ETipo)

            dcL1EUti = New DataColumn("L1EUti", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL1EUti)

            dcL1EUtiDiCui = New DataColumn("L1EUtiDiCui", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL1EUtiDiCui)

            dcL1ERed = New DataColumn("L1ERed", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL1ERed)

            ' The L2 groups have three columns each: Tipo as Int16, then Red and Rit as Int64.
            ' There are eleven of them, the unlettered one and B through K, so L2BRed sits three
            ' columns after L2Red, L2CRed three after that, and so on.
            dcL2Tipo = New DataColumn("L2Tipo", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcL2Tipo)

            dcL2Red = New DataColumn("L2Red", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL2Red)

            dcL2Rit = New DataColumn("L2Rit", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL2Rit)

            dcL2BTipo = New DataColumn("L2BTipo", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcL2BTipo)

            dcL2BRed = New DataColumn("L2BRed", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL2BRed)

            dcL2BRit = New DataColumn("L2BRit", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL2BRit)

            dcL2CTipo = New DataColumn("L2CTipo", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcL2CTipo)

            dcL2CRed = New DataColumn("L2CRed", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL2CRed)

            dcL2CRit = New DataColumn("L2CRit", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL2CRit)

            dcL2DTipo = New DataColumn("L2DTipo", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcL2DTipo)

            dcL2DRed = New DataColumn("L2DRed", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL2DRed)

            dcL2DRit = New DataColumn("L2DRit", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL2DRit)

            dcL2ETipo = New DataColumn("L2ETipo", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcL2ETipo)

            dcL2ERed = New DataColumn("L2ERed", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL2ERed)

            dcL2ERit = New DataColumn("L2ERit", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL2ERit)

            ' The groups from F to K keep the same three-column shape as the first five L2 groups.
            ' This gives thirty-three L2 columns in all.
            dcL2FTipo = New DataColumn("L2FTipo", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcL2FTipo)

            dcL2FRed = New DataColumn("L2FRed", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL2FRed)

            dcL2FRit = New DataColumn("L2FRit", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL2FRit)

            dcL2GTipo = New DataColumn("L2GTipo", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcL2GTipo)

            dcL2GRed = New DataColumn("L2GRed", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL2GRed)

            dcL2GRit = New DataColumn("L2GRit", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL2GRit)

            dcL2HTipo = New DataColumn("L2HTipo", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcL2HTipo)

            dcL2HRed = New DataColumn("L2HRed", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL2HRed)

            dcL2HRit = New DataColumn("L2HRit", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL2HRit)

            dcL2ITipo = New DataColumn("L2ITipo", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcL2ITipo)

            dcL2IRed = New DataColumn("L2IRed", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL2IRed)

            dcL2IRit = New DataColumn("L2IRit", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL2IRit)

            dcL2JTipo = New DataColumn("L2JTipo", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcL2JTipo)

            dcL2JRed = New DataColumn("L2JRed", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL2JRed)

            dcL2JRit = New DataColumn("L2JRit", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL2JRit)

            ' K is the last L2 group, and L2KRit is the last column before the L3 totals.
            dcL2KTipo = New DataColumn("L2KTipo", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcL2KTipo)

            dcL2KRed = New DataColumn("L2KRed", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL2KRed)

            dcL2KRit = New DataColumn("L2KRit", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL2KRit)

            ' The L3 totals are plain stored Int64 columns with no expression. Changing any L2
            ' value leaves them untouched, and they only change when code writes them directly.
            dcL3TotRed = New DataColumn("L3TotRed", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL3TotRed)

            dcL3TotRit = New DataColumn("L3TotRit", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL3TotRit)

            ' The Trust totals follow the same pattern as L3TotRed and L3TotRit, and they too are
            ' independent stored values.
            dcL3TotRedTrust = New DataColumn("L3TotRedTrust", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL3TotRedTrust)

            dcL3TotRitTrust = New DataColumn("L3TotRitTrust", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL3TotRitTrust)

            ' NumMod_IB is Int16, so it has the same -32768 to 32767 range as Calc_L and the Tipo
            ' columns. It separates the L3 totals from the L4 block.
            dcNumMod_IB = New DataColumn("NumMod_IB", GetType(Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumMod_IB)

            ' From here the L4 columns mostly come in pairs, an amount followed by bridator Trust
            ' counterpart. L4EccImp stands alone. The Trust suffix is written with an underscore
            ' on some names (L4Redd_Trust) and without one on others (L4FondiTrust), so lookups by
            ' name must use each spelling exactly as given.
            dcL4Redd = New DataColumn("L4Redd", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL4Redd)

            dcL4Redd_Trust = New DataColumn("L4Redd_Trust", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL4Redd_Trust)

            dcL4Fondi = New DataColumn("L4Fondi", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL4Fondi)

            dcL4FondiTrust = New DataColumn("L4FondiTrust", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL4FondiTrust)

            dcL4CredEstero = New DataColumn("L4CredEstero", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL4CredEstero)

            dcL4CredEsteroTrust = New DataColumn("L4CredEsteroTrust", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL4CredEsteroTrust)

            dcL4Rit = New DataColumn("L4Rit", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL4Rit)

            dcL4Rit_Trust = New DataColumn("L4Rit_Trust", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL4Rit_Trust)

            ' L4EccImp is the ninth of the seventeen L4 columns and has no Trust partner. A loop
            ' that steps by two from L4Redd to walk amount and Trust pairs therefore falls out of
            ' step at this column: before it, the Trust column is always the second of each pair,
            ' and after it L4AltriCred starts a new pair at an odd offset.
            dcL4EccImp = New DataColumn("L4EccImp", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL4EccImp)

            dcL4AltriCred = New DataColumn("L4AltriCred", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL4AltriCred)

            dcL4AltriCred_Trust = New DataColumn("L4AltriCred_Trust", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL4AltriCred_Trust)

            dcL4AccVers = New DataColumn("L4AccVers", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL4AccVers)

            dcL4AccVersTrust = New DataColumn("L4AccVersTrust", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL4AccVersTrust)

            dcL4ImpEst = New DataColumn("L4ImpEst", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL4ImpEst)

            dcL4ImpEstTrust = New DataColumn("L4ImpEstTrust", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL4ImpEstTrust)

            dcL4RecImpSos = New DataColumn("L4RecImpSos", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL4RecImpSos)

            ' L4RecImpSosTrust closes the L4 block of eight amount and Trust pairs plus the single
            ' L4EccImp.
            dcL4RecImpSosTrust = New DataColumn("L4RecImpSosTrust", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL4RecImpSosTrust)

            ' From L5 onward most lines come as a Red column followed by a Spe column. L5 through
            ' L8 all follow that pattern.
            dcL5Red = New DataColumn("L5Red", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL5Red)

            dcL5Spe = New DataColumn("L5Spe", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL5Spe)

            dcL6Red = New DataColumn("L6Red", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL6Red)

            dcL6Spe = New DataColumn("L6Spe", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL6Spe)

            dcL7Red = New DataColumn("L7Red", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL7Red)

            dcL7Spe = New DataColumn("L7Spe", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL7Spe)

            dcL8Red = New DataColumn("L8Red", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL8Red)

            dcL8Spe = New DataColumn("L8Spe", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL8Spe)

            ' L9 has only a Red column, as does L11 further down. A fixed two-column stride over
            ' this region from L5Red therefore breaks here.
            dcL9Red = New DataColumn("L9Red", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL9Red)

            ' L10c1A is added before L10Red, so it has the lower ordinal of the two.
            dcL10c1A = New DataColumn("L10c1A", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL10c1A)

            dcL10Red = New DataColumn("L10Red", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL10Red)

            dcL11Red = New DataColumn("L11Red", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL11Red)

            dcL12Red = New DataColumn("L12Red", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL12Red)

            dcL12Spe = New DataColumn("L12Spe", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL12Spe)

            dcL13Red = New DataColumn("L13Red", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL13Red)

            dcL13Spe = New DataColumn("L13Spe", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL13Spe)

            dcL14Red = New DataColumn("L14Red", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL14Red)

            dcL14Spe = New DataColumn("L14Spe", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL14Spe)

            dcL15Red = New DataColumn("L15Red", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL15Red)

            dcL15Spe = New DataColumn("L15Spe", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL15Spe)

            dcL16Red = New DataColumn("L16Red", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL16Red)

            dcL16Spe = New DataColumn("L16Spe", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL16Spe)

            ' L17DiCui is added before L17, so bridator ordinal is the lower of the two.
            dcL17DiCui = New DataColumn("L17DiCui", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL17DiCui)

            ' L17 has no Red or Spe suffix, unlike its neighbours, so lookups by name must use
            ' "L17" exactly. L17DiCui, just above, is a separate stored value with no expression
            ' tying it to L17.
            dcL17 = New DataColumn("L17", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL17)

            dcL18Red = New DataColumn("L18Red", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL18Red)

            dcL18Spe = New DataColumn("L18Spe", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL18Spe)

            dcL19Red = New DataColumn("L19Red", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL19Red)

            dcL19Spe = New DataColumn("L19Spe", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL19Spe)

            dcL20Red = New DataColumn("L20Red", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL20Red)

            dcL20Spe = New DataColumn("L20Spe", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL20Spe)

            ' L21 and L22 pair a Red column with a Trust column, where L18 to L20 use Spe as the
            ' second column of each pair.
            dcL21Red = New DataColumn("L21Red", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL21Red)

            dcL21Trust = New DataColumn("L21Trust", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL21Trust)

            dcL22Red = New DataColumn("L22Red", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL22Red)

            dcL22Trust = New DataColumn("L22Trust", GetType(Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcL22Trust)

            ' Sys_NumArc is a string of up to three characters. Because it is part of the primary
            ' key built below, it stops accepting DBNull once that constraint is added, so every
            ' row needs a value here before it is added.
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(dcSys_NumArc)

            ' Sys_Identity does not accept DBNull, but AutoIncrement fills it, so callers need not
            ' set it. With seed 1 and step 1, the first row created in an empty table gets 1, the
            ' next 2, then 3. The counter belongs to this table instance.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Int32), Nothing, MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)

            ' Sys_NumDic does not accept DBNull and has neither a default value nor an
            ' auto-increment. Adding a row without setting it raises a NoNullAllowedException, so
            ' callers must set it before Rows.Add.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Int32), Nothing, MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(dcSys_NumDic)

            ' This line must come after all three key columns have been added, because a
            ' constraint can only refer to columns of its own table. The True argument makes these
            ' three columns the table's primary key, which stops them accepting DBNull and enables
            ' Rows.Find with three values in this order. For example, with constraints enforced,
            ' adding a second row with ChiavePadre "A1", ChiaveCustom "X" and Sys_NumArc "001"
            ' raises a ConstraintException, while the same row with Sys_NumArc "002" is accepted.
            ' Sys_Identity is not part of this key.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_042", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcSys_NumArc}, True))

        End Sub

#End Region

#Region " Proprieta` di gruppo "

        ''' <summary>
        ''' Returns the same DataColumn object that InitClass stored in dcFLAG. Writing
        ''' row(table.FLAGColumn) reaches the field without a name lookup. The getter creates
        ''' nothing and only hands back whatever the field holds.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return dcFLAG
            End Get
        End Property

        ''' <summary>
        ''' Returns the DatVar column set up by InitClass. Through it, callers can read that
        ''' column's MaxLength of six instead of repeating the limit in their own code.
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

        ''' <summary>
        ''' Returns the FlagEdit column. Like every property in this region, it returns the same
        ''' column object on every call, so comparing the result by reference against a column from
        ''' the Columns collection gives a match.
        ''' </summary>
        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property

        ''' <summary>
        ''' Returns the first key column. Callers building the value array for Rows.Find put the
        ''' value for this column first, then ChiaveCustom, then Sys_NumArc, which is the order the
        ''' constraint was given.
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
        ''' Returns the Int16 Calc_L column. Values written through it must fit the Int16 range set
        ''' in InitClass.
        ''' </summary>
        Public ReadOnly Property Calc_LColumn() As DataColumn
            Get
                Return dcCalc_L
            End Get
        End Property

        ''' <summary>
        ''' The L1 properties follow the same group order as InitClass: Tipo, Uti, UtiDiCui and Red
        ''' for the unlettered group, then for B through E. Using them avoids spelling out names
        ''' such as "L1BUtiDiCui" in calling code.
        ''' </summary>
        Public ReadOnly Property L1TipoColumn() As DataColumn
            Get
                Return dcL1Tipo
            End Get
        End Property

        Public ReadOnly Property L1UtiColumn() As DataColumn
            Get
                Return dcL1Uti
            End Get
        End Property

        Public ReadOnly Property L1UtiDiCuiColumn() As DataColumn
            Get
                Return dcL1UtiDiCui
            End Get
        End Property

        Public ReadOnly Property L1RedColumn() As DataColumn
            Get
                Return dcL1Red
            End Get
        End Property

        Public ReadOnly Property L1BTipoColumn() As DataColumn
            Get
                Return dcL1BTipo
            End Get
        End Property

        Public ReadOnly Property L1BUtiColumn() As DataColumn
            Get
                Return dcL1BUti
            End Get
        End Property

        Public ReadOnly Property L1BUtiDiCuiColumn() As DataColumn
            Get
                Return dcL1BUtiDiCui
            End Get
        End Property

        Public ReadOnly Property L1BRedColumn() As DataColumn
            Get
                Return dcL1BRed
            End Get
        End Property

        Public ReadOnly Property L1CTipoColumn() As DataColumn
            Get
                Return dcL1CTipo
            End Get
        End Property

        Public ReadOnly Property L1CUtiColumn() As DataColumn
            Get
                Return dcL1CUti
            End Get
        End Property

        Public ReadOnly Property L1CUtiDiCuiColumn() As DataColumn
            Get
                Return dcL1CUtiDiCui
            End Get
        End Property

        Public ReadOnly Property L1CRedColumn() As DataColumn
            Get
                Return dcL1CRed
            End Get
        End Property

        Public ReadOnly Property L1DTipoColumn() As DataColumn
            Get
                Return dcL1DTipo
            End Get
        End Property

        Public ReadOnly Property L1DUtiColumn() As DataColumn
            Get
                Return dcL1DUti
            End Get
        End Property

        Public ReadOnly Property L1DUtiDiCuiColumn() As DataColumn
            Get
                Return dcL1DUtiDiCui
            End Get
        End Property

        Public ReadOnly Property L1DRedColumn() As DataColumn
            Get
                Return dcL1DRed
            End Get
        End Property

        Public ReadOnly Property L1ETipoColumn() As DataColumn
            Get
                Return dcL1ETipo
            End Get
        End Property

        Public ReadOnly Property L1EUtiColumn() As DataColumn
            Get
                Return dcL1EUti
            End Get
        End Property

        Public ReadOnly Property L1EUtiDiCuiColumn() As DataColumn
            Get
                Return dcL1EUtiDiCui
            End Get
        End Property

        Public ReadOnly Property L1ERedColumn() As DataColumn
            Get
                Return dcL1ERed
            End Get
        End Property

        ''' <summary>
        ''' The L2 properties expose Tipo, Red and Rit for each of the eleven L2 groups, in the
        ''' order they were added.
        ''' </summary>
        Public ReadOnly Property L2TipoColumn() As DataColumn
            Get
                Return dcL2Tipo
            End Get
        End Property

        Public ReadOnly Property L2RedColumn() As DataColumn
            Get
                Return dcL2Red
            End Get
        End Property

        Public ReadOnly Property L2RitColumn() As DataColumn
            Get
                Return dcL2Rit
            End Get
        End Property

        Public ReadOnly Property L2BTipoColumn() As DataColumn
            Get
                Return dcL2BTipo
            End Get
        End Property

        Public ReadOnly Property L2BRedColumn() As DataColumn
            Get
                Return dcL2BRed
            End Get
        End Property

        Public ReadOnly Property L2BRitColumn() As DataColumn
            Get
                Return dcL2BRit
            End Get
        End Property

        Public ReadOnly Property L2CTipoColumn() As DataColumn
            Get
                Return dcL2CTipo
            End Get
        End Property

        Public ReadOnly Property L2CRedColumn() As DataColumn
            Get
                Return dcL2CRed
            End Get
        End Property

        Public ReadOnly Property L2CRitColumn() As DataColumn
            Get
                Return dcL2CRit
            End Get
        End Property

        Public ReadOnly Property L2DTipoColumn() As DataColumn
            Get
                Return dcL2DTipo
            End Get
        End Property

        Public ReadOnly Property L2DRedColumn() As DataColumn
            Get
                Return dcL2DRed
            End Get
        End Property

        Public ReadOnly Property L2DRitColumn() As DataColumn
            Get
                Return dcL2DRit
            End Get
        End Property

        Public ReadOnly Property L2ETipoColumn() As DataColumn
            Get
                Return dcL2ETipo
            End Get
        End Property

        Public ReadOnly Property L2ERedColumn() As DataColumn
            Get
                Return dcL2ERed
            End Get
        End Property

        Public ReadOnly Property L2ERitColumn() As DataColumn
            Get
                Return dcL2ERit
            End Get
        End Property

        Public ReadOnly Property L2FTipoColumn() As DataColumn
            Get
                Return dcL2FTipo
            End Get
        End Property

        Public ReadOnly Property L2FRedColumn() As DataColumn
            Get
                Return dcL2FRed
            End Get
        End Property

        Public ReadOnly Property L2FRitColumn() As DataColumn
            Get
                Return dcL2FRit
            End Get
        End Property

        Public ReadOnly Property L2GTipoColumn() As DataColumn
            Get
                Return dcL2GTipo
            End Get
        End Property

        Public ReadOnly Property L2GRedColumn() As DataColumn
            Get
                Return dcL2GRed
            End Get
        End Property

        Public ReadOnly Property L2GRitColumn() As DataColumn
            Get
                Return dcL2GRit
            End Get
        End Property

        Public ReadOnly Property L2HTipoColumn() As DataColumn
            Get
                Return dcL2HTipo
            End Get
        End Property

        Public ReadOnly Property L2HRedColumn() As DataColumn
            Get
                Return dcL2HRed
            End Get
        End Property

        Public ReadOnly Property L2HRitColumn() As DataColumn
            Get
                Return dcL2HRit
            End Get
        End Property

        Public ReadOnly Property L2ITipoColumn() As DataColumn
            Get
                Return dcL2ITipo
            End Get
        End Property

        Public ReadOnly Property L2IRedColumn() As DataColumn
            Get
                Return dcL2IRed
            End Get
        End Property

        Public ReadOnly Property L2IRitColumn() As DataColumn
            Get
                Return dcL2IRit
            End Get
        End Property

        Public ReadOnly Property L2JTipoColumn() As DataColumn
            Get
                Return dcL2JTipo
            End Get
        End Property

        Public ReadOnly Property L2JRedColumn() As DataColumn
            Get
                Return dcL2JRed
            End Get
        End Property

        Public ReadOnly Property L2JRitColumn() As DataColumn
            Get
                Return dcL2JRit
            End Get
        End Property

        Public ReadOnly Property L2KTipoColumn() As DataColumn
            Get
                Return dcL2KTipo
            End Get
        End Property

        Public ReadOnly Property L2KRedColumn() As DataColumn
            Get
                Return dcL2KRed
            End Get
        End Property

        Public ReadOnly Property L2KRitColumn() As DataColumn
            Get
                Return dcL2KRit
            End Get
        End Property

        ''' <summary>
        ''' Returns the stored L3 total. Writing the L2 columns does not change what this column
        ''' holds.
        ''' </summary>
        Public ReadOnly Property L3TotRedColumn() As DataColumn
            Get
                Return dcL3TotRed
            End Get
        End Property

        Public ReadOnly Property L3TotRitColumn() As DataColumn
            Get
                Return dcL3TotRit
            End Get
        End Property

        Public ReadOnly Property L3TotRedTrustColumn() As DataColumn
            Get
                Return dcL3TotRedTrust
            End Get
        End Property

        Public ReadOnly Property L3TotRitTrustColumn() As DataColumn
            Get
                Return dcL3TotRitTrust
            End Get
        End Property

        ''' <summary>
        ''' Returns the Int16 NumMod_IB column, which separates the L3 totals from the L4 block.
        ''' </summary>
        Public ReadOnly Property NumMod_IBColumn() As DataColumn
            Get
                Return dcNumMod_IB
            End Get
        End Property

        Public ReadOnly Property L4ReddColumn() As DataColumn
            Get
                Return dcL4Redd
            End Get
        End Property

        ''' <summary>
        ''' Property names keep the underscore of their column, so the Redd Trust column is reached
        ''' through L4Redd_TrustColumn, while the Fondi one below is L4FondiTrustColumn with no
        ''' underscore.
        ''' </summary>
        Public ReadOnly Property L4Redd_TrustColumn() As DataColumn
            Get
                Return dcL4Redd_Trust
            End Get
        End Property

        Public ReadOnly Property L4FondiColumn() As DataColumn
            Get
                Return dcL4Fondi
            End Get
        End Property

        Public ReadOnly Property L4FondiTrustColumn() As DataColumn
            Get
                Return dcL4FondiTrust
            End Get
        End Property

        Public ReadOnly Property L4CredEsteroColumn() As DataColumn
            Get
                Return dcL4CredEstero
            End Get
        End Property

        Public ReadOnly Property L4CredEsteroTrustColumn() As DataColumn
            Get
                Return dcL4CredEsteroTrust
            End Get
        End Property

        Public ReadOnly Property L4RitColumn() As DataColumn
            Get
                Return dcL4Rit
            End Get
        End Property

        Public ReadOnly Property L4Rit_TrustColumn() As DataColumn
            Get
                Return dcL4Rit_Trust
            End Get
        End Property

        ''' <summary>
        ''' Returns the single L4EccImp column, the only L4 column with no Trust counterpart.
        ''' </summary>
        Public ReadOnly Property L4EccImpColumn() As DataColumn
            Get
                Return dcL4EccImp
            End Get
        End Property

        Public ReadOnly Property L4AltriCredColumn() As DataColumn
            Get
                Return dcL4AltriCred
            End Get
        End Property

        Public ReadOnly Property L4AltriCred_TrustColumn() As DataColumn
            Get
                Return dcL4AltriCred_Trust
            End Get
        End Property

        Public ReadOnly Property L4AccVersColumn() As DataColumn
            Get
                Return dcL4AccVers
            End Get
        End Property

        Public ReadOnly Property L4AccVersTrustColumn() As DataColumn
            Get
                Return dcL4AccVersTrust
            End Get
        End Property

        Public ReadOnly Property L4ImpEstColumn() As DataColumn
            Get
                Return dcL4ImpEst
            End Get
        End Property

        Public ReadOnly Property L4ImpEstTrustColumn() As DataColumn
            Get
                Return dcL4ImpEstTrust
            End Get
        End Property

        Public ReadOnly Property L4RecImpSosColumn() As DataColumn
            Get
                Return dcL4RecImpSos
            End Get
        End Property

        Public ReadOnly Property L4RecImpSosTrustColumn() As DataColumn
            Get
                Return dcL4RecImpSosTrust
            End Get
        End Property

        ''' <summary>
        ''' L5RedColumn and L5SpeColumn return the first two columns of the Red and Spe block that
        ''' starts at L5. They are read and written like any other Int64 column in this table.
        ''' </summary>
        Public ReadOnly Property L5RedColumn() As DataColumn
            Get
                Return dcL5Red
            End Get
        End Property

        Public ReadOnly Property L5SpeColumn() As DataColumn
            Get
                Return dcL5Spe
            End Get
        End Property

#End Region

    End Class

#End Region

End Class
