' Defines a typed DataSet for one table named "760_170", along with the typed table and row
' classes for it. A new instance builds the table, its columns and its key in code through
' InitClass. A deserialized instance rebuilds the table from the stored XML schema and merges that
' schema in. It then binds the typed column fields with InitVars, which only works once the
' columns exist. Rows reach callers as _760_170Row objects, whose properties read and write cells
' through the table's column fields and base-class helpers, and a five-column primary key backs
' FindByKey.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Collections
Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase
<Serializable(), DebuggerStepThrough()> _
Public Class ds760_170

Inherits DataSetBase

''' <summary>
''' Typed handle to the single table, set by InitClass or InitVars. It is Nothing when a
''' deserialized schema holds no table named 760_170.
''' </summary>
Private dt760_170 As _760_170DataTable


''' <summary>
''' Builds the table and its columns in code; used when there is no serialized state to restore.
''' </summary>
Public Sub New()
    MyBase.New()
    InitClass()
End Sub

''' <summary>
''' Deserialization constructor. GetValue throws a SerializationException if the XmlSchema entry is
''' absent, so the Else branch only covers a stored value of Nothing.
''' </summary>
Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
    MyBase.New()
    Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
    If Not (strSchema Is Nothing) Then
        Dim ds As DataSet = New DataSet
        ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
        ' The typed table is added empty before the merge, so Merge puts the schema's columns into
        ' this typed instance instead of adding a separate plain DataTable. The table constructor
        ' used here copies only the name.
        If Not (ds.Tables("760_170") Is Nothing) Then Tables.Add(New _760_170DataTable(ds.Tables("760_170")))
        Me.DataSetName = ds.DataSetName
        Me.EnforceConstraints = ds.EnforceConstraints
        ' The scratch set is read from a schema alone and holds no rows, so this merge brings only
        ' columns and constraints. MissingSchemaAction.Add lets it create them on the empty typed
        ' table.
        Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
        ' InitVars has to follow the merge; before it, the typed table has no columns and every
        ' field would bind to Nothing.
        InitVars()
    Else
        InitClass()
    End If
    ' Row data is read only after the schema and typed fields are in place, so the values land in
    ' the typed columns.
    Me.GetSerializationData(info, context)
End Sub


    ''' <summary>
    ''' Rebinds the table field by name. It is needed after deserialization and after Clone, when
    ''' the table object is not the one InitClass created.
    ''' </summary>
    Friend Sub InitVars()
        Me.dt760_170 = CType(Tables("760_170"), _760_170DataTable)
        ' Guards against a schema without table 760_170; the field then stays Nothing and the
        ' _760_170 property returns Nothing.
        If Not (Me.dt760_170 Is Nothing) Then
            Me.dt760_170.InitVars()
        End If

    End Sub

    Private Sub InitClass()
        DataSetName = "ds760_170"

        ' With constraints enforced, the unique key Uqc760_170 built in the table's InitClass is
        ' checked whenever rows are added or changed.
        EnforceConstraints = True


        Me.dt760_170 = New _760_170DataTable
        Tables.Add(Me.dt760_170)
    End Sub

    ''' <summary>
    ''' Returning False here and in ShouldSerializeRelations keeps property-based serialization from
    ''' writing Tables and Relations. InitClass or the schema path recreate them instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
    End Function


''' <summary>
''' Returns the first table whose runtime type equals objtype exactly, or Nothing when none does; a
''' subclass of objtype does not match. Example: GetType(_760_170DataTable) returns the table built
''' by InitClass.
''' </summary>
Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
    Dim t As DataTable
    For Each t In Tables
        If Object.Equals(t.GetType(), objtype) Then
            Return t
        End If
    Next
    Return Nothing
End Function

''' <summary>
''' Nothing after deserialization if the stored schema had no 760_170 table.
''' </summary>
Public ReadOnly Property _760_170() As _760_170DataTable
Get
Return dt760_170
End Get
End Property


    Public Overloads Overrides Function Clone() As DataSet
        ' InitVars on the copy points bridator typed fields at bridator own table and columns rather
        ' than those of this instance.
        Dim cln As ds760_170 = CType(MyBase.Clone, ds760_170)
        cln.InitVars()
        Return cln
    End Function


''' <summary>
''' Typed table for one credit entry per row. Bridator columns are built in InitClass, or taken from
''' a merged schema and bound later by InitVars.
''' </summary>
<System.Diagnostics.DebuggerStepThrough()> Public Class _760_170DataTable
    Inherits DataTableBase
    Implements IEnumerable

    ''' <summary>
    ''' Typed column handles, created by InitClass and rebound by InitVars after a merge or clone.
    ''' Row properties reach cells only through these fields, via the Column properties below.
    ''' </summary>
    Private dcFLAG As DataColumn
    Private dcDatVar As DataColumn
    Private dcOraVar As DataColumn
    Private dcFlagEdit As DataColumn
    Private dcChiavePadreDic As DataColumn
    Private dcChiavePadreCustom As DataColumn
    Private dcChiaveCustom As DataColumn
    Private dcCodCre As DataColumn
    Private dcAnno As DataColumn
    Private dcImporto As DataColumn
    Private dcCredInt As DataColumn
    Private dcCredCap As DataColumn
    Private dcCredCons12 As DataColumn
    Private dcCredCons13 As DataColumn
    Private dcCodReg As DataColumn
    Private dcSys_NumArc As DataColumn
    Private dcSys_Identity As DataColumn
    Private dcSys_NumDic As DataColumn

    ''' <summary>
    ''' Code path: InitClass builds every column and the key before the base-class settings are
    ''' assigned.
    ''' </summary>
    Friend Sub New()
        MyBase.New("760_170")
        InitClass()
        NomeDatabase = "BNSTUDIO-2023"
        YearForDbUnico = "2023"
        Schema = ""
        OrdineAggiornamento = 0
        ProgramNs = "lannodor"
    End Sub

    ''' <summary>
    ''' Schema path: only the name is taken from table. The columns arrive when the owning DataSet
    ''' merges the schema, and InitVars binds them afterwards. The base settings match the
    ''' parameterless constructor, so tables from either path carry the same values.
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
    ''' Rebinds every column field by name. A name missing from Columns leaves bridator field
    ''' Nothing, and the matching row property then fails when used.
    ''' </summary>
    Friend Sub InitVars()

        dcFLAG = Columns("FLAG")
        dcDatVar = Columns("DatVar")
        dcOraVar = Columns("OraVar")
        dcFlagEdit = Columns("FlagEdit")
        dcChiavePadreDic = Columns("ChiavePadreDic")
        dcChiavePadreCustom = Columns("ChiavePadreCustom")
        dcChiaveCustom = Columns("ChiaveCustom")
        dcCodCre = Columns("CodCre")
        dcAnno = Columns("Anno")
        dcImporto = Columns("Importo")
        dcCredInt = Columns("CredInt")
        dcCredCap = Columns("CredCap")
        dcCredCons12 = Columns("CredCons12")
        dcCredCons13 = Columns("CredCons13")
        dcCodReg = Columns("CodReg")
        dcSys_NumArc = Columns("Sys_NumArc")
        dcSys_Identity = Columns("Sys_Identity")
        dcSys_NumDic = Columns("Sys_NumDic")

    End Sub

    Private Sub InitClass()
        ' MaxLength caps string length, and setting a longer value raises an ArgumentException, so
        ' FLAG holds at most one character.
        dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, MappingType.Element)
        dcFLAG.MaxLength = 1
        Columns.Add(dcFLAG)


        ' Example: DatVar accepts "ABCDEF" (six characters) but rejects a seven-character string.
        dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, MappingType.Element)
        dcDatVar.MaxLength = 6
        Columns.Add(dcDatVar)


        dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, MappingType.Element)
        dcOraVar.MaxLength = 4
        Columns.Add(dcOraVar)


        dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, MappingType.Element)
        dcFlagEdit.MaxLength = 1
        Columns.Add(dcFlagEdit)


        dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(String), Nothing, MappingType.Element)
        dcChiavePadreDic.MaxLength = 4
        ' PK is only an extended-property marker, placed on three columns. The real key is the
        ' constraint at the end of InitClass, which also includes Sys_NumArc and Sys_Identity;
        ' neither of those carries the marker.
        dcChiavePadreDic.ExtendedProperties.Add("PK", True)
        Columns.Add(dcChiavePadreDic)


        dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(String), Nothing, MappingType.Element)
        dcChiavePadreCustom.MaxLength = 3
        dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
        Columns.Add(dcChiavePadreCustom)


        dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, MappingType.Element)
        dcChiaveCustom.MaxLength = 3
        dcChiaveCustom.ExtendedProperties.Add("PK", True)
        Columns.Add(dcChiaveCustom)


        dcCodCre = New DataColumn("CodCre", GetType(String), Nothing, MappingType.Element)
        dcCodCre.MaxLength = 2
        Columns.Add(dcCodCre)


        dcAnno = New DataColumn("Anno", GetType(String), Nothing, MappingType.Element)
        dcAnno.MaxLength = 4
        Columns.Add(dcAnno)


        ' The amount columns are Long with no length cap. The row class reads them through
        ' GetFieldlong, which takes an extra Boolean argument.
        dcImporto = New DataColumn("Importo", GetType(Long), Nothing, MappingType.Element)
        Columns.Add(dcImporto)


        dcCredInt = New DataColumn("CredInt", GetType(Long), Nothing, MappingType.Element)
        Columns.Add(dcCredInt)


        dcCredCap = New DataColumn("CredCap", GetType(Long), Nothing, MappingType.Element)
        Columns.Add(dcCredCap)


        dcCredCons12 = New DataColumn("CredCons12", GetType(Long), Nothing, MappingType.Element)
        Columns.Add(dcCredCons12)


        dcCredCons13 = New DataColumn("CredCons13", GetType(Long), Nothing, MappingType.Element)
        Columns.Add(dcCredCons13)


        dcCodReg = New DataColumn("CodReg", GetType(String), Nothing, MappingType.Element)
        dcCodReg.MaxLength = 2
        Columns.Add(dcCodReg)


        dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, MappingType.Element)
        dcSys_NumArc.MaxLength = 3
        Columns.Add(dcSys_NumArc)


        ' Auto-increment with seed 1 and step 1 numbers new rows 1, 2, 3 and so on. This keeps the
        ' primary key unique even when the other four key columns repeat.
        dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, MappingType.Element)
        dcSys_Identity.AllowDBNull = False
        dcSys_Identity.AutoIncrement = True
        dcSys_Identity.AutoIncrementSeed = 1
        dcSys_Identity.AutoIncrementStep = 1
        Columns.Add(dcSys_Identity)


        ' Not nullable, with no default and no auto-increment, so adding a row without a
        ' Sys_NumDic value raises a NoNullAllowedException.
        dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, MappingType.Element)
        dcSys_NumDic.AllowDBNull = False
        Columns.Add(dcSys_NumDic)

        ' Passing True for isPrimaryKey makes these five columns the table's PrimaryKey, which
        ' Rows.Find in FindByKey needs, and key columns refuse DBNull. While constraints are
        ' enforced, a row matching an existing row on all five values raises a
        ' ConstraintException.
        Constraints.Add(New UniqueConstraint("Uqc760_170", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))

    End Sub

    ''' <summary>
    ''' The column accessors return the bound fields; they are Nothing until InitClass or InitVars
    ''' has run.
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


    Public ReadOnly Property CodCreColumn() As DataColumn
        Get
            Return dcCodCre
        End Get
    End Property


    Public ReadOnly Property AnnoColumn() As DataColumn
        Get
            Return dcAnno
        End Get
    End Property


    Public ReadOnly Property ImportoColumn() As DataColumn
        Get
            Return dcImporto
        End Get
    End Property


    Public ReadOnly Property CredIntColumn() As DataColumn
        Get
            Return dcCredInt
        End Get
    End Property


    Public ReadOnly Property CredCapColumn() As DataColumn
        Get
            Return dcCredCap
        End Get
    End Property


    Public ReadOnly Property CredCons12Column() As DataColumn
        Get
            Return dcCredCons12
        End Get
    End Property


    Public ReadOnly Property CredCons13Column() As DataColumn
        Get
            Return dcCredCons13
        End Get
    End Property


    Public ReadOnly Property CodRegColumn() As DataColumn
        Get
            Return dcCodReg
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
        ''' Count and Item read Rows directly; Item throws for any index outside 0 to Count - 1.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
        Get
        Return Rows.Count
        End Get
        End Property

        Public ReadOnly Property Item(ByVal index As Integer) As _760_170Row
        Get
        Return CType(Rows(index), _760_170Row)
        End Get
        End Property


    ''' <summary>
    ''' MyBase.Clone yields a new table with its own columns, so InitVars must rebind the fields to
    ''' them. Without it, the clone's rows would read this table's columns.
    ''' </summary>
    Public Overrides Function Clone() As DataTable
        Dim cln As _760_170DataTable = CType(MyBase.Clone, _760_170DataTable)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' The new row is detached. It only joins Rows through Add_760_170Row, and that is when the key
    ''' and null checks run.
    ''' </summary>
    Public Function New_760_170Row() As _760_170Row
        Return CType(NewRow, _760_170Row)
    End Function

    ''' <summary>
    ''' Rows.Remove drops the row outright rather than marking it Deleted as DataRow.Delete does, so
    ''' no pending deletion stays in the change set.
    ''' </summary>
    Public Sub Remove_760_170Row(ByVal row As _760_170Row)
        Rows.Remove(row)
    End Sub

    Public Sub Add_760_170Row(ByVal row As _760_170Row)
        Rows.Add(row)
    End Sub

    ''' <summary>
    ''' Enumerates Rows. Each item is a _760_170Row at runtime because NewRowFromBuilder creates
    ''' every row.
    ''' </summary>
    Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
        Return Rows.GetEnumerator
    End Function

    ''' <summary>
    ''' Every row this table creates, whether new or loaded, is built here as a _760_170Row. This is
    ''' what makes the casts in Item, New_760_170Row and FindByKey valid.
    ''' </summary>
    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
        Return New _760_170Row(builder)
    End Function

    Protected Overrides Function GetRowType() As Type
        Return GetType(_760_170Row)
    End Function


    ''' <summary>
    ''' Arguments follow the key's column order: ChiavePadreDic, ChiavePadreCustom, ChiaveCustom,
    ''' Sys_NumArc, Sys_Identity. Returns Nothing when no row matches. Rows.Find throws a
    ''' MissingPrimaryKeyException if the table has no primary key, as with a merged schema that
    ''' carried none.
    ''' </summary>
    Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_170Row
        Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_170Row)
    End Function

    End Class

    ''' <summary>
    ''' Typed row. Each property reaches its cell through the owning table's column field and passes
    ''' the column name along to a base-class helper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Public Class _760_170Row
    Inherits DataRowBase

    ''' <summary>
    ''' Cached at construction from Me.Table. Rows come only from NewRowFromBuilder of the typed
    ''' table, so the cast holds.
    ''' </summary>
    Private dt760_170 As _760_170DataTable

    Friend Sub New(ByVal rb As DataRowBuilder)
        MyBase.New(rb)
        Me.dt760_170 = CType(Me.Table, _760_170DataTable)

    End Sub


    Public Property FLAG() As String
        Get
            ' The getter passes the current cell and column name to GetFieldString. The setter
            ' hands the cell, the new value and the name to SetField, following the same pattern
            ' as the other properties.
            Return GetFieldString(Me(Me.dt760_170.FLAGColumn), Me.dt760_170.FLAGColumn.ColumnName)
        End Get
        Set(ByVal Value As String)
            SetField(Me(Me.dt760_170.FLAGColumn), Value, Me.dt760_170.FLAGColumn.ColumnName)
        End Set
    End Property


    Public Property DatVar() As String
        Get
            Return GetFieldString(Me(Me.dt760_170.DatVarColumn), Me.dt760_170.DatVarColumn.ColumnName)
        End Get
        Set(ByVal Value As String)
            SetField(Me(Me.dt760_170.DatVarColumn), Value, Me.dt760_170.DatVarColumn.ColumnName)
        End Set
    End Property


    Public Property OraVar() As String
        Get
            Return GetFieldString(Me(Me.dt760_170.OraVarColumn), Me.dt760_170.OraVarColumn.ColumnName)
        End Get
        Set(ByVal Value As String)
            SetField(Me(Me.dt760_170.OraVarColumn), Value, Me.dt760_170.OraVarColumn.ColumnName)
        End Set
    End Property


    Public Property FlagEdit() As String
        Get
            Return GetFieldString(Me(Me.dt760_170.FlagEditColumn), Me.dt760_170.FlagEditColumn.ColumnName)
        End Get
        Set(ByVal Value As String)
            SetField(Me(Me.dt760_170.FlagEditColumn), Value, Me.dt760_170.FlagEditColumn.ColumnName)
        End Set
    End Property


    Public Property ChiavePadreDic() As String
        Get
            Return GetFieldString(Me(Me.dt760_170.ChiavePadreDicColumn), Me.dt760_170.ChiavePadreDicColumn.ColumnName)
        End Get
        Set(ByVal Value As String)
            SetField(Me(Me.dt760_170.ChiavePadreDicColumn), Value, Me.dt760_170.ChiavePadreDicColumn.ColumnName)
        End Set
    End Property


    Public Property ChiavePadreCustom() As String
        Get
            Return GetFieldString(Me(Me.dt760_170.ChiavePadreCustomColumn), Me.dt760_170.ChiavePadreCustomColumn.ColumnName)
        End Get
        Set(ByVal Value As String)
            SetField(Me(Me.dt760_170.ChiavePadreCustomColumn), Value, Me.dt760_170.ChiavePadreCustomColumn.ColumnName)
        End Set
    End Property


    Public Property ChiaveCustom() As String
        Get
            Return GetFieldString(Me(Me.dt760_170.ChiaveCustomColumn), Me.dt760_170.ChiaveCustomColumn.ColumnName)
        End Get
        Set(ByVal Value As String)
            SetField(Me(Me.dt760_170.ChiaveCustomColumn), Value, Me.dt760_170.ChiaveCustomColumn.ColumnName)
        End Set
    End Property


    Public Property CodCre() As String
        Get
            Return GetFieldString(Me(Me.dt760_170.CodCreColumn), Me.dt760_170.CodCreColumn.ColumnName)
        End Get
        Set(ByVal Value As String)
            SetField(Me(Me.dt760_170.CodCreColumn), Value, Me.dt760_170.CodCreColumn.ColumnName)
        End Set
    End Property


    Public Property Anno() As String
        Get
            Return GetFieldString(Me(Me.dt760_170.AnnoColumn), Me.dt760_170.AnnoColumn.ColumnName)
        End Get
        Set(ByVal Value As String)
            SetField(Me(Me.dt760_170.AnnoColumn), Value, Me.dt760_170.AnnoColumn.ColumnName)
        End Set
    End Property


    Public Property Importo() As Long
        Get
            ' The plain Importo getter passes False as the third argument to GetFieldlong. The
            ' indexed overload below forwards the caller's bolNegative instead.
            Return GetFieldlong(Me(Me.dt760_170.ImportoColumn), Me.dt760_170.ImportoColumn.ColumnName, False)
        End Get
        Set(ByVal Value As Long)
            SetField(Me(Me.dt760_170.ImportoColumn), Value, Me.dt760_170.ImportoColumn.ColumnName)
        End Set
    End Property


    ''' <summary>
    ''' Read-only, because it differs from Importo only in the flag passed to GetFieldlong; writes
    ''' go through the plain Importo setter.
    ''' </summary>
    Public ReadOnly Property Importo(ByVal bolNegative As Boolean) As Long
    Get
        Return GetFieldlong(Me(Me.dt760_170.ImportoColumn), Me.dt760_170.ImportoColumn.ColumnName, bolNegative)
    End Get
    End Property

    ''' <summary>
    ''' Same pattern as Importo: False by default, and the caller's flag in the read-only overload.
    ''' </summary>
    Public Property CredInt() As Long
        Get
            Return GetFieldlong(Me(Me.dt760_170.CredIntColumn), Me.dt760_170.CredIntColumn.ColumnName, False)
        End Get
        Set(ByVal Value As Long)
            SetField(Me(Me.dt760_170.CredIntColumn), Value, Me.dt760_170.CredIntColumn.ColumnName)
        End Set
    End Property


    Public ReadOnly Property CredInt(ByVal bolNegative As Boolean) As Long
    Get
        Return GetFieldlong(Me(Me.dt760_170.CredIntColumn), Me.dt760_170.CredIntColumn.ColumnName, bolNegative)
    End Get
    End Property

    Public Property CredCap() As Long
        Get
            Return GetFieldlong(Me(Me.dt760_170.CredCapColumn), Me.dt760_170.CredCapColumn.ColumnName, False)
        End Get
        Set(ByVal Value As Long)
            SetField(Me(Me.dt760_170.CredCapColumn), Value, Me.dt760_170.CredCapColumn.ColumnName)
        End Set
    End Property


    Public ReadOnly Property CredCap(ByVal bolNegative As Boolean) As Long
    Get
        Return GetFieldlong(Me(Me.dt760_170.CredCapColumn), Me.dt760_170.CredCapColumn.ColumnName, bolNegative)
    End Get
    End Property

    ''' <summary>
    ''' CredCons12 and CredCons13 follow the same default-False and overload pattern as the other
    ''' Long columns.
    ''' </summary>
    Public Property CredCons12() As Long
        Get
            Return GetFieldlong(Me(Me.dt760_170.CredCons12Column), Me.dt760_170.CredCons12Column.ColumnName, False)
        End Get
        Set(ByVal Value As Long)
            SetField(Me(Me.dt760_170.CredCons12Column), Value, Me.dt760_170.CredCons12Column.ColumnName)
        End Set
    End Property


    Public ReadOnly Property CredCons12(ByVal bolNegative As Boolean) As Long
    Get
        Return GetFieldlong(Me(Me.dt760_170.CredCons12Column), Me.dt760_170.CredCons12Column.ColumnName, bolNegative)
    End Get
    End Property

    Public Property CredCons13() As Long
        Get
            Return GetFieldlong(Me(Me.dt760_170.CredCons13Column), Me.dt760_170.CredCons13Column.ColumnName, False)
        End Get
        Set(ByVal Value As Long)
            SetField(Me(Me.dt760_170.CredCons13Column), Value, Me.dt760_170.CredCons13Column.ColumnName)
        End Set
    End Property


    Public ReadOnly Property CredCons13(ByVal bolNegative As Boolean) As Long
    Get
        Return GetFieldlong(Me(Me.dt760_170.CredCons13Column), Me.dt760_170.CredCons13Column.ColumnName, bolNegative)
    End Get
    End Property

    ''' <summary>
    ''' The CodReg column caps this value at two characters; a longer string is rejected on write.
    ''' </summary>
    Public Property CodReg() As String
        Get
            Return GetFieldString(Me(Me.dt760_170.CodRegColumn), Me.dt760_170.CodRegColumn.ColumnName)
        End Get
        Set(ByVal Value As String)
            SetField(Me(Me.dt760_170.CodRegColumn), Value, Me.dt760_170.CodRegColumn.ColumnName)
        End Set
    End Property


    Public Property Sys_NumArc() As String
        Get
            Return GetFieldString(Me(Me.dt760_170.Sys_NumArcColumn), Me.dt760_170.Sys_NumArcColumn.ColumnName)
        End Get
        Set(ByVal Value As String)
            SetField(Me(Me.dt760_170.Sys_NumArcColumn), Value, Me.dt760_170.Sys_NumArcColumn.ColumnName)
        End Set
    End Property


    ''' <summary>
    ''' Sys_Identity is part of the primary key. Writing a value already used by a row with the same
    ''' other four key values raises a ConstraintException while constraints are enforced. New rows
    ''' already get a value from auto-increment.
    ''' </summary>
    Public Property Sys_Identity() As Integer
        Get
            Return GetFieldInt(Me(Me.dt760_170.Sys_IdentityColumn), Me.dt760_170.Sys_IdentityColumn.ColumnName)
        End Get
        Set(ByVal Value As Integer)
            SetField(Me(Me.dt760_170.Sys_IdentityColumn), Value, Me.dt760_170.Sys_IdentityColumn.ColumnName)
        End Set
    End Property


    ''' <summary>
    ''' Sys_NumDic has no default and refuses DBNull, so it must be set before the row is added to
    ''' the table.
    ''' </summary>
    Public Property Sys_NumDic() As Integer
        Get
            Return GetFieldInt(Me(Me.dt760_170.Sys_NumDicColumn), Me.dt760_170.Sys_NumDicColumn.ColumnName)
        End Get
        Set(ByVal Value As Integer)
            SetField(Me(Me.dt760_170.Sys_NumDicColumn), Value, Me.dt760_170.Sys_NumDicColumn.ColumnName)
        End Set
    End Property

End Class

End Class
