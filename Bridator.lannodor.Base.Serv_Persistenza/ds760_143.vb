' Holds one typed table, "760_143", with fifteen columns, together with its typed table and row
' classes. The outer set either builds that table itself or rebuilds it from a serialized XML
' schema, and keeps a field pointing at it. The table class defines the columns and a five-column
' primary key, creates typed rows and finds them by key. Each row reads and writes its columns
' through helper methods inherited from the row base. When the table comes from schema, as in
' deserialization and cloning, InitVars must run afterwards to rebind the cached column and table
' fields.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Data.OleDb

''' <summary>
''' Typed set with a single table; the table is reachable through the _760_143 property or by its
''' runtime type through GetTabellaByType.
''' </summary>
<Serializable(), _
System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_143
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the table in Tables; it is set by InitClass or InitVars and is Nothing
    ''' until one of them has run.
    ''' </summary>
    Private dt760_143 As _760_143DataTable

    ''' <summary>
    ''' Builds the set from scratch: names it and adds a fresh table whose columns and key come from
    ''' the table's own InitClass.
    ''' </summary>
    Public Sub New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization path. When the "XmlSchema" entry holds a schema, the table is rebuilt from
    ''' it; when the entry is present but Nothing, the set falls back to the same setup as the
    ''' public constructor.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' SerializationInfo.GetValue throws if the entry is absent, so the Else branch below
        ' covers only an entry whose value is Nothing.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If Not strSchema Is Nothing Then
            Dim ds As New DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The typed table is added empty. Bridator columns are filled in by the Merge below.
            If Not ds.Tables("760_143") Is Nothing Then Me.Tables.Add(New _760_143DataTable(ds.Tables("760_143")))
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' With MissingSchemaAction.Add, the merge copies into the empty typed table the
            ' columns and constraints it lacks; preserveChanges False lets the incoming values
            ' win.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must follow the merge, because only then does the table have columns for InitVars to
            ' bind.
            Me.InitVars()
        Else
            Me.InitClass()
        End If
        ' Hands the serialization info to the base class after the tables exist, so any data it
        ' restores has a schema to land in.
        MyBase.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the table field by name and then the table's own column fields; if no "760_143"
    ''' table exists, the field stays Nothing and the table step is skipped.
    ''' </summary>
    Friend Sub InitVars()
        dt760_143 = CType(Me.Tables("760_143"), _760_143DataTable)
        If Not (dt760_143 Is Nothing) Then dt760_143.InitVars()
    End Sub

    ''' <summary>
    ''' Called only when no schema is supplied; sets EnforceConstraints so that the table's unique
    ''' key and non-null columns are checked on every add or change.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_143"
        Me.EnforceConstraints = True

        dt760_143 = New _760_143DataTable()
        Me.Tables.Add(dt760_143)
    End Sub

    ''' <summary>
    ''' Tells property serialization not to write Tables; the table shape is instead rebuilt by
    ''' InitClass or from the schema entry.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same as ShouldSerializeTables, for Relations; this set defines no relations of its own.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returns the first table whose runtime type equals objtype exactly, so a table of a derived
    ''' or base type does not match; returns Nothing when none matches. A match whose type does not
    ''' derive from DataTableBase fails the cast.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim dt As DataTable
        For Each dt In Me.Tables
            If Object.Equals(dt.GetType, objtype) Then
                Return CType(dt, DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Typed access to the single table; it can be Nothing if InitVars found no table after
    ''' deserialization or cloning.
    ''' </summary>
    Public ReadOnly Property _760_143() As _760_143DataTable
        Get
            Return dt760_143
        End Get
    End Property


    ''' <summary>
    ''' The base clone copies the schema into a new instance; InitVars then points its typed field
    ''' at the clone's own table instead of leaving it unset or stale.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim myClone As ds760_143 = CType(MyBase.Clone(), ds760_143)
        myClone.InitVars()
        Return myClone
    End Function

    ''' <summary>
    ''' Typed table: fixes the column layout and key, makes every row it creates a _760_143Row, and
    ''' enumerates over its Rows.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_143DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Column fields cached for the typed properties and rows; InitClass creates them, and
        ''' InitVars rebinds them after a schema-driven build.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcAnno As DataColumn
        Private dcCodEst As DataColumn
        Private dcNazionale As DataColumn
        Private dcEstera As DataColumn
        Private dcArt168ter As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Default path: the table builds its own columns and key, then sets the properties
        ''' inherited from DataTableBase. These values must be kept identical to those set in the
        ''' other constructor.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_143")
            InitClass()
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' This constructor skips InitClass and uses the source table only for bridator name. Columns
        ''' arrive later through Merge, and InitVars then binds the column fields.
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
        ''' Looks up each column by name; DataColumnCollection returns Nothing for a name it lacks,
        ''' so a missing column leaves its field Nothing and the matching row property then fails
        ''' when used.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcAnno = MyBase.Columns("Anno")
            dcCodEst = MyBase.Columns("CodEst")
            dcNazionale = MyBase.Columns("Nazionale")
            dcEstera = MyBase.Columns("Estera")
            dcArt168ter = MyBase.Columns("Art168ter")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Builds the fifteen columns in a fixed order. String MaxLength is enforced on assignment:
        ''' for example a seven-character DatVar exceeds its limit of six and throws
        ''' ArgumentException.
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

            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' The "PK" extended property marks three of the columns, while the unique constraint
            ' below spans five; code reading this property sees only the three.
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

            dcAnno = New DataColumn("Anno", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnno.MaxLength = 4
            MyBase.Columns.Add(dcAnno)

            dcCodEst = New DataColumn("CodEst", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodEst.MaxLength = 3
            MyBase.Columns.Add(dcCodEst)

            dcNazionale = New DataColumn("Nazionale", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcNazionale)

            dcEstera = New DataColumn("Estera", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcEstera)

            dcArt168ter = New DataColumn("Art168ter", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcArt168ter.MaxLength = 1
            MyBase.Columns.Add(dcArt168ter)

            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)

            ' Auto-increment numbering starts at 1 and rises by 1 for each new row in this table
            ' instance, so the first three new rows get 1, 2 and 3 unless a value is set
            ' explicitly.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)

            ' Not nullable and with no default, so Sys_NumDic must be set before the row is added
            ' or the add throws NoNullAllowedException.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)

            ' Passing True makes these five columns the table's PrimaryKey, which also makes them
            ' non-nullable and gives Rows.Find, used by FindByKey, its key in this column order.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_143", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))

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

        Public ReadOnly Property AnnoColumn() As DataColumn
            Get
                Return dcAnno
            End Get
        End Property

        Public ReadOnly Property CodEstColumn() As DataColumn
            Get
                Return dcCodEst
            End Get
        End Property

        Public ReadOnly Property NazionaleColumn() As DataColumn
            Get
                Return dcNazionale
            End Get
        End Property

        Public ReadOnly Property EsteraColumn() As DataColumn
            Get
                Return dcEstera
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
        ''' Number of rows in Rows, including rows marked deleted but not yet accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Indexes Rows by position; an index outside 0 to Count - 1 throws from Rows.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_143Row
            Get
                Return CType(Me.Rows(index), _760_143Row)
            End Get
        End Property

        ''' <summary>
        ''' As with the set's Clone, the base clone copies only the schema, so InitVars rebinds the
        ''' column fields to the clone's own columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim myClone As _760_143DataTable = CType(MyBase.Clone(), _760_143DataTable)
            myClone.InitVars()
            Return myClone
        End Function

        ''' <summary>
        ''' Creates a detached typed row with the auto-increment value already assigned; it joins
        ''' the table only through Add_760_143Row.
        ''' </summary>
        Public Function New_760_143Row() As _760_143Row
            Return CType(Me.NewRow(), _760_143Row)
        End Function

        ''' <summary>
        ''' Rows.Remove deletes the row and accepts the change at once, so no deleted row remains
        ''' for a later update to see.
        ''' </summary>
        Public Sub Remove_760_143Row(ByVal row As _760_143Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' The row must come from this table's New_760_143Row. A duplicate five-column key or a
        ''' null Sys_NumDic throws here, and nothing is added.
        ''' </summary>
        Public Sub Add_760_143Row(ByVal row As _760_143Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates Rows directly; every item is a _760_143Row, because NewRowFromBuilder creates
        ''' all rows of this table.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' Factory hook used by NewRow, Load and Merge, so every row in this table is typed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_143Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_143Row)
        End Function

        ''' <summary>
        ''' Values must follow the constraint's order: three key strings, Sys_NumArc, then
        ''' Sys_Identity. Returns Nothing when no row matches, and throws if the table has no
        ''' primary key, as after a schema-driven build that lacked one.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_143Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_143Row)
        End Function

    End Class

    ''' <summary>
    ''' Typed row: each property reads and writes its column through helpers inherited from
    ''' DataRowBase, passing the cell value and the column name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_143Row
        Inherits DataRowBase

        ''' <summary>
        ''' Owning table, cast once at construction; the properties use it to reach their column
        ''' objects.
        ''' </summary>
        Private dt760_143 As _760_143DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Table is already set by the row builder, so the cast succeeds for rows created
            ' through NewRowFromBuilder.
            dt760_143 = CType(Me.Table, _760_143DataTable)

        End Sub

        Public Property FLAG() As String
            Get
                Return GetFieldString(Me.Item(dt760_143.FLAGColumn), dt760_143.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt760_143.FLAGColumn), Value, dt760_143.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(Me.Item(dt760_143.DatVarColumn), dt760_143.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt760_143.DatVarColumn), Value, dt760_143.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me.Item(dt760_143.OraVarColumn), dt760_143.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt760_143.OraVarColumn), Value, dt760_143.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me.Item(dt760_143.FlagEditColumn), dt760_143.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt760_143.FlagEditColumn), Value, dt760_143.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(Me.Item(dt760_143.ChiavePadreDicColumn), dt760_143.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt760_143.ChiavePadreDicColumn), Value, dt760_143.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Me.Item(dt760_143.ChiavePadreCustomColumn), dt760_143.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt760_143.ChiavePadreCustomColumn), Value, dt760_143.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me.Item(dt760_143.ChiaveCustomColumn), dt760_143.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt760_143.ChiaveCustomColumn), Value, dt760_143.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property Anno() As String
            Get
                Return GetFieldString(Me.Item(dt760_143.AnnoColumn), dt760_143.AnnoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt760_143.AnnoColumn), Value, dt760_143.AnnoColumn.ColumnName)
            End Set
        End Property

        Public Property CodEst() As String
            Get
                Return GetFieldString(Me.Item(dt760_143.CodEstColumn), dt760_143.CodEstColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt760_143.CodEstColumn), Value, dt760_143.CodEstColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The getter passes False as the last argument of GetFieldlong; the overload below lets
        ''' the caller choose that argument.
        ''' </summary>
        Public Property Nazionale() As Int64
            Get
                Return GetFieldlong(Me.Item(dt760_143.NazionaleColumn), dt760_143.NazionaleColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me.Item(dt760_143.NazionaleColumn), Value, dt760_143.NazionaleColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload that forwards bolNegative unchanged to GetFieldlong; the setter
        ''' exists only on the parameterless form.
        ''' </summary>
        Public ReadOnly Property Nazionale(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(dt760_143.NazionaleColumn), dt760_143.NazionaleColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Estera() As Int64
            Get
                Return GetFieldlong(Me.Item(dt760_143.EsteraColumn), dt760_143.EsteraColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me.Item(dt760_143.EsteraColumn), Value, dt760_143.EsteraColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as the Nazionale overload, for the Estera column.
        ''' </summary>
        Public ReadOnly Property Estera(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(dt760_143.EsteraColumn), dt760_143.EsteraColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Art168ter() As String
            Get
                Return GetFieldString(Me.Item(dt760_143.Art168terColumn), dt760_143.Art168terColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt760_143.Art168terColumn), Value, dt760_143.Art168terColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me.Item(dt760_143.Sys_NumArcColumn), dt760_143.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt760_143.Sys_NumArcColumn), Value, dt760_143.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Setting this property overrides the auto-increment value; a value that duplicates
        ''' another row's full five-column key makes the change throw ConstraintException.
        ''' </summary>
        Public Property Sys_Identity() As Int32
            Get
                Return GetFieldInt(Me.Item(dt760_143.Sys_IdentityColumn), dt760_143.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                SetField(Me.Item(dt760_143.Sys_IdentityColumn), Value, dt760_143.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Int32
            Get
                Return GetFieldInt(Me.Item(dt760_143.Sys_NumDicColumn), dt760_143.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                SetField(Me.Item(dt760_143.Sys_NumDicColumn), Value, dt760_143.Sys_NumDicColumn.ColumnName)
            End Set
        End Property


    End Class

End Class
