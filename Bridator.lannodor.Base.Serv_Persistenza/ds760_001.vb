' A typed DataSet holding one table named "760_001", whose nested typed class declares a long list
' of column fields and fixes the database, year and namespace the table belongs to. Built fresh,
' the DataSet creates that table through InitClass. Deserialized, it rebuilds the structure from
' an XmlSchema string, wraps the table of that name, merges the columns into the wrapper and then
' rebinds the typed field with InitVars. The typed field is the state shared by the property,
' Clone and InitVars, so it must always refer to the table actually held in Tables.
' GetTabellaByType offers lookup by exact runtime type.
Imports System.Runtime.Serialization
Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Serializable(), _
 DebuggerStepThrough()> _
Partial Public Class ds760_001
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the typed table in Tables, set by InitClass or InitVars. It stays
    ''' Nothing when a deserialized schema holds no table named "760_001", and the _760_001 property
    ''' then returns Nothing.
    ''' </summary>
    Private dt760_001 As _760_001DataTable

    ''' <summary>
    ''' A fresh instance gets its name, constraint setting and single typed table from InitClass.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me.InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. When the stream carries an XmlSchema entry, the schema is
    ''' rebuilt into a scratch DataSet and bridator table is wrapped in the typed class. Otherwise
    ''' the default table from InitClass is used. Either way, row data is read afterwards by
    ''' GetSerializationData.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' CStr leaves a Nothing value as Nothing, so the test below picks the branch from whether
        ' a schema string came back at all.
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))
        If (Not (strSchema) Is Nothing) Then
            Dim ds As DataSet = New DataSet()
            ' ReadXmlSchema loads only tables and columns into the scratch DataSet, so ds holds no
            ' rows that the Merge below could copy.
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            ' If the schema names no "760_001" table, no typed wrapper is added and the typed
            ' field ends up Nothing after InitVars.
            If (Not (ds.Tables("760_001")) Is Nothing) Then
                ' The wrapper copies only the table name; the scratch table stays in ds, because a
                ' DataTable can belong to only one DataSet at a time.
                Me.Tables.Add(New _760_001DataTable(ds.Tables("760_001")))
            End If
            Me.DataSetName = ds.DataSetName
            ' The constraint setting is copied from the schema rather than forced to True as
            ' InitClass does.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' With MissingSchemaAction.Add, Merge copies the column definitions from the scratch
            ' table into the empty typed table of the same name. Any other tables in the schema
            ' are added as plain DataTables.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' This must run after the Merge. Only then does the typed field point at the table
            ' now in Tables, with bridator columns in place.
            Me.InitVars()
        Else
            ' With no schema string, the layout is the same as a freshly built instance.
            Me.InitClass()
        End If
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Re-reads the typed field by table name after Tables has changed under it, as after
    ''' deserialization or Clone. CType only succeeds when the table of that name is the typed class
    ''' or absent; a plain DataTable with that name would throw InvalidCastException.
    ''' </summary>
    Friend Sub InitVars()
        Me.dt760_001 = CType(Me.Tables("760_001"), _760_001DataTable)
        If (Not (Me.dt760_001) Is Nothing) Then
            ' The table's own InitVars is called only when the table exists, so a missing table
            ' leaves the field Nothing without raising an error.
            Me.dt760_001.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Gives a new instance its fixed DataSet name, turns constraint checking on and adds one typed
    ''' table built by its default constructor. The table is added to Tables and stored in the field
    ''' at the same time, so the two agree from the start.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_001"
        Me.EnforceConstraints = True
        Me.dt760_001 = New _760_001DataTable()
        Me.Tables.Add(Me.dt760_001)
    End Sub

    ''' <summary>
    ''' Returning False keeps the Tables collection from being written out as a separate property;
    ''' the table is rebuilt by InitClass or from the serialized schema instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Relations are likewise not written out as a separate property.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Matches the exact runtime type, not subclasses. GetType(_760_001DataTable) returns the typed
    ''' table, while GetType(DataTableBase) returns Nothing because no table's runtime type is the
    ''' base class itself.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        For Each t As DataTable In Me.Tables
            ' The loop stops at the first table whose type matches; later tables of the same type
            ' are never returned.
            If Object.Equals(t.GetType(), objtype) Then
                Return t
            End If
        Next
        ' Nothing means no table in Tables has exactly that type.
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached field rather than looking the table up by name, so the value is only as
    ''' current as the last InitClass or InitVars.
    ''' </summary>
    Public ReadOnly Property _760_001() As _760_001DataTable
        Get
            Return Me.dt760_001
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        ' The base Clone copies the structure into a new ds760_001 but gives no guarantee about
        ' the clone's typed field.
        Dim cln As ds760_001 = CType(MyBase.Clone, ds760_001)
        ' Rebinds the clone's field to the table in the clone's own Tables, so the _760_001
        ' property on the copy never returns the original's table.
        cln.InitVars()
        Return cln
    End Function

    <DebuggerStepThrough()> _
    Partial Public Class _760_001DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each dc field refers to one DataColumn of this table. With the constructor that takes a
        ''' DataTable, the columns arrive later through the DataSet Merge.
        ''' </summary>
        Private dcFLAG As DataColumn

        Private dcDatVar As DataColumn

        Private dcOraVar As DataColumn

        Private dcFlagEdit As DataColumn

        Private dcKeyDic As DataColumn

        Private dcKeyRagSoc As DataColumn

        Private dcKeyCodFis As DataColumn

        Private dcSubIns As DataColumn

        Private dcC_CodReg As DataColumn

        Private dcC_CodPro As DataColumn

        Private dcC_CodCom As DataColumn

        Private dcC_CodZon As DataColumn

        Private dcKEYCAF As DataColumn

        Private dcSocEnte As DataColumn

        Private dcSocEnteSav As DataColumn

        Private dcEntiPubblici As DataColumn

        Private dcPrgForn As DataColumn

        Private dcScaForn As DataColumn

        Private dcCodAnag As DataColumn

        Private dcKEYCAF_CNM As DataColumn

        Private dcPrgForn_CNM As DataColumn

        Private dcScaForn_CNM As DataColumn

        Private dcTipoDich As DataColumn

        Private dcTipoDich_CNM As DataColumn

        Private dcStato As DataColumn

        Private dcTipoDich_IRAP As DataColumn

        Private dcKEYCAF_IRAP As DataColumn

        Private dcPrgForn_IRAP As DataColumn

        Private dcPrgTipoDichRed As DataColumn

        Private dcReddIrap As DataColumn

        Private dcPrgTipoDichIrap As DataColumn

        Private dcTipoDichSemp770 As DataColumn

        Private dcCorrIntParz770 As DataColumn

        Private dcIniPer As DataColumn

        Private dcFinPer As DataColumn

        Private dcSimulazione As DataColumn

        Private dcPrgTipoDichCNM As DataColumn

        Private dcStatoTelDich As DataColumn

        Private dcStatoTelDichIrap As DataColumn

        Private dcStatoTelDichCNM As DataColumn

        Private dcCodFis As DataColumn

        Private dcParIva As DataColumn

        Private dcDatAppBil As DataColumn

        Private dcDatTermine As DataColumn

        Private dcTelefonoS As DataColumn

        Private dcFax As DataColumn

        Private dcDenom1 As DataColumn

        Private dcDenom2 As DataColumn

        Private dcEMail As DataColumn

        Private dcCodComLeg As DataColumn

        Private dcComLeg As DataColumn

        Private dcProLeg As DataColumn

        Private dcIndLeg As DataColumn

        Private dcCapLeg As DataColumn

        Private dcCodComFis As DataColumn

        Private dcComFis As DataColumn

        Private dcProFis As DataColumn

        Private dcIndFis As DataColumn

        Private dcCapFis As DataColumn

        Private dcCodReg_Irap As DataColumn

        Private dcNatura As DataColumn

        Private dcSituaz As DataColumn

        Private dcSituazCM As DataColumn

        Private dcFisFus As DataColumn

        Private dcEventiEcc As DataColumn

        Private dcEnteAss As DataColumn

        Private dcGrandiContr As DataColumn

        Private dcCanoneRAI As DataColumn

        Private dcOnlus As DataColumn

        Private dcCodSetAtt As DataColumn

        Private dcCodAnaR As DataColumn

        Private dcDatVarCarR As DataColumn

        Private dcOraVarCarR As DataColumn

        Private dcDatVarAnaR As DataColumn

        Private dcOraVarAnaR As DataColumn

        Private dcDatCarOldR As DataColumn

        Private dcCodFisR As DataColumn

        Private dcCodAnaSocR As DataColumn

        Private dcCodFisSocDic_IRAP As DataColumn

        Private dcCognomeR As DataColumn

        Private dcNomeR As DataColumn

        Private dcSessoR As DataColumn

        Private dcDatNasR As DataColumn

        Private dcCodComNasR As DataColumn

        Private dcComNasR As DataColumn

        Private dcProNasR As DataColumn

        Private dcCodCarR As DataColumn

        Private dcDatCarR As DataColumn

        Private dcTelefonoR As DataColumn

        Private dcRifConv As DataColumn

        Private dcNonInviareMail As DataColumn

        Private dcMailInviataSoc As DataColumn

        Private dcMailInviataEnti As DataColumn

        Private dcMailInviataImpTel As DataColumn

        Private dcNonInviareMailCNM As DataColumn

        Private dcMailInviataCNM As DataColumn

        Private dcMailInvImpTelCNM As DataColumn

        ''' <summary>
        ''' Five parallel blocks follow, Inc and Inc2 through Inc5, each with twenty fields carrying
        ''' the same suffixes in the same order. A column added to one block is not mirrored in the
        ''' others unless it is added to each block by hand.
        ''' </summary>
        Private dcCodAnaInc As DataColumn

        Private dcDatVarCarInc As DataColumn

        Private dcOraVarCarInc As DataColumn

        Private dcDatVarAnaInc As DataColumn

        Private dcOraVarAnaInc As DataColumn

        Private dcCodFisInc As DataColumn

        Private dcCognomeInc As DataColumn

        Private dcNomeInc As DataColumn

        Private dcSessoInc As DataColumn

        Private dcDatNasInc As DataColumn

        Private dcCodComNasInc As DataColumn

        Private dcComNasInc As DataColumn

        Private dcProNasInc As DataColumn

        Private dcTipoSoggInc As DataColumn

        Private dcCodComResInc As DataColumn

        Private dcComResInc As DataColumn

        Private dcProResInc As DataColumn

        Private dcIndResInc As DataColumn

        Private dcCapResInc As DataColumn

        Private dcTelefonoInc As DataColumn

        Private dcCodAnaInc2 As DataColumn

        Private dcDatVarCarInc2 As DataColumn

        Private dcOraVarCarInc2 As DataColumn

        Private dcDatVarAnaInc2 As DataColumn

        Private dcOraVarAnaInc2 As DataColumn

        Private dcCodFisInc2 As DataColumn

        Private dcCognomeInc2 As DataColumn

        Private dcNomeInc2 As DataColumn

        Private dcSessoInc2 As DataColumn

        Private dcDatNasInc2 As DataColumn

        Private dcCodComNasInc2 As DataColumn

        Private dcComNasInc2 As DataColumn

        Private dcProNasInc2 As DataColumn

        Private dcTipoSoggInc2 As DataColumn

        Private dcCodComResInc2 As DataColumn

        Private dcComResInc2 As DataColumn

        Private dcProResInc2 As DataColumn

        Private dcIndResInc2 As DataColumn

        Private dcCapResInc2 As DataColumn

        Private dcTelefonoInc2 As DataColumn

        Private dcCodAnaInc3 As DataColumn

        Private dcDatVarCarInc3 As DataColumn

        Private dcOraVarCarInc3 As DataColumn

        Private dcDatVarAnaInc3 As DataColumn

        Private dcOraVarAnaInc3 As DataColumn

        Private dcCodFisInc3 As DataColumn

        Private dcCognomeInc3 As DataColumn

        Private dcNomeInc3 As DataColumn

        Private dcSessoInc3 As DataColumn

        Private dcDatNasInc3 As DataColumn

        Private dcCodComNasInc3 As DataColumn

        Private dcComNasInc3 As DataColumn

        Private dcProNasInc3 As DataColumn

        Private dcTipoSoggInc3 As DataColumn

        Private dcCodComResInc3 As DataColumn

        Private dcComResInc3 As DataColumn

        Private dcProResInc3 As DataColumn

        Private dcIndResInc3 As DataColumn

        Private dcCapResInc3 As DataColumn

        Private dcTelefonoInc3 As DataColumn

        Private dcCodAnaInc4 As DataColumn

        Private dcDatVarCarInc4 As DataColumn

        Private dcOraVarCarInc4 As DataColumn

        Private dcDatVarAnaInc4 As DataColumn

        Private dcOraVarAnaInc4 As DataColumn

        Private dcCodFisInc4 As DataColumn

        Private dcCognomeInc4 As DataColumn

        Private dcNomeInc4 As DataColumn

        Private dcSessoInc4 As DataColumn

        Private dcDatNasInc4 As DataColumn

        Private dcCodComNasInc4 As DataColumn

        Private dcComNasInc4 As DataColumn

        Private dcProNasInc4 As DataColumn

        Private dcTipoSoggInc4 As DataColumn

        Private dcCodComResInc4 As DataColumn

        Private dcComResInc4 As DataColumn

        Private dcProResInc4 As DataColumn

        Private dcIndResInc4 As DataColumn

        Private dcCapResInc4 As DataColumn

        Private dcTelefonoInc4 As DataColumn

        Private dcCodAnaInc5 As DataColumn

        Private dcDatVarCarInc5 As DataColumn

        Private dcOraVarCarInc5 As DataColumn

        Private dcDatVarAnaInc5 As DataColumn

        Private dcOraVarAnaInc5 As DataColumn

        Private dcCodFisInc5 As DataColumn

        Private dcCognomeInc5 As DataColumn

        Private dcNomeInc5 As DataColumn

        Private dcSessoInc5 As DataColumn

        Private dcDatNasInc5 As DataColumn

        Private dcCodComNasInc5 As DataColumn

        Private dcComNasInc5 As DataColumn

        Private dcProNasInc5 As DataColumn

        Private dcTipoSoggInc5 As DataColumn

        Private dcCodComResInc5 As DataColumn

        Private dcComResInc5 As DataColumn

        Private dcProResInc5 As DataColumn

        Private dcIndResInc5 As DataColumn

        Private dcCapResInc5 As DataColumn

        Private dcTelefonoInc5 As DataColumn

        Private dcScaForn_IRAP As DataColumn

        Private dcDatIniProc_IRAP As DataColumn

        Private dcDatFinProc_IRAP As DataColumn

        Private dcNoTerm_IRAP As DataColumn

        Private dcMailInviataIrap As DataColumn

        Private dcMailImpTelIrap As DataColumn

        Private dcMailInviataRiepSC As DataColumn

        Private dcMailInviataRiepENC As DataColumn

        Private dcMailInviataRiepCNM As DataColumn

        Private dcMailInviataVerSC As DataColumn

        Private dcMailInviataVerENC As DataColumn

        Private dcRegione As DataColumn

        Private dcMailInviataSaldoIAcc As DataColumn

        Private dcMailInviataIIAcc As DataColumn

        Private dcMailInviataCirc As DataColumn

        Private dcMailInviataVers As DataColumn

        Private dcMailInvVersamenti As DataColumn

        Private dcForzaDati As DataColumn

        Private dcStpDatCarR As DataColumn

        Private dcCollImmobiliDis As DataColumn

        Private dcVariazioneCodFis As DataColumn

        Private dcStatoPost As DataColumn

        ''' <summary>
        ''' The S_Old, M_Old and E_Old prefixes group fields. Several suffixes occur under both
        ''' S_Old and E_Old, such as AC, FC, EC, CE, Comp, SocNoOp and, further down, TR, Acconti,
        ''' DirCam, OP, DI and VO.
        ''' </summary>
        Private dcS_OldIC As DataColumn

        Private dcS_OldF As DataColumn

        Private dcS_OldI As DataColumn

        Private dcS_OldK As DataColumn

        Private dcS_OldM As DataColumn

        Private dcS_OldN As DataColumn

        Private dcS_OldPN As DataColumn

        Private dcS_OldX As DataColumn

        Private dcS_OldO As DataColumn

        Private dcS_OldQ As DataColumn

        Private dcS_OldU As DataColumn

        Private dcS_OldComp As DataColumn

        Private dcS_OldV As DataColumn

        Private dcS_OldZ As DataColumn

        Private dcS_OldTer As DataColumn

        Private dcS_OldFab As DataColumn

        Private dcS_OldAC As DataColumn

        Private dcS_OldFC As DataColumn

        Private dcS_OldEC As DataColumn

        Private dcS_OldTN As DataColumn

        Private dcS_OldGN As DataColumn

        Private dcS_OldGC As DataColumn

        Private dcS_OldRJ As DataColumn

        Private dcS_OldCE As DataColumn

        Private dcS_OldNI As DataColumn

        Private dcS_OldOS As DataColumn

        Private dcS_OldS As DataColumn

        Private dcS_OldSocNoOp As DataColumn

        Private dcM_OldNF As DataColumn

        Private dcM_OldNX As DataColumn

        Private dcM_OldNR As DataColumn

        Private dcM_OldNE As DataColumn

        Private dcM_OldNC As DataColumn

        Private dcM_OldMF As DataColumn

        Private dcM_OldMX As DataColumn

        Private dcM_OldMR As DataColumn

        Private dcM_OldME As DataColumn

        Private dcM_OldMC As DataColumn

        Private dcM_OldCC As DataColumn

        Private dcM_OldCN As DataColumn

        Private dcM_OldCK As DataColumn

        Private dcM_OldCS As DataColumn

        Private dcE_OldIE As DataColumn

        Private dcE_OldA As DataColumn

        Private dcE_OldB As DataColumn

        Private dcE_OldC As DataColumn

        Private dcE_OldD As DataColumn

        Private dcE_OldE As DataColumn

        Private dcE_OldF As DataColumn

        Private dcE_OldG As DataColumn

        Private dcE_OldH As DataColumn

        Private dcE_OldI As DataColumn

        Private dcE_OldK As DataColumn

        Private dcE_OldL As DataColumn

        Private dcE_OldM As DataColumn

        Private dcE_OldN As DataColumn

        Private dcE_OldPN As DataColumn

        Private dcE_OldX As DataColumn

        Private dcE_OldO As DataColumn

        Private dcE_OldQ As DataColumn

        Private dcE_OldZ As DataColumn

        Private dcE_OldProOneri As DataColumn

        Private dcE_OldT As DataColumn

        Private dcE_OldU As DataColumn

        Private dcE_OldW As DataColumn

        Private dcE_OldAC As DataColumn

        Private dcE_OldFC As DataColumn

        Private dcE_OldEC As DataColumn

        Private dcE_OldCE As DataColumn

        Private dcE_OldComp As DataColumn

        Private dcE_OldSocNoOp As DataColumn

        ''' <summary>
        ''' Three parallel sets of five fields follow: CodFis, Cognome, Nome, Firma and Titolo with
        ''' the Int suffix, then with Int_CNM and with Int_IRAP.
        ''' </summary>
        Private dcCodFisInt As DataColumn

        Private dcCognomeInt As DataColumn

        Private dcNomeInt As DataColumn

        Private dcFirmaInt As DataColumn

        Private dcTitoloInt As DataColumn

        Private dcCodFisInt_CNM As DataColumn

        Private dcCognomeInt_CNM As DataColumn

        Private dcNomeInt_CNM As DataColumn

        Private dcFirmaInt_CNM As DataColumn

        Private dcTitoloInt_CNM As DataColumn

        Private dcCodFisInt_IRAP As DataColumn

        Private dcCognomeInt_IRAP As DataColumn

        Private dcNomeInt_IRAP As DataColumn

        Private dcFirmaInt_IRAP As DataColumn

        Private dcTitoloInt_IRAP As DataColumn

        Private dcE_OldTR As DataColumn

        Private dcE_OldAcconti As DataColumn

        Private dcS_OldTR As DataColumn

        Private dcS_OldAcconti As DataColumn

        Private dcModVersEP As DataColumn

        Private dcVarLeg As DataColumn

        Private dcVarFis As DataColumn

        Private dcS_OldI_2 As DataColumn

        Private dcS_OldO_2 As DataColumn

        Private dcS_OldV_2 As DataColumn

        Private dcS_OldOP As DataColumn

        Private dcS_OldH As DataColumn

        Private dcS_OldL As DataColumn

        Private dcS_OldT As DataColumn

        Private dcS_OldRS As DataColumn

        Private dcS_OldVO As DataColumn

        Private dcS_OldDI As DataColumn

        Private dcAddIRES As DataColumn

        Private dcImpresaSociale As DataColumn

        Private dcS_OldDirCam As DataColumn

        Private dcE_OldDirCam As DataColumn

        Private dcE_OldOP As DataColumn

        Private dcE_OldDI As DataColumn

        Private dcE_OldVO As DataColumn

        Private dcCodCafCassFisc As DataColumn

        Private dcStatoOTPImpTelRedd As DataColumn

        Private dcStatoOTPImpTelIrap As DataColumn

        Private dcStatoOTPImpTelCNM As DataColumn

        Private dcSys_NumArc As DataColumn

        Private dcSys_Identity As DataColumn

        ''' <summary>
        ''' Default constructor used by InitClass. It builds the columns and fixes the target:
        ''' database "BNSTUDIO-2023", year "2023", namespace "lannodor", update order 0. The year
        ''' appears both in NomeDatabase and in YearForDbUnico, so a change for a new year must
        ''' edit both values here and in the constructor below.
        ''' </summary>
        Friend Sub New()
            ' The table name must equal the "760_001" key that the DataSet uses in InitVars and
            ' during deserialization; any other name would leave the typed field Nothing.
            MyBase.New("760_001")
            ' The columns are built before the target properties are set, so this table is
            ' complete as soon as InitClass adds it.
            Me.InitClass()
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Wraps a table read from a serialized schema. Only bridator TableName is taken here, and
        ''' InitClass is not called, so the columns arrive later through the DataSet Merge. The
        ''' database, year, schema, order and namespace values repeat the default constructor
        ''' and must stay identical to it.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            ' In the DataSet's deserialization path the incoming table is always the one found
            ' under "760_001", so the name here matches the key that InitVars looks up.
            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

    End Class

End Class
