' Defines a typed DataSet with one table named 760_219. Its nested table class declares the
' columns, their types and lengths, and a three-column primary key. Its nested row class exposes
' each column as a typed property. A fresh instance builds the table through InitClass.
' Deserialization instead rebuilds the table from the schema string in the SerializationInfo and
' then calls InitVars to bind the cached column fields by name, and Clone rebinds the copy the
' same way. Rows reach their cells through the cached table and its column fields, so any path
' that creates the table without InitClass must run InitVars before a row property is used.
Option Strict Off
Option Explicit On
Imports System
Imports System.Xml


''' <summary>
'''Dataset tipizzato generato com'e' stato reso un dataset flat
''' </summary>
<System.Diagnostics.DebuggerStepThrough(), _
 Serializable()> Public Class ds760_219
  Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
  ''' <summary>
  ''' Cached reference to the set's typed table. InitClass assigns the table it creates, and
  ''' InitVars looks it up by the name 760_219. It stays Nothing when a deserialized schema had no
  ''' table of that name, and the _760_219 property then returns Nothing.
  ''' </summary>
  Private dt760_219 As _760_219DataTable

  ''' <summary>
  ''' Builds an empty set with bridator table, columns and composite key already in place.
  ''' </summary>
  Public Sub New()
    MyBase.New()
    ' InitClass creates the table with all its columns and the key in one step, so this path needs
    ' no InitVars call.
    InitClass()
  End Sub
  'Costruttore chiamato in deserializzazione
  Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
    ' The schema is stored as an XML schema string under the key XmlSchema. With Option Strict
    ' Off, the Object returned by GetValue is converted to String implicitly.
    Dim strSchema As String = info.GetValue("XmlSchema", GetType(String))


    ' When no schema was stored, the set is built as a new empty one, as the parameterless
    ' constructor does. GetSerializationData at the end still runs on this branch.
    If Not (strSchema) Is Nothing Then
      ' A throwaway DataSet parses the schema, so its name, its constraint setting and its table
      ' shape can be copied into this typed instance.
      Dim ds As DataSet = New DataSet()
      ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
      ' Only a table named 760_219 becomes the typed table. Other tables in the schema are not
      ' added here, though the Merge below with MissingSchemaAction.Add can bring them in as plain
      ' DataTable objects.
      If Not (ds.Tables("760_219")) Is Nothing Then
        ' The table constructor used here copies only the name, so the typed table has no columns
        ' at this point. The Merge fills them in and InitVars binds them.
        Me.Tables.Add(New _760_219DataTable(ds.Tables("760_219")))
      End If
      ' Name and EnforceConstraints come from the stored schema, not from InitClass, so a set
      ' serialized with constraints off comes back with them off.
      Me.DataSetName = ds.DataSetName
      Me.EnforceConstraints = ds.EnforceConstraints
      ' MissingSchemaAction.Add copies the columns and constraints from the schema into the empty
      ' typed table. This is the only place where that table gets bridator columns on this path.
      Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
      ' Must follow the Merge. Before it the table has no columns, and every lookup by name would
      ' leave its column field Nothing.
      InitVars()
    Else
      InitClass()
    End If

    ' Runs on both branches, after the schema is in place, so the stored rows are read into tables
    ' that already have their columns and key.
    GetSerializationData(info, context)
  End Sub

  ''' <summary>
  ''' Binds the cached table and bridator column fields by name. Call it whenever the table was created
  ''' outside InitClass (deserialization, Clone).
  ''' </summary>
  Friend Sub InitVars()
    ' CType needs the table found under this name to be a _760_219DataTable. A missing table
    ' yields Nothing, which the check below handles.
    Me.dt760_219 = CType(MyBase.Tables("760_219"), _760_219DataTable)
    ' Skipping the table-level binding when the table is absent keeps InitVars callable on a set
    ' whose schema lacked that table.
    If Not (Me.dt760_219 Is Nothing) Then
      Me.dt760_219.InitVars()
    End If
  End Sub

  ''' <summary>
  ''' Used by the parameterless constructor and by deserialization when no schema was stored.
  ''' </summary>
  Private Sub InitClass()
    MyBase.DataSetName = "ds760_219"
    ' With constraints enforced, adding a row whose key triple repeats an existing row's raises a
    ' ConstraintException.
    MyBase.EnforceConstraints = True
    
		' The parameterless table constructor runs the table's own InitClass, so the table arrives
		' with all columns and the key and needs no InitVars call.
		Me.dt760_219 = New _760_219DataTable()
		
		' Adding the table to Tables is what makes the InitVars lookup by name find it later, for
		' example after Clone.
		MyBase.Tables.Add(Me.dt760_219)
		
  End Sub

  ''' <summary>
  ''' Returning False keeps DataSet property serialization from writing the Tables collection, since
  ''' the constructors recreate the table themselves.
  ''' </summary>
  Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function

  ''' <summary>
  ''' Relations are skipped in the same way; InitClass adds none.
  ''' </summary>
  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function

  'se in relazione con un'altra tabella questo metodo viene ridefinito dalla classe DataSet associata
  Public Overloads Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
    ' Matching compares the exact runtime type with Is, so a table of a type derived from objtype
    ' does not match. With only the typed table present, GetType(_760_219DataTable) returns it,
    ' while GetType(DataTable) returns Nothing.
    For Each tabella As DataTable In Tables
      If tabella.GetType Is objtype Then
        ' With Option Strict Off, the DataTable is narrowed to DataTableBase at run time. A
        ' matched table that does not derive from DataTableBase would raise an
        ' InvalidCastException here.
        Return tabella
      End If
    Next
    ' Reached when no table has exactly that type, including when objtype is Nothing.
    Return Nothing
  End Function

#Region "Proprieta'"
  Public ReadOnly Property _760_219() As _760_219DataTable
    Get
      ' Returns the cached field rather than doing a lookup, so it reflects the table only after
      ' InitClass or InitVars has run.
      Return Me.dt760_219
    End Get
  End Property
#End Region
  'metodo per il clone


  Public Overrides Function Clone() As DataSet
    ' The cast relies on MyBase.Clone returning an instance of this same class. The copy carries
    ' the schema but no rows. InitVars then binds the copy's cached field to the copy's own table
    ' rather than leaving any link to this instance's table.
    Dim ds As ds760_219 = CType(MyBase.Clone, ds760_219)
    ds.InitVars()
    Return ds
  End Function
  ''' <summary>
  ''' DebuggerStepThrough makes the debugger step over every member of the table class. Enumeration
  ''' through IEnumerable yields the rows of the Rows collection.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThrough()> Public Class _760_219DataTable
    Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
    Implements System.Collections.IEnumerable

    ''' <summary>
    ''' Each field is bound to bridator column by name. All of them are Nothing until InitClass or
    ''' InitVars has run.
    ''' </summary>
    Private dcFLAG, dcDatVar, dcOraVar, dcFlagEdit, dcChiavePadre, dcChiaveCustom As DataColumn

    Private dcCalc_NF As DataColumn
    Private dcNF1_DaGN As DataColumn
    Private dcNF1_DaGC As DataColumn
    Private dcNF1_PerdDaGN As DataColumn
    Private dcNF1_PerdDaGC As DataColumn
    Private dcNF1 As DataColumn
    Private dcNF1_ReddMin As DataColumn
    Private dcNF1_Perd As DataColumn
    Private dcOpStraord As DataColumn
    Private dcSezI_Tot As DataColumn
    Private dcSezI_TotRedMin As DataColumn
    Private dcNF8PerdNoComp As DataColumn
    Private dcNF8ReddPerd As DataColumn
    Private dcNF8ReddMin As DataColumn
    Private dcNF8ReddCompl As DataColumn
    Private dcNF9 As DataColumn
    Private dcNF10 As DataColumn
    Private dcNF11 As DataColumn
    Private dcNF12PerdNoComp As DataColumn
    Private dcNF12ReddPerd As DataColumn
    Private dcTotValCiv As DataColumn
    Private dcTotValFis As DataColumn
    Private dcNF23Par As DataColumn
    Private dcNF23Est As DataColumn
    Private dcNF24 As DataColumn
    Private dcNF34TotNazInt As DataColumn
    Private dcNF34TotNazROL As DataColumn
    Private dcNF34 As DataColumn
    Private dcNumSezI As DataColumn
    Private dcNumSezIII As DataColumn
    Private dcNumSezIV As DataColumn
    Private dcNumSezV_Naz As DataColumn
    Private dcNF1_DaGN_Rid As DataColumn
    Private dcNF1_DaGC_Rid As DataColumn
    Private dcReddCompl_Rid As DataColumn
    Private dcNF12ReddPerd_Rid As DataColumn
    Private dcNF1_PerdDaGN_Rid As DataColumn
    Private dcNF1_PerdDaGC_Rid As DataColumn
    Private dcReddMin_Rid As DataColumn
    Private dcNF12PerdNoComp_Rid As DataColumn
    Private dcNF8PerdNoComp_Rid As DataColumn
    Private dcNF8ReddPerd_Rid As DataColumn
    Private dcNF8ReddMin_Rid As DataColumn
    Private dcNF8ReddCompl_Rid As DataColumn

    ''' <summary>
    ''' The Sys_ fields cover one key column, one auto-numbered column and one required integer
    ''' column; InitClass sets the rules for each.
    ''' </summary>
    Private dcSys_NumArc As DataColumn
    Private dcSys_Identity As DataColumn
    Private dcSys_NumDic As DataColumn


    ''' <summary>
    ''' Builds the full schema through InitClass first, then assigns the base-class settings.
    ''' </summary>
    Friend Sub New()
      MyBase.New("760_219")
      InitClass()
			' NomeDatabase, YearForDbUnico, Schema, OrdineAggiornamento and ProgramNs get the same
			' values in both constructors, so a change here must be repeated in the other one.
			NomeDatabase = "BNSTUDIO-2023"
			YearForDbUnico = "2023"
			Schema = ""
			OrdineAggiornamento = 0
      ProgramNs = "lannodor"
    End Sub

    ''' <summary>
    ''' Only the name is taken from the given table, with no columns or constraints. The caller must
    ''' supply the columns and call InitVars before any column property or row accessor is used, as
    ''' the dataset's deserialization constructor does.
    ''' </summary>
    Friend Sub New(ByVal table As DataTable)
      MyBase.New(table.TableName)
			NomeDatabase = "BNSTUDIO-2023"
			YearForDbUnico = "2023"
			Schema = ""
			OrdineAggiornamento = 0
      ProgramNs = "lannodor"
    End Sub

    ''' <summary>
    ''' Column names here must match those created in InitClass exactly. A name that is not found
    ''' leaves bridator field Nothing, and every row accessor for that column then fails.
    ''' </summary>
    Friend Sub InitVars()
      ' Initialize the DataColumn objects for the column collection.
      Me.dcFLAG = MyBase.Columns("FLAG")
      Me.dcDatVar = MyBase.Columns("DatVar")
      Me.dcOraVar = MyBase.Columns("OraVar")
      Me.dcFlagEdit = MyBase.Columns("FlagEdit")
      Me.dcChiavePadre = MyBase.Columns("ChiavePadre")
      Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
      Me.dcCalc_NF = MyBase.Columns("Calc_NF")
      Me.dcNF1_DaGN = MyBase.Columns("NF1_DaGN")
      Me.dcNF1_DaGC = MyBase.Columns("NF1_DaGC")
      Me.dcNF1_PerdDaGN = MyBase.Columns("NF1_PerdDaGN")
      Me.dcNF1_PerdDaGC = MyBase.Columns("NF1_PerdDaGC")
      Me.dcNF1 = MyBase.Columns("NF1")
      Me.dcNF1_ReddMin = MyBase.Columns("NF1_ReddMin")
      Me.dcNF1_Perd = MyBase.Columns("NF1_Perd")
      Me.dcOpStraord = MyBase.Columns("OpStraord")
      Me.dcSezI_Tot = MyBase.Columns("SezI_Tot")
      Me.dcSezI_TotRedMin = MyBase.Columns("SezI_TotRedMin")
      Me.dcNF8PerdNoComp = MyBase.Columns("NF8PerdNoComp")
      Me.dcNF8ReddPerd = MyBase.Columns("NF8ReddPerd")
      Me.dcNF8ReddMin = MyBase.Columns("NF8ReddMin")
      Me.dcNF8ReddCompl = MyBase.Columns("NF8ReddCompl")
      Me.dcNF9 = MyBase.Columns("NF9")
      Me.dcNF10 = MyBase.Columns("NF10")
      Me.dcNF11 = MyBase.Columns("NF11")
      Me.dcNF12PerdNoComp = MyBase.Columns("NF12PerdNoComp")
      Me.dcNF12ReddPerd = MyBase.Columns("NF12ReddPerd")
      Me.dcTotValCiv = MyBase.Columns("TotValCiv")
      Me.dcTotValFis = MyBase.Columns("TotValFis")
      Me.dcNF23Par = MyBase.Columns("NF23Par")
      Me.dcNF23Est = MyBase.Columns("NF23Est")
      Me.dcNF24 = MyBase.Columns("NF24")
      Me.dcNF34TotNazInt = MyBase.Columns("NF34TotNazInt")
      Me.dcNF34TotNazROL = MyBase.Columns("NF34TotNazROL")
      Me.dcNF34 = MyBase.Columns("NF34")
      Me.dcNumSezI = MyBase.Columns("NumSezI")
      Me.dcNumSezIII = MyBase.Columns("NumSezIII")
      Me.dcNumSezIV = MyBase.Columns("NumSezIV")
      Me.dcNumSezV_Naz = MyBase.Columns("NumSezV_Naz")
      Me.dcNF1_DaGN_Rid = MyBase.Columns("NF1_DaGN_Rid")
      Me.dcNF1_DaGC_Rid = MyBase.Columns("NF1_DaGC_Rid")
      Me.dcReddCompl_Rid = MyBase.Columns("ReddCompl_Rid")
      Me.dcNF12ReddPerd_Rid = MyBase.Columns("NF12ReddPerd_Rid")
      Me.dcNF1_PerdDaGN_Rid = MyBase.Columns("NF1_PerdDaGN_Rid")
      Me.dcNF1_PerdDaGC_Rid = MyBase.Columns("NF1_PerdDaGC_Rid")
      Me.dcReddMin_Rid = MyBase.Columns("ReddMin_Rid")
      Me.dcNF12PerdNoComp_Rid = MyBase.Columns("NF12PerdNoComp_Rid")
      Me.dcNF8PerdNoComp_Rid = MyBase.Columns("NF8PerdNoComp_Rid")
      Me.dcNF8ReddPerd_Rid = MyBase.Columns("NF8ReddPerd_Rid")
      Me.dcNF8ReddMin_Rid = MyBase.Columns("NF8ReddMin_Rid")
      Me.dcNF8ReddCompl_Rid = MyBase.Columns("NF8ReddCompl_Rid")
      Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
      Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
      Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
    End Sub

    Private Sub InitClass()
      ' Initialize the DataColumn objects for the column collection.
      Me.dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
      ' MaxLength limits only String columns. Storing a value longer than one character in this
      ' column is refused with an exception.
      Me.dcFLAG.MaxLength = 1
      MyBase.Columns.Add(Me.dcFLAG)

      Me.dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
      ' DatVar holds up to 6 characters and OraVar up to 4. Only the length is enforced, not any
      ' format.
      Me.dcDatVar.MaxLength = 6
      MyBase.Columns.Add(Me.dcDatVar)

      Me.dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
      Me.dcOraVar.MaxLength = 4
      MyBase.Columns.Add(Me.dcOraVar)

      Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
      Me.dcFlagEdit.MaxLength = 1
      MyBase.Columns.Add(Me.dcFlagEdit)

      ' ChiavePadre allows 4 characters and ChiaveCustom 3. Together with Sys_NumArc, also 3, they
      ' form the key, so the longest key is 4 + 3 + 3 = 10 characters.
      Me.dcChiavePadre = New DataColumn("ChiavePadre", GetType(String), Nothing, System.Data.MappingType.Element)
      Me.dcChiavePadre.MaxLength = 4
      ' The PK entry in ExtendedProperties is only a marker for other code to read. The key that
      ' the table enforces is the UniqueConstraint at the end of InitClass, which also includes
      ' Sys_NumArc without such a marker.
      Me.dcChiavePadre.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcChiavePadre)

      Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
      Me.dcChiaveCustom.MaxLength = 3
      Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcChiaveCustom)
      ' Calc_NF is a Short whose row setter accepts only 0, 1 or 2. The column itself sets no such
      ' limit, so values written through the DataRow indexer do not pass through that check.
      Me.dcCalc_NF = New DataColumn("Calc_NF", GetType(Short), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcCalc_NF)
      ' The Long columns from here on have no default value and no null restriction, so a new row
      ' starts with DBNull in each of them. What the getters return for DBNull is decided by the
      ' base-class helpers.
      Me.dcNF1_DaGN = New DataColumn("NF1_DaGN", GetType(Long), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcNF1_DaGN)
      Me.dcNF1_DaGC = New DataColumn("NF1_DaGC", GetType(Long), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcNF1_DaGC)
      Me.dcNF1_PerdDaGN = New DataColumn("NF1_PerdDaGN", GetType(Long), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcNF1_PerdDaGN)
      Me.dcNF1_PerdDaGC = New DataColumn("NF1_PerdDaGC", GetType(Long), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcNF1_PerdDaGC)
      Me.dcNF1 = New DataColumn("NF1", GetType(Long), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcNF1)
      Me.dcNF1_ReddMin = New DataColumn("NF1_ReddMin", GetType(Long), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcNF1_ReddMin)
      ' One-character code. Unlike Calc_NF and OpStraord, bridator setter checks no allowed values.
      Me.dcNF1_Perd = New DataColumn("NF1_Perd", GetType(String), Nothing, System.Data.MappingType.Element)
      Me.dcNF1_Perd.MaxLength = 1
      MyBase.Columns.Add(Me.dcNF1_Perd)
      ' OpStraord is a Short whose row setter accepts only 0 through 7.
      Me.dcOpStraord = New DataColumn("OpStraord", GetType(Short), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcOpStraord)
      Me.dcSezI_Tot = New DataColumn("SezI_Tot", GetType(Long), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcSezI_Tot)
      Me.dcSezI_TotRedMin = New DataColumn("SezI_TotRedMin", GetType(Long), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcSezI_TotRedMin)
      Me.dcNF8PerdNoComp = New DataColumn("NF8PerdNoComp", GetType(Long), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcNF8PerdNoComp)
      Me.dcNF8ReddPerd = New DataColumn("NF8ReddPerd", GetType(Long), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcNF8ReddPerd)
      Me.dcNF8ReddMin = New DataColumn("NF8ReddMin", GetType(Long), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcNF8ReddMin)
      Me.dcNF8ReddCompl = New DataColumn("NF8ReddCompl", GetType(Long), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcNF8ReddCompl)
      Me.dcNF9 = New DataColumn("NF9", GetType(Long), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcNF9)
      Me.dcNF10 = New DataColumn("NF10", GetType(Long), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcNF10)
      Me.dcNF11 = New DataColumn("NF11", GetType(Long), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcNF11)
      Me.dcNF12PerdNoComp = New DataColumn("NF12PerdNoComp", GetType(Long), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcNF12PerdNoComp)
      Me.dcNF12ReddPerd = New DataColumn("NF12ReddPerd", GetType(Long), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcNF12ReddPerd)
      Me.dcTotValCiv = New DataColumn("TotValCiv", GetType(Long), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcTotValCiv)
      Me.dcTotValFis = New DataColumn("TotValFis", GetType(Long), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcTotValFis)
      Me.dcNF23Par = New DataColumn("NF23Par", GetType(Long), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcNF23Par)
      Me.dcNF23Est = New DataColumn("NF23Est", GetType(Long), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcNF23Est)
      Me.dcNF24 = New DataColumn("NF24", GetType(Long), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcNF24)
      Me.dcNF34TotNazInt = New DataColumn("NF34TotNazInt", GetType(Long), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcNF34TotNazInt)
      Me.dcNF34TotNazROL = New DataColumn("NF34TotNazROL", GetType(Long), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcNF34TotNazROL)
      Me.dcNF34 = New DataColumn("NF34", GetType(Long), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcNF34)
      ' The NumSez columns are Short and, unlike the Long columns, have no bolNegative overload in
      ' the row class.
      Me.dcNumSezI = New DataColumn("NumSezI", GetType(Short), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcNumSezI)
      Me.dcNumSezIII = New DataColumn("NumSezIII", GetType(Short), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcNumSezIII)
      Me.dcNumSezIV = New DataColumn("NumSezIV", GetType(Short), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcNumSezIV)
      Me.dcNumSezV_Naz = New DataColumn("NumSezV_Naz", GetType(Short), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcNumSezV_Naz)
      ' Each _Rid column is a separate Long column alongside the one with the same stem. Nothing
      ' in this class computes either one from the other or keeps them in step.
      Me.dcNF1_DaGN_Rid = New DataColumn("NF1_DaGN_Rid", GetType(Long), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcNF1_DaGN_Rid)
      Me.dcNF1_DaGC_Rid = New DataColumn("NF1_DaGC_Rid", GetType(Long), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcNF1_DaGC_Rid)
      Me.dcReddCompl_Rid = New DataColumn("ReddCompl_Rid", GetType(Long), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcReddCompl_Rid)
      Me.dcNF12ReddPerd_Rid = New DataColumn("NF12ReddPerd_Rid", GetType(Long), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcNF12ReddPerd_Rid)
      Me.dcNF1_PerdDaGN_Rid = New DataColumn("NF1_PerdDaGN_Rid", GetType(Long), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcNF1_PerdDaGN_Rid)
      Me.dcNF1_PerdDaGC_Rid = New DataColumn("NF1_PerdDaGC_Rid", GetType(Long), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcNF1_PerdDaGC_Rid)
      Me.dcReddMin_Rid = New DataColumn("ReddMin_Rid", GetType(Long), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcReddMin_Rid)
      Me.dcNF12PerdNoComp_Rid = New DataColumn("NF12PerdNoComp_Rid", GetType(Long), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcNF12PerdNoComp_Rid)
      Me.dcNF8PerdNoComp_Rid = New DataColumn("NF8PerdNoComp_Rid", GetType(Long), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcNF8PerdNoComp_Rid)
      Me.dcNF8ReddPerd_Rid = New DataColumn("NF8ReddPerd_Rid", GetType(Long), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcNF8ReddPerd_Rid)
      Me.dcNF8ReddMin_Rid = New DataColumn("NF8ReddMin_Rid", GetType(Long), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcNF8ReddMin_Rid)
      Me.dcNF8ReddCompl_Rid = New DataColumn("NF8ReddCompl_Rid", GetType(Long), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcNF8ReddCompl_Rid)
      ' Sys_NumArc is the third key column. Becoming part of the primary key makes it non-nullable
      ' when the constraint below is added, even though AllowDBNull is not set here.
      Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
      Me.dcSys_NumArc.MaxLength = 3
      MyBase.Columns.Add(Me.dcSys_NumArc)
      ' Seed and step of 1 number the rows of each table instance 1, 2, 3 in creation order. The
      ' number is assigned when NewRow creates the row, so a row discarded before Add still uses
      ' up its number. The column is not part of the key.
      Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
      Me.dcSys_Identity.AllowDBNull = False
      Me.dcSys_Identity.AutoIncrement = True
      Me.dcSys_Identity.AutoIncrementSeed = 1
      Me.dcSys_Identity.AutoIncrementStep = 1
      MyBase.Columns.Add(Me.dcSys_Identity)
      ' Sys_NumDic is required but has no default and no auto-increment. A row must be given a
      ' value before it is added, or the add fails with a NoNullAllowedException.
      Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
      Me.dcSys_NumDic.AllowDBNull = False
      MyBase.Columns.Add(Me.dcSys_NumDic)

			
      ' Passing True makes this the table's primary key over ChiavePadre, ChiaveCustom and
      ' Sys_NumArc, in that order, which Rows.Find in FindByKey relies on. The line must come
      ' after all three columns exist in Columns.
      MyBase.Constraints.Add(New UniqueConstraint("Uqc760_219", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcSys_NumArc}, True))
			
    End Sub


    Public ReadOnly Property FLAGColumn() As DataColumn
      Get
        ' Every column property returns its cached field, so each is Nothing until InitClass or
        ' InitVars has bound it. Row accessors read these properties on every call.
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
    Public ReadOnly Property ChiavePadreColumn() As DataColumn
      Get
        Return Me.dcChiavePadre
      End Get
    End Property
    Public ReadOnly Property ChiaveCustomColumn() As DataColumn
      Get
        Return Me.dcChiaveCustom
      End Get
    End Property
    Public ReadOnly Property Calc_NFColumn() As DataColumn
      Get
        Return Me.dcCalc_NF
      End Get
    End Property
    Public ReadOnly Property NF1_DaGNColumn() As DataColumn
      Get
        Return Me.dcNF1_DaGN
      End Get
    End Property
    Public ReadOnly Property NF1_DaGCColumn() As DataColumn
      Get
        Return Me.dcNF1_DaGC
      End Get
    End Property
    Public ReadOnly Property NF1_PerdDaGNColumn() As DataColumn
      Get
        Return Me.dcNF1_PerdDaGN
      End Get
    End Property
    Public ReadOnly Property NF1_PerdDaGCColumn() As DataColumn
      Get
        Return Me.dcNF1_PerdDaGC
      End Get
    End Property
    Public ReadOnly Property NF1Column() As DataColumn
      Get
        Return Me.dcNF1
      End Get
    End Property
    Public ReadOnly Property NF1_ReddMinColumn() As DataColumn
      Get
        Return Me.dcNF1_ReddMin
      End Get
    End Property
    Public ReadOnly Property NF1_PerdColumn() As DataColumn
      Get
        Return Me.dcNF1_Perd
      End Get
    End Property
    Public ReadOnly Property OpStraordColumn() As DataColumn
      Get
        Return Me.dcOpStraord
      End Get
    End Property
    Public ReadOnly Property SezI_TotColumn() As DataColumn
      Get
        Return Me.dcSezI_Tot
      End Get
    End Property
    Public ReadOnly Property SezI_TotRedMinColumn() As DataColumn
      Get
        Return Me.dcSezI_TotRedMin
      End Get
    End Property
    Public ReadOnly Property NF8PerdNoCompColumn() As DataColumn
      Get
        Return Me.dcNF8PerdNoComp
      End Get
    End Property
    Public ReadOnly Property NF8ReddPerdColumn() As DataColumn
      Get
        Return Me.dcNF8ReddPerd
      End Get
    End Property
    Public ReadOnly Property NF8ReddMinColumn() As DataColumn
      Get
        Return Me.dcNF8ReddMin
      End Get
    End Property
    Public ReadOnly Property NF8ReddComplColumn() As DataColumn
      Get
        Return Me.dcNF8ReddCompl
      End Get
    End Property
    Public ReadOnly Property NF9Column() As DataColumn
      Get
        Return Me.dcNF9
      End Get
    End Property
    Public ReadOnly Property NF10Column() As DataColumn
      Get
        Return Me.dcNF10
      End Get
    End Property
    Public ReadOnly Property NF11Column() As DataColumn
      Get
        Return Me.dcNF11
      End Get
    End Property
    Public ReadOnly Property NF12PerdNoCompColumn() As DataColumn
      Get
        Return Me.dcNF12PerdNoComp
      End Get
    End Property
    Public ReadOnly Property NF12ReddPerdColumn() As DataColumn
      Get
        Return Me.dcNF12ReddPerd
      End Get
    End Property
    Public ReadOnly Property TotValCivColumn() As DataColumn
      Get
        Return Me.dcTotValCiv
      End Get
    End Property
    Public ReadOnly Property TotValFisColumn() As DataColumn
      Get
        Return Me.dcTotValFis
      End Get
    End Property
    Public ReadOnly Property NF23ParColumn() As DataColumn
      Get
        Return Me.dcNF23Par
      End Get
    End Property
    Public ReadOnly Property NF23EstColumn() As DataColumn
      Get
        Return Me.dcNF23Est
      End Get
    End Property
    Public ReadOnly Property NF24Column() As DataColumn
      Get
        Return Me.dcNF24
      End Get
    End Property
    Public ReadOnly Property NF34TotNazIntColumn() As DataColumn
      Get
        Return Me.dcNF34TotNazInt
      End Get
    End Property
    Public ReadOnly Property NF34TotNazROLColumn() As DataColumn
      Get
        Return Me.dcNF34TotNazROL
      End Get
    End Property
    Public ReadOnly Property NF34Column() As DataColumn
      Get
        Return Me.dcNF34
      End Get
    End Property
    Public ReadOnly Property NumSezIColumn() As DataColumn
      Get
        Return Me.dcNumSezI
      End Get
    End Property
    Public ReadOnly Property NumSezIIIColumn() As DataColumn
      Get
        Return Me.dcNumSezIII
      End Get
    End Property
    Public ReadOnly Property NumSezIVColumn() As DataColumn
      Get
        Return Me.dcNumSezIV
      End Get
    End Property
    Public ReadOnly Property NumSezV_NazColumn() As DataColumn
      Get
        Return Me.dcNumSezV_Naz
      End Get
    End Property
    Public ReadOnly Property NF1_DaGN_RidColumn() As DataColumn
      Get
        Return Me.dcNF1_DaGN_Rid
      End Get
    End Property
    Public ReadOnly Property NF1_DaGC_RidColumn() As DataColumn
      Get
        Return Me.dcNF1_DaGC_Rid
      End Get
    End Property
    Public ReadOnly Property ReddCompl_RidColumn() As DataColumn
      Get
        Return Me.dcReddCompl_Rid
      End Get
    End Property
    Public ReadOnly Property NF12ReddPerd_RidColumn() As DataColumn
      Get
        Return Me.dcNF12ReddPerd_Rid
      End Get
    End Property
    Public ReadOnly Property NF1_PerdDaGN_RidColumn() As DataColumn
      Get
        Return Me.dcNF1_PerdDaGN_Rid
      End Get
    End Property
    Public ReadOnly Property NF1_PerdDaGC_RidColumn() As DataColumn
      Get
        Return Me.dcNF1_PerdDaGC_Rid
      End Get
    End Property
    Public ReadOnly Property ReddMin_RidColumn() As DataColumn
      Get
        Return Me.dcReddMin_Rid
      End Get
    End Property
    Public ReadOnly Property NF12PerdNoComp_RidColumn() As DataColumn
      Get
        Return Me.dcNF12PerdNoComp_Rid
      End Get
    End Property
    Public ReadOnly Property NF8PerdNoComp_RidColumn() As DataColumn
      Get
        Return Me.dcNF8PerdNoComp_Rid
      End Get
    End Property
    Public ReadOnly Property NF8ReddPerd_RidColumn() As DataColumn
      Get
        Return Me.dcNF8ReddPerd_Rid
      End Get
    End Property
    Public ReadOnly Property NF8ReddMin_RidColumn() As DataColumn
      Get
        Return Me.dcNF8ReddMin_Rid
      End Get
    End Property
    Public ReadOnly Property NF8ReddCompl_RidColumn() As DataColumn
      Get
        Return Me.dcNF8ReddCompl_Rid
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

    Public ReadOnly Property Count() As Integer
      Get
        ' Counts every row in the collection, including rows in the Deleted state, which stay
        ' there until changes are accepted.
        Return MyBase.Rows.Count
      End Get
    End Property

    Public Default ReadOnly Property Item(ByVal index As Integer) As _760_219Row
      Get
        ' Indexes Rows by position. An index outside 0 to Count - 1 throws from the collection,
        ' and a Deleted row at that position is still returned.
        Return CType(MyBase.Rows(index), _760_219Row)
      End Get
    End Property

    Public Overrides Function Clone() As DataTable
      ' As with the dataset's Clone, the copy keeps the schema but no rows. InitVars makes its
      ' column fields point at the copy's own columns.
      Dim dt As _760_219DataTable = CType(MyBase.Clone, _760_219DataTable)
      dt.InitVars()
      Return dt
    End Function

    Public Function New_760_219Row() As _760_219Row
      ' NewRow goes through NewRowFromBuilder, so the result is a typed row with Sys_Identity
      ' already numbered. It stays detached until Add_760_219Row is called.
      Return CType(Me.NewRow, _760_219Row)
    End Function

    Public Sub Remove_760_219Row(ByVal row As _760_219Row)
      ' Rows.Remove drops the row outright instead of marking it Deleted, so no deletion remains
      ' in the table's change tracking for that row.
      Me.Rows.Remove(row)
    End Sub

    Public Sub Add_760_219Row(ByVal row As _760_219Row)
      ' Adding checks the primary key and the non-null Sys_NumDic and Sys_Identity. A duplicate
      ' key triple raises a ConstraintException and the row is not added.
      Me.Rows.Add(row)
    End Sub

    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
      ' Yields rows of the Rows collection, Deleted ones included. Reading a property of a Deleted
      ' row throws, so loops over this enumerator meet the same rule as Item.
      Return Me.Rows.GetEnumerator
    End Function

    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
      ' NewRow calls this for every new row. It is what makes rows instances of _760_219Row, which
      ' the casts in Item and New_760_219Row depend on.
      Return New _760_219Row(builder)
    End Function

    Protected Overrides Function GetRowType() As System.Type
      ' Tells the DataTable which row class it produces, and must name the same class that
      ' NewRowFromBuilder creates.
      Return GetType(_760_219Row)
    End Function
    Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, _
 ByVal Sys_NumArc As String) As _760_219Row
      ' Arguments go in primary-key order: ChiavePadre, ChiaveCustom, Sys_NumArc. Rows.Find gives
      ' Nothing when no row matches, so the result is Nothing too.
      Return CType(MyBase.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _760_219Row)
    End Function

  End Class

  <System.Diagnostics.DebuggerStepThrough()> Public Class _760_219Row
    Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

    ''' <summary>
    ''' Owning table cached once by the constructor. Each property reaches its column through this
    ''' table's bound column fields.
    ''' </summary>
    Private dt760_219 As _760_219DataTable

    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)
      ' The base constructor has already attached the builder's table, so the cast finds this
      ' row's own table.
      Me.dt760_219 = CType(Me.Table, _760_219DataTable)
    End Sub


    Public Property FLAG() As String
      Get
        ' String getters pass the raw cell, which can be DBNull, and the column name to the base
        ' GetFieldString; the conversion rules live there.
        Return Me.GetFieldString(Me(Me.dt760_219.FLAGColumn), Me.dt760_219.FLAGColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        ' Setters hand the cell's current value, the new value and the column name to the base
        ' SetField. The length limits from InitClass still apply to whatever reaches the column.
        Me.SetField(Me(Me.dt760_219.FLAGColumn), Value, Me.dt760_219.FLAGColumn.ColumnName)
      End Set
    End Property

    Public Property DatVar() As String
      Get
        Return Me.GetFieldString(Me(Me.dt760_219.DatVarColumn), Me.dt760_219.DatVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dt760_219.DatVarColumn), Value, Me.dt760_219.DatVarColumn.ColumnName)
      End Set
    End Property

    Public Property OraVar() As String
      Get
        Return Me.GetFieldString(Me(Me.dt760_219.OraVarColumn), Me.dt760_219.OraVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dt760_219.OraVarColumn), Value, Me.dt760_219.OraVarColumn.ColumnName)
      End Set
    End Property

    Public Property FlagEdit() As String
      Get
        Return Me.GetFieldString(Me(Me.dt760_219.FlagEditColumn), Me.dt760_219.FlagEditColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dt760_219.FlagEditColumn), Value, Me.dt760_219.FlagEditColumn.ColumnName)
      End Set
    End Property

    Public Property ChiavePadre() As String
      Get
        Return Me.GetFieldString(Me(Me.dt760_219.ChiavePadreColumn), Me.dt760_219.ChiavePadreColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        ' Changing ChiavePadre on a row already in the table changes its key. The constraint
        ' refuses the change if the new triple equals another row's.
        Me.SetField(Me(Me.dt760_219.ChiavePadreColumn), Value, Me.dt760_219.ChiavePadreColumn.ColumnName)
      End Set
    End Property

    Public Property ChiaveCustom() As String
      Get
        Return Me.GetFieldString(Me(Me.dt760_219.ChiaveCustomColumn), Me.dt760_219.ChiaveCustomColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        ' Same rule as ChiavePadre: ChiaveCustom is part of the key triple, so a change that
        ' duplicates another row's triple is refused.
        Me.SetField(Me(Me.dt760_219.ChiaveCustomColumn), Value, Me.dt760_219.ChiaveCustomColumn.ColumnName)
      End Set
    End Property


    ''' <summary>
    ''' Shadows hides a base-class member of the same name. Code holding this row as DataRowBase
    ''' reaches that base member, not this property.
    ''' </summary>
    Public Shadows Property Calc_NF() As Short
      Get
        Return Me.GetFieldShort(Me(Me.dt760_219.Calc_NFColumn), Me.dt760_219.Calc_NFColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        ' The test is a substring search in the text 0|1|2, and it accepts exactly 0, 1 and 2. For
        ' example, Value 2 gives the text 2, which is found, so it is written. Value 12 gives 12,
        ' which is not found, so it is refused, and so is -1.
        If Not "0|1|2".Contains(Value.ToString()) Then
          ' A refused value shows a message box, writes nothing and raises no exception. The
          ' caller gets no error to catch and reads the old value afterwards.
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_NF della tabella 760_219", Value.ToString()))
        Else
          Me.SetField(Me(Me.dt760_219.Calc_NFColumn), Value, Me.dt760_219.Calc_NFColumn.ColumnName)
        End If
      End Set
    End Property

    Public Property NF1_DaGN() As Long
      Get
        ' Long getters use GetFieldlong with the raw cell and the column name. Like every
        ' accessor, they fail if the table's column field was never bound.
        Return Me.GetFieldlong(Me(Me.dt760_219.NF1_DaGNColumn), Me.dt760_219.NF1_DaGNColumn.ColumnName)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dt760_219.NF1_DaGNColumn), Value, Me.dt760_219.NF1_DaGNColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property NF1_DaGN(ByVal bolNegative As Boolean) As Long

      Get
        ' This overload is selected by its Boolean argument. It reads the same cell and forwards
        ' bolNegative to GetFieldlong, whose handling of the flag sits in the base class. It has
        ' no setter.
        Return Me.GetFieldlong(Me(Me.dt760_219.NF1_DaGNColumn), Me.dt760_219.NF1_DaGNColumn.ColumnName, bolNegative)
      End Get

    End Property

    Public Property NF1_DaGC() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_219.NF1_DaGCColumn), Me.dt760_219.NF1_DaGCColumn.ColumnName)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dt760_219.NF1_DaGCColumn), Value, Me.dt760_219.NF1_DaGCColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property NF1_DaGC(ByVal bolNegative As Boolean) As Long

      Get
        Return Me.GetFieldlong(Me(Me.dt760_219.NF1_DaGCColumn), Me.dt760_219.NF1_DaGCColumn.ColumnName, bolNegative)
      End Get

    End Property


    Public Property NF1_PerdDaGN() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_219.NF1_PerdDaGNColumn), Me.dt760_219.NF1_PerdDaGNColumn.ColumnName)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dt760_219.NF1_PerdDaGNColumn), Value, Me.dt760_219.NF1_PerdDaGNColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property NF1_PerdDaGN(ByVal bolNegative As Boolean) As Long

      Get
        Return Me.GetFieldlong(Me(Me.dt760_219.NF1_PerdDaGNColumn), Me.dt760_219.NF1_PerdDaGNColumn.ColumnName, bolNegative)
      End Get

    End Property


    Public Property NF1_PerdDaGC() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_219.NF1_PerdDaGCColumn), Me.dt760_219.NF1_PerdDaGCColumn.ColumnName)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dt760_219.NF1_PerdDaGCColumn), Value, Me.dt760_219.NF1_PerdDaGCColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property NF1_PerdDaGC(ByVal bolNegative As Boolean) As Long

      Get
        Return Me.GetFieldlong(Me(Me.dt760_219.NF1_PerdDaGCColumn), Me.dt760_219.NF1_PerdDaGCColumn.ColumnName, bolNegative)
      End Get

    End Property


    Public Property NF1() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_219.NF1Column), Me.dt760_219.NF1Column.ColumnName)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dt760_219.NF1Column), Value, Me.dt760_219.NF1Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property NF1(ByVal bolNegative As Boolean) As Long

      Get
        Return Me.GetFieldlong(Me(Me.dt760_219.NF1Column), Me.dt760_219.NF1Column.ColumnName, bolNegative)
      End Get

    End Property


    Public Property NF1_ReddMin() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_219.NF1_ReddMinColumn), Me.dt760_219.NF1_ReddMinColumn.ColumnName)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dt760_219.NF1_ReddMinColumn), Value, Me.dt760_219.NF1_ReddMinColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property NF1_ReddMin(ByVal bolNegative As Boolean) As Long

      Get
        Return Me.GetFieldlong(Me(Me.dt760_219.NF1_ReddMinColumn), Me.dt760_219.NF1_ReddMinColumn.ColumnName, bolNegative)
      End Get

    End Property


    Public Shadows Property NF1_Perd() As String
      Get
        ' NF1_Perd shadows a base member of the same name. Its setter writes any string up to the
        ' column's one-character limit.
        Return Me.GetFieldString(Me(Me.dt760_219.NF1_PerdColumn), Me.dt760_219.NF1_PerdColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dt760_219.NF1_PerdColumn), Value, Me.dt760_219.NF1_PerdColumn.ColumnName)
      End Set
    End Property


    Public Shadows Property OpStraord() As Short
      Get
        Return Me.GetFieldShort(Me(Me.dt760_219.OpStraordColumn), Me.dt760_219.OpStraordColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        ' Same substring test against 0|1|2|3|4|5|6|7. Value 7 is written, while 8 and 10 are
        ' refused because their text does not occur in the list.
        If Not "0|1|2|3|4|5|6|7".Contains(Value.ToString()) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna OpStraord della tabella 760_219", Value.ToString()))
        Else
          Me.SetField(Me(Me.dt760_219.OpStraordColumn), Value, Me.dt760_219.OpStraordColumn.ColumnName)
        End If
      End Set
    End Property

    Public Property SezI_Tot() As Long
      Get
        ' SezI_Tot is stored like any other column; nothing in this class sums other columns into
        ' it.
        Return Me.GetFieldlong(Me(Me.dt760_219.SezI_TotColumn), Me.dt760_219.SezI_TotColumn.ColumnName)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dt760_219.SezI_TotColumn), Value, Me.dt760_219.SezI_TotColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property SezI_Tot(ByVal bolNegative As Boolean) As Long

      Get
        Return Me.GetFieldlong(Me(Me.dt760_219.SezI_TotColumn), Me.dt760_219.SezI_TotColumn.ColumnName, bolNegative)
      End Get

    End Property


    Public Property SezI_TotRedMin() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_219.SezI_TotRedMinColumn), Me.dt760_219.SezI_TotRedMinColumn.ColumnName)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dt760_219.SezI_TotRedMinColumn), Value, Me.dt760_219.SezI_TotRedMinColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property SezI_TotRedMin(ByVal bolNegative As Boolean) As Long

      Get
        Return Me.GetFieldlong(Me(Me.dt760_219.SezI_TotRedMinColumn), Me.dt760_219.SezI_TotRedMinColumn.ColumnName, bolNegative)
      End Get

    End Property


    Public Property NF8PerdNoComp() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_219.NF8PerdNoCompColumn), Me.dt760_219.NF8PerdNoCompColumn.ColumnName)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dt760_219.NF8PerdNoCompColumn), Value, Me.dt760_219.NF8PerdNoCompColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property NF8PerdNoComp(ByVal bolNegative As Boolean) As Long

      Get
        Return Me.GetFieldlong(Me(Me.dt760_219.NF8PerdNoCompColumn), Me.dt760_219.NF8PerdNoCompColumn.ColumnName, bolNegative)
      End Get

    End Property


    Public Property NF8ReddPerd() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_219.NF8ReddPerdColumn), Me.dt760_219.NF8ReddPerdColumn.ColumnName)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dt760_219.NF8ReddPerdColumn), Value, Me.dt760_219.NF8ReddPerdColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property NF8ReddPerd(ByVal bolNegative As Boolean) As Long

      Get
        Return Me.GetFieldlong(Me(Me.dt760_219.NF8ReddPerdColumn), Me.dt760_219.NF8ReddPerdColumn.ColumnName, bolNegative)
      End Get

    End Property

    Public Property NF8ReddMin() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_219.NF8ReddMinColumn), Me.dt760_219.NF8ReddMinColumn.ColumnName)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dt760_219.NF8ReddMinColumn), Value, Me.dt760_219.NF8ReddMinColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property NF8ReddMin(ByVal bolNegative As Boolean) As Long

      Get
        Return Me.GetFieldlong(Me(Me.dt760_219.NF8ReddMinColumn), Me.dt760_219.NF8ReddMinColumn.ColumnName, bolNegative)
      End Get

    End Property


    Public Property NF8ReddCompl() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_219.NF8ReddComplColumn), Me.dt760_219.NF8ReddComplColumn.ColumnName)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dt760_219.NF8ReddComplColumn), Value, Me.dt760_219.NF8ReddComplColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property NF8ReddCompl(ByVal bolNegative As Boolean) As Long

      Get
        Return Me.GetFieldlong(Me(Me.dt760_219.NF8ReddComplColumn), Me.dt760_219.NF8ReddComplColumn.ColumnName, bolNegative)
      End Get

    End Property


    Public Property NF9() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_219.NF9Column), Me.dt760_219.NF9Column.ColumnName)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dt760_219.NF9Column), Value, Me.dt760_219.NF9Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property NF9(ByVal bolNegative As Boolean) As Long

      Get
        Return Me.GetFieldlong(Me(Me.dt760_219.NF9Column), Me.dt760_219.NF9Column.ColumnName, bolNegative)
      End Get

    End Property


    Public Property NF10() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_219.NF10Column), Me.dt760_219.NF10Column.ColumnName)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dt760_219.NF10Column), Value, Me.dt760_219.NF10Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property NF10(ByVal bolNegative As Boolean) As Long

      Get
        Return Me.GetFieldlong(Me(Me.dt760_219.NF10Column), Me.dt760_219.NF10Column.ColumnName, bolNegative)
      End Get

    End Property


    Public Property NF11() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_219.NF11Column), Me.dt760_219.NF11Column.ColumnName)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dt760_219.NF11Column), Value, Me.dt760_219.NF11Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property NF11(ByVal bolNegative As Boolean) As Long

      Get
        Return Me.GetFieldlong(Me(Me.dt760_219.NF11Column), Me.dt760_219.NF11Column.ColumnName, bolNegative)
      End Get

    End Property


    Public Property NF12PerdNoComp() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_219.NF12PerdNoCompColumn), Me.dt760_219.NF12PerdNoCompColumn.ColumnName)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dt760_219.NF12PerdNoCompColumn), Value, Me.dt760_219.NF12PerdNoCompColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property NF12PerdNoComp(ByVal bolNegative As Boolean) As Long

      Get
        Return Me.GetFieldlong(Me(Me.dt760_219.NF12PerdNoCompColumn), Me.dt760_219.NF12PerdNoCompColumn.ColumnName, bolNegative)
      End Get

    End Property


    Public Property NF12ReddPerd() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_219.NF12ReddPerdColumn), Me.dt760_219.NF12ReddPerdColumn.ColumnName)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dt760_219.NF12ReddPerdColumn), Value, Me.dt760_219.NF12ReddPerdColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property NF12ReddPerd(ByVal bolNegative As Boolean) As Long

      Get
        Return Me.GetFieldlong(Me(Me.dt760_219.NF12ReddPerdColumn), Me.dt760_219.NF12ReddPerdColumn.ColumnName, bolNegative)
      End Get

    End Property


    Public Property TotValCiv() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_219.TotValCivColumn), Me.dt760_219.TotValCivColumn.ColumnName)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dt760_219.TotValCivColumn), Value, Me.dt760_219.TotValCivColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property TotValCiv(ByVal bolNegative As Boolean) As Long

      Get
        Return Me.GetFieldlong(Me(Me.dt760_219.TotValCivColumn), Me.dt760_219.TotValCivColumn.ColumnName, bolNegative)
      End Get

    End Property


    Public Property TotValFis() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_219.TotValFisColumn), Me.dt760_219.TotValFisColumn.ColumnName)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dt760_219.TotValFisColumn), Value, Me.dt760_219.TotValFisColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property TotValFis(ByVal bolNegative As Boolean) As Long

      Get
        Return Me.GetFieldlong(Me(Me.dt760_219.TotValFisColumn), Me.dt760_219.TotValFisColumn.ColumnName, bolNegative)
      End Get

    End Property


    Public Property NF23Par() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_219.NF23ParColumn), Me.dt760_219.NF23ParColumn.ColumnName)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dt760_219.NF23ParColumn), Value, Me.dt760_219.NF23ParColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property NF23Par(ByVal bolNegative As Boolean) As Long

      Get
        Return Me.GetFieldlong(Me(Me.dt760_219.NF23ParColumn), Me.dt760_219.NF23ParColumn.ColumnName, bolNegative)
      End Get

    End Property


    Public Property NF23Est() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_219.NF23EstColumn), Me.dt760_219.NF23EstColumn.ColumnName)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dt760_219.NF23EstColumn), Value, Me.dt760_219.NF23EstColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property NF23Est(ByVal bolNegative As Boolean) As Long

      Get
        Return Me.GetFieldlong(Me(Me.dt760_219.NF23EstColumn), Me.dt760_219.NF23EstColumn.ColumnName, bolNegative)
      End Get

    End Property


    Public Property NF24() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_219.NF24Column), Me.dt760_219.NF24Column.ColumnName)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dt760_219.NF24Column), Value, Me.dt760_219.NF24Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property NF24(ByVal bolNegative As Boolean) As Long

      Get
        Return Me.GetFieldlong(Me(Me.dt760_219.NF24Column), Me.dt760_219.NF24Column.ColumnName, bolNegative)
      End Get

    End Property


    Public Property NF34TotNazInt() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_219.NF34TotNazIntColumn), Me.dt760_219.NF34TotNazIntColumn.ColumnName)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dt760_219.NF34TotNazIntColumn), Value, Me.dt760_219.NF34TotNazIntColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property NF34TotNazInt(ByVal bolNegative As Boolean) As Long

      Get
        Return Me.GetFieldlong(Me(Me.dt760_219.NF34TotNazIntColumn), Me.dt760_219.NF34TotNazIntColumn.ColumnName, bolNegative)
      End Get

    End Property


    Public Property NF34TotNazROL() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_219.NF34TotNazROLColumn), Me.dt760_219.NF34TotNazROLColumn.ColumnName)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dt760_219.NF34TotNazROLColumn), Value, Me.dt760_219.NF34TotNazROLColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property NF34TotNazROL(ByVal bolNegative As Boolean) As Long

      Get
        Return Me.GetFieldlong(Me(Me.dt760_219.NF34TotNazROLColumn), Me.dt760_219.NF34TotNazROLColumn.ColumnName, bolNegative)
      End Get

    End Property


    Public Property NF34() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_219.NF34Column), Me.dt760_219.NF34Column.ColumnName)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dt760_219.NF34Column), Value, Me.dt760_219.NF34Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property NF34(ByVal bolNegative As Boolean) As Long

      Get
        Return Me.GetFieldlong(Me(Me.dt760_219.NF34Column), Me.dt760_219.NF34Column.ColumnName, bolNegative)
      End Get

    End Property


    Public Property NumSezI() As Short
      Get
        ' NumSez properties read through GetFieldShort and write without any range check, unlike
        ' Calc_NF and OpStraord.
        Return Me.GetFieldShort(Me(Me.dt760_219.NumSezIColumn), Me.dt760_219.NumSezIColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        Me.SetField(Me(Me.dt760_219.NumSezIColumn), Value, Me.dt760_219.NumSezIColumn.ColumnName)
      End Set
    End Property

    Public Property NumSezIII() As Short
      Get
        Return Me.GetFieldShort(Me(Me.dt760_219.NumSezIIIColumn), Me.dt760_219.NumSezIIIColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        Me.SetField(Me(Me.dt760_219.NumSezIIIColumn), Value, Me.dt760_219.NumSezIIIColumn.ColumnName)
      End Set
    End Property

    Public Property NumSezIV() As Short
      Get
        Return Me.GetFieldShort(Me(Me.dt760_219.NumSezIVColumn), Me.dt760_219.NumSezIVColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        Me.SetField(Me(Me.dt760_219.NumSezIVColumn), Value, Me.dt760_219.NumSezIVColumn.ColumnName)
      End Set
    End Property

    Public Property NumSezV_Naz() As Short
      Get
        Return Me.GetFieldShort(Me(Me.dt760_219.NumSezV_NazColumn), Me.dt760_219.NumSezV_NazColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        Me.SetField(Me(Me.dt760_219.NumSezV_NazColumn), Value, Me.dt760_219.NumSezV_NazColumn.ColumnName)
      End Set
    End Property

    Public Property NF1_DaGN_Rid() As Long
      Get
        ' The _Rid properties follow the same read and write pattern as the columns without the
        ' suffix, including the read-only bolNegative overload.
        Return Me.GetFieldlong(Me(Me.dt760_219.NF1_DaGN_RidColumn), Me.dt760_219.NF1_DaGN_RidColumn.ColumnName)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dt760_219.NF1_DaGN_RidColumn), Value, Me.dt760_219.NF1_DaGN_RidColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property NF1_DaGN_Rid(ByVal bolNegative As Boolean) As Long

      Get
        Return Me.GetFieldlong(Me(Me.dt760_219.NF1_DaGN_RidColumn), Me.dt760_219.NF1_DaGN_RidColumn.ColumnName, bolNegative)
      End Get

    End Property


    Public Property NF1_DaGC_Rid() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_219.NF1_DaGC_RidColumn), Me.dt760_219.NF1_DaGC_RidColumn.ColumnName)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dt760_219.NF1_DaGC_RidColumn), Value, Me.dt760_219.NF1_DaGC_RidColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property NF1_DaGC_Rid(ByVal bolNegative As Boolean) As Long

      Get
        Return Me.GetFieldlong(Me(Me.dt760_219.NF1_DaGC_RidColumn), Me.dt760_219.NF1_DaGC_RidColumn.ColumnName, bolNegative)
      End Get

    End Property


    Public Property ReddCompl_Rid() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_219.ReddCompl_RidColumn), Me.dt760_219.ReddCompl_RidColumn.ColumnName)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dt760_219.ReddCompl_RidColumn), Value, Me.dt760_219.ReddCompl_RidColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property ReddCompl_Rid(ByVal bolNegative As Boolean) As Long

      Get
        Return Me.GetFieldlong(Me(Me.dt760_219.ReddCompl_RidColumn), Me.dt760_219.ReddCompl_RidColumn.ColumnName, bolNegative)
      End Get

    End Property


    Public Property NF12ReddPerd_Rid() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_219.NF12ReddPerd_RidColumn), Me.dt760_219.NF12ReddPerd_RidColumn.ColumnName)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dt760_219.NF12ReddPerd_RidColumn), Value, Me.dt760_219.NF12ReddPerd_RidColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property NF12ReddPerd_Rid(ByVal bolNegative As Boolean) As Long

      Get
        Return Me.GetFieldlong(Me(Me.dt760_219.NF12ReddPerd_RidColumn), Me.dt760_219.NF12ReddPerd_RidColumn.ColumnName, bolNegative)
      End Get

    End Property


    Public Property NF1_PerdDaGN_Rid() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_219.NF1_PerdDaGN_RidColumn), Me.dt760_219.NF1_PerdDaGN_RidColumn.ColumnName)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dt760_219.NF1_PerdDaGN_RidColumn), Value, Me.dt760_219.NF1_PerdDaGN_RidColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property NF1_PerdDaGN_Rid(ByVal bolNegative As Boolean) As Long

      Get
        Return Me.GetFieldlong(Me(Me.dt760_219.NF1_PerdDaGN_RidColumn), Me.dt760_219.NF1_PerdDaGN_RidColumn.ColumnName, bolNegative)
      End Get

    End Property


    Public Property NF1_PerdDaGC_Rid() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_219.NF1_PerdDaGC_RidColumn), Me.dt760_219.NF1_PerdDaGC_RidColumn.ColumnName)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dt760_219.NF1_PerdDaGC_RidColumn), Value, Me.dt760_219.NF1_PerdDaGC_RidColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property NF1_PerdDaGC_Rid(ByVal bolNegative As Boolean) As Long

      Get
        Return Me.GetFieldlong(Me(Me.dt760_219.NF1_PerdDaGC_RidColumn), Me.dt760_219.NF1_PerdDaGC_RidColumn.ColumnName, bolNegative)
      End Get

    End Property


    Public Property ReddMin_Rid() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_219.ReddMin_RidColumn), Me.dt760_219.ReddMin_RidColumn.ColumnName)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dt760_219.ReddMin_RidColumn), Value, Me.dt760_219.ReddMin_RidColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property ReddMin_Rid(ByVal bolNegative As Boolean) As Long

      Get
        Return Me.GetFieldlong(Me(Me.dt760_219.ReddMin_RidColumn), Me.dt760_219.ReddMin_RidColumn.ColumnName, bolNegative)
      End Get

    End Property


    Public Property NF12PerdNoComp_Rid() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_219.NF12PerdNoComp_RidColumn), Me.dt760_219.NF12PerdNoComp_RidColumn.ColumnName)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dt760_219.NF12PerdNoComp_RidColumn), Value, Me.dt760_219.NF12PerdNoComp_RidColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property NF12PerdNoComp_Rid(ByVal bolNegative As Boolean) As Long

      Get
        Return Me.GetFieldlong(Me(Me.dt760_219.NF12PerdNoComp_RidColumn), Me.dt760_219.NF12PerdNoComp_RidColumn.ColumnName, bolNegative)
      End Get

    End Property


    Public Property NF8PerdNoComp_Rid() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_219.NF8PerdNoComp_RidColumn), Me.dt760_219.NF8PerdNoComp_RidColumn.ColumnName)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dt760_219.NF8PerdNoComp_RidColumn), Value, Me.dt760_219.NF8PerdNoComp_RidColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property NF8PerdNoComp_Rid(ByVal bolNegative As Boolean) As Long

      Get
        Return Me.GetFieldlong(Me(Me.dt760_219.NF8PerdNoComp_RidColumn), Me.dt760_219.NF8PerdNoComp_RidColumn.ColumnName, bolNegative)
      End Get

    End Property


    Public Property NF8ReddPerd_Rid() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_219.NF8ReddPerd_RidColumn), Me.dt760_219.NF8ReddPerd_RidColumn.ColumnName)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dt760_219.NF8ReddPerd_RidColumn), Value, Me.dt760_219.NF8ReddPerd_RidColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property NF8ReddPerd_Rid(ByVal bolNegative As Boolean) As Long

      Get
        Return Me.GetFieldlong(Me(Me.dt760_219.NF8ReddPerd_RidColumn), Me.dt760_219.NF8ReddPerd_RidColumn.ColumnName, bolNegative)
      End Get

    End Property


    Public Property NF8ReddMin_Rid() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_219.NF8ReddMin_RidColumn), Me.dt760_219.NF8ReddMin_RidColumn.ColumnName)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dt760_219.NF8ReddMin_RidColumn), Value, Me.dt760_219.NF8ReddMin_RidColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property NF8ReddMin_Rid(ByVal bolNegative As Boolean) As Long

      Get
        Return Me.GetFieldlong(Me(Me.dt760_219.NF8ReddMin_RidColumn), Me.dt760_219.NF8ReddMin_RidColumn.ColumnName, bolNegative)
      End Get

    End Property


    Public Property NF8ReddCompl_Rid() As Long
      Get
        ' This is the last Long column. Every Long property in the row class has a read-only
        ' bolNegative overload, while the Short, String and Integer ones do not.
        Return Me.GetFieldlong(Me(Me.dt760_219.NF8ReddCompl_RidColumn), Me.dt760_219.NF8ReddCompl_RidColumn.ColumnName)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dt760_219.NF8ReddCompl_RidColumn), Value, Me.dt760_219.NF8ReddCompl_RidColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property NF8ReddCompl_Rid(ByVal bolNegative As Boolean) As Long

      Get
        Return Me.GetFieldlong(Me(Me.dt760_219.NF8ReddCompl_RidColumn), Me.dt760_219.NF8ReddCompl_RidColumn.ColumnName, bolNegative)
      End Get

    End Property



    Public Shadows Property Sys_NumArc() As String
      Get
        ' Sys_NumArc is the third key column and shadows a base member. Setting it on a row in the
        ' table is checked against the key like ChiavePadre and ChiaveCustom.
        Return Me.GetFieldString(Me(Me.dt760_219.Sys_NumArcColumn), Me.dt760_219.Sys_NumArcColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dt760_219.Sys_NumArcColumn), Value, Me.dt760_219.Sys_NumArcColumn.ColumnName)
      End Set
    End Property


    Public Shadows Property Sys_Identity() As Integer
      Get
        ' Shadows a base member. The value starts as the auto-increment number the row got when
        ' NewRow created it.
        Return Me.GetFieldInt(Me(Me.dt760_219.Sys_IdentityColumn), Me.dt760_219.Sys_IdentityColumn.ColumnName)
      End Get
      Set(ByVal Value As Integer)
        ' Writing here replaces the auto-increment number. The column has no unique constraint, so
        ' two rows can end up with the same value.
        Me.SetField(Me(Me.dt760_219.Sys_IdentityColumn), Value, Me.dt760_219.Sys_IdentityColumn.ColumnName)
      End Set
    End Property

    Public Shadows Property Sys_NumDic() As Integer
      Get
        ' On a new row that has not been given a value yet, GetFieldInt receives DBNull, since the
        ' column has no default.
        Return Me.GetFieldInt(Me(Me.dt760_219.Sys_NumDicColumn), Me.dt760_219.Sys_NumDicColumn.ColumnName)
      End Get
      Set(ByVal Value As Integer)
        ' The row must get a value here before it is added to the table, because the column does
        ' not allow DBNull.
        Me.SetField(Me(Me.dt760_219.Sys_NumDicColumn), Value, Me.dt760_219.Sys_NumDicColumn.ColumnName)
      End Set
    End Property

  End Class

End Class
