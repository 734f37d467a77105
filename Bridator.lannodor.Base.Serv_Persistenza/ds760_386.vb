' Defines a typed DataSet that holds one table, "760_386", whose nine columns are built in code,
' plus a typed row class over them. The table is built either from scratch through InitClass, or
' on deserialization from an XML schema string followed by a merge. In both paths the typed field
' dt760_386 and the table's column fields must be bound before any row accessor is used. The table
' creates its rows through NewRowFromBuilder, so rows it makes are _760_386Row instances. Each row
' caches its owning table and reads and writes values through the base class helpers, passing the
' column name.
Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), System.Diagnostics.DebuggerStepThrough()> Public Class ds760_386
    Inherits DataSetBase

    ''' <summary>
    ''' Set by InitClass or InitVars and exposed by the _760_386 property; it is Nothing when the
    ''' DataSet holds no table named "760_386".
    ''' </summary>
    Private dt760_386 As _760_386DataTable

    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Rebuilds the DataSet from the "XmlSchema" entry of the serialized data rather than from
    ''' InitClass, so the columns come from the schema.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()

        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))
        If strSchema IsNot Nothing Then
            Dim ds As New DataSet
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' Only this table is created as the typed subclass; any other table in the schema is
            ' added later by Merge as a plain DataTable.
            If ds.Tables("760_386") IsNot Nothing Then _
                Me.Tables.Add(New _760_386DataTable(ds.Tables("760_386")))

            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints

            ' The typed table was created without columns, so MissingSchemaAction.Add is what
            ' copies the schema's columns and constraints into it before the data arrives.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must run after Merge: before it the columns do not exist yet, and every column field
            ' would stay Nothing.
            InitVars()
        Else
            InitClass()
        End If

        ' Runs last, once the table and its column fields are in place.
        GetSerializationData(info, context)

    End Sub

    ''' <summary>
    ''' Looks the table up by name, so a DataSet without "760_386" leaves dt760_386 Nothing and
    ''' skips the column binding.
    ''' </summary>
    Friend Sub InitVars()
        dt760_386 = CType(Tables("760_386"), _760_386DataTable)
        If Not dt760_386 Is Nothing Then dt760_386.InitVars()
    End Sub

    Private Sub InitClass()
        ' Builds the from-scratch shape: one typed table with its columns and key, and constraint
        ' checking on.
        DataSetName = "ds760_386"
        EnforceConstraints = True


        dt760_386 = New _760_386DataTable
        Tables.Add(dt760_386)

    End Sub

    ''' <summary>
    ''' Returning False keeps the Tables collection out of designer serialization; the table is
    ''' rebuilt by InitClass or by the schema constructor instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Compares exact runtime types, so a base type does not match: GetType(_760_386DataTable)
    ''' returns the table, while GetType(DataTableBase) returns Nothing.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        For Each dt As DataTable In Tables
            If dt.GetType.Equals(objtype) Then Return CType(dt, DataTableBase)
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _760_386() As _760_386DataTable
        Get
            Return dt760_386
        End Get
    End Property


    ''' <summary>
    ''' The clone's typed field must be rebound to the clone's own table; otherwise it would not
    ''' refer to the table the clone actually holds.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim clone1 As ds760_386 = CType(MyBase.Clone(), ds760_386)
        clone1.InitVars()

        Return clone1
    End Function


    <System.Diagnostics.DebuggerStepThrough()> Public Class _760_386DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        Private dcFLAG As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcAliCampione As DataColumn
        Private dcImpCampione As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_ProcessId As DataColumn
        Private dcSys_UserNumber As DataColumn

        ''' <summary>
        ''' Builds the columns itself; the table name "760_386" is the one InitVars and the
        ''' deserialization path look up.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_386")
            InitClass()
            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Copies only the table name from the given table and creates no columns; the columns must
        ''' arrive through a schema merge, followed by InitVars.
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
        ''' Binds the column fields by name. A column missing from the table leaves bridator field
        ''' Nothing, and the row accessors for it then fail.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = Columns("FLAG")
            dcChiavePadre = Columns("ChiavePadre")
            dcChiaveCustom = Columns("ChiaveCustom")
            dcChiaveMov = Columns("ChiaveMov")
            dcAliCampione = Columns("AliCampione")
            dcImpCampione = Columns("ImpCampione")
            dcSys_Identity = Columns("Sys_Identity")
            dcSys_ProcessId = Columns("Sys_ProcessId")
            dcSys_UserNumber = Columns("Sys_UserNumber")
        End Sub

        Private Sub InitClass()
            ' Assigning a value longer than MaxLength raises an ArgumentException, so FLAG accepts
            ' "A" but rejects "AB".
            dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            Columns.Add(dcFLAG)

            dcChiavePadre = New DataColumn("ChiavePadre", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 4
            ' The "PK" marker is set on ChiavePadre, ChiaveCustom and ChiaveMov only, while the
            ' unique constraint built below also covers Sys_ProcessId and Sys_UserNumber.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadre)

            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveCustom)

            dcChiaveMov = New DataColumn("ChiaveMov", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveMov)

            dcAliCampione = New DataColumn("AliCampione", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAliCampione.MaxLength = 6
            Columns.Add(dcAliCampione)

            dcImpCampione = New DataColumn("ImpCampione", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcImpCampione)

            ' Rows created by this table get 1, 2, 3 and so on in turn; the column cannot be left
            ' null.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)

            dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(Int32), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcSys_ProcessId)

            dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(Int32), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcSys_UserNumber)

            ' Passing True makes this constraint the primary key. Bridator five columns therefore
            ' disallow nulls, and the constraint is what FindByKey searches.
            Constraints.Add(New UniqueConstraint("Uqc760_386", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcChiaveMov, dcSys_ProcessId, dcSys_UserNumber}, True))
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

        Public ReadOnly Property AliCampioneColumn() As DataColumn
            Get
                Return dcAliCampione
            End Get
        End Property

        Public ReadOnly Property ImpCampioneColumn() As DataColumn
            Get
                Return dcImpCampione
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
        ''' Counts every row in the collection, including rows marked Deleted that have not yet been
        ''' accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' An index outside 0 to Count - 1 raises an IndexOutOfRangeException from the Rows
        ''' collection.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_386Row
            Get
                Return CType(Rows(index), _760_386Row)
            End Get
        End Property

        ''' <summary>
        ''' Same need as DataSet.Clone: the clone's column fields must point at the clone's own
        ''' columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim clone1 As _760_386DataTable = CType(MyBase.Clone(), _760_386DataTable)
            clone1.InitVars()
            Return clone1
        End Function


        ''' <summary>
        ''' The cast holds because NewRowFromBuilder creates _760_386Row instances; the new row
        ''' stays detached until Add_760_386Row.
        ''' </summary>
        Public Function New_760_386Row() As _760_386Row
            Return CType(NewRow(), _760_386Row)
        End Function


        ''' <summary>
        ''' Removes the row outright instead of marking it Deleted, so no deletion is left in the
        ''' table's change tracking.
        ''' </summary>
        Public Sub Remove_760_386Row(ByVal row As _760_386Row)
            Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding checks the five-column key: a duplicate raises ConstraintException, and a null
        ''' key value raises NoNullAllowedException.
        ''' </summary>
        Public Sub Add_760_386Row(ByVal row As _760_386Row)
            Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Yields the rows as Object, so For Each callers must cast each item to _760_386Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' NewRow, and with it New_760_386Row, depends on this override to produce typed rows.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_386Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_386Row)
        End Function

        ''' <summary>
        ''' The values must follow the constraint's column order: ChiavePadre, ChiaveCustom,
        ''' ChiaveMov, Sys_ProcessId, Sys_UserNumber. The result is Nothing when no row matches.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_ProcessId As Integer, ByVal Sys_UserNumber As Integer) As _760_386Row
            Return CType(Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_ProcessId, Sys_UserNumber}), _760_386Row)
        End Function
    End Class

    <System.Diagnostics.DebuggerStepThrough()> Public Class _760_386Row
        Inherits DataRowBase

        Private dt760_386 As _760_386DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Caches the owning table so the accessors can reach bridator column fields.
            Me.dt760_386 = CType(Me.Table, _760_386DataTable)
        End Sub

        ''' <summary>
        ''' Each accessor reaches its column through the cached table's column field, so it needs
        ''' InitClass or InitVars to have run on that table.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(dt760_386.FLAGColumn), dt760_386.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_386.FLAGColumn), Value, dt760_386.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadre() As String
            Get
                Return GetFieldString(Me(dt760_386.ChiavePadreColumn), dt760_386.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_386.ChiavePadreColumn), Value, dt760_386.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt760_386.ChiaveCustomColumn), dt760_386.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_386.ChiaveCustomColumn), Value, dt760_386.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                Return GetFieldString(Me(dt760_386.ChiaveMovColumn), dt760_386.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_386.ChiaveMovColumn), Value, dt760_386.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        Public Property AliCampione() As String
            Get
                Return GetFieldString(Me(dt760_386.AliCampioneColumn), dt760_386.AliCampioneColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_386.AliCampioneColumn), Value, dt760_386.AliCampioneColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This default form passes False for the last helper argument; use the overload below to
        ''' pass True.
        ''' </summary>
        Public Property ImpCampione() As Int64
            Get
                Return GetFieldlong(Me(dt760_386.ImpCampioneColumn), dt760_386.ImpCampioneColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_386.ImpCampioneColumn), Value, dt760_386.ImpCampioneColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same read as ImpCampione, but the caller chooses the third argument handed to
        ''' GetFieldlong.
        ''' </summary>
        Public ReadOnly Property ImpCampione(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_386.ImpCampioneColumn), dt760_386.ImpCampioneColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The setter overrides the value the auto-increment assigned, and the new value still
        ''' counts toward the key check only through the column constraint, not the five-column key.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(dt760_386.Sys_IdentityColumn), dt760_386.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dt760_386.Sys_IdentityColumn), Value, dt760_386.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_ProcessId() As Integer
            Get
                Return GetFieldInt(Me(dt760_386.Sys_ProcessIdColumn), dt760_386.Sys_ProcessIdColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dt760_386.Sys_ProcessIdColumn), Value, dt760_386.Sys_ProcessIdColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_UserNumber() As Integer
            Get
                Return GetFieldInt(Me(dt760_386.Sys_UserNumberColumn), dt760_386.Sys_UserNumberColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dt760_386.Sys_UserNumberColumn), Value, dt760_386.Sys_UserNumberColumn.ColumnName)
            End Set
        End Property
    End Class
End Class
