' Defines a typed ADO.NET DataSet holding one table, "760_200", with status columns, five key
' strings, eight Anno/Valore pairs and three Sys_ columns, plus a typed row class with one
' property per column. The DataSet, the table and each row keep their own cached references (the
' table field, the column fields, the row's table field), and those caches are the shared state
' every typed member reads. A new instance gets its schema from InitClass. A deserialized or
' cloned instance gets its columns some other way, so InitVars must run afterwards to rebind the
' cached fields. Row values go through the base class helpers GetFieldString, GetFieldlong,
' GetFieldInt and SetField, always with the column's name.
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Typed DataSet with a single table named "760_200". DebuggerStepThrough makes the debugger
''' step over bridator members.
''' </summary>
<Serializable(), System.Diagnostics.DebuggerStepThrough()>
Public Class ds760_200
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    ''' <summary>
    ''' Builds the fixed schema in code. This path needs no InitVars call, because InitClass assigns
    ''' the cached table field while it creates the table.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. When the stream carries an "XmlSchema" string, the schema and
    ''' settings are rebuilt from it. Otherwise the default schema from InitClass is used. In both
    ''' cases the row data is then loaded by GetSerializationData.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        ' A Nothing schema value sends control to the Else branch, which builds the schema in code
        ' instead of parsing XML.
        If (Not (strSchema) Is Nothing) Then
            Dim ds As System.Data.DataSet = New System.Data.DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The typed table is added only if the parsed schema contains a table with this exact
            ' name. If it does not, InitVars later leaves the cached table field Nothing, and the
            ' _760_200 property returns Nothing.
            If (Not (ds.Tables("760_200")) Is Nothing) Then
                ' This constructor creates an empty table that carries only the name. Its columns
                ' arrive with the Merge below, which is why the table is added before merging.
                Me.Tables.Add(New _760_200DataTable(ds.Tables("760_200")))
            End If

            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' With preserveChanges False and MissingSchemaAction.Add, Merge adds to the typed
            ' table every column that exists only in the parsed schema, so the typed table ends up
            ' with the deserialized layout.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must follow the Merge, because the columns looked up by name do not exist until the
            ' Merge has added them.
            InitVars()
        Else
            InitClass()
        End If
        ' Loads the serialized rows into the tables that were just built. It runs last, because
        ' the rows need the schema to be in place first.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the cached table field to whatever table named "760_200" is currently in Tables,
    ''' then has that table rebind its own column fields.
    ''' </summary>
    Friend Sub InitVars()
        Me.dt760_200 = CType(Me.Tables("760_200"), _760_200DataTable)
        ' Guards the case where no such table exists, as in a deserialized schema that lacks it.
        If (Not (Me.dt760_200) Is Nothing) Then
            Me.dt760_200.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Default schema setup. It creates the table through its parameterless constructor, which
    ''' builds all columns and the unique key, and caches the table in dt760_200 before adding it.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_200"
        ' With EnforceConstraints True, the six-column unique key defined in the table's InitClass
        ' is checked on every row add or change, not only at a later validation step.
        Me.EnforceConstraints = True
        Me.dt760_200 = New _760_200DataTable()
        Me.Tables.Add(Me.dt760_200)
    End Sub

    ''' <summary>
    ''' Returning False for both the Tables and Relations collections keeps them from being
    ''' serialized as separate properties. The schema and data travel through the "XmlSchema" path
    ''' used by the deserialization constructor.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Scans Tables and returns the first table whose runtime type equals objtype exactly. A
    ''' subclass or base type does not match, and Nothing is returned when no table matches. Passing
    ''' GetType(_760_200DataTable) returns the typed table.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim tab As DataTable
        For Each tab In Me.Tables
            If Equals(tab.GetType, objtype) Then Return tab
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Cached typed reference to the single table. It is set by InitClass or InitVars and is read
    ''' by the _760_200 property.
    ''' </summary>
    Private dt760_200 As _760_200DataTable
    Public ReadOnly Property _760_200() As _760_200DataTable
        Get
            Return Me.dt760_200
        End Get
    End Property

    ''' <summary>
    ''' The base Clone produces a new ds760_200 whose table is a fresh object. InitVars repoints the
    ''' clone's cached field at that table, so the clone's _760_200 property does not return this
    ''' instance's table.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As ds760_200 = CType(MyBase.Clone, ds760_200)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Typed table. It caches each DataColumn in a field, exposes the columns as properties, and
    ''' makes the DataTable machinery create _760_200Row objects for every row.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Public Class _760_200DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Column caches read by the row properties. They are filled by InitClass on a new table,
        ''' or by name in InitVars after the columns have been replaced.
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
        Private dcAnno_1 As DataColumn
        Private dcValore_1 As DataColumn
        Private dcAnno_2 As DataColumn
        Private dcValore_2 As DataColumn
        Private dcAnno_3 As DataColumn
        Private dcValore_3 As DataColumn
        Private dcAnno_4 As DataColumn
        Private dcValore_4 As DataColumn
        Private dcAnno_5 As DataColumn
        Private dcValore_5 As DataColumn
        Private dcAnno_6 As DataColumn
        Private dcValore_6 As DataColumn
        Private dcAnno_7 As DataColumn
        Private dcValore_7 As DataColumn
        Private dcAnno_8 As DataColumn
        Private dcValore_8 As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Used by the DataSet's InitClass. It builds all the columns first, then sets the database
        ''' name, year, schema, update order and program namespace properties of the base table.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_200")
            InitClass()
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Takes only the name from the given table and adds no columns. The caller must supply the
        ''' columns (here, through the DataSet's Merge) and then call InitVars, otherwise every
        ''' column field stays Nothing.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' A column missing from the table leaves bridator field Nothing, and the matching row
        ''' property then fails at first use. This must be rerun whenever the table's columns
        ''' are replaced, as after Merge or Clone.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            Me.dcChiavePadreMov = MyBase.Columns("ChiavePadreMov")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcChiaveMov = MyBase.Columns("ChiaveMov")
            Me.dcAnno_1 = MyBase.Columns("Anno_1")
            Me.dcValore_1 = MyBase.Columns("Valore_1")
            Me.dcAnno_2 = MyBase.Columns("Anno_2")
            Me.dcValore_2 = MyBase.Columns("Valore_2")
            Me.dcAnno_3 = MyBase.Columns("Anno_3")
            Me.dcValore_3 = MyBase.Columns("Valore_3")
            Me.dcAnno_4 = MyBase.Columns("Anno_4")
            Me.dcValore_4 = MyBase.Columns("Valore_4")
            Me.dcAnno_5 = MyBase.Columns("Anno_5")
            Me.dcValore_5 = MyBase.Columns("Valore_5")
            Me.dcAnno_6 = MyBase.Columns("Anno_6")
            Me.dcValore_6 = MyBase.Columns("Valore_6")
            Me.dcAnno_7 = MyBase.Columns("Anno_7")
            Me.dcValore_7 = MyBase.Columns("Valore_7")
            Me.dcAnno_8 = MyBase.Columns("Anno_8")
            Me.dcValore_8 = MyBase.Columns("Valore_8")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Creates the 28 columns in a fixed order and caches each one. String columns get a
        ''' MaxLength, so a value longer than the limit is rejected by the column. For example, "AB"
        ''' does not fit FLAG, whose limit is 1.
        ''' </summary>
        Private Sub InitClass()
            Me.dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New System.Data.DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New System.Data.DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)
            Me.dcChiavePadreDic = New System.Data.DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            ' The five Chiave columns carry a "PK" extended property. These are the same five
            ' columns that lead the unique key defined at the end of this method.
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreDic)
            Me.dcChiavePadreCustom = New System.Data.DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreCustom)
            Me.dcChiavePadreMov = New System.Data.DataColumn("ChiavePadreMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreMov.MaxLength = 4
            Me.dcChiavePadreMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreMov)
            Me.dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            Me.dcChiaveMov = New System.Data.DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveMov.MaxLength = 4
            Me.dcChiaveMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveMov)
            ' Eight Anno/Valore pairs follow the same pattern. Each Anno is a string of at most 4
            ' characters, and each Valore is an Int64 column with no length limit.
            Me.dcAnno_1 = New System.Data.DataColumn("Anno_1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnno_1.MaxLength = 4
            MyBase.Columns.Add(Me.dcAnno_1)
            Me.dcValore_1 = New System.Data.DataColumn("Valore_1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcValore_1)
            Me.dcAnno_2 = New System.Data.DataColumn("Anno_2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnno_2.MaxLength = 4
            MyBase.Columns.Add(Me.dcAnno_2)
            Me.dcValore_2 = New System.Data.DataColumn("Valore_2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcValore_2)
            Me.dcAnno_3 = New System.Data.DataColumn("Anno_3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnno_3.MaxLength = 4
            MyBase.Columns.Add(Me.dcAnno_3)
            Me.dcValore_3 = New System.Data.DataColumn("Valore_3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcValore_3)
            Me.dcAnno_4 = New System.Data.DataColumn("Anno_4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnno_4.MaxLength = 4
            MyBase.Columns.Add(Me.dcAnno_4)
            Me.dcValore_4 = New System.Data.DataColumn("Valore_4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcValore_4)
            Me.dcAnno_5 = New System.Data.DataColumn("Anno_5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnno_5.MaxLength = 4
            MyBase.Columns.Add(Me.dcAnno_5)
            Me.dcValore_5 = New System.Data.DataColumn("Valore_5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcValore_5)
            Me.dcAnno_6 = New System.Data.DataColumn("Anno_6", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnno_6.MaxLength = 4
            MyBase.Columns.Add(Me.dcAnno_6)
            Me.dcValore_6 = New System.Data.DataColumn("Valore_6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcValore_6)
            Me.dcAnno_7 = New System.Data.DataColumn("Anno_7", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnno_7.MaxLength = 4
            MyBase.Columns.Add(Me.dcAnno_7)
            Me.dcValore_7 = New System.Data.DataColumn("Valore_7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcValore_7)
            Me.dcAnno_8 = New System.Data.DataColumn("Anno_8", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnno_8.MaxLength = 4
            MyBase.Columns.Add(Me.dcAnno_8)
            Me.dcValore_8 = New System.Data.DataColumn("Valore_8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcValore_8)
            Me.dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)
            ' Auto-increment with seed 1 and step 1 means rows created by NewRow are numbered 1,
            ' 2, 3 and so on within this table. AllowDBNull False therefore never fails for rows
            ' created that way.
            Me.dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            ' Sys_NumDic does not allow nulls and has no default value or auto-increment. A row
            ' added without setting it therefore fails the not-null check when it is added.
            Me.dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(Me.dcSys_NumDic)
            ' The final True makes this unique constraint the table's primary key, over
            ' ChiavePadreDic, ChiavePadreCustom, ChiavePadreMov, ChiaveCustom, ChiaveMov and
            ' Sys_NumArc in that order. Two rows that match in all six values cannot coexist, and
            ' Rows.Find in FindByKey depends on this key.
            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc760_200", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiavePadreMov, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_NumArc}, True))
        End Sub

        ''' <summary>
        ''' Each Column property returns the cached field as it stands. On a table built by the
        ''' name-only constructor, these return Nothing until InitVars has run.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property
        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property
        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property
        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property
        Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
            Get
                Return Me.dcChiavePadreDic
            End Get
        End Property
        Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
            Get
                Return Me.dcChiavePadreCustom
            End Get
        End Property
        Public ReadOnly Property ChiavePadreMovColumn() As DataColumn
            Get
                Return Me.dcChiavePadreMov
            End Get
        End Property
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property
        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                Return Me.dcChiaveMov
            End Get
        End Property
        Public ReadOnly Property Anno_1Column() As DataColumn
            Get
                Return Me.dcAnno_1
            End Get
        End Property
        Public ReadOnly Property Valore_1Column() As DataColumn
            Get
                Return Me.dcValore_1
            End Get
        End Property
        Public ReadOnly Property Anno_2Column() As DataColumn
            Get
                Return Me.dcAnno_2
            End Get
        End Property
        Public ReadOnly Property Valore_2Column() As DataColumn
            Get
                Return Me.dcValore_2
            End Get
        End Property
        Public ReadOnly Property Anno_3Column() As DataColumn
            Get
                Return Me.dcAnno_3
            End Get
        End Property
        Public ReadOnly Property Valore_3Column() As DataColumn
            Get
                Return Me.dcValore_3
            End Get
        End Property
        Public ReadOnly Property Anno_4Column() As DataColumn
            Get
                Return Me.dcAnno_4
            End Get
        End Property
        Public ReadOnly Property Valore_4Column() As DataColumn
            Get
                Return Me.dcValore_4
            End Get
        End Property
        Public ReadOnly Property Anno_5Column() As DataColumn
            Get
                Return Me.dcAnno_5
            End Get
        End Property
        Public ReadOnly Property Valore_5Column() As DataColumn
            Get
                Return Me.dcValore_5
            End Get
        End Property
        Public ReadOnly Property Anno_6Column() As DataColumn
            Get
                Return Me.dcAnno_6
            End Get
        End Property
        Public ReadOnly Property Valore_6Column() As DataColumn
            Get
                Return Me.dcValore_6
            End Get
        End Property
        Public ReadOnly Property Anno_7Column() As DataColumn
            Get
                Return Me.dcAnno_7
            End Get
        End Property
        Public ReadOnly Property Valore_7Column() As DataColumn
            Get
                Return Me.dcValore_7
            End Get
        End Property
        Public ReadOnly Property Anno_8Column() As DataColumn
            Get
                Return Me.dcAnno_8
            End Get
        End Property
        Public ReadOnly Property Valore_8Column() As DataColumn
            Get
                Return Me.dcValore_8
            End Get
        End Property
        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property
        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property

        ''' <summary>
        ''' Current number of rows in the collection, including rows marked deleted that have not
        ''' yet been accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property
        ''' <summary>
        ''' Positional access. It casts the row to the typed row, which succeeds because
        ''' NewRowFromBuilder creates every row as _760_200Row. An index outside 0 to Count-1 throws
        ''' from the row collection.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_200Row
            Get
                Return CType(Me.Rows(index), _760_200Row)
            End Get
        End Property

        ''' <summary>
        ''' The base Clone returns a new instance of this typed table with copied columns. InitVars
        ''' rebinds the clone's column fields to its own columns, so rows of the clone read and
        ''' write the clone's data.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _760_200DataTable = CType(MyBase.Clone, _760_200DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Creates a detached row with the table's schema. Sys_Identity is filled in at this point,
        ''' but the row is not in the table until Add_760_200Row is called.
        ''' </summary>
        Public Function New_760_200Row() As _760_200Row
            Return CType(MyBase.NewRow, _760_200Row)
        End Function

        ''' <summary>
        ''' Takes the row out of the collection at once, instead of marking it Deleted as row.Delete
        ''' would. No deleted row is left behind for a later update to act on.
        ''' </summary>
        Public Sub Remove_760_200Row(ByVal row As _760_200Row)
            MyBase.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding checks the not-null columns and the six-column primary key. A row that repeats an
        ''' existing key, or that leaves Sys_NumDic unset, is rejected here.
        ''' </summary>
        Public Sub Add_760_200Row(ByVal row As _760_200Row)
            MyBase.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the row collection, so a For Each over the table can type its loop variable
        ''' as _760_200Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Called by the DataTable machinery for every new row, whether it comes from NewRow, from
        ''' loading or from merging. This is what makes all rows typed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_200Row(builder)
        End Function

        ''' <summary>
        ''' Tells the DataTable machinery which row type to use when it allocates row arrays for
        ''' this table.
        ''' </summary>
        Protected Overrides Function GetRowType() As Type
            Return GetType(_760_200Row)
        End Function

        ''' <summary>
        ''' Looks a row up by the primary key. The arguments must follow the constraint's column
        ''' order. For example, FindByKey(a, b, c, d, e, "001") finds the single row with those six
        ''' values, or returns Nothing when no such row exists.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiavePadreMov As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _760_200Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiavePadreMov, ChiaveCustom, ChiaveMov, Sys_NumArc}), _760_200Row)
        End Function

    End Class
    ''' <summary>
    ''' Typed row. Each property reads or writes its column through the base class helpers, using
    ''' the column object cached on the owning table together with that column's name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Public Class _760_200Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        ''' <summary>
        ''' Owning typed table, captured once at construction. Every property reaches its column
        ''' through this reference.
        ''' </summary>
        Private dt760_200 As _760_200DataTable

        ''' <summary>
        ''' Created only through the table's NewRowFromBuilder, so Me.Table is always a
        ''' _760_200DataTable and the cast holds.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt760_200 = CType(Me.Table, _760_200DataTable)
        End Sub

        ''' <summary>
        ''' Pattern shared by all properties: read the current value with Me(column), then pass it
        ''' together with the column name to a base helper. The setter also passes the new value to
        ''' SetField with the column name.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_200.FLAGColumn), Me.dt760_200.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_200.FLAGColumn), value, Me.dt760_200.FLAGColumn.ColumnName)
            End Set
        End Property
        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_200.DatVarColumn), Me.dt760_200.DatVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_200.DatVarColumn), value, Me.dt760_200.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_200.OraVarColumn), Me.dt760_200.OraVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_200.OraVarColumn), value, Me.dt760_200.OraVarColumn.ColumnName)
            End Set
        End Property
        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_200.FlagEditColumn), Me.dt760_200.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_200.FlagEditColumn), value, Me.dt760_200.FlagEditColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreDic() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_200.ChiavePadreDicColumn), Me.dt760_200.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_200.ChiavePadreDicColumn), value, Me.dt760_200.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_200.ChiavePadreCustomColumn), Me.dt760_200.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_200.ChiavePadreCustomColumn), value, Me.dt760_200.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreMov() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_200.ChiavePadreMovColumn), Me.dt760_200.ChiavePadreMovColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_200.ChiavePadreMovColumn), value, Me.dt760_200.ChiavePadreMovColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_200.ChiaveCustomColumn), Me.dt760_200.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_200.ChiaveCustomColumn), value, Me.dt760_200.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveMov() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_200.ChiaveMovColumn), Me.dt760_200.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_200.ChiaveMovColumn), value, Me.dt760_200.ChiaveMovColumn.ColumnName)
            End Set
        End Property
        Public Property Anno_1() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_200.Anno_1Column), Me.dt760_200.Anno_1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_200.Anno_1Column), value, Me.dt760_200.Anno_1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The plain getter always passes False as the third argument to GetFieldlong. The
        ''' read-only overload below passes the caller's flag instead.
        ''' </summary>
        Public Property Valore_1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_200.Valore_1Column), Me.dt760_200.Valore_1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_200.Valore_1Column), value, Me.dt760_200.Valore_1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overload with an explicit Boolean. It reads the same Valore_1 column and differs from
        ''' the plain property only in the flag forwarded to GetFieldlong. The other seven Valore
        ''' pairs follow the same pattern.
        ''' </summary>
        Public ReadOnly Property Valore_1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_200.Valore_1Column), Me.dt760_200.Valore_1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Anno_2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_200.Anno_2Column), Me.dt760_200.Anno_2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_200.Anno_2Column), value, Me.dt760_200.Anno_2Column.ColumnName)
            End Set
        End Property

        Public Property Valore_2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_200.Valore_2Column), Me.dt760_200.Valore_2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_200.Valore_2Column), value, Me.dt760_200.Valore_2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Valore_2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_200.Valore_2Column), Me.dt760_200.Valore_2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Anno_3() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_200.Anno_3Column), Me.dt760_200.Anno_3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_200.Anno_3Column), value, Me.dt760_200.Anno_3Column.ColumnName)
            End Set
        End Property

        Public Property Valore_3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_200.Valore_3Column), Me.dt760_200.Valore_3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_200.Valore_3Column), value, Me.dt760_200.Valore_3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Valore_3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_200.Valore_3Column), Me.dt760_200.Valore_3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Anno_4() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_200.Anno_4Column), Me.dt760_200.Anno_4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_200.Anno_4Column), value, Me.dt760_200.Anno_4Column.ColumnName)
            End Set
        End Property

        Public Property Valore_4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_200.Valore_4Column), Me.dt760_200.Valore_4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_200.Valore_4Column), value, Me.dt760_200.Valore_4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Valore_4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_200.Valore_4Column), Me.dt760_200.Valore_4Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Anno_5() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_200.Anno_5Column), Me.dt760_200.Anno_5Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_200.Anno_5Column), value, Me.dt760_200.Anno_5Column.ColumnName)
            End Set
        End Property

        Public Property Valore_5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_200.Valore_5Column), Me.dt760_200.Valore_5Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_200.Valore_5Column), value, Me.dt760_200.Valore_5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Valore_5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_200.Valore_5Column), Me.dt760_200.Valore_5Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Anno_6() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_200.Anno_6Column), Me.dt760_200.Anno_6Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_200.Anno_6Column), value, Me.dt760_200.Anno_6Column.ColumnName)
            End Set
        End Property

        Public Property Valore_6() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_200.Valore_6Column), Me.dt760_200.Valore_6Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_200.Valore_6Column), value, Me.dt760_200.Valore_6Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Valore_6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_200.Valore_6Column), Me.dt760_200.Valore_6Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Anno_7() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_200.Anno_7Column), Me.dt760_200.Anno_7Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_200.Anno_7Column), value, Me.dt760_200.Anno_7Column.ColumnName)
            End Set
        End Property

        Public Property Valore_7() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_200.Valore_7Column), Me.dt760_200.Valore_7Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_200.Valore_7Column), value, Me.dt760_200.Valore_7Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Valore_7(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_200.Valore_7Column), Me.dt760_200.Valore_7Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Anno_8() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_200.Anno_8Column), Me.dt760_200.Anno_8Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_200.Anno_8Column), value, Me.dt760_200.Anno_8Column.ColumnName)
            End Set
        End Property

        Public Property Valore_8() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_200.Valore_8Column), Me.dt760_200.Valore_8Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_200.Valore_8Column), value, Me.dt760_200.Valore_8Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Valore_8(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_200.Valore_8Column), Me.dt760_200.Valore_8Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_200.Sys_NumArcColumn), Me.dt760_200.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_200.Sys_NumArcColumn), value, Me.dt760_200.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The setter writes directly to the auto-increment column. The written value stays subject
        ''' to the primary key only indirectly, because Sys_Identity is not one of the key's
        ''' columns.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt760_200.Sys_IdentityColumn), Me.dt760_200.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                Me.SetField(Me(Me.dt760_200.Sys_IdentityColumn), value, Me.dt760_200.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Must be assigned before the row is added to the table, because the column does not allow
        ''' nulls and has no default value.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt760_200.Sys_NumDicColumn), Me.dt760_200.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                Me.SetField(Me(Me.dt760_200.Sys_NumDicColumn), value, Me.dt760_200.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class
End Class
