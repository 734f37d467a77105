Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base
Imports Bridator.Framework.Base.Serv_DefBase
 
<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> Public Class ds760_352
Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

Private dt760_352 As _760_352DataTable

Public Sub New()
MyBase.New()
Me.InitClass()
End Sub

Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
Dim strSchema As String = info.GetValue("XmlSchema", GetType(System.String))
If Not (strSchema Is Nothing) Then
Dim ds As DataSet = New DataSet
ds.ReadXmlSchema(New Xml.XmlTextReader(New IO.StringReader(strSchema)))
If (Not (ds.Tables("760_352")) Is Nothing) Then
Me.Tables.Add(New _760_352DataTable(ds.Tables("760_352")))
End If
Me.DataSetName = ds.DataSetName
Me.EnforceConstraints = ds.EnforceConstraints
Me.Merge(ds, False, Data.MissingSchemaAction.Add)
Me.InitVars()
Else
Me.InitClass()
End If
Me.GetSerializationData(info, context)
End Sub

Friend Sub InitVars()
Me.dt760_352 = CType(Me.Tables("760_352"), _760_352DataTable)
If (Not (Me.dt760_352) Is Nothing) Then
Me.dt760_352.InitVars()
End If
End Sub

Private Sub InitClass()
Me.DataSetName = "ds760_352"
Me.EnforceConstraints = True
Me.dt760_352 = New _760_352DataTable
Me.Tables.Add(Me.dt760_352)
End Sub

Protected Overloads Overrides Function ShouldSerializeTables() As Boolean
Return False
End Function

Protected Overloads Overrides Function ShouldSerializeRelations() As Boolean
Return False
End Function

Public Function GetTabellaByType(ByVal objtype As System.Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
Dim tb As System.Data.DataTable
For Each tb In Me.Tables
If Object.Equals(tb.GetType, objtype) Then
Return tb
End If
Next tb
Return Nothing
End Function

Public ReadOnly Property _760_352() As _760_352DataTable
Get
Return Me.dt760_352
End Get
End Property

Public Overrides Function Clone() As DataSet
Dim cln As ds760_352 = DirectCast(MyBase.Clone, ds760_352)
cln.InitVars()
Return cln
End Function

<System.Diagnostics.DebuggerStepThrough()> Public Class _760_352DataTable
Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
Implements System.Collections.IEnumerable

    Private dcFLAG As Data.DataColumn
    Private dcDatVar As Data.DataColumn
    Private dcOraVar As Data.DataColumn
    Private dcFlagEdit As Data.DataColumn
    Private dcChiavePadreDic As Data.DataColumn
    Private dcChiavePadreCustom As Data.DataColumn
    Private dcChiaveFiglioCustom As Data.DataColumn
    Private dcChiaveFiglioMov As Data.DataColumn
    Private dcChiaveCustom As Data.DataColumn
    Private dcChiaveMov As Data.DataColumn
    Private dcCodRegBase As Data.DataColumn
    Private dcQuadro As Data.DataColumn
    Private dcTipoNorma As Data.DataColumn
    Private dcAnno As Data.DataColumn
    Private dcNumero As Data.DataColumn
    Private dcArticolo As Data.DataColumn
    Private dcEstensione As Data.DataColumn
    Private dcComma_Num As Data.DataColumn
    Private dcComma_Est As Data.DataColumn
    Private dcComma_Let As Data.DataColumn
    Private dcCodCar As Data.DataColumn
    Private dcCodAtt As Data.DataColumn
    Private dcSettore As Data.DataColumn
    Private dcTipoSIEG As Data.DataColumn
    Private dcDataIni As Data.DataColumn
    Private dcDataFin As Data.DataColumn
    Private dcCodReg As Data.DataColumn
    Private dcCodCom As Data.DataColumn
    Private dcTipologiaCosti As Data.DataColumn
    Private dcCostiAgev As Data.DataColumn
    Private dcIntAiuto As Data.DataColumn
    Private dcImpAiutoSpet As Data.DataColumn
    Private dcSys_NumArc As Data.DataColumn
    Private dcSys_Identity As Data.DataColumn
    Private dcSys_NumDic As Data.DataColumn

Friend Sub New()
MyBase.New("760_352")
Me.InitClass()
        NomeDatabase = "TELROTRO-2023"
        YearForDbUnico = "2023"
        Schema = ""
        OrdineAggiornamento = 0
        ProgramNs = "lannodor"
End Sub

Friend Sub New(ByVal table As Data.DataTable)
MyBase.New(table.TableName)
        NomeDatabase = "TELROTRO-2023"
        YearForDbUnico = "2023"
        Schema = ""
        OrdineAggiornamento = 0
        ProgramNs = "lannodor"
End Sub

Friend Sub InitVars()
Me.dcFLAG = MyBase.Columns("FLAG")
Me.dcDatVar = MyBase.Columns("DatVar")
Me.dcOraVar = MyBase.Columns("OraVar")
Me.dcFlagEdit = MyBase.Columns("FlagEdit")
Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
Me.dcChiaveFiglioCustom = MyBase.Columns("ChiaveFiglioCustom")
Me.dcChiaveFiglioMov = MyBase.Columns("ChiaveFiglioMov")
Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
Me.dcChiaveMov = MyBase.Columns("ChiaveMov")
Me.dcCodRegBase = MyBase.Columns("CodRegBase")
Me.dcQuadro = MyBase.Columns("Quadro")
Me.dcTipoNorma = MyBase.Columns("TipoNorma")
Me.dcAnno = MyBase.Columns("Anno")
Me.dcNumero = MyBase.Columns("Numero")
Me.dcArticolo = MyBase.Columns("Articolo")
Me.dcEstensione = MyBase.Columns("Estensione")
Me.dcComma_Num = MyBase.Columns("Comma_Num")
Me.dcComma_Est = MyBase.Columns("Comma_Est")
Me.dcComma_Let = MyBase.Columns("Comma_Let")
Me.dcCodCar = MyBase.Columns("CodCar")
Me.dcCodAtt = MyBase.Columns("CodAtt")
Me.dcSettore = MyBase.Columns("Settore")
Me.dcTipoSIEG = MyBase.Columns("TipoSIEG")
Me.dcDataIni = MyBase.Columns("DataIni")
Me.dcDataFin = MyBase.Columns("DataFin")
Me.dcCodReg = MyBase.Columns("CodReg")
Me.dcCodCom = MyBase.Columns("CodCom")
Me.dcTipologiaCosti = MyBase.Columns("TipologiaCosti")
Me.dcCostiAgev = MyBase.Columns("CostiAgev")
Me.dcIntAiuto = MyBase.Columns("IntAiuto")
Me.dcImpAiutoSpet = MyBase.Columns("ImpAiutoSpet")
Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
End Sub

Private Sub InitClass()
        Me.dcFLAG = New Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
        Me.dcFLAG.MaxLength = 1
MyBase.Columns.Add(Me.dcFLAG)
        Me.dcDatVar = New Data.DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
        Me.dcDatVar.MaxLength = 6
MyBase.Columns.Add(Me.dcDatVar)
        Me.dcOraVar = New Data.DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
        Me.dcOraVar.MaxLength = 4
MyBase.Columns.Add(Me.dcOraVar)
        Me.dcFlagEdit = New Data.DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
        Me.dcFlagEdit.MaxLength = 1
MyBase.Columns.Add(Me.dcFlagEdit)
        Me.dcChiavePadreDic = New Data.DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
        Me.dcChiavePadreDic.MaxLength = 4
        Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
MyBase.Columns.Add(Me.dcChiavePadreDic)
        Me.dcChiavePadreCustom = New Data.DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
        Me.dcChiavePadreCustom.MaxLength = 3
        Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
MyBase.Columns.Add(Me.dcChiavePadreCustom)
        Me.dcChiaveFiglioCustom = New Data.DataColumn("ChiaveFiglioCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
        Me.dcChiaveFiglioCustom.MaxLength = 3
        Me.dcChiaveFiglioCustom.ExtendedProperties.Add("PK", True)
MyBase.Columns.Add(Me.dcChiaveFiglioCustom)
        Me.dcChiaveFiglioMov = New Data.DataColumn("ChiaveFiglioMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
        Me.dcChiaveFiglioMov.MaxLength = 4
        Me.dcChiaveFiglioMov.ExtendedProperties.Add("PK", True)
MyBase.Columns.Add(Me.dcChiaveFiglioMov)
        Me.dcChiaveCustom = New Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
        Me.dcChiaveCustom.MaxLength = 3
        Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
MyBase.Columns.Add(Me.dcChiaveCustom)
        Me.dcChiaveMov = New Data.DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
        Me.dcChiaveMov.MaxLength = 4
        Me.dcChiaveMov.ExtendedProperties.Add("PK", True)
MyBase.Columns.Add(Me.dcChiaveMov)
        Me.dcCodRegBase = New Data.DataColumn("CodRegBase", GetType(System.String), Nothing, System.Data.MappingType.Element)
        Me.dcCodRegBase.MaxLength = 2
MyBase.Columns.Add(Me.dcCodRegBase)
        Me.dcQuadro = New Data.DataColumn("Quadro", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
MyBase.Columns.Add(Me.dcQuadro)
        Me.dcTipoNorma = New Data.DataColumn("TipoNorma", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
MyBase.Columns.Add(Me.dcTipoNorma)
        Me.dcAnno = New Data.DataColumn("Anno", GetType(System.String), Nothing, System.Data.MappingType.Element)
        Me.dcAnno.MaxLength = 4
MyBase.Columns.Add(Me.dcAnno)
        Me.dcNumero = New Data.DataColumn("Numero", GetType(System.String), Nothing, System.Data.MappingType.Element)
        Me.dcNumero.MaxLength = 5
MyBase.Columns.Add(Me.dcNumero)
        Me.dcArticolo = New Data.DataColumn("Articolo", GetType(System.String), Nothing, System.Data.MappingType.Element)
        Me.dcArticolo.MaxLength = 5
MyBase.Columns.Add(Me.dcArticolo)
        Me.dcEstensione = New Data.DataColumn("Estensione", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
MyBase.Columns.Add(Me.dcEstensione)
        Me.dcComma_Num = New Data.DataColumn("Comma_Num", GetType(System.String), Nothing, System.Data.MappingType.Element)
        Me.dcComma_Num.MaxLength = 5
MyBase.Columns.Add(Me.dcComma_Num)
        Me.dcComma_Est = New Data.DataColumn("Comma_Est", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
MyBase.Columns.Add(Me.dcComma_Est)
        Me.dcComma_Let = New Data.DataColumn("Comma_Let", GetType(System.String), Nothing, System.Data.MappingType.Element)
        Me.dcComma_Let.MaxLength = 5
MyBase.Columns.Add(Me.dcComma_Let)
        Me.dcCodCar = New Data.DataColumn("CodCar", GetType(System.String), Nothing, System.Data.MappingType.Element)
        Me.dcCodCar.MaxLength = 20
MyBase.Columns.Add(Me.dcCodCar)
        Me.dcCodAtt = New Data.DataColumn("CodAtt", GetType(System.String), Nothing, System.Data.MappingType.Element)
        Me.dcCodAtt.MaxLength = 6
MyBase.Columns.Add(Me.dcCodAtt)
        Me.dcSettore = New Data.DataColumn("Settore", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
MyBase.Columns.Add(Me.dcSettore)
        Me.dcTipoSIEG = New Data.DataColumn("TipoSIEG", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
MyBase.Columns.Add(Me.dcTipoSIEG)
        Me.dcDataIni = New Data.DataColumn("DataIni", GetType(System.String), Nothing, System.Data.MappingType.Element)
        Me.dcDataIni.MaxLength = 8
MyBase.Columns.Add(Me.dcDataIni)
        Me.dcDataFin = New Data.DataColumn("DataFin", GetType(System.String), Nothing, System.Data.MappingType.Element)
        Me.dcDataFin.MaxLength = 8
MyBase.Columns.Add(Me.dcDataFin)
        Me.dcCodReg = New Data.DataColumn("CodReg", GetType(System.String), Nothing, System.Data.MappingType.Element)
        Me.dcCodReg.MaxLength = 2
MyBase.Columns.Add(Me.dcCodReg)
        Me.dcCodCom = New Data.DataColumn("CodCom", GetType(System.String), Nothing, System.Data.MappingType.Element)
        Me.dcCodCom.MaxLength = 4
MyBase.Columns.Add(Me.dcCodCom)
        Me.dcTipologiaCosti = New Data.DataColumn("TipologiaCosti", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
MyBase.Columns.Add(Me.dcTipologiaCosti)
        Me.dcCostiAgev = New Data.DataColumn("CostiAgev", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
MyBase.Columns.Add(Me.dcCostiAgev)
        Me.dcIntAiuto = New Data.DataColumn("IntAiuto", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
MyBase.Columns.Add(Me.dcIntAiuto)
        Me.dcImpAiutoSpet = New Data.DataColumn("ImpAiutoSpet", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
MyBase.Columns.Add(Me.dcImpAiutoSpet)
        Me.dcSys_NumArc = New Data.DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
        Me.dcSys_NumArc.MaxLength = 3
MyBase.Columns.Add(Me.dcSys_NumArc)
        Me.dcSys_Identity = New Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
        Me.dcSys_Identity.AllowDBNull = False
        Me.dcSys_Identity.AutoIncrement = True
        Me.dcSys_Identity.AutoIncrementSeed = 1
        Me.dcSys_Identity.AutoIncrementStep = 1
MyBase.Columns.Add(Me.dcSys_Identity)
        Me.dcSys_NumDic = New Data.DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
        Me.dcSys_NumDic.AllowDBNull = False
MyBase.Columns.Add(Me.dcSys_NumDic)
        Me.Constraints.Add(New Data.UniqueConstraint("Uqc760_352", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveFiglioCustom, dcChiaveFiglioMov, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))
End Sub

Public ReadOnly Property FLAGColumn() As Data.DataColumn
Get
Return Me.dcFLAG
End Get
End Property

Public ReadOnly Property DatVarColumn() As Data.DataColumn
Get
Return Me.dcDatVar
End Get
End Property

Public ReadOnly Property OraVarColumn() As Data.DataColumn
Get
Return Me.dcOraVar
End Get
End Property

Public ReadOnly Property FlagEditColumn() As Data.DataColumn
Get
Return Me.dcFlagEdit
End Get
End Property

Public ReadOnly Property ChiavePadreDicColumn() As Data.DataColumn
Get
Return Me.dcChiavePadreDic
End Get
End Property

Public ReadOnly Property ChiavePadreCustomColumn() As Data.DataColumn
Get
Return Me.dcChiavePadreCustom
End Get
End Property

Public ReadOnly Property ChiaveFiglioCustomColumn() As Data.DataColumn
Get
Return Me.dcChiaveFiglioCustom
End Get
End Property

Public ReadOnly Property ChiaveFiglioMovColumn() As Data.DataColumn
Get
Return Me.dcChiaveFiglioMov
End Get
End Property

Public ReadOnly Property ChiaveCustomColumn() As Data.DataColumn
Get
Return Me.dcChiaveCustom
End Get
End Property

Public ReadOnly Property ChiaveMovColumn() As Data.DataColumn
Get
Return Me.dcChiaveMov
End Get
End Property

Public ReadOnly Property CodRegBaseColumn() As Data.DataColumn
Get
Return Me.dcCodRegBase
End Get
End Property

Public ReadOnly Property QuadroColumn() As Data.DataColumn
Get
Return Me.dcQuadro
End Get
End Property

Public ReadOnly Property TipoNormaColumn() As Data.DataColumn
Get
Return Me.dcTipoNorma
End Get
End Property

Public ReadOnly Property AnnoColumn() As Data.DataColumn
Get
Return Me.dcAnno
End Get
End Property

Public ReadOnly Property NumeroColumn() As Data.DataColumn
Get
Return Me.dcNumero
End Get
End Property

Public ReadOnly Property ArticoloColumn() As Data.DataColumn
Get
Return Me.dcArticolo
End Get
End Property

Public ReadOnly Property EstensioneColumn() As Data.DataColumn
Get
Return Me.dcEstensione
End Get
End Property

Public ReadOnly Property Comma_NumColumn() As Data.DataColumn
Get
Return Me.dcComma_Num
End Get
End Property

Public ReadOnly Property Comma_EstColumn() As Data.DataColumn
Get
Return Me.dcComma_Est
End Get
End Property

Public ReadOnly Property Comma_LetColumn() As Data.DataColumn
Get
Return Me.dcComma_Let
End Get
End Property

Public ReadOnly Property CodCarColumn() As Data.DataColumn
Get
Return Me.dcCodCar
End Get
End Property

Public ReadOnly Property CodAttColumn() As Data.DataColumn
Get
Return Me.dcCodAtt
End Get
End Property

Public ReadOnly Property SettoreColumn() As Data.DataColumn
Get
Return Me.dcSettore
End Get
End Property

Public ReadOnly Property TipoSIEGColumn() As Data.DataColumn
Get
Return Me.dcTipoSIEG
End Get
End Property

Public ReadOnly Property DataIniColumn() As Data.DataColumn
Get
Return Me.dcDataIni
End Get
End Property

Public ReadOnly Property DataFinColumn() As Data.DataColumn
Get
Return Me.dcDataFin
End Get
End Property

Public ReadOnly Property CodRegColumn() As Data.DataColumn
Get
Return Me.dcCodReg
End Get
End Property

Public ReadOnly Property CodComColumn() As Data.DataColumn
Get
Return Me.dcCodCom
End Get
End Property

Public ReadOnly Property TipologiaCostiColumn() As Data.DataColumn
Get
Return Me.dcTipologiaCosti
End Get
End Property

Public ReadOnly Property CostiAgevColumn() As Data.DataColumn
Get
Return Me.dcCostiAgev
End Get
End Property

Public ReadOnly Property IntAiutoColumn() As Data.DataColumn
Get
Return Me.dcIntAiuto
End Get
End Property

Public ReadOnly Property ImpAiutoSpetColumn() As Data.DataColumn
Get
Return Me.dcImpAiutoSpet
End Get
End Property

Public ReadOnly Property Sys_NumArcColumn() As Data.DataColumn
Get
Return Me.dcSys_NumArc
End Get
End Property

Public ReadOnly Property Sys_IdentityColumn() As Data.DataColumn
Get
Return Me.dcSys_Identity
End Get
End Property

Public ReadOnly Property Sys_NumDicColumn() As Data.DataColumn
Get
Return Me.dcSys_NumDic
End Get
End Property

Public ReadOnly Property Count() As Integer
Get
Return Me.Rows.Count
End Get
End Property

Public Default ReadOnly Property Item(ByVal index As Integer) As _760_352Row
Get
Return CType(Me.Rows(index), _760_352Row)
End Get
End Property

Public Overrides Function Clone() As DataTable
Dim cln As _760_352DataTable = CType(MyBase.Clone, _760_352DataTable)
cln.InitVars()
Return cln
End Function

Public Function New_760_352Row() As _760_352Row
Return CType(Me.NewRow, _760_352Row)
End Function

Public Sub Remove_760_352Row(ByVal row As _760_352Row)
Me.Rows.Remove(row)
End Sub

Public Sub Add_760_352Row(ByVal row As _760_352Row)
Me.Rows.Add(row)
End Sub

Public Function GetEnumerator() As IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
Return Me.Rows.GetEnumerator
End Function

Protected Overloads Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
Return New _760_352Row(builder)
End Function

Protected Overloads Overrides Function GetRowType() As System.Type
Return GetType(_760_352Row)
End Function


Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveFiglioCustom As String, ByVal ChiaveFiglioMov As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _760_352Row
Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveFiglioCustom, ChiaveFiglioMov, ChiaveCustom, ChiaveMov, Sys_NumArc}), _760_352Row)
End Function
End Class

<System.Diagnostics.DebuggerStepThrough()> Public Class _760_352Row
Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
 
    Private dt760_352 As _760_352DataTable

Friend Sub New(ByVal rb As DataRowBuilder)
MyBase.New(rb)
        Me.dt760_352 = CType(Me.Table, _760_352DataTable)

End Sub

Public Property FLAG() As String
Get
            Return Me.GetFieldString(Me(Me.dt760_352.FLAGColumn), Me.dt760_352.FLAGColumn.ColumnName)
End Get
Set(ByVal Value As String)
            Me.SetField(Me(Me.dt760_352.FLAGColumn), Value, Me.dt760_352.FLAGColumn.ColumnName)
End Set
End Property

Public Property DatVar() As String
Get
            Return Me.GetFieldString(Me(Me.dt760_352.DatVarColumn), Me.dt760_352.DatVarColumn.ColumnName)
End Get
Set(ByVal Value As String)
            Me.SetField(Me(Me.dt760_352.DatVarColumn), Value, Me.dt760_352.DatVarColumn.ColumnName)
End Set
End Property

Public Property OraVar() As String
Get
            Return Me.GetFieldString(Me(Me.dt760_352.OraVarColumn), Me.dt760_352.OraVarColumn.ColumnName)
End Get
Set(ByVal Value As String)
            Me.SetField(Me(Me.dt760_352.OraVarColumn), Value, Me.dt760_352.OraVarColumn.ColumnName)
End Set
End Property

Public Property FlagEdit() As String
Get
            Return Me.GetFieldString(Me(Me.dt760_352.FlagEditColumn), Me.dt760_352.FlagEditColumn.ColumnName)
End Get
Set(ByVal Value As String)
            Me.SetField(Me(Me.dt760_352.FlagEditColumn), Value, Me.dt760_352.FlagEditColumn.ColumnName)
End Set
End Property
    Public Property ChiavePadreDic() As String
        Get
            Return Me.GetFieldString(Me(Me.dt760_352.ChiavePadreDicColumn), Me.dt760_352.ChiavePadreDicColumn.ColumnName)
        End Get
        Set(ByVal Value As String)
            Me.SetField(Me(Me.dt760_352.ChiavePadreDicColumn), Value, Me.dt760_352.ChiavePadreDicColumn.ColumnName)
        End Set
    End Property

    Public Property ChiavePadreCustom() As String
        Get
            Return Me.GetFieldString(Me(Me.dt760_352.ChiavePadreCustomColumn), Me.dt760_352.ChiavePadreCustomColumn.ColumnName)
        End Get
        Set(ByVal Value As String)
            Me.SetField(Me(Me.dt760_352.ChiavePadreCustomColumn), Value, Me.dt760_352.ChiavePadreCustomColumn.ColumnName)
        End Set
    End Property

    Public Property ChiaveFiglioCustom() As String
        Get
            Return Me.GetFieldString(Me(Me.dt760_352.ChiaveFiglioCustomColumn), Me.dt760_352.ChiaveFiglioCustomColumn.ColumnName)
        End Get
        Set(ByVal Value As String)
            Me.SetField(Me(Me.dt760_352.ChiaveFiglioCustomColumn), Value, Me.dt760_352.ChiaveFiglioCustomColumn.ColumnName)
        End Set
    End Property

    Public Property ChiaveFiglioMov() As String
        Get
            Return Me.GetFieldString(Me(Me.dt760_352.ChiaveFiglioMovColumn), Me.dt760_352.ChiaveFiglioMovColumn.ColumnName)
        End Get
        Set(ByVal Value As String)
            Me.SetField(Me(Me.dt760_352.ChiaveFiglioMovColumn), Value, Me.dt760_352.ChiaveFiglioMovColumn.ColumnName)
        End Set
    End Property

    Public Property ChiaveCustom() As String
        Get
            Return Me.GetFieldString(Me(Me.dt760_352.ChiaveCustomColumn), Me.dt760_352.ChiaveCustomColumn.ColumnName)
        End Get
        Set(ByVal Value As String)
            Me.SetField(Me(Me.dt760_352.ChiaveCustomColumn), Value, Me.dt760_352.ChiaveCustomColumn.ColumnName)
        End Set
    End Property

    Public Property ChiaveMov() As String
        Get
            Return Me.GetFieldString(Me(Me.dt760_352.ChiaveMovColumn), Me.dt760_352.ChiaveMovColumn.ColumnName)
        End Get
        Set(ByVal Value As String)
            Me.SetField(Me(Me.dt760_352.ChiaveMovColumn), Value, Me.dt760_352.ChiaveMovColumn.ColumnName)
        End Set
    End Property

    Public Property CodRegBase() As String
Get
            Return Me.GetFieldString(Me(Me.dt760_352.CodRegBaseColumn), Me.dt760_352.CodRegBaseColumn.ColumnName)
End Get
Set(ByVal Value As String)
            Me.SetField(Me(Me.dt760_352.CodRegBaseColumn), Value, Me.dt760_352.CodRegBaseColumn.ColumnName)
End Set
End Property

Public Property Quadro() As Short
Get
            Return Me.GetFieldShort(Me(Me.dt760_352.QuadroColumn), Me.dt760_352.QuadroColumn.ColumnName)
End Get
Set(ByVal Value As Short)
If (("0|1|2|3").Contains(Value.ToString) = False) Then
	MsgBox(("Il valore " & _
				(Value.ToString & (" non e' un valore ammesso nel combo associato alla colonna Quadro della tabella 760_352"))))
Else
                Me.SetField(Me(Me.dt760_352.QuadroColumn), Value, Me.dt760_352.QuadroColumn.ColumnName)
End If

End Set
End Property

Public Property TipoNorma() As Short
Get
            Return Me.GetFieldShort(Me(Me.dt760_352.TipoNormaColumn), Me.dt760_352.TipoNormaColumn.ColumnName)
End Get
Set(ByVal Value As Short)
If (("0|1|2|3|4|5").Contains(Value.ToString) = False) Then
	MsgBox(("Il valore " & _
				(Value.ToString & (" non e' un valore ammesso nel combo associato alla colonna TipoNorma della tabella 760_352"))))
Else
                Me.SetField(Me(Me.dt760_352.TipoNormaColumn), Value, Me.dt760_352.TipoNormaColumn.ColumnName)
End If

End Set
End Property

Public Property Anno() As String
Get
            Return Me.GetFieldString(Me(Me.dt760_352.AnnoColumn), Me.dt760_352.AnnoColumn.ColumnName)
End Get
Set(ByVal Value As String)
            Me.SetField(Me(Me.dt760_352.AnnoColumn), Value, Me.dt760_352.AnnoColumn.ColumnName)
End Set
End Property

Public Property Numero() As String
Get
            Return Me.GetFieldString(Me(Me.dt760_352.NumeroColumn), Me.dt760_352.NumeroColumn.ColumnName)
End Get
Set(ByVal Value As String)
            Me.SetField(Me(Me.dt760_352.NumeroColumn), Value, Me.dt760_352.NumeroColumn.ColumnName)
End Set
End Property

Public Property Articolo() As String
Get
            Return Me.GetFieldString(Me(Me.dt760_352.ArticoloColumn), Me.dt760_352.ArticoloColumn.ColumnName)
End Get
Set(ByVal Value As String)
            Me.SetField(Me(Me.dt760_352.ArticoloColumn), Value, Me.dt760_352.ArticoloColumn.ColumnName)
End Set
End Property

Public Property Estensione() As Short
Get
            Return Me.GetFieldShort(Me(Me.dt760_352.EstensioneColumn), Me.dt760_352.EstensioneColumn.ColumnName)
End Get
Set(ByVal Value As Short)
If (("0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15|16|17|18|19|20|21|22|23|24|25|26|27|28|29|30|31").Contains(Value.ToString) = False) Then
	MsgBox(("Il valore " & _
				(Value.ToString & (" non e' un valore ammesso nel combo associato alla colonna Estensione della tabella 760_352"))))
Else
                Me.SetField(Me(Me.dt760_352.EstensioneColumn), Value, Me.dt760_352.EstensioneColumn.ColumnName)
End If

End Set
End Property

Public Property Comma_Num() As String
Get
            Return Me.GetFieldString(Me(Me.dt760_352.Comma_NumColumn), Me.dt760_352.Comma_NumColumn.ColumnName)
End Get
Set(ByVal Value As String)
            Me.SetField(Me(Me.dt760_352.Comma_NumColumn), Value, Me.dt760_352.Comma_NumColumn.ColumnName)
End Set
End Property

Public Property Comma_Est() As Short
Get
            Return Me.GetFieldShort(Me(Me.dt760_352.Comma_EstColumn), Me.dt760_352.Comma_EstColumn.ColumnName)
End Get
Set(ByVal Value As Short)
If (("0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15|16|17|18|19|20|21|22|23|24|25|26|27|28|29|30|31").Contains(Value.ToString) = False) Then
	MsgBox(("Il valore " & _
				(Value.ToString & (" non e' un valore ammesso nel combo associato alla colonna Comma_Est della tabella 760_352"))))
Else
                Me.SetField(Me(Me.dt760_352.Comma_EstColumn), Value, Me.dt760_352.Comma_EstColumn.ColumnName)
End If

End Set
End Property

Public Property Comma_Let() As String
Get
            Return Me.GetFieldString(Me(Me.dt760_352.Comma_LetColumn), Me.dt760_352.Comma_LetColumn.ColumnName)
End Get
Set(ByVal Value As String)
            Me.SetField(Me(Me.dt760_352.Comma_LetColumn), Value, Me.dt760_352.Comma_LetColumn.ColumnName)
End Set
End Property

Public Property CodCar() As String
Get
            Return Me.GetFieldString(Me(Me.dt760_352.CodCarColumn), Me.dt760_352.CodCarColumn.ColumnName)
End Get
Set(ByVal Value As String)
            Me.SetField(Me(Me.dt760_352.CodCarColumn), Value, Me.dt760_352.CodCarColumn.ColumnName)
End Set
End Property

Public Property CodAtt() As String
Get
            Return Me.GetFieldString(Me(Me.dt760_352.CodAttColumn), Me.dt760_352.CodAttColumn.ColumnName)
End Get
Set(ByVal Value As String)
            Me.SetField(Me(Me.dt760_352.CodAttColumn), Value, Me.dt760_352.CodAttColumn.ColumnName)
End Set
End Property

Public Property Settore() As Short
Get
            Return Me.GetFieldShort(Me(Me.dt760_352.SettoreColumn), Me.dt760_352.SettoreColumn.ColumnName)
End Get
Set(ByVal Value As Short)
If (("0|1|2|3|4|5").Contains(Value.ToString) = False) Then
	MsgBox(("Il valore " & _
				(Value.ToString & (" non e' un valore ammesso nel combo associato alla colonna Settore della tabella 760_352"))))
Else
                Me.SetField(Me(Me.dt760_352.SettoreColumn), Value, Me.dt760_352.SettoreColumn.ColumnName)
End If

End Set
End Property

Public Property TipoSIEG() As Short
Get
            Return Me.GetFieldShort(Me(Me.dt760_352.TipoSIEGColumn), Me.dt760_352.TipoSIEGColumn.ColumnName)
End Get
Set(ByVal Value As Short)
If (("0|1|2|3|4|5|6|7|8|9|10|11|12|13").Contains(Value.ToString) = False) Then
	MsgBox(("Il valore " & _
				(Value.ToString & (" non e' un valore ammesso nel combo associato alla colonna TipoSIEG della tabella 760_352"))))
Else
                Me.SetField(Me(Me.dt760_352.TipoSIEGColumn), Value, Me.dt760_352.TipoSIEGColumn.ColumnName)
End If

End Set
End Property

Public Property DataIni() As String
Get
            Return Me.GetFieldString(Me(Me.dt760_352.DataIniColumn), Me.dt760_352.DataIniColumn.ColumnName)
End Get
Set(ByVal Value As String)
            Me.SetField(Me(Me.dt760_352.DataIniColumn), Value, Me.dt760_352.DataIniColumn.ColumnName)
End Set
End Property

Public Property DataFin() As String
Get
            Return Me.GetFieldString(Me(Me.dt760_352.DataFinColumn), Me.dt760_352.DataFinColumn.ColumnName)
End Get
Set(ByVal Value As String)
            Me.SetField(Me(Me.dt760_352.DataFinColumn), Value, Me.dt760_352.DataFinColumn.ColumnName)
End Set
End Property

Public Property CodReg() As String
Get
            Return Me.GetFieldString(Me(Me.dt760_352.CodRegColumn), Me.dt760_352.CodRegColumn.ColumnName)
End Get
Set(ByVal Value As String)
            Me.SetField(Me(Me.dt760_352.CodRegColumn), Value, Me.dt760_352.CodRegColumn.ColumnName)
End Set
End Property

Public Property CodCom() As String
Get
            Return Me.GetFieldString(Me(Me.dt760_352.CodComColumn), Me.dt760_352.CodComColumn.ColumnName)
End Get
Set(ByVal Value As String)
            Me.SetField(Me(Me.dt760_352.CodComColumn), Value, Me.dt760_352.CodComColumn.ColumnName)
End Set
End Property

Public Property TipologiaCosti() As Short
Get
            Return Me.GetFieldShort(Me(Me.dt760_352.TipologiaCostiColumn), Me.dt760_352.TipologiaCostiColumn.ColumnName)
End Get
Set(ByVal Value As Short)
If (("0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15|16|17|18|19|20|31").Contains(Value.ToString) = False) Then
	MsgBox(("Il valore " & _
				(Value.ToString & (" non e' un valore ammesso nel combo associato alla colonna TipologiaCosti della tabella 760_352"))))
Else
                Me.SetField(Me(Me.dt760_352.TipologiaCostiColumn), Value, Me.dt760_352.TipologiaCostiColumn.ColumnName)
End If

End Set
End Property

Public Property CostiAgev() As Long
Get
            Return Me.GetFieldlong(Me(Me.dt760_352.CostiAgevColumn), Me.dt760_352.CostiAgevColumn.ColumnName, False)
End Get
Set(ByVal Value As Long)
            Me.SetField(Me(Me.dt760_352.CostiAgevColumn), Value, Me.dt760_352.CostiAgevColumn.ColumnName)
End Set
End Property

Public ReadOnly Property CostiAgev(ByVal bolNegative As Boolean) As Long
Get
            Return Me.GetFieldlong(Me(Me.dt760_352.CostiAgevColumn), Me.dt760_352.CostiAgevColumn.ColumnName, bolNegative)
End Get
End Property

Public Property IntAiuto() As Decimal
Get
            Return Me.GetFieldDec(Me(Me.dt760_352.IntAiutoColumn), Me.dt760_352.IntAiutoColumn.ColumnName, False)
End Get
Set(ByVal Value As Decimal)
            Me.SetField(Me(Me.dt760_352.IntAiutoColumn), Value, Me.dt760_352.IntAiutoColumn.ColumnName)
End Set
End Property

Public ReadOnly Property IntAiuto(ByVal bolNegative As Boolean) As Decimal
Get
            Return Me.GetFieldDec(Me(Me.dt760_352.IntAiutoColumn), Me.dt760_352.IntAiutoColumn.ColumnName, bolNegative)
End Get
End Property

Public Property ImpAiutoSpet() As Long
Get
            Return Me.GetFieldlong(Me(Me.dt760_352.ImpAiutoSpetColumn), Me.dt760_352.ImpAiutoSpetColumn.ColumnName, False)
End Get
Set(ByVal Value As Long)
            Me.SetField(Me(Me.dt760_352.ImpAiutoSpetColumn), Value, Me.dt760_352.ImpAiutoSpetColumn.ColumnName)
End Set
End Property

Public ReadOnly Property ImpAiutoSpet(ByVal bolNegative As Boolean) As Long
Get
            Return Me.GetFieldlong(Me(Me.dt760_352.ImpAiutoSpetColumn), Me.dt760_352.ImpAiutoSpetColumn.ColumnName, bolNegative)
End Get
End Property

Public Property Sys_NumArc() As String
Get
            Return Me.GetFieldString(Me(Me.dt760_352.Sys_NumArcColumn), Me.dt760_352.Sys_NumArcColumn.ColumnName)
End Get
Set(ByVal Value As String)
            Me.SetField(Me(Me.dt760_352.Sys_NumArcColumn), Value, Me.dt760_352.Sys_NumArcColumn.ColumnName)
End Set
End Property

Public Property Sys_Identity() As Integer
Get
            Return Me.GetFieldInt(Me(Me.dt760_352.Sys_IdentityColumn), Me.dt760_352.Sys_IdentityColumn.ColumnName)
End Get
Set(ByVal Value As Integer)
            Me.SetField(Me(Me.dt760_352.Sys_IdentityColumn), Value, Me.dt760_352.Sys_IdentityColumn.ColumnName)
End Set
End Property

Public Property Sys_NumDic() As Integer
Get
            Return Me.GetFieldInt(Me(Me.dt760_352.Sys_NumDicColumn), Me.dt760_352.Sys_NumDicColumn.ColumnName)
End Get
Set(ByVal Value As Integer)
            Me.SetField(Me(Me.dt760_352.Sys_NumDicColumn), Value, Me.dt760_352.Sys_NumDicColumn.ColumnName)
End Set
End Property

End Class

End Class
