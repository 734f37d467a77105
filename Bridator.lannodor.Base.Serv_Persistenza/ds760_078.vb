' Defines a serializable typed DataSet that holds one table, "760_078", with its typed table class
' and typed row class nested inside it. The DataSet builds or rebuilds the table. The table builds
' or rebinds one DataColumn field per column. Each row reads and writes its cells through those
' fields using the GetField and SetField helpers of the base classes. The cached table field and
' the column fields are shared state, so InitVars must run after anything that replaces the table
' set, such as deserialization or Clone, before any typed property or row accessor is used.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Collections
Imports System.Xml

Imports Bridator.Framework.Base.Serv_DefBase


<Serializable(), _
	DebuggerStepThrough()>  _
Public Class ds760_078
	Inherits DataSetBase

	''' <summary>
	''' Cached reference to the typed table, returned by the _760_078 property; it is set by
	''' InitClass or InitVars and is Nothing if the table set has no "760_078" table.
	''' </summary>
	Private dt760_078 As _760_078DataTable

	''' <summary>
	''' Builds a fresh instance: InitClass creates the typed table with its full column set and
	''' constraint, so no InitVars call is needed here.
	''' </summary>
	Public Sub New()
		MyBase.New()
		InitClass()
	End Sub

	''' <summary>
	''' Deserialization path: the schema string stored under "XmlSchema" decides whether the table
	''' is rebuilt from that schema or created from scratch by InitClass.
	''' </summary>
	Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, _
				ByVal context As System.Runtime.Serialization.StreamingContext)

		Dim schema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))
		If Not (schema Is Nothing) Then
			' A scratch DataSet parses the schema, so the table name, DataSetName and
			' EnforceConstraints can be read before anything is added to this instance.
			Dim ds As DataSet = New DataSet
			ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(schema)))

			Dim table As DataTable
			table = ds.Tables("760_078")

			' The typed table is created from the scratch table, but that constructor copies only
			' the name, so it starts with no columns; the Merge below adds them through
			' MissingSchemaAction.Add.
			If Not (table Is Nothing) Then Tables.Add(New _760_078DataTable(table))

			Me.DataSetName = ds.DataSetName
			Me.EnforceConstraints = ds.EnforceConstraints
			' The Merge must come after the typed table is added, so the schema merges into the
			' typed instance instead of adding a plain DataTable; InitVars then binds the column
			' fields to the merged columns.
			Me.Merge(ds, False, MissingSchemaAction.Add)
			Me.InitVars()
		Else
			Me.InitClass()
		End If

		' Runs in both branches, after the table set is fully built.
		Me.GetSerializationData(info, context)

	End Sub

	''' <summary>
	''' Rebinds the cached table and column fields after the table set has changed, for example
	''' after a clone or a merge. A missing table leaves dt760_078 as Nothing, and a missing column
	''' leaves bridator field as Nothing.
	''' </summary>
	Friend Sub InitVars()
		dt760_078 = CType(Tables("760_078"), _760_078DataTable)
		If Not (dt760_078 Is Nothing) Then dt760_078.InitVars()
	End Sub

	''' <summary>
	''' Sets the DataSet name and enables constraint checks, so the table's unique constraint is
	''' enforced on every add or change.
	''' </summary>
	Private Sub InitClass()
		DataSetName = "ds760_078"
		EnforceConstraints = True

		dt760_078 = New _760_078DataTable
		Tables.Add(dt760_078)

	End Sub

	''' <summary>
	''' Returning False keeps the Tables collection from being serialized as a property; on
	''' deserialization the structure is read back from the "XmlSchema" entry.
	''' </summary>
	Protected Overrides Function ShouldSerializeTables() As Boolean
		Return (False)
	End Function

	''' <summary>
	''' Same as ShouldSerializeTables, for the Relations collection; this DataSet defines no
	''' relations.
	''' </summary>
	Protected Overrides Function ShouldSerializeRelations() As Boolean
		Return (False)
	End Function

	''' <summary>
	''' Matches on the exact runtime type, so a subclass of the requested type is not found. It
	''' returns the first match, or Nothing if no table matches; with Option Strict Off the
	''' DataTable is converted implicitly to DataTableBase on return. Example:
	''' GetType(ds760_078._760_078DataTable) returns the single typed table.
	''' </summary>
	Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
		Dim objdt As DataTable
		For Each objdt In Tables
			If objdt.GetType().Equals(objtype) Then
				Return objdt
			End If
		Next
		Return Nothing
	End Function

	Public ReadOnly Property _760_078() As _760_078DataTable
		Get
			Return Me.dt760_078
		End Get
	End Property

	''' <summary>
	''' The base Clone copies structure only, not rows; InitVars then points the clone's cached
	''' table field at the clone's own table instead of leaving it unset.
	''' </summary>
	Public Overrides Function Clone() As System.Data.DataSet
		Dim ds As Data.DataSet = MyBase.Clone()
		CType(ds, ds760_078).InitVars()
		Return ds
	End Function


	''' <summary>
	''' Typed table for "760_078". Bridator columns are built by InitClass or bound later by InitVars,
	''' depending on which constructor created it.
	''' </summary>
	<DebuggerStepThrough()>  _
	Public Class _760_078DataTable
		Inherits DataTableBase
		Implements IEnumerable

		''' <summary>
		''' Column fields read by every property of the row class; they are filled either by
		''' InitClass (new table) or by InitVars (table whose columns arrived by merge or clone).
		''' </summary>
		Private dcFLAG As DataColumn
		Private dcDatVar As DataColumn
		Private dcOraVar As DataColumn
		Private dcFlagEdit As DataColumn
		Private dcChiavePadreDic As DataColumn
		Private dcChiavePadreCustom As DataColumn
		Private dcChiaveCustom As DataColumn
		Private dcKeyCodFis As DataColumn
		Private dcCalc_M As DataColumn
		Private dcCodFis As DataColumn
		Private dcReddito As DataColumn
		Private dcAliquota As DataColumn
		Private dcImposta As DataColumn
		Private dcImpEst As DataColumn
		Private dcImpDov As DataColumn
		Private dcStabOrg As DataColumn
		Private dcSys_NumArc As DataColumn
		Private dcSys_Identity As DataColumn
		Private dcSys_NumDic As DataColumn

		''' <summary>
		''' Builds the full column set first, then sets the base-class metadata; the second
		''' constructor sets the same five values, so change them in both places together.
		''' </summary>
		Friend Sub New()
			MyBase.New("760_078")
			Me.InitClass()
			Me.NomeDatabase = "BNSTUDIO-2023"
			Me.YearForDbUnico = "2023"
			Me.Schema = ""
			Me.OrdineAggiornamento = 0
			Me.ProgramNs = "lannodor"
		End Sub

		''' <summary>
		''' Takes only the name of the given table; no columns are created here. Callers must add
		''' columns (the DataSet merges them in) and then call InitVars, or every column field stays
		''' Nothing.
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
		''' Looks up each column by name; a missing name leaves its field as Nothing, and any row
		''' accessor for that column would then fail.
		''' </summary>
		Friend Sub InitVars()

			Me.dcFLAG = MyBase.Columns("FLAG")
			Me.dcDatVar = MyBase.Columns("DatVar")
			Me.dcOraVar = MyBase.Columns("OraVar")
			Me.dcFlagEdit = MyBase.Columns("FlagEdit")
			Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
			Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
			Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
			Me.dcKeyCodFis = MyBase.Columns("KeyCodFis")
			Me.dcCalc_M = MyBase.Columns("Calc_M")
			Me.dcCodFis = MyBase.Columns("CodFis")
			Me.dcReddito = MyBase.Columns("Reddito")
			Me.dcAliquota = MyBase.Columns("Aliquota")
			Me.dcImposta = MyBase.Columns("Imposta")
			Me.dcImpEst = MyBase.Columns("ImpEst")
			Me.dcImpDov = MyBase.Columns("ImpDov")
			Me.dcStabOrg = MyBase.Columns("StabOrg")
			Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
			Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
			Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
		End Sub

		''' <summary>
		''' Column order here fixes the ordinal positions of the columns. MaxLength limits string
		''' cells: FLAG, FlagEdit and StabOrg take 1 character, and CodFis and KeyCodFis take 16.
		''' </summary>
		Private Sub InitClass()
			Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcFLAG.MaxLength = 1
			Columns.Add(Me.dcFLAG)
			Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcDatVar.MaxLength = 6
			Columns.Add(Me.dcDatVar)
			Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcOraVar.MaxLength = 4
			Columns.Add(Me.dcOraVar)
			Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcFlagEdit.MaxLength = 1
			Columns.Add(Me.dcFlagEdit)
			Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChiavePadreDic.MaxLength = 4
			' The "PK" extended property is metadata only and builds no constraint; it is set on
			' ChiavePadreDic, ChiavePadreCustom, ChiaveCustom and KeyCodFis.
			Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
			Columns.Add(Me.dcChiavePadreDic)
			Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChiavePadreCustom.MaxLength = 3
			Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
			Columns.Add(Me.dcChiavePadreCustom)
			Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChiaveCustom.MaxLength = 3
			Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
			Columns.Add(Me.dcChiaveCustom)
			Me.dcKeyCodFis = New DataColumn("KeyCodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcKeyCodFis.MaxLength = 16
			Me.dcKeyCodFis.ExtendedProperties.Add("PK", True)
			Columns.Add(Me.dcKeyCodFis)
			Me.dcCalc_M = New DataColumn("Calc_M", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			Columns.Add(Me.dcCalc_M)
			Me.dcCodFis = New DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcCodFis.MaxLength = 16
			Columns.Add(Me.dcCodFis)
			Me.dcReddito = New DataColumn("Reddito", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Columns.Add(Me.dcReddito)
			Me.dcAliquota = New DataColumn("Aliquota", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
			Columns.Add(Me.dcAliquota)
			Me.dcImposta = New DataColumn("Imposta", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Columns.Add(Me.dcImposta)
			Me.dcImpEst = New DataColumn("ImpEst", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Columns.Add(Me.dcImpEst)
			Me.dcImpDov = New DataColumn("ImpDov", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			Columns.Add(Me.dcImpDov)
			Me.dcStabOrg = New DataColumn("StabOrg", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcStabOrg.MaxLength = 1
			Columns.Add(Me.dcStabOrg)
			Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcSys_NumArc.MaxLength = 3
			Columns.Add(Me.dcSys_NumArc)
			' Each new row gets the next value automatically, starting at 1 with step 1, so the
			' first three rows receive 1, 2 and 3 unless a value is set explicitly.
			Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			Me.dcSys_Identity.AllowDBNull = False
			Me.dcSys_Identity.AutoIncrement = True
			Me.dcSys_Identity.AutoIncrementSeed = 1
			Me.dcSys_Identity.AutoIncrementStep = 1
			Columns.Add(Me.dcSys_Identity)
			' AllowDBNull is False and there is no default or auto-increment, so a value must be
			' set before the row is added to Rows.
			Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			Me.dcSys_NumDic.AllowDBNull = False
			Columns.Add(Me.dcSys_NumDic)

			' Passing True makes these five columns the table's PrimaryKey, which Rows.Find in
			' FindByKey depends on. Adding a row whose five values equal an existing row's raises
			' a ConstraintException.
			Me.Constraints.Add(New UniqueConstraint("Uqc760_078", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, True))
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

		Public ReadOnly Property KeyCodFisColumn() As DataColumn
			Get
				Return Me.dcKeyCodFis
			End Get
		End Property

		Public ReadOnly Property Calc_MColumn() As DataColumn
			Get
				Return Me.dcCalc_M
			End Get
		End Property

		Public ReadOnly Property CodFisColumn() As DataColumn
			Get
				Return Me.dcCodFis
			End Get
		End Property

		Public ReadOnly Property RedditoColumn() As DataColumn
			Get
				Return Me.dcReddito
			End Get
		End Property

		Public ReadOnly Property AliquotaColumn() As DataColumn
			Get
				Return Me.dcAliquota
			End Get
		End Property

		Public ReadOnly Property ImpostaColumn() As DataColumn
			Get
				Return Me.dcImposta
			End Get
		End Property

		Public ReadOnly Property ImpEstColumn() As DataColumn
			Get
				Return Me.dcImpEst
			End Get
		End Property

		Public ReadOnly Property ImpDovColumn() As DataColumn
			Get
				Return Me.dcImpDov
			End Get
		End Property

		Public ReadOnly Property StabOrgColumn() As DataColumn
			Get
				Return Me.dcStabOrg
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
		''' Number of rows in the Rows collection, including rows marked deleted but not yet
		''' accepted.
		''' </summary>
		Public ReadOnly Property Count() As Integer
			Get
				Return MyBase.Rows.Count
			End Get
		End Property

		''' <summary>
		''' Rows are built by NewRowFromBuilder, so each one is a _760_078Row and the cast holds; an
		''' index outside 0 to Count-1 throws from the Rows collection.
		''' </summary>
		Public Default ReadOnly Property Item(ByVal index As Integer) As _760_078Row
			Get
				Return CType(Rows(index), _760_078Row)
			End Get
		End Property

		''' <summary>
		''' The clone's column fields would otherwise not point at the clone's own columns, so
		''' InitVars rebinds them by name.
		''' </summary>
		Public Overrides Function Clone() As System.Data.DataTable
			Dim dt As Data.DataTable = MyBase.Clone()
			CType(dt, _760_078DataTable).InitVars()
			Return dt
		End Function

		''' <summary>
		''' Creates a detached row that already has its auto-increment Sys_Identity; it joins the
		''' table only through Add_760_078Row.
		''' </summary>
		Public Function New_760_078Row() As _760_078Row
			Return CType(Me.NewRow(), _760_078Row)
		End Function

		Public Sub Remove_760_078Row(ByVal row As _760_078Row)
			Rows.Remove(row)
		End Sub

		Public Sub Add_760_078Row(ByVal row As _760_078Row)
			Rows.Add(row)
		End Sub

		''' <summary>
		''' Lets For Each run over the table directly, yielding each DataRow in Rows order.
		''' </summary>
		Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
			Return Rows.GetEnumerator()
		End Function

		''' <summary>
		''' Hooks NewRow so every row created by this table is a _760_078Row; New_760_078Row and the
		''' Item cast rely on this.
		''' </summary>
		Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
			Return New _760_078Row(builder)
		End Function

		Protected Overrides Function GetRowType() As System.Type
			Return GetType(_760_078Row)
		End Function

		''' <summary>
		''' Values must be passed in PrimaryKey order, matching the five columns of the unique
		''' constraint; it returns Nothing when no row matches.
		''' </summary>
		Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_078Row
			Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_078Row)
		End Function

	End Class

	<DebuggerStepThrough()>  _
	Public Class _760_078Row
		Inherits DataRowBase

		''' <summary>
		''' Owning typed table, cast once in the constructor; every accessor reaches its column
		''' through this field's column properties.
		''' </summary>
		Private dt760_078 As _760_078DataTable

		''' <summary>
		''' The row caches bridator typed table, and every accessor reads columns through it. Those
		''' column fields must already be bound by InitClass or InitVars.
		''' </summary>
		Friend Sub New(ByVal rb As DataRowBuilder)
			MyBase.New(rb)
			Me.dt760_078 = CType(Me.Table, _760_078DataTable)
		End Sub

		Public Property FLAG() As String
			Get
				' Reads the cell through the column object and also passes the column name to the
				' base helper; the setters pass the current cell value, the new value and the name
				' to SetField in the same pattern.
				Return GetFieldString(Me(dt760_078.FLAGColumn), dt760_078.FLAGColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me(dt760_078.FLAGColumn), Value, dt760_078.FLAGColumn.ColumnName)
			End Set
		End Property

		Public Property DatVar() As String
			Get
				Return GetFieldString(Me(dt760_078.DatVarColumn), dt760_078.DatVarColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me(dt760_078.DatVarColumn), Value, dt760_078.DatVarColumn.ColumnName)
			End Set
		End Property

		Public Property OraVar() As String
			Get
				Return GetFieldString(Me(dt760_078.OraVarColumn), dt760_078.OraVarColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me(dt760_078.OraVarColumn), Value, dt760_078.OraVarColumn.ColumnName)
			End Set
		End Property

		Public Property FlagEdit() As String
			Get
				Return GetFieldString(Me(dt760_078.FlagEditColumn), dt760_078.FlagEditColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me(dt760_078.FlagEditColumn), Value, dt760_078.FlagEditColumn.ColumnName)
			End Set
		End Property

		Public Property ChiavePadreDic() As String
			Get
				Return GetFieldString(Me(dt760_078.ChiavePadreDicColumn), dt760_078.ChiavePadreDicColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me(dt760_078.ChiavePadreDicColumn), Value, dt760_078.ChiavePadreDicColumn.ColumnName)
			End Set
		End Property

		Public Property ChiavePadreCustom() As String
			Get
				Return GetFieldString(Me(dt760_078.ChiavePadreCustomColumn), dt760_078.ChiavePadreCustomColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me(dt760_078.ChiavePadreCustomColumn), Value, dt760_078.ChiavePadreCustomColumn.ColumnName)
			End Set
		End Property

		Public Property ChiaveCustom() As String
			Get
				Return GetFieldString(Me(dt760_078.ChiaveCustomColumn), dt760_078.ChiaveCustomColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me(dt760_078.ChiaveCustomColumn), Value, dt760_078.ChiaveCustomColumn.ColumnName)
			End Set
		End Property

		Public Property KeyCodFis() As String
			Get
				Return GetFieldString(Me(dt760_078.KeyCodFisColumn), dt760_078.KeyCodFisColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me(dt760_078.KeyCodFisColumn), Value, dt760_078.KeyCodFisColumn.ColumnName)
			End Set
		End Property

		Public Property Calc_M() As Int16
			Get
				Return GetFieldShort(Me(dt760_078.Calc_MColumn), dt760_078.Calc_MColumn.ColumnName)
			End Get

			Set(ByVal Value As Int16)
				' Only 0 and 1 pass the check, because only "0" and "1" occur as substrings of
				' "0|1". Example: 1 becomes "1", which is found, and is stored; 2 becomes "2",
				' which is not found, so a message box is shown and the cell keeps its old value.
				' Negative or multi-digit values such as -1 or 10 are also rejected.
				If "0|1".Contains(Value.ToString()) = False Then
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_M della tabella 760_078", Value.ToString()))
				Else
					Me.SetField(Me(dt760_078.Calc_MColumn), Value, dt760_078.Calc_MColumn.ColumnName)
				End If
			End Set
		End Property

		Public Property CodFis() As String
			Get
				Return GetFieldString(Me(dt760_078.CodFisColumn), dt760_078.CodFisColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me(dt760_078.CodFisColumn), Value, dt760_078.CodFisColumn.ColumnName)
			End Set
		End Property

		Public Property Reddito() As Int64
			Get
				Return GetFieldLong(Me(dt760_078.RedditoColumn), dt760_078.RedditoColumn.ColumnName)
			End Get

			Set(ByVal Value As Int64)
				Me.SetField(Me(dt760_078.RedditoColumn), Value, dt760_078.RedditoColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Read-only overload: same cell as Reddito, but the flag is passed through to
		''' GetFieldLong; the Aliquota, Imposta, ImpEst and ImpDov overloads below follow the same
		''' pattern.
		''' </summary>
		Public ReadOnly Property Reddito(ByVal bolNegative As Boolean) As Int64
			Get
				Return GetFieldLong(Me(dt760_078.RedditoColumn), dt760_078.RedditoColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property Aliquota() As Decimal
			Get
				Return GetFieldDec(Me(dt760_078.AliquotaColumn), dt760_078.AliquotaColumn.ColumnName)
			End Get

			Set(ByVal Value As Decimal)
				Me.SetField(Me(dt760_078.AliquotaColumn), Value, dt760_078.AliquotaColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property Aliquota(ByVal bolNegative As Boolean) As Decimal
			Get
				Return GetFieldDec(Me(dt760_078.AliquotaColumn), dt760_078.AliquotaColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property Imposta() As Int64
			Get
				Return GetFieldLong(Me(dt760_078.ImpostaColumn), dt760_078.ImpostaColumn.ColumnName)
			End Get

			Set(ByVal Value As Int64)
				Me.SetField(Me(dt760_078.ImpostaColumn), Value, dt760_078.ImpostaColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property Imposta(ByVal bolNegative As Boolean) As Int64
			Get
				Return GetFieldLong(Me(dt760_078.ImpostaColumn), dt760_078.ImpostaColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property ImpEst() As Int64
			Get
				Return GetFieldLong(Me(dt760_078.ImpEstColumn), dt760_078.ImpEstColumn.ColumnName)
			End Get

			Set(ByVal Value As Int64)
				Me.SetField(Me(dt760_078.ImpEstColumn), Value, dt760_078.ImpEstColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property ImpEst(ByVal bolNegative As Boolean) As Int64
			Get
				Return GetFieldLong(Me(dt760_078.ImpEstColumn), dt760_078.ImpEstColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property ImpDov() As Int64
			Get
				Return GetFieldLong(Me(dt760_078.ImpDovColumn), dt760_078.ImpDovColumn.ColumnName)
			End Get

			Set(ByVal Value As Int64)
				Me.SetField(Me(dt760_078.ImpDovColumn), Value, dt760_078.ImpDovColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property ImpDov(ByVal bolNegative As Boolean) As Int64
			Get
				Return GetFieldLong(Me(dt760_078.ImpDovColumn), dt760_078.ImpDovColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property StabOrg() As String
			Get
				Return GetFieldString(Me(dt760_078.StabOrgColumn), dt760_078.StabOrgColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me(dt760_078.StabOrgColumn), Value, dt760_078.StabOrgColumn.ColumnName)
			End Set
		End Property

		Public Property Sys_NumArc() As String
			Get
				Return GetFieldString(Me(dt760_078.Sys_NumArcColumn), dt760_078.Sys_NumArcColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me(dt760_078.Sys_NumArcColumn), Value, dt760_078.Sys_NumArcColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Auto-incremented by the table and part of the primary key, so assigning a value that
		''' another row already has with the same other four key values raises a
		''' ConstraintException.
		''' </summary>
		Public Property Sys_Identity() As Integer
			Get
				Return GetFieldInt(Me(dt760_078.Sys_IdentityColumn), dt760_078.Sys_IdentityColumn.ColumnName)
			End Get
			Set(ByVal Value As Integer)
				Me.SetField(Me(dt760_078.Sys_IdentityColumn), Value, dt760_078.Sys_IdentityColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Required by the column (AllowDBNull False): a new row must have this set before it is
		''' added to the table.
		''' </summary>
		Public Property Sys_NumDic() As Integer
			Get
				Return GetFieldInt(Me(dt760_078.Sys_NumDicColumn), dt760_078.Sys_NumDicColumn.ColumnName)
			End Get
			Set(ByVal Value As Integer)
				Me.SetField(Me(dt760_078.Sys_NumDicColumn), Value, dt760_078.Sys_NumDicColumn.ColumnName)
			End Set
		End Property

	End Class

End Class
