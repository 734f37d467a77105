<System.Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds760_253
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    ''' <summary>
    ''' Cached reference to the typed table. InitClass sets it, and InitVars resets it by table
    ''' name. It is Nothing when a deserialized schema has no "760_253" table.
    ''' </summary>
    Private dt760_253 As _760_253DataTable

    ''' <summary>
    ''' Fresh construction: the base constructor runs first, then InitClass builds the whole schema
    ''' in code.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. The schema travels as an XML string, so the typed table is
    ''' recreated from its name, and Merge supplies its columns before the cached fields are bound.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' GetValue throws SerializationException when the "XmlSchema" entry is absent, so the Else
        ' branch is reached only when the entry holds Nothing.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not (strSchema Is Nothing) Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' Only a table with exactly this name becomes the typed class. Any other table in the
            ' schema still arrives through Merge, but as a plain DataTable.
            If Not ds.Tables("760_253") Is Nothing Then
                Me.Tables.Add(New _760_253DataTable(ds.Tables("760_253")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' With MissingSchemaAction.Add, every column and table in the schema-only DataSet that
            ' this one lacks is added. That is how the empty typed table gets its columns.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' This must run after the Merge. The table built from ds.Tables only takes the name,
            ' and bridator columns exist only once Merge has added them.
            InitVars()
        Else
            ' No schema string, so the table is built in code exactly as the parameterless
            ' constructor does.
            InitClass()
        End If
        ' DataSet.GetSerializationData then loads the serialized row data into the tables just set
        ' up, so the schema must be complete before this call.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the cached table field and then its column fields by name. It must run whenever the
    ''' Tables collection was filled by something other than InitClass. If a table named "760_253"
    ''' exists but is not the typed class, the CType throws InvalidCastException.
    ''' </summary>
    Friend Sub InitVars()
        dt760_253 = CType(Me.Tables("760_253"), _760_253DataTable)
        If Not (dt760_253 Is Nothing) Then
            dt760_253.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' EnforceConstraints set to True means the table's unique key and non-null columns are checked
    ''' on every row add and edit, not deferred.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_253"
        Me.EnforceConstraints = True

        dt760_253 = New _760_253DataTable()
        Me.Tables.Add(dt760_253)
    End Sub

    ''' <summary>
    ''' By the ShouldSerialize convention, False marks the Tables property as not needing to be
    ''' persisted by design-time serializers. The constructors recreate the tables instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same convention for Relations. No relations are defined here, so the constructors have
    ''' nothing to recreate.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returns the first table whose runtime type is exactly objtype. Subclasses do not match,
    ''' because Equals compares types exactly. For example, GetType(_760_253DataTable) returns the
    ''' typed table, while GetType(DataTableBase) matches nothing and yields Nothing.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim dt As DataTable
        For Each dt In Tables
            If dt.GetType.Equals(objtype) Then
                Return dt
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Typed access to the single table. It returns the cached field, so it is only correct after
    ''' InitClass or InitVars has run on this instance.
    ''' </summary>
    Public ReadOnly Property _760_253() As _760_253DataTable
        Get
            Return dt760_253
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        Dim obj As ds760_253
        ' DataSet.Clone copies structure and constraints but no rows, and the copy's cached fields
        ' are not yet bound to its own tables.
        obj = CType(MyBase.Clone(), ds760_253)
        ' The cached table field must be rebound to the table inside the copy, so bridator typed
        ' property does not point at this instance's table.
        obj.InitVars()
        Return obj
    End Function


    ''' <summary>
    ''' Typed table with string key columns, amount columns and system columns. The unique
    ''' constraint over the four key columns plus Sys_NumArc is bridator primary key.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
        Public Class _760_253DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Cached DataColumn references, one per column. They are created in InitClass or looked up
        ''' by name in InitVars, and every typed row property reads the cell through them.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcCalcolo As DataColumn
        Private dcQ38CodFis As DataColumn
        Private dcQ38DivC2 As DataColumn
        Private dcQ38AliC3 As DataColumn
        Private dcQ38ImpC4 As DataColumn
        Private dcQ38DivC5 As DataColumn
        Private dcQ38AliC6 As DataColumn
        Private dcQ38ImpC7 As DataColumn
        Private dcQ38AliC8 As DataColumn
        Private dcQ38ImpC9 As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Builds the full column set and key through InitClass, then assigns the inherited
        ''' DataTableBase settings used by the base framework.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_253")
            InitClass()
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Takes only the name of the given table and does not call InitClass. Columns and
        ''' constraints come only from what a later Merge brings in, and the column fields stay
        ''' Nothing until InitVars runs.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Columns(name) returns Nothing for a missing column. If the merged schema lacks a column,
        ''' its field stays Nothing, and the matching row property fails when used.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcChiaveMov = MyBase.Columns("ChiaveMov")
            dcCalcolo = MyBase.Columns("Calcolo")
            dcQ38CodFis = MyBase.Columns("Q38CodFis")
            dcQ38DivC2 = MyBase.Columns("Q38DivC2")
            dcQ38AliC3 = MyBase.Columns("Q38AliC3")
            dcQ38ImpC4 = MyBase.Columns("Q38ImpC4")
            dcQ38DivC5 = MyBase.Columns("Q38DivC5")
            dcQ38AliC6 = MyBase.Columns("Q38AliC6")
            dcQ38ImpC7 = MyBase.Columns("Q38ImpC7")
            dcQ38AliC8 = MyBase.Columns("Q38AliC8")
            dcQ38ImpC9 = MyBase.Columns("Q38ImpC9")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Columns are added in a fixed order, which sets their ordinals 0 to 20. MaxLength is
        ''' enforced on assignment: for example, a 2-character value for FLAG (MaxLength 1) throws
        ''' ArgumentException instead of being truncated.
        ''' </summary>
        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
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
            ' The "PK" extended property is metadata only. The key ADO.NET actually enforces is
            ' the constraint added at the end of this method.
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreCustom)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)
            dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveMov)
            ' Calcolo is stored as Int16. Its row setter further restricts the value to 0 or 1.
            dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalcolo)
            dcQ38CodFis = New DataColumn("Q38CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcQ38CodFis.MaxLength = 11
            MyBase.Columns.Add(dcQ38CodFis)
            ' Amount columns alternate between Int64 and Decimal. The row exposes the Int64 ones
            ' as Long and the Decimal ones as Decimal, each with a bolNegative overload.
            dcQ38DivC2 = New DataColumn("Q38DivC2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQ38DivC2)
            dcQ38AliC3 = New DataColumn("Q38AliC3", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQ38AliC3)
            dcQ38ImpC4 = New DataColumn("Q38ImpC4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQ38ImpC4)
            dcQ38DivC5 = New DataColumn("Q38DivC5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQ38DivC5)
            dcQ38AliC6 = New DataColumn("Q38AliC6", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQ38AliC6)
            dcQ38ImpC7 = New DataColumn("Q38ImpC7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQ38ImpC7)
            dcQ38AliC8 = New DataColumn("Q38AliC8", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQ38AliC8)
            dcQ38ImpC9 = New DataColumn("Q38ImpC9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQ38ImpC9)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)
            ' Sys_Identity is generated locally: with seed 1 and step 1, the first row created
            ' gets 1, the next 2, and so on. It is set when NewRow is called, before the row is
            ' added.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            ' Sys_NumDic has no default value and does not allow DBNull, so callers must set it
            ' before adding the row. Otherwise the add fails with NoNullAllowedException while
            ' constraints are enforced.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)
            ' Passing True makes these five columns the table's PrimaryKey, in this order, which
            ' FindByKey relies on. Adding a second row with the same five values, such as
            ' "A","B","C","D","001" twice, throws ConstraintException.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_253", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))
        End Sub

        ''' <summary>
        ''' The column accessors only return the cached fields. They are Nothing on a table built
        ''' with the name-only constructor until InitVars runs.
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

        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                Return dcChiaveMov
            End Get
        End Property

        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return dcCalcolo
            End Get
        End Property

        Public ReadOnly Property Q38CodFisColumn() As DataColumn
            Get
                Return dcQ38CodFis
            End Get
        End Property

        Public ReadOnly Property Q38DivC2Column() As DataColumn
            Get
                Return dcQ38DivC2
            End Get
        End Property

        Public ReadOnly Property Q38AliC3Column() As DataColumn
            Get
                Return dcQ38AliC3
            End Get
        End Property

        Public ReadOnly Property Q38ImpC4Column() As DataColumn
            Get
                Return dcQ38ImpC4
            End Get
        End Property

        Public ReadOnly Property Q38DivC5Column() As DataColumn
            Get
                Return dcQ38DivC5
            End Get
        End Property

        Public ReadOnly Property Q38AliC6Column() As DataColumn
            Get
                Return dcQ38AliC6
            End Get
        End Property

        Public ReadOnly Property Q38ImpC7Column() As DataColumn
            Get
                Return dcQ38ImpC7
            End Get
        End Property

        Public ReadOnly Property Q38AliC8Column() As DataColumn
            Get
                Return dcQ38AliC8
            End Get
        End Property

        Public ReadOnly Property Q38ImpC9Column() As DataColumn
            Get
                Return dcQ38ImpC9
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
        ''' Rows.Count includes rows in the Deleted state until AcceptChanges, so this can exceed
        ''' the number of live rows.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Valid indexes run from 0 to Count - 1, and anything else throws
        ''' IndexOutOfRangeException. The cast always succeeds because NewRowFromBuilder creates
        ''' only typed rows.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_253Row
            Get
                Return CType(MyBase.Rows(index), _760_253Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            Dim dt As _760_253DataTable
            ' The base Clone creates an instance of the same typed class with the same columns and
            ' constraints but no rows, so the cast holds.
            dt = CType(MyBase.Clone, _760_253DataTable)
            ' Column fields are rebound by name on the copy so bridator typed accessors read bridator own
            ' columns.
            dt.InitVars()
            Return dt
        End Function

        Public Function New_760_253Row() As _760_253Row
            ' The new row is detached until Add_760_253Row, but bridator Sys_Identity is already
            ' assigned.
            Return CType(Me.NewRow, _760_253Row)
        End Function

        ''' <summary>
        ''' Rows.Remove drops the row outright rather than marking it Deleted, so the removal leaves
        ''' no Deleted row for change tracking to find later.
        ''' </summary>
        Public Sub Remove_760_253Row(ByVal row As _760_253Row)
            MyBase.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding runs the constraint checks: the five-column key must be unique, Sys_NumDic must
        ''' be set, and string lengths must fit.
        ''' </summary>
        Public Sub Add_760_253Row(ByVal row As _760_253Row)
            MyBase.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Yields the raw DataRow objects, including Deleted ones. Callers cast each item to
        ''' _760_253Row.
        ''' </summary>
        Function GetEnumerator() As IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' ADO.NET calls this for every row the table creates, through NewRow, Merge or loading.
        ''' That is what guarantees the typed casts elsewhere in this class.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_253Row(builder)
        End Function

        ''' <summary>
        ''' Tells the framework the row class, so that row arrays and the row-type checks use
        ''' _760_253Row.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_253Row)
        End Function

        ''' <summary>
        ''' The arguments must be in the same order as the key constraint's columns. It returns
        ''' Nothing when no row matches, and Rows.Find throws MissingPrimaryKeyException if the
        ''' table has no primary key.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String,
                            ByVal ChiavePadreCustom As String,
                            ByVal ChiaveCustom As String,
                            ByVal ChiaveMov As String,
                            ByVal Sys_NumArc As String) As _760_253Row

            Return CType(MyBase.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}), _760_253Row)
        End Function

    End Class

    ''' <summary>
    ''' Typed row. Each property resolves its column through the owning table's cached column
    ''' fields, and passes the cell value and the column name to the inherited helpers.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
       Public Class _760_253Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Cached owning table. Every property goes through it to find its DataColumn.
        ''' </summary>
        Private dt760_253 As _760_253DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The builder has already attached the row to its table, so Me.Table is the typed
            ' table that created it.
            dt760_253 = CType(Me.Table, _760_253DataTable)
        End Sub

        ''' <summary>
        ''' Getter and setter pass both the current cell value and the column name to the inherited
        ''' helpers. Every string property below follows this pattern.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(dt760_253.FLAGColumn), dt760_253.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_253.FLAGColumn), Value, dt760_253.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt760_253.DatVarColumn), dt760_253.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_253.DatVarColumn), Value, dt760_253.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt760_253.OraVarColumn), dt760_253.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_253.OraVarColumn), Value, dt760_253.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt760_253.FlagEditColumn), dt760_253.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_253.FlagEditColumn), Value, dt760_253.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(Me(dt760_253.ChiavePadreDicColumn), dt760_253.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_253.ChiavePadreDicColumn), Value, dt760_253.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Me(dt760_253.ChiavePadreCustomColumn), dt760_253.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_253.ChiavePadreCustomColumn), Value, dt760_253.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt760_253.ChiaveCustomColumn), dt760_253.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_253.ChiaveCustomColumn), Value, dt760_253.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                Return GetFieldString(Me(dt760_253.ChiaveMovColumn), dt760_253.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_253.ChiaveMovColumn), Value, dt760_253.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        Public Property Calcolo() As Short
            Get
                ' Read through GetFieldShort, unlike the string columns. Writing uses the
                ' validated setter below.
                Return GetFieldShort(Me(dt760_253.CalcoloColumn), dt760_253.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The check is a substring test against "0|1", so only 0 and 1 pass: -1, 10 or 2
                ' give strings not found in it. Adding a multi-digit value would also admit bridator
                ' fragments; "0|1|12" would accept 2. A rejected value shows a message and leaves
                ' the stored value unchanged, and the caller gets no exception.
                If Not "0|1".Contains(Value.ToString) Then 'KO
                    ' MsgBox is modal, so the assignment blocks until the dialog is closed before
                    ' returning without a change.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 760_253", Value.ToString))
                Else 'OK, è un valore ammesso...
                    SetField(Me(dt760_253.CalcoloColumn), Value, dt760_253.CalcoloColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property Q38CodFis() As String
            Get
                Return GetFieldString(Me(dt760_253.Q38CodFisColumn), dt760_253.Q38CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_253.Q38CodFisColumn), Value, dt760_253.Q38CodFisColumn.ColumnName)
            End Set
        End Property

        Public Property Q38DivC2() As Long
            Get
                ' The plain getter always passes False for the third argument. The overload below
                ' lets callers choose the value.
                Return GetFieldlong(Me(dt760_253.Q38DivC2Column), dt760_253.Q38DivC2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_253.Q38DivC2Column), Value, dt760_253.Q38DivC2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload that forwards bolNegative to GetFieldlong. The other Long amount
        ''' properties repeat this pair.
        ''' </summary>
        Public ReadOnly Property Q38DivC2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_253.Q38DivC2Column), dt760_253.Q38DivC2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q38AliC3() As Decimal
            Get
                ' Decimal columns use GetFieldDec with the same False default, and each has a
                ' bolNegative overload like the Long columns.
                Return GetFieldDec(Me(dt760_253.Q38AliC3Column), dt760_253.Q38AliC3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_253.Q38AliC3Column), Value, dt760_253.Q38AliC3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q38AliC3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_253.Q38AliC3Column), dt760_253.Q38AliC3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q38ImpC4() As Long
            Get
                Return GetFieldlong(Me(dt760_253.Q38ImpC4Column), dt760_253.Q38ImpC4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_253.Q38ImpC4Column), Value, dt760_253.Q38ImpC4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q38ImpC4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_253.Q38ImpC4Column), dt760_253.Q38ImpC4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q38DivC5() As Long
            Get
                Return GetFieldlong(Me(dt760_253.Q38DivC5Column), dt760_253.Q38DivC5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_253.Q38DivC5Column), Value, dt760_253.Q38DivC5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q38DivC5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_253.Q38DivC5Column), dt760_253.Q38DivC5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q38AliC6() As Decimal
            Get
                Return GetFieldDec(Me(dt760_253.Q38AliC6Column), dt760_253.Q38AliC6Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_253.Q38AliC6Column), Value, dt760_253.Q38AliC6Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q38AliC6(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_253.Q38AliC6Column), dt760_253.Q38AliC6Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q38ImpC7() As Long
            Get
                Return GetFieldlong(Me(dt760_253.Q38ImpC7Column), dt760_253.Q38ImpC7Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_253.Q38ImpC7Column), Value, dt760_253.Q38ImpC7Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q38ImpC7(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_253.Q38ImpC7Column), dt760_253.Q38ImpC7Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q38AliC8() As Decimal
            Get
                Return GetFieldDec(Me(dt760_253.Q38AliC8Column), dt760_253.Q38AliC8Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_253.Q38AliC8Column), Value, dt760_253.Q38AliC8Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q38AliC8(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_253.Q38AliC8Column), dt760_253.Q38AliC8Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q38ImpC9() As Long
            Get
                Return GetFieldlong(Me(dt760_253.Q38ImpC9Column), dt760_253.Q38ImpC9Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_253.Q38ImpC9Column), Value, dt760_253.Q38ImpC9Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q38ImpC9(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_253.Q38ImpC9Column), dt760_253.Q38ImpC9Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Part of the unique key, so changing it on an added row is checked against the other
        ''' rows' keys.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt760_253.Sys_NumArcColumn), dt760_253.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_253.Sys_NumArcColumn), Value, dt760_253.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Integer
            Get
                ' Read through GetFieldInt because the column is Int32.
                Return GetFieldInt(Me(dt760_253.Sys_IdentityColumn), dt760_253.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dt760_253.Sys_IdentityColumn), Value, dt760_253.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                ' Must hold a value before the row is added, since the column does not allow
                ' DBNull and has no default.
                Return GetFieldInt(Me(dt760_253.Sys_NumDicColumn), dt760_253.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dt760_253.Sys_NumDicColumn), Value, dt760_253.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
