' Defines a strongly typed DataSet holding one table, 760_181, whose rows carry three short string
' keys, several Int64, Int16 and Decimal amounts and three Sys_ integer columns. The outer class
' owns the table and caches a reference to it. The nested table class builds the columns and a
' five-column primary key. The nested row class exposes each column as a typed property that goes
' through base-class helpers. Data enters either through the public constructor, which builds the
' schema in code, or through the serialization constructor, which rebuilds it from an XML schema
' and then loads the serialized rows. After any path that creates tables without InitClass, such
' as deserialization or Clone, InitVars must run so the cached table and column fields point at
' the live objects.
Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization
Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Serializable so a DataSet can be rebuilt through the constructor that takes SerializationInfo.
''' </summary>
<Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_181
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the single table, set by InitClass or InitVars and returned by the
    ''' _760_181 property; it goes stale if the table in Tables is replaced without a call to
    ''' InitVars.
    ''' </summary>
    Private dt760_181 As _760_181DataTable

    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Rebuilds the schema from the XmlSchema entry, then reads the rows with GetSerializationData.
    ''' If the entry is Nothing, the schema is built in code instead, so the rows always land in a
    ''' table that already has its columns.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' legge la stringa contenente lo schema XML
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)

        ' se siamo qui è tutto OK per una corretta deserializzazione
        If Not (strSchema Is Nothing) Then
            ' The schema is parsed into a throwaway DataSet first, so its tables can be inspected
            ' before anything is added here.
            Dim tmpDs As New DataSet()
            tmpDs.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))

            If tmpDs.Tables("760_181") IsNot Nothing Then
                ' The copy constructor takes only the name and adds no columns, so the typed table
                ' starts empty and gets its columns from the Merge below. A schema without a
                ' 760_181 table adds nothing here, and Merge then brings its tables in as plain
                ' DataTables.
                Me.Tables.Add(New _760_181DataTable(tmpDs.Tables("760_181")))
            End If

            Me.DataSetName = tmpDs.DataSetName
            Me.EnforceConstraints = tmpDs.EnforceConstraints

            ' Merge matches tables by name, so the typed table added above receives the schema
            ' table's columns and constraints through MissingSchemaAction.Add; tmpDs holds only
            ' schema, so no rows are merged.
            Me.Merge(tmpDs, False, System.Data.MissingSchemaAction.Add)

            ' Must follow Merge: before it, the typed table has no columns and every column field
            ' would be bound to Nothing.
            InitVars()
        Else
            InitClass()
        End If
        ' Runs on both branches, so rows are read only after the schema exists.
        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the cached table field by name and, if that table is found, its column fields. With
    ''' no table named 760_181 the field stays Nothing; if the table exists, the CType expects it to
    ''' be the typed class.
    ''' </summary>
    Friend Sub InitVars()
        dt760_181 = CType(Me.Tables("760_181"), _760_181DataTable)
        If Not dt760_181 Is Nothing Then dt760_181.InitVars()
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "ds760_181"
        ' With EnforceConstraints True, the five-column key is checked whenever a row is added or
        ' its key changes.
        Me.EnforceConstraints = True

        dt760_181 = New _760_181DataTable()
        Tables.Add(dt760_181)
    End Sub
    ''' <summary>
    ''' Returning False keeps Tables, and below Relations, out of property-based serialization; the
    ''' schema is instead read back from the XmlSchema string by the serialization constructor.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returns the first table whose runtime type is exactly objtype; a subclass of objtype does
    ''' not match. It returns Nothing when none matches, for example GetType(DataTable) on a dataset
    ''' built by the public constructor, whose only table is the typed subclass. With Option Strict
    ''' Off the match is converted to DataTableBase implicitly, so objtype must be a DataTableBase
    ''' type.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase

        For Each dtTmp As DataTable In Tables
            If dtTmp.GetType Is objtype Then
                Return dtTmp
            End If
        Next
        Return Nothing

    End Function

    ''' <summary>
    ''' Returns the cached field, not a lookup, so it reflects the last InitClass or InitVars.
    ''' </summary>
    Public ReadOnly Property _760_181() As _760_181DataTable

        Get
            Return dt760_181
        End Get
    End Property


    ''' <summary>
    ''' The base clone creates a new ds760_181 carrying this schema; InitVars then binds the clone's
    ''' field to the clone's own table.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds760_181 = CType(MyBase.Clone, ds760_181)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' InitClass defines the columns and key, InitVars rebinds them by name, and the remaining
    ''' members wrap Rows with typed indexing, add, remove and find.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_181DataTable
        Inherits DataTableBase
        Implements IEnumerable


        ''' <summary>
        ''' Column fields read by the row properties through the ...Column accessors; each stays
        ''' Nothing until InitClass or InitVars sets it.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcN1_TotRDom As DataColumn
        Private dcN1_Titolo As DataColumn
        Private dcN1_TotRAgr As DataColumn
        Private dcN1_Giorni As DataColumn
        Private dcN1_Quota As DataColumn
        Private dcN1_Affitto As DataColumn
        Private dcN1_CasiPar As DataColumn
        Private dcN1_TerrPrec As DataColumn
        Private dcN1_TotRImpDom As DataColumn
        Private dcN1_TotRImpAgr As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_ProcessId As DataColumn
        Private dcSys_UserNumber As DataColumn

        ''' <summary>
        ''' Builds the full column set, then sets the base-class metadata; the five assignments are
        ''' repeated in the other constructor, and a change to one must be made to both.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_181")
            InitClass()
            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Used by deserialization: it takes only the source table's name, copies neither columns
        ''' nor rows and skips InitClass, so the column fields stay Nothing until columns are merged
        ''' in and InitVars runs.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub


        Friend Sub InitVars()
            ' Columns("...") returns Nothing for a name that is absent, so a renamed column leaves
            ' bridator field Nothing.
            dcFLAG = Columns("FLAG")
            ' Names here must match those used in InitClass and in any schema read back; the
            ' lookup falls back to a case-insensitive match.
            dcChiavePadre = Columns("ChiavePadre")
            dcChiaveCustom = Columns("ChiaveCustom")
            dcChiaveMov = Columns("ChiaveMov")
            dcN1_TotRDom = Columns("N1_TotRDom")
            dcN1_Titolo = Columns("N1_Titolo")
            dcN1_TotRAgr = Columns("N1_TotRAgr")
            dcN1_Giorni = Columns("N1_Giorni")
            dcN1_Quota = Columns("N1_Quota")
            dcN1_Affitto = Columns("N1_Affitto")
            dcN1_CasiPar = Columns("N1_CasiPar")
            dcN1_TerrPrec = Columns("N1_TerrPrec")
            dcN1_TotRImpDom = Columns("N1_TotRImpDom")
            dcN1_TotRImpAgr = Columns("N1_TotRImpAgr")
            dcSys_Identity = Columns("Sys_Identity")
            dcSys_ProcessId = Columns("Sys_ProcessId")
            dcSys_UserNumber = Columns("Sys_UserNumber")
        End Sub


        Private Sub InitClass()
            ' FLAG holds one character; setting a longer string such as "AB" raises an
            ' ArgumentException from the MaxLength check.
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            Columns.Add(dcFLAG)


            dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 4
            ' The PK extended property only tags the column. The key that Rows.Find and the
            ' uniqueness check use is the constraint at the end of InitClass, which adds
            ' Sys_ProcessId and Sys_UserNumber to these three.
            dcChiavePadre.ExtendedProperties.Add("PK", True)

            Columns.Add(dcChiavePadre)


            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)

            Columns.Add(dcChiaveCustom)


            dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)

            Columns.Add(dcChiaveMov)


            ' The amount columns have no default and allow DBNull, so a new row holds DBNull in
            ' each until it is set; how the getters treat that is left to the base-class helpers.
            dcN1_TotRDom = New DataColumn("N1_TotRDom", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN1_TotRDom)


            dcN1_Titolo = New DataColumn("N1_Titolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN1_Titolo)


            dcN1_TotRAgr = New DataColumn("N1_TotRAgr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN1_TotRAgr)


            dcN1_Giorni = New DataColumn("N1_Giorni", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN1_Giorni)


            ' Decimal columns carry the non-integer amounts; the row exposes them through
            ' GetFieldDec with the same flag overloads as the Int64 totals.
            dcN1_Quota = New DataColumn("N1_Quota", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN1_Quota)


            dcN1_Affitto = New DataColumn("N1_Affitto", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN1_Affitto)


            dcN1_CasiPar = New DataColumn("N1_CasiPar", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN1_CasiPar)


            ' Like FLAG, N1_TerrPrec is limited to a single character.
            dcN1_TerrPrec = New DataColumn("N1_TerrPrec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcN1_TerrPrec.MaxLength = 1

            Columns.Add(dcN1_TerrPrec)


            dcN1_TotRImpDom = New DataColumn("N1_TotRImpDom", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN1_TotRImpDom)


            dcN1_TotRImpAgr = New DataColumn("N1_TotRImpAgr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN1_TotRImpAgr)


            ' New rows are numbered 1, 2, 3 and so on within this table instance. Sys_Identity is
            ' not part of the key, so two rows with equal keys still clash even though their
            ' identities differ.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1

            Columns.Add(dcSys_Identity)


            dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcSys_ProcessId)


            dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcSys_UserNumber)


            ' Passing True makes these five columns the table's PrimaryKey, which also makes each
            ' one reject DBNull and fixes the order Rows.Find expects. A second row with
            ' ChiavePadre "A", ChiaveCustom "B", ChiaveMov "C", Sys_ProcessId 10 and
            ' Sys_UserNumber 1 is rejected with a ConstraintException; with Sys_UserNumber 2 it is
            ' accepted.
            Constraints.Add(New UniqueConstraint("Uqc760_181", New DataColumn() _
                                                                  {dcChiavePadre, _
                                                                  dcChiaveCustom, _
                                                                  dcChiaveMov, _
                                                                  dcSys_ProcessId, _
                                                                  dcSys_UserNumber _
                                                                  }, True))

        End Sub
#Region "Accesso alle colonne via proprietà"
        ''' <summary>
        ''' The accessors return the cached fields, so each gives Nothing for a column that InitVars
        ''' could not find by name.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return dcFLAG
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
        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                Return dcChiaveMov
            End Get
        End Property
        Public ReadOnly Property N1_TotRDomColumn() As DataColumn
            Get
                Return dcN1_TotRDom
            End Get
        End Property
        Public ReadOnly Property N1_TitoloColumn() As DataColumn
            Get
                Return dcN1_Titolo
            End Get
        End Property
        Public ReadOnly Property N1_TotRAgrColumn() As DataColumn
            Get
                Return dcN1_TotRAgr
            End Get
        End Property
        Public ReadOnly Property N1_GiorniColumn() As DataColumn
            Get
                Return dcN1_Giorni
            End Get
        End Property
        Public ReadOnly Property N1_QuotaColumn() As DataColumn
            Get
                Return dcN1_Quota
            End Get
        End Property
        Public ReadOnly Property N1_AffittoColumn() As DataColumn
            Get
                Return dcN1_Affitto
            End Get
        End Property
        Public ReadOnly Property N1_CasiParColumn() As DataColumn
            Get
                Return dcN1_CasiPar
            End Get
        End Property
        Public ReadOnly Property N1_TerrPrecColumn() As DataColumn
            Get
                Return dcN1_TerrPrec
            End Get
        End Property
        Public ReadOnly Property N1_TotRImpDomColumn() As DataColumn
            Get
                Return dcN1_TotRImpDom
            End Get
        End Property
        Public ReadOnly Property N1_TotRImpAgrColumn() As DataColumn
            Get
                Return dcN1_TotRImpAgr
            End Get
        End Property
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property
        Public ReadOnly Property Sys_ProcessIdColumn() As DataColumn
            Get
                Return dcSys_ProcessId
            End Get
        End Property
        Public ReadOnly Property Sys_UserNumberColumn() As DataColumn
            Get
                Return dcSys_UserNumber
            End Get
        End Property
#End Region


        ''' <summary>
        ''' Mirrors Rows.Count, so rows marked Deleted but not yet accepted are still counted.
        ''' </summary>
        Public ReadOnly Property Count() As Int32
            Get
                Return Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Default property, so table(0) is the first row. An index outside 0 to Count-1 throws
        ''' from Rows; the cast holds because NewRowFromBuilder makes every row the typed class.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Int32) As _760_181Row
            Get
                Return CType(Rows(index), _760_181Row)
            End Get
        End Property

        ''' <summary>
        ''' The base clone copies the schema without rows; InitVars then binds the column fields to
        ''' the clone's own columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _760_181DataTable = CType(MyBase.Clone, _760_181DataTable)
            cln.InitVars()
            Return cln
        End Function

        Public Function New_760_181Row() As _760_181Row
            ' The new row is detached and joins the table only through Add_760_181Row.
            Return CType(NewRow, _760_181Row)
        End Function

        ''' <summary>
        ''' Rows.Remove drops the row outright, as Delete followed by AcceptChanges would, so no
        ''' Deleted row is left for change tracking to report.
        ''' </summary>
        Public Sub Remove_760_181Row(ByVal row As _760_181Row)
            Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Key, null and MaxLength rules are checked here; a row whose key columns are still unset
        ''' fails, because primary-key columns reject DBNull.
        ''' </summary>
        Public Sub Add_760_181Row(ByVal row As _760_181Row)
            Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Lets For Each run over the table directly; items come back as Object and are _760_181Row
        ''' instances.
        ''' </summary>
        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Rows.GetEnumerator
        End Function


        ''' <summary>
        ''' DataTable calls this for each row it creates, which is what makes the casts to
        ''' _760_181Row elsewhere hold.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_181Row(builder)
        End Function

        ''' <summary>
        ''' Tells DataTable which row type to use when it builds row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_181Row)
        End Function

        ''' <summary>
        ''' The values go to Rows.Find in the constraint's column order: ChiavePadre, ChiaveCustom,
        ''' ChiaveMov, Sys_ProcessId, Sys_UserNumber. It returns Nothing when no row matches.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As System.String, ByVal ChiaveCustom As System.String, ByVal ChiaveMov As System.String, ByVal Sys_ProcessId As System.Int32, ByVal Sys_UserNumber As System.Int32) As _760_181Row
            Return CType(Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_ProcessId, Sys_UserNumber}), _760_181Row)
        End Function


    End Class

    ''' <summary>
    ''' Typed row whose properties read and write columns through the owning table's column fields
    ''' and the base-class helpers.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_181Row
        Inherits DataRowBase

        ''' <summary>
        ''' Owning table, fixed when the row is built and used by every property to reach its
        ''' column.
        ''' </summary>
        Private dt760_181 As _760_181DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The row keeps bridator owning table so the accessors can reach the column fields. They
            ' must already be bound by InitClass or InitVars.
            dt760_181 = CType(Table, _760_181DataTable)
        End Sub


        ''' <summary>
        ''' Each getter passes the current column value and the column name to the base helper for
        ''' its type, and each setter passes the value and the name to SetField. A column field left
        ''' Nothing makes Me(...) fail before the helper runs.
        ''' </summary>
        Public Property FLAG() As System.String
            Get
                Return Me.GetFieldString(Me(dt760_181.FLAGColumn), dt760_181.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_181.FLAGColumn), Value, dt760_181.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadre() As System.String
            Get
                Return Me.GetFieldString(Me(dt760_181.ChiavePadreColumn), dt760_181.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_181.ChiavePadreColumn), Value, dt760_181.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As System.String
            Get
                Return Me.GetFieldString(Me(dt760_181.ChiaveCustomColumn), dt760_181.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_181.ChiaveCustomColumn), Value, dt760_181.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As System.String
            Get
                Return Me.GetFieldString(Me(dt760_181.ChiaveMovColumn), dt760_181.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_181.ChiaveMovColumn), Value, dt760_181.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The parameterless form passes False as the flag; the read-only overload below passes the
        ''' caller's bolNegative to the same helper.
        ''' </summary>
        Public Property N1_TotRDom() As System.Int64
            Get
                Return Me.GetFieldlong(Me(dt760_181.N1_TotRDomColumn), dt760_181.N1_TotRDomColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me(dt760_181.N1_TotRDomColumn), Value, dt760_181.N1_TotRDomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same column as N1_TotRDom(), told apart by its argument list; only the flag passed to
        ''' GetFieldlong differs.
        ''' </summary>
        Public ReadOnly Property N1_TotRDom(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(dt760_181.N1_TotRDomColumn), dt760_181.N1_TotRDomColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N1_Titolo() As System.Int16
            Get
                Return Me.GetFieldShort(Me(dt760_181.N1_TitoloColumn), dt760_181.N1_TitoloColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                Me.SetField(Me(dt760_181.N1_TitoloColumn), Value, dt760_181.N1_TitoloColumn.ColumnName)
            End Set
        End Property

        Public Property N1_TotRAgr() As System.Int64
            Get
                Return Me.GetFieldlong(Me(dt760_181.N1_TotRAgrColumn), dt760_181.N1_TotRAgrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me(dt760_181.N1_TotRAgrColumn), Value, dt760_181.N1_TotRAgrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N1_TotRAgr(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(dt760_181.N1_TotRAgrColumn), dt760_181.N1_TotRAgrColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N1_Giorni() As System.Int16
            Get
                Return Me.GetFieldShort(Me(dt760_181.N1_GiorniColumn), dt760_181.N1_GiorniColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                Me.SetField(Me(dt760_181.N1_GiorniColumn), Value, dt760_181.N1_GiorniColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Decimal columns follow the same pattern, with False as the default flag for GetFieldDec.
        ''' </summary>
        Public Property N1_Quota() As System.Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_181.N1_QuotaColumn), dt760_181.N1_QuotaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                Me.SetField(Me(dt760_181.N1_QuotaColumn), Value, dt760_181.N1_QuotaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The overload lets the caller choose the flag passed to GetFieldDec for the same column.
        ''' </summary>
        Public ReadOnly Property N1_Quota(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_181.N1_QuotaColumn), dt760_181.N1_QuotaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N1_Affitto() As System.Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_181.N1_AffittoColumn), dt760_181.N1_AffittoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                Me.SetField(Me(dt760_181.N1_AffittoColumn), Value, dt760_181.N1_AffittoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N1_Affitto(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_181.N1_AffittoColumn), dt760_181.N1_AffittoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N1_CasiPar() As System.Int16
            Get
                Return Me.GetFieldShort(Me(dt760_181.N1_CasiParColumn), dt760_181.N1_CasiParColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                Me.SetField(Me(dt760_181.N1_CasiParColumn), Value, dt760_181.N1_CasiParColumn.ColumnName)
            End Set
        End Property

        Public Property N1_TerrPrec() As System.String
            Get
                Return Me.GetFieldString(Me(dt760_181.N1_TerrPrecColumn), dt760_181.N1_TerrPrecColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(dt760_181.N1_TerrPrecColumn), Value, dt760_181.N1_TerrPrecColumn.ColumnName)
            End Set
        End Property

        Public Property N1_TotRImpDom() As System.Int64
            Get
                Return Me.GetFieldlong(Me(dt760_181.N1_TotRImpDomColumn), dt760_181.N1_TotRImpDomColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me(dt760_181.N1_TotRImpDomColumn), Value, dt760_181.N1_TotRImpDomColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N1_TotRImpDom(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(dt760_181.N1_TotRImpDomColumn), dt760_181.N1_TotRImpDomColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N1_TotRImpAgr() As System.Int64
            Get
                Return Me.GetFieldlong(Me(dt760_181.N1_TotRImpAgrColumn), dt760_181.N1_TotRImpAgrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Me(dt760_181.N1_TotRImpAgrColumn), Value, dt760_181.N1_TotRImpAgrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N1_TotRImpAgr(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(dt760_181.N1_TotRImpAgrColumn), dt760_181.N1_TotRImpAgrColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Writable even though the column is auto-numbered; a value set here replaces the
        ''' generated one for this row.
        ''' </summary>
        Public Property Sys_Identity() As System.Int32
            Get
                Return Me.GetFieldInt(Me(dt760_181.Sys_IdentityColumn), dt760_181.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                Me.SetField(Me(dt760_181.Sys_IdentityColumn), Value, dt760_181.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_ProcessId and Sys_UserNumber are key parts, so changing either on a row already in
        ''' the table is checked against the unique constraint.
        ''' </summary>
        Public Property Sys_ProcessId() As System.Int32
            Get
                Return Me.GetFieldInt(Me(dt760_181.Sys_ProcessIdColumn), dt760_181.Sys_ProcessIdColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                Me.SetField(Me(dt760_181.Sys_ProcessIdColumn), Value, dt760_181.Sys_ProcessIdColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_UserNumber() As System.Int32
            Get
                Return Me.GetFieldInt(Me(dt760_181.Sys_UserNumberColumn), dt760_181.Sys_UserNumberColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                Me.SetField(Me(dt760_181.Sys_UserNumberColumn), Value, dt760_181.Sys_UserNumberColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
