' Typed DataSet holding one table named "760_355", reached through the _760_355 property. A new
' instance builds the table in InitClass, while a deserialized one rebuilds it from the schema
' stored under "XmlSchema". InitVars must then rebind the cached field and the table's own
' members. Clone also calls InitVars, so the copy's field points at its own table rather than the
' source's.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Partial Public Class ds760_355
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Private dt760_355 As _760_355DataTable

#Region " Costruttori "

    Public Sub New()
        MyBase.New()
        Me.InitClass()
    End Sub

    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()
        ' If "XmlSchema" is present, the tables are rebuilt from it and Merge adds any other
        ' schema parts. Otherwise a default empty table is created, and in both cases
        ' GetSerializationData runs last.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not (strSchema Is Nothing) Then
            Dim ds As System.Data.DataSet = New System.Data.DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If Not (ds.Tables("760_355") Is Nothing) Then
                Me.Tables.Add(New _760_355DataTable(ds.Tables("760_355")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.InitClass()
        End If
        Me.GetSerializationData(info, context)
    End Sub

#End Region

    Friend Sub InitVars()
        ' Leaves the field Nothing if no table has this name, and throws if the named table is not
        ' a _760_355DataTable.
        Me.dt760_355 = CType(MyBase.Tables("760_355"), _760_355DataTable)
        If Not (Me.dt760_355 Is Nothing) Then Me.dt760_355.InitVars()
    End Sub

    Private Sub InitClass()

        Me.DataSetName = "ds760_355"

        Me.EnforceConstraints = True

        'Instanzio D.T. 760_355
        Me.dt760_355 = New _760_355DataTable()
        Me.Tables.Add(Me.dt760_355)

    End Sub

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim objTable As DataTable, objTableBase As DataTableBase
        For Each objTable In Me.Tables
            ' Only an exact runtime type matches, not a subclass; the first match wins, and
            ' Nothing is returned when none matches.
            If Object.Equals(objTable.GetType(), objtype) Then
                objTableBase = CType(objTable, DataTableBase)
                Return objTableBase
            End If
        Next objTable
        Return Nothing
    End Function


    Public ReadOnly Property _760_355() As _760_355DataTable
        Get
            Return Me.dt760_355
        End Get
    End Property

    Public Overrides Function Clone() As System.Data.DataSet
        Dim new760_355 As ds760_355 = DirectCast(MyBase.Clone, ds760_355)
        new760_355.InitVars()
        Return new760_355
    End Function

End Class
