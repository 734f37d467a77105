' Defines a serializable typed DataSet holding one typed table, `_760_142`, plus the row class for
' it. The table declares sixteen columns with length limits, nullability and an auto-numbered
' `Sys_Identity`, and enforces a unique key on five of them. Each row exposes its columns as typed
' properties that go through the base `GetField*`/`SetField` helpers. Construction sets the schema
' up first, then calls `InitVars`; the cached column and table fields are valid only after that
' step, so every path that builds or copies the schema ends with it.
Imports Bridator.Framework.Base.Serv_DefBase
Imports System
Imports System.Collections
Imports System.ComponentModel
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml

'*** File DS - Classe: ds760_142 ***'

<Serializable(),  _
 DebuggerStepThrough()>  _
Public Class ds760_142
	Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
	''' <summary>
	''' Cached reference to the single table; it is set by `InitClass`, `InitVars` or `Clone`, and
	''' the `_760_142` property returns it.
	''' </summary>
	Private dt760_142 As _760_142DataTable

	Public Sub New()
		Call InitClass
	End Sub

	''' <summary>
	''' Deserialization constructor: it rebuilds the schema from the `XmlSchema` string stored in
	''' `info` if there is one, otherwise it builds the default schema.
	''' </summary>
	Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
		Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))

		' A missing schema string sends control to the `Else` branch, which builds the table
		' exactly as the parameterless constructor does.
		If (Not (strSchema) Is Nothing) Then
			Dim ds As New DataSet()
			ds.ReadXmlSchema(New XmlTextReader( New System.IO.StringReader(strSchema)))
			' The typed table is created with only the name of the schema table and no columns; it
			' is added only if the schema contains a table with this exact name.
			If (Not (ds.Tables("760_142")) Is Nothing) Then
				Me.Tables.Add(New _760_142DataTable(ds.Tables("760_142")))
			End If
			Me.DataSetName = ds.DataSetName
			Me.EnforceConstraints = ds.EnforceConstraints
			' `MissingSchemaAction.Add` copies into `Me` the columns and constraints that the
			' typed table still lacks. This is how the empty table created above gets its columns.
			Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
			' Must follow the `Merge`, because before it the columns do not exist yet and the
			' cached fields would be Nothing.
			Call InitVars
		Else
			Call InitClass
		End If

		' Called in both branches, after the schema is in place.
		Call Me.GetSerializationData(info, context)
	End Sub

	Friend Sub InitVars() 
		' The lookup is by name; if no such table exists, `CType` of Nothing leaves the field
		' Nothing and the column binding below is skipped.
		Me.dt760_142 = CType(Me.Tables("760_142"), _760_142DataTable)

		' Guards against a schema that had no `760_142` table in the deserialization constructor.
		If (Not (Me.dt760_142) Is Nothing) Then
			Me.dt760_142.InitVars
		End If
	End Sub

	Private Sub InitClass() 
		Me.DataSetName = "ds760_142"
		' With this on, the unique constraint declared in the table's `InitClass` is checked on
		' every row add or change.
		Me.EnforceConstraints = true

		Me.dt760_142 = New _760_142DataTable()
		Me.Tables.Add(Me.dt760_142)
	End Sub

    ''' <summary>
    ''' Returning False tells the DataSet design-time serializer not to persist the `Tables`
    ''' collection through that path.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same as `ShouldSerializeTables`, for the `Relations` collection.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returns the first table in `Tables` whose runtime type equals `objtype`, or Nothing when
    ''' none does.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim dt760 As Data.DataTable

        For Each dt760 In Me.Tables
            ' `Equals` on the types is an exact match, so a table of a derived type is not
            ' returned for its base type.
            If dt760.GetType.Equals(objtype) Then
                Return CType(dt760, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next

        ' Reached when `Tables` is empty or no type matched.
        Return Nothing
    End Function


	Public ReadOnly Property [_760_142]() As _760_142DataTable
		Get
			Return Me.dt760_142
		End Get
	End Property

	''' <summary>
	''' `MyBase.Clone` copies the structure without the data; `InitVars` then repoints `dt760_142`
	''' at the clone's own table instead of leaving the field unset.
	''' </summary>
	Public Overrides Function Clone() As DataSet
	    Dim newDS As ds760_142 = CType(MyBase.Clone(), ds760_142)
		newDS.InitVars()

		Return newDS
	End Function


	'*** File DT - Classe: _760_142DataTable ***'

	<DebuggerStepThrough()>  _
	Public Class _760_142DataTable
		Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
		Implements IEnumerable 

		''' <summary>
		''' Each column field below is filled either by `InitClass` (new columns) or by `InitVars`
		''' (columns that already exist, found by name), and is returned by the matching `...Column`
		''' property.
		''' </summary>
		Private dcFLAG As DataColumn

		Private dcDatVar As DataColumn

		Private dcOraVar As DataColumn

		Private dcFlagEdit As DataColumn

		Private dcChiavePadreDic As DataColumn

		Private dcChiavePadreCustom As DataColumn

		Private dcChiaveCustom As DataColumn

		Private dcCodEst As DataColumn

		Private dcAnno As DataColumn

		Private dcReddEstero As DataColumn

		Private dcImpoArt165 As DataColumn

		Private dcImpEstera As DataColumn

		Private dcCredIndir As DataColumn

		Private dcSys_NumArc As DataColumn

		Private dcSys_Identity As DataColumn

		Private dcSys_NumDic As DataColumn

		''' <summary>
		''' Builds the full column set and the key; used when the DataSet creates its table from
		''' scratch.
		''' </summary>
		Friend Sub New() 
			MyBase.New("760_142")
			Call Me.InitClass
			'*** coll. prop. aggiunte
			NomeDatabase = "BNSTUDIO-2023"
			YearForDbUnico = "2023"
			Schema = "" 
			OrdineAggiornamento = 0
			ProgramNs = "lannodor"
		End Sub

		''' <summary>
		''' Takes only the name from `table`: no columns are created here, so the caller must add
		''' them (as the `Merge` in the deserialization constructor does) and then call `InitVars`.
		''' </summary>
		Friend Sub New(ByVal table As DataTable) 
			MyBase.New(table.TableName)
			'*** coll. prop. aggiunte
			NomeDatabase = "BNSTUDIO-2023"
			YearForDbUnico = "2023"
			Schema = "" 
			OrdineAggiornamento = 0
			ProgramNs = "lannodor"
		End Sub

		''' <summary>
		''' Rebinds every column field by name. A column absent from the table leaves its field
		''' Nothing, and the row accessors for that column would then fail.
		''' </summary>
		Friend Sub InitVars() 
			Me.dcFLAG = MyBase.Columns("FLAG")
			Me.dcDatVar = MyBase.Columns("DatVar")
			Me.dcOraVar = MyBase.Columns("OraVar")
			Me.dcFlagEdit = MyBase.Columns("FlagEdit")
			Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
			Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
			Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
			Me.dcCodEst = MyBase.Columns("CodEst")
			Me.dcAnno = MyBase.Columns("Anno")
			Me.dcReddEstero = MyBase.Columns("ReddEstero")
			Me.dcImpoArt165 = MyBase.Columns("ImpoArt165")
			Me.dcImpEstera = MyBase.Columns("ImpEstera")
			Me.dcCredIndir = MyBase.Columns("CredIndir")
			Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
			Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
			Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
		End Sub

		''' <summary>
		''' `MaxLength` on string columns makes the table reject longer values with an
		''' ArgumentException; for example, a 7-character `DatVar` is refused because its limit is
		''' 6.
		''' </summary>
		Private Sub InitClass() 
			Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcFLAG.MaxLength = 1
			MyBase.Columns.Add(Me.dcFLAG)

			Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcDatVar.MaxLength = 6
			MyBase.Columns.Add(Me.dcDatVar)

			Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcOraVar.MaxLength = 4
			MyBase.Columns.Add(Me.dcOraVar)

			Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcFlagEdit.MaxLength = 1
			MyBase.Columns.Add(Me.dcFlagEdit)

			Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChiavePadreDic.MaxLength = 4
			' `"PK"` is only an extended property, read by code outside this table; the uniqueness
			' actually enforced comes from the `UniqueConstraint` at the end.
			Me.dcChiavePadreDic.ExtendedProperties.Add("PK", TRUE)
			MyBase.Columns.Add(Me.dcChiavePadreDic)

			Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChiavePadreCustom.MaxLength = 3
			Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", TRUE)
			MyBase.Columns.Add(Me.dcChiavePadreCustom)

			Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChiaveCustom.MaxLength = 3
			Me.dcChiaveCustom.ExtendedProperties.Add("PK", TRUE)
			MyBase.Columns.Add(Me.dcChiaveCustom)

			Me.dcCodEst = New DataColumn("CodEst", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcCodEst.MaxLength = 3
			MyBase.Columns.Add(Me.dcCodEst)

			Me.dcAnno = New DataColumn("Anno", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcAnno.MaxLength = 4
			MyBase.Columns.Add(Me.dcAnno)

			' The three amount columns are Int64; they have no `MaxLength`, and nulls are allowed.
			Me.dcReddEstero = New DataColumn("ReddEstero", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.dcReddEstero)

			Me.dcImpoArt165 = New DataColumn("ImpoArt165", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.dcImpoArt165)

			Me.dcImpEstera = New DataColumn("ImpEstera", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.dcImpEstera)

			' Int16 column whose typed setter accepts only 0, 1 or 2.
			Me.dcCredIndir = New DataColumn("CredIndir", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.dcCredIndir)

			Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcSys_NumArc.MaxLength = 3
			MyBase.Columns.Add(Me.dcSys_NumArc)

			Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			' `AutoIncrement` with seed 1 and step 1 numbers rows 1, 2, 3 as they are created, so
			' `Sys_Identity` in the key normally differs even when the other four key values
			' repeat.
			Me.dcSys_Identity.AllowDBNull = false
			Me.dcSys_Identity.AutoIncrement = true
			Me.dcSys_Identity.AutoIncrementSeed = 1
			Me.dcSys_Identity.AutoIncrementStep = 1
			MyBase.Columns.Add(Me.dcSys_Identity)

			Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			' Has no default and does not allow DBNull, so it must be assigned before the row is
			' added or the add throws NoNullAllowedException.
			Me.dcSys_NumDic.AllowDBNull = false
			MyBase.Columns.Add(Me.dcSys_NumDic)

			' The last argument makes this the primary key, which Rows.Find in FindByKey needs.
			' Bridator five columns, in this order, fix the order of the values FindByKey passes. With
			' EnforceConstraints on, adding a row whose five values match an existing row throws
			' ConstraintException.
			Me.Constraints.Add(New UniqueConstraint("Uqc760_142", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, true))
		End Sub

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

		Public ReadOnly Property CodEstColumn() As DataColumn 
			Get 
				Return Me.dcCodEst 
			End Get 
		End Property

		Public ReadOnly Property AnnoColumn() As DataColumn 
			Get 
				Return Me.dcAnno 
			End Get 
		End Property

		Public ReadOnly Property ReddEsteroColumn() As DataColumn 
			Get 
				Return Me.dcReddEstero 
			End Get 
		End Property

		Public ReadOnly Property ImpoArt165Column() As DataColumn 
			Get 
				Return Me.dcImpoArt165 
			End Get 
		End Property

		Public ReadOnly Property ImpEsteraColumn() As DataColumn 
			Get 
				Return Me.dcImpEstera 
			End Get 
		End Property

		Public ReadOnly Property CredIndirColumn() As DataColumn 
			Get 
				Return Me.dcCredIndir 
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

		''' <summary>
		''' Shortcut for `Rows.Count`; it counts rows that are marked deleted but not yet accepted.
		''' </summary>
		Public ReadOnly Property Count() As Integer 
			Get 
				Return Me.Rows.Count 
			End Get 
		End Property

		''' <summary>
		''' Casts the row at `index` to the typed row; an index outside 0 to `Count`-1 throws from
		''' `Rows`.
		''' </summary>
		Default Public ReadOnly Property Item(ByVal index As Integer) As _760_142Row 
			Get 
				Return CType(Me.Rows(index), _760_142Row) 
			End Get 
		End Property

		''' <summary>
		''' Same reason as the DataSet's `Clone`: the copied table has new `DataColumn` objects, so
		''' the cached fields must be rebound to them.
		''' </summary>
		Public Overloads Overrides Function Clone() As DataTable
	        Dim newTable As _760_142DataTable = CType(MyBase.Clone(), _760_142DataTable)
	        newTable.InitVars()

	        Return newTable
		End Function

		''' <summary>
		''' `NewRow` goes through `NewRowFromBuilder`, so the cast succeeds; the row is detached and
		''' has its next `Sys_Identity` until `Add_760_142Row` attaches it.
		''' </summary>
		Public Function New_760_142Row() As _760_142Row 
			Return CType(Me.NewRow(),_760_142Row)
		End Function

		''' <summary>
		''' `Rows.Remove` takes the row out of the collection at once instead of marking it
		''' `Deleted`, so no delete is left pending for an update.
		''' </summary>
		Public Sub Remove_760_142Row(ByVal row As _760_142Row)
			Me.Rows.Remove(row)
		End Sub

		''' <summary>
		''' Add checks happen here: a null `Sys_NumDic`, an over-long string or a duplicate
		''' five-column key throws, and the row is not added.
		''' </summary>
		Public Sub Add_760_142Row(ByVal row As _760_142Row)
			Me.Rows.Add(row)
		End Sub

		''' <summary>
		''' Enumerates the raw `DataRow` objects; because of `NewRowFromBuilder`, each of them can
		''' be cast to `_760_142Row`.
		''' </summary>
		Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
			Return Me.Rows.GetEnumerator()
		End Function

		''' <summary>
		''' Override that makes every row the table creates, through `NewRow` or loading, an
		''' instance of the typed row.
		''' </summary>
		Protected Overrides Function NewRowFromBuilder (ByVal builder As DataRowBuilder) As DataRow
			Return New _760_142Row(builder)
		End Function

		''' <summary>
		''' Tells the table the type of its rows, so arrays the base DataTable builds use
		''' `_760_142Row`.
		''' </summary>
		Protected Overrides Function GetRowType() As System.Type
			Return GetType(_760_142Row)
		End Function

		''' <summary>
		''' Returns Nothing when no row has all five values; for example,
		''' `FindByKey("A","B","C","001",2)` matches only the row whose key columns hold exactly
		''' those values.
		''' </summary>
		Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_142Row
			Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_142Row)
		End Function

	End Class

	'*** File DR - Classe: _760_142Row ***'

	<DebuggerStepThrough()>  _
	Public Class _760_142Row
		Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
		Private dt760_142 As _760_142DataTable
	
		Friend Sub New(ByVal rb As DataRowBuilder) 
			MyBase.New(rb)
			' The row keeps bridator typed table so each accessor can reach the column fields directly.
			Me.dt760_142 = CType(Me.Table, _760_142DataTable)
	
		End Sub

		''' <summary>
		''' Every accessor below passes both the current cell value and the column name to the base
		''' `GetField*`/`SetField` helpers instead of reading or writing the cell directly.
		''' </summary>
		Public Property FLAG() As String
			Get
				Return Me.GetFieldString(Me(Me.dt760_142.FLAGColumn), Me.dt760_142.FLAGColumn.ColumnName)
			End Get
			Set(Byval Value As String)
				Me.SetField(Me(Me.dt760_142.FLAGColumn), Value, Me.dt760_142.FLAGColumn.ColumnName)
			End Set
		End Property

		Public Property DatVar() As String
			Get
				Return Me.GetFieldString(Me(Me.dt760_142.DatVarColumn), Me.dt760_142.DatVarColumn.ColumnName)
			End Get
			Set(Byval Value As String)
				Me.SetField(Me(Me.dt760_142.DatVarColumn), Value, Me.dt760_142.DatVarColumn.ColumnName)
			End Set
		End Property

		Public Property OraVar() As String
			Get
				Return Me.GetFieldString(Me(Me.dt760_142.OraVarColumn), Me.dt760_142.OraVarColumn.ColumnName)
			End Get
			Set(Byval Value As String)
				Me.SetField(Me(Me.dt760_142.OraVarColumn), Value, Me.dt760_142.OraVarColumn.ColumnName)
			End Set
		End Property

		Public Property FlagEdit() As String
			Get
				Return Me.GetFieldString(Me(Me.dt760_142.FlagEditColumn), Me.dt760_142.FlagEditColumn.ColumnName)
			End Get
			Set(Byval Value As String)
				Me.SetField(Me(Me.dt760_142.FlagEditColumn), Value, Me.dt760_142.FlagEditColumn.ColumnName)
			End Set
		End Property

		Public Property ChiavePadreDic() As String
			Get
				Return Me.GetFieldString(Me(Me.dt760_142.ChiavePadreDicColumn), Me.dt760_142.ChiavePadreDicColumn.ColumnName)
			End Get
			Set(Byval Value As String)
				Me.SetField(Me(Me.dt760_142.ChiavePadreDicColumn), Value, Me.dt760_142.ChiavePadreDicColumn.ColumnName)
			End Set
		End Property

		Public Property ChiavePadreCustom() As String
			Get
				Return Me.GetFieldString(Me(Me.dt760_142.ChiavePadreCustomColumn), Me.dt760_142.ChiavePadreCustomColumn.ColumnName)
			End Get
			Set(Byval Value As String)
				Me.SetField(Me(Me.dt760_142.ChiavePadreCustomColumn), Value, Me.dt760_142.ChiavePadreCustomColumn.ColumnName)
			End Set
		End Property

		Public Property ChiaveCustom() As String
			Get
				Return Me.GetFieldString(Me(Me.dt760_142.ChiaveCustomColumn), Me.dt760_142.ChiaveCustomColumn.ColumnName)
			End Get
			Set(Byval Value As String)
				Me.SetField(Me(Me.dt760_142.ChiaveCustomColumn), Value, Me.dt760_142.ChiaveCustomColumn.ColumnName)
			End Set
		End Property

		Public Property CodEst() As String
			Get
				Return Me.GetFieldString(Me(Me.dt760_142.CodEstColumn), Me.dt760_142.CodEstColumn.ColumnName)
			End Get
			Set(Byval Value As String)
				Me.SetField(Me(Me.dt760_142.CodEstColumn), Value, Me.dt760_142.CodEstColumn.ColumnName)
			End Set
		End Property

		Public Property Anno() As String
			Get
				Return Me.GetFieldString(Me(Me.dt760_142.AnnoColumn), Me.dt760_142.AnnoColumn.ColumnName)
			End Get
			Set(Byval Value As String)
				Me.SetField(Me(Me.dt760_142.AnnoColumn), Value, Me.dt760_142.AnnoColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' The plain getter always passes False as the last argument; the indexed overload below
		''' lets the caller choose that flag.
		''' </summary>
		Public Property ReddEstero() As Int64
			Get
				Return Me.GetFieldlong(Me(Me.dt760_142.ReddEsteroColumn), Me.dt760_142.ReddEsteroColumn.ColumnName, False)
			End Get
			Set(Byval Value As Int64)
				Me.SetField(Me(Me.dt760_142.ReddEsteroColumn), Value, Me.dt760_142.ReddEsteroColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Read-only overload that forwards `bolNegative` unchanged to `GetFieldlong`; `ImpoArt165`
		''' and `ImpEstera` follow the same pattern.
		''' </summary>
		Public ReadOnly Property ReddEstero(ByVal bolNegative As Boolean) As Int64
			Get
				Return Me.GetFieldlong(Me(Me.dt760_142.ReddEsteroColumn), Me.dt760_142.ReddEsteroColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property ImpoArt165() As Int64
			Get
				Return Me.GetFieldlong(Me(Me.dt760_142.ImpoArt165Column), Me.dt760_142.ImpoArt165Column.ColumnName, False)
			End Get
			Set(Byval Value As Int64)
				Me.SetField(Me(Me.dt760_142.ImpoArt165Column), Value, Me.dt760_142.ImpoArt165Column.ColumnName)
			End Set
		End Property

		Public  ReadOnly Property ImpoArt165(ByVal bolNegative As Boolean) As Int64
			Get
				Return Me.GetFieldlong(Me(Me.dt760_142.ImpoArt165Column), Me.dt760_142.ImpoArt165Column.ColumnName, bolNegative)
			End Get
		End Property

		Public Property ImpEstera() As Int64
			Get
				Return Me.GetFieldlong(Me(Me.dt760_142.ImpEsteraColumn), Me.dt760_142.ImpEsteraColumn.ColumnName, False)
			End Get
			Set(Byval Value As Int64)
				Me.SetField(Me(Me.dt760_142.ImpEsteraColumn), Value, Me.dt760_142.ImpEsteraColumn.ColumnName)
			End Set
		End Property

		Public  ReadOnly Property ImpEstera(ByVal bolNegative As Boolean) As Int64
			Get
				Return Me.GetFieldlong(Me(Me.dt760_142.ImpEsteraColumn), Me.dt760_142.ImpEsteraColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' The getter reads through `GetFieldShort`; the setter filters values before storing them.
		''' </summary>
		Public Property CredIndir() As Int16
			Get
				Return Me.GetFieldShort(Me(Me.dt760_142.CredIndirColumn), Me.dt760_142.CredIndirColumn.ColumnName)
			End Get
			Set(Byval Value As Int16)
				' Tests whether the value's text is a substring of `"0|1|2"`. For example, 1 gives
				' "1", which is found, so it is stored; 3, 12 or -1 are not found, so a message
				' box names the value and the cell keeps its old content without an exception.
				IF (NOT "0|1|2".Contains(value.ToString)) THEN 
				MSGBOX(sTRING.fORMAT("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CredIndir della tabella 760_142",value.ToString))
				ELSE
				Me.SetField(Me(Me.dt760_142.CredIndirColumn), Value, Me.dt760_142.CredIndirColumn.ColumnName)
				END IF
			End Set
		End Property

		Public Property Sys_NumArc() As String
			Get
				Return Me.GetFieldString(Me(Me.dt760_142.Sys_NumArcColumn), Me.dt760_142.Sys_NumArcColumn.ColumnName)
			End Get
			Set(Byval Value As String)
				Me.SetField(Me(Me.dt760_142.Sys_NumArcColumn), Value, Me.dt760_142.Sys_NumArcColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' `Sys_Identity` is normally filled by the auto-increment; setting it by hand can clash
		''' with the five-column unique key.
		''' </summary>
		Public Property Sys_Identity() As Int32
			Get
				Return Me.GetFieldInt(Me(Me.dt760_142.Sys_IdentityColumn), Me.dt760_142.Sys_IdentityColumn.ColumnName)
			End Get
			Set(Byval Value As Int32)
				Me.SetField(Me(Me.dt760_142.Sys_IdentityColumn), Value, Me.dt760_142.Sys_IdentityColumn.ColumnName)
			End Set
		End Property

		Public Property Sys_NumDic() As Int32
			Get
				Return Me.GetFieldInt(Me(Me.dt760_142.Sys_NumDicColumn), Me.dt760_142.Sys_NumDicColumn.ColumnName)
			End Get
			Set(Byval Value As Int32)
				Me.SetField(Me(Me.dt760_142.Sys_NumDicColumn), Value, Me.dt760_142.Sys_NumDicColumn.ColumnName)
			End Set
		End Property

	End Class

End Class
