' Defines a typed DataSet that holds one typed table named 760_184, plus the nested table class
' whose fields cache references to that table's columns, looked up by name. A new set builds its
' table through InitClass. A deserialized set instead rebuilds the table from the XML schema
' stored under the XmlSchema key, merges that schema in and only then binds its fields. InitVars
' does the binding in two steps: the dataset's version finds the typed table in Tables, then the
' table's version finds each column, so it must run again whenever the table object changes, as
' Clone and the deserialization path both do. Both table constructors also set the same
' database-update properties, and GetTabellaByType finds a table by its exact runtime type.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

  
<System.Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()>  _
Partial Public Class ds760_184
    Inherits bridator.Framework.Base.Serv_DefBase.dataSetBase
  
  
  ''' <summary>
  ''' Cached typed reference to the one table in Tables. InitClass or InitVars sets it, and the
  ''' property and InitVars read it. It is Nothing when a deserialized schema held no table named
  ''' 760_184.
  ''' </summary>
  Private dt760_184 As _760_184datatable
  
  '''<remarks> 
  '''  In questo modo posso subito definire il mio DataSet con tutte le Tabelle
  '''  e le colonne e posso quindi utilizzarle subito.
  '''</remarks>
  Public Sub New()
    
    ' The base constructor runs first so the Tables collection exists before InitClass adds the
    ' typed table to it.
    MyBase.New()
    
    ' A new set gets bridator name, constraint setting and typed table in InitClass, so the table can
    ' be used right after construction.
    InitClass()
  
  End Sub
  
  ''' <summary>
  ''' Runs when a serialized instance is rebuilt. Only the schema is read from the XmlSchema entry,
  ''' and ReadXmlSchema brings table and column definitions but no rows. SerializationInfo.GetValue
  ''' throws if the entry is absent, so the Else branch below is reached only when the stored value
  ''' is Nothing. In that case the set is built just as by the public constructor.
  ''' </summary>
  Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
    
    MyBase.New()
    
    'carico lo schema come stringa
    Dim schema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), System.String)
    
    'se esiste lo schema
    If (Not (schema) Is Nothing) Then
      
      'creo un oggetto della classe base
      Dim ds As System.Data.DataSet = New System.Data.DataSet()
      
      'leggo lo schema
      ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(schema)))
      
      ' Looking up a missing table by name in ds.Tables gives Nothing, so a schema without 760_184
      ' adds no table here. Adding a typed table before Merge lets Merge fill this same object by
      ' name instead of adding a plain DataTable, which the CType in InitVars could not convert.
      If (Not (ds.Tables("760_184")) Is Nothing) Then
        ' This constructor does not call InitClass, so the typed table starts without bridator own
        ' column setup. Bridator columns arrive through the Merge below, which adds the missing schema
        ' from ds because of MissingSchemaAction.Add.
        Me.Tables.Add(New _760_184DataTable(ds.Tables("760_184")))
      End If
      
      ' Name and constraint flag come from the stored schema set, because InitClass, which would
      ' otherwise set them, is not called on this path.
      Me.DataSetName = ds.DataSetName
      Me.EnforceConstraints = ds.EnforceConstraints
      
      'leggo i dati dalla classe base di .net
      Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)

      ' Must follow Merge, because only then does the typed table hold its columns for the table's
      ' InitVars to find. If no 760_184 table was added above, Tables returns Nothing, the CType
      ' of Nothing gives Nothing and the field stays unset.
      InitVars()
    Else
      
      'inizializzazione standard
      InitClass()
    
    End If
    
    'carico nella grey list tutti i DataTable
    GetSerializationData(info, context)
    
  End Sub
  
  '''<summary>
  ''' Collega i membri della classe alle tabelle che stanno dentro al DataSet
  '''</summary>
  Friend Sub InitVars()
    
    'inizializzo le proprieta della tabella
    Me.dt760_184 = CType(Me.Tables("760_184"), _760_184DataTable)
    
    ' Guards the case where the deserialized schema had no 760_184 table. Without this check the
    ' column binding would be called on Nothing.
    If (Not Me.dt760_184 Is Nothing) Then
      Me.dt760_184.InitVars()
    End If
    
  End Sub
  
  '''<exclude /> 
  Private Sub InitClass()
    
    'inizializzo il nome del DataSet
    Me.DataSetName = "ds760_184"
    
    'inizializzo le proprieta 
    Me.EnforceConstraints = True
    
    'create le tabelle
    Me.dt760_184 = New _760_184DataTable()
    
    'collega la tabella al DataSet
    Me.Tables.Add(Me.dt760_184)
    
  End Sub
  
  '''<exclude /> 
  Protected Overrides Function ShouldSerializeTables() As Boolean
    
    ' DataSet consults this when deciding whether to persist its Tables property. False keeps the
    ' collection from being written as a property, since this class recreates its table itself in
    ' InitClass or from the stored schema.
    Return False
  
  End Function
  
  '''<exclude /> 
  Protected Overrides Function ShouldSerializeRelations() As Boolean
    
    ' Same decision for the Relations property. False keeps relations out of that persisted
    ' output.
    Return False
  
  End Function
  
  '''<summary>
  ''' Restituisce la tabella che corrisponde al tipo passato
  '''</summary>
  '''<param name="objtype">tipo della tabella cercata</param>
  '''<returns>tabella</returns>
  Public Overloads Function GetTabellaByType(ByVal objtype As System.Type) As bridator.Framework.Base.Serv_DefBase.DataTableBase
    
    ' The loop compares the exact runtime type of each table with objtype, so a base or interface
    ' type never matches. For example, GetType(_760_184DataTable) returns the typed table, while
    ' GetType(DataTableBase) returns Nothing even though the table inherits from it.
    Dim dt As System.Data.DataTable
    For Each dt In Me.Tables
      If (System.Object.Equals(dt.GetType(), objtype) = True) Then
        ' The first matching table is returned, so a second table of the same type would never be
        ' reached.
        Return CType(dt, DataTableBase)
      End If
    Next
    
    ' Reached when no table has exactly the requested type, including when Tables is empty.
    Return Nothing
  
  End Function
  
  ''' <summary>
  ''' Returns the cached field rather than looking in Tables again, so it is Nothing after a
  ''' deserialization without the table and stale if the table object is replaced until InitVars
  ''' runs.
  ''' </summary>
  Public ReadOnly Property [_760_184]() As _760_184DataTable
    Get
      Return Me.dt760_184
    End Get
    
  End Property
  
  ''' <summary>
  ''' The cast to ds760_184 succeeds only if the base Clone returns an object of this same runtime
  ''' type; otherwise CType throws InvalidCastException before InitVars is reached.
  ''' </summary>
  Public Overrides Function Clone() As System.Data.DataSet
    
    ' The clone is a ds760_184, so bridator typed field must be rebound. InitVars looks up cln.Tables,
    ' so the clone's field points at the clone's own table and not at this instance's table.
    Dim cln As ds760_184 = CType(MyBase.Clone, ds760_184)
    
    'devo reimpostare le variabili
    cln.InitVars()
    
    ' The result is typed as DataSet to match the override, so callers that need the _760_184
    ' property must cast it back to ds760_184.
    Return cln
  
  End Function

#Region "login_1"
  
  '''<summary>
  ''' Represents the strongly named DataTable class.
  '''</summary>
  <System.Diagnostics.DebuggerStepThrough()>  _
  Partial Public Class _760_184DataTable
    Inherits bridator.Framework.Base.Serv_DefBase.DataTableBase
    Implements System.Collections.IEnumerable
    
    ''' <summary>
    ''' Each dc field caches one column of this table and is set only by InitVars, so all of them
    ''' are Nothing until InitVars runs. A field whose column name is absent from Columns stays
    ''' Nothing afterwards. There are 196 such fields, and InitVars assigns each one exactly once.
    ''' </summary>
    Private dcFLAG As System.Data.DataColumn
    
    Private dcChiavePadre As System.Data.DataColumn
    
    Private dcChiaveCustom As System.Data.DataColumn
    
    Private dcChiaveMov As System.Data.DataColumn
    
    ''' <summary>
    ''' The Z1 group has two columns, a tax-code field and one named EveEcc, unlike the three-column
    ''' groups that follow.
    ''' </summary>
    Private dcZ1_CodFis As System.Data.DataColumn
    
    Private dcZ1_EveEcc As System.Data.DataColumn
    
    ''' <summary>
    ''' Groups Z2 to Z10 each have three fields with the suffixes Somme, Ali and Riten, 27 fields in
    ''' all. For Z5, for example, the fields are dcZ5_Somme, dcZ5_Ali and dcZ5_Riten, bound from the
    ''' columns Z5_Somme, Z5_Ali and Z5_Riten.
    ''' </summary>
    Private dcZ2_Somme As System.Data.DataColumn
    
    Private dcZ2_Ali As System.Data.DataColumn
    
    Private dcZ2_Riten As System.Data.DataColumn
    
    Private dcZ3_Somme As System.Data.DataColumn
    
    Private dcZ3_Ali As System.Data.DataColumn
    
    Private dcZ3_Riten As System.Data.DataColumn
    
    Private dcZ4_Somme As System.Data.DataColumn
    
    Private dcZ4_Ali As System.Data.DataColumn
    
    Private dcZ4_Riten As System.Data.DataColumn
    
    Private dcZ5_Somme As System.Data.DataColumn
    
    Private dcZ5_Ali As System.Data.DataColumn
    
    Private dcZ5_Riten As System.Data.DataColumn
    
    Private dcZ6_Somme As System.Data.DataColumn
    
    Private dcZ6_Ali As System.Data.DataColumn
    
    Private dcZ6_Riten As System.Data.DataColumn
    
    Private dcZ7_Somme As System.Data.DataColumn
    
    Private dcZ7_Ali As System.Data.DataColumn
    
    Private dcZ7_Riten As System.Data.DataColumn
    
    Private dcZ8_Somme As System.Data.DataColumn
    
    Private dcZ8_Ali As System.Data.DataColumn
    
    Private dcZ8_Riten As System.Data.DataColumn
    
    Private dcZ9_Somme As System.Data.DataColumn
    
    Private dcZ9_Ali As System.Data.DataColumn
    
    Private dcZ9_Riten As System.Data.DataColumn
    
    Private dcZ10_Somme As System.Data.DataColumn
    
    Private dcZ10_Ali As System.Data.DataColumn
    
    Private dcZ10_Riten As System.Data.DataColumn
    
    ''' <summary>
    ''' Groups Z11 to Z27 each have nine fields with the same suffixes in the same order: Periodo,
    ''' Ritenute, CreImp, ImpVers, Interessi, Ravvedimento, Note, CodTrib and DataVers. That gives
    ''' 17 groups of nine, 153 fields in all. Adding or renaming one needs a matching field here and
    ''' a matching lookup in InitVars.
    ''' </summary>
    Private dcZ11_Periodo As System.Data.DataColumn
    
    Private dcZ11_Ritenute As System.Data.DataColumn
    
    Private dcZ11_CreImp As System.Data.DataColumn
    
    Private dcZ11_ImpVers As System.Data.DataColumn
    
    Private dcZ11_Interessi As System.Data.DataColumn
    
    Private dcZ11_Ravvedimento As System.Data.DataColumn
    
    Private dcZ11_Note As System.Data.DataColumn
    
    Private dcZ11_CodTrib As System.Data.DataColumn
    
    Private dcZ11_DataVers As System.Data.DataColumn
    
    Private dcZ12_Periodo As System.Data.DataColumn
    
    Private dcZ12_Ritenute As System.Data.DataColumn
    
    Private dcZ12_CreImp As System.Data.DataColumn
    
    Private dcZ12_ImpVers As System.Data.DataColumn
    
    Private dcZ12_Interessi As System.Data.DataColumn
    
    Private dcZ12_Ravvedimento As System.Data.DataColumn
    
    Private dcZ12_Note As System.Data.DataColumn
    
    Private dcZ12_CodTrib As System.Data.DataColumn
    
    Private dcZ12_DataVers As System.Data.DataColumn
    
    Private dcZ13_Periodo As System.Data.DataColumn
    
    Private dcZ13_Ritenute As System.Data.DataColumn
    
    Private dcZ13_CreImp As System.Data.DataColumn
    
    Private dcZ13_ImpVers As System.Data.DataColumn
    
    Private dcZ13_Interessi As System.Data.DataColumn
    
    Private dcZ13_Ravvedimento As System.Data.DataColumn
    
    Private dcZ13_Note As System.Data.DataColumn
    
    Private dcZ13_CodTrib As System.Data.DataColumn
    
    Private dcZ13_DataVers As System.Data.DataColumn
    
    Private dcZ14_Periodo As System.Data.DataColumn
    
    Private dcZ14_Ritenute As System.Data.DataColumn
    
    Private dcZ14_CreImp As System.Data.DataColumn
    
    Private dcZ14_ImpVers As System.Data.DataColumn
    
    Private dcZ14_Interessi As System.Data.DataColumn
    
    Private dcZ14_Ravvedimento As System.Data.DataColumn
    
    Private dcZ14_Note As System.Data.DataColumn
    
    Private dcZ14_CodTrib As System.Data.DataColumn
    
    Private dcZ14_DataVers As System.Data.DataColumn
    
    Private dcZ15_Periodo As System.Data.DataColumn
    
    Private dcZ15_Ritenute As System.Data.DataColumn
    
    Private dcZ15_CreImp As System.Data.DataColumn
    
    Private dcZ15_ImpVers As System.Data.DataColumn
    
    Private dcZ15_Interessi As System.Data.DataColumn
    
    Private dcZ15_Ravvedimento As System.Data.DataColumn
    
    Private dcZ15_Note As System.Data.DataColumn
    
    Private dcZ15_CodTrib As System.Data.DataColumn
    
    Private dcZ15_DataVers As System.Data.DataColumn
    
    Private dcZ16_Periodo As System.Data.DataColumn
    
    Private dcZ16_Ritenute As System.Data.DataColumn
    
    Private dcZ16_CreImp As System.Data.DataColumn
    
    Private dcZ16_ImpVers As System.Data.DataColumn
    
    Private dcZ16_Interessi As System.Data.DataColumn
    
    Private dcZ16_Ravvedimento As System.Data.DataColumn
    
    Private dcZ16_Note As System.Data.DataColumn
    
    Private dcZ16_CodTrib As System.Data.DataColumn
    
    Private dcZ16_DataVers As System.Data.DataColumn
    
    Private dcZ17_Periodo As System.Data.DataColumn
    
    Private dcZ17_Ritenute As System.Data.DataColumn
    
    Private dcZ17_CreImp As System.Data.DataColumn
    
    Private dcZ17_ImpVers As System.Data.DataColumn
    
    Private dcZ17_Interessi As System.Data.DataColumn
    
    Private dcZ17_Ravvedimento As System.Data.DataColumn
    
    Private dcZ17_Note As System.Data.DataColumn
    
    Private dcZ17_CodTrib As System.Data.DataColumn
    
    Private dcZ17_DataVers As System.Data.DataColumn
    
    Private dcZ18_Periodo As System.Data.DataColumn
    
    Private dcZ18_Ritenute As System.Data.DataColumn
    
    Private dcZ18_CreImp As System.Data.DataColumn
    
    Private dcZ18_ImpVers As System.Data.DataColumn
    
    Private dcZ18_Interessi As System.Data.DataColumn
    
    Private dcZ18_Ravvedimento As System.Data.DataColumn
    
    Private dcZ18_Note As System.Data.DataColumn
    
    Private dcZ18_CodTrib As System.Data.DataColumn
    
    Private dcZ18_DataVers As System.Data.DataColumn
    
    Private dcZ19_Periodo As System.Data.DataColumn
    
    Private dcZ19_Ritenute As System.Data.DataColumn
    
    Private dcZ19_CreImp As System.Data.DataColumn
    
    Private dcZ19_ImpVers As System.Data.DataColumn
    
    Private dcZ19_Interessi As System.Data.DataColumn
    
    Private dcZ19_Ravvedimento As System.Data.DataColumn
    
    Private dcZ19_Note As System.Data.DataColumn
    
    Private dcZ19_CodTrib As System.Data.DataColumn
    
    Private dcZ19_DataVers As System.Data.DataColumn
    
    Private dcZ20_Periodo As System.Data.DataColumn
    
    Private dcZ20_Ritenute As System.Data.DataColumn
    
    Private dcZ20_CreImp As System.Data.DataColumn
    
    Private dcZ20_ImpVers As System.Data.DataColumn
    
    Private dcZ20_Interessi As System.Data.DataColumn
    
    Private dcZ20_Ravvedimento As System.Data.DataColumn
    
    Private dcZ20_Note As System.Data.DataColumn
    
    Private dcZ20_CodTrib As System.Data.DataColumn
    
    Private dcZ20_DataVers As System.Data.DataColumn
    
    Private dcZ21_Periodo As System.Data.DataColumn
    
    Private dcZ21_Ritenute As System.Data.DataColumn
    
    Private dcZ21_CreImp As System.Data.DataColumn
    
    Private dcZ21_ImpVers As System.Data.DataColumn
    
    Private dcZ21_Interessi As System.Data.DataColumn
    
    Private dcZ21_Ravvedimento As System.Data.DataColumn
    
    Private dcZ21_Note As System.Data.DataColumn
    
    Private dcZ21_CodTrib As System.Data.DataColumn
    
    Private dcZ21_DataVers As System.Data.DataColumn
    
    Private dcZ22_Periodo As System.Data.DataColumn
    
    Private dcZ22_Ritenute As System.Data.DataColumn
    
    Private dcZ22_CreImp As System.Data.DataColumn
    
    Private dcZ22_ImpVers As System.Data.DataColumn
    
    Private dcZ22_Interessi As System.Data.DataColumn
    
    Private dcZ22_Ravvedimento As System.Data.DataColumn
    
    Private dcZ22_Note As System.Data.DataColumn
    
    Private dcZ22_CodTrib As System.Data.DataColumn
    
    Private dcZ22_DataVers As System.Data.DataColumn
    
    Private dcZ23_Periodo As System.Data.DataColumn
    
    Private dcZ23_Ritenute As System.Data.DataColumn
    
    Private dcZ23_CreImp As System.Data.DataColumn
    
    Private dcZ23_ImpVers As System.Data.DataColumn
    
    Private dcZ23_Interessi As System.Data.DataColumn
    
    Private dcZ23_Ravvedimento As System.Data.DataColumn
    
    Private dcZ23_Note As System.Data.DataColumn
    
    Private dcZ23_CodTrib As System.Data.DataColumn
    
    Private dcZ23_DataVers As System.Data.DataColumn
    
    Private dcZ24_Periodo As System.Data.DataColumn
    
    Private dcZ24_Ritenute As System.Data.DataColumn
    
    Private dcZ24_CreImp As System.Data.DataColumn
    
    Private dcZ24_ImpVers As System.Data.DataColumn
    
    Private dcZ24_Interessi As System.Data.DataColumn
    
    Private dcZ24_Ravvedimento As System.Data.DataColumn
    
    Private dcZ24_Note As System.Data.DataColumn
    
    Private dcZ24_CodTrib As System.Data.DataColumn
    
    Private dcZ24_DataVers As System.Data.DataColumn
    
    Private dcZ25_Periodo As System.Data.DataColumn
    
    Private dcZ25_Ritenute As System.Data.DataColumn
    
    Private dcZ25_CreImp As System.Data.DataColumn
    
    Private dcZ25_ImpVers As System.Data.DataColumn
    
    Private dcZ25_Interessi As System.Data.DataColumn
    
    Private dcZ25_Ravvedimento As System.Data.DataColumn
    
    Private dcZ25_Note As System.Data.DataColumn
    
    Private dcZ25_CodTrib As System.Data.DataColumn
    
    Private dcZ25_DataVers As System.Data.DataColumn
    
    Private dcZ26_Periodo As System.Data.DataColumn
    
    Private dcZ26_Ritenute As System.Data.DataColumn
    
    Private dcZ26_CreImp As System.Data.DataColumn
    
    Private dcZ26_ImpVers As System.Data.DataColumn
    
    Private dcZ26_Interessi As System.Data.DataColumn
    
    Private dcZ26_Ravvedimento As System.Data.DataColumn
    
    Private dcZ26_Note As System.Data.DataColumn
    
    Private dcZ26_CodTrib As System.Data.DataColumn
    
    Private dcZ26_DataVers As System.Data.DataColumn
    
    Private dcZ27_Periodo As System.Data.DataColumn
    
    Private dcZ27_Ritenute As System.Data.DataColumn
    
    Private dcZ27_CreImp As System.Data.DataColumn
    
    Private dcZ27_ImpVers As System.Data.DataColumn
    
    Private dcZ27_Interessi As System.Data.DataColumn
    
    Private dcZ27_Ravvedimento As System.Data.DataColumn
    
    Private dcZ27_Note As System.Data.DataColumn
    
    Private dcZ27_CodTrib As System.Data.DataColumn
    
    Private dcZ27_DataVers As System.Data.DataColumn
    
    ''' <summary>
    ''' Z30 is a single column with no suffixed siblings.
    ''' </summary>
    Private dcZ30 As System.Data.DataColumn
    
    ''' <summary>
    ''' Z31 is split into six columns named Z31c1 to Z31c6, not following the underscore-suffix
    ''' pattern of the earlier groups.
    ''' </summary>
    Private dcZ31c1 As System.Data.DataColumn
    
    Private dcZ31c2 As System.Data.DataColumn
    
    Private dcZ31c3 As System.Data.DataColumn
    
    Private dcZ31c4 As System.Data.DataColumn
    
    Private dcZ31c5 As System.Data.DataColumn
    
    Private dcZ31c6 As System.Data.DataColumn
    
    ''' <summary>
    ''' The three Sys_ columns are cached and bound like the data columns, by name in InitVars.
    ''' </summary>
    Private dcSys_Identity As System.Data.DataColumn
    
    Private dcSys_ProcessId As System.Data.DataColumn
    
    Private dcSys_UserNumber As System.Data.DataColumn
    
    ''' <summary>
    ''' Used by the dataset's InitClass for a new set. It builds the table's own structure through
    ''' InitClass before the update properties are set.
    ''' </summary>
    Friend Sub New()
      
      ' This name must equal the 760_184 key that the dataset uses in InitVars and in the
      ' deserialization constructor; a different name would leave the dataset field Nothing.
      MyBase.New("760_184")
      
      ' Runs before the update properties below, so those assignments come last and are not
      ' altered by anything InitClass does to them.
      Me.InitClass()
      
      'dati utilizzati per effettuare l'aggiornamento struttura
      'se esiste una tabella deve essere presente nello schema della base dati
      'se non esiste deve essere creata
      Me.NomeDatabase = "TELROTRO-2023"
      ' These values are repeated literally in the other constructor, so a change here must be
      ' made there too, or tables built by the two paths would differ.
      Me.YearForDbUnico = "2023"
      Me.Schema = ""
      Me.OrdineAggiornamento = 0
      'serve per creare il namespace in cui dichiaro loggetto ad esempio p600
      Me.ProgramNs = "lannodor"
    End Sub
    
    ''' <summary>
    ''' Used by the deserialization path, where the caller has already checked that the source table
    ''' exists. A Nothing argument would fail at table.TableName before the base constructor runs.
    ''' </summary>
    Friend Sub New(ByVal table As DataTable)
      
      ' Only the name of the passed table is taken here. Bridator columns and rows are not copied by
      ' this constructor.
      MyBase.New(table.TableName)
      
      'dati utilizzati per effettuare l'aggiornamento struttura
      'se esiste una tabella deve essere presente nello schema della base dati
      'se non esiste deve essere creata
      Me.NomeDatabase = "TELROTRO-2023"
      ' Kept identical to the values in the parameterless constructor so a deserialized table
      ' carries the same update settings as a new one.
      Me.YearForDbUnico = "2023"
      Me.Schema = ""
      Me.OrdineAggiornamento = 0
      'serve per creare il namespace in cui dichiaro loggetto ad esempio p600
      Me.ProgramNs = "lannodor"
    End Sub
    
    ''' <summary>
    ''' Each field is looked up by column name in this table's Columns collection. A name that is
    ''' not in the collection leaves bridator field as Nothing and raises no error. Each string must
    ''' therefore match the column name defined for the table.
    ''' </summary>
    Friend Sub InitVars()
      ' Each lookup stands alone, so their order does not matter. The name indexer of
      ' DataColumnCollection returns Nothing for an unknown name and matches case-insensitively
      ' when no two columns differ only in case.
      Me.dcFLAG = MyBase.Columns("FLAG")
      Me.dcChiavePadre = MyBase.Columns("ChiavePadre")
      Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
      Me.dcChiaveMov = MyBase.Columns("ChiaveMov")
      ' The two Z1 columns are bound here before the three-column groups.
      Me.dcZ1_CodFis = MyBase.Columns("Z1_CodFis")
      Me.dcZ1_EveEcc = MyBase.Columns("Z1_EveEcc")
      ' Z2 to Z10 are bound three at a time in the order Somme, Ali, Riten, matching the field
      ' declarations.
      Me.dcZ2_Somme = MyBase.Columns("Z2_Somme")
      Me.dcZ2_Ali = MyBase.Columns("Z2_Ali")
      Me.dcZ2_Riten = MyBase.Columns("Z2_Riten")
      Me.dcZ3_Somme = MyBase.Columns("Z3_Somme")
      Me.dcZ3_Ali = MyBase.Columns("Z3_Ali")
      Me.dcZ3_Riten = MyBase.Columns("Z3_Riten")
      Me.dcZ4_Somme = MyBase.Columns("Z4_Somme")
      Me.dcZ4_Ali = MyBase.Columns("Z4_Ali")
      Me.dcZ4_Riten = MyBase.Columns("Z4_Riten")
      Me.dcZ5_Somme = MyBase.Columns("Z5_Somme")
      Me.dcZ5_Ali = MyBase.Columns("Z5_Ali")
      Me.dcZ5_Riten = MyBase.Columns("Z5_Riten")
      Me.dcZ6_Somme = MyBase.Columns("Z6_Somme")
      Me.dcZ6_Ali = MyBase.Columns("Z6_Ali")
      Me.dcZ6_Riten = MyBase.Columns("Z6_Riten")
      Me.dcZ7_Somme = MyBase.Columns("Z7_Somme")
      Me.dcZ7_Ali = MyBase.Columns("Z7_Ali")
      Me.dcZ7_Riten = MyBase.Columns("Z7_Riten")
      Me.dcZ8_Somme = MyBase.Columns("Z8_Somme")
      Me.dcZ8_Ali = MyBase.Columns("Z8_Ali")
      Me.dcZ8_Riten = MyBase.Columns("Z8_Riten")
      Me.dcZ9_Somme = MyBase.Columns("Z9_Somme")
      Me.dcZ9_Ali = MyBase.Columns("Z9_Ali")
      Me.dcZ9_Riten = MyBase.Columns("Z9_Riten")
      Me.dcZ10_Somme = MyBase.Columns("Z10_Somme")
      Me.dcZ10_Ali = MyBase.Columns("Z10_Ali")
      Me.dcZ10_Riten = MyBase.Columns("Z10_Riten")
      ' From Z11 on, each group binds nine columns. For Z11 that means Z11_Periodo through
      ' Z11_DataVers, and the same nine suffixes repeat for every group up to Z27.
      Me.dcZ11_Periodo = MyBase.Columns("Z11_Periodo")
      Me.dcZ11_Ritenute = MyBase.Columns("Z11_Ritenute")
      Me.dcZ11_CreImp = MyBase.Columns("Z11_CreImp")
      Me.dcZ11_ImpVers = MyBase.Columns("Z11_ImpVers")
      Me.dcZ11_Interessi = MyBase.Columns("Z11_Interessi")
      Me.dcZ11_Ravvedimento = MyBase.Columns("Z11_Ravvedimento")
      Me.dcZ11_Note = MyBase.Columns("Z11_Note")
      Me.dcZ11_CodTrib = MyBase.Columns("Z11_CodTrib")
      Me.dcZ11_DataVers = MyBase.Columns("Z11_DataVers")
      Me.dcZ12_Periodo = MyBase.Columns("Z12_Periodo")
      Me.dcZ12_Ritenute = MyBase.Columns("Z12_Ritenute")
      Me.dcZ12_CreImp = MyBase.Columns("Z12_CreImp")
      Me.dcZ12_ImpVers = MyBase.Columns("Z12_ImpVers")
      Me.dcZ12_Interessi = MyBase.Columns("Z12_Interessi")
      Me.dcZ12_Ravvedimento = MyBase.Columns("Z12_Ravvedimento")
      Me.dcZ12_Note = MyBase.Columns("Z12_Note")
      Me.dcZ12_CodTrib = MyBase.Columns("Z12_CodTrib")
      Me.dcZ12_DataVers = MyBase.Columns("Z12_DataVers")
      Me.dcZ13_Periodo = MyBase.Columns("Z13_Periodo")
      Me.dcZ13_Ritenute = MyBase.Columns("Z13_Ritenute")
      Me.dcZ13_CreImp = MyBase.Columns("Z13_CreImp")
      Me.dcZ13_ImpVers = MyBase.Columns("Z13_ImpVers")
      Me.dcZ13_Interessi = MyBase.Columns("Z13_Interessi")
      Me.dcZ13_Ravvedimento = MyBase.Columns("Z13_Ravvedimento")
      Me.dcZ13_Note = MyBase.Columns("Z13_Note")
      Me.dcZ13_CodTrib = MyBase.Columns("Z13_CodTrib")
      Me.dcZ13_DataVers = MyBase.Columns("Z13_DataVers")
      Me.dcZ14_Periodo = MyBase.Columns("Z14_Periodo")
      Me.dcZ14_Ritenute = MyBase.Columns("Z14_Ritenute")
      Me.dcZ14_CreImp = MyBase.Columns("Z14_CreImp")
      Me.dcZ14_ImpVers = MyBase.Columns("Z14_ImpVers")
      Me.dcZ14_Interessi = MyBase.Columns("Z14_Interessi")
      Me.dcZ14_Ravvedimento = MyBase.Columns("Z14_Ravvedimento")
      Me.dcZ14_Note = MyBase.Columns("Z14_Note")
      Me.dcZ14_CodTrib = MyBase.Columns("Z14_CodTrib")
      Me.dcZ14_DataVers = MyBase.Columns("Z14_DataVers")
      Me.dcZ15_Periodo = MyBase.Columns("Z15_Periodo")
      Me.dcZ15_Ritenute = MyBase.Columns("Z15_Ritenute")
      Me.dcZ15_CreImp = MyBase.Columns("Z15_CreImp")
      Me.dcZ15_ImpVers = MyBase.Columns("Z15_ImpVers")
      Me.dcZ15_Interessi = MyBase.Columns("Z15_Interessi")
      Me.dcZ15_Ravvedimento = MyBase.Columns("Z15_Ravvedimento")
      Me.dcZ15_Note = MyBase.Columns("Z15_Note")
      Me.dcZ15_CodTrib = MyBase.Columns("Z15_CodTrib")
      Me.dcZ15_DataVers = MyBase.Columns("Z15_DataVers")
      Me.dcZ16_Periodo = MyBase.Columns("Z16_Periodo")
      Me.dcZ16_Ritenute = MyBase.Columns("Z16_Ritenute")
      Me.dcZ16_CreImp = MyBase.Columns("Z16_CreImp")
      Me.dcZ16_ImpVers = MyBase.Columns("Z16_ImpVers")
      Me.dcZ16_Interessi = MyBase.Columns("Z16_Interessi")
      Me.dcZ16_Ravvedimento = MyBase.Columns("Z16_Ravvedimento")
      Me.dcZ16_Note = MyBase.Columns("Z16_Note")
      Me.dcZ16_CodTrib = MyBase.Columns("Z16_CodTrib")
      Me.dcZ16_DataVers = MyBase.Columns("Z16_DataVers")
      Me.dcZ17_Periodo = MyBase.Columns("Z17_Periodo")
      Me.dcZ17_Ritenute = MyBase.Columns("Z17_Ritenute")
      Me.dcZ17_CreImp = MyBase.Columns("Z17_CreImp")
      Me.dcZ17_ImpVers = MyBase.Columns("Z17_ImpVers")
      Me.dcZ17_Interessi = MyBase.Columns("Z17_Interessi")
      Me.dcZ17_Ravvedimento = MyBase.Columns("Z17_Ravvedimento")
      Me.dcZ17_Note = MyBase.Columns("Z17_Note")
      Me.dcZ17_CodTrib = MyBase.Columns("Z17_CodTrib")
      Me.dcZ17_DataVers = MyBase.Columns("Z17_DataVers")
      Me.dcZ18_Periodo = MyBase.Columns("Z18_Periodo")
      Me.dcZ18_Ritenute = MyBase.Columns("Z18_Ritenute")
      Me.dcZ18_CreImp = MyBase.Columns("Z18_CreImp")
      Me.dcZ18_ImpVers = MyBase.Columns("Z18_ImpVers")
      Me.dcZ18_Interessi = MyBase.Columns("Z18_Interessi")
      Me.dcZ18_Ravvedimento = MyBase.Columns("Z18_Ravvedimento")
      Me.dcZ18_Note = MyBase.Columns("Z18_Note")
      Me.dcZ18_CodTrib = MyBase.Columns("Z18_CodTrib")
      Me.dcZ18_DataVers = MyBase.Columns("Z18_DataVers")
      Me.dcZ19_Periodo = MyBase.Columns("Z19_Periodo")
      Me.dcZ19_Ritenute = MyBase.Columns("Z19_Ritenute")
      Me.dcZ19_CreImp = MyBase.Columns("Z19_CreImp")
      Me.dcZ19_ImpVers = MyBase.Columns("Z19_ImpVers")
      Me.dcZ19_Interessi = MyBase.Columns("Z19_Interessi")
      Me.dcZ19_Ravvedimento = MyBase.Columns("Z19_Ravvedimento")
      Me.dcZ19_Note = MyBase.Columns("Z19_Note")
      Me.dcZ19_CodTrib = MyBase.Columns("Z19_CodTrib")
      Me.dcZ19_DataVers = MyBase.Columns("Z19_DataVers")
      Me.dcZ20_Periodo = MyBase.Columns("Z20_Periodo")
      Me.dcZ20_Ritenute = MyBase.Columns("Z20_Ritenute")
      Me.dcZ20_CreImp = MyBase.Columns("Z20_CreImp")
      Me.dcZ20_ImpVers = MyBase.Columns("Z20_ImpVers")
      Me.dcZ20_Interessi = MyBase.Columns("Z20_Interessi")
      Me.dcZ20_Ravvedimento = MyBase.Columns("Z20_Ravvedimento")
      Me.dcZ20_Note = MyBase.Columns("Z20_Note")
      Me.dcZ20_CodTrib = MyBase.Columns("Z20_CodTrib")
      Me.dcZ20_DataVers = MyBase.Columns("Z20_DataVers")
      Me.dcZ21_Periodo = MyBase.Columns("Z21_Periodo")
      Me.dcZ21_Ritenute = MyBase.Columns("Z21_Ritenute")
      Me.dcZ21_CreImp = MyBase.Columns("Z21_CreImp")
      Me.dcZ21_ImpVers = MyBase.Columns("Z21_ImpVers")
      Me.dcZ21_Interessi = MyBase.Columns("Z21_Interessi")
      Me.dcZ21_Ravvedimento = MyBase.Columns("Z21_Ravvedimento")
      Me.dcZ21_Note = MyBase.Columns("Z21_Note")
      Me.dcZ21_CodTrib = MyBase.Columns("Z21_CodTrib")
      Me.dcZ21_DataVers = MyBase.Columns("Z21_DataVers")
      Me.dcZ22_Periodo = MyBase.Columns("Z22_Periodo")
      Me.dcZ22_Ritenute = MyBase.Columns("Z22_Ritenute")
      Me.dcZ22_CreImp = MyBase.Columns("Z22_CreImp")
      Me.dcZ22_ImpVers = MyBase.Columns("Z22_ImpVers")
      Me.dcZ22_Interessi = MyBase.Columns("Z22_Interessi")
      Me.dcZ22_Ravvedimento = MyBase.Columns("Z22_Ravvedimento")
      Me.dcZ22_Note = MyBase.Columns("Z22_Note")
      Me.dcZ22_CodTrib = MyBase.Columns("Z22_CodTrib")
      Me.dcZ22_DataVers = MyBase.Columns("Z22_DataVers")
      Me.dcZ23_Periodo = MyBase.Columns("Z23_Periodo")
      Me.dcZ23_Ritenute = MyBase.Columns("Z23_Ritenute")
      Me.dcZ23_CreImp = MyBase.Columns("Z23_CreImp")
      Me.dcZ23_ImpVers = MyBase.Columns("Z23_ImpVers")
      Me.dcZ23_Interessi = MyBase.Columns("Z23_Interessi")
      Me.dcZ23_Ravvedimento = MyBase.Columns("Z23_Ravvedimento")
      Me.dcZ23_Note = MyBase.Columns("Z23_Note")
      Me.dcZ23_CodTrib = MyBase.Columns("Z23_CodTrib")
      Me.dcZ23_DataVers = MyBase.Columns("Z23_DataVers")
      Me.dcZ24_Periodo = MyBase.Columns("Z24_Periodo")
      Me.dcZ24_Ritenute = MyBase.Columns("Z24_Ritenute")
      Me.dcZ24_CreImp = MyBase.Columns("Z24_CreImp")
      Me.dcZ24_ImpVers = MyBase.Columns("Z24_ImpVers")
      Me.dcZ24_Interessi = MyBase.Columns("Z24_Interessi")
      Me.dcZ24_Ravvedimento = MyBase.Columns("Z24_Ravvedimento")
      Me.dcZ24_Note = MyBase.Columns("Z24_Note")
      Me.dcZ24_CodTrib = MyBase.Columns("Z24_CodTrib")
      Me.dcZ24_DataVers = MyBase.Columns("Z24_DataVers")
      Me.dcZ25_Periodo = MyBase.Columns("Z25_Periodo")
      Me.dcZ25_Ritenute = MyBase.Columns("Z25_Ritenute")
      Me.dcZ25_CreImp = MyBase.Columns("Z25_CreImp")
      Me.dcZ25_ImpVers = MyBase.Columns("Z25_ImpVers")
      Me.dcZ25_Interessi = MyBase.Columns("Z25_Interessi")
      Me.dcZ25_Ravvedimento = MyBase.Columns("Z25_Ravvedimento")
      Me.dcZ25_Note = MyBase.Columns("Z25_Note")
      Me.dcZ25_CodTrib = MyBase.Columns("Z25_CodTrib")
      Me.dcZ25_DataVers = MyBase.Columns("Z25_DataVers")
      Me.dcZ26_Periodo = MyBase.Columns("Z26_Periodo")
      Me.dcZ26_Ritenute = MyBase.Columns("Z26_Ritenute")
      Me.dcZ26_CreImp = MyBase.Columns("Z26_CreImp")
      Me.dcZ26_ImpVers = MyBase.Columns("Z26_ImpVers")
      Me.dcZ26_Interessi = MyBase.Columns("Z26_Interessi")
      Me.dcZ26_Ravvedimento = MyBase.Columns("Z26_Ravvedimento")
      Me.dcZ26_Note = MyBase.Columns("Z26_Note")
      Me.dcZ26_CodTrib = MyBase.Columns("Z26_CodTrib")
      Me.dcZ26_DataVers = MyBase.Columns("Z26_DataVers")
      Me.dcZ27_Periodo = MyBase.Columns("Z27_Periodo")
      Me.dcZ27_Ritenute = MyBase.Columns("Z27_Ritenute")
      Me.dcZ27_CreImp = MyBase.Columns("Z27_CreImp")
      Me.dcZ27_ImpVers = MyBase.Columns("Z27_ImpVers")
      Me.dcZ27_Interessi = MyBase.Columns("Z27_Interessi")
      Me.dcZ27_Ravvedimento = MyBase.Columns("Z27_Ravvedimento")
      Me.dcZ27_Note = MyBase.Columns("Z27_Note")
      Me.dcZ27_CodTrib = MyBase.Columns("Z27_CodTrib")
      Me.dcZ27_DataVers = MyBase.Columns("Z27_DataVers")
      ' Z30 and the six Z31c columns are bound after the grouped columns.
      Me.dcZ30 = MyBase.Columns("Z30")
      Me.dcZ31c1 = MyBase.Columns("Z31c1")
      Me.dcZ31c2 = MyBase.Columns("Z31c2")
      Me.dcZ31c3 = MyBase.Columns("Z31c3")
      Me.dcZ31c4 = MyBase.Columns("Z31c4")
      Me.dcZ31c5 = MyBase.Columns("Z31c5")
      Me.dcZ31c6 = MyBase.Columns("Z31c6")
      ' The Sys_ columns are bound last. They are found only if the schema or InitClass defined
      ' them under exactly these names.
      Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
      Me.dcSys_ProcessId = MyBase.Columns("Sys_ProcessId")
      Me.dcSys_UserNumber = MyBase.Columns("Sys_UserNumber")
    End Sub
    
  End Class
  
#End Region
  
End Class
