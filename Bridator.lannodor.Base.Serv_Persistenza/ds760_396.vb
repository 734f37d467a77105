' Defines a typed data set holding one table named 760_396. The nested table class declares its 22
' columns and a six-column primary key, and the nested row class exposes each column as a
' property. Rows are created through the table's NewRowFromBuilder override, so every row the
' table makes is a _760_396Row. Each row accessor reads its column through fields cached on the
' table. Those column fields, and the data set's cached table field, are filled by InitClass when
' the set is built from scratch, or by InitVars after deserialization or cloning, and must be
' rebound whenever the table set is rebuilt.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Collections
Imports System.ComponentModel
Imports System.Diagnostics


''' <summary>
''' Serializable works with the protected (info, context) constructor so the set can be rebuilt from
''' its serialized schema and data. DebuggerStepThrough makes the debugger step over this class and
''' the nested ones.
''' </summary>
<Serializable(), _
 DebuggerStepThrough()> _
Public Class ds760_396
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    ''' <summary>
    ''' Cached reference to the single typed table, returned by the _760_396 property. It stays
    ''' Nothing when a deserialized schema has no table named 760_396.
    ''' </summary>
    Private dt760_396 As _760_396DataTable

#Region "Costructor"

    ''' <summary>
    ''' Builds the schema from code: set name, constraint enforcement on, and an empty typed table
    ''' with all of its columns.
    ''' </summary>
    Public Sub New()
        InitClass()
    End Sub

    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' The XmlSchema entry carries the schema as XML text. When it is Nothing the set is
        ' rebuilt from code instead, through the Else branch.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not (strSchema Is Nothing) Then
            Dim ds As DataSet = New DataSet()
            ' The schema is read into a separate scratch DataSet, so its tables and settings can
            ' be inspected before anything is added to this one.
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            ' If the schema has no table named 760_396, no typed table is added, and InitVars
            ' later leaves the cached table field Nothing.
            If (Not (ds.Tables("760_396")) Is Nothing) Then
            ' The typed table built here has no columns of bridator own, because that constructor skips
            ' InitClass. Bridator columns arrive only through the Merge below.
            Me.Tables.Add(New _760_396DataTable(ds.Tables("760_396")))
            End If
            ' Name and constraint enforcement come from the serialized schema, because InitClass,
            ' which would otherwise set them, does not run on this path.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add copies in every table and column the scratch set has and
            ' this set lacks. That is how the typed table added above receives its columns. The
            ' scratch set holds schema only, so no rows are merged here.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' InitVars must follow Merge. Before the merge the typed table has no columns, so
            ' binding by name would leave every column field Nothing.
            Me.InitVars()
        Else
            Me.InitClass()
        End If
        ' Reads the serialized data only after the schema is complete, so it goes into tables that
        ' already have all their columns.
        Me.GetSerializationData(info, context)
    End Sub

#End Region

#Region "Inits"

    ''' <summary>
    ''' Rebinds the cached table and bridator column fields by name. Call it whenever the table set was
    ''' rebuilt outside InitClass, such as by deserialization or Clone.
    ''' </summary>
    Friend Sub InitVars()
        ' CType needs the table named 760_396 to be of the typed class. A plain DataTable of that
        ' name would throw InvalidCastException here.
        Me.dt760_396 = CType(Me.Tables("760_396"), _760_396DataTable)
        If (Not (Me.dt760_396) Is Nothing) Then
            ' Rebinds the table's own column fields by name, since its columns may have come from
            ' Merge or Clone rather than from its InitClass.
            Me.dt760_396.InitVars()
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "ds760_396"
        Me.EnforceConstraints = True
        ' The parameterless table constructor runs its InitClass, so the table added here already
        ' carries all 22 columns and the unique constraint.
        Me.dt760_396 = New _760_396DataTable()
        Me.Tables.Add(Me.dt760_396)
    End Sub


    ''' <summary>
    ''' The schema is rebuilt either by InitClass or from the XmlSchema entry. For that reason
    ''' Tables, and Relations below, are reported as having nothing to persist.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returns the first table whose runtime type equals objtype exactly. A base type or subclass
    ''' does not match, and Nothing is returned when no table matches. For example, passing
    ''' GetType(_760_396DataTable) returns the one table this set builds.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim dt As DataTable
        For Each dt In Me.Tables
            If Object.Equals(dt.GetType, objtype) Then
                Return CType(dt, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next
        Return Nothing
    End Function

#End Region

#Region "Tabelle"

    ''' <summary>
    ''' Returns the cached field, so the result is Nothing if the set was deserialized from a schema
    ''' without the 760_396 table.
    ''' </summary>
    Public ReadOnly Property _760_396() As _760_396DataTable
        Get
            Return Me.dt760_396
        End Get
    End Property


#End Region

    Public Overrides Function Clone() As DataSet
        ' The base Clone builds a new set of this type with copied schema but no rows. Its cached
        ' table field must then be rebound to the clone's own table by name, or it would stay
        ' unset.
        Dim objNewDs As ds760_396 = CType(MyBase.Clone(), ds760_396)
        objNewDs.InitVars()
        Return objNewDs
    End Function

    ''' <summary>
    ''' Typed table whose rows are _760_396Row. Six columns form bridator primary key.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _760_396DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements IEnumerable


#Region "dcColumn"

        ''' <summary>
        ''' Column fields cached so row accessors avoid name lookups. They are filled by InitClass
        ''' when the table is built here, or by InitVars after Merge or Clone. Every row accessor
        ''' dereferences them, so a Nothing field makes that accessor throw NullReferenceException.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiavePadreMov As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcRipContab As DataColumn
        Private dcTotaleErog As DataColumn
        Private dcErogLibLettA As DataColumn
        Private dcErogLibLettB As DataColumn
        Private dcErogLibLettD As DataColumn
        Private dcErogLibLettG As DataColumn
        Private dcErogLibLettH As DataColumn
        Private dcErogLibLettO As DataColumn
        Private dcErogLibLettDed As DataColumn
        Private dcErogLibLettO_ter As DataColumn
        Private dcErogLib17bis As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

#End Region

        Friend Sub New()
            ' The table name is set before InitClass adds the columns. The data set's InitVars and
            ' Tables lookups find the table under this exact name.
            MyBase.New("760_396")
            Me.InitClass()
            ' Fixed values for properties of the base table class. The other constructor sets the
            ' same values, so a table built from code and one rebuilt by deserialization carry
            ' matching settings.
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Takes only the name of the given table, not bridator columns or rows. The caller must supply
        ''' the columns, as the data set's deserialization constructor does through Merge, and then
        ''' call InitVars.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"

        End Sub

#Region "InitClass"

        ''' <summary>
        ''' Lookups are by column name, so each name here must match the one used in InitClass.
        ''' DataColumnCollection returns Nothing for an unknown name. That leaves the field Nothing
        ''' and makes its row accessors fail.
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
            Me.dcRipContab = MyBase.Columns("RipContab")
            Me.dcTotaleErog = MyBase.Columns("TotaleErog")
            Me.dcErogLibLettA = MyBase.Columns("ErogLibLettA")
            Me.dcErogLibLettB = MyBase.Columns("ErogLibLettB")
            Me.dcErogLibLettD = MyBase.Columns("ErogLibLettD")
            Me.dcErogLibLettG = MyBase.Columns("ErogLibLettG")
            Me.dcErogLibLettH = MyBase.Columns("ErogLibLettH")
            Me.dcErogLibLettO = MyBase.Columns("ErogLibLettO")
            Me.dcErogLibLettDed = MyBase.Columns("ErogLibLettDed")
            Me.dcErogLibLettO_ter = MyBase.Columns("ErogLibLettO_ter")
            Me.dcErogLib17bis = MyBase.Columns("ErogLib17bis")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        Private Sub InitClass()

            ' String columns carry a MaxLength. Assigning a longer string, such as a two-character
            ' value to FLAG whose limit is 1, throws ArgumentException.
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)

            Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)

            Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)

            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)

            Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            ' The PK entry is only a marker stored in ExtendedProperties, and nothing in this file
            ' reads it. It is set on the four Chiave columns. The unique constraint below also
            ' includes Sys_NumArc and Sys_Identity.
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreDic)

            Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreCustom)

            Me.dcChiavePadreMov = New DataColumn("ChiavePadreMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreMov.MaxLength = 4
            Me.dcChiavePadreMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreMov)

            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)

            Me.dcRipContab = New DataColumn("RipContab", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRipContab.MaxLength = 1
            MyBase.Columns.Add(dcRipContab)

            ' Decimal columns have no default value, so a new row holds DBNull in them until
            ' assigned. The getters hand that raw value to GetFieldDec.
            Me.dcTotaleErog = New DataColumn("TotaleErog", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotaleErog)

            Me.dcErogLibLettA = New DataColumn("ErogLibLettA", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcErogLibLettA)

            Me.dcErogLibLettB = New DataColumn("ErogLibLettB", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcErogLibLettB)

            Me.dcErogLibLettD = New DataColumn("ErogLibLettD", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcErogLibLettD)

            Me.dcErogLibLettG = New DataColumn("ErogLibLettG", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcErogLibLettG)

            Me.dcErogLibLettH = New DataColumn("ErogLibLettH", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcErogLibLettH)

            Me.dcErogLibLettO = New DataColumn("ErogLibLettO", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcErogLibLettO)

            Me.dcErogLibLettDed = New DataColumn("ErogLibLettDed", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcErogLibLettDed)

            Me.dcErogLibLettO_ter = New DataColumn("ErogLibLettO_ter", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcErogLibLettO_ter)

            Me.dcErogLib17bis = New DataColumn("ErogLib17bis", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcErogLib17bis)

            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)

            ' The column disallows DBNull. It auto-increments from seed 1 by step 1, so rows
            ' receive 1, 2, 3 and so on as they are created. This keeps the six-column key
            ' distinct even when the other five parts repeat.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)

            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Not auto-filled and disallowing DBNull, so Sys_NumDic must be assigned before the
            ' row is added. Otherwise Rows.Add throws NoNullAllowedException.
            Me.dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)

            ' Passing True for isPrimaryKey also makes these six columns the table's PrimaryKey,
            ' which is what Rows.Find in FindByKey searches. It also forbids nulls in all six
            ' columns. Two rows may share the four Chiave values and Sys_NumArc if their
            ' Sys_Identity values differ, such as 1 and 2. A row repeating all six throws
            ' ConstraintException.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_396", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiavePadreMov, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, True))

        End Sub

#End Region

#Region "DBColunms"

        ''' <summary>
        ''' Each column property returns its cached field, so it yields Nothing until InitClass or
        ''' InitVars has run on this table.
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

        Public ReadOnly Property RipContabColumn() As DataColumn
            Get
                Return Me.dcRipContab
            End Get
        End Property

        Public ReadOnly Property TotaleErogColumn() As DataColumn
            Get
                Return Me.dcTotaleErog
            End Get
        End Property

        Public ReadOnly Property ErogLibLettAColumn() As DataColumn
            Get
                Return Me.dcErogLibLettA
            End Get
        End Property

        Public ReadOnly Property ErogLibLettBColumn() As DataColumn
            Get
                Return Me.dcErogLibLettB
            End Get
        End Property

        Public ReadOnly Property ErogLibLettDColumn() As DataColumn
            Get
                Return Me.dcErogLibLettD
            End Get
        End Property

        Public ReadOnly Property ErogLibLettGColumn() As DataColumn
            Get
                Return Me.dcErogLibLettG
            End Get
        End Property

        Public ReadOnly Property ErogLibLettHColumn() As DataColumn
            Get
                Return Me.dcErogLibLettH
            End Get
        End Property

        Public ReadOnly Property ErogLibLettOColumn() As DataColumn
            Get
                Return Me.dcErogLibLettO
            End Get
        End Property

        Public ReadOnly Property ErogLibLettDedColumn() As DataColumn
            Get
                Return Me.dcErogLibLettDed
            End Get
        End Property

        Public ReadOnly Property ErogLibLettO_terColumn() As DataColumn
            Get
                Return Me.dcErogLibLettO_ter
            End Get
        End Property

        Public ReadOnly Property ErogLib17bisColumn() As DataColumn
            Get
                Return Me.dcErogLib17bis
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

#End Region

        ''' <summary>
        ''' This is Rows.Count, so it also counts rows marked Deleted whose change has not yet been
        ''' accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Int32
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Indexes Rows in their stored order. An index outside 0 to Count - 1 throws
        ''' IndexOutOfRangeException. The cast always holds because NewRowFromBuilder creates every
        ''' row.
        ''' </summary>
        Default Public Overloads ReadOnly Property Item(ByVal index As Int32) As _760_396Row
            Get
                Return CType(Me.Rows(index), _760_396Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            ' The base Clone copies structure and constraints but no rows. The copy's column
            ' fields are then rebound by name so its accessors point at its own columns.
            Dim objNew As _760_396DataTable = CType(MyBase.Clone(), _760_396DataTable)
            objNew.InitVars()
            Return objNew
        End Function

        Public Function New_760_396Row() As _760_396Row
            ' NewRow returns a detached row, already of the typed class through NewRowFromBuilder.
            ' It joins the table only when passed to Add_760_396Row.
            Return CType(Me.NewRow(), _760_396Row)
        End Function

        Public Sub Remove_760_396Row(ByVal row As _760_396Row)
            ' Rows.Remove takes the row out at once rather than marking it Deleted. As a result,
            ' no pending deletion is left for later change tracking.
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_760_396Row(ByVal row As _760_396Row)
            ' Adding checks the non-null columns and the six-column unique constraint. It throws
            ' NoNullAllowedException or ConstraintException when the row breaks them.
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Enumerates Rows directly. Each item comes back as Object, and each is a _760_396Row
            ' instance.
            Return Me.Rows.GetEnumerator()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            ' The base table calls this whenever it creates a row, which is why every row here is
            ' a _760_396Row and the casts in Item and New_760_396Row succeed.
            Return New _760_396Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            ' Gives the base table the row class to use wherever it builds typed row arrays.
            Return GetType(_760_396Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiavePadreMov As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Int32) As _760_396Row
            ' Rows.Find relies on the PrimaryKey set by the constraint, so the values must follow
            ' its column order: the four Chiave strings, then Sys_NumArc, then Sys_Identity. It
            ' returns Nothing when no row matches. For example, the stored five strings with
            ' Sys_Identity 2 find only the row numbered 2.
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiavePadreMov, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_396Row)
        End Function

    End Class

    ''' <summary>
    ''' Typed row class. Each property passes the column's raw value and its name to a base helper:
    ''' GetFieldString, GetFieldDec or GetFieldInt to read, and SetField to write.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _760_396Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

#Region "dtTable"

        ''' <summary>
        ''' Held as the typed table so the cached column fields are reachable without a cast on each
        ''' access.
        ''' </summary>
        Private dt760_396 As _760_396DataTable

#End Region

        ''' <summary>
        ''' Caches the owning typed table once. All accessors go through bridator column fields.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt760_396 = CType(Me.Table, _760_396DataTable)
        End Sub

#Region "DbRow"

        Public Property FLAG() As String
            Get
                ' Me(column) reads the field's current version before the helper runs. Reading any
                ' property of a row marked Deleted therefore throws
                ' DeletedRowInaccessibleException.
                Return Me.GetFieldString(Me(Me.dt760_396.FLAGColumn), Me.dt760_396.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_396.FLAGColumn), Value, Me.dt760_396.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_396.DatVarColumn), Me.dt760_396.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_396.DatVarColumn), Value, Me.dt760_396.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_396.OraVarColumn), Me.dt760_396.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_396.OraVarColumn), Value, Me.dt760_396.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_396.FlagEditColumn), Me.dt760_396.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_396.FlagEditColumn), Value, Me.dt760_396.FlagEditColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This column is one of the six key parts. While the row is in the table, a change that
        ''' duplicates another row's full key throws ConstraintException.
        ''' </summary>
        Public Property ChiavePadreDic() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_396.ChiavePadreDicColumn), Me.dt760_396.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_396.ChiavePadreDicColumn), Value, Me.dt760_396.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_396.ChiavePadreCustomColumn), Me.dt760_396.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_396.ChiavePadreCustomColumn), Value, Me.dt760_396.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreMov() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_396.ChiavePadreMovColumn), Me.dt760_396.ChiavePadreMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_396.ChiavePadreMovColumn), Value, Me.dt760_396.ChiavePadreMovColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_396.ChiaveCustomColumn), Me.dt760_396.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_396.ChiaveCustomColumn), Value, Me.dt760_396.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property RipContab() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_396.RipContabColumn), Me.dt760_396.RipContabColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_396.RipContabColumn), Value, Me.dt760_396.RipContabColumn.ColumnName)
            End Set
        End Property

        Public Property TotaleErog() As Decimal
            Get
                ' The parameterless getter always passes False as the last GetFieldDec argument.
                ' Each decimal column repeats this pairing with a read-only overload below it.
                Return Me.GetFieldDec(Me(Me.dt760_396.TotaleErogColumn), Me.dt760_396.TotaleErogColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_396.TotaleErogColumn), Value, Me.dt760_396.TotaleErogColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This read-only overload forwards bolNegative to GetFieldDec unchanged. Values are
        ''' written only through the parameterless property.
        ''' </summary>
        Public ReadOnly Property TotaleErog(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_396.TotaleErogColumn), Me.dt760_396.TotaleErogColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ErogLibLettA() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_396.ErogLibLettAColumn), Me.dt760_396.ErogLibLettAColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_396.ErogLibLettAColumn), Value, Me.dt760_396.ErogLibLettAColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ErogLibLettA(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_396.ErogLibLettAColumn), Me.dt760_396.ErogLibLettAColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ErogLibLettB() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_396.ErogLibLettBColumn), Me.dt760_396.ErogLibLettBColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_396.ErogLibLettBColumn), Value, Me.dt760_396.ErogLibLettBColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ErogLibLettB(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_396.ErogLibLettBColumn), Me.dt760_396.ErogLibLettBColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ErogLibLettD() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_396.ErogLibLettDColumn), Me.dt760_396.ErogLibLettDColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_396.ErogLibLettDColumn), Value, Me.dt760_396.ErogLibLettDColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ErogLibLettD(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_396.ErogLibLettDColumn), Me.dt760_396.ErogLibLettDColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ErogLibLettG() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_396.ErogLibLettGColumn), Me.dt760_396.ErogLibLettGColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_396.ErogLibLettGColumn), Value, Me.dt760_396.ErogLibLettGColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ErogLibLettG(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_396.ErogLibLettGColumn), Me.dt760_396.ErogLibLettGColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ErogLibLettH() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_396.ErogLibLettHColumn), Me.dt760_396.ErogLibLettHColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_396.ErogLibLettHColumn), Value, Me.dt760_396.ErogLibLettHColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ErogLibLettH(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_396.ErogLibLettHColumn), Me.dt760_396.ErogLibLettHColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ErogLibLettO() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_396.ErogLibLettOColumn), Me.dt760_396.ErogLibLettOColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_396.ErogLibLettOColumn), Value, Me.dt760_396.ErogLibLettOColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ErogLibLettO(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_396.ErogLibLettOColumn), Me.dt760_396.ErogLibLettOColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ErogLibLettDed() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_396.ErogLibLettDedColumn), Me.dt760_396.ErogLibLettDedColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_396.ErogLibLettDedColumn), Value, Me.dt760_396.ErogLibLettDedColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ErogLibLettDed(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_396.ErogLibLettDedColumn), Me.dt760_396.ErogLibLettDedColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ErogLibLettO_ter() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_396.ErogLibLettO_terColumn), Me.dt760_396.ErogLibLettO_terColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_396.ErogLibLettO_terColumn), Value, Me.dt760_396.ErogLibLettO_terColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ErogLibLettO_ter(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_396.ErogLibLettO_terColumn), Me.dt760_396.ErogLibLettO_terColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same decimal pattern as the columns above. The value stays DBNull in the row until it is
        ''' assigned.
        ''' </summary>
        Public Property ErogLib17bis() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_396.ErogLib17bisColumn), Me.dt760_396.ErogLib17bisColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_396.ErogLib17bisColumn), Value, Me.dt760_396.ErogLib17bisColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ErogLib17bis(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_396.ErogLib17bisColumn), Me.dt760_396.ErogLib17bisColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Key part with MaxLength 3, so a value longer than three characters throws
        ''' ArgumentException. While the row is in the table, a change is also checked against the
        ''' unique constraint.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_396.Sys_NumArcColumn), Me.dt760_396.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_396.Sys_NumArcColumn), Value, Me.dt760_396.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Assigning here replaces the auto-increment number. A value already used by a row with
        ''' the same five other key parts throws ConstraintException.
        ''' </summary>
        Public Property Sys_Identity() As Int32
            Get
                Return Me.GetFieldInt(Me(Me.dt760_396.Sys_IdentityColumn), Me.dt760_396.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                Me.SetField(Me(Me.dt760_396.Sys_IdentityColumn), Value, Me.dt760_396.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This column has no default and disallows DBNull, so it must be assigned before the row
        ''' is added to the table.
        ''' </summary>
        Public Property Sys_NumDic() As Int32
            Get
                Return Me.GetFieldInt(Me(Me.dt760_396.Sys_NumDicColumn), Me.dt760_396.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                Me.SetField(Me(Me.dt760_396.Sys_NumDicColumn), Value, Me.dt760_396.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

#End Region

    End Class

End Class
