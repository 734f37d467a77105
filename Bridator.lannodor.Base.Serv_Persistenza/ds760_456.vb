' Defines a typed DataSet holding one table named "760_456". The typed table class builds or
' rebinds its sixteen columns, and the typed row class reads and writes each column through
' base-class helpers. A new DataSet calls InitClass, which creates the table with all columns and
' a five-column primary key. A deserialized one instead rebuilds the table from the serialized XML
' schema, merges it in, and then binds the cached table and column fields by name through
' InitVars. Paths that create an instance without InitClass, deserialization and Clone, must end
' with InitVars, because rows reach their columns only through those cached fields.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase.ModConstant
Imports Bridator.Framework.Base.Serv_DefBase.ModPers

<Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_456
       Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region "Dichiarazione tabelle del DS"
	''' <summary>
	''' Cached reference to the table named "760_456". It is set by InitClass or rebound by
	''' InitVars, and it stays Nothing when a deserialized schema has no table of that name.
	''' </summary>
	Private dt760_456 As _760_456DataTable
#End Region
#Region "Costruttori e distruttori"
	''' <summary>
	''' Produces an empty set whose single table already has every column and the primary key
	''' defined, but no rows.
	''' </summary>
	Public Sub New()
		MyBase.New()
		Me.InitClass()
	End Sub

	''' <summary>
	''' Deserialization constructor; info must contain an entry named XmlSchema. The order matters:
	''' the schema is read into a scratch DataSet, the typed table is added, the scratch set is
	''' merged to supply columns and constraints, and only then are fields bound. Binding any
	''' earlier would find no columns. When the schema string is Nothing, the table is built from
	''' scratch by InitClass instead.
	''' </summary>
	Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
		Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)

		If Not (strSchema Is Nothing) Then
			Dim ds As System.Data.DataSet = New System.Data.DataSet
			ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))

			If (Not (ds.Tables("760_456")) Is Nothing) Then
				' The typed table is added before Merge so that Merge fills this table by name
				' instead of creating a plain DataTable. Bridator columns come from the schema, not
				' from InitClass.
				Me.Tables.Add(New _760_456DataTable(ds.Tables("760_456")))
			End If

			' The name and the constraint setting come from the serialized set rather than from
			' the defaults in InitClass.
			Me.DataSetName = ds.DataSetName
			Me.EnforceConstraints = ds.EnforceConstraints

			' MissingSchemaAction.Add lets Merge add the columns and constraints that the typed
			' table, created empty, still lacks.
			MyBase.Merge(ds, False, System.Data.MissingSchemaAction.Add)
			Me.InitVars()
		Else
			Me.InitClass()
		End If

		' Runs on both branches, after the table already exists.
		Me.GetSerializationData(info, context)
	End Sub

	''' <summary>
	''' Rebinds the table field by name and then, only when the table is found, its column fields.
	''' Tables(name) returns Nothing for an absent name, so a set without the table keeps a Nothing
	''' field and skips the column step.
	''' </summary>
	Friend Overloads Sub InitVars()
		Me.dt760_456 = CType(Me.Tables("760_456"), _760_456DataTable)

		If (Not (Me.dt760_456) Is Nothing) Then
			Me.dt760_456.InitVars()
		End If
	End Sub

	''' <summary>
	''' Used only when there is no serialized schema. It creates the table through bridator
	''' parameterless constructor, which builds the full set of columns.
	''' </summary>
	Private Sub InitClass()
		Me.DataSetName = "ds760_456"
		' With constraints enforced, the unique key added by the table raises an error on a
		' duplicate as soon as the row is added.
		Me.EnforceConstraints = True

		Me.dt760_456 = New _760_456DataTable()

		Me.Tables.Add(Me.dt760_456)
	End Sub

	''' <summary>
	''' Returning False keeps Tables and Relations out of the DataSet's property-based
	''' serialization. The table travels inside the XML schema and is rebuilt by the deserialization
	''' constructor.
	''' </summary>
	Protected Overrides Function ShouldSerializeTables() As Boolean
		Return False
	End Function

	Protected Overrides Function ShouldSerializeRelations() As Boolean
		Return False
	End Function

	''' <summary>
	''' Matches on the exact runtime type, because Is compares Type objects, so a subclass of the
	''' requested type does not match. The first match is returned, and Nothing when none matches.
	''' For example, GetType(_760_456DataTable) returns the one table, if present. A matching table
	''' that is not a DataTableBase makes the cast throw InvalidCastException.
	''' </summary>
	Public Function GetTabellaByType(ByVal objtype As System.Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
		Dim t As System.Data.DataTable
		For Each t In Me.Tables
			If t.GetType Is objtype Then
				Return CType(t, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
			End If
		Next
		Return Nothing
	End Function

#End Region
#Region "Proprieta' del DataSet ###"
	''' <summary>
	''' Returns the cached field, which is Nothing if the table was not found during
	''' deserialization.
	''' </summary>
	Public ReadOnly Property [_760_456]() As _760_456DataTable
		Get
			Return Me.dt760_456
		End Get
	End Property

#End Region
#Region "Funzioni"
	''' <summary>
	''' The clone is a new instance, so the cached table field is rebound by name to the table
	''' actually held in bridator Tables collection.
	''' </summary>
	Public Overrides Function Clone() As System.Data.DataSet
		Dim cln As ds760_456 = CType(MyBase.Clone, ds760_456)
		cln.InitVars()
		Return cln
	End Function
#End Region
#Region "Dichiarazione Tabella _760_456"
	''' <summary>
	''' Typed table for "760_456". One constructor builds the columns itself; the other leaves them
	''' to a later Merge, after which InitVars must be called.
	''' </summary>
	<System.Diagnostics.DebuggerStepThrough()> _
	Public Class _760_456DataTable
		Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
           Implements System.Collections.IEnumerable

		Private dcFLAG As System.Data.DataColumn
		Private dcDatVar As System.Data.DataColumn
		Private dcOraVar As System.Data.DataColumn
		Private dcFlagEdit As System.Data.DataColumn
		Private dcChiavePadreDic As System.Data.DataColumn
		Private dcChiavePadreCustom As System.Data.DataColumn
		Private dcChiaveCustom As System.Data.DataColumn
		Private dcChiaveMov As System.Data.DataColumn
		Private dcCodice As System.Data.DataColumn
		Private dcAnno As System.Data.DataColumn
		Private dcNumero As System.Data.DataColumn
		Private dcArticolo As System.Data.DataColumn
		Private dcImporto As System.Data.DataColumn
		Private dcSys_NumArc As System.Data.DataColumn
		Private dcSys_Identity As System.Data.DataColumn
		Private dcSys_NumDic As System.Data.DataColumn

		''' <summary>
		''' Builds the columns first and then sets the base-class settings. The constructor taking a
		''' DataTable sets the same five values but skips InitClass, so any change to these defaults
		''' belongs in both constructors.
		''' </summary>
		Friend Sub New()
			MyBase.New("760_456")
               Me.InitClass()
               'Assumo per default
               'valori del progetto TelroTro
               'Questo fa si che eventuali programmi
               'basati su DS vecchi non si rompano
               MyBase.NomeDatabase = "TELROTRO-2023"
               MyBase.YearForDbUnico = "2023"
			MyBase.Schema = ""
               MyBase.OrdineAggiornamento = 0
               MyBase.ProgramNs = "lannodor"
		End Sub

		''' <summary>
		''' Takes only the table name from the given table and adds no columns. The table stays
		''' without columns until Merge supplies them from the schema and InitVars binds the fields.
		''' </summary>
		Friend Sub New(ByVal table As DataTable)
			MyBase.New(table.TableName)
               'Assumo per default
               'valori del progetto TelroTro
               'Questo fa si che eventuali programmi
               'basati su DS vecchi non si rompano
               MyBase.NomeDatabase = "TELROTRO-2023"
               MyBase.YearForDbUnico = "2023"
			MyBase.Schema = ""
               MyBase.OrdineAggiornamento = 0

               MyBase.ProgramNs = "lannodor"
		End Sub

		''' <summary>
		''' Binds each column field by name. A column missing from the table leaves its field
		''' Nothing, and the matching row property then throws when used, since DataRow.Item rejects
		''' a Nothing column.
		''' </summary>
		Friend Overloads Sub InitVars()
			Me.dcFLAG = MyBase.Columns("FLAG")
			Me.dcDatVar = MyBase.Columns("DatVar")
			Me.dcOraVar = MyBase.Columns("OraVar")
			Me.dcFlagEdit = MyBase.Columns("FlagEdit")
			Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
			Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
			Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
			Me.dcChiaveMov = MyBase.Columns("ChiaveMov")
			Me.dcCodice = MyBase.Columns("Codice")
			Me.dcAnno = MyBase.Columns("Anno")
			Me.dcNumero = MyBase.Columns("Numero")
			Me.dcArticolo = MyBase.Columns("Articolo")
			Me.dcImporto = MyBase.Columns("Importo")
			Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
			Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
			Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
		End Sub ' InitVars

           ''' <summary>
           ''' Defines all sixteen columns in a fixed order. String columns carry a MaxLength, so a
           ''' longer value is rejected when stored in a row. For example, FLAG accepts "A" but
           ''' throws on "AB", and DatVar accepts at most six characters.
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
               Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
               MyBase.Columns.Add(Me.dcChiavePadreDic)

               Me.dcChiavePadreCustom = New System.Data.DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
               Me.dcChiavePadreCustom.MaxLength = 3
               Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
               MyBase.Columns.Add(Me.dcChiavePadreCustom)

               Me.dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
               Me.dcChiaveCustom.MaxLength = 3
               Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
               MyBase.Columns.Add(Me.dcChiaveCustom)

               Me.dcChiaveMov = New System.Data.DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
               Me.dcChiaveMov.MaxLength = 4
               Me.dcChiaveMov.ExtendedProperties.Add("PK", True)
               MyBase.Columns.Add(Me.dcChiaveMov)

               Me.dcCodice = New System.Data.DataColumn("Codice", GetType(System.String), Nothing, System.Data.MappingType.Element)
               Me.dcCodice.MaxLength = 2
               MyBase.Columns.Add(Me.dcCodice)

               Me.dcAnno = New System.Data.DataColumn("Anno", GetType(System.String), Nothing, System.Data.MappingType.Element)
               Me.dcAnno.MaxLength = 4
               MyBase.Columns.Add(Me.dcAnno)

               Me.dcNumero = New System.Data.DataColumn("Numero", GetType(System.String), Nothing, System.Data.MappingType.Element)
               Me.dcNumero.MaxLength = 5
               MyBase.Columns.Add(Me.dcNumero)

               Me.dcArticolo = New System.Data.DataColumn("Articolo", GetType(System.String), Nothing, System.Data.MappingType.Element)
               Me.dcArticolo.MaxLength = 5
               MyBase.Columns.Add(Me.dcArticolo)

               ' Importo is held as Int64, so bridator two row accessors return Long.
               Me.dcImporto = New System.Data.DataColumn("Importo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
               MyBase.Columns.Add(Me.dcImporto)

               Me.dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
               Me.dcSys_NumArc.MaxLength = 3
               MyBase.Columns.Add(Me.dcSys_NumArc)

               ' Sys_Identity is generated by the table unless set explicitly. With seed 1 and
               ' step 1, the first row added gets 1 and the second gets 2. It may not be null.
               Me.dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
               Me.dcSys_Identity.AllowDBNull = False
               Me.dcSys_Identity.AutoIncrement = True
               Me.dcSys_Identity.AutoIncrementSeed = 1
               Me.dcSys_Identity.AutoIncrementStep = 1
               MyBase.Columns.Add(Me.dcSys_Identity)

               ' Sys_NumDic has no default and may not be null. It must be set before the row is
               ' added, or Rows.Add throws NoNullAllowedException.
               Me.dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
               Me.dcSys_NumDic.AllowDBNull = False
               MyBase.Columns.Add(Me.dcSys_NumDic)
               ' The final True makes these five columns the primary key, which also forbids nulls
               ' in them and enables Rows.Find. While constraints are enforced, adding a row whose
               ' five values equal an existing row's throws ConstraintException. Strings compare
               ' by the table's CaseSensitive setting, false by default, so keys differing only in
               ' case count as duplicates. FindByKey depends on this column order.
               Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc760_456", New System.Data.DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_NumArc}, True))

           End Sub

#Region "Proprieta' di colonna ****"

           ''' <summary>
           ''' The column accessors return the cached fields, so they reflect the latest InitClass
           ''' or InitVars and are Nothing for a column the table lacks.
           ''' </summary>
           Public ReadOnly Property FLAGColumn() As System.Data.DataColumn
               Get
                   Return Me.dcFLAG
               End Get
           End Property

           Public ReadOnly Property DatVarColumn() As System.Data.DataColumn
               Get
                   Return Me.dcDatVar
               End Get
           End Property

           Public ReadOnly Property OraVarColumn() As System.Data.DataColumn
               Get
                   Return Me.dcOraVar
               End Get
           End Property

           Public ReadOnly Property FlagEditColumn() As System.Data.DataColumn
               Get
                   Return Me.dcFlagEdit
               End Get
           End Property

           Public ReadOnly Property ChiavePadreDicColumn() As System.Data.DataColumn
               Get
                   Return Me.dcChiavePadreDic
               End Get
           End Property

           Public ReadOnly Property ChiavePadreCustomColumn() As System.Data.DataColumn
               Get
                   Return Me.dcChiavePadreCustom
               End Get
           End Property

           Public ReadOnly Property ChiaveCustomColumn() As System.Data.DataColumn
               Get
                   Return Me.dcChiaveCustom
               End Get
           End Property

           Public ReadOnly Property ChiaveMovColumn() As System.Data.DataColumn
               Get
                   Return Me.dcChiaveMov
               End Get
           End Property

           Public ReadOnly Property CodiceColumn() As System.Data.DataColumn
               Get
                   Return Me.dcCodice
               End Get
           End Property

           Public ReadOnly Property AnnoColumn() As System.Data.DataColumn
               Get
                   Return Me.dcAnno
               End Get
           End Property

           Public ReadOnly Property NumeroColumn() As System.Data.DataColumn
               Get
                   Return Me.dcNumero
               End Get
           End Property

           Public ReadOnly Property ArticoloColumn() As System.Data.DataColumn
               Get
                   Return Me.dcArticolo
               End Get
           End Property

           Public ReadOnly Property ImportoColumn() As System.Data.DataColumn
               Get
                   Return Me.dcImporto
               End Get
           End Property

           Public ReadOnly Property Sys_NumArcColumn() As System.Data.DataColumn
               Get
                   Return Me.dcSys_NumArc
               End Get
           End Property

           Public ReadOnly Property Sys_IdentityColumn() As System.Data.DataColumn
               Get
                   Return Me.dcSys_Identity
               End Get
           End Property

           Public ReadOnly Property Sys_NumDicColumn() As System.Data.DataColumn
               Get
                   Return Me.dcSys_NumDic
               End Get
           End Property

#End Region

		''' <summary>
		''' Counts every row in the collection, including rows marked Deleted whose deletion has not
		''' yet been accepted.
		''' </summary>
		Public ReadOnly Property Count() As Integer
			Get
				Return Me.Rows.Count
			End Get
		End Property

		''' <summary>
		''' Indexes from zero; an index outside 0 to Count - 1 throws from the row collection. The
		''' cast holds because the table builds its rows through NewRowFromBuilder.
		''' </summary>
		Public Default ReadOnly Property Item(ByVal index As Integer) As _760_456Row
			Get
				Return CType(Me.Rows(index), _760_456Row)
			End Get
		End Property

		''' <summary>
		''' The base Clone copies structure without rows into a new instance, so the column fields
		''' must be rebound to that instance's own columns.
		''' </summary>
		Public Overrides Function Clone() As System.Data.DataTable
			Dim cln As _760_456DataTable = CType(MyBase.Clone, _760_456DataTable)
			cln.InitVars()
			Return cln
		End Function ' Clone

		''' <summary>
		''' Returns a detached row. It joins the table only through Add_760_456Row, which is where
		''' the null and key checks run.
		''' </summary>
		Public Function New_760_456Row() As _760_456Row
			Return CType(Me.NewRow(), _760_456Row)
		End Function

		''' <summary>
		''' Rows.Remove drops the row at once instead of leaving it marked Deleted, as Delete would,
		''' so the removal is not recorded as a pending change.
		''' </summary>
		Public Sub Remove_760_456Row(ByVal row As _760_456Row)
			Me.Rows.Remove(row)
		End Sub

		Public Sub Add_760_456Row(ByVal row As _760_456Row)
			Me.Rows.Add(row)
		End Sub

           ''' <summary>
           ''' Yields rows typed as DataRow, each of which can be cast to _760_456Row.
           ''' </summary>
           Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
               Return Me.Rows.GetEnumerator()
           End Function

		''' <summary>
		''' DataTable calls this for each row it creates, which is what makes the casts in Item and
		''' New_760_456Row hold. GetRowType must name the same class.
		''' </summary>
		Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
			Return New _760_456Row(builder)
		End Function

		Protected Overrides Function GetRowType() As System.Type
			Return GetType(_760_456Row)
           End Function


#Region "Cerca per chiavi"
		''' <summary>
		''' Arguments must follow the key order set in InitClass: ChiavePadreDic, ChiavePadreCustom,
		''' ChiaveCustom, ChiaveMov, Sys_NumArc. Returns Nothing when no row matches. Rows.Find
		''' throws MissingPrimaryKeyException if the table has no primary key.
		''' </summary>
		Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _760_456Row
			Return CType(Me.Rows.Find(New [Object]() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}), _760_456Row)
		End Function
#End Region

       End Class
#End Region
#Region "Dichiarazione DataRow _760_456"
	''' <summary>
	''' Typed row whose properties hand each column's current value and the column's name to
	''' base-class getters and setters.
	''' </summary>
	<System.Diagnostics.DebuggerStepThrough()> _
	Public Class _760_456Row
		Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

		''' <summary>
		''' The owning table is stored once, but the columns are looked up through its column
		''' properties on every access. A later InitVars on that table is therefore seen by rows
		''' that already exist.
		''' </summary>
		Private dt760_456 As _760_456DataTable

		Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
			MyBase.New(rb)
			' The owning table is cached when the row is built, so every property reads bridator
			' column through that table's current fields.
			Me.dt760_456 = CType(Me.Table, _760_456DataTable)
		End Sub

		Public Property FLAG() As String
			Get
				Return MyBase.GetFieldString(Me.Item(Me.dt760_456.FLAGColumn),
											 dt760_456.FLAGColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				MyBase.SetField(Me.Item(Me.dt760_456.FLAGColumn), Value,
								dt760_456.FLAGColumn.ColumnName)
			End Set
		End Property

		Public Property DatVar() As String
			Get
				Return MyBase.GetFieldString(Me.Item(Me.dt760_456.DatVarColumn),
											 dt760_456.DatVarColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				MyBase.SetField(Me.Item(Me.dt760_456.DatVarColumn), Value,
								dt760_456.DatVarColumn.ColumnName)
			End Set
		End Property

		Public Property OraVar() As String
			Get
				Return MyBase.GetFieldString(Me.Item(Me.dt760_456.OraVarColumn),
											 dt760_456.OraVarColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				MyBase.SetField(Me.Item(Me.dt760_456.OraVarColumn), Value,
								dt760_456.OraVarColumn.ColumnName)
			End Set
		End Property

		Public Property FlagEdit() As String
			Get
				Return MyBase.GetFieldString(Me.Item(Me.dt760_456.FlagEditColumn),
											 dt760_456.FlagEditColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				MyBase.SetField(Me.Item(Me.dt760_456.FlagEditColumn), Value,
								dt760_456.FlagEditColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' ChiavePadreDic is the first primary-key column, so FindByKey takes its value first, and
		''' a key column may not be null.
		''' </summary>
		Public Property ChiavePadreDic() As String
			Get
				Return MyBase.GetFieldString(Me.Item(Me.dt760_456.ChiavePadreDicColumn),
											 dt760_456.ChiavePadreDicColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				MyBase.SetField(Me.Item(Me.dt760_456.ChiavePadreDicColumn), Value,
								dt760_456.ChiavePadreDicColumn.ColumnName)
			End Set
		End Property

		Public Property ChiavePadreCustom() As String
			Get
				Return MyBase.GetFieldString(Me.Item(Me.dt760_456.ChiavePadreCustomColumn),
											 dt760_456.ChiavePadreCustomColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				MyBase.SetField(Me.Item(Me.dt760_456.ChiavePadreCustomColumn), Value,
								dt760_456.ChiavePadreCustomColumn.ColumnName)
			End Set
		End Property

		Public Property ChiaveCustom() As String
			Get
				Return MyBase.GetFieldString(Me.Item(Me.dt760_456.ChiaveCustomColumn),
											 dt760_456.ChiaveCustomColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				MyBase.SetField(Me.Item(Me.dt760_456.ChiaveCustomColumn), Value,
								dt760_456.ChiaveCustomColumn.ColumnName)
			End Set
		End Property

		Public Property ChiaveMov() As String
			Get
				Return MyBase.GetFieldString(Me.Item(Me.dt760_456.ChiaveMovColumn),
											 dt760_456.ChiaveMovColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				MyBase.SetField(Me.Item(Me.dt760_456.ChiaveMovColumn), Value,
								dt760_456.ChiaveMovColumn.ColumnName)
			End Set
		End Property

		Public Property Codice() As String
			Get
				Return MyBase.GetFieldString(Me.Item(Me.dt760_456.CodiceColumn),
											 dt760_456.CodiceColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				MyBase.SetField(Me.Item(Me.dt760_456.CodiceColumn), Value,
								dt760_456.CodiceColumn.ColumnName)
			End Set
		End Property

		Public Property Anno() As String
			Get
				Return MyBase.GetFieldString(Me.Item(Me.dt760_456.AnnoColumn),
											 dt760_456.AnnoColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				MyBase.SetField(Me.Item(Me.dt760_456.AnnoColumn), Value,
								dt760_456.AnnoColumn.ColumnName)
			End Set
		End Property

		Public Property Numero() As String
			Get
				Return MyBase.GetFieldString(Me.Item(Me.dt760_456.NumeroColumn),
											 dt760_456.NumeroColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				MyBase.SetField(Me.Item(Me.dt760_456.NumeroColumn), Value,
								dt760_456.NumeroColumn.ColumnName)
			End Set
		End Property

		Public Property Articolo() As String
			Get
				Return MyBase.GetFieldString(Me.Item(Me.dt760_456.ArticoloColumn),
											 dt760_456.ArticoloColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				MyBase.SetField(Me.Item(Me.dt760_456.ArticoloColumn), Value,
								dt760_456.ArticoloColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' The parameterless getter behaves as Importo(False); both call GetFieldLong and differ
		''' only in the flag they pass.
		''' </summary>
		Public Property Importo() As Long
			Get
				Return MyBase.GetFieldlong(Me.Item(Me.dt760_456.ImportoColumn),
										   dt760_456.ImportoColumn.ColumnName, False)
			End Get
			Set(ByVal Value As Long)
				MyBase.SetField(Me.Item(Me.dt760_456.ImportoColumn), Value,
								dt760_456.ImportoColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		''' Read-only overload that passes the caller's flag through to GetFieldLong unchanged.
		''' </summary>
		Public ReadOnly Property Importo(ByVal bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldLong(Me.Item(Me.dt760_456.ImportoColumn),
										   dt760_456.ImportoColumn.ColumnName, bolNegative)
			End Get
		End Property
		''' <summary>
		''' Sys_NumArc is the fifth key column, so its value on a row in the table must not complete
		''' a key that another row already has.
		''' </summary>
		Public Property Sys_NumArc() As String
			Get
				Return MyBase.GetFieldString(Me.Item(Me.dt760_456.Sys_NumArcColumn),
											 dt760_456.Sys_NumArcColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				MyBase.SetField(Me.Item(Me.dt760_456.Sys_NumArcColumn), Value,
								dt760_456.Sys_NumArcColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' A value set here replaces the generated one. Sys_Identity is outside the unique key, so
		''' a value repeating another row's is not rejected by any constraint in this table.
		''' </summary>
		Public Property Sys_Identity() As Integer
			Get
				Return MyBase.GetFieldInt(Me.Item(Me.dt760_456.Sys_IdentityColumn),
										  dt760_456.Sys_IdentityColumn.ColumnName)
			End Get
			Set(ByVal Value As Integer)
				MyBase.SetField(Me.Item(Me.dt760_456.Sys_IdentityColumn), Value,
								dt760_456.Sys_IdentityColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Set this on every new row before adding it, since the column has no default and allows
		''' no null.
		''' </summary>
		Public Property Sys_NumDic() As Integer
			Get
				Return MyBase.GetFieldInt(Me.Item(Me.dt760_456.Sys_NumDicColumn),
										  dt760_456.Sys_NumDicColumn.ColumnName)
			End Get
			Set(ByVal Value As Integer)
				MyBase.SetField(Me.Item(Me.dt760_456.Sys_NumDicColumn), Value,
								dt760_456.Sys_NumDicColumn.ColumnName)
			End Set
		End Property

	End Class
#End Region
End Class
