' Defines a serializable typed DataSet that holds a single table named "760_287", whose rows
' expose one typed property per column. The outer class builds the table either from scratch in
' InitClass or, on deserialization, from the stored XML schema plus a merge; InitVars then caches
' the table and its columns in fields. Row properties read and write through those cached column
' fields, so every path that creates, rebuilds or copies the table must run InitVars before rows
' are touched. A five-column primary key built in the table's InitClass is what FindByKey
' searches.
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.IO

<Serializable(), DebuggerStepThrough()> _
Public Class ds760_287
    Inherits DataSetBase

    Private dt760_287 As _760_287DataTable

    Public Sub New()
        MyBase.New()

        InitClass()

    End Sub

    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, _
                           ByVal context As System.Runtime.Serialization.StreamingContext)

        ' The schema string is read back under the name "XmlSchema"; when it is absent the else
        ' branch builds the table from scratch instead.
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(String)))

        If Not strSchema Is Nothing Then
            ' Get the schema data and re-create the DataSet just as it was before
            ' serialization.
            Dim ds As New DataSet
            Dim myTextReader As New StringReader(strSchema)
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(myTextReader))

            '-------------------------------------------------
            If Not ds.Tables("760_287") Is Nothing Then
                ' The table is added as the typed class before the merge, so Merge finds it by
                ' name and fills it instead of adding a plain DataTable. This constructor creates
                ' no columns of bridator own.
                Me.Tables.Add(New _760_287DataTable(ds.Tables("760_287")))
            End If

            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add is what gives the typed table bridator columns here, because it
            ' starts empty. Preserving changes is off because the target holds no data yet.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' This must run after the merge. Before it, the table and bridator columns do not exist
            ' yet, and the cached fields would stay Nothing.
            Me.InitVars()
            '-------------------------------------------------

        Else
            Me.InitClass()
        End If

        ' Runs last, once the table and its columns exist in either branch, so the serialized row
        ' data has a target to land in.
        Me.GetSerializationData(info, context)

    End Sub

    ''' <summary>
    ''' Rebinds the cached table field by name. If the schema held no "760_287" table, the field
    ''' stays Nothing, the table step is skipped and the _760_287 property then returns Nothing.
    ''' </summary>
    Friend Sub InitVars()

        Me.dt760_287 = CType(Me.Tables.Item("760_287"), _760_287DataTable)

        If Not Me.dt760_287 Is Nothing Then
            Me.dt760_287.InitVars()
        End If

    End Sub

    ''' <summary>
    ''' Used for new instances and for the schema-less deserialization path. It builds the typed
    ''' table through its parameterless constructor, which also creates all columns and the key.
    ''' </summary>
    Private Sub InitClass()

        Me.DataSetName = "ds760_287"
        ' With constraints enforced, adding a row that repeats the five key values of another row,
        ' or leaves a non-nullable column empty, raises at Rows.Add time.
        Me.EnforceConstraints = True

        Me.dt760_287 = New _760_287DataTable()
        Me.Tables.Add(Me.dt760_287)

    End Sub

    ''' <summary>
    ''' Returning False tells the serializer not to persist the Tables collection, because the
    ''' constructors rebuild it themselves.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean

        Return False

    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean

        Return False

    End Function

    ''' <summary>
    ''' Compares exact runtime types with Is, so a table of a derived type does not match. Returns
    ''' the first match, or Nothing if none.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase

        Dim dt As DataTable
        For Each dt In Tables
            If dt.GetType Is objtype Then
                Return dt
            End If
        Next
        Return Nothing

    End Function

#Region " access "

    Public ReadOnly Property _760_287() As _760_287DataTable
        Get
            Return Me.dt760_287
        End Get
    End Property

#End Region

    ''' <summary>
    ''' Rebinds the copy's cached table before returning it, as the comment below explains.
    ''' </summary>
    Public Overrides Function Clone() As DataSet

        Dim ds As ds760_287

        ds = CType(MyBase.Clone(), ds760_287)

        ' The copy gets bridator own tables, so the cached table field is rebound to them. Without
        ' this, the _760_287 property of the copy would return the original's table or Nothing.
        ds.InitVars()

        Return ds

    End Function


#Region " _760_287DataTable "

    <DebuggerStepThrough()> _
    Public Class _760_287DataTable
        Inherits DataTableBase
        Implements IEnumerable

#Region " Columns "

        ''' <summary>
        ''' Column fields cached by InitClass or InitVars. Every row property and column accessor
        ''' reads them, so a Nothing here surfaces as an error on the first row access.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCodTrib As DataColumn
        Private dcEccedenza As DataColumn
        Private dcDiCuiF24 As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

#End Region

#Region " Constructors "

        Friend Sub New()

            ' The base receives the table name that the outer class and InitVars later look up.
            MyBase.New("760_287")

            InitClass()

            'parametri specifici del database
            nomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"

        End Sub

        Friend Sub New(ByVal table As DataTable)

            ' Takes only the source table's name; columns arrive later through the merge in the
            ' outer deserialization constructor.
            MyBase.New(table.TableName)

            'parametri specifici del database
            nomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"

        End Sub

#End Region

#Region " Initialize "

        ''' <summary>
        ''' Looks up each column by name after the columns were added by a merge or a clone. A name
        ''' missing from the table leaves its field Nothing, and the matching row property then
        ''' fails.
        ''' </summary>
        Friend Sub InitVars()

            Me.dcFLAG = Me.Columns.Item("FLAG")
            Me.dcDatVar = Me.Columns.Item("DatVar")
            Me.dcOraVar = Me.Columns.Item("OraVar")
            Me.dcFlagEdit = Me.Columns.Item("FlagEdit")
            Me.dcChiavePadreDic = Me.Columns.Item("ChiavePadreDic")
            Me.dcChiavePadreCustom = Me.Columns.Item("ChiavePadreCustom")
            Me.dcChiaveCustom = Me.Columns.Item("ChiaveCustom")
            Me.dcCodTrib = Me.Columns.Item("CodTrib")
            Me.dcEccedenza = Me.Columns.Item("Eccedenza")
            Me.dcDiCuiF24 = Me.Columns.Item("DiCuiF24")
            Me.dcSys_NumArc = Me.Columns.Item("Sys_NumArc")
            Me.dcSys_Identity = Me.Columns.Item("Sys_Identity")

            Me.dcSys_NumDic = Me.Columns.Item("Sys_NumDic")


        End Sub

        ''' <summary>
        ''' Builds all thirteen columns and the key; used only by the parameterless constructor.
        ''' MaxLength limits string values, so setting FLAG to "AB" (two characters against a limit
        ''' of 1) is rejected by the column.
        ''' </summary>
        Private Sub InitClass()

            Me.dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            Me.Columns.Add(Me.dcFLAG)

            Me.dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            Me.Columns.Add(Me.dcDatVar)

            Me.dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            Me.Columns.Add(Me.dcOraVar)

            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            Me.Columns.Add(Me.dcFlagEdit)

            Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            ' The "PK" flag is set on only three columns, while the unique constraint below spans
            ' five.
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiavePadreDic)

            Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiavePadreCustom)

            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiaveCustom)

            Me.dcCodTrib = New DataColumn("CodTrib", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodTrib.MaxLength = 4
            Me.Columns.Add(Me.dcCodTrib)

            ' Eccedenza and DiCuiF24 are the only Long columns and carry no MaxLength or null
            ' rule, so they may hold DBNull.
            Me.dcEccedenza = New DataColumn("Eccedenza", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcEccedenza)

            Me.dcDiCuiF24 = New DataColumn("DiCuiF24", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcDiCuiF24)

            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(Me.dcSys_NumArc)

            '----Contatore

            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(Int32), Nothing, System.Data.MappingType.Element)

            '----settaggio per identity column

            dcSys_Identity.AllowDBNull = False
            ' Each new row gets the next number starting at 1, so the first row holds 1 and the
            ' second 2, unless a value is set explicitly.
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1

            Me.Columns.Add(Me.dcSys_Identity)

            '-----numero progressivo di dichiarazione

            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Int32), Nothing, System.Data.MappingType.Element)
            ' Has no default and no auto-increment, so a caller must set Sys_NumDic before adding
            ' a row or the add fails.
            dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(Me.dcSys_NumDic)

            ' The final True makes these five columns the table's primary key, which Rows.Find in
            ' FindByKey needs. Because Sys_Identity is part of it, two rows with equal values in
            ' the other four columns still differ unless the identity is set by hand to a repeated
            ' value.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_287", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, True))

        End Sub

#End Region

#Region " access "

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


        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property CodTribColumn() As DataColumn
            Get
                Return Me.dcCodTrib
            End Get
        End Property

        Public ReadOnly Property EccedenzaColumn() As DataColumn
            Get
                Return Me.dcEccedenza
            End Get
        End Property

        Public ReadOnly Property DiCuiF24Column() As DataColumn
            Get
                Return Me.dcDiCuiF24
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
        ''' Mirrors Rows.Count, so it counts every row in the collection, including rows whose state
        ''' is Deleted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The cast holds because NewRowFromBuilder makes every row a _760_287Row; an index outside
        ''' 0 to Count-1 fails in Rows.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_287Row
            Get
                Return CType(Me.Rows(index), _760_287Row)
            End Get
        End Property

#End Region

        ''' <summary>
        ''' The base clone copies the structure but not these cached fields, so InitVars points them
        ''' at the clone's own columns; without it they would stay Nothing.
        ''' </summary>
        Public Overrides Function Clone() As DataTable

            Dim dt760_287 As _760_287DataTable

            dt760_287 = CType(MyBase.Clone(), _760_287DataTable)

            dt760_287.InitVars()

            Return dt760_287

        End Function

        ''' <summary>
        ''' The returned row is detached: it belongs to this table's schema but is not in Rows until
        ''' Add_760_287Row is called.
        ''' </summary>
        Public Function New_760_287Row() As _760_287Row

            Return CType(Me.NewRow(), _760_287Row)

        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once rather than marking it Deleted,
        ''' so no deletion is left for a later update to see.
        ''' </summary>
        Public Sub Remove_760_287Row(ByVal row As _760_287Row)

            Me.Rows.Remove(row)

        End Sub

        ''' <summary>
        ''' Constraint checks (key uniqueness, non-null Sys_Identity and Sys_NumDic) run here while
        ''' EnforceConstraints is True.
        ''' </summary>
        Public Sub Add_760_287Row(ByVal row As _760_287Row)

            Me.Rows.Add(row)

        End Sub

        ''' <summary>
        ''' Yields the rows as DataRow; each can be cast to _760_287Row.
        ''' </summary>
        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator

            Return Me.Rows.GetEnumerator()

        End Function

#Region " Overrides "

        ''' <summary>
        ''' Makes NewRow produce the typed row, which the casts in New_760_287Row and Item rely on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow

            Return New _760_287Row(builder)

        End Function

        ''' <summary>
        ''' Tells the base class which row type to use when it creates typed row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type

            Return GetType(_760_287Row)

        End Function

#End Region

        ''' <summary>
        ''' The values must follow the key's column order: ChiavePadreDic, ChiavePadreCustom,
        ''' ChiaveCustom, Sys_NumArc, Sys_Identity. Returns Nothing when no row matches.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_287Row

            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_287Row)

        End Function

    End Class

#End Region

#Region " _760_287Row "

    <DebuggerStepThrough()> _
    Public Class _760_287Row
        Inherits DataRowBase

        ''' <summary>
        ''' Cached typed table, so each property reaches its column field without a cast on every
        ''' call.
        ''' </summary>
        Private dt760_287 As _760_287DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)

            MyBase.New(rb)

            ' Me.Table is the table whose NewRowFromBuilder created this row, so the cast to the
            ' typed table holds.
            Me.dt760_287 = CType(Me.Table, _760_287DataTable)

        End Sub

#Region " Columns "

        ''' <summary>
        ''' Each property delegates to the base-class getters and SetField with the table's cached
        ''' column.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return GetFieldString(Me.dt760_287.FLAGColumn)
            End Get
            Set(ByVal Value As String)
                SetField(Me.dt760_287.FLAGColumn, Value)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(Me.dt760_287.DatVarColumn)
            End Get
            Set(ByVal Value As String)
                SetField(Me.dt760_287.DatVarColumn, Value)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me.dt760_287.OraVarColumn)
            End Get
            Set(ByVal Value As String)
                SetField(Me.dt760_287.OraVarColumn, Value)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me.dt760_287.FlagEditColumn)
            End Get
            Set(ByVal Value As String)
                SetField(Me.dt760_287.FlagEditColumn, Value)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(Me.dt760_287.ChiavePadreDicColumn)
            End Get
            Set(ByVal Value As String)
                SetField(Me.dt760_287.ChiavePadreDicColumn, Value)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Me.dt760_287.ChiavePadreCustomColumn)
            End Get
            Set(ByVal Value As String)
                SetField(Me.dt760_287.ChiavePadreCustomColumn, Value)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me.dt760_287.ChiaveCustomColumn)
            End Get
            Set(ByVal Value As String)
                SetField(Me.dt760_287.ChiaveCustomColumn, Value)
            End Set
        End Property

        Public Property CodTrib() As String
            Get
                Return GetFieldString(Me.dt760_287.CodTribColumn)
            End Get
            Set(ByVal Value As String)
                SetField(Me.dt760_287.CodTribColumn, Value)
            End Set
        End Property

        ''' <summary>
        ''' The parameterless form passes False to GetFieldlong, so Eccedenza returns the same value
        ''' as Eccedenza(False).
        ''' </summary>
        Public Property Eccedenza() As Long
            Get
                Return GetFieldlong(Me.dt760_287.EccedenzaColumn, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.dt760_287.EccedenzaColumn, Value)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload that forwards the flag to GetFieldlong unchanged.
        ''' </summary>
        Public ReadOnly Property Eccedenza(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.dt760_287.EccedenzaColumn, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' As with Eccedenza, the parameterless form equals DiCuiF24(False).
        ''' </summary>
        Public Property DiCuiF24() As Long
            Get
                Return GetFieldlong(Me.dt760_287.DiCuiF24Column, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.dt760_287.DiCuiF24Column, Value)
            End Set
        End Property

        Public ReadOnly Property DiCuiF24(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.dt760_287.DiCuiF24Column, bolNegative)
            End Get
        End Property


        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me.dt760_287.Sys_NumArcColumn)
            End Get
            Set(ByVal Value As String)
                SetField(dt760_287.Sys_NumArcColumn, Value)
            End Set
        End Property

        ''' <summary>
        ''' Normally filled by the column's auto-increment; setting it by hand can repeat a key
        ''' value and fail the unique constraint when the row is added.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me.dt760_287.Sys_IdentityColumn)
            End Get
            Set(ByVal Value As Integer)
                SetField(dt760_287.Sys_IdentityColumn, Value)
            End Set
        End Property

        ''' <summary>
        ''' Must be assigned before the row is added, since the column does not allow nulls.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me.dt760_287.Sys_NumDicColumn)
            End Get
            Set(ByVal Value As Integer)
                SetField(dt760_287.Sys_NumDicColumn, Value)
            End Set
        End Property


#End Region

    End Class

#End Region

End Class
