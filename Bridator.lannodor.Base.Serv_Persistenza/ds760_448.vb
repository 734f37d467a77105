''' <summary>
''' Defines a serializable, typed DataSet that holds one table named "760_448", the typed table
''' class for it with thirty-two columns and a six-column unique key, and a typed row class whose
''' properties read and write each cell through base-class helpers. A new set builds the table, its
''' columns and its key in code through InitClass. A deserialized set instead rebuilds the structure
''' from the XML schema string in the serialization info, merges it into a typed table, and then
''' loads the row data. The set, the table and each row keep their own cached references, so
''' InitVars must run again wherever columns are rebuilt. The table's NewRowFromBuilder override
''' makes every row it creates a _760_448Row, which the casts in the table and row accessors rely
''' on.
''' </summary>
<Serializable(), _
    System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_448
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    ''' <summary>
    ''' Cached typed table that the _760_448 property returns. InitClass sets it to the table it
    ''' creates, and InitVars rereads it by name, which leaves it Nothing when the set has no table
    ''' called "760_448", for example after deserializing a schema without one.
    ''' </summary>
    Private dt760_448 As _760_448DataTable

#Region "Costruttori"

    ''' <summary>
    ''' Builds an empty set whose one table already has all its columns and its unique key from
    ''' InitClass, so rows can be added straight away.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    'Used for deserialization
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, _
        ByVal context As System.Runtime.Serialization.StreamingContext)
        ' When the entry holds a string, the table structure is rebuilt from that schema rather
        ' than from InitClass, so the columns match whatever was serialized.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)

        If Not (strSchema Is Nothing) Then
            ' The schema is read into a separate DataSet first, so its table, name and constraint
            ' setting can be checked before anything is copied into this set.
            Dim ds As New System.Data.DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If Not (ds.Tables("760_448") Is Nothing) Then
                ' The typed table is added before the Merge below so that Merge, finding a table
                ' of the same name, adds the schema's columns into this typed table instead of
                ' creating a plain DataTable. The typed constructor used here adds no columns of
                ' its own.
                Tables.Add(New _760_448DataTable(ds.Tables("760_448")))
            End If
            DataSetName = ds.DataSetName
            ' Copied from the schema, so a set serialized with constraints turned off comes back
            ' with them still off.
            EnforceConstraints = ds.EnforceConstraints
            ' With preserveChanges False and MissingSchemaAction.Add, columns and tables this set
            ' lacks are added from the schema. The separate set holds no rows, so only structure
            ' arrives here.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Runs after the Merge because only then do the columns exist for the table's InitVars
            ' to find by name.
            InitVars()
        Else
            ' With no schema string the set is built as a new one, so the row data read next must
            ' fit the columns InitClass defines.
            InitClass()
        End If

        ' Row data is read last in both branches, so the table it fills already exists with bridator
        ' columns.
        Me.GetSerializationData(info, context)
    End Sub

#End Region

#Region "metodi base"

    ''' <summary>
    ''' Rebinds the cached table by name and then the table's own column fields. It is called after
    ''' Clone and during deserialization. CType throws if a table named "760_448" exists but is not
    ''' the typed class.
    ''' </summary>
    Friend Sub InitVars()
        dt760_448 = CType(Me.Tables("760_448"), _760_448DataTable)
        If (Not dt760_448 Is Nothing) Then
            dt760_448.InitVars()
        End If

    End Sub

    ''' <summary>
    ''' With EnforceConstraints True, adding or changing a row that breaks the table's unique key
    ''' throws at once instead of when constraints are later switched back on.
    ''' </summary>
    Private Sub InitClass()
        DataSetName = "ds760_448"
        EnforceConstraints = True

        dt760_448 = New _760_448DataTable()
        Tables.Add(dt760_448)
    End Sub


    ''' <summary>
    ''' Returning False keeps the designer's code serializer from writing out the Tables collection,
    ''' since InitClass rebuilds it.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same as ShouldSerializeTables, for the Relations collection; this set defines no relations.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Compares exact runtime types, so a subclass of objtype does not match. It returns the first
    ''' table in Tables order whose type matches, or Nothing. After InitClass the set holds only the
    ''' typed table, so GetType(_760_448DataTable) returns it. A matching table that does not derive
    ''' from DataTableBase fails the cast.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        For Each dt As System.Data.DataTable In Tables
            If (dt.GetType().Equals(objtype)) Then
                Return CType(dt, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next

        Return Nothing
    End Function

#End Region

#Region "Proprieta"

    ''' <summary>
    ''' Returns the cached field, not a fresh lookup, so it is current only after InitClass or
    ''' InitVars has run. It is Nothing when the table is absent.
    ''' </summary>
    Public ReadOnly Property _760_448() As _760_448DataTable
        Get
            Return dt760_448
        End Get
    End Property

#End Region

#Region "Clone"

    ''' <summary>
    ''' The same applies at the set level. The clone's table field is reread from bridator own Tables, so
    ''' bridator _760_448 property returns the clone's table.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet
        ' The base Clone copies structure without rows and creates an instance of the runtime
        ' type, which is why the cast to ds760_448 succeeds.
        Dim clone1 As ds760_448 = CType(MyBase.Clone, ds760_448)
        clone1.InitVars()
        Return clone1
    End Function

#End Region

    ''' <summary>
    ''' Typed table for "760_448". Its columns are held in fields that the ...Column properties
    ''' return and that every row accessor uses. FindByKey looks rows up by the six-column key that
    ''' InitClass declares. It also implements IEnumerable over its rows, so it can be looped with
    ''' For Each.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_448DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Column fields set by InitClass for a new table or by InitVars for a rebuilt one. Row
        ''' properties use each field both to reach the cell and to pass the column name to the base
        ''' helpers.
        ''' </summary>
        Private dcFLAG As System.Data.DataColumn
        Private dcDatVar As System.Data.DataColumn
        Private dcOraVar As System.Data.DataColumn
        Private dcFlagEdit As System.Data.DataColumn
        Private dcChiavePadreDic As System.Data.DataColumn
        Private dcChiavePadreCustom As System.Data.DataColumn
        Private dcChiavePadreMov As System.Data.DataColumn
        Private dcChiaveCustom As System.Data.DataColumn
        Private dcChiaveMov As System.Data.DataColumn
        Private dcFabbPrec As System.Data.DataColumn
        Private dcRendCat As System.Data.DataColumn
        Private dcUtilizzo As System.Data.DataColumn
        Private dcGiorni As System.Data.DataColumn
        Private dcQuotaPos As System.Data.DataColumn
        Private dcCalcRid As System.Data.DataColumn
        Private dcCanone As System.Data.DataColumn
        Private dcSpeseMan As System.Data.DataColumn
        Private dcCasiPar As System.Data.DataColumn
        Private dcCedoSecca As System.Data.DataColumn
        Private dcCalcEseImu As System.Data.DataColumn
        Private dcEseImu As System.Data.DataColumn
        Private dcRendRiv As System.Data.DataColumn
        Private dcRedEff As System.Data.DataColumn
        Private dcSpeMan As System.Data.DataColumn
        Private dcQuoReMagQuoCan As System.Data.DataColumn
        Private dcStatoEmergenza As System.Data.DataColumn
        Private dcOpzCedoSecca As System.Data.DataColumn
        Private dcCanoneStab As System.Data.DataColumn
        Private dcEseImuBar As System.Data.DataColumn
        Private dcSys_NumArc As System.Data.DataColumn
        Private dcSys_Identity As System.Data.DataColumn
        Private dcSys_NumDic As System.Data.DataColumn

#Region "Costruttori"

        ''' <summary>
        ''' The name "760_448" must equal the name the set looks up in Tables("760_448"), or
        ''' InitVars and deserialization would not find this table.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_448")
            InitClass()
            ' Both constructors assign these same five base settings, so a table built by either
            ' path carries the same values.
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Takes only the name from the given table. No columns or constraints are copied and
        ''' InitClass is not run, so the table has no columns until the set's Merge adds them and
        ''' the set's InitVars binds the fields.
        ''' </summary>
        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

#End Region

#Region "Proprieta"

        ''' <summary>
        ''' Columns are looked up by name. A name missing from a loaded schema leaves bridator field
        ''' Nothing, and the matching column property and row accessor then fail. This must run
        ''' again whenever the Columns collection is rebuilt, as after Clone or when the table is
        ''' recreated from a schema.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = Columns("FLAG")
            dcDatVar = Columns("DatVar")
            dcOraVar = Columns("OraVar")
            dcFlagEdit = Columns("FlagEdit")
            dcChiavePadreDic = Columns("ChiavePadreDic")
            dcChiavePadreCustom = Columns("ChiavePadreCustom")
            dcChiavePadreMov = Columns("ChiavePadreMov")
            dcChiaveCustom = Columns("ChiaveCustom")
            dcChiaveMov = Columns("ChiaveMov")
            dcFabbPrec = Columns("FabbPrec")
            dcRendCat = Columns("RendCat")
            dcUtilizzo = Columns("Utilizzo")
            dcGiorni = Columns("Giorni")
            dcQuotaPos = Columns("QuotaPos")
            dcCalcRid = Columns("CalcRid")
            dcCanone = Columns("Canone")
            dcSpeseMan = Columns("SpeseMan")
            dcCasiPar = Columns("CasiPar")
            dcCedoSecca = Columns("CedoSecca")
            dcCalcEseImu = Columns("CalcEseImu")
            dcEseImu = Columns("EseImu")
            dcRendRiv = Columns("RendRiv")
            dcRedEff = Columns("RedEff")
            dcSpeMan = Columns("SpeMan")
            dcQuoReMagQuoCan = Columns("QuoReMagQuoCan")
            dcStatoEmergenza = Columns("StatoEmergenza")
            dcOpzCedoSecca = Columns("OpzCedoSecca")
            dcCanoneStab = Columns("CanoneStab")
            dcEseImuBar = Columns("EseImuBar")
            dcSys_NumArc = Columns("Sys_NumArc")
            dcSys_Identity = Columns("Sys_Identity")
            dcSys_NumDic = Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Adds the thirty-two columns in a fixed order, so column ordinals follow this sequence,
        ''' and ends with the unique key. Only the parameterless constructor runs it.
        ''' </summary>
        Private Sub InitClass()
            ' A string column rejects a value longer than bridator MaxLength, so a two-character value
            ' in FLAG fails. The key parts are limited to 4, 3, 4, 3 and 4 characters, and
            ' Sys_NumArc to 3.
            dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            Columns.Add(dcFLAG)

            dcDatVar = New System.Data.DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' DatVar accepts at most six characters and OraVar at most four. Shorter values,
            ' including the empty string, are accepted.
            dcDatVar.MaxLength = 6
            Columns.Add(dcDatVar)

            dcOraVar = New System.Data.DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Columns.Add(dcOraVar)

            dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Columns.Add(dcFlagEdit)

            dcChiavePadreDic = New System.Data.DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' The "PK" extended property is only a marker for code that reads ExtendedProperties,
            ' and the actual key is the UniqueConstraint at the end. Sys_NumArc is part of that
            ' key but gets no marker, so code reading the marker sees five columns.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreDic)

            dcChiavePadreCustom = New System.Data.DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreCustom)

            dcChiavePadreMov = New System.Data.DataColumn("ChiavePadreMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreMov.MaxLength = 4
            dcChiavePadreMov.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreMov)

            dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveCustom)

            dcChiaveMov = New System.Data.DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveMov)

            dcFabbPrec = New System.Data.DataColumn("FabbPrec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFabbPrec.MaxLength = 1
            Columns.Add(dcFabbPrec)

            ' MaxLength applies only to strings, so numeric columns like this one have none. The
            ' Decimal columns RendCat, QuotaPos, Canone and CanoneStab take any Decimal value.
            dcRendCat = New System.Data.DataColumn("RendCat", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRendCat)

            ' Int16 columns hold -32768 to 32767. The typed setters take Int16, so only a write
            ' through the untyped row indexer can pass a value out of range, such as 40000, and it
            ' is then rejected.
            dcUtilizzo = New System.Data.DataColumn("Utilizzo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcUtilizzo)

            dcGiorni = New System.Data.DataColumn("Giorni", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcGiorni)

            dcQuotaPos = New System.Data.DataColumn("QuotaPos", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQuotaPos)

            dcCalcRid = New System.Data.DataColumn("CalcRid", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalcRid)

            dcCanone = New System.Data.DataColumn("Canone", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCanone)

            ' SpeseMan, RendRiv, RedEff and SpeMan are Int64. Like the Decimal columns, each gets
            ' a second read-only row accessor that takes a Boolean.
            dcSpeseMan = New System.Data.DataColumn("SpeseMan", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcSpeseMan)

            dcCasiPar = New System.Data.DataColumn("CasiPar", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCasiPar)

            dcCedoSecca = New System.Data.DataColumn("CedoSecca", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCedoSecca.MaxLength = 1
            Columns.Add(dcCedoSecca)

            dcCalcEseImu = New System.Data.DataColumn("CalcEseImu", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalcEseImu)

            dcEseImu = New System.Data.DataColumn("EseImu", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEseImu)

            dcRendRiv = New System.Data.DataColumn("RendRiv", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRendRiv)

            dcRedEff = New System.Data.DataColumn("RedEff", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRedEff)

            dcSpeMan = New System.Data.DataColumn("SpeMan", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcSpeMan)

            dcQuoReMagQuoCan = New System.Data.DataColumn("QuoReMagQuoCan", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcQuoReMagQuoCan.MaxLength = 1
            Columns.Add(dcQuoReMagQuoCan)

            dcStatoEmergenza = New System.Data.DataColumn("StatoEmergenza", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcStatoEmergenza.MaxLength = 1
            Columns.Add(dcStatoEmergenza)

            dcOpzCedoSecca = New System.Data.DataColumn("OpzCedoSecca", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOpzCedoSecca.MaxLength = 1
            Columns.Add(dcOpzCedoSecca)

            dcCanoneStab = New System.Data.DataColumn("CanoneStab", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCanoneStab)

            dcEseImuBar = New System.Data.DataColumn("EseImuBar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcEseImuBar.MaxLength = 1
            Columns.Add(dcEseImuBar)

            ' Sys_NumArc is a string column and is also the sixth key column, so FindByKey takes
            ' it as a string and it is limited to three characters.
            dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Columns.Add(dcSys_NumArc)

            ' Rows are numbered locally from 1 in steps of 1, so the first three rows added to a
            ' new table get 1, 2 and 3. A number is not reused after bridator row is removed, and
            ' nothing here makes the column unique.
            dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)

            dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Unlike Sys_Identity, this column rejects DBNull without filling itself in. A row
            ' therefore needs Sys_NumDic set before Add_760_448Row, or adding it throws.
            dcSys_NumDic.AllowDBNull = False
            Columns.Add(dcSys_NumDic)

            ' Passing True makes this constraint the table's primary key over six columns: the
            ' five key parts plus Sys_NumArc. Primary key columns reject DBNull, so all six must
            ' be set before a row is added. While constraints are enforced, a second row with the
            ' same six values is rejected. FindByKey depends on this key and on bridator column order.
            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc760_448", New System.Data.DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiavePadreMov, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))
        End Sub

        ''' <summary>
        ''' Each ...Column property returns its cached field. Row accessors call these both to index
        ''' the cell and to pass the column name to the base helpers.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As System.Data.DataColumn
            Get
                Return dcFLAG
            End Get
        End Property

        Public ReadOnly Property DatVarColumn() As System.Data.DataColumn
            Get
                Return dcDatVar
            End Get
        End Property

        Public ReadOnly Property OraVarColumn() As System.Data.DataColumn
            Get
                Return dcOraVar
            End Get
        End Property

        Public ReadOnly Property FlagEditColumn() As System.Data.DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property

        Public ReadOnly Property ChiavePadreDicColumn() As System.Data.DataColumn
            Get
                Return dcChiavePadreDic
            End Get
        End Property

        Public ReadOnly Property ChiavePadreCustomColumn() As System.Data.DataColumn
            Get
                Return dcChiavePadreCustom
            End Get
        End Property

        Public ReadOnly Property ChiavePadreMovColumn() As System.Data.DataColumn
            Get
                Return dcChiavePadreMov
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As System.Data.DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveMovColumn() As System.Data.DataColumn
            Get
                Return dcChiaveMov
            End Get
        End Property

        Public ReadOnly Property FabbPrecColumn() As System.Data.DataColumn
            Get
                Return dcFabbPrec
            End Get
        End Property

        Public ReadOnly Property RendCatColumn() As System.Data.DataColumn
            Get
                Return dcRendCat
            End Get
        End Property

        Public ReadOnly Property UtilizzoColumn() As System.Data.DataColumn
            Get
                Return dcUtilizzo
            End Get
        End Property

        Public ReadOnly Property GiorniColumn() As System.Data.DataColumn
            Get
                Return dcGiorni
            End Get
        End Property

        Public ReadOnly Property QuotaPosColumn() As System.Data.DataColumn
            Get
                Return dcQuotaPos
            End Get
        End Property

        Public ReadOnly Property CalcRidColumn() As System.Data.DataColumn
            Get
                Return dcCalcRid
            End Get
        End Property

        Public ReadOnly Property CanoneColumn() As System.Data.DataColumn
            Get
                Return dcCanone
            End Get
        End Property

        Public ReadOnly Property SpeseManColumn() As System.Data.DataColumn
            Get
                Return dcSpeseMan
            End Get
        End Property

        Public ReadOnly Property CasiParColumn() As System.Data.DataColumn
            Get
                Return dcCasiPar
            End Get
        End Property

        Public ReadOnly Property CedoSeccaColumn() As System.Data.DataColumn
            Get
                Return dcCedoSecca
            End Get
        End Property

        Public ReadOnly Property CalcEseImuColumn() As System.Data.DataColumn
            Get
                Return dcCalcEseImu
            End Get
        End Property

        Public ReadOnly Property EseImuColumn() As System.Data.DataColumn
            Get
                Return dcEseImu
            End Get
        End Property

        Public ReadOnly Property RendRivColumn() As System.Data.DataColumn
            Get
                Return dcRendRiv
            End Get
        End Property

        Public ReadOnly Property RedEffColumn() As System.Data.DataColumn
            Get
                Return dcRedEff
            End Get
        End Property

        Public ReadOnly Property SpeManColumn() As System.Data.DataColumn
            Get
                Return dcSpeMan
            End Get
        End Property

        Public ReadOnly Property QuoReMagQuoCanColumn() As System.Data.DataColumn
            Get
                Return dcQuoReMagQuoCan
            End Get
        End Property

        Public ReadOnly Property StatoEmergenzaColumn() As System.Data.DataColumn
            Get
                Return dcStatoEmergenza
            End Get
        End Property

        Public ReadOnly Property OpzCedoSeccaColumn() As System.Data.DataColumn
            Get
                Return dcOpzCedoSecca
            End Get
        End Property

        Public ReadOnly Property CanoneStabColumn() As System.Data.DataColumn
            Get
                Return dcCanoneStab
            End Get
        End Property

        Public ReadOnly Property EseImuBarColumn() As System.Data.DataColumn
            Get
                Return dcEseImuBar
            End Get
        End Property

        Public ReadOnly Property Sys_NumArcColumn() As System.Data.DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As System.Data.DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As System.Data.DataColumn
            Get
                Return dcSys_NumDic
            End Get
        End Property

        ''' <summary>
        ''' Counts every row in Rows, including rows marked Deleted that have not yet been accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Indexes Rows by position, so an index outside 0 to Count - 1 throws. The cast succeeds
        ''' because NewRowFromBuilder creates every row as a _760_448Row.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_448Row
            Get
                Return CType(Rows(index), _760_448Row)
            End Get
        End Property

        Public Overrides Function Clone() As System.Data.DataTable
            ' InitVars makes the clone's column fields refer to columns in the clone's own Columns
            ' collection, which the clone's rows depend on for every accessor.
            Dim clone1 As _760_448DataTable = CType(MyBase.Clone, _760_448DataTable)
            clone1.InitVars()
            Return clone1
        End Function

#End Region

#Region "Metodi"

        ''' <summary>
        ''' NewRow builds a detached row through NewRowFromBuilder, which is why the cast succeeds.
        ''' The row is not in Rows, and FindByKey cannot see it, until it is passed to
        ''' Add_760_448Row.
        ''' </summary>
        Public Function New_760_448Row() As _760_448Row
            Return CType(NewRow, _760_448Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out entirely instead of marking it Deleted, so the table keeps
        ''' no pending delete for it among its changes.
        ''' </summary>
        Public Sub Remove_760_448Row(ByVal row As _760_448Row)
            Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Rows.Add checks the row against the table's constraints when it is added. A row that is
        ''' already in this or another table also throws. Once added, the row can be found with
        ''' FindByKey.
        ''' </summary>
        Public Sub Add_760_448Row(ByVal row As _760_448Row)
            Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Yields the rows as Object in Rows order, so a For Each variable typed _760_448Row works.
        ''' Rows marked Deleted are included, and reading their fields throws.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' DataTable calls this for every row it creates, whether through NewRow, loading or Merge,
        ''' so every row in this table is a _760_448Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _760_448Row(builder)
        End Function

        ''' <summary>
        ''' Tells DataTable which type to use for the row arrays it builds, such as the result of
        ''' Select.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_448Row)
        End Function

        ''' <summary>
        ''' The arguments go to Rows.Find in the key's column order: ChiavePadreDic,
        ''' ChiavePadreCustom, ChiavePadreMov, ChiaveCustom, ChiaveMov, Sys_NumArc. It returns
        ''' Nothing when no row matches, and Find throws if the table has no primary key. Matching
        ''' follows the table's CaseSensitive setting, which is False by default, so
        ''' FindByKey("a001", "b01", "c001", "d01", "e001", "001") also finds a row keyed "A001",
        ''' "B01", "C001", "D01", "E001", "001".
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiavePadreMov As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _760_448Row
            Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiavePadreMov, ChiaveCustom, ChiaveMov, Sys_NumArc}), _760_448Row)
        End Function

#End Region

    End Class

    ''' <summary>
    ''' Typed row for _760_448DataTable. Each property reads or writes one cell by passing the cell
    ''' and its column name to a base helper, and it finds the column through the owning table's
    ''' cached fields.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_448Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Owning table, cast once when the row is built. Every accessor goes through it, so all of
        ''' them depend on that table's column fields being bound.
        ''' </summary>
        Private dt760_448 As _760_448DataTable

#Region "Costruttori"

        ''' <summary>
        ''' The builder has already set Table when this runs, so the cast holds for rows made by
        ''' _760_448DataTable.NewRowFromBuilder.
        ''' </summary>
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            dt760_448 = CType(Table, _760_448DataTable)
        End Sub

#End Region

#Region "Proprieta"

        ''' <summary>
        ''' The getter passes the cell's current version to GetFieldString, so reading a row marked
        ''' Deleted throws before the helper runs. The setter hands the cell and the new value to
        ''' SetField with the column name.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return GetFieldString(Item(dt760_448.FLAGColumn), dt760_448.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Item(dt760_448.FLAGColumn), Value, dt760_448.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(Item(dt760_448.DatVarColumn), dt760_448.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Item(dt760_448.DatVarColumn), Value, dt760_448.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Item(dt760_448.OraVarColumn), dt760_448.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Item(dt760_448.OraVarColumn), Value, dt760_448.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Item(dt760_448.FlagEditColumn), dt760_448.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Item(dt760_448.FlagEditColumn), Value, dt760_448.FlagEditColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' First key part. Changing it on a row already in the table rechecks the six-column key
        ''' immediately, and the other four key parts and Sys_NumArc behave the same way.
        ''' </summary>
        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(Item(dt760_448.ChiavePadreDicColumn), dt760_448.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Item(dt760_448.ChiavePadreDicColumn), Value, dt760_448.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Item(dt760_448.ChiavePadreCustomColumn), dt760_448.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Item(dt760_448.ChiavePadreCustomColumn), Value, dt760_448.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreMov() As String
            Get
                Return GetFieldString(Item(dt760_448.ChiavePadreMovColumn), dt760_448.ChiavePadreMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Item(dt760_448.ChiavePadreMovColumn), Value, dt760_448.ChiavePadreMovColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Item(dt760_448.ChiaveCustomColumn), dt760_448.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Item(dt760_448.ChiaveCustomColumn), Value, dt760_448.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                Return GetFieldString(Item(dt760_448.ChiaveMovColumn), dt760_448.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Item(dt760_448.ChiaveMovColumn), Value, dt760_448.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        Public Property FabbPrec() As String
            Get
                Return GetFieldString(Item(dt760_448.FabbPrecColumn), dt760_448.FabbPrecColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Item(dt760_448.FabbPrecColumn), Value, dt760_448.FabbPrecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The parameterless form passes False to GetFieldDec, and the overload below forwards the
        ''' caller's flag. The two share one name, so RendCat and RendCat(True) are distinct calls.
        ''' </summary>
        Public Property RendCat() As Decimal
            Get
                Return GetFieldDec(Item(dt760_448.RendCatColumn), dt760_448.RendCatColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Item(dt760_448.RendCatColumn), Value, dt760_448.RendCatColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload is read-only and only changes the flag given to GetFieldDec. Writes go
        ''' through the parameterless property.
        ''' </summary>
        Public ReadOnly Property RendCat(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Item(dt760_448.RendCatColumn), dt760_448.RendCatColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Int16 columns read through GetFieldShort, which takes no flag, so these columns have no
        ''' Boolean overload.
        ''' </summary>
        Public Property Utilizzo() As Int16
            Get
                Return GetFieldShort(Item(dt760_448.UtilizzoColumn), dt760_448.UtilizzoColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Item(dt760_448.UtilizzoColumn), Value, dt760_448.UtilizzoColumn.ColumnName)
            End Set
        End Property

        Public Property Giorni() As Int16
            Get
                Return GetFieldShort(Item(dt760_448.GiorniColumn), dt760_448.GiorniColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Item(dt760_448.GiorniColumn), Value, dt760_448.GiorniColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as RendCat: the parameterless form passes False, and QuotaPos(flag)
        ''' forwards the caller's value.
        ''' </summary>
        Public Property QuotaPos() As Decimal
            Get
                Return GetFieldDec(Item(dt760_448.QuotaPosColumn), dt760_448.QuotaPosColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Item(dt760_448.QuotaPosColumn), Value, dt760_448.QuotaPosColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuotaPos(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Item(dt760_448.QuotaPosColumn), dt760_448.QuotaPosColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CalcRid() As Int16
            Get
                Return GetFieldShort(Item(dt760_448.CalcRidColumn), dt760_448.CalcRidColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Item(dt760_448.CalcRidColumn), Value, dt760_448.CalcRidColumn.ColumnName)
            End Set
        End Property

        Public Property Canone() As Decimal
            Get
                Return GetFieldDec(Item(dt760_448.CanoneColumn), dt760_448.CanoneColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Item(dt760_448.CanoneColumn), Value, dt760_448.CanoneColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Canone(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Item(dt760_448.CanoneColumn), dt760_448.CanoneColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Int64 columns read through GetFieldlong with the flag fixed at False here, and the
        ''' read-only SpeseMan(flag) below forwards the caller's value.
        ''' </summary>
        Public Property SpeseMan() As Int64
            Get
                Return GetFieldlong(Item(dt760_448.SpeseManColumn), dt760_448.SpeseManColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Item(dt760_448.SpeseManColumn), Value, dt760_448.SpeseManColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpeseMan(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Item(dt760_448.SpeseManColumn), dt760_448.SpeseManColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CasiPar() As Int16
            Get
                Return GetFieldShort(Item(dt760_448.CasiParColumn), dt760_448.CasiParColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Item(dt760_448.CasiParColumn), Value, dt760_448.CasiParColumn.ColumnName)
            End Set
        End Property

        Public Property CedoSecca() As String
            Get
                Return GetFieldString(Item(dt760_448.CedoSeccaColumn), dt760_448.CedoSeccaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Item(dt760_448.CedoSeccaColumn), Value, dt760_448.CedoSeccaColumn.ColumnName)
            End Set
        End Property

        Public Property CalcEseImu() As Int16
            Get
                Return GetFieldShort(Item(dt760_448.CalcEseImuColumn), dt760_448.CalcEseImuColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Item(dt760_448.CalcEseImuColumn), Value, dt760_448.CalcEseImuColumn.ColumnName)
            End Set
        End Property

        Public Property EseImu() As Int16
            Get
                Return GetFieldShort(Item(dt760_448.EseImuColumn), dt760_448.EseImuColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Item(dt760_448.EseImuColumn), Value, dt760_448.EseImuColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same Int64 pattern as SpeseMan, with a read-only RendRiv(flag) overload that forwards
        ''' the flag.
        ''' </summary>
        Public Property RendRiv() As Int64
            Get
                Return GetFieldlong(Item(dt760_448.RendRivColumn), dt760_448.RendRivColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Item(dt760_448.RendRivColumn), Value, dt760_448.RendRivColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RendRiv(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Item(dt760_448.RendRivColumn), dt760_448.RendRivColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RedEff() As Int64
            Get
                Return GetFieldlong(Item(dt760_448.RedEffColumn), dt760_448.RedEffColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Item(dt760_448.RedEffColumn), Value, dt760_448.RedEffColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RedEff(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Item(dt760_448.RedEffColumn), dt760_448.RedEffColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpeMan() As Int64
            Get
                Return GetFieldlong(Item(dt760_448.SpeManColumn), dt760_448.SpeManColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Item(dt760_448.SpeManColumn), Value, dt760_448.SpeManColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpeMan(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Item(dt760_448.SpeManColumn), dt760_448.SpeManColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property QuoReMagQuoCan() As String
            Get
                Return GetFieldString(Item(dt760_448.QuoReMagQuoCanColumn), dt760_448.QuoReMagQuoCanColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Item(dt760_448.QuoReMagQuoCanColumn), Value, dt760_448.QuoReMagQuoCanColumn.ColumnName)
            End Set
        End Property

        Public Property StatoEmergenza() As String
            Get
                Return GetFieldString(Item(dt760_448.StatoEmergenzaColumn), dt760_448.StatoEmergenzaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Item(dt760_448.StatoEmergenzaColumn), Value, dt760_448.StatoEmergenzaColumn.ColumnName)
            End Set
        End Property

        Public Property OpzCedoSecca() As String
            Get
                Return GetFieldString(Item(dt760_448.OpzCedoSeccaColumn), dt760_448.OpzCedoSeccaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Item(dt760_448.OpzCedoSeccaColumn), Value, dt760_448.OpzCedoSeccaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same Decimal pattern as RendCat, with a read-only CanoneStab(flag) overload.
        ''' </summary>
        Public Property CanoneStab() As Decimal
            Get
                Return GetFieldDec(Item(dt760_448.CanoneStabColumn), dt760_448.CanoneStabColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Item(dt760_448.CanoneStabColumn), Value, dt760_448.CanoneStabColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CanoneStab(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Item(dt760_448.CanoneStabColumn), dt760_448.CanoneStabColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EseImuBar() As String
            Get
                Return GetFieldString(Item(dt760_448.EseImuBarColumn), dt760_448.EseImuBarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Item(dt760_448.EseImuBarColumn), Value, dt760_448.EseImuBarColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sixth key part. Set it together with the other five before the row is added, because key
        ''' columns reject DBNull.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Item(dt760_448.Sys_NumArcColumn), dt760_448.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Item(dt760_448.Sys_NumArcColumn), Value, dt760_448.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reads through GetFieldInt. The value normally comes from the column's autoincrement, and
        ''' writing here replaces it without any check against the numbers held by other rows.
        ''' </summary>
        Public Property Sys_Identity() As Int32
            Get
                Return GetFieldInt(Item(dt760_448.Sys_IdentityColumn), dt760_448.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                SetField(Item(dt760_448.Sys_IdentityColumn), Value, dt760_448.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_NumDic is not filled in automatically, so this setter is the typed way to give it
        ''' the value its column requires before the row is added.
        ''' </summary>
        Public Property Sys_NumDic() As Int32
            Get
                Return GetFieldInt(Item(dt760_448.Sys_NumDicColumn), dt760_448.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                SetField(Item(dt760_448.Sys_NumDicColumn), Value, dt760_448.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

#End Region

    End Class

End Class
