' Defines a typed ADO.NET dataset with a single table, 760_187, and a typed row class whose
' properties read and write cells through the helpers GetFieldString, GetFieldShort, GetFieldLong,
' GetFieldDec, GetFieldInt and SetField. A new dataset builds the table's columns and its
' three-column primary key in code. A deserialized one rebuilds the table from the stored XML
' schema through Merge, binds the cached column fields by name in InitVars, and then loads the
' rows with GetSerializationData. Row properties reach columns through the table's cached
' DataColumn fields, so those fields must be bound before any row property is used. For the same
' reason, Clone on both the dataset and the table rebinds the fields.
Option Explicit On
Option Strict On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System.IO
Imports System.Xml
''' <summary>
''' Typed dataset holding the single table 760_187. DebuggerStepThrough makes the debugger step over
''' bridator members.
''' </summary>
<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> Public Class ds760_187
  Inherits DataSetBase

  ''' <summary>
  ''' Cached typed table, set by InitClass for a new dataset or by InitVars after deserialization or
  ''' Clone. It stays Nothing when a deserialized schema has no table named 760_187.
  ''' </summary>
  Private dt760_187 As _760_187DataTable

  ''' <summary>
  ''' Builds a fresh dataset whose table, columns and unique key all come from InitClass, with no
  ''' schema read from outside.
  ''' </summary>
  Public Sub New()
    MyBase.New()
    InitClass()
  End Sub

  ''' <summary>
  ''' Deserialization constructor. When the serialized data carries an XML schema, the table is
  ''' rebuilt from that schema instead of from InitClass. In both cases the rows are loaded only at
  ''' the end, once the table and its columns exist.
  ''' </summary>
  Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
    MyBase.New()
    ' SerializationInfo.GetValue throws SerializationException when no entry named XmlSchema is
    ' present, so data without that entry cannot be deserialized here.
    Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
    If Not (strSchema Is Nothing) Then
      Dim ds As DataSet = New DataSet
      ' ReadXmlSchema reads structure only, so ds ends up with tables and columns but no rows. The
      ' rows come later from GetSerializationData.
      ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))
      ' The typed table added here takes only the table name from the schema table and starts with
      ' no columns. If the schema has no 760_187 table, nothing is added and the later InitVars
      ' leaves dt760_187 as Nothing.
      If Not (ds.Tables("760_187") Is Nothing) Then Tables.Add(New _760_187DataTable(ds.Tables("760_187")))
      DataSetName = ds.DataSetName
      ' Copied from the stored schema, so constraint checking follows the serialized dataset
      ' rather than the True that InitClass would set.
      EnforceConstraints = ds.EnforceConstraints
      ' With MissingSchemaAction.Add, Merge copies the schema's columns and constraints into the
      ' same-named typed table added above. Because ds holds no rows, only structure is merged
      ' here.
      Merge(ds, False, System.Data.MissingSchemaAction.Add)
      ' InitVars must run after Merge. Before the merge the typed table has no columns, so every
      ' name lookup in the table's InitVars would return Nothing.
      InitVars()
    Else
      ' Without a schema the dataset is built exactly as the parameterless constructor builds it.
      InitClass()
    End If
    ' Called last on both branches, once the table and bridator column fields are in place.
    GetSerializationData(info, context)
  End Sub

  ''' <summary>
  ''' Rebinds the cached fields by looking up the table by name and then its columns by name. The
  ''' table name 760_187 must stay identical to the name passed to MyBase.New in the table
  ''' constructor.
  ''' </summary>
  Friend Sub InitVars()
    dt760_187 = CType(Tables("760_187"), _760_187DataTable)
    ' Skipped when no table with that name exists, so a dataset without the table still finishes
    ' construction with a Nothing field.
    If Not (dt760_187 Is Nothing) Then dt760_187.InitVars()
  End Sub

  Private Sub InitClass()
    ' Sets the dataset name used, for example, as the root element name when the dataset is
    ' written as XML.
    DataSetName = "ds760_187"
    ' With this True, the table's unique key and bridator non-null columns are checked on every add and
    ' change.
    EnforceConstraints = True
    ' The table is created with its columns and key already in place, and then added. Adding it
    ' makes the dataset's EnforceConstraints setting govern its constraints.
    dt760_187 = New _760_187DataTable
    Tables.Add(dt760_187)
  End Sub

  ''' <summary>
  ''' Returning False keeps the designer and serialization machinery from persisting the Tables
  ''' collection, because both constructors recreate the table themselves.
  ''' </summary>
  Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function

  ''' <summary>
  ''' Same as ShouldSerializeTables, for relations; InitClass defines none.
  ''' </summary>
  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function

  ''' <summary>
  ''' Matches the exact runtime type, so a derived table type does not match a request for bridator base
  ''' type. Returns Nothing when no table matches. DirectCast throws InvalidCastException if the
  ''' matching table does not derive from DataTableBase.
  ''' </summary>
  Public Function GetTabellaByType(objtype As System.Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
    Dim dt As DataTable
    ' Tables are scanned in collection order and the first exact type match is returned. Worked
    ' example with the table from InitClass: GetType(_760_187DataTable) returns dt760_187, while
    ' GetType(DataTableBase) returns Nothing because no table's runtime type equals the base type.
    For Each dt In Me.Tables
      If [Object].Equals(dt.GetType, objtype) Then Return DirectCast(dt, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
    Next
    Return Nothing
  End Function

  ''' <summary>
  ''' Returns the cached field rather than looking the table up, so the result is Nothing if
  ''' InitVars found no table of that name.
  ''' </summary>
  Public ReadOnly Property _760_187() As _760_187DataTable
    Get
      Return dt760_187
    End Get
  End Property

  Public Overrides Function Clone() As DataSet
    ' MyBase.Clone copies the structure without the rows into a new ds760_187. The CType succeeds
    ' because the copy has this runtime type.
    Dim cln As ds760_187 = CType(MyBase.Clone, ds760_187)
    ' Binds the clone's own dt760_187 and column fields to the clone's tables. Without this call,
    ' the clone's typed accessors would not refer to the clone's columns.
    cln.InitVars()
    Return cln
  End Function

  ''' <summary>
  ''' Typed table 760_187. Bridator column fields are set by InitClass for a new table, or by InitVars
  ''' for a table rebuilt from a schema or a clone. Rows are keyed by ChiavePadre, ChiaveCustom and
  ''' Sys_NumArc together.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThrough()> Public Class _760_187DataTable
    Inherits DataTableBase
    Implements System.Collections.IEnumerable

    ''' <summary>
    ''' One DataColumn field per column. InitClass creates each field for a new table, and InitVars
    ''' looks each one up by name for a rebuilt or cloned table. The row class reads them through
    ''' the ...Column properties for both cell access and column names.
    ''' </summary>
    Private dcFLAG As DataColumn
    Private dcDatVar As DataColumn
    Private dcOraVar As DataColumn
    Private dcFlagEdit As DataColumn
    ''' <summary>
    ''' First part of the row key; see the constraint added at the end of InitClass.
    ''' </summary>
    Private dcChiavePadre As DataColumn
    Private dcChiaveCustom As DataColumn
    ''' <summary>
    ''' Int16 column whose row setter checks the value before storing it.
    ''' </summary>
    Private dcCalc_RJ As DataColumn
    Private dcCodFisCont As DataColumn
    Private dcForzaDati As DataColumn
    Private dcJ8 As DataColumn
    Private dcJ9DiCui As DataColumn
    Private dcJ9Plusv As DataColumn
    Private dcJ9 As DataColumn
    Private dcJ10 As DataColumn
    Private dcJ11Contr As DataColumn
    Private dcJ11Reti As DataColumn
    Private dcJ11 As DataColumn
    Private dcJ12 As DataColumn
    Private dcJ15 As DataColumn
    Private dcJ15Trust As DataColumn
    Private dcJ16 As DataColumn
    Private dcJ17 As DataColumn
    Private dcJ18c1 As DataColumn
    ''' <summary>
    ''' Only Decimal column among the J amounts.
    ''' </summary>
    Private dcJ18c2 As DataColumn
    Private dcJ18c3 As DataColumn
    ''' <summary>
    ''' From here the J19, J20 and J21 fields each come in a group of eight: Civ and Fis, each with
    ''' _Ini, _Inc, _Dec and _Fin.
    ''' </summary>
    Private dcJ19Civ_Ini As DataColumn
    Private dcJ19Civ_Inc As DataColumn
    Private dcJ19Civ_Dec As DataColumn
    Private dcJ19Civ_Fin As DataColumn
    Private dcJ19Fis_Ini As DataColumn
    Private dcJ19Fis_Inc As DataColumn
    Private dcJ19Fis_Dec As DataColumn
    Private dcJ19Fis_Fin As DataColumn
    Private dcJ20Civ_Ini As DataColumn
    Private dcJ20Civ_Inc As DataColumn
    Private dcJ20Civ_Dec As DataColumn
    Private dcJ20Civ_Fin As DataColumn
    Private dcJ20Fis_Ini As DataColumn
    Private dcJ20Fis_Inc As DataColumn
    Private dcJ20Fis_Dec As DataColumn
    Private dcJ20Fis_Fin As DataColumn
    Private dcJ21Civ_Ini As DataColumn
    Private dcJ21Civ_Inc As DataColumn
    Private dcJ21Civ_Dec As DataColumn
    Private dcJ21Civ_Fin As DataColumn
    Private dcJ21Fis_Ini As DataColumn
    Private dcJ21Fis_Inc As DataColumn
    Private dcJ21Fis_Dec As DataColumn
    Private dcJ21Fis_Fin As DataColumn
    Private dcNumMod_I As DataColumn
    Private dcProvenienza As DataColumn
    ''' <summary>
    ''' Third key column, together with ChiavePadre and ChiaveCustom.
    ''' </summary>
    Private dcSys_NumArc As DataColumn
    ''' <summary>
    ''' Auto-increment column, filled by the table itself when a row is created.
    ''' </summary>
    Private dcSys_Identity As DataColumn
    ''' <summary>
    ''' Required column with no automatic value; see InitClass.
    ''' </summary>
    Private dcSys_NumDic As DataColumn

    ''' <summary>
    ''' Constructor for a brand-new table. It builds the columns itself, unlike the constructor that
    ''' takes a DataTable.
    ''' </summary>
    Friend Sub New()
      ' The name passed here is the name both the dataset's InitVars and its deserialization
      ' constructor look up. Changing it on one side alone leaves dt760_187 as Nothing.
      MyBase.New("760_187")
      ' InitClass runs before the base properties are assigned, so the columns and key already
      ' exist when those properties are set.
      Me.InitClass()
      ' The same five base properties are set with the same values in both constructors. An edit
      ' to one constructor has to be repeated in the other.
      Me.NomeDatabase = "BNSTUDIO-2023"
      Me.YearForDbUnico = "2023"
      Me.Schema = ""
      Me.OrdineAggiornamento = 0
      Me.ProgramNs = "lannodor"
    End Sub

    ''' <summary>
    ''' Takes only TableName from the given table; no columns, constraints or rows are copied. The
    ''' caller must fill in the structure, as the dataset's deserialization constructor does with
    ''' Merge, and then call InitVars before any row property is used.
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
    ''' Binds each cached field by column name. DataColumnCollection returns Nothing for an unknown
    ''' name, so a schema missing a column leaves that field Nothing. The matching row property then
    ''' fails on first use rather than here.
    ''' </summary>
    Friend Sub InitVars()
      ' The names looked up here must match those created in InitClass exactly. Renaming a column
      ' means editing both methods.
      dcFLAG = MyBase.Columns("FLAG")
      dcDatVar = MyBase.Columns("DatVar")
      dcOraVar = MyBase.Columns("OraVar")
      dcFlagEdit = MyBase.Columns("FlagEdit")
      dcChiavePadre = MyBase.Columns("ChiavePadre")
      dcChiaveCustom = MyBase.Columns("ChiaveCustom")
      dcCalc_RJ = MyBase.Columns("Calc_RJ")
      dcCodFisCont = MyBase.Columns("CodFisCont")
      dcForzaDati = MyBase.Columns("ForzaDati")
      dcJ8 = MyBase.Columns("J8")
      dcJ9DiCui = MyBase.Columns("J9DiCui")
      dcJ9Plusv = MyBase.Columns("J9Plusv")
      dcJ9 = MyBase.Columns("J9")
      dcJ10 = MyBase.Columns("J10")
      dcJ11Contr = MyBase.Columns("J11Contr")
      dcJ11Reti = MyBase.Columns("J11Reti")
      dcJ11 = MyBase.Columns("J11")
      dcJ12 = MyBase.Columns("J12")
      dcJ15 = MyBase.Columns("J15")
      dcJ15Trust = MyBase.Columns("J15Trust")
      dcJ16 = MyBase.Columns("J16")
      dcJ17 = MyBase.Columns("J17")
      dcJ18c1 = MyBase.Columns("J18c1")
      dcJ18c2 = MyBase.Columns("J18c2")
      dcJ18c3 = MyBase.Columns("J18c3")
      dcJ19Civ_Ini = MyBase.Columns("J19Civ_Ini")
      dcJ19Civ_Inc = MyBase.Columns("J19Civ_Inc")
      dcJ19Civ_Dec = MyBase.Columns("J19Civ_Dec")
      dcJ19Civ_Fin = MyBase.Columns("J19Civ_Fin")
      dcJ19Fis_Ini = MyBase.Columns("J19Fis_Ini")
      dcJ19Fis_Inc = MyBase.Columns("J19Fis_Inc")
      dcJ19Fis_Dec = MyBase.Columns("J19Fis_Dec")
      dcJ19Fis_Fin = MyBase.Columns("J19Fis_Fin")
      dcJ20Civ_Ini = MyBase.Columns("J20Civ_Ini")
      dcJ20Civ_Inc = MyBase.Columns("J20Civ_Inc")
      dcJ20Civ_Dec = MyBase.Columns("J20Civ_Dec")
      dcJ20Civ_Fin = MyBase.Columns("J20Civ_Fin")
      dcJ20Fis_Ini = MyBase.Columns("J20Fis_Ini")
      dcJ20Fis_Inc = MyBase.Columns("J20Fis_Inc")
      dcJ20Fis_Dec = MyBase.Columns("J20Fis_Dec")
      dcJ20Fis_Fin = MyBase.Columns("J20Fis_Fin")
      dcJ21Civ_Ini = MyBase.Columns("J21Civ_Ini")
      dcJ21Civ_Inc = MyBase.Columns("J21Civ_Inc")
      dcJ21Civ_Dec = MyBase.Columns("J21Civ_Dec")
      dcJ21Civ_Fin = MyBase.Columns("J21Civ_Fin")
      dcJ21Fis_Ini = MyBase.Columns("J21Fis_Ini")
      dcJ21Fis_Inc = MyBase.Columns("J21Fis_Inc")
      dcJ21Fis_Dec = MyBase.Columns("J21Fis_Dec")
      dcJ21Fis_Fin = MyBase.Columns("J21Fis_Fin")
      dcNumMod_I = MyBase.Columns("NumMod_I")
      dcProvenienza = MyBase.Columns("Provenienza")
      dcSys_NumArc = MyBase.Columns("Sys_NumArc")
      dcSys_Identity = MyBase.Columns("Sys_Identity")
      ' Last lookup. The fields are independent, so their order here does not matter, unlike the
      ' order of Columns.Add in InitClass.
      dcSys_NumDic = MyBase.Columns("Sys_NumDic")
    End Sub

    ''' <summary>
    ''' Creates the columns in the order that fixes their ordinals, then adds the key constraint.
    ''' The constraint must come last, because it refers to columns that must already belong to the
    ''' table.
    ''' </summary>
    Private Sub InitClass()
      ' A Nothing expression makes this a stored column rather than a computed one, and
      ' MappingType.Element writes it as a child element in XML output.
      dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
      ' DataColumn rejects a string longer than MaxLength with an ArgumentException. For example,
      ' setting FLAG to "AB" fails while "A" is accepted.
      dcFLAG.MaxLength = 1
      Me.Columns.Add(dcFLAG)

      dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcDatVar.MaxLength = 6
      Me.Columns.Add(dcDatVar)

      dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcOraVar.MaxLength = 4
      Me.Columns.Add(dcOraVar)

      dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcFlagEdit.MaxLength = 1
      Me.Columns.Add(dcFlagEdit)

      dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcChiavePadre.MaxLength = 4
      ' PK is an ExtendedProperties marker that DataColumn itself ignores; it is there for code
      ' that reads ExtendedProperties. Only ChiavePadre and ChiaveCustom carry it, while the
      ' constraint at the end of InitClass also includes Sys_NumArc.
      dcChiavePadre.ExtendedProperties.Add("PK", True)
      Me.Columns.Add(dcChiavePadre)

      dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
      ' At most three characters, the same as Sys_NumArc, the other string column in the key.
      dcChiaveCustom.MaxLength = 3
      dcChiaveCustom.ExtendedProperties.Add("PK", True)
      Me.Columns.Add(dcChiaveCustom)

      ' Calc_RJ is Int16, and bridator row setter lets only 0 and 1 through.
      dcCalc_RJ = New DataColumn("Calc_RJ", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcCalc_RJ)

      dcCodFisCont = New DataColumn("CodFisCont", GetType(System.String), Nothing, System.Data.MappingType.Element)
      ' Holds at most 11 characters, so a 12-character string is refused by the column.
      dcCodFisCont.MaxLength = 11
      Me.Columns.Add(dcCodFisCont)

      dcForzaDati = New DataColumn("ForzaDati", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcForzaDati.MaxLength = 1
      Me.Columns.Add(dcForzaDati)

      ' No default value is given, so this and the other J columns hold DBNull in a new row until
      ' set. What a getter returns for DBNull depends on GetFieldLong or GetFieldDec.
      dcJ8 = New DataColumn("J8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcJ8)

      dcJ9DiCui = New DataColumn("J9DiCui", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcJ9DiCui)

      dcJ9Plusv = New DataColumn("J9Plusv", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcJ9Plusv)

      dcJ9 = New DataColumn("J9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcJ9)

      dcJ10 = New DataColumn("J10", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcJ10)

      dcJ11Contr = New DataColumn("J11Contr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcJ11Contr)

      dcJ11Reti = New DataColumn("J11Reti", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcJ11Reti)

      dcJ11 = New DataColumn("J11", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcJ11)

      dcJ12 = New DataColumn("J12", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcJ12)

      dcJ15 = New DataColumn("J15", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcJ15)

      dcJ15Trust = New DataColumn("J15Trust", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcJ15Trust)

      dcJ16 = New DataColumn("J16", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcJ16)

      dcJ17 = New DataColumn("J17", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcJ17)

      dcJ18c1 = New DataColumn("J18c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcJ18c1)

      ' J18c2 is the only Decimal amount, and bridator accessors use GetFieldDec. Every other J amount
      ' is Int64 and is read through GetFieldLong.
      dcJ18c2 = New DataColumn("J18c2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcJ18c2)

      dcJ18c3 = New DataColumn("J18c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcJ18c3)

      dcJ19Civ_Ini = New DataColumn("J19Civ_Ini", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcJ19Civ_Ini)

      dcJ19Civ_Inc = New DataColumn("J19Civ_Inc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcJ19Civ_Inc)

      dcJ19Civ_Dec = New DataColumn("J19Civ_Dec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcJ19Civ_Dec)

      dcJ19Civ_Fin = New DataColumn("J19Civ_Fin", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcJ19Civ_Fin)

      dcJ19Fis_Ini = New DataColumn("J19Fis_Ini", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcJ19Fis_Ini)

      dcJ19Fis_Inc = New DataColumn("J19Fis_Inc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcJ19Fis_Inc)

      dcJ19Fis_Dec = New DataColumn("J19Fis_Dec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcJ19Fis_Dec)

      dcJ19Fis_Fin = New DataColumn("J19Fis_Fin", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcJ19Fis_Fin)

      dcJ20Civ_Ini = New DataColumn("J20Civ_Ini", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcJ20Civ_Ini)

      dcJ20Civ_Inc = New DataColumn("J20Civ_Inc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcJ20Civ_Inc)

      dcJ20Civ_Dec = New DataColumn("J20Civ_Dec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcJ20Civ_Dec)

      dcJ20Civ_Fin = New DataColumn("J20Civ_Fin", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcJ20Civ_Fin)

      dcJ20Fis_Ini = New DataColumn("J20Fis_Ini", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcJ20Fis_Ini)

      dcJ20Fis_Inc = New DataColumn("J20Fis_Inc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcJ20Fis_Inc)

      dcJ20Fis_Dec = New DataColumn("J20Fis_Dec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcJ20Fis_Dec)

      dcJ20Fis_Fin = New DataColumn("J20Fis_Fin", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcJ20Fis_Fin)

      dcJ21Civ_Ini = New DataColumn("J21Civ_Ini", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcJ21Civ_Ini)

      dcJ21Civ_Inc = New DataColumn("J21Civ_Inc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcJ21Civ_Inc)

      dcJ21Civ_Dec = New DataColumn("J21Civ_Dec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcJ21Civ_Dec)

      dcJ21Civ_Fin = New DataColumn("J21Civ_Fin", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcJ21Civ_Fin)

      dcJ21Fis_Ini = New DataColumn("J21Fis_Ini", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcJ21Fis_Ini)

      dcJ21Fis_Inc = New DataColumn("J21Fis_Inc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcJ21Fis_Inc)

      dcJ21Fis_Dec = New DataColumn("J21Fis_Dec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcJ21Fis_Dec)

      dcJ21Fis_Fin = New DataColumn("J21Fis_Fin", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcJ21Fis_Fin)

      ' Int16 column whose row setter, unlike Calc_RJ's, stores any Short without a check.
      dcNumMod_I = New DataColumn("NumMod_I", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcNumMod_I)

      dcProvenienza = New DataColumn("Provenienza", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcProvenienza)

      dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
      ' Limited to three characters and part of the primary key. A null Sys_NumArc cannot be
      ' stored once the key is in place.
      dcSys_NumArc.MaxLength = 3
      Me.Columns.Add(dcSys_NumArc)

      dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      dcSys_Identity.AllowDBNull = False
      ' With seed 1 and step 1, the first row created in a fresh table gets Sys_Identity 1 and the
      ' second gets 2. This is why the column can be non-null without a default.
      dcSys_Identity.AutoIncrement = True
      dcSys_Identity.AutoIncrementSeed = 1
      dcSys_Identity.AutoIncrementStep = 1
      Me.Columns.Add(dcSys_Identity)

      dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      ' Non-null with neither a default nor auto-increment. A row whose Sys_NumDic is still DBNull
      ' is refused by Rows.Add with NoNullAllowedException, so it must be set before
      ' Add_760_187Row.
      dcSys_NumDic.AllowDBNull = False
      Me.Columns.Add(dcSys_NumDic)

      ' The final True makes this the table's PrimaryKey. That also makes the three columns
      ' non-null and lets FindByKey use Rows.Find. Example: with a row keyed "A1", "B", "001"
      ' already present, adding another row with the same three values throws ConstraintException
      ' while constraints are enforced.
      Me.Constraints.Add(New UniqueConstraint("Uqc760_187", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcSys_NumArc}, True))
    End Sub

    ''' <summary>
    ''' The ...Column properties return the cached fields. On a table built by the DataTable
    ''' constructor they return Nothing until InitVars has run.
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

    ''' <summary>
    ''' Key column. Row code uses this property both to index the cell and to pass the column name
    ''' to the helpers.
    ''' </summary>
    Public ReadOnly Property ChiavePadreColumn() As DataColumn
      Get
        Return dcChiavePadre
      End Get
    End Property

    Public ReadOnly Property ChiaveCustomColumn() As DataColumn
      Get
        Return dcChiaveCustom
      End Get
    End Property

    Public ReadOnly Property Calc_RJColumn() As DataColumn
      Get
        Return dcCalc_RJ
      End Get
    End Property

    Public ReadOnly Property CodFisContColumn() As DataColumn
      Get
        Return dcCodFisCont
      End Get
    End Property

    Public ReadOnly Property ForzaDatiColumn() As DataColumn
      Get
        Return dcForzaDati
      End Get
    End Property

    Public ReadOnly Property J8Column() As DataColumn
      Get
        Return dcJ8
      End Get
    End Property

    Public ReadOnly Property J9DiCuiColumn() As DataColumn
      Get
        Return dcJ9DiCui
      End Get
    End Property

    Public ReadOnly Property J9PlusvColumn() As DataColumn
      Get
        Return dcJ9Plusv
      End Get
    End Property

    Public ReadOnly Property J9Column() As DataColumn
      Get
        Return dcJ9
      End Get
    End Property

    Public ReadOnly Property J10Column() As DataColumn
      Get
        Return dcJ10
      End Get
    End Property

    Public ReadOnly Property J11ContrColumn() As DataColumn
      Get
        Return dcJ11Contr
      End Get
    End Property

    Public ReadOnly Property J11RetiColumn() As DataColumn
      Get
        Return dcJ11Reti
      End Get
    End Property

    Public ReadOnly Property J11Column() As DataColumn
      Get
        Return dcJ11
      End Get
    End Property

    Public ReadOnly Property J12Column() As DataColumn
      Get
        Return dcJ12
      End Get
    End Property

    Public ReadOnly Property J15Column() As DataColumn
      Get
        Return dcJ15
      End Get
    End Property

    Public ReadOnly Property J15TrustColumn() As DataColumn
      Get
        Return dcJ15Trust
      End Get
    End Property

    Public ReadOnly Property J16Column() As DataColumn
      Get
        Return dcJ16
      End Get
    End Property

    Public ReadOnly Property J17Column() As DataColumn
      Get
        Return dcJ17
      End Get
    End Property

    Public ReadOnly Property J18c1Column() As DataColumn
      Get
        Return dcJ18c1
      End Get
    End Property

    ''' <summary>
    ''' Returns the only Decimal amount column.
    ''' </summary>
    Public ReadOnly Property J18c2Column() As DataColumn
      Get
        Return dcJ18c2
      End Get
    End Property

    Public ReadOnly Property J18c3Column() As DataColumn
      Get
        Return dcJ18c3
      End Get
    End Property

    Public ReadOnly Property J19Civ_IniColumn() As DataColumn
      Get
        Return dcJ19Civ_Ini
      End Get
    End Property

    Public ReadOnly Property J19Civ_IncColumn() As DataColumn
      Get
        Return dcJ19Civ_Inc
      End Get
    End Property

    Public ReadOnly Property J19Civ_DecColumn() As DataColumn
      Get
        Return dcJ19Civ_Dec
      End Get
    End Property

    Public ReadOnly Property J19Civ_FinColumn() As DataColumn
      Get
        Return dcJ19Civ_Fin
      End Get
    End Property

    Public ReadOnly Property J19Fis_IniColumn() As DataColumn
      Get
        Return dcJ19Fis_Ini
      End Get
    End Property

    Public ReadOnly Property J19Fis_IncColumn() As DataColumn
      Get
        Return dcJ19Fis_Inc
      End Get
    End Property

    Public ReadOnly Property J19Fis_DecColumn() As DataColumn
      Get
        Return dcJ19Fis_Dec
      End Get
    End Property

    Public ReadOnly Property J19Fis_FinColumn() As DataColumn
      Get
        Return dcJ19Fis_Fin
      End Get
    End Property

    Public ReadOnly Property J20Civ_IniColumn() As DataColumn
      Get
        Return dcJ20Civ_Ini
      End Get
    End Property

    Public ReadOnly Property J20Civ_IncColumn() As DataColumn
      Get
        Return dcJ20Civ_Inc
      End Get
    End Property

    Public ReadOnly Property J20Civ_DecColumn() As DataColumn
      Get
        Return dcJ20Civ_Dec
      End Get
    End Property

    Public ReadOnly Property J20Civ_FinColumn() As DataColumn
      Get
        Return dcJ20Civ_Fin
      End Get
    End Property

    Public ReadOnly Property J20Fis_IniColumn() As DataColumn
      Get
        Return dcJ20Fis_Ini
      End Get
    End Property

    Public ReadOnly Property J20Fis_IncColumn() As DataColumn
      Get
        Return dcJ20Fis_Inc
      End Get
    End Property

    Public ReadOnly Property J20Fis_DecColumn() As DataColumn
      Get
        Return dcJ20Fis_Dec
      End Get
    End Property

    Public ReadOnly Property J20Fis_FinColumn() As DataColumn
      Get
        Return dcJ20Fis_Fin
      End Get
    End Property

    Public ReadOnly Property J21Civ_IniColumn() As DataColumn
      Get
        Return dcJ21Civ_Ini
      End Get
    End Property

    Public ReadOnly Property J21Civ_IncColumn() As DataColumn
      Get
        Return dcJ21Civ_Inc
      End Get
    End Property

    Public ReadOnly Property J21Civ_DecColumn() As DataColumn
      Get
        Return dcJ21Civ_Dec
      End Get
    End Property

    Public ReadOnly Property J21Civ_FinColumn() As DataColumn
      Get
        Return dcJ21Civ_Fin
      End Get
    End Property

    Public ReadOnly Property J21Fis_IniColumn() As DataColumn
      Get
        Return dcJ21Fis_Ini
      End Get
    End Property

    Public ReadOnly Property J21Fis_IncColumn() As DataColumn
      Get
        Return dcJ21Fis_Inc
      End Get
    End Property

    Public ReadOnly Property J21Fis_DecColumn() As DataColumn
      Get
        Return dcJ21Fis_Dec
      End Get
    End Property

    Public ReadOnly Property J21Fis_FinColumn() As DataColumn
      Get
        Return dcJ21Fis_Fin
      End Get
    End Property

    Public ReadOnly Property NumMod_IColumn() As DataColumn
      Get
        Return dcNumMod_I
      End Get
    End Property

    Public ReadOnly Property ProvenienzaColumn() As DataColumn
      Get
        Return dcProvenienza
      End Get
    End Property

    ''' <summary>
    ''' Key column, returned for code that builds filters or lookups on the full three-part key.
    ''' </summary>
    Public ReadOnly Property Sys_NumArcColumn() As DataColumn
      Get
        Return dcSys_NumArc
      End Get
    End Property

    ''' <summary>
    ''' Returns the auto-increment column.
    ''' </summary>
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
    ''' Rows.Count includes rows marked Deleted until AcceptChanges removes them, so this can exceed
    ''' the number of live rows.
    ''' </summary>
    Public ReadOnly Property Count() As Integer
      Get
        Return Me.Rows.Count
      End Get
    End Property

    Public Default ReadOnly Property Item(ByVal index As Integer) As _760_187Row
      Get
        ' An index outside 0 to Count - 1 throws IndexOutOfRangeException. The CType succeeds
        ' because NewRowFromBuilder creates every row of this table as _760_187Row.
        Return CType(Me.Rows(index), _760_187Row)
      End Get
    End Property

    Public Overrides Function Clone() As DataTable
      ' MyBase.Clone copies structure but not rows, and the CType holds because the copy is
      ' created with this table's runtime type.
      Dim cln As _760_187DataTable = CType(MyBase.Clone, _760_187DataTable)
      ' Binds the clone's column fields to the clone's columns, found by name. Without this, the
      ' clone's ...Column properties would not refer to its own columns.
      cln.InitVars()
      Return cln
    End Function

    Public Function New_760_187Row() As _760_187Row
      ' NewRow creates a detached row with defaults applied, including the next Sys_Identity. The
      ' row is not in the table until Add_760_187Row is called.
      Return CType(Me.NewRow, _760_187Row)
    End Function

    Public Sub Remove_760_187Row(ByVal row As _760_187Row)
      ' Rows.Remove detaches the row outright instead of marking it Deleted, so GetChanges will
      ' not report the removal.
      Me.Rows.Remove(row)
    End Sub

    Public Sub Add_760_187Row(ByVal row As _760_187Row)
      ' Rows.Add checks the non-null columns and, while constraints are enforced, the unique key.
      ' A duplicate key throws ConstraintException, and a row that already belongs to a table
      ' throws ArgumentException.
      Me.Rows.Add(row)
    End Sub

    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
      ' Enumerates the table's rows as DataRow objects, including rows marked Deleted.
      Return Me.Rows.GetEnumerator
    End Function

    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
      ' DataTable calls this for every row it creates, whether through NewRow, loading or merging.
      ' That is what makes the casts in Item and New_760_187Row safe.
      Return New _760_187Row(builder)
    End Function

    Protected Overrides Function GetRowType() As System.Type
      ' Tells DataTable the row type so that its internal row arrays are created as _760_187Row
      ' arrays.
      Return GetType(_760_187Row)
    End Function

    Public Function FindByKey(ChiavePadre As String, ChiaveCustom As String, Sys_NumArc As String) As _760_187Row
      ' The arguments must follow the column order of the key constraint. Find returns Nothing
      ' when no row matches, so this returns Nothing. It throws MissingPrimaryKeyException if the
      ' table has no primary key, for example one rebuilt from a schema without it.
      Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _760_187Row)
    End Function
  End Class

  ''' <summary>
  ''' Typed row whose properties wrap the base helpers. Each getter passes the current cell value
  ''' and the column name, and each setter passes the current cell, the new value and the column
  ''' name.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThrough()> Public Class _760_187Row
    Inherits DataRowBase

    ''' <summary>
    ''' Cached typed table of this row, used to reach the column fields without casting on every
    ''' access.
    ''' </summary>
    Private dt760_187 As _760_187DataTable

    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)
      ' The builder has already attached the row to its table, so Table can be cast here. The cast
      ' succeeds because NewRowFromBuilder is only reached from this table type.
      dt760_187 = CType(Table, _760_187DataTable)
    End Sub

    Public Property FLAG() As String
      Get
        ' The cell is read as Me(column) and handed to GetFieldString together with the column
        ' name; the conversion from the stored value to String is done by that helper.
        Return GetFieldString(Me(dt760_187.FLAGColumn), dt760_187.FLAGColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        ' SetField receives the current cell value, the new value and the column name. The
        ' column's MaxLength of 1 still applies to what is finally stored.
        SetField(Me(dt760_187.FLAGColumn), Value, dt760_187.FLAGColumn.ColumnName)
      End Set
    End Property

    Public Property DatVar() As String
      Get
        Return GetFieldString(Me(dt760_187.DatVarColumn), dt760_187.DatVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_187.DatVarColumn), Value, dt760_187.DatVarColumn.ColumnName)
      End Set
    End Property

    Public Property OraVar() As String
      Get
        Return GetFieldString(Me(dt760_187.OraVarColumn), dt760_187.OraVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_187.OraVarColumn), Value, dt760_187.OraVarColumn.ColumnName)
      End Set
    End Property

    Public Property FlagEdit() As String
      Get
        Return GetFieldString(Me(dt760_187.FlagEditColumn), dt760_187.FlagEditColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_187.FlagEditColumn), Value, dt760_187.FlagEditColumn.ColumnName)
      End Set
    End Property

    Public Property ChiavePadre() As String
      Get
        Return GetFieldString(Me(dt760_187.ChiavePadreColumn), dt760_187.ChiavePadreColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        ' ChiavePadre is part of the primary key, so changing it on a row already in the table
        ' re-checks the key and can throw ConstraintException on a duplicate.
        SetField(Me(dt760_187.ChiavePadreColumn), Value, dt760_187.ChiavePadreColumn.ColumnName)
      End Set
    End Property

    Public Property ChiaveCustom() As String
      Get
        Return GetFieldString(Me(dt760_187.ChiaveCustomColumn), dt760_187.ChiaveCustomColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        ' Key column, like ChiavePadre. The column holds at most three characters.
        SetField(Me(dt760_187.ChiaveCustomColumn), Value, dt760_187.ChiaveCustomColumn.ColumnName)
      End Set
    End Property

    Public Property Calc_RJ() As Short
      Get
        Return GetFieldShort(Me(dt760_187.Calc_RJColumn), dt760_187.Calc_RJColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        ' The check is a substring test on the text form of the value. For 1, the text "1" is
        ' found in "0|1" and the value is stored. For 10, the text "10" is not a substring and is
        ' rejected, and -1 is rejected the same way.
        If Not "0|1".Contains(Value.ToString) Then
          ' A rejected value only raises a modal message box, which blocks until the user closes
          ' it. The field keeps bridator old value and no exception reaches the caller, so a caller
          ' learns the outcome only by reading Calc_RJ back.
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_RJ della tabella 760_187", Value.ToString))
        Else
          SetField(Me(dt760_187.Calc_RJColumn), Value, dt760_187.Calc_RJColumn.ColumnName)
        End If
      End Set
    End Property

    Public Property CodFisCont() As String
      Get
        Return GetFieldString(Me(dt760_187.CodFisContColumn), dt760_187.CodFisContColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_187.CodFisContColumn), Value, dt760_187.CodFisContColumn.ColumnName)
      End Set
    End Property

    Public Property ForzaDati() As String
      Get
        Return GetFieldString(Me(dt760_187.ForzaDatiColumn), dt760_187.ForzaDatiColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_187.ForzaDatiColumn), Value, dt760_187.ForzaDatiColumn.ColumnName)
      End Set
    End Property

    Public Property J8() As Long
      Get
        ' The parameterless form always passes False as the third argument of GetFieldLong.
        Return GetFieldLong(Me(dt760_187.J8Column), dt760_187.J8Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_187.J8Column), Value, dt760_187.J8Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Read-only overload of J8 selected by its Boolean argument, which goes to GetFieldLong
    ''' unchanged. The J amounts below follow the same two-form pattern.
    ''' </summary>
    Public ReadOnly Property J8(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldLong(Me(dt760_187.J8Column), dt760_187.J8Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property J9DiCui() As Long
      Get
        Return GetFieldLong(Me(dt760_187.J9DiCuiColumn), dt760_187.J9DiCuiColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_187.J9DiCuiColumn), Value, dt760_187.J9DiCuiColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property J9DiCui(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldLong(Me(dt760_187.J9DiCuiColumn), dt760_187.J9DiCuiColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property J9Plusv() As Long
      Get
        Return GetFieldLong(Me(dt760_187.J9PlusvColumn), dt760_187.J9PlusvColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_187.J9PlusvColumn), Value, dt760_187.J9PlusvColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property J9Plusv(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldLong(Me(dt760_187.J9PlusvColumn), dt760_187.J9PlusvColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property J9() As Long
      Get
        Return GetFieldLong(Me(dt760_187.J9Column), dt760_187.J9Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_187.J9Column), Value, dt760_187.J9Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property J9(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldLong(Me(dt760_187.J9Column), dt760_187.J9Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property J10() As Long
      Get
        Return GetFieldLong(Me(dt760_187.J10Column), dt760_187.J10Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_187.J10Column), Value, dt760_187.J10Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property J10(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldLong(Me(dt760_187.J10Column), dt760_187.J10Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Same pattern as J8: a read-write form that passes False, and a read-only form that passes
    ''' the caller's flag.
    ''' </summary>
    Public Property J11Contr() As Long
      Get
        Return GetFieldLong(Me(dt760_187.J11ContrColumn), dt760_187.J11ContrColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_187.J11ContrColumn), Value, dt760_187.J11ContrColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property J11Contr(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldLong(Me(dt760_187.J11ContrColumn), dt760_187.J11ContrColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property J11Reti() As Long
      Get
        Return GetFieldLong(Me(dt760_187.J11RetiColumn), dt760_187.J11RetiColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_187.J11RetiColumn), Value, dt760_187.J11RetiColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property J11Reti(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldLong(Me(dt760_187.J11RetiColumn), dt760_187.J11RetiColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property J11() As Long
      Get
        Return GetFieldLong(Me(dt760_187.J11Column), dt760_187.J11Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_187.J11Column), Value, dt760_187.J11Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property J11(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldLong(Me(dt760_187.J11Column), dt760_187.J11Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property J12() As Long
      Get
        Return GetFieldLong(Me(dt760_187.J12Column), dt760_187.J12Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_187.J12Column), Value, dt760_187.J12Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property J12(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldLong(Me(dt760_187.J12Column), dt760_187.J12Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property J15() As Long
      Get
        Return GetFieldLong(Me(dt760_187.J15Column), dt760_187.J15Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_187.J15Column), Value, dt760_187.J15Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property J15(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldLong(Me(dt760_187.J15Column), dt760_187.J15Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property J15Trust() As Long
      Get
        Return GetFieldLong(Me(dt760_187.J15TrustColumn), dt760_187.J15TrustColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_187.J15TrustColumn), Value, dt760_187.J15TrustColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property J15Trust(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldLong(Me(dt760_187.J15TrustColumn), dt760_187.J15TrustColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property J16() As Long
      Get
        Return GetFieldLong(Me(dt760_187.J16Column), dt760_187.J16Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_187.J16Column), Value, dt760_187.J16Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property J16(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldLong(Me(dt760_187.J16Column), dt760_187.J16Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property J17() As Long
      Get
        Return GetFieldLong(Me(dt760_187.J17Column), dt760_187.J17Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_187.J17Column), Value, dt760_187.J17Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property J17(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldLong(Me(dt760_187.J17Column), dt760_187.J17Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property J18c1() As Long
      Get
        Return GetFieldLong(Me(dt760_187.J18c1Column), dt760_187.J18c1Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_187.J18c1Column), Value, dt760_187.J18c1Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property J18c1(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldLong(Me(dt760_187.J18c1Column), dt760_187.J18c1Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Decimal counterpart of the J8 pattern, read through GetFieldDec. Both the read-write and the
    ''' read-only form return Decimal.
    ''' </summary>
    Public Property J18c2() As Decimal
      Get
        Return GetFieldDec(Me(dt760_187.J18c2Column), dt760_187.J18c2Column.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        SetField(Me(dt760_187.J18c2Column), Value, dt760_187.J18c2Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' The caller's flag reaches GetFieldDec unchanged, mirroring the Long overloads.
    ''' </summary>
    Public ReadOnly Property J18c2(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dt760_187.J18c2Column), dt760_187.J18c2Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property J18c3() As Long
      Get
        Return GetFieldLong(Me(dt760_187.J18c3Column), dt760_187.J18c3Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_187.J18c3Column), Value, dt760_187.J18c3Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property J18c3(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldLong(Me(dt760_187.J18c3Column), dt760_187.J18c3Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Start of the J19 group, with the Civ properties followed by the Fis properties, each with
    ''' _Ini, _Inc, _Dec and _Fin. Every one of them uses the J8 two-form pattern on an Int64
    ''' column.
    ''' </summary>
    Public Property J19Civ_Ini() As Long
      Get
        Return GetFieldLong(Me(dt760_187.J19Civ_IniColumn), dt760_187.J19Civ_IniColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_187.J19Civ_IniColumn), Value, dt760_187.J19Civ_IniColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property J19Civ_Ini(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldLong(Me(dt760_187.J19Civ_IniColumn), dt760_187.J19Civ_IniColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property J19Civ_Inc() As Long
      Get
        Return GetFieldLong(Me(dt760_187.J19Civ_IncColumn), dt760_187.J19Civ_IncColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_187.J19Civ_IncColumn), Value, dt760_187.J19Civ_IncColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property J19Civ_Inc(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldLong(Me(dt760_187.J19Civ_IncColumn), dt760_187.J19Civ_IncColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property J19Civ_Dec() As Long
      Get
        Return GetFieldLong(Me(dt760_187.J19Civ_DecColumn), dt760_187.J19Civ_DecColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_187.J19Civ_DecColumn), Value, dt760_187.J19Civ_DecColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property J19Civ_Dec(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldLong(Me(dt760_187.J19Civ_DecColumn), dt760_187.J19Civ_DecColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property J19Civ_Fin() As Long
      Get
        Return GetFieldLong(Me(dt760_187.J19Civ_FinColumn), dt760_187.J19Civ_FinColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_187.J19Civ_FinColumn), Value, dt760_187.J19Civ_FinColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property J19Civ_Fin(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldLong(Me(dt760_187.J19Civ_FinColumn), dt760_187.J19Civ_FinColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property J19Fis_Ini() As Long
      Get
        Return GetFieldLong(Me(dt760_187.J19Fis_IniColumn), dt760_187.J19Fis_IniColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_187.J19Fis_IniColumn), Value, dt760_187.J19Fis_IniColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property J19Fis_Ini(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldLong(Me(dt760_187.J19Fis_IniColumn), dt760_187.J19Fis_IniColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property J19Fis_Inc() As Long
      Get
        Return GetFieldLong(Me(dt760_187.J19Fis_IncColumn), dt760_187.J19Fis_IncColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_187.J19Fis_IncColumn), Value, dt760_187.J19Fis_IncColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property J19Fis_Inc(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldLong(Me(dt760_187.J19Fis_IncColumn), dt760_187.J19Fis_IncColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property J19Fis_Dec() As Long
      Get
        Return GetFieldLong(Me(dt760_187.J19Fis_DecColumn), dt760_187.J19Fis_DecColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_187.J19Fis_DecColumn), Value, dt760_187.J19Fis_DecColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property J19Fis_Dec(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldLong(Me(dt760_187.J19Fis_DecColumn), dt760_187.J19Fis_DecColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property J19Fis_Fin() As Long
      Get
        Return GetFieldLong(Me(dt760_187.J19Fis_FinColumn), dt760_187.J19Fis_FinColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_187.J19Fis_FinColumn), Value, dt760_187.J19Fis_FinColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property J19Fis_Fin(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldLong(Me(dt760_187.J19Fis_FinColumn), dt760_187.J19Fis_FinColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Start of the J20 group, laid out the same way as J19.
    ''' </summary>
    Public Property J20Civ_Ini() As Long
      Get
        Return GetFieldLong(Me(dt760_187.J20Civ_IniColumn), dt760_187.J20Civ_IniColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_187.J20Civ_IniColumn), Value, dt760_187.J20Civ_IniColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property J20Civ_Ini(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldLong(Me(dt760_187.J20Civ_IniColumn), dt760_187.J20Civ_IniColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property J20Civ_Inc() As Long
      Get
        Return GetFieldLong(Me(dt760_187.J20Civ_IncColumn), dt760_187.J20Civ_IncColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_187.J20Civ_IncColumn), Value, dt760_187.J20Civ_IncColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property J20Civ_Inc(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldLong(Me(dt760_187.J20Civ_IncColumn), dt760_187.J20Civ_IncColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property J20Civ_Dec() As Long
      Get
        Return GetFieldLong(Me(dt760_187.J20Civ_DecColumn), dt760_187.J20Civ_DecColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_187.J20Civ_DecColumn), Value, dt760_187.J20Civ_DecColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property J20Civ_Dec(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldLong(Me(dt760_187.J20Civ_DecColumn), dt760_187.J20Civ_DecColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property J20Civ_Fin() As Long
      Get
        Return GetFieldLong(Me(dt760_187.J20Civ_FinColumn), dt760_187.J20Civ_FinColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_187.J20Civ_FinColumn), Value, dt760_187.J20Civ_FinColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property J20Civ_Fin(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldLong(Me(dt760_187.J20Civ_FinColumn), dt760_187.J20Civ_FinColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property J20Fis_Ini() As Long
      Get
        Return GetFieldLong(Me(dt760_187.J20Fis_IniColumn), dt760_187.J20Fis_IniColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_187.J20Fis_IniColumn), Value, dt760_187.J20Fis_IniColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property J20Fis_Ini(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldLong(Me(dt760_187.J20Fis_IniColumn), dt760_187.J20Fis_IniColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property J20Fis_Inc() As Long
      Get
        Return GetFieldLong(Me(dt760_187.J20Fis_IncColumn), dt760_187.J20Fis_IncColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_187.J20Fis_IncColumn), Value, dt760_187.J20Fis_IncColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property J20Fis_Inc(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldLong(Me(dt760_187.J20Fis_IncColumn), dt760_187.J20Fis_IncColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property J20Fis_Dec() As Long
      Get
        Return GetFieldLong(Me(dt760_187.J20Fis_DecColumn), dt760_187.J20Fis_DecColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_187.J20Fis_DecColumn), Value, dt760_187.J20Fis_DecColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property J20Fis_Dec(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldLong(Me(dt760_187.J20Fis_DecColumn), dt760_187.J20Fis_DecColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property J20Fis_Fin() As Long
      Get
        Return GetFieldLong(Me(dt760_187.J20Fis_FinColumn), dt760_187.J20Fis_FinColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_187.J20Fis_FinColumn), Value, dt760_187.J20Fis_FinColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property J20Fis_Fin(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldLong(Me(dt760_187.J20Fis_FinColumn), dt760_187.J20Fis_FinColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Start of the J21 group, laid out the same way as J19 and J20.
    ''' </summary>
    Public Property J21Civ_Ini() As Long
      Get
        Return GetFieldLong(Me(dt760_187.J21Civ_IniColumn), dt760_187.J21Civ_IniColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_187.J21Civ_IniColumn), Value, dt760_187.J21Civ_IniColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property J21Civ_Ini(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldLong(Me(dt760_187.J21Civ_IniColumn), dt760_187.J21Civ_IniColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property J21Civ_Inc() As Long
      Get
        Return GetFieldLong(Me(dt760_187.J21Civ_IncColumn), dt760_187.J21Civ_IncColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_187.J21Civ_IncColumn), Value, dt760_187.J21Civ_IncColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property J21Civ_Inc(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldLong(Me(dt760_187.J21Civ_IncColumn), dt760_187.J21Civ_IncColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property J21Civ_Dec() As Long
      Get
        Return GetFieldLong(Me(dt760_187.J21Civ_DecColumn), dt760_187.J21Civ_DecColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_187.J21Civ_DecColumn), Value, dt760_187.J21Civ_DecColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property J21Civ_Dec(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldLong(Me(dt760_187.J21Civ_DecColumn), dt760_187.J21Civ_DecColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property J21Civ_Fin() As Long
      Get
        Return GetFieldLong(Me(dt760_187.J21Civ_FinColumn), dt760_187.J21Civ_FinColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_187.J21Civ_FinColumn), Value, dt760_187.J21Civ_FinColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property J21Civ_Fin(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldLong(Me(dt760_187.J21Civ_FinColumn), dt760_187.J21Civ_FinColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property J21Fis_Ini() As Long
      Get
        Return GetFieldLong(Me(dt760_187.J21Fis_IniColumn), dt760_187.J21Fis_IniColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_187.J21Fis_IniColumn), Value, dt760_187.J21Fis_IniColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property J21Fis_Ini(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldLong(Me(dt760_187.J21Fis_IniColumn), dt760_187.J21Fis_IniColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property J21Fis_Inc() As Long
      Get
        Return GetFieldLong(Me(dt760_187.J21Fis_IncColumn), dt760_187.J21Fis_IncColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_187.J21Fis_IncColumn), Value, dt760_187.J21Fis_IncColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property J21Fis_Inc(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldLong(Me(dt760_187.J21Fis_IncColumn), dt760_187.J21Fis_IncColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property J21Fis_Dec() As Long
      Get
        Return GetFieldLong(Me(dt760_187.J21Fis_DecColumn), dt760_187.J21Fis_DecColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_187.J21Fis_DecColumn), Value, dt760_187.J21Fis_DecColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property J21Fis_Dec(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldLong(Me(dt760_187.J21Fis_DecColumn), dt760_187.J21Fis_DecColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property J21Fis_Fin() As Long
      Get
        Return GetFieldLong(Me(dt760_187.J21Fis_FinColumn), dt760_187.J21Fis_FinColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_187.J21Fis_FinColumn), Value, dt760_187.J21Fis_FinColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property J21Fis_Fin(ByVal bolNegative As Boolean) As Long
      Get
        ' The last of the Boolean-argument overloads. The remaining properties have a single form.
        Return GetFieldLong(Me(dt760_187.J21Fis_FinColumn), dt760_187.J21Fis_FinColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Stores any Short without a range check, unlike Calc_RJ.
    ''' </summary>
    Public Property NumMod_I() As Short
      Get
        Return GetFieldShort(Me(dt760_187.NumMod_IColumn), dt760_187.NumMod_IColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        SetField(Me(dt760_187.NumMod_IColumn), Value, dt760_187.NumMod_IColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Int16 column read through GetFieldShort and stored without validation.
    ''' </summary>
    Public Property Provenienza() As Short
      Get
        Return GetFieldShort(Me(dt760_187.ProvenienzaColumn), dt760_187.ProvenienzaColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        SetField(Me(dt760_187.ProvenienzaColumn), Value, dt760_187.ProvenienzaColumn.ColumnName)
      End Set
    End Property

    Public Property Sys_NumArc() As String
      Get
        Return GetFieldString(Me(dt760_187.Sys_NumArcColumn), dt760_187.Sys_NumArcColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        ' Third key column. Changing it on a row in the table re-checks the unique key together
        ' with ChiavePadre and ChiaveCustom.
        SetField(Me(dt760_187.Sys_NumArcColumn), Value, dt760_187.Sys_NumArcColumn.ColumnName)
      End Set
    End Property

    Public Property Sys_Identity() As Int32
      Get
        Return GetFieldInt(Me(dt760_187.Sys_IdentityColumn), dt760_187.Sys_IdentityColumn.ColumnName)
      End Get
      Set(ByVal Value As Int32)
        ' The column is not read-only, so this setter can replace the value generated by
        ' auto-increment.
        SetField(Me(dt760_187.Sys_IdentityColumn), Value, dt760_187.Sys_IdentityColumn.ColumnName)
      End Set
    End Property

    Public Property Sys_NumDic() As Int32
      Get
        Return GetFieldInt(Me(dt760_187.Sys_NumDicColumn), dt760_187.Sys_NumDicColumn.ColumnName)
      End Get
      Set(ByVal Value As Int32)
        ' Must hold a value before the row is added, because the column refuses DBNull and
        ' supplies no value of its own.
        SetField(Me(dt760_187.Sys_NumDicColumn), Value, dt760_187.Sys_NumDicColumn.ColumnName)
      End Set
    End Property
  End Class
End Class
