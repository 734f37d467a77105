''' <summary>
''' Typed DataSet holding one table, "760_124", through three nested parts: the dataset, a typed
''' table that defines sixteen columns and a five-column primary key, and a typed row that exposes
''' each column as a property. On a fresh build, the dataset's InitClass creates the table, whose
''' own InitClass adds the columns and the key. Rows made by the table come from NewRowFromBuilder,
''' keep a reference to their table, and read and write values through base-class helpers. The
''' dataset caches its table in a field and the table caches each column in a field, so InitVars
''' must run whenever tables or columns are replaced, as in deserialization and Clone.
''' </summary>
<System.Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_124
	Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


	''' <summary>
	''' Cached typed table, set by InitClass or InitVars; it stays Nothing when a deserialized
	''' schema has no "760_124" table.
	''' </summary>
	Private dt760_124 As _760_124DataTable

	Public Sub New()
		MyBase.New()
		InitClass()
	End Sub

	''' <summary>
	''' Rebuilds the dataset when it is deserialized: its structure comes from the stored schema
	''' when one is present, otherwise from InitClass, and its data is read last.
	''' </summary>
	Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
		Dim schema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)

		If schema IsNot Nothing Then
			Dim ds As New DataSet()
			' The schema is parsed into a temporary DataSet so that its table can be picked out by
			' name and its settings copied.
			ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(schema)))

			If ds.Tables("760_124") IsNot Nothing Then
				' This typed table takes only the name, with no columns; the Merge below supplies
				' them, because MissingSchemaAction.Add adds the temporary table's columns to the
				' same-named table already present.
				Me.Tables.Add(New _760_124DataTable(ds.Tables("760_124")))
			End If

			Me.DataSetName = ds.DataSetName
			Me.EnforceConstraints = ds.EnforceConstraints
			' ds was filled only from a schema, so this Merge copies structure, not rows.
			Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
			' InitVars has to come after the Merge, because before it the typed table has no
			' columns to bind.
			InitVars()
		Else
			InitClass()
		End If
		' The data is read only after the tables and columns exist, so it has somewhere to land.
		Me.GetSerializationData(info, context)
	End Sub

	''' <summary>
	''' Rebinds the table field and then the table's column fields, by name. Any step that replaces
	''' tables needs it; without it the fields keep pointing at old objects or stay Nothing.
	''' </summary>
	Friend Sub InitVars()

		dt760_124 = CType(Me.Tables("760_124"), _760_124DataTable)
		' A missing table leaves the field Nothing, so the _760_124 property then returns Nothing
		' instead of failing here.
		If dt760_124 IsNot Nothing Then
			dt760_124.InitVars()
		End If
	End Sub

	''' <summary>
	''' Because EnforceConstraints is True, the primary key is checked as rows are added, and a
	''' duplicate five-part key raises a ConstraintException.
	''' </summary>
	Private Sub InitClass()
		Me.DataSetName = "ds760_124"
		Me.EnforceConstraints = True
		' The parameterless table constructor runs the table's InitClass, so the columns and key
		' exist before the table joins the dataset.
		dt760_124 = New _760_124DataTable()
		Me.Tables.Add(dt760_124)
	End Sub

	''' <summary>
	''' Returning False keeps Tables and Relations out of designer code serialization; the structure
	''' is rebuilt by InitClass or from the serialized schema instead.
	''' </summary>
	Protected Overrides Function ShouldSerializeTables() As Boolean
		Return False
	End Function

	Protected Overrides Function ShouldSerializeRelations() As Boolean
		Return False
	End Function

	''' <summary>
	''' Scans the tables and returns the first whose runtime type is exactly objtype, or Nothing if
	''' none matches. A derived or base type does not match. For example, GetType(_760_124DataTable)
	''' returns this dataset's table.
	''' </summary>
	Public Function GetTabellaByType(ByVal objtype As System.Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
		Dim dt As DataTable

		For Each dt In Me.Tables
			If dt.GetType Is objtype Then
				Return dt
			End If
		Next
		Return Nothing
	End Function

	Public ReadOnly Property _760_124() As _760_124DataTable
		Get
			Return dt760_124
		End Get
	End Property

	''' <summary>
	''' The cast works only if the base Clone creates an instance of this class. The fields of that
	''' new instance do not yet refer to its own copied table, so InitVars rebinds them by name.
	''' </summary>
	Public Overrides Function Clone() As DataSet
		Dim cln As ds760_124 = CType(MyBase.Clone, ds760_124)

		cln.InitVars()

		Return cln
	End Function


	''' <summary>
	''' Typed table: each column lives in Columns and also in a private field, so properties and
	''' rows reach it without looking it up by name. Those fields have to be rebound whenever the
	''' columns are replaced.
	''' </summary>
	<System.Diagnostics.DebuggerStepThrough()> _
	Public Class _760_124DataTable
		Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
		Implements System.Collections.IEnumerable

		''' <summary>
		''' Column fields, filled by InitClass on a fresh build or by InitVars when the columns come
		''' from elsewhere.
		''' </summary>
		Private dcFLAG As System.Data.DataColumn
		Private dcDatVar As System.Data.DataColumn
		Private dcOraVar As System.Data.DataColumn
		Private dcFlagEdit As System.Data.DataColumn
		Private dcChiavePadreDic As System.Data.DataColumn
		Private dcChiavePadreCustom As System.Data.DataColumn
		Private dcChiaveCustom As System.Data.DataColumn
		Private dcCodEst As System.Data.DataColumn
		Private dcAnno As System.Data.DataColumn
		Private dcRedEst As System.Data.DataColumn
		Private dcArt165 As System.Data.DataColumn
		Private dcImpEst As System.Data.DataColumn
		Private dcCredIndir As System.Data.DataColumn
		Private dcSys_NumArc As System.Data.DataColumn
		Private dcSys_Identity As System.Data.DataColumn
		Private dcSys_NumDic As System.Data.DataColumn


		''' <summary>
		''' Builds a complete table, with its columns and key, and then assigns the base-class
		''' settings. The other constructor assigns the same five settings, so a change here has to
		''' be made there too.
		''' </summary>
		Friend Sub New()
			MyBase.New("760_124")
			InitClass()
			NomeDatabase = "BNSTUDIO-2023"
			YearForDbUnico = "2023"
			Schema = ""
			OrdineAggiornamento = 0
			ProgramNs = "lannodor"
		End Sub

		''' <summary>
		''' Copies only the name of the given table, with no columns or settings from it. During
		''' deserialization, Merge then supplies the columns and InitVars binds them.
		''' </summary>
		Friend Sub New(ByVal table As DataTable)
			MyBase.New(table.TableName)
			NomeDatabase = "BNSTUDIO-2023"
			YearForDbUnico = "2023"
			Schema = ""
			OrdineAggiornamento = 0
			ProgramNs = "lannodor"
		End Sub

		''' <summary>
		''' Each column is looked up by name. A name missing from Columns leaves its field Nothing,
		''' and a row property that uses that column would then throw.
		''' </summary>
		Friend Sub InitVars()

			dcFLAG = MyBase.Columns("FLAG")
			dcDatVar = MyBase.Columns("DatVar")
			dcOraVar = MyBase.Columns("OraVar")
			dcFlagEdit = MyBase.Columns("FlagEdit")
			dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
			dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
			dcChiaveCustom = MyBase.Columns("ChiaveCustom")
			dcCodEst = MyBase.Columns("CodEst")
			dcAnno = MyBase.Columns("Anno")
			dcRedEst = MyBase.Columns("RedEst")
			dcArt165 = MyBase.Columns("Art165")
			dcImpEst = MyBase.Columns("ImpEst")
			dcCredIndir = MyBase.Columns("CredIndir")
			dcSys_NumArc = MyBase.Columns("Sys_NumArc")
			dcSys_Identity = MyBase.Columns("Sys_Identity")
			dcSys_NumDic = MyBase.Columns("Sys_NumDic")

		End Sub

		Private Sub InitClass()

			' Every column has no expression and uses MappingType.Element, so in XML each value is
			' written as a child element.
			dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
			' MaxLength caps string length: assigning "AB" to FLAG raises an ArgumentException,
			' because the limit is 1.
			dcFLAG.MaxLength = 1

			MyBase.Columns.Add(dcFLAG)

			dcDatVar = New System.Data.DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcDatVar.MaxLength = 6

			MyBase.Columns.Add(dcDatVar)

			dcOraVar = New System.Data.DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcOraVar.MaxLength = 4

			MyBase.Columns.Add(dcOraVar)

			dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcFlagEdit.MaxLength = 1

			MyBase.Columns.Add(dcFlagEdit)

			dcChiavePadreDic = New System.Data.DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcChiavePadreDic.MaxLength = 4
			' The "PK" extended property is a marker for code that reads ExtendedProperties and
			' creates no constraint. Only the three Chiave columns carry it, though the key
			' constraint also covers Sys_NumArc and Sys_Identity.
			dcChiavePadreDic.ExtendedProperties.Add("PK", True)

			MyBase.Columns.Add(dcChiavePadreDic)

			dcChiavePadreCustom = New System.Data.DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcChiavePadreCustom.MaxLength = 3
			dcChiavePadreCustom.ExtendedProperties.Add("PK", True)

			MyBase.Columns.Add(dcChiavePadreCustom)

			dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcChiaveCustom.MaxLength = 3
			dcChiaveCustom.ExtendedProperties.Add("PK", True)

			MyBase.Columns.Add(dcChiaveCustom)

			dcCodEst = New System.Data.DataColumn("CodEst", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcCodEst.MaxLength = 3

			MyBase.Columns.Add(dcCodEst)

			dcAnno = New System.Data.DataColumn("Anno", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcAnno.MaxLength = 4

			MyBase.Columns.Add(dcAnno)

			' The three amount columns are Int64, with no length limit, and they accept null.
			dcRedEst = New System.Data.DataColumn("RedEst", GetType(System.Int64), Nothing, System.Data.MappingType.Element)

			MyBase.Columns.Add(dcRedEst)


			dcArt165 = New System.Data.DataColumn("Art165", GetType(System.Int64), Nothing, System.Data.MappingType.Element)

			MyBase.Columns.Add(dcArt165)


			dcImpEst = New System.Data.DataColumn("ImpEst", GetType(System.Int64), Nothing, System.Data.MappingType.Element)

			MyBase.Columns.Add(dcImpEst)


			' CredIndir is Int16; the row setter decides which values get written.
			dcCredIndir = New System.Data.DataColumn("CredIndir", GetType(System.Int16), Nothing, System.Data.MappingType.Element)

			MyBase.Columns.Add(dcCredIndir)

			dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcSys_NumArc.MaxLength = 3

			MyBase.Columns.Add(dcSys_NumArc)

			' When no value is set explicitly, the first row added gets 1, the next 2, and so on.
			' Because this column is part of the key, generated values keep the key unique.
			dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			dcSys_Identity.AllowDBNull = False
			dcSys_Identity.AutoIncrement = True
			dcSys_Identity.AutoIncrementSeed = 1
			dcSys_Identity.AutoIncrementStep = 1

			MyBase.Columns.Add(dcSys_Identity)

			' Sys_NumDic rejects null and has no default, so a new row needs a value before it is
			' added, or Rows.Add raises a NoNullAllowedException.
			dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			dcSys_NumDic.AllowDBNull = False

			MyBase.Columns.Add(dcSys_NumDic)


			' The True flag makes this five-column unique constraint the table's primary key.
			' FindByKey passes bridator values in this same column order, so both must change together.
			Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc760_124", New System.Data.DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, True))
		End Sub

		''' <summary>
		''' The column properties return the cached fields, which are Nothing until InitClass or
		''' InitVars has run.
		''' </summary>
		Public ReadOnly Property FLAGColumn() As System.Data.DataColumn
			Get
				Return dcFLAG
			End Get
		End Property

		Public ReadOnly Property DatVarColumn() As System.Data.DataColumn
			Get
				Return dcDatVar
			End Get
		End Property

		Public ReadOnly Property OraVarColumn() As System.Data.DataColumn
			Get
				Return dcOraVar
			End Get
		End Property

		Public ReadOnly Property FlagEditColumn() As System.Data.DataColumn
			Get
				Return dcFlagEdit
			End Get
		End Property

		Public ReadOnly Property ChiavePadreDicColumn() As System.Data.DataColumn
			Get
				Return dcChiavePadreDic
			End Get
		End Property

		Public ReadOnly Property ChiavePadreCustomColumn() As System.Data.DataColumn
			Get
				Return dcChiavePadreCustom
			End Get
		End Property

		Public ReadOnly Property ChiaveCustomColumn() As System.Data.DataColumn
			Get
				Return dcChiaveCustom
			End Get
		End Property

		Public ReadOnly Property CodEstColumn() As System.Data.DataColumn
			Get
				Return dcCodEst
			End Get
		End Property

		Public ReadOnly Property AnnoColumn() As System.Data.DataColumn
			Get
				Return dcAnno
			End Get
		End Property

		Public ReadOnly Property RedEstColumn() As System.Data.DataColumn
			Get
				Return dcRedEst
			End Get
		End Property

		Public ReadOnly Property Art165Column() As System.Data.DataColumn
			Get
				Return dcArt165
			End Get
		End Property

		Public ReadOnly Property ImpEstColumn() As System.Data.DataColumn
			Get
				Return dcImpEst
			End Get
		End Property

		Public ReadOnly Property CredIndirColumn() As System.Data.DataColumn
			Get
				Return dcCredIndir
			End Get
		End Property

		Public ReadOnly Property Sys_NumArcColumn() As System.Data.DataColumn
			Get
				Return dcSys_NumArc
			End Get
		End Property

		Public ReadOnly Property Sys_IdentityColumn() As System.Data.DataColumn
			Get
				Return dcSys_Identity
			End Get
		End Property

		Public ReadOnly Property Sys_NumDicColumn() As System.Data.DataColumn
			Get
				Return dcSys_NumDic
			End Get
		End Property


		Public ReadOnly Property Count() As Integer
			Get
				Return MyBase.Rows.Count
			End Get
		End Property

		''' <summary>
		''' Returns the row at a position from 0 to Count - 1; any other index throws. The cast
		''' holds for rows this table creates, since NewRowFromBuilder builds them all as
		''' _760_124Row.
		''' </summary>
		Public Default ReadOnly Property Item(ByVal index As Integer) As _760_124Row
			Get
				Return CType(Me.Rows(index), _760_124Row)
			End Get
		End Property

		''' <summary>
		''' The base Clone returns an instance of this type with copied columns but unbound fields;
		''' InitVars binds them to the clone's own columns.
		''' </summary>
		Public Overrides Function Clone() As System.Data.DataTable
			Dim cln As _760_124DataTable = CType(MyBase.Clone, _760_124DataTable)

			cln.InitVars()

			Return cln
		End Function
		''' <summary>
		''' NewRow goes through NewRowFromBuilder, so the row is typed. It stays detached until
		''' Add_760_124Row, and Sys_NumDic should be set before then.
		''' </summary>
		Public Function New_760_124Row() As _760_124Row
			Return CType(Me.NewRow, _760_124Row)
		End Function

		''' <summary>
		''' Rows.Remove takes the row out at once; unlike Delete, it leaves no Deleted row behind
		''' for change tracking.
		''' </summary>
		Public Sub Remove_760_124Row(ByVal row As _760_124Row)
			MyBase.Rows.Remove(row)
		End Sub

		''' <summary>
		''' Adding checks the primary key and the non-null columns; a duplicate key or an unset
		''' Sys_NumDic throws, and the row stays detached.
		''' </summary>
		Public Sub Add_760_124Row(ByVal row As _760_124Row)
			MyBase.Rows.Add(row)
		End Sub


		''' <summary>
		''' For Each over the table walks Rows, so each item comes back as Object holding a
		''' _760_124Row.
		''' </summary>
		Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
			Return MyBase.Rows.GetEnumerator
		End Function

		''' <summary>
		''' DataTable calls this whenever it builds a row, which is what makes every row typed.
		''' </summary>
		Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
			Return New _760_124Row(builder)
		End Function

		''' <summary>
		''' Tells DataTable which row class to use, for example when it creates arrays of rows.
		''' </summary>
		Protected Overrides Function GetRowType() As System.Type
			Return GetType(_760_124Row)
		End Function

		''' <summary>
		''' Uses the primary key that InitClass builds, with the arguments in key column order, and
		''' returns Nothing when no row matches. FindByKey("A","B","C","D",5) returns only a row
		''' whose Sys_Identity is 5 and whose other four key columns equal those strings.
		''' </summary>
		Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_124Row
			Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_124Row)
		End Function

	End Class

	''' <summary>
	''' Typed row: each getter passes a column's current value and name to a base-class read helper,
	''' and each setter passes the new value and the name to SetField.
	''' </summary>
	<System.Diagnostics.DebuggerStepThrough()> _
	public class _760_124Row
		Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

		Private dt760_124 As _760_124DataTable

		Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
			MyBase.New(rb)

			' The owning table is read once, when the row is built, and every property reads bridator
			' columns through it.
			dt760_124 = CType(Me.Table, _760_124DataTable)

		End Sub

		Public Property FLAG() As String
			Get
				Return GetFieldString(Me(dt760_124.FLAGColumn), dt760_124.FLAGColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me(dt760_124.FLAGColumn), Value, dt760_124.FLAGColumn.ColumnName)
			End Set
		End Property

		Public Property DatVar() As String
			Get
				Return GetFieldString(Me(dt760_124.DatVarColumn), dt760_124.DatVarColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me(dt760_124.DatVarColumn), Value, dt760_124.DatVarColumn.ColumnName)
			End Set
		End Property

		Public Property OraVar() As String
			Get
				Return GetFieldString(Me(dt760_124.OraVarColumn), dt760_124.OraVarColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me(dt760_124.OraVarColumn), Value, dt760_124.OraVarColumn.ColumnName)
			End Set
		End Property

		Public Property FlagEdit() As String
			Get
				Return GetFieldString(Me(dt760_124.FlagEditColumn), dt760_124.FlagEditColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me(dt760_124.FlagEditColumn), Value, dt760_124.FlagEditColumn.ColumnName)
			End Set
		End Property

		Public Property ChiavePadreDic() As String
			Get
				Return GetFieldString(Me(dt760_124.ChiavePadreDicColumn), dt760_124.ChiavePadreDicColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me(dt760_124.ChiavePadreDicColumn), Value, dt760_124.ChiavePadreDicColumn.ColumnName)
			End Set
		End Property

		Public Property ChiavePadreCustom() As String
			Get
				Return GetFieldString(Me(dt760_124.ChiavePadreCustomColumn), dt760_124.ChiavePadreCustomColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me(dt760_124.ChiavePadreCustomColumn), Value, dt760_124.ChiavePadreCustomColumn.ColumnName)
			End Set
		End Property

		Public Property ChiaveCustom() As String
			Get
				Return GetFieldString(Me(dt760_124.ChiaveCustomColumn), dt760_124.ChiaveCustomColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me(dt760_124.ChiaveCustomColumn), Value, dt760_124.ChiaveCustomColumn.ColumnName)
			End Set
		End Property

		Public Property CodEst() As String
			Get
				Return GetFieldString(Me(dt760_124.CodEstColumn), dt760_124.CodEstColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me(dt760_124.CodEstColumn), Value, dt760_124.CodEstColumn.ColumnName)
			End Set
		End Property

		Public Property Anno() As String
			Get
				Return GetFieldString(Me(dt760_124.AnnoColumn), dt760_124.AnnoColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me(dt760_124.AnnoColumn), Value, dt760_124.AnnoColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' The parameterless form always passes False as the helper's last argument. The overload
		''' below lets a reader choose that flag, and Art165 and ImpEst follow the same pattern.
		''' </summary>
		Public Property RedEst() As Int64
			Get
				Return GetFieldlong(Me(dt760_124.RedEstColumn), dt760_124.RedEstColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Int64)
				SetField(Me(dt760_124.RedEstColumn), Value, dt760_124.RedEstColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' This overload is read-only, so writes always go through the parameterless property.
		''' </summary>
		public ReadOnly Property RedEst(ByVal bolNegative As Boolean) As Int64
			Get
				Return GetFieldlong(Me(dt760_124.RedEstColumn), dt760_124.RedEstColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property Art165() As Int64
			Get
				Return GetFieldlong(Me(dt760_124.Art165Column), dt760_124.Art165Column.ColumnName, False)
			End Get
			Set(ByVal Value As Int64)
				SetField(Me(dt760_124.Art165Column), Value, dt760_124.Art165Column.ColumnName)
			End Set
		End Property

		Public ReadOnly Property Art165(ByVal bolNegative As Boolean) As Int64
			Get
				Return GetFieldlong(Me(dt760_124.Art165Column), dt760_124.Art165Column.ColumnName, bolNegative)
			End Get
		End Property

		Public Property ImpEst() As Int64
			Get
				Return GetFieldlong(Me(dt760_124.ImpEstColumn), dt760_124.ImpEstColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Int64)
				SetField(Me(dt760_124.ImpEstColumn), Value, dt760_124.ImpEstColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property ImpEst(ByVal bolNegative As Boolean) As Int64
			Get
				Return GetFieldlong(Me(dt760_124.ImpEstColumn), dt760_124.ImpEstColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' CredIndir reads through GetFieldShort, and its setter is the only one in this row that
		''' checks its value before writing.
		''' </summary>
		public Property CredIndir() As Int16
			Get
				Return GetFieldShort(Me(dt760_124.CredIndirColumn), dt760_124.CredIndirColumn.ColumnName)
			End Get
			Set(ByVal Value As Int16)
				' Only 0, 1 and 2 pass this check, since no other Int16 text, such as "12" or
				' "-1", occurs inside "0|1|2". Any other value only shows a message box: the field
				' keeps bridator old value and no exception reaches the caller.
				If "0|1|2".Contains(Value.ToString) Then
					SetField(Me(dt760_124.CredIndirColumn), Value, dt760_124.CredIndirColumn.ColumnName)
				Else
					' MsgBox is modal, so the assignment does not return until the user closes the
					' message.
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CredIndir della tabella 760_124", Value.ToString))
				End If
			End Set
		End Property


		Public Property Sys_NumArc() As String
			Get
				Return GetFieldString(Me(dt760_124.Sys_NumArcColumn), dt760_124.Sys_NumArcColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me(dt760_124.Sys_NumArcColumn), Value, dt760_124.Sys_NumArcColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' An explicit value replaces the generated one. Since Sys_Identity is part of the key, a
		''' value that repeats another row's full key raises a ConstraintException once the row is
		''' in the table.
		''' </summary>
		Public Property Sys_Identity() As Integer
			Get
				Return GetFieldInt(Me(dt760_124.Sys_IdentityColumn), dt760_124.Sys_IdentityColumn.ColumnName)
			End Get
			Set(ByVal Value As Integer)
				SetField(Me(dt760_124.Sys_IdentityColumn), Value, dt760_124.Sys_IdentityColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Reading goes through GetFieldInt, and writing is unrestricted here. The column itself
		''' still rejects null.
		''' </summary>
		Public Property Sys_NumDic() As Integer
			Get
				Return GetFieldInt(Me(dt760_124.Sys_NumDicColumn), dt760_124.Sys_NumDicColumn.ColumnName)
			End Get
			Set(ByVal Value As Integer)
				SetField(Me(dt760_124.Sys_NumDicColumn), Value, dt760_124.Sys_NumDicColumn.ColumnName)
			End Set
		End Property


	End Class

End Class
