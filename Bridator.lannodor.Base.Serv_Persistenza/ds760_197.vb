' Defines a serializable typed DataSet that holds one table named "760_197", with 26 typed columns
' and a typed row class for reading and writing them. A dataset is built in one of two ways: from
' scratch through InitClass, or from a serialized XML schema followed by InitVars. Either way, the
' cached table field and the table's cached column fields must point at the live objects before
' any typed accessor is used. Rows read and write their values through DataRowBase helpers,
' passing the cached DataColumn and its name. With Option Strict Off, the narrowing casts from
' DataTable to the typed table are checked only at run time.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Runtime.Serialization
Imports System.Xml

''' <summary>
''' Serializable pairs with the protected (info, context) constructor below to rebuild the dataset
''' from a SerializationInfo, and DebuggerStepThrough makes the debugger step over this class's
''' code.
''' </summary>
<Serializable(), _
DebuggerStepThrough()> _
Public Class ds760_197
    Inherits DataSetBase
    ''' <summary>
    ''' Cached reference to the single typed table, set by InitClass or by InitVars; it stays
    ''' Nothing only if a deserialized schema had no table named "760_197".
    ''' </summary>
    Private dt760_197 As _760_197DataTable
    ''' <summary>
    ''' A fresh instance always gets the full column layout and unique constraint from InitClass, so
    ''' the typed accessors work right away.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub
    ''' <summary>
    ''' Rebuilds the dataset from serialized state: the structure comes from the stored schema and
    ''' the rows come from GetSerializationData at the end.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' SerializationInfo.GetValue throws a SerializationException when no "XmlSchema" entry
        ' exists, so the Else branch runs only when the entry is present but Nothing.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If strSchema IsNot Nothing Then
            Dim ds As DataSet = New DataSet
            ' Reads only the schema into a throwaway DataSet, with no rows, so that its table and
            ' settings can be copied into this instance.
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The typed table built here has only the source table's name and no columns; its
            ' columns arrive through the Merge two lines below.
            If ds.Tables("760_197") IsNot Nothing Then Me.Tables.Add(New _760_197DataTable(ds.Tables("760_197")))
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add adds the schema's columns to the existing table
            ' of the same name; preserveChanges False lets incoming values win, although this
            ' DataSet carries no rows at this point.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must run after Merge, because InitVars finds columns by name and would cache Nothing
            ' for every column before the columns exist.
            InitVars()
        Else
            ' With no schema stored, the instance falls back to the default layout, just as the
            ' public constructor does.
            InitClass()
        End If
        ' Loads the serialized data last, once the tables exist, so the incoming rows land in the
        ' typed table and become typed rows.
        Me.GetSerializationData(info, context)
    End Sub
    ''' <summary>
    ''' Re-points the cached table field, and through it the table's column fields, at whatever
    ''' objects the Tables collection now holds; Clone and the deserializing constructor both depend
    ''' on it.
    ''' </summary>
    Friend Sub InitVars()
        ' Tables returns a plain DataTable, and Option Strict Off lets it be assigned to the typed
        ' field, so an InvalidCastException is thrown here if a table with this name is not a
        ' _760_197DataTable.
        dt760_197 = Me.Tables("760_197")
        ' A missing table leaves the field Nothing and skips the column rebinding instead of
        ' failing.
        If Not dt760_197 Is Nothing Then dt760_197.InitVars()
    End Sub
    ''' <summary>
    ''' Default layout: one typed table with constraints enforced, so the unique key declared by the
    ''' table is checked on every add or change.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_197"
        Me.EnforceConstraints = True
        dt760_197 = New _760_197DataTable
        Me.Tables.Add(dt760_197)
    End Sub
    ''' <summary>
    ''' Returning False tells property-based serialization, such as the designer's, not to write out
    ''' the Tables collection; structure travels as the XML schema instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    ''' <summary>
    ''' Same as ShouldSerializeTables, for the Relations collection, which this dataset never fills.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
    ''' <summary>
    ''' Finds a table by its exact runtime type. It returns the first match, or Nothing when no
    ''' table has that type, including when objtype is a base type of the table.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim dt As DataTable
        For Each dt In Me.Tables
            ' Uses Type.Equals rather than IsAssignableFrom, so only the exact type matches; a
            ' match whose type does not derive from DataTableBase would throw when cast on the
            ' next line.
            If dt.GetType.Equals(objtype) Then
                Return CType(dt, DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached field rather than looking the table up by name, so it is correct only
    ''' after InitClass or InitVars has run on this instance.
    ''' </summary>
    Public ReadOnly Property _760_197() As _760_197DataTable
        Get
            Return dt760_197
        End Get
    End Property

    ''' <summary>
    ''' Without the InitVars call, the clone's cached table field would not be refreshed from the
    ''' clone's own Tables collection.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet
        ' The cast holds because DataSet.Clone creates an instance of the runtime type, here
        ' ds760_197.
        Dim cln As ds760_197 = CType(MyBase.Clone, ds760_197)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Typed table whose columns are cached in private fields at build time. It creates _760_197Row
    ''' objects instead of plain DataRows and offers key lookup over its five-column primary key.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _760_197DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
        ''' <summary>
        ''' One cached DataColumn per column. Each field is set by InitClass when the table is
        ''' built, or by InitVars when the columns came from elsewhere; each row accessor reads it
        ''' through the matching ...Column property.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCodEst As DataColumn
        Private dcRipAutomatico As DataColumn
        Private dcEccImpNaz As DataColumn
        Private dcEccImpEst As DataColumn
        Private dcCredito As DataColumn
        Private dcEccImpNazRes As DataColumn
        Private dcEccImpEstRes As DataColumn
        Private dcEccImpNaz_IIA As DataColumn
        Private dcEccImpEst_IIA As DataColumn
        Private dcEccImpNaz_Acc As DataColumn
        Private dcEccImpEst_Acc As DataColumn
        Private dcCredito_Acc As DataColumn
        Private dcEccImpNazRes_Acc As DataColumn
        Private dcEccImpEstRes_Acc As DataColumn
        Private dcEccImpNaz_IIA_Acc As DataColumn
        Private dcEccImpEst_IIA_Acc As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn
        ''' <summary>
        ''' Builds a complete table: its name, every column, the unique key, and then the base-class
        ''' settings.
        ''' </summary>
        Friend Sub New()
            ' The name must match the "760_197" that the dataset looks up in the deserializing
            ' constructor and in InitVars, or the typed field stays Nothing.
            MyBase.New("760_197")
            InitClass()
            ' Both constructors assign the same five base-class settings, so a change to one
            ' belongs in the other too.
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub
        ''' <summary>
        ''' Used only while deserializing: just the source table's name is taken, and columns, key
        ''' and data are all filled in later by the dataset's Merge and InitVars.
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
        ''' Rebinds every column field by name after the Columns collection was filled from outside
        ''' InitClass. A name missing from the table leaves bridator field Nothing, and the matching row
        ''' property then fails on access.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = Me.Columns("FLAG")
            dcDatVar = Me.Columns("DatVar")
            dcOraVar = Me.Columns("OraVar")
            dcFlagEdit = Me.Columns("FlagEdit")
            dcChiavePadreDic = Me.Columns("ChiavePadreDic")
            dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
            dcChiaveCustom = Me.Columns("ChiaveCustom")
            dcCodEst = Me.Columns("CodEst")
            dcRipAutomatico = Me.Columns("RipAutomatico")
            dcEccImpNaz = Me.Columns("EccImpNaz")
            dcEccImpEst = Me.Columns("EccImpEst")
            dcCredito = Me.Columns("Credito")
            dcEccImpNazRes = Me.Columns("EccImpNazRes")
            dcEccImpEstRes = Me.Columns("EccImpEstRes")
            dcEccImpNaz_IIA = Me.Columns("EccImpNaz_IIA")
            dcEccImpEst_IIA = Me.Columns("EccImpEst_IIA")
            dcEccImpNaz_Acc = Me.Columns("EccImpNaz_Acc")
            dcEccImpEst_Acc = Me.Columns("EccImpEst_Acc")
            dcCredito_Acc = Me.Columns("Credito_Acc")
            dcEccImpNazRes_Acc = Me.Columns("EccImpNazRes_Acc")
            dcEccImpEstRes_Acc = Me.Columns("EccImpEstRes_Acc")
            dcEccImpNaz_IIA_Acc = Me.Columns("EccImpNaz_IIA_Acc")
            dcEccImpEst_IIA_Acc = Me.Columns("EccImpEst_IIA_Acc")
            dcSys_NumArc = Me.Columns("Sys_NumArc")
            dcSys_Identity = Me.Columns("Sys_Identity")
            dcSys_NumDic = Me.Columns("Sys_NumDic")
        End Sub
        ''' <summary>
        ''' Builds the columns in a fixed order and caches each one in bridator field. A column renamed
        ''' here must also be renamed in InitVars, or bridator field becomes Nothing after a clone or
        ''' deserialization.
        ''' </summary>
        Private Sub InitClass()
            ' MaxLength applies only to string columns; assigning a longer value, for example two
            ' characters to FLAG with its limit of 1, throws an ArgumentException at assignment
            ' time.
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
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
            ' The "PK" extended property is only metadata attached to the column and creates no
            ' DataTable constraint; the table's actual primary key is the separate five-column set
            ' built at the end of InitClass.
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
            dcCodEst = New DataColumn("CodEst", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodEst.MaxLength = 3
            dcCodEst.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcCodEst)
            dcRipAutomatico = New DataColumn("RipAutomatico", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRipAutomatico.MaxLength = 1
            dcRipAutomatico.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcRipAutomatico)
            ' The Int64 columns keep the DataColumn defaults, AllowDBNull True and no
            ' DefaultValue, so a new row holds DBNull in each until it is assigned.
            dcEccImpNaz = New DataColumn("EccImpNaz", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcEccImpNaz)
            dcEccImpEst = New DataColumn("EccImpEst", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcEccImpEst)
            dcCredito = New DataColumn("Credito", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCredito)
            dcEccImpNazRes = New DataColumn("EccImpNazRes", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcEccImpNazRes)
            dcEccImpEstRes = New DataColumn("EccImpEstRes", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcEccImpEstRes)
            dcEccImpNaz_IIA = New DataColumn("EccImpNaz_IIA", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcEccImpNaz_IIA)
            dcEccImpEst_IIA = New DataColumn("EccImpEst_IIA", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcEccImpEst_IIA)
            dcEccImpNaz_Acc = New DataColumn("EccImpNaz_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcEccImpNaz_Acc)
            dcEccImpEst_Acc = New DataColumn("EccImpEst_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcEccImpEst_Acc)
            dcCredito_Acc = New DataColumn("Credito_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCredito_Acc)
            dcEccImpNazRes_Acc = New DataColumn("EccImpNazRes_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcEccImpNazRes_Acc)
            dcEccImpEstRes_Acc = New DataColumn("EccImpEstRes_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcEccImpEstRes_Acc)
            dcEccImpNaz_IIA_Acc = New DataColumn("EccImpNaz_IIA_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcEccImpNaz_IIA_Acc)
            dcEccImpEst_IIA_Acc = New DataColumn("EccImpEst_IIA_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcEccImpEst_IIA_Acc)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(dcSys_NumArc)
            ' AutoIncrement numbers new rows 1, 2, 3 and so on as NewRow creates them, since the
            ' seed and step are both 1; it also keeps this key column distinct for rows that are
            ' not given an explicit value.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Not nullable and with no default, so a row added without Sys_NumDic set is rejected
            ' with a NoNullAllowedException.
            dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(dcSys_NumDic)
            ' The final True makes this constraint the table's PrimaryKey, which marks the five
            ' columns non-null and supplies the column order Rows.Find expects. For example,
            ' FindByKey("A", "B", "C", "D", 7) matches only the row holding exactly those five
            ' values.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_197", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
        End Sub

        ''' <summary>
        ''' Each ...Column property returns the cached field; after InitVars it is Nothing for any
        ''' column name the table lacks, and every row accessor for that column then fails.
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

        Public ReadOnly Property CodEstColumn() As DataColumn
            Get
                Return dcCodEst
            End Get
        End Property

        Public ReadOnly Property RipAutomaticoColumn() As DataColumn
            Get
                Return dcRipAutomatico
            End Get
        End Property

        Public ReadOnly Property EccImpNazColumn() As DataColumn
            Get
                Return dcEccImpNaz
            End Get
        End Property

        Public ReadOnly Property EccImpEstColumn() As DataColumn
            Get
                Return dcEccImpEst
            End Get
        End Property

        Public ReadOnly Property CreditoColumn() As DataColumn
            Get
                Return dcCredito
            End Get
        End Property

        Public ReadOnly Property EccImpNazResColumn() As DataColumn
            Get
                Return dcEccImpNazRes
            End Get
        End Property

        Public ReadOnly Property EccImpEstResColumn() As DataColumn
            Get
                Return dcEccImpEstRes
            End Get
        End Property

        Public ReadOnly Property EccImpNaz_IIAColumn() As DataColumn
            Get
                Return dcEccImpNaz_IIA
            End Get
        End Property

        Public ReadOnly Property EccImpEst_IIAColumn() As DataColumn
            Get
                Return dcEccImpEst_IIA
            End Get
        End Property

        Public ReadOnly Property EccImpNaz_AccColumn() As DataColumn
            Get
                Return dcEccImpNaz_Acc
            End Get
        End Property

        Public ReadOnly Property EccImpEst_AccColumn() As DataColumn
            Get
                Return dcEccImpEst_Acc
            End Get
        End Property

        Public ReadOnly Property Credito_AccColumn() As DataColumn
            Get
                Return dcCredito_Acc
            End Get
        End Property

        Public ReadOnly Property EccImpNazRes_AccColumn() As DataColumn
            Get
                Return dcEccImpNazRes_Acc
            End Get
        End Property

        Public ReadOnly Property EccImpEstRes_AccColumn() As DataColumn
            Get
                Return dcEccImpEstRes_Acc
            End Get
        End Property

        Public ReadOnly Property EccImpNaz_IIA_AccColumn() As DataColumn
            Get
                Return dcEccImpNaz_IIA_Acc
            End Get
        End Property

        Public ReadOnly Property EccImpEst_IIA_AccColumn() As DataColumn
            Get
                Return dcEccImpEst_IIA_Acc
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
        ''' Rows.Count also counts rows marked Deleted but not yet accepted, so it can exceed the
        ''' number of rows whose values can be read.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The cast always holds, because NewRowFromBuilder makes every row of this table a
        ''' _760_197Row; an index outside 0 to Count - 1 throws an IndexOutOfRangeException.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_197Row
            Get
                Return CType(Me.Rows(index), _760_197Row)
            End Get
        End Property

        ''' <summary>
        ''' Same reason as the dataset Clone: the copied table's column fields must be rebound to
        ''' bridator own columns.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As _760_197DataTable = CType(MyBase.Clone, _760_197DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so this returns a typed row that is already
        ''' numbered by Sys_Identity but is detached until Add_760_197Row is called.
        ''' </summary>
        Public Function New_760_197Row() As _760_197Row
            Return CType(Me.NewRow, _760_197Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the table at once instead of marking it Deleted, so the
        ''' change tracking that a later save reads no longer shows this row.
        ''' </summary>
        Public Sub Remove_760_197Row(ByVal row As _760_197Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding checks the unique primary key and the non-null columns, so a duplicate key or an
        ''' unset Sys_NumDic throws here and the row stays detached.
        ''' </summary>
        Public Sub Add_760_197Row(ByVal row As _760_197Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Lets the table be used directly in For Each; it walks Rows in order, including rows in
        ''' the Deleted state, and reading those rows throws.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' DataTable calls this for every new row, so all rows in this table, including those
        ''' loaded by Merge or deserialization, are _760_197Row instances.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_197Row(builder)
        End Function

        ''' <summary>
        ''' Tells DataTable which row type to use when it creates typed row arrays, such as the
        ''' results of Select.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_197Row)
        End Function

        ''' <summary>
        ''' Looks up the one row whose primary key equals the five arguments, passed in the key's
        ''' column order; it returns Nothing when no row matches, and relies on the PrimaryKey that
        ''' InitClass sets up.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As System.String, ByVal ChiavePadreCustom As System.String, ByVal ChiaveCustom As System.String, ByVal Sys_NumArc As System.String, ByVal Sys_Identity As System.Int32) As _760_197Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_197Row)
        End Function
    End Class

    ''' <summary>
    ''' Typed row whose properties read and write each column through DataRowBase helpers, always
    ''' passing the column's current value and its name.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _760_197Row
        Inherits DataRowBase
        ''' <summary>
        ''' Typed view of the owning table, set once at construction; a row always stays with the
        ''' table that created it.
        ''' </summary>
        Private dt760_197 As _760_197DataTable

        ''' <summary>
        ''' Caches the typed table once so every accessor can reach bridator column objects without
        ''' casting each time.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt760_197 = CType(Me.Table, _760_197DataTable)
        End Sub

        ''' <summary>
        ''' String getters pass the raw field value, which may be DBNull, plus the column name to
        ''' GetFieldString; what comes back for DBNull is decided by that helper.
        ''' </summary>
        Public Property FLAG() As System.String
            Get
                ' Me(column) reads the current version of the value, so reading any property of a
                ' row in the Deleted state throws a DeletedRowInaccessibleException.
                Return MyBase.GetFieldString(Me(dt760_197.FLAGColumn), dt760_197.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                ' The setter hands SetField the value currently stored as well as the new one and
                ' the column name, so the helper can compare the two before it writes.
                Me.SetField(Me(dt760_197.FLAGColumn), value, dt760_197.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As System.String
            Get
                Return MyBase.GetFieldString(Me(dt760_197.DatVarColumn), dt760_197.DatVarColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                Me.SetField(Me(dt760_197.DatVarColumn), value, dt760_197.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As System.String
            Get
                Return MyBase.GetFieldString(Me(dt760_197.OraVarColumn), dt760_197.OraVarColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                Me.SetField(Me(dt760_197.OraVarColumn), value, dt760_197.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As System.String
            Get
                Return MyBase.GetFieldString(Me(dt760_197.FlagEditColumn), dt760_197.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                Me.SetField(Me(dt760_197.FlagEditColumn), value, dt760_197.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As System.String
            Get
                Return MyBase.GetFieldString(Me(dt760_197.ChiavePadreDicColumn), dt760_197.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                Me.SetField(Me(dt760_197.ChiavePadreDicColumn), value, dt760_197.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As System.String
            Get
                Return MyBase.GetFieldString(Me(dt760_197.ChiavePadreCustomColumn), dt760_197.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                Me.SetField(Me(dt760_197.ChiavePadreCustomColumn), value, dt760_197.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As System.String
            Get
                Return MyBase.GetFieldString(Me(dt760_197.ChiaveCustomColumn), dt760_197.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                Me.SetField(Me(dt760_197.ChiaveCustomColumn), value, dt760_197.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property CodEst() As System.String
            Get
                Return MyBase.GetFieldString(Me(dt760_197.CodEstColumn), dt760_197.CodEstColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                Me.SetField(Me(dt760_197.CodEstColumn), value, dt760_197.CodEstColumn.ColumnName)
            End Set
        End Property

        Public Property RipAutomatico() As System.String
            Get
                Return MyBase.GetFieldString(Me(dt760_197.RipAutomaticoColumn), dt760_197.RipAutomaticoColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                Me.SetField(Me(dt760_197.RipAutomaticoColumn), value, dt760_197.RipAutomaticoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Each Int64 column has two getters; this parameterless one always passes False as the
        ''' third GetFieldlong argument, and it is the only one that can be assigned.
        ''' </summary>
        Public Property EccImpNaz() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_197.EccImpNazColumn), dt760_197.EccImpNazColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                Me.SetField(Me(dt760_197.EccImpNazColumn), value, dt760_197.EccImpNazColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload that passes the caller's bolNegative straight to GetFieldlong, so
        ''' callers choose the flag per read; every other Int64 column follows this same pairing.
        ''' </summary>
        Public ReadOnly Property EccImpNaz(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_197.EccImpNazColumn), dt760_197.EccImpNazColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EccImpEst() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_197.EccImpEstColumn), dt760_197.EccImpEstColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                Me.SetField(Me(dt760_197.EccImpEstColumn), value, dt760_197.EccImpEstColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EccImpEst(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_197.EccImpEstColumn), dt760_197.EccImpEstColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Credito() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_197.CreditoColumn), dt760_197.CreditoColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                Me.SetField(Me(dt760_197.CreditoColumn), value, dt760_197.CreditoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Credito(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_197.CreditoColumn), dt760_197.CreditoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EccImpNazRes() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_197.EccImpNazResColumn), dt760_197.EccImpNazResColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                Me.SetField(Me(dt760_197.EccImpNazResColumn), value, dt760_197.EccImpNazResColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EccImpNazRes(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_197.EccImpNazResColumn), dt760_197.EccImpNazResColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EccImpEstRes() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_197.EccImpEstResColumn), dt760_197.EccImpEstResColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                Me.SetField(Me(dt760_197.EccImpEstResColumn), value, dt760_197.EccImpEstResColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EccImpEstRes(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_197.EccImpEstResColumn), dt760_197.EccImpEstResColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EccImpNaz_IIA() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_197.EccImpNaz_IIAColumn), dt760_197.EccImpNaz_IIAColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                Me.SetField(Me(dt760_197.EccImpNaz_IIAColumn), value, dt760_197.EccImpNaz_IIAColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EccImpNaz_IIA(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_197.EccImpNaz_IIAColumn), dt760_197.EccImpNaz_IIAColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EccImpEst_IIA() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_197.EccImpEst_IIAColumn), dt760_197.EccImpEst_IIAColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                Me.SetField(Me(dt760_197.EccImpEst_IIAColumn), value, dt760_197.EccImpEst_IIAColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EccImpEst_IIA(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_197.EccImpEst_IIAColumn), dt760_197.EccImpEst_IIAColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EccImpNaz_Acc() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_197.EccImpNaz_AccColumn), dt760_197.EccImpNaz_AccColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                Me.SetField(Me(dt760_197.EccImpNaz_AccColumn), value, dt760_197.EccImpNaz_AccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EccImpNaz_Acc(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_197.EccImpNaz_AccColumn), dt760_197.EccImpNaz_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EccImpEst_Acc() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_197.EccImpEst_AccColumn), dt760_197.EccImpEst_AccColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                Me.SetField(Me(dt760_197.EccImpEst_AccColumn), value, dt760_197.EccImpEst_AccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EccImpEst_Acc(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_197.EccImpEst_AccColumn), dt760_197.EccImpEst_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Credito_Acc() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_197.Credito_AccColumn), dt760_197.Credito_AccColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                Me.SetField(Me(dt760_197.Credito_AccColumn), value, dt760_197.Credito_AccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Credito_Acc(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_197.Credito_AccColumn), dt760_197.Credito_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EccImpNazRes_Acc() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_197.EccImpNazRes_AccColumn), dt760_197.EccImpNazRes_AccColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                Me.SetField(Me(dt760_197.EccImpNazRes_AccColumn), value, dt760_197.EccImpNazRes_AccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EccImpNazRes_Acc(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_197.EccImpNazRes_AccColumn), dt760_197.EccImpNazRes_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EccImpEstRes_Acc() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_197.EccImpEstRes_AccColumn), dt760_197.EccImpEstRes_AccColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                Me.SetField(Me(dt760_197.EccImpEstRes_AccColumn), value, dt760_197.EccImpEstRes_AccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EccImpEstRes_Acc(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_197.EccImpEstRes_AccColumn), dt760_197.EccImpEstRes_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EccImpNaz_IIA_Acc() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_197.EccImpNaz_IIA_AccColumn), dt760_197.EccImpNaz_IIA_AccColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                Me.SetField(Me(dt760_197.EccImpNaz_IIA_AccColumn), value, dt760_197.EccImpNaz_IIA_AccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EccImpNaz_IIA_Acc(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_197.EccImpNaz_IIA_AccColumn), dt760_197.EccImpNaz_IIA_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EccImpEst_IIA_Acc() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_197.EccImpEst_IIA_AccColumn), dt760_197.EccImpEst_IIA_AccColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                Me.SetField(Me(dt760_197.EccImpEst_IIA_AccColumn), value, dt760_197.EccImpEst_IIA_AccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EccImpEst_IIA_Acc(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_197.EccImpEst_IIA_AccColumn), dt760_197.EccImpEst_IIA_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Sys_NumArc is one of the five primary key columns, so changing it on an added row is
        ''' checked against the unique constraint at once and throws on a duplicate.
        ''' </summary>
        Public Property Sys_NumArc() As System.String
            Get
                Return MyBase.GetFieldString(Me(dt760_197.Sys_NumArcColumn), dt760_197.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                Me.SetField(Me(dt760_197.Sys_NumArcColumn), value, dt760_197.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Assigning this property replaces the auto-incremented number; the value must still leave
        ''' the five-column key unique, or the assignment throws a ConstraintException.
        ''' </summary>
        Public Property Sys_Identity() As System.Int32
            Get
                Return MyBase.GetFieldInt(Me(dt760_197.Sys_IdentityColumn), dt760_197.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int32)
                Me.SetField(Me(dt760_197.Sys_IdentityColumn), value, dt760_197.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' GetFieldInt receives the raw value; rows added through Add_760_197Row always hold a
        ''' value here, because the column rejects DBNull.
        ''' </summary>
        Public Property Sys_NumDic() As System.Int32
            Get
                Return MyBase.GetFieldInt(Me(dt760_197.Sys_NumDicColumn), dt760_197.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int32)
                Me.SetField(Me(dt760_197.Sys_NumDicColumn), value, dt760_197.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class
End Class
