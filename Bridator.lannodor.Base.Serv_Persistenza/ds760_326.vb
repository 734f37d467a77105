''' <summary>
''' Defines a serializable typed DataSet that holds one table named 760_326. It also defines a typed
''' table class that builds the table's nineteen columns and a five-column primary key, and a typed
''' row class that exposes each column as a property. Column fields are created in the table's
''' InitClass on fresh construction and are otherwise re-bound by name in InitVars. InitVars must
''' run after cloning or deserialization, because row properties reach their values only through
''' those fields. On deserialization, the protected constructor rebuilds the table from a stored XML
''' schema before the data is restored.
''' </summary>
<Serializable()> _
<System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_326
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region "Private Members"
    ''' <summary>
    ''' Typed reference to the single table, set by InitClass or InitVars and returned by the
    ''' _760_326 property; it stays Nothing when a deserialized schema held no table named 760_326.
    ''' </summary>
    Private dt760_326 As _760_326DataTable
#End Region

#Region "Costruttori"

    ''' <summary>
    ''' Builds an empty dataset with its table, columns and key constraint already in place, ready
    ''' for rows.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization path: reads the schema stored under "XmlSchema" and, when it is present,
    ''' rebuilds the typed table from it instead of running InitClass, so the column fields have to
    ''' be bound afterwards by InitVars.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)

        If Not (strSchema Is Nothing) Then
            ' The schema is loaded into a plain scratch DataSet first, so the typed table can be
            ' created from the matching table and the rest of the schema merged in.
            Dim ds As System.Data.DataSet = New System.Data.DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If Not (ds.Tables("760_326") Is Nothing) Then
                ' This table constructor takes only the name and creates no columns; the columns
                ' reach the new table through the Merge below.
                Tables.Add(New _760_326DataTable(ds.Tables("760_326")))
            End If
            ' The name and constraint enforcement follow the serialized schema rather than the
            ' defaults that InitClass would set.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add copies into this dataset whatever tables and columns it
            ' lacks from the scratch set; the scratch set was filled from a schema only, so the
            ' merge brings structure, not rows.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' InitVars must come after the merge, because only then do the named columns exist for
            ' the fields to point at.
            InitVars()
        Else
            ' Without a stored schema, the dataset is built the same way the parameterless
            ' constructor builds it.
            InitClass()
        End If

        ' Runs in both branches after the tables are in place, so the serialized rows are loaded
        ' into the table built above.
        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Re-binds the dataset field, and through it the table's column fields, to what is actually
    ''' present in Tables; it is used after deserialization and cloning, where InitClass does not
    ''' run on the result.
    ''' </summary>
    Friend Sub InitVars()
        dt760_326 = CType(Me.Tables("760_326"), _760_326DataTable)
        ' Guard: when there is no 760_326 table, the field stays Nothing and no column binding is
        ' attempted.
        If Not dt760_326 Is Nothing Then dt760_326.InitVars()
    End Sub

    ''' <summary>
    ''' Setup for fresh construction: one table with its full column set and key constraint, and
    ''' constraint enforcement switched on.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_326"
        ' With enforcement on, the table's unique constraint rejects any row whose five key values
        ' repeat those of another row.
        Me.EnforceConstraints = True
        dt760_326 = New _760_326DataTable()
        Tables.Add(dt760_326)
    End Sub

    ''' <summary>
    ''' Returning False marks the Tables collection, and the Relations collection below, as not to
    ''' be serialized as properties; the constructors recreate the table themselves.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

#End Region

    ''' <summary>
    ''' Scans the tables and returns the first one whose runtime type is exactly objtype, so a base
    ''' or derived type does not match; it returns Nothing when no table matches. For example,
    ''' GetTabellaByType(GetType(_760_326DataTable)) returns the single table.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As Framework.Base.Serv_DefBase.DataTableBase
        For Each dt As DataTable In Me.Tables
            If Equals(dt.GetType, objtype) Then
                Return CType(dt, Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next
        Return Nothing
    End Function

#Region "Properties"

    ''' <summary>
    ''' Returns the cached field rather than looking up Tables, so it reflects the most recent
    ''' InitClass or InitVars call.
    ''' </summary>
    Public ReadOnly Property _760_326() As _760_326DataTable
        Get
            Return dt760_326
        End Get
    End Property

#End Region

#Region "Clone"

    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As ds760_326 = CType(MyBase.Clone, ds760_326)
        ' The clone's column and table fields must point to bridator own table, not to the source's, so
        ' they are bound again after the base copy.
        cln.InitVars()
        Return cln
    End Function

#End Region

#Region "DataTables"

    ''' <summary>
    ''' Typed table for 760_326: it keeps one private field per column, exposes each through a
    ''' ...Column property, and offers typed add, remove, find and enumeration over its rows.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_326DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

#Region "Private Members"
        ' colonne 
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalc As DataColumn
        Private dcNumGG As DataColumn
        Private dcConDatVer As DataColumn
        Private dcConMan As DataColumn
        Private dcConerimenti As DataColumn
        Private dcIncDatVer As DataColumn
        Private dcIncMan As DataColumn
        Private dcIncrementi As DataColumn
        Private dcProvenienza As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn
#End Region

#Region "Costruttori"
        ''' <summary>
        ''' Fresh construction: builds the columns and the constraint through InitClass, then sets
        ''' the base table's migration settings.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_326")

            InitClass()

            ' inizializzo il dbunico migration 
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Used when rebuilding from a deserialized schema: only the name is taken from the given
        ''' table and no columns are created here, while the same migration settings as in the other
        ''' constructor are applied.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)

            ' inizializzo il dbunico migration 
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Looks up each column by its exact name; a name missing from Columns leaves its field
        ''' Nothing, because the collection's string indexer returns Nothing for unknown names.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = Columns("FLAG")
            dcDatVar = Columns("DatVar")
            dcOraVar = Columns("OraVar")
            dcFlagEdit = Columns("FlagEdit")
            dcChiavePadreDic = Columns("ChiavePadreDic")
            dcChiavePadreCustom = Columns("ChiavePadreCustom")
            dcChiaveCustom = Columns("ChiaveCustom")
            dcCalc = Columns("Calc")
            dcNumGG = Columns("NumGG")
            dcConDatVer = Columns("ConDatVer")
            dcConMan = Columns("ConMan")
            dcConerimenti = Columns("Conerimenti")
            dcIncDatVer = Columns("IncDatVer")
            dcIncMan = Columns("IncMan")
            dcIncrementi = Columns("Incrementi")
            dcProvenienza = Columns("Provenienza")
            dcSys_NumArc = Columns("Sys_NumArc")
            dcSys_Identity = Columns("Sys_Identity")
            dcSys_NumDic = Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Creates the nineteen columns in table order. MaxLength limits the string columns, so,
        ''' for example, assigning a two-character string to FLAG (limit 1) or a seven-character
        ''' string to DatVar (limit 6) is rejected by the column.
        ''' </summary>
        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            Columns.Add(dcFLAG)

            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            Columns.Add(dcDatVar)

            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Columns.Add(dcOraVar)

            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Columns.Add(dcFlagEdit)

            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' The "PK" extended property is set on the three Chiave columns only, while the unique
            ' constraint at the end of this method also covers Sys_NumArc and Sys_Identity.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreDic)

            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreCustom)

            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveCustom)

            ' Calc is stored as Int16, but its row setter lets only 0 or 1 through.
            dcCalc = New DataColumn("Calc", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalc)

            dcNumGG = New DataColumn("NumGG", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumGG)

            dcConDatVer = New DataColumn("ConDatVer", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcConDatVer.MaxLength = 8
            Columns.Add(dcConDatVer)

            ' The Con and Inc amount columns are Int64, and each has a row getter overload that
            ' takes a bolNegative flag.
            dcConMan = New DataColumn("ConMan", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcConMan)

            dcConerimenti = New DataColumn("Conerimenti", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcConerimenti)

            dcIncDatVer = New DataColumn("IncDatVer", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcIncDatVer.MaxLength = 8
            Columns.Add(dcIncDatVer)

            dcIncMan = New DataColumn("IncMan", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcIncMan)

            dcIncrementi = New DataColumn("Incrementi", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcIncrementi)

            dcProvenienza = New DataColumn("Provenienza", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcProvenienza)

            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Columns.Add(dcSys_NumArc)

            ' Auto-increment with seed 1 and step 1 numbers rows 1, 2, 3 in the order they are
            ' created, so each row gets a distinct Sys_Identity that completes the primary key.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)

            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Sys_NumDic has no default value, so it must be set on a row before the row is added,
            ' or the non-null rule rejects the add.
            dcSys_NumDic.AllowDBNull = False
            Columns.Add(dcSys_NumDic)


            ' The final True makes these five columns the table's PrimaryKey, which Rows.Find in
            ' FindByKey relies on; key values passed there must follow this same column order.
            Constraints.Add(New UniqueConstraint("Uqc760_326", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
        End Sub

#End Region

#Region "Properties"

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

        Public ReadOnly Property CalcColumn() As DataColumn
            Get
                Return dcCalc
            End Get
        End Property

        Public ReadOnly Property NumGGColumn() As DataColumn
            Get
                Return dcNumGG
            End Get
        End Property

        Public ReadOnly Property ConDatVerColumn() As DataColumn
            Get
                Return dcConDatVer
            End Get
        End Property

        Public ReadOnly Property ConManColumn() As DataColumn
            Get
                Return dcConMan
            End Get
        End Property

        Public ReadOnly Property ConerimentiColumn() As DataColumn
            Get
                Return dcConerimenti
            End Get
        End Property

        Public ReadOnly Property IncDatVerColumn() As DataColumn
            Get
                Return dcIncDatVer
            End Get
        End Property

        Public ReadOnly Property IncManColumn() As DataColumn
            Get
                Return dcIncMan
            End Get
        End Property

        Public ReadOnly Property IncrementiColumn() As DataColumn
            Get
                Return dcIncrementi
            End Get
        End Property

        Public ReadOnly Property ProvenienzaColumn() As DataColumn
            Get
                Return dcProvenienza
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
        ''' Counts every entry in the rows collection, including rows marked deleted whose changes
        ''' have not yet been accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Positional access; an index outside 0 to Count - 1 makes the rows collection throw.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_326Row
            Get
                Return CType(Rows(index), _760_326Row)
            End Get
        End Property
#End Region

#Region "Clone"
        ''' <summary>
        ''' Does the same rebinding as the dataset's Clone: the copy's fields are pointed at the
        ''' copy's own columns by name.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As _760_326DataTable = CType(MyBase.Clone, _760_326DataTable)
            cln.InitVars()
            Return cln
        End Function

#End Region

#Region "New"
        ''' <summary>
        ''' Creates a detached typed row through NewRowFromBuilder; it has the table's columns and
        ''' an auto-numbered Sys_Identity, but it is not in Rows until Add_760_326Row is called.
        ''' </summary>
        Public Function New_760_326Row() As _760_326Row
            Return CType(NewRow, _760_326Row)
        End Function
#End Region

#Region "Remove"
        ''' <summary>
        ''' Takes the row out of the collection outright rather than marking it deleted, so it no
        ''' longer appears among the table's changed rows.
        ''' </summary>
        Public Sub Remove_760_326Row(ByVal row As _760_326Row)
            Rows.Remove(row)
        End Sub
#End Region

#Region "Add"
        ''' <summary>
        ''' Adds a row made by New_760_326Row; a repeated five-column key or a missing Sys_NumDic
        ''' makes the add throw, and the row is then left out.
        ''' </summary>
        Public Sub Add_760_326Row(ByVal row As _760_326Row)
            Rows.Add(row)
        End Sub
#End Region

#Region "GetEnumerator"
        ''' <summary>
        ''' Yields the underlying DataRow objects, so For Each callers must cast each item to
        ''' _760_326Row to use its properties.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Rows.GetEnumerator()
        End Function
#End Region

#Region "Clone"
        ''' <summary>
        ''' The base DataTable calls this each time it creates a row, so every row of this table is
        ''' a _760_326Row; GetRowType below reports the same type to the base class.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_326Row(builder)
        End Function
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_326Row)
        End Function

#End Region

#Region "FindBy"
        ''' <summary>
        ''' Rows.Find matches the five values against the primary key in order and returns Nothing
        ''' when no row matches. For example, FindByKey("A", "B", "C", "D", 3) finds only the row
        ''' whose Sys_Identity is 3 and whose four string keys are equal to those values.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As System.String, ByVal ChiavePadreCustom As System.String, ByVal ChiaveCustom As System.String, ByVal Sys_NumArc As System.String, ByVal Sys_Identity As System.Int32) As _760_326Row
            Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_326Row)
        End Function

#End Region

    End Class


#End Region

#Region "DataRow"

    ''' <summary>
    ''' Typed row: each column is a property whose getter calls a base-class reader for its type and
    ''' whose setter calls SetField; both receive the current cell value and the column name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_326Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

#Region "Private Members"
        ''' <summary>
        ''' Owning table, cached by the constructor; every property reaches its column object
        ''' through it.
        ''' </summary>
        Private dt760_326 As _760_326DataTable
#End Region

#Region "Constructors"
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)

            ' The table is cached once so that each property can reach bridator column without casting
            ' again.
            dt760_326 = CType(Table, _760_326DataTable)

        End Sub
#End Region

#Region "Properties"
        ''' <summary>
        ''' The getter hands the current cell and the column name to GetFieldString, and the setter
        ''' passes the new value to SetField under the same name, so conversion of the stored value
        ''' is left to those base methods.
        ''' </summary>
        Public Property FLAG As System.String
            Get
                Return Me.GetFieldString(Me(dt760_326.FLAGColumn), dt760_326.FLAGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_326.FLAGColumn), Value, dt760_326.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar As System.String
            Get
                Return Me.GetFieldString(Me(dt760_326.DatVarColumn), dt760_326.DatVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_326.DatVarColumn), Value, dt760_326.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar As System.String
            Get
                Return Me.GetFieldString(Me(dt760_326.OraVarColumn), dt760_326.OraVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_326.OraVarColumn), Value, dt760_326.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit As System.String
            Get
                Return Me.GetFieldString(Me(dt760_326.FlagEditColumn), dt760_326.FlagEditColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_326.FlagEditColumn), Value, dt760_326.FlagEditColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ChiavePadreDic is the first part of the primary key; changing it on an added row must
        ''' not produce a five-value key that already exists in the table.
        ''' </summary>
        Public Property ChiavePadreDic As System.String
            Get
                Return Me.GetFieldString(Me(dt760_326.ChiavePadreDicColumn), dt760_326.ChiavePadreDicColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_326.ChiavePadreDicColumn), Value, dt760_326.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom As System.String
            Get
                Return Me.GetFieldString(Me(dt760_326.ChiavePadreCustomColumn), dt760_326.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_326.ChiavePadreCustomColumn), Value, dt760_326.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom As System.String
            Get
                Return Me.GetFieldString(Me(dt760_326.ChiaveCustomColumn), dt760_326.ChiaveCustomColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_326.ChiaveCustomColumn), Value, dt760_326.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Calc is read through GetFieldShort like the other Int16 columns, but its setter filters
        ''' the values it accepts.
        ''' </summary>
        Public Property Calc As System.Int16
            Get
                Return Me.GetFieldShort(Me(dt760_326.CalcColumn), dt760_326.CalcColumn.ColumnName)
            End Get
            Set
                ' The value's text is searched for inside "0|1": 0 gives "0" and 1 gives "1",
                ' which are both found, while 2 gives "2", -1 gives "-1" and 10 gives "10", none
                ' of which is found, so a message box appears and the cell keeps its previous
                ' value.
                If Not "0|1".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc della tabella 760_326", Value.ToString))
                Else
                    Me.SetField(Me(dt760_326.CalcColumn), Value, dt760_326.CalcColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property NumGG As System.Int16
            Get
                Return Me.GetFieldShort(Me(dt760_326.NumGGColumn), dt760_326.NumGGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_326.NumGGColumn), Value, dt760_326.NumGGColumn.ColumnName)
            End Set
        End Property

        Public Property ConDatVer As System.String
            Get
                Return Me.GetFieldString(Me(dt760_326.ConDatVerColumn), dt760_326.ConDatVerColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_326.ConDatVerColumn), Value, dt760_326.ConDatVerColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The parameterless getter always passes False as the last argument; the overload below
        ''' lets the caller choose the flag.
        ''' </summary>
        Public Property ConMan As System.Int64
            Get
                Return Me.GetFieldlong(Me(dt760_326.ConManColumn), dt760_326.ConManColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dt760_326.ConManColumn), Value, dt760_326.ConManColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only variant that takes the flag explicitly; ConMan(False) returns the same value
        ''' as ConMan.
        ''' </summary>
        Public ReadOnly Property ConMan(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(dt760_326.ConManColumn), dt760_326.ConManColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Conerimenti As System.Int64
            Get
                Return Me.GetFieldlong(Me(dt760_326.ConerimentiColumn), dt760_326.ConerimentiColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dt760_326.ConerimentiColumn), Value, dt760_326.ConerimentiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as ConMan(bolNegative), applied to the Conerimenti column.
        ''' </summary>
        Public ReadOnly Property Conerimenti(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(dt760_326.ConerimentiColumn), dt760_326.ConerimentiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IncDatVer As System.String
            Get
                Return Me.GetFieldString(Me(dt760_326.IncDatVerColumn), dt760_326.IncDatVerColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_326.IncDatVerColumn), Value, dt760_326.IncDatVerColumn.ColumnName)
            End Set
        End Property

        Public Property IncMan As System.Int64
            Get
                Return Me.GetFieldlong(Me(dt760_326.IncManColumn), dt760_326.IncManColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dt760_326.IncManColumn), Value, dt760_326.IncManColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same flag-taking read-only variant, here for IncMan; the writable property passes False.
        ''' </summary>
        Public ReadOnly Property IncMan(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(dt760_326.IncManColumn), dt760_326.IncManColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Incrementi As System.Int64
            Get
                Return Me.GetFieldlong(Me(dt760_326.IncrementiColumn), dt760_326.IncrementiColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dt760_326.IncrementiColumn), Value, dt760_326.IncrementiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same flag-taking variant for Incrementi; there is no setter, so values are written
        ''' through the parameterless property.
        ''' </summary>
        Public ReadOnly Property Incrementi(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(dt760_326.IncrementiColumn), dt760_326.IncrementiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Provenienza is read through GetFieldShort, and unlike Calc its setter checks no range.
        ''' </summary>
        Public Property Provenienza As System.Int16
            Get
                Return Me.GetFieldShort(Me(dt760_326.ProvenienzaColumn), dt760_326.ProvenienzaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_326.ProvenienzaColumn), Value, dt760_326.ProvenienzaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_NumArc is part of the primary key and holds at most three characters.
        ''' </summary>
        Public Property Sys_NumArc As System.String
            Get
                Return Me.GetFieldString(Me(dt760_326.Sys_NumArcColumn), dt760_326.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_326.Sys_NumArcColumn), Value, dt760_326.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_Identity is normally filled by the column's auto-increment; setting it by hand
        ''' replaces that number and changes the row's key, which must stay unique.
        ''' </summary>
        Public Property Sys_Identity As System.Int32
            Get
                Return Me.GetFieldInt(Me(dt760_326.Sys_IdentityColumn), dt760_326.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_326.Sys_IdentityColumn), Value, dt760_326.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_NumDic must hold a value before the row is added to the table, because its column
        ''' disallows nulls.
        ''' </summary>
        Public Property Sys_NumDic As System.Int32
            Get
                Return Me.GetFieldInt(Me(dt760_326.Sys_NumDicColumn), dt760_326.Sys_NumDicColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_326.Sys_NumDicColumn), Value, dt760_326.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
#End Region

    End Class

#End Region


End Class
