' Defines a typed ADO.NET DataSet that holds one table, 760_203, together with a typed table class
' and a typed row class. On normal construction InitClass builds the table with its columns and
' key. On deserialization the table is rebuilt from a serialized XML schema, and InitVars then
' binds the cached fields. The dataset caches its table, the table caches its 26 DataColumn
' objects, and every row property reads those cached columns through its owning table. Any path
' that creates the table without InitClass therefore has to call InitVars before rows are touched.
Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Serializable pairs with the protected constructor that takes SerializationInfo, which is the
''' entry point used to rebuild the dataset. DebuggerStepThrough makes the debugger step over this
''' code instead of into it.
''' </summary>
<Serializable()> _
<Diagnostics.DebuggerStepThrough()> _
Public Class ds760_203

    Inherits DataSetBase

    ''' <summary>
    ''' Typed reference to the single table, kept in step with Me.Tables by InitClass and InitVars.
    ''' The _760_203 property returns it. It is Nothing only when InitVars ran while no table named
    ''' "760_203" was present.
    ''' </summary>
    Private dt760_203 As _760_203DataTable

#Region " Costruttori "

    ''' <summary>
    ''' Normal construction: the base DataSet is built first, then InitClass creates the table with
    ''' its full column set and key and adds it.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. If the stream carries a schema, the dataset and table are
    ''' rebuilt from it; otherwise the default table is built by InitClass. Either way, the base
    ''' GetSerializationData then loads the serialized data into whatever tables now exist.
    ''' </summary>
    <Diagnostics.DebuggerStepThrough()> _
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, _
        ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()
        ' SerializationInfo.GetValue throws SerializationException if no "XmlSchema" entry was
        ' stored. A stored Nothing is what selects the InitClass branch below.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not strSchema Is Nothing Then
            Dim tmpDs As DataSet = New DataSet
            ' The schema text is parsed into a throwaway DataSet so that its name, constraint
            ' setting and column layout can be copied over without altering this instance's tables
            ' first.
            tmpDs.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            ' When the schema has no table of this name, no typed table is added. The merge then
            ' brings in whatever tables the schema does hold, and InitVars leaves the cached table
            ' field Nothing.
            If Not tmpDs.Tables("760_203") Is Nothing Then
                ' Uses the one-argument table constructor, which takes only the table name and
                ' builds no columns; the merge that follows is what fills them in.
                Me.Tables.Add(New _760_203DataTable(tmpDs.Tables("760_203")))
            End If
            ' Dataset name and EnforceConstraints come from the schema, not from the defaults
            ' InitClass would set, so a stream saved with constraints off is restored with
            ' constraints off.
            Me.DataSetName = tmpDs.DataSetName
            Me.EnforceConstraints = tmpDs.EnforceConstraints
            ' The table constructed above carries only a name. Merging with
            ' MissingSchemaAction.Add is what creates bridator columns. InitVars must come after this
            ' step, or the column fields stay Nothing and every row accessor fails.
            Me.Merge(tmpDs, False, System.Data.MissingSchemaAction.Add)
            InitVars()
        Else
            ' No schema in the stream: build the default table so that GetSerializationData has a
            ' fully formed table to fill.
            InitClass()
        End If
        ' Called on both branches, once the table and bridator cached references are in place.
        GetSerializationData(info, context)

    End Sub

#End Region

#Region " Accessori interni generati "

    ''' <summary>
    ''' Rebinds the cached table field by name after tables were built outside InitClass, as in
    ''' deserialization and Clone. It then has the table rebind its own column fields. If the named
    ''' table is absent, the lookup yields Nothing and the table step is skipped.
    ''' </summary>
    <Diagnostics.DebuggerStepThrough()> _
    Friend Sub InitVars()
        ' The found table must be the typed class. A plain DataTable carrying this name would make
        ' the CType throw InvalidCastException.
        dt760_203 = CType(Me.Tables("760_203"), _760_203DataTable)
        If Not (dt760_203 Is Nothing) Then
            dt760_203.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Default setup: the dataset is named "ds760_203" and constraints are enforced, so the table's
    ''' unique key is checked on every row add or key edit.
    ''' </summary>
    <Diagnostics.DebuggerStepThrough()> _
    Private Sub InitClass()
        Me.DataSetName = "ds760_203"
        Me.EnforceConstraints = True
        dt760_203 = New _760_203DataTable
        Me.Tables.Add(dt760_203)
    End Sub

    ''' <summary>
    ''' Returning False tells the base DataSet that the Tables collection need not be persisted as a
    ''' property. The table is recreated by this class's own constructors instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same for Relations; this dataset defines no relations, so there is nothing to persist.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returns the first table whose runtime type is exactly objtype, or Nothing when none matches
    ''' or the dataset is empty. The comparison uses Type.Equals, not inheritance. For example,
    ''' GetTabellaByType(GetType(_760_203DataTable)) returns the one table, while
    ''' GetTabellaByType(GetType(DataTable)) returns Nothing.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase

        Dim objtable As DataTable
        For Each objtable In Me.Tables
            If objtable.GetType.Equals(objtype) Then
                ' The DataTable is narrowed to DataTableBase on return, which holds whenever the
                ' matched type derives from DataTableBase, as _760_203DataTable does.
                Return objtable
            End If
        Next

        Return Nothing

    End Function

    ''' <summary>
    ''' Typed access to the table. It is the same object as Me.Tables("760_203") once InitClass or
    ''' InitVars has run.
    ''' </summary>
    Public ReadOnly Property _760_203() As _760_203DataTable
        Get
            Return dt760_203
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        ' The copy is built by the base class, so bridator cached table field has to be rebound to the
        ' tables the copy actually holds.
        Dim cln As ds760_203 = CType(MyBase.Clone, ds760_203)
        ' InitVars also calls the cloned table's InitVars, so the column fields of the copy are
        ' rebound in the same step.
        cln.InitVars()
        Return cln
    End Function

#End Region

#Region " TypedTableBase "

    ''' <summary>
    ''' Typed table for 760_203. It owns the 26 column definitions and exposes each one as a
    ''' read-only Column property that the row accessors read on every get and set. It also fixes a
    ''' five-column primary key that FindByKey searches, and implements IEnumerable so callers can
    ''' For Each over the table directly.
    ''' </summary>
    <Diagnostics.DebuggerStepThrough()> _
    Public Class _760_203DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Cached column references, one per column. InitClass sets them all when the table is
        ''' built here; InitVars looks them up by name when the columns came from a schema merge or
        ''' a clone.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcCalcolo As DataColumn
        Private dcValTerr As DataColumn
        Private dcImposta As DataColumn
        Private dcRate As DataColumn
        Private dcVers As DataColumn
        Private dcRata As DataColumn
        Private dcRataII As DataColumn
        Private dcRataIIInt As DataColumn
        Private dcRataIITot As DataColumn
        Private dcRataIII As DataColumn
        Private dcRataIIIInt As DataColumn
        Private dcRataIIITot As DataColumn
        Private dcGiaVersata As DataColumn
        Private dcAliquota As DataColumn
        Private dcTerrPartPoss As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        <Diagnostics.DebuggerStepThrough()> _
        Friend Sub New()
            ' Builds a complete table: the fixed name "760_203", then every column and the key
            ' through InitClass, before the inherited settings are assigned.
            MyBase.New("760_203")
            InitClass()
            ' These inherited DataTableBase settings are assigned the same fixed values in both
            ' constructors, so either construction path leaves them identical.
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0

            ProgramNs = "lannodor"
        End Sub

        <Diagnostics.DebuggerStepThrough()> _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0

            ProgramNs = "lannodor"
        End Sub

        <Diagnostics.DebuggerStepThrough()> _
        Friend Sub InitVars()
            dcFLAG = Me.Columns("FLAG")
            dcDatVar = Me.Columns("DatVar")
            dcOraVar = Me.Columns("OraVar")
            dcFlagEdit = Me.Columns("FlagEdit")
            dcChiavePadreDic = Me.Columns("ChiavePadreDic")
            dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
            dcChiaveCustom = Me.Columns("ChiaveCustom")
            dcChiaveMov = Me.Columns("ChiaveMov")
            dcCalcolo = Me.Columns("Calcolo")
            dcValTerr = Me.Columns("ValTerr")
            dcImposta = Me.Columns("Imposta")
            dcRate = Me.Columns("Rate")
            dcVers = Me.Columns("Vers")
            dcRata = Me.Columns("Rata")
            dcRataII = Me.Columns("RataII")
            dcRataIIInt = Me.Columns("RataIIInt")
            dcRataIITot = Me.Columns("RataIITot")
            dcRataIII = Me.Columns("RataIII")
            dcRataIIIInt = Me.Columns("RataIIIInt")
            dcRataIIITot = Me.Columns("RataIIITot")
            dcGiaVersata = Me.Columns("GiaVersata")
            dcAliquota = Me.Columns("Aliquota")
            dcTerrPartPoss = Me.Columns("TerrPartPoss")
            dcSys_NumArc = Me.Columns("Sys_NumArc")
            dcSys_Identity = Me.Columns("Sys_Identity")
            dcSys_NumDic = Me.Columns("Sys_NumDic")
        End Sub

        <Diagnostics.DebuggerStepThrough()> _
        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength is enforced on string columns: storing a longer string throws
            ' ArgumentException. For example, "AB" cannot go into FLAG (limit 1), and a
            ' seven-character value cannot go into DatVar (limit 6).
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
            ' The "PK" extended property is metadata for code that reads column properties;
            ' DataTable itself ignores it. Only the four Chiave columns carry it, even though
            ' Sys_NumArc is also part of the key defined below.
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
            ' Int16 column whose row setter accepts only 0 or 1.
            dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCalcolo)
            ' ValTerr, Imposta and Rata are stored as Int64, while the RataII and RataIII families
            ' below are Decimal. The row class gives each a second, flag-taking read overload.
            dcValTerr = New DataColumn("ValTerr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcValTerr)
            dcImposta = New DataColumn("Imposta", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImposta)
            dcRate = New DataColumn("Rate", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRate.MaxLength = 1
            Me.Columns.Add(dcRate)
            dcVers = New DataColumn("Vers", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVers.MaxLength = 1
            Me.Columns.Add(dcVers)
            dcRata = New DataColumn("Rata", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRata)
            dcRataII = New DataColumn("RataII", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRataII)
            dcRataIIInt = New DataColumn("RataIIInt", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRataIIInt)
            dcRataIITot = New DataColumn("RataIITot", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRataIITot)
            dcRataIII = New DataColumn("RataIII", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRataIII)
            dcRataIIIInt = New DataColumn("RataIIIInt", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRataIIIInt)
            dcRataIIITot = New DataColumn("RataIIITot", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRataIIITot)
            dcGiaVersata = New DataColumn("GiaVersata", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcGiaVersata.MaxLength = 1
            Me.Columns.Add(dcGiaVersata)
            ' Int16 column whose row setter accepts only 0, 14 or 16.
            dcAliquota = New DataColumn("Aliquota", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAliquota)
            dcTerrPartPoss = New DataColumn("TerrPartPoss", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTerrPartPoss.MaxLength = 1
            Me.Columns.Add(dcTerrPartPoss)
            ' Three-character column that is the fifth and last part of the primary key.
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(dcSys_NumArc)
            ' Auto-numbered Int32 that never allows null. With seed 1 and step 1, the first three
            ' rows created in an empty table get 1, 2 and 3. A value written explicitly replaces
            ' the generated one.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' No default and no auto-increment here, so adding a row before this column is set
            ' throws NoNullAllowedException.
            dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(dcSys_NumDic)
            ' Composite key over the four Chiave columns plus Sys_NumArc. Passing True makes it
            ' the table's primary key, which disallows nulls in those five columns and is what
            ' Rows.Find searches in FindByKey. While EnforceConstraints is on, a second row with
            ' the same five values throws ConstraintException.
            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc760_203", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_NumArc}, True))

        End Sub

        ''' <summary>
        ''' Each Column property returns its cached field with no lookup. They are all Nothing on a
        ''' table built by the one-argument constructor until InitVars has bound them.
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

        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                Return dcChiaveMov
            End Get
        End Property

        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return dcCalcolo
            End Get
        End Property

        Public ReadOnly Property ValTerrColumn() As DataColumn
            Get
                Return dcValTerr
            End Get
        End Property

        Public ReadOnly Property ImpostaColumn() As DataColumn
            Get
                Return dcImposta
            End Get
        End Property

        Public ReadOnly Property RateColumn() As DataColumn
            Get
                Return dcRate
            End Get
        End Property

        Public ReadOnly Property VersColumn() As DataColumn
            Get
                Return dcVers
            End Get
        End Property

        Public ReadOnly Property RataColumn() As DataColumn
            Get
                Return dcRata
            End Get
        End Property

        Public ReadOnly Property RataIIColumn() As DataColumn
            Get
                Return dcRataII
            End Get
        End Property

        Public ReadOnly Property RataIIIntColumn() As DataColumn
            Get
                Return dcRataIIInt
            End Get
        End Property

        Public ReadOnly Property RataIITotColumn() As DataColumn
            Get
                Return dcRataIITot
            End Get
        End Property

        Public ReadOnly Property RataIIIColumn() As DataColumn
            Get
                Return dcRataIII
            End Get
        End Property

        Public ReadOnly Property RataIIIIntColumn() As DataColumn
            Get
                Return dcRataIIIInt
            End Get
        End Property

        Public ReadOnly Property RataIIITotColumn() As DataColumn
            Get
                Return dcRataIIITot
            End Get
        End Property

        Public ReadOnly Property GiaVersataColumn() As DataColumn
            Get
                Return dcGiaVersata
            End Get
        End Property

        Public ReadOnly Property AliquotaColumn() As DataColumn
            Get
                Return dcAliquota
            End Get
        End Property

        Public ReadOnly Property TerrPartPossColumn() As DataColumn
            Get
                Return dcTerrPartPoss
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
        ''' Counts every row in the collection, including rows marked Deleted that have not yet been
        ''' accepted. Detached rows from New_760_203Row that were never added are not counted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed indexer: table(0) gives the first row as _760_203Row. An index outside 0 to
        ''' Count-1 throws IndexOutOfRangeException. The cast always succeeds because
        ''' NewRowFromBuilder creates every row as the typed class.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_203Row
            Get
                Return CType(Me.Rows(index), _760_203Row)
            End Get
        End Property

        <Diagnostics.DebuggerStepThrough()> _
        Public Overrides Function Clone() As DataTable
            ' Column fields are rebound on the copy so that bridator accessors read the copy's own
            ' columns.
            Dim cln As _760_203DataTable = CType(MyBase.Clone, _760_203DataTable)
            cln.InitVars()
            Return cln
        End Function

        <Diagnostics.DebuggerStepThrough()> _
        Public Function New_760_203Row() As _760_203Row
            Return CType(Me.NewRow, _760_203Row)
        End Function

        <Diagnostics.DebuggerStepThrough()> _
        Public Sub Remove_760_203Row(ByVal row As _760_203Row)
            Me.Rows.Remove(row)
        End Sub

        <Diagnostics.DebuggerStepThrough()> _
        Public Sub Add_760_203Row(ByVal row As _760_203Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the underlying DataRowCollection untyped; each item is a _760_203Row that
        ''' callers cast. Adding or removing rows during a For Each loop invalidates the enumerator.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        <Diagnostics.DebuggerStepThrough()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_203Row(builder)
        End Function

        <Diagnostics.DebuggerStepThrough()> _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_203Row)
        End Function

        <Diagnostics.DebuggerStepThrough()> _
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _760_203Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}), _760_203Row)
        End Function

    End Class

#End Region

#Region " TypedRowBase "

#Region " _760_203 "

    <Diagnostics.DebuggerStepThrough()> _
    Public Class _760_203Row
        Inherits DataRowBase

        ''' <summary>
        ''' Owning table, cast once so each property can reach its cached column object without a
        ''' lookup by name.
        ''' </summary>
        Private dt760_203 As _760_203DataTable

        <Diagnostics.DebuggerStepThrough()> _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The owning table is cached once at construction. Every property accessor reads bridator
            ' column fields, so they must be bound before rows are used.
            dt760_203 = CType(Me.Table, _760_203DataTable)
        End Sub

        Public Property FLAG() As String
            <Diagnostics.DebuggerStepThrough()> _
            Get
                Return GetFieldString(Me(dt760_203.FLAGColumn), dt760_203.FLAGColumn.ColumnName)
            End Get
            <Diagnostics.DebuggerStepThrough()> _
            Set(ByVal Value As String)
                SetField(Me(dt760_203.FLAGColumn), Value, dt760_203.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            <Diagnostics.DebuggerStepThrough()> _
            Get
                Return GetFieldString(Me(dt760_203.DatVarColumn), dt760_203.DatVarColumn.ColumnName)
            End Get
            <Diagnostics.DebuggerStepThrough()> _
            Set(ByVal Value As String)
                SetField(Me(dt760_203.DatVarColumn), Value, dt760_203.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            <Diagnostics.DebuggerStepThrough()> _
            Get
                Return GetFieldString(Me(dt760_203.OraVarColumn), dt760_203.OraVarColumn.ColumnName)
            End Get
            <Diagnostics.DebuggerStepThrough()> _
            Set(ByVal Value As String)
                SetField(Me(dt760_203.OraVarColumn), Value, dt760_203.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            <Diagnostics.DebuggerStepThrough()> _
            Get
                Return GetFieldString(Me(dt760_203.FlagEditColumn), dt760_203.FlagEditColumn.ColumnName)
            End Get
            <Diagnostics.DebuggerStepThrough()> _
            Set(ByVal Value As String)
                SetField(Me(dt760_203.FlagEditColumn), Value, dt760_203.FlagEditColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Key column. With constraints enforced, changing it on an added row so that the
        ''' five-column key collides with another row throws ConstraintException.
        ''' </summary>
        Public Property ChiavePadreDic() As String
            <Diagnostics.DebuggerStepThrough()> _
            Get
                Return GetFieldString(Me(dt760_203.ChiavePadreDicColumn), dt760_203.ChiavePadreDicColumn.ColumnName)
            End Get
            <Diagnostics.DebuggerStepThrough()> _
            Set(ByVal Value As String)
                SetField(Me(dt760_203.ChiavePadreDicColumn), Value, dt760_203.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            <Diagnostics.DebuggerStepThrough()> _
            Get
                Return GetFieldString(Me(dt760_203.ChiavePadreCustomColumn), dt760_203.ChiavePadreCustomColumn.ColumnName)
            End Get
            <Diagnostics.DebuggerStepThrough()> _
            Set(ByVal Value As String)
                SetField(Me(dt760_203.ChiavePadreCustomColumn), Value, dt760_203.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            <Diagnostics.DebuggerStepThrough()> _
            Get
                Return GetFieldString(Me(dt760_203.ChiaveCustomColumn), dt760_203.ChiaveCustomColumn.ColumnName)
            End Get
            <Diagnostics.DebuggerStepThrough()> _
            Set(ByVal Value As String)
                SetField(Me(dt760_203.ChiaveCustomColumn), Value, dt760_203.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As String
            <Diagnostics.DebuggerStepThrough()> _
            Get
                Return GetFieldString(Me(dt760_203.ChiaveMovColumn), dt760_203.ChiaveMovColumn.ColumnName)
            End Get
            <Diagnostics.DebuggerStepThrough()> _
            Set(ByVal Value As String)
                SetField(Me(dt760_203.ChiaveMovColumn), Value, dt760_203.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        Public Property Calcolo() As Short
            <Diagnostics.DebuggerStepThrough()> _
            Get
                Return GetFieldShort(Me(dt760_203.CalcoloColumn), dt760_203.CalcoloColumn.ColumnName)

            End Get
            <Diagnostics.DebuggerStepThrough()> _
            Set(ByVal Value As Short)
                ' Calcolo is checked against the allowed list "0|1". A rejected value shows a
                ' message box and returns without writing, so the column keeps bridator previous value
                ' and the caller gets no exception.
                If Not "0|1".Contains(Value.ToString) Then
                    ' The test is a substring search in "0|1", but a Short's text can only match
                    ' "0" or "1". For example, 10 gives "10", which is not found, so it lands
                    ' here.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 760_203", Value.ToString))
                Else
                    SetField(Me(dt760_203.CalcoloColumn), Value, dt760_203.CalcoloColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' The plain getter is the flag-taking read with bolNegative set to False; the overload
        ''' below lets the caller choose the flag.
        ''' </summary>
        Public Property ValTerr() As Long
            <Diagnostics.DebuggerStepThrough()> _
            Get
                Return GetFieldlong(Me(dt760_203.ValTerrColumn), dt760_203.ValTerrColumn.ColumnName, False)
            End Get
            <Diagnostics.DebuggerStepThrough()> _
            Set(ByVal Value As Long)
                SetField(Me(dt760_203.ValTerrColumn), Value, dt760_203.ValTerrColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload selected by passing an argument, as in row.ValTerr(True). The flag is
        ''' forwarded unchanged to GetFieldlong. Imposta and Rata follow the same pattern.
        ''' </summary>
        Public ReadOnly Property ValTerr(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_203.ValTerrColumn), dt760_203.ValTerrColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Imposta() As Long
            <Diagnostics.DebuggerStepThrough()> _
            Get
                Return GetFieldlong(Me(dt760_203.ImpostaColumn), dt760_203.ImpostaColumn.ColumnName, False)
            End Get
            <Diagnostics.DebuggerStepThrough()> _
            Set(ByVal Value As Long)
                SetField(Me(dt760_203.ImpostaColumn), Value, dt760_203.ImpostaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Imposta(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_203.ImpostaColumn), dt760_203.ImpostaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Rate() As String
            <Diagnostics.DebuggerStepThrough()> _
            Get
                Return GetFieldString(Me(dt760_203.RateColumn), dt760_203.RateColumn.ColumnName)
            End Get
            <Diagnostics.DebuggerStepThrough()> _
            Set(ByVal Value As String)
                SetField(Me(dt760_203.RateColumn), Value, dt760_203.RateColumn.ColumnName)
            End Set
        End Property

        Public Property Vers() As String
            <Diagnostics.DebuggerStepThrough()> _
            Get
                Return GetFieldString(Me(dt760_203.VersColumn), dt760_203.VersColumn.ColumnName)
            End Get
            <Diagnostics.DebuggerStepThrough()> _
            Set(ByVal Value As String)
                SetField(Me(dt760_203.VersColumn), Value, dt760_203.VersColumn.ColumnName)
            End Set
        End Property

        Public Property Rata() As Long
            <Diagnostics.DebuggerStepThrough()> _
            Get
                Return GetFieldlong(Me(dt760_203.RataColumn), dt760_203.RataColumn.ColumnName, False)
            End Get
            <Diagnostics.DebuggerStepThrough()> _
            Set(ByVal Value As Long)
                SetField(Me(dt760_203.RataColumn), Value, dt760_203.RataColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Rata(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_203.RataColumn), dt760_203.RataColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' RataII and the amounts after it are Decimal, read through GetFieldDec with the same
        ''' False-or-flag pattern as the Long columns.
        ''' </summary>
        Public Property RataII() As Decimal
            <Diagnostics.DebuggerStepThrough()> _
            Get
                Return GetFieldDec(Me(dt760_203.RataIIColumn), dt760_203.RataIIColumn.ColumnName, False)
            End Get
            <Diagnostics.DebuggerStepThrough()> _
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_203.RataIIColumn), Value, dt760_203.RataIIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RataII(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_203.RataIIColumn), dt760_203.RataIIColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RataIIInt() As Decimal
            <Diagnostics.DebuggerStepThrough()> _
            Get
                Return GetFieldDec(Me(dt760_203.RataIIIntColumn), dt760_203.RataIIIntColumn.ColumnName, False)
            End Get
            <Diagnostics.DebuggerStepThrough()> _
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_203.RataIIIntColumn), Value, dt760_203.RataIIIntColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RataIIInt(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_203.RataIIIntColumn), dt760_203.RataIIIntColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RataIITot() As Decimal
            <Diagnostics.DebuggerStepThrough()> _
            Get
                Return GetFieldDec(Me(dt760_203.RataIITotColumn), dt760_203.RataIITotColumn.ColumnName, False)
            End Get
            <Diagnostics.DebuggerStepThrough()> _
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_203.RataIITotColumn), Value, dt760_203.RataIITotColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RataIITot(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_203.RataIITotColumn), dt760_203.RataIITotColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RataIII() As Decimal
            <Diagnostics.DebuggerStepThrough()> _
            Get
                Return GetFieldDec(Me(dt760_203.RataIIIColumn), dt760_203.RataIIIColumn.ColumnName, False)
            End Get
            <Diagnostics.DebuggerStepThrough()> _
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_203.RataIIIColumn), Value, dt760_203.RataIIIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RataIII(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_203.RataIIIColumn), dt760_203.RataIIIColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RataIIIInt() As Decimal
            <Diagnostics.DebuggerStepThrough()> _
            Get
                Return GetFieldDec(Me(dt760_203.RataIIIIntColumn), dt760_203.RataIIIIntColumn.ColumnName, False)
            End Get
            <Diagnostics.DebuggerStepThrough()> _
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_203.RataIIIIntColumn), Value, dt760_203.RataIIIIntColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RataIIIInt(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_203.RataIIIIntColumn), dt760_203.RataIIIIntColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RataIIITot() As Decimal
            <Diagnostics.DebuggerStepThrough()> _
            Get
                Return GetFieldDec(Me(dt760_203.RataIIITotColumn), dt760_203.RataIIITotColumn.ColumnName, False)
            End Get
            <Diagnostics.DebuggerStepThrough()> _
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_203.RataIIITotColumn), Value, dt760_203.RataIIITotColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RataIIITot(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_203.RataIIITotColumn), dt760_203.RataIIITotColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property GiaVersata() As String
            <Diagnostics.DebuggerStepThrough()> _
            Get
                Return GetFieldString(Me(dt760_203.GiaVersataColumn), dt760_203.GiaVersataColumn.ColumnName)
            End Get
            <Diagnostics.DebuggerStepThrough()> _
            Set(ByVal Value As String)
                SetField(Me(dt760_203.GiaVersataColumn), Value, dt760_203.GiaVersataColumn.ColumnName)
            End Set
        End Property

        Public Property Aliquota() As Short
            <Diagnostics.DebuggerStepThrough()> _
            Get
                Return GetFieldShort(Me(dt760_203.AliquotaColumn), dt760_203.AliquotaColumn.ColumnName)

            End Get
            <Diagnostics.DebuggerStepThrough()> _
            Set(ByVal Value As Short)
                ' Unlike the substring test in Calcolo, the list is split on "|" and matched as
                ' whole entries. So 14 passes, while 1 and 4 are rejected even though they occur
                ' inside "14".
                If Not "0|14|16".Split("|"c).Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Aliquota della tabella 760_203", Value.ToString))
                Else
                    SetField(Me(dt760_203.AliquotaColumn), Value, dt760_203.AliquotaColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property TerrPartPoss() As String
            <Diagnostics.DebuggerStepThrough()> _
            Get
                Return GetFieldString(Me(dt760_203.TerrPartPossColumn), dt760_203.TerrPartPossColumn.ColumnName)
            End Get
            <Diagnostics.DebuggerStepThrough()> _
            Set(ByVal Value As String)
                SetField(Me(dt760_203.TerrPartPossColumn), Value, dt760_203.TerrPartPossColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Fifth key column, at most three characters, passed last to FindByKey.
        ''' </summary>
        Public Property Sys_NumArc() As String
            <Diagnostics.DebuggerStepThrough()> _
            Get
                Return GetFieldString(Me(dt760_203.Sys_NumArcColumn), dt760_203.Sys_NumArcColumn.ColumnName)
            End Get
            <Diagnostics.DebuggerStepThrough()> _
            Set(ByVal Value As String)
                SetField(Me(dt760_203.Sys_NumArcColumn), Value, dt760_203.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Normally filled by the column's auto-increment when the row is created. Setting it here
        ''' overwrites the generated number; the column is not part of the unique key.
        ''' </summary>
        Public Property Sys_Identity() As Int32
            <Diagnostics.DebuggerStepThrough()> _
            Get
                Return GetFieldInt(Me(dt760_203.Sys_IdentityColumn), dt760_203.Sys_IdentityColumn.ColumnName)
            End Get
            <Diagnostics.DebuggerStepThrough()> _
            Set(ByVal Value As Int32)
                SetField(Me(dt760_203.Sys_IdentityColumn), Value, dt760_203.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Must be assigned before the row is added, because the column disallows nulls and has no
        ''' default.
        ''' </summary>
        Public Property Sys_NumDic() As Int32
            <Diagnostics.DebuggerStepThrough()> _
            Get
                Return GetFieldInt(Me(dt760_203.Sys_NumDicColumn), dt760_203.Sys_NumDicColumn.ColumnName)
            End Get
            <Diagnostics.DebuggerStepThrough()> _
            Set(ByVal Value As Int32)
                SetField(Me(dt760_203.Sys_NumDicColumn), Value, dt760_203.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

#End Region

#End Region

End Class
