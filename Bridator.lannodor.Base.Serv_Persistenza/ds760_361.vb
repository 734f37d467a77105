' Defines a typed ADO.NET DataSet that holds one table named "760_361", with a typed table class
' that builds its columns and five-column key and a typed row class whose properties read and
' write each column through the base row helpers. A new instance builds the table through
' InitClass. A deserialized instance rebuilds the table from the "XmlSchema" entry and merges that
' schema in. In both paths the cached column fields are bound only once the columns exist, either
' in InitClass or in InitVars. Callers create rows with New_760_361Row, fill them, add them with
' Add_760_361Row and look them up with FindByKey.
Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), DebuggerStepThrough()> Public Class ds760_361
  Inherits DataSetBase

  ''' <summary>
  ''' Cached reference to the single table, set by InitClass or InitVars; Clone and the
  ''' deserialization constructor must rebind it, or the _760_361 property would return a table
  ''' other than the one in Tables.
  ''' </summary>
  Private dt760_361 As _760_361DataTable

#Region "Costruttori"
  Public Sub New()
    InitClass()
  End Sub
  ''' <summary>
  ''' Deserialization constructor: builds the table structure first, then loads the serialized data
  ''' into it, and that order must be kept.
  ''' </summary>
  Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)

    Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
    If Not (strSchema Is Nothing) Then
      Dim ds As New DataSet()
      ds.ReadXmlSchema(New Xml.XmlTextReader(New IO.StringReader(strSchema)))
      ' The schema's table only lends its name here; the name-only constructor creates a table
      ' with no columns, and the Merge below fills them in.
      If Not (ds.Tables("760_361") Is Nothing) Then
        Tables.Add(New _760_361DataTable(ds.Tables("760_361")))
      End If
      Me.DataSetName = ds.DataSetName
      Me.EnforceConstraints = ds.EnforceConstraints
      ' MissingSchemaAction.Add copies the schema's columns and constraints into the table just
      ' added; InitVars must come after this, because before the merge Columns(name) finds nothing
      ' and every cached column field would stay Nothing.
      Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
      InitVars()
    Else
      ' No schema string was stored, so the default structure from InitClass is used instead.
      InitClass()
    End If
    ' Loads the serialized rows into whichever structure was built above, so the structure must
    ' already exist at this point.
    GetSerializationData(info, context)
  End Sub
  ''' <summary>
  ''' Rebinds the cached table by name and then its cached columns; if no "760_361" table exists,
  ''' the field stays Nothing and the column binding is skipped.
  ''' </summary>
  Friend Sub InitVars()
    dt760_361 = CType(Tables("760_361"), _760_361DataTable)
    If Not (dt760_361 Is Nothing) Then dt760_361.InitVars()
  End Sub

  ''' <summary>
  ''' Builds the default structure for a new instance; the table constructor it calls creates all
  ''' columns and the key constraint.
  ''' </summary>
  Private Sub InitClass()
    DataSetName = "ds760_361"
    ' With constraints enforced, the unique key built by the table is checked on every row add or
    ' key change rather than deferred.
    EnforceConstraints = True
    dt760_361 = New _760_361DataTable()
    Me.Tables.Add(dt760_361)
  End Sub

  ''' <summary>
  ''' Both overrides return False, so the Tables and Relations collections are not serialized as
  ''' properties; the constructors rebuild the structure instead.
  ''' </summary>
  Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function
  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function
#End Region

  ''' <summary>
  ''' Returns the first table whose runtime type equals objtype exactly, so a subclass or base type
  ''' does not match; for example GetType(_760_361DataTable) returns the single table, and any
  ''' unmatched type returns Nothing.
  ''' </summary>
  Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
    Dim dt As Data.DataTable
    For Each dt In Me.Tables
      If Object.Equals(dt.GetType, objtype) Then
        Return CType(dt, DataTableBase)
      End If
    Next
    Return Nothing
  End Function
  Public ReadOnly Property _760_361() As _760_361DataTable
    Get
      Return dt760_361
    End Get
  End Property
  ''' <summary>
  ''' The base Clone copies structure without rows; InitVars then points the clone's cached field at
  ''' the clone's own table instead of leaving it on another table.
  ''' </summary>
  Public Overrides Function Clone() As DataSet
    Dim cln As ds760_361 = CType(MyBase.Clone, ds760_361)
    cln.InitVars()
    Return cln
  End Function
  ''' <summary>
  ''' Typed table: owns the column definitions and key, hands out typed rows and offers key lookup.
  ''' </summary>
  <DebuggerStepThrough()> Public Class _760_361DataTable
    Inherits DataTableBase
    Implements System.Collections.IEnumerable


    ''' <summary>
    ''' Cached column objects, bound either by InitClass when the columns are created or by InitVars
    ''' after a merge; the Column properties and the row class read them.
    ''' </summary>
    Private dcFLAG As DataColumn
    Private dcDatVar As DataColumn
    Private dcOraVar As DataColumn
    Private dcFlagEdit As DataColumn
    Private dcChiavePadreDic As DataColumn
    Private dcChiavePadreCustom As DataColumn
    Private dcChiaveCustom As DataColumn
    Private dcRicVendPrest As DataColumn
    Private dcVarRimLav As DataColumn
    Private dcVarLavOrd As DataColumn
    Private dcAltriRicavi As DataColumn
    Private dcProventiFin As DataColumn
    Private dcVarRimMatPrime As DataColumn
    Private dcVarRimMerci As DataColumn
    Private dcSys_NumArc As DataColumn
    Private dcSys_Identity As DataColumn
    Private dcSys_NumDic As DataColumn


    ''' <summary>
    ''' Builds every column and the key through InitClass; the five property values set here match
    ''' the ones set in the other constructor, and the two lists must be kept the same.
    ''' </summary>
    Friend Sub New()
      MyBase.New("760_361")
      InitClass()
      Me.NomeDatabase = "BNSTUDIO-2023"
      Me.YearForDbUnico = "2023"
      Me.Schema = ""
      Me.OrdineAggiornamento = 0

      Me.ProgramNs = "lannodor"

    End Sub
    ''' <summary>
    ''' Takes only the name from the given table and ignores bridator columns. The caller must supply the
    ''' columns, for example by Merge, and then call InitVars.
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
    ''' Binds the cached fields by column name; a name absent from the merged schema leaves that
    ''' field Nothing, and row properties using it will then fail.
    ''' </summary>
    Friend Sub InitVars()
      Me.dcFLAG = Me.Columns("FLAG")
      Me.dcDatVar = Me.Columns("DatVar")
      Me.dcOraVar = Me.Columns("OraVar")
      Me.dcFlagEdit = Me.Columns("FlagEdit")
      Me.dcChiavePadreDic = Me.Columns("ChiavePadreDic")
      Me.dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
      Me.dcChiaveCustom = Me.Columns("ChiaveCustom")
      Me.dcRicVendPrest = Me.Columns("RicVendPrest")
      Me.dcVarRimLav = Me.Columns("VarRimLav")
      Me.dcVarLavOrd = Me.Columns("VarLavOrd")
      Me.dcAltriRicavi = Me.Columns("AltriRicavi")
      Me.dcProventiFin = Me.Columns("ProventiFin")
      Me.dcVarRimMatPrime = Me.Columns("VarRimMatPrime")
      Me.dcVarRimMerci = Me.Columns("VarRimMerci")
      Me.dcSys_NumArc = Me.Columns("Sys_NumArc")
      Me.dcSys_Identity = Me.Columns("Sys_Identity")
      Me.dcSys_NumDic = Me.Columns("Sys_NumDic")
    End Sub

    ''' <summary>
    ''' The order of the Columns.Add calls sets each column's ordinal position in the table.
    ''' </summary>
    Private Sub InitClass()
      Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
      ' A string column with MaxLength rejects longer values: assigning "AB" to FLAG (limit 1)
      ' raises an ArgumentException.
      Me.dcFLAG.MaxLength = 1
      Me.Columns.Add(Me.dcFLAG)
      Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcDatVar.MaxLength = 6
      Me.Columns.Add(Me.dcDatVar)
      Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcOraVar.MaxLength = 4
      Me.Columns.Add(Me.dcOraVar)
      Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcFlagEdit.MaxLength = 1
      Me.Columns.Add(Me.dcFlagEdit)
      Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcChiavePadreDic.MaxLength = 4
      ' The "PK" extended property is only a marker for other code to read; it creates no
      ' constraint by itself, and the key is enforced by the constraint added at the end.
      Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
      Me.Columns.Add(Me.dcChiavePadreDic)
      Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcChiavePadreCustom.MaxLength = 3
      Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
      Me.Columns.Add(Me.dcChiavePadreCustom)
      Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcChiaveCustom.MaxLength = 3
      Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
      Me.Columns.Add(Me.dcChiaveCustom)
      ' The Int64 amount columns keep the default AllowDBNull of True, so a row can hold DBNull in
      ' any of them.
      Me.dcRicVendPrest = New DataColumn("RicVendPrest", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(Me.dcRicVendPrest)
      Me.dcVarRimLav = New DataColumn("VarRimLav", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(Me.dcVarRimLav)
      Me.dcVarLavOrd = New DataColumn("VarLavOrd", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(Me.dcVarLavOrd)
      Me.dcAltriRicavi = New DataColumn("AltriRicavi", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(Me.dcAltriRicavi)
      Me.dcProventiFin = New DataColumn("ProventiFin", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(Me.dcProventiFin)
      Me.dcVarRimMatPrime = New DataColumn("VarRimMatPrime", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(Me.dcVarRimMatPrime)
      Me.dcVarRimMerci = New DataColumn("VarRimMerci", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(Me.dcVarRimMerci)
      Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcSys_NumArc.MaxLength = 3
      Me.Columns.Add(Me.dcSys_NumArc)
      Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      Me.dcSys_Identity.AllowDBNull = False
      ' Seed 1 with step 1 numbers new rows 1, 2, 3 and onward within this table at the moment
      ' NewRow creates them, which keeps the identity part of the key distinct.
      Me.dcSys_Identity.AutoIncrement = True
      Me.dcSys_Identity.AutoIncrementSeed = 1
      Me.dcSys_Identity.AutoIncrementStep = 1
      Me.Columns.Add(Me.dcSys_Identity)
      Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      ' Not nullable and given no default value, so Sys_NumDic must be set before the row is
      ' added, or Rows.Add raises a NoNullAllowedException.
      Me.dcSys_NumDic.AllowDBNull = False
      Me.Columns.Add(Me.dcSys_NumDic)
      ' Passing True for isPrimaryKey makes these five columns the table's PrimaryKey, which also
      ' makes them non-nullable and is what Rows.Find in FindByKey depends on; two rows with equal
      ' keys and archive number still differ by Sys_Identity.
      Me.Constraints.Add(New UniqueConstraint("Uqc760_361", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, True))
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

    Public ReadOnly Property RicVendPrestColumn() As DataColumn
      Get
        Return Me.dcRicVendPrest
      End Get
    End Property

    Public ReadOnly Property VarRimLavColumn() As DataColumn
      Get
        Return Me.dcVarRimLav
      End Get
    End Property

    Public ReadOnly Property VarLavOrdColumn() As DataColumn
      Get
        Return Me.dcVarLavOrd
      End Get
    End Property

    Public ReadOnly Property AltriRicaviColumn() As DataColumn
      Get
        Return Me.dcAltriRicavi
      End Get
    End Property

    Public ReadOnly Property ProventiFinColumn() As DataColumn
      Get
        Return Me.dcProventiFin
      End Get
    End Property

    Public ReadOnly Property VarRimMatPrimeColumn() As DataColumn
      Get
        Return Me.dcVarRimMatPrime
      End Get
    End Property

    Public ReadOnly Property VarRimMerciColumn() As DataColumn
      Get
        Return Me.dcVarRimMerci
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
    ''' Counts all rows in the collection, including rows marked Deleted that are still present.
    ''' </summary>
    Public ReadOnly Property Count() As Integer
      Get
        Return Me.Rows.Count
      End Get
    End Property

    ''' <summary>
    ''' Casts the row at index to the typed row; an index outside 0 to Count - 1 raises an
    ''' IndexOutOfRangeException.
    ''' </summary>
    Public ReadOnly Property Item(ByVal index As Integer) As _760_361Row
      Get
        Return CType(Me.Rows(index), _760_361Row)
      End Get
    End Property

    ''' <summary>
    ''' As in the DataSet Clone, InitVars rebinds the cached columns to the clone's own column
    ''' objects.
    ''' </summary>
    Public Overrides Function Clone() As DataTable
      Dim cln As _760_361DataTable = CType(MyBase.Clone, _760_361DataTable)
      cln.InitVars()
      Return cln
    End Function

    ''' <summary>
    ''' Returns a detached typed row that already has its Sys_Identity value; it joins the table
    ''' only through Add_760_361Row.
    ''' </summary>
    Public Function New_760_361Row() As _760_361Row
      Return CType(Me.NewRow, _760_361Row)
    End Function

    ''' <summary>
    ''' Rows.Remove takes the row out of the collection at once instead of marking it Deleted, so no
    ''' Deleted row is left behind for later change tracking.
    ''' </summary>
    Public Sub Remove_760_361Row(ByVal row As _760_361Row)
      Me.Rows.Remove(row)
    End Sub

    Public Sub Add_760_361Row(ByVal row As _760_361Row)
      Me.Rows.Add(row)
    End Sub

    ''' <summary>
    ''' Enumerates the underlying rows, each of which is a _760_361Row through NewRowFromBuilder.
    ''' </summary>
    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
      Return Me.Rows.GetEnumerator
    End Function
    ''' <summary>
    ''' Makes NewRow and data loading create _760_361Row instances; the casts in Item,
    ''' New_760_361Row and FindByKey depend on this.
    ''' </summary>
    Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As DataRow
      Return New _760_361Row(builder)
    End Function

    Protected Overrides Function GetRowType() As System.Type
      Return GetType(_760_361Row)
    End Function


    ''' <summary>
    ''' Values must follow the constraint's column order (the three keys, Sys_NumArc, Sys_Identity);
    ''' for example FindByKey(a, b, c, n, 5) matches only the row with those values and identity 5,
    ''' and the call returns Nothing when no row matches.
    ''' </summary>
    Public Function FindByKey(ByVal ChiavePadreDic As System.String, ByVal ChiavePadreCustom As System.String, ByVal ChiaveCustom As System.String, ByVal Sys_NumArc As System.String, ByVal Sys_Identity As Integer) As _760_361Row
      Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_361Row)
    End Function

  End Class
  ''' <summary>
  ''' Typed row: each property passes the column's current value and its column name to the base
  ''' class helpers for reading and writing.
  ''' </summary>
  <DebuggerStepThrough()> Public Class _760_361Row
    Inherits DataRowBase

    ''' <summary>
    ''' Typed table that owns this row, cached once so each property can reach its column object.
    ''' </summary>
    Private dt760_361 As _760_361DataTable

    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)
      ' The builder has already attached the row to its table, so Me.Table is the typed table
      ' here.
      Me.dt760_361 = CType(Me.Table, _760_361DataTable)
    End Sub


    Public Property FLAG() As String
      Get
        ' Me(column) reads the current version of the value; on a row marked Deleted the DataRow
        ' indexer raises an exception before the helper is reached.
        Return Me.GetFieldString(Me(dt760_361.FLAGColumn), dt760_361.FLAGColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        ' Assigning a value longer than the column's MaxLength is rejected by the column, whatever
        ' the helper does with the value.
        Me.SetField(Me(dt760_361.FLAGColumn), Value, dt760_361.FLAGColumn.ColumnName)
      End Set
    End Property

    Public Property DatVar() As String
      Get
        Return Me.GetFieldString(Me(dt760_361.DatVarColumn), dt760_361.DatVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(dt760_361.DatVarColumn), Value, dt760_361.DatVarColumn.ColumnName)
      End Set
    End Property

    Public Property OraVar() As String
      Get
        Return Me.GetFieldString(Me(dt760_361.OraVarColumn), dt760_361.OraVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(dt760_361.OraVarColumn), Value, dt760_361.OraVarColumn.ColumnName)
      End Set
    End Property

    Public Property FlagEdit() As String
      Get
        Return Me.GetFieldString(Me(dt760_361.FlagEditColumn), dt760_361.FlagEditColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(dt760_361.FlagEditColumn), Value, dt760_361.FlagEditColumn.ColumnName)
      End Set
    End Property

    Public Property ChiavePadreDic() As String
      Get
        Return Me.GetFieldString(Me(dt760_361.ChiavePadreDicColumn), dt760_361.ChiavePadreDicColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(dt760_361.ChiavePadreDicColumn), Value, dt760_361.ChiavePadreDicColumn.ColumnName)
      End Set
    End Property

    Public Property ChiavePadreCustom() As String
      Get
        Return Me.GetFieldString(Me(dt760_361.ChiavePadreCustomColumn), dt760_361.ChiavePadreCustomColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(dt760_361.ChiavePadreCustomColumn), Value, dt760_361.ChiavePadreCustomColumn.ColumnName)
      End Set
    End Property

    Public Property ChiaveCustom() As String
      Get
        Return Me.GetFieldString(Me(dt760_361.ChiaveCustomColumn), dt760_361.ChiaveCustomColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(dt760_361.ChiaveCustomColumn), Value, dt760_361.ChiaveCustomColumn.ColumnName)
      End Set
    End Property

    Public Property RicVendPrest() As Int64
      Get
        ' The parameterless getter always passes False for the sign flag, so it gives the same
        ' result as RicVendPrest(False).
        Return Me.GetFieldLong(Me(dt760_361.RicVendPrestColumn), dt760_361.RicVendPrestColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        Me.SetField(Me(dt760_361.RicVendPrestColumn), Value, dt760_361.RicVendPrestColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Read-only overload that passes the caller's flag to GetFieldLong unchanged; the same pattern
    ''' repeats for every Int64 column below.
    ''' </summary>
    Public ReadOnly Property RicVendPrest(ByVal bolNegative As Boolean) As Int64
      Get
        Return Me.GetFieldLong(Me(dt760_361.RicVendPrestColumn), dt760_361.RicVendPrestColumn.ColumnName, bolNegative)
      End Get

    End Property
    ''' <summary>
    ''' Same read and write path as RicVendPrest, applied to the VarRimLav column.
    ''' </summary>
    Public Property VarRimLav() As Int64
      Get
        Return Me.GetFieldLong(Me(dt760_361.VarRimLavColumn), dt760_361.VarRimLavColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        Me.SetField(Me(dt760_361.VarRimLavColumn), Value, dt760_361.VarRimLavColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property VarRimLav(ByVal bolNegative As Boolean) As Int64
      Get
        Return Me.GetFieldLong(Me(dt760_361.VarRimLavColumn), dt760_361.VarRimLavColumn.ColumnName, bolNegative)
      End Get

    End Property
    ''' <summary>
    ''' Same pattern applied to the VarLavOrd column, with a read-only overload taking the flag.
    ''' </summary>
    Public Property VarLavOrd() As Int64
      Get
        Return Me.GetFieldLong(Me(dt760_361.VarLavOrdColumn), dt760_361.VarLavOrdColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        Me.SetField(Me(dt760_361.VarLavOrdColumn), Value, dt760_361.VarLavOrdColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property VarLavOrd(ByVal bolNegative As Boolean) As Int64
      Get
        Return Me.GetFieldLong(Me(dt760_361.VarLavOrdColumn), dt760_361.VarLavOrdColumn.ColumnName, bolNegative)
      End Get

    End Property
    ''' <summary>
    ''' Same pattern applied to the AltriRicavi column.
    ''' </summary>
    Public Property AltriRicavi() As Int64
      Get
        Return Me.GetFieldLong(Me(dt760_361.AltriRicaviColumn), dt760_361.AltriRicaviColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        Me.SetField(Me(dt760_361.AltriRicaviColumn), Value, dt760_361.AltriRicaviColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property AltriRicavi(ByVal bolNegative As Boolean) As Int64
      Get
        Return Me.GetFieldLong(Me(dt760_361.AltriRicaviColumn), dt760_361.AltriRicaviColumn.ColumnName, bolNegative)
      End Get

    End Property
    ''' <summary>
    ''' Same pattern applied to the ProventiFin column.
    ''' </summary>
    Public Property ProventiFin() As Int64
      Get
        Return Me.GetFieldLong(Me(dt760_361.ProventiFinColumn), dt760_361.ProventiFinColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        Me.SetField(Me(dt760_361.ProventiFinColumn), Value, dt760_361.ProventiFinColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property ProventiFin(ByVal bolNegative As Boolean) As Int64
      Get
        Return Me.GetFieldLong(Me(dt760_361.ProventiFinColumn), dt760_361.ProventiFinColumn.ColumnName, bolNegative)
      End Get

    End Property
    ''' <summary>
    ''' Same pattern applied to the VarRimMatPrime column.
    ''' </summary>
    Public Property VarRimMatPrime() As Int64
      Get
        Return Me.GetFieldLong(Me(dt760_361.VarRimMatPrimeColumn), dt760_361.VarRimMatPrimeColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        Me.SetField(Me(dt760_361.VarRimMatPrimeColumn), Value, dt760_361.VarRimMatPrimeColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property VarRimMatPrime(ByVal bolNegative As Boolean) As Int64
      Get
        Return Me.GetFieldLong(Me(dt760_361.VarRimMatPrimeColumn), dt760_361.VarRimMatPrimeColumn.ColumnName, bolNegative)
      End Get

    End Property
    ''' <summary>
    ''' Same pattern applied to the VarRimMerci column.
    ''' </summary>
    Public Property VarRimMerci() As Int64
      Get
        Return Me.GetFieldLong(Me(dt760_361.VarRimMerciColumn), dt760_361.VarRimMerciColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        Me.SetField(Me(dt760_361.VarRimMerciColumn), Value, dt760_361.VarRimMerciColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property VarRimMerci(ByVal bolNegative As Boolean) As Int64
      Get
        Return Me.GetFieldLong(Me(dt760_361.VarRimMerciColumn), dt760_361.VarRimMerciColumn.ColumnName, bolNegative)
      End Get

    End Property
    ''' <summary>
    ''' Part of the primary key and limited to three characters; changing it on an added row is
    ''' checked against the unique key at once.
    ''' </summary>
    Public Property Sys_NumArc() As String
      Get
        Return Me.GetFieldString(Me(dt760_361.Sys_NumArcColumn), dt760_361.Sys_NumArcColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(dt760_361.Sys_NumArcColumn), Value, dt760_361.Sys_NumArcColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Normally filled by auto-increment; setting it by hand to a value another row already uses
    ''' with the same other key values raises a ConstraintException.
    ''' </summary>
    Public Property Sys_Identity() As Integer
      Get
        Return Me.GetFieldInt(Me(dt760_361.Sys_IdentityColumn), dt760_361.Sys_IdentityColumn.ColumnName)
      End Get
      Set(ByVal Value As Integer)
        Me.SetField(Me(dt760_361.Sys_IdentityColumn), Value, dt760_361.Sys_IdentityColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Required column outside the key: two rows may share a Sys_NumDic value, but every added row
    ''' must have one.
    ''' </summary>
    Public Property Sys_NumDic() As Integer
      Get
        Return Me.GetFieldInt(Me(dt760_361.Sys_NumDicColumn), dt760_361.Sys_NumDicColumn.ColumnName)
      End Get
      Set(ByVal Value As Integer)
        Me.SetField(Me(dt760_361.Sys_NumDicColumn), Value, dt760_361.Sys_NumDicColumn.ColumnName)
      End Set
    End Property
  End Class
End Class
