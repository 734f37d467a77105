' Defines a typed ADO.NET DataSet with one table named "760_083", a typed table class with one
' cached column field and Column property per column, and a typed row class with one property per
' column. The dataset is built either by its public constructor, which creates the table and all
' columns in code, or by the serialization constructor. That constructor adds an empty typed
' table, merges the serialized schema into it and then binds the column fields through InitVars.
' InitVars must run once the columns exist, on every path including Clone, because the typed
' properties read those cached fields. Rows come out typed because the table overrides
' NewRowFromBuilder, and every row setter writes through the base class SetField.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Typed DataSet holding the single table "760_083". Bridator schema is either built in code by
''' InitClass or rebuilt from a serialized schema in the protected constructor.
''' </summary>
<System.Serializable(), _
System.Diagnostics.DebuggerStepThrough()> Public Class ds760_083
  Inherits DataSetBase

  ''' <summary>
  ''' Cached reference to the typed table, set by InitClass or InitVars and returned by the _760_083
  ''' property. It stays Nothing when a deserialized schema has no table of that name.
  ''' </summary>
  Private dt760_083 As _760_083DataTable

  ''' <summary>
  ''' Builds the schema in code; no rows are loaded here.
  ''' </summary>
  Public Sub New()
    Call Me.InitClass()
  End Sub

  ''' <summary>
  ''' Rebuilds the dataset during deserialization. The schema string is read into a scratch DataSet
  ''' and copied over in a fixed order: first the typed table, then the dataset settings, then Merge
  ''' to bring in columns and constraints, then InitVars to bind fields, and last the row data.
  ''' </summary>
  Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
    ' SerializationInfo.GetValue throws when the entry is missing. A Nothing value leads to the
    ' InitClass branch below.
    Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)

    If Not strSchema Is Nothing Then
      Dim ds As New System.Data.DataSet()
      ' Only the schema is read, so the scratch dataset holds tables, columns and constraints but
      ' no rows.
      ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))

              ' The typed table is created from the name alone and has no columns yet. Adding it
              ' before Merge makes Merge fill this typed instance rather than add a plain
              ' DataTable under the same name.
              If Not ds.Tables("760_083") Is Nothing Then Me.Tables.Add(New _760_083DataTable(ds.Tables("760_083")))

      ' Dataset name and constraint enforcement come from the serialized schema, not from the
      ' values InitClass would set.
      Me.DataSetName = ds.DataSetName
      Me.EnforceConstraints = ds.EnforceConstraints

      ' MissingSchemaAction.Add copies every column and constraint the typed table lacks, and adds
      ' any other table in the schema as an ordinary DataTable. The scratch dataset has no rows,
      ' so only schema moves here.
      Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
      ' Must follow Merge, because before it the typed table has no columns and every column field
      ' would stay Nothing.
      Call Me.InitVars()
    Else
      ' Without a schema string the dataset falls back to the in-code schema.
      Call Me.InitClass()
    End If

    ' Reads the serialized row data into the tables that now exist. It runs last on both branches
    ' so rows land in fully shaped tables.
    Me.GetSerializationData(info, context)
  End Sub

  ''' <summary>
  ''' Rebinds the cached table reference after the Tables collection has been filled from outside.
  ''' The lookup by name returns a plain DataTable, which Option Strict Off converts to the typed
  ''' class at run time. The table present under that name must therefore be the typed one, which
  ''' the serialization constructor ensures by adding it before Merge. When no such table exists,
  ''' the field is Nothing and the column binding is skipped.
  ''' </summary>
  Friend Sub InitVars()


          dt760_083 = Me.Tables("760_083")

          If Not dt760_083 Is Nothing Then dt760_083.InitVars()

  End Sub

  ''' <summary>
  ''' In-code schema. It names the dataset, turns on constraint enforcement so the table's unique
  ''' key is checked on every add or change, and creates the one typed table with all its columns.
  ''' </summary>
  Private Sub InitClass()
    Me.DataSetName = "ds760_083"
    Me.EnforceConstraints = True


          dt760_083 = New _760_083DataTable
          Me.Tables.Add(dt760_083)

  End Sub

  ''' <summary>
  ''' Returning False keeps the Tables collection out of property persistence. On deserialization
  ''' the tables come back through the XmlSchema entry that the protected constructor reads.
  ''' </summary>
  Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function

  ''' <summary>
  ''' Same rule for Relations; the dataset defines no relations of its own.
  ''' </summary>
  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function

  ''' <summary>
  ''' Finds a table by its exact runtime type. Is compares the types directly, so a table of a
  ''' derived type does not match. The first match in collection order is returned, and Nothing
  ''' comes back when none matches; passing GetType(_760_083DataTable) returns the typed table when
  ''' present.
  ''' </summary>
  Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
    Dim objDT As System.Data.DataTable

    For Each objDT In Tables
      If objDT.GetType Is objtype Then
        Return CType(objDT, DataTableBase)
      End If
    Next

    Return Nothing
  End Function


      ''' <summary>
      ''' Returns the cached field rather than looking the table up again, so it is current only
      ''' after InitClass or InitVars has run.
      ''' </summary>
      Public ReadOnly Property _760_083() As _760_083DataTable
          Get
              Return Me.dt760_083
          End Get
      End Property

      ''' <summary>
      ''' MyBase.Clone copies the schema without rows into a new ds760_083. InitVars then points the
      ''' copy's field at the table actually in the copy, so the copy's _760_083 property returns
      ''' its own table.
      ''' </summary>
      Public Overrides Function Clone() As System.Data.DataSet
          Dim dsNew As ds760_083 = CType(MyBase.Clone(), ds760_083)

          dsNew.InitVars()

          Return dsNew
      End Function


  ''' <summary>
  ''' Typed table offering typed row creation, lookup by the five-part key, an indexer and
  ''' enumeration.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThrough()> Public Class _760_083DataTable
    Inherits DataTableBase
    Implements IEnumerable

    ''' <summary>
    ''' Column fields are filled by InitClass when the table is built in code, or by InitVars when
    ''' the columns arrive through a merge or clone. The Column properties and every row property
    ''' read them.
    ''' </summary>
    Private dcFLAG As System.Data.DataColumn
    Private dcDatVar As System.Data.DataColumn
    Private dcOraVar As System.Data.DataColumn
    Private dcFlagEdit As System.Data.DataColumn
    Private dcChiavePadreDic As System.Data.DataColumn
    Private dcChiavePadreCustom As System.Data.DataColumn
    Private dcChiaveCustom As System.Data.DataColumn
    Private dcChiaveMov As System.Data.DataColumn
    Private dcKeyCodFis As System.Data.DataColumn
    Private dcCalcolo As System.Data.DataColumn
    Private dcTrasp As System.Data.DataColumn
    Private dcCodFisCont As System.Data.DataColumn
    Private dcDenom1 As System.Data.DataColumn
    Private dcSoggNoRes As System.Data.DataColumn
    Private dcRip_M As System.Data.DataColumn
    Private dcR1_ReddImp As System.Data.DataColumn
    Private dcR1_UtDistr As System.Data.DataColumn
    Private dcR2_SalIni As System.Data.DataColumn
    Private dcR2_ImpAppl As System.Data.DataColumn
    Private dcR2_Com6Man As System.Data.DataColumn
    Private dcR2_Com6 As System.Data.DataColumn
    Private dcR2_Com7Man As System.Data.DataColumn
    Private dcR2_Com7 As System.Data.DataColumn
    Private dcR2_SalFin As System.Data.DataColumn
    Private dcRipUti_UtiDistr As System.Data.DataColumn
    Private dcRipUti_ReddPrec As System.Data.DataColumn
    Private dcSys_NumArc As System.Data.DataColumn
    Private dcSys_Identity As System.Data.DataColumn
    Private dcSys_NumDic As System.Data.DataColumn

          ''' <summary>
          ''' Builds the table with its full column set and key. The base constructor receives the
          ''' table name before InitClass adds the columns.
          ''' </summary>
          Friend Sub New()
          MyBase.New("760_083")
          Call Me.InitClass()
          ' These five base settings get the same values in both constructors, so either
          ' construction path ends in the same state.
          NomeDatabase = "BNSTUDIO-2023"
          YearForDbUnico = "2023"
          Schema = ""
          OrdineAggiornamento = 0
          ProgramNs = "lannodor"
      End Sub

          ''' <summary>
          ''' Takes only the name of the given table; no columns, rows or constraints are copied.
          ''' The columns must arrive afterwards, as the dataset's serialization constructor
          ''' supplies them through Merge, followed by a call to InitVars.
          ''' </summary>
          Friend Sub New(ByVal table As System.Data.DataTable)
          MyBase.New(table.TableName)
          NomeDatabase = "BNSTUDIO-2023"
          YearForDbUnico = "2023"
          Schema = ""
          OrdineAggiornamento = 0
          ProgramNs = "lannodor"
      End Sub

    ''' <summary>
    ''' Called once columns have been added from outside, by the dataset's InitVars and by this
    ''' table's Clone.
    ''' </summary>
    Friend Sub InitVars()


              ' Each lookup is by column name. A column absent from the table leaves bridator field
              ' Nothing, and the matching row property throws when it is used.
              Me.dcFLAG = MyBase.Columns("FLAG")
              Me.dcDatVar = MyBase.Columns("DatVar")
              Me.dcOraVar = MyBase.Columns("OraVar")
              Me.dcFlagEdit = MyBase.Columns("FlagEdit")
              Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
              Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
              Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
              Me.dcChiaveMov = MyBase.Columns("ChiaveMov")
              Me.dcKeyCodFis = MyBase.Columns("KeyCodFis")
              Me.dcCalcolo = MyBase.Columns("Calcolo")
              Me.dcTrasp = MyBase.Columns("Trasp")
              Me.dcCodFisCont = MyBase.Columns("CodFisCont")
              Me.dcDenom1 = MyBase.Columns("Denom1")
              Me.dcSoggNoRes = MyBase.Columns("SoggNoRes")
              Me.dcRip_M = MyBase.Columns("Rip_M")
              Me.dcR1_ReddImp = MyBase.Columns("R1_ReddImp")
              Me.dcR1_UtDistr = MyBase.Columns("R1_UtDistr")
              Me.dcR2_SalIni = MyBase.Columns("R2_SalIni")
              Me.dcR2_ImpAppl = MyBase.Columns("R2_ImpAppl")
              Me.dcR2_Com6Man = MyBase.Columns("R2_Com6Man")
              Me.dcR2_Com6 = MyBase.Columns("R2_Com6")
              Me.dcR2_Com7Man = MyBase.Columns("R2_Com7Man")
              Me.dcR2_Com7 = MyBase.Columns("R2_Com7")
              Me.dcR2_SalFin = MyBase.Columns("R2_SalFin")
              Me.dcRipUti_UtiDistr = MyBase.Columns("RipUti_UtiDistr")
              Me.dcRipUti_ReddPrec = MyBase.Columns("RipUti_ReddPrec")
              Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
              Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
              Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
          End Sub

    ''' <summary>
    ''' Creates all 29 columns in a fixed order, which sets their ordinal positions. Each is a
    ''' stored column with no expression and maps to an XML element. The unique key is added last,
    ''' after all the columns it names exist.
    ''' </summary>
    Private Sub InitClass()
      Me.dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
      ' MaxLength caps string length. Assigning a two-character value to FLAG raises an
      ' ArgumentException rather than truncating.
      Me.dcFLAG.MaxLength = 1
      MyBase.Columns.Add(Me.dcFLAG)
      Me.dcDatVar = New System.Data.DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
      ' DatVar holds up to 6 characters, and OraVar below up to 4.
      Me.dcDatVar.MaxLength = 6
      MyBase.Columns.Add(Me.dcDatVar)
      Me.dcOraVar = New System.Data.DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcOraVar.MaxLength = 4
      MyBase.Columns.Add(Me.dcOraVar)
      Me.dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcFlagEdit.MaxLength = 1
      MyBase.Columns.Add(Me.dcFlagEdit)
      Me.dcChiavePadreDic = New System.Data.DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcChiavePadreDic.MaxLength = 4
      ' The "PK" extended property is a marker kept with the column for other code to read; it
      ' does not create a key by itself. It is set on ChiavePadreDic, ChiavePadreCustom,
      ' ChiaveCustom, ChiaveMov and KeyCodFis.
      Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcChiavePadreDic)
      Me.dcChiavePadreCustom = New System.Data.DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcChiavePadreCustom.MaxLength = 3
      Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcChiavePadreCustom)
      Me.dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcChiaveCustom.MaxLength = 3
      Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcChiaveCustom)
      Me.dcChiaveMov = New System.Data.DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcChiaveMov.MaxLength = 4
      Me.dcChiaveMov.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcChiaveMov)
      Me.dcKeyCodFis = New System.Data.DataColumn("KeyCodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
      ' KeyCodFis, like CodFisCont below, is capped at 16 characters.
      Me.dcKeyCodFis.MaxLength = 16
      Me.dcKeyCodFis.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcKeyCodFis)
      ' Calcolo, Trasp and Rip_M are Int16 columns whose row setters accept only a short list of
      ' values.
      Me.dcCalcolo = New System.Data.DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcCalcolo)
      Me.dcTrasp = New System.Data.DataColumn("Trasp", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcTrasp)
      Me.dcCodFisCont = New System.Data.DataColumn("CodFisCont", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcCodFisCont.MaxLength = 16
      MyBase.Columns.Add(Me.dcCodFisCont)
      Me.dcDenom1 = New System.Data.DataColumn("Denom1", GetType(System.String), Nothing, System.Data.MappingType.Element)
      ' Denom1 is the longest text column, at 50 characters.
      Me.dcDenom1.MaxLength = 50
      MyBase.Columns.Add(Me.dcDenom1)
      Me.dcSoggNoRes = New System.Data.DataColumn("SoggNoRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcSoggNoRes.MaxLength = 1
      MyBase.Columns.Add(Me.dcSoggNoRes)
      Me.dcRip_M = New System.Data.DataColumn("Rip_M", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcRip_M)
      ' The next eleven columns are Int64 with no length limit, and they map to Long row
      ' properties that have two readers each.
      Me.dcR1_ReddImp = New System.Data.DataColumn("R1_ReddImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcR1_ReddImp)
      Me.dcR1_UtDistr = New System.Data.DataColumn("R1_UtDistr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcR1_UtDistr)
      Me.dcR2_SalIni = New System.Data.DataColumn("R2_SalIni", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcR2_SalIni)
      Me.dcR2_ImpAppl = New System.Data.DataColumn("R2_ImpAppl", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcR2_ImpAppl)
      Me.dcR2_Com6Man = New System.Data.DataColumn("R2_Com6Man", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcR2_Com6Man)
      Me.dcR2_Com6 = New System.Data.DataColumn("R2_Com6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcR2_Com6)
      Me.dcR2_Com7Man = New System.Data.DataColumn("R2_Com7Man", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcR2_Com7Man)
      Me.dcR2_Com7 = New System.Data.DataColumn("R2_Com7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcR2_Com7)
      Me.dcR2_SalFin = New System.Data.DataColumn("R2_SalFin", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcR2_SalFin)
      Me.dcRipUti_UtiDistr = New System.Data.DataColumn("RipUti_UtiDistr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcRipUti_UtiDistr)
      Me.dcRipUti_ReddPrec = New System.Data.DataColumn("RipUti_ReddPrec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcRipUti_ReddPrec)
      Me.dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
      ' Sys_NumArc is capped at 3 characters and is the last column of the primary key built
      ' below.
      Me.dcSys_NumArc.MaxLength = 3
      MyBase.Columns.Add(Me.dcSys_NumArc)
      ' Sys_Identity numbers new rows itself. With seed 1 and step 1, the first row created in an
      ' empty table gets 1, the next 2, and so on. AllowDBNull False forbids clearing it.
      Me.dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      Me.dcSys_Identity.AllowDBNull = False
      Me.dcSys_Identity.AutoIncrement = True
      Me.dcSys_Identity.AutoIncrementSeed = 1
      Me.dcSys_Identity.AutoIncrementStep = 1
      MyBase.Columns.Add(Me.dcSys_Identity)
      Me.dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      ' Sys_NumDic has no default and refuses DBNull, so every row needs a value here before it is
      ' added to the table.
      Me.dcSys_NumDic.AllowDBNull = False
      MyBase.Columns.Add(Me.dcSys_NumDic)
      ' The final True makes this unique constraint the table's primary key over ChiavePadreDic,
      ' ChiavePadreCustom, ChiaveCustom, ChiaveMov and Sys_NumArc, in that order. FindByKey passes
      ' its values in the same order. While constraints are enforced, a second row with the same
      ' five values is rejected. KeyCodFis carries the PK marker but is not part of this key.
      Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc760_083", New System.Data.DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_NumArc}, True))
    End Sub


          ''' <summary>
          ''' Column properties return the cached fields, and they give Nothing when the column was
          ''' absent at InitVars time.
          ''' </summary>
          Public ReadOnly Property FLAGColumn() As System.Data.DataColumn
              Get
                  Return Me.dcFLAG
              End Get
          End Property
          Public ReadOnly Property DatVarColumn() As System.Data.DataColumn
              Get
                  Return Me.dcDatVar
              End Get
          End Property
          Public ReadOnly Property OraVarColumn() As System.Data.DataColumn
              Get
                  Return Me.dcOraVar
              End Get
          End Property
          Public ReadOnly Property FlagEditColumn() As System.Data.DataColumn
              Get
                  Return Me.dcFlagEdit
              End Get
          End Property
          Public ReadOnly Property ChiavePadreDicColumn() As System.Data.DataColumn
              Get
                  Return Me.dcChiavePadreDic
              End Get
          End Property
          Public ReadOnly Property ChiavePadreCustomColumn() As System.Data.DataColumn
              Get
                  Return Me.dcChiavePadreCustom
              End Get
          End Property
          Public ReadOnly Property ChiaveCustomColumn() As System.Data.DataColumn
              Get
                  Return Me.dcChiaveCustom
              End Get
          End Property
          Public ReadOnly Property ChiaveMovColumn() As System.Data.DataColumn
              Get
                  Return Me.dcChiaveMov
              End Get
          End Property
          Public ReadOnly Property KeyCodFisColumn() As System.Data.DataColumn
              Get
                  Return Me.dcKeyCodFis
              End Get
          End Property
          Public ReadOnly Property CalcoloColumn() As System.Data.DataColumn
              Get
                  Return Me.dcCalcolo
              End Get
          End Property
          Public ReadOnly Property TraspColumn() As System.Data.DataColumn
              Get
                  Return Me.dcTrasp
              End Get
          End Property
          Public ReadOnly Property CodFisContColumn() As System.Data.DataColumn
              Get
                  Return Me.dcCodFisCont
              End Get
          End Property
          Public ReadOnly Property Denom1Column() As System.Data.DataColumn
              Get
                  Return Me.dcDenom1
              End Get
          End Property
          Public ReadOnly Property SoggNoResColumn() As System.Data.DataColumn
              Get
                  Return Me.dcSoggNoRes
              End Get
          End Property
          Public ReadOnly Property Rip_MColumn() As System.Data.DataColumn
              Get
                  Return Me.dcRip_M
              End Get
          End Property
          Public ReadOnly Property R1_ReddImpColumn() As System.Data.DataColumn
              Get
                  Return Me.dcR1_ReddImp
              End Get
          End Property
          Public ReadOnly Property R1_UtDistrColumn() As System.Data.DataColumn
              Get
                  Return Me.dcR1_UtDistr
              End Get
          End Property
          Public ReadOnly Property R2_SalIniColumn() As System.Data.DataColumn
              Get
                  Return Me.dcR2_SalIni
              End Get
          End Property
          Public ReadOnly Property R2_ImpApplColumn() As System.Data.DataColumn
              Get
                  Return Me.dcR2_ImpAppl
              End Get
          End Property
          Public ReadOnly Property R2_Com6ManColumn() As System.Data.DataColumn
              Get
                  Return Me.dcR2_Com6Man
              End Get
          End Property
          Public ReadOnly Property R2_Com6Column() As System.Data.DataColumn
              Get
                  Return Me.dcR2_Com6
              End Get
          End Property
          Public ReadOnly Property R2_Com7ManColumn() As System.Data.DataColumn
              Get
                  Return Me.dcR2_Com7Man
              End Get
          End Property
          Public ReadOnly Property R2_Com7Column() As System.Data.DataColumn
              Get
                  Return Me.dcR2_Com7
              End Get
          End Property
          Public ReadOnly Property R2_SalFinColumn() As System.Data.DataColumn
              Get
                  Return Me.dcR2_SalFin
              End Get
          End Property
          Public ReadOnly Property RipUti_UtiDistrColumn() As System.Data.DataColumn
              Get
                  Return Me.dcRipUti_UtiDistr
              End Get
          End Property
          Public ReadOnly Property RipUti_ReddPrecColumn() As System.Data.DataColumn
              Get
                  Return Me.dcRipUti_ReddPrec
              End Get
          End Property
          Public ReadOnly Property Sys_NumArcColumn() As System.Data.DataColumn
              Get
                  Return Me.dcSys_NumArc
              End Get
          End Property
          Public ReadOnly Property Sys_IdentityColumn() As System.Data.DataColumn
              Get
                  Return Me.dcSys_Identity
              End Get
          End Property
          Public ReadOnly Property Sys_NumDicColumn() As System.Data.DataColumn
              Get
                  Return Me.dcSys_NumDic
              End Get
          End Property


          ''' <summary>
          ''' Counts every row in the collection, including rows marked Deleted whose deletion has
          ''' not been accepted yet.
          ''' </summary>
          Public ReadOnly Property Count() As Integer
              Get
                  Return Me.Rows.Count
              End Get
          End Property

          ''' <summary>
          ''' Default indexer. table(0) returns the first row already cast to the typed row, and an
          ''' index outside 0 to Count - 1 throws.
          ''' </summary>
          Public Default ReadOnly Property Item(ByVal index As Integer) As _760_083Row
              Get
                  Return CType(Me.Rows(index), _760_083Row)
              End Get
          End Property

          ''' <summary>
          ''' The base Clone copies columns and constraints without rows. InitVars then rebinds the
          ''' copy's column fields to the copy's own columns so its row properties work.
          ''' </summary>
          Public Overrides Function Clone() As DataTable
              Dim dtNew As _760_083DataTable = CType(MyBase.Clone(), _760_083DataTable)

              dtNew.InitVars()

              Return dtNew
          End Function

          ''' <summary>
          ''' NewRow goes through NewRowFromBuilder, so the row is typed. It stays detached until it
          ''' is passed to Add_760_083Row.
          ''' </summary>
          Public Function New_760_083Row() As _760_083Row
              Return CType(Me.NewRow(), _760_083Row)
          End Function

          ''' <summary>
          ''' Rows.Remove takes the row out at once rather than marking it Deleted, so no pending
          ''' deletion is left in the table's change tracking.
          ''' </summary>
          Public Sub Remove_760_083Row(ByVal row As _760_083Row)
              Me.Rows.Remove(row)
          End Sub

          ''' <summary>
          ''' Adding checks the primary key and the non-null columns. A duplicate five-part key or a
          ''' missing Sys_NumDic makes the add throw, and the row stays detached.
          ''' </summary>
          Public Sub Add_760_083Row(ByVal row As _760_083Row)
              Me.Rows.Add(row)
          End Sub

          ''' <summary>
          ''' Yields the rows as Object. The table creates only typed rows, so each item can be cast
          ''' to _760_083Row, and For Each over the table works directly.
          ''' </summary>
          Public Function GetEnumerator() As System.Collections.IEnumerator Implements IEnumerable.GetEnumerator
              Return Me.Rows.GetEnumerator()
          End Function

          ''' <summary>
          ''' Every row the table creates, by NewRow, Merge or loading serialized data, is built
          ''' here, which is why the casts to _760_083Row elsewhere succeed.
          ''' </summary>
          Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
              Return New _760_083Row(builder)
          End Function

          ''' <summary>
          ''' Reports the row type to the base DataTable, so the row arrays it allocates are of
          ''' _760_083Row.
          ''' </summary>
          Protected Overrides Function GetRowType() As System.Type
              Return GetType(_760_083Row)
          End Function

          ''' <summary>
          ''' Looks up one row by the primary key, with the values in the constraint's column order,
          ''' and returns Nothing when no row matches. Rows.Find needs a primary key on the table.
          ''' InitClass sets one, while a table built from a serialized schema has one only if that
          ''' schema carried it.
          ''' </summary>
          Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _760_083Row
              Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}), _760_083Row)
          End Function
      End Class

      ''' <summary>
      ''' Typed row class. Each property hands the current cell value and the column name to a base
      ''' row helper.
      ''' </summary>
      <System.Diagnostics.DebuggerStepThrough()> Public Class _760_083Row
      Inherits DataRowBase

    ''' <summary>
    ''' Owning table, cast once in the constructor and never changed.
    ''' </summary>
    Private dt760_083 As _760_083DataTable


    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)
      ' Caches the typed table once; every property uses it to reach bridator column.
      Me.dt760_083 = CType(Me.Table, _760_083DataTable)
    End Sub

    ''' <summary>
    ''' String getters pass the cell value and column name to GetFieldString, and setters pass them
    ''' to SetField together with the new value.
    ''' </summary>
    Public Property FLAG() As String
      Get
        Return Me.GetFieldString(Me.Item(Me.dt760_083.FLAGColumn), Me.dt760_083.FLAGColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Call Me.SetField(Me.Item(Me.dt760_083.FLAGColumn), Value, Me.dt760_083.FLAGColumn.ColumnName)
      End Set
    End Property

    Public Property DatVar() As String
      Get
        Return Me.GetFieldString(Me.Item(Me.dt760_083.DatVarColumn), Me.dt760_083.DatVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Call Me.SetField(Me.Item(Me.dt760_083.DatVarColumn), Value, Me.dt760_083.DatVarColumn.ColumnName)
      End Set
    End Property

    Public Property OraVar() As String
      Get
        Return Me.GetFieldString(Me.Item(Me.dt760_083.OraVarColumn), Me.dt760_083.OraVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Call Me.SetField(Me.Item(Me.dt760_083.OraVarColumn), Value, Me.dt760_083.OraVarColumn.ColumnName)
      End Set
    End Property

    Public Property FlagEdit() As String
      Get
        Return Me.GetFieldString(Me.Item(Me.dt760_083.FlagEditColumn), Me.dt760_083.FlagEditColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Call Me.SetField(Me.Item(Me.dt760_083.FlagEditColumn), Value, Me.dt760_083.FlagEditColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Key column. Changing it on a row in the table changes that row's key, so later FindByKey
    ''' calls must use the new value.
    ''' </summary>
    Public Property ChiavePadreDic() As String
      Get
        Return Me.GetFieldString(Me.Item(Me.dt760_083.ChiavePadreDicColumn), Me.dt760_083.ChiavePadreDicColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Call Me.SetField(Me.Item(Me.dt760_083.ChiavePadreDicColumn), Value, Me.dt760_083.ChiavePadreDicColumn.ColumnName)
      End Set
    End Property

    Public Property ChiavePadreCustom() As String
      Get
        Return Me.GetFieldString(Me.Item(Me.dt760_083.ChiavePadreCustomColumn), Me.dt760_083.ChiavePadreCustomColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Call Me.SetField(Me.Item(Me.dt760_083.ChiavePadreCustomColumn), Value, Me.dt760_083.ChiavePadreCustomColumn.ColumnName)
      End Set
    End Property

    Public Property ChiaveCustom() As String
      Get
        Return Me.GetFieldString(Me.Item(Me.dt760_083.ChiaveCustomColumn), Me.dt760_083.ChiaveCustomColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Call Me.SetField(Me.Item(Me.dt760_083.ChiaveCustomColumn), Value, Me.dt760_083.ChiaveCustomColumn.ColumnName)
      End Set
    End Property

    Public Property ChiaveMov() As String
      Get
        Return Me.GetFieldString(Me.Item(Me.dt760_083.ChiaveMovColumn), Me.dt760_083.ChiaveMovColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Call Me.SetField(Me.Item(Me.dt760_083.ChiaveMovColumn), Value, Me.dt760_083.ChiaveMovColumn.ColumnName)
      End Set
    End Property

    Public Property KeyCodFis() As String
      Get
        Return Me.GetFieldString(Me.Item(Me.dt760_083.KeyCodFisColumn), Me.dt760_083.KeyCodFisColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Call Me.SetField(Me.Item(Me.dt760_083.KeyCodFisColumn), Value, Me.dt760_083.KeyCodFisColumn.ColumnName)
      End Set
    End Property

    Public Property Calcolo() As Short
      Get
        Return Me.GetFieldShort(Me.Item(Me.dt760_083.CalcoloColumn), Me.dt760_083.CalcoloColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        ' The check is a substring test on the value's text. 0 and 1 pass, while 2 or 10 fail
        ' because neither text appears in "0|1". A refused value shows a modal message box and
        ' leaves the property, so the caller gets no exception and the cell keeps its old value.
        If Not "0|1".Contains(Value.ToString) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 760_083", Value.ToString))
          Exit Property
        End If
        Call Me.SetField(Me.Item(Me.dt760_083.CalcoloColumn), Value, Me.dt760_083.CalcoloColumn.ColumnName)
      End Set
    End Property

    Public Property Trasp() As Short
      Get
        Return Me.GetFieldShort(Me.Item(Me.dt760_083.TraspColumn), Me.dt760_083.TraspColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        ' Same substring test as Calcolo, with three accepted values. 0, 1 and 2 are stored; 3
        ' or 12 is refused with a message, and the field keeps bridator previous value.
        If Not "0|1|2".Contains(Value.ToString) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Trasp della tabella 760_083", Value.ToString))
          Exit Property
        End If
        Call Me.SetField(Me.Item(Me.dt760_083.TraspColumn), Value, Me.dt760_083.TraspColumn.ColumnName)
      End Set
    End Property

    Public Property CodFisCont() As String
      Get
        Return Me.GetFieldString(Me.Item(Me.dt760_083.CodFisContColumn), Me.dt760_083.CodFisContColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Call Me.SetField(Me.Item(Me.dt760_083.CodFisContColumn), Value, Me.dt760_083.CodFisContColumn.ColumnName)
      End Set
    End Property

    Public Property Denom1() As String
      Get
        Return Me.GetFieldString(Me.Item(Me.dt760_083.Denom1Column), Me.dt760_083.Denom1Column.ColumnName)
      End Get
      Set(ByVal Value As String)
        Call Me.SetField(Me.Item(Me.dt760_083.Denom1Column), Value, Me.dt760_083.Denom1Column.ColumnName)
      End Set
    End Property

    Public Property SoggNoRes() As String
      Get
        Return Me.GetFieldString(Me.Item(Me.dt760_083.SoggNoResColumn), Me.dt760_083.SoggNoResColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Call Me.SetField(Me.Item(Me.dt760_083.SoggNoResColumn), Value, Me.dt760_083.SoggNoResColumn.ColumnName)
      End Set
    End Property

    Public Property Rip_M() As Short
      Get
        Return Me.GetFieldShort(Me.Item(Me.dt760_083.Rip_MColumn), Me.dt760_083.Rip_MColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        ' Same accepted values as Calcolo: only 0 and 1 are stored, and any other value is refused
        ' with a message.
        If Not "0|1".Contains(Value.ToString) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Rip_M della tabella 760_083", Value.ToString))
          Exit Property
        End If
        Call Me.SetField(Me.Item(Me.dt760_083.Rip_MColumn), Value, Me.dt760_083.Rip_MColumn.ColumnName)
      End Set
    End Property

          ''' <summary>
          ''' Each Long column has two readers. This one passes False as bolNegative, and the
          ''' indexed overload below lets the caller choose the flag, which goes unchanged to
          ''' GetFieldlong.
          ''' </summary>
          Public Property R1_ReddImp() As Long
              Get
                  Return Me.GetFieldlong(Me.Item(Me.dt760_083.R1_ReddImpColumn), Me.dt760_083.R1_ReddImpColumn.ColumnName, False)
              End Get
              Set(ByVal Value As Long)
                  Call Me.SetField(Me.Item(Me.dt760_083.R1_ReddImpColumn), Value, Me.dt760_083.R1_ReddImpColumn.ColumnName)
              End Set
          End Property
          ''' <summary>
          ''' Read-only, because the flag affects only reading; writes go through the parameterless
          ''' property.
          ''' </summary>
          Public ReadOnly Property R1_ReddImp(ByVal bolNegative As Boolean) As Long
              Get
                  Return Me.GetFieldlong(Me.Item(Me.dt760_083.R1_ReddImpColumn), Me.dt760_083.R1_ReddImpColumn.ColumnName, bolNegative)
              End Get
          End Property

          ''' <summary>
          ''' Same two-reader pattern as R1_ReddImp, over the R1_UtDistr column.
          ''' </summary>
          Public Property R1_UtDistr() As Long
              Get
                  Return Me.GetFieldlong(Me.Item(Me.dt760_083.R1_UtDistrColumn), Me.dt760_083.R1_UtDistrColumn.ColumnName, False)
              End Get
              Set(ByVal Value As Long)
                  Call Me.SetField(Me.Item(Me.dt760_083.R1_UtDistrColumn), Value, Me.dt760_083.R1_UtDistrColumn.ColumnName)
              End Set
          End Property
          Public ReadOnly Property R1_UtDistr(ByVal bolNegative As Boolean) As Long
              Get
                  Return Me.GetFieldlong(Me.Item(Me.dt760_083.R1_UtDistrColumn), Me.dt760_083.R1_UtDistrColumn.ColumnName, bolNegative)
              End Get
          End Property

          ''' <summary>
          ''' R2_SalIni and the R2 columns after it follow the same pattern, each bound to its own
          ''' column.
          ''' </summary>
          Public Property R2_SalIni() As Long
              Get
                  Return Me.GetFieldlong(Me.Item(Me.dt760_083.R2_SalIniColumn), Me.dt760_083.R2_SalIniColumn.ColumnName, False)
              End Get
              Set(ByVal Value As Long)
                  Call Me.SetField(Me.Item(Me.dt760_083.R2_SalIniColumn), Value, Me.dt760_083.R2_SalIniColumn.ColumnName)
              End Set
          End Property
          Public ReadOnly Property R2_SalIni(ByVal bolNegative As Boolean) As Long
              Get
                  Return Me.GetFieldlong(Me.Item(Me.dt760_083.R2_SalIniColumn), Me.dt760_083.R2_SalIniColumn.ColumnName, bolNegative)
              End Get
          End Property

          Public Property R2_ImpAppl() As Long
              Get
                  Return Me.GetFieldlong(Me.Item(Me.dt760_083.R2_ImpApplColumn), Me.dt760_083.R2_ImpApplColumn.ColumnName, False)
              End Get
              Set(ByVal Value As Long)
                  Call Me.SetField(Me.Item(Me.dt760_083.R2_ImpApplColumn), Value, Me.dt760_083.R2_ImpApplColumn.ColumnName)
              End Set
          End Property
          Public ReadOnly Property R2_ImpAppl(ByVal bolNegative As Boolean) As Long
              Get
                  Return Me.GetFieldlong(Me.Item(Me.dt760_083.R2_ImpApplColumn), Me.dt760_083.R2_ImpApplColumn.ColumnName, bolNegative)
              End Get
          End Property

          Public Property R2_Com6Man() As Long
              Get
                  Return Me.GetFieldlong(Me.Item(Me.dt760_083.R2_Com6ManColumn), Me.dt760_083.R2_Com6ManColumn.ColumnName, False)
              End Get
              Set(ByVal Value As Long)
                  Call Me.SetField(Me.Item(Me.dt760_083.R2_Com6ManColumn), Value, Me.dt760_083.R2_Com6ManColumn.ColumnName)
              End Set
          End Property
          Public ReadOnly Property R2_Com6Man(ByVal bolNegative As Boolean) As Long
              Get
                  Return Me.GetFieldlong(Me.Item(Me.dt760_083.R2_Com6ManColumn), Me.dt760_083.R2_Com6ManColumn.ColumnName, bolNegative)
              End Get
          End Property

          ''' <summary>
          ''' R2_Com6 and R2_Com6Man are separate columns with independent setters, so writing one
          ''' leaves the other unchanged; the same holds for R2_Com7 and R2_Com7Man.
          ''' </summary>
          Public Property R2_Com6() As Long
              Get
                  Return Me.GetFieldlong(Me.Item(Me.dt760_083.R2_Com6Column), Me.dt760_083.R2_Com6Column.ColumnName, False)
              End Get
              Set(ByVal Value As Long)
                  Call Me.SetField(Me.Item(Me.dt760_083.R2_Com6Column), Value, Me.dt760_083.R2_Com6Column.ColumnName)
              End Set
          End Property
          Public ReadOnly Property R2_Com6(ByVal bolNegative As Boolean) As Long
              Get
                  Return Me.GetFieldlong(Me.Item(Me.dt760_083.R2_Com6Column), Me.dt760_083.R2_Com6Column.ColumnName, bolNegative)
              End Get
          End Property

          Public Property R2_Com7Man() As Long
              Get
                  Return Me.GetFieldlong(Me.Item(Me.dt760_083.R2_Com7ManColumn), Me.dt760_083.R2_Com7ManColumn.ColumnName, False)
              End Get
              Set(ByVal Value As Long)
                  Call Me.SetField(Me.Item(Me.dt760_083.R2_Com7ManColumn), Value, Me.dt760_083.R2_Com7ManColumn.ColumnName)
              End Set
          End Property
          Public ReadOnly Property R2_Com7Man(ByVal bolNegative As Boolean) As Long
              Get
                  Return Me.GetFieldlong(Me.Item(Me.dt760_083.R2_Com7ManColumn), Me.dt760_083.R2_Com7ManColumn.ColumnName, bolNegative)
              End Get
          End Property

          Public Property R2_Com7() As Long
              Get
                  Return Me.GetFieldlong(Me.Item(Me.dt760_083.R2_Com7Column), Me.dt760_083.R2_Com7Column.ColumnName, False)
              End Get
              Set(ByVal Value As Long)
                  Call Me.SetField(Me.Item(Me.dt760_083.R2_Com7Column), Value, Me.dt760_083.R2_Com7Column.ColumnName)
              End Set
          End Property
          Public ReadOnly Property R2_Com7(ByVal bolNegative As Boolean) As Long
              Get
                  Return Me.GetFieldlong(Me.Item(Me.dt760_083.R2_Com7Column), Me.dt760_083.R2_Com7Column.ColumnName, bolNegative)
              End Get
          End Property

          ''' <summary>
          ''' The setter stores exactly the value given; nothing here derives R2_SalFin from the
          ''' other R2 columns.
          ''' </summary>
          Public Property R2_SalFin() As Long
              Get
                  Return Me.GetFieldlong(Me.Item(Me.dt760_083.R2_SalFinColumn), Me.dt760_083.R2_SalFinColumn.ColumnName, False)
              End Get
              Set(ByVal Value As Long)
                  Call Me.SetField(Me.Item(Me.dt760_083.R2_SalFinColumn), Value, Me.dt760_083.R2_SalFinColumn.ColumnName)
              End Set
          End Property
          Public ReadOnly Property R2_SalFin(ByVal bolNegative As Boolean) As Long
              Get
                  Return Me.GetFieldlong(Me.Item(Me.dt760_083.R2_SalFinColumn), Me.dt760_083.R2_SalFinColumn.ColumnName, bolNegative)
              End Get
          End Property

          ''' <summary>
          ''' Same two-reader pattern, over RipUti_UtiDistr.
          ''' </summary>
          Public Property RipUti_UtiDistr() As Long
              Get
                  Return Me.GetFieldlong(Me.Item(Me.dt760_083.RipUti_UtiDistrColumn), Me.dt760_083.RipUti_UtiDistrColumn.ColumnName, False)
              End Get
              Set(ByVal Value As Long)
                  Call Me.SetField(Me.Item(Me.dt760_083.RipUti_UtiDistrColumn), Value, Me.dt760_083.RipUti_UtiDistrColumn.ColumnName)
              End Set
          End Property
          Public ReadOnly Property RipUti_UtiDistr(ByVal bolNegative As Boolean) As Long
              Get
                  Return Me.GetFieldlong(Me.Item(Me.dt760_083.RipUti_UtiDistrColumn), Me.dt760_083.RipUti_UtiDistrColumn.ColumnName, bolNegative)
              End Get
          End Property

          ''' <summary>
          ''' Last of the eleven Long columns, with the same two readers.
          ''' </summary>
          Public Property RipUti_ReddPrec() As Long
              Get
                  Return Me.GetFieldlong(Me.Item(Me.dt760_083.RipUti_ReddPrecColumn), Me.dt760_083.RipUti_ReddPrecColumn.ColumnName, False)
              End Get
              Set(ByVal Value As Long)
                  Call Me.SetField(Me.Item(Me.dt760_083.RipUti_ReddPrecColumn), Value, Me.dt760_083.RipUti_ReddPrecColumn.ColumnName)
              End Set
          End Property
          Public ReadOnly Property RipUti_ReddPrec(ByVal bolNegative As Boolean) As Long
              Get
                  Return Me.GetFieldlong(Me.Item(Me.dt760_083.RipUti_ReddPrecColumn), Me.dt760_083.RipUti_ReddPrecColumn.ColumnName, bolNegative)
              End Get
          End Property

          ''' <summary>
          ''' Fifth key column, capped at 3 characters. Changing it on a row in the table changes
          ''' that row's key, and a value that collides with another row's key is rejected while
          ''' constraints are enforced.
          ''' </summary>
          Public Property Sys_NumArc() As String
              Get
                  Return Me.GetFieldString(Me.Item(Me.dt760_083.Sys_NumArcColumn), Me.dt760_083.Sys_NumArcColumn.ColumnName)
              End Get
              Set(ByVal Value As String)
                  Call Me.SetField(Me.Item(Me.dt760_083.Sys_NumArcColumn), Value, Me.dt760_083.Sys_NumArcColumn.ColumnName)
              End Set
          End Property

          ''' <summary>
          ''' The column fills itself on new rows, and a value set here replaces the generated
          ''' number. The column refuses DBNull.
          ''' </summary>
          Public Property Sys_Identity() As Integer
              Get
                  Return Me.GetFieldInt(Me.Item(Me.dt760_083.Sys_IdentityColumn), Me.dt760_083.Sys_IdentityColumn.ColumnName)
              End Get
              Set(ByVal Value As Integer)
                  Call Me.SetField(Me.Item(Me.dt760_083.Sys_IdentityColumn), Value, Me.dt760_083.Sys_IdentityColumn.ColumnName)
              End Set
          End Property

          ''' <summary>
          ''' Must be set before the row is passed to Add_760_083Row, because the column has no
          ''' default and refuses DBNull.
          ''' </summary>
          Public Property Sys_NumDic() As Integer
              Get
                  Return Me.GetFieldInt(Me.Item(Me.dt760_083.Sys_NumDicColumn), Me.dt760_083.Sys_NumDicColumn.ColumnName)
              End Get
              Set(ByVal Value As Integer)
                  Call Me.SetField(Me.Item(Me.dt760_083.Sys_NumDicColumn), Value, Me.dt760_083.Sys_NumDicColumn.ColumnName)
              End Set
          End Property


      End Class

  End Class
