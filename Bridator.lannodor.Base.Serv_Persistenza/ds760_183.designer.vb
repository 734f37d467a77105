Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Xml

Imports Bridator.Framework.Base.Serv_DefBase

<System.Serializable(), _
DebuggerStepThrough()> _
Public Class ds760_183
	Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

	Dim dt760_183 As _760_183DataTable

#Region " Costruttore "
	Public Sub New()
		InitClass()
	End Sub
#End Region

#Region " Costruttore per serializzazione "
	Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
		Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
		If Not strSchema Is Nothing Then
			Dim ds As New DataSet()
			ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
			If Not ds.Tables("760_183") Is Nothing Then Tables.Add(New _760_183DataTable(ds.Tables("760_183")))
			DataSetName = ds.DataSetName
			EnforceConstraints = ds.EnforceConstraints
			Merge(ds, False, System.Data.MissingSchemaAction.Add)
			InitVars()
		Else
			InitClass()
		End If
		GetSerializationData(info, context)
	End Sub
#End Region

	Friend Sub InitVars()
		dt760_183 = CType(Tables("760_183"), _760_183DataTable)
		If Not dt760_183 Is Nothing Then dt760_183.InitVars()
	End Sub

	Private Sub InitClass()
		DataSetName = "ds760_183"
		EnforceConstraints = True

		dt760_183 = New _760_183DataTable()
		Tables.Add(dt760_183)
	End Sub

	Protected Overrides Function ShouldSerializeTables() As Boolean
		Return False
	End Function

	Protected Overrides Function ShouldSerializeRelations() As Boolean
		Return False
	End Function

#Region "Funzione che ritorna la tabella in base al tipo"
	Public Function GetTabellaByType(ByVal objtype As System.Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
		Dim d_table As System.Data.DataTable
		For Each d_table In Me.Tables
			If Object.Equals(d_table.GetType(), objtype) Then
				Return CType(d_table, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
			End If
		Next
		Return Nothing
	End Function
#End Region

#Region " Tabelle "

	Public ReadOnly Property _760_183() As _760_183DataTable
		Get
			Return dt760_183
		End Get
	End Property
#End Region

	Public Overrides Function Clone() As DataSet
		Dim cln As ds760_183 = CType(MyBase.Clone(), ds760_183)
		cln.InitVars()
		Return cln
	End Function

	<DebuggerStepThrough()> _
	Public Class _760_183DataTable
		Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
		Implements System.Collections.IEnumerable

		Private dcFLAG As DataColumn
		Private dcChiavePadre As DataColumn
		Private dcChiaveCustom As DataColumn
		Private dcChiaveMov As DataColumn
		Private dcNumOrdine As DataColumn
		Private dcModNumero As DataColumn
		Private dcDataEstr As DataColumn
		Private dcSerie As DataColumn
		Private dcNumEstr As DataColumn
		Private dcSottNum As DataColumn
		Private dcCodComUffReg As DataColumn
		Private dcSubCod As DataColumn
		Private dcComUffReg As DataColumn
		Private dcCodIdContr As DataColumn
		Private dcNo30GG As DataColumn
		Private dcAnnoPresEstr As DataColumn
		Private dcSys_Identity As DataColumn
		Private dcSys_ProcessId As DataColumn
		Private dcSys_UserNumber As DataColumn

		Friend Sub New()
			MyBase.New("760_183")
			InitClass()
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
			dcFLAG = Columns("FLAG")
			dcChiavePadre = Columns("ChiavePadre")
			dcChiaveCustom = Columns("ChiaveCustom")
			dcChiaveMov = Columns("ChiaveMov")
			dcNumOrdine = Columns("NumOrdine")
			dcModNumero = Columns("ModNumero")
			dcDataEstr = Columns("DataEstr")
			dcSerie = Columns("Serie")
			dcNumEstr = Columns("NumEstr")
			dcSottNum = Columns("SottNum")
			dcCodComUffReg = Columns("CodComUffReg")
			dcSubCod = Columns("SubCod")
			dcComUffReg = Columns("ComUffReg")
			dcCodIdContr = Columns("CodIdContr")
			dcNo30GG = Columns("No30GG")
			dcAnnoPresEstr = Columns("AnnoPresEstr")
			dcSys_Identity = Columns("Sys_Identity")
			dcSys_ProcessId = Columns("Sys_ProcessId")
			dcSys_UserNumber = Columns("Sys_UserNumber")
		End Sub

		Private Sub InitClass()
			dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcFLAG.MaxLength = 1
			Columns.Add(dcFLAG)
			dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcChiavePadre.MaxLength = 4
			dcChiavePadre.ExtendedProperties.Add("PK", True)
			Columns.Add(dcChiavePadre)
			dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcChiaveCustom.MaxLength = 3
			dcChiaveCustom.ExtendedProperties.Add("PK", True)
			Columns.Add(dcChiaveCustom)
			dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcChiaveMov.MaxLength = 4
			dcChiaveMov.ExtendedProperties.Add("PK", True)
			Columns.Add(dcChiaveMov)
			dcNumOrdine = New DataColumn("NumOrdine", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcNumOrdine)
			dcModNumero = New DataColumn("ModNumero", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcModNumero)
			dcDataEstr = New DataColumn("DataEstr", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcDataEstr.MaxLength = 8
			Columns.Add(dcDataEstr)
			dcSerie = New DataColumn("Serie", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcSerie.MaxLength = 2
			Columns.Add(dcSerie)
			dcNumEstr = New DataColumn("NumEstr", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcNumEstr.MaxLength = 9
			Columns.Add(dcNumEstr)
			dcSottNum = New DataColumn("SottNum", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcSottNum.MaxLength = 3
			Columns.Add(dcSottNum)
			dcCodComUffReg = New DataColumn("CodComUffReg", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcCodComUffReg.MaxLength = 3
			Columns.Add(dcCodComUffReg)
			dcSubCod = New DataColumn("SubCod", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcSubCod.MaxLength = 1
			Columns.Add(dcSubCod)
			dcComUffReg = New DataColumn("ComUffReg", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcComUffReg.MaxLength = 28
			Columns.Add(dcComUffReg)
			dcCodIdContr = New DataColumn("CodIdContr", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcCodIdContr.MaxLength = 17
			Columns.Add(dcCodIdContr)
			dcNo30GG = New DataColumn("No30GG", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcNo30GG.MaxLength = 1
			Columns.Add(dcNo30GG)
			dcAnnoPresEstr = New DataColumn("AnnoPresEstr", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcAnnoPresEstr.MaxLength = 4
			Columns.Add(dcAnnoPresEstr)
			dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			dcSys_Identity.AllowDBNull = False
			dcSys_Identity.AutoIncrement = True
			dcSys_Identity.AutoIncrementSeed = 1
			dcSys_Identity.AutoIncrementStep = 1
			Columns.Add(dcSys_Identity)
			dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcSys_ProcessId)
			dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcSys_UserNumber)
			Constraints.Add(New UniqueConstraint("Uqc760_183", New System.Data.DataColumn() {dcChiavePadre, dcChiaveCustom, dcChiaveMov, dcSys_ProcessId, dcSys_UserNumber}, True))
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
		Public ReadOnly Property NumOrdineColumn() As DataColumn
			Get
				Return dcNumOrdine
			End Get
		End Property
		Public ReadOnly Property ModNumeroColumn() As DataColumn
			Get
				Return dcModNumero
			End Get
		End Property
		Public ReadOnly Property DataEstrColumn() As DataColumn
			Get
				Return dcDataEstr
			End Get
		End Property
		Public ReadOnly Property SerieColumn() As DataColumn
			Get
				Return dcSerie
			End Get
		End Property
		Public ReadOnly Property NumEstrColumn() As DataColumn
			Get
				Return dcNumEstr
			End Get
		End Property
		Public ReadOnly Property SottNumColumn() As DataColumn
			Get
				Return dcSottNum
			End Get
		End Property
		Public ReadOnly Property CodComUffRegColumn() As DataColumn
			Get
				Return dcCodComUffReg
			End Get
		End Property
		Public ReadOnly Property SubCodColumn() As DataColumn
			Get
				Return dcSubCod
			End Get
		End Property
		Public ReadOnly Property ComUffRegColumn() As DataColumn
			Get
				Return dcComUffReg
			End Get
		End Property
		Public ReadOnly Property CodIdContrColumn() As DataColumn
			Get
				Return dcCodIdContr
			End Get
		End Property
		Public ReadOnly Property No30GGColumn() As DataColumn
			Get
				Return dcNo30GG
			End Get
		End Property
		Public ReadOnly Property AnnoPresEstrColumn() As DataColumn
			Get
				Return dcAnnoPresEstr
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
				Return Rows.Count
			End Get
		End Property

		Public Default ReadOnly Property Item(ByVal index As Integer) As _760_183Row
			Get
				Return CType(Rows(index), _760_183Row)
			End Get
		End Property

		Public Overrides Function Clone() As System.Data.DataTable
			Dim cln As _760_183DataTable = CType(MyBase.Clone(), _760_183DataTable)
			cln.InitVars()
			Return cln
		End Function

		Public Function New_760_183Row() As _760_183Row
			Return CType(NewRow(), _760_183Row)
		End Function

		Public Sub Remove_760_183Row(ByVal row As _760_183Row)
			Rows.Remove(row)
		End Sub

		Public Sub Add_760_183Row(ByVal row As _760_183Row)
			Rows.Add(row)
		End Sub

		Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
			Return Rows.GetEnumerator()
		End Function

		Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
			Return New _760_183Row(builder)
		End Function

		Protected Overrides Function GetRowType() As System.Type
			Return GetType(_760_183Row)
		End Function

		Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_ProcessId As Int32, ByVal Sys_UserNumber As Int32) As _760_183Row
			Return CType(Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_ProcessId, Sys_UserNumber}), _760_183Row)
		End Function

	End Class

	<DebuggerStepThrough()> _
	Public Class _760_183Row
		Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

		Private dt760_183 As _760_183DataTable

		Friend Sub New(ByVal rb As DataRowBuilder)
			MyBase.New(rb)
			dt760_183 = CType(Table, _760_183DataTable)
		End Sub

		Public Property [FLAG]() As String
			Get
				Return GetFieldString(Me(dt760_183.FLAGColumn), dt760_183.FLAGColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me(dt760_183.FLAGColumn), Value, dt760_183.FLAGColumn.ColumnName)
			End Set
		End Property

		Public Property [ChiavePadre]() As String
			Get
				Return GetFieldString(Me(dt760_183.ChiavePadreColumn), dt760_183.ChiavePadreColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me(dt760_183.ChiavePadreColumn), Value, dt760_183.ChiavePadreColumn.ColumnName)
			End Set
		End Property

		Public Property [ChiaveCustom]() As String
			Get
				Return GetFieldString(Me(dt760_183.ChiaveCustomColumn), dt760_183.ChiaveCustomColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me(dt760_183.ChiaveCustomColumn), Value, dt760_183.ChiaveCustomColumn.ColumnName)
			End Set
		End Property

		Public Property [ChiaveMov]() As String
			Get
				Return GetFieldString(Me(dt760_183.ChiaveMovColumn), dt760_183.ChiaveMovColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me(dt760_183.ChiaveMovColumn), Value, dt760_183.ChiaveMovColumn.ColumnName)
			End Set
		End Property

		Public Property [NumOrdine]() As Short
			Get
				Return GetFieldShort(Me(dt760_183.NumOrdineColumn), dt760_183.NumOrdineColumn.ColumnName)
			End Get
			Set(ByVal Value As Short)
				SetField(Me(dt760_183.NumOrdineColumn), Value, dt760_183.NumOrdineColumn.ColumnName)
			End Set
		End Property

		Public Property [ModNumero]() As Short
			Get
				Return GetFieldShort(Me(dt760_183.ModNumeroColumn), dt760_183.ModNumeroColumn.ColumnName)
			End Get
			Set(ByVal Value As Short)
				SetField(Me(dt760_183.ModNumeroColumn), Value, dt760_183.ModNumeroColumn.ColumnName)
			End Set
		End Property

		Public Property [DataEstr]() As String
			Get
				Return GetFieldString(Me(dt760_183.DataEstrColumn), dt760_183.DataEstrColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me(dt760_183.DataEstrColumn), Value, dt760_183.DataEstrColumn.ColumnName)
			End Set
		End Property

		Public Property [Serie]() As String
			Get
				Return GetFieldString(Me(dt760_183.SerieColumn), dt760_183.SerieColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me(dt760_183.SerieColumn), Value, dt760_183.SerieColumn.ColumnName)
			End Set
		End Property

		Public Property [NumEstr]() As String
			Get
				Return GetFieldString(Me(dt760_183.NumEstrColumn), dt760_183.NumEstrColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me(dt760_183.NumEstrColumn), Value, dt760_183.NumEstrColumn.ColumnName)
			End Set
		End Property

		Public Property [SottNum]() As String
			Get
				Return GetFieldString(Me(dt760_183.SottNumColumn), dt760_183.SottNumColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me(dt760_183.SottNumColumn), Value, dt760_183.SottNumColumn.ColumnName)
			End Set
		End Property

		Public Property [CodComUffReg]() As String
			Get
				Return GetFieldString(Me(dt760_183.CodComUffRegColumn), dt760_183.CodComUffRegColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me(dt760_183.CodComUffRegColumn), Value, dt760_183.CodComUffRegColumn.ColumnName)
			End Set
		End Property

		Public Property [SubCod]() As String
			Get
				Return GetFieldString(Me(dt760_183.SubCodColumn), dt760_183.SubCodColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me(dt760_183.SubCodColumn), Value, dt760_183.SubCodColumn.ColumnName)
			End Set
		End Property

		Public Property [ComUffReg]() As String
			Get
				Return GetFieldString(Me(dt760_183.ComUffRegColumn), dt760_183.ComUffRegColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me(dt760_183.ComUffRegColumn), Value, dt760_183.ComUffRegColumn.ColumnName)
			End Set
		End Property

		Public Property [CodIdContr]() As String
			Get
				Return GetFieldString(Me(dt760_183.CodIdContrColumn), dt760_183.CodIdContrColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me(dt760_183.CodIdContrColumn), Value, dt760_183.CodIdContrColumn.ColumnName)
			End Set
		End Property

		Public Property [No30GG]() As String
			Get
				Return GetFieldString(Me(dt760_183.No30GGColumn), dt760_183.No30GGColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me(dt760_183.No30GGColumn), Value, dt760_183.No30GGColumn.ColumnName)
			End Set
		End Property

		Public Property [AnnoPresEstr]() As String
			Get
				Return GetFieldString(Me(dt760_183.AnnoPresEstrColumn), dt760_183.AnnoPresEstrColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me(dt760_183.AnnoPresEstrColumn), Value, dt760_183.AnnoPresEstrColumn.ColumnName)
			End Set
		End Property

		Public Property [Sys_Identity]() As Int32
			Get
				Return GetFieldInt(Me(dt760_183.Sys_IdentityColumn), dt760_183.Sys_IdentityColumn.ColumnName)
			End Get
			Set(ByVal Value As Int32)
				SetField(Me(dt760_183.Sys_IdentityColumn), Value, dt760_183.Sys_IdentityColumn.ColumnName)
			End Set
		End Property

		Public Property [Sys_ProcessId]() As Int32
			Get
				Return GetFieldInt(Me(dt760_183.Sys_ProcessIdColumn), dt760_183.Sys_ProcessIdColumn.ColumnName)
			End Get
			Set(ByVal Value As Int32)
				SetField(Me(dt760_183.Sys_ProcessIdColumn), Value, dt760_183.Sys_ProcessIdColumn.ColumnName)
			End Set
		End Property

		Public Property [Sys_UserNumber]() As Int32
			Get
				Return GetFieldInt(Me(dt760_183.Sys_UserNumberColumn), dt760_183.Sys_UserNumberColumn.ColumnName)
			End Get
			Set(ByVal Value As Int32)
				SetField(Me(dt760_183.Sys_UserNumberColumn), Value, dt760_183.Sys_UserNumberColumn.ColumnName)
			End Set
		End Property
	End Class
End Class
