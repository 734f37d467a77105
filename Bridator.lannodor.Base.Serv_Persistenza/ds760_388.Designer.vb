Imports System.Runtime.Serialization
Imports System.Xml
Imports System.IO
Imports System.ComponentModel
Imports Bridator.Framework.Base.Serv_DefBase


<Serializable(), DebuggerStepThrough()> Public Class ds760_388
  Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
	
	Private dt760_388 As _760_388DataTable
					
  Public Sub New()
    MyBase.New()
    InitClass()
  End Sub

  Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
    Dim strSchema As String
    strSchema = CStr(info.GetValue("XmlSchema", GetType(String)))
    If Not (strSchema Is Nothing) Then
      Dim ds As DataSet = New DataSet()
      ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))
      If Not (ds.Tables("760_388") Is Nothing) Then Me.Tables.Add(new _760_388DataTable(ds.Tables("760_388")))
      Me.DataSetName = ds.DataSetName
      Me.EnforceConstraints = ds.EnforceConstraints
      Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
      InitVars()
    Else
      InitClass()
    End If	
    Me.GetSerializationData(info, context)
  End Sub
  
  Friend Sub InitVars()
		dt760_388 = CType(Me.Tables("760_388"),_760_388DataTable)
		If Not dt760_388 Is Nothing Then dt760_388.InitVars()
  End Sub

  Private Sub InitClass()
    Me.DataSetName = "ds760_388"
    Me.EnforceConstraints = True
		dt760_388 = new _760_388DataTable()
    Me.Tables.Add(dt760_388)
  End Sub
  
  Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function

  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function
	
	Public Overloads Function GetTabellaByType (objtype As Type) As DataTableBase		
		For Each dt As DataTable In Tables			
			If objType.Equals(dt.GetType) Then 
				Return Ctype(dt, DataTableBase)
			End If		
		Next
		
		Return Nothing
	End Function
	
  Public ReadOnly Property _760_388() As _760_388DataTable
    Get
      Return dt760_388
    End Get
  End Property
  
  Public Overrides Function Clone() As DataSet
	Dim ds = CType(mybase.Clone, ds760_388)
	ds.InitVars
	Return ds
  End Function
	
  <DebuggerStepThrough()> Public Class _760_388DataTable
    Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
    Implements IEnumerable

    Private dcFLAG As DataColumn
    Private dcDatVar As DataColumn
    Private dcOraVar As DataColumn
    Private dcFlagEdit As DataColumn
    Private dcChiavePadreDic As DataColumn
    Private dcChiavePadreCustom As DataColumn
    Private dcChiaveCustom As DataColumn
    Private dcChiaveMov As DataColumn
    Private dcCodAiuto As DataColumn
    Private dcQuadro As DataColumn
    Private dcTipoNorma As DataColumn
    Private dcAnno As DataColumn
    Private dcNumero As DataColumn
    Private dcArticolo As DataColumn
    Private dcEstensione As DataColumn
    Private dcComma_Num As DataColumn
    Private dcComma_Est As DataColumn
    Private dcComma_Let As DataColumn
    Private dcCodCar As DataColumn
    Private dcCodAtt As DataColumn
    Private dcSettore As DataColumn
    Private dcTipoSIEG As DataColumn
    Private dcImporto As DataColumn
    Private dcDataIni As DataColumn
    Private dcDataFin As DataColumn
    Private dcCodRegProg As DataColumn
    Private dcCodCom As DataColumn
    Private dcObbiettivo As DataColumn
    Private dcTipologiaCosti As DataColumn
    Private dcCostiAgev As DataColumn
    Private dcIntAiuto As DataColumn
    Private dcImpAiutoSpet As DataColumn
    Private dcTotImpSpetUlt As DataColumn
    Private dcNumRighiProg As DataColumn
    Private dcNumRighi1Ult As DataColumn
    Private dcImpDaPDS As DataColumn
    Private dcSys_NumArc As DataColumn
    Private dcSys_Identity As DataColumn
    Private dcSys_NumDic As DataColumn

    Friend Sub New()
      MyBase.New("760_388")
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
			dcFLAG = Columns("FLAG")
			dcDatVar = Columns("DatVar")
			dcOraVar = Columns("OraVar")
			dcFlagEdit = Columns("FlagEdit")
			dcChiavePadreDic = Columns("ChiavePadreDic")
			dcChiavePadreCustom = Columns("ChiavePadreCustom")
			dcChiaveCustom = Columns("ChiaveCustom")
			dcChiaveMov = Columns("ChiaveMov")
			dcCodAiuto = Columns("CodAiuto")
			dcQuadro = Columns("Quadro")
			dcTipoNorma = Columns("TipoNorma")
			dcAnno = Columns("Anno")
			dcNumero = Columns("Numero")
			dcArticolo = Columns("Articolo")
			dcEstensione = Columns("Estensione")
			dcComma_Num = Columns("Comma_Num")
			dcComma_Est = Columns("Comma_Est")
			dcComma_Let = Columns("Comma_Let")
			dcCodCar = Columns("CodCar")
			dcCodAtt = Columns("CodAtt")
			dcSettore = Columns("Settore")
			dcTipoSIEG = Columns("TipoSIEG")
			dcImporto = Columns("Importo")
			dcDataIni = Columns("DataIni")
			dcDataFin = Columns("DataFin")
			dcCodRegProg = Columns("CodRegProg")
			dcCodCom = Columns("CodCom")
			dcObbiettivo = Columns("Obbiettivo")
			dcTipologiaCosti = Columns("TipologiaCosti")
			dcCostiAgev = Columns("CostiAgev")
			dcIntAiuto = Columns("IntAiuto")
			dcImpAiutoSpet = Columns("ImpAiutoSpet")
			dcTotImpSpetUlt = Columns("TotImpSpetUlt")
			dcNumRighiProg = Columns("NumRighiProg")
			dcNumRighi1Ult = Columns("NumRighi1Ult")
			dcImpDaPDS = Columns("ImpDaPDS")
			dcSys_NumArc = Columns("Sys_NumArc")
			dcSys_Identity = Columns("Sys_Identity")
			dcSys_NumDic = Columns("Sys_NumDic")
    End Sub

    Private Sub InitClass()
      dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcFLAG.MaxLength = 1
      Columns.Add(dcFLAG)
      dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcDatVar.MaxLength = 6
      Columns.Add(dcDatVar)
      dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcOraVar.MaxLength = 4
      Columns.Add(dcOraVar)
      dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcFlagEdit.MaxLength = 1
      Columns.Add(dcFlagEdit)
      dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcChiavePadreDic.MaxLength = 4
      dcChiavePadreDic.ExtendedProperties.Add("PK",True)
      Columns.Add(dcChiavePadreDic)
      dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcChiavePadreCustom.MaxLength = 3
      dcChiavePadreCustom.ExtendedProperties.Add("PK",True)
      Columns.Add(dcChiavePadreCustom)
      dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcChiaveCustom.MaxLength = 3
      dcChiaveCustom.ExtendedProperties.Add("PK",True)
      Columns.Add(dcChiaveCustom)
      dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcChiaveMov.MaxLength = 4
      dcChiaveMov.ExtendedProperties.Add("PK",True)
      Columns.Add(dcChiaveMov)
      dcCodAiuto = New DataColumn("CodAiuto", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcCodAiuto.MaxLength = 3
      dcCodAiuto.ExtendedProperties.Add("PK",True)
      Columns.Add(dcCodAiuto)
      dcQuadro = New DataColumn("Quadro", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcQuadro)
      dcTipoNorma = New DataColumn("TipoNorma", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcTipoNorma)
      dcAnno = New DataColumn("Anno", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcAnno.MaxLength = 4
      Columns.Add(dcAnno)
      dcNumero = New DataColumn("Numero", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcNumero.MaxLength = 5
      Columns.Add(dcNumero)
      dcArticolo = New DataColumn("Articolo", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcArticolo.MaxLength = 5
      Columns.Add(dcArticolo)
      dcEstensione = New DataColumn("Estensione", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcEstensione)
      dcComma_Num = New DataColumn("Comma_Num", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcComma_Num.MaxLength = 5
      Columns.Add(dcComma_Num)
      dcComma_Est = New DataColumn("Comma_Est", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcComma_Est)
      dcComma_Let = New DataColumn("Comma_Let", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcComma_Let.MaxLength = 5
      Columns.Add(dcComma_Let)
      dcCodCar = New DataColumn("CodCar", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcCodCar.MaxLength = 20
      Columns.Add(dcCodCar)
      dcCodAtt = New DataColumn("CodAtt", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcCodAtt.MaxLength = 6
      Columns.Add(dcCodAtt)
      dcSettore = New DataColumn("Settore", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcSettore)
      dcTipoSIEG = New DataColumn("TipoSIEG", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcTipoSIEG)
      dcImporto = New DataColumn("Importo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcImporto)
      dcDataIni = New DataColumn("DataIni", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcDataIni.MaxLength = 8
      Columns.Add(dcDataIni)
      dcDataFin = New DataColumn("DataFin", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcDataFin.MaxLength = 8
      Columns.Add(dcDataFin)
      dcCodRegProg = New DataColumn("CodRegProg", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcCodRegProg.MaxLength = 2
      Columns.Add(dcCodRegProg)
      dcCodCom = New DataColumn("CodCom", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcCodCom.MaxLength = 4
      Columns.Add(dcCodCom)
      dcObbiettivo = New DataColumn("Obbiettivo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcObbiettivo)
      dcTipologiaCosti = New DataColumn("TipologiaCosti", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcTipologiaCosti)
      dcCostiAgev = New DataColumn("CostiAgev", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcCostiAgev)
      dcIntAiuto = New DataColumn("IntAiuto", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcIntAiuto)
      dcImpAiutoSpet = New DataColumn("ImpAiutoSpet", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcImpAiutoSpet)
      dcTotImpSpetUlt = New DataColumn("TotImpSpetUlt", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcTotImpSpetUlt)
      dcNumRighiProg = New DataColumn("NumRighiProg", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcNumRighiProg)
      dcNumRighi1Ult = New DataColumn("NumRighi1Ult", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcNumRighi1Ult)
      dcImpDaPDS = New DataColumn("ImpDaPDS", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcImpDaPDS)
      dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcSys_NumArc.MaxLength = 3
      Columns.Add(dcSys_NumArc)
      dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      dcSys_Identity.AllowDBNull = False
      dcSys_Identity.AutoIncrement = True
      dcSys_Identity.AutoIncrementSeed = 1
      dcSys_Identity.AutoIncrementStep = 1
      Columns.Add(dcSys_Identity)
      dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      dcSys_NumDic.AllowDBNull = False
      Columns.Add(dcSys_NumDic)
      Me.Constraints.Add(New UniqueConstraint("Uqc760_388", New DataColumn () {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))
      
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
		
		Public ReadOnly Property ChiaveMovColumn() As DataColumn
			Get
				Return dcChiaveMov
			End Get
		End Property
		
		Public ReadOnly Property CodAiutoColumn() As DataColumn
			Get
				Return dcCodAiuto
			End Get
		End Property
		
		Public ReadOnly Property QuadroColumn() As DataColumn
			Get
				Return dcQuadro
			End Get
		End Property
		
		Public ReadOnly Property TipoNormaColumn() As DataColumn
			Get
				Return dcTipoNorma
			End Get
		End Property
		
		Public ReadOnly Property AnnoColumn() As DataColumn
			Get
				Return dcAnno
			End Get
		End Property
		
		Public ReadOnly Property NumeroColumn() As DataColumn
			Get
				Return dcNumero
			End Get
		End Property
		
		Public ReadOnly Property ArticoloColumn() As DataColumn
			Get
				Return dcArticolo
			End Get
		End Property
		
		Public ReadOnly Property EstensioneColumn() As DataColumn
			Get
				Return dcEstensione
			End Get
		End Property
		
		Public ReadOnly Property Comma_NumColumn() As DataColumn
			Get
				Return dcComma_Num
			End Get
		End Property
		
		Public ReadOnly Property Comma_EstColumn() As DataColumn
			Get
				Return dcComma_Est
			End Get
		End Property
		
		Public ReadOnly Property Comma_LetColumn() As DataColumn
			Get
				Return dcComma_Let
			End Get
		End Property
		
		Public ReadOnly Property CodCarColumn() As DataColumn
			Get
				Return dcCodCar
			End Get
		End Property
		
		Public ReadOnly Property CodAttColumn() As DataColumn
			Get
				Return dcCodAtt
			End Get
		End Property
		
		Public ReadOnly Property SettoreColumn() As DataColumn
			Get
				Return dcSettore
			End Get
		End Property
		
		Public ReadOnly Property TipoSIEGColumn() As DataColumn
			Get
				Return dcTipoSIEG
			End Get
		End Property
		
		Public ReadOnly Property ImportoColumn() As DataColumn
			Get
				Return dcImporto
			End Get
		End Property
		
		Public ReadOnly Property DataIniColumn() As DataColumn
			Get
				Return dcDataIni
			End Get
		End Property
		
		Public ReadOnly Property DataFinColumn() As DataColumn
			Get
				Return dcDataFin
			End Get
		End Property
		
		Public ReadOnly Property CodRegProgColumn() As DataColumn
			Get
				Return dcCodRegProg
			End Get
		End Property
		
		Public ReadOnly Property CodComColumn() As DataColumn
			Get
				Return dcCodCom
			End Get
		End Property
		
		Public ReadOnly Property ObbiettivoColumn() As DataColumn
			Get
				Return dcObbiettivo
			End Get
		End Property
		
		Public ReadOnly Property TipologiaCostiColumn() As DataColumn
			Get
				Return dcTipologiaCosti
			End Get
		End Property
		
		Public ReadOnly Property CostiAgevColumn() As DataColumn
			Get
				Return dcCostiAgev
			End Get
		End Property
		
		Public ReadOnly Property IntAiutoColumn() As DataColumn
			Get
				Return dcIntAiuto
			End Get
		End Property
		
		Public ReadOnly Property ImpAiutoSpetColumn() As DataColumn
			Get
				Return dcImpAiutoSpet
			End Get
		End Property
		
		Public ReadOnly Property TotImpSpetUltColumn() As DataColumn
			Get
				Return dcTotImpSpetUlt
			End Get
		End Property
		
		Public ReadOnly Property NumRighiProgColumn() As DataColumn
			Get
				Return dcNumRighiProg
			End Get
		End Property
		
		Public ReadOnly Property NumRighi1UltColumn() As DataColumn
			Get
				Return dcNumRighi1Ult
			End Get
		End Property
		
		Public ReadOnly Property ImpDaPDSColumn() As DataColumn
			Get
				Return dcImpDaPDS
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
        Return Rows.Count
      End Get
    End Property

    Public Default ReadOnly Property Item(ByVal index As Integer) As _760_388Row
      Get
        Return CType(Rows(index), _760_388Row)
      End Get
    End Property
    
    Public Overrides Function Clone() As DataTable
			Dim dt = CType(MyBase.Clone(), _760_388DataTable)
			dt.InitVars
			Return dt
    End Function
    
    Public Function New_760_388Row() As _760_388Row
      Return CType(Me.NewRow(), _760_388Row)
    End Function
    
    Public Sub Remove_760_388Row(ByVal row As _760_388Row)
      Me.Rows.Remove(row)
    End Sub
    
    Public Sub Add_760_388Row(ByVal row As _760_388Row)
      Rows.Add(row)
    End Sub
    
    Public Function GetEnumerator() As IEnumerator Implements Ienumerable.GetEnumerator
      Return Me.Rows.GetEnumerator
    End Function

    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
      Return new _760_388Row(builder)
    End Function
    
    Protected Overrides Function GetRowType() As System.Type
      Return GetType(_760_388Row)
    End Function
    
    Public Function FindByKey(ChiavePadreDic As String,ChiavePadreCustom As String,ChiaveCustom As String,ChiaveMov As String,Sys_NumArc As String) As _760_388Row
      Return CType(Me.Rows.Find(new Object(){ChiavePadreDic,ChiavePadreCustom,ChiaveCustom,ChiaveMov,Sys_NumArc}), _760_388Row)
    End Function
  End Class

  <DebuggerStepThrough()> Public Class _760_388Row
    Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
    
    private dt760_388 As _760_388DataTable
    
    Friend Sub New(ByVal rb As system.Data.DataRowBuilder)
    MyBase.New(rb)
    dt760_388 = CType(Table, _760_388DataTable)
    End Sub
		
		Public Property FLAG() As String
			Get
        Return GetFieldString(me([dt760_388].FLAGColumn), dt760_388.FLAGColumn.ColumnName)
			End Get
			Set
        SetField(me([dt760_388].FLAGColumn), value, dt760_388.FLAGColumn.ColumnName)
			End Set
		End Property
		
		Public Property DatVar() As String
			Get
        Return GetFieldString(me([dt760_388].DatVarColumn), dt760_388.DatVarColumn.ColumnName)
			End Get
			Set
        SetField(me([dt760_388].DatVarColumn), value, dt760_388.DatVarColumn.ColumnName)
			End Set
		End Property
		
		Public Property OraVar() As String
			Get
        Return GetFieldString(me([dt760_388].OraVarColumn), dt760_388.OraVarColumn.ColumnName)
			End Get
			Set
        SetField(me([dt760_388].OraVarColumn), value, dt760_388.OraVarColumn.ColumnName)
			End Set
		End Property
		
		Public Property FlagEdit() As String
			Get
        Return GetFieldString(me([dt760_388].FlagEditColumn), dt760_388.FlagEditColumn.ColumnName)
			End Get
			Set
        SetField(me([dt760_388].FlagEditColumn), value, dt760_388.FlagEditColumn.ColumnName)
			End Set
		End Property
		
		Public Property ChiavePadreDic() As String
			Get
        Return GetFieldString(me([dt760_388].ChiavePadreDicColumn), dt760_388.ChiavePadreDicColumn.ColumnName)
			End Get
			Set
        SetField(me([dt760_388].ChiavePadreDicColumn), value, dt760_388.ChiavePadreDicColumn.ColumnName)
			End Set
		End Property
		
		Public Property ChiavePadreCustom() As String
			Get
        Return GetFieldString(me([dt760_388].ChiavePadreCustomColumn), dt760_388.ChiavePadreCustomColumn.ColumnName)
			End Get
			Set
        SetField(me([dt760_388].ChiavePadreCustomColumn), value, dt760_388.ChiavePadreCustomColumn.ColumnName)
			End Set
		End Property
		
		Public Property ChiaveCustom() As String
			Get
        Return GetFieldString(me([dt760_388].ChiaveCustomColumn), dt760_388.ChiaveCustomColumn.ColumnName)
			End Get
			Set
        SetField(me([dt760_388].ChiaveCustomColumn), value, dt760_388.ChiaveCustomColumn.ColumnName)
			End Set
		End Property
		
		Public Property ChiaveMov() As String
			Get
        Return GetFieldString(me([dt760_388].ChiaveMovColumn), dt760_388.ChiaveMovColumn.ColumnName)
			End Get
			Set
        SetField(me([dt760_388].ChiaveMovColumn), value, dt760_388.ChiaveMovColumn.ColumnName)
			End Set
		End Property
		
		Public Property CodAiuto() As String
			Get
        Return GetFieldString(me([dt760_388].CodAiutoColumn), dt760_388.CodAiutoColumn.ColumnName)
			End Get
			Set
        SetField(me([dt760_388].CodAiutoColumn), value, dt760_388.CodAiutoColumn.ColumnName)
			End Set
		End Property
		
		Public Property Quadro() As Int16
		  Get
        Return GetFieldShort(me([dt760_388].QuadroColumn), dt760_388.QuadroColumn.ColumnName)
      End Get
      Set
        if "0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15|16|17|18|19|20|21|22|23|24".Contains( value.ToString()) = False Then
          MsgBox (String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna " +
           "Quadro della tabella 760_388",value.ToString()))
          Return
        End If
        SetField(me([dt760_388].QuadroColumn), value, dt760_388.QuadroColumn.ColumnName)
      End Set
		End Property
		
		Public Property TipoNorma() As Int16
		  Get
        Return GetFieldShort(me([dt760_388].TipoNormaColumn), dt760_388.TipoNormaColumn.ColumnName)
      End Get
      Set
        if "0|1|2|3|5".Contains( value.ToString()) = False Then
          MsgBox (String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna " +
           "TipoNorma della tabella 760_388",value.ToString()))
          Return
        End If
        SetField(me([dt760_388].TipoNormaColumn), value, dt760_388.TipoNormaColumn.ColumnName)
      End Set
		End Property
		
		Public Property Anno() As String
			Get
        Return GetFieldString(me([dt760_388].AnnoColumn), dt760_388.AnnoColumn.ColumnName)
			End Get
			Set
        SetField(me([dt760_388].AnnoColumn), value, dt760_388.AnnoColumn.ColumnName)
			End Set
		End Property
		
		Public Property Numero() As String
			Get
        Return GetFieldString(me([dt760_388].NumeroColumn), dt760_388.NumeroColumn.ColumnName)
			End Get
			Set
        SetField(me([dt760_388].NumeroColumn), value, dt760_388.NumeroColumn.ColumnName)
			End Set
		End Property
		
		Public Property Articolo() As String
			Get
        Return GetFieldString(me([dt760_388].ArticoloColumn), dt760_388.ArticoloColumn.ColumnName)
			End Get
			Set
        SetField(me([dt760_388].ArticoloColumn), value, dt760_388.ArticoloColumn.ColumnName)
			End Set
		End Property
		
		Public Property Estensione() As Int16
		  Get
        Return GetFieldShort(me([dt760_388].EstensioneColumn), dt760_388.EstensioneColumn.ColumnName)
      End Get
      Set
        if "0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15|16|17|18|19|20|21|22|23|24|25|26|27|28|29|30|31".Contains( value.ToString()) = False Then
          MsgBox (String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna " +
           "Estensione della tabella 760_388",value.ToString()))
          Return
        End If
        SetField(me([dt760_388].EstensioneColumn), value, dt760_388.EstensioneColumn.ColumnName)
      End Set
		End Property
		
		Public Property Comma_Num() As String
			Get
        Return GetFieldString(me([dt760_388].Comma_NumColumn), dt760_388.Comma_NumColumn.ColumnName)
			End Get
			Set
        SetField(me([dt760_388].Comma_NumColumn), value, dt760_388.Comma_NumColumn.ColumnName)
			End Set
		End Property
		
		Public Property Comma_Est() As Int16
		  Get
        Return GetFieldShort(me([dt760_388].Comma_EstColumn), dt760_388.Comma_EstColumn.ColumnName)
      End Get
      Set
        if "0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15|16|17|18|19|20|21|22|23|24|25|26|27|28|29|30|31".Contains( value.ToString()) = False Then
          MsgBox (String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna " +
           "Comma_Est della tabella 760_388",value.ToString()))
          Return
        End If
        SetField(me([dt760_388].Comma_EstColumn), value, dt760_388.Comma_EstColumn.ColumnName)
      End Set
		End Property
		
		Public Property Comma_Let() As String
			Get
        Return GetFieldString(me([dt760_388].Comma_LetColumn), dt760_388.Comma_LetColumn.ColumnName)
			End Get
			Set
        SetField(me([dt760_388].Comma_LetColumn), value, dt760_388.Comma_LetColumn.ColumnName)
			End Set
		End Property
		
		Public Property CodCar() As String
			Get
        Return GetFieldString(me([dt760_388].CodCarColumn), dt760_388.CodCarColumn.ColumnName)
			End Get
			Set
        SetField(me([dt760_388].CodCarColumn), value, dt760_388.CodCarColumn.ColumnName)
			End Set
		End Property
		
		Public Property CodAtt() As String
			Get
        Return GetFieldString(me([dt760_388].CodAttColumn), dt760_388.CodAttColumn.ColumnName)
			End Get
			Set
        SetField(me([dt760_388].CodAttColumn), value, dt760_388.CodAttColumn.ColumnName)
			End Set
		End Property
		
		Public Property Settore() As Int16
		  Get
        Return GetFieldShort(me([dt760_388].SettoreColumn), dt760_388.SettoreColumn.ColumnName)
      End Get
      Set
        if "0|1|2|3|4|5".Contains( value.ToString()) = False Then
          MsgBox (String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna " +
           "Settore della tabella 760_388",value.ToString()))
          Return
        End If
        SetField(me([dt760_388].SettoreColumn), value, dt760_388.SettoreColumn.ColumnName)
      End Set
		End Property
		
		Public Property TipoSIEG() As Int16
		  Get
        Return GetFieldShort(me([dt760_388].TipoSIEGColumn), dt760_388.TipoSIEGColumn.ColumnName)
      End Get
      Set
        if "0|1|2|3|4|5|6|7|8|9|10|11|12|13".Contains( value.ToString()) = False Then
          MsgBox (String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna " +
           "TipoSIEG della tabella 760_388",value.ToString()))
          Return
        End If
        SetField(me([dt760_388].TipoSIEGColumn), value, dt760_388.TipoSIEGColumn.ColumnName)
      End Set
		End Property
		
		Public Property Importo() As Int64
			Get
        Return GetFieldlong(me([dt760_388].ImportoColumn), dt760_388.ImportoColumn.ColumnName)
			End Get
			Set
        SetField(me([dt760_388].ImportoColumn), value, dt760_388.ImportoColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property Importo(ByVal bolNegative As Boolean) As Int64
			Get
        Return GetFieldlong(me([dt760_388].ImportoColumn), dt760_388.ImportoColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property DataIni() As String
			Get
        Return GetFieldString(me([dt760_388].DataIniColumn), dt760_388.DataIniColumn.ColumnName)
			End Get
			Set
        SetField(me([dt760_388].DataIniColumn), value, dt760_388.DataIniColumn.ColumnName)
			End Set
		End Property
		
		Public Property DataFin() As String
			Get
        Return GetFieldString(me([dt760_388].DataFinColumn), dt760_388.DataFinColumn.ColumnName)
			End Get
			Set
        SetField(me([dt760_388].DataFinColumn), value, dt760_388.DataFinColumn.ColumnName)
			End Set
		End Property
		
		Public Property CodRegProg() As String
			Get
        Return GetFieldString(me([dt760_388].CodRegProgColumn), dt760_388.CodRegProgColumn.ColumnName)
			End Get
			Set
        SetField(me([dt760_388].CodRegProgColumn), value, dt760_388.CodRegProgColumn.ColumnName)
			End Set
		End Property
		
		Public Property CodCom() As String
			Get
        Return GetFieldString(me([dt760_388].CodComColumn), dt760_388.CodComColumn.ColumnName)
			End Get
			Set
        SetField(me([dt760_388].CodComColumn), value, dt760_388.CodComColumn.ColumnName)
			End Set
		End Property
		
		Public Property Obbiettivo() As Int16
		  Get
        Return GetFieldShort(me([dt760_388].ObbiettivoColumn), dt760_388.ObbiettivoColumn.ColumnName)
      End Get
      Set
        if "0|1|2|3|4".Contains( value.ToString()) = False Then
          MsgBox (String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna " +
           "Obbiettivo della tabella 760_388",value.ToString()))
          Return
        End If
        SetField(me([dt760_388].ObbiettivoColumn), value, dt760_388.ObbiettivoColumn.ColumnName)
      End Set
		End Property
		
		Public Property TipologiaCosti() As Int16
		  Get
        Return GetFieldShort(me([dt760_388].TipologiaCostiColumn), dt760_388.TipologiaCostiColumn.ColumnName)
      End Get
      Set
        if "0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15|16|17|18|19|20|31".Contains( value.ToString()) = False Then
          MsgBox (String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna " +
           "TipologiaCosti della tabella 760_388",value.ToString()))
          Return
        End If
        SetField(me([dt760_388].TipologiaCostiColumn), value, dt760_388.TipologiaCostiColumn.ColumnName)
      End Set
		End Property
		
		Public Property CostiAgev() As Int64
			Get
        Return GetFieldlong(me([dt760_388].CostiAgevColumn), dt760_388.CostiAgevColumn.ColumnName)
			End Get
			Set
        SetField(me([dt760_388].CostiAgevColumn), value, dt760_388.CostiAgevColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property CostiAgev(ByVal bolNegative As Boolean) As Int64
			Get
        Return GetFieldlong(me([dt760_388].CostiAgevColumn), dt760_388.CostiAgevColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property IntAiuto() As Decimal
			Get
        Return GetFieldDec(me([dt760_388].IntAiutoColumn), dt760_388.IntAiutoColumn.ColumnName)
			End Get
			Set
        SetField(me([dt760_388].IntAiutoColumn), value, dt760_388.IntAiutoColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property IntAiuto(ByVal bolNegative As Boolean) As Decimal
			Get
        Return GetFieldDec(me([dt760_388].IntAiutoColumn), dt760_388.IntAiutoColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property ImpAiutoSpet() As Int64
			Get
        Return GetFieldlong(me([dt760_388].ImpAiutoSpetColumn), dt760_388.ImpAiutoSpetColumn.ColumnName)
			End Get
			Set
        SetField(me([dt760_388].ImpAiutoSpetColumn), value, dt760_388.ImpAiutoSpetColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property ImpAiutoSpet(ByVal bolNegative As Boolean) As Int64
			Get
        Return GetFieldlong(me([dt760_388].ImpAiutoSpetColumn), dt760_388.ImpAiutoSpetColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property TotImpSpetUlt() As Int64
			Get
        Return GetFieldlong(me([dt760_388].TotImpSpetUltColumn), dt760_388.TotImpSpetUltColumn.ColumnName)
			End Get
			Set
        SetField(me([dt760_388].TotImpSpetUltColumn), value, dt760_388.TotImpSpetUltColumn.ColumnName)
			End Set
		End Property
		
		Public ReadOnly Property TotImpSpetUlt(ByVal bolNegative As Boolean) As Int64
			Get
        Return GetFieldlong(me([dt760_388].TotImpSpetUltColumn), dt760_388.TotImpSpetUltColumn.ColumnName, bolNegative)
			End Get
		End Property
		
		Public Property NumRighiProg() As Int16
		  Get
        Return GetFieldShort(me([dt760_388].NumRighiProgColumn), dt760_388.NumRighiProgColumn.ColumnName)
      End Get
      Set
        SetField(me([dt760_388].NumRighiProgColumn), value, dt760_388.NumRighiProgColumn.ColumnName)
      End Set
		End Property
		
		Public Property NumRighi1Ult() As Int16
		  Get
        Return GetFieldShort(me([dt760_388].NumRighi1UltColumn), dt760_388.NumRighi1UltColumn.ColumnName)
      End Get
      Set
        SetField(me([dt760_388].NumRighi1UltColumn), value, dt760_388.NumRighi1UltColumn.ColumnName)
      End Set
		End Property
		
		Public Property ImpDaPDS() As Int16
		  Get
        Return GetFieldShort(me([dt760_388].ImpDaPDSColumn), dt760_388.ImpDaPDSColumn.ColumnName)
      End Get
      Set
        SetField(me([dt760_388].ImpDaPDSColumn), value, dt760_388.ImpDaPDSColumn.ColumnName)
      End Set
		End Property
		
		Public Property Sys_NumArc() As String
			Get
        Return GetFieldString(me([dt760_388].Sys_NumArcColumn), dt760_388.Sys_NumArcColumn.ColumnName)
			End Get
			Set
        SetField(me([dt760_388].Sys_NumArcColumn), value, dt760_388.Sys_NumArcColumn.ColumnName)
			End Set
		End Property
		
		Public Property Sys_Identity() As Int32
		  Get
        Return GetFieldInt(me([dt760_388].Sys_IdentityColumn), dt760_388.Sys_IdentityColumn.ColumnName)
      End Get
      Set
        SetField(me([dt760_388].Sys_IdentityColumn), value, dt760_388.Sys_IdentityColumn.ColumnName)
      End Set
		End Property
		
		Public Property Sys_NumDic() As Int32
		  Get
        Return GetFieldInt(me([dt760_388].Sys_NumDicColumn), dt760_388.Sys_NumDicColumn.ColumnName)
      End Get
      Set
        SetField(me([dt760_388].Sys_NumDicColumn), value, dt760_388.Sys_NumDicColumn.ColumnName)
      End Set
		End Property
		
  End Class
End Class
