<System.Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()> _
Partial Public Class ds760_079
	Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
	
	Private dt760_079 as _760_079DataTable
	
	#Region "Costruttore"
	
	Public Sub New()
		MyBase.New
		
		InitClass()

	End Sub
	
	Protected Sub New(info as System.Runtime.Serialization.SerializationInfo, context as System.Runtime.Serialization.StreamingContext)
		Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)),String)
		If Not (strSchema Is Nothing) Then
			Dim ds As  System.Data.DataSet = New DataSet
			ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If Not (ds.Tables("760_079") Is Nothing) Then Me.Tables.Add(New _760_079DataTable(ds.Tables("760_079")))
			Me.DataSetName = ds.DataSetName
			Me.EnforceConstraints = ds.EnforceConstraints
			Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
			InitVars
		Else
			InitClass
		End If

		GetSerializationData(info,context)
	End Sub

	Friend Sub InitVars()
        dt760_079 = CType(Me.Tables("760_079"),_760_079DataTable)
        If Not dt760_079 Is Nothing Then dt760_079.InitVars
	End Sub	
	
	Private Sub InitClass()
		Me.DataSetName = "ds760_079"
		Me.EnforceConstraints = true
        dt760_079 = new _760_079DataTable
        Me.Tables.Add(dt760_079)
	End Sub
	#End Region
	
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

	#Region "Funzioni"
    Public Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        For Each dt As System.Data.DataTable In Me.Tables
            If dt.GetType Is objtype Then Return CType(dt, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
        Next
        Return Nothing
    End Function
	#End Region
	
	
    #Region "Property"
    Public ReadOnly Property _760_079() As _760_079DataTable
        Get
            Return dt760_079
        End Get
    End Property
	
    #End Region
	
    #Region "Clone"
    Public Overrides Function Clone() As DataSet
        Dim ds As ds760_079 = CType(MyBase.Clone, ds760_079)
        ds.InitVars()
        Return ds
    End Function

    #End Region
	
    #Region "Dichiarazione classi derivate"
	<System.Diagnostics.DebuggerStepThrough()> _
	Public Class _760_079DataTable 
		Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase 
		Implements System.Collections.IEnumerable
		
    Private dcFLAG As DataColumn
    Private dcDatVar As DataColumn
    Private dcOraVar As DataColumn
    Private dcFlagEdit As DataColumn
    Private dcChiavePadreDic As DataColumn
    Private dcChiavePadreCustom As DataColumn
    Private dcChiaveCustom As DataColumn
    Private dcCodFis As DataColumn
    Private dcRendAttr As DataColumn
    Private dcEccPregr As DataColumn
    Private dcRendTot As DataColumn
    Private dcEccRip As DataColumn
    Private dcCodEst As DataColumn
    Private dcRecACEInn As DataColumn
    Private dcCodFis_c9 As DataColumn
    Private dcSys_NumArc As DataColumn
    Private dcSys_Identity As DataColumn
    Private dcSys_NumDic As DataColumn
		
		#Region "Costruttore"
		Friend Sub New() 
			MyBase.New("760_079")

			InitClass
		
			NomeDatabase = "BNSTUDIO-2023"
			YearForDbUnico = "2023"
			Schema = ""
			OrdineAggiornamento = 0
			ProgramNs = "lannodor"
        End Sub
	
		Friend Sub New(table As DataTable)
			MyBase.New(table.TableName)

			NomeDatabase = "BNSTUDIO-2023"
			YearForDbUnico = "2023"
			Schema = ""
			OrdineAggiornamento = 0
			ProgramNs = "lannodor"
        End Sub
		
		Friend Sub InitVars()
	Me.dcFLAG = Me.Columns("FLAG")
	Me.dcDatVar = Me.Columns("DatVar")
	Me.dcOraVar = Me.Columns("OraVar")
	Me.dcFlagEdit = Me.Columns("FlagEdit")
	Me.dcChiavePadreDic = Me.Columns("ChiavePadreDic")
	Me.dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
	Me.dcChiaveCustom = Me.Columns("ChiaveCustom")
	Me.dcCodFis = Me.Columns("CodFis")
	Me.dcRendAttr = Me.Columns("RendAttr")
	Me.dcEccPregr = Me.Columns("EccPregr")
	Me.dcRendTot = Me.Columns("RendTot")
	Me.dcEccRip = Me.Columns("EccRip")
	Me.dcCodEst = Me.Columns("CodEst")
	Me.dcRecACEInn = Me.Columns("RecACEInn")
	Me.dcCodFis_c9 = Me.Columns("CodFis_c9")
	Me.dcSys_NumArc = Me.Columns("Sys_NumArc")
	Me.dcSys_Identity = Me.Columns("Sys_Identity")
	Me.dcSys_NumDic = Me.Columns("Sys_NumDic")
		End Sub

		
		Private Sub InitClass()
	Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
	Me.dcFLAG.MaxLength = 1
	Me.Columns.Add(Me.dcFLAG)
	Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
	Me.dcDatVar.MaxLength = 6
	Me.Columns.Add(Me.dcDatVar)
	Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
	Me.dcOraVar.MaxLength = 4
	Me.Columns.Add(Me.dcOraVar)
	Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
	Me.dcFlagEdit.MaxLength = 1
	Me.Columns.Add(Me.dcFlagEdit)
	Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
	Me.dcChiavePadreDic.MaxLength = 4
	Me.dcChiavePadreDic.ExtendedProperties.Add("PK", true)
	Me.Columns.Add(Me.dcChiavePadreDic)
	Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
	Me.dcChiavePadreCustom.MaxLength = 3
	Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", true)
	Me.Columns.Add(Me.dcChiavePadreCustom)
	Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
	Me.dcChiaveCustom.MaxLength = 3
	Me.dcChiaveCustom.ExtendedProperties.Add("PK", true)
	Me.Columns.Add(Me.dcChiaveCustom)
	Me.dcCodFis = New DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
	Me.dcCodFis.MaxLength = 16
	Me.Columns.Add(Me.dcCodFis)
	Me.dcRendAttr = New DataColumn("RendAttr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
	Me.Columns.Add(Me.dcRendAttr)
	Me.dcEccPregr = New DataColumn("EccPregr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
	Me.Columns.Add(Me.dcEccPregr)
	Me.dcRendTot = New DataColumn("RendTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
	Me.Columns.Add(Me.dcRendTot)
	Me.dcEccRip = New DataColumn("EccRip", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
	Me.Columns.Add(Me.dcEccRip)
	Me.dcCodEst = New DataColumn("CodEst", GetType(System.String), Nothing, System.Data.MappingType.Element)
	Me.dcCodEst.MaxLength = 3
	Me.Columns.Add(Me.dcCodEst)
	Me.dcRecACEInn = New DataColumn("RecACEInn", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
	Me.Columns.Add(Me.dcRecACEInn)
	Me.dcCodFis_c9 = New DataColumn("CodFis_c9", GetType(System.String), Nothing, System.Data.MappingType.Element)
	Me.dcCodFis_c9.MaxLength = 16
	Me.Columns.Add(Me.dcCodFis_c9)
	Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
	Me.dcSys_NumArc.MaxLength = 3
	Me.Columns.Add(Me.dcSys_NumArc)
	Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
	Me.dcSys_Identity.AllowDBNull = false
	Me.dcSys_Identity.AutoIncrement = true
	Me.dcSys_Identity.AutoIncrementSeed = 1
	Me.dcSys_Identity.AutoIncrementStep = 1
	Me.Columns.Add(Me.dcSys_Identity)
	Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
	Me.dcSys_NumDic.AllowDBNull = false
	Me.Columns.Add(Me.dcSys_NumDic)
	Me.Constraints.Add(New UniqueConstraint("Uqc760_079", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, true))
		End Sub
				
        #End Region
		
	#Region "Property"
    Public ReadOnly Property FLAGColumn() As dataColumn
        Get
            Return dcFLAG
        End Get
    End Property

    Public ReadOnly Property DatVarColumn() As dataColumn
        Get
            Return dcDatVar
        End Get
    End Property

    Public ReadOnly Property OraVarColumn() As dataColumn
        Get
            Return dcOraVar
        End Get
    End Property

    Public ReadOnly Property FlagEditColumn() As dataColumn
        Get
            Return dcFlagEdit
        End Get
    End Property

    Public ReadOnly Property ChiavePadreDicColumn() As dataColumn
        Get
            Return dcChiavePadreDic
        End Get
    End Property

    Public ReadOnly Property ChiavePadreCustomColumn() As dataColumn
        Get
            Return dcChiavePadreCustom
        End Get
    End Property

    Public ReadOnly Property ChiaveCustomColumn() As dataColumn
        Get
            Return dcChiaveCustom
        End Get
    End Property

    Public ReadOnly Property CodFisColumn() As dataColumn
        Get
            Return dcCodFis
        End Get
    End Property

    Public ReadOnly Property RendAttrColumn() As dataColumn
        Get
            Return dcRendAttr
        End Get
    End Property

    Public ReadOnly Property EccPregrColumn() As dataColumn
        Get
            Return dcEccPregr
        End Get
    End Property

    Public ReadOnly Property RendTotColumn() As dataColumn
        Get
            Return dcRendTot
        End Get
    End Property

    Public ReadOnly Property EccRipColumn() As dataColumn
        Get
            Return dcEccRip
        End Get
    End Property

    Public ReadOnly Property CodEstColumn() As dataColumn
        Get
            Return dcCodEst
        End Get
    End Property

    Public ReadOnly Property RecACEInnColumn() As dataColumn
        Get
            Return dcRecACEInn
        End Get
    End Property

    Public ReadOnly Property CodFis_c9Column() As dataColumn
        Get
            Return dcCodFis_c9
        End Get
    End Property

    Public ReadOnly Property Sys_NumArcColumn() As dataColumn
        Get
            Return dcSys_NumArc
        End Get
    End Property

    Public ReadOnly Property Sys_IdentityColumn() As dataColumn
        Get
            Return dcSys_Identity
        End Get
    End Property

    Public ReadOnly Property Sys_NumDicColumn() As dataColumn
        Get
            Return dcSys_NumDic
        End Get
    End Property

    Public ReadOnly Property Count() As Integer
        Get
            Return Me.Rows.Count
        End Get
    End Property

    Default Public ReadOnly Property Item(ByVal index As Integer) As _760_079Row
        Get
            Return CType(Rows(index),_760_079Row)
        End Get
    End Property
	#End Region
	
	#Region "Clone e NewRow"
	
    Public Overrides Function Clone() As DataTable
        Dim dt As _760_079DataTable = CType(MyBase.Clone, _760_079DataTable)
        dt.InitVars()
        Return dt
    End Function

    Public Function New_760_079Row() As _760_079Row
        Return CType(NewRow, _760_079Row)
    End Function

    Public Sub Remove_760_079Row(ByVal row As _760_079Row)
        Me.Rows.Remove(row)
    End Sub

    Public Sub Add_760_079Row(ByVal row As _760_079Row)
        Me.Rows.Add(row)
    End Sub
	
    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
        Return Me.Rows.GetEnumerator
    End Function

    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
        Return New _760_079Row(builder)
    End Function

    Protected Overrides Function GetRowType() As System.Type
        Return GetType(_760_079Row)
    End Function
	
	#End Region
	
	#Region "Funzioni Chiave"
    Public Function FindByKey(ByVal ChiavePadreDic As string, Byval ChiavePadreCustom As string, Byval ChiaveCustom As string, Byval Sys_NumArc As string, Byval Sys_Identity As integer) As _760_079Row
        Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}),_760_079Row)
    End Function

	#End Region
							
	End Class
	#End Region
	
	#Region "Dichiarazione DataRows"
    <System.Diagnostics.DebuggerStepThrough()> _
	Public Class _760_079Row
		Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
		
		Private dt760_079 As _760_079DataTable
	
		Friend Sub New(ByVal rb As DataRowBuilder)
			MyBase.New(rb)
			
			dt760_079 = CType(Me.Table, _760_079DataTable)
		End Sub		
		
    Public Property FLAG() As String
        Get
            Return Me.GetFieldString(Me(dt760_079.FLAGColumn), dt760_079.FLAGColumn.ColumnName)
        End Get
        Set
            Me.SetField(Me(dt760_079.FLAGColumn), value, dt760_079.FLAGColumn.ColumnName)
        End Set
    End Property

    Public Property DatVar() As String
        Get
            Return Me.GetFieldString(Me(dt760_079.DatVarColumn), dt760_079.DatVarColumn.ColumnName)
        End Get
        Set
        Me.SetField(Me(dt760_079.DatVarColumn), value, dt760_079.DatVarColumn.ColumnName)
        End Set
    End Property

    Public Property OraVar() As String
        Get
            Return Me.GetFieldString(Me(dt760_079.OraVarColumn), dt760_079.OraVarColumn.ColumnName)
        End Get
        Set
        Me.SetField(Me(dt760_079.OraVarColumn), value, dt760_079.OraVarColumn.ColumnName)
        End Set
    End Property

    Public Property FlagEdit() As String
        Get
            Return Me.GetFieldString(Me(dt760_079.FlagEditColumn), dt760_079.FlagEditColumn.ColumnName)
        End Get
        Set
        Me.SetField(Me(dt760_079.FlagEditColumn), value, dt760_079.FlagEditColumn.ColumnName)
        End Set
    End Property

    Public Property ChiavePadreDic() As String
        Get
            Return Me.GetFieldString(Me(dt760_079.ChiavePadreDicColumn), dt760_079.ChiavePadreDicColumn.ColumnName)
        End Get
        Set
        Me.SetField(Me(dt760_079.ChiavePadreDicColumn), value, dt760_079.ChiavePadreDicColumn.ColumnName)
        End Set
    End Property

    Public Property ChiavePadreCustom() As String
        Get
            Return Me.GetFieldString(Me(dt760_079.ChiavePadreCustomColumn), dt760_079.ChiavePadreCustomColumn.ColumnName)
        End Get
        Set
        Me.SetField(Me(dt760_079.ChiavePadreCustomColumn), value, dt760_079.ChiavePadreCustomColumn.ColumnName)
        End Set
    End Property

    Public Property ChiaveCustom() As String
        Get
            Return Me.GetFieldString(Me(dt760_079.ChiaveCustomColumn), dt760_079.ChiaveCustomColumn.ColumnName)
        End Get
        Set
        Me.SetField(Me(dt760_079.ChiaveCustomColumn), value, dt760_079.ChiaveCustomColumn.ColumnName)
        End Set
    End Property

    Public Property CodFis() As String
        Get
            Return Me.GetFieldString(Me(dt760_079.CodFisColumn), dt760_079.CodFisColumn.ColumnName)
        End Get
        Set
        Me.SetField(Me(dt760_079.CodFisColumn), value, dt760_079.CodFisColumn.ColumnName)
        End Set
    End Property

    Public Overloads Property RendAttr() As Int64
        Get
            Return Me.GetFieldlong(Me(dt760_079.RendAttrColumn), dt760_079.RendAttrColumn.ColumnName)
        End Get
        Set
        Me.SetField(Me(dt760_079.RendAttrColumn), value, dt760_079.RendAttrColumn.ColumnName)
        End Set
    End Property
    Public Overloads ReadOnly Property RendAttr(ByVal bolNegative As Boolean) As Int64
        Get
            Return Me.GetFieldlong(Me(dt760_079.RendAttrColumn), dt760_079.RendAttrColumn.ColumnName, bolNegative)
        End Get
    End Property

    Public Overloads Property EccPregr() As Int64
        Get
            Return Me.GetFieldlong(Me(dt760_079.EccPregrColumn), dt760_079.EccPregrColumn.ColumnName)
        End Get
        Set
        Me.SetField(Me(dt760_079.EccPregrColumn), value, dt760_079.EccPregrColumn.ColumnName)
        End Set
    End Property
    Public Overloads ReadOnly Property EccPregr(ByVal bolNegative As Boolean) As Int64
        Get
            Return Me.GetFieldlong(Me(dt760_079.EccPregrColumn), dt760_079.EccPregrColumn.ColumnName, bolNegative)
        End Get
    End Property

    Public Overloads Property RendTot() As Int64
        Get
            Return Me.GetFieldlong(Me(dt760_079.RendTotColumn), dt760_079.RendTotColumn.ColumnName)
        End Get
        Set
        Me.SetField(Me(dt760_079.RendTotColumn), value, dt760_079.RendTotColumn.ColumnName)
        End Set
    End Property
    Public Overloads ReadOnly Property RendTot(ByVal bolNegative As Boolean) As Int64
        Get
            Return Me.GetFieldlong(Me(dt760_079.RendTotColumn), dt760_079.RendTotColumn.ColumnName, bolNegative)
        End Get
    End Property

    Public Overloads Property EccRip() As Int64
        Get
            Return Me.GetFieldlong(Me(dt760_079.EccRipColumn), dt760_079.EccRipColumn.ColumnName)
        End Get
        Set
        Me.SetField(Me(dt760_079.EccRipColumn), value, dt760_079.EccRipColumn.ColumnName)
        End Set
    End Property
    Public Overloads ReadOnly Property EccRip(ByVal bolNegative As Boolean) As Int64
        Get
            Return Me.GetFieldlong(Me(dt760_079.EccRipColumn), dt760_079.EccRipColumn.ColumnName, bolNegative)
        End Get
    End Property

    Public Property CodEst() As String
        Get
            Return Me.GetFieldString(Me(dt760_079.CodEstColumn), dt760_079.CodEstColumn.ColumnName)
        End Get
        Set
        Me.SetField(Me(dt760_079.CodEstColumn), value, dt760_079.CodEstColumn.ColumnName)
        End Set
    End Property

    Public Overloads Property RecACEInn() As Int64
        Get
            Return Me.GetFieldlong(Me(dt760_079.RecACEInnColumn), dt760_079.RecACEInnColumn.ColumnName)
        End Get
        Set
        Me.SetField(Me(dt760_079.RecACEInnColumn), value, dt760_079.RecACEInnColumn.ColumnName)
        End Set
    End Property
    Public Overloads ReadOnly Property RecACEInn(ByVal bolNegative As Boolean) As Int64
        Get
            Return Me.GetFieldlong(Me(dt760_079.RecACEInnColumn), dt760_079.RecACEInnColumn.ColumnName, bolNegative)
        End Get
    End Property

    Public Property CodFis_c9() As String
        Get
            Return Me.GetFieldString(Me(dt760_079.CodFis_c9Column), dt760_079.CodFis_c9Column.ColumnName)
        End Get
        Set
        Me.SetField(Me(dt760_079.CodFis_c9Column), value, dt760_079.CodFis_c9Column.ColumnName)
        End Set
    End Property

    Public Property Sys_NumArc() As String
        Get
            Return Me.GetFieldString(Me(dt760_079.Sys_NumArcColumn), dt760_079.Sys_NumArcColumn.ColumnName)
        End Get
        Set
        Me.SetField(Me(dt760_079.Sys_NumArcColumn), value, dt760_079.Sys_NumArcColumn.ColumnName)
        End Set
    End Property

    Public Property Sys_Identity() As Integer
        Get
            Return Me.GetFieldInt(Me(dt760_079.Sys_IdentityColumn), dt760_079.Sys_IdentityColumn.ColumnName)
        End Get
        Set
        Me.SetField(Me(dt760_079.Sys_IdentityColumn), value, dt760_079.Sys_IdentityColumn.ColumnName)
        End Set
    End Property

    Public Property Sys_NumDic() As Integer
        Get
            Return Me.GetFieldInt(Me(dt760_079.Sys_NumDicColumn), dt760_079.Sys_NumDicColumn.ColumnName)
        End Get
        Set
        Me.SetField(Me(dt760_079.Sys_NumDicColumn), value, dt760_079.Sys_NumDicColumn.ColumnName)
        End Set
    End Property
		
	End Class
	#End Region

End Class
