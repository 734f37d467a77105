' Defines a typed, serializable data set that holds one table, "760_423". That table has 35
' columns, mostly one-character string flags plus Short status fields and Integer system fields.
' The outer class creates or rebuilds the table and keeps a typed field pointing at it. The nested
' table class builds the columns, caches each DataColumn in a field and exposes them as
' properties. The nested row class reads and writes cell values through the base row helpers,
' using those cached columns. A fresh instance runs InitClass; a deserialized one rebuilds the
' table from a stored XML schema and then calls InitVars, so the cached fields have to be rebound
' by name whenever the columns change.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.IO
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Collections
Imports System.Diagnostics
Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Serializable together with the custom deserialization constructor below, and DebuggerStepThrough
''' makes the debugger step over the members instead of into them.
''' </summary>
<Serializable(),  _
 DebuggerStepThrough()> _
Public Class ds760_423
	Inherits DataSetBase
	
	
	''' <summary>
	''' Typed handle on the single table, set by InitClass or InitVars and returned by the _760_423
	''' property; it is Nothing when no table named "760_423" exists, for instance after
	''' deserializing a schema without it.
	''' </summary>
	Private dt760_423 As _760_423DataTable
	
	#Region "Costruttori"
		''' <summary>
		''' Builds a fresh set: after the base constructor, InitClass names the set and adds a new
		''' typed table complete with columns and key.
		''' </summary>
		Public Sub New()
			MyBase.New
			InitClass
		End Sub
		
		''' <summary>
		''' Deserialization constructor. When the "XmlSchema" entry is present the table is rebuilt
		''' from that schema, otherwise the default layout from InitClass is used; in both cases
		''' GetSerializationData then reads the serialized content into the prepared tables.
		''' </summary>
		Protected Sub New(info As SerializationInfo, context As StreamingContext)
			Dim definitionSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
			' Reads as Not (definitionSchema Is Nothing), because Is binds tighter than Not in VB,
			' so this branch runs only when a schema string was stored.
			If (Not (definitionSchema) Is Nothing) Then
				Dim ds As DataSet = New DataSet
				' The schema is read into a throwaway data set first, so bridator table can be
				' wrapped in the typed class before any data arrives.
				ds.ReadXmlSchema(New XmlTextReader(New StringReader(definitionSchema)))
				' Only a table named "760_423" is wrapped in the typed class; any other table in
				' the schema arrives through the Merge below as a plain DataTable.
				If (Not (ds.Tables("760_423")) Is Nothing) Then
					' The wrapping constructor takes only the table name and the base settings,
					' not the columns, so the typed table has no columns until the Merge.
					Me.Tables.Add(New _760_423DataTable(ds.Tables("760_423")))
				End If
				Me.DataSetName = ds.DataSetName
				Me.EnforceConstraints = ds.EnforceConstraints
				' MissingSchemaAction.Add copies the schema's columns into the typed table and
				' adds any tables this set lacks; preserveChanges False lets incoming values win,
				' though the throwaway set holds no rows at this point.
				Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
				' Has to come after the Merge, since only then do the columns that InitVars looks
				' up by name exist.
				Me.InitVars
			Else
				' No schema stored, so the same layout a fresh instance gets is built instead.
				Me.InitClass
			End If
			' Runs on both branches, after the table shape is settled, so the serialized content
			' has columns to land in.
			Me.GetSerializationData(info, context)
		End Sub
		
		''' <summary>
		''' Rebinds the cached table field, and through it every cached column field, by name.
		''' Call it whenever the table or bridator columns are replaced.
		''' </summary>
		Friend Sub InitVars()
			' Tables("760_423") yields Nothing when the table is absent, leaving the field
			' Nothing; if a table of that name exists but is a plain DataTable, CType throws
			' InvalidCastException.
			Me.dt760_423 = CType(Me.Tables("760_423"),_760_423DataTable)
			If (Not (Me.dt760_423) Is Nothing) Then
				' Rebinds every column field of the table, so the Column properties and the row
				' accessors use the current column objects.
				Me.dt760_423.InitVars
			End If
		End Sub
		
		''' <summary>
		''' Used by the parameterless constructor and by deserialization without a schema.
		''' EnforceConstraints True makes the table's unique key checked as rows are added or
		''' edited.
		''' </summary>
		Private Sub InitClass()
			Me.DataSetName = "ds760_423"
			Me.EnforceConstraints = True
			' The parameterless table constructor runs the table's own InitClass, so the table
			' comes with all 35 columns and its primary key already in place.
			dt760_423 = New _760_423DataTable
			Me.Tables.Add(dt760_423)
		End Sub
	#End Region
	
	#Region "Funzioni Dataset"
		''' <summary>
		''' Returning False tells the base class that the Tables collection has nothing to persist
		''' as a property value; the same holds for Relations below.
		''' </summary>
		Protected Overloads Overrides Function ShouldSerializeTables() As Boolean
			Return False
		End Function
		
		Protected Overloads Overrides Function ShouldSerializeRelations() As Boolean
			Return False
		End Function
		
		''' <summary>
		''' Returns the first table whose runtime type equals objtype exactly; a derived or base
		''' type does not match. For example GetType(_760_423DataTable) finds the typed table, while
		''' GetType(DataTable) matches only a plain table. Nothing is returned when no table matches
		''' or the set is empty.
		''' </summary>
		Public Function GetTabellaByType(objtype As Type) As DataTableBase
			Dim i As Integer
			For i = 0 To Me.Tables.Count - 1
				Dim dt As DataTable = Me.Tables(i)
				If dt.GetType.Equals(objtype) Then
					' Option Strict Off allows the implicit narrowing from DataTable to
					' DataTableBase; it succeeds for the typed table, which derives from
					' DataTableBase, and throws InvalidCastException for a matched table that does
					' not.
					Return dt
				End If
			Next i
			Return Nothing
		End Function
	#End Region
	
	#Region "Metodi Get di accesso alle tabelle"
		''' <summary>
		''' Returns the cached field rather than looking the table up, so the result is current only
		''' when InitVars has run after the last change to Tables.
		''' </summary>
		Public ReadOnly Property _760_423() As _760_423DataTable
			Get
				Return Me.dt760_423
			End Get
		End Property
	#End Region
	
	#Region "Copy, Metodi di Accept, Scritture DB"
		''' <summary>
		''' The copy gets bridator own table objects. InitVars points the typed fields at them, so
		''' the typed accessors refer to the copy.
		''' </summary>
		Public Overrides Function Clone() As DataSet
			' The base Clone copies the structure without any rows, and the CType relies on it
			' creating an instance of this same class.
			Dim cln As ds760_423 = CType(MyBase.Clone,ds760_423)
			cln.InitVars
			Return cln
		End Function
		
	#End Region
	
	#Region "DataTables"
		''' <summary>
		''' Typed table for "760_423". Each column lives both in the Columns collection and in a
		''' private field: InitClass fills both when the table builds its own columns, while
		''' InitVars refills only the fields from an existing column set. Implementing IEnumerable
		''' lets callers loop over the rows with For Each.
		''' </summary>
		<DebuggerStepThrough()> _
		Public Class _760_423DataTable
			Inherits DataTableBase
			Implements IEnumerable
			
			''' <summary>
			''' Cached column references, one per column; each is Nothing until InitClass or
			''' InitVars runs, and a name absent from the column set leaves its field Nothing.
			''' </summary>
			Private dcFLAG As DataColumn
			Private dcDatVar As DataColumn
			Private dcOraVar As DataColumn
			Private dcFlagEdit As DataColumn
			Private dcKeyDic As DataColumn
			Private dcKeyRagSoc As DataColumn
			Private dcKeyCodFis As DataColumn
			Private dcKeyCodAnag As DataColumn
			Private dcCompilata As DataColumn
			Private dcCompilata_IRAP As DataColumn
			Private dcChiusa As DataColumn
			Private dcStampata As DataColumn
			Private dcStampata_IRAP As DataColumn
			Private dcScaricata As DataColumn
			Private dcScaricata_IRAP As DataColumn
			Private dcInviata As DataColumn
			Private dcInviata_IRAP As DataColumn
			Private dcAccolta As DataColumn
			Private dcAccolta_IRAP As DataColumn
			Private dcScartata As DataColumn
			Private dcScartata_IRAP As DataColumn
			Private dcTipoDich As DataColumn
			Private dcTipoDich_IRAP As DataColumn
			Private dcControllata As DataColumn
			Private dcControllata_IRAP As DataColumn
			Private dcArchiviata As DataColumn
			Private dcArchiviata_IRAP As DataColumn
			Private dcSocEnte As DataColumn
			Private dcStatoMessaggiRedd As DataColumn
			Private dcStatoMessaggiIrap As DataColumn
			Private dcStatoTelDich As DataColumn
			Private dcStatoTelDichIrap As DataColumn
			Private dcSys_Identity As DataColumn
			Private dcSys_ProcessId As DataColumn
			Private dcSys_UserNumber As DataColumn
			
			''' <summary>
			''' Used for a fresh table: builds all columns and the key, then sets the base-class
			''' settings. The five settings match those of the other constructor, so a table rebuilt
			''' from a schema carries the same values.
			''' </summary>
			Friend Sub New()
				MyBase.New("760_423")
				InitClass
				NomeDatabase = "BNSTUDIO-2023"
				YearForDbUnico = "2023"
				Schema = ""
				OrdineAggiornamento = 0
				ProgramNs = "lannodor"
				
			End Sub
			
			''' <summary>
			''' Used when wrapping a table read from a schema. Only the name is taken from table and
			''' InitClass is not called, so the columns must come from a later Merge and InitVars
			''' must run after it.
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
			''' Looks each column up by name in the current Columns collection; DataColumnCollection
			''' tries an exact match first and falls back to a case-insensitive one when that is
			''' unambiguous.
			''' </summary>
			Friend Sub InitVars()
				Me.dcFLAG = MyBase.Columns("FLAG")
				Me.dcDatVar = MyBase.Columns("DatVar")
				Me.dcOraVar = MyBase.Columns("OraVar")
				Me.dcFlagEdit = MyBase.Columns("FlagEdit")
				Me.dcKeyDic = MyBase.Columns("KeyDic")
				Me.dcKeyRagSoc = MyBase.Columns("KeyRagSoc")
				Me.dcKeyCodFis = MyBase.Columns("KeyCodFis")
				Me.dcKeyCodAnag = MyBase.Columns("KeyCodAnag")
				Me.dcCompilata = MyBase.Columns("Compilata")
				Me.dcCompilata_IRAP = MyBase.Columns("Compilata_IRAP")
				Me.dcChiusa = MyBase.Columns("Chiusa")
				Me.dcStampata = MyBase.Columns("Stampata")
				Me.dcStampata_IRAP = MyBase.Columns("Stampata_IRAP")
				Me.dcScaricata = MyBase.Columns("Scaricata")
				Me.dcScaricata_IRAP = MyBase.Columns("Scaricata_IRAP")
				Me.dcInviata = MyBase.Columns("Inviata")
				Me.dcInviata_IRAP = MyBase.Columns("Inviata_IRAP")
				Me.dcAccolta = MyBase.Columns("Accolta")
				Me.dcAccolta_IRAP = MyBase.Columns("Accolta_IRAP")
				Me.dcScartata = MyBase.Columns("Scartata")
				Me.dcScartata_IRAP = MyBase.Columns("Scartata_IRAP")
				Me.dcTipoDich = MyBase.Columns("TipoDich")
				Me.dcTipoDich_IRAP = MyBase.Columns("TipoDich_IRAP")
				Me.dcControllata = MyBase.Columns("Controllata")
				Me.dcControllata_IRAP = MyBase.Columns("Controllata_IRAP")
				Me.dcArchiviata = MyBase.Columns("Archiviata")
				Me.dcArchiviata_IRAP = MyBase.Columns("Archiviata_IRAP")
				Me.dcSocEnte = MyBase.Columns("SocEnte")
				Me.dcStatoMessaggiRedd = MyBase.Columns("StatoMessaggiRedd")
				Me.dcStatoMessaggiIrap = MyBase.Columns("StatoMessaggiIrap")
				Me.dcStatoTelDich = MyBase.Columns("StatoTelDich")
				Me.dcStatoTelDichIrap = MyBase.Columns("StatoTelDichIrap")
				Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
				Me.dcSys_ProcessId = MyBase.Columns("Sys_ProcessId")
				Me.dcSys_UserNumber = MyBase.Columns("Sys_UserNumber")
			End Sub
			
			''' <summary>
			''' Adds the columns in the order they sit in the table, so access by column index
			''' follows this order. The unique key is added last, once its four columns exist.
			''' </summary>
			Private Sub InitClass()
				Me.dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
				' MaxLength on a String column makes ADO.NET refuse a longer value with an
				' ArgumentException; here "A" is stored and "AB" is rejected.
				Me.dcFLAG.MaxLength = 1
				MyBase.Columns.Add(dcFLAG)
				Me.dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
				' At most six characters, so a seven-character value is refused.
				Me.dcDatVar.MaxLength = 6
				MyBase.Columns.Add(dcDatVar)
				Me.dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
				Me.dcOraVar.MaxLength = 4
				MyBase.Columns.Add(dcOraVar)
				Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
				Me.dcFlagEdit.MaxLength = 1
				MyBase.Columns.Add(dcFlagEdit)
				Me.dcKeyDic = New DataColumn("KeyDic", GetType(String), Nothing, System.Data.MappingType.Element)
				Me.dcKeyDic.MaxLength = 4
				' The "PK" extended property is only a marker stored on the column and creates no
				' constraint. It sits on KeyDic, KeyRagSoc, KeyCodFis, KeyCodAnag, Scaricata and
				' Scaricata_IRAP, a different set from the four columns of the in-memory key built
				' at the end.
				Me.dcKeyDic.ExtendedProperties.Add("PK", true)
				MyBase.Columns.Add(dcKeyDic)
				Me.dcKeyRagSoc = New DataColumn("KeyRagSoc", GetType(String), Nothing, System.Data.MappingType.Element)
				' Up to 40 characters.
				Me.dcKeyRagSoc.MaxLength = 40
				Me.dcKeyRagSoc.ExtendedProperties.Add("PK", true)
				MyBase.Columns.Add(dcKeyRagSoc)
				Me.dcKeyCodFis = New DataColumn("KeyCodFis", GetType(String), Nothing, System.Data.MappingType.Element)
				' Up to 17 characters.
				Me.dcKeyCodFis.MaxLength = 17
				Me.dcKeyCodFis.ExtendedProperties.Add("PK", true)
				MyBase.Columns.Add(dcKeyCodFis)
				Me.dcKeyCodAnag = New DataColumn("KeyCodAnag", GetType(String), Nothing, System.Data.MappingType.Element)
				' Up to 12 characters.
				Me.dcKeyCodAnag.MaxLength = 12
				Me.dcKeyCodAnag.ExtendedProperties.Add("PK", true)
				MyBase.Columns.Add(dcKeyCodAnag)
				Me.dcCompilata = New DataColumn("Compilata", GetType(String), Nothing, System.Data.MappingType.Element)
				Me.dcCompilata.MaxLength = 1
				MyBase.Columns.Add(dcCompilata)
				Me.dcCompilata_IRAP = New DataColumn("Compilata_IRAP", GetType(String), Nothing, System.Data.MappingType.Element)
				Me.dcCompilata_IRAP.MaxLength = 1
				MyBase.Columns.Add(dcCompilata_IRAP)
				Me.dcChiusa = New DataColumn("Chiusa", GetType(String), Nothing, System.Data.MappingType.Element)
				Me.dcChiusa.MaxLength = 1
				MyBase.Columns.Add(dcChiusa)
				Me.dcStampata = New DataColumn("Stampata", GetType(String), Nothing, System.Data.MappingType.Element)
				Me.dcStampata.MaxLength = 1
				MyBase.Columns.Add(dcStampata)
				Me.dcStampata_IRAP = New DataColumn("Stampata_IRAP", GetType(String), Nothing, System.Data.MappingType.Element)
				Me.dcStampata_IRAP.MaxLength = 1
				MyBase.Columns.Add(dcStampata_IRAP)
				Me.dcScaricata = New DataColumn("Scaricata", GetType(String), Nothing, System.Data.MappingType.Element)
				Me.dcScaricata.MaxLength = 1
				' Scaricata is both marked "PK" and part of the in-memory key, so its
				' one-character value is among the four that FindByKey needs.
				Me.dcScaricata.ExtendedProperties.Add("PK", true)
				MyBase.Columns.Add(dcScaricata)
				Me.dcScaricata_IRAP = New DataColumn("Scaricata_IRAP", GetType(String), Nothing, System.Data.MappingType.Element)
				Me.dcScaricata_IRAP.MaxLength = 1
				Me.dcScaricata_IRAP.ExtendedProperties.Add("PK", true)
				MyBase.Columns.Add(dcScaricata_IRAP)
				Me.dcInviata = New DataColumn("Inviata", GetType(String), Nothing, System.Data.MappingType.Element)
				Me.dcInviata.MaxLength = 1
				MyBase.Columns.Add(dcInviata)
				Me.dcInviata_IRAP = New DataColumn("Inviata_IRAP", GetType(String), Nothing, System.Data.MappingType.Element)
				Me.dcInviata_IRAP.MaxLength = 1
				MyBase.Columns.Add(dcInviata_IRAP)
				Me.dcAccolta = New DataColumn("Accolta", GetType(String), Nothing, System.Data.MappingType.Element)
				Me.dcAccolta.MaxLength = 1
				MyBase.Columns.Add(dcAccolta)
				Me.dcAccolta_IRAP = New DataColumn("Accolta_IRAP", GetType(String), Nothing, System.Data.MappingType.Element)
				Me.dcAccolta_IRAP.MaxLength = 1
				MyBase.Columns.Add(dcAccolta_IRAP)
				Me.dcScartata = New DataColumn("Scartata", GetType(String), Nothing, System.Data.MappingType.Element)
				Me.dcScartata.MaxLength = 1
				MyBase.Columns.Add(dcScartata)
				Me.dcScartata_IRAP = New DataColumn("Scartata_IRAP", GetType(String), Nothing, System.Data.MappingType.Element)
				Me.dcScartata_IRAP.MaxLength = 1
				MyBase.Columns.Add(dcScartata_IRAP)
				' Short columns carry no MaxLength; their values range over a 16-bit integer, from
				' -32768 to 32767.
				Me.dcTipoDich = New DataColumn("TipoDich", GetType(Short), Nothing, System.Data.MappingType.Element)
				MyBase.Columns.Add(dcTipoDich)
				Me.dcTipoDich_IRAP = New DataColumn("TipoDich_IRAP", GetType(Short), Nothing, System.Data.MappingType.Element)
				MyBase.Columns.Add(dcTipoDich_IRAP)
				Me.dcControllata = New DataColumn("Controllata", GetType(String), Nothing, System.Data.MappingType.Element)
				Me.dcControllata.MaxLength = 1
				MyBase.Columns.Add(dcControllata)
				Me.dcControllata_IRAP = New DataColumn("Controllata_IRAP", GetType(String), Nothing, System.Data.MappingType.Element)
				Me.dcControllata_IRAP.MaxLength = 1
				MyBase.Columns.Add(dcControllata_IRAP)
				Me.dcArchiviata = New DataColumn("Archiviata", GetType(String), Nothing, System.Data.MappingType.Element)
				Me.dcArchiviata.MaxLength = 1
				MyBase.Columns.Add(dcArchiviata)
				Me.dcArchiviata_IRAP = New DataColumn("Archiviata_IRAP", GetType(String), Nothing, System.Data.MappingType.Element)
				Me.dcArchiviata_IRAP.MaxLength = 1
				MyBase.Columns.Add(dcArchiviata_IRAP)
				Me.dcSocEnte = New DataColumn("SocEnte", GetType(Short), Nothing, System.Data.MappingType.Element)
				MyBase.Columns.Add(dcSocEnte)
				Me.dcStatoMessaggiRedd = New DataColumn("StatoMessaggiRedd", GetType(Short), Nothing, System.Data.MappingType.Element)
				MyBase.Columns.Add(dcStatoMessaggiRedd)
				Me.dcStatoMessaggiIrap = New DataColumn("StatoMessaggiIrap", GetType(Short), Nothing, System.Data.MappingType.Element)
				MyBase.Columns.Add(dcStatoMessaggiIrap)
				Me.dcStatoTelDich = New DataColumn("StatoTelDich", GetType(Short), Nothing, System.Data.MappingType.Element)
				MyBase.Columns.Add(dcStatoTelDich)
				Me.dcStatoTelDichIrap = New DataColumn("StatoTelDichIrap", GetType(Short), Nothing, System.Data.MappingType.Element)
				MyBase.Columns.Add(dcStatoTelDichIrap)
				' AutoIncrement numbers are handed out when a row is created, not when it is
				' added. With seed 1 and step 1, three rows created in a row get 1, 2 and 3,
				' and a row created then dropped still uses up bridator number.
				Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
				' Because AutoIncrement fills this column when the row is created, the non-null
				' rule only matters if a caller later tries to store DBNull here.
				Me.dcSys_Identity.AllowDBNull = false
				Me.dcSys_Identity.AutoIncrement = true
				Me.dcSys_Identity.AutoIncrementSeed = 1
				Me.dcSys_Identity.AutoIncrementStep = 1
				MyBase.Columns.Add(dcSys_Identity)
				' Plain Integer column with no settings of its own; the key constraint below is
				' what governs it, and Sys_UserNumber likewise.
				Me.dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(Integer), Nothing, System.Data.MappingType.Element)
				MyBase.Columns.Add(dcSys_ProcessId)
				Me.dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(Integer), Nothing, System.Data.MappingType.Element)
				MyBase.Columns.Add(dcSys_UserNumber)
				' The last argument makes this the table's primary key. Bridator four columns then
				' refuse DBNull, and FindByKey depends on it. For example, ("0001","A",10,3)
				' and ("0001","B",10,3) can coexist, but a second ("0001","A",10,3) throws a
				' ConstraintException on Add.
				Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc760_423", New DataColumn() { _
							Me.dcKeyDic, _
							Me.dcScaricata, _
							Me.dcSys_ProcessId, _
							Me.dcSys_UserNumber}, true))
			End Sub
			
			''' <summary>
			''' Each Column property returns the cached field, so it is Nothing until InitClass or
			''' InitVars has run; the typed row properties go through these properties.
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
			
			''' <summary>
			''' First key column, matched against the first argument of FindByKey.
			''' </summary>
			Public ReadOnly Property KeyDicColumn() As DataColumn
				Get
					Return dcKeyDic
				End Get
			End Property
			
			Public ReadOnly Property KeyRagSocColumn() As DataColumn
				Get
					Return dcKeyRagSoc
				End Get
			End Property
			
			Public ReadOnly Property KeyCodFisColumn() As DataColumn
				Get
					Return dcKeyCodFis
				End Get
			End Property
			
			Public ReadOnly Property KeyCodAnagColumn() As DataColumn
				Get
					Return dcKeyCodAnag
				End Get
			End Property
			
			Public ReadOnly Property CompilataColumn() As DataColumn
				Get
					Return dcCompilata
				End Get
			End Property
			
			Public ReadOnly Property Compilata_IRAPColumn() As DataColumn
				Get
					Return dcCompilata_IRAP
				End Get
			End Property
			
			Public ReadOnly Property ChiusaColumn() As DataColumn
				Get
					Return dcChiusa
				End Get
			End Property
			
			Public ReadOnly Property StampataColumn() As DataColumn
				Get
					Return dcStampata
				End Get
			End Property
			
			Public ReadOnly Property Stampata_IRAPColumn() As DataColumn
				Get
					Return dcStampata_IRAP
				End Get
			End Property
			
			''' <summary>
			''' Second key column, matched against the second argument of FindByKey.
			''' </summary>
			Public ReadOnly Property ScaricataColumn() As DataColumn
				Get
					Return dcScaricata
				End Get
			End Property
			
			Public ReadOnly Property Scaricata_IRAPColumn() As DataColumn
				Get
					Return dcScaricata_IRAP
				End Get
			End Property
			
			Public ReadOnly Property InviataColumn() As DataColumn
				Get
					Return dcInviata
				End Get
			End Property
			
			Public ReadOnly Property Inviata_IRAPColumn() As DataColumn
				Get
					Return dcInviata_IRAP
				End Get
			End Property
			
			Public ReadOnly Property AccoltaColumn() As DataColumn
				Get
					Return dcAccolta
				End Get
			End Property
			
			Public ReadOnly Property Accolta_IRAPColumn() As DataColumn
				Get
					Return dcAccolta_IRAP
				End Get
			End Property
			
			Public ReadOnly Property ScartataColumn() As DataColumn
				Get
					Return dcScartata
				End Get
			End Property
			
			Public ReadOnly Property Scartata_IRAPColumn() As DataColumn
				Get
					Return dcScartata_IRAP
				End Get
			End Property
			
			Public ReadOnly Property TipoDichColumn() As DataColumn
				Get
					Return dcTipoDich
				End Get
			End Property
			
			Public ReadOnly Property TipoDich_IRAPColumn() As DataColumn
				Get
					Return dcTipoDich_IRAP
				End Get
			End Property
			
			Public ReadOnly Property ControllataColumn() As DataColumn
				Get
					Return dcControllata
				End Get
			End Property
			
			Public ReadOnly Property Controllata_IRAPColumn() As DataColumn
				Get
					Return dcControllata_IRAP
				End Get
			End Property
			
			Public ReadOnly Property ArchiviataColumn() As DataColumn
				Get
					Return dcArchiviata
				End Get
			End Property
			
			Public ReadOnly Property Archiviata_IRAPColumn() As DataColumn
				Get
					Return dcArchiviata_IRAP
				End Get
			End Property
			
			Public ReadOnly Property SocEnteColumn() As DataColumn
				Get
					Return dcSocEnte
				End Get
			End Property
			
			Public ReadOnly Property StatoMessaggiReddColumn() As DataColumn
				Get
					Return dcStatoMessaggiRedd
				End Get
			End Property
			
			Public ReadOnly Property StatoMessaggiIrapColumn() As DataColumn
				Get
					Return dcStatoMessaggiIrap
				End Get
			End Property
			
			Public ReadOnly Property StatoTelDichColumn() As DataColumn
				Get
					Return dcStatoTelDich
				End Get
			End Property
			
			Public ReadOnly Property StatoTelDichIrapColumn() As DataColumn
				Get
					Return dcStatoTelDichIrap
				End Get
			End Property
			
			Public ReadOnly Property Sys_IdentityColumn() As DataColumn
				Get
					Return dcSys_Identity
				End Get
			End Property
			
			''' <summary>
			''' Third key column of the unique constraint.
			''' </summary>
			Public ReadOnly Property Sys_ProcessIdColumn() As DataColumn
				Get
					Return dcSys_ProcessId
				End Get
			End Property
			
			''' <summary>
			''' Fourth key column of the unique constraint.
			''' </summary>
			Public ReadOnly Property Sys_UserNumberColumn() As DataColumn
				Get
					Return dcSys_UserNumber
				End Get
			End Property
			
			''' <summary>
			''' Counts every entry in Rows, including rows marked Deleted until AcceptChanges
			''' removes them.
			''' </summary>
			Public ReadOnly Property Count() As Integer
				Get
					Return MyBase.Rows.Count
				End Get
			End Property
			
			''' <summary>
			''' Zero-based; an index outside 0 to Count - 1 throws from the Rows collection. The
			''' cast holds because NewRowFromBuilder makes each row of this table a _760_423Row.
			''' </summary>
			Public Default ReadOnly Property Item(index As Integer) As _760_423Row
				Get
					Return CType(MyBase.Rows(index),_760_423Row)
				End Get
			End Property
			
			Public Overloads Overrides Function Clone() As DataTable
				' DataTable.Clone copies the structure but no rows. InitVars then points the
				' fields at the clone's own columns rather than at this table's.
				Dim cln As _760_423DataTable = CType(MyBase.Clone,_760_423DataTable)
				cln.InitVars
				Return cln
			End Function
			
			''' <summary>
			''' The row is detached until Add_760_423Row. Sys_Identity already holds bridator number,
			''' and the key columns must be filled before adding.
			''' </summary>
			Public Function New_760_423Row() As _760_423Row
				' NewRow goes through NewRowFromBuilder below, which is why the result can be cast
				' to the typed row.
				Return CType(Me.NewRow,_760_423Row)
			End Function
			
			Public Sub Remove_760_423Row(row As _760_423Row)
				' Rows.Remove takes the row out entirely instead of marking it Deleted, so no
				' pending deletion stays behind for change tracking. A row that is not in this
				' table raises an exception.
				MyBase.Rows.Remove(row)
			End Sub
			
			Public Sub Add_760_423Row(row As _760_423Row)
				' Adding runs the column and key checks: a row with DBNull in a key column, or a
				' row that already belongs to a table, is refused.
				MyBase.Rows.Add(row)
			End Sub
			
			Public Function GetEnumerator() As System.Collections.IEnumerator Implements IEnumerable.GetEnumerator 'INTELLISENSE
				' Enumerates the Rows collection itself, yielding each row typed as Object though
				' it is a _760_423Row instance.
				Return MyBase.Rows.GetEnumerator
			End Function
			
			'funz traduzione da Rowbuilder a row
			Protected Overrides Function NewRowFromBuilder(builder As DataRowBuilder) As DataRow
				' ADO.NET calls this for every row it creates for this table, whether through
				' NewRow, loading or merging, so all rows are _760_423Row instances.
				Return New _760_423Row(builder)
			End Function
			
			Protected Overrides Function GetRowType() As System.Type
				' Reports the typed row class to the base DataTable as the class of its rows.
				Return GetType(_760_423Row)
			End Function
			
			'funz traduzione Find
			Public Function FindByKey(KeyDic As String, Scaricata As String, Sys_ProcessId As Integer, Sys_UserNumber As Integer) As _760_423Row
				' Values must follow the key's column order: KeyDic, Scaricata, Sys_ProcessId,
				' Sys_UserNumber. For example FindByKey("0001", "A", 10, 3) returns that row or
				' Nothing. Rows.Find throws MissingPrimaryKeyException if the table has no primary
				' key, as with a table rebuilt from a schema that lacks one.
				Return CType(MyBase.Rows.Find(New Object() {KeyDic, Scaricata, Sys_ProcessId, Sys_UserNumber}),_760_423Row)
			End Function
			
		End Class
		
		''' <summary>
		''' Typed row. Each property reads or writes bridator column through the base helpers and
		''' passes along the column name.
		''' </summary>
		<DebuggerStepThrough()> _
		Public Class _760_423Row
			Inherits DataRowBase
			
			''' <summary>
			''' Set once from MyBase.Table when the row is built, so every property of this row
			''' reads through that table's cached columns.
			''' </summary>
			Private dt760_423 As _760_423DataTable
			
			''' <summary>
			''' Friend scope keeps construction inside the assembly; within this file only
			''' NewRowFromBuilder calls it, so MyBase.Table is always the typed table and the cast
			''' holds.
			''' </summary>
			Friend Sub New(rb As DataRowBuilder)
				MyBase.New(rb)
				Me.dt760_423 = CType(MyBase.Table,_760_423DataTable)
			End Sub
			
			'#Generate ColumnNameProperty
			Public Property FLAG() As String
				Get
					' Passes GetFieldString the current cell value along with the column name;
					' what comes back for DBNull is decided by that helper.
					Return Me.GetFieldString(MyBase.Item(Me.dt760_423.FLAGColumn), dt760_423.FLAGColumn.ColumnName)
				End Get
				Set (Value As String)
					' SetField receives the current cell value, the new value and the column name.
					Me.SetField(MyBase.Item(Me.dt760_423.FLAGColumn), Value, dt760_423.FLAGColumn.ColumnName)
				End Set
			End Property
			
			'#Generate ColumnNameProperty
			Public Property DatVar() As String
				Get
					Return Me.GetFieldString(MyBase.Item(Me.dt760_423.DatVarColumn), dt760_423.DatVarColumn.ColumnName)
				End Get
				Set (Value As String)
					Me.SetField(MyBase.Item(Me.dt760_423.DatVarColumn), Value, dt760_423.DatVarColumn.ColumnName)
				End Set
			End Property
			
			'#Generate ColumnNameProperty
			Public Property OraVar() As String
				Get
					Return Me.GetFieldString(MyBase.Item(Me.dt760_423.OraVarColumn), dt760_423.OraVarColumn.ColumnName)
				End Get
				Set (Value As String)
					Me.SetField(MyBase.Item(Me.dt760_423.OraVarColumn), Value, dt760_423.OraVarColumn.ColumnName)
				End Set
			End Property
			
			'#Generate ColumnNameProperty
			Public Property FlagEdit() As String
				Get
					Return Me.GetFieldString(MyBase.Item(Me.dt760_423.FlagEditColumn), dt760_423.FlagEditColumn.ColumnName)
				End Get
				Set (Value As String)
					Me.SetField(MyBase.Item(Me.dt760_423.FlagEditColumn), Value, dt760_423.FlagEditColumn.ColumnName)
				End Set
			End Property
			
			'#Generate ColumnNameProperty
			Public Property KeyDic() As String
				Get
					' KeyDic is part of the in-memory key, so changing it on an added row changes
					' which values FindByKey must use to reach the row.
					Return Me.GetFieldString(MyBase.Item(Me.dt760_423.KeyDicColumn), dt760_423.KeyDicColumn.ColumnName)
				End Get
				Set (Value As String)
					Me.SetField(MyBase.Item(Me.dt760_423.KeyDicColumn), Value, dt760_423.KeyDicColumn.ColumnName)
				End Set
			End Property
			
			'#Generate ColumnNameProperty
			Public Property KeyRagSoc() As String
				Get
					Return Me.GetFieldString(MyBase.Item(Me.dt760_423.KeyRagSocColumn), dt760_423.KeyRagSocColumn.ColumnName)
				End Get
				Set (Value As String)
					Me.SetField(MyBase.Item(Me.dt760_423.KeyRagSocColumn), Value, dt760_423.KeyRagSocColumn.ColumnName)
				End Set
			End Property
			
			'#Generate ColumnNameProperty
			Public Property KeyCodFis() As String
				Get
					Return Me.GetFieldString(MyBase.Item(Me.dt760_423.KeyCodFisColumn), dt760_423.KeyCodFisColumn.ColumnName)
				End Get
				Set (Value As String)
					Me.SetField(MyBase.Item(Me.dt760_423.KeyCodFisColumn), Value, dt760_423.KeyCodFisColumn.ColumnName)
				End Set
			End Property
			
			'#Generate ColumnNameProperty
			Public Property KeyCodAnag() As String
				Get
					Return Me.GetFieldString(MyBase.Item(Me.dt760_423.KeyCodAnagColumn), dt760_423.KeyCodAnagColumn.ColumnName)
				End Get
				Set (Value As String)
					Me.SetField(MyBase.Item(Me.dt760_423.KeyCodAnagColumn), Value, dt760_423.KeyCodAnagColumn.ColumnName)
				End Set
			End Property
			
			'#Generate ColumnNameProperty
			Public Property Compilata() As String
				Get
					Return Me.GetFieldString(MyBase.Item(Me.dt760_423.CompilataColumn), dt760_423.CompilataColumn.ColumnName)
				End Get
				Set (Value As String)
					Me.SetField(MyBase.Item(Me.dt760_423.CompilataColumn), Value, dt760_423.CompilataColumn.ColumnName)
				End Set
			End Property
			
			'#Generate ColumnNameProperty
			Public Property Compilata_IRAP() As String
				Get
					Return Me.GetFieldString(MyBase.Item(Me.dt760_423.Compilata_IRAPColumn), dt760_423.Compilata_IRAPColumn.ColumnName)
				End Get
				Set (Value As String)
					Me.SetField(MyBase.Item(Me.dt760_423.Compilata_IRAPColumn), Value, dt760_423.Compilata_IRAPColumn.ColumnName)
				End Set
			End Property
			
			'#Generate ColumnNameProperty
			Public Property Chiusa() As String
				Get
					Return Me.GetFieldString(MyBase.Item(Me.dt760_423.ChiusaColumn), dt760_423.ChiusaColumn.ColumnName)
				End Get
				Set (Value As String)
					Me.SetField(MyBase.Item(Me.dt760_423.ChiusaColumn), Value, dt760_423.ChiusaColumn.ColumnName)
				End Set
			End Property
			
			'#Generate ColumnNameProperty
			Public Property Stampata() As String
				Get
					Return Me.GetFieldString(MyBase.Item(Me.dt760_423.StampataColumn), dt760_423.StampataColumn.ColumnName)
				End Get
				Set (Value As String)
					Me.SetField(MyBase.Item(Me.dt760_423.StampataColumn), Value, dt760_423.StampataColumn.ColumnName)
				End Set
			End Property
			
			'#Generate ColumnNameProperty
			Public Property Stampata_IRAP() As String
				Get
					Return Me.GetFieldString(MyBase.Item(Me.dt760_423.Stampata_IRAPColumn), dt760_423.Stampata_IRAPColumn.ColumnName)
				End Get
				Set (Value As String)
					Me.SetField(MyBase.Item(Me.dt760_423.Stampata_IRAPColumn), Value, dt760_423.Stampata_IRAPColumn.ColumnName)
				End Set
			End Property
			
			'#Generate ColumnNameProperty
			Public Property Scaricata() As String
				Get
					Return Me.GetFieldString(MyBase.Item(Me.dt760_423.ScaricataColumn), dt760_423.ScaricataColumn.ColumnName)
				End Get
				Set (Value As String)
					' Scaricata is part of the in-memory key, so a new value changes the row's key
					' just as KeyDic does.
					Me.SetField(MyBase.Item(Me.dt760_423.ScaricataColumn), Value, dt760_423.ScaricataColumn.ColumnName)
				End Set
			End Property
			
			'#Generate ColumnNameProperty
			Public Property Scaricata_IRAP() As String
				Get
					Return Me.GetFieldString(MyBase.Item(Me.dt760_423.Scaricata_IRAPColumn), dt760_423.Scaricata_IRAPColumn.ColumnName)
				End Get
				Set (Value As String)
					Me.SetField(MyBase.Item(Me.dt760_423.Scaricata_IRAPColumn), Value, dt760_423.Scaricata_IRAPColumn.ColumnName)
				End Set
			End Property
			
			'#Generate ColumnNameProperty
			Public Property Inviata() As String
				Get
					Return Me.GetFieldString(MyBase.Item(Me.dt760_423.InviataColumn), dt760_423.InviataColumn.ColumnName)
				End Get
				Set (Value As String)
					Me.SetField(MyBase.Item(Me.dt760_423.InviataColumn), Value, dt760_423.InviataColumn.ColumnName)
				End Set
			End Property
			
			'#Generate ColumnNameProperty
			Public Property Inviata_IRAP() As String
				Get
					Return Me.GetFieldString(MyBase.Item(Me.dt760_423.Inviata_IRAPColumn), dt760_423.Inviata_IRAPColumn.ColumnName)
				End Get
				Set (Value As String)
					Me.SetField(MyBase.Item(Me.dt760_423.Inviata_IRAPColumn), Value, dt760_423.Inviata_IRAPColumn.ColumnName)
				End Set
			End Property
			
			'#Generate ColumnNameProperty
			Public Property Accolta() As String
				Get
					Return Me.GetFieldString(MyBase.Item(Me.dt760_423.AccoltaColumn), dt760_423.AccoltaColumn.ColumnName)
				End Get
				Set (Value As String)
					Me.SetField(MyBase.Item(Me.dt760_423.AccoltaColumn), Value, dt760_423.AccoltaColumn.ColumnName)
				End Set
			End Property
			
			'#Generate ColumnNameProperty
			Public Property Accolta_IRAP() As String
				Get
					Return Me.GetFieldString(MyBase.Item(Me.dt760_423.Accolta_IRAPColumn), dt760_423.Accolta_IRAPColumn.ColumnName)
				End Get
				Set (Value As String)
					Me.SetField(MyBase.Item(Me.dt760_423.Accolta_IRAPColumn), Value, dt760_423.Accolta_IRAPColumn.ColumnName)
				End Set
			End Property
			
			'#Generate ColumnNameProperty
			Public Property Scartata() As String
				Get
					Return Me.GetFieldString(MyBase.Item(Me.dt760_423.ScartataColumn), dt760_423.ScartataColumn.ColumnName)
				End Get
				Set (Value As String)
					Me.SetField(MyBase.Item(Me.dt760_423.ScartataColumn), Value, dt760_423.ScartataColumn.ColumnName)
				End Set
			End Property
			
			'#Generate ColumnNameProperty
			Public Property Scartata_IRAP() As String
				Get
					Return Me.GetFieldString(MyBase.Item(Me.dt760_423.Scartata_IRAPColumn), dt760_423.Scartata_IRAPColumn.ColumnName)
				End Get
				Set (Value As String)
					Me.SetField(MyBase.Item(Me.dt760_423.Scartata_IRAPColumn), Value, dt760_423.Scartata_IRAPColumn.ColumnName)
				End Set
			End Property
			
			'#Generate ColumnNameProperty
			Public Property TipoDich() As Short
				Get
					' Short columns go through GetFieldShort instead of GetFieldString.
					Return Me.GetFieldShort(MyBase.Item(Me.dt760_423.TipoDichColumn), dt760_423.TipoDichColumn.ColumnName)
				End Get
				Set (Value As Short)
					Me.SetField(MyBase.Item(Me.dt760_423.TipoDichColumn), Value, dt760_423.TipoDichColumn.ColumnName)
				End Set
			End Property
			
			'#Generate ColumnNameProperty
			Public Property TipoDich_IRAP() As Short
				Get
					Return Me.GetFieldShort(MyBase.Item(Me.dt760_423.TipoDich_IRAPColumn), dt760_423.TipoDich_IRAPColumn.ColumnName)
				End Get
				Set (Value As Short)
					Me.SetField(MyBase.Item(Me.dt760_423.TipoDich_IRAPColumn), Value, dt760_423.TipoDich_IRAPColumn.ColumnName)
				End Set
			End Property
			
			'#Generate ColumnNameProperty
			Public Property Controllata() As String
				Get
					Return Me.GetFieldString(MyBase.Item(Me.dt760_423.ControllataColumn), dt760_423.ControllataColumn.ColumnName)
				End Get
				Set (Value As String)
					Me.SetField(MyBase.Item(Me.dt760_423.ControllataColumn), Value, dt760_423.ControllataColumn.ColumnName)
				End Set
			End Property
			
			'#Generate ColumnNameProperty
			Public Property Controllata_IRAP() As String
				Get
					Return Me.GetFieldString(MyBase.Item(Me.dt760_423.Controllata_IRAPColumn), dt760_423.Controllata_IRAPColumn.ColumnName)
				End Get
				Set (Value As String)
					Me.SetField(MyBase.Item(Me.dt760_423.Controllata_IRAPColumn), Value, dt760_423.Controllata_IRAPColumn.ColumnName)
				End Set
			End Property
			
			'#Generate ColumnNameProperty
			Public Property Archiviata() As String
				Get
					Return Me.GetFieldString(MyBase.Item(Me.dt760_423.ArchiviataColumn), dt760_423.ArchiviataColumn.ColumnName)
				End Get
				Set (Value As String)
					Me.SetField(MyBase.Item(Me.dt760_423.ArchiviataColumn), Value, dt760_423.ArchiviataColumn.ColumnName)
				End Set
			End Property
			
			'#Generate ColumnNameProperty
			Public Property Archiviata_IRAP() As String
				Get
					Return Me.GetFieldString(MyBase.Item(Me.dt760_423.Archiviata_IRAPColumn), dt760_423.Archiviata_IRAPColumn.ColumnName)
				End Get
				Set (Value As String)
					Me.SetField(MyBase.Item(Me.dt760_423.Archiviata_IRAPColumn), Value, dt760_423.Archiviata_IRAPColumn.ColumnName)
				End Set
			End Property
			
			'#Generate ColumnNameProperty
			Public Property SocEnte() As Short
				Get
					Return Me.GetFieldShort(MyBase.Item(Me.dt760_423.SocEnteColumn), dt760_423.SocEnteColumn.ColumnName)
				End Get
				Set (Value As Short)
					Me.SetField(MyBase.Item(Me.dt760_423.SocEnteColumn), Value, dt760_423.SocEnteColumn.ColumnName)
				End Set
			End Property
			
			'#Generate ColumnNameProperty
			Public Property StatoMessaggiRedd() As Short
				Get
					Return Me.GetFieldShort(MyBase.Item(Me.dt760_423.StatoMessaggiReddColumn), dt760_423.StatoMessaggiReddColumn.ColumnName)
				End Get
				Set (Value As Short)
					Me.SetField(MyBase.Item(Me.dt760_423.StatoMessaggiReddColumn), Value, dt760_423.StatoMessaggiReddColumn.ColumnName)
				End Set
			End Property
			
			'#Generate ColumnNameProperty
			Public Property StatoMessaggiIrap() As Short
				Get
					Return Me.GetFieldShort(MyBase.Item(Me.dt760_423.StatoMessaggiIrapColumn), dt760_423.StatoMessaggiIrapColumn.ColumnName)
				End Get
				Set (Value As Short)
					Me.SetField(MyBase.Item(Me.dt760_423.StatoMessaggiIrapColumn), Value, dt760_423.StatoMessaggiIrapColumn.ColumnName)
				End Set
			End Property
			
			'#Generate ColumnNameProperty
			Public Property StatoTelDich() As Short
				Get
					Return Me.GetFieldShort(MyBase.Item(Me.dt760_423.StatoTelDichColumn), dt760_423.StatoTelDichColumn.ColumnName)
				End Get
				Set (Value As Short)
					Me.SetField(MyBase.Item(Me.dt760_423.StatoTelDichColumn), Value, dt760_423.StatoTelDichColumn.ColumnName)
				End Set
			End Property
			
			'#Generate ColumnNameProperty
			Public Property StatoTelDichIrap() As Short
				Get
					Return Me.GetFieldShort(MyBase.Item(Me.dt760_423.StatoTelDichIrapColumn), dt760_423.StatoTelDichIrapColumn.ColumnName)
				End Get
				Set (Value As Short)
					Me.SetField(MyBase.Item(Me.dt760_423.StatoTelDichIrapColumn), Value, dt760_423.StatoTelDichIrapColumn.ColumnName)
				End Set
			End Property
			
			'#Generate ColumnNameProperty
			Public Property Sys_Identity() As Integer
				Get
					' Integer columns go through GetFieldInt.
					Return Me.GetFieldInt(MyBase.Item(Me.dt760_423.Sys_IdentityColumn), dt760_423.Sys_IdentityColumn.ColumnName)
				End Get
				Set (Value As Integer)
					' Writing here replaces the number AutoIncrement assigned when the row was
					' created.
					Me.SetField(MyBase.Item(Me.dt760_423.Sys_IdentityColumn), Value, dt760_423.Sys_IdentityColumn.ColumnName)
				End Set
			End Property
			
			'#Generate ColumnNameProperty
			Public Property Sys_ProcessId() As Integer
				Get
					Return Me.GetFieldInt(MyBase.Item(Me.dt760_423.Sys_ProcessIdColumn), dt760_423.Sys_ProcessIdColumn.ColumnName)
				End Get
				Set (Value As Integer)
					' Key column, so a new value changes the key used by FindByKey.
					Me.SetField(MyBase.Item(Me.dt760_423.Sys_ProcessIdColumn), Value, dt760_423.Sys_ProcessIdColumn.ColumnName)
				End Set
			End Property
			
			'#Generate ColumnNameProperty
			Public Property Sys_UserNumber() As Integer
				Get
					Return Me.GetFieldInt(MyBase.Item(Me.dt760_423.Sys_UserNumberColumn), dt760_423.Sys_UserNumberColumn.ColumnName)
				End Get
				Set (Value As Integer)
					' Key column, the last of the four values FindByKey matches.
					Me.SetField(MyBase.Item(Me.dt760_423.Sys_UserNumberColumn), Value, dt760_423.Sys_UserNumberColumn.ColumnName)
				End Set
			End Property
			
		End Class
		
	#End Region
	
End Class
