Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Diagnostics
Imports System.ComponentModel
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.IO
Imports System.Xml


<Serializable(), DebuggerStepThrough()> _
Public Class ds760_375
	Inherits DataSetBase
	
	Private dt760_375 As _760_375DataTable
	
	Public Sub New()
		MyBase.New
		Call InitClass
	End Sub
	
	Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
		MyBase.New
		Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
		
		If Not (strSchema Is Nothing) Then
			Dim ds As DataSet = New DataSet
			ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))
			If (Not (ds.Tables("760_375")) Is Nothing) Then
				Me.Tables.Add(New _760_375DataTable(ds.Tables("760_375")))
			End If
			Me.DataSetName = ds.DataSetName
			Me.EnforceConstraints = ds.EnforceConstraints
			Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
			Me.InitVars
		Else
			Me.InitClass
		End If
        Me.GetSerializationData(info, context)
	End Sub
	
	Friend Sub InitVars()
		Me.dt760_375 = CType(Me.Tables("760_375"), _760_375DataTable)
		If (Not (Me.dt760_375) Is Nothing) Then
			Me.dt760_375.InitVars
		End If
	End Sub
	
	Private Sub InitClass()
		Me.DataSetName = "ds760_375"
		Me.EnforceConstraints = true
		Me.dt760_375 = New _760_375DataTable
		Me.Tables.Add(Me.dt760_375)
	End Sub
	
	Protected Overrides Function ShouldSerializeTables() As Boolean
		return false
	End Function
	
	Protected Overrides Function ShouldSerializeRelations() As Boolean
		return false
	End Function

    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        For Each dt As System.Data.DataTable In Me.Tables
            If Object.Equals(dt.GetType, objtype) Then
                Return dt
            End If
        Next
        Return Nothing
    End Function

	
	Public ReadOnly Property _760_375 As _760_375DataTable
		Get
			Return Me.dt760_375
		End Get
	End Property
	
	Public Overrides Function Clone() As DataSet
		Dim cln As ds760_375 = CType(MyBase.Clone, ds760_375)
		cln.InitVars
		Return cln
	End Function

	'''Tabella QUERY_760_375
	<DebuggerStepThrough()> _
	Public Class _760_375DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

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
            MyBase.New("760_375")
            Call InitClass()
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub
		
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub
		
		Friend Sub InitVars()
			Me.dcFLAG = Columns("FLAG")
			Me.dcChiavePadre = Columns("ChiavePadre")
			Me.dcChiaveCustom = Columns("ChiaveCustom")
			Me.dcChiaveMov = Columns("ChiaveMov")
			Me.dcCodAliCampione = Columns("CodAliCampione")
			Me.dcProdEuroCampione = Columns("ProdEuroCampione")
			Me.dcProdFranchiCampione = Columns("ProdFranchiCampione")
			Me.dcSys_Identity = Columns("Sys_Identity")
			Me.dcSys_ProcessId = Columns("Sys_ProcessId")
			Me.dcSys_UserNumber = Columns("Sys_UserNumber")
		End Sub
		
		
		
		Private Sub InitClass()
			Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcFLAG.MaxLength = 1
			Columns.Add(Me.dcFLAG)
			Me.dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChiavePadre.MaxLength = 4
			Me.dcChiavePadre.ExtendedProperties.Add("PK", true)
			Columns.Add(Me.dcChiavePadre)
			Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChiaveCustom.MaxLength = 3
			Me.dcChiaveCustom.ExtendedProperties.Add("PK", true)
			Columns.Add(Me.dcChiaveCustom)
			Me.dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChiaveMov.MaxLength = 4
			Me.dcChiaveMov.ExtendedProperties.Add("PK", true)
			Columns.Add(Me.dcChiaveMov)
			Me.dcCodAliCampione = New DataColumn("CodAliCampione", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcCodAliCampione.MaxLength = 6
			Columns.Add(Me.dcCodAliCampione)
			Me.dcProdEuroCampione = New DataColumn("ProdEuroCampione", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Columns.Add(Me.dcProdEuroCampione)
			Me.dcProdFranchiCampione = New DataColumn("ProdFranchiCampione", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Columns.Add(Me.dcProdFranchiCampione)
			Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			Me.dcSys_Identity.AllowDBNull = false
			Me.dcSys_Identity.AutoIncrement = true
			Me.dcSys_Identity.AutoIncrementSeed = 1
			Me.dcSys_Identity.AutoIncrementStep = 1
			Columns.Add(Me.dcSys_Identity)
			Me.dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			Columns.Add(Me.dcSys_ProcessId)
			Me.dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			Columns.Add(Me.dcSys_UserNumber)
			Me.Constraints.Add(New UniqueConstraint("Uqc760_375", New DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_ProcessId, Me.dcSys_UserNumber}, true))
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
		
		Public ReadOnly Property CodAliCampioneColumn() As DataColumn
			Get
				Return Me.dcCodAliCampione
			End Get
		End Property
		
		Public ReadOnly Property ProdEuroCampioneColumn() As DataColumn
			Get
				Return Me.dcProdEuroCampione
			End Get
		End Property
		
		Public ReadOnly Property ProdFranchiCampioneColumn() As DataColumn
			Get
				Return Me.dcProdFranchiCampione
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
				Return Me.Rows.Count
			End Get
		End Property
		
		Public Default ReadOnly Property Item(ByVal index As Integer) As _760_375Row
			Get
				Return CType(Me.Rows(index),_760_375Row)
			End Get
		End Property
		
		Public Overrides Function Clone() As DataTable
			Dim cln As _760_375DataTable = CType(MyBase.Clone(),_760_375DataTable)
			cln.InitVars
			Return cln
		End Function
		
        Public Function New_760_375Row() As _760_375Row
            Return CType(Me.NewRow,_760_375Row)
        End Function

        Public Sub Remove_760_375Row(ByVal row As _760_375Row)
            Me.Rows.Remove(row)
        End Sub
		
        Public Sub Add_760_375Row(ByVal row As _760_375Row)
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_375Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(_760_375Row)
        End Function
		
		Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_ProcessId As Int32, ByVal Sys_UserNumber As Int32) As _760_375Row
			Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_ProcessId, Sys_UserNumber}),_760_375Row)
		End Function

	End Class
	
	
	'''Riga della tabella QUERY_760_375
	<DebuggerStepThrough()> _
	Public Class _760_375Row
		Inherits DataRowBase
		
		Private dt760_375 As _760_375DataTable
		
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt760_375 = CType(Me.Table, _760_375DataTable)
        End Sub
		
		Public Property FLAG() As String
			Get
                Return Me.GetFieldString(Me(Me.dt760_375.FLAGColumn), Me.dt760_375.FLAGColumn.ColumnName)
			End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_375.FLAGColumn), value, Me.dt760_375.FLAGColumn.ColumnName)
            End Set
		End Property
		
        Public Property ChiavePadre() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_375.ChiavePadreColumn), Me.dt760_375.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_375.ChiavePadreColumn), value, Me.dt760_375.ChiavePadreColumn.ColumnName)
            End Set
        End Property
		
		Public Property ChiaveCustom() As String
			Get
                Return Me.GetFieldString(Me(Me.dt760_375.ChiaveCustomColumn), Me.dt760_375.ChiaveCustomColumn.ColumnName)
			End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_375.ChiaveCustomColumn), value, Me.dt760_375.ChiaveCustomColumn.ColumnName)
            End Set
		End Property
		
		Public Property ChiaveMov() As String
			Get
                Return Me.GetFieldString(Me(Me.dt760_375.ChiaveMovColumn), Me.dt760_375.ChiaveMovColumn.ColumnName)
			End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_375.ChiaveMovColumn), value, Me.dt760_375.ChiaveMovColumn.ColumnName)
            End Set
		End Property
		
		Public Property CodAliCampione() As String
			Get
                Return Me.GetFieldString(Me(Me.dt760_375.CodAliCampioneColumn), Me.dt760_375.CodAliCampioneColumn.ColumnName)
			End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_375.CodAliCampioneColumn), value, Me.dt760_375.CodAliCampioneColumn.ColumnName)
            End Set
		End Property
		
		Public Property ProdEuroCampione() As Int64
			Get
                Return Me.GetFieldlong(Me(Me.dt760_375.ProdEuroCampioneColumn), Me.dt760_375.ProdEuroCampioneColumn.ColumnName, false)
			End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt760_375.ProdEuroCampioneColumn), value, Me.dt760_375.ProdEuroCampioneColumn.ColumnName)
            End Set
		End Property
		
		Public ReadOnly Property ProdEuroCampione(ByVal bolNegative As Boolean) As Int64
			Get
                Return Me.GetFieldlong(Me(Me.dt760_375.ProdEuroCampioneColumn), Me.dt760_375.ProdEuroCampioneColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property ProdFranchiCampione() As Int64
			Get
                Return Me.GetFieldlong(Me(Me.dt760_375.ProdFranchiCampioneColumn), Me.dt760_375.ProdFranchiCampioneColumn.ColumnName, false)
			End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt760_375.ProdFranchiCampioneColumn), value, Me.dt760_375.ProdFranchiCampioneColumn.ColumnName)
            End Set
		End Property
		
		Public ReadOnly Property ProdFranchiCampione(ByVal bolNegative As Boolean) As Int64
			Get
                Return Me.GetFieldlong(Me(Me.dt760_375.ProdFranchiCampioneColumn), Me.dt760_375.ProdFranchiCampioneColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property Sys_Identity() As Int32
			Get
                Return Me.GetFieldInt(Me(Me.dt760_375.Sys_IdentityColumn), Me.dt760_375.Sys_IdentityColumn.ColumnName)
			End Get
            Set(ByVal value As Int32)
                Me.SetField(Me(Me.dt760_375.Sys_IdentityColumn), value, Me.dt760_375.Sys_IdentityColumn.ColumnName)
            End Set
		End Property
		
		Public Property Sys_ProcessId() As Int32
			Get
                Return Me.GetFieldInt(Me(Me.dt760_375.Sys_ProcessIdColumn), Me.dt760_375.Sys_ProcessIdColumn.ColumnName)
			End Get
            Set(ByVal value As Int32)
                Me.SetField(Me(Me.dt760_375.Sys_ProcessIdColumn), value, Me.dt760_375.Sys_ProcessIdColumn.ColumnName)
            End Set
		End Property
		
		Public Property Sys_UserNumber() As Int32
			Get
                Return Me.GetFieldInt(Me(Me.dt760_375.Sys_UserNumberColumn), Me.dt760_375.Sys_UserNumberColumn.ColumnName)
			End Get
            Set(ByVal value As Int32)
                Me.SetField(Me(Me.dt760_375.Sys_UserNumberColumn), value, Me.dt760_375.Sys_UserNumberColumn.ColumnName)
            End Set
		End Property
		
	End Class
	
	
End Class
