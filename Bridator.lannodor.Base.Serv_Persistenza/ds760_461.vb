''' <summary>
''' Typed DataSet holding one table, "760_461", with a typed table class and a typed row class over
''' eleven string and integer columns. The public constructor builds the columns, their length
''' limits and a five-column primary key. The deserialization constructor instead rebuilds the
''' schema from a stored XML schema string, merges it in, and then binds the column fields by name
''' through InitVars. The table keeps private DataColumn fields that every row property reads, so
''' those fields must be bound by InitClass or InitVars before any row property is used, and both
''' Clone overrides rebind them. Rows come from NewRow, which the overrides turn into typed rows,
''' and their properties pass each cell and its column name to base row helpers.
''' </summary>
<System.Diagnostics.DebuggerStepThrough()> _
<Serializable()> _
Public Class ds760_461
	Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region "Global"
	''' <summary>
	''' Cached reference to the single typed table, set by InitClass or InitVars and returned by the
	''' _760_461 property; it stays Nothing when a deserialized schema has no table of that name.
	''' </summary>
	Private dt760_461 As _760_461DataTable
#End Region

	''' <summary>
	''' InitClass assigns the column fields while creating the columns, so this path needs no
	''' InitVars call.
	''' </summary>
	Public Sub New()
		InitClass()
	End Sub
	
	'Costruttore utilizzato in ambito di Deserializzazione
	Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
		' The schema string is the "XmlSchema" entry written when the DataSet was serialized;
		' GetValue throws if the entry is absent altogether, so only a stored Nothing reaches the
		' Else branch.
		Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType([String])), String)
		If Not strSchema Is Nothing Then
			Dim ds As New DataSet()
			Dim oSReader As New System.IO.StringReader(strSchema)
			ds.ReadXmlSchema(New System.Xml.XmlTextReader(oSReader))
			' If the schema has no table by this name, Merge brings in only plain tables from the
			' schema and the typed field stays Nothing after InitVars.
			If Not ds.Tables("760_461") Is Nothing Then
				' This constructor does not build columns, so the typed table starts empty and
				' gets bridator columns from the Merge below.
				Me.Tables.Add(New _760_461DataTable(ds.Tables("760_461")))
			End If
			Me.DataSetName = ds.DataSetName
			Me.EnforceConstraints = ds.EnforceConstraints
			' With preserveChanges False and MissingSchemaAction.Add, the merge creates any table
			' or column from the schema that the target lacks, including the columns of the empty
			' typed table added above.
			Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
			' Must run after Merge: only then do the table and bridator columns exist to be bound to
			' the fields by name.
			InitVars()
		Else
			' With no stored schema, this falls back to the same default structure that the public
			' constructor builds.
			InitClass()
		End If
		' con SerializationInfo e StreamingContext valorizza il dataset + un'eventuale hashtable aggiuntiva
		Me.GetSerializationData(info, context)
	End Sub
	'Strutture Dati Globali
	Friend Overloads Sub InitVars()
		dt760_461 = CType(Me.Tables("760_461"), _760_461DataTable)
		' This guards the case where the table was missing from the deserialized schema; column
		' binding is then skipped.
		If Not dt760_461 Is Nothing Then
			dt760_461.InitVars()
		End If
	End Sub

	Private Overloads Sub InitClass()
		Me.DataSetName = "ds760_461"
		' With EnforceConstraints True, the unique key and the non-null columns are checked on
		' each row change, not only when the flag is switched back on.
		Me.EnforceConstraints = True

		dt760_461 = New _760_461DataTable()
		Me.Tables.Add(dt760_461)
	End Sub

	'Non serializzo le tabelle per non appesantire la serializzazione
	Protected Overrides Function ShouldSerializeTables() As Boolean
		Return False
	End Function
	Protected Overrides Function ShouldSerializeRelations() As Boolean
		Return False
	End Function

	''' <summary>
	''' The comparison is on the exact runtime type, so a table whose class derives from objtype
	''' does not match. The first match in Tables order is returned, and Nothing when none matches;
	''' for example, GetType(_760_461DataTable) yields the single typed table.
	''' </summary>
	Public Function GetTabellaByType(ByVal objtype As Type) As Framework.Base.Serv_DefBase.DataTableBase
		For Each dt As DataTable In Me.Tables
			If dt.GetType.Equals(objtype) Then
				Return dt
			End If
		Next
		Return Nothing
	End Function

#Region "Table _760_461 Property"
	''' <summary>
	''' This returns the cached field rather than searching Tables, so it reflects the last
	''' InitClass or InitVars call.
	''' </summary>
	Public ReadOnly Property _760_461() As _760_461DataTable
		Get
			Return dt760_461
		End Get
	End Property
#End Region

	Public Overrides Function Clone() As DataSet
		Dim ds760_461 As ds760_461
		' DataSet.Clone copies tables, columns and constraints but no rows.
		ds760_461 = CType(MyBase.Clone, ds760_461)
		' The clone is a new instance, so bridator private table field must be read back from bridator own
		' Tables collection.
		ds760_461.InitVars()
		Return ds760_461
	End Function

#Region "Table _760_461"
	''' <summary>
	''' Typed table that keeps one DataColumn field per column and exposes them through the *Column
	''' properties the row accessors read. It also adds typed row creation, indexing, enumeration
	''' and key lookup over Rows.
	''' </summary>
	<System.Diagnostics.DebuggerStepThrough()> _
	Public Class _760_461DataTable
		Inherits Framework.Base.Serv_DefBase.DataTableBase
		Implements System.Collections.IEnumerable

		''' <summary>
		''' InitClass fills these fields as it creates the columns, and InitVars fills them by name
		''' lookup; a field left Nothing makes the matching row property fail.
		''' </summary>
		Private dcFLAG As DataColumn
		Private dcDatVar As DataColumn
		Private dcOraVar As DataColumn
		Private dcFlagEdit As DataColumn
		Private dcChiavePadreDic As DataColumn
		Private dcChiavePadreCustom As DataColumn
		Private dcChiaveCustom As DataColumn
		Private dcS490 As DataColumn
		Private dcSys_NumArc As DataColumn
		Private dcSys_Identity As DataColumn
		Private dcSys_NumDic As DataColumn

		''' <summary>
		''' Used for fresh instances: it names the table "760_461", creates every column and the
		''' key, then sets the metadata properties inherited from the base table class.
		''' </summary>
		Friend Sub New()
			MyBase.New("760_461")
			InitClass()
			Me.NomeDatabase = "BNSTUDIO-2023"
			Me.YearForDbUnico = "2023"
			Me.Schema = ""
			Me.OrdineAggiornamento = 0
			Me.ProgramNs = "lannodor"
		End Sub

		''' <summary>
		''' Only the source table's name is used; the metadata matches the parameterless
		''' constructor, and the column fields stay unbound until InitVars runs.
		''' </summary>
		Friend Sub New(ByVal table As DataTable)
			MyBase.New(table.TableName)
			Me.NomeDatabase = "BNSTUDIO-2023"
			Me.YearForDbUnico = "2023"
			Me.Schema = ""
			Me.OrdineAggiornamento = 0
			Me.ProgramNs = "lannodor"
		End Sub

		'Strutture Dati dei campi della Tabella
		Friend Overloads Sub InitVars()
			' The by-name indexer returns Nothing for a missing column instead of throwing, so a
			' schema lacking a column leaves its field Nothing with no error here.
			dcFLAG = Columns.Item("FLAG")
			dcDatVar = Columns.Item("DatVar")
			dcOraVar = Columns.Item("OraVar")
			dcFlagEdit = Columns.Item("FlagEdit")
			dcChiavePadreDic = Columns.Item("ChiavePadreDic")
			dcChiavePadreCustom = Columns.Item("ChiavePadreCustom")
			dcChiaveCustom = Columns.Item("ChiaveCustom")
			dcS490 = Columns.Item("S490")
			dcSys_NumArc = Columns.Item("Sys_NumArc")
			dcSys_Identity = Columns.Item("Sys_Identity")
			dcSys_NumDic = Columns.Item("Sys_NumDic")
		End Sub

		Private Overloads Sub InitClass()
			dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcFLAG.MaxLength = 1
			Columns.Add(dcFLAG)
			dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
			' MaxLength applies to string columns, and assigning a longer value throws; DatVar
			' accepts "123456" but rejects any seven-character string.
			dcDatVar.MaxLength = 6
			Columns.Add(dcDatVar)
			dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcOraVar.MaxLength = 4
			Columns.Add(dcOraVar)
			dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcFlagEdit.MaxLength = 1
			Columns.Add(dcFlagEdit)
			dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcChiavePadreDic.MaxLength = 4
			' Marks the column as a key in bridator extended properties; the actual key is the
			' constraint added at the end of InitClass.
			dcChiavePadreDic.ExtendedProperties.Add("PK", True)
			Columns.Add(dcChiavePadreDic)
			dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcChiavePadreCustom.MaxLength = 3
			dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
			Columns.Add(dcChiavePadreCustom)
			dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcChiaveCustom.MaxLength = 3
			dcChiaveCustom.ExtendedProperties.Add("PK", True)
			Columns.Add(dcChiaveCustom)
			dcS490 = New DataColumn("S490", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcS490.MaxLength = 20
			Columns.Add(dcS490)
			dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcSys_NumArc.MaxLength = 3
			Columns.Add(dcSys_NumArc)
			' The table fills this column at NewRow time. With seed 1 and step 1, the first new
			' rows get 1, 2 and 3, which keeps the five-column key distinct even when the other
			' four key values repeat.
			dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			dcSys_Identity.AllowDBNull = False
			dcSys_Identity.AutoIncrement = True
			dcSys_Identity.AutoIncrementSeed = 1
			dcSys_Identity.AutoIncrementStep = 1
			Columns.Add(dcSys_Identity)
			dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			' This column is non-null with no default and no auto-increment, so Sys_NumDic must be
			' set before the row is added, or Rows.Add throws.
			dcSys_NumDic.AllowDBNull = False
			Columns.Add(dcSys_NumDic)
			' The True argument makes this constraint the table's PrimaryKey, which FindByKey
			' relies on and which forbids nulls in all five columns. Sys_NumArc and Sys_Identity
			' belong to it even though they carry no "PK" extended property.
			Constraints.Add(New UniqueConstraint("Uqc760_461", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
		End Sub

#Region "Column Property"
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

		Public ReadOnly Property S490Column() As DataColumn
			Get
				Return dcS490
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

#End Region

#Region "Row Count"
		''' <summary>
		''' Mirrors Rows.Count, which still includes rows marked Deleted until changes are accepted.
		''' </summary>
		Public ReadOnly Property Count() As Int32
			Get
				Return Me.Rows.Count
			End Get
		End Property

#End Region

#Region "Item"
		''' <summary>
		''' This indexes Rows directly, so an index outside 0 to Count-1 throws. The cast holds
		''' because NewRowFromBuilder makes every row of this class.
		''' </summary>
		Public Default ReadOnly Property Item(ByVal index As Int32) As _760_461Row
			Get
				Return CType(Me.Rows(index), _760_461Row)
			End Get
		End Property

#End Region

		Public Overrides Function Clone() As DataTable
			Dim dt760_461 As _760_461DataTable
			dt760_461 = CType(MyBase.Clone, _760_461DataTable)
			' The cloned table has bridator own columns; InitVars rebinds the fields to them by name.
			dt760_461.InitVars()
			Return dt760_461
		End Function

#Region "New Row"
		Public Function New_760_461Row() As _760_461Row
			' NewRow returns a detached row that already holds the next Sys_Identity value; it
			' joins the table only through Add_760_461Row.
			Return CType(Me.NewRow, _760_461Row)
		End Function
#End Region

#Region "Remove Row"
		Public Sub Remove_760_461Row(ByVal row As _760_461Row)
			' Rows.Remove detaches the row at once, so it is not kept as a Deleted row for later
			' change tracking.
			Me.Rows.Remove(row)
		End Sub
#End Region

#Region "Add Row"
		Public Sub Add_760_461Row(ByVal row As _760_461Row)
			' Constraints are checked here, so a duplicate five-column key or an unset Sys_NumDic
			' throws at this call.
			Me.Rows.Add(row)
		End Sub
#End Region

#Region "Get Enumerator"
		Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
			' This enumerates Rows, so each item arrives typed as Object and must be cast to
			' _760_461Row.
			Return Me.Rows.GetEnumerator
		End Function
#End Region

#Region "New Row From Builder"
		''' <summary>
		''' NewRow and data-loading paths such as Merge create rows through this override, which is
		''' what makes every row in the table typed; GetRowType reports the same class.
		''' </summary>
		Protected Overrides Function NewRowFromBuilder( _
			ByVal builder As DataRowBuilder) As DataRow
			Return New _760_461Row(builder)
		End Function
#End Region

#Region "Get Row Type"
		Protected Overrides Function GetRowType() As System.Type
			Return GetType(_760_461Row)
		End Function
#End Region

		''' <summary>
		''' The argument order must match the key order in the constraint. Rows.Find returns Nothing
		''' when no row matches and throws if the table has no primary key.
		''' </summary>
		Public Function FindByKey(ByVal ChiavePadreDic As System.String, ByVal ChiavePadreCustom As System.String, ByVal ChiaveCustom As System.String, ByVal Sys_NumArc As System.String, ByVal Sys_Identity As System.Int32) As _760_461Row
			Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_461Row)
		End Function

	End Class

#End Region

#Region "Row _760_461"
	''' <summary>
	''' Typed row whose properties read and write their cells through the owning table's column
	''' fields, passing the column name along to the base row helpers.
	''' </summary>
	<System.Diagnostics.DebuggerStepThrough()> _
	Public Class _760_461Row
		Inherits Framework.Base.Serv_DefBase.DataRowBase

		Private dt760_461 As _760_461DataTable

		''' <summary>
		''' Only NewRowFromBuilder calls this, so Me.Table is always the typed table and the cast
		''' succeeds.
		''' </summary>
		Friend Sub New(ByVal rb As DataRowBuilder)
			MyBase.New(rb)
			' Caches the typed table so the property accessors can reach bridator column fields, which
			' must already be bound.
			dt760_461 = CType(Me.Table, _760_461DataTable)
		End Sub

#Region "Campo FLAG"
		''' <summary>
		''' Proprietà ritornante il campo FLAG di tipo System.String della tabella _760_461.
		''' </summary>
		Public Property FLAG() As System.String
			Get
				' The getter passes the raw cell, possibly DBNull, together with the column name
				' to GetFieldString, and the setter hands both to SetField; any conversion happens
				' in those helpers.
				Return Me.GetFieldString(Of Object)(Me(dt760_461.FLAGColumn), dt760_461.FLAGColumn.ColumnName)
			End Get
			Set(ByVal Value As System.String)
				Me.SetField(Of String)(Me(dt760_461.FLAGColumn), Value, dt760_461.FLAGColumn.ColumnName)
			End Set
		End Property
#End Region

#Region "Campo DatVar"
		''' <summary>
		''' Proprietà ritornante il campo DatVar di tipo System.String della tabella _760_461.
		''' </summary>
		Public Property DatVar() As System.String
			Get
				Return Me.GetFieldString(Of Object)(Me(dt760_461.DatVarColumn), dt760_461.DatVarColumn.ColumnName)
			End Get
			Set(ByVal Value As System.String)
				Me.SetField(Of String)(Me(dt760_461.DatVarColumn), Value, dt760_461.DatVarColumn.ColumnName)
			End Set
		End Property
#End Region

#Region "Campo OraVar"
		''' <summary>
		''' Proprietà ritornante il campo OraVar di tipo System.String della tabella _760_461.
		''' </summary>
		Public Property OraVar() As System.String
			Get
				Return Me.GetFieldString(Of Object)(Me(dt760_461.OraVarColumn), dt760_461.OraVarColumn.ColumnName)
			End Get
			Set(ByVal Value As System.String)
				Me.SetField(Of String)(Me(dt760_461.OraVarColumn), Value, dt760_461.OraVarColumn.ColumnName)
			End Set
		End Property
#End Region

#Region "Campo FlagEdit"
		''' <summary>
		''' Proprietà ritornante il campo FlagEdit di tipo System.String della tabella _760_461.
		''' </summary>
		Public Property FlagEdit() As System.String
			Get
				Return Me.GetFieldString(Of Object)(Me(dt760_461.FlagEditColumn), dt760_461.FlagEditColumn.ColumnName)
			End Get
			Set(ByVal Value As System.String)
				Me.SetField(Of String)(Me(dt760_461.FlagEditColumn), Value, dt760_461.FlagEditColumn.ColumnName)
			End Set
		End Property
#End Region

#Region "Campo ChiavePadreDic"
		''' <summary>
		''' Proprietà ritornante il campo ChiavePadreDic di tipo System.String della tabella _760_461.
		''' </summary>
		Public Property ChiavePadreDic() As System.String
			Get
				Return Me.GetFieldString(Of Object)(Me(dt760_461.ChiavePadreDicColumn), dt760_461.ChiavePadreDicColumn.ColumnName)
			End Get
			Set(ByVal Value As System.String)
				Me.SetField(Of String)(Me(dt760_461.ChiavePadreDicColumn), Value, dt760_461.ChiavePadreDicColumn.ColumnName)
			End Set
		End Property
#End Region

#Region "Campo ChiavePadreCustom"
		''' <summary>
		''' Proprietà ritornante il campo ChiavePadreCustom di tipo System.String della tabella _760_461.
		''' </summary>
		Public Property ChiavePadreCustom() As System.String
			Get
				Return Me.GetFieldString(Of Object)(Me(dt760_461.ChiavePadreCustomColumn), dt760_461.ChiavePadreCustomColumn.ColumnName)
			End Get
			Set(ByVal Value As System.String)
				Me.SetField(Of String)(Me(dt760_461.ChiavePadreCustomColumn), Value, dt760_461.ChiavePadreCustomColumn.ColumnName)
			End Set
		End Property
#End Region

#Region "Campo ChiaveCustom"
		''' <summary>
		''' Proprietà ritornante il campo ChiaveCustom di tipo System.String della tabella _760_461.
		''' </summary>
		Public Property ChiaveCustom() As System.String
			Get
				Return Me.GetFieldString(Of Object)(Me(dt760_461.ChiaveCustomColumn), dt760_461.ChiaveCustomColumn.ColumnName)
			End Get
			Set(ByVal Value As System.String)
				Me.SetField(Of String)(Me(dt760_461.ChiaveCustomColumn), Value, dt760_461.ChiaveCustomColumn.ColumnName)
			End Set
		End Property
#End Region

#Region "Campo S490"
		''' <summary>
		''' Proprietà ritornante il campo S490 di tipo System.String della tabella _760_461.
		''' </summary>
		Public Property S490() As System.String
			Get
				Return Me.GetFieldString(Of Object)(Me(dt760_461.S490Column), dt760_461.S490Column.ColumnName)
			End Get
			Set(ByVal Value As System.String)
				Me.SetField(Of String)(Me(dt760_461.S490Column), Value, dt760_461.S490Column.ColumnName)
			End Set
		End Property
#End Region

#Region "Campo Sys_NumArc"
		''' <summary>
		''' Proprietà ritornante il campo Sys_NumArc di tipo System.String della tabella _760_461.
		''' </summary>
		Public Property Sys_NumArc() As System.String
			Get
				Return Me.GetFieldString(Of Object)(Me(dt760_461.Sys_NumArcColumn), dt760_461.Sys_NumArcColumn.ColumnName)
			End Get
			Set(ByVal Value As System.String)
				Me.SetField(Of String)(Me(dt760_461.Sys_NumArcColumn), Value, dt760_461.Sys_NumArcColumn.ColumnName)
			End Set
		End Property
#End Region

#Region "Campo Sys_Identity"
		''' <summary>
		''' Proprietà ritornante il campo Sys_Identity di tipo System.Int32 della tabella _760_461.
		''' </summary>
		Public Property Sys_Identity() As System.Int32
			Get
				' Setting this replaces the auto-increment value, so the new value must keep the
				' five-column key unique or the change throws.
				Return Me.GetFieldInt(Of Object)(Me(dt760_461.Sys_IdentityColumn), dt760_461.Sys_IdentityColumn.ColumnName)
			End Get
			Set(ByVal Value As System.Int32)
				Me.SetField(Of Integer)(Me(dt760_461.Sys_IdentityColumn), Value, dt760_461.Sys_IdentityColumn.ColumnName)
			End Set
		End Property
#End Region

#Region "Campo Sys_NumDic"
		''' <summary>
		''' Proprietà ritornante il campo Sys_NumDic di tipo System.Int32 della tabella _760_461.
		''' </summary>
		Public Property Sys_NumDic() As System.Int32
			Get
				' A detached row from New_760_461Row still holds DBNull here until a value is set,
				' because the column has no default.
				Return Me.GetFieldInt(Of Object)(Me(dt760_461.Sys_NumDicColumn), dt760_461.Sys_NumDicColumn.ColumnName)
			End Get
			Set(ByVal Value As System.Int32)
				Me.SetField(Of Integer)(Me(dt760_461.Sys_NumDicColumn), Value, dt760_461.Sys_NumDicColumn.ColumnName)
			End Set
		End Property
#End Region

	End Class

#End Region

End Class
