' Defines a typed ADO.NET DataSet with one table, "760_389", of 36 typed columns, plus a typed row
' class whose properties read and write through helper methods of DataRowBase. The set builds its
' table in InitClass, which makes the table build its columns, a seven-column primary key and an
' auto-increment Sys_Identity column. When the layout comes from elsewhere, such as a deserialized
' schema or a Clone, InitVars must run afterwards so the cached column fields point at the live
' columns. Rows reach every value through those cached fields, so any path that leaves them unset
' makes the row properties fail. Every Short-typed row property accepts only values found in a
' fixed list and shows a message box for the rest.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic
Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Collections


Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Typed DataSet holding the single table "760_389". It is marked Serializable so the protected
''' constructor below can rebuild it. DebuggerStepThrough makes the debugger step over bridator members.
''' </summary>
<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_389
	Inherits DataSetBase

	''' <summary>
	''' Typed handle on the table, set by InitClass or InitVars and returned by the _760_389
	''' property. It stays Nothing when a deserialized schema carried no "760_389" table.
	''' </summary>
	Private dt760_389 As _760_389DataTable

	''' <summary>
	''' The public constructor always builds the default layout; the streaming constructor below is
	''' the only path that can start from another schema.
	''' </summary>
	Public Sub New()
		InitClass()
	End Sub

	''' <summary>
	''' Rebuilds the set from a stream that carries bridator schema as XML text. Without a stored schema
	''' the default layout from InitClass is used.
	''' </summary>
	Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
		' SerializationInfo.GetValue throws SerializationException when no "XmlSchema" entry
		' exists, so the Else branch runs only when the entry is present but holds Nothing.
		Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
		If Not (strSchema Is Nothing) Then
			Dim ds As DataSet = New DataSet()
			' Only the schema is read here; the row data is loaded by GetSerializationData at the
			' end, once the tables exist.
			ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
			If Not (ds.Tables("760_389") Is Nothing) Then
				' The copy constructor keeps only the table name and the fixed metadata values,
				' and builds no columns, unlike the parameterless constructor.
				Me.Tables.Add(New _760_389DataTable(ds.Tables("760_389")))
			End If
			' Name and constraint enforcement come from the stored schema rather than the defaults
			' in InitClass, so a stream saved with EnforceConstraints False keeps enforcement off.
			Me.DataSetName = ds.DataSetName
			Me.EnforceConstraints = ds.EnforceConstraints
			' Merge must come before InitVars, because the typed table gets bridator columns only here.
			Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
			' Without this call dt760_389 and every column field stay Nothing, so the _760_389
			' property returns Nothing and each row property throws on its first use.
			InitVars()
		Else
			InitClass()
		End If
		' DataSet.GetSerializationData reads the stored rows into the tables set up above; it must
		' come last because the rows need their columns to exist.
		Me.GetSerializationData(info, context)
	End Sub

	''' <summary>
	''' Looks the table up by name rather than by reference, so it also works on a clone or a
	''' deserialized set whose table objects are new. If the set has no "760_389" table, the field
	''' becomes Nothing and the column fields are left as they were.
	''' </summary>
	Friend Sub InitVars()
		dt760_389 = CType(Me.Tables("760_389"), _760_389DataTable)
		If Not (dt760_389 Is Nothing) Then
			dt760_389.InitVars()
		End If
	End Sub

	''' <summary>
	''' With EnforceConstraints True, adding a row whose seven key values repeat another row's
	''' raises ConstraintException at once instead of at a later validation.
	''' </summary>
	Private Sub InitClass()
		Me.DataSetName = "ds760_389"
		Me.EnforceConstraints = True
		dt760_389 = New _760_389DataTable()
		Me.Tables.Add(dt760_389)
	End Sub

	''' <summary>
	''' Returning False here and in ShouldSerializeRelations tells design-time serialization not to
	''' persist the Tables and Relations collections, because InitClass recreates them in code.
	''' </summary>
	Protected Overrides Function ShouldSerializeTables() As Boolean
		Return False
	End Function

	Protected Overrides Function ShouldSerializeRelations() As Boolean
		Return False
	End Function

	''' <summary>
	''' Compares exact runtime types, so a subclass of objtype does not match, and returns the first
	''' match or Nothing. Example: GetType(_760_389DataTable) returns the single table, while
	''' GetType(DataTable) returns Nothing. A match must be a DataTableBase-derived type for the
	''' cast to succeed.
	''' </summary>
	Public Function GetTabellaByType(objtype As Type) As DataTableBase
		For Each tabella As DataTable In Me.Tables
			If tabella.[GetType]().Equals(objtype) Then
				Return CType(tabella, DataTableBase)
			End If
		Next
		Return Nothing
	End Function

	Public ReadOnly Property _760_389() As _760_389DataTable
		Get
			Return dt760_389
		End Get
	End Property

	''' <summary>
	''' DataSet.Clone copies the structure without rows and creates new table objects, so InitVars
	''' points the clone's typed field at the clone's own table.
	''' </summary>
	Public Overrides Function Clone() As DataSet
		Dim cln As ds760_389 = CType(MyBase.Clone, ds760_389)
		cln.InitVars()
		Return cln
	End Function

	''' <summary>
	''' Typed table: builds its columns in InitClass, keeps one field per column for typed access,
	''' and makes every row it creates a _760_389Row.
	''' </summary>
	<System.Diagnostics.DebuggerStepThrough()> _
	Public Class _760_389DataTable
		Inherits DataTableBase
		Implements IEnumerable

		''' <summary>
		''' One field per column. InitClass fills them while creating the columns, and InitVars
		''' fills them again by name when the columns were made elsewhere.
		''' </summary>
		Private dcFLAG As DataColumn
		Private dcDatVar As DataColumn
		Private dcOraVar As DataColumn
		Private dcFlagEdit As DataColumn
		Private dcChiavePadreDic As DataColumn
		Private dcChiavePadreCustom As DataColumn
		Private dcChiaveFiglioCustom As DataColumn
		Private dcChiaveFiglioMov As DataColumn
		Private dcChiaveCustom As DataColumn
		Private dcChiaveMov As DataColumn
		Private dcCodRegBase As DataColumn
		Private dcQuadro As DataColumn
		Private dcTipoNorma As DataColumn
		Private dcAnno As DataColumn
		Private dcNumero As DataColumn
		Private dcArticolo As DataColumn
		Private dcEstensione As DataColumn
		Private dcComma_Num As DataColumn
		Private dcComma_Est As DataColumn
		Private dcComma_Let As DataColumn
		Private dcCodCar As DataColumn
		Private dcCodAtt As DataColumn
		Private dcSettore As DataColumn
		Private dcTipoSIEG As DataColumn
		Private dcDataIni As DataColumn
		Private dcDataFin As DataColumn
		Private dcCodReg As DataColumn
		Private dcCodCom As DataColumn
		Private dcObbiettivo As DataColumn
		Private dcTipologiaCosti As DataColumn
		Private dcCostiAgev As DataColumn
		Private dcIntAiuto As DataColumn
		Private dcImpAiutoSpet As DataColumn
		Private dcSys_NumArc As DataColumn
		Private dcSys_Identity As DataColumn
		Private dcSys_NumDic As DataColumn


		''' <summary>
		''' Builds the default columns, then sets the fixed values NomeDatabase, YearForDbUnico,
		''' Schema, OrdineAggiornamento and ProgramNs inherited from DataTableBase.
		''' </summary>
		Friend Sub New()
			MyBase.New("760_389")
			InitClass()
			NomeDatabase = "BNSTUDIO-2023"
			YearForDbUnico = "2023"
			Schema = ""
			OrdineAggiornamento = 0
			ProgramNs = "lannodor"
		End Sub

		''' <summary>
		''' Used by the streaming constructor of the set; it copies only the table's name and leaves
		''' the columns to the later Merge. Its five fixed values must stay equal to those in the
		''' parameterless constructor, since either path can produce the table.
		''' </summary>
		Friend Sub New(table As DataTable)
			MyBase.New(table.TableName)
			NomeDatabase = "BNSTUDIO-2023"
			YearForDbUnico = "2023"
			Schema = ""
			OrdineAggiornamento = 0
			ProgramNs = "lannodor"
		End Sub

		''' <summary>
		''' Looks columns up by name. A column missing from the merged schema leaves bridator field
		''' Nothing, and the matching row property then fails.
		''' </summary>
		Friend Sub InitVars()
			' Each lookup uses the column name exactly as InitClass creates it, so renaming a
			' column there requires the same change here.
			dcFLAG = MyBase.Columns("FLAG")
			dcDatVar = MyBase.Columns("DatVar")
			dcOraVar = MyBase.Columns("OraVar")
			dcFlagEdit = MyBase.Columns("FlagEdit")
			dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
			dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
			dcChiaveFiglioCustom = MyBase.Columns("ChiaveFiglioCustom")
			dcChiaveFiglioMov = MyBase.Columns("ChiaveFiglioMov")
			dcChiaveCustom = MyBase.Columns("ChiaveCustom")
			dcChiaveMov = MyBase.Columns("ChiaveMov")
			dcCodRegBase = MyBase.Columns("CodRegBase")
			dcQuadro = MyBase.Columns("Quadro")
			dcTipoNorma = MyBase.Columns("TipoNorma")
			dcAnno = MyBase.Columns("Anno")
			dcNumero = MyBase.Columns("Numero")
			dcArticolo = MyBase.Columns("Articolo")
			dcEstensione = MyBase.Columns("Estensione")
			dcComma_Num = MyBase.Columns("Comma_Num")
			dcComma_Est = MyBase.Columns("Comma_Est")
			dcComma_Let = MyBase.Columns("Comma_Let")
			dcCodCar = MyBase.Columns("CodCar")
			dcCodAtt = MyBase.Columns("CodAtt")
			dcSettore = MyBase.Columns("Settore")
			dcTipoSIEG = MyBase.Columns("TipoSIEG")
			dcDataIni = MyBase.Columns("DataIni")
			dcDataFin = MyBase.Columns("DataFin")
			dcCodReg = MyBase.Columns("CodReg")
			dcCodCom = MyBase.Columns("CodCom")
			dcObbiettivo = MyBase.Columns("Obbiettivo")
			dcTipologiaCosti = MyBase.Columns("TipologiaCosti")
			dcCostiAgev = MyBase.Columns("CostiAgev")
			dcIntAiuto = MyBase.Columns("IntAiuto")
			dcImpAiutoSpet = MyBase.Columns("ImpAiutoSpet")
			dcSys_NumArc = MyBase.Columns("Sys_NumArc")
			dcSys_Identity = MyBase.Columns("Sys_Identity")
			dcSys_NumDic = MyBase.Columns("Sys_NumDic")
		End Sub

		''' <summary>
		''' Assigning a string longer than bridator column's MaxLength raises ArgumentException. The "PK"
		''' extended property tags the six key columns read by the base classes.
		''' </summary>
		Private Sub InitClass()
			' Ordinals follow the order of these Add calls, from FLAG at 0 to Sys_NumDic at 35.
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
			' Six columns carry the "PK" tag, while the primary key built at the end also includes
			' Sys_NumArc, so the tagged set and the key differ by that column.
			dcChiavePadreDic.ExtendedProperties.Add("PK", True)
			MyBase.Columns.Add(dcChiavePadreDic)
			dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(String), Nothing, System.Data.MappingType.Element)
			dcChiavePadreCustom.MaxLength = 3
			dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
			MyBase.Columns.Add(dcChiavePadreCustom)
			dcChiaveFiglioCustom = New DataColumn("ChiaveFiglioCustom", GetType(String), Nothing, System.Data.MappingType.Element)
			dcChiaveFiglioCustom.MaxLength = 3
			dcChiaveFiglioCustom.ExtendedProperties.Add("PK", True)
			MyBase.Columns.Add(dcChiaveFiglioCustom)
			dcChiaveFiglioMov = New DataColumn("ChiaveFiglioMov", GetType(String), Nothing, System.Data.MappingType.Element)
			dcChiaveFiglioMov.MaxLength = 4
			dcChiaveFiglioMov.ExtendedProperties.Add("PK", True)
			MyBase.Columns.Add(dcChiaveFiglioMov)
			dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
			dcChiaveCustom.MaxLength = 3
			dcChiaveCustom.ExtendedProperties.Add("PK", True)
			MyBase.Columns.Add(dcChiaveCustom)
			dcChiaveMov = New DataColumn("ChiaveMov", GetType(String), Nothing, System.Data.MappingType.Element)
			dcChiaveMov.MaxLength = 4
			dcChiaveMov.ExtendedProperties.Add("PK", True)
			MyBase.Columns.Add(dcChiaveMov)
			dcCodRegBase = New DataColumn("CodRegBase", GetType(String), Nothing, System.Data.MappingType.Element)
			dcCodRegBase.MaxLength = 2
			MyBase.Columns.Add(dcCodRegBase)
			' Short, Long and Decimal columns get no MaxLength; their range is the type's own, for
			' Short -32768 to 32767, and the row setters narrow the Short ones further.
			dcQuadro = New DataColumn("Quadro", GetType(Short), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcQuadro)
			dcTipoNorma = New DataColumn("TipoNorma", GetType(Short), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcTipoNorma)
			dcAnno = New DataColumn("Anno", GetType(String), Nothing, System.Data.MappingType.Element)
			dcAnno.MaxLength = 4
			MyBase.Columns.Add(dcAnno)
			dcNumero = New DataColumn("Numero", GetType(String), Nothing, System.Data.MappingType.Element)
			dcNumero.MaxLength = 5
			MyBase.Columns.Add(dcNumero)
			dcArticolo = New DataColumn("Articolo", GetType(String), Nothing, System.Data.MappingType.Element)
			dcArticolo.MaxLength = 5
			MyBase.Columns.Add(dcArticolo)
			dcEstensione = New DataColumn("Estensione", GetType(Short), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcEstensione)
			dcComma_Num = New DataColumn("Comma_Num", GetType(String), Nothing, System.Data.MappingType.Element)
			dcComma_Num.MaxLength = 5
			MyBase.Columns.Add(dcComma_Num)
			dcComma_Est = New DataColumn("Comma_Est", GetType(Short), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcComma_Est)
			dcComma_Let = New DataColumn("Comma_Let", GetType(String), Nothing, System.Data.MappingType.Element)
			dcComma_Let.MaxLength = 5
			MyBase.Columns.Add(dcComma_Let)
			dcCodCar = New DataColumn("CodCar", GetType(String), Nothing, System.Data.MappingType.Element)
			dcCodCar.MaxLength = 20
			MyBase.Columns.Add(dcCodCar)
			dcCodAtt = New DataColumn("CodAtt", GetType(String), Nothing, System.Data.MappingType.Element)
			dcCodAtt.MaxLength = 6
			MyBase.Columns.Add(dcCodAtt)
			dcSettore = New DataColumn("Settore", GetType(Short), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcSettore)
			dcTipoSIEG = New DataColumn("TipoSIEG", GetType(Short), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcTipoSIEG)
			dcDataIni = New DataColumn("DataIni", GetType(String), Nothing, System.Data.MappingType.Element)
			dcDataIni.MaxLength = 8
			MyBase.Columns.Add(dcDataIni)
			dcDataFin = New DataColumn("DataFin", GetType(String), Nothing, System.Data.MappingType.Element)
			dcDataFin.MaxLength = 8
			MyBase.Columns.Add(dcDataFin)
			dcCodReg = New DataColumn("CodReg", GetType(String), Nothing, System.Data.MappingType.Element)
			dcCodReg.MaxLength = 2
			MyBase.Columns.Add(dcCodReg)
			dcCodCom = New DataColumn("CodCom", GetType(String), Nothing, System.Data.MappingType.Element)
			dcCodCom.MaxLength = 4
			MyBase.Columns.Add(dcCodCom)
			dcObbiettivo = New DataColumn("Obbiettivo", GetType(Short), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcObbiettivo)
			dcTipologiaCosti = New DataColumn("TipologiaCosti", GetType(Short), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcTipologiaCosti)
			' CostiAgev and ImpAiutoSpet hold whole numbers as Long, while IntAiuto is Decimal and
			' keeps fractional digits.
			dcCostiAgev = New DataColumn("CostiAgev", GetType(Long), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcCostiAgev)
			dcIntAiuto = New DataColumn("IntAiuto", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcIntAiuto)
			dcImpAiutoSpet = New DataColumn("ImpAiutoSpet", GetType(Long), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(dcImpAiutoSpet)
			dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
			dcSys_NumArc.MaxLength = 3
			MyBase.Columns.Add(dcSys_NumArc)
			' With seed 1 and step 1, rows created on an empty table get 1, 2, 3 in order.
			' Sys_Identity is outside the key, so two rows with equal key values are refused even
			' though their identities differ.
			dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
			dcSys_Identity.AllowDBNull = False
			dcSys_Identity.AutoIncrement = True
			dcSys_Identity.AutoIncrementSeed = 1
			dcSys_Identity.AutoIncrementStep = 1
			MyBase.Columns.Add(dcSys_Identity)
			' Sys_NumDic has no default and rejects DBNull, so adding a row without setting it
			' raises NoNullAllowedException.
			dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
			dcSys_NumDic.AllowDBNull = False
			MyBase.Columns.Add(dcSys_NumDic)
			' This overload, with True, adds a UniqueConstraint named "Uqc760_389" and also makes
			' these seven columns the table's PrimaryKey, which forbids DBNull in each of them and
			' is what Rows.Find in FindByKey relies on. Example: two rows equal in all seven
			' columns make the second Add throw ConstraintException, while a difference in
			' Sys_NumArc alone is enough to accept it.
			MyBase.Constraints.Add("Uqc760_389", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveFiglioCustom, dcChiaveFiglioMov, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True)
		End Sub

		''' <summary>
		''' Column accessors return the cached fields as they stand; they are Nothing whenever
		''' InitVars has not run after a schema was loaded from elsewhere.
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

		Public ReadOnly Property ChiaveFiglioCustomColumn() As DataColumn
			Get
				Return dcChiaveFiglioCustom
			End Get
		End Property

		Public ReadOnly Property ChiaveFiglioMovColumn() As DataColumn
			Get
				Return dcChiaveFiglioMov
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

		Public ReadOnly Property CodRegBaseColumn() As DataColumn
			Get
				Return dcCodRegBase
			End Get
		End Property

		Public ReadOnly Property QuadroColumn() As DataColumn
			Get
				Return dcQuadro
			End Get
		End Property

		Public ReadOnly Property TipoNormaColumn() As DataColumn
			Get
				Return dcTipoNorma
			End Get
		End Property

		Public ReadOnly Property AnnoColumn() As DataColumn
			Get
				Return dcAnno
			End Get
		End Property

		Public ReadOnly Property NumeroColumn() As DataColumn
			Get
				Return dcNumero
			End Get
		End Property

		Public ReadOnly Property ArticoloColumn() As DataColumn
			Get
				Return dcArticolo
			End Get
		End Property

		Public ReadOnly Property EstensioneColumn() As DataColumn
			Get
				Return dcEstensione
			End Get
		End Property

		Public ReadOnly Property Comma_NumColumn() As DataColumn
			Get
				Return dcComma_Num
			End Get
		End Property

		Public ReadOnly Property Comma_EstColumn() As DataColumn
			Get
				Return dcComma_Est
			End Get
		End Property

		Public ReadOnly Property Comma_LetColumn() As DataColumn
			Get
				Return dcComma_Let
			End Get
		End Property

		Public ReadOnly Property CodCarColumn() As DataColumn
			Get
				Return dcCodCar
			End Get
		End Property

		Public ReadOnly Property CodAttColumn() As DataColumn
			Get
				Return dcCodAtt
			End Get
		End Property

		Public ReadOnly Property SettoreColumn() As DataColumn
			Get
				Return dcSettore
			End Get
		End Property

		Public ReadOnly Property TipoSIEGColumn() As DataColumn
			Get
				Return dcTipoSIEG
			End Get
		End Property

		Public ReadOnly Property DataIniColumn() As DataColumn
			Get
				Return dcDataIni
			End Get
		End Property

		Public ReadOnly Property DataFinColumn() As DataColumn
			Get
				Return dcDataFin
			End Get
		End Property

		Public ReadOnly Property CodRegColumn() As DataColumn
			Get
				Return dcCodReg
			End Get
		End Property

		Public ReadOnly Property CodComColumn() As DataColumn
			Get
				Return dcCodCom
			End Get
		End Property

		Public ReadOnly Property ObbiettivoColumn() As DataColumn
			Get
				Return dcObbiettivo
			End Get
		End Property

		Public ReadOnly Property TipologiaCostiColumn() As DataColumn
			Get
				Return dcTipologiaCosti
			End Get
		End Property

		Public ReadOnly Property CostiAgevColumn() As DataColumn
			Get
				Return dcCostiAgev
			End Get
		End Property

		Public ReadOnly Property IntAiutoColumn() As DataColumn
			Get
				Return dcIntAiuto
			End Get
		End Property

		Public ReadOnly Property ImpAiutoSpetColumn() As DataColumn
			Get
				Return dcImpAiutoSpet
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
		''' DataRowCollection.Count includes rows marked Deleted until AcceptChanges, so this count
		''' can be higher than the number of live rows.
		''' </summary>
		Public ReadOnly Property Count() As Integer
			Get
				Return MyBase.Rows.Count()
			End Get
		End Property

		''' <summary>
		''' An index outside 0 to Count - 1 raises IndexOutOfRangeException. A row returned here may
		''' be in Deleted state, and reading its properties then throws
		''' DeletedRowInaccessibleException.
		''' </summary>
		Public Default ReadOnly Property Item(ByVal index As Integer) As _760_389Row
			Get
				Return CType(Rows(index), _760_389Row)
			End Get
		End Property

		''' <summary>
		''' The copied columns are new objects, so InitVars rebinds the fields to them, as in the
		''' set's Clone.
		''' </summary>
		Public Overrides Function Clone() As DataTable
			Dim cln As _760_389DataTable = CType(MyBase.Clone, _760_389DataTable)
			cln.InitVars()
			Return cln
		End Function

		''' <summary>
		''' Returns a detached row. It joins the table only through Add_760_389Row, once bridator key
		''' columns and Sys_NumDic are set.
		''' </summary>
		Function New_760_389Row() As _760_389Row
			Return CType(NewRow, _760_389Row)
		End Function

		''' <summary>
		''' DataRowCollection.Remove deletes the row and accepts the change in one step, so no
		''' Deleted row remains for a later update to see.
		''' </summary>
		Sub Remove_760_389Row(row As _760_389Row)
			Rows.Remove(row)
		End Sub

		''' <summary>
		''' Adding checks the primary key and the non-null columns: a repeated seven-column key
		''' raises ConstraintException, and an unset key column or Sys_NumDic raises
		''' NoNullAllowedException.
		''' </summary>
		Sub Add_760_389Row(row As _760_389Row)
			Rows.Add(row)
		End Sub

		''' <summary>
		''' Yields the rows as DataRow objects in collection order, rows in Deleted state included,
		''' so a loop must skip those before reading fields.
		''' </summary>
		Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
			Return Me.Rows.GetEnumerator()
		End Function

		''' <summary>
		''' DataTable calls this for every row it creates, through NewRow as well as when loading or
		''' merging, so every row in the table is a _760_389Row and the casts in Item and
		''' New_760_389Row hold.
		''' </summary>
		Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
			Return New _760_389Row(builder)
		End Function

		''' <summary>
		''' DataTable uses this type when it allocates row arrays, so those arrays hold _760_389Row
		''' elements.
		''' </summary>
		Protected Overrides Function GetRowType() As System.Type
			Return GetType(_760_389Row)
		End Function

		''' <summary>
		''' Example: passing the seven stored values of a row returns that row, while changing only
		''' Sys_NumArc looks up a different key.
		''' </summary>
		Public Function FindByKey _
				(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveFiglioCustom As String, ByVal ChiaveFiglioMov As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) _
				As _760_389Row
			' The array must follow the constraint's column order, and bridator seven elements match
			' the key width. Returns Nothing when no row has this key.
			Return CType(Rows.Find(New Object(6) {ChiavePadreDic, ChiavePadreCustom, ChiaveFiglioCustom, ChiaveFiglioMov, ChiaveCustom, ChiaveMov, Sys_NumArc}), _760_389Row)
		End Function

	End Class

	''' <summary>
	''' Typed row: each property passes the column's current cell value and the column name to a
	''' DataRowBase helper; the row keeps no data of its own besides the cached table reference.
	''' </summary>
	<System.Diagnostics.DebuggerStepThrough()> _
	Public Class _760_389Row
		Inherits DataRowBase

		Private dt760_389 As _760_389DataTable

		''' <summary>
		''' Caches the owning table so each property can reach bridator typed column field.
		''' </summary>
		Friend Sub New(rb As DataRowBuilder)
			MyBase.New(rb)
			dt760_389 = CType(Me.Table, _760_389DataTable)
		End Sub

		''' <summary>
		''' The getter hands the cell value Me(column) to GetFieldString, and the setter hands the
		''' current cell value and the new value to SetField; every string property below follows
		''' this shape.
		''' </summary>
		Public Property FLAG() As String
			Get
				Return MyBase.GetFieldString(Me(dt760_389.FLAGColumn), dt760_389.FLAGColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(dt760_389.FLAGColumn), value, dt760_389.FLAGColumn.ColumnName)
			End Set
		End Property

		Public Property DatVar() As String
			Get
				Return MyBase.GetFieldString(Me(dt760_389.DatVarColumn), dt760_389.DatVarColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(dt760_389.DatVarColumn), value, dt760_389.DatVarColumn.ColumnName)
			End Set
		End Property

		Public Property OraVar() As String
			Get
				Return MyBase.GetFieldString(Me(dt760_389.OraVarColumn), dt760_389.OraVarColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(dt760_389.OraVarColumn), value, dt760_389.OraVarColumn.ColumnName)
			End Set
		End Property

		Public Property FlagEdit() As String
			Get
				Return MyBase.GetFieldString(Me(dt760_389.FlagEditColumn), dt760_389.FlagEditColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(dt760_389.FlagEditColumn), value, dt760_389.FlagEditColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' ChiavePadreDic is one of the seven key columns, so changing it on a row already in the
		''' table re-checks the primary key and can raise ConstraintException; the other key
		''' properties behave the same way.
		''' </summary>
		Public Property ChiavePadreDic() As String
			Get
				Return MyBase.GetFieldString(Me(dt760_389.ChiavePadreDicColumn), dt760_389.ChiavePadreDicColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(dt760_389.ChiavePadreDicColumn), value, dt760_389.ChiavePadreDicColumn.ColumnName)
			End Set
		End Property

		Public Property ChiavePadreCustom() As String
			Get
				Return MyBase.GetFieldString(Me(dt760_389.ChiavePadreCustomColumn), dt760_389.ChiavePadreCustomColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(dt760_389.ChiavePadreCustomColumn), value, dt760_389.ChiavePadreCustomColumn.ColumnName)
			End Set
		End Property

		Public Property ChiaveFiglioCustom() As String
			Get
				Return MyBase.GetFieldString(Me(dt760_389.ChiaveFiglioCustomColumn), dt760_389.ChiaveFiglioCustomColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(dt760_389.ChiaveFiglioCustomColumn), value, dt760_389.ChiaveFiglioCustomColumn.ColumnName)
			End Set
		End Property

		Public Property ChiaveFiglioMov() As String
			Get
				Return MyBase.GetFieldString(Me(dt760_389.ChiaveFiglioMovColumn), dt760_389.ChiaveFiglioMovColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(dt760_389.ChiaveFiglioMovColumn), value, dt760_389.ChiaveFiglioMovColumn.ColumnName)
			End Set
		End Property

		Public Property ChiaveCustom() As String
			Get
				Return MyBase.GetFieldString(Me(dt760_389.ChiaveCustomColumn), dt760_389.ChiaveCustomColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(dt760_389.ChiaveCustomColumn), value, dt760_389.ChiaveCustomColumn.ColumnName)
			End Set
		End Property

		Public Property ChiaveMov() As String
			Get
				Return MyBase.GetFieldString(Me(dt760_389.ChiaveMovColumn), dt760_389.ChiaveMovColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(dt760_389.ChiaveMovColumn), value, dt760_389.ChiaveMovColumn.ColumnName)
			End Set
		End Property

		Public Property CodRegBase() As String
			Get
				Return MyBase.GetFieldString(Me(dt760_389.CodRegBaseColumn), dt760_389.CodRegBaseColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(dt760_389.CodRegBaseColumn), value, dt760_389.CodRegBaseColumn.ColumnName)
			End Set
		End Property

		Public Property Quadro() As Short
			Get
				Return MyBase.GetFieldShort(Me(dt760_389.QuadroColumn), dt760_389.QuadroColumn.ColumnName)
			End Get
			Set
				' Coded setters share one rule. The value is stored only if bridator text occurs in the
				' pipe-joined list. Otherwise a message box is shown, nothing is thrown and the
				' column keeps bridator previous value, so a caller can only detect a refusal by
				' reading the property back. Here 24 is stored and 25 is refused.
				Dim ammessi As String = "0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15|16|17|18|19|20|21|22|23|24"
				' The test is a substring search on the decimal text of value; for example 7 gives
				' "7", which occurs in the list, so it is stored.
				If Not ammessi.Contains(value.ToString) Then
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Quadro della tabella 760_389", value.ToString))
				Else
					MyBase.SetField(Me(dt760_389.QuadroColumn), value, dt760_389.QuadroColumn.ColumnName)
				End If
			End Set
		End Property

		Public Property TipoNorma() As Short
			Get
				Return MyBase.GetFieldShort(Me(dt760_389.TipoNormaColumn), dt760_389.TipoNormaColumn.ColumnName)
			End Get
			Set
				' Here 0 to 3 and 5 are stored, while 4 is not in the text and is refused.
				Dim ammessi As String = "0|1|2|3|5"
				If Not ammessi.Contains(value.ToString) Then
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoNorma della tabella 760_389", value.ToString))
				Else
					MyBase.SetField(Me(dt760_389.TipoNormaColumn), value, dt760_389.TipoNormaColumn.ColumnName)
				End If
			End Set
		End Property

		Public Property Anno() As String
			Get
				Return MyBase.GetFieldString(Me(dt760_389.AnnoColumn), dt760_389.AnnoColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(dt760_389.AnnoColumn), value, dt760_389.AnnoColumn.ColumnName)
			End Set
		End Property

		Public Property Numero() As String
			Get
				Return MyBase.GetFieldString(Me(dt760_389.NumeroColumn), dt760_389.NumeroColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(dt760_389.NumeroColumn), value, dt760_389.NumeroColumn.ColumnName)
			End Set
		End Property

		Public Property Articolo() As String
			Get
				Return MyBase.GetFieldString(Me(dt760_389.ArticoloColumn), dt760_389.ArticoloColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(dt760_389.ArticoloColumn), value, dt760_389.ArticoloColumn.ColumnName)
			End Set
		End Property

		Public Property Estensione() As Short
			Get
				Return MyBase.GetFieldShort(Me(dt760_389.EstensioneColumn), dt760_389.EstensioneColumn.ColumnName)
			End Get
			Set
				' Accepts 0 through 31; 32 does not occur in the text and shows the message.
				Dim ammessi As String = "0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15|16|17|18|19|20|21|22|23|24|25|26|27|28|29|30|31"
				If Not ammessi.Contains(value.ToString) Then
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Estensione della tabella 760_389", value.ToString))
				Else
					MyBase.SetField(Me(dt760_389.EstensioneColumn), value, dt760_389.EstensioneColumn.ColumnName)
				End If
			End Set
		End Property

		Public Property Comma_Num() As String
			Get
				Return MyBase.GetFieldString(Me(dt760_389.Comma_NumColumn), dt760_389.Comma_NumColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(dt760_389.Comma_NumColumn), value, dt760_389.Comma_NumColumn.ColumnName)
			End Set
		End Property

		Public Property Comma_Est() As Short
			Get
				Return MyBase.GetFieldShort(Me(dt760_389.Comma_EstColumn), dt760_389.Comma_EstColumn.ColumnName)
			End Get
			Set
				' Same list as Estensione: 0 through 31 are stored and 32 shows the message.
				Dim ammessi As String = "0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15|16|17|18|19|20|21|22|23|24|25|26|27|28|29|30|31"
				If Not ammessi.Contains(value.ToString) Then
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Comma_Est della tabella 760_389", value.ToString))
				Else
					MyBase.SetField(Me(dt760_389.Comma_EstColumn), value, dt760_389.Comma_EstColumn.ColumnName)
				End If
			End Set
		End Property

		Public Property Comma_Let() As String
			Get
				Return MyBase.GetFieldString(Me(dt760_389.Comma_LetColumn), dt760_389.Comma_LetColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(dt760_389.Comma_LetColumn), value, dt760_389.Comma_LetColumn.ColumnName)
			End Set
		End Property

		Public Property CodCar() As String
			Get
				Return MyBase.GetFieldString(Me(dt760_389.CodCarColumn), dt760_389.CodCarColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(dt760_389.CodCarColumn), value, dt760_389.CodCarColumn.ColumnName)
			End Set
		End Property

		Public Property CodAtt() As String
			Get
				Return MyBase.GetFieldString(Me(dt760_389.CodAttColumn), dt760_389.CodAttColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(dt760_389.CodAttColumn), value, dt760_389.CodAttColumn.ColumnName)
			End Set
		End Property

		Public Property Settore() As Short
			Get
				Return MyBase.GetFieldShort(Me(dt760_389.SettoreColumn), dt760_389.SettoreColumn.ColumnName)
			End Get
			Set
				' 0 through 5 are stored; 6 is refused and the column keeps its value.
				Dim ammessi As String = "0|1|2|3|4|5"
				If Not ammessi.Contains(value.ToString) Then
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Settore della tabella 760_389", value.ToString))
				Else
					MyBase.SetField(Me(dt760_389.SettoreColumn), value, dt760_389.SettoreColumn.ColumnName)
				End If
			End Set
		End Property

		Public Property TipoSIEG() As Short
			Get
				Return MyBase.GetFieldShort(Me(dt760_389.TipoSIEGColumn), dt760_389.TipoSIEGColumn.ColumnName)
			End Get
			Set
				' 0 through 13 are stored; 14 shows the message.
				Dim ammessi As String = "0|1|2|3|4|5|6|7|8|9|10|11|12|13"
				If Not ammessi.Contains(value.ToString) Then
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoSIEG della tabella 760_389", value.ToString))
				Else
					MyBase.SetField(Me(dt760_389.TipoSIEGColumn), value, dt760_389.TipoSIEGColumn.ColumnName)
				End If
			End Set
		End Property

		Public Property DataIni() As String
			Get
				Return MyBase.GetFieldString(Me(dt760_389.DataIniColumn), dt760_389.DataIniColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(dt760_389.DataIniColumn), value, dt760_389.DataIniColumn.ColumnName)
			End Set
		End Property

		Public Property DataFin() As String
			Get
				Return MyBase.GetFieldString(Me(dt760_389.DataFinColumn), dt760_389.DataFinColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(dt760_389.DataFinColumn), value, dt760_389.DataFinColumn.ColumnName)
			End Set
		End Property

		Public Property CodReg() As String
			Get
				Return MyBase.GetFieldString(Me(dt760_389.CodRegColumn), dt760_389.CodRegColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(dt760_389.CodRegColumn), value, dt760_389.CodRegColumn.ColumnName)
			End Set
		End Property

		Public Property CodCom() As String
			Get
				Return MyBase.GetFieldString(Me(dt760_389.CodComColumn), dt760_389.CodComColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(dt760_389.CodComColumn), value, dt760_389.CodComColumn.ColumnName)
			End Set
		End Property

		Public Property Obbiettivo() As Short
			Get
				Return MyBase.GetFieldShort(Me(dt760_389.ObbiettivoColumn), dt760_389.ObbiettivoColumn.ColumnName)
			End Get
			Set
				' 0 through 4 are stored; 5 is refused.
				Dim ammessi As String = "0|1|2|3|4"
				If Not ammessi.Contains(value.ToString) Then
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Obbiettivo della tabella 760_389", value.ToString))
				Else
					MyBase.SetField(Me(dt760_389.ObbiettivoColumn), value, dt760_389.ObbiettivoColumn.ColumnName)
				End If
			End Set
		End Property

		Public Property TipologiaCosti() As Short
			Get
				Return MyBase.GetFieldShort(Me(dt760_389.TipologiaCostiColumn), dt760_389.TipologiaCostiColumn.ColumnName)
			End Get
			Set
				' The list skips 21 to 30: 25 gives the text "25", which is not in the string, so
				' it is refused, while 31 is found and stored.
				Dim ammessi As String = "0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15|16|17|18|19|20|31"
				If Not ammessi.Contains(value.ToString) Then
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipologiaCosti della tabella 760_389", value.ToString))
				Else
					MyBase.SetField(Me(dt760_389.TipologiaCostiColumn), value, dt760_389.TipologiaCostiColumn.ColumnName)
				End If
			End Set
		End Property

		Public Property CostiAgev() As Long
			Get
				' The plain getter passes False as the last argument to GetFieldlong; the
				' read-only overload below lets the caller choose it, as in row.CostiAgev(True).
				Return MyBase.GetFieldlong(Me(dt760_389.CostiAgevColumn), dt760_389.CostiAgevColumn.ColumnName, False)
			End Get
			Set
				MyBase.SetField(Me(dt760_389.CostiAgevColumn), value, dt760_389.CostiAgevColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property [CostiAgev](bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(Me(dt760_389.CostiAgevColumn), dt760_389.CostiAgevColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property IntAiuto() As Decimal
			Get
				' As with CostiAgev, the plain getter passes False to GetFieldDec, and the
				' overload taking bolNegative passes the caller's flag instead.
				Return MyBase.GetFieldDec(Me(dt760_389.IntAiutoColumn), dt760_389.IntAiutoColumn.ColumnName, False)
			End Get
			Set
				MyBase.SetField(Me(dt760_389.IntAiutoColumn), value, dt760_389.IntAiutoColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property [IntAiuto](bolNegative As Boolean) As Decimal
			Get
				Return MyBase.GetFieldDec(Me(dt760_389.IntAiutoColumn), dt760_389.IntAiutoColumn.ColumnName, bolNegative)
			End Get
		End Property

		Public Property ImpAiutoSpet() As Long
			Get
				' Same pattern as CostiAgev: False here, the caller's flag in the read-only
				' overload.
				Return MyBase.GetFieldlong(Me(dt760_389.ImpAiutoSpetColumn), dt760_389.ImpAiutoSpetColumn.ColumnName, False)
			End Get
			Set
				MyBase.SetField(Me(dt760_389.ImpAiutoSpetColumn), value, dt760_389.ImpAiutoSpetColumn.ColumnName)
			End Set
		End Property

		Public ReadOnly Property [ImpAiutoSpet](bolNegative As Boolean) As Long
			Get
				Return MyBase.GetFieldlong(Me(dt760_389.ImpAiutoSpetColumn), dt760_389.ImpAiutoSpetColumn.ColumnName, bolNegative)
			End Get
		End Property

		''' <summary>
		''' Sys_NumArc is the seventh key column even without a "PK" tag, so changing it on an
		''' attached row re-checks the primary key; its text is limited to 3 characters.
		''' </summary>
		Public Property Sys_NumArc() As String
			Get
				Return MyBase.GetFieldString(Me(dt760_389.Sys_NumArcColumn), dt760_389.Sys_NumArcColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(dt760_389.Sys_NumArcColumn), value, dt760_389.Sys_NumArcColumn.ColumnName)
			End Set
		End Property

		''' <summary>
		''' The auto-increment fills this column when the row is created; the setter can still
		''' overwrite it, and the unique key does not check it because the column is outside the
		''' key.
		''' </summary>
		Public Property Sys_Identity() As Integer
			Get
				Return MyBase.GetFieldInt(Me(dt760_389.Sys_IdentityColumn), dt760_389.Sys_IdentityColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(dt760_389.Sys_IdentityColumn), value, dt760_389.Sys_IdentityColumn.ColumnName)
			End Set
		End Property

		Public Property Sys_NumDic() As Integer
			Get
				Return MyBase.GetFieldInt(Me(dt760_389.Sys_NumDicColumn), dt760_389.Sys_NumDicColumn.ColumnName)
			End Get
			Set
				MyBase.SetField(Me(dt760_389.Sys_NumDicColumn), value, dt760_389.Sys_NumDicColumn.ColumnName)
			End Set
		End Property

	End Class
End Class
