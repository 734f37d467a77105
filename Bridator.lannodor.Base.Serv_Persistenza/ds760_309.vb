' Defines a typed ADO.NET data set, ds760_309, with one table of twenty-one columns and a typed
' row class whose properties read and write each column through DataRowBase helper methods. A data
' set is built in one of two ways: fresh, where InitClass creates the table, its columns and its
' key, or from serialization data, where an empty typed table is filled by merging a schema read
' from the stream. In both cases the cached table and column fields are plain references, so they
' must be re-bound by name through InitVars whenever the table objects are replaced, as after
' deserialization and cloning. Rows are created by the table through NewRowFromBuilder and cache
' their owner table, so a row's accessors depend on the table's column fields having been set
' first. The six-column primary key drives FindByKey and the rejection of duplicates in
' Add_760_309Row.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Typed data set holding the single table 760_309. Bridator field dt760_309 must always point to the
''' table stored under that name in Tables, and InitVars restores that link after deserialization
''' and cloning.
''' </summary>
<Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_309
   Inherits DataSetBase


#Region " Variabili Tabelle strongly typed"
	''' <summary>
	''' Cached reference to the typed table, set by InitClass for a new data set and by InitVars
	''' afterwards. It is Nothing when Tables holds no table named 760_309, and the _760_309
	''' property then returns Nothing too.
	''' </summary>
	Private dt760_309 As _760_309DataTable
#End Region

#Region " Costruttori e funzioni di inizializzazione"
   ''' <summary>
   ''' Builds an empty data set. The base constructor runs first, then InitClass creates the typed
   ''' table, so the field and the _760_309 property are ready before the constructor returns.
   ''' </summary>
   Public Sub New()
      MyBase.New()
      InitClass()
   End Sub

   ''' <summary>
   ''' Deserialization constructor. When the stream carries a schema, the table's columns come from
   ''' that schema and not from InitClass. A column defined in InitClass but absent from the
   ''' stream's schema is therefore missing, and its column field is Nothing after InitVars.
   ''' </summary>
   Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
      MyBase.New()
      ' GetValue throws if the XmlSchema entry is absent altogether, so only a stored Nothing
      ' reaches the Else branch.
      Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
      If Not (strSchema Is Nothing) Then

			' A plain DataSet is used only to parse the schema text. Its name, EnforceConstraints
			' setting and tables are then carried over into this instance.
			Dim ds As New DataSet
			ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))

			' The typed table is added empty before the merge so that Merge, which matches tables
			' by name, fills this table and creates bridator rows as _760_309Row instead of adding a
			' plain DataTable.
			If Not (ds.Tables("760_309") Is Nothing) Then Me.Tables.Add(New _760_309DataTable(ds.Tables("760_309")))

			' Name and constraint setting come from the stream, so they may differ from the values
			' InitClass would set.
			Me.DataSetName = ds.DataSetName
			Me.EnforceConstraints = ds.EnforceConstraints
			' MissingSchemaAction.Add makes Merge add to this instance any table and column from
			' the schema that it does not yet have. This is where the columns of the typed table
			' added above are created, and any other table in the schema is added as a plain
			' DataTable. Neither data set holds rows yet, so preserveChanges False has nothing to
			' protect.
			Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
   		' Must follow the merge, because only then do the columns exist for the typed table's
   		' InitVars to find by name.
   		InitVars()
		Else
			' No schema in the stream, so the default table is built exactly as the parameterless
			' constructor builds it.
			InitClass()
      End If
		' Runs after both branches and loads the serialized row data into the tables now in place,
		' so the table and its columns must exist before this call.
		GetSerializationData(info, context)
	End Sub

	''' <summary>
	''' Re-binds the cached table field by name, then lets the table re-bind its column fields. Call
	''' it whenever the Tables collection has been rebuilt outside InitClass.
	''' </summary>
	Friend Sub InitVars()
		Me.dt760_309 = CType(Me.Tables("760_309"), _760_309DataTable)
		' Skipped when no table with that name exists, which leaves the property returning Nothing
		' instead of failing here.
		If Not (Me.dt760_309 Is Nothing) Then Me.dt760_309.InitVars()
	End Sub

   ''' <summary>
   ''' Sets up a new instance with the fixed data set name, constraints enforced and one newly built
   ''' typed table. The table's own constructor runs the column and key setup.
   ''' </summary>
   Private Sub InitClass()
      Me.DataSetName = "ds760_309"
		' Keeps the primary key checked as rows are added or changed. If this is set to False,
		' violations are only reported when it is set back to True.
		Me.EnforceConstraints = True

		Me.dt760_309 = New _760_309DataTable()
		Me.Tables.Add(Me.dt760_309)

	End Sub
#End Region

#Region " Conversione Map Relazionale <=> Ogggetti"

   ''' <summary>
   ''' Returning False keeps the Tables property out of designer property serialization. The table
   ''' is rebuilt by InitClass or from the serialized schema instead.
   ''' </summary>
   Protected Overrides Function ShouldSerializeTables() As Boolean
      Return False
   End Function

   ''' <summary>
   ''' Same as ShouldSerializeTables, for Relations. This data set defines no relations of its own.
   ''' </summary>
   Protected Overrides Function ShouldSerializeRelations() As Boolean
      Return False
   End Function
#End Region

#Region " Ricerca Tabella per tipo (TyperOf)"
    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' Restituisce la tabella presente dato il suo tipo
    ''' </summary>
    ''' <param name="objtype">Tipo oggetto tabella</param>
    ''' -----------------------------------------------------------------------------
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        ' Scans the tables in collection order and returns the first whose run-time type is
        ' exactly objtype, so a subclass of objtype does not match. For example,
        ' GetType(ds760_309._760_309DataTable) returns the typed table, while
        ' GetType(DataTableBase) finds nothing unless a table's type is exactly DataTableBase.
        Dim t As DataTable
        For Each t In Me.Tables
            ' The cast succeeds only for tables derived from DataTableBase. If objtype names a
            ' table type outside that hierarchy and such a table is present, the call raises an
            ' invalid cast instead of returning Nothing.
            If t.GetType.Equals(objtype) Then Return CType(t, DataTableBase)
        Next
        ' Reached when no table has that exact type, including when objtype is Nothing, because
        ' Equals returns False then.
        Return Nothing
    End Function
#End Region

#Region " Metodi di Accesso Tabelle"
	''' <summary>
	''' Returns the cached field, not a lookup in Tables, so it reflects the current table only
	''' after InitClass or InitVars has run.
	''' </summary>
	Public ReadOnly Property [_760_309]() As _760_309DataTable
		Get
			Return Me.dt760_309
		End Get
	End Property
#End Region

#Region " Override funzioni di servizio dataset"
#If Not Framework_110 Then
	''' <summary>
	''' When Framework_110 is defined, this method shadows instead of overriding. A clone made
	''' through a variable typed as DataSet then runs the base Clone, and the clone's field is not
	''' re-bound.
	''' </summary>
	Public Overrides Function Clone() As DataSet
#Else
	Public Shadows Function Clone() As DataSet
#End If
		' The base clone copies structure, not rows. The cast relies on it creating an instance of
		' this same type.
		Dim cln As ds760_309 = CType(MyBase.Clone, ds760_309)
		' Rebinds the clone's field to the table found by name in bridator own Tables, so the property
		' returns the clone's table and not the source's.
		cln.InitVars()
		Return cln
	End Function
#End Region

#Region " Sottoclasse "
   ''' <summary>
   ''' Typed table class. Its column fields are set either by InitClass, which creates the columns,
   ''' or by InitVars, which finds existing columns by name. Every column property and every row
   ''' accessor reads those fields.
   ''' </summary>
   <System.Diagnostics.DebuggerStepThrough()> _
   Public Class _760_309DataTable
      Inherits DataTableBase
      Implements System.Collections.IEnumerable

#Region " Variabili Colonne Strongly Typed "
      ''' <summary>
      ''' Column fields shared by the column properties below and, through them, by every
      ''' _760_309Row accessor. A field that is Nothing makes the matching row property fail.
      ''' </summary>
      Private dcFLAG As DataColumn
      Private dcDatVar As DataColumn
      Private dcOraVar As DataColumn
      Private dcFlagEdit As DataColumn
      Private dcChiavePadreDic As DataColumn
      Private dcChiavePadreCustom As DataColumn
      Private dcChiavePadreMov As DataColumn
      Private dcChiaveCustom As DataColumn
      Private dcCodEst As DataColumn
      Private dcRipAutomatico As DataColumn
      Private dcCalcolo As DataColumn
      Private dcEccImpNaz As DataColumn
      Private dcEccImpEst As DataColumn
      Private dcCredito As DataColumn
      Private dcEccImpNazRes As DataColumn
      Private dcEccImpEstRes As DataColumn
      Private dcEccImpNaz_IA As DataColumn
      Private dcEccImpEst_IA As DataColumn
      Private dcSys_NumArc As DataColumn
      Private dcSys_Identity As DataColumn
      Private dcSys_NumDic As DataColumn

#End Region

#Region " Costruttori e funzioni di inizializzazione"
      ''' <summary>
      ''' Builds a complete table: InitClass adds all columns and the primary key, then the five
      ''' table-level settings are assigned.
      ''' </summary>
      Friend Sub New()
         MyBase.New("760_309")
         InitClass()
			' These five settings are repeated in the other constructor and must be kept equal in
			' both, because a deserialized table is built by that one instead.
			Me.NomeDatabase = "TELROTRO-2023"
			Me.YearForDbUnico = "2023"
			Me.Schema = ""
			Me.OrdineAggiornamento = 0
			Me.ProgramNs = "lannodor"
      End Sub

      ''' <summary>
      ''' Used during deserialization. It takes only the name of the given table and creates no
      ''' columns or key, which leaves the table empty for Merge to fill. The column fields stay
      ''' Nothing until InitVars runs.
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
		''' Looks up each column by name in the current Columns collection. A name that is not
		''' present leaves its field Nothing without raising an error.
		''' </summary>
		Friend Sub InitVars()
			' These names must match the column names in InitClass and in any serialized schema,
			' or the field is not bound.
			Me.dcFLAG = MyBase.Columns("FLAG")
			Me.dcDatVar = MyBase.Columns("DatVar")
			Me.dcOraVar = MyBase.Columns("OraVar")
			Me.dcFlagEdit = MyBase.Columns("FlagEdit")
			Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
			Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
			Me.dcChiavePadreMov = MyBase.Columns("ChiavePadreMov")
			Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
			Me.dcCodEst = MyBase.Columns("CodEst")
			Me.dcRipAutomatico = MyBase.Columns("RipAutomatico")
			Me.dcCalcolo = MyBase.Columns("Calcolo")
			Me.dcEccImpNaz = MyBase.Columns("EccImpNaz")
			Me.dcEccImpEst = MyBase.Columns("EccImpEst")
			Me.dcCredito = MyBase.Columns("Credito")
			Me.dcEccImpNazRes = MyBase.Columns("EccImpNazRes")
			Me.dcEccImpEstRes = MyBase.Columns("EccImpEstRes")
			Me.dcEccImpNaz_IA = MyBase.Columns("EccImpNaz_IA")
			Me.dcEccImpEst_IA = MyBase.Columns("EccImpEst_IA")
			Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
			Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
			Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")

		End Sub

      ''' <summary>
      ''' Creates the twenty-one columns in a fixed order, then the primary key. String columns get
      ''' a MaxLength that DataTable enforces on assignment. For example, a seven-character value
      ''' written to DatVar, whose limit is 6, is rejected with an exception.
      ''' </summary>
      Private Sub InitClass()
         Me.dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcFLAG.MaxLength = 1
			MyBase.Columns.Add(Me.dcFLAG)

			Me.dcDatVar = New System.Data.DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcDatVar.MaxLength = 6
			MyBase.Columns.Add(Me.dcDatVar)

			Me.dcOraVar = New System.Data.DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcOraVar.MaxLength = 4
			MyBase.Columns.Add(Me.dcOraVar)

			Me.dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcFlagEdit.MaxLength = 1
			MyBase.Columns.Add(Me.dcFlagEdit)

			Me.dcChiavePadreDic = New System.Data.DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChiavePadreDic.MaxLength = 4
			' The PK extended property is metadata on the column and does not constrain values. It
			' is set on ChiavePadreDic, ChiavePadreCustom, ChiavePadreMov, ChiaveCustom, CodEst
			' and RipAutomatico, which is not the same set as the columns of the unique constraint
			' below.
			Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
			MyBase.Columns.Add(Me.dcChiavePadreDic)

			Me.dcChiavePadreCustom = New System.Data.DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChiavePadreCustom.MaxLength = 3
			Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
			MyBase.Columns.Add(Me.dcChiavePadreCustom)

			Me.dcChiavePadreMov = New System.Data.DataColumn("ChiavePadreMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChiavePadreMov.MaxLength = 4
			Me.dcChiavePadreMov.ExtendedProperties.Add("PK", True)
			MyBase.Columns.Add(Me.dcChiavePadreMov)

			Me.dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChiaveCustom.MaxLength = 3
			Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
			MyBase.Columns.Add(Me.dcChiaveCustom)

			Me.dcCodEst = New System.Data.DataColumn("CodEst", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcCodEst.MaxLength = 3
			Me.dcCodEst.ExtendedProperties.Add("PK", True)
			MyBase.Columns.Add(Me.dcCodEst)

			Me.dcRipAutomatico = New System.Data.DataColumn("RipAutomatico", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcRipAutomatico.MaxLength = 1
			Me.dcRipAutomatico.ExtendedProperties.Add("PK", True)
			MyBase.Columns.Add(Me.dcRipAutomatico)

			' Calcolo is the only Int16 column, and the row reads it with GetFieldShort to match.
			Me.dcCalcolo = New System.Data.DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.dcCalcolo)

			' Each of the seven Int64 columns from here on gets, in the row class, both a
			' read-write property and a read-only overload taking a bolNegative flag.
			Me.dcEccImpNaz = New System.Data.DataColumn("EccImpNaz", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.dcEccImpNaz)

			Me.dcEccImpEst = New System.Data.DataColumn("EccImpEst", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.dcEccImpEst)

			Me.dcCredito = New System.Data.DataColumn("Credito", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.dcCredito)

			Me.dcEccImpNazRes = New System.Data.DataColumn("EccImpNazRes", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.dcEccImpNazRes)

			Me.dcEccImpEstRes = New System.Data.DataColumn("EccImpEstRes", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.dcEccImpEstRes)

			Me.dcEccImpNaz_IA = New System.Data.DataColumn("EccImpNaz_IA", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.dcEccImpNaz_IA)

			Me.dcEccImpEst_IA = New System.Data.DataColumn("EccImpEst_IA", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.dcEccImpEst_IA)

			' Sys_NumArc is a key column, so the primary key also makes it refuse nulls, and its
			' MaxLength of 3 applies to key values as well.
			Me.dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcSys_NumArc.MaxLength = 3
			MyBase.Columns.Add(Me.dcSys_NumArc)

			' Sys_Identity is numbered by the table: each row made by NewRow takes the next value,
			' 1 for the first, 2 for the next and so on. As the last key column, it separates rows
			' whose other five key values are equal, unless a caller overwrites it.
			Me.dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			Me.dcSys_Identity.AllowDBNull = False
			Me.dcSys_Identity.AutoIncrement = True
			Me.dcSys_Identity.AutoIncrementSeed = 1
			Me.dcSys_Identity.AutoIncrementStep = 1
			MyBase.Columns.Add(Me.dcSys_Identity)

			' Sys_NumDic refuses nulls but has no default or auto-increment. A caller must
			' therefore set it on a new row before Add_760_309Row, or the add fails.
			Me.dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			Me.dcSys_NumDic.AllowDBNull = False
			MyBase.Columns.Add(Me.dcSys_NumDic)

			' The final True makes this the primary key, which also stops bridator six columns from
			' accepting nulls. FindByKey must pass bridator values in this same column order.
			MyBase.Constraints.Add(New System.Data.UniqueConstraint("Uqc760_309", New System.Data.DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiavePadreMov, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, True))

      End Sub

#End Region

#Region " Accesso Colonne Strongly Typed "
      ''' <summary>
      ''' Column properties return the cached fields, and the row class calls them on every read and
      ''' write.
      ''' </summary>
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

      Public ReadOnly Property ChiavePadreMovColumn() As DataColumn
         Get
            Return Me.dcChiavePadreMov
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

      Public ReadOnly Property RipAutomaticoColumn() As DataColumn
         Get
            Return Me.dcRipAutomatico
         End Get
      End Property

      Public ReadOnly Property CalcoloColumn() As DataColumn
         Get
            Return Me.dcCalcolo
         End Get
      End Property

      Public ReadOnly Property EccImpNazColumn() As DataColumn
         Get
            Return Me.dcEccImpNaz
         End Get
      End Property

      Public ReadOnly Property EccImpEstColumn() As DataColumn
         Get
            Return Me.dcEccImpEst
         End Get
      End Property

      Public ReadOnly Property CreditoColumn() As DataColumn
         Get
            Return Me.dcCredito
         End Get
      End Property

      Public ReadOnly Property EccImpNazResColumn() As DataColumn
         Get
            Return Me.dcEccImpNazRes
         End Get
      End Property

      Public ReadOnly Property EccImpEstResColumn() As DataColumn
         Get
            Return Me.dcEccImpEstRes
         End Get
      End Property

      Public ReadOnly Property EccImpNaz_IAColumn() As DataColumn
         Get
            Return Me.dcEccImpNaz_IA
         End Get
      End Property

      Public ReadOnly Property EccImpEst_IAColumn() As DataColumn
         Get
            Return Me.dcEccImpEst_IA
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

#End Region

#Region " Proprieta' Tabella "
      ''' <summary>
      ''' Counts every row in the collection, including rows marked Deleted but not yet accepted, so
      ''' it can exceed the number of live rows.
      ''' </summary>
      Public ReadOnly Property Count() As Integer
         Get
            Return Me.Rows.Count
         End Get
      End Property

      ''' <summary>
      ''' The index runs from 0 to Count - 1, and any other value throws. The cast holds because
      ''' NewRowFromBuilder makes every row of this table a _760_309Row.
      ''' </summary>
      Default Public ReadOnly Property Items(ByVal index As Integer) As _760_309Row
         Get
            Return CType(Me.Rows(index), _760_309Row)
         End Get
      End Property

#End Region

#Region " Override di funzioni di servizio tabella "
#If Not Framework_110 Then
      ''' <summary>
      ''' Same Framework_110 switch as the data set's Clone. The re-binding below points the clone's
      ''' column fields at the clone's own columns, so its column properties return those columns.
      ''' </summary>
      Public Overrides Function Clone() As DataTable
#Else
      Public Shadows Function Clone() As DataTable
#End If
         Dim cln As _760_309DataTable = CType(MyBase.Clone, _760_309DataTable)
         cln.InitVars()
         Return cln
      End Function
#End Region

#Region " Metodi Di Accesso Row "
      Public Function New_760_309Row() As _760_309Row
         ' The returned row is detached and already has bridator Sys_Identity value. It joins the table
         ' only through Add_760_309Row.
         Return CType(Me.NewRow, _760_309Row)
      End Function

      ''' <summary>
      ''' Rows.Remove takes the row out of the table at once instead of marking it Deleted, so no
      ''' pending delete is left for a later save to act on.
      ''' </summary>
      Public Sub Remove_760_309Row(ByVal row As _760_309Row)
         Me.Rows.Remove(row)
      End Sub

		''' <summary>
		''' Adding checks the row against the table. A duplicate of the six-column key or a null
		''' Sys_NumDic raises an exception and the row stays out. A row already in this or another
		''' table is also refused.
		''' </summary>
		Public Sub Add_760_309Row(ByVal row As _760_309Row)
			Me.Rows.Add(row)
		End Sub

      ''' <summary>
      ''' Enumerates Rows directly, so deleted rows appear too. Items come out as objects that
      ''' callers cast to _760_309Row.
      ''' </summary>
      Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
         Return Me.Rows.GetEnumerator()
      End Function

      ''' <summary>
      ''' Every row this table creates, whether through NewRow, New_760_309Row or loading, is built
      ''' here, which is what makes the typed casts elsewhere hold.
      ''' </summary>
      Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
         Return New _760_309Row(builder)
      End Function

      ''' <summary>
      ''' Tells DataTable which row class to use when it builds arrays of rows, so such arrays can
      ''' be cast to _760_309Row arrays.
      ''' </summary>
      Protected Overrides Function GetRowType() As System.Type
         Return GetType(_760_309Row)
      End Function

      ''' <summary>
      ''' Values must follow the constraint's key order: ChiavePadreDic, ChiavePadreCustom,
      ''' ChiavePadreMov, ChiaveCustom, Sys_NumArc, Sys_Identity. For example, FindByKey(a, b, c, d,
      ''' e, 7) returns the row whose Sys_Identity is 7 and whose other five key columns equal a to
      ''' e, or Nothing when none matches. CodEst and RipAutomatico play no part even though they
      ''' carry the PK property.
      ''' </summary>
      Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiavePadreMov As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_309Row
         Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiavePadreMov, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_309Row)
      End Function

#End Region

   End Class

#End Region

#Region " Sottoclasse Row"
   ''' <summary>
   ''' Typed row over _760_309DataTable. It can only be built by that table, because the constructor
   ''' casts bridator owner table.
   ''' </summary>
   <System.Diagnostics.DebuggerStepThrough()> _
   Public Class _760_309Row
      Inherits DataRowBase

#Region " Variabili Privare "
      ''' <summary>
      ''' Owner table, cast once in the constructor. The row's accessors go through it for every
      ''' column.
      ''' </summary>
      Private dt760_309 As _760_309DataTable
#End Region

#Region " Costruttori e funzioni di inizializzazione"
      Friend Sub New( _
         ByVal rb As DataRowBuilder _
         )
         MyBase.New(rb)
         ' The owner table is cached once. All accessors use bridator column fields, so that table's
         ' InitVars or InitClass must already have run.
         Me.dt760_309 = CType(Me.Table, _760_309DataTable)
      End Sub

#End Region

#Region " Accesso Campi Riga "
      ''' <summary>
      ''' Every field property follows one pattern. The getter passes the current value from
      ''' Me(column) and the column's name to a DataRowBase helper chosen by the column type. The
      ''' setter passes the new value and the column name through SetField.
      ''' </summary>
      Public Property FLAG() As String
         Get
            Return MyBase.GetFieldString(Me(Me.dt760_309.FLAGColumn), Me.dt760_309.FLAGColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            MyBase.SetField(Me(Me.dt760_309.FLAGColumn), Value, Me.dt760_309.FLAGColumn.ColumnName)
         End Set
      End Property

      Public Property DatVar() As String
         Get
            Return MyBase.GetFieldString(Me(Me.dt760_309.DatVarColumn), Me.dt760_309.DatVarColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            MyBase.SetField(Me(Me.dt760_309.DatVarColumn), Value, Me.dt760_309.DatVarColumn.ColumnName)
         End Set
      End Property

      Public Property OraVar() As String
         Get
            Return MyBase.GetFieldString(Me(Me.dt760_309.OraVarColumn), Me.dt760_309.OraVarColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            MyBase.SetField(Me(Me.dt760_309.OraVarColumn), Value, Me.dt760_309.OraVarColumn.ColumnName)
         End Set
      End Property

      Public Property FlagEdit() As String
         Get
            Return MyBase.GetFieldString(Me(Me.dt760_309.FlagEditColumn), Me.dt760_309.FlagEditColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            MyBase.SetField(Me(Me.dt760_309.FlagEditColumn), Value, Me.dt760_309.FlagEditColumn.ColumnName)
         End Set
      End Property

      Public Property ChiavePadreDic() As String
         Get
            Return MyBase.GetFieldString(Me(Me.dt760_309.ChiavePadreDicColumn), Me.dt760_309.ChiavePadreDicColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            MyBase.SetField(Me(Me.dt760_309.ChiavePadreDicColumn), Value, Me.dt760_309.ChiavePadreDicColumn.ColumnName)
         End Set
      End Property

      Public Property ChiavePadreCustom() As String
         Get
            Return MyBase.GetFieldString(Me(Me.dt760_309.ChiavePadreCustomColumn), Me.dt760_309.ChiavePadreCustomColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            MyBase.SetField(Me(Me.dt760_309.ChiavePadreCustomColumn), Value, Me.dt760_309.ChiavePadreCustomColumn.ColumnName)
         End Set
      End Property

      Public Property ChiavePadreMov() As String
         Get
            Return MyBase.GetFieldString(Me(Me.dt760_309.ChiavePadreMovColumn), Me.dt760_309.ChiavePadreMovColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            MyBase.SetField(Me(Me.dt760_309.ChiavePadreMovColumn), Value, Me.dt760_309.ChiavePadreMovColumn.ColumnName)
         End Set
      End Property

      Public Property ChiaveCustom() As String
         Get
            Return MyBase.GetFieldString(Me(Me.dt760_309.ChiaveCustomColumn), Me.dt760_309.ChiaveCustomColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            MyBase.SetField(Me(Me.dt760_309.ChiaveCustomColumn), Value, Me.dt760_309.ChiaveCustomColumn.ColumnName)
         End Set
      End Property

      Public Property CodEst() As String
         Get
            Return MyBase.GetFieldString(Me(Me.dt760_309.CodEstColumn), Me.dt760_309.CodEstColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            MyBase.SetField(Me(Me.dt760_309.CodEstColumn), Value, Me.dt760_309.CodEstColumn.ColumnName)
         End Set
      End Property

      Public Property RipAutomatico() As String
         Get
            Return MyBase.GetFieldString(Me(Me.dt760_309.RipAutomaticoColumn), Me.dt760_309.RipAutomaticoColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            MyBase.SetField(Me(Me.dt760_309.RipAutomaticoColumn), Value, Me.dt760_309.RipAutomaticoColumn.ColumnName)
         End Set
      End Property

      ''' <summary>
      ''' Uses GetFieldShort to match the Int16 column type.
      ''' </summary>
      Public Property Calcolo() As Int16
         Get
            Return MyBase.GetFieldShort(Me(Me.dt760_309.CalcoloColumn), Me.dt760_309.CalcoloColumn.ColumnName)
         End Get
         Set(ByVal Value As Int16)
            MyBase.SetField(Me(Me.dt760_309.CalcoloColumn), Value, Me.dt760_309.CalcoloColumn.ColumnName)
         End Set
      End Property

		''' <summary>
		''' The plain Int64 getters pass False as the third argument of GetFieldlong. The indexed
		''' property that follows passes the caller's flag instead.
		''' </summary>
		Public Property EccImpNaz() As Int64
			Get
				Return MyBase.GetFieldlong(Me(Me.dt760_309.EccImpNazColumn), Me.dt760_309.EccImpNazColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Int64)
				MyBase.SetField(Me(Me.dt760_309.EccImpNazColumn), Value, Me.dt760_309.EccImpNazColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		''' Read-only overload sharing the name EccImpNaz. EccImpNaz(True) and EccImpNaz(False)
		''' differ only in the flag given to GetFieldlong, and EccImpNaz(False) reads the same as
		''' the plain property.
		''' </summary>
		Public ReadOnly Property [EccImpNaz](ByVal bolNegative As Boolean) As Int64
			Get
				Return MyBase.GetFieldlong(Me(Me.dt760_309.EccImpNazColumn), Me.dt760_309.EccImpNazColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property EccImpEst() As Int64
			Get
				Return MyBase.GetFieldlong(Me(Me.dt760_309.EccImpEstColumn), Me.dt760_309.EccImpEstColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Int64)
				MyBase.SetField(Me(Me.dt760_309.EccImpEstColumn), Value, Me.dt760_309.EccImpEstColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property [EccImpEst](ByVal bolNegative As Boolean) As Int64
			Get
				Return MyBase.GetFieldlong(Me(Me.dt760_309.EccImpEstColumn), Me.dt760_309.EccImpEstColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' Credito follows the same pair as EccImpNaz: a read-write property using flag False and a
		''' read-only overload taking the flag.
		''' </summary>
		Public Property Credito() As Int64
			Get
				Return MyBase.GetFieldlong(Me(Me.dt760_309.CreditoColumn), Me.dt760_309.CreditoColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Int64)
				MyBase.SetField(Me(Me.dt760_309.CreditoColumn), Value, Me.dt760_309.CreditoColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property [Credito](ByVal bolNegative As Boolean) As Int64
			Get
				Return MyBase.GetFieldlong(Me(Me.dt760_309.CreditoColumn), Me.dt760_309.CreditoColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property EccImpNazRes() As Int64
			Get
				Return MyBase.GetFieldlong(Me(Me.dt760_309.EccImpNazResColumn), Me.dt760_309.EccImpNazResColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Int64)
				MyBase.SetField(Me(Me.dt760_309.EccImpNazResColumn), Value, Me.dt760_309.EccImpNazResColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property [EccImpNazRes](ByVal bolNegative As Boolean) As Int64
			Get
				Return MyBase.GetFieldlong(Me(Me.dt760_309.EccImpNazResColumn), Me.dt760_309.EccImpNazResColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property EccImpEstRes() As Int64
			Get
				Return MyBase.GetFieldlong(Me(Me.dt760_309.EccImpEstResColumn), Me.dt760_309.EccImpEstResColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Int64)
				MyBase.SetField(Me(Me.dt760_309.EccImpEstResColumn), Value, Me.dt760_309.EccImpEstResColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property [EccImpEstRes](ByVal bolNegative As Boolean) As Int64
			Get
				Return MyBase.GetFieldlong(Me(Me.dt760_309.EccImpEstResColumn), Me.dt760_309.EccImpEstResColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property EccImpNaz_IA() As Int64
			Get
				Return MyBase.GetFieldlong(Me(Me.dt760_309.EccImpNaz_IAColumn), Me.dt760_309.EccImpNaz_IAColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Int64)
				MyBase.SetField(Me(Me.dt760_309.EccImpNaz_IAColumn), Value, Me.dt760_309.EccImpNaz_IAColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property [EccImpNaz_IA](ByVal bolNegative As Boolean) As Int64
			Get
				Return MyBase.GetFieldlong(Me(Me.dt760_309.EccImpNaz_IAColumn), Me.dt760_309.EccImpNaz_IAColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' Last of the seven Int64 pairs. Any new Int64 column added to InitClass needs the same
		''' two properties here to be reachable in typed form.
		''' </summary>
		Public Property EccImpEst_IA() As Int64
			Get
				Return MyBase.GetFieldlong(Me(Me.dt760_309.EccImpEst_IAColumn), Me.dt760_309.EccImpEst_IAColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Int64)
				MyBase.SetField(Me(Me.dt760_309.EccImpEst_IAColumn), Value, Me.dt760_309.EccImpEst_IAColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property [EccImpEst_IA](ByVal bolNegative As Boolean) As Int64
			Get
				Return MyBase.GetFieldlong(Me(Me.dt760_309.EccImpEst_IAColumn), Me.dt760_309.EccImpEst_IAColumn.ColumnName, bolNegative)
			End Get
		End Property

      ''' <summary>
      ''' Sys_NumArc and Sys_Identity are key columns. Setting either on a row already in the table
      ''' is checked at once and fails if it would duplicate another row's key.
      ''' </summary>
      Public Property Sys_NumArc() As String
         Get
            Return MyBase.GetFieldString(Me(Me.dt760_309.Sys_NumArcColumn), Me.dt760_309.Sys_NumArcColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            MyBase.SetField(Me(Me.dt760_309.Sys_NumArcColumn), Value, Me.dt760_309.Sys_NumArcColumn.ColumnName)
         End Set
      End Property

      Public Property Sys_Identity() As Integer
         Get
            Return MyBase.GetFieldInt(Me(Me.dt760_309.Sys_IdentityColumn), Me.dt760_309.Sys_IdentityColumn.ColumnName)
         End Get
         Set(ByVal Value As Integer)
            MyBase.SetField(Me(Me.dt760_309.Sys_IdentityColumn), Value, Me.dt760_309.Sys_IdentityColumn.ColumnName)
         End Set
      End Property

      ''' <summary>
      ''' Read with GetFieldInt like Sys_Identity. It is outside the key, so many rows may share the
      ''' same value.
      ''' </summary>
      Public Property Sys_NumDic() As Integer
         Get
            Return MyBase.GetFieldInt(Me(Me.dt760_309.Sys_NumDicColumn), Me.dt760_309.Sys_NumDicColumn.ColumnName)
         End Get
         Set(ByVal Value As Integer)
            MyBase.SetField(Me(Me.dt760_309.Sys_NumDicColumn), Value, Me.dt760_309.Sys_NumDicColumn.ColumnName)
         End Set
      End Property

#End Region


   End Class
#End Region

End Class
