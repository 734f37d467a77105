'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds760_424
	Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
	
	Private dt760_424 As _760_424DataTable
	
	Public Sub New()
		MyBase.New
		Me.InitClass
	End Sub
	
	Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
		MyBase.New
		Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)),String)
		If (Not (strSchema) Is Nothing) Then
			Dim ds As System.Data.DataSet = New System.Data.DataSet()
			ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
			If (Not (ds.Tables("760_424")) Is Nothing) Then
				Me.Tables.Add(New _760_424DataTable(ds.Tables("760_424")))
			End If
			Me.DataSetName = ds.DataSetName
			Me.EnforceConstraints = ds.EnforceConstraints
			Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
			Me.InitVars
		Else
			Me.InitClass
		End If
		Me.GetSerializationData(info, context)
	End Sub
	
	Friend Sub InitVars()
		Me.dt760_424 = CType(Me.Tables("760_424"),_760_424DataTable)
		If (Not (Me.dt760_424) Is Nothing) Then
			Me.dt760_424.InitVars
		End If
	End Sub
	
	Private Sub InitClass()
		Me.DataSetName = "ds760_424"
		Me.EnforceConstraints = true
		Me.dt760_424 = New _760_424DataTable
		Me.Tables.Add(Me.dt760_424)
	End Sub
	
	Protected Overrides Function ShouldSerializeTables() As Boolean
		Return false
	End Function
	
	Protected Overrides Function ShouldSerializeRelations() As Boolean
		Return false
	End Function
	
	Public Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
		Dim tbl As System.Data.DataTable
		For Each tbl In Me.Tables
			If System.Object.Equals(tbl.GetType, objtype) Then
				Return CType(tbl,Bridator.Framework.Base.Serv_DefBase.DataTableBase)
			End If
		Next
		Return Nothing
	End Function
	
	Public ReadOnly Property _760_424() As _760_424DataTable
		Get
			Return Me.dt760_424
		End Get
	End Property
	
	Public Overrides Function Clone() As System.Data.DataSet
		Dim cln As ds760_424 = CType(MyBase.Clone,ds760_424)
		cln.InitVars
		Return cln
	End Function
	
	'''<summary>
	'''Represents the strongly named DataTable class.
	'''</summary>
	<System.Diagnostics.DebuggerStepThrough()>  _
	Public Class _760_424DataTable
		Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
		Implements System.Collections.IEnumerable
		
		Private dcFLAG As System.Data.DataColumn
		
		Private dcDatVar As System.Data.DataColumn
		
		Private dcOraVar As System.Data.DataColumn
		
		Private dcFlagEdit As System.Data.DataColumn
		
		Private dcKeyDic As System.Data.DataColumn
		
		Private dcKeyRagSoc As System.Data.DataColumn
		
		Private dcKeyCodFis As System.Data.DataColumn
		
		Private dcKeyCodAnag As System.Data.DataColumn
		
		Private dcCompilata As System.Data.DataColumn
		
		Private dcCompilata_IRAP As System.Data.DataColumn
		
		Private dcChiusa As System.Data.DataColumn
		
		Private dcStampata As System.Data.DataColumn
		
		Private dcStampata_IRAP As System.Data.DataColumn
		
		Private dcScaricata As System.Data.DataColumn
		
		Private dcScaricata_IRAP As System.Data.DataColumn
		
		Private dcInviata As System.Data.DataColumn
		
		Private dcInviata_IRAP As System.Data.DataColumn
		
		Private dcAccolta As System.Data.DataColumn
		
		Private dcAccolta_IRAP As System.Data.DataColumn
		
		Private dcScartata As System.Data.DataColumn
		
		Private dcScartata_IRAP As System.Data.DataColumn
		
		Private dcTipoDich As System.Data.DataColumn
		
		Private dcTipoDich_IRAP As System.Data.DataColumn
		
		Private dcControllata As System.Data.DataColumn
		
		Private dcControllata_IRAP As System.Data.DataColumn
		
		Private dcArchiviata As System.Data.DataColumn
		
		Private dcArchiviata_IRAP As System.Data.DataColumn
		
		Private dcSocEnte As System.Data.DataColumn
		
		Private dcStatoMessaggiRedd As System.Data.DataColumn
		
		Private dcStatoMessaggiIrap As System.Data.DataColumn
		
		Private dcSys_Identity As System.Data.DataColumn
		
		Private dcSys_ProcessId As System.Data.DataColumn
		
		Private dcSys_UserNumber As System.Data.DataColumn
		
		Friend Sub New()
			MyBase.New("760_424")
			Me.InitClass
			'ProprietÖ Informative Tabella in Enterprise Dictionary
			Me.NomeDatabase = "BNSTUDIO-2023"
			Me.YearForDbUnico = "2023"
			Me.Schema = ""
			Me.OrdineAggiornamento = 0
			Me.ProgramNs= "lannodor"
		End Sub
		
		Friend Sub New(ByVal table As System.Data.DataTable)
			MyBase.New(table.TableName)
			'ProprietÖ Informative Tabella in Enterprise Dictionary
			Me.NomeDatabase = "BNSTUDIO-2023"
			Me.YearForDbUnico = "2023"
			Me.Schema = ""
			Me.OrdineAggiornamento = 0
			Me.ProgramNs= "lannodor"
		End Sub
		
		Friend Sub InitVars()
			Me.dcFLAG = MyBase.Columns("FLAG")
			Me.dcDatVar = MyBase.Columns("DatVar")
			Me.dcOraVar = MyBase.Columns("OraVar")
			Me.dcFlagEdit = MyBase.Columns("FlagEdit")
			Me.dcKeyDic = MyBase.Columns("KeyDic")
			Me.dcKeyRagSoc = MyBase.Columns("KeyRagSoc")
			Me.dcKeyCodFis = MyBase.Columns("KeyCodFis")
			Me.dcKeyCodAnag = MyBase.Columns("KeyCodAnag")
			Me.dcCompilata = MyBase.Columns("Compilata")
			Me.dcCompilata_IRAP = MyBase.Columns("Compilata_IRAP")
			Me.dcChiusa = MyBase.Columns("Chiusa")
			Me.dcStampata = MyBase.Columns("Stampata")
			Me.dcStampata_IRAP = MyBase.Columns("Stampata_IRAP")
			Me.dcScaricata = MyBase.Columns("Scaricata")
			Me.dcScaricata_IRAP = MyBase.Columns("Scaricata_IRAP")
			Me.dcInviata = MyBase.Columns("Inviata")
			Me.dcInviata_IRAP = MyBase.Columns("Inviata_IRAP")
			Me.dcAccolta = MyBase.Columns("Accolta")
			Me.dcAccolta_IRAP = MyBase.Columns("Accolta_IRAP")
			Me.dcScartata = MyBase.Columns("Scartata")
			Me.dcScartata_IRAP = MyBase.Columns("Scartata_IRAP")
			Me.dcTipoDich = MyBase.Columns("TipoDich")
			Me.dcTipoDich_IRAP = MyBase.Columns("TipoDich_IRAP")
			Me.dcControllata = MyBase.Columns("Controllata")
			Me.dcControllata_IRAP = MyBase.Columns("Controllata_IRAP")
			Me.dcArchiviata = MyBase.Columns("Archiviata")
			Me.dcArchiviata_IRAP = MyBase.Columns("Archiviata_IRAP")
			Me.dcSocEnte = MyBase.Columns("SocEnte")
			Me.dcStatoMessaggiRedd = MyBase.Columns("StatoMessaggiRedd")
			Me.dcStatoMessaggiIrap = MyBase.Columns("StatoMessaggiIrap")
			Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
			Me.dcSys_ProcessId = MyBase.Columns("Sys_ProcessId")
			Me.dcSys_UserNumber = MyBase.Columns("Sys_UserNumber")
		End Sub
		
		Private Sub InitClass()
			Me.dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcFLAG.MaxLength=1
			MyBase.Columns.Add(Me.dcFLAG)
			Me.dcDatVar = New System.Data.DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcDatVar.MaxLength=6
			MyBase.Columns.Add(Me.dcDatVar)
			Me.dcOraVar = New System.Data.DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcOraVar.MaxLength=4
			MyBase.Columns.Add(Me.dcOraVar)
			Me.dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcFlagEdit.MaxLength=1
			MyBase.Columns.Add(Me.dcFlagEdit)
			Me.dcKeyDic = New System.Data.DataColumn("KeyDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcKeyDic.MaxLength=4
			Me.dcKeyDic.ExtendedProperties.Add("PK", true)
			MyBase.Columns.Add(Me.dcKeyDic)
			Me.dcKeyRagSoc = New System.Data.DataColumn("KeyRagSoc", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcKeyRagSoc.MaxLength=40
			Me.dcKeyRagSoc.ExtendedProperties.Add("PK", true)
			MyBase.Columns.Add(Me.dcKeyRagSoc)
			Me.dcKeyCodFis = New System.Data.DataColumn("KeyCodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcKeyCodFis.MaxLength=17
			Me.dcKeyCodFis.ExtendedProperties.Add("PK", true)
			MyBase.Columns.Add(Me.dcKeyCodFis)
			Me.dcKeyCodAnag = New System.Data.DataColumn("KeyCodAnag", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcKeyCodAnag.MaxLength=12
			Me.dcKeyCodAnag.ExtendedProperties.Add("PK", true)
			MyBase.Columns.Add(Me.dcKeyCodAnag)
			Me.dcCompilata = New System.Data.DataColumn("Compilata", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcCompilata.MaxLength=1
			MyBase.Columns.Add(Me.dcCompilata)
			Me.dcCompilata_IRAP = New System.Data.DataColumn("Compilata_IRAP", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcCompilata_IRAP.MaxLength=1
			MyBase.Columns.Add(Me.dcCompilata_IRAP)
			Me.dcChiusa = New System.Data.DataColumn("Chiusa", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChiusa.MaxLength=1
			MyBase.Columns.Add(Me.dcChiusa)
			Me.dcStampata = New System.Data.DataColumn("Stampata", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcStampata.MaxLength=1
			MyBase.Columns.Add(Me.dcStampata)
			Me.dcStampata_IRAP = New System.Data.DataColumn("Stampata_IRAP", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcStampata_IRAP.MaxLength=1
			MyBase.Columns.Add(Me.dcStampata_IRAP)
			Me.dcScaricata = New System.Data.DataColumn("Scaricata", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcScaricata.MaxLength=1
			MyBase.Columns.Add(Me.dcScaricata)
			Me.dcScaricata_IRAP = New System.Data.DataColumn("Scaricata_IRAP", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcScaricata_IRAP.MaxLength=1
			MyBase.Columns.Add(Me.dcScaricata_IRAP)
			Me.dcInviata = New System.Data.DataColumn("Inviata", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcInviata.MaxLength=1
			Me.dcInviata.ExtendedProperties.Add("PK", true)
			MyBase.Columns.Add(Me.dcInviata)
			Me.dcInviata_IRAP = New System.Data.DataColumn("Inviata_IRAP", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcInviata_IRAP.MaxLength=1
			Me.dcInviata_IRAP.ExtendedProperties.Add("PK", true)
			MyBase.Columns.Add(Me.dcInviata_IRAP)
			Me.dcAccolta = New System.Data.DataColumn("Accolta", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcAccolta.MaxLength=1
			MyBase.Columns.Add(Me.dcAccolta)
			Me.dcAccolta_IRAP = New System.Data.DataColumn("Accolta_IRAP", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcAccolta_IRAP.MaxLength=1
			MyBase.Columns.Add(Me.dcAccolta_IRAP)
			Me.dcScartata = New System.Data.DataColumn("Scartata", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcScartata.MaxLength=1
			MyBase.Columns.Add(Me.dcScartata)
			Me.dcScartata_IRAP = New System.Data.DataColumn("Scartata_IRAP", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcScartata_IRAP.MaxLength=1
			MyBase.Columns.Add(Me.dcScartata_IRAP)
			Me.dcTipoDich = New System.Data.DataColumn("TipoDich", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.dcTipoDich)
			Me.dcTipoDich_IRAP = New System.Data.DataColumn("TipoDich_IRAP", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.dcTipoDich_IRAP)
			Me.dcControllata = New System.Data.DataColumn("Controllata", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcControllata.MaxLength=1
			MyBase.Columns.Add(Me.dcControllata)
			Me.dcControllata_IRAP = New System.Data.DataColumn("Controllata_IRAP", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcControllata_IRAP.MaxLength=1
			MyBase.Columns.Add(Me.dcControllata_IRAP)
			Me.dcArchiviata = New System.Data.DataColumn("Archiviata", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcArchiviata.MaxLength=1
			MyBase.Columns.Add(Me.dcArchiviata)
			Me.dcArchiviata_IRAP = New System.Data.DataColumn("Archiviata_IRAP", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcArchiviata_IRAP.MaxLength=1
			MyBase.Columns.Add(Me.dcArchiviata_IRAP)
			Me.dcSocEnte = New System.Data.DataColumn("SocEnte", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.dcSocEnte)
			Me.dcStatoMessaggiRedd = New System.Data.DataColumn("StatoMessaggiRedd", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.dcStatoMessaggiRedd)
			Me.dcStatoMessaggiIrap = New System.Data.DataColumn("StatoMessaggiIrap", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.dcStatoMessaggiIrap)
			Me.dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			Me.dcSys_Identity.AllowDBNull=false
			Me.dcSys_Identity.AutoIncrement=true
			Me.dcSys_Identity.AutoIncrementSeed=1
			Me.dcSys_Identity.AutoIncrementStep=1
			MyBase.Columns.Add(Me.dcSys_Identity)
			Me.dcSys_ProcessId = New System.Data.DataColumn("Sys_ProcessId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.dcSys_ProcessId)
			Me.dcSys_UserNumber = New System.Data.DataColumn("Sys_UserNumber", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.dcSys_UserNumber)
			Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc760_424", New System.Data.DataColumn() {Me.dcKeyDic, Me.dcInviata, Me.dcSys_ProcessId, Me.dcSys_UserNumber}, true))
		End Sub
		
		Public ReadOnly Property FLAGColumn() As System.Data.DataColumn
			Get
				Return Me.dcFLAG
			End Get
		End Property
		
		Public ReadOnly Property DatVarColumn() As System.Data.DataColumn
			Get
				Return Me.dcDatVar
			End Get
		End Property
		
		Public ReadOnly Property OraVarColumn() As System.Data.DataColumn
			Get
				Return Me.dcOraVar
			End Get
		End Property
		
		Public ReadOnly Property FlagEditColumn() As System.Data.DataColumn
			Get
				Return Me.dcFlagEdit
			End Get
		End Property
		
		Public ReadOnly Property KeyDicColumn() As System.Data.DataColumn
			Get
				Return Me.dcKeyDic
			End Get
		End Property
		
		Public ReadOnly Property KeyRagSocColumn() As System.Data.DataColumn
			Get
				Return Me.dcKeyRagSoc
			End Get
		End Property
		
		Public ReadOnly Property KeyCodFisColumn() As System.Data.DataColumn
			Get
				Return Me.dcKeyCodFis
			End Get
		End Property
		
		Public ReadOnly Property KeyCodAnagColumn() As System.Data.DataColumn
			Get
				Return Me.dcKeyCodAnag
			End Get
		End Property
		
		Public ReadOnly Property CompilataColumn() As System.Data.DataColumn
			Get
				Return Me.dcCompilata
			End Get
		End Property
		
		Public ReadOnly Property Compilata_IRAPColumn() As System.Data.DataColumn
			Get
				Return Me.dcCompilata_IRAP
			End Get
		End Property
		
		Public ReadOnly Property ChiusaColumn() As System.Data.DataColumn
			Get
				Return Me.dcChiusa
			End Get
		End Property
		
		Public ReadOnly Property StampataColumn() As System.Data.DataColumn
			Get
				Return Me.dcStampata
			End Get
		End Property
		
		Public ReadOnly Property Stampata_IRAPColumn() As System.Data.DataColumn
			Get
				Return Me.dcStampata_IRAP
			End Get
		End Property
		
		Public ReadOnly Property ScaricataColumn() As System.Data.DataColumn
			Get
				Return Me.dcScaricata
			End Get
		End Property
		
		Public ReadOnly Property Scaricata_IRAPColumn() As System.Data.DataColumn
			Get
				Return Me.dcScaricata_IRAP
			End Get
		End Property
		
		Public ReadOnly Property InviataColumn() As System.Data.DataColumn
			Get
				Return Me.dcInviata
			End Get
		End Property
		
		Public ReadOnly Property Inviata_IRAPColumn() As System.Data.DataColumn
			Get
				Return Me.dcInviata_IRAP
			End Get
		End Property
		
		Public ReadOnly Property AccoltaColumn() As System.Data.DataColumn
			Get
				Return Me.dcAccolta
			End Get
		End Property
		
		Public ReadOnly Property Accolta_IRAPColumn() As System.Data.DataColumn
			Get
				Return Me.dcAccolta_IRAP
			End Get
		End Property
		
		Public ReadOnly Property ScartataColumn() As System.Data.DataColumn
			Get
				Return Me.dcScartata
			End Get
		End Property
		
		Public ReadOnly Property Scartata_IRAPColumn() As System.Data.DataColumn
			Get
				Return Me.dcScartata_IRAP
			End Get
		End Property
		
		Public ReadOnly Property TipoDichColumn() As System.Data.DataColumn
			Get
				Return Me.dcTipoDich
			End Get
		End Property
		
		Public ReadOnly Property TipoDich_IRAPColumn() As System.Data.DataColumn
			Get
				Return Me.dcTipoDich_IRAP
			End Get
		End Property
		
		Public ReadOnly Property ControllataColumn() As System.Data.DataColumn
			Get
				Return Me.dcControllata
			End Get
		End Property
		
		Public ReadOnly Property Controllata_IRAPColumn() As System.Data.DataColumn
			Get
				Return Me.dcControllata_IRAP
			End Get
		End Property
		
		Public ReadOnly Property ArchiviataColumn() As System.Data.DataColumn
			Get
				Return Me.dcArchiviata
			End Get
		End Property
		
		Public ReadOnly Property Archiviata_IRAPColumn() As System.Data.DataColumn
			Get
				Return Me.dcArchiviata_IRAP
			End Get
		End Property
		
		Public ReadOnly Property SocEnteColumn() As System.Data.DataColumn
			Get
				Return Me.dcSocEnte
			End Get
		End Property
		
		Public ReadOnly Property StatoMessaggiReddColumn() As System.Data.DataColumn
			Get
				Return Me.dcStatoMessaggiRedd
			End Get
		End Property
		
		Public ReadOnly Property StatoMessaggiIrapColumn() As System.Data.DataColumn
			Get
				Return Me.dcStatoMessaggiIrap
			End Get
		End Property
		
		Public ReadOnly Property Sys_IdentityColumn() As System.Data.DataColumn
			Get
				Return Me.dcSys_Identity
			End Get
		End Property
		
		Public ReadOnly Property Sys_ProcessIdColumn() As System.Data.DataColumn
			Get
				Return Me.dcSys_ProcessId
			End Get
		End Property
		
		Public ReadOnly Property Sys_UserNumberColumn() As System.Data.DataColumn
			Get
				Return Me.dcSys_UserNumber
			End Get
		End Property
		
		Public ReadOnly Property Count() As Integer
			Get
				Return Me.Rows.Count
			End Get
		End Property
		
		Default Public ReadOnly Property Item(ByVal index As Integer) As _760_424Row
			Get
				Return CType(Me.Rows(index),_760_424Row)
			End Get
		End Property
		
		Public Overrides Function Clone() As System.Data.DataTable
			Dim cln As _760_424DataTable = CType(MyBase.Clone,_760_424DataTable)
			cln.InitVars
			Return cln
		End Function
		
		Public Function New_760_424Row() As _760_424Row
			Return CType(Me.NewRow,_760_424Row)
		End Function
		
		Public Sub Remove_760_424Row(ByVal row As _760_424Row)
			Me.Rows.Remove(row)
		End Sub
		
		Public Overloads Sub Add_760_424Row(ByVal row As _760_424Row)
			Me.Rows.Add(row)
		End Sub
			
		'''<summary>
		'''Get an enumerator that can iterate through the Rows collection.
		'''</summary>
		Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
			Return Me.Rows.GetEnumerator
		End Function
		
		Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
			Return New _760_424Row(builder)
		End Function
		
		Protected Overrides Function GetRowType() As System.Type
			Return GetType(_760_424Row)
		End Function
		
		Public Overloads Function FindByKey(ByVal KeyDic As String, ByVal Inviata As String, ByVal Sys_ProcessId As Integer, ByVal Sys_UserNumber As Integer) As _760_424Row
			Return CType(Me.Rows.Find(New Object() {KeyDic, Inviata, Sys_ProcessId, Sys_UserNumber}),_760_424Row)
		End Function
		
	End Class
	
	'''<summary>
	'''Represents strongly named DataRow class.
	'''</summary>
	<System.Diagnostics.DebuggerStepThrough()>  _
	Public Class _760_424Row
		Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
		
		Private dt760_424 As _760_424DataTable
		
		Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
			MyBase.New(rb)
			Me.dt760_424 = CType(Me.Table,_760_424DataTable)
		End Sub
		
		Public Property FLAG() As String
			Get
				Return MyBase.GetFieldString(Me(Me.dt760_424.FLAGColumn), Me.dt760_424.FLAGColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(Me.dt760_424.FLAGColumn), value, Me.dt760_424.FLAGColumn.ColumnName)
			End Set
		End Property
		
		Public Property DatVar() As String
			Get
				Return MyBase.GetFieldString(Me(Me.dt760_424.DatVarColumn), Me.dt760_424.DatVarColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(Me.dt760_424.DatVarColumn), value, Me.dt760_424.DatVarColumn.ColumnName)
			End Set
		End Property
		
		Public Property OraVar() As String
			Get
				Return MyBase.GetFieldString(Me(Me.dt760_424.OraVarColumn), Me.dt760_424.OraVarColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(Me.dt760_424.OraVarColumn), value, Me.dt760_424.OraVarColumn.ColumnName)
			End Set
		End Property
		
		Public Property FlagEdit() As String
			Get
				Return MyBase.GetFieldString(Me(Me.dt760_424.FlagEditColumn), Me.dt760_424.FlagEditColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(Me.dt760_424.FlagEditColumn), value, Me.dt760_424.FlagEditColumn.ColumnName)
			End Set
		End Property
		
		Public Property KeyDic() As String
			Get
				Return MyBase.GetFieldString(Me(Me.dt760_424.KeyDicColumn), Me.dt760_424.KeyDicColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(Me.dt760_424.KeyDicColumn), value, Me.dt760_424.KeyDicColumn.ColumnName)
			End Set
		End Property
		
		Public Property KeyRagSoc() As String
			Get
				Return MyBase.GetFieldString(Me(Me.dt760_424.KeyRagSocColumn), Me.dt760_424.KeyRagSocColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(Me.dt760_424.KeyRagSocColumn), value, Me.dt760_424.KeyRagSocColumn.ColumnName)
			End Set
		End Property
		
		Public Property KeyCodFis() As String
			Get
				Return MyBase.GetFieldString(Me(Me.dt760_424.KeyCodFisColumn), Me.dt760_424.KeyCodFisColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(Me.dt760_424.KeyCodFisColumn), value, Me.dt760_424.KeyCodFisColumn.ColumnName)
			End Set
		End Property
		
		Public Property KeyCodAnag() As String
			Get
				Return MyBase.GetFieldString(Me(Me.dt760_424.KeyCodAnagColumn), Me.dt760_424.KeyCodAnagColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(Me.dt760_424.KeyCodAnagColumn), value, Me.dt760_424.KeyCodAnagColumn.ColumnName)
			End Set
		End Property
		
		Public Property Compilata() As String
			Get
				Return MyBase.GetFieldString(Me(Me.dt760_424.CompilataColumn), Me.dt760_424.CompilataColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(Me.dt760_424.CompilataColumn), value, Me.dt760_424.CompilataColumn.ColumnName)
			End Set
		End Property
		
		Public Property Compilata_IRAP() As String
			Get
				Return MyBase.GetFieldString(Me(Me.dt760_424.Compilata_IRAPColumn), Me.dt760_424.Compilata_IRAPColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(Me.dt760_424.Compilata_IRAPColumn), value, Me.dt760_424.Compilata_IRAPColumn.ColumnName)
			End Set
		End Property
		
		Public Property Chiusa() As String
			Get
				Return MyBase.GetFieldString(Me(Me.dt760_424.ChiusaColumn), Me.dt760_424.ChiusaColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(Me.dt760_424.ChiusaColumn), value, Me.dt760_424.ChiusaColumn.ColumnName)
			End Set
		End Property
		
		Public Property Stampata() As String
			Get
				Return MyBase.GetFieldString(Me(Me.dt760_424.StampataColumn), Me.dt760_424.StampataColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(Me.dt760_424.StampataColumn), value, Me.dt760_424.StampataColumn.ColumnName)
			End Set
		End Property
		
		Public Property Stampata_IRAP() As String
			Get
				Return MyBase.GetFieldString(Me(Me.dt760_424.Stampata_IRAPColumn), Me.dt760_424.Stampata_IRAPColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(Me.dt760_424.Stampata_IRAPColumn), value, Me.dt760_424.Stampata_IRAPColumn.ColumnName)
			End Set
		End Property
		
		Public Property Scaricata() As String
			Get
				Return MyBase.GetFieldString(Me(Me.dt760_424.ScaricataColumn), Me.dt760_424.ScaricataColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(Me.dt760_424.ScaricataColumn), value, Me.dt760_424.ScaricataColumn.ColumnName)
			End Set
		End Property
		
		Public Property Scaricata_IRAP() As String
			Get
				Return MyBase.GetFieldString(Me(Me.dt760_424.Scaricata_IRAPColumn), Me.dt760_424.Scaricata_IRAPColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(Me.dt760_424.Scaricata_IRAPColumn), value, Me.dt760_424.Scaricata_IRAPColumn.ColumnName)
			End Set
		End Property
		
		Public Property Inviata() As String
			Get
				Return MyBase.GetFieldString(Me(Me.dt760_424.InviataColumn), Me.dt760_424.InviataColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(Me.dt760_424.InviataColumn), value, Me.dt760_424.InviataColumn.ColumnName)
			End Set
		End Property
		
		Public Property Inviata_IRAP() As String
			Get
				Return MyBase.GetFieldString(Me(Me.dt760_424.Inviata_IRAPColumn), Me.dt760_424.Inviata_IRAPColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(Me.dt760_424.Inviata_IRAPColumn), value, Me.dt760_424.Inviata_IRAPColumn.ColumnName)
			End Set
		End Property
		
		Public Property Accolta() As String
			Get
				Return MyBase.GetFieldString(Me(Me.dt760_424.AccoltaColumn), Me.dt760_424.AccoltaColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(Me.dt760_424.AccoltaColumn), value, Me.dt760_424.AccoltaColumn.ColumnName)
			End Set
		End Property
		
		Public Property Accolta_IRAP() As String
			Get
				Return MyBase.GetFieldString(Me(Me.dt760_424.Accolta_IRAPColumn), Me.dt760_424.Accolta_IRAPColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(Me.dt760_424.Accolta_IRAPColumn), value, Me.dt760_424.Accolta_IRAPColumn.ColumnName)
			End Set
		End Property
		
		Public Property Scartata() As String
			Get
				Return MyBase.GetFieldString(Me(Me.dt760_424.ScartataColumn), Me.dt760_424.ScartataColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(Me.dt760_424.ScartataColumn), value, Me.dt760_424.ScartataColumn.ColumnName)
			End Set
		End Property
		
		Public Property Scartata_IRAP() As String
			Get
				Return MyBase.GetFieldString(Me(Me.dt760_424.Scartata_IRAPColumn), Me.dt760_424.Scartata_IRAPColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(Me.dt760_424.Scartata_IRAPColumn), value, Me.dt760_424.Scartata_IRAPColumn.ColumnName)
			End Set
		End Property
		
		Public Property TipoDich() As Short
			Get
				Return MyBase.GetFieldShort(Me(Me.dt760_424.TipoDichColumn), Me.dt760_424.TipoDichColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(Me.dt760_424.TipoDichColumn), value, Me.dt760_424.TipoDichColumn.ColumnName)
			End Set
		End Property
		
		Public Property TipoDich_IRAP() As Short
			Get
				Return MyBase.GetFieldShort(Me(Me.dt760_424.TipoDich_IRAPColumn), Me.dt760_424.TipoDich_IRAPColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(Me.dt760_424.TipoDich_IRAPColumn), value, Me.dt760_424.TipoDich_IRAPColumn.ColumnName)
			End Set
		End Property
		
		Public Property Controllata() As String
			Get
				Return MyBase.GetFieldString(Me(Me.dt760_424.ControllataColumn), Me.dt760_424.ControllataColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(Me.dt760_424.ControllataColumn), value, Me.dt760_424.ControllataColumn.ColumnName)
			End Set
		End Property
		
		Public Property Controllata_IRAP() As String
			Get
				Return MyBase.GetFieldString(Me(Me.dt760_424.Controllata_IRAPColumn), Me.dt760_424.Controllata_IRAPColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(Me.dt760_424.Controllata_IRAPColumn), value, Me.dt760_424.Controllata_IRAPColumn.ColumnName)
			End Set
		End Property
		
		Public Property Archiviata() As String
			Get
				Return MyBase.GetFieldString(Me(Me.dt760_424.ArchiviataColumn), Me.dt760_424.ArchiviataColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(Me.dt760_424.ArchiviataColumn), value, Me.dt760_424.ArchiviataColumn.ColumnName)
			End Set
		End Property
		
		Public Property Archiviata_IRAP() As String
			Get
				Return MyBase.GetFieldString(Me(Me.dt760_424.Archiviata_IRAPColumn), Me.dt760_424.Archiviata_IRAPColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(Me.dt760_424.Archiviata_IRAPColumn), value, Me.dt760_424.Archiviata_IRAPColumn.ColumnName)
			End Set
		End Property
		
		Public Property SocEnte() As Short
			Get
				Return MyBase.GetFieldShort(Me(Me.dt760_424.SocEnteColumn), Me.dt760_424.SocEnteColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(Me.dt760_424.SocEnteColumn), value, Me.dt760_424.SocEnteColumn.ColumnName)
			End Set
		End Property
		
		Public Property StatoMessaggiRedd() As Short
			Get
				Return MyBase.GetFieldShort(Me(Me.dt760_424.StatoMessaggiReddColumn), Me.dt760_424.StatoMessaggiReddColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(Me.dt760_424.StatoMessaggiReddColumn), value, Me.dt760_424.StatoMessaggiReddColumn.ColumnName)
			End Set
		End Property
		
		Public Property StatoMessaggiIrap() As Short
			Get
				Return MyBase.GetFieldShort(Me(Me.dt760_424.StatoMessaggiIrapColumn), Me.dt760_424.StatoMessaggiIrapColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(Me.dt760_424.StatoMessaggiIrapColumn), value, Me.dt760_424.StatoMessaggiIrapColumn.ColumnName)
			End Set
		End Property
		
		Public Property Sys_Identity() As Integer
			Get
				Return MyBase.GetFieldInt(Me(Me.dt760_424.Sys_IdentityColumn), Me.dt760_424.Sys_IdentityColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(Me.dt760_424.Sys_IdentityColumn), value, Me.dt760_424.Sys_IdentityColumn.ColumnName)
			End Set
		End Property
		
		Public Property Sys_ProcessId() As Integer
			Get
				Return MyBase.GetFieldInt(Me(Me.dt760_424.Sys_ProcessIdColumn), Me.dt760_424.Sys_ProcessIdColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(Me.dt760_424.Sys_ProcessIdColumn), value, Me.dt760_424.Sys_ProcessIdColumn.ColumnName)
			End Set
		End Property
		
		Public Property Sys_UserNumber() As Integer
			Get
				Return MyBase.GetFieldInt(Me(Me.dt760_424.Sys_UserNumberColumn), Me.dt760_424.Sys_UserNumberColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(Me.dt760_424.Sys_UserNumberColumn), value, Me.dt760_424.Sys_UserNumberColumn.ColumnName)
			End Set
		End Property
		
	End Class
	
End Class
