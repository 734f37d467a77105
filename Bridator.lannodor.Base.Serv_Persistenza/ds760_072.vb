' Typed DataSet with a single table named "760_072". It is built either fresh by InitClass or,
' when deserialized, from an XML schema carried in the serialization info. InitVars then points
' the cached field and the table's own members at whatever table currently sits in Tables, so it
' must run after any step that rebuilds that collection.
Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization
Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Partial Public Class ds760_072
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region " Dichiarazioni tabella "
    ''' <summary>
    ''' Cached reference to the "760_072" table. It is Nothing until InitClass or InitVars assigns
    ''' it.
    ''' </summary>
    Private dt760_072 As _760_072DataTable
#End Region
#Region " Costructors "

    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)

        MyBase.New()

        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))
        ' With a stored schema, the tables are rebuilt from it. Otherwise the default structure is
        ' created as in the parameterless constructor.
        If Not (strSchema Is Nothing) Then

            Dim ds As New DataSet()
            ds.ReadXmlSchema(New Xml.XmlTextReader(New System.IO.StringReader(strSchema)))

            ' The typed table is added only if the schema contains "760_072". If it does not,
            ' InitVars leaves the field as Nothing.
            If (Not (ds.Tables("760_072") Is Nothing)) Then _
            Me.Tables.Add(New _760_072DataTable(ds.Tables("760_072")))

            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            Me.InitVars()

        Else
            Me.InitClass()
        End If

        GetSerializationData(info, context)

    End Sub

    Friend Sub InitVars()
        ' The lookup is by name, so the cast fails if a table with that name is not of the typed
        ' class.
        dt760_072 = CType(MyBase.Tables("760_072"), _760_072DataTable)

        If Not (dt760_072 Is Nothing) Then _
         dt760_072.InitVars()
    End Sub
    Private Sub InitClass()

        MyBase.DataSetName = "ds760_072"
        MyBase.EnforceConstraints = True

        dt760_072 = New _760_072DataTable()

        MyBase.Tables.Add(dt760_072)

    End Sub

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim t As System.Data.DataTable
        For Each t In Me.Tables
            ' Matches only the exact runtime type, so subclasses of objtype are not found. Returns
            ' Nothing when nothing matches.
            If Object.Equals(t.GetType(), objtype) Then Return t
        Next
        Return Nothing
    End Function

#End Region

#Region " Properties tabella "
    Public ReadOnly Property _760_072() As _760_072DataTable
        Get
            Return dt760_072
        End Get
    End Property

#End Region
    '*******************
    '*******************
    '**** Clone
    '*******************
    '*******************
    Public Overrides Function Clone() As DataSet

        Dim cln760_072 As ds760_072 = CType(MyBase.Clone, ds760_072)
        ' Re-points the clone's field at the clone's own table rather than at this instance's
        ' table.
        cln760_072.InitVars()
        Return cln760_072

    End Function
End Class
