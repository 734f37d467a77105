' A strongly typed DataSet that holds one table, "760_053", with ten columns and rows exposed
' through typed properties. New data sets build the table and its columns from code. Deserialized
' data sets rebuild the table from an embedded XML schema and then load the rows. Each copy path
' (serialization, Clone) must call InitVars afterwards so the cached table and column fields point
' at the new instance's own objects. Rows are looked up by the composite key KeyMemo plus
' Sys_NumArc.
Option Explicit On
Option Strict On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System
Imports System.Collections
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Common
Imports System.Runtime.Serialization
Imports System.Xml

<Serializable(), _
System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_053
  Inherits DataSetBase
  Public Sub New()
    ' The table is built from code only here; the serialization constructor takes its schema from
    ' the stream instead.
    InitClass()
  End Sub
  Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
    ' When the stream carries no "XmlSchema" entry, the value is Nothing and the Else branch
    ' builds the default schema.
    Dim XmlSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
    If XmlSchema IsNot Nothing Then
      Dim dstemp As New DataSet()
      dstemp.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(XmlSchema)))
      ' If the schema lacks this table, no typed table is added and the table field stays Nothing
      ' after InitVars.
      If dstemp.Tables("760_053") IsNot Nothing Then
        Me.Tables.Add(New _760_053DataTable(dstemp.Tables("760_053")))
      End If

      Me.DataSetName = dstemp.DataSetName
      Me.EnforceConstraints = dstemp.EnforceConstraints
      ' Merging the schema-only set adds any tables, columns or constraints it has that this
      ' instance still lacks; the data is loaded only later.
      Me.Merge(dstemp, False, System.Data.MissingSchemaAction.Add)
      ' Binds the table field to the typed table added above; skipping it would leave the property
      ' returning Nothing.
      Me.InitVars()
    Else
      Me.InitClass()
    End If
    ' Runs after the schema is in place, so the serialized rows are read into the right columns.
    Me.GetSerializationData(info, context)
  End Sub
  Friend Sub InitVars()
    ' Throws InvalidCastException if a table named "760_053" exists but is a plain DataTable
    ' rather than the typed one.
    dt760_053 = CType(Me.Tables("760_053"), _760_053DataTable)
    If dt760_053 IsNot Nothing Then
      dt760_053.InitVars()
    End If
  End Sub
  Private Sub InitClass()
    DataSetName = "ds760_053"
    Me.EnforceConstraints = True
    dt760_053 = New _760_053DataTable()
    Me.Tables.Add(dt760_053)
  End Sub
  ''' <summary>
  ''' Returning False keeps the Tables and Relations collections out of property-based persistence;
  ''' the schema travels in the "XmlSchema" entry instead.
  ''' </summary>
  Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function
  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function

  ''' <summary>
  ''' Matches on the exact runtime type, so a table of a derived type does not match; returns
  ''' Nothing when no table matches.
  ''' </summary>
  Public Overloads Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
    Dim table As DataTable
    For Each table In Me.Tables
      If table.GetType Is objtype Then
        Return CType(table, DataTableBase)
      End If
    Next
    Return Nothing
  End Function

  Public ReadOnly Property _760_053() As _760_053DataTable
    Get
      Return dt760_053
    End Get
  End Property

  Public Overrides Function Clone() As DataSet
    ' The base clone copies the schema into a new instance, but its private field still needs
    ' binding, which InitVars does.
    Dim ds As ds760_053 = CType(MyBase.Clone, ds760_053)
    ds.InitVars()
    Return ds
  End Function

  ''' <summary>
  ''' Cached reference to the typed table, set by InitClass or InitVars.
  ''' </summary>
  Private dt760_053 As _760_053DataTable

  <System.Diagnostics.DebuggerStepThrough()> _
  Public Class _760_053DataTable
    Inherits DataTableBase
    Implements IEnumerable

    Friend Sub New()
      MyBase.New("760_053")
      Me.InitClass()
      ' Both constructors assign the same values to these base properties, so a table made either
      ' way carries them.
      Me.NomeDatabase = "TELROTRO-2023" : Me.YearForDbUnico = "2023" : Me.Schema = "" : Me.OrdineAggiornamento = 0 : Me.ProgramNs = "lannodor"
    End Sub

    Friend Sub New(ByVal table As DataTable)
      ' Does not call InitClass; the columns come from the merged schema and are bound to the
      ' fields by a later InitVars.
      MyBase.New(table.TableName)
      Me.NomeDatabase = "TELROTRO-2023" : Me.YearForDbUnico = "2023" : Me.Schema = "" : Me.OrdineAggiornamento = 0 : Me.ProgramNs = "lannodor"
    End Sub

    ''' <summary>
    ''' Looks columns up by name; a column missing from the schema leaves its field Nothing, and the
    ''' matching Column property then returns Nothing.
    ''' </summary>
    Friend Sub InitVars()
      dcFLAG = Me.Columns("FLAG")
      dcDatVar = Me.Columns("DatVar")
      dcOraVar = Me.Columns("OraVar")
      dcFlagEdit = Me.Columns("FlagEdit")
      dcKeyMemo = Me.Columns("KeyMemo")
      dcDescr = Me.Columns("Descr")
      dcLenDoc = Me.Columns("LenDoc")
      dcMemoText = Me.Columns("MemoText")
      dcSys_NumArc = Me.Columns("Sys_NumArc")
      dcSys_Identity = Me.Columns("Sys_Identity")
    End Sub

    Private Sub InitClass()
      dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
      ' DataColumn enforces MaxLength on string values, so assigning a longer string throws; for
      ' example, a 7-character DatVar exceeds its limit of 6.
      dcFLAG.MaxLength = 1
      MyBase.Columns.Add(dcFLAG)
      dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcDatVar.MaxLength = 6
      MyBase.Columns.Add(dcDatVar)
      dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcOraVar.MaxLength = 4
      MyBase.Columns.Add(dcOraVar)
      dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcFlagEdit.MaxLength = 1
      MyBase.Columns.Add(dcFlagEdit)
      dcKeyMemo = New DataColumn("KeyMemo", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcKeyMemo.MaxLength = 17
      ' Marks the column in its extended properties only; the real key is the constraint added at
      ' the end.
      dcKeyMemo.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(dcKeyMemo)
      dcDescr = New DataColumn("Descr", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcDescr.MaxLength = 30
      MyBase.Columns.Add(dcDescr)
      dcLenDoc = New DataColumn("LenDoc", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcLenDoc)
      dcMemoText = New DataColumn("MemoText", GetType(System.String), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcMemoText)
      dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcSys_NumArc.MaxLength = 3
      MyBase.Columns.Add(dcSys_NumArc)
      dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      ' Values are generated for new rows: the first row gets 1, the next 2, and so on. Null is
      ' rejected.
      dcSys_Identity.AllowDBNull = False : dcSys_Identity.AutoIncrement = True : dcSys_Identity.AutoIncrementSeed = 1 : dcSys_Identity.AutoIncrementStep = 1
      MyBase.Columns.Add(dcSys_Identity)
      ' The final True makes this pair the table's primary key. FindByKey depends on that key, and
      ' a second row with the same KeyMemo and Sys_NumArc is rejected.
      Me.Constraints.Add(New UniqueConstraint("Uqc760_053", New DataColumn() {dcKeyMemo, dcSys_NumArc}, True))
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
    Public ReadOnly Property KeyMemoColumn() As DataColumn
      Get
        Return dcKeyMemo
      End Get
    End Property
    Public ReadOnly Property DescrColumn() As DataColumn
      Get
        Return dcDescr
      End Get
    End Property
    Public ReadOnly Property LenDocColumn() As DataColumn
      Get
        Return dcLenDoc
      End Get
    End Property
    Public ReadOnly Property MemoTextColumn() As DataColumn
      Get
        Return dcMemoText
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
    Public ReadOnly Property Count() As Integer
      Get
        Return Me.Rows.Count
      End Get
    End Property
    Default Public ReadOnly Property Item(ByVal index As Integer) As _760_053Row
      Get
        ' An index outside 0 to Count minus 1 throws from the Rows collection.
        Return CType(Me.Rows(index), _760_053Row)
      End Get
    End Property
    Public Overrides Function Clone() As DataTable
      ' The copy's column fields are re-bound so they refer to bridator own columns, not to this
      ' table's.
      Dim dt760_053 As _760_053DataTable = CType(MyBase.Clone, _760_053DataTable)
      dt760_053.InitVars()
      Return dt760_053
    End Function

    ''' <summary>
    ''' The cast holds because NewRowFromBuilder makes NewRow return the typed row class.
    ''' </summary>
    Public Function New_760_053Row() As _760_053Row
      Return CType(Me.NewRow(), _760_053Row)
    End Function

    Public Sub Remove_760_053Row(ByVal row As _760_053Row)
      ' Removes the row from the collection at once instead of marking it Deleted, so no pending
      ' deletion remains for a later update.
      Me.Rows.Remove(row)
    End Sub

    Public Sub Add_760_053Row(ByVal row As _760_053Row)
      Me.Rows.Add(row)
    End Sub

    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
      ' Yields the rows as they stand in Rows, including rows marked Deleted, whose field values
      ' cannot be read.
      Return Me.Rows.GetEnumerator
    End Function
    ''' <summary>
    ''' Together with GetRowType, this makes every row the table creates a _760_053Row.
    ''' </summary>
    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
      Return New _760_053Row(builder)
    End Function

    Protected Overrides Function GetRowType() As System.Type
      Return GetType(_760_053Row)
    End Function
    Public Function FindByKey(ByVal KeyMemo As String, ByVal Sys_NumArc As String) As _760_053Row
      ' The values must follow the key order, KeyMemo then Sys_NumArc. Returns Nothing when no row
      ' matches, and throws if the table has no primary key, as with a schema that lacks the
      ' constraint.
      Return CType(Me.Rows.Find(New Object() {KeyMemo, Sys_NumArc}), _760_053Row)
    End Function
    Private dcFLAG As DataColumn

    Private dcDatVar As DataColumn

    Private dcOraVar As DataColumn

    Private dcFlagEdit As DataColumn

    Private dcKeyMemo As DataColumn

    Private dcDescr As DataColumn

    Private dcLenDoc As DataColumn

    Private dcMemoText As DataColumn

    Private dcSys_NumArc As DataColumn

    Private dcSys_Identity As DataColumn

  End Class


  <System.Diagnostics.DebuggerStepThrough()> _
  Public Class _760_053Row
    Inherits DataRowBase

    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)
      ' Caches the owning table so each property can reach its column; every property below
      ' depends on this cast.
      Me.dt760_053 = CType(Me.Table, _760_053DataTable)
    End Sub
    Public Property FLAG() As String
      Get
        ' Each getter and setter passes the raw column value and the column name to the base-class
        ' helpers, which decide how Null and conversion are handled.
        Return GetFieldString(Me(dt760_053.FLAGColumn), dt760_053.FLAGColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me(dt760_053.FLAGColumn), value, dt760_053.FLAGColumn.ColumnName)
      End Set
    End Property
    Public Property DatVar() As String
      Get
        Return GetFieldString(Me(dt760_053.DatVarColumn), dt760_053.DatVarColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me(dt760_053.DatVarColumn), value, dt760_053.DatVarColumn.ColumnName)
      End Set
    End Property
    Public Property OraVar() As String
      Get
        Return GetFieldString(Me(dt760_053.OraVarColumn), dt760_053.OraVarColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me(dt760_053.OraVarColumn), value, dt760_053.OraVarColumn.ColumnName)
      End Set
    End Property
    Public Property FlagEdit() As String
      Get
        Return GetFieldString(Me(dt760_053.FlagEditColumn), dt760_053.FlagEditColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me(dt760_053.FlagEditColumn), value, dt760_053.FlagEditColumn.ColumnName)
      End Set
    End Property
    Public Property KeyMemo() As String
      Get
        Return GetFieldString(Me(dt760_053.KeyMemoColumn), dt760_053.KeyMemoColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me(dt760_053.KeyMemoColumn), value, dt760_053.KeyMemoColumn.ColumnName)
      End Set
    End Property
    Public Property Descr() As String
      Get
        Return GetFieldString(Me(dt760_053.DescrColumn), dt760_053.DescrColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me(dt760_053.DescrColumn), value, dt760_053.DescrColumn.ColumnName)
      End Set
    End Property
    Public Property LenDoc() As Int32
      Get
        ' The integer columns go through the Int helper, while the others use the string helper.
        Return GetFieldInt(Me(dt760_053.LenDocColumn), dt760_053.LenDocColumn.ColumnName)
      End Get
      Set(ByVal value As Int32)
        SetField(Me(dt760_053.LenDocColumn), value, dt760_053.LenDocColumn.ColumnName)
      End Set
    End Property
    Public Property MemoText() As String
      Get
        Return GetFieldString(Me(dt760_053.MemoTextColumn), dt760_053.MemoTextColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me(dt760_053.MemoTextColumn), value, dt760_053.MemoTextColumn.ColumnName)
      End Set
    End Property
    Public Property Sys_NumArc() As String
      Get
        Return GetFieldString(Me(dt760_053.Sys_NumArcColumn), dt760_053.Sys_NumArcColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me(dt760_053.Sys_NumArcColumn), value, dt760_053.Sys_NumArcColumn.ColumnName)
      End Set
    End Property
    Public Property Sys_Identity() As Int32
      Get
        Return GetFieldInt(Me(dt760_053.Sys_IdentityColumn), dt760_053.Sys_IdentityColumn.ColumnName)
      End Get
      Set(ByVal value As Int32)
        ' Setting a value by hand overrides the auto-increment; since Sys_Identity is not part of
        ' the unique key, duplicate values are not rejected.
        SetField(Me(dt760_053.Sys_IdentityColumn), value, dt760_053.Sys_IdentityColumn.ColumnName)
      End Set
    End Property
    Private dt760_053 As _760_053DataTable
  End Class

End Class
