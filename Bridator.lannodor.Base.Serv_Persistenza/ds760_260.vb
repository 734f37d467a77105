' A typed ADO.NET DataSet for the single table "760_260", with typed column accessors, typed rows
' and lookup by a five-column key. A new instance builds its columns and constraint in code. A
' deserialized one instead rebuilds the table from the "XmlSchema" string, merges that schema,
' rebinds the cached column fields by name and only then loads the row data. Rows read and write
' each value through helpers inherited from DataRowBase, passing the column's current value and
' its name. Both Clone overrides call InitVars afterwards, so that the cached table and column
' fields point at the clone's own objects.
Option Strict Off
Option Explicit On


Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.IO
Imports System.Xml


Imports Bridator.Framework.Base.Serv_DefBase



<Serializable(), DebuggerStepThrough()> Public Class ds760_260
	Inherits DataSetBase
#Region "Members"
	''' <summary>
	''' Holds the typed table, set by InitClass or InitVars. It stays Nothing when a deserialized
	''' schema has no table named "760_260", and then the _760_260 property also returns Nothing.
	''' </summary>
	Private dt760_260 As _760_260DataTable
#End Region
#Region "Constructors"
	Sub New()
		MyBase.New()
		InitClass()
	End Sub
	''' <summary>
	''' Deserialization path. The order is schema first, then column binding, then data, because
	''' GetSerializationData at the end fills rows into the columns created here.
	''' </summary>
	Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
		' SerializationInfo.GetValue throws if no "XmlSchema" entry was stored; a stored Nothing
		' takes the Else branch and falls back to the schema built in code.
		Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(String)))
		If Not strSchema Is Nothing Then
			'read the schema into an empty dataset so we can apply the schema
			Dim ds As New DataSet()
			ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))
			If Not ds.Tables("760_260") Is Nothing Then
				' The table-wrapping constructor copies only the name, so at this point the typed
				' table has no columns; they arrive with the Merge below.
				Tables.Add(New _760_260DataTable(ds.Tables("760_260")))
			End If
			DataSetName = ds.DataSetName
			EnforceConstraints = ds.EnforceConstraints
			' Merge matches the typed table by its name "760_260" and, with
			' MissingSchemaAction.Add, adds the schema's columns and constraints to it;
			' preserveChanges False makes the incoming schema win. InitVars must come after this,
			' or every Columns(name) lookup would return Nothing.
			Merge(ds, False, System.Data.MissingSchemaAction.Add)
			InitVars()
		Else
			InitClass()
		End If
		GetSerializationData(info, context)
	End Sub
	''' <summary>
	''' Rebinds fields by name after the schema has been merged or cloned. When the table is absent,
	''' the field becomes Nothing and the table-level InitVars is skipped.
	''' </summary>
	Friend Sub InitVars()
		dt760_260 = CType(Tables("760_260"), _760_260DataTable)
		If Not dt760_260 Is Nothing Then dt760_260.InitVars()
	End Sub
	Private Sub InitClass()
		DataSetName = "ds760_260"
		' With EnforceConstraints True, the unique key and non-null columns defined in the table's
		' InitClass are checked on each Rows.Add.
		EnforceConstraints = True
		dt760_260 = New _760_260DataTable()
		Tables.Add(dt760_260)
	End Sub
	''' <summary>
	''' Both overrides report the Tables and Relations collections as not needing serialization; the
	''' deserialization constructor rebuilds them from the XmlSchema value instead.
	''' </summary>
	Protected Overrides Function ShouldSerializeTables() As Boolean
		Return False
	End Function
	Protected Overrides Function ShouldSerializeRelations() As Boolean
		Return False
	End Function
	''' <summary>
	''' Compares the exact runtime type with Is, so a subclass of objtype does not match. Returns
	''' the first match, or Nothing if there is none. For example, passing
	''' GetType(_760_260DataTable) returns the single table, and the CType would throw only if
	''' objtype were not derived from DataTableBase.
	''' </summary>
	Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
		Dim table As DataTable
		For Each table In tables
			If table.GetType Is objtype Then
				Return CType(table, DataTableBase)
			End If
		Next
		return Nothing
	End Function
#End Region
#Region "Properties"
	Public ReadOnly Property _760_260() As _760_260DataTable
		Get
			Return dt760_260
		End Get
	End Property
#End Region
#Region "Public methods"
	Public Overrides Function Clone() As DataSet
		' The base clone starts from a fresh instance, so the field set by bridator constructor may
		' point at a table the clone no longer holds. InitVars rebinds it by name.
		Dim cln As ds760_260 = CType(MyBase.Clone, ds760_260)
		cln.InitVars()
		Return cln
	End Function
#End Region
    ''' <summary>
    ''' Typed table whose enumeration yields bridator rows in Rows order.
    ''' </summary>
    <DebuggerStepThrough()> Public Class _760_260DataTable
		Inherits DataTableBase
		Implements IEnumerable
#Region "Members"
		''' <summary>
		''' Cached columns, filled either by InitClass for a new table or by InitVars by name; typed
		''' row properties reach every value through these fields.
		''' </summary>
		Private dcFLAG As DataColumn
		Private dcDatVar As DataColumn
		Private dcOraVar As DataColumn
		Private dcFlagEdit As DataColumn
		Private dcChiavePadreDic As DataColumn
		Private dcChiavePadreCustom As DataColumn
		Private dcChiaveCustom As DataColumn
		Private dcCodFis As DataColumn
		Private dcCreAbruzzo As DataColumn
		Private dcImporto As DataColumn
		Private dcRiscAllSoc As DataColumn
		Private dcSys_NumArc As DataColumn
		Private dcSys_Identity As DataColumn
		Private dcSys_NumDic As DataColumn
#End Region
#Region "Constructors"
		''' <summary>
		''' Builds the columns first, then sets base-class properties to fixed values; the wrapping
		''' constructor below sets the same five values.
		''' </summary>
		Friend Sub New()
			MyBase.New("760_260")
			InitClass()
			NomeDatabase = "BNSTUDIO-2023"
			YearForDbUnico = "2023"
			Schema = ""
			OrdineAggiornamento = 0
			ProgramNs = "lannodor"
		End Sub
		''' <summary>
		''' Creates no columns or constraint. Its caller must merge a schema into the table and then
		''' call InitVars, as the dataset's deserialization constructor does.
		''' </summary>
		Friend Sub New(ByVal table As DataTable)
			MyBase.New(table.TableName)
	NomeDatabase = "BNSTUDIO-2023"
	YearForDbUnico = "2023"
	Schema =  ""
	OrdineAggiornamento = 0
	ProgramNs = "lannodor"

		End Sub
		''' <summary>
		''' Columns(name) yields Nothing for a missing column. That field then stays Nothing, and
		''' the matching row property fails when it reads .ColumnName.
		''' </summary>
		Friend Sub InitVars()
			dcFLAG = Columns("FLAG")
			dcDatVar = Columns("DatVar")
			dcOraVar = Columns("OraVar")
			dcFlagEdit = Columns("FlagEdit")
			dcChiavePadreDic = Columns("ChiavePadreDic")
			dcChiavePadreCustom = Columns("ChiavePadreCustom")
			dcChiaveCustom = Columns("ChiaveCustom")
			dcCodFis = Columns("CodFis")
			dcCreAbruzzo = Columns("CreAbruzzo")
			dcImporto = Columns("Importo")
			dcRiscAllSoc = Columns("RiscAllSoc")
			dcSys_NumArc = Columns("Sys_NumArc")
			dcSys_Identity = Columns("Sys_Identity")
			dcSys_NumDic = Columns("Sys_NumDic")
		End Sub
		Private Sub InitClass()
			' MaxLength on string columns is checked on assignment: a value longer than the limit,
			' such as a 2-character FLAG, raises an ArgumentException from the DataRow.
			dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
			dcFLAG.MaxLength = 1
			Columns.Add(dcFLAG)
			dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
			dcDatVar.MaxLength = 6
			Columns.Add(dcDatVar)
			dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
			dcOraVar.MaxLength = 4
			Columns.Add(dcOraVar)
			dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
			dcFlagEdit.MaxLength = 1
			Columns.Add(dcFlagEdit)
			dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(String), Nothing, System.Data.MappingType.Element)
			dcChiavePadreDic.MaxLength = 4
			' Tags three key columns with an extended property "PK"; nothing in this class reads
			' it, and Sys_NumArc and Sys_Identity, also in the key below, carry no such tag.
			dcChiavePadreDic.ExtendedProperties.Add("PK", True)
			Columns.Add(dcChiavePadreDic)
			dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(String), Nothing, System.Data.MappingType.Element)
			dcChiavePadreCustom.MaxLength = 3
			dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
			Columns.Add(dcChiavePadreCustom)
			dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
			dcChiaveCustom.MaxLength = 3
			dcChiaveCustom.ExtendedProperties.Add("PK", True)
			Columns.Add(dcChiaveCustom)
			dcCodFis = New DataColumn("CodFis", GetType(String), Nothing, System.Data.MappingType.Element)
			dcCodFis.MaxLength = 11
			Columns.Add(dcCodFis)
			' The Long columns keep the default AllowDBNull True and have no default value, so
			' unset amounts are stored as DBNull.
			dcCreAbruzzo = New DataColumn("CreAbruzzo", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcCreAbruzzo)
			dcImporto = New DataColumn("Importo", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcImporto)
			dcRiscAllSoc = New DataColumn("RiscAllSoc", GetType(Long), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcRiscAllSoc)
			dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
			dcSys_NumArc.MaxLength = 3
			Columns.Add(dcSys_NumArc)
			' Auto-increment with seed 1 and step 1 numbers rows 1, 2, 3… as NewRow creates them,
			' which keeps the compound key distinct even when the other four key parts repeat.
			dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
			dcSys_Identity.AllowDBNull = False
			dcSys_Identity.AutoIncrement = True
			dcSys_Identity.AutoIncrementSeed = 1
			dcSys_Identity.AutoIncrementStep = 1
			Columns.Add(dcSys_Identity)
			dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
			' No DefaultValue is set, so a row added without a Sys_NumDic value fails on Rows.Add
			' with a NoNullAllowedException.
			dcSys_NumDic.AllowDBNull = False
			Columns.Add(dcSys_NumDic)
			' isPrimaryKey True also makes these five columns the table's PrimaryKey, in this
			' order. Rows.Find in FindByKey relies on that and would throw
			' MissingPrimaryKeyException without it.
			Constraints.Add(New UniqueConstraint("Uqc760_260", New DataColumn(){dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
		End Sub
#End Region
#Region "Properties"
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
		Public ReadOnly Property CodFisColumn() As DataColumn
			Get
				Return dcCodFis
			End Get
		End Property
		Public ReadOnly Property CreAbruzzoColumn() As DataColumn
			Get
				Return dcCreAbruzzo
			End Get
		End Property
		Public ReadOnly Property ImportoColumn() As DataColumn
			Get
				Return dcImporto
			End Get
		End Property
		Public ReadOnly Property RiscAllSocColumn() As DataColumn
			Get
				Return dcRiscAllSoc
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
		''' Rows.Count, which still counts rows marked Deleted until AcceptChanges removes them.
		''' </summary>
		Public ReadOnly Property Count() As Integer
			Get
				Return Rows.Count
			End Get
		End Property
		''' <summary>
		''' Zero-based; an index at or beyond Count throws an IndexOutOfRangeException.
		''' </summary>
		Default Public ReadOnly Property Item(ByVal index As Integer) As _760_260Row
			Get
				Return CType(Rows(index), _760_260Row)
			End Get
		End Property
#End Region
#Region "Public methods"
		''' <summary>
		''' InitVars rebinds the cached column fields to the clone's own Columns by name, so typed
		''' accessors on clone rows read the clone's columns.
		''' </summary>
		Public Overrides Function Clone() As DataTable
			Dim cln As _760_260DataTable = CType(MyBase.Clone, _760_260DataTable)
			cln.InitVars()
			Return cln
		End Function
		''' <summary>
		''' The row is detached until passed to Add_760_260Row. Bridator Sys_Identity is already assigned
		''' at creation.
		''' </summary>
		Public Function New_760_260Row() As _760_260Row
			Return CType(NewRow, _760_260Row)
		End Function
		''' <summary>
		''' Rows.Remove drops the row outright rather than marking it Deleted, so no pending delete
		''' is left for a later update to see.
		''' </summary>
		Public Sub Remove_760_260Row(ByVal row As _760_260Row)
			Rows.Remove(row)
		End Sub
		''' <summary>
		''' The row must come from this table's New_760_260Row. Adding it checks MaxLength, the
		''' non-null Sys_NumDic and the five-column unique key, and throws on any violation.
		''' </summary>
		Public Sub Add_760_260Row(ByVal row As _760_260Row)
			Rows.Add(row)
		End Sub
		''' <summary>
		''' Enumerates Rows directly, so each item is a _760_260Row typed as Object, and rows still
		''' marked Deleted are included.
		''' </summary>
		Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
			Return Rows.GetEnumerator()
		End Function
#End Region
#Region "Protected methods"
		''' <summary>
		''' Makes NewRow build _760_260Row instances, which is why the CType casts in Item and
		''' New_760_260Row succeed.
		''' </summary>
		Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
			Return New _760_260Row(builder)
		End Function
		Protected Overrides Function GetRowType() As System.Type
			Return GetType(_760_260Row)
		End Function
#End Region
#Region "Find by Primary Key"
		''' <summary>
		''' Arguments must follow the constraint's column order. Returns Nothing when no row
		''' matches; for example, ("A001","B01","C01","001",1) finds only the row whose Sys_Identity
		''' is 1.
		''' </summary>
		Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_260Row
			Return CType(Rows.Find(New Object(4) { ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity }), _760_260Row)
		End Function
#End Region
	End Class
    <DebuggerStepThrough()> Public Class _760_260Row
		Inherits DataRowBase
#Region "Members"
		''' <summary>
		''' Set once at construction. Table is already assigned for a detached row created by
		''' NewRow, so properties work before Add_760_260Row.
		''' </summary>
		Private dt760_260 As _760_260DataTable
#End Region
#Region "Constructors"
		Friend Sub New(ByVal rb As DataRowBuilder)
			MyBase.New(rb)
			' Cached so each property resolves bridator column through the typed table.
			dt760_260 = CType(Table, _760_260DataTable)
		End Sub
#End Region
#Region "Properties"
		Public Property FLAG() As String
			Get
				' Every getter passes the current value plus the column name to a DataRowBase
				' helper, and every setter passes both to SetField; the pattern repeats for each
				' property below.
				Return GetFieldString(Me(dt760_260.FLAGColumn), dt760_260.FLAGColumn.ColumnName)
			End Get
			Set(Value As String)
				SetField(Me(dt760_260.FLAGColumn), Value, dt760_260.FLAGColumn.ColumnName)
			End Set
		End Property
		Public Property DatVar() As String
			Get
				Return GetFieldString(Me(dt760_260.DatVarColumn), dt760_260.DatVarColumn.ColumnName)
			End Get
			Set(Value As String)
				SetField(Me(dt760_260.DatVarColumn), Value, dt760_260.DatVarColumn.ColumnName)
			End Set
		End Property
		Public Property OraVar() As String
			Get
				Return GetFieldString(Me(dt760_260.OraVarColumn), dt760_260.OraVarColumn.ColumnName)
			End Get
			Set(Value As String)
				SetField(Me(dt760_260.OraVarColumn), Value, dt760_260.OraVarColumn.ColumnName)
			End Set
		End Property
		Public Property FlagEdit() As String
			Get
				Return GetFieldString(Me(dt760_260.FlagEditColumn), dt760_260.FlagEditColumn.ColumnName)
			End Get
			Set(Value As String)
				SetField(Me(dt760_260.FlagEditColumn), Value, dt760_260.FlagEditColumn.ColumnName)
			End Set
		End Property
		Public Property ChiavePadreDic() As String
			Get
				Return GetFieldString(Me(dt760_260.ChiavePadreDicColumn), dt760_260.ChiavePadreDicColumn.ColumnName)
			End Get
			Set(Value As String)
				SetField(Me(dt760_260.ChiavePadreDicColumn), Value, dt760_260.ChiavePadreDicColumn.ColumnName)
			End Set
		End Property
		Public Property ChiavePadreCustom() As String
			Get
				Return GetFieldString(Me(dt760_260.ChiavePadreCustomColumn), dt760_260.ChiavePadreCustomColumn.ColumnName)
			End Get
			Set(Value As String)
				SetField(Me(dt760_260.ChiavePadreCustomColumn), Value, dt760_260.ChiavePadreCustomColumn.ColumnName)
			End Set
		End Property
		Public Property ChiaveCustom() As String
			Get
				Return GetFieldString(Me(dt760_260.ChiaveCustomColumn), dt760_260.ChiaveCustomColumn.ColumnName)
			End Get
			Set(Value As String)
				SetField(Me(dt760_260.ChiaveCustomColumn), Value, dt760_260.ChiaveCustomColumn.ColumnName)
			End Set
		End Property
		Public Property CodFis() As String
			Get
				Return GetFieldString(Me(dt760_260.CodFisColumn), dt760_260.CodFisColumn.ColumnName)
			End Get
			Set(Value As String)
				SetField(Me(dt760_260.CodFisColumn), Value, dt760_260.CodFisColumn.ColumnName)
			End Set
		End Property
		Public Property CreAbruzzo() As Long
			Get
				' The parameterless overload always passes False for the last argument of
				' GetFieldlong; the overload below lets the caller choose it.
				Return GetFieldlong(Me(dt760_260.CreAbruzzoColumn), dt760_260.CreAbruzzoColumn.ColumnName, False)
			End Get
			Set(Value As Long)
				SetField(Me(dt760_260.CreAbruzzoColumn), Value, dt760_260.CreAbruzzoColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		''' Read-only by design of the indexed form: only the parameterless CreAbruzzo property has
		''' a setter.
		''' </summary>
		Public ReadOnly Property CreAbruzzo(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_260.CreAbruzzoColumn), dt760_260.CreAbruzzoColumn.ColumnName, bolNegative)
			End Get
		End Property
		Public Property Importo() As Long
			Get
				Return GetFieldlong(Me(dt760_260.ImportoColumn), dt760_260.ImportoColumn.ColumnName, False)
			End Get
			Set(Value As Long)
				SetField(Me(dt760_260.ImportoColumn), Value, dt760_260.ImportoColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		''' Same pattern as CreAbruzzo: the caller's bolNegative goes straight to GetFieldlong.
		''' </summary>
		Public ReadOnly Property Importo(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_260.ImportoColumn), dt760_260.ImportoColumn.ColumnName, bolNegative)
			End Get
		End Property
		Public Property RiscAllSoc() As Long
			Get
				Return GetFieldlong(Me(dt760_260.RiscAllSocColumn), dt760_260.RiscAllSocColumn.ColumnName, False)
			End Get
			Set(Value As Long)
				SetField(Me(dt760_260.RiscAllSocColumn), Value, dt760_260.RiscAllSocColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		''' Same pattern again for RiscAllSoc, with no setter on the flagged overload.
		''' </summary>
		Public ReadOnly Property RiscAllSoc(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_260.RiscAllSocColumn), dt760_260.RiscAllSocColumn.ColumnName, bolNegative)
			End Get
		End Property
		Public Property Sys_NumArc() As String
			Get
				Return GetFieldString(Me(dt760_260.Sys_NumArcColumn), dt760_260.Sys_NumArcColumn.ColumnName)
			End Get
			Set(Value As String)
				SetField(Me(dt760_260.Sys_NumArcColumn), Value, dt760_260.Sys_NumArcColumn.ColumnName)
			End Set
		End Property
		Public Property Sys_Identity() As Integer
			Get
				Return GetFieldInt(Me(dt760_260.Sys_IdentityColumn), dt760_260.Sys_IdentityColumn.ColumnName)
			End Get
			Set(Value As Integer)
				' Overwrites the auto-increment value. Because Sys_Identity is part of the unique
				' key, an attached row given a value another row already holds with the same other
				' four key parts raises a ConstraintException.
				SetField(Me(dt760_260.Sys_IdentityColumn), Value, dt760_260.Sys_IdentityColumn.ColumnName)
			End Set
		End Property
		Public Property Sys_NumDic() As Integer
			Get
				Return GetFieldInt(Me(dt760_260.Sys_NumDicColumn), dt760_260.Sys_NumDicColumn.ColumnName)
			End Get
			Set(Value As Integer)
				' Sys_NumDic disallows DBNull, so it must be assigned before the row is added.
				SetField(Me(dt760_260.Sys_NumDicColumn), Value, dt760_260.Sys_NumDicColumn.ColumnName)
			End Set
		End Property
#End Region
	End Class
End Class
