' Gives a fixed nine-column table a strongly typed DataSet wrapper with typed column, row and
' lookup access. A DataSet is made either fresh, where InitClass builds the one table, or from
' serialized data, where the table is rebuilt from an XML schema before the rows are read. The
' dataset and the table each keep cached references to their table or columns, and each has an
' InitVars method that re-reads those references by name after a clone or a merge. Rows are
' created through the table so that they come out as the typed row class, whose properties read
' and write cells through the cached columns.
Option Explicit On
Option Strict On

Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), DebuggerStepThrough()> _
Public Class dsDB_TabComAltaDensAb
	Inherits DataSetBase

	''' <summary>
	''' Cached typed table. It is reset by InitClass or InitVars and must be refreshed whenever the
	''' Tables collection is replaced, as in Clone.
	''' </summary>
	Private dtDB_TabComAltaDensAb As _DB_TabComAltaDensAbDataTable

	Public Sub New()
		MyBase.New()
		InitClass()
	End Sub

	Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
		' CStr of a missing value gives Nothing, which selects the InitClass branch below.
		Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))

		If Not strSchema Is Nothing Then
			Dim ds As New DataSet()
			Dim xr As System.Xml.XmlTextReader = New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema))
			ds.ReadXmlSchema(xr)
			' The typed table is added only when the schema holds a table of this exact name. It
			' gets its columns from the Merge call below, because the constructor that takes a
			' DataTable copies only the name.
			If Not ds.Tables("DB_TabComAltaDensAb") Is Nothing Then
				Me.Tables.Add(New _DB_TabComAltaDensAbDataTable(ds.Tables("DB_TabComAltaDensAb")))
			End If

			MyBase.DataSetName = ds.DataSetName
			MyBase.EnforceConstraints = ds.EnforceConstraints
			' The schema-only DataSet has no rows, so this merge brings in structure only, and
			' MissingSchemaAction.Add creates any columns the typed table lacks.
			Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
			InitVars()
		Else
			InitClass()
		End If

		' Row data is read last, once the typed table and its columns exist, so loaded rows are
		' built as the typed row class.
		GetSerializationData(info, context)
	End Sub

	Friend Sub InitVars()
		' The indexer returns Nothing for a missing name, so a schema without this table leaves
		' the field Nothing and skips the column binding.
		dtDB_TabComAltaDensAb = CType(MyBase.Tables("DB_TabComAltaDensAb"), _DB_TabComAltaDensAbDataTable)
		If Not dtDB_TabComAltaDensAb Is Nothing Then
			dtDB_TabComAltaDensAb.InitVars()
		End If
	End Sub

	Private Sub InitClass()
		MyBase.DataSetName = "dsDB_TabComAltaDensAb"
		MyBase.EnforceConstraints = True

		dtDB_TabComAltaDensAb = New _DB_TabComAltaDensAbDataTable()
		Me.Tables.Add(dtDB_TabComAltaDensAb)
	End Sub

	''' <summary>
	''' Returning False means the Tables and Relations properties are not persisted through the
	''' ShouldSerialize pattern, so the schema-and-data route above is the one that carries the
	''' content.
	''' </summary>
	Protected Overrides Function ShouldSerializeTables() As Boolean
		Return False
	End Function

	Protected Overrides Function ShouldSerializeRelations() As Boolean
		Return False
	End Function

	''' <summary>
	''' Uses an exact type match, so a subclass of objtype is not found. It returns Nothing when no
	''' table matches.
	''' </summary>
	Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
		For Each objDataTable As DataTable In Me.Tables
			If objDataTable.GetType() Is objtype Then
				Return CType(objDataTable, DataTableBase)
			End If
		Next

		Return Nothing
	End Function

	'''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
	''''DB_TabComAltaDensAb
	Public ReadOnly Property _DB_TabComAltaDensAb() As _DB_TabComAltaDensAbDataTable
		Get
			Return Me.dtDB_TabComAltaDensAb
		End Get
	End Property

	Public Overrides Function Clone() As DataSet
		' The base Clone copies structure without rows, and InitVars then points the cached field
		' at the clone's own table instead of the source's.
		Dim cln As dsDB_TabComAltaDensAb = CType(MyBase.Clone(), dsDB_TabComAltaDensAb)
		cln.InitVars()

		Return cln
	End Function



	<DebuggerStepThrough()> _
	Public Class _DB_TabComAltaDensAbDataTable
		Inherits DataTableBase
		Implements System.Collections.IEnumerable

		''' <summary>
		''' Column references cached for the typed accessors. InitClass sets them when it creates
		''' the columns, and InitVars re-fetches them by name.
		''' </summary>
		Private dcFLAG, dcCodCat, dcFlagLoc, dcComune, dcCap As DataColumn
		Private dcSigProv, dcManuale, dcDataVar, dcSys_Identity As DataColumn

		''' <summary>
		''' Fresh-table path: the columns and key come from InitClass. Both constructors assign the
		''' same base settings, so tables from either path carry the same values.
		''' </summary>
		Friend Sub New()
			MyBase.New("DB_TabComAltaDensAb")

			InitClass()

			Me.NomeDatabase = "BNSTUDIO-2023"
			Me.YearForDbUnico = "2023"
			Me.Schema = ""
			Me.OrdineAggiornamento = 0
			Me.ProgramNs = "lannodor"
		End Sub

		''' <summary>
		''' Deserialization path: only the name is taken from table, and the columns arrive later
		''' through the dataset merge, followed by InitVars.
		''' </summary>
		Friend Sub New(ByVal table As DataTable)
			MyBase.New(table.TableName)

			Me.NomeDatabase = "BNSTUDIO-2023"
			Me.YearForDbUnico = "2023"
			Me.Schema = ""
			Me.OrdineAggiornamento = 0
			Me.ProgramNs = "lannodor"
		End Sub

		''' <summary>
		''' Any column that is absent leaves its field Nothing, and that row accessor will then
		''' fail.
		''' </summary>
		Friend Sub InitVars()
			Me.dcFLAG = MyBase.Columns("FLAG")
			Me.dcCodCat = MyBase.Columns("CodCat")
			Me.dcFlagLoc = MyBase.Columns("FlagLoc")
			Me.dcComune = MyBase.Columns("Comune")
			Me.dcCap = MyBase.Columns("Cap")
			Me.dcSigProv = MyBase.Columns("SigProv")
			Me.dcManuale = MyBase.Columns("Manuale")
			Me.dcDataVar = MyBase.Columns("DataVar")
			Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
		End Sub

		Private Sub InitClass()
			Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
			' Each MaxLength is enforced on assignment, so for example a six-character string set
			' into Cap (limit 5) is rejected with an exception.
			Me.dcFLAG.MaxLength = 1
			MyBase.Columns.Add(Me.dcFLAG)
			Me.dcCodCat = New DataColumn("CodCat", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcCodCat.MaxLength = 4
			MyBase.Columns.Add(Me.dcCodCat)
			Me.dcFlagLoc = New DataColumn("FlagLoc", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcFlagLoc.MaxLength = 1
			MyBase.Columns.Add(Me.dcFlagLoc)
			Me.dcComune = New DataColumn("Comune", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcComune.MaxLength = 40
			MyBase.Columns.Add(Me.dcComune)
			Me.dcCap = New DataColumn("Cap", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcCap.MaxLength = 5
			MyBase.Columns.Add(Me.dcCap)
			Me.dcSigProv = New DataColumn("SigProv", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcSigProv.MaxLength = 2
			MyBase.Columns.Add(Me.dcSigProv)
			Me.dcManuale = New DataColumn("Manuale", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcManuale.MaxLength = 1
			MyBase.Columns.Add(Me.dcManuale)
			Me.dcDataVar = New DataColumn("DataVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcDataVar.MaxLength = 8
			MyBase.Columns.Add(Me.dcDataVar)
			Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			' The first new row gets 1 and the next gets 2, because seed and step are both 1, so
			' callers normally leave this value unset.
			Me.dcSys_Identity.AllowDBNull = False
			Me.dcSys_Identity.AutoIncrement = True
			Me.dcSys_Identity.AutoIncrementSeed = 1
			Me.dcSys_Identity.AutoIncrementStep = 1
			MyBase.Columns.Add(Me.dcSys_Identity)

			' The True argument makes CodCat plus FlagLoc the primary key. Adding a second row
			' with the same pair, such as "A" and "B", raises a constraint error, and FindByKey
			' depends on this key.
			MyBase.Constraints.Add(New UniqueConstraint("UqcDB_TabComAltaDensAb", New DataColumn() {Me.dcCodCat, Me.dcFlagLoc}, True))
		End Sub


		Public ReadOnly Property FLAGColumn() As DataColumn
			Get
				Return Me.dcFLAG
			End Get
		End Property
		Public ReadOnly Property CodCatColumn() As DataColumn
			Get
				Return Me.dcCodCat
			End Get
		End Property
		Public ReadOnly Property FlagLocColumn() As DataColumn
			Get
				Return Me.dcFlagLoc
			End Get
		End Property
		Public ReadOnly Property ComuneColumn() As DataColumn
			Get
				Return Me.dcComune
			End Get
		End Property
		Public ReadOnly Property CapColumn() As DataColumn
			Get
				Return Me.dcCap
			End Get
		End Property
		Public ReadOnly Property SigProvColumn() As DataColumn
			Get
				Return Me.dcSigProv
			End Get
		End Property
		Public ReadOnly Property ManualeColumn() As DataColumn
			Get
				Return Me.dcManuale
			End Get
		End Property
		Public ReadOnly Property DataVarColumn() As DataColumn
			Get
				Return Me.dcDataVar
			End Get
		End Property
		Public ReadOnly Property Sys_IdentityColumn() As DataColumn
			Get
				Return Me.dcSys_Identity
			End Get
		End Property

		Public ReadOnly Property Count() As Integer
			Get
				Return Me.Rows.Count
			End Get
		End Property

		''' <summary>
		''' Casts the row at the position, and an index outside 0 to Count-1 throws.
		''' </summary>
		Default Public ReadOnly Property Item(ByVal index As Integer) As _DB_TabComAltaDensAbRow
			Get
				Return CType(Me.Rows(index), _DB_TabComAltaDensAbRow)
			End Get
		End Property

		Public Overrides Function Clone() As DataTable
			Dim cln As _DB_TabComAltaDensAbDataTable = CType(MyBase.Clone(), _DB_TabComAltaDensAbDataTable)
			cln.InitVars()

			Return cln
		End Function

		''' <summary>
		''' The row is detached and is outside the table until it is passed to
		''' Add_DB_TabComAltaDensAbRow.
		''' </summary>
		Public Function New_DB_TabComAltaDensAbRow() As _DB_TabComAltaDensAbRow
			Return CType(Me.NewRow(), _DB_TabComAltaDensAbRow)
		End Function

		''' <summary>
		''' Rows.Remove takes the row out of the collection entirely, so no Deleted row stays behind
		''' for later change tracking.
		''' </summary>
		Public Sub Remove_DB_TabComAltaDensAbRow(ByVal row As _DB_TabComAltaDensAbRow)
			Me.Rows.Remove(row)
		End Sub

		Public Sub Add_DB_TabComAltaDensAbRow(ByVal row As _DB_TabComAltaDensAbRow)
			Me.Rows.Add(row)
		End Sub


		''' <summary>
		''' Yields rows typed as Object, so callers cast each one to _DB_TabComAltaDensAbRow.
		''' </summary>
		Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
			Return Me.Rows.GetEnumerator()
		End Function

		''' <summary>
		''' Together with GetRowType, this makes NewRow and any loaded rows instances of the typed
		''' row, which the casts in New_DB_TabComAltaDensAbRow and Item rely on.
		''' </summary>
		Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
			Return New _DB_TabComAltaDensAbRow(builder)
		End Function

		Protected Overrides Function GetRowType() As Type
			Return GetType(_DB_TabComAltaDensAbRow)
		End Function

		''' <summary>
		''' The values must follow key order, CodCat then FlagLoc, and the result is Nothing when no
		''' row matches.
		''' </summary>
		Public Function FindByKey(ByVal CodCat As String, ByVal FlagLoc As String) As _DB_TabComAltaDensAbRow
			Return CType(Me.Rows.Find(New Object() {CodCat, FlagLoc}), _DB_TabComAltaDensAbRow)
		End Function
	End Class

	<DebuggerStepThrough()> _
	Public Class _DB_TabComAltaDensAbRow
		Inherits DataRowBase

		Private dtDB_TabComAltaDensAb As _DB_TabComAltaDensAbDataTable

		Friend Sub New(ByVal rb As DataRowBuilder)
			MyBase.New(rb)

			' The typed table is cached when the row is built, and every accessor below reads bridator
			' columns through it.
			dtDB_TabComAltaDensAb = CType(MyBase.Table, _DB_TabComAltaDensAbDataTable)
		End Sub

		''' <summary>
		''' Shadows hides a base-class member of the same name, so this property is reached only
		''' through a reference typed as _DB_TabComAltaDensAbRow.
		''' </summary>
		Public Shadows Property FLAG() As String
			Get
				Return GetFieldString(MyBase.Item(dtDB_TabComAltaDensAb.FLAGColumn), dtDB_TabComAltaDensAb.FLAGColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(MyBase.Item(dtDB_TabComAltaDensAb.FLAGColumn), Value, dtDB_TabComAltaDensAb.FLAGColumn.ColumnName)
			End Set
		End Property
		Public Property CodCat() As String
			Get
				Return GetFieldString(MyBase.Item(dtDB_TabComAltaDensAb.CodCatColumn), dtDB_TabComAltaDensAb.CodCatColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(MyBase.Item(dtDB_TabComAltaDensAb.CodCatColumn), Value, dtDB_TabComAltaDensAb.CodCatColumn.ColumnName)
			End Set
		End Property
		Public Property FlagLoc() As String
			Get
				Return GetFieldString(MyBase.Item(dtDB_TabComAltaDensAb.FlagLocColumn), dtDB_TabComAltaDensAb.FlagLocColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(MyBase.Item(dtDB_TabComAltaDensAb.FlagLocColumn), Value, dtDB_TabComAltaDensAb.FlagLocColumn.ColumnName)
			End Set
		End Property
		Public Property Comune() As String
			Get
				Return GetFieldString(MyBase.Item(dtDB_TabComAltaDensAb.ComuneColumn), dtDB_TabComAltaDensAb.ComuneColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(MyBase.Item(dtDB_TabComAltaDensAb.ComuneColumn), Value, dtDB_TabComAltaDensAb.ComuneColumn.ColumnName)
			End Set
		End Property
		Public Property Cap() As String
			Get
				Return GetFieldString(MyBase.Item(dtDB_TabComAltaDensAb.CapColumn), dtDB_TabComAltaDensAb.CapColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(MyBase.Item(dtDB_TabComAltaDensAb.CapColumn), Value, dtDB_TabComAltaDensAb.CapColumn.ColumnName)
			End Set
		End Property
		Public Property SigProv() As String
			Get
				Return GetFieldString(MyBase.Item(dtDB_TabComAltaDensAb.SigProvColumn), dtDB_TabComAltaDensAb.SigProvColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(MyBase.Item(dtDB_TabComAltaDensAb.SigProvColumn), Value, dtDB_TabComAltaDensAb.SigProvColumn.ColumnName)
			End Set
		End Property
		Public Property Manuale() As String
			Get
				Return GetFieldString(MyBase.Item(dtDB_TabComAltaDensAb.ManualeColumn), dtDB_TabComAltaDensAb.ManualeColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(MyBase.Item(dtDB_TabComAltaDensAb.ManualeColumn), Value, dtDB_TabComAltaDensAb.ManualeColumn.ColumnName)
			End Set
		End Property
		Public Property DataVar() As String
			Get
				Return GetFieldString(MyBase.Item(dtDB_TabComAltaDensAb.DataVarColumn), dtDB_TabComAltaDensAb.DataVarColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(MyBase.Item(dtDB_TabComAltaDensAb.DataVarColumn), Value, dtDB_TabComAltaDensAb.DataVarColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		''' Also Shadows. The column auto-increments, so writing it overrides the generated number
		''' and can clash with later generated values.
		''' </summary>
		Public Shadows Property Sys_Identity() As Integer
			Get
				Return GetFieldInt(MyBase.Item(dtDB_TabComAltaDensAb.Sys_IdentityColumn), dtDB_TabComAltaDensAb.Sys_IdentityColumn.ColumnName)
			End Get
			Set(ByVal Value As Integer)
				SetField(MyBase.Item(dtDB_TabComAltaDensAb.Sys_IdentityColumn), Value, dtDB_TabComAltaDensAb.Sys_IdentityColumn.ColumnName)
			End Set
		End Property

	End Class

End Class
