' Defines a typed DataSet with a single table, 760_198, plus a matching typed row class. Direct
' construction builds the table and its columns in InitClass. Deserialization rebuilds the table
' from an XML schema string and then rebinds the typed fields with InitVars. The nested table
' class defines the columns and a five-column primary key, and it makes every row a _760_198Row.
' Each row caches its owning table and reads and writes values through that table's column
' properties. Option Strict Off is what lets GetTabellaByType and Item return base-typed objects
' without explicit casts.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

<Serializable, _
System.Diagnostics.DebuggerStepThrough> _
Public Class ds760_198
  Inherits DataSetBase

#Region " Typed DataTables "
  ''' <summary>
  ''' Typed reference to the table in Tables, returned by the _760_198 property; it stays Nothing if
  ''' a deserialized schema lacks the table.
  ''' </summary>
  Private dt760_198 As _760_198DataTable

#End Region

  ' COSTRUTTORE 
  Public Sub New()
    InitClass()
  End Sub

#Region " Infrastructure "
  ''' <summary>
  ''' Deserialization constructor: it restores the schema from the "XmlSchema" entry, then
  ''' GetSerializationData loads the data itself.
  ''' </summary>
  Protected Sub New( _
     ByVal info As System.Runtime.Serialization.SerializationInfo, _
    ByVal context As System.Runtime.Serialization.StreamingContext)
    Dim strSchema As String = _
        CType(info.GetValue("XmlSchema", GetType(System.String)), String)

    ' With no schema stored, the dataset is built fresh, exactly as the public constructor does.
    If Not (strSchema Is Nothing) Then
      Dim ds As New DataSet()
      ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))

#Region "760_198"
      If Not (ds.Tables("760_198") Is Nothing) Then
        ' The table is created empty here; its columns arrive through the Merge below with
        ' MissingSchemaAction.Add, which is why InitVars must run only after the merge.
        Me.Tables.Add(New _760_198DataTable(ds.Tables("760_198")))
      End If
#End Region

      Me.DataSetName = ds.DataSetName
      Me.EnforceConstraints = ds.EnforceConstraints
      Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
      InitVars()
    Else
      InitClass()
    End If
    GetSerializationData(info, context)
  End Sub

  ''' <summary>
  ''' Re-reads the table and column references by name from Tables, so it must follow any operation
  ''' that replaces or repopulates the schema, such as deserialization or Clone.
  ''' </summary>
  Friend Sub InitVars()

#Region "760_198"

    dt760_198 = CType(Me.Tables("760_198"), _760_198DataTable)
    If Not (dt760_198 Is Nothing) Then
      dt760_198.InitVars()
    End If

#End Region

  End Sub

  Private Sub InitClass()
    Me.DataSetName = "ds760_198"
    Me.EnforceConstraints = True

#Region "760_198"
    dt760_198 = New _760_198DataTable()
    Me.Tables.Add(dt760_198)
#End Region

  End Sub

  ''' <summary>
  ''' Returning False here and in ShouldSerializeRelations keeps the Tables and Relations properties
  ''' out of serialization, so they are restored only through the schema path in the deserialization
  ''' constructor.
  ''' </summary>
  Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function

  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function
#End Region

  ''' <summary>
  ''' Compares exact runtime types, so a subclass of the requested type does not match; it returns
  ''' Nothing when no table matches.
  ''' </summary>
  Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
    For Each dt As DataTable In Tables
      If objtype.Equals(dt.GetType) Then
        Return dt
      End If
    Next
    Return Nothing
  End Function

  Public ReadOnly Property _760_198() As _760_198DataTable
    Get
      Return dt760_198
    End Get
  End Property

  Public Overrides Function Clone() As DataSet
    ' The copy holds its own table objects, so InitVars rebinds its typed fields to them.
    Dim objdataset As ds760_198 = CType(MyBase.Clone(), ds760_198)
    objdataset.InitVars()
    Return objdataset

  End Function

#Region "760_198"

  <System.Diagnostics.DebuggerStepThrough()> _
  Public Class _760_198DataTable
    Inherits DataTableBase
    Implements System.Collections.IEnumerable

#Region " Columns "
    Private dcFLAG As System.Data.DataColumn
    Private dcChiavePadre As System.Data.DataColumn
    Private dcChiaveCustom As System.Data.DataColumn
    Private dcChiaveMov As System.Data.DataColumn
    Private dcCodFis As System.Data.DataColumn
    Private dcAltriOneri As System.Data.DataColumn
    Private dcErogazioni As System.Data.DataColumn
    Private dcSys_Identity As System.Data.DataColumn
    Private dcSys_ProcessId As System.Data.DataColumn
    Private dcSys_UserNumber As System.Data.DataColumn
#End Region

    ''' <summary>
    ''' Both constructors assign the same base properties, so a table built either way carries the
    ''' same settings; only this one creates columns.
    ''' </summary>
    Friend Sub New()
      MyBase.New("760_198")
      InitClass()
      NomeDatabase = "BNSTUDIO-2023"
      YearForDbUnico = "2023"
      Schema = ""
      OrdineAggiornamento = 0
      ProgramNs = "lannodor"
    End Sub

    ''' <summary>
    ''' Takes only the name from the given table; columns are added later by the dataset's Merge,
    ''' and InitVars binds them afterwards.
    ''' </summary>
    Friend Sub New(ByVal table As System.Data.DataTable)
      MyBase.New(table.TableName)
      NomeDatabase = "BNSTUDIO-2023"
      YearForDbUnico = "2023"
      Schema = ""
      OrdineAggiornamento = 0
      ProgramNs = "lannodor"
    End Sub

    ''' <summary>
    ''' Lookups are by column name; a missing column leaves its field Nothing.
    ''' </summary>
    Friend Sub InitVars()

#Region " Columns "
      dcFLAG = MyBase.Columns("FLAG")
      dcChiavePadre = MyBase.Columns("ChiavePadre")
      dcChiaveCustom = MyBase.Columns("ChiaveCustom")
      dcChiaveMov = MyBase.Columns("ChiaveMov")
      dcCodFis = MyBase.Columns("CodFis")
      dcAltriOneri = MyBase.Columns("AltriOneri")
      dcErogazioni = MyBase.Columns("Erogazioni")
      dcSys_Identity = MyBase.Columns("Sys_Identity")
      dcSys_ProcessId = MyBase.Columns("Sys_ProcessId")
      dcSys_UserNumber = MyBase.Columns("Sys_UserNumber")


#End Region

    End Sub

    Private Sub InitClass()

#Region " Columns "
      '--- Column 
      dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
      ' String columns reject values longer than MaxLength, e.g. FLAG holds one character and
      ' CodFis eleven.
      dcFLAG.MaxLength = 1
      MyBase.Columns.Add(dcFLAG)

      dcChiavePadre = New System.Data.DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcChiavePadre.MaxLength = 4
      ' Only the three Chiave columns carry the "PK" extended property, although the primary key
      ' below also includes Sys_ProcessId and Sys_UserNumber.
      dcChiavePadre.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(dcChiavePadre)

      dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcChiaveCustom.MaxLength = 3
      dcChiaveCustom.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(dcChiaveCustom)

      dcChiaveMov = New System.Data.DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcChiaveMov.MaxLength = 4
      dcChiaveMov.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(dcChiaveMov)

      dcCodFis = New System.Data.DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcCodFis.MaxLength = 11
      MyBase.Columns.Add(dcCodFis)

      dcAltriOneri = New System.Data.DataColumn("AltriOneri", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcAltriOneri)

      dcErogazioni = New System.Data.DataColumn("Erogazioni", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcErogazioni)

      dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      dcSys_Identity.AllowDBNull = False
      ' Each added row gets the next number, e.g. 1, 2, 3, independent of the key columns.
      dcSys_Identity.AutoIncrement = True
      dcSys_Identity.AutoIncrementSeed = 1
      dcSys_Identity.AutoIncrementStep = 1
      MyBase.Columns.Add(dcSys_Identity)

      dcSys_ProcessId = New System.Data.DataColumn("Sys_ProcessId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcSys_ProcessId)

      dcSys_UserNumber = New System.Data.DataColumn("Sys_UserNumber", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcSys_UserNumber)

      ' The final True makes this the table's primary key, which also forbids nulls in all five
      ' columns, so each must be set before a row is added; a repeated combination throws a
      ' ConstraintException on add.
      Me.Constraints.Add( _
              New System.Data.UniqueConstraint( _
                           "Uqc760_198", _
                                      New System.Data.DataColumn() { _
                                                                    dcChiavePadre, _
                               dcChiaveCustom, _
                               dcChiaveMov, _
                               dcSys_ProcessId, _
                               dcSys_UserNumber}, True))

#End Region

    End Sub

#Region " Columns properties "
    '-- FLAG
    Public ReadOnly Property FLAGColumn() As DataColumn
      Get
        Return dcFLAG
      End Get
    End Property
    '-- ChiavePadre
    Public ReadOnly Property ChiavePadreColumn() As DataColumn
      Get
        Return dcChiavePadre
      End Get
    End Property
    '-- ChiaveCustom
    Public ReadOnly Property ChiaveCustomColumn() As DataColumn
      Get
        Return dcChiaveCustom
      End Get
    End Property
    '-- ChiaveMov
    Public ReadOnly Property ChiaveMovColumn() As DataColumn
      Get
        Return dcChiaveMov
      End Get
    End Property
    '-- CodFis
    Public ReadOnly Property CodFisColumn() As DataColumn
      Get
        Return dcCodFis
      End Get
    End Property
    '-- AltriOneri
    Public ReadOnly Property AltriOneriColumn() As DataColumn
      Get
        Return dcAltriOneri
      End Get
    End Property
    '-- Erogazioni
    Public ReadOnly Property ErogazioniColumn() As DataColumn
      Get
        Return dcErogazioni
      End Get
    End Property
    '-- Sys_Identity
    Public ReadOnly Property Sys_IdentityColumn() As DataColumn
      Get
        Return dcSys_Identity
      End Get
    End Property

    '-- Sys_ProcessId
    Public ReadOnly Property Sys_ProcessIdColumn() As DataColumn
      Get
        Return dcSys_ProcessId
      End Get
    End Property

    '-- Sys_UserNumber
    Public ReadOnly Property Sys_UserNumberColumn() As DataColumn
      Get
        Return dcSys_UserNumber
      End Get
    End Property

#End Region

    Public ReadOnly Property Count() As Integer
      Get
        ' Counts every row in the collection, including rows in the Deleted state.
        Return Rows.Count
      End Get
    End Property

    Public Default ReadOnly Property Item(ByVal index As Integer) As _760_198Row
      Get
        ' The implicit cast works because NewRowFromBuilder makes every row a _760_198Row; an
        ' index outside 0 to Count - 1 throws.
        Return Rows(index)
      End Get
    End Property

    ''' <summary>
    ''' Same rebinding as the dataset's Clone, so the column properties of the copy point at its own
    ''' columns.
    ''' </summary>
    Public Overrides Function Clone() As DataTable
      Dim dt As _760_198DataTable
      dt = CType(MyBase.Clone, _760_198DataTable)
      dt.InitVars()
      Return dt
    End Function

    ''' <summary>
    ''' The row is detached until Add_760_198Row is called. Setting bridator key values first lets the
    ''' unique check run on add.
    ''' </summary>
    Public Function New_760_198Row() As _760_198Row
      Return CType(Me.NewRow, _760_198Row)
    End Function

    Public Sub Remove_760_198Row(ByVal row As _760_198Row)
      ' Removes the row outright instead of marking it Deleted, so the removal does not show up
      ' among pending changes.
      Rows.Remove(row)
    End Sub

    Public Sub Add_760_198Row(ByVal row As _760_198Row)
      Rows.Add(row)
    End Sub

    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
      Return Rows.GetEnumerator
    End Function

    ''' <summary>
    ''' Every row that NewRow creates, and every row loaded into the table, comes through here, so
    ''' all rows carry the typed accessors.
    ''' </summary>
    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
      Return New _760_198Row(builder)
    End Function

    Protected Overrides Function GetRowType() As System.Type
      Return GetType(_760_198Row)
    End Function

    ''' <summary>
    ''' Argument order must match the order of the primary key columns: ChiavePadre, ChiaveCustom,
    ''' ChiaveMov, Sys_ProcessId, Sys_UserNumber. It returns Nothing when no row has those values.
    ''' </summary>
    Public Function FindByKey(ByVal ChiavePadre As String, _
                              ByVal ChiaveCustom As String, _
                              ByVal ChiaveMov As String, _
                              ByVal Sys_ProcessId As System.Int32, _
                              ByVal Sys_UserNumber As System.Int32) As _760_198Row
      Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_ProcessId, Sys_UserNumber}), _760_198Row)
    End Function

  End Class

  <System.Diagnostics.DebuggerStepThrough()> _
  Public Class _760_198Row
    Inherits DataRowBase

    ''' <summary>
    ''' Cached once at construction, so each property reaches its column through the owning table
    ''' without casting Me.Table each time.
    ''' </summary>
    Private dt760_198 As _760_198DataTable

    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)
      dt760_198 = CType(Me.Table, _760_198DataTable)
    End Sub


    Public Property FLAG() As String
      Get
        ' Passes both the raw value and the column name to the base helper, which produces the
        ' String result.
        Return GetFieldString(Me(dt760_198.FLAGColumn), dt760_198.FLAGColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_198.FLAGColumn), Value, dt760_198.FLAGColumn.ColumnName)
      End Set
    End Property


    Public Property ChiavePadre() As String
      Get
        Return GetFieldString(Me(dt760_198.ChiavePadreColumn), dt760_198.ChiavePadreColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_198.ChiavePadreColumn), Value, dt760_198.ChiavePadreColumn.ColumnName)
      End Set
    End Property

    Public Property ChiaveCustom() As String
      Get
        Return GetFieldString(Me(dt760_198.ChiaveCustomColumn), dt760_198.ChiaveCustomColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_198.ChiaveCustomColumn), Value, dt760_198.ChiaveCustomColumn.ColumnName)
      End Set
    End Property

    Public Property ChiaveMov() As String
      Get
        Return GetFieldString(Me(dt760_198.ChiaveMovColumn), dt760_198.ChiaveMovColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_198.ChiaveMovColumn), Value, dt760_198.ChiaveMovColumn.ColumnName)
      End Set
    End Property

    Public Property CodFis() As String
      Get
        Return GetFieldString(Me(dt760_198.CodFisColumn), dt760_198.CodFisColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_198.CodFisColumn), Value, dt760_198.CodFisColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Equivalent to AltriOneri(False); the read-only overload below passes the caller's flag to
    ''' GetFieldlong instead.
    ''' </summary>
    Public Property AltriOneri() As Int64
      Get
        Return GetFieldlong(Me(dt760_198.AltriOneriColumn), dt760_198.AltriOneriColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_198.AltriOneriColumn), Value, dt760_198.AltriOneriColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property AltriOneri(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_198.AltriOneriColumn), dt760_198.AltriOneriColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Same pattern as AltriOneri: the parameterless getter fixes the flag to False, and the
    ''' overload below takes it from the caller.
    ''' </summary>
    Public Property Erogazioni() As Int64
      Get
        Return GetFieldlong(Me(dt760_198.ErogazioniColumn), dt760_198.ErogazioniColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_198.ErogazioniColumn), Value, dt760_198.ErogazioniColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property Erogazioni(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_198.ErogazioniColumn), dt760_198.ErogazioniColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Normally left to the auto-increment; a value set here replaces the generated number for this
    ''' row.
    ''' </summary>
    Public Property Sys_Identity() As Integer
      Get
        Return GetFieldInt(Me(dt760_198.Sys_IdentityColumn), dt760_198.Sys_IdentityColumn.ColumnName)
      End Get
      Set(ByVal Value As Integer)
        SetField(Me(dt760_198.Sys_IdentityColumn), Value, dt760_198.Sys_IdentityColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Part of the primary key, so changing it on an added row re-runs the uniqueness check against
    ''' the other rows.
    ''' </summary>
    Public Property Sys_ProcessId() As Integer
      Get
        Return GetFieldInt(Me(dt760_198.Sys_ProcessIdColumn), dt760_198.Sys_ProcessIdColumn.ColumnName)
      End Get
      Set(ByVal Value As Integer)
        SetField(Me(dt760_198.Sys_ProcessIdColumn), Value, dt760_198.Sys_ProcessIdColumn.ColumnName)
      End Set
    End Property

    Public Property Sys_UserNumber() As Integer
      Get
        Return GetFieldInt(Me(dt760_198.Sys_UserNumberColumn), dt760_198.Sys_UserNumberColumn.ColumnName)
      End Get
      Set(ByVal Value As Integer)
        SetField(Me(dt760_198.Sys_UserNumberColumn), Value, dt760_198.Sys_UserNumberColumn.ColumnName)
      End Set
    End Property

  End Class

#End Region

End Class
