Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Collections


<Serializable(), _
  DebuggerStepThrough()> _
  Public Class ds760_459
  Inherits DataSetBase


  Private dt760_459 As _760_459DataTable

  Public Sub New()
    MyBase.New()

    InitClass()
  End Sub 'New

  ' Contructor for deserialization
  Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
    MyBase.New()

    'Prendo il DataSetSchema (quello della Classe concreta)
    Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
    If Not (strSchema Is Nothing) Then
      Dim ds As DataSet = New DataSet

      Dim xtr As Xml.XmlTextReader = New Xml.XmlTextReader(New IO.StringReader(strSchema))
      xtr.XmlResolver = Nothing
      ds.ReadXmlSchema(xtr)
      If (Not (ds.Tables("760_459")) Is Nothing) Then Me.Tables.Add(New _760_459DataTable(ds.Tables("760_459")))
      Me.DataSetName = ds.DataSetName
      Me.EnforceConstraints = ds.EnforceConstraints
      MyBase.Merge(ds, False, System.Data.MissingSchemaAction.Add)
      InitVars()
    Else
      InitClass()
    End If
    GetSerializationData(info, context)
  End Sub 'New


  Friend Sub InitVars()
    dt760_459 = CType(Me.Tables("760_459"), _760_459DataTable)
    If (Not (dt760_459) Is Nothing) Then dt760_459.InitVars()
  End Sub 'InitVars

  Private Sub InitClass()
    Me.DataSetName = "ds760_459"
    Me.EnforceConstraints = True

    dt760_459 = New _760_459DataTable
    Me.Tables.Add(dt760_459)

  End Sub 'InitClass

  Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function 'ShouldSerializeTables

  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function

  Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
    Dim dt As DataTable
    For Each dt In Me.Tables
      If dt.GetType.Equals(objtype) Then Return DirectCast(dt, DataTableBase)
    Next
    Return Nothing
  End Function

  Public ReadOnly Property _760_459() As _760_459DataTable
    Get
      Return dt760_459
    End Get
  End Property


  Public Overrides Function Clone() As DataSet
    Dim cln As ds760_459 = CType(MyBase.Clone, ds760_459)
    cln.InitVars()
    Return cln
  End Function


  <DebuggerStepThrough()> _
  Public Class _760_459DataTable
    Inherits DataTableBase
    Implements IEnumerable

    Private dcFLAG As DataColumn
    Private dcChiavePadre As DataColumn
    Private dcChiaveCustom As DataColumn
    Private dcChiaveMov As DataColumn
    Private dcCodAliCampione As DataColumn
    Private dcProdEuroCampione As DataColumn
    Private dcProdFranchiCampione As DataColumn
    Private dcSys_Identity As DataColumn
    Private dcSys_ProcessId As DataColumn
    Private dcSys_UserNumber As DataColumn

    Friend Sub New()
      MyBase.New("760_459")
      InitClass()
      Me.NomeDatabase = "TELROTRO-2023"
      Me.YearForDbUnico = "2023"
      Me.Schema = ""
      Me.OrdineAggiornamento = 0
      Me.ProgramNs = "lannodor"
    End Sub 'New

    Friend Sub New(ByVal table As DataTable)
      MyBase.New(table.TableName)
      Me.NomeDatabase = "TELROTRO-2023"
      Me.YearForDbUnico = "2023"
      Me.Schema = ""
      Me.OrdineAggiornamento = 0
      Me.ProgramNs = "lannodor"
    End Sub 'New

    Friend Sub InitVars()
      dcFLAG = MyBase.Columns("FLAG")
      dcChiavePadre = MyBase.Columns("ChiavePadre")
      dcChiaveCustom = MyBase.Columns("ChiaveCustom")
      dcChiaveMov = MyBase.Columns("ChiaveMov")
      dcCodAliCampione = MyBase.Columns("CodAliCampione")
      dcProdEuroCampione = MyBase.Columns("ProdEuroCampione")
      dcProdFranchiCampione = MyBase.Columns("ProdFranchiCampione")
      dcSys_Identity = MyBase.Columns("Sys_Identity")
      dcSys_ProcessId = MyBase.Columns("Sys_ProcessId")
      dcSys_UserNumber = MyBase.Columns("Sys_UserNumber")
    End Sub 'InitVars

    Private Sub InitClass()
      Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcFLAG.MaxLength = 1
      MyBase.Columns.Add(Me.dcFLAG)

      Me.dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcChiavePadre.MaxLength = 4
      Me.dcChiavePadre.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcChiavePadre)

      Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcChiaveCustom.MaxLength = 3
      Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcChiaveCustom)

      Me.dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcChiaveMov.MaxLength = 4
      Me.dcChiaveMov.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcChiaveMov)

      Me.dcCodAliCampione = New DataColumn("CodAliCampione", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcCodAliCampione.MaxLength = 6
      MyBase.Columns.Add(Me.dcCodAliCampione)

      Me.dcProdEuroCampione = New DataColumn("ProdEuroCampione", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcProdEuroCampione)

      Me.dcProdFranchiCampione = New DataColumn("ProdFranchiCampione", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcProdFranchiCampione)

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
      Me.Constraints.Add(New UniqueConstraint("Uqc760_459", New DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_ProcessId, Me.dcSys_UserNumber}, True))

    End Sub 'InitClass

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

    Public ReadOnly Property CodAliCampioneColumn() As DataColumn
      Get
        Return dcCodAliCampione
      End Get
    End Property

    Public ReadOnly Property ProdEuroCampioneColumn() As DataColumn
      Get
        Return dcProdEuroCampione
      End Get
    End Property

    Public ReadOnly Property ProdFranchiCampioneColumn() As DataColumn
      Get
        Return dcProdFranchiCampione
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


    Public ReadOnly Property Count() As Integer
      Get
        Return MyBase.Rows.Count
      End Get
    End Property

    Public Default ReadOnly Property Item(ByVal index As Integer) As _760_459Row
      Get
        Return CType(MyBase.Rows(index), _760_459Row)
      End Get
    End Property

    Public Overrides Function Clone() As DataTable
      Dim cln As _760_459DataTable = CType(MyBase.Clone(), _760_459DataTable)
      cln.InitVars()
      Return cln
    End Function

    Public Function New_760_459Row() As _760_459Row
      Return CType(MyBase.NewRow, _760_459Row)
    End Function

    Public Sub Remove_760_459Row(ByVal row As _760_459Row)
      MyBase.Rows.Remove(row)
    End Sub

    Public Sub Add_760_459Row(ByVal row As _760_459Row)
      MyBase.Rows.Add(row)
    End Sub

    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
      Return MyBase.Rows.GetEnumerator
    End Function

    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
      Return New _760_459Row(builder)
    End Function 'NewRowFromBuilder

    Protected Overrides Function GetRowType() As Type
      Return GetType(_760_459Row)
    End Function 'GetRowType

    Public Function FindByKey(ByVal ChiavePadre As System.String, ByVal ChiaveCustom As System.String, ByVal ChiaveMov As System.String, ByVal Sys_ProcessId As System.Int32, ByVal Sys_UserNumber As System.Int32) As _760_459Row
      Return CType(MyBase.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_ProcessId, Sys_UserNumber}), _760_459Row)
    End Function

  End Class 'class _760_459DataTable

  <DebuggerStepThrough()> _
  Public Class _760_459Row
    Inherits DataRowBase

    Private dt760_459 As _760_459DataTable

    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)
      Me.dt760_459 = CType(Me.Table, _760_459DataTable)
    End Sub 'New

    Public Property FLAG() As String
      Get
        Return GetFieldString(Me(dt760_459.FLAGColumn), dt760_459.FLAGColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_459.FLAGColumn), Value, dt760_459.FLAGColumn.ColumnName)
      End Set
    End Property

    Public Property ChiavePadre() As String
      Get
        Return GetFieldString(Me(dt760_459.ChiavePadreColumn), dt760_459.ChiavePadreColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_459.ChiavePadreColumn), Value, dt760_459.ChiavePadreColumn.ColumnName)
      End Set
    End Property

    Public Property ChiaveCustom() As String
      Get
        Return GetFieldString(Me(dt760_459.ChiaveCustomColumn), dt760_459.ChiaveCustomColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_459.ChiaveCustomColumn), Value, dt760_459.ChiaveCustomColumn.ColumnName)
      End Set
    End Property

    Public Property ChiaveMov() As String
      Get
        Return GetFieldString(Me(dt760_459.ChiaveMovColumn), dt760_459.ChiaveMovColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_459.ChiaveMovColumn), Value, dt760_459.ChiaveMovColumn.ColumnName)
      End Set
    End Property

    Public Property CodAliCampione() As String
      Get
        Return GetFieldString(Me(dt760_459.CodAliCampioneColumn), dt760_459.CodAliCampioneColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_459.CodAliCampioneColumn), Value, dt760_459.CodAliCampioneColumn.ColumnName)
      End Set
    End Property

    Public Property ProdEuroCampione() As Long
      Get
        Return GetFieldlong(Me(dt760_459.ProdEuroCampioneColumn), dt760_459.ProdEuroCampioneColumn.ColumnName)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_459.ProdEuroCampioneColumn), Value, dt760_459.ProdEuroCampioneColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property ProdEuroCampione(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_459.ProdEuroCampioneColumn), dt760_459.ProdEuroCampioneColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property ProdFranchiCampione() As Long
      Get
        Return GetFieldlong(Me(dt760_459.ProdFranchiCampioneColumn), dt760_459.ProdFranchiCampioneColumn.ColumnName)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_459.ProdFranchiCampioneColumn), Value, dt760_459.ProdFranchiCampioneColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property ProdFranchiCampione(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_459.ProdFranchiCampioneColumn), dt760_459.ProdFranchiCampioneColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property Sys_Identity() As Integer
      Get
        Return GetFieldInt(Me(dt760_459.Sys_IdentityColumn), dt760_459.Sys_IdentityColumn.ColumnName)
      End Get
      Set(ByVal Value As Integer)
        SetField(Me(dt760_459.Sys_IdentityColumn), Value, dt760_459.Sys_IdentityColumn.ColumnName)
      End Set
    End Property

    Public Property Sys_ProcessId() As Integer
      Get
        Return GetFieldInt(Me(dt760_459.Sys_ProcessIdColumn), dt760_459.Sys_ProcessIdColumn.ColumnName)
      End Get
      Set(ByVal Value As Integer)
        SetField(Me(dt760_459.Sys_ProcessIdColumn), Value, dt760_459.Sys_ProcessIdColumn.ColumnName)
      End Set
    End Property

    Public Property Sys_UserNumber() As Integer
      Get
        Return GetFieldInt(Me(dt760_459.Sys_UserNumberColumn), dt760_459.Sys_UserNumberColumn.ColumnName)
      End Get
      Set(ByVal Value As Integer)
        SetField(Me(dt760_459.Sys_UserNumberColumn), Value, dt760_459.Sys_UserNumberColumn.ColumnName)
      End Set
    End Property

  End Class 'class _760_459Row

End Class
