' Defines a serializable typed DataSet with one table, "760_268", which has fifteen typed columns,
' plus a typed row class whose properties read and write each column through the row base class.
' The nested table's InitClass builds the columns once. The InitVars methods then re-bind the
' DataSet's table field and the table's column fields by name whenever the table is obtained
' another way, as in deserialization or Clone. Rows come from New_760_268Row, join the table
' through Add_760_268Row and are looked up by FindByKey on a five-column primary key. Every typed
' column property and row property needs InitVars to have run after the columns exist.
Imports Bridator.Framework.Base


''' <summary>
''' The class exposes the single table through the _760_268 property, and that property is only as
''' current as the dt760_268 field that InitClass or InitVars last set.
''' </summary>
<Global.System.Serializable(), _
 Global.System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_268
    Inherits Serv_DefBase.DataSetBase

    ''' <summary>
    ''' Cached typed reference to the "760_268" table; it is Nothing when a deserialized schema
    ''' lacked that table.
    ''' </summary>
    Private dt760_268 As _760_268DataTable

    ''' <summary>
    ''' Normal construction path: builds the table and all its columns from code through InitClass.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization path: when an "XmlSchema" entry is present, the schema is rebuilt from it
    ''' and the typed table is filled by merging; otherwise the table is built from code, and in
    ''' both cases the serialized data is read afterwards.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' CType on a missing or non-string value throws, so the serialized payload must carry this
        ' entry, even if its value is Nothing.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If strSchema IsNot Nothing Then
            Dim ds As New DataSet()
            ' The schema is parsed into a throwaway DataSet so its table can seed the typed table
            ' and its columns can be merged in.
            ds.ReadXmlSchema(New Xml.XmlTextReader(New IO.StringReader(strSchema)))

            If ds.Tables("760_268") IsNot Nothing Then
                ' Only the table name is taken from the schema table here. Bridator columns arrive
                ' through the Merge below.
                Me.Tables.Add(New _760_268DataTable(ds.Tables("760_268")))
            End If

            ' Name and constraint enforcement are copied before the merge, so the merge runs under
            ' the serialized EnforceConstraints setting.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add lets the merge create, on the typed table, the columns that
            ' its name-only constructor left out.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must follow the merge: before it, the column fields of the typed table are still
            ' Nothing.
            InitVars()
        Else
            ' With no schema string, the columns come from InitClass, exactly as in the
            ' parameterless constructor.
            InitClass()
        End If
        ' Data is read only after the tables and columns exist, since DataSet.GetSerializationData
        ' loads rows into the current schema.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Re-binds the cached table field by name; it must be called whenever the Tables collection
    ''' has been rebuilt outside InitClass.
    ''' </summary>
    Friend Sub InitVars()
        dt760_268 = CType(Me.Tables("760_268"), _760_268DataTable)

        ' The table can be absent after schema deserialization, so the nested InitVars runs only
        ' when it was found.
        If dt760_268 IsNot Nothing Then
            dt760_268.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Sets the DataSet defaults and adds a freshly built table, whose own constructor creates
    ''' every column.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_268"
        ' With enforcement on, the table's unique constraint rejects a duplicate five-column key
        ' as soon as a row is added.
        Me.EnforceConstraints = True

        dt760_268 = New _760_268DataTable()
        Me.Tables.Add(dt760_268)
    End Sub

    ''' <summary>
    ''' Returning False tells DataSet serialization hooks that the table collection needs no
    ''' separate persisting, because construction always recreates it.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same reasoning as for Tables: this DataSet defines no relations to persist.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Linear scan over the tables that returns the first one whose runtime type is exactly
    ''' objtype, or Nothing when none matches; for example, GetType(_760_268DataTable) yields the
    ''' "760_268" table.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As Serv_DefBase.DataTableBase
        For Each objTabella As DataTable In Me.Tables
            ' Type equality means a table of a class derived from objtype does not match.
            If Object.Equals(objTabella.GetType(), objtype) Then
                Return CType(objTabella, Serv_DefBase.DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached field rather than looking up Tables, so it reflects the last InitClass or
    ''' InitVars call.
    ''' </summary>
    Public ReadOnly Property _760_268() As _760_268DataTable
        Get
            Return dt760_268
        End Get
    End Property

    ''' <summary>
    ''' The base clone produces a new instance of this type, and InitVars then points its cached
    ''' field at the clone's own table.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet
        Dim tmp As ds760_268 = CType(MyBase.Clone(), ds760_268)
        tmp.InitVars()
        Return tmp
    End Function

    ''' <summary>
    ''' Typed table whose columns, key constraint and row type are fixed in InitClass; each column
    ''' is reachable through a same-named property ending in Column.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_268DataTable
        Inherits Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' The column fields are set either by InitClass, which creates them, or by InitVars, which
        ''' looks them up by name after a merge or clone.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcPerFor As DataColumn
        Private dcCodEst As DataColumn
        Private dcImpNaz As DataColumn
        Private dcImpEst As DataColumn
        Private dcArt168ter As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Builds every column before the base properties are assigned; both constructors assign
        ''' the same five values.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_268")
            InitClass()
            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Copies only the table name from the given table, with no columns, so the caller must
        ''' merge columns in and then call InitVars, as the DataSet's deserialization constructor
        ''' does.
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
        ''' DataColumnCollection returns Nothing for an unknown name, so a column absent from the
        ''' merged schema leaves its field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcPerFor = MyBase.Columns("PerFor")
            dcCodEst = MyBase.Columns("CodEst")
            dcImpNaz = MyBase.Columns("ImpNaz")
            dcImpEst = MyBase.Columns("ImpEst")
            dcArt168ter = MyBase.Columns("Art168ter")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Column order here fixes the column ordinals; MaxLength on the string columns makes a
        ''' longer value throw ArgumentException, so setting FLAG to "AB" fails against its limit of
        ''' 1.
        ''' </summary>
        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' The "PK" extended property marks the three key columns whose values the caller
            ' supplies, as against the Sys_ columns; nothing in this class reads it back.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreCustom)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)
            dcPerFor = New DataColumn("PerFor", GetType(String), Nothing, System.Data.MappingType.Element)
            dcPerFor.MaxLength = 4
            MyBase.Columns.Add(dcPerFor)
            dcCodEst = New DataColumn("CodEst", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodEst.MaxLength = 3
            MyBase.Columns.Add(dcCodEst)
            ' The two Int64 columns have no MaxLength, because it applies only to string columns.
            dcImpNaz = New DataColumn("ImpNaz", GetType(Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImpNaz)
            dcImpEst = New DataColumn("ImpEst", GetType(Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImpEst)
            dcArt168ter = New DataColumn("Art168ter", GetType(String), Nothing, System.Data.MappingType.Element)
            dcArt168ter.MaxLength = 1
            MyBase.Columns.Add(dcArt168ter)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)
            ' Auto-increment with seed 1 and step 1 numbers new rows 1, 2, 3 within this table, so
            ' two rows that share the other key parts still differ.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            ' Non-nullable with no default, so a row whose Sys_NumDic was never set fails with
            ' NoNullAllowedException when it is added.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)
            ' The final True makes these five columns the table's PrimaryKey, which also makes
            ' them non-nullable and is what Rows.Find in FindByKey relies on.
            Constraints.Add(New UniqueConstraint("Uqc760_268", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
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

        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property PerForColumn() As DataColumn
            Get
                Return dcPerFor
            End Get
        End Property

        Public ReadOnly Property CodEstColumn() As DataColumn
            Get
                Return dcCodEst
            End Get
        End Property

        Public ReadOnly Property ImpNazColumn() As DataColumn
            Get
                Return dcImpNaz
            End Get
        End Property

        Public ReadOnly Property ImpEstColumn() As DataColumn
            Get
                Return dcImpEst
            End Get
        End Property

        Public ReadOnly Property Art168terColumn() As DataColumn
            Get
                Return dcArt168ter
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

        ''' <summary>
        ''' The row count includes rows marked Deleted that have not been accepted yet.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Indexes the Rows collection directly; an index outside 0 to Count - 1 throws, and the
        ''' cast works because NewRowFromBuilder makes every row a _760_268Row.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_268Row
            Get
                Return CType(MyBase.Rows(index), _760_268Row)
            End Get
        End Property

        ''' <summary>
        ''' The base clone copies only the schema, and InitVars then binds the clone's column fields
        ''' to its own columns instead of leaving them unset.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim tmp As _760_268DataTable = CType(MyBase.Clone(), _760_268DataTable)
            tmp.InitVars()
            Return tmp
        End Function

        ''' <summary>
        ''' The row is detached: it holds defaults and the next Sys_Identity value, and it is not in
        ''' the table until Add_760_268Row.
        ''' </summary>
        Public Function New_760_268Row() As _760_268Row
            Return CType(MyBase.NewRow(), _760_268Row)
        End Function

        ''' <summary>
        ''' DataRowCollection.Remove drops the row outright instead of marking it Deleted, so later
        ''' change tracking does not see it.
        ''' </summary>
        Public Sub Remove_760_268Row(ByVal row As _760_268Row)
            MyBase.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding checks the MaxLength limits, the non-null columns and the five-column unique key,
        ''' and throws on any violation.
        ''' </summary>
        Public Sub Add_760_268Row(ByVal row As _760_268Row)
            MyBase.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates DataRow objects, each of which can be cast to _760_268Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' The override makes NewRow and row loading create _760_268Row instances, which the casts
        ''' in Item, New_760_268Row and FindByKey depend on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _760_268Row(builder)
        End Function

        ''' <summary>
        ''' The DataTable infrastructure uses this when it needs row arrays of the typed class.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_268Row)
        End Function

        ''' <summary>
        ''' Values must be passed in the PrimaryKey column order set in InitClass; the result is
        ''' Nothing when no row matches.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Int32) As _760_268Row

            ' Rows.Find throws MissingPrimaryKeyException on a table that has no primary key.
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_268Row)

        End Function

    End Class ' _760_268DataTable

    ''' <summary>
    ''' Typed row: each property passes the current column value and the column name to the
    ''' DataRowBase helpers, which do the actual conversion.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_268Row
        Inherits Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Set once in the constructor; the row's table does not change for the life of the row.
        ''' </summary>
        Private dt760_268 As _760_268DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Caches the typed table so each property can reach bridator column without casting every
            ' time.
            dt760_268 = CType(Me.Table, _760_268DataTable)
        End Sub

        ''' <summary>
        ''' Each property reads Me(column) first, so it fails if the cached table's column field is
        ''' Nothing.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_268.FLAGColumn), dt760_268.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_268.FLAGColumn), Value, dt760_268.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_268.DatVarColumn), dt760_268.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_268.DatVarColumn), Value, dt760_268.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_268.OraVarColumn), dt760_268.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_268.OraVarColumn), Value, dt760_268.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_268.FlagEditColumn), dt760_268.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_268.FlagEditColumn), Value, dt760_268.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_268.ChiavePadreDicColumn), dt760_268.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_268.ChiavePadreDicColumn), Value, dt760_268.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_268.ChiavePadreCustomColumn), dt760_268.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_268.ChiavePadreCustomColumn), Value, dt760_268.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_268.ChiaveCustomColumn), dt760_268.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_268.ChiaveCustomColumn), Value, dt760_268.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property PerFor() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_268.PerForColumn), dt760_268.PerForColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_268.PerForColumn), Value, dt760_268.PerForColumn.ColumnName)
            End Set
        End Property

        Public Property CodEst() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_268.CodEstColumn), dt760_268.CodEstColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_268.CodEstColumn), Value, dt760_268.CodEstColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The plain getter passes False as the GetFieldlong flag, while the overload below lets
        ''' the caller choose it.
        ''' </summary>
        Public Property ImpNaz() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_268.ImpNazColumn), dt760_268.ImpNazColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(dt760_268.ImpNazColumn), Value, dt760_268.ImpNazColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Same value as ImpNaz, with the caller's bolNegative passed through to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property ImpNaz(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_268.ImpNazColumn), dt760_268.ImpNazColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpEst() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_268.ImpEstColumn), dt760_268.ImpEstColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(dt760_268.ImpEstColumn), Value, dt760_268.ImpEstColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Same value as ImpEst, with the caller's bolNegative passed through to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property ImpEst(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_268.ImpEstColumn), dt760_268.ImpEstColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Art168ter() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_268.Art168terColumn), dt760_268.Art168terColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_268.Art168terColumn), Value, dt760_268.Art168terColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_268.Sys_NumArcColumn), dt760_268.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_268.Sys_NumArcColumn), Value, dt760_268.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Setting this overwrites the auto-incremented value; because it is part of the key, a
        ''' colliding value breaks the unique constraint when the row is added or changed.
        ''' </summary>
        Public Property Sys_Identity() As Int32
            Get
                Return MyBase.GetFieldInt(Me(dt760_268.Sys_IdentityColumn), dt760_268.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                MyBase.SetField(Me(dt760_268.Sys_IdentityColumn), Value, dt760_268.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Must be set before the row is added, since the column rejects nulls and has no default.
        ''' </summary>
        Public Property Sys_NumDic() As Int32
            Get
                Return MyBase.GetFieldInt(Me(dt760_268.Sys_NumDicColumn), dt760_268.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                MyBase.SetField(Me(dt760_268.Sys_NumDicColumn), Value, dt760_268.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class ' _760_268Row

End Class ' ds760_268
