' Defines a typed ADO.NET data set with one table, "760_099", whose rows expose each column as a
' string or integer property. The outer class creates or rebuilds that table. The nested table
' class builds eighteen columns and a five-column primary key, and caches each column in a field.
' The nested row class reads and writes values through those cached columns. Every path that gets
' a table without running the table's InitClass, such as deserialization or Clone, must call
' InitVars afterwards so the cached fields point at the live table and columns.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Collections
Imports System.Xml


''' <summary>
''' Typed data set holding the single table "760_099". Bridator own Tables and Relations are never
''' persisted as properties. After deserialization or Clone, InitVars must run before the _760_099
''' property returns anything.
''' </summary>
<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_099
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region " Costruttore "
    ''' <summary>
    ''' Builds a fresh set: InitClass leaves one empty table with all columns and its key in place,
    ''' so _760_099 is usable right after construction.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. When the stream carries an XmlSchema, the table is rebuilt from
    ''' that schema. Otherwise the class builds bridator own default columns and key.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New()
        ' Reads the schema text stored under the name XmlSchema. When a value is stored under that
        ' name but it is Nothing, the default build below runs instead.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If Not (strSchema Is Nothing) Then
            ' A scratch DataSet parses the schema text. It receives structure only and holds no
            ' rows, so the Merge below copies columns and settings but no data.
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("760_099")) Is Nothing) Then
                ' The table is built with the constructor that skips InitClass, so it starts with
                ' no columns. Bridator columns come from the Merge below.
                Me.Tables.Add(New _760_099DataTable(ds.Tables("760_099")))
            End If
            ' The name and constraint setting are copied before the Merge, so the set carries the
            ' incoming settings while the merged schema is applied.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add lets the Merge create the columns that the empty typed table
            ' lacks. If the schema has no "760_099" table, no typed table is added here.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must follow the Merge. Before it, the typed table has no columns, so every cached
            ' column field would stay Nothing.
            InitVars()
        Else
            ' With no schema in the stream, the set gets the same default shape as the public
            ' constructor.
            InitClass()
        End If
        ' Runs in both branches, after the table and columns exist.
        Me.GetSerializationData(info, context)
    End Sub
#End Region


#Region " InitVars "
    ''' <summary>
    ''' Rebinds the cached table by name and then the table's cached columns. If no table has that
    ''' name, the field becomes Nothing and the column step is skipped. If a plain DataTable holds
    ''' that name, the CType throws InvalidCastException.
    ''' </summary>
    Friend Sub InitVars()
        Me.dt760_099 = CType(Me.Tables("760_099"), _760_099DataTable)
        If Not (Me.dt760_099 Is Nothing) Then Me.dt760_099.InitVars()
    End Sub
#End Region


#Region " InitClass "
    ''' <summary>
    ''' Used only by the public and deserialization constructors to give a new set its default
    ''' shape: constraints enforced and one typed table built by the table's own InitClass.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_099"
        Me.EnforceConstraints = True
        Me.dt760_099 = New _760_099DataTable()
        Me.Tables.Add(dt760_099)
    End Sub
#End Region


#Region " Shared Schema "
#End Region


#Region " ShouldSerialize "
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
#End Region


#Region " GetTabellaByType "
    ''' <summary>
    ''' Returns the first table whose runtime type equals objtype exactly, so a base or derived type
    ''' does not match. Returns Nothing when no table matches, including for an empty Tables
    ''' collection. A matching table must derive from DataTableBase or the cast fails.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim objtable As DataTable
        For Each objtable In Me.Tables
            If objtable.GetType.Equals(objtype) Then Return CType(objtable, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
        Next
        Return Nothing
    End Function
#End Region


#Region " Tabella dt760_099 "
    ''' <summary>
    ''' Cached typed table behind _760_099. It is set by InitClass, or rebound by InitVars after
    ''' deserialization or Clone.
    ''' </summary>
    Private dt760_099 As _760_099DataTable
    Public ReadOnly Property _760_099() As _760_099DataTable
        Get
            Return Me.dt760_099
        End Get
    End Property
#End Region


#Region " Clone "
    Public Overrides Function Clone() As DataSet
        ' The base Clone builds a new ds760_099 with copied schema, but its cached field does not
        ' yet point at the copy's own table. InitVars rebinds it by name before the copy is
        ' returned.
        Dim cln As ds760_099 = CType(MyBase.Clone, ds760_099)
        cln.InitVars()
        Return cln
    End Function
#End Region


    ' DataTable Class
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_099DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements IEnumerable

#Region " Colonne della tabella "
        ''' <summary>
        ''' Cached column references, one per column. Each row property reads and writes through
        ''' them, so they must point at this table's live columns.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcTitoloQuadro As DataColumn
        Private dcMsgCod As DataColumn
        Private dcMsgQuadro As DataColumn
        Private dcMsgTesto As DataColumn
        Private dcRecIdx As DataColumn
        Private dcFormPadre As DataColumn
        Private dcTipoErrore As DataColumn
        Private dcFormCNM As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_ProcessId As DataColumn
        Private dcSys_UserNumber As DataColumn
#End Region

#Region " Costruttore "
        ''' <summary>
        ''' Used when a fresh set is built. The base receives the table name, and InitClass adds
        ''' every column and the key before the descriptive properties are set.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_099")
            InitClass()
            ' The same literal values are assigned in both constructors. Change them together so
            ' tables built from a schema match tables built by default.
            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub
        ''' <summary>
        ''' Takes only the name from the given table and builds no columns. The caller must add
        ''' columns, as the deserialization path does through Merge, and then call InitVars.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub
#End Region


#Region " InitVars "
        ''' <summary>
        ''' Looks columns up by name. If a column is missing, bridator field stays Nothing and the
        ''' matching row property throws.
        ''' </summary>
        Friend Sub InitVars()
            ' Called from the data set's InitVars and from Clone. Each lookup uses the exact
            ' column name that InitClass gives, so renaming a column means changing both places.
            Me.dcFLAG = Me.Columns("FLAG")
            Me.dcDatVar = Me.Columns("DatVar")
            Me.dcOraVar = Me.Columns("OraVar")
            Me.dcFlagEdit = Me.Columns("FlagEdit")
            Me.dcChiavePadre = Me.Columns("ChiavePadre")
            Me.dcChiaveCustom = Me.Columns("ChiaveCustom")
            Me.dcChiaveMov = Me.Columns("ChiaveMov")
            Me.dcTitoloQuadro = Me.Columns("TitoloQuadro")
            Me.dcMsgCod = Me.Columns("MsgCod")
            Me.dcMsgQuadro = Me.Columns("MsgQuadro")
            Me.dcMsgTesto = Me.Columns("MsgTesto")
            Me.dcRecIdx = Me.Columns("RecIdx")
            Me.dcFormPadre = Me.Columns("FormPadre")
            Me.dcTipoErrore = Me.Columns("TipoErrore")
            Me.dcFormCNM = Me.Columns("FormCNM")
            Me.dcSys_Identity = Me.Columns("Sys_Identity")
            Me.dcSys_ProcessId = Me.Columns("Sys_ProcessId")
            Me.dcSys_UserNumber = Me.Columns("Sys_UserNumber")
        End Sub
#End Region

#Region " InitClass "
        ''' <summary>
        ''' Order matters only for the cached fields: the unique constraint at the end needs every
        ''' key column created first.
        ''' </summary>
        Private Sub InitClass()
            Me.dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            ' MaxLength is enforced when a value is set. Assigning "AB" to FLAG throws
            ' ArgumentException, and MsgTesto accepts at most 150 characters.
            Me.dcFLAG.MaxLength = 1
            Me.Columns.Add(Me.dcFLAG)

            Me.dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            Me.Columns.Add(Me.dcDatVar)

            Me.dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            Me.Columns.Add(Me.dcOraVar)

            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            Me.Columns.Add(Me.dcFlagEdit)

            Me.dcChiavePadre = New DataColumn("ChiavePadre", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadre.MaxLength = 4
            ' The PK entry is only metadata stored in the column's ExtendedProperties, readable by
            ' other code. It does not itself create a key or make the column unique; only the
            ' constraint at the end does that.
            Me.dcChiavePadre.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiavePadre)

            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiaveCustom)

            Me.dcChiaveMov = New DataColumn("ChiaveMov", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveMov.MaxLength = 4
            Me.dcChiaveMov.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiaveMov)

            Me.dcTitoloQuadro = New DataColumn("TitoloQuadro", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcTitoloQuadro.MaxLength = 1
            Me.dcTitoloQuadro.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcTitoloQuadro)

            Me.dcMsgCod = New DataColumn("MsgCod", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcMsgCod.MaxLength = 2
            Me.dcMsgCod.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcMsgCod)

            Me.dcMsgQuadro = New DataColumn("MsgQuadro", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcMsgQuadro.MaxLength = 4
            Me.Columns.Add(Me.dcMsgQuadro)

            Me.dcMsgTesto = New DataColumn("MsgTesto", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcMsgTesto.MaxLength = 150
            Me.Columns.Add(Me.dcMsgTesto)

            Me.dcRecIdx = New DataColumn("RecIdx", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRecIdx.MaxLength = 4
            Me.Columns.Add(Me.dcRecIdx)

            Me.dcFormPadre = New DataColumn("FormPadre", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFormPadre.MaxLength = 8
            Me.Columns.Add(Me.dcFormPadre)

            Me.dcTipoErrore = New DataColumn("TipoErrore", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcTipoErrore.MaxLength = 1
            Me.Columns.Add(Me.dcTipoErrore)

            Me.dcFormCNM = New DataColumn("FormCNM", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFormCNM.MaxLength = 8
            Me.Columns.Add(Me.dcFormCNM)

            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            ' Rows get identity values from an in-memory counter: the first row created gets 1,
            ' the next 2, and so on. Values are unique only within this table instance.
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(Me.dcSys_Identity)

            ' No default value is given. Because this column is part of the primary key below,
            ' each row must have it set before Add_760_099Row, or the add fails on a null key
            ' part.
            Me.dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSys_ProcessId)

            Me.dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcSys_UserNumber)

            ' The True argument makes this the table's primary key, which also makes all five
            ' columns non-nullable. Rows.Find in FindByKey depends on it, and it expects key
            ' values in this column order.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_099", New DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_ProcessId, Me.dcSys_UserNumber}, True))
        End Sub
#End Region

#Region " Public Property "
        ''' <summary>
        ''' Each column accessor returns a cached field. It is Nothing until InitClass or InitVars
        ''' has bound it, or when the column is missing from a schema-built table.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property

        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property

        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property

        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property

        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return Me.dcChiavePadre
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                Return Me.dcChiaveMov
            End Get
        End Property

        Public ReadOnly Property TitoloQuadroColumn() As DataColumn
            Get
                Return Me.dcTitoloQuadro
            End Get
        End Property

        Public ReadOnly Property MsgCodColumn() As DataColumn
            Get
                Return Me.dcMsgCod
            End Get
        End Property

        Public ReadOnly Property MsgQuadroColumn() As DataColumn
            Get
                Return Me.dcMsgQuadro
            End Get
        End Property

        Public ReadOnly Property MsgTestoColumn() As DataColumn
            Get
                Return Me.dcMsgTesto
            End Get
        End Property

        Public ReadOnly Property RecIdxColumn() As DataColumn
            Get
                Return Me.dcRecIdx
            End Get
        End Property

        Public ReadOnly Property FormPadreColumn() As DataColumn
            Get
                Return Me.dcFormPadre
            End Get
        End Property

        Public ReadOnly Property TipoErroreColumn() As DataColumn
            Get
                Return Me.dcTipoErrore
            End Get
        End Property

        Public ReadOnly Property FormCNMColumn() As DataColumn
            Get
                Return Me.dcFormCNM
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_ProcessIdColumn() As DataColumn
            Get
                Return Me.dcSys_ProcessId
            End Get
        End Property

        Public ReadOnly Property Sys_UserNumberColumn() As DataColumn
            Get
                Return Me.dcSys_UserNumber
            End Get
        End Property


        ''' <summary>
        ''' Counts every row in the collection, including rows marked Deleted that have not been
        ''' accepted yet.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property


        ''' <summary>
        ''' An index outside 0 to Count minus 1 throws IndexOutOfRangeException from the Rows
        ''' collection.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_099Row
            Get
                Return CType(Me.Rows(index), _760_099Row)
            End Get
        End Property
#End Region


#Region " Clone "
        Public Overrides Function Clone() As DataTable
            ' The base Clone copies the columns and constraints into a new table whose cached
            ' fields are still unset. InitVars binds them to the copy's columns, not to this
            ' table's.
            Dim cln As _760_099DataTable = CType(MyBase.Clone, _760_099DataTable)
            cln.InitVars()
            Return cln
        End Function
#End Region


#Region " New "
        Public Function New_760_099Row() As _760_099Row
            ' NewRow goes through NewRowFromBuilder, so the cast always succeeds. The row is
            ' detached and is not counted until Add_760_099Row. The identity counter has already
            ' advanced by then.
            Return CType(Me.NewRow(), _760_099Row)
        End Function
#End Region

#Region " Remove "
        Public Sub Remove_760_099Row(ByVal row As _760_099Row)
            ' Rows.Remove drops the row from the collection instead of marking it Deleted. An
            ' update driven by row states therefore sees no deletion for it. Use the row's Delete
            ' method when the deletion must be tracked.
            Me.Rows.Remove(row)
        End Sub
#End Region

#Region " Add "
        ''' <summary>
        ''' Throws if the row belongs to another table or is already added. Also throws if bridator key
        ''' duplicates an existing row or has a null part.
        ''' </summary>
        Public Sub Add_760_099Row(ByVal row As _760_099Row)
            ' The row should come from New_760_099Row on this same table and have all five key
            ' values set first.
            Me.Rows.Add(row)
        End Sub
#End Region

#Region " GetEnumerator "
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Yields rows as Object, so For Each with a _760_099Row variable casts each item.
            ' Changing Rows during the loop invalidates the enumerator.
            Return Me.Rows.GetEnumerator()
        End Function
#End Region

#Region " Find "
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_ProcessId As Integer, ByVal Sys_UserNumber As Integer) As _760_099Row
            ' The values must follow the key column order in the constraint. For example,
            ' FindByKey("A1", "X", "M1", 42, 7) returns the row whose five key columns hold those
            ' values, or Nothing when no row matches.
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_ProcessId, Sys_UserNumber}), _760_099Row)
        End Function
#End Region


#Region " NewRowFromBuilder , GetRowType "
        ''' <summary>
        ''' DataTable calls this factory whenever it creates a row, so every row in this table is a
        ''' _760_099Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_099Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            ' Tells the table which row type to use for typed arrays, keeping it in line with
            ' NewRowFromBuilder.
            Return GetType(_760_099Row)
        End Function
#End Region

    End Class

    ' DataRow Class
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_099Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        ''' <summary>
        ''' Cached owning table, so each property can reach the cached column objects without a cast
        ''' on every access.
        ''' </summary>
        Private dt760_099 As _760_099DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Me.Table is already set when the builder-based base constructor returns, so the
            ' typed cast here always finds this row's table.
            Me.dt760_099 = CType(Me.Table, _760_099DataTable)
        End Sub

#Region " Subtypes "
#End Region


#Region " Proprieta' "
        Public Property FLAG() As String
            Get
                ' The indexer reads the current value, which may be DBNull, and the column name.
                ' GetFieldString then decides what string to return for that value. Reading a
                ' Deleted row throws before GetFieldString is reached.
                Return Me.GetFieldString(CObj(Me(dt760_099.FLAGColumn)), dt760_099.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The current value, the new value and the column name all go to SetField. The
                ' column's MaxLength of 1 still applies to whatever string is finally stored.
                Me.SetField(CObj(Me(dt760_099.FLAGColumn)), Value, dt760_099.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(CObj(Me(dt760_099.DatVarColumn)), dt760_099.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(CObj(Me(dt760_099.DatVarColumn)), Value, dt760_099.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(CObj(Me(dt760_099.OraVarColumn)), dt760_099.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(CObj(Me(dt760_099.OraVarColumn)), Value, dt760_099.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(CObj(Me(dt760_099.FlagEditColumn)), dt760_099.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(CObj(Me(dt760_099.FlagEditColumn)), Value, dt760_099.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadre() As String
            Get
                Return Me.GetFieldString(CObj(Me(dt760_099.ChiavePadreColumn)), dt760_099.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(CObj(Me(dt760_099.ChiavePadreColumn)), Value, dt760_099.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(CObj(Me(dt760_099.ChiaveCustomColumn)), dt760_099.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(CObj(Me(dt760_099.ChiaveCustomColumn)), Value, dt760_099.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                Return Me.GetFieldString(CObj(Me(dt760_099.ChiaveMovColumn)), dt760_099.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(CObj(Me(dt760_099.ChiaveMovColumn)), Value, dt760_099.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        Public Property TitoloQuadro() As String
            Get
                Return Me.GetFieldString(CObj(Me(dt760_099.TitoloQuadroColumn)), dt760_099.TitoloQuadroColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(CObj(Me(dt760_099.TitoloQuadroColumn)), Value, dt760_099.TitoloQuadroColumn.ColumnName)
            End Set
        End Property

        Public Property MsgCod() As String
            Get
                Return Me.GetFieldString(CObj(Me(dt760_099.MsgCodColumn)), dt760_099.MsgCodColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(CObj(Me(dt760_099.MsgCodColumn)), Value, dt760_099.MsgCodColumn.ColumnName)
            End Set
        End Property

        Public Property MsgQuadro() As String
            Get
                Return Me.GetFieldString(CObj(Me(dt760_099.MsgQuadroColumn)), dt760_099.MsgQuadroColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(CObj(Me(dt760_099.MsgQuadroColumn)), Value, dt760_099.MsgQuadroColumn.ColumnName)
            End Set
        End Property

        Public Property MsgTesto() As String
            Get
                Return Me.GetFieldString(CObj(Me(dt760_099.MsgTestoColumn)), dt760_099.MsgTestoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(CObj(Me(dt760_099.MsgTestoColumn)), Value, dt760_099.MsgTestoColumn.ColumnName)
            End Set
        End Property

        Public Property RecIdx() As String
            Get
                Return Me.GetFieldString(CObj(Me(dt760_099.RecIdxColumn)), dt760_099.RecIdxColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(CObj(Me(dt760_099.RecIdxColumn)), Value, dt760_099.RecIdxColumn.ColumnName)
            End Set
        End Property

        Public Property FormPadre() As String
            Get
                Return Me.GetFieldString(CObj(Me(dt760_099.FormPadreColumn)), dt760_099.FormPadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(CObj(Me(dt760_099.FormPadreColumn)), Value, dt760_099.FormPadreColumn.ColumnName)
            End Set
        End Property

        Public Property TipoErrore() As String
            Get
                Return Me.GetFieldString(CObj(Me(dt760_099.TipoErroreColumn)), dt760_099.TipoErroreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(CObj(Me(dt760_099.TipoErroreColumn)), Value, dt760_099.TipoErroreColumn.ColumnName)
            End Set
        End Property

        Public Property FormCNM() As String
            Get
                Return Me.GetFieldString(CObj(Me(dt760_099.FormCNMColumn)), dt760_099.FormCNMColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(CObj(Me(dt760_099.FormCNMColumn)), Value, dt760_099.FormCNMColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Integer
            Get
                ' Same pattern as the string properties, using GetFieldInt. Because the column is
                ' AutoIncrement and non-nullable, a row made by New_760_099Row already holds its
                ' assigned number.
                Return Me.GetFieldInt(CObj(Me(dt760_099.Sys_IdentityColumn)), dt760_099.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                ' The setter can overwrite the generated identity value. Uniqueness here comes
                ' only from the counter, not from the key.
                Me.SetField(CObj(Me(dt760_099.Sys_IdentityColumn)), Value, dt760_099.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_ProcessId() As Integer
            Get
                ' Part of the primary key, so a row added to the table always holds a value here.
                Return Me.GetFieldInt(CObj(Me(dt760_099.Sys_ProcessIdColumn)), dt760_099.Sys_ProcessIdColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(CObj(Me(dt760_099.Sys_ProcessIdColumn)), Value, dt760_099.Sys_ProcessIdColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_UserNumber() As Integer
            Get
                ' Also a key column. Changing it on an added row re-checks the key and throws when
                ' another row already has the same five values.
                Return Me.GetFieldInt(CObj(Me(dt760_099.Sys_UserNumberColumn)), dt760_099.Sys_UserNumberColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(CObj(Me(dt760_099.Sys_UserNumberColumn)), Value, dt760_099.Sys_UserNumberColumn.ColumnName)
            End Set
        End Property

#End Region

    End Class

End Class
