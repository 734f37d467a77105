' Defines a typed data set holding one table, named "760_322", whose rows are exposed through
' typed properties. A new instance builds the table's columns and its composite unique key in
' code. A deserialized instance rebuilds them from an XML schema string and then reloads the
' serialized data. Once the table's columns exist, InitVars must run so the cached column fields
' point at them, which is why the clone methods and the deserialization path call it. Rows read
' and write their values through helpers of the row base class, passing both the cell and the
' column name.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Xml

<System.Serializable(), _
 System.Diagnostics.DebuggerStepThrough() > _
Public Class ds760_322
  Inherits DataSetBase

  ''' <summary>
  ''' Cached reference to the single table, set by InitClass or InitVars and returned by the
  ''' _760_322 property; it is Nothing if a deserialized schema has no table of that name.
  ''' </summary>
  Private dt760_322 As _760_322DataTable

  Public Sub New()
    InitClass()
  End Sub

  Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
    ' A stored schema selects the rebuild path; Nothing falls back to the same layout InitClass
    ' builds for a new instance.
    Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
    If Not (strSchema Is Nothing) Then
      Dim ds As New DataSet
      ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
      ' The typed table takes only the schema table's name here; its columns arrive in the Merge
      ' below, which adds any column the target lacks because of MissingSchemaAction.Add.
      If Not (ds.Tables("760_322") Is Nothing) Then Tables.Add(New _760_322DataTable(ds.Tables("760_322")))
      DataSetName = ds.DataSetName
      EnforceConstraints = ds.EnforceConstraints
      Merge(ds, False, System.Data.MissingSchemaAction.Add)
      ' InitVars runs after Merge so the cached fields bind to the table and columns Merge
      ' created.
      InitVars()
    Else
      InitClass()
    End If
    ' GetSerializationData reads the serialized rows into the tables set up above, so the schema
    ' has to be in place before this call.
    GetSerializationData(info, context)
  End Sub

  Friend Sub InitVars()
    dt760_322 = CType(Tables("760_322"), _760_322DataTable)
    If Not dt760_322 Is Nothing Then dt760_322.InitVars()
  End Sub

  Private Sub InitClass()
    DataSetName = "ds760_322"
    EnforceConstraints = True

    dt760_322 = New _760_322DataTable()
    Tables.Add(dt760_322)
  End Sub

  ''' <summary>
  ''' Returning False keeps the Tables collection out of property serialization; the layout comes
  ''' from InitClass or the XmlSchema entry instead.
  ''' </summary>
  Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function

  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function

  ''' <summary>
  ''' Compares the exact runtime type with Is, so a table whose type only derives from objtype is
  ''' not returned. With no match, or an empty collection, the result is Nothing. Example:
  ''' GetTabellaByType(GetType(_760_322DataTable)) returns the one table this set holds.
  ''' </summary>
  Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
    Dim objDt As DataTable
    For Each objDt In Tables
      If objDt.GetType Is objtype Then Return CType(objDt, DataTableBase)
    Next
    Return Nothing
  End Function

  Public ReadOnly Property _760_322() As _760_322DataTable
    Get
      Return dt760_322
    End Get
  End Property

  ''' <summary>
  ''' The base Clone copies only the schema into a new instance; InitVars then rebinds the cached
  ''' table field to the copy's own table, so the copy's _760_322 property returns that table.
  ''' </summary>
  Public Overrides Function Clone() As DataSet
    Dim cln As ds760_322 = CType(MyBase.Clone, ds760_322)
    cln.InitVars()
    Return cln
  End Function

  ''' <summary>
  ''' Typed table with fourteen columns, a five-column primary key, and typed access to its rows.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThrough()> _
  Public Class _760_322DataTable
    Inherits DataTableBase
    Implements System.Collections.IEnumerable

    ''' <summary>
    ''' Column references are cached so the row properties skip name lookups. InitClass fills them
    ''' for a new table, and InitVars fills them when the columns come from elsewhere.
    ''' </summary>
    Private dcFLAG As DataColumn
    Private dcDatVar As DataColumn
    Private dcOraVar As DataColumn
    Private dcFlagEdit As DataColumn
    Private dcChiavePadreDic As DataColumn
    Private dcChiavePadreCustom As DataColumn
    Private dcChiaveCustom As DataColumn
    Private dcCodFis As DataColumn
    Private dcImporto As DataColumn
    Private dcImportoRid As DataColumn
    Private dcDeduzione As DataColumn
    Private dcSys_NumArc As DataColumn
    Private dcSys_Identity As DataColumn
    Private dcSys_NumDic As DataColumn

    ''' <summary>
    ''' Builds a complete table with its columns and key, then assigns fixed values to the settings
    ''' inherited from DataTableBase.
    ''' </summary>
    Friend Sub New()
      MyBase.New("760_322")
      InitClass()
      NomeDatabase = "BNSTUDIO-2023"
      YearForDbUnico = "2023"
      Schema = ""
      OrdineAggiornamento = 0
      ProgramNs = "lannodor"
    End Sub

    ''' <summary>
    ''' Used on the deserialization path. Only the name is taken from the given table and InitClass
    ''' is not called, so the new table has no columns until the data set merges the schema in. The
    ''' inherited settings get the same values as in the parameterless constructor.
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
    ''' Binds each field by column name; a column missing from the table leaves its field Nothing,
    ''' and the matching row property then fails when used.
    ''' </summary>
    Friend Sub InitVars()
      dcFLAG = Columns("FLAG")
      dcDatVar = Columns("DatVar")
      dcOraVar = Columns("OraVar")
      dcFlagEdit = Columns("FlagEdit")
      dcChiavePadreDic = Columns("ChiavePadreDic")
      dcChiavePadreCustom = Columns("ChiavePadreCustom")
      dcChiaveCustom = Columns("ChiaveCustom")
      dcCodFis = Columns("CodFis")
      dcImporto = Columns("Importo")
      dcImportoRid = Columns("ImportoRid")
      dcDeduzione = Columns("Deduzione")
      dcSys_NumArc = Columns("Sys_NumArc")
      dcSys_Identity = Columns("Sys_Identity")
      dcSys_NumDic = Columns("Sys_NumDic")
    End Sub

    ''' <summary>
    ''' MaxLength makes assigning a longer string fail; for example, a 12-character CodFis is
    ''' rejected against its limit of 11.
    ''' </summary>
    Private Sub InitClass()
      dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, MappingType.Element)
      dcFLAG.MaxLength = 1
      Columns.Add(dcFLAG)
      dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, MappingType.Element)
      dcDatVar.MaxLength = 6
      Columns.Add(dcDatVar)
      dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, MappingType.Element)
      dcOraVar.MaxLength = 4
      Columns.Add(dcOraVar)
      dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, MappingType.Element)
      dcFlagEdit.MaxLength = 1
      Columns.Add(dcFlagEdit)
      dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, MappingType.Element)
      dcChiavePadreDic.MaxLength = 4
      ' The PK extended property only tags the column for code that reads ExtendedProperties. The
      ' key actually enforced is the constraint at the end of this method, which also includes
      ' Sys_NumArc and Sys_Identity without this tag.
      dcChiavePadreDic.ExtendedProperties.Add("PK", True)
      Columns.Add(dcChiavePadreDic)
      dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, MappingType.Element)
      dcChiavePadreCustom.MaxLength = 3
      dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
      Columns.Add(dcChiavePadreCustom)
      dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, MappingType.Element)
      dcChiaveCustom.MaxLength = 3
      dcChiaveCustom.ExtendedProperties.Add("PK", True)
      Columns.Add(dcChiaveCustom)
      dcCodFis = New DataColumn("CodFis", GetType(System.String), Nothing, MappingType.Element)
      dcCodFis.MaxLength = 11
      Columns.Add(dcCodFis)
      dcImporto = New DataColumn("Importo", GetType(System.Int64), Nothing, MappingType.Element)
      Columns.Add(dcImporto)
      dcImportoRid = New DataColumn("ImportoRid", GetType(System.Int64), Nothing, MappingType.Element)
      Columns.Add(dcImportoRid)
      dcDeduzione = New DataColumn("Deduzione", GetType(System.Int64), Nothing, MappingType.Element)
      Columns.Add(dcDeduzione)
      dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, MappingType.Element)
      dcSys_NumArc.MaxLength = 3
      Columns.Add(dcSys_NumArc)
      ' Sys_Identity numbers new rows 1, 2, 3 and so on within this table instance, which keeps
      ' the five-column key distinct even when the other four parts repeat.
      dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, MappingType.Element)
      dcSys_Identity.AllowDBNull = False
      dcSys_Identity.AutoIncrement = True
      dcSys_Identity.AutoIncrementSeed = 1
      dcSys_Identity.AutoIncrementStep = 1
      Columns.Add(dcSys_Identity)
      dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, MappingType.Element)
      ' Sys_NumDic has no default, so a row added without setting it is rejected for its null
      ' value.
      dcSys_NumDic.AllowDBNull = False
      Columns.Add(dcSys_NumDic)
      ' Passing True makes these five columns the table's primary key, which FindByKey relies on;
      ' FindByKey must supply its values in the order given here.
      Constraints.Add(New UniqueConstraint("Uqc760_322", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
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

    Public ReadOnly Property CodFisColumn() As DataColumn
      Get
        Return dcCodFis
      End Get
    End Property

    Public ReadOnly Property ImportoColumn() As DataColumn
      Get
        Return dcImporto
      End Get
    End Property

    Public ReadOnly Property ImportoRidColumn() As DataColumn
      Get
        Return dcImportoRid
      End Get
    End Property

    Public ReadOnly Property DeduzioneColumn() As DataColumn
      Get
        Return dcDeduzione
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
        Return Rows.Count
      End Get
    End Property

    ''' <summary>
    ''' NewRowFromBuilder creates every row as a _760_322Row, so the cast holds; an index outside 0
    ''' to Count - 1 throws.
    ''' </summary>
    Default Public ReadOnly Property Item(ByVal index As Integer) As _760_322Row
      Get
        Return CType(Rows(index), _760_322Row)
      End Get
    End Property

    ''' <summary>
    ''' As with the data set's Clone, the copy's cached column fields are rebound to its own
    ''' columns.
    ''' </summary>
    Public Overrides Function Clone() As DataTable
      Dim cln As _760_322DataTable = CType(MyBase.Clone, _760_322DataTable)
      cln.InitVars()
      Return cln
    End Function

    ''' <summary>
    ''' Returns a detached row that joins the table only through Add_760_322Row, where the length
    ''' limits, non-null columns and unique key are checked.
    ''' </summary>
    Public Function New_760_322Row() As _760_322Row
      Return CType(NewRow(), _760_322Row)
    End Function

    ''' <summary>
    ''' Rows.Remove takes the row out of the collection rather than marking it deleted, so no
    ''' pending delete remains for it.
    ''' </summary>
    Public Sub Remove_760_322Row(ByVal row As _760_322Row)
      Rows.Remove(row)
    End Sub

    Public Sub Add_760_322Row(ByVal row As _760_322Row)
      Rows.Add(row)
    End Sub

    ''' <summary>
    ''' Yields the rows typed as Object, so a For Each over the table can declare its variable as
    ''' _760_322Row.
    ''' </summary>
    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
      Return MyBase.Rows.GetEnumerator
    End Function

    ''' <summary>
    ''' Together with GetRowType, this makes every row the table creates a _760_322Row, including
    ''' rows from NewRow, Merge and loading.
    ''' </summary>
    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
      Return New _760_322Row(builder)
    End Function

    Protected Overrides Function GetRowType() As System.Type
      Return GetType(_760_322Row)
    End Function

    ''' <summary>
    ''' Values follow the key's column order. For example, FindByKey(a, b, c, d, 5) looks for the
    ''' row whose Sys_Identity is 5 and whose other four key parts equal a to d, and returns Nothing
    ''' when none matches.
    ''' </summary>
    Public Function FindByKey(ByVal ChiavePadreDic As System.String, ByVal ChiavePadreCustom As System.String, ByVal ChiaveCustom As System.String, ByVal Sys_NumArc As System.String, ByVal Sys_Identity As System.Int32) As _760_322Row
      Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_322Row)
    End Function

  End Class

  ''' <summary>
  ''' Typed row whose properties read and write cells of the _760_322DataTable columns through the
  ''' DataRowBase helpers.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThrough()> _
  Public Class _760_322Row
    Inherits DataRowBase

    Private dt760_322 As _760_322DataTable

    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)
      ' The table is cached once, and every property reads bridator column through this field.
      dt760_322 = CType(Table, _760_322DataTable)
    End Sub

    ''' <summary>
    ''' Each string property reads through GetFieldString and writes through SetField, passing the
    ''' cell value and the column name to the row base class.
    ''' </summary>
    Public Property FLAG() As System.String
      Get
        Return GetFieldString(Me(dt760_322.FLAGColumn), dt760_322.FLAGColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        SetField(Me(dt760_322.FLAGColumn), Value, dt760_322.FLAGColumn.ColumnName)
      End Set
    End Property

    Public Property DatVar() As System.String
      Get
        Return GetFieldString(Me(dt760_322.DatVarColumn), dt760_322.DatVarColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        SetField(Me(dt760_322.DatVarColumn), Value, dt760_322.DatVarColumn.ColumnName)
      End Set
    End Property

    Public Property OraVar() As System.String
      Get
        Return GetFieldString(Me(dt760_322.OraVarColumn), dt760_322.OraVarColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        SetField(Me(dt760_322.OraVarColumn), Value, dt760_322.OraVarColumn.ColumnName)
      End Set
    End Property

    Public Property FlagEdit() As System.String
      Get
        Return GetFieldString(Me(dt760_322.FlagEditColumn), dt760_322.FlagEditColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        SetField(Me(dt760_322.FlagEditColumn), Value, dt760_322.FlagEditColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' One of the five key parts; changing it on a row already in the table is checked against the
    ''' unique constraint.
    ''' </summary>
    Public Property ChiavePadreDic() As System.String
      Get
        Return GetFieldString(Me(dt760_322.ChiavePadreDicColumn), dt760_322.ChiavePadreDicColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        SetField(Me(dt760_322.ChiavePadreDicColumn), Value, dt760_322.ChiavePadreDicColumn.ColumnName)
      End Set
    End Property

    Public Property ChiavePadreCustom() As System.String
      Get
        Return GetFieldString(Me(dt760_322.ChiavePadreCustomColumn), dt760_322.ChiavePadreCustomColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        SetField(Me(dt760_322.ChiavePadreCustomColumn), Value, dt760_322.ChiavePadreCustomColumn.ColumnName)
      End Set
    End Property

    Public Property ChiaveCustom() As System.String
      Get
        Return GetFieldString(Me(dt760_322.ChiaveCustomColumn), dt760_322.ChiaveCustomColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        SetField(Me(dt760_322.ChiaveCustomColumn), Value, dt760_322.ChiaveCustomColumn.ColumnName)
      End Set
    End Property

    Public Property CodFis() As System.String
      Get
        Return GetFieldString(Me(dt760_322.CodFisColumn), dt760_322.CodFisColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        SetField(Me(dt760_322.CodFisColumn), Value, dt760_322.CodFisColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' The parameterless getter is the same read as the overload below, with bolNegative fixed to
    ''' False.
    ''' </summary>
    Public Property Importo() As System.Int64
      Get
        Return GetFieldlong(Me(dt760_322.ImportoColumn), dt760_322.ImportoColumn.ColumnName, False)
      End Get
      Set(ByVal Value As System.Int64)
        SetField(Me(dt760_322.ImportoColumn), Value, dt760_322.ImportoColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Passes bolNegative to GetFieldlong unchanged; this overload has no setter.
    ''' </summary>
    Public ReadOnly Property Importo(ByVal bolNegative As Boolean) As System.Int64
      Get
        Return GetFieldlong(Me(dt760_322.ImportoColumn), dt760_322.ImportoColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Same read and write pattern as Importo, with the same bolNegative overload below.
    ''' </summary>
    Public Property ImportoRid() As System.Int64
      Get
        Return GetFieldlong(Me(dt760_322.ImportoRidColumn), dt760_322.ImportoRidColumn.ColumnName, False)
      End Get
      Set(ByVal Value As System.Int64)
        SetField(Me(dt760_322.ImportoRidColumn), Value, dt760_322.ImportoRidColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property ImportoRid(ByVal bolNegative As Boolean) As System.Int64
      Get
        Return GetFieldlong(Me(dt760_322.ImportoRidColumn), dt760_322.ImportoRidColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Same read and write pattern as Importo, with the same bolNegative overload below.
    ''' </summary>
    Public Property Deduzione() As System.Int64
      Get
        Return GetFieldlong(Me(dt760_322.DeduzioneColumn), dt760_322.DeduzioneColumn.ColumnName, False)
      End Get
      Set(ByVal Value As System.Int64)
        SetField(Me(dt760_322.DeduzioneColumn), Value, dt760_322.DeduzioneColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property Deduzione(ByVal bolNegative As Boolean) As System.Int64
      Get
        Return GetFieldlong(Me(dt760_322.DeduzioneColumn), dt760_322.DeduzioneColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Sys_NumArc is part of the unique key although it is not tagged PK.
    ''' </summary>
    Public Property Sys_NumArc() As System.String
      Get
        Return GetFieldString(Me(dt760_322.Sys_NumArcColumn), dt760_322.Sys_NumArcColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        SetField(Me(dt760_322.Sys_NumArcColumn), Value, dt760_322.Sys_NumArcColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Sys_Identity is filled by auto-increment when a row is created; a value written here is
    ''' still part of the unique key and must not duplicate another row's key.
    ''' </summary>
    Public Property Sys_Identity() As System.Int32
      Get
        Return GetFieldInt(Me(dt760_322.Sys_IdentityColumn), dt760_322.Sys_IdentityColumn.ColumnName)
      End Get
      Set(ByVal Value As System.Int32)
        SetField(Me(dt760_322.Sys_IdentityColumn), Value, dt760_322.Sys_IdentityColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Sys_NumDic cannot hold DBNull, so it needs a value before the row is added.
    ''' </summary>
    Public Property Sys_NumDic() As System.Int32
      Get
        Return GetFieldInt(Me(dt760_322.Sys_NumDicColumn), dt760_322.Sys_NumDicColumn.ColumnName)
      End Get
      Set(ByVal Value As System.Int32)
        SetField(Me(dt760_322.Sys_NumDicColumn), Value, dt760_322.Sys_NumDicColumn.ColumnName)
      End Set
    End Property

  End Class
End Class
