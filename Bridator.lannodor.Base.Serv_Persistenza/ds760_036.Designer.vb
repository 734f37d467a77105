Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Diagnostics
Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(),  _
 DebuggerStepThrough()> _
Public Class ds760_036
    Inherits DataSetBase

	Dim dt760_036 As _760_036DataTable

    Sub New()
        MyBase.New()
        InitClass()
    End Sub

	Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
		MyBase.New()
		Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
		If Not (strSchema Is Nothing) Then
			Dim ds As DataSet = New DataSet()
			ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
			If Not (ds.Tables("760_036") Is Nothing) Then
				Tables.Add(New _760_036DataTable(ds.Tables("760_036")))
			End If
			Me.DataSetName = ds.DataSetName
			Me.EnforceConstraints = ds.EnforceConstraints
			Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
			InitVars()
		Else
			InitClass()
		End If
		GetSerializationData(info, context)
	End Sub

    Friend Sub InitVars()
		dt760_036 = CType(Tables("760_036"), _760_036DataTable)
		If Not dt760_036 Is Nothing Then
			dt760_036.InitVars()
		End If
    End Sub

    Private Sub InitClass()
		Me.DataSetName = "ds760_036"
		Me.EnforceConstraints = True
		dt760_036 = New _760_036DataTable()
		Tables.Add(dt760_036)
    End Sub

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
		Dim table As DataTable
		For Each table In Tables
			If table.GetType.Equals(objtype) = True Then
				Return table
			End If
		Next
		Return Nothing
    End Function

    Public ReadOnly Property _760_036() As _760_036DataTable
        Get
            Return dt760_036
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        Dim cln As ds760_036 = CType(MyBase.Clone(), ds760_036)
        cln.InitVars()
        Return cln
    End Function

	<DebuggerStepThrough()> _
	Public Class _760_036DataTable
		Inherits DataTableBase
		Implements System.Collections.IEnumerable


		Dim dcFLAG As DataColumn
		Dim dcDatVar As DataColumn
		Dim dcOraVar As DataColumn
		Dim dcFlagEdit As DataColumn
		Dim dcChiavePadreDic As DataColumn
		Dim dcChiavePadreCustom As DataColumn
		Dim dcChiaveCustom As DataColumn
		Dim dcAnno As DataColumn
		Dim dcTotCol As DataColumn
		Dim dcCap As DataColumn
		Dim dcCredUti As DataColumn
		Dim dcRipAutomatico As DataColumn
		Dim dcTotCol_Acc As DataColumn
		Dim dcCap_Acc As DataColumn
		Dim dcCredUti_Acc As DataColumn
		Dim dcSys_NumArc As DataColumn
		Dim dcSys_Identity As DataColumn
		Dim dcSys_NumDic As DataColumn

		Friend Sub New()
			MyBase.New("760_036")
			InitClass()
			NomeDatabase = "BNSTUDIO-2023"
			YearForDbUnico = "2023"
			Schema = ""
			OrdineAggiornamento = 0
			ProgramNs = "lannodor"
		End Sub

		Friend Sub New(ByVal table As DataTable)
			MyBase.New(table.TableName)
			NomeDatabase = "BNSTUDIO-2023"
			YearForDbUnico = "2023"
			Schema = ""
			OrdineAggiornamento = 0
			ProgramNs = "lannodor"
		End Sub

		Friend Sub InitVars()
			dcFLAG = MyBase.Columns("FLAG")
			dcDatVar = MyBase.Columns("DatVar")
			dcOraVar = MyBase.Columns("OraVar")
			dcFlagEdit = MyBase.Columns("FlagEdit")
			dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
			dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
			dcChiaveCustom = MyBase.Columns("ChiaveCustom")
			dcAnno = MyBase.Columns("Anno")
			dcTotCol = MyBase.Columns("TotCol")
			dcCap = MyBase.Columns("Cap")
			dcCredUti = MyBase.Columns("CredUti")
			dcRipAutomatico = MyBase.Columns("RipAutomatico")
			dcTotCol_Acc = MyBase.Columns("TotCol_Acc")
			dcCap_Acc = MyBase.Columns("Cap_Acc")
			dcCredUti_Acc = MyBase.Columns("CredUti_Acc")
			dcSys_NumArc = MyBase.Columns("Sys_NumArc")
			dcSys_Identity = MyBase.Columns("Sys_Identity")
			dcSys_NumDic = MyBase.Columns("Sys_NumDic")
		End Sub

		Private Sub InitClass()
			dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
			dcFLAG.MaxLength = 1
			MyBase.Columns.Add(dcFLAG)

			dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
			dcDatVar.MaxLength = 6
			MyBase.Columns.Add(dcDatVar)

			dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
			dcOraVar.MaxLength = 4
			MyBase.Columns.Add(dcOraVar)

			dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
			dcFlagEdit.MaxLength = 1
			MyBase.Columns.Add(dcFlagEdit)

			dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(String), Nothing, System.Data.MappingType.Element)
			dcChiavePadreDic.MaxLength = 4
			dcChiavePadreDic.ExtendedProperties.Add("PK", True)
			MyBase.Columns.Add(dcChiavePadreDic)

			dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(String), Nothing, System.Data.MappingType.Element)
			dcChiavePadreCustom.MaxLength = 3
			dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
			MyBase.Columns.Add(dcChiavePadreCustom)

			dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
			dcChiaveCustom.MaxLength = 3
			dcChiaveCustom.ExtendedProperties.Add("PK", True)
			MyBase.Columns.Add(dcChiaveCustom)

			dcAnno = New DataColumn("Anno", GetType(String), Nothing, System.Data.MappingType.Element)
			dcAnno.MaxLength = 4
			MyBase.Columns.Add(dcAnno)

			dcTotCol = New DataColumn("TotCol", GetType(Long), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcTotCol)

			dcCap = New DataColumn("Cap", GetType(Long), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcCap)

			dcCredUti = New DataColumn("CredUti", GetType(Long), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcCredUti)

			dcRipAutomatico = New DataColumn("RipAutomatico", GetType(String), Nothing, System.Data.MappingType.Element)
			dcRipAutomatico.MaxLength = 1
			MyBase.Columns.Add(dcRipAutomatico)

			dcTotCol_Acc = New DataColumn("TotCol_Acc", GetType(Long), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcTotCol_Acc)

			dcCap_Acc = New DataColumn("Cap_Acc", GetType(Long), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcCap_Acc)

			dcCredUti_Acc = New DataColumn("CredUti_Acc", GetType(Long), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcCredUti_Acc)

			dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
			dcSys_NumArc.MaxLength = 3
			MyBase.Columns.Add(dcSys_NumArc)

			dcSys_Identity = New DataColumn("Sys_Identity", GetType(Int32), Nothing, System.Data.MappingType.Element)
			dcSys_Identity.AllowDBNull = False
			dcSys_Identity.AutoIncrement = True
			dcSys_Identity.AutoIncrementSeed = 1
			dcSys_Identity.AutoIncrementStep = 1
			MyBase.Columns.Add(dcSys_Identity)

			dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Int32), Nothing, System.Data.MappingType.Element)
			dcSys_NumDic.AllowDBNull = False
			MyBase.Columns.Add(dcSys_NumDic)

			Me.Constraints.Add(New UniqueConstraint("Uqc760_036", New DataColumn() { _
					Me.dcChiavePadreDic, _
					Me.dcChiavePadreCustom, _
					Me.dcChiaveCustom, _
					Me.dcSys_NumArc, _
					Me.dcSys_Identity}, True))
		End Sub

		Public ReadOnly Property FLAGColumn() As DataColumn
			Get
				Return dcFLAG
			End Get
		End Property

		Public ReadOnly Property DatVarColumn() As DataColumn
			Get
				Return dcDatVar
			End Get
		End Property

		Public ReadOnly Property OraVarColumn() As DataColumn
			Get
				Return dcOraVar
			End Get
		End Property

		Public ReadOnly Property FlagEditColumn() As DataColumn
			Get
				Return dcFlagEdit
			End Get
		End Property

		Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
			Get
				Return dcChiavePadreDic
			End Get
		End Property

		Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
			Get
				Return dcChiavePadreCustom
			End Get
		End Property

		Public ReadOnly Property ChiaveCustomColumn() As DataColumn
			Get
				Return dcChiaveCustom
			End Get
		End Property

		Public ReadOnly Property AnnoColumn() As DataColumn
			Get
				Return dcAnno
			End Get
		End Property

		Public ReadOnly Property TotColColumn() As DataColumn
			Get
				Return dcTotCol
			End Get
		End Property

		Public ReadOnly Property CapColumn() As DataColumn
			Get
				Return dcCap
			End Get
		End Property

		Public ReadOnly Property CredUtiColumn() As DataColumn
			Get
				Return dcCredUti
			End Get
		End Property

		Public ReadOnly Property RipAutomaticoColumn() As DataColumn
			Get
				Return dcRipAutomatico
			End Get
		End Property

		Public ReadOnly Property TotCol_AccColumn() As DataColumn
			Get
				Return dcTotCol_Acc
			End Get
		End Property

		Public ReadOnly Property Cap_AccColumn() As DataColumn
			Get
				Return dcCap_Acc
			End Get
		End Property

		Public ReadOnly Property CredUti_AccColumn() As DataColumn
			Get
				Return dcCredUti_Acc
			End Get
		End Property

		Public ReadOnly Property Sys_NumArcColumn() As DataColumn
			Get
				Return dcSys_NumArc
			End Get
		End Property

		Public ReadOnly Property Sys_IdentityColumn() As DataColumn
			Get
				Return dcSys_Identity
			End Get
		End Property

		Public ReadOnly Property Sys_NumDicColumn() As DataColumn
			Get
				Return dcSys_NumDic
			End Get
		End Property


		Public ReadOnly Property Count() As Int32
			Get
				Return Me.Rows.Count
			End Get
		End Property

		Default Public ReadOnly Property Item(ByVal index As Int32) As _760_036Row
			Get
				Return CType(Me.Rows(index), _760_036Row)
			End Get
		End Property

		Public Overrides Function Clone() As DataTable
			Dim cln As _760_036DataTable = CType(MyBase.Clone(), _760_036DataTable)
			cln.InitVars()
			Return cln
		End Function

		Public Function New_760_036Row() As _760_036Row
			Return CType(Me.NewRow(), _760_036Row)
		End Function

		Public Sub Remove_760_036Row(ByVal row As _760_036Row)
			Me.Rows.Remove(row)
		End Sub

		Public Sub Add_760_036Row(ByVal row As _760_036Row)
			Me.Rows.Add(row)
		End Sub

		Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
			Return Me.Rows.GetEnumerator()
		End Function

		Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
			Return New _760_036Row(builder)
		End Function

		Protected Overrides Function GetRowType() As System.Type
			Return GetType(_760_036Row)
		End Function


		Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Int32) As _760_036Row
			Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_036Row)
		End Function

	End Class

	<DebuggerStepThrough()> _
	Public Class _760_036Row
		Inherits DataRowBase


		Dim dt760_036 As _760_036DataTable


		Friend Sub New(ByVal rb As DataRowBuilder)
			MyBase.New(rb)

			Me.dt760_036 = CType(Me.Table, _760_036DataTable)
		End Sub

		Public Property FLAG() As String
			Get
				Return GetFieldString(Me(dt760_036.FLAGColumn), dt760_036.FLAGColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me(dt760_036.FLAGColumn), Value, dt760_036.FLAGColumn.ColumnName)
			End Set
		End Property

		Public Property DatVar() As String
			Get
				Return GetFieldString(Me(dt760_036.DatVarColumn), dt760_036.DatVarColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me(dt760_036.DatVarColumn), Value, dt760_036.DatVarColumn.ColumnName)
			End Set
		End Property

		Public Property OraVar() As String
			Get
				Return GetFieldString(Me(dt760_036.OraVarColumn), dt760_036.OraVarColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me(dt760_036.OraVarColumn), Value, dt760_036.OraVarColumn.ColumnName)
			End Set
		End Property

		Public Property FlagEdit() As String
			Get
				Return GetFieldString(Me(dt760_036.FlagEditColumn), dt760_036.FlagEditColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me(dt760_036.FlagEditColumn), Value, dt760_036.FlagEditColumn.ColumnName)
			End Set
		End Property

		Public Property ChiavePadreDic() As String
			Get
				Return GetFieldString(Me(dt760_036.ChiavePadreDicColumn), dt760_036.ChiavePadreDicColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me(dt760_036.ChiavePadreDicColumn), Value, dt760_036.ChiavePadreDicColumn.ColumnName)
			End Set
		End Property

		Public Property ChiavePadreCustom() As String
			Get
				Return GetFieldString(Me(dt760_036.ChiavePadreCustomColumn), dt760_036.ChiavePadreCustomColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me(dt760_036.ChiavePadreCustomColumn), Value, dt760_036.ChiavePadreCustomColumn.ColumnName)
			End Set
		End Property

		Public Property ChiaveCustom() As String
			Get
				Return GetFieldString(Me(dt760_036.ChiaveCustomColumn), dt760_036.ChiaveCustomColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me(dt760_036.ChiaveCustomColumn), Value, dt760_036.ChiaveCustomColumn.ColumnName)
			End Set
		End Property

		Public Property Anno() As String
			Get
				Return GetFieldString(Me(dt760_036.AnnoColumn), dt760_036.AnnoColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me(dt760_036.AnnoColumn), Value, dt760_036.AnnoColumn.ColumnName)
			End Set
		End Property

		Public Property TotCol() As Long
			Get
				Return GetFieldlong(Me(dt760_036.TotColColumn), dt760_036.TotColColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				SetField(Me(dt760_036.TotColColumn), Value, dt760_036.TotColColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property TotCol(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_036.TotColColumn), dt760_036.TotColColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property Cap() As Long
			Get
				Return GetFieldlong(Me(dt760_036.CapColumn), dt760_036.CapColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				SetField(Me(dt760_036.CapColumn), Value, dt760_036.CapColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property Cap(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_036.CapColumn), dt760_036.CapColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property CredUti() As Long
			Get
				Return GetFieldlong(Me(dt760_036.CredUtiColumn), dt760_036.CredUtiColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				SetField(Me(dt760_036.CredUtiColumn), Value, dt760_036.CredUtiColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property CredUti(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_036.CredUtiColumn), dt760_036.CredUtiColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property RipAutomatico() As String
			Get
				Return GetFieldString(Me(dt760_036.RipAutomaticoColumn), dt760_036.RipAutomaticoColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me(dt760_036.RipAutomaticoColumn), Value, dt760_036.RipAutomaticoColumn.ColumnName)
			End Set
		End Property

		Public Property TotCol_Acc() As Long
			Get
				Return GetFieldlong(Me(dt760_036.TotCol_AccColumn), dt760_036.TotCol_AccColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				SetField(Me(dt760_036.TotCol_AccColumn), Value, dt760_036.TotCol_AccColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property TotCol_Acc(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_036.TotCol_AccColumn), dt760_036.TotCol_AccColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property Cap_Acc() As Long
			Get
				Return GetFieldlong(Me(dt760_036.Cap_AccColumn), dt760_036.Cap_AccColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				SetField(Me(dt760_036.Cap_AccColumn), Value, dt760_036.Cap_AccColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property Cap_Acc(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_036.Cap_AccColumn), dt760_036.Cap_AccColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property CredUti_Acc() As Long
			Get
				Return GetFieldlong(Me(dt760_036.CredUti_AccColumn), dt760_036.CredUti_AccColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				SetField(Me(dt760_036.CredUti_AccColumn), Value, dt760_036.CredUti_AccColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property CredUti_Acc(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_036.CredUti_AccColumn), dt760_036.CredUti_AccColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property Sys_NumArc() As String
			Get
				Return GetFieldString(Me(dt760_036.Sys_NumArcColumn), dt760_036.Sys_NumArcColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me(dt760_036.Sys_NumArcColumn), Value, dt760_036.Sys_NumArcColumn.ColumnName)
			End Set
		End Property

		Public Property Sys_Identity() As Int32
			Get
				Return GetFieldInt(Me(dt760_036.Sys_IdentityColumn), dt760_036.Sys_IdentityColumn.ColumnName)
			End Get
			Set(ByVal Value As Int32)
				SetField(Me(dt760_036.Sys_IdentityColumn), Value, dt760_036.Sys_IdentityColumn.ColumnName)
			End Set
		End Property

		Public Property Sys_NumDic() As Int32
			Get
				Return GetFieldInt(Me(dt760_036.Sys_NumDicColumn), dt760_036.Sys_NumDicColumn.ColumnName)
			End Get
			Set(ByVal Value As Int32)
				SetField(Me(dt760_036.Sys_NumDicColumn), Value, dt760_036.Sys_NumDicColumn.ColumnName)
			End Set
		End Property

	End Class

End Class
