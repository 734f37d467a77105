'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.Diagnostics.DebuggerStepThrough()>  _
Partial Public Class dsAnagrafica760
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Private dt760_001 As _760_001DataTable
    
    Private dt760_088 As _760_088DataTable
    
    Private dt760_100 As _760_100DataTable
    
    Private drl760_001760_088 As Global.System.Data.DataRelation
    
    Private drl760_001760_100 As Global.System.Data.DataRelation
    
    Public Sub New()
        MyBase.New
        Me.InitClass
    End Sub
    
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Not (strSchema) Is Nothing) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("760_001")) Is Nothing) Then
                Me.Tables.Add(New _760_001DataTable(ds.Tables("760_001")))
            End If
            If (Not (ds.Tables("760_088")) Is Nothing) Then
                Me.Tables.Add(New _760_088DataTable(ds.Tables("760_088")))
            End If
            If (Not (ds.Tables("760_100")) Is Nothing) Then
                Me.Tables.Add(New _760_100DataTable(ds.Tables("760_100")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.InitClass
        End If
        Me.GetSerializationData(info, context)
    End Sub
    
    Friend Sub InitVars()
        Me.dt760_001 = CType(Me.Tables("760_001"),_760_001DataTable)
        If (Not (Me.dt760_001) Is Nothing) Then
            Me.dt760_001.InitVars
        End If
        Me.dt760_088 = CType(Me.Tables("760_088"),_760_088DataTable)
        If (Not (Me.dt760_088) Is Nothing) Then
            Me.dt760_088.InitVars
        End If
        Me.dt760_100 = CType(Me.Tables("760_100"),_760_100DataTable)
        If (Not (Me.dt760_100) Is Nothing) Then
            Me.dt760_100.InitVars
        End If
        Me.drl760_001760_088 = Me.Relations("760_001760_088")
        Me.drl760_001760_100 = Me.Relations("760_001760_100")
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "dsAnagrafica760"
        Me.EnforceConstraints = true
        Me.dt760_001 = New _760_001DataTable
        Me.Tables.Add(Me.dt760_001)
        Me.dt760_088 = New _760_088DataTable
        Me.Tables.Add(Me.dt760_088)
        Me.dt760_100 = New _760_100DataTable
        Me.Tables.Add(Me.dt760_100)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("760_001760_088", New Global.System.Data.DataColumn() {Me._760_001.KeyDicColumn, Me._760_001.Sys_NumArcColumn}, New Global.System.Data.DataColumn() {Me._760_088.ChiavePadreColumn, Me._760_088.Sys_NumArcColumn})
        Me._760_088.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.drl760_001760_088 = New Global.System.Data.DataRelation("760_001760_088", New Global.System.Data.DataColumn() {Me._760_001.KeyDicColumn, Me._760_001.Sys_NumArcColumn}, New Global.System.Data.DataColumn() {Me._760_088.ChiavePadreColumn, Me._760_088.Sys_NumArcColumn})
        Me.Relations.Add(Me.drl760_001760_088)
        fkc = New Global.System.Data.ForeignKeyConstraint("760_001760_100", New Global.System.Data.DataColumn() {Me._760_001.KeyDicColumn, Me._760_001.Sys_NumArcColumn}, New Global.System.Data.DataColumn() {Me._760_100.ChiavePadreColumn, Me._760_100.Sys_NumArcColumn})
        Me._760_100.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.drl760_001760_100 = New Global.System.Data.DataRelation("760_001760_100", New Global.System.Data.DataColumn() {Me._760_001.KeyDicColumn, Me._760_001.Sys_NumArcColumn}, New Global.System.Data.DataColumn() {Me._760_100.ChiavePadreColumn, Me._760_100.Sys_NumArcColumn})
        Me.Relations.Add(Me.drl760_001760_100)
    End Sub
    
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    Public Function GetTabellaByType(ByVal objtype As System.Type) As Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        With Me
            Dim dt As Global.System.Data.DataTable
            Dim ColDt As Global.System.Data.DataTableCollection = .Tables
            For Each dt In ColDt
                If Object.Equals(dt.GetType(), objtype) Then
                    Return CType(dt, Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase)
                End If
            Next
        End With
        Return Nothing
    End Function
    
    Public ReadOnly Property _760_001() As _760_001DataTable
        Get
            Return Me.dt760_001
        End Get
    End Property
    
    Public ReadOnly Property _760_088() As _760_088DataTable
        Get
            Return Me.dt760_088
        End Get
    End Property
    
    Public ReadOnly Property _760_100() As _760_100DataTable
        Get
            Return Me.dt760_100
        End Get
    End Property
    
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsAnagrafica760 = CType(MyBase.Clone,dsAnagrafica760)
        cln.InitVars
        Return cln
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _760_001DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Global.System.Collections.IEnumerable
        
        Private dcFLAG As Global.System.Data.DataColumn
        
        Private dcDatVar As Global.System.Data.DataColumn
        
        Private dcOraVar As Global.System.Data.DataColumn
        
        Private dcFlagEdit As Global.System.Data.DataColumn
        
        Private dcKeyDic As Global.System.Data.DataColumn
        
        Private dcKeyRagSoc As Global.System.Data.DataColumn
        
        Private dcKeyCodFis As Global.System.Data.DataColumn
        
        Private dcSubIns As Global.System.Data.DataColumn
        
        Private dcC_CodReg As Global.System.Data.DataColumn
        
        Private dcC_CodPro As Global.System.Data.DataColumn
        
        Private dcC_CodCom As Global.System.Data.DataColumn
        
        Private dcC_CodZon As Global.System.Data.DataColumn
        
        Private dcKEYCAF As Global.System.Data.DataColumn
        
        Private dcSocEnte As Global.System.Data.DataColumn
        
        Private dcSocEnteSav As Global.System.Data.DataColumn
        
        Private dcEntiPubblici As Global.System.Data.DataColumn
        
        Private dcPrgForn As Global.System.Data.DataColumn
        
        Private dcScaForn As Global.System.Data.DataColumn
        
        Private dcCodAnag As Global.System.Data.DataColumn
        
        Private dcKEYCAF_CNM As Global.System.Data.DataColumn
        
        Private dcPrgForn_CNM As Global.System.Data.DataColumn
        
        Private dcScaForn_CNM As Global.System.Data.DataColumn
        
        Private dcTipoDich As Global.System.Data.DataColumn
        
        Private dcTipoDich_CNM As Global.System.Data.DataColumn
        
        Private dcStato As Global.System.Data.DataColumn
        
        Private dcTipoDich_IRAP As Global.System.Data.DataColumn
        
        Private dcKEYCAF_IRAP As Global.System.Data.DataColumn
        
        Private dcPrgForn_IRAP As Global.System.Data.DataColumn
        
        Private dcPrgTipoDichRed As Global.System.Data.DataColumn
        
        Private dcReddIrap As Global.System.Data.DataColumn
        
        Private dcPrgTipoDichIrap As Global.System.Data.DataColumn
        
        Private dcTipoDichSemp770 As Global.System.Data.DataColumn
        
        Private dcCorrIntParz770 As Global.System.Data.DataColumn
        
        Private dcIniPer As Global.System.Data.DataColumn
        
        Private dcFinPer As Global.System.Data.DataColumn
        
        Private dcSimulazione As Global.System.Data.DataColumn
        
        Private dcPrgTipoDichCNM As Global.System.Data.DataColumn
        
        Private dcStatoTelDich As Global.System.Data.DataColumn
        
        Private dcStatoTelDichIrap As Global.System.Data.DataColumn
        
        Private dcStatoTelDichCNM As Global.System.Data.DataColumn
        
        Private dcCodFis As Global.System.Data.DataColumn
        
        Private dcParIva As Global.System.Data.DataColumn
        
        Private dcDatAppBil As Global.System.Data.DataColumn
        
        Private dcDatTermine As Global.System.Data.DataColumn
        
        Private dcTelefonoS As Global.System.Data.DataColumn
        
        Private dcFax As Global.System.Data.DataColumn
        
        Private dcDenom1 As Global.System.Data.DataColumn
        
        Private dcDenom2 As Global.System.Data.DataColumn
        
        Private dcEMail As Global.System.Data.DataColumn
        
        Private dcCodComLeg As Global.System.Data.DataColumn
        
        Private dcComLeg As Global.System.Data.DataColumn
        
        Private dcProLeg As Global.System.Data.DataColumn
        
        Private dcIndLeg As Global.System.Data.DataColumn
        
        Private dcCapLeg As Global.System.Data.DataColumn
        
        Private dcCodComFis As Global.System.Data.DataColumn
        
        Private dcComFis As Global.System.Data.DataColumn
        
        Private dcProFis As Global.System.Data.DataColumn
        
        Private dcIndFis As Global.System.Data.DataColumn
        
        Private dcCapFis As Global.System.Data.DataColumn
        
        Private dcCodReg_Irap As Global.System.Data.DataColumn
        
        Private dcNatura As Global.System.Data.DataColumn
        
        Private dcSituaz As Global.System.Data.DataColumn
        
        Private dcSituazCM As Global.System.Data.DataColumn
        
        Private dcFisFus As Global.System.Data.DataColumn
        
        Private dcEventiEcc As Global.System.Data.DataColumn
        
        Private dcEnteAss As Global.System.Data.DataColumn
        
        Private dcGrandiContr As Global.System.Data.DataColumn
        
        Private dcCanoneRAI As Global.System.Data.DataColumn
        
        Private dcOnlus As Global.System.Data.DataColumn
        
        Private dcCodSetAtt As Global.System.Data.DataColumn
        
        Private dcCodAnaR As Global.System.Data.DataColumn
        
        Private dcDatVarCarR As Global.System.Data.DataColumn
        
        Private dcOraVarCarR As Global.System.Data.DataColumn
        
        Private dcDatVarAnaR As Global.System.Data.DataColumn
        
        Private dcOraVarAnaR As Global.System.Data.DataColumn
        
        Private dcDatCarOldR As Global.System.Data.DataColumn
        
        Private dcCodFisR As Global.System.Data.DataColumn
        
        Private dcCodAnaSocR As Global.System.Data.DataColumn
        
        Private dcCodFisSocDic_IRAP As Global.System.Data.DataColumn
        
        Private dcCognomeR As Global.System.Data.DataColumn
        
        Private dcNomeR As Global.System.Data.DataColumn
        
        Private dcSessoR As Global.System.Data.DataColumn
        
        Private dcDatNasR As Global.System.Data.DataColumn
        
        Private dcCodComNasR As Global.System.Data.DataColumn
        
        Private dcComNasR As Global.System.Data.DataColumn
        
        Private dcProNasR As Global.System.Data.DataColumn
        
        Private dcCodCarR As Global.System.Data.DataColumn
        
        Private dcDatCarR As Global.System.Data.DataColumn
        
        Private dcTelefonoR As Global.System.Data.DataColumn
        
        Private dcRifConv As Global.System.Data.DataColumn
        
        Private dcNonInviareMail As Global.System.Data.DataColumn
        
        Private dcMailInviataSoc As Global.System.Data.DataColumn
        
        Private dcMailInviataEnti As Global.System.Data.DataColumn
        
        Private dcMailInviataImpTel As Global.System.Data.DataColumn
        
        Private dcNonInviareMailCNM As Global.System.Data.DataColumn
        
        Private dcMailInviataCNM As Global.System.Data.DataColumn
        
        Private dcMailInvImpTelCNM As Global.System.Data.DataColumn
        
        Private dcCodAnaInc As Global.System.Data.DataColumn
        
        Private dcDatVarCarInc As Global.System.Data.DataColumn
        
        Private dcOraVarCarInc As Global.System.Data.DataColumn
        
        Private dcDatVarAnaInc As Global.System.Data.DataColumn
        
        Private dcOraVarAnaInc As Global.System.Data.DataColumn
        
        Private dcCodFisInc As Global.System.Data.DataColumn
        
        Private dcCognomeInc As Global.System.Data.DataColumn
        
        Private dcNomeInc As Global.System.Data.DataColumn
        
        Private dcSessoInc As Global.System.Data.DataColumn
        
        Private dcDatNasInc As Global.System.Data.DataColumn
        
        Private dcCodComNasInc As Global.System.Data.DataColumn
        
        Private dcComNasInc As Global.System.Data.DataColumn
        
        Private dcProNasInc As Global.System.Data.DataColumn
        
        Private dcTipoSoggInc As Global.System.Data.DataColumn
        
        Private dcCodComResInc As Global.System.Data.DataColumn
        
        Private dcComResInc As Global.System.Data.DataColumn
        
        Private dcProResInc As Global.System.Data.DataColumn
        
        Private dcIndResInc As Global.System.Data.DataColumn
        
        Private dcCapResInc As Global.System.Data.DataColumn
        
        Private dcTelefonoInc As Global.System.Data.DataColumn
        
        Private dcCodAnaInc2 As Global.System.Data.DataColumn
        
        Private dcDatVarCarInc2 As Global.System.Data.DataColumn
        
        Private dcOraVarCarInc2 As Global.System.Data.DataColumn
        
        Private dcDatVarAnaInc2 As Global.System.Data.DataColumn
        
        Private dcOraVarAnaInc2 As Global.System.Data.DataColumn
        
        Private dcCodFisInc2 As Global.System.Data.DataColumn
        
        Private dcCognomeInc2 As Global.System.Data.DataColumn
        
        Private dcNomeInc2 As Global.System.Data.DataColumn
        
        Private dcSessoInc2 As Global.System.Data.DataColumn
        
        Private dcDatNasInc2 As Global.System.Data.DataColumn
        
        Private dcCodComNasInc2 As Global.System.Data.DataColumn
        
        Private dcComNasInc2 As Global.System.Data.DataColumn
        
        Private dcProNasInc2 As Global.System.Data.DataColumn
        
        Private dcTipoSoggInc2 As Global.System.Data.DataColumn
        
        Private dcCodComResInc2 As Global.System.Data.DataColumn
        
        Private dcComResInc2 As Global.System.Data.DataColumn
        
        Private dcProResInc2 As Global.System.Data.DataColumn
        
        Private dcIndResInc2 As Global.System.Data.DataColumn
        
        Private dcCapResInc2 As Global.System.Data.DataColumn
        
        Private dcTelefonoInc2 As Global.System.Data.DataColumn
        
        Private dcCodAnaInc3 As Global.System.Data.DataColumn
        
        Private dcDatVarCarInc3 As Global.System.Data.DataColumn
        
        Private dcOraVarCarInc3 As Global.System.Data.DataColumn
        
        Private dcDatVarAnaInc3 As Global.System.Data.DataColumn
        
        Private dcOraVarAnaInc3 As Global.System.Data.DataColumn
        
        Private dcCodFisInc3 As Global.System.Data.DataColumn
        
        Private dcCognomeInc3 As Global.System.Data.DataColumn
        
        Private dcNomeInc3 As Global.System.Data.DataColumn
        
        Private dcSessoInc3 As Global.System.Data.DataColumn
        
        Private dcDatNasInc3 As Global.System.Data.DataColumn
        
        Private dcCodComNasInc3 As Global.System.Data.DataColumn
        
        Private dcComNasInc3 As Global.System.Data.DataColumn
        
        Private dcProNasInc3 As Global.System.Data.DataColumn
        
        Private dcTipoSoggInc3 As Global.System.Data.DataColumn
        
        Private dcCodComResInc3 As Global.System.Data.DataColumn
        
        Private dcComResInc3 As Global.System.Data.DataColumn
        
        Private dcProResInc3 As Global.System.Data.DataColumn
        
        Private dcIndResInc3 As Global.System.Data.DataColumn
        
        Private dcCapResInc3 As Global.System.Data.DataColumn
        
        Private dcTelefonoInc3 As Global.System.Data.DataColumn
        
        Private dcCodAnaInc4 As Global.System.Data.DataColumn
        
        Private dcDatVarCarInc4 As Global.System.Data.DataColumn
        
        Private dcOraVarCarInc4 As Global.System.Data.DataColumn
        
        Private dcDatVarAnaInc4 As Global.System.Data.DataColumn
        
        Private dcOraVarAnaInc4 As Global.System.Data.DataColumn
        
        Private dcCodFisInc4 As Global.System.Data.DataColumn
        
        Private dcCognomeInc4 As Global.System.Data.DataColumn
        
        Private dcNomeInc4 As Global.System.Data.DataColumn
        
        Private dcSessoInc4 As Global.System.Data.DataColumn
        
        Private dcDatNasInc4 As Global.System.Data.DataColumn
        
        Private dcCodComNasInc4 As Global.System.Data.DataColumn
        
        Private dcComNasInc4 As Global.System.Data.DataColumn
        
        Private dcProNasInc4 As Global.System.Data.DataColumn
        
        Private dcTipoSoggInc4 As Global.System.Data.DataColumn
        
        Private dcCodComResInc4 As Global.System.Data.DataColumn
        
        Private dcComResInc4 As Global.System.Data.DataColumn
        
        Private dcProResInc4 As Global.System.Data.DataColumn
        
        Private dcIndResInc4 As Global.System.Data.DataColumn
        
        Private dcCapResInc4 As Global.System.Data.DataColumn
        
        Private dcTelefonoInc4 As Global.System.Data.DataColumn
        
        Private dcCodAnaInc5 As Global.System.Data.DataColumn
        
        Private dcDatVarCarInc5 As Global.System.Data.DataColumn
        
        Private dcOraVarCarInc5 As Global.System.Data.DataColumn
        
        Private dcDatVarAnaInc5 As Global.System.Data.DataColumn
        
        Private dcOraVarAnaInc5 As Global.System.Data.DataColumn
        
        Private dcCodFisInc5 As Global.System.Data.DataColumn
        
        Private dcCognomeInc5 As Global.System.Data.DataColumn
        
        Private dcNomeInc5 As Global.System.Data.DataColumn
        
        Private dcSessoInc5 As Global.System.Data.DataColumn
        
        Private dcDatNasInc5 As Global.System.Data.DataColumn
        
        Private dcCodComNasInc5 As Global.System.Data.DataColumn
        
        Private dcComNasInc5 As Global.System.Data.DataColumn
        
        Private dcProNasInc5 As Global.System.Data.DataColumn
        
        Private dcTipoSoggInc5 As Global.System.Data.DataColumn
        
        Private dcCodComResInc5 As Global.System.Data.DataColumn
        
        Private dcComResInc5 As Global.System.Data.DataColumn
        
        Private dcProResInc5 As Global.System.Data.DataColumn
        
        Private dcIndResInc5 As Global.System.Data.DataColumn
        
        Private dcCapResInc5 As Global.System.Data.DataColumn
        
        Private dcTelefonoInc5 As Global.System.Data.DataColumn
        
        Private dcScaForn_IRAP As Global.System.Data.DataColumn
        
        Private dcDatIniProc_IRAP As Global.System.Data.DataColumn
        
        Private dcDatFinProc_IRAP As Global.System.Data.DataColumn
        
        Private dcNoTerm_IRAP As Global.System.Data.DataColumn
        
        Private dcMailInviataIrap As Global.System.Data.DataColumn
        
        Private dcMailImpTelIrap As Global.System.Data.DataColumn
        
        Private dcMailInviataRiepSC As Global.System.Data.DataColumn
        
        Private dcMailInviataRiepENC As Global.System.Data.DataColumn
        
        Private dcMailInviataRiepCNM As Global.System.Data.DataColumn
        
        Private dcMailInviataVerSC As Global.System.Data.DataColumn
        
        Private dcMailInviataVerENC As Global.System.Data.DataColumn
        
        Private dcRegione As Global.System.Data.DataColumn
        
        Private dcMailInviataSaldoIAcc As Global.System.Data.DataColumn
        
        Private dcMailInviataIIAcc As Global.System.Data.DataColumn
        
        Private dcMailInviataCirc As Global.System.Data.DataColumn
        
        Private dcMailInviataVers As Global.System.Data.DataColumn
        
        Private dcMailInvVersamenti As Global.System.Data.DataColumn
        
        Private dcForzaDati As Global.System.Data.DataColumn
        
        Private dcStpDatCarR As Global.System.Data.DataColumn
        
        Private dcCollImmobiliDis As Global.System.Data.DataColumn
        
        Private dcVariazioneCodFis As Global.System.Data.DataColumn
        
        Private dcStatoPost As Global.System.Data.DataColumn
        
        Private dcS_OldIC As Global.System.Data.DataColumn
        
        Private dcS_OldF As Global.System.Data.DataColumn
        
        Private dcS_OldI As Global.System.Data.DataColumn
        
        Private dcS_OldK As Global.System.Data.DataColumn
        
        Private dcS_OldM As Global.System.Data.DataColumn
        
        Private dcS_OldN As Global.System.Data.DataColumn
        
        Private dcS_OldPN As Global.System.Data.DataColumn
        
        Private dcS_OldX As Global.System.Data.DataColumn
        
        Private dcS_OldO As Global.System.Data.DataColumn
        
        Private dcS_OldQ As Global.System.Data.DataColumn
        
        Private dcS_OldU As Global.System.Data.DataColumn
        
        Private dcS_OldComp As Global.System.Data.DataColumn
        
        Private dcS_OldV As Global.System.Data.DataColumn
        
        Private dcS_OldZ As Global.System.Data.DataColumn
        
        Private dcS_OldTer As Global.System.Data.DataColumn
        
        Private dcS_OldFab As Global.System.Data.DataColumn
        
        Private dcS_OldAC As Global.System.Data.DataColumn
        
        Private dcS_OldFC As Global.System.Data.DataColumn
        
        Private dcS_OldEC As Global.System.Data.DataColumn
        
        Private dcS_OldTN As Global.System.Data.DataColumn
        
        Private dcS_OldGN As Global.System.Data.DataColumn
        
        Private dcS_OldGC As Global.System.Data.DataColumn
        
        Private dcS_OldRJ As Global.System.Data.DataColumn
        
        Private dcS_OldCE As Global.System.Data.DataColumn
        
        Private dcS_OldNI As Global.System.Data.DataColumn
        
        Private dcS_OldOS As Global.System.Data.DataColumn
        
        Private dcS_OldS As Global.System.Data.DataColumn
        
        Private dcS_OldSocNoOp As Global.System.Data.DataColumn
        
        Private dcM_OldNF As Global.System.Data.DataColumn
        
        Private dcM_OldNX As Global.System.Data.DataColumn
        
        Private dcM_OldNR As Global.System.Data.DataColumn
        
        Private dcM_OldNE As Global.System.Data.DataColumn
        
        Private dcM_OldNC As Global.System.Data.DataColumn
        
        Private dcM_OldMF As Global.System.Data.DataColumn
        
        Private dcM_OldMX As Global.System.Data.DataColumn
        
        Private dcM_OldMR As Global.System.Data.DataColumn
        
        Private dcM_OldME As Global.System.Data.DataColumn
        
        Private dcM_OldMC As Global.System.Data.DataColumn
        
        Private dcM_OldCC As Global.System.Data.DataColumn
        
        Private dcM_OldCN As Global.System.Data.DataColumn
        
        Private dcM_OldCK As Global.System.Data.DataColumn
        
        Private dcM_OldCS As Global.System.Data.DataColumn
        
        Private dcE_OldIE As Global.System.Data.DataColumn
        
        Private dcE_OldA As Global.System.Data.DataColumn
        
        Private dcE_OldB As Global.System.Data.DataColumn
        
        Private dcE_OldC As Global.System.Data.DataColumn
        
        Private dcE_OldD As Global.System.Data.DataColumn
        
        Private dcE_OldE As Global.System.Data.DataColumn
        
        Private dcE_OldF As Global.System.Data.DataColumn
        
        Private dcE_OldG As Global.System.Data.DataColumn
        
        Private dcE_OldH As Global.System.Data.DataColumn
        
        Private dcE_OldI As Global.System.Data.DataColumn
        
        Private dcE_OldK As Global.System.Data.DataColumn
        
        Private dcE_OldL As Global.System.Data.DataColumn
        
        Private dcE_OldM As Global.System.Data.DataColumn
        
        Private dcE_OldN As Global.System.Data.DataColumn
        
        Private dcE_OldPN As Global.System.Data.DataColumn
        
        Private dcE_OldX As Global.System.Data.DataColumn
        
        Private dcE_OldO As Global.System.Data.DataColumn
        
        Private dcE_OldQ As Global.System.Data.DataColumn
        
        Private dcE_OldZ As Global.System.Data.DataColumn
        
        Private dcE_OldProOneri As Global.System.Data.DataColumn
        
        Private dcE_OldT As Global.System.Data.DataColumn
        
        Private dcE_OldU As Global.System.Data.DataColumn
        
        Private dcE_OldW As Global.System.Data.DataColumn
        
        Private dcE_OldAC As Global.System.Data.DataColumn
        
        Private dcE_OldFC As Global.System.Data.DataColumn
        
        Private dcE_OldEC As Global.System.Data.DataColumn
        
        Private dcE_OldCE As Global.System.Data.DataColumn
        
        Private dcE_OldComp As Global.System.Data.DataColumn
        
        Private dcE_OldSocNoOp As Global.System.Data.DataColumn
        
        Private dcCodFisInt As Global.System.Data.DataColumn
        
        Private dcCognomeInt As Global.System.Data.DataColumn
        
        Private dcNomeInt As Global.System.Data.DataColumn
        
        Private dcFirmaInt As Global.System.Data.DataColumn
        
        Private dcTitoloInt As Global.System.Data.DataColumn
        
        Private dcCodFisInt_CNM As Global.System.Data.DataColumn
        
        Private dcCognomeInt_CNM As Global.System.Data.DataColumn
        
        Private dcNomeInt_CNM As Global.System.Data.DataColumn
        
        Private dcFirmaInt_CNM As Global.System.Data.DataColumn
        
        Private dcTitoloInt_CNM As Global.System.Data.DataColumn
        
        Private dcCodFisInt_IRAP As Global.System.Data.DataColumn
        
        Private dcCognomeInt_IRAP As Global.System.Data.DataColumn
        
        Private dcNomeInt_IRAP As Global.System.Data.DataColumn
        
        Private dcFirmaInt_IRAP As Global.System.Data.DataColumn
        
        Private dcTitoloInt_IRAP As Global.System.Data.DataColumn
        
        Private dcE_OldTR As Global.System.Data.DataColumn
        
        Private dcE_OldAcconti As Global.System.Data.DataColumn
        
        Private dcS_OldTR As Global.System.Data.DataColumn
        
        Private dcS_OldAcconti As Global.System.Data.DataColumn
        
        Private dcModVersEP As Global.System.Data.DataColumn
        
        Private dcVarLeg As Global.System.Data.DataColumn
        
        Private dcVarFis As Global.System.Data.DataColumn
        
        Private dcS_OldI_2 As Global.System.Data.DataColumn
        
        Private dcS_OldO_2 As Global.System.Data.DataColumn
        
        Private dcS_OldV_2 As Global.System.Data.DataColumn
        
        Private dcS_OldOP As Global.System.Data.DataColumn
        
        Private dcS_OldH As Global.System.Data.DataColumn
        
        Private dcS_OldL As Global.System.Data.DataColumn
        
        Private dcS_OldT As Global.System.Data.DataColumn
        
        Private dcS_OldRS As Global.System.Data.DataColumn
        
        Private dcS_OldVO As Global.System.Data.DataColumn
        
        Private dcS_OldDI As Global.System.Data.DataColumn
        
        Private dcAddIRES As Global.System.Data.DataColumn
        
        Private dcImpresaSociale As Global.System.Data.DataColumn
        
        Private dcS_OldDirCam As Global.System.Data.DataColumn
        
        Private dcE_OldDirCam As Global.System.Data.DataColumn
        
        Private dcE_OldOP As Global.System.Data.DataColumn
        
        Private dcE_OldDI As Global.System.Data.DataColumn
        
        Private dcE_OldVO As Global.System.Data.DataColumn
        
        Private dcCodCafCassFisc As Global.System.Data.DataColumn
        
        Private dcStatoOTPImpTelRedd As Global.System.Data.DataColumn
        
        Private dcStatoOTPImpTelIrap As Global.System.Data.DataColumn
        
        Private dcStatoOTPImpTelCNM As Global.System.Data.DataColumn
        
        Private dcSys_NumArc As Global.System.Data.DataColumn
        
        Private dcSys_Identity As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("760_001")
            Me.InitClass
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub
        
    End Class
    
End Class
