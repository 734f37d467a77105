' Implements a typed DataSet that holds one table named "760_225", whose nested typed class keeps
' a DataColumn field for each column plus fixed settings for its base table class. A new instance
' builds the table through InitClass. A deserialized one reads the XmlSchema string from the
' SerializationInfo, adds an empty typed table, merges the schema into it, rebinds the fields with
' InitVars and only then loads the rows. The dataset's dt760_225 field and the table's column
' fields point into the Tables and Columns collections, so InitVars must run again whenever those
' collections are rebuilt, as in deserialization and Clone. Option Strict Off lets
' GetTabellaByType hand back a plain DataTable as DataTableBase through an implicit narrowing
' conversion.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.IO

Imports Microsoft.VisualBasic
Imports Bridator.Framework.Base.Serv_DefBase

'''<summary>
''' Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),
 Global.System.Diagnostics.DebuggerStepThrough()>
Partial Public Class ds760_225
    Inherits DataSetBase


    ''' <summary>
    ''' Typed reference to the "760_225" table. InitClass sets it for a new instance and InitVars
    ''' sets it after deserialization or cloning. The _760_225 property returns it, and it stays
    ''' Nothing when the table is absent.
    ''' </summary>
    Private dt760_225 As _760_225DataTable

    '''<summary>
    ''' Costruttore della classe
    '''</summary>
    Public Sub New()

        ' Builds the dataset from scratch: InitClass names it, turns constraint checking on and
        ' adds a freshly built typed table.
        MyBase.New()
        InitClass()

    End Sub

    '''<summary>
    ''' Costruttore
    ''' </summary>
    '''<param name="info">Classe <see cref="SerializationInfo"/> contenente informazioni dati serializzati.</param>
    '''<param name="context">Struttura <see cref="StreamingContext"/> contenente informazioni sul contesto origine e destinazione</param> 
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' The schema is read as a String under the key "XmlSchema". When it is Nothing, the Else
        ' branch builds the table as the public constructor does instead of rebuilding it from the
        ' stream.
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))
        If Not (strSchema Is Nothing) Then
            Dim ds As DataSet = New DataSet
            ' The schema text is parsed into a scratch DataSet, which supplies the table layout,
            ' the dataset name and the constraint setting that are copied onto this instance.
            ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))
            ' Only a table named exactly "760_225" gets the typed class. If the schema lacks it,
            ' the Merge adds no table of that name either, and InitVars later leaves dt760_225 as
            ' Nothing.
            If Not (ds.Tables("760_225") Is Nothing) Then
                ' The typed table is added with only bridator name, because this constructor does
                ' not build any columns. The Merge below copies the columns from the schema
                ' into it. That is why InitVars must come after Merge: called earlier, every
                ' column field would stay Nothing.
                Me.Tables.Add(New _760_225DataTable(ds.Tables("760_225")))
            End If
            ' Name and constraint setting come from the stream, so they can differ from the
            ' "ds760_225" and True that InitClass would set.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' With preserveChanges False, incoming values take precedence. MissingSchemaAction.Add
            ' creates here any table or column of the schema that does not exist yet, so tables
            ' other than "760_225" arrive as plain DataTable objects.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.InitClass()
        End If
        ' Row data is read last, into a dataset whose tables and columns now exist;
        ' DataSet.GetSerializationData takes it from the same SerializationInfo.
        Me.GetSerializationData(info, context)
    End Sub

    '''<summary>
    ''' Inizializza le variabili della classe
    '''</summary>
    Friend Sub InitVars()
        ' Tables returns Nothing for an unknown name and CType of Nothing gives Nothing, hence the
        ' check below. A table with that name that is not a _760_225DataTable would make CType
        ' throw an InvalidCastException.
        dt760_225 = CType(Me.Tables("760_225"), _760_225DataTable)
        If Not dt760_225 Is Nothing Then
            ' The table's own InitVars rebinds its column fields to the columns now in its
            ' collection, after the dataset field has been rebound.
            dt760_225.InitVars()
        End If
    End Sub

    '''<summary>
    ''' Inizializza la classe
    '''</summary>
    Private Sub InitClass()
        ' Fixed name for a newly built dataset; a deserialized one takes its name from the schema
        ' instead.
        Me.DataSetName = "ds760_225"
        ' Constraint checking is on for a new dataset, so a row that breaks a key or unique rule
        ' is rejected when it is added or changed.
        Me.EnforceConstraints = True

        ' The parameterless table constructor names the table "760_225", which is the name that
        ' deserialization and InitVars search for.
        dt760_225 = New _760_225DataTable()
        Me.Tables.Add(dt760_225)

    End Sub

    '''<summary>
    ''' Serializzazione delle tabelle
    '''</summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Tables are created by InitClass or rebuilt from the serialized schema, so the Tables
        ' collection is not serialized as a property of bridator own.
        Return False
    End Function

    '''<summary>
    ''' Serializzazione delle relazioni
    '''</summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' The Relations collection is reported as not serializable as a property, in the same way
        ' as Tables.
        Return False
    End Function

    '''<summary>
    ''' Ritorna la tabella in base al tipo
    '''</summary>
    '''<param name="objtype">Tipo della tabella da individuare</param>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim singleTable As DataTable
        For Each singleTable In Me.Tables
            ' Matching uses Is on the exact runtime type, so a table whose class derives from
            ' objtype does not match. For example, GetTabellaByType(GetType(_760_225DataTable))
            ' returns the typed table, while GetType(DataTable) matches only plain tables.
            If singleTable.GetType Is objtype Then
                ' The first match in collection order wins. Under Option Strict Off the DataTable
                ' is narrowed to DataTableBase implicitly, which succeeds only when the matched
                ' type derives from DataTableBase and otherwise throws an InvalidCastException.
                Return singleTable
            End If
        Next
        ' Reached when the collection is empty or no table has exactly the requested type.
        Return Nothing
    End Function


#Region "Generazione Tabelle"



#Region "  _760_225"
    Public ReadOnly Property _760_225() As _760_225DataTable
        Get
            ' Returns the cached field rather than searching Tables, so it gives whichever table
            ' InitClass or InitVars bound last. It is Nothing when a deserialized schema had no
            ' "760_225" table.
            Return Me.dt760_225
        End Get
    End Property
#End Region

#End Region

    '''<summary>
    ''' Clona la struttura del <see cref="DataSet"/>, comprese tutte le tabelle
    ''' </summary>
    ''' <returns>La nuova struttura del <see cref="DataSet"/> clonato</returns>
    Public Overrides Function Clone() As DataSet
        ' DataSet.Clone copies the structure but not the rows, and it creates an instance of the
        ' same runtime type, which is why the cast back to ds760_225 holds.
        Dim cln As ds760_225 = CType(MyBase.Clone, ds760_225)
        ' Rebinds the typed field and bridator columns to the clone's own table, so that _760_225
        ' on the clone returns the clone's table.
        cln.InitVars()
        Return cln
    End Function


#Region "Tabella _760_225"

    '''<summary>
    ''' Classe DataTable
    ''' </summary>
    ''' <remarks>Referenziata da: <see cref="ds760_225"/></remarks>
    <DebuggerStepThrough()> _
    Partial Public Class _760_225DataTable
        Inherits DataTableBase
        Implements IEnumerable

#Region "Delclare Class Variables"
        ''' <summary>
        ''' Each field caches the column of the same name and is filled by InitVars. Before InitVars
        ''' runs, or when its name is missing from the table, a field is Nothing.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalc_NX As DataColumn
        Private dcNX1_DaGN As DataColumn
        Private dcNX1_DaGC As DataColumn
        Private dcNX1_ErogDaGN As DataColumn
        Private dcNX1_ErogDaGC As DataColumn
        Private dcTotOneri As DataColumn
        Private dcTotErog As DataColumn
        Private dcSezI_Tot As DataColumn
        Private dcSezI_TotErog As DataColumn
        Private dcNX7c1 As DataColumn
        Private dcNX7 As DataColumn
        Private dcNX8_DaGN3 As DataColumn
        Private dcNX8_DaGC3 As DataColumn
        Private dcNX8 As DataColumn
        Private dcSezII_Tot As DataColumn
        Private dcNX14 As DataColumn
        Private dcNX15_DaGN As DataColumn
        Private dcNX15_DaGC As DataColumn
        Private dcNX15 As DataColumn
        Private dcSezIII_Tot As DataColumn
        Private dcNX21 As DataColumn
        Private dcNX22_DaGN As DataColumn
        Private dcNX22_DaGC As DataColumn
        Private dcNX22_DaGN_Abruzzo As DataColumn
        Private dcNX22_DaGC_Abruzzo As DataColumn
        Private dcNX22_Cons_Abruzzo As DataColumn
        Private dcNX22_Cons As DataColumn
        Private dcSezIV_Tot As DataColumn
        Private dcNX28 As DataColumn
        Private dcNX29_DaGN As DataColumn
        Private dcNX29_DaGC As DataColumn
        Private dcNX29 As DataColumn
        Private dcSezV_Tot As DataColumn
        Private dcNX35 As DataColumn
        Private dcSezVI_Tot As DataColumn
        Private dcNX41_DaRX As DataColumn
        Private dcNX41 As DataColumn
        Private dcSezVII_Tot As DataColumn
        Private dcNX47 As DataColumn
        Private dcNX48_DaRX As DataColumn
        Private dcNX48 As DataColumn
        Private dcSezVIII_Tot As DataColumn
        Private dcNX54 As DataColumn
        Private dcNX55Saldo As DataColumn
        Private dcNX55Acconto As DataColumn
        Private dcNX55c1 As DataColumn
        Private dcNX55c2 As DataColumn
        Private dcNX55c3 As DataColumn
        Private dcNX55c4 As DataColumn
        Private dcEccUtilGN21 As DataColumn
        Private dcEccUtilGC21 As DataColumn
        Private dcNX56_IAccGN21 As DataColumn
        Private dcNX56_IAccGC21 As DataColumn
        Private dcNX56_IIAccGN21 As DataColumn
        Private dcNX56_IIAccGC21 As DataColumn
        Private dcFlagNX56 As DataColumn
        Private dcNX56c1 As DataColumn
        Private dcNX56c2 As DataColumn
        Private dcNX56c3 As DataColumn
        Private dcEccUtil As DataColumn
        Private dcSezIX_Totc1 As DataColumn
        Private dcSezIX_Totc2 As DataColumn
        Private dcNX62c1 As DataColumn
        Private dcNX62c2 As DataColumn
        Private dcNX62c3 As DataColumn
        Private dcNX74_DaGN As DataColumn
        Private dcNX74_DaGC As DataColumn
        Private dcNX74 As DataColumn
        Private dcSezXII_Tot As DataColumn
        Private dcNX80 As DataColumn
        Private dcNX81_DaGN As DataColumn
        Private dcNX81_DaGC As DataColumn
        Private dcNX81_DaGN15c1 As DataColumn
        Private dcNX81_DaGC15c1 As DataColumn
        Private dcNX81_ImpDeducibile As DataColumn
        Private dcNX81_StartupSoc As DataColumn
        Private dcSez_XIII_TotDedu As DataColumn
        Private dcSez_XIII_TotSoc As DataColumn
        Private dcNX87_TotDeducibile As DataColumn
        Private dcNX87_TotSoc As DataColumn
        Private dcNX94_DaGN As DataColumn
        Private dcNX94_DaGC As DataColumn
        Private dcNX94_UniDetCons As DataColumn
        Private dcNX94_UniDet As DataColumn
        Private dcNX94_TotUniDet As DataColumn
        Private dcNumSezI_Cons As DataColumn
        Private dcNumSezII As DataColumn
        Private dcNumSezIII As DataColumn
        Private dcNumSezIV As DataColumn
        Private dcNumSezV As DataColumn
        Private dcNumSezVI As DataColumn
        Private dcNumSezVII As DataColumn
        Private dcNumSezVIII As DataColumn
        Private dcNumSezIX As DataColumn
        Private dcNumSezXA As DataColumn
        Private dcNumSezXB As DataColumn
        Private dcNumSezXI As DataColumn
        Private dcNumSezXII As DataColumn
        Private dcNumSezXIII As DataColumn
        Private dcNumSezXIV As DataColumn
        Private dcForzaDati As DataColumn
        Private dcNX56GN21 As DataColumn
        Private dcNX56GC21 As DataColumn
        Private dcNX56Totale As DataColumn
        Private dcNX1_ErogDaGN_Ires As DataColumn
        Private dcNX1_ErogDaGC_Ires As DataColumn
        Private dcSezI_TotErog_Ires As DataColumn
        Private dcNX74_Ires As DataColumn
        Private dcNX80_Ires As DataColumn
        Private dcNX81_Ires As DataColumn
        Private dcNX81Det_Ires As DataColumn
        Private dcNX87_Ires As DataColumn
        Private dcNX87Det_Ires As DataColumn
        Private dcNX94_UniDetCons_Ires As DataColumn
        Private dcNX94_TotUniDet_Ires As DataColumn
        Private dcNX15_DaGN_Ires As DataColumn
        Private dcNX15_DaGC_Ires As DataColumn
        Private dcNX15_Ires As DataColumn
        Private dcSezIII_Tot_Ires As DataColumn
        Private dcNX21_Ires As DataColumn
        Private dcNX22_DaGN_AllSoc As DataColumn
        Private dcNX22_DaGC_AllSoc As DataColumn
        Private dcNX22_AllSoc As DataColumn
        Private dcSezIV_AllSoc As DataColumn
        Private dcNX28_c1 As DataColumn
        Private dcNX56GN21_ImpSost As DataColumn
        Private dcNX56GC21_ImpSost As DataColumn
        Private dcNX56c4 As DataColumn
        Private dcSezIX_ImpSost As DataColumn
        Private dcNX62c4 As DataColumn
        Private dcNX74_DaRS As DataColumn
        Private dcNX74Ded As DataColumn
        Private dcSezXII_Ded As DataColumn
        Private dcNX80Ded As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

#End Region

        '''<summary>
        ''' Inizializzazione delle variabili
        ''' </summary>
        Friend Sub InitVars()
            ' Columns are looked up by name. A name missing from the table leaves bridator field
            ' Nothing instead of raising an error, so this must run after the columns exist,
            ' either after InitClass or after the schema Merge.
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadre = MyBase.Columns("ChiavePadre")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcCalc_NX = MyBase.Columns("Calc_NX")
            dcNX1_DaGN = MyBase.Columns("NX1_DaGN")
            dcNX1_DaGC = MyBase.Columns("NX1_DaGC")
            dcNX1_ErogDaGN = MyBase.Columns("NX1_ErogDaGN")
            dcNX1_ErogDaGC = MyBase.Columns("NX1_ErogDaGC")
            dcTotOneri = MyBase.Columns("TotOneri")
            dcTotErog = MyBase.Columns("TotErog")
            dcSezI_Tot = MyBase.Columns("SezI_Tot")
            dcSezI_TotErog = MyBase.Columns("SezI_TotErog")
            dcNX7c1 = MyBase.Columns("NX7c1")
            dcNX7 = MyBase.Columns("NX7")
            dcNX8_DaGN3 = MyBase.Columns("NX8_DaGN3")
            dcNX8_DaGC3 = MyBase.Columns("NX8_DaGC3")
            dcNX8 = MyBase.Columns("NX8")
            dcSezII_Tot = MyBase.Columns("SezII_Tot")
            dcNX14 = MyBase.Columns("NX14")
            dcNX15_DaGN = MyBase.Columns("NX15_DaGN")
            dcNX15_DaGC = MyBase.Columns("NX15_DaGC")
            dcNX15 = MyBase.Columns("NX15")
            dcSezIII_Tot = MyBase.Columns("SezIII_Tot")
            dcNX21 = MyBase.Columns("NX21")
            dcNX22_DaGN = MyBase.Columns("NX22_DaGN")
            dcNX22_DaGC = MyBase.Columns("NX22_DaGC")
            dcNX22_DaGN_Abruzzo = MyBase.Columns("NX22_DaGN_Abruzzo")
            dcNX22_DaGC_Abruzzo = MyBase.Columns("NX22_DaGC_Abruzzo")
            dcNX22_Cons_Abruzzo = MyBase.Columns("NX22_Cons_Abruzzo")
            dcNX22_Cons = MyBase.Columns("NX22_Cons")
            dcSezIV_Tot = MyBase.Columns("SezIV_Tot")
            dcNX28 = MyBase.Columns("NX28")
            dcNX29_DaGN = MyBase.Columns("NX29_DaGN")
            dcNX29_DaGC = MyBase.Columns("NX29_DaGC")
            dcNX29 = MyBase.Columns("NX29")
            dcSezV_Tot = MyBase.Columns("SezV_Tot")
            dcNX35 = MyBase.Columns("NX35")
            dcSezVI_Tot = MyBase.Columns("SezVI_Tot")
            dcNX41_DaRX = MyBase.Columns("NX41_DaRX")
            dcNX41 = MyBase.Columns("NX41")
            dcSezVII_Tot = MyBase.Columns("SezVII_Tot")
            dcNX47 = MyBase.Columns("NX47")
            dcNX48_DaRX = MyBase.Columns("NX48_DaRX")
            dcNX48 = MyBase.Columns("NX48")
            dcSezVIII_Tot = MyBase.Columns("SezVIII_Tot")
            dcNX54 = MyBase.Columns("NX54")
            dcNX55Saldo = MyBase.Columns("NX55Saldo")
            dcNX55Acconto = MyBase.Columns("NX55Acconto")
            dcNX55c1 = MyBase.Columns("NX55c1")
            dcNX55c2 = MyBase.Columns("NX55c2")
            dcNX55c3 = MyBase.Columns("NX55c3")
            dcNX55c4 = MyBase.Columns("NX55c4")
            dcEccUtilGN21 = MyBase.Columns("EccUtilGN21")
            dcEccUtilGC21 = MyBase.Columns("EccUtilGC21")
            dcNX56_IAccGN21 = MyBase.Columns("NX56_IAccGN21")
            dcNX56_IAccGC21 = MyBase.Columns("NX56_IAccGC21")
            dcNX56_IIAccGN21 = MyBase.Columns("NX56_IIAccGN21")
            dcNX56_IIAccGC21 = MyBase.Columns("NX56_IIAccGC21")
            dcFlagNX56 = MyBase.Columns("FlagNX56")
            dcNX56c1 = MyBase.Columns("NX56c1")
            dcNX56c2 = MyBase.Columns("NX56c2")
            dcNX56c3 = MyBase.Columns("NX56c3")
            dcEccUtil = MyBase.Columns("EccUtil")
            dcSezIX_Totc1 = MyBase.Columns("SezIX_Totc1")
            dcSezIX_Totc2 = MyBase.Columns("SezIX_Totc2")
            dcNX62c1 = MyBase.Columns("NX62c1")
            dcNX62c2 = MyBase.Columns("NX62c2")
            dcNX62c3 = MyBase.Columns("NX62c3")
            dcNX74_DaGN = MyBase.Columns("NX74_DaGN")
            dcNX74_DaGC = MyBase.Columns("NX74_DaGC")
            dcNX74 = MyBase.Columns("NX74")
            dcSezXII_Tot = MyBase.Columns("SezXII_Tot")
            dcNX80 = MyBase.Columns("NX80")
            dcNX81_DaGN = MyBase.Columns("NX81_DaGN")
            dcNX81_DaGC = MyBase.Columns("NX81_DaGC")
            dcNX81_DaGN15c1 = MyBase.Columns("NX81_DaGN15c1")
            dcNX81_DaGC15c1 = MyBase.Columns("NX81_DaGC15c1")
            dcNX81_ImpDeducibile = MyBase.Columns("NX81_ImpDeducibile")
            dcNX81_StartupSoc = MyBase.Columns("NX81_StartupSoc")
            dcSez_XIII_TotDedu = MyBase.Columns("Sez_XIII_TotDedu")
            dcSez_XIII_TotSoc = MyBase.Columns("Sez_XIII_TotSoc")
            dcNX87_TotDeducibile = MyBase.Columns("NX87_TotDeducibile")
            dcNX87_TotSoc = MyBase.Columns("NX87_TotSoc")
            dcNX94_DaGN = MyBase.Columns("NX94_DaGN")
            dcNX94_DaGC = MyBase.Columns("NX94_DaGC")
            dcNX94_UniDetCons = MyBase.Columns("NX94_UniDetCons")
            dcNX94_UniDet = MyBase.Columns("NX94_UniDet")
            dcNX94_TotUniDet = MyBase.Columns("NX94_TotUniDet")
            dcNumSezI_Cons = MyBase.Columns("NumSezI_Cons")
            dcNumSezII = MyBase.Columns("NumSezII")
            dcNumSezIII = MyBase.Columns("NumSezIII")
            dcNumSezIV = MyBase.Columns("NumSezIV")
            dcNumSezV = MyBase.Columns("NumSezV")
            dcNumSezVI = MyBase.Columns("NumSezVI")
            dcNumSezVII = MyBase.Columns("NumSezVII")
            dcNumSezVIII = MyBase.Columns("NumSezVIII")
            dcNumSezIX = MyBase.Columns("NumSezIX")
            dcNumSezXA = MyBase.Columns("NumSezXA")
            dcNumSezXB = MyBase.Columns("NumSezXB")
            dcNumSezXI = MyBase.Columns("NumSezXI")
            dcNumSezXII = MyBase.Columns("NumSezXII")
            dcNumSezXIII = MyBase.Columns("NumSezXIII")
            dcNumSezXIV = MyBase.Columns("NumSezXIV")
            dcForzaDati = MyBase.Columns("ForzaDati")
            dcNX56GN21 = MyBase.Columns("NX56GN21")
            dcNX56GC21 = MyBase.Columns("NX56GC21")
            dcNX56Totale = MyBase.Columns("NX56Totale")
            dcNX1_ErogDaGN_Ires = MyBase.Columns("NX1_ErogDaGN_Ires")
            dcNX1_ErogDaGC_Ires = MyBase.Columns("NX1_ErogDaGC_Ires")
            dcSezI_TotErog_Ires = MyBase.Columns("SezI_TotErog_Ires")
            dcNX74_Ires = MyBase.Columns("NX74_Ires")
            dcNX80_Ires = MyBase.Columns("NX80_Ires")
            dcNX81_Ires = MyBase.Columns("NX81_Ires")
            dcNX81Det_Ires = MyBase.Columns("NX81Det_Ires")
            dcNX87_Ires = MyBase.Columns("NX87_Ires")
            dcNX87Det_Ires = MyBase.Columns("NX87Det_Ires")
            dcNX94_UniDetCons_Ires = MyBase.Columns("NX94_UniDetCons_Ires")
            dcNX94_TotUniDet_Ires = MyBase.Columns("NX94_TotUniDet_Ires")
            dcNX15_DaGN_Ires = MyBase.Columns("NX15_DaGN_Ires")
            dcNX15_DaGC_Ires = MyBase.Columns("NX15_DaGC_Ires")
            dcNX15_Ires = MyBase.Columns("NX15_Ires")
            dcSezIII_Tot_Ires = MyBase.Columns("SezIII_Tot_Ires")
            dcNX21_Ires = MyBase.Columns("NX21_Ires")
            dcNX22_DaGN_AllSoc = MyBase.Columns("NX22_DaGN_AllSoc")
            dcNX22_DaGC_AllSoc = MyBase.Columns("NX22_DaGC_AllSoc")
            dcNX22_AllSoc = MyBase.Columns("NX22_AllSoc")
            dcSezIV_AllSoc = MyBase.Columns("SezIV_AllSoc")
            dcNX28_c1 = MyBase.Columns("NX28_c1")
            dcNX56GN21_ImpSost = MyBase.Columns("NX56GN21_ImpSost")
            dcNX56GC21_ImpSost = MyBase.Columns("NX56GC21_ImpSost")
            dcNX56c4 = MyBase.Columns("NX56c4")
            dcSezIX_ImpSost = MyBase.Columns("SezIX_ImpSost")
            dcNX62c4 = MyBase.Columns("NX62c4")
            dcNX74_DaRS = MyBase.Columns("NX74_DaRS")
            dcNX74Ded = MyBase.Columns("NX74Ded")
            dcSezXII_Ded = MyBase.Columns("SezXII_Ded")
            dcNX80Ded = MyBase.Columns("NX80Ded")
            ' These two lookups use Me.Columns where the others use MyBase.Columns, and they
            ' follow the same rule: a missing name leaves the field Nothing.
            dcSys_NumArc = Me.Columns("Sys_NumArc")
            dcSys_Identity = Me.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        '''<summary>
        ''' Costruttore della classe
        ''' </summary>
        Friend Sub New()
            ' The table name is fixed at "760_225". The dataset's deserialization constructor and
            ' InitVars look the table up by that exact name, so renaming it here would leave
            ' dt760_225 unbound.
            MyBase.New("760_225")
            ' Builds the table's own structure for a new dataset; the constructor that takes a
            ' DataTable has no such call.
            InitClass()

            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        '''<summary>
        ''' Costruttore della classe
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            ' Only the name of the given table is used; its rows, constraints and other properties
            ' are not copied by this constructor.
            MyBase.New(table.TableName)

            ' Same values as in the parameterless constructor, so a table rebuilt from a stream
            ' carries the same settings as a new one; a change in either constructor has to be
            ' made in both.
            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

    End Class

#End Region

End Class
