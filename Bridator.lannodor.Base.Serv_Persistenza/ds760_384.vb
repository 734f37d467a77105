' Defines a typed DataSet that holds one table, "760_384", whose rows expose each column as a
' typed property. The outer class either builds the table from scratch through InitClass or
' rebuilds it from a serialized schema. In both cases it caches the table in a field that the
' typed property and Clone return. The nested table class creates twelve columns, which are all
' strings except three Int32 ones. It makes four of them a composite primary key and has rows
' built as the typed row class. Each row keeps a reference to its table and reads and writes
' fields through the base-class helpers, using the table's cached column objects.
Imports System
Imports System.IO
Imports System.Data
Imports System.Xml
Imports System.ComponentModel
Imports System.Data.SqlTypes
Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), DebuggerStepThrough()> _
Public Class ds760_384
    Inherits DataSetBase

    ''' <summary>
    ''' Cached typed table. It is set by InitClass or InitVars and must be refreshed after anything
    ''' that replaces the Tables contents, or the _760_384 property returns a stale table.
    ''' </summary>
    Private dt760_384 As _760_384DataTable

    Public Sub New()

        InitClass()

    End Sub

    ''' <summary>
    ''' Deserialization path. Order matters here: the typed table is added empty, and then Merge
    ''' with MissingSchemaAction.Add fills in its columns from the schema. InitVars runs only after
    ''' that, so the column lookups find real columns.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)

        Dim strSchema As String = info.GetValue("XmlSchema", GetType(System.String))
        ' With no "XmlSchema" entry, the structure is rebuilt from code exactly as the public
        ' constructor does.
        If Not (strSchema Is Nothing) Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))
            ' The wrapping constructor copies only the table name, so the columns of the new typed
            ' table arrive through the Merge below.
            If (Not (ds.Tables("760_384")) Is Nothing) Then
                Me.Tables.Add(New _760_384DataTable(ds.Tables("760_384")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            InitVars()
        Else
            InitClass()
        End If
        ' Loads the serialized row data into the tables prepared above.
        Me.GetSerializationData(info, context)

    End Sub

    ''' <summary>
    ''' Rebinds the cached table and, through it, every cached column after the tables were built by
    ''' something other than InitClass. If no "760_384" table exists, the field becomes Nothing and
    ''' the column fields are left untouched.
    ''' </summary>
    Friend Sub InitVars()

        dt760_384 = CType(Tables("760_384"), _760_384DataTable)
        If Not (dt760_384 Is Nothing) Then
            dt760_384.InitVars()
        End If

    End Sub

    ''' <summary>
    ''' Builds the structure directly. EnforceConstraints is True, so the table's composite key is
    ''' checked on every row add and change.
    ''' </summary>
    Private Sub InitClass()

        Me.DataSetName = "ds760_384"
        Me.EnforceConstraints = True

        dt760_384 = New _760_384DataTable
        Me.Tables.Add(dt760_384)

    End Sub

    ''' <summary>
    ''' Returning False keeps the component serializer from writing out Tables, because the
    ''' constructors rebuild them.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean

        Return False

    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean

        Return False

    End Function

    ''' <summary>
    ''' Compares exact runtime types, so a table of a derived class does not match its base type. It
    ''' returns the first match, or Nothing when no table has that type.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        For Each dt As DataTable In Tables
            If Object.Equals(dt.GetType, objtype) Then
                Return dt
            End If
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _760_384() As _760_384DataTable
        Get
            Return Me.dt760_384
        End Get
    End Property

    ''' <summary>
    ''' The base Clone copies the structure only. InitVars then points the clone's cached field at
    ''' its own table instead of leaving it unset.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet

        Dim dataSet As ds760_384 = CType(MyBase.Clone(), ds760_384)
        dataSet.InitVars()
        Return dataSet

    End Function

    ''' <summary>
    ''' Typed table. The columns are created in InitClass and cached in fields, so the row
    ''' properties can reach them without a name lookup per access.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _760_384DataTable

        Inherits DataTableBase
        Implements IEnumerable

        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcCodice As DataColumn
        Private dcDescr As DataColumn
        Private dcNorma As DataColumn
        Private dcManuale As DataColumn
        Private dcDataVar As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_ProcessId As DataColumn
        Private dcSys_UserNumber As DataColumn

        ''' <summary>
        ''' Used for a fresh table: the columns come from InitClass. The assignments that follow set
        ''' fixed values on the base table class and are the same in both constructors.
        ''' </summary>
        Friend Sub New()

            MyBase.New("760_384")
            InitClass()
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"

        End Sub


        ''' <summary>
        ''' Used only on the deserialization path. It does not call InitClass, so the columns must
        ''' be added afterwards and then bound with InitVars.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)

            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"

        End Sub

        ''' <summary>
        ''' Looks each column up by name. A column missing from the collection leaves its field
        ''' Nothing, and any row property that uses that field then fails.
        ''' </summary>
        Friend Sub InitVars()

            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcCodice = MyBase.Columns("Codice")
            dcDescr = MyBase.Columns("Descr")
            dcNorma = MyBase.Columns("Norma")
            dcManuale = MyBase.Columns("Manuale")
            dcDataVar = MyBase.Columns("DataVar")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_ProcessId = MyBase.Columns("Sys_ProcessId")
            dcSys_UserNumber = MyBase.Columns("Sys_UserNumber")

        End Sub

        Private Sub InitClass()

            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' The MaxLength values cap the string length. For example, setting a 61-character
            ' Descr is rejected by the column instead of being truncated.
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

            dcCodice = New DataColumn("Codice", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodice.MaxLength = 3
            ' The "PK" marker is only stored as an extended property for other code to read. It
            ' has no effect on the DataTable itself.
            dcCodice.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcCodice)

            dcDescr = New DataColumn("Descr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDescr.MaxLength = 60
            MyBase.Columns.Add(dcDescr)

            dcNorma = New DataColumn("Norma", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcNorma.MaxLength = 40
            MyBase.Columns.Add(dcNorma)

            dcManuale = New DataColumn("Manuale", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcManuale.MaxLength = 1
            MyBase.Columns.Add(dcManuale)

            dcDataVar = New DataColumn("DataVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDataVar.MaxLength = 8
            MyBase.Columns.Add(dcDataVar)

            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            ' Each new row gets the next value: the first gets 1, the second 2, and so on. This
            ' keeps rows with the same Codice distinct under the composite key.
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)

            dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSys_ProcessId)

            dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSys_UserNumber)

            ' The True argument makes these four columns the table's primary key, in this order,
            ' and Rows.Find in FindByKey depends on that. For example, two rows with Codice "A01"
            ' can coexist when their Sys_Identity values differ.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_384", New DataColumn() {dcCodice, dcSys_Identity, dcSys_ProcessId, dcSys_UserNumber}, True))

        End Sub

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

        Public ReadOnly Property CodiceColumn() As DataColumn
            Get
                Return dcCodice
            End Get
        End Property

        Public ReadOnly Property DescrColumn() As DataColumn
            Get
                Return dcDescr
            End Get
        End Property

        Public ReadOnly Property NormaColumn() As DataColumn
            Get
                Return dcNorma
            End Get
        End Property

        Public ReadOnly Property ManualeColumn() As DataColumn
            Get
                Return dcManuale
            End Get
        End Property

        Public ReadOnly Property DataVarColumn() As DataColumn
            Get
                Return dcDataVar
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
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The cast holds because every row is built by NewRowFromBuilder. An index outside 0 to
        ''' Count - 1 throws from the Rows collection.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_384Row
            Get
                Return CType(Rows(index), _760_384Row)
            End Get
        End Property

        ''' <summary>
        ''' Re-caches the column fields on the copy, which would otherwise still be unset or point
        ''' at the source table's columns.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable

            Dim dataTable As _760_384DataTable = CType(MyBase.Clone(), _760_384DataTable)
            dataTable.InitVars()
            Return dataTable

        End Function

        ''' <summary>
        ''' The row comes back detached: its fields can be set, but it is not in Rows and is not
        ''' key-checked until Add_760_384Row is called.
        ''' </summary>
        Public Function New_760_384Row() As _760_384Row

            Return CType(Me.NewRow, _760_384Row)

        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out completely rather than marking it Deleted, so no pending
        ''' delete remains for a later update.
        ''' </summary>
        Public Sub Remove_760_384Row(ByVal row As _760_384Row)

            Rows.Remove(row)

        End Sub

        ''' <summary>
        ''' Adding triggers the primary-key check. A duplicate of all four key values, or Nothing in
        ''' any of them, throws, and the row is not added.
        ''' </summary>
        Public Sub Add_760_384Row(ByVal row As _760_384Row)

            Rows.Add(row)

        End Sub


        ''' <summary>
        ''' Enumerates the rows typed as Object. Callers cast each one to _760_384Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator

            Return Me.Rows.GetEnumerator()

        End Function

        ''' <summary>
        ''' The DataTable calls this for every new row. This makes all rows in this table
        ''' _760_384Row instances.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow

            Return New _760_384Row(builder)

        End Function

        Protected Overrides Function GetRowType() As System.Type

            Return GetType(_760_384Row)

        End Function

        ''' <summary>
        ''' The arguments must follow the key's column order (Codice, Sys_Identity, Sys_ProcessId,
        ''' Sys_UserNumber). When no row matches, the result is Nothing.
        ''' </summary>
        Public Function FindByKey(ByVal Codice As String, ByVal Sys_Identity As Int32, ByVal Sys_ProcessId As Int32, ByVal Sys_UserNumber As Int32) As _760_384Row

            Return CType(Rows.Find(New Object() {Codice, Sys_Identity, Sys_ProcessId, Sys_UserNumber}), _760_384Row)

        End Function

    End Class

    ''' <summary>
    ''' Typed row. Every property passes the current value, read through the cached column, together
    ''' with the column name to the base-class get and set helpers.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _760_384Row
        Inherits DataRowBase

        Private dt760_384 As _760_384DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)

            MyBase.New(rb)
            ' Rows only come from this table's builder, so the cast holds, and the row keeps
            ' bridator table for the column lookups in the properties.
            Me.dt760_384 = CType(Me.Table, _760_384DataTable)

        End Sub

        Public Property FLAG() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_384.FLAGColumn), Me.dt760_384.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_384.FLAGColumn), Value, Me.dt760_384.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_384.DatVarColumn), Me.dt760_384.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_384.DatVarColumn), Value, Me.dt760_384.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_384.OraVarColumn), Me.dt760_384.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_384.OraVarColumn), Value, Me.dt760_384.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_384.FlagEditColumn), Me.dt760_384.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_384.FlagEditColumn), Value, Me.dt760_384.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property Codice() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_384.CodiceColumn), Me.dt760_384.CodiceColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_384.CodiceColumn), Value, Me.dt760_384.CodiceColumn.ColumnName)
            End Set
        End Property

        Public Property Descr() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_384.DescrColumn), Me.dt760_384.DescrColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_384.DescrColumn), Value, Me.dt760_384.DescrColumn.ColumnName)
            End Set
        End Property

        Public Property Norma() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_384.NormaColumn), Me.dt760_384.NormaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_384.NormaColumn), Value, Me.dt760_384.NormaColumn.ColumnName)
            End Set
        End Property

        Public Property Manuale() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_384.ManualeColumn), Me.dt760_384.ManualeColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_384.ManualeColumn), Value, Me.dt760_384.ManualeColumn.ColumnName)
            End Set
        End Property

        Public Property DataVar() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_384.DataVarColumn), Me.dt760_384.DataVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_384.DataVarColumn), Value, Me.dt760_384.DataVarColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Normally left to the auto-increment. Assigning a value that is already used together
        ''' with the same other key values breaks the table's key constraint.
        ''' </summary>
        Public Property Sys_Identity() As Int32
            Get
                Return MyBase.GetFieldInt(Me(Me.dt760_384.Sys_IdentityColumn), Me.dt760_384.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                SetField(Me(Me.dt760_384.Sys_IdentityColumn), Value, Me.dt760_384.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_ProcessId() As Int32
            Get
                Return MyBase.GetFieldInt(Me(Me.dt760_384.Sys_ProcessIdColumn), Me.dt760_384.Sys_ProcessIdColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                SetField(Me(Me.dt760_384.Sys_ProcessIdColumn), Value, Me.dt760_384.Sys_ProcessIdColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_UserNumber() As Int32
            Get
                Return MyBase.GetFieldInt(Me(Me.dt760_384.Sys_UserNumberColumn), Me.dt760_384.Sys_UserNumberColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                SetField(Me(Me.dt760_384.Sys_UserNumberColumn), Value, Me.dt760_384.Sys_UserNumberColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
