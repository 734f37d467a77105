Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()>  _
Partial Public Class ds760_029
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Private dt760_029 As _760_029DataTable
    
    Public Sub New()
        MyBase.New
        Me.InitClass
    End Sub
    
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)),String)
        If (Not (strSchema) Is Nothing) Then
            Dim ds As System.Data.DataSet = New System.Data.DataSet
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("760_029")) Is Nothing) Then
                Me.Tables.Add(New _760_029DataTable(ds.Tables("760_029")))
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
        Me.dt760_029 = CType(Me.Tables("760_029"),_760_029DataTable)
        If (Not (Me.dt760_029) Is Nothing) Then
            Me.dt760_029.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "ds760_029"
        Me.EnforceConstraints = true
        Me.dt760_029 = New _760_029DataTable
        Me.Tables.Add(Me.dt760_029)
    End Sub
    
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    Public Function GetTabellaByType(ByVal objtype As Type) As Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        For Each obj As DataTable In Me.Tables
            If Object.Equals(obj.GetType, objtype) Then
                Return CType(CObj(obj), Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next
        Return Nothing
    End Function
    
    Public ReadOnly Property _760_029() As _760_029DataTable
        Get
            Return Me.dt760_029
        End Get
    End Property
    
    Public Overrides Function Clone() As System.Data.DataSet
        Dim clon As ds760_029 = CType(MyBase.Clone,ds760_029)
        clon.InitVars
        Return clon
    End Function
    
End Class
