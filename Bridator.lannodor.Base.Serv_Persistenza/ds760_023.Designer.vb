Option Strict Off
Option Explicit On

<System.Serializable(), System.Diagnostics.DebuggerStepThrough()>  _
Partial Public Class ds760_023
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Private dt760_023 As _760_023DataTable
    
    Public Sub New()
        MyBase.New
        InitClass
    End Sub
    
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If (Not (strSchema) Is Nothing) Then
            Dim ds As System.Data.DataSet = New System.Data.DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("760_023")) Is Nothing) Then
                Me.Tables.Add(New _760_023DataTable(ds.Tables("760_023")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            InitVars
        Else
            InitClass
        End If
        Me.GetSerializationData(info, context)
    End Sub
    
    Friend Sub InitVars()
        Me.dt760_023 = CType(Me.Tables("760_023"),_760_023DataTable)
        If (Not (Me.dt760_023) Is Nothing) Then
            Me.dt760_023.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "ds760_023"
        Me.EnforceConstraints = true
        Me.dt760_023 = New _760_023DataTable()
        Me.Tables.Add(Me.dt760_023)
    End Sub
    
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    Public Overloads Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim table as System.Data.DataTable
        For Each table in Me.Tables
            If (object.Equals(table.GetType(), objtype)) Then
                Return Ctype(Table, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next
        Return Nothing
    End Function
    
    Public ReadOnly Property _760_023() As _760_023DataTable
        Get
            Return Me.dt760_023
        End Get
    End Property
    
    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln as ds760_023 = CType(MyBase.Clone,ds760_023)
        cln.InitVars
        Return cln
    End Function
    
    <System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _760_023DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        Private dcFLAG As System.Data.DataColumn
        
        Private dcDatVar As System.Data.DataColumn
        
        Private dcOraVar As System.Data.DataColumn
        
        Private dcFlagEdit As System.Data.DataColumn
        
        Private dcChiavePadre As System.Data.DataColumn
        
        Private dcChiaveCustom As System.Data.DataColumn
        
        Private dcForzaQuadro As System.Data.DataColumn
        
        Private dcCalc_Q As System.Data.DataColumn
        
        Private dcQ1 As System.Data.DataColumn
        
        Private dcPlusvCaf As System.Data.DataColumn
        
        Private dcTotPlusv As System.Data.DataColumn
        
        Private dcImpSosDov As System.Data.DataColumn
        
        Private dcCredImpr As System.Data.DataColumn
        
        Private dcQ6 As System.Data.DataColumn
        
        Private dcImpSosDeb_I As System.Data.DataColumn
        
        Private dcEccIres As System.Data.DataColumn
        
        Private dcImpSosVers As System.Data.DataColumn
        
        Private dcQ9Plusv As System.Data.DataColumn
        
        Private dcQ9Min As System.Data.DataColumn
        
        Private dcQ9Impon As System.Data.DataColumn
        
        Private dcQ9Perd As System.Data.DataColumn
        
        Private dcQ9PerdPiena As System.Data.DataColumn
        
        Private dcQ9ImponNetto As System.Data.DataColumn
        
        Private dcQ9Imposta As System.Data.DataColumn
        
        Private dcQ9NumRate As System.Data.DataColumn
        
        Private dcQ9RataAnn As System.Data.DataColumn
        
        Private dcQ9IIRata As System.Data.DataColumn
        
        Private dcQ9IIRataInt As System.Data.DataColumn
        
        Private dcQ9IIRataTot As System.Data.DataColumn
        
        Private dcQ9IIIRata As System.Data.DataColumn
        
        Private dcQ9IIIRataInt As System.Data.DataColumn
        
        Private dcQ9IIIRataTot As System.Data.DataColumn
        
        Private dcQ9IVRata As System.Data.DataColumn
        
        Private dcQ9IVRataInt As System.Data.DataColumn
        
        Private dcQ9IVRataTot As System.Data.DataColumn
        
        Private dcQ9VRata As System.Data.DataColumn
        
        Private dcQ9VRataInt As System.Data.DataColumn
        
        Private dcQ9VRataTot As System.Data.DataColumn
        
        Private dcQ10c1 As System.Data.DataColumn
        
        Private dcQ10c2 As System.Data.DataColumn
        
        Private dcNumMod_III As System.Data.DataColumn
        
        Private dcQ13c1 As System.Data.DataColumn
        
        Private dcQ13c2 As System.Data.DataColumn
        
        Private dcQ14NumRate As System.Data.DataColumn
        
        Private dcQ14 As System.Data.DataColumn
        
        Private dcQ14IIRata As System.Data.DataColumn
        
        Private dcQ14IIRataInt As System.Data.DataColumn
        
        Private dcQ14IIRataTot As System.Data.DataColumn
        
        Private dcQ14IIIRata As System.Data.DataColumn
        
        Private dcQ14IIIRataInt As System.Data.DataColumn
        
        Private dcQ14IIIRataTot As System.Data.DataColumn
        
        Private dcQ14IVRata As System.Data.DataColumn
        
        Private dcQ14IVRataInt As System.Data.DataColumn
        
        Private dcQ14IVRataTot As System.Data.DataColumn
        
        Private dcQ14VRata As System.Data.DataColumn
        
        Private dcQ14VRataInt As System.Data.DataColumn
        
        Private dcQ14VRataTot As System.Data.DataColumn
        
        Private dcQ15c1 As System.Data.DataColumn
        
        Private dcQ15c2 As System.Data.DataColumn
        
        Private dcQ15c3 As System.Data.DataColumn
        
        Private dcQ15c4 As System.Data.DataColumn
        
        Private dcQ15c5 As System.Data.DataColumn
        
        Private dcQ15c6 As System.Data.DataColumn
        
        Private dcQ15c7 As System.Data.DataColumn
        
        Private dcQ16c3 As System.Data.DataColumn
        
        Private dcQ16c4 As System.Data.DataColumn
        
        Private dcQ16c5 As System.Data.DataColumn
        
        Private dcQ16c6 As System.Data.DataColumn
        
        Private dcQ16c7 As System.Data.DataColumn
        
        Private dcQ17c1 As System.Data.DataColumn
        
        Private dcQ17c2 As System.Data.DataColumn
        
        Private dcQ17c3 As System.Data.DataColumn
        
        Private dcQ17c4 As System.Data.DataColumn
        
        Private dcQ17c5 As System.Data.DataColumn
        
        Private dcQ17c6 As System.Data.DataColumn
        
        Private dcQ17c7 As System.Data.DataColumn
        
        Private dcQ18c1 As System.Data.DataColumn
        
        Private dcQ18c2 As System.Data.DataColumn
        
        Private dcQ18c3 As System.Data.DataColumn
        
        Private dcQ18c4 As System.Data.DataColumn
        
        Private dcQ18c5 As System.Data.DataColumn
        
        Private dcQ18ImpSost As System.Data.DataColumn
        
        Private dcQ18ImpSostPrec As System.Data.DataColumn
        
        Private dcQ18RiallIAS As System.Data.DataColumn
        
        Private dcQ18RiallIAS_Prec As System.Data.DataColumn
        
        Private dcQ19 As System.Data.DataColumn
        
        Private dcQ19IIRata As System.Data.DataColumn
        
        Private dcQ19IIRataInt As System.Data.DataColumn
        
        Private dcQ19IIRataTot As System.Data.DataColumn
        
        Private dcQ19IIIRata As System.Data.DataColumn
        
        Private dcQ19IIIRataInt As System.Data.DataColumn
        
        Private dcQ19IIIRataTot As System.Data.DataColumn
        
        Private dcQ19IAS As System.Data.DataColumn
        
        Private dcQ20Imponibile As System.Data.DataColumn
        
        Private dcQ20Imposta As System.Data.DataColumn
        
        Private dcQ21c1 As System.Data.DataColumn
        
        Private dcQ21c2 As System.Data.DataColumn
        
        Private dcQ21c3 As System.Data.DataColumn
        
        Private dcQ21c4 As System.Data.DataColumn
        
        Private dcQ21c5 As System.Data.DataColumn
        
        Private dcQ22c1 As System.Data.DataColumn
        
        Private dcQ22c2 As System.Data.DataColumn
        
        Private dcQ22c3 As System.Data.DataColumn
        
        Private dcQ22c5 As System.Data.DataColumn
        
        Private dcQ23 As System.Data.DataColumn
        
        Private dcQ24 As System.Data.DataColumn
        
        Private dcQ24IIRata As System.Data.DataColumn
        
        Private dcQ24IIRataInt As System.Data.DataColumn
        
        Private dcQ24IIRataTot As System.Data.DataColumn
        
        Private dcQ24IIIRata As System.Data.DataColumn
        
        Private dcQ24IIIRataInt As System.Data.DataColumn
        
        Private dcQ24IIIRataTot As System.Data.DataColumn
        
        Private dcQ25c1 As System.Data.DataColumn
        
        Private dcQ25c2 As System.Data.DataColumn
        
        Private dcQ25c3 As System.Data.DataColumn
        
        Private dcQ25c4 As System.Data.DataColumn
        
        Private dcQ25c5 As System.Data.DataColumn
        
        Private dcQ25c6 As System.Data.DataColumn
        
        Private dcNumMod_VIB As System.Data.DataColumn
        
        Private dcTotImpVI_Ires As System.Data.DataColumn
        
        Private dcTotImpVI_Irap As System.Data.DataColumn
        
        Private dcQ28SaldoIres As System.Data.DataColumn
        
        Private dcQ28ImpIres As System.Data.DataColumn
        
        Private dcQ28c3 As System.Data.DataColumn
        
        Private dcQ28c4 As System.Data.DataColumn
        
        Private dcQ28SaldoIrap As System.Data.DataColumn
        
        Private dcQ28AliqIrap As System.Data.DataColumn
        
        Private dcQ28ImpIrap As System.Data.DataColumn
        
        Private dcQ28AliqMaggIrap As System.Data.DataColumn
        
        Private dcQ28ImpMaggIrap As System.Data.DataColumn
        
        Private dcQ28Tot As System.Data.DataColumn
        
        Private dcQ33c1 As System.Data.DataColumn
        
        Private dcQ33c2 As System.Data.DataColumn
        
        Private dcQ34c1 As System.Data.DataColumn
        
        Private dcQ34c2 As System.Data.DataColumn
        
        Private dcQ35 As System.Data.DataColumn
        
        Private dcNumMod_Q36 As System.Data.DataColumn
        
        Private dcConf As System.Data.DataColumn
        
        Private dcQ37c1 As System.Data.DataColumn
        
        Private dcQ37c2 As System.Data.DataColumn
        
        Private dcNumMod_Q38 As System.Data.DataColumn
        
        Private dcQ38Tot As System.Data.DataColumn
        
        Private dcNumMod_AltE As System.Data.DataColumn
        
        Private dcQ42c1 As System.Data.DataColumn
        
        Private dcQ42c2 As System.Data.DataColumn
        
        Private dcQ48EccPrecMan As System.Data.DataColumn
        
        Private dcQ48RV66 As System.Data.DataColumn
        
        Private dcQ48EccPrec As System.Data.DataColumn
        
        Private dcQ48EccF24 As System.Data.DataColumn
        
        Private dcQ48IAccdovuto As System.Data.DataColumn
        
        Private dcQ48IAccver As System.Data.DataColumn
        
        Private dcQ48IIAccdovuto As System.Data.DataColumn
        
        Private dcQ48IIAccver As System.Data.DataColumn
        
        Private dcQ48Acc As System.Data.DataColumn
        
        Private dcQ48ImpCre As System.Data.DataColumn
        
        Private dcQ49Redd As System.Data.DataColumn
        
        Private dcQ49Imposta As System.Data.DataColumn
        
        Private dcQ49EccPrecMan As System.Data.DataColumn
        
        Private dcQ49RV66 As System.Data.DataColumn
        
        Private dcQ49EccPrec As System.Data.DataColumn
        
        Private dcQ49EccF24 As System.Data.DataColumn
        
        Private dcQ49IAccdovuto As System.Data.DataColumn
        
        Private dcQ49IAccver As System.Data.DataColumn
        
        Private dcQ49IIAccdovuto As System.Data.DataColumn
        
        Private dcQ49IIAccver As System.Data.DataColumn
        
        Private dcQ49Acconto As System.Data.DataColumn
        
        Private dcQ49ImpDeb As System.Data.DataColumn
        
        Private dcQ49ImpCre As System.Data.DataColumn
        
        Private dcQ50c1 As System.Data.DataColumn
        
        Private dcQ50c2 As System.Data.DataColumn
        
        Private dcQ50c3 As System.Data.DataColumn
        
        Private dcQ51c2 As System.Data.DataColumn
        
        Private dcQ51c3 As System.Data.DataColumn
        
        Private dcQ52c3 As System.Data.DataColumn
        
        Private dcQ52c4 As System.Data.DataColumn
        
        Private dcQ52IIRata As System.Data.DataColumn
        
        Private dcQ52IIRataInt As System.Data.DataColumn
        
        Private dcQ52IIRataTot As System.Data.DataColumn
        
        Private dcQ52IIIRata As System.Data.DataColumn
        
        Private dcQ52IIIRataInt As System.Data.DataColumn
        
        Private dcQ52IIIRataTot As System.Data.DataColumn
        
        Private dcQ53c1 As System.Data.DataColumn
        
        Private dcQ53c2 As System.Data.DataColumn
        
        Private dcQ53NoComp As System.Data.DataColumn
        
        Private dcQ53c3 As System.Data.DataColumn
        
        Private dcNumMod_Q58 As System.Data.DataColumn
        
        Private dcQ58_Imposta As System.Data.DataColumn
        
        Private dcQ58_RataI As System.Data.DataColumn
        
        Private dcQ58_RataII As System.Data.DataColumn
        
        Private dcQ58_RataIII As System.Data.DataColumn
        
        Private dcQ58_RataI_2 As System.Data.DataColumn
        
        Private dcQ58_RataII_2 As System.Data.DataColumn
        
        Private dcQ58_RataIII_2 As System.Data.DataColumn
        
        Private dcNumMod_Q60 As System.Data.DataColumn
        
        Private dcQ60_Imposta As System.Data.DataColumn
        
        Private dcQ60_RataI As System.Data.DataColumn
        
        Private dcQ60_RataII As System.Data.DataColumn
        
        Private dcQ60_RataIII As System.Data.DataColumn
        
        Private dcQ60_RataI_2 As System.Data.DataColumn
        
        Private dcQ60_RataII_2 As System.Data.DataColumn
        
        Private dcQ60_RataIII_2 As System.Data.DataColumn
        
        Private dcNumMod_XIX As System.Data.DataColumn
        
        Private dcQ69ImpCod1 As System.Data.DataColumn
        
        Private dcProventiNoleggio As System.Data.DataColumn
        
        Private dcImpostaNoleggio As System.Data.DataColumn
        
        Private dcQ86Imponibile As System.Data.DataColumn
        
        Private dcQ86Imposta As System.Data.DataColumn
        
        Private dcQ87Imponibile As System.Data.DataColumn
        
        Private dcQ87Imposta As System.Data.DataColumn
        
        Private dcQ88Imponibile As System.Data.DataColumn
        
        Private dcQ88Imposta As System.Data.DataColumn
        
        Private dcQ89Imponibile As System.Data.DataColumn
        
        Private dcQ89Imposta As System.Data.DataColumn
        
        Private dcQ90Imponibile As System.Data.DataColumn
        
        Private dcQ90Imposta As System.Data.DataColumn
        
        Private dcQ91Imponibile As System.Data.DataColumn
        
        Private dcQ91Imposta As System.Data.DataColumn
        
        Private dcQ92Imponibile As System.Data.DataColumn
        
        Private dcQ92NumRata As System.Data.DataColumn
        
        Private dcQ92IRata As System.Data.DataColumn
        
        Private dcQ92IIRata As System.Data.DataColumn
        
        Private dcQ92IIIRata As System.Data.DataColumn
        
        Private dcQ92IVRata As System.Data.DataColumn
        
        Private dcQ92VRata As System.Data.DataColumn
        
        Private dcQ92VIRata As System.Data.DataColumn
        
        Private dcQ93Imponibile As System.Data.DataColumn
        
        Private dcQ93Imposta As System.Data.DataColumn
        
        Private dcQ93NumRata As System.Data.DataColumn
        
        Private dcQ93IRata As System.Data.DataColumn
        
        Private dcQ93IIRata As System.Data.DataColumn
        
        Private dcQ93IIIRata As System.Data.DataColumn
        
        Private dcQ93IVRata As System.Data.DataColumn
        
        Private dcQ93VRata As System.Data.DataColumn
        
        Private dcQ93VIRata As System.Data.DataColumn
        
        Private dcQ94ValNor As System.Data.DataColumn
        
        Private dcQ94CosFis As System.Data.DataColumn
        
        Private dcQ94Differ As System.Data.DataColumn
        
        Private dcQ95ValNor As System.Data.DataColumn
        
        Private dcQ95CosFis As System.Data.DataColumn
        
        Private dcQ95Differ As System.Data.DataColumn
        
        Private dcQ96Impon As System.Data.DataColumn
        
        Private dcQ96SocNoOp As System.Data.DataColumn
        
        Private dcQ96ImpSos As System.Data.DataColumn
        
        Private dcQ97Impon As System.Data.DataColumn
        
        Private dcQ97ImpSos As System.Data.DataColumn
        
        Private dcNumMod_XXV As System.Data.DataColumn
        
        Private dcQ101c1 As System.Data.DataColumn
        
        Private dcQ101c2 As System.Data.DataColumn
        
        Private dcQ105c1 As System.Data.DataColumn
        
        Private dcQ105c2 As System.Data.DataColumn
        
        Private dcQ105c3 As System.Data.DataColumn
        
        Private dcQ105c4 As System.Data.DataColumn
        
        Private dcQ106PatrNetto As System.Data.DataColumn
        
        Private dcQ106ContrIRES As System.Data.DataColumn
        
        Private dcSys_NumArc As System.Data.DataColumn
        
        Private dcSys_Identity As System.Data.DataColumn
        
        Private dcSys_NumDic As System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("760_023")
            Me.InitClass
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub
        
        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub
        
    End Class
    
End Class
