' Defines a typed DataSet built around a table named 760_360, with a typed table class that
' creates its thirteen columns and a typed row class that exposes each column as a property. A
' fresh instance builds the table in InitClass. A deserialized instance instead rebuilds an empty
' typed table from the stored XML schema, merges the schema's columns into it, binds the column
' fields with InitVars and only then loads the rows. Rows are created by the table through
' NewRowFromBuilder, and each row reaches its columns through the table it caches when built.
' Whenever the column objects are replaced, as in cloning or deserialization, InitVars must run
' again so the typed fields point at the current columns.
Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml

Imports Bridator.Framework.Base.Serv_DefBase

    
<Serializable(), _
DebuggerStepThrough()> _
Public Class ds760_360
    Inherits DataSetBase

    ''' <summary>
    ''' Typed reference to the table, returned by the _760_360 property; it is Nothing after
    ''' deserialization or cloning when no table named 760_360 exists.
    ''' </summary>
    Private dt760_360 As _760_360DataTable




    ''' <summary>
    ''' Builds the table and its columns directly; no schema or data is read.
    ''' </summary>
    Public Sub New()
        Me.InitClass()
    End Sub

    ''' <summary>
    ''' Rebuilds the dataset in a fixed order: schema first, then the typed table and its columns,
    ''' then field binding, and the row data last.
    ''' </summary>
    Protected Sub New( _
        ByVal info As SerializationInfo, _
        ByVal context As StreamingContext _
    )

        ' GetValue throws when the entry is missing, so the Else branch covers only a stored
        ' Nothing; CStr of Nothing stays Nothing.
        Dim Schema As String = CStr(info.GetValue("XmlSchema", GetType(String)))

        If Not (Schema Is Nothing) Then

            Dim ds As New DataSet()

            ' Only the schema goes into this scratch DataSet; no rows are read here.
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(Schema)))

            ' The typed table built from the scratch table takes only its name and settings, not
            ' its columns, so it starts empty and gets its columns from the Merge below.
            If Not ds.Tables("760_360") Is Nothing Then Me.Tables.Add(New _760_360DataTable(ds.Tables("760_360")))

            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints

            ' MissingSchemaAction.Add adds the scratch table's columns to the typed table of the
            ' same name, and any other table in the schema is added as a plain DataTable.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)

            ' Must follow the Merge, because before it the typed table has no columns to bind.
            InitVars()

        Else

            InitClass()

        End If

        ' Reads the serialized rows last, once the tables and columns they fill exist.
        Me.GetSerializationData(info, context)

    End Sub

    ''' <summary>
    ''' Looks the table up by name and, if it is there, rebinds its column fields; called after
    ''' deserialization and after cloning.
    ''' </summary>
    Friend Sub InitVars()

        dt760_360 = CType(Me.Tables("760_360"), _760_360DataTable)


        If Not (dt760_360 Is Nothing) Then dt760_360.InitVars()

    End Sub

    Private Sub InitClass()

        Me.DataSetName = "ds760_360"
        ' With constraints enforced, a row repeating the five key values of another row is
        ' rejected as soon as it is added.
        Me.EnforceConstraints = True


        dt760_360 = New _760_360DataTable()

        Me.Tables.Add(dt760_360)


    End Sub


    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False          'Prevent serialization of _760_360DataTable
    End Function

    ''' <summary>
    ''' InitClass creates no relations, and none are written to the serialized form.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function


    ''' <summary>
    ''' Matches the exact runtime type, not subclasses, and returns the first such table or Nothing
    ''' when none matches; a matching table that is not a DataTableBase makes the cast throw.
    ''' </summary>
    Public Overloads Function GetTabellaByType(ByVal objtype As Type) As DataTableBase

        Dim objDataTable As DataTable

        For Each objDataTable In Me.Tables
            If objDataTable.GetType Is objtype Then Return CType(objDataTable, DataTableBase)
        Next

        Return Nothing

    End Function


    Public ReadOnly Property _760_360() As _760_360DataTable

        Get

            Return dt760_360

        End Get

    End Property

    Public Overrides Function Clone() As DataSet

        Dim appCopy As ds760_360

        ' The base copy holds bridator own cloned table, so the typed field is rebound by name below.
        ' Otherwise the property would not point at the copy's table.
        appCopy = CType(MyBase.Clone, ds760_360)

        ' A copy lacking the table leaves the field Nothing instead of failing.
        appCopy.InitVars()

        Return appCopy

    End Function
    


    
    ''' <summary>
    ''' Typed table: InitClass creates the columns and key for a new table, while InitVars only
    ''' rebinds fields to columns that already exist.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _760_360DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable


        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcAliCampione As DataColumn
        Private dcImpCampione As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        Friend Sub New()

            ' The dataset looks the table up by this name in InitVars and deserialization, so
            ' those strings must match it.
            MyBase.New("760_360")

            Me.InitClass()

            ' DataTableBase settings; the table-copy constructor assigns the same values, so
            ' tables built either way carry identical settings.
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"

        End Sub

        Friend Sub New(ByVal table As DataTable)

            ' Takes only the name of the given table and does not call InitClass, so the new table
            ' has no columns until a Merge supplies them and InitVars binds them.
            MyBase.New(table.TableName)

            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"

        End Sub

        ''' <summary>
        ''' Called by the dataset's InitVars and by Clone, after the columns already exist.
        ''' </summary>
        Friend Sub InitVars()

            ' Columns are found by name. A name absent from the table leaves bridator field Nothing,
            ' and the matching row property then fails.
            dcFLAG = Me.Columns("FLAG")
            dcDatVar = Me.Columns("DatVar")
            dcOraVar = Me.Columns("OraVar")
            dcFlagEdit = Me.Columns("FlagEdit")
            dcChiavePadreDic = Me.Columns("ChiavePadreDic")
            dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
            dcChiaveCustom = Me.Columns("ChiaveCustom")
            dcChiaveMov = Me.Columns("ChiaveMov")
            dcAliCampione = Me.Columns("AliCampione")
            dcImpCampione = Me.Columns("ImpCampione")
            dcSys_NumArc = Me.Columns("Sys_NumArc")
            dcSys_Identity = Me.Columns("Sys_Identity")
            dcSys_NumDic = Me.Columns("Sys_NumDic")

        End Sub

        Private Sub InitClass()

            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength makes a longer value fail on assignment: a two-character FLAG value raises
            ' an ArgumentException.
            dcFLAG.MaxLength = 1
            Me.Columns.Add(dcFLAG)

            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            Me.Columns.Add(dcDatVar)

            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Me.Columns.Add(dcOraVar)

            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Me.Columns.Add(dcFlagEdit)

            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' The PK extended property is metadata only; the key actually enforced is the
            ' constraint added at the end of InitClass.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)

            Me.Columns.Add(dcChiavePadreDic)

            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)

            Me.Columns.Add(dcChiavePadreCustom)

            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)

            Me.Columns.Add(dcChiaveCustom)

            dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)

            Me.Columns.Add(dcChiaveMov)

            dcAliCampione = New DataColumn("AliCampione", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAliCampione.MaxLength = 6
            Me.Columns.Add(dcAliCampione)

            ' ImpCampione is the only Int64 column and has no length limit.
            dcImpCampione = New DataColumn("ImpCampione", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpCampione)

            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(dcSys_NumArc)

            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            ' New rows are numbered 1, 2, 3 and so on, in the order NewRow is called, even if some
            ' of them are never added.
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)

            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' A row added without a Sys_NumDic value raises NoNullAllowedException.
            dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(dcSys_NumDic)

            ' Passing True makes these five columns the table's primary key, which FindByKey
            ' needs, and disallows nulls in them; rows ending in Sys_NumArc "1" and "2" with the
            ' other four values equal are both accepted, but repeating all five is not.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_360", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))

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

        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                Return dcChiaveMov
            End Get
        End Property

        Public ReadOnly Property AliCampioneColumn() As DataColumn
            Get
                Return dcAliCampione
            End Get
        End Property

        Public ReadOnly Property ImpCampioneColumn() As DataColumn
            Get
                Return dcImpCampione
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


        Public ReadOnly Property Count() As Integer
            Get
                ' Same as Rows.Count, so an empty table gives 0.
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_360Row
            Get
                ' An index outside 0 to Count - 1 throws IndexOutOfRangeException.
                Return CType(Me.Rows(index), _760_360Row)
            End Get
        End Property


        Public Overrides Function Clone() As DataTable

            Dim appCopy As _760_360DataTable

            ' The cloned table gets bridator own column objects, so the fields are rebound to them
            ' rather than to the source's columns.
            appCopy = CType(MyBase.Clone, _760_360DataTable)

            appCopy.InitVars()

            Return appCopy

        End Function


        Public Function New_760_360Row() As _760_360Row

            ' NewRow goes through NewRowFromBuilder, so the result is already a typed row; it
            ' stays detached until Add_760_360Row, though its Sys_Identity is already assigned.
            Return CType(Me.NewRow, _760_360Row)

        End Function

        Public Sub Remove_760_360Row(ByVal row As _760_360Row)

            ' Rows.Remove drops the row at once instead of marking it Deleted, so the removal is
            ' not left as a pending change.
            Me.Rows.Remove(row)

        End Sub

        Public Sub Add_760_360Row(ByVal row As _760_360Row)

            ' Applies the null, length and key rules; when one fails the row is not added.
            Me.Rows.Add(row)

        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator

            ' Items come out as plain objects, which callers cast back to _760_360Row.
            Return Me.Rows.GetEnumerator

        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow

            ' Used by NewRow, so every row this table creates is a _760_360Row that has cached
            ' this table.
            Return New _760_360Row(builder)

        End Function

        Protected Overrides Function GetRowType() As System.Type

            Return GetType(_760_360Row)

        End Function

        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _760_360Row

            ' Values must follow the key column order of the constraint; returns Nothing when no
            ' row matches.
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}), _760_360Row)

        End Function

    End Class


    
    ''' <summary>
    ''' Typed row: each property reads and writes its column through the DataRowBase helpers,
    ''' passing the column name along with the value.
    ''' </summary>
    <DebuggerStepThrough()> _
        Public Class _760_360Row
        Inherits DataRowBase

        ''' <summary>
        ''' Owning table, used only to reach the column objects; it is set once and not updated
        ''' afterwards.
        ''' </summary>
        Private dt760_360 As _760_360DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)

            ' The owning table is cached once here. Every property below reads bridator columns through
            ' it.
            dt760_360 = CType(Me.Table, _760_360DataTable)

        End Sub

        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(dt760_360.FLAGColumn), dt760_360.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_360.FLAGColumn), Value, dt760_360.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(dt760_360.DatVarColumn), dt760_360.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_360.DatVarColumn), Value, dt760_360.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(dt760_360.OraVarColumn), dt760_360.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_360.OraVarColumn), Value, dt760_360.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(dt760_360.FlagEditColumn), dt760_360.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_360.FlagEditColumn), Value, dt760_360.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return Me.GetFieldString(Me(dt760_360.ChiavePadreDicColumn), dt760_360.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_360.ChiavePadreDicColumn), Value, dt760_360.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return Me.GetFieldString(Me(dt760_360.ChiavePadreCustomColumn), dt760_360.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_360.ChiavePadreCustomColumn), Value, dt760_360.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(dt760_360.ChiaveCustomColumn), dt760_360.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_360.ChiaveCustomColumn), Value, dt760_360.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                Return Me.GetFieldString(Me(dt760_360.ChiaveMovColumn), dt760_360.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_360.ChiaveMovColumn), Value, dt760_360.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        Public Property AliCampione() As String
            Get
                Return Me.GetFieldString(Me(dt760_360.AliCampioneColumn), dt760_360.AliCampioneColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_360.AliCampioneColumn), Value, dt760_360.AliCampioneColumn.ColumnName)
            End Set
        End Property

        Public Property ImpCampione() As Long
            Get
                ' The plain getter always passes False as the last argument to GetFieldlong.
                Return Me.GetFieldlong(Me(dt760_360.ImpCampioneColumn), dt760_360.ImpCampioneColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_360.ImpCampioneColumn), Value, dt760_360.ImpCampioneColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpCampione(ByVal bolNegative As Boolean) As Long
            Get
                ' Same read as ImpCampione, but the caller chooses the value passed as
                ' bolNegative.
                Return Me.GetFieldlong(Me(dt760_360.ImpCampioneColumn), dt760_360.ImpCampioneColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(dt760_360.Sys_NumArcColumn), dt760_360.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_360.Sys_NumArcColumn), Value, dt760_360.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(dt760_360.Sys_IdentityColumn), dt760_360.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                ' Setting this replaces the autoincrement value; no constraint on this table
                ' checks it for duplicates.
                Me.SetField(Me(dt760_360.Sys_IdentityColumn), Value, dt760_360.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(dt760_360.Sys_NumDicColumn), dt760_360.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                ' The value must be set before the row is added, because the column rejects nulls.
                Me.SetField(Me(dt760_360.Sys_NumDicColumn), Value, dt760_360.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
