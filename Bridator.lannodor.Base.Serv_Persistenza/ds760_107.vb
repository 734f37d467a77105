' Defines a typed dataset that holds one table, "760_107", whose twelve columns are built in code
' with string length limits, two non-null integers and a five-column primary key. The outer
' dataset either builds the table from code or, on deserialization, rebuilds it from an XML schema
' string and then calls InitVars to bind its typed field. The table class keeps one field per
' column. Its own InitVars rebinds those fields by name whenever the columns come from a schema or
' a clone rather than from InitClass. Rows read and write each column through the base-class
' helpers GetFieldString, GetFieldInt and SetField, finding columns through the table they belong
' to.
Imports System.Runtime.Serialization
Imports System.Collections
Imports System.Data
Imports System.Data.SqlTypes
Imports System.IO
Imports System.Xml
Imports Bridator.Framework.Base.Serv_Defbase

''' <summary>
''' DebuggerStepThrough makes the debugger step over this class's code; Serializable goes with the
''' protected constructor below, which runtime serialization calls to rebuild an instance.
''' </summary>
<DebuggerStepThrough()> _
<Serializable()> _
Public Class ds760_107
    Inherits DataSetBase

    ''' <summary>
    ''' Typed handle to the single table, set by InitClass or InitVars and returned by the _760_107
    ''' property; it must be rebound whenever the Tables collection is rebuilt.
    ''' </summary>
    Private dt760_107 As _760_107DataTable

    ' Costruttore
    Public Sub New()
        MyBase.New()
        ' Builds the table and its columns from code; no schema is read on this path.
        InitClass()
    End Sub

    ' Costruttore
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' No table exists yet at this point; either the schema branch or InitClass below adds one.
        MyBase.New()

        ' prima recupera lo schema
        Dim data As String = CStr(info.GetValue("XmlSchema", GetType(String)))
        ' When a schema string is stored under XmlSchema, the columns come from that schema and
        ' InitClass is skipped, so the serialized schema rather than this code decides the
        ' columns.
        If data Is Nothing = False Then
            Dim ds As New DataSet()
            ' Only the schema is read into a scratch DataSet, so it carries tables and columns but
            ' no rows.
            ds.ReadXmlSchema(New XmlTextReader(New StringReader(data)))

            ' Only a table named 760_107 is wrapped in the typed class; the name must match the
            ' one InitVars looks up.
            If ds.Tables("760_107") Is Nothing = False Then
                ' The wrapping constructor adds no columns, so this table has none until the Merge
                ' below copies them in.
                Me.Tables.Add(New _760_107DataTable(ds.Tables("760_107")))
            End If

            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add copies the scratch dataset's columns and
            ' constraints into tables matched by name; any other table in the schema is added as a
            ' plain DataTable.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must run after Merge, because the typed column fields can only be bound once the
            ' columns exist.
            InitVars()
        Else
            ' No schema was stored, so the table is built from code as in the public constructor.
            InitClass()
        End If

        ' Called only after the tables are in place on either branch.
        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds dt760_107 to the table named 760_107. If there is none, the field becomes Nothing
    ''' and the table's own InitVars is skipped; if that table is a plain DataTable, the CType
    ''' throws.
    ''' </summary>
    Friend Sub InitVars()
        Me.dt760_107 = CType(Me.Tables("760_107"), _760_107DataTable)
        If Me.dt760_107 Is Nothing = False Then
            dt760_107.InitVars()
        End If
    End Sub


    Private Sub InitClass()
        Me.DataSetName = "ds760_107"
        ' With EnforceConstraints True, the primary key and non-null rules are checked as rows are
        ' added or changed.
        Me.EnforceConstraints = True

        ' tabelle
        dt760_107 = New _760_107DataTable()
        ' Added after its columns exist, because the table's constructor already ran its
        ' InitClass.
        Me.Tables.Add(dt760_107)
    End Sub

    ' Override del metodo di serializzazione
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False here and in ShouldSerializeRelations keeps the Tables and Relations
        ' properties out of designer serialization; the tables are rebuilt by code instead.
        Return False
    End Function

    ' Override del metodo di serializzazione
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ' Funzione per trovare una tabella a partire dal suo tipo
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim dt As DataTable
        For Each dt In Me.Tables
            ' Is compares the exact runtime type, so a table whose type only derives from objtype
            ' is not matched; the CType throws if the match does not derive from DataTableBase.
            If dt.GetType() Is objtype Then
                Return CType(dt, DataTableBase)
            End If
        Next
        ' No table of that exact type exists.
        Return Nothing
    End Function

    ' Proprietà DataTable 
    Public ReadOnly Property _760_107() As _760_107DataTable
        Get
            ' Nothing when a deserialized schema had no 760_107 table.
            Return dt760_107
        End Get
    End Property

    ' funzioni di servizio
    Public Overrides Function Clone() As DataSet
        ' MyBase.Clone yields a new ds760_107 with the schema copied but no rows.
        Dim copy As ds760_107 = CType(MyBase.Clone(), ds760_107)
        ' Points the copy's field at the copy's own table, so its _760_107 property does not
        ' return this dataset's table.
        copy.InitVars()
        Return copy
    End Function

    ''' <summary>
    ''' Typed table. Both constructors set the same five base-class properties and differ only in
    ''' whether InitClass builds the columns.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _760_107DataTable
        Inherits DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' One field per column, bound by InitClass when the columns are built from code, or by
        ''' InitVars after a schema merge or a clone; the row properties reach them through the
        ''' ...Column properties.
        ''' </summary>
        Private dcFLAG, dcDatVar, dcOraVar, dcFlagEdit, dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcCodFis1, dcCodFis2, dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        Friend Sub New()
            ' The name 760_107 is what the dataset's InitVars and the schema branch look up.
            MyBase.New("760_107")
            InitClass()
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Builds no columns, unlike the other constructor. Bridator column fields stay Nothing until
        ''' InitVars runs after the schema has been merged. Keep the settings below in step with the
        ''' other constructor.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            ' The name comes from the schema table, which the caller has already checked to be
            ' 760_107.
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Binds each field by column name; a column missing from a merged schema leaves its field
        ''' Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcCodFis1 = MyBase.Columns("CodFis1")
            Me.dcCodFis2 = MyBase.Columns("CodFis2")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        Private Sub InitClass()
            ' A string column with MaxLength rejects a longer value with an exception, so FLAG
            ' accepts "A" but not "AB".
            Me.dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)

            Me.dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)

            Me.dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)

            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)

            Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(String), Nothing, MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            ' The three columns ChiavePadreDic, ChiavePadreCustom and ChiaveCustom carry the PK
            ' extended property; Sys_NumArc and Sys_Identity join them in the key constraint at
            ' the end without this mark.
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreDic)

            Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(String), Nothing, MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreCustom)

            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)

            Me.dcCodFis1 = New DataColumn("CodFis1", GetType(String), Nothing, MappingType.Element)
            ' CodFis1 holds up to 16 characters and CodFis2 up to 11; neither is part of the key.
            Me.dcCodFis1.MaxLength = 16
            MyBase.Columns.Add(dcCodFis1)

            Me.dcCodFis2 = New DataColumn("CodFis2", GetType(String), Nothing, MappingType.Element)
            Me.dcCodFis2.MaxLength = 11
            MyBase.Columns.Add(dcCodFis2)

            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)

            ' Auto-numbered from seed 1 in steps of 1, so the first row created gets 1 and the
            ' next gets 2; the generated value satisfies AllowDBNull False.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)

            ' Sys_NumDic has no default, so it must be set before Add_760_107Row, or the add fails
            ' with a null-value error.
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)

            ' The final True makes this unique constraint the table's primary key, which Rows.Find
            ' in FindByKey relies on; the column order here is FindByKey's argument order. Because
            ' Sys_Identity is auto-numbered, two rows with the same four string keys still differ.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_107", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
        End Sub

        ''' <summary>
        ''' The column accessors return the bound fields, so they are Nothing until InitClass or
        ''' InitVars has run.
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
        Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
            Get
                Return Me.dcChiavePadreDic
            End Get
        End Property
        Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
            Get
                Return Me.dcChiavePadreCustom
            End Get
        End Property
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property
        Public ReadOnly Property CodFis1Column() As DataColumn
            Get
                Return Me.dcCodFis1
            End Get
        End Property
        Public ReadOnly Property CodFis2Column() As DataColumn
            Get
                Return Me.dcCodFis2
            End Get
        End Property
        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property
        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property

        ''' <summary>
        ''' Count and the default Item read the Rows collection directly; Item throws for an index
        ''' outside 0 to Count - 1.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_107Row
            Get
                Return CType(Me.Rows(index), _760_107Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            ' The base clone copies columns and constraints but no rows; InitVars then points the
            ' fields at the copy's own columns.
            Dim copy As _760_107DataTable = CType(MyBase.Clone(), _760_107DataTable)
            copy.InitVars()
            Return copy
        End Function

        Public Function New_760_107Row() As _760_107Row
            ' NewRow goes through NewRowFromBuilder, so the cast always succeeds; the row stays
            ' detached until Add_760_107Row.
            Return CType(Me.NewRow(), _760_107Row)
        End Function


        Public Sub Remove_760_107Row(ByVal row As _760_107Row)
            ' Rows.Remove takes the row out of the collection at once, rather than marking it
            ' Deleted as DataRow.Delete would.
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_760_107Row(ByVal row As _760_107Row)
            ' Adding checks the primary key and the non-null Sys_NumDic; a row that repeats all
            ' five key values of an existing row throws a constraint exception.
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            ' Enumerates the Rows collection, so For Each yields the typed rows as Object.
            Return Me.Rows.GetEnumerator()
        End Function


        ' Override del metodo CreaRiga
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Every row this table creates is a _760_107Row, which the casts in Item,
            ' New_760_107Row and FindByKey rely on.
            Return New _760_107Row(builder)
        End Function


        ' Override del metodo GetRowType
        Protected Overrides Function GetRowType() As System.Type
            ' Tells DataTable which row class to use when it builds row arrays.
            Return GetType(_760_107Row)
        End Function


        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_107Row
            ' Example: FindByKey("A", "B", "C", "D", 1) builds the key array in primary-key order
            ' and returns the row holding all five values, or Nothing if no row does.
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_107Row)
        End Function


    End Class


    ''' <summary>
    ''' Typed row; each property passes the current cell value and the column name to the base-class
    ''' helpers.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _760_107Row
        Inherits DataRowBase

        ''' <summary>
        ''' Cached from Me.Table when the row is built, so the accessors use the columns of the
        ''' table that created the row.
        ''' </summary>
        Private dt760_107 As _760_107DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt760_107 = CType(Me.Table, _760_107DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                ' The raw cell passed here may be DBNull, and GetFieldString decides what is
                ' returned for it.
                Return GetFieldString(Me(dt760_107.FLAGColumn), dt760_107.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' SetField receives the current cell value together with the new value and the
                ' column name.
                Me.SetField(Me(dt760_107.FLAGColumn), value, dt760_107.FLAGColumn.ColumnName)
            End Set
        End Property
        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt760_107.DatVarColumn), dt760_107.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_107.DatVarColumn), value, dt760_107.DatVarColumn.ColumnName)
            End Set
        End Property
        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt760_107.OraVarColumn), dt760_107.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_107.OraVarColumn), value, dt760_107.OraVarColumn.ColumnName)
            End Set
        End Property
        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt760_107.FlagEditColumn), dt760_107.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_107.FlagEditColumn), value, dt760_107.FlagEditColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(Me(dt760_107.ChiavePadreDicColumn), dt760_107.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_107.ChiavePadreDicColumn), value, dt760_107.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Me(dt760_107.ChiavePadreCustomColumn), dt760_107.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_107.ChiavePadreCustomColumn), value, dt760_107.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt760_107.ChiaveCustomColumn), dt760_107.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_107.ChiaveCustomColumn), value, dt760_107.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        Public Property CodFis1() As String
            Get
                Return GetFieldString(Me(dt760_107.CodFis1Column), dt760_107.CodFis1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_107.CodFis1Column), value, dt760_107.CodFis1Column.ColumnName)
            End Set
        End Property
        Public Property CodFis2() As String
            Get
                Return GetFieldString(Me(dt760_107.CodFis2Column), dt760_107.CodFis2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_107.CodFis2Column), value, dt760_107.CodFis2Column.ColumnName)
            End Set
        End Property
        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt760_107.Sys_NumArcColumn), dt760_107.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_107.Sys_NumArcColumn), value, dt760_107.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_Identity() As Integer
            Get
                ' Sys_Identity is auto-numbered and non-null, so GetFieldInt always finds a value
                ' here for a row created by this table.
                Return GetFieldInt(Me(dt760_107.Sys_IdentityColumn), dt760_107.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(dt760_107.Sys_IdentityColumn), value, dt760_107.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_NumDic() As Integer
            Get
                ' The column disallows nulls, so a row already in the table always holds a value
                ' here.
                Return GetFieldInt(Me(dt760_107.Sys_NumDicColumn), dt760_107.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(dt760_107.Sys_NumDicColumn), value, dt760_107.Sys_NumDicColumn.ColumnName)
            End Set
        End Property


    End Class


End Class
