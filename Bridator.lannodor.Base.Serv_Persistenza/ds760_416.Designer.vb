Option Strict Off
Option Explicit On

Imports System.Data.SqlTypes



<System.Serializable(), _
System.Diagnostics.DebuggerStepThrough()> Public Class ds760_416
	Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
	
	Private dt760_416 As _760_416DataTable
	
	Public Sub New()
		
		MyBase.New()
		InitClass()
		
	End Sub
	
	Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, _
	ByVal context As System.Runtime.Serialization.StreamingContext)
		
		Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))
		If Not (strSchema Is Nothing) Then
			Dim ds As System.Data.DataSet = New DataSet()
			ds.ReadXmlSchema(New Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
			
			If Not (ds.Tables("760_416") Is Nothing) Then Tables.Add(New _760_416DataTable(ds.Tables("760_416")))
			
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
		
		dt760_416 = CType(Me.Tables("760_416"), _760_416DataTable)
		If Not (dt760_416 Is Nothing) Then
			dt760_416.InitVars()
		End If
		
	End Sub
	
	Private Sub InitClass()
		
		Me.DataSetName = "ds760_416"
		Me.EnforceConstraints = True
		dt760_416 = New _760_416DataTable()
		Tables.Add(dt760_416)
		
	End Sub
	
	Protected Overrides Function ShouldSerializeTables() As Boolean
		Return False
	End Function
	
	Protected Overrides Function ShouldSerializeRelations() As Boolean
		Return False
	End Function
	
	Public Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
		
		For Each dt As System.Data.DataTable In Me.Tables
			
			If Object.Equals(dt.GetType(), objtype) Then
				Return dt
			End If
		Next 
		Return Nothing
		
	End Function
	
	Public ReadOnly Property _760_416() As _760_416DataTable
		Get
			Return dt760_416
		End Get
	End Property
	
	Public Overrides Function Clone() As DataSet
		
		Dim cln As ds760_416 = CType(MyBase.Clone, ds760_416)
		cln.InitVars()
		Return cln
		
	End Function
	
	<System.Diagnostics.DebuggerStepThrough()> Public Class _760_416DataTable
		Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
		Implements System.Collections.IEnumerable
		
		Private dcFLAG As DataColumn
		Private dcDatVar As DataColumn
		Private dcOraVar As DataColumn
		Private dcFlagEdit As DataColumn
		Private dcChiavePadreDic As DataColumn
		Private dcChiavePadreCustom As DataColumn
		Private dcChiaveCustom As DataColumn
		Private dcAnno As DataColumn
		Private dcTipo As DataColumn
		Private dcAliquota As DataColumn
		Private dcSpesaSost As DataColumn
		Private dcCodFis As DataColumn
		Private dcDetrazione As DataColumn
		Private dcNumRata As DataColumn
		Private dcImpRata As DataColumn
		Private dcCalcolo As DataColumn
		Private dcNoConvRate As DataColumn
		Private dcSys_NumArc As DataColumn
		Private dcSys_Identity As DataColumn
		Private dcSys_NumDic As DataColumn
		
		Friend Sub New()
			MyBase.New("760_416")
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
			dcTipo = MyBase.Columns("Tipo")
			dcAliquota = MyBase.Columns("Aliquota")
			dcSpesaSost = MyBase.Columns("SpesaSost")
			dcCodFis = MyBase.Columns("CodFis")
			dcDetrazione = MyBase.Columns("Detrazione")
			dcNumRata = MyBase.Columns("NumRata")
			dcImpRata = MyBase.Columns("ImpRata")
			dcCalcolo = MyBase.Columns("Calcolo")
			dcNoConvRate = MyBase.Columns("NoConvRate")
			dcSys_NumArc = MyBase.Columns("Sys_NumArc")
			dcSys_Identity = MyBase.Columns("Sys_Identity")
			dcSys_NumDic = MyBase.Columns("Sys_NumDic")
			
		End Sub
		
		Private Sub InitClass()
								
			dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcFLAG.MaxLength = 1
			MyBase.Columns.Add(dcFLAG)
			
			dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcDatVar.MaxLength = 6
			MyBase.Columns.Add(dcDatVar)
			
			dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcOraVar.MaxLength = 4
			MyBase.Columns.Add(dcOraVar)
			
			dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcFlagEdit.MaxLength = 1
			MyBase.Columns.Add(dcFlagEdit)
			
			dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcChiavePadreDic.MaxLength = 4
			dcChiavePadreDic.ExtendedProperties.Add("PK", True)
			MyBase.Columns.Add(dcChiavePadreDic)
			
			dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcChiavePadreCustom.MaxLength = 3
			dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
			MyBase.Columns.Add(dcChiavePadreCustom)
			
			dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcChiaveCustom.MaxLength = 3
			dcChiaveCustom.ExtendedProperties.Add("PK", True)
			MyBase.Columns.Add(dcChiaveCustom)
			
			dcAnno = New DataColumn("Anno", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcAnno.MaxLength = 4
			MyBase.Columns.Add(dcAnno)
			
			dcTipo = New DataColumn("Tipo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcTipo)
			
			dcAliquota = New DataColumn("Aliquota", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcAliquota)
			
			dcSpesaSost = New DataColumn("SpesaSost", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcSpesaSost)
			
			dcCodFis = New DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcCodFis.MaxLength = 11
			MyBase.Columns.Add(dcCodFis)
			
			dcDetrazione = New DataColumn("Detrazione", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcDetrazione)
			
			dcNumRata = New DataColumn("NumRata", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcNumRata)
			
			dcImpRata = New DataColumn("ImpRata", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcImpRata)
			
			dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcCalcolo)
			
			dcNoConvRate = New DataColumn("NoConvRate", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcNoConvRate.MaxLength = 1
			MyBase.Columns.Add(dcNoConvRate)
			
			dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcSys_NumArc.MaxLength = 3
			MyBase.Columns.Add(dcSys_NumArc)
			
			dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			dcSys_Identity.AllowDBNull = False
			dcSys_Identity.AutoIncrement = True
			dcSys_Identity.AutoIncrementSeed = 1
			dcSys_Identity.AutoIncrementStep = 1
			
			MyBase.Columns.Add(dcSys_Identity)
			
			dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			dcSys_NumDic.AllowDBNull = False
			MyBase.Columns.Add(dcSys_NumDic)
			
			MyBase.Constraints.Add(New UniqueConstraint("Uqc760_416", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
			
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
		
		Public ReadOnly Property TipoColumn() As DataColumn
			Get
				Return dcTipo
			End Get
		End Property
		
		Public ReadOnly Property AliquotaColumn() As DataColumn
			Get
				Return dcAliquota
			End Get
		End Property
		
		Public ReadOnly Property SpesaSostColumn() As DataColumn
			Get
				Return dcSpesaSost
			End Get
		End Property
		
		Public ReadOnly Property CodFisColumn() As DataColumn
			Get
				Return dcCodFis
			End Get
		End Property
		
		Public ReadOnly Property DetrazioneColumn() As DataColumn
			Get
				Return dcDetrazione
			End Get
		End Property
		
		Public ReadOnly Property NumRataColumn() As DataColumn
			Get
				Return dcNumRata
			End Get
		End Property
		
		Public ReadOnly Property ImpRataColumn() As DataColumn
			Get
				Return dcImpRata
			End Get
		End Property
		
		Public ReadOnly Property CalcoloColumn() As DataColumn
			Get
				Return dcCalcolo
			End Get
		End Property
		
		Public ReadOnly Property NoConvRateColumn() As DataColumn
			Get
				Return dcNoConvRate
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
		
		Public ReadOnly Property Count() As Integer
			Get
				Return Me.Rows.Count
			End Get
		End Property
		
		Public Default ReadOnly Property Item(ByVal index As Integer) As _760_416Row
			Get
				Return CType(Me.Rows(index), _760_416Row)
			End Get
		End Property
		
		Public Overrides Function Clone() As DataTable
							
			Dim cln As _760_416DataTable = CType(MyBase.Clone, _760_416DataTable)
			cln.InitVars()
			Return cln
			
		End Function
		
		Public Overloads Function New_760_416Row() As _760_416Row
			Return CType(Me.NewRow, _760_416Row)
		End Function
		
		Public Overloads Sub Remove_760_416Row(ByVal row As _760_416Row)
			Me.Rows.Remove(row)
		End Sub
		
		Public Overloads Sub Add_760_416Row(ByVal row As _760_416Row)
			Me.Rows.Add(row)
		End Sub
		
		Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
			Return Me.Rows.GetEnumerator
		End Function
		
		Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
			Return New _760_416Row(builder)
		End Function
		
		Protected Overrides Function GetRowType() As System.Type
			Return GetType(_760_416Row)
		End Function
		
		Public Overloads Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Int32) As _760_416Row
			Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_416Row)
		End Function
		
	End Class
	
	<System.Diagnostics.DebuggerStepThrough()> Public Class _760_416Row
		Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
		
		Private dt760_416 As _760_416DataTable
		
		Friend Sub New(ByVal rb As DataRowBuilder)
			MyBase.new(rb)
			Me.dt760_416 = CType(Me.Table, _760_416DataTable)
		End Sub
		
		Public Property FLAG() As String
			Get
				Return GetFieldString(Me(Me.dt760_416.FLAGColumn), Me.dt760_416.FLAGColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me(Me.dt760_416.FLAGColumn), Value, Me.dt760_416.FLAGColumn.ColumnName)
			End Set
		End Property
		
		Public Property DatVar() As String
			Get
				Return GetFieldString(Me(Me.dt760_416.DatVarColumn), Me.dt760_416.DatVarColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me(Me.dt760_416.DatVarColumn), Value, Me.dt760_416.DatVarColumn.ColumnName)
			End Set
		End Property
		
		Public Property OraVar() As String
			Get
				Return GetFieldString(Me(Me.dt760_416.OraVarColumn), Me.dt760_416.OraVarColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me(Me.dt760_416.OraVarColumn), Value, Me.dt760_416.OraVarColumn.ColumnName)
			End Set
		End Property
		
		Public Property FlagEdit() As String
			Get
				Return GetFieldString(Me(Me.dt760_416.FlagEditColumn), Me.dt760_416.FlagEditColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me(Me.dt760_416.FlagEditColumn), Value, Me.dt760_416.FlagEditColumn.ColumnName)
			End Set
		End Property
		
		Public Property ChiavePadreDic() As String
			Get
				Return GetFieldString(Me(Me.dt760_416.ChiavePadreDicColumn), Me.dt760_416.ChiavePadreDicColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me(Me.dt760_416.ChiavePadreDicColumn), Value, Me.dt760_416.ChiavePadreDicColumn.ColumnName)
			End Set
		End Property
		
		Public Property ChiavePadreCustom() As String
			Get
				Return GetFieldString(Me(Me.dt760_416.ChiavePadreCustomColumn), Me.dt760_416.ChiavePadreCustomColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me(Me.dt760_416.ChiavePadreCustomColumn), Value, Me.dt760_416.ChiavePadreCustomColumn.ColumnName)
			End Set
		End Property
		
		Public Property ChiaveCustom() As String
			Get
				Return GetFieldString(Me(Me.dt760_416.ChiaveCustomColumn), Me.dt760_416.ChiaveCustomColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me(Me.dt760_416.ChiaveCustomColumn), Value, Me.dt760_416.ChiaveCustomColumn.ColumnName)
			End Set
		End Property
		
		Public Property Anno() As String
			Get
				Return GetFieldString(Me(Me.dt760_416.AnnoColumn), Me.dt760_416.AnnoColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me(Me.dt760_416.AnnoColumn), Value, Me.dt760_416.AnnoColumn.ColumnName)
			End Set
		End Property
		
		Public Property Tipo() As Int16
			Get
				Return GetFieldShort(Me(Me.dt760_416.TipoColumn), Me.dt760_416.TipoColumn.ColumnName)
			End Get
			Set(ByVal Value As Int16)
				If Not "0|1|2|3|4|5".Contains(Value.ToString()) Then
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Tipo della tabella 760_416", Value.ToString()))
				Else
					SetField(Me(Me.dt760_416.TipoColumn), Value, Me.dt760_416.TipoColumn.ColumnName)
				End If
			End Set
		End Property
		
		Public Property Aliquota() As Int16
			Get
				Return GetFieldShort(Me(Me.dt760_416.AliquotaColumn), Me.dt760_416.AliquotaColumn.ColumnName)
			End Get
			Set(ByVal Value As Int16)
				If Not "0|1|2|3".Contains(Value.ToString()) Then
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Aliquota della tabella 760_416", Value.ToString()))
				Else
					SetField(Me(Me.dt760_416.AliquotaColumn), Value, Me.dt760_416.AliquotaColumn.ColumnName)
				End If
			End Set
		End Property
		
		Public Property SpesaSost() As Int64
			Get
				Return GetFieldLong(Me(Me.dt760_416.SpesaSostColumn), Me.dt760_416.SpesaSostColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Int64)
				SetField(Me(Me.dt760_416.SpesaSostColumn), Value, Me.dt760_416.SpesaSostColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property SpesaSost(ByVal bolNegative As Boolean) As Int64
			Get
				Return GetFieldLong(Me(Me.dt760_416.SpesaSostColumn), Me.dt760_416.SpesaSostColumn.ColumnName, bolNegative)
			End Get
			
		End Property
		
		Public Property CodFis() As String
			Get
				Return GetFieldString(Me(Me.dt760_416.CodFisColumn), Me.dt760_416.CodFisColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me(Me.dt760_416.CodFisColumn), Value, Me.dt760_416.CodFisColumn.ColumnName)
			End Set
		End Property
		
		Public Property Detrazione() As Int64
			Get
				Return GetFieldLong(Me(Me.dt760_416.DetrazioneColumn), Me.dt760_416.DetrazioneColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Int64)
				SetField(Me(Me.dt760_416.DetrazioneColumn), Value, Me.dt760_416.DetrazioneColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property Detrazione(ByVal bolNegative As Boolean) As Int64
			Get
				Return GetFieldLong(Me(Me.dt760_416.DetrazioneColumn), Me.dt760_416.DetrazioneColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property NumRata() As Int16
			Get
				Return GetFieldShort(Me(Me.dt760_416.NumRataColumn), Me.dt760_416.NumRataColumn.ColumnName)
			End Get
			Set(ByVal Value As Int16)
				SetField(Me(Me.dt760_416.NumRataColumn), Value, Me.dt760_416.NumRataColumn.ColumnName)
			End Set
		End Property
		
		Public Property ImpRata() As Int64
			Get
				Return GetFieldLong(Me(Me.dt760_416.ImpRataColumn), Me.dt760_416.ImpRataColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Int64)
				SetField(Me(Me.dt760_416.ImpRataColumn), Value, Me.dt760_416.ImpRataColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property ImpRata(ByVal bolNegative As Boolean) As Int64
			Get
				Return GetFieldLong(Me(Me.dt760_416.ImpRataColumn), Me.dt760_416.ImpRataColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property Calcolo() As Int16
			Get
				Return GetFieldShort(Me(Me.dt760_416.CalcoloColumn), Me.dt760_416.CalcoloColumn.ColumnName)
			End Get
			Set(ByVal Value As Int16)
				If Not "0|1".Contains(Value.ToString()) Then
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 760_416", Value.ToString()))
				Else
					SetField(Me(Me.dt760_416.CalcoloColumn), Value, Me.dt760_416.CalcoloColumn.ColumnName)
				End If
			End Set
		End Property
		
		Public Property NoConvRate() As String
			Get
				Return GetFieldString(Me(Me.dt760_416.NoConvRateColumn), Me.dt760_416.NoConvRateColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me(Me.dt760_416.NoConvRateColumn), Value, Me.dt760_416.NoConvRateColumn.ColumnName)
			End Set
		End Property
		
		Public Property Sys_NumArc() As String
			Get
				Return GetFieldString(Me(Me.dt760_416.Sys_NumArcColumn), Me.dt760_416.Sys_NumArcColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me(Me.dt760_416.Sys_NumArcColumn), Value, Me.dt760_416.Sys_NumArcColumn.ColumnName)
			End Set
		End Property
		
		Public Property Sys_Identity() As Int32
			Get
				Return GetFieldInt(Me(Me.dt760_416.Sys_IdentityColumn), Me.dt760_416.Sys_IdentityColumn.ColumnName)
			End Get
			Set(ByVal Value As Int32)
				SetField(Me(Me.dt760_416.Sys_IdentityColumn), Value, Me.dt760_416.Sys_IdentityColumn.ColumnName)
			End Set
		End Property
		
		Public Property Sys_NumDic() As Int32
			Get
				Return GetFieldInt(Me(Me.dt760_416.Sys_NumDicColumn), Me.dt760_416.Sys_NumDicColumn.ColumnName)
			End Get
			Set(ByVal Value As Int32)
				SetField(Me(Me.dt760_416.Sys_NumDicColumn), Value, Me.dt760_416.Sys_NumDicColumn.ColumnName)
			End Set
		End Property
		
	End Class
	
End Class
