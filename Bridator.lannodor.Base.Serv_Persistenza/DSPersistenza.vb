' Defines the typed data set ds760_359, which holds a single table "760_359", and adds extra typed
' properties to the ds760_358 row. The table creates its columns, length limits and a five-column
' key. Rows read and write values through the base helpers GetFieldString, GetFieldlong,
' GetFieldInt and SetField, always passing the column's name. Each object caches its typed table
' and DataColumn references in fields, so InitVars must run again after a clone or after
' deserialization to point those fields at the new columns.
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.IO

Partial Public Class ds760_358
    Inherits DataSetBase

    Partial Public Class _760_358Row
        Inherits DataRowBase

		''' <summary>
		''' Reads through GetFieldlong and writes through SetField, both keyed by the column's name,
		''' like the other row properties in this document.
		''' </summary>
		Public Property G22_VarDimVal49 As Long
			Get
				Return GetFieldlong(Me(dt760_358.G22_VarDimVal49Column), dt760_358.G22_VarDimVal49Column.ColumnName)
			End Get
			Set(ByVal value As Long)
				SetField(Me(dt760_358.G22_VarDimVal49Column), value, dt760_358.G22_VarDimVal49Column.ColumnName)
			End Set
		End Property

		''' <summary>
		''' A read-only overload that shares the column with the property above and passes
		''' bolNegative to GetFieldlong as an extra argument.
		''' </summary>
		Public ReadOnly Property G22_VarDimVal49(bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_358.G22_VarDimVal49Column), dt760_358.G22_VarDimVal49Column.ColumnName, bolNegative)
			End Get
		End Property
		''' <summary>
		''' String accessor with the same getter and setter pattern, using GetFieldString.
		''' </summary>
		Public Property G22_VarDimCod50 As String
			Get
				Return GetFieldString(Me(dt760_358.G22_VarDimCod50Column), dt760_358.G22_VarDimCod50Column.ColumnName)
			End Get
			Set(ByVal value As String)
				SetField(Me(dt760_358.G22_VarDimCod50Column), value, dt760_358.G22_VarDimCod50Column.ColumnName)
			End Set
		End Property
		Public Property G22_VarDimVal50 As Long
			Get
				Return GetFieldlong(Me(dt760_358.G22_VarDimVal50Column), dt760_358.G22_VarDimVal50Column.ColumnName)
			End Get
			Set(ByVal value As Long)
				SetField(Me(dt760_358.G22_VarDimVal50Column), value, dt760_358.G22_VarDimVal50Column.ColumnName)
			End Set
		End Property

		''' <summary>
		''' A bolNegative overload for G22_VarDimVal50 that mirrors the G22_VarDimVal49 pair.
		''' </summary>
		Public ReadOnly Property G22_VarDimVal50(bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_358.G22_VarDimVal50Column), dt760_358.G22_VarDimVal50Column.ColumnName, bolNegative)
			End Get
		End Property
	End Class

End Class

''' <summary>
''' DebuggerStepThrough makes the debugger step over this class's code. The data set owns one table,
''' which it caches in dt760_359.
''' </summary>
<Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_359
    Inherits DataSetBase

    ''' <summary>
    ''' Set by InitClass or InitVars. It stays Nothing when a deserialized schema has no "760_359"
    ''' table.
    ''' </summary>
    Private dt760_359 As _760_359DataTable

#Region "Costruttori"

    ''' <summary>
    ''' Builds the default schema: one empty table with all its columns and the unique key.
    ''' </summary>
    Public Sub New()

        Me.InitClass()

    End Sub

    ''' <summary>
    ''' Rebuilds the data set when it is deserialized. When an "XmlSchema" entry is present, the
    ''' table and bridator columns come from that schema; otherwise InitClass builds an empty table. In
    ''' both cases GetSerializationData then loads the serialized state.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)

        Dim strSchema As String = info.GetValue("XmlSchema", GetType(System.String))
        If Not strSchema Is Nothing Then
            Dim ds As New DataSet
            ' The schema is read into a scratch DataSet, so its name, constraint setting and
            ' tables can be copied from there.
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New StringReader(strSchema)))
            ' The New(table) constructor copies only the table name and creates no columns. The
            ' Merge below fills in the columns, matched by the table name.
            If Not ds.Tables("760_359") Is Nothing Then Me.Tables.Add(New _760_359DataTable(ds.Tables("760_359")))
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Because preserveChanges is False and MissingSchemaAction is Add, the merge adds the
            ' schema's columns to the empty typed table and adds any other tables in the schema as
            ' well.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Runs after the merge, because before it the typed table has no columns for its
            ' fields to bind to.
            Me.InitVars()
        Else
            Me.InitClass()
        End If

        ' Loads the serialized state only after the table exists, so that state has somewhere to
        ' go.
        Me.GetSerializationData(info, context)
    End Sub
    ''' <summary>
    ''' Tables("760_359") returns Nothing when the table is missing, and the table's InitVars is
    ''' then skipped. A table under that name that is not a _760_359DataTable makes the CType throw.
    ''' </summary>
    Friend Sub InitVars()

        Me.dt760_359 = CType(Me.Tables("760_359"), _760_359DataTable)
        If Not Me.dt760_359 Is Nothing Then
            Me.dt760_359.InitVars()
        End If

    End Sub
    ''' <summary>
    ''' EnforceConstraints is set to True, so the table's unique key is checked whenever rows are
    ''' added or changed.
    ''' </summary>
    Private Sub InitClass()

        Me.DataSetName = "ds760_359"
        Me.EnforceConstraints = True

        dt760_359 = New _760_359DataTable
        Me.Tables.Add(dt760_359)

    End Sub

#End Region

#Region "Schema"

    ''' <summary>
    ''' Returning False tells serializers that follow the ShouldSerialize pattern, such as
    ''' designers, not to write out the Tables collection.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean

        Return False

    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean

        Return False

    End Function

    ''' <summary>
    ''' A linear search that needs an exact type match; a table whose type derives from objtype does
    ''' not match. It returns the first match, or Nothing if there is none. The DataTable is
    ''' converted to DataTableBase on return.
    ''' </summary>
    Public Function GetTabellaByType(objtype As Type) As DataTableBase
        Dim dt As DataTable
        For Each dt In Tables
            If [Equals](dt.GetType(), objtype) Then
                Return dt
            End If
        Next
        Return Nothing
    End Function

#End Region

#Region "Tabelle"

    ''' <summary>
    ''' Returns the cached field and does not look the table up again. It is Nothing if the table
    ''' was absent when InitVars last ran.
    ''' </summary>
    Public ReadOnly Property _760_359() As _760_359DataTable
        Get
            Return Me.dt760_359
        End Get
    End Property

#End Region

#Region "DataAdapters Methods"

    Public Overrides Function Clone() As DataSet

        ' The base copy gives a new ds760_359 that has the same schema and no rows.
        Dim ds As ds760_359 = CType(MyBase.Clone(), ds760_359)
        ' Without this call, dt760_359 on the clone would not be rebound to the clone's own table.
        ds.InitVars()
        Return ds

    End Function

#End Region

End Class

Partial Public Class ds760_359

	<System.Diagnostics.DebuggerStepThrough()> _
	Partial Public Class _760_359DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

#Region "Colonne"

		''' <summary>
		''' These fields are filled either by InitClass, which creates the columns, or by InitVars,
		''' which finds existing columns by name. The column properties return them directly.
		''' </summary>
		Private dcFLAG As DataColumn
		Private dcDatVar As DataColumn
		Private dcOraVar As DataColumn
		Private dcFlagEdit As DataColumn
		Private dcChiavePadreDic As DataColumn
		Private dcChiavePadreCustom As DataColumn
		Private dcChiaveCustom As DataColumn
		Private dcChiaveMov As DataColumn
		Private dcAliCampione As DataColumn
		Private dcImpCampione As DataColumn
		Private dcSys_NumArc As DataColumn
		Private dcSys_Identity As DataColumn
		Private dcSys_NumDic As DataColumn

#End Region

#Region "Costruttori"

        ''' <summary>
        ''' Creates the columns first and then sets the DataTableBase properties. Their values are
        ''' passed through unchanged.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_359")
            Me.InitClass()
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Only the name is copied, and no columns or key are created. The caller must add columns
        ''' (as the deserializing constructor does through Merge) and then call InitVars, or every
        ''' column property stays Nothing.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Columns are looked up by name. A missing column leaves bridator field Nothing, and the
        ''' matching column property then returns Nothing.
        ''' </summary>
        Friend Sub InitVars()

			Me.dcFLAG = Me.Columns("FLAG")
			Me.dcDatVar = Me.Columns("DatVar")
			Me.dcOraVar = Me.Columns("OraVar")
			Me.dcFlagEdit = Me.Columns("FlagEdit")
			Me.dcChiavePadreDic = Me.Columns("ChiavePadreDic")
			Me.dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
			Me.dcChiaveCustom = Me.Columns("ChiaveCustom")
			Me.dcChiaveMov = Me.Columns("ChiaveMov")
			Me.dcAliCampione = Me.Columns("AliCampione")
			Me.dcImpCampione = Me.Columns("ImpCampione")
			Me.dcSys_NumArc = Me.Columns("Sys_NumArc")
			Me.dcSys_Identity = Me.Columns("Sys_Identity")
			Me.dcSys_NumDic = Me.Columns("Sys_NumDic")
		End Sub

		Private Sub InitClass()

			' On string columns, MaxLength makes DataColumn reject any longer value with an
			' ArgumentException. For example, a FLAG value of "AB" (two characters) fails against
			' the limit of 1.
			Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcFLAG.MaxLength = 1
			Me.Columns.Add(Me.dcFLAG)

			Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcDatVar.MaxLength = 6
			Me.Columns.Add(Me.dcDatVar)

			Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcOraVar.MaxLength = 4
			Me.Columns.Add(Me.dcOraVar)


			Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcFlagEdit.MaxLength = 1
			Me.Columns.Add(Me.dcFlagEdit)

			Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChiavePadreDic.MaxLength = 4
			' The "PK" entry is only stored in the column's ExtendedProperties. The real key is
			' the constraint at the end of InitClass, which also includes Sys_NumArc even though
			' Sys_NumArc has no tag.
			Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
			Me.Columns.Add(Me.dcChiavePadreDic)

			Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChiavePadreCustom.MaxLength = 3
			Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
			Me.Columns.Add(Me.dcChiavePadreCustom)

			Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChiaveCustom.MaxLength = 3
			Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
			Me.Columns.Add(Me.dcChiaveCustom)

			Me.dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChiaveMov.MaxLength = 4
			Me.dcChiaveMov.ExtendedProperties.Add("PK", True)
			Me.Columns.Add(Me.dcChiaveMov)

			Me.dcAliCampione = New DataColumn("AliCampione", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcAliCampione.MaxLength = 6
			Me.Columns.Add(Me.dcAliCampione)

			' ImpCampione is the only Int64 column. It has no MaxLength and it accepts nulls.
			Me.dcImpCampione = New DataColumn("ImpCampione", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Me.Columns.Add(Me.dcImpCampione)

			Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcSys_NumArc.MaxLength = 3
			Me.Columns.Add(Me.dcSys_NumArc)

			' Each new row created in this table gets the next number, starting from 1 and going
			' up by 1: the first NewRow gives 1, the second gives 2, and so on.
			Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			Me.dcSys_Identity.AllowDBNull = False
			Me.dcSys_Identity.AutoIncrement = True
			Me.dcSys_Identity.AutoIncrementSeed = 1
			Me.dcSys_Identity.AutoIncrementStep = 1
			Me.Columns.Add(Me.dcSys_Identity)

			' This column does not allow nulls and has no automatic value, so a row must have
			' Sys_NumDic set before Rows.Add, or the add throws NoNullAllowedException.
			Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			Me.dcSys_NumDic.AllowDBNull = False
			Me.Columns.Add(Me.dcSys_NumDic)

			' Because isPrimaryKey is True, these five columns become the table's PrimaryKey,
			' which FindByKey depends on, and they no longer allow nulls. Adding a second row with
			' the same five values throws ConstraintException.
			Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc760_359", New System.Data.DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_NumArc}, True))

		End Sub

#End Region

#Region "Properties delle colonne"

		Public ReadOnly Property FLAGColumn() As DataColumn
			Get
				Return Me.dcFLAG
			End Get
		End Property

		Public ReadOnly Property DatVarColumn() As DataColumn
			Get
				Return Me.dcDatVar
			End Get
		End Property

		Public ReadOnly Property OraVarColumn() As DataColumn
			Get
				Return Me.dcOraVar
			End Get
		End Property

		Public ReadOnly Property FlagEditColumn() As DataColumn
			Get
				Return Me.dcFlagEdit
			End Get
		End Property

		Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
			Get
				Return Me.dcChiavePadreDic
			End Get
		End Property

		Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
			Get
				Return Me.dcChiavePadreCustom
			End Get
		End Property

		Public ReadOnly Property ChiaveCustomColumn() As DataColumn
			Get
				Return Me.dcChiaveCustom
			End Get
		End Property

		Public ReadOnly Property ChiaveMovColumn() As DataColumn
			Get
				Return Me.dcChiaveMov
			End Get
		End Property

		Public ReadOnly Property AliCampioneColumn() As DataColumn
			Get
				Return Me.dcAliCampione
			End Get
		End Property

		Public ReadOnly Property ImpCampioneColumn() As DataColumn
			Get
				Return Me.dcImpCampione
			End Get
		End Property

		Public ReadOnly Property Sys_NumArcColumn() As DataColumn
			Get
				Return Me.dcSys_NumArc
			End Get
		End Property

		Public ReadOnly Property Sys_IdentityColumn() As DataColumn
			Get
				Return Me.dcSys_Identity
			End Get
		End Property

		Public ReadOnly Property Sys_NumDicColumn() As DataColumn
			Get
				Return Me.dcSys_NumDic
			End Get
		End Property

#End Region

#Region "Metodi presi in override"

		''' <summary>
		''' The row count, taken straight from Rows.
		''' </summary>
		Public ReadOnly Property Count() As Integer
			Get
				Return Me.Rows.Count
			End Get
		End Property

		''' <summary>
		''' Shadows the base indexer so it returns the typed row. An index outside 0 to Count - 1
		''' throws.
		''' </summary>
		Default Public Shadows ReadOnly Property Item(index As Integer) As _760_359Row
			Get
				Return CType(Me.Rows(index), _760_359Row)
			End Get
		End Property

        Public Overrides Function Clone() As DataTable

            ' The table clone has the same columns and no rows. InitVars then binds the fields to
            ' the clone's own columns instead of leaving them Nothing.
            Dim dt As _760_359DataTable = CType(MyBase.Clone(), _760_359DataTable)
            dt.InitVars()
            Return dt

        End Function

#End Region

#Region "Metodi Aggiunti"

		''' <summary>
		''' The new row is detached, but the auto-increment has already given it its Sys_Identity.
		''' It joins the table only through Add_760_359Row.
		''' </summary>
		Public Function New_760_359Row() As _760_359Row
			Return CType(Me.NewRow, _760_359Row)
		End Function

		''' <summary>
		''' Rows.Remove takes the row out of the table completely, so no deleted row stays behind
		''' for change tracking.
		''' </summary>
		Public Sub Remove_760_359Row(ByVal row As _760_359Row)
			Me.Rows.Remove(row)
		End Sub

		''' <summary>
		''' Adding checks the unique key and the non-null columns and throws if either is broken.
		''' </summary>
		Public Sub Add_760_359Row(ByVal row As _760_359Row)
			Me.Rows.Add(row)
		End Sub

		''' <summary>
		''' Yields the rows as DataRow objects; callers cast each one to _760_359Row.
		''' </summary>
		Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
			Return Me.Rows.GetEnumerator()
		End Function

		''' <summary>
		''' This makes NewRow, and so every row in this table, a _760_359Row, which is what the
		''' typed casts in this class depend on.
		''' </summary>
		Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
			Return New _760_359Row(builder)
		End Function

		Protected Overrides Function GetRowType() As System.Type
			Return GetType(_760_359Row)
		End Function

		''' <summary>
		''' The arguments must come in the same order as the key columns in Uqc760_359. The call
		''' returns Nothing when no row matches, and Rows.Find throws MissingPrimaryKeyException
		''' when the table has no primary key.
		''' </summary>
		Public Function FindByKey(ByVal ChiavePadreDic As System.String, ByVal ChiavePadreCustom As System.String, ByVal ChiaveCustom As System.String, ByVal ChiaveMov As System.String, ByVal Sys_NumArc As System.String) As _760_359Row
			Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}), _760_359Row)
		End Function

#End Region

	End Class

	<System.Diagnostics.DebuggerStepThrough()> _
	Partial Public Class _760_359Row
        Inherits DataRowBase

        ''' <summary>
        ''' Each accessor reads its column objects through this field.
        ''' </summary>
        Private dt760_359 As _760_359DataTable
        ''' <summary>
        ''' The typed table is cached once. A row is always created by bridator table's builder, so
        ''' Me.Table is a _760_359DataTable here.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)

            Me.dt760_359 = CType(Me.Table, _760_359DataTable)

        End Sub
        ''' <summary>
        ''' String getters go through GetFieldString with the column's value and name. Setters hand
        ''' the value to SetField, so the column's MaxLength still applies.
        ''' </summary>
        Public Property FLAG As String
			Get
				Return GetFieldString(Me(dt760_359.FLAGColumn), dt760_359.FLAGColumn.ColumnName)
			End Get
			Set(ByVal value As String)
				SetField(Me(dt760_359.FLAGColumn), value, dt760_359.FLAGColumn.ColumnName)
			End Set
		End Property
		Public Property DatVar As String
			Get
				Return GetFieldString(Me(dt760_359.DatVarColumn), dt760_359.DatVarColumn.ColumnName)
			End Get
			Set(ByVal value As String)
				SetField(Me(dt760_359.DatVarColumn), value, dt760_359.DatVarColumn.ColumnName)
			End Set
		End Property
		Public Property OraVar As String
			Get
				Return GetFieldString(Me(dt760_359.OraVarColumn), dt760_359.OraVarColumn.ColumnName)
			End Get
			Set(ByVal value As String)
				SetField(Me(dt760_359.OraVarColumn), value, dt760_359.OraVarColumn.ColumnName)
			End Set
		End Property
		Public Property FlagEdit As String
			Get
				Return GetFieldString(Me(dt760_359.FlagEditColumn), dt760_359.FlagEditColumn.ColumnName)
			End Get
			Set(ByVal value As String)
				SetField(Me(dt760_359.FlagEditColumn), value, dt760_359.FlagEditColumn.ColumnName)
			End Set
		End Property
		Public Property ChiavePadreDic As String
			Get
				Return GetFieldString(Me(dt760_359.ChiavePadreDicColumn), dt760_359.ChiavePadreDicColumn.ColumnName)
			End Get
			Set(ByVal value As String)
				SetField(Me(dt760_359.ChiavePadreDicColumn), value, dt760_359.ChiavePadreDicColumn.ColumnName)
			End Set
		End Property
		Public Property ChiavePadreCustom As String
			Get
				Return GetFieldString(Me(dt760_359.ChiavePadreCustomColumn), dt760_359.ChiavePadreCustomColumn.ColumnName)
			End Get
			Set(ByVal value As String)
				SetField(Me(dt760_359.ChiavePadreCustomColumn), value, dt760_359.ChiavePadreCustomColumn.ColumnName)
			End Set
		End Property
		Public Property ChiaveCustom As String
			Get
				Return GetFieldString(Me(dt760_359.ChiaveCustomColumn), dt760_359.ChiaveCustomColumn.ColumnName)
			End Get
			Set(ByVal value As String)
				SetField(Me(dt760_359.ChiaveCustomColumn), value, dt760_359.ChiaveCustomColumn.ColumnName)
			End Set
		End Property
		Public Property ChiaveMov As String
			Get
				Return GetFieldString(Me(dt760_359.ChiaveMovColumn), dt760_359.ChiaveMovColumn.ColumnName)
			End Get
			Set(ByVal value As String)
				SetField(Me(dt760_359.ChiaveMovColumn), value, dt760_359.ChiaveMovColumn.ColumnName)
			End Set
		End Property
		Public Property AliCampione As String
			Get
				Return GetFieldString(Me(dt760_359.AliCampioneColumn), dt760_359.AliCampioneColumn.ColumnName)
			End Get
			Set(ByVal value As String)
				SetField(Me(dt760_359.AliCampioneColumn), value, dt760_359.AliCampioneColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Int64 column accessed as Long through GetFieldlong.
		''' </summary>
		Public Property ImpCampione As Long
			Get
				Return GetFieldlong(Me(dt760_359.ImpCampioneColumn), dt760_359.ImpCampioneColumn.ColumnName)
			End Get
			Set(ByVal value As Long)
				SetField(Me(dt760_359.ImpCampioneColumn), value, dt760_359.ImpCampioneColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Same column as ImpCampione; only bolNegative is passed on as the extra argument to
		''' GetFieldlong.
		''' </summary>
		Public ReadOnly Property ImpCampione(bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_359.ImpCampioneColumn), dt760_359.ImpCampioneColumn.ColumnName, bolNegative)
			End Get
		End Property
		Public Property Sys_NumArc As String
			Get
				Return GetFieldString(Me(dt760_359.Sys_NumArcColumn), dt760_359.Sys_NumArcColumn.ColumnName)
			End Get
			Set(ByVal value As String)
				SetField(Me(dt760_359.Sys_NumArcColumn), value, dt760_359.Sys_NumArcColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		''' The setter can overwrite the value the auto-increment assigned; the column still rejects
		''' null.
		''' </summary>
		Public Property Sys_Identity As Integer
			Get
				Return GetFieldInt(Me(dt760_359.Sys_IdentityColumn), dt760_359.Sys_IdentityColumn.ColumnName)
			End Get
			Set(ByVal value As Integer)
				SetField(Me(dt760_359.Sys_IdentityColumn), value, dt760_359.Sys_IdentityColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		''' This value must be set before the row is added, because the column has no default and
		''' does not allow nulls.
		''' </summary>
		Public Property Sys_NumDic As Integer
			Get
				Return GetFieldInt(Me(dt760_359.Sys_NumDicColumn), dt760_359.Sys_NumDicColumn.ColumnName)
			End Get
			Set(ByVal value As Integer)
				SetField(Me(dt760_359.Sys_NumDicColumn), value, dt760_359.Sys_NumDicColumn.ColumnName)
			End Set
		End Property

    End Class

End Class
