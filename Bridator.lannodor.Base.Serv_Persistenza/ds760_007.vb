' Defines a typed DataSet holding one table, 760_007, together with its typed table and typed row
' classes. A new instance builds the table's columns and six-column unique key in code, while a
' deserialized instance rebuilds them from the XML schema stored in the serialization info and
' then binds its typed fields. Each path fills the cached DataColumn fields, and the row accessors
' depend on them. So any code that builds or copies the schema (construction, deserialization,
' Clone) must finish by calling InitVars or InitClass. Otherwise the accessors would meet Nothing
' columns.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Data
Imports System.Runtime.Serialization

<System.Serializable()> _
<System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_007
    Inherits DataSetBase

#Region "Member dei Tipi"
    ''' <summary>
    ''' Typed handle to the single table. It is set by InitClass on normal construction and by
    ''' InitVars after deserialization or cloning, and the _760_007 property returns it as is.
    ''' </summary>
    Private dt760_007 As _760_007DataTable
#End Region

#Region "Costructor/Inizializzazior"
    ''' <summary>
    ''' A new, empty instance builds its schema entirely in code. No XML schema is read on this
    ''' path.
    ''' </summary>
    Public Sub New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. The order matters: the typed table is added, then the schema is
    ''' merged into it, then the fields are bound, and only then is the row data read back.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' Under Option Strict Off, the Object returned by GetValue is converted to String
        ' implicitly.
        Dim strSchema As String = info.GetValue("XmlSchema", GetType(String))

        ' With no stored schema, the instance falls back to the same code-built schema a new
        ' instance uses.
        If Not strSchema Is Nothing Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))

            ' The typed table must be in Tables before the Merge. Merge matches tables by name, so
            ' without it MissingSchemaAction.Add would insert a plain DataTable, and the cast in
            ' InitVars would then fail.
            If Not ds.Tables("760_007") Is Nothing Then
                ' This table constructor copies only the name. Bridator columns arrive with the
                ' Merge below.
                Me.Tables.Add(New _760_007DataTable(ds.Tables("760_007")))
            End If

            ' Name and constraint enforcement are copied from the schema-only DataSet, because
            ' Merge does not transfer these DataSet-level settings.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' The DataSet read only a schema, so this Merge brings columns and constraints into
            ' the typed table and no rows.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Runs only after the Merge, because before it the typed table has no columns and
            ' every cached column field would stay Nothing.
            InitVars()
        Else
            InitClass()
        End If
        ' Standard DataSet call that reads the serialized table data back into the now-shaped
        ' tables.
        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Binds the typed fields to tables and columns that already exist. It creates nothing, so
    ''' if the table is missing bridator field stays Nothing.
    ''' </summary>
    Friend Sub InitVars()
        ' The cast succeeds only when the table named 760_007 is the typed class. A plain
        ' DataTable of that name would raise an InvalidCastException here.
        dt760_007 = CType(Me.Tables("760_007"), _760_007DataTable)

        If Not (dt760_007 Is Nothing) Then
            dt760_007.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Used by both the parameterless constructor and the no-schema deserialization path, so both
    ''' paths get identical settings.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_007"
        Me.EnforceConstraints = True
        ' The table constructor that takes no arguments runs its own InitClass, so the columns and
        ' key already exist when the table is added.
        dt760_007 = New _760_007DataTable()
        Me.Tables.Add(dt760_007)
    End Sub
#End Region

#Region "Serialization"
    ''' <summary>
    ''' Returning False stops the Tables property from being persisted by design-time property
    ''' serialization. The table is always rebuilt by InitClass instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
#End Region

#Region "Tabelle generica"
    ''' <summary>
    ''' Returns the first table whose runtime type is exactly objtype. The Is comparison is on Type
    ''' objects, so a table of a derived class does not match a base type passed in.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim dtTable As DataTable
        For Each dtTable In Tables

            If dtTable.GetType() Is objtype Then
                ' The DataTable is narrowed to DataTableBase implicitly, which Option Strict Off
                ' permits.
                Return dtTable
            End If
        Next
        ' Returns Nothing when no table has that exact type, for example on an empty Tables
        ' collection.
        Return Nothing
    End Function
#End Region

#Region "Tabella Variante"
    Public ReadOnly Property _760_007() As _760_007DataTable
        Get
            Return dt760_007
        End Get
    End Property
#End Region

#Region "Clone"
    ''' <summary>
    ''' The base Clone copies the schema without rows. InitVars then points the copy's typed field
    ''' at the table that actually sits in the copy's Tables collection.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim dsTmp As ds760_007 = CType(MyBase.Clone(), ds760_007)
        dsTmp.InitVars()
        Return dsTmp
    End Function
#End Region

#Region "Subclasses"

    ''' <summary>
    ''' Typed table for section 760_007. Bridator rows are keyed by five key strings plus Sys_NumArc
    ''' and carry two parallel sets of Interpello, CompDedotti, CredInAzioni and CredInStrum
    ''' values, suffixes _1 and _2.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_007DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

#Region "Column"
        ''' <summary>
        ''' Each cached column is filled either by InitClass (built here) or by InitVars (looked up
        ''' by name). FindByKey, the Column properties and every row accessor read these fields
        ''' directly.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiavePadreMov As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcInterpello_1 As DataColumn
        Private dcCompDedotti_1 As DataColumn
        Private dcCredInAzioni_1 As DataColumn
        Private dcCredInStrum_1 As DataColumn
        Private dcInterpello_2 As DataColumn
        Private dcCompDedotti_2 As DataColumn
        Private dcCredInAzioni_2 As DataColumn
        Private dcCredInStrum_2 As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn
#End Region

#Region "Proprieta database"
        ''' <summary>
        ''' Builds columns and key first, then sets the inherited database settings used by the base
        ''' class.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_007")
            InitClass()
            MyBase.NomeDatabase = "BNSTUDIO-2023"
            MyBase.YearForDbUnico = "2023"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "lannodor"
        End Sub
#End Region

        ''' <summary>
        ''' Used only during deserialization. It calls neither InitClass nor InitVars, so the column
        ''' fields stay Nothing until the owning DataSet merges the schema and calls InitVars.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            MyBase.NomeDatabase = "BNSTUDIO-2023"
            MyBase.YearForDbUnico = "2023"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "lannodor"
        End Sub

#Region "Proprieta ,Inizializzazione e costruttore per l'accessibilità ai campi"
        ''' <summary>
        ''' Looks each column up by name. A name missing from the schema leaves its field Nothing
        ''' rather than throwing, and the error surfaces later in the accessor that uses it.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiavePadreMov = MyBase.Columns("ChiavePadreMov")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcChiaveMov = MyBase.Columns("ChiaveMov")
            dcInterpello_1 = MyBase.Columns("Interpello_1")
            dcCompDedotti_1 = MyBase.Columns("CompDedotti_1")
            dcCredInAzioni_1 = MyBase.Columns("CredInAzioni_1")
            dcCredInStrum_1 = MyBase.Columns("CredInStrum_1")
            dcInterpello_2 = MyBase.Columns("Interpello_2")
            dcCompDedotti_2 = MyBase.Columns("CompDedotti_2")
            dcCredInAzioni_2 = MyBase.Columns("CredInAzioni_2")
            dcCredInStrum_2 = MyBase.Columns("CredInStrum_2")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Column order and names here must match those InitVars looks up, because deserialized and
        ''' cloned tables are bound by name only.
        ''' </summary>
        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength is enforced on assignment. For example, setting a two-character FLAG
            ' raises an ArgumentException, because the limit is 1.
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
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' The PK extended property only marks the column for other code. The key the table
            ' itself enforces is the unique constraint added at the end.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreCustom)
            dcChiavePadreMov = New DataColumn("ChiavePadreMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreMov.MaxLength = 4
            dcChiavePadreMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreMov)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)
            dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveMov)
            ' The Interpello columns are Int16 and the amount columns Int64. The row setters pass
            ' values of matching VB types, Short and Long.
            dcInterpello_1 = New DataColumn("Interpello_1", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcInterpello_1)
            dcCompDedotti_1 = New DataColumn("CompDedotti_1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCompDedotti_1)
            dcCredInAzioni_1 = New DataColumn("CredInAzioni_1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCredInAzioni_1)
            dcCredInStrum_1 = New DataColumn("CredInStrum_1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCredInStrum_1)
            dcInterpello_2 = New DataColumn("Interpello_2", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcInterpello_2)
            dcCompDedotti_2 = New DataColumn("CompDedotti_2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCompDedotti_2)
            dcCredInAzioni_2 = New DataColumn("CredInAzioni_2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCredInAzioni_2)
            dcCredInStrum_2 = New DataColumn("CredInStrum_2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCredInStrum_2)
            ' Sys_NumArc has no PK marker, yet it is the sixth column of the primary key below. A
            ' row's key is therefore the five Chiave strings plus this archive code.
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)
            ' Auto-increment numbering starts at 1 and steps by 1 in a fresh table. For example,
            ' three rows added in turn get 1, 2 and 3, whatever Sys_Identity value the caller has
            ' set.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            ' Sys_NumDic rejects DBNull and has no default, so a row must have it set before
            ' Add_760_007Row. Otherwise adding the row throws.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)
            ' The True argument makes this unique constraint the table's primary key. That also
            ' makes all six columns non-nullable, and it is what lets Rows.Find in FindByKey work.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_007", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiavePadreMov, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))
        End Sub
#End Region

#Region "Property Columns"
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

        Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
            Get
                Return dcChiavePadreDic
            End Get
        End Property

        Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
            Get
                Return dcChiavePadreCustom
            End Get
        End Property

        Public ReadOnly Property ChiavePadreMovColumn() As DataColumn
            Get
                Return dcChiavePadreMov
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

        Public ReadOnly Property Interpello_1Column() As DataColumn
            Get
                Return dcInterpello_1
            End Get
        End Property

        Public ReadOnly Property CompDedotti_1Column() As DataColumn
            Get
                Return dcCompDedotti_1
            End Get
        End Property

        Public ReadOnly Property CredInAzioni_1Column() As DataColumn
            Get
                Return dcCredInAzioni_1
            End Get
        End Property

        Public ReadOnly Property CredInStrum_1Column() As DataColumn
            Get
                Return dcCredInStrum_1
            End Get
        End Property

        Public ReadOnly Property Interpello_2Column() As DataColumn
            Get
                Return dcInterpello_2
            End Get
        End Property

        Public ReadOnly Property CompDedotti_2Column() As DataColumn
            Get
                Return dcCompDedotti_2
            End Get
        End Property

        Public ReadOnly Property CredInAzioni_2Column() As DataColumn
            Get
                Return dcCredInAzioni_2
            End Get
        End Property

        Public ReadOnly Property CredInStrum_2Column() As DataColumn
            Get
                Return dcCredInStrum_2
            End Get
        End Property

        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property
        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return dcSys_NumDic
            End Get
        End Property
#End Region

#Region "Proprieta Count,Item"
        ''' <summary>
        ''' Counts every row in the collection. This includes rows marked deleted but not yet
        ''' accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' A plain positional index. An index outside 0 to Count-1 raises the collection's
        ''' out-of-range exception.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_007Row
            Get
                Return CType(MyBase.Rows(index), _760_007Row)
            End Get
        End Property
#End Region

        ''' <summary>
        ''' The base Clone builds a new instance of this class through its parameterless constructor
        ''' and copies the schema. InitVars then rebinds the copy's fields to its own columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim dtTmp As _760_007DataTable

            dtTmp = CType(MyBase.Clone(), _760_007DataTable)
            dtTmp.InitVars()

            Return dtTmp
        End Function

        ''' <summary>
        ''' The new row is detached, and only its auto-increment column is pre-filled. It must be
        ''' passed to Add_760_007Row to become part of the table.
        ''' </summary>
        Public Function New_760_007Row() As _760_007Row
            Return CType(MyBase.NewRow(), _760_007Row)
        End Function

        ''' <summary>
        ''' Rows.Remove drops the row outright instead of marking it deleted. No deletion is left
        ''' for a later update to see.
        ''' </summary>
        Public Sub Remove_760_007Row(ByVal row As _760_007Row)
            MyBase.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding enforces the primary key. A row with a duplicate six-part key, or a null key part
        ''' or Sys_NumDic, throws and is not added.
        ''' </summary>
        Public Sub Add_760_007Row(ByVal row As _760_007Row)
            MyBase.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Lets callers loop over the table with For Each. Each item is a typed row, because
        ''' NewRowFromBuilder creates only that type.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator _
           Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' DataTable calls this whenever it creates a row, which is why every row in this table is
        ''' a _760_007Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_007Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_007Row)
        End Function

        ''' <summary>
        ''' The values must follow the key's column order: the five Chiave strings, then Sys_NumArc.
        ''' Returns Nothing when no row matches.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiavePadreMov As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _760_007Row
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiavePadreMov, ChiaveCustom, ChiaveMov, Sys_NumArc}), _760_007Row)
        End Function
    End Class

    ''' <summary>
    ''' Typed row whose properties read and write through the owning table's cached columns.
    ''' Conversion and null handling are left to the DataRowBase helpers.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_007Row
        Inherits DataRowBase

        Private dt760_007 As _760_007DataTable

#Region "Costructor"
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The owning table is cached once, because every accessor below reaches bridator column
            ' through it.
            dt760_007 = CType(Me.Table, _760_007DataTable)
        End Sub
#End Region

#Region "Property columns"
        ''' <summary>
        ''' Each getter passes the column value and its name to a DataRowBase helper, and each
        ''' setter passes the new value and the column name to SetField.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(dt760_007.FLAGColumn), dt760_007.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_007.FLAGColumn), Value, dt760_007.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt760_007.DatVarColumn), dt760_007.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_007.DatVarColumn), Value, dt760_007.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt760_007.OraVarColumn), dt760_007.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_007.OraVarColumn), Value, dt760_007.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt760_007.FlagEditColumn), dt760_007.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_007.FlagEditColumn), Value, dt760_007.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(Me(dt760_007.ChiavePadreDicColumn), dt760_007.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_007.ChiavePadreDicColumn), Value, dt760_007.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Me(dt760_007.ChiavePadreCustomColumn), dt760_007.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_007.ChiavePadreCustomColumn), Value, dt760_007.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreMov() As String
            Get
                Return GetFieldString(Me(dt760_007.ChiavePadreMovColumn), dt760_007.ChiavePadreMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_007.ChiavePadreMovColumn), Value, dt760_007.ChiavePadreMovColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt760_007.ChiaveCustomColumn), dt760_007.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_007.ChiaveCustomColumn), Value, dt760_007.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                Return GetFieldString(Me(dt760_007.ChiaveMovColumn), dt760_007.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_007.ChiaveMovColumn), Value, dt760_007.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Accepts only 0, 1 or 2, as checked by the setter.
        ''' </summary>
        Public Property Interpello_1() As Short
            Get
                Return GetFieldShort(Me(dt760_007.Interpello_1Column), dt760_007.Interpello_1Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The check is a substring search on the digit text, which admits exactly 0, 1 and
                ' 2. For example, 3 gives "3", which is not found, and -1 gives "-1", which is
                ' also absent.
                If Not "0|1|2".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Interpello_1 della tabella 760_007", Value.ToString))

                    ' A rejected value shows a message and returns without throwing. The stored
                    ' value is left unchanged, and the caller gets no error back.
                    Return
                End If
                SetField(Me(dt760_007.Interpello_1Column), Value, dt760_007.Interpello_1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The plain getter always passes False as the last helper argument. The overload below
        ''' lets the caller choose that argument.
        ''' </summary>
        Public Property CompDedotti_1() As Long
            Get
                Return GetFieldlong(Me(dt760_007.CompDedotti_1Column), dt760_007.CompDedotti_1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_007.CompDedotti_1Column), Value, dt760_007.CompDedotti_1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload that forwards bolNegative to GetFieldlong unchanged. There is no
        ''' matching setter.
        ''' </summary>
        Public ReadOnly Property CompDedotti_1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_007.CompDedotti_1Column), dt760_007.CompDedotti_1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CredInAzioni_1() As Long
            Get
                Return GetFieldlong(Me(dt760_007.CredInAzioni_1Column), dt760_007.CredInAzioni_1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_007.CredInAzioni_1Column), Value, dt760_007.CredInAzioni_1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CredInAzioni_1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_007.CredInAzioni_1Column), dt760_007.CredInAzioni_1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CredInStrum_1() As Long
            Get
                Return GetFieldlong(Me(dt760_007.CredInStrum_1Column), dt760_007.CredInStrum_1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_007.CredInStrum_1Column), Value, dt760_007.CredInStrum_1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CredInStrum_1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_007.CredInStrum_1Column), dt760_007.CredInStrum_1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same 0, 1 or 2 check as Interpello_1, against the second value set.
        ''' </summary>
        Public Property Interpello_2() As Short
            Get
                Return GetFieldShort(Me(dt760_007.Interpello_2Column), dt760_007.Interpello_2Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If Not "0|1|2".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Interpello_2 della tabella 760_007", Value.ToString))

                    Return
                End If
                SetField(Me(dt760_007.Interpello_2Column), Value, dt760_007.Interpello_2Column.ColumnName)
            End Set
        End Property

        Public Property CompDedotti_2() As Long
            Get
                Return GetFieldlong(Me(dt760_007.CompDedotti_2Column), dt760_007.CompDedotti_2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_007.CompDedotti_2Column), Value, dt760_007.CompDedotti_2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CompDedotti_2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_007.CompDedotti_2Column), dt760_007.CompDedotti_2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CredInAzioni_2() As Long
            Get
                Return GetFieldlong(Me(dt760_007.CredInAzioni_2Column), dt760_007.CredInAzioni_2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_007.CredInAzioni_2Column), Value, dt760_007.CredInAzioni_2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CredInAzioni_2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_007.CredInAzioni_2Column), dt760_007.CredInAzioni_2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CredInStrum_2() As Long
            Get
                Return GetFieldlong(Me(dt760_007.CredInStrum_2Column), dt760_007.CredInStrum_2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_007.CredInStrum_2Column), Value, dt760_007.CredInStrum_2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CredInStrum_2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_007.CredInStrum_2Column), dt760_007.CredInStrum_2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Archive code that forms the last part of the primary key. Changing it on a row already
        ''' in the table is checked against the unique key.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt760_007.Sys_NumArcColumn), dt760_007.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_007.Sys_NumArcColumn), Value, dt760_007.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The column auto-increments, but this setter still writes through to it, so an explicit
        ''' value replaces the generated one. A duplicate value is not checked here.
        ''' </summary>
        Public Property Sys_Identity() As Int32
            Get
                Return GetFieldInt(Me(dt760_007.Sys_IdentityColumn), dt760_007.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                SetField(Me(dt760_007.Sys_IdentityColumn), Value, dt760_007.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Required, because the column rejects DBNull. It must be set on each new row before the
        ''' row is added.
        ''' </summary>
        Public Property Sys_NumDic() As Int32
            Get
                Return GetFieldInt(Me(dt760_007.Sys_NumDicColumn), dt760_007.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                SetField(Me(dt760_007.Sys_NumDicColumn), Value, dt760_007.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
#End Region

    End Class

#End Region

End Class
