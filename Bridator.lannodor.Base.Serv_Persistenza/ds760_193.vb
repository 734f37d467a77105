' Defines a typed ADO.NET DataSet for a single table named "760_193", with a typed table class and
' a typed row class. A new set builds the table and its columns in code. A deserialized set
' instead rebuilds them from an XML schema carried in the serialization data. The table class
' holds a cached field for each column and gives them to the row class. The row's properties route
' every read and write through base-class helpers, passing the column name. Whenever tables are
' rebuilt, as in deserialization or Clone, InitVars must run again so the cached column fields
' point at the new columns rather than at stale ones.
Imports System.Data.SqlClient
Imports System.Data.SqlDbType
Imports System.Runtime.Serialization

Imports Bridator.Framework.Base.Serv_DefBase


''' <summary>
''' Typed DataSet whose only built-in table is _760_193DataTable, reached through the _760_193
''' property or by type through GetTabellaByType.
''' </summary>
<Serializable()> _
<DebuggerStepThrough()> _
Public Class ds760_193
Inherits DataSetBase

	''' <summary>
	''' Cached reference to the typed table. It is set by InitClass or re-read by InitVars, and the
	''' _760_193 property returns it without any further lookup.
	''' </summary>
	Private dt760_193 As _760_193DataTable

	''' <summary>
	''' Construction for new, empty use. The base constructor runs first, then InitClass creates the
	''' table with all its columns and its key.
	''' </summary>
	Public Sub New()
		MyBase.New()

		InitClass()
	End Sub

	''' <summary>
	''' Deserialization constructor. No base constructor is named here, so the base parameterless
	''' constructor runs implicitly before the schema is read.
	''' </summary>
	Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)

		' When the stored schema is Nothing, the set falls back to the same in-code layout a new
		' set gets. Rows are still read afterwards.
		Dim strSchema As String = info.GetValue("XmlSchema", GetType(System.String))

		If strSchema IsNot Nothing Then
			Dim ds As New DataSet()
			ds.ReadXmlSchema(New Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
			' Only the table named "760_193" is given bridator typed class here. Any other table in the
			' schema reaches this set through Merge as a plain DataTable.
			If ds.Tables("760_193") IsNot Nothing Then
				Tables.Add(New _760_193DataTable(ds.Tables("760_193")))
			End If

			' Name and constraint enforcement are copied from the schema's DataSet, so a set
			' serialized with EnforceConstraints off stays that way after it is rebuilt.
			DataSetName = ds.DataSetName
			EnforceConstraints = ds.EnforceConstraints
			' The typed table was added first and has no columns yet. Merge finds it by name and,
			' because of MissingSchemaAction.Add, gives it the schema's columns and constraints
			' instead of creating a second, untyped table.
			Merge(ds, False, System.Data.MissingSchemaAction.Add)
			' Must follow Merge. Before that the typed table's column fields are Nothing, since
			' its table-based constructor does not build columns.
			InitVars()
		Else
			' Same path as a new set, so the typed table exists before GetSerializationData fills
			' it.
			InitClass()
		End If
		' Row data is read last, so it lands in the typed table with bridator columns already in place.
		GetSerializationData(info, context)
	End Sub

	''' <summary>
	''' Re-reads the table and bridator column fields by name after the table has been rebuilt. When no
	''' table named "760_193" exists, dt760_193 is left as Nothing and the column fields are not
	''' touched.
	''' </summary>
	Friend Sub InitVars()
		dt760_193 = CType(Tables("760_193"), _760_193DataTable)
		If dt760_193 IsNot Nothing Then dt760_193.InitVars()
	End Sub

	''' <summary>
	''' Builds the in-code layout. It sets the DataSet name, turns on constraint enforcement, and
	''' creates and registers the typed table, whose constructor adds the columns and the key.
	''' </summary>
	Private Sub InitClass()
		DataSetName = "ds760_193"
		EnforceConstraints = True


		dt760_193 = New _760_193DataTable()
		Tables.Add(dt760_193)
	End Sub

	''' <summary>
	''' Returning False for this and ShouldSerializeRelations tells the DataSet
	''' property-serialization checks not to persist the Tables and Relations collections as
	''' separate properties.
	''' </summary>
	Protected Overrides Function ShouldSerializeTables() As Boolean
		Return False
	End Function

	Protected Overrides Function ShouldSerializeRelations() As Boolean
		Return False
	End Function

	''' <summary>
	''' Returns the first table whose runtime type equals objtype exactly. A base or derived type
	''' does not match, and Nothing comes back when no table matches. For example, passing
	''' GetType(_760_193DataTable) returns the typed table.
	''' </summary>
	Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase

		For Each dt As DataTable In Me.Tables
			If dt.GetType.Equals(objtype) Then Return CType(dt, DataTableBase)
		Next
		Return Nothing

	End Function

	''' <summary>
	''' Can return Nothing after deserialization when the stored schema had no table named
	''' "760_193".
	''' </summary>
	Public ReadOnly Property _760_193() As _760_193DataTable
		Get
			Return dt760_193
		End Get
	End Property

	''' <summary>
	''' The base Clone rebuilds the schema in a new instance. InitVars then re-points the clone's
	''' cached table field at its own table, so it does not keep the field set when the instance was
	''' constructed.
	''' </summary>
	Public Overrides Function Clone() As DataSet
		Dim dsClone As ds760_193 = CType(MyBase.Clone(), ds760_193)
		dsClone.InitVars()
		Return dsClone
	End Function

	''' <summary>
	''' Typed table: it defines the columns, caches a field for each one, and adds typed row
	''' creation, lookup by key and enumeration.
	''' </summary>
	<DebuggerStepThrough()> _
	Public Class _760_193DataTable
			Inherits DataTableBase
			Implements IEnumerable

			''' <summary>
			''' One cached column per field, filled by InitClass for a new table or by InitVars
			''' after a rebuild. The row accessors read these through the Column properties.
			''' </summary>
			Private dcFLAG As DataColumn
			Private dcDatVar As DataColumn
			Private dcOraVar As DataColumn
			Private dcFlagEdit As DataColumn
			Private dcChiavePadreDic As DataColumn
			Private dcChiavePadreCustom As DataColumn
			Private dcChiaveCustom As DataColumn
			Private dcCalcolo As DataColumn
			Private dcTipologia As DataColumn
			Private dcAnno As DataColumn
			Private dcTipo As DataColumn
			Private dcTotaleSpesa As DataColumn
			Private dcSpesa As DataColumn
			Private dcAnno_Sism As DataColumn
			Private dcDetr_Sism As DataColumn
			Private dcSpesa_Sism As DataColumn
			Private dcSpesa_Sism_Calc As DataColumn
			Private dcAnno_VeicEle As DataColumn
			Private dcAliquota_VeicEle As DataColumn
			Private dcCodFis_VeicEle As DataColumn
			Private dcSpesa_VeicEle As DataColumn
			Private dcTipo_VeicEle As DataColumn
			Private dcAnno_ElimBarr As DataColumn
			Private dcTipo_ElimBarr As DataColumn
			Private dcSpesaTot_ElimBarr As DataColumn
			Private dcSpesa_ElimBarr As DataColumn
			Private dcSys_NumArc As DataColumn
			Private dcSys_Identity As DataColumn
			Private dcSys_NumDic As DataColumn

			''' <summary>
			''' Used when the set builds its own layout. The base receives the table name, and
			''' InitClass adds the columns before the settings below are assigned.
			''' </summary>
			Friend Sub New()
				MyBase.New("760_193")

				InitClass()
				' The same five settings are assigned in both constructors, so a table rebuilt
				' from a schema carries the same values as one built in code.
				Me.NomeDatabase = "TELROTRO-2023"
				Me.YearForDbUnico = "2023"
				Me.Schema = ""
				Me.OrdineAggiornamento = 0
				Me.ProgramNs = "lannodor"
			End Sub

			''' <summary>
			''' Used during deserialization. Only the table name is taken from the given table, and
			''' no columns are added here. Merge supplies them later, and InitVars then fills the
			''' column fields.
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
			''' Column lookup is by name. A column missing from the table leaves bridator field as
			''' Nothing, and the accessors that use it then fail.
			''' </summary>
			Friend Sub InitVars()
				dcFLAG = Columns("FLAG")
				dcDatVar = Columns("DatVar")
				dcOraVar = Columns("OraVar")
				dcFlagEdit = Columns("FlagEdit")
				dcChiavePadreDic = Columns("ChiavePadreDic")
				dcChiavePadreCustom = Columns("ChiavePadreCustom")
				dcChiaveCustom = Columns("ChiaveCustom")
				dcCalcolo = Columns("Calcolo")
				dcTipologia = Columns("Tipologia")
				dcAnno = Columns("Anno")
				dcTipo = Columns("Tipo")
				dcTotaleSpesa = Columns("TotaleSpesa")
				dcSpesa = Columns("Spesa")
				dcAnno_Sism = Columns("Anno_Sism")
				dcDetr_Sism = Columns("Detr_Sism")
				dcSpesa_Sism = Columns("Spesa_Sism")
				dcSpesa_Sism_Calc = Columns("Spesa_Sism_Calc")
				dcAnno_VeicEle = Columns("Anno_VeicEle")
				dcAliquota_VeicEle = Columns("Aliquota_VeicEle")
				dcCodFis_VeicEle = Columns("CodFis_VeicEle")
				dcSpesa_VeicEle = Columns("Spesa_VeicEle")
				dcTipo_VeicEle = Columns("Tipo_VeicEle")
				dcAnno_ElimBarr = Columns("Anno_ElimBarr")
				dcTipo_ElimBarr = Columns("Tipo_ElimBarr")
				dcSpesaTot_ElimBarr = Columns("SpesaTot_ElimBarr")
				dcSpesa_ElimBarr = Columns("Spesa_ElimBarr")
				dcSys_NumArc = Columns("Sys_NumArc")
				dcSys_Identity = Columns("Sys_Identity")
				dcSys_NumDic = Columns("Sys_NumDic")
			End Sub

			''' <summary>
			''' Creates each column with its type and, for strings, a MaxLength. It adds them in a
			''' fixed order and ends with the unique key that FindByKey depends on.
			''' </summary>
			Private Sub InitClass()
				' MaxLength makes the column refuse longer strings. Setting "AB" here raises an
				' ArgumentException instead of storing it.
				dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
				dcFLAG.MaxLength = 1
				Columns.Add(dcFLAG)

				dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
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
				' Of the five key columns, only ChiavePadreDic, ChiavePadreCustom and ChiaveCustom
				' carry the "PK" extended property. Sys_NumArc and Sys_Identity are in the key but
				' are not marked.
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

				' Int16 columns have no MaxLength. Their allowed values are checked only in the
				' row class setters.
				dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
				Columns.Add(dcCalcolo)

				dcTipologia = New DataColumn("Tipologia", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
				Columns.Add(dcTipologia)

				dcAnno = New DataColumn("Anno", GetType(System.String), Nothing, System.Data.MappingType.Element)
				dcAnno.MaxLength = 4
				Columns.Add(dcAnno)

				dcTipo = New DataColumn("Tipo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
				Columns.Add(dcTipo)

				' Int64 columns have matching read-only row properties that take an extra Boolean,
				' which is passed on to GetFieldlong.
				dcTotaleSpesa = New DataColumn("TotaleSpesa", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
				Columns.Add(dcTotaleSpesa)

				dcSpesa = New DataColumn("Spesa", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
				Columns.Add(dcSpesa)

				dcAnno_Sism = New DataColumn("Anno_Sism", GetType(System.String), Nothing, System.Data.MappingType.Element)
				dcAnno_Sism.MaxLength = 4
				Columns.Add(dcAnno_Sism)

				dcDetr_Sism = New DataColumn("Detr_Sism", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
				Columns.Add(dcDetr_Sism)

				dcSpesa_Sism = New DataColumn("Spesa_Sism", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
				Columns.Add(dcSpesa_Sism)

				dcSpesa_Sism_Calc = New DataColumn("Spesa_Sism_Calc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
				Columns.Add(dcSpesa_Sism_Calc)

				dcAnno_VeicEle = New DataColumn("Anno_VeicEle", GetType(System.String), Nothing, System.Data.MappingType.Element)
				dcAnno_VeicEle.MaxLength = 4
				Columns.Add(dcAnno_VeicEle)

				dcAliquota_VeicEle = New DataColumn("Aliquota_VeicEle", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
				Columns.Add(dcAliquota_VeicEle)

				dcCodFis_VeicEle = New DataColumn("CodFis_VeicEle", GetType(System.String), Nothing, System.Data.MappingType.Element)
				dcCodFis_VeicEle.MaxLength = 11
				Columns.Add(dcCodFis_VeicEle)

				dcSpesa_VeicEle = New DataColumn("Spesa_VeicEle", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
				Columns.Add(dcSpesa_VeicEle)

				dcTipo_VeicEle = New DataColumn("Tipo_VeicEle", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
				Columns.Add(dcTipo_VeicEle)

				dcAnno_ElimBarr = New DataColumn("Anno_ElimBarr", GetType(System.String), Nothing, System.Data.MappingType.Element)
				dcAnno_ElimBarr.MaxLength = 4
				Columns.Add(dcAnno_ElimBarr)

				dcTipo_ElimBarr = New DataColumn("Tipo_ElimBarr", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
				Columns.Add(dcTipo_ElimBarr)

				dcSpesaTot_ElimBarr = New DataColumn("SpesaTot_ElimBarr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
				Columns.Add(dcSpesaTot_ElimBarr)

				dcSpesa_ElimBarr = New DataColumn("Spesa_ElimBarr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
				Columns.Add(dcSpesa_ElimBarr)

				dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
				dcSys_NumArc.MaxLength = 3
				Columns.Add(dcSys_NumArc)

				' New rows get 1, 2, 3 and so on in this column without the caller setting it.
				' Because the column is part of the key, each row can be told apart even when the
				' other four key parts repeat.
				dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
				dcSys_Identity.AllowDBNull = False
				dcSys_Identity.AutoIncrement = True
				dcSys_Identity.AutoIncrementSeed = 1
				dcSys_Identity.AutoIncrementStep = 1
				Columns.Add(dcSys_Identity)

				' Not nullable and without a default, so a new row needs a value here before it is
				' added, or the add fails.
				dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
				dcSys_NumDic.AllowDBNull = False
				Columns.Add(dcSys_NumDic)

				' The True argument makes these five columns the table's primary key, which also
				' makes each of them non-nullable. FindByKey relies on this key, and bridator arguments
				' must follow the same column order.
				Constraints.Add(New UniqueConstraint("Uqc760_193", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))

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

			Public ReadOnly Property CalcoloColumn() As DataColumn
				Get
					Return dcCalcolo
				End Get
			End Property

			Public ReadOnly Property TipologiaColumn() As DataColumn
				Get
					Return dcTipologia
				End Get
			End Property

			Public ReadOnly Property AnnoColumn() As DataColumn
				Get
					Return dcAnno
				End Get
			End Property

			Public ReadOnly Property TipoColumn() As DataColumn
				Get
					Return dcTipo
				End Get
			End Property

			Public ReadOnly Property TotaleSpesaColumn() As DataColumn
				Get
					Return dcTotaleSpesa
				End Get
			End Property

			Public ReadOnly Property SpesaColumn() As DataColumn
				Get
					Return dcSpesa
				End Get
			End Property

			Public ReadOnly Property Anno_SismColumn() As DataColumn
				Get
					Return dcAnno_Sism
				End Get
			End Property

			Public ReadOnly Property Detr_SismColumn() As DataColumn
				Get
					Return dcDetr_Sism
				End Get
			End Property

			Public ReadOnly Property Spesa_SismColumn() As DataColumn
				Get
					Return dcSpesa_Sism
				End Get
			End Property

			Public ReadOnly Property Spesa_Sism_CalcColumn() As DataColumn
				Get
					Return dcSpesa_Sism_Calc
				End Get
			End Property

			Public ReadOnly Property Anno_VeicEleColumn() As DataColumn
				Get
					Return dcAnno_VeicEle
				End Get
			End Property

			Public ReadOnly Property Aliquota_VeicEleColumn() As DataColumn
				Get
					Return dcAliquota_VeicEle
				End Get
			End Property

			Public ReadOnly Property CodFis_VeicEleColumn() As DataColumn
				Get
					Return dcCodFis_VeicEle
				End Get
			End Property

			Public ReadOnly Property Spesa_VeicEleColumn() As DataColumn
				Get
					Return dcSpesa_VeicEle
				End Get
			End Property

			Public ReadOnly Property Tipo_VeicEleColumn() As DataColumn
				Get
					Return dcTipo_VeicEle
				End Get
			End Property

			Public ReadOnly Property Anno_ElimBarrColumn() As DataColumn
				Get
					Return dcAnno_ElimBarr
				End Get
			End Property

			Public ReadOnly Property Tipo_ElimBarrColumn() As DataColumn
				Get
					Return dcTipo_ElimBarr
				End Get
			End Property

			Public ReadOnly Property SpesaTot_ElimBarrColumn() As DataColumn
				Get
					Return dcSpesaTot_ElimBarr
				End Get
			End Property

			Public ReadOnly Property Spesa_ElimBarrColumn() As DataColumn
				Get
					Return dcSpesa_ElimBarr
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

			''' <summary>
			''' Same as Rows.Count, so deleted rows that have not yet been accepted are still
			''' counted.
			''' </summary>
			Public ReadOnly Property Count() As Integer
				Get
					Return Rows.Count
				End Get
			End Property

			''' <summary>
			''' Casts the row at that position to the typed row. An index outside 0 to Count-1
			''' raises an exception from Rows.
			''' </summary>
			Public Default ReadOnly Property Item(ByVal index As Integer) As _760_193Row
				Get
					Return CType(Rows(index), _760_193Row)
				End Get
			End Property

			''' <summary>
			''' As with the set's Clone, the cached column fields are re-read by name so they belong
			''' to the cloned table's columns.
			''' </summary>
			Public Overrides Function Clone() As DataTable
				Dim dtClone As _760_193DataTable = CType(MyBase.Clone(), _760_193DataTable)
				dtClone.InitVars()
				Return dtClone
			End Function

			''' <summary>
			''' NewRow goes through NewRowFromBuilder, so the result is already typed. It stays
			''' detached until Add_760_193Row, and only then does Sys_Identity get checked against
			''' the key.
			''' </summary>
			Public Function New_760_193Row() As _760_193Row
				Return CType(NewRow(), _760_193Row)
			End Function

			''' <summary>
			''' Rows.Remove takes the row out at once rather than marking it Deleted, so change
			''' tracking does not list it as a pending deletion.
			''' </summary>
			Public Sub Remove_760_193Row(ByVal row As _760_193Row)
				Rows.Remove(row)
			End Sub

			''' <summary>
			''' Adding runs the constraint checks: the key must be unique and Sys_NumDic must not be
			''' null.
			''' </summary>
			Public Sub Add_760_193Row(ByVal row As _760_193Row)
				Rows.Add(row)
			End Sub


			''' <summary>
			''' Yields the rows as DataRow objects, so a For Each over the table needs the element
			''' typed as _760_193Row to reach the typed properties.
			''' </summary>
			Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
				Return Rows.GetEnumerator()
			End Function

			''' <summary>
			''' Makes every row this table creates, including rows loaded by Merge or
			''' deserialization, a _760_193Row.
			''' </summary>
			Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
				Return New _760_193Row(builder)
			End Function

			''' <summary>
			''' Reports the typed row class to DataTable, which uses it when it makes row arrays.
			''' </summary>
			Protected Overrides Function GetRowType() As System.Type
				Return GetType(_760_193Row)
			End Function

			''' <summary>
			''' Arguments must follow the key's column order. For example, FindByKey("A1", "B", "C",
			''' "001", 3) matches only the row whose five key values are exactly those. Nothing is
			''' returned when there is no match.
			''' </summary>
			Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As System.Int32) As _760_193Row
				Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_193Row)
			End Function

	End Class

	''' <summary>
	''' Typed row: each property reads or writes one column of this row through the DataRowBase
	''' helpers and passes the column name along.
	''' </summary>
	<DebuggerStepThrough()> _
	Public Class _760_193Row
		Inherits DataRowBase

		''' <summary>
		''' Cached typed owner table. Each accessor uses it to reach its column field without
		''' casting Me.Table again.
		''' </summary>
		Private dt760_193 As _760_193DataTable

		Friend Sub New(ByVal rb As DataRowBuilder)
			MyBase.New(rb)

			' The row is created by bridator table's NewRowFromBuilder, so Me.Table is the typed table
			' here. The cast is done once and kept for all accessors.
			dt760_193 = CType(Me.Table, _760_193DataTable)

		End Sub

		''' <summary>
		''' Every getter reads the row's current value through Me(column) and hands it to a base
		''' helper together with the column name. Every setter writes through SetField the same way.
		''' </summary>
		Public Property FLAG() As String
			Get
				Return GetFieldString(Me(dt760_193.FLAGColumn), dt760_193.FLAGColumn.ColumnName)
			End Get
			Set(ByVal value As String)
				SetField(Me(dt760_193.FLAGColumn), value, dt760_193.FLAGColumn.ColumnName)
			End Set
		End Property

		Public Property DatVar() As String
			Get
				Return GetFieldString(Me(dt760_193.DatVarColumn), dt760_193.DatVarColumn.ColumnName)
			End Get
			Set(ByVal value As String)
				SetField(Me(dt760_193.DatVarColumn), value, dt760_193.DatVarColumn.ColumnName)
			End Set
		End Property

		Public Property OraVar() As String
			Get
				Return GetFieldString(Me(dt760_193.OraVarColumn), dt760_193.OraVarColumn.ColumnName)
			End Get
			Set(ByVal value As String)
				SetField(Me(dt760_193.OraVarColumn), value, dt760_193.OraVarColumn.ColumnName)
			End Set
		End Property

		Public Property FlagEdit() As String
			Get
				Return GetFieldString(Me(dt760_193.FlagEditColumn), dt760_193.FlagEditColumn.ColumnName)
			End Get
			Set(ByVal value As String)
				SetField(Me(dt760_193.FlagEditColumn), value, dt760_193.FlagEditColumn.ColumnName)
			End Set
		End Property

		Public Property ChiavePadreDic() As String
			Get
				Return GetFieldString(Me(dt760_193.ChiavePadreDicColumn), dt760_193.ChiavePadreDicColumn.ColumnName)
			End Get
			Set(ByVal value As String)
				SetField(Me(dt760_193.ChiavePadreDicColumn), value, dt760_193.ChiavePadreDicColumn.ColumnName)
			End Set
		End Property

		Public Property ChiavePadreCustom() As String
			Get
				Return GetFieldString(Me(dt760_193.ChiavePadreCustomColumn), dt760_193.ChiavePadreCustomColumn.ColumnName)
			End Get
			Set(ByVal value As String)
				SetField(Me(dt760_193.ChiavePadreCustomColumn), value, dt760_193.ChiavePadreCustomColumn.ColumnName)
			End Set
		End Property

		Public Property ChiaveCustom() As String
			Get
				Return GetFieldString(Me(dt760_193.ChiaveCustomColumn), dt760_193.ChiaveCustomColumn.ColumnName)
			End Get
			Set(ByVal value As String)
				SetField(Me(dt760_193.ChiaveCustomColumn), value, dt760_193.ChiaveCustomColumn.ColumnName)
			End Set
		End Property

		Public Property Calcolo() As Int16
			Get
				Return GetFieldShort(Me(dt760_193.CalcoloColumn), dt760_193.CalcoloColumn.ColumnName)
			End Get
			Set(ByVal value As Int16)
				' Each Int16 setter checks the value's text against a fixed list as a substring.
				' Here 0 and 1 pass, while 2 or -1 are not found, so the message box is shown and
				' nothing is written.
				If Not "0|1".Contains(value.ToString()) Then
					' A refused value shows a message box and returns without writing, so the
					' field keeps bridator previous value and the caller is not told.
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 760_193", value.ToString()))
					Return
				End If
				SetField(Me(dt760_193.CalcoloColumn), value, dt760_193.CalcoloColumn.ColumnName)
			End Set
		End Property

		Public Property Tipologia() As Int16
			Get
				Return GetFieldShort(Me(dt760_193.TipologiaColumn), dt760_193.TipologiaColumn.ColumnName)
			End Get
			Set(ByVal value As Int16)
				' For example, 17 gives "17", which is found, so it is stored. 18 is not found and
				' is refused.
				If Not "0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15|16|17".Contains(value.ToString()) Then
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Tipologia della tabella 760_193", value.ToString()))
					Return
				End If
				SetField(Me(dt760_193.TipologiaColumn), value, dt760_193.TipologiaColumn.ColumnName)
			End Set
		End Property

		Public Property Anno() As String
			Get
				Return GetFieldString(Me(dt760_193.AnnoColumn), dt760_193.AnnoColumn.ColumnName)
			End Get
			Set(ByVal value As String)
				SetField(Me(dt760_193.AnnoColumn), value, dt760_193.AnnoColumn.ColumnName)
			End Set
		End Property

		Public Property Tipo() As Int16
			Get
				Return GetFieldShort(Me(dt760_193.TipoColumn), dt760_193.TipoColumn.ColumnName)
			End Get
			Set(ByVal value As Int16)
				' Accepts 0 to 7. A value of 8 gives "8", which is absent from the list, so it is
				' refused.
				If Not "0|1|2|3|4|5|6|7".Contains(value.ToString()) Then
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Tipo della tabella 760_193", value.ToString()))
					Return
				End If
				SetField(Me(dt760_193.TipoColumn), value, dt760_193.TipoColumn.ColumnName)
			End Set
		End Property

		Public Property TotaleSpesa() As Int64
			Get
				Return GetFieldlong(Me(dt760_193.TotaleSpesaColumn), dt760_193.TotaleSpesaColumn.ColumnName)
			End Get
			Set(ByVal value As Int64)
				SetField(Me(dt760_193.TotaleSpesaColumn), value, dt760_193.TotaleSpesaColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Read-only overload that passes bolNegative to GetFieldlong along with the same column
		''' value and name. The overloads of the other Int64 properties follow the same pattern.
		''' </summary>
		Public ReadOnly Property TotaleSpesa(ByVal bolNegative As Boolean) As Int64
			Get
				Return GetFieldlong(Me(dt760_193.TotaleSpesaColumn), dt760_193.TotaleSpesaColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property Spesa() As Int64
			Get
				Return GetFieldlong(Me(dt760_193.SpesaColumn), dt760_193.SpesaColumn.ColumnName)
			End Get
			Set(ByVal value As Int64)
				SetField(Me(dt760_193.SpesaColumn), value, dt760_193.SpesaColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property Spesa(ByVal bolNegative As Boolean) As Int64
			Get
				Return GetFieldlong(Me(dt760_193.SpesaColumn), dt760_193.SpesaColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property Anno_Sism() As String
			Get
				Return GetFieldString(Me(dt760_193.Anno_SismColumn), dt760_193.Anno_SismColumn.ColumnName)
			End Get
			Set(ByVal value As String)
				SetField(Me(dt760_193.Anno_SismColumn), value, dt760_193.Anno_SismColumn.ColumnName)
			End Set
		End Property

		Public Property Detr_Sism() As Int16
			Get
				Return GetFieldShort(Me(dt760_193.Detr_SismColumn), dt760_193.Detr_SismColumn.ColumnName)
			End Get
			Set(ByVal value As Int16)
				' Accepts 0 to 13. A value of 14 is not in the list, so it is refused in the same
				' way.
				If Not "0|1|2|3|4|5|6|7|8|9|10|11|12|13".Contains(value.ToString()) Then
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Detr_Sism della tabella 760_193", value.ToString()))
					Return
				End If
				SetField(Me(dt760_193.Detr_SismColumn), value, dt760_193.Detr_SismColumn.ColumnName)
			End Set
		End Property

		Public Property Spesa_Sism() As Int64
			Get
				Return GetFieldlong(Me(dt760_193.Spesa_SismColumn), dt760_193.Spesa_SismColumn.ColumnName)
			End Get
			Set(ByVal value As Int64)
				SetField(Me(dt760_193.Spesa_SismColumn), value, dt760_193.Spesa_SismColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property Spesa_Sism(ByVal bolNegative As Boolean) As Int64
			Get
				Return GetFieldlong(Me(dt760_193.Spesa_SismColumn), dt760_193.Spesa_SismColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property Spesa_Sism_Calc() As Int64
			Get
				Return GetFieldlong(Me(dt760_193.Spesa_Sism_CalcColumn), dt760_193.Spesa_Sism_CalcColumn.ColumnName)
			End Get
			Set(ByVal value As Int64)
				SetField(Me(dt760_193.Spesa_Sism_CalcColumn), value, dt760_193.Spesa_Sism_CalcColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property Spesa_Sism_Calc(ByVal bolNegative As Boolean) As Int64
			Get
				Return GetFieldlong(Me(dt760_193.Spesa_Sism_CalcColumn), dt760_193.Spesa_Sism_CalcColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property Anno_VeicEle() As String
			Get
				Return GetFieldString(Me(dt760_193.Anno_VeicEleColumn), dt760_193.Anno_VeicEleColumn.ColumnName)
			End Get
			Set(ByVal value As String)
				SetField(Me(dt760_193.Anno_VeicEleColumn), value, dt760_193.Anno_VeicEleColumn.ColumnName)
			End Set
		End Property

		Public Property Aliquota_VeicEle() As Int16
			Get
				Return GetFieldShort(Me(dt760_193.Aliquota_VeicEleColumn), dt760_193.Aliquota_VeicEleColumn.ColumnName)
			End Get
			Set(ByVal value As Int16)
				' Accepts 0 to 3, so 4 is refused with the message box and the field keeps its
				' previous value.
				If Not "0|1|2|3".Contains(value.ToString()) Then
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Aliquota_VeicEle della tabella 760_193", value.ToString()))
					Return
				End If
				SetField(Me(dt760_193.Aliquota_VeicEleColumn), value, dt760_193.Aliquota_VeicEleColumn.ColumnName)
			End Set
		End Property

		Public Property CodFis_VeicEle() As String
			Get
				Return GetFieldString(Me(dt760_193.CodFis_VeicEleColumn), dt760_193.CodFis_VeicEleColumn.ColumnName)
			End Get
			Set(ByVal value As String)
				SetField(Me(dt760_193.CodFis_VeicEleColumn), value, dt760_193.CodFis_VeicEleColumn.ColumnName)
			End Set
		End Property

		Public Property Spesa_VeicEle() As Int64
			Get
				Return GetFieldlong(Me(dt760_193.Spesa_VeicEleColumn), dt760_193.Spesa_VeicEleColumn.ColumnName)
			End Get
			Set(ByVal value As Int64)
				SetField(Me(dt760_193.Spesa_VeicEleColumn), value, dt760_193.Spesa_VeicEleColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property Spesa_VeicEle(ByVal bolNegative As Boolean) As Int64
			Get
				Return GetFieldlong(Me(dt760_193.Spesa_VeicEleColumn), dt760_193.Spesa_VeicEleColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property Tipo_VeicEle() As Int16
			Get
				Return GetFieldShort(Me(dt760_193.Tipo_VeicEleColumn), dt760_193.Tipo_VeicEleColumn.ColumnName)
			End Get
			Set(ByVal value As Int16)
				' Accepts 0 to 8. A value of 9 is not found and is refused.
				If Not "0|1|2|3|4|5|6|7|8".Contains(value.ToString()) Then
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Tipo_VeicEle della tabella 760_193", value.ToString()))
					Return
				End If
				SetField(Me(dt760_193.Tipo_VeicEleColumn), value, dt760_193.Tipo_VeicEleColumn.ColumnName)
			End Set
		End Property

		Public Property Anno_ElimBarr() As String
			Get
				Return GetFieldString(Me(dt760_193.Anno_ElimBarrColumn), dt760_193.Anno_ElimBarrColumn.ColumnName)
			End Get
			Set(ByVal value As String)
				SetField(Me(dt760_193.Anno_ElimBarrColumn), value, dt760_193.Anno_ElimBarrColumn.ColumnName)
			End Set
		End Property

		Public Property Tipo_ElimBarr() As Int16
			Get
				Return GetFieldShort(Me(dt760_193.Tipo_ElimBarrColumn), dt760_193.Tipo_ElimBarrColumn.ColumnName)
			End Get
			Set(ByVal value As Int16)
				' Accepts 0 to 3, the same list as Aliquota_VeicEle.
				If Not "0|1|2|3".Contains(value.ToString()) Then
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Tipo_ElimBarr della tabella 760_193", value.ToString()))
					Return
				End If
				SetField(Me(dt760_193.Tipo_ElimBarrColumn), value, dt760_193.Tipo_ElimBarrColumn.ColumnName)
			End Set
		End Property

		Public Property SpesaTot_ElimBarr() As Int64
			Get
				Return GetFieldlong(Me(dt760_193.SpesaTot_ElimBarrColumn), dt760_193.SpesaTot_ElimBarrColumn.ColumnName)
			End Get
			Set(ByVal value As Int64)
				SetField(Me(dt760_193.SpesaTot_ElimBarrColumn), value, dt760_193.SpesaTot_ElimBarrColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property SpesaTot_ElimBarr(ByVal bolNegative As Boolean) As Int64
			Get
				Return GetFieldlong(Me(dt760_193.SpesaTot_ElimBarrColumn), dt760_193.SpesaTot_ElimBarrColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property Spesa_ElimBarr() As Int64
			Get
				Return GetFieldlong(Me(dt760_193.Spesa_ElimBarrColumn), dt760_193.Spesa_ElimBarrColumn.ColumnName)
			End Get
			Set(ByVal value As Int64)
				SetField(Me(dt760_193.Spesa_ElimBarrColumn), value, dt760_193.Spesa_ElimBarrColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property Spesa_ElimBarr(ByVal bolNegative As Boolean) As Int64
			Get
				Return GetFieldlong(Me(dt760_193.Spesa_ElimBarrColumn), dt760_193.Spesa_ElimBarrColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property Sys_NumArc() As String
			Get
				Return GetFieldString(Me(dt760_193.Sys_NumArcColumn), dt760_193.Sys_NumArcColumn.ColumnName)
			End Get
			Set(ByVal value As String)
				SetField(Me(dt760_193.Sys_NumArcColumn), value, dt760_193.Sys_NumArcColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' The column auto-increments, but this setter can still overwrite the value. A value
		''' already used in a row with the other same key parts breaks the unique key once that row
		''' is in the table.
		''' </summary>
		Public Property Sys_Identity() As Int32
			Get
				Return GetFieldInt(Me(dt760_193.Sys_IdentityColumn), dt760_193.Sys_IdentityColumn.ColumnName)
			End Get
			Set(ByVal value As Int32)
				SetField(Me(dt760_193.Sys_IdentityColumn), value, dt760_193.Sys_IdentityColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' There is no allowed-value check here. The only rule on this column is that it cannot be
		''' null.
		''' </summary>
		Public Property Sys_NumDic() As Int32
			Get
				Return GetFieldInt(Me(dt760_193.Sys_NumDicColumn), dt760_193.Sys_NumDicColumn.ColumnName)
			End Get
			Set(ByVal value As Int32)
				SetField(Me(dt760_193.Sys_NumDicColumn), value, dt760_193.Sys_NumDicColumn.ColumnName)
			End Set
		End Property

	End Class

End Class
