' A typed DataSet that owns one table named "760_021" and keeps a typed reference to it in a
' field. A new instance builds the table through InitClass. A deserialized instance rebuilds it:
' it reads an XML schema string, adds a typed table shell by name, merges the schema into it, and
' then loads the data. After any path that swaps the tables (deserialization, Clone), InitVars
' must run so that the dataset field and the table's column fields point at the live objects.
Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Collections
Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), _
DebuggerStepThrough()> _
Partial Public Class ds760_021
	Inherits DataSetBase

	''' <summary>
	''' Cached typed reference returned by the _760_021 property. It is set by InitClass or
	''' InitVars, and it stays Nothing when a deserialized schema has no "760_021" table.
	''' </summary>
	Private dt760_021 As _760_021DataTable

#Region " Costruttore "

	Public Sub New()
		MyBase.New()
		Call InitClass()
	End Sub

	''' <summary>
	''' Deserialization constructor. GetValue throws SerializationException if the "XmlSchema" entry
	''' is absent. The schema is applied before the data, because data can only load into existing
	''' tables and columns.
	''' </summary>
	Protected Sub New( _
	  ByVal info As SerializationInfo, _
	  ByVal context As StreamingContext)
		' Chains to the parameterless base constructor, so the schema and data are read here
		' explicitly rather than by a base serialization constructor.
		MyBase.New()

		Dim strSchema As String = CType(info.GetValue("XmlSchema", _
		  GetType(System.String)), String)

		' With no schema string, the instance falls back to the default structure from InitClass,
		' exactly as the public constructor would build it.
		If (Not (strSchema) Is Nothing) Then

			' A scratch DataSet is used only to parse the schema; its tables are never added to
			' this instance, only merged.
			Dim ds As DataSet = New DataSet
			ds.ReadXmlSchema(New System.Xml.XmlTextReader _
			  (New System.IO.StringReader(strSchema)))

			' The typed shell is added only if the schema names this exact table. Otherwise
			' nothing typed is created, and InitVars later leaves dt760_021 as Nothing.
			If (Not (ds.Tables("760_021")) Is Nothing) Then
				Me.Tables.Add(New _760_021DataTable(ds.Tables("760_021")))
			End If


			' DataSetName and EnforceConstraints are copied before the merge so that the merged
			' structure lives under the schema's settings.
			Me.DataSetName = ds.DataSetName
			Me.EnforceConstraints = ds.EnforceConstraints
			' MissingSchemaAction.Add also brings in any tables or columns of the schema not
			' yet present. This is how the typed table, created from the name alone, receives
			' bridator columns.
			Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)

			' Must follow the Merge, since the typed table has no columns until then. Called
			' earlier, every column field would bind to Nothing.
			Call InitVars()

		Else
			Call InitClass()
		End If

		' Runs on both branches, after the structure exists, so the serialized rows land in the
		' typed table.
		Call GetSerializationData(info, context)
	End Sub

	''' <summary>
	''' Rebinds by name. CType throws InvalidCastException if a table called "760_021" exists but is
	''' a plain DataTable rather than the typed class.
	''' </summary>
	Friend Sub InitVars()

		dt760_021 = CType(Me.Tables("760_021"), _760_021DataTable)
		If (Not dt760_021 Is Nothing) Then dt760_021.InitVars()
	End Sub

	''' <summary>
	''' The default structure enforces constraints. A deserialized instance instead takes
	''' EnforceConstraints from bridator schema.
	''' </summary>
	Private Sub InitClass()
		' The fixed name that a freshly built instance carries. A deserialized one takes its name
		' from the schema instead.
		Me.DataSetName = "ds760_021"
		Me.EnforceConstraints = True
		' The inner parameterless constructor runs the table's own InitClass, so the table arrives
		' with its columns before being added.
		dt760_021 = New _760_021DataTable()
		Me.Tables.Add(dt760_021)
	End Sub

#End Region

#Region " Funzioni private "

	''' <summary>
	''' Returning False tells DataSet not to serialize the Tables property itself.
	''' </summary>
	Protected Overrides Function ShouldSerializeTables() As Boolean
		Return False
	End Function

	''' <summary>
	''' Same for Relations.
	''' </summary>
	Protected Overrides Function ShouldSerializeRelations() As Boolean
		Return False
	End Function

	''' <summary>
	''' Linear scan that compares exact runtime types, so a subclass of objtype does not match. It
	''' returns the first hit, or Nothing when no table matches. Example: GetType(_760_021DataTable)
	''' returns this set's table. A type matching a table not derived from DataTableBase makes the
	''' CType throw.
	''' </summary>
	Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
		Dim tbl As DataTable

		For Each tbl In Me.Tables
			If Object.Equals(tbl.GetType, objtype) Then
				Return CType(tbl, DataTableBase)
			End If
		Next

		Return Nothing
	End Function

#End Region

	''' <summary>
	''' Returns the cached field, not a live lookup in Tables, so it is stale until InitVars runs
	''' after the tables are replaced.
	''' </summary>
	Public ReadOnly Property _760_021() As _760_021DataTable
		Get
			Return dt760_021
		End Get
	End Property

	''' <summary>
	''' The clone has tables of bridator own. InitVars rebinds dt760_021 and bridator column fields to
	''' them, so the typed property reads the clone rather than being left unset.
	''' </summary>
	Public Overrides Function Clone() As DataSet
		Dim ds As ds760_021 = CType(MyBase.Clone(), ds760_021)
		Call ds.InitVars()
		Return ds
	End Function

	<DebuggerStepThrough()> _
	Partial Public Class _760_021DataTable
		Inherits DataTableBase
		Implements IEnumerable


		''' <summary>
		''' Column references filled only by InitVars. Each holds Nothing when the table lacks a
		''' column of that name.
		''' </summary>
		Private dcFLAG, dcDatVar, dcOraVar, dcFlagEdit As DataColumn
		Private dcChiavePadre, dcChiaveCustom, dcChiaveMov As DataColumn
		Private dcNumQuadro, dcPrimoQuadro, dcCalc_C, dcCodifNew, dcDesAtNew, dcCodCom, dcComAt, dcProAt, dcIndAt, dcCapAt, _
		dcC1AltriRic, dcC1DiCui, dcC1Utili, dcC1Plusv, dcC1, dcC2Reti, dcC2IperAmm, dcC2PatentBox, dcC2, _
		dcC3Man, dcC3ReddImp, dcC3, dcC4, dcC5, dcC6VarDimCod01, dcC6VarDimVal01, dcC6VarDimCod02, dcC6VarDimVal02, dcC6VarDimCod03, _
		dcC6VarDimVal03, dcC6VarDimCod04, dcC6VarDimVal04, dcC6VarDimCod26, dcC6VarDimVal26, dcC6VarDimCod27, dcC6VarDimVal27, dcC6VarDimCod28, dcC6VarDimVal28, dcC6VarDimCod29, _
		dcC6VarDimVal29, dcC6VarDimCod34, dcC6VarDimVal34, dcC6VarDimCod35, dcC6VarDimVal35, dcC6VarDimCod36, dcC6VarDimVal36, dcC6VarDimCod37, dcC6VarDimVal37, dcC6VarDimCod38, dcC6VarDimVal38, _
		dcC6VarDimCod41, dcC6VarDimVal41, dcC6VarDimCod42, dcC6VarDimVal42, dcC6VarDimCod43, dcC6VarDimVal43, dcC6VarDimCod44, dcC6VarDimVal44, dcC6VarDimCod45, dcC6VarDimVal45, dcC6VarDimCod46, dcC6VarDimVal46, dcC6VarDimCod47, dcC6VarDimVal47, dcC6VarDimCod48, dcC6VarDimVal48, dcC6VarDimCod49, dcC6VarDimVal49, dcC6VarDimCod50, dcC6VarDimVal50, dcC6VarDimCod99, dcC6VarDimVal99, dcC6, dcC7, dcPerdIll, dcC8Trust, _
		dcC8, dcC9Perdite, dcC9DiCui, dcC9PerdPiena, dcC9, dcC10Trust, dcC10, dcRitAccRN, dcRitAccRNTrust, dcS17c1, dcS17, _
		dcS18c1, dcS18, dcS19, dcS20, dcS21c1, dcS21c2, dcS21c3, dcS21c4, dcS21c5, dcS21c6, dcS22c1, dcS22c2, dcS22c3, dcS22c4, _
		dcS22c5, dcS22c6, dcS23c1, dcS23c2, dcS23c3, dcS23c4, dcS23c5, dcS23c6, dcTotc6, dcS24, dcS25, dcS26, dcS44, dcS45, _
		dcS46, dcS47, dcC7Commi_Ires, dcC8_Orig_Ires, dcC8Trust_Ires, dcC8_Ires, dcC9Perdite_Ires, dcC9DiCui_Ires, dcC9PerdPiena_Ires, _
		dcC9_Ires, dcC10Trust_Ires, dcC10_Ires As DataColumn
		Private dcForzaDati, dcSys_NumArc, dcSys_Identity, dcSys_NumDic As DataColumn

		''' <summary>
		''' Used by the outer InitClass. The table's InitClass builds the columns before the base
		''' properties are set.
		''' </summary>
		Friend Sub New()
			MyBase.New("760_021")
			Call InitClass()
			' These five base-property values are repeated in the other constructor, and the two
			' sets must stay identical.
			Me.NomeDatabase = "BNSTUDIO-2023"
			Me.YearForDbUnico = "2023"
			Me.Schema = ""
			Me.OrdineAggiornamento = 0
			Me.ProgramNs = "lannodor"
		End Sub

		''' <summary>
		''' Only the table name is taken from the given table. Bridator columns arrive later, through
		''' the Merge in the outer deserialization constructor.
		''' </summary>
		Friend Sub New(ByVal table As DataTable)
			' The table argument must not be Nothing, since its TableName is read at once. No
			' InitClass runs here, so the new table starts with no columns.
			MyBase.New(table.TableName)
			Me.NomeDatabase = "BNSTUDIO-2023"
			Me.YearForDbUnico = "2023"
			Me.Schema = ""
			Me.OrdineAggiornamento = 0
			Me.ProgramNs = "lannodor"
		End Sub

		''' <summary>
		''' The DataColumnCollection string indexer returns Nothing for a missing name instead of
		''' throwing, so a schema lacking a column leaves that field unset rather than failing.
		''' </summary>
		Friend Sub InitVars()

			dcFLAG = Me.Columns("FLAG")
			dcDatVar = Me.Columns("DatVar")
			dcOraVar = Me.Columns("OraVar")
			dcFlagEdit = Me.Columns("FlagEdit")
			dcChiavePadre = Me.Columns("ChiavePadre")
			dcChiaveCustom = Me.Columns("ChiaveCustom")
			dcChiaveMov = Me.Columns("ChiaveMov")
			dcNumQuadro = Me.Columns("NumQuadro")
			dcPrimoQuadro = Me.Columns("PrimoQuadro")
			dcCalc_C = Me.Columns("Calc_C")
			dcCodifNew = Me.Columns("CodifNew")
			dcDesAtNew = Me.Columns("DesAtNew")
			dcCodCom = Me.Columns("CodCom")
			dcComAt = Me.Columns("ComAt")
			dcProAt = Me.Columns("ProAt")
			dcIndAt = Me.Columns("IndAt")
			dcCapAt = Me.Columns("CapAt")
			dcC1AltriRic = Me.Columns("C1AltriRic")
			dcC1DiCui = Me.Columns("C1DiCui")
			dcC1Utili = Me.Columns("C1Utili")
			dcC1Plusv = Me.Columns("C1Plusv")
			dcC1 = Me.Columns("C1")
			dcC2Reti = Me.Columns("C2Reti")
			dcC2IperAmm = Me.Columns("C2IperAmm")
			dcC2PatentBox = Me.Columns("C2PatentBox")
			dcC2 = Me.Columns("C2")
			dcC3Man = Me.Columns("C3Man")
			dcC3ReddImp = Me.Columns("C3ReddImp")
			dcC3 = Me.Columns("C3")
			dcC4 = Me.Columns("C4")
			dcC5 = Me.Columns("C5")
			' The C6 code/value pairs come in 24 numbered pairs (01–04, 26–29, 34–38, 41–50, 99),
			' each bound by the matching name. Adding a pair means declaring both fields and
			' binding both here.
			dcC6VarDimCod01 = Me.Columns("C6VarDimCod01")
			dcC6VarDimVal01 = Me.Columns("C6VarDimVal01")
			dcC6VarDimCod02 = Me.Columns("C6VarDimCod02")
			dcC6VarDimVal02 = Me.Columns("C6VarDimVal02")
			dcC6VarDimCod03 = Me.Columns("C6VarDimCod03")
			dcC6VarDimVal03 = Me.Columns("C6VarDimVal03")
			dcC6VarDimCod04 = Me.Columns("C6VarDimCod04")
			dcC6VarDimVal04 = Me.Columns("C6VarDimVal04")
			dcC6VarDimCod26 = Me.Columns("C6VarDimCod26")
			dcC6VarDimVal26 = Me.Columns("C6VarDimVal26")
			dcC6VarDimCod27 = Me.Columns("C6VarDimCod27")
			dcC6VarDimVal27 = Me.Columns("C6VarDimVal27")
			dcC6VarDimCod28 = Me.Columns("C6VarDimCod28")
			dcC6VarDimVal28 = Me.Columns("C6VarDimVal28")
			dcC6VarDimCod29 = Me.Columns("C6VarDimCod29")
			dcC6VarDimVal29 = Me.Columns("C6VarDimVal29")
			dcC6VarDimCod34 = Me.Columns("C6VarDimCod34")
			dcC6VarDimVal34 = Me.Columns("C6VarDimVal34")
			dcC6VarDimCod35 = Me.Columns("C6VarDimCod35")
			dcC6VarDimVal35 = Me.Columns("C6VarDimVal35")
			dcC6VarDimCod36 = Me.Columns("C6VarDimCod36")
			dcC6VarDimVal36 = Me.Columns("C6VarDimVal36")
			dcC6VarDimCod37 = Me.Columns("C6VarDimCod37")
			dcC6VarDimVal37 = Me.Columns("C6VarDimVal37")
			dcC6VarDimCod38 = Me.Columns("C6VarDimCod38")
			dcC6VarDimVal38 = Me.Columns("C6VarDimVal38")
			dcC6VarDimCod41 = Me.Columns("C6VarDimCod41")
			dcC6VarDimVal41 = Me.Columns("C6VarDimVal41")
			dcC6VarDimCod42 = Me.Columns("C6VarDimCod42")
			dcC6VarDimVal42 = Me.Columns("C6VarDimVal42")
			dcC6VarDimCod43 = Me.Columns("C6VarDimCod43")
			dcC6VarDimVal43 = Me.Columns("C6VarDimVal43")
			dcC6VarDimCod44 = Me.Columns("C6VarDimCod44")
			dcC6VarDimVal44 = Me.Columns("C6VarDimVal44")
			dcC6VarDimCod45 = Me.Columns("C6VarDimCod45")
			dcC6VarDimVal45 = Me.Columns("C6VarDimVal45")
			dcC6VarDimCod46 = Me.Columns("C6VarDimCod46")
			dcC6VarDimVal46 = Me.Columns("C6VarDimVal46")
			dcC6VarDimCod47 = Me.Columns("C6VarDimCod47")
			dcC6VarDimVal47 = Me.Columns("C6VarDimVal47")
			dcC6VarDimCod48 = Me.Columns("C6VarDimCod48")
			dcC6VarDimVal48 = Me.Columns("C6VarDimVal48")
			dcC6VarDimCod49 = Me.Columns("C6VarDimCod49")
			dcC6VarDimVal49 = Me.Columns("C6VarDimVal49")
			dcC6VarDimCod50 = Me.Columns("C6VarDimCod50")
			dcC6VarDimVal50 = Me.Columns("C6VarDimVal50")
			dcC6VarDimCod99 = Me.Columns("C6VarDimCod99")
			dcC6VarDimVal99 = Me.Columns("C6VarDimVal99")
			dcC6 = Me.Columns("C6")
			dcC7 = Me.Columns("C7")
			dcPerdIll = Me.Columns("PerdIll")
			dcC8Trust = Me.Columns("C8Trust")
			dcC8 = Me.Columns("C8")
			dcC9Perdite = Me.Columns("C9Perdite")
			dcC9DiCui = Me.Columns("C9DiCui")
			dcC9PerdPiena = Me.Columns("C9PerdPiena")
			dcC9 = Me.Columns("C9")
			dcC10Trust = Me.Columns("C10Trust")
			dcC10 = Me.Columns("C10")
			dcRitAccRN = Me.Columns("RitAccRN")
			dcRitAccRNTrust = Me.Columns("RitAccRNTrust")
			dcS17c1 = Me.Columns("S17c1")
			dcS17 = Me.Columns("S17")
			dcS18c1 = Me.Columns("S18c1")
			dcS18 = Me.Columns("S18")
			dcS19 = Me.Columns("S19")
			dcS20 = Me.Columns("S20")
			dcS21c1 = Me.Columns("S21c1")
			dcS21c2 = Me.Columns("S21c2")
			dcS21c3 = Me.Columns("S21c3")
			dcS21c4 = Me.Columns("S21c4")
			dcS21c5 = Me.Columns("S21c5")
			dcS21c6 = Me.Columns("S21c6")
			dcS22c1 = Me.Columns("S22c1")
			dcS22c2 = Me.Columns("S22c2")
			dcS22c3 = Me.Columns("S22c3")
			dcS22c4 = Me.Columns("S22c4")
			dcS22c5 = Me.Columns("S22c5")
			dcS22c6 = Me.Columns("S22c6")
			dcS23c1 = Me.Columns("S23c1")
			dcS23c2 = Me.Columns("S23c2")
			dcS23c3 = Me.Columns("S23c3")
			dcS23c4 = Me.Columns("S23c4")
			dcS23c5 = Me.Columns("S23c5")
			dcS23c6 = Me.Columns("S23c6")
			dcTotc6 = Me.Columns("Totc6")
			dcS24 = Me.Columns("S24")
			dcS25 = Me.Columns("S25")
			dcS26 = Me.Columns("S26")
			dcS44 = Me.Columns("S44")
			dcS45 = Me.Columns("S45")
			dcS46 = Me.Columns("S46")
			dcS47 = Me.Columns("S47")
			' The _Ires columns are separate columns with their own fields, bound independently of
			' the unsuffixed columns of the same stem.
			dcC7Commi_Ires = Me.Columns("C7Commi_Ires")
			dcC8_Orig_Ires = Me.Columns("C8_Orig_Ires")
			dcC8Trust_Ires = Me.Columns("C8Trust_Ires")
			dcC8_Ires = Me.Columns("C8_Ires")
			dcC9Perdite_Ires = Me.Columns("C9Perdite_Ires")
			dcC9DiCui_Ires = Me.Columns("C9DiCui_Ires")
			dcC9PerdPiena_Ires = Me.Columns("C9PerdPiena_Ires")
			dcC9_Ires = Me.Columns("C9_Ires")
			dcC10Trust_Ires = Me.Columns("C10Trust_Ires")
			dcC10_Ires = Me.Columns("C10_Ires")
			' The last four bindings follow the same by-name rule as all the others; the order of
			' the assignments has no effect.
			dcForzaDati = Me.Columns("ForzaDati")
			dcSys_NumArc = Me.Columns("Sys_NumArc")
			dcSys_Identity = Me.Columns("Sys_Identity")
			dcSys_NumDic = Me.Columns("Sys_NumDic")
		End Sub

	End Class

End Class
