' Defines a typed DataSet that holds a single table named "760_277" and exposes its columns and
' rows through strongly typed classes. The outer class either builds the table from code or, when
' deserialized, rebuilds it from a stored XML schema and merges the schema and rows into it. The
' nested table class declares the columns and a three-column primary key, and it binds a field to
' each column. The nested row class reads and writes each column through those cached fields and
' the helper methods of DataRowBase. Construction, Clone and deserialization all finish by binding
' the column fields, because every typed accessor goes through them.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Typed DataSet wrapper whose only table is reached through the _760_277 property and the cached
''' dt760_277 field.
''' </summary>
<Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds760_277
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the table in Tables. InitClass and InitVars keep it in sync, and the
    ''' _760_277 property returns it, so it must be rebound whenever the Tables collection is
    ''' rebuilt.
    ''' </summary>
    Private dt760_277 As _760_277DataTable

    ''' <summary>
    ''' Builds the dataset from code: InitClass creates the table with all its columns and
    ''' constraints.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    'Costruttore utilizzato per l'ereditarieta'
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' The base constructor is called without the serialization data. The schema and rows are
        ' read from info by hand below.
        MyBase.New()

        ' GetValue raises an exception when info has no "XmlSchema" entry, so the Nothing check
        ' below only handles an entry that was stored as Nothing.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If Not strSchema Is Nothing Then
            'The DataSet has been serialized using the ReadXMLSchema
            Dim dsTemp As New DataSet()
            ' The schema string is parsed into a temporary DataSet. That DataSet only supplies the
            ' table definition, the dataset name and the constraint setting, which are copied onto
            ' this instance.
            dsTemp.ReadXmlSchema(New Xml.XmlTextReader(New IO.StringReader(strSchema)))
            ' The table is added only when the schema names "760_277". Otherwise the Merge adds
            ' whatever tables the schema has as plain DataTables, and dt760_277 stays Nothing
            ' after InitVars.
            If Not dsTemp.Tables("760_277") Is Nothing Then
                ' The table is added with no columns. The Merge below fills in bridator schema and rows
                ' from dsTemp.
                Tables.Add(New _760_277DataTable(dsTemp.Tables("760_277")))
            End If
            ' The name and EnforceConstraints are copied before the Merge, so the merged
            ' constraints are checked under the stored setting rather than the default.
            Me.DataSetName = dsTemp.DataSetName
            Me.EnforceConstraints = dsTemp.EnforceConstraints
            ' preserveChanges is False and MissingSchemaAction.Add lets the Merge create every
            ' column and constraint from dsTemp on the empty typed table.
            Me.Merge(dsTemp, False, Data.MissingSchemaAction.Add)

            ' The typed table now has columns, so its fields and this dataset's field can be bound
            ' by name.
            InitVars()
        Else
            'Inizializza le strutture
            InitClass()
        End If
        ' This reads the serialized rows into the dataset. It runs last, so the table and bridator
        ' columns already exist to receive them.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds dt760_277 from Tables and then the table's column fields. If no table named
    ''' "760_277" exists, the field becomes Nothing and the table step is skipped.
    ''' </summary>
    Friend Sub InitVars()
        dt760_277 = CType(Tables("760_277"), _760_277DataTable)
        If Not dt760_277 Is Nothing Then
            dt760_277.InitVars()
        End If
    End Sub
    ''' <summary>
    ''' Path for a new dataset: the table's parameterless constructor runs its own InitClass, so the
    ''' table arrives fully defined.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_277"
        ' With constraints enforced, the unique key and the non-null columns are checked on every
        ' row add and change.
        Me.EnforceConstraints = True
        dt760_277 = New _760_277DataTable()
        Tables.Add(dt760_277)
    End Sub

    ''' <summary>
    ''' Returning False keeps the Tables collection out of the designer's property serialization.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returning False keeps Relations out of the designer's property serialization. The dataset
    ''' defines no relations anyway.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Scans Tables in order and returns the first table whose runtime type equals objtype exactly.
    ''' A subclass or base type does not match, and Nothing comes back when no table matches.
    ''' </summary>
    Public Overloads Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim dt As DataTable
        For Each dt In Tables
            ' Object.Equals on the two Type objects is an exact identity test. Passing
            ' GetType(DataTableBase) therefore finds nothing, while GetType(_760_277DataTable)
            ' finds the table.
            If Object.Equals(dt.GetType, objtype) Then
                Return CType(dt, DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _760_277() As _760_277DataTable
        Get
            Return dt760_277
        End Get
    End Property

    ''' <summary>
    ''' The base Clone copies the schema without rows into a new instance, and InitVars then points
    ''' its cached fields at the tables that instance actually holds.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds760_277 = CType(MyBase.Clone(), ds760_277)
        cln.InitVars()
        Return cln
    End Function
    ''' <summary>
    ''' Typed table with eighteen columns and a primary key of ChiavePadre, ChiaveCustom and
    ''' Sys_NumArc. It hands out _760_277Row objects and enumerates its rows.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
Public Class _760_277DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each DataColumn field is set either by InitClass (new table) or by InitVars (columns
        ''' created by Merge or Clone). The typed row accessors and FindByKey depend on these
        ''' fields.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalc_MC As DataColumn
        Private dcMC1 As DataColumn
        Private dcMC2 As DataColumn
        Private dcMC3 As DataColumn
        Private dcMC4 As DataColumn
        Private dcMC1_Acc As DataColumn
        Private dcMC2_Acc As DataColumn
        Private dcMC3_Acc As DataColumn
        Private dcMC4_Acc As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn


        ''' <summary>
        ''' Parameterless constructor used for a table built from code: the name comes first, then
        ''' InitClass adds the columns, then the base settings are assigned.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_277")
            InitClass()
            ' Both constructors assign the same five base properties, so a table rebuilt from a
            ' schema carries the same settings as one built here.
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub
        ''' <summary>
        ''' Only the name of the given table is taken. Columns come later from the dataset's Merge,
        ''' and InitVars binds them afterwards.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Column fields are bound by name. A column missing from a deserialized schema leaves bridator
        ''' field Nothing, and bridator accessors then fail.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = Columns("FLAG")
            dcDatVar = Columns("DatVar")
            dcOraVar = Columns("OraVar")
            dcFlagEdit = Columns("FlagEdit")
            dcChiavePadre = Columns("ChiavePadre")
            dcChiaveCustom = Columns("ChiaveCustom")
            dcCalc_MC = Columns("Calc_MC")
            dcMC1 = Columns("MC1")
            dcMC2 = Columns("MC2")
            dcMC3 = Columns("MC3")
            dcMC4 = Columns("MC4")
            dcMC1_Acc = Columns("MC1_Acc")
            dcMC2_Acc = Columns("MC2_Acc")
            dcMC3_Acc = Columns("MC3_Acc")
            dcMC4_Acc = Columns("MC4_Acc")
            dcSys_NumArc = Columns("Sys_NumArc")
            dcSys_Identity = Columns("Sys_Identity")
            dcSys_NumDic = Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Declares the columns in a fixed order. Every string column gets a MaxLength, so storing
        ''' a longer value raises an ArgumentException; FLAG, for example, accepts one character and
        ''' DatVar six.
        ''' </summary>
        Private Sub InitClass()

            dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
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

            dcChiavePadre = New DataColumn("ChiavePadre", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 4
            ' The "PK" extended property is set on ChiavePadre and ChiaveCustom only. Sys_NumArc,
            ' which the constraint below also covers as a key column, does not carry it.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadre)

            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveCustom)

            ' Calc_MC is a Short column. Its row setter stores only the values 0 and 1.
            dcCalc_MC = New DataColumn("Calc_MC", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalc_MC)

            dcMC1 = New DataColumn("MC1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcMC1)

            dcMC2 = New DataColumn("MC2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcMC2)

            dcMC3 = New DataColumn("MC3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcMC3)

            dcMC4 = New DataColumn("MC4", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcMC4)

            dcMC1_Acc = New DataColumn("MC1_Acc", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcMC1_Acc)

            dcMC2_Acc = New DataColumn("MC2_Acc", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcMC2_Acc)

            dcMC3_Acc = New DataColumn("MC3_Acc", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcMC3_Acc)

            dcMC4_Acc = New DataColumn("MC4_Acc", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcMC4_Acc)

            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Columns.Add(dcSys_NumArc)

            ' Sys_Identity may not be null, and auto-increment assigns its value when NewRow
            ' creates a row, so it is filled before the row is added.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            ' Each table instance numbers bridator new rows from 1 in steps of 1, giving 1, 2, 3 and so
            ' on. Values loaded from the schema or by Merge keep their own numbers.
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)

            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Int32), Nothing, System.Data.MappingType.Element)
            ' Sys_NumDic has no default and auto-increment is off, so a row whose value is not set
            ' fails the non-null check when it is added.
            dcSys_NumDic.AllowDBNull = False
            Columns.Add(dcSys_NumDic)


            ' The last argument True makes this constraint the table's primary key. That forces
            ' the three columns to be non-null, rejects a second row with the same triple, and
            ' gives Rows.Find in FindByKey its key order.
            Constraints.Add(New UniqueConstraint("Uqc760_277", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcSys_NumArc}, True))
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

        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return dcChiavePadre
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property Calc_MCColumn() As DataColumn
            Get
                Return dcCalc_MC
            End Get
        End Property

        Public ReadOnly Property MC1Column() As DataColumn
            Get
                Return dcMC1
            End Get
        End Property

        Public ReadOnly Property MC2Column() As DataColumn
            Get
                Return dcMC2
            End Get
        End Property

        Public ReadOnly Property MC3Column() As DataColumn
            Get
                Return dcMC3
            End Get
        End Property

        Public ReadOnly Property MC4Column() As DataColumn
            Get
                Return dcMC4
            End Get
        End Property

        Public ReadOnly Property MC1_AccColumn() As DataColumn
            Get
                Return dcMC1_Acc
            End Get
        End Property

        Public ReadOnly Property MC2_AccColumn() As DataColumn
            Get
                Return dcMC2_Acc
            End Get
        End Property

        Public ReadOnly Property MC3_AccColumn() As DataColumn
            Get
                Return dcMC3_Acc
            End Get
        End Property

        Public ReadOnly Property MC4_AccColumn() As DataColumn
            Get
                Return dcMC4_Acc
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
        ''' Rows.Count also counts rows marked Deleted that have not yet been accepted, so it can
        ''' exceed the number of live rows.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Indexes straight into Rows. An index outside 0 to Count - 1 raises an exception, and
        ''' deleted rows keep their positions.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_277Row
            Get
                Return CType(Rows(index), _760_277Row)
            End Get
        End Property

        ''' <summary>
        ''' The base Clone may rebuild the columns on the new instance, so InitVars rebinds its
        ''' fields by name before the clone is returned.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _760_277DataTable = CType(MyBase.Clone(), _760_277DataTable)
            cln.InitVars()
            Return cln
        End Function
        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the cast always holds. The row is detached and
        ''' has its Sys_Identity until Add_760_277Row attaches it.
        ''' </summary>
        Public Function New_760_277Row() As _760_277Row
            Return CType(NewRow(), _760_277Row)
        End Function


        ''' <summary>
        ''' The row must belong to this table; Rows.Remove raises an exception for a row from
        ''' elsewhere.
        ''' </summary>
        Public Sub Remove_760_277Row(ByVal row As _760_277Row)
            ' Rows.Remove takes the row out entirely rather than marking it Deleted, so bridator
            ' removal is not kept as a pending change.
            Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding runs the constraint checks. A duplicate ChiavePadre, ChiaveCustom and Sys_NumArc
        ''' triple, or a null in a non-null column, raises an exception, and the row is not added.
        ''' </summary>
        Public Sub Add_760_277Row(ByVal row As _760_277Row)
            Rows.Add(row)
        End Sub

        ''' <summary>
        ''' The enumerator yields the DataRow objects in Rows, including deleted ones. Callers cast
        ''' each item to _760_277Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' This override makes NewRow and loaded rows come out as _760_277Row, which the casts in
        ''' Item and New_760_277Row rely on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_277Row(builder)
        End Function

        ''' <summary>
        ''' Reports the typed row class to the base table so that row arrays it builds use
        ''' _760_277Row.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_277Row)
        End Function

        ''' <summary>
        ''' The values must follow the key order ChiavePadre, ChiaveCustom, Sys_NumArc. When no row
        ''' matches, Find returns Nothing and the cast passes Nothing through.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _760_277Row
            Return CType(Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _760_277Row)
        End Function

    End Class

    ''' <summary>
    ''' Typed row: each property reads or writes one column via the DataRowBase helpers, passing the
    ''' column name along with the value.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
Public Class _760_277Row
        Inherits DataRowBase

        ''' <summary>
        ''' Owning table set in the constructor. Every accessor reaches its DataColumn through this
        ''' table's column properties, so those column fields must already be bound.
        ''' </summary>
        Private dt760_277 As _760_277DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The owning table is cached once. Every accessor below reads bridator columns through this
            ' reference.
            dt760_277 = CType(Me.Table, _760_277DataTable)
        End Sub


        ''' <summary>
        ''' Each string property passes the current cell value and the column name to GetFieldString
        ''' or SetField. Any conversion of DBNull happens inside those helpers.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(dt760_277.FLAGColumn), dt760_277.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_277.FLAGColumn), Value, dt760_277.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt760_277.DatVarColumn), dt760_277.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_277.DatVarColumn), Value, dt760_277.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt760_277.OraVarColumn), dt760_277.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_277.OraVarColumn), Value, dt760_277.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt760_277.FlagEditColumn), dt760_277.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_277.FlagEditColumn), Value, dt760_277.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadre() As String
            Get
                Return GetFieldString(Me(dt760_277.ChiavePadreColumn), dt760_277.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_277.ChiavePadreColumn), Value, dt760_277.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt760_277.ChiaveCustomColumn), dt760_277.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_277.ChiaveCustomColumn), Value, dt760_277.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property Calc_MC() As Short
            Get
                Return GetFieldShort(Me(dt760_277.Calc_MCColumn), dt760_277.Calc_MCColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Contains tests for a substring of "0|1". Value 1 gives "1", which is found, so
                ' the value is stored. Value 2 gives "2" and value -1 gives "-1", which are not
                ' found. Any Short other than 0 or 1 fails the test.
                If Not "0|1".Contains(Value.ToString) Then
                    ' A rejected value only shows a modal message box. No exception is raised and
                    ' the column keeps its previous value, so callers cannot tell from the setter
                    ' that the write was refused.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_MC della tabella 760_277", Value.ToString))
                Else
                    SetField(Me(dt760_277.Calc_MCColumn), Value, dt760_277.Calc_MCColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property MC1() As Long
            Get
                Return GetFieldlong(Me(dt760_277.MC1Column), dt760_277.MC1Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_277.MC1Column), Value, dt760_277.MC1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The read-only overloads with bolNegative hand the flag to GetFieldlong on the same
        ''' column; the parameterless property is the one that can be written.
        ''' </summary>
        Public ReadOnly Property MC1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_277.MC1Column), dt760_277.MC1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property MC2() As Long
            Get
                Return GetFieldlong(Me(dt760_277.MC2Column), dt760_277.MC2Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_277.MC2Column), Value, dt760_277.MC2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property MC2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_277.MC2Column), dt760_277.MC2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property MC3() As Long
            Get
                Return GetFieldlong(Me(dt760_277.MC3Column), dt760_277.MC3Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_277.MC3Column), Value, dt760_277.MC3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property MC3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_277.MC3Column), dt760_277.MC3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property MC4() As Long
            Get
                Return GetFieldlong(Me(dt760_277.MC4Column), dt760_277.MC4Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_277.MC4Column), Value, dt760_277.MC4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property MC4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_277.MC4Column), dt760_277.MC4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property MC1_Acc() As Long
            Get
                Return GetFieldlong(Me(dt760_277.MC1_AccColumn), dt760_277.MC1_AccColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_277.MC1_AccColumn), Value, dt760_277.MC1_AccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property MC1_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_277.MC1_AccColumn), dt760_277.MC1_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property MC2_Acc() As Long
            Get
                Return GetFieldlong(Me(dt760_277.MC2_AccColumn), dt760_277.MC2_AccColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_277.MC2_AccColumn), Value, dt760_277.MC2_AccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property MC2_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_277.MC2_AccColumn), dt760_277.MC2_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property MC3_Acc() As Long
            Get
                Return GetFieldlong(Me(dt760_277.MC3_AccColumn), dt760_277.MC3_AccColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_277.MC3_AccColumn), Value, dt760_277.MC3_AccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property MC3_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_277.MC3_AccColumn), dt760_277.MC3_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property MC4_Acc() As Long
            Get
                Return GetFieldlong(Me(dt760_277.MC4_AccColumn), dt760_277.MC4_AccColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_277.MC4_AccColumn), Value, dt760_277.MC4_AccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property MC4_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_277.MC4_AccColumn), dt760_277.MC4_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt760_277.Sys_NumArcColumn), dt760_277.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_277.Sys_NumArcColumn), Value, dt760_277.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_Identity is auto-numbered. Writing it here replaces the number that NewRow assigned,
        ''' and the non-null rule still applies.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(dt760_277.Sys_IdentityColumn), dt760_277.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dt760_277.Sys_IdentityColumn), Value, dt760_277.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_NumDic must receive a value through this setter before the row is added, because the
        ''' column allows no null and has no default.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me(dt760_277.Sys_NumDicColumn), dt760_277.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dt760_277.Sys_NumDicColumn), Value, dt760_277.Sys_NumDicColumn.ColumnName)
            End Set
        End Property


    End Class

End Class
