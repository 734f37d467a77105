' Defines a typed ADO.NET DataSet that holds one table named "760_377" and a typed row class for
' it. The table declares its eight columns in InitClass and sets a five-column unique constraint
' as the primary key, which FindByKey depends on. InitVars caches each column in a field after the
' table's columns exist, so every path that builds or copies the table calls it. The row class
' reads and writes its fields through those cached columns. Deserialization rebuilds the schema
' from the stored "XmlSchema" string rather than calling InitClass.
Option Explicit On
Option Strict On

Imports System
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Runtime.Serialization
Imports System.Diagnostics
Imports System.ComponentModel
Imports System.IO
Imports System.Xml

''' <summary>
''' Typed container whose dt760_377 field must always point at the instance in Tables; InitClass,
''' InitVars and Clone each keep that pairing.
''' </summary>
<DebuggerStepThrough(), _
 Serializable()> _
 Public Class ds760_377
    Inherits DataSetBase

#Region " DataTables "
    Private dt760_377 As _760_377DataTable

#End Region


#Region " Constructors "
    Public Sub New()

        InitClass()

    End Sub

    ''' <summary>
    ''' Deserialization constructor: when a schema string is present, the table is rebuilt from the
    ''' schema; otherwise the default schema from InitClass is used.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)

        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)

        If Not strSchema Is Nothing Then

            Dim ds As DataSet = New DataSet

            ' The schema is parsed into a scratch DataSet first, so its name, constraint setting
            ' and columns can be copied across.
            ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))

            ' This table constructor copies only the name, so the table is added without columns;
            ' Merge below supplies them.
            If Not (ds.Tables("760_377") Is Nothing) Then Me.Tables.Add(New _760_377DataTable(ds.Tables("760_377")))

            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add creates the columns that the scratch DataSet has and this
            ' one lacks, in the table matched by name.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)

            ' Must follow Merge: before it the columns do not exist, and every cached column field
            ' would be Nothing.
            InitVars()

        Else

            InitClass()

        End If

        ' Reads the serialized row data into the tables built above, so the schema has to be in
        ' place first.
        GetSerializationData(info, context)

    End Sub

#End Region

    ''' <summary>
    ''' Reattaches the typed field to the table found by name; if no table "760_377" exists, the
    ''' field stays Nothing and the table's InitVars is skipped.
    ''' </summary>
    Friend Sub InitVars()

        dt760_377 = CType(Me.Tables("760_377"), _760_377DataTable)

        If Not dt760_377 Is Nothing Then dt760_377.InitVars()

    End Sub

    Private Sub InitClass()

        DataSetName = "ds760_377"
        EnforceConstraints = True

        'Tables
        dt760_377 = New _760_377DataTable()
        Tables.Add(dt760_377)

    End Sub

    ''' <summary>
    ''' Returning False keeps the Tables and Relations properties out of designer serialization; the
    ''' schema is rebuilt in code instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean

        Return False

    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean

        Return False

    End Function

    ''' <summary>
    ''' Exact type match only: a table whose type derives from objtype does not match. The first
    ''' matching table wins, and Nothing is returned when none matches.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase

        Dim dt As DataTable

        For Each dt In Tables
            If Equals(dt.GetType, objtype) Then
                Return CType(dt, DataTableBase)
            End If
        Next

        Return Nothing

    End Function

    Public ReadOnly Property _760_377() As _760_377DataTable
        Get
            Return dt760_377
        End Get
    End Property

#Region " Clone "
    ''' <summary>
    ''' The base clone gives a new instance with the same schema, but its typed field is not yet
    ''' bound, so InitVars runs before it is returned.
    ''' </summary>
    Public Overrides Function Clone() As DataSet

        Dim ds As ds760_377

        ds = CType(MyBase.Clone(), ds760_377)
        ds.InitVars()

        Return ds

    End Function

#End Region

    <DebuggerStepThrough()> Public Class _760_377DataTable
        Inherits DataTableBase
        Implements IEnumerable

        Private dcFLAG As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcNumRifTransf As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_ProcessId As DataColumn
        Private dcSys_UserNumber As DataColumn

        ''' <summary>
        ''' Builds the full column set; the values set after InitClass are members of DataTableBase.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_377")

            InitClass()

            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"

        End Sub

        ''' <summary>
        ''' Used only when rebuilding from a schema: it creates an empty table with the given name,
        ''' and the caller must add the columns and then call InitVars.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)

            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"

        End Sub

        ''' <summary>
        ''' Column lookups by name return Nothing for a missing column, so a property accessor fails
        ''' only when it is used, not here.
        ''' </summary>
        Friend Sub InitVars()

            dcFLAG = Columns("FLAG")
            dcChiavePadre = Columns("ChiavePadre")
            dcChiaveCustom = Columns("ChiaveCustom")
            dcChiaveMov = Columns("ChiaveMov")
            dcNumRifTransf = Columns("NumRifTransf")
            dcSys_Identity = Columns("Sys_Identity")
            dcSys_ProcessId = Columns("Sys_ProcessId")
            dcSys_UserNumber = Columns("Sys_UserNumber")

        End Sub

        ''' <summary>
        ''' String columns get MaxLength limits; for example, a FLAG value longer than one character
        ''' is rejected when it is assigned.
        ''' </summary>
        Private Sub InitClass()

            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            Columns.Add(dcFLAG)

            dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 4
            ' The three string key columns carry a "PK" extended property; Sys_ProcessId and
            ' Sys_UserNumber are in the key constraint below but are not marked this way.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadre)

            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveCustom)

            dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveMov)

            dcNumRifTransf = New DataColumn("NumRifTransf", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcNumRifTransf.MaxLength = 17
            Columns.Add(dcNumRifTransf)

            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = false
            ' Auto-increment from seed 1 with step 1 numbers new rows 1, 2, 3 and so on within
            ' this table; this column is not part of the key.
            dcSys_Identity.AutoIncrement = true
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)

            dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcSys_ProcessId)

            dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcSys_UserNumber)

            ' Passing True makes this constraint the table's PrimaryKey, which also disallows
            ' nulls in all five columns. Adding a row that repeats an existing five-value
            ' combination raises a ConstraintException while constraints are enforced.
            Constraints.Add(New UniqueConstraint("Uqc760_377", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcChiaveMov, dcSys_ProcessId, dcSys_UserNumber}, True))

        End Sub

        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return dcFLAG
            End Get
        End Property

        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return dcChiavePadre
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

        Public ReadOnly Property NumRifTransfColumn() As DataColumn
            Get
                Return dcNumRifTransf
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

        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at the given position; an index outside 0 to Count - 1 fails in the Rows
        ''' collection.
        ''' </summary>
        Default Public Overloads ReadOnly Property Item(ByVal index As Integer) As _760_377Row
            Get
                Return CType(Rows(index), _760_377Row)
            End Get
        End Property

#Region " Clone "
        ''' <summary>
        ''' As with the DataSet clone, the copied table must re-cache its own columns before the
        ''' typed accessors can be used.
        ''' </summary>
        Public Overrides Function Clone() As DataTable

            Dim dt As _760_377DataTable

            dt = CType(MyBase.Clone(), _760_377DataTable)
            dt.InitVars()

            Return dt

        End Function

#End Region

        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder below, so the cast always succeeds; the row stays
        ''' detached until it is passed to Add_760_377Row.
        ''' </summary>
        Public Function New_760_377Row() As _760_377Row

            Return CType(NewRow(), _760_377Row)

        End Function

        ''' <summary>
        ''' Rows.Remove detaches the row outright instead of marking it Deleted, so no deleted row
        ''' remains for a later update pass.
        ''' </summary>
        Public Sub Remove_760_377Row(ByVal row As _760_377Row)

            Rows.Remove(row)

        End Sub

        Public Sub Add_760_377Row(ByVal row As _760_377Row)

            Rows.Add(row)

        End Sub

        ''' <summary>
        ''' Enumerates the underlying DataRow objects; each one is a _760_377Row because of
        ''' NewRowFromBuilder.
        ''' </summary>
        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator

            Return Rows.GetEnumerator

        End Function

        ''' <summary>
        ''' The DataTable calls this for every new row, which is why all rows in this table are of
        ''' the typed row class.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As DataRow

            Return New _760_377Row(builder)

        End Function

        Protected Overrides Function GetRowType() As System.Type

            Return GetType(_760_377Row)

        End Function

        ''' <summary>
        ''' Argument order must match the constraint's column order: ChiavePadre, ChiaveCustom,
        ''' ChiaveMov, Sys_ProcessId, Sys_UserNumber. Returns Nothing when no row matches.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_ProcessId As Integer, ByVal Sys_UserNumber As Integer) As _760_377Row

            Return CType(Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_ProcessId, Sys_UserNumber}), _760_377Row)

        End Function

    End Class

    ''' <summary>
    ''' Typed wrapper whose properties read and write columns by way of the table's cached column
    ''' fields.
    ''' </summary>
    <DebuggerStepThrough()> Public Class _760_377Row
        Inherits DataRowBase

        Private dt760_377 As _760_377DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)

            MyBase.New(rb)

            ' The owning table is cached once at construction; the properties below depend on its
            ' InitVars having already run.
            dt760_377 = CType(Table, _760_377DataTable)

        End Sub

        Public Property FLAG() As String
            Get
                ' Reads go through the base class's GetFieldString or GetFieldInt and writes go
                ' through SetField, each given the column name; the other properties follow this
                ' same pattern.
                Return GetFieldString(Me(dt760_377.FLAGColumn), dt760_377.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)

                SetField(Me(dt760_377.FLAGColumn), Value, dt760_377.FLAGColumn.ColumnName)

            End Set
        End Property

        Public Property ChiavePadre() As String
            Get
                Return GetFieldString(Me(dt760_377.ChiavePadreColumn), dt760_377.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)

                SetField(Me(dt760_377.ChiavePadreColumn), Value, dt760_377.ChiavePadreColumn.ColumnName)

            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt760_377.ChiaveCustomColumn), dt760_377.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)

                SetField(Me(dt760_377.ChiaveCustomColumn), Value, dt760_377.ChiaveCustomColumn.ColumnName)

            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                Return GetFieldString(Me(dt760_377.ChiaveMovColumn), dt760_377.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)

                SetField(Me(dt760_377.ChiaveMovColumn), Value, dt760_377.ChiaveMovColumn.ColumnName)

            End Set
        End Property

        Public Property NumRifTransf() As String
            Get
                Return GetFieldString(Me(dt760_377.NumRifTransfColumn), dt760_377.NumRifTransfColumn.ColumnName)
            End Get
            Set(ByVal Value As String)

                SetField(Me(dt760_377.NumRifTransfColumn), Value, dt760_377.NumRifTransfColumn.ColumnName)

            End Set
        End Property

        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(dt760_377.Sys_IdentityColumn), dt760_377.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)

                SetField(Me(dt760_377.Sys_IdentityColumn), Value, dt760_377.Sys_IdentityColumn.ColumnName)

            End Set
        End Property

        Public Property Sys_ProcessId() As Integer
            Get
                Return GetFieldInt(Me(dt760_377.Sys_ProcessIdColumn), dt760_377.Sys_ProcessIdColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)

                SetField(Me(dt760_377.Sys_ProcessIdColumn), Value, dt760_377.Sys_ProcessIdColumn.ColumnName)

            End Set
        End Property

        Public Property Sys_UserNumber() As Integer
            Get
                Return GetFieldInt(Me(dt760_377.Sys_UserNumberColumn), dt760_377.Sys_UserNumberColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)

                SetField(Me(dt760_377.Sys_UserNumberColumn), Value, dt760_377.Sys_UserNumberColumn.ColumnName)

            End Set
        End Property

    End Class

End Class
