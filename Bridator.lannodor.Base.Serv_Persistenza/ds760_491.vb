' Defines a typed ADO.NET DataSet that holds a single table named "760_491", with a matching typed
' table class and a typed row class. The table has 32 length-limited string columns and two
' integer system columns. A new instance builds its schema in code through the two InitClass
' methods. A deserialized instance rebuilds it from the XML schema stored in the
' SerializationInfo, then calls InitVars to point the cached table and column fields at the merged
' objects. Clone also calls InitVars. Rows read and write their cells through base-class helpers,
' using the column objects the table caches. Lookups use a five-column primary key.
Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Collections
Imports System.Xml

Imports Bridator.Framework.Base.Serv_DefBase


''' <summary>
''' Typed container whose only table is reached through the _760_491 property. The cached field
''' below has to stay in step with the Tables collection, and every construction path ends in
''' InitClass or InitVars to keep it that way.
''' </summary>
<Serializable(), DebuggerStepThrough()> _
Public Class ds760_491
Inherits DataSetBase

#Region "Tables"
''' <summary>
''' Cached reference to the typed table. It is set by InitClass on construction, or by InitVars
''' after deserialization or Clone. It stays Nothing if no table named "760_491" exists.
''' </summary>
Private dt760_491 As _760_491DataTable
#End Region

#Region "Constructors"
Public Sub New()
	' Builds the schema in code rather than from XML, so a fresh instance already has the table,
	' its columns and its key before any rows arrive.
	MyBase.New()
	InitClass()
End Sub

''' <summary>
''' Called by the runtime when deserializing. The schema and the data travel separately in the
''' SerializationInfo, and this rebuilds the schema first so the data has a place to load into.
''' </summary>
Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
	' GetValue throws when the "XmlSchema" entry is missing entirely, so the Else branch runs only
	' when the entry exists but holds Nothing.
	Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
	If Not strSchema Is Nothing Then
		' A scratch DataSet parses the schema text. Its tables are plain DataTables, so their
		' structure has to be moved into the typed classes.
		Dim ds As DataSet = New DataSet()
		ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
		' The typed table is added before Merge runs. That way the merge fills this typed instance
		' rather than creating a plain DataTable with the same name.
		If (Not ds.Tables("760_491") Is Nothing) Then
			' This constructor takes only the table name. The columns, lengths and key arrive from
			' the scratch schema in the Merge below.
			Me.Tables.Add(New _760_491DataTable(ds.Tables("760_491")))
		End If
		Me.DataSetName = ds.DataSetName
		Me.EnforceConstraints = ds.EnforceConstraints
		' PreserveChanges False with MissingSchemaAction.Add copies every column and constraint
		' from the scratch schema into the matching tables here.
		Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
		' Must come after Merge, because the column lookups inside the table's InitVars only find
		' columns once the merge has added them.
		InitVars()
	Else
		' No schema was stored, so the schema is built in code exactly as the public constructor
		' does.
		InitClass()
	End If
	' Row data is loaded last, once the table and its columns exist to receive it.
	Me.GetSerializationData(info, context)
End Sub

''' <summary>
''' Rebinds the cached table field by name. It then lets the table rebind its own column fields,
''' which covers the deserialization and Clone paths where InitClass did not run.
''' </summary>
Friend Sub InitVars()
	dt760_491 = CType(Me.Tables("760_491"), _760_491DataTable)
	If Not dt760_491 Is Nothing Then
		dt760_491.InitVars()
	End If
End Sub
#End Region

#Region "InitClass"
Private Sub InitClass()
	' With EnforceConstraints True, the five-column unique key added by the table is checked
	' whenever a row is added or its key values change.
	Me.DataSetName = "ds760_491"
	Me.EnforceConstraints = True

	dt760_491 = New _760_491DataTable()
	' The table's own constructor has already built its columns and key, so adding it here
	' completes the schema.
	Me.Tables.Add(dt760_491)
End Sub
#End Region

#Region "ShouldSerialize"
''' <summary>
''' Returning False keeps the table and relations from being written out as separate serialized
''' properties. The schema instead travels as the "XmlSchema" entry that the deserialization
''' constructor reads.
''' </summary>
Protected Overrides Function ShouldSerializeTables() As Boolean
	Return False
End Function

Protected Overrides Function ShouldSerializeRelations() As Boolean
	Return False
End Function
#End Region

#Region "GetTable"
''' <summary>
''' Matches on the exact runtime type, so a subclass of objtype is not returned. Passing
''' GetType(_760_491DataTable) returns the single table here, and any type without a match returns
''' Nothing.
''' </summary>
Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
	For Each objtable As DataTable In Me.Tables
		If objtable.GetType.Equals(objtype) Then
			Return CType(objtable, DataTableBase)
		End If
	Next
	Return Nothing
End Function
#End Region

#Region "Properties"
Public ReadOnly Property _760_491() As _760_491DataTable
	Get
		Return dt760_491
	End Get
End Property

#End Region

#Region "Clone"
''' <summary>
''' The base Clone copies the schema but not the rows. InitVars then makes the clone's cached fields
''' refer to the clone's own table and columns.
''' </summary>
Public Overrides Function Clone() As DataSet
	Dim cln As ds760_491 = CType(MyBase.Clone(), ds760_491)
	cln.InitVars()
	Return cln
End Function
#End Region

''' <summary>
''' Typed table that declares the columns, their maximum lengths and the composite key. It caches
''' each DataColumn so typed row properties can reach cells without a lookup by name, and it makes
''' NewRow produce _760_491Row objects.
''' </summary>
<DebuggerStepThrough()> Public Class _760_491DataTable
	Inherits DataTableBase
	Implements IEnumerable


#Region "Columns"
	''' <summary>
	''' Cached column objects read by the typed properties and rows. They are filled either by
	''' InitClass when the columns are created, or by InitVars when the columns come from a merged
	''' schema.
	''' </summary>
	Private dcFLAG As DataColumn
	Private dcDatVar As DataColumn
	Private dcOraVar As DataColumn
	Private dcFlagEdit As DataColumn
	Private dcChiavePadreDic As DataColumn
	Private dcChiavePadreCustom As DataColumn
	Private dcChiaveCustom As DataColumn
	Private dcChiaveMov As DataColumn
	Private dcAnno2020 As DataColumn
	Private dcAnno2021 As DataColumn
	Private dcAnno2022 As DataColumn
	Private dcCodFis As DataColumn
	Private dcNome As DataColumn
	Private dcCognome As DataColumn
	Private dcDatNas As DataColumn
	Private dcCodEstNas As DataColumn
	Private dcCodComDom As DataColumn
	Private dcComDom As DataColumn
	Private dcCapDom As DataColumn
	Private dcTipoDom As DataColumn
	Private dcIndDom As DataColumn
	Private dcNumCivDom As DataColumn
	Private dcFrazDom As DataColumn
	Private dcCodEstRes As DataColumn
	Private dcStatoFedRes As DataColumn
	Private dcLocEstRes As DataColumn
	Private dcIndEstRes As DataColumn
	Private dcCodEstDom As DataColumn
	Private dcStatoFedDom As DataColumn
	Private dcLocEstDom As DataColumn
	Private dcIndEstDom As DataColumn
	Private dcSys_NumArc As DataColumn
	Private dcSys_Identity As DataColumn
	Private dcSys_NumDic As DataColumn

#End Region

#Region "Constructors"

	''' <summary>
	''' Used when the schema is built in code. InitClass runs before the settings below, so the
	''' table already has its columns and key when they are assigned.
	''' </summary>
	Friend Sub New()
		MyBase.New("760_491")
		InitClass()
		' These five settings are repeated in the table-copy constructor, so a change here has to
		' be made there as well to keep both construction paths alike.
		NomeDatabase = "BNSTUDIO-2023"
		YearForDbUnico = "2023"
		Schema = ""
		OrdineAggiornamento = 0
		ProgramNs = "lannodor"
	End Sub

	''' <summary>
	''' Unlike the parameterless constructor, this does not call InitClass. The table starts
	''' with no columns, and bridator column fields stay Nothing until InitVars runs after the schema
	''' merge.
	''' </summary>
	Friend Sub New(ByVal table As DataTable)
		' Only the name of the passed table is used. Its columns and rows are not copied here.
		MyBase.New(table.TableName)
		NomeDatabase = "BNSTUDIO-2023"
		YearForDbUnico = "2023"
		Schema = ""
		OrdineAggiornamento = 0
		ProgramNs = "lannodor"
	End Sub

	''' <summary>
	''' Looks each column up by name. A name missing from the table leaves bridator field Nothing.
	''' </summary>
	Friend Sub InitVars()
		dcFLAG = Me.Columns("FLAG")
		dcDatVar = Me.Columns("DatVar")
		dcOraVar = Me.Columns("OraVar")
		dcFlagEdit = Me.Columns("FlagEdit")
		dcChiavePadreDic = Me.Columns("ChiavePadreDic")
		dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
		dcChiaveCustom = Me.Columns("ChiaveCustom")
		dcChiaveMov = Me.Columns("ChiaveMov")
		dcAnno2020 = Me.Columns("Anno2020")
		dcAnno2021 = Me.Columns("Anno2021")
		dcAnno2022 = Me.Columns("Anno2022")
		dcCodFis = Me.Columns("CodFis")
		dcNome = Me.Columns("Nome")
		dcCognome = Me.Columns("Cognome")
		dcDatNas = Me.Columns("DatNas")
		dcCodEstNas = Me.Columns("CodEstNas")
		dcCodComDom = Me.Columns("CodComDom")
		dcComDom = Me.Columns("ComDom")
		dcCapDom = Me.Columns("CapDom")
		dcTipoDom = Me.Columns("TipoDom")
		dcIndDom = Me.Columns("IndDom")
		dcNumCivDom = Me.Columns("NumCivDom")
		dcFrazDom = Me.Columns("FrazDom")
		dcCodEstRes = Me.Columns("CodEstRes")
		dcStatoFedRes = Me.Columns("StatoFedRes")
		dcLocEstRes = Me.Columns("LocEstRes")
		dcIndEstRes = Me.Columns("IndEstRes")
		dcCodEstDom = Me.Columns("CodEstDom")
		dcStatoFedDom = Me.Columns("StatoFedDom")
		dcLocEstDom = Me.Columns("LocEstDom")
		dcIndEstDom = Me.Columns("IndEstDom")
		dcSys_NumArc = Me.Columns("Sys_NumArc")
		dcSys_Identity = Me.Columns("Sys_Identity")
		dcSys_NumDic = Me.Columns("Sys_NumDic")
	End Sub

	''' <summary>
	''' Creates the columns in a fixed order and caps each string column with MaxLength. Writing a
	''' longer string into a cell is rejected by the column. For example, a 17-character value in
	''' CodFis exceeds its limit of 16.
	''' </summary>
	Private Sub InitClass()
		' MappingType.Element writes this column as a child element when the table is saved to
		' XML. The Nothing argument means the column has no computed expression.
		dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
		dcFLAG.MaxLength = 1
		Me.Columns.Add(dcFLAG)
		dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
		dcDatVar.MaxLength = 6
		Me.Columns.Add(dcDatVar)
		dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
		dcOraVar.MaxLength = 4
		Me.Columns.Add(dcOraVar)
		dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
		dcFlagEdit.MaxLength = 1
		Me.Columns.Add(dcFlagEdit)
		dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
		dcChiavePadreDic.MaxLength = 4
		' The "PK" entry is only metadata for code that reads ExtendedProperties. The uniqueness
		' itself is enforced by the constraint added at the end of InitClass.
		dcChiavePadreDic.ExtendedProperties.Add("PK", True)
		Me.Columns.Add(dcChiavePadreDic)
		dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
		dcChiavePadreCustom.MaxLength = 3
		dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
		Me.Columns.Add(dcChiavePadreCustom)
		dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
		dcChiaveCustom.MaxLength = 3
		dcChiaveCustom.ExtendedProperties.Add("PK", True)
		Me.Columns.Add(dcChiaveCustom)
		dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
		dcChiaveMov.MaxLength = 4
		dcChiaveMov.ExtendedProperties.Add("PK", True)
		Me.Columns.Add(dcChiaveMov)
		dcAnno2020 = New DataColumn("Anno2020", GetType(System.String), Nothing, System.Data.MappingType.Element)
		dcAnno2020.MaxLength = 1
		Me.Columns.Add(dcAnno2020)
		dcAnno2021 = New DataColumn("Anno2021", GetType(System.String), Nothing, System.Data.MappingType.Element)
		dcAnno2021.MaxLength = 1
		Me.Columns.Add(dcAnno2021)
		dcAnno2022 = New DataColumn("Anno2022", GetType(System.String), Nothing, System.Data.MappingType.Element)
		dcAnno2022.MaxLength = 1
		Me.Columns.Add(dcAnno2022)
		dcCodFis = New DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
		dcCodFis.MaxLength = 16
		Me.Columns.Add(dcCodFis)
		dcNome = New DataColumn("Nome", GetType(System.String), Nothing, System.Data.MappingType.Element)
		dcNome.MaxLength = 20
		Me.Columns.Add(dcNome)
		dcCognome = New DataColumn("Cognome", GetType(System.String), Nothing, System.Data.MappingType.Element)
		dcCognome.MaxLength = 24
		Me.Columns.Add(dcCognome)
		dcDatNas = New DataColumn("DatNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
		dcDatNas.MaxLength = 8
		Me.Columns.Add(dcDatNas)
		dcCodEstNas = New DataColumn("CodEstNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
		dcCodEstNas.MaxLength = 3
		Me.Columns.Add(dcCodEstNas)
		dcCodComDom = New DataColumn("CodComDom", GetType(System.String), Nothing, System.Data.MappingType.Element)
		dcCodComDom.MaxLength = 4
		Me.Columns.Add(dcCodComDom)
		dcComDom = New DataColumn("ComDom", GetType(System.String), Nothing, System.Data.MappingType.Element)
		dcComDom.MaxLength = 28
		Me.Columns.Add(dcComDom)
		dcCapDom = New DataColumn("CapDom", GetType(System.String), Nothing, System.Data.MappingType.Element)
		dcCapDom.MaxLength = 5
		Me.Columns.Add(dcCapDom)
		dcTipoDom = New DataColumn("TipoDom", GetType(System.String), Nothing, System.Data.MappingType.Element)
		dcTipoDom.MaxLength = 10
		Me.Columns.Add(dcTipoDom)
		dcIndDom = New DataColumn("IndDom", GetType(System.String), Nothing, System.Data.MappingType.Element)
		dcIndDom.MaxLength = 30
		Me.Columns.Add(dcIndDom)
		dcNumCivDom = New DataColumn("NumCivDom", GetType(System.String), Nothing, System.Data.MappingType.Element)
		dcNumCivDom.MaxLength = 5
		Me.Columns.Add(dcNumCivDom)
		dcFrazDom = New DataColumn("FrazDom", GetType(System.String), Nothing, System.Data.MappingType.Element)
		dcFrazDom.MaxLength = 30
		Me.Columns.Add(dcFrazDom)
		dcCodEstRes = New DataColumn("CodEstRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
		dcCodEstRes.MaxLength = 3
		Me.Columns.Add(dcCodEstRes)
		dcStatoFedRes = New DataColumn("StatoFedRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
		dcStatoFedRes.MaxLength = 36
		Me.Columns.Add(dcStatoFedRes)
		dcLocEstRes = New DataColumn("LocEstRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
		dcLocEstRes.MaxLength = 22
		Me.Columns.Add(dcLocEstRes)
		dcIndEstRes = New DataColumn("IndEstRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
		dcIndEstRes.MaxLength = 30
		Me.Columns.Add(dcIndEstRes)
		dcCodEstDom = New DataColumn("CodEstDom", GetType(System.String), Nothing, System.Data.MappingType.Element)
		dcCodEstDom.MaxLength = 3
		Me.Columns.Add(dcCodEstDom)
		dcStatoFedDom = New DataColumn("StatoFedDom", GetType(System.String), Nothing, System.Data.MappingType.Element)
		dcStatoFedDom.MaxLength = 36
		Me.Columns.Add(dcStatoFedDom)
		dcLocEstDom = New DataColumn("LocEstDom", GetType(System.String), Nothing, System.Data.MappingType.Element)
		dcLocEstDom.MaxLength = 22
		Me.Columns.Add(dcLocEstDom)
		dcIndEstDom = New DataColumn("IndEstDom", GetType(System.String), Nothing, System.Data.MappingType.Element)
		dcIndEstDom.MaxLength = 30
		Me.Columns.Add(dcIndEstDom)
		dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
		dcSys_NumArc.MaxLength = 3
		Me.Columns.Add(dcSys_NumArc)
		' Auto-increment assigns the value when a row is created. The first row gets 1, the next
		' 2, and so on, so callers normally leave this column alone.
		dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
		' Because the value is always generated, the non-null rule on this column is met without
		' the caller setting it.
		dcSys_Identity.AllowDBNull = False
		dcSys_Identity.AutoIncrement = True
		dcSys_Identity.AutoIncrementSeed = 1
		dcSys_Identity.AutoIncrementStep = 1
		Me.Columns.Add(dcSys_Identity)
		dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
		' The column added after this line is the last one, so bridator ordinal follows the order
		' of the Columns.Add calls above.
		dcSys_NumDic.AllowDBNull = False
		Me.Columns.Add(dcSys_NumDic)
		' The final True makes this constraint the primary key. That makes the five columns
		' non-nullable, and it is what Rows.Find in FindByKey depends on. For example, adding a
		' second row with the same ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov and
		' Sys_NumArc values as an existing row raises a ConstraintException.
		Me.Constraints.Add(New UniqueConstraint("Uqc760_491", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_NumArc}, True))
	End Sub
#End Region

#Region "Properties"
	''' <summary>
	''' These Column properties return the cached fields unchanged. They are Nothing when a merged
	''' schema lacks a column with the expected name.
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

	Public ReadOnly Property Anno2020Column() As DataColumn
		Get
			Return dcAnno2020
		End Get
	End Property

	Public ReadOnly Property Anno2021Column() As DataColumn
		Get
			Return dcAnno2021
		End Get
	End Property

	Public ReadOnly Property Anno2022Column() As DataColumn
		Get
			Return dcAnno2022
		End Get
	End Property

	Public ReadOnly Property CodFisColumn() As DataColumn
		Get
			Return dcCodFis
		End Get
	End Property

	Public ReadOnly Property NomeColumn() As DataColumn
		Get
			Return dcNome
		End Get
	End Property

	Public ReadOnly Property CognomeColumn() As DataColumn
		Get
			Return dcCognome
		End Get
	End Property

	Public ReadOnly Property DatNasColumn() As DataColumn
		Get
			Return dcDatNas
		End Get
	End Property

	Public ReadOnly Property CodEstNasColumn() As DataColumn
		Get
			Return dcCodEstNas
		End Get
	End Property

	Public ReadOnly Property CodComDomColumn() As DataColumn
		Get
			Return dcCodComDom
		End Get
	End Property

	Public ReadOnly Property ComDomColumn() As DataColumn
		Get
			Return dcComDom
		End Get
	End Property

	Public ReadOnly Property CapDomColumn() As DataColumn
		Get
			Return dcCapDom
		End Get
	End Property

	Public ReadOnly Property TipoDomColumn() As DataColumn
		Get
			Return dcTipoDom
		End Get
	End Property

	Public ReadOnly Property IndDomColumn() As DataColumn
		Get
			Return dcIndDom
		End Get
	End Property

	Public ReadOnly Property NumCivDomColumn() As DataColumn
		Get
			Return dcNumCivDom
		End Get
	End Property

	Public ReadOnly Property FrazDomColumn() As DataColumn
		Get
			Return dcFrazDom
		End Get
	End Property

	Public ReadOnly Property CodEstResColumn() As DataColumn
		Get
			Return dcCodEstRes
		End Get
	End Property

	Public ReadOnly Property StatoFedResColumn() As DataColumn
		Get
			Return dcStatoFedRes
		End Get
	End Property

	Public ReadOnly Property LocEstResColumn() As DataColumn
		Get
			Return dcLocEstRes
		End Get
	End Property

	Public ReadOnly Property IndEstResColumn() As DataColumn
		Get
			Return dcIndEstRes
		End Get
	End Property

	Public ReadOnly Property CodEstDomColumn() As DataColumn
		Get
			Return dcCodEstDom
		End Get
	End Property

	Public ReadOnly Property StatoFedDomColumn() As DataColumn
		Get
			Return dcStatoFedDom
		End Get
	End Property

	Public ReadOnly Property LocEstDomColumn() As DataColumn
		Get
			Return dcLocEstDom
		End Get
	End Property

	Public ReadOnly Property IndEstDomColumn() As DataColumn
		Get
			Return dcIndEstDom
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
	''' Equals Rows.Count, which also counts rows marked Deleted until changes are accepted.
	''' </summary>
	Public ReadOnly Property Count() As Integer
		Get
			Return Me.Rows.Count
		End Get
	End Property


	''' <summary>
	''' The cast succeeds because NewRowFromBuilder makes every row in this table a _760_491Row. An
	''' index outside 0 to Count-1 throws from the Rows collection.
	''' </summary>
	Default Public ReadOnly Property Item(ByVal index As Integer) As _760_491Row
		Get
			Return CType(Me.Rows(index), _760_491Row)
		End Get
	End Property

#End Region

#Region "Clone"
	Public Overrides Function Clone() As DataTable
		Dim cln As _760_491DataTable = CType(MyBase.Clone(), _760_491DataTable)
		cln.InitVars()
		Return cln
	End Function
#End Region

#Region "Row"
	''' <summary>
	''' Returns a detached row whose Sys_Identity is already assigned. The row does not belong to
	''' the table until Add_760_491Row is called with it.
	''' </summary>
	Public Function New_760_491Row() As _760_491Row
		Return CType(Me.NewRow, _760_491Row)
	End Function

	Public Sub Remove_760_491Row(ByVal row As _760_491Row)
		' Rows.Remove takes the row out of the collection entirely instead of marking it Deleted,
		' so the table keeps no pending deletion for it.
		Me.Rows.Remove(row)
	End Sub

	Public Sub Add_760_491Row(ByVal row As _760_491Row)
		' Key and non-null checks run here. Leaving Sys_NumDic or any key column unset makes the
		' add fail.
		Me.Rows.Add(row)
	End Sub

	Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
		' Enumerates DataRow objects. Each one can be cast to _760_491Row.
		Return Me.Rows.GetEnumerator
	End Function

	''' <summary>
	''' Called by the base table whenever it builds a row, for example from NewRow, when loading
	''' data or from Merge. It is the single place where the typed row class is chosen.
	''' </summary>
	Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
		Return New _760_491Row(builder)
	End Function

	Protected Overrides Function GetRowType() As System.Type
		Return GetType(_760_491Row)
	End Function
#End Region

#Region "Find"
	''' <summary>
	''' The arguments must follow the key's column order. For example, FindByKey("0001", "001",
	''' "002", "0003", "001") searches for that exact five-value combination and returns Nothing
	''' when no row matches.
	''' </summary>
	Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _760_491Row
		Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}), _760_491Row)
	End Function

#End Region
End Class

'=========================================================================
<DebuggerStepThrough()> Public Class _760_491Row
	Inherits DataRowBase

	''' <summary>
	''' Typed table that owns this row. Every property reads its column objects from it, which
	''' avoids looking columns up by name.
	''' </summary>
	Private dt760_491 As _760_491DataTable

#Region "Costruttore"
	''' <summary>
	''' A row is only built by bridator own table, so Me.Table is always a _760_491DataTable here.
	''' The reference is kept so every property can reach the column objects.
	''' </summary>
	Friend Sub New(ByVal rb As DataRowBuilder)
		' MyBase.New attaches the row to its table, so Me.Table is already available on the next
		' line.
		MyBase.New(rb)
		Me.dt760_491 = CType(Me.Table, _760_491DataTable)
	End Sub
#End Region

#Region "Properties"

	Public Property FLAG() As String
		Get
			' The raw cell value, which is DBNull.Value for an empty cell, is passed to the base
			' helper together with the column name. Converting that value to a String happens in
			' the helper.
			Return Me.GetFieldString(Me(Me.dt760_491.FLAGColumn), Me.dt760_491.FLAGColumn.ColumnName)
		End Get
		Set(ByVal Value As String)
			' The write goes through the base SetField together with the column name, so any value
			' handling defined in the base class applies to every string property here alike.
			Me.SetField(Me(Me.dt760_491.FLAGColumn), Value, Me.dt760_491.FLAGColumn.ColumnName)
		End Set
	End Property

	Public Property DatVar() As String
		Get
			Return Me.GetFieldString(Me(Me.dt760_491.DatVarColumn), Me.dt760_491.DatVarColumn.ColumnName)
		End Get
		Set(ByVal Value As String)
			Me.SetField(Me(Me.dt760_491.DatVarColumn), Value, Me.dt760_491.DatVarColumn.ColumnName)
		End Set
	End Property

	Public Property OraVar() As String
		Get
			Return Me.GetFieldString(Me(Me.dt760_491.OraVarColumn), Me.dt760_491.OraVarColumn.ColumnName)
		End Get
		Set(ByVal Value As String)
			Me.SetField(Me(Me.dt760_491.OraVarColumn), Value, Me.dt760_491.OraVarColumn.ColumnName)
		End Set
	End Property

	Public Property FlagEdit() As String
		Get
			Return Me.GetFieldString(Me(Me.dt760_491.FlagEditColumn), Me.dt760_491.FlagEditColumn.ColumnName)
		End Get
		Set(ByVal Value As String)
			Me.SetField(Me(Me.dt760_491.FlagEditColumn), Value, Me.dt760_491.FlagEditColumn.ColumnName)
		End Set
	End Property

	''' <summary>
	''' This and the next three properties, together with Sys_NumArc, make up the primary key.
	''' Changing them on a row already in the table is checked against the unique constraint.
	''' </summary>
	Public Property ChiavePadreDic() As String
		Get
			Return Me.GetFieldString(Me(Me.dt760_491.ChiavePadreDicColumn), Me.dt760_491.ChiavePadreDicColumn.ColumnName)
		End Get
		Set(ByVal Value As String)
			Me.SetField(Me(Me.dt760_491.ChiavePadreDicColumn), Value, Me.dt760_491.ChiavePadreDicColumn.ColumnName)
		End Set
	End Property

	Public Property ChiavePadreCustom() As String
		Get
			Return Me.GetFieldString(Me(Me.dt760_491.ChiavePadreCustomColumn), Me.dt760_491.ChiavePadreCustomColumn.ColumnName)
		End Get
		Set(ByVal Value As String)
			Me.SetField(Me(Me.dt760_491.ChiavePadreCustomColumn), Value, Me.dt760_491.ChiavePadreCustomColumn.ColumnName)
		End Set
	End Property

	Public Property ChiaveCustom() As String
		Get
			Return Me.GetFieldString(Me(Me.dt760_491.ChiaveCustomColumn), Me.dt760_491.ChiaveCustomColumn.ColumnName)
		End Get
		Set(ByVal Value As String)
			Me.SetField(Me(Me.dt760_491.ChiaveCustomColumn), Value, Me.dt760_491.ChiaveCustomColumn.ColumnName)
		End Set
	End Property

	Public Property ChiaveMov() As String
		Get
			Return Me.GetFieldString(Me(Me.dt760_491.ChiaveMovColumn), Me.dt760_491.ChiaveMovColumn.ColumnName)
		End Get
		Set(ByVal Value As String)
			Me.SetField(Me(Me.dt760_491.ChiaveMovColumn), Value, Me.dt760_491.ChiaveMovColumn.ColumnName)
		End Set
	End Property

	Public Property Anno2020() As String
		Get
			Return Me.GetFieldString(Me(Me.dt760_491.Anno2020Column), Me.dt760_491.Anno2020Column.ColumnName)
		End Get
		Set(ByVal Value As String)
			Me.SetField(Me(Me.dt760_491.Anno2020Column), Value, Me.dt760_491.Anno2020Column.ColumnName)
		End Set
	End Property

	Public Property Anno2021() As String
		Get
			Return Me.GetFieldString(Me(Me.dt760_491.Anno2021Column), Me.dt760_491.Anno2021Column.ColumnName)
		End Get
		Set(ByVal Value As String)
			Me.SetField(Me(Me.dt760_491.Anno2021Column), Value, Me.dt760_491.Anno2021Column.ColumnName)
		End Set
	End Property

	Public Property Anno2022() As String
		Get
			Return Me.GetFieldString(Me(Me.dt760_491.Anno2022Column), Me.dt760_491.Anno2022Column.ColumnName)
		End Get
		Set(ByVal Value As String)
			Me.SetField(Me(Me.dt760_491.Anno2022Column), Value, Me.dt760_491.Anno2022Column.ColumnName)
		End Set
	End Property

	Public Property CodFis() As String
		Get
			Return Me.GetFieldString(Me(Me.dt760_491.CodFisColumn), Me.dt760_491.CodFisColumn.ColumnName)
		End Get
		Set(ByVal Value As String)
			Me.SetField(Me(Me.dt760_491.CodFisColumn), Value, Me.dt760_491.CodFisColumn.ColumnName)
		End Set
	End Property

	Public Property Nome() As String
		Get
			Return Me.GetFieldString(Me(Me.dt760_491.NomeColumn), Me.dt760_491.NomeColumn.ColumnName)
		End Get
		Set(ByVal Value As String)
			Me.SetField(Me(Me.dt760_491.NomeColumn), Value, Me.dt760_491.NomeColumn.ColumnName)
		End Set
	End Property

	Public Property Cognome() As String
		Get
			Return Me.GetFieldString(Me(Me.dt760_491.CognomeColumn), Me.dt760_491.CognomeColumn.ColumnName)
		End Get
		Set(ByVal Value As String)
			Me.SetField(Me(Me.dt760_491.CognomeColumn), Value, Me.dt760_491.CognomeColumn.ColumnName)
		End Set
	End Property

	Public Property DatNas() As String
		Get
			Return Me.GetFieldString(Me(Me.dt760_491.DatNasColumn), Me.dt760_491.DatNasColumn.ColumnName)
		End Get
		Set(ByVal Value As String)
			Me.SetField(Me(Me.dt760_491.DatNasColumn), Value, Me.dt760_491.DatNasColumn.ColumnName)
		End Set
	End Property

	Public Property CodEstNas() As String
		Get
			Return Me.GetFieldString(Me(Me.dt760_491.CodEstNasColumn), Me.dt760_491.CodEstNasColumn.ColumnName)
		End Get
		Set(ByVal Value As String)
			Me.SetField(Me(Me.dt760_491.CodEstNasColumn), Value, Me.dt760_491.CodEstNasColumn.ColumnName)
		End Set
	End Property

	Public Property CodComDom() As String
		Get
			Return Me.GetFieldString(Me(Me.dt760_491.CodComDomColumn), Me.dt760_491.CodComDomColumn.ColumnName)
		End Get
		Set(ByVal Value As String)
			Me.SetField(Me(Me.dt760_491.CodComDomColumn), Value, Me.dt760_491.CodComDomColumn.ColumnName)
		End Set
	End Property

	Public Property ComDom() As String
		Get
			Return Me.GetFieldString(Me(Me.dt760_491.ComDomColumn), Me.dt760_491.ComDomColumn.ColumnName)
		End Get
		Set(ByVal Value As String)
			Me.SetField(Me(Me.dt760_491.ComDomColumn), Value, Me.dt760_491.ComDomColumn.ColumnName)
		End Set
	End Property

	Public Property CapDom() As String
		Get
			Return Me.GetFieldString(Me(Me.dt760_491.CapDomColumn), Me.dt760_491.CapDomColumn.ColumnName)
		End Get
		Set(ByVal Value As String)
			Me.SetField(Me(Me.dt760_491.CapDomColumn), Value, Me.dt760_491.CapDomColumn.ColumnName)
		End Set
	End Property

	Public Property TipoDom() As String
		Get
			Return Me.GetFieldString(Me(Me.dt760_491.TipoDomColumn), Me.dt760_491.TipoDomColumn.ColumnName)
		End Get
		Set(ByVal Value As String)
			Me.SetField(Me(Me.dt760_491.TipoDomColumn), Value, Me.dt760_491.TipoDomColumn.ColumnName)
		End Set
	End Property

	Public Property IndDom() As String
		Get
			Return Me.GetFieldString(Me(Me.dt760_491.IndDomColumn), Me.dt760_491.IndDomColumn.ColumnName)
		End Get
		Set(ByVal Value As String)
			Me.SetField(Me(Me.dt760_491.IndDomColumn), Value, Me.dt760_491.IndDomColumn.ColumnName)
		End Set
	End Property

	Public Property NumCivDom() As String
		Get
			Return Me.GetFieldString(Me(Me.dt760_491.NumCivDomColumn), Me.dt760_491.NumCivDomColumn.ColumnName)
		End Get
		Set(ByVal Value As String)
			Me.SetField(Me(Me.dt760_491.NumCivDomColumn), Value, Me.dt760_491.NumCivDomColumn.ColumnName)
		End Set
	End Property

	Public Property FrazDom() As String
		Get
			Return Me.GetFieldString(Me(Me.dt760_491.FrazDomColumn), Me.dt760_491.FrazDomColumn.ColumnName)
		End Get
		Set(ByVal Value As String)
			Me.SetField(Me(Me.dt760_491.FrazDomColumn), Value, Me.dt760_491.FrazDomColumn.ColumnName)
		End Set
	End Property

	Public Property CodEstRes() As String
		Get
			Return Me.GetFieldString(Me(Me.dt760_491.CodEstResColumn), Me.dt760_491.CodEstResColumn.ColumnName)
		End Get
		Set(ByVal Value As String)
			Me.SetField(Me(Me.dt760_491.CodEstResColumn), Value, Me.dt760_491.CodEstResColumn.ColumnName)
		End Set
	End Property

	Public Property StatoFedRes() As String
		Get
			Return Me.GetFieldString(Me(Me.dt760_491.StatoFedResColumn), Me.dt760_491.StatoFedResColumn.ColumnName)
		End Get
		Set(ByVal Value As String)
			Me.SetField(Me(Me.dt760_491.StatoFedResColumn), Value, Me.dt760_491.StatoFedResColumn.ColumnName)
		End Set
	End Property

	Public Property LocEstRes() As String
		Get
			Return Me.GetFieldString(Me(Me.dt760_491.LocEstResColumn), Me.dt760_491.LocEstResColumn.ColumnName)
		End Get
		Set(ByVal Value As String)
			Me.SetField(Me(Me.dt760_491.LocEstResColumn), Value, Me.dt760_491.LocEstResColumn.ColumnName)
		End Set
	End Property

	Public Property IndEstRes() As String
		Get
			Return Me.GetFieldString(Me(Me.dt760_491.IndEstResColumn), Me.dt760_491.IndEstResColumn.ColumnName)
		End Get
		Set(ByVal Value As String)
			Me.SetField(Me(Me.dt760_491.IndEstResColumn), Value, Me.dt760_491.IndEstResColumn.ColumnName)
		End Set
	End Property

	Public Property CodEstDom() As String
		Get
			Return Me.GetFieldString(Me(Me.dt760_491.CodEstDomColumn), Me.dt760_491.CodEstDomColumn.ColumnName)
		End Get
		Set(ByVal Value As String)
			Me.SetField(Me(Me.dt760_491.CodEstDomColumn), Value, Me.dt760_491.CodEstDomColumn.ColumnName)
		End Set
	End Property

	Public Property StatoFedDom() As String
		Get
			Return Me.GetFieldString(Me(Me.dt760_491.StatoFedDomColumn), Me.dt760_491.StatoFedDomColumn.ColumnName)
		End Get
		Set(ByVal Value As String)
			Me.SetField(Me(Me.dt760_491.StatoFedDomColumn), Value, Me.dt760_491.StatoFedDomColumn.ColumnName)
		End Set
	End Property

	Public Property LocEstDom() As String
		Get
			Return Me.GetFieldString(Me(Me.dt760_491.LocEstDomColumn), Me.dt760_491.LocEstDomColumn.ColumnName)
		End Get
		Set(ByVal Value As String)
			Me.SetField(Me(Me.dt760_491.LocEstDomColumn), Value, Me.dt760_491.LocEstDomColumn.ColumnName)
		End Set
	End Property

	Public Property IndEstDom() As String
		Get
			Return Me.GetFieldString(Me(Me.dt760_491.IndEstDomColumn), Me.dt760_491.IndEstDomColumn.ColumnName)
		End Get
		Set(ByVal Value As String)
			Me.SetField(Me(Me.dt760_491.IndEstDomColumn), Value, Me.dt760_491.IndEstDomColumn.ColumnName)
		End Set
	End Property

	''' <summary>
	''' Part of the five-column key, even though its column carries no "PK" extended property.
	''' </summary>
	Public Property Sys_NumArc() As String
		Get
			Return Me.GetFieldString(Me(Me.dt760_491.Sys_NumArcColumn), Me.dt760_491.Sys_NumArcColumn.ColumnName)
		End Get
		Set(ByVal Value As String)
			Me.SetField(Me(Me.dt760_491.Sys_NumArcColumn), Value, Me.dt760_491.Sys_NumArcColumn.ColumnName)
		End Set
	End Property

	Public Property Sys_Identity() As Integer
		Get
			Return Me.GetFieldInt(Me(Me.dt760_491.Sys_IdentityColumn), Me.dt760_491.Sys_IdentityColumn.ColumnName)
		End Get
		Set(ByVal Value As Integer)
			Me.SetField(Me(Me.dt760_491.Sys_IdentityColumn), Value, Me.dt760_491.Sys_IdentityColumn.ColumnName)
		End Set
	End Property

	''' <summary>
	''' Required on every row because its column disallows null and has no default or
	''' auto-increment, so it has to be set before the row is added.
	''' </summary>
	Public Property Sys_NumDic() As Integer
		Get
			Return Me.GetFieldInt(Me(Me.dt760_491.Sys_NumDicColumn), Me.dt760_491.Sys_NumDicColumn.ColumnName)
		End Get
		Set(ByVal Value As Integer)
			Me.SetField(Me(Me.dt760_491.Sys_NumDicColumn), Value, Me.dt760_491.Sys_NumDicColumn.ColumnName)
		End Set
	End Property


#End Region

End Class
End Class
