' Holds one in-memory table named "760_209" with 65 columns: short text fields, two parallel
' blocks of 27 Int64 amounts prefixed I2 and I3, and three Sys_ integer columns. The outer dataset
' class builds that table in one of three ways: from scratch, from a serialized schema, or by
' cloning. After building, it refreshes its cached table reference through InitVars. The nested
' table class defines the columns and a five-column primary key, creates typed rows and offers
' typed lookup and enumeration. Each typed row reads and writes its cells through helpers
' inherited from DataRowBase, fetching the column through the owning table's accessors on every
' call.
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
''' <summary>
''' Serializable works together with the protected constructor that takes SerializationInfo.
''' Together they let a formatter rebuild the dataset from a stored schema and stored rows instead
''' of calling the public constructor.
''' </summary>
<System.Serializable()> _
<System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_209
  Inherits DataSetBase

  ''' <summary>
  ''' Cached reference to the single typed table. InitClass sets it to a freshly built table, and
  ''' InitVars re-reads it by name. It is Nothing when deserialization yields no table called
  ''' "760_209", and until InitVars runs after a Clone it can point at a table outside Tables.
  ''' </summary>
  Private dt760_209 As _760_209DataTable

#Region "Costruttori e Inizializzazioni"
  'costruttore
  Public Sub New()
    MyBase.New()

    ' InitClass creates the typed table with all bridator columns and the five-column primary key, so
    ' a new instance can take rows without any schema load.
    InitClass()
  End Sub

  'scompattamento del dataset
  Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
    ' Deserialization works in two stages. First the schema stored under "XmlSchema" is rebuilt,
    ' then GetSerializationData at the end reads the rows into it. Rows can only land in tables
    ' that already exist, so the schema stage must stay ahead of that call.
    MyBase.New()

    'schema del dataset
    Dim strSchema As String = info.GetValue("XmlSchema", GetType(System.String))

    ' SerializationInfo.GetValue throws when "XmlSchema" is absent altogether, so this test only
    ' separates a stored Nothing from a stored string. Assigning the Object result to a String
    ' compiles because only Option Explicit is on here, not Option Strict, so the conversion
    ' happens at run time.
    If Not strSchema Is Nothing Then
      'passo lo schema come una tabella temporanea
      Dim ds As New DataSet
      ' The schema is read into a scratch DataSet first, so bridator table, name and constraint
      ' setting can be inspected before anything is added to this instance.
      ds.ReadXmlSchema(New System.Xml.XmlTextReader(New IO.StringReader(strSchema)))

      'se la tabella è stata inserita nel dataset
      If Not ds.Tables("760_209") Is Nothing Then
        ' The typed table is added with no columns, because the table constructor that takes a
        ' DataTable copies only bridator name. The Merge below finds this table by that name and adds
        ' the schema's columns and constraints to it. Adding it before the Merge is what makes
        ' "760_209" a _760_209DataTable and not a plain DataTable. If the stored schema has no
        ' "760_209", no table of that name exists afterwards and _760_209 returns Nothing.
        Me.Tables.Add(New _760_209DataTable(ds.Tables("760_209")))
      End If

      'setto le proprieta del dataset
      DataSetName = ds.DataSetName
      ' A stored False is carried over here, and then the primary key brought in by the schema is
      ' not checked on this instance. A stored True keeps every Add and every key change checked.
      EnforceConstraints = ds.EnforceConstraints

      'merge schema
      Merge(ds, False, System.Data.MissingSchemaAction.Add)

      'Initvar
      InitVars()
    Else
      ' With no schema, the instance is set up exactly like a new one: name "ds760_209",
      ' constraints enforced and a freshly built table. The stored rows are then read into that
      ' table.
      InitClass()
    End If

    'scompatto i dati
    MyBase.GetSerializationData(info, context)
  End Sub
  'inizializza  i riferimenti alle tabelle
  Friend Sub InitVars()
    ' The lookup returns a DataTable, and the assignment narrows it to _760_209DataTable at run
    ' time. This works because the constructors and Clone put a typed table under this name. A
    ' plain DataTable of the same name would raise InvalidCastException, and a missing one leaves
    ' the field Nothing.
    dt760_209 = Me.Tables("760_209")
    ' The table rebinds bridator own column fields by name. This is needed after a Merge or Clone,
    ' which leave the fields pointing at columns that are not in the table.
    If Not dt760_209 Is Nothing Then dt760_209.InitVars()
  End Sub

  'inizializza il dataset e le tabelle
  Private Sub InitClass()
    ' DataSetName becomes the root element name when the dataset is written as XML, so renaming it
    ' changes the shape of any XML produced from it.
    DataSetName = "ds760_209"
    ' With constraints enforced, the five-column key built by the table's InitClass is checked
    ' whenever a row is added or one of its key values changes.
    EnforceConstraints = True

    ' The field is set directly, so this path needs no InitVars. The table's own constructor has
    ' already created all 65 columns and the key.
    dt760_209 = New _760_209DataTable()
    ' Adding the table attaches it to this dataset, so it takes the dataset's CaseSensitive
    ' setting, which is off by default. Key comparisons then ignore letter case.
    Me.Tables.Add(dt760_209)

  End Sub
#End Region

#Region "Override Shared"

  ''' <summary>
  ''' Component-model serializers, such as design-time code generation, call ShouldSerializeTables
  ''' to decide whether to write the Tables collection. Returning False skips it, since each
  ''' constructor here recreates the table itself.
  ''' </summary>
  Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function

  ''' <summary>
  ''' Relations are skipped for the same reason. This class defines none, so there is nothing to
  ''' write.
  ''' </summary>
  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function

  ''' <summary>
  ''' Returns the first table whose run-time type is exactly objtype, with no inheritance taken into
  ''' account. GetType(_760_209DataTable) finds the table. GetType(DataTableBase) or
  ''' GetType(DataTable) finds nothing here, because neither is the exact type of that table.
  ''' </summary>
  Public Overloads Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
    Dim tb As DataTable

    ' Tables are visited in collection order, so if two tables shared a type the earlier one would
    ' win and the later one would never be returned.
    For Each tb In Me.Tables
      ' Object.Equals on two Type objects is true only when they denote the same type, so this
      ' compares identity, not assignability.
      If Object.Equals(tb.GetType, objtype) Then
        Return CType(tb, DataTableBase)
      End If
    Next

    ' Nothing also comes back when the typed table is absent, as after a deserialization whose
    ' schema lacked "760_209", so callers must check the result before using it.
    Return Nothing
  End Function
#End Region

#Region "Proprieta"

  ''' <summary>
  ''' Returns the cached field rather than searching Tables. It therefore depends on InitClass or
  ''' InitVars having run since the table collection last changed.
  ''' </summary>
  Public ReadOnly Property _760_209() As _760_209DataTable
    Get
      Return dt760_209
    End Get
  End Property
#End Region

#Region "Clone Override"
  'effettua un clone dello schema
  Public Overrides Function Clone() As System.Data.DataSet
    ' MyBase.Clone copies the schema without rows and creates the new instance through bridator
    ' constructor. The table that constructor stored in dt760_209 need not be the table left in
    ' the clone's collection.
    Dim ds760_209Cloned As ds760_209 = CType(MyBase.Clone, ds760_209)

    ' InitVars re-reads "760_209" from the clone's own collection and then rebinds that table's
    ' column fields too. Afterwards the dataset field and the row accessors both refer to the
    ' clone's live objects.
    ds760_209Cloned.InitVars()

    ' Only the schema is cloned, so the returned dataset has the table, its columns and key, but
    ' no rows.
    Return ds760_209Cloned
  End Function
#End Region

  ''' <summary>
  ''' The nested table type owns the column definitions and the primary key. It creates each row as
  ''' _760_209Row through NewRowFromBuilder and adds typed add, remove, find and enumeration members
  ''' on top of DataTableBase.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThrough()> _
  Public Class _760_209DataTable
    Inherits DataTableBase
    Implements System.Collections.IEnumerable


    ''' <summary>
    ''' InitClass sets these fields when the table builds bridator own columns, and InitVars sets them
    ''' by name lookup after a schema load or clone. A name missing from the table leaves bridator
    ''' field Nothing, and the matching row property then fails.
    ''' </summary>
    Private dcFLAG As System.Data.DataColumn
    ''' <summary>
    ''' First of the three text key columns, at most 4 characters. The primary key is this column,
    ''' ChiaveCustom, ChiaveMov, Sys_ProcessId and Sys_UserNumber, in that order.
    ''' </summary>
    Private dcChiavePadre As System.Data.DataColumn
    ''' <summary>
    ''' Second key column, text of at most 3 characters.
    ''' </summary>
    Private dcChiaveCustom As System.Data.DataColumn
    ''' <summary>
    ''' Third key column, text of at most 4 characters.
    ''' </summary>
    Private dcChiaveMov As System.Data.DataColumn
    ''' <summary>
    ''' Held as text of at most 8 characters, not as a date type, so the table does no parsing or
    ''' range check on it.
    ''' </summary>
    Private dcI1Data As System.Data.DataColumn
    ''' <summary>
    ''' Text of at most 8 characters, outside the key.
    ''' </summary>
    Private dcI1NumAlbo As System.Data.DataColumn
    ''' <summary>
    ''' Text of at most 33 characters. It opens the I2 block, whose remaining 27 columns, through
    ''' dcI2RispSuccEs, are all Int64.
    ''' </summary>
    Private dcI2Denom As System.Data.DataColumn
    Private dcI2PatNettoFin As System.Data.DataColumn
    Private dcI2ImpSosRedNoEse As System.Data.DataColumn
    Private dcI2Erogazioni As System.Data.DataColumn
    Private dcI2ContrVers As System.Data.DataColumn
    Private dcI2PatrNettoIniz As System.Data.DataColumn
    Private dcI2ReddEs As System.Data.DataColumn
    Private dcI2ReddEse_L232 As System.Data.DataColumn
    Private dcI2TitDebPub As System.Data.DataColumn
    Private dcI2CredOICR As System.Data.DataColumn
    Private dcI2RisPos As System.Data.DataColumn
    Private dcI2RisNeg As System.Data.DataColumn
    Private dcI2ImpSost_c11 As System.Data.DataColumn
    Private dcI2ImpSost_c12 As System.Data.DataColumn
    Private dcI2ImpGaranzia As System.Data.DataColumn
    Private dcI2RispPrec As System.Data.DataColumn
    Private dcI2ImpImm_A As System.Data.DataColumn
    Private dcI2ImpImm_B As System.Data.DataColumn
    Private dcI2AltreLinee_A As System.Data.DataColumn
    Private dcI2CredImp As System.Data.DataColumn
    Private dcI2CrTrasf As System.Data.DataColumn
    Private dcI2SaldoVers As System.Data.DataColumn
    Private dcI2CrTrasfLinee As System.Data.DataColumn
    Private dcI2CrResidue As System.Data.DataColumn
    Private dcI2ResiduoPrec As System.Data.DataColumn
    Private dcI2RispImp As System.Data.DataColumn
    Private dcI2AltreLinee_B As System.Data.DataColumn
    Private dcI2RispSuccEs As System.Data.DataColumn
    ''' <summary>
    ''' Text of at most 33 characters. It opens the I3 block, which repeats the I2 names and types
    ''' in the same order.
    ''' </summary>
    Private dcI3Denom As System.Data.DataColumn
    Private dcI3PatNettoFin As System.Data.DataColumn
    Private dcI3ImpSosRedNoEse As System.Data.DataColumn
    Private dcI3Erogazioni As System.Data.DataColumn
    Private dcI3ContrVers As System.Data.DataColumn
    Private dcI3PatrNettoIniz As System.Data.DataColumn
    Private dcI3ReddEs As System.Data.DataColumn
    Private dcI3ReddEse_L232 As System.Data.DataColumn
    Private dcI3TitDebPub As System.Data.DataColumn
    Private dcI3CredOICR As System.Data.DataColumn
    Private dcI3RisPos As System.Data.DataColumn
    Private dcI3RisNeg As System.Data.DataColumn
    Private dcI3ImpSost_c11 As System.Data.DataColumn
    Private dcI3ImpSost_c12 As System.Data.DataColumn
    Private dcI3ImpGaranzia As System.Data.DataColumn
    Private dcI3RispPrec As System.Data.DataColumn
    Private dcI3ImpImm_A As System.Data.DataColumn
    Private dcI3ImpImm_B As System.Data.DataColumn
    Private dcI3AltreLinee_A As System.Data.DataColumn
    Private dcI3CredImp As System.Data.DataColumn
    Private dcI3CrTrasf As System.Data.DataColumn
    Private dcI3SaldoVers As System.Data.DataColumn
    Private dcI3CrTrasfLinee As System.Data.DataColumn
    Private dcI3CrResidue As System.Data.DataColumn
    Private dcI3ResiduoPrec As System.Data.DataColumn
    Private dcI3RispImp As System.Data.DataColumn
    Private dcI3AltreLinee_B As System.Data.DataColumn
    Private dcI3RispSuccEs As System.Data.DataColumn
    ''' <summary>
    ''' Auto-numbered Integer column that is not part of the key.
    ''' </summary>
    Private dcSys_Identity As System.Data.DataColumn
    ''' <summary>
    ''' Integer key member. Being in the primary key makes it non-null, so it needs a value before a
    ''' row is added.
    ''' </summary>
    Private dcSys_ProcessId As System.Data.DataColumn
    ''' <summary>
    ''' Last key member, under the same non-null rule as Sys_ProcessId.
    ''' </summary>
    Private dcSys_UserNumber As System.Data.DataColumn

#Region "Costruttore"
    'costruttori
    Friend Sub New()
      ' The name passed here is the one the dataset's InitVars and its deserializing constructor
      ' look up. A different name would leave the dataset's table field Nothing.
      MyBase.New("760_209")

      'inizializza tabella
      InitClass()

      ' These five assignments are the same in both constructors and come after InitClass on this
      ' path. A change to one set must be copied to the other, or a deserialized table would
      ' differ from a newly built one in these values.
      Me.NomeDatabase = "TELROTRO-2023"
      Me.YearForDbUnico = "2023"
      Me.Schema = ""
      Me.OrdineAggiornamento = 0
      Me.ProgramNs = "lannodor"
    End Sub
    ''' <summary>
    ''' Unlike the parameterless constructor, this builds no columns and no key. The table has no
    ''' schema until a Merge or similar step supplies one, and InitVars must run afterwards before
    ''' any column field or row property is used.
    ''' </summary>
    Friend Sub New(ByVal table As DataTable)
      MyBase.New(table.TableName)

      Me.NomeDatabase = "TELROTRO-2023"
      Me.YearForDbUnico = "2023"
      Me.Schema = ""
      Me.OrdineAggiornamento = 0
      Me.ProgramNs = "lannodor"
    End Sub

    'Inizializzazione alle proprieta delle colonne della tabella
    Friend Sub InitVars()
      ' The lookup is by the same names InitClass uses. A column renamed there must be renamed
      ' here too, or bridator field stays Nothing after Clone or deserialization.
      dcFLAG = Me.Columns("FLAG")
      ' Columns(name) yields Nothing for an unknown name instead of throwing. A missing column
      ' therefore shows up only later, when a row property or a ...Column accessor is used.
      dcChiavePadre = Me.Columns("ChiavePadre")
      dcChiaveCustom = Me.Columns("ChiaveCustom")
      dcChiaveMov = Me.Columns("ChiaveMov")
      dcI1Data = Me.Columns("I1Data")
      dcI1NumAlbo = Me.Columns("I1NumAlbo")
      dcI2Denom = Me.Columns("I2Denom")
      dcI2PatNettoFin = Me.Columns("I2PatNettoFin")
      dcI2ImpSosRedNoEse = Me.Columns("I2ImpSosRedNoEse")
      dcI2Erogazioni = Me.Columns("I2Erogazioni")
      dcI2ContrVers = Me.Columns("I2ContrVers")
      dcI2PatrNettoIniz = Me.Columns("I2PatrNettoIniz")
      dcI2ReddEs = Me.Columns("I2ReddEs")
      dcI2ReddEse_L232 = Me.Columns("I2ReddEse_L232")
      dcI2TitDebPub = Me.Columns("I2TitDebPub")
      dcI2CredOICR = Me.Columns("I2CredOICR")
      dcI2RisPos = Me.Columns("I2RisPos")
      dcI2RisNeg = Me.Columns("I2RisNeg")
      dcI2ImpSost_c11 = Me.Columns("I2ImpSost_c11")
      dcI2ImpSost_c12 = Me.Columns("I2ImpSost_c12")
      dcI2ImpGaranzia = Me.Columns("I2ImpGaranzia")
      dcI2RispPrec = Me.Columns("I2RispPrec")
      dcI2ImpImm_A = Me.Columns("I2ImpImm_A")
      dcI2ImpImm_B = Me.Columns("I2ImpImm_B")
      dcI2AltreLinee_A = Me.Columns("I2AltreLinee_A")
      dcI2CredImp = Me.Columns("I2CredImp")
      dcI2CrTrasf = Me.Columns("I2CrTrasf")
      dcI2SaldoVers = Me.Columns("I2SaldoVers")
      dcI2CrTrasfLinee = Me.Columns("I2CrTrasfLinee")
      dcI2CrResidue = Me.Columns("I2CrResidue")
      dcI2ResiduoPrec = Me.Columns("I2ResiduoPrec")
      dcI2RispImp = Me.Columns("I2RispImp")
      dcI2AltreLinee_B = Me.Columns("I2AltreLinee_B")
      dcI2RispSuccEs = Me.Columns("I2RispSuccEs")
      dcI3Denom = Me.Columns("I3Denom")
      dcI3PatNettoFin = Me.Columns("I3PatNettoFin")
      dcI3ImpSosRedNoEse = Me.Columns("I3ImpSosRedNoEse")
      dcI3Erogazioni = Me.Columns("I3Erogazioni")
      dcI3ContrVers = Me.Columns("I3ContrVers")
      dcI3PatrNettoIniz = Me.Columns("I3PatrNettoIniz")
      dcI3ReddEs = Me.Columns("I3ReddEs")
      dcI3ReddEse_L232 = Me.Columns("I3ReddEse_L232")
      dcI3TitDebPub = Me.Columns("I3TitDebPub")
      dcI3CredOICR = Me.Columns("I3CredOICR")
      dcI3RisPos = Me.Columns("I3RisPos")
      dcI3RisNeg = Me.Columns("I3RisNeg")
      dcI3ImpSost_c11 = Me.Columns("I3ImpSost_c11")
      dcI3ImpSost_c12 = Me.Columns("I3ImpSost_c12")
      dcI3ImpGaranzia = Me.Columns("I3ImpGaranzia")
      dcI3RispPrec = Me.Columns("I3RispPrec")
      dcI3ImpImm_A = Me.Columns("I3ImpImm_A")
      dcI3ImpImm_B = Me.Columns("I3ImpImm_B")
      dcI3AltreLinee_A = Me.Columns("I3AltreLinee_A")
      dcI3CredImp = Me.Columns("I3CredImp")
      dcI3CrTrasf = Me.Columns("I3CrTrasf")
      dcI3SaldoVers = Me.Columns("I3SaldoVers")
      dcI3CrTrasfLinee = Me.Columns("I3CrTrasfLinee")
      dcI3CrResidue = Me.Columns("I3CrResidue")
      dcI3ResiduoPrec = Me.Columns("I3ResiduoPrec")
      dcI3RispImp = Me.Columns("I3RispImp")
      dcI3AltreLinee_B = Me.Columns("I3AltreLinee_B")
      dcI3RispSuccEs = Me.Columns("I3RispSuccEs")
      ' Only the field is rebound here. The AutoIncrement settings of Sys_Identity are whatever
      ' the schema or the clone brought with them.
      dcSys_Identity = Me.Columns("Sys_Identity")
      dcSys_ProcessId = Me.Columns("Sys_ProcessId")
      dcSys_UserNumber = Me.Columns("Sys_UserNumber")
    End Sub

    'creazione delle colonne e primary key della tabella
    Private Sub InitClass()
      ' Each column is built the same way: name, type, no expression, and MappingType.Element, so
      ' each value is written as a child element when the table is written to XML. The Add order
      ' fixes the ordinals: FLAG is 0, ChiavePadre 1, ChiaveCustom 2, ChiaveMov 3, I1Data 4, and
      ' so on up to Sys_UserNumber at 64.
      dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
      ' A string column refuses values longer than its MaxLength, so FLAG holds at most one
      ' character, and "AB" is rejected.
      dcFLAG.MaxLength = 1
      Me.Columns.Add(dcFLAG)
      dcChiavePadre = New System.Data.DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcChiavePadre.MaxLength = 4
      ' Only the three Chiave columns get the "PK" marker. Sys_ProcessId and Sys_UserNumber belong
      ' to the unique key below but carry no such property, so anything reading this marker sees
      ' three columns, not five.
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
      dcI1Data = New System.Data.DataColumn("I1Data", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcI1Data.MaxLength = 8
      Me.Columns.Add(dcI1Data)
      dcI1NumAlbo = New System.Data.DataColumn("I1NumAlbo", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcI1NumAlbo.MaxLength = 8
      Me.Columns.Add(dcI1NumAlbo)
      dcI2Denom = New System.Data.DataColumn("I2Denom", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcI2Denom.MaxLength = 33
      Me.Columns.Add(dcI2Denom)
      ' Amount columns have no MaxLength and allow DBNull. A new row therefore holds DBNull in
      ' each of them until it is set, not 0, and GetFieldlong decides what the row getter returns
      ' in that case.
      dcI2PatNettoFin = New System.Data.DataColumn("I2PatNettoFin", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcI2PatNettoFin)
      dcI2ImpSosRedNoEse = New System.Data.DataColumn("I2ImpSosRedNoEse", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcI2ImpSosRedNoEse)
      dcI2Erogazioni = New System.Data.DataColumn("I2Erogazioni", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcI2Erogazioni)
      dcI2ContrVers = New System.Data.DataColumn("I2ContrVers", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcI2ContrVers)
      dcI2PatrNettoIniz = New System.Data.DataColumn("I2PatrNettoIniz", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcI2PatrNettoIniz)
      dcI2ReddEs = New System.Data.DataColumn("I2ReddEs", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcI2ReddEs)
      dcI2ReddEse_L232 = New System.Data.DataColumn("I2ReddEse_L232", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcI2ReddEse_L232)
      dcI2TitDebPub = New System.Data.DataColumn("I2TitDebPub", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcI2TitDebPub)
      dcI2CredOICR = New System.Data.DataColumn("I2CredOICR", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcI2CredOICR)
      dcI2RisPos = New System.Data.DataColumn("I2RisPos", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcI2RisPos)
      dcI2RisNeg = New System.Data.DataColumn("I2RisNeg", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcI2RisNeg)
      dcI2ImpSost_c11 = New System.Data.DataColumn("I2ImpSost_c11", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcI2ImpSost_c11)
      dcI2ImpSost_c12 = New System.Data.DataColumn("I2ImpSost_c12", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcI2ImpSost_c12)
      dcI2ImpGaranzia = New System.Data.DataColumn("I2ImpGaranzia", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcI2ImpGaranzia)
      dcI2RispPrec = New System.Data.DataColumn("I2RispPrec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcI2RispPrec)
      dcI2ImpImm_A = New System.Data.DataColumn("I2ImpImm_A", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcI2ImpImm_A)
      dcI2ImpImm_B = New System.Data.DataColumn("I2ImpImm_B", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcI2ImpImm_B)
      dcI2AltreLinee_A = New System.Data.DataColumn("I2AltreLinee_A", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcI2AltreLinee_A)
      dcI2CredImp = New System.Data.DataColumn("I2CredImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcI2CredImp)
      dcI2CrTrasf = New System.Data.DataColumn("I2CrTrasf", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcI2CrTrasf)
      dcI2SaldoVers = New System.Data.DataColumn("I2SaldoVers", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcI2SaldoVers)
      dcI2CrTrasfLinee = New System.Data.DataColumn("I2CrTrasfLinee", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcI2CrTrasfLinee)
      dcI2CrResidue = New System.Data.DataColumn("I2CrResidue", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcI2CrResidue)
      dcI2ResiduoPrec = New System.Data.DataColumn("I2ResiduoPrec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcI2ResiduoPrec)
      dcI2RispImp = New System.Data.DataColumn("I2RispImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcI2RispImp)
      dcI2AltreLinee_B = New System.Data.DataColumn("I2AltreLinee_B", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcI2AltreLinee_B)
      dcI2RispSuccEs = New System.Data.DataColumn("I2RispSuccEs", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcI2RispSuccEs)
      ' From here the I3 block repeats the 28 I2 columns with the same types and MaxLength, taking
      ' ordinals 34 to 61, after the I2 block's 6 to 33.
      dcI3Denom = New System.Data.DataColumn("I3Denom", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcI3Denom.MaxLength = 33
      Me.Columns.Add(dcI3Denom)
      dcI3PatNettoFin = New System.Data.DataColumn("I3PatNettoFin", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcI3PatNettoFin)
      dcI3ImpSosRedNoEse = New System.Data.DataColumn("I3ImpSosRedNoEse", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcI3ImpSosRedNoEse)
      dcI3Erogazioni = New System.Data.DataColumn("I3Erogazioni", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcI3Erogazioni)
      dcI3ContrVers = New System.Data.DataColumn("I3ContrVers", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcI3ContrVers)
      dcI3PatrNettoIniz = New System.Data.DataColumn("I3PatrNettoIniz", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcI3PatrNettoIniz)
      dcI3ReddEs = New System.Data.DataColumn("I3ReddEs", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcI3ReddEs)
      dcI3ReddEse_L232 = New System.Data.DataColumn("I3ReddEse_L232", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcI3ReddEse_L232)
      dcI3TitDebPub = New System.Data.DataColumn("I3TitDebPub", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcI3TitDebPub)
      dcI3CredOICR = New System.Data.DataColumn("I3CredOICR", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcI3CredOICR)
      dcI3RisPos = New System.Data.DataColumn("I3RisPos", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcI3RisPos)
      dcI3RisNeg = New System.Data.DataColumn("I3RisNeg", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcI3RisNeg)
      dcI3ImpSost_c11 = New System.Data.DataColumn("I3ImpSost_c11", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcI3ImpSost_c11)
      dcI3ImpSost_c12 = New System.Data.DataColumn("I3ImpSost_c12", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcI3ImpSost_c12)
      dcI3ImpGaranzia = New System.Data.DataColumn("I3ImpGaranzia", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcI3ImpGaranzia)
      dcI3RispPrec = New System.Data.DataColumn("I3RispPrec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcI3RispPrec)
      dcI3ImpImm_A = New System.Data.DataColumn("I3ImpImm_A", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcI3ImpImm_A)
      dcI3ImpImm_B = New System.Data.DataColumn("I3ImpImm_B", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcI3ImpImm_B)
      dcI3AltreLinee_A = New System.Data.DataColumn("I3AltreLinee_A", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcI3AltreLinee_A)
      dcI3CredImp = New System.Data.DataColumn("I3CredImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcI3CredImp)
      dcI3CrTrasf = New System.Data.DataColumn("I3CrTrasf", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcI3CrTrasf)
      dcI3SaldoVers = New System.Data.DataColumn("I3SaldoVers", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcI3SaldoVers)
      dcI3CrTrasfLinee = New System.Data.DataColumn("I3CrTrasfLinee", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcI3CrTrasfLinee)
      dcI3CrResidue = New System.Data.DataColumn("I3CrResidue", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcI3CrResidue)
      dcI3ResiduoPrec = New System.Data.DataColumn("I3ResiduoPrec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcI3ResiduoPrec)
      dcI3RispImp = New System.Data.DataColumn("I3RispImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcI3RispImp)
      dcI3AltreLinee_B = New System.Data.DataColumn("I3AltreLinee_B", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcI3AltreLinee_B)
      dcI3RispSuccEs = New System.Data.DataColumn("I3RispSuccEs", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcI3RispSuccEs)
      ' Sys_Identity is generated per row, starting at 1 and rising by 1 (1, 2, 3 ...) within
      ' this table instance. The value is taken when NewRow is called, so rows that are created
      ' and never added leave gaps. The column is not part of the primary key, so FindByKey
      ' cannot look a row up by it and nothing enforces bridator uniqueness.
      dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      ' New rows get their number from NewRow, so this rule only bites when Sys_Identity is
      ' explicitly cleared. A row holding DBNull there is refused.
      dcSys_Identity.AllowDBNull = False
      dcSys_Identity.AutoIncrement = True
      dcSys_Identity.AutoIncrementSeed = 1
      dcSys_Identity.AutoIncrementStep = 1
      Me.Columns.Add(dcSys_Identity)
      ' Sys_ProcessId and Sys_UserNumber are plain Int32 columns with no default. New_760_209Row
      ' leaves them DBNull, and because the key below makes them non-null, adding such a row fails
      ' while constraints are enforced.
      dcSys_ProcessId = New System.Data.DataColumn("Sys_ProcessId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcSys_ProcessId)
      dcSys_UserNumber = New System.Data.DataColumn("Sys_UserNumber", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcSys_UserNumber)

      'costruzione del vincolo Primario
      Constraints.Add(New System.Data.UniqueConstraint("Uqc760_209", New System.Data.DataColumn() {dcChiavePadre, dcChiaveCustom, dcChiaveMov, dcSys_ProcessId, dcSys_UserNumber}, True))
    End Sub
#End Region

#Region "Proprieta"
    ''' <summary>
    ''' Each ...Column accessor returns the field as last bound. Row properties call these accessors
    ''' on every read and write instead of caching columns, so rebinding the fields in InitVars is
    ''' enough to redirect every existing row of this table.
    ''' </summary>
    Public ReadOnly Property FLAGColumn() As System.Data.DataColumn
      Get
        Return dcFLAG
      End Get
    End Property
    Public ReadOnly Property ChiavePadreColumn() As System.Data.DataColumn
      Get
        Return dcChiavePadre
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
    Public ReadOnly Property I1DataColumn() As System.Data.DataColumn
      Get
        Return dcI1Data
      End Get
    End Property
    Public ReadOnly Property I1NumAlboColumn() As System.Data.DataColumn
      Get
        Return dcI1NumAlbo
      End Get
    End Property
    Public ReadOnly Property I2DenomColumn() As System.Data.DataColumn
      Get
        Return dcI2Denom
      End Get
    End Property
    Public ReadOnly Property I2PatNettoFinColumn() As System.Data.DataColumn
      Get
        Return dcI2PatNettoFin
      End Get
    End Property
    Public ReadOnly Property I2ImpSosRedNoEseColumn() As System.Data.DataColumn
      Get
        Return dcI2ImpSosRedNoEse
      End Get
    End Property
    Public ReadOnly Property I2ErogazioniColumn() As System.Data.DataColumn
      Get
        Return dcI2Erogazioni
      End Get
    End Property
    Public ReadOnly Property I2ContrVersColumn() As System.Data.DataColumn
      Get
        Return dcI2ContrVers
      End Get
    End Property
    Public ReadOnly Property I2PatrNettoInizColumn() As System.Data.DataColumn
      Get
        Return dcI2PatrNettoIniz
      End Get
    End Property
    Public ReadOnly Property I2ReddEsColumn() As System.Data.DataColumn
      Get
        Return dcI2ReddEs
      End Get
    End Property
    Public ReadOnly Property I2ReddEse_L232Column() As System.Data.DataColumn
      Get
        Return dcI2ReddEse_L232
      End Get
    End Property
    Public ReadOnly Property I2TitDebPubColumn() As System.Data.DataColumn
      Get
        Return dcI2TitDebPub
      End Get
    End Property
    Public ReadOnly Property I2CredOICRColumn() As System.Data.DataColumn
      Get
        Return dcI2CredOICR
      End Get
    End Property
    Public ReadOnly Property I2RisPosColumn() As System.Data.DataColumn
      Get
        Return dcI2RisPos
      End Get
    End Property
    Public ReadOnly Property I2RisNegColumn() As System.Data.DataColumn
      Get
        Return dcI2RisNeg
      End Get
    End Property
    Public ReadOnly Property I2ImpSost_c11Column() As System.Data.DataColumn
      Get
        Return dcI2ImpSost_c11
      End Get
    End Property
    Public ReadOnly Property I2ImpSost_c12Column() As System.Data.DataColumn
      Get
        Return dcI2ImpSost_c12
      End Get
    End Property
    Public ReadOnly Property I2ImpGaranziaColumn() As System.Data.DataColumn
      Get
        Return dcI2ImpGaranzia
      End Get
    End Property
    Public ReadOnly Property I2RispPrecColumn() As System.Data.DataColumn
      Get
        Return dcI2RispPrec
      End Get
    End Property
    Public ReadOnly Property I2ImpImm_AColumn() As System.Data.DataColumn
      Get
        Return dcI2ImpImm_A
      End Get
    End Property
    Public ReadOnly Property I2ImpImm_BColumn() As System.Data.DataColumn
      Get
        Return dcI2ImpImm_B
      End Get
    End Property
    Public ReadOnly Property I2AltreLinee_AColumn() As System.Data.DataColumn
      Get
        Return dcI2AltreLinee_A
      End Get
    End Property
    Public ReadOnly Property I2CredImpColumn() As System.Data.DataColumn
      Get
        Return dcI2CredImp
      End Get
    End Property
    Public ReadOnly Property I2CrTrasfColumn() As System.Data.DataColumn
      Get
        Return dcI2CrTrasf
      End Get
    End Property
    Public ReadOnly Property I2SaldoVersColumn() As System.Data.DataColumn
      Get
        Return dcI2SaldoVers
      End Get
    End Property
    Public ReadOnly Property I2CrTrasfLineeColumn() As System.Data.DataColumn
      Get
        Return dcI2CrTrasfLinee
      End Get
    End Property
    Public ReadOnly Property I2CrResidueColumn() As System.Data.DataColumn
      Get
        Return dcI2CrResidue
      End Get
    End Property
    Public ReadOnly Property I2ResiduoPrecColumn() As System.Data.DataColumn
      Get
        Return dcI2ResiduoPrec
      End Get
    End Property
    Public ReadOnly Property I2RispImpColumn() As System.Data.DataColumn
      Get
        Return dcI2RispImp
      End Get
    End Property
    Public ReadOnly Property I2AltreLinee_BColumn() As System.Data.DataColumn
      Get
        Return dcI2AltreLinee_B
      End Get
    End Property
    Public ReadOnly Property I2RispSuccEsColumn() As System.Data.DataColumn
      Get
        Return dcI2RispSuccEs
      End Get
    End Property
    Public ReadOnly Property I3DenomColumn() As System.Data.DataColumn
      Get
        Return dcI3Denom
      End Get
    End Property
    Public ReadOnly Property I3PatNettoFinColumn() As System.Data.DataColumn
      Get
        Return dcI3PatNettoFin
      End Get
    End Property
    Public ReadOnly Property I3ImpSosRedNoEseColumn() As System.Data.DataColumn
      Get
        Return dcI3ImpSosRedNoEse
      End Get
    End Property
    Public ReadOnly Property I3ErogazioniColumn() As System.Data.DataColumn
      Get
        Return dcI3Erogazioni
      End Get
    End Property
    Public ReadOnly Property I3ContrVersColumn() As System.Data.DataColumn
      Get
        Return dcI3ContrVers
      End Get
    End Property
    Public ReadOnly Property I3PatrNettoInizColumn() As System.Data.DataColumn
      Get
        Return dcI3PatrNettoIniz
      End Get
    End Property
    Public ReadOnly Property I3ReddEsColumn() As System.Data.DataColumn
      Get
        Return dcI3ReddEs
      End Get
    End Property
    Public ReadOnly Property I3ReddEse_L232Column() As System.Data.DataColumn
      Get
        Return dcI3ReddEse_L232
      End Get
    End Property
    Public ReadOnly Property I3TitDebPubColumn() As System.Data.DataColumn
      Get
        Return dcI3TitDebPub
      End Get
    End Property
    Public ReadOnly Property I3CredOICRColumn() As System.Data.DataColumn
      Get
        Return dcI3CredOICR
      End Get
    End Property
    Public ReadOnly Property I3RisPosColumn() As System.Data.DataColumn
      Get
        Return dcI3RisPos
      End Get
    End Property
    Public ReadOnly Property I3RisNegColumn() As System.Data.DataColumn
      Get
        Return dcI3RisNeg
      End Get
    End Property
    Public ReadOnly Property I3ImpSost_c11Column() As System.Data.DataColumn
      Get
        Return dcI3ImpSost_c11
      End Get
    End Property
    Public ReadOnly Property I3ImpSost_c12Column() As System.Data.DataColumn
      Get
        Return dcI3ImpSost_c12
      End Get
    End Property
    Public ReadOnly Property I3ImpGaranziaColumn() As System.Data.DataColumn
      Get
        Return dcI3ImpGaranzia
      End Get
    End Property
    Public ReadOnly Property I3RispPrecColumn() As System.Data.DataColumn
      Get
        Return dcI3RispPrec
      End Get
    End Property
    Public ReadOnly Property I3ImpImm_AColumn() As System.Data.DataColumn
      Get
        Return dcI3ImpImm_A
      End Get
    End Property
    Public ReadOnly Property I3ImpImm_BColumn() As System.Data.DataColumn
      Get
        Return dcI3ImpImm_B
      End Get
    End Property
    Public ReadOnly Property I3AltreLinee_AColumn() As System.Data.DataColumn
      Get
        Return dcI3AltreLinee_A
      End Get
    End Property
    Public ReadOnly Property I3CredImpColumn() As System.Data.DataColumn
      Get
        Return dcI3CredImp
      End Get
    End Property
    Public ReadOnly Property I3CrTrasfColumn() As System.Data.DataColumn
      Get
        Return dcI3CrTrasf
      End Get
    End Property
    Public ReadOnly Property I3SaldoVersColumn() As System.Data.DataColumn
      Get
        Return dcI3SaldoVers
      End Get
    End Property
    Public ReadOnly Property I3CrTrasfLineeColumn() As System.Data.DataColumn
      Get
        Return dcI3CrTrasfLinee
      End Get
    End Property
    Public ReadOnly Property I3CrResidueColumn() As System.Data.DataColumn
      Get
        Return dcI3CrResidue
      End Get
    End Property
    Public ReadOnly Property I3ResiduoPrecColumn() As System.Data.DataColumn
      Get
        Return dcI3ResiduoPrec
      End Get
    End Property
    Public ReadOnly Property I3RispImpColumn() As System.Data.DataColumn
      Get
        Return dcI3RispImp
      End Get
    End Property
    Public ReadOnly Property I3AltreLinee_BColumn() As System.Data.DataColumn
      Get
        Return dcI3AltreLinee_B
      End Get
    End Property
    Public ReadOnly Property I3RispSuccEsColumn() As System.Data.DataColumn
      Get
        Return dcI3RispSuccEs
      End Get
    End Property
    ''' <summary>
    ''' The seed and step of this column are set only in InitClass. A table built by the column-less
    ''' constructor gets them only from the schema merged into it.
    ''' </summary>
    Public ReadOnly Property Sys_IdentityColumn() As System.Data.DataColumn
      Get
        Return dcSys_Identity
      End Get
    End Property
    Public ReadOnly Property Sys_ProcessIdColumn() As System.Data.DataColumn
      Get
        Return dcSys_ProcessId
      End Get
    End Property
    Public ReadOnly Property Sys_UserNumberColumn() As System.Data.DataColumn
      Get
        Return dcSys_UserNumber
      End Get
    End Property

    ''' <summary>
    ''' Rows.Count includes rows marked Deleted until changes are accepted, so this is not a count
    ''' of live rows. After Delete on one of three rows, it still returns 3.
    ''' </summary>
    Public ReadOnly Property Count() As Integer
      Get
        Return Me.Rows.Count
      End Get
    End Property

    ''' <summary>
    ''' The cast holds because NewRowFromBuilder makes each row of this table a _760_209Row. An
    ''' index below 0, or at or above Count, throws IndexOutOfRangeException from the row
    ''' collection.
    ''' </summary>
    Default Public ReadOnly Property Item(ByVal index As Integer) As _760_209Row
      Get
        Return CType(Me.Rows(index), _760_209Row)
      End Get
    End Property
#End Region

#Region "Clone Override"
    'effettua un clone dello schema
    Public Overrides Function Clone() As System.Data.DataTable
      ' DataTable.Clone copies the schema only, never the rows. The copy is created through the
      ' parameterless constructor and then reset to the source schema, so bridator column fields may
      ' refer to columns that are no longer in bridator Columns collection.
      Dim tbCloned As _760_209DataTable = CType(MyBase.Clone(), _760_209DataTable)

      ' Without this rebinding, every row property of the clone would index by a column outside
      ' bridator table and throw. The same applies to any other path that replaces the columns.
      tbCloned.InitVars() 'ricostruisce la collection delle colonne

      ' The clone has the same name, columns and key as this table but no rows.
      Return tbCloned
    End Function
#End Region


#Region "Metodi Pubblici Personalizzati"
    ''' <summary>
    ''' NewRow returns a detached row. It already holds the next Sys_Identity number and DBNull in
    ''' the other columns, but it is not in Rows until it is passed to Add_760_209Row.
    ''' </summary>
    Public Function New_760_209Row() As _760_209Row
      Return CType(Me.NewRow(), _760_209Row)
    End Function

    Public Sub Remove_760_209Row(ByVal row As _760_209Row)
      ' Rows.Remove deletes the row and accepts that deletion at once, so the row disappears
      ' instead of staying in Deleted state, and GetChanges will not report it. A row that is not
      ' in this table makes the call throw.
      Me.Rows.Remove(row)
    End Sub

    ''' <summary>
    ''' This throws when the row breaks a rule of the table: a null or duplicate five-column key,
    ''' a string over bridator MaxLength, or a row that already belongs to a table.
    ''' </summary>
    Public Sub Add_760_209Row(ByVal row As _760_209Row)
      ' The check against the key and the column rules happens here, at the moment the row joins
      ' Rows, and only while the dataset enforces constraints.
      Me.Rows.Add(row)
    End Sub

    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
      ' For Each over the table yields each row in collection order as Object, Deleted rows
      ' included, so callers cast to _760_209Row. Reading a property of a Deleted row throws.
      ' DataTable itself is not enumerable, which is why this interface is implemented.
      Return Me.Rows.GetEnumerator
    End Function

    Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
      ' DataTable calls this for each row it creates, whether through NewRow, a Merge, a load or
      ' deserialization. That is what lets Item, FindByKey and the enumerator's callers cast to
      ' _760_209Row.
      Return New _760_209Row(builder)
    End Function

    Protected Overrides Function GetRowType() As System.Type
      ' DataTable uses the reported type when it builds row arrays, such as the result of Select,
      ' so those arrays are typed as _760_209Row.
      Return GetType(_760_209Row)
    End Function

    Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_ProcessId As Integer, ByVal Sys_UserNumber As Integer) As _760_209Row
      ' Arguments must follow the key order set in InitClass, and swapping ChiaveCustom and
      ' ChiaveMov searches for a different key. Find returns Nothing when no row matches and
      ' throws if the table has no primary key. Strings compare under the table's CaseSensitive
      ' setting, off by default, so FindByKey("ab", ...) also finds a row keyed "AB".
      Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_ProcessId, Sys_UserNumber}), _760_209Row)
    End Function

#End Region

  End Class

  ''' <summary>
  ''' Typed row. Each property reads or writes bridator column through the DataRowBase helpers and
  ''' passes along the column name. FLAG, the three keys, I1Data, I1NumAlbo and the two Denom
  ''' columns are String, the amounts are Int64 and the Sys_ columns are Integer.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThrough()> _
  Public Class _760_209Row
    Inherits DataRowBase

    ''' <summary>
    ''' The owning table, cast once when the row is built. Each property reaches its column through
    ''' it.
    ''' </summary>
    Private dt760_209 As _760_209DataTable

    ''' <summary>
    ''' Called only from NewRowFromBuilder, so Me.Table is already the _760_209DataTable that is
    ''' creating the row.
    ''' </summary>
    Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
      MyBase.New(rb)

      ' Rows never move between tables, so this reference stays valid for the row's life. A copy
      ' made with ImportRow into another table is a new row with its own reference.
      dt760_209 = CType(Me.Table, _760_209DataTable)
    End Sub

#Region "Metodi Public Personalizzati"
    Public Property FLAG() As String
      Get
        ' Me(column) hands the raw cell, which may be DBNull.Value, to GetFieldString together
        ' with the column name. That helper, not this property, decides how an empty cell becomes
        ' a String.
        Return GetFieldString(Me(dt760_209.FLAGColumn), dt760_209.FLAGColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        ' The cell expression Me(column) is passed as SetField's first argument. Visual Basic
        ' writes a property argument back after the call only when that parameter is ByRef, so the
        ' store into the row depends on SetField's signature.
        SetField(Me(dt760_209.FLAGColumn), Value, dt760_209.FLAGColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Changing a key column on a row already in the table re-checks the primary key. Setting
    ''' ChiavePadre so that the five-column key equals another row's fails while constraints are
    ''' enforced.
    ''' </summary>
    Public Property ChiavePadre() As String
      Get
        Return GetFieldString(Me(dt760_209.ChiavePadreColumn), dt760_209.ChiavePadreColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_209.ChiavePadreColumn), Value, dt760_209.ChiavePadreColumn.ColumnName)
      End Set
    End Property
    Public Property ChiaveCustom() As String
      Get
        Return GetFieldString(Me(dt760_209.ChiaveCustomColumn), dt760_209.ChiaveCustomColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_209.ChiaveCustomColumn), Value, dt760_209.ChiaveCustomColumn.ColumnName)
      End Set
    End Property
    Public Property ChiaveMov() As String
      Get
        Return GetFieldString(Me(dt760_209.ChiaveMovColumn), dt760_209.ChiaveMovColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_209.ChiaveMovColumn), Value, dt760_209.ChiaveMovColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Text in, text out: no date conversion happens here. A value longer than 8 characters is
    ''' refused by the column.
    ''' </summary>
    Public Property I1Data() As String
      Get
        Return GetFieldString(Me(dt760_209.I1DataColumn), dt760_209.I1DataColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_209.I1DataColumn), Value, dt760_209.I1DataColumn.ColumnName)
      End Set
    End Property
    Public Property I1NumAlbo() As String
      Get
        Return GetFieldString(Me(dt760_209.I1NumAlboColumn), dt760_209.I1NumAlboColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_209.I1NumAlboColumn), Value, dt760_209.I1NumAlboColumn.ColumnName)
      End Set
    End Property
    Public Property I2Denom() As String
      Get
        Return GetFieldString(Me(dt760_209.I2DenomColumn), dt760_209.I2DenomColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_209.I2DenomColumn), Value, dt760_209.I2DenomColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' The plain getter passes False as the third argument, so row.I2PatNettoFin and
    ''' row.I2PatNettoFin(False) always return the same value.
    ''' </summary>
    Public Property I2PatNettoFin() As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I2PatNettoFinColumn), dt760_209.I2PatNettoFinColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_209.I2PatNettoFinColumn), Value, dt760_209.I2PatNettoFinColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Read-only overload that forwards bolNegative to GetFieldlong unchanged. It has no setter, so
    ''' writes go through the parameterless property. Each Int64 amount in both blocks has this same
    ''' pair.
    ''' </summary>
    Public ReadOnly Property I2PatNettoFin(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I2PatNettoFinColumn), dt760_209.I2PatNettoFinColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property I2ImpSosRedNoEse() As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I2ImpSosRedNoEseColumn), dt760_209.I2ImpSosRedNoEseColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_209.I2ImpSosRedNoEseColumn), Value, dt760_209.I2ImpSosRedNoEseColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property I2ImpSosRedNoEse(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I2ImpSosRedNoEseColumn), dt760_209.I2ImpSosRedNoEseColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property I2Erogazioni() As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I2ErogazioniColumn), dt760_209.I2ErogazioniColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_209.I2ErogazioniColumn), Value, dt760_209.I2ErogazioniColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property I2Erogazioni(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I2ErogazioniColumn), dt760_209.I2ErogazioniColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property I2ContrVers() As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I2ContrVersColumn), dt760_209.I2ContrVersColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_209.I2ContrVersColumn), Value, dt760_209.I2ContrVersColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property I2ContrVers(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I2ContrVersColumn), dt760_209.I2ContrVersColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property I2PatrNettoIniz() As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I2PatrNettoInizColumn), dt760_209.I2PatrNettoInizColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_209.I2PatrNettoInizColumn), Value, dt760_209.I2PatrNettoInizColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property I2PatrNettoIniz(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I2PatrNettoInizColumn), dt760_209.I2PatrNettoInizColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property I2ReddEs() As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I2ReddEsColumn), dt760_209.I2ReddEsColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_209.I2ReddEsColumn), Value, dt760_209.I2ReddEsColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property I2ReddEs(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I2ReddEsColumn), dt760_209.I2ReddEsColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property I2ReddEse_L232() As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I2ReddEse_L232Column), dt760_209.I2ReddEse_L232Column.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_209.I2ReddEse_L232Column), Value, dt760_209.I2ReddEse_L232Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property I2ReddEse_L232(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I2ReddEse_L232Column), dt760_209.I2ReddEse_L232Column.ColumnName, bolNegative)
      End Get
    End Property
    Public Property I2TitDebPub() As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I2TitDebPubColumn), dt760_209.I2TitDebPubColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_209.I2TitDebPubColumn), Value, dt760_209.I2TitDebPubColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property I2TitDebPub(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I2TitDebPubColumn), dt760_209.I2TitDebPubColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property I2CredOICR() As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I2CredOICRColumn), dt760_209.I2CredOICRColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_209.I2CredOICRColumn), Value, dt760_209.I2CredOICRColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property I2CredOICR(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I2CredOICRColumn), dt760_209.I2CredOICRColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property I2RisPos() As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I2RisPosColumn), dt760_209.I2RisPosColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_209.I2RisPosColumn), Value, dt760_209.I2RisPosColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property I2RisPos(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I2RisPosColumn), dt760_209.I2RisPosColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property I2RisNeg() As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I2RisNegColumn), dt760_209.I2RisNegColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_209.I2RisNegColumn), Value, dt760_209.I2RisNegColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property I2RisNeg(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I2RisNegColumn), dt760_209.I2RisNegColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property I2ImpSost_c11() As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I2ImpSost_c11Column), dt760_209.I2ImpSost_c11Column.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_209.I2ImpSost_c11Column), Value, dt760_209.I2ImpSost_c11Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property I2ImpSost_c11(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I2ImpSost_c11Column), dt760_209.I2ImpSost_c11Column.ColumnName, bolNegative)
      End Get
    End Property
    Public Property I2ImpSost_c12() As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I2ImpSost_c12Column), dt760_209.I2ImpSost_c12Column.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_209.I2ImpSost_c12Column), Value, dt760_209.I2ImpSost_c12Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property I2ImpSost_c12(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I2ImpSost_c12Column), dt760_209.I2ImpSost_c12Column.ColumnName, bolNegative)
      End Get
    End Property
    Public Property I2ImpGaranzia() As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I2ImpGaranziaColumn), dt760_209.I2ImpGaranziaColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_209.I2ImpGaranziaColumn), Value, dt760_209.I2ImpGaranziaColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property I2ImpGaranzia(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I2ImpGaranziaColumn), dt760_209.I2ImpGaranziaColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property I2RispPrec() As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I2RispPrecColumn), dt760_209.I2RispPrecColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_209.I2RispPrecColumn), Value, dt760_209.I2RispPrecColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property I2RispPrec(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I2RispPrecColumn), dt760_209.I2RispPrecColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property I2ImpImm_A() As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I2ImpImm_AColumn), dt760_209.I2ImpImm_AColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_209.I2ImpImm_AColumn), Value, dt760_209.I2ImpImm_AColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property I2ImpImm_A(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I2ImpImm_AColumn), dt760_209.I2ImpImm_AColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property I2ImpImm_B() As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I2ImpImm_BColumn), dt760_209.I2ImpImm_BColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_209.I2ImpImm_BColumn), Value, dt760_209.I2ImpImm_BColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property I2ImpImm_B(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I2ImpImm_BColumn), dt760_209.I2ImpImm_BColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property I2AltreLinee_A() As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I2AltreLinee_AColumn), dt760_209.I2AltreLinee_AColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_209.I2AltreLinee_AColumn), Value, dt760_209.I2AltreLinee_AColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property I2AltreLinee_A(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I2AltreLinee_AColumn), dt760_209.I2AltreLinee_AColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property I2CredImp() As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I2CredImpColumn), dt760_209.I2CredImpColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_209.I2CredImpColumn), Value, dt760_209.I2CredImpColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property I2CredImp(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I2CredImpColumn), dt760_209.I2CredImpColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property I2CrTrasf() As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I2CrTrasfColumn), dt760_209.I2CrTrasfColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_209.I2CrTrasfColumn), Value, dt760_209.I2CrTrasfColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property I2CrTrasf(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I2CrTrasfColumn), dt760_209.I2CrTrasfColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property I2SaldoVers() As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I2SaldoVersColumn), dt760_209.I2SaldoVersColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_209.I2SaldoVersColumn), Value, dt760_209.I2SaldoVersColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property I2SaldoVers(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I2SaldoVersColumn), dt760_209.I2SaldoVersColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property I2CrTrasfLinee() As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I2CrTrasfLineeColumn), dt760_209.I2CrTrasfLineeColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_209.I2CrTrasfLineeColumn), Value, dt760_209.I2CrTrasfLineeColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property I2CrTrasfLinee(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I2CrTrasfLineeColumn), dt760_209.I2CrTrasfLineeColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property I2CrResidue() As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I2CrResidueColumn), dt760_209.I2CrResidueColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_209.I2CrResidueColumn), Value, dt760_209.I2CrResidueColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property I2CrResidue(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I2CrResidueColumn), dt760_209.I2CrResidueColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property I2ResiduoPrec() As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I2ResiduoPrecColumn), dt760_209.I2ResiduoPrecColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_209.I2ResiduoPrecColumn), Value, dt760_209.I2ResiduoPrecColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property I2ResiduoPrec(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I2ResiduoPrecColumn), dt760_209.I2ResiduoPrecColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property I2RispImp() As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I2RispImpColumn), dt760_209.I2RispImpColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_209.I2RispImpColumn), Value, dt760_209.I2RispImpColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property I2RispImp(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I2RispImpColumn), dt760_209.I2RispImpColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property I2AltreLinee_B() As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I2AltreLinee_BColumn), dt760_209.I2AltreLinee_BColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_209.I2AltreLinee_BColumn), Value, dt760_209.I2AltreLinee_BColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property I2AltreLinee_B(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I2AltreLinee_BColumn), dt760_209.I2AltreLinee_BColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property I2RispSuccEs() As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I2RispSuccEsColumn), dt760_209.I2RispSuccEsColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_209.I2RispSuccEsColumn), Value, dt760_209.I2RispSuccEsColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property I2RispSuccEs(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I2RispSuccEsColumn), dt760_209.I2RispSuccEsColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Like I2Denom, this has no bolNegative overload. Only the Int64 amounts have one; the string
    ''' and Integer properties never do.
    ''' </summary>
    Public Property I3Denom() As String
      Get
        Return GetFieldString(Me(dt760_209.I3DenomColumn), dt760_209.I3DenomColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_209.I3DenomColumn), Value, dt760_209.I3DenomColumn.ColumnName)
      End Set
    End Property
    Public Property I3PatNettoFin() As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I3PatNettoFinColumn), dt760_209.I3PatNettoFinColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_209.I3PatNettoFinColumn), Value, dt760_209.I3PatNettoFinColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property I3PatNettoFin(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I3PatNettoFinColumn), dt760_209.I3PatNettoFinColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property I3ImpSosRedNoEse() As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I3ImpSosRedNoEseColumn), dt760_209.I3ImpSosRedNoEseColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_209.I3ImpSosRedNoEseColumn), Value, dt760_209.I3ImpSosRedNoEseColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property I3ImpSosRedNoEse(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I3ImpSosRedNoEseColumn), dt760_209.I3ImpSosRedNoEseColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property I3Erogazioni() As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I3ErogazioniColumn), dt760_209.I3ErogazioniColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_209.I3ErogazioniColumn), Value, dt760_209.I3ErogazioniColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property I3Erogazioni(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I3ErogazioniColumn), dt760_209.I3ErogazioniColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property I3ContrVers() As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I3ContrVersColumn), dt760_209.I3ContrVersColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_209.I3ContrVersColumn), Value, dt760_209.I3ContrVersColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property I3ContrVers(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I3ContrVersColumn), dt760_209.I3ContrVersColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property I3PatrNettoIniz() As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I3PatrNettoInizColumn), dt760_209.I3PatrNettoInizColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_209.I3PatrNettoInizColumn), Value, dt760_209.I3PatrNettoInizColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property I3PatrNettoIniz(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I3PatrNettoInizColumn), dt760_209.I3PatrNettoInizColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property I3ReddEs() As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I3ReddEsColumn), dt760_209.I3ReddEsColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_209.I3ReddEsColumn), Value, dt760_209.I3ReddEsColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property I3ReddEs(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I3ReddEsColumn), dt760_209.I3ReddEsColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property I3ReddEse_L232() As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I3ReddEse_L232Column), dt760_209.I3ReddEse_L232Column.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_209.I3ReddEse_L232Column), Value, dt760_209.I3ReddEse_L232Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property I3ReddEse_L232(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I3ReddEse_L232Column), dt760_209.I3ReddEse_L232Column.ColumnName, bolNegative)
      End Get
    End Property
    Public Property I3TitDebPub() As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I3TitDebPubColumn), dt760_209.I3TitDebPubColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_209.I3TitDebPubColumn), Value, dt760_209.I3TitDebPubColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property I3TitDebPub(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I3TitDebPubColumn), dt760_209.I3TitDebPubColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property I3CredOICR() As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I3CredOICRColumn), dt760_209.I3CredOICRColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_209.I3CredOICRColumn), Value, dt760_209.I3CredOICRColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property I3CredOICR(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I3CredOICRColumn), dt760_209.I3CredOICRColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property I3RisPos() As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I3RisPosColumn), dt760_209.I3RisPosColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_209.I3RisPosColumn), Value, dt760_209.I3RisPosColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property I3RisPos(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I3RisPosColumn), dt760_209.I3RisPosColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property I3RisNeg() As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I3RisNegColumn), dt760_209.I3RisNegColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_209.I3RisNegColumn), Value, dt760_209.I3RisNegColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property I3RisNeg(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I3RisNegColumn), dt760_209.I3RisNegColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property I3ImpSost_c11() As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I3ImpSost_c11Column), dt760_209.I3ImpSost_c11Column.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_209.I3ImpSost_c11Column), Value, dt760_209.I3ImpSost_c11Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property I3ImpSost_c11(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I3ImpSost_c11Column), dt760_209.I3ImpSost_c11Column.ColumnName, bolNegative)
      End Get
    End Property
    Public Property I3ImpSost_c12() As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I3ImpSost_c12Column), dt760_209.I3ImpSost_c12Column.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_209.I3ImpSost_c12Column), Value, dt760_209.I3ImpSost_c12Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property I3ImpSost_c12(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I3ImpSost_c12Column), dt760_209.I3ImpSost_c12Column.ColumnName, bolNegative)
      End Get
    End Property
    Public Property I3ImpGaranzia() As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I3ImpGaranziaColumn), dt760_209.I3ImpGaranziaColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_209.I3ImpGaranziaColumn), Value, dt760_209.I3ImpGaranziaColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property I3ImpGaranzia(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I3ImpGaranziaColumn), dt760_209.I3ImpGaranziaColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property I3RispPrec() As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I3RispPrecColumn), dt760_209.I3RispPrecColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_209.I3RispPrecColumn), Value, dt760_209.I3RispPrecColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property I3RispPrec(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I3RispPrecColumn), dt760_209.I3RispPrecColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property I3ImpImm_A() As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I3ImpImm_AColumn), dt760_209.I3ImpImm_AColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_209.I3ImpImm_AColumn), Value, dt760_209.I3ImpImm_AColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property I3ImpImm_A(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I3ImpImm_AColumn), dt760_209.I3ImpImm_AColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property I3ImpImm_B() As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I3ImpImm_BColumn), dt760_209.I3ImpImm_BColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_209.I3ImpImm_BColumn), Value, dt760_209.I3ImpImm_BColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property I3ImpImm_B(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I3ImpImm_BColumn), dt760_209.I3ImpImm_BColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property I3AltreLinee_A() As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I3AltreLinee_AColumn), dt760_209.I3AltreLinee_AColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_209.I3AltreLinee_AColumn), Value, dt760_209.I3AltreLinee_AColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property I3AltreLinee_A(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I3AltreLinee_AColumn), dt760_209.I3AltreLinee_AColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property I3CredImp() As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I3CredImpColumn), dt760_209.I3CredImpColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_209.I3CredImpColumn), Value, dt760_209.I3CredImpColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property I3CredImp(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I3CredImpColumn), dt760_209.I3CredImpColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property I3CrTrasf() As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I3CrTrasfColumn), dt760_209.I3CrTrasfColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_209.I3CrTrasfColumn), Value, dt760_209.I3CrTrasfColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property I3CrTrasf(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I3CrTrasfColumn), dt760_209.I3CrTrasfColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property I3SaldoVers() As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I3SaldoVersColumn), dt760_209.I3SaldoVersColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_209.I3SaldoVersColumn), Value, dt760_209.I3SaldoVersColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property I3SaldoVers(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I3SaldoVersColumn), dt760_209.I3SaldoVersColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property I3CrTrasfLinee() As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I3CrTrasfLineeColumn), dt760_209.I3CrTrasfLineeColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_209.I3CrTrasfLineeColumn), Value, dt760_209.I3CrTrasfLineeColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property I3CrTrasfLinee(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I3CrTrasfLineeColumn), dt760_209.I3CrTrasfLineeColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property I3CrResidue() As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I3CrResidueColumn), dt760_209.I3CrResidueColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_209.I3CrResidueColumn), Value, dt760_209.I3CrResidueColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property I3CrResidue(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I3CrResidueColumn), dt760_209.I3CrResidueColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property I3ResiduoPrec() As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I3ResiduoPrecColumn), dt760_209.I3ResiduoPrecColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_209.I3ResiduoPrecColumn), Value, dt760_209.I3ResiduoPrecColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property I3ResiduoPrec(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I3ResiduoPrecColumn), dt760_209.I3ResiduoPrecColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property I3RispImp() As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I3RispImpColumn), dt760_209.I3RispImpColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_209.I3RispImpColumn), Value, dt760_209.I3RispImpColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property I3RispImp(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I3RispImpColumn), dt760_209.I3RispImpColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property I3AltreLinee_B() As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I3AltreLinee_BColumn), dt760_209.I3AltreLinee_BColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_209.I3AltreLinee_BColumn), Value, dt760_209.I3AltreLinee_BColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property I3AltreLinee_B(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I3AltreLinee_BColumn), dt760_209.I3AltreLinee_BColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property I3RispSuccEs() As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I3RispSuccEsColumn), dt760_209.I3RispSuccEsColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_209.I3RispSuccEsColumn), Value, dt760_209.I3RispSuccEsColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property I3RispSuccEs(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_209.I3RispSuccEsColumn), dt760_209.I3RispSuccEsColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Integer columns go through GetFieldInt, which takes no negative flag, unlike the Int64
    ''' amounts. Writing here replaces the number NewRow assigned.
    ''' </summary>
    Public Property Sys_Identity() As Integer
      Get
        Return GetFieldInt(Me(dt760_209.Sys_IdentityColumn), dt760_209.Sys_IdentityColumn.ColumnName)
      End Get
      Set(ByVal Value As Integer)
        SetField(Me(dt760_209.Sys_IdentityColumn), Value, dt760_209.Sys_IdentityColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Part of the primary key, so a new value is checked for uniqueness together with the other
    ''' four key columns, just as ChiavePadre is.
    ''' </summary>
    Public Property Sys_ProcessId() As Integer
      Get
        Return GetFieldInt(Me(dt760_209.Sys_ProcessIdColumn), dt760_209.Sys_ProcessIdColumn.ColumnName)
      End Get
      Set(ByVal Value As Integer)
        SetField(Me(dt760_209.Sys_ProcessIdColumn), Value, dt760_209.Sys_ProcessIdColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Last key member, and the fifth argument FindByKey needs. A row cannot be added until it
    ''' holds a value.
    ''' </summary>
    Public Property Sys_UserNumber() As Integer
      Get
        Return GetFieldInt(Me(dt760_209.Sys_UserNumberColumn), dt760_209.Sys_UserNumberColumn.ColumnName)
      End Get
      Set(ByVal Value As Integer)
        SetField(Me(dt760_209.Sys_UserNumberColumn), Value, dt760_209.Sys_UserNumberColumn.ColumnName)
      End Set
    End Property
#End Region

  End Class

End Class
