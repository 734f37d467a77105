'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Serializable(), _
System.Diagnostics.DebuggerStepThrough()> _
Partial Public Class ds760_125
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    ''' <summary>
    ''' Cached typed reference to the table named 760_125. InitClass sets it to a fresh table and
    ''' InitVars re-reads it by name. After deserializing a schema that held no such table it is
    ''' Nothing, and the _760_125 property then returns Nothing too.
    ''' </summary>
    Private dt760_125 As _760_125DataTable

    ''' <summary>
    ''' Builds the empty typed layout. After the base constructor, InitClass names the set, turns
    ''' constraint checking on and adds one empty typed table bound to dt760_125.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Rebuilds the set from serialized state in two phases. The schema text stored under XmlSchema
    ''' sets the shape, and only after that shape exists does the base class read the row data, so
    ''' the phases cannot swap places.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' GetValue throws a SerializationException if the info holds no XmlSchema entry. The
        ' branch below only covers an entry whose value is Nothing.
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))

        ' With a schema, the layout comes from it. Without one, InitClass gives the same layout a
        ' new instance gets.
        If Not strSchema Is Nothing Then
            Dim ds As DataSet = New DataSet
            ' The schema string is parsed through an XmlTextReader over a StringReader, so no file
            ' or stream is involved.
            Dim xr As New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema))
            ' With no resolver, references to external resources inside the schema are not fetched
            ' while it is read.
            xr.XmlResolver = Nothing
            ds.ReadXmlSchema(xr)

            ' Only the table named 760_125 is pre-created as the typed class. Any other table the
            ' schema defines reaches this set later through Merge as a plain DataTable.
            If Not ds.Tables("760_125") Is Nothing Then
                ' The typed constructor that takes a table copies only its name, so the table has
                ' no schema columns yet. The Merge below adds them into this same instance because
                ' the table names match.
                Me.Tables.Add(New _760_125DataTable(ds.Tables("760_125")))
            End If

            ' Name and constraint flag come from the parsed schema rather than from the InitClass
            ' defaults, so a set serialized with EnforceConstraints False comes back that way.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add makes Merge copy every table, column and constraint that ds
            ' defines and this set lacks. ds was filled only by ReadXmlSchema, so it holds no rows
            ' and only structure moves. The False argument is preserveChanges.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must follow Merge, because InitVars looks columns up by name. Before the merge the
            ' typed table has none, so every column field would stay Nothing.
            InitVars()
        Else
            InitClass()
        End If

        ' Runs in both branches and reads the serialized rows into the tables now present. It
        ' depends on the schema above already being in place.
        Me.GetSerializationData(info, context)

    End Sub

    ''' <summary>
    ''' Rebinds the cached table field, and through the table's own InitVars its column fields, to
    ''' whatever currently sits in Tables. It is called after deserialization and on clones, where
    ''' the objects differ from those InitClass made. If a table named 760_125 exists but is not a
    ''' _760_125DataTable, the CType conversion throws InvalidCastException.
    ''' </summary>
    Friend Sub InitVars()
        Me.dt760_125 = CType(Me.Tables("760_125"), _760_125DataTable)
        ' Skipped when no table of that name exists, leaving the field Nothing instead of failing.
        If Not (Me.dt760_125 Is Nothing) Then
            Me.dt760_125.InitVars()
        End If

    End Sub

    ''' <summary>
    ''' Used by the default constructor and by deserialization when no schema is present. Creating
    ''' the table, storing it in dt760_125 and then adding that same object keeps the field and the
    ''' Tables entry identical.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_125"
        Me.EnforceConstraints = True
        ' The Friend parameterless constructor names the table 760_125, which is the name InitVars
        ' later looks up.
        dt760_125 = New _760_125DataTable
        Me.Tables.Add(dt760_125)

    End Sub

    'Fix per Serializzazione. Si impone alla classe di non analizzare la proprietà Tables durante la serializzazione dei dati
    Protected Overrides Function ShouldSerializeTables() As Boolean
        'Forza  a disabilitare la serializzazione delle tabelle
        Return False
    End Function

    'Fix per Serializzazione. Si impone alla classe di non analizzare la proprietà Relations durante la serializzazione dei dati
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        'Forza a disabilitare la serializzazione delle relazioni
        Return False
    End Function

    ''' <summary>
    ''' Walks Tables in order and returns the first table whose runtime type equals objtype exactly,
    ''' so a subclass of objtype does not match. Example: GetType(ds760_125._760_125DataTable)
    ''' returns the same object as the _760_125 property. Passing Nothing for objtype, or finding no
    ''' match, returns Nothing.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase

        Dim t As DataTable
        For Each t In Me.Tables
            If Object.Equals(t.GetType, objtype) Then
                ' t is declared as DataTable, so returning it as DataTableBase is a run-time
                ' narrowing conversion. A matched table that is not a DataTableBase makes it throw
                ' InvalidCastException.
                Return t
            End If
        Next

        Return Nothing
    End Function


    ''' <summary>
    ''' Returns the field cached by InitClass or InitVars without looking the table up again, so it
    ''' reflects Tables only as of the last of those calls.
    ''' </summary>
    Public ReadOnly Property _760_125() As _760_125DataTable
        Get
            Return Me.dt760_125
        End Get
    End Property

    ''' <summary>
    ''' MyBase.Clone copies structure but not rows and returns an instance of this same runtime
    ''' type, which is why the CType to ds760_125 succeeds.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds760_125 = CType(MyBase.Clone, ds760_125)
        ' The clone needs bridator own field binding. Without InitVars, bridator typed property and column
        ' fields would not point at the clone's own table.
        cln.InitVars()
        Return cln
    End Function

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _760_125DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Every dc field below caches one DataColumn of this table, found in InitVars by the name
        ''' after the dc prefix. Each stays Nothing until that call, and also whenever the named
        ''' column is absent.
        ''' </summary>
        Private dcFLAG As DataColumn

        Private dcDatVar As DataColumn

        Private dcOraVar As DataColumn

        Private dcFlagEdit As DataColumn

        Private dcChiavePadreDic As DataColumn

        Private dcChiavePadreCustom As DataColumn

        Private dcChiaveCustom As DataColumn

        Private dcKeyCodFis As DataColumn

        Private dcCalcolo As DataColumn

        Private dcCodAna As DataColumn

        Private dcDatVarAna As DataColumn

        Private dcOraVarAna As DataColumn

        Private dcDatVarCar As DataColumn

        Private dcOraVarCar As DataColumn

        Private dcCodFis As DataColumn

        Private dcDenCogn As DataColumn

        Private dcNome As DataColumn

        Private dcSocFid As DataColumn

        Private dcDatNas As DataColumn

        Private dcSesso As DataColumn

        Private dcCodComNas As DataColumn

        Private dcComNas As DataColumn

        Private dcProNas As DataColumn

        Private dcPref As DataColumn

        Private dcTel As DataColumn

        Private dcCodComRes As DataColumn

        Private dcComRes As DataColumn

        Private dcProRes As DataColumn

        Private dcCapRes As DataColumn

        Private dcIndRes As DataColumn

        Private dcPartUtili As DataColumn

        Private dcPartPerd As DataColumn

        Private dcPerdIll As DataColumn

        Private dcPerdNoCompIll As DataColumn

        ''' <summary>
        ''' From here on, most fields form S_ and Q_ pairs that bind columns with the same suffix,
        ''' such as S_PatrNetto and Q_PatrNetto. Some names have no partner, for example
        ''' Q_PerdNoComp.
        ''' </summary>
        Private dcS_PatrNetto As DataColumn

        Private dcS_Perdita As DataColumn

        Private dcS_ReddMin As DataColumn

        Private dcS_ReddImp As DataColumn

        Private dcS_EccSoci As DataColumn

        Private dcS_RitAcc As DataColumn

        Private dcS_RedEst As DataColumn

        Private dcS_ImpPagEst As DataColumn

        Private dcS_AccVers As DataColumn

        Private dcS_AccCed As DataColumn

        Private dcS_CreImpFondi As DataColumn

        Private dcS_CreImpImpEst As DataColumn

        Private dcS_AltCreImp As DataColumn

        Private dcS_RedCFC_S As DataColumn

        Private dcS_SalFinCFC_S As DataColumn

        Private dcS_ImpPagEst_S As DataColumn

        Private dcS_ImpEstPrec_S As DataColumn

        Private dcS_UtDistr_S As DataColumn

        Private dcS_ImpUtDistr_S As DataColumn

        Private dcS_OnDetr As DataColumn

        Private dcS_RispEne As DataColumn

        Private dcS_ZoneSis As DataColumn

        Private dcS_Noleggio As DataColumn

        Private dcS_CredImpRU As DataColumn

        Private dcS_ImpAnt As DataColumn

        Private dcS_ImpDiff As DataColumn

        Private dcS_ReddRid As DataColumn

        Private dcS_PerdRid As DataColumn

        Private dcS_Aiuto As DataColumn

        Private dcQ_PatrNetto As DataColumn

        Private dcQ_Perdita As DataColumn

        Private dcQ_ReddMin As DataColumn

        Private dcQ_PerdNoComp As DataColumn

        Private dcQ_ReddImp As DataColumn

        Private dcQ_EccSoci As DataColumn

        Private dcQ_RitAcc As DataColumn

        Private dcQ_RedEst As DataColumn

        Private dcQ_ImpPagEst As DataColumn

        Private dcQ_AccVers As DataColumn

        Private dcQ_AccCed As DataColumn

        Private dcQ_CreImpFondi As DataColumn

        Private dcQ_CreImpImpEst As DataColumn

        Private dcQ_AltCreImp As DataColumn

        Private dcQ_RedCFC_S As DataColumn

        Private dcQ_SalFinCFC_S As DataColumn

        Private dcQ_ImpPagEst_S As DataColumn

        Private dcQ_ImpEstPrec_S As DataColumn

        Private dcQ_UtDistr_S As DataColumn

        Private dcQ_ImpUtDistr_S As DataColumn

        Private dcQ_OnDetr As DataColumn

        Private dcQ_RispEne As DataColumn

        Private dcQ_ZoneSis As DataColumn

        Private dcQ_Noleggio As DataColumn

        Private dcQ_CredImpRU As DataColumn

        ''' <summary>
        ''' PerdRidPatr and Disall bind unprefixed column names even though they sit among the Q_
        ''' fields.
        ''' </summary>
        Private dcPerdRidPatr As DataColumn

        Private dcDisall As DataColumn

        Private dcQ_ImpAnt As DataColumn

        Private dcQ_ImpDiff As DataColumn

        Private dcQ_ReddRid As DataColumn

        Private dcQ_PerdRid As DataColumn

        Private dcPerdAcc As DataColumn

        Private dcQ_PerdNoCompAcc As DataColumn

        Private dcQ_Aiuto As DataColumn

        Private dcCategIVS As DataColumn

        Private dcS_AltCreAbr As DataColumn

        Private dcQ_AltCreAbr As DataColumn

        Private dcPassCreditiRU As DataColumn

        Private dcCreaFro740 As DataColumn

        Private dcS_AceUtil As DataColumn

        Private dcS_AceUtilRid As DataColumn

        Private dcQ_AceUtil As DataColumn

        Private dcQ_AceUtilRid As DataColumn

        Private dcS_AiutoRid As DataColumn

        Private dcQ_AiutoRid As DataColumn

        Private dcS_NoleggioRid As DataColumn

        Private dcQ_NoleggioRid As DataColumn

        Private dcS_PlusDet As DataColumn

        Private dcQ_PlusDet As DataColumn

        Private dcS_StartUp As DataColumn

        Private dcQ_StartUp As DataColumn

        Private dcS_StartUpRes As DataColumn

        Private dcQ_StartUpRes As DataColumn

        Private dcS_StartUpVocSoc As DataColumn

        Private dcQ_StartUpVocSoc As DataColumn

        Private dcS_ErogPartiti As DataColumn

        Private dcQ_ErogPartiti As DataColumn

        Private dcS_CreRivAtti As DataColumn

        Private dcQ_CreRivAtti As DataColumn

        Private dcS_StartUpRid As DataColumn

        Private dcQ_StartUpRid As DataColumn

        Private dcS_StartUpResRid As DataColumn

        Private dcQ_StartUpResRid As DataColumn

        Private dcS_PlusDetRid As DataColumn

        Private dcQ_PlusDetRid As DataColumn

        Private dcS_ReddZFU As DataColumn

        Private dcQ_ReddZFU As DataColumn

        Private dcS_VeicEle As DataColumn

        Private dcQ_VeicEle As DataColumn

        Private dcS_CampioneIta As DataColumn

        Private dcQ_CampioneIta As DataColumn

        Private dcS_ZES As DataColumn

        Private dcQ_ZES As DataColumn

        Private dcS_RecImpSos As DataColumn

        Private dcQ_RecImpSos As DataColumn

        Private dcS_ElimBarr As DataColumn

        Private dcQ_ElimBarr As DataColumn

        Private dcRagSoc As DataColumn

        ''' <summary>
        ''' The three Sys_ fields bind columns named Sys_NumArc, Sys_Identity and Sys_NumDic and are
        ''' treated like any other column here.
        ''' </summary>
        Private dcSys_NumArc As DataColumn

        Private dcSys_Identity As DataColumn

        Private dcSys_NumDic As DataColumn

        Private dcS_RecACEInn As DataColumn

        Private dcQ_RecACEInn As DataColumn

        ''' <summary>
        ''' Telefono and the Tel column behind dcTel are separate columns with separate fields, and
        ''' InitVars binds each by its own name.
        ''' </summary>
        Private dcTelefono As DataColumn

        ''' <summary>
        ''' Used by the owning set's InitClass. The name passed to the base must stay 760_125, since
        ''' ds760_125 finds this table by that name both in InitVars and in its deserialization
        ''' constructor.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_125")
            InitClass()
            ' These DataTableBase properties get the same literal values in both constructors, so
            ' a table built fresh and one rebuilt during deserialization carry identical settings.
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Used only while deserializing. Only the source table's name is taken, not its columns or
        ''' rows, and no column setup runs here. The columns arrive when the owning set merges the
        ''' parsed schema, after which InitVars binds them.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)

            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"

        End Sub

        ''' <summary>
        ''' Each name must match the schema column exactly. A name the table lacks leaves bridator field
        ''' Nothing without raising an error, so a rename here and in the schema must go together.
        ''' </summary>
        Friend Sub InitVars()
            ' Each assignment is independent, so their order does not matter. Rerunning InitVars
            ' replaces every field with the current column of that name, which is how a clone's
            ' table comes to point at its own columns rather than at the source's.
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcKeyCodFis = MyBase.Columns("KeyCodFis")
            Me.dcCalcolo = MyBase.Columns("Calcolo")
            Me.dcCodAna = MyBase.Columns("CodAna")
            Me.dcDatVarAna = MyBase.Columns("DatVarAna")
            Me.dcOraVarAna = MyBase.Columns("OraVarAna")
            Me.dcDatVarCar = MyBase.Columns("DatVarCar")
            Me.dcOraVarCar = MyBase.Columns("OraVarCar")
            Me.dcCodFis = MyBase.Columns("CodFis")
            Me.dcDenCogn = MyBase.Columns("DenCogn")
            Me.dcNome = MyBase.Columns("Nome")
            Me.dcSocFid = MyBase.Columns("SocFid")
            Me.dcDatNas = MyBase.Columns("DatNas")
            Me.dcSesso = MyBase.Columns("Sesso")
            Me.dcCodComNas = MyBase.Columns("CodComNas")
            Me.dcComNas = MyBase.Columns("ComNas")
            Me.dcProNas = MyBase.Columns("ProNas")
            Me.dcPref = MyBase.Columns("Pref")
            Me.dcTel = MyBase.Columns("Tel")
            Me.dcCodComRes = MyBase.Columns("CodComRes")
            Me.dcComRes = MyBase.Columns("ComRes")
            Me.dcProRes = MyBase.Columns("ProRes")
            Me.dcCapRes = MyBase.Columns("CapRes")
            Me.dcIndRes = MyBase.Columns("IndRes")
            Me.dcPartUtili = MyBase.Columns("PartUtili")
            Me.dcPartPerd = MyBase.Columns("PartPerd")
            Me.dcPerdIll = MyBase.Columns("PerdIll")
            Me.dcPerdNoCompIll = MyBase.Columns("PerdNoCompIll")
            Me.dcS_PatrNetto = MyBase.Columns("S_PatrNetto")
            Me.dcS_Perdita = MyBase.Columns("S_Perdita")
            Me.dcS_ReddMin = MyBase.Columns("S_ReddMin")
            Me.dcS_ReddImp = MyBase.Columns("S_ReddImp")
            Me.dcS_EccSoci = MyBase.Columns("S_EccSoci")
            Me.dcS_RitAcc = MyBase.Columns("S_RitAcc")
            Me.dcS_RedEst = MyBase.Columns("S_RedEst")
            Me.dcS_ImpPagEst = MyBase.Columns("S_ImpPagEst")
            Me.dcS_AccVers = MyBase.Columns("S_AccVers")
            Me.dcS_AccCed = MyBase.Columns("S_AccCed")
            Me.dcS_CreImpFondi = MyBase.Columns("S_CreImpFondi")
            Me.dcS_CreImpImpEst = MyBase.Columns("S_CreImpImpEst")
            Me.dcS_AltCreImp = MyBase.Columns("S_AltCreImp")
            Me.dcS_RedCFC_S = MyBase.Columns("S_RedCFC_S")
            Me.dcS_SalFinCFC_S = MyBase.Columns("S_SalFinCFC_S")
            Me.dcS_ImpPagEst_S = MyBase.Columns("S_ImpPagEst_S")
            Me.dcS_ImpEstPrec_S = MyBase.Columns("S_ImpEstPrec_S")
            Me.dcS_UtDistr_S = MyBase.Columns("S_UtDistr_S")
            Me.dcS_ImpUtDistr_S = MyBase.Columns("S_ImpUtDistr_S")
            Me.dcS_OnDetr = MyBase.Columns("S_OnDetr")
            Me.dcS_RispEne = MyBase.Columns("S_RispEne")
            Me.dcS_ZoneSis = MyBase.Columns("S_ZoneSis")
            Me.dcS_Noleggio = MyBase.Columns("S_Noleggio")
            Me.dcS_CredImpRU = MyBase.Columns("S_CredImpRU")
            Me.dcS_ImpAnt = MyBase.Columns("S_ImpAnt")
            Me.dcS_ImpDiff = MyBase.Columns("S_ImpDiff")
            Me.dcS_ReddRid = MyBase.Columns("S_ReddRid")
            Me.dcS_PerdRid = MyBase.Columns("S_PerdRid")
            Me.dcS_Aiuto = MyBase.Columns("S_Aiuto")
            Me.dcQ_PatrNetto = MyBase.Columns("Q_PatrNetto")
            Me.dcQ_Perdita = MyBase.Columns("Q_Perdita")
            Me.dcQ_ReddMin = MyBase.Columns("Q_ReddMin")
            Me.dcQ_PerdNoComp = MyBase.Columns("Q_PerdNoComp")
            Me.dcQ_ReddImp = MyBase.Columns("Q_ReddImp")
            Me.dcQ_EccSoci = MyBase.Columns("Q_EccSoci")
            Me.dcQ_RitAcc = MyBase.Columns("Q_RitAcc")
            Me.dcQ_RedEst = MyBase.Columns("Q_RedEst")
            Me.dcQ_ImpPagEst = MyBase.Columns("Q_ImpPagEst")
            Me.dcQ_AccVers = MyBase.Columns("Q_AccVers")
            Me.dcQ_AccCed = MyBase.Columns("Q_AccCed")
            Me.dcQ_CreImpFondi = MyBase.Columns("Q_CreImpFondi")
            Me.dcQ_CreImpImpEst = MyBase.Columns("Q_CreImpImpEst")
            Me.dcQ_AltCreImp = MyBase.Columns("Q_AltCreImp")
            Me.dcQ_RedCFC_S = MyBase.Columns("Q_RedCFC_S")
            Me.dcQ_SalFinCFC_S = MyBase.Columns("Q_SalFinCFC_S")
            Me.dcQ_ImpPagEst_S = MyBase.Columns("Q_ImpPagEst_S")
            Me.dcQ_ImpEstPrec_S = MyBase.Columns("Q_ImpEstPrec_S")
            Me.dcQ_UtDistr_S = MyBase.Columns("Q_UtDistr_S")
            Me.dcQ_ImpUtDistr_S = MyBase.Columns("Q_ImpUtDistr_S")
            Me.dcQ_OnDetr = MyBase.Columns("Q_OnDetr")
            Me.dcQ_RispEne = MyBase.Columns("Q_RispEne")
            Me.dcQ_ZoneSis = MyBase.Columns("Q_ZoneSis")
            Me.dcQ_Noleggio = MyBase.Columns("Q_Noleggio")
            Me.dcQ_CredImpRU = MyBase.Columns("Q_CredImpRU")
            Me.dcPerdRidPatr = MyBase.Columns("PerdRidPatr")
            Me.dcDisall = MyBase.Columns("Disall")
            Me.dcQ_ImpAnt = MyBase.Columns("Q_ImpAnt")
            Me.dcQ_ImpDiff = MyBase.Columns("Q_ImpDiff")
            Me.dcQ_ReddRid = MyBase.Columns("Q_ReddRid")
            Me.dcQ_PerdRid = MyBase.Columns("Q_PerdRid")
            Me.dcPerdAcc = MyBase.Columns("PerdAcc")
            Me.dcQ_PerdNoCompAcc = MyBase.Columns("Q_PerdNoCompAcc")
            Me.dcQ_Aiuto = MyBase.Columns("Q_Aiuto")
            Me.dcCategIVS = MyBase.Columns("CategIVS")
            Me.dcS_AltCreAbr = MyBase.Columns("S_AltCreAbr")
            Me.dcQ_AltCreAbr = MyBase.Columns("Q_AltCreAbr")
            Me.dcPassCreditiRU = MyBase.Columns("PassCreditiRU")
            Me.dcCreaFro740 = MyBase.Columns("CreaFro740")
            Me.dcS_AceUtil = MyBase.Columns("S_AceUtil")
            Me.dcS_AceUtilRid = MyBase.Columns("S_AceUtilRid")
            Me.dcQ_AceUtil = MyBase.Columns("Q_AceUtil")
            Me.dcQ_AceUtilRid = MyBase.Columns("Q_AceUtilRid")
            Me.dcS_AiutoRid = MyBase.Columns("S_AiutoRid")
            Me.dcQ_AiutoRid = MyBase.Columns("Q_AiutoRid")
            Me.dcS_NoleggioRid = MyBase.Columns("S_NoleggioRid")
            Me.dcQ_NoleggioRid = MyBase.Columns("Q_NoleggioRid")
            Me.dcS_PlusDet = MyBase.Columns("S_PlusDet")
            Me.dcQ_PlusDet = MyBase.Columns("Q_PlusDet")
            Me.dcS_StartUp = MyBase.Columns("S_StartUp")
            Me.dcQ_StartUp = MyBase.Columns("Q_StartUp")
            Me.dcS_StartUpRes = MyBase.Columns("S_StartUpRes")
            Me.dcQ_StartUpRes = MyBase.Columns("Q_StartUpRes")
            Me.dcS_StartUpVocSoc = MyBase.Columns("S_StartUpVocSoc")
            Me.dcQ_StartUpVocSoc = MyBase.Columns("Q_StartUpVocSoc")
            Me.dcS_ErogPartiti = MyBase.Columns("S_ErogPartiti")
            Me.dcQ_ErogPartiti = MyBase.Columns("Q_ErogPartiti")
            Me.dcS_CreRivAtti = MyBase.Columns("S_CreRivAtti")
            Me.dcQ_CreRivAtti = MyBase.Columns("Q_CreRivAtti")
            Me.dcS_StartUpRid = MyBase.Columns("S_StartUpRid")
            Me.dcQ_StartUpRid = MyBase.Columns("Q_StartUpRid")
            Me.dcS_StartUpResRid = MyBase.Columns("S_StartUpResRid")
            Me.dcQ_StartUpResRid = MyBase.Columns("Q_StartUpResRid")
            Me.dcS_PlusDetRid = MyBase.Columns("S_PlusDetRid")
            Me.dcQ_PlusDetRid = MyBase.Columns("Q_PlusDetRid")
            Me.dcS_ReddZFU = MyBase.Columns("S_ReddZFU")
            Me.dcQ_ReddZFU = MyBase.Columns("Q_ReddZFU")
            Me.dcS_VeicEle = MyBase.Columns("S_VeicEle")
            Me.dcQ_VeicEle = MyBase.Columns("Q_VeicEle")
            Me.dcS_CampioneIta = MyBase.Columns("S_CampioneIta")
            Me.dcQ_CampioneIta = MyBase.Columns("Q_CampioneIta")
            Me.dcS_ZES = MyBase.Columns("S_ZES")
            Me.dcQ_ZES = MyBase.Columns("Q_ZES")
            Me.dcS_RecImpSos = MyBase.Columns("S_RecImpSos")
            Me.dcQ_RecImpSos = MyBase.Columns("Q_RecImpSos")
            Me.dcS_ElimBarr = MyBase.Columns("S_ElimBarr")
            Me.dcQ_ElimBarr = MyBase.Columns("Q_ElimBarr")
            Me.dcRagSoc = MyBase.Columns("RagSoc")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
            Me.dcS_RecACEInn = MyBase.Columns("S_RecACEInn")
            Me.dcQ_RecACEInn = MyBase.Columns("Q_RecACEInn")
            ' A column added to the schema needs both a field above and a binding in this method;
            ' otherwise its field stays Nothing.
            Me.dcTelefono = MyBase.Columns("Telefono")
        End Sub

    End Class

End Class
