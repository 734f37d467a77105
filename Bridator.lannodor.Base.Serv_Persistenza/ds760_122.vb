' Defines a typed DataSet that holds one typed table named 760_122, plus the nested table class
' that sets the table's per-database properties. A new instance builds the table in InitClass. A
' deserialized instance rebuilds it from the XmlSchema string in SerializationInfo, merges that
' schema in, and then calls InitVars. The shared state is the field dt760_122, which the _760_122
' property returns. After any path that can replace the tables (deserialization, Clone), InitVars
' must run so that the field points at the table really held in Tables. Option Strict Off lets
' GetTabellaByType return a plain DataTable as DataTableBase through an implicit narrowing
' conversion.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.ComponentModel
Imports Bridator.Framework.Base.Serv_DefBase
Imports Bridator.Framework.Base.Serv_DefBase.DataTableDBUnico
Imports Bridator.Framework.Base.Serv_DefBase.DBUnico
Imports Bridator.Framework.Base.Serv_DefBase.Annotations
Imports System.IO
Imports System.Xml

<Serializable()> _
<DebuggerStepThrough()> _
Partial Public Class ds760_122
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the typed table. InitClass sets it when building from scratch, and
    ''' InitVars sets it by looking the table up by name. It is Nothing if the table named 760_122
    ''' is absent after deserialization.
    ''' </summary>
    Private dt760_122 As _760_122DataTable

    ''' <summary>
    ''' Parameterless construction path: the base DataSet is set up first, then InitClass creates
    ''' and registers the single table, so _760_122 is usable as soon as the constructor returns.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. It does not forward info and context to a base serialization
    ''' constructor; it rebuilds the schema itself and hands info and context to
    ''' GetSerializationData at the end.
    ''' </summary>
    Protected Sub New(info As SerializationInfo, context As StreamingContext)
        ' GetValue throws a SerializationException if no "XmlSchema" entry was stored. An entry
        ' stored with a Nothing value instead sends construction down the InitClass branch.
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(String)))
        ' A schema string means the set was serialized with its schema, so the tables are rebuilt
        ' from it. Without one, the default structure from InitClass is used.
        If (Not (strSchema) Is Nothing) Then
            Dim ds As DataSet
            ds = New DataSet()
            ' The schema is read into a throwaway DataSet. Only its table list, name and
            ' EnforceConstraints flag are used before it is merged into this instance.
            ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))
            ' Only a table named exactly 760_122 is recreated as the typed class. Any other table
            ' in the schema arrives through the Merge below as an ordinary DataTable.
            If Not (ds.Tables("760_122") Is Nothing) Then
                ' The typed table built here carries only the name. Bridator columns come from the
                ' Merge that follows, which matches it by name.
                Tables.Add(New _760_122DataTable(ds.Tables("760_122")))
            End If
            ' The name and constraint flag come from the serialized schema rather than from
            ' InitClass's defaults, so a renamed or relaxed set keeps those settings after the
            ' round trip.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add copies every column and table that is absent here into this
            ' set. This is how the typed table created above gets bridator columns.
            Me.Merge(ds, False, MissingSchemaAction.Add)
            ' The Merge can add tables, so the cached field is only rebound after it. Calling
            ' InitVars before the Merge would bind to a table that still lacks its columns.
            InitVars()
        Else
            ' With no schema the instance is built exactly as by the parameterless constructor,
            ' including the fixed DataSetName "ds760_122".
            InitClass()
        End If
        ' Runs on both branches, so any data restored here lands in whatever tables exist at this
        ' point.
        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds dt760_122 by name. CType turns a missing table into Nothing. A table named 760_122
    ''' that is not a _760_122DataTable raises InvalidCastException here.
    ''' </summary>
    Friend Sub InitVars()
        dt760_122 = CType(Tables("760_122"), _760_122DataTable)
        ' The table's own InitVars is only called when the table exists, so a set deserialized
        ' without that table leaves the field Nothing without failing.
        If Not dt760_122 Is Nothing Then dt760_122.InitVars()
    End Sub

    ''' <summary>
    ''' Builds the default structure: one table, constraints enforced. The field is assigned before
    ''' Tables.Add, so it and the collection refer to the same object.
    ''' </summary>
    Private Sub InitClass()
        DataSetName = "ds760_122"
        EnforceConstraints = True

        dt760_122 = New _760_122DataTable
        ' The table comes from the parameterless table constructor, which runs the table's own
        ' InitClass and sets its framework properties. The table-copying constructor does neither.
        Tables.Add(dt760_122)

    End Sub

    ''' <summary>
    ''' Returning False tells design-time serialization not to persist the Tables collection, so
    ''' tables are only ever created by InitClass or rebuilt from the stored schema.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same as for tables: Relations are not persisted by the designer. No relation is created in
    ''' this class.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Looks a table up by its exact runtime type, not by name. The first table whose GetType
    ''' equals objtype wins. A table whose type only derives from objtype does not match.
    ''' </summary>
    Public Function GetTabellaByType(objtype As Type) As DataTableBase
        For Each dt As DataTable In Tables
            If [Object].Equals(dt.[GetType](), objtype) Then
                ' Under Option Strict Off, the DataTable is narrowed to DataTableBase at run time.
                ' This succeeds for any table whose type derives from DataTableBase, such as
                ' _760_122DataTable.
                Return dt
            End If
        Next
        ' Reached when Tables is empty or no table has exactly the requested type, so callers must
        ' check for Nothing.
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached field, not a fresh lookup in Tables. It is only correct after InitClass
    ''' or InitVars has run, and it can be Nothing after deserializing a schema without the 760_122
    ''' table.
    ''' </summary>
    Public ReadOnly Property _760_122() As _760_122DataTable
        Get
            Return dt760_122
        End Get
    End Property


    ''' <summary>
    ''' The base Clone copies structure only, into a new ds760_122. InitVars then points the copy's
    ''' field at the table in the copy's own Tables, so _760_122 on the clone does not return a
    ''' table outside its collection.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds760_122 = CType(MyBase.Clone, ds760_122)
        cln.InitVars()
        Return cln
    End Function


    <DebuggerStepThrough()> _
    Partial Public Class _760_122DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable


        ''' <summary>
        ''' DataColumn references, one per column of the table. The constructors shown assign none
        ''' of them. The pairs whose names end in _Ires sit beside same-named fields without that
        ''' suffix.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalc_TN As DataColumn
        Private dcForzaDati As DataColumn
        Private dcTipoTra As DataColumn
        Private dcTN1_DaRJ As DataColumn
        Private dcTN1_DaRF As DataColumn
        Private dcTN1_DaRF73 As DataColumn
        Private dcTN1_DaRS As DataColumn
        Private dcTN1DivMan As DataColumn
        Private dcTN1Div As DataColumn
        Private dcTN1_Legge112Man As DataColumn
        Private dcTN1_Legge112 As DataColumn
        Private dcTN1_Liber As DataColumn
        Private dcTN1 As DataColumn
        Private dcTN2PerdEs_Rip As DataColumn
        Private dcTN2_DaRJ As DataColumn
        Private dcTN2DaRF58 As DataColumn
        Private dcTN2DaRF60 As DataColumn
        Private dcTN2DaRF72 As DataColumn
        Private dcTN2NoAssog As DataColumn
        Private dcTN2ProvEs As DataColumn
        Private dcTN2PerdEs As DataColumn
        Private dcTN2PatrNet As DataColumn
        Private dcTN2PerdEcc As DataColumn
        Private dcTN3_DaRS As DataColumn
        Private dcTN3_DaRSPiena As DataColumn
        Private dcTN3Con As DataColumn
        Private dcTN3_PerdLim As DataColumn
        Private dcTN3_PerdPiena As DataColumn
        Private dcTN3_Ricevuta As DataColumn
        Private dcTN3 As DataColumn
        Private dcTN4RedMin As DataColumn
        Private dcTN4Redd As DataColumn
        Private dcTN4StartUp As DataColumn
        Private dcTN4ACE As DataColumn
        Private dcTN4TerzoSettore As DataColumn
        Private dcTN4 As DataColumn
        Private dcTN5DaRX1 As DataColumn
        Private dcTN5EccIresCNM As DataColumn
        Private dcTN5DaRV As DataColumn
        Private dcTN5DaRF As DataColumn
        Private dcTN5 As DataColumn
        Private dcTN6 As DataColumn
        Private dcTN7 As DataColumn
        Private dcTN8 As DataColumn
        Private dcTN9 As DataColumn
        Private dcTN9_RQSezI As DataColumn
        Private dcTN9_CreIres As DataColumn
        Private dcTN9_EccIres As DataColumn
        Private dcTN10VocSociale As DataColumn
        Private dcTN10Erog As DataColumn
        Private dcTN10 As DataColumn
        Private dcTotSpese_III As DataColumn
        Private dcTotSpeseSism_III As DataColumn
        Private dcNumMod_III As DataColumn
        Private dcTN12_DaCE As DataColumn
        Private dcTN12DaRF As DataColumn
        Private dcTN12Altri As DataColumn
        Private dcTN12 As DataColumn
        Private dcTN13DaRF As DataColumn
        Private dcTN13AltriCred As DataColumn
        Private dcTN13c1 As DataColumn
        Private dcTN13 As DataColumn
        Private dcTN14DaRF As DataColumn
        Private dcTN14AltriCred As DataColumn
        Private dcTN14_Abruzzo As DataColumn
        Private dcTN14DaRS As DataColumn
        Private dcTN14 As DataColumn
        Private dcTN15DaRF62 As DataColumn
        Private dcTN15DaRF As DataColumn
        Private dcTN15DaRS As DataColumn
        Private dcTN15AltreRit As DataColumn
        Private dcTN15 As DataColumn
        Private dcTN16DaRK17 As DataColumn
        Private dcTN16DaRF As DataColumn
        Private dcTN16AltriAcc As DataColumn
        Private dcTN16DaRK18 As DataColumn
        Private dcTN16Ecc As DataColumn
        Private dcTN16Vers As DataColumn
        Private dcTN16AccCed As DataColumn
        Private dcTN16CreRiv As DataColumn
        Private dcTN16Tot As DataColumn
        Private dcTN17AceRes As DataColumn
        Private dcTN17StartUpRes As DataColumn
        Private dcTN17DiCuiNoAttr As DataColumn
        Private dcTN17Ace As DataColumn
        Private dcTN17StartUp As DataColumn
        Private dcTN17PlusDet As DataColumn
        Private dcTotImpCed_IV As DataColumn
        Private dcNumMod_IV As DataColumn
        Private dcTotRedEst_V As DataColumn
        Private dcTotImpEst_V As DataColumn
        Private dcNumSez_V As DataColumn
        Private dcNumMod_V As DataColumn
        Private dcTotNaz_VI As DataColumn
        Private dcTotEst_VI As DataColumn
        Private dcNumSez_VI As DataColumn
        Private dcNumMod_VI As DataColumn
        Private dcPerdNoLimit As DataColumn
        Private dcNumMod_VII As DataColumn
        Private dcRipRM As DataColumn
        Private dcTN34UtDistr As DataColumn
        Private dcTN34SaldoFin As DataColumn
        Private dcTN34Red As DataColumn
        Private dcTN34ImpAnno As DataColumn
        Private dcTN34ImpPrec As DataColumn
        Private dcTN34ImpEst As DataColumn
        Private dcS113 As DataColumn
        Private dcS166c1 As DataColumn
        Private dcS166c2 As DataColumn
        Private dcS166c3 As DataColumn
        Private dcTN1_DaRJ_Ires As DataColumn
        Private dcTN1_DaRF_Ires As DataColumn
        Private dcTN1_DaRF73_Ires As DataColumn
        Private dcTN1DivMan_Ires As DataColumn
        Private dcTN1Div_Ires As DataColumn
        Private dcTN1_Legge112Man_Ires As DataColumn
        Private dcTN1_Legge112_Ires As DataColumn
        Private dcTN1_Liber_Ires As DataColumn
        Private dcTN1_Ires As DataColumn
        Private dcTN2PerdEs_Rip_Ires As DataColumn
        Private dcTN2_DaRJ_Ires As DataColumn
        Private dcTN2DaRF58_Ires As DataColumn
        Private dcTN2DaRF60_Ires As DataColumn
        Private dcTN2DaRF72_Ires As DataColumn
        Private dcTN2NoAssog_Ires As DataColumn
        Private dcTN2ProvEs_Ires As DataColumn
        Private dcTN2PerdEs_Ires As DataColumn
        Private dcTN2PatrNet_Ires As DataColumn
        Private dcTN2PerdEcc_Ires As DataColumn
        Private dcTN3_DaRS_Ires As DataColumn
        Private dcTN3_DaRSPiena_Ires As DataColumn
        Private dcTN3Con_Ires As DataColumn
        Private dcTN3_PerdLim_Ires As DataColumn
        Private dcTN3_PerdPiena_Ires As DataColumn
        Private dcTN3_Ricevuta_Ires As DataColumn
        Private dcTN3_Ires As DataColumn
        Private dcTN4RedMin_Ires As DataColumn
        Private dcTN4Redd_Ires As DataColumn
        Private dcTN4ACE_Ires As DataColumn
        Private dcTN4TerzoSettore_Ires As DataColumn
        Private dcTN4_Ires As DataColumn
        Private dcTN10VocSociale_Ires As DataColumn
        Private dcTN17AceRes_Ires As DataColumn
        Private dcTN17StartUpRes_Ires As DataColumn
        Private dcTN17DiCuiNoAttr_Ires As DataColumn
        Private dcTN17Ace_Ires As DataColumn
        Private dcTN17StartUp_Ires As DataColumn
        Private dcTN4StartUp_Ires As DataColumn
        Private dcTN17PlusDet_Ires As DataColumn
        Private dcTN10DaRS As DataColumn
        Private dcTN10PrecDich As DataColumn
        Private dcTN10DaRS_Ires As DataColumn
        Private dcTN10PrecDich_Ires As DataColumn
        Private dcS173c1 As DataColumn
        Private dcS173c2 As DataColumn
        Private dcTN10DaRQ62 As DataColumn
        Private dcTN10DaRQ62c12 As DataColumn
        Private dcTN10DaRQ43c11 As DataColumn
        Private dcTN10DaRQ43c12 As DataColumn
        Private dcTN10DaRQ62_Ires As DataColumn
        Private dcTN10DaRQ43c11_Ires As DataColumn
        Private dcS113ACE As DataColumn
        Private dcS113CalcEcc As DataColumn
        Private dcS113EcccreIRAP As DataColumn
        Private dcReddImpr_P As DataColumn
        Private dcReddImpMar_P As DataColumn
        Private dcReddCompl_P As DataColumn
        Private dcPerd_P As DataColumn
        Private dcPerdPerImpPrec_P As DataColumn
        Private dcACEStartLib_P As DataColumn
        Private dcReddImpon_P As DataColumn
        Private dcEccPrecDic_P As DataColumn
        Private dcEccCompF24_P As DataColumn
        Private dcEccUtil_P As DataColumn
        Private dcOnDetr_P As DataColumn
        Private dcCredImp_P As DataColumn
        Private dcRit_P As DataColumn
        Private dcAcc_P As DataColumn
        Private dcAltri_P As DataColumn
        Private dcCreImpSoci_P As DataColumn
        Private dcReddEst_P As DataColumn
        Private dcEccImp_P As DataColumn
        Private dcReddImpEstPart_P As DataColumn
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
        Private dcTN12DaRQ43 As DataColumn
        Private dcTN12DaRQ62 As DataColumn
        Private dcTotSpeseVeicEle_III As DataColumn
        Private dcTN12DaRQ43_Ires As DataColumn
        Private dcTN12DaRQ62_Ires As DataColumn
        Private dcTN12_DaCE_Ires As DataColumn
        Private dcTN12DaRF_Ires As DataColumn
        Private dcTN12Altri_Ires As DataColumn
        Private dcTN12_Ires As DataColumn
        Private dcS291PerPrec3 As DataColumn
        Private dcS291PerPrec2 As DataColumn
        Private dcS291PerPrec As DataColumn
        Private dcS291Periodo As DataColumn
        Private dcTN16DaRS462 As DataColumn
        Private dcTN16DaRF68c9 As DataColumn
        Private dcTN16RecImpSos As DataColumn
        Private dcTN17DaRS411 As DataColumn
        Private dcTN17DaRS493 As DataColumn
        Private dcTN17CampioneIta As DataColumn
        Private dcTN17ZES As DataColumn
        Private dcTotSpeseElimBarr_III As DataColumn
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
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn
        Private dcTN17RecACEInn As DataColumn
        ''' <summary>
        ''' Used by InitClass. The table name 760_122 passed to the base must match the name that
        ''' InitVars and the deserializing constructor look up, or those lookups return Nothing.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_122")
            ' InitClass runs before the framework properties are set. This constructor and the
            ' table-copying constructor assign the same values to NomeDatabase, YearForDbUnico,
            ' Schema, OrdineAggiornamento and ProgramNs, so any change must be made in both.
            InitClass()
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Used only during deserialization. It takes just the name of the given table and does not
        ''' call InitClass. It sets the same five framework property values as the parameterless
        ''' constructor, so both stay in step.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

    End Class

End Class
