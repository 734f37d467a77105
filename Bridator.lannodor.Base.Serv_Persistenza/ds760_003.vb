' Typed DataSet that holds one table named "760_003", cached in a field and exposed through a
' read-only property. A new instance builds the table and schema directly, while deserialization
' rebuilds them from a serialized XML schema when one is stored and otherwise builds them fresh.
' InitVars must run whenever the Tables collection is repopulated, such as after deserialization
' or Clone, so the cached field points at this instance's own table.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

<System.Serializable(), _
System.Diagnostics.DebuggerStepThrough()> _
Partial Public Class ds760_003
    Inherits DataSetBase

#Region " Class Fields "

    Private dt760_003 As _760_003DataTable

#End Region

#Region " Class Constructors "

    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, _
                      ByVal context As System.Runtime.Serialization.StreamingContext)

        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)

        If Not (strSchema Is Nothing) Then
            'SerializeSchema
            Dim ds As DataSet = New DataSet
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If Not (ds.Tables("760_003") Is Nothing) Then
                ' Wraps the schema-only table in the typed table class, so later Merge fills a
                ' typed table.
                Me.Tables.Add(New _760_003DataTable(ds.Tables("760_003")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge copies the remaining schema and data into this set, and Add keeps any columns
            ' or tables this set lacks.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Rebinds the field to the table added above, since InitClass was skipped on this
            ' path.
            InitVars()
        Else
            'SerializeRowData
            InitClass()
        End If
        Me.GetSerializationData(info, context)

    End Sub

#End Region

#Region " Class Methods "

    Friend Sub InitVars()
        dt760_003 = CType(Me.Tables("760_003"), _760_003DataTable)
        ' The table can be absent when the stored schema lacked it, so the field stays Nothing.
        If Not dt760_003 Is Nothing Then dt760_003.InitVars()
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "ds760_003"
        Me.EnforceConstraints = True

        dt760_003 = New _760_003DataTable()
        Me.Tables.Add(dt760_003)
    End Sub

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase

        Dim dt As Data.DataTable

        For Each dt In Me.Tables
            ' Matches only the exact runtime type, so a subclass of objtype is not returned.
            If dt.GetType.Equals(objtype) Then
                Return CType(dt, DataTableBase)
            End If
        Next

        Return Nothing

    End Function

#End Region

#Region " Public Properties "

    Public ReadOnly Property _760_003() As _760_003DataTable
        Get
            Return dt760_003
        End Get
    End Property

#End Region

#Region " Class Overrides "

    Public Overrides Function Clone() As DataSet
        Dim cln As ds760_003 = CType(MyBase.Clone(), ds760_003)
        ' Points the clone's cached field at its own table rather than the source's.
        cln.InitVars()
        Return cln
    End Function

#End Region

End Class
