Option Strict Off
Option Explicit On

<System.Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> Public Class ds760_305
	Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

	Private dt760_305 As _760_305DataTable
	
	Public Sub New()
		MyBase.New()
		InitClass()
	End Sub
	
	Protected Sub New(info As System.Runtime.Serialization.SerializationInfo, context As System.Runtime.Serialization.StreamingContext)
		Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
		If Not (strSchema Is Nothing) Then
			Dim ds As System.Data.DataSet = New System.Data.DataSet()
			ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
			If Not (ds.Tables("760_305") Is Nothing) Then
				Me.Tables.Add(New _760_305DataTable(ds.Tables("760_305")))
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
		dt760_305 = CType(Me.Tables("760_305"), _760_305DataTable)
		If dt760_305 IsNot Nothing Then
			dt760_305.InitVars()
		End If
	End Sub
	
	Private Sub InitClass()
		Me.DataSetName = "ds760_305"
		Me.EnforceConstraints = True
		dt760_305 = New _760_305DataTable()
		Me.Tables.Add(dt760_305)
	End Sub

	Protected Overrides Function ShouldSerializeTables() As Boolean
		Return False
	End Function

	Protected Overrides Function ShouldSerializeRelations() As Boolean
		Return False
	End Function

	Public Function GetTabellaByType(objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
		For Each dt As System.Data.DataTable In Me.Tables
			If dt.GetType().Equals(objtype) Then
				Return dt
			End If
		Next
		Return Nothing
	End Function

	Public ReadOnly Property _760_305() As _760_305DataTable
		Get
			Return dt760_305
		End Get
	End Property
	
	Public Overrides Function Clone() As System.Data.DataSet
		Dim cln As ds760_305 = CType(MyBase.Clone, ds760_305)
		cln.InitVars()
		Return cln
	End Function

	<System.Diagnostics.DebuggerStepThrough()> Public Class _760_305DataTable
		Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
		Implements System.Collections.IEnumerable
		
		Private dcFLAG As System.Data.DataColumn
		Private dcDatVar As System.Data.DataColumn
		Private dcOraVar As System.Data.DataColumn
		Private dcKeyPrg As System.Data.DataColumn
		Private dcDescr As System.Data.DataColumn
		Private dcDataProd As System.Data.DataColumn
		Private dcDiretta As System.Data.DataColumn
		Private dcConDir As System.Data.DataColumn
		Private dcKEYCAF As System.Data.DataColumn
		Private dcTipoSoc As System.Data.DataColumn
		Private dcCafSost As System.Data.DataColumn
		Private dcOrdinam As System.Data.DataColumn
		Private dcSocOrdini As System.Data.DataColumn
		Private dcAccolta As System.Data.DataColumn
		Private dcSys_NumArc As System.Data.DataColumn
		Private dcSys_Identity As System.Data.DataColumn
		
		Friend Sub New()
			MyBase.New("760_305")
			Me.InitClass()
			Me.NomeDatabase = "TELROTRO-2023"
			Me.YearForDbUnico = "2023"
			Me.Schema = ""
			Me.OrdineAggiornamento = 0
			Me.ProgramNs = "lannodor"
		End Sub
		
		Friend Sub New(table As System.Data.DataTable)
			MyBase.New(table.TableName)
			Me.NomeDatabase = "TELROTRO-2023"
			Me.YearForDbUnico = "2023"
			Me.Schema = ""
			Me.OrdineAggiornamento = 0
			Me.ProgramNs = "lannodor"
		End Sub
		
		Friend Sub InitVars()
			dcFLAG = Me.Columns("FLAG")
			dcDatVar = Me.Columns("DatVar")
			dcOraVar = Me.Columns("OraVar")
			dcKeyPrg = Me.Columns("KeyPrg")
			dcDescr = Me.Columns("Descr")
			dcDataProd = Me.Columns("DataProd")
			dcDiretta = Me.Columns("Diretta")
			dcConDir = Me.Columns("ConDir")
			dcKEYCAF = Me.Columns("KEYCAF")
			dcTipoSoc = Me.Columns("TipoSoc")
			dcCafSost = Me.Columns("CafSost")
			dcOrdinam = Me.Columns("Ordinam")
			dcSocOrdini = Me.Columns("SocOrdini")
			dcAccolta = Me.Columns("Accolta")
			dcSys_NumArc = Me.Columns("Sys_NumArc")
			dcSys_Identity = Me.Columns("Sys_Identity")
		End Sub
		
		Private Sub InitClass()
			Dim uk As System.Data.UniqueConstraint
			dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcFLAG.MaxLength = 1
			Me.Columns.Add(dcFLAG)
			dcDatVar = New System.Data.DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcDatVar.MaxLength = 6
			Me.Columns.Add(dcDatVar)
			dcOraVar = New System.Data.DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcOraVar.MaxLength = 4
			Me.Columns.Add(dcOraVar)
			dcKeyPrg = New System.Data.DataColumn("KeyPrg", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcKeyPrg.MaxLength = 3
			dcKeyPrg.ExtendedProperties.Add("PK", True)
			Me.Columns.Add(dcKeyPrg)
			dcDescr = New System.Data.DataColumn("Descr", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcDescr.MaxLength = 40
			Me.Columns.Add(dcDescr)
			dcDataProd = New System.Data.DataColumn("DataProd", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcDataProd.MaxLength = 8
			Me.Columns.Add(dcDataProd)
			dcDiretta = New System.Data.DataColumn("Diretta", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcDiretta.MaxLength = 1
			Me.Columns.Add(dcDiretta)
			dcConDir = New System.Data.DataColumn("ConDir", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcConDir.MaxLength = 4
			Me.Columns.Add(dcConDir)
			dcKEYCAF = New System.Data.DataColumn("KEYCAF", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcKEYCAF.MaxLength = 3
			Me.Columns.Add(dcKEYCAF)
			dcTipoSoc = New System.Data.DataColumn("TipoSoc", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcTipoSoc.MaxLength = 1
			Me.Columns.Add(dcTipoSoc)
			dcCafSost = New System.Data.DataColumn("CafSost", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcCafSost.MaxLength = 3
			Me.Columns.Add(dcCafSost)
			dcOrdinam = New System.Data.DataColumn("Ordinam", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcOrdinam.MaxLength = 1
			Me.Columns.Add(dcOrdinam)
			dcSocOrdini = New System.Data.DataColumn("SocOrdini", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcSocOrdini.MaxLength = 1
			Me.Columns.Add(dcSocOrdini)
			dcAccolta = New System.Data.DataColumn("Accolta", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcAccolta.MaxLength = 1
			Me.Columns.Add(dcAccolta)
			dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcSys_NumArc.MaxLength = 3
			Me.Columns.Add(dcSys_NumArc)
			dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			dcSys_Identity.AllowDBNull = False
			dcSys_Identity.AutoIncrement = True
			dcSys_Identity.AutoIncrementSeed = 1
			dcSys_Identity.AutoIncrementStep = 1
			Me.Columns.Add(dcSys_Identity)
			uk = New System.Data.UniqueConstraint("Uqc760_305", New System.Data.DataColumn() {dcKeyPrg, dcSys_NumArc}, True)
			Me.Constraints.Add(uk)
		End Sub
		
		Public ReadOnly Property FLAGColumn() As System.Data.DataColumn
			Get
				Return (dcFLAG)
			End Get
		End Property
		
		Public ReadOnly Property DatVarColumn() As System.Data.DataColumn
			Get
				Return (dcDatVar)
			End Get
		End Property
		
		Public ReadOnly Property OraVarColumn() As System.Data.DataColumn
			Get
				Return (dcOraVar)
			End Get
		End Property
		
		Public ReadOnly Property KeyPrgColumn() As System.Data.DataColumn
			Get
				Return (dcKeyPrg)
			End Get
		End Property
		
		Public ReadOnly Property DescrColumn() As System.Data.DataColumn
			Get
				Return (dcDescr)
			End Get
		End Property
		
		Public ReadOnly Property DataProdColumn() As System.Data.DataColumn
			Get
				Return (dcDataProd)
			End Get
		End Property
		
		Public ReadOnly Property DirettaColumn() As System.Data.DataColumn
			Get
				Return (dcDiretta)
			End Get
		End Property
		
		Public ReadOnly Property ConDirColumn() As System.Data.DataColumn
			Get
				Return (dcConDir)
			End Get
		End Property
		
		Public ReadOnly Property KEYCAFColumn() As System.Data.DataColumn
			Get
				Return (dcKEYCAF)
			End Get
		End Property
		
		Public ReadOnly Property TipoSocColumn() As System.Data.DataColumn
			Get
				Return (dcTipoSoc)
			End Get
		End Property
		
		Public ReadOnly Property CafSostColumn() As System.Data.DataColumn
			Get
				Return (dcCafSost)
			End Get
		End Property
		
		Public ReadOnly Property OrdinamColumn() As System.Data.DataColumn
			Get
				Return (dcOrdinam)
			End Get
		End Property
		
		Public ReadOnly Property SocOrdiniColumn() As System.Data.DataColumn
			Get
				Return (dcSocOrdini)
			End Get
		End Property
		
		Public ReadOnly Property AccoltaColumn() As System.Data.DataColumn
			Get
				Return (dcAccolta)
			End Get
		End Property
		
		Public ReadOnly Property Sys_NumArcColumn() As System.Data.DataColumn
			Get
				Return (dcSys_NumArc)
			End Get
		End Property
		
		Public ReadOnly Property Sys_IdentityColumn() As System.Data.DataColumn
			Get
				Return (dcSys_Identity)
			End Get
		End Property
		
		Public ReadOnly Property Count() As Integer
			Get
				Return (Me.Rows.Count)
			End Get
		End Property
		
		Public Default ReadOnly Property Item(index As Integer) As _760_305Row
			Get
				Return CType(Me.Rows(index), _760_305Row)
			End Get
		End Property
		
		Public Overrides Function Clone() As System.Data.DataTable
			Dim cln As _760_305DataTable = CType(MyBase.Clone, _760_305DataTable)
			cln.InitVars()
			Return cln
		End Function
		
		Public Function New_760_305Row() As _760_305Row
			Return Me.NewRow()
		End Function
		
		Public Sub Remove_760_305Row(row As _760_305Row)
			Me.Rows.Remove(row)
		End Sub
		
		Public Sub Add_760_305Row(row As _760_305Row)
			Me.Rows.Add(row)
		End Sub
		
		Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
			Return Me.Rows.GetEnumerator
		End Function
		
		Protected Overrides Function NewRowFromBuilder(builder As System.Data.DataRowBuilder) As System.Data.DataRow
			Return New _760_305Row(builder)
		End Function
		
		Protected Overrides Function GetRowType() As System.Type
			Return GetType(_760_305Row)
		End Function
		
		Public Function FindByKey(KeyPrg As String, Sys_NumArc As String) As _760_305Row
			Return CType(Me.Rows.Find(New Object() {KeyPrg, Sys_NumArc}), _760_305Row)
		End Function
	End Class

	<System.Diagnostics.DebuggerStepThrough()> Public Class _760_305Row
		Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
		
		Private dt760_305 As _760_305DataTable
		
		Friend Sub New(rb As System.Data.DataRowBuilder)
			MyBase.New(rb)
			Me.dt760_305 = CType(Me.Table, _760_305DataTable)
		End Sub
		
		Public Property FLAG() As System.String
			Get
				Return GetFieldString(Me(Me.dt760_305.FLAGColumn), Me.dt760_305.FLAGColumn.ColumnName)
			End Get
			Set
				Me.SetField(Me(Me.dt760_305.FLAGColumn), value, Me.dt760_305.FLAGColumn.ColumnName)
			End Set
		End Property
		
		Public Property DatVar() As System.String
			Get
				Return GetFieldString(Me(Me.dt760_305.DatVarColumn), Me.dt760_305.DatVarColumn.ColumnName)
			End Get
			Set
				Me.SetField(Me(Me.dt760_305.DatVarColumn), value, Me.dt760_305.DatVarColumn.ColumnName)
			End Set
		End Property
		
		Public Property OraVar() As System.String
			Get
				Return GetFieldString(Me(Me.dt760_305.OraVarColumn), Me.dt760_305.OraVarColumn.ColumnName)
			End Get
			Set
				Me.SetField(Me(Me.dt760_305.OraVarColumn), value, Me.dt760_305.OraVarColumn.ColumnName)
			End Set
		End Property
		
		Public Property KeyPrg() As System.String
			Get
				Return GetFieldString(Me(Me.dt760_305.KeyPrgColumn), Me.dt760_305.KeyPrgColumn.ColumnName)
			End Get
			Set
				Me.SetField(Me(Me.dt760_305.KeyPrgColumn), value, Me.dt760_305.KeyPrgColumn.ColumnName)
			End Set
		End Property
		
		Public Property Descr() As System.String
			Get
				Return GetFieldString(Me(Me.dt760_305.DescrColumn), Me.dt760_305.DescrColumn.ColumnName)
			End Get
			Set
				Me.SetField(Me(Me.dt760_305.DescrColumn), value, Me.dt760_305.DescrColumn.ColumnName)
			End Set
		End Property
		
		Public Property DataProd() As System.String
			Get
				Return GetFieldString(Me(Me.dt760_305.DataProdColumn), Me.dt760_305.DataProdColumn.ColumnName)
			End Get
			Set
				Me.SetField(Me(Me.dt760_305.DataProdColumn), value, Me.dt760_305.DataProdColumn.ColumnName)
			End Set
		End Property
		
		Public Property Diretta() As System.String
			Get
				Return GetFieldString(Me(Me.dt760_305.DirettaColumn), Me.dt760_305.DirettaColumn.ColumnName)
			End Get
			Set
				Me.SetField(Me(Me.dt760_305.DirettaColumn), value, Me.dt760_305.DirettaColumn.ColumnName)
			End Set
		End Property
		
		Public Property ConDir() As System.String
			Get
				Return GetFieldString(Me(Me.dt760_305.ConDirColumn), Me.dt760_305.ConDirColumn.ColumnName)
			End Get
			Set
				Me.SetField(Me(Me.dt760_305.ConDirColumn), value, Me.dt760_305.ConDirColumn.ColumnName)
			End Set
		End Property
		
		Public Property KEYCAF() As System.String
			Get
				Return GetFieldString(Me(Me.dt760_305.KEYCAFColumn), Me.dt760_305.KEYCAFColumn.ColumnName)
			End Get
			Set
				Me.SetField(Me(Me.dt760_305.KEYCAFColumn), value, Me.dt760_305.KEYCAFColumn.ColumnName)
			End Set
		End Property
		
		Public Property TipoSoc() As System.String
			Get
				Return GetFieldString(Me(Me.dt760_305.TipoSocColumn), Me.dt760_305.TipoSocColumn.ColumnName)
			End Get
			Set
				If value IsNot Nothing AndAlso Not ("0|1".Split("|"c).Contains(value.ToString)) Then
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoSoc della tabella 760_305", value.ToString))
				Else
					Me.SetField(Me(Me.dt760_305.TipoSocColumn), value, Me.dt760_305.TipoSocColumn.ColumnName)
				End If
			End Set
		End Property
		
		Public Property CafSost() As System.String
			Get
				Return GetFieldString(Me(Me.dt760_305.CafSostColumn), Me.dt760_305.CafSostColumn.ColumnName)
			End Get
			Set
				Me.SetField(Me(Me.dt760_305.CafSostColumn), value, Me.dt760_305.CafSostColumn.ColumnName)
			End Set
		End Property
		
		Public Property Ordinam() As System.String
			Get
				Return GetFieldString(Me(Me.dt760_305.OrdinamColumn), Me.dt760_305.OrdinamColumn.ColumnName)
			End Get
			Set
				If value IsNot Nothing AndAlso Not ("0|1|2".Split("|"c).Contains(value.ToString)) Then
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Ordinam della tabella 760_305", value.ToString))
				Else
					Me.SetField(Me(Me.dt760_305.OrdinamColumn), value, Me.dt760_305.OrdinamColumn.ColumnName)
				End If
			End Set
		End Property
		
		Public Property SocOrdini() As System.String
			Get
				Return GetFieldString(Me(Me.dt760_305.SocOrdiniColumn), Me.dt760_305.SocOrdiniColumn.ColumnName)
			End Get
			Set
				Me.SetField(Me(Me.dt760_305.SocOrdiniColumn), value, Me.dt760_305.SocOrdiniColumn.ColumnName)
			End Set
		End Property
		
		Public Property Accolta() As System.String
			Get
				Return GetFieldString(Me(Me.dt760_305.AccoltaColumn), Me.dt760_305.AccoltaColumn.ColumnName)
			End Get
			Set
				Me.SetField(Me(Me.dt760_305.AccoltaColumn), value, Me.dt760_305.AccoltaColumn.ColumnName)
			End Set
		End Property
		
		Public Property Sys_NumArc() As System.String
			Get
				Return GetFieldString(Me(Me.dt760_305.Sys_NumArcColumn), Me.dt760_305.Sys_NumArcColumn.ColumnName)
			End Get
			Set
				Me.SetField(Me(Me.dt760_305.Sys_NumArcColumn), value, Me.dt760_305.Sys_NumArcColumn.ColumnName)
			End Set
		End Property
		
		Public Property Sys_Identity() As Integer
			Get
				Return GetFieldInt(Me(Me.dt760_305.Sys_IdentityColumn), Me.dt760_305.Sys_IdentityColumn.ColumnName)
			End Get
			Set
				Me.SetField(Me(Me.dt760_305.Sys_IdentityColumn), value, Me.dt760_305.Sys_IdentityColumn.ColumnName)
			End Set
		End Property
		
	End Class
	
End Class
