' Defines a typed data set holding one table named 760_014, with string, Long and Integer columns
' and a five-column primary key. The outer set creates the table, or rebuilds it from a stored
' schema, and keeps a typed field pointing at it. The nested table class builds the columns and
' the key and hands out typed rows. The row class reads and writes each column through base-class
' helpers, reaching the column objects through its owning table. Every path that yields a new
' table object (construction, deserialization, cloning) ends with the cached fields bound to the
' live objects, through InitClass or InitVars.
Imports Bridator.Framework.Base.Serv_DefBase
''' <summary>
''' Serializable lets the set pass through binary serialization, which calls the protected
''' constructor below; DebuggerStepThrough makes the debugger step over these members instead of
''' into them.
''' </summary>
<Serializable(), System.Diagnostics.DebuggerStepThrough()> Public Class ds760_014
    Inherits DataSetBase

    ''' <summary>
    ''' Typed reference to the single table; set by InitClass on normal construction and by InitVars
    ''' after deserialization or cloning, and left Nothing if no table named 760_014 is present.
    ''' </summary>
    Private dt760_014 As _760_014DataTable

    ''' <summary>
    ''' Builds the set from scratch: one empty table with all its columns and its key.
    ''' </summary>
    Public Sub New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization path. When the stored data includes an XmlSchema string, the table shape is
    ''' rebuilt from that schema rather than from InitClass; otherwise the set is built as new. In
    ''' both cases GetSerializationData then loads the serialized contents into whatever tables are
    ''' now present.
    ''' </summary>
    protected Sub New(info As System.Runtime.Serialization.SerializationInfo, context As System.Runtime.Serialization.StreamingContext)
        Dim strSchema As String = info.GetValue("XmlSchema", GetType(String))
        If (Not (strSchema) Is Nothing) Then 
            Dim ds As DataSet = New DataSet
            ds.ReadXmlSchema(New Xml.XmlTextReader(New IO.StringReader(strSchema)))
            ' Only a table of exactly this name is recreated as the typed class; the constructor
            ' used here takes nothing from the schema table but its name.
            If Not ds.Tables("760_014") Is Nothing Then Tables.Add(New _760_014DataTable(ds.Tables("760_014")))
            ' Name and constraint enforcement come from the schema instead of the defaults
            ' InitClass would set.
            DataSetName = ds.DataSetName
            EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add brings in the columns from the schema. The table built from
            ' another table has none of bridator own, so this step gives it all of bridator columns.
            Merge(ds, False, Data.MissingSchemaAction.Add)
            ' The table was added without setting the typed field, so InitVars binds dt760_014 and
            ' its column fields here, after Merge has created the columns.
            InitVars()
        Else
            InitClass()
        End If
        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds cached references by name once the tables exist. If no 760_014 table is present, the
    ''' CType of Nothing yields Nothing and the table step is skipped.
    ''' </summary>
    Friend Sub InitVars()
        dt760_014 = CType(Tables("760_014"), _760_014DataTable)
        If Not (dt760_014 Is Nothing) Then dt760_014.InitVars()
    End Sub

    ''' <summary>
    ''' The table's own constructor builds the columns and key before it is added, so
    ''' EnforceConstraints True applies to the key from the start.
    ''' </summary>
    Private Sub InitClass()
        DataSetName = "ds760_014"
        EnforceConstraints = True
        dt760_014 = New _760_014DataTable()
        Tables.Add(dt760_014)
    End Sub

    ''' <summary>
    ''' Returning False here and in ShouldSerializeRelations keeps these collections out of designer
    ''' code serialization.
    ''' </summary>
    protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Matches on the exact runtime type, so a table of a derived type is not returned when its
    ''' base type is asked for. Returns the first match, or Nothing when none matches; passing
    ''' GetType(_760_014DataTable) returns the one table here.
    ''' </summary>
    Public Function GetTabellaByType(objtype As Type) As DataTableBase
        Dim dt As DataTable
        For Each dt In Tables
            If Equals(dt.GetType, objtype) Then Return CType(dt, DataTableBase)
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached field, so it reflects whichever table object InitClass or InitVars last
    ''' bound.
    ''' </summary>
    Public ReadOnly Property _760_014() As _760_014DataTable
        Get
            Return dt760_014
        End Get
    End Property

    ''' <summary>
    ''' InitVars rebinds the typed field to the table in the clone's own Tables, so _760_014 on the
    ''' clone never hands back a table of the source set.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim ds760_014 As ds760_014 = CType(MyBase.Clone, ds760_014)
        ds760_014.InitVars()
        Return ds760_014
    End Function

    ''' <summary>
    ''' Typed table: owns the column definitions, the primary key and the factory that makes rows of
    ''' type _760_014Row.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Public Class _760_014DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' One cached column per field below, each set by InitClass when built or by InitVars when
        ''' looked up by name; a name not found in Columns leaves its field Nothing.
        ''' </summary>
        Private dcFLAG As DataColumn

        Private dcDatVar As DataColumn

        Private dcOraVar As DataColumn

        Private dcFlagEdit As DataColumn

        Private dcChiavePadreDic As DataColumn

        Private dcChiavePadreCustom As DataColumn

        Private dcChiaveCustom As DataColumn

        Private dcCodFis As DataColumn

        Private dcData As DataColumn

        Private dcImporto As DataColumn

        Private dcSys_NumArc As DataColumn

        Private dcSys_Identity As DataColumn

        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Used for a fresh table: InitClass runs first, then five base-class settings are given
        ''' the same values as in the other constructor.
        ''' </summary>
        friend Sub New()
            MyBase.New("760_014")
            InitClass()
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Takes only the name from the given table and copies none of its columns, rows or
        ''' constraints; the caller must supply the columns and then call InitVars, as the
        ''' serialization constructor does.
        ''' </summary>
        friend Sub New(table As DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Must run after every column exists; otherwise the row properties receive Nothing for the
        ''' missing columns.
        ''' </summary>
        Friend Sub InitVars()

            dcFLAG = Columns("FLAG")

            dcDatVar = Columns("DatVar")

            dcOraVar = Columns("OraVar")

            dcFlagEdit = Columns("FlagEdit")

            dcChiavePadreDic = Columns("ChiavePadreDic")

            dcChiavePadreCustom = Columns("ChiavePadreCustom")

            dcChiaveCustom = Columns("ChiaveCustom")

            dcCodFis = Columns("CodFis")

            dcData = Columns("Data")

            dcImporto = Columns("Importo")

            dcSys_NumArc = Columns("Sys_NumArc")

            dcSys_Identity = Columns("Sys_Identity")

            dcSys_NumDic = Columns("Sys_NumDic")

        End Sub

        ''' <summary>
        ''' The order of the Add calls is the order of Columns. Every string column gets a
        ''' MaxLength, while the two Integer columns and the Long amount do not.
        ''' </summary>
        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            ' MaxLength is checked when a value is assigned, so a longer string throws at once and
            ' is never cut short. For example, a 12-character CodFis fails against bridator limit of
            ' 11.
            dcFLAG.MaxLength = 1
            Columns.Add(dcFLAG)

            dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            Columns.Add(dcDatVar)

            dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Columns.Add(dcOraVar)

            dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Columns.Add(dcFlagEdit)

            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' Only these three columns carry the PK extended property; Sys_NumArc and Sys_Identity
            ' enter the primary key below without it.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreDic)

            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreCustom)

            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveCustom)

            dcCodFis = New DataColumn("CodFis", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodFis.MaxLength = 11
            Columns.Add(dcCodFis)

            dcData = New DataColumn("Data", GetType(String), Nothing, System.Data.MappingType.Element)
            dcData.MaxLength = 8
            Columns.Add(dcData)

            dcImporto = New DataColumn("Importo", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcImporto)

            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Columns.Add(dcSys_NumArc)

            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            ' Each NewRow takes the next value. Starting at 1 with step 1, three NewRow calls give
            ' 1, 2 and 3, and the next gives 4 even if one of those rows was never added or was
            ' removed.
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)

            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
            ' With no default value, a row whose Sys_NumDic is left unset is rejected when it is
            ' added to the table.
            dcSys_NumDic.AllowDBNull = False
            Columns.Add(dcSys_NumDic)

            ' The last argument makes this five-column set the primary key, which also forbids
            ' nulls in those columns. The same parent keys and archive can repeat across rows,
            ' because Sys_Identity keeps each row apart. FindByKey depends on this key and on the
            ' order of bridator columns.
            Constraints.Add(New UniqueConstraint("Uqc760_014", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))

        End Sub

        ''' <summary>
        ''' The row class reaches its column objects through these accessors, so the fields must be
        ''' bound before any row property is used.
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

        Public ReadOnly Property CodFisColumn() As DataColumn

            Get
                Return dcCodFis
            End Get
        End Property

        Public ReadOnly Property DataColumn() As DataColumn

            Get
                Return dcData
            End Get
        End Property

        Public ReadOnly Property ImportoColumn() As DataColumn

            Get
                Return dcImporto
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
        ''' Counts every row in the collection, including rows marked deleted whose changes have not
        ''' yet been accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer

            Get
                Return Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at a zero-based index; an index outside 0 to Count - 1 throws.
        ''' </summary>
        Public Default ReadOnly Property Item(index As Integer) As _760_014Row
            Get
                Return CType(Rows(index), _760_014Row)
            End Get
        End Property

        ''' <summary>
        ''' The cloned table has bridator own column objects, so the fields must be rebound to them.
        ''' Otherwise row accessors would read the original table's columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim dt760_014 As _760_014DataTable = CType(MyBase.Clone, _760_014DataTable)
            dt760_014.InitVars()
            Return dt760_014
        End Function

        Public Function New_760_014Row() As _760_014Row
            ' The new row is detached and already holds bridator Sys_Identity value. It is not part of
            ' the table until Add_760_014Row is called.
            Return CType(NewRow(), _760_014Row)
        End Function

        ''' <summary>
        ''' Takes the row out of the collection at once instead of marking it deleted, so it is no
        ''' longer tracked as a pending change.
        ''' </summary>
        Public Sub Remove_760_014Row(row As _760_014Row)
            Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding checks the primary key and the non-null columns. A duplicate of all five key
        ''' values, or an unset Sys_NumDic, throws and the row is not added.
        ''' </summary>
        Public Sub Add_760_014Row(row As _760_014Row)
            Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Yields the rows as plain objects; callers cast each one to _760_014Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Makes NewRow and row loading build _760_014Row objects, which keeps the casts in Item,
        ''' New_760_014Row and FindByKey valid; GetRowType below must name the same type.
        ''' </summary>
        protected Overrides Function NewRowFromBuilder(builder As DataRowBuilder) As DataRow
            Return New _760_014Row(builder)
        End Function

        protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_014Row)
        End Function

        ''' <summary>
        ''' Arguments go in the key's column order. Rows.Find returns Nothing when no row matches
        ''' and throws if the table has no primary key. For example, FindByKey(a, b, c, d, 7) finds
        ''' only the row whose Sys_Identity is 7 and whose other four key values equal a, b, c and
        ''' d.
        ''' </summary>
        Public Function FindByKey(ChiavePadreDic As String, ChiavePadreCustom As String, ChiaveCustom As String, Sys_NumArc As String, Sys_Identity As Integer) As _760_014Row
            Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_014Row)
        End Function
    End Class

    ''' <summary>
    ''' Typed row: each property reads or writes one column through the base-class helpers, passing
    ''' the current value and the column name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Public Class _760_014Row
        Inherits DataRowBase

        Private dt760_014 As _760_014DataTable

        ''' <summary>
        ''' Caches the owning table so the properties can reach its column objects. Rows are made
        ''' only through NewRowFromBuilder of this table type, so the cast holds.
        ''' </summary>
        Friend Sub New(rb As DataRowBuilder)
            MyBase.New(rb)
            dt760_014 = CType(Table, _760_014DataTable)
        End Sub

        Public Property FLAG() As String

            Get
                Return GetFieldString(Me(dt760_014.FLAGColumn), dt760_014.FLAGColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_014.FLAGColumn), Value, dt760_014.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String

            Get
                Return GetFieldString(Me(dt760_014.DatVarColumn), dt760_014.DatVarColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_014.DatVarColumn), Value, dt760_014.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String

            Get
                Return GetFieldString(Me(dt760_014.OraVarColumn), dt760_014.OraVarColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_014.OraVarColumn), Value, dt760_014.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String

            Get
                Return GetFieldString(Me(dt760_014.FlagEditColumn), dt760_014.FlagEditColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_014.FlagEditColumn), Value, dt760_014.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String

            Get
                Return GetFieldString(Me(dt760_014.ChiavePadreDicColumn), dt760_014.ChiavePadreDicColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_014.ChiavePadreDicColumn), Value, dt760_014.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String

            Get
                Return GetFieldString(Me(dt760_014.ChiavePadreCustomColumn), dt760_014.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_014.ChiavePadreCustomColumn), Value, dt760_014.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String

            Get
                Return GetFieldString(Me(dt760_014.ChiaveCustomColumn), dt760_014.ChiaveCustomColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_014.ChiaveCustomColumn), Value, dt760_014.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property CodFis() As String

            Get
                Return GetFieldString(Me(dt760_014.CodFisColumn), dt760_014.CodFisColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_014.CodFisColumn), Value, dt760_014.CodFisColumn.ColumnName)
            End Set
        End Property

        Public Property Data() As String

            Get
                Return GetFieldString(Me(dt760_014.DataColumn), dt760_014.DataColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_014.DataColumn), Value, dt760_014.DataColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The plain getter passes False as the third argument, so it returns the same value as
        ''' Importo(False).
        ''' </summary>
        Public Property Importo() As Long

            Get
                Return GetFieldlong(Me(dt760_014.ImportoColumn), dt760_014.ImportoColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt760_014.ImportoColumn), Value, dt760_014.ImportoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload that forwards the caller's flag to the same helper; this form has no
        ''' setter.
        ''' </summary>
        Public ReadOnly Property Importo(bolNegative As Boolean) As Long

            Get
                Return GetFieldlong(Me(dt760_014.ImportoColumn), dt760_014.ImportoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Sys_NumArc() As String

            Get
                Return GetFieldString(Me(dt760_014.Sys_NumArcColumn), dt760_014.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_014.Sys_NumArcColumn), Value, dt760_014.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The setter can overwrite the value given by auto-increment. For a row already in the
        ''' table, a value that repeats another row's full five-value key fails the primary key
        ''' check.
        ''' </summary>
        Public Property Sys_Identity() As Integer

            Get
                Return GetFieldInt(Me(dt760_014.Sys_IdentityColumn), dt760_014.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_014.Sys_IdentityColumn), Value, dt760_014.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Integer

            Get
                Return GetFieldInt(Me(dt760_014.Sys_NumDicColumn), dt760_014.Sys_NumDicColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_014.Sys_NumDicColumn), Value, dt760_014.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class
End Class
