' Defines a strongly typed DataSet holding one table whose eighteen columns, types, length limits
' and five-column primary key are built in code, plus a row class that exposes each column as a
' typed property. A new instance gets its schema from the DataSet's InitClass, which creates the
' table, and the table's own InitClass adds the columns and key. A deserialized instance instead
' reads an XML schema string, merges it into a freshly added typed table and then calls InitVars
' to re-point the cached table and column fields by name. Row properties read the column objects
' cached on their table, so those fields must be bound before any row is used.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' DebuggerStepThrough makes the debugger step over this code, and Serializable allows formatter
''' serialization, which reaches the protected constructor below.
''' </summary>
<System.Diagnostics.DebuggerStepThrough(), _
Serializable()> _
Public Class ds760_182
    Inherits DataSetBase

#Region " Data Member "
    ''' <summary>
    ''' Holds the only typed table. InitClass or InitVars sets it, and the _760_182 property returns
    ''' it. It stays Nothing when no table of that name is present.
    ''' </summary>
    Private dt760_182 As _760_182DataTable
#End Region

#Region " Public Routine "
    ''' <summary>
    ''' Builds the schema from code, so a new instance starts with the table and its columns and
    ''' constraints but no rows.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

#End Region

#Region " Serialization "
    ''' <summary>
    ''' Rebuilds the instance from serialization data. The schema has to be in place before
    ''' GetSerializationData loads the data, so every step below comes before that call.
    ''' </summary>
    Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
        MyBase.New()

        'LOAD SCHEMA
        Dim mstrXmlSchema As String

        ' GetValue throws if the "XmlSchema" entry is missing entirely, while a null entry falls
        ' to the Else branch and gets the schema from code.
        mstrXmlSchema = CStr(info.GetValue("XmlSchema", GetType(String)))

        If Not mstrXmlSchema Is Nothing Then
            Dim ds As New Data.DataSet
            ' ReadXmlSchema loads structure only, so this scratch DataSet carries columns and
            ' constraints but no rows.
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New IO.StringReader(mstrXmlSchema)))

            ' Adding the typed table before the merge lets Merge match it by name and fill it with
            ' columns. Without it, Merge would add a plain DataTable, and the cast in InitVars
            ' would fail.
            If Not ds.Tables("760_182") Is Nothing Then
                Me.Tables.Add(New _760_182DataTable(ds.Tables("760_182")))
            End If

            ' The name and the constraint setting are copied before the merge, so the merged
            ' schema is checked under the same enforcement setting as the source.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' The typed table built from the scratch table has no columns yet.
            ' MissingSchemaAction.Add is what brings the columns and constraints across into it.
            Me.Merge(ds, False, Data.MissingSchemaAction.Add)

            ' Called only after the merge, because the columns InitVars looks up by name exist
            ' only from this point.
            InitVars()
        Else
            InitClass()
        End If
        ' Loads the serialized data into the schema just rebuilt. Called earlier, there would be
        ' no columns to receive it.
        Me.GetSerializationData(info, context)
    End Sub

#End Region

#Region " Private Routine "

    ''' <summary>
    ''' Re-points the cached table field by name, then lets the table re-point its column fields.
    ''' Clone and the deserialization constructor both depend on this.
    ''' </summary>
    Friend Sub InitVars()
        dt760_182 = CType(Me.Tables("760_182"), _760_182DataTable)
        ' Guarded so a DataSet without the table leaves the field Nothing instead of throwing.
        If Not dt760_182 Is Nothing Then dt760_182.InitVars()
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "ds760_182"
        ' With constraints enforced, adding a row that repeats an existing five-column key throws
        ' at once instead of when constraints are next checked.
        Me.EnforceConstraints = True

        dt760_182 = New _760_182DataTable()
        Me.Tables.Add(dt760_182)
    End Sub

    ''' <summary>
    ''' Returning False keeps the Tables collection from being persisted as a property. Tables come
    ''' back through InitClass or through the schema-based constructor.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same as ShouldSerializeTables, for the Relations collection. This DataSet defines no
    ''' relations in code.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returns the first table whose runtime type is exactly objtype. Subclasses do not match, and
    ''' the result is Nothing when no table matches. For example, GetType(_760_182DataTable) returns
    ''' the single table held here.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim objtab As Data.DataTable
        For Each objtab In Me.Tables
            If Object.Equals(objtab.GetType, objtype) Then
                ' If objtype matches but does not derive from DataTableBase, this cast throws
                ' InvalidCastException.
                Return CType(objtab, DataTableBase)
            End If
        Next
        Return Nothing
    End Function

#End Region

#Region " DataTable Public Property "

    ''' <summary>
    ''' Can be Nothing on a deserialized instance whose schema lacked the table.
    ''' </summary>
    Public ReadOnly Property _760_182() As _760_182DataTable
        Get
            Return dt760_182
        End Get
    End Property

#End Region

    ''' <summary>
    ''' The cloned DataSet holds its own copies of the tables, so InitVars is needed to bind the
    ''' clone's cached fields to those copies instead of leaving them on objects the clone does not
    ''' use.
    ''' </summary>
    Public Overrides Function Clone() As Data.DataSet
        Dim cln As ds760_182 = CType(MyBase.Clone, ds760_182)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Typed table over DataTableBase. IEnumerable lets callers write For Each directly over the
    ''' table and get its rows.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_182DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Column objects are cached here so each row property avoids a name lookup. InitClass sets
        ''' them on the code path and InitVars sets them on the clone and deserialization paths.
        ''' </summary>
        Private dcFLAG As Data.DataColumn
        Private dcChiavePadre As Data.DataColumn
        Private dcChiaveCustom As Data.DataColumn
        Private dcChiaveMov As Data.DataColumn
        Private dcN1_RendRiv As Data.DataColumn
        Private dcN1_Utilizzo As Data.DataColumn
        Private dcN1_Giorni As Data.DataColumn
        Private dcN1_QuotaPos As Data.DataColumn
        Private dcIntStor As Data.DataColumn
        Private dcN1_RedEff As Data.DataColumn
        Private dcN1_SpeMan As Data.DataColumn
        Private dcN1_CasiPar As Data.DataColumn
        Private dcN1_FabbPrec As Data.DataColumn
        Private dcN1_Impon As Data.DataColumn
        Private dcCodCom As Data.DataColumn
        Private dcSys_Identity As Data.DataColumn
        Private dcSys_ProcessId As Data.DataColumn
        Private dcSys_UserNumber As Data.DataColumn

        ''' <summary>
        ''' Used when the schema comes from code: builds all columns and the key, then sets the
        ''' inherited base properties.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_182")
            InitClass()
            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Adds no columns itself. The deserialization merge supplies them, and InitVars binds them
        ''' afterward. The base properties are set to the same values as in the other constructor,
        ''' so both paths produce the same settings.
        ''' </summary>
        Friend Sub New(ByVal table As Data.DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Rebinds each field by column name. A column that is not present leaves bridator field
        ''' Nothing, and the matching row property then fails.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = Me.Columns("FLAG")
            dcChiavePadre = Me.Columns("ChiavePadre")
            dcChiaveCustom = Me.Columns("ChiaveCustom")
            dcChiaveMov = Me.Columns("ChiaveMov")
            dcN1_RendRiv = Me.Columns("N1_RendRiv")
            dcN1_Utilizzo = Me.Columns("N1_Utilizzo")
            dcN1_Giorni = Me.Columns("N1_Giorni")
            dcN1_QuotaPos = Me.Columns("N1_QuotaPos")
            dcIntStor = Me.Columns("IntStor")
            dcN1_RedEff = Me.Columns("N1_RedEff")
            dcN1_SpeMan = Me.Columns("N1_SpeMan")
            dcN1_CasiPar = Me.Columns("N1_CasiPar")
            dcN1_FabbPrec = Me.Columns("N1_FabbPrec")
            dcN1_Impon = Me.Columns("N1_Impon")
            dcCodCom = Me.Columns("CodCom")
            dcSys_Identity = Me.Columns("Sys_Identity")
            dcSys_ProcessId = Me.Columns("Sys_ProcessId")
            dcSys_UserNumber = Me.Columns("Sys_UserNumber")
        End Sub

        ''' <summary>
        ''' Column order and types here define the schema. The key constraint is added last,
        ''' once all bridator columns exist.
        ''' </summary>
        Private Sub InitClass()
            ' A MaxLength of 1 means assigning a two-character value such as "AB" throws, while
            ' one character is accepted.
            dcFLAG = New Data.DataColumn("FLAG", GetType(String), Nothing, Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            Me.Columns.Add(dcFLAG)
            dcChiavePadre = New Data.DataColumn("ChiavePadre", GetType(String), Nothing, Data.MappingType.Element)
            dcChiavePadre.MaxLength = 4
            ' Only three columns carry the "PK" extended property. The primary key actually set on
            ' the table spans five columns, adding Sys_ProcessId and Sys_UserNumber.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadre)
            dcChiaveCustom = New Data.DataColumn("ChiaveCustom", GetType(String), Nothing, Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiaveCustom)
            dcChiaveMov = New Data.DataColumn("ChiaveMov", GetType(String), Nothing, Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiaveMov)
            ' Numeric columns leave AllowDBNull at its default of True, so a row can hold DBNull
            ' in them until a value is set.
            dcN1_RendRiv = New Data.DataColumn("N1_RendRiv", GetType(Long), Nothing, Data.MappingType.Element)
            Me.Columns.Add(dcN1_RendRiv)
            dcN1_Utilizzo = New Data.DataColumn("N1_Utilizzo", GetType(Short), Nothing, Data.MappingType.Element)
            Me.Columns.Add(dcN1_Utilizzo)
            dcN1_Giorni = New Data.DataColumn("N1_Giorni", GetType(Short), Nothing, Data.MappingType.Element)
            Me.Columns.Add(dcN1_Giorni)
            dcN1_QuotaPos = New Data.DataColumn("N1_QuotaPos", GetType(Decimal), Nothing, Data.MappingType.Element)
            Me.Columns.Add(dcN1_QuotaPos)
            dcIntStor = New Data.DataColumn("IntStor", GetType(String), Nothing, Data.MappingType.Element)
            dcIntStor.MaxLength = 1
            Me.Columns.Add(dcIntStor)
            dcN1_RedEff = New Data.DataColumn("N1_RedEff", GetType(Long), Nothing, Data.MappingType.Element)
            Me.Columns.Add(dcN1_RedEff)
            dcN1_SpeMan = New Data.DataColumn("N1_SpeMan", GetType(Long), Nothing, Data.MappingType.Element)
            Me.Columns.Add(dcN1_SpeMan)
            dcN1_CasiPar = New Data.DataColumn("N1_CasiPar", GetType(Short), Nothing, Data.MappingType.Element)
            Me.Columns.Add(dcN1_CasiPar)
            dcN1_FabbPrec = New Data.DataColumn("N1_FabbPrec", GetType(String), Nothing, Data.MappingType.Element)
            dcN1_FabbPrec.MaxLength = 1
            Me.Columns.Add(dcN1_FabbPrec)
            dcN1_Impon = New Data.DataColumn("N1_Impon", GetType(Long), Nothing, Data.MappingType.Element)
            Me.Columns.Add(dcN1_Impon)
            dcCodCom = New Data.DataColumn("CodCom", GetType(String), Nothing, Data.MappingType.Element)
            dcCodCom.MaxLength = 4
            Me.Columns.Add(dcCodCom)
            ' Starting at seed 1 with step 1, the first new row gets 1, the next 2, and so on.
            ' AllowDBNull False means the column can never be left empty.
            dcSys_Identity = New Data.DataColumn("Sys_Identity", GetType(Integer), Nothing, Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)
            dcSys_ProcessId = New Data.DataColumn("Sys_ProcessId", GetType(Integer), Nothing, Data.MappingType.Element)
            Me.Columns.Add(dcSys_ProcessId)
            dcSys_UserNumber = New Data.DataColumn("Sys_UserNumber", GetType(Integer), Nothing, Data.MappingType.Element)
            Me.Columns.Add(dcSys_UserNumber)


            ' The True argument makes these five columns the table's PrimaryKey, which also sets
            ' AllowDBNull False on each. The order here is the order FindByKey must pass values
            ' in. Two rows sharing all five values cannot both be in the table.
            Me.Constraints.Add(New Data.UniqueConstraint("Uqc760_182", New Data.DataColumn() {dcChiavePadre, dcChiaveCustom, dcChiaveMov, dcSys_ProcessId, dcSys_UserNumber}, True))

        End Sub

        Public ReadOnly Property FLAGColumn() As Data.DataColumn
            Get
                Return dcFLAG
            End Get
        End Property

        Public ReadOnly Property ChiavePadreColumn() As Data.DataColumn
            Get
                Return dcChiavePadre
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As Data.DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveMovColumn() As Data.DataColumn
            Get
                Return dcChiaveMov
            End Get
        End Property

        Public ReadOnly Property N1_RendRivColumn() As Data.DataColumn
            Get
                Return dcN1_RendRiv
            End Get
        End Property

        Public ReadOnly Property N1_UtilizzoColumn() As Data.DataColumn
            Get
                Return dcN1_Utilizzo
            End Get
        End Property

        Public ReadOnly Property N1_GiorniColumn() As Data.DataColumn
            Get
                Return dcN1_Giorni
            End Get
        End Property

        Public ReadOnly Property N1_QuotaPosColumn() As Data.DataColumn
            Get
                Return dcN1_QuotaPos
            End Get
        End Property

        Public ReadOnly Property IntStorColumn() As Data.DataColumn
            Get
                Return dcIntStor
            End Get
        End Property

        Public ReadOnly Property N1_RedEffColumn() As Data.DataColumn
            Get
                Return dcN1_RedEff
            End Get
        End Property

        Public ReadOnly Property N1_SpeManColumn() As Data.DataColumn
            Get
                Return dcN1_SpeMan
            End Get
        End Property

        Public ReadOnly Property N1_CasiParColumn() As Data.DataColumn
            Get
                Return dcN1_CasiPar
            End Get
        End Property

        Public ReadOnly Property N1_FabbPrecColumn() As Data.DataColumn
            Get
                Return dcN1_FabbPrec
            End Get
        End Property

        Public ReadOnly Property N1_ImponColumn() As Data.DataColumn
            Get
                Return dcN1_Impon
            End Get
        End Property

        Public ReadOnly Property CodComColumn() As Data.DataColumn
            Get
                Return dcCodCom
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As Data.DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_ProcessIdColumn() As Data.DataColumn
            Get
                Return dcSys_ProcessId
            End Get
        End Property

        Public ReadOnly Property Sys_UserNumberColumn() As Data.DataColumn
            Get
                Return dcSys_UserNumber
            End Get
        End Property

        ''' <summary>
        ''' Mirrors Rows.Count, so it counts detached rows not yet added as zero.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Any index outside 0 to Count-1 throws. The cast holds because NewRowFromBuilder creates
        ''' every row of this table as _760_182Row.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_182Row
            Get
                Return CType(Me.Rows(index), _760_182Row)
            End Get
        End Property

        ''' <summary>
        ''' The clone's columns are new objects, so InitVars rebinds the cached fields to them by
        ''' name. Without it, row properties on the clone would read the original table's columns or
        ''' Nothing.
        ''' </summary>
        Public Overrides Function Clone() As Data.DataTable
            Dim cln As _760_182DataTable = CType(MyBase.Clone, _760_182DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' The row is created detached and already carries its next Sys_Identity value. It joins
        ''' the table only through Add_760_182Row.
        ''' </summary>
        Public Function New_760_182Row() As _760_182Row
            Return CType(Me.NewRow, _760_182Row)
        End Function

        ''' <summary>
        ''' Removes the row from the collection outright, so no Deleted row state is kept for it.
        ''' </summary>
        Public Sub Remove_760_182Row(ByVal row As _760_182Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding checks the constraints, so a row repeating an existing five-column key throws
        ''' here.
        ''' </summary>
        Public Sub Add_760_182Row(ByVal row As _760_182Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Yields each row typed as Object. The rows are _760_182Row instances and can be cast
        ''' back.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' This override is the single point that makes every row created by the table a
        ''' _760_182Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Data.DataRowBuilder) As Data.DataRow
            Return New _760_182Row(builder)
        End Function

        ''' <summary>
        ''' Tells the DataTable base which row class it holds, so typed row arrays it builds use
        ''' _760_182Row.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_182Row)
        End Function

        ''' <summary>
        ''' Values must follow the PrimaryKey order. For example, FindByKey("A", "B", "C", 7, 1)
        ''' returns a row only if all five columns equal those values, and Nothing otherwise.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_ProcessId As Integer, ByVal Sys_UserNumber As Integer) As _760_182Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_ProcessId, Sys_UserNumber}), _760_182Row)
        End Function
    End Class

    ''' <summary>
    ''' Row class whose properties pass each column's value and name to base-class getters and
    ''' setters.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_182Row
        Inherits DataRowBase

        ''' <summary>
        ''' Cached once in the constructor, so each property reaches the column objects without
        ''' looking the table up again.
        ''' </summary>
        Private dt760_182 As _760_182DataTable

        Friend Sub New(ByVal rb As Data.DataRowBuilder)
            MyBase.New(rb)
            ' Me.Table is the table that built the row. A row built by another table type would
            ' make this cast fail.
            dt760_182 = CType(Me.Table, _760_182DataTable)
        End Sub

        ''' <summary>
        ''' Each accessor pairs the column's current value with its name, so the base helpers
        ''' receive both.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(dt760_182.FLAGColumn), dt760_182.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_182.FLAGColumn), Value, dt760_182.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadre() As String
            Get
                Return GetFieldString(Me(dt760_182.ChiavePadreColumn), dt760_182.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' ChiavePadre is part of the primary key, so changing it on a row already in the
                ' table throws if the new key duplicates another row's key.
                SetField(Me(dt760_182.ChiavePadreColumn), Value, dt760_182.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt760_182.ChiaveCustomColumn), dt760_182.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_182.ChiaveCustomColumn), Value, dt760_182.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                Return GetFieldString(Me(dt760_182.ChiaveMovColumn), dt760_182.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_182.ChiaveMovColumn), Value, dt760_182.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        Public Property N1_RendRiv() As Long
            Get
                Return GetFieldlong(Me(dt760_182.N1_RendRivColumn), dt760_182.N1_RendRivColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_182.N1_RendRivColumn), Value, dt760_182.N1_RendRivColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The parameterized overload passes bolNegative through to the base getter, while the
        ''' parameterless property always passes False.
        ''' </summary>
        Public ReadOnly Property N1_RendRiv(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_182.N1_RendRivColumn), dt760_182.N1_RendRivColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N1_Utilizzo() As Short
            Get
                Return GetFieldShort(Me(dt760_182.N1_UtilizzoColumn), dt760_182.N1_UtilizzoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_182.N1_UtilizzoColumn), Value, dt760_182.N1_UtilizzoColumn.ColumnName)
            End Set
        End Property

        Public Property N1_Giorni() As Short
            Get
                Return GetFieldShort(Me(dt760_182.N1_GiorniColumn), dt760_182.N1_GiorniColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_182.N1_GiorniColumn), Value, dt760_182.N1_GiorniColumn.ColumnName)
            End Set
        End Property

        Public Property N1_QuotaPos() As Decimal
            Get
                Return GetFieldDec(Me(dt760_182.N1_QuotaPosColumn), dt760_182.N1_QuotaPosColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_182.N1_QuotaPosColumn), Value, dt760_182.N1_QuotaPosColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as N1_RendRiv: the flag goes straight to GetFieldDec, and the plain
        ''' property uses False.
        ''' </summary>
        Public ReadOnly Property N1_QuotaPos(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_182.N1_QuotaPosColumn), dt760_182.N1_QuotaPosColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IntStor() As String
            Get
                Return GetFieldString(Me(dt760_182.IntStorColumn), dt760_182.IntStorColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_182.IntStorColumn), Value, dt760_182.IntStorColumn.ColumnName)
            End Set
        End Property

        Public Property N1_RedEff() As Long
            Get
                Return GetFieldlong(Me(dt760_182.N1_RedEffColumn), dt760_182.N1_RedEffColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_182.N1_RedEffColumn), Value, dt760_182.N1_RedEffColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N1_RedEff(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_182.N1_RedEffColumn), dt760_182.N1_RedEffColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N1_SpeMan() As Long
            Get
                Return GetFieldlong(Me(dt760_182.N1_SpeManColumn), dt760_182.N1_SpeManColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_182.N1_SpeManColumn), Value, dt760_182.N1_SpeManColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N1_SpeMan(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_182.N1_SpeManColumn), dt760_182.N1_SpeManColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N1_CasiPar() As Short
            Get
                Return GetFieldShort(Me(dt760_182.N1_CasiParColumn), dt760_182.N1_CasiParColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_182.N1_CasiParColumn), Value, dt760_182.N1_CasiParColumn.ColumnName)
            End Set
        End Property

        Public Property N1_FabbPrec() As String
            Get
                Return GetFieldString(Me(dt760_182.N1_FabbPrecColumn), dt760_182.N1_FabbPrecColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_182.N1_FabbPrecColumn), Value, dt760_182.N1_FabbPrecColumn.ColumnName)
            End Set
        End Property

        Public Property N1_Impon() As Long
            Get
                Return GetFieldlong(Me(dt760_182.N1_ImponColumn), dt760_182.N1_ImponColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_182.N1_ImponColumn), Value, dt760_182.N1_ImponColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N1_Impon(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_182.N1_ImponColumn), dt760_182.N1_ImponColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CodCom() As String
            Get
                Return GetFieldString(Me(dt760_182.CodComColumn), dt760_182.CodComColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_182.CodComColumn), Value, dt760_182.CodComColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(dt760_182.Sys_IdentityColumn), dt760_182.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                ' Setting this explicitly overrides the value the auto-increment sequence assigned
                ' to the row when it was created.
                SetField(Me(dt760_182.Sys_IdentityColumn), Value, dt760_182.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_ProcessId() As Integer
            Get
                Return GetFieldInt(Me(dt760_182.Sys_ProcessIdColumn), dt760_182.Sys_ProcessIdColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                ' Sys_ProcessId is a key column, so changing it on an attached row throws if the
                ' resulting five-column key already exists.
                SetField(Me(dt760_182.Sys_ProcessIdColumn), Value, dt760_182.Sys_ProcessIdColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_UserNumber() As Integer
            Get
                Return GetFieldInt(Me(dt760_182.Sys_UserNumberColumn), dt760_182.Sys_UserNumberColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                ' Sys_UserNumber is the last key column, and the same uniqueness check as for
                ' Sys_ProcessId applies when it changes on an attached row.
                SetField(Me(dt760_182.Sys_UserNumberColumn), Value, dt760_182.Sys_UserNumberColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
