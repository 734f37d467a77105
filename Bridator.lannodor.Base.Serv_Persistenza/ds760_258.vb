' Typed ADO.NET DataSet with a single table named "760_258", whose typed table and typed row
' classes are nested inside it. The table builds fifteen columns with length limits, an
' auto-increment identity and a five-column primary key. It exposes each column, an indexer, row
' factories and a key lookup. The DataSet caches its table in a field and the table caches its
' columns in fields, so InitVars must run after deserialization or cloning to point those fields
' at the live objects. The row class reads and writes each column through base-class helpers, and
' its S_Cod setter accepts only 0, 1 or 2.
Imports System.Collections.Generic
Imports Bridator.Framework.Base.Serv_DefBase
<System.Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_258
  Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
#Region " Table and Relation Collections "
  ''' <summary>
  ''' Cached reference returned by the _760_258 property, set by InitClass or InitVars; it is
  ''' Nothing when a deserialized schema held no table of that name.
  ''' </summary>
  Private dt760_258 As _760_258DataTable
  '
#End Region
#Region " Constructors "

  ''' <summary>
  ''' Builds the default schema from scratch; nothing is loaded.
  ''' </summary>
  Public Sub New()
    InitClass()
  End Sub

  ''' <summary>
  ''' Deserialization path: rebuilds the schema from the serialized XML schema string, then loads
  ''' the rows.
  ''' </summary>
  Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
    MyBase.New()
    ' SerializationInfo.GetValue throws if the "XmlSchema" entry is absent, so the Else branch
    ' runs only when that entry exists but holds Nothing.
    Dim XmlSchema As String = CStr(info.GetValue("XmlSchema", GetType(String)))
    If Not XmlSchema Is Nothing Then
      Dim ds As New System.Data.DataSet()
      ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(XmlSchema)))
      ' The typed table is added before the merge so that Merge finds it by name and fills it,
      ' instead of adding a plain DataTable. At this point it has no columns, because that
      ' constructor does not call InitClass.
      If (Not ds.Tables("760_258") Is Nothing) Then Me.Tables.Add(New _760_258DataTable(ds.Tables("760_258")))
      Me.DataSetName = ds.DataSetName
      Me.EnforceConstraints = ds.EnforceConstraints
      ' The schema-only DataSet carries columns and constraints but no rows, and
      ' MissingSchemaAction.Add copies them into the matching tables.
      Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
      ' Must follow the merge, because only then do the columns that InitVars looks up by name
      ' exist.
      Me.InitVars()
    Else
      ' No schema was serialized, so the default layout from InitClass is used.
      Me.InitClass()
    End If
    ' Loads the serialized row data into the tables built above, so it has to come after the
    ' schema is in place.
    Me.GetSerializationData(info, context)
  End Sub
#End Region
#Region " InitVars & InitClass "
  Friend Sub InitVars()
    ' If a table with this name exists but is not the typed class, CType throws; if none exists,
    ' the field stays Nothing and column binding is skipped.
    dt760_258 = CType(Me.Tables("760_258"), _760_258DataTable)
    If (Not dt760_258 Is Nothing) Then dt760_258.InitVars()
  End Sub
  '
  Private Sub InitClass()
    Me.DataSetName = "ds760_258"
    ' With constraints enforced, the five-column key is checked on every add and on every edit of
    ' a row in the table.
    Me.EnforceConstraints = True
    dt760_258 = New _760_258DataTable()
    Me.Tables.Add(dt760_258)
  End Sub

#End Region
#Region " ShouldSerialize "
  ''' <summary>
  ''' Returning False keeps the Tables collection out of designer-generated code; InitClass
  ''' recreates the table instead.
  ''' </summary>
  Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function

  ''' <summary>
  ''' Same as for Tables: relations are not persisted by the component serializer.
  ''' </summary>
  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function
#End Region
#Region " GetTabellaByType "
  Public Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
    Dim objTab As Data.DataTable
    For Each objTab In Me.Tables
      ' The match is on the exact runtime type, so a base type gives no match:
      ' GetTabellaByType(GetType(DataTable)) returns Nothing, because the table's type is
      ' _760_258DataTable.
      If objTab.GetType.Equals(objtype) Then Return CType(objTab, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
    Next
    ' Reached when no table has exactly the requested type.
    Return Nothing
  End Function
#End Region
#Region " Clone "
  Public ReadOnly Property _760_258() As _760_258DataTable
    Get
      ' Returns the cached field, so after any path that replaces Tables it is only current once
      ' InitVars has run.
      Return dt760_258
    End Get
  End Property

  Public Overrides Function Clone() As Data.DataSet
    Dim cln As ds760_258
    ' DataSet.Clone copies structure without rows. The copy's cached field is then re-read so that
    ' _760_258 returns the clone's own table.
    cln = CType(MyBase.Clone, ds760_258)
    cln.InitVars()
    Return cln
  End Function
#End Region
#Region " Tabella 760_258 "
  <System.Diagnostics.DebuggerStepThrough()> _
  Public Class _760_258DataTable
    Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
    Implements System.Collections.IEnumerable
    '
    Private dcFLAG As Data.DataColumn
    Private dcDatVar As Data.DataColumn
    Private dcOraVar As Data.DataColumn
    Private dcFlagEdit As Data.DataColumn
    Private dcChiavePadreDic As Data.DataColumn
    Private dcChiavePadreCustom As Data.DataColumn
    Private dcChiaveCustom As Data.DataColumn
    Private dcChiaveMov As Data.DataColumn
    Private dcS_CodFis As Data.DataColumn
    Private dcS_Cod As Data.DataColumn
    Private dcS_Data As Data.DataColumn
    Private dcS_Imp As Data.DataColumn
    Private dcSys_NumArc As Data.DataColumn
    Private dcSys_Identity As Data.DataColumn
    Private dcSys_NumDic As Data.DataColumn
    '
    Friend Sub New()
      ' The fixed name "760_258" is what the DataSet's Tables("760_258") lookups rely on.
      MyBase.New("760_258")
      Me.InitClass()
      ' Both constructors assign NomeDatabase, YearForDbUnico, Schema, OrdineAggiornamento and
      ' ProgramNs with identical values, so a change here must be mirrored in the other
      ' constructor.
      NomeDatabase = "BNSTUDIO-2023"
      YearForDbUnico = "2023"
      Schema = ""
      OrdineAggiornamento = 0
      ProgramNs = "lannodor"
    End Sub

    Friend Sub New(ByVal table As Data.DataTable)
      ' Only the name is taken from the source table. Columns are not copied here; they arrive
      ' through the DataSet's later Merge, followed by InitVars.
      MyBase.New(table.TableName)
      NomeDatabase = "BNSTUDIO-2023"
      YearForDbUnico = "2023"
      Schema = ""
      OrdineAggiornamento = 0
      ProgramNs = "lannodor"
    End Sub

    Friend Sub InitVars()
      ' Columns(name) returns Nothing for a name that is not present, which leaves the matching
      ' field Nothing.
      dcFLAG = MyBase.Columns("FLAG")
      dcDatVar = MyBase.Columns("DatVar")
      dcOraVar = MyBase.Columns("OraVar")
      dcFlagEdit = MyBase.Columns("FlagEdit")
      dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
      dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
      dcChiaveCustom = MyBase.Columns("ChiaveCustom")
      dcChiaveMov = MyBase.Columns("ChiaveMov")
      dcS_CodFis = MyBase.Columns("S_CodFis")
      dcS_Cod = MyBase.Columns("S_Cod")
      dcS_Data = MyBase.Columns("S_Data")
      dcS_Imp = MyBase.Columns("S_Imp")
      dcSys_NumArc = MyBase.Columns("Sys_NumArc")
      dcSys_Identity = MyBase.Columns("Sys_Identity")
      dcSys_NumDic = MyBase.Columns("Sys_NumDic")
    End Sub

    ''' <summary>
    ''' The unique constraint below is created with isPrimaryKey True, so bridator five columns become
    ''' the table's primary key in this order and can no longer hold nulls. Only four of them
    ''' carry the "PK" extended property; Sys_NumArc is in the key without it.
    ''' </summary>
    Private Sub InitClass()
      dcFLAG = New Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
      ' MaxLength applies to string columns, so assigning a longer value throws instead of
      ' truncating. For example, a 12-character S_CodFis exceeds bridator limit of 11.
      dcFLAG.MaxLength = 1
      MyBase.Columns.Add(dcFLAG)
      '
      dcDatVar = New Data.DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcDatVar.MaxLength = 6
      MyBase.Columns.Add(dcDatVar)
      '
      dcOraVar = New Data.DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcOraVar.MaxLength = 4
      MyBase.Columns.Add(dcOraVar)
      '
      dcFlagEdit = New Data.DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcFlagEdit.MaxLength = 1
      MyBase.Columns.Add(dcFlagEdit)
      '
      dcChiavePadreDic = New Data.DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcChiavePadreDic.MaxLength = 4
      dcChiavePadreDic.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(dcChiavePadreDic)
      '
      dcChiavePadreCustom = New Data.DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcChiavePadreCustom.MaxLength = 3
      dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(dcChiavePadreCustom)
      '
      dcChiaveCustom = New Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcChiaveCustom.MaxLength = 3
      dcChiaveCustom.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(dcChiaveCustom)
      '
      dcChiaveMov = New Data.DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcChiaveMov.MaxLength = 4
      dcChiaveMov.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(dcChiaveMov)
      '
      dcS_CodFis = New Data.DataColumn("S_CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcS_CodFis.MaxLength = 11
      MyBase.Columns.Add(dcS_CodFis)
      '
      dcS_Cod = New Data.DataColumn("S_Cod", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcS_Cod)
      '
      dcS_Data = New Data.DataColumn("S_Data", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcS_Data.MaxLength = 8
      MyBase.Columns.Add(dcS_Data)
      '
      dcS_Imp = New Data.DataColumn("S_Imp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcS_Imp)
      '
      dcSys_NumArc = New Data.DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcSys_NumArc.MaxLength = 3
      MyBase.Columns.Add(dcSys_NumArc)
      '
      dcSys_Identity = New Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      dcSys_Identity.AllowDBNull = False
      ' Each NewRow call draws the next value, so three rows created on a fresh table get 1, 2 and
      ' 3.
      dcSys_Identity.AutoIncrement = True
      dcSys_Identity.AutoIncrementSeed = 1
      dcSys_Identity.AutoIncrementStep = 1
      MyBase.Columns.Add(dcSys_Identity)
      '
      dcSys_NumDic = New Data.DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      ' This column has no default and no auto-increment, so Sys_NumDic must be set before
      ' Add_760_258Row; otherwise Rows.Add throws because nulls are not allowed.
      dcSys_NumDic.AllowDBNull = False
      MyBase.Columns.Add(dcSys_NumDic)
      '
      Me.Constraints.Add(New Data.UniqueConstraint("Uqc760_258", New Data.DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))
    End Sub
    '
    Public ReadOnly Property FLAGColumn() As Data.DataColumn
      Get
        ' Each column property returns the field bound by InitClass or InitVars, not a fresh
        ' lookup by name.
        Return dcFLAG
      End Get
    End Property
    Public ReadOnly Property DatVarColumn() As Data.DataColumn
      Get
        Return dcDatVar
      End Get
    End Property
    Public ReadOnly Property OraVarColumn() As Data.DataColumn
      Get
        Return dcOraVar
      End Get
    End Property
    Public ReadOnly Property FlagEditColumn() As Data.DataColumn
      Get
        Return dcFlagEdit
      End Get
    End Property
    Public ReadOnly Property ChiavePadreDicColumn() As Data.DataColumn
      Get
        Return dcChiavePadreDic
      End Get
    End Property
    Public ReadOnly Property ChiavePadreCustomColumn() As Data.DataColumn
      Get
        Return dcChiavePadreCustom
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
    Public ReadOnly Property S_CodFisColumn() As Data.DataColumn
      Get
        Return dcS_CodFis
      End Get
    End Property
    Public ReadOnly Property S_CodColumn() As Data.DataColumn
      Get
        Return dcS_Cod
      End Get
    End Property
    Public ReadOnly Property S_DataColumn() As Data.DataColumn
      Get
        Return dcS_Data
      End Get
    End Property
    Public ReadOnly Property S_ImpColumn() As Data.DataColumn
      Get
        Return dcS_Imp
      End Get
    End Property
    Public ReadOnly Property Sys_NumArcColumn() As Data.DataColumn
      Get
        Return dcSys_NumArc
      End Get
    End Property
    Public ReadOnly Property Sys_IdentityColumn() As Data.DataColumn
      Get
        Return dcSys_Identity
      End Get
    End Property
    Public ReadOnly Property Sys_NumDicColumn() As Data.DataColumn
      Get
        Return dcSys_NumDic
      End Get
    End Property
    '
    Public ReadOnly Property Count() As Integer
      Get
        ' Rows.Count also includes rows marked Deleted that have not yet been accepted.
        Return MyBase.Rows.Count
      End Get
    End Property
    Public Default ReadOnly Property Item(ByVal index As Integer) As _760_258Row
      Get
        ' The cast holds because NewRowFromBuilder creates every row as _760_258Row; an index
        ' outside the range 0 to Count-1 throws.
        Return CType(MyBase.Rows(index), _760_258Row)
      End Get
    End Property
    '
    Public Overrides Function Clone() As DataTable
      Dim cln As _760_258DataTable
      ' The clone has its own DataColumn objects, so the column fields are rebound to them;
      ' otherwise they would point at the source table's columns.
      cln = CType(MyBase.Clone, _760_258DataTable)
      cln.InitVars()
      Return cln
    End Function
    '
    Public Function New_760_258Row() As _760_258Row
      ' Rows must be created here or through the table's NewRow so the builder produces a
      ' _760_258Row. The row constructor casts bridator table to this type.
      Return CType(NewRow(), _760_258Row)
    End Function
    '
    Public Sub Remove_760_258Row(ByVal row As _760_258Row)
      ' Rows.Remove detaches the row at once, so no Deleted row is left for change tracking to
      ' report.
      MyBase.Rows.Remove(row)
    End Sub
    '
    Public Sub Add_760_258Row(ByVal row As _760_258Row)
      ' The row must come from this table's NewRow and must not already be added; adding runs the
      ' null and unique-key checks.
      MyBase.Rows.Add(row)
    End Sub
    '
    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
      ' Items are returned as Object; each is a _760_258Row because of NewRowFromBuilder.
      Return MyBase.Rows.GetEnumerator
    End Function
    '
    Protected Overrides Function NewRowFromBuilder(ByVal builder As Data.DataRowBuilder) As Data.DataRow
      ' Every row created for this table, whether by NewRow or by loading, is built here as the
      ' typed row.
      Return New _760_258Row(builder)
    End Function
    '
    Protected Overrides Function GetRowType() As System.Type
      ' DataTable uses this type when it creates arrays of rows internally.
      Return GetType(_760_258Row)
    End Function
    '
    Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _760_258Row
      ' Rows.Find needs the table's primary key. The values must follow its column order:
      ' ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc. It returns Nothing
      ' when no row matches.
      Return CType(MyBase.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}), _760_258Row)
    End Function
    '
  End Class

  ''' <summary>
  ''' This is the typed row. Each property reads and writes through the base GetField and SetField
  ''' helpers, keyed by the column object and bridator name.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThrough()> _
  Public Class _760_258Row
    Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
    '
    Private dt760_258 As _760_258DataTable
    '
    Friend Sub New(ByVal rb As Data.DataRowBuilder)
      ' The owning table is cached once here, because every property looks bridator column up through
      ' it.
      MyBase.New(rb)
      Me.dt760_258 = CType(MyBase.Table, _760_258DataTable)
    End Sub

    Public Property FLAG() As String
      Get
        ' Every getter passes the current cell value together with the column name, so the base
        ' helper can convert or report per column.
        Return Me.GetFieldString(Me.Item(Me.dt760_258.FLAGColumn), Me.dt760_258.FLAGColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me.Item(Me.dt760_258.FLAGColumn), Value, Me.dt760_258.FLAGColumn.ColumnName)
      End Set
    End Property

    Public Property DatVar() As String
      Get
        Return Me.GetFieldString(Me.Item(Me.dt760_258.DatVarColumn), Me.dt760_258.DatVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me.Item(Me.dt760_258.DatVarColumn), Value, Me.dt760_258.DatVarColumn.ColumnName)
      End Set
    End Property

    Public Property OraVar() As String
      Get
        Return Me.GetFieldString(Me.Item(Me.dt760_258.OraVarColumn), Me.dt760_258.OraVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me.Item(Me.dt760_258.OraVarColumn), Value, Me.dt760_258.OraVarColumn.ColumnName)
      End Set
    End Property

    Public Property FlagEdit() As String
      Get
        Return Me.GetFieldString(Me.Item(Me.dt760_258.FlagEditColumn), Me.dt760_258.FlagEditColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me.Item(Me.dt760_258.FlagEditColumn), Value, Me.dt760_258.FlagEditColumn.ColumnName)
      End Set
    End Property

    Public Property ChiavePadreDic() As String
      Get
        Return Me.GetFieldString(Me.Item(Me.dt760_258.ChiavePadreDicColumn), Me.dt760_258.ChiavePadreDicColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me.Item(Me.dt760_258.ChiavePadreDicColumn), Value, Me.dt760_258.ChiavePadreDicColumn.ColumnName)
      End Set
    End Property

    Public Property ChiavePadreCustom() As String
      Get
        Return Me.GetFieldString(Me.Item(Me.dt760_258.ChiavePadreCustomColumn), Me.dt760_258.ChiavePadreCustomColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me.Item(Me.dt760_258.ChiavePadreCustomColumn), Value, Me.dt760_258.ChiavePadreCustomColumn.ColumnName)
      End Set
    End Property

    Public Property ChiaveCustom() As String
      Get
        Return Me.GetFieldString(Me.Item(Me.dt760_258.ChiaveCustomColumn), Me.dt760_258.ChiaveCustomColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me.Item(Me.dt760_258.ChiaveCustomColumn), Value, Me.dt760_258.ChiaveCustomColumn.ColumnName)
      End Set
    End Property

    Public Property ChiaveMov() As String
      Get
        Return Me.GetFieldString(Me.Item(Me.dt760_258.ChiaveMovColumn), Me.dt760_258.ChiaveMovColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me.Item(Me.dt760_258.ChiaveMovColumn), Value, Me.dt760_258.ChiaveMovColumn.ColumnName)
      End Set
    End Property

    Public Property S_CodFis() As String
      Get
        Return Me.GetFieldString(Me.Item(Me.dt760_258.S_CodFisColumn), Me.dt760_258.S_CodFisColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me.Item(Me.dt760_258.S_CodFisColumn), Value, Me.dt760_258.S_CodFisColumn.ColumnName)
      End Set
    End Property

    Public Property S_Cod() As Short
      Get
        ' Same pattern as the string getters, converted through GetFieldShort.
        Return Me.GetFieldShort(Me.Item(Me.dt760_258.S_CodColumn), Me.dt760_258.S_CodColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        ' The check is a substring search of the value's text in "0|1|2". For example, 3 gives
        ' "3", which is not found, and -1 gives "-1", which is not found; only 0, 1 and 2 pass.
        If Not ("0|1|2").Contains(Value.ToString) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S_Cod della tabella 760_258", Value.ToString))
          ' Leaving here skips SetField, so a rejected value leaves the stored S_Cod unchanged
          ' after the message box is shown.
          Exit Property
        End If
        Me.SetField(Me.Item(Me.dt760_258.S_CodColumn), Value, Me.dt760_258.S_CodColumn.ColumnName)
      End Set
    End Property

    Public Property S_Data() As String
      Get
        Return Me.GetFieldString(Me.Item(Me.dt760_258.S_DataColumn), Me.dt760_258.S_DataColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me.Item(Me.dt760_258.S_DataColumn), Value, Me.dt760_258.S_DataColumn.ColumnName)
      End Set
    End Property

    Public Property S_Imp As Long
      Get
        ' The parameterless form always passes False as the third argument to GetFieldlong.
        Return Me.GetFieldlong(Me.Item(Me.dt760_258.S_ImpColumn), Me.dt760_258.S_ImpColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me.Item(Me.dt760_258.S_ImpColumn), Value, Me.dt760_258.S_ImpColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Overload that differs only in forwarding the caller's bolNegative to GetFieldlong. The
    ''' setter exists only on the parameterless form.
    ''' </summary>
    Public ReadOnly Property S_Imp(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me.Item(Me.dt760_258.S_ImpColumn), Me.dt760_258.S_ImpColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property Sys_NumArc() As String
      Get
        ' Sys_NumArc is part of the primary key, so changing it through the setter can raise the
        ' unique-key check.
        Return Me.GetFieldString(Me.Item(Me.dt760_258.Sys_NumArcColumn), Me.dt760_258.Sys_NumArcColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me.Item(Me.dt760_258.Sys_NumArcColumn), Value, Me.dt760_258.Sys_NumArcColumn.ColumnName)
      End Set
    End Property

    Public Property Sys_Identity() As Integer
      Get
        Return Me.GetFieldInt(Me.Item(Me.dt760_258.Sys_IdentityColumn), Me.dt760_258.Sys_IdentityColumn.ColumnName)
      End Get
      Set(ByVal Value As Integer)
        ' Assigning here overwrites the value the auto-increment column generated at NewRow.
        Me.SetField(Me.Item(Me.dt760_258.Sys_IdentityColumn), Value, Me.dt760_258.Sys_IdentityColumn.ColumnName)
      End Set
    End Property

    Public Property Sys_NumDic() As Integer
      Get
        ' The column disallows nulls, so a row that has been added always holds a value here.
        Return Me.GetFieldInt(Me.Item(Me.dt760_258.Sys_NumDicColumn), Me.dt760_258.Sys_NumDicColumn.ColumnName)
      End Get
      Set(ByVal Value As Integer)
        Me.SetField(Me.Item(Me.dt760_258.Sys_NumDicColumn), Value, Me.dt760_258.Sys_NumDicColumn.ColumnName)
      End Set
    End Property
  End Class
#End Region
  '
End Class
