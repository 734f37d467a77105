''' <summary>
''' Typed DataSet that holds the single table "760_189". Bridator column fields are cached, so any path
''' that builds or copies the tables must call InitVars afterwards.
''' </summary>
<Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_189
  Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

  ''' <summary>
  ''' Cached reference to the typed table held in Tables. The _760_189 property returns it as is, so
  ''' it is Nothing whenever no "760_189" table existed when InitVars or InitClass last ran.
  ''' </summary>
  Private dt760_189 As _760_189DataTable

  ''' <summary>
  ''' Builds an empty data set. InitClass creates the typed table with its full column layout and
  ''' unique key, and sets EnforceConstraints to True.
  ''' </summary>
  Public Sub New()
    MyBase.New()

    InitClass()
  End Sub

  ''' <summary>
  ''' Deserialization constructor. When the entry "XmlSchema" holds a schema, the layout is rebuilt
  ''' from that schema rather than from InitClass. Without one, it falls back to the same layout as
  ''' a new instance. GetSerializationData runs last in both branches, once the table exists.
  ''' </summary>
  Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
    MyBase.New()


    Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
    If Not strSchema Is Nothing Then
      ' Scratch data set used only to parse the schema text. Its contents reach this instance
      ' through Merge.
      Dim ds As DataSet = New DataSet()
      ds.ReadXmlSchema(New Xml.XmlTextReader(New IO.StringReader(strSchema)))
      ' The typed table is added before Merge because Merge matches tables by name. The schema's
      ' columns therefore land in this _760_189DataTable instance and not in a plain DataTable,
      ' which the cast in InitVars could not convert. If the schema has no "760_189" table,
      ' nothing is added and InitVars leaves the cached field Nothing.
      If Not ds.Tables("760_189") Is Nothing Then
        Me.Tables.Add(New _760_189DataTable(ds.Tables("760_189")))
      End If
      ' The name and EnforceConstraints are copied from the serialized schema, so constraint
      ' checking follows the stored setting rather than the True that InitClass would set.
      Me.DataSetName = ds.DataSetName
      Me.EnforceConstraints = ds.EnforceConstraints
      ' MissingSchemaAction.Add copies in the columns the typed table lacks. This is required
      ' because the table-copying constructor creates no columns of its own.
      Me.Merge(ds, False, Data.MissingSchemaAction.Add)
      ' Must follow Merge: before it the table has no columns, so every cached column field would
      ' be Nothing.
      InitVars()
    Else
      ' No schema entry: the layout comes from InitClass, exactly as for a new instance.
      InitClass()
    End If
    GetSerializationData(info, context)
  End Sub

  ''' <summary>
  ''' Finds the table by the literal name "760_189", so renaming the table leaves the field Nothing.
  ''' Thanks to the null guard, a data set without that table still initialises, with _760_189
  ''' returning Nothing.
  ''' </summary>
  Friend Sub InitVars()
    dt760_189 = CType(Me.Tables("760_189"), _760_189DataTable)

    If Not dt760_189 Is Nothing Then dt760_189.InitVars()
  End Sub
  ''' <summary>
  ''' EnforceConstraints True makes the Uqc760_189 key be checked as each row is added or changed,
  ''' rather than only when enforcement is switched on later.
  ''' </summary>
  Private Sub InitClass()
    Me.DataSetName = "ds760_189"
    Me.EnforceConstraints = True


    ' The field is assigned before Tables.Add, so the cached reference and the collection entry
    ' are the same object from the start. No InitVars call is needed on this path.
    dt760_189 = New _760_189DataTable()
    Tables.Add(dt760_189)
  End Sub

  ''' <summary>
  ''' Returning False keeps the Tables collection out of designer-style component serialization. The
  ''' table is instead recreated by a constructor, through InitClass or the schema merge.
  ''' </summary>
  Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function
  ''' <summary>
  ''' Same treatment for Relations; this data set defines none.
  ''' </summary>
  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function

  ''' <summary>
  ''' Scans Tables and returns the first table whose runtime type equals objtype exactly;
  ''' Object.Equals on Type objects does not match base or derived types. Example:
  ''' GetType(_760_189DataTable) returns the typed table, while GetType(DataTableBase) returns
  ''' Nothing because no table has exactly that type.
  ''' </summary>
  Public Function GetTabellaByType(ByVal objtype As System.Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
    Dim obj As System.Type = Nothing
    Dim dt As DataTable

    For Each dt In Tables
      obj = dt.[GetType]
      If Object.Equals(obj, objtype) Then Return dt
    Next dt

    Return Nothing
  End Function

  Public ReadOnly Property _760_189() As _760_189DataTable
    Get
      Return dt760_189
    End Get
  End Property


  ''' <summary>
  ''' MyBase.Clone copies the structure without rows into a new object of the same runtime type,
  ''' which makes the cast valid. InitVars then points the cached field at the clone's own table
  ''' rather than the source's.
  ''' </summary>
  Public Overrides Function Clone() As DataSet
    Dim cln As ds760_189 = CType(MyBase.Clone, ds760_189)

    cln.InitVars()

    Return cln
  End Function


  ''' <summary>
  ''' Typed table for the section. Bridator layout comes from InitClass, or from a merged schema when
  ''' built from an existing table.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThrough()> Public Class _760_189DataTable
    Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
    Implements Collections.IEnumerable

    Private dcFLAG As DataColumn
    Private dcDatVar As DataColumn
    Private dcOraVar As DataColumn
    Private dcFlagEdit As DataColumn
    Private dcChiavePadreDic As DataColumn
    Private dcChiavePadreCustom As DataColumn
    Private dcChiaveCustom As DataColumn
    Private dcTipologia As DataColumn
    Private dcAnno As DataColumn
    Private dcTipo As DataColumn
    Private dcTotaleSpesa As DataColumn
    Private dcSpesa As DataColumn
    Private dcAnno_Sism As DataColumn
    Private dcDetrazione_Sism As DataColumn
    Private dcTotaleSpesa_Sism As DataColumn
    Private dcSpesa_Sism As DataColumn
    Private dcAnno_VeicEle As DataColumn
    Private dcAliquota_VeicEle As DataColumn
    Private dcCodFis_VeicEle As DataColumn
    Private dcSpesa_VeicEle As DataColumn
    Private dcTipo_VeicEle As DataColumn
    Private dcAnno_ElimBarr As DataColumn
    Private dcTipo_ElimBarr As DataColumn
    Private dcSpesaTot_ElimBarr As DataColumn
    Private dcSpesa_ElimBarr As DataColumn
    Private dcSys_NumArc As DataColumn
    Private dcSys_Identity As DataColumn
    Private dcSys_NumDic As DataColumn

    ''' <summary>
    ''' Constructor for a fresh table. InitClass builds the columns and key first, then the base
    ''' settings are assigned. The name "760_189" matches the lookups in ds760_189.InitVars and in
    ''' the deserialization path.
    ''' </summary>
    Friend Sub New()
      MyBase.New("760_189")
      InitClass()
      Me.NomeDatabase = "TELROTRO-2023"
      Me.YearForDbUnico = "2023"
      Me.Schema = ""
      Me.OrdineAggiornamento = 0
      Me.ProgramNs = "lannodor"
    End Sub
    ''' <summary>
    ''' Called by the ds760_189 deserialization path. It takes only the table name from the given
    ''' table and creates no columns, so columns arrive later through Merge and the column fields
    ''' stay Nothing until InitVars runs. The base settings repeat those of the other constructor,
    ''' so a change to one must be made in both.
    ''' </summary>
    Friend Sub New(ByVal table As DataTable)
      MyBase.New(table.TableName)

      Me.NomeDatabase = "TELROTRO-2023"
      Me.YearForDbUnico = "2023"
      Me.Schema = ""
      Me.OrdineAggiornamento = 0
      Me.ProgramNs = "lannodor"
    End Sub

    ''' <summary>
    ''' Re-reads every column by name. A column absent from the table yields Nothing for its field,
    ''' and any row property using that column then throws when it indexes the row with Nothing.
    ''' </summary>
    Friend Sub InitVars()
      dcFLAG = MyBase.Columns("FLAG")
      dcDatVar = MyBase.Columns("DatVar")
      dcOraVar = MyBase.Columns("OraVar")
      dcFlagEdit = MyBase.Columns("FlagEdit")
      dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
      dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
      dcChiaveCustom = MyBase.Columns("ChiaveCustom")
      dcTipologia = MyBase.Columns("Tipologia")
      dcAnno = MyBase.Columns("Anno")
      dcTipo = MyBase.Columns("Tipo")
      dcTotaleSpesa = MyBase.Columns("TotaleSpesa")
      dcSpesa = MyBase.Columns("Spesa")
      dcAnno_Sism = MyBase.Columns("Anno_Sism")
      dcDetrazione_Sism = MyBase.Columns("Detrazione_Sism")
      dcTotaleSpesa_Sism = MyBase.Columns("TotaleSpesa_Sism")
      dcSpesa_Sism = MyBase.Columns("Spesa_Sism")
      dcAnno_VeicEle = MyBase.Columns("Anno_VeicEle")
      dcAliquota_VeicEle = MyBase.Columns("Aliquota_VeicEle")
      dcCodFis_VeicEle = MyBase.Columns("CodFis_VeicEle")
      dcSpesa_VeicEle = MyBase.Columns("Spesa_VeicEle")
      dcTipo_VeicEle = MyBase.Columns("Tipo_VeicEle")
      dcAnno_ElimBarr = MyBase.Columns("Anno_ElimBarr")
      dcTipo_ElimBarr = MyBase.Columns("Tipo_ElimBarr")
      dcSpesaTot_ElimBarr = MyBase.Columns("SpesaTot_ElimBarr")
      dcSpesa_ElimBarr = MyBase.Columns("Spesa_ElimBarr")
      dcSys_NumArc = MyBase.Columns("Sys_NumArc")
      dcSys_Identity = MyBase.Columns("Sys_Identity")
      dcSys_NumDic = MyBase.Columns("Sys_NumDic")
    End Sub

    ''' <summary>
    ''' Builds the 28 columns in a fixed order, then the key. Each string column gets a MaxLength,
    ''' so storing longer text throws: for example, "AB" into FLAG, whose MaxLength is 1. The Int16
    ''' and Long columns get no range here; the allowed lists for some Int16 columns live in the row
    ''' setters.
    ''' </summary>
    Private Sub InitClass()

      dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
      dcFLAG.MaxLength = 1
      MyBase.Columns.Add(dcFLAG)
      dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
      dcDatVar.MaxLength = 6
      MyBase.Columns.Add(dcDatVar)
      dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
      dcOraVar.MaxLength = 4
      MyBase.Columns.Add(dcOraVar)
      dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
      dcFlagEdit.MaxLength = 1
      MyBase.Columns.Add(dcFlagEdit)
      dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(String), Nothing, System.Data.MappingType.Element)
      dcChiavePadreDic.MaxLength = 4
      ' The "PK" extended property is set on the three Chiave columns only. The unique key built
      ' at the end also includes Sys_NumArc and Sys_Identity, which carry no such tag.
      dcChiavePadreDic.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(dcChiavePadreDic)
      dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(String), Nothing, System.Data.MappingType.Element)
      dcChiavePadreCustom.MaxLength = 3
      dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(dcChiavePadreCustom)
      dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
      dcChiaveCustom.MaxLength = 3
      dcChiaveCustom.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(dcChiaveCustom)
      dcTipologia = New DataColumn("Tipologia", GetType(Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcTipologia)
      dcAnno = New DataColumn("Anno", GetType(String), Nothing, System.Data.MappingType.Element)
      dcAnno.MaxLength = 4
      MyBase.Columns.Add(dcAnno)
      dcTipo = New DataColumn("Tipo", GetType(Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcTipo)
      dcTotaleSpesa = New DataColumn("TotaleSpesa", GetType(Long), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcTotaleSpesa)
      dcSpesa = New DataColumn("Spesa", GetType(Long), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcSpesa)
      dcAnno_Sism = New DataColumn("Anno_Sism", GetType(String), Nothing, System.Data.MappingType.Element)
      dcAnno_Sism.MaxLength = 4
      MyBase.Columns.Add(dcAnno_Sism)
      dcDetrazione_Sism = New DataColumn("Detrazione_Sism", GetType(Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcDetrazione_Sism)
      dcTotaleSpesa_Sism = New DataColumn("TotaleSpesa_Sism", GetType(Long), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcTotaleSpesa_Sism)
      dcSpesa_Sism = New DataColumn("Spesa_Sism", GetType(Long), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcSpesa_Sism)
      dcAnno_VeicEle = New DataColumn("Anno_VeicEle", GetType(String), Nothing, System.Data.MappingType.Element)
      dcAnno_VeicEle.MaxLength = 4
      MyBase.Columns.Add(dcAnno_VeicEle)
      dcAliquota_VeicEle = New DataColumn("Aliquota_VeicEle", GetType(Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcAliquota_VeicEle)
      dcCodFis_VeicEle = New DataColumn("CodFis_VeicEle", GetType(String), Nothing, System.Data.MappingType.Element)
      dcCodFis_VeicEle.MaxLength = 11
      MyBase.Columns.Add(dcCodFis_VeicEle)
      dcSpesa_VeicEle = New DataColumn("Spesa_VeicEle", GetType(Long), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcSpesa_VeicEle)
      dcTipo_VeicEle = New DataColumn("Tipo_VeicEle", GetType(Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcTipo_VeicEle)
      dcAnno_ElimBarr = New DataColumn("Anno_ElimBarr", GetType(String), Nothing, System.Data.MappingType.Element)
      dcAnno_ElimBarr.MaxLength = 4
      MyBase.Columns.Add(dcAnno_ElimBarr)
      dcTipo_ElimBarr = New DataColumn("Tipo_ElimBarr", GetType(Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcTipo_ElimBarr)
      dcSpesaTot_ElimBarr = New DataColumn("SpesaTot_ElimBarr", GetType(Long), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcSpesaTot_ElimBarr)
      dcSpesa_ElimBarr = New DataColumn("Spesa_ElimBarr", GetType(Long), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcSpesa_ElimBarr)
      dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
      dcSys_NumArc.MaxLength = 3
      MyBase.Columns.Add(dcSys_NumArc)
      ' Sys_Identity is assigned on add, counting 1, 2, 3 and so on within this table. A clone or
      ' a freshly deserialized table keeps bridator own counter.
      dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
      ' Because it is both auto-numbered and part of the unique key, this counter lets several
      ' rows share the same three Chiave values and Sys_NumArc.
      dcSys_Identity.AllowDBNull = False
      dcSys_Identity.AutoIncrement = True
      dcSys_Identity.AutoIncrementSeed = 1
      dcSys_Identity.AutoIncrementStep = 1
      MyBase.Columns.Add(dcSys_Identity)
      ' Sys_NumDic disallows nulls but has no default or auto-increment, so a row must have it set
      ' before Add_760_189Row, or the add throws.
      dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
      dcSys_NumDic.AllowDBNull = False
      MyBase.Columns.Add(dcSys_NumDic)
      ' The final True makes these five columns the table's primary key, which FindByKey relies on
      ' through Rows.Find, and makes them non-nullable. Example: two rows with ChiavePadreDic "A",
      ' ChiavePadreCustom "B", ChiaveCustom "C" and Sys_NumArc "D" are both accepted when their
      ' Sys_Identity values differ. A row repeating all five values throws a ConstraintException.
      MyBase.Constraints.Add(New UniqueConstraint("Uqc760_189", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
    End Sub

    ''' <summary>
    ''' The column properties return the fields cached by InitClass or InitVars. On a table built
    ''' from a schema copy, they return Nothing until InitVars has run.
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

    Public ReadOnly Property TipologiaColumn() As DataColumn
      Get
        Return dcTipologia
      End Get
    End Property

    Public ReadOnly Property AnnoColumn() As DataColumn
      Get
        Return dcAnno
      End Get
    End Property

    Public ReadOnly Property TipoColumn() As DataColumn
      Get
        Return dcTipo
      End Get
    End Property

    Public ReadOnly Property TotaleSpesaColumn() As DataColumn
      Get
        Return dcTotaleSpesa
      End Get
    End Property

    Public ReadOnly Property SpesaColumn() As DataColumn
      Get
        Return dcSpesa
      End Get
    End Property

    Public ReadOnly Property Anno_SismColumn() As DataColumn
      Get
        Return dcAnno_Sism
      End Get
    End Property

    Public ReadOnly Property Detrazione_SismColumn() As DataColumn
      Get
        Return dcDetrazione_Sism
      End Get
    End Property

    Public ReadOnly Property TotaleSpesa_SismColumn() As DataColumn
      Get
        Return dcTotaleSpesa_Sism
      End Get
    End Property

    Public ReadOnly Property Spesa_SismColumn() As DataColumn
      Get
        Return dcSpesa_Sism
      End Get
    End Property

    Public ReadOnly Property Anno_VeicEleColumn() As DataColumn
      Get
        Return dcAnno_VeicEle
      End Get
    End Property

    Public ReadOnly Property Aliquota_VeicEleColumn() As DataColumn
      Get
        Return dcAliquota_VeicEle
      End Get
    End Property

    Public ReadOnly Property CodFis_VeicEleColumn() As DataColumn
      Get
        Return dcCodFis_VeicEle
      End Get
    End Property

    Public ReadOnly Property Spesa_VeicEleColumn() As DataColumn
      Get
        Return dcSpesa_VeicEle
      End Get
    End Property

    Public ReadOnly Property Tipo_VeicEleColumn() As DataColumn
      Get
        Return dcTipo_VeicEle
      End Get
    End Property

    Public ReadOnly Property Anno_ElimBarrColumn() As DataColumn
      Get
        Return dcAnno_ElimBarr
      End Get
    End Property

    Public ReadOnly Property Tipo_ElimBarrColumn() As DataColumn
      Get
        Return dcTipo_ElimBarr
      End Get
    End Property

    Public ReadOnly Property SpesaTot_ElimBarrColumn() As DataColumn
      Get
        Return dcSpesaTot_ElimBarr
      End Get
    End Property

    Public ReadOnly Property Spesa_ElimBarrColumn() As DataColumn
      Get
        Return dcSpesa_ElimBarr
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
    ''' Counts every row in the collection, including rows marked Deleted whose deletion has not yet
    ''' been accepted.
    ''' </summary>
    Public ReadOnly Property Count() As Integer
      Get
        Return Me.Rows.Count
      End Get
    End Property

    ''' <summary>
    ''' Indexes Rows by position, so an index outside 0 to Count - 1 raises
    ''' IndexOutOfRangeException. The cast succeeds because the table builds its rows through
    ''' NewRowFromBuilder.
    ''' </summary>
    Public Default ReadOnly Property Item(ByVal index As Integer) As _760_189Row
      Get
        Return CType(Me.Rows(index), _760_189Row)
      End Get
    End Property
    ''' <summary>
    ''' MyBase.Clone must yield this same type for the cast to succeed. InitVars then refreshes
    ''' every column field by name from the clone's own Columns, which the clone's row accessors
    ''' depend on.
    ''' </summary>
    Public Overrides Function Clone() As DataTable
      Dim cln As _760_189DataTable = CType(MyBase.Clone, _760_189DataTable)

      cln.InitVars()

      Return cln
    End Function

    ''' <summary>
    ''' NewRow goes through NewRowFromBuilder, so the result is a _760_189Row. It stays detached,
    ''' outside Rows, until Add_760_189Row is called.
    ''' </summary>
    Public Function New_760_189Row() As _760_189Row
      Return CType(Me.NewRow, _760_189Row)
    End Function

    ''' <summary>
    ''' Rows.Remove takes the row out of the collection at once instead of marking it Deleted, so no
    ''' pending deletion remains for later change tracking. Passing a row that is not in this table
    ''' raises an exception.
    ''' </summary>
    Public Sub Remove_760_189Row(ByVal row As _760_189Row)
      Me.Rows.Remove(row)
    End Sub

    ''' <summary>
    ''' Adding runs the non-null and unique-key checks. A row with Sys_NumDic unset, or repeating
    ''' all five key values of an existing row, throws and is not added.
    ''' </summary>
    Public Sub Add_760_189Row(ByVal row As _760_189Row)
      Me.Rows.Add(row)
    End Sub

    ''' <summary>
    ''' Enumerates the underlying row collection. The items are _760_189Row objects, so a For Each
    ''' loop may declare its variable with that type.
    ''' </summary>
    Public Function GetEnumerator() As Collections.IEnumerator Implements Collections.IEnumerable.GetEnumerator
      Return Me.Rows.GetEnumerator
    End Function

    ''' <summary>
    ''' DataTable calls this for every new row, which is why the casts in New_760_189Row and Item
    ''' succeed.
    ''' </summary>
    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
      Return New _760_189Row(builder)
    End Function

    ''' <summary>
    ''' Tells DataTable the row class, so row arrays the table creates, such as the result of
    ''' Select, are typed as _760_189Row.
    ''' </summary>
    Protected Overrides Function GetRowType() As System.Type
      Return GetType(_760_189Row)
    End Function

    ''' <summary>
    ''' Arguments go to Rows.Find in the column order of Uqc760_189, so swapping two string
    ''' arguments searches for a different key without any error. Returns Nothing when no row
    ''' matches. Example: FindByKey("A", "B", "C", "D", 3) finds the row with Sys_Identity 3 among
    ''' the rows sharing those four text values.
    ''' </summary>
    Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_189Row
      Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_189Row)
    End Function
  End Class


  ''' <summary>
  ''' Typed row whose properties each read or write one column through base helpers, reaching the
  ''' column objects cached on the owning table.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThrough()> Public Class _760_189Row
    Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

    ''' <summary>
    ''' Owning table, captured once in the constructor; every accessor below reaches its column
    ''' through it.
    ''' </summary>
    Private dt760_189 As _760_189DataTable

    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)

      ' Me.Table converts to the typed table because _760_189DataTable.NewRowFromBuilder creates
      ' these rows from its own builder.
      dt760_189 = Me.Table
    End Sub

    ''' <summary>
    ''' Each getter passes the column's current value and name to the base helper for the column's
    ''' type. Each setter passes them, together with the new value, to SetField.
    ''' </summary>
    Public Property FLAG() As String
      Get
        Return GetFieldString(Me(dt760_189.FLAGColumn), dt760_189.FLAGColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me(dt760_189.FLAGColumn), value, dt760_189.FLAGColumn.ColumnName)
      End Set
    End Property

    Public Property DatVar() As String
      Get
        Return GetFieldString(Me(dt760_189.DatVarColumn), dt760_189.DatVarColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me(dt760_189.DatVarColumn), value, dt760_189.DatVarColumn.ColumnName)
      End Set
    End Property

    Public Property OraVar() As String
      Get
        Return GetFieldString(Me(dt760_189.OraVarColumn), dt760_189.OraVarColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me(dt760_189.OraVarColumn), value, dt760_189.OraVarColumn.ColumnName)
      End Set
    End Property

    Public Property FlagEdit() As String
      Get
        Return GetFieldString(Me(dt760_189.FlagEditColumn), dt760_189.FlagEditColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me(dt760_189.FlagEditColumn), value, dt760_189.FlagEditColumn.ColumnName)
      End Set
    End Property

    Public Property ChiavePadreDic() As String
      Get
        Return GetFieldString(Me(dt760_189.ChiavePadreDicColumn), dt760_189.ChiavePadreDicColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me(dt760_189.ChiavePadreDicColumn), value, dt760_189.ChiavePadreDicColumn.ColumnName)
      End Set
    End Property

    Public Property ChiavePadreCustom() As String
      Get
        Return GetFieldString(Me(dt760_189.ChiavePadreCustomColumn), dt760_189.ChiavePadreCustomColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me(dt760_189.ChiavePadreCustomColumn), value, dt760_189.ChiavePadreCustomColumn.ColumnName)
      End Set
    End Property

    Public Property ChiaveCustom() As String
      Get
        Return GetFieldString(Me(dt760_189.ChiaveCustomColumn), dt760_189.ChiaveCustomColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me(dt760_189.ChiaveCustomColumn), value, dt760_189.ChiaveCustomColumn.ColumnName)
      End Set
    End Property

    Public Property Tipologia() As Int16
      Get
        Return GetFieldShort(Me(dt760_189.TipologiaColumn), dt760_189.TipologiaColumn.ColumnName)
      End Get
      Set(ByVal value As Int16)
        ' The check is a substring test on the pipe-separated text, so the value's decimal text
        ' must appear somewhere inside it. Example: 12 gives "12", which is found, so SetField
        ' runs. 18 gives "18", which is not found, so a message box appears, the field keeps its
        ' old value and the caller gets no exception.
        If Not ("0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15|16|17".Contains(value.ToString)) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Tipologia della tabella 760_189", value.ToString))
        Else
          SetField(Me(dt760_189.TipologiaColumn), value, dt760_189.TipologiaColumn.ColumnName)
        End If
      End Set
    End Property

    Public Property Anno() As String
      Get
        Return GetFieldString(Me(dt760_189.AnnoColumn), dt760_189.AnnoColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me(dt760_189.AnnoColumn), value, dt760_189.AnnoColumn.ColumnName)
      End Set
    End Property

    Public Property Tipo() As Int16
      Get
        Return GetFieldShort(Me(dt760_189.TipoColumn), dt760_189.TipoColumn.ColumnName)
      End Get
      Set(ByVal value As Int16)
        ' Same substring test over 0 to 7: 7 passes, while 8 or -1 is not found, so the box
        ' appears and Tipo is left unchanged.
        If Not ("0|1|2|3|4|5|6|7".Contains(value.ToString)) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Tipo della tabella 760_189", value.ToString))
        Else
          SetField(Me(dt760_189.TipoColumn), value, dt760_189.TipoColumn.ColumnName)
        End If
      End Set
    End Property

    Public Property TotaleSpesa() As Long
      Get
        Return GetFieldlong(Me(dt760_189.TotaleSpesaColumn), dt760_189.TotaleSpesaColumn.ColumnName)
      End Get
      Set(ByVal value As Long)
        SetField(Me(dt760_189.TotaleSpesaColumn), value, dt760_189.TotaleSpesaColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Read-only overload that forwards bolNegative as a third argument to GetFieldlong. Writes go
    ''' through the parameterless TotaleSpesa property above.
    ''' </summary>
    Public ReadOnly Property TotaleSpesa(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_189.TotaleSpesaColumn), dt760_189.TotaleSpesaColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property Spesa() As Long
      Get
        Return GetFieldlong(Me(dt760_189.SpesaColumn), dt760_189.SpesaColumn.ColumnName)
      End Get
      Set(ByVal value As Long)
        SetField(Me(dt760_189.SpesaColumn), value, dt760_189.SpesaColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Same read-only overload pattern for Spesa, forwarding bolNegative to GetFieldlong.
    ''' </summary>
    Public ReadOnly Property Spesa(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_189.SpesaColumn), dt760_189.SpesaColumn.ColumnName, bolNegative)
      End Get

    End Property

    Public Property Anno_Sism() As String
      Get
        Return GetFieldString(Me(dt760_189.Anno_SismColumn), dt760_189.Anno_SismColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me(dt760_189.Anno_SismColumn), value, dt760_189.Anno_SismColumn.ColumnName)
      End Set
    End Property

    Public Property Detrazione_Sism() As Int16
      Get
        Return GetFieldShort(Me(dt760_189.Detrazione_SismColumn), dt760_189.Detrazione_SismColumn.ColumnName)
      End Get
      Set(ByVal value As Int16)
        ' Allowed list 0 to 13: 13 passes, while 14 is rejected with the message box and
        ' Detrazione_Sism keeps its value.
        If Not ("0|1|2|3|4|5|6|7|8|9|10|11|12|13".Contains(value.ToString)) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Detrazione_Sism della tabella 760_189", value.ToString))
        Else
          SetField(Me(dt760_189.Detrazione_SismColumn), value, dt760_189.Detrazione_SismColumn.ColumnName)
        End If
      End Set
    End Property

    Public Property TotaleSpesa_Sism() As Long
      Get
        Return GetFieldlong(Me(dt760_189.TotaleSpesa_SismColumn), dt760_189.TotaleSpesa_SismColumn.ColumnName)
      End Get
      Set(ByVal value As Long)
        SetField(Me(dt760_189.TotaleSpesa_SismColumn), value, dt760_189.TotaleSpesa_SismColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Read-only overload forwarding bolNegative; writes use the parameterless property above.
    ''' </summary>
    Public ReadOnly Property TotaleSpesa_Sism(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_189.TotaleSpesa_SismColumn), dt760_189.TotaleSpesa_SismColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property Spesa_Sism() As Long
      Get
        Return GetFieldlong(Me(dt760_189.Spesa_SismColumn), dt760_189.Spesa_SismColumn.ColumnName)
      End Get
      Set(ByVal value As Long)
        SetField(Me(dt760_189.Spesa_SismColumn), value, dt760_189.Spesa_SismColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property Spesa_Sism(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_189.Spesa_SismColumn), dt760_189.Spesa_SismColumn.ColumnName, bolNegative)
      End Get

    End Property

    Public Property Anno_VeicEle() As String
      Get
        Return GetFieldString(Me(dt760_189.Anno_VeicEleColumn), dt760_189.Anno_VeicEleColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me(dt760_189.Anno_VeicEleColumn), value, dt760_189.Anno_VeicEleColumn.ColumnName)
      End Set
    End Property

    Public Property Aliquota_VeicEle() As Int16
      Get
        Return GetFieldShort(Me(dt760_189.Aliquota_VeicEleColumn), dt760_189.Aliquota_VeicEleColumn.ColumnName)
      End Get
      Set(ByVal value As Int16)
        ' Allowed list 0 to 3: 3 passes, while 4 gives "4", which is absent from the text, so it
        ' is rejected.
        If Not ("0|1|2|3".Contains(value.ToString)) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Aliquota_VeicEle della tabella 760_189", value.ToString))
        Else
          SetField(Me(dt760_189.Aliquota_VeicEleColumn), value, dt760_189.Aliquota_VeicEleColumn.ColumnName)
        End If
      End Set
    End Property

    Public Property CodFis_VeicEle() As String
      Get
        Return GetFieldString(Me(dt760_189.CodFis_VeicEleColumn), dt760_189.CodFis_VeicEleColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        ' The column has MaxLength 11, so the value stored here is limited to 11 characters.
        SetField(Me(dt760_189.CodFis_VeicEleColumn), value, dt760_189.CodFis_VeicEleColumn.ColumnName)
      End Set
    End Property

    Public Property Spesa_VeicEle() As Long
      Get
        Return GetFieldlong(Me(dt760_189.Spesa_VeicEleColumn), dt760_189.Spesa_VeicEleColumn.ColumnName)
      End Get
      Set(ByVal value As Long)
        SetField(Me(dt760_189.Spesa_VeicEleColumn), value, dt760_189.Spesa_VeicEleColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property Spesa_VeicEle(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_189.Spesa_VeicEleColumn), dt760_189.Spesa_VeicEleColumn.ColumnName, bolNegative)
      End Get

    End Property

    Public Property Tipo_VeicEle() As Int16
      Get
        Return GetFieldShort(Me(dt760_189.Tipo_VeicEleColumn), dt760_189.Tipo_VeicEleColumn.ColumnName)
      End Get
      Set(ByVal value As Int16)
        ' Allowed list 0 to 8: 8 passes, while 9 is rejected and Tipo_VeicEle is unchanged.
        If Not ("0|1|2|3|4|5|6|7|8".Contains(value.ToString)) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Tipo_VeicEle della tabella 760_189", value.ToString))
        Else
          SetField(Me(dt760_189.Tipo_VeicEleColumn), value, dt760_189.Tipo_VeicEleColumn.ColumnName)
        End If
      End Set
    End Property

    Public Property Anno_ElimBarr() As String
      Get
        Return GetFieldString(Me(dt760_189.Anno_ElimBarrColumn), dt760_189.Anno_ElimBarrColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me(dt760_189.Anno_ElimBarrColumn), value, dt760_189.Anno_ElimBarrColumn.ColumnName)
      End Set
    End Property

    Public Property Tipo_ElimBarr() As Int16
      Get
        Return GetFieldShort(Me(dt760_189.Tipo_ElimBarrColumn), dt760_189.Tipo_ElimBarrColumn.ColumnName)
      End Get
      Set(ByVal value As Int16)
        ' Same list as Aliquota_VeicEle: 3 passes and 4 is rejected.
        If Not ("0|1|2|3".Contains(value.ToString)) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Tipo_ElimBarr della tabella 760_189", value.ToString))
        Else
          SetField(Me(dt760_189.Tipo_ElimBarrColumn), value, dt760_189.Tipo_ElimBarrColumn.ColumnName)
        End If
      End Set
    End Property

    Public Property SpesaTot_ElimBarr() As Long
      Get
        Return GetFieldlong(Me(dt760_189.SpesaTot_ElimBarrColumn), dt760_189.SpesaTot_ElimBarrColumn.ColumnName)
      End Get
      Set(ByVal value As Long)
        SetField(Me(dt760_189.SpesaTot_ElimBarrColumn), value, dt760_189.SpesaTot_ElimBarrColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Read-only overload forwarding bolNegative to GetFieldlong; writes use the parameterless
    ''' property.
    ''' </summary>
    Public ReadOnly Property SpesaTot_ElimBarr(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_189.SpesaTot_ElimBarrColumn), dt760_189.SpesaTot_ElimBarrColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property Spesa_ElimBarr() As Long
      Get
        Return GetFieldlong(Me(dt760_189.Spesa_ElimBarrColumn), dt760_189.Spesa_ElimBarrColumn.ColumnName)
      End Get
      Set(ByVal value As Long)
        SetField(Me(dt760_189.Spesa_ElimBarrColumn), value, dt760_189.Spesa_ElimBarrColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property Spesa_ElimBarr(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_189.Spesa_ElimBarrColumn), dt760_189.Spesa_ElimBarrColumn.ColumnName, bolNegative)
      End Get

    End Property

    ''' <summary>
    ''' Sys_NumArc is part of the primary key, so changing it on an added row re-checks uniqueness,
    ''' and a collision throws.
    ''' </summary>
    Public Property Sys_NumArc() As String
      Get
        Return GetFieldString(Me(dt760_189.Sys_NumArcColumn), dt760_189.Sys_NumArcColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me(dt760_189.Sys_NumArcColumn), value, dt760_189.Sys_NumArcColumn.ColumnName)
      End Set
    End Property

    Public Property Sys_Identity() As Integer
      Get
        Return GetFieldInt(Me(dt760_189.Sys_IdentityColumn), dt760_189.Sys_IdentityColumn.ColumnName)
      End Get
      Set(ByVal value As Integer)
        ' Overwriting the auto-numbered value is allowed, but the new value must keep the
        ' five-column key unique within the table.
        SetField(Me(dt760_189.Sys_IdentityColumn), value, dt760_189.Sys_IdentityColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Must hold a value before the row is added, since the column disallows nulls and has no
    ''' default.
    ''' </summary>
    Public Property Sys_NumDic() As Integer
      Get
        Return GetFieldInt(Me(dt760_189.Sys_NumDicColumn), dt760_189.Sys_NumDicColumn.ColumnName)
      End Get
      Set(ByVal value As Integer)
        SetField(Me(dt760_189.Sys_NumDicColumn), value, dt760_189.Sys_NumDicColumn.ColumnName)
      End Set
    End Property
  End Class

End Class
