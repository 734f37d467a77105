' Typed DataSet holding one table, "760_374", whose string, Long and Int32 columns are reached
' through typed row properties. The schema is built in code by InitClass or, on deserialization,
' rebuilt from a serialized XML schema. InitVars must run after any path that creates the table or
' its columns without InitClass, so that the cached table and column fields point at the live
' objects. Rows are keyed on five columns, and FindByKey looks rows up through that key.
Option Strict Off
Option Explicit On

<Serializable(), _
System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_374
  Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
  ''' <summary>
  ''' Builds the schema from code, so the table and every cached column field exist as soon as
  ''' construction returns.
  ''' </summary>
  Public Sub New()
    InitClass()
  End Sub

  ''' <summary>
  ''' When the info holds an "XmlSchema" string, the schema is read into a scratch DataSet. An empty
  ''' typed table with the same name is added first, so that Merge with MissingSchemaAction.Add puts
  ''' the columns into that typed instance rather than a plain DataTable. InitVars then binds the
  ''' cached fields. Without a schema, it falls back to the code-built schema.
  ''' </summary>
  Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
    Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
    If Not (strSchema Is Nothing) Then
      Dim objds As New DataSet()
      objds.ReadXmlSchema(New Xml.XmlTextReader(New IO.StringReader(strSchema)))
      ' If the schema has no table of that name, nothing is added here and InitVars later leaves
      ' the table field Nothing.
      If Not (objds.Tables("760_374") Is Nothing) Then Me.Tables.Add(New _760_374DataTable(objds.Tables("760_374")))
      Me.DataSetName = objds.DataSetName
      Me.EnforceConstraints = objds.EnforceConstraints
      Me.Merge(objds, False, System.Data.MissingSchemaAction.Add)
      InitVars()
    Else
      InitClass()
    End If

    GetSerializationData(info, context)
  End Sub
  ''' <summary>
  ''' Looks up the table by name and binds its column fields. A missing table leaves the field
  ''' Nothing and skips the column binding.
  ''' </summary>
  Friend Sub InitVars()
    Me.dt760_374 = CType(Me.Tables("760_374"), _760_374DataTable)
    If Not Me.dt760_374 Is Nothing Then Me.dt760_374.InitVars()
  End Sub
  Private Sub InitClass()
    Me.DataSetName = "ds760_374"
    Me.EnforceConstraints = True
    Me.dt760_374 = New _760_374DataTable()
    Me.Tables.Add(Me.dt760_374)
  End Sub
  ''' <summary>
  ''' Both overrides return False, so the Tables and Relations properties report that they need no
  ''' serialization.
  ''' </summary>
  Protected Overrides Function ShouldSerializeTables() As System.Boolean
    Return False
  End Function
  Protected Overrides Function ShouldSerializeRelations() As System.Boolean
    Return False
  End Function
  ''' <summary>
  ''' Scans Tables in order and returns the first table whose runtime type equals objtype exactly; a
  ''' base or derived type does not match. Returns Nothing when no table matches.
  ''' </summary>
  Public Function GetTabellaByType(ByVal objtype As System.Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
    Dim dt As System.Data.DataTable
    For Each dt In Tables
      If dt.GetType() Is (objtype) Then
        Return dt
      End If
    Next
    Return Nothing
  End Function
  ''' <summary>
  ''' Cached table reference, set by InitClass or InitVars; it can be Nothing after deserializing a
  ''' schema that lacks the table.
  ''' </summary>
  Private dt760_374 As _760_374DataTable
  Public ReadOnly Property _760_374() As _760_374DataTable
    Get
      Return Me.dt760_374
    End Get
  End Property
  ''' <summary>
  ''' InitVars re-reads the table by name from the clone's own Tables, so _760_374 on the copy
  ''' refers to the copy's table.
  ''' </summary>
  Public Overrides Function Clone() As System.Data.DataSet
    Dim cln As ds760_374 = CType(MyBase.Clone(), ds760_374)
    cln.InitVars()
    Return cln
  End Function
  <System.Diagnostics.DebuggerStepThrough()> _
  Public Class _760_374DataTable
    Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
    Implements System.Collections.IEnumerable
    ''' <summary>
    ''' Cached column references, filled by InitClass when the schema is built in code or by
    ''' InitVars when the columns come from elsewhere. They stay Nothing until one of the two runs.
    ''' </summary>
    Private dcFLAG As DataColumn
    Private dcChiavePadre As DataColumn
    Private dcChiaveCustom As DataColumn
    Private dcChiaveMov As DataColumn
    Private dcAliCampione As DataColumn
    Private dcImpCampione As DataColumn
    Private dcSys_Identity As DataColumn
    Private dcSys_ProcessId As DataColumn
    Private dcSys_UserNumber As DataColumn
    ''' <summary>
    ''' Code-built path; the database settings below are assigned identically in both constructors.
    ''' </summary>
    Friend Sub New()
      MyBase.New("760_374")
      InitClass()
      Me.NomeDatabase = "TELROTRO-2023"
      Me.YearForDbUnico = "2023"
      Me.Schema = ""
      Me.OrdineAggiornamento = 0
      Me.ProgramNs = "lannodor"
    End Sub
    ''' <summary>
    ''' Only the name is taken from table, and no columns are created here. On deserialization the
    ''' DataSet's Merge adds them and InitVars binds the column fields afterwards.
    ''' </summary>
    Friend Sub New(ByVal table As DataTable)
      MyBase.New(table.TableName)
      Me.NomeDatabase = "TELROTRO-2023"
      Me.YearForDbUnico = "2023"
      Me.Schema = ""
      Me.OrdineAggiornamento = 0
      Me.ProgramNs = "lannodor"
    End Sub
    Friend Sub InitVars()
      Me.dcFLAG = MyBase.Columns("FLAG")
      Me.dcChiavePadre = MyBase.Columns("ChiavePadre")
      Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
      Me.dcChiaveMov = MyBase.Columns("ChiaveMov")
      Me.dcAliCampione = MyBase.Columns("AliCampione")
      Me.dcImpCampione = MyBase.Columns("ImpCampione")
      Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
      Me.dcSys_ProcessId = MyBase.Columns("Sys_ProcessId")
      Me.dcSys_UserNumber = MyBase.Columns("Sys_UserNumber")
    End Sub
    Private Sub InitClass()
      ' MaxLength limits the string columns: storing a longer value raises an ArgumentException.
      ' For example, FLAG takes one character and ChiavePadre four.
      Me.dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
      Me.dcFLAG.MaxLength = 1
      MyBase.Columns.Add(Me.dcFLAG)
      Me.dcChiavePadre = New DataColumn("ChiavePadre", GetType(String), Nothing, System.Data.MappingType.Element)
      Me.dcChiavePadre.MaxLength = 4
      ' The "PK" extended property is set only on the three key strings, while the unique
      ' constraint below spans five columns.
      Me.dcChiavePadre.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcChiavePadre)
      Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
      Me.dcChiaveCustom.MaxLength = 3
      Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcChiaveCustom)
      Me.dcChiaveMov = New DataColumn("ChiaveMov", GetType(String), Nothing, System.Data.MappingType.Element)
      Me.dcChiaveMov.MaxLength = 4
      Me.dcChiaveMov.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcChiaveMov)
      Me.dcAliCampione = New DataColumn("AliCampione", GetType(String), Nothing, System.Data.MappingType.Element)
      Me.dcAliCampione.MaxLength = 6
      MyBase.Columns.Add(Me.dcAliCampione)
      Me.dcImpCampione = New DataColumn("ImpCampione", GetType(Long), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcImpCampione)
      ' Rows added without a value get 1, 2, 3 and so on from the seed and step.
      Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(Int32), Nothing, System.Data.MappingType.Element)
      Me.dcSys_Identity.AllowDBNull = False
      Me.dcSys_Identity.AutoIncrement = True
      Me.dcSys_Identity.AutoIncrementSeed = 1
      Me.dcSys_Identity.AutoIncrementStep = 1
      MyBase.Columns.Add(Me.dcSys_Identity)
      Me.dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(Int32), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcSys_ProcessId)
      Me.dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(Int32), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcSys_UserNumber)
      ' The True argument makes this constraint the primary key, in this column order. FindByKey
      ' relies on it, and adding a row that repeats all five values raises a ConstraintException
      ' while constraints are enforced.
      Me.Constraints.Add(New UniqueConstraint("Uqc760_374", New System.Data.DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_ProcessId, Me.dcSys_UserNumber}, True))
    End Sub
    Public ReadOnly Property FLAGColumn() As DataColumn
      Get
        Return Me.dcFLAG
      End Get
    End Property
    Public ReadOnly Property ChiavePadreColumn() As DataColumn
      Get
        Return Me.dcChiavePadre
      End Get
    End Property
    Public ReadOnly Property ChiaveCustomColumn() As DataColumn
      Get
        Return Me.dcChiaveCustom
      End Get
    End Property
    Public ReadOnly Property ChiaveMovColumn() As DataColumn
      Get
        Return Me.dcChiaveMov
      End Get
    End Property
    Public ReadOnly Property AliCampioneColumn() As DataColumn
      Get
        Return Me.dcAliCampione
      End Get
    End Property
    Public ReadOnly Property ImpCampioneColumn() As DataColumn
      Get
        Return Me.dcImpCampione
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
    Public ReadOnly Property Count() As Integer
      Get
        Return MyBase.Rows.Count
      End Get
    End Property
    ''' <summary>
    ''' The cast holds because NewRowFromBuilder makes every row a _760_374Row; an out-of-range
    ''' index throws from Rows.
    ''' </summary>
    Public Default ReadOnly Property Item(ByVal index As Integer) As _760_374Row
      Get
        Return CType(Rows(index), _760_374Row)
      End Get
    End Property
    ''' <summary>
    ''' MyBase.Clone copies the schema; InitVars then binds the clone's column fields to its own
    ''' columns.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataTable
      Dim cln As _760_374DataTable = CType(MyBase.Clone(), _760_374DataTable)
      cln.InitVars()
      Return cln
    End Function
    Public Function New_760_374Row() As _760_374Row
      Return CType(NewRow(), _760_374Row)
    End Function
    Public Sub Remove_760_374Row(ByVal row As _760_374Row)
      Rows.Remove(row)
    End Sub
    ''' <summary>
    ''' The row should come from New_760_374Row on this table; the primary-key constraint is checked
    ''' when it is added.
    ''' </summary>
    Public Sub Add_760_374Row(ByVal row As _760_374Row)
      Rows.Add(row)
    End Sub
    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
      Return Rows.GetEnumerator
    End Function
    ''' <summary>
    ''' These overrides make NewRow and loaded rows instances of _760_374Row, which the casts in
    ''' Item and New_760_374Row need.
    ''' </summary>
    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
      Return New _760_374Row(builder)
    End Function
    Protected Overrides Function GetRowType() As System.Type
      Return GetType(_760_374Row)
    End Function

    ''' <summary>
    ''' Values must follow the constraint's order: ChiavePadre, ChiaveCustom, ChiaveMov,
    ''' Sys_ProcessId, Sys_UserNumber. Returns Nothing when no row matches.
    ''' </summary>
    Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_ProcessId As Integer, ByVal Sys_UserNumber As Integer) As _760_374Row

      Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_ProcessId, Sys_UserNumber}), _760_374Row)

    End Function

  End Class

  <System.Diagnostics.DebuggerStepThrough()> _
  Public Class _760_374Row
    Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
    Private dt760_374 As _760_374DataTable
    ''' <summary>
    ''' Caches the owning typed table; every property reads its column through it, so the row must
    ''' belong to a _760_374DataTable.
    ''' </summary>
    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)
      Me.dt760_374 = CType(Me.Table, _760_374DataTable)
    End Sub
    Public Property FLAG() As String
      Get
        ' Getters and setters go through the base helpers, passing the cell value together with
        ' the column name.
        Return GetFieldString(Me(Me.dt760_374.FLAGColumn), Me.dt760_374.FLAGColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dt760_374.FLAGColumn), Value, Me.dt760_374.FLAGColumn.ColumnName)
      End Set
    End Property
    Public Property ChiavePadre() As String
      Get
        Return GetFieldString(Me(Me.dt760_374.ChiavePadreColumn), Me.dt760_374.ChiavePadreColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dt760_374.ChiavePadreColumn), Value, Me.dt760_374.ChiavePadreColumn.ColumnName)
      End Set
    End Property
    Public Property ChiaveCustom() As String
      Get
        Return GetFieldString(Me(Me.dt760_374.ChiaveCustomColumn), Me.dt760_374.ChiaveCustomColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dt760_374.ChiaveCustomColumn), Value, Me.dt760_374.ChiaveCustomColumn.ColumnName)
      End Set
    End Property
    Public Property ChiaveMov() As String
      Get
        Return GetFieldString(Me(Me.dt760_374.ChiaveMovColumn), Me.dt760_374.ChiaveMovColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dt760_374.ChiaveMovColumn), Value, Me.dt760_374.ChiaveMovColumn.ColumnName)
      End Set
    End Property
    Public Property AliCampione() As String
      Get
        Return GetFieldString(Me(Me.dt760_374.AliCampioneColumn), Me.dt760_374.AliCampioneColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dt760_374.AliCampioneColumn), Value, Me.dt760_374.AliCampioneColumn.ColumnName)
      End Set
    End Property
    Public Property ImpCampione() As Long
      Get
        ' The parameterless getter passes False as the third argument to GetFieldlong.
        Return GetFieldlong(Me(Me.dt760_374.ImpCampioneColumn), Me.dt760_374.ImpCampioneColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dt760_374.ImpCampioneColumn), Value, Me.dt760_374.ImpCampioneColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Same read as ImpCampione, but the caller chooses the flag forwarded to GetFieldlong.
    ''' </summary>
    Public ReadOnly Property ImpCampione(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(Me.dt760_374.ImpCampioneColumn), Me.dt760_374.ImpCampioneColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' The column auto-increments, so setting it explicitly replaces the generated number.
    ''' </summary>
    Public Property Sys_Identity() As Integer
      Get
        Return GetFieldInt(Me(Me.dt760_374.Sys_IdentityColumn), Me.dt760_374.Sys_IdentityColumn.ColumnName)
      End Get
      Set(ByVal Value As Integer)
        Me.SetField(Me(Me.dt760_374.Sys_IdentityColumn), Value, Me.dt760_374.Sys_IdentityColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Sys_ProcessId and Sys_UserNumber are part of the primary key, so changing either must keep
    ''' the five-column combination unique.
    ''' </summary>
    Public Property Sys_ProcessId() As Integer
      Get
        Return GetFieldInt(Me(Me.dt760_374.Sys_ProcessIdColumn), Me.dt760_374.Sys_ProcessIdColumn.ColumnName)
      End Get
      Set(ByVal Value As Integer)
        Me.SetField(Me(Me.dt760_374.Sys_ProcessIdColumn), Value, Me.dt760_374.Sys_ProcessIdColumn.ColumnName)
      End Set
    End Property
    Public Property Sys_UserNumber() As Integer
      Get
        Return GetFieldInt(Me(Me.dt760_374.Sys_UserNumberColumn), Me.dt760_374.Sys_UserNumberColumn.ColumnName)
      End Get
      Set(ByVal Value As Integer)
        Me.SetField(Me(Me.dt760_374.Sys_UserNumberColumn), Value, Me.dt760_374.Sys_UserNumberColumn.ColumnName)
      End Set
    End Property
  End Class


End Class
