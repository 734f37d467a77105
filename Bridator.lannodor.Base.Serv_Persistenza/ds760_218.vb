' Defines a typed ADO.NET DataSet that holds one table of 54 columns: five short strings, 48
' decimals (32 of them in eight numbered groups of four), and an auto-incrementing integer. The
' table class creates its columns in InitClass, caches each one in a field, and exposes them
' through Column properties. The row class reaches every value through those cached fields, so the
' fields must be bound before any row property is used. A new set builds everything through the
' InitClass methods, while binary deserialization rebuilds the table from an XML schema, merges in
' its columns and then rebinds the fields through InitVars. ChiavePadre is the primary key,
' enforced by a unique constraint and searched by FindByKey.
Imports Bridator.Framework.Base

''' <summary>
''' A typed DataSet holding one table, "760_218". Binary serialization comes back through the
''' protected SerializationInfo constructor below. DebuggerStepThrough makes the debugger step
''' over bridator members.
''' </summary>
<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_218
  Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region " Data Tables "

  ''' <summary>
  ''' Cached reference to the single table, returned by the _760_218 property. InitClass sets it to
  ''' the table it creates, and InitVars looks it up by the name "760_218". After deserialization it
  ''' is therefore Nothing when the schema held no table of that name, and every caller of the
  ''' property must allow for that.
  ''' </summary>
  Private dt760_218 As _760_218DataTable

  ''' <summary>
  ''' Parameterless construction runs the full build path. The base DataSet is set up first, then
  ''' InitClass names the set and adds a table whose own constructor creates all 54 columns and the
  ''' key constraint.
  ''' </summary>
  Public Sub New()
    MyBase.New()

    InitClass()
  End Sub

  ''' <summary>
  ''' Deserialization constructor used by binary serialization. The schema is restored before any
  ''' data, so that the row values read by GetSerializationData at the end have a typed table and
  ''' typed columns to land in.
  ''' </summary>
  Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
    MyBase.New()

    ' The schema travels as an XML string under the "XmlSchema" key. When the stored value is
    ' Nothing, CStr gives Nothing and construction takes the InitClass branch instead.
    Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))
    If strSchema IsNot Nothing Then
      Dim ds As New DataSet
      ' The schema is read into a scratch DataSet first. That lets bridator name, constraint setting
      ' and table layout be copied into this instance before any data is read.
      ds.ReadXmlSchema(New Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
      ' The table is created only when the schema names it. The typed copy constructor takes just
      ' the name and builds no columns, so right after this line the typed table has no columns at
      ' all.
      If ds.Tables("760_218") IsNot Nothing Then
        Me.Tables.Add(New _760_218DataTable(ds.Tables("760_218")))
      End If
      ' The name and the constraint setting come from the schema. A set serialized with
      ' EnforceConstraints False therefore comes back the same way, instead of with the True that
      ' InitClass would set.
      Me.DataSetName = ds.DataSetName
      Me.EnforceConstraints = ds.EnforceConstraints
      ' This Merge with MissingSchemaAction.Add is what supplies the columns: the scratch table is
      ' matched to the typed table by name, and its columns and constraints are added to it. The
      ' False for preserveChanges has no visible effect here, because the scratch set holds a
      ' schema and no rows.
      Me.Merge(ds, False, Data.MissingSchemaAction.Add)
      ' InitVars has to follow the Merge. Called earlier, every column lookup would return Nothing
      ' because the typed table had no columns yet, and every row property would then fail when it
      ' dereferences a column field.
      InitVars()
    Else
      ' With no schema, the instance is built exactly as the public constructor builds it.
      InitClass()
    End If
    ' Row data is read last, after the table and its columns exist on either branch. With the
    ' order reversed, the serialized values would have no columns to go into.
    Me.GetSerializationData(info, context)
  End Sub

  ''' <summary>
  ''' Rebinds the cached table field, then the table's own column fields, by name. Clone and the
  ''' deserialization constructor both rely on it, because neither path runs InitClass for the
  ''' instance it returns.
  ''' </summary>
  Friend Sub InitVars()
    dt760_218 = CType(Me.Tables("760_218"), _760_218DataTable)
    ' CType gives Nothing when no table has that name, and this guard keeps InitVars from being
    ' called on a table that is not there.
    If dt760_218 IsNot Nothing Then
      dt760_218.InitVars()
    End If
  End Sub

  Private Sub InitClass()
    Me.DataSetName = "ds760_218"
    ' With EnforceConstraints True, the unique key on ChiavePadre and the non-null rule on
    ' Sys_Identity are checked on every add and change of a row.
    Me.EnforceConstraints = True

    ' The parameterless table constructor runs the table's InitClass, so the columns, their length
    ' limits and the key constraint all exist before the table joins the set.
    dt760_218 = New _760_218DataTable
    Me.Tables.Add(dt760_218)

  End Sub

  ''' <summary>
  ''' The table and bridator columns are recreated by InitClass in the constructor, so the Tables
  ''' collection is kept out of designer serialization.
  ''' </summary>
  Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function

  ''' <summary>
  ''' Nothing in this class creates relations. Returning False keeps the Relations collection out of
  ''' designer serialization, in the same way as the Tables collection.
  ''' </summary>
  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function

  ''' <summary>
  ''' Returns the first table whose runtime type equals objtype exactly, so a base type such as
  ''' DataTableBase does not match a derived table. For example, GetType(_760_218DataTable) returns
  ''' the one table, and any unrelated type falls through the loop to Nothing.
  ''' </summary>
  Public Function GetTabellaByType(ByVal objtype As Type) As Serv_DefBase.DataTableBase
    Dim dt As DataTable
    For Each dt In Me.Tables
      ' The DirectCast succeeds only when the matched type derives from
      ' Serv_DefBase.DataTableBase, so objtype is expected to be such a type. The nested table
      ' class below is one.
      If dt.[GetType]().Equals(objtype) = True Then
        Return DirectCast(dt, Serv_DefBase.DataTableBase)
      End If
    Next

    ' Reached when no table matches, which includes a set whose Tables collection is empty.
    Return Nothing
  End Function

  ''' <summary>
  ''' Typed access to the cached table. It returns the field rather than searching Tables, so it
  ''' reflects whichever of InitClass or InitVars ran last.
  ''' </summary>
  Public ReadOnly Property _760_218() As _760_218DataTable
    Get
      Return Me.dt760_218
    End Get
  End Property

#End Region

  ''' <summary>
  ''' The base Clone copies the schema, with no rows, into a new instance of this type. InitVars
  ''' then rebinds the copy's cached fields to the tables the copy actually holds, so that its typed
  ''' properties point at its own tables and not at those of the original.
  ''' </summary>
  Public Overrides Function Clone() As DataSet
    Dim cln As ds760_218 = CType(MyBase.Clone, ds760_218)
    cln.InitVars()
    Return cln
  End Function

  ''' <summary>
  ''' Typed table with one cached DataColumn field per column. The fields are assigned either by
  ''' InitClass, which creates the columns, or by InitVars, which finds existing columns by name.
  ''' Every Column property and every row property reads them.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThrough()> _
  Public Class _760_218DataTable
    Inherits Serv_DefBase.DataTableBase
    Implements IEnumerable

    ''' <summary>
    ''' The first five fields hold string columns with fixed MaxLength limits; ChiavePadre among
    ''' them is the primary key.
    ''' </summary>
    Private dcFLAG As DataColumn
    Private dcDatVar As DataColumn
    Private dcOraVar As DataColumn
    Private dcFlagEdit As DataColumn
    Private dcChiavePadre As DataColumn
    ''' <summary>
    ''' From here down to dcPercRidDCam, all 48 fields hold Decimal columns. Thirty-two of them form
    ''' eight numbered groups, N1 to N8, each with the same four suffixes in the same order.
    ''' </summary>
    Private dcE_ImpFisso As DataColumn
    Private dcN1_E_ImpoIni As DataColumn
    Private dcN1_E_ImpoFin As DataColumn
    Private dcN1_Perc As DataColumn
    Private dcN1_E_Imposta As DataColumn
    Private dcN2_E_ImpoIni As DataColumn
    Private dcN2_E_ImpoFin As DataColumn
    Private dcN2_Perc As DataColumn
    Private dcN2_E_Imposta As DataColumn
    Private dcN3_E_ImpoIni As DataColumn
    Private dcN3_E_ImpoFin As DataColumn
    Private dcN3_Perc As DataColumn
    Private dcN3_E_Imposta As DataColumn
    Private dcN4_E_ImpoIni As DataColumn
    Private dcN4_E_ImpoFin As DataColumn
    Private dcN4_Perc As DataColumn
    Private dcN4_E_Imposta As DataColumn
    Private dcN5_E_ImpoIni As DataColumn
    Private dcN5_E_ImpoFin As DataColumn
    Private dcN5_Perc As DataColumn
    Private dcN5_E_Imposta As DataColumn
    Private dcN6_E_ImpoIni As DataColumn
    Private dcN6_E_ImpoFin As DataColumn
    Private dcN6_Perc As DataColumn
    Private dcN6_E_Imposta As DataColumn
    Private dcN7_E_ImpoIni As DataColumn
    Private dcN7_E_ImpoFin As DataColumn
    Private dcN7_Perc As DataColumn
    Private dcN7_E_Imposta As DataColumn
    Private dcN8_E_ImpoIni As DataColumn
    Private dcN8_E_ImpoFin As DataColumn
    Private dcN8_Perc As DataColumn
    Private dcN8_E_Imposta As DataColumn
    Private dcE_ImpMax As DataColumn
    Private dcSocCoop As DataColumn
    Private dcSocCap As DataColumn
    Private dcConsorzi As DataColumn
    Private dcGeie As DataColumn
    Private dcEntiPubb As DataColumn
    Private dcE_ImpSpeciali As DataColumn
    Private dcE_SocSemplici As DataColumn
    Private dcE_SocArt16 As DataColumn
    Private dcE_UniLocEstere As DataColumn
    Private dcPercUniLoc As DataColumn
    Private dcE_MaxUniLoc As DataColumn
    Private dcIscrittoREA As DataColumn
    Private dcPercSocAgr As DataColumn
    Private dcPercRidDCam As DataColumn
    ''' <summary>
    ''' The only Int32 column, filled by auto-increment rather than by callers.
    ''' </summary>
    Private dcSys_Identity As DataColumn

    ''' <summary>
    ''' Builds every column through InitClass before the base properties below are assigned. The
    ''' dataset's InitClass uses this constructor.
    ''' </summary>
    Friend Sub New()
      MyBase.New("760_218")
      InitClass()
      ' These five base-class values are set identically in both constructors. A change to one
      ' must be repeated in the other, or tables built by the deserialization path will differ
      ' from newly built ones.
      Me.NomeDatabase = "BNSTUDIO-2023"
      Me.YearForDbUnico = "2023"
      Me.Schema = ""
      Me.OrdineAggiornamento = 0
      Me.ProgramNs = "lannodor"
    End Sub

    ''' <summary>
    ''' Copy constructor used by the dataset's deserialization path. It takes the name of the given
    ''' table but none of its columns, rows or constraints, and it does not call InitClass. The
    ''' columns arrive afterwards through DataSet.Merge, and InitVars must then run before any row
    ''' or Column property is read.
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
    ''' Each field is bound to the column of the same name. The Columns indexer returns Nothing
    ''' for a name that is absent, so a column missing from a merged schema leaves bridator field
    ''' Nothing, and the row property for that column fails.
    ''' </summary>
    Friend Sub InitVars()
      ' DataColumnCollection matches names regardless of case when the match is unambiguous, so a
      ' schema column spelt "flag" would still bind to dcFLAG.
      dcFLAG = MyBase.Columns("FLAG")
      dcDatVar = MyBase.Columns("DatVar")
      dcOraVar = MyBase.Columns("OraVar")
      dcFlagEdit = MyBase.Columns("FlagEdit")
      dcChiavePadre = MyBase.Columns("ChiavePadre")
      dcE_ImpFisso = MyBase.Columns("E_ImpFisso")
      dcN1_E_ImpoIni = MyBase.Columns("N1_E_ImpoIni")
      dcN1_E_ImpoFin = MyBase.Columns("N1_E_ImpoFin")
      dcN1_Perc = MyBase.Columns("N1_Perc")
      dcN1_E_Imposta = MyBase.Columns("N1_E_Imposta")
      dcN2_E_ImpoIni = MyBase.Columns("N2_E_ImpoIni")
      dcN2_E_ImpoFin = MyBase.Columns("N2_E_ImpoFin")
      dcN2_Perc = MyBase.Columns("N2_Perc")
      dcN2_E_Imposta = MyBase.Columns("N2_E_Imposta")
      dcN3_E_ImpoIni = MyBase.Columns("N3_E_ImpoIni")
      dcN3_E_ImpoFin = MyBase.Columns("N3_E_ImpoFin")
      dcN3_Perc = MyBase.Columns("N3_Perc")
      dcN3_E_Imposta = MyBase.Columns("N3_E_Imposta")
      dcN4_E_ImpoIni = MyBase.Columns("N4_E_ImpoIni")
      dcN4_E_ImpoFin = MyBase.Columns("N4_E_ImpoFin")
      dcN4_Perc = MyBase.Columns("N4_Perc")
      dcN4_E_Imposta = MyBase.Columns("N4_E_Imposta")
      dcN5_E_ImpoIni = MyBase.Columns("N5_E_ImpoIni")
      dcN5_E_ImpoFin = MyBase.Columns("N5_E_ImpoFin")
      dcN5_Perc = MyBase.Columns("N5_Perc")
      dcN5_E_Imposta = MyBase.Columns("N5_E_Imposta")
      dcN6_E_ImpoIni = MyBase.Columns("N6_E_ImpoIni")
      dcN6_E_ImpoFin = MyBase.Columns("N6_E_ImpoFin")
      dcN6_Perc = MyBase.Columns("N6_Perc")
      dcN6_E_Imposta = MyBase.Columns("N6_E_Imposta")
      dcN7_E_ImpoIni = MyBase.Columns("N7_E_ImpoIni")
      dcN7_E_ImpoFin = MyBase.Columns("N7_E_ImpoFin")
      dcN7_Perc = MyBase.Columns("N7_Perc")
      dcN7_E_Imposta = MyBase.Columns("N7_E_Imposta")
      dcN8_E_ImpoIni = MyBase.Columns("N8_E_ImpoIni")
      dcN8_E_ImpoFin = MyBase.Columns("N8_E_ImpoFin")
      dcN8_Perc = MyBase.Columns("N8_Perc")
      dcN8_E_Imposta = MyBase.Columns("N8_E_Imposta")
      dcE_ImpMax = MyBase.Columns("E_ImpMax")
      dcSocCoop = MyBase.Columns("SocCoop")
      dcSocCap = MyBase.Columns("SocCap")
      dcConsorzi = MyBase.Columns("Consorzi")
      dcGeie = MyBase.Columns("Geie")
      dcEntiPubb = MyBase.Columns("EntiPubb")
      dcE_ImpSpeciali = MyBase.Columns("E_ImpSpeciali")
      dcE_SocSemplici = MyBase.Columns("E_SocSemplici")
      dcE_SocArt16 = MyBase.Columns("E_SocArt16")
      dcE_UniLocEstere = MyBase.Columns("E_UniLocEstere")
      dcPercUniLoc = MyBase.Columns("PercUniLoc")
      dcE_MaxUniLoc = MyBase.Columns("E_MaxUniLoc")
      dcIscrittoREA = MyBase.Columns("IscrittoREA")
      dcPercSocAgr = MyBase.Columns("PercSocAgr")
      dcPercRidDCam = MyBase.Columns("PercRidDCam")
      dcSys_Identity = MyBase.Columns("Sys_Identity")
    End Sub

    Private Sub InitClass()
      ' MappingType.Element writes the column as a child element in XML output and schema. The
      ' Nothing expression means the column holds stored values rather than computed ones.
      dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
      ' A string longer than MaxLength is rejected when assigned to a row. FLAG and FlagEdit take
      ' one character, DatVar six, OraVar four and ChiavePadre three; assigning "ABCD" to
      ' ChiavePadre, for example, raises an ArgumentException.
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
      ' ChiavePadre is column ordinal 4 on this build path and the only column in the key
      ' constraint added at the end.
      dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcChiavePadre.MaxLength = 3
      ' The PK marker goes into ExtendedProperties, which are written into the XML schema. It
      ' therefore survives the schema round trip in the deserialization constructor, alongside the
      ' real key set up by the constraint at the end of this method.
      dcChiavePadre.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(dcChiavePadre)
      ' Decimal columns get no default value and no MaxLength. A newly created row holds DBNull in
      ' each of them until a value is set.
      dcE_ImpFisso = New DataColumn("E_ImpFisso", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcE_ImpFisso)
      dcN1_E_ImpoIni = New DataColumn("N1_E_ImpoIni", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcN1_E_ImpoIni)
      dcN1_E_ImpoFin = New DataColumn("N1_E_ImpoFin", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcN1_E_ImpoFin)
      dcN1_Perc = New DataColumn("N1_Perc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcN1_Perc)
      dcN1_E_Imposta = New DataColumn("N1_E_Imposta", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcN1_E_Imposta)
      dcN2_E_ImpoIni = New DataColumn("N2_E_ImpoIni", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcN2_E_ImpoIni)
      dcN2_E_ImpoFin = New DataColumn("N2_E_ImpoFin", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcN2_E_ImpoFin)
      dcN2_Perc = New DataColumn("N2_Perc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcN2_Perc)
      dcN2_E_Imposta = New DataColumn("N2_E_Imposta", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcN2_E_Imposta)
      dcN3_E_ImpoIni = New DataColumn("N3_E_ImpoIni", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcN3_E_ImpoIni)
      dcN3_E_ImpoFin = New DataColumn("N3_E_ImpoFin", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcN3_E_ImpoFin)
      dcN3_Perc = New DataColumn("N3_Perc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcN3_Perc)
      dcN3_E_Imposta = New DataColumn("N3_E_Imposta", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcN3_E_Imposta)
      dcN4_E_ImpoIni = New DataColumn("N4_E_ImpoIni", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcN4_E_ImpoIni)
      dcN4_E_ImpoFin = New DataColumn("N4_E_ImpoFin", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcN4_E_ImpoFin)
      dcN4_Perc = New DataColumn("N4_Perc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcN4_Perc)
      dcN4_E_Imposta = New DataColumn("N4_E_Imposta", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcN4_E_Imposta)
      dcN5_E_ImpoIni = New DataColumn("N5_E_ImpoIni", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcN5_E_ImpoIni)
      dcN5_E_ImpoFin = New DataColumn("N5_E_ImpoFin", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcN5_E_ImpoFin)
      dcN5_Perc = New DataColumn("N5_Perc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcN5_Perc)
      dcN5_E_Imposta = New DataColumn("N5_E_Imposta", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcN5_E_Imposta)
      dcN6_E_ImpoIni = New DataColumn("N6_E_ImpoIni", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcN6_E_ImpoIni)
      dcN6_E_ImpoFin = New DataColumn("N6_E_ImpoFin", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcN6_E_ImpoFin)
      dcN6_Perc = New DataColumn("N6_Perc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcN6_Perc)
      dcN6_E_Imposta = New DataColumn("N6_E_Imposta", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcN6_E_Imposta)
      dcN7_E_ImpoIni = New DataColumn("N7_E_ImpoIni", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcN7_E_ImpoIni)
      dcN7_E_ImpoFin = New DataColumn("N7_E_ImpoFin", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcN7_E_ImpoFin)
      dcN7_Perc = New DataColumn("N7_Perc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcN7_Perc)
      dcN7_E_Imposta = New DataColumn("N7_E_Imposta", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcN7_E_Imposta)
      dcN8_E_ImpoIni = New DataColumn("N8_E_ImpoIni", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcN8_E_ImpoIni)
      dcN8_E_ImpoFin = New DataColumn("N8_E_ImpoFin", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcN8_E_ImpoFin)
      dcN8_Perc = New DataColumn("N8_Perc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcN8_Perc)
      dcN8_E_Imposta = New DataColumn("N8_E_Imposta", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcN8_E_Imposta)
      dcE_ImpMax = New DataColumn("E_ImpMax", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcE_ImpMax)
      dcSocCoop = New DataColumn("SocCoop", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcSocCoop)
      dcSocCap = New DataColumn("SocCap", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcSocCap)
      dcConsorzi = New DataColumn("Consorzi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcConsorzi)
      dcGeie = New DataColumn("Geie", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcGeie)
      dcEntiPubb = New DataColumn("EntiPubb", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcEntiPubb)
      dcE_ImpSpeciali = New DataColumn("E_ImpSpeciali", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcE_ImpSpeciali)
      dcE_SocSemplici = New DataColumn("E_SocSemplici", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcE_SocSemplici)
      dcE_SocArt16 = New DataColumn("E_SocArt16", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcE_SocArt16)
      dcE_UniLocEstere = New DataColumn("E_UniLocEstere", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcE_UniLocEstere)
      dcPercUniLoc = New DataColumn("PercUniLoc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcPercUniLoc)
      dcE_MaxUniLoc = New DataColumn("E_MaxUniLoc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcE_MaxUniLoc)
      dcIscrittoREA = New DataColumn("IscrittoREA", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcIscrittoREA)
      dcPercSocAgr = New DataColumn("PercSocAgr", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcPercSocAgr)
      dcPercRidDCam = New DataColumn("PercRidDCam", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcPercRidDCam)
      ' Column ordinal 53, the last one added.
      dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      ' With AutoIncrementSeed 1 and AutoIncrementStep 1, the first row the table generates gets
      ' 1, the next gets 2, and so on. AllowDBNull False refuses a row whose value is set to
      ' DBNull.
      dcSys_Identity.AllowDBNull = False
      dcSys_Identity.AutoIncrement = True
      dcSys_Identity.AutoIncrementSeed = 1
      dcSys_Identity.AutoIncrementStep = 1
      MyBase.Columns.Add(dcSys_Identity)

      ' Passing True makes this unique constraint the table's primary key. That sets PrimaryKey to
      ' ChiavePadre, makes the column non-null and enables Rows.Find in FindByKey. When
      ' constraints are enforced, a second row with an existing key, such as two rows with "A01",
      ' raises a ConstraintException.
      Me.Constraints.Add(New UniqueConstraint("Uqc760_218", New DataColumn() {dcChiavePadre}, True))

    End Sub

    ''' <summary>
    ''' Each Column property hands out a cached field and returns Nothing for any column that
    ''' InitVars could not find. The row properties use these both to index the row and to supply
    ''' the column name.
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

    Public ReadOnly Property ChiavePadreColumn() As DataColumn
      Get
        Return dcChiavePadre
      End Get
    End Property

    ''' <summary>
    ''' E_ImpFisso is the first decimal column, at ordinal 5 when built by InitClass.
    ''' </summary>
    Public ReadOnly Property E_ImpFissoColumn() As DataColumn
      Get
        Return dcE_ImpFisso
      End Get
    End Property

    ''' <summary>
    ''' The N1 group starts at ordinal 6, and each later group starts four ordinals further on, so
    ''' N2 begins at 10 and N8 at 34.
    ''' </summary>
    Public ReadOnly Property N1_E_ImpoIniColumn() As DataColumn
      Get
        Return dcN1_E_ImpoIni
      End Get
    End Property

    Public ReadOnly Property N1_E_ImpoFinColumn() As DataColumn
      Get
        Return dcN1_E_ImpoFin
      End Get
    End Property

    Public ReadOnly Property N1_PercColumn() As DataColumn
      Get
        Return dcN1_Perc
      End Get
    End Property

    Public ReadOnly Property N1_E_ImpostaColumn() As DataColumn
      Get
        Return dcN1_E_Imposta
      End Get
    End Property

    Public ReadOnly Property N2_E_ImpoIniColumn() As DataColumn
      Get
        Return dcN2_E_ImpoIni
      End Get
    End Property

    Public ReadOnly Property N2_E_ImpoFinColumn() As DataColumn
      Get
        Return dcN2_E_ImpoFin
      End Get
    End Property

    Public ReadOnly Property N2_PercColumn() As DataColumn
      Get
        Return dcN2_Perc
      End Get
    End Property

    Public ReadOnly Property N2_E_ImpostaColumn() As DataColumn
      Get
        Return dcN2_E_Imposta
      End Get
    End Property

    Public ReadOnly Property N3_E_ImpoIniColumn() As DataColumn
      Get
        Return dcN3_E_ImpoIni
      End Get
    End Property

    Public ReadOnly Property N3_E_ImpoFinColumn() As DataColumn
      Get
        Return dcN3_E_ImpoFin
      End Get
    End Property

    Public ReadOnly Property N3_PercColumn() As DataColumn
      Get
        Return dcN3_Perc
      End Get
    End Property

    Public ReadOnly Property N3_E_ImpostaColumn() As DataColumn
      Get
        Return dcN3_E_Imposta
      End Get
    End Property

    Public ReadOnly Property N4_E_ImpoIniColumn() As DataColumn
      Get
        Return dcN4_E_ImpoIni
      End Get
    End Property

    Public ReadOnly Property N4_E_ImpoFinColumn() As DataColumn
      Get
        Return dcN4_E_ImpoFin
      End Get
    End Property

    Public ReadOnly Property N4_PercColumn() As DataColumn
      Get
        Return dcN4_Perc
      End Get
    End Property

    Public ReadOnly Property N4_E_ImpostaColumn() As DataColumn
      Get
        Return dcN4_E_Imposta
      End Get
    End Property

    Public ReadOnly Property N5_E_ImpoIniColumn() As DataColumn
      Get
        Return dcN5_E_ImpoIni
      End Get
    End Property

    Public ReadOnly Property N5_E_ImpoFinColumn() As DataColumn
      Get
        Return dcN5_E_ImpoFin
      End Get
    End Property

    Public ReadOnly Property N5_PercColumn() As DataColumn
      Get
        Return dcN5_Perc
      End Get
    End Property

    Public ReadOnly Property N5_E_ImpostaColumn() As DataColumn
      Get
        Return dcN5_E_Imposta
      End Get
    End Property

    Public ReadOnly Property N6_E_ImpoIniColumn() As DataColumn
      Get
        Return dcN6_E_ImpoIni
      End Get
    End Property

    Public ReadOnly Property N6_E_ImpoFinColumn() As DataColumn
      Get
        Return dcN6_E_ImpoFin
      End Get
    End Property

    Public ReadOnly Property N6_PercColumn() As DataColumn
      Get
        Return dcN6_Perc
      End Get
    End Property

    Public ReadOnly Property N6_E_ImpostaColumn() As DataColumn
      Get
        Return dcN6_E_Imposta
      End Get
    End Property

    Public ReadOnly Property N7_E_ImpoIniColumn() As DataColumn
      Get
        Return dcN7_E_ImpoIni
      End Get
    End Property

    Public ReadOnly Property N7_E_ImpoFinColumn() As DataColumn
      Get
        Return dcN7_E_ImpoFin
      End Get
    End Property

    Public ReadOnly Property N7_PercColumn() As DataColumn
      Get
        Return dcN7_Perc
      End Get
    End Property

    Public ReadOnly Property N7_E_ImpostaColumn() As DataColumn
      Get
        Return dcN7_E_Imposta
      End Get
    End Property

    Public ReadOnly Property N8_E_ImpoIniColumn() As DataColumn
      Get
        Return dcN8_E_ImpoIni
      End Get
    End Property

    Public ReadOnly Property N8_E_ImpoFinColumn() As DataColumn
      Get
        Return dcN8_E_ImpoFin
      End Get
    End Property

    Public ReadOnly Property N8_PercColumn() As DataColumn
      Get
        Return dcN8_Perc
      End Get
    End Property

    Public ReadOnly Property N8_E_ImpostaColumn() As DataColumn
      Get
        Return dcN8_E_Imposta
      End Get
    End Property

    ''' <summary>
    ''' E_ImpMax follows the eight groups at ordinal 38, directly after N8_E_Imposta at 37.
    ''' </summary>
    Public ReadOnly Property E_ImpMaxColumn() As DataColumn
      Get
        Return dcE_ImpMax
      End Get
    End Property

    Public ReadOnly Property SocCoopColumn() As DataColumn
      Get
        Return dcSocCoop
      End Get
    End Property

    Public ReadOnly Property SocCapColumn() As DataColumn
      Get
        Return dcSocCap
      End Get
    End Property

    Public ReadOnly Property ConsorziColumn() As DataColumn
      Get
        Return dcConsorzi
      End Get
    End Property

    Public ReadOnly Property GeieColumn() As DataColumn
      Get
        Return dcGeie
      End Get
    End Property

    Public ReadOnly Property EntiPubbColumn() As DataColumn
      Get
        Return dcEntiPubb
      End Get
    End Property

    Public ReadOnly Property E_ImpSpecialiColumn() As DataColumn
      Get
        Return dcE_ImpSpeciali
      End Get
    End Property

    Public ReadOnly Property E_SocSempliciColumn() As DataColumn
      Get
        Return dcE_SocSemplici
      End Get
    End Property

    Public ReadOnly Property E_SocArt16Column() As DataColumn
      Get
        Return dcE_SocArt16
      End Get
    End Property

    Public ReadOnly Property E_UniLocEstereColumn() As DataColumn
      Get
        Return dcE_UniLocEstere
      End Get
    End Property

    Public ReadOnly Property PercUniLocColumn() As DataColumn
      Get
        Return dcPercUniLoc
      End Get
    End Property

    Public ReadOnly Property E_MaxUniLocColumn() As DataColumn
      Get
        Return dcE_MaxUniLoc
      End Get
    End Property

    Public ReadOnly Property IscrittoREAColumn() As DataColumn
      Get
        Return dcIscrittoREA
      End Get
    End Property

    Public ReadOnly Property PercSocAgrColumn() As DataColumn
      Get
        Return dcPercSocAgr
      End Get
    End Property

    Public ReadOnly Property PercRidDCamColumn() As DataColumn
      Get
        Return dcPercRidDCam
      End Get
    End Property

    ''' <summary>
    ''' Exposes the auto-increment column. Its AutoIncrementSeed and AutoIncrementStep can be read
    ''' here when a caller needs to predict the next generated value.
    ''' </summary>
    Public ReadOnly Property Sys_IdentityColumn() As DataColumn
      Get
        Return dcSys_Identity
      End Get
    End Property

    ''' <summary>
    ''' Counts every row in the collection, including rows marked Deleted that have not yet been
    ''' accepted, so it can exceed the number of live rows.
    ''' </summary>
    Public ReadOnly Property Count() As Integer
      Get
        Return MyBase.Rows.Count
      End Get
    End Property

    ''' <summary>
    ''' Index into Rows from zero; an index at or beyond Count throws IndexOutOfRangeException. The
    ''' cast holds because NewRowFromBuilder makes the table's rows _760_218Row instances.
    ''' </summary>
    Public Default ReadOnly Property Item(ByVal index As Integer) As _760_218Row
      Get
        Return CType(MyBase.Rows(index), _760_218Row)
      End Get
    End Property

    ''' <summary>
    ''' Cloning copies columns and constraints but no rows. The copy is a separate instance whose
    ''' column fields are rebound by InitVars to its own columns, found by name.
    ''' </summary>
    Public Overrides Function Clone() As DataTable
      Dim cln As _760_218DataTable = CType(MyBase.Clone, _760_218DataTable)
      cln.InitVars()
      Return cln
    End Function

    ''' <summary>
    ''' NewRow goes through NewRowFromBuilder, so the returned row is a _760_218Row carrying this
    ''' table's schema. It stays detached until Add_760_218Row is called, and until then neither
    ''' Count nor FindByKey sees it.
    ''' </summary>
    Public Function New_760_218Row() As _760_218Row
      Return CType(MyBase.NewRow, _760_218Row)
    End Function

    ''' <summary>
    ''' Rows.Remove takes the row out at once, which has the same effect as Delete followed by
    ''' AcceptChanges. No Deleted row is left behind for change tracking to find.
    ''' </summary>
    Public Sub Remove_760_218Row(ByVal row As _760_218Row)
      MyBase.Rows.Remove(row)
    End Sub

    ''' <summary>
    ''' Adding checks the key. With constraints enforced, a row whose ChiavePadre is null or
    ''' duplicates an existing one raises an exception and is not added.
    ''' </summary>
    Public Sub Add_760_218Row(ByVal row As _760_218Row)
      MyBase.Rows.Add(row)
    End Sub

    ''' <summary>
    ''' Enumerates the underlying Rows, yielding each row as Object; callers cast each item to
    ''' _760_218Row.
    ''' </summary>
    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
      Return Me.Rows.GetEnumerator
    End Function

    ''' <summary>
    ''' DataTable creates its rows through this override, so rows made by NewRow or by loading data
    ''' are _760_218Row instances. That is what lets the casts in Item, FindByKey and New_760_218Row
    ''' succeed.
    ''' </summary>
    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
      Return New _760_218Row(builder)
    End Function

    ''' <summary>
    ''' Reports the typed row class, so that row arrays the table builds are typed as _760_218Row.
    ''' </summary>
    Protected Overrides Function GetRowType() As System.Type
      Return GetType(_760_218Row)
    End Function

    ''' <summary>
    ''' Rows.Find searches the primary key set by the unique constraint, comparing under the table's
    ''' CaseSensitive setting. It returns Nothing when no row matches, and the CType passes Nothing
    ''' through. For example, FindByKey("A01") returns the row whose ChiavePadre is "A01".
    ''' </summary>
    Public Function FindByKey(ByVal ChiavePadre As String) As _760_218Row
      Return CType(Me.Rows.Find(New Object() {ChiavePadre}), _760_218Row)
    End Function

  End Class

  ''' <summary>
  ''' The row class has one typed property per column, and each property reaches bridator column
  ''' through the cached table's column fields.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThrough()> _
  Public Class _760_218Row
    Inherits Serv_DefBase.DataRowBase

    ''' <summary>
    ''' The owning table, cast once when the row is built. Every property goes through its Column
    ''' properties, so its column fields must already be bound.
    ''' </summary>
    Private dt760_218 As _760_218DataTable

    ''' <summary>
    ''' The row builder supplies the owning table, so Me.Table is already set when the cast runs.
    ''' </summary>
    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)
      Me.dt760_218 = CType(Me.Table, _760_218DataTable)
    End Sub

    ''' <summary>
    ''' Each property reads the row's current value through the column indexer and hands it, with
    ''' the column name, to a DataRowBase helper; string columns use GetFieldString.
    ''' </summary>
    Public Property FLAG() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt760_218.FLAGColumn), Me.dt760_218.FLAGColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        ' The setter hands SetField the value currently stored, the new value and the column name.
        ' The one-character MaxLength applies to whatever reaches the column.
        MyBase.SetField(Me(Me.dt760_218.FLAGColumn), Value, Me.dt760_218.FLAGColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' DatVar and OraVar are limited to six and four characters, so any value that reaches these
    ''' columns through SetField must fit those limits.
    ''' </summary>
    Public Property DatVar() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt760_218.DatVarColumn), Me.dt760_218.DatVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(Me(Me.dt760_218.DatVarColumn), Value, Me.dt760_218.DatVarColumn.ColumnName)
      End Set
    End Property

    Public Property OraVar() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt760_218.OraVarColumn), Me.dt760_218.OraVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(Me(Me.dt760_218.OraVarColumn), Value, Me.dt760_218.OraVarColumn.ColumnName)
      End Set
    End Property

    Public Property FlagEdit() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt760_218.FlagEditColumn), Me.dt760_218.FlagEditColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(Me(Me.dt760_218.FlagEditColumn), Value, Me.dt760_218.FlagEditColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' ChiavePadre is the key searched by FindByKey. Changing it on an attached row moves the row
    ''' to a new key, and while constraints are enforced a value already used by another row is
    ''' refused.
    ''' </summary>
    Public Property ChiavePadre() As String
      Get
        Return MyBase.GetFieldString(Me(Me.dt760_218.ChiavePadreColumn), Me.dt760_218.ChiavePadreColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(Me(Me.dt760_218.ChiavePadreColumn), Value, Me.dt760_218.ChiavePadreColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Each decimal column has this pair of properties. The parameterless one calls GetFieldDec
    ''' with False as the third argument, and the read-only overload below lets the caller choose
    ''' that argument.
    ''' </summary>
    Public Property E_ImpFisso() As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.E_ImpFissoColumn), Me.dt760_218.E_ImpFissoColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        MyBase.SetField(Me(Me.dt760_218.E_ImpFissoColumn), Value, Me.dt760_218.E_ImpFissoColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Same read as E_ImpFisso, but with bolNegative chosen by the caller; E_ImpFisso(False)
    ''' returns the same result as the parameterless property.
    ''' </summary>
    Public ReadOnly Property E_ImpFisso(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.E_ImpFissoColumn), Me.dt760_218.E_ImpFissoColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' N1_E_ImpoIni, at ordinal 6, opens the first group. The four properties of each group follow
    ''' the order in which InitClass added the columns.
    ''' </summary>
    Public Property N1_E_ImpoIni() As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.N1_E_ImpoIniColumn), Me.dt760_218.N1_E_ImpoIniColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        MyBase.SetField(Me(Me.dt760_218.N1_E_ImpoIniColumn), Value, Me.dt760_218.N1_E_ImpoIniColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property N1_E_ImpoIni(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.N1_E_ImpoIniColumn), Me.dt760_218.N1_E_ImpoIniColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property N1_E_ImpoFin() As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.N1_E_ImpoFinColumn), Me.dt760_218.N1_E_ImpoFinColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        MyBase.SetField(Me(Me.dt760_218.N1_E_ImpoFinColumn), Value, Me.dt760_218.N1_E_ImpoFinColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property N1_E_ImpoFin(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.N1_E_ImpoFinColumn), Me.dt760_218.N1_E_ImpoFinColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' N1_Perc is stored as Decimal like the amounts around it. The column imposes no scale or
    ''' range, so any decimal value is accepted at this level.
    ''' </summary>
    Public Property N1_Perc() As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.N1_PercColumn), Me.dt760_218.N1_PercColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        MyBase.SetField(Me(Me.dt760_218.N1_PercColumn), Value, Me.dt760_218.N1_PercColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property N1_Perc(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.N1_PercColumn), Me.dt760_218.N1_PercColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' N1_E_Imposta closes the first group at ordinal 9; the read-only overload that follows passes
    ''' the caller's flag through unchanged.
    ''' </summary>
    Public Property N1_E_Imposta() As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.N1_E_ImpostaColumn), Me.dt760_218.N1_E_ImpostaColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        MyBase.SetField(Me(Me.dt760_218.N1_E_ImpostaColumn), Value, Me.dt760_218.N1_E_ImpostaColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property N1_E_Imposta(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.N1_E_ImpostaColumn), Me.dt760_218.N1_E_ImpostaColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' The N2 group, at ordinals 10 to 13, repeats the N1 pattern property for property; only the
    ''' referenced column changes.
    ''' </summary>
    Public Property N2_E_ImpoIni() As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.N2_E_ImpoIniColumn), Me.dt760_218.N2_E_ImpoIniColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        MyBase.SetField(Me(Me.dt760_218.N2_E_ImpoIniColumn), Value, Me.dt760_218.N2_E_ImpoIniColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property N2_E_ImpoIni(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.N2_E_ImpoIniColumn), Me.dt760_218.N2_E_ImpoIniColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property N2_E_ImpoFin() As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.N2_E_ImpoFinColumn), Me.dt760_218.N2_E_ImpoFinColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        MyBase.SetField(Me(Me.dt760_218.N2_E_ImpoFinColumn), Value, Me.dt760_218.N2_E_ImpoFinColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property N2_E_ImpoFin(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.N2_E_ImpoFinColumn), Me.dt760_218.N2_E_ImpoFinColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property N2_Perc() As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.N2_PercColumn), Me.dt760_218.N2_PercColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        MyBase.SetField(Me(Me.dt760_218.N2_PercColumn), Value, Me.dt760_218.N2_PercColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property N2_Perc(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.N2_PercColumn), Me.dt760_218.N2_PercColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property N2_E_Imposta() As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.N2_E_ImpostaColumn), Me.dt760_218.N2_E_ImpostaColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        MyBase.SetField(Me(Me.dt760_218.N2_E_ImpostaColumn), Value, Me.dt760_218.N2_E_ImpostaColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property N2_E_Imposta(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.N2_E_ImpostaColumn), Me.dt760_218.N2_E_ImpostaColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' The N3 group occupies ordinals 14 to 17.
    ''' </summary>
    Public Property N3_E_ImpoIni() As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.N3_E_ImpoIniColumn), Me.dt760_218.N3_E_ImpoIniColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        MyBase.SetField(Me(Me.dt760_218.N3_E_ImpoIniColumn), Value, Me.dt760_218.N3_E_ImpoIniColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property N3_E_ImpoIni(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.N3_E_ImpoIniColumn), Me.dt760_218.N3_E_ImpoIniColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property N3_E_ImpoFin() As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.N3_E_ImpoFinColumn), Me.dt760_218.N3_E_ImpoFinColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        MyBase.SetField(Me(Me.dt760_218.N3_E_ImpoFinColumn), Value, Me.dt760_218.N3_E_ImpoFinColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property N3_E_ImpoFin(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.N3_E_ImpoFinColumn), Me.dt760_218.N3_E_ImpoFinColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property N3_Perc() As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.N3_PercColumn), Me.dt760_218.N3_PercColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        MyBase.SetField(Me(Me.dt760_218.N3_PercColumn), Value, Me.dt760_218.N3_PercColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property N3_Perc(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.N3_PercColumn), Me.dt760_218.N3_PercColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property N3_E_Imposta() As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.N3_E_ImpostaColumn), Me.dt760_218.N3_E_ImpostaColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        MyBase.SetField(Me(Me.dt760_218.N3_E_ImpostaColumn), Value, Me.dt760_218.N3_E_ImpostaColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property N3_E_Imposta(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.N3_E_ImpostaColumn), Me.dt760_218.N3_E_ImpostaColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' The N4 group occupies ordinals 18 to 21. Each property resolves its column through the
    ''' table's cached field rather than by ordinal, so a deserialized schema with another column
    ''' order still reads the right values.
    ''' </summary>
    Public Property N4_E_ImpoIni() As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.N4_E_ImpoIniColumn), Me.dt760_218.N4_E_ImpoIniColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        MyBase.SetField(Me(Me.dt760_218.N4_E_ImpoIniColumn), Value, Me.dt760_218.N4_E_ImpoIniColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property N4_E_ImpoIni(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.N4_E_ImpoIniColumn), Me.dt760_218.N4_E_ImpoIniColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property N4_E_ImpoFin() As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.N4_E_ImpoFinColumn), Me.dt760_218.N4_E_ImpoFinColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        MyBase.SetField(Me(Me.dt760_218.N4_E_ImpoFinColumn), Value, Me.dt760_218.N4_E_ImpoFinColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property N4_E_ImpoFin(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.N4_E_ImpoFinColumn), Me.dt760_218.N4_E_ImpoFinColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property N4_Perc() As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.N4_PercColumn), Me.dt760_218.N4_PercColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        MyBase.SetField(Me(Me.dt760_218.N4_PercColumn), Value, Me.dt760_218.N4_PercColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property N4_Perc(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.N4_PercColumn), Me.dt760_218.N4_PercColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property N4_E_Imposta() As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.N4_E_ImpostaColumn), Me.dt760_218.N4_E_ImpostaColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        MyBase.SetField(Me(Me.dt760_218.N4_E_ImpostaColumn), Value, Me.dt760_218.N4_E_ImpostaColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property N4_E_Imposta(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.N4_E_ImpostaColumn), Me.dt760_218.N4_E_ImpostaColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' The N5 group occupies ordinals 22 to 25.
    ''' </summary>
    Public Property N5_E_ImpoIni() As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.N5_E_ImpoIniColumn), Me.dt760_218.N5_E_ImpoIniColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        MyBase.SetField(Me(Me.dt760_218.N5_E_ImpoIniColumn), Value, Me.dt760_218.N5_E_ImpoIniColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property N5_E_ImpoIni(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.N5_E_ImpoIniColumn), Me.dt760_218.N5_E_ImpoIniColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property N5_E_ImpoFin() As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.N5_E_ImpoFinColumn), Me.dt760_218.N5_E_ImpoFinColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        MyBase.SetField(Me(Me.dt760_218.N5_E_ImpoFinColumn), Value, Me.dt760_218.N5_E_ImpoFinColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property N5_E_ImpoFin(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.N5_E_ImpoFinColumn), Me.dt760_218.N5_E_ImpoFinColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property N5_Perc() As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.N5_PercColumn), Me.dt760_218.N5_PercColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        MyBase.SetField(Me(Me.dt760_218.N5_PercColumn), Value, Me.dt760_218.N5_PercColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property N5_Perc(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.N5_PercColumn), Me.dt760_218.N5_PercColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property N5_E_Imposta() As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.N5_E_ImpostaColumn), Me.dt760_218.N5_E_ImpostaColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        MyBase.SetField(Me(Me.dt760_218.N5_E_ImpostaColumn), Value, Me.dt760_218.N5_E_ImpostaColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property N5_E_Imposta(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.N5_E_ImpostaColumn), Me.dt760_218.N5_E_ImpostaColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' The N6 group occupies ordinals 26 to 29.
    ''' </summary>
    Public Property N6_E_ImpoIni() As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.N6_E_ImpoIniColumn), Me.dt760_218.N6_E_ImpoIniColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        MyBase.SetField(Me(Me.dt760_218.N6_E_ImpoIniColumn), Value, Me.dt760_218.N6_E_ImpoIniColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property N6_E_ImpoIni(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.N6_E_ImpoIniColumn), Me.dt760_218.N6_E_ImpoIniColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property N6_E_ImpoFin() As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.N6_E_ImpoFinColumn), Me.dt760_218.N6_E_ImpoFinColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        MyBase.SetField(Me(Me.dt760_218.N6_E_ImpoFinColumn), Value, Me.dt760_218.N6_E_ImpoFinColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property N6_E_ImpoFin(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.N6_E_ImpoFinColumn), Me.dt760_218.N6_E_ImpoFinColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property N6_Perc() As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.N6_PercColumn), Me.dt760_218.N6_PercColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        MyBase.SetField(Me(Me.dt760_218.N6_PercColumn), Value, Me.dt760_218.N6_PercColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property N6_Perc(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.N6_PercColumn), Me.dt760_218.N6_PercColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property N6_E_Imposta() As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.N6_E_ImpostaColumn), Me.dt760_218.N6_E_ImpostaColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        MyBase.SetField(Me(Me.dt760_218.N6_E_ImpostaColumn), Value, Me.dt760_218.N6_E_ImpostaColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property N6_E_Imposta(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.N6_E_ImpostaColumn), Me.dt760_218.N6_E_ImpostaColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' The N7 group occupies ordinals 30 to 33.
    ''' </summary>
    Public Property N7_E_ImpoIni() As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.N7_E_ImpoIniColumn), Me.dt760_218.N7_E_ImpoIniColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        MyBase.SetField(Me(Me.dt760_218.N7_E_ImpoIniColumn), Value, Me.dt760_218.N7_E_ImpoIniColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property N7_E_ImpoIni(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.N7_E_ImpoIniColumn), Me.dt760_218.N7_E_ImpoIniColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property N7_E_ImpoFin() As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.N7_E_ImpoFinColumn), Me.dt760_218.N7_E_ImpoFinColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        MyBase.SetField(Me(Me.dt760_218.N7_E_ImpoFinColumn), Value, Me.dt760_218.N7_E_ImpoFinColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property N7_E_ImpoFin(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.N7_E_ImpoFinColumn), Me.dt760_218.N7_E_ImpoFinColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property N7_Perc() As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.N7_PercColumn), Me.dt760_218.N7_PercColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        MyBase.SetField(Me(Me.dt760_218.N7_PercColumn), Value, Me.dt760_218.N7_PercColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property N7_Perc(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.N7_PercColumn), Me.dt760_218.N7_PercColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property N7_E_Imposta() As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.N7_E_ImpostaColumn), Me.dt760_218.N7_E_ImpostaColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        MyBase.SetField(Me(Me.dt760_218.N7_E_ImpostaColumn), Value, Me.dt760_218.N7_E_ImpostaColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property N7_E_Imposta(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.N7_E_ImpostaColumn), Me.dt760_218.N7_E_ImpostaColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' N8, at ordinals 34 to 37, is the last group; N8_E_Imposta at 37 is followed by E_ImpMax.
    ''' </summary>
    Public Property N8_E_ImpoIni() As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.N8_E_ImpoIniColumn), Me.dt760_218.N8_E_ImpoIniColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        MyBase.SetField(Me(Me.dt760_218.N8_E_ImpoIniColumn), Value, Me.dt760_218.N8_E_ImpoIniColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property N8_E_ImpoIni(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.N8_E_ImpoIniColumn), Me.dt760_218.N8_E_ImpoIniColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property N8_E_ImpoFin() As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.N8_E_ImpoFinColumn), Me.dt760_218.N8_E_ImpoFinColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        MyBase.SetField(Me(Me.dt760_218.N8_E_ImpoFinColumn), Value, Me.dt760_218.N8_E_ImpoFinColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property N8_E_ImpoFin(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.N8_E_ImpoFinColumn), Me.dt760_218.N8_E_ImpoFinColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property N8_Perc() As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.N8_PercColumn), Me.dt760_218.N8_PercColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        MyBase.SetField(Me(Me.dt760_218.N8_PercColumn), Value, Me.dt760_218.N8_PercColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property N8_Perc(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.N8_PercColumn), Me.dt760_218.N8_PercColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property N8_E_Imposta() As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.N8_E_ImpostaColumn), Me.dt760_218.N8_E_ImpostaColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        MyBase.SetField(Me(Me.dt760_218.N8_E_ImpostaColumn), Value, Me.dt760_218.N8_E_ImpostaColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property N8_E_Imposta(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.N8_E_ImpostaColumn), Me.dt760_218.N8_E_ImpostaColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property E_ImpMax() As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.E_ImpMaxColumn), Me.dt760_218.E_ImpMaxColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        MyBase.SetField(Me(Me.dt760_218.E_ImpMaxColumn), Value, Me.dt760_218.E_ImpMaxColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property E_ImpMax(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.E_ImpMaxColumn), Me.dt760_218.E_ImpMaxColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' SocCoop through EntiPubb, at ordinals 39 to 43, are Decimal columns with the same getter,
    ''' setter and overload shape as the amounts.
    ''' </summary>
    Public Property SocCoop() As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.SocCoopColumn), Me.dt760_218.SocCoopColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        MyBase.SetField(Me(Me.dt760_218.SocCoopColumn), Value, Me.dt760_218.SocCoopColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property SocCoop(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.SocCoopColumn), Me.dt760_218.SocCoopColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property SocCap() As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.SocCapColumn), Me.dt760_218.SocCapColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        MyBase.SetField(Me(Me.dt760_218.SocCapColumn), Value, Me.dt760_218.SocCapColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property SocCap(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.SocCapColumn), Me.dt760_218.SocCapColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property Consorzi() As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.ConsorziColumn), Me.dt760_218.ConsorziColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        MyBase.SetField(Me(Me.dt760_218.ConsorziColumn), Value, Me.dt760_218.ConsorziColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property Consorzi(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.ConsorziColumn), Me.dt760_218.ConsorziColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property Geie() As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.GeieColumn), Me.dt760_218.GeieColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        MyBase.SetField(Me(Me.dt760_218.GeieColumn), Value, Me.dt760_218.GeieColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property Geie(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.GeieColumn), Me.dt760_218.GeieColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property EntiPubb() As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.EntiPubbColumn), Me.dt760_218.EntiPubbColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        MyBase.SetField(Me(Me.dt760_218.EntiPubbColumn), Value, Me.dt760_218.EntiPubbColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property EntiPubb(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.EntiPubbColumn), Me.dt760_218.EntiPubbColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property E_ImpSpeciali() As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.E_ImpSpecialiColumn), Me.dt760_218.E_ImpSpecialiColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        MyBase.SetField(Me(Me.dt760_218.E_ImpSpecialiColumn), Value, Me.dt760_218.E_ImpSpecialiColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property E_ImpSpeciali(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.E_ImpSpecialiColumn), Me.dt760_218.E_ImpSpecialiColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property E_SocSemplici() As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.E_SocSempliciColumn), Me.dt760_218.E_SocSempliciColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        MyBase.SetField(Me(Me.dt760_218.E_SocSempliciColumn), Value, Me.dt760_218.E_SocSempliciColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property E_SocSemplici(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.E_SocSempliciColumn), Me.dt760_218.E_SocSempliciColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' E_SocArt16 sits at ordinal 46, between E_SocSemplici and E_UniLocEstere.
    ''' </summary>
    Public Property E_SocArt16() As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.E_SocArt16Column), Me.dt760_218.E_SocArt16Column.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        MyBase.SetField(Me(Me.dt760_218.E_SocArt16Column), Value, Me.dt760_218.E_SocArt16Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property E_SocArt16(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.E_SocArt16Column), Me.dt760_218.E_SocArt16Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property E_UniLocEstere() As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.E_UniLocEstereColumn), Me.dt760_218.E_UniLocEstereColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        MyBase.SetField(Me(Me.dt760_218.E_UniLocEstereColumn), Value, Me.dt760_218.E_UniLocEstereColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property E_UniLocEstere(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.E_UniLocEstereColumn), Me.dt760_218.E_UniLocEstereColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' PercUniLoc, at ordinal 48, lies between E_UniLocEstere and E_MaxUniLoc.
    ''' </summary>
    Public Property PercUniLoc() As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.PercUniLocColumn), Me.dt760_218.PercUniLocColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        MyBase.SetField(Me(Me.dt760_218.PercUniLocColumn), Value, Me.dt760_218.PercUniLocColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property PercUniLoc(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.PercUniLocColumn), Me.dt760_218.PercUniLocColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property E_MaxUniLoc() As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.E_MaxUniLocColumn), Me.dt760_218.E_MaxUniLocColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        MyBase.SetField(Me(Me.dt760_218.E_MaxUniLocColumn), Value, Me.dt760_218.E_MaxUniLocColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property E_MaxUniLoc(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.E_MaxUniLocColumn), Me.dt760_218.E_MaxUniLocColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' IscrittoREA is stored as Decimal, not as a string, and is read with GetFieldDec like every
    ''' other decimal column.
    ''' </summary>
    Public Property IscrittoREA() As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.IscrittoREAColumn), Me.dt760_218.IscrittoREAColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        MyBase.SetField(Me(Me.dt760_218.IscrittoREAColumn), Value, Me.dt760_218.IscrittoREAColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property IscrittoREA(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.IscrittoREAColumn), Me.dt760_218.IscrittoREAColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property PercSocAgr() As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.PercSocAgrColumn), Me.dt760_218.PercSocAgrColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        MyBase.SetField(Me(Me.dt760_218.PercSocAgrColumn), Value, Me.dt760_218.PercSocAgrColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property PercSocAgr(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.PercSocAgrColumn), Me.dt760_218.PercSocAgrColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' PercRidDCam, at ordinal 52, is the last decimal column and the last property with a
    ''' bolNegative overload.
    ''' </summary>
    Public Property PercRidDCam() As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.PercRidDCamColumn), Me.dt760_218.PercRidDCamColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        MyBase.SetField(Me(Me.dt760_218.PercRidDCamColumn), Value, Me.dt760_218.PercRidDCamColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property PercRidDCam(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(Me(Me.dt760_218.PercRidDCamColumn), Me.dt760_218.PercRidDCamColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Sys_Identity is read with GetFieldInt and has no overload taking a flag.
    ''' </summary>
    Public Property Sys_Identity() As Integer
      Get
        Return MyBase.GetFieldInt(Me(Me.dt760_218.Sys_IdentityColumn), Me.dt760_218.Sys_IdentityColumn.ColumnName)
      End Get
      Set(ByVal Value As Integer)
        ' The setter writes through SetField like the others, so a value set here replaces the one
        ' the auto-increment assigned.
        MyBase.SetField(Me(Me.dt760_218.Sys_IdentityColumn), Value, Me.dt760_218.Sys_IdentityColumn.ColumnName)
      End Set
    End Property

  End Class


End Class
