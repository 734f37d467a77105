' Typed DataSet that holds one table, named "760_001", through a nested wrapper class with one
' DataColumn field per column. A new instance builds that table in InitClass. A deserialized
' instance rebuilds the schema from the stored XmlSchema string, registers the typed wrapper under
' the same name, merges the schema in, and only then loads the rows with GetSerializationData. The
' one piece of state the members share is the dt760_001 field. InitClass sets it, and InitVars
' re-reads it by table name after deserialization and after cloning, so the _760_001 property
' follows whatever table currently carries that name. GetTabellaByType offers a second lookup
' route, by the table's runtime type instead of its name.
<Serializable()> _
<System.Diagnostics.DebuggerStepThrough()> _
Partial Public Class dsAnagrafica760Prec
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    ''' <summary>
    ''' Cached reference to the "760_001" table in Tables. It is only valid while it points at the
    ''' same instance the collection holds, so every path that replaces the tables (deserialization,
    ''' Clone) must refresh it through InitVars.
    ''' </summary>
    Private dt760_001 As _760_001DataTable

    ''' <summary>
    ''' Used for a fresh, empty dataset: InitClass names the dataset, turns constraint checking on
    ''' and adds a new, empty typed table.
    ''' </summary>
    Public Sub New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor, building the dataset in the order schema, then tables, then
    ''' rows. The rows can only land in the typed table if that table already exists under the name
    ''' "760_001" before GetSerializationData runs at the end.
    ''' </summary>
    Protected Sub New(info As System.Runtime.Serialization.SerializationInfo, context As System.Runtime.Serialization.StreamingContext)
        ' GetValue throws if the info has no "XmlSchema" entry at all. A stored null value becomes
        ' Nothing through CStr and takes the Else branch.
        Dim schema As String = CStr(info.GetValue("XmlSchema", GetType(String)))
        If Not schema Is Nothing Then
            Dim ds As New DataSet
            ' Only the schema is read into the scratch dataset; it carries tables and columns but
            ' no rows.
            ds.ReadXmlSchema(New Xml.XmlTextReader(New System.IO.StringReader(schema)))
            If Not ds.Tables("760_001") Is Nothing Then
                ' The wrapper gets only the schema table's name. Bridator columns arrive through the
                ' Merge below, which matches tables by name and so fills this typed table instead
                ' of adding a plain one.
                Me.Tables.Add(New _760_001DataTable(ds.Tables("760_001")))
            End If
            ' Name and constraint flag are taken from the stored schema, so a deserialized dataset
            ' keeps the values it was saved with instead of the defaults InitClass would set.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' With MissingSchemaAction.Add, tables and columns present in the scratch dataset but
            ' not here are added. Tables with a matching name, such as "760_001", are merged into
            ' the existing typed table instead of being duplicated. Passing False for
            ' preserveChanges lets incoming values win, though the scratch dataset has no rows to
            ' bring.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Re-reads the cached field from Tables. If the schema had no "760_001" table, the
            ' field ends up Nothing, and so does the _760_001 property.
            InitVars()
        Else
            ' Without a stored schema the dataset falls back to the same empty layout as the
            ' parameterless constructor.
            InitClass()
        End If
        ' Loads the serialized data into the tables now in place. It has to run last, after the
        ' typed table exists and the field is bound.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds dt760_001 to whatever table Tables holds under "760_001". Callers run it after
    ''' anything that may have swapped out the table instances.
    ''' </summary>
    Friend Sub InitVars()
        ' A missing table gives Nothing here. The cast would fail only if a plain DataTable held
        ' the name, which the serialization constructor prevents by adding the typed wrapper
        ' before the merge.
        dt760_001 = CType(Me.Tables("760_001"), _760_001DataTable)
        ' The guard covers the Nothing case above, so the typed table's own InitVars runs only on
        ' a table that is actually present.
        If Not dt760_001 Is Nothing Then
            dt760_001.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Builds the default layout: dataset name, constraint checking on, and one new typed table
    ''' both cached in the field and added to Tables, so the field and the collection start as the
    ''' same instance.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "dsAnagrafica760Prec"
        Me.EnforceConstraints = True
        dt760_001 = New _760_001DataTable()
        Me.Tables.Add(dt760_001)
    End Sub

    ''' <summary>
    ''' Returning False tells the DataSet machinery not to persist the Tables collection as a
    ''' property value. The tables are instead rebuilt by the constructors above.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same as ShouldSerializeTables, for the Relations collection; this dataset defines no
    ''' relations of its own.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Finds a table by its exact runtime type rather than by name. For example,
    ''' GetType(_760_001DataTable) returns the same instance as the _760_001 property, or Nothing if
    ''' no table of that type is present.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim dt As DataTable
        ' Tables are checked in collection order and the first match is returned, so with
        ' duplicates of one type only the earliest is ever reachable.
        For Each dt In Me.Tables
            ' This is an exact equality of Type objects: a table whose class derives from objtype
            ' does not match. objtype should be a DataTableBase type, since a match of any other
            ' type fails the cast below with InvalidCastException.
            If Object.Equals(dt.GetType, objtype) Then
                Return CType(dt, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached field, not a fresh lookup, so it is only current if InitVars ran after
    ''' the last change to Tables.
    ''' </summary>
    Public ReadOnly Property _760_001() As _760_001DataTable
        Get
            Return Me.dt760_001
        End Get
    End Property

    ''' <summary>
    ''' The base Clone gives the copy its own table instances, so the copy's cached field must be
    ''' re-read from its own Tables. Skipping InitVars would leave cln._760_001 not matching the
    ''' table cln actually holds.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As dsAnagrafica760Prec = CType(MyBase.Clone(), dsAnagrafica760Prec)
        cln.InitVars()
        Return cln
    End Function

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _760_001DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Column references of the table, one field per column. Several blocks repeat a fixed
        ''' pattern, for example five parallel groups of twenty-one Inc fields and three groups of
        ''' five Int fields, so a change to one group usually has to be repeated in its twins.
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
        Private dcPrefS As DataColumn
        Private dcTelS As DataColumn
        Private dcPrefFax As DataColumn
        Private dcTelFax As DataColumn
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
        Private dcPrefR As DataColumn
        Private dcTelR As DataColumn
        Private dcRifConv As DataColumn
        Private dcNonInviareMail As DataColumn
        Private dcMailInviataSoc As DataColumn
        Private dcMailInviataEnti As DataColumn
        Private dcMailInviataImpTel As DataColumn
        Private dcNonInviareMailCNM As DataColumn
        Private dcMailInviataCNM As DataColumn
        Private dcMailInvImpTelCNM As DataColumn
        ''' <summary>
        ''' First of the five Inc groups (Inc, Inc2 to Inc5). Each group declares the same
        ''' twenty-one columns in the same order, differing only by the numeric suffix.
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
        Private dcPrefInc As DataColumn
        Private dcTelInc As DataColumn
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
        Private dcPrefInc2 As DataColumn
        Private dcTelInc2 As DataColumn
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
        Private dcPrefInc3 As DataColumn
        Private dcTelInc3 As DataColumn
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
        Private dcPrefInc4 As DataColumn
        Private dcTelInc4 As DataColumn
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
        Private dcPrefInc5 As DataColumn
        Private dcTelInc5 As DataColumn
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
        ''' Three parallel blocks of five columns each: plain, _CNM and _IRAP, each with CodFis,
        ''' Cognome, Nome, Firma and Titolo.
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
        ''' <summary>
        ''' The two Sys_ columns close the column list.
        ''' </summary>
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn

        ''' <summary>
        ''' Builds a new typed table under the fixed name "760_001", then sets its columns up
        ''' through InitClass and fills in the table's settings.
        ''' </summary>
        Friend Sub New()
            ' This literal must stay equal to the name used by the dataset's lookups ("760_001" in
            ' InitVars and in the serialization constructor). Otherwise those lookups return
            ' Nothing and the typed table becomes unreachable by name.
            MyBase.New("760_001")
            InitClass()
            ' These five settings are assigned identically in both constructors, so changing one
            ' here means changing it in the other constructor too.
            Me.NomeDatabase = "BNSTUDIO-2022"
            Me.YearForDbUnico = "2022"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Used by the serialization constructor. It takes only the name of the given table and
        ''' calls no InitClass, so the table starts without the given table's columns or rows; those
        ''' reach it later through the merge and GetSerializationData.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            ' Same values as in the parameterless constructor, so a deserialized table carries the
            ' same settings as a freshly built one.
            Me.NomeDatabase = "BNSTUDIO-2022"
            Me.YearForDbUnico = "2022"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

    End Class

End Class
