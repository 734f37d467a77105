' A typed DataSet that holds one table named "760_093", built either fresh or from a serialized
' XML schema. InitClass creates and registers the table for a new instance. The deserialization
' constructor rebuilds the table from the stored schema and merges it in. Clone and
' deserialization both call InitVars afterwards so the cached table field points at the table now
' in Tables.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

<System.Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Partial Public Class ds760_093
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    ''' <summary>
    ''' Backs the _760_093 property; stays Nothing when a deserialized schema has no "760_093"
    ''' table.
    ''' </summary>
    Private dt760_093 As _760_093DataTable

    Public Sub New()
        Call MyBase.New()

        Me.InitClass()
    End Sub

    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()

        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        ' Without a stored schema, this falls back to the same setup as the parameterless
        ' constructor.
        If strSchema Is Nothing = False Then
            Dim ds As New DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' Only the table's name is taken here; the Merge below, with MissingSchemaAction.Add,
            ' supplies its columns.
            If ds.Tables("760_093") Is Nothing = False Then Me.Tables.Add(New _760_093DataTable(ds.Tables("760_093")))
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must run after the merge so the cached field binds to the table actually held in
            ' Tables.
            Me.InitVars()
        Else
            Me.InitClass()
        End If
        Me.GetSerializationData(info, context)
    End Sub

    Friend Sub InitVars()
        Me.dt760_093 = CType(Me.Tables("760_093"), _760_093DataTable)
        If Me.dt760_093 Is Nothing = False Then Me.dt760_093.InitVars()
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "ds760_093"
        Me.EnforceConstraints = True

        Me.dt760_093 = New _760_093DataTable()
        Me.Tables.Add(Me.dt760_093)
    End Sub

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Public Function GetTabellaByType(ByVal objtype As Type) As Framework.Base.Serv_DefBase.DataTableBase
        Dim dt As DataTable
        For Each dt In Tables
            ' Matches the exact runtime type only, so a subclass of objtype is not found; the
            ' first match wins.
            If dt.GetType Is objtype Then Return CType(dt, Framework.Base.Serv_DefBase.DataTableBase)
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _760_093() As _760_093DataTable
        Get
            Return Me.dt760_093
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        Dim newObj As ds760_093 = CType(MyBase.Clone, ds760_093)
        ' The base clone leaves the cached field unset, so it is rebound here.
        newObj.InitVars()
        Return newObj
    End Function

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _760_093DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        Friend Sub New()
            MyBase.New("760_093")
            Me.InitClass()
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Copies only the name from the given table, not bridator columns or rows. It relies on the
        ''' caller merging the source dataset afterwards, as the deserialization constructor does.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            ' These assignments repeat the parameterless constructor's; both must be changed
            ' together.
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

    End Class

End Class
