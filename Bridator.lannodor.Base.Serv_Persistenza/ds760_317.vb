' Defines a serializable typed DataSet holding one table, 760_317, whose 25 columns, primary key
' and typed row class are declared in code. A new instance builds the table through the table's
' InitClass. The deserialization constructor instead rebuilds the table from an XML schema string
' and merged data, then binds the cached column fields through InitVars. The DataSet caches its
' table and the table caches one field per column, so both caches must be rebound whenever tables
' or columns are recreated, as both Clone overrides do. Row properties read and write cells
' through the DataRowBase helpers, and the Calcolo and Tipo setters refuse codes outside a fixed
' list.
Option Strict Off
Option Explicit On
Imports Bridator.Framework.Base.Serv_DefBase
<Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds760_317
  Inherits DataSetBase

  ''' <summary>
  ''' Cached reference to the only table. It stays Nothing when a deserialized schema has no table
  ''' named 760_317, and the _760_317 property then returns Nothing.
  ''' </summary>
  Private dt760_317 As _760_317DataTable

  ''' <summary>
  ''' Builds an empty DataSet whose table already has all its columns and its primary key, so rows
  ''' can be added at once.
  ''' </summary>
  Public Sub New()
    MyBase.New()
    Me.InitClass()
  End Sub

  ''' <summary>
  ''' Deserialization path. The table is rebuilt from the stored schema rather than from InitClass,
  ''' so its columns are exactly those the schema describes. The row data is then loaded on top of
  ''' them.
  ''' </summary>
  Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)

    ' SerializationInfo.GetValue throws if no "XmlSchema" entry exists. The InitClass branch is
    ' reached only when the entry is present but holds Nothing.
    Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
    If Not (strSchema Is Nothing) Then
      Dim ds As New DataSet()
      ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
      ' The table built here receives only the schema's table name and has no columns yet. The
      ' Merge below adds them.
      If (Not (ds.Tables("760_317")) Is Nothing) Then
        Me.Tables.Add(New _760_317DataTable(ds.Tables("760_317")))
      End If
      Me.DataSetName = ds.DataSetName
      Me.EnforceConstraints = ds.EnforceConstraints
      ' MissingSchemaAction.Add lets Merge create the columns and constraints that the empty typed
      ' table lacks. With preserveChanges False, incoming values take precedence.
      Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
      ' This must run after Merge, because the column fields can only be bound once the columns
      ' exist.
      Me.InitVars()
    Else
      Me.InitClass()
    End If
    ' Loads the serialized row data into the tables that were just rebuilt.
    Me.GetSerializationData(info, context)
  End Sub

  ''' <summary>
  ''' Rebinds the DataSet field and then the table's column fields by name. When the table is
  ''' missing, the field becomes Nothing. When a table of that name is a plain DataTable, the CType
  ''' cast throws.
  ''' </summary>
  Friend Sub InitVars()
    dt760_317 = CType(Me.Tables("760_317"), _760_317DataTable)
    If Not dt760_317 Is Nothing Then
      dt760_317.InitVars()
    End If
  End Sub

  ''' <summary>
  ''' EnforceConstraints True makes the table's unique constraint apply to every row that is added
  ''' or changed.
  ''' </summary>
  Private Sub InitClass()
    Me.DataSetName = "ds760_317"
    Me.EnforceConstraints = True
    dt760_317 = New _760_317DataTable()
    Me.Tables.Add(dt760_317)
  End Sub

  ''' <summary>
  ''' Returning False keeps the Tables collection out of property serialization. The deserialization
  ''' constructor rebuilds the tables from the XmlSchema entry instead.
  ''' </summary>
  Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function

  ''' <summary>
  ''' Same as ShouldSerializeTables, for the Relations collection. This DataSet declares no
  ''' relations.
  ''' </summary>
  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function

  ''' <summary>
  ''' Compares runtime types with Is, so a subclass of objtype does not match. It returns the first
  ''' matching table, or Nothing when none matches. A matching table that is not a DataTableBase
  ''' makes the CType cast throw.
  ''' </summary>
  Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase

    For Each tab As DataTable In Tables
      If tab.GetType Is objtype Then
        Return CType(tab, DataTableBase)
      End If
    Next

    Return Nothing

  End Function
  ''' <summary>
  ''' Returns the cached field rather than looking the table up, so it reflects the last InitVars or
  ''' InitClass call.
  ''' </summary>
  Public ReadOnly Property _760_317() As _760_317DataTable
    Get
      Return dt760_317
    End Get
  End Property

  ''' <summary>
  ''' MyBase.Clone copies the schema into a new ds760_317. InitVars then points the copy's field and
  ''' column fields at the copy's own table instead of leaving them on the source's.
  ''' </summary>
  Public Overrides Function Clone() As DataSet
    Dim cln As ds760_317 = CType(MyBase.Clone, ds760_317)
    cln.InitVars()
    Return cln
  End Function

  ''' <summary>
  ''' Table 760_317. The dc fields cache bridator columns and must be rebound through InitVars whenever
  ''' the columns are rebuilt.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThrough()>  _
  Public Class _760_317DataTable
    Inherits DataTableBase
    Implements System.Collections.IEnumerable

    ''' <summary>
    ''' One field per column, set by InitClass on a new table or by InitVars after a rebuild. The
    ''' row properties reach every cell through these fields.
    ''' </summary>
    Private dcFLAG As DataColumn
    Private dcDatVar As DataColumn
    Private dcOraVar As DataColumn
    Private dcFlagEdit As DataColumn
    Private dcChiavePadreDic As DataColumn
    Private dcChiavePadreCustom As DataColumn
    Private dcChiaveCustom As DataColumn
    Private dcChiaveMov As DataColumn
    Private dcCalcolo As DataColumn
    Private dcDenomDip As DataColumn
    Private dcDatPart As DataColumn
    Private dcDatArr As DataColumn
    Private dcNumGG As DataColumn
    Private dcEstremiDoc As DataColumn
    Private dcDenomCli As DataColumn
    Private dcCodComDest As DataColumn
    Private dcComDest As DataColumn
    Private dcProDest As DataColumn
    Private dcCapDest As DataColumn
    Private dcIndDest As DataColumn
    Private dcTipo As DataColumn
    Private dcProvenienza As DataColumn
    Private dcSys_NumArc As DataColumn
    Private dcSys_Identity As DataColumn
    Private dcSys_NumDic As DataColumn

    ''' <summary>
    ''' Builds the full schema and then sets the base-class settings. OrdineAggiornamento 0 and an
    ''' empty Schema are the same values the other constructor uses.
    ''' </summary>
    Friend Sub New()
      MyBase.New("760_317")
      Me.InitClass()
      NomeDatabase = "BNSTUDIO-2023"
      YearForDbUnico = "2023"
      Schema = ""
      OrdineAggiornamento = 0  'Ordine con cui le tabelle vengono aggiornate (utile nel databaseunico)
      ProgramNs = "lannodor"
    End Sub

    ''' <summary>
    ''' Takes only the name from the given table. No columns are created here, so InitVars must run
    ''' once columns have been added by other means, as the DataSet's deserialization constructor
    ''' does after Merge.
    ''' </summary>
    Friend Sub New(ByVal table As DataTable)
      MyBase.New(table.TableName)
      NomeDatabase = "BNSTUDIO-2023"
      YearForDbUnico = "2023"
      Schema = ""
      OrdineAggiornamento = 0  'Ordine con cui le tabelle vengono aggiornate (utile nel databaseunico)
      ProgramNs = "lannodor"
    End Sub


    ''' <summary>
    ''' Columns are looked up by name. A missing column leaves bridator field Nothing, and the matching
    ''' row property then fails.
    ''' </summary>
    Friend Sub InitVars()
      dcFLAG = MyBase.Columns("FLAG")
      dcDatVar = MyBase.Columns("DatVar")
      dcOraVar = MyBase.Columns("OraVar")
      dcFlagEdit = MyBase.Columns("FlagEdit")
      dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
      dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
      dcChiaveCustom = MyBase.Columns("ChiaveCustom")
      dcChiaveMov = MyBase.Columns("ChiaveMov")
      dcCalcolo = MyBase.Columns("Calcolo")
      dcDenomDip = MyBase.Columns("DenomDip")
      dcDatPart = MyBase.Columns("DatPart")
      dcDatArr = MyBase.Columns("DatArr")
      dcNumGG = MyBase.Columns("NumGG")
      dcEstremiDoc = MyBase.Columns("EstremiDoc")
      dcDenomCli = MyBase.Columns("DenomCli")
      dcCodComDest = MyBase.Columns("CodComDest")
      dcComDest = MyBase.Columns("ComDest")
      dcProDest = MyBase.Columns("ProDest")
      dcCapDest = MyBase.Columns("CapDest")
      dcIndDest = MyBase.Columns("IndDest")
      dcTipo = MyBase.Columns("Tipo")
      dcProvenienza = MyBase.Columns("Provenienza")
      dcSys_NumArc = MyBase.Columns("Sys_NumArc")
      dcSys_Identity = MyBase.Columns("Sys_Identity")
      ' DataColumnCollection's string indexer returns Nothing for an unknown name instead of
      ' throwing, so a misspelt name shows up only later, in the row property that uses it.
      dcSys_NumDic = MyBase.Columns("Sys_NumDic")
    End Sub

    ''' <summary>
    ''' The order of the Columns.Add calls fixes the column ordinals, from FLAG at 0 to Sys_NumDic
    ''' at 24.
    ''' </summary>
    Private Sub InitClass()

      dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
      ' MaxLength is enforced on assignment. With a limit of 1, storing "AB" in FLAG throws an
      ' ArgumentException.
      dcFLAG.MaxLength = 1
      Columns.Add(dcFLAG)

      dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
      ' DatVar holds at most 6 characters and OraVar at most 4. Both are stored as text, not as
      ' date or time types.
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
      ' The "PK" extended property is only metadata. The key actually enforced is the unique
      ' constraint at the end of this method, whose column set is ChiavePadreDic,
      ' ChiavePadreCustom, ChiaveCustom, ChiaveMov and Sys_NumArc.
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

      dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcChiaveMov.MaxLength = 4
      dcChiaveMov.ExtendedProperties.Add("PK", True)
      Columns.Add(dcChiaveMov)

      ' Int16 column, so values range from -32768 to 32767. The Calcolo setter narrows this to the
      ' listed codes.
      dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcCalcolo)

      dcDenomDip = New DataColumn("DenomDip", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcDenomDip.MaxLength = 60
      ' DenomDip carries the "PK" property but is not among the columns of the unique constraint
      ' below.
      dcDenomDip.ExtendedProperties.Add("PK", True)
      Columns.Add(dcDenomDip)

      dcDatPart = New DataColumn("DatPart", GetType(System.String), Nothing, System.Data.MappingType.Element)
      ' DatPart and DatArr are 8-character strings, and no format is checked here.
      dcDatPart.MaxLength = 8
      Columns.Add(dcDatPart)

      dcDatArr = New DataColumn("DatArr", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcDatArr.MaxLength = 8
      Columns.Add(dcDatArr)

      ' NumGG is Int16 with no range check in its setter.
      dcNumGG = New DataColumn("NumGG", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcNumGG)

      dcEstremiDoc = New DataColumn("EstremiDoc", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcEstremiDoc.MaxLength = 10
      Columns.Add(dcEstremiDoc)

      dcDenomCli = New DataColumn("DenomCli", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcDenomCli.MaxLength = 60
      Columns.Add(dcDenomCli)

      dcCodComDest = New DataColumn("CodComDest", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcCodComDest.MaxLength = 4
      Columns.Add(dcCodComDest)

      dcComDest = New DataColumn("ComDest", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcComDest.MaxLength = 28
      Columns.Add(dcComDest)

      dcProDest = New DataColumn("ProDest", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcProDest.MaxLength = 2
      Columns.Add(dcProDest)

      dcCapDest = New DataColumn("CapDest", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcCapDest.MaxLength = 5
      Columns.Add(dcCapDest)

      dcIndDest = New DataColumn("IndDest", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcIndDest.MaxLength = 30
      Columns.Add(dcIndDest)

      dcTipo = New DataColumn("Tipo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcTipo)

      dcProvenienza = New DataColumn("Provenienza", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcProvenienza)

      dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcSys_NumArc.MaxLength = 3
      Columns.Add(dcSys_NumArc)

      ' Auto-increment with seed 1 and step 1 numbers new rows 1, 2, 3 and so on within this table
      ' instance. AllowDBNull False ensures each row has a value.
      dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      dcSys_Identity.AllowDBNull = False
      dcSys_Identity.AutoIncrement = True
      dcSys_Identity.AutoIncrementSeed = 1
      dcSys_Identity.AutoIncrementStep = 1
      Columns.Add(dcSys_Identity)

      ' Sys_NumDic has no default and does not allow nulls. A row added without setting it throws
      ' a NoNullAllowedException.
      dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      dcSys_NumDic.AllowDBNull = False
      Columns.Add(dcSys_NumDic)

      ' The final True makes this the table's primary key, which also makes the five columns
      ' non-nullable. Rows.Find in FindByKey depends on this key, and its values must follow this
      ' column order.
      Constraints.Add(New UniqueConstraint("Uqc760_317", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))

    End Sub


    ''' <summary>
    ''' Each accessor returns the cached field. It returns Nothing when InitVars found no column by
    ''' that name.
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
    Public ReadOnly Property ChiaveMovColumn() As DataColumn
      Get
        Return dcChiaveMov
      End Get
    End Property
    Public ReadOnly Property CalcoloColumn() As DataColumn
      Get
        Return dcCalcolo
      End Get
    End Property
    Public ReadOnly Property DenomDipColumn() As DataColumn
      Get
        Return dcDenomDip
      End Get
    End Property
    Public ReadOnly Property DatPartColumn() As DataColumn
      Get
        Return dcDatPart
      End Get
    End Property
    Public ReadOnly Property DatArrColumn() As DataColumn
      Get
        Return dcDatArr
      End Get
    End Property
    Public ReadOnly Property NumGGColumn() As DataColumn
      Get
        Return dcNumGG
      End Get
    End Property
    Public ReadOnly Property EstremiDocColumn() As DataColumn
      Get
        Return dcEstremiDoc
      End Get
    End Property
    Public ReadOnly Property DenomCliColumn() As DataColumn
      Get
        Return dcDenomCli
      End Get
    End Property
    Public ReadOnly Property CodComDestColumn() As DataColumn
      Get
        Return dcCodComDest
      End Get
    End Property
    Public ReadOnly Property ComDestColumn() As DataColumn
      Get
        Return dcComDest
      End Get
    End Property
    Public ReadOnly Property ProDestColumn() As DataColumn
      Get
        Return dcProDest
      End Get
    End Property
    Public ReadOnly Property CapDestColumn() As DataColumn
      Get
        Return dcCapDest
      End Get
    End Property
    Public ReadOnly Property IndDestColumn() As DataColumn
      Get
        Return dcIndDest
      End Get
    End Property
    Public ReadOnly Property TipoColumn() As DataColumn
      Get
        Return dcTipo
      End Get
    End Property
    Public ReadOnly Property ProvenienzaColumn() As DataColumn
      Get
        Return dcProvenienza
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
    ''' Counts every row in the Rows collection, including rows marked deleted but not yet accepted.
    ''' </summary>
    Public ReadOnly Property Count() As Integer
      Get
        Return Rows.Count
      End Get
    End Property

    ''' <summary>
    ''' Casts the row at the given position. An index outside 0 to Count-1 throws from the Rows
    ''' collection.
    ''' </summary>
    Public Default ReadOnly Property Item(ByVal index As Integer) As _760_317Row
      Get
        Return CType(Rows(index), _760_317Row)
      End Get
    End Property

    Public Overrides Function Clone() As DataTable
      ' The clone needs bridator own column fields; otherwise the row properties would use columns of
      ' the source table.
      Dim cln As _760_317DataTable = CType(MyBase.Clone, _760_317DataTable)
      cln.InitVars()
      Return cln
    End Function


    ''' <summary>
    ''' NewRow goes through NewRowFromBuilder, so the cast always succeeds. The row stays detached
    ''' until Add_760_317Row is called.
    ''' </summary>
    Public Function New_760_317Row() As _760_317Row
      Return CType(Me.NewRow, _760_317Row)
    End Function

    ''' <summary>
    ''' Rows.Remove takes the row out of the collection entirely rather than marking it deleted, so
    ''' no pending delete is left behind.
    ''' </summary>
    Public Sub Remove_760_317Row(ByVal row As _760_317Row)
      Rows.Remove(row)
    End Sub

    ''' <summary>
    ''' Adding checks the primary key and the non-null columns. A duplicate key, or a missing
    ''' Sys_NumDic, throws here and the row is not added.
    ''' </summary>
    Public Sub Add_760_317Row(ByVal row As _760_317Row)
      Rows.Add(row)
    End Sub

    ''' <summary>
    ''' Enumerates the Rows collection, so For Each over the table yields the rows themselves, typed
    ''' as Object.
    ''' </summary>
    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
      Return Me.Rows.GetEnumerator
    End Function

    ''' <summary>
    ''' DataTable calls this for every new row, which is why NewRow and loaded rows are _760_317Row
    ''' instances.
    ''' </summary>
    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
      Return New _760_317Row(builder)
    End Function

    ''' <summary>
    ''' Tells DataTable which row class to create, to match NewRowFromBuilder.
    ''' </summary>
    Protected Overrides Function GetRowType() As System.Type
      Return GetType(_760_317Row)
    End Function


    ''' <summary>
    ''' Example: FindByKey("A", "B", "C", "D", "001") looks for the row whose five key columns hold
    ''' exactly these values. It returns Nothing when no row matches.
    ''' </summary>
    Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _760_317Row
      Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}), _760_317Row)
    End Function
  End Class

  <System.Diagnostics.DebuggerStepThrough()>  _
  Public Class _760_317Row
    Inherits DataRowBase
    ''' <summary>
    ''' Set once in the constructor and never rebound, unlike the table's column fields.
    ''' </summary>
    Private dt760_317 As _760_317DataTable

    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)
      ' The table is cached once here, and every property below reaches bridator column through it.
      dt760_317 = CType(Me.Table, _760_317DataTable)
    End Sub

    ''' <summary>
    ''' Every property follows this pattern. The getter passes the cell value and the column name to
    ''' the base helper that converts the value. The setter passes them to SetField, so conversion
    ''' and null handling live in DataRowBase.
    ''' </summary>
    Public Property FLAG() As String
      Get
        Return GetFieldString(Me(dt760_317.FLAGColumn), dt760_317.FLAGColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_317.FLAGColumn), Value, dt760_317.FLAGColumn.ColumnName)
      End Set
    End Property
    Public Property DatVar() As String
      Get
        Return GetFieldString(Me(dt760_317.DatVarColumn), dt760_317.DatVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_317.DatVarColumn), Value, dt760_317.DatVarColumn.ColumnName)
      End Set
    End Property
    Public Property OraVar() As String
      Get
        Return GetFieldString(Me(dt760_317.OraVarColumn), dt760_317.OraVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_317.OraVarColumn), Value, dt760_317.OraVarColumn.ColumnName)
      End Set
    End Property
    Public Property FlagEdit() As String
      Get
        Return GetFieldString(Me(dt760_317.FlagEditColumn), dt760_317.FlagEditColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_317.FlagEditColumn), Value, dt760_317.FlagEditColumn.ColumnName)
      End Set
    End Property
    Public Property ChiavePadreDic() As String
      Get
        Return GetFieldString(Me(dt760_317.ChiavePadreDicColumn), dt760_317.ChiavePadreDicColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_317.ChiavePadreDicColumn), Value, dt760_317.ChiavePadreDicColumn.ColumnName)
      End Set
    End Property
    Public Property ChiavePadreCustom() As String
      Get
        Return GetFieldString(Me(dt760_317.ChiavePadreCustomColumn), dt760_317.ChiavePadreCustomColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_317.ChiavePadreCustomColumn), Value, dt760_317.ChiavePadreCustomColumn.ColumnName)
      End Set
    End Property
    Public Property ChiaveCustom() As String
      Get
        Return GetFieldString(Me(dt760_317.ChiaveCustomColumn), dt760_317.ChiaveCustomColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_317.ChiaveCustomColumn), Value, dt760_317.ChiaveCustomColumn.ColumnName)
      End Set
    End Property
    Public Property ChiaveMov() As String
      Get
        Return GetFieldString(Me(dt760_317.ChiaveMovColumn), dt760_317.ChiaveMovColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_317.ChiaveMovColumn), Value, dt760_317.ChiaveMovColumn.ColumnName)
      End Set
    End Property
    Public Property Calcolo() As Int16
      Get
        Return GetFieldShort(Me(dt760_317.CalcoloColumn), dt760_317.CalcoloColumn.ColumnName)
      End Get
      Set(ByVal Value As Int16)

        ' The check is a substring test on the pipe-joined text, not a list lookup. With
        ' single-digit codes only 0 and 1 pass. For example, 2 becomes "2", which does not occur
        ' in "0|1", so the message is shown and Calcolo keeps bridator previous value. No exception
        ' reaches the caller, so the caller cannot tell the write was refused.
        If Not "0|1".Contains(Value.ToString) Then
          ' MsgBox is modal, so the setter blocks until the message is dismissed. It then leaves
          ' without writing.
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 760_317", Value.ToString))
          Exit Property
        End If

        SetField(Me(dt760_317.CalcoloColumn), Value, dt760_317.CalcoloColumn.ColumnName)
      End Set
    End Property
    Public Property DenomDip() As String
      Get
        Return GetFieldString(Me(dt760_317.DenomDipColumn), dt760_317.DenomDipColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_317.DenomDipColumn), Value, dt760_317.DenomDipColumn.ColumnName)
      End Set
    End Property
    Public Property DatPart() As String
      Get
        Return GetFieldString(Me(dt760_317.DatPartColumn), dt760_317.DatPartColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_317.DatPartColumn), Value, dt760_317.DatPartColumn.ColumnName)
      End Set
    End Property
    Public Property DatArr() As String
      Get
        Return GetFieldString(Me(dt760_317.DatArrColumn), dt760_317.DatArrColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_317.DatArrColumn), Value, dt760_317.DatArrColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Unlike Calcolo and Tipo, any Int16 value is written.
    ''' </summary>
    Public Property NumGG() As Int16
      Get
        Return GetFieldShort(Me(dt760_317.NumGGColumn), dt760_317.NumGGColumn.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        SetField(Me(dt760_317.NumGGColumn), Value, dt760_317.NumGGColumn.ColumnName)
      End Set
    End Property
    Public Property EstremiDoc() As String
      Get
        Return GetFieldString(Me(dt760_317.EstremiDocColumn), dt760_317.EstremiDocColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_317.EstremiDocColumn), Value, dt760_317.EstremiDocColumn.ColumnName)
      End Set
    End Property
    Public Property DenomCli() As String
      Get
        Return GetFieldString(Me(dt760_317.DenomCliColumn), dt760_317.DenomCliColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_317.DenomCliColumn), Value, dt760_317.DenomCliColumn.ColumnName)
      End Set
    End Property
    Public Property CodComDest() As String
      Get
        Return GetFieldString(Me(dt760_317.CodComDestColumn), dt760_317.CodComDestColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_317.CodComDestColumn), Value, dt760_317.CodComDestColumn.ColumnName)
      End Set
    End Property
    Public Property ComDest() As String
      Get
        Return GetFieldString(Me(dt760_317.ComDestColumn), dt760_317.ComDestColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_317.ComDestColumn), Value, dt760_317.ComDestColumn.ColumnName)
      End Set
    End Property
    Public Property ProDest() As String
      Get
        Return GetFieldString(Me(dt760_317.ProDestColumn), dt760_317.ProDestColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_317.ProDestColumn), Value, dt760_317.ProDestColumn.ColumnName)
      End Set
    End Property
    Public Property CapDest() As String
      Get
        Return GetFieldString(Me(dt760_317.CapDestColumn), dt760_317.CapDestColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_317.CapDestColumn), Value, dt760_317.CapDestColumn.ColumnName)
      End Set
    End Property
    Public Property IndDest() As String
      Get
        Return GetFieldString(Me(dt760_317.IndDestColumn), dt760_317.IndDestColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_317.IndDestColumn), Value, dt760_317.IndDestColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Tipo accepts the codes 0, 1 and 2 through the same substring test used by Calcolo.
    ''' </summary>
    Public Property Tipo() As Int16
      Get
        Return GetFieldShort(Me(dt760_317.TipoColumn), dt760_317.TipoColumn.ColumnName)
      End Get
      Set(ByVal Value As Int16)

        ' Example: for 2 the text "2" occurs in "0|1|2" and the value is written. For 3 the text
        ' "3" does not occur, so the message is shown and the old value stays.
        If Not "0|1|2".Contains(Value.ToString) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Tipo della tabella 760_317", Value.ToString))
          Exit Property
        End If

        SetField(Me(dt760_317.TipoColumn), Value, dt760_317.TipoColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Int16 with no list check, although Tipo and Calcolo have one.
    ''' </summary>
    Public Property Provenienza() As Int16
      Get
        Return GetFieldShort(Me(dt760_317.ProvenienzaColumn), dt760_317.ProvenienzaColumn.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        SetField(Me(dt760_317.ProvenienzaColumn), Value, dt760_317.ProvenienzaColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Sys_NumArc is part of the primary key. Changing it to a value that duplicates another row's
    ''' key throws a ConstraintException while constraints are enforced.
    ''' </summary>
    Public Property Sys_NumArc() As String
      Get
        Return GetFieldString(Me(dt760_317.Sys_NumArcColumn), dt760_317.Sys_NumArcColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_317.Sys_NumArcColumn), Value, dt760_317.Sys_NumArcColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' The setter can overwrite the auto-increment number assigned when the row was created. No
    ''' check for clashing values is made here.
    ''' </summary>
    Public Property Sys_Identity() As Int32
      Get
        Return GetFieldInt(Me(dt760_317.Sys_IdentityColumn), dt760_317.Sys_IdentityColumn.ColumnName)
      End Get
      Set(ByVal Value As Int32)
        SetField(Me(dt760_317.Sys_IdentityColumn), Value, dt760_317.Sys_IdentityColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Must hold a value before the row is added, because the column does not allow nulls and has
    ''' no default.
    ''' </summary>
    Public Property Sys_NumDic() As Int32
      Get
        Return GetFieldInt(Me(dt760_317.Sys_NumDicColumn), dt760_317.Sys_NumDicColumn.ColumnName)
      End Get
      Set(ByVal Value As Int32)
        SetField(Me(dt760_317.Sys_NumDicColumn), Value, dt760_317.Sys_NumDicColumn.ColumnName)
      End Set
    End Property

  End Class
End Class
