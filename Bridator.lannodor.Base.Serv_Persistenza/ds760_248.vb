' Defines a typed ADO.NET DataSet that holds one table named "760_248", with a typed table class
' and a typed row class nested inside it. The set builds the table either from scratch through
' InitClass or from an XML schema carried in serialization data. Any path that builds the table
' without InitClass must then run InitVars, so the typed fields point at the real table and
' columns before rows are used. Row accessors reach their columns through a table reference cached
' in each row and pass cell values to helpers inherited from DataRowBase. Clone on both the set
' and the table runs InitVars again, so the copy's fields refer to its own objects.
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Xml
Imports System.Data

<System.Diagnostics.DebuggerStepThroughAttribute(), _
Serializable()> _
Public Class ds760_248
    Inherits DataSetBase

    ''' <summary>
    ''' Typed shortcut to the single table. It is filled by InitClass or InitVars and stays Nothing
    ''' if the deserialized schema has no "760_248" table.
    ''' </summary>
    Private dt760_248 As _760_248DataTable

    ''' <summary>
    ''' Used for a fresh, empty set. InitClass builds the table with all its columns and
    ''' constraints.
    ''' </summary>
    Public Sub New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. When the stream carries a schema, the table is rebuilt from it;
    ''' otherwise the default shape is built. In both cases the row data is read afterwards by
    ''' GetSerializationData.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim strSchema As String = info.GetValue("XmlSchema", GetType(String))

        If Not (strSchema Is Nothing) Then
            ' The schema is read into a plain scratch set first so that bridator table can be replaced
            ' by the typed _760_248DataTable before any data arrives.
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' If the schema lacks the table, nothing typed is added. InitVars then leaves
            ' dt760_248 as Nothing, and the _760_248 property returns Nothing.
            If (ds.Tables("760_248") IsNot Nothing) Then
                ' This table constructor creates no columns, so the table starts empty here. Merge
                ' adds the schema's columns to it because the table names match.
                Me.Tables.Add(New _760_248DataTable(ds.Tables("760_248")))
            End If
            ' Name and constraint enforcement are copied from the schema, not from the values
            ' InitClass would set.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add is what brings the schema's columns and other tables into
            ' this set; with Ignore the typed table would stay without columns.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' InitVars must follow Merge, because only then do the columns exist. If it ran
            ' earlier, every column field would be Nothing, and each row accessor would throw when
            ' it reads a column's name.
            InitVars()
        Else
            InitClass()
        End If
        ' This runs for both branches, so the table's shape must already be in place before the
        ' serialized data is read into it.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Binds the set's field, and then the table's column fields, by looking them up by name. This
    ''' is safe to call more than once, and the Nothing check covers a set whose schema lacked the
    ''' table.
    ''' </summary>
    Friend Sub InitVars()
        ' If a table named "760_248" exists but is not a _760_248DataTable, this CType throws
        ' InvalidCastException.
        dt760_248 = CType(Me.Tables("760_248"), _760_248DataTable)
        If Not dt760_248 Is Nothing Then dt760_248.InitVars()
    End Sub

    ''' <summary>
    ''' Default shape: the set's name, constraint enforcement switched on, and one typed table whose
    ''' parameterless constructor adds the columns and the key constraint.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_248"
        Me.EnforceConstraints = True
        dt760_248 = New _760_248DataTable()
        Me.Tables.Add(dt760_248)
    End Sub

    ''' <summary>
    ''' Keeps the DataSet serialization machinery from writing the Tables collection as a property.
    ''' The tables are rebuilt from the "XmlSchema" entry read in the deserialization constructor.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same treatment for Relations. This set defines no relations.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returns the first table whose runtime type is exactly objtype. The Is comparison does not
    ''' match subclasses, so passing GetType(DataTableBase) returns Nothing even though the typed
    ''' table derives from it. GetType(_760_248DataTable) returns the single table.
    ''' </summary>
    Public Overloads Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim tb As System.Data.DataTable
        For Each tb In Me.Tables
            If tb.GetType Is objtype Then Return tb
        Next
        ' Also reached when the set holds no tables.
        Return Nothing
    End Function

    Public ReadOnly Property _760_248() As _760_248DataTable
        Get
            Return dt760_248
        End Get
    End Property

    ''' <summary>
    ''' MyBase.Clone copies the structure but not the data. InitVars then re-reads the table by
    ''' name, so the clone's typed field refers to the table the clone actually holds.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds760_248 = CType(MyBase.Clone, ds760_248)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Typed table. Each column is cached in a field, and the constructors set persistence settings
    ''' on DataTableBase.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute()> Public Class _760_248DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcMR_Anno As DataColumn
        Private dcMR_ImpEstLim As DataColumn
        Private dcMR_CapImpNetta As DataColumn
        Private dcMR_CreUtil As DataColumn
        Private dcMR_InsGenerato As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Full constructor used by InitClass of the set. It creates the columns itself.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_248")
            InitClass()
            ' The next five assignments set DataTableBase settings. The other constructor repeats
            ' them, so a change here must be made there too, or deserialized tables will differ
            ' from new ones.
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Takes only the name from the given table. It copies neither columns nor data, and it
        ''' leaves the column fields unset until the set calls InitVars after merging.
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
        ''' DataColumnCollection returns Nothing for an unknown name, so a schema without one of
        ''' these columns leaves that field Nothing instead of failing here.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = Columns("FLAG")
            dcDatVar = Columns("DatVar")
            dcOraVar = Columns("OraVar")
            dcFlagEdit = Columns("FlagEdit")
            dcChiavePadreDic = Columns("ChiavePadreDic")
            dcChiavePadreCustom = Columns("ChiavePadreCustom")
            dcChiaveCustom = Columns("ChiaveCustom")
            dcMR_Anno = Columns("MR_Anno")
            dcMR_ImpEstLim = Columns("MR_ImpEstLim")
            dcMR_CapImpNetta = Columns("MR_CapImpNetta")
            dcMR_CreUtil = Columns("MR_CreUtil")
            dcMR_InsGenerato = Columns("MR_InsGenerato")
            dcSys_NumArc = Columns("Sys_NumArc")
            dcSys_Identity = Columns("Sys_Identity")
            dcSys_NumDic = Columns("Sys_NumDic")
        End Sub

        Private Sub InitClass()
            ' String columns carry a MaxLength, so assigning a longer string throws
            ' ArgumentException. A 2-character value for FLAG, for example, is rejected.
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
            ' The "PK" extended property is set on three of the five key columns; Sys_NumArc and
            ' Sys_Identity are in the key but do not carry it. The unique constraint at the end of
            ' this method is what ADO.NET itself enforces.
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
            dcMR_Anno = New DataColumn("MR_Anno", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcMR_Anno.MaxLength = 4
            Columns.Add(dcMR_Anno)
            ' The three Int64 columns have no AllowDBNull setting, so they may stay DBNull.
            dcMR_ImpEstLim = New DataColumn("MR_ImpEstLim", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcMR_ImpEstLim)
            dcMR_CapImpNetta = New DataColumn("MR_CapImpNetta", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcMR_CapImpNetta)
            dcMR_CreUtil = New DataColumn("MR_CreUtil", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcMR_CreUtil)
            dcMR_InsGenerato = New DataColumn("MR_InsGenerato", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcMR_InsGenerato.MaxLength = 1
            Columns.Add(dcMR_InsGenerato)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Columns.Add(dcSys_NumArc)
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            ' Values are drawn when a row is created, giving 1, 2, 3 and so on. A new row that is
            ' never added still uses up bridator number.
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Sys_NumDic has no default value, so a row added without setting it fails with
            ' NoNullAllowedException.
            dcSys_NumDic.AllowDBNull = False
            Columns.Add(dcSys_NumDic)
            ' The final True makes these five columns the table's PrimaryKey. That also marks them
            ' as not allowing nulls, so the key strings must be set before a row is added. It also
            ' makes Rows.Find in FindByKey work, with values in this same order. Because
            ' Sys_Identity is part of the key, two rows with equal key strings stay distinct as
            ' long as their identities differ.
            Constraints.Add(New UniqueConstraint("Uqc760_248", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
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

        Public ReadOnly Property MR_AnnoColumn() As DataColumn
            Get
                Return dcMR_Anno
            End Get
        End Property

        Public ReadOnly Property MR_ImpEstLimColumn() As DataColumn
            Get
                Return dcMR_ImpEstLim
            End Get
        End Property
        Public ReadOnly Property MR_CapImpNettaColumn() As DataColumn
            Get
                Return dcMR_CapImpNetta
            End Get
        End Property
        Public ReadOnly Property MR_CreUtilColumn() As DataColumn
            Get
                Return dcMR_CreUtil
            End Get
        End Property
        Public ReadOnly Property MR_InsGeneratoColumn() As DataColumn
            Get
                Return dcMR_InsGenerato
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
        ''' Overloads hides the base Count; this one is just the number of rows, including rows
        ''' marked Deleted that are not yet accepted.
        ''' </summary>
        Public Overloads ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Rows are always of the typed class because NewRowFromBuilder creates them, so this cast
        ''' holds. An out-of-range index throws from the row collection.
        ''' </summary>
        Public Overloads Default ReadOnly Property Item(ByVal index As Integer) As _760_248Row
            Get
                Return CType(Rows(index), _760_248Row)
            End Get
        End Property

        ''' <summary>
        ''' Same rebinding as the set's Clone: the copied table gets its own column fields.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _760_248DataTable = CType(MyBase.Clone, _760_248DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' The new row is detached. It must be filled and passed to Add_760_248Row to appear in the
        ''' table.
        ''' </summary>
        Public Function New_760_248Row() As _760_248Row
            Return CType(NewRow, _760_248Row)
        End Function

        Public Sub Remove_760_248Row(ByVal row As _760_248Row)
            ' Rows.Remove takes the row out entirely instead of marking it Deleted, so no pending
            ' deletion is left for a later update.
            Rows.Remove(row)
        End Sub

        Public Sub Add_760_248Row(ByVal row As _760_248Row)
            ' Constraint checks happen here. A duplicate five-part key throws ConstraintException,
            ' and a null key or Sys_NumDic throws NoNullAllowedException.
            Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the rows as plain DataRow objects; callers cast each to _760_248Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Called by NewRow. This is where every row created by this table becomes a _760_248Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_248Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_248Row)
        End Function

        ''' <summary>
        ''' The argument order must match the constraint's column order. Returns Nothing when no row
        ''' matches, and the match needs all five values, Sys_Identity included.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_248Row
            Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_248Row)
        End Function

    End Class

    ''' <summary>
    ''' Typed row. Each property reads or writes one column through helpers inherited from
    ''' DataRowBase, passing the column name along.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute()> Public Class _760_248Row
        Inherits DataRowBase

        Private dt760_248 As _760_248DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The owning table is cached once so that each accessor can reach bridator column without a
            ' lookup by name.
            dt760_248 = CType(Table, _760_248DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                ' The getter passes the raw cell value and the column name. How DBNull is turned
                ' into a string is decided by GetFieldString, not here.
                Return GetFieldString(Me(dt760_248.FLAGColumn), dt760_248.FLAGColumn.ColumnName)
            End Get
            Set(Value As String)
                ' The setter passes the current cell, the new value and the name. If SetField
                ' takes its first parameter ByRef, Visual Basic writes the result back into this
                ' indexed cell after the call.
                SetField(Me(dt760_248.FLAGColumn), Value, dt760_248.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt760_248.DatVarColumn), dt760_248.DatVarColumn.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(dt760_248.DatVarColumn), Value, dt760_248.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt760_248.OraVarColumn), dt760_248.OraVarColumn.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(dt760_248.OraVarColumn), Value, dt760_248.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt760_248.FlagEditColumn), dt760_248.FlagEditColumn.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(dt760_248.FlagEditColumn), Value, dt760_248.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(Me(dt760_248.ChiavePadreDicColumn), dt760_248.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(dt760_248.ChiavePadreDicColumn), Value, dt760_248.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Me(dt760_248.ChiavePadreCustomColumn), dt760_248.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(dt760_248.ChiavePadreCustomColumn), Value, dt760_248.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt760_248.ChiaveCustomColumn), dt760_248.ChiaveCustomColumn.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(dt760_248.ChiaveCustomColumn), Value, dt760_248.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property MR_Anno() As String
            Get
                Return GetFieldString(Me(dt760_248.MR_AnnoColumn), dt760_248.MR_AnnoColumn.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(dt760_248.MR_AnnoColumn), Value, dt760_248.MR_AnnoColumn.ColumnName)
            End Set
        End Property
        Public Property MR_ImpEstLim() As Int64
            Get
                ' The plain property always passes False as the third argument; the read-only
                ' overload below lets the caller choose that flag.
                Return GetFieldlong(Me(dt760_248.MR_ImpEstLimColumn), dt760_248.MR_ImpEstLimColumn.ColumnName, False)
            End Get
            Set(Value As Int64)
                SetField(Me(dt760_248.MR_ImpEstLimColumn), Value, dt760_248.MR_ImpEstLimColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Same column read as MR_ImpEstLim, but the caller's flag goes to GetFieldlong unchanged.
        ''' </summary>
        Public ReadOnly Property MR_ImpEstLim(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_248.MR_ImpEstLimColumn), dt760_248.MR_ImpEstLimColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property MR_CapImpNetta() As Int64
            Get
                Return GetFieldlong(Me(dt760_248.MR_CapImpNettaColumn), dt760_248.MR_CapImpNettaColumn.ColumnName, False)
            End Get
            Set(Value As Int64)
                SetField(Me(dt760_248.MR_CapImpNettaColumn), Value, dt760_248.MR_CapImpNettaColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Same pattern as MR_ImpEstLim: a read-only overload that passes the caller's flag
        ''' through.
        ''' </summary>
        Public ReadOnly Property MR_CapImpNetta(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_248.MR_CapImpNettaColumn), dt760_248.MR_CapImpNettaColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property MR_CreUtil() As Int64
            Get
                Return GetFieldlong(Me(dt760_248.MR_CreUtilColumn), dt760_248.MR_CreUtilColumn.ColumnName, False)
            End Get
            Set(Value As Int64)
                SetField(Me(dt760_248.MR_CreUtilColumn), Value, dt760_248.MR_CreUtilColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Same flag pass-through overload, for MR_CreUtil.
        ''' </summary>
        Public ReadOnly Property MR_CreUtil(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_248.MR_CreUtilColumn), dt760_248.MR_CreUtilColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property MR_InsGenerato() As String
            Get
                Return GetFieldString(Me(dt760_248.MR_InsGeneratoColumn), dt760_248.MR_InsGeneratoColumn.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(dt760_248.MR_InsGeneratoColumn), Value, dt760_248.MR_InsGeneratoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_NumArc is one of the five key columns, so changing it on an added row can clash with
        ''' another row's key and throw ConstraintException.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt760_248.Sys_NumArcColumn), dt760_248.Sys_NumArcColumn.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(dt760_248.Sys_NumArcColumn), Value, dt760_248.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The value is normally supplied by the auto-increment when the row is created. Setting it
        ''' replaces that value and changes the row's key, so a duplicate identity with the same
        ''' other key values is rejected.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(dt760_248.Sys_IdentityColumn), dt760_248.Sys_IdentityColumn.ColumnName)
            End Get
            Set(Value As Integer)
                SetField(Me(dt760_248.Sys_IdentityColumn), Value, dt760_248.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Not part of the key, but the column does not allow nulls, so it must be set before the
        ''' row is added.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me(dt760_248.Sys_NumDicColumn), dt760_248.Sys_NumDicColumn.ColumnName)
            End Get
            Set(Value As Integer)
                SetField(Me(dt760_248.Sys_NumDicColumn), Value, dt760_248.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
