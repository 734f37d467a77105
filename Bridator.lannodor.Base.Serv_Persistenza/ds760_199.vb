' Typed DataSet holding a single table named "760_199", built either fresh by InitClass or from an
' XML schema stored in serialization info. Both paths leave that table in the Tables collection.
' InitVars then reloads the cached field from the collection, which is why deserialization and
' Clone call it after the tables change.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.ComponentModel
Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), DebuggerStepThrough()> _
Partial Public Class ds760_199
	Inherits DataSetBase
	'-
	Private dt760_199 As _760_199DataTable 
	'-
    Public Sub New()
        MyBase.New()
        InitClass()
	End Sub
	'-
	Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)		
		'-
		Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)		
		' With a schema, the typed table is rebuilt from it, and Merge with
		' MissingSchemaAction.Add brings in any other tables and columns the schema defines.
		If Not (strSchema Is Nothing) Then 'Schema found
			Dim ds As DataSet = new DataSet()
			'-
			ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
			'-
			If Not (ds.Tables("760_199") Is Nothing) Then
				Me.Tables.Add(new _760_199DataTable(ds.Tables("760_199")))
			End If
			'-
			Me.DataSetName = ds.DataSetName
            EnforceConstraints = ds.EnforceConstraints
            Merge(ds, False, MissingSchemaAction.Add)
            InitVars()
		Else
            InitClass()
		End If		
		GetSerializationData(info, context)
	End Sub
	'-
	Friend Sub InitVars()
		' Finds nothing, and leaves the field Nothing, if no table has that name; throws if the
		' table exists but has another type.
		dt760_199 = CType(Me.Tables("760_199"), _760_199DataTable)
		If Not (dt760_199 Is Nothing) Then
            dt760_199.InitVars()
		End If
	End Sub
	'-
	Private Sub InitClass()		
		Me.DataSetName = "ds760_199"
        EnforceConstraints = True
		'-
        dt760_199 = new _760_199DataTable()
		Me.Tables.Add(dt760_199)
	End Sub
	'-
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
    '-
    Public Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        For Each tb As Data.DataTable In Me.Tables
            ' Matches the exact runtime type only, so subclasses of objtype are skipped; the first
            ' match is returned.
            If Object.Equals(tb.GetType, objtype) Then
                Return CType(tb, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next
        '-
        Return Nothing
    End Function
	'-
	Public ReadOnly Property _760_199() As _760_199DataTable
		Get
			Return dt760_199
		End Get
	End Property
	'-
	Public overrides Function Clone() As DataSet		
        Dim cln As ds760_199 = CType(MyBase.Clone, ds760_199)
        cln.InitVars()
        Return cln
    End Function

#Region " Strongly Typed Declarations "
#End Region

End Class
