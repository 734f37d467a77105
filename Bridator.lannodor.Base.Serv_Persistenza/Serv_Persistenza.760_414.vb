' Defines a typed DataSet that holds one table, "760_414", along with that table's typed row
' class. The default constructor builds the columns and the unique key from code. The
' serialization constructor rebuilds the table from an XML schema string, merges the schema in,
' and then rebinds the cached column fields by name. Clone does the same rebinding on its copy.
' Rows are created as _760_414Row through NewRowFromBuilder, and each row property reads and
' writes its column through the base-class GetField and SetField helpers. The Tipo, Aliquota and
' Calcolo setters check the value against a fixed list before storing it.
Option Strict Off
Option Explicit On

<Serializable(), _
DebuggerStepThrough()> _
Public Class ds760_414
  Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

  ''' <summary>
  ''' Cached reference to the typed table. InitClass sets it when the schema is built, and InitVars
  ''' sets it when the table comes from serialization or Clone. It stays Nothing if a deserialized
  ''' schema has no table named "760_414".
  ''' </summary>
  Private dt760_414 As _760_414DataTable

#Region "Costruttori"

  ''' <summary>
  ''' Builds the whole schema from code with InitClass, so a new instance is ready to take rows
  ''' straight away.
  ''' </summary>
  Public Sub New()
    MyBase.New()

    InitClass()

  End Sub 'New

#End Region

#Region "Serializzazione"

  ''' <summary>
  ''' Deserialization path. SerializationInfo.GetValue throws if the "XmlSchema" entry is missing.
  ''' If the entry holds no string, the schema is built from code instead, as in the default
  ''' constructor.
  ''' </summary>
  Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
    MyBase.New()

    Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))

    If Not strSchema Is Nothing Then
      Dim ds As New System.Data.DataSet

      ' The schema is read into a temporary DataSet first, so its table name, set name and
      ' constraint setting can be copied before anything is merged here.
      ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))

      ' The typed table is created only when the schema names "760_414". Otherwise the set gets no
      ' typed table, and InitVars leaves the cached field Nothing.
      If Not ds.Tables("760_414") Is Nothing Then
        ' This table constructor does not call InitClass, so the table has only bridator name at this
        ' point. Bridator columns arrive with the Merge below.
        Me.Tables.Add(New _760_414DataTable(ds.Tables("760_414")))
      End If

      ' The name and the constraint setting are copied before Merge, so the merge runs under the
      ' schema's own EnforceConstraints value.
      Me.DataSetName = ds.DataSetName
      Me.EnforceConstraints = ds.EnforceConstraints
      ' MissingSchemaAction.Add brings the schema's columns and constraints into this set,
      ' including into the empty typed table added above. The False argument means incoming values
      ' do not keep local changes.
      Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
      ' Must run after Merge: the column fields can only be bound by name once the merge has
      ' created the columns.
      InitVars()

    Else
      InitClass()
    End If

    ' Loads the serialized data into the schema built above, so the schema has to exist before
    ' this call.
    GetSerializationData(info, context)
  End Sub 'New

#End Region

#Region "Inizializzazioni"

  ''' <summary>
  ''' Rebinds the cached table and its column fields from the Tables collection by name.
  ''' Tables("760_414") yields Nothing when the table is absent, and the guard then skips the column
  ''' binding. ds760_414.Clone and the serialization constructor depend on this.
  ''' </summary>
  Friend Sub InitVars()
    dt760_414 = CType(Me.Tables("760_414"), _760_414DataTable)

    If Not (dt760_414 Is Nothing) Then
      dt760_414.InitVars()
    End If
  End Sub

  ''' <summary>
  ''' Builds a fresh schema with the table and all its columns. Only the default constructor and the
  ''' no-schema branch of the serialization constructor use it.
  ''' </summary>
  Private Sub InitClass()
    Me.DataSetName = "ds760_414"
    ' With constraints enforced, the table's unique key is checked each time a row is added or its
    ' key columns change.
    Me.EnforceConstraints = True

    dt760_414 = New _760_414DataTable
    Me.Tables.Add(dt760_414)
  End Sub

#End Region

#Region "Proprieta'"

  ''' <summary>
  ''' Returns False for Tables and, in the next function, for Relations, so these collections are
  ''' not reported as properties to serialize. The constructors recreate the table instead.
  ''' </summary>
  Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function

  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function

  ''' <summary>
  ''' Walks the Tables collection and returns the first table whose runtime type equals objtype
  ''' exactly, or Nothing if none does. Subclasses do not match: passing GetType(_760_414DataTable)
  ''' finds the table, but passing its base type DataTableBase returns Nothing.
  ''' </summary>
  Public Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
    Dim dt As System.Data.DataTable

    For Each dt In Tables
      If Object.Equals(dt.GetType, objtype) Then
        Return CType(dt, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
      End If
    Next

    Return Nothing
  End Function

  ''' <summary>
  ''' Returns the cached field, which is Nothing when a deserialized schema had no "760_414" table.
  ''' </summary>
  Public ReadOnly Property _760_414() As _760_414DataTable
    Get
      Return dt760_414
    End Get
  End Property

#End Region

#Region "Clone"

  ''' <summary>
  ''' The base Clone copies structure without rows. InitVars then binds the copy's own field and
  ''' column fields by name, so they do not point into this instance.
  ''' </summary>
  Public Overrides Function Clone() As System.Data.DataSet
    Dim cln As ds760_414 = CType(MyBase.Clone, ds760_414)

    cln.InitVars()

    Return cln
  End Function 'Clone

#End Region

#Region "Tabella _760_414"
  ''' <summary>
  ''' Typed table for "760_414". It owns the column definitions, the five-column primary key, the
  ''' typed row factory and the key lookup, and it keeps one field per column so the row properties
  ''' avoid name lookups.
  ''' </summary>
  <DebuggerStepThrough()> _
  Public Class _760_414DataTable
    Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
    Implements System.Collections.IEnumerable


#Region "Colonne"
    ''' <summary>
    ''' Column fields are filled either by InitClass when the columns are created or by InitVars
    ''' when existing columns are bound by name. The row properties read every column through these
    ''' fields.
    ''' </summary>
    Private dcFLAG As DataColumn
    Private dcDatVar As DataColumn
    Private dcOraVar As DataColumn
    Private dcFlagEdit As DataColumn
    Private dcChiavePadreDic As DataColumn
    Private dcChiavePadreCustom As DataColumn
    Private dcChiaveCustom As DataColumn
    Private dcAnno As DataColumn
    Private dcTipo As DataColumn
    Private dcAliquota As DataColumn
    Private dcSpesaSost As DataColumn
    Private dcCodFis As DataColumn
    Private dcDetrazione As DataColumn
    Private dcNumRata As DataColumn
    Private dcImpRata As DataColumn
    Private dcCalcolo As DataColumn
    Private dcNoConvRate As DataColumn
    Private dcSys_NumArc As DataColumn
    Private dcSys_Identity As DataColumn
    Private dcSys_NumDic As DataColumn
#End Region

#Region "Costruttori"

    ''' <summary>
    ''' Creates the columns first and then gives the base-class settings fixed values. The other
    ''' constructor assigns the same values without creating any columns.
    ''' </summary>
    Friend Sub New()
      MyBase.New("760_414")

      InitClass()
      NomeDatabase = "BNSTUDIO-2023"
      YearForDbUnico = "2023"
      Schema = ""
      OrdineAggiornamento = 0
      ProgramNs = "lannodor"
    End Sub

    ''' <summary>
    ''' Takes only the name from the given table; its columns and rows are not copied. The caller
    ''' has to merge the schema in and call InitVars before any row property is used.
    ''' </summary>
    Friend Sub New(ByVal table As DataTable)
      MyBase.New(table.TableName)

      NomeDatabase = "BNSTUDIO-2023"
      YearForDbUnico = "2023"
      Schema = ""
      OrdineAggiornamento = 0
      ProgramNs = "lannodor"
    End Sub

#End Region

#Region "Inizializzazioni"

    ''' <summary>
    ''' Columns are looked up by name. A column missing from the table leaves bridator field Nothing.
    ''' </summary>
    Friend Sub InitVars()
      dcFLAG = Columns("FLAG")
      dcDatVar = Columns("DatVar")
      dcOraVar = Columns("OraVar")
      dcFlagEdit = Columns("FlagEdit")
      dcChiavePadreDic = Columns("ChiavePadreDic")
      dcChiavePadreCustom = Columns("ChiavePadreCustom")
      dcChiaveCustom = Columns("ChiaveCustom")
      dcAnno = Columns("Anno")
      dcTipo = Columns("Tipo")
      dcAliquota = Columns("Aliquota")
      dcSpesaSost = Columns("SpesaSost")
      dcCodFis = Columns("CodFis")
      dcDetrazione = Columns("Detrazione")
      dcNumRata = Columns("NumRata")
      dcImpRata = Columns("ImpRata")
      dcCalcolo = Columns("Calcolo")
      dcNoConvRate = Columns("NoConvRate")
      dcSys_NumArc = Columns("Sys_NumArc")
      dcSys_Identity = Columns("Sys_Identity")
      dcSys_NumDic = Columns("Sys_NumDic")
    End Sub

    ''' <summary>
    ''' Creates every column in a fixed order. DataColumn enforces MaxLength on the string columns,
    ''' so storing "AB" in FLAG (MaxLength 1) or a 12-character value in CodFis (MaxLength 11)
    ''' throws. ChiavePadreDic, ChiavePadreCustom and ChiaveCustom get a "PK" extended property. The
    ''' closing UniqueConstraint, with its primary-key flag True, makes those three columns plus
    ''' Sys_NumArc and Sys_Identity the table's primary key, and FindByKey searches on that key.
    ''' </summary>
    Private Sub InitClass()
      dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcFLAG.MaxLength = 1
      Columns.Add(dcFLAG)

      dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcDatVar.MaxLength = 6
      Columns.Add(dcDatVar)

      dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcOraVar.MaxLength = 4
      Columns.Add(dcOraVar)

      dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcFlagEdit.MaxLength = 1
      Columns.Add(dcFlagEdit)

      dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcChiavePadreDic.MaxLength = 4
      dcChiavePadreDic.ExtendedProperties.Add("PK", True)
      Columns.Add(dcChiavePadreDic)

      dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcChiavePadreCustom.MaxLength = 3
      dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
      Columns.Add(dcChiavePadreCustom)

      dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcChiaveCustom.MaxLength = 3
      dcChiaveCustom.ExtendedProperties.Add("PK", True)
      Columns.Add(dcChiaveCustom)

      dcAnno = New DataColumn("Anno", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcAnno.MaxLength = 4
      Columns.Add(dcAnno)

      dcTipo = New DataColumn("Tipo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcTipo)

      dcAliquota = New DataColumn("Aliquota", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcAliquota)

      dcSpesaSost = New DataColumn("SpesaSost", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcSpesaSost)

      dcCodFis = New DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcCodFis.MaxLength = 11
      Columns.Add(dcCodFis)

      dcDetrazione = New DataColumn("Detrazione", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcDetrazione)

      dcNumRata = New DataColumn("NumRata", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcNumRata)

      dcImpRata = New DataColumn("ImpRata", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcImpRata)

      dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcCalcolo)

      dcNoConvRate = New DataColumn("NoConvRate", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcNoConvRate.MaxLength = 1
      Columns.Add(dcNoConvRate)

      dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcSys_NumArc.MaxLength = 3
      Columns.Add(dcSys_NumArc)

      ' Sys_Identity numbers rows 1, 2, 3 and so on as they are created, which keeps the
      ' five-column key distinct even when the other four key values repeat.
      dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      dcSys_Identity.AllowDBNull = False
      dcSys_Identity.AutoIncrement = True
      dcSys_Identity.AutoIncrementSeed = 1
      dcSys_Identity.AutoIncrementStep = 1
      Columns.Add(dcSys_Identity)

      ' Sys_NumDic has no default and does not allow DBNull, so a row added without setting it
      ' throws NoNullAllowedException.
      dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      dcSys_NumDic.AllowDBNull = False
      Columns.Add(dcSys_NumDic)

      'vincoli di integrita'
      Constraints.Add(New UniqueConstraint("Uqc760_414", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))

    End Sub

#End Region

#Region "Proprieta'"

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
    Public ReadOnly Property AliquotaColumn() As DataColumn
      Get
        Return dcAliquota
      End Get
    End Property
    Public ReadOnly Property SpesaSostColumn() As DataColumn
      Get
        Return dcSpesaSost
      End Get
    End Property
    Public ReadOnly Property CodFisColumn() As DataColumn
      Get
        Return dcCodFis
      End Get
    End Property
    Public ReadOnly Property DetrazioneColumn() As DataColumn
      Get
        Return dcDetrazione
      End Get
    End Property
    Public ReadOnly Property NumRataColumn() As DataColumn
      Get
        Return dcNumRata
      End Get
    End Property
    Public ReadOnly Property ImpRataColumn() As DataColumn
      Get
        Return dcImpRata
      End Get
    End Property
    Public ReadOnly Property CalcoloColumn() As DataColumn
      Get
        Return dcCalcolo
      End Get
    End Property
    Public ReadOnly Property NoConvRateColumn() As DataColumn
      Get
        Return dcNoConvRate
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
    ''' Counts every row in the collection, including rows marked Deleted.
    ''' </summary>
    Public ReadOnly Property Count() As Integer
      Get
        Return Rows.Count
      End Get
    End Property

    ''' <summary>
    ''' Casts the row at that position to the typed row. An index outside 0 to Count - 1 throws from
    ''' the Rows collection.
    ''' </summary>
    Default Public ReadOnly Property Item(ByVal index As Integer) As _760_414Row
      Get
        Return CType(Rows(index), _760_414Row)
      End Get
    End Property
#End Region

#Region "Clone"

    Public Overrides Function Clone() As DataTable
      Dim clndt As _760_414DataTable = CType(MyBase.Clone, _760_414DataTable)

      ' The cloned table has bridator columns but not bridator column fields. Without InitVars, every row
      ' property reading through them would fail.
      clndt.InitVars()

      Return clndt
    End Function

#End Region

#Region "New && Remove Row"

    ''' <summary>
    ''' NewRow goes through NewRowFromBuilder, so the result is a _760_414Row. It is detached,
    ''' already holds the next Sys_Identity value, and joins the table only through Add_760_414Row.
    ''' </summary>
    Public Function New_760_414Row() As _760_414Row
      Return CType(Me.NewRow, _760_414Row)
    End Function

    ''' <summary>
    ''' Rows.Remove takes the row out at once instead of marking it Deleted, so the row is no longer
    ''' part of the table's tracked changes.
    ''' </summary>
    Public Sub Remove_760_414Row(ByVal row As _760_414Row)
      Rows.Remove(row)
    End Sub

    ''' <summary>
    ''' Adding checks the constraints: a duplicate five-part key throws ConstraintException, and a
    ''' missing Sys_NumDic throws NoNullAllowedException.
    ''' </summary>
    Public Sub Add_760_414Row(ByVal row As _760_414Row)
      Rows.Add(row)
    End Sub

#End Region

#Region "Collection"

    ''' <summary>
    ''' Enumerates the underlying Rows collection, so each item is a _760_414Row typed as Object.
    ''' </summary>
    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
      Return Rows.GetEnumerator
    End Function

    ''' <summary>
    ''' The table calls this for every new row, and it is what makes NewRow, Merge and data loading
    ''' produce _760_414Row instances.
    ''' </summary>
    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
      Return New _760_414Row(builder)
    End Function

    ''' <summary>
    ''' Tells the base DataTable which row type to use when it creates row arrays.
    ''' </summary>
    Protected Overrides Function GetRowType() As System.Type
      Return GetType(_760_414Row)
    End Function

#End Region

#Region "FindByPrimaryKey"

    ''' <summary>
    ''' The key values must be in the constraint's column order. For example, FindByKey("0001",
    ''' "A01", "B02", "001", 5) returns the row matching all five values, or Nothing if there is
    ''' none. Rows.Find needs the primary key that InitClass declares, so it throws on a table built
    ''' only from a name.
    ''' </summary>
    Public Function FindByKey(ByVal ChiavePadreDic As String, _
               ByVal ChiavePadreCustom As String, _
               ByVal ChiaveCustom As String, _
               ByVal Sys_NumArc As String, _
               ByVal Sys_Identity As Int32) _
           As _760_414Row

      Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_414Row)

    End Function

#End Region

  End Class

  '
  '''<summary>
  ''' Rappresenta una riga della tabella 760_414.
  '''</summary>
  <DebuggerStepThrough()> _
  Public Class _760_414Row
    Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

    ''' <summary>
    ''' Owning table, cached when the row is built. Every property reaches its column through the
    ''' table's column fields, so InitVars must have run on that table.
    ''' </summary>
    Private dt760_414 As _760_414DataTable

#Region "Costruttori"

    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)

      ' The table is cached once. Every property reads bridator column through this table, so the row
      ' works only inside a _760_414DataTable.
      dt760_414 = CType(Me.Table, _760_414DataTable)
    End Sub

#End Region

#Region "Proprieta'"


    ''' <summary>
    ''' Every property below reads through the base-class GetField helper for its column type and
    ''' writes through SetField, passing the column name along with the cell value.
    ''' </summary>
    Public Property FLAG() As String
      Get
        Return GetFieldString(Me.Item(dt760_414.FLAGColumn), dt760_414.FLAGColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me.Item(dt760_414.FLAGColumn), Value, dt760_414.FLAGColumn.ColumnName)
      End Set
    End Property

    Public Property DatVar() As String
      Get
        Return GetFieldString(Me.Item(dt760_414.DatVarColumn), dt760_414.DatVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me.Item(dt760_414.DatVarColumn), Value, dt760_414.DatVarColumn.ColumnName)
      End Set
    End Property

    Public Property OraVar() As String
      Get
        Return GetFieldString(Me.Item(dt760_414.OraVarColumn), dt760_414.OraVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me.Item(dt760_414.OraVarColumn), Value, dt760_414.OraVarColumn.ColumnName)
      End Set
    End Property

    Public Property FlagEdit() As String
      Get
        Return GetFieldString(Me.Item(dt760_414.FlagEditColumn), dt760_414.FlagEditColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me.Item(dt760_414.FlagEditColumn), Value, dt760_414.FlagEditColumn.ColumnName)
      End Set
    End Property

    Public Property ChiavePadreDic() As String
      Get
        Return GetFieldString(Me.Item(dt760_414.ChiavePadreDicColumn), dt760_414.ChiavePadreDicColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me.Item(dt760_414.ChiavePadreDicColumn), Value, dt760_414.ChiavePadreDicColumn.ColumnName)
      End Set
    End Property

    Public Property ChiavePadreCustom() As String
      Get
        Return GetFieldString(Me.Item(dt760_414.ChiavePadreCustomColumn), dt760_414.ChiavePadreCustomColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me.Item(dt760_414.ChiavePadreCustomColumn), Value, dt760_414.ChiavePadreCustomColumn.ColumnName)
      End Set
    End Property

    Public Property ChiaveCustom() As String
      Get
        Return GetFieldString(Me.Item(dt760_414.ChiaveCustomColumn), dt760_414.ChiaveCustomColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me.Item(dt760_414.ChiaveCustomColumn), Value, dt760_414.ChiaveCustomColumn.ColumnName)
      End Set
    End Property

    Public Property Anno() As String
      Get
        Return GetFieldString(Me.Item(dt760_414.AnnoColumn), dt760_414.AnnoColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me.Item(dt760_414.AnnoColumn), Value, dt760_414.AnnoColumn.ColumnName)
      End Set
    End Property

    Public Property Tipo() As Int16
      Get
        Return GetFieldShort(Me.Item(dt760_414.TipoColumn), dt760_414.TipoColumn.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        ' The check is a substring test on the pipe-separated list, so only the single digits 0 to
        ' 5 pass. For example, 7 gives "7" and -1 gives "-1", and neither is found. A rejected
        ' value only shows a message box: the field keeps bridator old value and no exception reaches
        ' the caller.
        If Not "0|1|2|3|4|5".Contains(Value.ToString) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Tipo della tabella 760_414", Value.ToString))
        Else
          SetField(Me.Item(dt760_414.TipoColumn), Value, dt760_414.TipoColumn.ColumnName)
        End If
      End Set
    End Property

    ''' <summary>
    ''' Same substring check as Tipo, over 0 to 3. A value of 3 is stored; a value of 4 only shows
    ''' the message and leaves the field unchanged.
    ''' </summary>
    Public Property Aliquota() As Int16
      Get
        Return GetFieldShort(Me.Item(dt760_414.AliquotaColumn), dt760_414.AliquotaColumn.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        If Not "0|1|2|3".Contains(Value.ToString) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Aliquota della tabella 760_414", Value.ToString))
        Else
          SetField(Me.Item(dt760_414.AliquotaColumn), Value, dt760_414.AliquotaColumn.ColumnName)
        End If
      End Set
    End Property

    ''' <summary>
    ''' The plain getter passes False as the last argument to GetFieldlong. The indexed overload
    ''' below lets the caller choose that flag, and Detrazione and ImpRata follow the same pattern.
    ''' </summary>
    Public Property SpesaSost() As Int64
      Get
        Return GetFieldlong(Me.Item(dt760_414.SpesaSostColumn), dt760_414.SpesaSostColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me.Item(dt760_414.SpesaSostColumn), Value, dt760_414.SpesaSostColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property SpesaSost(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me.Item(dt760_414.SpesaSostColumn), dt760_414.SpesaSostColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property CodFis() As String
      Get
        Return GetFieldString(Me.Item(dt760_414.CodFisColumn), dt760_414.CodFisColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me.Item(dt760_414.CodFisColumn), Value, dt760_414.CodFisColumn.ColumnName)
      End Set
    End Property

    Public Property Detrazione() As Int64
      Get
        Return GetFieldlong(Me.Item(dt760_414.DetrazioneColumn), dt760_414.DetrazioneColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me.Item(dt760_414.DetrazioneColumn), Value, dt760_414.DetrazioneColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property Detrazione(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me.Item(dt760_414.DetrazioneColumn), dt760_414.DetrazioneColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' NumRata is written without a range check, unlike Tipo, Aliquota and Calcolo.
    ''' </summary>
    Public Property NumRata() As Int16
      Get
        Return GetFieldShort(Me.Item(dt760_414.NumRataColumn), dt760_414.NumRataColumn.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        SetField(Me.Item(dt760_414.NumRataColumn), Value, dt760_414.NumRataColumn.ColumnName)
      End Set
    End Property

    Public Property ImpRata() As Int64
      Get
        Return GetFieldlong(Me.Item(dt760_414.ImpRataColumn), dt760_414.ImpRataColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me.Item(dt760_414.ImpRataColumn), Value, dt760_414.ImpRataColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property ImpRata(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me.Item(dt760_414.ImpRataColumn), dt760_414.ImpRataColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property Calcolo() As Int16
      Get
        Return GetFieldShort(Me.Item(dt760_414.CalcoloColumn), dt760_414.CalcoloColumn.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        ' Only 0 and 1 pass the substring check; any other value shows the message and leaves the
        ' field unchanged.
        If Not "0|1".Contains(Value.ToString) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 760_414", Value.ToString))
        Else
          SetField(Me.Item(dt760_414.CalcoloColumn), Value, dt760_414.CalcoloColumn.ColumnName)
        End If
      End Set
    End Property

    Public Property NoConvRate() As String
      Get
        Return GetFieldString(Me.Item(dt760_414.NoConvRateColumn), dt760_414.NoConvRateColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me.Item(dt760_414.NoConvRateColumn), Value, dt760_414.NoConvRateColumn.ColumnName)
      End Set
    End Property

    Public Property Sys_NumArc() As String
      Get
        Return GetFieldString(Me.Item(dt760_414.Sys_NumArcColumn), dt760_414.Sys_NumArcColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me.Item(dt760_414.Sys_NumArcColumn), Value, dt760_414.Sys_NumArcColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Writing this column changes a part of the primary key, so a value already used with the same
    ''' other four key parts makes SetField fail on the unique constraint.
    ''' </summary>
    Public Property Sys_Identity() As Int32
      Get
        Return GetFieldInt(Me.Item(dt760_414.Sys_IdentityColumn), dt760_414.Sys_IdentityColumn.ColumnName)
      End Get
      Set(ByVal Value As Int32)
        SetField(Me.Item(dt760_414.Sys_IdentityColumn), Value, dt760_414.Sys_IdentityColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' The column refuses DBNull, so this value has to be set before the row is added.
    ''' </summary>
    Public Property Sys_NumDic() As Int32
      Get
        Return GetFieldInt(Me.Item(dt760_414.Sys_NumDicColumn), dt760_414.Sys_NumDicColumn.ColumnName)
      End Get
      Set(ByVal Value As Int32)
        SetField(Me.Item(dt760_414.Sys_NumDicColumn), Value, dt760_414.Sys_NumDicColumn.ColumnName)
      End Set
    End Property


#End Region

  End Class
#End Region

End Class
