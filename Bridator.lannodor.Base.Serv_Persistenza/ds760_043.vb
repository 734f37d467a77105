' Defines a typed DataSet with a single table. A typed table class builds that table's columns,
' primary key and auto-numbered identity in code, and a typed row class reads and writes each
' column through base-class helpers. A fresh instance gets its structure from InitClass.
' Deserialization and cloning instead rebuild the structure from a stored schema or from the base
' copy, then call InitVars to rebind the cached table and column fields by name. Every typed
' accessor goes through those cached fields, so any path that replaces tables or columns must end
' with InitVars. Rows are made with New_760_043Row, filled, and only then added, which is when the
' five-column key and the not-null rules are enforced.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Diagnostics
Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase
Imports Microsoft.VisualBasic

''' <summary>
''' Serializable, together with the protected constructor below, lets the dataset be restored from a
''' SerializationInfo as schema plus data. DebuggerStepThrough makes the debugger step over its
''' members.
''' </summary>
<Serializable(), _
    DebuggerStepThrough()> _
Public Class ds760_043
  Inherits DataSetBase

  ''' <summary>
  ''' Cached reference to the one typed table. The _760_043 property returns it, and InitVars resets
  ''' it after any path that rebuilds Tables.
  ''' </summary>
  Private dt760_043 As _760_043DataTable

#Region "Inizializzazione DataSet via codice"

  ''' <summary>
  ''' Code-built instance. InitClass creates the table and its columns directly and stores them in
  ''' the cached fields, so no InitVars call is needed here.
  ''' </summary>
  Public Sub New()
    MyBase.New()
    InitClass()
  End Sub

  ''' <summary>
  ''' Deserialization path. If the info carries an "XmlSchema" string, the structure is rebuilt from
  ''' that schema, so the typed table gets exactly the columns that were serialized. Otherwise the
  ''' code-defined structure is used. In both cases the row data is loaded last.
  ''' </summary>
  Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)

    Dim strSchema As String
    Dim ds As DataSet

    ' SerializationInfo.GetValue throws SerializationException when no "XmlSchema" entry exists.
    ' The Nothing test below therefore covers only an entry that is present but null.
    strSchema = CType(info.GetValue("XmlSchema", GetType(System.String)), String)

    If (Not (strSchema Is Nothing)) Then
      ds = New DataSet()
      ' Only the schema is read into a scratch DataSet. It carries table and column definitions
      ' plus dataset settings, but no rows.
      ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
      If (Not (ds.Tables("760_043") Is Nothing)) Then
        ' An empty typed table with the same name is added first, using the constructor that skips
        ' InitClass. The Merge below then fills the columns of this typed table instead of
        ' creating a plain DataTable under that name.
        Tables.Add(New _760_043DataTable(ds.Tables("760_043")))
      End If
      ' The name and the constraint setting are taken from the stored schema before merging, so
      ' they match the serialized dataset rather than the InitClass defaults.
      DataSetName = ds.DataSetName
      EnforceConstraints = ds.EnforceConstraints
      ' MissingSchemaAction.Add copies the columns and constraints missing from the typed table
      ' out of the scratch set.
      Merge(ds, False, System.Data.MissingSchemaAction.Add)
      ' InitVars must come after the Merge. Before it the columns do not exist yet, and every
      ' cached column field would stay Nothing.
      InitVars()
    Else
      ' With no stored schema, the structure is built exactly as in the parameterless constructor.
      InitClass()
    End If
    ' The serialized data is loaded last, once the tables and columns it fills are in place.
    GetSerializationData(info, context)

  End Sub

  ''' <summary>
  ''' Rebinds the cached table field and bridator column fields by name. If there is no "760_043"
  ''' table, the field stays Nothing and the column step is skipped.
  ''' </summary>
  Friend Sub InitVars()

    ' The cast needs the table under this name to be a _760_043DataTable. The deserialization path
    ' ensures this by adding one before the Merge.
    dt760_043 = CType(Tables("760_043"), _760_043DataTable)

    If (Not (dt760_043 Is Nothing)) Then
      ' Column rebinding is delegated to the table, which looks up each of its cached columns by
      ' name.
      dt760_043.InitVars()
    End If
  End Sub


  ''' <summary>
  ''' Builds the structure for a fresh dataset. Turning constraint enforcement on means the table's
  ''' primary key and not-null rules are checked as rows are added or edited.
  ''' </summary>
  Private Sub InitClass()

    DataSetName = "ds760_043"
    EnforceConstraints = True

    dt760_043 = New _760_043DataTable()
    Tables.Add(dt760_043)

  End Sub


  '''' Utility Routine per check relazioni

  Protected Overrides Function ShouldSerializeTables() As Boolean
    ' Returning False reports the Tables collection as not needing serialization. The structure
    ' comes back from InitClass or from the stored schema instead.
    Return False
  End Function

  Protected Overrides Function ShouldSerializeRelations() As Boolean
    ' Relations are reported the same way. This dataset defines no relations.
    Return False
  End Function

#End Region

#Region "Funzioni di utilità di accesso ai dati via codice"

  ''' <summary>
  ''' Returns the first table whose runtime type equals objtype exactly; a subclass of objtype does
  ''' not match. Returns Nothing when no table matches. For example,
  ''' GetTabellaByType(GetType(_760_043DataTable)) returns the one table. The cast throws
  ''' InvalidCastException if the matched type does not derive from DataTableBase.
  ''' </summary>
  Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
    Dim tb As DataTable
    For Each tb In Tables
      If Object.Equals(tb.GetType, objtype) Then
        Return CType(tb, DataTableBase)
      End If
    Next
    Return Nothing
  End Function

#End Region

#Region "Accesso a singola tabella dataset"

  ''' <summary>
  ''' Returns Nothing when the dataset was restored from a schema that lacked the "760_043" table.
  ''' </summary>
  Public ReadOnly Property _760_043() As _760_043DataTable
    Get
      Return dt760_043
    End Get
  End Property


#End Region

#Region "Clone"

  ''' <summary>
  ''' The base Clone produces a new instance of this class carrying the copied structure. InitVars
  ''' then rebinds the cached field so that _760_043 returns the table actually held in the clone's
  ''' Tables.
  ''' </summary>
  Public Overrides Function Clone() As DataSet
    Dim obj As ds760_043
    obj = CType(MyBase.Clone, ds760_043)
    obj.InitVars()
    Return obj
  End Function

#End Region

#Region "Definizione struttura della tabella  ''760_043''"

  ''' <summary>
  ''' Typed table. It holds the column definitions, the key constraint, the typed-row factory and
  ''' the lookup by key.
  ''' </summary>
  <DebuggerStepThrough()> _
  Public Class _760_043DataTable

    Inherits DataTableBase
    Implements System.Collections.IEnumerable

    ''' <summary>
    ''' Cached columns. InitClass sets them when the table is built in code, and InitVars sets them
    ''' by name afterwards. Every XxxColumn property, and through those every row property, reads
    ''' these fields.
    ''' </summary>
    Private dcFLAG As DataColumn
    Private dcDatVar As DataColumn
    Private dcOraVar As DataColumn
    Private dcFlagEdit As DataColumn
    Private dcChiavePadreDic As DataColumn
    Private dcChiavePadreCustom As DataColumn
    Private dcChiaveCustom As DataColumn
    Private dcCalc_CE As DataColumn
    Private dcCodEst As DataColumn
    Private dcAnno As DataColumn
    Private dcReddEst As DataColumn
    Private dcImpEstMan As DataColumn
    Private dcAliq As DataColumn
    Private dcImpIta As DataColumn
    Private dcImpEst As DataColumn
    Private dcReddcompl As DataColumn
    Private dcImpLorda As DataColumn
    Private dcImpNetta As DataColumn
    Private dcCredUti As DataColumn
    Private dcCredDiCui As DataColumn
    Private dcQuoLorda As DataColumn
    Private dcEntroLim As DataColumn
    Private dcCreImpGiaUti As DataColumn
    Private dcDifferenza As DataColumn
    Private dcImpEstDiCui As DataColumn
    Private dcCredIndir As DataColumn
    Private dcReddcompl_Acc As DataColumn
    Private dcImpLorda_Acc As DataColumn
    Private dcImpNetta_Acc As DataColumn
    Private dcQuoLorda_Acc As DataColumn
    Private dcEntroLim_Acc As DataColumn
    Private dcCreImpGiaUti_Acc As DataColumn
    Private dcDifferenza_Acc As DataColumn
    Private dcSys_NumArc As DataColumn
    Private dcSys_Identity As DataColumn
    Private dcSys_NumDic As DataColumn

    Friend Sub New()
      ' The table name must stay "760_043", because the dataset's InitVars and its deserialization
      ' path look the table up by that name.
      MyBase.New("760_043")

      Me.InitClass()

      ' The same five base-class settings are assigned in both constructors, so any change here
      ' has to be repeated in the other one.
      NomeDatabase = "TELROTRO-2023" 'Db di Default, si presuppone che ogni anno abbia un proprio DB.
      YearForDbUnico = "2023"
      Schema = ""
      OrdineAggiornamento = 0 'Lanciata per prima, modifica OGNI tabella senza diminuire il Clock.
      ProgramNs = "lannodor"

    End Sub

    Friend Sub New(ByVal table As DataTable)
      ' Only the name is taken from the given table. No columns are copied and InitClass is not
      ' run, so the table starts with no columns and depends on a later Merge and InitVars.
      MyBase.New(table.TableName)

      NomeDatabase = "TELROTRO-2023" 'Db di Default, si presuppone che ogni anno abbia un proprio DB.
      YearForDbUnico = "2023"
      Schema = ""
      OrdineAggiornamento = 0 'Lanciata per prima, modifica OGNI tabella senza diminuire il Clock.
      ProgramNs = "lannodor"

    End Sub

#Region "Inizializzazione Struttura Attributi"

    ''' <summary>
    ''' Columns are found by name. A name missing from Columns leaves bridator field Nothing, and the
    ''' matching accessor and row property then have no column to use.
    ''' </summary>
    Friend Sub InitVars()
      Me.dcFLAG = Me.Columns("FLAG")
      Me.dcDatVar = Me.Columns("DatVar")
      Me.dcOraVar = Me.Columns("OraVar")
      Me.dcFlagEdit = Me.Columns("FlagEdit")
      Me.dcChiavePadreDic = Me.Columns("ChiavePadreDic")
      Me.dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
      Me.dcChiaveCustom = Me.Columns("ChiaveCustom")
      Me.dcCalc_CE = Me.Columns("Calc_CE")
      Me.dcCodEst = Me.Columns("CodEst")
      Me.dcAnno = Me.Columns("Anno")
      Me.dcReddEst = Me.Columns("ReddEst")
      Me.dcImpEstMan = Me.Columns("ImpEstMan")
      Me.dcAliq = Me.Columns("Aliq")
      Me.dcImpIta = Me.Columns("ImpIta")
      Me.dcImpEst = Me.Columns("ImpEst")
      Me.dcReddcompl = Me.Columns("Reddcompl")
      Me.dcImpLorda = Me.Columns("ImpLorda")
      Me.dcImpNetta = Me.Columns("ImpNetta")
      Me.dcCredUti = Me.Columns("CredUti")
      Me.dcCredDiCui = Me.Columns("CredDiCui")
      Me.dcQuoLorda = Me.Columns("QuoLorda")
      Me.dcEntroLim = Me.Columns("EntroLim")
      Me.dcCreImpGiaUti = Me.Columns("CreImpGiaUti")
      Me.dcDifferenza = Me.Columns("Differenza")
      Me.dcImpEstDiCui = Me.Columns("ImpEstDiCui")
      Me.dcCredIndir = Me.Columns("CredIndir")
      Me.dcReddcompl_Acc = Me.Columns("Reddcompl_Acc")
      Me.dcImpLorda_Acc = Me.Columns("ImpLorda_Acc")
      Me.dcImpNetta_Acc = Me.Columns("ImpNetta_Acc")
      Me.dcQuoLorda_Acc = Me.Columns("QuoLorda_Acc")
      Me.dcEntroLim_Acc = Me.Columns("EntroLim_Acc")
      Me.dcCreImpGiaUti_Acc = Me.Columns("CreImpGiaUti_Acc")
      Me.dcDifferenza_Acc = Me.Columns("Differenza_Acc")
      Me.dcSys_NumArc = Me.Columns("Sys_NumArc")
      Me.dcSys_Identity = Me.Columns("Sys_Identity")
      Me.dcSys_NumDic = Me.Columns("Sys_NumDic")
    End Sub

    ''' <summary>
    ''' Creates every column in order. That order is the column order of Columns. String columns get
    ''' a MaxLength, and the table's key constraint is added last.
    ''' </summary>
    Private Sub InitClass()

      Me.dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
      ' A DataColumn rejects a string longer than MaxLength with an ArgumentException when it is
      ' stored in a row. For example, a two-character value is refused here, and a seven-character
      ' value is refused by DatVar below.
      Me.dcFLAG.MaxLength = 1
      Columns.Add(Me.dcFLAG)

      Me.dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
      Me.dcDatVar.MaxLength = 6
      Columns.Add(Me.dcDatVar)

      Me.dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
      Me.dcOraVar.MaxLength = 4
      Columns.Add(Me.dcOraVar)

      Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
      Me.dcFlagEdit.MaxLength = 1
      Columns.Add(Me.dcFlagEdit)

      Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(String), Nothing, System.Data.MappingType.Element)
      Me.dcChiavePadreDic.MaxLength = 4
      ' Only these three columns carry the "PK" extended property, while the enforced primary key
      ' below spans five columns.
      Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
      Columns.Add(Me.dcChiavePadreDic)

      Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(String), Nothing, System.Data.MappingType.Element)
      Me.dcChiavePadreCustom.MaxLength = 3
      Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
      Columns.Add(Me.dcChiavePadreCustom)

      Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
      Me.dcChiaveCustom.MaxLength = 3
      Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
      Columns.Add(Me.dcChiaveCustom)

      ' Calc_CE is an Int16 column, and its row setter stores only 0 or 1.
      Me.dcCalc_CE = New DataColumn("Calc_CE", GetType(Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(Me.dcCalc_CE)

      Me.dcCodEst = New DataColumn("CodEst", GetType(String), Nothing, System.Data.MappingType.Element)
      Me.dcCodEst.MaxLength = 3
      Columns.Add(Me.dcCodEst)

      Me.dcAnno = New DataColumn("Anno", GetType(String), Nothing, System.Data.MappingType.Element)
      Me.dcAnno.MaxLength = 4
      Columns.Add(Me.dcAnno)

      ' The amount columns from here on are Int64. The row class reads them back through
      ' GetFieldlong.
      Me.dcReddEst = New DataColumn("ReddEst", GetType(Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(Me.dcReddEst)

      Me.dcImpEstMan = New DataColumn("ImpEstMan", GetType(Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(Me.dcImpEstMan)

      ' Aliq is the only Decimal column, and it is read through GetFieldDec.
      Me.dcAliq = New DataColumn("Aliq", GetType(Decimal), Nothing, System.Data.MappingType.Element)
      Columns.Add(Me.dcAliq)

      Me.dcImpIta = New DataColumn("ImpIta", GetType(Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(Me.dcImpIta)

      Me.dcImpEst = New DataColumn("ImpEst", GetType(Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(Me.dcImpEst)

      Me.dcReddcompl = New DataColumn("Reddcompl", GetType(Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(Me.dcReddcompl)

      Me.dcImpLorda = New DataColumn("ImpLorda", GetType(Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(Me.dcImpLorda)

      Me.dcImpNetta = New DataColumn("ImpNetta", GetType(Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(Me.dcImpNetta)

      Me.dcCredUti = New DataColumn("CredUti", GetType(Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(Me.dcCredUti)

      Me.dcCredDiCui = New DataColumn("CredDiCui", GetType(Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(Me.dcCredDiCui)

      Me.dcQuoLorda = New DataColumn("QuoLorda", GetType(Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(Me.dcQuoLorda)

      Me.dcEntroLim = New DataColumn("EntroLim", GetType(Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(Me.dcEntroLim)

      Me.dcCreImpGiaUti = New DataColumn("CreImpGiaUti", GetType(Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(Me.dcCreImpGiaUti)

      Me.dcDifferenza = New DataColumn("Differenza", GetType(Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(Me.dcDifferenza)

      Me.dcImpEstDiCui = New DataColumn("ImpEstDiCui", GetType(Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(Me.dcImpEstDiCui)

      ' CredIndir is Int16, and its row setter stores only 0, 1 or 2.
      Me.dcCredIndir = New DataColumn("CredIndir", GetType(Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(Me.dcCredIndir)

      Me.dcReddcompl_Acc = New DataColumn("Reddcompl_Acc", GetType(Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(Me.dcReddcompl_Acc)

      Me.dcImpLorda_Acc = New DataColumn("ImpLorda_Acc", GetType(Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(Me.dcImpLorda_Acc)

      Me.dcImpNetta_Acc = New DataColumn("ImpNetta_Acc", GetType(Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(Me.dcImpNetta_Acc)

      Me.dcQuoLorda_Acc = New DataColumn("QuoLorda_Acc", GetType(Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(Me.dcQuoLorda_Acc)

      Me.dcEntroLim_Acc = New DataColumn("EntroLim_Acc", GetType(Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(Me.dcEntroLim_Acc)

      Me.dcCreImpGiaUti_Acc = New DataColumn("CreImpGiaUti_Acc", GetType(Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(Me.dcCreImpGiaUti_Acc)

      Me.dcDifferenza_Acc = New DataColumn("Differenza_Acc", GetType(Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(Me.dcDifferenza_Acc)

      ' Sys_NumArc holds at most three characters and is part of the primary key.
      Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
      Me.dcSys_NumArc.MaxLength = 3
      Columns.Add(Me.dcSys_NumArc)

      Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(Int32), Nothing, System.Data.MappingType.Element)
      Me.dcSys_Identity.AllowDBNull = False
      ' With seed 1 and step 1, the first row made by NewRow gets 1 and the next ones get 2, 3 and
      ' so on. A row created and never added still uses up its number.
      Me.dcSys_Identity.AutoIncrement = True
      Me.dcSys_Identity.AutoIncrementSeed = CType(1, Int64)
      Me.dcSys_Identity.AutoIncrementStep = CType(1, Int64)
      Columns.Add(Me.dcSys_Identity)

      Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Int32), Nothing, System.Data.MappingType.Element)
      ' Sys_NumDic has no default and no auto value. It must therefore be set before
      ' Add_760_043Row, or Rows.Add throws NoNullAllowedException.
      Me.dcSys_NumDic.AllowDBNull = False
      Columns.Add(Me.dcSys_NumDic)

      ' The final True makes this the table's PrimaryKey, which FindByKey depends on. Key columns
      ' then disallow null, so the three Chiave columns and Sys_NumArc must be set before a row is
      ' added. Two rows with equal Chiave and Sys_NumArc values but Sys_Identity 1 and 2 are both
      ' accepted, while an identical five-value combination throws ConstraintException.
      Me.Constraints.Add(New UniqueConstraint("Uqc760_043", New DataColumn() {Me.dcChiavePadreDic, _
                  Me.dcChiavePadreCustom, _
                  Me.dcChiaveCustom, _
                  Me.dcSys_NumArc, _
                  Me.dcSys_Identity}, True))

    End Sub

#End Region

#Region "Accesso alle colonne della tabella"

#Region "Colonna para tecnici e vars sistema"

    ''' <summary>
    ''' Each column accessor returns its cached field. The result is Nothing if InitVars found no
    ''' column with that name.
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

    Public ReadOnly Property Calc_CEColumn() As DataColumn
      Get
        Return Me.dcCalc_CE
      End Get
    End Property

    Public ReadOnly Property CodEstColumn() As DataColumn
      Get
        Return Me.dcCodEst
      End Get
    End Property

    Public ReadOnly Property AnnoColumn() As DataColumn
      Get
        Return Me.dcAnno
      End Get
    End Property

    Public ReadOnly Property ReddEstColumn() As DataColumn
      Get
        Return Me.dcReddEst
      End Get
    End Property

    Public ReadOnly Property ImpEstManColumn() As DataColumn
      Get
        Return Me.dcImpEstMan
      End Get
    End Property

    Public ReadOnly Property AliqColumn() As DataColumn
      Get
        Return Me.dcAliq
      End Get
    End Property

    Public ReadOnly Property ImpItaColumn() As DataColumn
      Get
        Return Me.dcImpIta
      End Get
    End Property

    Public ReadOnly Property ImpEstColumn() As DataColumn
      Get
        Return Me.dcImpEst
      End Get
    End Property

    Public ReadOnly Property ReddcomplColumn() As DataColumn
      Get
        Return Me.dcReddcompl
      End Get
    End Property

    Public ReadOnly Property ImpLordaColumn() As DataColumn
      Get
        Return Me.dcImpLorda
      End Get
    End Property

    Public ReadOnly Property ImpNettaColumn() As DataColumn
      Get
        Return Me.dcImpNetta
      End Get
    End Property

    Public ReadOnly Property CredUtiColumn() As DataColumn
      Get
        Return Me.dcCredUti
      End Get
    End Property

    Public ReadOnly Property CredDiCuiColumn() As DataColumn
      Get
        Return Me.dcCredDiCui
      End Get
    End Property

    Public ReadOnly Property QuoLordaColumn() As DataColumn
      Get
        Return Me.dcQuoLorda
      End Get
    End Property

    Public ReadOnly Property EntroLimColumn() As DataColumn
      Get
        Return Me.dcEntroLim
      End Get
    End Property

    Public ReadOnly Property CreImpGiaUtiColumn() As DataColumn
      Get
        Return Me.dcCreImpGiaUti
      End Get
    End Property

    Public ReadOnly Property DifferenzaColumn() As DataColumn
      Get
        Return Me.dcDifferenza
      End Get
    End Property

    Public ReadOnly Property ImpEstDiCuiColumn() As DataColumn
      Get
        Return Me.dcImpEstDiCui
      End Get
    End Property

    Public ReadOnly Property CredIndirColumn() As DataColumn
      Get
        Return Me.dcCredIndir
      End Get
    End Property

    Public ReadOnly Property Reddcompl_AccColumn() As DataColumn
      Get
        Return Me.dcReddcompl_Acc
      End Get
    End Property

    Public ReadOnly Property ImpLorda_AccColumn() As DataColumn
      Get
        Return Me.dcImpLorda_Acc
      End Get
    End Property

    Public ReadOnly Property ImpNetta_AccColumn() As DataColumn
      Get
        Return Me.dcImpNetta_Acc
      End Get
    End Property

    Public ReadOnly Property QuoLorda_AccColumn() As DataColumn
      Get
        Return Me.dcQuoLorda_Acc
      End Get
    End Property

    Public ReadOnly Property EntroLim_AccColumn() As DataColumn
      Get
        Return Me.dcEntroLim_Acc
      End Get
    End Property

    Public ReadOnly Property CreImpGiaUti_AccColumn() As DataColumn
      Get
        Return Me.dcCreImpGiaUti_Acc
      End Get
    End Property

    Public ReadOnly Property Differenza_AccColumn() As DataColumn
      Get
        Return Me.dcDifferenza_Acc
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

#End Region

    ''' <summary>
    ''' Rows.Count includes rows marked Deleted until AcceptChanges removes them.
    ''' </summary>
    Public ReadOnly Property Count() As Integer
      Get
        Return (Me.Rows.Count)
      End Get
    End Property

    ''' <summary>
    ''' Default property, so table(i) yields a typed row. An index outside 0 to Count-1 throws
    ''' IndexOutOfRangeException. The cast succeeds because NewRowFromBuilder builds every row as
    ''' _760_043Row.
    ''' </summary>
    Public Default ReadOnly Property Item(ByVal index As Integer) As _760_043Row
      Get
        Return CType(Rows(index), _760_043Row)
      End Get
    End Property

    ''' <summary>
    ''' The base Clone copies the columns into a new table. InitVars then points the cached fields
    ''' at the clone's own columns, so rows of the clone read and write columns held in its Columns.
    ''' </summary>
    Public Overrides Function Clone() As DataTable
      Dim obj As _760_043DataTable
      obj = CType(MyBase.Clone, _760_043DataTable)
      obj.InitVars()
      Return obj
    End Function

    ''' <summary>
    ''' The row is detached. It gets bridator Sys_Identity now but only becomes part of the table
    ''' through Add_760_043Row.
    ''' </summary>
    Public Function New_760_043Row() As _760_043Row
      ' NewRow goes through NewRowFromBuilder, which is why the cast to the typed row is valid.
      Return CType(NewRow, _760_043Row)
    End Function

    Public Sub Remove_760_043Row(ByVal row As _760_043Row)
      ' Rows.Remove takes the row out entirely instead of marking it Deleted, so the row no longer
      ' appears as a pending deletion in change tracking.
      Rows.Remove(row)
    End Sub

    Public Sub Add_760_043Row(ByVal row As _760_043Row)
      ' Constraints are checked here. A null key column or Sys_NumDic, or a duplicate five-column
      ' key, makes Rows.Add throw, and the row stays detached.
      Rows.Add(row)
    End Sub

    ''' <summary>
    ''' Enumerates Rows in order as Object. A For Each over _760_043Row works because every row in
    ''' this table is of that type.
    ''' </summary>
    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
      Return Me.Rows.GetEnumerator
    End Function

    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
      ' DataTable calls this whenever it creates a row, both through NewRow and while loading, so
      ' every row here is a _760_043Row.
      Return New _760_043Row(builder)
    End Function

    Protected Overrides Function GetRowType() As System.Type
      ' Reports the typed row class to DataTable, which uses it when it builds arrays of rows.
      Return GetType(_760_043Row)
    End Function

    Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_043Row
      ' The arguments follow the column order of the key constraint. Rows.Find returns Nothing
      ' when no row matches and throws MissingPrimaryKeyException if the table has no primary key.
      Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_043Row)
    End Function

#End Region

  End Class

  ''' <summary>
  ''' Typed row. Every property reads and writes through the cached columns of bridator owning
  ''' _760_043DataTable.
  ''' </summary>
  <DebuggerStepThrough()> _
  Public Class _760_043Row : Inherits DataRowBase

    ''' <summary>
    ''' Owning table, cached when the row is created. Every property reaches its column through this
    ''' field.
    ''' </summary>
    Private dt760_043 As _760_043DataTable

    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)
      ' Table is set by the builder. The cast holds because only
      ' _760_043DataTable.NewRowFromBuilder creates these rows.
      Me.dt760_043 = CType(Table, _760_043DataTable)
    End Sub

#Region "Accesso ai valori di colonna"

#Region "Get-Set dei campi para tecnici e vars sistema "

    Public Property FLAG() As String
      Get
        ' String getters pass the column's current value and its name to GetFieldString. The
        ' result for a null value is whatever that helper returns.
        Return GetFieldString(Me(Me.dt760_043.FLAGColumn), Me.dt760_043.FLAGColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        ' Setters hand the value and the column name to SetField. A value longer than the column's
        ' MaxLength is rejected by the column.
        SetField(Me(Me.dt760_043.FLAGColumn), Value, Me.dt760_043.FLAGColumn.ColumnName)
      End Set
    End Property

    Public Property DatVar() As String
      Get
        Return GetFieldString(Me(Me.dt760_043.DatVarColumn), Me.dt760_043.DatVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dt760_043.DatVarColumn), Value, Me.dt760_043.DatVarColumn.ColumnName)
      End Set
    End Property

    Public Property OraVar() As String
      Get
        Return GetFieldString(Me(Me.dt760_043.OraVarColumn), Me.dt760_043.OraVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dt760_043.OraVarColumn), Value, Me.dt760_043.OraVarColumn.ColumnName)
      End Set
    End Property

    Public Property FlagEdit() As String
      Get
        Return GetFieldString(Me(Me.dt760_043.FlagEditColumn), Me.dt760_043.FlagEditColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dt760_043.FlagEditColumn), Value, Me.dt760_043.FlagEditColumn.ColumnName)
      End Set
    End Property

    Public Property ChiavePadreDic() As String
      Get
        Return GetFieldString(Me(Me.dt760_043.ChiavePadreDicColumn), Me.dt760_043.ChiavePadreDicColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dt760_043.ChiavePadreDicColumn), Value, Me.dt760_043.ChiavePadreDicColumn.ColumnName)
      End Set
    End Property

    Public Property ChiavePadreCustom() As String
      Get
        Return GetFieldString(Me(Me.dt760_043.ChiavePadreCustomColumn), Me.dt760_043.ChiavePadreCustomColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dt760_043.ChiavePadreCustomColumn), Value, Me.dt760_043.ChiavePadreCustomColumn.ColumnName)
      End Set
    End Property

    Public Property ChiaveCustom() As String
      Get
        Return GetFieldString(Me(Me.dt760_043.ChiaveCustomColumn), Me.dt760_043.ChiaveCustomColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(Me.dt760_043.ChiaveCustomColumn), Value, Me.dt760_043.ChiaveCustomColumn.ColumnName)
      End Set
    End Property

#End Region

    ''' <summary>
    ''' Only 0 and 1 are accepted. The value's text is searched for in "0|1", so 1 passes and 2 or
    ''' -1 do not. A rejected value only shows a message box. No exception is raised, the field
    ''' keeps bridator previous value, and the caller cannot tell the set was refused.
    ''' </summary>
    Public Property Calc_CE() As Int16
      Get
        ' Reads the Int16 through GetFieldShort, with no flag argument, unlike the Int64 and
        ' Decimal getters.
        Return GetFieldShort(Me(Me.dt760_043.Calc_CEColumn), Me.dt760_043.Calc_CEColumn.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        'Filtro SETCHECK_COMBO
        If ("0|1").Contains(Value.ToString) = False Then

          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_CE della tabella 760_043", Value.ToString))
        Else
          ' This branch is reached only when the value's text is found in "0|1", that is for 0 or
          ' 1.
          SetField(Me(Me.dt760_043.Calc_CEColumn), Value, Me.dt760_043.Calc_CEColumn.ColumnName)
        End If
      End Set
    End Property


    Public Property CodEst() As String
      Get
        ' CodEst holds at most three characters.
        Return Me.GetFieldString(Me(Me.dt760_043.CodEstColumn), Me.dt760_043.CodEstColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(Me.dt760_043.CodEstColumn), value, Me.dt760_043.CodEstColumn.ColumnName)
      End Set
    End Property

    Public Property Anno() As String
      Get
        ' Anno is stored as a string of up to four characters, not as a number.
        Return Me.GetFieldString(Me(Me.dt760_043.AnnoColumn), Me.dt760_043.AnnoColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(Me.dt760_043.AnnoColumn), value, Me.dt760_043.AnnoColumn.ColumnName)
      End Set
    End Property

    Public Property ReddEst() As Int64
      Get
        ' The parameterless getter always passes False as the third argument. The read-only
        ' overload with bolNegative reads the same column but passes the caller's flag instead.
        ' Only the parameterless property has a setter.
        Return Me.GetFieldlong(Me(Me.dt760_043.ReddEstColumn), Me.dt760_043.ReddEstColumn.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        Me.SetField(Me(Me.dt760_043.ReddEstColumn), value, Me.dt760_043.ReddEstColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property ReddEst(ByVal bolNegative As Boolean) As Int64
      Get
        ' Read-only overload. ReddEst(True) and ReddEst(False) read the same stored value and
        ' differ only in the flag given to GetFieldlong.
        Return Me.GetFieldlong(Me(Me.dt760_043.ReddEstColumn), Me.dt760_043.ReddEstColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property ImpEstMan() As Int64
      Get
        Return Me.GetFieldlong(Me(Me.dt760_043.ImpEstManColumn), Me.dt760_043.ImpEstManColumn.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        Me.SetField(Me(Me.dt760_043.ImpEstManColumn), value, Me.dt760_043.ImpEstManColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property ImpEstMan(ByVal bolNegative As Boolean) As Int64
      Get
        Return Me.GetFieldlong(Me(Me.dt760_043.ImpEstManColumn), Me.dt760_043.ImpEstManColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property Aliq() As Decimal
      Get
        ' Same flag pattern as the Int64 properties, applied through GetFieldDec to the Decimal
        ' column.
        Return Me.GetFieldDec(Me(Me.dt760_043.AliqColumn), Me.dt760_043.AliqColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        Me.SetField(Me(Me.dt760_043.AliqColumn), value, Me.dt760_043.AliqColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property Aliq(ByVal bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(Me(Me.dt760_043.AliqColumn), Me.dt760_043.AliqColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property ImpIta() As Int64
      Get
        Return Me.GetFieldlong(Me(Me.dt760_043.ImpItaColumn), Me.dt760_043.ImpItaColumn.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        Me.SetField(Me(Me.dt760_043.ImpItaColumn), value, Me.dt760_043.ImpItaColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property ImpIta(ByVal bolNegative As Boolean) As Int64
      Get
        Return Me.GetFieldlong(Me(Me.dt760_043.ImpItaColumn), Me.dt760_043.ImpItaColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property ImpEst() As Int64
      Get
        Return Me.GetFieldlong(Me(Me.dt760_043.ImpEstColumn), Me.dt760_043.ImpEstColumn.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        Me.SetField(Me(Me.dt760_043.ImpEstColumn), value, Me.dt760_043.ImpEstColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property ImpEst(ByVal bolNegative As Boolean) As Int64
      Get
        Return Me.GetFieldlong(Me(Me.dt760_043.ImpEstColumn), Me.dt760_043.ImpEstColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property Reddcompl() As Int64
      Get
        Return Me.GetFieldlong(Me(Me.dt760_043.ReddcomplColumn), Me.dt760_043.ReddcomplColumn.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        Me.SetField(Me(Me.dt760_043.ReddcomplColumn), value, Me.dt760_043.ReddcomplColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property Reddcompl(ByVal bolNegative As Boolean) As Int64
      Get
        Return Me.GetFieldlong(Me(Me.dt760_043.ReddcomplColumn), Me.dt760_043.ReddcomplColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property ImpLorda() As Int64
      Get
        Return Me.GetFieldlong(Me(Me.dt760_043.ImpLordaColumn), Me.dt760_043.ImpLordaColumn.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        Me.SetField(Me(Me.dt760_043.ImpLordaColumn), value, Me.dt760_043.ImpLordaColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property ImpLorda(ByVal bolNegative As Boolean) As Int64
      Get
        Return Me.GetFieldlong(Me(Me.dt760_043.ImpLordaColumn), Me.dt760_043.ImpLordaColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property ImpNetta() As Int64
      Get
        Return Me.GetFieldlong(Me(Me.dt760_043.ImpNettaColumn), Me.dt760_043.ImpNettaColumn.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        Me.SetField(Me(Me.dt760_043.ImpNettaColumn), value, Me.dt760_043.ImpNettaColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property ImpNetta(ByVal bolNegative As Boolean) As Int64
      Get
        Return Me.GetFieldlong(Me(Me.dt760_043.ImpNettaColumn), Me.dt760_043.ImpNettaColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property CredUti() As Int64
      Get
        Return Me.GetFieldlong(Me(Me.dt760_043.CredUtiColumn), Me.dt760_043.CredUtiColumn.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        Me.SetField(Me(Me.dt760_043.CredUtiColumn), value, Me.dt760_043.CredUtiColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property CredUti(ByVal bolNegative As Boolean) As Int64
      Get
        Return Me.GetFieldlong(Me(Me.dt760_043.CredUtiColumn), Me.dt760_043.CredUtiColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property CredDiCui() As Int64
      Get
        Return Me.GetFieldlong(Me(Me.dt760_043.CredDiCuiColumn), Me.dt760_043.CredDiCuiColumn.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        Me.SetField(Me(Me.dt760_043.CredDiCuiColumn), value, Me.dt760_043.CredDiCuiColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property CredDiCui(ByVal bolNegative As Boolean) As Int64
      Get
        Return Me.GetFieldlong(Me(Me.dt760_043.CredDiCuiColumn), Me.dt760_043.CredDiCuiColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property QuoLorda() As Int64
      Get
        Return Me.GetFieldlong(Me(Me.dt760_043.QuoLordaColumn), Me.dt760_043.QuoLordaColumn.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        Me.SetField(Me(Me.dt760_043.QuoLordaColumn), value, Me.dt760_043.QuoLordaColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property QuoLorda(ByVal bolNegative As Boolean) As Int64
      Get
        Return Me.GetFieldlong(Me(Me.dt760_043.QuoLordaColumn), Me.dt760_043.QuoLordaColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property EntroLim() As Int64
      Get
        Return Me.GetFieldlong(Me(Me.dt760_043.EntroLimColumn), Me.dt760_043.EntroLimColumn.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        Me.SetField(Me(Me.dt760_043.EntroLimColumn), value, Me.dt760_043.EntroLimColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property EntroLim(ByVal bolNegative As Boolean) As Int64
      Get
        Return Me.GetFieldlong(Me(Me.dt760_043.EntroLimColumn), Me.dt760_043.EntroLimColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property CreImpGiaUti() As Int64
      Get
        Return Me.GetFieldlong(Me(Me.dt760_043.CreImpGiaUtiColumn), Me.dt760_043.CreImpGiaUtiColumn.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        Me.SetField(Me(Me.dt760_043.CreImpGiaUtiColumn), value, Me.dt760_043.CreImpGiaUtiColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property CreImpGiaUti(ByVal bolNegative As Boolean) As Int64
      Get
        Return Me.GetFieldlong(Me(Me.dt760_043.CreImpGiaUtiColumn), Me.dt760_043.CreImpGiaUtiColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property Differenza() As Int64
      Get
        Return Me.GetFieldlong(Me(Me.dt760_043.DifferenzaColumn), Me.dt760_043.DifferenzaColumn.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        Me.SetField(Me(Me.dt760_043.DifferenzaColumn), value, Me.dt760_043.DifferenzaColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property Differenza(ByVal bolNegative As Boolean) As Int64
      Get
        Return Me.GetFieldlong(Me(Me.dt760_043.DifferenzaColumn), Me.dt760_043.DifferenzaColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property ImpEstDiCui() As Int64
      Get
        Return Me.GetFieldlong(Me(Me.dt760_043.ImpEstDiCuiColumn), Me.dt760_043.ImpEstDiCuiColumn.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        Me.SetField(Me(Me.dt760_043.ImpEstDiCuiColumn), value, Me.dt760_043.ImpEstDiCuiColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property ImpEstDiCui(ByVal bolNegative As Boolean) As Int64
      Get
        Return Me.GetFieldlong(Me(Me.dt760_043.ImpEstDiCuiColumn), Me.dt760_043.ImpEstDiCuiColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property CredIndir() As Int16
      Get
        ' Like Calc_CE, this reads through GetFieldShort without a flag.
        Return GetFieldShort(Me(Me.dt760_043.CredIndirColumn), Me.dt760_043.CredIndirColumn.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        'Filtro SETCHECK_COMBO
        If ("0|1|2").Contains(Value.ToString) = False Then

          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CredIndir della tabella 760_043", Value.ToString))
        Else
          ' Reached only for 0, 1 or 2.
          SetField(Me(Me.dt760_043.CredIndirColumn), Value, Me.dt760_043.CredIndirColumn.ColumnName)
        End If
      End Set
    End Property


    ''' <summary>
    ''' The _Acc properties follow the same pattern: a read and write property with the flag fixed
    ''' at False, plus a read-only overload taking bolNegative.
    ''' </summary>
    Public Property Reddcompl_Acc() As Int64
      Get
        Return Me.GetFieldlong(Me(Me.dt760_043.Reddcompl_AccColumn), Me.dt760_043.Reddcompl_AccColumn.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        Me.SetField(Me(Me.dt760_043.Reddcompl_AccColumn), value, Me.dt760_043.Reddcompl_AccColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property Reddcompl_Acc(ByVal bolNegative As Boolean) As Int64
      Get
        Return Me.GetFieldlong(Me(Me.dt760_043.Reddcompl_AccColumn), Me.dt760_043.Reddcompl_AccColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property ImpLorda_Acc() As Int64
      Get
        Return Me.GetFieldlong(Me(Me.dt760_043.ImpLorda_AccColumn), Me.dt760_043.ImpLorda_AccColumn.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        Me.SetField(Me(Me.dt760_043.ImpLorda_AccColumn), value, Me.dt760_043.ImpLorda_AccColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property ImpLorda_Acc(ByVal bolNegative As Boolean) As Int64
      Get
        Return Me.GetFieldlong(Me(Me.dt760_043.ImpLorda_AccColumn), Me.dt760_043.ImpLorda_AccColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property ImpNetta_Acc() As Int64
      Get
        Return Me.GetFieldlong(Me(Me.dt760_043.ImpNetta_AccColumn), Me.dt760_043.ImpNetta_AccColumn.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        Me.SetField(Me(Me.dt760_043.ImpNetta_AccColumn), value, Me.dt760_043.ImpNetta_AccColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property ImpNetta_Acc(ByVal bolNegative As Boolean) As Int64
      Get
        Return Me.GetFieldlong(Me(Me.dt760_043.ImpNetta_AccColumn), Me.dt760_043.ImpNetta_AccColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property QuoLorda_Acc() As Int64
      Get
        Return Me.GetFieldlong(Me(Me.dt760_043.QuoLorda_AccColumn), Me.dt760_043.QuoLorda_AccColumn.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        Me.SetField(Me(Me.dt760_043.QuoLorda_AccColumn), value, Me.dt760_043.QuoLorda_AccColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property QuoLorda_Acc(ByVal bolNegative As Boolean) As Int64
      Get
        Return Me.GetFieldlong(Me(Me.dt760_043.QuoLorda_AccColumn), Me.dt760_043.QuoLorda_AccColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property EntroLim_Acc() As Int64
      Get
        Return Me.GetFieldlong(Me(Me.dt760_043.EntroLim_AccColumn), Me.dt760_043.EntroLim_AccColumn.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        Me.SetField(Me(Me.dt760_043.EntroLim_AccColumn), value, Me.dt760_043.EntroLim_AccColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property EntroLim_Acc(ByVal bolNegative As Boolean) As Int64
      Get
        Return Me.GetFieldlong(Me(Me.dt760_043.EntroLim_AccColumn), Me.dt760_043.EntroLim_AccColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property CreImpGiaUti_Acc() As Int64
      Get
        Return Me.GetFieldlong(Me(Me.dt760_043.CreImpGiaUti_AccColumn), Me.dt760_043.CreImpGiaUti_AccColumn.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        Me.SetField(Me(Me.dt760_043.CreImpGiaUti_AccColumn), value, Me.dt760_043.CreImpGiaUti_AccColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property CreImpGiaUti_Acc(ByVal bolNegative As Boolean) As Int64
      Get
        Return Me.GetFieldlong(Me(Me.dt760_043.CreImpGiaUti_AccColumn), Me.dt760_043.CreImpGiaUti_AccColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property Differenza_Acc() As Int64
      Get
        Return Me.GetFieldlong(Me(Me.dt760_043.Differenza_AccColumn), Me.dt760_043.Differenza_AccColumn.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        Me.SetField(Me(Me.dt760_043.Differenza_AccColumn), value, Me.dt760_043.Differenza_AccColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property Differenza_Acc(ByVal bolNegative As Boolean) As Int64
      Get
        Return Me.GetFieldlong(Me(Me.dt760_043.Differenza_AccColumn), Me.dt760_043.Differenza_AccColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Sys_NumArc is part of the primary key. Changing it on a row already in the table rechecks
    ''' the unique constraint and can throw ConstraintException.
    ''' </summary>
    Public Property Sys_NumArc() As String
      Get
        Return GetFieldString(Me(Me.dt760_043.Sys_NumArcColumn), Me.dt760_043.Sys_NumArcColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me(Me.dt760_043.Sys_NumArcColumn), value, Me.dt760_043.Sys_NumArcColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' The getter and setter use GetFieldInt and SetField for the Int32 column.
    ''' </summary>
    Public Property Sys_Identity() As Int32
      Get
        Return Me.GetFieldInt(Me(Me.dt760_043.Sys_IdentityColumn), Me.dt760_043.Sys_IdentityColumn.ColumnName)
      End Get
      Set(ByVal value As Int32)
        ' Overrides the number generated by NewRow. As part of the key, a manual value that
        ' repeats an existing combination throws ConstraintException, either now for a row in the
        ' table or later on Add.
        Me.SetField(Me(Me.dt760_043.Sys_IdentityColumn), value, Me.dt760_043.Sys_IdentityColumn.ColumnName)
      End Set
    End Property

    Public Property Sys_NumDic() As Int32
      Get
        Return Me.GetFieldInt(Me(Me.dt760_043.Sys_NumDicColumn), Me.dt760_043.Sys_NumDicColumn.ColumnName)
      End Get
      Set(ByVal value As Int32)
        ' Must be set before the row is added, because the column disallows null and has no
        ' default.
        Me.SetField(Me(Me.dt760_043.Sys_NumDicColumn), value, Me.dt760_043.Sys_NumDicColumn.ColumnName)
      End Set
    End Property
#End Region

  End Class

#End Region

End Class
