' Defines a typed ADO.NET DataSet with one table. The table has 33 columns, created in a fixed
' order, each reached through a cached DataColumn field and through a typed row class. The table's
' parameterless constructor builds the columns and a four-column primary key. Its copy constructor
' leaves both to be merged in later, after which InitVars rebinds the cached fields by column
' name. Rows come from the table's NewRowFromBuilder override, so rows it creates are typed rows
' that read and write through the owning table's column fields. The dataset's serialization
' constructor rebuilds the table from an XML schema string, and both Clone overrides rebind the
' fields on the copy.
Imports System.Runtime.Serialization
Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase
''' <summary>
''' Holds the single typed table in dt760_425. The parameterless constructor builds it fresh, while
''' the serialization constructor rebuilds it from a stored schema and then binds the fields by
''' name.
''' </summary>
<Serializable(), DebuggerStepThrough()> Public Class ds760_425
  Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region "Nested Class Definitions"
	''' <summary>
	''' Typed table. Only the parameterless constructor creates columns, through InitClass. The copy
	''' constructor creates none, so its column fields stay Nothing until InitVars runs after the
	''' columns exist.
	''' </summary>
	<DebuggerStepThrough()> Public Class _760_425DataTable
		Inherits DataTableBase
		Implements IEnumerable

		''' <summary>
		''' Cached column objects, one per column. The public ...Column properties and every row
		''' property read them, so they must point at columns of this same table instance.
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
		Private dcSys_Identity As DataColumn
		Private dcSys_ProcessId As DataColumn
		Private dcSys_UserNumber As DataColumn

		''' <summary>
		''' The name passed to the base is the key the dataset later uses in Tables(...) lookups.
		''' InitClass must run before anything reads the column fields.
		''' </summary>
		Friend Sub New()
			MyBase.New("760_425")
			InitClass()
			' The copy constructor below assigns these same base-class settings, so a change here
			' must be repeated there.
			NomeDatabase = "TELROTRO-2023"
			YearForDbUnico = "2023"
			Schema = ""
			OrdineAggiornamento = 0
			ProgramNs="lannodor"
		End Sub
    ''' <summary>
    ''' Used during deserialization. It copies only the source table's name and adds no columns or
    ''' constraints; those arrive when the dataset merges the schema, and the caller must then call
    ''' InitVars.
    ''' </summary>
    Friend Sub New(ByVal table As DataTable)
      MyBase.New(table.TableName)
		NomeDatabase = "TELROTRO-2023"
		YearForDbUnico = "2023"
		Schema = ""
		OrdineAggiornamento = 0
		ProgramNs="lannodor"
		End Sub
		''' <summary>
		''' Binds the column fields by name to the columns now in Columns. The trailing numbers give
		''' each column's position as added in InitClass. A name missing from Columns leaves bridator
		''' field as Nothing. Because lookup is by name, the order of these lines does not matter.
		''' </summary>
		Friend Sub InitVars()
			dcFLAG = Me.Columns("FLAG") '0
			dcDatVar = Me.Columns("DatVar") '1
			dcOraVar = Me.Columns("OraVar") '2
			dcFlagEdit = Me.Columns("FlagEdit") '3
			dcKeyDic = Me.Columns("KeyDic") '4
			dcKeyRagSoc = Me.Columns("KeyRagSoc") '5
			dcKeyCodFis = Me.Columns("KeyCodFis") '6
			dcKeyCodAnag = Me.Columns("KeyCodAnag") '7
			dcCompilata = Me.Columns("Compilata") '8
			dcCompilata_IRAP = Me.Columns("Compilata_IRAP") '9
			dcChiusa = Me.Columns("Chiusa") '10
			dcStampata = Me.Columns("Stampata") '11
			dcStampata_IRAP = Me.Columns("Stampata_IRAP") '12
			dcScaricata = Me.Columns("Scaricata") '13
			dcScaricata_IRAP = Me.Columns("Scaricata_IRAP") '14
			dcInviata = Me.Columns("Inviata") '15
			dcInviata_IRAP = Me.Columns("Inviata_IRAP") '16
			dcAccolta = Me.Columns("Accolta") '17
			dcAccolta_IRAP = Me.Columns("Accolta_IRAP") '18
			dcScartata = Me.Columns("Scartata") '19
			dcScartata_IRAP = Me.Columns("Scartata_IRAP") '20
			dcTipoDich = Me.Columns("TipoDich") '21
			dcTipoDich_IRAP = Me.Columns("TipoDich_IRAP") '22
			dcControllata = Me.Columns("Controllata") '23
			dcControllata_IRAP = Me.Columns("Controllata_IRAP") '24
			dcArchiviata = Me.Columns("Archiviata") '25
			dcArchiviata_IRAP = Me.Columns("Archiviata_IRAP") '26
			dcSocEnte = Me.Columns("SocEnte") '27
			dcStatoMessaggiRedd = Me.Columns("StatoMessaggiRedd") '28
			dcStatoMessaggiIrap = Me.Columns("StatoMessaggiIrap") '29
			dcSys_Identity = Me.Columns("Sys_Identity") '30
			dcSys_ProcessId = Me.Columns("Sys_ProcessId") '31
			dcSys_UserNumber = Me.Columns("Sys_UserNumber") '32
		End Sub
		''' <summary>
		''' Creates the columns in the order that fixes their positions 0 to 32 and sets the string
		''' lengths. It marks some columns with a PK extended property and adds the real primary key
		''' last.
		''' </summary>
		Private Sub InitClass()
			dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
			' MaxLength caps stored strings, and ADO.NET rejects a longer value, so writing two
			' characters into this one-character column throws.
			dcFLAG.MaxLength = 1
			Columns.Add(dcFLAG)
			dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcDatVar.MaxLength = 6
			Columns.Add(dcDatVar)
			dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcOraVar.MaxLength = 4
			Columns.Add(dcOraVar)
			dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcFlagEdit.MaxLength = 1
			Columns.Add(dcFlagEdit)
			dcKeyDic = New DataColumn("KeyDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcKeyDic.MaxLength = 4
			' The PK entry is metadata on the column and adds no constraint by itself. The key
			' that Find and Add check is the one built at the end of this method.
			dcKeyDic.ExtendedProperties.Add("PK", True)
			Columns.Add(dcKeyDic)
			dcKeyRagSoc = New DataColumn("KeyRagSoc", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcKeyRagSoc.MaxLength = 40
			dcKeyRagSoc.ExtendedProperties.Add("PK", True)
			Columns.Add(dcKeyRagSoc)
			dcKeyCodFis = New DataColumn("KeyCodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcKeyCodFis.MaxLength = 17
			dcKeyCodFis.ExtendedProperties.Add("PK", True)
			Columns.Add(dcKeyCodFis)
			dcKeyCodAnag = New DataColumn("KeyCodAnag", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcKeyCodAnag.MaxLength = 12
			dcKeyCodAnag.ExtendedProperties.Add("PK", True)
			Columns.Add(dcKeyCodAnag)
			dcCompilata = New DataColumn("Compilata", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcCompilata.MaxLength = 1
			Columns.Add(dcCompilata)
			dcCompilata_IRAP = New DataColumn("Compilata_IRAP", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcCompilata_IRAP.MaxLength = 1
			Columns.Add(dcCompilata_IRAP)
			dcChiusa = New DataColumn("Chiusa", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcChiusa.MaxLength = 1
			Columns.Add(dcChiusa)
			dcStampata = New DataColumn("Stampata", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcStampata.MaxLength = 1
			Columns.Add(dcStampata)
			dcStampata_IRAP = New DataColumn("Stampata_IRAP", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcStampata_IRAP.MaxLength = 1
			Columns.Add(dcStampata_IRAP)
			dcScaricata = New DataColumn("Scaricata", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcScaricata.MaxLength = 1
			Columns.Add(dcScaricata)
			dcScaricata_IRAP = New DataColumn("Scaricata_IRAP", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcScaricata_IRAP.MaxLength = 1
			Columns.Add(dcScaricata_IRAP)
			dcInviata = New DataColumn("Inviata", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcInviata.MaxLength = 1
			Columns.Add(dcInviata)
			dcInviata_IRAP = New DataColumn("Inviata_IRAP", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcInviata_IRAP.MaxLength = 1
			Columns.Add(dcInviata_IRAP)
			dcAccolta = New DataColumn("Accolta", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcAccolta.MaxLength = 1
			' Accolta and Accolta_IRAP also carry the PK marker. Of all the marked columns, only
			' KeyDic and Accolta belong to the table's actual primary key.
			dcAccolta.ExtendedProperties.Add("PK", True)
			Columns.Add(dcAccolta)
			dcAccolta_IRAP = New DataColumn("Accolta_IRAP", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcAccolta_IRAP.MaxLength = 1
			dcAccolta_IRAP.ExtendedProperties.Add("PK", True)
			Columns.Add(dcAccolta_IRAP)
			dcScartata = New DataColumn("Scartata", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcScartata.MaxLength = 1
			Columns.Add(dcScartata)
			dcScartata_IRAP = New DataColumn("Scartata_IRAP", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcScartata_IRAP.MaxLength = 1
			Columns.Add(dcScartata_IRAP)
			' Int16 columns take no MaxLength, and their values must fit in -32768 to 32767.
			dcTipoDich = New DataColumn("TipoDich", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcTipoDich)
			dcTipoDich_IRAP = New DataColumn("TipoDich_IRAP", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcTipoDich_IRAP)
			dcControllata = New DataColumn("Controllata", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcControllata.MaxLength = 1
			Columns.Add(dcControllata)
			dcControllata_IRAP = New DataColumn("Controllata_IRAP", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcControllata_IRAP.MaxLength = 1
			Columns.Add(dcControllata_IRAP)
			dcArchiviata = New DataColumn("Archiviata", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcArchiviata.MaxLength = 1
			Columns.Add(dcArchiviata)
			dcArchiviata_IRAP = New DataColumn("Archiviata_IRAP", GetType(System.String), Nothing, System.Data.MappingType.Element)
			dcArchiviata_IRAP.MaxLength = 1
			Columns.Add(dcArchiviata_IRAP)
			dcSocEnte = New DataColumn("SocEnte", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcSocEnte)
			dcStatoMessaggiRedd = New DataColumn("StatoMessaggiRedd", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcStatoMessaggiRedd)
			dcStatoMessaggiIrap = New DataColumn("StatoMessaggiIrap", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcStatoMessaggiIrap)
			' Identity column: it is non-null and auto-increments from seed 1 by step 1, so within
			' one table instance the first new row gets 1, the next 2, and so on.
			dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			dcSys_Identity.AllowDBNull = False
			dcSys_Identity.AutoIncrement = True
			dcSys_Identity.AutoIncrementSeed = 1
			dcSys_Identity.AutoIncrementStep = 1
			Columns.Add(dcSys_Identity)
			dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			' Sys_ProcessId and Sys_UserNumber have no default value. Because they are primary-key
			' columns, each must be given a value before the row is added.
			Columns.Add(dcSys_ProcessId)
			dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			Columns.Add(dcSys_UserNumber)
			' The final True makes this constraint the table's PrimaryKey, which also sets
			' AllowDBNull False on its four columns. Adding a second row with the same KeyDic,
			' Accolta, Sys_ProcessId and Sys_UserNumber then raises a ConstraintException, and
			' FindByKey relies on this key.
			Constraints.Add(New UniqueConstraint("Uqc760_425", New DataColumn() {dcKeyDic, dcAccolta, dcSys_ProcessId, dcSys_UserNumber}, True))
		End Sub
		''' <summary>
		''' Each ...Column property returns its cached field as is. After the copy constructor and
		''' before InitVars it is Nothing, and any row property using it would fail.
		''' </summary>
		Public ReadOnly Property FLAGColumn() As DataColumn
			Get
				Return dcFLAG '0
			End Get
		End Property
		Public ReadOnly Property DatVarColumn() As DataColumn
			Get
				Return dcDatVar '1
			End Get
		End Property
		Public ReadOnly Property OraVarColumn() As DataColumn
			Get
				Return dcOraVar '2
			End Get
		End Property
		Public ReadOnly Property FlagEditColumn() As DataColumn
			Get
				Return dcFlagEdit '3
			End Get
		End Property
		Public ReadOnly Property KeyDicColumn() As DataColumn
			Get
				Return dcKeyDic '4
			End Get
		End Property
		Public ReadOnly Property KeyRagSocColumn() As DataColumn
			Get
				Return dcKeyRagSoc '5
			End Get
		End Property
		Public ReadOnly Property KeyCodFisColumn() As DataColumn
			Get
				Return dcKeyCodFis '6
			End Get
		End Property
		Public ReadOnly Property KeyCodAnagColumn() As DataColumn
			Get
				Return dcKeyCodAnag '7
			End Get
		End Property
		Public ReadOnly Property CompilataColumn() As DataColumn
			Get
				Return dcCompilata '8
			End Get
		End Property
		Public ReadOnly Property Compilata_IRAPColumn() As DataColumn
			Get
				Return dcCompilata_IRAP '9
			End Get
		End Property
		Public ReadOnly Property ChiusaColumn() As DataColumn
			Get
				Return dcChiusa '10
			End Get
		End Property
		Public ReadOnly Property StampataColumn() As DataColumn
			Get
				Return dcStampata '11
			End Get
		End Property
		Public ReadOnly Property Stampata_IRAPColumn() As DataColumn
			Get
				Return dcStampata_IRAP '12
			End Get
		End Property
		Public ReadOnly Property ScaricataColumn() As DataColumn
			Get
				Return dcScaricata '13
			End Get
		End Property
		Public ReadOnly Property Scaricata_IRAPColumn() As DataColumn
			Get
				Return dcScaricata_IRAP '14
			End Get
		End Property
		Public ReadOnly Property InviataColumn() As DataColumn
			Get
				Return dcInviata '15
			End Get
		End Property
		Public ReadOnly Property Inviata_IRAPColumn() As DataColumn
			Get
				Return dcInviata_IRAP '16
			End Get
		End Property
		Public ReadOnly Property AccoltaColumn() As DataColumn
			Get
				Return dcAccolta '17
			End Get
		End Property
		Public ReadOnly Property Accolta_IRAPColumn() As DataColumn
			Get
				Return dcAccolta_IRAP '18
			End Get
		End Property
		Public ReadOnly Property ScartataColumn() As DataColumn
			Get
				Return dcScartata '19
			End Get
		End Property
		Public ReadOnly Property Scartata_IRAPColumn() As DataColumn
			Get
				Return dcScartata_IRAP '20
			End Get
		End Property
		Public ReadOnly Property TipoDichColumn() As DataColumn
			Get
				Return dcTipoDich '21
			End Get
		End Property
		Public ReadOnly Property TipoDich_IRAPColumn() As DataColumn
			Get
				Return dcTipoDich_IRAP '22
			End Get
		End Property
		Public ReadOnly Property ControllataColumn() As DataColumn
			Get
				Return dcControllata '23
			End Get
		End Property
		Public ReadOnly Property Controllata_IRAPColumn() As DataColumn
			Get
				Return dcControllata_IRAP '24
			End Get
		End Property
		Public ReadOnly Property ArchiviataColumn() As DataColumn
			Get
				Return dcArchiviata '25
			End Get
		End Property
		Public ReadOnly Property Archiviata_IRAPColumn() As DataColumn
			Get
				Return dcArchiviata_IRAP '26
			End Get
		End Property
		Public ReadOnly Property SocEnteColumn() As DataColumn
			Get
				Return dcSocEnte '27
			End Get
		End Property
		Public ReadOnly Property StatoMessaggiReddColumn() As DataColumn
			Get
				Return dcStatoMessaggiRedd '28
			End Get
		End Property
		Public ReadOnly Property StatoMessaggiIrapColumn() As DataColumn
			Get
				Return dcStatoMessaggiIrap '29
			End Get
		End Property
		Public ReadOnly Property Sys_IdentityColumn() As DataColumn
			Get
				Return dcSys_Identity '30
			End Get
		End Property
		Public ReadOnly Property Sys_ProcessIdColumn() As DataColumn
			Get
				Return dcSys_ProcessId '31
			End Get
		End Property
		Public ReadOnly Property Sys_UserNumberColumn() As DataColumn
			Get
				Return dcSys_UserNumber '32
			End Get
		End Property
		''' <summary>
		''' Counts every entry in Rows, including rows marked Deleted that stay there until
		''' AcceptChanges.
		''' </summary>
		Public ReadOnly Property Count() As Integer
			Get
				Return Rows.Count
			End Get
		End Property
		''' <summary>
		''' Positional access over Rows. The cast holds because rows come from NewRowFromBuilder,
		''' and an index outside 0 to Count-1 throws.
		''' </summary>
		Default Public ReadOnly Property Item(ByVal index As Integer) As _760_425Row
			Get
				Return DirectCast(Rows(index), _760_425Row)
			End Get
		End Property
		''' <summary>
		''' The base clone holds bridator own column objects, so InitVars repoints the fields at them.
		''' Without it, the clone's accessors would refer to columns that are not in the clone.
		''' </summary>
		Public Overrides Function Clone() As DataTable
			Dim cln As _760_425DataTable = CType(MyBase.Clone(), _760_425DataTable)
			cln.InitVars()
			Return cln
		End Function
		''' <summary>
		''' NewRow goes through NewRowFromBuilder, so the result is a typed row holding default
		''' values. It stays detached until it is passed to Add_760_425Row.
		''' </summary>
		Public Function New_760_425Row() As _760_425Row
			Return DirectCast(NewRow(), _760_425Row)
		End Function
		Public Sub Remove_760_425Row(ByVal row As _760_425Row)
			' DataRowCollection.Remove deletes the row and accepts the change at once, so the row
			' leaves with no pending Deleted state for a later update to see.
			Rows.Remove(row)
		End Sub
		Public Sub Add_760_425Row(ByVal row As _760_425Row)
			' The row must be detached and must come from this table. Adding it checks the primary
			' key and null rules, so a duplicate or null key value throws here.
			Rows.Add(row)
		End Sub
		''' <summary>
		''' Yields each row as Object, so callers cast to _760_425Row. Changing Rows during the loop
		''' invalidates the enumerator.
		''' </summary>
		Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
			Return Rows.GetEnumerator()
		End Function
		''' <summary>
		''' This hook is what makes NewRow, Item, FindByKey and enumeration give back the typed row.
		''' </summary>
		Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
			Return New _760_425Row(builder)
		End Function
		''' <summary>
		''' Gives DataTable the runtime row type for the row arrays it creates internally.
		''' </summary>
		Protected Overrides Function GetRowType() As System.Type
			Return GetType(_760_425Row)
		End Function
		''' <summary>
		''' Values must follow the key's column order: KeyDic, Accolta, Sys_ProcessId,
		''' Sys_UserNumber. For example, FindByKey(k, a, 7, 3) returns the row whose four key cells
		''' hold k, a, 7 and 3, or Nothing when none does. Find throws if the table has no primary
		''' key, as after a copy whose schema carried none.
		''' </summary>
		Public Function FindByKey(ByVal KeyDic As String, ByVal Accolta As String, ByVal Sys_ProcessId As Integer, ByVal Sys_UserNumber As Integer) As _760_425Row
			Return DirectCast(Rows.Find(New Object() {KeyDic, Accolta, Sys_ProcessId, Sys_UserNumber}), _760_425Row)
		End Function
	End Class
	''' <summary>
	''' Typed row. Each property reads or writes bridator column through the owning table's column
	''' fields, so those fields must be bound before any property is used.
	''' </summary>
	<DebuggerStepThrough()> Public Class _760_425Row
		Inherits DataRowBase
		''' <summary>
		''' Owning table, cast once when the row is built. The cast fails for a table of another
		''' type, so these rows can only belong to _760_425DataTable.
		''' </summary>
		Private dt760_425 As _760_425DataTable

		Friend Sub New(ByVal rb As DataRowBuilder)
			MyBase.New(rb)
			dt760_425 = CType(Table, _760_425DataTable)
		End Sub
		Public Property FLAG() As String
			Get
				' Every property follows this pattern. The getter hands the raw cell value and the
				' column name to the base reader for its type (GetFieldString, GetFieldShort or
				' GetFieldInt), and the setter hands the cell, the new value and the name to
				' SetField.
				Return GetFieldString(Me(dt760_425.FLAGColumn), dt760_425.FLAGColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me(dt760_425.FLAGColumn), Value, dt760_425.FLAGColumn.ColumnName)
			End Set
		End Property
		Public Property DatVar() As String
			Get
				Return GetFieldString(Me(dt760_425.DatVarColumn), dt760_425.DatVarColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me(dt760_425.DatVarColumn), Value, dt760_425.DatVarColumn.ColumnName)
			End Set
		End Property
		Public Property OraVar() As String
			Get
				Return GetFieldString(Me(dt760_425.OraVarColumn), dt760_425.OraVarColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me(dt760_425.OraVarColumn), Value, dt760_425.OraVarColumn.ColumnName)
			End Set
		End Property
		Public Property FlagEdit() As String
			Get
				Return GetFieldString(Me(dt760_425.FlagEditColumn), dt760_425.FlagEditColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me(dt760_425.FlagEditColumn), Value, dt760_425.FlagEditColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		''' KeyDic is part of the primary key, so changing it on an attached row re-checks
		''' uniqueness against the other rows.
		''' </summary>
		Public Property KeyDic() As String
			Get
				Return GetFieldString(Me(dt760_425.KeyDicColumn), dt760_425.KeyDicColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me(dt760_425.KeyDicColumn), Value, dt760_425.KeyDicColumn.ColumnName)
			End Set
		End Property
		Public Property KeyRagSoc() As String
			Get
				Return GetFieldString(Me(dt760_425.KeyRagSocColumn), dt760_425.KeyRagSocColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me(dt760_425.KeyRagSocColumn), Value, dt760_425.KeyRagSocColumn.ColumnName)
			End Set
		End Property
		Public Property KeyCodFis() As String
			Get
				Return GetFieldString(Me(dt760_425.KeyCodFisColumn), dt760_425.KeyCodFisColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me(dt760_425.KeyCodFisColumn), Value, dt760_425.KeyCodFisColumn.ColumnName)
			End Set
		End Property
		Public Property KeyCodAnag() As String
			Get
				Return GetFieldString(Me(dt760_425.KeyCodAnagColumn), dt760_425.KeyCodAnagColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me(dt760_425.KeyCodAnagColumn), Value, dt760_425.KeyCodAnagColumn.ColumnName)
			End Set
		End Property
		Public Property Compilata() As String
			Get
				Return GetFieldString(Me(dt760_425.CompilataColumn), dt760_425.CompilataColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me(dt760_425.CompilataColumn), Value, dt760_425.CompilataColumn.ColumnName)
			End Set
		End Property
		Public Property Compilata_IRAP() As String
			Get
				Return GetFieldString(Me(dt760_425.Compilata_IRAPColumn), dt760_425.Compilata_IRAPColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me(dt760_425.Compilata_IRAPColumn), Value, dt760_425.Compilata_IRAPColumn.ColumnName)
			End Set
		End Property
		Public Property Chiusa() As String
			Get
				Return GetFieldString(Me(dt760_425.ChiusaColumn), dt760_425.ChiusaColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me(dt760_425.ChiusaColumn), Value, dt760_425.ChiusaColumn.ColumnName)
			End Set
		End Property
		Public Property Stampata() As String
			Get
				Return GetFieldString(Me(dt760_425.StampataColumn), dt760_425.StampataColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me(dt760_425.StampataColumn), Value, dt760_425.StampataColumn.ColumnName)
			End Set
		End Property
		Public Property Stampata_IRAP() As String
			Get
				Return GetFieldString(Me(dt760_425.Stampata_IRAPColumn), dt760_425.Stampata_IRAPColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me(dt760_425.Stampata_IRAPColumn), Value, dt760_425.Stampata_IRAPColumn.ColumnName)
			End Set
		End Property
		Public Property Scaricata() As String
			Get
				Return GetFieldString(Me(dt760_425.ScaricataColumn), dt760_425.ScaricataColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me(dt760_425.ScaricataColumn), Value, dt760_425.ScaricataColumn.ColumnName)
			End Set
		End Property
		Public Property Scaricata_IRAP() As String
			Get
				Return GetFieldString(Me(dt760_425.Scaricata_IRAPColumn), dt760_425.Scaricata_IRAPColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me(dt760_425.Scaricata_IRAPColumn), Value, dt760_425.Scaricata_IRAPColumn.ColumnName)
			End Set
		End Property
		Public Property Inviata() As String
			Get
				Return GetFieldString(Me(dt760_425.InviataColumn), dt760_425.InviataColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me(dt760_425.InviataColumn), Value, dt760_425.InviataColumn.ColumnName)
			End Set
		End Property
		Public Property Inviata_IRAP() As String
			Get
				Return GetFieldString(Me(dt760_425.Inviata_IRAPColumn), dt760_425.Inviata_IRAPColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me(dt760_425.Inviata_IRAPColumn), Value, dt760_425.Inviata_IRAPColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		''' Accolta is the second primary-key column, so the same uniqueness check applies when it
		''' changes on an attached row.
		''' </summary>
		Public Property Accolta() As String
			Get
				Return GetFieldString(Me(dt760_425.AccoltaColumn), dt760_425.AccoltaColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me(dt760_425.AccoltaColumn), Value, dt760_425.AccoltaColumn.ColumnName)
			End Set
		End Property
		Public Property Accolta_IRAP() As String
			Get
				Return GetFieldString(Me(dt760_425.Accolta_IRAPColumn), dt760_425.Accolta_IRAPColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me(dt760_425.Accolta_IRAPColumn), Value, dt760_425.Accolta_IRAPColumn.ColumnName)
			End Set
		End Property
		Public Property Scartata() As String
			Get
				Return GetFieldString(Me(dt760_425.ScartataColumn), dt760_425.ScartataColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me(dt760_425.ScartataColumn), Value, dt760_425.ScartataColumn.ColumnName)
			End Set
		End Property
		Public Property Scartata_IRAP() As String
			Get
				Return GetFieldString(Me(dt760_425.Scartata_IRAPColumn), dt760_425.Scartata_IRAPColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me(dt760_425.Scartata_IRAPColumn), Value, dt760_425.Scartata_IRAPColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		''' Int16 column, so the getter uses GetFieldShort and values must fit a Short.
		''' </summary>
		Public Property TipoDich() As Short
			Get
				Return GetFieldShort(Me(dt760_425.TipoDichColumn), dt760_425.TipoDichColumn.ColumnName)
			End Get
			Set(ByVal Value As Short)
				SetField(Me(dt760_425.TipoDichColumn), Value, dt760_425.TipoDichColumn.ColumnName)
			End Set
		End Property
		Public Property TipoDich_IRAP() As Short
			Get
				Return GetFieldShort(Me(dt760_425.TipoDich_IRAPColumn), dt760_425.TipoDich_IRAPColumn.ColumnName)
			End Get
			Set(ByVal Value As Short)
				SetField(Me(dt760_425.TipoDich_IRAPColumn), Value, dt760_425.TipoDich_IRAPColumn.ColumnName)
			End Set
		End Property
		Public Property Controllata() As String
			Get
				Return GetFieldString(Me(dt760_425.ControllataColumn), dt760_425.ControllataColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me(dt760_425.ControllataColumn), Value, dt760_425.ControllataColumn.ColumnName)
			End Set
		End Property
		Public Property Controllata_IRAP() As String
			Get
				Return GetFieldString(Me(dt760_425.Controllata_IRAPColumn), dt760_425.Controllata_IRAPColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me(dt760_425.Controllata_IRAPColumn), Value, dt760_425.Controllata_IRAPColumn.ColumnName)
			End Set
		End Property
		Public Property Archiviata() As String
			Get
				Return GetFieldString(Me(dt760_425.ArchiviataColumn), dt760_425.ArchiviataColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me(dt760_425.ArchiviataColumn), Value, dt760_425.ArchiviataColumn.ColumnName)
			End Set
		End Property
		Public Property Archiviata_IRAP() As String
			Get
				Return GetFieldString(Me(dt760_425.Archiviata_IRAPColumn), dt760_425.Archiviata_IRAPColumn.ColumnName)
			End Get
			Set(ByVal Value As String)
				SetField(Me(dt760_425.Archiviata_IRAPColumn), Value, dt760_425.Archiviata_IRAPColumn.ColumnName)
			End Set
		End Property
		Public Property SocEnte() As Short
			Get
				Return GetFieldShort(Me(dt760_425.SocEnteColumn), dt760_425.SocEnteColumn.ColumnName)
			End Get
			Set(ByVal Value As Short)
				SetField(Me(dt760_425.SocEnteColumn), Value, dt760_425.SocEnteColumn.ColumnName)
			End Set
		End Property
		Public Property StatoMessaggiRedd() As Short
			Get
				Return GetFieldShort(Me(dt760_425.StatoMessaggiReddColumn), dt760_425.StatoMessaggiReddColumn.ColumnName)
			End Get
			Set(ByVal Value As Short)
				SetField(Me(dt760_425.StatoMessaggiReddColumn), Value, dt760_425.StatoMessaggiReddColumn.ColumnName)
			End Set
		End Property
		Public Property StatoMessaggiIrap() As Short
			Get
				Return GetFieldShort(Me(dt760_425.StatoMessaggiIrapColumn), dt760_425.StatoMessaggiIrapColumn.ColumnName)
			End Get
			Set(ByVal Value As Short)
				SetField(Me(dt760_425.StatoMessaggiIrapColumn), Value, dt760_425.StatoMessaggiIrapColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		''' The column's auto-increment fills this value when the row is created, and the setter
		''' writes over that generated value.
		''' </summary>
		Public Property Sys_Identity() As Integer
			Get
				Return GetFieldInt(Me(dt760_425.Sys_IdentityColumn), dt760_425.Sys_IdentityColumn.ColumnName)
			End Get
			Set(ByVal Value As Integer)
				SetField(Me(dt760_425.Sys_IdentityColumn), Value, dt760_425.Sys_IdentityColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		''' Together with KeyDic and Accolta these two complete the key, so rows that differ only in
		''' Sys_ProcessId or Sys_UserNumber can coexist.
		''' </summary>
		Public Property Sys_ProcessId() As Integer
			Get
				Return GetFieldInt(Me(dt760_425.Sys_ProcessIdColumn), dt760_425.Sys_ProcessIdColumn.ColumnName)
			End Get
			Set(ByVal Value As Integer)
				SetField(Me(dt760_425.Sys_ProcessIdColumn), Value, dt760_425.Sys_ProcessIdColumn.ColumnName)
			End Set
		End Property
		Public Property Sys_UserNumber() As Integer
			Get
				Return GetFieldInt(Me(dt760_425.Sys_UserNumberColumn), dt760_425.Sys_UserNumberColumn.ColumnName)
			End Get
			Set(ByVal Value As Integer)
				SetField(Me(dt760_425.Sys_UserNumberColumn), Value, dt760_425.Sys_UserNumberColumn.ColumnName)
			End Set
		End Property
	End Class
#End Region

#Region "Struttura e Proprietà"
	''' <summary>
	''' Cached reference to the one typed table, set by InitClass or InitVars. It is Nothing if a
	''' deserialized schema lacked a table of that name.
	''' </summary>
	Private dt760_425 As _760_425DataTable
#End Region

#Region "Costruttori"
	''' <summary>
	''' Builds an empty dataset holding a freshly built typed table.
	''' </summary>
	Public Sub New()
		InitClass()
	End Sub

  ''' <summary>
  ''' Rebuild path for serialized data. The XmlSchema entry carries the schema text as a string.
  ''' </summary>
  Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
    Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
    ' With a schema, a temporary dataset parses it and supplies the structure. Without one, the
    ' structure comes from InitClass instead.
    If (Not (strSchema) Is Nothing) Then
      Dim ds As DataSet = New DataSet
      ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
      ' The typed shell is added before Merge so that Merge fills this table, matched by name,
      ' instead of adding a plain DataTable. The copy constructor keeps the name for that reason.
      If (Not (ds.Tables("760_425")) Is Nothing) Then
        Tables.Add(New _760_425DataTable(ds.Tables("760_425")))
      End If
      ' Name and constraint enforcement come from the schema, so a schema with EnforceConstraints
      ' off disables key checks for this instance.
      Me.DataSetName = ds.DataSetName
      Me.EnforceConstraints = ds.EnforceConstraints
      ' MissingSchemaAction.Add brings the schema's columns and constraints into the empty typed
      ' shell.
      Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
      ' The typed table was built with the copy constructor, which adds no columns. Bridator column
      ' fields stay Nothing until this call binds them to the merged columns.
      InitVars()
    Else
      InitClass()
    End If
    ' Runs on both paths and hands info and context to the base class's GetSerializationData.
    GetSerializationData(info, context)
  End Sub

  ''' <summary>
  ''' Rebinds dt760_425 by table name and then the table's own column fields. When no table of that
  ''' name exists the result is Nothing and nothing more happens, while a same-named plain DataTable
  ''' would fail the cast.
  ''' </summary>
  Friend Sub InitVars()
		dt760_425 = CType(Tables("760_425"), _760_425DataTable)
		If (Not dt760_425 Is Nothing) Then dt760_425.InitVars()
	End Sub
	''' <summary>
	''' EnforceConstraints True makes the primary key checked on every add and on every key change.
	''' </summary>
	Private Sub InitClass()
		Me.DataSetName = "ds760_425"
		Me.EnforceConstraints = True
		dt760_425 = New _760_425DataTable
		Tables.Add(dt760_425)
	End Sub
#End Region

	''' <summary>
	''' Returning False keeps the Tables and Relations collections out of property serialization.
	''' The table is rebuilt by InitClass or from the schema instead.
	''' </summary>
	Protected Overrides Function ShouldSerializeTables() As Boolean
		Return False
	End Function
	Protected Overrides Function ShouldSerializeRelations() As Boolean
		Return False
	End Function
	''' <summary>
	''' Returns the first table whose runtime type equals objtype exactly, or Nothing if none does.
	''' Passing GetType(DataTableBase) does not match the derived typed table.
	''' </summary>
	Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
		Dim tb As DataTable
		For Each tb In tables
			If Object.Equals(tb.GetType, objtype) Then
        Return CType(tb, DataTableBase)
			End If
		Next
    Return Nothing
	End Function
#Region "Proprietà"
	''' <summary>
	''' Returns the cached table, which is Nothing after deserializing a schema that lacked it.
	''' </summary>
	Public ReadOnly Property _760_425() As _760_425DataTable
		Get
			Return dt760_425
		End Get
	End Property
#End Region

#Region "Funzioni Pubbliche"
	''' <summary>
	''' Same reason as the table Clone: InitVars rebinds dt760_425 and bridator column fields to the
	''' cloned table.
	''' </summary>
	Public Overrides Function Clone() As DataSet
		Dim cln As ds760_425 = CType(MyBase.Clone(), ds760_425)
		cln.InitVars()
		Return cln
	End Function
#End Region

End Class
