' Defines a typed DataSet with one table, "760_102", of fourteen columns, together with a typed
' row class whose properties read and write each column. The dataset creates or rebuilds the
' table. The table creates its columns and keeps a field for each one. Each row reaches its values
' through those fields. Whenever columns come from somewhere other than the table's own InitClass,
' as after deserialization or Clone, InitVars must run so the fields point at the live columns
' again. Option Strict Off allows the Object returned by info.GetValue to be assigned straight to
' a String in the deserialization constructor.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Runtime.Serialization

#Region "Datasets"

<Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_102
  Inherits DataSetBase

  ''' <summary>
  ''' Typed reference to the single table. It is set by InitClass or InitVars, and it is Nothing if
  ''' a deserialized schema had no "760_102" table.
  ''' </summary>
  Private dt760_102 As _760_102DataTable

#Region "Costruttore"
  ''' <summary>
  ''' Builds a new empty dataset with the default table and its columns.
  ''' </summary>
  Public Sub New()
    MyBase.New()
    InitClass()
  End Sub

  ''' <summary>
  ''' Runs when the dataset is deserialized. The structure comes from the stored XML schema if there
  ''' is one, and otherwise from InitClass; the row data is loaded at the end in both cases.
  ''' </summary>
  Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
    MyBase.New()
    'Get the XmlSchema from the info parameter.
    Dim SchemaAsString As String = info.GetValue("XmlSchema", GetType(String))
    If SchemaAsString IsNot Nothing Then
      Dim tmpDataSet As New DataSet
      Dim schemaReader As New System.Xml.XmlTextReader(New System.IO.StringReader(SchemaAsString))
      ' With no resolver, reading the schema does not fetch any external documents the schema text
      ' might reference.
      schemaReader.XmlResolver = Nothing
      tmpDataSet.ReadXmlSchema(schemaReader)
      'If the schema is valid, find each typed DataTable
      'and add it to this typed DataSet.
      If tmpDataSet.Tables("760_102") IsNot Nothing Then
        ' This table constructor takes only the name and creates no columns; the Merge below adds
        ' them from the schema.
        Me.Tables.Add(New _760_102DataTable(tmpDataSet.Tables("760_102")))
      End If
      Me.DataSetName = tmpDataSet.DataSetName
      Me.EnforceConstraints = tmpDataSet.EnforceConstraints
      ' preserveChanges False with MissingSchemaAction.Add copies the schema's columns and
      ' constraints into the tables here, adding whatever is missing.
      Me.Merge(tmpDataSet, False, System.Data.MissingSchemaAction.Add)
      ' Must follow the Merge, because the column fields can only be bound once the columns exist.
      Me.InitVars()
    Else
      'No schema is available: build the default structure.
      Me.InitClass()
    End If
    'In any case, de-serialize data.
    Me.GetSerializationData(info, context)
  End Sub
#End Region

#Region "Inizializzazione Variabili"

  ''' <summary>
  ''' Rebinds the typed table field, and through it the column fields, to the tables and columns now
  ''' in the collection. A table named "760_102" of another type would make the CType throw
  ''' InvalidCastException.
  ''' </summary>
  Friend Sub InitVars()

    dt760_102 = CType(Me.Tables("760_102"), _760_102DataTable)
    If dt760_102 IsNot Nothing Then
      dt760_102.InitVars()
    End If

  End Sub
#End Region

#Region "Inizializzazione Classe"

  ''' <summary>
  ''' Default structure: names the dataset and turns on constraint checking, so the table's unique
  ''' key is enforced as rows are added.
  ''' </summary>
  Private Sub InitClass()

    Me.DataSetName = "ds760_102"
    Me.EnforceConstraints = True


    dt760_102 = New _760_102DataTable()
    Me.Tables.Add(dt760_102)

  End Sub
#End Region

#Region "Shared Tabelle"
  ''' <summary>
  ''' Returning False for Tables and Relations keeps these collections out of designer code
  ''' serialization, as typed DataSets do.
  ''' </summary>
  Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function
  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function
#End Region

  ''' <summary>
  ''' Matches the exact runtime type only, so a subclass of objtype is not found. It returns the
  ''' first matching table, or Nothing when none matches.
  ''' </summary>
  Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
    Dim tbl As DataTable
    For Each tbl In Tables
      If Equals(tbl.GetType(), objtype) Then
        Return CType(tbl, DataTableBase)
      End If
    Next
    Return Nothing
  End Function

  Public ReadOnly Property _760_102() As _760_102DataTable
    Get
      Return dt760_102
    End Get
  End Property

  ''' <summary>
  ''' Without the InitVars call, the clone's typed fields would not refer to the clone's own table
  ''' found by name.
  ''' </summary>
  Public Overrides Function Clone() As DataSet
    Dim cln As ds760_102 = CType(MyBase.Clone, ds760_102)
    cln.InitVars()
    Return cln
  End Function

  <System.Diagnostics.DebuggerStepThrough()> _
  Public Class _760_102DataTable
    Inherits DataTableBase
    Implements System.Collections.IEnumerable

    ''' <summary>
    ''' One field per column, bound by InitClass or InitVars. All typed accessors and row properties
    ''' go through these.
    ''' </summary>
    Private dcFLAG As DataColumn
    Private dcDatVar As DataColumn
    Private dcOraVar As DataColumn
    Private dcFlagEdit As DataColumn
    Private dcChiavePadreDic As DataColumn
    Private dcChiavePadreCustom As DataColumn
    Private dcChiaveCustom As DataColumn
    Private dcCodFis As DataColumn
    Private dcConsolidato As DataColumn
    Private dcData As DataColumn
    Private dcImporto As DataColumn
    Private dcSys_NumArc As DataColumn
    Private dcSys_Identity As DataColumn
    Private dcSys_NumDic As DataColumn


    ''' <summary>
    ''' Builds the full column set and then sets the same fixed base properties as the other
    ''' constructor.
    ''' </summary>
    Friend Sub New()
      MyBase.New("760_102")
      InitClass()
      NomeDatabase = "TELROTRO-2023"
      YearForDbUnico = "2023"
      Schema = ""
      OrdineAggiornamento = 0
      ProgramNs = "lannodor"
    End Sub

    ''' <summary>
    ''' Copies only the table name. Columns are added later by the caller, for example by Merge in
    ''' the dataset's deserialization constructor, after which InitVars must run.
    ''' </summary>
    Friend Sub New(ByVal table As DataTable)
      MyBase.New(table.TableName)
      NomeDatabase = "TELROTRO-2023"
      YearForDbUnico = "2023"
      Schema = ""
      OrdineAggiornamento = 0
      ProgramNs = "lannodor"
    End Sub

    ''' <summary>
    ''' Looks up each column by name. A column missing from the table leaves its field Nothing.
    ''' </summary>
    Friend Sub InitVars()

      dcFLAG = MyBase.Columns("FLAG")
      dcDatVar = MyBase.Columns("DatVar")
      dcOraVar = MyBase.Columns("OraVar")
      dcFlagEdit = MyBase.Columns("FlagEdit")
      dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
      dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
      dcChiaveCustom = MyBase.Columns("ChiaveCustom")
      dcCodFis = MyBase.Columns("CodFis")
      dcConsolidato = MyBase.Columns("Consolidato")
      dcData = MyBase.Columns("Data")
      dcImporto = MyBase.Columns("Importo")
      dcSys_NumArc = MyBase.Columns("Sys_NumArc")
      dcSys_Identity = MyBase.Columns("Sys_Identity")
      dcSys_NumDic = MyBase.Columns("Sys_NumDic")

    End Sub

    ''' <summary>
    ''' Creates the columns in a fixed order. For string columns MaxLength limits the text length;
    ''' for example, assigning "AB" to FLAG (MaxLength 1) throws an ArgumentException.
    ''' </summary>
    Private Sub InitClass()

      '-----------------------------------------
      '760102_FLAG
      '-----------------------------------------

      dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, MappingType.Element)
      dcFLAG.MaxLength = 1
      MyBase.Columns.Add(dcFLAG)

      '-----------------------------------------
      '760102_DatVar
      '-----------------------------------------

      dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, MappingType.Element)
      dcDatVar.MaxLength = 6
      MyBase.Columns.Add(dcDatVar)

      '-----------------------------------------
      '760102_OraVar
      '-----------------------------------------

      dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, MappingType.Element)
      dcOraVar.MaxLength = 4
      MyBase.Columns.Add(dcOraVar)

      '-----------------------------------------
      '760102_FlagEdit
      '-----------------------------------------

      dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, MappingType.Element)
      dcFlagEdit.MaxLength = 1
      MyBase.Columns.Add(dcFlagEdit)

      '-----------------------------------------
      '760102_ChiavePadreDic
      '-----------------------------------------

      dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(String), Nothing, MappingType.Element)
      dcChiavePadreDic.MaxLength = 4
      ' The "PK" extended property only marks the column for code that reads ExtendedProperties.
      ' The key that is actually enforced is the constraint at the end of this method.
      dcChiavePadreDic.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(dcChiavePadreDic)

      '-----------------------------------------
      '760102_ChiavePadreCustom
      '-----------------------------------------

      dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(String), Nothing, MappingType.Element)
      dcChiavePadreCustom.MaxLength = 3
      dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(dcChiavePadreCustom)

      '-----------------------------------------
      '760102_ChiaveCustom
      '-----------------------------------------

      dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, MappingType.Element)
      dcChiaveCustom.MaxLength = 3
      dcChiaveCustom.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(dcChiaveCustom)

      '-----------------------------------------
      '760102_CodFis
      '-----------------------------------------

      dcCodFis = New DataColumn("CodFis", GetType(String), Nothing, MappingType.Element)
      dcCodFis.MaxLength = 11
      MyBase.Columns.Add(dcCodFis)

      '-----------------------------------------
      '760102_Consolidato
      '-----------------------------------------

      dcConsolidato = New DataColumn("Consolidato", GetType(Short), Nothing, MappingType.Element)
      MyBase.Columns.Add(dcConsolidato)

      '-----------------------------------------
      '760102_Data
      '-----------------------------------------

      dcData = New DataColumn("Data", GetType(String), Nothing, MappingType.Element)
      dcData.MaxLength = 8
      MyBase.Columns.Add(dcData)

      '-----------------------------------------
      '760102_Importo
      '-----------------------------------------

      dcImporto = New DataColumn("Importo", GetType(Long), Nothing, MappingType.Element)
      MyBase.Columns.Add(dcImporto)

      '-----------------------------------------
      '760102_Sys_NumArc
      '-----------------------------------------

      dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, MappingType.Element)
      dcSys_NumArc.MaxLength = 3
      MyBase.Columns.Add(dcSys_NumArc)

      '-----------------------------------------
      '760102_Sys_Identity
      '-----------------------------------------

      dcSys_Identity = New DataColumn("Sys_Identity", GetType(Int32), Nothing, MappingType.Element)
      ' Auto-increment seeded at 1 with step 1: rows created in this table get 1, 2, 3 and so on,
      ' which makes Sys_Identity unique within the table.
      dcSys_Identity.AllowDBNull = False
      dcSys_Identity.AutoIncrement = True
      dcSys_Identity.AutoIncrementSeed = 1
      dcSys_Identity.AutoIncrementStep = 1
      MyBase.Columns.Add(dcSys_Identity)

      '-----------------------------------------
      '760102_Sys_NumDic
      '-----------------------------------------

      dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Int32), Nothing, MappingType.Element)
      ' Required Int32 with no default and no auto-increment, so a value must be set before the
      ' row is added.
      dcSys_NumDic.AllowDBNull = False
      MyBase.Columns.Add(dcSys_NumDic)

      ' The True argument makes these five columns the table's primary key, in this order.
      ' Rows.Find in FindByKey depends on it, and the key columns no longer accept DBNull.
      Me.Constraints.Add(New UniqueConstraint("Uqc760_102", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))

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

    Public ReadOnly Property ConsolidatoColumn() As DataColumn
      Get
        Return dcConsolidato
      End Get
    End Property

    Public ReadOnly Property DataColumn() As DataColumn
      Get
        Return dcData
      End Get
    End Property

    Public ReadOnly Property ImportoColumn() As DataColumn
      Get
        Return dcImporto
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
    ''' Same value as Rows.Count, offered alongside the indexer so the table can be used like a
    ''' list.
    ''' </summary>
    Public ReadOnly Property Count() As Integer
      Get
        Return Me.Rows.Count
      End Get
    End Property

    ''' <summary>
    ''' An index outside 0 to Count-1 throws IndexOutOfRangeException from the row collection.
    ''' </summary>
    Public Default ReadOnly Property Item(ByVal index As Integer) As _760_102Row
      Get
        Return CType(Me.Rows(index), _760_102Row)
      End Get
    End Property

    ''' <summary>
    ''' Rebinds the column fields on the clone, as the dataset's Clone does for the table.
    ''' </summary>
    Public Overrides Function Clone() As DataTable
      Dim cln As _760_102DataTable = CType(MyBase.Clone, _760_102DataTable)
      cln.InitVars()
      Return cln
    End Function


    ''' <summary>
    ''' NewRow goes through NewRowFromBuilder, so the result is a _760_102Row. It stays detached
    ''' until Add_760_102Row is called.
    ''' </summary>
    Public Function New_760_102Row() As _760_102Row
      Return CType(Me.NewRow, _760_102Row)
    End Function

    ''' <summary>
    ''' Rows.Remove takes the row out completely, not just marking it deleted, so it will not show
    ''' up as a deletion in GetChanges.
    ''' </summary>
    Public Sub Remove_760_102Row(ByVal row As _760_102Row)
      Me.Rows.Remove(row)
    End Sub

    ''' <summary>
    ''' Adding the row checks the primary-key constraint and throws ConstraintException on a
    ''' duplicate key.
    ''' </summary>
    Public Sub Add_760_102Row(ByVal row As _760_102Row)
      Me.Rows.Add(row)
    End Sub

    ''' <summary>
    ''' Enumerates the rows as DataRow objects; For Each callers must cast them to _760_102Row.
    ''' </summary>
    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
      Return Me.Rows.GetEnumerator
    End Function

    ''' <summary>
    ''' Overriding these two methods is what makes NewRow and every loaded row create _760_102Row
    ''' instances.
    ''' </summary>
    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
      Return New _760_102Row(builder)
    End Function

    Protected Overrides Function GetRowType() As System.Type
      Return GetType(_760_102Row)
    End Function

    ''' <summary>
    ''' Arguments must follow the key order of the constraint. If no row matches, the CType of
    ''' Nothing returns Nothing.
    ''' </summary>
    Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Int32) As _760_102Row
      Return CType(Me.Rows.Find(New Object(4) {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_102Row)
    End Function


  End Class

  <System.Diagnostics.DebuggerStepThrough()> _
  Public Class _760_102Row
    Inherits DataRowBase
    ''' <summary>
    ''' The owning table is cached once in the constructor. Every property goes through its column
    ''' fields to reach this row's value.
    ''' </summary>
    Private dt760_102 As _760_102DataTable


    ''' <summary>
    ''' Called by the DataTable through NewRowFromBuilder, never directly.
    ''' </summary>
    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)
      dt760_102 = CType(Me.Table, _760_102DataTable)
    End Sub


    Public Property FLAG() As String
      Get
        ' Each getter passes the current raw value and the column name to the base helper for that
        ' type. Each setter hands the value, the current value and the name to SetField.
        Return Me.GetFieldString(Me(dt760_102.FLAGColumn), dt760_102.FLAGColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dt760_102.FLAGColumn), value, dt760_102.FLAGColumn.ColumnName)
      End Set
    End Property

    Public Property DatVar() As String
      Get
        Return Me.GetFieldString(Me(dt760_102.DatVarColumn), dt760_102.DatVarColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dt760_102.DatVarColumn), value, dt760_102.DatVarColumn.ColumnName)
      End Set
    End Property

    Public Property OraVar() As String
      Get
        Return Me.GetFieldString(Me(dt760_102.OraVarColumn), dt760_102.OraVarColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dt760_102.OraVarColumn), value, dt760_102.OraVarColumn.ColumnName)
      End Set
    End Property

    Public Property FlagEdit() As String
      Get
        Return Me.GetFieldString(Me(dt760_102.FlagEditColumn), dt760_102.FlagEditColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dt760_102.FlagEditColumn), value, dt760_102.FlagEditColumn.ColumnName)
      End Set
    End Property

    Public Property ChiavePadreDic() As String
      Get
        Return Me.GetFieldString(Me(dt760_102.ChiavePadreDicColumn), dt760_102.ChiavePadreDicColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dt760_102.ChiavePadreDicColumn), value, dt760_102.ChiavePadreDicColumn.ColumnName)
      End Set
    End Property

    Public Property ChiavePadreCustom() As String
      Get
        Return Me.GetFieldString(Me(dt760_102.ChiavePadreCustomColumn), dt760_102.ChiavePadreCustomColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dt760_102.ChiavePadreCustomColumn), value, dt760_102.ChiavePadreCustomColumn.ColumnName)
      End Set
    End Property

    Public Property ChiaveCustom() As String
      Get
        Return Me.GetFieldString(Me(dt760_102.ChiaveCustomColumn), dt760_102.ChiaveCustomColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dt760_102.ChiaveCustomColumn), value, dt760_102.ChiaveCustomColumn.ColumnName)
      End Set
    End Property

    Public Property CodFis() As String
      Get
        Return Me.GetFieldString(Me(dt760_102.CodFisColumn), dt760_102.CodFisColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dt760_102.CodFisColumn), value, dt760_102.CodFisColumn.ColumnName)
      End Set
    End Property

    Public Property Consolidato() As Short
      Get
        Return Me.GetFieldShort(Me(dt760_102.ConsolidatoColumn), dt760_102.ConsolidatoColumn.ColumnName)
      End Get
      Set(ByVal value As Short)
        ' The value is a Short, so bridator text is digits with an optional minus sign. Only 0, 1 and
        ' 2 are substrings of "0|1|2"; for example, 12 and -1 are rejected.
        If Not ("0|1|2").Contains(value.ToString) Then
          ' A rejected value shows the message and returns, so the field keeps bridator previous
          ' value and the caller gets no error.
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Consolidato della tabella 760_102", value.ToString))
          Return
        End If
        ' Reached only after the value has passed the check above.
        Me.SetField(Me(dt760_102.ConsolidatoColumn), value, dt760_102.ConsolidatoColumn.ColumnName)
      End Set
    End Property

    Public Property Data() As String
      Get
        Return Me.GetFieldString(Me(dt760_102.DataColumn), dt760_102.DataColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dt760_102.DataColumn), value, dt760_102.DataColumn.ColumnName)
      End Set
    End Property

    Public Property Importo() As Long
      Get
        ' The parameterless form always passes False for the flag; use the overload below to pass
        ' True.
        Return Me.GetFieldlong(Me(dt760_102.ImportoColumn), dt760_102.ImportoColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me(dt760_102.ImportoColumn), value, dt760_102.ImportoColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Read-only overload that forwards the caller's flag to GetFieldlong for the same Importo
    ''' column.
    ''' </summary>
    Public ReadOnly Property Importo(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(dt760_102.ImportoColumn), dt760_102.ImportoColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property Sys_NumArc() As String
      Get
        Return Me.GetFieldString(Me(dt760_102.Sys_NumArcColumn), dt760_102.Sys_NumArcColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dt760_102.Sys_NumArcColumn), value, dt760_102.Sys_NumArcColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' The table's auto-increment normally assigns this value. Setting a value that is already used
    ''' breaks the primary key once the row is in the table.
    ''' </summary>
    Public Property Sys_Identity() As Int32
      Get
        Return Me.GetFieldInt(Me(dt760_102.Sys_IdentityColumn), dt760_102.Sys_IdentityColumn.ColumnName)
      End Get
      Set(ByVal value As Int32)
        Me.SetField(Me(dt760_102.Sys_IdentityColumn), value, dt760_102.Sys_IdentityColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Required column: a row still holding DBNull here is rejected when it is added to the table.
    ''' </summary>
    Public Property Sys_NumDic() As Int32
      Get
        Return Me.GetFieldInt(Me(dt760_102.Sys_NumDicColumn), dt760_102.Sys_NumDicColumn.ColumnName)
      End Get
      Set(ByVal value As Int32)
        Me.SetField(Me(dt760_102.Sys_NumDicColumn), value, dt760_102.Sys_NumDicColumn.ColumnName)
      End Set
    End Property

  End Class


End Class

#End Region
