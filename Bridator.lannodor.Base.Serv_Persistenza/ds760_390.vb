' Defines a typed DataSet holding one table named 760_390, with a typed table class that exposes
' its seventeen columns and a typed row class with one property per column. A new instance builds
' the columns and a five-column unique primary key in code. A deserialized instance instead gets
' them by merging the stored XML schema into an empty typed table, then loads rows from the
' DataSet serialization data. After any path that creates columns without InitClass (the merge or
' Clone), InitVars must run so the cached column fields point at the live columns. Rows cache
' their owning typed table and reach every column through it, so typed rows work only inside a
' _760_390DataTable.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Runtime.Serialization
Imports System.IO
Imports System.Xml

<Serializable(), _
System.Diagnostics.DebuggerStepThrough()> _
Public Class [ds760_390]
Inherits DataSetBase

	''' <summary>
	''' Cached typed table. It is Nothing when a deserialized schema has no table named 760_390, and
	''' then the _760_390 property returns Nothing as well.
	''' </summary>
	Private dt760_390 As [ds760_390]._760_390DataTable
	
	Public Sub New()
		
		MyBase.New()
		
		' InitClass creates the table together with its columns and constraint, so the cached
		' fields are valid without calling InitVars.
		Me.InitClass()
		
	End Sub
	
	''' <summary>
	''' Rebuilds the data set from bridator serialized form. The layout comes from the XML schema stored
	''' under "XmlSchema", and the rows are read afterwards, so the rows land in the typed table.
	''' </summary>
	Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
		
		MyBase.New()
		
		' SerializationInfo.GetValue throws a SerializationException if the stream has no
		' "XmlSchema" entry, so an entry holding Nothing is the only way to reach the Else branch.
		Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
		
		If Not strSchema Is Nothing Then
			
			Dim ds As New DataSet()
			
			' Only the schema is read into this scratch DataSet, so the Merge below copies
			' structure and no rows.
			ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))
			
			If Not ds.Tables("760_390") Is Nothing Then
				' This typed table is created empty because bridator constructor adds no columns. It is
				' added before the merge so that the merge, matching by table name, fills this
				' table instead of adding a plain DataTable.
				Me.Tables.Add(New [ds760_390]._760_390DataTable(ds.Tables("760_390")))
			End If
			
			' Name and constraint enforcement come from the stored schema, not from the defaults
			' InitClass would set.
			Me.DataSetName = ds.DataSetName
			Me.EnforceConstraints = ds.EnforceConstraints
			' With MissingSchemaAction.Add, the merge copies the serialized columns and
			' constraints into the typed table. This step is the only source of bridator columns on
			' this path.
			Me.Merge(ds, False, MissingSchemaAction.Add)
			' Must run after the merge, because the typed table had no columns before it and every
			' cached column field would have stayed Nothing.
			Me.InitVars()
			
		Else
			' With no schema stored, the default layout is built exactly as in the public
			' constructor.
			Me.InitClass()
		End If
		
		' The DataSet base method reads the serialized rows into the tables that already exist. It
		' has to come last so the typed table is in place to receive them.
		Me.GetSerializationData(info, context)
		
	End Sub

	''' <summary>
	''' Refreshes the cached table and its column fields by name. CType throws InvalidCastException
	''' if a table named 760_390 exists but is not the typed class, and yields Nothing if there is
	''' no such table.
	''' </summary>
	Friend Sub InitVars()
		
		dt760_390 = CType(Me.Tables("760_390"), [ds760_390]._760_390DataTable)
		
		If Not dt760_390 Is Nothing Then
			dt760_390.InitVars()
		End If
		
	End Sub
	
	Private Sub InitClass()
		Me.DataSetName = "ds760_390"
		' With enforcement on, the unique key in the table is checked as each row is added.
		Me.EnforceConstraints = True
		
		dt760_390 = New [ds760_390]._760_390DataTable()
		Me.Tables.Add(dt760_390)
		
	End Sub
	
	Protected Overrides Function ShouldSerializeTables() As Boolean
		' Returning False keeps Tables and Relations out of designer serialization, because the
		' constructors rebuild them.
		Return False
	End Function
	
	Protected Overrides Function ShouldSerializeRelations() As Boolean
		Return False
	End Function
	
	''' <summary>
	''' Matches only the exact runtime type, so a subclass of objtype does not match. Returns the
	''' first such table, or Nothing. Under Option Strict Off the DataTable is narrowed to
	''' DataTableBase implicitly on return.
	''' </summary>
	Public Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
		
		Dim dt As DataTable
		
		For Each dt In Me.Tables
			If dt.GetType() Is objtype Then
				Return dt
			End If
		Next
		
		Return Nothing
		
	End Function
	
	Public ReadOnly Property _760_390() As [ds760_390]._760_390DataTable
		Get
			Return dt760_390
		End Get
	End Property
	
	''' <summary>
	''' The base clone builds bridator own tables, so the cached table field is looked up again by name
	''' in the clone.
	''' </summary>
	Public Overrides Function Clone() As DataSet
		
		Dim cln As [ds760_390] = CType(MyBase.Clone, [ds760_390])
		
		cln.InitVars()
		
		Return cln
		
	End Function
	

	''' <summary>
	''' Typed table. Its column fields are set either by InitClass, when built from scratch, or by
	''' InitVars, when the columns were created elsewhere.
	''' </summary>
	<System.Diagnostics.DebuggerStepThrough()> _
	Public Class _760_390DataTable
		Inherits DataTableBase
		Implements System.Collections.IEnumerable
		
		Private dcFLAG As DataColumn
		Private dcDatVar As DataColumn
		Private dcOraVar As DataColumn
		Private dcFlagEdit As DataColumn
		Private dcChiavePadreDic As DataColumn
		Private dcChiavePadreCustom As DataColumn
		Private dcChiaveCustom As DataColumn
		Private dcChiaveMov As DataColumn
		Private dcParIva1 As DataColumn
		Private dcParIva2 As DataColumn
		Private dcParIva3 As DataColumn
		Private dcParIva4 As DataColumn
		Private dcParIva5 As DataColumn
		Private dcParIva6 As DataColumn
		Private dcSys_NumArc As DataColumn
		Private dcSys_Identity As DataColumn
		Private dcSys_NumDic As DataColumn
		
		Friend Sub New()
			
			' Builds the full column set and then assigns the same DataTableBase settings as the
			' other constructor, so both paths end with identical values for those settings.
			MyBase.New("760_390")
			
			Me.InitClass()
			
			Me.NomeDatabase = "TELROTRO-2023"
			Me.YearForDbUnico = "2023"
			Me.Schema = ""
			Me.OrdineAggiornamento = 0
			Me.ProgramNs = "lannodor"
		End Sub
		
		Friend Sub New(ByVal table As DataTable)
			
			' Only the table name is taken from the argument. Its columns and rows are not read
			' here, and InitClass is not called.
			MyBase.New(table.TableName)
			
			Me.NomeDatabase = "TELROTRO-2023"
			Me.YearForDbUnico = "2023"
			Me.Schema = ""
			Me.OrdineAggiornamento = 0
			Me.ProgramNs = "lannodor"
		End Sub
		
		''' <summary>
		''' Looks columns up by name. A column that is absent leaves bridator field Nothing, and every
		''' row accessor using it then fails.
		''' </summary>
		Friend Sub InitVars()
			
			dcFLAG = Me.Columns("FLAG")
			dcDatVar = Me.Columns("DatVar")
			dcOraVar = Me.Columns("OraVar")
			dcFlagEdit = Me.Columns("FlagEdit")
			dcChiavePadreDic = Me.Columns("ChiavePadreDic")
			dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
			dcChiaveCustom = Me.Columns("ChiaveCustom")
			dcChiaveMov = Me.Columns("ChiaveMov")
			dcParIva1 = Me.Columns("ParIva1")
			dcParIva2 = Me.Columns("ParIva2")
			dcParIva3 = Me.Columns("ParIva3")
			dcParIva4 = Me.Columns("ParIva4")
			dcParIva5 = Me.Columns("ParIva5")
			dcParIva6 = Me.Columns("ParIva6")
			dcSys_NumArc = Me.Columns("Sys_NumArc")
			dcSys_Identity = Me.Columns("Sys_Identity")
			dcSys_NumDic = Me.Columns("Sys_NumDic")
		End Sub
		
		Private Sub InitClass()
			
			' Columns are added in this order, which fixes their ordinal positions. For a string
			' column, MaxLength makes DataColumn reject any value longer than the limit with an
			' ArgumentException, so FLAG accepts at most one character.
			dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcFLAG.MaxLength = 1
			Me.Columns.Add(dcFLAG)
			
			dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcDatVar.MaxLength = 6
			Me.Columns.Add(dcDatVar)
			
			dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcOraVar.MaxLength = 4
			Me.Columns.Add(dcOraVar)
			
			dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcFlagEdit.MaxLength = 1
			Me.Columns.Add(dcFlagEdit)
			
			dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcChiavePadreDic.MaxLength = 4
			' Four columns carry the PK extended property. Sys_NumArc is also part of the unique
			' constraint below but has no such marker.
			dcChiavePadreDic.ExtendedProperties.Add("PK", True)
			Me.Columns.Add(dcChiavePadreDic)
			
			dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcChiavePadreCustom.MaxLength = 3
			dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
			Me.Columns.Add(dcChiavePadreCustom)
			
			dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcChiaveCustom.MaxLength = 3
			dcChiaveCustom.ExtendedProperties.Add("PK", True)
			Me.Columns.Add(dcChiaveCustom)
			
			dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcChiaveMov.MaxLength = 4
			dcChiaveMov.ExtendedProperties.Add("PK", True)
			Me.Columns.Add(dcChiaveMov)
			
			dcParIva1 = New DataColumn("ParIva1", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcParIva1.MaxLength = 11
			Me.Columns.Add(dcParIva1)
			
			dcParIva2 = New DataColumn("ParIva2", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcParIva2.MaxLength = 11
			Me.Columns.Add(dcParIva2)
			
			dcParIva3 = New DataColumn("ParIva3", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcParIva3.MaxLength = 11
			Me.Columns.Add(dcParIva3)
			
			dcParIva4 = New DataColumn("ParIva4", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcParIva4.MaxLength = 11
			Me.Columns.Add(dcParIva4)
			
			dcParIva5 = New DataColumn("ParIva5", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcParIva5.MaxLength = 11
			Me.Columns.Add(dcParIva5)
			
			dcParIva6 = New DataColumn("ParIva6", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcParIva6.MaxLength = 11
			Me.Columns.Add(dcParIva6)
			
			dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcSys_NumArc.MaxLength = 3
			Me.Columns.Add(dcSys_NumArc)
			
			' The table assigns Sys_Identity when a row is created with NewRow, starting at 1 and
			' stepping by 1. A discarded row still uses up its number: create three rows, add only
			' the third, and the added row holds 3.
			dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			dcSys_Identity.AllowDBNull = False
			dcSys_Identity.AutoIncrement = True
			dcSys_Identity.AutoIncrementSeed = 1
			dcSys_Identity.AutoIncrementStep = 1
			Me.Columns.Add(dcSys_Identity)
			
			dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			' There is no default value, so adding a row before Sys_NumDic is set fails with
			' NoNullAllowedException.
			dcSys_NumDic.AllowDBNull = False
			Me.Columns.Add(dcSys_NumDic)
			
			' Passing True makes these five columns the table's PrimaryKey, which also makes them
			' non-nullable. Rows.Find in FindByKey depends on this key and on this column order.
			Me.Constraints.Add(New UniqueConstraint("Uqc760_390", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))
			
		End Sub
		
		Public ReadOnly Property FLAGColumn() As DataColumn
			Get
				Return dcFLAG
			End Get
		End Property
		
		Public ReadOnly Property DatVarColumn() As DataColumn
			Get
				Return dcDatVar
			End Get
		End Property
		
		Public ReadOnly Property OraVarColumn() As DataColumn
			Get
				Return dcOraVar
			End Get
		End Property
		
		Public ReadOnly Property FlagEditColumn() As DataColumn
			Get
				Return dcFlagEdit
			End Get
		End Property
		
		Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
			Get
				Return dcChiavePadreDic
			End Get
		End Property
		
		Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
			Get
				Return dcChiavePadreCustom
			End Get
		End Property
		
		Public ReadOnly Property ChiaveCustomColumn() As DataColumn
			Get
				Return dcChiaveCustom
			End Get
		End Property
		
		Public ReadOnly Property ChiaveMovColumn() As DataColumn
			Get
				Return dcChiaveMov
			End Get
		End Property
		
		Public ReadOnly Property ParIva1Column() As DataColumn
			Get
				Return dcParIva1
			End Get
		End Property
		
		Public ReadOnly Property ParIva2Column() As DataColumn
			Get
				Return dcParIva2
			End Get
		End Property
		
		Public ReadOnly Property ParIva3Column() As DataColumn
			Get
				Return dcParIva3
			End Get
		End Property
		
		Public ReadOnly Property ParIva4Column() As DataColumn
			Get
				Return dcParIva4
			End Get
		End Property
		
		Public ReadOnly Property ParIva5Column() As DataColumn
			Get
				Return dcParIva5
			End Get
		End Property
		
		Public ReadOnly Property ParIva6Column() As DataColumn
			Get
				Return dcParIva6
			End Get
		End Property
		
		Public ReadOnly Property Sys_NumArcColumn() As DataColumn
			Get
				Return dcSys_NumArc
			End Get
		End Property
		
		Public ReadOnly Property Sys_IdentityColumn() As DataColumn
			Get
				Return dcSys_Identity
			End Get
		End Property
		
		Public ReadOnly Property Sys_NumDicColumn() As DataColumn
			Get
				Return dcSys_NumDic
			End Get
		End Property
		
		Public Overloads ReadOnly Property Count() As Integer
			Get
				Return Me.Rows.Count
			End Get
		End Property
		
		Public Overloads Default ReadOnly Property Item(ByVal index As Integer) As [ds760_390]._760_390Row
			Get
				' The cast succeeds because NewRowFromBuilder creates every row of this table. An
				' index outside 0 to Count - 1 throws.
				Return CType(Me.Rows(index), [ds760_390]._760_390Row)
			End Get
		End Property
		
		Public Overrides Function Clone() As DataTable
			
			' The base clone copies columns but not the cached fields, so InitVars re-binds them
			' to the clone's columns.
			Dim cln As [_760_390DataTable] = CType(MyBase.Clone, [_760_390DataTable])
			
			cln.InitVars()
			
			Return cln
			
		End Function
		
		''' <summary>
		''' The new row is detached. It gets bridator identity value now but joins the table only through
		''' Add_760_390Row.
		''' </summary>
		Public Overloads Function New_760_390Row() As [ds760_390]._760_390Row
			' NewRow goes through NewRowFromBuilder, so the result is always a _760_390Row and the
			' cast cannot fail.
			Return CType(Me.NewRow, [ds760_390]._760_390Row)
		End Function
		
		Public Sub Remove_760_390Row(ByVal row As [ds760_390]._760_390Row)
			' Rows.Remove takes the row out of the collection at once, without leaving it in the
			' Deleted state.
			Me.Rows.Remove(row)
		End Sub
		
		Public Overloads Sub Add_760_390Row(ByVal row As [ds760_390]._760_390Row)
			' Adding runs the constraint checks, so a duplicate five-part key throws
			' ConstraintException and a null key part throws NoNullAllowedException.
			Me.Rows.Add(row)
		End Sub
		
		Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
			' Yields the rows as Object, so callers cast each one to _760_390Row.
			Return Me.Rows.GetEnumerator
		End Function
		
		Protected Overloads Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
			' Overriding this is what makes NewRow and loading produce _760_390Row instead of a
			' plain DataRow.
			Return New [ds760_390]._760_390Row(builder)
		End Function
		
		Protected Overloads Overrides Function GetRowType() As System.Type
			' The base DataTable uses this type when it creates typed row arrays.
			Return GetType([ds760_390]._760_390Row)
		End Function
		
		Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As [ds760_390]._760_390Row
			' The values must follow the key order ChiavePadreDic, ChiavePadreCustom,
			' ChiaveCustom, ChiaveMov, Sys_NumArc. Rows.Find returns Nothing when no row matches,
			' and the cast of Nothing also gives Nothing.
			Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}), [ds760_390]._760_390Row)
		End Function
		
	End Class
	
	<System.Diagnostics.DebuggerStepThrough()> _
	Public Class _760_390Row
		Inherits DataRowBase
		
		''' <summary>
		''' Set once in the constructor and used by every property below to reach its column.
		''' </summary>
		Private dt760_390 As [ds760_390]._760_390DataTable
		
		Friend Sub New(ByVal rb As DataRowBuilder)
			
			MyBase.New(rb)
			
			' The row caches bridator table, so each accessor reaches bridator column without a lookup. This
			' relies on the row belonging to a _760_390DataTable.
			Me.dt760_390 = CType(Me.Table, [ds760_390]._760_390DataTable)
			
		End Sub
		
		Public Property FLAG() As String
			Get
				' Every property below follows this pattern. The getter gives the current cell
				' value and the column name to a DataRowBase helper (GetFieldString or
				' GetFieldInt), and the setter gives both to SetField. Any null handling or
				' conversion happens in those base helpers.
				Return Me.GetFieldString(Me(Me.dt760_390.FLAGColumn), Me.dt760_390.FLAGColumn.ColumnName)
			End Get
			Set
				Me.SetField(Me(Me.dt760_390.FLAGColumn), Value, Me.dt760_390.FLAGColumn.ColumnName)
			End Set
		End Property
		
		Public Property DatVar() As String
			Get
				Return Me.GetFieldString(Me(Me.dt760_390.DatVarColumn), Me.dt760_390.DatVarColumn.ColumnName)
			End Get
			Set
				Me.SetField(Me(Me.dt760_390.DatVarColumn), Value, Me.dt760_390.DatVarColumn.ColumnName)
			End Set
		End Property
		
		Public Property OraVar() As String
			Get
				Return Me.GetFieldString(Me(Me.dt760_390.OraVarColumn), Me.dt760_390.OraVarColumn.ColumnName)
			End Get
			Set
				Me.SetField(Me(Me.dt760_390.OraVarColumn), Value, Me.dt760_390.OraVarColumn.ColumnName)
			End Set
		End Property
		
		Public Property FlagEdit() As String
			Get
				Return Me.GetFieldString(Me(Me.dt760_390.FlagEditColumn), Me.dt760_390.FlagEditColumn.ColumnName)
			End Get
			Set
				Me.SetField(Me(Me.dt760_390.FlagEditColumn), Value, Me.dt760_390.FlagEditColumn.ColumnName)
			End Set
		End Property
		
		Public Property ChiavePadreDic() As String
			Get
				Return Me.GetFieldString(Me(Me.dt760_390.ChiavePadreDicColumn), Me.dt760_390.ChiavePadreDicColumn.ColumnName)
			End Get
			Set
				Me.SetField(Me(Me.dt760_390.ChiavePadreDicColumn), Value, Me.dt760_390.ChiavePadreDicColumn.ColumnName)
			End Set
		End Property
		
		Public Property ChiavePadreCustom() As String
			Get
				Return Me.GetFieldString(Me(Me.dt760_390.ChiavePadreCustomColumn), Me.dt760_390.ChiavePadreCustomColumn.ColumnName)
			End Get
			Set
				Me.SetField(Me(Me.dt760_390.ChiavePadreCustomColumn), Value, Me.dt760_390.ChiavePadreCustomColumn.ColumnName)
			End Set
		End Property
		
		Public Property ChiaveCustom() As String
			Get
				Return Me.GetFieldString(Me(Me.dt760_390.ChiaveCustomColumn), Me.dt760_390.ChiaveCustomColumn.ColumnName)
			End Get
			Set
				Me.SetField(Me(Me.dt760_390.ChiaveCustomColumn), Value, Me.dt760_390.ChiaveCustomColumn.ColumnName)
			End Set
		End Property
		
		Public Property ChiaveMov() As String
			Get
				Return Me.GetFieldString(Me(Me.dt760_390.ChiaveMovColumn), Me.dt760_390.ChiaveMovColumn.ColumnName)
			End Get
			Set
				Me.SetField(Me(Me.dt760_390.ChiaveMovColumn), Value, Me.dt760_390.ChiaveMovColumn.ColumnName)
			End Set
		End Property
		
		Public Property ParIva1() As String
			Get
				Return Me.GetFieldString(Me(Me.dt760_390.ParIva1Column), Me.dt760_390.ParIva1Column.ColumnName)
			End Get
			Set
				Me.SetField(Me(Me.dt760_390.ParIva1Column), Value, Me.dt760_390.ParIva1Column.ColumnName)
			End Set
		End Property
		
		Public Property ParIva2() As String
			Get
				Return Me.GetFieldString(Me(Me.dt760_390.ParIva2Column), Me.dt760_390.ParIva2Column.ColumnName)
			End Get
			Set
				Me.SetField(Me(Me.dt760_390.ParIva2Column), Value, Me.dt760_390.ParIva2Column.ColumnName)
			End Set
		End Property
		
		Public Property ParIva3() As String
			Get
				Return Me.GetFieldString(Me(Me.dt760_390.ParIva3Column), Me.dt760_390.ParIva3Column.ColumnName)
			End Get
			Set
				Me.SetField(Me(Me.dt760_390.ParIva3Column), Value, Me.dt760_390.ParIva3Column.ColumnName)
			End Set
		End Property
		
		Public Property ParIva4() As String
			Get
				Return Me.GetFieldString(Me(Me.dt760_390.ParIva4Column), Me.dt760_390.ParIva4Column.ColumnName)
			End Get
			Set
				Me.SetField(Me(Me.dt760_390.ParIva4Column), Value, Me.dt760_390.ParIva4Column.ColumnName)
			End Set
		End Property
		
		Public Property ParIva5() As String
			Get
				Return Me.GetFieldString(Me(Me.dt760_390.ParIva5Column), Me.dt760_390.ParIva5Column.ColumnName)
			End Get
			Set
				Me.SetField(Me(Me.dt760_390.ParIva5Column), Value, Me.dt760_390.ParIva5Column.ColumnName)
			End Set
		End Property
		
		Public Property ParIva6() As String
			Get
				Return Me.GetFieldString(Me(Me.dt760_390.ParIva6Column), Me.dt760_390.ParIva6Column.ColumnName)
			End Get
			Set
				Me.SetField(Me(Me.dt760_390.ParIva6Column), Value, Me.dt760_390.ParIva6Column.ColumnName)
			End Set
		End Property
		
		Public Property Sys_NumArc() As String
			Get
				Return Me.GetFieldString(Me(Me.dt760_390.Sys_NumArcColumn), Me.dt760_390.Sys_NumArcColumn.ColumnName)
			End Get
			Set
				Me.SetField(Me(Me.dt760_390.Sys_NumArcColumn), Value, Me.dt760_390.Sys_NumArcColumn.ColumnName)
			End Set
		End Property
		
		Public Property Sys_Identity() As Integer
			Get
				Return Me.GetFieldInt(Me(Me.dt760_390.Sys_IdentityColumn), Me.dt760_390.Sys_IdentityColumn.ColumnName)
			End Get
			Set
				' The column is not read-only, so this setter can replace the number the table
				' assigned automatically. The unique key does not include this column.
				Me.SetField(Me(Me.dt760_390.Sys_IdentityColumn), Value, Me.dt760_390.Sys_IdentityColumn.ColumnName)
			End Set
		End Property
		
		Public Property Sys_NumDic() As Integer
			Get
				' Because this column has no default and rejects DBNull, it has to be set before
				' the row is passed to Add_760_390Row.
				Return Me.GetFieldInt(Me(Me.dt760_390.Sys_NumDicColumn), Me.dt760_390.Sys_NumDicColumn.ColumnName)
			End Get
			Set
				Me.SetField(Me(Me.dt760_390.Sys_NumDicColumn), Value, Me.dt760_390.Sys_NumDicColumn.ColumnName)
			End Set
		End Property
		
	End Class
	
End Class
