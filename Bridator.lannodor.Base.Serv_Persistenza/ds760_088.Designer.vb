Option Strict Off
Option Explicit On

<Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()>  _
Partial Public Class ds760_088
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Private dt760_088 As _760_088DataTable
    
    Public Sub New()
        MyBase.New
        Me.InitClass
    End Sub
    
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Not (strSchema) Is Nothing) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("760_088")) Is Nothing) Then
                Me.Tables.Add(New _760_088DataTable(ds.Tables("760_088")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.InitClass
        End If
        Me.GetSerializationData(info, context)
    End Sub
    
    Friend Sub InitVars()
        Me.dt760_088 = CType(Me.Tables("760_088"),_760_088DataTable)
        If (Not (Me.dt760_088) Is Nothing) Then
            Me.dt760_088.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "ds760_088"
        Me.EnforceConstraints = true
        Me.dt760_088 = New _760_088DataTable
        Me.Tables.Add(Me.dt760_088)
    End Sub
    
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    Public Function GetTabellaByType(ByVal objtype As Type) As Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim dt As Global.System.Data.DataTable
        For Each dt In Me.Tables
            If Object.Equals(dt.GetType, objtype) Then
                Return CType(dt,Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next
        Return Nothing
    End Function
    
    Public ReadOnly Property _760_088 As _760_088DataTable
        Get
            Return Me.dt760_088
        End Get
    End Property
    
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ds760_088 = CType(MyBase.Clone,ds760_088)
        cln.InitVars
        Return cln
    End Function
    
End Class
