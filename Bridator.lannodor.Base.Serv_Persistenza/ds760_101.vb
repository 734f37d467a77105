' Defines a typed ADO.NET DataSet that holds one table, "760_101", with 26 fixed columns, and a
' typed row class whose properties read and write those columns through helpers inherited from
' DataRowBase. References are cached at three levels: the dataset keeps its table in dt760_101,
' the table keeps one DataColumn field per column, and each row keeps its owning table, so every
' row property reaches its column through two cached hops. InitClass fills these caches when
' objects are built from scratch. InitVars fills them when the tables came from somewhere else,
' such as schema deserialization or Clone, and any new path that swaps tables must call it too, or
' the typed accessors keep pointing at stale objects. Rows are created with New_760_101Row, filled
' through the typed properties, attached with Add_760_101Row, and found again with FindByKey on
' the five-column primary key.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Instances can be binary-serialized through the protected constructor below. DebuggerStepThrough
''' makes the debugger step over this class and its nested classes rather than into them.
''' </summary>
<Serializable(), _
     System.Diagnostics.DebuggerStepThrough()> _
     Public Class ds760_101
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the table in Tables. It stays Nothing when a deserialized schema carried
    ''' no "760_101" table, and the _760_101 property then returns Nothing.
    ''' </summary>
    Private dt760_101 As _760_101DataTable

    ''' <summary>
    ''' A new instance always gets the table with bridator full column set and bridator key constraint.
    ''' </summary>
    Public Sub New()
        InitClass()
    End Sub  ' New()
    ''' <summary>
    ''' Deserialization constructor, run by the formatter instead of New(). Schema comes first and
    ''' row data last, because the data can only be loaded into tables and columns that already
    ''' exist.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' SerializationInfo.GetValue throws if no "XmlSchema" entry exists at all, so the Nothing
        ' check below only covers an entry that is present but null.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not (strSchema Is Nothing) Then
            Dim ds As New DataSet
            ' The schema text is parsed into a throwaway DataSet. That DataSet receives tables,
            ' columns and constraints but no rows.
            ds.ReadXmlSchema(New XmlTextReader(New IO.StringReader(strSchema)))
            If (Not (ds.Tables("760_101")) Is Nothing) Then
                ' The typed table is created from the schema table's name only and has no columns
                ' yet; the Merge below supplies them.
                Me.Tables.Add(New _760_101DataTable(ds.Tables("760_101")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Because ds holds no rows, this Merge copies only schema. MissingSchemaAction.Add
            ' adds every column and table that this dataset lacks, which includes all columns of
            ' the typed table created above.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' The columns were added by Merge and not by InitClass, so the cached table and column
            ' fields must be bound here. Without this call, every typed row property would fail.
            InitVars()
        Else
            ' With no schema in the stream, the dataset falls back to the same fresh layout that
            ' New() builds.
            InitClass()
        End If
        ' Reads the serialized row data into the tables prepared above. It has to run last,
        ' because rows for a table or column that does not exist yet cannot be loaded.
        Me.GetSerializationData(info, context)
    End Sub  ' New()

    ''' <summary>
    ''' Rebinds the cached table and bridator column fields to whatever Tables holds now. It is
    ''' needed after deserialization and Clone, where the tables are not the ones InitClass
    ''' created.
    ''' </summary>
    Friend Sub InitVars()
        ' CType of Nothing yields Nothing when no table has that name. A table with that name that
        ' is not a _760_101DataTable makes CType throw InvalidCastException.
        dt760_101 = CType(Me.Tables("760_101"), _760_101DataTable)
        If (Not (dt760_101) Is Nothing) Then
            dt760_101.InitVars()
        End If
    End Sub  ' InitVars()


    ''' <summary>
    ''' Used only for a fresh instance. The table is created with its full column set before it is
    ''' added, so Tables never holds a half-built table.
    ''' </summary>
    Private Sub InitClass()
        DataSetName = "ds760_101"
        ' With constraints enforced, Rows.Add rejects duplicate and null primary key values
        ' immediately instead of deferring the check.
        EnforceConstraints = True
        dt760_101 = New _760_101DataTable
        Tables.Add(dt760_101)
    End Sub  ' InitClass()

    ''' <summary>
    ''' Returning False for both members keeps the Tables and Relations collections from being
    ''' persisted as properties. The tables are rebuilt by InitClass or from the serialized schema
    ''' instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' The match is on the exact runtime type, so a subclass of objtype does not match, and the
    ''' first matching table wins. Nothing comes back when no table matches. The matched table is
    ''' cast to DataTableBase, so the call succeeds only for table types that derive from it.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim Table As DataTable
        For Each Table In Tables
            If Table.GetType().Equals(objtype) Then
                Return CType(Table, DataTableBase)
            End If
        Next
        Return Nothing
    End Function


    ''' <summary>
    ''' Typed shortcut to the cached table. It returns whatever InitClass or InitVars last stored
    ''' there, which can be Nothing after deserialization.
    ''' </summary>
    Public ReadOnly Property _760_101() As _760_101DataTable
        Get
            Return dt760_101
        End Get
    End Property
    Public Overloads Overrides Function Clone() As DataSet
        ' The base Clone copies structure only, without rows, and returns an instance of this same
        ' class, which is why the downcast holds.
        Dim obj As ds760_101 = CType(MyBase.Clone, ds760_101)
        ' The copy's Tables holds cloned tables, so its cached fields have to be rebound to them
        ' before the copy is handed out.
        obj.InitVars()
        Return obj
    End Function

    ''' <summary>
    ''' Typed table. Column access goes through the cached DataColumn fields, and every row it
    ''' creates is a _760_101Row because of NewRowFromBuilder.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
        Public Class _760_101DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' One field per column. InitClass sets them while building the columns, and InitVars
        ''' resets them by name. Each field is read by the matching ...Column property, which the
        ''' row properties use.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcKeyDic As DataColumn
        Private dcKeyRagSoc As DataColumn
        Private dcKeyCodFis As DataColumn
        Private dcNumArc As DataColumn
        Private dcRettifica As DataColumn
        Private dcIntegrat As DataColumn
        Private dcSocEnte As DataColumn
        Private dcEntiPubblici As DataColumn
        Private dcCodAnag As DataColumn
        Private dcPronSta As DataColumn
        Private dcTipoDich As DataColumn
        Private dcCompRedditi As DataColumn
        Private dcCompIrap As DataColumn
        Private dcIniPer As DataColumn
        Private dcFinPer As DataColumn
        Private dcPrgTipoDichRed As DataColumn
        Private dcTipoDich_IRAP As DataColumn
        Private dcPrgTipoDichIrap As DataColumn
        Private dcSimulazione As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_ProcessId As DataColumn
        Private dcSys_UserNumber As DataColumn


        ''' <summary>
        ''' Fresh table: the name goes to the base constructor first, then InitClass adds columns
        ''' and the key constraint, then the DataTableBase properties are set. The second
        ''' constructor must keep these property values identical.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_101")
            InitClass()
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub  ' New()
        ''' <summary>
        ''' Used when the columns will arrive later, for example through Merge in the
        ''' deserialization constructor. Only the name is taken from the given table, and no column
        ''' or constraint is copied here.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub  ' New()

        ''' <summary>
        ''' A column name that is missing from the table leaves bridator field Nothing, because the
        ''' name indexer of Columns returns Nothing rather than throwing.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcKeyDic = MyBase.Columns("KeyDic")
            dcKeyRagSoc = MyBase.Columns("KeyRagSoc")
            dcKeyCodFis = MyBase.Columns("KeyCodFis")
            dcNumArc = MyBase.Columns("NumArc")
            dcRettifica = MyBase.Columns("Rettifica")
            dcIntegrat = MyBase.Columns("Integrat")
            dcSocEnte = MyBase.Columns("SocEnte")
            dcEntiPubblici = MyBase.Columns("EntiPubblici")
            dcCodAnag = MyBase.Columns("CodAnag")
            dcPronSta = MyBase.Columns("PronSta")
            dcTipoDich = MyBase.Columns("TipoDich")
            dcCompRedditi = MyBase.Columns("CompRedditi")
            dcCompIrap = MyBase.Columns("CompIrap")
            dcIniPer = MyBase.Columns("IniPer")
            dcFinPer = MyBase.Columns("FinPer")
            dcPrgTipoDichRed = MyBase.Columns("PrgTipoDichRed")
            dcTipoDich_IRAP = MyBase.Columns("TipoDich_IRAP")
            dcPrgTipoDichIrap = MyBase.Columns("PrgTipoDichIrap")
            dcSimulazione = MyBase.Columns("Simulazione")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_ProcessId = MyBase.Columns("Sys_ProcessId")
            dcSys_UserNumber = MyBase.Columns("Sys_UserNumber")
        End Sub  ' InitVars()


        ''' <summary>
        ''' Columns are added in a fixed order, and the key constraint comes last because it needs
        ''' the key columns to exist already. Reordering columns changes their ordinal positions,
        ''' which index-based access by other code would see.
        ''' </summary>
        Private Sub InitClass()

            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength is enforced for string columns: assigning "AB" to FLAG, whose limit is 1,
            ' throws ArgumentException at the moment of assignment, not when the row is added.
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)
            dcKeyDic = New DataColumn("KeyDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcKeyDic.MaxLength = 4
            ' DataTable itself ignores ExtendedProperties. The "PK" entry is only a marker for
            ' code that reads it, and it is set on KeyDic, KeyRagSoc, KeyCodFis and NumArc.
            dcKeyDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcKeyDic)
            dcKeyRagSoc = New DataColumn("KeyRagSoc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcKeyRagSoc.MaxLength = 40
            dcKeyRagSoc.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcKeyRagSoc)
            dcKeyCodFis = New DataColumn("KeyCodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcKeyCodFis.MaxLength = 17
            dcKeyCodFis.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcKeyCodFis)
            dcNumArc = New DataColumn("NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcNumArc.MaxLength = 3
            dcNumArc.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcNumArc)
            dcRettifica = New DataColumn("Rettifica", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRettifica.MaxLength = 1
            MyBase.Columns.Add(dcRettifica)
            dcIntegrat = New DataColumn("Integrat", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcIntegrat.MaxLength = 1
            MyBase.Columns.Add(dcIntegrat)
            ' Int16 columns carry no MaxLength. Their range is bounded by the type instead, from
            ' -32768 to 32767.
            dcSocEnte = New DataColumn("SocEnte", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSocEnte)
            dcEntiPubblici = New DataColumn("EntiPubblici", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcEntiPubblici.MaxLength = 1
            MyBase.Columns.Add(dcEntiPubblici)
            dcCodAnag = New DataColumn("CodAnag", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodAnag.MaxLength = 12
            MyBase.Columns.Add(dcCodAnag)
            dcPronSta = New DataColumn("PronSta", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcPronSta.MaxLength = 1
            MyBase.Columns.Add(dcPronSta)
            dcTipoDich = New DataColumn("TipoDich", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTipoDich)
            dcCompRedditi = New DataColumn("CompRedditi", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCompRedditi.MaxLength = 1
            MyBase.Columns.Add(dcCompRedditi)
            dcCompIrap = New DataColumn("CompIrap", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCompIrap.MaxLength = 1
            MyBase.Columns.Add(dcCompIrap)
            dcIniPer = New DataColumn("IniPer", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcIniPer.MaxLength = 8
            MyBase.Columns.Add(dcIniPer)
            dcFinPer = New DataColumn("FinPer", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFinPer.MaxLength = 8
            MyBase.Columns.Add(dcFinPer)
            dcPrgTipoDichRed = New DataColumn("PrgTipoDichRed", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcPrgTipoDichRed)
            dcTipoDich_IRAP = New DataColumn("TipoDich_IRAP", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTipoDich_IRAP)
            dcPrgTipoDichIrap = New DataColumn("PrgTipoDichIrap", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcPrgTipoDichIrap)
            dcSimulazione = New DataColumn("Simulazione", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSimulazione.MaxLength = 1
            MyBase.Columns.Add(dcSimulazione)
            ' Identity column: the first row created gets 1 and each later row gets the previous
            ' value plus 1. Because it is part of the key, rows that share all the other key
            ' values still stay distinct.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Sys_Identity must always hold a value; AutoIncrement supplies one for each new row,
            ' so callers need not set it.
            dcSys_Identity.AllowDBNull = false
            dcSys_Identity.AutoIncrement = true
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSys_ProcessId)
            dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSys_UserNumber)
            ' The final True makes this constraint the table's PrimaryKey. That lets Rows.Find in
            ' FindByKey work, and it also makes all five key columns reject DBNull. Of the four
            ' columns tagged "PK" above, only KeyDic and NumArc are part of this key.
            Constraints.Add(new UniqueConstraint("Uqc760_101", new DataColumn() {dcKeyDic, dcNumArc, dcSys_Identity, dcSys_ProcessId, dcSys_UserNumber}, true))

        End Sub  ' InitClass()

        ''' <summary>
        ''' Column accessors return the cached fields and are Nothing for any column a deserialized
        ''' schema lacked. A row property that relies on such a column then fails when the DataRow
        ''' indexer receives Nothing.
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
        Public ReadOnly Property NumArcColumn() As DataColumn
            Get
                Return dcNumArc
            End Get
        End Property
        Public ReadOnly Property RettificaColumn() As DataColumn
            Get
                Return dcRettifica
            End Get
        End Property
        Public ReadOnly Property IntegratColumn() As DataColumn
            Get
                Return dcIntegrat
            End Get
        End Property
        Public ReadOnly Property SocEnteColumn() As DataColumn
            Get
                Return dcSocEnte
            End Get
        End Property
        Public ReadOnly Property EntiPubbliciColumn() As DataColumn
            Get
                Return dcEntiPubblici
            End Get
        End Property
        Public ReadOnly Property CodAnagColumn() As DataColumn
            Get
                Return dcCodAnag
            End Get
        End Property
        Public ReadOnly Property PronStaColumn() As DataColumn
            Get
                Return dcPronSta
            End Get
        End Property
        Public ReadOnly Property TipoDichColumn() As DataColumn
            Get
                Return dcTipoDich
            End Get
        End Property
        Public ReadOnly Property CompRedditiColumn() As DataColumn
            Get
                Return dcCompRedditi
            End Get
        End Property
        Public ReadOnly Property CompIrapColumn() As DataColumn
            Get
                Return dcCompIrap
            End Get
        End Property
        Public ReadOnly Property IniPerColumn() As DataColumn
            Get
                Return dcIniPer
            End Get
        End Property
        Public ReadOnly Property FinPerColumn() As DataColumn
            Get
                Return dcFinPer
            End Get
        End Property
        Public ReadOnly Property PrgTipoDichRedColumn() As DataColumn
            Get
                Return dcPrgTipoDichRed
            End Get
        End Property
        Public ReadOnly Property TipoDich_IRAPColumn() As DataColumn
            Get
                Return dcTipoDich_IRAP
            End Get
        End Property
        Public ReadOnly Property PrgTipoDichIrapColumn() As DataColumn
            Get
                Return dcPrgTipoDichIrap
            End Get
        End Property
        Public ReadOnly Property SimulazioneColumn() As DataColumn
            Get
                Return dcSimulazione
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

        ''' <summary>
        ''' Rows.Count also counts rows marked Deleted, because they stay in the collection until
        ''' AcceptChanges.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property
        ''' <summary>
        ''' Index is zero-based, and a value outside 0 to Count - 1 raises the DataRowCollection's
        ''' out-of-range exception. The cast always holds, because NewRowFromBuilder makes every row
        ''' a _760_101Row.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_101Row
            Get
                Return CType(Rows(index), _760_101Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            ' The base Clone builds a new instance of this type and copies the structure without
            ' rows. The cached column fields of the copy are then rebound so they point at its own
            ' columns, not at this table's.
            Dim dt As _760_101DataTable = CType(MyBase.Clone, _760_101DataTable)
            dt.InitVars()
            Return dt
        End Function

        ''' <summary>
        ''' The row is detached until it is passed to Add_760_101Row. Bridator Sys_Identity value is
        ''' already taken, even if the row is never added.
        ''' </summary>
        Public Function New_760_101Row() As _760_101Row
            ' The row comes from NewRow and therefore already carries the next Sys_Identity value.
            ' For example, calling this three times and adding only the first and third rows
            ' leaves the values 1 and 3 in the table, and 2 is never reused.
            Return CType(NewRow(), _760_101Row)
        End Function

        Public Sub Remove_760_101Row(ByVal row As _760_101Row)
            ' Rows.Remove deletes the row and accepts the deletion at once, so it leaves the
            ' collection right away. No Deleted row is left behind for a later update to pick up,
            ' unlike calling Delete on the row.
            Rows.Remove(row)
        End Sub

        Public Sub Add_760_101Row(ByVal row As _760_101Row)
            ' Constraints are checked here: a null in KeyDic, NumArc, Sys_ProcessId or
            ' Sys_UserNumber, or a duplicate five-column key, makes Rows.Add throw and leaves the
            ' row detached.
            Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator _
            Implements System.Collections.IEnumerable.GetEnumerator
            ' Enumerates the live Rows collection, including rows marked Deleted, whose field
            ' values cannot be read. Adding or removing rows during a For Each makes the
            ' enumerator throw.
            Return Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' The DataTable calls this for each row it creates, whether through NewRow, Rows.Add
            ' with values, Load or Merge. That guarantees every row of this table is a
            ' _760_101Row.
            Return New _760_101Row(builder)
        End Function  ' NewRowFromBuilder()
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the DataTable which row type to use, for example as the element type of the
            ' arrays that Select returns.
            Return GetType(_760_101Row)
        End Function  ' GetRowType()


        Public Function FindByKey(ByVal KeyDic As String, ByVal NumArc As String, ByVal Sys_Identity As Integer, ByVal Sys_ProcessId As Integer, ByVal Sys_UserNumber As Integer) As _760_101Row
            ' Values must be given in the column order of the key constraint: KeyDic, NumArc,
            ' Sys_Identity, Sys_ProcessId, Sys_UserNumber. Find returns Nothing when no row
            ' matches, and CType passes that Nothing through unchanged.
            return CType(Rows.Find(New Object() {KeyDic, NumArc, Sys_Identity, Sys_ProcessId, Sys_UserNumber}), _760_101Row)
        End Function

    End Class

    ''' <summary>
    ''' Typed row. Each property reads and writes through the column fields of bridator table.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_101Row
        Inherits DataRowBase

        ''' <summary>
        ''' Owning table, cached once so each property can reach its column field without casting
        ''' Me.Table again.
        ''' </summary>
        Private dt760_101 As _760_101DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)

            ' The DataRowBuilder has already linked the row to its table, so Me.Table is set here.
            ' This holds even for detached rows made by New_760_101Row.
            dt760_101 = CType(Me.Table, _760_101DataTable)

        End Sub  ' New()


        Public Property FLAG() As String
            Get
                ' String columns read through GetFieldString and write through SetField. Both
                ' receive the current cell value and the column name, so a new column needs a
                ' matching pair of calls with its own column.
                Return GetFieldString(Me(dt760_101.FLAGColumn), dt760_101.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Writes go through the DataRow indexer, so MaxLength and type checks apply at
                ' this point. A value longer than 1 character fails here.
                SetField(Me(dt760_101.FLAGColumn), Value, dt760_101.FLAGColumn.ColumnName)
            End Set
        End Property
        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt760_101.DatVarColumn), dt760_101.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_101.DatVarColumn), Value, dt760_101.DatVarColumn.ColumnName)
            End Set
        End Property
        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt760_101.OraVarColumn), dt760_101.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_101.OraVarColumn), Value, dt760_101.OraVarColumn.ColumnName)
            End Set
        End Property
        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt760_101.FlagEditColumn), dt760_101.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_101.FlagEditColumn), Value, dt760_101.FlagEditColumn.ColumnName)
            End Set
        End Property
        Public Property KeyDic() As String
            Get
                ' KeyDic is part of the primary key. Changing it on a row that is already attached
                ' is checked against the unique constraint, and a duplicate key makes the
                ' assignment throw.
                Return GetFieldString(Me(dt760_101.KeyDicColumn), dt760_101.KeyDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_101.KeyDicColumn), Value, dt760_101.KeyDicColumn.ColumnName)
            End Set
        End Property
        Public Property KeyRagSoc() As String
            Get
                Return GetFieldString(Me(dt760_101.KeyRagSocColumn), dt760_101.KeyRagSocColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_101.KeyRagSocColumn), Value, dt760_101.KeyRagSocColumn.ColumnName)
            End Set
        End Property
        Public Property KeyCodFis() As String
            Get
                Return GetFieldString(Me(dt760_101.KeyCodFisColumn), dt760_101.KeyCodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_101.KeyCodFisColumn), Value, dt760_101.KeyCodFisColumn.ColumnName)
            End Set
        End Property
        Public Property NumArc() As String
            Get
                Return GetFieldString(Me(dt760_101.NumArcColumn), dt760_101.NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_101.NumArcColumn), Value, dt760_101.NumArcColumn.ColumnName)
            End Set
        End Property
        Public Property Rettifica() As String
            Get
                Return GetFieldString(Me(dt760_101.RettificaColumn), dt760_101.RettificaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_101.RettificaColumn), Value, dt760_101.RettificaColumn.ColumnName)
            End Set
        End Property
        Public Property Integrat() As String
            Get
                Return GetFieldString(Me(dt760_101.IntegratColumn), dt760_101.IntegratColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_101.IntegratColumn), Value, dt760_101.IntegratColumn.ColumnName)
            End Set
        End Property
        Public Property SocEnte() As Short
            Get
                ' Int16 columns read through GetFieldShort, and SocEnte, TipoDich and the other
                ' Short properties follow the same pattern.
                Return GetFieldShort(Me(dt760_101.SocEnteColumn), dt760_101.SocEnteColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_101.SocEnteColumn), Value, dt760_101.SocEnteColumn.ColumnName)
            End Set
        End Property
        Public Property EntiPubblici() As String
            Get
                Return GetFieldString(Me(dt760_101.EntiPubbliciColumn), dt760_101.EntiPubbliciColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_101.EntiPubbliciColumn), Value, dt760_101.EntiPubbliciColumn.ColumnName)
            End Set
        End Property
        Public Property CodAnag() As String
            Get
                Return GetFieldString(Me(dt760_101.CodAnagColumn), dt760_101.CodAnagColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_101.CodAnagColumn), Value, dt760_101.CodAnagColumn.ColumnName)
            End Set
        End Property
        Public Property PronSta() As String
            Get
                Return GetFieldString(Me(dt760_101.PronStaColumn), dt760_101.PronStaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_101.PronStaColumn), Value, dt760_101.PronStaColumn.ColumnName)
            End Set
        End Property
        Public Property TipoDich() As Short
            Get
                Return GetFieldShort(Me(dt760_101.TipoDichColumn), dt760_101.TipoDichColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_101.TipoDichColumn), Value, dt760_101.TipoDichColumn.ColumnName)
            End Set
        End Property
        Public Property CompRedditi() As String
            Get
                Return GetFieldString(Me(dt760_101.CompRedditiColumn), dt760_101.CompRedditiColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_101.CompRedditiColumn), Value, dt760_101.CompRedditiColumn.ColumnName)
            End Set
        End Property
        Public Property CompIrap() As String
            Get
                Return GetFieldString(Me(dt760_101.CompIrapColumn), dt760_101.CompIrapColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_101.CompIrapColumn), Value, dt760_101.CompIrapColumn.ColumnName)
            End Set
        End Property
        Public Property IniPer() As String
            Get
                Return GetFieldString(Me(dt760_101.IniPerColumn), dt760_101.IniPerColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_101.IniPerColumn), Value, dt760_101.IniPerColumn.ColumnName)
            End Set
        End Property
        Public Property FinPer() As String
            Get
                Return GetFieldString(Me(dt760_101.FinPerColumn), dt760_101.FinPerColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_101.FinPerColumn), Value, dt760_101.FinPerColumn.ColumnName)
            End Set
        End Property
        Public Property PrgTipoDichRed() As Short
            Get
                Return GetFieldShort(Me(dt760_101.PrgTipoDichRedColumn), dt760_101.PrgTipoDichRedColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_101.PrgTipoDichRedColumn), Value, dt760_101.PrgTipoDichRedColumn.ColumnName)
            End Set
        End Property
        Public Property TipoDich_IRAP() As Short
            Get
                Return GetFieldShort(Me(dt760_101.TipoDich_IRAPColumn), dt760_101.TipoDich_IRAPColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_101.TipoDich_IRAPColumn), Value, dt760_101.TipoDich_IRAPColumn.ColumnName)
            End Set
        End Property
        Public Property PrgTipoDichIrap() As Short
            Get
                Return GetFieldShort(Me(dt760_101.PrgTipoDichIrapColumn), dt760_101.PrgTipoDichIrapColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_101.PrgTipoDichIrapColumn), Value, dt760_101.PrgTipoDichIrapColumn.ColumnName)
            End Set
        End Property
        Public Property Simulazione() As String
            Get
                Return GetFieldString(Me(dt760_101.SimulazioneColumn), dt760_101.SimulazioneColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_101.SimulazioneColumn), Value, dt760_101.SimulazioneColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_Identity() As Integer
            Get
                ' The value is whatever AutoIncrement assigned when the row was created, unless
                ' the setter below overrode it.
                Return GetFieldInt(Me(dt760_101.Sys_IdentityColumn), dt760_101.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                ' Setting Sys_Identity by hand can collide with an identity value that another row
                ' already holds, and on an attached row the primary key constraint then rejects
                ' the write.
                SetField(Me(dt760_101.Sys_IdentityColumn), Value, dt760_101.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_ProcessId() As Integer
            Get
                ' Sys_ProcessId has no automatic value, and the primary key makes DBNull invalid,
                ' so it must be set before Add_760_101Row.
                Return GetFieldInt(Me(dt760_101.Sys_ProcessIdColumn), dt760_101.Sys_ProcessIdColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dt760_101.Sys_ProcessIdColumn), Value, dt760_101.Sys_ProcessIdColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_UserNumber() As Integer
            Get
                ' Same rule as Sys_ProcessId: the key makes this column non-null, so it has to be
                ' assigned before the row is added.
                Return GetFieldInt(Me(dt760_101.Sys_UserNumberColumn), dt760_101.Sys_UserNumberColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dt760_101.Sys_UserNumberColumn), Value, dt760_101.Sys_UserNumberColumn.ColumnName)
            End Set
        End Property
    End Class

End Class  ' ds760_101
