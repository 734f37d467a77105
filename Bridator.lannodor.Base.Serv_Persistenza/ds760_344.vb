' Defines a typed DataSet holding a single table named 760_344, along with its typed table class
' and typed row class, built on DataSetBase, DataTableBase and DataRowBase. A new set builds its
' table and columns through InitClass. A deserialized set instead rebuilds the schema from the
' serialized XmlSchema string, merges it in, and calls InitVars so the cached table and column
' fields point at the merged objects. Rows are created by the table's NewRowFromBuilder as
' _760_344Row instances, and each row reads and writes its fields through base-class helpers using
' the column fields cached on its table. Paths that take structure from elsewhere (schema merge,
' Clone) end with InitVars, because the typed accessors only return those cached fields.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml

Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Serializable lets the set pass through the serialization constructor below, and
''' DebuggerStepThrough makes the debugger step over its members.
''' </summary>
<Serializable(), _
 DebuggerStepThrough()> _
Public Class ds760_344
    Inherits DataSetBase

    ''' <summary>
    ''' Typed reference to the single table, set by InitClass or InitVars and returned by the
    ''' _760_344 property; it stays Nothing if a deserialized schema lacks a table of that name.
    ''' </summary>
    Private dt760_344 As _760_344DataTable

#Region " SetUp del DataSet "
    Public Sub New()
        ' A new set gets its table and all columns built from scratch here.
        InitClass()
    End Sub
    ' Serialization Constructor
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' The schema arrives as an XML string stored under the name XmlSchema; when that value is
        ' null, the else branch builds the default structure instead.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)

        If (Not (strSchema) Is Nothing) Then
            Dim ds As DataSet = New DataSet
            ' The temporary set receives only schema here, not rows; the rows are read later by
            ' GetSerializationData.
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The table is wrapped in the typed class by name only; that constructor adds no
            ' columns, so the columns arrive with the Merge below.
            If (Not (ds.Tables("760_344")) Is Nothing) Then Tables.Add(New _760_344DataTable(ds.Tables("760_344")))
            DataSetName = ds.DataSetName
            EnforceConstraints = ds.EnforceConstraints
            ' Merging with MissingSchemaAction.Add brings over the columns and constraints the
            ' typed table does not yet have, matched to it by the shared table name.
            Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' InitVars has to come after the merge, since only now do the columns it looks up by
            ' name exist.
            InitVars()
        Else
            InitClass()
        End If
        ' Runs in both branches, loading the serialized content into the tables that are now in
        ' place.
        GetSerializationData(info, context)

    End Sub

    ''' <summary>
    ''' Rebinds the table field by name and then the table's column fields; if no table named
    ''' 760_344 exists, the field stays Nothing and the column step is skipped.
    ''' </summary>
    Friend Overloads Sub InitVars()
        dt760_344 = CType(Tables("760_344"), _760_344DataTable)
        If Not dt760_344 Is Nothing Then dt760_344.InitVars()
    End Sub

    ' Initialize this DataSet object
    Private Overloads Sub InitClass()
        DataSetName = "ds760_344"
        ' With enforcement on, the table's unique key and not-null rules are checked as rows are
        ' added or changed.
        EnforceConstraints = True
        dt760_344 = New _760_344DataTable
        Tables.Add(dt760_344)
    End Sub

    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False keeps the Tables collection out of property-based serialization; the
        ' tables are rebuilt from the schema or by InitClass instead.
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Same as for Tables; InitClass adds no relations.
        Return False
    End Function

    ' Return the Tabella By Type
    Public Function GetTabellaByType(objtype As System.Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        ' Compares exact runtime types with Is, so a table whose type is a subclass of objtype
        ' does not match; the first match wins, and Nothing is returned when nothing matches or
        ' the set has no tables.
        Dim dtCollection As DataTableCollection = Tables
        ' This local shadows the field of the same name, so the loop never touches the field.
        Dim dt760_344 As DataTable
        For Each dt760_344 In dtCollection
            ' With Option Strict Off, the DataTable is narrowed to DataTableBase implicitly on
            ' return.
            If dt760_344.GetType Is objtype Then Return dt760_344

        Next
        Return Nothing
    End Function

#End Region

    ' Tabella 760_344
    Public ReadOnly Property [_760_344]() As _760_344DataTable
        Get
            ' Returns the cached field rather than a fresh lookup, so it reflects the table bound
            ' by the last InitClass or InitVars.
            Return dt760_344
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        ' DataSet.Clone copies structure but no rows; InitVars then points the clone's field at
        ' the clone's own table by name.
        Dim cln As ds760_344 = CType(MyBase.Clone, ds760_344)
        cln.InitVars()
        Return cln
    End Function
    ''' <summary>
    ''' Columns are either built here by InitClass or merged in when the table is made from another
    ''' one, then cached in fields that the row class reads through the Column properties.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _760_344DataTable
        Inherits DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' Cached column references, each Nothing until InitClass or InitVars assigns it; a row
        ''' accessor reading a Nothing column throws when it asks for ColumnName.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcM4c1 As DataColumn
        Private dcM4c2 As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ' Initialize a New 760_344DataTable class
        Friend Sub New()
            ' The fixed name 760_344 is how the set finds this table in Tables and in a
            ' deserialized schema.
            MyBase.New("760_344")
            InitClass()
            ' Both constructors assign the same fixed base-class settings, so a table built here
            ' and one rebuilt from a schema carry identical values.
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0 
            Me.ProgramNs = "lannodor"
        End Sub

        ' Initialize a New 760_344DataTable class
        Friend Sub New(ByVal table As DataTable)
            ' Only the name of the given table is taken: no columns or rows are copied and
            ' InitClass is not run, so the columns must be supplied elsewhere, as by the set's
            ' Merge, before InitVars.
            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0 
            Me.ProgramNs = "lannodor"
        End Sub

        ' Initialize Vars
        Friend Overloads Sub InitVars()
            ' Columns(name) yields Nothing for a missing column, so a schema lacking a column
            ' leaves that field Nothing instead of failing here.
            dcFLAG = Me.Columns("FLAG")
            dcDatVar = Me.Columns("DatVar")
            dcOraVar = Me.Columns("OraVar")
            dcFlagEdit = Me.Columns("FlagEdit")
            dcChiavePadreDic = Me.Columns("ChiavePadreDic")
            dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
            dcChiaveCustom = Me.Columns("ChiaveCustom")
            dcM4c1 = Me.Columns("M4c1")
            dcM4c2 = Me.Columns("M4c2")
            dcSys_NumArc = Me.Columns("Sys_NumArc")
            dcSys_Identity = Me.Columns("Sys_Identity")
            dcSys_NumDic = Me.Columns("Sys_NumDic")
        End Sub

        Private Overloads Sub InitClass()
            ' String columns get a MaxLength, so assigning a longer string, for example seven
            ' characters to DatVar with its limit of 6, raises an ArgumentException.
            dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            Me.Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            Me.Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Me.Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Me.Columns.Add(dcFlagEdit)
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' The PK extended property only tags the column for code that reads
            ' ExtendedProperties; the actual key is the constraint at the end of this method.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadreCustom)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiaveCustom)
            ' The two Long columns have no length limit and allow nulls.
            dcM4c1 = New DataColumn("M4c1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcM4c1)
            dcM4c2 = New DataColumn("M4c2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcM4c2)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(dcSys_NumArc)
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            ' Auto-increment starts at 1 with step 1 per table instance, so successive new rows
            ' get 1, 2, 3 and so on.
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
            ' Not nullable, with no default or auto-increment here, so Sys_NumDic needs a value by
            ' the time the row is added.
            dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(dcSys_NumDic)
            ' With isPrimaryKey True this becomes the table's primary key over five columns, the
            ' three PK-tagged ones plus Sys_NumArc and Sys_Identity; that makes them non-nullable,
            ' enables Rows.Find, and rejects a second row with the same five values.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_344", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
        End Sub

        ' Gets the Column FLAG
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                ' Each Column property returns its cached field, which row accessors use both to
                ' index the row and to get the column name.
                Return dcFLAG
            End Get
        End Property

        ' Gets the Column DatVar
        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return dcDatVar
            End Get
        End Property

        ' Gets the Column OraVar
        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return dcOraVar
            End Get
        End Property

        ' Gets the Column FlagEdit
        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property

        ' Gets the Column ChiavePadreDic
        Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
            Get
                Return dcChiavePadreDic
            End Get
        End Property

        ' Gets the Column ChiavePadreCustom
        Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
            Get
                Return dcChiavePadreCustom
            End Get
        End Property

        ' Gets the Column ChiaveCustom
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        ' Gets the Column M4c1
        Public ReadOnly Property M4c1Column() As DataColumn
            Get
                Return dcM4c1
            End Get
        End Property

        ' Gets the Column M4c2
        Public ReadOnly Property M4c2Column() As DataColumn
            Get
                Return dcM4c2
            End Get
        End Property

        ' Gets the Column Sys_NumArc
        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property

        ' Gets the Column Sys_Identity
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        ' Gets the Column Sys_NumDic
        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return dcSys_NumDic
            End Get
        End Property

        ' Gets the count of rows in tabella
        Public ReadOnly Property Count() As Integer
            Get
                ' Equals Rows.Count, so rows marked Deleted but not yet accepted are still
                ' counted.
                Return Me.Rows.Count
            End Get
        End Property

        ' Gets the 760_344Row at the specified index
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_344Row
            Get
                ' The index must be 0 to Count-1; outside that range DataRowCollection raises
                ' IndexOutOfRangeException, and the cast holds because this table builds its rows
                ' as _760_344Row.
                Return CType(Me.Rows(index), _760_344Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            Dim cln As _760_344DataTable = CType(MyBase.Clone(), _760_344DataTable)
            ' InitVars rebinds the column fields by name to the clone's own columns, so the
            ' clone's Column properties refer to the clone.
            cln.InitVars()
            Return cln
        End Function

        ' Create a New 760_344Row
        Public Function New_760_344Row() As _760_344Row
            ' The row is detached. It has bridator defaults and a fresh Sys_Identity but is not in the
            ' table until Add_760_344Row.
            Return CType(MyBase.NewRow, _760_344Row)
        End Function

        ' Remove a 760_344Row from the tabella
        Public Sub Remove_760_344Row(ByVal row As _760_344Row)
            ' Rows.Remove takes the row out of the collection instead of only marking it Deleted,
            ' so no pending deletion is kept for it.
            Me.Rows.Remove(row)
        End Sub

        ' Add a 760_344Row to the tabella
        Public Overloads Sub Add_760_344Row(ByVal row As _760_344Row)
            ' Adding checks the not-null columns and the five-column key; a duplicate key raises a
            ' ConstraintException and the row is not added.
            Me.Rows.Add(row)
        End Sub

        ' Gets the enumerator for the tabella 
        Public Overloads Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            ' Yields DataRow objects, each built by this table as a _760_344Row, so callers cast
            ' per item.
            Return Me.Rows.GetEnumerator
        End Function

        ' Creates a New 760_344Row
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' The base calls this whenever the table makes a row, so the casts in Item,
            ' New_760_344Row and FindByKey hold.
            Return New _760_344Row(builder)
        End Function


        ' Gets the Row Type for this tabella
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base which row class the table holds, matching the instances made by
            ' NewRowFromBuilder.
            Return GetType(_760_344Row)
        End Function

        ' Gets a 760_344Row object by bridator key
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_344Row
            ' Values go in the key order set by the constraint: ChiavePadreDic, ChiavePadreCustom,
            ' ChiaveCustom, Sys_NumArc, Sys_Identity. Find returns Nothing when no row matches,
            ' and the cast passes Nothing through.
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_344Row)
        End Function
    End Class


    ' Represents a row in the 760_344 Tabella 
    <DebuggerStepThrough()> _
    Public Class _760_344Row
        Inherits DataRowBase

        Private dt760_344 As _760_344DataTable

        ' Initialize a New 760_344Row
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The owning table is cached once here, and every accessor reads bridator column fields.
            Me.dt760_344 = CType(MyBase.Table, _760_344DataTable)
        End Sub

        ' Gets or sets the FLAG
        Public Property [FLAG]() As String
            Get
                ' The current value is read by column and handed, with the column name, to
                ' GetFieldString; each setter likewise gives SetField the current value, the new
                ' value and the name.
                Return GetFieldString(Me(Me.dt760_344.FLAGColumn), Me.dt760_344.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_344.FLAGColumn), Value, Me.dt760_344.FLAGColumn.ColumnName)
            End Set
        End Property

        ' Gets or sets the DatVar
        Public Property [DatVar]() As String
            Get
                Return GetFieldString(Me(Me.dt760_344.DatVarColumn), Me.dt760_344.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_344.DatVarColumn), Value, Me.dt760_344.DatVarColumn.ColumnName)
            End Set
        End Property

        ' Gets or sets the OraVar
        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(Me.dt760_344.OraVarColumn), Me.dt760_344.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_344.OraVarColumn), Value, Me.dt760_344.OraVarColumn.ColumnName)
            End Set
        End Property

        ' Gets or sets the FlagEdit
        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(Me.dt760_344.FlagEditColumn), Me.dt760_344.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_344.FlagEditColumn), Value, Me.dt760_344.FlagEditColumn.ColumnName)
            End Set
        End Property

        ' Gets or sets the ChiavePadreDic
        Public Property [ChiavePadreDic]() As String
            Get
                Return GetFieldString(Me(Me.dt760_344.ChiavePadreDicColumn), Me.dt760_344.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Part of the five-column key, so a new value must keep the key unique in the
                ' table and fit the 4-character limit.
                SetField(Me(Me.dt760_344.ChiavePadreDicColumn), Value, Me.dt760_344.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        ' Gets or sets the ChiavePadreCustom
        Public Property [ChiavePadreCustom]() As String
            Get
                Return GetFieldString(Me(Me.dt760_344.ChiavePadreCustomColumn), Me.dt760_344.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_344.ChiavePadreCustomColumn), Value, Me.dt760_344.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        ' Gets or sets the ChiaveCustom
        Public Property [ChiaveCustom]() As String
            Get
                Return GetFieldString(Me(Me.dt760_344.ChiaveCustomColumn), Me.dt760_344.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_344.ChiaveCustomColumn), Value, Me.dt760_344.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        ' Gets or sets the M4c1
        Public Property M4c1() As Long
            Get
                ' The plain getter is the overload below with bolNegative False; the flag is
                ' passed unchanged to GetFieldlong.
                Return GetFieldlong(Me(Me.dt760_344.M4c1Column), Me.dt760_344.M4c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_344.M4c1Column), Value, Me.dt760_344.M4c1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only overload that lets the caller choose bolNegative; it has no setter, so writes
        ''' go through the parameterless M4c1.
        ''' </summary>
        Public ReadOnly Property M4c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_344.M4c1Column), Me.dt760_344.M4c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ' Gets or sets the M4c2
        Public Property M4c2() As Long
            Get
                ' Same pattern as M4c1: the plain getter passes bolNegative False.
                Return GetFieldlong(Me(Me.dt760_344.M4c2Column), Me.dt760_344.M4c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_344.M4c2Column), Value, Me.dt760_344.M4c2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only companion of M4c2 that takes the caller's bolNegative.
        ''' </summary>
        Public ReadOnly Property M4c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_344.M4c2Column), Me.dt760_344.M4c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ' Gets or sets the Sys_NumArc
        Public Property [Sys_NumArc]() As String
            Get
                Return GetFieldString(Me(Me.dt760_344.Sys_NumArcColumn), Me.dt760_344.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Part of the key and limited to 3 characters, so a new value must keep the
                ' five-column key unique.
                SetField(Me(Me.dt760_344.Sys_NumArcColumn), Value, Me.dt760_344.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ' Gets or sets the Sys_Identity
        Public Property [Sys_Identity]() As Integer
            Get
                Return GetFieldInt(Me(Me.dt760_344.Sys_IdentityColumn), Me.dt760_344.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                ' Sys_Identity is part of the five-column key, so a value set here must keep the
                ' row's key unique within the table.
                SetField(Me(Me.dt760_344.Sys_IdentityColumn), Value, Me.dt760_344.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ' Gets or sets the Sys_NumDic
        Public Property [Sys_NumDic]() As Integer
            Get
                Return GetFieldInt(Me(Me.dt760_344.Sys_NumDicColumn), Me.dt760_344.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                ' Not nullable, so this must be set before the row is added to the table.
                SetField(Me(Me.dt760_344.Sys_NumDicColumn), Value, Me.dt760_344.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
