' A typed DataSet holding one table named "760_140", whose nested typed table keeps a cached
' reference for each of its many columns and fixed settings for the DataTableBase it extends. A
' new instance gets its table from InitClass. A deserialized one rebuilds the table from the XML
' schema stored under the "XmlSchema" entry and merges that schema in. It then calls InitVars so
' the dataset and table refresh their cached references, and only then are the rows read. Clone
' repeats the InitVars step on the copy, and callers reach the table either by exact runtime type
' through GetTabellaByType or through the cached field behind the _760_140 property.
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Runtime.Serialization
Imports System.IO
Imports System.Xml

<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Partial Public Class ds760_140
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the typed table inside Tables, set by InitClass for a new instance and
    ''' by InitVars after deserialization or cloning. It can be Nothing after deserialization when
    ''' the stored schema has no "760_140" table, so the _760_140 property can return Nothing in
    ''' that case.
    ''' </summary>
    Private dt760_140 As _760_140DataTable

    ''' <summary>
    ''' Builds an empty dataset whose only table is a fresh typed table with its columns, ready for
    ''' rows.
    ''' </summary>
    Public Sub New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor, reached through the Serializable attribute. The order matters:
    ''' the schema is rebuilt first, then the cached references are refreshed, and the row data is
    ''' read last, because the rows need tables and columns to land in.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' GetValue throws a SerializationException if the entry is missing. CStr passes Nothing
        ' through, so a stored Nothing reaches the check below and falls back to InitClass.
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(String)))
        If (strSchema IsNot Nothing) Then
            ' A throwaway DataSet parses the schema text, which creates tables and columns but no
            ' rows.
            Dim ds As DataSet = New DataSet()
            ' The XmlTextReader wraps a StringReader over the schema string, so nothing is read
            ' from disk or the network.
            ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))
            ' When the schema lacks this table, nothing typed is added, the Merge brings in no
            ' such table, and InitVars then finds Nothing and leaves the cached field unset.
            If (ds.Tables("760_140") IsNot Nothing) Then
                ' The typed table constructor used here copies only the name. Bridator columns come
                ' from the Merge with MissingSchemaAction.Add two lines down.
                Me.Tables.Add(New _760_140DataTable(ds.Tables("760_140")))
            End If
            ' The name and the constraint flag are copied from the parsed schema, so they match
            ' the serialized dataset rather than the defaults InitClass would set.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Passing False for preserveChanges and MissingSchemaAction.Add makes the merge add
            ' every table and column found in the schema. Any table other than "760_140" arrives
            ' as a plain DataTable, not a typed one.
            Me.Merge(ds, False, MissingSchemaAction.Add)
            ' Must follow the Merge, because only then are the table and bridator columns in place for
            ' the cached references.
            InitVars()
        Else
            ' With no schema stored, the dataset is built as the parameterless constructor builds
            ' it.
            InitClass()
        End If
        ' Reads the serialized data into the tables prepared above. It runs on both branches,
        ' after the structure exists, so rows find their columns.
        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Re-reads the cached table reference from Tables by name and asks the table to refresh its
    ''' own cached column references. It must be called whenever Tables has been rebuilt, as after
    ''' the Merge and in Clone, or the fields would point at a missing or foreign table. A missing
    ''' table makes the cast yield Nothing and skips the inner call.
    ''' </summary>
    Friend Sub InitVars()
        Me.dt760_140 = CType(Me.Tables("760_140"), _760_140DataTable)
        If (Me.dt760_140 IsNot Nothing) Then
            Me.dt760_140.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Used for new instances and as the deserialization fallback. It creates the table with the
    ''' parameterless constructor, which, unlike the constructor taking a DataTable, runs the
    ''' table's InitClass and so defines its columns itself.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_140"
        ' With constraints enforced, rows that break a constraint of the table are rejected as
        ' they are added or changed.
        Me.EnforceConstraints = True

        Me.dt760_140 = New _760_140DataTable()
        ' The field is assigned before Add, so the cached reference and the table in Tables are
        ' the same object from the start.
        Me.Tables.Add(Me.dt760_140)
    End Sub

    ''' <summary>
    ''' Returning False tells DataSet serialization support not to persist the Tables collection as
    ''' a property. The tables travel instead through the schema handled by the deserialization
    ''' constructor.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Relations are not persisted as a property either, for the same reason as Tables.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Scans Tables in order and returns the first table whose runtime type equals objtype exactly.
    ''' Object.Equals on Type objects does not match subclasses or base types. For example,
    ''' GetType(ds760_140._760_140DataTable) returns the typed table, while GetType(DataTableBase)
    ''' returns Nothing, because no table's runtime type is exactly the base class.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        For Each dtLoop As DataTable In Me.Tables
            If Object.Equals(dtLoop.GetType, objtype) = True Then
                Return CType(dtLoop, DataTableBase)
            End If
        Next
        ' Reached when no table has the requested type, including the case where Tables is empty.
        Return Nothing
    End Function


    ''' <summary>
    ''' Returns the cached field without looking anything up in Tables. It depends on InitClass or
    ''' InitVars having run, which every constructor and Clone ensure.
    ''' </summary>
    Public ReadOnly Property _760_140() As _760_140DataTable
        Get
            Return (Me.dt760_140)
        End Get
    End Property


    ''' <summary>
    ''' DataSet.Clone copies structure but not rows. The clone's own cached field must then be
    ''' pointed at the table the clone actually holds, which is why InitVars runs on the copy before
    ''' it is returned.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        ' The cast works because the base Clone produces an instance of the same runtime type as
        ' the original.
        Dim cln As ds760_140 = CType(MyBase.Clone, ds760_140)
        cln.InitVars()
        Return cln
    End Function


    <System.Diagnostics.DebuggerStepThrough()> Partial Public Class _760_140DataTable
        Inherits DataTableBase
        Implements IEnumerable


        ''' <summary>
        ''' Each field below caches one column of this table so that code in the class can reach it
        ''' without a lookup by name. After the constructor that takes a DataTable, all of them stay
        ''' Nothing until the table's InitVars runs, which ds760_140.InitVars calls once the Merge
        ''' has added the columns.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalc_PN As DataColumn
        Private dcPN1DivMan As DataColumn
        Private dcPN1Div As DataColumn
        Private dcPN1LeggeMan As DataColumn
        Private dcPN1Legge As DataColumn
        Private dcPN1Lib As DataColumn
        Private dcPN1 As DataColumn
        Private dcPN2 As DataColumn
        Private dcPN3 As DataColumn
        Private dcPN4 As DataColumn
        Private dcPN5_AltriCre As DataColumn
        Private dcPN5 As DataColumn
        Private dcPN6TotAltri As DataColumn
        Private dcPN6QuoAltri As DataColumn
        Private dcPN6AltreImp As DataColumn
        Private dcPN6QuoAltreImp As DataColumn
        Private dcPN6c1 As DataColumn
        Private dcPN6c2 As DataColumn
        Private dcPN6c3 As DataColumn
        Private dcPN6c4 As DataColumn
        Private dcPN7TotAltri As DataColumn
        Private dcPN7QuoAltri As DataColumn
        Private dcPN7c1 As DataColumn
        Private dcPN7c2 As DataColumn
        Private dcPN7_QuotaAbr As DataColumn
        Private dcPN7_Abruzzo As DataColumn
        Private dcPN8AltreRit As DataColumn
        Private dcPN8 As DataColumn
        Private dcPN9c1 As DataColumn
        Private dcPN9c2 As DataColumn
        Private dcPN9c3 As DataColumn
        Private dcPN10Ace As DataColumn
        Private dcPN10Trust As DataColumn
        Private dcPN10StartUp As DataColumn
        Private dcPN10StartUpRes As DataColumn
        Private dcPN10PlusDet As DataColumn
        Private dcPN10CampioneIta As DataColumn
        Private dcPN10ZES As DataColumn
        Private dcPN10RecACEInn As DataColumn
        Private dcPN11DaUnico As DataColumn
        Private dcPN11DaRV As DataColumn
        Private dcPN11 As DataColumn
        Private dcPN12 As DataColumn
        Private dcPN13 As DataColumn
        Private dcPN14 As DataColumn
        Private dcImpSosRQ As DataColumn
        Private dcCreIresRQ As DataColumn
        Private dcEccIresRQ As DataColumn
        Private dcTotCred_IV As DataColumn
        Private dcTotRed_V As DataColumn
        Private dcTotImp_V As DataColumn
        Private dcTotNaz_VI As DataColumn
        Private dcTotEst_VI As DataColumn
        Private dcPN31c1 As DataColumn
        Private dcPN31c2 As DataColumn
        Private dcPN31c3 As DataColumn
        Private dcPN31c4 As DataColumn
        Private dcNumMod_IV As DataColumn
        Private dcNumMod_V As DataColumn
        Private dcNumMod_VI As DataColumn
        Private dcNumMod_VII As DataColumn
        Private dcPN1_S_daRF63 As DataColumn
        Private dcPN1_S_daRF66 As DataColumn
        Private dcPN1_S_daRN1 As DataColumn
        Private dcPN1_S_daRN6 As DataColumn
        Private dcPN2_S_daRF63 As DataColumn
        Private dcPN3daRF As DataColumn
        Private dcPN3daRS As DataColumn
        Private dcPN3Flag As DataColumn
        Private dcPN3PerdLim As DataColumn
        Private dcPN3PerdPiena As DataColumn
        Private dcPN4StartUp As DataColumn
        Private dcPN4ACE As DataColumn
        Private dcPN4TerzoSettore As DataColumn
        Private dcPN4DiCui As DataColumn
        Private dcPN5_S_daCE26 As DataColumn
        Private dcPN5_S_daRS As DataColumn
        Private dcPN5_S_daRF As DataColumn
        Private dcPN6_S_daRF As DataColumn
        Private dcPN6_S_QuoRF As DataColumn
        Private dcPN6_S_daRF68c8 As DataColumn
        Private dcPN6_S_QuoRF68c8 As DataColumn
        Private dcPN7_S_daRF As DataColumn
        Private dcPN7_S_QuoRF As DataColumn
        Private dcPN8_S_daRF68 As DataColumn
        Private dcPN8_S_daRF As DataColumn
        Private dcPN8_S_daRS108 As DataColumn
        Private dcPN9_S_daRK17 As DataColumn
        Private dcPN9_S_daRK As DataColumn
        Private dcPN9_S_ImpVers As DataColumn
        Private dcPN9_S_daRF As DataColumn
        Private dcPN9_S_QuoRK17 As DataColumn
        Private dcPN9_S_QuoRK As DataColumn
        Private dcPN9_S_QuoRF As DataColumn
        Private dcPN9_S_QuoImpVers As DataColumn
        Private dcPN1_E_daRA_Dom As DataColumn
        Private dcPN1_E_daRA_Agr As DataColumn
        Private dcPN1_E_daRA_Tot As DataColumn
        Private dcPN1_E_daRB As DataColumn
        Private dcPN1_E_daRC As DataColumn
        Private dcPN1_E_daRD As DataColumn
        Private dcPN1_E_daRE As DataColumn
        Private dcPN1_E_daRF As DataColumn
        Private dcPN1_E_daRG As DataColumn
        Private dcPN1_E_daRH As DataColumn
        Private dcPN1_E_daRL_I As DataColumn
        Private dcPN1_E_daRL_II As DataColumn
        Private dcPN1_E_daRT36 As DataColumn
        Private dcPN1_E_daRT87 As DataColumn
        Private dcPN1_E_daRHPart As DataColumn
        Private dcPN1_E_daRN13 As DataColumn
        Private dcPN1_E_Rimb As DataColumn
        Private dcPN1_E_StartUp As DataColumn
        Private dcPN1_E_ACE As DataColumn
        Private dcPN2_E_daRS31 As DataColumn
        Private dcPN2_E_TerzoSettore As DataColumn
        Private dcPN5_E_daRF As DataColumn
        Private dcPN5_E_daRG As DataColumn
        Private dcPN5_E_daRL As DataColumn
        Private dcPN5_E_daS_F As DataColumn
        Private dcPN5_E_daS_G As DataColumn
        Private dcPN5_E_daCE As DataColumn
        Private dcPN6_E_daRF As DataColumn
        Private dcPN6_E_daRG As DataColumn
        Private dcPN6_E_daRL As DataColumn
        Private dcPN6_E_daRH As DataColumn
        Private dcPN6_E_AltriFondi As DataColumn
        Private dcPN6_E_QuoRF As DataColumn
        Private dcPN6_E_QuoRG As DataColumn
        Private dcPN6_E_QuoRL As DataColumn
        Private dcPN6_E_QuoRH As DataColumn
        Private dcPN6_E_QuoAltriF As DataColumn
        Private dcPN6_E_daRF66c7 As DataColumn
        Private dcPN6_E_daRG34c7 As DataColumn
        Private dcPN6_E_daRL4c9 As DataColumn
        Private dcPN6_E_daRH23c1 As DataColumn
        Private dcPN6_E_AltriFondic3 As DataColumn
        Private dcPN6_E_QuoRF66c7 As DataColumn
        Private dcPN6_E_QuoRG34c7 As DataColumn
        Private dcPN6_E_QuoRL4c9 As DataColumn
        Private dcPN6_E_QuoRH23c1 As DataColumn
        Private dcPN6_E_QuoAltriFc4 As DataColumn
        Private dcPN7_E_daRF As DataColumn
        Private dcPN7_E_daRG As DataColumn
        Private dcPN7_E_daRL As DataColumn
        Private dcPN7_E_daRH As DataColumn
        Private dcPN7_E_QuoRF As DataColumn
        Private dcPN7_E_QuoRG As DataColumn
        Private dcPN7_E_QuoRL As DataColumn
        Private dcPN7_E_QuoRH As DataColumn
        Private dcPN8_E_daRC As DataColumn
        Private dcPN8_E_daRD As DataColumn
        Private dcPN8_E_daRE As DataColumn
        Private dcPN8_E_daRF As DataColumn
        Private dcPN8_E_daRG As DataColumn
        Private dcPN8_E_daRH As DataColumn
        Private dcPN8_E_daRL_I As DataColumn
        Private dcPN8_E_daRL_II As DataColumn
        Private dcPN8_E_daRS As DataColumn
        Private dcPN8_E_daRT As DataColumn
        Private dcPN9_E_daRH As DataColumn
        Private dcPN9_E_daRF As DataColumn
        Private dcPN9_E_daRG As DataColumn
        Private dcPN9_E_daRL As DataColumn
        Private dcPN9_E_AltriImp As DataColumn
        Private dcPN9_E_QuoRH As DataColumn
        Private dcPN9_E_QuoRF As DataColumn
        Private dcPN9_E_QuoRG As DataColumn
        Private dcPN9_E_QuoRL As DataColumn
        Private dcPN9_E_QuoAltriImp As DataColumn
        Private dcPN10_E_daRF As DataColumn
        Private dcPN10_E_daRG As DataColumn
        Private dcPN10_E_daRL As DataColumn
        Private dcPN10_E_daRH As DataColumn
        Private dcPN10_E_daRX As DataColumn
        Private dcPN10_E_AltreEcc As DataColumn
        ''' <summary>
        ''' These fields follow the same caching rule as those above. Each refers to its own column
        ''' by its own name, even where the stem repeats an earlier field, so a change to one column
        ''' leaves the other untouched.
        ''' </summary>
        Private dcPN1_S_daRF63_Ires As DataColumn
        Private dcPN1_S_daRF66_Ires As DataColumn
        Private dcPN1_S_daRN1_Ires As DataColumn
        Private dcPN1_S_daRN6_Ires As DataColumn
        Private dcPN1DivMan_Ires As DataColumn
        Private dcPN1Div_Ires As DataColumn
        Private dcPN1LeggeMan_Ires As DataColumn
        Private dcPN1Legge_Ires As DataColumn
        Private dcPN1Lib_Ires As DataColumn
        Private dcPN1_Ires As DataColumn
        Private dcPN2_S_daRF63_Ires As DataColumn
        Private dcPN2_Ires As DataColumn
        Private dcPN3daRF_Ires As DataColumn
        Private dcPN3daRS_Ires As DataColumn
        Private dcPN3Flag_Ires As DataColumn
        Private dcPN3_Ires As DataColumn
        Private dcPN3PerdLim_Ires As DataColumn
        Private dcPN3PerdPiena_Ires As DataColumn
        Private dcPN4StartUp_Ires As DataColumn
        Private dcPN4ACE_Ires As DataColumn
        Private dcPN4TerzoSettore_Ires As DataColumn
        Private dcPN4DiCui_Ires As DataColumn
        Private dcPN4_Ires As DataColumn
        Private dcPN1_E_daRA_Ires As DataColumn
        Private dcPN1_E_daRB_Ires As DataColumn
        Private dcPN1_E_daRC_Ires As DataColumn
        Private dcPN1_E_daRD_Ires As DataColumn
        Private dcPN1_E_daRE_Ires As DataColumn
        Private dcPN1_E_daRF_Ires As DataColumn
        Private dcPN1_E_daRG_Ires As DataColumn
        Private dcPN1_E_daRH_Ires As DataColumn
        Private dcPN1_E_daRL_I_Ires As DataColumn
        Private dcPN1_E_daRL_II_Ires As DataColumn
        Private dcPN1_E_daRT36_Ires As DataColumn
        Private dcPN1_E_daRT43_Ires As DataColumn
        Private dcPN1_E_daRHPart_Ires As DataColumn
        Private dcPN1_E_daRN13_Ires As DataColumn
        Private dcPN1_E_Rimb_Ires As DataColumn
        Private dcPN1_E_StartUp_Ires As DataColumn
        Private dcPN1_E_ACE_Ires As DataColumn
        Private dcPN2_E_daRS32_Ires As DataColumn
        Private dcPN2_E_TerzoSettore_I As DataColumn
        Private dcPN3daRSPiena As DataColumn
        Private dcPN3daRSPiena_Ires As DataColumn
        Private dcForzaDati As DataColumn
        Private dcS_EccRip As DataColumn
        Private dcS_EccIres_c1 As DataColumn
        Private dcS_EccIres As DataColumn
        Private dcS_EccIres_c2 As DataColumn
        Private dcPN6_S_daRH18 As DataColumn
        Private dcPN6_S_QuoRH18 As DataColumn
        Private dcPN6_S_daRL4c3 As DataColumn
        Private dcPN6_S_QuoRL4c3 As DataColumn
        Private dcPN6_S_daRH23 As DataColumn
        Private dcPN6_S_QuoRH23 As DataColumn
        Private dcPN6_S_daRL4c9 As DataColumn
        Private dcPN6_S_QuoRL4c9 As DataColumn
        Private dcReddTerr_P As DataColumn
        Private dcReddFabb_P As DataColumn
        Private dcReddEntiContPub_P As DataColumn
        Private dcReddAllAgr_P As DataColumn
        Private dcReddArtProf_P As DataColumn
        Private dcReddImpContOrd_P As DataColumn
        Private dcReddImpContSemp_P As DataColumn
        Private dcReddPartecip_P As DataColumn
        Private dcReddDiv_P As DataColumn
        Private dcReddCessPart_P As DataColumn
        Private dcRimbOnPrecEs_P As DataColumn
        Private dcReddCompl_P As DataColumn
        Private dcPerdPerImpPrec_P As DataColumn
        Private dcACEStartLib_P As DataColumn
        Private dcReddImp_P As DataColumn
        Private dcCredImp_P As DataColumn
        Private dcRit_P As DataColumn
        Private dcAcc_P As DataColumn
        Private dcAltri_P As DataColumn
        Private dcEccPrecDic_P As DataColumn
        Private dcEccCompF24_P As DataColumn
        Private dcEccAttBen_P As DataColumn
        Private dcCredImpBen_P As DataColumn
        Private dcReddEst_P As DataColumn
        Private dcEccImp_P As DataColumn
        Private dcReddImpEstPart_P As DataColumn
        ''' <summary>
        ''' The long run of totals fields here is cached in the same way, one field per column.
        ''' Adding or removing a column means changing both its field and the code that assigns it,
        ''' or the field stays Nothing.
        ''' </summary>
        Private dcTot_S1_Cod01 As DataColumn
        Private dcTot_S1_Cod02 As DataColumn
        Private dcTot_S1_Cod03 As DataColumn
        Private dcTot_S1_Cod05 As DataColumn
        Private dcTot_S1_Cod06 As DataColumn
        Private dcTot_S1_Cod09 As DataColumn
        Private dcTot_S1_CodVS As DataColumn
        Private dcTot_S1_CodTS As DataColumn
        Private dcTot_S1_Cod17 As DataColumn
        Private dcTot_S1_Cod20 As DataColumn
        Private dcTot_S1_Cod24 As DataColumn
        Private dcTot_S1_Cod28 As DataColumn
        Private dcTot_S1_Cod34 As DataColumn
        Private dcTot_S1_Cod38 As DataColumn
        Private dcTot_S1_Cod41 As DataColumn
        Private dcTot_S1_Cod42 As DataColumn
        Private dcTot_S1_Cod43 As DataColumn
        Private dcTot_S1_Cod44 As DataColumn
        Private dcTot_S1_Cod45 As DataColumn
        Private dcTot_S1_Cod48 As DataColumn
        Private dcTot_S1_Cod49 As DataColumn
        Private dcTot_S1_Cod50 As DataColumn
        Private dcTot_S1_Cod51 As DataColumn
        Private dcTot_S1_Cod53 As DataColumn
        Private dcTot_S1_Cod54 As DataColumn
        Private dcTot_S1_Cod55 As DataColumn
        Private dcTot_S1_Cod57 As DataColumn
        Private dcTot_S1_Cod58 As DataColumn
        Private dcTot_S1_Cod59 As DataColumn
        Private dcTot_S1_Cod60 As DataColumn
        Private dcTot_S1_Cod62 As DataColumn
        Private dcTot_S1_Cod63 As DataColumn
        Private dcTot_S1_Cod69 As DataColumn
        Private dcTot_S1_Cod70 As DataColumn
        Private dcTot_S1_Cod71 As DataColumn
        Private dcTot_S1_Cod72 As DataColumn
        Private dcTot_S1_Cod73 As DataColumn
        Private dcTot_S1_Cod74 As DataColumn
        Private dcTot_S1_Cod75 As DataColumn
        Private dcTot_S1_Cod77 As DataColumn
        Private dcTot_S1_Cod78 As DataColumn
        Private dcTot_S1_Cod80 As DataColumn
        Private dcTot_S1_Cod81 As DataColumn
        Private dcTot_S1_Cod85 As DataColumn
        Private dcTot_S1_Cod86 As DataColumn
        Private dcTot_S1_Cod87 As DataColumn
        Private dcTot_S1_Cod88 As DataColumn
        Private dcTot_S1_Cod89 As DataColumn
        Private dcTot_S1_Cod90 As DataColumn
        Private dcTot_S1_Cod93 As DataColumn
        Private dcTot_S1_Cod94 As DataColumn
        Private dcTot_S1_Cod96 As DataColumn
        Private dcTot_S1_CodA1 As DataColumn
        Private dcTot_S1_CodA2 As DataColumn
        Private dcTot_S1_CodA3 As DataColumn
        Private dcTot_S1_CodA4 As DataColumn
        Private dcTot_S1_CodA5 As DataColumn
        Private dcTot_S1_CodA6 As DataColumn
        Private dcTot_S1_CodA7 As DataColumn
        Private dcTot_S1_CodA8 As DataColumn
        Private dcTot_S1_CodA9 As DataColumn
        Private dcTot_S1_CodB1 As DataColumn
        Private dcTot_S1_CodB2 As DataColumn
        Private dcTot_S1_CodB3 As DataColumn
        Private dcTot_S1_CodB4 As DataColumn
        Private dcTot_S1_CodB9 As DataColumn
        Private dcTot_S1_CodC1 As DataColumn
        Private dcTot_S1_CodC2 As DataColumn
        Private dcTot_S1_CodC3 As DataColumn
        Private dcTot_S1_CodC4 As DataColumn
        Private dcTot_S1_CodC5 As DataColumn
        Private dcTot_S1_CodC6 As DataColumn
        Private dcTot_S1_CodC7 As DataColumn
        Private dcTot_S1_CodC8 As DataColumn
        Private dcTot_S1_CodC9 As DataColumn
        Private dcTot_S1_CodD1 As DataColumn
        Private dcTot_S1_CodD2 As DataColumn
        Private dcTot_S1_CodD3 As DataColumn
        Private dcTot_S1_CodD4 As DataColumn
        Private dcTot_S1_CodD5 As DataColumn
        Private dcTot_S1_CodD6 As DataColumn
        Private dcTot_S1_CodD7 As DataColumn
        Private dcTot_S1_CodD8 As DataColumn
        Private dcTot_S1_CodE1 As DataColumn
        Private dcTot_S1_CodE2 As DataColumn
        Private dcTot_S1_CodE3 As DataColumn
        Private dcTot_S1_CodE4 As DataColumn
        Private dcTot_S1_CodE5 As DataColumn
        Private dcTot_S1_CodE6 As DataColumn
        Private dcTot_S1_CodE7 As DataColumn
        Private dcTot_S1_CodE8 As DataColumn
        Private dcTot_S1_CodE9 As DataColumn
        Private dcTot_S1_CodF1 As DataColumn
        Private dcTot_S1_CodF2 As DataColumn
        Private dcTot_S1_CodF3 As DataColumn
        Private dcTot_S1_CodF4 As DataColumn
        Private dcTot_S1_CodF5 As DataColumn
        Private dcTot_S1_CodF6 As DataColumn
        Private dcTot_S1_CodF7 As DataColumn
        Private dcTot_S1_CodF8 As DataColumn
        Private dcTot_S1_CodF9 As DataColumn
        Private dcTot_S1_CodG1 As DataColumn
        Private dcTot_S1_CodG2 As DataColumn
        Private dcTot_S1_CodG3 As DataColumn
        Private dcTot_S1_CodG4 As DataColumn
        Private dcTot_U26_c1_Cod23 As DataColumn
        Private dcTot_U26_c2_Cod23 As DataColumn
        Private dcTot_U36_Int_Cod76 As DataColumn
        Private dcTot_U36_Cap_Cod76 As DataColumn
        Private dcTot_U406_Cod99 As DataColumn
        Private dcS291PerPrec3 As DataColumn
        Private dcS291PerPrec2 As DataColumn
        Private dcS291PerPrec As DataColumn
        Private dcS291Periodo As DataColumn
        Private dcPN1_S_daRN1c1 As DataColumn
        Private dcPN1_S_daRN1c1_Ires As DataColumn
        Private dcPN1_E_daRN13c3 As DataColumn
        Private dcPN1_E_daRN13c3_Ires As DataColumn
        Private dcPN1_S_daRS113c16 As DataColumn
        Private dcTotCredDiCuiCL_IV As DataColumn
        Private dcTotCredDiCuiCS_IV As DataColumn
        Private dcPN9_S_DaRS462 As DataColumn
        Private dcPN9_S_DaRF68c9 As DataColumn
        Private dcPN9_S_DaRL4c10 As DataColumn
        Private dcPN9c4 As DataColumn
        Private dcPN10DaRS411 As DataColumn
        Private dcPN10DaRS410 As DataColumn
        Private dcPN10DaRS493 As DataColumn
        Private dcPN10DaRS84 As DataColumn
        Private dcPN9_E_DaRS462 As DataColumn
        Private dcPN9_E_DaRF66c8 As DataColumn
        Private dcPN9_E_DaRL4c10 As DataColumn
        Private dcPN9_E_DaRG34c8 As DataColumn
        Private dcTot_S1_Cod2H As DataColumn
        Private dcTot_S1_Cod2L As DataColumn
        Private dcTot_S1_Cod3H As DataColumn
        Private dcTot_S1_Cod3L As DataColumn
        Private dcTot_S1_CodG5 As DataColumn
        Private dcTot_S1_CodG6 As DataColumn
        Private dcTot_S1_CodG8 As DataColumn
        Private dcTot_S1_CodH1 As DataColumn
        Private dcTot_S1_CodH3 As DataColumn
        Private dcTot_S1_CodH4 As DataColumn
        Private dcTot_S1_CodH5 As DataColumn
        Private dcTot_S1_CodH8 As DataColumn
        Private dcTot_S1_CodH9 As DataColumn
        Private dcTot_S1_CodI1 As DataColumn
        Private dcTot_S1_CodI2 As DataColumn
        Private dcTot_S1_CodI4 As DataColumn
        Private dcTot_S1_CodI5 As DataColumn
        Private dcTot_S1_CodI7 As DataColumn
        Private dcTot_S1_CodI8 As DataColumn
        Private dcTot_S1_CodI9 As DataColumn
        Private dcTot_S1_CodL1 As DataColumn
        Private dcTot_S1_CodL2 As DataColumn
        Private dcTot_S1_CodL3 As DataColumn
        Private dcTot_S1_CodL4 As DataColumn
        Private dcTot_S1_CodL5 As DataColumn
        Private dcTot_S1_CodL6 As DataColumn
        Private dcTot_S1_CodL7 As DataColumn
        Private dcTot_S1_CodL8 As DataColumn
        Private dcTot_S1_CodL9 As DataColumn
        Private dcTot_S1_CodM1 As DataColumn
        Private dcTot_S1_CodM2 As DataColumn
        Private dcTot_S1_CodM3 As DataColumn
        Private dcTot_S1_CodM4 As DataColumn
        Private dcTot_S1_CodM5 As DataColumn
        Private dcTot_S1_CodM8 As DataColumn
        Private dcTot_S1_CodM9 As DataColumn
        Private dcTot_S1_CodN1 As DataColumn
        Private dcTot_S1_CodN2 As DataColumn
        Private dcTot_S1_CodN3 As DataColumn
        Private dcTot_S1_CodN4 As DataColumn
        Private dcTot_S1_CodN5 As DataColumn
        Private dcTot_S1_CodN6 As DataColumn
        ''' <summary>
        ''' The last three fields cache columns like the rest. Any new column field belongs
        ''' alongside them and must be assigned where the others are.
        ''' </summary>
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Used by InitClass of the dataset. It names the table "760_140", builds the columns
        ''' through InitClass, and then sets the fixed settings of DataTableBase. These settings are
        ''' repeated literally in the other constructor, so a change to one must be copied to both.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_140")
            InitClass()
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            ' OrdineAggiornamento is set to 0 here and in the other constructor, so both ways of
            ' building the table carry the same value.
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Used only while deserializing. It takes just the name of the given table, not its
        ''' columns or rows, and it skips InitClass, so the table starts with no columns. The
        ''' argument must not be Nothing, since its TableName is read at once. The fixed settings
        ''' below must match those of the parameterless constructor.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            ' The settings are assigned after the base constructor has named the table. Like the
            ' parameterless constructor, this one leaves the column fields unset until InitVars
            ' runs.
            Me.ProgramNs = "lannodor"
        End Sub

    End Class


End Class
