' Defines a serializable typed DataSet holding one table named "760_250", together with its typed
' table class and typed row class. The set either builds the table from code in InitClass or, when
' deserialized, rebuilds it from an XML schema string and then calls InitVars to bind its cached
' typed fields to the table and column objects that actually exist. The table class creates
' twenty-five columns and a five-column primary key. Each row property reads and writes its column
' through helpers inherited from DataRowBase. Rows reach their column objects through the owning
' table, so those column fields must be bound before any row property is used.
Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Typed data set that holds the single table 760_250. It is serializable so it can cross process
''' or remoting boundaries. Bridator key constraint is enforced as soon as the set is built.
''' </summary>
<Serializable()> _
<DebuggerStepThrough()> _
Public Class ds760_250
  Inherits DataSetBase

  ''' <summary>
  ''' Cached typed reference to the only table. It is set by InitClass or InitVars and returned by
  ''' the _760_250 property. A clone or a deserialized copy reads Nothing here until InitVars runs.
  ''' </summary>
  Private dt760_250 As _760_250DataTable


#Region "Init"
  ''' <summary>
  ''' A freshly built set gets its table and columns directly from code, so it never needs the
  ''' schema path used by the serialization constructor.
  ''' </summary>
  Public Sub New()
    MyBase.New()
    InitClass()
  End Sub
  ''' <summary>
  ''' Deserialization constructor. When an "XmlSchema" entry is present, the schema decides which
  ''' tables and columns exist. Otherwise the set falls back to the code-built layout. In both cases
  ''' the row data is read afterwards by GetSerializationData.
  ''' </summary>
  Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
    Dim strSchema As String = info.GetValue("XmlSchema", GetType(String))
    ' A schema string is parsed into a throwaway plain DataSet, which is used only as a source of
    ' structure for the merge below.
    If Not strSchema Is Nothing Then
      Dim ds As System.Data.DataSet = New System.Data.DataSet()
      ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
      ' The typed table is added before the merge so that Merge fills this instance instead of
      ' creating a plain DataTable with the same name. The typed constructor copies only the table
      ' name, and its columns arrive through the merge.
      If Not (ds.Tables("760_250") Is Nothing) Then
        Me.Tables.Add(New _760_250DataTable(ds.Tables("760_250")))
      End If
      Me.DataSetName = ds.DataSetName
      Me.EnforceConstraints = ds.EnforceConstraints
      ' With MissingSchemaAction.Add, the columns and constraints found in the schema are created
      ' on the typed table. Passing False for preserveChanges lets the schema source win over
      ' anything already present.
      Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
      ' Column fields are looked up by name only after the merge has created the columns. Calling
      ' InitVars earlier would leave every column field Nothing.
      InitVars()
    Else
      InitClass()
    End If
    ' Row data is read last, once the tables and columns it must fit into already exist.
    GetSerializationData(info, context)
  End Sub
  ''' <summary>
  ''' Rebinds the typed table field and then the table's column fields. If the schema had no
  ''' "760_250" table, the field stays Nothing and the nested InitVars call is skipped.
  ''' </summary>
  Friend Sub InitVars()
    Me.dt760_250 = CType(Me.Tables("760_250"), _760_250DataTable)
    If Not Me.dt760_250 Is Nothing Then Me.dt760_250.InitVars()
  End Sub
  ''' <summary>
  ''' Builds the code-defined layout: one typed table whose own constructor creates all columns and
  ''' the unique key.
  ''' </summary>
  Private Sub InitClass()
    Me.DataSetName = "ds760_250"
    ' With constraints enforced from the start, a duplicate key, an over-long string or a missing
    ' required value raises an exception as soon as a row is added or edited.
    Me.EnforceConstraints = True


    Me.dt760_250 = New _760_250DataTable()
    Me.Tables.Add(Me.dt760_250)

  End Sub

#End Region

#Region "OverrideCodeDom"
  '*** Override per Serialization
  Protected Overrides Function ShouldSerializeTables() As Boolean
    ' Returning False keeps the Tables collection from being emitted as a separately serialized
    ' property, because the table layout travels in the XML schema that the serialization
    ' constructor reads.
    Return False
  End Function
  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function
  ''' <summary>
  ''' Returns the first table whose runtime type is exactly objtype. A subclass of objtype does not
  ''' match, and the function returns Nothing when no table matches.
  ''' </summary>
  Public Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
    Dim dt As System.Data.DataTable
    For Each dt In Tables 'me.tables nn funziona
      ' Is compares Type objects by identity. For example, passing GetType(_760_250DataTable)
      ' returns the typed table, while passing GetType(DataTableBase) returns Nothing.
      If dt.GetType Is objtype Then
        Return dt
      End If
    Next
    Return Nothing
  End Function
#End Region

#Region "TabelleFiglio"

  ''' <summary>
  ''' Typed access to the single table. It reads the cached field, so it returns Nothing on a clone
  ''' or deserialized set until InitVars has run.
  ''' </summary>
  Public ReadOnly Property _760_250() As _760_250DataTable
    Get
      Return dt760_250
    End Get
  End Property

#End Region

#Region "Clone"
  Public Overrides Function Clone() As System.Data.DataSet
    ' The clone is a new ds760_250 with copied schema. InitVars points bridator typed field at bridator
    ' own table instead of the source's.
    Dim cln As ds760_250 = CType(MyBase.Clone, ds760_250)
    cln.InitVars()
    Return cln
  End Function
#End Region

#Region "Tabella 760_250"
  ''' <summary>
  ''' Typed table for 760_250. Besides bridator columns it carries the database name, year, schema and
  ''' program namespace that the base class uses.
  ''' </summary>
  <DebuggerStepThrough()> _
  Public Class _760_250DataTable
    Inherits DataTableBase
    Implements System.Collections.IEnumerable
    'colonne presenti nella tabella
    Private dcFLAG As DataColumn
    Private dcDatVar As DataColumn
    Private dcOraVar As DataColumn
    Private dcFlagEdit As DataColumn
    Private dcChiavePadreDic As DataColumn
    Private dcChiavePadreCustom As DataColumn
    Private dcChiaveCustom As DataColumn
    Private dcChiaveMov As DataColumn
    Private dcCodIdEst As DataColumn
    Private dcDenom As DataColumn
    Private dcFiller01 As DataColumn
    Private dcFiller02 As DataColumn
    Private dcFiller03 As DataColumn
    Private dcFiller04 As DataColumn
    Private dcFiller05 As DataColumn
    Private dcCodEst As DataColumn
    Private dcPartInd As DataColumn
    Private dcUtili As DataColumn
    Private dcTipo As DataColumn
    Private dcAliquota As DataColumn
    Private dcImpSost As DataColumn
    Private dcSys_NumArc As DataColumn
    Private dcSys_Identity As DataColumn
    Private dcSys_NumDic As DataColumn
    Private dcSedeLeg As DataColumn
    ''' <summary>
    ''' Used when the set builds its table from code. InitClass runs first so that the columns exist
    ''' before the base-class settings below are assigned.
    ''' </summary>
    Friend Sub New()
      MyBase.New("760_250")
      Me.InitClass() ' finish initialization 
      '*** Override Generato da MkFile
      NomeDatabase = "TELROTRO-2023"
      YearForDbUnico = "2023"
      Schema = ""
      ' NomeDatabase, YearForDbUnico, Schema, OrdineAggiornamento and ProgramNs are values held by
      ' DataTableBase. Both constructors assign the same values, so tables built from code and
      ' from a schema carry identical settings.
      OrdineAggiornamento = 0
      '*** Override Programma
      ProgramNs = "lannodor"
    End Sub
    ''' <summary>
    ''' Used by the serialization path. Only the name of the source table is taken and no columns
    ''' are created here, so InitVars must run after the columns have been merged in.
    ''' </summary>
    Friend Sub New(ByVal table As DataTable)
      MyBase.New(table.TableName)
      '*** Override Generato da MkFile
      NomeDatabase = "TELROTRO-2023"
      YearForDbUnico = "2023"
      Schema = ""
      OrdineAggiornamento = 0
      '*** Override Programma
      ProgramNs = "lannodor"
    End Sub

    '*** Override Generato da MkFile
    Friend Sub InitVars()
      ' Columns is looked up by name. A column missing from a merged schema leaves bridator field
      ' Nothing, and the matching row property then throws NullReferenceException.
      Me.dcFLAG = Columns("FLAG")
      Me.dcDatVar = Columns("DatVar")
      Me.dcOraVar = Columns("OraVar")
      Me.dcFlagEdit = Columns("FlagEdit")
      Me.dcChiavePadreDic = Columns("ChiavePadreDic")
      Me.dcChiavePadreCustom = Columns("ChiavePadreCustom")
      Me.dcChiaveCustom = Columns("ChiaveCustom")
      Me.dcChiaveMov = Columns("ChiaveMov")
      Me.dcCodIdEst = Columns("CodIdEst")
      Me.dcDenom = Columns("Denom")
      Me.dcFiller01 = Columns("Filler01")
      Me.dcFiller02 = Columns("Filler02")
      Me.dcFiller03 = Columns("Filler03")
      Me.dcFiller04 = Columns("Filler04")
      Me.dcFiller05 = Columns("Filler05")
      Me.dcCodEst = Columns("CodEst")
      Me.dcPartInd = Columns("PartInd")
      Me.dcUtili = Columns("Utili")
      Me.dcTipo = Columns("Tipo")
      Me.dcAliquota = Columns("Aliquota")
      Me.dcImpSost = Columns("ImpSost")
      Me.dcSys_NumArc = Columns("Sys_NumArc")
      Me.dcSys_Identity = Columns("Sys_Identity")
      Me.dcSys_NumDic = Columns("Sys_NumDic")
      Me.dcSedeLeg = Columns("SedeLeg")
    End Sub

    '*** Override Generato da MkFile
    Private Sub InitClass()
      ' Each string column gets a MaxLength. Assigning a longer string to a row value throws an
      ' ArgumentException. For example, a two-character value in FLAG (limit 1) is rejected.
      Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcFLAG.MaxLength = 1
      Me.Columns.Add(Me.dcFLAG)
      'Public
      Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcDatVar.MaxLength = 6
      Me.Columns.Add(Me.dcDatVar)
      'Public
      Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcOraVar.MaxLength = 4
      Me.Columns.Add(Me.dcOraVar)
      'Public
      Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcFlagEdit.MaxLength = 1
      Me.Columns.Add(Me.dcFlagEdit)
      'Public
      Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcChiavePadreDic.MaxLength = 4
      ' The "PK" entry is a marker in ExtendedProperties only. The key actually enforced by
      ' ADO.NET is the unique constraint added at the end of this method.
      dcChiavePadreDic.ExtendedProperties.Add("PK", True)
      Me.Columns.Add(Me.dcChiavePadreDic)
      'Public
      Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcChiavePadreCustom.MaxLength = 3
      dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
      Me.Columns.Add(Me.dcChiavePadreCustom)
      'Public
      Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcChiaveCustom.MaxLength = 3
      dcChiaveCustom.ExtendedProperties.Add("PK", True)
      Me.Columns.Add(Me.dcChiaveCustom)
      'Public
      Me.dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcChiaveMov.MaxLength = 4
      dcChiaveMov.ExtendedProperties.Add("PK", True)
      Me.Columns.Add(Me.dcChiaveMov)
      'Public
      Me.dcCodIdEst = New DataColumn("CodIdEst", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcCodIdEst.MaxLength = 20
      Me.Columns.Add(Me.dcCodIdEst)
      'Public
      Me.dcDenom = New DataColumn("Denom", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcDenom.MaxLength = 60
      Me.Columns.Add(Me.dcDenom)
      'Public
      Me.dcFiller01 = New DataColumn("Filler01", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcFiller01.MaxLength = 4
      Me.Columns.Add(Me.dcFiller01)
      'Public
      Me.dcFiller02 = New DataColumn("Filler02", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcFiller02.MaxLength = 28
      Me.Columns.Add(Me.dcFiller02)
      'Public
      Me.dcFiller03 = New DataColumn("Filler03", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcFiller03.MaxLength = 2
      Me.Columns.Add(Me.dcFiller03)
      'Public
      Me.dcFiller04 = New DataColumn("Filler04", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcFiller04.MaxLength = 30
      Me.Columns.Add(Me.dcFiller04)
      'Public
      Me.dcFiller05 = New DataColumn("Filler05", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcFiller05.MaxLength = 5
      Me.Columns.Add(Me.dcFiller05)
      'Public
      Me.dcCodEst = New DataColumn("CodEst", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcCodEst.MaxLength = 3
      Me.Columns.Add(Me.dcCodEst)
      'Public
      Me.dcPartInd = New DataColumn("PartInd", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcPartInd.MaxLength = 1
      Me.Columns.Add(Me.dcPartInd)
      'Public
      Me.dcUtili = New DataColumn("Utili", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(Me.dcUtili)
      'Public
      Me.dcTipo = New DataColumn("Tipo", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcTipo.MaxLength = 1
      Me.Columns.Add(Me.dcTipo)
      'Public
      Me.dcAliquota = New DataColumn("Aliquota", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(Me.dcAliquota)
      'Public
      Me.dcImpSost = New DataColumn("ImpSost", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(Me.dcImpSost)
      'Public
      Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcSys_NumArc.MaxLength = 3
      Me.Columns.Add(Me.dcSys_NumArc)
      'Public
      Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      ' Auto-increment with seed 1 and step 1 numbers new rows 1, 2, 3 and so on. The value is
      ' assigned when a row is created, before it is added to the table.
      dcSys_Identity.AllowDBNull = False
      dcSys_Identity.AutoIncrement = True
      dcSys_Identity.AutoIncrementSeed = 1L
      dcSys_Identity.AutoIncrementStep = 1L
      Me.Columns.Add(Me.dcSys_Identity)
      'Private
      Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      ' Sys_NumDic has no default and does not allow DBNull, so a row must receive a value here
      ' before Rows.Add. Otherwise the add throws NoNullAllowedException.
      dcSys_NumDic.AllowDBNull = False
      Me.Columns.Add(Me.dcSys_NumDic)
      'Public
      Me.dcSedeLeg = New DataColumn("SedeLeg", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcSedeLeg.MaxLength = 80
      Me.Columns.Add(Me.dcSedeLeg)
      '*** Override Generato da MkFile
      'Constraint Unique
      Me.Constraints.Add(New UniqueConstraint("Uqc760_250", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_NumArc}, True))

    End Sub

    '*** Columns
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
    Public ReadOnly Property ChiaveMovColumn() As DataColumn
      Get
        Return Me.dcChiaveMov
      End Get
    End Property
    Public ReadOnly Property CodIdEstColumn() As DataColumn
      Get
        Return Me.dcCodIdEst
      End Get
    End Property
    Public ReadOnly Property DenomColumn() As DataColumn
      Get
        Return Me.dcDenom
      End Get
    End Property
    Public ReadOnly Property Filler01Column() As DataColumn
      Get
        Return Me.dcFiller01
      End Get
    End Property
    Public ReadOnly Property Filler02Column() As DataColumn
      Get
        Return Me.dcFiller02
      End Get
    End Property
    Public ReadOnly Property Filler03Column() As DataColumn
      Get
        Return Me.dcFiller03
      End Get
    End Property
    Public ReadOnly Property Filler04Column() As DataColumn
      Get
        Return Me.dcFiller04
      End Get
    End Property
    Public ReadOnly Property Filler05Column() As DataColumn
      Get
        Return Me.dcFiller05
      End Get
    End Property
    Public ReadOnly Property CodEstColumn() As DataColumn
      Get
        Return Me.dcCodEst
      End Get
    End Property
    Public ReadOnly Property PartIndColumn() As DataColumn
      Get
        Return Me.dcPartInd
      End Get
    End Property
    Public ReadOnly Property UtiliColumn() As DataColumn
      Get
        Return Me.dcUtili
      End Get
    End Property
    Public ReadOnly Property TipoColumn() As DataColumn
      Get
        Return Me.dcTipo
      End Get
    End Property
    Public ReadOnly Property AliquotaColumn() As DataColumn
      Get
        Return Me.dcAliquota
      End Get
    End Property
    Public ReadOnly Property ImpSostColumn() As DataColumn
      Get
        Return Me.dcImpSost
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
    Public ReadOnly Property SedeLegColumn() As DataColumn
      Get
        Return Me.dcSedeLeg
      End Get
    End Property

    '*** Proprietà Generale (per GetRow(i) 
    Public ReadOnly Property Count() As Integer
      Get
        ' DataTable has no Count member of its own, so this property exposes the row count for
        ' index loops over Item.
        Return (Rows.Count)
      End Get
    End Property
    ''' <summary>
    ''' Default property, so dt(i) returns row i already cast to the typed row. An index outside 0
    ''' to Count-1 throws from the Rows collection.
    ''' </summary>
    Default Public ReadOnly Property Item(ByVal index As Integer) As _760_250Row
      Get
        Return CType(Rows(index), _760_250Row)
      End Get
    End Property

    '*** Override Clone per gestione DataTable tipizzato 
    Public Overrides Function Clone() As System.Data.DataTable
      ' The base Clone copies the structure but leaves this instance's column fields unbound.
      ' InitVars binds them to the clone's own columns, so that rows of the clone do not use the
      ' source's column objects.
      Dim cln As _760_250DataTable = CType(MyBase.Clone, _760_250DataTable)
      cln.InitVars()
      Return cln
    End Function

    ' *** New row
    Public Function New_760_250Row() As _760_250Row
      ' Returns a detached typed row, created through NewRowFromBuilder. Its auto-increment
      ' identity is already assigned, but the row does not belong to Rows until Add_760_250Row is
      ' called.
      Return CType(NewRow, _760_250Row)
    End Function

    '*** Remove row
    Public Sub Remove_760_250Row(ByVal row As _760_250Row)
      ' Rows.Remove takes the row out of the collection entirely instead of marking it Deleted, so
      ' later change tracking on the table does not see it.
      Rows.Remove(row)
    End Sub

    '*** Aggiungi row
    Public Sub Add_760_250Row(ByVal row As _760_250Row)
      ' The row must have come from New_760_250Row on this table. Adding it checks lengths,
      ' required columns and the unique key, and can throw on any of them.
      Rows.Add(row)
    End Sub

    '*** Enumeratore sulle rows
    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
      ' Yields the rows as Object, so a For Each over the table itself needs a cast to _760_250Row
      ' to reach the typed properties.
      Return Rows.GetEnumerator
    End Function

    '*** Override NewRowFromBuilder per gestione DataTable tipizzato
    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
      ' Called by NewRow and during loading, so every row in this table is a _760_250Row and the
      ' casts in Item and FindByKey hold.
      Return New _760_250Row(builder)
    End Function

    '*** Override GetRowType per gestione DataTable tipizzato
    Protected Overrides Function GetRowType() As System.Type
      ' Reports the typed row class to the DataTable infrastructure, which uses it when it creates
      ' row arrays of the matching type.
      Return GetType(_760_250Row)
    End Function

    '*** Metodo tipizzato e versione Ottimizzata del Find 
    '*** Passare il numero di Key
    Public Function FindByKey(ChiavePadreDic As String, ChiavePadreCustom As String, ChiaveCustom As String, ChiaveMov As String, Sys_NumArc As String) As _760_250Row
      ' The values must be given in the order of the key columns in the constraint. Rows.Find
      ' returns Nothing when no row matches, and that Nothing passes through the CType unchanged.
      Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}), _760_250Row)
    End Function

  End Class
#End Region '************************ CLASSE TABELLA

#Region "Row 760_250"
  '***************************************************************************************
  '************************ CLASSE ROW PER TABELLA ***************************************
  '***************************************************************************************
  <DebuggerStepThrough()> _
  Public Class _760_250Row
    Inherits DataRowBase
    ''' <summary>
    ''' The owning table cached as its typed class, so each property can reach the column objects
    ''' without casting Me.Table again.
    ''' </summary>
    Private dt760_250 As _760_250DataTable

    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)
      ' The row keeps bridator table so each property can reach the typed column objects. Those must
      ' already be set by InitClass or InitVars.
      Me.dt760_250 = CType(Me.Table, _760_250DataTable)
    End Sub

    '*** Metodi Public per accedere alle colonne
    Public Property FLAG() As String
      Get
        ' Passes the raw column value and the column name to GetFieldString in DataRowBase. The
        ' other string properties below follow the same pattern with their own columns.
        Return Me.GetFieldString(Me(Me.dt760_250.FLAGColumn), Me.dt760_250.FLAGColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        ' Writes through SetField in DataRowBase. The column's MaxLength and the table's
        ' constraints still apply when the value is stored.
        Me.SetField(Me(Me.dt760_250.FLAGColumn), value, Me.dt760_250.FLAGColumn.ColumnName)
      End Set
    End Property

    Public Property DatVar() As String
      Get
        Return Me.GetFieldString(Me(Me.dt760_250.DatVarColumn), Me.dt760_250.DatVarColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(Me.dt760_250.DatVarColumn), value, Me.dt760_250.DatVarColumn.ColumnName)
      End Set
    End Property

    Public Property OraVar() As String
      Get
        Return Me.GetFieldString(Me(Me.dt760_250.OraVarColumn), Me.dt760_250.OraVarColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(Me.dt760_250.OraVarColumn), value, Me.dt760_250.OraVarColumn.ColumnName)
      End Set
    End Property

    Public Property FlagEdit() As String
      Get
        Return Me.GetFieldString(Me(Me.dt760_250.FlagEditColumn), Me.dt760_250.FlagEditColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(Me.dt760_250.FlagEditColumn), value, Me.dt760_250.FlagEditColumn.ColumnName)
      End Set
    End Property

    Public Property ChiavePadreDic() As String
      Get
        Return Me.GetFieldString(Me(Me.dt760_250.ChiavePadreDicColumn), Me.dt760_250.ChiavePadreDicColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(Me.dt760_250.ChiavePadreDicColumn), value, Me.dt760_250.ChiavePadreDicColumn.ColumnName)
      End Set
    End Property

    Public Property ChiavePadreCustom() As String
      Get
        Return Me.GetFieldString(Me(Me.dt760_250.ChiavePadreCustomColumn), Me.dt760_250.ChiavePadreCustomColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(Me.dt760_250.ChiavePadreCustomColumn), value, Me.dt760_250.ChiavePadreCustomColumn.ColumnName)
      End Set
    End Property

    Public Property ChiaveCustom() As String
      Get
        Return Me.GetFieldString(Me(Me.dt760_250.ChiaveCustomColumn), Me.dt760_250.ChiaveCustomColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(Me.dt760_250.ChiaveCustomColumn), value, Me.dt760_250.ChiaveCustomColumn.ColumnName)
      End Set
    End Property

    Public Property ChiaveMov() As String
      Get
        Return Me.GetFieldString(Me(Me.dt760_250.ChiaveMovColumn), Me.dt760_250.ChiaveMovColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(Me.dt760_250.ChiaveMovColumn), value, Me.dt760_250.ChiaveMovColumn.ColumnName)
      End Set
    End Property

    Public Property CodIdEst() As String
      Get
        Return Me.GetFieldString(Me(Me.dt760_250.CodIdEstColumn), Me.dt760_250.CodIdEstColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(Me.dt760_250.CodIdEstColumn), value, Me.dt760_250.CodIdEstColumn.ColumnName)
      End Set
    End Property

    Public Property Denom() As String
      Get
        Return Me.GetFieldString(Me(Me.dt760_250.DenomColumn), Me.dt760_250.DenomColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(Me.dt760_250.DenomColumn), value, Me.dt760_250.DenomColumn.ColumnName)
      End Set
    End Property

    Public Property Filler01() As String
      Get
        Return Me.GetFieldString(Me(Me.dt760_250.Filler01Column), Me.dt760_250.Filler01Column.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(Me.dt760_250.Filler01Column), value, Me.dt760_250.Filler01Column.ColumnName)
      End Set
    End Property

    Public Property Filler02() As String
      Get
        Return Me.GetFieldString(Me(Me.dt760_250.Filler02Column), Me.dt760_250.Filler02Column.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(Me.dt760_250.Filler02Column), value, Me.dt760_250.Filler02Column.ColumnName)
      End Set
    End Property

    Public Property Filler03() As String
      Get
        Return Me.GetFieldString(Me(Me.dt760_250.Filler03Column), Me.dt760_250.Filler03Column.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(Me.dt760_250.Filler03Column), value, Me.dt760_250.Filler03Column.ColumnName)
      End Set
    End Property

    Public Property Filler04() As String
      Get
        Return Me.GetFieldString(Me(Me.dt760_250.Filler04Column), Me.dt760_250.Filler04Column.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(Me.dt760_250.Filler04Column), value, Me.dt760_250.Filler04Column.ColumnName)
      End Set
    End Property

    Public Property Filler05() As String
      Get
        Return Me.GetFieldString(Me(Me.dt760_250.Filler05Column), Me.dt760_250.Filler05Column.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(Me.dt760_250.Filler05Column), value, Me.dt760_250.Filler05Column.ColumnName)
      End Set
    End Property

    Public Property CodEst() As String
      Get
        Return Me.GetFieldString(Me(Me.dt760_250.CodEstColumn), Me.dt760_250.CodEstColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(Me.dt760_250.CodEstColumn), value, Me.dt760_250.CodEstColumn.ColumnName)
      End Set
    End Property

    Public Property PartInd() As String
      Get
        Return Me.GetFieldString(Me(Me.dt760_250.PartIndColumn), Me.dt760_250.PartIndColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(Me.dt760_250.PartIndColumn), value, Me.dt760_250.PartIndColumn.ColumnName)
      End Set
    End Property

    Public Property Utili() As Long
      Get
        ' The parameterless getter always passes False as the third argument, so reading Utili and
        ' reading Utili(False) return the same value.
        Return Me.GetFieldlong(Me(Me.dt760_250.UtiliColumn), Me.dt760_250.UtiliColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me(Me.dt760_250.UtiliColumn), value, Me.dt760_250.UtiliColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Read-only overload that forwards bolNegative unchanged to GetFieldlong. It has no setter, so
    ''' writes go through the parameterless Utili property.
    ''' </summary>
    Public ReadOnly Property Utili(ByVal bolNegative As Boolean) As Long
      Get
        Return (Me.GetFieldlong(Me(Me.dt760_250.UtiliColumn), Me.dt760_250.UtiliColumn.ColumnName, bolNegative))
      End Get
    End Property

    Public Property Tipo() As String
      Get
        Return Me.GetFieldString(Me(Me.dt760_250.TipoColumn), Me.dt760_250.TipoColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(Me.dt760_250.TipoColumn), value, Me.dt760_250.TipoColumn.ColumnName)
      End Set
    End Property

    Public Property Aliquota() As Int16
      Get
        ' Read through GetFieldShort, matching the Int16 type of the column.
        Return Me.GetFieldShort(Me(Me.dt760_250.AliquotaColumn), Me.dt760_250.AliquotaColumn.ColumnName)
      End Get
      Set(ByVal value As Int16)
        ' The value is wrapped in bars before the search so that only whole entries match. For
        ' example, 3 becomes "|3|", which is not found even though "30" is in the list, while 30
        ' becomes "|30|" and is found.
        If Not ("|0|9|6|30|27|").Contains("|" & value.ToString & "|") Then
          ' A rejected value only shows a message box. It throws nothing and leaves the stored
          ' value unchanged, so the caller cannot tell from the setter whether the write took
          ' place.
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Aliquota della tabella 760_250", value.ToString))
        Else
          Me.SetField(Me(Me.dt760_250.AliquotaColumn), value, Me.dt760_250.AliquotaColumn.ColumnName)
        End If
      End Set
    End Property

    Public Property ImpSost() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_250.ImpSostColumn), Me.dt760_250.ImpSostColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me(Me.dt760_250.ImpSostColumn), value, Me.dt760_250.ImpSostColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property ImpSost(ByVal bolNegative As Boolean) As Long
      Get
        Return (Me.GetFieldlong(Me(Me.dt760_250.ImpSostColumn), Me.dt760_250.ImpSostColumn.ColumnName, bolNegative))
      End Get
    End Property

    Public Property Sys_NumArc() As String
      Get
        Return Me.GetFieldString(Me(Me.dt760_250.Sys_NumArcColumn), Me.dt760_250.Sys_NumArcColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(Me.dt760_250.Sys_NumArcColumn), value, Me.dt760_250.Sys_NumArcColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Sys_Identity is an auto-increment column that is not read-only, so this setter can replace
    ''' the generated number. The new value is not checked for uniqueness.
    ''' </summary>
    Public Property Sys_Identity() As Integer
      Get
        Return Me.GetFieldInt(Me(Me.dt760_250.Sys_IdentityColumn), Me.dt760_250.Sys_IdentityColumn.ColumnName)
      End Get
      Set(ByVal value As Integer)
        Me.SetField(Me(Me.dt760_250.Sys_IdentityColumn), value, Me.dt760_250.Sys_IdentityColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' This column cannot be DBNull, so this setter must run before the row is added to the table.
    ''' </summary>
    Public Property Sys_NumDic() As Integer
      Get
        Return Me.GetFieldInt(Me(Me.dt760_250.Sys_NumDicColumn), Me.dt760_250.Sys_NumDicColumn.ColumnName)
      End Get
      Set(ByVal value As Integer)
        Me.SetField(Me(Me.dt760_250.Sys_NumDicColumn), value, Me.dt760_250.Sys_NumDicColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' SedeLeg allows up to 80 characters, the longest string column in the table. Longer values
    ''' are rejected when they are stored.
    ''' </summary>
    Public Property SedeLeg() As String
      Get
        Return Me.GetFieldString(Me(Me.dt760_250.SedeLegColumn), Me.dt760_250.SedeLegColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(Me.dt760_250.SedeLegColumn), value, Me.dt760_250.SedeLegColumn.ColumnName)
      End Set
    End Property

  End Class
#End Region '************************ CLASSE ROW

End Class
