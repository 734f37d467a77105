' Defines a typed ADO.NET DataSet that holds one table, "760_064", with twelve mostly fixed-length
' string columns and a five-column primary key. The table class defines the columns and caches a
' reference to each, the row class reads and writes fields through those cached columns, and the
' DataSet keeps a reference to its single table. Every path that builds the table without
' InitClass (deserialization, Clone) must call InitVars afterwards, or the cached column and table
' references stay Nothing or point at another instance. Rows are created by NewRowFromBuilder, so
' every row in the table is a _760_064Row and the typed casts succeed.
Imports System.Data
Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), DebuggerStepThrough()> _
Public Class ds760_064
  Inherits DataSetBase
  Private dt760_064 As _760_064DataTable

  Public Sub New()
    InitClass()
  End Sub

  ''' <summary>
  ''' Deserialization constructor: the schema string stored under "XmlSchema" is parsed into a
  ''' scratch DataSet, and its structure is copied into this instance before the row data is read.
  ''' </summary>
  Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)

    Dim schema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
    ' This branch runs only when a schema string was stored; otherwise the table is built from
    ' scratch by InitClass.
    If (Not (schema) Is Nothing) Then
      Dim ds As DataSet = New DataSet
      ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(schema)))
      If Not (ds.Tables("760_064") Is Nothing) Then
        ' The table is added empty here; bridator columns come from the Merge below. InitVars must
        ' run after that, or the cached column fields stay Nothing.
        Me.Tables.Add(New _760_064DataTable(ds.Tables("760_064")))
      End If
      ' Name and constraint enforcement are copied from the schema before Merge, so the merged
      ' structure is checked under the same setting it was written with.
      Me.DataSetName = ds.DataSetName
      Me.EnforceConstraints = ds.EnforceConstraints
      ' With MissingSchemaAction.Add the merge creates every column and constraint the schema has
      ' and this instance lacks; preserveChanges False takes the schema side.
      Me.Merge(ds, False, MissingSchemaAction.Add)
      Me.InitVars()
    Else
      Me.InitClass()
    End If
    ' Row data is read from the serialization info only after the table and its columns exist, so
    ' the values have somewhere to go.
    Me.GetSerializationData(info, context)

  End Sub

  ''' <summary>
  ''' Rebinds the cached table reference by name and lets the table rebind its columns. If no
  ''' "760_064" table exists, the reference stays Nothing and the column step is skipped.
  ''' </summary>
  Friend Sub InitVars()
    dt760_064 = CType(Me.Tables("760_064"), _760_064DataTable)
    If Not (dt760_064 Is Nothing) Then
      dt760_064.InitVars()
    End If
  End Sub

  ''' <summary>
  ''' Used by the default constructor and by deserialization when no schema was stored. The table
  ''' builds its own columns in its constructor.
  ''' </summary>
  Private Sub InitClass()
    Me.DataSetName = "ds760_064"
    Me.EnforceConstraints = True
    dt760_064 = New _760_064DataTable
    Me.Tables.Add(dt760_064)
  End Sub

  ''' <summary>
  ''' Returning False keeps Tables and Relations from being written as separate serialized
  ''' properties. The deserializing constructor rebuilds the table from the stored schema instead.
  ''' </summary>
  Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function

  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function

  ''' <summary>
  ''' Matches on the exact runtime type, so a subclass of objtype is not found. Returns Nothing when
  ''' no table matches.
  ''' </summary>
  Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
    For Each dt As DataTable In Tables
      If (Equals(dt.GetType, objtype)) Then
        Return CType(dt, DataTableBase)
      End If
    Next
    Return Nothing
  End Function

  Public ReadOnly Property _760_064() As _760_064DataTable
    Get
      Return Me.dt760_064
    End Get
  End Property

  ''' <summary>
  ''' The base clone copies structure only. InitVars points the copy's typed references at its own
  ''' table rather than leaving them unset.
  ''' </summary>
  Public Overrides Function Clone() As DataSet
    Dim cln As ds760_064 = CType(MyBase.Clone, ds760_064)
    cln.InitVars()
    Return cln
  End Function

  ''' <summary>
  ''' Strongly typed table. The dc fields cache its columns so row accessors need no lookup by name
  ''' on each access.
  ''' </summary>
  <DebuggerStepThrough()> Public Class _760_064DataTable
    Inherits DataTableBase
    Implements IEnumerable

    Private dcFLAG As DataColumn
    Private dcDatVar As DataColumn
    Private dcOraVar As DataColumn
    Private dcFlagEdit As DataColumn
    Private dcChiavePadreDic As DataColumn
    Private dcChiavePadreCustom As DataColumn
    Private dcChiaveCustom As DataColumn
    Private dcCodFis1 As DataColumn
    Private dcCodFis2 As DataColumn
    Private dcSys_NumArc As DataColumn
    Private dcSys_Identity As DataColumn
    Private dcSys_NumDic As DataColumn

    ''' <summary>
    ''' Builds every column through InitClass, then sets the base-class properties. The order does
    ''' not matter, because InitClass touches only columns and constraints.
    ''' </summary>
    Friend Sub New()
      MyBase.New("760_064")
      Me.InitClass()
      Me.NomeDatabase = "BNSTUDIO-2023"
      Me.YearForDbUnico = "2023"
      Me.Schema = ""
      Me.OrdineAggiornamento = 0
      Me.ProgramNs = "lannodor"
    End Sub

    ''' <summary>
    ''' Used during deserialization. Only the table name is taken from the argument, so this table
    ''' starts with no columns until the owning DataSet merges the schema into it.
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
    ''' Looks up each column by name. A name missing from the current schema leaves its field
    ''' Nothing, and the matching row property then fails when used.
    ''' </summary>
    Friend Sub InitVars()
      dcFLAG = Me.Columns("FLAG")
      dcDatVar = Me.Columns("DatVar")
      dcOraVar = Me.Columns("OraVar")
      dcFlagEdit = Me.Columns("FlagEdit")
      dcChiavePadreDic = Me.Columns("ChiavePadreDic")
      dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
      dcChiaveCustom = Me.Columns("ChiaveCustom")
      dcCodFis1 = Me.Columns("CodFis1")
      dcCodFis2 = Me.Columns("CodFis2")
      dcSys_NumArc = Me.Columns("Sys_NumArc")
      dcSys_Identity = Me.Columns("Sys_Identity")
      dcSys_NumDic = Me.Columns("Sys_NumDic")
    End Sub

    ''' <summary>
    ''' MaxLength is enforced by DataColumn: assigning "AB" to FLAG (MaxLength 1) raises an
    ''' ArgumentException, while "A" is accepted.
    ''' </summary>
    Private Sub InitClass()
      dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, MappingType.Element)
      dcFLAG.MaxLength = 1
      Me.Columns.Add(dcFLAG)
      dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, MappingType.Element)
      dcDatVar.MaxLength = 6
      Me.Columns.Add(dcDatVar)
      dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, MappingType.Element)
      dcOraVar.MaxLength = 4
      Me.Columns.Add(dcOraVar)
      dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, MappingType.Element)
      dcFlagEdit.MaxLength = 1
      Me.Columns.Add(dcFlagEdit)
      dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(String), Nothing, MappingType.Element)
      dcChiavePadreDic.MaxLength = 4
      dcChiavePadreDic.ExtendedProperties.Add("PK", True)
      Me.Columns.Add(dcChiavePadreDic)
      dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(String), Nothing, MappingType.Element)
      dcChiavePadreCustom.MaxLength = 3
      dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
      Me.Columns.Add(dcChiavePadreCustom)
      dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, MappingType.Element)
      dcChiaveCustom.MaxLength = 3
      dcChiaveCustom.ExtendedProperties.Add("PK", True)
      Me.Columns.Add(dcChiaveCustom)
      dcCodFis1 = New DataColumn("CodFis1", GetType(String), Nothing, MappingType.Element)
      dcCodFis1.MaxLength = 11
      Me.Columns.Add(dcCodFis1)
      dcCodFis2 = New DataColumn("CodFis2", GetType(String), Nothing, MappingType.Element)
      dcCodFis2.MaxLength = 11
      Me.Columns.Add(dcCodFis2)
      dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, MappingType.Element)
      dcSys_NumArc.MaxLength = 3
      Me.Columns.Add(dcSys_NumArc)
      ' AutoIncrement with seed 1 and step 1 gives rows created by NewRow the values 1, 2, 3 and
      ' so on. This makes the five-column key distinct even when the other four key values repeat.
      dcSys_Identity = New DataColumn("Sys_Identity", GetType(Int32), Nothing, MappingType.Element)
      dcSys_Identity.AllowDBNull = False
      dcSys_Identity.AutoIncrement = True
      dcSys_Identity.AutoIncrementSeed = 1
      dcSys_Identity.AutoIncrementStep = 1
      Me.Columns.Add(dcSys_Identity)
      ' Sys_NumDic disallows null and has no default, so a row added without setting it raises
      ' NoNullAllowedException.
      dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Int32), Nothing, MappingType.Element)
      dcSys_NumDic.AllowDBNull = False
      Me.Columns.Add(dcSys_NumDic)
      ' The final True makes this constraint the table's primary key, which FindByKey needs. Two
      ' rows with equal values in all five columns raise ConstraintException while
      ' EnforceConstraints is True.
      Me.Constraints.Add(New UniqueConstraint("Uqc760_064", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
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

    Public ReadOnly Property CodFis1Column() As DataColumn
      Get
        Return dcCodFis1
      End Get
    End Property

    Public ReadOnly Property CodFis2Column() As DataColumn
      Get
        Return dcCodFis2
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
        Return Me.Rows.Count
      End Get
    End Property

    ''' <summary>
    ''' Indexes Rows directly, so valid indexes run from 0 to Count - 1. Any other index raises an
    ''' exception.
    ''' </summary>
    Public Default ReadOnly Property Item(ByVal index As Integer) As _760_064Row
      Get
        Return CType(Rows(index), _760_064Row)
      End Get
    End Property

    ''' <summary>
    ''' Rebinds the cloned table's column fields to its own columns, because the base clone does not
    ''' copy them.
    ''' </summary>
    Public Overrides Function Clone() As DataTable
      Dim cln As _760_064DataTable = CType(MyBase.Clone, _760_064DataTable)
      cln.InitVars()
      Return cln
    End Function

    ''' <summary>
    ''' The returned row is detached until it is passed to Add_760_064Row, but NewRow has already
    ''' given it the next Sys_Identity value.
    ''' </summary>
    Public Function New_760_064Row() As _760_064Row
      Return CType(Me.NewRow, _760_064Row)
    End Function

    Public Sub Remove_760_064Row(ByVal row As _760_064Row)
      Me.Rows.Remove(row)
    End Sub

    Public Sub Add_760_064Row(ByVal row As _760_064Row)
      Me.Rows.Add(row)
    End Sub

    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
      Return Me.Rows.GetEnumerator
    End Function

    ''' <summary>
    ''' Makes every row this table creates a _760_064Row, which is what lets Item and New_760_064Row
    ''' cast without failing.
    ''' </summary>
    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
      Return New _760_064Row(builder)
    End Function

    Protected Overrides Function GetRowType() As System.Type
      Return GetType(_760_064Row)
    End Function

    ''' <summary>
    ''' Key values must be given in the order the constraint declares them. When no row matches,
    ''' Find returns Nothing and so does this method.
    ''' </summary>
    Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Int32) As _760_064Row
      Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_064Row)
    End Function

  End Class

  <DebuggerStepThrough()> Public Class _760_064Row
    Inherits DataRowBase
    ''' <summary>
    ''' Cached once from the owning table when the row is built, so the properties below reach their
    ''' columns through it.
    ''' </summary>
    Private dt760_064 As _760_064DataTable

    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)
      Me.dt760_064 = CType(Me.Table, _760_064DataTable)
    End Sub

    ''' <summary>
    ''' Each property passes the column's current value and its name to the base-class helpers:
    ''' GetFieldString or GetFieldInt to read, SetField to write.
    ''' </summary>
    Public Property FLAG() As String
      Get
        Return GetFieldString(Item(dt760_064.FLAGColumn), Me.dt760_064.FLAGColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Item(dt760_064.FLAGColumn), Value, Me.dt760_064.FLAGColumn.ColumnName)
      End Set
    End Property

    Public Property DatVar() As String
      Get
        Return GetFieldString(Item(dt760_064.DatVarColumn), Me.dt760_064.DatVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Item(dt760_064.DatVarColumn), Value, Me.dt760_064.DatVarColumn.ColumnName)
      End Set
    End Property

    Public Property OraVar() As String
      Get
        Return GetFieldString(Item(dt760_064.OraVarColumn), Me.dt760_064.OraVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Item(dt760_064.OraVarColumn), Value, Me.dt760_064.OraVarColumn.ColumnName)
      End Set
    End Property

    Public Property FlagEdit() As String
      Get
        Return GetFieldString(Item(dt760_064.FlagEditColumn), Me.dt760_064.FlagEditColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Item(dt760_064.FlagEditColumn), Value, Me.dt760_064.FlagEditColumn.ColumnName)
      End Set
    End Property

    Public Property ChiavePadreDic() As String
      Get
        Return GetFieldString(Item(dt760_064.ChiavePadreDicColumn), Me.dt760_064.ChiavePadreDicColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Item(dt760_064.ChiavePadreDicColumn), Value, Me.dt760_064.ChiavePadreDicColumn.ColumnName)
      End Set
    End Property

    Public Property ChiavePadreCustom() As String
      Get
        Return GetFieldString(Item(dt760_064.ChiavePadreCustomColumn), Me.dt760_064.ChiavePadreCustomColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Item(dt760_064.ChiavePadreCustomColumn), Value, Me.dt760_064.ChiavePadreCustomColumn.ColumnName)
      End Set
    End Property

    Public Property ChiaveCustom() As String
      Get
        Return GetFieldString(Item(dt760_064.ChiaveCustomColumn), Me.dt760_064.ChiaveCustomColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Item(dt760_064.ChiaveCustomColumn), Value, Me.dt760_064.ChiaveCustomColumn.ColumnName)
      End Set
    End Property

    Public Property CodFis1() As String
      Get
        Return GetFieldString(Item(dt760_064.CodFis1Column), Me.dt760_064.CodFis1Column.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Item(dt760_064.CodFis1Column), Value, Me.dt760_064.CodFis1Column.ColumnName)
      End Set
    End Property

    Public Property CodFis2() As String
      Get
        Return GetFieldString(Item(dt760_064.CodFis2Column), Me.dt760_064.CodFis2Column.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Item(dt760_064.CodFis2Column), Value, Me.dt760_064.CodFis2Column.ColumnName)
      End Set
    End Property

    Public Property Sys_NumArc() As String
      Get
        Return GetFieldString(Item(dt760_064.Sys_NumArcColumn), Me.dt760_064.Sys_NumArcColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Item(dt760_064.Sys_NumArcColumn), Value, Me.dt760_064.Sys_NumArcColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Writing this value overrides the auto-increment number. A value equal to an existing row's,
    ''' with the same other key values, breaks the primary key.
    ''' </summary>
    Public Property Sys_Identity() As Int32
      Get
        Return GetFieldInt(Item(dt760_064.Sys_IdentityColumn), Me.dt760_064.Sys_IdentityColumn.ColumnName)
      End Get
      Set(ByVal Value As Int32)
        SetField(Item(dt760_064.Sys_IdentityColumn), Value, Me.dt760_064.Sys_IdentityColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Reading uses GetFieldInt because the column is Int32, like Sys_Identity.
    ''' </summary>
    Public Property Sys_NumDic() As Int32
      Get
        Return GetFieldInt(Item(dt760_064.Sys_NumDicColumn), Me.dt760_064.Sys_NumDicColumn.ColumnName)
      End Get
      Set(ByVal Value As Int32)
        SetField(Item(dt760_064.Sys_NumDicColumn), Value, Me.dt760_064.Sys_NumDicColumn.ColumnName)
      End Set
    End Property

  End Class

End Class
