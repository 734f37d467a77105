' Defines a typed ADO.NET DataSet holding one table, 760_077, plus two nested classes: a typed
' table that declares its columns, length limits and composite unique key, and a typed row that
' exposes each column as a property. The dataset's schema is built in one of two ways. A new
' instance builds it in code through InitClass. A deserialized instance rebuilds it from an XML
' schema string, merges that schema in, and then binds the column fields through InitVars.
' InitVars must run only after the columns exist, because every typed row property reads its
' DataColumn from those fields. Row properties pass reads and writes, with the column name, to
' base-class helpers, and three Short setters accept only a fixed list of values.
Imports Bridator.Framework.Base.Serv_DefBase 

''' <summary>
''' Typed dataset wrapping a single 760_077 table. DebuggerStepThrough makes the debugger step over
''' this code rather than into it, so breakpoints inside are the only way to stop here.
''' </summary>
<Serializable(), System.Diagnostics.DebuggerStepThrough()> Public Class ds760_077
	Inherits DataSetBase
#Region " Variable Declarations "
	''' <summary>
	''' Cached reference to the typed table held in Tables. InitClass sets it when building, and
	''' InitVars sets it after deserialization or Clone. It is Nothing if the table is absent.
	''' </summary>
	Private dt760_077 As _760_077DataTable
#End Region
#Region " ds760_077 constructor "
    ''' <summary>
    ''' Builds the schema in code; no XML schema is involved on this path.
    ''' </summary>
    Public Sub New() 
        MyBase.New()
        InitClass()
    End Sub
#End Region
#Region " ds760_077 Deserialization "
	''' <summary>
	''' Deserialization constructor. When the serialized data carries an XML schema, the table is
	''' rebuilt from that schema instead of from InitClass, so column definitions come from the
	''' stream.
	''' </summary>
	Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
		' The schema is stored under the "XmlSchema" key as a string. It is read back as a string,
		' and a Nothing value selects the code-built schema below.
		Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
		If (Not strSchema Is Nothing) Then
			Dim dsTmp As DataSet = New DataSet()
			' The schema is loaded into a throwaway DataSet first, so its table definition can be
			' inspected before anything is added to this instance.
			dsTmp.ReadXmlSchema(New Xml.XmlTextReader(New IO.StringReader(strSchema)))
			' The typed table is created empty by name only, and its columns are still missing at
			' this point. If the schema has no table named 760_077, nothing is added and the later
			' InitVars leaves the field Nothing.
			If (Not dsTmp.Tables("760_077") Is Nothing) Then Me.Tables.Add(New _760_077DataTable(dsTmp.Tables("760_077")))
			Me.DataSetName = dsTmp.DataSetName
			Me.EnforceConstraints = dsTmp.EnforceConstraints
			' Merging with MissingSchemaAction.Add copies the schema's columns and constraints
			' into the typed table of the same name. This step must come before InitVars, which
			' looks the columns up by name.
			Me.Merge(dsTmp, False, Data.MissingSchemaAction.Add)
			' Binds the dataset and column fields now that the merged columns exist.
			InitVars()
		Else
			' With no schema in the stream, the table is built exactly as in the public
			' constructor.
			InitClass()
		End If
		' Runs after either branch so that the table already exists when the base class processes
		' the rest of the serialized data.
		Me.GetSerializationData(info, context)
	End Sub
#End Region
#Region " Initialize base tables and vars "
	''' <summary>
	''' Rebinds the cached table field by name, and then the table's column fields. It is needed
	''' whenever the table was not created through InitClass, which happens in the deserialization
	''' constructor and in Clone.
	''' </summary>
	Friend Sub InitVars()
	' A lookup of a missing name yields Nothing, and CType of Nothing stays Nothing, so an absent
	' table gives a Nothing field rather than an exception.
	dt760_077 = CType(Tables("760_077"), _760_077DataTable)
		' Column binding is skipped when the table is absent, so a later access to _760_077
		' returns Nothing instead of failing here.
		If Not dt760_077 Is Nothing Then dt760_077.InitVars()
	End Sub

	''' <summary>
	''' Builds the schema in code and adds the one typed table to Tables. Its table constructor runs
	''' the table's own InitClass, so columns and the unique key exist before the Add.
	''' </summary>
	Private Sub InitClass()
		Me.DataSetName = "ds760_077"
		' With constraints enforced, the composite unique key declared by the table is checked on
		' every row add or key change.
		Me.EnforceConstraints = True
	dt760_077 = New _760_077DataTable()
      Tables.Add(dt760_077)
   End Sub

#End Region
#Region " Serialization Methods "
	''' <summary>
	''' Returning False stops the DataSet serializer from persisting the Tables collection as a
	''' property. The table is recreated by the constructors instead.
	''' </summary>
	Protected Overrides Function ShouldSerializeTables() As Boolean
		Return False
	End Function

	''' <summary>
	''' Same as for Tables: Relations are not persisted as a property. No relations are declared in
	''' this dataset.
	''' </summary>
	Protected Overrides Function ShouldSerializeRelations() As Boolean
		Return False
	End Function

#End Region
#Region " InvokeInitVars/InvokeInitClass "
   ''' <summary>
   ''' Returns the first table whose runtime type is exactly objtype. The Is comparison on Type
   ''' objects means a base or derived type does not match.
   ''' </summary>
   Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
		For Each tbl As DataTable In Tables
			' With one table in the set, only GetType(_760_077DataTable) finds a result, and any
			' other type reaches the Nothing return.
			If tbl.GetType Is objtype Then Return CType(tbl, DataTableBase)
		Next
		' Nothing signals no match, so callers must check for it.
		Return Nothing
	End Function


#End Region
#Region " 760_077DataTable "

	''' <summary>
	''' Exposes the cached field rather than looking the table up, so its value depends on InitClass
	''' or InitVars having run.
	''' </summary>
	Public ReadOnly Property _760_077() As _760_077DataTable
		Get
			Return dt760_077
		End Get
	End Property

#End Region
	''' <summary>
	''' Copies schema without data and returns the typed clone.
	''' </summary>
	Public Overrides Function Clone() As DataSet
		Dim cln As ds760_077 = CType(MyBase.Clone, ds760_077)
		' Rebinds the clone's table and column fields by name to the objects actually held in the
		' clone's Tables collection, so its properties do not refer to the source's table.
		cln.InitVars()
		Return cln
	End Function
#Region " _760_077DataTable "
	''' <summary>
	''' Typed table for 760_077. It holds one DataColumn field per column, reached through the
	''' *Column properties that the row class uses for every read and write. Enumerating it yields
	''' its rows.
	''' </summary>
	<System.Diagnostics.DebuggerStepThrough()> Public Class _760_077DataTable
		Inherits DataTableBase
		Implements IEnumerable
		''' <summary>
		''' Column fields. InitClass creates them in code, and InitVars finds them by name in
		''' columns that already exist.
		''' </summary>
		Private dcFLAG As DataColumn
		Private dcDatVar As DataColumn
		Private dcOraVar As DataColumn
		Private dcFlagEdit As DataColumn
		Private dcChiavePadreDic As DataColumn
		Private dcChiavePadreCustom As DataColumn
		Private dcChiaveCustom As DataColumn
		Private dcProvenienza As DataColumn
		Private dcS153OrdImm As DataColumn
		Private dcS153Condominio As DataColumn
		Private dcS153CodCom As DataColumn
		Private dcS153TU As DataColumn
		Private dcS153SezUrb As DataColumn
		Private dcS153Foglio As DataColumn
		Private dcS153Part1 As DataColumn
		Private dcS153Part2 As DataColumn
		Private dcS153Sub As DataColumn
		Private dcS154OrdImm As DataColumn
		Private dcS154Condominio As DataColumn
		Private dcS154CodCom As DataColumn
		Private dcS154TU As DataColumn
		Private dcS154SezUrb As DataColumn
		Private dcS154Foglio As DataColumn
		Private dcS154Part1 As DataColumn
		Private dcS154Part2 As DataColumn
		Private dcS154Sub As DataColumn
		Private dcS155OrdImm As DataColumn
		Private dcS155Condominio As DataColumn
		Private dcS155Data As DataColumn
		Private dcS155Serie As DataColumn
		Private dcS155Numero As DataColumn
		Private dcS155Sottonumero As DataColumn
		Private dcS155CodUff_Acc As DataColumn
		Private dcS155Data_Acc As DataColumn
		Private dcS155Numero_Acc As DataColumn
		Private dcS155ProFis_Acc As DataColumn
		Private dcSys_NumArc As DataColumn
		Private dcSys_Identity As DataColumn
		Private dcSys_NumDic As DataColumn
		''' <summary>
		''' Code-built path: columns and the unique key are created by InitClass before the
		''' base-class settings are assigned.
		''' </summary>
		Friend Sub New()
			MyBase.New("760_077")
			Me.InitClass()
			' Fixed values go to base-class settings. The table-copy constructor below assigns the
			' same values but builds no columns.
			Me.NomeDatabase = "BNSTUDIO-2023"
			Me.YearForDbUnico = "2023"
			Me.Schema = ""
			Me.OrdineAggiornamento = 0
			Me.ProgramNs = "lannodor"
		End Sub
		Friend Sub New(ByVal table As DataTable)
			' Only the source table's name is used and no columns are copied. In the
			' deserialization path the columns arrive later through the dataset's Merge, and
			' InitVars must follow that merge.
			MyBase.New(table.TableName)
			Me.NomeDatabase = "BNSTUDIO-2023"
			Me.YearForDbUnico = "2023"
			Me.Schema = ""
			Me.OrdineAggiornamento = 0
			Me.ProgramNs = "lannodor"
		End Sub
		''' <summary>
		''' Called by the dataset after a Merge or Clone, and by this table's Clone. Each field is
		''' assigned by exact column name.
		''' </summary>
		Friend Sub InitVars()
			' Columns are looked up by name. A column missing from the loaded schema leaves bridator
			' field Nothing, and the matching typed property then fails when used.
			dcFLAG = Columns("FLAG")
			dcDatVar = Columns("DatVar")
			dcOraVar = Columns("OraVar")
			dcFlagEdit = Columns("FlagEdit")
			dcChiavePadreDic = Columns("ChiavePadreDic")
			dcChiavePadreCustom = Columns("ChiavePadreCustom")
			dcChiaveCustom = Columns("ChiaveCustom")
			dcProvenienza = Columns("Provenienza")
			dcS153OrdImm = Columns("S153OrdImm")
			dcS153Condominio = Columns("S153Condominio")
			dcS153CodCom = Columns("S153CodCom")
			dcS153TU = Columns("S153TU")
			dcS153SezUrb = Columns("S153SezUrb")
			dcS153Foglio = Columns("S153Foglio")
			dcS153Part1 = Columns("S153Part1")
			dcS153Part2 = Columns("S153Part2")
			dcS153Sub = Columns("S153Sub")
			dcS154OrdImm = Columns("S154OrdImm")
			dcS154Condominio = Columns("S154Condominio")
			dcS154CodCom = Columns("S154CodCom")
			dcS154TU = Columns("S154TU")
			dcS154SezUrb = Columns("S154SezUrb")
			dcS154Foglio = Columns("S154Foglio")
			dcS154Part1 = Columns("S154Part1")
			dcS154Part2 = Columns("S154Part2")
			dcS154Sub = Columns("S154Sub")
			dcS155OrdImm = Columns("S155OrdImm")
			dcS155Condominio = Columns("S155Condominio")
			dcS155Data = Columns("S155Data")
			dcS155Serie = Columns("S155Serie")
			dcS155Numero = Columns("S155Numero")
			dcS155Sottonumero = Columns("S155Sottonumero")
			dcS155CodUff_Acc = Columns("S155CodUff_Acc")
			dcS155Data_Acc = Columns("S155Data_Acc")
			dcS155Numero_Acc = Columns("S155Numero_Acc")
			dcS155ProFis_Acc = Columns("S155ProFis_Acc")
			dcSys_NumArc = Columns("Sys_NumArc")
			dcSys_Identity = Columns("Sys_Identity")
			dcSys_NumDic = Columns("Sys_NumDic")
		End Sub

		''' <summary>
		''' Defines every column in order, with type, MaxLength and null rules, and then the
		''' composite unique key. Column order here sets the column index order in the table.
		''' </summary>
		Private Sub InitClass()
		dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, MappingType.Element)
		' MaxLength makes the DataColumn reject longer strings when a value is set. For example,
		' FLAG accepts "A" but a two-character value raises an exception; DatVar allows up to 6
		' characters.
		dcFLAG.MaxLength = 1
		Columns.Add(dcFLAG)
		dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, MappingType.Element)
		dcDatVar.MaxLength = 6
		Columns.Add(dcDatVar)
		dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, MappingType.Element)
		dcOraVar.MaxLength = 4
		Columns.Add(dcOraVar)
		dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, MappingType.Element)
		dcFlagEdit.MaxLength = 1
		Columns.Add(dcFlagEdit)
		dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(String), Nothing, MappingType.Element)
		dcChiavePadreDic.MaxLength = 4
		' The "PK" extended property is a marker stored on the column for code that reads
		' ExtendedProperties. The three Chiave columns carry it, while Sys_NumArc and Sys_Identity
		' are also in the unique key below without it.
		dcChiavePadreDic.ExtendedProperties.Add("PK", True)
		Columns.Add(dcChiavePadreDic)
		dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(String), Nothing, MappingType.Element)
		dcChiavePadreCustom.MaxLength = 3
		dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
		Columns.Add(dcChiavePadreCustom)
		dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, MappingType.Element)
		dcChiaveCustom.MaxLength = 3
		dcChiaveCustom.ExtendedProperties.Add("PK", True)
		Columns.Add(dcChiaveCustom)
		' Short columns have no MaxLength; their range is that of a 16-bit integer, from -32768 to
		' 32767.
		dcProvenienza = New DataColumn("Provenienza", GetType(Short), Nothing, MappingType.Element)
		Columns.Add(dcProvenienza)
		dcS153OrdImm = New DataColumn("S153OrdImm", GetType(Short), Nothing, MappingType.Element)
		Columns.Add(dcS153OrdImm)
		dcS153Condominio = New DataColumn("S153Condominio", GetType(String), Nothing, MappingType.Element)
		dcS153Condominio.MaxLength = 1
		Columns.Add(dcS153Condominio)
		dcS153CodCom = New DataColumn("S153CodCom", GetType(String), Nothing, MappingType.Element)
		dcS153CodCom.MaxLength = 4
		Columns.Add(dcS153CodCom)
		dcS153TU = New DataColumn("S153TU", GetType(Short), Nothing, MappingType.Element)
		Columns.Add(dcS153TU)
		dcS153SezUrb = New DataColumn("S153SezUrb", GetType(String), Nothing, MappingType.Element)
		dcS153SezUrb.MaxLength = 3
		Columns.Add(dcS153SezUrb)
		dcS153Foglio = New DataColumn("S153Foglio", GetType(String), Nothing, MappingType.Element)
		dcS153Foglio.MaxLength = 5
		Columns.Add(dcS153Foglio)
		dcS153Part1 = New DataColumn("S153Part1", GetType(String), Nothing, MappingType.Element)
		dcS153Part1.MaxLength = 5
		Columns.Add(dcS153Part1)
		dcS153Part2 = New DataColumn("S153Part2", GetType(String), Nothing, MappingType.Element)
		dcS153Part2.MaxLength = 4
		Columns.Add(dcS153Part2)
		dcS153Sub = New DataColumn("S153Sub", GetType(String), Nothing, MappingType.Element)
		dcS153Sub.MaxLength = 4
		Columns.Add(dcS153Sub)
		dcS154OrdImm = New DataColumn("S154OrdImm", GetType(Short), Nothing, MappingType.Element)
		Columns.Add(dcS154OrdImm)
		dcS154Condominio = New DataColumn("S154Condominio", GetType(String), Nothing, MappingType.Element)
		dcS154Condominio.MaxLength = 1
		Columns.Add(dcS154Condominio)
		dcS154CodCom = New DataColumn("S154CodCom", GetType(String), Nothing, MappingType.Element)
		dcS154CodCom.MaxLength = 4
		Columns.Add(dcS154CodCom)
		dcS154TU = New DataColumn("S154TU", GetType(Short), Nothing, MappingType.Element)
		Columns.Add(dcS154TU)
		dcS154SezUrb = New DataColumn("S154SezUrb", GetType(String), Nothing, MappingType.Element)
		dcS154SezUrb.MaxLength = 3
		Columns.Add(dcS154SezUrb)
		dcS154Foglio = New DataColumn("S154Foglio", GetType(String), Nothing, MappingType.Element)
		dcS154Foglio.MaxLength = 5
		Columns.Add(dcS154Foglio)
		dcS154Part1 = New DataColumn("S154Part1", GetType(String), Nothing, MappingType.Element)
		dcS154Part1.MaxLength = 5
		Columns.Add(dcS154Part1)
		dcS154Part2 = New DataColumn("S154Part2", GetType(String), Nothing, MappingType.Element)
		dcS154Part2.MaxLength = 4
		Columns.Add(dcS154Part2)
		dcS154Sub = New DataColumn("S154Sub", GetType(String), Nothing, MappingType.Element)
		dcS154Sub.MaxLength = 4
		Columns.Add(dcS154Sub)
		dcS155OrdImm = New DataColumn("S155OrdImm", GetType(Short), Nothing, MappingType.Element)
		Columns.Add(dcS155OrdImm)
		dcS155Condominio = New DataColumn("S155Condominio", GetType(String), Nothing, MappingType.Element)
		dcS155Condominio.MaxLength = 1
		Columns.Add(dcS155Condominio)
		dcS155Data = New DataColumn("S155Data", GetType(String), Nothing, MappingType.Element)
		dcS155Data.MaxLength = 8
		Columns.Add(dcS155Data)
		dcS155Serie = New DataColumn("S155Serie", GetType(Short), Nothing, MappingType.Element)
		Columns.Add(dcS155Serie)
		dcS155Numero = New DataColumn("S155Numero", GetType(String), Nothing, MappingType.Element)
		dcS155Numero.MaxLength = 6
		Columns.Add(dcS155Numero)
		dcS155Sottonumero = New DataColumn("S155Sottonumero", GetType(String), Nothing, MappingType.Element)
		dcS155Sottonumero.MaxLength = 3
		Columns.Add(dcS155Sottonumero)
		dcS155CodUff_Acc = New DataColumn("S155CodUff_Acc", GetType(String), Nothing, MappingType.Element)
		dcS155CodUff_Acc.MaxLength = 3
		Columns.Add(dcS155CodUff_Acc)
		dcS155Data_Acc = New DataColumn("S155Data_Acc", GetType(String), Nothing, MappingType.Element)
		dcS155Data_Acc.MaxLength = 8
		Columns.Add(dcS155Data_Acc)
		dcS155Numero_Acc = New DataColumn("S155Numero_Acc", GetType(String), Nothing, MappingType.Element)
		dcS155Numero_Acc.MaxLength = 9
		Columns.Add(dcS155Numero_Acc)
		dcS155ProFis_Acc = New DataColumn("S155ProFis_Acc", GetType(String), Nothing, MappingType.Element)
		dcS155ProFis_Acc.MaxLength = 2
		Columns.Add(dcS155ProFis_Acc)
		dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, MappingType.Element)
		dcSys_NumArc.MaxLength = 3
		Columns.Add(dcSys_NumArc)
		' Integer identity column that may not be null.
		dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, MappingType.Element)
		dcSys_Identity.AllowDBNull = false
		' Auto-increment with seed 1 and step 1 gives new rows in a fresh table the values 1, 2, 3
		' and so on, so Sys_Identity normally differs between rows created in the same table.
		dcSys_Identity.AutoIncrement = True
		dcSys_Identity.AutoIncrementSeed = 1
		dcSys_Identity.AutoIncrementStep = 1
		Columns.Add(dcSys_Identity)
		' Sys_NumDic has no default and rejects null, so it must be set before the row is added to
		' the table, or the add fails.
		dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, MappingType.Element)
		dcSys_NumDic.AllowDBNull = false
		Columns.Add(dcSys_NumDic)
		' The True argument makes this constraint the table's primary key over the five columns,
		' in this order. Those columns then cannot be null. With EnforceConstraints on, adding a
		' second row with the same five values raises a ConstraintException. FindByKey depends on
		' this key being set.
		Constraints.Add(New UniqueConstraint("Uqc760_077", New DataColumn(){dcChiavePadreDic,dcChiavePadreCustom,dcChiaveCustom,dcSys_NumArc,dcSys_Identity}, True))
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

		Public ReadOnly Property ProvenienzaColumn() As DataColumn
			Get
				Return dcProvenienza
			End Get
		End Property

		Public ReadOnly Property S153OrdImmColumn() As DataColumn
			Get
				Return dcS153OrdImm
			End Get
		End Property

		Public ReadOnly Property S153CondominioColumn() As DataColumn
			Get
				Return dcS153Condominio
			End Get
		End Property

		Public ReadOnly Property S153CodComColumn() As DataColumn
			Get
				Return dcS153CodCom
			End Get
		End Property

		Public ReadOnly Property S153TUColumn() As DataColumn
			Get
				Return dcS153TU
			End Get
		End Property

		Public ReadOnly Property S153SezUrbColumn() As DataColumn
			Get
				Return dcS153SezUrb
			End Get
		End Property

		Public ReadOnly Property S153FoglioColumn() As DataColumn
			Get
				Return dcS153Foglio
			End Get
		End Property

		Public ReadOnly Property S153Part1Column() As DataColumn
			Get
				Return dcS153Part1
			End Get
		End Property

		Public ReadOnly Property S153Part2Column() As DataColumn
			Get
				Return dcS153Part2
			End Get
		End Property

		Public ReadOnly Property S153SubColumn() As DataColumn
			Get
				Return dcS153Sub
			End Get
		End Property

		Public ReadOnly Property S154OrdImmColumn() As DataColumn
			Get
				Return dcS154OrdImm
			End Get
		End Property

		Public ReadOnly Property S154CondominioColumn() As DataColumn
			Get
				Return dcS154Condominio
			End Get
		End Property

		Public ReadOnly Property S154CodComColumn() As DataColumn
			Get
				Return dcS154CodCom
			End Get
		End Property

		Public ReadOnly Property S154TUColumn() As DataColumn
			Get
				Return dcS154TU
			End Get
		End Property

		Public ReadOnly Property S154SezUrbColumn() As DataColumn
			Get
				Return dcS154SezUrb
			End Get
		End Property

		Public ReadOnly Property S154FoglioColumn() As DataColumn
			Get
				Return dcS154Foglio
			End Get
		End Property

		Public ReadOnly Property S154Part1Column() As DataColumn
			Get
				Return dcS154Part1
			End Get
		End Property

		Public ReadOnly Property S154Part2Column() As DataColumn
			Get
				Return dcS154Part2
			End Get
		End Property

		Public ReadOnly Property S154SubColumn() As DataColumn
			Get
				Return dcS154Sub
			End Get
		End Property

		Public ReadOnly Property S155OrdImmColumn() As DataColumn
			Get
				Return dcS155OrdImm
			End Get
		End Property

		Public ReadOnly Property S155CondominioColumn() As DataColumn
			Get
				Return dcS155Condominio
			End Get
		End Property

		Public ReadOnly Property S155DataColumn() As DataColumn
			Get
				Return dcS155Data
			End Get
		End Property

		Public ReadOnly Property S155SerieColumn() As DataColumn
			Get
				Return dcS155Serie
			End Get
		End Property

		Public ReadOnly Property S155NumeroColumn() As DataColumn
			Get
				Return dcS155Numero
			End Get
		End Property

		Public ReadOnly Property S155SottonumeroColumn() As DataColumn
			Get
				Return dcS155Sottonumero
			End Get
		End Property

		Public ReadOnly Property S155CodUff_AccColumn() As DataColumn
			Get
				Return dcS155CodUff_Acc
			End Get
		End Property

		Public ReadOnly Property S155Data_AccColumn() As DataColumn
			Get
				Return dcS155Data_Acc
			End Get
		End Property

		Public ReadOnly Property S155Numero_AccColumn() As DataColumn
			Get
				Return dcS155Numero_Acc
			End Get
		End Property

		Public ReadOnly Property S155ProFis_AccColumn() As DataColumn
			Get
				Return dcS155ProFis_Acc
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
		''' Row count of the table, the same value as Rows.Count.
		''' </summary>
		Public ReadOnly Property Count() As Integer
			Get
				Return Rows.Count
			End Get
		End Property

		''' <summary>
		''' Index into Rows cast to the typed row. An index outside 0 to Count - 1 raises the
		''' collection's out-of-range exception.
		''' </summary>
		Public Default ReadOnly Property Item(ByVal index As Integer) As _760_077Row
			Get
				Return CType(Rows(index), _760_077Row)
			End Get
		End Property

		''' <summary>
		''' As with the dataset Clone, InitVars rebinds the copied table's column fields to bridator own
		''' columns.
		''' </summary>
		Public Overrides Function Clone() As DataTable
			Dim cln As _760_077DataTable = CType(MyBase.Clone, _760_077DataTable)
			cln.InitVars()
			Return cln
		End Function

		''' <summary>
		''' NewRow builds its row through NewRowFromBuilder, so the cast always succeeds. The row is
		''' detached until Add_760_077Row is called, and Sys_Identity already holds its next
		''' auto-increment value.
		''' </summary>
		Public Function New_760_077Row() As _760_077Row
			Return CType(NewRow, _760_077Row)
		End Function

		''' <summary>
		''' Removes the row from Rows directly rather than marking it deleted, so no Deleted row
		''' state is left for later update processing.
		''' </summary>
		Public Sub Remove_760_077Row(ByVal row As _760_077Row)
			Rows.Remove(row)
		End Sub

		''' <summary>
		''' Adding a row checks the constraints: a null Sys_NumDic, a key combination already
		''' present, or a row that belongs to another table causes an exception and leaves the table
		''' unchanged.
		''' </summary>
		Public Sub Add_760_077Row(ByVal row As _760_077Row)
			Rows.Add(row)
		End Sub

		''' <summary>
		''' Enumerates Rows, so For Each over the table yields DataRow objects that are _760_077Row
		''' instances.
		''' </summary>
		Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
			Return Rows.GetEnumerator()
		End Function

		''' <summary>
		''' Called by DataTable whenever it creates a row, which makes every row of this table a
		''' _760_077Row.
		''' </summary>
		Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
			Return New _760_077Row(builder)
		End Function

		''' <summary>
		''' Tells DataTable the row type used for this table's rows.
		''' </summary>
		Protected Overrides Function GetRowType() As System.Type
			Return GetType(_760_077Row)
		End Function
	''' <summary>
	''' Looks up one row by the five primary key values, which must be given in the constraint's
	''' column order. It returns Nothing when no row matches.
	''' </summary>
	Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_077Row
		' Rows.Find matches against the table's PrimaryKey, which the unique constraint set in
		' InitClass. For example, FindByKey("0001", "A01", "B02", "001", 5) matches only a row
		' with all five of those values.
		Return CType(Rows.Find(New Object(){ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_077Row)
	End Function


	End Class
#End Region
#Region " _760_077Row "
	''' <summary>
	''' Typed row for 760_077. Each property resolves its DataColumn through the cached typed table
	''' and hands the current value and column name to base-class helpers.
	''' </summary>
	<System.Diagnostics.DebuggerStepThrough()> Public Class _760_077Row
		Inherits DataRowBase
		''' <summary>
		''' The owning table, cast once when the row is built so that property accessors avoid
		''' repeated casts.
		''' </summary>
		Private dt760_077 As _760_077DataTable
		Friend Sub New(ByVal rb As DataRowBuilder)
			MyBase.New(rb)
			' The typed table is cached so every property can reach bridator DataColumn directly. The
			' column name is passed along to the base helpers.
			dt760_077 = CType(Me.Table, _760_077DataTable)
		End Sub
		''' <summary>
		''' Getter and setter go through the base-class helpers with the column name; the same
		''' pattern repeats for every String property below.
		''' </summary>
		Public Property FLAG() As String
			Get
				' Me(column) reads the row's current value for that column; a missing column field
				' makes this lookup fail.
				Return GetFieldString(Me(dt760_077.FLAGColumn), dt760_077.FLAGColumn.ColumnName)
			End Get
			Set
				SetField(Me(dt760_077.FLAGColumn), Value, dt760_077.FLAGColumn.ColumnName)
			End Set
		End Property
		Public Property DatVar() As String
			Get
				Return GetFieldString(Me(dt760_077.DatVarColumn), dt760_077.DatVarColumn.ColumnName)
			End Get
			Set
				SetField(Me(dt760_077.DatVarColumn), Value, dt760_077.DatVarColumn.ColumnName)
			End Set
		End Property
		Public Property OraVar() As String
			Get
				Return GetFieldString(Me(dt760_077.OraVarColumn), dt760_077.OraVarColumn.ColumnName)
			End Get
			Set
				SetField(Me(dt760_077.OraVarColumn), Value, dt760_077.OraVarColumn.ColumnName)
			End Set
		End Property
		Public Property FlagEdit() As String
			Get
				Return GetFieldString(Me(dt760_077.FlagEditColumn), dt760_077.FlagEditColumn.ColumnName)
			End Get
			Set
				SetField(Me(dt760_077.FlagEditColumn), Value, dt760_077.FlagEditColumn.ColumnName)
			End Set
		End Property
		Public Property ChiavePadreDic() As String
			Get
				Return GetFieldString(Me(dt760_077.ChiavePadreDicColumn), dt760_077.ChiavePadreDicColumn.ColumnName)
			End Get
			Set
				SetField(Me(dt760_077.ChiavePadreDicColumn), Value, dt760_077.ChiavePadreDicColumn.ColumnName)
			End Set
		End Property
		Public Property ChiavePadreCustom() As String
			Get
				Return GetFieldString(Me(dt760_077.ChiavePadreCustomColumn), dt760_077.ChiavePadreCustomColumn.ColumnName)
			End Get
			Set
				SetField(Me(dt760_077.ChiavePadreCustomColumn), Value, dt760_077.ChiavePadreCustomColumn.ColumnName)
			End Set
		End Property
		Public Property ChiaveCustom() As String
			Get
				Return GetFieldString(Me(dt760_077.ChiaveCustomColumn), dt760_077.ChiaveCustomColumn.ColumnName)
			End Get
			Set
				SetField(Me(dt760_077.ChiaveCustomColumn), Value, dt760_077.ChiaveCustomColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		''' Short properties use GetFieldShort for reads, and their setters use the same SetField
		''' helper as the String properties.
		''' </summary>
		Public Property Provenienza() As Short
			Get
				Return GetFieldShort(Me(dt760_077.ProvenienzaColumn), dt760_077.ProvenienzaColumn.ColumnName)
			End Get
			Set
				SetField(Me(dt760_077.ProvenienzaColumn), Value, dt760_077.ProvenienzaColumn.ColumnName)
			End Set
		End Property
		Public Property S153OrdImm() As Short
			Get
				Return GetFieldShort(Me(dt760_077.S153OrdImmColumn), dt760_077.S153OrdImmColumn.ColumnName)
			End Get
			Set
				SetField(Me(dt760_077.S153OrdImmColumn), Value, dt760_077.S153OrdImmColumn.ColumnName)
			End Set
		End Property
		Public Property S153Condominio() As String
			Get
				Return GetFieldString(Me(dt760_077.S153CondominioColumn), dt760_077.S153CondominioColumn.ColumnName)
			End Get
			Set
				SetField(Me(dt760_077.S153CondominioColumn), Value, dt760_077.S153CondominioColumn.ColumnName)
			End Set
		End Property
		Public Property S153CodCom() As String
			Get
				Return GetFieldString(Me(dt760_077.S153CodComColumn), dt760_077.S153CodComColumn.ColumnName)
			End Get
			Set
				SetField(Me(dt760_077.S153CodComColumn), Value, dt760_077.S153CodComColumn.ColumnName)
			End Set
		End Property
		Public Property S153TU() As Short
			Get
				Return GetFieldShort(Me(dt760_077.S153TUColumn), dt760_077.S153TUColumn.ColumnName)
			End Get
			Set
				' The check is a substring test on the decimal text of Value, and it accepts only
				' 0, 1 or 2. For example, 2 gives "2", which is found; 3 gives "3", which is not;
				' -1 gives "-1", which is not; and 12 gives "12", which is not found because the
				' digits in "0|1|2" are separated by "|".
				If Not "0|1|2".Contains(Value.ToString) Then
					' A rejected value shows a message box and Exit Property returns before
					' SetField, so the field keeps its old value and the caller receives no
					' exception.
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S153TU della tabella 760_077",Value.ToString))
					Exit Property
				End If
				' Reached only for an accepted value.
				SetField(Me(dt760_077.S153TUColumn), Value, dt760_077.S153TUColumn.ColumnName)
			End Set
		End Property
		Public Property S153SezUrb() As String
			Get
				Return GetFieldString(Me(dt760_077.S153SezUrbColumn), dt760_077.S153SezUrbColumn.ColumnName)
			End Get
			Set
				SetField(Me(dt760_077.S153SezUrbColumn), Value, dt760_077.S153SezUrbColumn.ColumnName)
			End Set
		End Property
		Public Property S153Foglio() As String
			Get
				Return GetFieldString(Me(dt760_077.S153FoglioColumn), dt760_077.S153FoglioColumn.ColumnName)
			End Get
			Set
				SetField(Me(dt760_077.S153FoglioColumn), Value, dt760_077.S153FoglioColumn.ColumnName)
			End Set
		End Property
		Public Property S153Part1() As String
			Get
				Return GetFieldString(Me(dt760_077.S153Part1Column), dt760_077.S153Part1Column.ColumnName)
			End Get
			Set
				SetField(Me(dt760_077.S153Part1Column), Value, dt760_077.S153Part1Column.ColumnName)
			End Set
		End Property
		Public Property S153Part2() As String
			Get
				Return GetFieldString(Me(dt760_077.S153Part2Column), dt760_077.S153Part2Column.ColumnName)
			End Get
			Set
				SetField(Me(dt760_077.S153Part2Column), Value, dt760_077.S153Part2Column.ColumnName)
			End Set
		End Property
		Public Property S153Sub() As String
			Get
				Return GetFieldString(Me(dt760_077.S153SubColumn), dt760_077.S153SubColumn.ColumnName)
			End Get
			Set
				SetField(Me(dt760_077.S153SubColumn), Value, dt760_077.S153SubColumn.ColumnName)
			End Set
		End Property
		Public Property S154OrdImm() As Short
			Get
				Return GetFieldShort(Me(dt760_077.S154OrdImmColumn), dt760_077.S154OrdImmColumn.ColumnName)
			End Get
			Set
				SetField(Me(dt760_077.S154OrdImmColumn), Value, dt760_077.S154OrdImmColumn.ColumnName)
			End Set
		End Property
		Public Property S154Condominio() As String
			Get
				Return GetFieldString(Me(dt760_077.S154CondominioColumn), dt760_077.S154CondominioColumn.ColumnName)
			End Get
			Set
				SetField(Me(dt760_077.S154CondominioColumn), Value, dt760_077.S154CondominioColumn.ColumnName)
			End Set
		End Property
		Public Property S154CodCom() As String
			Get
				Return GetFieldString(Me(dt760_077.S154CodComColumn), dt760_077.S154CodComColumn.ColumnName)
			End Get
			Set
				SetField(Me(dt760_077.S154CodComColumn), Value, dt760_077.S154CodComColumn.ColumnName)
			End Set
		End Property
		Public Property S154TU() As Short
			Get
				Return GetFieldShort(Me(dt760_077.S154TUColumn), dt760_077.S154TUColumn.ColumnName)
			End Get
			Set
				' Same rule as S153TU: only 0, 1 or 2 pass the substring test on the value's text.
				If Not "0|1|2".Contains(Value.ToString) Then
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S154TU della tabella 760_077",Value.ToString))
					Exit Property
				End If
				SetField(Me(dt760_077.S154TUColumn), Value, dt760_077.S154TUColumn.ColumnName)
			End Set
		End Property
		Public Property S154SezUrb() As String
			Get
				Return GetFieldString(Me(dt760_077.S154SezUrbColumn), dt760_077.S154SezUrbColumn.ColumnName)
			End Get
			Set
				SetField(Me(dt760_077.S154SezUrbColumn), Value, dt760_077.S154SezUrbColumn.ColumnName)
			End Set
		End Property
		Public Property S154Foglio() As String
			Get
				Return GetFieldString(Me(dt760_077.S154FoglioColumn), dt760_077.S154FoglioColumn.ColumnName)
			End Get
			Set
				SetField(Me(dt760_077.S154FoglioColumn), Value, dt760_077.S154FoglioColumn.ColumnName)
			End Set
		End Property
		Public Property S154Part1() As String
			Get
				Return GetFieldString(Me(dt760_077.S154Part1Column), dt760_077.S154Part1Column.ColumnName)
			End Get
			Set
				SetField(Me(dt760_077.S154Part1Column), Value, dt760_077.S154Part1Column.ColumnName)
			End Set
		End Property
		Public Property S154Part2() As String
			Get
				Return GetFieldString(Me(dt760_077.S154Part2Column), dt760_077.S154Part2Column.ColumnName)
			End Get
			Set
				SetField(Me(dt760_077.S154Part2Column), Value, dt760_077.S154Part2Column.ColumnName)
			End Set
		End Property
		Public Property S154Sub() As String
			Get
				Return GetFieldString(Me(dt760_077.S154SubColumn), dt760_077.S154SubColumn.ColumnName)
			End Get
			Set
				SetField(Me(dt760_077.S154SubColumn), Value, dt760_077.S154SubColumn.ColumnName)
			End Set
		End Property
		Public Property S155OrdImm() As Short
			Get
				Return GetFieldShort(Me(dt760_077.S155OrdImmColumn), dt760_077.S155OrdImmColumn.ColumnName)
			End Get
			Set
				SetField(Me(dt760_077.S155OrdImmColumn), Value, dt760_077.S155OrdImmColumn.ColumnName)
			End Set
		End Property
		Public Property S155Condominio() As String
			Get
				Return GetFieldString(Me(dt760_077.S155CondominioColumn), dt760_077.S155CondominioColumn.ColumnName)
			End Get
			Set
				SetField(Me(dt760_077.S155CondominioColumn), Value, dt760_077.S155CondominioColumn.ColumnName)
			End Set
		End Property
		Public Property S155Data() As String
			Get
				Return GetFieldString(Me(dt760_077.S155DataColumn), dt760_077.S155DataColumn.ColumnName)
			End Get
			Set
				SetField(Me(dt760_077.S155DataColumn), Value, dt760_077.S155DataColumn.ColumnName)
			End Set
		End Property
		Public Property S155Serie() As Short
			Get
				Return GetFieldShort(Me(dt760_077.S155SerieColumn), dt760_077.S155SerieColumn.ColumnName)
			End Get
			Set
				' Allowed values are 0 to 5. For example, 4 gives "4", which is found and stored,
				' while 6 gives "6", which shows the message box and leaves the field unchanged;
				' two-digit values never match because every pair of adjacent characters contains
				' "|".
				If Not "0|1|2|3|4|5".Contains(Value.ToString) Then
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S155Serie della tabella 760_077",Value.ToString))
					Exit Property
				End If
				SetField(Me(dt760_077.S155SerieColumn), Value, dt760_077.S155SerieColumn.ColumnName)
			End Set
		End Property
		Public Property S155Numero() As String
			Get
				Return GetFieldString(Me(dt760_077.S155NumeroColumn), dt760_077.S155NumeroColumn.ColumnName)
			End Get
			Set
				SetField(Me(dt760_077.S155NumeroColumn), Value, dt760_077.S155NumeroColumn.ColumnName)
			End Set
		End Property
		Public Property S155Sottonumero() As String
			Get
				Return GetFieldString(Me(dt760_077.S155SottonumeroColumn), dt760_077.S155SottonumeroColumn.ColumnName)
			End Get
			Set
				SetField(Me(dt760_077.S155SottonumeroColumn), Value, dt760_077.S155SottonumeroColumn.ColumnName)
			End Set
		End Property
		Public Property S155CodUff_Acc() As String
			Get
				Return GetFieldString(Me(dt760_077.S155CodUff_AccColumn), dt760_077.S155CodUff_AccColumn.ColumnName)
			End Get
			Set
				SetField(Me(dt760_077.S155CodUff_AccColumn), Value, dt760_077.S155CodUff_AccColumn.ColumnName)
			End Set
		End Property
		Public Property S155Data_Acc() As String
			Get
				Return GetFieldString(Me(dt760_077.S155Data_AccColumn), dt760_077.S155Data_AccColumn.ColumnName)
			End Get
			Set
				SetField(Me(dt760_077.S155Data_AccColumn), Value, dt760_077.S155Data_AccColumn.ColumnName)
			End Set
		End Property
		Public Property S155Numero_Acc() As String
			Get
				Return GetFieldString(Me(dt760_077.S155Numero_AccColumn), dt760_077.S155Numero_AccColumn.ColumnName)
			End Get
			Set
				SetField(Me(dt760_077.S155Numero_AccColumn), Value, dt760_077.S155Numero_AccColumn.ColumnName)
			End Set
		End Property
		Public Property S155ProFis_Acc() As String
			Get
				Return GetFieldString(Me(dt760_077.S155ProFis_AccColumn), dt760_077.S155ProFis_AccColumn.ColumnName)
			End Get
			Set
				SetField(Me(dt760_077.S155ProFis_AccColumn), Value, dt760_077.S155ProFis_AccColumn.ColumnName)
			End Set
		End Property
		Public Property Sys_NumArc() As String
			Get
				Return GetFieldString(Me(dt760_077.Sys_NumArcColumn), dt760_077.Sys_NumArcColumn.ColumnName)
			End Get
			Set
				SetField(Me(dt760_077.Sys_NumArcColumn), Value, dt760_077.Sys_NumArcColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		''' Integer properties use GetFieldInt. Sys_Identity is part of the primary key, so setting
		''' it to a value another row already has with the same other key values raises a constraint
		''' error while the row is in the table.
		''' </summary>
		Public Property Sys_Identity() As Integer
			Get
				Return GetFieldInt(Me(dt760_077.Sys_IdentityColumn), dt760_077.Sys_IdentityColumn.ColumnName)
			End Get
			Set
				SetField(Me(dt760_077.Sys_IdentityColumn), Value, dt760_077.Sys_IdentityColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		''' Sys_NumDic rejects null at the column level, so a row needs this value set before it is
		''' added to the table.
		''' </summary>
		Public Property Sys_NumDic() As Integer
			Get
				Return GetFieldInt(Me(dt760_077.Sys_NumDicColumn), dt760_077.Sys_NumDicColumn.ColumnName)
			End Get
			Set
				SetField(Me(dt760_077.Sys_NumDicColumn), Value, dt760_077.Sys_NumDicColumn.ColumnName)
			End Set
		End Property
	End Class
#End Region
End Class
