' Defines a typed DataSet that holds one table named 760_358, with the table class nested inside
' and holding one DataColumn field per column. The parameterless constructor builds the table
' directly. The serialization constructor instead rebuilds the table from an XML schema string
' stored under "XmlSchema" and merges that schema into the set before the serialized data is read.
' After construction, deserialization and Clone, InitVars must point dt760_358 at the table
' actually held in Tables, and the _760_358 property just returns that field. GetTabellaByType
' looks up tables in the same Tables collection by their runtime type.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase

<System.Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Partial Public Class ds760_358
    Inherits DataSetBase

    ''' <summary>
    ''' Typed reference to the single table. InitClass and InitVars keep it in step with
    ''' Tables("760_358"), and it stays Nothing after deserialization when the schema had no such
    ''' table.
    ''' </summary>
    Private dt760_358 As _760_358DataTable

    ''' <summary>
    ''' The base constructor runs first, then InitClass creates and registers the table, so the
    ''' _760_358 property can be used at once.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. Both branches create the tables first and only then let
    ''' GetSerializationData read the data, because the rows need tables to land in.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' info.GetValue returns Object, and the implicit narrowing to String compiles only because
        ' Option Strict is Off.
        Dim strSchema As String = info.GetValue("XmlSchema", GetType(String))
        ' Without a schema string it falls back to InitClass, which gives the same default table
        ' as the public constructor.
        If Not (strSchema Is Nothing) Then
            ' The schema goes into a throwaway DataSet first, so that its table list, name and
            ' constraint flag can be read before anything is added to this instance.
            Dim ds As New DataSet
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            ' Merge matches tables by name, so adding the typed table before the Merge makes the
            ' merge fill this typed instance instead of creating a plain DataTable with that name.
            If Not (ds.Tables("760_358") Is Nothing) Then
                ' This table constructor takes only the name and does not call InitClass, so bridator
                ' columns arrive through the Merge below with MissingSchemaAction.Add.
                Tables.Add(New _760_358DataTable(ds.Tables("760_358")))
            End If
            ' DataSetName and EnforceConstraints come from the serialized schema, not from the
            ' defaults InitClass would set.
            DataSetName = ds.DataSetName
            EnforceConstraints = ds.EnforceConstraints
            ' preserveChanges is False. The Add action also brings in any other tables in the
            ' schema, and it adds them as untyped DataTables.
            Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' This must follow the Merge so that the field is bound to the table only after the
            ' merged columns are in place.
            InitVars()
        Else
            InitClass()
        End If
        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the typed field by table name. If the set has no 760_358 table, the cast of Nothing
    ''' yields Nothing and the table step is skipped. If a table of that name has another type,
    ''' CType throws InvalidCastException.
    ''' </summary>
    Friend Sub InitVars()
        dt760_358 = CType(Me.Tables("760_358"), _760_358DataTable)
        If Not dt760_358 Is Nothing Then
            dt760_358.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Sets the defaults and creates the one typed table through its parameterless constructor.
    ''' Adding this table to a set that already holds a 760_358 table would raise
    ''' DuplicateNameException, so this is only called from constructor paths.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_358"
        Me.EnforceConstraints = True

        dt760_358 = New _760_358DataTable()
        Me.Tables.Add(dt760_358)
    End Sub

    ''' <summary>
    ''' Returning False tells designer serialization not to persist the Tables collection, because
    ''' the class recreates its table itself.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' The same holds for Relations: the class defines none, so nothing is persisted for them.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returns the first table whose runtime type is exactly objtype. Type equality is used, so a
    ''' derived type does not match a base type. For example, GetType(ds760_358._760_358DataTable)
    ''' returns the typed table, while GetType(DataTableBase) returns Nothing here. A Nothing
    ''' argument also returns Nothing, because Object.Equals with Nothing is False.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim dt As DataTable
        For Each dt In Me.Tables
            If Object.Equals(dt.GetType, objtype) Then Return CType(dt, DataTableBase)
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached field rather than looking the table up, so it reflects the last InitClass
    ''' or InitVars run.
    ''' </summary>
    Public ReadOnly Property _760_358() As _760_358DataTable
        Get
            Return dt760_358
        End Get
    End Property

    ''' <summary>
    ''' The base Clone creates a new ds760_358 and replaces its tables with copies of this set's
    ''' schema. InitVars then points the typed field at the table the clone actually holds;
    ''' otherwise the field would still refer to the table the clone's constructor had created.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds760_358 = CType(MyBase.Clone(), ds760_358)
        cln.InitVars()
        Return cln
    End Function

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _760_358DataTable
        Inherits DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' Creates the table under the fixed name 760_358 and runs InitClass before the database
        ''' settings are assigned.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_358")
            InitClass()
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Takes only the name of the given table. Its columns, rows and constraints are not copied
        ''' here, and InitClass is not run. The property values repeat those of the other
        ''' constructor, so a change to one must be made in both.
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
        ''' One DataColumn field per column of the table, declared mostly in order of their G-number
        ''' prefixes.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcG1_Codif As DataColumn
        Private dcG1_CausaEsclStudi As DataColumn
        Private dcG2_RicArt85_c1 As DataColumn
        Private dcG2_RicArt85_DedForf As DataColumn
        Private dcG2_RicAttSin_Forf As DataColumn
        Private dcG2_RicAltreAtt_Forf As DataColumn
        Private dcG2_RicFontiRinno_For As DataColumn
        Private dcG2_RicEno_Oleo As DataColumn
        Private dcG2_RicArt85_c2 As DataColumn
        Private dcG3_AltriRicavi As DataColumn
        Private dcG4_RicArt145_FlagDed As DataColumn
        Private dcG4_RicArt145 As DataColumn
        Private dcG5_AdegParStudi As DataColumn
        Private dcG5_RicNoAnnotati As DataColumn
        Private dcG6_PlusvAut_c1 As DataColumn
        Private dcG6_PlusvAut_c2 As DataColumn
        Private dcG7_ContrAut As DataColumn
        Private dcG8_RimFinaliArt92 As DataColumn
        Private dcG9_RimFinaliArt93 As DataColumn
        Private dcG10_VarAumCod01 As DataColumn
        Private dcG10_VarAumVal01 As DataColumn
        Private dcG10_VarAumCod02 As DataColumn
        Private dcG10_VarAumVal02 As DataColumn
        ''' <summary>
        ''' No G10_VarAumVal03 field exists; the field declared next is G10_AlloggiSociali. Codes 08
        ''' to 11 likewise have no ValNN field of their own.
        ''' </summary>
        Private dcG10_VarAumCod03 As DataColumn
        Private dcG10_AlloggiSociali As DataColumn
        Private dcG10_VarAumCod04 As DataColumn
        Private dcG10_VarAumVal04 As DataColumn
        Private dcG10_VarAumCod06 As DataColumn
        Private dcG10_VarAumVal06 As DataColumn
        Private dcG10_VarAumCod08 As DataColumn
        Private dcG10_UtiliSoggEstero As DataColumn
        Private dcG10_VarAumCod09 As DataColumn
        Private dcG10_RedditoDaTrust As DataColumn
        Private dcG10_VarAumCod10 As DataColumn
        Private dcG10_RecRetiImprese As DataColumn
        Private dcG10_VarAumCod11 As DataColumn
        Private dcG10_PlusvResidenzaEs As DataColumn
        Private dcG10_VarAumCod12 As DataColumn
        Private dcG10_VarAumVal12 As DataColumn
        Private dcG10_VarAumCod13 As DataColumn
        Private dcG10_VarAumVal13 As DataColumn
        Private dcG10_VarAumCod15 As DataColumn
        Private dcG10_VarAumVal15 As DataColumn
        Private dcG10_VarAumCod16 As DataColumn
        Private dcG10_VarAumVal16 As DataColumn
        ''' <summary>
        ''' Filler01 and Filler02 sit between G10 codes 16 and 20, and Filler03 to Filler06 sit
        ''' between G22 codes 29 and 34.
        ''' </summary>
        Private dcFiller01 As DataColumn
        Private dcFiller02 As DataColumn
        Private dcG10_VarAumCod20 As DataColumn
        Private dcG10_VarAumVal20 As DataColumn
        Private dcG10_VarAumCod21 As DataColumn
        Private dcG10_VarAumVal21 As DataColumn
        Private dcG10_VarAumCod22 As DataColumn
        Private dcG10_VarAumVal22 As DataColumn
        Private dcG10_VarAumCod23 As DataColumn
        Private dcG10_VarAumVal23 As DataColumn
        Private dcG10_VarAumCod25 As DataColumn
        Private dcG10_VarAumVal25 As DataColumn
        Private dcG10_VarAumCod26 As DataColumn
        Private dcG10_VarAumVal26 As DataColumn
        Private dcG10_VarAumCod99 As DataColumn
        Private dcG10_AltriCompPosDivS As DataColumn
        Private dcG10_TotAltriCompPos As DataColumn
        Private dcG12_TotCompPos As DataColumn
        Private dcG13_EsistIniziaArt92 As DataColumn
        Private dcG13_EsistIniziaArt93 As DataColumn
        Private dcG13_EsistIniziaArt94 As DataColumn
        Private dcG13_TotEsistIniziali As DataColumn
        Private dcG15_CostiMatPrime As DataColumn
        Private dcG16_TotSpeseLavDip As DataColumn
        Private dcG17_UtiliAssociati As DataColumn
        Private dcG18_QuoteAmmortament As DataColumn
        Private dcG19_BeniNoSupEuro516 As DataColumn
        Private dcG20_CanoniLocFinanzi As DataColumn
        Private dcG21_DedForfRicaviG2 As DataColumn
        Private dcG21_DedForfRicaviG4 As DataColumn
        Private dcG21_TotDedForfRicavi As DataColumn
        Private dcG22_VarDimCod02 As DataColumn
        Private dcG22_VarDimVal02 As DataColumn
        Private dcG22_VarDimCod03 As DataColumn
        Private dcG22_VarDimVal03 As DataColumn
        Private dcG22_VarDimCod04 As DataColumn
        Private dcG22_VarDimVal04 As DataColumn
        Private dcG22_VarDimCod05 As DataColumn
        Private dcG22_VarDimVal05 As DataColumn
        Private dcG22_VarDimCod06 As DataColumn
        Private dcG22_VarDimVal06 As DataColumn
        Private dcG22_VarDimCod07 As DataColumn
        Private dcG22_VarDimVal07 As DataColumn
        Private dcG22_VarDimCod08 As DataColumn
        ''' <summary>
        ''' G22 codes 08, 14, 15 and 23 have no VarDimValNN field; the fields declared after them
        ''' carry other names.
        ''' </summary>
        Private dcG22_TotSpeRapp As DataColumn
        Private dcG22_VarDimCod09 As DataColumn
        Private dcG22_VarDimVal09 As DataColumn
        Private dcG22_VarDimCod10 As DataColumn
        Private dcG22_VarDimVal10 As DataColumn
        Private dcG22_VarDimCod11 As DataColumn
        Private dcG22_VarDimVal11 As DataColumn
        Private dcG22_VarDimCod12 As DataColumn
        Private dcG22_VarDimVal12 As DataColumn
        Private dcG22_VarDimCod13 As DataColumn
        Private dcG22_VarDimVal13 As DataColumn
        Private dcG22_VarDimCod14 As DataColumn
        Private dcG22_IrapVirtuale10 As DataColumn
        Private dcG22_VarDimCod15 As DataColumn
        Private dcG22_IrapDipendente As DataColumn
        Private dcG22_VarDimCod16 As DataColumn
        Private dcG22_VarDimVal16 As DataColumn
        Private dcG22_VarDimCod17 As DataColumn
        Private dcG22_VarDimVal17 As DataColumn
        Private dcG22_VarDimCod19 As DataColumn
        Private dcG22_VarDimVal19 As DataColumn
        Private dcG22_VarDimCod20 As DataColumn
        Private dcG22_VarDimVal20 As DataColumn
        Private dcG22_VarDimCod22 As DataColumn
        Private dcG22_VarDimVal22 As DataColumn
        Private dcG22_VarDimCod23 As DataColumn
        Private dcG22_ImuDed As DataColumn
        Private dcG22_VarDimCod26 As DataColumn
        Private dcG22_VarDimVal26 As DataColumn
        Private dcG22_VarDimCod27 As DataColumn
        Private dcG22_VarDimVal27 As DataColumn
        Private dcG22_VarDimCod28 As DataColumn
        Private dcG22_VarDimVal28 As DataColumn
        Private dcG22_VarDimCod29 As DataColumn
        Private dcG22_VarDimVal29 As DataColumn
        Private dcFiller03 As DataColumn
        Private dcFiller04 As DataColumn
        Private dcFiller05 As DataColumn
        Private dcFiller06 As DataColumn
        Private dcG22_VarDimCod34 As DataColumn
        Private dcG22_VarDimVal34 As DataColumn
        Private dcG22_VarDimCod35 As DataColumn
        Private dcG22_VarDimVal35 As DataColumn
        Private dcG22_VarDimCod36 As DataColumn
        Private dcG22_VarDimVal36 As DataColumn
        Private dcG22_VarDimCod37 As DataColumn
        Private dcG22_VarDimVal37 As DataColumn
        Private dcG22_VarDimCod38 As DataColumn
        Private dcG22_VarDimVal38 As DataColumn
        Private dcG22_VarDimCod40 As DataColumn
        Private dcG22_VarDimVal40 As DataColumn
        Private dcG22_VarDimCod41 As DataColumn
        Private dcG22_VarDimVal41 As DataColumn
        Private dcG22_VarDimCod42 As DataColumn
        Private dcG22_VarDimVal42 As DataColumn
        Private dcG22_VarDimCod43 As DataColumn
        Private dcG22_VarDimVal43 As DataColumn
        Private dcG22_VarDimCod44 As DataColumn
        Private dcG22_VarDimVal44 As DataColumn
        Private dcG22_VarDimCod45 As DataColumn
        Private dcG22_VarDimVal45 As DataColumn
        Private dcG22_VarDimCod46 As DataColumn
        Private dcG22_VarDimVal46 As DataColumn
        Private dcG22_VarDimCod47 As DataColumn
        Private dcG22_VarDimVal47 As DataColumn
        Private dcG22_VarDimCod99 As DataColumn
        Private dcG22_VarDimVal99 As DataColumn
        Private dcG22_TotAltriCompNeg As DataColumn
        Private dcG23_BonusCap As DataColumn
        Private dcG23_PatentBox_c2 As DataColumn
        Private dcG23_Documentazionec3 As DataColumn
        Private dcG23_EsenteImpSocC3 As DataColumn
        Private dcG23_EsenteImpSocC4 As DataColumn
        Private dcG23_ReddDetTOT As DataColumn
        Private dcG24_TotCompNeg As DataColumn
        Private dcG25_Differenza As DataColumn
        Private dcG26_ReddPart_c3 As DataColumn
        Private dcG26_ReddPart_TOT As DataColumn
        Private dcG27_PerdPart_TOT As DataColumn
        Private dcG28_PerditeNoComp As DataColumn
        Private dcG28_ReddLordo_c2 As DataColumn
        Private dcG29_ErogLib_c2 As DataColumn
        Private dcG30_ProvEse_c2 As DataColumn
        Private dcG31_ReddPerd_EncSpPf As DataColumn
        Private dcG32_PerditeComp_c1 As DataColumn
        Private dcG32_PerditeComp_c2 As DataColumn
        Private dcG32_PerditeComp_c3 As DataColumn
        Private dcG33_Reddito_ENC_PF As DataColumn
        Private dcG34_AV_CreFondC1 As DataColumn
        Private dcG34_AV_CreEsteroC1 As DataColumn
        Private dcG34_AV_RitC1 As DataColumn
        Private dcG34_AV_EccTrasC1 As DataColumn
        Private dcG34_AV_CreAltriC1 As DataColumn
        Private dcG34_AV_AccTrasC1 As DataColumn
        Private dcG34_AV_ImpEstereC1 As DataColumn
        Private dcG34_AV_ImpSostC1 As DataColumn
        Private dcG38_InsusRimanenze As DataColumn
        Private dcG38_RimFinaliArt92 As DataColumn
        Private dcG38_RimFinaliArt93 As DataColumn
        Private dcG38_RimFinaliArt94 As DataColumn
        Private dcG41_Art167 As DataColumn
        Private dcG41_CodIdEst As DataColumn
        Private dcG41_CodEst As DataColumn
        Private dcG41_Periodo5 As DataColumn
        Private dcG41_Periodo4 As DataColumn
        Private dcG41_Periodo3 As DataColumn
        Private dcG41_Periodo2 As DataColumn
        Private dcG41_Periodo1 As DataColumn
        Private dcG41_PerdNetta As DataColumn
        Private dcG41_PerdNettaRic As DataColumn
        Private dcG41_ReddImp As DataColumn
        Private dcG41_PerdNettaRes As DataColumn
        Private dcG41_PerdNettaResTr As DataColumn
        Private dcG41_CodFis As DataColumn
        ''' <summary>
        ''' The Sys_ fields come after the G41 fields but before the last G22 code and value fields.
        ''' </summary>
        Private dcSys_Identity As DataColumn
        Private dcSys_ProcessId As DataColumn
        Private dcSys_UserNumber As DataColumn
        ''' <summary>
        ''' G22 codes 48 to 50 are declared after the Sys_ fields, not next to G22 code 47, so a
        ''' search by section order will not find them beside the other G22 codes.
        ''' </summary>
        Private dcG22_VarDimCod48 As DataColumn
        Private dcG22_VarDimVal48 As DataColumn
        Private dcG22_VarDimCod49 As DataColumn
        Private dcG22_VarDimVal49 As DataColumn
        Private dcG22_VarDimCod50 As DataColumn
        Private dcG22_VarDimVal50 As DataColumn
    End Class
End Class
