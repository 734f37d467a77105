' Defines a typed DataSet that holds one table, with its columns, types, lengths and five-column
' key all built in code, plus a typed row class that exposes each column as a property. A new set
' builds its table through InitClass. A deserialized set instead rebuilds the table from an XML
' schema carried in the serialization data, merges it, and then calls InitVars so the cached table
' and column fields point at the live objects. Rows are always produced by the table's
' NewRowFromBuilder; each row caches its owning table and reads and writes every field through
' helper methods of the base row class, passing the column name. Setters for the small-integer
' code columns accept only values from a fixed list; for any other value they show a message box
' and leave the field unchanged.
Option Strict Off
Option Explicit On
Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Serializable, together with the protected (info, context) constructor, lets the set round-trip
''' through binary serialization; DebuggerStepThrough makes the debugger step over this code.
''' </summary>
<Serializable(), _
 DebuggerStepThrough()> _
Public Class ds760_190
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the single table. InitClass sets it for new instances and InitVars sets
    ''' it after deserialization or cloning, so it stays Nothing only when the set has no table
    ''' named "760_190".
    ''' </summary>
    Private dt760_190 As _760_190DataTable

    Public Sub New()
        ' Builds the schema from scratch; no rows are loaded here.
        Call InitClass()
    End Sub

    ' Constructor needed for Binary Serialization
    Protected Sub New(info As SerializationInfo, context As StreamingContext)

        ' The schema arrives as a string under the "XmlSchema" key. When the key holds Nothing,
        ' the else branch builds the schema in code instead.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If (Not (strSchema Is Nothing)) Then
            ' A scratch DataSet parses the schema text so its table definition can be copied into
            ' typed form.
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(new System.IO.StringReader(strSchema)))

            ' The typed table is added before Merge, through the constructor that takes only the
            ' name and adds no columns. This puts the typed row factory in place, and Merge then
            ' supplies the columns.
            If (Not (ds.Tables("760_190") Is Nothing)) Then
                Me.Tables.Add(New _760_190DataTable(ds.Tables("760_190")))
            End If

            ' Name and constraint enforcement are copied from the parsed schema, so a deserialized
            ' set keeps the settings it was written with rather than the ones InitClass would set.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add copies the columns, constraints and any other
            ' tables from the parsed schema into this set. The scratch set has only a schema, so
            ' no rows are merged.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must run after Merge, because only then do the columns exist for InitVars to look up
            ' by name.
            Me.InitVars()
        Else
            Me.InitClass()
        End If

        ' Loads the serialized data into the schema built above, so it comes last in both
        ' branches.
        Me.GetSerializationData(info, context)

    End Sub

    ''' <summary>
    ''' Rebinds the cached table field to whatever table named "760_190" the set holds now. It is
    ''' called after deserialization and cloning, which both replace the table object; if no such
    ''' table exists, the field is Nothing and the table's own InitVars is skipped.
    ''' </summary>
    Friend Sub InitVars()
        dt760_190 = CType(Me.Tables("760_190"), _760_190DataTable)
        If Not (dt760_190 Is Nothing) Then
            dt760_190.InitVars()
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "ds760_190"
        ' With EnforceConstraints on, the unique key that the table's InitClass adds is checked on
        ' every add and on every change to a key column.
        Me.EnforceConstraints = True

        dt760_190 = New _760_190DataTable()
        Me.Tables.Add(dt760_190)
    
    End Sub

    ''' <summary>
    ''' Returning False tells the DataSet's serialization not to write the Tables collection as a
    ''' property; the constructors recreate the table instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same for Relations; this set defines none.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

	''' <summary>
	''' Returns the first table whose runtime type equals objtype exactly. A base or derived type
	''' does not match, and Nothing comes back when no table matches; for example,
	''' GetType(_760_190DataTable) returns the single table here.
	''' </summary>
	Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
		Dim dt As DataTable

		For Each dt In Tables
			If Object.Equals(dt.GetType(), objtype) Then
				' The CType throws if the matched table does not derive from DataTableBase; the
				' typed table here does.
				Return CType(dt, DataTableBase)
			End If
		Next

		Return Nothing
	End Function

	Public ReadOnly Property _760_190() As _760_190DataTable
		Get
			' Returns the cached field, which is Nothing until InitClass or InitVars has run.
			Return dt760_190
		End Get
	End Property

    Public Overrides Function Clone() As DataSet
        ' MyBase.Clone produces a new ds760_190 with the schema and no rows; the cast holds
        ' because the clone has the runtime type of this set.
        Dim cln As ds760_190 = CType(MyBase.Clone, ds760_190)
        ' Without this call the clone's _760_190 property could return a table other than the one
        ' in the clone's own Tables collection.
        cln.InitVars()
        Return cln
    End Function

	'*** DataTable Definition: _760_190 ***
	<DebuggerStepThrough()> _
	Public Class _760_190DataTable
		Inherits DataTableBase
		Implements System.Collections.IEnumerable

		''' <summary>
		''' Cached column references, filled by InitClass when the table builds its own schema, or
		''' by InitVars when the columns came from a merge or a clone. Typed rows reach them through
		''' the public ...Column properties.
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
		Private dcDetrazione_Sisma As DataColumn
		Private dcTotaleSpesa_Sism As DataColumn
		Private dcSpesa_Sism As DataColumn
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
		''' Used for new sets: builds all columns and the key first, then sets the inherited
		''' properties for database name, year, schema, update order and program namespace.
		''' </summary>
		Friend Sub New()
			MyBase.New("760_190")
            InitClass()
			' The database name and year are fixed strings and match the deserialization
			' constructor below; a change in one must be made in the other.
			NomeDatabase = "TELROTRO-2023"
			YearForDbUnico = "2023"
			Schema = ""
			OrdineAggiornamento = 0
			ProgramNs = "lannodor"
		End Sub

		''' <summary>
		''' Used only during deserialization. It takes only the name from the given table and adds
		''' no columns, leaving them to the later Merge and InitVars; the other settings match the
		''' parameterless constructor.
		''' </summary>
		Friend Sub New(ByVal table As DataTable)
			MyBase.New(table.TableName)
			NomeDatabase = "TELROTRO-2023"
			YearForDbUnico = "2023"
			Schema = ""
			OrdineAggiornamento = 0
			ProgramNs = "lannodor"
		End Sub

		''' <summary>
		''' Looks each column up by name. A name missing from the table leaves its field Nothing,
		''' and the matching row property then fails when it indexes the row with it.
		''' </summary>
		Friend Sub InitVars()
			dcFLAG = MyBase.Columns("FLAG")
			dcDatVar = MyBase.Columns("DatVar")
			dcOraVar = MyBase.Columns("OraVar")
			dcFlagEdit = MyBase.Columns("FlagEdit")
			dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
			dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
			dcChiaveCustom = MyBase.Columns("ChiaveCustom")
			dcCalcolo = MyBase.Columns("Calcolo")
			dcTipologia = MyBase.Columns("Tipologia")
			dcAnno = MyBase.Columns("Anno")
			dcTipo = MyBase.Columns("Tipo")
			dcTotaleSpesa = MyBase.Columns("TotaleSpesa")
			dcSpesa = MyBase.Columns("Spesa")
			dcAnno_Sism = MyBase.Columns("Anno_Sism")
			dcDetrazione_Sisma = MyBase.Columns("Detrazione_Sisma")
			dcTotaleSpesa_Sism = MyBase.Columns("TotaleSpesa_Sism")
			dcSpesa_Sism = MyBase.Columns("Spesa_Sism")
			dcAnno_VeicEle = MyBase.Columns("Anno_VeicEle")
			dcAliquota_VeicEle = MyBase.Columns("Aliquota_VeicEle")
			dcCodFis_VeicEle = MyBase.Columns("CodFis_VeicEle")
			dcSpesa_VeicEle = MyBase.Columns("Spesa_VeicEle")
			dcTipo_VeicEle = MyBase.Columns("Tipo_VeicEle")
			dcAnno_ElimBarr = MyBase.Columns("Anno_ElimBarr")
			dcTipo_ElimBarr = MyBase.Columns("Tipo_ElimBarr")
			dcSpesaTot_ElimBarr = MyBase.Columns("SpesaTot_ElimBarr")
			dcSpesa_ElimBarr = MyBase.Columns("Spesa_ElimBarr")
			dcSys_NumArc = MyBase.Columns("Sys_NumArc")
			dcSys_Identity = MyBase.Columns("Sys_Identity")
			dcSys_NumDic = MyBase.Columns("Sys_NumDic")
		End Sub

		Private Sub InitClass()
			' Columns are built in a fixed order. String columns get a MaxLength, so assigning a
			' longer value throws ArgumentException; for example, "AB" cannot go into FLAG, whose
			' limit is 1.
			dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
				dcFLAG.MaxLength = 1
			MyBase.Columns.Add(dcFLAG)

			dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
				dcDatVar.MaxLength = 6
			MyBase.Columns.Add(dcDatVar)

			dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
				dcOraVar.MaxLength = 4
			MyBase.Columns.Add(dcOraVar)

			dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
				dcFlagEdit.MaxLength = 1
			MyBase.Columns.Add(dcFlagEdit)

			dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
				dcChiavePadreDic.MaxLength = 4
				' The "PK" extended property marks the column as part of the key for code that
				' reads column metadata; by itself it constrains nothing.
				dcChiavePadreDic.ExtendedProperties.Add("PK", True)
			MyBase.Columns.Add(dcChiavePadreDic)

			dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
				dcChiavePadreCustom.MaxLength = 3
				dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
			MyBase.Columns.Add(dcChiavePadreCustom)

			dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
				dcChiaveCustom.MaxLength = 3
				dcChiaveCustom.ExtendedProperties.Add("PK", True)
			MyBase.Columns.Add(dcChiaveCustom)

			' Int16 code columns like this one have no list check at the column level; their
			' allowed values are enforced only by the typed row setters.
			dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcCalcolo)

			dcTipologia = New DataColumn("Tipologia", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcTipologia)

			dcAnno = New DataColumn("Anno", GetType(System.String), Nothing, System.Data.MappingType.Element)
				dcAnno.MaxLength = 4
			MyBase.Columns.Add(dcAnno)

			dcTipo = New DataColumn("Tipo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcTipo)

			' Amount columns are Int64, read back through GetFieldlong, which also has an overload
			' taking a bolNegative flag.
			dcTotaleSpesa = New DataColumn("TotaleSpesa", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcTotaleSpesa)

			dcSpesa = New DataColumn("Spesa", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcSpesa)

			dcAnno_Sism = New DataColumn("Anno_Sism", GetType(System.String), Nothing, System.Data.MappingType.Element)
				dcAnno_Sism.MaxLength = 4
			MyBase.Columns.Add(dcAnno_Sism)

			dcDetrazione_Sisma = New DataColumn("Detrazione_Sisma", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcDetrazione_Sisma)

			dcTotaleSpesa_Sism = New DataColumn("TotaleSpesa_Sism", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcTotaleSpesa_Sism)

			dcSpesa_Sism = New DataColumn("Spesa_Sism", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcSpesa_Sism)

			dcAnno_VeicEle = New DataColumn("Anno_VeicEle", GetType(System.String), Nothing, System.Data.MappingType.Element)
				dcAnno_VeicEle.MaxLength = 4
			MyBase.Columns.Add(dcAnno_VeicEle)

			dcAliquota_VeicEle = New DataColumn("Aliquota_VeicEle", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcAliquota_VeicEle)

			dcCodFis_VeicEle = New DataColumn("CodFis_VeicEle", GetType(System.String), Nothing, System.Data.MappingType.Element)
				dcCodFis_VeicEle.MaxLength = 11
			MyBase.Columns.Add(dcCodFis_VeicEle)

			dcSpesa_VeicEle = New DataColumn("Spesa_VeicEle", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcSpesa_VeicEle)

			dcTipo_VeicEle = New DataColumn("Tipo_VeicEle", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcTipo_VeicEle)

			dcAnno_ElimBarr = New DataColumn("Anno_ElimBarr", GetType(System.String), Nothing, System.Data.MappingType.Element)
				dcAnno_ElimBarr.MaxLength = 4
			MyBase.Columns.Add(dcAnno_ElimBarr)

			dcTipo_ElimBarr = New DataColumn("Tipo_ElimBarr", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcTipo_ElimBarr)

			dcSpesaTot_ElimBarr = New DataColumn("SpesaTot_ElimBarr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcSpesaTot_ElimBarr)

			dcSpesa_ElimBarr = New DataColumn("Spesa_ElimBarr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcSpesa_ElimBarr)

			dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
				dcSys_NumArc.MaxLength = 3
			MyBase.Columns.Add(dcSys_NumArc)

			' Sys_Identity numbers rows within this table instance: the first new row gets 1, the
			' next 2, and so on. It cannot be null.
			dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
				dcSys_Identity.AllowDBNull = False
				dcSys_Identity.AutoIncrement = True
				dcSys_Identity.AutoIncrementSeed = 1
				dcSys_Identity.AutoIncrementStep = 1
			MyBase.Columns.Add(dcSys_Identity)

			dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
				' Sys_NumDic has no default and does not allow null, so a row must be given a
				' value before Add_760_190Row, or the add throws NoNullAllowedException.
				dcSys_NumDic.AllowDBNull = False
			MyBase.Columns.Add(dcSys_NumDic)
			' A unique constraint over these five columns, with isPrimaryKey True, becomes the
			' table's primary key, and FindByKey depends on it. A second row with the same five
			' values throws ConstraintException; because Sys_Identity auto-increments, two new
			' rows differ in it unless it is set by hand.
			Me.Constraints.Add(New UniqueConstraint("Uqc760_190", New DataColumn(4) {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
		End Sub

		''' <summary>
		''' Column accessors used by the typed row. They return the cached fields, so after
		''' deserialization or cloning they are valid only once InitVars has run.
		''' </summary>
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

		Public ReadOnly Property Detrazione_SismaColumn() As DataColumn
			Get
				Return dcDetrazione_Sisma
			End Get
		End Property

		Public ReadOnly Property TotaleSpesa_SismColumn() As DataColumn
			Get
				Return dcTotaleSpesa_Sism
			End Get
		End Property

		Public ReadOnly Property Spesa_SismColumn() As DataColumn
			Get
				Return dcSpesa_Sism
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

		Public ReadOnly Property Count() As Integer
			Get
				' Same as Rows.Count, so it also counts rows marked deleted but not yet accepted.
				Return Me.Rows.Count
			End Get
		End Property

		Public Default ReadOnly Property Item(ByVal index As Integer) As _760_190Row
			Get
				' Indexes Rows by position, so an out-of-range index throws. The cast succeeds
				' because NewRowFromBuilder makes every row in this table typed.
				Return CType(Me.Rows(index), _760_190Row)
			End Get
		End Property

        Public Overrides Function Clone() As DataTable
            ' The clone has bridator own column objects. InitVars points the fields at them; otherwise
            ' accessors on the clone's rows would index the source table's columns.
            Dim cln As _760_190DataTable = CType(MyBase.Clone, _760_190DataTable)
            cln.InitVars()
            Return cln
        End Function

		Public Function New_760_190Row() As _760_190Row
			' NewRow goes through NewRowFromBuilder, which makes the cast valid. The row stays
			' detached until it is passed to Add_760_190Row.
			Return CType(Me.NewRow, _760_190Row)
		End Function

		Public Sub Remove_760_190Row(ByVal row As _760_190Row)
			' Rows.Remove drops the row outright rather than marking it deleted, so the table
			' keeps no deleted row to report as a change.
			Me.Rows.Remove(row)
		End Sub

		Public Sub Add_760_190Row(ByVal row As _760_190Row)
			' The add checks the five-column key and the non-null columns, throwing if either rule
			' is broken.
			Me.Rows.Add(row)
		End Sub

		Public Function GetEnumerator() As Collections.IEnumerator Implements Collections.IEnumerable.GetEnumerator
			' Enumerates Rows, so For Each can run directly on the table; every item is a
			' _760_190Row typed as Object.
			Return Me.Rows.GetEnumerator
		End Function

		Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
			' DataTable calls this whenever it creates a row. This is why every row here is a
			' _760_190Row, and why the row constructor can cast Me.Table.
			Return New _760_190Row(builder)
		End Function

		Protected Overrides Function GetRowType() As System.Type
			' Reports the typed row class to DataTable, which uses it for the row arrays it
			' builds.
			Return GetType(_760_190Row)
		End Function

		Public Function FindByKey(ByVal ChiavePadreDic As System.String, ByVal ChiavePadreCustom As System.String, ByVal ChiaveCustom As System.String, ByVal Sys_NumArc As System.String, ByVal Sys_Identity As System.Int32) As _760_190Row
            ' The values must follow the column order of the key constraint. Returns Nothing when
            ' no row matches; for example, passing the four key strings of a stored row plus
            ' Sys_Identity 1 returns that row only if its identity is 1.
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_190Row)
		End Function

	End Class

	<DebuggerStepThrough()> _
	Public Class _760_190Row
		Inherits DataRowBase

		''' <summary>
		''' The typed owning table, cached by the constructor; every property takes its DataColumn
		''' from it.
		''' </summary>
		Private dt760_190 As _760_190DataTable

		''' <summary>
		''' The owning table is cached once when the row is built. Every property reads bridator column
		''' from that table, so a row must not be moved to another table instance.
		''' </summary>
		Friend Sub New(ByVal rb As DataRowBuilder)
			MyBase.New(rb)
			dt760_190 = CType(Me.Table, _760_190DataTable)
		End Sub

		Public Property FLAG() As System.String
			Get
                ' Pattern shared by the properties below: the getter passes the current value and
                ' the column name to a typed GetField helper, and the setter passes the new value
                ' and name to SetField. Conversion and null handling happen in those DataRowBase
                ' helpers.
                Return Me.GetFieldString(Me.Item(dt760_190.FLAGColumn), dt760_190.FLAGColumn.ColumnName)
			End Get
			Set(ByVal Value As System.String)
                Me.SetField(Me.Item(dt760_190.FLAGColumn), Value, dt760_190.FLAGColumn.ColumnName)
			End Set
		End Property

		Public Property DatVar() As System.String
			Get
                Return Me.GetFieldString(Me.Item(dt760_190.DatVarColumn), dt760_190.DatVarColumn.ColumnName)
			End Get
			Set(ByVal Value As System.String)
                Me.SetField(Me.Item(dt760_190.DatVarColumn), Value, dt760_190.DatVarColumn.ColumnName)
			End Set
		End Property

		Public Property OraVar() As System.String
			Get
                Return Me.GetFieldString(Me.Item(dt760_190.OraVarColumn), dt760_190.OraVarColumn.ColumnName)
			End Get
			Set(ByVal Value As System.String)
                Me.SetField(Me.Item(dt760_190.OraVarColumn), Value, dt760_190.OraVarColumn.ColumnName)
			End Set
		End Property

		Public Property FlagEdit() As System.String
			Get
                Return Me.GetFieldString(Me.Item(dt760_190.FlagEditColumn), dt760_190.FlagEditColumn.ColumnName)
			End Get
			Set(ByVal Value As System.String)
                Me.SetField(Me.Item(dt760_190.FlagEditColumn), Value, dt760_190.FlagEditColumn.ColumnName)
			End Set
		End Property

		Public Property ChiavePadreDic() As System.String
			Get
                Return Me.GetFieldString(Me.Item(dt760_190.ChiavePadreDicColumn), dt760_190.ChiavePadreDicColumn.ColumnName)
			End Get
			Set(ByVal Value As System.String)
                Me.SetField(Me.Item(dt760_190.ChiavePadreDicColumn), Value, dt760_190.ChiavePadreDicColumn.ColumnName)
			End Set
		End Property

		Public Property ChiavePadreCustom() As System.String
			Get
                Return Me.GetFieldString(Me.Item(dt760_190.ChiavePadreCustomColumn), dt760_190.ChiavePadreCustomColumn.ColumnName)
			End Get
			Set(ByVal Value As System.String)
                Me.SetField(Me.Item(dt760_190.ChiavePadreCustomColumn), Value, dt760_190.ChiavePadreCustomColumn.ColumnName)
			End Set
		End Property

		Public Property ChiaveCustom() As System.String
			Get
                Return Me.GetFieldString(Me.Item(dt760_190.ChiaveCustomColumn), dt760_190.ChiaveCustomColumn.ColumnName)
			End Get
			Set(ByVal Value As System.String)
                Me.SetField(Me.Item(dt760_190.ChiaveCustomColumn), Value, dt760_190.ChiaveCustomColumn.ColumnName)
			End Set
		End Property

		Public Property Calcolo() As System.Int16
			Get
                Return Me.GetFieldShort(Me.Item(dt760_190.CalcoloColumn), dt760_190.CalcoloColumn.ColumnName)
			End Get
			Set(ByVal Value As System.Int16)
				' The check is a substring test on the decimal text of Value against the
				' pipe-separated list. 0 and 1 pass; 2 is not found, so a message box appears, the
				' field keeps its old value, and the caller gets no exception.
				If "0|1".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 760_190", Value.ToString))
                Else
                    Me.SetField(Me.Item(dt760_190.CalcoloColumn), Value, dt760_190.CalcoloColumn.ColumnName)
                End If
			End Set
		End Property

		Public Property Tipologia() As System.Int16
			Get
                Return Me.GetFieldShort(Me.Item(dt760_190.TipologiaColumn), dt760_190.TipologiaColumn.ColumnName)
			End Get
			Set(ByVal Value As System.Int16)
				' Same substring test with the list 0 to 17. Two-digit values pass only when they
				' appear whole in the list: 12 passes and 18 is rejected.
				If "0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15|16|17".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Tipologia della tabella 760_190", Value.ToString))
                Else
                    Me.SetField(Me.Item(dt760_190.TipologiaColumn), Value, dt760_190.TipologiaColumn.ColumnName)
                End If
			End Set
		End Property

		Public Property Anno() As System.String
			Get
                Return Me.GetFieldString(Me.Item(dt760_190.AnnoColumn), dt760_190.AnnoColumn.ColumnName)
			End Get
			Set(ByVal Value As System.String)
                Me.SetField(Me.Item(dt760_190.AnnoColumn), Value, dt760_190.AnnoColumn.ColumnName)
			End Set
		End Property

		Public Property Tipo() As System.Int16
			Get
                Return Me.GetFieldShort(Me.Item(dt760_190.TipoColumn), dt760_190.TipoColumn.ColumnName)
			End Get
			Set(ByVal Value As System.Int16)
				' Allowed values are 0 to 7; for example, 8 shows the message and the stored Tipo
				' stays as it was.
				If "0|1|2|3|4|5|6|7".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Tipo della tabella 760_190", Value.ToString))
                Else
                    Me.SetField(Me.Item(dt760_190.TipoColumn), Value, dt760_190.TipoColumn.ColumnName)
                End If
			End Set
		End Property

		Public Property TotaleSpesa() As System.Int64
			Get
                Return Me.GetFieldlong(Me.Item(dt760_190.TotaleSpesaColumn), dt760_190.TotaleSpesaColumn.ColumnName)
			End Get
			Set(ByVal Value As System.Int64)
                Me.SetField(Me.Item(dt760_190.TotaleSpesaColumn), Value, dt760_190.TotaleSpesaColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' A read-only overload that passes bolNegative as an extra argument to GetFieldlong. It
		''' has no setter, so writes go through the parameterless property.
		''' </summary>
		Public ReadOnly Property TotaleSpesa(ByVal bolNegative As Boolean) As System.Int64
			Get
                Return Me.GetFieldlong(Me.Item(dt760_190.TotaleSpesaColumn), dt760_190.TotaleSpesaColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property Spesa() As System.Int64
			Get
                Return Me.GetFieldlong(Me.Item(dt760_190.SpesaColumn), dt760_190.SpesaColumn.ColumnName)
			End Get
			Set(ByVal Value As System.Int64)
                Me.SetField(Me.Item(dt760_190.SpesaColumn), Value, dt760_190.SpesaColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Same bolNegative pattern as TotaleSpesa; the other Int64 amount columns below follow it
		''' too.
		''' </summary>
		Public ReadOnly Property Spesa(ByVal bolNegative As Boolean) As System.Int64
			Get
                Return Me.GetFieldlong(Me.Item(dt760_190.SpesaColumn), dt760_190.SpesaColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property Anno_Sism() As System.String
			Get
                Return Me.GetFieldString(Me.Item(dt760_190.Anno_SismColumn), dt760_190.Anno_SismColumn.ColumnName)
			End Get
			Set(ByVal Value As System.String)
                Me.SetField(Me.Item(dt760_190.Anno_SismColumn), Value, dt760_190.Anno_SismColumn.ColumnName)
			End Set
		End Property

		Public Property Detrazione_Sisma() As System.Int16
			Get
                Return Me.GetFieldShort(Me.Item(dt760_190.Detrazione_SismaColumn), dt760_190.Detrazione_SismaColumn.ColumnName)
			End Get
			Set(ByVal Value As System.Int16)
				' Allowed values are 0 to 13; 14 and above, or any negative value, show the
				' message and write nothing.
				If "0|1|2|3|4|5|6|7|8|9|10|11|12|13".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Detrazione_Sisma della tabella 760_190", Value.ToString))
                Else
                    Me.SetField(Me.Item(dt760_190.Detrazione_SismaColumn), Value, dt760_190.Detrazione_SismaColumn.ColumnName)
                End If
			End Set
		End Property

		Public Property TotaleSpesa_Sism() As System.Int64
			Get
                Return Me.GetFieldlong(Me.Item(dt760_190.TotaleSpesa_SismColumn), dt760_190.TotaleSpesa_SismColumn.ColumnName)
			End Get
			Set(ByVal Value As System.Int64)
                Me.SetField(Me.Item(dt760_190.TotaleSpesa_SismColumn), Value, dt760_190.TotaleSpesa_SismColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property TotaleSpesa_Sism(ByVal bolNegative As Boolean) As System.Int64
			Get
                Return Me.GetFieldlong(Me.Item(dt760_190.TotaleSpesa_SismColumn), dt760_190.TotaleSpesa_SismColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property Spesa_Sism() As System.Int64
			Get
                Return Me.GetFieldlong(Me.Item(dt760_190.Spesa_SismColumn), dt760_190.Spesa_SismColumn.ColumnName)
			End Get
			Set(ByVal Value As System.Int64)
                Me.SetField(Me.Item(dt760_190.Spesa_SismColumn), Value, dt760_190.Spesa_SismColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property Spesa_Sism(ByVal bolNegative As Boolean) As System.Int64
			Get
                Return Me.GetFieldlong(Me.Item(dt760_190.Spesa_SismColumn), dt760_190.Spesa_SismColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property Anno_VeicEle() As System.String
			Get
                Return Me.GetFieldString(Me.Item(dt760_190.Anno_VeicEleColumn), dt760_190.Anno_VeicEleColumn.ColumnName)
			End Get
			Set(ByVal Value As System.String)
                Me.SetField(Me.Item(dt760_190.Anno_VeicEleColumn), Value, dt760_190.Anno_VeicEleColumn.ColumnName)
			End Set
		End Property

		Public Property Aliquota_VeicEle() As System.Int16
			Get
                Return Me.GetFieldShort(Me.Item(dt760_190.Aliquota_VeicEleColumn), dt760_190.Aliquota_VeicEleColumn.ColumnName)
			End Get
			Set(ByVal Value As System.Int16)
				' Allowed values are 0 to 3; for example, 4 is rejected and the field keeps its
				' previous value.
				If "0|1|2|3".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Aliquota_VeicEle della tabella 760_190", Value.ToString))
                Else
                    Me.SetField(Me.Item(dt760_190.Aliquota_VeicEleColumn), Value, dt760_190.Aliquota_VeicEleColumn.ColumnName)
                End If
			End Set
		End Property

		Public Property CodFis_VeicEle() As System.String
			Get
                Return Me.GetFieldString(Me.Item(dt760_190.CodFis_VeicEleColumn), dt760_190.CodFis_VeicEleColumn.ColumnName)
			End Get
			Set(ByVal Value As System.String)
                Me.SetField(Me.Item(dt760_190.CodFis_VeicEleColumn), Value, dt760_190.CodFis_VeicEleColumn.ColumnName)
			End Set
		End Property

		Public Property Spesa_VeicEle() As System.Int64
			Get
                Return Me.GetFieldlong(Me.Item(dt760_190.Spesa_VeicEleColumn), dt760_190.Spesa_VeicEleColumn.ColumnName)
			End Get
			Set(ByVal Value As System.Int64)
                Me.SetField(Me.Item(dt760_190.Spesa_VeicEleColumn), Value, dt760_190.Spesa_VeicEleColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property Spesa_VeicEle(ByVal bolNegative As Boolean) As System.Int64
			Get
                Return Me.GetFieldlong(Me.Item(dt760_190.Spesa_VeicEleColumn), dt760_190.Spesa_VeicEleColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property Tipo_VeicEle() As System.Int16
			Get
                Return Me.GetFieldShort(Me.Item(dt760_190.Tipo_VeicEleColumn), dt760_190.Tipo_VeicEleColumn.ColumnName)
			End Get
			Set(ByVal Value As System.Int16)
				' Allowed values are 0 to 8; 9 is rejected with the message box.
				If "0|1|2|3|4|5|6|7|8".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Tipo_VeicEle della tabella 760_190", Value.ToString))
                Else
                    Me.SetField(Me.Item(dt760_190.Tipo_VeicEleColumn), Value, dt760_190.Tipo_VeicEleColumn.ColumnName)
                End If
			End Set
		End Property

		Public Property Anno_ElimBarr() As System.String
			Get
                Return Me.GetFieldString(Me.Item(dt760_190.Anno_ElimBarrColumn), dt760_190.Anno_ElimBarrColumn.ColumnName)
			End Get
			Set(ByVal Value As System.String)
                Me.SetField(Me.Item(dt760_190.Anno_ElimBarrColumn), Value, dt760_190.Anno_ElimBarrColumn.ColumnName)
			End Set
		End Property

		Public Property Tipo_ElimBarr() As System.Int16
			Get
                Return Me.GetFieldShort(Me.Item(dt760_190.Tipo_ElimBarrColumn), dt760_190.Tipo_ElimBarrColumn.ColumnName)
			End Get
			Set(ByVal Value As System.Int16)
				' Allowed values are 0 to 3, the same list as Aliquota_VeicEle.
				If "0|1|2|3".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Tipo_ElimBarr della tabella 760_190", Value.ToString))
                Else
                    Me.SetField(Me.Item(dt760_190.Tipo_ElimBarrColumn), Value, dt760_190.Tipo_ElimBarrColumn.ColumnName)
                End If
			End Set
		End Property

		Public Property SpesaTot_ElimBarr() As System.Int64
			Get
                Return Me.GetFieldlong(Me.Item(dt760_190.SpesaTot_ElimBarrColumn), dt760_190.SpesaTot_ElimBarrColumn.ColumnName)
			End Get
			Set(ByVal Value As System.Int64)
                Me.SetField(Me.Item(dt760_190.SpesaTot_ElimBarrColumn), Value, dt760_190.SpesaTot_ElimBarrColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property SpesaTot_ElimBarr(ByVal bolNegative As Boolean) As System.Int64
			Get
                Return Me.GetFieldlong(Me.Item(dt760_190.SpesaTot_ElimBarrColumn), dt760_190.SpesaTot_ElimBarrColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property Spesa_ElimBarr() As System.Int64
			Get
                Return Me.GetFieldlong(Me.Item(dt760_190.Spesa_ElimBarrColumn), dt760_190.Spesa_ElimBarrColumn.ColumnName)
			End Get
			Set(ByVal Value As System.Int64)
                Me.SetField(Me.Item(dt760_190.Spesa_ElimBarrColumn), Value, dt760_190.Spesa_ElimBarrColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property Spesa_ElimBarr(ByVal bolNegative As Boolean) As System.Int64
			Get
                Return Me.GetFieldlong(Me.Item(dt760_190.Spesa_ElimBarrColumn), dt760_190.Spesa_ElimBarrColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property Sys_NumArc() As System.String
			Get
                Return Me.GetFieldString(Me.Item(dt760_190.Sys_NumArcColumn), dt760_190.Sys_NumArcColumn.ColumnName)
			End Get
			Set(ByVal Value As System.String)
                Me.SetField(Me.Item(dt760_190.Sys_NumArcColumn), Value, dt760_190.Sys_NumArcColumn.ColumnName)
			End Set
		End Property

		Public Property Sys_Identity() As System.Int32
			Get
                Return Me.GetFieldInt(Me.Item(dt760_190.Sys_IdentityColumn), dt760_190.Sys_IdentityColumn.ColumnName)
			End Get
			Set(ByVal Value As System.Int32)
                ' Writing Sys_Identity replaces the auto-incremented value. On a row already in
                ' the table, the five-column unique key is checked again, so a duplicate key
                ' throws here.
                Me.SetField(Me.Item(dt760_190.Sys_IdentityColumn), Value, dt760_190.Sys_IdentityColumn.ColumnName)
			End Set
		End Property

		Public Property Sys_NumDic() As System.Int32
			Get
                Return Me.GetFieldInt(Me.Item(dt760_190.Sys_NumDicColumn), dt760_190.Sys_NumDicColumn.ColumnName)
			End Get
			Set(ByVal Value As System.Int32)
                ' Sys_NumDic cannot be null, so this setter must run on a new row before the row
                ' is added to the table.
                Me.SetField(Me.Item(dt760_190.Sys_NumDicColumn), Value, dt760_190.Sys_NumDicColumn.ColumnName)
			End Set
		End Property

	End Class

End Class
