' Defines a typed ADO.NET dataset with one table, named "760_426", made of string status and key
' columns, a few Int16 codes and three Int32 system columns, plus a typed row class that exposes
' each column as a property. The constructors either build the table and its columns from code or
' rebuild them from a serialized schema, and InitVars then binds the cached column fields by name.
' Every later typed access goes through those fields, so InitVars must run whenever the table or
' its columns are replaced, as after deserialization and cloning. Rows are created with
' New_760_426Row, filled through the row properties, which delegate to base-class helpers, and
' added with Add_760_426Row, where the four-column primary key is enforced. FindByKey looks rows
' up by that same key.
Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Serializable lets the runtime serializer handle the dataset, and deserialization calls the
''' protected constructor below; DebuggerStepThrough makes the debugger step over these members.
''' </summary>
<System.Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds760_426
    Inherits DataSetBase

    ''' <summary>
    ''' Typed reference to the single table; it must be the same object as Tables("760_426"), which
    ''' InitClass and InitVars keep in step.
    ''' </summary>
    Private dt760_426 As _760_426DataTable

#Region "Costruzione dataset"
    Public Sub New()
        MyBase.New()
        ' InitClass assigns dt760_426 and every column field itself, so no InitVars call is needed
        ' on this path.
        InitClass()
    End Sub
    ''' <summary>
    ''' Rebuilds the dataset from serialized data. The schema is read from the "XmlSchema" entry
    ''' first, so the typed table and bridator columns exist before GetSerializationData loads the
    ''' rows.
    ''' </summary>
    Protected Sub New(info As System.Runtime.Serialization.SerializationInfo, context As System.Runtime.Serialization.StreamingContext)
        ' GetValue throws if the entry is absent entirely; a Nothing value sends control to
        ' InitClass, and the rows are read by GetSerializationData in both cases.
        Dim schema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If schema IsNot Nothing Then
            Dim ds As DataSet = New DataSet()
            ' Only the schema is read, into a scratch dataset that gets tables, columns and
            ' constraints but no rows.
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(schema)))
            ' If the schema lacks this table name, no typed table is added, Merge brings in
            ' whatever tables exist as plain DataTables, and InitVars leaves dt760_426 as Nothing.
            If ds.Tables("760_426") IsNot Nothing Then
                ' The typed table is added empty, before Merge, so Merge fills this instance
                ' and not a plain DataTable. Bridator rows are then built by NewRowFromBuilder as
                ' _760_426Row.
                Tables.Add(New _760_426DataTable(ds.Tables("760_426")))
            End If
            ' Name and constraint mode come from the serialized schema here, not from the defaults
            ' in InitClass.
            DataSetName = ds.DataSetName
            EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add copies the columns into the typed table, which starts with
            ' none because its DataTable constructor creates no columns; tables are matched by
            ' name.
            Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must follow Merge, since the column fields are looked up by name and would stay
            ' Nothing if read before the columns exist.
            InitVars()
        Else
            InitClass()
        End If
        ' Rows are loaded last, into the schema that is now in place, so each becomes a
        ' _760_426Row.
        GetSerializationData(info, context)
    End Sub
    ''' <summary>
    ''' Rebinds dt760_426 by table name and, through the table's own InitVars, every column field; a
    ''' name that is not found leaves its field Nothing, and any typed accessor using that field
    ''' then fails.
    ''' </summary>
    Friend Sub InitVars()
        dt760_426 = CType(Tables("760_426"), _760_426DataTable)
        If dt760_426 IsNot Nothing Then
            dt760_426.InitVars()
        End If
    End Sub
    ''' <summary>
    ''' Builds the default schema; with EnforceConstraints True the table's unique primary-key
    ''' constraint is checked on every row added or changed.
    ''' </summary>
    Private Sub InitClass()
        DataSetName = "ds760_426"
        EnforceConstraints = True
        dt760_426 = New _760_426DataTable()
        Tables.Add(dt760_426)
    End Sub
    ''' <summary>
    ''' Returning False keeps the designer and property grid from serializing the Tables and
    ''' Relations collections; the constructors rebuild the table themselves.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
    ''' <summary>
    ''' Scans Tables for a table whose runtime type equals objtype exactly, so a subclass does not
    ''' match, and returns the first hit or Nothing. Example: GetType(_760_426DataTable) returns the
    ''' typed table; a type matched but not derived from DataTableBase makes the cast throw
    ''' InvalidCastException.
    ''' </summary>
    Public Function GetTabellaByType(objtype As Type) As DataTableBase
        Dim dt As DataTable
        For Each dt In Tables
            If Object.Equals(dt.GetType, objtype) Then
                Return CType(dt, DataTableBase)
            End If
        Next
        Return Nothing
    End Function
#End Region

#Region "Proprieta"
    ''' <summary>
    ''' Returns the cached table, which is Nothing when a deserialized schema had no table of this
    ''' name.
    ''' </summary>
    Public ReadOnly Property _760_426() As _760_426DataTable
        Get
            Return dt760_426
        End Get
    End Property
#End Region

#Region "Clonazione struttura"
    ''' <summary>
    ''' The base clone copies the structure only, with no rows, into a new ds760_426; InitVars then
    ''' points the copy's cached fields at its own table and columns.
    ''' </summary>
    Public Overloads Overrides Function Clone() As DataSet
        Dim clone1 As ds760_426 = CType(MyBase.Clone(), ds760_426)
        clone1.InitVars()
        Return clone1
    End Function

#End Region


    ''' <summary>
    ''' Typed table whose column fields mirror its columns by name; InitClass fills them when the
    ''' schema is built from code, and InitVars fills them when the columns arrive by Merge or
    ''' Clone.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _760_426DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Cached column references, one per column; the typed row properties reach every value
        ''' through them via the matching Column properties.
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
        ''' Builds the full default schema. The base name "760_426" is the name the dataset
        ''' looks up in InitVars and in bridator deserialization constructor.
        ''' </summary>
        Friend Sub New()
MyBase.New("760_426")
            InitClass()
            ' The other constructor sets these same five base properties; both must stay in
            ' agreement, because a deserialized table is built through that one and not this one.
            NomeDatabase="TELROTRO-2023"
            YearForDbUnico="2023"
            Schema=""
            OrdineAggiornamento=0
            ProgramNs="lannodor"
        End Sub
        ''' <summary>
        ''' Used by the dataset's deserialization constructor: it takes only the name of the given
        ''' table and creates no columns, leaving them for Merge to add.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
MyBase.New(table.TableName)
            NomeDatabase="TELROTRO-2023"
            YearForDbUnico="2023"
            Schema=""
            OrdineAggiornamento=0
            ProgramNs="lannodor"
        End Sub
        ''' <summary>
        ''' Run after columns were added by Merge or copied by Clone, so that every cached field
        ''' refers to a column of this instance and not of the table it was built from.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = Columns("FLAG")
            dcDatVar = Columns("DatVar")
            dcOraVar = Columns("OraVar")
            dcFlagEdit = Columns("FlagEdit")
            dcKeyDic = Columns("KeyDic")
            dcKeyRagSoc = Columns("KeyRagSoc")
            dcKeyCodFis = Columns("KeyCodFis")
            dcKeyCodAnag = Columns("KeyCodAnag")
            dcCompilata = Columns("Compilata")
            dcCompilata_IRAP = Columns("Compilata_IRAP")
            dcChiusa = Columns("Chiusa")
            dcStampata = Columns("Stampata")
            dcStampata_IRAP = Columns("Stampata_IRAP")
            dcScaricata = Columns("Scaricata")
            dcScaricata_IRAP = Columns("Scaricata_IRAP")
            dcInviata = Columns("Inviata")
            dcInviata_IRAP = Columns("Inviata_IRAP")
            dcAccolta = Columns("Accolta")
            dcAccolta_IRAP = Columns("Accolta_IRAP")
            dcScartata = Columns("Scartata")
            dcScartata_IRAP = Columns("Scartata_IRAP")
            dcTipoDich = Columns("TipoDich")
            dcTipoDich_IRAP = Columns("TipoDich_IRAP")
            dcControllata = Columns("Controllata")
            dcControllata_IRAP = Columns("Controllata_IRAP")
            dcArchiviata = Columns("Archiviata")
            dcArchiviata_IRAP = Columns("Archiviata_IRAP")
            dcSocEnte = Columns("SocEnte")
            dcStatoMessaggiRedd = Columns("StatoMessaggiRedd")
            dcStatoMessaggiIrap = Columns("StatoMessaggiIrap")
            dcSys_Identity = Columns("Sys_Identity")
            dcSys_ProcessId = Columns("Sys_ProcessId")
            dcSys_UserNumber = Columns("Sys_UserNumber")

        End Sub
        ''' <summary>
        ''' String columns get a MaxLength, so for example a nine-character value written straight
        ''' into KeyDic, whose limit is 4, is rejected by the column with an ArgumentException; the
        ''' numeric columns carry no length.
        ''' </summary>
        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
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
            ' The "PK" entry is only an extended property and adds no constraint by itself; the
            ' table's real primary key is the four-column constraint at the end of InitClass.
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
            Columns.Add(dcAccolta)
            dcAccolta_IRAP = New DataColumn("Accolta_IRAP", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAccolta_IRAP.MaxLength = 1
            Columns.Add(dcAccolta_IRAP)
            dcScartata = New DataColumn("Scartata", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcScartata.MaxLength = 1
            dcScartata.ExtendedProperties.Add("PK", True)
            Columns.Add(dcScartata)
            dcScartata_IRAP = New DataColumn("Scartata_IRAP", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcScartata_IRAP.MaxLength = 1
            dcScartata_IRAP.ExtendedProperties.Add("PK", True)
            Columns.Add(dcScartata_IRAP)
            ' Int16 column: stored values must lie between -32768 and 32767.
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
            ' Sys_Identity numbers rows from 1 upward in steps of 1, so the first NewRow gets 1
            ' and the second gets 2; it refuses null but belongs to no constraint, so a value set
            ' by hand is not checked for uniqueness.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)
            ' No default value: because this column is in the primary key, it has to be set before
            ' the row is added.
            dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcSys_ProcessId)
            dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcSys_UserNumber)

            ' isPrimaryKey True makes these four columns the table's PrimaryKey in this order and
            ' refuses null in each; FindByKey passes its values in the same order. Example: two
            ' rows with KeyDic "A1", Scartata "S", process 7 and user 3 cannot both be added,
            ' while a change to any one of the four makes them distinct; with the default
            ' case-insensitive comparison, "a1" and "A1" count as equal.
            Constraints.Add(New UniqueConstraint("Uqc760_426", New DataColumn() {dcKeyDic, dcScartata, dcSys_ProcessId, dcSys_UserNumber}, True))
        End Sub

        ''' <summary>
        ''' Each Column property returns its cached field, so it is Nothing until InitClass or
        ''' InitVars has run for this instance.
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
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property
        Public ReadOnly Property Sys_ProcessIdColumn() As DataColumn
            Get
                Return dcSys_ProcessId
            End Get
        End Property
        Public ReadOnly Property Sys_UserNumberColumn() As DataColumn
            Get
                Return dcSys_UserNumber
            End Get
        End Property

#Region "Gestione Righe"
        ''' <summary>
        ''' Counts every row in the collection, including rows marked Deleted whose changes have not
        ''' yet been accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property
        ''' <summary>
        ''' Index is zero-based over Rows, and an out-of-range index throws
        ''' IndexOutOfRangeException; the cast holds because NewRowFromBuilder makes every row of
        ''' this table a _760_426Row.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_426Row
            Get
                Return CType(Rows(index), _760_426Row)
            End Get
        End Property
        ''' <summary>
        ''' Copies the schema without rows; InitVars then rebinds the copy's column fields to the
        ''' copy's own columns.
        ''' </summary>
        Public Overloads Overrides Function Clone() As DataTable
            Dim clone1 As _760_426DataTable = CType(MyBase.Clone(), _760_426DataTable)
            clone1.InitVars()
            Return clone1
        End Function
        ''' <summary>
        ''' The row is detached until Add_760_426Row. Sys_Identity already holds bridator next value,
        ''' but the key columns still have to be set before adding.
        ''' </summary>
        Public Function New_760_426Row() As _760_426Row
            Return CType(NewRow, _760_426Row)
        End Function
        ''' <summary>
        ''' Rows.Remove deletes and accepts in one step, so the row leaves the collection and no
        ''' Deleted row remains to record the removal; the row must belong to this table.
        ''' </summary>
        Public Sub Remove_760_426Row(ByVal row As _760_426Row)
            Rows.Remove(row)
        End Sub
        Public Sub Add_760_426Row(ByVal row As _760_426Row)
            ' The row must come from New_760_426Row of this same table. Adding it throws if a
            ' key column is null or if bridator four key values repeat an existing row.
            Rows.Add(row)
        End Sub
        ''' <summary>
        ''' Yields the rows typed as DataRow, each of which can be cast to _760_426Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' ADO.NET calls this for each row it creates, from NewRow as well as when loading or
        ''' merging data, so every row of this table is a _760_426Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(builder As DataRowBuilder) As System.Data.DataRow
            Return New _760_426Row(builder)
        End Function

        ''' <summary>
        ''' Tells the base which row type to use when it builds typed row arrays for this table.
        ''' </summary>
        Protected Overrides Function GetRowType() As Type
            Return GetType(_760_426Row)
        End Function

        ''' <summary>
        ''' Values go in primary-key order: KeyDic, Scartata, Sys_ProcessId, Sys_UserNumber. Returns
        ''' Nothing when no row matches, and Rows.Find throws MissingPrimaryKeyException if the
        ''' table has no primary key.
        ''' </summary>
        Public Function FindByKey(KeyDic As String, Scartata As String, Sys_ProcessId As Integer, Sys_UserNumber As Integer) As _760_426Row
            Return CType(Rows.Find(new Object() {KeyDic, Scartata, Sys_ProcessId, Sys_UserNumber}), _760_426Row)
        End Function

#End Region
    End Class

    ''' <summary>
    ''' Typed row: each property reads or writes one column of this row through the base-class
    ''' helpers GetFieldString, GetFieldShort, GetFieldInt and SetField, passing the row's current
    ''' value in that column together with the column name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _760_426Row
        Inherits DataRowBase

        ''' <summary>
        ''' Owning table, cached once at construction; every property goes through its column
        ''' fields, so those fields must already be bound when the row is created.
        ''' </summary>
        Private dt760_426 As _760_426DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Table is already set by the builder at this point, so the cast succeeds for rows
            ' created through NewRowFromBuilder of the typed table.
            dt760_426 = CType(Table, _760_426DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                ' How null values and type conversions are handled on read and write is left to
                ' the base helpers; this property only chooses the column and the string variant.
                Return GetFieldString(Me(dt760_426.FLAGColumn), dt760_426.FLAGColumn.ColumnName)
            End Get
            Set (ByVal value As String)
                SetField (Me(dt760_426.FLAGColumn), value, dt760_426.FLAGColumn.ColumnName)
            End Set
        End Property
        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt760_426.DatVarColumn), dt760_426.DatVarColumn.ColumnName)
            End Get
            Set (ByVal value As String)
                SetField (Me(dt760_426.DatVarColumn), value, dt760_426.DatVarColumn.ColumnName)
            End Set
        End Property
        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt760_426.OraVarColumn), dt760_426.OraVarColumn.ColumnName)
            End Get
            Set (ByVal value As String)
                SetField (Me(dt760_426.OraVarColumn), value, dt760_426.OraVarColumn.ColumnName)
            End Set
        End Property
        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt760_426.FlagEditColumn), dt760_426.FlagEditColumn.ColumnName)
            End Get
            Set (ByVal value As String)
                SetField (Me(dt760_426.FlagEditColumn), value, dt760_426.FlagEditColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Part of the primary key, so once the row is in the table its four key values together
        ''' cannot duplicate those of another row.
        ''' </summary>
        Public Property KeyDic() As String
Get
Return GetFieldString(me(dt760_426.KeyDicColumn),dt760_426.KeyDicColumn.ColumnName)
End Get
Set (value as String)
SetField(me(dt760_426.KeyDicColumn),value,dt760_426.KeyDicColumn.ColumnName)
End Set
End Property
        ''' <summary>
        ''' Marked "PK" in the schema but outside the table's primary key, so the same value may
        ''' appear in many rows; the same holds for KeyCodFis and KeyCodAnag.
        ''' </summary>
        Public Property KeyRagSoc() As String
Get
Return GetFieldString(me(dt760_426.KeyRagSocColumn),dt760_426.KeyRagSocColumn.ColumnName)
End Get
Set (value as String)
SetField(me(dt760_426.KeyRagSocColumn),value,dt760_426.KeyRagSocColumn.ColumnName)
End Set
End Property
        Public Property KeyCodFis() As String
Get
Return GetFieldString(me(dt760_426.KeyCodFisColumn),dt760_426.KeyCodFisColumn.ColumnName)
End Get
Set (value as String)
SetField(me(dt760_426.KeyCodFisColumn),value,dt760_426.KeyCodFisColumn.ColumnName)
End Set
End Property
        Public Property KeyCodAnag() As String
Get
Return GetFieldString(me(dt760_426.KeyCodAnagColumn),dt760_426.KeyCodAnagColumn.ColumnName)
End Get
Set (value as String)
SetField(me(dt760_426.KeyCodAnagColumn),value,dt760_426.KeyCodAnagColumn.ColumnName)
End Set
End Property
        Public Property Compilata() As String
Get
Return GetFieldString(me(dt760_426.CompilataColumn),dt760_426.CompilataColumn.ColumnName)
End Get
Set (value as String)
SetField(me(dt760_426.CompilataColumn),value,dt760_426.CompilataColumn.ColumnName)
End Set
End Property
        Public Property Compilata_IRAP() As String
Get
Return GetFieldString(me(dt760_426.Compilata_IRAPColumn),dt760_426.Compilata_IRAPColumn.ColumnName)
End Get
Set (value as String)
SetField(me(dt760_426.Compilata_IRAPColumn),value,dt760_426.Compilata_IRAPColumn.ColumnName)
End Set
End Property
        Public Property Chiusa() As String
Get
Return GetFieldString(me(dt760_426.ChiusaColumn),dt760_426.ChiusaColumn.ColumnName)
End Get
Set (value as String)
SetField(me(dt760_426.ChiusaColumn),value,dt760_426.ChiusaColumn.ColumnName)
End Set
End Property
        Public Property Stampata() As String
Get
Return GetFieldString(me(dt760_426.StampataColumn),dt760_426.StampataColumn.ColumnName)
End Get
Set (value as String)
SetField(me(dt760_426.StampataColumn),value,dt760_426.StampataColumn.ColumnName)
End Set
End Property
        Public Property Stampata_IRAP() As String
Get
Return GetFieldString(me(dt760_426.Stampata_IRAPColumn),dt760_426.Stampata_IRAPColumn.ColumnName)
End Get
Set (value as String)
SetField(me(dt760_426.Stampata_IRAPColumn),value,dt760_426.Stampata_IRAPColumn.ColumnName)
End Set
End Property
        Public Property Scaricata() As String
Get
Return GetFieldString(me(dt760_426.ScaricataColumn),dt760_426.ScaricataColumn.ColumnName)
End Get
Set (value as String)
SetField(me(dt760_426.ScaricataColumn),value,dt760_426.ScaricataColumn.ColumnName)
End Set
End Property
        Public Property Scaricata_IRAP() As String
Get
Return GetFieldString(me(dt760_426.Scaricata_IRAPColumn),dt760_426.Scaricata_IRAPColumn.ColumnName)
End Get
Set (value as String)
SetField(me(dt760_426.Scaricata_IRAPColumn),value,dt760_426.Scaricata_IRAPColumn.ColumnName)
End Set
End Property
        Public Property Inviata() As String
Get
Return GetFieldString(me(dt760_426.InviataColumn),dt760_426.InviataColumn.ColumnName)
End Get
Set (value as String)
SetField(me(dt760_426.InviataColumn),value,dt760_426.InviataColumn.ColumnName)
End Set
End Property
        Public Property Inviata_IRAP() As String
Get
Return GetFieldString(me(dt760_426.Inviata_IRAPColumn),dt760_426.Inviata_IRAPColumn.ColumnName)
End Get
Set (value as String)
SetField(me(dt760_426.Inviata_IRAPColumn),value,dt760_426.Inviata_IRAPColumn.ColumnName)
End Set
End Property
        Public Property Accolta() As String
Get
Return GetFieldString(me(dt760_426.AccoltaColumn),dt760_426.AccoltaColumn.ColumnName)
End Get
Set (value as String)
SetField(me(dt760_426.AccoltaColumn),value,dt760_426.AccoltaColumn.ColumnName)
End Set
End Property
        Public Property Accolta_IRAP() As String
Get
Return GetFieldString(me(dt760_426.Accolta_IRAPColumn),dt760_426.Accolta_IRAPColumn.ColumnName)
End Get
Set (value as String)
SetField(me(dt760_426.Accolta_IRAPColumn),value,dt760_426.Accolta_IRAPColumn.ColumnName)
End Set
End Property
        ''' <summary>
        ''' Scartata is in the primary key, unlike Scartata_IRAP and the other status columns, so
        ''' null is refused once the row is in the table.
        ''' </summary>
        Public Property Scartata() As String
Get
Return GetFieldString(me(dt760_426.ScartataColumn),dt760_426.ScartataColumn.ColumnName)
End Get
Set (value as String)
SetField(me(dt760_426.ScartataColumn),value,dt760_426.ScartataColumn.ColumnName)
End Set
End Property
        Public Property Scartata_IRAP() As String
Get
Return GetFieldString(me(dt760_426.Scartata_IRAPColumn),dt760_426.Scartata_IRAPColumn.ColumnName)
End Get
Set (value as String)
SetField(me(dt760_426.Scartata_IRAPColumn),value,dt760_426.Scartata_IRAPColumn.ColumnName)
End Set
End Property
        ''' <summary>
        ''' The Short property type matches the column's Int16 type, so values pass through without
        ''' widening or narrowing.
        ''' </summary>
        Public Property TipoDich() As Short
Get
Return GetFieldShort(me(dt760_426.TipoDichColumn),dt760_426.TipoDichColumn.ColumnName)
End Get
Set (value as Short)
SetField(me(dt760_426.TipoDichColumn),value,dt760_426.TipoDichColumn.ColumnName)
End Set
End Property
        Public Property TipoDich_IRAP() As Short
Get
Return GetFieldShort(me(dt760_426.TipoDich_IRAPColumn),dt760_426.TipoDich_IRAPColumn.ColumnName)
End Get
Set (value as Short)
SetField(me(dt760_426.TipoDich_IRAPColumn),value,dt760_426.TipoDich_IRAPColumn.ColumnName)
End Set
End Property
        Public Property Controllata() As String
Get
Return GetFieldString(me(dt760_426.ControllataColumn),dt760_426.ControllataColumn.ColumnName)
End Get
Set (value as String)
SetField(me(dt760_426.ControllataColumn),value,dt760_426.ControllataColumn.ColumnName)
End Set
End Property
        Public Property Controllata_IRAP() As String
Get
Return GetFieldString(me(dt760_426.Controllata_IRAPColumn),dt760_426.Controllata_IRAPColumn.ColumnName)
End Get
Set (value as String)
SetField(me(dt760_426.Controllata_IRAPColumn),value,dt760_426.Controllata_IRAPColumn.ColumnName)
End Set
End Property
        Public Property Archiviata() As String
Get
Return GetFieldString(me(dt760_426.ArchiviataColumn),dt760_426.ArchiviataColumn.ColumnName)
End Get
Set (value as String)
SetField(me(dt760_426.ArchiviataColumn),value,dt760_426.ArchiviataColumn.ColumnName)
End Set
End Property
        Public Property Archiviata_IRAP() As String
Get
Return GetFieldString(me(dt760_426.Archiviata_IRAPColumn),dt760_426.Archiviata_IRAPColumn.ColumnName)
End Get
Set (value as String)
SetField(me(dt760_426.Archiviata_IRAPColumn),value,dt760_426.Archiviata_IRAPColumn.ColumnName)
End Set
End Property
        Public Property SocEnte() As Short
Get
Return GetFieldShort(me(dt760_426.SocEnteColumn),dt760_426.SocEnteColumn.ColumnName)
End Get
Set (value as Short)
SetField(me(dt760_426.SocEnteColumn),value,dt760_426.SocEnteColumn.ColumnName)
End Set
End Property
        Public Property StatoMessaggiRedd() As Short
Get
Return GetFieldShort(me(dt760_426.StatoMessaggiReddColumn),dt760_426.StatoMessaggiReddColumn.ColumnName)
End Get
Set (value as Short)
SetField(me(dt760_426.StatoMessaggiReddColumn),value,dt760_426.StatoMessaggiReddColumn.ColumnName)
End Set
End Property
        Public Property StatoMessaggiIrap() As Short
Get
Return GetFieldShort(me(dt760_426.StatoMessaggiIrapColumn),dt760_426.StatoMessaggiIrapColumn.ColumnName)
End Get
Set (value as Short)
SetField(me(dt760_426.StatoMessaggiIrapColumn),value,dt760_426.StatoMessaggiIrapColumn.ColumnName)
End Set
End Property
        ''' <summary>
        ''' Filled by auto-increment when the row is created; writing it by hand replaces that
        ''' number, and nothing checks the new value against other rows.
        ''' </summary>
        Public Property Sys_Identity() As Integer
Get
Return GetFieldInt(me(dt760_426.Sys_IdentityColumn),dt760_426.Sys_IdentityColumn.ColumnName)
End Get
Set (value as Integer)
SetField(me(dt760_426.Sys_IdentityColumn),value,dt760_426.Sys_IdentityColumn.ColumnName)
End Set
End Property
        ''' <summary>
        ''' Key column with no default: it must be set before Add_760_426Row, since nulls are
        ''' refused in the key; the same holds for Sys_UserNumber.
        ''' </summary>
        Public Property Sys_ProcessId() As Integer
Get
Return GetFieldInt(me(dt760_426.Sys_ProcessIdColumn),dt760_426.Sys_ProcessIdColumn.ColumnName)
End Get
Set (value as Integer)
SetField(me(dt760_426.Sys_ProcessIdColumn),value,dt760_426.Sys_ProcessIdColumn.ColumnName)
End Set
End Property
        Public Property Sys_UserNumber() As Integer
Get
Return GetFieldInt(me(dt760_426.Sys_UserNumberColumn),dt760_426.Sys_UserNumberColumn.ColumnName)
End Get
Set (value as Integer)
SetField(me(dt760_426.Sys_UserNumberColumn),value,dt760_426.Sys_UserNumberColumn.ColumnName)
End Set
End Property
    End Class

End Class
