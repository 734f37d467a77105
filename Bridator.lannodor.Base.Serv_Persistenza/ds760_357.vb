' Defines a typed DataSet with one table, named "760_357". Its nested table class declares a long
' set of column fields and fixes database settings in its constructors. The DataSet gets that
' table in one of three ways: the parameterless constructor builds it through InitClass, the
' serialization constructor rebuilds it from a stored XML schema, and Clone copies it. On each
' path the private field dt760_357 is set to the table found in Tables, or to Nothing if there is
' none. The _760_357 property hands out that field, so InitVars must run whenever Tables is filled
' by anything other than InitClass.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Runtime.Serialization

<Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()> _
Partial Public Class ds760_357
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the table, set by InitClass or InitVars and returned by the _760_357
    ''' property. It is Nothing when Tables has no table named "760_357", as happens after
    ''' deserializing a schema that lacks one.
    ''' </summary>
    Private dt760_357 As _760_357DataTable

    ''' <summary>
    ''' Builds the DataSet with its one empty table. InitClass creates and registers the table and
    ''' sets dt760_357; without it the property would return Nothing.
    ''' </summary>
    Sub New()
        MyBase.New()
        Call InitClass()
    End Sub

#Region "Metodi di inizializzazione"

    'Medoto aggiunto per gestire la deserializzazione della classe
    'sia per il .NET Framework 1.1 che per il .NET Framework 2.0
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' Rebuilds the DataSet during deserialization. A stored schema string selects the schema
        ' path, and a Nothing value falls back to InitClass, which builds the table from code.
        ' GetSerializationData runs last on both branches, once Tables is in place.
        MyBase.New()
        ' GetValue needs an entry named "XmlSchema" in info. A stored Nothing converts to Nothing
        ' and sends construction down the InitClass branch.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not (strSchema Is Nothing) Then
            'Carica il dataset con lo schema.
            Dim ds As New DataSet()
            ' The schema is read into a scratch DataSet rather than into Me. That way the typed
            ' table can be registered first and the schema merged into it afterwards.
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If Not (ds.Tables("760_357") Is Nothing) Then
                ' The typed table is added before the Merge below, and Merge matches tables by
                ' name, so the columns read from the schema go into this typed instance. The copy
                ' constructor takes only the name, so at this point the table has no schema
                ' columns.
                Tables.Add(New _760_357DataTable(ds.Tables("760_357")))
            End If
            ' DataSetName and EnforceConstraints take the stored values here, instead of the fixed
            ' ones InitClass sets on the other branch.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' With preserveChanges False and MissingSchemaAction.Add, any column, constraint or
            ' table in the schema that Me lacks is added. Example: for a schema holding table
            ' 760_357 with its columns, the empty typed table receives all of them. A schema table
            ' with another name would arrive as a plain DataTable.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Merge does not pass through InitClass, so the cached field must be read back from
            ' Tables here. Skipping this leaves dt760_357 Nothing, and the property would return
            ' Nothing.
            Call Me.InitVars()
        Else
            'Senza schema questo è un DS43. Vecchia gestione.
            Call Me.InitClass()
        End If
        ' This is called after both branches, so the table built above already exists when the
        ' serialized content is read.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Re-points dt760_357 at the table named "760_357" in Tables, then passes the call on to that
    ''' table. With Option Strict Off the assignment converts implicitly, so a table found under
    ''' that name must be a _760_357DataTable or the conversion throws. A missing table sets the
    ''' field to Nothing and skips the table call.
    ''' </summary>
    Friend Sub InitVars()
        dt760_357 = Me.Tables("760_357")
        If Not (dt760_357 Is Nothing) Then dt760_357.InitVars()
    End Sub

    ''' <summary>
    ''' Builds the schema from code. It sets the DataSet name and constraint enforcement, then
    ''' creates the table with the parameterless table constructor, which runs the table's own
    ''' InitClass and sets its database properties. Calling this twice would add a second table with
    ''' the same name, which Tables rejects with an exception.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_357"
        Me.EnforceConstraints = True

        dt760_357 = New _760_357DataTable
        ' The table must be in Tables for InitVars and GetTabellaByType to find it. dt760_357
        ' already holds it, so InitVars is not needed on this path.
        Tables.Add(dt760_357)
    End Sub

#End Region

#Region "Metodi per determinare cosa persistere"

    ''' <summary>
    ''' Returning False tells the DataSet that its Tables property is not to be serialized. The
    ''' table is rebuilt by InitClass or by the schema path instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Works as ShouldSerializeTables does, for Relations. The class adds no relations of its own.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function


#End Region

#Region "Metodo GetTabellaByType"


    ''' <summary>
    ''' Scans Tables in order and returns the first table whose runtime type equals objtype exactly;
    ''' a subclass or base type does not match. Example: GetType(ds760_357._760_357DataTable)
    ''' returns the one table, while GetType(DataTableBase) returns Nothing. A Nothing objtype
    ''' matches nothing and also yields Nothing. A matched table that is not a DataTableBase makes
    ''' the CType throw.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim tbl As System.Data.DataTable
        For Each tbl In Tables
            If Object.Equals(tbl.GetType, objtype) Then
                Return CType(tbl, DataTableBase)
            End If
        Next
        Return Nothing
    End Function

#End Region

#Region "Proprieta pubbliche per accedere alle tabelle via code"

    ''' <summary>
    ''' Returns the cached field rather than looking in Tables, so it reflects Tables only as of the
    ''' last InitClass or InitVars.
    ''' </summary>
    Public ReadOnly Property [_760_357]() As _760_357DataTable
        Get
            Return dt760_357
        End Get
    End Property

#End Region


    ''' <summary>
    ''' Copies through MyBase.Clone, which must yield a ds760_357 or the CType throws. InitVars then
    ''' reads the copy's field from the copy's own Tables, so the property on the clone returns the
    ''' clone's table and not one held by another instance.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim ds As ds760_357
        ds = CType(MyBase.Clone, ds760_357)
        Call ds.InitVars()
        Return ds
    End Function


    <System.Diagnostics.DebuggerStepThrough()> Partial Public Class _760_357DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' One DataColumn field per column of the table. Declaration order is not numeric order:
        ''' dcF31_VarAumCod69 and the F31 pairs 70 and 71 come after the F130 fields, and
        ''' dcF55_VarDimCod87 is last. Look for a column by name, not by its place in the list.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcF_AttAgr As DataColumn
        Private dcF_AttEnoEleo As DataColumn
        Private dcF_AssFisc As DataColumn
        Private dcF1Codif As DataColumn
        Private dcF1_CausaEsclStudi As DataColumn
        Private dcF2_ImpScritCont As DataColumn
        Private dcF4_UtileEserc As DataColumn
        Private dcF5_PerditaEserc As DataColumn
        Private dcF6_CompPos_AmmortUni As DataColumn
        Private dcF6_CompPos_RettifUni As DataColumn
        Private dcF6_CompPos_AccantUni As DataColumn
        Private dcF6_CompPos_TotUnico As DataColumn
        Private dcF7_PlusvAut_c1 As DataColumn
        Private dcF7_PlusvAut As DataColumn
        Private dcF8_ContrAut As DataColumn
        Private dcF9_RedDetTOT As DataColumn
        Private dcF10_ReddImmobiliTOT As DataColumn
        Private dcF11_SpeImmobili As DataColumn
        Private dcF12_AdegParStudi As DataColumn
        Private dcF12_RicNoAnnotati As DataColumn
        Private dcF13_Rim92_92b_93_94 As DataColumn
        Private dcF14_CompAmmNoCorr As DataColumn
        Private dcF15_IntArt_96_61 As DataColumn
        Private dcF15_IntTOT As DataColumn
        Private dcF16_ImpIndedTOT As DataColumn
        Private dcF17_Oneri_c1 As DataColumn
        Private dcF17_OneriTOT As DataColumn
        Private dcF18_SpeseArt164 As DataColumn
        Private dcF19_MinusvNeg As DataColumn
        Private dcF19_MinusvTOT As DataColumn
        Private dcF20_MinusvEsenti As DataColumn
        Private dcF21_AmmNoDed_c1 As DataColumn
        Private dcF21_AmmNoDed104 As DataColumn
        Private dcF21_AmmNoDedTOT As DataColumn
        Private dcF23_SpeseRapp_c1 As DataColumn
        Private dcF23_SpeseRapp_c2 As DataColumn
        Private dcF23_SpeseTOT As DataColumn
        Private dcF24_SpManutenzione As DataColumn
        Private dcF25_Art105_c1 As DataColumn
        Private dcF25_Art106_c2 As DataColumn
        Private dcF25_AccSvalTOT As DataColumn
        Private dcF27_SpEccQuotaDed As DataColumn
        Private dcF28_DiffCambiAum As DataColumn
        ''' <summary>
        ''' F31 fields come in Cod/Val pairs sharing a two-digit suffix, such as dcF31_VarAumCod01
        ''' with dcF31_VarAumVal01. The suffixes skip numbers (01, 03, 04 and so on), so a pair
        ''' exists only where both names are declared.
        ''' </summary>
        Private dcF31_VarAumCod01 As DataColumn
        Private dcF31_VarAumVal01 As DataColumn
        Private dcF31_VarAumCod03 As DataColumn
        Private dcF31_VarAumVal03 As DataColumn
        Private dcF31_VarAumCod04 As DataColumn
        Private dcF31_VarAumVal04 As DataColumn
        Private dcF31_VarAumCod05 As DataColumn
        Private dcF31_VarAumVal05 As DataColumn
        Private dcF31_VarAumCod06 As DataColumn
        Private dcF31_VarAumVal06 As DataColumn
        Private dcF31_VarAumCod07 As DataColumn
        Private dcF31_VarAumVal07 As DataColumn
        Private dcF31_VarAumCod10 As DataColumn
        Private dcF31_VarAumVal10 As DataColumn
        Private dcF31_VarAumCod13 As DataColumn
        Private dcF31_VarAumVal13 As DataColumn
        Private dcF31_VarAumCod14 As DataColumn
        Private dcF31_VarAumVal14 As DataColumn
        Private dcF31_VarAumCod15 As DataColumn
        Private dcF31_VarAumVal15 As DataColumn
        Private dcF31_VarAumCod16 As DataColumn
        Private dcF31_VarAumVal16 As DataColumn
        Private dcF31_VarAumCod17 As DataColumn
        Private dcF31_VarAumVal17 As DataColumn
        Private dcF31_VarAumCod18 As DataColumn
        Private dcF31_VarAumVal18 As DataColumn
        Private dcF31_VarAumCod27 As DataColumn
        Private dcF31_VarAumVal27 As DataColumn
        Private dcF31_VarAumCod29 As DataColumn
        Private dcF31_VarAumVal29 As DataColumn
        Private dcF31_VarAumCod30 As DataColumn
        Private dcF31_VarAumVal30 As DataColumn
        Private dcF31_VarAumCod32 As DataColumn
        Private dcF31_VarAumVal32 As DataColumn
        Private dcF31_VarAumCod33 As DataColumn
        Private dcF31_VarAumVal33 As DataColumn
        Private dcF31_VarAumCod34 As DataColumn
        Private dcF31_VarAumVal34 As DataColumn
        Private dcF31_VarAumCod35 As DataColumn
        Private dcF31_VarAumVal35 As DataColumn
        Private dcF31_VarAumCod39 As DataColumn
        Private dcF31_VarAumVal39 As DataColumn
        Private dcF31_VarAumCod41 As DataColumn
        Private dcF31_VarAumVal41 As DataColumn
        Private dcF31_VarAumCod42 As DataColumn
        Private dcF31_VarAumVal42 As DataColumn
        Private dcF31_VarAumCod43 As DataColumn
        Private dcF31_VarAumVal43 As DataColumn
        Private dcF31_VarAumCod44 As DataColumn
        Private dcF31_VarAumVal44 As DataColumn
        Private dcF31_VarAumCod45 As DataColumn
        Private dcF31_VarAumVal45 As DataColumn
        Private dcF31_VarAumCod46 As DataColumn
        Private dcF31_VarAumVal46 As DataColumn
        Private dcF31_VarAumCod47 As DataColumn
        Private dcF31_VarAumVal47 As DataColumn
        Private dcF31_VarAumCod48 As DataColumn
        Private dcF31_VarAumVal48 As DataColumn
        Private dcF31_VarAumCod56 As DataColumn
        Private dcF31_VarAumVal56 As DataColumn
        Private dcF31_VarAumCod57 As DataColumn
        Private dcF31_VarAumVal57 As DataColumn
        Private dcF31_VarAumCod58 As DataColumn
        Private dcF31_VarAumVal58 As DataColumn
        Private dcF31_VarAumCod59 As DataColumn
        Private dcF31_VarAumVal59 As DataColumn
        Private dcF31_VarAumCod61 As DataColumn
        Private dcF31_VarAumVal61 As DataColumn
        Private dcF31_VarAumCod62 As DataColumn
        Private dcF31_VarAumVal62 As DataColumn
        Private dcF31_VarAumCod63 As DataColumn
        Private dcF31_VarAumVal63 As DataColumn
        Private dcF31_VarAumCod66 As DataColumn
        Private dcF31_VarAumVal66 As DataColumn
        Private dcF31_VarAumCod67 As DataColumn
        Private dcF31_VarAumVal67 As DataColumn
        Private dcF31_VarAumCod68 As DataColumn
        Private dcF31_VarAumVal68 As DataColumn
        Private dcF31_VarAumCod99 As DataColumn
        Private dcF31_VarAumVal99 As DataColumn
        Private dcF31_AltreVarAumTOT As DataColumn
        Private dcF32_VarAumTOT As DataColumn
        Private dcF34_PlusvDim_c1 As DataColumn
        Private dcF34_PlusvDim As DataColumn
        Private dcF35_ContrDim As DataColumn
        Private dcF36_UtiPar As DataColumn
        Private dcF39_ProvImmNoStrum As DataColumn
        Private dcF40_UtiCompTOT As DataColumn
        Private dcF43_SpRapprDedC1 As DataColumn
        Private dcF43_SpRapprDedC2 As DataColumn
        Private dcF43_SpRapprDedC4 As DataColumn
        Private dcF44_ProvNoCompUnico As DataColumn
        Private dcF45_DiffCambiDim As DataColumn
        Private dcF46_PlusvPartEs_Blac As DataColumn
        Private dcF46_PlusvPartEs_Unic As DataColumn
        Private dcF47_DivEsclusi_Black As DataColumn
        Private dcF47_DivEsclusi_Unico As DataColumn
        Private dcF48_UtiPrivUnico As DataColumn
        Private dcF50_BonusCapEsente As DataColumn
        Private dcF50_PatentBox_c2 As DataColumn
        Private dcF50_EsenteDoc As DataColumn
        Private dcF50_EsenteImpSocC3 As DataColumn
        Private dcF50_EsenteImpSocC4 As DataColumn
        Private dcF50_AltroEsenteC5 As DataColumn
        Private dcF50_ReddEsenteTOT As DataColumn
        ''' <summary>
        ''' The F55 fields follow the same Cod/Val pair pattern. dcFiller01/dcFiller02 and
        ''' dcFiller03/dcFiller04 sit between pairs 53 and 55, and between 63 and 67.
        ''' </summary>
        Private dcF55_VarDimCod01 As DataColumn
        Private dcF55_VarDimVal01 As DataColumn
        Private dcF55_VarDimCod03 As DataColumn
        Private dcF55_VarDimVal03 As DataColumn
        Private dcF55_VarDimCod04 As DataColumn
        Private dcF55_VarDimVal04 As DataColumn
        Private dcF55_VarDimCod05 As DataColumn
        Private dcF55_VarDimVal05 As DataColumn
        Private dcF55_VarDimCod06 As DataColumn
        Private dcF55_VarDimVal06 As DataColumn
        Private dcF55_VarDimCod09 As DataColumn
        Private dcF55_VarDimVal09 As DataColumn
        Private dcF55_VarDimCod12 As DataColumn
        Private dcF55_VarDimVal12 As DataColumn
        Private dcF55_VarDimCod13 As DataColumn
        Private dcF55_VarDimVal13 As DataColumn
        Private dcF55_VarDimCod14 As DataColumn
        Private dcF55_VarDimVal14 As DataColumn
        Private dcF55_VarDimCod15 As DataColumn
        Private dcF55_VarDimVal15 As DataColumn
        Private dcF55_VarDimCod16 As DataColumn
        Private dcF55_VarDimVal16 As DataColumn
        Private dcF55_VarDimCod21 As DataColumn
        Private dcF55_VarDimVal21 As DataColumn
        Private dcF55_VarDimCod24 As DataColumn
        Private dcF55_VarDimVal24 As DataColumn
        Private dcF55_VarDimCod25 As DataColumn
        Private dcF55_VarDimVal25 As DataColumn
        Private dcF55_VarDimCod26 As DataColumn
        Private dcF55_VarDimVal26 As DataColumn
        Private dcF55_VarDimCod29 As DataColumn
        Private dcF55_VarDimVal29 As DataColumn
        Private dcF55_VarDimCod30 As DataColumn
        Private dcF55_VarDimVal30 As DataColumn
        Private dcF55_VarDimCod31 As DataColumn
        Private dcF55_VarDimVal31 As DataColumn
        Private dcF55_VarDimCod32 As DataColumn
        Private dcF55_VarDimVal32 As DataColumn
        Private dcF55_VarDimCod33 As DataColumn
        Private dcF55_VarDimVal33 As DataColumn
        Private dcF55_VarDimCod34 As DataColumn
        Private dcF55_VarDimVal34 As DataColumn
        Private dcF55_VarDimCod38 As DataColumn
        Private dcF55_VarDimVal38 As DataColumn
        Private dcF55_VarDimCod40 As DataColumn
        Private dcF55_VarDimVal40 As DataColumn
        Private dcF55_VarDimCod41 As DataColumn
        Private dcF55_VarDimVal41 As DataColumn
        Private dcF55_VarDimCod42 As DataColumn
        Private dcF55_VarDimVal42 As DataColumn
        Private dcF55_VarDimCod43 As DataColumn
        Private dcF55_VarDimVal43 As DataColumn
        Private dcF55_VarDimCod44 As DataColumn
        Private dcF55_VarDimVal44 As DataColumn
        Private dcF55_VarDimCod47 As DataColumn
        Private dcF55_VarDimVal47 As DataColumn
        Private dcF55_VarDimCod50 As DataColumn
        Private dcF55_VarDimVal50 As DataColumn
        Private dcF55_VarDimCod53 As DataColumn
        Private dcF55_VarDimVal53 As DataColumn
        Private dcFiller01 As DataColumn
        Private dcFiller02 As DataColumn
        Private dcF55_VarDimCod55 As DataColumn
        Private dcF55_VarDimVal55 As DataColumn
        Private dcF55_VarDimCod56 As DataColumn
        Private dcF55_VarDimVal56 As DataColumn
        Private dcF55_VarDimCod57 As DataColumn
        Private dcF55_VarDimVal57 As DataColumn
        Private dcF55_VarDimCod58 As DataColumn
        Private dcF55_VarDimVal58 As DataColumn
        Private dcF55_VarDimCod59 As DataColumn
        Private dcF55_VarDimVal59 As DataColumn
        Private dcF55_VarDimCod60 As DataColumn
        Private dcF55_VarDimVal60 As DataColumn
        Private dcF55_VarDimCod61 As DataColumn
        Private dcF55_VarDimVal61 As DataColumn
        Private dcF55_VarDimCod62 As DataColumn
        Private dcF55_VarDimVal62 As DataColumn
        Private dcF55_VarDimCod63 As DataColumn
        Private dcF55_VarDimVal63 As DataColumn
        Private dcFiller03 As DataColumn
        Private dcFiller04 As DataColumn
        Private dcF55_VarDimCod67 As DataColumn
        Private dcF55_VarDimVal67 As DataColumn
        Private dcF55_VarDimCod70 As DataColumn
        Private dcF55_VarDimVal70 As DataColumn
        Private dcF55_VarDimCod71 As DataColumn
        Private dcF55_VarDimVal71 As DataColumn
        Private dcF55_VarDimCod75 As DataColumn
        Private dcF55_VarDimVal75 As DataColumn
        Private dcF55_VarDimCod76 As DataColumn
        Private dcF55_VarDimVal76 As DataColumn
        Private dcF55_VarDimCod77 As DataColumn
        Private dcF55_VarDimVal77 As DataColumn
        Private dcF55_VarDimCod79 As DataColumn
        Private dcF55_VarDimVal79 As DataColumn
        Private dcF55_VarDimCod80 As DataColumn
        Private dcF55_VarDimVal80 As DataColumn
        Private dcF55_VarDimCod81 As DataColumn
        Private dcF55_VarDimVal81 As DataColumn
        Private dcF55_VarDimCod82 As DataColumn
        Private dcF55_VarDimVal82 As DataColumn
        Private dcF55_VarDimCod85 As DataColumn
        Private dcF55_VarDimVal85 As DataColumn
        Private dcF55_VarDimCod99 As DataColumn
        Private dcF55_VarDimVal99 As DataColumn
        Private dcF55_AltreVarDimTOT As DataColumn
        Private dcF56_VarDimTOT As DataColumn
        Private dcF57_SommaAlg As DataColumn
        Private dcF58_ReddPart_c3 As DataColumn
        Private dcF58_ReddPart_TOT As DataColumn
        Private dcF59_PerdPart_TOT As DataColumn
        Private dcF60_PerditeNoComp As DataColumn
        Private dcF60_ReddLordo_c2 As DataColumn
        Private dcF61_ErogLib_c2 As DataColumn
        Private dcF62_ProvEse_c2 As DataColumn
        Private dcF63_ReddPerd_EncSpPf As DataColumn
        Private dcF64_PerditeComp_c1 As DataColumn
        Private dcF64_PerditeComp_c2 As DataColumn
        Private dcF64_PerditeComp_c3 As DataColumn
        Private dcF65_Reddito_ENC_PF As DataColumn
        Private dcF66_AV_CreFondC1 As DataColumn
        Private dcF66_AV_CreEsteroC1 As DataColumn
        Private dcF66_AV_RitC1 As DataColumn
        Private dcF66_AV_EccTrasC1 As DataColumn
        Private dcF66_AV_CreAltriC1 As DataColumn
        Private dcF66_AV_AccTrasC1 As DataColumn
        Private dcF66_AV_ImpEstereC1 As DataColumn
        Private dcF66_AV_ImpSostC1 As DataColumn
        Private dcF118_c1_Tot As DataColumn
        Private dcF118_c2_Tot As DataColumn
        Private dcF118_c3 As DataColumn
        Private dcF118_c4 As DataColumn
        Private dcF118_c5 As DataColumn
        Private dcF118_c6 As DataColumn
        Private dcF119_c1 As DataColumn
        Private dcF119_c2 As DataColumn
        Private dcF119_c3 As DataColumn
        Private dcF119_c4 As DataColumn
        Private dcF119_c5 As DataColumn
        Private dcF119_c6 As DataColumn
        Private dcF119_c7 As DataColumn
        Private dcF120_c3 As DataColumn
        Private dcF120_c4 As DataColumn
        Private dcF120_c5 As DataColumn
        Private dcF120_c6 As DataColumn
        Private dcF120_c7 As DataColumn
        Private dcF121 As DataColumn
        Private dcF121Att As DataColumn
        Private dcF122_ROLRes As DataColumn
        Private dcF122_IntPass As DataColumn
        Private dcF122_IntPassDed As DataColumn
        Private dcF122_Ecc As DataColumn
        Private dcF130_Art167 As DataColumn
        Private dcF130_CodIdEst As DataColumn
        Private dcF130_CodEst As DataColumn
        Private dcF130_Periodo5 As DataColumn
        Private dcF130_Periodo4 As DataColumn
        Private dcF130_Periodo3 As DataColumn
        Private dcF130_Periodo2 As DataColumn
        Private dcF130_Periodo1 As DataColumn
        Private dcF130_PerdNetta As DataColumn
        Private dcF130_PerdNettaRic As DataColumn
        Private dcF130_ReddImp As DataColumn
        Private dcF130_PerdNettaRes As DataColumn
        Private dcF130_PerdNettaResTr As DataColumn
        Private dcF130_CodFis As DataColumn
        Private dcF31_VarAumCod69 As DataColumn
        Private dcF31_VarAumVal69 As DataColumn
        Private dcF55_VarDimCod86 As DataColumn
        Private dcF55_VarDimVal86 As DataColumn
        Private dcF55_VarDimCod88 As DataColumn
        Private dcF55_VarDimVal88 As DataColumn
        Private dcF55_VarDimCod89 As DataColumn
        Private dcF55_VarDimVal89 As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_ProcessId As DataColumn
        Private dcSys_UserNumber As DataColumn
        Private dcF31_VarAumCod70 As DataColumn
        Private dcF31_VarAumVal70 As DataColumn
        Private dcF31_VarAumCod71 As DataColumn
        Private dcF31_VarAumVal71 As DataColumn
        Private dcF55_VarDimCod91 As DataColumn
        Private dcF55_VarDimVal91 As DataColumn
        Private dcF55_VarDimCod92 As DataColumn
        Private dcF55_VarDimVal92 As DataColumn
        Private dcF55_VarDimCod93 As DataColumn
        Private dcF55_VarDimVal93 As DataColumn
        Private dcF55_VarDimCod94 As DataColumn
        Private dcF55_VarDimVal94 As DataColumn
        Private dcF55_VarDimCod87 As DataColumn
        Private dcF55_VarDimVal87 As DataColumn

        ''' <summary>
        ''' Parameterless table constructor, used by the DataSet's InitClass. The name "760_357"
        ''' passed to MyBase.New is the key that InitVars and the serialization constructor look up.
        ''' Changing it here alone would leave dt760_357 Nothing.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_357")
            ' InitClass runs before the assignments below, so they replace any values it gives to
            ' the same properties.
            Call InitClass()
            ' These settings tie the table to bridator yearly database. The copy constructor repeats
            ' the same values, and the two must be changed together, since either can produce the
            ' table a ds760_357 holds.
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Table constructor used on the deserialization path, with the table read from the stored
        ''' schema. table must not be Nothing, since its TableName is read first. Its columns arrive
        ''' later through the DataSet's Merge.
        ''' </summary>
        Friend Sub New(ByVal table As System.Data.DataTable)
            ' Only the name is taken from table. Bridator columns, constraints and rows are not copied
            ' here, and InitClass is not called.
            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub


    End Class

End Class
