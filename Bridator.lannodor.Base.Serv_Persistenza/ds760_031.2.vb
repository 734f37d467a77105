' Defines the column layout of a typed DataTable nested in the ds760_031 data set. InitClass
' builds the schema in a fixed order: short flag and key strings, eighteen numbered EC groups of
' five Int64 columns each, a matching set of five TotSezIII__ totals, four Decimal amounts,
' single-character Bar flags and Int64 Man values for some EC numbers, then the Sys_ bookkeeping
' columns. It ends by adding a composite primary-key constraint over three of those columns. Each
' new DataColumn is stored in a field, and the ReadOnly properties below return those same
' instances so callers can reach columns without string lookups.
Imports System
Imports System.Data

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_031
    Inherits DataSetBase

    Partial Public Class _760_031DataTable
        Inherits DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' Adds each column to Columns in the order written, so a column's ordinal is its position
        ''' in this list: FLAG is 0, DatVar 1, and so on. Moving a block changes the ordinals that
        ''' any positional access relies on. Every column is built with a Nothing expression, so
        ''' none is computed; each holds only what is assigned. MappingType.Element makes each one
        ''' serialize as an XML element. The unique constraint comes last because its columns must
        ''' already belong to this table when it is added.
        ''' </summary>
        Private Sub InitClass()

            ' MaxLength limits a string column by character count. Assigning a two-character
            ' string to FLAG raises an ArgumentException instead of truncating the value, and the
            ' same applies to every string column below.
            dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, MappingType.Element)
            dcFLAG.MaxLength = 1
            Columns.Add(dcFLAG)

            ' DatVar accepts at most 6 characters and OraVar at most 4. A 7-character value for
            ' DatVar is rejected when assigned, while a 6-character value is accepted. The code
            ' stores them as strings with no format check, so any characters within the length are
            ' allowed.
            dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, MappingType.Element)
            dcDatVar.MaxLength = 6
            Columns.Add(dcDatVar)

            dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, MappingType.Element)
            dcOraVar.MaxLength = 4
            Columns.Add(dcOraVar)

            dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Columns.Add(dcFlagEdit)

            ' ChiavePadre (up to 4 characters) and ChiaveCustom (up to 3 characters) are the two
            ' columns tagged with the "PK" extended property. Together with Sys_NumArc they form
            ' the key of the constraint added at the end.
            dcChiavePadre = New DataColumn("ChiavePadre", GetType(String), Nothing, MappingType.Element)
            dcChiavePadre.MaxLength = 4
            ' ExtendedProperties is only a metadata table and does not enforce anything itself;
            ' the uniqueness rule comes from the UniqueConstraint below. Adding the "PK" entry a
            ' second time on the same column would throw, because the key already exists.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadre)

            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveCustom)

            ' Calc_EC and TipoInsSezI are Int16, so a value such as 40000, which does not fit in a
            ' Short, fails conversion and is rejected when assigned to the row.
            dcCalc_EC = New DataColumn("Calc_EC", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcCalc_EC)

            dcAffranca = New DataColumn("Affranca", GetType(String), Nothing, MappingType.Element)
            dcAffranca.MaxLength = 1
            Columns.Add(dcAffranca)

            dcTipoInsSezI = New DataColumn("TipoInsSezI", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcTipoInsSezI)

            ' From here to EC18 the same five-column pattern repeats per number: EccPreg, Dec,
            ' ValCiv, ValFis and EccResidua, all Int64 and nullable. That gives 18 × 5 = 90
            ' columns. Code that builds names as "EC" & n & "_Dec" for n from 1 to 18 finds every
            ' one of them.
            dcEC1_EccPreg = New DataColumn("EC1_EccPreg", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC1_EccPreg)

            dcEC1_Dec = New DataColumn("EC1_Dec", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC1_Dec)

            dcEC1_ValCiv = New DataColumn("EC1_ValCiv", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC1_ValCiv)

            dcEC1_ValFis = New DataColumn("EC1_ValFis", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC1_ValFis)

            dcEC1_EccResidua = New DataColumn("EC1_EccResidua", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC1_EccResidua)

            dcEC2_EccPreg = New DataColumn("EC2_EccPreg", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC2_EccPreg)

            dcEC2_Dec = New DataColumn("EC2_Dec", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC2_Dec)

            dcEC2_ValCiv = New DataColumn("EC2_ValCiv", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC2_ValCiv)

            dcEC2_ValFis = New DataColumn("EC2_ValFis", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC2_ValFis)

            dcEC2_EccResidua = New DataColumn("EC2_EccResidua", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC2_EccResidua)

            dcEC3_EccPreg = New DataColumn("EC3_EccPreg", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC3_EccPreg)

            dcEC3_Dec = New DataColumn("EC3_Dec", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC3_Dec)

            dcEC3_ValCiv = New DataColumn("EC3_ValCiv", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC3_ValCiv)

            dcEC3_ValFis = New DataColumn("EC3_ValFis", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC3_ValFis)

            dcEC3_EccResidua = New DataColumn("EC3_EccResidua", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC3_EccResidua)

            dcEC4_EccPreg = New DataColumn("EC4_EccPreg", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC4_EccPreg)

            dcEC4_Dec = New DataColumn("EC4_Dec", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC4_Dec)

            dcEC4_ValCiv = New DataColumn("EC4_ValCiv", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC4_ValCiv)

            dcEC4_ValFis = New DataColumn("EC4_ValFis", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC4_ValFis)

            dcEC4_EccResidua = New DataColumn("EC4_EccResidua", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC4_EccResidua)

            dcEC5_EccPreg = New DataColumn("EC5_EccPreg", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC5_EccPreg)

            dcEC5_Dec = New DataColumn("EC5_Dec", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC5_Dec)

            dcEC5_ValCiv = New DataColumn("EC5_ValCiv", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC5_ValCiv)

            dcEC5_ValFis = New DataColumn("EC5_ValFis", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC5_ValFis)

            dcEC5_EccResidua = New DataColumn("EC5_EccResidua", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC5_EccResidua)

            dcEC6_EccPreg = New DataColumn("EC6_EccPreg", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC6_EccPreg)

            dcEC6_Dec = New DataColumn("EC6_Dec", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC6_Dec)

            dcEC6_ValCiv = New DataColumn("EC6_ValCiv", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC6_ValCiv)

            dcEC6_ValFis = New DataColumn("EC6_ValFis", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC6_ValFis)

            dcEC6_EccResidua = New DataColumn("EC6_EccResidua", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC6_EccResidua)

            dcEC7_EccPreg = New DataColumn("EC7_EccPreg", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC7_EccPreg)

            dcEC7_Dec = New DataColumn("EC7_Dec", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC7_Dec)

            dcEC7_ValCiv = New DataColumn("EC7_ValCiv", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC7_ValCiv)

            dcEC7_ValFis = New DataColumn("EC7_ValFis", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC7_ValFis)

            dcEC7_EccResidua = New DataColumn("EC7_EccResidua", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC7_EccResidua)

            dcEC8_EccPreg = New DataColumn("EC8_EccPreg", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC8_EccPreg)

            dcEC8_Dec = New DataColumn("EC8_Dec", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC8_Dec)

            dcEC8_ValCiv = New DataColumn("EC8_ValCiv", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC8_ValCiv)

            dcEC8_ValFis = New DataColumn("EC8_ValFis", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC8_ValFis)

            dcEC8_EccResidua = New DataColumn("EC8_EccResidua", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC8_EccResidua)

            dcEC9_EccPreg = New DataColumn("EC9_EccPreg", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC9_EccPreg)

            dcEC9_Dec = New DataColumn("EC9_Dec", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC9_Dec)

            dcEC9_ValCiv = New DataColumn("EC9_ValCiv", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC9_ValCiv)

            dcEC9_ValFis = New DataColumn("EC9_ValFis", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC9_ValFis)

            dcEC9_EccResidua = New DataColumn("EC9_EccResidua", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC9_EccResidua)

            dcEC10_EccPreg = New DataColumn("EC10_EccPreg", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC10_EccPreg)

            dcEC10_Dec = New DataColumn("EC10_Dec", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC10_Dec)

            dcEC10_ValCiv = New DataColumn("EC10_ValCiv", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC10_ValCiv)

            dcEC10_ValFis = New DataColumn("EC10_ValFis", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC10_ValFis)

            dcEC10_EccResidua = New DataColumn("EC10_EccResidua", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC10_EccResidua)

            dcEC11_EccPreg = New DataColumn("EC11_EccPreg", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC11_EccPreg)

            dcEC11_Dec = New DataColumn("EC11_Dec", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC11_Dec)

            dcEC11_ValCiv = New DataColumn("EC11_ValCiv", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC11_ValCiv)

            dcEC11_ValFis = New DataColumn("EC11_ValFis", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC11_ValFis)

            dcEC11_EccResidua = New DataColumn("EC11_EccResidua", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC11_EccResidua)

            dcEC12_EccPreg = New DataColumn("EC12_EccPreg", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC12_EccPreg)

            dcEC12_Dec = New DataColumn("EC12_Dec", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC12_Dec)

            dcEC12_ValCiv = New DataColumn("EC12_ValCiv", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC12_ValCiv)

            dcEC12_ValFis = New DataColumn("EC12_ValFis", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC12_ValFis)

            dcEC12_EccResidua = New DataColumn("EC12_EccResidua", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC12_EccResidua)

            dcEC13_EccPreg = New DataColumn("EC13_EccPreg", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC13_EccPreg)

            dcEC13_Dec = New DataColumn("EC13_Dec", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC13_Dec)

            dcEC13_ValCiv = New DataColumn("EC13_ValCiv", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC13_ValCiv)

            dcEC13_ValFis = New DataColumn("EC13_ValFis", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC13_ValFis)

            dcEC13_EccResidua = New DataColumn("EC13_EccResidua", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC13_EccResidua)

            dcEC14_EccPreg = New DataColumn("EC14_EccPreg", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC14_EccPreg)

            dcEC14_Dec = New DataColumn("EC14_Dec", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC14_Dec)

            dcEC14_ValCiv = New DataColumn("EC14_ValCiv", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC14_ValCiv)

            dcEC14_ValFis = New DataColumn("EC14_ValFis", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC14_ValFis)

            dcEC14_EccResidua = New DataColumn("EC14_EccResidua", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC14_EccResidua)

            dcEC15_EccPreg = New DataColumn("EC15_EccPreg", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC15_EccPreg)

            dcEC15_Dec = New DataColumn("EC15_Dec", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC15_Dec)

            dcEC15_ValCiv = New DataColumn("EC15_ValCiv", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC15_ValCiv)

            dcEC15_ValFis = New DataColumn("EC15_ValFis", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC15_ValFis)

            dcEC15_EccResidua = New DataColumn("EC15_EccResidua", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC15_EccResidua)

            dcEC16_EccPreg = New DataColumn("EC16_EccPreg", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC16_EccPreg)

            dcEC16_Dec = New DataColumn("EC16_Dec", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC16_Dec)

            dcEC16_ValCiv = New DataColumn("EC16_ValCiv", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC16_ValCiv)

            dcEC16_ValFis = New DataColumn("EC16_ValFis", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC16_ValFis)

            dcEC16_EccResidua = New DataColumn("EC16_EccResidua", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC16_EccResidua)

            dcEC17_EccPreg = New DataColumn("EC17_EccPreg", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC17_EccPreg)

            dcEC17_Dec = New DataColumn("EC17_Dec", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC17_Dec)

            dcEC17_ValCiv = New DataColumn("EC17_ValCiv", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC17_ValCiv)

            dcEC17_ValFis = New DataColumn("EC17_ValFis", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC17_ValFis)

            dcEC17_EccResidua = New DataColumn("EC17_EccResidua", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC17_EccResidua)

            dcEC18_EccPreg = New DataColumn("EC18_EccPreg", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC18_EccPreg)

            dcEC18_Dec = New DataColumn("EC18_Dec", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC18_Dec)

            dcEC18_ValCiv = New DataColumn("EC18_ValCiv", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC18_ValCiv)

            dcEC18_ValFis = New DataColumn("EC18_ValFis", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC18_ValFis)

            dcEC18_EccResidua = New DataColumn("EC18_EccResidua", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC18_EccResidua)

            ' The five TotSezIII__ columns mirror the EC group suffixes with a double underscore.
            ' The last one is spelled EccResid, not EccResidua, so a name built from the EC suffix
            ' list would not find it.
            dcTotSezIII__EccPreg = New DataColumn("TotSezIII__EccPreg", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcTotSezIII__EccPreg)

            dcTotSezIII__Dec = New DataColumn("TotSezIII__Dec", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcTotSezIII__Dec)

            dcTotSezIII__ValCiv = New DataColumn("TotSezIII__ValCiv", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcTotSezIII__ValCiv)

            dcTotSezIII__ValFis = New DataColumn("TotSezIII__ValFis", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcTotSezIII__ValFis)

            dcTotSezIII__EccResid = New DataColumn("TotSezIII__EccResid", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcTotSezIII__EccResid)

            ' These four columns are Decimal, unlike the Int64 EC values, so they keep fractional
            ' digits exactly instead of being limited to whole numbers.
            dcImpoBeniCedDiCui = New DataColumn("ImpoBeniCedDiCui", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(dcImpoBeniCedDiCui)

            dcImpSostCorr = New DataColumn("ImpSostCorr", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(dcImpSostCorr)

            dcImpSostIres = New DataColumn("ImpSostIres", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(dcImpSostIres)

            dcDiCuiRidRate = New DataColumn("DiCuiRidRate", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(dcDiCuiRidRate)

            ' Bar columns are single-character strings and exist only for EC numbers 1–6, 8–11 and
            ' 13–18, which makes 16 in total. There is no EC7_Bar or EC12_Bar, so a loop over 1 to
            ' 18 that looks them up by name has to skip 7 and 12.
            dcEC1_Bar = New DataColumn("EC1_Bar", GetType(String), Nothing, MappingType.Element)
            dcEC1_Bar.MaxLength = 1
            Columns.Add(dcEC1_Bar)

            dcEC2_Bar = New DataColumn("EC2_Bar", GetType(String), Nothing, MappingType.Element)
            dcEC2_Bar.MaxLength = 1
            Columns.Add(dcEC2_Bar)

            dcEC3_Bar = New DataColumn("EC3_Bar", GetType(String), Nothing, MappingType.Element)
            dcEC3_Bar.MaxLength = 1
            Columns.Add(dcEC3_Bar)

            dcEC4_Bar = New DataColumn("EC4_Bar", GetType(String), Nothing, MappingType.Element)
            dcEC4_Bar.MaxLength = 1
            Columns.Add(dcEC4_Bar)

            dcEC5_Bar = New DataColumn("EC5_Bar", GetType(String), Nothing, MappingType.Element)
            dcEC5_Bar.MaxLength = 1
            Columns.Add(dcEC5_Bar)

            dcEC6_Bar = New DataColumn("EC6_Bar", GetType(String), Nothing, MappingType.Element)
            dcEC6_Bar.MaxLength = 1
            Columns.Add(dcEC6_Bar)

            ' Marchi_EccRes and Avviam_EccRes are standalone Int64 columns that do not belong to
            ' any numbered EC group.
            dcMarchi_EccRes = New DataColumn("Marchi_EccRes", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcMarchi_EccRes)

            dcAvviam_EccRes = New DataColumn("Avviam_EccRes", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcAvviam_EccRes)

            ' Man columns are Int64 and exist only for EC numbers 8–11 and 13–18, which makes 10
            ' in total. EC1 to EC7 and EC12 have no Man column.
            dcEC8_Man = New DataColumn("EC8_Man", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC8_Man)

            dcEC9_Man = New DataColumn("EC9_Man", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC9_Man)

            dcEC10_Man = New DataColumn("EC10_Man", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC10_Man)

            dcEC11_Man = New DataColumn("EC11_Man", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC11_Man)

            ' This block fills in the Bar columns for EC8 to EC11, after the Man columns of the
            ' same numbers. The EC13 to EC18 Bar block follows the same interleaving.
            dcEC8_Bar = New DataColumn("EC8_Bar", GetType(String), Nothing, MappingType.Element)
            dcEC8_Bar.MaxLength = 1
            Columns.Add(dcEC8_Bar)

            dcEC9_Bar = New DataColumn("EC9_Bar", GetType(String), Nothing, MappingType.Element)
            dcEC9_Bar.MaxLength = 1
            Columns.Add(dcEC9_Bar)

            dcEC10_Bar = New DataColumn("EC10_Bar", GetType(String), Nothing, MappingType.Element)
            dcEC10_Bar.MaxLength = 1
            Columns.Add(dcEC10_Bar)

            dcEC11_Bar = New DataColumn("EC11_Bar", GetType(String), Nothing, MappingType.Element)
            dcEC11_Bar.MaxLength = 1
            Columns.Add(dcEC11_Bar)

            dcEC13_Man = New DataColumn("EC13_Man", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC13_Man)

            dcEC14_Man = New DataColumn("EC14_Man", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC14_Man)

            dcEC15_Man = New DataColumn("EC15_Man", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC15_Man)

            dcEC16_Man = New DataColumn("EC16_Man", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC16_Man)

            dcEC17_Man = New DataColumn("EC17_Man", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC17_Man)

            dcEC18_Man = New DataColumn("EC18_Man", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEC18_Man)

            dcEC13_Bar = New DataColumn("EC13_Bar", GetType(String), Nothing, MappingType.Element)
            dcEC13_Bar.MaxLength = 1
            Columns.Add(dcEC13_Bar)

            dcEC14_Bar = New DataColumn("EC14_Bar", GetType(String), Nothing, MappingType.Element)
            dcEC14_Bar.MaxLength = 1
            Columns.Add(dcEC14_Bar)

            dcEC15_Bar = New DataColumn("EC15_Bar", GetType(String), Nothing, MappingType.Element)
            dcEC15_Bar.MaxLength = 1
            Columns.Add(dcEC15_Bar)

            dcEC16_Bar = New DataColumn("EC16_Bar", GetType(String), Nothing, MappingType.Element)
            dcEC16_Bar.MaxLength = 1
            Columns.Add(dcEC16_Bar)

            dcEC17_Bar = New DataColumn("EC17_Bar", GetType(String), Nothing, MappingType.Element)
            dcEC17_Bar.MaxLength = 1
            Columns.Add(dcEC17_Bar)

            dcEC18_Bar = New DataColumn("EC18_Bar", GetType(String), Nothing, MappingType.Element)
            dcEC18_Bar.MaxLength = 1
            Columns.Add(dcEC18_Bar)

            ' ForzaDati is a single-character string like the other flag columns and, like them,
            ' accepts null.
            dcForzaDati = New DataColumn("ForzaDati", GetType(String), Nothing, MappingType.Element)
            dcForzaDati.MaxLength = 1
            Columns.Add(dcForzaDati)

            ' Sys_NumArc is the third member of the unique key. Although it is not tagged with the
            ' "PK" extended property, the constraint still makes it non-nullable and part of the
            ' duplicate check.
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Columns.Add(dcSys_NumArc)

            ' Sys_Identity is filled in by the DataTable itself. The first row added gets 1, the
            ' next 2, then 3, stepping by 1. AllowDBNull False means the generated value is always
            ' present once the row is in the table.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)

            ' Sys_NumDic has no default and no auto-increment, yet rejects null. A row added to
            ' the table without a value here raises a NoNullAllowedException, so callers must set
            ' it before Rows.Add.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            Columns.Add(dcSys_NumDic)


            ' Passing True marks this constraint as the table's primary key, so ChiavePadre,
            ' ChiaveCustom and Sys_NumArc all become non-nullable and Rows.Find can search on the
            ' three values. Example: adding two rows that both hold "AB", "01", "1" raises a
            ' ConstraintException on the second row, while changing only Sys_NumArc to "2" lets
            ' both rows in.
            Constraints.Add(New UniqueConstraint("Uqc760_031", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcSys_NumArc}, True))
        End Sub

        ''' <summary>
        ''' Each property returns the column instance that InitClass stored in its field, so the
        ''' same object comes back on every call and can be used directly as a row indexer key.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return dcFLAG
            End Get
        End Property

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
        ''' ChiavePadreColumn and ChiaveCustomColumn return two of the three primary-key columns.
        ''' Changing a value through them on an existing row is checked against the unique
        ''' constraint at assignment time.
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
        ''' Calc_ECColumn returns the Int16 column, so values read through it come back as Short or
        ''' DBNull, not as Long.
        ''' </summary>
        Public ReadOnly Property Calc_ECColumn() As DataColumn
            Get
                Return dcCalc_EC
            End Get
        End Property

        Public ReadOnly Property AffrancaColumn() As DataColumn
            Get
                Return dcAffranca
            End Get
        End Property

        Public ReadOnly Property TipoInsSezIColumn() As DataColumn
            Get
                Return dcTipoInsSezI
            End Get
        End Property

        ''' <summary>
        ''' The EC accessors follow the order of the five-column groups in InitClass. Each returns
        ''' an Int64 column whose row values come back as Long or DBNull.
        ''' </summary>
        Public ReadOnly Property EC1_EccPregColumn() As DataColumn
            Get
                Return dcEC1_EccPreg
            End Get
        End Property

        Public ReadOnly Property EC1_DecColumn() As DataColumn
            Get
                Return dcEC1_Dec
            End Get
        End Property

        Public ReadOnly Property EC1_ValCivColumn() As DataColumn
            Get
                Return dcEC1_ValCiv
            End Get
        End Property

        Public ReadOnly Property EC1_ValFisColumn() As DataColumn
            Get
                Return dcEC1_ValFis
            End Get
        End Property

        ''' <summary>
        ''' EC1_EccResiduaColumn returns the group's fifth column. Its name ends in EccResidua,
        ''' unlike the TotSezIII__EccResid total.
        ''' </summary>
        Public ReadOnly Property EC1_EccResiduaColumn() As DataColumn
            Get
                Return dcEC1_EccResidua
            End Get
        End Property

        Public ReadOnly Property EC2_EccPregColumn() As DataColumn
            Get
                Return dcEC2_EccPreg
            End Get
        End Property

        Public ReadOnly Property EC2_DecColumn() As DataColumn
            Get
                Return dcEC2_Dec
            End Get
        End Property

        Public ReadOnly Property EC2_ValCivColumn() As DataColumn
            Get
                Return dcEC2_ValCiv
            End Get
        End Property

        Public ReadOnly Property EC2_ValFisColumn() As DataColumn
            Get
                Return dcEC2_ValFis
            End Get
        End Property

        Public ReadOnly Property EC2_EccResiduaColumn() As DataColumn
            Get
                Return dcEC2_EccResidua
            End Get
        End Property

        Public ReadOnly Property EC3_EccPregColumn() As DataColumn
            Get
                Return dcEC3_EccPreg
            End Get
        End Property

        Public ReadOnly Property EC3_DecColumn() As DataColumn
            Get
                Return dcEC3_Dec
            End Get
        End Property

        ''' <summary>
        ''' EC3_ValCivColumn returns the third column of the EC3 group, in the same position that
        ''' ValCiv holds in every EC group.
        ''' </summary>
        Public ReadOnly Property EC3_ValCivColumn() As DataColumn
            Get
                Return dcEC3_ValCiv
            End Get
        End Property


    End Class

End Class
