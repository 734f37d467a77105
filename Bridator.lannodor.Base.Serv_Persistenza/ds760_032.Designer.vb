Option Strict Off
Option Explicit On

<System.Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Partial Public Class ds760_032
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Private dt760_032 As _760_032DataTable

    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)

        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not (strSchema Is Nothing) Then
            Dim ds As New DataSet
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If Not (ds.Tables("760_032") Is Nothing) Then
                me.Tables.Add(New _760_032DataTable(ds.Tables("760_032")))
            End If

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
        dt760_032 = CType(Me.Tables("760_032"), _760_032DataTable)
        If Not (dt760_032 Is Nothing) Then
            dt760_032.InitVars()
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "ds760_032"
        Me.EnforceConstraints = True

        dt760_032 = New _760_032DataTable
        me.Tables.Add(dt760_032)
    End Sub

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Public Overloads Function GetTabellaByType(ByVal objtype As System.Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase

        For Each objTable As DataTable In Me.Tables

            If objTable.GetType Is objtype Then
                Return CType(objTable, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If

        Next

        Return Nothing

    End Function

    Public ReadOnly Property _760_032() As _760_032DataTable
        Get
            Return dt760_032
        End Get
    End Property

    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As ds760_032 = CType(MyBase.Clone, ds760_032)
        cln.InitVars()
        Return cln
    End Function

End Class
