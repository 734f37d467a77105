' Defines a typed DataSet that holds one table, 760_282, along with the typed table and row
' classes for it. A new instance builds the table's seventeen columns and its three-column primary
' key through InitClass. A deserialized instance instead rebuilds the schema from the serialized
' XmlSchema text, merges it in, and then rebinds its cached table and column fields through
' InitVars. Callers reach the table through the _760_282 property or GetTabellaByType, create rows
' with New_760_282Row, attach them with Add_760_282Row and look them up with FindByKey. Row
' properties read and write through DataRowBase helpers, using the column references the table
' caches.
Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Serializable lets the protected constructor below rebuild the object from a SerializationInfo.
''' DebuggerStepThrough makes the debugger step over every member instead of into it.
''' </summary>
<Serializable(), _
System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_282
    Inherits DataSetBase

#Region "Tablix"
    ''' <summary>
    ''' Cached reference to the typed table that the _760_282 property returns. InitClass sets it
    ''' for a new instance, and InitVars sets it again after deserialization or cloning, so it
    ''' always points at the table in this instance's own Tables collection.
    ''' </summary>
    Private dt760_282 As _760_282DataTable
#End Region

    ''' <summary>
    ''' Builds the schema from code. No serialized schema is involved.
    ''' </summary>
    Public Sub New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. It must build the schema before GetSerializationData runs,
    ''' because the serialized data can only load into tables and columns that already exist.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, _
        ByVal context As StreamingContext)

        Dim strSchema As String

        strSchema = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        ' When the stream has no XmlSchema entry, the schema is built from code exactly as in the
        ' public constructor.
        If Not (strSchema Is Nothing) Then
            Dim ds As DataSet

            ds = New DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))

            If Not (ds.Tables("760_282") Is Nothing) Then
                ' The typed table constructor used here copies only the table name and adds no
                ' columns. Adding it before the Merge makes Merge fill this typed instance instead
                ' of creating a plain DataTable for the same name.
                Me.Tables.Add(New _760_282DataTable(ds.Tables("760_282")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' With MissingSchemaAction.Add, Merge copies the columns, constraints and any other
            ' tables from the schema-only DataSet into this one.
            Me.Merge(ds, False, MissingSchemaAction.Add)
            ' Must follow the Merge, because InitVars looks columns up by name and would find none
            ' before they exist.
            Me.InitVars()
        Else
            Me.InitClass()
        End If
        ' Loads the serialized rows into the schema built above.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the cached table field and the table's column fields to the current Tables
    ''' collection. If the schema has no table named 760_282, the cast yields Nothing, the column
    ''' step is skipped, and the _760_282 property then returns Nothing.
    ''' </summary>
    Friend Sub InitVars()
        Me.dt760_282 = CType(Me.Tables("760_282"), _760_282DataTable)

        If Not Me.dt760_282 Is Nothing Then
            Me.dt760_282.InitVars()
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "ds760_282"
        ' With constraints enforced, the unique key on the table is checked on every row add or
        ' key change, not only on demand.
        Me.EnforceConstraints = True
        Me.dt760_282 = New _760_282DataTable()
        Me.Tables.Add(Me.dt760_282)
    End Sub

    ''' <summary>
    ''' Returning False for Tables and Relations keeps them out of the per-property serialization.
    ''' The schema instead travels as the XmlSchema entry that the deserialization constructor
    ''' reads.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returns the first table whose runtime type equals objtype exactly, so a table whose type
    ''' only derives from objtype does not match. Returns Nothing when no table matches, including
    ''' on an empty Tables collection.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase

        Dim dtTab As DataTable

        For Each dtTab In Me.Tables
            If Equals(dtTab.GetType(), objtype) Then
                Return dtTab
            End If
        Next

        Return Nothing

    End Function


    Public ReadOnly Property _760_282() As _760_282DataTable
        Get
            Return Me.dt760_282
        End Get
    End Property

    ''' <summary>
    ''' The base Clone copies the schema but not the cached field. Calling InitVars rereads the
    ''' table from the clone's own Tables so _760_282 on the clone returns the clone's table.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds760_282 = CType(MyBase.Clone, ds760_282)

        cln.InitVars()

        Return cln
    End Function

    ''' <summary>
    ''' Typed table with seventeen columns. It caches a DataColumn reference for each column so the
    ''' row class can reach its fields without name lookups, and it exposes typed add, remove,
    ''' indexing and key lookup.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_282DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each field caches one column of this table. InitClass sets them when it creates the
        ''' columns. For a table built with the second constructor, they stay Nothing until InitVars
        ''' binds them by name once the columns exist.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalc_ME As DataColumn
        Private dcCredUtI_A As DataColumn
        Private dcNumSezI_A As DataColumn
        Private dcCredUtI_B As DataColumn
        Private dcNumSezI_B As DataColumn
        Private dcCredUtI_C As DataColumn
        Private dcNumSezI_C As DataColumn
        Private dcArt8 As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn
        ''' <summary>
        ''' Creates the columns itself, so the new table is usable at once.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_282")
            InitClass()
            ' These base-class settings are repeated with the same values in both constructors. A
            ' change to one must be copied to the other, or tables built by deserialization would
            ' differ from tables built in code.
            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"

        End Sub

        ''' <summary>
        ''' Takes only the name of the given table and creates no columns. The caller must add the
        ''' columns and then call InitVars before any column property or row accessor is used.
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
        ''' A column that is missing from Columns leaves bridator field Nothing. Any row property
        ''' using it then fails on access.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = Me.Columns("FLAG")
            dcDatVar = Me.Columns("DatVar")
            dcOraVar = Me.Columns("OraVar")
            dcFlagEdit = Me.Columns("FlagEdit")
            dcChiavePadre = Me.Columns("ChiavePadre")
            dcChiaveCustom = Me.Columns("ChiaveCustom")
            dcCalc_ME = Me.Columns("Calc_ME")
            dcCredUtI_A = Me.Columns("CredUtI_A")
            dcNumSezI_A = Me.Columns("NumSezI_A")
            dcCredUtI_B = Me.Columns("CredUtI_B")
            dcNumSezI_B = Me.Columns("NumSezI_B")
            dcCredUtI_C = Me.Columns("CredUtI_C")
            dcNumSezI_C = Me.Columns("NumSezI_C")
            dcArt8 = Me.Columns("Art8")
            dcSys_NumArc = Me.Columns("Sys_NumArc")
            dcSys_Identity = Me.Columns("Sys_Identity")
            dcSys_NumDic = Me.Columns("Sys_NumDic")
        End Sub

        Private Sub InitClass()

            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, MappingType.Element)
            ' A MaxLength on a string column caps the stored length. With a limit of 6, for
            ' example, "123456" fits but a seven-character string is rejected by the column.
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)

            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, MappingType.Element)
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)

            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)

            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)

            dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, MappingType.Element)
            ' The PK extended property is set here and on ChiaveCustom only. Sys_NumArc is still
            ' part of the key constraint built at the end of this method.
            dcChiavePadre.MaxLength = 4
            dcChiavePadre.ExtendedProperties.Add("PK", True)

            MyBase.Columns.Add(dcChiavePadre)

            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)

            MyBase.Columns.Add(dcChiaveCustom)

            ' Int16 column. The row setter accepts only the values 0 and 1 for it.
            dcCalc_ME = New DataColumn("Calc_ME", GetType(System.Int16), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcCalc_ME)

            ' The three CredUtI columns are Int64 and each pairs with an Int16 NumSezI column of
            ' the same suffix.
            dcCredUtI_A = New DataColumn("CredUtI_A", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcCredUtI_A)

            dcNumSezI_A = New DataColumn("NumSezI_A", GetType(System.Int16), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcNumSezI_A)

            dcCredUtI_B = New DataColumn("CredUtI_B", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcCredUtI_B)

            dcNumSezI_B = New DataColumn("NumSezI_B", GetType(System.Int16), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcNumSezI_B)

            dcCredUtI_C = New DataColumn("CredUtI_C", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcCredUtI_C)

            dcNumSezI_C = New DataColumn("NumSezI_C", GetType(System.Int16), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcNumSezI_C)

            dcArt8 = New DataColumn("Art8", GetType(System.String), Nothing, MappingType.Element)
            dcArt8.MaxLength = 1
            MyBase.Columns.Add(dcArt8)

            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)

            ' Seed 1 and step 1 give the first new row of this table 1, the next 2, and so on, so
            ' New_760_282Row can hand back a row that already has its identity value.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)

            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' This column allows no null and has no default. Sys_NumDic must therefore be set on
            ' each row before Add_760_282Row, or the add fails.
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)

            ' Passing True makes this constraint the table's primary key, which also makes the
            ' three columns non-nullable. FindByKey depends on this key. For example, adding a
            ' second row with the same ChiavePadre, ChiaveCustom and Sys_NumArc as an existing row
            ' fails with a constraint error.
            Constraints.Add(New UniqueConstraint("Uqc760_282", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcSys_NumArc}, True))
        End Sub


        ''' <summary>
        ''' Each of the column properties returns a cached field, so each returns Nothing on a table
        ''' whose InitVars has not yet run.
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

        Public ReadOnly Property Calc_MEColumn() As DataColumn
            Get
                Return dcCalc_ME
            End Get
        End Property

        Public ReadOnly Property CredUtI_AColumn() As DataColumn
            Get
                Return dcCredUtI_A
            End Get
        End Property

        Public ReadOnly Property NumSezI_AColumn() As DataColumn
            Get
                Return dcNumSezI_A
            End Get
        End Property

        Public ReadOnly Property CredUtI_BColumn() As DataColumn
            Get
                Return dcCredUtI_B
            End Get
        End Property

        Public ReadOnly Property NumSezI_BColumn() As DataColumn
            Get
                Return dcNumSezI_B
            End Get
        End Property

        Public ReadOnly Property CredUtI_CColumn() As DataColumn
            Get
                Return dcCredUtI_C
            End Get
        End Property

        Public ReadOnly Property NumSezI_CColumn() As DataColumn
            Get
                Return dcNumSezI_C
            End Get
        End Property

        Public ReadOnly Property Art8Column() As DataColumn
            Get
                Return dcArt8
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
        ''' Number of rows in the collection, including rows marked Deleted that have not yet been
        ''' accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Default property, so table(0) returns the first row already cast to the typed row. An
        ''' index outside 0 to Count minus one throws from the Rows collection.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_282Row
            Get
                Return CType(Me.Rows(index), _760_282Row)
            End Get
        End Property

        ''' <summary>
        ''' Rebinds the column fields to the clone's own columns, so the clone's rows do not read
        ''' through this table's column objects.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _760_282DataTable = CType(MyBase.Clone, _760_282DataTable)

            cln.InitVars()

            Return cln
        End Function

        Public Function New_760_282Row() As _760_282Row
            ' The row stays detached until Add_760_282Row. Bridator Sys_Identity value is already
            ' assigned at this point.
            Return CType(Me.NewRow, _760_282Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection outright rather than marking it Deleted,
        ''' so GetChanges will not report it as a deletion.
        ''' </summary>
        Public Sub Remove_760_282Row(ByVal row As _760_282Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' The primary key, non-null columns and MaxLength limits are all checked here. A violation
        ''' throws, and the row stays detached.
        ''' </summary>
        Public Sub Add_760_282Row(ByVal row As _760_282Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the rows as Object, so a For Each loop with a typed loop variable casts each
        ''' element to _760_282Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' The framework calls this for every new row, including rows created during Merge, data
        ''' loading and Clone. This guarantees that every row in the table is a _760_282Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_282Row(builder)
        End Function

        ''' <summary>
        ''' Tells DataTable which row type to create when it needs the row type without a builder.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_282Row)
        End Function

        ''' <summary>
        ''' The argument order must match the primary key order set in InitClass: ChiavePadre,
        ''' ChiaveCustom, Sys_NumArc. Returns Nothing when no row has all three values.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _760_282Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _760_282Row)
        End Function


    End Class

    ''' <summary>
    ''' Typed row. Each property passes the current cell value and the column name to a DataRowBase
    ''' helper, which does the actual reading and conversion or the assignment.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_282Row
        Inherits DataRowBase

        ''' <summary>
        ''' Owning table, cached so that property accessors can reach its column references.
        ''' </summary>
        Private dt760_282 As _760_282DataTable

        ''' <summary>
        ''' Runs only through NewRowFromBuilder, so Me.Table is always the typed table here and the
        ''' cast succeeds.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.new(rb)

            Me.dt760_282 = CType(Me.Table, _760_282DataTable)
        End Sub


        Public Property FLAG() As String
            Get
                ' Me(column) reads the current cell value, which is then handed to the helper
                ' together with the column name.
                Return Me.GetFieldString(Me(dt760_282.FLAGColumn), dt760_282.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_282.FLAGColumn), Value, dt760_282.FLAGColumn.ColumnName)
            End Set
        End Property


        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(dt760_282.DatVarColumn), dt760_282.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_282.DatVarColumn), Value, dt760_282.DatVarColumn.ColumnName)
            End Set
        End Property


        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(dt760_282.OraVarColumn), dt760_282.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_282.OraVarColumn), Value, dt760_282.OraVarColumn.ColumnName)
            End Set
        End Property


        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(dt760_282.FlagEditColumn), dt760_282.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_282.FlagEditColumn), Value, dt760_282.FlagEditColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' ChiavePadre, ChiaveCustom and Sys_NumArc form the primary key. Changing any of them on
        ''' an attached row rechecks uniqueness, and the assignment fails if the new triple already
        ''' exists.
        ''' </summary>
        Public Property ChiavePadre() As String
            Get
                Return Me.GetFieldString(Me(dt760_282.ChiavePadreColumn), dt760_282.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_282.ChiavePadreColumn), Value, dt760_282.ChiavePadreColumn.ColumnName)
            End Set
        End Property


        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(dt760_282.ChiaveCustomColumn), dt760_282.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_282.ChiaveCustomColumn), Value, dt760_282.ChiaveCustomColumn.ColumnName)
            End Set
        End Property


        Public Property Calc_ME() As Int16
            Get
                Return Me.GetFieldShort(Me(dt760_282.Calc_MEColumn), dt760_282.Calc_MEColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' Only 0 and 1 pass this check, since "0|1" contains neither a minus sign nor
                ' two digits in a row. Any other value shows a message box and is not stored:
                ' the field keeps bridator previous value and the caller gets no exception.
                If Not "0|1".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_ME della tabella 760_282", Value.ToString()))
                Else
                    Me.SetField(Me(dt760_282.Calc_MEColumn), Value, dt760_282.Calc_MEColumn.ColumnName)
                End If
            End Set
        End Property


        Public Property CredUtI_A() As Int64
            Get
                ' Visual Basic ignores case in names, so GetFieldlong and GetFieldLong are the
                ' same method. This getter always passes False as the third argument.
                Return Me.GetFieldlong(Me(dt760_282.CredUtI_AColumn), dt760_282.CredUtI_AColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt760_282.CredUtI_AColumn), Value, dt760_282.CredUtI_AColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Same value as the plain property, but the caller chooses the flag passed to GetFieldLong
        ''' instead of the fixed False.
        ''' </summary>
        Public ReadOnly Property CredUtI_A(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(dt760_282.CredUtI_AColumn), dt760_282.CredUtI_AColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NumSezI_A() As Int16
            Get
                Return Me.GetFieldShort(Me(dt760_282.NumSezI_AColumn), dt760_282.NumSezI_AColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(Me(dt760_282.NumSezI_AColumn), Value, dt760_282.NumSezI_AColumn.ColumnName)
            End Set
        End Property


        Public Property CredUtI_B() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_282.CredUtI_BColumn), dt760_282.CredUtI_BColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt760_282.CredUtI_BColumn), Value, dt760_282.CredUtI_BColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property CredUtI_B(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(dt760_282.CredUtI_BColumn), dt760_282.CredUtI_BColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NumSezI_B() As Int16
            Get
                Return Me.GetFieldShort(Me(dt760_282.NumSezI_BColumn), dt760_282.NumSezI_BColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(Me(dt760_282.NumSezI_BColumn), Value, dt760_282.NumSezI_BColumn.ColumnName)
            End Set
        End Property


        Public Property CredUtI_C() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_282.CredUtI_CColumn), dt760_282.CredUtI_CColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(dt760_282.CredUtI_CColumn), Value, dt760_282.CredUtI_CColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property CredUtI_C(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(dt760_282.CredUtI_CColumn), dt760_282.CredUtI_CColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NumSezI_C() As Int16
            Get
                Return Me.GetFieldShort(Me(dt760_282.NumSezI_CColumn), dt760_282.NumSezI_CColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(Me(dt760_282.NumSezI_CColumn), Value, dt760_282.NumSezI_CColumn.ColumnName)
            End Set
        End Property


        Public Property Art8() As String
            Get
                Return Me.GetFieldString(Me(dt760_282.Art8Column), dt760_282.Art8Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_282.Art8Column), Value, dt760_282.Art8Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Third part of the primary key, limited to 3 characters.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(dt760_282.Sys_NumArcColumn), dt760_282.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_282.Sys_NumArcColumn), Value, dt760_282.Sys_NumArcColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Assigning a value overrides the number the AutoIncrement column already gave the row.
        ''' </summary>
        Public Property Sys_Identity() As Int32
            Get
                Return Me.GetFieldInt(Me(dt760_282.Sys_IdentityColumn), dt760_282.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                Me.SetField(Me(dt760_282.Sys_IdentityColumn), Value, dt760_282.Sys_IdentityColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Needs no range check here; the only rule the table keeps is that the value is never null
        ''' once the row is added.
        ''' </summary>
        Public Property Sys_NumDic() As Int32
            Get
                Return Me.GetFieldInt(Me(dt760_282.Sys_NumDicColumn), dt760_282.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                Me.SetField(Me(dt760_282.Sys_NumDicColumn), Value, dt760_282.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
