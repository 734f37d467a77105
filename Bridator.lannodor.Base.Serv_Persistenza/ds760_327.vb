' Defines a typed ADO.NET dataset with one table, named 760_327, whose eighteen columns,
' five-column primary key and base-class settings are built in code. The dataset creates that
' table in InitClass and keeps it in a field. After deserialization or Clone rebuilds the tables,
' InitVars points the field back at the table, and the table's own InitVars does the same for its
' column fields. The table makes every row it creates a _760_327Row through NewRowFromBuilder, and
' each row property passes the column's value and name to helpers in the row base class. Option
' Strict Off lets GetTabellaByType return a plain DataTable as DataTableBase without an explicit
' cast.
Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization
Imports System.Xml
Imports System.IO
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' DebuggerStepThrough makes the debugger step over this class and its nested classes.
''' Serializable, together with the protected constructor below, lets the dataset travel through
''' binary or remoting serialization.
''' </summary>
<Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_327
    Inherits DataSetBase
    ''' <summary>
    ''' Holds the single typed table. InitClass sets it, and InitVars sets it again after the Tables
    ''' collection has been rebuilt by another path.
    ''' </summary>
    Private dt760_327 As _760_327DataTable


    ''' <summary>
    ''' The normal construction path: the base constructor runs first, then InitClass builds the
    ''' name, constraint setting and table.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. If the serialized data carries an XmlSchema string, the table
    ''' is rebuilt from that schema. Otherwise the dataset builds its default shape, and the stored
    ''' data is read into it in both cases.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        Dim xmlSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)

        ' A missing schema string takes the Else branch, so the result has the same shape as a
        ' dataset made with New.
        If Not (xmlSchema Is Nothing) Then
            Dim ds As DataSet = New DataSet()

            ' The schema is read into a throwaway untyped DataSet, which is used only to copy its
            ' name, settings and table layout.
            ds.ReadXmlSchema(New XmlTextReader(New StringReader(xmlSchema)))

            ' The typed table is added only when the schema contains a table with this exact name,
            ' so a schema without it leaves the table out.
            If (Not (ds.Tables("760_327")) Is Nothing) Then
                ' This constructor copies only the table name and builds no columns. The columns
                ' arrive through the Merge below.
                Me.Tables.Add(New _760_327DataTable(ds.Tables("760_327")))
            End If

            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add copies the columns and constraints from the schema into the
            ' empty typed table. Passing False for preserveChanges lets the incoming values win.
            Me.Merge(ds, False, MissingSchemaAction.Add)
            ' The column fields are still Nothing at this point, so they must be bound after Merge
            ' has created the columns.
            InitVars()
        Else
            InitClass()
        End If

        ' Loads the serialized row data into the tables now in place, so the schema must be
        ' settled before this call.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the cached table field by name. If no table named 760_327 exists, the field stays
    ''' Nothing and the table's InitVars is skipped.
    ''' </summary>
    Friend Sub InitVars()
        dt760_327 = CType(Me.Tables("760_327"), _760_327DataTable)

        If Not (dt760_327 Is Nothing) Then
            dt760_327.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Builds the default shape. It runs only when the schema is not being restored from a
    ''' serialized stream.
    ''' </summary>
    Private Sub InitClass()
        DataSetName = "ds760_327"
        ' With EnforceConstraints on, the unique key on the table is checked on every add or
        ' change, not deferred.
        EnforceConstraints = True

        dt760_327 = New _760_327DataTable()
        Me.Tables.Add(dt760_327)
    End Sub

    ''' <summary>
    ''' Returning False keeps designer serialization from writing out Tables, because InitClass
    ''' rebuilds them whenever an instance is created.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same reason as for Tables: the relations are not written out for persistence.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Scans the tables in order and returns the first one whose runtime type is exactly objtype. A
    ''' subclass of objtype does not match, and no match returns Nothing.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim dt As DataTable

        For Each dt In Tables
            If dt.GetType().Equals(objtype) Then
                Return dt
            End If
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _760_327() As _760_327DataTable
        Get
            Return Me.dt760_327
        End Get
    End Property
    ''' <summary>
    ''' The base Clone copies the schema into a new instance of this type. InitVars then points the
    ''' cached field at the clone's own table, so _760_327 on the clone returns the clone's table.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As ds760_327 = CType(MyBase.Clone, ds760_327)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Typed table for 760_327. It creates its columns and five-column key in InitClass, keeps each
    ''' column in a field for fast access by the rows, and creates rows as _760_327Row.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Public Class _760_327DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Column fields are set either by InitClass or by InitVars. Every row property reads its
        ''' column through these fields.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcUtili As DataColumn
        Private dcUtiliCorr As DataColumn
        Private dcAttribuzioneEsPrec As DataColumn
        Private dcAttribuzione As DataColumn
        Private dcAcqSoc As DataColumn
        Private dcAcqAzi As DataColumn
        Private dcRidAntiElu As DataColumn
        Private dcForzaQuadro As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Builds the columns itself, then fills in the base-class settings used by DataTableBase:
        ''' database name, year, empty schema, update order 0 and program namespace.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_327")
            Me.InitClass()
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Used when the layout comes from a deserialized schema. It takes only the name and adds
        ''' no columns, but sets the same base-class settings as the parameterless constructor, so
        ''' both paths carry the same settings.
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
        ''' Looks up each column by name. DataColumnCollection returns Nothing for a missing name,
        ''' so a schema without a column leaves that field Nothing. Call this only after the columns
        ''' exist.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcUtili = MyBase.Columns("Utili")
            Me.dcUtiliCorr = MyBase.Columns("UtiliCorr")
            Me.dcAttribuzioneEsPrec = MyBase.Columns("AttribuzioneEsPrec")
            Me.dcAttribuzione = MyBase.Columns("Attribuzione")
            Me.dcAcqSoc = MyBase.Columns("AcqSoc")
            Me.dcAcqAzi = MyBase.Columns("AcqAzi")
            Me.dcRidAntiElu = MyBase.Columns("RidAntiElu")
            Me.dcForzaQuadro = MyBase.Columns("ForzaQuadro")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Creates the eighteen columns in a fixed order, then adds the unique constraint over five
        ''' of them. The constraint must come last because it refers to column objects that must
        ''' already be in the table.
        ''' </summary>
        Private Sub InitClass()
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' String columns enforce MaxLength when a value is assigned. FLAG takes one character,
            ' so assigning "AB" throws.
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' A value longer than 6 characters is rejected: "1234567" fails, while "123456" fits.
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)
            Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            ' The "PK" extended property is a marker for code that reads column metadata. Only the
            ' three Chiave columns carry it, even though the primary key below also includes
            ' Sys_NumArc and Sys_Identity.
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreDic)
            Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreCustom)
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            ' The numeric columns from Utili to RidAntiElu are Int64 with no MaxLength and allow
            ' DBNull.
            Me.dcUtili = New DataColumn("Utili", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcUtili)
            Me.dcUtiliCorr = New DataColumn("UtiliCorr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcUtiliCorr)
            Me.dcAttribuzioneEsPrec = New DataColumn("AttribuzioneEsPrec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAttribuzioneEsPrec)
            Me.dcAttribuzione = New DataColumn("Attribuzione", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAttribuzione)
            Me.dcAcqSoc = New DataColumn("AcqSoc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAcqSoc)
            Me.dcAcqAzi = New DataColumn("AcqAzi", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAcqAzi)
            Me.dcRidAntiElu = New DataColumn("RidAntiElu", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcRidAntiElu)
            Me.dcForzaQuadro = New DataColumn("ForzaQuadro", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcForzaQuadro.MaxLength = 1
            MyBase.Columns.Add(Me.dcForzaQuadro)
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)
            ' Sys_Identity numbers rows on its own. In an empty table, the first NewRow gets 1,
            ' the next 2, and so on, and the column cannot be null.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            ' Sys_NumDic has no default and does not allow DBNull, so it must be set before the
            ' row is added, or Rows.Add throws.
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(Me.dcSys_NumDic)
            ' Passing True for isPrimaryKey makes these five columns the table's PrimaryKey, in
            ' this order. That order is what Rows.Find and FindByKey use, and ADO.NET also turns
            ' off AllowDBNull on each of the five columns. Because Sys_Identity is in the key, two
            ' rows with equal Chiave and Sys_NumArc values are still distinct.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_327", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, True))
        End Sub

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

        Public ReadOnly Property UtiliColumn() As DataColumn
            Get
                Return Me.dcUtili
            End Get
        End Property

        Public ReadOnly Property UtiliCorrColumn() As DataColumn
            Get
                Return Me.dcUtiliCorr
            End Get
        End Property

        Public ReadOnly Property AttribuzioneEsPrecColumn() As DataColumn
            Get
                Return Me.dcAttribuzioneEsPrec
            End Get
        End Property

        Public ReadOnly Property AttribuzioneColumn() As DataColumn
            Get
                Return Me.dcAttribuzione
            End Get
        End Property

        Public ReadOnly Property AcqSocColumn() As DataColumn
            Get
                Return Me.dcAcqSoc
            End Get
        End Property

        Public ReadOnly Property AcqAziColumn() As DataColumn
            Get
                Return Me.dcAcqAzi
            End Get
        End Property

        Public ReadOnly Property RidAntiEluColumn() As DataColumn
            Get
                Return Me.dcRidAntiElu
            End Get
        End Property

        Public ReadOnly Property ForzaQuadroColumn() As DataColumn
            Get
                Return Me.dcForzaQuadro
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
        ''' Counts every row in the Rows collection, including rows marked Deleted that are not yet
        ''' accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed access by position. An index outside 0 to Count - 1 throws, as Rows(index) does.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_327Row
            Get
                Return CType(Me.Rows(index), _760_327Row)
            End Get
        End Property

        ''' <summary>
        ''' The base Clone copies the schema into a new table of this type. InitVars then binds the
        ''' column fields to the clone's own columns.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As _760_327DataTable = CType(MyBase.Clone, _760_327DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the result is a detached _760_327Row that
        ''' already has its Sys_Identity value. It joins the table only after Add_760_327Row.
        ''' </summary>
        Public Function New_760_327Row() As _760_327Row
            Return CType(Me.NewRow(), _760_327Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out at once instead of marking it Deleted, so the removal does
        ''' not show up as a change in GetChanges.
        ''' </summary>
        Public Sub Remove_760_327Row(ByVal row As _760_327Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding the row triggers the null check on non-null columns and the five-column unique
        ''' check, and a violation throws.
        ''' </summary>
        Public Sub Add_760_327Row(ByVal row As _760_327Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the Rows collection as Object items, including Deleted rows, so callers must
        ''' cast to _760_327Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' DataTable calls this each time it builds a row, for NewRow and for loading or merging,
        ''' so every row in this table is a _760_327Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_327Row(builder)
        End Function

        ''' <summary>
        ''' Tells DataTable which row type it holds, to match NewRowFromBuilder.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_327Row)
        End Function

        ''' <summary>
        ''' The arguments follow the primary key order set in InitClass. Find returns Nothing when
        ''' no row matches all five values.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_327Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_327Row)
        End Function

    End Class

    ''' <summary>
    ''' Typed row. Each property reads and writes bridator column by name through the row base helpers.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Public Class _760_327Row
        Inherits DataRowBase
        ''' <summary>
        ''' Every property goes through this reference, so a row only works inside a
        ''' _760_327DataTable.
        ''' </summary>
        Private dt760_327 As _760_327DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The typed table is cached once, when the row is built. Every property reads bridator
            ' column through it.
            Me.dt760_327 = CType(Me.Table, _760_327DataTable)
        End Sub

        ''' <summary>
        ''' Each getter reads the current value with Me(column) and then passes it to the base
        ''' helper. Reading any property of a Deleted row therefore throws before the helper runs.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_327.FLAGColumn), Me.dt760_327.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Setters pass the current value, the new value and the column name to SetField.
                ' MaxLength and the key constraint still apply when the value reaches the column.
                Me.SetField(Me(Me.dt760_327.FLAGColumn), value, Me.dt760_327.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_327.DatVarColumn), Me.dt760_327.DatVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_327.DatVarColumn), value, Me.dt760_327.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_327.OraVarColumn), Me.dt760_327.OraVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_327.OraVarColumn), value, Me.dt760_327.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_327.FlagEditColumn), Me.dt760_327.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_327.FlagEditColumn), value, Me.dt760_327.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_327.ChiavePadreDicColumn), Me.dt760_327.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_327.ChiavePadreDicColumn), value, Me.dt760_327.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_327.ChiavePadreCustomColumn), Me.dt760_327.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_327.ChiavePadreCustomColumn), value, Me.dt760_327.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_327.ChiaveCustomColumn), Me.dt760_327.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_327.ChiaveCustomColumn), value, Me.dt760_327.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The plain Int64 getters call GetFieldlong with False. The overload that takes
        ''' bolNegative below forwards the caller's flag instead.
        ''' </summary>
        Public Property Utili() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_327.UtiliColumn), Me.dt760_327.UtiliColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_327.UtiliColumn), value, Me.dt760_327.UtiliColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overload of Utili that passes the caller's bolNegative to GetFieldlong. It is read-only,
        ''' so writes go through the plain property.
        ''' </summary>
        Public ReadOnly Property Utili(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_327.UtiliColumn), Me.dt760_327.UtiliColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property UtiliCorr() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_327.UtiliCorrColumn), Me.dt760_327.UtiliCorrColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_327.UtiliCorrColumn), value, Me.dt760_327.UtiliCorrColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Same pattern as Utili: the caller's flag goes to GetFieldlong, and writes use the plain
        ''' property.
        ''' </summary>
        Public ReadOnly Property UtiliCorr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_327.UtiliCorrColumn), Me.dt760_327.UtiliCorrColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AttribuzioneEsPrec() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_327.AttribuzioneEsPrecColumn), Me.dt760_327.AttribuzioneEsPrecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_327.AttribuzioneEsPrecColumn), value, Me.dt760_327.AttribuzioneEsPrecColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AttribuzioneEsPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_327.AttribuzioneEsPrecColumn), Me.dt760_327.AttribuzioneEsPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Attribuzione() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_327.AttribuzioneColumn), Me.dt760_327.AttribuzioneColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_327.AttribuzioneColumn), value, Me.dt760_327.AttribuzioneColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Attribuzione(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_327.AttribuzioneColumn), Me.dt760_327.AttribuzioneColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AcqSoc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_327.AcqSocColumn), Me.dt760_327.AcqSocColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_327.AcqSocColumn), value, Me.dt760_327.AcqSocColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AcqSoc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_327.AcqSocColumn), Me.dt760_327.AcqSocColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AcqAzi() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_327.AcqAziColumn), Me.dt760_327.AcqAziColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_327.AcqAziColumn), value, Me.dt760_327.AcqAziColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AcqAzi(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_327.AcqAziColumn), Me.dt760_327.AcqAziColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RidAntiElu() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_327.RidAntiEluColumn), Me.dt760_327.RidAntiEluColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_327.RidAntiEluColumn), value, Me.dt760_327.RidAntiEluColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RidAntiElu(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_327.RidAntiEluColumn), Me.dt760_327.RidAntiEluColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Backed by a one-character column, so setting more than one character throws.
        ''' </summary>
        Public Property ForzaQuadro() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_327.ForzaQuadroColumn), Me.dt760_327.ForzaQuadroColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_327.ForzaQuadroColumn), value, Me.dt760_327.ForzaQuadroColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Part of the primary key but without the "PK" marker. It holds at most three characters.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_327.Sys_NumArcColumn), Me.dt760_327.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_327.Sys_NumArcColumn), value, Me.dt760_327.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Writing this property replaces the auto-increment value. A value that is already used
        ''' together with the other four key columns throws on the unique check.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt760_327.Sys_IdentityColumn), Me.dt760_327.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                Me.SetField(Me(Me.dt760_327.Sys_IdentityColumn), value, Me.dt760_327.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Cannot be null. Set it before the row is added with Add_760_327Row.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt760_327.Sys_NumDicColumn), Me.dt760_327.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                Me.SetField(Me(Me.dt760_327.Sys_NumDicColumn), value, Me.dt760_327.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class
End Class
