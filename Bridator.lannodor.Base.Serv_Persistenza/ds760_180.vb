' Defines a serializable typed DataSet that holds one table named 760_180, with a nested typed
' table class whose private fields point at that table's columns. A new instance builds its table
' through InitClass. The serialization constructor rebuilds the structure from the XmlSchema entry
' and then loads rows through GetSerializationData. On the schema path and in Clone, the dataset's
' dt760_180 field and the table's column fields are valid only after InitVars has looked them up
' by name, so any step that re-creates or replaces the table must be followed by InitVars.
' GetTabellaByType lets callers reach a table by its runtime type instead of its name.
Imports Bridator.Framework.Base.Serv_DefBase.DataSetBase
Imports Bridator.Framework.Base.Serv_DefBase.DataTableBase

Imports System.Runtime.Serialization

<System.Serializable(), _
System.Diagnostics.DebuggerStepThrough()> _
Partial Public Class ds760_180
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


    ''' <summary>
    ''' Cached reference to the table named 760_180. InitClass sets it directly and InitVars
    ''' re-reads it. It is Nothing when a deserialized schema held no table of that name. The
    ''' _760_180 property returns it without any lookup, so it goes stale if the table is removed or
    ''' replaced without a later InitVars.
    ''' </summary>
    Private dt760_180 As _760_180DataTable

    ''' <summary>
    ''' Default path with no schema input, so InitClass alone sets the set's name, its constraint
    ''' setting and its single table.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        ' InitClass runs after the base constructor, so the table is added to a fully constructed
        ' DataSet.
        Me.InitClass()
    End Sub

    ''' <summary>
    ''' Runtime serialization constructor that receives the SerializationInfo written for this set.
    ''' The parameterless base constructor runs first, so no table exists until one of the branches
    ''' below adds it.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New()

        ' GetValue throws SerializationException when the info has no XmlSchema entry at all. An
        ' entry whose value is Nothing casts to a Nothing string and selects the Else branch.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If ((Not (strSchema) Is Nothing)) Then
            ' A throwaway DataSet parses the schema text. Only bridator structure is used here.
            ' Rows arrive later through GetSerializationData.
            Dim ds As DataSet = New DataSet()
            ' The schema string is wrapped in a StringReader and an XmlTextReader so ReadXmlSchema
            ' can parse it from memory. This creates tables and columns in ds but no rows.
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The lookup uses the fixed name 760_180. If the schema names its table differently,
            ' no typed table is added, Merge brings that table in as a plain DataTable under its
            ' own name, and InitVars leaves dt760_180 as Nothing.
            If (Not (ds.Tables("760_180")) Is Nothing) Then
                ' This constructor takes only the source table's name and does not call
                ' InitClass. Bridator columns come from the Merge below.
                Me.Tables.Add(New _760_180DataTable(ds.Tables("760_180")))
            End If
            ' InitClass is skipped on this branch, so the set's name and constraint setting come
            ' only from the schema and not from the values InitClass would assign.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add copies the schema's columns into the typed table matched by
            ' name. Any other schema tables are added as plain tables. Since ds holds only
            ' structure, no rows are merged here.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must follow Merge. Before Merge the typed table has no columns, so every column
            ' lookup in the table's InitVars would return Nothing.
            Me.InitVars()
        Else
            ' No schema text, so the table is built fresh with bridator own column definitions,
            ' exactly as the public constructor does.
            Me.InitClass()
        End If
        ' Runs on both branches, after the table exists, so the serialized row data has a matching
        ' structure to load into. GetSerializationData is the DataSet member that reads table data
        ' from info.
        Me.GetSerializationData(info, context)

    End Sub

    ''' <summary>
    ''' Shared by the serialization constructor and Clone. The CType throws InvalidCastException
    ''' when a table named 760_180 exists but is not a _760_180DataTable. When no table has that
    ''' name, the field becomes Nothing and the table-level step is skipped.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.dt760_180 = CType(Me.Tables("760_180"), _760_180DataTable)
        If Not (Me.dt760_180 Is Nothing) Then
            Me.dt760_180.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Builds the structure for a fresh set. dt760_180 is assigned here directly, so this path does
    ''' not rely on InitVars for the dataset field.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_180"
        Me.EnforceConstraints = True

        ' Tables.Add makes this set the owner of the new table. Adding the same table instance to
        ' a second DataSet would throw ArgumentException.
        dt760_180 = New _760_180DataTable()
        Me.Tables.Add(dt760_180)
    End Sub

    ''' <summary>
    ''' Returning False tells designers and code serializers not to write the Tables collection out
    ''' as a property value. The table is rebuilt from InitClass, or from the XmlSchema entry on
    ''' deserialization.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean

        Return False
    End Function

    ''' <summary>
    ''' As with Tables, relations are not persisted as a property. This set defines none in bridator
    ''' shown code.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean


        Return False
    End Function



    ''' <summary>
    ''' Matches on the exact runtime type through Object.Equals, so a table of a derived type is
    ''' not returned for bridator base type. The first match in Tables order wins. Nothing is
    ''' returned when no table matches, or when Tables is empty.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase

        Dim dt As DataTable

        ' Walks Tables in index order, which can include plain tables that Merge added during
        ' deserialization.
        For Each dt In Me.Tables

            If Object.Equals(dt.GetType(), objtype) Then
                ' The cast assumes the matched table derives from DataTableBase. Passing
                ' GetType(DataTable) while Merge has added a plain table makes this cast throw
                ' InvalidCastException.
                Return CType(dt, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If

        Next


        Return Nothing
    End Function


    ''' <summary>
    ''' Reads the cached field rather than Tables("760_180"), so the result is only as current as
    ''' the last InitClass or InitVars call.
    ''' </summary>
    Public ReadOnly Property _760_180() As _760_180DataTable
        Get
            Return Me.dt760_180
        End Get
    End Property


    ''' <summary>
    ''' MyBase.Clone returns an instance of the runtime type with the structure copied but no rows.
    ''' That is why the cast to ds760_180 succeeds.
    ''' </summary>
    Public Overrides Function Clone() As DataSet

        Dim cln As ds760_180 = CType(MyBase.Clone, ds760_180)
        ' Re-reads the table and its columns from the clone's own Tables, so the clone's fields
        ' point at its own objects and not at those of this set.
        cln.InitVars()
        Return cln
    End Function


#Region "Classe DataTable _760_180DataTable "
    '''<summary> 
    ''' Represents the strongly named DataTable class. 
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _760_180DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase

        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each dc field caches one column of this table and is assigned only in InitVars, by
        ''' column name. A field whose column is absent stays Nothing. Adding a column means adding
        ''' a field here and a matching lookup there, with the name spelled identically in both
        ''' places.
        ''' </summary>
        Private dcFLAG As System.Data.DataColumn

        Private dcChiavePadre As System.Data.DataColumn

        Private dcChiaveCustom As System.Data.DataColumn

        Private dcChiaveMov As System.Data.DataColumn

        Private dcZ1_CodFis As System.Data.DataColumn

        Private dcZ1_EveEcc As System.Data.DataColumn

        ''' <summary>
        ''' Z2 to Z6, and later Z9 to Z14, each repeat the same four suffixes in the same order:
        ''' Causale, Somme, Ali and Riten.
        ''' </summary>
        Private dcZ2_Causale As System.Data.DataColumn

        Private dcZ2_Somme As System.Data.DataColumn

        Private dcZ2_Ali As System.Data.DataColumn

        Private dcZ2_Riten As System.Data.DataColumn

        Private dcZ3_Causale As System.Data.DataColumn

        Private dcZ3_Somme As System.Data.DataColumn

        Private dcZ3_Ali As System.Data.DataColumn

        Private dcZ3_Riten As System.Data.DataColumn

        Private dcZ4_Causale As System.Data.DataColumn

        Private dcZ4_Somme As System.Data.DataColumn

        Private dcZ4_Ali As System.Data.DataColumn

        Private dcZ4_Riten As System.Data.DataColumn

        Private dcZ5_Causale As System.Data.DataColumn

        Private dcZ5_Somme As System.Data.DataColumn

        Private dcZ5_Ali As System.Data.DataColumn

        Private dcZ5_Riten As System.Data.DataColumn

        Private dcZ6_Causale As System.Data.DataColumn

        Private dcZ6_Somme As System.Data.DataColumn

        Private dcZ6_Ali As System.Data.DataColumn

        Private dcZ6_Riten As System.Data.DataColumn

        ''' <summary>
        ''' Z7 and Z8 do not follow the four-suffix layout. Each pairs its columns with Aosta
        ''' variants, spelled SommeAosta and RitenAosta in Z7 but with an _Aosta suffix in Z8, for
        ''' example Z8_Vers and Z8_Vers_Aosta.
        ''' </summary>
        Private dcZ7_Somme As System.Data.DataColumn

        Private dcZ7_Riten As System.Data.DataColumn

        Private dcZ7_SommeAosta As System.Data.DataColumn

        Private dcZ7_RitenAosta As System.Data.DataColumn

        Private dcZ8_TotAcc As System.Data.DataColumn

        Private dcZ8_ImpCre As System.Data.DataColumn

        Private dcZ8_Vers As System.Data.DataColumn

        Private dcZ8_TotAcc_Aosta As System.Data.DataColumn

        Private dcZ8_ImpCre_Aosta As System.Data.DataColumn

        Private dcZ8_Vers_Aosta As System.Data.DataColumn

        Private dcZ9_Causale As System.Data.DataColumn

        Private dcZ9_Somme As System.Data.DataColumn

        Private dcZ9_Ali As System.Data.DataColumn

        Private dcZ9_Riten As System.Data.DataColumn

        Private dcZ10_Causale As System.Data.DataColumn

        Private dcZ10_Somme As System.Data.DataColumn

        Private dcZ10_Ali As System.Data.DataColumn

        Private dcZ10_Riten As System.Data.DataColumn

        Private dcZ11_Causale As System.Data.DataColumn

        Private dcZ11_Somme As System.Data.DataColumn

        Private dcZ11_Ali As System.Data.DataColumn

        Private dcZ11_Riten As System.Data.DataColumn

        Private dcZ12_Causale As System.Data.DataColumn

        Private dcZ12_Somme As System.Data.DataColumn

        Private dcZ12_Ali As System.Data.DataColumn

        Private dcZ12_Riten As System.Data.DataColumn

        Private dcZ13_Causale As System.Data.DataColumn

        Private dcZ13_Somme As System.Data.DataColumn

        Private dcZ13_Ali As System.Data.DataColumn

        Private dcZ13_Riten As System.Data.DataColumn

        Private dcZ14_Causale As System.Data.DataColumn

        Private dcZ14_Somme As System.Data.DataColumn

        Private dcZ14_Ali As System.Data.DataColumn

        Private dcZ14_Riten As System.Data.DataColumn

        ''' <summary>
        ''' From Z15 to Z26 each group has three columns, Somme, a rate column and Riten, with no
        ''' Causale column.
        ''' </summary>
        Private dcZ15_Somme As System.Data.DataColumn

        Private dcZ15_Ali As System.Data.DataColumn

        Private dcZ15_Riten As System.Data.DataColumn

        Private dcZ16_Somme As System.Data.DataColumn

        Private dcZ16_Ali As System.Data.DataColumn

        Private dcZ16_Riten As System.Data.DataColumn

        Private dcZ17_Somme As System.Data.DataColumn

        Private dcZ17_Ali As System.Data.DataColumn

        Private dcZ17_Riten As System.Data.DataColumn

        Private dcZ18_Somme As System.Data.DataColumn

        Private dcZ18_Ali As System.Data.DataColumn

        Private dcZ18_Riten As System.Data.DataColumn

        Private dcZ19_Somme As System.Data.DataColumn

        Private dcZ19_Ali As System.Data.DataColumn

        Private dcZ19_Riten As System.Data.DataColumn

        Private dcZ20_Somme As System.Data.DataColumn

        Private dcZ20_Ali As System.Data.DataColumn

        Private dcZ20_Riten As System.Data.DataColumn

        Private dcZ21_Somme As System.Data.DataColumn

        ''' <summary>
        ''' Z21 and Z22 name their rate column Aliquota, where the neighbouring groups use Ali. Code
        ''' that builds column names from a group number, such as "Z" &amp; n &amp; "_Ali", finds
        ''' nothing for n = 21 or 22.
        ''' </summary>
        Private dcZ21_Aliquota As System.Data.DataColumn

        Private dcZ21_Riten As System.Data.DataColumn

        Private dcZ22_Somme As System.Data.DataColumn

        Private dcZ22_Aliquota As System.Data.DataColumn

        Private dcZ22_Riten As System.Data.DataColumn

        Private dcZ23_Somme As System.Data.DataColumn

        Private dcZ23_Ali As System.Data.DataColumn

        Private dcZ23_Riten As System.Data.DataColumn

        Private dcZ24_Somme As System.Data.DataColumn

        Private dcZ24_Ali As System.Data.DataColumn

        Private dcZ24_Riten As System.Data.DataColumn

        Private dcZ25_Somme As System.Data.DataColumn

        Private dcZ25_Ali As System.Data.DataColumn

        Private dcZ25_Riten As System.Data.DataColumn

        Private dcZ26_Somme As System.Data.DataColumn

        Private dcZ26_Ali As System.Data.DataColumn

        Private dcZ26_Riten As System.Data.DataColumn

        ''' <summary>
        ''' Z29 to Z33 each hold the same ten suffixes in the same order, from Periodo through
        ''' Ritenute, Restituzioni and CreImp to DataVers.
        ''' </summary>
        Private dcZ29_Periodo As System.Data.DataColumn

        Private dcZ29_Ritenute As System.Data.DataColumn

        Private dcZ29_Restituzioni As System.Data.DataColumn

        Private dcZ29_CreImp As System.Data.DataColumn

        Private dcZ29_ImpVers As System.Data.DataColumn

        Private dcZ29_Interessi As System.Data.DataColumn

        Private dcZ29_Ravvedimento As System.Data.DataColumn

        Private dcZ29_Note As System.Data.DataColumn

        Private dcZ29_CodTrib As System.Data.DataColumn

        Private dcZ29_DataVers As System.Data.DataColumn

        Private dcZ30_Periodo As System.Data.DataColumn

        Private dcZ30_Ritenute As System.Data.DataColumn

        Private dcZ30_Restituzioni As System.Data.DataColumn

        Private dcZ30_CreImp As System.Data.DataColumn

        Private dcZ30_ImpVers As System.Data.DataColumn

        Private dcZ30_Interessi As System.Data.DataColumn

        Private dcZ30_Ravvedimento As System.Data.DataColumn

        Private dcZ30_Note As System.Data.DataColumn

        Private dcZ30_CodTrib As System.Data.DataColumn

        Private dcZ30_DataVers As System.Data.DataColumn

        Private dcZ31_Periodo As System.Data.DataColumn

        Private dcZ31_Ritenute As System.Data.DataColumn

        Private dcZ31_Restituzioni As System.Data.DataColumn

        Private dcZ31_CreImp As System.Data.DataColumn

        Private dcZ31_ImpVers As System.Data.DataColumn

        Private dcZ31_Interessi As System.Data.DataColumn

        Private dcZ31_Ravvedimento As System.Data.DataColumn

        Private dcZ31_Note As System.Data.DataColumn

        Private dcZ31_CodTrib As System.Data.DataColumn

        Private dcZ31_DataVers As System.Data.DataColumn

        Private dcZ32_Periodo As System.Data.DataColumn

        Private dcZ32_Ritenute As System.Data.DataColumn

        Private dcZ32_Restituzioni As System.Data.DataColumn

        Private dcZ32_CreImp As System.Data.DataColumn

        Private dcZ32_ImpVers As System.Data.DataColumn

        Private dcZ32_Interessi As System.Data.DataColumn

        Private dcZ32_Ravvedimento As System.Data.DataColumn

        Private dcZ32_Note As System.Data.DataColumn

        Private dcZ32_CodTrib As System.Data.DataColumn

        Private dcZ32_DataVers As System.Data.DataColumn

        Private dcZ33_Periodo As System.Data.DataColumn

        Private dcZ33_Ritenute As System.Data.DataColumn

        Private dcZ33_Restituzioni As System.Data.DataColumn

        Private dcZ33_CreImp As System.Data.DataColumn

        Private dcZ33_ImpVers As System.Data.DataColumn

        Private dcZ33_Interessi As System.Data.DataColumn

        Private dcZ33_Ravvedimento As System.Data.DataColumn

        Private dcZ33_Note As System.Data.DataColumn

        Private dcZ33_CodTrib As System.Data.DataColumn

        Private dcZ33_DataVers As System.Data.DataColumn

        ''' <summary>
        ''' Z34 to Z39 keep the ten-column layout of Z29 to Z33, but put Plusval and ImpSost where
        ''' those groups have Ritenute and Restituzioni.
        ''' </summary>
        Private dcZ34_Periodo As System.Data.DataColumn

        Private dcZ34_Plusval As System.Data.DataColumn

        Private dcZ34_ImpSost As System.Data.DataColumn

        Private dcZ34_CreImp As System.Data.DataColumn

        Private dcZ34_ImpVers As System.Data.DataColumn

        Private dcZ34_Interessi As System.Data.DataColumn

        Private dcZ34_Ravvedimento As System.Data.DataColumn

        Private dcZ34_Note As System.Data.DataColumn

        Private dcZ34_CodTrib As System.Data.DataColumn

        Private dcZ34_DataVers As System.Data.DataColumn

        Private dcZ35_Periodo As System.Data.DataColumn

        Private dcZ35_Plusval As System.Data.DataColumn

        Private dcZ35_ImpSost As System.Data.DataColumn

        Private dcZ35_CreImp As System.Data.DataColumn

        Private dcZ35_ImpVers As System.Data.DataColumn

        Private dcZ35_Interessi As System.Data.DataColumn

        Private dcZ35_Ravvedimento As System.Data.DataColumn

        Private dcZ35_Note As System.Data.DataColumn

        Private dcZ35_CodTrib As System.Data.DataColumn

        Private dcZ35_DataVers As System.Data.DataColumn

        Private dcZ36_Periodo As System.Data.DataColumn

        Private dcZ36_Plusval As System.Data.DataColumn

        Private dcZ36_ImpSost As System.Data.DataColumn

        Private dcZ36_CreImp As System.Data.DataColumn

        Private dcZ36_ImpVers As System.Data.DataColumn

        Private dcZ36_Interessi As System.Data.DataColumn

        Private dcZ36_Ravvedimento As System.Data.DataColumn

        Private dcZ36_Note As System.Data.DataColumn

        Private dcZ36_CodTrib As System.Data.DataColumn

        Private dcZ36_DataVers As System.Data.DataColumn

        Private dcZ37_Periodo As System.Data.DataColumn

        Private dcZ37_Plusval As System.Data.DataColumn

        Private dcZ37_ImpSost As System.Data.DataColumn

        Private dcZ37_CreImp As System.Data.DataColumn

        Private dcZ37_ImpVers As System.Data.DataColumn

        Private dcZ37_Interessi As System.Data.DataColumn

        Private dcZ37_Ravvedimento As System.Data.DataColumn

        Private dcZ37_Note As System.Data.DataColumn

        Private dcZ37_CodTrib As System.Data.DataColumn

        Private dcZ37_DataVers As System.Data.DataColumn

        Private dcZ38_Periodo As System.Data.DataColumn

        Private dcZ38_Plusval As System.Data.DataColumn

        Private dcZ38_ImpSost As System.Data.DataColumn

        Private dcZ38_CreImp As System.Data.DataColumn

        Private dcZ38_ImpVers As System.Data.DataColumn

        Private dcZ38_Interessi As System.Data.DataColumn

        Private dcZ38_Ravvedimento As System.Data.DataColumn

        Private dcZ38_Note As System.Data.DataColumn

        Private dcZ38_CodTrib As System.Data.DataColumn

        Private dcZ38_DataVers As System.Data.DataColumn

        Private dcZ39_Periodo As System.Data.DataColumn

        Private dcZ39_Plusval As System.Data.DataColumn

        Private dcZ39_ImpSost As System.Data.DataColumn

        Private dcZ39_CreImp As System.Data.DataColumn

        Private dcZ39_ImpVers As System.Data.DataColumn

        Private dcZ39_Interessi As System.Data.DataColumn

        Private dcZ39_Ravvedimento As System.Data.DataColumn

        Private dcZ39_Note As System.Data.DataColumn

        Private dcZ39_CodTrib As System.Data.DataColumn

        Private dcZ39_DataVers As System.Data.DataColumn

        ''' <summary>
        ''' Z42 is a single column with no suffix.
        ''' </summary>
        Private dcZ42 As System.Data.DataColumn

        ''' <summary>
        ''' Z43c1 to Z43c8 are eight columns told apart by a numbered c suffix rather than by named
        ''' suffixes.
        ''' </summary>
        Private dcZ43c1 As System.Data.DataColumn

        Private dcZ43c2 As System.Data.DataColumn

        Private dcZ43c3 As System.Data.DataColumn

        Private dcZ43c4 As System.Data.DataColumn

        Private dcZ43c5 As System.Data.DataColumn

        Private dcZ43c6 As System.Data.DataColumn

        Private dcZ43c7 As System.Data.DataColumn

        Private dcZ43c8 As System.Data.DataColumn

        Private dcSys_Identity As System.Data.DataColumn

        Private dcSys_ProcessId As System.Data.DataColumn

        Private dcSys_UserNumber As System.Data.DataColumn

        ''' <summary>
        ''' Used by the dataset's InitClass. It passes the fixed name 760_180 to the base and runs
        ''' InitClass before the base properties below are assigned.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_180")
            InitClass()
            ' These five assignments are repeated word for word in the other constructor. A change
            ' to any of them must be made in both, or tables built fresh and tables built during
            ' deserialization will carry different settings.
            Me.NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Used by the serialization constructor, which has already matched the source table to the
        ''' name 760_180. Only table.TableName is read, so a Nothing argument throws
        ''' NullReferenceException before any property is set.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"

        End Sub


        ''' <summary>
        ''' Binds every column field by name through the DataColumnCollection indexer, which returns
        ''' Nothing for a name it does not hold rather than throwing. Called from the dataset's
        ''' InitVars, after Merge on deserialization and after Clone.
        ''' </summary>
        Friend Sub InitVars()

            ' FLAG and the three key columns are bound first. The order of these lookups has no
            ' effect on the result, because each assignment is independent of the others.
            dcFLAG = MyBase.Columns("FLAG")
            dcChiavePadre = MyBase.Columns("ChiavePadre")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcChiaveMov = MyBase.Columns("ChiaveMov")
            dcZ1_CodFis = MyBase.Columns("Z1_CodFis")
            dcZ1_EveEcc = MyBase.Columns("Z1_EveEcc")
            dcZ2_Causale = MyBase.Columns("Z2_Causale")
            dcZ2_Somme = MyBase.Columns("Z2_Somme")
            dcZ2_Ali = MyBase.Columns("Z2_Ali")
            dcZ2_Riten = MyBase.Columns("Z2_Riten")
            dcZ3_Causale = MyBase.Columns("Z3_Causale")
            dcZ3_Somme = MyBase.Columns("Z3_Somme")
            dcZ3_Ali = MyBase.Columns("Z3_Ali")
            dcZ3_Riten = MyBase.Columns("Z3_Riten")
            dcZ4_Causale = MyBase.Columns("Z4_Causale")
            dcZ4_Somme = MyBase.Columns("Z4_Somme")
            dcZ4_Ali = MyBase.Columns("Z4_Ali")
            dcZ4_Riten = MyBase.Columns("Z4_Riten")
            dcZ5_Causale = MyBase.Columns("Z5_Causale")
            dcZ5_Somme = MyBase.Columns("Z5_Somme")
            dcZ5_Ali = MyBase.Columns("Z5_Ali")
            dcZ5_Riten = MyBase.Columns("Z5_Riten")
            dcZ6_Causale = MyBase.Columns("Z6_Causale")
            dcZ6_Somme = MyBase.Columns("Z6_Somme")
            dcZ6_Ali = MyBase.Columns("Z6_Ali")
            dcZ6_Riten = MyBase.Columns("Z6_Riten")
            dcZ7_Somme = MyBase.Columns("Z7_Somme")
            dcZ7_Riten = MyBase.Columns("Z7_Riten")
            ' The Aosta columns are looked up under their exact mixed spellings, so renaming one
            ' in the schema leaves its field Nothing without any error.
            dcZ7_SommeAosta = MyBase.Columns("Z7_SommeAosta")
            dcZ7_RitenAosta = MyBase.Columns("Z7_RitenAosta")
            dcZ8_TotAcc = MyBase.Columns("Z8_TotAcc")
            dcZ8_ImpCre = MyBase.Columns("Z8_ImpCre")
            dcZ8_Vers = MyBase.Columns("Z8_Vers")
            dcZ8_TotAcc_Aosta = MyBase.Columns("Z8_TotAcc_Aosta")
            dcZ8_ImpCre_Aosta = MyBase.Columns("Z8_ImpCre_Aosta")
            dcZ8_Vers_Aosta = MyBase.Columns("Z8_Vers_Aosta")
            dcZ9_Causale = MyBase.Columns("Z9_Causale")
            dcZ9_Somme = MyBase.Columns("Z9_Somme")
            dcZ9_Ali = MyBase.Columns("Z9_Ali")
            dcZ9_Riten = MyBase.Columns("Z9_Riten")
            dcZ10_Causale = MyBase.Columns("Z10_Causale")
            dcZ10_Somme = MyBase.Columns("Z10_Somme")
            dcZ10_Ali = MyBase.Columns("Z10_Ali")
            dcZ10_Riten = MyBase.Columns("Z10_Riten")
            dcZ11_Causale = MyBase.Columns("Z11_Causale")
            dcZ11_Somme = MyBase.Columns("Z11_Somme")
            dcZ11_Ali = MyBase.Columns("Z11_Ali")
            dcZ11_Riten = MyBase.Columns("Z11_Riten")
            dcZ12_Causale = MyBase.Columns("Z12_Causale")
            dcZ12_Somme = MyBase.Columns("Z12_Somme")
            dcZ12_Ali = MyBase.Columns("Z12_Ali")
            dcZ12_Riten = MyBase.Columns("Z12_Riten")
            dcZ13_Causale = MyBase.Columns("Z13_Causale")
            dcZ13_Somme = MyBase.Columns("Z13_Somme")
            dcZ13_Ali = MyBase.Columns("Z13_Ali")
            dcZ13_Riten = MyBase.Columns("Z13_Riten")
            dcZ14_Causale = MyBase.Columns("Z14_Causale")
            dcZ14_Somme = MyBase.Columns("Z14_Somme")
            dcZ14_Ali = MyBase.Columns("Z14_Ali")
            dcZ14_Riten = MyBase.Columns("Z14_Riten")
            dcZ15_Somme = MyBase.Columns("Z15_Somme")
            dcZ15_Ali = MyBase.Columns("Z15_Ali")
            dcZ15_Riten = MyBase.Columns("Z15_Riten")
            dcZ16_Somme = MyBase.Columns("Z16_Somme")
            dcZ16_Ali = MyBase.Columns("Z16_Ali")
            dcZ16_Riten = MyBase.Columns("Z16_Riten")
            dcZ17_Somme = MyBase.Columns("Z17_Somme")
            dcZ17_Ali = MyBase.Columns("Z17_Ali")
            dcZ17_Riten = MyBase.Columns("Z17_Riten")
            dcZ18_Somme = MyBase.Columns("Z18_Somme")
            dcZ18_Ali = MyBase.Columns("Z18_Ali")
            dcZ18_Riten = MyBase.Columns("Z18_Riten")
            dcZ19_Somme = MyBase.Columns("Z19_Somme")
            dcZ19_Ali = MyBase.Columns("Z19_Ali")
            dcZ19_Riten = MyBase.Columns("Z19_Riten")
            dcZ20_Somme = MyBase.Columns("Z20_Somme")
            dcZ20_Ali = MyBase.Columns("Z20_Ali")
            dcZ20_Riten = MyBase.Columns("Z20_Riten")
            dcZ21_Somme = MyBase.Columns("Z21_Somme")
            ' The field names follow the column names here as well, so the Z21 and Z22 rate fields
            ' end in _Aosta's counterpart Aliquota, not Ali.
            dcZ21_Aliquota = MyBase.Columns("Z21_Aliquota")
            dcZ21_Riten = MyBase.Columns("Z21_Riten")
            dcZ22_Somme = MyBase.Columns("Z22_Somme")
            dcZ22_Aliquota = MyBase.Columns("Z22_Aliquota")
            dcZ22_Riten = MyBase.Columns("Z22_Riten")
            dcZ23_Somme = MyBase.Columns("Z23_Somme")
            dcZ23_Ali = MyBase.Columns("Z23_Ali")
            dcZ23_Riten = MyBase.Columns("Z23_Riten")
            dcZ24_Somme = MyBase.Columns("Z24_Somme")
            dcZ24_Ali = MyBase.Columns("Z24_Ali")
            dcZ24_Riten = MyBase.Columns("Z24_Riten")
            dcZ25_Somme = MyBase.Columns("Z25_Somme")
            dcZ25_Ali = MyBase.Columns("Z25_Ali")
            dcZ25_Riten = MyBase.Columns("Z25_Riten")
            dcZ26_Somme = MyBase.Columns("Z26_Somme")
            dcZ26_Ali = MyBase.Columns("Z26_Ali")
            dcZ26_Riten = MyBase.Columns("Z26_Riten")
            ' Each of the Z29 to Z39 groups binds its ten columns in the same suffix order as the
            ' field declarations.
            dcZ29_Periodo = MyBase.Columns("Z29_Periodo")
            dcZ29_Ritenute = MyBase.Columns("Z29_Ritenute")
            dcZ29_Restituzioni = MyBase.Columns("Z29_Restituzioni")
            dcZ29_CreImp = MyBase.Columns("Z29_CreImp")
            dcZ29_ImpVers = MyBase.Columns("Z29_ImpVers")
            dcZ29_Interessi = MyBase.Columns("Z29_Interessi")
            dcZ29_Ravvedimento = MyBase.Columns("Z29_Ravvedimento")
            dcZ29_Note = MyBase.Columns("Z29_Note")
            dcZ29_CodTrib = MyBase.Columns("Z29_CodTrib")
            dcZ29_DataVers = MyBase.Columns("Z29_DataVers")
            dcZ30_Periodo = MyBase.Columns("Z30_Periodo")
            dcZ30_Ritenute = MyBase.Columns("Z30_Ritenute")
            dcZ30_Restituzioni = MyBase.Columns("Z30_Restituzioni")
            dcZ30_CreImp = MyBase.Columns("Z30_CreImp")
            dcZ30_ImpVers = MyBase.Columns("Z30_ImpVers")
            dcZ30_Interessi = MyBase.Columns("Z30_Interessi")
            dcZ30_Ravvedimento = MyBase.Columns("Z30_Ravvedimento")
            dcZ30_Note = MyBase.Columns("Z30_Note")
            dcZ30_CodTrib = MyBase.Columns("Z30_CodTrib")
            dcZ30_DataVers = MyBase.Columns("Z30_DataVers")
            dcZ31_Periodo = MyBase.Columns("Z31_Periodo")
            dcZ31_Ritenute = MyBase.Columns("Z31_Ritenute")
            dcZ31_Restituzioni = MyBase.Columns("Z31_Restituzioni")
            dcZ31_CreImp = MyBase.Columns("Z31_CreImp")
            dcZ31_ImpVers = MyBase.Columns("Z31_ImpVers")
            dcZ31_Interessi = MyBase.Columns("Z31_Interessi")
            dcZ31_Ravvedimento = MyBase.Columns("Z31_Ravvedimento")
            dcZ31_Note = MyBase.Columns("Z31_Note")
            dcZ31_CodTrib = MyBase.Columns("Z31_CodTrib")
            dcZ31_DataVers = MyBase.Columns("Z31_DataVers")
            dcZ32_Periodo = MyBase.Columns("Z32_Periodo")
            dcZ32_Ritenute = MyBase.Columns("Z32_Ritenute")
            dcZ32_Restituzioni = MyBase.Columns("Z32_Restituzioni")
            dcZ32_CreImp = MyBase.Columns("Z32_CreImp")
            dcZ32_ImpVers = MyBase.Columns("Z32_ImpVers")
            dcZ32_Interessi = MyBase.Columns("Z32_Interessi")
            dcZ32_Ravvedimento = MyBase.Columns("Z32_Ravvedimento")
            dcZ32_Note = MyBase.Columns("Z32_Note")
            dcZ32_CodTrib = MyBase.Columns("Z32_CodTrib")
            dcZ32_DataVers = MyBase.Columns("Z32_DataVers")
            dcZ33_Periodo = MyBase.Columns("Z33_Periodo")
            dcZ33_Ritenute = MyBase.Columns("Z33_Ritenute")
            dcZ33_Restituzioni = MyBase.Columns("Z33_Restituzioni")
            dcZ33_CreImp = MyBase.Columns("Z33_CreImp")
            dcZ33_ImpVers = MyBase.Columns("Z33_ImpVers")
            dcZ33_Interessi = MyBase.Columns("Z33_Interessi")
            dcZ33_Ravvedimento = MyBase.Columns("Z33_Ravvedimento")
            dcZ33_Note = MyBase.Columns("Z33_Note")
            dcZ33_CodTrib = MyBase.Columns("Z33_CodTrib")
            dcZ33_DataVers = MyBase.Columns("Z33_DataVers")
            dcZ34_Periodo = MyBase.Columns("Z34_Periodo")
            dcZ34_Plusval = MyBase.Columns("Z34_Plusval")
            dcZ34_ImpSost = MyBase.Columns("Z34_ImpSost")
            dcZ34_CreImp = MyBase.Columns("Z34_CreImp")
            dcZ34_ImpVers = MyBase.Columns("Z34_ImpVers")
            dcZ34_Interessi = MyBase.Columns("Z34_Interessi")
            dcZ34_Ravvedimento = MyBase.Columns("Z34_Ravvedimento")
            dcZ34_Note = MyBase.Columns("Z34_Note")
            dcZ34_CodTrib = MyBase.Columns("Z34_CodTrib")
            dcZ34_DataVers = MyBase.Columns("Z34_DataVers")
            dcZ35_Periodo = MyBase.Columns("Z35_Periodo")
            dcZ35_Plusval = MyBase.Columns("Z35_Plusval")
            dcZ35_ImpSost = MyBase.Columns("Z35_ImpSost")
            dcZ35_CreImp = MyBase.Columns("Z35_CreImp")
            dcZ35_ImpVers = MyBase.Columns("Z35_ImpVers")
            dcZ35_Interessi = MyBase.Columns("Z35_Interessi")
            dcZ35_Ravvedimento = MyBase.Columns("Z35_Ravvedimento")
            dcZ35_Note = MyBase.Columns("Z35_Note")
            dcZ35_CodTrib = MyBase.Columns("Z35_CodTrib")
            dcZ35_DataVers = MyBase.Columns("Z35_DataVers")
            dcZ36_Periodo = MyBase.Columns("Z36_Periodo")
            dcZ36_Plusval = MyBase.Columns("Z36_Plusval")
            dcZ36_ImpSost = MyBase.Columns("Z36_ImpSost")
            dcZ36_CreImp = MyBase.Columns("Z36_CreImp")
            dcZ36_ImpVers = MyBase.Columns("Z36_ImpVers")
            dcZ36_Interessi = MyBase.Columns("Z36_Interessi")
            dcZ36_Ravvedimento = MyBase.Columns("Z36_Ravvedimento")
            dcZ36_Note = MyBase.Columns("Z36_Note")
            dcZ36_CodTrib = MyBase.Columns("Z36_CodTrib")
            dcZ36_DataVers = MyBase.Columns("Z36_DataVers")
            dcZ37_Periodo = MyBase.Columns("Z37_Periodo")
            dcZ37_Plusval = MyBase.Columns("Z37_Plusval")
            dcZ37_ImpSost = MyBase.Columns("Z37_ImpSost")
            dcZ37_CreImp = MyBase.Columns("Z37_CreImp")
            dcZ37_ImpVers = MyBase.Columns("Z37_ImpVers")
            dcZ37_Interessi = MyBase.Columns("Z37_Interessi")
            dcZ37_Ravvedimento = MyBase.Columns("Z37_Ravvedimento")
            dcZ37_Note = MyBase.Columns("Z37_Note")
            dcZ37_CodTrib = MyBase.Columns("Z37_CodTrib")
            dcZ37_DataVers = MyBase.Columns("Z37_DataVers")
            dcZ38_Periodo = MyBase.Columns("Z38_Periodo")
            dcZ38_Plusval = MyBase.Columns("Z38_Plusval")
            dcZ38_ImpSost = MyBase.Columns("Z38_ImpSost")
            dcZ38_CreImp = MyBase.Columns("Z38_CreImp")
            dcZ38_ImpVers = MyBase.Columns("Z38_ImpVers")
            dcZ38_Interessi = MyBase.Columns("Z38_Interessi")
            dcZ38_Ravvedimento = MyBase.Columns("Z38_Ravvedimento")
            dcZ38_Note = MyBase.Columns("Z38_Note")
            dcZ38_CodTrib = MyBase.Columns("Z38_CodTrib")
            dcZ38_DataVers = MyBase.Columns("Z38_DataVers")
            dcZ39_Periodo = MyBase.Columns("Z39_Periodo")
            dcZ39_Plusval = MyBase.Columns("Z39_Plusval")
            dcZ39_ImpSost = MyBase.Columns("Z39_ImpSost")
            dcZ39_CreImp = MyBase.Columns("Z39_CreImp")
            dcZ39_ImpVers = MyBase.Columns("Z39_ImpVers")
            dcZ39_Interessi = MyBase.Columns("Z39_Interessi")
            dcZ39_Ravvedimento = MyBase.Columns("Z39_Ravvedimento")
            dcZ39_Note = MyBase.Columns("Z39_Note")
            dcZ39_CodTrib = MyBase.Columns("Z39_CodTrib")
            dcZ39_DataVers = MyBase.Columns("Z39_DataVers")
            ' Z42 and the eight Z43 columns are bound as single columns, with no group pattern to
            ' share.
            dcZ42 = MyBase.Columns("Z42")
            dcZ43c1 = MyBase.Columns("Z43c1")
            dcZ43c2 = MyBase.Columns("Z43c2")
            dcZ43c3 = MyBase.Columns("Z43c3")
            dcZ43c4 = MyBase.Columns("Z43c4")
            dcZ43c5 = MyBase.Columns("Z43c5")
            dcZ43c6 = MyBase.Columns("Z43c6")
            dcZ43c7 = MyBase.Columns("Z43c7")
            dcZ43c8 = MyBase.Columns("Z43c8")
            ' The three Sys_ columns are bound last, as in the field list. Like every other field,
            ' each stays Nothing if the table lacks that column.
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_ProcessId = MyBase.Columns("Sys_ProcessId")
            dcSys_UserNumber = MyBase.Columns("Sys_UserNumber")


        End Sub

    End Class

#End Region
End Class
