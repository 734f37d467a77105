' Defines a typed, serializable DataSet holding one table, named "760_167", whose rows carry
' one-character text columns, Int16 codes and a four-part key made of KeyDic and three Sys_
' columns. On normal construction the dataset builds the table in InitClass. When deserialized, it
' rebuilds the table from a stored XML schema and then binds the cached column fields with
' InitVars. Every typed row reads those cached fields through its table, so they must be bound
' before any row property is touched, and Clone at both the dataset and table level repeats that
' binding. Rows are created, added, enumerated and looked up by primary key through the nested
' table class, and each row property hands value conversion to helpers of the inherited row base
' class.
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Runtime.Serialization

''' <summary>
''' Serializable lets the type go through .NET serialization, where the protected constructor taking
''' SerializationInfo restores it; DebuggerStepThrough makes the debugger step over this code
''' instead of into it.
''' </summary>
<Serializable(), DebuggerStepThrough()> _
Public Class ds760_167
  Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region " DataTable "
  ''' <summary>
  ''' Cached reference to the single typed table, set by InitClass on normal construction and by
  ''' InitVars after deserialization or cloning; it is Nothing when a deserialized schema had no
  ''' table named 760_167.
  ''' </summary>
  Private dt760_167 as _760_167DataTable
#End Region

#Region " Costruttore "
  ''' <summary>
  ''' Normal construction path: base setup, then InitClass creates and registers the typed table, so
  ''' _760_167 is never Nothing on an instance built this way.
  ''' </summary>
  Public Sub New()
    MyBase.New
    InitClass()
  End Sub

  ''' <summary>
  ''' Deserialization path: it rebuilds the structure from the stored schema string first, then
  ''' binds the cached fields, and only then lets the rows be read.
  ''' </summary>
  Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
    MyBase.New()
    ' GetValue throws a SerializationException when no "XmlSchema" entry exists, so the Nothing
    ' test below only covers an entry that was stored as null.
    Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
    If Not strSchema Is Nothing Then
      Dim ds As New DataSet
      ' The schema is loaded into a scratch DataSet first, which gives a table template without
      ' touching this instance.
      ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
      ' Only the table name is taken from the scratch table here; the typed table is created with
      ' no columns, and its columns arrive through the Merge below, which matches tables by name.
      If Not ds.Tables("760_167") Is Nothing Then Me.Tables.Add(New _760_167DataTable(ds.Tables("760_167")))
      Me.DataSetName = ds.DataSetName
      Me.EnforceConstraints = ds.EnforceConstraints
      ' Merge with MissingSchemaAction.Add copies the schema's columns and constraints into the
      ' table of the same name, and adds any other table in the schema as a plain DataTable; the
      ' scratch set holds no rows, so only structure moves.
      Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
      ' Binding must come after Merge, because the columns it looks up by name exist only once
      ' Merge has run.
      InitVars()
    Else
      ' With no stored schema, it falls back to the same layout the parameterless constructor
      ' builds.
      InitClass()
    End If
    ' Row data is read only after the schema above is in place, so the rows land in the typed
    ' table and bridator columns.
    Me.GetSerializationData(info, context)
  End Sub

  ''' <summary>
  ''' Rebinds the cached table field by name and then the table's own column fields. If no table
  ''' named 760_167 is present, the field becomes Nothing and the column step is skipped. A table of
  ''' that name that is not the typed class makes the CType throw InvalidCastException.
  ''' </summary>
  Friend Sub InitVars()
    dt760_167 = CType(Me.Tables("760_167"), _760_167DataTable)
    If Not dt760_167 Is Nothing Then dt760_167.InitVars()
  End Sub

  ''' <summary>
  ''' EnforceConstraints True means the table's unique primary-key constraint is checked whenever a
  ''' row is added or a key value changes.
  ''' </summary>
  Private Sub InitClass()
    Me.DataSetName = "ds760_167"
    Me.EnforceConstraints = True
    dt760_167 = New _760_167DataTable
    Me.Tables.Add(dt760_167)
  End Sub
#End Region

#Region " ShouldSerialize "
  ''' <summary>
  ''' Both overrides return False, so the Tables and Relations collections are not reported as
  ''' needing serialization; the table is rebuilt by InitClass or from the stored schema instead.
  ''' </summary>
  Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function
  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function
#End Region

#Region " GetTabellaByType "
  ''' <summary>
  ''' Scans the tables in collection order and returns the first whose runtime type equals objtype
  ''' exactly. A base or derived type does not match, so GetType(DataTableBase) returns Nothing,
  ''' while GetType(_760_167DataTable) returns the typed table.
  ''' </summary>
  Public Overloads Function GetTabellaByType(ByVal objtype As Type) as DataTableBase
    Dim dt As DataTable
    For Each dt in Me.Tables
      If Object.Equals(dt.GetType, objtype) Then
        Return dt
      End If
    Next
    Return Nothing
  End Function
#End Region

#Region " Tabelle "
  ''' <summary>
  ''' Returns the cached field rather than looking the table up, so it reflects the last InitClass
  ''' or InitVars call.
  ''' </summary>
  Public ReadOnly Property _760_167() As _760_167DataTable
    Get
      Return dt760_167
    End Get
  End Property
#End Region

#Region " Clone "
  Public Overloads Overrides Function Clone() As System.Data.DataSet
    ' Clone copies structure, not rows. The clone's cached table field must be rebound to bridator
    ' own table, which InitVars does.
    Dim ds As ds760_167 = CType(MyBase.Clone, ds760_167)
    ds.InitVars()
    Return ds
  End Function
#End Region

#Region " DataTable "
  ''' <summary>
  ''' Typed table: its columns are built once in InitClass or bound later by InitVars, each column
  ''' is cached in a private field exposed through a ...Column property, and the typed row class is
  ''' plugged into DataTable's row factory.
  ''' </summary>
  <DebuggerStepThrough()> _
  Public Class _760_167DataTable
    Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
    Implements IEnumerable

#Region " colonne "
    ''' <summary>
    ''' Cached column objects. The row class reads every cell through these, so each must refer to a
    ''' column of this very table instance.
    ''' </summary>
    Private dcFLAG as DataColumn
    Private dcDatVar as DataColumn
    Private dcOraVar as DataColumn
    Private dcFlagEdit as DataColumn
    Private dcKeyDic as DataColumn
    Private dcKeyRagSoc as DataColumn
    Private dcKeyCodFis as DataColumn
    Private dcKeyCodAnag as DataColumn
    Private dcCompilata as DataColumn
    Private dcCompilata_IRAP as DataColumn
    Private dcChiusa as DataColumn
    Private dcStampata as DataColumn
    Private dcStampata_IRAP as DataColumn
    Private dcScaricata as DataColumn
    Private dcScaricata_IRAP as DataColumn
    Private dcInviata as DataColumn
    Private dcInviata_IRAP as DataColumn
    Private dcAccolta as DataColumn
    Private dcAccolta_IRAP as DataColumn
    Private dcScartata as DataColumn
    Private dcScartata_IRAP as DataColumn
    Private dcTipoDich as DataColumn
    Private dcTipoDich_IRAP as DataColumn
    Private dcControllata as DataColumn
    Private dcControllata_IRAP as DataColumn
    Private dcArchiviata as DataColumn
    Private dcArchiviata_IRAP as DataColumn
    Private dcSocEnte as DataColumn
    Private dcStatoMessaggiRedd as DataColumn
    Private dcStatoMessaggiIrap as DataColumn
    Private dcSimulazione as DataColumn
    Private dcSys_Identity as DataColumn
    Private dcSys_ProcessId as DataColumn
    Private dcSys_UserNumber as DataColumn
#End Region

#Region " Costruttori "
    ''' <summary>
    ''' Used by the dataset's InitClass: it builds all columns and the key constraint, then gives
    ''' the inherited settings (database name, year, schema, update order, program namespace) fixed
    ''' values.
    ''' </summary>
    Friend Sub New()
      MyBase.New("760_167")
      Me.InitClass()
      Me.NomeDatabase = "BNSTUDIO-2023"
      Me.YearForDbUnico = "2023"
      Me.Schema = ""
      Me.OrdineAggiornamento = 0
      Me.ProgramNs = "lannodor"
    End Sub
    ''' <summary>
    ''' Used by the dataset's serialization constructor: it takes only the name of the given table
    ''' and creates no columns. The caller must add the columns (there, through Merge) and call
    ''' InitVars before any row is read. The inherited settings get the same fixed values as in the
    ''' other constructor.
    ''' </summary>
    Friend Sub New(ByVal table As DataTable)
      MyBase.New(table.TableName)
      Me.NomeDatabase = "BNSTUDIO-2023"
      Me.YearForDbUnico = "2023"
      Me.Schema = ""
      Me.OrdineAggiornamento = 0
      Me.ProgramNs = "lannodor"
    End Sub

    ''' <summary>
    ''' Looks up each column by its exact name. A name missing from Columns leaves that field
    ''' Nothing, and the matching row property then fails when used. This must run after the columns
    ''' exist, and again whenever the column objects are replaced.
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
      Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
      Me.dcSys_ProcessId = MyBase.Columns("Sys_ProcessId")
      Me.dcSys_UserNumber = MyBase.Columns("Sys_UserNumber")
    End Sub

    ''' <summary>
    ''' Builds the columns in a fixed order, so their ordinal positions follow this sequence. It
    ''' ends with the key constraint, which can only be added once all four of its columns are in
    ''' the collection.
    ''' </summary>
    Private Sub InitClass()
      Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
      ' MaxLength applies to string columns: storing longer text, for example two characters in
      ' this one-character column, raises an exception when the value is set.
      Me.dcFLAG.MaxLength = 1
      MyBase.Columns.Add(Me.dcFLAG)
      Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcDatVar.MaxLength = 6
      MyBase.Columns.Add(Me.dcDatVar)
      Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcOraVar.MaxLength = 4
      MyBase.Columns.Add(Me.dcOraVar)
      Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcFlagEdit.MaxLength = 1
      MyBase.Columns.Add(Me.dcFlagEdit)
      Me.dcKeyDic = New DataColumn("KeyDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcKeyDic.MaxLength = 4
      ' The "PK" extended property marks KeyDic, KeyRagSoc, KeyCodFis and KeyCodAnag. It is
      ' metadata only and does not change DataTable behaviour; the table's PrimaryKey is the set
      ' built at the end of this method.
      Me.dcKeyDic.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcKeyDic)
      Me.dcKeyRagSoc = New DataColumn("KeyRagSoc", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcKeyRagSoc.MaxLength = 40
      Me.dcKeyRagSoc.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcKeyRagSoc)
      Me.dcKeyCodFis = New DataColumn("KeyCodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcKeyCodFis.MaxLength = 17
      Me.dcKeyCodFis.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcKeyCodFis)
      Me.dcKeyCodAnag = New DataColumn("KeyCodAnag", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcKeyCodAnag.MaxLength = 12
      Me.dcKeyCodAnag.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcKeyCodAnag)
      Me.dcCompilata = New DataColumn("Compilata", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcCompilata.MaxLength = 1
      MyBase.Columns.Add(Me.dcCompilata)
      Me.dcCompilata_IRAP = New DataColumn("Compilata_IRAP", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcCompilata_IRAP.MaxLength = 1
      MyBase.Columns.Add(Me.dcCompilata_IRAP)
      Me.dcChiusa = New DataColumn("Chiusa", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcChiusa.MaxLength = 1
      MyBase.Columns.Add(Me.dcChiusa)
      Me.dcStampata = New DataColumn("Stampata", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcStampata.MaxLength = 1
      MyBase.Columns.Add(Me.dcStampata)
      Me.dcStampata_IRAP = New DataColumn("Stampata_IRAP", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcStampata_IRAP.MaxLength = 1
      MyBase.Columns.Add(Me.dcStampata_IRAP)
      Me.dcScaricata = New DataColumn("Scaricata", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcScaricata.MaxLength = 1
      MyBase.Columns.Add(Me.dcScaricata)
      Me.dcScaricata_IRAP = New DataColumn("Scaricata_IRAP", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcScaricata_IRAP.MaxLength = 1
      MyBase.Columns.Add(Me.dcScaricata_IRAP)
      Me.dcInviata = New DataColumn("Inviata", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcInviata.MaxLength = 1
      MyBase.Columns.Add(Me.dcInviata)
      Me.dcInviata_IRAP = New DataColumn("Inviata_IRAP", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcInviata_IRAP.MaxLength = 1
      MyBase.Columns.Add(Me.dcInviata_IRAP)
      Me.dcAccolta = New DataColumn("Accolta", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcAccolta.MaxLength = 1
      MyBase.Columns.Add(Me.dcAccolta)
      Me.dcAccolta_IRAP = New DataColumn("Accolta_IRAP", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcAccolta_IRAP.MaxLength = 1
      MyBase.Columns.Add(Me.dcAccolta_IRAP)
      Me.dcScartata = New DataColumn("Scartata", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcScartata.MaxLength = 1
      MyBase.Columns.Add(Me.dcScartata)
      Me.dcScartata_IRAP = New DataColumn("Scartata_IRAP", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcScartata_IRAP.MaxLength = 1
      MyBase.Columns.Add(Me.dcScartata_IRAP)
      ' TipoDich and the other Int16 columns have no MaxLength; they accept values from -32768 to
      ' 32767.
      Me.dcTipoDich = New DataColumn("TipoDich", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcTipoDich)
      Me.dcTipoDich_IRAP = New DataColumn("TipoDich_IRAP", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcTipoDich_IRAP)
      Me.dcControllata = New DataColumn("Controllata", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcControllata.MaxLength = 1
      MyBase.Columns.Add(Me.dcControllata)
      Me.dcControllata_IRAP = New DataColumn("Controllata_IRAP", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcControllata_IRAP.MaxLength = 1
      MyBase.Columns.Add(Me.dcControllata_IRAP)
      Me.dcArchiviata = New DataColumn("Archiviata", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcArchiviata.MaxLength = 1
      MyBase.Columns.Add(Me.dcArchiviata)
      Me.dcArchiviata_IRAP = New DataColumn("Archiviata_IRAP", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcArchiviata_IRAP.MaxLength = 1
      MyBase.Columns.Add(Me.dcArchiviata_IRAP)
      Me.dcSocEnte = New DataColumn("SocEnte", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcSocEnte)
      Me.dcStatoMessaggiRedd = New DataColumn("StatoMessaggiRedd", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcStatoMessaggiRedd)
      Me.dcStatoMessaggiIrap = New DataColumn("StatoMessaggiIrap", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcStatoMessaggiIrap)
      Me.dcSimulazione = New DataColumn("Simulazione", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcSimulazione.MaxLength = 1
      MyBase.Columns.Add(Me.dcSimulazione)
      ' Sys_Identity is numbered by the table: with seed 1 and step 1 the first row made by NewRow
      ' gets 1, the next gets 2, and so on, so it is filled even though it allows no null.
      Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      Me.dcSys_Identity.AllowDBNull = False
      Me.dcSys_Identity.AutoIncrement = True
      Me.dcSys_Identity.AutoIncrementSeed = 1
      Me.dcSys_Identity.AutoIncrementStep = 1
      MyBase.Columns.Add(Me.dcSys_Identity)
      Me.dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcSys_ProcessId)
      Me.dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcSys_UserNumber)
      ' Passing True makes this constraint the table's PrimaryKey, in the order KeyDic,
      ' Sys_Identity, Sys_ProcessId, Sys_UserNumber. That sets AllowDBNull False on those columns
      ' and lets Rows.Find in FindByKey work. It also rejects any row whose four values all match
      ' an existing row: two rows with KeyDic "A", process 5 and user 3 stay distinct only through
      ' different Sys_Identity values, such as 1 and 2.
      Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc760_167", New DataColumn() {dcKeyDic, dcSys_Identity, dcSys_ProcessId, dcSys_UserNumber}, True))
    End Sub
#End Region

#Region " Colonne "
    ''' <summary>
    ''' The column properties return the cached fields, which stay Nothing until InitClass or
    ''' InitVars has run on this instance.
    ''' </summary>
    Public ReadOnly Property FLAGColumn() As DataColumn
      Get
        Return Me.dcFLAG
      End Get
    End Property
    Public ReadOnly Property DatVarColumn() As DataColumn
      Get
        Return Me.dcDatVar
      End Get
    End Property
    Public ReadOnly Property OraVarColumn() As DataColumn
      Get
        Return Me.dcOraVar
      End Get
    End Property
    Public ReadOnly Property FlagEditColumn() As DataColumn
      Get
        Return Me.dcFlagEdit
      End Get
    End Property
    Public ReadOnly Property KeyDicColumn() As DataColumn
      Get
        Return Me.dcKeyDic
      End Get
    End Property
    Public ReadOnly Property KeyRagSocColumn() As DataColumn
      Get
        Return Me.dcKeyRagSoc
      End Get
    End Property
    Public ReadOnly Property KeyCodFisColumn() As DataColumn
      Get
        Return Me.dcKeyCodFis
      End Get
    End Property
    Public ReadOnly Property KeyCodAnagColumn() As DataColumn
      Get
        Return Me.dcKeyCodAnag
      End Get
    End Property
    Public ReadOnly Property CompilataColumn() As DataColumn
      Get
        Return Me.dcCompilata
      End Get
    End Property
    Public ReadOnly Property Compilata_IRAPColumn() As DataColumn
      Get
        Return Me.dcCompilata_IRAP
      End Get
    End Property
    Public ReadOnly Property ChiusaColumn() As DataColumn
      Get
        Return Me.dcChiusa
      End Get
    End Property
    Public ReadOnly Property StampataColumn() As DataColumn
      Get
        Return Me.dcStampata
      End Get
    End Property
    Public ReadOnly Property Stampata_IRAPColumn() As DataColumn
      Get
        Return Me.dcStampata_IRAP
      End Get
    End Property
    Public ReadOnly Property ScaricataColumn() As DataColumn
      Get
        Return Me.dcScaricata
      End Get
    End Property
    Public ReadOnly Property Scaricata_IRAPColumn() As DataColumn
      Get
        Return Me.dcScaricata_IRAP
      End Get
    End Property
    Public ReadOnly Property InviataColumn() As DataColumn
      Get
        Return Me.dcInviata
      End Get
    End Property
    Public ReadOnly Property Inviata_IRAPColumn() As DataColumn
      Get
        Return Me.dcInviata_IRAP
      End Get
    End Property
    Public ReadOnly Property AccoltaColumn() As DataColumn
      Get
        Return Me.dcAccolta
      End Get
    End Property
    Public ReadOnly Property Accolta_IRAPColumn() As DataColumn
      Get
        Return Me.dcAccolta_IRAP
      End Get
    End Property
    Public ReadOnly Property ScartataColumn() As DataColumn
      Get
        Return Me.dcScartata
      End Get
    End Property
    Public ReadOnly Property Scartata_IRAPColumn() As DataColumn
      Get
        Return Me.dcScartata_IRAP
      End Get
    End Property
    Public ReadOnly Property TipoDichColumn() As DataColumn
      Get
        Return Me.dcTipoDich
      End Get
    End Property
    Public ReadOnly Property TipoDich_IRAPColumn() As DataColumn
      Get
        Return Me.dcTipoDich_IRAP
      End Get
    End Property
    Public ReadOnly Property ControllataColumn() As DataColumn
      Get
        Return Me.dcControllata
      End Get
    End Property
    Public ReadOnly Property Controllata_IRAPColumn() As DataColumn
      Get
        Return Me.dcControllata_IRAP
      End Get
    End Property
    Public ReadOnly Property ArchiviataColumn() As DataColumn
      Get
        Return Me.dcArchiviata
      End Get
    End Property
    Public ReadOnly Property Archiviata_IRAPColumn() As DataColumn
      Get
        Return Me.dcArchiviata_IRAP
      End Get
    End Property
    Public ReadOnly Property SocEnteColumn() As DataColumn
      Get
        Return Me.dcSocEnte
      End Get
    End Property
    Public ReadOnly Property StatoMessaggiReddColumn() As DataColumn
      Get
        Return Me.dcStatoMessaggiRedd
      End Get
    End Property
    Public ReadOnly Property StatoMessaggiIrapColumn() As DataColumn
      Get
        Return Me.dcStatoMessaggiIrap
      End Get
    End Property
    Public ReadOnly Property SimulazioneColumn() As DataColumn
      Get
        Return Me.dcSimulazione
      End Get
    End Property
    Public ReadOnly Property Sys_IdentityColumn() As DataColumn
      Get
        Return Me.dcSys_Identity
      End Get
    End Property
    Public ReadOnly Property Sys_ProcessIdColumn() As DataColumn
      Get
        Return Me.dcSys_ProcessId
      End Get
    End Property
    Public ReadOnly Property Sys_UserNumberColumn() As DataColumn
      Get
        Return Me.dcSys_UserNumber
      End Get
    End Property
#End Region

#Region " Proprietà Pubbliche "
    ''' <summary>
    ''' Returns the same value as Rows.Count, which includes rows marked deleted until their changes
    ''' are accepted.
    ''' </summary>
    Public ReadOnly Property Count() As Integer
      Get
        Return Me.Rows.Count
      End Get
    End Property
    ''' <summary>
    ''' Casts the row at index to the typed row; an index outside 0 to Count - 1 makes the Rows
    ''' indexer throw. The cast holds because NewRowFromBuilder makes every row of this table a
    ''' _760_167Row.
    ''' </summary>
    Public Default ReadOnly Property Item(ByVal index As Integer) As _760_167Row
      Get
        Return CType(Me.Rows(index), _760_167Row)
      End Get
    End Property
#End Region

#Region " Clone "
    ''' <summary>
    ''' The base Clone copies structure only, with no rows; InitVars then rebinds the clone's column
    ''' fields by name to the clone's own column objects.
    ''' </summary>
    Public Overloads Overrides Function Clone() As System.Data.DataTable
      Dim dt As _760_167DataTable = CType(MyBase.Clone, _760_167DataTable)
      dt.InitVars()
      Return dt
    End Function
#End Region

#Region " New/Remove Row "
    ''' <summary>
    ''' NewRow returns a detached row with Sys_Identity already numbered. The row stays outside the
    ''' table, and outside the key check, until it is passed to Add_760_167Row.
    ''' </summary>
    Public Function New_760_167Row() As _760_167Row
      Return CType(Me.NewRow, _760_167Row)
    End Function
    ''' <summary>
    ''' Rows.Remove takes the row out at once instead of marking it deleted, so it does not appear
    ''' among the table's pending changes afterwards.
    ''' </summary>
    Public Sub Remove_760_167Row(ByVal row As _760_167Row)
      Me.Rows.Remove(row)
    End Sub
    ''' <summary>
    ''' Adding runs the primary-key check: a duplicate four-value key, or a null in KeyDic,
    ''' Sys_ProcessId or Sys_UserNumber, raises an exception and the row is not added.
    ''' </summary>
    Public Sub Add_760_167Row(ByVal row As _760_167Row)
      Me.Rows.Add(row)
    End Sub
#End Region

#Region " Enumerator "
    ''' <summary>
    ''' Enumerates Rows directly, yielding each row as Object; every item is a _760_167Row, so
    ''' callers can cast it.
    ''' </summary>
    Public Function GetEnumerator() As System.Collections.IEnumerator Implements IEnumerable.GetEnumerator
      Return Me.Rows.GetEnumerator
    End Function
#End Region

#Region " Schema "
    ''' <summary>
    ''' DataTable calls this for every row it creates, including NewRow and rows loaded through
    ''' Merge or deserialization, which is why the typed casts elsewhere in this class hold.
    ''' </summary>
    Protected Overloads Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
      Return New _760_167Row(builder)
    End Function
    ''' <summary>
    ''' Reports the typed row class to DataTable, which uses it when it builds arrays of rows for
    ''' this table.
    ''' </summary>
    Protected Overloads Overrides Function GetRowType() As System.Type
      Return GetType(_760_167Row)
    End Function
#End Region

#Region " Find by Primary Key "
    ''' <summary>
    ''' Values must be given in the key order KeyDic, Sys_Identity, Sys_ProcessId, Sys_UserNumber.
    ''' Rows.Find returns Nothing when no row matches, and the cast passes that Nothing through.
    ''' </summary>
    Public Function FindByKey(ByVal KeyDic as String, ByVal Sys_Identity as Integer, ByVal Sys_ProcessId as Integer, ByVal Sys_UserNumber as Integer) as _760_167Row
      Return CType(Me.Rows.Find(New Object() {KeyDic, Sys_Identity, Sys_ProcessId, Sys_UserNumber}),_760_167Row)
    End Function
#End Region

  End Class
#End Region

#Region "Row"
  ''' <summary>
  ''' Typed row: each property reads and writes bridator column through the table's cached column
  ''' fields.
  ''' </summary>
  <DebuggerStepThrough()> _
  Public Class _760_167Row
    Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

    Private dt760_167 As _760_167DataTable
    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)
      ' The row keeps bridator table so every accessor can reach the cached column fields. Those
      ' fields must already be bound by InitClass or InitVars when a row is read.
      Me.dt760_167 = CType(Me.Table, _760_167DataTable)
    End Sub
    Public Property FLAG() As String
      Get
        ' The getter hands the current cell value and the column name to the inherited
        ' GetFieldString, so how a null cell is converted is decided there.
        Return GetFieldString(Me(Me.dt760_167.FLAGColumn), Me.dt760_167.FLAGColumn.ColumnName)
      End Get
      Set
        ' The setter passes the current cell, the new value and the column name to the inherited
        ' SetField; the column's MaxLength of 1 applies to whatever finally reaches the cell.
        SetField(Me(Me.dt760_167.FLAGColumn), value, Me.dt760_167.FLAGColumn.ColumnName)
      End Set
    End Property
    Public Property DatVar() As String
      Get
        Return GetFieldString(Me(Me.dt760_167.DatVarColumn), Me.dt760_167.DatVarColumn.ColumnName)
      End Get
      Set
        SetField(Me(Me.dt760_167.DatVarColumn), value, Me.dt760_167.DatVarColumn.ColumnName)
      End Set
    End Property
    Public Property OraVar() As String
      Get
        Return GetFieldString(Me(Me.dt760_167.OraVarColumn), Me.dt760_167.OraVarColumn.ColumnName)
      End Get
      Set
        SetField(Me(Me.dt760_167.OraVarColumn), value, Me.dt760_167.OraVarColumn.ColumnName)
      End Set
    End Property
    Public Property FlagEdit() As String
      Get
        Return GetFieldString(Me(Me.dt760_167.FlagEditColumn), Me.dt760_167.FlagEditColumn.ColumnName)
      End Get
      Set
        SetField(Me(Me.dt760_167.FlagEditColumn), value, Me.dt760_167.FlagEditColumn.ColumnName)
      End Set
    End Property
    'PK
    Public Property KeyDic() As String
      Get
        ' KeyDic is part of the table's PrimaryKey, so changing it on a row already in the table
        ' is checked against the unique constraint; its MaxLength is 4.
        Return GetFieldString(Me(Me.dt760_167.KeyDicColumn), Me.dt760_167.KeyDicColumn.ColumnName)
      End Get
      Set
        SetField(Me(Me.dt760_167.KeyDicColumn), value, Me.dt760_167.KeyDicColumn.ColumnName)
      End Set
    End Property
    'PK
    Public Property KeyRagSoc() As String
      Get
        ' KeyRagSoc carries the PK extended property but is not in the table's PrimaryKey, so the
        ' table does not check its values for uniqueness; its MaxLength is 40.
        Return GetFieldString(Me(Me.dt760_167.KeyRagSocColumn), Me.dt760_167.KeyRagSocColumn.ColumnName)
      End Get
      Set
        SetField(Me(Me.dt760_167.KeyRagSocColumn), value, Me.dt760_167.KeyRagSocColumn.ColumnName)
      End Set
    End Property
    'PK
    Public Property KeyCodFis() As String
      Get
        ' KeyCodFis is limited to 17 characters by MaxLength and, like KeyRagSoc, sits outside the
        ' table's PrimaryKey.
        Return GetFieldString(Me(Me.dt760_167.KeyCodFisColumn), Me.dt760_167.KeyCodFisColumn.ColumnName)
      End Get
      Set
        SetField(Me(Me.dt760_167.KeyCodFisColumn), value, Me.dt760_167.KeyCodFisColumn.ColumnName)
      End Set
    End Property
    'PK
    Public Property KeyCodAnag() As String
      Get
        Return GetFieldString(Me(Me.dt760_167.KeyCodAnagColumn), Me.dt760_167.KeyCodAnagColumn.ColumnName)
      End Get
      Set
        SetField(Me(Me.dt760_167.KeyCodAnagColumn), value, Me.dt760_167.KeyCodAnagColumn.ColumnName)
      End Set
    End Property
    Public Property Compilata() As String
      Get
        Return GetFieldString(Me(Me.dt760_167.CompilataColumn), Me.dt760_167.CompilataColumn.ColumnName)
      End Get
      Set
        SetField(Me(Me.dt760_167.CompilataColumn), value, Me.dt760_167.CompilataColumn.ColumnName)
      End Set
    End Property
    Public Property Compilata_IRAP() As String
      Get
        Return GetFieldString(Me(Me.dt760_167.Compilata_IRAPColumn), Me.dt760_167.Compilata_IRAPColumn.ColumnName)
      End Get
      Set
        SetField(Me(Me.dt760_167.Compilata_IRAPColumn), value, Me.dt760_167.Compilata_IRAPColumn.ColumnName)
      End Set
    End Property
    Public Property Chiusa() As String
      Get
        Return GetFieldString(Me(Me.dt760_167.ChiusaColumn), Me.dt760_167.ChiusaColumn.ColumnName)
      End Get
      Set
        SetField(Me(Me.dt760_167.ChiusaColumn), value, Me.dt760_167.ChiusaColumn.ColumnName)
      End Set
    End Property
    Public Property Stampata() As String
      Get
        Return GetFieldString(Me(Me.dt760_167.StampataColumn), Me.dt760_167.StampataColumn.ColumnName)
      End Get
      Set
        SetField(Me(Me.dt760_167.StampataColumn), value, Me.dt760_167.StampataColumn.ColumnName)
      End Set
    End Property
    Public Property Stampata_IRAP() As String
      Get
        Return GetFieldString(Me(Me.dt760_167.Stampata_IRAPColumn), Me.dt760_167.Stampata_IRAPColumn.ColumnName)
      End Get
      Set
        SetField(Me(Me.dt760_167.Stampata_IRAPColumn), value, Me.dt760_167.Stampata_IRAPColumn.ColumnName)
      End Set
    End Property
    Public Property Scaricata() As String
      Get
        Return GetFieldString(Me(Me.dt760_167.ScaricataColumn), Me.dt760_167.ScaricataColumn.ColumnName)
      End Get
      Set
        SetField(Me(Me.dt760_167.ScaricataColumn), value, Me.dt760_167.ScaricataColumn.ColumnName)
      End Set
    End Property
    Public Property Scaricata_IRAP() As String
      Get
        Return GetFieldString(Me(Me.dt760_167.Scaricata_IRAPColumn), Me.dt760_167.Scaricata_IRAPColumn.ColumnName)
      End Get
      Set
        SetField(Me(Me.dt760_167.Scaricata_IRAPColumn), value, Me.dt760_167.Scaricata_IRAPColumn.ColumnName)
      End Set
    End Property
    Public Property Inviata() As String
      Get
        Return GetFieldString(Me(Me.dt760_167.InviataColumn), Me.dt760_167.InviataColumn.ColumnName)
      End Get
      Set
        SetField(Me(Me.dt760_167.InviataColumn), value, Me.dt760_167.InviataColumn.ColumnName)
      End Set
    End Property
    Public Property Inviata_IRAP() As String
      Get
        Return GetFieldString(Me(Me.dt760_167.Inviata_IRAPColumn), Me.dt760_167.Inviata_IRAPColumn.ColumnName)
      End Get
      Set
        SetField(Me(Me.dt760_167.Inviata_IRAPColumn), value, Me.dt760_167.Inviata_IRAPColumn.ColumnName)
      End Set
    End Property
    Public Property Accolta() As String
      Get
        Return GetFieldString(Me(Me.dt760_167.AccoltaColumn), Me.dt760_167.AccoltaColumn.ColumnName)
      End Get
      Set
        SetField(Me(Me.dt760_167.AccoltaColumn), value, Me.dt760_167.AccoltaColumn.ColumnName)
      End Set
    End Property
    Public Property Accolta_IRAP() As String
      Get
        Return GetFieldString(Me(Me.dt760_167.Accolta_IRAPColumn), Me.dt760_167.Accolta_IRAPColumn.ColumnName)
      End Get
      Set
        SetField(Me(Me.dt760_167.Accolta_IRAPColumn), value, Me.dt760_167.Accolta_IRAPColumn.ColumnName)
      End Set
    End Property
    Public Property Scartata() As String
      Get
        Return GetFieldString(Me(Me.dt760_167.ScartataColumn), Me.dt760_167.ScartataColumn.ColumnName)
      End Get
      Set
        SetField(Me(Me.dt760_167.ScartataColumn), value, Me.dt760_167.ScartataColumn.ColumnName)
      End Set
    End Property
    Public Property Scartata_IRAP() As String
      Get
        Return GetFieldString(Me(Me.dt760_167.Scartata_IRAPColumn), Me.dt760_167.Scartata_IRAPColumn.ColumnName)
      End Get
      Set
        SetField(Me(Me.dt760_167.Scartata_IRAPColumn), value, Me.dt760_167.Scartata_IRAPColumn.ColumnName)
      End Set
    End Property
    Public Property TipoDich() As Int16
      Get
        ' Int16 columns are read through GetFieldShort instead of GetFieldString; the cell may
        ' hold DBNull, since these columns allow nulls.
        Return GetFieldShort(Me(Me.dt760_167.TipoDichColumn), Me.dt760_167.TipoDichColumn.ColumnName)
      End Get
      Set
        SetField(Me(Me.dt760_167.TipoDichColumn), value, Me.dt760_167.TipoDichColumn.ColumnName)
      End Set
    End Property
    Public Property TipoDich_IRAP() As Int16
      Get
        Return GetFieldShort(Me(Me.dt760_167.TipoDich_IRAPColumn), Me.dt760_167.TipoDich_IRAPColumn.ColumnName)
      End Get
      Set
        SetField(Me(Me.dt760_167.TipoDich_IRAPColumn), value, Me.dt760_167.TipoDich_IRAPColumn.ColumnName)
      End Set
    End Property
    Public Property Controllata() As String
      Get
        Return GetFieldString(Me(Me.dt760_167.ControllataColumn), Me.dt760_167.ControllataColumn.ColumnName)
      End Get
      Set
        SetField(Me(Me.dt760_167.ControllataColumn), value, Me.dt760_167.ControllataColumn.ColumnName)
      End Set
    End Property
    Public Property Controllata_IRAP() As String
      Get
        Return GetFieldString(Me(Me.dt760_167.Controllata_IRAPColumn), Me.dt760_167.Controllata_IRAPColumn.ColumnName)
      End Get
      Set
        SetField(Me(Me.dt760_167.Controllata_IRAPColumn), value, Me.dt760_167.Controllata_IRAPColumn.ColumnName)
      End Set
    End Property
    Public Property Archiviata() As String
      Get
        Return GetFieldString(Me(Me.dt760_167.ArchiviataColumn), Me.dt760_167.ArchiviataColumn.ColumnName)
      End Get
      Set
        SetField(Me(Me.dt760_167.ArchiviataColumn), value, Me.dt760_167.ArchiviataColumn.ColumnName)
      End Set
    End Property
    Public Property Archiviata_IRAP() As String
      Get
        Return GetFieldString(Me(Me.dt760_167.Archiviata_IRAPColumn), Me.dt760_167.Archiviata_IRAPColumn.ColumnName)
      End Get
      Set
        SetField(Me(Me.dt760_167.Archiviata_IRAPColumn), value, Me.dt760_167.Archiviata_IRAPColumn.ColumnName)
      End Set
    End Property
    Public Property SocEnte() As Int16
      Get
        ' SocEnte follows the same Int16 pattern as TipoDich, read through GetFieldShort and
        ' written through SetField.
        Return GetFieldShort(Me(Me.dt760_167.SocEnteColumn), Me.dt760_167.SocEnteColumn.ColumnName)
      End Get
      Set
        SetField(Me(Me.dt760_167.SocEnteColumn), value, Me.dt760_167.SocEnteColumn.ColumnName)
      End Set
    End Property
    Public Property StatoMessaggiRedd() As Int16
      Get
        Return GetFieldShort(Me(Me.dt760_167.StatoMessaggiReddColumn), Me.dt760_167.StatoMessaggiReddColumn.ColumnName)
      End Get
      Set
        SetField(Me(Me.dt760_167.StatoMessaggiReddColumn), value, Me.dt760_167.StatoMessaggiReddColumn.ColumnName)
      End Set
    End Property
    Public Property StatoMessaggiIrap() As Int16
      Get
        Return GetFieldShort(Me(Me.dt760_167.StatoMessaggiIrapColumn), Me.dt760_167.StatoMessaggiIrapColumn.ColumnName)
      End Get
      Set
        SetField(Me(Me.dt760_167.StatoMessaggiIrapColumn), value, Me.dt760_167.StatoMessaggiIrapColumn.ColumnName)
      End Set
    End Property
    Public Property Simulazione() As String
      Get
        Return GetFieldString(Me(Me.dt760_167.SimulazioneColumn), Me.dt760_167.SimulazioneColumn.ColumnName)
      End Get
      Set
        SetField(Me(Me.dt760_167.SimulazioneColumn), value, Me.dt760_167.SimulazioneColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Sys_Identity is generated by the table, so a new row already has a value here. Because it is
    ''' part of the PrimaryKey, any value written must keep the four-value key unique within the
    ''' table.
    ''' </summary>
    Public Property Sys_Identity() As Integer
      Get
        Return GetFieldInt(Me(Me.dt760_167.Sys_IdentityColumn), Me.dt760_167.Sys_IdentityColumn.ColumnName)
      End Get
      Set
        SetField(Me(Me.dt760_167.Sys_IdentityColumn), value, Me.dt760_167.Sys_IdentityColumn.ColumnName)
      End Set
    End Property
    Public Property Sys_ProcessId() As Integer
      Get
        ' Sys_ProcessId has no automatic value and, as a key column, allows no null, so it must be
        ' set before the row is added.
        Return GetFieldInt(Me(Me.dt760_167.Sys_ProcessIdColumn), Me.dt760_167.Sys_ProcessIdColumn.ColumnName)
      End Get
      Set
        SetField(Me(Me.dt760_167.Sys_ProcessIdColumn), value, Me.dt760_167.Sys_ProcessIdColumn.ColumnName)
      End Set
    End Property
    Public Property Sys_UserNumber() As Integer
      Get
        ' Sys_UserNumber follows the same rule as Sys_ProcessId: it has no automatic value and
        ' must be set before the row is added.
        Return GetFieldInt(Me(Me.dt760_167.Sys_UserNumberColumn), Me.dt760_167.Sys_UserNumberColumn.ColumnName)
      End Get
      Set
        SetField(Me(Me.dt760_167.Sys_UserNumberColumn), value, Me.dt760_167.Sys_UserNumberColumn.ColumnName)
      End Set
    End Property
  End Class
#End Region

End Class
