' Defines a typed ADO.NET DataSet with one table, "760_482", plus the strongly typed table and row
' classes nested inside it. The DataSet builds its schema with InitClass, or on deserialization
' from an embedded XML schema, and then caches the table and its column objects through InitVars.
' The table class declares every column, its length limits and a six-column primary key. The row
' class exposes each column as a typed property whose reads and writes go through the helpers of
' DataRowBase. Any path that replaces the table or its columns, such as deserialization or Clone,
' must call InitVars afterwards so the cached fields point at the live objects.
Option Explicit On
Option Strict On

''' <summary>
''' Typed DataSet that holds one table, "760_482". Callers reach it through the _760_482
''' property and bridator typed rows instead of indexing Tables by name.
''' </summary>
<Serializable(), DebuggerStepThrough()> _
Public Class ds760_482
	Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

	'dichiarazione delle variabili con l'anteprima degli oggetti tabella
	Private dt760_482 As _760_482DataTable

	''' <summary>
	''' Parameterless constructor used for a fresh, empty DataSet. InitClass creates the table and
	''' its columns, so the dt760_482 field is set as soon as construction returns.
	''' </summary>
	Public Sub New()
		MyBase.New()

		InitClass()
	End Sub

	''' <summary>
	''' Deserialization constructor. It takes one of two paths depending on whether the stream
	''' carries an "XmlSchema" entry, and both paths must leave dt760_482 pointing at a table named
	''' "760_482" before the data is read by GetSerializationData.
	''' </summary>
	Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, _
		ByVal context As System.Runtime.Serialization.StreamingContext)
		MyBase.New()

		' A missing or null "XmlSchema" value yields Nothing here, and that selects the plain
		' InitClass path below instead of schema loading.
		Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)

		If Not strSchema Is Nothing Then
			' We really need to be reading in an old DataSet and upgrading it
			' Load the DataSet's schema.
			Dim ds As DataSet = New System.Data.DataSet()
			' Loads only the schema into a temporary DataSet. No rows are read here; row data is
			' restored later by GetSerializationData.
			ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))

			' Add all of the tables from the old DataSet
			If Not ds.Tables("760_482") Is Nothing Then _
				Me.Tables.Add(New _760_482DataTable(ds.Tables("760_482")))

			' Copies the name and constraint setting from the serialized schema, so a stream saved
			' with EnforceConstraints off keeps it off after loading.
			Me.DataSetName = ds.DataSetName
			Me.EnforceConstraints = ds.EnforceConstraints

			' Merge the DataSet in, this should remove the stream to bootstrap us
			Merge(ds, False, System.Data.MissingSchemaAction.Add)

			' Initialize our variables before move on....
			InitVars()
		Else
			' Standard binary load
			InitClass()
		End If

		' Runs on both branches and fills the tables from the serialization info. It must come
		' after the table exists and InitVars has bound the column fields, or the loaded rows
		' would have no matching typed table.
		GetSerializationData(info, context)
	End Sub

	''' <summary>
	''' Rebinds the cached table field to whatever table named "760_482" is currently in Tables,
	''' then lets that table rebind its own column fields. Deserialization and Clone call it after
	''' the underlying table objects have been replaced.
	''' </summary>
	Friend Sub InitVars()
		' The cast yields Nothing when no table of that name exists. It throws if a table with
		' that name exists but is a plain DataTable rather than _760_482DataTable.
		dt760_482 = CType(Me.Tables("760_482"), _760_482DataTable)

		' Guards the case where the serialized schema had no "760_482" table, which leaves the
		' DataSet without it and the _760_482 property returning Nothing.
		If dt760_482 Is Nothing = False Then _
			dt760_482.InitVars()
	End Sub

	''' <summary>
	''' Builds the schema from scratch: one table with all bridator columns and bridator key constraint.
	''' </summary>
	Private Sub InitClass()
		Me.DataSetName = "ds760_482"
		' With constraints enforced, the six-column unique key declared by the table is checked on
		' every Rows.Add and edit. A duplicate key raises a ConstraintException at that point, not
		' later.
		Me.EnforceConstraints = True

		'dt760_482
		dt760_482 = New _760_482DataTable()
		' Adding the table to Tables is what makes it reachable by name, which InitVars and
		' GetTabellaByType both depend on.
		Me.Tables.Add(dt760_482)
	End Sub

	''' <summary>
	''' Returning False tells designers and serializers that consult this method not to write Tables
	''' out as a property. The constructor rebuilds the schema through InitClass instead.
	''' </summary>
	Protected Overrides Function ShouldSerializeTables() As Boolean
		Return False
	End Function

	''' <summary>
	''' Same reasoning as ShouldSerializeTables. There are no relations in this DataSet anyway, so
	''' nothing is lost.
	''' </summary>
	Protected Overrides Function ShouldSerializeRelations() As Boolean
		Return False
	End Function

	''' <summary>
	''' Returns the first table whose runtime type equals objtype exactly. A base type does not
	''' match, so passing GetType(DataTableBase) returns Nothing, while GetType(_760_482DataTable)
	''' returns the single table.
	''' </summary>
	Public Overloads Function GetTabellaByType(ByVal objtype As System.Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
		For Each objDt As DataTable In Me.Tables
			' The cast to DataTableBase succeeds for _760_482DataTable, since that class inherits
			' DataTableBase.
			If objDt.GetType.Equals(objtype) = True Then Return CType(objDt, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
		Next

		' Ritorno nothing
		Return Nothing
	End Function

	''' <summary>
	''' Returns the table cached by InitClass or InitVars. After deserialization without that table
	''' in the schema, this is Nothing.
	''' </summary>
	Public ReadOnly Property _760_482() As _760_482DataTable
		Get
			Return Me.dt760_482
		End Get
	End Property

	''' <summary>
	''' Produces a schema-only copy of the same typed DataSet, without rows.
	''' </summary>
	Public Overrides Function Clone() As System.Data.DataSet
		' The base clone builds a new instance of this type and copies the schema into it. The
		' table objects it ends up holding are not necessarily the ones its constructor cached.
		Dim cln As ds760_482 = CType(MyBase.Clone, ds760_482)
		' Rebinds the clone's cached table and column fields to the clone's own tables. Without
		' this, the _760_482 property of the clone could refer to a table that is not in the
		' clone's Tables.
		cln.InitVars()

		Return cln
	End Function

	' 760_482 class
	<DebuggerStepThrough()> _
	Public Class _760_482DataTable
		Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
		Implements System.Collections.IEnumerable

		'dichiarazione delle variabili con l'anteprima delle colonne
		Private dcFLAG As System.Data.DataColumn
		Private dcDatVar As System.Data.DataColumn
		Private dcOraVar As System.Data.DataColumn
		Private dcFlagEdit As System.Data.DataColumn
		Private dcChiavePadreDic As System.Data.DataColumn
		Private dcChiavePadreCustom As System.Data.DataColumn
		Private dcChiaveCustom As System.Data.DataColumn
		Private dcChiaveMov As System.Data.DataColumn
		Private dcCheckRigo As System.Data.DataColumn
		Private dcRigo As System.Data.DataColumn
		Private dcImportoRedditi As System.Data.DataColumn
		Private dcImportoPDSCredito As System.Data.DataColumn
		Private dcILIN_Dest As System.Data.DataColumn
		Private dcIP_Dest As System.Data.DataColumn
		Private dcImportoPDSAmount As System.Data.DataColumn
		Private dcImportoPDSRecAmount As System.Data.DataColumn
		Private dcTipoNorma As System.Data.DataColumn
		Private dcAnno As System.Data.DataColumn
		Private dcNumero As System.Data.DataColumn
		Private dcArticolo As System.Data.DataColumn
		Private dcEstensione As System.Data.DataColumn
		Private dcComma_Num As System.Data.DataColumn
		Private dcComma_Est As System.Data.DataColumn
		Private dcComma_Let As System.Data.DataColumn
		Private dcCodAtt As System.Data.DataColumn
		Private dcSettore As System.Data.DataColumn
		Private dcDataIni As System.Data.DataColumn
		Private dcDataFin As System.Data.DataColumn
		Private dcTipologiaCosti As System.Data.DataColumn
		Private dcSys_NumArc As System.Data.DataColumn
		Private dcSys_Identity As System.Data.DataColumn
		Private dcSys_NumDic As System.Data.DataColumn


		''' <summary>
		''' Constructor for a table built from scratch. InitClass adds all columns and the key
		''' before the base properties are assigned, so the table is complete on return.
		''' </summary>
		Friend Sub New()
			MyBase.New("760_482")

			InitClass()
			' The database, year, schema, update order and namespace values are stored in
			' DataTableBase properties. Both constructors assign the same values, so a table built
			' either way carries the same settings.
			NomeDatabase = "BNSTUDIO-2023"
			YearForDbUnico = "2023"
			Schema = ""
			OrdineAggiornamento = 0
			ProgramNs = "lannodor"
		End Sub

		''' <summary>
		''' Constructor used while upgrading a deserialized schema. It takes only the name of the
		''' given table and does not call InitClass, so the table starts without columns. Its
		''' columns arrive through the later Merge with MissingSchemaAction.Add, which is why
		''' InitVars runs only after that merge.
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
		''' Looks columns up by name. A column missing from the table leaves bridator field Nothing,
		''' and the matching row property then fails when used.
		''' </summary>
		Friend Sub InitVars()
			' Any rename of a column in InitClass must be matched here, because lookup is by exact
			' column name.
			Me.dcFLAG = MyBase.Columns("FLAG")
			Me.dcDatVar = MyBase.Columns("DatVar")
			Me.dcOraVar = MyBase.Columns("OraVar")
			Me.dcFlagEdit = MyBase.Columns("FlagEdit")
			Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
			Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
			Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
			Me.dcChiaveMov = MyBase.Columns("ChiaveMov")
			Me.dcCheckRigo = MyBase.Columns("CheckRigo")
			Me.dcRigo = MyBase.Columns("Rigo")
			Me.dcImportoRedditi = MyBase.Columns("ImportoRedditi")
			Me.dcImportoPDSCredito = MyBase.Columns("ImportoPDSCredito")
			Me.dcILIN_Dest = MyBase.Columns("ILIN_Dest")
			Me.dcIP_Dest = MyBase.Columns("IP_Dest")
			Me.dcImportoPDSAmount = MyBase.Columns("ImportoPDSAmount")
			Me.dcImportoPDSRecAmount = MyBase.Columns("ImportoPDSRecAmount")
			Me.dcTipoNorma = MyBase.Columns("TipoNorma")
			Me.dcAnno = MyBase.Columns("Anno")
			Me.dcNumero = MyBase.Columns("Numero")
			Me.dcArticolo = MyBase.Columns("Articolo")
			Me.dcEstensione = MyBase.Columns("Estensione")
			Me.dcComma_Num = MyBase.Columns("Comma_Num")
			Me.dcComma_Est = MyBase.Columns("Comma_Est")
			Me.dcComma_Let = MyBase.Columns("Comma_Let")
			Me.dcCodAtt = MyBase.Columns("CodAtt")
			Me.dcSettore = MyBase.Columns("Settore")
			Me.dcDataIni = MyBase.Columns("DataIni")
			Me.dcDataFin = MyBase.Columns("DataFin")
			Me.dcTipologiaCosti = MyBase.Columns("TipologiaCosti")
			Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
			Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
			Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
		End Sub

		''' <summary>
		''' Creates the 32 columns in a fixed order and finishes with a unique constraint over
		''' ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc and Sys_Identity.
		''' Its last argument True marks it as the primary key, which is what Rows.Find in FindByKey
		''' needs, and it also makes those six columns refuse DBNull.
		''' </summary>
		Private Sub InitClass()
			'dcFLAG
			dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
			' For string columns, MaxLength is enforced by ADO.NET when a value is stored.
			' Assigning "AB" to this one-character column throws instead of truncating, and the
			' same applies to every MaxLength set below.
			dcFLAG.MaxLength = 1
			MyBase.Columns.Add(dcFLAG)

			'dcDatVar
			dcDatVar = New System.Data.DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcDatVar.MaxLength = 6
			MyBase.Columns.Add(dcDatVar)

			'dcOraVar
			dcOraVar = New System.Data.DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcOraVar.MaxLength = 4
			MyBase.Columns.Add(dcOraVar)

			'dcFlagEdit
			dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcFlagEdit.MaxLength = 1
			MyBase.Columns.Add(dcFlagEdit)

			'dcChiavePadreDic
			dcChiavePadreDic = New System.Data.DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcChiavePadreDic.MaxLength = 4
			' The "PK" marker is stored only as extended metadata on this column and does not
			' create a key by itself. The actual key is the unique constraint added at the end of
			' InitClass.
			dcChiavePadreDic.ExtendedProperties.Add("PK", True)
			MyBase.Columns.Add(dcChiavePadreDic)

			'dcChiavePadreCustom
			dcChiavePadreCustom = New System.Data.DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcChiavePadreCustom.MaxLength = 3
			dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
			MyBase.Columns.Add(dcChiavePadreCustom)

			'dcChiaveCustom
			dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcChiaveCustom.MaxLength = 3
			dcChiaveCustom.ExtendedProperties.Add("PK", True)
			MyBase.Columns.Add(dcChiaveCustom)

			'dcChiaveMov
			dcChiaveMov = New System.Data.DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcChiaveMov.MaxLength = 4
			dcChiaveMov.ExtendedProperties.Add("PK", True)
			MyBase.Columns.Add(dcChiaveMov)

			'dcCheckRigo
			dcCheckRigo = New System.Data.DataColumn("CheckRigo", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcCheckRigo.MaxLength = 1
			MyBase.Columns.Add(dcCheckRigo)

			'dcRigo
			dcRigo = New System.Data.DataColumn("Rigo", GetType(System.String), Nothing, System.Data.MappingType.Element)
			' Rigo is the widest text column, with 85 characters; every other string column here
			' allows 8 or fewer.
			dcRigo.MaxLength = 85
			MyBase.Columns.Add(dcRigo)

			'dcImportoRedditi
			dcImportoRedditi = New System.Data.DataColumn("ImportoRedditi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
			' Decimal columns have no MaxLength, and nothing in the schema limits their range.
			' They stay DBNull until assigned, because no default value is set.
			MyBase.Columns.Add(dcImportoRedditi)

			'dcImportoPDSCredito
			dcImportoPDSCredito = New System.Data.DataColumn("ImportoPDSCredito", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcImportoPDSCredito)

			'dcILIN_Dest
			dcILIN_Dest = New System.Data.DataColumn("ILIN_Dest", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcILIN_Dest.MaxLength = 3
			MyBase.Columns.Add(dcILIN_Dest)

			'dcIP_Dest
			dcIP_Dest = New System.Data.DataColumn("IP_Dest", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcIP_Dest.MaxLength = 3
			MyBase.Columns.Add(dcIP_Dest)

			'dcImportoPDSAmount
			dcImportoPDSAmount = New System.Data.DataColumn("ImportoPDSAmount", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcImportoPDSAmount)

			'dcImportoPDSRecAmount
			dcImportoPDSRecAmount = New System.Data.DataColumn("ImportoPDSRecAmount", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcImportoPDSRecAmount)

			'dcTipoNorma
			dcTipoNorma = New System.Data.DataColumn("TipoNorma", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			' Int16 columns hold values from -32768 to 32767. Assigning a larger number through
			' the row property's Int16 setter fails before it reaches the row.
			MyBase.Columns.Add(dcTipoNorma)

			'dcAnno
			dcAnno = New System.Data.DataColumn("Anno", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcAnno.MaxLength = 4
			MyBase.Columns.Add(dcAnno)

			'dcNumero
			dcNumero = New System.Data.DataColumn("Numero", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcNumero.MaxLength = 5
			MyBase.Columns.Add(dcNumero)

			'dcArticolo
			dcArticolo = New System.Data.DataColumn("Articolo", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcArticolo.MaxLength = 5
			MyBase.Columns.Add(dcArticolo)

			'dcEstensione
			dcEstensione = New System.Data.DataColumn("Estensione", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcEstensione)

			'dcComma_Num
			dcComma_Num = New System.Data.DataColumn("Comma_Num", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcComma_Num.MaxLength = 5
			MyBase.Columns.Add(dcComma_Num)

			'dcComma_Est
			dcComma_Est = New System.Data.DataColumn("Comma_Est", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcComma_Est)

			'dcComma_Let
			dcComma_Let = New System.Data.DataColumn("Comma_Let", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcComma_Let.MaxLength = 5
			MyBase.Columns.Add(dcComma_Let)

			'dcCodAtt
			dcCodAtt = New System.Data.DataColumn("CodAtt", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcCodAtt.MaxLength = 6
			MyBase.Columns.Add(dcCodAtt)

			'dcSettore
			dcSettore = New System.Data.DataColumn("Settore", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcSettore)

			'dcDataIni
			dcDataIni = New System.Data.DataColumn("DataIni", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcDataIni.MaxLength = 8
			MyBase.Columns.Add(dcDataIni)

			'dcDataFin
			dcDataFin = New System.Data.DataColumn("DataFin", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcDataFin.MaxLength = 8
			MyBase.Columns.Add(dcDataFin)

			'dcTipologiaCosti
			dcTipologiaCosti = New System.Data.DataColumn("TipologiaCosti", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcTipologiaCosti)

			'dcSys_NumArc
			dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcSys_NumArc.MaxLength = 3
			MyBase.Columns.Add(dcSys_NumArc)

			'dcSys_Identity
			dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			' AllowDBNull is False and Sys_Identity is part of the key, so every row needs a value
			' here. The auto-increment below supplies one per new row.
			dcSys_Identity.AllowDBNull = False
			dcSys_Identity.AutoIncrement = True
			' With seed 1 and step 1, the rows created in this table receive 1, 2, 3 and so on.
			' This keeps the six-column key distinct even when the other five key values repeat.
			dcSys_Identity.AutoIncrementSeed = 1
			dcSys_Identity.AutoIncrementStep = 1
			MyBase.Columns.Add(dcSys_Identity)

			'dcSys_NumDic
			dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			' Sys_NumDic must be set before the row is added, because it has no default and
			' refuses DBNull, and unlike Sys_Identity it is not generated automatically.
			dcSys_NumDic.AllowDBNull = False
			MyBase.Columns.Add(dcSys_NumDic)


			'constraint
			MyBase.Constraints.Add(New System.Data.UniqueConstraint("Uqc760_482", New System.Data.DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcChiaveMov, dcSys_NumArc, dcSys_Identity}, True))
		End Sub


		' Public properties for each column
		Public ReadOnly Property FLAGColumn() As System.Data.DataColumn
			Get
				' Each ...Column property returns the column object cached by InitClass or
				' InitVars. The row properties read these through the table, so a Nothing field
				' here makes the matching row property fail.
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

		Public ReadOnly Property ChiaveMovColumn() As System.Data.DataColumn
			Get
				Return dcChiaveMov
			End Get
		End Property

		Public ReadOnly Property CheckRigoColumn() As System.Data.DataColumn
			Get
				Return dcCheckRigo
			End Get
		End Property

		Public ReadOnly Property RigoColumn() As System.Data.DataColumn
			Get
				Return dcRigo
			End Get
		End Property

		Public ReadOnly Property ImportoRedditiColumn() As System.Data.DataColumn
			Get
				Return dcImportoRedditi
			End Get
		End Property

		Public ReadOnly Property ImportoPDSCreditoColumn() As System.Data.DataColumn
			Get
				Return dcImportoPDSCredito
			End Get
		End Property

		Public ReadOnly Property ILIN_DestColumn() As System.Data.DataColumn
			Get
				Return dcILIN_Dest
			End Get
		End Property

		Public ReadOnly Property IP_DestColumn() As System.Data.DataColumn
			Get
				Return dcIP_Dest
			End Get
		End Property

		Public ReadOnly Property ImportoPDSAmountColumn() As System.Data.DataColumn
			Get
				Return dcImportoPDSAmount
			End Get
		End Property

		Public ReadOnly Property ImportoPDSRecAmountColumn() As System.Data.DataColumn
			Get
				Return dcImportoPDSRecAmount
			End Get
		End Property

		Public ReadOnly Property TipoNormaColumn() As System.Data.DataColumn
			Get
				Return dcTipoNorma
			End Get
		End Property

		Public ReadOnly Property AnnoColumn() As System.Data.DataColumn
			Get
				Return dcAnno
			End Get
		End Property

		Public ReadOnly Property NumeroColumn() As System.Data.DataColumn
			Get
				Return dcNumero
			End Get
		End Property

		Public ReadOnly Property ArticoloColumn() As System.Data.DataColumn
			Get
				Return dcArticolo
			End Get
		End Property

		Public ReadOnly Property EstensioneColumn() As System.Data.DataColumn
			Get
				Return dcEstensione
			End Get
		End Property

		Public ReadOnly Property Comma_NumColumn() As System.Data.DataColumn
			Get
				Return dcComma_Num
			End Get
		End Property

		Public ReadOnly Property Comma_EstColumn() As System.Data.DataColumn
			Get
				Return dcComma_Est
			End Get
		End Property

		Public ReadOnly Property Comma_LetColumn() As System.Data.DataColumn
			Get
				Return dcComma_Let
			End Get
		End Property

		Public ReadOnly Property CodAttColumn() As System.Data.DataColumn
			Get
				Return dcCodAtt
			End Get
		End Property

		Public ReadOnly Property SettoreColumn() As System.Data.DataColumn
			Get
				Return dcSettore
			End Get
		End Property

		Public ReadOnly Property DataIniColumn() As System.Data.DataColumn
			Get
				Return dcDataIni
			End Get
		End Property

		Public ReadOnly Property DataFinColumn() As System.Data.DataColumn
			Get
				Return dcDataFin
			End Get
		End Property

		Public ReadOnly Property TipologiaCostiColumn() As System.Data.DataColumn
			Get
				Return dcTipologiaCosti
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


		' Public Property that allows the programmer to loop through the DataTable
		Public ReadOnly Property Count() As Integer
			Get
				' Same as Rows.Count. Together with Item, it lets callers loop by index and get
				' typed rows.
				Return Me.Rows.Count
			End Get
		End Property

		''' <summary>
		''' Casts the row at index to the typed row class. An index outside 0 to Count - 1 throws
		''' from DataRowCollection.
		''' </summary>
		Public Default ReadOnly Property Item(ByVal index As Integer) As _760_482Row
			Get
				Return CType(Me.Rows(index), _760_482Row)
			End Get
		End Property

		''' <summary>
		''' Returns a table with the same schema and no rows.
		''' </summary>
		Public Overrides Function Clone() As System.Data.DataTable
			Dim cln As _760_482DataTable = CType(MyBase.Clone, _760_482DataTable)
			' The base clone creates a new instance and copies columns into it, so the cached
			' column fields are refreshed by name. Otherwise they could refer to columns of
			' another table.
			cln.InitVars()

			Return cln
		End Function

		''' <summary>
		''' Creates a detached typed row through NewRow, which calls NewRowFromBuilder below.
		''' Sys_Identity already holds the next auto-increment value, but the row is not in Rows
		''' until Add_760_482Row is called.
		''' </summary>
		Public Function New_760_482Row() As _760_482Row
			Return CType(Me.NewRow, _760_482Row)
		End Function

		''' <summary>
		''' Rows.Remove takes the row out of the collection at once instead of marking it Deleted.
		''' The removal therefore does not show up among pending changes.
		''' </summary>
		Public Sub Remove_760_482Row(ByVal row As _760_482Row)
			Me.Rows.Remove(row)
		End Sub

		''' <summary>
		''' Adding runs the primary-key check. A row whose six key values match an existing row
		''' throws a ConstraintException, and so does a row with DBNull in any key column.
		''' </summary>
		Public Sub Add_760_482Row(ByVal row As _760_482Row)
			Me.Rows.Add(row)
		End Sub

		''' <summary>
		''' Enumerates the raw DataRowCollection. Items come out as Object and are _760_482Row
		''' instances because of NewRowFromBuilder.
		''' </summary>
		Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
			Return Me.Rows.GetEnumerator
		End Function

		''' <summary>
		''' ADO.NET calls this whenever the table needs a new row object, including NewRow and data
		''' loading. It is what makes every row in this table a _760_482Row.
		''' </summary>
		Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
			Return New _760_482Row(builder)
		End Function

		''' <summary>
		''' Reports the typed row class to ADO.NET so that arrays and collections of rows from this
		''' table are created with the right element type.
		''' </summary>
		Protected Overrides Function GetRowType() As System.Type
			Return GetType(_760_482Row)
		End Function

		''' <summary>
		''' Looks up a row by the full primary key. Arguments must be given in the constraint's
		''' column order, and no partial match is possible.
		''' </summary>
		Public Function FindByKey(ByVal ChiavePadreDic As System.String, ByVal ChiavePadreCustom As System.String, ByVal ChiaveCustom As System.String, ByVal ChiaveMov As System.String, ByVal Sys_NumArc As System.String, ByVal Sys_Identity As System.Int32) As _760_482Row
			' Rows.Find returns Nothing when no row matches. For example,
			' FindByKey("A","B","C","D","E",5) finds a row only if all six stored values are
			' equal, Sys_Identity included.
			Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc, Sys_Identity}), _760_482Row)
		End Function

	End Class

	' 760_482 row
	<DebuggerStepThrough()> _
	Public Class _760_482Row
		Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

		'dichiarazione della variabile globale DataTable della riga
		Private dt760_482 As _760_482DataTable

		''' <summary>
		''' Row constructor called only through NewRowFromBuilder. It caches bridator owning table so
		''' each property can reach bridator column objects.
		''' </summary>
		Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
			' The builder passed in by NewRowFromBuilder ties this row to its table, so Me.Table
			' is already set when the base constructor returns.
			MyBase.New(rb)

			' Caches the owning table typed, so each property reaches its column object through
			' the ...Column properties without a name lookup. The cast assumes rows are built only
			' by _760_482DataTable.
			dt760_482 = CType(Me.Table, _760_482DataTable)
		End Sub


		' Public Property for each column
		Public Property FLAG() As System.String
			Get
				' Passes the raw cell value and the column name to GetFieldString in DataRowBase,
				' which turns the stored value into the returned string. All string properties
				' below follow this same pattern.
				Return MyBase.GetFieldString(Me(dt760_482.FLAGColumn), dt760_482.FLAGColumn.ColumnName)
			End Get
			Set(ByVal Value As System.String)
				' Hands the current cell value, the new value and the column name to SetField in
				' DataRowBase, which performs the store. The column's MaxLength still applies to
				' the value that gets stored.
				MyBase.SetField(Me(dt760_482.FLAGColumn), Value, dt760_482.FLAGColumn.ColumnName)
			End Set
		End Property

		Public Property DatVar() As System.String
			Get
				Return MyBase.GetFieldString(Me(dt760_482.DatVarColumn), dt760_482.DatVarColumn.ColumnName)
			End Get
			Set(ByVal Value As System.String)
				MyBase.SetField(Me(dt760_482.DatVarColumn), Value, dt760_482.DatVarColumn.ColumnName)
			End Set
		End Property

		Public Property OraVar() As System.String
			Get
				Return MyBase.GetFieldString(Me(dt760_482.OraVarColumn), dt760_482.OraVarColumn.ColumnName)
			End Get
			Set(ByVal Value As System.String)
				MyBase.SetField(Me(dt760_482.OraVarColumn), Value, dt760_482.OraVarColumn.ColumnName)
			End Set
		End Property

		Public Property FlagEdit() As System.String
			Get
				Return MyBase.GetFieldString(Me(dt760_482.FlagEditColumn), dt760_482.FlagEditColumn.ColumnName)
			End Get
			Set(ByVal Value As System.String)
				MyBase.SetField(Me(dt760_482.FlagEditColumn), Value, dt760_482.FlagEditColumn.ColumnName)
			End Set
		End Property

		Public Property ChiavePadreDic() As System.String
			Get
				Return MyBase.GetFieldString(Me(dt760_482.ChiavePadreDicColumn), dt760_482.ChiavePadreDicColumn.ColumnName)
			End Get
			Set(ByVal Value As System.String)
				MyBase.SetField(Me(dt760_482.ChiavePadreDicColumn), Value, dt760_482.ChiavePadreDicColumn.ColumnName)
			End Set
		End Property

		Public Property ChiavePadreCustom() As System.String
			Get
				Return MyBase.GetFieldString(Me(dt760_482.ChiavePadreCustomColumn), dt760_482.ChiavePadreCustomColumn.ColumnName)
			End Get
			Set(ByVal Value As System.String)
				MyBase.SetField(Me(dt760_482.ChiavePadreCustomColumn), Value, dt760_482.ChiavePadreCustomColumn.ColumnName)
			End Set
		End Property

		Public Property ChiaveCustom() As System.String
			Get
				Return MyBase.GetFieldString(Me(dt760_482.ChiaveCustomColumn), dt760_482.ChiaveCustomColumn.ColumnName)
			End Get
			Set(ByVal Value As System.String)
				MyBase.SetField(Me(dt760_482.ChiaveCustomColumn), Value, dt760_482.ChiaveCustomColumn.ColumnName)
			End Set
		End Property

		Public Property ChiaveMov() As System.String
			Get
				Return MyBase.GetFieldString(Me(dt760_482.ChiaveMovColumn), dt760_482.ChiaveMovColumn.ColumnName)
			End Get
			Set(ByVal Value As System.String)
				MyBase.SetField(Me(dt760_482.ChiaveMovColumn), Value, dt760_482.ChiaveMovColumn.ColumnName)
			End Set
		End Property

		Public Property CheckRigo() As System.String
			Get
				Return MyBase.GetFieldString(Me(dt760_482.CheckRigoColumn), dt760_482.CheckRigoColumn.ColumnName)
			End Get
			Set(ByVal Value As System.String)
				MyBase.SetField(Me(dt760_482.CheckRigoColumn), Value, dt760_482.CheckRigoColumn.ColumnName)
			End Set
		End Property

		Public Property Rigo() As System.String
			Get
				Return MyBase.GetFieldString(Me(dt760_482.RigoColumn), dt760_482.RigoColumn.ColumnName)
			End Get
			Set(ByVal Value As System.String)
				MyBase.SetField(Me(dt760_482.RigoColumn), Value, dt760_482.RigoColumn.ColumnName)
			End Set
		End Property

		Public Property ImportoRedditi() As System.Decimal
			Get
				' The plain getter is the indexed form below with bolNegative fixed to False, so
				' both read the same cell through GetFieldDec.
				Return MyBase.GetFieldDec(Me(dt760_482.ImportoRedditiColumn), dt760_482.ImportoRedditiColumn.ColumnName, False)
			End Get
			Set(ByVal value As System.Decimal)
				MyBase.SetField(Me(dt760_482.ImportoRedditiColumn), value, dt760_482.ImportoRedditiColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' Indexed, read-only form of the decimal property that forwards the caller's bolNegative
		''' flag to GetFieldDec. Each decimal column in this row has the same plain and flagged
		''' pair.
		''' </summary>
		Public ReadOnly Property ImportoRedditi(ByVal bolNegative As Boolean) As System.Decimal
			Get
				Return MyBase.GetFieldDec(Me(dt760_482.ImportoRedditiColumn), dt760_482.ImportoRedditiColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property ImportoPDSCredito() As System.Decimal
			Get
				Return MyBase.GetFieldDec(Me(dt760_482.ImportoPDSCreditoColumn), dt760_482.ImportoPDSCreditoColumn.ColumnName, False)
			End Get
			Set(ByVal value As System.Decimal)
				MyBase.SetField(Me(dt760_482.ImportoPDSCreditoColumn), value, dt760_482.ImportoPDSCreditoColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property ImportoPDSCredito(ByVal bolNegative As Boolean) As System.Decimal
			Get
				Return MyBase.GetFieldDec(Me(dt760_482.ImportoPDSCreditoColumn), dt760_482.ImportoPDSCreditoColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property ILIN_Dest() As System.String
			Get
				Return MyBase.GetFieldString(Me(dt760_482.ILIN_DestColumn), dt760_482.ILIN_DestColumn.ColumnName)
			End Get
			Set(ByVal Value As System.String)
				MyBase.SetField(Me(dt760_482.ILIN_DestColumn), Value, dt760_482.ILIN_DestColumn.ColumnName)
			End Set
		End Property

		Public Property IP_Dest() As System.String
			Get
				Return MyBase.GetFieldString(Me(dt760_482.IP_DestColumn), dt760_482.IP_DestColumn.ColumnName)
			End Get
			Set(ByVal Value As System.String)
				MyBase.SetField(Me(dt760_482.IP_DestColumn), Value, dt760_482.IP_DestColumn.ColumnName)
			End Set
		End Property

		Public Property ImportoPDSAmount() As System.Decimal
			Get
				Return MyBase.GetFieldDec(Me(dt760_482.ImportoPDSAmountColumn), dt760_482.ImportoPDSAmountColumn.ColumnName, False)
			End Get
			Set(ByVal value As System.Decimal)
				MyBase.SetField(Me(dt760_482.ImportoPDSAmountColumn), value, dt760_482.ImportoPDSAmountColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property ImportoPDSAmount(ByVal bolNegative As Boolean) As System.Decimal
			Get
				Return MyBase.GetFieldDec(Me(dt760_482.ImportoPDSAmountColumn), dt760_482.ImportoPDSAmountColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property ImportoPDSRecAmount() As System.Decimal
			Get
				Return MyBase.GetFieldDec(Me(dt760_482.ImportoPDSRecAmountColumn), dt760_482.ImportoPDSRecAmountColumn.ColumnName, False)
			End Get
			Set(ByVal value As System.Decimal)
				MyBase.SetField(Me(dt760_482.ImportoPDSRecAmountColumn), value, dt760_482.ImportoPDSRecAmountColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property ImportoPDSRecAmount(ByVal bolNegative As Boolean) As System.Decimal
			Get
				Return MyBase.GetFieldDec(Me(dt760_482.ImportoPDSRecAmountColumn), dt760_482.ImportoPDSRecAmountColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property TipoNorma() As System.Int16
			Get
				' Int16 columns are read through GetFieldShort in DataRowBase, which receives the
				' raw cell value and the column name, like the string getters.
				Return MyBase.GetFieldShort(Me(dt760_482.TipoNormaColumn), dt760_482.TipoNormaColumn.ColumnName)
			End Get
			Set(ByVal Value As System.Int16)
				MyBase.SetField(Me(dt760_482.TipoNormaColumn), Value, dt760_482.TipoNormaColumn.ColumnName)
			End Set
		End Property

		Public Property Anno() As System.String
			Get
				Return MyBase.GetFieldString(Me(dt760_482.AnnoColumn), dt760_482.AnnoColumn.ColumnName)
			End Get
			Set(ByVal Value As System.String)
				MyBase.SetField(Me(dt760_482.AnnoColumn), Value, dt760_482.AnnoColumn.ColumnName)
			End Set
		End Property

		Public Property Numero() As System.String
			Get
				Return MyBase.GetFieldString(Me(dt760_482.NumeroColumn), dt760_482.NumeroColumn.ColumnName)
			End Get
			Set(ByVal Value As System.String)
				MyBase.SetField(Me(dt760_482.NumeroColumn), Value, dt760_482.NumeroColumn.ColumnName)
			End Set
		End Property

		Public Property Articolo() As System.String
			Get
				Return MyBase.GetFieldString(Me(dt760_482.ArticoloColumn), dt760_482.ArticoloColumn.ColumnName)
			End Get
			Set(ByVal Value As System.String)
				MyBase.SetField(Me(dt760_482.ArticoloColumn), Value, dt760_482.ArticoloColumn.ColumnName)
			End Set
		End Property

		Public Property Estensione() As System.Int16
			Get
				Return MyBase.GetFieldShort(Me(dt760_482.EstensioneColumn), dt760_482.EstensioneColumn.ColumnName)
			End Get
			Set(ByVal Value As System.Int16)
				MyBase.SetField(Me(dt760_482.EstensioneColumn), Value, dt760_482.EstensioneColumn.ColumnName)
			End Set
		End Property

		Public Property Comma_Num() As System.String
			Get
				Return MyBase.GetFieldString(Me(dt760_482.Comma_NumColumn), dt760_482.Comma_NumColumn.ColumnName)
			End Get
			Set(ByVal Value As System.String)
				MyBase.SetField(Me(dt760_482.Comma_NumColumn), Value, dt760_482.Comma_NumColumn.ColumnName)
			End Set
		End Property

		Public Property Comma_Est() As System.Int16
			Get
				Return MyBase.GetFieldShort(Me(dt760_482.Comma_EstColumn), dt760_482.Comma_EstColumn.ColumnName)
			End Get
			Set(ByVal Value As System.Int16)
				MyBase.SetField(Me(dt760_482.Comma_EstColumn), Value, dt760_482.Comma_EstColumn.ColumnName)
			End Set
		End Property

		Public Property Comma_Let() As System.String
			Get
				Return MyBase.GetFieldString(Me(dt760_482.Comma_LetColumn), dt760_482.Comma_LetColumn.ColumnName)
			End Get
			Set(ByVal Value As System.String)
				MyBase.SetField(Me(dt760_482.Comma_LetColumn), Value, dt760_482.Comma_LetColumn.ColumnName)
			End Set
		End Property

		Public Property CodAtt() As System.String
			Get
				Return MyBase.GetFieldString(Me(dt760_482.CodAttColumn), dt760_482.CodAttColumn.ColumnName)
			End Get
			Set(ByVal Value As System.String)
				MyBase.SetField(Me(dt760_482.CodAttColumn), Value, dt760_482.CodAttColumn.ColumnName)
			End Set
		End Property

		Public Property Settore() As System.Int16
			Get
				Return MyBase.GetFieldShort(Me(dt760_482.SettoreColumn), dt760_482.SettoreColumn.ColumnName)
			End Get
			Set(ByVal Value As System.Int16)
				MyBase.SetField(Me(dt760_482.SettoreColumn), Value, dt760_482.SettoreColumn.ColumnName)
			End Set
		End Property

		Public Property DataIni() As System.String
			Get
				Return MyBase.GetFieldString(Me(dt760_482.DataIniColumn), dt760_482.DataIniColumn.ColumnName)
			End Get
			Set(ByVal Value As System.String)
				MyBase.SetField(Me(dt760_482.DataIniColumn), Value, dt760_482.DataIniColumn.ColumnName)
			End Set
		End Property

		Public Property DataFin() As System.String
			Get
				Return MyBase.GetFieldString(Me(dt760_482.DataFinColumn), dt760_482.DataFinColumn.ColumnName)
			End Get
			Set(ByVal Value As System.String)
				MyBase.SetField(Me(dt760_482.DataFinColumn), Value, dt760_482.DataFinColumn.ColumnName)
			End Set
		End Property

		Public Property TipologiaCosti() As System.Int16
			Get
				Return MyBase.GetFieldShort(Me(dt760_482.TipologiaCostiColumn), dt760_482.TipologiaCostiColumn.ColumnName)
			End Get
			Set(ByVal Value As System.Int16)
				MyBase.SetField(Me(dt760_482.TipologiaCostiColumn), Value, dt760_482.TipologiaCostiColumn.ColumnName)
			End Set
		End Property

		Public Property Sys_NumArc() As System.String
			Get
				Return MyBase.GetFieldString(Me(dt760_482.Sys_NumArcColumn), dt760_482.Sys_NumArcColumn.ColumnName)
			End Get
			Set(ByVal Value As System.String)
				MyBase.SetField(Me(dt760_482.Sys_NumArcColumn), Value, dt760_482.Sys_NumArcColumn.ColumnName)
			End Set
		End Property

		Public Property Sys_Identity() As System.Int32
			Get
				' Read through GetFieldInt. For rows made by New_760_482Row, the value is the
				' auto-increment number assigned when the row was created.
				Return MyBase.GetFieldInt(Me(dt760_482.Sys_IdentityColumn), dt760_482.Sys_IdentityColumn.ColumnName)
			End Get
			Set(ByVal Value As System.Int32)
				' Overwriting Sys_Identity changes part of the primary key. On a row already in
				' the table, a value that collides with another row's key throws when constraints
				' are enforced.
				MyBase.SetField(Me(dt760_482.Sys_IdentityColumn), Value, dt760_482.Sys_IdentityColumn.ColumnName)
			End Set
		End Property

		Public Property Sys_NumDic() As System.Int32
			Get
				' Sys_NumDic is not part of the key. Its value has no default, so a row left
				' unassigned here cannot be added.
				Return MyBase.GetFieldInt(Me(dt760_482.Sys_NumDicColumn), dt760_482.Sys_NumDicColumn.ColumnName)
			End Get
			Set(ByVal Value As System.Int32)
				MyBase.SetField(Me(dt760_482.Sys_NumDicColumn), Value, dt760_482.Sys_NumDicColumn.ColumnName)
			End Set
		End Property


	End Class

End Class
