Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Typed DataSet holding the single table "760_242". Bridator schema is built in code, or rebuilt from
''' the XmlSchema carried in serialized data.
''' </summary>
<System.Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_242
  Inherits DataSetBase


  ''' <summary>
  ''' The one table instance this DataSet exposes. InitClass assigns it when the table is built in
  ''' code, and InitVars reassigns it by name after deserialization or Clone. The _760_242 property
  ''' returns it without any lookup, so it must stay in step with the contents of Tables.
  ''' </summary>
  Private dt760_242 As _760_242DataTable

#Region "Costruttori"
  '**********************************************************
  Public Sub New()
    ' A new instance builds its whole structure in code. InitClass names the DataSet, turns
    ' constraints on, and adds the typed table with all its columns and its key. No schema string
    ' is involved on this path.
    MyBase.New()
    ' After this call the cached field and the table held in Tables are the same object. _760_242
    ' and GetTabellaByType(GetType(_760_242DataTable)) therefore return the same table.
    InitClass()
  End Sub

  '**********************************************************
  Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
    ' This value decides whether the table is built from a schema or in code. GetValue throws
    ' SerializationException when info has no "XmlSchema" entry at all. The Else branch below
    ' therefore runs only when the entry exists and holds Nothing.
    Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
    If (Not strSchema Is Nothing) Then
      ' A separate, empty DataSet receives the schema first. Its table name, DataSetName and
      ' EnforceConstraints can then be read before anything is done to this instance.
      Dim ds As System.Data.DataSet = New System.Data.DataSet()
      ' If the text is not a valid XML schema, ReadXmlSchema throws. The constructor then fails
      ' and no partly built instance is returned to the caller.
      ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
      ' The typed table is created empty, carrying only the name. It must be in Tables before the
      ' Merge below, so the merge fills this instance instead of adding a plain DataTable under
      ' the same name. If the schema has no "760_242" table, none is added and the _760_242
      ' property returns Nothing.
      If (Not ds.Tables("760_242") Is Nothing) Then Tables.Add(New _760_242DataTable(ds.Tables("760_242")))
      ' The name and the constraint setting come from the serialized schema here, not from
      ' InitClass.
      DataSetName = ds.DataSetName
      EnforceConstraints = ds.EnforceConstraints
      ' MissingSchemaAction.Add is what gives the typed table bridator columns and constraints, because
      ' the table constructor used above never calls InitClass. The schema-only dataset holds no
      ' rows, so only structure is merged here.
      Merge(ds, False, System.Data.MissingSchemaAction.Add)
      ' Must follow the Merge. InitVars looks columns up by name, and before the Merge the table
      ' has none, which would leave every column field Nothing.
      InitVars()
    Else
      ' No schema in the stream: build the table and bridator columns in code, exactly as a new
      ' instance does.
      InitClass()
    End If
    ' Runs after the tables exist, so the serialized rows are loaded into the typed table.
    GetSerializationData(info, context)
  End Sub

#End Region

  '**********************************************************
  Friend Sub InitVars()
    ' Rebinds the cached field by table name after the Tables collection has been rebuilt, as in
    ' deserialization or Clone. Tables("760_242") returns Nothing when the table is absent, and
    ' then the table-level InitVars is skipped.
    dt760_242 = CType(Tables("760_242"), _760_242DataTable)
    If (Not dt760_242 Is Nothing) Then dt760_242.InitVars()

  End Sub

  '**********************************************************
  Private Sub InitClass()

    ' Every instance built in code gets this DataSetName, and WriteXml uses it as the root element
    ' name. A deserialized instance keeps the name found in its schema instead.
    DataSetName = "ds760_242"
    ' Constraints are checked as rows are added or changed. A duplicate key, or a missing value in
    ' a non-null column, throws at that point instead of being found later.
    EnforceConstraints = True


    '----------------------
    dt760_242 = New _760_242DataTable()
    ' The same object is stored in dt760_242 and added to Tables. Rows added through the _760_242
    ' property therefore land in the table that this DataSet serializes, clones and checks against
    ' EnforceConstraints.
    Tables.Add(dt760_242)

  End Sub


  '**********************************************************
  Protected Overrides Function ShouldSerializeTables() As Boolean
    ' Returning False keeps the designer and serializer from writing the Tables collection as a
    ' property; the table is recreated by the constructors instead.
    Return False
  End Function

  '**********************************************************
  Protected Overrides Function ShouldSerializeRelations() As Boolean
    ' Same for Relations; this DataSet defines none.
    Return False
  End Function

  '**********************************************************
  Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
    ' The loop variable is a plain DataTable because that is what Tables holds. Only a matching
    ' table is cast to DataTableBase.
    Dim dtb As System.Data.DataTable
    ' Tables are checked in collection order, and the first one whose runtime type equals objtype
    ' is returned at once.
    For Each dtb In Me.Tables
      ' The comparison is exact, because GetType gives each table's most derived class. Passing
      ' DataTableBase itself therefore never matches a _760_242DataTable. If objtype names a
      ' DataTable class not derived from DataTableBase, the cast throws InvalidCastException.
      If (Object.Equals(dtb.GetType(), objtype)) Then Return CType(dtb, DataTableBase)
    Next
    ' Returned when no table has exactly that type, and also when objtype is Nothing, since
    ' Object.Equals of a Type and Nothing is False.
    Return Nothing
  End Function

  '**********************************************************
  Public ReadOnly Property _760_242() As _760_242DataTable
    Get
      ' Returns the cached field rather than searching Tables. It is correct only while InitVars
      ' has run after every rebuild of Tables. It is Nothing when deserialized data carried no
      ' such table.
      Return dt760_242
    End Get
  End Property

  '**********************************************************
  Public Overrides Function Clone() As System.Data.DataSet
    ' MyBase.Clone copies structure only, with no rows, into a new object of the runtime type.
    ' That is why the cast to ds760_242 holds.
    Dim cln As ds760_242 = CType(MyBase.Clone(), ds760_242)
    ' Rebinds the copy's cached field by name to the table now in the copy's own Tables. The
    ' copy's _760_242 property then returns that table.
    cln.InitVars()
    Return cln
  End Function


  '**********************************************************
  <System.Diagnostics.DebuggerStepThrough()> _
  Public Class _760_242DataTable
    Inherits DataTableBase
    Implements System.Collections.IEnumerable

#Region "Variabili di omodo"
    '**********************************************************
    Private dcFLAG As System.Data.DataColumn
    ''' <summary>
    ''' Each field caches one column of the table. InitClass sets them while creating the columns;
    ''' InitVars resets them by name whenever the columns may have been replaced.
    ''' </summary>
    Private dcDatVar As System.Data.DataColumn
    Private dcOraVar As System.Data.DataColumn
    Private dcFlagEdit As System.Data.DataColumn
    ''' <summary>
    ''' ChiavePadre, ChiaveCustom and Sys_NumArc are the three columns of the unique key built at
    ''' the end of InitClass. FindByKey takes its arguments in that same order.
    ''' </summary>
    Private dcChiavePadre As System.Data.DataColumn
    Private dcChiaveCustom As System.Data.DataColumn
    Private dcCalc_CS As System.Data.DataColumn
    Private dcCS1Flag As System.Data.DataColumn
    Private dcCS1c1 As System.Data.DataColumn
    Private dcCS1c2DaCNM As System.Data.DataColumn
    Private dcCS1c2 As System.Data.DataColumn
    Private dcCS1c3 As System.Data.DataColumn
    Private dcCS1c4DaCNM As System.Data.DataColumn
    Private dcCS1c4 As System.Data.DataColumn
    Private dcTotPerdLim As System.Data.DataColumn
    Private dcTotPerdPiena As System.Data.DataColumn
    Private dcCS7PerdLim As System.Data.DataColumn
    Private dcCS7PerdPiena As System.Data.DataColumn
    Private dcCS17 As System.Data.DataColumn
    Private dcSezIV_TotCre As System.Data.DataColumn
    Private dcSezIV_QuoAnn As System.Data.DataColumn
    Private dcCS22TotDetraibile As System.Data.DataColumn
    Private dcCS35Reddcompl As System.Data.DataColumn
    Private dcCS35ImpRid As System.Data.DataColumn
    Private dcCS35AccRid As System.Data.DataColumn
    Private dcCS70DaCN1 As System.Data.DataColumn
    Private dcCS70DaCN2 As System.Data.DataColumn
    Private dcCS70TotDiff As System.Data.DataColumn
    Private dcCS70TotAgevAcc As System.Data.DataColumn
    Private dcCS70TotFruito As System.Data.DataColumn
    Private dcCS70TotAgev As System.Data.DataColumn
    Private dcCS70Perdite As System.Data.DataColumn
    Private dcNumSezCS19 As System.Data.DataColumn
    Private dcNumSezCS23CS24 As System.Data.DataColumn
    Private dcNumSezCS25 As System.Data.DataColumn
    Private dcNumSezCS65 As System.Data.DataColumn
    Private dcErroriCont As System.Data.DataColumn
    Private dcMaggiorCred As System.Data.DataColumn
    Private dcNumSezIII As System.Data.DataColumn
    Private dcNumSezIV As System.Data.DataColumn
    Private dcNumDichInt As System.Data.DataColumn
    Private dcForzaDati As System.Data.DataColumn
    Private dcNumSezCS26 As System.Data.DataColumn
    Private dcCS29TotDetraibile As System.Data.DataColumn
    Private dcCS86 As System.Data.DataColumn
    Private dcNumSezCS33 As System.Data.DataColumn
    Private dcCS33TotDetraibile As System.Data.DataColumn
    Private dcSys_NumArc As System.Data.DataColumn
    ''' <summary>
    ''' The only column that fills itself. A row returned by New_760_242Row already holds its number
    ''' here before any property is set.
    ''' </summary>
    Private dcSys_Identity As System.Data.DataColumn
    Private dcSys_NumDic As System.Data.DataColumn

#End Region

#Region "Costruttore"
    '***************************************************************************
    Friend Sub New()
      ' Builds the full column set and primary key. The settings after InitClass must match those
      ' in the other constructor, so that a table built either way carries the same values.
      MyBase.New("760_242")
      ' InitClass must run in this constructor, because no schema is ever merged into a table
      ' built this way. When the constructor returns, the table is complete, with all columns, the
      ' key and every cached field set.
      InitClass()
      ' NomeDatabase, YearForDbUnico, Schema, OrdineAggiornamento and ProgramNs belong to
      ' DataTableBase. This class assigns them fixed values in both constructors and never reads
      ' them back.
      NomeDatabase = "BNSTUDIO-2023"
      YearForDbUnico = "2023"
      Schema = ""
      OrdineAggiornamento = 0
      ProgramNs = "lannodor"
    End Sub


    '**********************************************************
    Friend Sub New(ByVal table As System.Data.DataTable)
      ' Only the name is taken from table; no columns are created here. The caller must merge the
      ' schema in and then call InitVars, as the DataSet serialization constructor does.
      MyBase.New(table.TableName)
      NomeDatabase = "BNSTUDIO-2023"
      YearForDbUnico = "2023"
      Schema = ""
      OrdineAggiornamento = 0
      ProgramNs = "lannodor"
    End Sub
#End Region

#Region "InitVars"
    '********************************************************************
    Friend Sub InitVars()
      ' Columns(name) returns Nothing for a name the table does not have. A schema missing one of
      ' these columns leaves only that field Nothing instead of failing here. The matching row
      ' property then throws on first use, because a row cannot be indexed with a Nothing column.
      dcFLAG = Columns("FLAG")
      dcDatVar = Columns("DatVar")
      dcOraVar = Columns("OraVar")
      dcFlagEdit = Columns("FlagEdit")
      dcChiavePadre = Columns("ChiavePadre")
      dcChiaveCustom = Columns("ChiaveCustom")
      dcCalc_CS = Columns("Calc_CS")
      dcCS1Flag = Columns("CS1Flag")
      dcCS1c1 = Columns("CS1c1")
      dcCS1c2DaCNM = Columns("CS1c2DaCNM")
      dcCS1c2 = Columns("CS1c2")
      dcCS1c3 = Columns("CS1c3")
      dcCS1c4DaCNM = Columns("CS1c4DaCNM")
      dcCS1c4 = Columns("CS1c4")
      dcTotPerdLim = Columns("TotPerdLim")
      dcTotPerdPiena = Columns("TotPerdPiena")
      dcCS7PerdLim = Columns("CS7PerdLim")
      dcCS7PerdPiena = Columns("CS7PerdPiena")
      dcCS17 = Columns("CS17")
      dcSezIV_TotCre = Columns("SezIV_TotCre")
      dcSezIV_QuoAnn = Columns("SezIV_QuoAnn")
      dcCS22TotDetraibile = Columns("CS22TotDetraibile")
      dcCS35Reddcompl = Columns("CS35Reddcompl")
      dcCS35ImpRid = Columns("CS35ImpRid")
      dcCS35AccRid = Columns("CS35AccRid")
      dcCS70DaCN1 = Columns("CS70DaCN1")
      dcCS70DaCN2 = Columns("CS70DaCN2")
      dcCS70TotDiff = Columns("CS70TotDiff")
      dcCS70TotAgevAcc = Columns("CS70TotAgevAcc")
      dcCS70TotFruito = Columns("CS70TotFruito")
      dcCS70TotAgev = Columns("CS70TotAgev")
      dcCS70Perdite = Columns("CS70Perdite")
      dcNumSezCS19 = Columns("NumSezCS19")
      dcNumSezCS23CS24 = Columns("NumSezCS23CS24")
      dcNumSezCS25 = Columns("NumSezCS25")
      dcNumSezCS65 = Columns("NumSezCS65")
      dcErroriCont = Columns("ErroriCont")
      dcMaggiorCred = Columns("MaggiorCred")
      dcNumSezIII = Columns("NumSezIII")
      dcNumSezIV = Columns("NumSezIV")
      dcNumDichInt = Columns("NumDichInt")
      dcForzaDati = Columns("ForzaDati")
      dcNumSezCS26 = Columns("NumSezCS26")
      dcCS29TotDetraibile = Columns("CS29TotDetraibile")
      dcCS86 = Columns("CS86")
      dcNumSezCS33 = Columns("NumSezCS33")
      dcCS33TotDetraibile = Columns("CS33TotDetraibile")
      dcSys_NumArc = Columns("Sys_NumArc")
      dcSys_Identity = Columns("Sys_Identity")
      ' The order of these lookups does not matter. Each one reads a single column by name and
      ' none depends on another.
      dcSys_NumDic = Columns("Sys_NumDic")


    End Sub

#End Region

#Region "Inizializza Classe"
    '********************************************************************
    Private Sub InitClass()


      '------------- dcFLAG------------------------------------
      dcFLAG = New System.Data.DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
      ' MaxLength is enforced by the DataColumn: storing a string longer than the limit throws
      ' ArgumentException. The limit here is 1 character.
      dcFLAG.MaxLength = 1
      ' Every column is created with Nothing as its expression argument, so each value in this
      ' table is stored, never computed by the table. Columns are added in field order: FLAG is
      ' ordinal 0 and Sys_NumDic is ordinal 49 of fifty.
      Columns.Add(dcFLAG)

      '------------- dcDatVar------------------------------------
      dcDatVar = New System.Data.DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
      ' Limited to 6 characters, and OraVar below to 4. Longer values are rejected by the column.
      dcDatVar.MaxLength = 6
      Columns.Add(dcDatVar)

      '------------- dcOraVar------------------------------------
      dcOraVar = New System.Data.DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
      dcOraVar.MaxLength = 4
      Columns.Add(dcOraVar)

      '------------- dcFlagEdit------------------------------------
      dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
      ' FlagEdit holds at most one character, like FLAG and ForzaDati. An empty string fits, while
      ' a two-character value such as "AB" is rejected by the column when stored.
      dcFlagEdit.MaxLength = 1
      Columns.Add(dcFlagEdit)

      '------------- dcChiavePadre------------------------------------
      dcChiavePadre = New System.Data.DataColumn("ChiavePadre", GetType(String), Nothing, System.Data.MappingType.Element)
      ' Key values are capped at 4 characters for ChiavePadre and 3 for ChiaveCustom and
      ' Sys_NumArc. No stored key can be longer, so a FindByKey call with a longer argument
      ' matches no row.
      dcChiavePadre.MaxLength = 4
      ' The "PK" extended property is only a marker for code that reads ExtendedProperties;
      ' DataColumn itself ignores it. The key actually enforced is the unique constraint at the
      ' end of InitClass, which also includes Sys_NumArc.
      dcChiavePadre.ExtendedProperties.Add("PK", True)
      ' The extended property travels with the column. DataColumn cloning copies
      ' ExtendedProperties, and the XML schema written for serialization includes them, so a
      ' deserialized column still carries the marker.
      Columns.Add(dcChiavePadre)

      '------------- dcChiaveCustom------------------------------------
      dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
      dcChiaveCustom.MaxLength = 3
      dcChiaveCustom.ExtendedProperties.Add("PK", True)
      Columns.Add(dcChiaveCustom)

      '------------- dcCalc_CS------------------------------------
      dcCalc_CS = New System.Data.DataColumn("Calc_CS", GetType(Int16), Nothing, System.Data.MappingType.Element)
      ' Calc_CS and CS1Flag are plain Int16 columns with no restriction of their own. The narrow
      ' sets of allowed values exist only in the typed row setters.
      Columns.Add(dcCalc_CS)

      '------------- dcCS1Flag------------------------------------
      dcCS1Flag = New System.Data.DataColumn("CS1Flag", GetType(Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcCS1Flag)

      '------------- dcCS1c1------------------------------------
      dcCS1c1 = New System.Data.DataColumn("CS1c1", GetType(Int64), Nothing, System.Data.MappingType.Element)
      ' First of the Int64 columns. None of them has a default value, MaxLength or null rule, so a
      ' new row leaves each one DBNull until a value is written.
      Columns.Add(dcCS1c1)

      '------------- dcCS1c2DaCNM------------------------------------
      dcCS1c2DaCNM = New System.Data.DataColumn("CS1c2DaCNM", GetType(Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcCS1c2DaCNM)

      '------------- dcCS1c2------------------------------------
      dcCS1c2 = New System.Data.DataColumn("CS1c2", GetType(Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcCS1c2)

      '------------- dcCS1c3------------------------------------
      dcCS1c3 = New System.Data.DataColumn("CS1c3", GetType(Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcCS1c3)

      '------------- dcCS1c4DaCNM------------------------------------
      dcCS1c4DaCNM = New System.Data.DataColumn("CS1c4DaCNM", GetType(Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcCS1c4DaCNM)

      '------------- dcCS1c4------------------------------------
      dcCS1c4 = New System.Data.DataColumn("CS1c4", GetType(Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcCS1c4)

      '------------- dcTotPerdLim------------------------------------
      dcTotPerdLim = New System.Data.DataColumn("TotPerdLim", GetType(Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcTotPerdLim)

      '------------- dcTotPerdPiena------------------------------------
      dcTotPerdPiena = New System.Data.DataColumn("TotPerdPiena", GetType(Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcTotPerdPiena)

      '------------- dcCS7PerdLim------------------------------------
      dcCS7PerdLim = New System.Data.DataColumn("CS7PerdLim", GetType(Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcCS7PerdLim)

      '------------- dcCS7PerdPiena------------------------------------
      dcCS7PerdPiena = New System.Data.DataColumn("CS7PerdPiena", GetType(Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcCS7PerdPiena)

      '------------- dcCS17------------------------------------
      dcCS17 = New System.Data.DataColumn("CS17", GetType(Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcCS17)

      '------------- dcSezIV_TotCre------------------------------------
      dcSezIV_TotCre = New System.Data.DataColumn("SezIV_TotCre", GetType(Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcSezIV_TotCre)

      '------------- dcSezIV_QuoAnn------------------------------------
      dcSezIV_QuoAnn = New System.Data.DataColumn("SezIV_QuoAnn", GetType(Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcSezIV_QuoAnn)

      '------------- dcCS22TotDetraibile------------------------------------
      dcCS22TotDetraibile = New System.Data.DataColumn("CS22TotDetraibile", GetType(Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcCS22TotDetraibile)

      '------------- dcCS35Reddcompl------------------------------------
      dcCS35Reddcompl = New System.Data.DataColumn("CS35Reddcompl", GetType(Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcCS35Reddcompl)

      '------------- dcCS35ImpRid------------------------------------
      dcCS35ImpRid = New System.Data.DataColumn("CS35ImpRid", GetType(Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcCS35ImpRid)

      '------------- dcCS35AccRid------------------------------------
      dcCS35AccRid = New System.Data.DataColumn("CS35AccRid", GetType(Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcCS35AccRid)

      '------------- dcCS70DaCN1------------------------------------
      dcCS70DaCN1 = New System.Data.DataColumn("CS70DaCN1", GetType(Int64), Nothing, System.Data.MappingType.Element)
      ' The seven CS70 columns are stored side by side, with no expression or constraint linking
      ' them. CS70TotDiff, for example, is neither derived from nor checked against the other CS70
      ' values by the table.
      Columns.Add(dcCS70DaCN1)

      '------------- dcCS70DaCN2------------------------------------
      dcCS70DaCN2 = New System.Data.DataColumn("CS70DaCN2", GetType(Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcCS70DaCN2)

      '------------- dcCS70TotDiff------------------------------------
      dcCS70TotDiff = New System.Data.DataColumn("CS70TotDiff", GetType(Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcCS70TotDiff)

      '------------- dcCS70TotAgevAcc------------------------------------
      dcCS70TotAgevAcc = New System.Data.DataColumn("CS70TotAgevAcc", GetType(Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcCS70TotAgevAcc)

      '------------- dcCS70TotFruito------------------------------------
      dcCS70TotFruito = New System.Data.DataColumn("CS70TotFruito", GetType(Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcCS70TotFruito)

      '------------- dcCS70TotAgev------------------------------------
      dcCS70TotAgev = New System.Data.DataColumn("CS70TotAgev", GetType(Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcCS70TotAgev)

      '------------- dcCS70Perdite------------------------------------
      dcCS70Perdite = New System.Data.DataColumn("CS70Perdite", GetType(Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcCS70Perdite)

      '------------- dcNumSezCS19------------------------------------
      dcNumSezCS19 = New System.Data.DataColumn("NumSezCS19", GetType(Int16), Nothing, System.Data.MappingType.Element)
      ' The NumSez columns are Int16, so they hold -32768 to 32767. Their row setters take an
      ' Int16 parameter, so an Integer such as 40000 fails to convert before the setter runs.
      Columns.Add(dcNumSezCS19)

      '------------- dcNumSezCS23CS24------------------------------------
      dcNumSezCS23CS24 = New System.Data.DataColumn("NumSezCS23CS24", GetType(Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcNumSezCS23CS24)

      '------------- dcNumSezCS25------------------------------------
      dcNumSezCS25 = New System.Data.DataColumn("NumSezCS25", GetType(Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcNumSezCS25)

      '------------- dcNumSezCS65------------------------------------
      dcNumSezCS65 = New System.Data.DataColumn("NumSezCS65", GetType(Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcNumSezCS65)

      '------------- dcErroriCont------------------------------------
      dcErroriCont = New System.Data.DataColumn("ErroriCont", GetType(Int64), Nothing, System.Data.MappingType.Element)
      ' ErroriCont and MaggiorCred sit among the Int16 counters in column order but are Int64.
      ' Unlike their neighbours, they also get the read-only bolNegative getter on the row.
      Columns.Add(dcErroriCont)

      '------------- dcMaggiorCred------------------------------------
      dcMaggiorCred = New System.Data.DataColumn("MaggiorCred", GetType(Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcMaggiorCred)

      '------------- dcNumSezIII------------------------------------
      dcNumSezIII = New System.Data.DataColumn("NumSezIII", GetType(Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcNumSezIII)

      '------------- dcNumSezIV------------------------------------
      dcNumSezIV = New System.Data.DataColumn("NumSezIV", GetType(Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcNumSezIV)

      '------------- dcNumDichInt------------------------------------
      dcNumDichInt = New System.Data.DataColumn("NumDichInt", GetType(Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcNumDichInt)

      '------------- dcForzaDati------------------------------------
      dcForzaDati = New System.Data.DataColumn("ForzaDati", GetType(String), Nothing, System.Data.MappingType.Element)
      dcForzaDati.MaxLength = 1
      Columns.Add(dcForzaDati)

      '------------- dcNumSezCS26------------------------------------
      dcNumSezCS26 = New System.Data.DataColumn("NumSezCS26", GetType(Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcNumSezCS26)

      '------------- dcCS29TotDetraibile------------------------------------
      dcCS29TotDetraibile = New System.Data.DataColumn("CS29TotDetraibile", GetType(Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcCS29TotDetraibile)

      '------------- dcCS86------------------------------------
      dcCS86 = New System.Data.DataColumn("CS86", GetType(Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcCS86)

      '------------- dcNumSezCS33------------------------------------
      dcNumSezCS33 = New System.Data.DataColumn("NumSezCS33", GetType(Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcNumSezCS33)

      '------------- dcCS33TotDetraibile------------------------------------
      dcCS33TotDetraibile = New System.Data.DataColumn("CS33TotDetraibile", GetType(Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcCS33TotDetraibile)

      '------------- dcSys_NumArc------------------------------------
      dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
      ' Third part of the primary key. Unlike ChiavePadre and ChiaveCustom, it carries no PK
      ' marker.
      dcSys_NumArc.MaxLength = 3
      Columns.Add(dcSys_NumArc)

      '------------- dcSys_Identity------------------------------------
      dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(Int32), Nothing, System.Data.MappingType.Element)
      ' Numbered in memory by this table: the first new row gets 1, the next 2, and so on. No
      ' unique constraint covers this column, so a value set explicitly through the setter is not
      ' checked for duplicates.
      dcSys_Identity.AllowDBNull = False
      dcSys_Identity.AutoIncrement = True
      dcSys_Identity.AutoIncrementSeed = 1
      dcSys_Identity.AutoIncrementStep = 1
      Columns.Add(dcSys_Identity)

      '------------- dcSys_NumDic------------------------------------
      dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(Int32), Nothing, System.Data.MappingType.Element)
      ' No default value and nulls are rejected. Sys_NumDic must be set on every new row before it
      ' is added to the table, otherwise the add throws NoNullAllowedException.
      dcSys_NumDic.AllowDBNull = False
      Columns.Add(dcSys_NumDic)


      ' The final True makes this constraint the table's primary key on ChiavePadre, ChiaveCustom
      ' and Sys_NumArc, in that order. It makes the three columns non-nullable and lets FindByKey
      ' use Rows.Find. A second row with the same three values throws ConstraintException when
      ' added.
      Constraints.Add(New System.Data.UniqueConstraint("Uqc760_242", New System.Data.DataColumn() {dcChiavePadre, dcChiaveCustom, dcSys_NumArc}, True))

    End Sub


#End Region

#Region "Proprieta"
    '**********************************************************
    Public ReadOnly Property FLAGColumn() As System.Data.DataColumn
      Get
        ' Each *Column property returns its cached field as it stands. After a schema without this
        ' column it returns Nothing. After a Clone it returns the copy's column only because Clone
        ' calls InitVars.
        Return dcFLAG
      End Get
    End Property


    '**********************************************************
    Public ReadOnly Property DatVarColumn() As System.Data.DataColumn
      Get
        Return dcDatVar
      End Get
    End Property


    '**********************************************************
    Public ReadOnly Property OraVarColumn() As System.Data.DataColumn
      Get
        Return dcOraVar
      End Get
    End Property


    '**********************************************************
    Public ReadOnly Property FlagEditColumn() As System.Data.DataColumn
      Get
        Return dcFlagEdit
      End Get
    End Property


    '**********************************************************
    Public ReadOnly Property ChiavePadreColumn() As System.Data.DataColumn
      Get
        ' Returns the first column of the primary key. In a table built by InitClass,
        ' PrimaryKey(0) is this object, PrimaryKey(1) is ChiaveCustomColumn and PrimaryKey(2) is
        ' Sys_NumArcColumn.
        Return dcChiavePadre
      End Get
    End Property


    '**********************************************************
    Public ReadOnly Property ChiaveCustomColumn() As System.Data.DataColumn
      Get
        Return dcChiaveCustom
      End Get
    End Property


    '**********************************************************
    Public ReadOnly Property Calc_CSColumn() As System.Data.DataColumn
      Get
        ' A write through this column, as in row(Calc_CSColumn) = 7, goes straight to the DataRow
        ' indexer. It skips the 0-or-1 check of the typed Calc_CS setter, and the column accepts
        ' any Int16.
        Return dcCalc_CS
      End Get
    End Property


    '**********************************************************
    Public ReadOnly Property CS1FlagColumn() As System.Data.DataColumn
      Get
        ' The same holds here: row(CS1FlagColumn) = 5 is stored, although the typed CS1Flag setter
        ' would refuse 5.
        Return dcCS1Flag
      End Get
    End Property


    '**********************************************************
    Public ReadOnly Property CS1c1Column() As System.Data.DataColumn
      Get
        Return dcCS1c1
      End Get
    End Property


    '**********************************************************
    Public ReadOnly Property CS1c2DaCNMColumn() As System.Data.DataColumn
      Get
        Return dcCS1c2DaCNM
      End Get
    End Property


    '**********************************************************
    Public ReadOnly Property CS1c2Column() As System.Data.DataColumn
      Get
        Return dcCS1c2
      End Get
    End Property


    '**********************************************************
    Public ReadOnly Property CS1c3Column() As System.Data.DataColumn
      Get
        Return dcCS1c3
      End Get
    End Property


    '**********************************************************
    Public ReadOnly Property CS1c4DaCNMColumn() As System.Data.DataColumn
      Get
        Return dcCS1c4DaCNM
      End Get
    End Property


    '**********************************************************
    Public ReadOnly Property CS1c4Column() As System.Data.DataColumn
      Get
        Return dcCS1c4
      End Get
    End Property


    '**********************************************************
    Public ReadOnly Property TotPerdLimColumn() As System.Data.DataColumn
      Get
        Return dcTotPerdLim
      End Get
    End Property


    '**********************************************************
    Public ReadOnly Property TotPerdPienaColumn() As System.Data.DataColumn
      Get
        Return dcTotPerdPiena
      End Get
    End Property


    '**********************************************************
    Public ReadOnly Property CS7PerdLimColumn() As System.Data.DataColumn
      Get
        Return dcCS7PerdLim
      End Get
    End Property


    '**********************************************************
    Public ReadOnly Property CS7PerdPienaColumn() As System.Data.DataColumn
      Get
        Return dcCS7PerdPiena
      End Get
    End Property


    '**********************************************************
    Public ReadOnly Property CS17Column() As System.Data.DataColumn
      Get
        Return dcCS17
      End Get
    End Property


    '**********************************************************
    Public ReadOnly Property SezIV_TotCreColumn() As System.Data.DataColumn
      Get
        Return dcSezIV_TotCre
      End Get
    End Property


    '**********************************************************
    Public ReadOnly Property SezIV_QuoAnnColumn() As System.Data.DataColumn
      Get
        Return dcSezIV_QuoAnn
      End Get
    End Property


    '**********************************************************
    Public ReadOnly Property CS22TotDetraibileColumn() As System.Data.DataColumn
      Get
        Return dcCS22TotDetraibile
      End Get
    End Property


    '**********************************************************
    Public ReadOnly Property CS35ReddcomplColumn() As System.Data.DataColumn
      Get
        Return dcCS35Reddcompl
      End Get
    End Property


    '**********************************************************
    Public ReadOnly Property CS35ImpRidColumn() As System.Data.DataColumn
      Get
        Return dcCS35ImpRid
      End Get
    End Property


    '**********************************************************
    Public ReadOnly Property CS35AccRidColumn() As System.Data.DataColumn
      Get
        Return dcCS35AccRid
      End Get
    End Property


    '**********************************************************
    Public ReadOnly Property CS70DaCN1Column() As System.Data.DataColumn
      Get
        Return dcCS70DaCN1
      End Get
    End Property


    '**********************************************************
    Public ReadOnly Property CS70DaCN2Column() As System.Data.DataColumn
      Get
        Return dcCS70DaCN2
      End Get
    End Property


    '**********************************************************
    Public ReadOnly Property CS70TotDiffColumn() As System.Data.DataColumn
      Get
        Return dcCS70TotDiff
      End Get
    End Property


    '**********************************************************
    Public ReadOnly Property CS70TotAgevAccColumn() As System.Data.DataColumn
      Get
        Return dcCS70TotAgevAcc
      End Get
    End Property


    '**********************************************************
    Public ReadOnly Property CS70TotFruitoColumn() As System.Data.DataColumn
      Get
        Return dcCS70TotFruito
      End Get
    End Property


    '**********************************************************
    Public ReadOnly Property CS70TotAgevColumn() As System.Data.DataColumn
      Get
        Return dcCS70TotAgev
      End Get
    End Property


    '**********************************************************
    Public ReadOnly Property CS70PerditeColumn() As System.Data.DataColumn
      Get
        Return dcCS70Perdite
      End Get
    End Property


    '**********************************************************
    Public ReadOnly Property NumSezCS19Column() As System.Data.DataColumn
      Get
        Return dcNumSezCS19
      End Get
    End Property


    '**********************************************************
    Public ReadOnly Property NumSezCS23CS24Column() As System.Data.DataColumn
      Get
        Return dcNumSezCS23CS24
      End Get
    End Property


    '**********************************************************
    Public ReadOnly Property NumSezCS25Column() As System.Data.DataColumn
      Get
        Return dcNumSezCS25
      End Get
    End Property


    '**********************************************************
    Public ReadOnly Property NumSezCS65Column() As System.Data.DataColumn
      Get
        Return dcNumSezCS65
      End Get
    End Property


    '**********************************************************
    Public ReadOnly Property ErroriContColumn() As System.Data.DataColumn
      Get
        Return dcErroriCont
      End Get
    End Property


    '**********************************************************
    Public ReadOnly Property MaggiorCredColumn() As System.Data.DataColumn
      Get
        Return dcMaggiorCred
      End Get
    End Property


    '**********************************************************
    Public ReadOnly Property NumSezIIIColumn() As System.Data.DataColumn
      Get
        Return dcNumSezIII
      End Get
    End Property


    '**********************************************************
    Public ReadOnly Property NumSezIVColumn() As System.Data.DataColumn
      Get
        Return dcNumSezIV
      End Get
    End Property


    '**********************************************************
    Public ReadOnly Property NumDichIntColumn() As System.Data.DataColumn
      Get
        Return dcNumDichInt
      End Get
    End Property


    '**********************************************************
    Public ReadOnly Property ForzaDatiColumn() As System.Data.DataColumn
      Get
        Return dcForzaDati
      End Get
    End Property


    '**********************************************************
    Public ReadOnly Property NumSezCS26Column() As System.Data.DataColumn
      Get
        Return dcNumSezCS26
      End Get
    End Property


    '**********************************************************
    Public ReadOnly Property CS29TotDetraibileColumn() As System.Data.DataColumn
      Get
        Return dcCS29TotDetraibile
      End Get
    End Property


    '**********************************************************
    Public ReadOnly Property CS86Column() As System.Data.DataColumn
      Get
        Return dcCS86
      End Get
    End Property


    '**********************************************************
    Public ReadOnly Property NumSezCS33Column() As System.Data.DataColumn
      Get
        Return dcNumSezCS33
      End Get
    End Property


    '**********************************************************
    Public ReadOnly Property CS33TotDetraibileColumn() As System.Data.DataColumn
      Get
        Return dcCS33TotDetraibile
      End Get
    End Property


    '**********************************************************
    Public ReadOnly Property Sys_NumArcColumn() As System.Data.DataColumn
      Get
        ' This column and the other two key columns decide whether Add_760_242Row succeeds or
        ' throws ConstraintException for a repeated key.
        Return dcSys_NumArc
      End Get
    End Property

    '**********************************************************
    Public ReadOnly Property Sys_IdentityColumn() As System.Data.DataColumn
      Get
        ' In a table built by InitClass, this column reports AutoIncrement True with seed 1 and
        ' step 1. After deserialization these settings come from the merged schema instead.
        Return dcSys_Identity
      End Get
    End Property

    '**********************************************************
    Public ReadOnly Property Sys_NumDicColumn() As System.Data.DataColumn
      Get
        Return dcSys_NumDic
      End Get
    End Property


    '**********************************************************
    Public ReadOnly Property Count() As Integer
      Get
        ' Counts every row in the collection, including rows marked Deleted whose deletion has not
        ' been accepted yet.
        Return Rows.Count
      End Get
    End Property

    '**********************************************************
    Public Default ReadOnly Property Item(ByVal index As Integer) As _760_242Row
      Get
        ' Throws IndexOutOfRangeException when index is outside 0 to Count - 1.
        Return CType(Rows(index), _760_242Row)
      End Get
    End Property
#End Region

#Region "Metodi"
    '**********************************************************
    Public Overrides Function Clone() As System.Data.DataTable
      ' The copy is created through the type's own constructor before the schema is copied into
      ' it, so the column fields are rebound by name to the copy's columns.
      Dim cln As _760_242DataTable = CType(MyBase.Clone(), _760_242DataTable)
      cln.InitVars()
      Return cln
    End Function

    '**********************************************************
    Public Function New_760_242Row() As _760_242Row
      ' The row is detached and belongs to no collection until it is passed to Add_760_242Row. The
      ' key columns and Sys_NumDic must be set before then.
      Return CType(NewRow(), _760_242Row)
    End Function


    '**********************************************************
    Public Sub Remove_760_242Row(ByVal row As _760_242Row)
      ' Rows.Remove drops the row outright instead of leaving it in the Deleted state. The removal
      ' is therefore not visible as a pending change to anything that reads row states.
      Rows.Remove(row)
    End Sub


    '**********************************************************
    Public Sub Add_760_242Row(ByVal row As _760_242Row)
      ' Constraints are checked here. A duplicate key, or a null in a key column or in Sys_NumDic,
      ' throws and the row is not added. A row already in a table cannot be added again.
      Rows.Add(row)
    End Sub


    '**********************************************************
    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
      ' Enumerates the rows in collection order. Each item is a DataRow and can be cast to
      ' _760_242Row.
      Return Rows.GetEnumerator()
    End Function


    '**********************************************************
    Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
      ' Every row this table creates goes through here. That is what makes the casts to
      ' _760_242Row in Item, New_760_242Row and FindByKey hold.
      Return New _760_242Row(builder)
    End Function


    '**********************************************************
    Protected Overrides Function GetRowType() As System.Type
      ' Must name the same class that NewRowFromBuilder builds.
      Return GetType(_760_242Row)
    End Function


    '**********************************************************
    Public Function FindByKey( _
      ByVal ChiavePadre As String, _
      ByVal ChiaveCustom As String, _
      ByVal Sys_NumArc As String) As _760_242Row

      ' Values must be given in constraint order: ChiavePadre, ChiaveCustom, Sys_NumArc. Returns
      ' Nothing when no row matches.
      Return CType(Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _760_242Row)
    End Function


#End Region

  End Class

  '**********************************************************
  <System.Diagnostics.DebuggerStepThrough()> _
  Public Class _760_242Row
    Inherits DataRowBase

#Region "Variabili Omodo"
    '**********************************************************
    Private dt760_242 As _760_242DataTable

#End Region

#Region "Costruttore"
    '**********************************************************
    Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
      ' The builder ties the row to its table. The base DataRow must be constructed from it before
      ' Me.Table can be read on the next line.
      MyBase.New(rb)
      ' The owning table is cached when the row is built. Every property then indexes the row with
      ' that table's column fields, which must belong to this same table or the indexer throws.
      dt760_242 = CType(Me.Table, _760_242DataTable)

    End Sub

#End Region

#Region "Proprieta"
    '**********************************************************
    Public Property FLAG() As String
      Get
        ' Each getter reads the raw cell through the DataRow indexer and passes it, with the
        ' column name, to a DataRowBase helper chosen by column type. That helper decides what
        ' DBNull becomes. On a Deleted row the indexer itself throws
        ' DeletedRowInaccessibleException before the helper runs.
        Return GetFieldString(Me(dt760_242.FLAGColumn), dt760_242.FLAGColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        ' No write happens in this class. Each setter hands the current cell, the new value and
        ' the column name to SetField, and the store is left to it. The column's own limit, here
        ' one character, still applies to whatever is stored.
        SetField(Me(dt760_242.FLAGColumn), Value, dt760_242.FLAGColumn.ColumnName)
      End Set
    End Property

    '**********************************************************
    Public Property DatVar() As String
      Get
        Return GetFieldString(Me(dt760_242.DatVarColumn), dt760_242.DatVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        ' The column type is String, so no format is checked on DatVar. Only its 6-character limit
        ' is enforced, by the column.
        SetField(Me(dt760_242.DatVarColumn), Value, dt760_242.DatVarColumn.ColumnName)
      End Set
    End Property

    '**********************************************************
    Public Property OraVar() As String
      Get
        Return GetFieldString(Me(dt760_242.OraVarColumn), dt760_242.OraVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_242.OraVarColumn), Value, dt760_242.OraVarColumn.ColumnName)
      End Set
    End Property

    '**********************************************************
    Public Property FlagEdit() As String
      Get
        Return GetFieldString(Me(dt760_242.FlagEditColumn), dt760_242.FlagEditColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_242.FlagEditColumn), Value, dt760_242.FlagEditColumn.ColumnName)
      End Set
    End Property

    '**********************************************************
    Public Property ChiavePadre() As String
      Get
        ' For a row found with FindByKey, this returns the key exactly as stored. It can differ in
        ' letter case from the value searched for, because key matching ignores case by default.
        Return GetFieldString(Me(dt760_242.ChiavePadreColumn), dt760_242.ChiavePadreColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        ' Constraints are enforced, so changing a key column on a row already in the table is
        ' checked at once. Giving it the same ChiavePadre, ChiaveCustom and Sys_NumArc as another
        ' row throws ConstraintException.
        SetField(Me(dt760_242.ChiavePadreColumn), Value, dt760_242.ChiavePadreColumn.ColumnName)
      End Set
    End Property

    '**********************************************************
    Public Property ChiaveCustom() As String
      Get
        Return GetFieldString(Me(dt760_242.ChiaveCustomColumn), dt760_242.ChiaveCustomColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        ' Key comparison follows the table's CaseSensitive setting, which is False unless changed.
        ' In a table built by InitClass, "ab" and "AB" therefore count as the same ChiaveCustom,
        ' both for the unique check and for FindByKey.
        SetField(Me(dt760_242.ChiaveCustomColumn), Value, dt760_242.ChiaveCustomColumn.ColumnName)
      End Set
    End Property

    '**********************************************************
    Public Property Calc_CS() As Int16
      Get
        ' Returns whatever Int16 is stored. That includes values the setter below would reject, if
        ' they were written through the column directly.
        Return GetFieldShort(Me(dt760_242.Calc_CSColumn), dt760_242.Calc_CSColumn.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        ' The allowed set is tested as a substring of "0|1", so only 0 and 1 pass: 1 is stored,
        ' while 2 or -1 is not. This holds only while every allowed value is one character long. A
        ' list holding a multi-digit value such as "0|10" would also let 1 through.
        If Not "0|1".Contains(Value.ToString) Then
          ' A rejected value raises no exception. A message box is shown, nothing is written, and
          ' the column keeps bridator previous value. A caller can only detect the rejection by reading
          ' the property back.
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_CS della tabella 760_242", Value.ToString))
        Else
          SetField(Me(dt760_242.Calc_CSColumn), Value, dt760_242.Calc_CSColumn.ColumnName)
        End If
      End Set
    End Property

    '**********************************************************
    Public Property CS1Flag() As Int16
      Get
        Return GetFieldShort(Me(dt760_242.CS1FlagColumn), dt760_242.CS1FlagColumn.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        ' Same substring test against "0|1|2". The values 0, 1 and 2 are stored; anything else,
        ' such as 3, shows the message and leaves the column unchanged.
        If Not "0|1|2".Contains(Value.ToString) Then
          ' MsgBox shows a modal message, so the setter does not return until the message is
          ' dismissed. With Value = 3, the text names 3 and the CS1Flag column.
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CS1Flag della tabella 760_242", Value.ToString))
        Else
          SetField(Me(dt760_242.CS1FlagColumn), Value, dt760_242.CS1FlagColumn.ColumnName)
        End If
      End Set
    End Property

    '**********************************************************
    Public Property CS1c1() As Int64
      Get
        ' The plain getter always passes False as the sign flag, while the overload below lets the
        ' caller pass bridator own. The Int16 columns have no such overload.
        Return GetFieldlong(Me(dt760_242.CS1c1Column), dt760_242.CS1c1Column.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        ' Unlike Calc_CS and CS1Flag, this setter has no range or sign check. Every Int64 value,
        ' negative ones included, is passed on to SetField unchanged.
        SetField(Me(dt760_242.CS1c1Column), Value, dt760_242.CS1c1Column.ColumnName)
      End Set
    End Property

    '**********************************************************
    Public ReadOnly Property CS1c1(ByVal bolNegative As Boolean) As Int64
      Get
        ' The flag is handed straight to GetFieldlong and is never read in this class. The
        ' overload is ReadOnly, so every write goes through the parameterless property.
        Return GetFieldlong(Me(dt760_242.CS1c1Column), dt760_242.CS1c1Column.ColumnName, bolNegative)
      End Get
    End Property

    '**********************************************************
    Public Property CS1c2DaCNM() As Int64
      Get
        Return GetFieldlong(Me(dt760_242.CS1c2DaCNMColumn), dt760_242.CS1c2DaCNMColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_242.CS1c2DaCNMColumn), Value, dt760_242.CS1c2DaCNMColumn.ColumnName)
      End Set
    End Property

    '**********************************************************
    Public ReadOnly Property CS1c2DaCNM(ByVal bolNegative As Boolean) As Int64
      Get
        ' VB picks the overload by its argument list. row.CS1c2DaCNM reads the cell with False,
        ' while row.CS1c2DaCNM(True) reads the same cell with True.
        Return GetFieldlong(Me(dt760_242.CS1c2DaCNMColumn), dt760_242.CS1c2DaCNMColumn.ColumnName, bolNegative)
      End Get
    End Property

    '**********************************************************
    Public Property CS1c2() As Int64
      Get
        Return GetFieldlong(Me(dt760_242.CS1c2Column), dt760_242.CS1c2Column.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_242.CS1c2Column), Value, dt760_242.CS1c2Column.ColumnName)
      End Set
    End Property

    '**********************************************************
    Public ReadOnly Property CS1c2(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_242.CS1c2Column), dt760_242.CS1c2Column.ColumnName, bolNegative)
      End Get
    End Property

    '**********************************************************
    Public Property CS1c3() As Int64
      Get
        Return GetFieldlong(Me(dt760_242.CS1c3Column), dt760_242.CS1c3Column.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_242.CS1c3Column), Value, dt760_242.CS1c3Column.ColumnName)
      End Set
    End Property

    '**********************************************************
    Public ReadOnly Property CS1c3(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_242.CS1c3Column), dt760_242.CS1c3Column.ColumnName, bolNegative)
      End Get
    End Property

    '**********************************************************
    Public Property CS1c4DaCNM() As Int64
      Get
        Return GetFieldlong(Me(dt760_242.CS1c4DaCNMColumn), dt760_242.CS1c4DaCNMColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_242.CS1c4DaCNMColumn), Value, dt760_242.CS1c4DaCNMColumn.ColumnName)
      End Set
    End Property

    '**********************************************************
    Public ReadOnly Property CS1c4DaCNM(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_242.CS1c4DaCNMColumn), dt760_242.CS1c4DaCNMColumn.ColumnName, bolNegative)
      End Get
    End Property

    '**********************************************************
    Public Property CS1c4() As Int64
      Get
        Return GetFieldlong(Me(dt760_242.CS1c4Column), dt760_242.CS1c4Column.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_242.CS1c4Column), Value, dt760_242.CS1c4Column.ColumnName)
      End Set
    End Property

    '**********************************************************
    Public ReadOnly Property CS1c4(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_242.CS1c4Column), dt760_242.CS1c4Column.ColumnName, bolNegative)
      End Get
    End Property

    '**********************************************************
    Public Property TotPerdLim() As Int64
      Get
        Return GetFieldlong(Me(dt760_242.TotPerdLimColumn), dt760_242.TotPerdLimColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_242.TotPerdLimColumn), Value, dt760_242.TotPerdLimColumn.ColumnName)
      End Set
    End Property

    '**********************************************************
    Public ReadOnly Property TotPerdLim(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_242.TotPerdLimColumn), dt760_242.TotPerdLimColumn.ColumnName, bolNegative)
      End Get
    End Property

    '**********************************************************
    Public Property TotPerdPiena() As Int64
      Get
        Return GetFieldlong(Me(dt760_242.TotPerdPienaColumn), dt760_242.TotPerdPienaColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_242.TotPerdPienaColumn), Value, dt760_242.TotPerdPienaColumn.ColumnName)
      End Set
    End Property

    '**********************************************************
    Public ReadOnly Property TotPerdPiena(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_242.TotPerdPienaColumn), dt760_242.TotPerdPienaColumn.ColumnName, bolNegative)
      End Get
    End Property

    '**********************************************************
    Public Property CS7PerdLim() As Int64
      Get
        Return GetFieldlong(Me(dt760_242.CS7PerdLimColumn), dt760_242.CS7PerdLimColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_242.CS7PerdLimColumn), Value, dt760_242.CS7PerdLimColumn.ColumnName)
      End Set
    End Property

    '**********************************************************
    Public ReadOnly Property CS7PerdLim(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_242.CS7PerdLimColumn), dt760_242.CS7PerdLimColumn.ColumnName, bolNegative)
      End Get
    End Property

    '**********************************************************
    Public Property CS7PerdPiena() As Int64
      Get
        Return GetFieldlong(Me(dt760_242.CS7PerdPienaColumn), dt760_242.CS7PerdPienaColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_242.CS7PerdPienaColumn), Value, dt760_242.CS7PerdPienaColumn.ColumnName)
      End Set
    End Property

    '**********************************************************
    Public ReadOnly Property CS7PerdPiena(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_242.CS7PerdPienaColumn), dt760_242.CS7PerdPienaColumn.ColumnName, bolNegative)
      End Get
    End Property

    '**********************************************************
    Public Property CS17() As Int64
      Get
        Return GetFieldlong(Me(dt760_242.CS17Column), dt760_242.CS17Column.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_242.CS17Column), Value, dt760_242.CS17Column.ColumnName)
      End Set
    End Property

    '**********************************************************
    Public ReadOnly Property CS17(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_242.CS17Column), dt760_242.CS17Column.ColumnName, bolNegative)
      End Get
    End Property

    '**********************************************************
    Public Property SezIV_TotCre() As Int64
      Get
        Return GetFieldlong(Me(dt760_242.SezIV_TotCreColumn), dt760_242.SezIV_TotCreColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_242.SezIV_TotCreColumn), Value, dt760_242.SezIV_TotCreColumn.ColumnName)
      End Set
    End Property

    '**********************************************************
    Public ReadOnly Property SezIV_TotCre(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_242.SezIV_TotCreColumn), dt760_242.SezIV_TotCreColumn.ColumnName, bolNegative)
      End Get
    End Property

    '**********************************************************
    Public Property SezIV_QuoAnn() As Int64
      Get
        Return GetFieldlong(Me(dt760_242.SezIV_QuoAnnColumn), dt760_242.SezIV_QuoAnnColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_242.SezIV_QuoAnnColumn), Value, dt760_242.SezIV_QuoAnnColumn.ColumnName)
      End Set
    End Property

    '**********************************************************
    Public ReadOnly Property SezIV_QuoAnn(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_242.SezIV_QuoAnnColumn), dt760_242.SezIV_QuoAnnColumn.ColumnName, bolNegative)
      End Get
    End Property

    '**********************************************************
    Public Property CS22TotDetraibile() As Int64
      Get
        ' CS22TotDetraibile, CS29TotDetraibile and CS33TotDetraibile are three separate columns,
        ' read and written on their own. Nothing in this class adds them up or compares them.
        Return GetFieldlong(Me(dt760_242.CS22TotDetraibileColumn), dt760_242.CS22TotDetraibileColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_242.CS22TotDetraibileColumn), Value, dt760_242.CS22TotDetraibileColumn.ColumnName)
      End Set
    End Property

    '**********************************************************
    Public ReadOnly Property CS22TotDetraibile(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_242.CS22TotDetraibileColumn), dt760_242.CS22TotDetraibileColumn.ColumnName, bolNegative)
      End Get
    End Property

    '**********************************************************
    Public Property CS35Reddcompl() As Int64
      Get
        Return GetFieldlong(Me(dt760_242.CS35ReddcomplColumn), dt760_242.CS35ReddcomplColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_242.CS35ReddcomplColumn), Value, dt760_242.CS35ReddcomplColumn.ColumnName)
      End Set
    End Property

    '**********************************************************
    Public ReadOnly Property CS35Reddcompl(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_242.CS35ReddcomplColumn), dt760_242.CS35ReddcomplColumn.ColumnName, bolNegative)
      End Get
    End Property

    '**********************************************************
    Public Property CS35ImpRid() As Int64
      Get
        Return GetFieldlong(Me(dt760_242.CS35ImpRidColumn), dt760_242.CS35ImpRidColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_242.CS35ImpRidColumn), Value, dt760_242.CS35ImpRidColumn.ColumnName)
      End Set
    End Property

    '**********************************************************
    Public ReadOnly Property CS35ImpRid(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_242.CS35ImpRidColumn), dt760_242.CS35ImpRidColumn.ColumnName, bolNegative)
      End Get
    End Property

    '**********************************************************
    Public Property CS35AccRid() As Int64
      Get
        Return GetFieldlong(Me(dt760_242.CS35AccRidColumn), dt760_242.CS35AccRidColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_242.CS35AccRidColumn), Value, dt760_242.CS35AccRidColumn.ColumnName)
      End Set
    End Property

    '**********************************************************
    Public ReadOnly Property CS35AccRid(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_242.CS35AccRidColumn), dt760_242.CS35AccRidColumn.ColumnName, bolNegative)
      End Get
    End Property

    '**********************************************************
    Public Property CS70DaCN1() As Int64
      Get
        Return GetFieldlong(Me(dt760_242.CS70DaCN1Column), dt760_242.CS70DaCN1Column.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_242.CS70DaCN1Column), Value, dt760_242.CS70DaCN1Column.ColumnName)
      End Set
    End Property

    '**********************************************************
    Public ReadOnly Property CS70DaCN1(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_242.CS70DaCN1Column), dt760_242.CS70DaCN1Column.ColumnName, bolNegative)
      End Get
    End Property

    '**********************************************************
    Public Property CS70DaCN2() As Int64
      Get
        Return GetFieldlong(Me(dt760_242.CS70DaCN2Column), dt760_242.CS70DaCN2Column.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_242.CS70DaCN2Column), Value, dt760_242.CS70DaCN2Column.ColumnName)
      End Set
    End Property

    '**********************************************************
    Public ReadOnly Property CS70DaCN2(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_242.CS70DaCN2Column), dt760_242.CS70DaCN2Column.ColumnName, bolNegative)
      End Get
    End Property

    '**********************************************************
    Public Property CS70TotDiff() As Int64
      Get
        Return GetFieldlong(Me(dt760_242.CS70TotDiffColumn), dt760_242.CS70TotDiffColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_242.CS70TotDiffColumn), Value, dt760_242.CS70TotDiffColumn.ColumnName)
      End Set
    End Property

    '**********************************************************
    Public ReadOnly Property CS70TotDiff(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_242.CS70TotDiffColumn), dt760_242.CS70TotDiffColumn.ColumnName, bolNegative)
      End Get
    End Property

    '**********************************************************
    Public Property CS70TotAgevAcc() As Int64
      Get
        Return GetFieldlong(Me(dt760_242.CS70TotAgevAccColumn), dt760_242.CS70TotAgevAccColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_242.CS70TotAgevAccColumn), Value, dt760_242.CS70TotAgevAccColumn.ColumnName)
      End Set
    End Property

    '**********************************************************
    Public ReadOnly Property CS70TotAgevAcc(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_242.CS70TotAgevAccColumn), dt760_242.CS70TotAgevAccColumn.ColumnName, bolNegative)
      End Get
    End Property

    '**********************************************************
    Public Property CS70TotFruito() As Int64
      Get
        Return GetFieldlong(Me(dt760_242.CS70TotFruitoColumn), dt760_242.CS70TotFruitoColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_242.CS70TotFruitoColumn), Value, dt760_242.CS70TotFruitoColumn.ColumnName)
      End Set
    End Property

    '**********************************************************
    Public ReadOnly Property CS70TotFruito(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_242.CS70TotFruitoColumn), dt760_242.CS70TotFruitoColumn.ColumnName, bolNegative)
      End Get
    End Property

    '**********************************************************
    Public Property CS70TotAgev() As Int64
      Get
        Return GetFieldlong(Me(dt760_242.CS70TotAgevColumn), dt760_242.CS70TotAgevColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_242.CS70TotAgevColumn), Value, dt760_242.CS70TotAgevColumn.ColumnName)
      End Set
    End Property

    '**********************************************************
    Public ReadOnly Property CS70TotAgev(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_242.CS70TotAgevColumn), dt760_242.CS70TotAgevColumn.ColumnName, bolNegative)
      End Get
    End Property

    '**********************************************************
    Public Property CS70Perdite() As Int64
      Get
        Return GetFieldlong(Me(dt760_242.CS70PerditeColumn), dt760_242.CS70PerditeColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_242.CS70PerditeColumn), Value, dt760_242.CS70PerditeColumn.ColumnName)
      End Set
    End Property

    '**********************************************************
    Public ReadOnly Property CS70Perdite(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_242.CS70PerditeColumn), dt760_242.CS70PerditeColumn.ColumnName, bolNegative)
      End Get
    End Property

    '**********************************************************
    Public Property NumSezCS19() As Int16
      Get
        Return GetFieldShort(Me(dt760_242.NumSezCS19Column), dt760_242.NumSezCS19Column.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        ' No range check is made here. Zero, negative values and the full Int16 range are all
        ' passed to SetField as given.
        SetField(Me(dt760_242.NumSezCS19Column), Value, dt760_242.NumSezCS19Column.ColumnName)
      End Set
    End Property

    '**********************************************************
    Public Property NumSezCS23CS24() As Int16
      Get
        Return GetFieldShort(Me(dt760_242.NumSezCS23CS24Column), dt760_242.NumSezCS23CS24Column.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        SetField(Me(dt760_242.NumSezCS23CS24Column), Value, dt760_242.NumSezCS23CS24Column.ColumnName)
      End Set
    End Property

    '**********************************************************
    Public Property NumSezCS25() As Int16
      Get
        Return GetFieldShort(Me(dt760_242.NumSezCS25Column), dt760_242.NumSezCS25Column.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        SetField(Me(dt760_242.NumSezCS25Column), Value, dt760_242.NumSezCS25Column.ColumnName)
      End Set
    End Property

    '**********************************************************
    Public Property NumSezCS65() As Int16
      Get
        Return GetFieldShort(Me(dt760_242.NumSezCS65Column), dt760_242.NumSezCS65Column.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        SetField(Me(dt760_242.NumSezCS65Column), Value, dt760_242.NumSezCS65Column.ColumnName)
      End Set
    End Property

    '**********************************************************
    Public Property ErroriCont() As Int64
      Get
        Return GetFieldlong(Me(dt760_242.ErroriContColumn), dt760_242.ErroriContColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_242.ErroriContColumn), Value, dt760_242.ErroriContColumn.ColumnName)
      End Set
    End Property

    '**********************************************************
    Public ReadOnly Property ErroriCont(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_242.ErroriContColumn), dt760_242.ErroriContColumn.ColumnName, bolNegative)
      End Get
    End Property

    '**********************************************************
    Public Property MaggiorCred() As Int64
      Get
        Return GetFieldlong(Me(dt760_242.MaggiorCredColumn), dt760_242.MaggiorCredColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_242.MaggiorCredColumn), Value, dt760_242.MaggiorCredColumn.ColumnName)
      End Set
    End Property

    '**********************************************************
    Public ReadOnly Property MaggiorCred(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_242.MaggiorCredColumn), dt760_242.MaggiorCredColumn.ColumnName, bolNegative)
      End Get
    End Property

    '**********************************************************
    Public Property NumSezIII() As Int16
      Get
        Return GetFieldShort(Me(dt760_242.NumSezIIIColumn), dt760_242.NumSezIIIColumn.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        SetField(Me(dt760_242.NumSezIIIColumn), Value, dt760_242.NumSezIIIColumn.ColumnName)
      End Set
    End Property

    '**********************************************************
    Public Property NumSezIV() As Int16
      Get
        Return GetFieldShort(Me(dt760_242.NumSezIVColumn), dt760_242.NumSezIVColumn.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        SetField(Me(dt760_242.NumSezIVColumn), Value, dt760_242.NumSezIVColumn.ColumnName)
      End Set
    End Property

    '**********************************************************
    Public Property NumDichInt() As Int16
      Get
        Return GetFieldShort(Me(dt760_242.NumDichIntColumn), dt760_242.NumDichIntColumn.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        SetField(Me(dt760_242.NumDichIntColumn), Value, dt760_242.NumDichIntColumn.ColumnName)
      End Set
    End Property

    '**********************************************************
    Public Property ForzaDati() As String
      Get
        Return GetFieldString(Me(dt760_242.ForzaDatiColumn), dt760_242.ForzaDatiColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        ' ForzaDati holds one character at most. A longer value such as "XY" exceeds MaxLength 1
        ' and is rejected by the column when stored.
        SetField(Me(dt760_242.ForzaDatiColumn), Value, dt760_242.ForzaDatiColumn.ColumnName)
      End Set
    End Property

    '**********************************************************
    Public Property NumSezCS26() As Int16
      Get
        Return GetFieldShort(Me(dt760_242.NumSezCS26Column), dt760_242.NumSezCS26Column.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        SetField(Me(dt760_242.NumSezCS26Column), Value, dt760_242.NumSezCS26Column.ColumnName)
      End Set
    End Property

    '**********************************************************
    Public Property CS29TotDetraibile() As Int64
      Get
        Return GetFieldlong(Me(dt760_242.CS29TotDetraibileColumn), dt760_242.CS29TotDetraibileColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_242.CS29TotDetraibileColumn), Value, dt760_242.CS29TotDetraibileColumn.ColumnName)
      End Set
    End Property

    '**********************************************************
    Public ReadOnly Property CS29TotDetraibile(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_242.CS29TotDetraibileColumn), dt760_242.CS29TotDetraibileColumn.ColumnName, bolNegative)
      End Get
    End Property

    '**********************************************************
    Public Property CS86() As Int64
      Get
        Return GetFieldlong(Me(dt760_242.CS86Column), dt760_242.CS86Column.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_242.CS86Column), Value, dt760_242.CS86Column.ColumnName)
      End Set
    End Property

    '**********************************************************
    Public ReadOnly Property CS86(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_242.CS86Column), dt760_242.CS86Column.ColumnName, bolNegative)
      End Get
    End Property

    '**********************************************************
    Public Property NumSezCS33() As Int16
      Get
        Return GetFieldShort(Me(dt760_242.NumSezCS33Column), dt760_242.NumSezCS33Column.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        SetField(Me(dt760_242.NumSezCS33Column), Value, dt760_242.NumSezCS33Column.ColumnName)
      End Set
    End Property

    '**********************************************************
    Public Property CS33TotDetraibile() As Int64
      Get
        Return GetFieldlong(Me(dt760_242.CS33TotDetraibileColumn), dt760_242.CS33TotDetraibileColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_242.CS33TotDetraibileColumn), Value, dt760_242.CS33TotDetraibileColumn.ColumnName)
      End Set
    End Property

    '**********************************************************
    Public ReadOnly Property CS33TotDetraibile(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_242.CS33TotDetraibileColumn), dt760_242.CS33TotDetraibileColumn.ColumnName, bolNegative)
      End Get
    End Property

    '**********************************************************
    Public Property Sys_NumArc() As String
      Get
        Return GetFieldString(Me(dt760_242.Sys_NumArcColumn), dt760_242.Sys_NumArcColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        ' Third part of the key. A value such as "1234" exceeds its MaxLength of 3. On a row
        ' already in the table, a change that repeats another row's full key throws, as for
        ' ChiavePadre.
        SetField(Me(dt760_242.Sys_NumArcColumn), Value, dt760_242.Sys_NumArcColumn.ColumnName)
      End Set
    End Property

    '**********************************************************
    Public Property Sys_Identity() As Int32
      Get
        ' On a row from New_760_242Row, this already returns the number AutoIncrement assigned
        ' when the row was created. A row created and then never added still uses up its number,
        ' so the numbers in the table can have gaps.
        Return GetFieldInt(Me(dt760_242.Sys_IdentityColumn), dt760_242.Sys_IdentityColumn.ColumnName)
      End Get
      Set(ByVal Value As Int32)
        ' An explicit value replaces the generated one. The Int32 parameter cannot itself be
        ' DBNull, so this setter cannot hand the column a null of its own.
        SetField(Me(dt760_242.Sys_IdentityColumn), Value, dt760_242.Sys_IdentityColumn.ColumnName)
      End Set
    End Property

    '**********************************************************
    Public Property Sys_NumDic() As Int32
      Get
        ' On a detached row from New_760_242Row, this cell is DBNull until set. The column has
        ' neither a default value nor AutoIncrement.
        Return GetFieldInt(Me(dt760_242.Sys_NumDicColumn), dt760_242.Sys_NumDicColumn.ColumnName)
      End Get
      Set(ByVal Value As Int32)
        ' Assigning on a detached row is not checked against the null rule. The check happens when
        ' the row is added, or at the moment of assignment if the row is already in the table.
        SetField(Me(dt760_242.Sys_NumDicColumn), Value, dt760_242.Sys_NumDicColumn.ColumnName)
      End Set
    End Property


#End Region


  End Class

End Class
