' Defines a typed DataSet that holds one table, 760_071, together with its typed table class (42
' columns) and its typed row class. A new set builds the table in InitClass. A deserialized set
' rebuilds the table from the stored XML schema, merges the schema's columns into it and then
' calls InitVars, so the cached column fields point at columns that really exist. Every row
' property reaches its column through the table's cached fields, so any path that gives a table
' its columns without InitClass must be followed by InitVars. The table creates its rows as
' _760_071Row objects, which the indexer and FindByKey cast to, and it locates rows through a
' six-column unique primary key.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase


''' <summary>
''' Serializable works together with the protected (SerializationInfo, StreamingContext) constructor
''' below, which runtime serialization calls to rebuild the set. DebuggerStepThrough makes the
''' debugger step over the members of this class.
''' </summary>
<Serializable(), _
 DebuggerStepThrough()> _
Public Class ds760_071
	Inherits DataSetBase
	
	#Region " Costruttore "
	
	''' <summary>
	''' Cached reference to the set's single table. InitClass or InitVars sets it, and the _760_071
	''' property returns it. After deserialization it stays Nothing if the stored schema had no
	''' table named 760_071.
	''' </summary>
	Private dt760_071 As _760_071DataTable
	
	#End Region 'Costruttore

#Region " Costruttore "
	Public Sub New()
		MyBase.New()

		' A plain construction builds the default schema. That means the one typed table with all
		' its columns and its key constraint, plus the set's name and constraint setting.
		InitClass()
	End Sub

	Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
		MyBase.New()

		' SerializationInfo.GetValue throws if no "XmlSchema" entry was stored. So the Else branch
		' runs only when the stored entry itself is Nothing.
		Dim xmlSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)

		If Not (xmlSchema Is Nothing) Then
			Dim ds As DataSet = New DataSet()
			' The schema is read into a throwaway DataSet first, so the typed table can be created
			' and added before the schema's columns are merged in.
			ds.ReadXmlSchema(New XML.XmlTextReader(New IO.StringReader(xmlSchema)))

			' Only the table named 760_071 is wrapped in the typed class. Any other table in the
			' schema reaches this set as a plain DataTable through the Merge below.
			If (Not (ds.Tables("760_071")) Is Nothing) Then
				' The copy constructor takes only the name from the schema table and creates no
				' columns. The columns arrive with the Merge two steps later.
				MyBase.Tables.Add(New _760_071DataTable(ds.Tables("760_071")))
			End If
			Me.DataSetName = ds.DataSetName
			' The constraint setting is copied before merging, so the merged schema is checked the
			' same way the sending set checked it.
			Me.EnforceConstraints = ds.EnforceConstraints
			' The throwaway set holds a schema and no rows. Merging with MissingSchemaAction.Add
			' therefore adds the missing columns, constraints and tables to this set's tables,
			' matched by table name, but no data.
			MyBase.Merge(ds, False, System.Data.MissingSchemaAction.Add)
			' The typed table's column fields can be bound only now, because its columns came from
			' the Merge and not from InitClass.
			Me.InitVars()
		Else
			' With no stored schema, the default layout is built, just as in the public
			' constructor.
			Me.InitClass()
		End If
		' Fills the tables with the serialized rows. It runs last because the rows need the
		' columns that the schema steps above created.
		Me.GetSerializationData(info, context)
	End Sub

	Friend Sub InitVars()
		' CType yields Nothing when no table has this name. If a table with this name exists but
		' is not of the typed class, the cast throws InvalidCastException.
		Me.dt760_071 = CType(MyBase.Tables("760_071"), _760_071DataTable)
		' The table's own InitVars binds its 42 column fields by name. It is skipped when the
		' table is missing, which leaves the set's field Nothing.
		If Not dt760_071 Is Nothing Then dt760_071.InitVars()
	End Sub

	Private Sub InitClass()
		Me.DataSetName = "ds760_071"
		' With constraints enforced, the unique key on the table is checked on every row add and
		' every key change.
		Me.EnforceConstraints = True

		dt760_071 = New _760_071DataTable()
		' The field and the Tables entry refer to the same instance, so rows added through either
		' one end up in the same table.
		MyBase.Tables.Add(dt760_071)
	End Sub

	''' <summary>
	''' Returning False tells design-time serialization not to persist the Tables collection,
	''' because InitClass rebuilds the table in code.
	''' </summary>
	Protected Overrides Function ShouldSerializeTables() As Boolean
		Return False
	End Function

	''' <summary>
	''' Same as for Tables: the Relations collection is not persisted. This set defines no
	''' relations.
	''' </summary>
	Protected Overrides Function ShouldSerializeRelations() As Boolean
		Return False
	End Function


	''' <summary>
	''' Looks up a table by its exact runtime type and returns the first match, or Nothing. For
	''' example, GetType(_760_071DataTable) returns this set's table, while GetType(DataTableBase)
	''' returns Nothing, because a base type never equals the derived type.
	''' </summary>
	Public Overloads Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
		Dim dt As DataTable

		For Each dt In Tables
			' The cast to DataTableBase throws InvalidCastException if the matched table does not
			' derive from DataTableBase, for example a plain DataTable that came in through Merge
			' when that DataTable type was passed in.
			If Object.Equals(dt.GetType, objtype) Then Return CType(dt, DataTableBase)
		Next dt

		Return Nothing
	End Function

#End Region 'Costruttore

#Region " Tabelle "
	''' <summary>
	''' Returns the cached field and does not search Tables. After a deserialization without this
	''' table it returns Nothing.
	''' </summary>
	Public ReadOnly Property _760_071() As _760_071DataTable
		Get
			Return Me.dt760_071
		End Get
	End Property

#End Region 'Tabelle

#Region " Metodi "
	''' <summary>
	''' The clone gets bridator own table instance. InitVars rebinds the private field to the table
	''' actually held in the clone's Tables collection.
	''' </summary>
	Public Overrides Function Clone() As DataSet
		' The cast works because the base Clone creates an instance of the runtime type, which
		' here is ds760_071.
		Dim cln As ds760_071 = CType(MyBase.Clone(), ds760_071)
		cln.InitVars()
		Return cln
	End Function

	<DebuggerStepThrough()> _
	Public Class _760_071DataTable
		Inherits DataTableBase
		Implements IEnumerable

		''' <summary>
		''' Cached column references, one per column. InitClass fills them when it creates the
		''' columns, and InitVars fills them by name lookup when the columns came from elsewhere.
		''' Every ...Column property and every row property goes through these fields.
		''' </summary>
		Private dcFLAG As DataColumn
		Private dcDatVar As DataColumn
		Private dcOraVar As DataColumn
		Private dcFlagEdit As DataColumn
		Private dcChiavePadreDic As DataColumn
		Private dcChiavePadreCustom As DataColumn
		Private dcChiaveCustom As DataColumn
		Private dcChiaveMov As DataColumn
		Private dcKeyCodFisM As DataColumn
		Private dcKeyCodFisCFC As DataColumn
		Private dcCalc_M As DataColumn
		Private dcCodFisCont As DataColumn
		Private dcReddito As DataColumn
		Private dcAliquota As DataColumn
		Private dcImposta As DataColumn
		Private dcImpEst As DataColumn
		Private dcCalcImpDov As DataColumn
		Private dcImpDov As DataColumn
		Private dcStabOrg As DataColumn
		Private dcRip_M As DataColumn
		Private dcTrasp As DataColumn
		Private dcCodFis As DataColumn
		Private dcDenom1 As DataColumn
		Private dcSoggNoRes As DataColumn
		Private dcUtiDistr As DataColumn
		Private dcR2_SalIni As DataColumn
		Private dcR2_ImpAppl As DataColumn
		Private dcR2_Com6Man As DataColumn
		Private dcR2_Com6 As DataColumn
		Private dcR2_Com7Man As DataColumn
		Private dcR2_Com7 As DataColumn
		Private dcR2_SalFin As DataColumn
		Private dcRiporto As DataColumn
		Private dcRedCFC As DataColumn
		Private dcSalFinCFC As DataColumn
		Private dcImpPagEst As DataColumn
		Private dcImpEstPrec As DataColumn
		Private dcUtDistr As DataColumn
		Private dcImpUtDistr As DataColumn
		Private dcSys_NumArc As DataColumn
		Private dcSys_Identity As DataColumn
		Private dcSys_NumDic As DataColumn

#Region " Costruttore "
		''' <summary>
		''' The base constructor receives the table name 760_071, which is the name the set uses in
		''' Tables lookups and in Merge matching.
		''' </summary>
		Friend Sub New()
			MyBase.New("760_071")

			' The columns and the key constraint must exist before any row is created, because
			' rows are built against the table's column layout.
			InitClass()
			' The same five settings are assigned in both constructors, so a table rebuilt from a
			' schema carries the same values as a new one.
			Me.NomeDatabase="BNSTUDIO-2023"
			Me.YearForDbUnico="2023"
			Me.Schema=""
			Me.OrdineAggiornamento=0
			Me.ProgramNs="lannodor"

		End Sub

		''' <summary>
		''' Builds an empty table that takes only the source table's name. It adds no columns and
		''' does not call InitClass, so the caller must supply the columns (the set does so with
		''' Merge) and then call InitVars.
		''' </summary>
		Friend Sub New(ByVal table As DataTable)
			MyBase.New(table.TableName)
			Me.NomeDatabase="BNSTUDIO-2023"
			Me.YearForDbUnico="2023"
			Me.Schema=""
			Me.OrdineAggiornamento=0
			Me.ProgramNs="lannodor"
		End Sub

		''' <summary>
		''' Each column is looked up by name, and a name missing from the table leaves bridator field
		''' Nothing. The row property for that column then fails on first use.
		''' </summary>
		Friend Overloads Sub InitVars()
			dcFLAG = MyBase.Columns("FLAG")
			dcDatVar = MyBase.Columns("DatVar")
			dcOraVar = MyBase.Columns("OraVar")
			dcFlagEdit = MyBase.Columns("FlagEdit")
			dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
			dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
			dcChiaveCustom = MyBase.Columns("ChiaveCustom")
			dcChiaveMov = MyBase.Columns("ChiaveMov")
			dcKeyCodFisM = MyBase.Columns("KeyCodFisM")
			dcKeyCodFisCFC = MyBase.Columns("KeyCodFisCFC")
			dcCalc_M = MyBase.Columns("Calc_M")
			dcCodFisCont = MyBase.Columns("CodFisCont")
			dcReddito = MyBase.Columns("Reddito")
			dcAliquota = MyBase.Columns("Aliquota")
			dcImposta = MyBase.Columns("Imposta")
			dcImpEst = MyBase.Columns("ImpEst")
			dcCalcImpDov = MyBase.Columns("CalcImpDov")
			dcImpDov = MyBase.Columns("ImpDov")
			dcStabOrg = MyBase.Columns("StabOrg")
			dcRip_M = MyBase.Columns("Rip_M")
			dcTrasp = MyBase.Columns("Trasp")
			dcCodFis = MyBase.Columns("CodFis")
			dcDenom1 = MyBase.Columns("Denom1")
			dcSoggNoRes = MyBase.Columns("SoggNoRes")
			dcUtiDistr = MyBase.Columns("UtiDistr")
			dcR2_SalIni = MyBase.Columns("R2_SalIni")
			dcR2_ImpAppl = MyBase.Columns("R2_ImpAppl")
			dcR2_Com6Man = MyBase.Columns("R2_Com6Man")
			dcR2_Com6 = MyBase.Columns("R2_Com6")
			dcR2_Com7Man = MyBase.Columns("R2_Com7Man")
			dcR2_Com7 = MyBase.Columns("R2_Com7")
			dcR2_SalFin = MyBase.Columns("R2_SalFin")
			dcRiporto = MyBase.Columns("Riporto")
			dcRedCFC = MyBase.Columns("RedCFC")
			dcSalFinCFC = MyBase.Columns("SalFinCFC")
			dcImpPagEst = MyBase.Columns("ImpPagEst")
			dcImpEstPrec = MyBase.Columns("ImpEstPrec")
			dcUtDistr = MyBase.Columns("UtDistr")
			dcImpUtDistr = MyBase.Columns("ImpUtDistr")
			dcSys_NumArc = MyBase.Columns("Sys_NumArc")
			dcSys_Identity = MyBase.Columns("Sys_Identity")
			dcSys_NumDic = MyBase.Columns("Sys_NumDic")
		End Sub

		''' <summary>
		''' The column order and the MaxLength values define the layout. Assigning a string
		''' longer than MaxLength, for example 17 characters to CodFis with bridator limit of 16,
		''' throws ArgumentException.
		''' </summary>
		Private Sub InitClass()
			' Each string column gets a MaxLength. Numeric columns (Short, Long, Decimal, Integer)
			' have none, and their range is set by the .NET type, for example Short allows -32768
			' to 32767.
			dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
			dcFLAG.MaxLength = 1
			MyBase.Columns.Add(dcFLAG)
			dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
			dcDatVar.MaxLength = 6
			MyBase.Columns.Add(dcDatVar)
			dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
			dcOraVar.MaxLength = 4
			MyBase.Columns.Add(dcOraVar)
			dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
			dcFlagEdit.MaxLength = 1
			MyBase.Columns.Add(dcFlagEdit)
			dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(String), Nothing, System.Data.MappingType.Element)
			dcChiavePadreDic.MaxLength = 4
			' The "PK" flag lives only in ExtendedProperties and does not affect how rows are
			' located. Rows.Find uses the six columns of the unique constraint at the end of this
			' method, and those include Sys_NumArc and Sys_Identity but not KeyCodFisM or
			' KeyCodFisCFC.
			dcChiavePadreDic.ExtendedProperties.Add("PK", True)
			MyBase.Columns.Add(dcChiavePadreDic)
			dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(String), Nothing, System.Data.MappingType.Element)
			dcChiavePadreCustom.MaxLength = 3
			dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
			MyBase.Columns.Add(dcChiavePadreCustom)
			dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
			dcChiaveCustom.MaxLength = 3
			dcChiaveCustom.ExtendedProperties.Add("PK", True)
			MyBase.Columns.Add(dcChiaveCustom)
			dcChiaveMov = New DataColumn("ChiaveMov", GetType(String), Nothing, System.Data.MappingType.Element)
			dcChiaveMov.MaxLength = 4
			dcChiaveMov.ExtendedProperties.Add("PK", True)
			MyBase.Columns.Add(dcChiaveMov)
			dcKeyCodFisM = New DataColumn("KeyCodFisM", GetType(String), Nothing, System.Data.MappingType.Element)
			dcKeyCodFisM.MaxLength = 16
			dcKeyCodFisM.ExtendedProperties.Add("PK", True)
			MyBase.Columns.Add(dcKeyCodFisM)
			dcKeyCodFisCFC = New DataColumn("KeyCodFisCFC", GetType(String), Nothing, System.Data.MappingType.Element)
			dcKeyCodFisCFC.MaxLength = 16
			dcKeyCodFisCFC.ExtendedProperties.Add("PK", True)
			MyBase.Columns.Add(dcKeyCodFisCFC)
			dcCalc_M = New DataColumn("Calc_M", GetType(short), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcCalc_M)
			dcCodFisCont = New DataColumn("CodFisCont", GetType(String), Nothing, System.Data.MappingType.Element)
			dcCodFisCont.MaxLength = 16
			MyBase.Columns.Add(dcCodFisCont)
			dcReddito = New DataColumn("Reddito", GetType(long), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcReddito)
			dcAliquota = New DataColumn("Aliquota", GetType(decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcAliquota)
			dcImposta = New DataColumn("Imposta", GetType(long), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcImposta)
			dcImpEst = New DataColumn("ImpEst", GetType(long), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcImpEst)
			dcCalcImpDov = New DataColumn("CalcImpDov", GetType(short), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcCalcImpDov)
			dcImpDov = New DataColumn("ImpDov", GetType(long), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcImpDov)
			dcStabOrg = New DataColumn("StabOrg", GetType(String), Nothing, System.Data.MappingType.Element)
			dcStabOrg.MaxLength = 1
			MyBase.Columns.Add(dcStabOrg)
			dcRip_M = New DataColumn("Rip_M", GetType(short), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcRip_M)
			dcTrasp = New DataColumn("Trasp", GetType(String), Nothing, System.Data.MappingType.Element)
			dcTrasp.MaxLength = 1
			MyBase.Columns.Add(dcTrasp)
			dcCodFis = New DataColumn("CodFis", GetType(String), Nothing, System.Data.MappingType.Element)
			dcCodFis.MaxLength = 16
			MyBase.Columns.Add(dcCodFis)
			dcDenom1 = New DataColumn("Denom1", GetType(String), Nothing, System.Data.MappingType.Element)
			dcDenom1.MaxLength = 50
			MyBase.Columns.Add(dcDenom1)
			dcSoggNoRes = New DataColumn("SoggNoRes", GetType(String), Nothing, System.Data.MappingType.Element)
			dcSoggNoRes.MaxLength = 1
			MyBase.Columns.Add(dcSoggNoRes)
			dcUtiDistr = New DataColumn("UtiDistr", GetType(long), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcUtiDistr)
			dcR2_SalIni = New DataColumn("R2_SalIni", GetType(long), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcR2_SalIni)
			dcR2_ImpAppl = New DataColumn("R2_ImpAppl", GetType(long), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcR2_ImpAppl)
			dcR2_Com6Man = New DataColumn("R2_Com6Man", GetType(long), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcR2_Com6Man)
			dcR2_Com6 = New DataColumn("R2_Com6", GetType(long), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcR2_Com6)
			dcR2_Com7Man = New DataColumn("R2_Com7Man", GetType(long), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcR2_Com7Man)
			dcR2_Com7 = New DataColumn("R2_Com7", GetType(long), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcR2_Com7)
			dcR2_SalFin = New DataColumn("R2_SalFin", GetType(long), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcR2_SalFin)
			dcRiporto = New DataColumn("Riporto", GetType(short), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcRiporto)
			dcRedCFC = New DataColumn("RedCFC", GetType(long), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcRedCFC)
			dcSalFinCFC = New DataColumn("SalFinCFC", GetType(long), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcSalFinCFC)
			dcImpPagEst = New DataColumn("ImpPagEst", GetType(long), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcImpPagEst)
			dcImpEstPrec = New DataColumn("ImpEstPrec", GetType(long), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcImpEstPrec)
			dcUtDistr = New DataColumn("UtDistr", GetType(long), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcUtDistr)
			dcImpUtDistr = New DataColumn("ImpUtDistr", GetType(long), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcImpUtDistr)
			dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
			dcSys_NumArc.MaxLength = 3
			MyBase.Columns.Add(dcSys_NumArc)
			' Sys_Identity is an auto-increment column that starts at 1 and steps by 1. Rows
			' created through this table get 1, 2, 3 and so on, which keeps the last column of the
			' key distinct even when the other five columns are equal.
			dcSys_Identity = New DataColumn("Sys_Identity", GetType(integer), Nothing, System.Data.MappingType.Element)
			dcSys_Identity.AllowDBNull = false
			dcSys_Identity.AutoIncrement = true
			dcSys_Identity.AutoIncrementSeed = 1
			dcSys_Identity.AutoIncrementStep = 1
			MyBase.Columns.Add(dcSys_Identity)
			' Sys_NumDic disallows nulls and has no default value. A row that never gets this
			' value set throws NoNullAllowedException when it is added to the table.
			dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(integer), Nothing, System.Data.MappingType.Element)
			dcSys_NumDic.AllowDBNull = false
			MyBase.Columns.Add(dcSys_NumDic)
			' The final True makes this constraint the table's primary key. Its six columns, in
			' this order, are the key that FindByKey passes to Rows.Find. Adding a row or changing
			' a key value so that all six match an existing row throws ConstraintException while
			' EnforceConstraints is True.
			MyBase.Constraints.Add(New UniqueConstraint("Uqc760_071", New DataColumn(){dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcChiaveMov, dcSys_NumArc, dcSys_Identity}, true))
		End Sub

		''' <summary>
		''' Each ...Column property returns the cached field without a lookup. It returns Nothing if
		''' InitVars ran against a table that lacks that column name.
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

		Public ReadOnly Property ChiaveMovColumn() As DataColumn
			Get
				Return dcChiaveMov
			End Get
		End Property

		Public ReadOnly Property KeyCodFisMColumn() As DataColumn
			Get
				Return dcKeyCodFisM
			End Get
		End Property

		Public ReadOnly Property KeyCodFisCFCColumn() As DataColumn
			Get
				Return dcKeyCodFisCFC
			End Get
		End Property

		Public ReadOnly Property Calc_MColumn() As DataColumn
			Get
				Return dcCalc_M
			End Get
		End Property

		Public ReadOnly Property CodFisContColumn() As DataColumn
			Get
				Return dcCodFisCont
			End Get
		End Property

		Public ReadOnly Property RedditoColumn() As DataColumn
			Get
				Return dcReddito
			End Get
		End Property

		Public ReadOnly Property AliquotaColumn() As DataColumn
			Get
				Return dcAliquota
			End Get
		End Property

		Public ReadOnly Property ImpostaColumn() As DataColumn
			Get
				Return dcImposta
			End Get
		End Property

		Public ReadOnly Property ImpEstColumn() As DataColumn
			Get
				Return dcImpEst
			End Get
		End Property

		Public ReadOnly Property CalcImpDovColumn() As DataColumn
			Get
				Return dcCalcImpDov
			End Get
		End Property

		Public ReadOnly Property ImpDovColumn() As DataColumn
			Get
				Return dcImpDov
			End Get
		End Property

		Public ReadOnly Property StabOrgColumn() As DataColumn
			Get
				Return dcStabOrg
			End Get
		End Property

		Public ReadOnly Property Rip_MColumn() As DataColumn
			Get
				Return dcRip_M
			End Get
		End Property

		Public ReadOnly Property TraspColumn() As DataColumn
			Get
				Return dcTrasp
			End Get
		End Property

		Public ReadOnly Property CodFisColumn() As DataColumn
			Get
				Return dcCodFis
			End Get
		End Property

		Public ReadOnly Property Denom1Column() As DataColumn
			Get
				Return dcDenom1
			End Get
		End Property

		Public ReadOnly Property SoggNoResColumn() As DataColumn
			Get
				Return dcSoggNoRes
			End Get
		End Property

		Public ReadOnly Property UtiDistrColumn() As DataColumn
			Get
				Return dcUtiDistr
			End Get
		End Property

		Public ReadOnly Property R2_SalIniColumn() As DataColumn
			Get
				Return dcR2_SalIni
			End Get
		End Property

		Public ReadOnly Property R2_ImpApplColumn() As DataColumn
			Get
				Return dcR2_ImpAppl
			End Get
		End Property

		Public ReadOnly Property R2_Com6ManColumn() As DataColumn
			Get
				Return dcR2_Com6Man
			End Get
		End Property

		Public ReadOnly Property R2_Com6Column() As DataColumn
			Get
				Return dcR2_Com6
			End Get
		End Property

		Public ReadOnly Property R2_Com7ManColumn() As DataColumn
			Get
				Return dcR2_Com7Man
			End Get
		End Property

		Public ReadOnly Property R2_Com7Column() As DataColumn
			Get
				Return dcR2_Com7
			End Get
		End Property

		Public ReadOnly Property R2_SalFinColumn() As DataColumn
			Get
				Return dcR2_SalFin
			End Get
		End Property

		Public ReadOnly Property RiportoColumn() As DataColumn
			Get
				Return dcRiporto
			End Get
		End Property

		Public ReadOnly Property RedCFCColumn() As DataColumn
			Get
				Return dcRedCFC
			End Get
		End Property

		Public ReadOnly Property SalFinCFCColumn() As DataColumn
			Get
				Return dcSalFinCFC
			End Get
		End Property

		Public ReadOnly Property ImpPagEstColumn() As DataColumn
			Get
				Return dcImpPagEst
			End Get
		End Property

		Public ReadOnly Property ImpEstPrecColumn() As DataColumn
			Get
				Return dcImpEstPrec
			End Get
		End Property

		Public ReadOnly Property UtDistrColumn() As DataColumn
			Get
				Return dcUtDistr
			End Get
		End Property

		Public ReadOnly Property ImpUtDistrColumn() As DataColumn
			Get
				Return dcImpUtDistr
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
#End Region 'Costruttore

#Region " Metodi "
		''' <summary>
		''' Overloads shadows the base Count with a direct row count. For an empty table it returns
		''' 0.
		''' </summary>
		Public Overloads ReadOnly Property Count() As Integer
			Get
				Return Me.Rows.Count
			End Get
		End Property

		''' <summary>
		''' An index outside 0 to Count-1 throws from Rows(index). The cast succeeds because
		''' NewRowFromBuilder makes every row of this table an _760_071Row.
		''' </summary>
		Public Default ReadOnly Property Item(ByVal index As Integer) As _760_071Row
			Get
				Return CType(Me.Rows(index), _760_071Row)
			End Get
		End Property
		Public Overrides Function Clone() As DataTable
			' The base Clone copies the structure but no rows. InitVars then binds the clone's
			' fields by name to the clone's own Columns collection.
			Dim cln As _760_071DataTable = CType(MyBase.Clone(), _760_071DataTable)
			cln.InitVars()
			Return cln
		End Function

		''' <summary>
		''' NewRow returns a detached row built through NewRowFromBuilder, and the auto-increment
		''' column already holds its next value. The row belongs to the table only after
		''' Add_760_071Row.
		''' </summary>
		Public Function New_760_071Row() As _760_071Row
			Return CType(Me.NewRow, _760_071Row)
		End Function

		Public Sub Remove_760_071Row(ByVal row As _760_071Row)
			' Rows.Remove deletes the row and accepts the change at once, so the row leaves the
			' table without staying behind in a Deleted state.
			Me.Rows.Remove(row)
		End Sub

		Public Sub Add_760_071Row(ByVal row As _760_071Row)
			' Rows.Add is where the key constraint and the non-null rule on Sys_NumDic are
			' checked. For example, a row whose six key values match an existing row throws
			' ConstraintException here and is not added.
			Me.Rows.Add(row)
		End Sub

		''' <summary>
		''' Enumerates the Rows collection. Items come out typed as Object and must be cast to
		''' _760_071Row to use the typed properties.
		''' </summary>
		Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
			Return Me.Rows.GetEnumerator
		End Function

		Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
			' This is the factory that DataTable calls for every new or loaded row. It makes all
			' rows of this table _760_071Row instances, which the indexer, FindByKey and the row
			' constructor's cast to the table all depend on.
			Return New _760_071Row(builder)
		End Function

		''' <summary>
		''' Declares the row class to the DataTable machinery, in step with NewRowFromBuilder.
		''' </summary>
		Protected Overrides Function GetRowType() As System.Type
			Return GetType(_760_071Row)
		End Function

		''' <summary>
		''' The arguments must follow the order of the key constraint's columns. For example,
		''' FindByKey(a, b, c, d, "001", 5) matches only a row whose six key values are exactly
		''' these. It returns Nothing when no row matches.
		''' </summary>
		Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_071Row
			Return CType(Me.Rows.Find(New Object(){ChiavePadreDic,ChiavePadreCustom,ChiaveCustom,ChiaveMov,Sys_NumArc,Sys_Identity}), _760_071Row)
		End Function
#End Region 'Metodi
	End Class

	<DebuggerStepThrough()> _
	Public Class _760_071Row
		Inherits DataRowBase

		''' <summary>
		''' Reference to the owning typed table, taken once in the constructor. Every property of
		''' this row gets its DataColumn through it.
		''' </summary>
		Private dt760_071 As _760_071DataTable

#Region " Costruttore "
		''' <summary>
		''' The row stores bridator table on creation, and every property below reads the columns
		''' through this reference.
		''' </summary>
		Friend Sub New(ByVal rb As DataRowBuilder)
			MyBase.New(rb)

			' The cast relies on the row being created by _760_071DataTable.NewRowFromBuilder,
			' because Me.Table is the table that built the row.
			Me.dt760_071 = CType(Me.Table, _760_071DataTable)

		End Sub
#End Region 'Costruttore

#Region " Имущество "
		''' <summary>
		''' Each property pairs the row's value for a column with that column's name, taken from the
		''' table's cached field. A column that InitVars did not find makes both the getter and the
		''' setter fail on first use.
		''' </summary>
		Public Property FLAG() As String
			Get
				Return Me.GetFieldString(Me.Item(dt760_071.FLAGColumn), dt760_071.FLAGColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me.Item(dt760_071.FLAGColumn), Value, dt760_071.FLAGColumn.ColumnName)
			End Set
		End Property

		Public Property DatVar() As String
			Get
				Return Me.GetFieldString(Me.Item(dt760_071.DatVarColumn), dt760_071.DatVarColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me.Item(dt760_071.DatVarColumn), Value, dt760_071.DatVarColumn.ColumnName)
			End Set
		End Property

		Public Property OraVar() As String
			Get
				Return Me.GetFieldString(Me.Item(dt760_071.OraVarColumn), dt760_071.OraVarColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me.Item(dt760_071.OraVarColumn), Value, dt760_071.OraVarColumn.ColumnName)
			End Set
		End Property

		Public Property FlagEdit() As String
			Get
				Return Me.GetFieldString(Me.Item(dt760_071.FlagEditColumn), dt760_071.FlagEditColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me.Item(dt760_071.FlagEditColumn), Value, dt760_071.FlagEditColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' ChiavePadreDic is the first of the six key columns. Changing it on a row that is already
		''' in the table rechecks the unique constraint.
		''' </summary>
		Public Property ChiavePadreDic() As String
			Get
				Return Me.GetFieldString(Me.Item(dt760_071.ChiavePadreDicColumn), dt760_071.ChiavePadreDicColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me.Item(dt760_071.ChiavePadreDicColumn), Value, dt760_071.ChiavePadreDicColumn.ColumnName)
			End Set
		End Property

		Public Property ChiavePadreCustom() As String
			Get
				Return Me.GetFieldString(Me.Item(dt760_071.ChiavePadreCustomColumn), dt760_071.ChiavePadreCustomColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me.Item(dt760_071.ChiavePadreCustomColumn), Value, dt760_071.ChiavePadreCustomColumn.ColumnName)
			End Set
		End Property

		Public Property ChiaveCustom() As String
			Get
				Return Me.GetFieldString(Me.Item(dt760_071.ChiaveCustomColumn), dt760_071.ChiaveCustomColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me.Item(dt760_071.ChiaveCustomColumn), Value, dt760_071.ChiaveCustomColumn.ColumnName)
			End Set
		End Property

		Public Property ChiaveMov() As String
			Get
				Return Me.GetFieldString(Me.Item(dt760_071.ChiaveMovColumn), dt760_071.ChiaveMovColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me.Item(dt760_071.ChiaveMovColumn), Value, dt760_071.ChiaveMovColumn.ColumnName)
			End Set
		End Property

		Public Property KeyCodFisM() As String
			Get
				Return Me.GetFieldString(Me.Item(dt760_071.KeyCodFisMColumn), dt760_071.KeyCodFisMColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me.Item(dt760_071.KeyCodFisMColumn), Value, dt760_071.KeyCodFisMColumn.ColumnName)
			End Set
		End Property

		Public Property KeyCodFisCFC() As String
			Get
				Return Me.GetFieldString(Me.Item(dt760_071.KeyCodFisCFCColumn), dt760_071.KeyCodFisCFCColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me.Item(dt760_071.KeyCodFisCFCColumn), Value, dt760_071.KeyCodFisCFCColumn.ColumnName)
			End Set
		End Property

		Public Property Calc_M() As short
			Get
				Return Me.GetFieldShort(Me.Item(dt760_071.Calc_MColumn), dt760_071.Calc_MColumn.ColumnName)
			End Get
			Set(ByVal Value As Short)
				' This is a substring test on "0|1". Of the strings a Short can produce, only "0"
				' and "1" occur in that text, so 0 and 1 pass. Any other value, for example 2
				' ("2") or -1 ("-1"), shows a message and returns without storing, and it raises
				' no exception. A caller can tell a rejection only by reading the value back.
				If "0|1".Contains(Value.toString) = false then 
					MsgBox(string.format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_M della tabella 760_071",Value.toString)) 
					return
				End If 
				' Runs only for 0 or 1, once the check above has passed.
				Me.SetField(Me.Item(dt760_071.Calc_MColumn), Value, dt760_071.Calc_MColumn.ColumnName)
			End Set
		End Property

		Public Property CodFisCont() As String
			Get
				Return Me.GetFieldString(Me.Item(dt760_071.CodFisContColumn), dt760_071.CodFisContColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me.Item(dt760_071.CodFisContColumn), Value, dt760_071.CodFisContColumn.ColumnName)
			End Set
		End Property

		Public Property Reddito() As long
			Get
				Return Me.GetFieldlong(Me.Item(dt760_071.RedditoColumn), dt760_071.RedditoColumn.ColumnName, false)
			End Get
			Set(ByVal Value As long)
				Me.SetField(Me.Item(dt760_071.RedditoColumn), Value, dt760_071.RedditoColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		''' The parameterless Reddito getter is this overload with bolNegative set to False. The
		''' flag is only passed on to GetFieldlong. Every Long and Decimal column in this row has a
		''' getter pair of this kind.
		''' </summary>
		Public ReadOnly Property Reddito(ByVal bolNegative as boolean) As long
			Get
				Return Me.GetFieldlong(Me.Item(dt760_071.RedditoColumn), dt760_071.RedditoColumn.ColumnName, bolNegative)
			End Get
		end Property

		Public Property Aliquota() As decimal
			Get
				Return Me.GetFieldDec(Me.Item(dt760_071.AliquotaColumn), dt760_071.AliquotaColumn.ColumnName, false)
			End Get
			Set(ByVal Value As decimal)
				Me.SetField(Me.Item(dt760_071.AliquotaColumn), Value, dt760_071.AliquotaColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		''' The Decimal counterpart of the Long overloads. The flag is only passed on to
		''' GetFieldDec.
		''' </summary>
		Public ReadOnly Property Aliquota(ByVal bolNegative as boolean) As decimal
			Get
				Return Me.GetFieldDec(Me.Item(dt760_071.AliquotaColumn), dt760_071.AliquotaColumn.ColumnName, bolNegative)
			End Get
			End Property
		Public Property Imposta() As long
			Get
				Return Me.GetFieldlong(Me.Item(dt760_071.ImpostaColumn), dt760_071.ImpostaColumn.ColumnName, false)
			End Get
			Set(ByVal Value As long)
				Me.SetField(Me.Item(dt760_071.ImpostaColumn), Value, dt760_071.ImpostaColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property Imposta(ByVal bolNegative as boolean) As long
			Get
				Return Me.GetFieldlong(Me.Item(dt760_071.ImpostaColumn), dt760_071.ImpostaColumn.ColumnName, bolNegative)
			End Get
			End Property
		Public Property ImpEst() As long
			Get
				Return Me.GetFieldlong(Me.Item(dt760_071.ImpEstColumn), dt760_071.ImpEstColumn.ColumnName, false)
			End Get
			Set(ByVal Value As long)
				Me.SetField(Me.Item(dt760_071.ImpEstColumn), Value, dt760_071.ImpEstColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property ImpEst(ByVal bolNegative as boolean) As long
			Get
				Return Me.GetFieldlong(Me.Item(dt760_071.ImpEstColumn), dt760_071.ImpEstColumn.ColumnName, bolNegative)
			End Get
			End Property
		''' <summary>
		''' Unlike Calc_M, Rip_M and Riporto, this Short setter stores any value without a list
		''' check.
		''' </summary>
		Public Property CalcImpDov() As short
			Get
				Return Me.GetFieldShort(Me.Item(dt760_071.CalcImpDovColumn), dt760_071.CalcImpDovColumn.ColumnName)
			End Get
			Set(ByVal Value As Short)
				Me.SetField(Me.Item(dt760_071.CalcImpDovColumn), Value, dt760_071.CalcImpDovColumn.ColumnName)
			End Set
		End Property

		Public Property ImpDov() As long
			Get
				Return Me.GetFieldlong(Me.Item(dt760_071.ImpDovColumn), dt760_071.ImpDovColumn.ColumnName, false)
			End Get
			Set(ByVal Value As long)
				Me.SetField(Me.Item(dt760_071.ImpDovColumn), Value, dt760_071.ImpDovColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property ImpDov(ByVal bolNegative as boolean) As long
			Get
				Return Me.GetFieldlong(Me.Item(dt760_071.ImpDovColumn), dt760_071.ImpDovColumn.ColumnName, bolNegative)
			End Get
			End Property
		Public Property StabOrg() As String
			Get
				Return Me.GetFieldString(Me.Item(dt760_071.StabOrgColumn), dt760_071.StabOrgColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me.Item(dt760_071.StabOrgColumn), Value, dt760_071.StabOrgColumn.ColumnName)
			End Set
		End Property

		Public Property Rip_M() As short
			Get
				Return Me.GetFieldShort(Me.Item(dt760_071.Rip_MColumn), dt760_071.Rip_MColumn.ColumnName)
			End Get
			Set(ByVal Value As Short)
				' This is the same substring test on "0|1" as in Calc_M, so only 0 and 1 are
				' stored. Other values show a message naming Rip_M and leave the field unchanged.
				If "0|1".Contains(Value.toString) = false then 
					MsgBox(string.format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Rip_M della tabella 760_071",Value.toString)) 
					return
				End If 
				Me.SetField(Me.Item(dt760_071.Rip_MColumn), Value, dt760_071.Rip_MColumn.ColumnName)
			End Set
		End Property

		Public Property Trasp() As String
			Get
				Return Me.GetFieldString(Me.Item(dt760_071.TraspColumn), dt760_071.TraspColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				' The check is a whole-entry test against " |1|2|3|4", so only a value that equals
				' one entry of that text is accepted. A value of Nothing skips the test and clears
				' the column. A rejected value shows a message, leaves the field as
				' it was and raises no exception.
				If Value IsNot Nothing AndAlso " |1|2|3|4".Split("|"c).Contains(Value.toString) = false then 
					MsgBox(string.format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Trasp della tabella 760_071",Value.toString)) 
					return
				End If 
				Me.SetField(Me.Item(dt760_071.TraspColumn), Value, dt760_071.TraspColumn.ColumnName)
			End Set
		End Property

		Public Property CodFis() As String
			Get
				Return Me.GetFieldString(Me.Item(dt760_071.CodFisColumn), dt760_071.CodFisColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me.Item(dt760_071.CodFisColumn), Value, dt760_071.CodFisColumn.ColumnName)
			End Set
		End Property

		Public Property Denom1() As String
			Get
				Return Me.GetFieldString(Me.Item(dt760_071.Denom1Column), dt760_071.Denom1Column.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me.Item(dt760_071.Denom1Column), Value, dt760_071.Denom1Column.ColumnName)
			End Set
		End Property

		Public Property SoggNoRes() As String
			Get
				Return Me.GetFieldString(Me.Item(dt760_071.SoggNoResColumn), dt760_071.SoggNoResColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me.Item(dt760_071.SoggNoResColumn), Value, dt760_071.SoggNoResColumn.ColumnName)
			End Set
		End Property

		Public Property UtiDistr() As long
			Get
				Return Me.GetFieldlong(Me.Item(dt760_071.UtiDistrColumn), dt760_071.UtiDistrColumn.ColumnName, false)
			End Get
			Set(ByVal Value As long)
				Me.SetField(Me.Item(dt760_071.UtiDistrColumn), Value, dt760_071.UtiDistrColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property UtiDistr(ByVal bolNegative as boolean) As long
			Get
				Return Me.GetFieldlong(Me.Item(dt760_071.UtiDistrColumn), dt760_071.UtiDistrColumn.ColumnName, bolNegative)
			End Get
			End Property
		Public Property R2_SalIni() As long
			Get
				Return Me.GetFieldlong(Me.Item(dt760_071.R2_SalIniColumn), dt760_071.R2_SalIniColumn.ColumnName, false)
			End Get
			Set(ByVal Value As long)
				Me.SetField(Me.Item(dt760_071.R2_SalIniColumn), Value, dt760_071.R2_SalIniColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property R2_SalIni(ByVal bolNegative as boolean) As long
			Get
				Return Me.GetFieldlong(Me.Item(dt760_071.R2_SalIniColumn), dt760_071.R2_SalIniColumn.ColumnName, bolNegative)
			End Get
			End Property
		Public Property R2_ImpAppl() As long
			Get
				Return Me.GetFieldlong(Me.Item(dt760_071.R2_ImpApplColumn), dt760_071.R2_ImpApplColumn.ColumnName, false)
			End Get
			Set(ByVal Value As long)
				Me.SetField(Me.Item(dt760_071.R2_ImpApplColumn), Value, dt760_071.R2_ImpApplColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property R2_ImpAppl(ByVal bolNegative as boolean) As long
			Get
				Return Me.GetFieldlong(Me.Item(dt760_071.R2_ImpApplColumn), dt760_071.R2_ImpApplColumn.ColumnName, bolNegative)
			End Get
			End Property
		Public Property R2_Com6Man() As long
			Get
				Return Me.GetFieldlong(Me.Item(dt760_071.R2_Com6ManColumn), dt760_071.R2_Com6ManColumn.ColumnName, false)
			End Get
			Set(ByVal Value As long)
				Me.SetField(Me.Item(dt760_071.R2_Com6ManColumn), Value, dt760_071.R2_Com6ManColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property R2_Com6Man(ByVal bolNegative as boolean) As long
			Get
				Return Me.GetFieldlong(Me.Item(dt760_071.R2_Com6ManColumn), dt760_071.R2_Com6ManColumn.ColumnName, bolNegative)
			End Get
			End Property
		Public Property R2_Com6() As long
			Get
				Return Me.GetFieldlong(Me.Item(dt760_071.R2_Com6Column), dt760_071.R2_Com6Column.ColumnName, false)
			End Get
			Set(ByVal Value As long)
				Me.SetField(Me.Item(dt760_071.R2_Com6Column), Value, dt760_071.R2_Com6Column.ColumnName)
			End Set
		End Property
		Public ReadOnly Property R2_Com6(ByVal bolNegative as boolean) As long
			Get
				Return Me.GetFieldlong(Me.Item(dt760_071.R2_Com6Column), dt760_071.R2_Com6Column.ColumnName, bolNegative)
			End Get
			End Property
		Public Property R2_Com7Man() As long
			Get
				Return Me.GetFieldlong(Me.Item(dt760_071.R2_Com7ManColumn), dt760_071.R2_Com7ManColumn.ColumnName, false)
			End Get
			Set(ByVal Value As long)
				Me.SetField(Me.Item(dt760_071.R2_Com7ManColumn), Value, dt760_071.R2_Com7ManColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property R2_Com7Man(ByVal bolNegative as boolean) As long
			Get
				Return Me.GetFieldlong(Me.Item(dt760_071.R2_Com7ManColumn), dt760_071.R2_Com7ManColumn.ColumnName, bolNegative)
			End Get
			End Property
		Public Property R2_Com7() As long
			Get
				Return Me.GetFieldlong(Me.Item(dt760_071.R2_Com7Column), dt760_071.R2_Com7Column.ColumnName, false)
			End Get
			Set(ByVal Value As long)
				Me.SetField(Me.Item(dt760_071.R2_Com7Column), Value, dt760_071.R2_Com7Column.ColumnName)
			End Set
		End Property
		Public ReadOnly Property R2_Com7(ByVal bolNegative as boolean) As long
			Get
				Return Me.GetFieldlong(Me.Item(dt760_071.R2_Com7Column), dt760_071.R2_Com7Column.ColumnName, bolNegative)
			End Get
			End Property
		Public Property R2_SalFin() As long
			Get
				Return Me.GetFieldlong(Me.Item(dt760_071.R2_SalFinColumn), dt760_071.R2_SalFinColumn.ColumnName, false)
			End Get
			Set(ByVal Value As long)
				Me.SetField(Me.Item(dt760_071.R2_SalFinColumn), Value, dt760_071.R2_SalFinColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property R2_SalFin(ByVal bolNegative as boolean) As long
			Get
				Return Me.GetFieldlong(Me.Item(dt760_071.R2_SalFinColumn), dt760_071.R2_SalFinColumn.ColumnName, bolNegative)
			End Get
			End Property
		Public Property Riporto() As short
			Get
				Return Me.GetFieldShort(Me.Item(dt760_071.RiportoColumn), dt760_071.RiportoColumn.ColumnName)
			End Get
			Set(ByVal Value As Short)
				' This is the same substring test on "0|1" as in Calc_M, so only 0 and 1 are
				' stored. Other values show a message naming Riporto and leave the field
				' unchanged.
				If "0|1".Contains(Value.toString) = false then 
					MsgBox(string.format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Riporto della tabella 760_071",Value.toString)) 
					return
				End If 
				Me.SetField(Me.Item(dt760_071.RiportoColumn), Value, dt760_071.RiportoColumn.ColumnName)
			End Set
		End Property
		Public Property RedCFC() As long
			Get
				Return Me.GetFieldlong(Me.Item(dt760_071.RedCFCColumn), dt760_071.RedCFCColumn.ColumnName, false)
			End Get
			Set(ByVal Value As long)
				Me.SetField(Me.Item(dt760_071.RedCFCColumn), Value, dt760_071.RedCFCColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property RedCFC(ByVal bolNegative as boolean) As long
			Get
				Return Me.GetFieldlong(Me.Item(dt760_071.RedCFCColumn), dt760_071.RedCFCColumn.ColumnName, bolNegative)
			End Get
			End Property
		Public Property SalFinCFC() As long
			Get
				Return Me.GetFieldlong(Me.Item(dt760_071.SalFinCFCColumn), dt760_071.SalFinCFCColumn.ColumnName, false)
			End Get
			Set(ByVal Value As long)
				Me.SetField(Me.Item(dt760_071.SalFinCFCColumn), Value, dt760_071.SalFinCFCColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property SalFinCFC(ByVal bolNegative as boolean) As long
			Get
				Return Me.GetFieldlong(Me.Item(dt760_071.SalFinCFCColumn), dt760_071.SalFinCFCColumn.ColumnName, bolNegative)
			End Get
			End Property
		Public Property ImpPagEst() As long
			Get
				Return Me.GetFieldlong(Me.Item(dt760_071.ImpPagEstColumn), dt760_071.ImpPagEstColumn.ColumnName, false)
			End Get
			Set(ByVal Value As long)
				Me.SetField(Me.Item(dt760_071.ImpPagEstColumn), Value, dt760_071.ImpPagEstColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property ImpPagEst(ByVal bolNegative as boolean) As long
			Get
				Return Me.GetFieldlong(Me.Item(dt760_071.ImpPagEstColumn), dt760_071.ImpPagEstColumn.ColumnName, bolNegative)
			End Get
			End Property
		Public Property ImpEstPrec() As long
			Get
				Return Me.GetFieldlong(Me.Item(dt760_071.ImpEstPrecColumn), dt760_071.ImpEstPrecColumn.ColumnName, false)
			End Get
			Set(ByVal Value As long)
				Me.SetField(Me.Item(dt760_071.ImpEstPrecColumn), Value, dt760_071.ImpEstPrecColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property ImpEstPrec(ByVal bolNegative as boolean) As long
			Get
				Return Me.GetFieldlong(Me.Item(dt760_071.ImpEstPrecColumn), dt760_071.ImpEstPrecColumn.ColumnName, bolNegative)
			End Get
			End Property
		Public Property UtDistr() As long
			Get
				Return Me.GetFieldlong(Me.Item(dt760_071.UtDistrColumn), dt760_071.UtDistrColumn.ColumnName, false)
			End Get
			Set(ByVal Value As long)
				Me.SetField(Me.Item(dt760_071.UtDistrColumn), Value, dt760_071.UtDistrColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property UtDistr(ByVal bolNegative as boolean) As long
			Get
				Return Me.GetFieldlong(Me.Item(dt760_071.UtDistrColumn), dt760_071.UtDistrColumn.ColumnName, bolNegative)
			End Get
			End Property
		Public Property ImpUtDistr() As long
			Get
				Return Me.GetFieldlong(Me.Item(dt760_071.ImpUtDistrColumn), dt760_071.ImpUtDistrColumn.ColumnName, false)
			End Get
			Set(ByVal Value As long)
				Me.SetField(Me.Item(dt760_071.ImpUtDistrColumn), Value, dt760_071.ImpUtDistrColumn.ColumnName)
			End Set
		End Property
		Public ReadOnly Property ImpUtDistr(ByVal bolNegative as boolean) As long
			Get
				Return Me.GetFieldlong(Me.Item(dt760_071.ImpUtDistrColumn), dt760_071.ImpUtDistrColumn.ColumnName, bolNegative)
			End Get
			End Property
		''' <summary>
		''' Sys_NumArc is the fifth key column and allows at most 3 characters. Changing it on an
		''' attached row rechecks the unique constraint.
		''' </summary>
		Public Property Sys_NumArc() As String
			Get
				Return Me.GetFieldString(Me.Item(dt760_071.Sys_NumArcColumn), dt760_071.Sys_NumArcColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me.Item(dt760_071.Sys_NumArcColumn), Value, dt760_071.Sys_NumArcColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' The auto-increment column fills this value when the row is created. Overwriting it with
		''' a value that another row with the same other five key values already has throws
		''' ConstraintException once the row is in the table.
		''' </summary>
		Public Property Sys_Identity() As integer
			Get
				Return Me.GetFieldInt(Me.Item(dt760_071.Sys_IdentityColumn), dt760_071.Sys_IdentityColumn.ColumnName)
			End Get
			Set(ByVal Value As Integer)
				Me.SetField(Me.Item(dt760_071.Sys_IdentityColumn), Value, dt760_071.Sys_IdentityColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' This value must be set before Add_760_071Row, because the column disallows nulls and has
		''' no default.
		''' </summary>
		Public Property Sys_NumDic() As integer
			Get
				Return Me.GetFieldInt(Me.Item(dt760_071.Sys_NumDicColumn), dt760_071.Sys_NumDicColumn.ColumnName)
			End Get
			Set(ByVal Value As Integer)
				Me.SetField(Me.Item(dt760_071.Sys_NumDicColumn), Value, dt760_071.Sys_NumDicColumn.ColumnName)
			End Set
		End Property
#End Region 'Имущество
	End Class
#End Region 'Metodi

End Class
