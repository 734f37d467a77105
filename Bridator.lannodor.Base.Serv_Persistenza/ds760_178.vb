' Typed DataSet holding one table named "760_178", exposed as a _760_178DataTable. A new instance
' builds that table in InitClass. A deserialized instance rebuilds it from the "XmlSchema" entry
' instead. After any path that replaces the tables, InitVars must run to rebind the cached field.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System
Imports System.Data
Imports System.Xml
Imports System.Runtime.Serialization
Imports System.IO

<Serializable(), _
System.Diagnostics.DebuggerStepThrough()> _
Partial Public Class ds760_178
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    ''' <summary>
    ''' Cached typed reference returned by the _760_178 property. It is Nothing whenever no
    ''' "760_178" table is present.
    ''' </summary>
    Private dt760_178 As _760_178DataTable


    Public Sub New()
        Me.InitClass()
    End Sub

    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)

        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), System.String)

        If Not (strSchema Is Nothing) Then
            Dim ds As System.Data.DataSet = New DataSet
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            ' Only a schema with a "760_178" table gets the typed wrapper; otherwise InitVars
            ' leaves the field Nothing.
            If (Not (ds.Tables("760_178")) Is Nothing) Then _
               Me.Tables.Add(New _760_178DataTable(ds.Tables("760_178")))
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Passing False for preserveChanges and MissingSchemaAction.Add lets tables or columns
            ' that are only in the schema be added to this set.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            InitVars()
        Else
            Me.InitClass()
        End If
        Me.GetSerializationData(info, context)
    End Sub

    Friend Overloads Sub InitVars()
        dt760_178 = CType(Me.Tables("760_178"), _760_178DataTable)
        If Not (dt760_178 Is Nothing) Then
            dt760_178.InitVars()
        End If
    End Sub

    Private Overloads Sub InitClass()

        Me.DataSetName = "ds760_178"
        Me.EnforceConstraints = True

        dt760_178 = New _760_178DataTable

        Me.Tables.Add(dt760_178)
    End Sub

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Public Function GetTabellaByType(ByVal objtype As System.Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim table As Data.DataTable
        For Each table In Me.Tables
            ' The match uses an exact runtime type, so subclasses do not match. The first match
            ' wins, and Nothing is returned when none matches.
            If table.GetType Is objtype Then Return CType(table, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _760_178() As _760_178DataTable
        Get
            Return Me.dt760_178
        End Get
    End Property


    Public Overrides Function Clone() As Data.DataSet
        Dim cln As ds760_178 = CType(MyBase.Clone, ds760_178)
        ' Points the clone's cached field at the clone's own "760_178" table.
        cln.InitVars()
        Return cln
    End Function


End Class
