Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

<System.Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_303
	Inherits DataSetBase

	Private dt760_303 As _760_303DataTable

	Public Sub New()
		MyBase.New()
		InitClass()
	End Sub

	Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
		Dim xmlSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
		If Not (xmlSchema Is Nothing) Then
			Dim ds As DataSet = New DataSet
			ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(xmlSchema)))
			If Not (ds.Tables("760_303") Is Nothing) Then
				Me.Tables.Add(New _760_303DataTable(ds.Tables("760_303")))
			End If

			Me.DataSetName = ds.DataSetName
			Me.EnforceConstraints = ds.EnforceConstraints
			Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
			Me.InitVars()
		Else
			Me.InitClass()
		End If
		Me.GetSerializationData(info, context)
	End Sub

	Friend Sub InitVars()
		Me.dt760_303 = CType(Tables("760_303"), _760_303DataTable)
		If Not dt760_303 Is Nothing Then
               dt760_303.InitVars()
           End If
       End Sub

       Private Sub InitClass()
           Me.DataSetName = "ds760_303"

           Me.EnforceConstraints = True

           dt760_303 = New _760_303DataTable()
           Me.Tables.Add(dt760_303)
       End Sub

       Protected Overrides Function ShouldSerializeTables() As Boolean
           Return False
       End Function

       Protected Overrides Function ShouldSerializeRelations() As Boolean
           Return False
       End Function


       Public Overloads Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
           Dim tbl As DataTable
           For Each tbl In Tables
               If Object.Equals(tbl.GetType, objtype) Then
                   Return tbl
               End If
           Next
           Return Nothing
       End Function


       Public ReadOnly Property _760_303() As _760_303DataTable
           Get
               Return Me.dt760_303
           End Get
       End Property

       Public Overrides Function Clone() As DataSet
           Dim cln As ds760_303 = CType(MyBase.Clone, ds760_303)
           cln.InitVars()
           Return cln
       End Function

       <System.Diagnostics.DebuggerStepThrough()> _
       Public Class _760_303DataTable
           Inherits DataTableBase
           Implements System.Collections.IEnumerable

           Private dcFLAG As DataColumn
           Private dcDatVar As DataColumn
           Private dcOraVar As DataColumn
           Private dcFlagEdit As DataColumn
           Private dcChiavePadreDic As DataColumn
           Private dcChiavePadreCustom As DataColumn
           Private dcChiaveCustom As DataColumn
           Private dcS_CodFis As DataColumn
           Private dcS_Ritenute As DataColumn
           Private dcSys_NumArc As DataColumn
           Private dcSys_Identity As DataColumn
           Private dcSys_NumDic As DataColumn

           Friend Sub New()
               MyBase.New("760_303")
               Me.InitClass()
               Me.NomeDatabase = "BNSTUDIO-2023"
               Me.YearForDbUnico = "2023"
               Me.Schema = ""
               Me.OrdineAggiornamento = 0
               Me.ProgramNs = "lannodor"
           End Sub

           Friend Sub New(ByVal table As DataTable)
               MyBase.new(table.TableName)
               Me.NomeDatabase = "BNSTUDIO-2023"
               Me.YearForDbUnico = "2023"
               Me.Schema = ""
               Me.OrdineAggiornamento = 0
               Me.ProgramNs = "lannodor"
           End Sub

           Friend Sub InitVars()
               Me.dcFLAG = Columns("FLAG")
               Me.dcDatVar = Columns("DatVar")
               Me.dcOraVar = Columns("OraVar")
               Me.dcFlagEdit = Columns("FlagEdit")
               Me.dcChiavePadreDic = Columns("ChiavePadreDic")
               Me.dcChiavePadreCustom = Columns("ChiavePadreCustom")
               Me.dcChiaveCustom = Columns("ChiaveCustom")
               Me.dcS_CodFis = Columns("S_CodFis")
               Me.dcS_Ritenute = Columns("S_Ritenute")
               Me.dcSys_NumArc = Columns("Sys_NumArc")
               Me.dcSys_Identity = Columns("Sys_Identity")
               Me.dcSys_NumDic = Columns("Sys_NumDic")
           End Sub

           Private Sub InitClass()
               Me.dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
               Me.dcFLAG.MaxLength = 1
               Me.Columns.Add(Me.dcFLAG)

               Me.dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
               Me.dcDatVar.MaxLength = 6
               Me.Columns.Add(Me.dcDatVar)

               Me.dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
               Me.dcOraVar.MaxLength = 4
               Me.Columns.Add(Me.dcOraVar)

               Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
               Me.dcFlagEdit.MaxLength = 1
               Me.Columns.Add(Me.dcFlagEdit)

               Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(String), Nothing, System.Data.MappingType.Element)
               Me.dcChiavePadreDic.MaxLength = 4
               Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
               Me.Columns.Add(Me.dcChiavePadreDic)

               Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(String), Nothing, System.Data.MappingType.Element)
               Me.dcChiavePadreCustom.MaxLength = 3
               Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
               Me.Columns.Add(Me.dcChiavePadreCustom)

               Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
               Me.dcChiaveCustom.MaxLength = 3
               Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
               Me.Columns.Add(Me.dcChiaveCustom)

               Me.dcS_CodFis = New DataColumn("S_CodFis", GetType(String), Nothing, System.Data.MappingType.Element)
               Me.dcS_CodFis.MaxLength = 16
               Me.Columns.Add(Me.dcS_CodFis)

               Me.dcS_Ritenute = New DataColumn("S_Ritenute", GetType(Long), Nothing, System.Data.MappingType.Element)
               Me.Columns.Add(Me.dcS_Ritenute)

               Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
               Me.dcSys_NumArc.MaxLength = 3
               Me.Columns.Add(Me.dcSys_NumArc)

               Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
               Me.dcSys_Identity.AllowDBNull = False
               Me.dcSys_Identity.AutoIncrement = True
               Me.dcSys_Identity.AutoIncrementSeed = 1
               Me.dcSys_Identity.AutoIncrementStep = 1
               Me.Columns.Add(Me.dcSys_Identity)

               Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
               Me.dcSys_NumDic.AllowDBNull = False
               Me.Columns.Add(Me.dcSys_NumDic)

               Me.Constraints.Add(New UniqueConstraint("Uqc760_303", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
           End Sub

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

           Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
               Get
                   Return Me.dcChiavePadreDic
               End Get
           End Property

           Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
               Get
                   Return Me.dcChiavePadreCustom
               End Get
           End Property

           Public ReadOnly Property ChiaveCustomColumn() As DataColumn
               Get
                   Return Me.dcChiaveCustom
               End Get
           End Property

           Public ReadOnly Property S_CodFisColumn() As DataColumn
               Get
                   Return Me.dcS_CodFis
               End Get
           End Property

           Public ReadOnly Property S_RitenuteColumn() As DataColumn
               Get
                   Return Me.dcS_Ritenute
               End Get
           End Property

           Public ReadOnly Property Sys_NumArcColumn() As DataColumn
               Get
                   Return Me.dcSys_NumArc
               End Get
           End Property

           Public ReadOnly Property Sys_IdentityColumn() As DataColumn
               Get
                   Return Me.dcSys_Identity
               End Get
           End Property

           Public ReadOnly Property Sys_NumDicColumn() As DataColumn
               Get
                   Return Me.dcSys_NumDic
               End Get
           End Property

           Public ReadOnly Property Count() As Integer
               Get
                   Return Me.Rows.Count
               End Get
           End Property

           Public Default ReadOnly Property Item(ByVal index As Integer) As _760_303Row
               Get
                   Return CType(Me.Rows(index), _760_303Row)
               End Get
           End Property

           Public Overrides Function Clone() As DataTable
               Dim cln As _760_303DataTable = CType(MyBase.Clone, _760_303DataTable)
               cln.InitVars()
               Return cln
           End Function

           Public Overloads Function New_760_303Row() As _760_303Row
               Return CType(Me.NewRow, _760_303Row)
           End Function

           Public Sub Remove_760_303Row(ByVal row As _760_303Row)
               Me.Rows.Remove(row)
           End Sub

           Public Sub Add_760_303Row(ByVal row As _760_303Row)
               Me.Rows.Add(row)
           End Sub

           Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
               Return Me.Rows.GetEnumerator
           End Function

           Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
               Return New _760_303Row(builder)
           End Function

           Protected Overrides Function GetRowType() As System.Type
               Return GetType(_760_303Row)
           End Function

           Public Overloads Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_303Row
               Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_303Row)
           End Function
       End Class

       <System.Diagnostics.DebuggerStepThrough()> _
       Public Class _760_303Row
           Inherits DataRowBase

           Private dt760_303 As _760_303DataTable

           Friend Sub New(ByVal rb As DataRowBuilder)
               MyBase.New(rb)
               Me.dt760_303 = CType(Me.Table, _760_303DataTable)
           End Sub

           Public Property FLAG() As String
               Get
                   Return Me.GetFieldString(Me(dt760_303.FLAGColumn), dt760_303.FLAGColumn.ColumnName)
               End Get
               Set(ByVal Value As String)
                   Me.SetField(Me(dt760_303.FLAGColumn), Value, dt760_303.FLAGColumn.ColumnName)
               End Set
           End Property

           Public Property DatVar() As String
               Get
                   Return Me.GetFieldString(Me(dt760_303.DatVarColumn), dt760_303.DatVarColumn.ColumnName)
               End Get
               Set(ByVal Value As String)
                   Me.SetField(Me(dt760_303.DatVarColumn), Value, dt760_303.DatVarColumn.ColumnName)
               End Set
           End Property

           Public Property OraVar() As String
               Get
                   Return Me.GetFieldString(Me(dt760_303.OraVarColumn), dt760_303.OraVarColumn.ColumnName)
               End Get
               Set(ByVal Value As String)
                   Me.SetField(Me(dt760_303.OraVarColumn), Value, dt760_303.OraVarColumn.ColumnName)
               End Set
           End Property

           Public Property FlagEdit() As String
               Get
                   Return Me.GetFieldString(Me(dt760_303.FlagEditColumn), dt760_303.FlagEditColumn.ColumnName)
               End Get
               Set(ByVal Value As String)
                   Me.SetField(Me(dt760_303.FlagEditColumn), Value, dt760_303.FlagEditColumn.ColumnName)
               End Set
           End Property

           Public Property ChiavePadreDic() As String
               Get
                   Return Me.GetFieldString(Me(dt760_303.ChiavePadreDicColumn), dt760_303.ChiavePadreDicColumn.ColumnName)
               End Get
               Set(ByVal Value As String)
                   Me.SetField(Me(dt760_303.ChiavePadreDicColumn), Value, dt760_303.ChiavePadreDicColumn.ColumnName)
               End Set
           End Property

           Public Property ChiavePadreCustom() As String
               Get
                   Return Me.GetFieldString(Me(dt760_303.ChiavePadreCustomColumn), dt760_303.ChiavePadreCustomColumn.ColumnName)
               End Get
               Set(ByVal Value As String)
                   Me.SetField(Me(dt760_303.ChiavePadreCustomColumn), Value, dt760_303.ChiavePadreCustomColumn.ColumnName)
               End Set
           End Property

           Public Property ChiaveCustom() As String
               Get
                   Return Me.GetFieldString(Me(dt760_303.ChiaveCustomColumn), dt760_303.ChiaveCustomColumn.ColumnName)
               End Get
               Set(ByVal Value As String)
                   Me.SetField(Me(dt760_303.ChiaveCustomColumn), Value, dt760_303.ChiaveCustomColumn.ColumnName)
               End Set
           End Property

           Public Property S_CodFis() As String
               Get
                   Return Me.GetFieldString(Me(dt760_303.S_CodFisColumn), dt760_303.S_CodFisColumn.ColumnName)
               End Get
               Set(ByVal Value As String)
                   Me.SetField(Me(dt760_303.S_CodFisColumn), Value, dt760_303.S_CodFisColumn.ColumnName)
               End Set
           End Property

           Public Property S_Ritenute() As Long
               Get
                   Return Me.GetFieldlong(Me(dt760_303.S_RitenuteColumn), dt760_303.S_RitenuteColumn.ColumnName, False)
               End Get
               Set(ByVal Value As Long)
                   Me.SetField(Me(dt760_303.S_RitenuteColumn), Value, dt760_303.S_RitenuteColumn.ColumnName)
               End Set
           End Property

           Public ReadOnly Property S_Ritenute(ByVal bolNegative As Boolean) As Long
               Get
                   Return Me.GetFieldlong(Me(dt760_303.S_RitenuteColumn), dt760_303.S_RitenuteColumn.ColumnName, bolNegative)
               End Get
           End Property

           Public Property Sys_NumArc() As String
               Get
                   Return Me.GetFieldString(Me(dt760_303.Sys_NumArcColumn), dt760_303.Sys_NumArcColumn.ColumnName)
               End Get
               Set(ByVal Value As String)
                   Me.SetField(Me(dt760_303.Sys_NumArcColumn), Value, dt760_303.Sys_NumArcColumn.ColumnName)
               End Set
           End Property

           Public Property Sys_Identity() As Integer
               Get
                   Return Me.GetFieldInt(Me(dt760_303.Sys_IdentityColumn), dt760_303.Sys_IdentityColumn.ColumnName)
               End Get
               Set(ByVal Value As Integer)
                   Me.SetField(Me(dt760_303.Sys_IdentityColumn), Value, dt760_303.Sys_IdentityColumn.ColumnName)
               End Set
           End Property

           Public Property Sys_NumDic() As Integer
               Get
                   Return Me.GetFieldInt(Me(dt760_303.Sys_NumDicColumn), dt760_303.Sys_NumDicColumn.ColumnName)
               End Get
               Set(ByVal Value As Integer)
                   Me.SetField(Me(dt760_303.Sys_NumDicColumn), Value, dt760_303.Sys_NumDicColumn.ColumnName)
               End Set
           End Property
       End Class
   End Class
