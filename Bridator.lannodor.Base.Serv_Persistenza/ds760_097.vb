' Typed data set with a single table named "760_097", whose table type also carries fixed database
' settings. A new instance builds that table through InitClass. A deserialized instance rebuilds
' it from the "XmlSchema" string, merges the schema and then loads the data. The dt760_097 field
' is a cached reference that InitVars has to refresh whenever the Tables collection is rebuilt, as
' after deserialization or Clone.
Option Explicit On
Option Strict On

Imports Bridator.Framework.Base.Serv_DefBase

<System.Serializable(), System.Diagnostics.DebuggerStepThrough()>
Partial Public Class ds760_097
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    ''' <summary>
    ''' Returned by the _760_097 property, so it must point at the table actually held in Tables.
    ''' </summary>
    Private dt760_097 As _760_097DataTable

    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        ' With no stored schema, the instance is built from scratch exactly as the public
        ' constructor builds it.
        If Not (strSchema Is Nothing) Then
            Dim ds As New DataSet
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The typed table has to be added before the Merge below. If it were not, Merge would
            ' find no table named "760_097" and add a plain DataTable, and InitVars would then
            ' fail bridator cast.
            If (Not (ds.Tables("760_097")) Is Nothing) Then
                Me.Tables.Add(New _760_097DataTable(ds.Tables("760_097")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add copies the columns from ds into the typed table,
            ' which was created with only a name and settings.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.InitClass()
        End If
        ' Runs last, so the serialized rows are loaded into a table whose schema is already
        ' complete.
        Me.GetSerializationData(info, context)
    End Sub
    Friend Sub InitVars()
        ' CType yields Nothing when no table has this name, which the check below handles.
        Me.dt760_097 = CType(Me.Tables("760_097"), _760_097DataTable)

        If Not (dt760_097 Is Nothing) Then
            Me.dt760_097.InitVars()
        End If
    End Sub
    Private Sub InitClass()
        Me.DataSetName = "ds760_097"

        Me.EnforceConstraints = True
        Me.dt760_097 = New _760_097DataTable()
        Me.Tables.Add(Me.dt760_097)

    End Sub
    ''' <summary>
    ''' Returning False keeps the Tables and Relations properties out of property-based
    ''' serialization.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Public Function GetTabellaByType(ByVal objtype As Type) As Framework.Base.Serv_DefBase.DataTableBase
        Dim objTabella As DataTable
        For Each objTabella In Me.Tables
            ' Matches only on the exact runtime type, so a subclass of objtype is not found and
            ' the result is Nothing.
            If objTabella.GetType.Equals(objtype) Then
                Return DirectCast(objTabella, DataTableBase)
            End If
        Next

        Return Nothing
    End Function

#Region "Schema"
#Region "Tables prop"

    Public ReadOnly Property _760_097() As _760_097DataTable
        Get
            Return Me.dt760_097
        End Get
    End Property

#End Region

#Region "Clone and Copy"
    Public Overrides Function Clone() As DataSet
        Dim cln As ds760_097 = CType(MyBase.Clone, ds760_097)
        ' The cloned set holds new table objects, so its field must be rebound to them.
        cln.InitVars()
        Return cln
    End Function
#End Region
#End Region

    <System.Diagnostics.DebuggerStepThrough()> Partial Public Class _760_097DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' Builds the full column set through InitClass. The settings below must match the copy in
        ''' the other constructor, because a deserialized table gets bridator values only from there.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_097")
            Me.InitClass()
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub
        ''' <summary>
        ''' Never calls InitClass: it takes only the name, and the columns arrive later through
        ''' Merge.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub
    End Class
End Class
