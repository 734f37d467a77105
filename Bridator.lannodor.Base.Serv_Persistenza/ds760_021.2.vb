' Defines the schema of one typed data table nested in a dataset class built on the framework's
' DataSetBase. InitClass creates every column with its type, string length limit and XML mapping,
' and adds the columns in a fixed order. It finishes by adding a four-column unique constraint
' that becomes the table's primary key. Each read-only Column property returns the field that
' InitClass assigned, so the properties only hold columns after InitClass has run. Values later
' put into rows are checked by ADO.NET against these definitions: type conversion, MaxLength, null
' rules and key uniqueness.
Partial Public Class ds760_021
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


    Partial Public Class _760_021DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable


        ''' <summary>
        ''' Builds the whole schema in one pass. Each column is created with no expression and
        ''' element mapping, given its length or null rules, stored in its field and added to
        ''' Columns. The add order fixes each ordinal: FLAG is 0, DatVar 1, OraVar 2, and so on.
        ''' Code that reads rows by index depends on this, and inserting a column anywhere shifts
        ''' every later ordinal by one. Running it a second time on the same table fails, because
        ''' Columns.Add raises DuplicateNameException for a second column named FLAG.
        ''' </summary>
        Private Sub InitClass()
            ' MappingType.Element makes WriteXml and ReadXml treat this column, like every column
            ' here, as a child element of the row rather than an attribute. With no expression,
            ' the column holds whatever value the caller stores.
            dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength applies only to String columns. Storing "AB" here raises an
            ' ArgumentException, while "A" or an empty string is accepted. DBNull is also
            ' accepted, because AllowDBNull keeps its default of True.
            dcFLAG.MaxLength = 1
            Me.Columns.Add(dcFLAG)
            dcDatVar = New System.Data.DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' With a limit of 6, "ABCDEF" fits and "ABCDEFG" is rejected when assigned to a row.
            ' Shorter values are stored as given, with no padding to six characters.
            dcDatVar.MaxLength = 6
            Me.Columns.Add(dcDatVar)
            dcOraVar = New System.Data.DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Me.Columns.Add(dcOraVar)
            dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Me.Columns.Add(dcFlagEdit)
            ' ChiavePadre is the first column of the primary key built at the end of this method,
            ' so its position in Rows.Find arguments is also first. Its 4-character limit applies
            ' to key values as well.
            dcChiavePadre = New System.Data.DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 4
            ' The "PK" entry is only a key/value pair in ExtendedProperties, and ADO.NET attaches
            ' no behaviour to it. Uniqueness comes solely from the constraint at the end of
            ' InitClass, whose columns are ChiavePadre, ChiaveCustom, ChiaveMov and Sys_NumArc.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadre)
            dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiaveCustom)
            dcChiaveMov = New System.Data.DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiaveMov)
            dcNumQuadro = New System.Data.DataColumn("NumQuadro", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcNumQuadro.MaxLength = 1
            ' NumQuadro carries the same "PK" marker as the three Chiave columns but is not one of
            ' the constraint columns, while Sys_NumArc is in the constraint without the marker.
            ' Code that collects columns by the marker and code that reads the table's PrimaryKey
            ' therefore get different column sets.
            dcNumQuadro.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcNumQuadro)
            dcPrimoQuadro = New System.Data.DataColumn("PrimoQuadro", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcPrimoQuadro.MaxLength = 1
            Me.Columns.Add(dcPrimoQuadro)
            ' Calc_C is the only Int16 column. A value outside -32768..32767, such as 40000,
            ' cannot be converted, so the assignment throws. The amount columns below are Int64
            ' and accept such values.
            dcCalc_C = New System.Data.DataColumn("Calc_C", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCalc_C)
            ' CodifNew through CapAt are plain String columns with limits of 6, 46, 4, 28, 2, 30
            ' and 5. For example, a 46-character DesAtNew fits, but a 47-character one is
            ' rejected.
            dcCodifNew = New System.Data.DataColumn("CodifNew", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodifNew.MaxLength = 6
            Me.Columns.Add(dcCodifNew)
            dcDesAtNew = New System.Data.DataColumn("DesAtNew", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDesAtNew.MaxLength = 46
            Me.Columns.Add(dcDesAtNew)
            dcCodCom = New System.Data.DataColumn("CodCom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodCom.MaxLength = 4
            Me.Columns.Add(dcCodCom)
            dcComAt = New System.Data.DataColumn("ComAt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcComAt.MaxLength = 28
            Me.Columns.Add(dcComAt)
            dcProAt = New System.Data.DataColumn("ProAt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcProAt.MaxLength = 2
            Me.Columns.Add(dcProAt)
            dcIndAt = New System.Data.DataColumn("IndAt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcIndAt.MaxLength = 30
            Me.Columns.Add(dcIndAt)
            dcCapAt = New System.Data.DataColumn("CapAt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCapAt.MaxLength = 5
            Me.Columns.Add(dcCapAt)
            ' Int64 columns have no MaxLength and accept whole numbers up to Int64.MaxValue. Until
            ' set they hold DBNull, since AllowDBNull keeps its default of True. Code summing them
            ' must treat DBNull separately, because casting DBNull to Long throws.
            dcC1AltriRic = New System.Data.DataColumn("C1AltriRic", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC1AltriRic)
            dcC1DiCui = New System.Data.DataColumn("C1DiCui", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC1DiCui)
            dcC1Utili = New System.Data.DataColumn("C1Utili", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC1Utili)
            dcC1Plusv = New System.Data.DataColumn("C1Plusv", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC1Plusv)
            ' C1 is created with Nothing as bridator expression, so it is a stored value and is not
            ' computed from C1AltriRic, C1DiCui, C1Utili or C1Plusv. No column in this table has
            ' an expression, so nothing here derives one column from another.
            dcC1 = New System.Data.DataColumn("C1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC1)
            ' The C2 group follows the same layout as C1: several Int64 detail columns and then a
            ' column with the bare group name. Each is an independent stored value.
            dcC2Reti = New System.Data.DataColumn("C2Reti", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC2Reti)
            dcC2IperAmm = New System.Data.DataColumn("C2IperAmm", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC2IperAmm)
            dcC2PatentBox = New System.Data.DataColumn("C2PatentBox", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC2PatentBox)
            dcC2 = New System.Data.DataColumn("C2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC2)
            dcC3Man = New System.Data.DataColumn("C3Man", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC3Man)
            dcC3ReddImp = New System.Data.DataColumn("C3ReddImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC3ReddImp)
            dcC3 = New System.Data.DataColumn("C3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC3)
            dcC4 = New System.Data.DataColumn("C4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC4)
            dcC5 = New System.Data.DataColumn("C5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC5)
            ' The C6 block is a run of pairs, each a 2-character String code followed by an Int64
            ' value with the same two-digit suffix. The suffixes are 01–04, 26–29, 34–38, 41–50
            ' and 99, giving 24 pairs with gaps between runs. Looking up an absent name such as
            ' "C6VarDimCod05" through the Columns indexer returns Nothing rather than throwing.
            dcC6VarDimCod01 = New System.Data.DataColumn("C6VarDimCod01", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcC6VarDimCod01.MaxLength = 2
            Me.Columns.Add(dcC6VarDimCod01)
            dcC6VarDimVal01 = New System.Data.DataColumn("C6VarDimVal01", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC6VarDimVal01)
            dcC6VarDimCod02 = New System.Data.DataColumn("C6VarDimCod02", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcC6VarDimCod02.MaxLength = 2
            Me.Columns.Add(dcC6VarDimCod02)
            dcC6VarDimVal02 = New System.Data.DataColumn("C6VarDimVal02", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC6VarDimVal02)
            dcC6VarDimCod03 = New System.Data.DataColumn("C6VarDimCod03", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcC6VarDimCod03.MaxLength = 2
            Me.Columns.Add(dcC6VarDimCod03)
            dcC6VarDimVal03 = New System.Data.DataColumn("C6VarDimVal03", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC6VarDimVal03)
            dcC6VarDimCod04 = New System.Data.DataColumn("C6VarDimCod04", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcC6VarDimCod04.MaxLength = 2
            Me.Columns.Add(dcC6VarDimCod04)
            dcC6VarDimVal04 = New System.Data.DataColumn("C6VarDimVal04", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC6VarDimVal04)
            dcC6VarDimCod26 = New System.Data.DataColumn("C6VarDimCod26", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcC6VarDimCod26.MaxLength = 2
            Me.Columns.Add(dcC6VarDimCod26)
            dcC6VarDimVal26 = New System.Data.DataColumn("C6VarDimVal26", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC6VarDimVal26)
            dcC6VarDimCod27 = New System.Data.DataColumn("C6VarDimCod27", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcC6VarDimCod27.MaxLength = 2
            Me.Columns.Add(dcC6VarDimCod27)
            dcC6VarDimVal27 = New System.Data.DataColumn("C6VarDimVal27", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC6VarDimVal27)
            dcC6VarDimCod28 = New System.Data.DataColumn("C6VarDimCod28", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcC6VarDimCod28.MaxLength = 2
            Me.Columns.Add(dcC6VarDimCod28)
            dcC6VarDimVal28 = New System.Data.DataColumn("C6VarDimVal28", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC6VarDimVal28)
            dcC6VarDimCod29 = New System.Data.DataColumn("C6VarDimCod29", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcC6VarDimCod29.MaxLength = 2
            Me.Columns.Add(dcC6VarDimCod29)
            dcC6VarDimVal29 = New System.Data.DataColumn("C6VarDimVal29", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC6VarDimVal29)
            dcC6VarDimCod34 = New System.Data.DataColumn("C6VarDimCod34", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcC6VarDimCod34.MaxLength = 2
            Me.Columns.Add(dcC6VarDimCod34)
            dcC6VarDimVal34 = New System.Data.DataColumn("C6VarDimVal34", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC6VarDimVal34)
            dcC6VarDimCod35 = New System.Data.DataColumn("C6VarDimCod35", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcC6VarDimCod35.MaxLength = 2
            Me.Columns.Add(dcC6VarDimCod35)
            dcC6VarDimVal35 = New System.Data.DataColumn("C6VarDimVal35", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC6VarDimVal35)
            dcC6VarDimCod36 = New System.Data.DataColumn("C6VarDimCod36", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcC6VarDimCod36.MaxLength = 2
            Me.Columns.Add(dcC6VarDimCod36)
            dcC6VarDimVal36 = New System.Data.DataColumn("C6VarDimVal36", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC6VarDimVal36)
            dcC6VarDimCod37 = New System.Data.DataColumn("C6VarDimCod37", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcC6VarDimCod37.MaxLength = 2
            Me.Columns.Add(dcC6VarDimCod37)
            dcC6VarDimVal37 = New System.Data.DataColumn("C6VarDimVal37", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC6VarDimVal37)
            dcC6VarDimCod38 = New System.Data.DataColumn("C6VarDimCod38", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcC6VarDimCod38.MaxLength = 2
            Me.Columns.Add(dcC6VarDimCod38)
            dcC6VarDimVal38 = New System.Data.DataColumn("C6VarDimVal38", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC6VarDimVal38)
            dcC6VarDimCod41 = New System.Data.DataColumn("C6VarDimCod41", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcC6VarDimCod41.MaxLength = 2
            Me.Columns.Add(dcC6VarDimCod41)
            dcC6VarDimVal41 = New System.Data.DataColumn("C6VarDimVal41", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC6VarDimVal41)
            dcC6VarDimCod42 = New System.Data.DataColumn("C6VarDimCod42", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcC6VarDimCod42.MaxLength = 2
            Me.Columns.Add(dcC6VarDimCod42)
            dcC6VarDimVal42 = New System.Data.DataColumn("C6VarDimVal42", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC6VarDimVal42)
            dcC6VarDimCod43 = New System.Data.DataColumn("C6VarDimCod43", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcC6VarDimCod43.MaxLength = 2
            Me.Columns.Add(dcC6VarDimCod43)
            dcC6VarDimVal43 = New System.Data.DataColumn("C6VarDimVal43", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC6VarDimVal43)
            dcC6VarDimCod44 = New System.Data.DataColumn("C6VarDimCod44", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcC6VarDimCod44.MaxLength = 2
            Me.Columns.Add(dcC6VarDimCod44)
            dcC6VarDimVal44 = New System.Data.DataColumn("C6VarDimVal44", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC6VarDimVal44)
            dcC6VarDimCod45 = New System.Data.DataColumn("C6VarDimCod45", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcC6VarDimCod45.MaxLength = 2
            Me.Columns.Add(dcC6VarDimCod45)
            dcC6VarDimVal45 = New System.Data.DataColumn("C6VarDimVal45", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC6VarDimVal45)
            dcC6VarDimCod46 = New System.Data.DataColumn("C6VarDimCod46", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcC6VarDimCod46.MaxLength = 2
            Me.Columns.Add(dcC6VarDimCod46)
            dcC6VarDimVal46 = New System.Data.DataColumn("C6VarDimVal46", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC6VarDimVal46)
            dcC6VarDimCod47 = New System.Data.DataColumn("C6VarDimCod47", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcC6VarDimCod47.MaxLength = 2
            Me.Columns.Add(dcC6VarDimCod47)
            dcC6VarDimVal47 = New System.Data.DataColumn("C6VarDimVal47", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC6VarDimVal47)
            dcC6VarDimCod48 = New System.Data.DataColumn("C6VarDimCod48", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcC6VarDimCod48.MaxLength = 2
            Me.Columns.Add(dcC6VarDimCod48)
            dcC6VarDimVal48 = New System.Data.DataColumn("C6VarDimVal48", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC6VarDimVal48)
            dcC6VarDimCod49 = New System.Data.DataColumn("C6VarDimCod49", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcC6VarDimCod49.MaxLength = 2
            Me.Columns.Add(dcC6VarDimCod49)
            dcC6VarDimVal49 = New System.Data.DataColumn("C6VarDimVal49", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC6VarDimVal49)
            dcC6VarDimCod50 = New System.Data.DataColumn("C6VarDimCod50", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcC6VarDimCod50.MaxLength = 2
            Me.Columns.Add(dcC6VarDimCod50)
            dcC6VarDimVal50 = New System.Data.DataColumn("C6VarDimVal50", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC6VarDimVal50)
            dcC6VarDimCod99 = New System.Data.DataColumn("C6VarDimCod99", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcC6VarDimCod99.MaxLength = 2
            Me.Columns.Add(dcC6VarDimCod99)
            dcC6VarDimVal99 = New System.Data.DataColumn("C6VarDimVal99", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC6VarDimVal99)
            ' C6 is added right after the last pair. Code that walks the pair block by ordinal in
            ' steps of two, code first and value second, reaches C6 exactly when it has passed the
            ' 48 pair columns.
            dcC6 = New System.Data.DataColumn("C6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC6)
            dcC7 = New System.Data.DataColumn("C7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC7)
            ' PerdIll is a 1-character String placed between Int64 amount columns. A loop that
            ' treats every column in this region as numeric would hit a string here.
            dcPerdIll = New System.Data.DataColumn("PerdIll", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcPerdIll.MaxLength = 1
            Me.Columns.Add(dcPerdIll)
            dcC8Trust = New System.Data.DataColumn("C8Trust", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC8Trust)
            dcC8 = New System.Data.DataColumn("C8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC8)
            ' C9Perdite, C9DiCui, C9PerdPiena and C9 are four separate Int64 columns. Writing one
            ' leaves the others as they were.
            dcC9Perdite = New System.Data.DataColumn("C9Perdite", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC9Perdite)
            dcC9DiCui = New System.Data.DataColumn("C9DiCui", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC9DiCui)
            dcC9PerdPiena = New System.Data.DataColumn("C9PerdPiena", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC9PerdPiena)
            dcC9 = New System.Data.DataColumn("C9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC9)
            dcC10Trust = New System.Data.DataColumn("C10Trust", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC10Trust)
            dcC10 = New System.Data.DataColumn("C10", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC10)
            dcRitAccRN = New System.Data.DataColumn("RitAccRN", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRitAccRN)
            dcRitAccRNTrust = New System.Data.DataColumn("RitAccRNTrust", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRitAccRNTrust)
            ' S17 and S18 each have a companion c1 column added just before them. Both columns of
            ' each pair are Int64 and stored independently.
            dcS17c1 = New System.Data.DataColumn("S17c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS17c1)
            dcS17 = New System.Data.DataColumn("S17", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS17)
            dcS18c1 = New System.Data.DataColumn("S18c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS18c1)
            dcS18 = New System.Data.DataColumn("S18", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS18)
            dcS19 = New System.Data.DataColumn("S19", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS19)
            dcS20 = New System.Data.DataColumn("S20", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS20)
            ' S21, S22 and S23 each use the same six-column layout: c1 (2 chars), c2 (1), c3 (4),
            ' c4 (4) and c5 (2) as strings, then c6 as Int64. The three groups are declared
            ' separately, so a length changed in one group is not carried to the other two.
            dcS21c1 = New System.Data.DataColumn("S21c1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcS21c1.MaxLength = 2
            Me.Columns.Add(dcS21c1)
            dcS21c2 = New System.Data.DataColumn("S21c2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcS21c2.MaxLength = 1
            Me.Columns.Add(dcS21c2)
            dcS21c3 = New System.Data.DataColumn("S21c3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcS21c3.MaxLength = 4
            Me.Columns.Add(dcS21c3)
            dcS21c4 = New System.Data.DataColumn("S21c4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcS21c4.MaxLength = 4
            Me.Columns.Add(dcS21c4)
            dcS21c5 = New System.Data.DataColumn("S21c5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcS21c5.MaxLength = 2
            Me.Columns.Add(dcS21c5)
            dcS21c6 = New System.Data.DataColumn("S21c6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS21c6)
            dcS22c1 = New System.Data.DataColumn("S22c1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcS22c1.MaxLength = 2
            Me.Columns.Add(dcS22c1)
            dcS22c2 = New System.Data.DataColumn("S22c2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcS22c2.MaxLength = 1
            Me.Columns.Add(dcS22c2)
            dcS22c3 = New System.Data.DataColumn("S22c3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcS22c3.MaxLength = 4
            Me.Columns.Add(dcS22c3)
            dcS22c4 = New System.Data.DataColumn("S22c4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcS22c4.MaxLength = 4
            Me.Columns.Add(dcS22c4)
            dcS22c5 = New System.Data.DataColumn("S22c5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcS22c5.MaxLength = 2
            Me.Columns.Add(dcS22c5)
            dcS22c6 = New System.Data.DataColumn("S22c6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS22c6)
            dcS23c1 = New System.Data.DataColumn("S23c1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcS23c1.MaxLength = 2
            Me.Columns.Add(dcS23c1)
            dcS23c2 = New System.Data.DataColumn("S23c2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcS23c2.MaxLength = 1
            Me.Columns.Add(dcS23c2)
            dcS23c3 = New System.Data.DataColumn("S23c3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcS23c3.MaxLength = 4
            Me.Columns.Add(dcS23c3)
            dcS23c4 = New System.Data.DataColumn("S23c4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcS23c4.MaxLength = 4
            Me.Columns.Add(dcS23c4)
            dcS23c5 = New System.Data.DataColumn("S23c5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcS23c5.MaxLength = 2
            Me.Columns.Add(dcS23c5)
            dcS23c6 = New System.Data.DataColumn("S23c6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS23c6)
            ' Totc6 is stored on bridator own and is not computed from S21c6, S22c6 or S23c6.
            dcTotc6 = New System.Data.DataColumn("Totc6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotc6)
            ' Ordinals follow add order, not the numbers in the names, so S44 sits directly after
            ' S26 with nothing in between.
            dcS24 = New System.Data.DataColumn("S24", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS24)
            dcS25 = New System.Data.DataColumn("S25", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS25)
            dcS26 = New System.Data.DataColumn("S26", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS26)
            dcS44 = New System.Data.DataColumn("S44", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS44)
            dcS45 = New System.Data.DataColumn("S45", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS45)
            dcS46 = New System.Data.DataColumn("S46", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS46)
            dcS47 = New System.Data.DataColumn("S47", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS47)
            ' The _Ires columns reuse the names of the C8, C9 and C10 columns above with an _Ires
            ' suffix, as separate Int64 columns; a value written to one set is not copied to the
            ' other. C7Commi_Ires and C8_Orig_Ires have no unsuffixed counterpart in this table.
            dcC7Commi_Ires = New System.Data.DataColumn("C7Commi_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC7Commi_Ires)
            dcC8_Orig_Ires = New System.Data.DataColumn("C8_Orig_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC8_Orig_Ires)
            dcC8Trust_Ires = New System.Data.DataColumn("C8Trust_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC8Trust_Ires)
            dcC8_Ires = New System.Data.DataColumn("C8_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC8_Ires)
            dcC9Perdite_Ires = New System.Data.DataColumn("C9Perdite_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC9Perdite_Ires)
            dcC9DiCui_Ires = New System.Data.DataColumn("C9DiCui_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC9DiCui_Ires)
            dcC9PerdPiena_Ires = New System.Data.DataColumn("C9PerdPiena_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC9PerdPiena_Ires)
            dcC9_Ires = New System.Data.DataColumn("C9_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC9_Ires)
            dcC10Trust_Ires = New System.Data.DataColumn("C10Trust_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC10Trust_Ires)
            dcC10_Ires = New System.Data.DataColumn("C10_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC10_Ires)
            dcForzaDati = New System.Data.DataColumn("ForzaDati", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcForzaDati.MaxLength = 1
            Me.Columns.Add(dcForzaDati)
            ' Sys_NumArc is the fourth and last primary key column and the only key column without
            ' the "PK" marker. Callers of Rows.Find must pass its value last.
            dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(dcSys_NumArc)
            ' This is an Int32 auto-increment with seed 1 and step 1. In a fresh table, the first
            ' row added gets 1, the next 2 and the third 3, whatever the key columns hold. The
            ' numbers are generated per table instance in memory, so two separate tables both
            ' start at 1.
            dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)
            ' Sys_NumDic must not be null and has neither a default value nor auto-increment. The
            ' caller must set it before Rows.Add, or the add raises NoNullAllowedException.
            dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(dcSys_NumDic)
            ' Passing True makes this constraint the table's primary key. ADO.NET then sets
            ' AllowDBNull to False on all four columns, and Rows.Find expects bridator values in this
            ' order: ChiavePadre, ChiaveCustom, ChiaveMov, Sys_NumArc. If a new or edited row has
            ' the same four values as an existing row, ADO.NET raises ConstraintException. String
            ' matches follow the table's CaseSensitive setting. The constraint has to be added
            ' after the columns, because a constraint over columns that are not yet in this table
            ' is rejected.
            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc760_021", New System.Data.DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_NumArc}, True))

        End Sub

#Region " Column Propertys  "
#Region " FLAG "
        ''' <summary>
        ''' Returns the live FLAG column that InitClass stored, not a copy. Changing its properties,
        ''' such as MaxLength, changes the table's schema for every row. Like every Column property
        ''' here, it returns Nothing until InitClass has run.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As System.Data.DataColumn
            Get
                Return dcFLAG
            End Get
        End Property
#End Region

#Region " DatVar "
        ''' <summary>
        ''' DatVar is a String column with a 6-character limit. The column object returned here is
        ''' the one to use in Select filters or sort expressions instead of repeating the name
        ''' "DatVar".
        ''' </summary>
        Public ReadOnly Property DatVarColumn() As System.Data.DataColumn
            Get
                Return dcDatVar
            End Get
        End Property
#End Region

#Region " OraVar "
        Public ReadOnly Property OraVarColumn() As System.Data.DataColumn
            Get
                Return dcOraVar
            End Get
        End Property
#End Region

#Region " FlagEdit "
        ''' <summary>
        ''' FlagEdit is a separate 1-character column from FLAG. Both exist independently, and
        ''' setting one does not affect the other.
        ''' </summary>
        Public ReadOnly Property FlagEditColumn() As System.Data.DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property
#End Region

#Region " ChiavePadre "
        ''' <summary>
        ''' Returns a column of the unique key. Changing bridator AllowDBNull or Unique after InitClass
        ''' interacts with the primary key set there.
        ''' </summary>
        Public ReadOnly Property ChiavePadreColumn() As System.Data.DataColumn
            Get
                Return dcChiavePadre
            End Get
        End Property
#End Region

#Region " ChiaveCustom "
        ''' <summary>
        ''' ChiaveCustom is checked together with ChiavePadre, ChiaveMov and Sys_NumArc as one key.
        ''' Rows ("A","001","X","1") and ("A","002","X","1") can coexist, but adding a second
        ''' ("A","001","X","1") raises ConstraintException.
        ''' </summary>
        Public ReadOnly Property ChiaveCustomColumn() As System.Data.DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property
#End Region

#Region " ChiaveMov "
        ''' <summary>
        ''' ChiaveMov is the third key column, so it comes third in Rows.Find, after ChiavePadre and
        ''' ChiaveCustom.
        ''' </summary>
        Public ReadOnly Property ChiaveMovColumn() As System.Data.DataColumn
            Get
                Return dcChiaveMov
            End Get
        End Property
#End Region

#Region " NumQuadro "
        ''' <summary>
        ''' NumQuadro is not a key column. Two rows that match on all four key columns but have
        ''' NumQuadro "1" and "2" still collide, and the second one is rejected with
        ''' ConstraintException.
        ''' </summary>
        Public ReadOnly Property NumQuadroColumn() As System.Data.DataColumn
            Get
                Return dcNumQuadro
            End Get
        End Property
#End Region

#Region " PrimoQuadro "
        Public ReadOnly Property PrimoQuadroColumn() As System.Data.DataColumn
            Get
                Return dcPrimoQuadro
            End Get
        End Property
#End Region

#Region " Calc_C "
        ''' <summary>
        ''' Because Calc_C is Int16, a value read from a row is a Short. Comparing or summing it
        ''' with the Int64 amount columns widens it without loss.
        ''' </summary>
        Public ReadOnly Property Calc_CColumn() As System.Data.DataColumn
            Get
                Return dcCalc_C
            End Get
        End Property
#End Region

#Region " CodifNew "
        Public ReadOnly Property CodifNewColumn() As System.Data.DataColumn
            Get
                Return dcCodifNew
            End Get
        End Property
#End Region

#Region " DesAtNew "
        Public ReadOnly Property DesAtNewColumn() As System.Data.DataColumn
            Get
                Return dcDesAtNew
            End Get
        End Property
#End Region

#Region " CodCom "
        Public ReadOnly Property CodComColumn() As System.Data.DataColumn
            Get
                Return dcCodCom
            End Get
        End Property
#End Region

#Region " ComAt "
        Public ReadOnly Property ComAtColumn() As System.Data.DataColumn
            Get
                Return dcComAt
            End Get
        End Property
#End Region

#Region " ProAt "
        Public ReadOnly Property ProAtColumn() As System.Data.DataColumn
            Get
                Return dcProAt
            End Get
        End Property
#End Region

#Region " IndAt "
        Public ReadOnly Property IndAtColumn() As System.Data.DataColumn
            Get
                Return dcIndAt
            End Get
        End Property
#End Region

#Region " CapAt "
        Public ReadOnly Property CapAtColumn() As System.Data.DataColumn
            Get
                Return dcCapAt
            End Get
        End Property
#End Region

#Region " C1AltriRic "
        ''' <summary>
        ''' The C1 detail columns returned by these properties have DataType Int64, so Select
        ''' filters built on them compare numbers rather than text.
        ''' </summary>
        Public ReadOnly Property C1AltriRicColumn() As System.Data.DataColumn
            Get
                Return dcC1AltriRic
            End Get
        End Property
#End Region

#Region " C1DiCui "
        Public ReadOnly Property C1DiCuiColumn() As System.Data.DataColumn
            Get
                Return dcC1DiCui
            End Get
        End Property
#End Region

#Region " C1Utili "
        Public ReadOnly Property C1UtiliColumn() As System.Data.DataColumn
            Get
                Return dcC1Utili
            End Get
        End Property
#End Region

#Region " C1Plusv "
        Public ReadOnly Property C1PlusvColumn() As System.Data.DataColumn
            Get
                Return dcC1Plusv
            End Get
        End Property
#End Region

#Region " C1 "
        ''' <summary>
        ''' C1 holds its own value. Code that changes C1AltriRic, C1DiCui, C1Utili or C1Plusv
        ''' through this table must write C1 itself if C1 is to match them.
        ''' </summary>
        Public ReadOnly Property C1Column() As System.Data.DataColumn
            Get
                Return dcC1
            End Get
        End Property
#End Region

#Region " C2Reti "
        Public ReadOnly Property C2RetiColumn() As System.Data.DataColumn
            Get
                Return dcC2Reti
            End Get
        End Property
#End Region

#Region " C2IperAmm "
        ''' <summary>
        ''' Columns such as C2PatentBox can still be reached by name, as in Columns("C2PatentBox"),
        ''' which returns the same object that InitClass stored in its field.
        ''' </summary>
        Public ReadOnly Property C2IperAmmColumn() As System.Data.DataColumn
            Get
                Return dcC2IperAmm
            End Get
        End Property
#End Region

#End Region


    End Class
End Class
