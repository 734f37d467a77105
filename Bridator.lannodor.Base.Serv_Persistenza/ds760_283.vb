' Defines a serializable typed DataSet holding one table, 760_283, whose 32 columns, five-column
' key and typed rows are all built in code. On a normal construction the DataSet's InitClass
' creates the table, and the table's own InitClass adds the columns and the key. The deserializing
' constructor instead rebuilds the schema from a stored XML schema, merges it in, and calls
' InitVars so the cached column fields point at the merged columns. The row class caches its
' owning table and sends every property read and write through the base helpers, passing the
' column's current value and its name. Any path that skips InitClass, such as deserialization or
' cloning, must end with InitVars, or the cached table and column fields stay Nothing or point at
' another instance's objects.
Imports System.Runtime.Serialization
Imports Bridator.Framework.Base.Serv_DefBase


<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_283
	Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

	''' <summary>
	''' Cached reference to the single typed table. InitClass or InitVars assigns it, and the
	''' _760_283 property returns it.
	''' </summary>
	Private dt760_283 As _760_283DataTable


	''' <summary>
	''' Builds an empty set through InitClass: the table and its columns and key exist, but it has
	''' no rows.
	''' </summary>
	Public Sub New()
		InitClass()
	End Sub

	''' <summary>
	''' Deserializing constructor. It chooses between two ways of building the schema and then loads
	''' the row data into whichever tables result.
	''' </summary>
	Protected Sub New(info As SerializationInfo, _
					   context As StreamingContext)

		' GetValue throws when the entry is missing, so the Else branch runs only when the entry
		' exists and holds Nothing.
		Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)

		If Not strSchema Is Nothing Then
			Dim ds As New DataSet
			' Parses the stored schema into a scratch DataSet, which gets the stored tables,
			' columns and constraints but no rows.
			ds.ReadXmlSchema(New Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
			' The typed table is added before Merge so the merge fills it instead of adding a
			' plain DataTable with the same name. The wrapped table copies only the name; bridator
			' columns arrive through Merge with MissingSchemaAction.Add.
			If Not (ds.Tables("760_283") Is Nothing) Then
				Tables.Add(New _760_283DataTable(ds.Tables("760_283")))
			End If
			' The name and constraint flag come from the stored schema rather than from
			' InitClass's defaults, because InitClass does not run on this branch.
			DataSetName = ds.DataSetName
			EnforceConstraints = ds.EnforceConstraints
			' preserveChanges is False, and MissingSchemaAction.Add creates every column and
			' constraint the typed table lacks. This is how the column-less table built from the
			' scratch table gets its full schema.
			Merge(ds, False, Data.MissingSchemaAction.Add)
			' Must come after Merge. Before the merge the typed table has no columns, so binding
			' earlier would leave every column field Nothing.
			InitVars()
		Else
			' No stored schema: build the default schema exactly as the public constructor does.
			InitClass()
		End If
		' Reads the serialized row data into the tables now in place. It runs last so the target
		' tables and columns already exist.
		GetSerializationData(info, context)

	End Sub

	''' <summary>
	''' Rebinds the cached table by its fixed name and then has the table rebind its column fields.
	''' If no table with that name exists, the field becomes Nothing and the nested call is skipped.
	''' If the table exists but is a plain DataTable, the CType throws InvalidCastException.
	''' </summary>
	Friend Sub InitVars()

		dt760_283 = CType(Tables("760_283"), _760_283DataTable)
		If Not (dt760_283 Is Nothing) Then
			dt760_283.InitVars()
		End If

	End Sub

	''' <summary>
	''' Used for a fresh schema. The table's constructor already builds the columns and the key, so
	''' adding it completes the set with EnforceConstraints on. Duplicate keys then raise
	''' ConstraintException.
	''' </summary>
	Private Sub InitClass()

		DataSetName = "ds760_283"
		EnforceConstraints = True

		dt760_283 = New _760_283DataTable()
		Tables.Add(dt760_283)

	End Sub

	''' <summary>
	''' Returning False tells component serialization not to persist the Tables collection
	''' separately, since the constructors rebuild it.
	''' </summary>
	Protected Overrides Function ShouldSerializeTables() As Boolean

		Return False

	End Function

	''' <summary>
	''' Same rule for Relations. This set defines no relations in code.
	''' </summary>
	Protected Overrides Function ShouldSerializeRelations() As Boolean

		Return False

	End Function

	''' <summary>
	''' Finds a table by its exact runtime type and returns the first match in Tables order, or
	''' Nothing when no table matches.
	''' </summary>
	Public Function GetTabellaByType(objtype As Type) As DataTableBase
	dim dtDataTable AS DataTable

		For Each dtDataTable In Tables
			' Type.Equals matches only that exact type. A table of a derived or base type does not
			' match, so asking for DataTableBase finds nothing here.
			If dtDataTable.GetType().Equals(objtype) Then
				Return dtDataTable
			End If
		Next

		Return Nothing

	End Function

	''' <summary>
	''' Returns the cached field as it is. After deserialization from a schema without a 760_283
	''' table, this is Nothing.
	''' </summary>
	Public ReadOnly Property _760_283() As _760_283DataTable
  Get

			Return dt760_283

		End Get
	End Property

	''' <summary>
	''' The base clone copies the schema without rows. InitVars then points the clone's cached
	''' fields at the clone's own table and columns instead of leaving them unset.
	''' </summary>
	Public Overrides Function Clone() As DataSet

		Dim cln760_283 As ds760_283 = CType(MyBase.Clone, ds760_283)
		cln760_283.InitVars()
		Return cln760_283

	End Function

	''' <summary>
	''' Typed table with one cached field per column, typed row creation, and key lookup over the
	''' five-column primary key. Fields are set by InitClass for a fresh table, or by InitVars once
	''' columns arrive from elsewhere.
	''' </summary>
	<System.Diagnostics.DebuggerStepThrough()> _
	Public Class _760_283DataTable
		Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
		Implements System.Collections.IEnumerable

	''' <summary>
	''' Each field mirrors one column. InitClass creates and assigns them, InitVars reassigns them
	''' by column name, and the row properties read them through the Column accessors.
	''' </summary>
	Private dcFLAG As DataColumn
	Private dcDatVar As DataColumn
	Private dcOraVar As DataColumn
	Private dcFlagEdit As DataColumn
	Private dcChiavePadreDic As DataColumn
	Private dcChiavePadreCustom As DataColumn
	Private dcChiaveCustom As DataColumn
	Private dcCalcolo As DataColumn
	Private dcCodEst As DataColumn
	Private dcAnno As DataColumn
	Private dcReddEst As DataColumn
	Private dcImpEst As DataColumn
	Private dcReddComp As DataColumn
	Private dcCrArt165 As DataColumn
	Private dcImpLorda As DataColumn
	Private dcAliquota As DataColumn
	Private dcCalcEccImpNaz As DataColumn
	Private dcEccImpNaz As DataColumn
	Private dcEccImpEst As DataColumn
	Private dcEccImpNazPrec As DataColumn
	Private dcEccImpNazNeg As DataColumn
	Private dcCrEccNazPrec As DataColumn
	Private dcEccImpEstPrec As DataColumn
	Private dcCrEccEstPrec As DataColumn
	Private dcCalcEccImpNazRes As DataColumn
	Private dcEccImpNazRes As DataColumn
	Private dcEccImpEstRes As DataColumn
	Private dcDebito As DataColumn
	Private dcCreInd As DataColumn
	Private dcSys_NumArc As DataColumn
	Private dcSys_Identity As DataColumn
	Private dcSys_NumDic As DataColumn

		''' <summary>
		''' Fresh table: the name comes from the base constructor, then InitClass adds all columns
		''' and the key before the base properties are set.
		''' </summary>
		Friend Sub New()  
		MyBase.New("760_283")

		InitClass()
' These base-class properties are set to the same values in both constructors, so a change to one
' constructor must be copied to the other.
NomeDatabase = "BNSTUDIO-2023"
YearForDbUnico = "2023"
Schema = ""
OrdineAggiornamento = 0
ProgramNs = "lannodor"

	End Sub

		''' <summary>
		''' Wrapping constructor used during deserialization. It takes only the name and does not
		''' run InitClass, so the table starts with no columns and no key until Merge supplies them.
		''' </summary>
		Friend Sub New(ByVal table As DataTable)
		MyBase.New(table.TableName)

' Same values as the parameterless constructor, so a table built either way reports identical
' settings.
NomeDatabase = "BNSTUDIO-2023"
YearForDbUnico = "2023"
Schema = ""
OrdineAggiornamento = 0
ProgramNs = "lannodor"

	End Sub
	
	''' <summary>
	''' Columns(name) gives Nothing for a missing name, so a column absent from the schema leaves
	''' bridator field Nothing and the matching row property fails on use.
	''' </summary>
	Friend Sub InitVars()

		' Each name must match a column name set in InitClass. The name lookup falls back to a
		' case-insensitive match, so a stored schema that differs only in case still binds.
		dcFLAG = Me.Columns("FLAG")
		dcDatVar = Me.Columns("DatVar")
		dcOraVar = Me.Columns("OraVar")
		dcFlagEdit = Me.Columns("FlagEdit")
		dcChiavePadreDic = Me.Columns("ChiavePadreDic")
		dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
		dcChiaveCustom = Me.Columns("ChiaveCustom")
		dcCalcolo = Me.Columns("Calcolo")
		dcCodEst = Me.Columns("CodEst")
		dcAnno = Me.Columns("Anno")
		dcReddEst = Me.Columns("ReddEst")
		dcImpEst = Me.Columns("ImpEst")
		dcReddComp = Me.Columns("ReddComp")
		dcCrArt165 = Me.Columns("CrArt165")
		dcImpLorda = Me.Columns("ImpLorda")
		dcAliquota = Me.Columns("Aliquota")
		dcCalcEccImpNaz = Me.Columns("CalcEccImpNaz")
		dcEccImpNaz = Me.Columns("EccImpNaz")
		dcEccImpEst = Me.Columns("EccImpEst")
		dcEccImpNazPrec = Me.Columns("EccImpNazPrec")
		dcEccImpNazNeg = Me.Columns("EccImpNazNeg")
		dcCrEccNazPrec = Me.Columns("CrEccNazPrec")
		dcEccImpEstPrec = Me.Columns("EccImpEstPrec")
		dcCrEccEstPrec = Me.Columns("CrEccEstPrec")
		dcCalcEccImpNazRes = Me.Columns("CalcEccImpNazRes")
		dcEccImpNazRes = Me.Columns("EccImpNazRes")
		dcEccImpEstRes = Me.Columns("EccImpEstRes")
		dcDebito = Me.Columns("Debito")
		dcCreInd = Me.Columns("CreInd")
		dcSys_NumArc = Me.Columns("Sys_NumArc")
		dcSys_Identity = Me.Columns("Sys_Identity")
		dcSys_NumDic = Me.Columns("Sys_NumDic")

	End Sub

	''' <summary>
	''' Builds all 32 columns in a fixed order, then the unique constraint that also serves as the
	''' primary key. Column order defines the positional index used by ItemArray.
	''' </summary>
	Private Sub InitClass()

		' MaxLength is enforced on write. For example, storing "AB" in FLAG, whose limit is 1,
		' throws ArgumentException instead of truncating.
		dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
		dcFLAG.MaxLength = 1
		Me.Columns.Add(dcFLAG)
		dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
		dcDatVar.MaxLength = 6
		Me.Columns.Add(dcDatVar)
		dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
		dcOraVar.MaxLength = 4
		Me.Columns.Add(dcOraVar)
		dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
		dcFlagEdit.MaxLength = 1
		Me.Columns.Add(dcFlagEdit)
		dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(String), Nothing, System.Data.MappingType.Element)
		dcChiavePadreDic.MaxLength = 4
		' The PK entry is only an extended property. The uniqueness actually enforced comes from
		' the constraint at the end of this method, which also covers Sys_NumArc and Sys_Identity
		' even though those two columns have no PK entry.
		dcChiavePadreDic.ExtendedProperties.Add("PK", True)
		Me.Columns.Add(dcChiavePadreDic)
		dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(String), Nothing, System.Data.MappingType.Element)
		dcChiavePadreCustom.MaxLength = 3
		dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
		Me.Columns.Add(dcChiavePadreCustom)
		dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
		dcChiaveCustom.MaxLength = 3
		dcChiaveCustom.ExtendedProperties.Add("PK", True)
		Me.Columns.Add(dcChiaveCustom)
		' Int16 column. Only the row setter limits it to 0 or 1; a value written through the raw
		' indexer is not checked.
		dcCalcolo = New DataColumn("Calcolo", GetType(Int16), Nothing, System.Data.MappingType.Element)
		Me.Columns.Add(dcCalcolo)
		dcCodEst = New DataColumn("CodEst", GetType(String), Nothing, System.Data.MappingType.Element)
		dcCodEst.MaxLength = 3
		Me.Columns.Add(dcCodEst)
		dcAnno = New DataColumn("Anno", GetType(String), Nothing, System.Data.MappingType.Element)
		dcAnno.MaxLength = 4
		Me.Columns.Add(dcAnno)
		' Long columns read through GetFieldlong, together with the flag the row properties pass.
		dcReddEst = New DataColumn("ReddEst", GetType(Long), Nothing, System.Data.MappingType.Element)
		Me.Columns.Add(dcReddEst)
		dcImpEst = New DataColumn("ImpEst", GetType(Long), Nothing, System.Data.MappingType.Element)
		Me.Columns.Add(dcImpEst)
		dcReddComp = New DataColumn("ReddComp", GetType(Long), Nothing, System.Data.MappingType.Element)
		Me.Columns.Add(dcReddComp)
		dcCrArt165 = New DataColumn("CrArt165", GetType(Long), Nothing, System.Data.MappingType.Element)
		Me.Columns.Add(dcCrArt165)
		dcImpLorda = New DataColumn("ImpLorda", GetType(Long), Nothing, System.Data.MappingType.Element)
		Me.Columns.Add(dcImpLorda)
		' The only Decimal column. It is read through GetFieldDec rather than the Long helper.
		dcAliquota = New DataColumn("Aliquota", GetType(Decimal), Nothing, System.Data.MappingType.Element)
		Me.Columns.Add(dcAliquota)
		dcCalcEccImpNaz = New DataColumn("CalcEccImpNaz", GetType(Int16), Nothing, System.Data.MappingType.Element)
		Me.Columns.Add(dcCalcEccImpNaz)
		dcEccImpNaz = New DataColumn("EccImpNaz", GetType(Long), Nothing, System.Data.MappingType.Element)
		Me.Columns.Add(dcEccImpNaz)
		dcEccImpEst = New DataColumn("EccImpEst", GetType(Long), Nothing, System.Data.MappingType.Element)
		Me.Columns.Add(dcEccImpEst)
		dcEccImpNazPrec = New DataColumn("EccImpNazPrec", GetType(Long), Nothing, System.Data.MappingType.Element)
		Me.Columns.Add(dcEccImpNazPrec)
		dcEccImpNazNeg = New DataColumn("EccImpNazNeg", GetType(Long), Nothing, System.Data.MappingType.Element)
		Me.Columns.Add(dcEccImpNazNeg)
		dcCrEccNazPrec = New DataColumn("CrEccNazPrec", GetType(Long), Nothing, System.Data.MappingType.Element)
		Me.Columns.Add(dcCrEccNazPrec)
		dcEccImpEstPrec = New DataColumn("EccImpEstPrec", GetType(Long), Nothing, System.Data.MappingType.Element)
		Me.Columns.Add(dcEccImpEstPrec)
		dcCrEccEstPrec = New DataColumn("CrEccEstPrec", GetType(Long), Nothing, System.Data.MappingType.Element)
		Me.Columns.Add(dcCrEccEstPrec)
		dcCalcEccImpNazRes = New DataColumn("CalcEccImpNazRes", GetType(Int16), Nothing, System.Data.MappingType.Element)
		Me.Columns.Add(dcCalcEccImpNazRes)
		dcEccImpNazRes = New DataColumn("EccImpNazRes", GetType(Long), Nothing, System.Data.MappingType.Element)
		Me.Columns.Add(dcEccImpNazRes)
		dcEccImpEstRes = New DataColumn("EccImpEstRes", GetType(Long), Nothing, System.Data.MappingType.Element)
		Me.Columns.Add(dcEccImpEstRes)
		dcDebito = New DataColumn("Debito", GetType(Long), Nothing, System.Data.MappingType.Element)
		Me.Columns.Add(dcDebito)
		dcCreInd = New DataColumn("CreInd", GetType(Int16), Nothing, System.Data.MappingType.Element)
		Me.Columns.Add(dcCreInd)
		dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
		dcSys_NumArc.MaxLength = 3
		Me.Columns.Add(dcSys_NumArc)
		' Auto-increment starts at 1 and steps by 1, so successive new rows get 1, 2, 3 and so on.
		' The value comes from the table counter, not from the database.
		dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
		dcSys_Identity.AllowDBNull = False
		dcSys_Identity.AutoIncrement = True
		dcSys_Identity.AutoIncrementSeed = 1
		dcSys_Identity.AutoIncrementStep = 1
		Me.Columns.Add(dcSys_Identity)
		' Not nullable and no default is set, so a row must have Sys_NumDic assigned before it is
		' added, or the add throws NoNullAllowedException.
		dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
		dcSys_NumDic.AllowDBNull = False
		Me.Columns.Add(dcSys_NumDic)

		' The True argument makes these five columns the table's PrimaryKey, which also makes each
		' of them non-nullable. A second row with the same five values is rejected while
		' constraints are enforced. Rows.Find in FindByKey depends on this key.
		Me.Constraints.Add(New UniqueConstraint("Uqc760_283", New System.Data.DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
	End Sub

	''' <summary>
	''' The column accessors return the cached fields. For a table built by the wrapping constructor
	''' they are Nothing until InitVars runs.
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

	Public ReadOnly Property CodEstColumn() As DataColumn
 Get
		Return dcCodEst
		End Get
	End Property

	Public ReadOnly Property AnnoColumn() As DataColumn
 Get
		Return dcAnno
		End Get
	End Property

	Public ReadOnly Property ReddEstColumn() As DataColumn
 Get
		Return dcReddEst
		End Get
	End Property

	Public ReadOnly Property ImpEstColumn() As DataColumn
 Get
		Return dcImpEst
		End Get
	End Property

	Public ReadOnly Property ReddCompColumn() As DataColumn
 Get
		Return dcReddComp
		End Get
	End Property

	Public ReadOnly Property CrArt165Column() As DataColumn
 Get
		Return dcCrArt165
		End Get
	End Property

	Public ReadOnly Property ImpLordaColumn() As DataColumn
 Get
		Return dcImpLorda
		End Get
	End Property

	Public ReadOnly Property AliquotaColumn() As DataColumn
 Get
		Return dcAliquota
		End Get
	End Property

	Public ReadOnly Property CalcEccImpNazColumn() As DataColumn
 Get
		Return dcCalcEccImpNaz
		End Get
	End Property

	Public ReadOnly Property EccImpNazColumn() As DataColumn
 Get
		Return dcEccImpNaz
		End Get
	End Property

	Public ReadOnly Property EccImpEstColumn() As DataColumn
 Get
		Return dcEccImpEst
		End Get
	End Property

	Public ReadOnly Property EccImpNazPrecColumn() As DataColumn
 Get
		Return dcEccImpNazPrec
		End Get
	End Property

	Public ReadOnly Property EccImpNazNegColumn() As DataColumn
 Get
		Return dcEccImpNazNeg
		End Get
	End Property

	Public ReadOnly Property CrEccNazPrecColumn() As DataColumn
 Get
		Return dcCrEccNazPrec
		End Get
	End Property

	Public ReadOnly Property EccImpEstPrecColumn() As DataColumn
 Get
		Return dcEccImpEstPrec
		End Get
	End Property

	Public ReadOnly Property CrEccEstPrecColumn() As DataColumn
 Get
		Return dcCrEccEstPrec
		End Get
	End Property

	Public ReadOnly Property CalcEccImpNazResColumn() As DataColumn
 Get
		Return dcCalcEccImpNazRes
		End Get
	End Property

	Public ReadOnly Property EccImpNazResColumn() As DataColumn
 Get
		Return dcEccImpNazRes
		End Get
	End Property

	Public ReadOnly Property EccImpEstResColumn() As DataColumn
 Get
		Return dcEccImpEstRes
		End Get
	End Property

	Public ReadOnly Property DebitoColumn() As DataColumn
 Get
		Return dcDebito
		End Get
	End Property

	Public ReadOnly Property CreIndColumn() As DataColumn
 Get
		Return dcCreInd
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
	''' Counts every row in Rows, including rows marked Deleted but not yet accepted.
	''' </summary>
	Public ReadOnly Property Count() As Integer
  Get
			Return Me.Rows.Count
		End Get
	End Property

	''' <summary>
	''' Casts by position. An index outside 0 to Count-1 throws, and the cast works because
	''' NewRowFromBuilder creates every row as this type.
	''' </summary>
	Default Public ReadOnly Property Item(ByVal index As Integer) As _760_283Row
  Get
			Return CType(Me.Rows(index), _760_283Row)
		End Get
	End Property

	''' <summary>
	''' The base clone copies the schema without rows. InitVars then rebinds the column fields to
	''' the clone's own columns, so its typed accessors do not return another table's columns.
	''' </summary>
	Public Overrides Function Clone() As DataTable

		Dim cln760_283 As _760_283DataTable = CType(MyBase.Clone, _760_283DataTable)
		cln760_283.InitVars()
		Return cln760_283

	End Function

	''' <summary>
	''' The new row is detached: it has the table's schema and an auto-increment Sys_Identity, but
	''' it is not in Rows until passed to Add_760_283Row.
	''' </summary>
	Public Function New_760_283Row() As _760_283Row

		Return CType(Me.NewRow, _760_283Row)

	End Function

	''' <summary>
	''' Rows.Remove drops the row outright instead of marking it Deleted, so the removal is not
	''' tracked as a pending change.
	''' </summary>
	Public Sub Remove_760_283Row(ByVal row As _760_283Row)

		Me.Rows.Remove(row)

	End Sub

	''' <summary>
	''' Adding checks the primary key and non-null columns. For example, a row whose Sys_NumDic was
	''' never set fails here.
	''' </summary>
	Public Sub Add_760_283Row(ByVal row As _760_283Row)

		Me.Rows.Add(row)

	End Sub

	''' <summary>
	''' Enumerates Rows directly. Each item is a DataRow that can be cast to _760_283Row.
	''' </summary>
	Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator

		Return Me.Rows.GetEnumerator

	End Function

	''' <summary>
	''' The table calls this for every new row, including rows created by NewRow, Merge and loading,
	''' so all rows are of the typed row class.
	''' </summary>
	Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow

		Return New _760_283Row(builder)

	End Function

	''' <summary>
	''' Tells the table which row type to use when it builds typed row arrays.
	''' </summary>
	Protected Overrides Function GetRowType() As System.Type

		Return GetType(_760_283Row)

	End Function

	''' <summary>
	''' The argument order must match the key columns in the constraint. The method returns Nothing
	''' when no row matches and throws if the table has no primary key, for example after a merge
	''' that left it without one.
	''' </summary>
	Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_283Row

		Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_283Row)

	End Function


End Class

''' <summary>
''' Typed row. Each property reads and writes through the base helpers, passing the column and bridator
''' name.
''' </summary>
<System.Diagnostics.DebuggerStepThrough()> _
Public Class _760_283Row
	Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

	''' <summary>
	''' Set once in the constructor, because a row never changes its owning table.
	''' </summary>
	Private dt760_283 As _760_283DataTable

	''' <summary>
	''' Caches the owning table so each property reaches bridator column without a lookup.
	''' </summary>
	Friend Sub New(ByVal rb As DataRowBuilder)
		MyBase.New(rb)
		dt760_283 = CType(Me.Table, _760_283DataTable)

	End Sub
	''' <summary>
	''' Each getter passes the raw cell value, which may be DBNull, and the column name to the base
	''' helper. Each setter passes the same cell together with the new value.
	''' </summary>
	Public Property FLAG() As String
  Get
		Return GetFieldString(Me(dt760_283.FLAGColumn), dt760_283.FLAGColumn.ColumnName)
		End Get
	Set(ByVal Value As String)
		SetField(Me(dt760_283.FLAGColumn), Value, dt760_283.FLAGColumn.ColumnName)
		End Set
	End Property

	Public Property DatVar() As String
  Get
		Return GetFieldString(Me(dt760_283.DatVarColumn), dt760_283.DatVarColumn.ColumnName)
		End Get
	Set(ByVal Value As String)
		SetField(Me(dt760_283.DatVarColumn), Value, dt760_283.DatVarColumn.ColumnName)
		End Set
	End Property

	Public Property OraVar() As String
  Get
		Return GetFieldString(Me(dt760_283.OraVarColumn), dt760_283.OraVarColumn.ColumnName)
		End Get
	Set(ByVal Value As String)
		SetField(Me(dt760_283.OraVarColumn), Value, dt760_283.OraVarColumn.ColumnName)
		End Set
	End Property

	Public Property FlagEdit() As String
  Get
		Return GetFieldString(Me(dt760_283.FlagEditColumn), dt760_283.FlagEditColumn.ColumnName)
		End Get
	Set(ByVal Value As String)
		SetField(Me(dt760_283.FlagEditColumn), Value, dt760_283.FlagEditColumn.ColumnName)
		End Set
	End Property

	Public Property ChiavePadreDic() As String
  Get
		Return GetFieldString(Me(dt760_283.ChiavePadreDicColumn), dt760_283.ChiavePadreDicColumn.ColumnName)
		End Get
	Set(ByVal Value As String)
		SetField(Me(dt760_283.ChiavePadreDicColumn), Value, dt760_283.ChiavePadreDicColumn.ColumnName)
		End Set
	End Property

	Public Property ChiavePadreCustom() As String
  Get
		Return GetFieldString(Me(dt760_283.ChiavePadreCustomColumn), dt760_283.ChiavePadreCustomColumn.ColumnName)
		End Get
	Set(ByVal Value As String)
		SetField(Me(dt760_283.ChiavePadreCustomColumn), Value, dt760_283.ChiavePadreCustomColumn.ColumnName)
		End Set
	End Property

	Public Property ChiaveCustom() As String
  Get
		Return GetFieldString(Me(dt760_283.ChiaveCustomColumn), dt760_283.ChiaveCustomColumn.ColumnName)
		End Get
	Set(ByVal Value As String)
		SetField(Me(dt760_283.ChiaveCustomColumn), Value, dt760_283.ChiaveCustomColumn.ColumnName)
		End Set
	End Property

	Public Property Calcolo() As Int16
  Get
		Return GetFieldShort(Me(dt760_283.CalcoloColumn), dt760_283.CalcoloColumn.ColumnName)
		End Get
	Set(ByVal Value As Int16)
  ' A substring test over "0|1". Only "0" and "1" are contained, so 1 is stored, while 10, -1 and
  ' 5 are rejected because "10", "-1" and "5" do not appear.
  If Not "0|1".Contains(value.ToString()) Then
  	' A rejected value shows a modal message and returns without storing it or throwing. The old
  	' value stays, and callers can see the rejection only by reading the property back.
  	MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 760_283",value.ToString()))
  Else
		SetField(Me(dt760_283.CalcoloColumn), Value, dt760_283.CalcoloColumn.ColumnName)
  End If
		End Set
	End Property

	Public Property CodEst() As String
  Get
		Return GetFieldString(Me(dt760_283.CodEstColumn), dt760_283.CodEstColumn.ColumnName)
		End Get
	Set(ByVal Value As String)
		SetField(Me(dt760_283.CodEstColumn), Value, dt760_283.CodEstColumn.ColumnName)
		End Set
	End Property

	Public Property Anno() As String
  Get
		Return GetFieldString(Me(dt760_283.AnnoColumn), dt760_283.AnnoColumn.ColumnName)
		End Get
	Set(ByVal Value As String)
		SetField(Me(dt760_283.AnnoColumn), Value, dt760_283.AnnoColumn.ColumnName)
		End Set
	End Property

	Public Property ReddEst() As Long
  Get
		' The parameterless getter always passes False. The overload that takes a Boolean lets the
		' caller choose the value passed instead.
		Return GetFieldlong(Me(dt760_283.ReddEstColumn), dt760_283.ReddEstColumn.ColumnName,False)
		End Get
	Set(ByVal Value As Long)
		SetField(Me(dt760_283.ReddEstColumn), Value, dt760_283.ReddEstColumn.ColumnName)
		End Set
	End Property

''' <summary>
''' Read-only overload. It reads the same cell through the same helper, passing the caller's flag
''' unchanged.
''' </summary>
Public ReadOnly Property ReddEst(bolNegative As Boolean) As Long
Get
    Return GetFieldlong(Me(dt760_283.ReddEstColumn), dt760_283.ReddEstColumn.ColumnName,bolNegative)
End Get
End Property

	Public Property ImpEst() As Long
  Get
		Return GetFieldlong(Me(dt760_283.ImpEstColumn), dt760_283.ImpEstColumn.ColumnName,False)
		End Get
	Set(ByVal Value As Long)
		SetField(Me(dt760_283.ImpEstColumn), Value, dt760_283.ImpEstColumn.ColumnName)
		End Set
	End Property

Public ReadOnly Property ImpEst(bolNegative As Boolean) As Long
Get
    Return GetFieldlong(Me(dt760_283.ImpEstColumn), dt760_283.ImpEstColumn.ColumnName,bolNegative)
End Get
End Property

	Public Property ReddComp() As Long
  Get
		Return GetFieldlong(Me(dt760_283.ReddCompColumn), dt760_283.ReddCompColumn.ColumnName,False)
		End Get
	Set(ByVal Value As Long)
		SetField(Me(dt760_283.ReddCompColumn), Value, dt760_283.ReddCompColumn.ColumnName)
		End Set
	End Property

Public ReadOnly Property ReddComp(bolNegative As Boolean) As Long
Get
    Return GetFieldlong(Me(dt760_283.ReddCompColumn), dt760_283.ReddCompColumn.ColumnName,bolNegative)
End Get
End Property

	Public Property CrArt165() As Long
  Get
		Return GetFieldlong(Me(dt760_283.CrArt165Column), dt760_283.CrArt165Column.ColumnName,False)
		End Get
	Set(ByVal Value As Long)
		SetField(Me(dt760_283.CrArt165Column), Value, dt760_283.CrArt165Column.ColumnName)
		End Set
	End Property

Public ReadOnly Property CrArt165(bolNegative As Boolean) As Long
Get
    Return GetFieldlong(Me(dt760_283.CrArt165Column), dt760_283.CrArt165Column.ColumnName,bolNegative)
End Get
End Property

	Public Property ImpLorda() As Long
  Get
		Return GetFieldlong(Me(dt760_283.ImpLordaColumn), dt760_283.ImpLordaColumn.ColumnName,False)
		End Get
	Set(ByVal Value As Long)
		SetField(Me(dt760_283.ImpLordaColumn), Value, dt760_283.ImpLordaColumn.ColumnName)
		End Set
	End Property

Public ReadOnly Property ImpLorda(bolNegative As Boolean) As Long
Get
    Return GetFieldlong(Me(dt760_283.ImpLordaColumn), dt760_283.ImpLordaColumn.ColumnName,bolNegative)
End Get
End Property

	Public Property Aliquota() As Decimal
  Get
		' The Decimal helper takes the same trailing flag as the Long helper, and this getter
		' fixes it at False.
		Return GetFieldDec(Me(dt760_283.AliquotaColumn), dt760_283.AliquotaColumn.ColumnName,False)
		End Get
	Set(ByVal Value As Decimal)
		SetField(Me(dt760_283.AliquotaColumn), Value, dt760_283.AliquotaColumn.ColumnName)
		End Set
	End Property

Public ReadOnly Property Aliquota(bolNegative As Boolean) As Decimal
Get
    Return GetFieldDec(Me(dt760_283.AliquotaColumn), dt760_283.AliquotaColumn.ColumnName,bolNegative)
End Get
End Property

	Public Property CalcEccImpNaz() As Int16
  Get
		Return GetFieldShort(Me(dt760_283.CalcEccImpNazColumn), dt760_283.CalcEccImpNazColumn.ColumnName)
		End Get
	Set(ByVal Value As Int16)
		' Unlike Calcolo and CreInd, this Int16 setter has no allowed-value check, so any Int16 is
		' stored.
		SetField(Me(dt760_283.CalcEccImpNazColumn), Value, dt760_283.CalcEccImpNazColumn.ColumnName)
		End Set
	End Property

	Public Property EccImpNaz() As Long
  Get
		Return GetFieldlong(Me(dt760_283.EccImpNazColumn), dt760_283.EccImpNazColumn.ColumnName,False)
		End Get
	Set(ByVal Value As Long)
		SetField(Me(dt760_283.EccImpNazColumn), Value, dt760_283.EccImpNazColumn.ColumnName)
		End Set
	End Property

Public ReadOnly Property EccImpNaz(bolNegative As Boolean) As Long
Get
    Return GetFieldlong(Me(dt760_283.EccImpNazColumn), dt760_283.EccImpNazColumn.ColumnName,bolNegative)
End Get
End Property

	Public Property EccImpEst() As Long
  Get
		Return GetFieldlong(Me(dt760_283.EccImpEstColumn), dt760_283.EccImpEstColumn.ColumnName,False)
		End Get
	Set(ByVal Value As Long)
		SetField(Me(dt760_283.EccImpEstColumn), Value, dt760_283.EccImpEstColumn.ColumnName)
		End Set
	End Property

Public ReadOnly Property EccImpEst(bolNegative As Boolean) As Long
Get
    Return GetFieldlong(Me(dt760_283.EccImpEstColumn), dt760_283.EccImpEstColumn.ColumnName,bolNegative)
End Get
End Property

	Public Property EccImpNazPrec() As Long
  Get
		Return GetFieldlong(Me(dt760_283.EccImpNazPrecColumn), dt760_283.EccImpNazPrecColumn.ColumnName,False)
		End Get
	Set(ByVal Value As Long)
		SetField(Me(dt760_283.EccImpNazPrecColumn), Value, dt760_283.EccImpNazPrecColumn.ColumnName)
		End Set
	End Property

Public ReadOnly Property EccImpNazPrec(bolNegative As Boolean) As Long
Get
    Return GetFieldlong(Me(dt760_283.EccImpNazPrecColumn), dt760_283.EccImpNazPrecColumn.ColumnName,bolNegative)
End Get
End Property

	Public Property EccImpNazNeg() As Long
  Get
		Return GetFieldlong(Me(dt760_283.EccImpNazNegColumn), dt760_283.EccImpNazNegColumn.ColumnName,False)
		End Get
	Set(ByVal Value As Long)
		SetField(Me(dt760_283.EccImpNazNegColumn), Value, dt760_283.EccImpNazNegColumn.ColumnName)
		End Set
	End Property

Public ReadOnly Property EccImpNazNeg(bolNegative As Boolean) As Long
Get
    Return GetFieldlong(Me(dt760_283.EccImpNazNegColumn), dt760_283.EccImpNazNegColumn.ColumnName,bolNegative)
End Get
End Property

	Public Property CrEccNazPrec() As Long
  Get
		Return GetFieldlong(Me(dt760_283.CrEccNazPrecColumn), dt760_283.CrEccNazPrecColumn.ColumnName,False)
		End Get
	Set(ByVal Value As Long)
		SetField(Me(dt760_283.CrEccNazPrecColumn), Value, dt760_283.CrEccNazPrecColumn.ColumnName)
		End Set
	End Property

Public ReadOnly Property CrEccNazPrec(bolNegative As Boolean) As Long
Get
    Return GetFieldlong(Me(dt760_283.CrEccNazPrecColumn), dt760_283.CrEccNazPrecColumn.ColumnName,bolNegative)
End Get
End Property

	Public Property EccImpEstPrec() As Long
  Get
		Return GetFieldlong(Me(dt760_283.EccImpEstPrecColumn), dt760_283.EccImpEstPrecColumn.ColumnName,False)
		End Get
	Set(ByVal Value As Long)
		SetField(Me(dt760_283.EccImpEstPrecColumn), Value, dt760_283.EccImpEstPrecColumn.ColumnName)
		End Set
	End Property

Public ReadOnly Property EccImpEstPrec(bolNegative As Boolean) As Long
Get
    Return GetFieldlong(Me(dt760_283.EccImpEstPrecColumn), dt760_283.EccImpEstPrecColumn.ColumnName,bolNegative)
End Get
End Property

	Public Property CrEccEstPrec() As Long
  Get
		Return GetFieldlong(Me(dt760_283.CrEccEstPrecColumn), dt760_283.CrEccEstPrecColumn.ColumnName,False)
		End Get
	Set(ByVal Value As Long)
		SetField(Me(dt760_283.CrEccEstPrecColumn), Value, dt760_283.CrEccEstPrecColumn.ColumnName)
		End Set
	End Property

Public ReadOnly Property CrEccEstPrec(bolNegative As Boolean) As Long
Get
    Return GetFieldlong(Me(dt760_283.CrEccEstPrecColumn), dt760_283.CrEccEstPrecColumn.ColumnName,bolNegative)
End Get
End Property

	Public Property CalcEccImpNazRes() As Int16
  Get
		Return GetFieldShort(Me(dt760_283.CalcEccImpNazResColumn), dt760_283.CalcEccImpNazResColumn.ColumnName)
		End Get
	Set(ByVal Value As Int16)
		SetField(Me(dt760_283.CalcEccImpNazResColumn), Value, dt760_283.CalcEccImpNazResColumn.ColumnName)
		End Set
	End Property

	Public Property EccImpNazRes() As Long
  Get
		Return GetFieldlong(Me(dt760_283.EccImpNazResColumn), dt760_283.EccImpNazResColumn.ColumnName,False)
		End Get
	Set(ByVal Value As Long)
		SetField(Me(dt760_283.EccImpNazResColumn), Value, dt760_283.EccImpNazResColumn.ColumnName)
		End Set
	End Property

Public ReadOnly Property EccImpNazRes(bolNegative As Boolean) As Long
Get
    Return GetFieldlong(Me(dt760_283.EccImpNazResColumn), dt760_283.EccImpNazResColumn.ColumnName,bolNegative)
End Get
End Property

	Public Property EccImpEstRes() As Long
  Get
		Return GetFieldlong(Me(dt760_283.EccImpEstResColumn), dt760_283.EccImpEstResColumn.ColumnName,False)
		End Get
	Set(ByVal Value As Long)
		SetField(Me(dt760_283.EccImpEstResColumn), Value, dt760_283.EccImpEstResColumn.ColumnName)
		End Set
	End Property

Public ReadOnly Property EccImpEstRes(bolNegative As Boolean) As Long
Get
    Return GetFieldlong(Me(dt760_283.EccImpEstResColumn), dt760_283.EccImpEstResColumn.ColumnName,bolNegative)
End Get
End Property

	Public Property Debito() As Long
  Get
		Return GetFieldlong(Me(dt760_283.DebitoColumn), dt760_283.DebitoColumn.ColumnName,False)
		End Get
	Set(ByVal Value As Long)
		SetField(Me(dt760_283.DebitoColumn), Value, dt760_283.DebitoColumn.ColumnName)
		End Set
	End Property

Public ReadOnly Property Debito(bolNegative As Boolean) As Long
Get
    Return GetFieldlong(Me(dt760_283.DebitoColumn), dt760_283.DebitoColumn.ColumnName,bolNegative)
End Get
End Property

	Public Property CreInd() As Int16
  Get
		Return GetFieldShort(Me(dt760_283.CreIndColumn), dt760_283.CreIndColumn.ColumnName)
		End Get
	Set(ByVal Value As Int16)
  ' Same substring test over "0|1|2": 0, 1 and 2 are stored, while 12 is rejected because "12"
  ' does not appear in "0|1|2".
  If Not "0|1|2".Contains(value.ToString()) Then
  	MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CreInd della tabella 760_283",value.ToString()))
  Else
		SetField(Me(dt760_283.CreIndColumn), Value, dt760_283.CreIndColumn.ColumnName)
  End If
		End Set
	End Property

	Public Property Sys_NumArc() As String
  Get
		Return GetFieldString(Me(dt760_283.Sys_NumArcColumn), dt760_283.Sys_NumArcColumn.ColumnName)
		End Get
	Set(ByVal Value As String)
		SetField(Me(dt760_283.Sys_NumArcColumn), Value, dt760_283.Sys_NumArcColumn.ColumnName)
		End Set
	End Property

	Public Property Sys_Identity() As Integer
  Get
		Return GetFieldInt(Me(dt760_283.Sys_IdentityColumn), dt760_283.Sys_IdentityColumn.ColumnName)
		End Get
	Set(ByVal Value As Integer)
		' Assigning this value replaces the auto-increment value. Because this column is part of
		' the primary key, a value already used by another row in the table breaks uniqueness.
		SetField(Me(dt760_283.Sys_IdentityColumn), Value, dt760_283.Sys_IdentityColumn.ColumnName)
		End Set
	End Property

	Public Property Sys_NumDic() As Integer
  Get
		Return GetFieldInt(Me(dt760_283.Sys_NumDicColumn), dt760_283.Sys_NumDicColumn.ColumnName)
		End Get
	Set(ByVal Value As Integer)
		' Must be set before the row is added, since the column is non-nullable and has no
		' default.
		SetField(Me(dt760_283.Sys_NumDicColumn), Value, dt760_283.Sys_NumDicColumn.ColumnName)
		End Set
	End Property

End Class

End Class
