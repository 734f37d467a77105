' Defines a typed DataSet that holds one table named "760_334", with a typed table class and a
' typed row class nested inside it. The public constructor builds the whole schema in code. The
' serialization constructor instead rebuilds the schema from an XML string, merges it into an
' empty typed table and then loads the rows. The table keeps one field per column, for 38 columns.
' Its InitClass creates those columns; its InitVars finds them again by name, and it must run
' after Clone or deserialization before any column accessor is used. Row properties reach the data
' through the cached table's column accessors and the inherited GetField and SetField helpers.
' Three Int16 setters refuse values outside a fixed list by showing a message box.
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Runtime.Serialization
Imports System.Xml


'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),
 Global.System.Diagnostics.DebuggerStepThrough()>
Public Class ds760_334
    Inherits DataSetBase

    ''' <summary>
    ''' Typed reference to the single table. InitClass or InitVars sets it. It stays Nothing when a
    ''' deserialized schema has no table named "760_334", and then the _760_334 property returns
    ''' Nothing as well.
    ''' </summary>
    Private dt760_334 As _760_334DataTable

    ''' <summary>
    ''' Builds a fresh instance with the full schema from InitClass and no rows.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization path. When a schema string is present, the typed table is rebuilt from that
    ''' schema instead of from InitClass, so any columns stored in the stream are kept. When it is
    ''' absent, the schema defined in code is used.
    ''' </summary>
    Protected Sub New(info As SerializationInfo, context As StreamingContext)
        ' SerializationInfo.GetValue throws a SerializationException if the info holds no
        ' "XmlSchema" entry. It returns Nothing only when the entry was stored as null, and that
        ' is the case the Else branch handles.
        Dim schema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), System.String)
        If Not schema Is Nothing Then
            ' The temporary DataSet only parses the schema. It holds tables and columns but no
            ' rows, so the Merge below brings in structure only.
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(schema)))
            ' The typed table is added before Merge so that Merge fills this instance instead
            ' of creating a plain DataTable under the same name, which the CType in InitVars
            ' could not cast. The table starts with no columns, because the constructor that
            ' takes a table copies only bridator name.
            If (Not ds.Tables("760_334") Is Nothing) Then Tables.Add(New _760_334DataTable(ds.Tables("760_334")))
            ' Name and constraint mode are copied from the parsed schema before the merge, so this
            ' instance matches the serialized one.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' preserveChanges False and MissingSchemaAction.Add make Merge add every column and
            ' table from the parsed schema that this instance lacks. The typed table was created
            ' empty, so this fills in its columns.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' The typed table got its columns only from the Merge, so its column fields are bound
            ' here. Skipping this call would leave every typed accessor, and every row property,
            ' Nothing.
            InitVars()
        Else
            ' No schema was stored, so the schema defined in code is built as for the public
            ' constructor.
            InitClass()
        End If
        ' Row data is read last, into tables whose columns now exist on either branch.
        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the table field and the table's column fields after the Tables collection was filled
    ''' by some route other than InitClass. Deserialization and Clone call it.
    ''' </summary>
    Friend Sub InitVars()
        ' CType returns Nothing when no table has this name, and throws InvalidCastException if a
        ' table with this name exists but is a plain DataTable instead of the typed class.
        dt760_334 = CType(Tables("760_334"), _760_334DataTable)
        ' The guard matters on the deserialization path, where the schema may lack the table.
        If (Not dt760_334 Is Nothing) Then dt760_334.InitVars()
    End Sub

    ''' <summary>
    ''' Builds the default schema in code: the dataset name, constraint checking and one typed table
    ''' that brings its own columns.
    ''' </summary>
    Private Sub InitClass()
        DataSetName = "ds760_334"
        ' With constraints enforced, the unique key and the non-null rules are checked as each row
        ' is added. If this is turned off and back on while violations exist, the assignment
        ' throws ConstraintException.
        EnforceConstraints = True

        ' The parameterless table constructor runs the table's own InitClass, so the table already
        ' has all 38 columns and its key when it is added here.
        dt760_334 = New _760_334DataTable()
        Tables.Add(dt760_334)
    End Sub

    ''' <summary>
    ''' Returning False tells code that asks this method to leave the Tables collection out of what
    ''' it persists. The constructors rebuild the tables either way.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same as ShouldSerializeTables, for Relations. This schema defines no relations.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Linear search over Tables that returns the first table whose runtime type is exactly
    ''' objType. Base types do not match: passing GetType(_760_334DataTable) returns the table,
    ''' while GetType(DataTableBase) or GetType(DataTable) returns Nothing.
    ''' </summary>
    Public Function GetTabellaByType(objType As Type) As DataTableBase
        For Each dt As DataTable In Tables
            ' The Is test compares Type objects for identity, so a subclass of objType is not a
            ' match.
            If dt.GetType() Is objType Then
                Return dt
            End If
        Next
        ' Reached when no table has exactly that type, including when Tables is empty.
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached typed table. It is Nothing only when a deserialized schema had no
    ''' "760_334" table.
    ''' </summary>
    Public ReadOnly Property _760_334() As _760_334DataTable
        Get
            Return dt760_334
        End Get
    End Property

    ''' <summary>
    ''' Copies the schema without the rows and returns it as a ds760_334.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        ' The base Clone creates the copy with the same runtime type, so the CType to ds760_334
        ' succeeds.
        Dim dsTemp As ds760_334 = CType(MyBase.Clone(), ds760_334)
        ' The copy's typed field is bound to the table that now sits in the copy's own Tables.
        ' Without this, the copy's _760_334 property could return a table that is not in its
        ' collection.
        dsTemp.InitVars()
        Return dsTemp
    End Function

    ''' <summary>
    ''' Typed table for "760_334". It holds one DataColumn field per column, typed accessors for
    ''' those columns, typed row creation and a lookup by the five-column primary key. Because it
    ''' implements IEnumerable, For Each over the table walks its rows.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>
    Public Class _760_334DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Column fields. InitClass fills them with new columns; InitVars fills them by looking
        ''' each name up in Columns. The row properties read them through the accessors below, so a
        ''' field left Nothing makes the matching row property throw NullReferenceException.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCS23_OrdImm As DataColumn
        Private dcCS23_Condominio As DataColumn
        Private dcCS23_CodCom As DataColumn
        Private dcCS23_CatTerUrb As DataColumn
        Private dcCS23_Sezione As DataColumn
        Private dcCS23_Foglio As DataColumn
        Private dcCS23_Part1 As DataColumn
        Private dcCS23_Part2 As DataColumn
        Private dcCS23_SubAlt As DataColumn
        Private dcCS24_OrdImm As DataColumn
        Private dcCS24_Condominio As DataColumn
        Private dcCS24_CodCom As DataColumn
        Private dcCS24_CatTerUrb As DataColumn
        Private dcCS24_Sezione As DataColumn
        Private dcCS24_Foglio As DataColumn
        Private dcCS24_Part1 As DataColumn
        Private dcCS24_Part2 As DataColumn
        Private dcCS24_SubAlt As DataColumn
        Private dcCS25_OrdImm As DataColumn
        Private dcCS25_Condominio As DataColumn
        Private dcCS25_Data As DataColumn
        Private dcCS25_Serie As DataColumn
        Private dcCS25_NumEstr As DataColumn
        Private dcCS25_SottNum As DataColumn
        Private dcCS25_CodComUffReg As DataColumn
        Private dcCS25_AccData As DataColumn
        Private dcCS25_AccNum As DataColumn
        Private dcCS25_AccCodPro As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn
        ''' <summary>
        ''' Builds a complete table: its name, all columns and the primary key through InitClass,
        ''' then the inherited settings.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_334")
            InitClass()
            ' Both constructors assign the same literals to these five inherited members, so a
            ' table built either way carries identical settings. Their meaning is defined in the
            ' base class.
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub
        ''' <summary>
        ''' Builds an empty typed table with only the given table's name. The dataset's
        ''' deserialization constructor uses it, and the columns arrive later through Merge and are
        ''' bound by InitVars.
        ''' </summary>
        Friend Sub New(table As DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub
        ''' <summary>
        ''' Binds every column field to the column of the same name in Columns. Clone and the
        ''' dataset's InitVars call it, so the fields point at this table's columns and not at ones
        ''' built for another instance.
        ''' </summary>
        Friend Sub InitVars()
            ' Columns(name) returns Nothing for a name the schema lacks, so the matching field
            ' and bridator accessor are Nothing too.
            dcFLAG = Columns("FLAG")
            dcDatVar = Columns("DatVar")
            dcOraVar = Columns("OraVar")
            dcFlagEdit = Columns("FlagEdit")
            dcChiavePadreDic = Columns("ChiavePadreDic")
            dcChiavePadreCustom = Columns("ChiavePadreCustom")
            dcChiaveCustom = Columns("ChiaveCustom")
            dcCS23_OrdImm = Columns("CS23_OrdImm")
            dcCS23_Condominio = Columns("CS23_Condominio")
            dcCS23_CodCom = Columns("CS23_CodCom")
            dcCS23_CatTerUrb = Columns("CS23_CatTerUrb")
            dcCS23_Sezione = Columns("CS23_Sezione")
            dcCS23_Foglio = Columns("CS23_Foglio")
            dcCS23_Part1 = Columns("CS23_Part1")
            dcCS23_Part2 = Columns("CS23_Part2")
            dcCS23_SubAlt = Columns("CS23_SubAlt")
            dcCS24_OrdImm = Columns("CS24_OrdImm")
            dcCS24_Condominio = Columns("CS24_Condominio")
            dcCS24_CodCom = Columns("CS24_CodCom")
            dcCS24_CatTerUrb = Columns("CS24_CatTerUrb")
            dcCS24_Sezione = Columns("CS24_Sezione")
            dcCS24_Foglio = Columns("CS24_Foglio")
            dcCS24_Part1 = Columns("CS24_Part1")
            dcCS24_Part2 = Columns("CS24_Part2")
            dcCS24_SubAlt = Columns("CS24_SubAlt")
            dcCS25_OrdImm = Columns("CS25_OrdImm")
            dcCS25_Condominio = Columns("CS25_Condominio")
            dcCS25_Data = Columns("CS25_Data")
            dcCS25_Serie = Columns("CS25_Serie")
            dcCS25_NumEstr = Columns("CS25_NumEstr")
            dcCS25_SottNum = Columns("CS25_SottNum")
            dcCS25_CodComUffReg = Columns("CS25_CodComUffReg")
            dcCS25_AccData = Columns("CS25_AccData")
            dcCS25_AccNum = Columns("CS25_AccNum")
            dcCS25_AccCodPro = Columns("CS25_AccCodPro")
            dcSys_NumArc = Columns("Sys_NumArc")
            dcSys_Identity = Columns("Sys_Identity")
            dcSys_NumDic = Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Creates the 38 columns in a fixed order, with their .NET types, string length limits and
        ''' null rules, then declares the five-column primary key. The order of the Columns.Add
        ''' calls sets the ordinal of each column.
        ''' </summary>
        Private Sub InitClass()
            ' MappingType.Element makes WriteXml write this value as a child element of the row
            ' element, not as an attribute. All columns here use it.
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Assigning a longer string to a column with a MaxLength throws ArgumentException. For
            ' example, "AB" cannot be stored in FLAG, whose limit is 1. The other string columns
            ' work the same way with their own limits.
            dcFLAG.MaxLength = 1
            Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Columns.Add(dcFlagEdit)
            ' ChiavePadreDic is the first column of the primary key built at the end of this
            ' method. Because it is in the primary key, it may not hold null when a row is added.
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' ExtendedProperties entries are metadata for any code that reads them. DataTable
            ' ignores them. Uniqueness and the key come from the UniqueConstraint added at the end
            ' of this method.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreCustom)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveCustom)
            ' Int16 columns have no MaxLength. The type limits them to the range -32768 through
            ' 32767.
            dcCS23_OrdImm = New DataColumn("CS23_OrdImm", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCS23_OrdImm)
            dcCS23_Condominio = New DataColumn("CS23_Condominio", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCS23_Condominio.MaxLength = 1
            Columns.Add(dcCS23_Condominio)
            dcCS23_CodCom = New DataColumn("CS23_CodCom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCS23_CodCom.MaxLength = 4
            Columns.Add(dcCS23_CodCom)
            dcCS23_CatTerUrb = New DataColumn("CS23_CatTerUrb", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCS23_CatTerUrb)
            dcCS23_Sezione = New DataColumn("CS23_Sezione", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCS23_Sezione.MaxLength = 3
            Columns.Add(dcCS23_Sezione)
            dcCS23_Foglio = New DataColumn("CS23_Foglio", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCS23_Foglio.MaxLength = 5
            Columns.Add(dcCS23_Foglio)
            dcCS23_Part1 = New DataColumn("CS23_Part1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCS23_Part1.MaxLength = 5
            Columns.Add(dcCS23_Part1)
            dcCS23_Part2 = New DataColumn("CS23_Part2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCS23_Part2.MaxLength = 4
            Columns.Add(dcCS23_Part2)
            dcCS23_SubAlt = New DataColumn("CS23_SubAlt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCS23_SubAlt.MaxLength = 4
            Columns.Add(dcCS23_SubAlt)
            dcCS24_OrdImm = New DataColumn("CS24_OrdImm", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCS24_OrdImm)
            dcCS24_Condominio = New DataColumn("CS24_Condominio", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCS24_Condominio.MaxLength = 1
            Columns.Add(dcCS24_Condominio)
            dcCS24_CodCom = New DataColumn("CS24_CodCom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCS24_CodCom.MaxLength = 4
            Columns.Add(dcCS24_CodCom)
            dcCS24_CatTerUrb = New DataColumn("CS24_CatTerUrb", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCS24_CatTerUrb)
            dcCS24_Sezione = New DataColumn("CS24_Sezione", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCS24_Sezione.MaxLength = 3
            Columns.Add(dcCS24_Sezione)
            dcCS24_Foglio = New DataColumn("CS24_Foglio", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCS24_Foglio.MaxLength = 5
            Columns.Add(dcCS24_Foglio)
            dcCS24_Part1 = New DataColumn("CS24_Part1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCS24_Part1.MaxLength = 5
            Columns.Add(dcCS24_Part1)
            dcCS24_Part2 = New DataColumn("CS24_Part2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCS24_Part2.MaxLength = 4
            Columns.Add(dcCS24_Part2)
            dcCS24_SubAlt = New DataColumn("CS24_SubAlt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCS24_SubAlt.MaxLength = 4
            Columns.Add(dcCS24_SubAlt)
            dcCS25_OrdImm = New DataColumn("CS25_OrdImm", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCS25_OrdImm)
            dcCS25_Condominio = New DataColumn("CS25_Condominio", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCS25_Condominio.MaxLength = 1
            Columns.Add(dcCS25_Condominio)
            dcCS25_Data = New DataColumn("CS25_Data", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCS25_Data.MaxLength = 8
            Columns.Add(dcCS25_Data)
            dcCS25_Serie = New DataColumn("CS25_Serie", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCS25_Serie)
            dcCS25_NumEstr = New DataColumn("CS25_NumEstr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCS25_NumEstr.MaxLength = 6
            Columns.Add(dcCS25_NumEstr)
            dcCS25_SottNum = New DataColumn("CS25_SottNum", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCS25_SottNum.MaxLength = 3
            Columns.Add(dcCS25_SottNum)
            dcCS25_CodComUffReg = New DataColumn("CS25_CodComUffReg", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCS25_CodComUffReg.MaxLength = 3
            Columns.Add(dcCS25_CodComUffReg)
            dcCS25_AccData = New DataColumn("CS25_AccData", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCS25_AccData.MaxLength = 8
            Columns.Add(dcCS25_AccData)
            dcCS25_AccNum = New DataColumn("CS25_AccNum", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCS25_AccNum.MaxLength = 9
            Columns.Add(dcCS25_AccNum)
            dcCS25_AccCodPro = New DataColumn("CS25_AccCodPro", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCS25_AccCodPro.MaxLength = 2
            Columns.Add(dcCS25_AccCodPro)
            ' Sys_NumArc is the fourth key column. It has no default value, so every row needs a
            ' value here before it is added.
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Columns.Add(dcSys_NumArc)
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Sys_Identity takes 1, 2, 3 and so on as rows are created with NewRow. A row that
            ' is created and then discarded still uses up bridator number.
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)
            ' Sys_NumDic is not part of the key, but it rejects null. The column has no default,
            ' so adding a row whose Sys_NumDic was never set throws NoNullAllowedException.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            Columns.Add(dcSys_NumDic)
            ' The last argument True makes this the primary key, with the columns in this
            ' order, and FindByKey passes bridator values in the same order. A row whose five
            ' values equal those of an existing row is rejected with a ConstraintException
            ' when it is added.
            Constraints.Add(New UniqueConstraint("Uqc760_334", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
        End Sub

        ''' <summary>
        ''' The column accessors from here on return the cached fields unchanged. Each returns
        ''' Nothing if InitVars found no column of that name.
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
        Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
            Get
                Return dcChiavePadreDic
            End Get
        End Property
        Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
            Get
                Return dcChiavePadreCustom
            End Get
        End Property
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property
        Public ReadOnly Property CS23_OrdImmColumn() As DataColumn
            Get
                Return dcCS23_OrdImm
            End Get
        End Property
        Public ReadOnly Property CS23_CondominioColumn() As DataColumn
            Get
                Return dcCS23_Condominio
            End Get
        End Property
        Public ReadOnly Property CS23_CodComColumn() As DataColumn
            Get
                Return dcCS23_CodCom
            End Get
        End Property
        Public ReadOnly Property CS23_CatTerUrbColumn() As DataColumn
            Get
                Return dcCS23_CatTerUrb
            End Get
        End Property
        Public ReadOnly Property CS23_SezioneColumn() As DataColumn
            Get
                Return dcCS23_Sezione
            End Get
        End Property
        Public ReadOnly Property CS23_FoglioColumn() As DataColumn
            Get
                Return dcCS23_Foglio
            End Get
        End Property
        Public ReadOnly Property CS23_Part1Column() As DataColumn
            Get
                Return dcCS23_Part1
            End Get
        End Property
        Public ReadOnly Property CS23_Part2Column() As DataColumn
            Get
                Return dcCS23_Part2
            End Get
        End Property
        Public ReadOnly Property CS23_SubAltColumn() As DataColumn
            Get
                Return dcCS23_SubAlt
            End Get
        End Property
        Public ReadOnly Property CS24_OrdImmColumn() As DataColumn
            Get
                Return dcCS24_OrdImm
            End Get
        End Property
        Public ReadOnly Property CS24_CondominioColumn() As DataColumn
            Get
                Return dcCS24_Condominio
            End Get
        End Property
        Public ReadOnly Property CS24_CodComColumn() As DataColumn
            Get
                Return dcCS24_CodCom
            End Get
        End Property
        Public ReadOnly Property CS24_CatTerUrbColumn() As DataColumn
            Get
                Return dcCS24_CatTerUrb
            End Get
        End Property
        Public ReadOnly Property CS24_SezioneColumn() As DataColumn
            Get
                Return dcCS24_Sezione
            End Get
        End Property
        Public ReadOnly Property CS24_FoglioColumn() As DataColumn
            Get
                Return dcCS24_Foglio
            End Get
        End Property
        Public ReadOnly Property CS24_Part1Column() As DataColumn
            Get
                Return dcCS24_Part1
            End Get
        End Property
        Public ReadOnly Property CS24_Part2Column() As DataColumn
            Get
                Return dcCS24_Part2
            End Get
        End Property
        Public ReadOnly Property CS24_SubAltColumn() As DataColumn
            Get
                Return dcCS24_SubAlt
            End Get
        End Property
        Public ReadOnly Property CS25_OrdImmColumn() As DataColumn
            Get
                Return dcCS25_OrdImm
            End Get
        End Property
        Public ReadOnly Property CS25_CondominioColumn() As DataColumn
            Get
                Return dcCS25_Condominio
            End Get
        End Property
        Public ReadOnly Property CS25_DataColumn() As DataColumn
            Get
                Return dcCS25_Data
            End Get
        End Property
        Public ReadOnly Property CS25_SerieColumn() As DataColumn
            Get
                Return dcCS25_Serie
            End Get
        End Property
        Public ReadOnly Property CS25_NumEstrColumn() As DataColumn
            Get
                Return dcCS25_NumEstr
            End Get
        End Property
        Public ReadOnly Property CS25_SottNumColumn() As DataColumn
            Get
                Return dcCS25_SottNum
            End Get
        End Property
        Public ReadOnly Property CS25_CodComUffRegColumn() As DataColumn
            Get
                Return dcCS25_CodComUffReg
            End Get
        End Property
        Public ReadOnly Property CS25_AccDataColumn() As DataColumn
            Get
                Return dcCS25_AccData
            End Get
        End Property
        Public ReadOnly Property CS25_AccNumColumn() As DataColumn
            Get
                Return dcCS25_AccNum
            End Get
        End Property
        Public ReadOnly Property CS25_AccCodProColumn() As DataColumn
            Get
                Return dcCS25_AccCodPro
            End Get
        End Property
        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property
        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return dcSys_NumDic
            End Get
        End Property
        ''' <summary>
        ''' Equals Rows.Count. That count includes rows marked Deleted that have not yet been
        ''' accepted, so it can be higher than the number of rows still visible.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Zero-based positional access to the rows, cast to the typed row. An index below 0 or at
        ''' Count or higher throws. For example, with 3 rows, Item(2) is the last row and Item(3)
        ''' fails.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_334Row
            Get
                Return CType(Rows(index), _760_334Row)
            End Get
        End Property

        ''' <summary>
        ''' Copies the columns and constraints without the rows.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim dtTemp As _760_334DataTable = CType(MyBase.Clone(), _760_334DataTable)
            ' The copy's column fields are bound to the copy's own columns. Without this, its
            ' typed accessors would return Nothing or columns that belong to no table in use.
            dtTemp.InitVars()
            Return dtTemp
        End Function

        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the cast to the typed row always succeeds for
        ''' rows this table creates.
        ''' </summary>
        Public Function New_760_334Row() As _760_334Row
            ' The new row stays detached until Add_760_334Row, but bridator Sys_Identity is already
            ' assigned here.
            Return CType(NewRow(), _760_334Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out at once instead of marking it Deleted, so GetChanges and
        ''' an adapter update will not see the removal. It throws if the row is not in this table.
        ''' </summary>
        Public Sub Remove_760_334Row(ByVal row As _760_334Row)
            Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Attaches a row made by New_760_334Row. The add checks the key and the non-null rules. A
        ''' missing Sys_NumDic throws NoNullAllowedException, and a row that already belongs to a
        ''' table throws ArgumentException.
        ''' </summary>
        Public Sub Add_760_334Row(ByVal row As _760_334Row)
            Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates Rows directly, so For Each yields the typed rows in collection order,
        ''' including rows marked Deleted. Reading fields of a Deleted row throws
        ''' DeletedRowInaccessibleException.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' DataTable calls this factory for every row it creates, through NewRow and when it loads
        ''' rows from Merge or from XML. That makes every row a _760_334Row and lets the casts in
        ''' Item, New_760_334Row and FindByKey succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_334Row(builder)
        End Function


        ''' <summary>
        ''' Reports the row type to DataTable, which uses it when it builds row arrays, such as the
        ''' result of Select.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_334Row)
        End Function
        ''' <summary>
        ''' Looks a row up through the primary-key index. The five values must follow the key's
        ''' column order: ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity.
        ''' No match returns Nothing. String parts are compared using the table's CaseSensitive
        ''' setting, which is False by default, so "abc" finds a stored "ABC" in that case.
        ''' </summary>
        Public Function FindByKey(ChiavePadreDic As System.String, ChiavePadreCustom As System.String, ChiaveCustom As System.String, Sys_NumArc As System.String, Sys_Identity As System.Int32) As _760_334Row
            Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_334Row)
        End Function
    End Class

    ''' <summary>
    ''' Typed row. It exposes each column as a property whose getter reads the raw value through the
    ''' cached table's column accessor and passes it to an inherited GetField helper chosen by type.
    ''' Each setter passes the current value, the new value and the column name to the inherited
    ''' SetField.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>
    Public Class _760_334Row
        Inherits DataRowBase

        ''' <summary>
        ''' The owning table, cached once in the constructor and used by every property to find its
        ''' column.
        ''' </summary>
        Private dt760_334 As _760_334DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The owning table is cached here so the properties can reach bridator typed column
            ' accessors.
            dt760_334 = CType(Table, _760_334DataTable)
        End Sub

        ''' <summary>
        ''' Me(column) reads the current value, which is DBNull for a column never set, and hands it
        ''' to GetFieldString along with the column name. On a row marked Deleted this read throws
        ''' DeletedRowInaccessibleException.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Of Object)(Me(dt760_334.FLAGColumn), dt760_334.FLAGColumn.ColumnName)
            End Get
            Set(Value As String)
                ' SetField receives the current value, the new value and the column name. Any
                ' check such as MaxLength applies only when the value is actually written to the
                ' column.
                Me.SetField(Of String)(Me(dt760_334.FLAGColumn), Value, dt760_334.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Of Object)(Me(dt760_334.DatVarColumn), dt760_334.DatVarColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Of String)(Me(dt760_334.DatVarColumn), Value, dt760_334.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Of Object)(Me(dt760_334.OraVarColumn), dt760_334.OraVarColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Of String)(Me(dt760_334.OraVarColumn), Value, dt760_334.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Of Object)(Me(dt760_334.FlagEditColumn), dt760_334.FlagEditColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Of String)(Me(dt760_334.FlagEditColumn), Value, dt760_334.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return Me.GetFieldString(Of Object)(Me(dt760_334.ChiavePadreDicColumn), dt760_334.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Of String)(Me(dt760_334.ChiavePadreDicColumn), Value, dt760_334.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return Me.GetFieldString(Of Object)(Me(dt760_334.ChiavePadreCustomColumn), dt760_334.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Of String)(Me(dt760_334.ChiavePadreCustomColumn), Value, dt760_334.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Of Object)(Me(dt760_334.ChiaveCustomColumn), dt760_334.ChiaveCustomColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Of String)(Me(dt760_334.ChiaveCustomColumn), Value, dt760_334.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Int16 columns use GetFieldShort in the getter and SetField(Of Int16) in the setter, with
        ''' the same pattern as the string properties.
        ''' </summary>
        Public Property CS23_OrdImm() As Int16
            Get
                Return Me.GetFieldShort(Of Object)(Me(dt760_334.CS23_OrdImmColumn), dt760_334.CS23_OrdImmColumn.ColumnName)
            End Get
            Set(Value As Int16)
                Me.SetField(Of Int16)(Me(dt760_334.CS23_OrdImmColumn), Value, dt760_334.CS23_OrdImmColumn.ColumnName)
            End Set
        End Property

        Public Property CS23_Condominio() As String
            Get
                Return Me.GetFieldString(Of Object)(Me(dt760_334.CS23_CondominioColumn), dt760_334.CS23_CondominioColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Of String)(Me(dt760_334.CS23_CondominioColumn), Value, dt760_334.CS23_CondominioColumn.ColumnName)
            End Set
        End Property

        Public Property CS23_CodCom() As String
            Get
                Return Me.GetFieldString(Of Object)(Me(dt760_334.CS23_CodComColumn), dt760_334.CS23_CodComColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Of String)(Me(dt760_334.CS23_CodComColumn), Value, dt760_334.CS23_CodComColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The setter accepts only the values in the fixed list and otherwise leaves the stored
        ''' value as it was.
        ''' </summary>
        Public Property CS23_CatTerUrb() As Int16
            Get
                Return Me.GetFieldShort(Of Object)(Me(dt760_334.CS23_CatTerUrbColumn), dt760_334.CS23_CatTerUrbColumn.ColumnName)
            End Get
            Set(Value As Int16)
                ' Value is an Int16, so bridator text holds only digits and perhaps a minus sign,
                ' and never a "|". The substring test therefore accepts exactly 0, 1 and 2.
                ' For example, 12 and -1 are rejected, because neither "12" nor "-1" occurs in
                ' "0|1|2".
                If Not "0|1|2".Contains(Value.ToString()) Then
                    ' MsgBox shows a modal box and blocks until the user closes it. No exception
                    ' is raised, so code that calls the setter can only detect the rejection by
                    ' reading the property back.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CS23_CatTerUrb della tabella 760_334", Value.ToString()))
                    ' Leaving before SetField keeps the old value in the row.
                    Exit Property
                End If
                Me.SetField(Of Int16)(Me(dt760_334.CS23_CatTerUrbColumn), Value, dt760_334.CS23_CatTerUrbColumn.ColumnName)
            End Set
        End Property

        Public Property CS23_Sezione() As String
            Get
                Return Me.GetFieldString(Of Object)(Me(dt760_334.CS23_SezioneColumn), dt760_334.CS23_SezioneColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Of String)(Me(dt760_334.CS23_SezioneColumn), Value, dt760_334.CS23_SezioneColumn.ColumnName)
            End Set
        End Property

        Public Property CS23_Foglio() As String
            Get
                Return Me.GetFieldString(Of Object)(Me(dt760_334.CS23_FoglioColumn), dt760_334.CS23_FoglioColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Of String)(Me(dt760_334.CS23_FoglioColumn), Value, dt760_334.CS23_FoglioColumn.ColumnName)
            End Set
        End Property

        Public Property CS23_Part1() As String
            Get
                Return Me.GetFieldString(Of Object)(Me(dt760_334.CS23_Part1Column), dt760_334.CS23_Part1Column.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Of String)(Me(dt760_334.CS23_Part1Column), Value, dt760_334.CS23_Part1Column.ColumnName)
            End Set
        End Property

        Public Property CS23_Part2() As String
            Get
                Return Me.GetFieldString(Of Object)(Me(dt760_334.CS23_Part2Column), dt760_334.CS23_Part2Column.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Of String)(Me(dt760_334.CS23_Part2Column), Value, dt760_334.CS23_Part2Column.ColumnName)
            End Set
        End Property

        Public Property CS23_SubAlt() As String
            Get
                Return Me.GetFieldString(Of Object)(Me(dt760_334.CS23_SubAltColumn), dt760_334.CS23_SubAltColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Of String)(Me(dt760_334.CS23_SubAltColumn), Value, dt760_334.CS23_SubAltColumn.ColumnName)
            End Set
        End Property

        Public Property CS24_OrdImm() As Int16
            Get
                Return Me.GetFieldShort(Of Object)(Me(dt760_334.CS24_OrdImmColumn), dt760_334.CS24_OrdImmColumn.ColumnName)
            End Get
            Set(Value As Int16)
                Me.SetField(Of Int16)(Me(dt760_334.CS24_OrdImmColumn), Value, dt760_334.CS24_OrdImmColumn.ColumnName)
            End Set
        End Property

        Public Property CS24_Condominio() As String
            Get
                Return Me.GetFieldString(Of Object)(Me(dt760_334.CS24_CondominioColumn), dt760_334.CS24_CondominioColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Of String)(Me(dt760_334.CS24_CondominioColumn), Value, dt760_334.CS24_CondominioColumn.ColumnName)
            End Set
        End Property

        Public Property CS24_CodCom() As String
            Get
                Return Me.GetFieldString(Of Object)(Me(dt760_334.CS24_CodComColumn), dt760_334.CS24_CodComColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Of String)(Me(dt760_334.CS24_CodComColumn), Value, dt760_334.CS24_CodComColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same rule as CS23_CatTerUrb: only 0, 1 and 2 are stored.
        ''' </summary>
        Public Property CS24_CatTerUrb() As Int16
            Get
                Return Me.GetFieldShort(Of Object)(Me(dt760_334.CS24_CatTerUrbColumn), dt760_334.CS24_CatTerUrbColumn.ColumnName)
            End Get
            Set(Value As Int16)
                ' For example, 2 passes because "2" occurs in "0|1|2", while 3 is rejected because
                ' "3" does not occur in it.
                If Not "0|1|2".Contains(Value.ToString()) Then
                    ' This shows the same blocking message as for CS23, naming this column. The
                    ' setter then leaves without storing the value.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CS24_CatTerUrb della tabella 760_334", Value.ToString()))
                    Exit Property
                End If
                Me.SetField(Of Int16)(Me(dt760_334.CS24_CatTerUrbColumn), Value, dt760_334.CS24_CatTerUrbColumn.ColumnName)
            End Set
        End Property

        Public Property CS24_Sezione() As String
            Get
                Return Me.GetFieldString(Of Object)(Me(dt760_334.CS24_SezioneColumn), dt760_334.CS24_SezioneColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Of String)(Me(dt760_334.CS24_SezioneColumn), Value, dt760_334.CS24_SezioneColumn.ColumnName)
            End Set
        End Property

        Public Property CS24_Foglio() As String
            Get
                Return Me.GetFieldString(Of Object)(Me(dt760_334.CS24_FoglioColumn), dt760_334.CS24_FoglioColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Of String)(Me(dt760_334.CS24_FoglioColumn), Value, dt760_334.CS24_FoglioColumn.ColumnName)
            End Set
        End Property

        Public Property CS24_Part1() As String
            Get
                Return Me.GetFieldString(Of Object)(Me(dt760_334.CS24_Part1Column), dt760_334.CS24_Part1Column.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Of String)(Me(dt760_334.CS24_Part1Column), Value, dt760_334.CS24_Part1Column.ColumnName)
            End Set
        End Property

        Public Property CS24_Part2() As String
            Get
                Return Me.GetFieldString(Of Object)(Me(dt760_334.CS24_Part2Column), dt760_334.CS24_Part2Column.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Of String)(Me(dt760_334.CS24_Part2Column), Value, dt760_334.CS24_Part2Column.ColumnName)
            End Set
        End Property

        Public Property CS24_SubAlt() As String
            Get
                Return Me.GetFieldString(Of Object)(Me(dt760_334.CS24_SubAltColumn), dt760_334.CS24_SubAltColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Of String)(Me(dt760_334.CS24_SubAltColumn), Value, dt760_334.CS24_SubAltColumn.ColumnName)
            End Set
        End Property

        Public Property CS25_OrdImm() As Int16
            Get
                Return Me.GetFieldShort(Of Object)(Me(dt760_334.CS25_OrdImmColumn), dt760_334.CS25_OrdImmColumn.ColumnName)
            End Get
            Set(Value As Int16)
                Me.SetField(Of Int16)(Me(dt760_334.CS25_OrdImmColumn), Value, dt760_334.CS25_OrdImmColumn.ColumnName)
            End Set
        End Property

        Public Property CS25_Condominio() As String
            Get
                Return Me.GetFieldString(Of Object)(Me(dt760_334.CS25_CondominioColumn), dt760_334.CS25_CondominioColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Of String)(Me(dt760_334.CS25_CondominioColumn), Value, dt760_334.CS25_CondominioColumn.ColumnName)
            End Set
        End Property

        Public Property CS25_Data() As String
            Get
                Return Me.GetFieldString(Of Object)(Me(dt760_334.CS25_DataColumn), dt760_334.CS25_DataColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Of String)(Me(dt760_334.CS25_DataColumn), Value, dt760_334.CS25_DataColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Only the values 0 through 5 are stored. Any other value shows a message and leaves the
        ''' field unchanged.
        ''' </summary>
        Public Property CS25_Serie() As Int16
            Get
                Return Me.GetFieldShort(Of Object)(Me(dt760_334.CS25_SerieColumn), dt760_334.CS25_SerieColumn.ColumnName)
            End Get
            Set(Value As Int16)
                ' This is the same substring test as for the CatTerUrb columns, so exactly 0
                ' to 5 pass. For example, 15 and -3 are rejected, and the field keeps bridator old
                ' value.
                If Not "0|1|2|3|4|5".Contains(Value.ToString()) Then
                    ' This is a modal message with no exception, as in the CatTerUrb setters.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CS25_Serie della tabella 760_334", Value.ToString()))
                    Exit Property
                End If
                Me.SetField(Of Int16)(Me(dt760_334.CS25_SerieColumn), Value, dt760_334.CS25_SerieColumn.ColumnName)
            End Set
        End Property

        Public Property CS25_NumEstr() As String
            Get
                Return Me.GetFieldString(Of Object)(Me(dt760_334.CS25_NumEstrColumn), dt760_334.CS25_NumEstrColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Of String)(Me(dt760_334.CS25_NumEstrColumn), Value, dt760_334.CS25_NumEstrColumn.ColumnName)
            End Set
        End Property

        Public Property CS25_SottNum() As String
            Get
                Return Me.GetFieldString(Of Object)(Me(dt760_334.CS25_SottNumColumn), dt760_334.CS25_SottNumColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Of String)(Me(dt760_334.CS25_SottNumColumn), Value, dt760_334.CS25_SottNumColumn.ColumnName)
            End Set
        End Property

        Public Property CS25_CodComUffReg() As String
            Get
                Return Me.GetFieldString(Of Object)(Me(dt760_334.CS25_CodComUffRegColumn), dt760_334.CS25_CodComUffRegColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Of String)(Me(dt760_334.CS25_CodComUffRegColumn), Value, dt760_334.CS25_CodComUffRegColumn.ColumnName)
            End Set
        End Property

        Public Property CS25_AccData() As String
            Get
                Return Me.GetFieldString(Of Object)(Me(dt760_334.CS25_AccDataColumn), dt760_334.CS25_AccDataColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Of String)(Me(dt760_334.CS25_AccDataColumn), Value, dt760_334.CS25_AccDataColumn.ColumnName)
            End Set
        End Property

        Public Property CS25_AccNum() As String
            Get
                Return Me.GetFieldString(Of Object)(Me(dt760_334.CS25_AccNumColumn), dt760_334.CS25_AccNumColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Of String)(Me(dt760_334.CS25_AccNumColumn), Value, dt760_334.CS25_AccNumColumn.ColumnName)
            End Set
        End Property

        Public Property CS25_AccCodPro() As String
            Get
                Return Me.GetFieldString(Of Object)(Me(dt760_334.CS25_AccCodProColumn), dt760_334.CS25_AccCodProColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Of String)(Me(dt760_334.CS25_AccCodProColumn), Value, dt760_334.CS25_AccCodProColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_NumArc is part of the primary key, so its value, together with the other four key
        ''' columns, must be unique among the table's rows.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Of Object)(Me(dt760_334.Sys_NumArcColumn), dt760_334.Sys_NumArcColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Of String)(Me(dt760_334.Sys_NumArcColumn), Value, dt760_334.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The column fills this value from its counter when the row is created. Because it is the
        ''' last key column, assigning a different value here changes the key that FindByKey uses to
        ''' locate the row.
        ''' </summary>
        Public Property Sys_Identity() As Int32
            Get
                Return Me.GetFieldInt(Of Object)(Me(dt760_334.Sys_IdentityColumn), dt760_334.Sys_IdentityColumn.ColumnName)
            End Get
            Set(Value As Int32)
                Me.SetField(Of Int32)(Me(dt760_334.Sys_IdentityColumn), Value, dt760_334.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The column rejects null, so this property must be set before the row is passed to
        ''' Add_760_334Row.
        ''' </summary>
        Public Property Sys_NumDic() As Int32
            Get
                Return Me.GetFieldInt(Of Object)(Me(dt760_334.Sys_NumDicColumn), dt760_334.Sys_NumDicColumn.ColumnName)
            End Get
            Set(Value As Int32)
                Me.SetField(Of Int32)(Me(dt760_334.Sys_NumDicColumn), Value, dt760_334.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
