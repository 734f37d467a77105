' Defines a typed DataSet with one table, 760_376, plus a typed table class and a typed row class.
' The outer set creates or rebuilds the table and keeps a reference to it in a field. The table
' builds its eight columns and a five-column primary key in InitClass, or binds columns that
' already exist by name in InitVars. Rows reach their values through the owning table's column
' fields. The set's Clone and its deserialization constructor both call InitVars, because those
' paths produce tables whose fields are not yet bound.
Imports Bridator.Framework.Base.Serv_DefBase
<Serializable()> _
<Diagnostics.DebuggerStepThrough()> _
Public Class ds760_376
  Inherits DataSetBase

  ''' <summary>
  ''' Reference to the typed table, set by InitClass or InitVars and returned by the _760_376
  ''' property.
  ''' </summary>
  Private dt760_376 As _760_376DataTable


  Public Sub New()
    MyBase.New()
    InitClass()
  End Sub

  Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
    ' Reads the schema string stored under the XmlSchema key; when it is Nothing, the Else branch
    ' builds the set from scratch instead.
    Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
    If strSchema IsNot Nothing Then
      Dim ds As New DataSet()
      ds.ReadXmlSchema(New Xml.XmlTextReader(New IO.StringReader(strSchema)))
      If ds.Tables("760_376") IsNot Nothing Then
        ' This table constructor adds no columns. Bridator columns arrive through the Merge below, so
        ' InitVars has to run after the Merge, or the typed column fields stay Nothing.
        Tables.Add(New _760_376DataTable(ds.Tables("760_376")))
      End If

      ' The name and constraint flag come from the serialized schema, not from InitClass, so they
      ' match the serialized set.
      DataSetName = ds.DataSetName
      EnforceConstraints = ds.EnforceConstraints
      ' MissingSchemaAction.Add creates the schema's columns in the matching table, which was
      ' added empty just above.
      Merge(ds, False, System.Data.MissingSchemaAction.Add)
      InitVars()
    Else
      InitClass()
    End If
    ' Restores the serialized data into the tables prepared above, which is why it comes after the
    ' schema work on both branches.
    GetSerializationData(info, context)
  End Sub

  Friend Sub InitVars()
    ' Looks the table up by name; if the set holds no table of that name, the field becomes
    ' Nothing and the table-level InitVars is skipped.
    dt760_376 = CType(Tables("760_376"), _760_376DataTable)
    If dt760_376 IsNot Nothing Then dt760_376.InitVars()
  End Sub
  ''' <summary>
  ''' Builds a fresh set; the table constructor runs its own InitClass, so all columns and the key
  ''' exist before the table is added.
  ''' </summary>
  Private Sub InitClass()
    DataSetName = "ds760_376"
    EnforceConstraints = True

    dt760_376 = New _760_376DataTable
    Tables.Add(dt760_376)

  End Sub

  ''' <summary>
  ''' Returning False stops designer serialization from writing the Tables collection; the
  ''' constructors recreate the table instead.
  ''' </summary>
  Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function

  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function

  ''' <summary>
  ''' Compares runtime types with Is, so only an exact type matches, not a base or derived type.
  ''' Returns the first match, or Nothing when no table matches; for example, passing
  ''' GetType(_760_376DataTable) returns this set's typed table.
  ''' </summary>
  Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
    Dim dt As DataTable
    For Each dt In Tables
      If dt.GetType Is objtype Then
        Return dt
      End If
    Next
    Return Nothing
  End Function

  Public ReadOnly Property _760_376() As _760_376DataTable
    Get
      Return dt760_376
    End Get
  End Property

  Public Overrides Function Clone() As DataSet
    ' MyBase.Clone copies the structure without rows; InitVars then points the field at the
    ' clone's own table.
    Dim objds As ds760_376 = CType(MyBase.Clone, ds760_376)
    objds.InitVars()
    Return objds
  End Function

  <Diagnostics.DebuggerStepThrough()> _
  Public Class _760_376DataTable
    Inherits DataTableBase
    Implements System.Collections.IEnumerable

    ''' <summary>
    ''' Column fields, filled by InitClass for a new table or by InitVars when the columns already
    ''' exist.
    ''' </summary>
    Private dcFLAG As DataColumn
    Private dcChiavePadre As DataColumn
    Private dcChiaveCustom As DataColumn
    Private dcChiaveMov As DataColumn
    Private dcNumRifTransf As DataColumn
    Private dcSys_Identity As DataColumn
    Private dcSys_ProcessId As DataColumn
    Private dcSys_UserNumber As DataColumn

    Friend Sub New()
      MyBase.New("760_376")
      InitClass()
      ' These settings are identical in both constructors, so a table rebuilt from a serialized
      ' schema carries the same values as a new one.
      NomeDatabase = "BNSTUDIO-2023"
      YearForDbUnico = "2023"
      Schema = ""
      OrdineAggiornamento = 0
      ProgramNs = "lannodor"
    End Sub

    Friend Sub New(ByVal table As DataTable)
      ' Only the name of the passed table is used; its columns and rows are not copied here.
      MyBase.New(table.TableName)
      NomeDatabase = "BNSTUDIO-2023"
      YearForDbUnico = "2023"
      Schema = ""
      OrdineAggiornamento = 0
      ProgramNs = "lannodor"
    End Sub

    ''' <summary>
    ''' Binds the typed fields to columns by name. Call it after columns are added or merged in,
    ''' because a name not found leaves bridator field Nothing.
    ''' </summary>
    Friend Sub InitVars()
      dcFLAG = Columns("FLAG")
      dcChiavePadre = Columns("ChiavePadre")
      dcChiaveCustom = Columns("ChiaveCustom")
      dcChiaveMov = Columns("ChiaveMov")
      dcNumRifTransf = Columns("NumRifTransf")
      dcSys_Identity = Columns("Sys_Identity")
      dcSys_ProcessId = Columns("Sys_ProcessId")
      dcSys_UserNumber = Columns("Sys_UserNumber")
    End Sub
    Private Sub InitClass()

      dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
      ' A string longer than MaxLength is rejected when assigned; FLAG accepts one character, so
      ' assigning a two-character value throws.
      dcFLAG.MaxLength = 1
      Columns.Add(dcFLAG)


      dcChiavePadre = New DataColumn("ChiavePadre", GetType(String), Nothing, System.Data.MappingType.Element)
      dcChiavePadre.MaxLength = 4
      ' The PK extended property marks ChiavePadre, ChiaveCustom and ChiaveMov. Sys_ProcessId and
      ' Sys_UserNumber are in the primary key below but carry no such marker.
      dcChiavePadre.ExtendedProperties.Add("PK", True)
      Columns.Add(dcChiavePadre)


      dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
      dcChiaveCustom.MaxLength = 3
      dcChiaveCustom.ExtendedProperties.Add("PK", True)
      Columns.Add(dcChiaveCustom)


      dcChiaveMov = New DataColumn("ChiaveMov", GetType(String), Nothing, System.Data.MappingType.Element)
      dcChiaveMov.MaxLength = 4
      dcChiaveMov.ExtendedProperties.Add("PK", True)
      Columns.Add(dcChiaveMov)


      dcNumRifTransf = New DataColumn("NumRifTransf", GetType(String), Nothing, System.Data.MappingType.Element)
      dcNumRifTransf.MaxLength = 17
      Columns.Add(dcNumRifTransf)


      dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
      ' AutoIncrement gives rows 1, 2, 3 in the order this table creates them. The column is not
      ' in the primary key, so FindByKey never uses it.
      dcSys_Identity.AllowDBNull = False
      dcSys_Identity.AutoIncrement = True
      dcSys_Identity.AutoIncrementSeed = 1
      dcSys_Identity.AutoIncrementStep = 1
      Columns.Add(dcSys_Identity)


      ' Sys_ProcessId and Sys_UserNumber leave AllowDBNull at its default, but joining the primary
      ' key below makes them non-nullable.
      dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(Integer), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcSys_ProcessId)


      dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(Integer), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcSys_UserNumber)

      ' The final True makes this the primary key. FindByKey passes bridator values in this same
      ' column order, so reordering these columns breaks lookups. Adding a row that repeats all
      ' five values throws a ConstraintException while constraints are enforced.
      Constraints.Add(New System.Data.UniqueConstraint("Uqc760_376", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcChiaveMov, dcSys_ProcessId, dcSys_UserNumber}, True))

    End Sub

    Public ReadOnly Property FLAGColumn() As DataColumn
      Get
        Return dcFLAG
      End Get
    End Property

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

    Public ReadOnly Property ChiaveMovColumn() As DataColumn
      Get
        Return dcChiaveMov
      End Get
    End Property

    Public ReadOnly Property NumRifTransfColumn() As DataColumn
      Get
        Return dcNumRifTransf
      End Get
    End Property

    Public ReadOnly Property Sys_IdentityColumn() As DataColumn
      Get
        Return dcSys_Identity
      End Get
    End Property

    Public ReadOnly Property Sys_ProcessIdColumn() As DataColumn
      Get
        Return dcSys_ProcessId
      End Get
    End Property

    Public ReadOnly Property Sys_UserNumberColumn() As DataColumn
      Get
        Return dcSys_UserNumber
      End Get
    End Property

    ''' <summary>
    ''' Counts every row in the collection, including rows marked Deleted whose changes are not yet
    ''' accepted.
    ''' </summary>
    Public ReadOnly Property Count() As Integer
      Get
        Return Rows.Count
      End Get
    End Property

    ''' <summary>
    ''' An index outside 0 to Count - 1 throws from the row collection. The cast holds because
    ''' NewRowFromBuilder only creates _760_376Row instances.
    ''' </summary>
    Public Default ReadOnly Property Item(ByVal index As Integer) As _760_376Row
      Get
        Return CType(Rows(index), _760_376Row)
      End Get
    End Property

    Public Overrides Function Clone() As DataTable
      ' InitVars rebinds the column fields by name to the clone's own columns, so the clone's
      ' accessors do not keep using the source table's columns.
      Dim objdt As _760_376DataTable = CType(MyBase.Clone, _760_376DataTable)
      objdt.InitVars()
      Return objdt
    End Function

    Public Function New_760_376Row() As _760_376Row
      ' NewRow returns a detached row with the next Sys_Identity value; it joins the table only
      ' through Add_760_376Row.
      Return CType(NewRow, _760_376Row)
    End Function

    Public Sub Remove_760_376Row(ByVal row As _760_376Row)
      ' Rows.Remove takes the row out of the collection instead of marking it Deleted, so no
      ' pending change is left for it.
      Rows.Remove(row)
    End Sub

    Public Sub Add_760_376Row(ByVal row As _760_376Row)
      ' Adding fails if the row already belongs to a table, or if any primary-key column holds a
      ' null.
      Rows.Add(row)
    End Sub

    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
      Return Rows.GetEnumerator
    End Function

    ''' <summary>
    ''' Makes every row this table creates a _760_376Row, which the casts in Item, New_760_376Row
    ''' and FindByKey rely on.
    ''' </summary>
    Protected Overloads Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
      Return New _760_376Row(builder)
    End Function

    Protected Overrides Function GetRowType() As System.Type
      Return GetType(_760_376Row)
    End Function

    Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_ProcessId As Integer, ByVal Sys_UserNumber As Integer) As _760_376Row
      ' Rows.Find searches the primary key and returns Nothing when no row matches.
      Return CType(Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_ProcessId, Sys_UserNumber}), _760_376Row)
    End Function
  End Class

  <Diagnostics.DebuggerStepThrough()> _
  Public Class _760_376Row
    Inherits DataRowBase

    Private dt760_376 As _760_376DataTable

    ''' <summary>
    ''' Caches the owning table so the property accessors can reach bridator typed columns.
    ''' </summary>
    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)
      dt760_376 = CType(Table, _760_376DataTable)
    End Sub

    Public Property FLAG() As String
      Get
        ' Each accessor reaches its column through the table's typed property, so on a table whose
        ' InitVars never ran the column is Nothing and the row indexer throws. The current value
        ' and the column name both go to the base-class helpers.
        Return GetFieldString(Me(dt760_376.FLAGColumn), dt760_376.FLAGColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_376.FLAGColumn), Value, dt760_376.FLAGColumn.ColumnName)
      End Set
    End Property

    Public Property ChiavePadre() As String
      Get
        Return GetFieldString(Me(dt760_376.ChiavePadreColumn), dt760_376.ChiavePadreColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_376.ChiavePadreColumn), Value, dt760_376.ChiavePadreColumn.ColumnName)
      End Set
    End Property

    Public Property ChiaveCustom() As String
      Get
        Return GetFieldString(Me(dt760_376.ChiaveCustomColumn), dt760_376.ChiaveCustomColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_376.ChiaveCustomColumn), Value, dt760_376.ChiaveCustomColumn.ColumnName)
      End Set
    End Property

    Public Property ChiaveMov() As String
      Get
        Return GetFieldString(Me(dt760_376.ChiaveMovColumn), dt760_376.ChiaveMovColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_376.ChiaveMovColumn), Value, dt760_376.ChiaveMovColumn.ColumnName)
      End Set
    End Property

    Public Property NumRifTransf() As String
      Get
        Return GetFieldString(Me(dt760_376.NumRifTransfColumn), dt760_376.NumRifTransfColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_376.NumRifTransfColumn), Value, dt760_376.NumRifTransfColumn.ColumnName)
      End Set
    End Property

    Public Property Sys_Identity() As Integer
      Get
        ' The value is assigned by AutoIncrement when the row is created; this setter overwrites
        ' it.
        Return GetFieldInt(Me(dt760_376.Sys_IdentityColumn), dt760_376.Sys_IdentityColumn.ColumnName)
      End Get
      Set(ByVal Value As Integer)
        SetField(Me(dt760_376.Sys_IdentityColumn), Value, dt760_376.Sys_IdentityColumn.ColumnName)
      End Set
    End Property

    Public Property Sys_ProcessId() As Integer
      Get
        Return GetFieldInt(Me(dt760_376.Sys_ProcessIdColumn), dt760_376.Sys_ProcessIdColumn.ColumnName)
      End Get
      Set(ByVal Value As Integer)
        SetField(Me(dt760_376.Sys_ProcessIdColumn), Value, dt760_376.Sys_ProcessIdColumn.ColumnName)
      End Set
    End Property

    Public Property Sys_UserNumber() As Integer
      Get
        Return GetFieldInt(Me(dt760_376.Sys_UserNumberColumn), dt760_376.Sys_UserNumberColumn.ColumnName)
      End Get
      Set(ByVal Value As Integer)
        SetField(Me(dt760_376.Sys_UserNumberColumn), Value, dt760_376.Sys_UserNumberColumn.ColumnName)
      End Set
    End Property

  End Class

End Class
