' Defines a typed DataSet holding a single table named "760_252" with 23 columns, plus the typed
' row class used to read and write that table's fields. ds760_252 creates or rebuilds the table,
' stores it in Tables, and caches it in dt760_252 for the _760_252 property. The table builds its
' columns and a five-column primary-key constraint, then caches each column in a field. Every row
' accessor reads those cached column fields through the table, so the table's InitVars has to run
' after its columns exist and before any row property is used. Several Short setters reject values
' that are not in a fixed list of allowed values.
Imports Bridator.Framework.Base.Serv_DefBase
''' <summary>
''' Serializable so the dataset can be rebuilt through the protected constructor below.
''' DebuggerStepThrough makes the debugger step over all of this class's code.
''' </summary>
<Serializable(), System.Diagnostics.DebuggerStepThrough()> Public Class ds760_252
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    ''' <summary>
    ''' Cached reference to the table in Tables, set by InitClass or InitVars; it stays Nothing if
    ''' no table named "760_252" is present.
    ''' </summary>
    Private dt760_252 As _760_252DataTable

    ''' <summary>
    ''' Builds the schema from code: one typed table with its columns and key, and no data.
    ''' </summary>
    Public Sub New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. It takes the schema from the "XmlSchema" entry when there is
    ''' one, and otherwise builds it from code; in both cases the row data is read afterwards by
    ''' GetSerializationData.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' Create mock container DataSet to expose schema
        Dim strSchema As String
        ' GetValue throws if the entry is absent; a stored Nothing becomes Nothing through CStr
        ' and takes the Else branch.
        strSchema = CStr(info.GetValue("XmlSchema", GetType(String)))
        ' The schema is read into a separate DataSet so its table name, dataset name and
        ' constraint setting can be copied onto this instance.
        If Not strSchema Is Nothing Then
            Dim ds As New DataSet
            ' Us Xml to handle Unicode and Validation
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))

            ' Copy table references
            If Not ds.Tables.Item("760_252") Is Nothing Then
                ' The typed table built from ds's table takes only its name and has no columns
                ' yet. The Merge below with MissingSchemaAction.Add fills it, because a table with
                ' a matching name receives any columns it lacks, and the other schema tables are
                ' added as well.
                Tables.Add(New _760_252DataTable(ds.Tables.Item("760_252")))
            End If
            ' Copy property values
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' We have an embedded schema, merge if present
            Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Runs only after Merge, because the column fields can be cached only once the merged
            ' columns exist; calling it earlier would leave every column field Nothing.
            InitVars()
        Else
            ' With no stored schema, the table and columns come from code exactly as in the public
            ' constructor.
            InitClass()
        End If
        ' Inherited DataSet method that loads the rows from the serialization info into the tables
        ' set up above, so the schema has to be complete before it runs.
        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the cached table, and through it the table's column fields, to whatever is currently
    ''' in Tables; called after deserialization and cloning.
    ''' </summary>
    Friend Sub InitVars()
        ' The lookup uses the name "760_252". A missing table gives Nothing, and a table of
        ' another type makes CType throw InvalidCastException.
        dt760_252 = CType(Me.Tables.Item("760_252"), _760_252DataTable)
        ' Skipped when the table is missing, so the dataset is left with no cached table rather
        ' than failing.
        If Not dt760_252 Is Nothing Then dt760_252.InitVars()
    End Sub

    ''' <summary>
    ''' Called only from the constructors. It is the one place where the table is created in code
    ''' and added, so dt760_252 and Tables refer to the same object.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_252"
        ' With constraints enforced, the Uqc760_252 key and the AllowDBNull and MaxLength column
        ' rules are checked when rows are added or changed.
        Me.EnforceConstraints = True
        dt760_252 = New _760_252DataTable
        Tables.Add(dt760_252)
    End Sub

    ''' <summary>
    ''' Returning False tells design-time serialization not to write the Tables collection, since
    ''' the constructors rebuild the tables.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same as ShouldSerializeTables, for the Relations collection. This dataset defines no
    ''' relations.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returns the first table whose runtime type is exactly objtype. Equals on Type does not match
    ''' base types, so passing DataTableBase finds no _760_252DataTable.
    ''' </summary>
    Public Function GetTabellaByType(objtype As Type) As DataTableBase
        For Each tmpTabella As DataTable In Tables
            ' Example: GetTabellaByType(GetType(_760_252DataTable)) returns the table added by
            ' InitClass.
            If tmpTabella.GetType.Equals(objtype) Then
                Return tmpTabella
            End If
        Next
        ' Reached when no table matches, including when Tables is empty.
        Return Nothing
    End Function


    ''' <summary>
    ''' Gives the cached field, not a fresh lookup, so it is only as current as the last InitClass
    ''' or InitVars call.
    ''' </summary>
    Public ReadOnly Property _760_252() As _760_252DataTable
        Get
            Return dt760_252
        End Get
    End Property


    ''' <summary>
    ''' MyBase.Clone produces a new ds760_252 with the schema but no rows.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As ds760_252 = CType(MyBase.Clone, ds760_252)
        ' Without this call, the clone's cached field would not point to the table held in the
        ' clone's own Tables collection.
        cln.InitVars()
        Return cln
    End Function


    '*************************************************** 
    '**********       Nuove classi Annidate   *********       
    '*************************************************** 


    <System.Diagnostics.DebuggerStepThrough()> Public Class _760_252DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable


        ''' <summary>
        ''' One cached column per schema column, set by InitClass when the table is built in code
        ''' and by InitVars otherwise. The typed row properties read all of their columns through
        ''' these fields.
        ''' </summary>
        Private dcFLAG As System.Data.DataColumn
        Private dcDatVar As System.Data.DataColumn
        Private dcOraVar As System.Data.DataColumn
        Private dcFlagEdit As System.Data.DataColumn
        Private dcChiavePadreDic As System.Data.DataColumn
        Private dcChiavePadreCustom As System.Data.DataColumn
        Private dcChiaveCustom As System.Data.DataColumn
        Private dcCalc_CS As System.Data.DataColumn
        Private dcCodFis As System.Data.DataColumn
        Private dcAnno As System.Data.DataColumn
        Private dcTipoSpesa As System.Data.DataColumn
        Private dcTipo As System.Data.DataColumn
        Private dcRate As System.Data.DataColumn
        Private dcNumRata As System.Data.DataColumn
        Private dcTotSpesa As System.Data.DataColumn
        Private dcImpSpesa As System.Data.DataColumn
        Private dcPercentuale As System.Data.DataColumn
        Private dcDetraz As System.Data.DataColumn
        Private dcImpRata As System.Data.DataColumn
        Private dcProvenienza As System.Data.DataColumn
        Private dcSys_NumArc As System.Data.DataColumn
        Private dcSys_Identity As System.Data.DataColumn
        Private dcSys_NumDic As System.Data.DataColumn


        ''' <summary>
        ''' Used by ds760_252.InitClass. Builds all columns here, so the column fields are valid
        ''' without a call to InitVars.
        ''' </summary>
        Friend Sub New()
            ' The table name must stay "760_252", because both ds760_252.InitVars and the
            ' deserialization constructor look the table up by that name.
            MyBase.New("760_252")
            InitClass()
            ' The base-class settings here are repeated in the other constructor. Any change must
            ' be made in both places so that tables built from code and from a schema behave
            ' alike.
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"

        End Sub

        ''' <summary>
        ''' Used when the schema comes from elsewhere. Only the name is taken from the source table:
        ''' no columns are created, so the caller must add them, for example through Merge, and then
        ''' call InitVars.
        ''' </summary>
        Friend Sub New(ByVal table As System.Data.DataTable)
            ' The source table's name is kept as it is, so ds760_252.InitVars can find this table
            ' only if that name is "760_252".
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"

        End Sub

        ''' <summary>
        ''' Looks each column up by name. DataColumnCollection returns Nothing for a name that is
        ''' not present, so a missing column leaves its field Nothing, and the row property that
        ''' uses it fails when called.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = Me.Columns("FLAG")
            Me.dcDatVar = Me.Columns("DatVar")
            Me.dcOraVar = Me.Columns("OraVar")
            Me.dcFlagEdit = Me.Columns("FlagEdit")
            Me.dcChiavePadreDic = Me.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = Me.Columns("ChiaveCustom")
            Me.dcCalc_CS = Me.Columns("Calc_CS")
            Me.dcCodFis = Me.Columns("CodFis")
            Me.dcAnno = Me.Columns("Anno")
            Me.dcTipoSpesa = Me.Columns("TipoSpesa")
            Me.dcTipo = Me.Columns("Tipo")
            Me.dcRate = Me.Columns("Rate")
            Me.dcNumRata = Me.Columns("NumRata")
            Me.dcTotSpesa = Me.Columns("TotSpesa")
            Me.dcImpSpesa = Me.Columns("ImpSpesa")
            Me.dcPercentuale = Me.Columns("Percentuale")
            Me.dcDetraz = Me.Columns("Detraz")
            Me.dcImpRata = Me.Columns("ImpRata")
            Me.dcProvenienza = Me.Columns("Provenienza")
            Me.dcSys_NumArc = Me.Columns("Sys_NumArc")
            Me.dcSys_Identity = Me.Columns("Sys_Identity")
            Me.dcSys_NumDic = Me.Columns("Sys_NumDic")

        End Sub

        ''' <summary>
        ''' Column order and types here define the schema. String columns get a MaxLength, and
        ''' setting a longer string makes the DataColumn throw.
        ''' </summary>
        Private Sub InitClass()
            Me.dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Example: assigning "AB" to FLAG is rejected because the column allows only 1
            ' character.
            Me.dcFLAG.MaxLength = 1
            Me.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New System.Data.DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            Me.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New System.Data.DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            Me.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            Me.Columns.Add(Me.dcFlagEdit)
            Me.dcChiavePadreDic = New System.Data.DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            ' The "PK" extended property is only stored as metadata here. The actual key is the
            ' Uqc760_252 constraint at the end of this method.
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiavePadreDic)
            Me.dcChiavePadreCustom = New System.Data.DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiavePadreCustom)
            Me.dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiaveCustom)
            ' Calc_CS, TipoSpesa, Tipo, Percentuale and Provenienza are Int16 columns whose row
            ' setters check values against a fixed list; Rate and NumRata are Int16 with no such
            ' check.
            Me.dcCalc_CS = New System.Data.DataColumn("Calc_CS", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCalc_CS)
            Me.dcCodFis = New System.Data.DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodFis.MaxLength = 11
            Me.Columns.Add(Me.dcCodFis)
            Me.dcAnno = New System.Data.DataColumn("Anno", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnno.MaxLength = 4
            Me.Columns.Add(Me.dcAnno)
            Me.dcTipoSpesa = New System.Data.DataColumn("TipoSpesa", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTipoSpesa)
            Me.dcTipo = New System.Data.DataColumn("Tipo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTipo)
            Me.dcRate = New System.Data.DataColumn("Rate", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcRate)
            Me.dcNumRata = New System.Data.DataColumn("NumRata", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcNumRata)
            ' The amount columns TotSpesa, ImpSpesa, Detraz and ImpRata are Int64 and have extra
            ' row getters that take a bolNegative argument.
            Me.dcTotSpesa = New System.Data.DataColumn("TotSpesa", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTotSpesa)
            Me.dcImpSpesa = New System.Data.DataColumn("ImpSpesa", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcImpSpesa)
            Me.dcPercentuale = New System.Data.DataColumn("Percentuale", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcPercentuale)
            Me.dcDetraz = New System.Data.DataColumn("Detraz", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcDetraz)
            Me.dcImpRata = New System.Data.DataColumn("ImpRata", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcImpRata)
            Me.dcProvenienza = New System.Data.DataColumn("Provenienza", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcProvenienza)
            Me.dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(Me.dcSys_NumArc)
            Me.dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Rows get 1, 2, 3 and so on in creation order, so each new row differs from earlier
            ' ones in at least this key column.
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' No default value is set, so a row added without setting Sys_NumDic fails with a
            ' null-value error from the table.
            Me.dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(Me.dcSys_NumDic)
            ' The True argument makes this the table's PrimaryKey, which FindByKey requires.
            ' Primary-key columns also disallow nulls, so all three Chiave columns and Sys_NumArc
            ' must be set before Add. Two rows with the same four string keys still differ through
            ' Sys_Identity, for example 1 and 2.
            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc760_252", New System.Data.DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, True))
        End Sub

        Public ReadOnly Property FLAGColumn() As System.Data.DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property

        Public ReadOnly Property DatVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property

        Public ReadOnly Property OraVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property

        Public ReadOnly Property FlagEditColumn() As System.Data.DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property

        Public ReadOnly Property ChiavePadreDicColumn() As System.Data.DataColumn
            Get
                Return Me.dcChiavePadreDic
            End Get
        End Property

        Public ReadOnly Property ChiavePadreCustomColumn() As System.Data.DataColumn
            Get
                Return Me.dcChiavePadreCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As System.Data.DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property Calc_CSColumn() As System.Data.DataColumn
            Get
                Return Me.dcCalc_CS
            End Get
        End Property

        Public ReadOnly Property CodFisColumn() As System.Data.DataColumn
            Get
                Return Me.dcCodFis
            End Get
        End Property

        Public ReadOnly Property AnnoColumn() As System.Data.DataColumn
            Get
                Return Me.dcAnno
            End Get
        End Property

        Public ReadOnly Property TipoSpesaColumn() As System.Data.DataColumn
            Get
                Return Me.dcTipoSpesa
            End Get
        End Property

        Public ReadOnly Property TipoColumn() As System.Data.DataColumn
            Get
                Return Me.dcTipo
            End Get
        End Property

        Public ReadOnly Property RateColumn() As System.Data.DataColumn
            Get
                Return Me.dcRate
            End Get
        End Property

        Public ReadOnly Property NumRataColumn() As System.Data.DataColumn
            Get
                Return Me.dcNumRata
            End Get
        End Property

        Public ReadOnly Property TotSpesaColumn() As System.Data.DataColumn
            Get
                Return Me.dcTotSpesa
            End Get
        End Property

        Public ReadOnly Property ImpSpesaColumn() As System.Data.DataColumn
            Get
                Return Me.dcImpSpesa
            End Get
        End Property

        Public ReadOnly Property PercentualeColumn() As System.Data.DataColumn
            Get
                Return Me.dcPercentuale
            End Get
        End Property

        Public ReadOnly Property DetrazColumn() As System.Data.DataColumn
            Get
                Return Me.dcDetraz
            End Get
        End Property

        Public ReadOnly Property ImpRataColumn() As System.Data.DataColumn
            Get
                Return Me.dcImpRata
            End Get
        End Property

        Public ReadOnly Property ProvenienzaColumn() As System.Data.DataColumn
            Get
                Return Me.dcProvenienza
            End Get
        End Property

        Public ReadOnly Property Sys_NumArcColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property

        ''' <summary>
        ''' Same value as Rows.Count, exposed on the table so callers need not go through Rows.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Default property, so table(0) gives the first row already cast to _760_252Row. An index
        ''' outside 0 to Count-1 makes Rows throw.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_252Row
            Get
                Return CType(Me.Rows(index), _760_252Row)
            End Get
        End Property

        ''' <summary>
        ''' MyBase.Clone copies the schema without rows.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable
            ' Rebinding makes the clone's cached columns refer to bridator own Columns collection, not
            ' to the source table's.
            Dim cln As _760_252DataTable = CType(MyBase.Clone, _760_252DataTable)
            cln.InitVars()
            Return cln
        End Function


        Public Function New_760_252Row() As _760_252Row
            ' The new row is detached. It gets bridator Sys_Identity now but enters the table only
            ' through Add_760_252Row, where the constraints are checked.
            Return CType(Me.NewRow, _760_252Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out at once instead of marking it Deleted, so no pending
        ''' deletion remains for a later update to act on.
        ''' </summary>
        Public Sub Remove_760_252Row(ByVal row As _760_252Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' This is where constraints are checked. A duplicate key, a null in a non-nullable column,
        ''' or a row that belongs to another table makes the add throw.
        ''' </summary>
        Public Sub Add_760_252Row(ByVal row As _760_252Row)
            Me.Rows.Add(row)
        End Sub
        ' Implement IEnumerable
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Items are _760_252Row instances because NewRowFromBuilder creates every row of this
            ' table. Adding or removing rows while enumerating makes the enumerator throw.
            Return Me.Rows.GetEnumerator
        End Function


        ''' <summary>
        ''' Called by DataTable whenever it creates a row, including NewRow, loading and merging, so
        ''' every row in this table is a _760_252Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _760_252Row(builder)
        End Function

        ''' <summary>
        ''' Tells DataTable which row type to use when it builds typed row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_252Row)
        End Function

        ''' <summary>
        ''' Arguments must follow the constraint's column order: ChiavePadreDic, ChiavePadreCustom,
        ''' ChiaveCustom, Sys_NumArc, Sys_Identity. All five are needed, because the key includes
        ''' the auto-increment identity.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_252Row
            ' Rows.Find uses the PrimaryKey set by Uqc760_252 and returns Nothing when no row
            ' matches, so the cast yields Nothing too.
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_252Row)
        End Function

    End Class


    ''' <summary>
    ''' Typed row. Each property reads or writes the cell of one column through the base-class
    ''' helpers, passing the column name along with the value.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Public Class _760_252Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The owning table, cached once in the constructor. Every accessor reaches its column
        ''' through this reference.
        ''' </summary>
        Private dt760_252 As _760_252DataTable

        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Rows are created only through the table's NewRowFromBuilder, so Me.Table is always a
            ' _760_252DataTable here.
            Me.dt760_252 = CType(Me.Table, _760_252DataTable)
        End Sub

        ''' <summary>
        ''' String properties pass the current cell and the column name to GetFieldString, and the
        ''' setter sends the current cell, the new value and the column name to SetField.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_252.FLAGColumn), Me.dt760_252.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Val As String)
                Me.SetField(Me.Item(Me.dt760_252.FLAGColumn), Val, Me.dt760_252.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_252.DatVarColumn), Me.dt760_252.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Val As String)
                Me.SetField(Me.Item(Me.dt760_252.DatVarColumn), Val, Me.dt760_252.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_252.OraVarColumn), Me.dt760_252.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Val As String)
                Me.SetField(Me.Item(Me.dt760_252.OraVarColumn), Val, Me.dt760_252.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_252.FlagEditColumn), Me.dt760_252.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Val As String)
                Me.SetField(Me.Item(Me.dt760_252.FlagEditColumn), Val, Me.dt760_252.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_252.ChiavePadreDicColumn), Me.dt760_252.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Val As String)
                Me.SetField(Me.Item(Me.dt760_252.ChiavePadreDicColumn), Val, Me.dt760_252.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_252.ChiavePadreCustomColumn), Me.dt760_252.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Val As String)
                Me.SetField(Me.Item(Me.dt760_252.ChiavePadreCustomColumn), Val, Me.dt760_252.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_252.ChiaveCustomColumn), Me.dt760_252.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Val As String)
                Me.SetField(Me.Item(Me.dt760_252.ChiaveCustomColumn), Val, Me.dt760_252.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Calc_CS accepts only the values in the list "0|1".
        ''' </summary>
        Public Property Calc_CS() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_252.Calc_CSColumn), Me.dt760_252.Calc_CSColumn.ColumnName)
            End Get
            Set(ByVal Val As Short)
                ' The test is a substring search on the value's text: 0 gives "0" and passes,
                ' while 2 gives "2" and is rejected.
                If Not "0|1".Contains(Val.ToString) Then
                    ' On rejection a modal message box is shown and the property exits before
                    ' SetField. The stored value stays as it was, and the caller gets no exception
                    ' or return value saying the value was refused.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_CS della tabella 760_252", Val.ToString)) : Exit Property
                End If
                Me.SetField(Me.Item(Me.dt760_252.Calc_CSColumn), Val, Me.dt760_252.Calc_CSColumn.ColumnName)
            End Set
        End Property

        Public Property CodFis() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_252.CodFisColumn), Me.dt760_252.CodFisColumn.ColumnName)
            End Get
            Set(ByVal Val As String)
                Me.SetField(Me.Item(Me.dt760_252.CodFisColumn), Val, Me.dt760_252.CodFisColumn.ColumnName)
            End Set
        End Property

        Public Property Anno() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_252.AnnoColumn), Me.dt760_252.AnnoColumn.ColumnName)
            End Get
            Set(ByVal Val As String)
                Me.SetField(Me.Item(Me.dt760_252.AnnoColumn), Val, Me.dt760_252.AnnoColumn.ColumnName)
            End Set
        End Property

        Public Property TipoSpesa() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_252.TipoSpesaColumn), Me.dt760_252.TipoSpesaColumn.ColumnName)
            End Get
            Set(ByVal Val As Short)
                ' A substring test accepts every digit run inside a list entry, so a multi-digit
                ' entry also lets bridator own digits through. This list is safe because it already
                ' holds every single digit: 0 to 17 pass, while 18 and -1 are not substrings and
                ' are rejected.
                If Not "0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15|16|17".Contains(Val.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoSpesa della tabella 760_252", Val.ToString)) : Exit Property
                End If
                Me.SetField(Me.Item(Me.dt760_252.TipoSpesaColumn), Val, Me.dt760_252.TipoSpesaColumn.ColumnName)
            End Set
        End Property

        Public Property Tipo() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_252.TipoColumn), Me.dt760_252.TipoColumn.ColumnName)
            End Get
            Set(ByVal Val As Short)
                ' The same substring test with the list "0|1|2|3|4|5|6|7": 0 to 7 pass, 8 is
                ' rejected, and 10 is rejected because "10" does not appear in the text.
                If Not "0|1|2|3|4|5|6|7".Contains(Val.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Tipo della tabella 760_252", Val.ToString)) : Exit Property
                End If
                Me.SetField(Me.Item(Me.dt760_252.TipoColumn), Val, Me.dt760_252.TipoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Rate and NumRata have no value check, so any Short is passed straight to SetField.
        ''' </summary>
        Public Property Rate() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_252.RateColumn), Me.dt760_252.RateColumn.ColumnName)
            End Get
            Set(ByVal Val As Short)
                Me.SetField(Me.Item(Me.dt760_252.RateColumn), Val, Me.dt760_252.RateColumn.ColumnName)
            End Set
        End Property

        Public Property NumRata() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_252.NumRataColumn), Me.dt760_252.NumRataColumn.ColumnName)
            End Get
            Set(ByVal Val As Short)
                Me.SetField(Me.Item(Me.dt760_252.NumRataColumn), Val, Me.dt760_252.NumRataColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The parameterless getter always passes False as the third argument of GetFieldLong. The
        ''' overload below lets the caller choose that argument.
        ''' </summary>
        Public Property TotSpesa() As Long
            Get
                Return GetFieldLong(Me.Item(Me.dt760_252.TotSpesaColumn), Me.dt760_252.TotSpesaColumn.ColumnName, False)
            End Get
            Set(ByVal Val As Long)
                Me.SetField(Me.Item(Me.dt760_252.TotSpesaColumn), Val, Me.dt760_252.TotSpesaColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only overload keyed by bolNegative. It reads the same TotSpesa cell and forwards
        ''' bolNegative unchanged to GetFieldLong.
        ''' </summary>
        Public ReadOnly Property TotSpesa(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me.Item(Me.dt760_252.TotSpesaColumn), Me.dt760_252.TotSpesaColumn.ColumnName, bolNegative)
            End Get

        End Property

        Public Property ImpSpesa() As Long
            Get
                Return GetFieldLong(Me.Item(Me.dt760_252.ImpSpesaColumn), Me.dt760_252.ImpSpesaColumn.ColumnName, False)
            End Get
            Set(ByVal Val As Long)
                Me.SetField(Me.Item(Me.dt760_252.ImpSpesaColumn), Val, Me.dt760_252.ImpSpesaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpSpesa(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me.Item(Me.dt760_252.ImpSpesaColumn), Me.dt760_252.ImpSpesaColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property Percentuale() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_252.PercentualeColumn), Me.dt760_252.PercentualeColumn.ColumnName)
            End Get
            Set(ByVal Val As Short)
                ' Percentuale accepts 0 to 6 by the same substring test; 7 and any negative value,
                ' whose text starts with "-", are rejected.
                If Not "0|1|2|3|4|5|6".Contains(Val.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Percentuale della tabella 760_252", Val.ToString)) : Exit Property
                End If
                Me.SetField(Me.Item(Me.dt760_252.PercentualeColumn), Val, Me.dt760_252.PercentualeColumn.ColumnName)
            End Set
        End Property

        Public Property Detraz() As Long
            Get
                Return GetFieldLong(Me.Item(Me.dt760_252.DetrazColumn), Me.dt760_252.DetrazColumn.ColumnName, False)
            End Get
            Set(ByVal Val As Long)
                Me.SetField(Me.Item(Me.dt760_252.DetrazColumn), Val, Me.dt760_252.DetrazColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Detraz(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me.Item(Me.dt760_252.DetrazColumn), Me.dt760_252.DetrazColumn.ColumnName, bolNegative)
            End Get

        End Property

        Public Property ImpRata() As Long
            Get
                Return GetFieldLong(Me.Item(Me.dt760_252.ImpRataColumn), Me.dt760_252.ImpRataColumn.ColumnName, False)
            End Get
            Set(ByVal Val As Long)
                Me.SetField(Me.Item(Me.dt760_252.ImpRataColumn), Val, Me.dt760_252.ImpRataColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpRata(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me.Item(Me.dt760_252.ImpRataColumn), Me.dt760_252.ImpRataColumn.ColumnName, bolNegative)
            End Get

        End Property

        Public Property Provenienza() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_252.ProvenienzaColumn), Me.dt760_252.ProvenienzaColumn.ColumnName)
            End Get
            Set(ByVal Val As Short)
                ' Provenienza accepts 0, 1 and 2 only; for example, 3 and -1 bring up the message
                ' box and leave the value unchanged.
                If Not "0|1|2".Contains(Val.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Provenienza della tabella 760_252", Val.ToString)) : Exit Property
                End If
                Me.SetField(Me.Item(Me.dt760_252.ProvenienzaColumn), Val, Me.dt760_252.ProvenienzaColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_252.Sys_NumArcColumn), Me.dt760_252.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Val As String)
                Me.SetField(Me.Item(Me.dt760_252.Sys_NumArcColumn), Val, Me.dt760_252.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Filled automatically by the table's auto-increment when the row is created.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me.Item(Me.dt760_252.Sys_IdentityColumn), Me.dt760_252.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Val As Integer)
                ' A value written here replaces the generated identity. Because Sys_Identity is
                ' part of the primary key, reusing an existing identity with the same other four
                ' keys makes the constraint throw.
                Me.SetField(Me.Item(Me.dt760_252.Sys_IdentityColumn), Val, Me.dt760_252.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Must be set before the row is added to the table, because the column disallows nulls and
        ''' has no default.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me.Item(Me.dt760_252.Sys_NumDicColumn), Me.dt760_252.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Val As Integer)
                Me.SetField(Me.Item(Me.dt760_252.Sys_NumDicColumn), Val, Me.dt760_252.Sys_NumDicColumn.ColumnName)
            End Set
        End Property


    End Class

End Class
