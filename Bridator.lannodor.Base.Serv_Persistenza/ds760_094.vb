' Defines a typed dataset holding one table, 760_094, whose rows expose each column as a typed
' property. The dataset creates or rebuilds the table. The table defines the columns and a
' five-column primary key and creates typed rows. Each row reads and writes its fields through the
' table's cached DataColumn fields and the DataRowBase helpers. Those cached fields are shared
' state: InitClass sets them when it creates the columns, and InitVars looks them up by name. Any
' other path that builds the columns, such as deserialization or cloning, must call InitVars
' before rows are used.
Imports Bridator.Framework.Base.Serv_DefBase
<Serializable(), DebuggerStepThrough()> _
Public Class ds760_094
  Inherits DataSetBase
#Region "TABELLE"
  ''' <summary>
  ''' Typed reference to the table in Tables. It stays Nothing until InitClass or InitVars sets it,
  ''' and remains Nothing if a deserialized schema has no table 760_094.
  ''' </summary>
  Private dt760_094 As _760_094DataTable
  Public Sub New()
    MyBase.New()
    Me.InitClass()
  End Sub
  ''' <summary>
  ''' Deserialization path: it rebuilds the table from the schema stored under XmlSchema when one is
  ''' present, and otherwise builds the default table.
  ''' </summary>
  Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
    MyBase.New()
    Dim strSchema As String = info.GetValue("XmlSchema", GetType(System.String))
    If Not (strSchema Is Nothing) Then
      Dim ds As DataSet = New DataSet
      ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
      If Not (ds.Tables("760_094") Is Nothing) Then
        ' Only a table named exactly 760_094 is wrapped in the typed class here; other tables in
        ' the schema can still arrive through the Merge below as plain tables.
        Me.Tables.Add(New _760_094DataTable(ds.Tables("760_094")))
      End If
      Me.DataSetName = ds.DataSetName
      Me.EnforceConstraints = ds.EnforceConstraints
      ' MissingSchemaAction.Add creates any column found in the schema but not yet in the table.
      ' That is how the empty table gets bridator columns.
      Me.Merge(ds, False, Data.MissingSchemaAction.Add)
      ' Binds the cached column fields to the merged columns; without this, every row accessor
      ' would work with Nothing columns.
      Me.InitVars()
    Else
      Me.InitClass()
    End If
    ' Runs in both branches and must come after the tables exist, because it reads the remaining
    ' serialized content into them.
    Me.GetSerializationData(info, context)
  End Sub
  ''' <summary>
  ''' Rebinds the cached typed table and bridator column fields. Call it whenever tables are replaced,
  ''' cloned or merged in.
  ''' </summary>
  Friend Sub InitVars()
    ' CType of a missing table gives Nothing, which the next line guards against.
    Me.dt760_094 = CType(Me.Tables("760_094"), _760_094DataTable)
    If Not Me.dt760_094 Is Nothing Then Me.dt760_094.InitVars()
  End Sub
  Private Sub InitClass()
    Me.DataSetName = "ds760_094"
    ' With constraints enforced, adding a row that repeats the five-column key throws instead of
    ' being accepted.
    Me.EnforceConstraints = True
    Me.dt760_094 = New _760_094DataTable
    Me.Tables.Add(Me.dt760_094)
  End Sub
  ''' <summary>
  ''' Returning False here and for Relations keeps both collections from being persisted as separate
  ''' properties; the structure comes back from InitClass or from the stored schema instead.
  ''' </summary>
  Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function
  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function
  ''' <summary>
  ''' Walks the tables in collection order and returns the first whose runtime type equals objtype
  ''' exactly, so a subclass or base type does not match; Nothing is returned when no table matches.
  ''' For example, GetType(_760_094DataTable) returns the table built by InitClass.
  ''' </summary>
  Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
    Dim objdt As IEnumerator = Me.Tables.GetEnumerator
    Dim objTabella As DataTable
    While objdt.MoveNext
      objTabella = objdt.Current
      If objTabella.GetType.Equals(objtype) Then Return objTabella
    End While
    Return Nothing
  End Function


  ''' <summary>
  ''' Returns the cached field rather than looking the table up, so it is current only after
  ''' InitClass, InitVars or Clone has run.
  ''' </summary>
  Public ReadOnly Property _760_094() As _760_094DataTable
    Get
      Return Me.dt760_094
    End Get
  End Property


  ''' <summary>
  ''' The base clone holds bridator own tables. The cached fields must be rebound to them, or they would
  ''' stay unset or point into this instance.
  ''' </summary>
  Overrides Function Clone() As DataSet
    Dim cln As ds760_094 = CType(MyBase.Clone, ds760_094)
    cln.InitVars()
    Return cln
  End Function
#End Region
#Region "TABLE 760_094"
  ''' <summary>
  ''' Typed table that owns the column definitions, the key constraint and the typed row factory,
  ''' and can be enumerated directly.
  ''' </summary>
  <DebuggerStepThrough()> _
  Public Class _760_094DataTable
    Inherits DataTableBase
    Implements System.Collections.IEnumerable
#Region "COLONNE"
    ''' <summary>
    ''' InitClass sets these when it creates the columns, and InitVars sets them when the columns
    ''' already exist; the accessors, FindByKey and every row property read them.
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

#End Region
#Region "EVENTI  DECLARE"
#End Region

#Region "METODI"
    ''' <summary>
    ''' Default path: it builds all columns and the key, then sets the properties held by
    ''' DataTableBase.
    ''' </summary>
    Friend Sub New()
      Call MyBase.New("760_094")
      Me.InitClass()
      ' The same constants are set in both constructors, so a change must be made in both.
      Me.NomeDatabase = "BNSTUDIO-2023"
      Me.YearForDbUnico = "2023"
      Me.Schema = ""
      Me.OrdineAggiornamento = 0
      Me.ProgramNs = "lannodor"
    End Sub
    ''' <summary>
    ''' Takes only the table's name and creates no columns, so the caller must supply the columns,
    ''' as the deserialization constructor does by merging, and then call InitVars.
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
    ''' Looks each column up by name; a name absent from Columns leaves its field Nothing, so these
    ''' names must match those used in InitClass.
    ''' </summary>
    Friend Sub InitVars()

      Me.dcFLAG = Me.Columns("FLAG")
      Me.dcDatVar = Me.Columns("DatVar")
      Me.dcOraVar = Me.Columns("OraVar")
      Me.dcFlagEdit = Me.Columns("FlagEdit")

      Me.dcChiavePadreDic = Me.Columns("ChiavePadreDic")
      Me.dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
      Me.dcChiaveCustom = Me.Columns("ChiaveCustom")

      Me.dcCodFis = Me.Columns("CodFis")
      Me.dcConsolidato = Me.Columns("Consolidato")
      Me.dcData = Me.Columns("Data")
      Me.dcImporto = Me.Columns("Importo")
      Me.dcSys_NumArc = Me.Columns("Sys_NumArc")
      Me.dcSys_Identity = Me.Columns("Sys_Identity")
      Me.dcSys_NumDic = Me.Columns("Sys_NumDic")
    End Sub
    Private Sub InitClass()

      ' MaxLength limits the string length: assigning a longer value throws rather than
      ' truncating, so for FLAG a value of "AB" is rejected.
      Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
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
      ' The PK extended property only tags the column for code that reads ExtendedProperties;
      ' uniqueness itself comes from the constraint at the end of InitClass.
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

      Me.dcCodFis = New DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcCodFis.MaxLength = 11
      Me.Columns.Add(Me.dcCodFis)
      ' Int16 storage; the row's Consolidato setter further narrows accepted values to 0 through
      ' 3.
      Me.dcConsolidato = New DataColumn("Consolidato", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(Me.dcConsolidato)
      Me.dcData = New DataColumn("Data", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcData.MaxLength = 8
      Me.Columns.Add(Me.dcData)
      Me.dcImporto = New DataColumn("Importo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(Me.dcImporto)
      Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcSys_NumArc.MaxLength = 3
      Me.Columns.Add(Me.dcSys_NumArc)
      ' New rows get 1, 2, 3 and so on as they are created, which keeps the key unique even when
      ' the other four key values repeat.
      Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      Me.dcSys_Identity.AllowDBNull = False
      Me.dcSys_Identity.AutoIncrement = True
      Me.dcSys_Identity.AutoIncrementSeed = 1
      Me.dcSys_Identity.AutoIncrementStep = 1
      Me.Columns.Add(Me.dcSys_Identity)
      Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      ' This column has no default, so a row needs a Sys_NumDic value before it is added, or the
      ' add fails.
      Me.dcSys_NumDic.AllowDBNull = False
      Me.Columns.Add(Me.dcSys_NumDic)
      ' The final True makes this constraint the primary key. Its column order (ChiavePadreDic,
      ' ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity) is the order in which FindByKey
      ' must pass its values.
      Me.Constraints.Add(New UniqueConstraint("Uqc760_094", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
    End Sub
#End Region
#Region "ACCESSOR"


    ''' <summary>
    ''' Each column accessor returns its cached field, so it yields Nothing until InitClass or
    ''' InitVars has set it.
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
    Public ReadOnly Property ChiaveCustomColumn() As DataColumn
      Get
        Return Me.dcChiaveCustom
      End Get
    End Property
    Public ReadOnly Property CodFisColumn() As DataColumn
      Get
        Return Me.dcCodFis
      End Get
    End Property
    Public ReadOnly Property ConsolidatoColumn() As DataColumn
      Get
        Return Me.dcConsolidato
      End Get
    End Property
    Public ReadOnly Property DataColumn() As DataColumn
      Get
        Return Me.dcData
      End Get
    End Property
    Public ReadOnly Property ImportoColumn() As DataColumn
      Get
        Return Me.dcImporto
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
    ''' Same as Rows.Count, which also counts rows marked deleted until their changes are accepted.
    ''' </summary>
    Public ReadOnly Property Count() As Integer
      Get
        Return Me.Rows.Count
      End Get
    End Property

    ''' <summary>
    ''' Casts the row at that position to the typed row; an index outside 0 to Count - 1 makes Rows
    ''' throw.
    ''' </summary>
    Public Default ReadOnly Property Item(ByVal index As Integer) As _760_094Row
      Get
        Return CType(Me.Rows(index), _760_094Row)
      End Get
    End Property


    ''' <summary>
    ''' Rebinds the column fields on the copy, which would otherwise stay unset or point at this
    ''' table's columns.
    ''' </summary>
    Public Overrides Function Clone() As DataTable
      Dim cln As _760_094DataTable = CType(MyBase.Clone, _760_094DataTable)
      cln.InitVars()
      Return cln
    End Function

    ''' <summary>
    ''' Creates a detached typed row through NewRowFromBuilder; the row joins the table, and is
    ''' checked against the key, only when passed to Add_760_094Row.
    ''' </summary>
    Public Function New_760_094Row() As _760_094Row
      Return CType(Me.NewRow, _760_094Row)
    End Function

    Public Sub Remove_760_094Row(ByVal row As _760_094Row)
      ' Rows.Remove drops the row outright, the same as Delete followed by AcceptChanges, so no
      ' pending delete is left in the row state.
      Me.Rows.Remove(row)
    End Sub

    Public Sub Add_760_094Row(ByVal row As _760_094Row)
      Me.Rows.Add(row)
    End Sub

    ''' <summary>
    ''' Enumerates Rows, so For Each over the table yields the typed rows as plain objects that need
    ''' a cast to _760_094Row.
    ''' </summary>
    Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
      Return Me.Rows.GetEnumerator
    End Function

    ''' <summary>
    ''' NewRow calls this, which makes every row of this table a _760_094Row.
    ''' </summary>
    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
      Return New _760_094Row(builder)
    End Function

    Protected Overrides Function GetRowType() As System.Type
      Return GetType(_760_094Row)
    End Function

    ''' <summary>
    ''' Rows.Find matches against the primary key, so the values must follow the constraint's column
    ''' order; it returns Nothing when no row matches. For example, FindByKey(a, b, c, n, 1) returns
    ''' the row holding those three keys, Sys_NumArc n and Sys_Identity 1.
    ''' </summary>
    Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_094Row
      Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_094Row)
    End Function

#End Region


  End Class
#End Region
#Region "ROW 760_094"
  ''' <summary>
  ''' Typed row: each property reads or writes one column through the DataRowBase helpers, passing
  ''' the current value, the new value and the column name.
  ''' </summary>
  <DebuggerStepThrough()> _
  Public Class _760_094Row
    Inherits DataRowBase
    ''' <summary>
    ''' Owning table, cached once at construction; every accessor reaches its column through it.
    ''' </summary>
    Private dt760_094 As _760_094DataTable
#Region "METODI"
    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)
      Me.dt760_094 = CType(Me.Table, _760_094DataTable)

    End Sub

#End Region
#Region "ACCESSOR"
#Region "FLAG"
    Public Property FLAG() As String
      Get
        Return GetFieldString(Me(dt760_094.FLAGColumn), dt760_094.FLAGColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_094.FLAGColumn), Value, dt760_094.FLAGColumn.ColumnName)
      End Set
    End Property
#End Region
#Region "DatVar"
    Public Property DatVar() As String
      Get
        Return GetFieldString(Me(dt760_094.DatVarColumn), dt760_094.DatVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_094.DatVarColumn), Value, dt760_094.DatVarColumn.ColumnName)
      End Set
    End Property
#End Region
#Region "OraVar"
    Public Property OraVar() As String
      Get
        Return GetFieldString(Me(dt760_094.OraVarColumn), dt760_094.OraVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_094.OraVarColumn), Value, dt760_094.OraVarColumn.ColumnName)
      End Set
    End Property
#End Region
#Region "FlagEdit"
    Public Property FlagEdit() As String
      Get
        Return GetFieldString(Me(dt760_094.FlagEditColumn), dt760_094.FlagEditColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_094.FlagEditColumn), Value, dt760_094.FlagEditColumn.ColumnName)
      End Set
    End Property
#End Region

#Region "ChiavePadreDic"

    Public Property ChiavePadreDic() As String
      Get
        Return GetFieldString(Me(dt760_094.ChiavePadreDicColumn), dt760_094.ChiavePadreDicColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_094.ChiavePadreDicColumn), Value, dt760_094.ChiavePadreDicColumn.ColumnName)
      End Set
    End Property
#End Region
#Region "ChiavePadreCustom"

    Public Property ChiavePadreCustom() As String
      Get
        Return GetFieldString(Me(dt760_094.ChiavePadreCustomColumn), dt760_094.ChiavePadreCustomColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_094.ChiavePadreCustomColumn), Value, dt760_094.ChiavePadreCustomColumn.ColumnName)
      End Set
    End Property
#End Region
#Region "ChiaveCustom"

    Public Property ChiaveCustom() As String
      Get
        Return GetFieldString(Me(dt760_094.ChiaveCustomColumn), dt760_094.ChiaveCustomColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_094.ChiaveCustomColumn), Value, dt760_094.ChiaveCustomColumn.ColumnName)
      End Set
    End Property
#End Region
#Region "CodFis"

    Public Property CodFis() As String
      Get
        Return GetFieldString(Me(dt760_094.CodFisColumn), dt760_094.CodFisColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_094.CodFisColumn), Value, dt760_094.CodFisColumn.ColumnName)
      End Set
    End Property
#End Region
#Region "Consolidato"

    Public Property Consolidato() As Short
      Get
        Return GetFieldShort(Me(dt760_094.ConsolidatoColumn), dt760_094.ConsolidatoColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        ' Only 0, 1, 2 or 3 pass. Value.ToString must appear inside the text, and no other Short
        ' produces a substring of it. For example, 2 gives "2" and is stored, while 5 or -1 fails.
        If Not "0|1|2|3".Contains(Value.ToString) Then
          ' A rejected value shows a modal message box and leaves the field unchanged; no
          ' exception reaches the caller.
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Consolidato della tabella 760_094", Value.ToString))
          Exit Property
        End If
        SetField(Me(dt760_094.ConsolidatoColumn), Value, dt760_094.ConsolidatoColumn.ColumnName)
      End Set
    End Property
#End Region
#Region "Data"

    Public Property Data() As String
      Get
        Return GetFieldString(Me(dt760_094.DataColumn), dt760_094.DataColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_094.DataColumn), Value, dt760_094.DataColumn.ColumnName)
      End Set
    End Property
#End Region
#Region "Importo"

    Public Property Importo() As Long
      Get
        Return GetFieldlong(Me(dt760_094.ImportoColumn), dt760_094.ImportoColumn.ColumnName)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_094.ImportoColumn), Value, dt760_094.ImportoColumn.ColumnName)
      End Set
    End Property
#End Region
#Region "Importo usato per il reporting"
    ''' <summary>
    ''' Read-only overload of Importo that passes bolNegative through to GetFieldlong; the stored
    ''' value is not changed.
    ''' </summary>
    Public ReadOnly Property Importo(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_094.ImportoColumn), dt760_094.ImportoColumn.ColumnName, bolNegative)
      End Get
    End Property
#End Region
#Region "Sys_NumArc"

    Public Property Sys_NumArc() As String
      Get
        Return GetFieldString(Me(dt760_094.Sys_NumArcColumn), dt760_094.Sys_NumArcColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_094.Sys_NumArcColumn), Value, dt760_094.Sys_NumArcColumn.ColumnName)
      End Set
    End Property
#End Region
#Region "Sys_Identity"

    ''' <summary>
    ''' Normally filled by the auto-increment; a value set by hand must keep the five-column key
    ''' unique, or the constraint rejects it.
    ''' </summary>
    Public Property Sys_Identity() As Integer
      Get
        Return GetFieldInt(Me(dt760_094.Sys_IdentityColumn), dt760_094.Sys_IdentityColumn.ColumnName)
      End Get
      Set(ByVal Value As Integer)
        SetField(Me(dt760_094.Sys_IdentityColumn), Value, dt760_094.Sys_IdentityColumn.ColumnName)
      End Set
    End Property
#End Region
#Region "Sys_NumDic"

    ''' <summary>
    ''' Required, because the column does not allow DBNull.
    ''' </summary>
    Public Property Sys_NumDic() As Integer
      Get
        Return GetFieldInt(Me(dt760_094.Sys_NumDicColumn), dt760_094.Sys_NumDicColumn.ColumnName)
      End Get
      Set(ByVal Value As Integer)
        SetField(Me(dt760_094.Sys_NumDicColumn), Value, dt760_094.Sys_NumDicColumn.ColumnName)
      End Set
    End Property
#End Region

#End Region
  End Class
#End Region

End Class
