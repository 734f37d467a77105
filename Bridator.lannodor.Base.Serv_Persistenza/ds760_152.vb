''' <summary>
''' A typed ADO.NET DataSet that holds one table named "760_152", exposed as _760_152DataTable,
''' whose rows are _760_152Row objects with typed property access to 22 columns. A new instance gets
''' the table from InitClass, which builds every column and the five-column primary key. A
''' deserialized instance instead reads an XML schema string into a scratch DataSet, adds an empty
''' typed table under the same name, lets Merge supply its columns, and then calls InitVars to bind
''' the cached table and column fields. Clone on both the dataset and the table ends with InitVars
''' for the same reason. Each row caches its typed table and reaches every value through the table's
''' column fields, so those fields must be bound before any row property is used.
''' </summary>
<System.Serializable()> <System.Diagnostics.DebuggerStepThrough()> Public Class ds760_152
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    ''' <summary>
    ''' The single typed table. InitClass or InitVars sets it; it stays Nothing when a deserialized
    ''' schema has no table named "760_152".
    ''' </summary>
    Private dt760_152 As _760_152DataTable
    Public Sub New()
        MyBase.New()
        ' After InitClass the typed table and all its columns exist, so _760_152 is never Nothing
        ' on this path.
        InitClass()
    End Sub
    ''' <summary>
    ''' Deserialization constructor. It rebuilds the schema from the "XmlSchema" entry when one is
    ''' present; otherwise it builds the table the same way the parameterless constructor does.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()
        ' A Nothing schema string sends control to the Else branch, which gives a fully built
        ' table instead of an empty one.
        Dim strSchema As System.String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not (strSchema Is Nothing) Then
            Dim ds As System.Data.DataSet = New System.Data.DataSet
            ' Only the schema is loaded here: tables, columns and constraints, with no rows.
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The typed table is added only if the schema names a table "760_152". When it is
            ' added, it is empty, and it has that name so that Merge pairs it with the source
            ' table.
            If Not (ds.Tables("760_152") Is Nothing) Then Me.Tables.Add(New _760_152DataTable(ds.Tables("760_152")))
            ' Name and constraint setting are copied from the scratch DataSet before the merge, so
            ' the result carries the serialized values rather than the InitClass defaults.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add copies the source's columns and constraints into the
            ' matching table here, which is what gives the column-less typed table bridator schema.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' InitVars must follow Merge. Before the merge the typed table has no columns, so
            ' binding earlier would leave every column field Nothing.
            Me.InitVars()
        Else
            ' With no schema, the table, its columns and its unique key come from InitClass.
            Me.InitClass()
        End If
        ' This base call comes last in both branches, so the tables and column fields already
        ' exist when it runs.
        GetSerializationData(info, context)
    End Sub
    ''' <summary>
    ''' Looks the table up by name, then binds its column fields. A missing table gives Nothing and
    ''' skips the column binding. A table with that name that is not a _760_152DataTable makes the
    ''' CType throw InvalidCastException.
    ''' </summary>
    Friend Sub InitVars()
        dt760_152 = CType(Tables.Item("760_152"), _760_152DataTable)
        If Not (dt760_152 Is Nothing) Then dt760_152.InitVars()
    End Sub
    ''' <summary>
    ''' Used by the parameterless constructor and by deserialization without a schema. Constraints
    ''' are enforced from the start, and the table's Friend New() builds every column and the key.
    ''' </summary>
    Private Sub InitClass()
        DataSetName = "ds760_152"
        EnforceConstraints = True
        dt760_152 = New _760_152DataTable()
        Tables.Add(dt760_152)
    End Sub
    ''' <summary>
    ''' Returning False keeps the Tables collection out of property-based (designer) serialization.
    ''' The deserializing constructor rebuilds tables from the "XmlSchema" entry instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    ''' <summary>
    ''' Relations are handled the same way. This dataset defines no relations of its own.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
    ''' <summary>
    ''' Compares each table's exact runtime type with Is, so subclasses do not match. It returns the
    ''' first match, or Nothing when no table matches. For example, GetType(_760_152DataTable)
    ''' returns the typed table, while GetType(DataTableBase) returns Nothing.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        For Each tab As System.Data.DataTable In Me.Tables
            If tab.GetType Is objtype Then
                Return tab
            End If
        Next
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns the cached field as it is, so after deserialization from a schema without this table
    ''' it returns Nothing.
    ''' </summary>
    ReadOnly Property _760_152() As _760_152DataTable
        Get
            Return dt760_152
        End Get
    End Property
    ''' <summary>
    ''' After the base Clone copies the schema, InitVars makes the clone's fields refer to the
    ''' clone's own table and columns rather than staying unbound.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As ds760_152 = CType(MyBase.Clone, ds760_152)
        cln.InitVars()
        Return cln
    End Function
    ''' <summary>
    ''' Typed table with two construction paths. Friend New() builds its columns and key itself.
    ''' Friend New(table) starts empty and depends on a later Merge plus InitVars. Rows are created
    ''' as _760_152Row through NewRowFromBuilder.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Public Class _760_152DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        ''' <summary>
        ''' Each column field is set either by InitClass, which creates the column, or by InitVars,
        ''' which finds it by name. The row properties and the Column properties read these fields.
        ''' </summary>
        Private dcFLAG As System.Data.DataColumn
        Private dcDatVar As System.Data.DataColumn
        Private dcOraVar As System.Data.DataColumn
        Private dcFlagEdit As System.Data.DataColumn
        Private dcChiavePadreDic As System.Data.DataColumn
        Private dcChiavePadreCustom As System.Data.DataColumn
        Private dcChiaveCustom As System.Data.DataColumn
        Private dcCalc_T As System.Data.DataColumn
        Private dcValAtt As System.Data.DataColumn
        Private dcImpDov As System.Data.DataColumn
        Private dcRatez As System.Data.DataColumn
        Private dcVersCum As System.Data.DataColumn
        Private dcRataI As System.Data.DataColumn
        Private dcRataII As System.Data.DataColumn
        Private dcRataIIInt As System.Data.DataColumn
        Private dcRataIITot As System.Data.DataColumn
        Private dcRataIII As System.Data.DataColumn
        Private dcRataIIIInt As System.Data.DataColumn
        Private dcRataIIITot As System.Data.DataColumn
        Private dcSys_NumArc As System.Data.DataColumn
        Private dcSys_Identity As System.Data.DataColumn
        Private dcSys_NumDic As System.Data.DataColumn
        ''' <summary>
        ''' The base name "760_152" must match the name the dataset's InitVars looks up. The
        ''' base-class settings that follow are assigned after InitClass has built the columns.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_152")
            Me.InitClass()
            ' The same five settings are assigned in the table-copying constructor, so the two
            ' constructors must be changed together.
            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub
        ''' <summary>
        ''' Builds an empty table under the source table's name without calling InitClass, so it has
        ''' no columns, keys or constraints of bridator own. Columns arrive only through the later Merge,
        ''' and InitVars must run after that or every column field stays Nothing and every row
        ''' property fails.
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
        ''' Looks columns up by name. A name missing from the table leaves bridator field Nothing, and
        ''' the matching row property then fails.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcCalc_T = MyBase.Columns("Calc_T")
            dcValAtt = MyBase.Columns("ValAtt")
            dcImpDov = MyBase.Columns("ImpDov")
            dcRatez = MyBase.Columns("Ratez")
            dcVersCum = MyBase.Columns("VersCum")
            dcRataI = MyBase.Columns("RataI")
            dcRataII = MyBase.Columns("RataII")
            dcRataIIInt = MyBase.Columns("RataIIInt")
            dcRataIITot = MyBase.Columns("RataIITot")
            dcRataIII = MyBase.Columns("RataIII")
            dcRataIIIInt = MyBase.Columns("RataIIIInt")
            dcRataIIITot = MyBase.Columns("RataIIITot")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub
        ''' <summary>
        ''' Builds the 22 columns in a fixed order and then adds the unique key. The column order is
        ''' also the order of values in a row's ItemArray.
        ''' </summary>
        Private Sub InitClass()
            dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength on a string column makes DataColumn reject a longer value when it is
            ' assigned. For example, a two-character FLAG throws ArgumentException; likewise, a
            ' seven-character DatVar exceeds its limit of 6.
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)
            dcDatVar = New System.Data.DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)
            dcOraVar = New System.Data.DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)
            dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)
            dcChiavePadreDic = New System.Data.DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' The "PK" extended property is only metadata attached to the column. Uniqueness is
            ' enforced by the constraint added at the end of InitClass, whose key also includes
            ' Sys_NumArc and Sys_Identity.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New System.Data.DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreCustom)
            dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)
            ' Int16 column. The row's Calc_T setter accepts only 0 and 1.
            dcCalc_T = New System.Data.DataColumn("Calc_T", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_T)
            dcValAtt = New System.Data.DataColumn("ValAtt", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcValAtt)
            dcImpDov = New System.Data.DataColumn("ImpDov", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImpDov)
            dcRatez = New System.Data.DataColumn("Ratez", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRatez.MaxLength = 1
            MyBase.Columns.Add(dcRatez)
            dcVersCum = New System.Data.DataColumn("VersCum", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVersCum.MaxLength = 1
            MyBase.Columns.Add(dcVersCum)
            ' The seven instalment columns are Decimal and have no length limit. Only ValAtt and
            ' ImpDov are Int64.
            dcRataI = New System.Data.DataColumn("RataI", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRataI)
            dcRataII = New System.Data.DataColumn("RataII", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRataII)
            dcRataIIInt = New System.Data.DataColumn("RataIIInt", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRataIIInt)
            dcRataIITot = New System.Data.DataColumn("RataIITot", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRataIITot)
            dcRataIII = New System.Data.DataColumn("RataIII", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRataIII)
            dcRataIIIInt = New System.Data.DataColumn("RataIIIInt", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRataIIIInt)
            dcRataIIITot = New System.Data.DataColumn("RataIIITot", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRataIIITot)
            dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)
            dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Sys_Identity is required and auto-increments with seed 1 and step 1. Within one
            ' table instance, rows made by NewRow therefore get 1, 2, 3 and so on, which keeps the
            ' five-part key distinct even when the other four parts repeat.
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Sys_NumDic has no default and does not allow DBNull. A row added before this field
            ' is set throws NoNullAllowedException in Rows.Add.
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)
            ' Passing True makes this constraint the table's PrimaryKey. FindByKey's Rows.Find
            ' depends on that, and it also makes all five key columns non-nullable. On the Merge
            ' path this key exists only if the serialized schema carries it.
            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc760_152", New System.Data.DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
        End Sub
        ''' <summary>
        ''' Each Column property returns its cached field. The fields are Nothing until InitClass or
        ''' InitVars has run, and every row property depends on them.
        ''' </summary>
        ReadOnly Property FLAGColumn() As System.Data.DataColumn
            Get
                Return dcFLAG
            End Get
        End Property
        ReadOnly Property DatVarColumn() As System.Data.DataColumn
            Get
                Return dcDatVar
            End Get
        End Property
        ReadOnly Property OraVarColumn() As System.Data.DataColumn
            Get
                Return dcOraVar
            End Get
        End Property
        ReadOnly Property FlagEditColumn() As System.Data.DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property
        ReadOnly Property ChiavePadreDicColumn() As System.Data.DataColumn
            Get
                Return dcChiavePadreDic
            End Get
        End Property
        ReadOnly Property ChiavePadreCustomColumn() As System.Data.DataColumn
            Get
                Return dcChiavePadreCustom
            End Get
        End Property
        ReadOnly Property ChiaveCustomColumn() As System.Data.DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property
        ReadOnly Property Calc_TColumn() As System.Data.DataColumn
            Get
                Return dcCalc_T
            End Get
        End Property
        ReadOnly Property ValAttColumn() As System.Data.DataColumn
            Get
                Return dcValAtt
            End Get
        End Property
        ReadOnly Property ImpDovColumn() As System.Data.DataColumn
            Get
                Return dcImpDov
            End Get
        End Property
        ReadOnly Property RatezColumn() As System.Data.DataColumn
            Get
                Return dcRatez
            End Get
        End Property
        ReadOnly Property VersCumColumn() As System.Data.DataColumn
            Get
                Return dcVersCum
            End Get
        End Property
        ReadOnly Property RataIColumn() As System.Data.DataColumn
            Get
                Return dcRataI
            End Get
        End Property
        ReadOnly Property RataIIColumn() As System.Data.DataColumn
            Get
                Return dcRataII
            End Get
        End Property
        ReadOnly Property RataIIIntColumn() As System.Data.DataColumn
            Get
                Return dcRataIIInt
            End Get
        End Property
        ReadOnly Property RataIITotColumn() As System.Data.DataColumn
            Get
                Return dcRataIITot
            End Get
        End Property
        ReadOnly Property RataIIIColumn() As System.Data.DataColumn
            Get
                Return dcRataIII
            End Get
        End Property
        ReadOnly Property RataIIIIntColumn() As System.Data.DataColumn
            Get
                Return dcRataIIIInt
            End Get
        End Property
        ReadOnly Property RataIIITotColumn() As System.Data.DataColumn
            Get
                Return dcRataIIITot
            End Get
        End Property
        ReadOnly Property Sys_NumArcColumn() As System.Data.DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property
        ReadOnly Property Sys_IdentityColumn() As System.Data.DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property
        ReadOnly Property Sys_NumDicColumn() As System.Data.DataColumn
            Get
                Return dcSys_NumDic
            End Get
        End Property
        ''' <summary>
        ''' Rows.Count includes rows marked Deleted that have not yet been accepted, so Count can
        ''' exceed the number of live rows.
        ''' </summary>
        ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        ''' <summary>
        ''' Valid indexes run from 0 to Count - 1. Any other index makes the DataRowCollection throw
        ''' IndexOutOfRangeException.
        ''' </summary>
        Default ReadOnly Property Item(ByVal index As Int32) As _760_152Row
            Get
                Return CType(Rows(index), _760_152Row)
            End Get
        End Property
        ''' <summary>
        ''' InitVars binds the clone's column fields to the clone's own columns, which the base
        ''' Clone copied by name.
        ''' </summary>
        Public Overrides Function Clone() As Data.DataTable
            Dim cln As _760_152DataTable = CType(MyBase.Clone, _760_152DataTable)
            cln.InitVars()
            Return cln
        End Function
        ''' <summary>
        ''' The row comes back detached, already holding its next Sys_Identity value. It joins the
        ''' table only through Add_760_152Row.
        ''' </summary>
        Public Function New_760_152Row() As _760_152Row
            Return CType(Me.NewRow, _760_152Row)
        End Function
        ''' <summary>
        ''' Rows.Remove deletes the row outright rather than marking it Deleted. The row therefore
        ''' leaves the table's change tracking immediately.
        ''' </summary>
        Public Sub Remove_760_152Row(ByVal row As _760_152Row)
            Rows.Remove(row)
        End Sub
        ''' <summary>
        ''' Rows.Add checks the primary key and non-null rules here. A duplicate five-part key
        ''' throws ConstraintException, and a missing Sys_NumDic or string key part throws
        ''' NoNullAllowedException.
        ''' </summary>
        Public Sub Add_760_152Row(ByVal row As _760_152Row)
            Rows.Add(row)
        End Sub
        ''' <summary>
        ''' Enumerates the underlying rows as Object. A For Each with a _760_152Row loop variable
        ''' casts each one.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        ''' <summary>
        ''' Every row this table creates, including rows made by NewRow and by loading, becomes a
        ''' _760_152Row. Its constructor then caches this table.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Data.DataRowBuilder) As Data.DataRow
            Return New _760_152Row(builder)
        End Function
        ''' <summary>
        ''' DataTable uses this type when it builds typed row arrays for this table.
        ''' </summary>
        Protected Overrides Function GetRowType() As Type
            Return GetType(_760_152Row)
        End Function
        ''' <summary>
        ''' The values must follow the key's column order. For example, FindByKey("A", "B", "C",
        ''' "D", 3) returns the row whose five key columns equal those values, or Nothing if no row
        ''' matches. When the table has no primary key, Rows.Find throws MissingPrimaryKeyException.
        ''' </summary>
        Public Function FindByKey(ChiavePadreDic As System.String, ChiavePadreCustom As System.String, ChiaveCustom As System.String, Sys_NumArc As System.String, Sys_Identity As System.Int32) As _760_152Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_152Row)
        End Function
    End Class
    ''' <summary>
    ''' Typed row. Each property reads and writes bridator column through the base class helpers,
    ''' addressing it by the cached table's column fields.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Public Class _760_152Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        ''' <summary>
        ''' The cached typed table that every property in this row uses to find its column.
        ''' </summary>
        Private dt760_152 As _760_152DataTable
        Friend Sub New(ByVal rb As Data.DataRowBuilder)
            MyBase.New(rb)
            ' The typed table is cached once per row, and every property resolves bridator column
            ' through it. The cast assumes rows are only built by _760_152DataTable.
            dt760_152 = CType(Me.Table, _760_152DataTable)
        End Sub
        ''' <summary>
        '''Vari flag di lavoro
        ''' </summary>
        Public Property FLAG() As System.String
            Get
                ' Me(column) reads the row's current value for that column. The column name is
                ' passed along with it to the base-class helper.
                Return MyBase.GetFieldString(Me(dt760_152.FLAGColumn), dt760_152.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                ' Every setter hands both the current value and the new value to the base SetField
                ' together with the column name. The MaxLength and key rules of the DataColumn
                ' still apply to any write.
                MyBase.SetField(Me(dt760_152.FLAGColumn), value, dt760_152.FLAGColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        '''La data della registrazione.
        ''' </summary>
        Public Property DatVar() As System.String
            Get
                Return MyBase.GetFieldString(Me(dt760_152.DatVarColumn), dt760_152.DatVarColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                MyBase.SetField(Me(dt760_152.DatVarColumn), value, dt760_152.DatVarColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        '''L’ora della registrazione.
        ''' </summary>
        Public Property OraVar() As System.String
            Get
                Return MyBase.GetFieldString(Me(dt760_152.OraVarColumn), dt760_152.OraVarColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                MyBase.SetField(Me(dt760_152.OraVarColumn), value, dt760_152.OraVarColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        '''Il record è in fase di edit.
        ''' </summary>
        Public Property FlagEdit() As System.String
            Get
                Return MyBase.GetFieldString(Me(dt760_152.FlagEditColumn), dt760_152.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                MyBase.SetField(Me(dt760_152.FlagEditColumn), value, dt760_152.FlagEditColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        '''Assieme al Padre del custom serve per individuare il record del dizionario che si estende.
        ''' </summary>
        Public Property ChiavePadreDic() As System.String
            Get
                Return MyBase.GetFieldString(Me(dt760_152.ChiavePadreDicColumn), dt760_152.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                MyBase.SetField(Me(dt760_152.ChiavePadreDicColumn), value, dt760_152.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        '''Assieme al Padre del Dizionario serve per individuare il Padre del custom che si estende.
        ''' </summary>
        Public Property ChiavePadreCustom() As System.String
            Get
                Return MyBase.GetFieldString(Me(dt760_152.ChiavePadreCustomColumn), dt760_152.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                MyBase.SetField(Me(dt760_152.ChiavePadreCustomColumn), value, dt760_152.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        '''Assieme alle due chiavi precedenti individua il record del Custom che si estende.
        ''' </summary>
        Public Property ChiaveCustom() As System.String
            Get
                Return MyBase.GetFieldString(Me(dt760_152.ChiaveCustomColumn), dt760_152.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                MyBase.SetField(Me(dt760_152.ChiaveCustomColumn), value, dt760_152.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        '''Se abilitato, il valore impostato per il campo lo imposta in ogni Guida o record di tabella che ha il campo con lo stesso nome di questo.
        '''- Valori ammessi: 0=No; 1=Si.
        ''' </summary>
        Public Property Calc_T() As System.Int16
            Get
                Return MyBase.GetFieldShort(Me(dt760_152.Calc_TColumn), dt760_152.Calc_TColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                ' Value.ToString is checked as a substring of "0|1". Tracing it: 0 gives "0" and 1
                ' gives "1", both found; 2 gives "2", and -1 gives "-1", and 10 gives "10", none
                ' of which appear. Only 0 and 1 are therefore accepted.
                If Not "0|1".Contains(Value.ToString) Then
                    ' A rejected value shows a modal message box and returns without raising an
                    ' exception, so the column keeps bridator previous value and the caller is not
                    ' told.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_T della tabella 760_152", Value.ToString))
                Else
                    ' This is the only path that writes Calc_T, so a rejected value leaves the
                    ' column unchanged.
                    MyBase.SetField(Me(dt760_152.Calc_TColumn), Value, dt760_152.Calc_TColumn.ColumnName)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Valore delle attività
        ''' </summary>
        Public Property ValAtt() As System.Int64
            Get
                ' The plain getter always passes False as the third argument. The
                ' ValAtt(bolNegative) overload passes the caller's flag instead and reads the same
                ' column.
                Return MyBase.GetFieldlong(Me(dt760_152.ValAttColumn), dt760_152.ValAttColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                MyBase.SetField(Me(dt760_152.ValAttColumn), value, dt760_152.ValAttColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Valore delle attività
        ''' </summary>
        Public ReadOnly Property ValAtt(ByVal bolNegative As System.Boolean) As System.Int64
            Get
                ' This read-only overload shares the column with the read-write ValAtt and has no
                ' setter of its own.
                Return MyBase.GetFieldlong(Me(dt760_152.ValAttColumn), dt760_152.ValAttColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Importo dovuto dopo la liquidazione dell’atto amministrativo
        ''' </summary>
        Public Property ImpDov() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_152.ImpDovColumn), dt760_152.ImpDovColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                MyBase.SetField(Me(dt760_152.ImpDovColumn), value, dt760_152.ImpDovColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Importo dovuto dopo la liquidazione dell’atto amministrativo
        ''' </summary>
        Public ReadOnly Property ImpDov(ByVal bolNegative As System.Boolean) As System.Int64
            Get
                ' Same pattern as ValAtt(bolNegative): the caller's flag goes to GetFieldlong, and
                ' there is no setter.
                Return MyBase.GetFieldlong(Me(dt760_152.ImpDovColumn), dt760_152.ImpDovColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        '''Rateazione.
        '''- Valori ammessi: blank=Nessuna, vuoto=Nessuna; 1=Rateazione.
        ''' </summary>
        Public Property Ratez() As System.String
            Get
                Return MyBase.GetFieldString(Me(dt760_152.RatezColumn), dt760_152.RatezColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                ' Unlike Calc_T, this setter has no value check, so any string within the column's
                ' one-character limit is stored.
                MyBase.SetField(Me(dt760_152.RatezColumn), value, dt760_152.RatezColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        '''Versamento cumulativo.
        '''- Valori ammessi: blank=Nessuno; 0=Singola providenza a Favore; 1=Verisamento cumulativo.
        ''' </summary>
        Public Property VersCum() As System.String
            Get
                Return MyBase.GetFieldString(Me(dt760_152.VersCumColumn), dt760_152.VersCumColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                ' Like Ratez, this setter is limited only by the column's MaxLength of 1.
                MyBase.SetField(Me(dt760_152.VersCumColumn), value, dt760_152.VersCumColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Importo della prima rata
        ''' </summary>
        Public Property RataI() As System.Decimal
            Get
                ' All seven Decimal properties use GetFieldDec. The plain getters always pass
                ' False, and each bolNegative overload passes the caller's flag.
                Return MyBase.GetFieldDec(Me(dt760_152.RataIColumn), dt760_152.RataIColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Decimal)
                MyBase.SetField(Me(dt760_152.RataIColumn), value, dt760_152.RataIColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Importo della prima rata
        ''' </summary>
        Public ReadOnly Property RataI(ByVal bolNegative As System.Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_152.RataIColumn), dt760_152.RataIColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Importo della seconda rata
        ''' </summary>
        Public Property RataII() As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_152.RataIIColumn), dt760_152.RataIIColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Decimal)
                MyBase.SetField(Me(dt760_152.RataIIColumn), value, dt760_152.RataIIColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Importo della seconda rata
        ''' </summary>
        Public ReadOnly Property RataII(ByVal bolNegative As System.Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_152.RataIIColumn), dt760_152.RataIIColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Importo degli interessi
        ''' </summary>
        Public Property RataIIInt() As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_152.RataIIIntColumn), dt760_152.RataIIIntColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Decimal)
                MyBase.SetField(Me(dt760_152.RataIIIntColumn), value, dt760_152.RataIIIntColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Importo degli interessi
        ''' </summary>
        Public ReadOnly Property RataIIInt(ByVal bolNegative As System.Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_152.RataIIIntColumn), dt760_152.RataIIIntColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Importo del totale della rata
        ''' </summary>
        Public Property RataIITot() As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_152.RataIITotColumn), dt760_152.RataIITotColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Decimal)
                MyBase.SetField(Me(dt760_152.RataIITotColumn), value, dt760_152.RataIITotColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Importo del totale della rata
        ''' </summary>
        Public ReadOnly Property RataIITot(ByVal bolNegative As System.Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_152.RataIITotColumn), dt760_152.RataIITotColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Importo della terza rata
        ''' </summary>
        Public Property RataIII() As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_152.RataIIIColumn), dt760_152.RataIIIColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Decimal)
                MyBase.SetField(Me(dt760_152.RataIIIColumn), value, dt760_152.RataIIIColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Importo della terza rata
        ''' </summary>
        Public ReadOnly Property RataIII(ByVal bolNegative As System.Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_152.RataIIIColumn), dt760_152.RataIIIColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Importo degli interessi
        ''' </summary>
        Public Property RataIIIInt() As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_152.RataIIIIntColumn), dt760_152.RataIIIIntColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Decimal)
                MyBase.SetField(Me(dt760_152.RataIIIIntColumn), value, dt760_152.RataIIIIntColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Importo degli interessi
        ''' </summary>
        Public ReadOnly Property RataIIIInt(ByVal bolNegative As System.Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_152.RataIIIIntColumn), dt760_152.RataIIIIntColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Importo del totale della rata
        ''' </summary>
        Public Property RataIIITot() As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_152.RataIIITotColumn), dt760_152.RataIIITotColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Decimal)
                MyBase.SetField(Me(dt760_152.RataIIITotColumn), value, dt760_152.RataIIITotColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Importo del totale della rata
        ''' </summary>
        Public ReadOnly Property RataIIITot(ByVal bolNegative As System.Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_152.RataIIITotColumn), dt760_152.RataIIITotColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        '''Numero Archivio
        ''' </summary>
        Public Property Sys_NumArc() As System.String
            Get
                Return MyBase.GetFieldString(Me(dt760_152.Sys_NumArcColumn), dt760_152.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                ' Sys_NumArc is the fourth part of the primary key. Changing it on an attached row
                ' re-checks key uniqueness at once and can throw ConstraintException.
                MyBase.SetField(Me(dt760_152.Sys_NumArcColumn), value, dt760_152.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        '''Rowid
        ''' </summary>
        Public Property Sys_Identity() As System.Int32
            Get
                Return MyBase.GetFieldInt(Me(dt760_152.Sys_IdentityColumn), dt760_152.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int32)
                ' Sys_Identity is normally filled by auto-increment. Setting it by hand on an
                ' attached row re-checks key uniqueness, like the other key parts.
                MyBase.SetField(Me(dt760_152.Sys_IdentityColumn), value, dt760_152.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        '''Numero di Dizionario. In questo campo viene indicata la versione del dizionario
        ''' </summary>
        Public Property Sys_NumDic() As System.Int32
            Get
                Return MyBase.GetFieldInt(Me(dt760_152.Sys_NumDicColumn), dt760_152.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int32)
                ' This value must be set before the row is added, because the column is
                ' non-nullable and has no default.
                MyBase.SetField(Me(dt760_152.Sys_NumDicColumn), value, dt760_152.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class
End Class
