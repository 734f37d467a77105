' Defines a typed ADO.NET data set with one table, 760_420, whose rows carry one-character string
' columns, longer key strings, Int16 status codes and three Int32 system columns. The outer data
' set owns the table and caches it in a field. The nested table class builds its columns and
' caches each one in a field, and the nested row class reads and writes every value through those
' cached columns and the base class helpers. Each path that builds or replaces the schema ends
' with InitVars, and Clone on both the set and the table does the same. Rows are created by the
' table's NewRow override, added with Add_760_420Row and found by the four-column primary key with
' FindByKey.
Imports Bridator.Framework.Base
Imports System.Runtime.Serialization


''' <summary>
''' Typed data set holding the single table "760_420", one row per taxpayer with the progress flags
''' of the income and IRAP returns. The table and bridator columns are cached in fields, so every path
''' that builds or replaces the tables must end by binding them again.
''' </summary>
<Serializable(), _
 DebuggerStepThrough()> _
Public Class ds760_420
    Inherits Serv_DefBase.DataSetBase

    ''' <summary>
    ''' Cached reference to the typed table, set by InitClass or InitVars. The _760_420 property
    ''' returns only this field, so the field must be refreshed whenever the Tables collection is
    ''' rebuilt, or callers keep using a table the set no longer holds.
    ''' </summary>
    Private dt760_420 As _760_420DataTable

    ''' <summary>
    ''' Builds a fresh, empty data set from the schema defined in code; no rows are loaded and no
    ''' InitVars call is needed, because InitClass caches the table as it creates it.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. When the serialization info holds an XmlSchema string, it
    ''' rebuilds the schema from that string; otherwise it falls back to the code-defined schema.
    ''' Only after the tables exist does it load the serialized data into them.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        Dim schema As String = CStr(info.GetValue("XmlSchema", GetType(String)))
        If Not schema Is Nothing Then
            ' Scratch data set used only to parse the schema. It never holds rows and is dropped
            ' once the merge below has copied its schema.
            Dim ds As New DataSet
            ds.ReadXmlSchema(New Xml.XmlTextReader(New System.IO.StringReader(schema)))
            ' Adding the typed table before the merge keeps it typed. Merge matches tables by
            ' name, so it fills this empty _760_420DataTable with the schema's columns instead of
            ' adding a plain DataTable that InitVars could not cast to the typed class.
            If Not ds.Tables("760_420") Is Nothing Then
                Me.Tables.Add(New _760_420DataTable(ds.Tables("760_420")))
            End If
            ' Name and constraint enforcement are copied from the parsed schema rather than set to
            ' the values InitClass would use.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' The schema-only data set carries no rows, so this merge brings in only the columns
            ' and constraints that the typed table was created without, as its constructor from a
            ' DataTable adds none.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Binds the cached table and column fields to the merged schema. Without it, every row
            ' property would read a column field that is still Nothing.
            InitVars()
        Else
            ' No schema in the stream: the table and its columns are built exactly as the public
            ' constructor builds them.
            InitClass()
        End If
        ' Runs last because the serialized data needs the tables that the branch above has just
        ' created or merged.
        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Re-reads the table from the Tables collection by name and asks it to rebind its columns. If
    ''' no table is named 760_420, the field becomes Nothing and the column rebinding is skipped. A
    ''' table with that name but of another class makes the CType raise InvalidCastException.
    ''' </summary>
    Friend Sub InitVars()
        dt760_420 = CType(Me.Tables("760_420"), _760_420DataTable)
        If Not (dt760_420 Is Nothing) Then
            dt760_420.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Builds the schema in code. It names the set and turns constraint enforcement on, so the
    ''' table's primary key is checked on every add and key change. It then adds one freshly built
    ''' typed table and keeps the same object in the cached field.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_420"
        Me.EnforceConstraints = True

        dt760_420 = New _760_420DataTable
        Me.Tables.Add(dt760_420)
    End Sub

    ''' <summary>
    ''' Returning False tells the DataSet not to persist the Tables collection as a property value;
    ''' the constructors recreate the table instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' As for Tables, relations are not persisted as a property value; InitClass adds none.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Scans the tables in order and returns the first one whose runtime type equals objtype
    ''' exactly, so a subclass or base type does not match. When no table matches, it returns
    ''' Nothing. With the single table built here, GetType(_760_420DataTable) yields the same object
    ''' as the _760_420 property.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As Serv_DefBase.DataTableBase
        Dim tab As DataTable
        For Each tab In Me.Tables
            If tab.GetType.Equals(objtype) Then
                Return tab
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached field, so it reflects the last InitClass or InitVars call. It is Nothing
    ''' after deserializing a schema that has no 760_420 table.
    ''' </summary>
    Public ReadOnly Property _760_420() As _760_420DataTable
        Get
            Return dt760_420
        End Get
    End Property

    ''' <summary>
    ''' The copy made by MyBase.Clone has bridator own Tables collection. InitVars points the cached
    ''' field at the clone's table rather than at this instance's.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As ds760_420 = CType(MyBase.Clone, ds760_420)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Typed table. It owns the column definitions and caches each column in a field for the row
    ''' properties. It also provides typed row creation, adding, removal and primary-key lookup.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _760_420DataTable
        Inherits Serv_DefBase.DataTableBase
        Implements Collections.IEnumerable

        ''' <summary>
        ''' Column cache. Each field is set in InitClass when the columns are created here, or in
        ''' InitVars when they come from a merged schema. The row properties read only these fields
        ''' and never look a column up by name.
        ''' </summary>
        Private dcFLAG As System.Data.DataColumn
        Private dcDatVar As System.Data.DataColumn
        Private dcOraVar As System.Data.DataColumn
        Private dcFlagEdit As System.Data.DataColumn
        Private dcKeyDic As System.Data.DataColumn
        Private dcKeyRagSoc As System.Data.DataColumn
        Private dcKeyCodFis As System.Data.DataColumn
        Private dcKeyCodAnag As System.Data.DataColumn
        Private dcCompilata As System.Data.DataColumn
        Private dcCompilata_IRAP As System.Data.DataColumn
        Private dcChiusa As System.Data.DataColumn
        Private dcStampata As System.Data.DataColumn
        Private dcStampata_IRAP As System.Data.DataColumn
        Private dcScaricata As System.Data.DataColumn
        Private dcScaricata_IRAP As System.Data.DataColumn
        Private dcInviata As System.Data.DataColumn
        Private dcInviata_IRAP As System.Data.DataColumn
        Private dcAccolta As System.Data.DataColumn
        Private dcAccolta_IRAP As System.Data.DataColumn
        Private dcScartata As System.Data.DataColumn
        Private dcScartata_IRAP As System.Data.DataColumn
        Private dcTipoDich As System.Data.DataColumn
        Private dcTipoDich_IRAP As System.Data.DataColumn
        Private dcControllata As System.Data.DataColumn
        Private dcControllata_IRAP As System.Data.DataColumn
        Private dcArchiviata As System.Data.DataColumn
        Private dcArchiviata_IRAP As System.Data.DataColumn
        Private dcSocEnte As System.Data.DataColumn
        Private dcStatoMessaggiRedd As System.Data.DataColumn
        Private dcStatoMessaggiIrap As System.Data.DataColumn
        Private dcSimulazione As System.Data.DataColumn
        Private dcStatoTelDich As System.Data.DataColumn
        Private dcStatoTelDichIrap As System.Data.DataColumn
        ''' <summary>
        ''' Sys_Identity, Sys_ProcessId and Sys_UserNumber are Int32 columns. The last two are half
        ''' of the enforced primary key, while Sys_Identity is an auto-increment counter outside it.
        ''' </summary>
        Private dcSys_Identity As System.Data.DataColumn
        Private dcSys_ProcessId As System.Data.DataColumn
        Private dcSys_UserNumber As System.Data.DataColumn


        ''' <summary>
        ''' Code-defined path: InitClass creates and caches every column before the base settings
        ''' are assigned.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_420")
            Me.InitClass()
            ' The same five base settings are assigned in both constructors. A change to one list
            ' must be copied to the other, or tables built from a schema will carry different
            ' settings from tables built in code.
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Only the name of the table passed in is used. Bridator columns, rows and constraints are not
        ''' copied, so callers must merge them in and then call InitVars, as the data set's
        ''' deserialization constructor does.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Binds each field by column name, so the binding does not depend on column order. A
        ''' missing column leaves bridator field Nothing, and the matching row property then fails when
        ''' read or written.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcKeyDic = MyBase.Columns("KeyDic")
            Me.dcKeyRagSoc = MyBase.Columns("KeyRagSoc")
            Me.dcKeyCodFis = MyBase.Columns("KeyCodFis")
            Me.dcKeyCodAnag = MyBase.Columns("KeyCodAnag")
            Me.dcCompilata = MyBase.Columns("Compilata")
            Me.dcCompilata_IRAP = MyBase.Columns("Compilata_IRAP")
            Me.dcChiusa = MyBase.Columns("Chiusa")
            Me.dcStampata = MyBase.Columns("Stampata")
            Me.dcStampata_IRAP = MyBase.Columns("Stampata_IRAP")
            Me.dcScaricata = MyBase.Columns("Scaricata")
            Me.dcScaricata_IRAP = MyBase.Columns("Scaricata_IRAP")
            Me.dcInviata = MyBase.Columns("Inviata")
            Me.dcInviata_IRAP = MyBase.Columns("Inviata_IRAP")
            Me.dcAccolta = MyBase.Columns("Accolta")
            Me.dcAccolta_IRAP = MyBase.Columns("Accolta_IRAP")
            Me.dcScartata = MyBase.Columns("Scartata")
            Me.dcScartata_IRAP = MyBase.Columns("Scartata_IRAP")
            Me.dcTipoDich = MyBase.Columns("TipoDich")
            Me.dcTipoDich_IRAP = MyBase.Columns("TipoDich_IRAP")
            Me.dcControllata = MyBase.Columns("Controllata")
            Me.dcControllata_IRAP = MyBase.Columns("Controllata_IRAP")
            Me.dcArchiviata = MyBase.Columns("Archiviata")
            Me.dcArchiviata_IRAP = MyBase.Columns("Archiviata_IRAP")
            Me.dcSocEnte = MyBase.Columns("SocEnte")
            Me.dcStatoMessaggiRedd = MyBase.Columns("StatoMessaggiRedd")
            Me.dcStatoMessaggiIrap = MyBase.Columns("StatoMessaggiIrap")
            Me.dcSimulazione = MyBase.Columns("Simulazione")
            Me.dcStatoTelDich = MyBase.Columns("StatoTelDich")
            Me.dcStatoTelDichIrap = MyBase.Columns("StatoTelDichIrap")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_ProcessId = MyBase.Columns("Sys_ProcessId")
            Me.dcSys_UserNumber = MyBase.Columns("Sys_UserNumber")
        End Sub

        ''' <summary>
        ''' Builds every column with its type and size, then adds the unique constraint that serves
        ''' as primary key. The constraint comes last because each column it names must already
        ''' belong to this table when it is added.
        ''' </summary>
        Private Sub InitClass()
            ' DataColumn enforces MaxLength on assignment. FLAG has MaxLength 1, so a single
            ' character or DBNull is stored, while a two-character string raises an
            ' ArgumentException.
            Me.dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            Me.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New System.Data.DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' DatVar holds up to 6 characters and OraVar up to 4. Both are plain strings, so no
            ' date or time format is checked here.
            Me.dcDatVar.MaxLength = 6
            Me.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New System.Data.DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            Me.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            Me.Columns.Add(Me.dcFlagEdit)
            Me.dcKeyDic = New System.Data.DataColumn("KeyDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcKeyDic.MaxLength = 4
            ' The PK extended property is only metadata attached to the column, and DataTable does
            ' not act on it. It marks KeyDic, KeyRagSoc, KeyCodFis, KeyCodAnag, Compilata and
            ' Compilata_IRAP. The key actually enforced, added at the end of this method, is
            ' KeyDic, Compilata, Sys_ProcessId and Sys_UserNumber.
            Me.dcKeyDic.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcKeyDic)
            Me.dcKeyRagSoc = New System.Data.DataColumn("KeyRagSoc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' KeyRagSoc allows 40 characters, KeyCodFis 17 and KeyCodAnag 12; longer values are
            ' rejected when assigned.
            Me.dcKeyRagSoc.MaxLength = 40
            Me.dcKeyRagSoc.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcKeyRagSoc)
            Me.dcKeyCodFis = New System.Data.DataColumn("KeyCodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcKeyCodFis.MaxLength = 17
            Me.dcKeyCodFis.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcKeyCodFis)
            Me.dcKeyCodAnag = New System.Data.DataColumn("KeyCodAnag", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcKeyCodAnag.MaxLength = 12
            Me.dcKeyCodAnag.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcKeyCodAnag)
            Me.dcCompilata = New System.Data.DataColumn("Compilata", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompilata.MaxLength = 1
            Me.dcCompilata.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcCompilata)
            Me.dcCompilata_IRAP = New System.Data.DataColumn("Compilata_IRAP", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompilata_IRAP.MaxLength = 1
            Me.dcCompilata_IRAP.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcCompilata_IRAP)
            Me.dcChiusa = New System.Data.DataColumn("Chiusa", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiusa.MaxLength = 1
            Me.Columns.Add(Me.dcChiusa)
            Me.dcStampata = New System.Data.DataColumn("Stampata", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcStampata.MaxLength = 1
            Me.Columns.Add(Me.dcStampata)
            Me.dcStampata_IRAP = New System.Data.DataColumn("Stampata_IRAP", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcStampata_IRAP.MaxLength = 1
            Me.Columns.Add(Me.dcStampata_IRAP)
            Me.dcScaricata = New System.Data.DataColumn("Scaricata", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcScaricata.MaxLength = 1
            Me.Columns.Add(Me.dcScaricata)
            Me.dcScaricata_IRAP = New System.Data.DataColumn("Scaricata_IRAP", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcScaricata_IRAP.MaxLength = 1
            Me.Columns.Add(Me.dcScaricata_IRAP)
            Me.dcInviata = New System.Data.DataColumn("Inviata", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcInviata.MaxLength = 1
            Me.Columns.Add(Me.dcInviata)
            Me.dcInviata_IRAP = New System.Data.DataColumn("Inviata_IRAP", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcInviata_IRAP.MaxLength = 1
            Me.Columns.Add(Me.dcInviata_IRAP)
            Me.dcAccolta = New System.Data.DataColumn("Accolta", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAccolta.MaxLength = 1
            Me.Columns.Add(Me.dcAccolta)
            Me.dcAccolta_IRAP = New System.Data.DataColumn("Accolta_IRAP", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAccolta_IRAP.MaxLength = 1
            Me.Columns.Add(Me.dcAccolta_IRAP)
            Me.dcScartata = New System.Data.DataColumn("Scartata", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcScartata.MaxLength = 1
            Me.Columns.Add(Me.dcScartata)
            Me.dcScartata_IRAP = New System.Data.DataColumn("Scartata_IRAP", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcScartata_IRAP.MaxLength = 1
            Me.Columns.Add(Me.dcScartata_IRAP)
            ' Int16 columns carry no MaxLength. The typed row properties accept only Int16, so a
            ' number outside -32768 to 32767 fails at the caller's conversion before it reaches
            ' the column.
            Me.dcTipoDich = New System.Data.DataColumn("TipoDich", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTipoDich)
            Me.dcTipoDich_IRAP = New System.Data.DataColumn("TipoDich_IRAP", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTipoDich_IRAP)
            Me.dcControllata = New System.Data.DataColumn("Controllata", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcControllata.MaxLength = 1
            Me.Columns.Add(Me.dcControllata)
            Me.dcControllata_IRAP = New System.Data.DataColumn("Controllata_IRAP", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcControllata_IRAP.MaxLength = 1
            Me.Columns.Add(Me.dcControllata_IRAP)
            Me.dcArchiviata = New System.Data.DataColumn("Archiviata", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcArchiviata.MaxLength = 1
            Me.Columns.Add(Me.dcArchiviata)
            Me.dcArchiviata_IRAP = New System.Data.DataColumn("Archiviata_IRAP", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcArchiviata_IRAP.MaxLength = 1
            Me.Columns.Add(Me.dcArchiviata_IRAP)
            Me.dcSocEnte = New System.Data.DataColumn("SocEnte", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSocEnte)
            Me.dcStatoMessaggiRedd = New System.Data.DataColumn("StatoMessaggiRedd", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoMessaggiRedd)
            Me.dcStatoMessaggiIrap = New System.Data.DataColumn("StatoMessaggiIrap", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoMessaggiIrap)
            Me.dcSimulazione = New System.Data.DataColumn("Simulazione", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSimulazione.MaxLength = 1
            Me.Columns.Add(Me.dcSimulazione)
            Me.dcStatoTelDich = New System.Data.DataColumn("StatoTelDich", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoTelDich)
            Me.dcStatoTelDichIrap = New System.Data.DataColumn("StatoTelDichIrap", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcStatoTelDichIrap)
            Me.dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' The table fills Sys_Identity itself: the first new row gets 1, the next 2, and so
            ' on, and the value can never be DBNull. It is not in the primary key, so two rows
            ' with different identities can still clash on the key.
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(Me.dcSys_Identity)
            ' This column and Sys_UserNumber get no default and no AllowDBNull setting here. Their
            ' membership in the primary key below makes both non-nullable, so both must be set
            ' before a row is added.
            Me.dcSys_ProcessId = New System.Data.DataColumn("Sys_ProcessId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSys_ProcessId)
            Me.dcSys_UserNumber = New System.Data.DataColumn("Sys_UserNumber", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSys_UserNumber)
            ' The last argument True makes this constraint the table's primary key. Bridator four
            ' columns therefore cannot be null, and FindByKey relies on it. Adding a second row
            ' with the same KeyDic, Compilata, Sys_ProcessId and Sys_UserNumber raises a
            ' ConstraintException while constraints are enforced.
            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc760_420", New System.Data.DataColumn() {Me.dcKeyDic, Me.dcCompilata, Me.dcSys_ProcessId, Me.dcSys_UserNumber}, True))
        End Sub

        ''' <summary>
        ''' Column accessors return the cached fields unchanged. A column that InitVars could not
        ''' find by name comes back as Nothing, and the row properties using it then fail.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As System.Data.DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property

        Public ReadOnly Property DatVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property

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
        ''' KeyDicColumn, CompilataColumn, Sys_ProcessIdColumn and Sys_UserNumberColumn are the four
        ''' columns of the enforced key, in the order FindByKey expects its arguments.
        ''' </summary>
        Public ReadOnly Property KeyDicColumn() As System.Data.DataColumn
            Get
                Return Me.dcKeyDic
            End Get
        End Property

        Public ReadOnly Property KeyRagSocColumn() As System.Data.DataColumn
            Get
                Return Me.dcKeyRagSoc
            End Get
        End Property

        Public ReadOnly Property KeyCodFisColumn() As System.Data.DataColumn
            Get
                Return Me.dcKeyCodFis
            End Get
        End Property

        Public ReadOnly Property KeyCodAnagColumn() As System.Data.DataColumn
            Get
                Return Me.dcKeyCodAnag
            End Get
        End Property

        Public ReadOnly Property CompilataColumn() As System.Data.DataColumn
            Get
                Return Me.dcCompilata
            End Get
        End Property

        Public ReadOnly Property Compilata_IRAPColumn() As System.Data.DataColumn
            Get
                Return Me.dcCompilata_IRAP
            End Get
        End Property

        Public ReadOnly Property ChiusaColumn() As System.Data.DataColumn
            Get
                Return Me.dcChiusa
            End Get
        End Property

        Public ReadOnly Property StampataColumn() As System.Data.DataColumn
            Get
                Return Me.dcStampata
            End Get
        End Property

        Public ReadOnly Property Stampata_IRAPColumn() As System.Data.DataColumn
            Get
                Return Me.dcStampata_IRAP
            End Get
        End Property

        Public ReadOnly Property ScaricataColumn() As System.Data.DataColumn
            Get
                Return Me.dcScaricata
            End Get
        End Property

        Public ReadOnly Property Scaricata_IRAPColumn() As System.Data.DataColumn
            Get
                Return Me.dcScaricata_IRAP
            End Get
        End Property

        Public ReadOnly Property InviataColumn() As System.Data.DataColumn
            Get
                Return Me.dcInviata
            End Get
        End Property

        Public ReadOnly Property Inviata_IRAPColumn() As System.Data.DataColumn
            Get
                Return Me.dcInviata_IRAP
            End Get
        End Property

        Public ReadOnly Property AccoltaColumn() As System.Data.DataColumn
            Get
                Return Me.dcAccolta
            End Get
        End Property

        Public ReadOnly Property Accolta_IRAPColumn() As System.Data.DataColumn
            Get
                Return Me.dcAccolta_IRAP
            End Get
        End Property

        Public ReadOnly Property ScartataColumn() As System.Data.DataColumn
            Get
                Return Me.dcScartata
            End Get
        End Property

        Public ReadOnly Property Scartata_IRAPColumn() As System.Data.DataColumn
            Get
                Return Me.dcScartata_IRAP
            End Get
        End Property

        ''' <summary>
        ''' TipoDichColumn and TipoDich_IRAPColumn are the first of the Int16 columns; the row class
        ''' reads them with GetFieldShort rather than GetFieldString.
        ''' </summary>
        Public ReadOnly Property TipoDichColumn() As System.Data.DataColumn
            Get
                Return Me.dcTipoDich
            End Get
        End Property

        Public ReadOnly Property TipoDich_IRAPColumn() As System.Data.DataColumn
            Get
                Return Me.dcTipoDich_IRAP
            End Get
        End Property

        Public ReadOnly Property ControllataColumn() As System.Data.DataColumn
            Get
                Return Me.dcControllata
            End Get
        End Property

        Public ReadOnly Property Controllata_IRAPColumn() As System.Data.DataColumn
            Get
                Return Me.dcControllata_IRAP
            End Get
        End Property

        Public ReadOnly Property ArchiviataColumn() As System.Data.DataColumn
            Get
                Return Me.dcArchiviata
            End Get
        End Property

        Public ReadOnly Property Archiviata_IRAPColumn() As System.Data.DataColumn
            Get
                Return Me.dcArchiviata_IRAP
            End Get
        End Property

        Public ReadOnly Property SocEnteColumn() As System.Data.DataColumn
            Get
                Return Me.dcSocEnte
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiReddColumn() As System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiRedd
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiIrapColumn() As System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiIrap
            End Get
        End Property

        Public ReadOnly Property SimulazioneColumn() As System.Data.DataColumn
            Get
                Return Me.dcSimulazione
            End Get
        End Property

        Public ReadOnly Property StatoTelDichColumn() As System.Data.DataColumn
            Get
                Return Me.dcStatoTelDich
            End Get
        End Property

        Public ReadOnly Property StatoTelDichIrapColumn() As System.Data.DataColumn
            Get
                Return Me.dcStatoTelDichIrap
            End Get
        End Property

        ''' <summary>
        ''' Returns the auto-increment column, whose values the table assigns itself; it belongs to
        ''' no constraint.
        ''' </summary>
        Public ReadOnly Property Sys_IdentityColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_ProcessIdColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_ProcessId
            End Get
        End Property

        Public ReadOnly Property Sys_UserNumberColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_UserNumber
            End Get
        End Property

        ''' <summary>
        ''' Counts every row in the collection, including rows marked Deleted, because
        ''' DataRowCollection keeps them until their changes are accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Zero-based typed indexer. The cast holds for every row, because NewRowFromBuilder
        ''' creates only _760_420Row objects. An index outside 0 to Count - 1 makes the rows
        ''' collection raise IndexOutOfRangeException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_420Row
            Get
                Return CType(Me.Rows(index), _760_420Row)
            End Get
        End Property

        ''' <summary>
        ''' InitVars rebinds the copy's cached column fields by name to the copy's own Columns
        ''' collection, so the copy's row properties never touch this table's column objects.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As _760_420DataTable = CType(MyBase.Clone, _760_420DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the result is always a _760_420Row. The row is
        ''' detached, and it is checked against the key and null rules only when it is passed to
        ''' Add_760_420Row.
        ''' </summary>
        Public Function New_760_420Row() As _760_420Row
            Return CType(Me.NewRow, _760_420Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out at once, like Delete followed by AcceptChanges on that
        ''' row. It therefore leaves no Deleted entry for change tracking to report.
        ''' </summary>
        Public Sub Remove_760_420Row(ByVal row As _760_420Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding applies the table's rules. A null in any of the four key columns raises
        ''' NoNullAllowedException, and a row that already belongs to another table raises
        ''' ArgumentException.
        ''' </summary>
        Public Sub Add_760_420Row(ByVal row As _760_420Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the rows collection directly and yields each row as Object, including rows
        ''' marked Deleted. Adding or removing rows during a For Each over it raises
        ''' InvalidOperationException.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Hook called whenever the table creates a row, whether by NewRow or while loading and
        ''' merging, so every row it holds is a _760_420Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_420Row(builder)
        End Function

        ''' <summary>
        ''' Tells the base DataTable the row class, which it uses when it builds arrays of rows.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_420Row)
        End Function

        ''' <summary>
        ''' Finds a row by primary key. The values must follow the key's column order from
        ''' InitClass: KeyDic, Compilata, Sys_ProcessId, Sys_UserNumber. For example,
        ''' FindByKey("A1", "S", 7, 2) returns the row holding those four values, or Nothing when
        ''' none does. A table with no primary key, as after merging a schema without the
        ''' constraint, raises MissingPrimaryKeyException.
        ''' </summary>
        Public Function FindByKey(ByVal KeyDic As System.String, ByVal Compilata As System.String, ByVal Sys_ProcessId As System.Int32, ByVal Sys_UserNumber As System.Int32) As _760_420Row
            Return CType(Me.Rows.Find(New Object() {KeyDic, Compilata, Sys_ProcessId, Sys_UserNumber}), _760_420Row)
        End Function
    End Class

    ''' <summary>
    ''' Typed row: every property reads and writes its column through the owning table's cached
    ''' column fields and a base class helper.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _760_420Row
        Inherits Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Owning table, captured once at construction. A row never changes table, so every
        ''' property goes through this field's cached columns.
        ''' </summary>
        Private dt760_420 As _760_420DataTable

        ''' <summary>
        ''' Called only from NewRowFromBuilder. The builder has already tied the row to its table,
        ''' so Me.Table is the typed table here and the cast holds.
        ''' </summary>
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dt760_420 = CType(Me.Table, _760_420DataTable)
        End Sub

        ''' <summary>
        ''' Each getter passes the current column value and the column name to a base helper chosen
        ''' by type: GetFieldString for string columns, GetFieldShort for Int16 columns and
        ''' GetFieldInt for Int32 columns.
        ''' </summary>
        Public Property FLAG() As System.String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_420.FLAGColumn), Me.dt760_420.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                ' Setters pass the current value, the new value and the column name to the base
                ' SetField. Whatever ends up stored in the column is still subject to its
                ' MaxLength, here 1.
                MyBase.SetField(Me(Me.dt760_420.FLAGColumn), Value, Me.dt760_420.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As System.String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_420.DatVarColumn), Me.dt760_420.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(Me(Me.dt760_420.DatVarColumn), Value, Me.dt760_420.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As System.String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_420.OraVarColumn), Me.dt760_420.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(Me(Me.dt760_420.OraVarColumn), Value, Me.dt760_420.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As System.String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_420.FlagEditColumn), Me.dt760_420.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(Me(Me.dt760_420.FlagEditColumn), Value, Me.dt760_420.FlagEditColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' KeyDic is a primary-key column. While constraints are enforced, a new value that reaches
        ''' this column on a row already in the table is checked against the key at once.
        ''' </summary>
        Public Property KeyDic() As System.String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_420.KeyDicColumn), Me.dt760_420.KeyDicColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(Me(Me.dt760_420.KeyDicColumn), Value, Me.dt760_420.KeyDicColumn.ColumnName)
            End Set
        End Property

        Public Property KeyRagSoc() As System.String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_420.KeyRagSocColumn), Me.dt760_420.KeyRagSocColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(Me(Me.dt760_420.KeyRagSocColumn), Value, Me.dt760_420.KeyRagSocColumn.ColumnName)
            End Set
        End Property

        Public Property KeyCodFis() As System.String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_420.KeyCodFisColumn), Me.dt760_420.KeyCodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(Me(Me.dt760_420.KeyCodFisColumn), Value, Me.dt760_420.KeyCodFisColumn.ColumnName)
            End Set
        End Property

        Public Property KeyCodAnag() As System.String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_420.KeyCodAnagColumn), Me.dt760_420.KeyCodAnagColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(Me(Me.dt760_420.KeyCodAnagColumn), Value, Me.dt760_420.KeyCodAnagColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Compilata is both a key column and limited to one character. A two-character value fails
        ''' on MaxLength before any key check takes place.
        ''' </summary>
        Public Property Compilata() As System.String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_420.CompilataColumn), Me.dt760_420.CompilataColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(Me(Me.dt760_420.CompilataColumn), Value, Me.dt760_420.CompilataColumn.ColumnName)
            End Set
        End Property

        Public Property Compilata_IRAP() As System.String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_420.Compilata_IRAPColumn), Me.dt760_420.Compilata_IRAPColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(Me(Me.dt760_420.Compilata_IRAPColumn), Value, Me.dt760_420.Compilata_IRAPColumn.ColumnName)
            End Set
        End Property

        Public Property Chiusa() As System.String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_420.ChiusaColumn), Me.dt760_420.ChiusaColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(Me(Me.dt760_420.ChiusaColumn), Value, Me.dt760_420.ChiusaColumn.ColumnName)
            End Set
        End Property

        Public Property Stampata() As System.String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_420.StampataColumn), Me.dt760_420.StampataColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(Me(Me.dt760_420.StampataColumn), Value, Me.dt760_420.StampataColumn.ColumnName)
            End Set
        End Property

        Public Property Stampata_IRAP() As System.String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_420.Stampata_IRAPColumn), Me.dt760_420.Stampata_IRAPColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(Me(Me.dt760_420.Stampata_IRAPColumn), Value, Me.dt760_420.Stampata_IRAPColumn.ColumnName)
            End Set
        End Property

        Public Property Scaricata() As System.String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_420.ScaricataColumn), Me.dt760_420.ScaricataColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(Me(Me.dt760_420.ScaricataColumn), Value, Me.dt760_420.ScaricataColumn.ColumnName)
            End Set
        End Property

        Public Property Scaricata_IRAP() As System.String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_420.Scaricata_IRAPColumn), Me.dt760_420.Scaricata_IRAPColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(Me(Me.dt760_420.Scaricata_IRAPColumn), Value, Me.dt760_420.Scaricata_IRAPColumn.ColumnName)
            End Set
        End Property

        Public Property Inviata() As System.String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_420.InviataColumn), Me.dt760_420.InviataColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(Me(Me.dt760_420.InviataColumn), Value, Me.dt760_420.InviataColumn.ColumnName)
            End Set
        End Property

        Public Property Inviata_IRAP() As System.String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_420.Inviata_IRAPColumn), Me.dt760_420.Inviata_IRAPColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(Me(Me.dt760_420.Inviata_IRAPColumn), Value, Me.dt760_420.Inviata_IRAPColumn.ColumnName)
            End Set
        End Property

        Public Property Accolta() As System.String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_420.AccoltaColumn), Me.dt760_420.AccoltaColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(Me(Me.dt760_420.AccoltaColumn), Value, Me.dt760_420.AccoltaColumn.ColumnName)
            End Set
        End Property

        Public Property Accolta_IRAP() As System.String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_420.Accolta_IRAPColumn), Me.dt760_420.Accolta_IRAPColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(Me(Me.dt760_420.Accolta_IRAPColumn), Value, Me.dt760_420.Accolta_IRAPColumn.ColumnName)
            End Set
        End Property

        Public Property Scartata() As System.String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_420.ScartataColumn), Me.dt760_420.ScartataColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(Me(Me.dt760_420.ScartataColumn), Value, Me.dt760_420.ScartataColumn.ColumnName)
            End Set
        End Property

        Public Property Scartata_IRAP() As System.String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_420.Scartata_IRAPColumn), Me.dt760_420.Scartata_IRAPColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(Me(Me.dt760_420.Scartata_IRAPColumn), Value, Me.dt760_420.Scartata_IRAPColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Int16 property: the column has no MaxLength, so only the Int16 range limits the value.
        ''' </summary>
        Public Property TipoDich() As System.Int16
            Get
                Return MyBase.GetFieldShort(Me(Me.dt760_420.TipoDichColumn), Me.dt760_420.TipoDichColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                MyBase.SetField(Me(Me.dt760_420.TipoDichColumn), Value, Me.dt760_420.TipoDichColumn.ColumnName)
            End Set
        End Property

        Public Property TipoDich_IRAP() As System.Int16
            Get
                Return MyBase.GetFieldShort(Me(Me.dt760_420.TipoDich_IRAPColumn), Me.dt760_420.TipoDich_IRAPColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                MyBase.SetField(Me(Me.dt760_420.TipoDich_IRAPColumn), Value, Me.dt760_420.TipoDich_IRAPColumn.ColumnName)
            End Set
        End Property

        Public Property Controllata() As System.String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_420.ControllataColumn), Me.dt760_420.ControllataColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(Me(Me.dt760_420.ControllataColumn), Value, Me.dt760_420.ControllataColumn.ColumnName)
            End Set
        End Property

        Public Property Controllata_IRAP() As System.String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_420.Controllata_IRAPColumn), Me.dt760_420.Controllata_IRAPColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(Me(Me.dt760_420.Controllata_IRAPColumn), Value, Me.dt760_420.Controllata_IRAPColumn.ColumnName)
            End Set
        End Property

        Public Property Archiviata() As System.String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_420.ArchiviataColumn), Me.dt760_420.ArchiviataColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(Me(Me.dt760_420.ArchiviataColumn), Value, Me.dt760_420.ArchiviataColumn.ColumnName)
            End Set
        End Property

        Public Property Archiviata_IRAP() As System.String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_420.Archiviata_IRAPColumn), Me.dt760_420.Archiviata_IRAPColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(Me(Me.dt760_420.Archiviata_IRAPColumn), Value, Me.dt760_420.Archiviata_IRAPColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' SocEnte, like the other Int16 properties below, goes through GetFieldShort and the
        ''' shared SetField, so the same null handling applies to all of them.
        ''' </summary>
        Public Property SocEnte() As System.Int16
            Get
                Return MyBase.GetFieldShort(Me(Me.dt760_420.SocEnteColumn), Me.dt760_420.SocEnteColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                MyBase.SetField(Me(Me.dt760_420.SocEnteColumn), Value, Me.dt760_420.SocEnteColumn.ColumnName)
            End Set
        End Property

        Public Property StatoMessaggiRedd() As System.Int16
            Get
                Return MyBase.GetFieldShort(Me(Me.dt760_420.StatoMessaggiReddColumn), Me.dt760_420.StatoMessaggiReddColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                MyBase.SetField(Me(Me.dt760_420.StatoMessaggiReddColumn), Value, Me.dt760_420.StatoMessaggiReddColumn.ColumnName)
            End Set
        End Property

        Public Property StatoMessaggiIrap() As System.Int16
            Get
                Return MyBase.GetFieldShort(Me(Me.dt760_420.StatoMessaggiIrapColumn), Me.dt760_420.StatoMessaggiIrapColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                MyBase.SetField(Me(Me.dt760_420.StatoMessaggiIrapColumn), Value, Me.dt760_420.StatoMessaggiIrapColumn.ColumnName)
            End Set
        End Property

        Public Property Simulazione() As System.String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_420.SimulazioneColumn), Me.dt760_420.SimulazioneColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(Me(Me.dt760_420.SimulazioneColumn), Value, Me.dt760_420.SimulazioneColumn.ColumnName)
            End Set
        End Property

        Public Property StatoTelDich() As System.Int16
            Get
                Return MyBase.GetFieldShort(Me(Me.dt760_420.StatoTelDichColumn), Me.dt760_420.StatoTelDichColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                MyBase.SetField(Me(Me.dt760_420.StatoTelDichColumn), Value, Me.dt760_420.StatoTelDichColumn.ColumnName)
            End Set
        End Property

        Public Property StatoTelDichIrap() As System.Int16
            Get
                Return MyBase.GetFieldShort(Me(Me.dt760_420.StatoTelDichIrapColumn), Me.dt760_420.StatoTelDichIrapColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                MyBase.SetField(Me(Me.dt760_420.StatoTelDichIrapColumn), Value, Me.dt760_420.StatoTelDichIrapColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The column is not ReadOnly, so the column itself does not block this setter from writing
        ''' over the table-assigned identity.
        ''' </summary>
        Public Property Sys_Identity() As System.Int32
            Get
                Return MyBase.GetFieldInt(Me(Me.dt760_420.Sys_IdentityColumn), Me.dt760_420.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                MyBase.SetField(Me(Me.dt760_420.Sys_IdentityColumn), Value, Me.dt760_420.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_ProcessId and Sys_UserNumber are key columns, which makes them non-nullable. A row
        ''' needs both set before Add_760_420Row accepts it, and FindByKey matches on their exact
        ''' values.
        ''' </summary>
        Public Property Sys_ProcessId() As System.Int32
            Get
                Return MyBase.GetFieldInt(Me(Me.dt760_420.Sys_ProcessIdColumn), Me.dt760_420.Sys_ProcessIdColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                MyBase.SetField(Me(Me.dt760_420.Sys_ProcessIdColumn), Value, Me.dt760_420.Sys_ProcessIdColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_UserNumber() As System.Int32
            Get
                Return MyBase.GetFieldInt(Me(Me.dt760_420.Sys_UserNumberColumn), Me.dt760_420.Sys_UserNumberColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                MyBase.SetField(Me(Me.dt760_420.Sys_UserNumberColumn), Value, Me.dt760_420.Sys_UserNumberColumn.ColumnName)
            End Set
        End Property

    End Class
End Class
