Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds760_156
    Inherits DataSetBase
    
    Private dt760_156 As _760_156DataTable
    
    Public Sub New()
        MyBase.New
        Me.InitClass
    End Sub
    
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim strSchema As String
        'Determine whether a schema was serialized
        strSchema = CType(info.GetValue("XmlSchema", GetType(System.String)),String)
        If (Not (strSchema) Is Nothing) Then
            'Get the schema into a DataSet
            Dim ds As New System.Data.DataSet
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("760_156")) Is Nothing) Then
                Me.Tables.Add(New _760_156DataTable(ds.Tables("760_156")))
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
        Me.dt760_156 = CType(Me.Tables("760_156"),_760_156DataTable)
        If (Not (Me.dt760_156) Is Nothing) Then
            Me.dt760_156.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "ds760_156"
        Me.EnforceConstraints = True
        Me.dt760_156 = New _760_156DataTable
        Me.Tables.Add(Me.dt760_156)
    End Sub
    
    Protected Overrides Function ShouldSerializeTables () As Boolean
        Return false
    End Function
    
    Protected Overrides Function ShouldSerializeRelations () As Boolean
        Return false
    End Function
    
    Public Function GetTabellaByType(objtype As Type) As DataTableBase
        Dim objtab As DataTable
        For Each objtab In Tables
            If objtab.GetType.Equals(objtype) Then
                Return DirectCast(objtab, DataTableBase)
            End If
        Next
        Return Nothing
    End Function
    
    Public ReadOnly Property _760_156() As _760_156DataTable
        Get
            Return Me.dt760_156
        End Get
    End Property
    
    Public Overrides Function Clone() As DataSet
        Dim ret As ds760_156 = CType(MyBase.Clone,ds760_156)
        ret.InitVars
        Return ret
    End Function
    
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _760_156DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
        
        Private dcFLAG As DataColumn
        
        Private dcDatVar As DataColumn
        
        Private dcOraVar As DataColumn
        
        Private dcFlagEdit As DataColumn
        
        Private dcChiavePadreDic As DataColumn
        
        Private dcChiavePadreCustom As DataColumn
        
        Private dcChiaveCustom As DataColumn
        
        Private dcAnnota1 As DataColumn
        
        Private dcAnnota2 As DataColumn
        
        Private dcAnnota3 As DataColumn
        
        Private dcAnnota4 As DataColumn
        
        Private dcAnnota5 As DataColumn
        
        Private dcAnnota6 As DataColumn
        
        Private dcAnnota7 As DataColumn
        
        Private dcAnnota8 As DataColumn
        
        Private dcAnnota9 As DataColumn
        
        Private dcAnnota10 As DataColumn
        
        Private dcAnnota11 As DataColumn
        
        Private dcAnnota12 As DataColumn
        
        Private dcAnnota13 As DataColumn
        
        Private dcAnnota14 As DataColumn
        
        Private dcAnnota15 As DataColumn
        
        Private dcAnnota16 As DataColumn
        
        Private dcAnnota17 As DataColumn
        
        Private dcAnnota18 As DataColumn
        
        Private dcAnnota19 As DataColumn
        
        Private dcAnnota20 As DataColumn
        
        Private dcAnnota21 As DataColumn
        
        Private dcAnnota22 As DataColumn
        
        Private dcAnnota23 As DataColumn
        
        Private dcAnnota24 As DataColumn
        
        Private dcAnnota25 As DataColumn
        
        Private dcAnnota26 As DataColumn
        
        Private dcAnnota27 As DataColumn
        
        Private dcAnnota28 As DataColumn
        
        Private dcAnnota29 As DataColumn
        
        Private dcAnnota30 As DataColumn
        
        Private dcAnnota31 As DataColumn
        
        Private dcAnnota32 As DataColumn
        
        Private dcAnnota33 As DataColumn
        
        Private dcAnnota34 As DataColumn
        
        Private dcAnnota35 As DataColumn
        
        Private dcAnnota36 As DataColumn
        
        Private dcAnnota37 As DataColumn
        
        Private dcAnnota38 As DataColumn
        
        Private dcAnnota39 As DataColumn
        
        Private dcAnnota40 As DataColumn
        
        Private dcAnnota41 As DataColumn
        
        Private dcAnnota42 As DataColumn
        
        Private dcAnnota43 As DataColumn
        
        Private dcAnnota44 As DataColumn
        
        Private dcAnnota45 As DataColumn
        
        Private dcAnnota46 As DataColumn
        
        Private dcAnnota47 As DataColumn
        
        Private dcAnnota48 As DataColumn
        
        Private dcAnnota49 As DataColumn
        
        Private dcAnnota50 As DataColumn
        
        Private dcAnnota51 As DataColumn
        
        Private dcAnnota52 As DataColumn
        
        Private dcAnnota53 As DataColumn
        
        Private dcAnnota54 As DataColumn
        
        Private dcAnnota55 As DataColumn
        
        Private dcAnnota56 As DataColumn
        
        Private dcAnnota57 As DataColumn
        
        Private dcAnnota58 As DataColumn
        
        Private dcAnnota59 As DataColumn
        
        Private dcAnnota60 As DataColumn
        
        Private dcSys_NumArc As DataColumn
        
        Private dcSys_Identity As DataColumn
        
        Private dcSys_NumDic As DataColumn
        
        Friend Sub New()
            MyBase.New("760_156")
            Me.InitClass
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub
        
        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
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
            Me.dcAnnota1 = Me.Columns("Annota1")
            Me.dcAnnota2 = Me.Columns("Annota2")
            Me.dcAnnota3 = Me.Columns("Annota3")
            Me.dcAnnota4 = Me.Columns("Annota4")
            Me.dcAnnota5 = Me.Columns("Annota5")
            Me.dcAnnota6 = Me.Columns("Annota6")
            Me.dcAnnota7 = Me.Columns("Annota7")
            Me.dcAnnota8 = Me.Columns("Annota8")
            Me.dcAnnota9 = Me.Columns("Annota9")
            Me.dcAnnota10 = Me.Columns("Annota10")
            Me.dcAnnota11 = Me.Columns("Annota11")
            Me.dcAnnota12 = Me.Columns("Annota12")
            Me.dcAnnota13 = Me.Columns("Annota13")
            Me.dcAnnota14 = Me.Columns("Annota14")
            Me.dcAnnota15 = Me.Columns("Annota15")
            Me.dcAnnota16 = Me.Columns("Annota16")
            Me.dcAnnota17 = Me.Columns("Annota17")
            Me.dcAnnota18 = Me.Columns("Annota18")
            Me.dcAnnota19 = Me.Columns("Annota19")
            Me.dcAnnota20 = Me.Columns("Annota20")
            Me.dcAnnota21 = Me.Columns("Annota21")
            Me.dcAnnota22 = Me.Columns("Annota22")
            Me.dcAnnota23 = Me.Columns("Annota23")
            Me.dcAnnota24 = Me.Columns("Annota24")
            Me.dcAnnota25 = Me.Columns("Annota25")
            Me.dcAnnota26 = Me.Columns("Annota26")
            Me.dcAnnota27 = Me.Columns("Annota27")
            Me.dcAnnota28 = Me.Columns("Annota28")
            Me.dcAnnota29 = Me.Columns("Annota29")
            Me.dcAnnota30 = Me.Columns("Annota30")
            Me.dcAnnota31 = Me.Columns("Annota31")
            Me.dcAnnota32 = Me.Columns("Annota32")
            Me.dcAnnota33 = Me.Columns("Annota33")
            Me.dcAnnota34 = Me.Columns("Annota34")
            Me.dcAnnota35 = Me.Columns("Annota35")
            Me.dcAnnota36 = Me.Columns("Annota36")
            Me.dcAnnota37 = Me.Columns("Annota37")
            Me.dcAnnota38 = Me.Columns("Annota38")
            Me.dcAnnota39 = Me.Columns("Annota39")
            Me.dcAnnota40 = Me.Columns("Annota40")
            Me.dcAnnota41 = Me.Columns("Annota41")
            Me.dcAnnota42 = Me.Columns("Annota42")
            Me.dcAnnota43 = Me.Columns("Annota43")
            Me.dcAnnota44 = Me.Columns("Annota44")
            Me.dcAnnota45 = Me.Columns("Annota45")
            Me.dcAnnota46 = Me.Columns("Annota46")
            Me.dcAnnota47 = Me.Columns("Annota47")
            Me.dcAnnota48 = Me.Columns("Annota48")
            Me.dcAnnota49 = Me.Columns("Annota49")
            Me.dcAnnota50 = Me.Columns("Annota50")
            Me.dcAnnota51 = Me.Columns("Annota51")
            Me.dcAnnota52 = Me.Columns("Annota52")
            Me.dcAnnota53 = Me.Columns("Annota53")
            Me.dcAnnota54 = Me.Columns("Annota54")
            Me.dcAnnota55 = Me.Columns("Annota55")
            Me.dcAnnota56 = Me.Columns("Annota56")
            Me.dcAnnota57 = Me.Columns("Annota57")
            Me.dcAnnota58 = Me.Columns("Annota58")
            Me.dcAnnota59 = Me.Columns("Annota59")
            Me.dcAnnota60 = Me.Columns("Annota60")
            Me.dcSys_NumArc = Me.Columns("Sys_NumArc")
            Me.dcSys_Identity = Me.Columns("Sys_Identity")
            Me.dcSys_NumDic = Me.Columns("Sys_NumDic")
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
            Me.dcAnnota1 = New DataColumn("Annota1", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota1.MaxLength = 60
            Me.Columns.Add(Me.dcAnnota1)
            Me.dcAnnota2 = New DataColumn("Annota2", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota2.MaxLength = 60
            Me.Columns.Add(Me.dcAnnota2)
            Me.dcAnnota3 = New DataColumn("Annota3", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota3.MaxLength = 60
            Me.Columns.Add(Me.dcAnnota3)
            Me.dcAnnota4 = New DataColumn("Annota4", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota4.MaxLength = 60
            Me.Columns.Add(Me.dcAnnota4)
            Me.dcAnnota5 = New DataColumn("Annota5", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota5.MaxLength = 60
            Me.Columns.Add(Me.dcAnnota5)
            Me.dcAnnota6 = New DataColumn("Annota6", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota6.MaxLength = 60
            Me.Columns.Add(Me.dcAnnota6)
            Me.dcAnnota7 = New DataColumn("Annota7", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota7.MaxLength = 60
            Me.Columns.Add(Me.dcAnnota7)
            Me.dcAnnota8 = New DataColumn("Annota8", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota8.MaxLength = 60
            Me.Columns.Add(Me.dcAnnota8)
            Me.dcAnnota9 = New DataColumn("Annota9", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota9.MaxLength = 60
            Me.Columns.Add(Me.dcAnnota9)
            Me.dcAnnota10 = New DataColumn("Annota10", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota10.MaxLength = 60
            Me.Columns.Add(Me.dcAnnota10)
            Me.dcAnnota11 = New DataColumn("Annota11", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota11.MaxLength = 60
            Me.Columns.Add(Me.dcAnnota11)
            Me.dcAnnota12 = New DataColumn("Annota12", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota12.MaxLength = 60
            Me.Columns.Add(Me.dcAnnota12)
            Me.dcAnnota13 = New DataColumn("Annota13", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota13.MaxLength = 60
            Me.Columns.Add(Me.dcAnnota13)
            Me.dcAnnota14 = New DataColumn("Annota14", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota14.MaxLength = 60
            Me.Columns.Add(Me.dcAnnota14)
            Me.dcAnnota15 = New DataColumn("Annota15", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota15.MaxLength = 60
            Me.Columns.Add(Me.dcAnnota15)
            Me.dcAnnota16 = New DataColumn("Annota16", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota16.MaxLength = 60
            Me.Columns.Add(Me.dcAnnota16)
            Me.dcAnnota17 = New DataColumn("Annota17", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota17.MaxLength = 60
            Me.Columns.Add(Me.dcAnnota17)
            Me.dcAnnota18 = New DataColumn("Annota18", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota18.MaxLength = 60
            Me.Columns.Add(Me.dcAnnota18)
            Me.dcAnnota19 = New DataColumn("Annota19", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota19.MaxLength = 60
            Me.Columns.Add(Me.dcAnnota19)
            Me.dcAnnota20 = New DataColumn("Annota20", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota20.MaxLength = 60
            Me.Columns.Add(Me.dcAnnota20)
            Me.dcAnnota21 = New DataColumn("Annota21", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota21.MaxLength = 60
            Me.Columns.Add(Me.dcAnnota21)
            Me.dcAnnota22 = New DataColumn("Annota22", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota22.MaxLength = 60
            Me.Columns.Add(Me.dcAnnota22)
            Me.dcAnnota23 = New DataColumn("Annota23", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota23.MaxLength = 60
            Me.Columns.Add(Me.dcAnnota23)
            Me.dcAnnota24 = New DataColumn("Annota24", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota24.MaxLength = 60
            Me.Columns.Add(Me.dcAnnota24)
            Me.dcAnnota25 = New DataColumn("Annota25", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota25.MaxLength = 60
            Me.Columns.Add(Me.dcAnnota25)
            Me.dcAnnota26 = New DataColumn("Annota26", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota26.MaxLength = 60
            Me.Columns.Add(Me.dcAnnota26)
            Me.dcAnnota27 = New DataColumn("Annota27", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota27.MaxLength = 60
            Me.Columns.Add(Me.dcAnnota27)
            Me.dcAnnota28 = New DataColumn("Annota28", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota28.MaxLength = 60
            Me.Columns.Add(Me.dcAnnota28)
            Me.dcAnnota29 = New DataColumn("Annota29", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota29.MaxLength = 60
            Me.Columns.Add(Me.dcAnnota29)
            Me.dcAnnota30 = New DataColumn("Annota30", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota30.MaxLength = 60
            Me.Columns.Add(Me.dcAnnota30)
            Me.dcAnnota31 = New DataColumn("Annota31", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota31.MaxLength = 60
            Me.Columns.Add(Me.dcAnnota31)
            Me.dcAnnota32 = New DataColumn("Annota32", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota32.MaxLength = 60
            Me.Columns.Add(Me.dcAnnota32)
            Me.dcAnnota33 = New DataColumn("Annota33", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota33.MaxLength = 60
            Me.Columns.Add(Me.dcAnnota33)
            Me.dcAnnota34 = New DataColumn("Annota34", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota34.MaxLength = 60
            Me.Columns.Add(Me.dcAnnota34)
            Me.dcAnnota35 = New DataColumn("Annota35", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota35.MaxLength = 60
            Me.Columns.Add(Me.dcAnnota35)
            Me.dcAnnota36 = New DataColumn("Annota36", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota36.MaxLength = 60
            Me.Columns.Add(Me.dcAnnota36)
            Me.dcAnnota37 = New DataColumn("Annota37", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota37.MaxLength = 60
            Me.Columns.Add(Me.dcAnnota37)
            Me.dcAnnota38 = New DataColumn("Annota38", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota38.MaxLength = 60
            Me.Columns.Add(Me.dcAnnota38)
            Me.dcAnnota39 = New DataColumn("Annota39", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota39.MaxLength = 60
            Me.Columns.Add(Me.dcAnnota39)
            Me.dcAnnota40 = New DataColumn("Annota40", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota40.MaxLength = 60
            Me.Columns.Add(Me.dcAnnota40)
            Me.dcAnnota41 = New DataColumn("Annota41", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota41.MaxLength = 60
            Me.Columns.Add(Me.dcAnnota41)
            Me.dcAnnota42 = New DataColumn("Annota42", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota42.MaxLength = 60
            Me.Columns.Add(Me.dcAnnota42)
            Me.dcAnnota43 = New DataColumn("Annota43", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota43.MaxLength = 60
            Me.Columns.Add(Me.dcAnnota43)
            Me.dcAnnota44 = New DataColumn("Annota44", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota44.MaxLength = 60
            Me.Columns.Add(Me.dcAnnota44)
            Me.dcAnnota45 = New DataColumn("Annota45", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota45.MaxLength = 60
            Me.Columns.Add(Me.dcAnnota45)
            Me.dcAnnota46 = New DataColumn("Annota46", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota46.MaxLength = 60
            Me.Columns.Add(Me.dcAnnota46)
            Me.dcAnnota47 = New DataColumn("Annota47", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota47.MaxLength = 60
            Me.Columns.Add(Me.dcAnnota47)
            Me.dcAnnota48 = New DataColumn("Annota48", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota48.MaxLength = 60
            Me.Columns.Add(Me.dcAnnota48)
            Me.dcAnnota49 = New DataColumn("Annota49", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota49.MaxLength = 60
            Me.Columns.Add(Me.dcAnnota49)
            Me.dcAnnota50 = New DataColumn("Annota50", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota50.MaxLength = 60
            Me.Columns.Add(Me.dcAnnota50)
            Me.dcAnnota51 = New DataColumn("Annota51", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota51.MaxLength = 60
            Me.Columns.Add(Me.dcAnnota51)
            Me.dcAnnota52 = New DataColumn("Annota52", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota52.MaxLength = 60
            Me.Columns.Add(Me.dcAnnota52)
            Me.dcAnnota53 = New DataColumn("Annota53", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota53.MaxLength = 60
            Me.Columns.Add(Me.dcAnnota53)
            Me.dcAnnota54 = New DataColumn("Annota54", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota54.MaxLength = 60
            Me.Columns.Add(Me.dcAnnota54)
            Me.dcAnnota55 = New DataColumn("Annota55", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota55.MaxLength = 60
            Me.Columns.Add(Me.dcAnnota55)
            Me.dcAnnota56 = New DataColumn("Annota56", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota56.MaxLength = 60
            Me.Columns.Add(Me.dcAnnota56)
            Me.dcAnnota57 = New DataColumn("Annota57", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota57.MaxLength = 60
            Me.Columns.Add(Me.dcAnnota57)
            Me.dcAnnota58 = New DataColumn("Annota58", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota58.MaxLength = 60
            Me.Columns.Add(Me.dcAnnota58)
            Me.dcAnnota59 = New DataColumn("Annota59", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota59.MaxLength = 60
            Me.Columns.Add(Me.dcAnnota59)
            Me.dcAnnota60 = New DataColumn("Annota60", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota60.MaxLength = 60
            Me.Columns.Add(Me.dcAnnota60)
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(Me.dcSys_NumArc)
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = false
            Me.dcSys_Identity.AutoIncrement = true
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = false
            Me.Columns.Add(Me.dcSys_NumDic)
            Me.Constraints.Add(New UniqueConstraint("Uqc760_156", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, true))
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
        
        Public ReadOnly Property Annota1Column() As DataColumn
            Get
                Return Me.dcAnnota1
            End Get
        End Property
        
        Public ReadOnly Property Annota2Column() As DataColumn
            Get
                Return Me.dcAnnota2
            End Get
        End Property
        
        Public ReadOnly Property Annota3Column() As DataColumn
            Get
                Return Me.dcAnnota3
            End Get
        End Property
        
        Public ReadOnly Property Annota4Column() As DataColumn
            Get
                Return Me.dcAnnota4
            End Get
        End Property
        
        Public ReadOnly Property Annota5Column() As DataColumn
            Get
                Return Me.dcAnnota5
            End Get
        End Property
        
        Public ReadOnly Property Annota6Column() As DataColumn
            Get
                Return Me.dcAnnota6
            End Get
        End Property
        
        Public ReadOnly Property Annota7Column() As DataColumn
            Get
                Return Me.dcAnnota7
            End Get
        End Property
        
        Public ReadOnly Property Annota8Column() As DataColumn
            Get
                Return Me.dcAnnota8
            End Get
        End Property
        
        Public ReadOnly Property Annota9Column() As DataColumn
            Get
                Return Me.dcAnnota9
            End Get
        End Property
        
        Public ReadOnly Property Annota10Column() As DataColumn
            Get
                Return Me.dcAnnota10
            End Get
        End Property
        
        Public ReadOnly Property Annota11Column() As DataColumn
            Get
                Return Me.dcAnnota11
            End Get
        End Property
        
        Public ReadOnly Property Annota12Column() As DataColumn
            Get
                Return Me.dcAnnota12
            End Get
        End Property
        
        Public ReadOnly Property Annota13Column() As DataColumn
            Get
                Return Me.dcAnnota13
            End Get
        End Property
        
        Public ReadOnly Property Annota14Column() As DataColumn
            Get
                Return Me.dcAnnota14
            End Get
        End Property
        
        Public ReadOnly Property Annota15Column() As DataColumn
            Get
                Return Me.dcAnnota15
            End Get
        End Property
        
        Public ReadOnly Property Annota16Column() As DataColumn
            Get
                Return Me.dcAnnota16
            End Get
        End Property
        
        Public ReadOnly Property Annota17Column() As DataColumn
            Get
                Return Me.dcAnnota17
            End Get
        End Property
        
        Public ReadOnly Property Annota18Column() As DataColumn
            Get
                Return Me.dcAnnota18
            End Get
        End Property
        
        Public ReadOnly Property Annota19Column() As DataColumn
            Get
                Return Me.dcAnnota19
            End Get
        End Property
        
        Public ReadOnly Property Annota20Column() As DataColumn
            Get
                Return Me.dcAnnota20
            End Get
        End Property
        
        Public ReadOnly Property Annota21Column() As DataColumn
            Get
                Return Me.dcAnnota21
            End Get
        End Property
        
        Public ReadOnly Property Annota22Column() As DataColumn
            Get
                Return Me.dcAnnota22
            End Get
        End Property
        
        Public ReadOnly Property Annota23Column() As DataColumn
            Get
                Return Me.dcAnnota23
            End Get
        End Property
        
        Public ReadOnly Property Annota24Column() As DataColumn
            Get
                Return Me.dcAnnota24
            End Get
        End Property
        
        Public ReadOnly Property Annota25Column() As DataColumn
            Get
                Return Me.dcAnnota25
            End Get
        End Property
        
        Public ReadOnly Property Annota26Column() As DataColumn
            Get
                Return Me.dcAnnota26
            End Get
        End Property
        
        Public ReadOnly Property Annota27Column() As DataColumn
            Get
                Return Me.dcAnnota27
            End Get
        End Property
        
        Public ReadOnly Property Annota28Column() As DataColumn
            Get
                Return Me.dcAnnota28
            End Get
        End Property
        
        Public ReadOnly Property Annota29Column() As DataColumn
            Get
                Return Me.dcAnnota29
            End Get
        End Property
        
        Public ReadOnly Property Annota30Column() As DataColumn
            Get
                Return Me.dcAnnota30
            End Get
        End Property
        
        Public ReadOnly Property Annota31Column() As DataColumn
            Get
                Return Me.dcAnnota31
            End Get
        End Property
        
        Public ReadOnly Property Annota32Column() As DataColumn
            Get
                Return Me.dcAnnota32
            End Get
        End Property
        
        Public ReadOnly Property Annota33Column() As DataColumn
            Get
                Return Me.dcAnnota33
            End Get
        End Property
        
        Public ReadOnly Property Annota34Column() As DataColumn
            Get
                Return Me.dcAnnota34
            End Get
        End Property
        
        Public ReadOnly Property Annota35Column() As DataColumn
            Get
                Return Me.dcAnnota35
            End Get
        End Property
        
        Public ReadOnly Property Annota36Column() As DataColumn
            Get
                Return Me.dcAnnota36
            End Get
        End Property
        
        Public ReadOnly Property Annota37Column() As DataColumn
            Get
                Return Me.dcAnnota37
            End Get
        End Property
        
        Public ReadOnly Property Annota38Column() As DataColumn
            Get
                Return Me.dcAnnota38
            End Get
        End Property
        
        Public ReadOnly Property Annota39Column() As DataColumn
            Get
                Return Me.dcAnnota39
            End Get
        End Property
        
        Public ReadOnly Property Annota40Column() As DataColumn
            Get
                Return Me.dcAnnota40
            End Get
        End Property
        
        Public ReadOnly Property Annota41Column() As DataColumn
            Get
                Return Me.dcAnnota41
            End Get
        End Property
        
        Public ReadOnly Property Annota42Column() As DataColumn
            Get
                Return Me.dcAnnota42
            End Get
        End Property
        
        Public ReadOnly Property Annota43Column() As DataColumn
            Get
                Return Me.dcAnnota43
            End Get
        End Property
        
        Public ReadOnly Property Annota44Column() As DataColumn
            Get
                Return Me.dcAnnota44
            End Get
        End Property
        
        Public ReadOnly Property Annota45Column() As DataColumn
            Get
                Return Me.dcAnnota45
            End Get
        End Property
        
        Public ReadOnly Property Annota46Column() As DataColumn
            Get
                Return Me.dcAnnota46
            End Get
        End Property
        
        Public ReadOnly Property Annota47Column() As DataColumn
            Get
                Return Me.dcAnnota47
            End Get
        End Property
        
        Public ReadOnly Property Annota48Column() As DataColumn
            Get
                Return Me.dcAnnota48
            End Get
        End Property
        
        Public ReadOnly Property Annota49Column() As DataColumn
            Get
                Return Me.dcAnnota49
            End Get
        End Property
        
        Public ReadOnly Property Annota50Column() As DataColumn
            Get
                Return Me.dcAnnota50
            End Get
        End Property
        
        Public ReadOnly Property Annota51Column() As DataColumn
            Get
                Return Me.dcAnnota51
            End Get
        End Property
        
        Public ReadOnly Property Annota52Column() As DataColumn
            Get
                Return Me.dcAnnota52
            End Get
        End Property
        
        Public ReadOnly Property Annota53Column() As DataColumn
            Get
                Return Me.dcAnnota53
            End Get
        End Property
        
        Public ReadOnly Property Annota54Column() As DataColumn
            Get
                Return Me.dcAnnota54
            End Get
        End Property
        
        Public ReadOnly Property Annota55Column() As DataColumn
            Get
                Return Me.dcAnnota55
            End Get
        End Property
        
        Public ReadOnly Property Annota56Column() As DataColumn
            Get
                Return Me.dcAnnota56
            End Get
        End Property
        
        Public ReadOnly Property Annota57Column() As DataColumn
            Get
                Return Me.dcAnnota57
            End Get
        End Property
        
        Public ReadOnly Property Annota58Column() As DataColumn
            Get
                Return Me.dcAnnota58
            End Get
        End Property
        
        Public ReadOnly Property Annota59Column() As DataColumn
            Get
                Return Me.dcAnnota59
            End Get
        End Property
        
        Public ReadOnly Property Annota60Column() As DataColumn
            Get
                Return Me.dcAnnota60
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
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_156Row
            Get
                Return CType(Me.Rows(index),_760_156Row)
            End Get
        End Property
        
        Public Overrides Function Clone() As DataTable
            Dim ret As _760_156DataTable = CType(MyBase.Clone,_760_156DataTable)
            ret.InitVars
            Return ret
        End Function
        
        Public Function New_760_156Row() As _760_156Row
            Return CType(Me.NewRow,_760_156Row)
        End Function
        
        Public Sub Remove_760_156Row(ByVal row As _760_156Row)
            Me.Rows.Remove(row)
        End Sub
        
        Public Sub Add_760_156Row(ByVal row As _760_156Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_156Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_156Row)
        End Function
        
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_156Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}),_760_156Row)
        End Function
    End Class
    
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _760_156Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dt760_156 As _760_156DataTable
        
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt760_156 = CType(Me.Table,_760_156DataTable)
        End Sub
        
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_156.FLAGColumn), Me.dt760_156.FLAGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_156.FLAGColumn), Value, Me.dt760_156.FLAGColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_156.DatVarColumn), Me.dt760_156.DatVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_156.DatVarColumn), Value, Me.dt760_156.DatVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_156.OraVarColumn), Me.dt760_156.OraVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_156.OraVarColumn), Value, Me.dt760_156.OraVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_156.FlagEditColumn), Me.dt760_156.FlagEditColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_156.FlagEditColumn), Value, Me.dt760_156.FlagEditColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadreDic() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_156.ChiavePadreDicColumn), Me.dt760_156.ChiavePadreDicColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_156.ChiavePadreDicColumn), Value, Me.dt760_156.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadreCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_156.ChiavePadreCustomColumn), Me.dt760_156.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_156.ChiavePadreCustomColumn), Value, Me.dt760_156.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_156.ChiaveCustomColumn), Me.dt760_156.ChiaveCustomColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_156.ChiaveCustomColumn), Value, Me.dt760_156.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property Annota1() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_156.Annota1Column), Me.dt760_156.Annota1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_156.Annota1Column), Value, Me.dt760_156.Annota1Column.ColumnName)
            End Set
        End Property
        
        Public Property Annota2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_156.Annota2Column), Me.dt760_156.Annota2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_156.Annota2Column), Value, Me.dt760_156.Annota2Column.ColumnName)
            End Set
        End Property
        
        Public Property Annota3() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_156.Annota3Column), Me.dt760_156.Annota3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_156.Annota3Column), Value, Me.dt760_156.Annota3Column.ColumnName)
            End Set
        End Property
        
        Public Property Annota4() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_156.Annota4Column), Me.dt760_156.Annota4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_156.Annota4Column), Value, Me.dt760_156.Annota4Column.ColumnName)
            End Set
        End Property
        
        Public Property Annota5() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_156.Annota5Column), Me.dt760_156.Annota5Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_156.Annota5Column), Value, Me.dt760_156.Annota5Column.ColumnName)
            End Set
        End Property
        
        Public Property Annota6() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_156.Annota6Column), Me.dt760_156.Annota6Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_156.Annota6Column), Value, Me.dt760_156.Annota6Column.ColumnName)
            End Set
        End Property
        
        Public Property Annota7() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_156.Annota7Column), Me.dt760_156.Annota7Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_156.Annota7Column), Value, Me.dt760_156.Annota7Column.ColumnName)
            End Set
        End Property
        
        Public Property Annota8() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_156.Annota8Column), Me.dt760_156.Annota8Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_156.Annota8Column), Value, Me.dt760_156.Annota8Column.ColumnName)
            End Set
        End Property
        
        Public Property Annota9() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_156.Annota9Column), Me.dt760_156.Annota9Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_156.Annota9Column), Value, Me.dt760_156.Annota9Column.ColumnName)
            End Set
        End Property
        
        Public Property Annota10() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_156.Annota10Column), Me.dt760_156.Annota10Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_156.Annota10Column), Value, Me.dt760_156.Annota10Column.ColumnName)
            End Set
        End Property
        
        Public Property Annota11() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_156.Annota11Column), Me.dt760_156.Annota11Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_156.Annota11Column), Value, Me.dt760_156.Annota11Column.ColumnName)
            End Set
        End Property
        
        Public Property Annota12() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_156.Annota12Column), Me.dt760_156.Annota12Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_156.Annota12Column), Value, Me.dt760_156.Annota12Column.ColumnName)
            End Set
        End Property
        
        Public Property Annota13() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_156.Annota13Column), Me.dt760_156.Annota13Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_156.Annota13Column), Value, Me.dt760_156.Annota13Column.ColumnName)
            End Set
        End Property
        
        Public Property Annota14() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_156.Annota14Column), Me.dt760_156.Annota14Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_156.Annota14Column), Value, Me.dt760_156.Annota14Column.ColumnName)
            End Set
        End Property
        
        Public Property Annota15() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_156.Annota15Column), Me.dt760_156.Annota15Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_156.Annota15Column), Value, Me.dt760_156.Annota15Column.ColumnName)
            End Set
        End Property
        
        Public Property Annota16() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_156.Annota16Column), Me.dt760_156.Annota16Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_156.Annota16Column), Value, Me.dt760_156.Annota16Column.ColumnName)
            End Set
        End Property
        
        Public Property Annota17() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_156.Annota17Column), Me.dt760_156.Annota17Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_156.Annota17Column), Value, Me.dt760_156.Annota17Column.ColumnName)
            End Set
        End Property
        
        Public Property Annota18() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_156.Annota18Column), Me.dt760_156.Annota18Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_156.Annota18Column), Value, Me.dt760_156.Annota18Column.ColumnName)
            End Set
        End Property
        
        Public Property Annota19() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_156.Annota19Column), Me.dt760_156.Annota19Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_156.Annota19Column), Value, Me.dt760_156.Annota19Column.ColumnName)
            End Set
        End Property
        
        Public Property Annota20() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_156.Annota20Column), Me.dt760_156.Annota20Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_156.Annota20Column), Value, Me.dt760_156.Annota20Column.ColumnName)
            End Set
        End Property
        
        Public Property Annota21() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_156.Annota21Column), Me.dt760_156.Annota21Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_156.Annota21Column), Value, Me.dt760_156.Annota21Column.ColumnName)
            End Set
        End Property
        
        Public Property Annota22() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_156.Annota22Column), Me.dt760_156.Annota22Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_156.Annota22Column), Value, Me.dt760_156.Annota22Column.ColumnName)
            End Set
        End Property
        
        Public Property Annota23() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_156.Annota23Column), Me.dt760_156.Annota23Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_156.Annota23Column), Value, Me.dt760_156.Annota23Column.ColumnName)
            End Set
        End Property
        
        Public Property Annota24() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_156.Annota24Column), Me.dt760_156.Annota24Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_156.Annota24Column), Value, Me.dt760_156.Annota24Column.ColumnName)
            End Set
        End Property
        
        Public Property Annota25() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_156.Annota25Column), Me.dt760_156.Annota25Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_156.Annota25Column), Value, Me.dt760_156.Annota25Column.ColumnName)
            End Set
        End Property
        
        Public Property Annota26() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_156.Annota26Column), Me.dt760_156.Annota26Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_156.Annota26Column), Value, Me.dt760_156.Annota26Column.ColumnName)
            End Set
        End Property
        
        Public Property Annota27() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_156.Annota27Column), Me.dt760_156.Annota27Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_156.Annota27Column), Value, Me.dt760_156.Annota27Column.ColumnName)
            End Set
        End Property
        
        Public Property Annota28() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_156.Annota28Column), Me.dt760_156.Annota28Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_156.Annota28Column), Value, Me.dt760_156.Annota28Column.ColumnName)
            End Set
        End Property
        
        Public Property Annota29() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_156.Annota29Column), Me.dt760_156.Annota29Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_156.Annota29Column), Value, Me.dt760_156.Annota29Column.ColumnName)
            End Set
        End Property
        
        Public Property Annota30() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_156.Annota30Column), Me.dt760_156.Annota30Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_156.Annota30Column), Value, Me.dt760_156.Annota30Column.ColumnName)
            End Set
        End Property
        
        Public Property Annota31() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_156.Annota31Column), Me.dt760_156.Annota31Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_156.Annota31Column), Value, Me.dt760_156.Annota31Column.ColumnName)
            End Set
        End Property
        
        Public Property Annota32() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_156.Annota32Column), Me.dt760_156.Annota32Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_156.Annota32Column), Value, Me.dt760_156.Annota32Column.ColumnName)
            End Set
        End Property
        
        Public Property Annota33() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_156.Annota33Column), Me.dt760_156.Annota33Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_156.Annota33Column), Value, Me.dt760_156.Annota33Column.ColumnName)
            End Set
        End Property
        
        Public Property Annota34() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_156.Annota34Column), Me.dt760_156.Annota34Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_156.Annota34Column), Value, Me.dt760_156.Annota34Column.ColumnName)
            End Set
        End Property
        
        Public Property Annota35() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_156.Annota35Column), Me.dt760_156.Annota35Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_156.Annota35Column), Value, Me.dt760_156.Annota35Column.ColumnName)
            End Set
        End Property
        
        Public Property Annota36() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_156.Annota36Column), Me.dt760_156.Annota36Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_156.Annota36Column), Value, Me.dt760_156.Annota36Column.ColumnName)
            End Set
        End Property
        
        Public Property Annota37() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_156.Annota37Column), Me.dt760_156.Annota37Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_156.Annota37Column), Value, Me.dt760_156.Annota37Column.ColumnName)
            End Set
        End Property
        
        Public Property Annota38() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_156.Annota38Column), Me.dt760_156.Annota38Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_156.Annota38Column), Value, Me.dt760_156.Annota38Column.ColumnName)
            End Set
        End Property
        
        Public Property Annota39() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_156.Annota39Column), Me.dt760_156.Annota39Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_156.Annota39Column), Value, Me.dt760_156.Annota39Column.ColumnName)
            End Set
        End Property
        
        Public Property Annota40() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_156.Annota40Column), Me.dt760_156.Annota40Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_156.Annota40Column), Value, Me.dt760_156.Annota40Column.ColumnName)
            End Set
        End Property
        
        Public Property Annota41() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_156.Annota41Column), Me.dt760_156.Annota41Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_156.Annota41Column), Value, Me.dt760_156.Annota41Column.ColumnName)
            End Set
        End Property
        
        Public Property Annota42() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_156.Annota42Column), Me.dt760_156.Annota42Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_156.Annota42Column), Value, Me.dt760_156.Annota42Column.ColumnName)
            End Set
        End Property
        
        Public Property Annota43() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_156.Annota43Column), Me.dt760_156.Annota43Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_156.Annota43Column), Value, Me.dt760_156.Annota43Column.ColumnName)
            End Set
        End Property
        
        Public Property Annota44() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_156.Annota44Column), Me.dt760_156.Annota44Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_156.Annota44Column), Value, Me.dt760_156.Annota44Column.ColumnName)
            End Set
        End Property
        
        Public Property Annota45() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_156.Annota45Column), Me.dt760_156.Annota45Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_156.Annota45Column), Value, Me.dt760_156.Annota45Column.ColumnName)
            End Set
        End Property
        
        Public Property Annota46() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_156.Annota46Column), Me.dt760_156.Annota46Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_156.Annota46Column), Value, Me.dt760_156.Annota46Column.ColumnName)
            End Set
        End Property
        
        Public Property Annota47() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_156.Annota47Column), Me.dt760_156.Annota47Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_156.Annota47Column), Value, Me.dt760_156.Annota47Column.ColumnName)
            End Set
        End Property
        
        Public Property Annota48() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_156.Annota48Column), Me.dt760_156.Annota48Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_156.Annota48Column), Value, Me.dt760_156.Annota48Column.ColumnName)
            End Set
        End Property
        
        Public Property Annota49() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_156.Annota49Column), Me.dt760_156.Annota49Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_156.Annota49Column), Value, Me.dt760_156.Annota49Column.ColumnName)
            End Set
        End Property
        
        Public Property Annota50() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_156.Annota50Column), Me.dt760_156.Annota50Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_156.Annota50Column), Value, Me.dt760_156.Annota50Column.ColumnName)
            End Set
        End Property
        
        Public Property Annota51() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_156.Annota51Column), Me.dt760_156.Annota51Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_156.Annota51Column), Value, Me.dt760_156.Annota51Column.ColumnName)
            End Set
        End Property
        
        Public Property Annota52() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_156.Annota52Column), Me.dt760_156.Annota52Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_156.Annota52Column), Value, Me.dt760_156.Annota52Column.ColumnName)
            End Set
        End Property
        
        Public Property Annota53() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_156.Annota53Column), Me.dt760_156.Annota53Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_156.Annota53Column), Value, Me.dt760_156.Annota53Column.ColumnName)
            End Set
        End Property
        
        Public Property Annota54() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_156.Annota54Column), Me.dt760_156.Annota54Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_156.Annota54Column), Value, Me.dt760_156.Annota54Column.ColumnName)
            End Set
        End Property
        
        Public Property Annota55() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_156.Annota55Column), Me.dt760_156.Annota55Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_156.Annota55Column), Value, Me.dt760_156.Annota55Column.ColumnName)
            End Set
        End Property
        
        Public Property Annota56() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_156.Annota56Column), Me.dt760_156.Annota56Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_156.Annota56Column), Value, Me.dt760_156.Annota56Column.ColumnName)
            End Set
        End Property
        
        Public Property Annota57() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_156.Annota57Column), Me.dt760_156.Annota57Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_156.Annota57Column), Value, Me.dt760_156.Annota57Column.ColumnName)
            End Set
        End Property
        
        Public Property Annota58() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_156.Annota58Column), Me.dt760_156.Annota58Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_156.Annota58Column), Value, Me.dt760_156.Annota58Column.ColumnName)
            End Set
        End Property
        
        Public Property Annota59() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_156.Annota59Column), Me.dt760_156.Annota59Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_156.Annota59Column), Value, Me.dt760_156.Annota59Column.ColumnName)
            End Set
        End Property
        
        Public Property Annota60() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_156.Annota60Column), Me.dt760_156.Annota60Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_156.Annota60Column), Value, Me.dt760_156.Annota60Column.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_156.Sys_NumArcColumn), Me.dt760_156.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_156.Sys_NumArcColumn), Value, Me.dt760_156.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt760_156.Sys_IdentityColumn), Me.dt760_156.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_156.Sys_IdentityColumn), Value, Me.dt760_156.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt760_156.Sys_NumDicColumn), Me.dt760_156.Sys_NumDicColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_156.Sys_NumDicColumn), Value, Me.dt760_156.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class
