''' <summary>
''' Serializable, together with the protected constructor that takes SerializationInfo, lets the set
''' round-trip through serialization with bridator schema carried under "XmlSchema". DebuggerStepThrough
''' makes the debugger step over these members.
''' </summary>
<System.Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_422
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    ''' <summary>
    ''' Holds the single typed table. InitClass sets it when the set is built in code, and InitVars
    ''' sets it again after deserialization or Clone. The _760_422 property returns this field
    ''' directly, so it must be rebound whenever the set's table objects are replaced.
    ''' </summary>
    Private dt760_422 As _760_422DataTable

    ''' <summary>
    ''' Builds the set with bridator single table, bridator columns and bridator key defined in code.
    ''' </summary>
    Public Sub New()
        ' InitClass assigns the field itself when it creates the table, so this path needs no
        ' InitVars call.
        MyBase.New()
        Me.InitClass()
    End Sub

    ''' <summary>
    ''' This deserialization constructor rebuilds the set from the schema text stored under
    ''' "XmlSchema" when that entry holds a string. When the entry holds Nothing, it falls back to
    ''' the in-code definition. GetSerializationData runs last in both cases, once the table is in
    ''' place.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' SerializationInfo.GetValue throws a SerializationException when no entry named
        ' "XmlSchema" exists. The Else branch is reached only when the entry exists but holds
        ' Nothing.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not (strSchema Is Nothing) Then
            Dim ds As System.Data.DataSet = New System.Data.DataSet()
            ' Only the schema is read into this temporary set. Its tables get columns and
            ' constraints but no rows, so the Merge below moves structure and not data.
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The lookup is by the literal name "760_422". If the schema has no such table, no
            ' typed table is added, and InitVars later leaves the table field Nothing.
            If Not (ds.Tables("760_422") Is Nothing) Then
                ' The table is added empty here, because the _760_422DataTable(table) constructor
                ' copies only the name. Bridator columns come from the Merge below.
                Me.Tables.Add(New _760_422DataTable(ds.Tables("760_422")))
            End If
            ' The name and constraint setting are copied from the incoming schema. They do not
            ' come from InitClass, which this branch never calls.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' With MissingSchemaAction.Add, the columns and the constraint in ds that this set
            ' lacks are added to the table of the same name. This is how the empty typed table
            ' gets its columns. Any other table in the schema arrives as a plain DataTable.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' This call must follow the Merge, because the columns exist only from that point.
            ' Binding them earlier would leave every column field Nothing.
            Me.InitVars()
        Else
            Me.InitClass()
        End If
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the set's table field and then the table's column fields, both by name.
    ''' Deserialization and Clone call it after the tables have been replaced.
    ''' </summary>
    Friend Sub InitVars()
        ' CType of Nothing gives Nothing. If a table named "760_422" exists but is a plain
        ' DataTable rather than the typed class, this cast throws an InvalidCastException.
        Me.dt760_422 = CType(Me.Tables("760_422"), _760_422DataTable)

        ' When the table is absent, the field stays Nothing and column binding is skipped, so
        ' _760_422 returns Nothing.
        If Not dt760_422 Is Nothing Then
            dt760_422.InitVars()
        End If

    End Sub

    ''' <summary>
    ''' Builds the set from code: the name, constraint checking, and one typed table whose own
    ''' InitClass creates all 35 columns and the key.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_422"
        ' With constraints enforced, Uqc760_422 is checked as each row is added or bridator key values
        ' change.
        Me.EnforceConstraints = True
        ' The parameterless table constructor creates the columns and the Uqc760_422 constraint
        ' before the table joins the set.
        Me.dt760_422 = New _760_422DataTable()
        Me.Tables.Add(Me.dt760_422)
    End Sub

    ''' <summary>
    ''' Returning False tells designer serialization not to persist the Tables collection. The
    ''' constructors recreate the table themselves.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' The same applies to Relations. This set defines no relations, and none would be written out.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Walks Tables in order and returns the first table whose runtime type is exactly objtype,
    ''' because Is compares Type objects and ignores inheritance. For example,
    ''' GetType(ds760_422._760_422DataTable) finds the typed table, while GetType(DataTableBase)
    ''' returns Nothing because no table has exactly that type.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim t As System.Data.DataTable
        For Each t In Me.Tables
            If objtype Is t.GetType Then
                ' t is typed as DataTable, so returning it as DataTableBase is a narrowing
                ' conversion that is checked at run time. A match on a plain DataTable type, such
                ' as a table added by Merge, would fail that conversion.
                Return t
            End If
        Next
        ' Nothing means no table of that exact type exists. An empty Tables collection also ends
        ' here.
        Return Nothing
    End Function


    ''' <summary>
    ''' Returns the cached field rather than looking the table up. It reflects Tables only as of the
    ''' last InitClass or InitVars.
    ''' </summary>
    Public ReadOnly Property _760_422() As _760_422DataTable
        Get
            Return Me.dt760_422
        End Get
    End Property

    ''' <summary>
    ''' The clone's tables are different objects from this set's tables. InitVars points the clone's
    ''' cached field, and its columns, at the clone's own table.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As ds760_422 = CType(MyBase.Clone, ds760_422)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Typed table whose rows are _760_422Row objects. Columns come either from InitClass, in the
    ''' parameterless constructor, or from outside, such as Merge or Clone, followed by InitVars.
    ''' IEnumerable lets For Each walk Rows directly.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_422DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each column field is assigned by InitClass when the table creates the column, or by
        ''' InitVars when the column already exists. Every row property reads through these fields.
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
        Private dcStatoTelDich As System.Data.DataColumn
        Private dcStatoTelDichIrap As System.Data.DataColumn
        Private dcSys_Identity As System.Data.DataColumn
        Private dcSys_ProcessId As System.Data.DataColumn
        Private dcSys_UserNumber As System.Data.DataColumn

        ''' <summary>
        ''' The name "760_422" must match the name the set uses in InitVars and in the
        ''' deserialization lookup. Otherwise the set cannot find its own table.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_422")
            Me.InitClass()
            ' These base-class properties are set after InitClass and hold the same values in both
            ' constructors.
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' This constructor does not call InitClass, so the table has no columns and no constraint
        ''' until a Merge adds them. InitVars must run after that before any column field is used.
        ''' </summary>
        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Binds each column field by name to a column already in Columns. A name missing from
        ''' Columns leaves bridator field Nothing, and any property using that column then fails.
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
            Me.dcStatoTelDich = MyBase.Columns("StatoTelDich")
            Me.dcStatoTelDichIrap = MyBase.Columns("StatoTelDichIrap")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_ProcessId = MyBase.Columns("Sys_ProcessId")
            Me.dcSys_UserNumber = MyBase.Columns("Sys_UserNumber")
        End Sub

        ''' <summary>
        ''' Columns are added in a fixed order, which sets their ordinals. FLAG is ordinal 0, KeyDic
        ''' is 4, Stampata is 11, and Sys_UserNumber is the 35th column at ordinal 34.
        ''' </summary>
        Private Sub InitClass()
            Me.dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' For a String column, MaxLength is enforced on assignment. Storing "AB" here throws
            ' an ArgumentException, while "A" or an empty string is accepted.
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New System.Data.DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Six characters is the limit here. "123456" is stored, and "1234567" throws.
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New System.Data.DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' The limit here is four characters.
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)
            Me.dcKeyDic = New System.Data.DataColumn("KeyDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcKeyDic.MaxLength = 4
            ' "PK" is only an entry in the column's ExtendedProperties bag, and ADO.NET does not
            ' act on it. The key the table enforces is the Uqc760_422 constraint at the end of
            ' InitClass, which covers a different set of columns.
            Me.dcKeyDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcKeyDic)
            Me.dcKeyRagSoc = New System.Data.DataColumn("KeyRagSoc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' KeyRagSoc takes up to 40 characters.
            Me.dcKeyRagSoc.MaxLength = 40
            Me.dcKeyRagSoc.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcKeyRagSoc)
            Me.dcKeyCodFis = New System.Data.DataColumn("KeyCodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' KeyCodFis takes up to 17 characters.
            Me.dcKeyCodFis.MaxLength = 17
            Me.dcKeyCodFis.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcKeyCodFis)
            Me.dcKeyCodAnag = New System.Data.DataColumn("KeyCodAnag", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' KeyCodAnag takes up to 12 characters.
            Me.dcKeyCodAnag.MaxLength = 12
            Me.dcKeyCodAnag.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcKeyCodAnag)
            Me.dcCompilata = New System.Data.DataColumn("Compilata", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompilata.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompilata)
            Me.dcCompilata_IRAP = New System.Data.DataColumn("Compilata_IRAP", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCompilata_IRAP.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompilata_IRAP)
            Me.dcChiusa = New System.Data.DataColumn("Chiusa", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiusa.MaxLength = 1
            MyBase.Columns.Add(Me.dcChiusa)
            Me.dcStampata = New System.Data.DataColumn("Stampata", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcStampata.MaxLength = 1
            ' Stampata carries the "PK" mark and is also the second column of the enforced key. An
            ' empty string and a one-character value are distinct key values there.
            Me.dcStampata.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcStampata)
            Me.dcStampata_IRAP = New System.Data.DataColumn("Stampata_IRAP", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcStampata_IRAP.MaxLength = 1
            ' Stampata_IRAP carries the "PK" mark but is not part of the enforced key. Two rows
            ' that differ only here still collide.
            Me.dcStampata_IRAP.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcStampata_IRAP)
            Me.dcScaricata = New System.Data.DataColumn("Scaricata", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcScaricata.MaxLength = 1
            MyBase.Columns.Add(Me.dcScaricata)
            Me.dcScaricata_IRAP = New System.Data.DataColumn("Scaricata_IRAP", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcScaricata_IRAP.MaxLength = 1
            MyBase.Columns.Add(Me.dcScaricata_IRAP)
            Me.dcInviata = New System.Data.DataColumn("Inviata", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcInviata.MaxLength = 1
            MyBase.Columns.Add(Me.dcInviata)
            Me.dcInviata_IRAP = New System.Data.DataColumn("Inviata_IRAP", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcInviata_IRAP.MaxLength = 1
            MyBase.Columns.Add(Me.dcInviata_IRAP)
            Me.dcAccolta = New System.Data.DataColumn("Accolta", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAccolta.MaxLength = 1
            MyBase.Columns.Add(Me.dcAccolta)
            Me.dcAccolta_IRAP = New System.Data.DataColumn("Accolta_IRAP", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAccolta_IRAP.MaxLength = 1
            MyBase.Columns.Add(Me.dcAccolta_IRAP)
            Me.dcScartata = New System.Data.DataColumn("Scartata", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcScartata.MaxLength = 1
            MyBase.Columns.Add(Me.dcScartata)
            Me.dcScartata_IRAP = New System.Data.DataColumn("Scartata_IRAP", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcScartata_IRAP.MaxLength = 1
            MyBase.Columns.Add(Me.dcScartata_IRAP)
            ' MaxLength applies only to string columns, so Int16 columns set none. A value outside
            ' the Int16 range, such as 40000 assigned through the row indexer, fails conversion
            ' and throws.
            Me.dcTipoDich = New System.Data.DataColumn("TipoDich", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTipoDich)
            Me.dcTipoDich_IRAP = New System.Data.DataColumn("TipoDich_IRAP", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTipoDich_IRAP)
            Me.dcControllata = New System.Data.DataColumn("Controllata", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcControllata.MaxLength = 1
            MyBase.Columns.Add(Me.dcControllata)
            Me.dcControllata_IRAP = New System.Data.DataColumn("Controllata_IRAP", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcControllata_IRAP.MaxLength = 1
            MyBase.Columns.Add(Me.dcControllata_IRAP)
            Me.dcArchiviata = New System.Data.DataColumn("Archiviata", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcArchiviata.MaxLength = 1
            MyBase.Columns.Add(Me.dcArchiviata)
            Me.dcArchiviata_IRAP = New System.Data.DataColumn("Archiviata_IRAP", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcArchiviata_IRAP.MaxLength = 1
            MyBase.Columns.Add(Me.dcArchiviata_IRAP)
            ' The Int16 columns from here down through StatoTelDichIrap have no MaxLength and no
            ' default value. They stay DBNull until something sets them.
            Me.dcSocEnte = New System.Data.DataColumn("SocEnte", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSocEnte)
            Me.dcStatoMessaggiRedd = New System.Data.DataColumn("StatoMessaggiRedd", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiRedd)
            Me.dcStatoMessaggiIrap = New System.Data.DataColumn("StatoMessaggiIrap", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiIrap)
            Me.dcStatoTelDich = New System.Data.DataColumn("StatoTelDich", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoTelDich)
            Me.dcStatoTelDichIrap = New System.Data.DataColumn("StatoTelDichIrap", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoTelDichIrap)
            ' Sys_Identity cannot be DBNull and is numbered 1, 2, 3 and so on for new rows. It is
            ' not part of Uqc760_422, so the table does not check its values for uniqueness.
            Me.dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            ' Sys_ProcessId has no default value and is part of the key, so the caller must give
            ' it a value before adding the row.
            Me.dcSys_ProcessId = New System.Data.DataColumn("Sys_ProcessId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSys_ProcessId)
            ' Sys_UserNumber is the last key column, and the same rule as Sys_ProcessId applies.
            Me.dcSys_UserNumber = New System.Data.DataColumn("Sys_UserNumber", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSys_UserNumber)

            ' The table's primary key is KeyDic, Stampata, Sys_ProcessId and Sys_UserNumber, in
            ' that order, and FindByKey passes bridator values in the same order. Making it the primary
            ' key also makes these four columns refuse DBNull, so all four must be set before
            ' Add_760_422Row, or Add throws. With EnforceConstraints on, two rows sharing all four
            ' values throw a ConstraintException. Rows with the same KeyDic but a different
            ' Stampata are both accepted.
            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc760_422", New System.Data.DataColumn() {Me.dcKeyDic, Me.dcStampata, Me.dcSys_ProcessId, Me.dcSys_UserNumber}, True))

        End Sub

        ''' <summary>
        ''' Each xxxColumn property returns the cached field. The field is Nothing if InitVars found
        ''' no column of that name, and the row properties using it then fail.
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
        ''' KeyDicColumn is the first column of the Uqc760_422 key.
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

        ''' <summary>
        ''' StampataColumn is the second column of the Uqc760_422 key.
        ''' </summary>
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
        ''' Sys_IdentityColumn is the auto-numbered column set up in InitClass.
        ''' </summary>
        Public ReadOnly Property Sys_IdentityColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property

        ''' <summary>
        ''' Sys_ProcessIdColumn is the third column of the key.
        ''' </summary>
        Public ReadOnly Property Sys_ProcessIdColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_ProcessId
            End Get
        End Property

        ''' <summary>
        ''' Sys_UserNumberColumn is the fourth column of the key.
        ''' </summary>
        Public ReadOnly Property Sys_UserNumberColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_UserNumber
            End Get
        End Property

        ''' <summary>
        ''' Count reports only the rows in Rows. Rows that have been removed are not counted. An
        ''' empty table returns 0.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The index runs from 0 to Count - 1, and an index outside that range throws. The cast
        ''' succeeds because NewRowFromBuilder makes every row a _760_422Row.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_422Row
            Get
                Return CType(MyBase.Rows(index), _760_422Row)
            End Get
        End Property

        Public Overrides Function Clone() As System.Data.DataTable
            ' InitVars rebinds the column fields by name to the clone's own columns. Without it,
            ' the clone's row properties could not reach its columns.
            Dim cln As _760_422DataTable = CType(MyBase.Clone, _760_422DataTable)
            cln.InitVars()
            Return cln
        End Function


        ''' <summary>
        ''' Returns a row that is not yet in Rows, typed through NewRowFromBuilder. Set all four key
        ''' columns before passing it to Add_760_422Row.
        ''' </summary>
        Public Function New_760_422Row() As _760_422Row
            Return CType(Me.NewRow, _760_422Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once and detaches it. Unlike Delete,
        ''' it leaves no Deleted row behind for GetChanges or a data adapter to act on.
        ''' </summary>
        Public Sub Remove_760_422Row(ByVal row As _760_422Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Throws an ArgumentException if the row already belongs to a table, including this one.
        ''' The key rules described in InitClass also apply here.
        ''' </summary>
        Public Sub Add_760_422Row(ByVal row As _760_422Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' The enumerator yields DataRow objects. A For Each loop variable declared as _760_422Row
        ''' casts each item, which succeeds for rows built by this table.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' NewRow, and with it New_760_422Row, creates rows through this override. It is why every
        ''' row in this table can be cast to _760_422Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _760_422Row(builder)
        End Function

        ''' <summary>
        ''' DataTable uses this type when it builds row arrays, so the result of Select can be cast
        ''' to a _760_422Row array.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_422Row)
        End Function

        ''' <summary>
        ''' Rows.Find works only because Uqc760_422 was created as the primary key. The values are
        ''' passed in key order. For example, FindByKey("A1", "S", 10, 3) returns the row with
        ''' exactly those four values, and Nothing if there is none.
        ''' </summary>
        Public Function FindByKey(ByVal KeyDic As String, ByVal Stampata As String, ByVal Sys_ProcessId As Int32, ByVal Sys_UserNumber As Int32) As _760_422Row
            Return CType(Me.Rows.Find(New Object() {KeyDic, Stampata, Sys_ProcessId, Sys_UserNumber}), _760_422Row)
        End Function

    End Class

    ''' <summary>
    ''' Typed row with one property per column. Each getter passes the cell's current value and the
    ''' column name to a base-class GetField helper, and each setter passes the current value, the
    ''' new value and the name to SetField.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_422Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Cached at construction so that every property can reach its column fields without
        ''' casting Table again.
        ''' </summary>
        Private dt760_422 As _760_422DataTable

        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Every property finds bridator column through this cached table. The cast succeeds for
            ' rows built by _760_422DataTable.NewRowFromBuilder.
            Me.dt760_422 = CType(Me.Table, _760_422DataTable)
        End Sub

        ''' <summary>
        ''' Me(column) reads the row's default version. On a deleted row, that read throws
        ''' DeletedRowInaccessibleException, in the setter as well as the getter, because the setter
        ''' reads the cell before calling SetField.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_422.FLAGColumn), Me.dt760_422.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_422.FLAGColumn), value, Me.dt760_422.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                ' DatVar passes through the same helper pair. The six-character limit set in
                ' InitClass applies to whatever SetField stores.
                Return Me.GetFieldString(Me(Me.dt760_422.DatVarColumn), Me.dt760_422.DatVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_422.DatVarColumn), value, Me.dt760_422.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_422.OraVarColumn), Me.dt760_422.OraVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_422.OraVarColumn), value, Me.dt760_422.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_422.FlagEditColumn), Me.dt760_422.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_422.FlagEditColumn), value, Me.dt760_422.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property KeyDic() As String
            Get
                ' KeyDic is part of the enforced key. Changing it on an added row is checked
                ' against the other rows' four key values while constraints are enforced.
                Return Me.GetFieldString(Me(Me.dt760_422.KeyDicColumn), Me.dt760_422.KeyDicColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_422.KeyDicColumn), value, Me.dt760_422.KeyDicColumn.ColumnName)
            End Set
        End Property

        Public Property KeyRagSoc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_422.KeyRagSocColumn), Me.dt760_422.KeyRagSocColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_422.KeyRagSocColumn), value, Me.dt760_422.KeyRagSocColumn.ColumnName)
            End Set
        End Property

        Public Property KeyCodFis() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_422.KeyCodFisColumn), Me.dt760_422.KeyCodFisColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_422.KeyCodFisColumn), value, Me.dt760_422.KeyCodFisColumn.ColumnName)
            End Set
        End Property

        Public Property KeyCodAnag() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_422.KeyCodAnagColumn), Me.dt760_422.KeyCodAnagColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_422.KeyCodAnagColumn), value, Me.dt760_422.KeyCodAnagColumn.ColumnName)
            End Set
        End Property

        Public Property Compilata() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_422.CompilataColumn), Me.dt760_422.CompilataColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_422.CompilataColumn), value, Me.dt760_422.CompilataColumn.ColumnName)
            End Set
        End Property

        Public Property Compilata_IRAP() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_422.Compilata_IRAPColumn), Me.dt760_422.Compilata_IRAPColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_422.Compilata_IRAPColumn), value, Me.dt760_422.Compilata_IRAPColumn.ColumnName)
            End Set
        End Property

        Public Property Chiusa() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_422.ChiusaColumn), Me.dt760_422.ChiusaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_422.ChiusaColumn), value, Me.dt760_422.ChiusaColumn.ColumnName)
            End Set
        End Property

        Public Property Stampata() As String
            Get
                ' Stampata is a key column, so FindByKey needs the same value that is stored here.
                Return Me.GetFieldString(Me(Me.dt760_422.StampataColumn), Me.dt760_422.StampataColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_422.StampataColumn), value, Me.dt760_422.StampataColumn.ColumnName)
            End Set
        End Property

        Public Property Stampata_IRAP() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_422.Stampata_IRAPColumn), Me.dt760_422.Stampata_IRAPColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_422.Stampata_IRAPColumn), value, Me.dt760_422.Stampata_IRAPColumn.ColumnName)
            End Set
        End Property

        Public Property Scaricata() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_422.ScaricataColumn), Me.dt760_422.ScaricataColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_422.ScaricataColumn), value, Me.dt760_422.ScaricataColumn.ColumnName)
            End Set
        End Property

        Public Property Scaricata_IRAP() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_422.Scaricata_IRAPColumn), Me.dt760_422.Scaricata_IRAPColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_422.Scaricata_IRAPColumn), value, Me.dt760_422.Scaricata_IRAPColumn.ColumnName)
            End Set
        End Property

        Public Property Inviata() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_422.InviataColumn), Me.dt760_422.InviataColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_422.InviataColumn), value, Me.dt760_422.InviataColumn.ColumnName)
            End Set
        End Property

        Public Property Inviata_IRAP() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_422.Inviata_IRAPColumn), Me.dt760_422.Inviata_IRAPColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_422.Inviata_IRAPColumn), value, Me.dt760_422.Inviata_IRAPColumn.ColumnName)
            End Set
        End Property

        Public Property Accolta() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_422.AccoltaColumn), Me.dt760_422.AccoltaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_422.AccoltaColumn), value, Me.dt760_422.AccoltaColumn.ColumnName)
            End Set
        End Property

        Public Property Accolta_IRAP() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_422.Accolta_IRAPColumn), Me.dt760_422.Accolta_IRAPColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_422.Accolta_IRAPColumn), value, Me.dt760_422.Accolta_IRAPColumn.ColumnName)
            End Set
        End Property

        Public Property Scartata() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_422.ScartataColumn), Me.dt760_422.ScartataColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_422.ScartataColumn), value, Me.dt760_422.ScartataColumn.ColumnName)
            End Set
        End Property

        Public Property Scartata_IRAP() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_422.Scartata_IRAPColumn), Me.dt760_422.Scartata_IRAPColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_422.Scartata_IRAPColumn), value, Me.dt760_422.Scartata_IRAPColumn.ColumnName)
            End Set
        End Property

        Public Property TipoDich() As System.Int16
            Get
                ' The Int16 columns use GetFieldShort instead of GetFieldString. The result type
                ' follows the column's Int16 data type.
                Return Me.GetFieldShort(Me(Me.dt760_422.TipoDichColumn), Me.dt760_422.TipoDichColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                Me.SetField(Me(Me.dt760_422.TipoDichColumn), value, Me.dt760_422.TipoDichColumn.ColumnName)
            End Set
        End Property

        Public Property TipoDich_IRAP() As System.Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt760_422.TipoDich_IRAPColumn), Me.dt760_422.TipoDich_IRAPColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                Me.SetField(Me(Me.dt760_422.TipoDich_IRAPColumn), value, Me.dt760_422.TipoDich_IRAPColumn.ColumnName)
            End Set
        End Property

        Public Property Controllata() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_422.ControllataColumn), Me.dt760_422.ControllataColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_422.ControllataColumn), value, Me.dt760_422.ControllataColumn.ColumnName)
            End Set
        End Property

        Public Property Controllata_IRAP() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_422.Controllata_IRAPColumn), Me.dt760_422.Controllata_IRAPColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_422.Controllata_IRAPColumn), value, Me.dt760_422.Controllata_IRAPColumn.ColumnName)
            End Set
        End Property

        Public Property Archiviata() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_422.ArchiviataColumn), Me.dt760_422.ArchiviataColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_422.ArchiviataColumn), value, Me.dt760_422.ArchiviataColumn.ColumnName)
            End Set
        End Property

        Public Property Archiviata_IRAP() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_422.Archiviata_IRAPColumn), Me.dt760_422.Archiviata_IRAPColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_422.Archiviata_IRAPColumn), value, Me.dt760_422.Archiviata_IRAPColumn.ColumnName)
            End Set
        End Property

        Public Property SocEnte() As System.Int16
            Get
                ' SocEnte is an Int16 column like TipoDich and has no default value.
                Return Me.GetFieldShort(Me(Me.dt760_422.SocEnteColumn), Me.dt760_422.SocEnteColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                Me.SetField(Me(Me.dt760_422.SocEnteColumn), value, Me.dt760_422.SocEnteColumn.ColumnName)
            End Set
        End Property

        Public Property StatoMessaggiRedd() As System.Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt760_422.StatoMessaggiReddColumn), Me.dt760_422.StatoMessaggiReddColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                Me.SetField(Me(Me.dt760_422.StatoMessaggiReddColumn), value, Me.dt760_422.StatoMessaggiReddColumn.ColumnName)
            End Set
        End Property

        Public Property StatoMessaggiIrap() As System.Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt760_422.StatoMessaggiIrapColumn), Me.dt760_422.StatoMessaggiIrapColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                Me.SetField(Me(Me.dt760_422.StatoMessaggiIrapColumn), value, Me.dt760_422.StatoMessaggiIrapColumn.ColumnName)
            End Set
        End Property

        Public Property StatoTelDich() As System.Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt760_422.StatoTelDichColumn), Me.dt760_422.StatoTelDichColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                Me.SetField(Me(Me.dt760_422.StatoTelDichColumn), value, Me.dt760_422.StatoTelDichColumn.ColumnName)
            End Set
        End Property

        Public Property StatoTelDichIrap() As System.Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt760_422.StatoTelDichIrapColumn), Me.dt760_422.StatoTelDichIrapColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                Me.SetField(Me(Me.dt760_422.StatoTelDichIrapColumn), value, Me.dt760_422.StatoTelDichIrapColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As System.Int32
            Get
                ' The Sys_Identity column is not read-only, so the setter can overwrite the number
                ' generated on creation. Uniqueness is not checked for it.
                Return Me.GetFieldInt(Me(Me.dt760_422.Sys_IdentityColumn), Me.dt760_422.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int32)
                Me.SetField(Me(Me.dt760_422.Sys_IdentityColumn), value, Me.dt760_422.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_ProcessId() As System.Int32
            Get
                ' Sys_ProcessId is the third key value. Changing it on an added row is checked
                ' against the key while constraints are enforced.
                Return Me.GetFieldInt(Me(Me.dt760_422.Sys_ProcessIdColumn), Me.dt760_422.Sys_ProcessIdColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int32)
                Me.SetField(Me(Me.dt760_422.Sys_ProcessIdColumn), value, Me.dt760_422.Sys_ProcessIdColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_UserNumber() As System.Int32
            Get
                ' Sys_UserNumber completes the four-part key used by FindByKey and Uqc760_422.
                Return Me.GetFieldInt(Me(Me.dt760_422.Sys_UserNumberColumn), Me.dt760_422.Sys_UserNumberColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int32)
                Me.SetField(Me(Me.dt760_422.Sys_UserNumberColumn), value, Me.dt760_422.Sys_UserNumberColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
