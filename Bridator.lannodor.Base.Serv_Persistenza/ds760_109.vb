' A typed DataSet holding one table named "760_109", with the private field dt760_109 pointing at
' it. The default constructor creates the table directly. The serialization constructor rebuilds
' the table from the schema string stored under "XmlSchema", or creates it directly when no schema
' is present. After the Tables collection is rebuilt, InitVars must run so that the field and the
' table's own InitVars refer to the table now in the collection.
Option Strict Off
Option Explicit On


Imports Bridator.Framework.Base.Serv_DefBase

<System.Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Partial Public Class ds760_109
    Inherits DataSetBase

    Private dt760_109 As _760_109DataTable

    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()

        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)

        If (Not (strSchema) Is Nothing) Then
            Dim ds As DataSet = New DataSet

            Dim xr As New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema))
            ' DTD processing is prohibited and no resolver is set, so the schema string cannot
            ' pull in external documents.
            xr.DtdProcessing = Global.System.Xml.DtdProcessing.Prohibit
            xr.XmlResolver = Nothing
            ds.ReadXmlSchema(xr)

            If (Not (ds.Tables("760_109")) Is Nothing) Then
                Me.Tables.Add(New _760_109DataTable(ds.Tables("760_109")))
            End If

            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' The table added above was built from bridator name only and has no columns. Merge with
            ' MissingSchemaAction.Add gives it the columns read from the schema into ds.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)

            ' Tables was refilled, so the field is re-read from the collection by name.
            InitVars()
        Else
            InitClass()
        End If

        ' Row data is loaded only after the schema is in place.
        GetSerializationData(info, context)
    End Sub

    Friend Sub InitVars()

        ' The lookup yields Nothing when the table is absent, and the table's InitVars is then
        ' skipped.
        dt760_109 = Me.Tables("760_109")

        If (Not (dt760_109) Is Nothing) Then
            dt760_109.InitVars()
        End If

    End Sub

    Private Sub InitClass()

        Me.DataSetName = "ds760_109"
        Me.EnforceConstraints = True

        dt760_109 = New _760_109DataTable
        Me.Tables.Add(dt760_109)

    End Sub

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim dtCurrTable As DataTable
        For Each dtCurrTable In Me.Tables
            ' The match is on the exact type, so a subclass of objtype is not returned.
            If Object.Equals(dtCurrTable.GetType, objtype) Then
                Return dtCurrTable
            End If
        Next

        Return Nothing
    End Function

    Public ReadOnly Property [_760_109]() As _760_109DataTable
        Get
            Return dt760_109
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        ' The base clone copies the schema into a new ds760_109, but the copy's field is still
        ' unset until InitVars runs.
        Dim cln As ds760_109 = CType(MyBase.Clone, ds760_109)
        cln.InitVars()
        Return cln
    End Function

End Class
