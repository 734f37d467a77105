' Defines a typed DataSet that holds one table named "760_171", a nested typed table that creates
' seventeen columns and a five-column primary-key constraint, and a nested typed row that exposes
' each column as a property. The table caches its DataColumn objects in fields. Each row keeps a
' reference to its table and reads or writes values through those cached columns, using the
' DataRowBase helpers. When columns come into being without the table's InitClass, as in
' deserialization or Clone, InitVars must run afterwards to re-bind the cached fields. The
' dataset's InitVars re-reads its typed table reference first and then calls the table's InitVars.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase


<System.Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_171
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the typed table, which the _760_171 property returns. InitClass sets it
    ''' on construction, and InitVars re-reads it after deserialization or Clone; it is Nothing when
    ''' a deserialized schema had no such table.
    ''' </summary>
    Private dt760_171 As _760_171DataTable

    ''' <summary>
    ''' Builds the dataset from code: InitClass creates the typed table, whose own constructor
    ''' creates the columns and constraint, so no InitVars call is needed here.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. The table is created empty by the one-argument constructor,
    ''' and bridator columns arrive through Merge. InitVars must therefore run after Merge, or the
    ''' column fields would stay Nothing.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' DataSet's XML serialization stores the schema under the "XmlSchema" entry. Here it is
        ' read into a scratch DataSet only to learn the table names and settings before they are
        ' copied.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), System.String)
        If Not (strSchema Is Nothing) Then
            Dim ds As System.Data.DataSet = New System.Data.DataSet
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' If the schema has no "760_171" table, no typed table is added. InitVars then
            ' leaves dt760_171 as Nothing, which bridator null check tolerates.
            If Not (ds.Tables("760_171") Is Nothing) Then
                ' Only the name is taken from the scratch table, because the constructor that
                ' takes a DataTable adds no columns.
                Me.Tables.Add(New _760_171DataTable(ds.Tables("760_171")))
            End If
            ' The dataset name and the constraint-enforcement setting come from the stream, not
            ' from the code defaults that InitClass would set.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge matches tables by name, so the scratch table's columns land in the empty typed
            ' table added above; MissingSchemaAction.Add lets Merge create those columns and any
            ' further tables.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            InitVars()
        Else
            ' With no schema in the stream, the table and bridator columns are built from code as
            ' in the public constructor.
            InitClass()
        End If
        ' Loads the row data carried in the stream into tables whose schema is now complete, so
        ' every column exists for the rows to fill.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Re-reads the typed table from Tables by name and re-binds its column fields.
    ''' Tables("760_171") yields Nothing when the table is absent and the If skips the table call; a
    ''' table of that name that is not a _760_171DataTable would make the cast throw.
    ''' </summary>
    Friend Sub InitVars()
        dt760_171 = CType(Me.Tables("760_171"), _760_171DataTable)
        If Not dt760_171 Is Nothing Then dt760_171.InitVars()
    End Sub

    ''' <summary>
    ''' Sets the code defaults and creates the typed table, whose constructor builds the columns. It
    ''' is used by the public constructor and by the deserialization path when no schema was stored.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_171"
        Me.EnforceConstraints = True
        dt760_171 = New _760_171DataTable
        Me.Tables.Add(dt760_171)
    End Sub

    ''' <summary>
    ''' Returning False tells any serializer that consults this hook to skip the Tables collection;
    ''' the constructors rebuild the table instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same as ShouldSerializeTables, for Relations; no relations are defined in this code.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Scans the tables in collection order and returns the first whose runtime type is exactly
    ''' objtype. A subclass or base type does not match, and Nothing comes back when nothing
    ''' matches. Passing GetType(ds760_171._760_171DataTable) returns the single typed table. A
    ''' matching table that does not derive from DataTableBase would make the cast throw.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase

        Dim objDataTable As DataTable

        For Each objDataTable In Me.Tables
            If Object.Equals(objDataTable.GetType(), objtype) Then
                Return CType(objDataTable, DataTableBase)
            End If
        Next

        Return Nothing

    End Function

    ''' <summary>
    ''' May be Nothing after deserializing a schema that lacked this table.
    ''' </summary>
    Public ReadOnly Property _760_171() As _760_171DataTable
        Get
            Return dt760_171
        End Get
    End Property

    ''' <summary>
    ''' MyBase.Clone copies the structure without rows into a new ds760_171. InitVars then re-reads
    ''' the field from the clone's own Tables collection, so that it names the table the clone
    ''' actually holds.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet
        Dim dsNew As ds760_171

        dsNew = CType(MyBase.Clone(), ds760_171)
        dsNew.InitVars()

        Return dsNew
    End Function

    ''' <summary>
    ''' Typed table for "760_171": it creates and caches the columns and exposes them as properties.
    ''' NewRowFromBuilder makes every row a _760_171Row, which is why the casts in Item,
    ''' New_760_171Row and FindByKey hold.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_171DataTable
        Inherits DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' Column fields, filled by InitClass when the table is built from code, or by InitVars
        ''' when the columns came from elsewhere. The row accessors reach each of them through the
        ''' properties below.
        ''' </summary>
        Private dcFLAG As System.Data.DataColumn
        Private dcDatVar As System.Data.DataColumn
        Private dcOraVar As System.Data.DataColumn
        Private dcFlagEdit As System.Data.DataColumn
        Private dcChiavePadreDic As System.Data.DataColumn
        Private dcChiavePadreCustom As System.Data.DataColumn
        Private dcChiaveCustom As System.Data.DataColumn
        Private dcCodEst As System.Data.DataColumn
        Private dcAnno As System.Data.DataColumn
        Private dcRedEst As System.Data.DataColumn
        Private dcArt165 As System.Data.DataColumn
        Private dcImpEst As System.Data.DataColumn
        Private dcQuoPart As System.Data.DataColumn
        Private dcCredIndir As System.Data.DataColumn
        Private dcSys_NumArc As System.Data.DataColumn
        Private dcSys_Identity As System.Data.DataColumn
        Private dcSys_NumDic As System.Data.DataColumn

        ''' <summary>
        ''' Builds the full schema from code, then assigns fixed values to the inherited
        ''' NomeDatabase, YearForDbUnico, Schema, OrdineAggiornamento and ProgramNs properties.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_171")
            InitClass()
            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Used while deserializing: it takes only the given table's name and creates no columns,
        ''' so the caller must merge the columns in and then call InitVars. The inherited properties
        ''' get the same fixed values as in the parameterless constructor.
        ''' </summary>
        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Re-binds the cached column fields by name after the columns were created outside
        ''' InitClass. A renamed column would leave bridator field as Nothing, and bridator typed
        ''' accessors would then fail.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = Me.Columns("FLAG")
            dcDatVar = Me.Columns("DatVar")
            dcOraVar = Me.Columns("OraVar")
            dcFlagEdit = Me.Columns("FlagEdit")
            dcChiavePadreDic = Me.Columns("ChiavePadreDic")
            dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
            dcChiaveCustom = Me.Columns("ChiaveCustom")
            dcCodEst = Me.Columns("CodEst")
            dcAnno = Me.Columns("Anno")
            dcRedEst = Me.Columns("RedEst")
            dcArt165 = Me.Columns("Art165")
            dcImpEst = Me.Columns("ImpEst")
            dcQuoPart = Me.Columns("QuoPart")
            dcCredIndir = Me.Columns("CredIndir")
            dcSys_NumArc = Me.Columns("Sys_NumArc")
            dcSys_Identity = Me.Columns("Sys_Identity")
            dcSys_NumDic = Me.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Creates the columns in a fixed order, so their ordinal positions follow this sequence.
        ''' String columns get a MaxLength that the column enforces on stored values: a
        ''' seven-character DatVar such as "ABCDEFG" exceeds its limit of 6 and is rejected.
        ''' </summary>
        Private Sub InitClass()

            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1

            Me.Columns.Add(dcFLAG)

            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            Me.Columns.Add(dcDatVar)

            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Me.Columns.Add(dcOraVar)

            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Me.Columns.Add(dcFlagEdit)

            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' The "PK" extended property is set only on ChiavePadreDic, ChiavePadreCustom and
            ' ChiaveCustom, while the constraint at the end also keys on Sys_NumArc and
            ' Sys_Identity.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)

            Me.Columns.Add(dcChiavePadreDic)

            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadreCustom)

            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiaveCustom)

            dcCodEst = New DataColumn("CodEst", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodEst.MaxLength = 3
            Me.Columns.Add(dcCodEst)

            dcAnno = New DataColumn("Anno", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnno.MaxLength = 4
            Me.Columns.Add(dcAnno)

            ' RedEst, Art165 and ImpEst are Int64, QuoPart is Decimal and CredIndir is Int16. None
            ' of these numeric columns has a MaxLength, and each allows DBNull.
            dcRedEst = New DataColumn("RedEst", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRedEst)

            dcArt165 = New DataColumn("Art165", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcArt165)

            dcImpEst = New DataColumn("ImpEst", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpEst)

            dcQuoPart = New DataColumn("QuoPart", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcQuoPart)

            dcCredIndir = New DataColumn("CredIndir", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCredIndir)

            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(dcSys_NumArc)

            ' The table numbers Sys_Identity itself: the first row from NewRow gets 1, the next
            ' gets 2, and so on, and the column never holds DBNull.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)

            ' Sys_NumDic has no default and refuses DBNull, so it must be set on a row before that
            ' row is added to the table.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(dcSys_NumDic)

            ' The final True makes this unique constraint the table's primary key over five
            ' columns, in the order FindByKey passes its values. Primary-key columns refuse
            ' DBNull, so the four string key columns must also be set before a row is added, and
            ' no two rows may share all five values.
            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc760_171", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
        End Sub

        ''' <summary>
        ''' Each ...Column property returns its cached field as it stands, so it is Nothing if
        ''' InitVars ran against a table that lacked that column.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As System.Data.DataColumn
            Get
                Return dcFLAG
            End Get
        End Property

        Public ReadOnly Property DatVarColumn() As System.Data.DataColumn
            Get
                Return dcDatVar
            End Get
        End Property

        Public ReadOnly Property OraVarColumn() As System.Data.DataColumn
            Get
                Return dcOraVar
            End Get
        End Property

        Public ReadOnly Property FlagEditColumn() As System.Data.DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property

        Public ReadOnly Property ChiavePadreDicColumn() As System.Data.DataColumn
            Get
                Return dcChiavePadreDic
            End Get
        End Property

        Public ReadOnly Property ChiavePadreCustomColumn() As System.Data.DataColumn
            Get
                Return dcChiavePadreCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As System.Data.DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property CodEstColumn() As System.Data.DataColumn
            Get
                Return dcCodEst
            End Get
        End Property

        Public ReadOnly Property AnnoColumn() As System.Data.DataColumn
            Get
                Return dcAnno
            End Get
        End Property

        Public ReadOnly Property RedEstColumn() As System.Data.DataColumn
            Get
                Return dcRedEst
            End Get
        End Property

        Public ReadOnly Property Art165Column() As System.Data.DataColumn
            Get
                Return dcArt165
            End Get
        End Property

        Public ReadOnly Property ImpEstColumn() As System.Data.DataColumn
            Get
                Return dcImpEst
            End Get
        End Property

        Public ReadOnly Property QuoPartColumn() As System.Data.DataColumn
            Get
                Return dcQuoPart
            End Get
        End Property

        Public ReadOnly Property CredIndirColumn() As System.Data.DataColumn
            Get
                Return dcCredIndir
            End Get
        End Property

        Public ReadOnly Property Sys_NumArcColumn() As System.Data.DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As System.Data.DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As System.Data.DataColumn
            Get
                Return dcSys_NumDic
            End Get
        End Property

        ''' <summary>
        ''' Same as Rows.Count, so rows marked deleted but not yet accepted are still counted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_171Row
            Get
                ' Indexes Rows by position; an out-of-range index throws rather than returning
                ' Nothing.
                Return CType(Me.Rows(index), _760_171Row)
            End Get
        End Property

        ''' <summary>
        ''' MyBase.Clone copies the structure only, without any rows.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable
            Dim dtNew As _760_171DataTable

            ' The cloned table's column fields must be re-bound to bridator own columns, not the
            ' source's.
            dtNew = CType(MyBase.Clone(), _760_171DataTable)
            dtNew.InitVars()

            Return dtNew
        End Function

        ''' <summary>
        ''' The row is detached until Add_760_171Row is called, but bridator Sys_Identity is already
        ''' taken.
        ''' </summary>
        Public Function New_760_171Row() As _760_171Row
            Return CType(Me.NewRow(), _760_171Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection entirely, so it is not kept as a pending
        ''' deletion the way Delete would keep it.
        ''' </summary>
        Public Sub Remove_760_171Row(ByVal row As _760_171Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding checks the constraints: a duplicate key, or DBNull in Sys_NumDic or in a key
        ''' column, throws, and the row stays detached.
        ''' </summary>
        Public Sub Add_760_171Row(ByVal row As _760_171Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the underlying DataRowCollection, where each item is a _760_171Row; changing
        ''' Rows while enumerating throws.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' DataTable calls this for every new row, which is why every row in this table is a
        ''' _760_171Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _760_171Row(builder)
        End Function

        ''' <summary>
        ''' Gives DataTable the row type it uses when it creates arrays of rows, such as the arrays
        ''' returned by Select.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_171Row)
        End Function

        ''' <summary>
        ''' Looks up by the primary key set in InitClass, matching the values to the key columns in
        ''' constraint order. It returns Nothing when no row matches: FindByKey("A","B","C","001",7)
        ''' finds only a row whose five key values are all equal to these.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As System.String, ByVal ChiavePadreCustom As System.String, ByVal ChiaveCustom As System.String, ByVal Sys_NumArc As System.String, ByVal Sys_Identity As Integer) As _760_171Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_171Row)
        End Function

    End Class

    ''' <summary>
    ''' Typed row: each property reads or writes the current value through its table's cached
    ''' column, handing the raw value and the column name to the DataRowBase helpers.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_171Row
        Inherits DataRowBase

        ''' <summary>
        ''' Set once in the constructor from the owning table; every accessor depends on that
        ''' table's column fields being bound.
        ''' </summary>
        Private dt760_171 As _760_171DataTable

        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast holds because only _760_171DataTable builds rows of this type, through
            ' NewRowFromBuilder.
            dt760_171 = CType(Me.Table, _760_171DataTable)
        End Sub

        Public Property FLAG() As System.String
            Get
                ' Me(column) yields the current value, or DBNull when the field is unset;
                ' GetFieldString is left to turn that into a String.
                Return GetFieldString(Me(dt760_171.FLAGColumn), dt760_171.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_171.FLAGColumn), Value, dt760_171.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As System.String
            Get
                Return GetFieldString(Me(dt760_171.DatVarColumn), dt760_171.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_171.DatVarColumn), Value, dt760_171.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As System.String
            Get
                Return GetFieldString(Me(dt760_171.OraVarColumn), dt760_171.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_171.OraVarColumn), Value, dt760_171.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As System.String
            Get
                Return GetFieldString(Me(dt760_171.FlagEditColumn), dt760_171.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_171.FlagEditColumn), Value, dt760_171.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As System.String
            Get
                Return GetFieldString(Me(dt760_171.ChiavePadreDicColumn), dt760_171.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_171.ChiavePadreDicColumn), Value, dt760_171.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As System.String
            Get
                Return GetFieldString(Me(dt760_171.ChiavePadreCustomColumn), dt760_171.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_171.ChiavePadreCustomColumn), Value, dt760_171.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As System.String
            Get
                Return GetFieldString(Me(dt760_171.ChiaveCustomColumn), dt760_171.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_171.ChiaveCustomColumn), Value, dt760_171.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property CodEst() As System.String
            Get
                Return GetFieldString(Me(dt760_171.CodEstColumn), dt760_171.CodEstColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_171.CodEstColumn), Value, dt760_171.CodEstColumn.ColumnName)
            End Set
        End Property

        Public Property Anno() As System.String
            Get
                Return GetFieldString(Me(dt760_171.AnnoColumn), dt760_171.AnnoColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_171.AnnoColumn), Value, dt760_171.AnnoColumn.ColumnName)
            End Set
        End Property

        Public Property RedEst() As System.Int64
            Get
                ' The parameterless getter passes False as the last GetFieldlong argument; the
                ' overload below lets the caller choose that argument.
                Return GetFieldlong(Me(dt760_171.RedEstColumn), dt760_171.RedEstColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt760_171.RedEstColumn), Value, dt760_171.RedEstColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RedEst(ByVal bolNegative As Boolean) As System.Int64
            Get
                ' Reads the same column as RedEst, using the caller's bolNegative; it is
                ' read-only, so writes go through the parameterless property.
                Return GetFieldlong(Me(dt760_171.RedEstColumn), dt760_171.RedEstColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Art165() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_171.Art165Column), dt760_171.Art165Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt760_171.Art165Column), Value, dt760_171.Art165Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Art165(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt760_171.Art165Column), dt760_171.Art165Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpEst() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_171.ImpEstColumn), dt760_171.ImpEstColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt760_171.ImpEstColumn), Value, dt760_171.ImpEstColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpEst(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt760_171.ImpEstColumn), dt760_171.ImpEstColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property QuoPart() As System.Decimal
            Get
                ' As with the Int64 columns, the parameterless getter passes False to GetFieldDec,
                ' and the overload below takes the flag from the caller.
                Return GetFieldDec(Me(dt760_171.QuoPartColumn), dt760_171.QuoPartColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(Me(dt760_171.QuoPartColumn), Value, dt760_171.QuoPartColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuoPart(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dt760_171.QuoPartColumn), dt760_171.QuoPartColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CredIndir() As System.Int16
            Get
                Return GetFieldShort(Me(dt760_171.CredIndirColumn), dt760_171.CredIndirColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)


                ' Admission is a substring test against "0|1|2", which for an Int16's text lets
                ' through exactly 0, 1 and 2, since "-1", "10" and "12" are not substrings.
                ' Setting 2 stores it; setting 3 shows the message box and leaves the stored value
                ' unchanged, without throwing.
                If Not "0|1|2".Contains(Value.ToString) Then

                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CredIndir della tabella 760_171", Value.ToString))
                Else

                    SetField(Me(dt760_171.CredIndirColumn), Value, dt760_171.CredIndirColumn.ColumnName)
                End If

            End Set
        End Property

        Public Property Sys_NumArc() As System.String
            Get
                Return GetFieldString(Me(dt760_171.Sys_NumArcColumn), dt760_171.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_171.Sys_NumArcColumn), Value, dt760_171.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As System.Int32
            Get
                ' Sys_Identity is normally filled by autoincrement. Writing it directly can
                ' produce a value that another row with the same other key values already holds,
                ' and the key constraint then rejects it.
                Return GetFieldInt(Me(dt760_171.Sys_IdentityColumn), dt760_171.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                SetField(Me(dt760_171.Sys_IdentityColumn), Value, dt760_171.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As System.Int32
            Get
                Return GetFieldInt(Me(dt760_171.Sys_NumDicColumn), dt760_171.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                SetField(Me(dt760_171.Sys_NumDicColumn), Value, dt760_171.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
