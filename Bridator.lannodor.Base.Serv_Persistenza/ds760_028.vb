' Defines a typed DataSet that holds a single table, "760_028", with 24 columns and a typed row
' class whose properties read and write those columns by name. The table is built in one of two
' ways: the parameterless constructors create every column in code, while the serialization
' constructor rebuilds the columns from an XML schema string. In both cases the cached table and
' column fields must be bound before any row property runs. InitClass binds them when building in
' code, and InitVars binds them by name lookup after deserialization or Clone. Six columns form a
' primary key, which FindByKey searches and Add_760_028Row enforces.
Option Strict Off
Option Explicit On

Imports System
Imports Bridator.Framework.Base
Imports Bridator.Framework.Base.Utils

''' <summary>
''' Typed DataSet with one typed table. dt760_028 caches that table so callers and the _760_028
''' property avoid a lookup by name.
''' </summary>
<Serializable(),
 System.Diagnostics.DebuggerStepThrough()>
Public Class ds760_028
	Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

	''' <summary>
	''' Set by InitClass or InitVars. It stays Nothing when the deserialized schema has no "760_028"
	''' table.
	''' </summary>
	Private dt760_028 As _760_028DataTable

	''' <summary>
	''' Builds the data set and bridator single table from scratch.
	''' </summary>
	Public Sub New()
		  MyBase.New()
		InitClass()
	End Sub

	''' <summary>
	''' Deserialization path. The "XmlSchema" entry decides whether the structure comes from the
	''' stored schema or from InitClass. With Option Strict Off, the Object returned by GetValue is
	''' converted to String implicitly.
	''' </summary>
	Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
		MyBase.new()
		Dim strSchema As String = info.GetValue("XmlSchema", GetType(System.String))
		If strSchema IsNot Nothing Then
			Dim ds As New Data.DataSet()
			ds.ReadXmlSchema(New Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
			' If the schema lacks this table, nothing typed is added and dt760_028 ends up Nothing
			' after InitVars.
			If ds.Tables("760_028") IsNot Nothing Then
				' The typed table made here has only the name and no columns. The Merge below
				' supplies the columns, so Merge has to run before InitVars or every column field
				' would be Nothing.
				Me.Tables.Add(New _760_028DataTable(ds.Tables("760_028")))
			End If
			Me.DataSetName = ds.DataSetName
			Me.EnforceConstraints = ds.EnforceConstraints
			' Merge matches tables by name, so MissingSchemaAction.Add fills the empty typed table
			' with the columns and constraints from the schema copy. The copy holds no rows, so
			' only structure arrives.
			Me.Merge(ds, False, Data.MissingSchemaAction.Add)
			InitVars()
		Else
			' No schema was stored, so the structure is built in code, exactly as the public
			' constructor does.
			InitClass()
		End If
		' Runs in both branches, after the table structure is in place.
		GetSerializationData(info, context)
	End Sub

	''' <summary>
	''' Rebinds the cached field to whatever table named "760_028" is now in Tables, then rebinds
	''' that table's column fields. A table by that name that is not a _760_028DataTable makes the
	''' CType fail.
	''' </summary>
	Friend Sub InitVars()
		dt760_028 = CType(MyBase.Tables("760_028"), _760_028DataTable)
		If dt760_028 IsNot Nothing Then
			dt760_028.InitVars()
		End If
	End Sub

	''' <summary>
	''' With EnforceConstraints True, the table's primary-key constraint is checked on every add and
	''' on every key change.
	''' </summary>
	Private Sub InitClass()
		DataSetName = "ds760_028"
		EnforceConstraints = True
			
		  dt760_028 = New _760_028DataTable()
		Me.Tables.Add(dt760_028)
	End Sub

	''' <summary>
	''' Returning False keeps the Tables collection out of design-time property serialization; the
	''' structure comes from InitClass or from the stored schema instead.
	''' </summary>
	Protected Overrides Function ShouldSerializeTables() As Boolean
		Return False
	End Function

	Protected Overrides Function ShouldSerializeRelations() As Boolean
		Return False
	End Function

	''' <summary>
	''' Linear scan comparing exact runtime types, so a table whose type derives from objtype does
	''' not match. It returns the first match, or Nothing if none matches. For example,
	''' GetType(_760_028DataTable) yields the single table here. Under Option Strict Off, the return
	''' is converted to DataTableBase implicitly.
	''' </summary>
	Public Function GetTabellaByType(ByVal objtype As System.Type) As Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
		Dim objTable As System.Data.DataTable
		For Each objTable In Me.Tables
			If (objTable.GetType() Is objtype) Then Return objTable
		Next
		Return Nothing
	End Function


#Region "_760_028DataTable"
	''' <summary>
	''' Returns the cached field, not a fresh lookup, so it reflects the last InitClass or InitVars.
	''' </summary>
	Public ReadOnly Property _760_028() As _760_028DataTable
		Get
			Return dt760_028
		End Get
	End Property
#End Region


	''' <summary>
	''' The base Clone copies structure but no rows. InitVars then makes the clone's field point at
	''' the table held in the clone's own Tables collection.
	''' </summary>
	Public Overrides Function Clone() As Global.System.Data.DataSet
		Dim cln As ds760_028 = CType(MyBase.Clone(), ds760_028)
		cln.InitVars()
		Return cln
	End Function

	''' <summary>
	''' Typed table. Enumerating it walks Rows, and each item is a _760_028Row because
	''' NewRowFromBuilder creates that type.
	''' </summary>
	<System.Diagnostics.DebuggerStepThrough()>
	Public Class _760_028DataTable
		Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
		Implements System.Collections.IEnumerable

		''' <summary>
		''' Column references that all row properties use. InitClass fills them when it creates the
		''' columns; InitVars fills them by name when the columns came from a schema or a clone.
		''' </summary>
		Private dcFLAG As DataColumn
		Private dcDatVar As DataColumn
		Private dcOraVar As DataColumn
		Private dcFlagEdit As DataColumn
		Private dcChiavePadreDic As DataColumn
		Private dcChiavePadreCustom As DataColumn
		Private dcChiavePadreMov As DataColumn
		Private dcChiaveCustom As DataColumn
		Private dcCalcolo As DataColumn
		Private dcMese As DataColumn
		Private dcAnno As DataColumn
		Private dcPlusval As DataColumn
		Private dcImpSost As DataColumn
		Private dcCreImp As DataColumn
		Private dcImpVers As DataColumn
		Private dcInteressi As DataColumn
		Private dcRavvedimento As DataColumn
		Private dcNote As DataColumn
		Private dcCodTrib As DataColumn
		Private dcDataVers As DataColumn
		Private dcArticolo As DataColumn
		Private dcSys_NumArc As DataColumn
		Private dcSys_Identity As DataColumn
		Private dcSys_NumDic As DataColumn

		''' <summary>
		''' Builds all columns first, then assigns five base-class property values that the
		''' table-copying constructor repeats, so the two stay in step.
		''' </summary>
		Friend Sub New
			MyBase.New("760_028")
			InitClass()
		  NomeDatabase="TELROTRO-2023"
		  YearForDbUnico="2023"
		  Schema=""
		  OrdineAggiornamento=0
		  ProgramNs="lannodor"
		End Sub

		''' <summary>
		''' Copies only the table name and creates no columns. A table made this way is usable only
		''' after columns are added (as the Merge in the DataSet constructor does) and InitVars has
		''' run.
		''' </summary>
		Friend Sub New(ByVal table As DataTable)
			MyBase.New(table.TableName)
		  NomeDatabase="TELROTRO-2023"
		  YearForDbUnico="2023"
		  Schema=""
		  OrdineAggiornamento=0
		  ProgramNs="lannodor"
		End Sub

		''' <summary>
		''' Looks the columns up by name. Any name missing from the table leaves bridator field Nothing,
		''' and the matching row property then fails.
		''' </summary>
		Friend Sub InitVars()
			dcFLAG = MyBase.Columns("FLAG")
			dcDatVar = MyBase.Columns("DatVar")
			dcOraVar = MyBase.Columns("OraVar")
			dcFlagEdit = MyBase.Columns("FlagEdit")
			dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
			dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
			dcChiavePadreMov = MyBase.Columns("ChiavePadreMov")
			dcChiaveCustom = MyBase.Columns("ChiaveCustom")
			dcCalcolo = MyBase.Columns("Calcolo")
			dcMese = MyBase.Columns("Mese")
			dcAnno = MyBase.Columns("Anno")
			dcPlusval = MyBase.Columns("Plusval")
			dcImpSost = MyBase.Columns("ImpSost")
			dcCreImp = MyBase.Columns("CreImp")
			dcImpVers = MyBase.Columns("ImpVers")
			dcInteressi = MyBase.Columns("Interessi")
			dcRavvedimento = MyBase.Columns("Ravvedimento")
			dcNote = MyBase.Columns("Note")
			dcCodTrib = MyBase.Columns("CodTrib")
			dcDataVers = MyBase.Columns("DataVers")
			dcArticolo = MyBase.Columns("Articolo")
			dcSys_NumArc = MyBase.Columns("Sys_NumArc")
			dcSys_Identity = MyBase.Columns("Sys_Identity")
			dcSys_NumDic = MyBase.Columns("Sys_NumDic")
		End Sub

		''' <summary>
		''' String columns get a MaxLength. Assigning a longer string throws, so setting FLAG to
		''' "AB" fails because FLAG allows 1 character.
		''' </summary>
		Private Sub InitClass()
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
			' The "PK" entry is only column metadata and creates no constraint by itself. The
			' actual key is the constraint added at the end of this method.
			dcChiavePadreDic.ExtendedProperties.Add("PK", True)
			MyBase.Columns.Add(dcChiavePadreDic)
			dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcChiavePadreCustom.MaxLength = 3
			dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
			MyBase.Columns.Add(dcChiavePadreCustom)
			dcChiavePadreMov = New DataColumn("ChiavePadreMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcChiavePadreMov.MaxLength = 4
			dcChiavePadreMov.ExtendedProperties.Add("PK", True)
			MyBase.Columns.Add(dcChiavePadreMov)
			dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcChiaveCustom.MaxLength = 3
			dcChiaveCustom.ExtendedProperties.Add("PK", True)
			MyBase.Columns.Add(dcChiaveCustom)
			' Calcolo is Int16, so values outside -32768..32767 cannot be stored.
			dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcCalcolo)
			dcMese = New DataColumn("Mese", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcMese.MaxLength = 2
			MyBase.Columns.Add(dcMese)
			dcAnno = New DataColumn("Anno", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcAnno.MaxLength = 4
			MyBase.Columns.Add(dcAnno)
			' The five amount columns from Plusval to Interessi are Decimal; the row class gives
			' each a plain property and a bolNegative overload.
			dcPlusval = New DataColumn("Plusval", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcPlusval)
			dcImpSost = New DataColumn("ImpSost", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcImpSost)
			dcCreImp = New DataColumn("CreImp", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcCreImp)
			dcImpVers = New DataColumn("ImpVers", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcImpVers)
			dcInteressi = New DataColumn("Interessi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcInteressi)
			dcRavvedimento = New DataColumn("Ravvedimento", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcRavvedimento.MaxLength = 1
			MyBase.Columns.Add(dcRavvedimento)
			dcNote = New DataColumn("Note", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcNote.MaxLength = 9
			MyBase.Columns.Add(dcNote)
			dcCodTrib = New DataColumn("CodTrib", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcCodTrib.MaxLength = 4
			MyBase.Columns.Add(dcCodTrib)
			dcDataVers = New DataColumn("DataVers", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcDataVers.MaxLength = 8
			MyBase.Columns.Add(dcDataVers)
			dcArticolo = New DataColumn("Articolo", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcArticolo.MaxLength = 2
			MyBase.Columns.Add(dcArticolo)
			dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcSys_NumArc.MaxLength = 3
			MyBase.Columns.Add(dcSys_NumArc)
			' Sys_Identity is filled automatically with seed 1 and step 1, so rows created in a
			' fresh table get 1, 2, 3 and so on. Rows arriving through Merge keep the values they
			' carry.
			dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			dcSys_Identity.AllowDBNull = False
			dcSys_Identity.AutoIncrement = True
			dcSys_Identity.AutoIncrementSeed = 1
			dcSys_Identity.AutoIncrementStep = 1
			MyBase.Columns.Add(dcSys_Identity)
			' Sys_NumDic has no default and rejects DBNull, so a row added without setting it
			' fails at Add_760_028Row.
			dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			dcSys_NumDic.AllowDBNull = False
			MyBase.Columns.Add(dcSys_NumDic)
			' The final True makes this the table's PrimaryKey. That lets Rows.Find search by
			' these six values in this order, and it also makes all six columns non-nullable. So
			' the four Chiave columns and Sys_NumArc must be set before a row is added, and two
			' rows equal in all six values cannot coexist.
			Me.Constraints.Add(new Data.UniqueConstraint("Uqc760_028", new System.Data.DataColumn () {dcChiavePadreDic,dcChiavePadreCustom,dcChiavePadreMov,dcChiaveCustom,dcSys_NumArc,dcSys_Identity}, true))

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

		Public ReadOnly Property ChiavePadreMovColumn() As DataColumn
			Get
				Return dcChiavePadreMov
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

		Public ReadOnly Property MeseColumn() As DataColumn
			Get
				Return dcMese
			End Get
		End Property

		Public ReadOnly Property AnnoColumn() As DataColumn
			Get
				Return dcAnno
			End Get
		End Property

		Public ReadOnly Property PlusvalColumn() As DataColumn
			Get
				Return dcPlusval
			End Get
		End Property

		Public ReadOnly Property ImpSostColumn() As DataColumn
			Get
				Return dcImpSost
			End Get
		End Property

		Public ReadOnly Property CreImpColumn() As DataColumn
			Get
				Return dcCreImp
			End Get
		End Property

		Public ReadOnly Property ImpVersColumn() As DataColumn
			Get
				Return dcImpVers
			End Get
		End Property

		Public ReadOnly Property InteressiColumn() As DataColumn
			Get
				Return dcInteressi
			End Get
		End Property

		Public ReadOnly Property RavvedimentoColumn() As DataColumn
			Get
				Return dcRavvedimento
			End Get
		End Property

		Public ReadOnly Property NoteColumn() As DataColumn
			Get
				Return dcNote
			End Get
		End Property

		Public ReadOnly Property CodTribColumn() As DataColumn
			Get
				Return dcCodTrib
			End Get
		End Property

		Public ReadOnly Property DataVersColumn() As DataColumn
			Get
				Return dcDataVers
			End Get
		End Property

		Public ReadOnly Property ArticoloColumn() As DataColumn
			Get
				Return dcArticolo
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
		''' Same value as Rows.Count, including rows marked Deleted but not yet accepted.
		''' </summary>
		Public ReadOnly Property Count() As Integer
			Get
				Return Me.Rows.Count
			End Get
		End Property

		''' <summary>
		''' The cast holds because every row is built by NewRowFromBuilder. An index outside 0 to
		''' Count-1 throws from Rows.
		''' </summary>
		Default Public ReadOnly Property Item(ByVal index As Integer) As _760_028Row
			Get
				Return CType(Me.Rows(index), _760_028Row)
			End Get
		End Property

		''' <summary>
		''' Rebinds the column fields to the clone's own columns, so that row properties of the
		''' clone read bridator columns.
		''' </summary>
		Public Overrides Function Clone() As Global.System.Data.DataTable
			Dim cln As _760_028DataTable = CType(MyBase.Clone(), _760_028DataTable)
			cln.InitVars()
			Return cln
		End Function

		''' <summary>
		''' Returns a detached row built by NewRowFromBuilder. Sys_Identity receives bridator next value
		''' here, but the row joins the table only through Add_760_028Row.
		''' </summary>
		Public Function New_760_028Row() As _760_028Row
			Return CType(Me.NewRow(), _760_028Row)
		End Function

		''' <summary>
		''' Rows.Remove drops the row from the collection outright instead of marking it Deleted, so
		''' the row no longer shows up as a pending deletion.
		''' </summary>
		Public Sub Remove_760_028Row(ByVal row As _760_028Row)
			Me.Rows.Remove(row)
		End Sub



		''' <summary>
		''' The primary-key and non-null checks run here and throw on violation, leaving the row
		''' detached.
		''' </summary>
		Public Sub Add_760_028Row(ByVal row As _760_028Row)
			Me.Rows.Add(row)
		End Sub



		Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
			Return Me.Rows.GetEnumerator()
		End Function

		''' <summary>
		''' Makes NewRow, and so New_760_028Row, produce the typed row, so the casts in Item and
		''' FindByKey succeed.
		''' </summary>
		Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
			Return New _760_028Row(builder)
		End Function

		''' <summary>
		''' Tells the base DataTable which row type to use when it creates row arrays.
		''' </summary>
		Protected Overrides Function GetRowType() As Global.System.Type
			Return GetType(_760_028Row)
		End Function


		''' <summary>
		''' Values must follow the constraint order: the four Chiave columns, then Sys_NumArc, then
		''' Sys_Identity. It returns Nothing when no row matches. Rows.Find throws if the table has
		''' no primary key, which can happen when a deserialized schema did not carry one.
		''' </summary>
		Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiavePadreMov As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_028Row
			Return CType(Me.Rows.Find(new Object (){ChiavePadreDic, ChiavePadreCustom, ChiavePadreMov, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_028Row)
		End Function

	End Class

	''' <summary>
	''' Typed row. Each property reads and writes bridator column through the base field helpers, passing
	''' the column name along.
	''' </summary>
	<System.Diagnostics.DebuggerStepThrough()>
	Public Class _760_028Row
		Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
		''' <summary>
		''' Set once in the constructor; every property reaches its column through this typed table.
		''' </summary>
		Private dt760_028 As _760_028DataTable
		

		''' <summary>
		''' The builder has already attached the row to bridator table, so the cast gives the typed table
		''' whose column properties the field accessors use.
		''' </summary>
		Friend Sub New(ByVal rb As DataRowBuilder)
			MyBase.New(rb)
			
		  ' The cast fails if the builder belongs to a table of another type, so rows of this
		  ' class come only from _760_028DataTable.
		  dt760_028 = CType(Me.Table, _760_028DataTable)
		End Sub

		''' <summary>
		''' Each getter passes the current cell value and the column name to the base helper. Each
		''' setter passes the cell value, the new value and the name to SetField.
		''' </summary>
		Public Property FLAG() As String
			Get
				Return MyClass.GetFieldString(Me(dt760_028.FLAGColumn), dt760_028.FLAGColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me(dt760_028.FLAGColumn), Value, dt760_028.FLAGColumn.ColumnName)
			End Set
		End Property

		Public Property DatVar() As String
			Get
				Return MyClass.GetFieldString(Me(dt760_028.DatVarColumn), dt760_028.DatVarColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me(dt760_028.DatVarColumn), Value, dt760_028.DatVarColumn.ColumnName)
			End Set
		End Property

		Public Property OraVar() As String
			Get
				Return MyClass.GetFieldString(Me(dt760_028.OraVarColumn), dt760_028.OraVarColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me(dt760_028.OraVarColumn), Value, dt760_028.OraVarColumn.ColumnName)
			End Set
		End Property

		Public Property FlagEdit() As String
			Get
				Return MyClass.GetFieldString(Me(dt760_028.FlagEditColumn), dt760_028.FlagEditColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me(dt760_028.FlagEditColumn), Value, dt760_028.FlagEditColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' First of the six key columns. Changing it on an attached row re-checks uniqueness while
		''' EnforceConstraints is True.
		''' </summary>
		Public Property ChiavePadreDic() As String
			Get
				Return MyClass.GetFieldString(Me(dt760_028.ChiavePadreDicColumn), dt760_028.ChiavePadreDicColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me(dt760_028.ChiavePadreDicColumn), Value, dt760_028.ChiavePadreDicColumn.ColumnName)
			End Set
		End Property

		Public Property ChiavePadreCustom() As String
			Get
				Return MyClass.GetFieldString(Me(dt760_028.ChiavePadreCustomColumn), dt760_028.ChiavePadreCustomColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me(dt760_028.ChiavePadreCustomColumn), Value, dt760_028.ChiavePadreCustomColumn.ColumnName)
			End Set
		End Property

		Public Property ChiavePadreMov() As String
			Get
				Return MyClass.GetFieldString(Me(dt760_028.ChiavePadreMovColumn), dt760_028.ChiavePadreMovColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me(dt760_028.ChiavePadreMovColumn), Value, dt760_028.ChiavePadreMovColumn.ColumnName)
			End Set
		End Property

		Public Property ChiaveCustom() As String
			Get
				Return MyClass.GetFieldString(Me(dt760_028.ChiaveCustomColumn), dt760_028.ChiaveCustomColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me(dt760_028.ChiaveCustomColumn), Value, dt760_028.ChiaveCustomColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Read through GetFieldShort to match the Int16 column type.
		''' </summary>
		Public Property Calcolo() As Short
			Get
				Return MyClass.GetFieldShort(Me(dt760_028.CalcoloColumn), dt760_028.CalcoloColumn.ColumnName)
			End Get
			Set(ByVal Value As Short)
				Me.SetField(Me(dt760_028.CalcoloColumn), Value, dt760_028.CalcoloColumn.ColumnName)
			End Set
		End Property

		Public Property Mese() As String
			Get
				Return MyClass.GetFieldString(Me(dt760_028.MeseColumn), dt760_028.MeseColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me(dt760_028.MeseColumn), Value, dt760_028.MeseColumn.ColumnName)
			End Set
		End Property

		Public Property Anno() As String
			Get
				Return MyClass.GetFieldString(Me(dt760_028.AnnoColumn), dt760_028.AnnoColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me(dt760_028.AnnoColumn), Value, dt760_028.AnnoColumn.ColumnName)
			End Set
		End Property

		Public Property Plusval() As Decimal
			Get
				Return MyClass.GetFieldDec(Me(dt760_028.PlusvalColumn), dt760_028.PlusvalColumn.ColumnName)
			End Get
			Set(ByVal Value As Decimal)
				Me.SetField(Me(dt760_028.PlusvalColumn), Value, dt760_028.PlusvalColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		''' Same cell as Plusval, read through the GetFieldDec overload that also takes bolNegative.
		''' The ImpSost, CreImp, ImpVers and Interessi overloads follow the same pattern.
		''' </summary>
		Public ReadOnly Property Plusval(ByVal bolNegative As Boolean) As Decimal
			Get
				Return MyClass.GetFieldDec(Me(dt760_028.PlusvalColumn), dt760_028.PlusvalColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property ImpSost() As Decimal
			Get
				Return MyClass.GetFieldDec(Me(dt760_028.ImpSostColumn), dt760_028.ImpSostColumn.ColumnName)
			End Get
			Set(ByVal Value As Decimal)
				Me.SetField(Me(dt760_028.ImpSostColumn), Value, dt760_028.ImpSostColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property ImpSost(ByVal bolNegative As Boolean) As Decimal
			Get
				Return MyClass.GetFieldDec(Me(dt760_028.ImpSostColumn), dt760_028.ImpSostColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property CreImp() As Decimal
			Get
				Return MyClass.GetFieldDec(Me(dt760_028.CreImpColumn), dt760_028.CreImpColumn.ColumnName)
			End Get
			Set(ByVal Value As Decimal)
				Me.SetField(Me(dt760_028.CreImpColumn), Value, dt760_028.CreImpColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property CreImp(ByVal bolNegative As Boolean) As Decimal
			Get
				Return MyClass.GetFieldDec(Me(dt760_028.CreImpColumn), dt760_028.CreImpColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property ImpVers() As Decimal
			Get
				Return MyClass.GetFieldDec(Me(dt760_028.ImpVersColumn), dt760_028.ImpVersColumn.ColumnName)
			End Get
			Set(ByVal Value As Decimal)
				Me.SetField(Me(dt760_028.ImpVersColumn), Value, dt760_028.ImpVersColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property ImpVers(ByVal bolNegative As Boolean) As Decimal
			Get
				Return MyClass.GetFieldDec(Me(dt760_028.ImpVersColumn), dt760_028.ImpVersColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property Interessi() As Decimal
			Get
				Return MyClass.GetFieldDec(Me(dt760_028.InteressiColumn), dt760_028.InteressiColumn.ColumnName)
			End Get
			Set(ByVal Value As Decimal)
				Me.SetField(Me(dt760_028.InteressiColumn), Value, dt760_028.InteressiColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property Interessi(ByVal bolNegative As Boolean) As Decimal
			Get
				Return MyClass.GetFieldDec(Me(dt760_028.InteressiColumn), dt760_028.InteressiColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property Ravvedimento() As String
			Get
				Return MyClass.GetFieldString(Me(dt760_028.RavvedimentoColumn), dt760_028.RavvedimentoColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me(dt760_028.RavvedimentoColumn), Value, dt760_028.RavvedimentoColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Note allows 9 characters; longer values are rejected by the column's MaxLength.
		''' </summary>
		Public Property Note() As String
			Get
				Return MyClass.GetFieldString(Me(dt760_028.NoteColumn), dt760_028.NoteColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me(dt760_028.NoteColumn), Value, dt760_028.NoteColumn.ColumnName)
			End Set
		End Property

		Public Property CodTrib() As String
			Get
				Return MyClass.GetFieldString(Me(dt760_028.CodTribColumn), dt760_028.CodTribColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me(dt760_028.CodTribColumn), Value, dt760_028.CodTribColumn.ColumnName)
			End Set
		End Property

		Public Property DataVers() As String
			Get
				Return MyClass.GetFieldString(Me(dt760_028.DataVersColumn), dt760_028.DataVersColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me(dt760_028.DataVersColumn), Value, dt760_028.DataVersColumn.ColumnName)
			End Set
		End Property

		Public Property Articolo() As String
			Get
				Return MyClass.GetFieldString(Me(dt760_028.ArticoloColumn), dt760_028.ArticoloColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me(dt760_028.ArticoloColumn), Value, dt760_028.ArticoloColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Key column. It must be set before the row is added, because primary-key columns reject
		''' DBNull.
		''' </summary>
		Public Property Sys_NumArc() As String
			Get
				Return MyClass.GetFieldString(Me(dt760_028.Sys_NumArcColumn), dt760_028.Sys_NumArcColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me(dt760_028.Sys_NumArcColumn), Value, dt760_028.Sys_NumArcColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Writing this replaces the auto-increment value. Because it is the last key column, a
		''' value already used with the same other five key values breaks the unique constraint.
		''' </summary>
		Public Property Sys_Identity() As Integer
			Get
				Return MyClass.GetFieldInt(Me(dt760_028.Sys_IdentityColumn), dt760_028.Sys_IdentityColumn.ColumnName)
			End Get
			Set(ByVal Value As Integer)
				Me.SetField(Me(dt760_028.Sys_IdentityColumn), Value, dt760_028.Sys_IdentityColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Required column with no default, so it must be assigned before Add_760_028Row.
		''' </summary>
		Public Property Sys_NumDic() As Integer
			Get
				Return MyClass.GetFieldInt(Me(dt760_028.Sys_NumDicColumn), dt760_028.Sys_NumDicColumn.ColumnName)
			End Get
			Set(ByVal Value As Integer)
				Me.SetField(Me(dt760_028.Sys_NumDicColumn), Value, dt760_028.Sys_NumDicColumn.ColumnName)
			End Set
		End Property

	End Class


End Class
