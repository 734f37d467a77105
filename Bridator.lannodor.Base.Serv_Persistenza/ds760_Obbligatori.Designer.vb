<Global.System.Serializable(), _
 Global.System.Diagnostics.DebuggerStepThrough()> _
Partial Public Class ds760_Obbligatori
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Private dt760_005 As _760_005DataTable
    Private dt760_027 As _760_027DataTable
    Private dt760_029 As _760_029DataTable
    Private dt760_032 As _760_032DataTable
    Private dt760_034 As _760_034DataTable
    Private dt760_155 As _760_155DataTable

    Public Sub New()
        InitClass()
    End Sub

    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If (strSchema IsNot Nothing) Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (ds.Tables("760_005") IsNot Nothing) Then
                Me.Tables.Add(New _760_005DataTable(ds.Tables("760_005")))
            End If
            If (ds.Tables("760_027") IsNot Nothing) Then
                Me.Tables.Add(New _760_027DataTable(ds.Tables("760_027")))
            End If
            If (ds.Tables("760_029") IsNot Nothing) Then
                Me.Tables.Add(New _760_029DataTable(ds.Tables("760_029")))
            End If
            If (ds.Tables("760_032") IsNot Nothing) Then
                Me.Tables.Add(New _760_032DataTable(ds.Tables("760_032")))
            End If
            If (ds.Tables("760_034") IsNot Nothing) Then
                Me.Tables.Add(New _760_034DataTable(ds.Tables("760_034")))
            End If
            If (ds.Tables("760_155") IsNot Nothing) Then
                Me.Tables.Add(New _760_155DataTable(ds.Tables("760_155")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            InitVars()
        Else
            InitClass()
        End If
        Me.GetSerializationData(info, context)
    End Sub


    Friend Sub InitVars()
        Me.dt760_005 = CType(Me.Tables("760_005"), _760_005DataTable)
        If (Not (Me.dt760_005) Is Nothing) Then
            Me.dt760_005.InitVars()
        End If
        Me.dt760_027 = CType(Me.Tables("760_027"), _760_027DataTable)
        If (Not (Me.dt760_027) Is Nothing) Then
            Me.dt760_027.InitVars()
        End If
        Me.dt760_029 = CType(Me.Tables("760_029"), _760_029DataTable)
        If (Not (Me.dt760_029) Is Nothing) Then
            Me.dt760_029.InitVars()
        End If
        Me.dt760_032 = CType(Me.Tables("760_032"), _760_032DataTable)
        If (Not (Me.dt760_032) Is Nothing) Then
            Me.dt760_032.InitVars()
        End If
        Me.dt760_034 = CType(Me.Tables("760_034"), _760_034DataTable)
        If (Not (Me.dt760_034) Is Nothing) Then
            Me.dt760_034.InitVars()
        End If
        Me.dt760_155 = CType(Me.Tables("760_155"), _760_155DataTable)
        If (Not (Me.dt760_155) Is Nothing) Then
            Me.dt760_155.InitVars()
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "ds760_Obbligatori"
        Me.EnforceConstraints = True
        Me.dt760_005 = New _760_005DataTable()
        Me.Tables.Add(Me.dt760_005)
        Me.dt760_027 = New _760_027DataTable()
        Me.Tables.Add(Me.dt760_027)
        Me.dt760_029 = New _760_029DataTable()
        Me.Tables.Add(Me.dt760_029)
        Me.dt760_032 = New _760_032DataTable()
        Me.Tables.Add(Me.dt760_032)
        Me.dt760_034 = New _760_034DataTable()
        Me.Tables.Add(Me.dt760_034)
        Me.dt760_155 = New _760_155DataTable()
        Me.Tables.Add(Me.dt760_155)
    End Sub

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Public Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        For Each dt As DataTable In Me.Tables
            If Object.Equals(dt.GetType, objtype) Then
                Return CType(dt, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _760_005() As _760_005DataTable
        Get
            Return Me.dt760_005
        End Get
    End Property

    Public ReadOnly Property _760_027() As _760_027DataTable
        Get
            Return Me.dt760_027
        End Get
    End Property

    Public ReadOnly Property _760_029() As _760_029DataTable
        Get
            Return Me.dt760_029
        End Get
    End Property

    Public ReadOnly Property _760_032() As _760_032DataTable
        Get
            Return Me.dt760_032
        End Get
    End Property

    Public ReadOnly Property _760_034() As _760_034DataTable
        Get
            Return Me.dt760_034
        End Get
    End Property

    Public ReadOnly Property _760_155() As _760_155DataTable
        Get
            Return Me.dt760_155
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ds760_Obbligatori = CType(MyBase.Clone, ds760_Obbligatori)
        cln.InitVars()
        Return cln
    End Function

    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _760_005DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Global.System.Collections.IEnumerable

        Private dcFLAG As Global.System.Data.DataColumn
        Private dcDatVar As Global.System.Data.DataColumn
        Private dcOraVar As Global.System.Data.DataColumn
        Private dcFlagEdit As Global.System.Data.DataColumn
        Private dcChiavePadre As Global.System.Data.DataColumn
        Private dcChiaveCustom As Global.System.Data.DataColumn
        Private dcCalc_Perd As Global.System.Data.DataColumn
        Private dcTipoIns As Global.System.Data.DataColumn
        Private dcUtiNoTass As Global.System.Data.DataColumn
        Private dcUtiNoTassPrec As Global.System.Data.DataColumn
        Private dcPerdPrecSIIQ_Lim As Global.System.Data.DataColumn
        Private dcPerdPrecSIIQ_Piena As Global.System.Data.DataColumn
        Private dcPerdPrecMagg_Lim As Global.System.Data.DataColumn
        Private dcPerdPrecMagg_Piena As Global.System.Data.DataColumn
        Private dcPerdPrecBanche_Lim As Global.System.Data.DataColumn
        Private dcPerdPrecBanche_Piena As Global.System.Data.DataColumn
        Private dcPerdLimit_SIIQ As Global.System.Data.DataColumn
        Private dcPerdLimit_Ires As Global.System.Data.DataColumn
        Private dcPerdLimit_Magg As Global.System.Data.DataColumn
        Private dcPerdLimit_AddIres As Global.System.Data.DataColumn
        Private dcPerdLimitB_SIIQ As Global.System.Data.DataColumn
        Private dcPerdLimitB_Ires As Global.System.Data.DataColumn
        Private dcPerdLimitB_Magg As Global.System.Data.DataColumn
        Private dcPerdLimitB_AddIres As Global.System.Data.DataColumn
        Private dcPerdPiena_SIIQ As Global.System.Data.DataColumn
        Private dcPerdPiena_Ires As Global.System.Data.DataColumn
        Private dcPerdPiena_Magg As Global.System.Data.DataColumn
        Private dcPerdPiena_AddIres As Global.System.Data.DataColumn
        Private dcPerdPienaB_SIIQ As Global.System.Data.DataColumn
        Private dcPerdPienaB_Ires As Global.System.Data.DataColumn
        Private dcPerdPienaB_Magg As Global.System.Data.DataColumn
        Private dcPerdPienaB_AddIres As Global.System.Data.DataColumn
        Private dcS45Cessione As Global.System.Data.DataColumn
        Private dcS45CodFis1 As Global.System.Data.DataColumn
        Private dcS45CodFis2 As Global.System.Data.DataColumn
        Private dcS45CodFis3 As Global.System.Data.DataColumn
        Private dcS45CodFis4 As Global.System.Data.DataColumn
        Private dcS45CodFis5 As Global.System.Data.DataColumn
        Private dcPerdPrec_DaTN As Global.System.Data.DataColumn
        Private dcPerdPrec_DaGN As Global.System.Data.DataColumn
        Private dcPerdPrec_DaPN As Global.System.Data.DataColumn
        Private dcPerdPrecB_DaTN As Global.System.Data.DataColumn
        Private dcPerdPrecB_DaGN As Global.System.Data.DataColumn
        Private dcPerdPrecB_DaPN As Global.System.Data.DataColumn
        Private dcPerdCorr_DaTN As Global.System.Data.DataColumn
        Private dcPerdCorr_DaRF As Global.System.Data.DataColumn
        Private dcUtiNoTassFuturi As Global.System.Data.DataColumn
        Private dcCompNeg As Global.System.Data.DataColumn
        Private dcS113ACE As Global.System.Data.DataColumn
        Private dcS113CalcEcc As Global.System.Data.DataColumn
        Private dcS113EcccreIRAP As Global.System.Data.DataColumn
        Private dcS113EccRip As Global.System.Data.DataColumn
        Private dcS114CalcRendTot As Global.System.Data.DataColumn
        Private dcS114_RendTot As Global.System.Data.DataColumn
        Private dcS114EccRip As Global.System.Data.DataColumn
        Private dcS114CalcEcc As Global.System.Data.DataColumn
        Private dcS114EcccreIRAP As Global.System.Data.DataColumn
        Private dcS114AddBanche As Global.System.Data.DataColumn
        Private dcS184DaRN As Global.System.Data.DataColumn
        Private dcS184DaTN As Global.System.Data.DataColumn
        Private dcS184DaGN As Global.System.Data.DataColumn
        Private dcS184Diff As Global.System.Data.DataColumn
        Private dcS184ReddEse_RF As Global.System.Data.DataColumn
        Private dcS184ReddEse_RH As Global.System.Data.DataColumn
        Private dcS184Fruito As Global.System.Data.DataColumn
        Private dcS184TotAgev As Global.System.Data.DataColumn
        Private dcS184Perdite As Global.System.Data.DataColumn
        Private dcS184Perdite_RHOrd As Global.System.Data.DataColumn
        Private dcS184TraspStrada As Global.System.Data.DataColumn
        Private dcS184LimDed As Global.System.Data.DataColumn
        Private dcS184TotDip As Global.System.Data.DataColumn
        Private dcS184GG As Global.System.Data.DataColumn
        Private dcS184LimMaxDed As Global.System.Data.DataColumn
        Private dcS184LimMaxDedRes As Global.System.Data.DataColumn
        Private dcS184TotAgevAcc As Global.System.Data.DataColumn
        Private dcS166IIPer As Global.System.Data.DataColumn
        Private dcS166IPer As Global.System.Data.DataColumn
        Private dcS166 As Global.System.Data.DataColumn
        Private dcS168IIPer As Global.System.Data.DataColumn
        Private dcS168IPer As Global.System.Data.DataColumn
        Private dcS168 As Global.System.Data.DataColumn
        Private dcS168BIIPer As Global.System.Data.DataColumn
        Private dcS168BIPer As Global.System.Data.DataColumn
        Private dcS168B As Global.System.Data.DataColumn
        Private dcS173IIPer As Global.System.Data.DataColumn
        Private dcS173IPer As Global.System.Data.DataColumn
        Private dcS173 As Global.System.Data.DataColumn
        Private dcNoLimitH As Global.System.Data.DataColumn
        Private dcNoLimitF As Global.System.Data.DataColumn
        Private dcNoLimitG As Global.System.Data.DataColumn
        Private dcNoLimitC As Global.System.Data.DataColumn
        Private dcPerdDaRF As Global.System.Data.DataColumn
        Private dcPerdDaRC As Global.System.Data.DataColumn
        Private dcPerdDaRH As Global.System.Data.DataColumn
        Private dcPerdDaRD As Global.System.Data.DataColumn
        Private dcPerdDaRG As Global.System.Data.DataColumn
        Private dcPerdZFU_S184c6 As Global.System.Data.DataColumn
        Private dcPerdZFU_S184c7 As Global.System.Data.DataColumn
        Private dcPerdZFU_S184c8 As Global.System.Data.DataColumn
        Private dcF_1 As Global.System.Data.DataColumn
        Private dcF_3 As Global.System.Data.DataColumn
        Private dcF_4 As Global.System.Data.DataColumn
        Private dcF_5 As Global.System.Data.DataColumn
        Private dcG_1 As Global.System.Data.DataColumn
        Private dcG_3 As Global.System.Data.DataColumn
        Private dcG_4 As Global.System.Data.DataColumn
        Private dcG_5 As Global.System.Data.DataColumn
        Private dcH_1 As Global.System.Data.DataColumn
        Private dcH_2 As Global.System.Data.DataColumn
        Private dcH_3 As Global.System.Data.DataColumn
        Private dcH_5 As Global.System.Data.DataColumn
        Private dcH_6 As Global.System.Data.DataColumn
        Private dcC_1 As Global.System.Data.DataColumn
        Private dcC_2 As Global.System.Data.DataColumn
        Private dcC_4 As Global.System.Data.DataColumn
        Private dcC_5 As Global.System.Data.DataColumn
        Private dcC_6 As Global.System.Data.DataColumn
        Private dcS11Piena_1 As Global.System.Data.DataColumn
        Private dcS11Piena_2 As Global.System.Data.DataColumn
        Private dcS11Piena_3 As Global.System.Data.DataColumn
        Private dcS11Piena_4 As Global.System.Data.DataColumn
        Private dcS11Piena_5 As Global.System.Data.DataColumn
        Private dcS11Piena_6 As Global.System.Data.DataColumn
        Private dcPerdIll_1 As Global.System.Data.DataColumn
        Private dcPerdIll_2 As Global.System.Data.DataColumn
        Private dcPerdIll_3 As Global.System.Data.DataColumn
        Private dcPerdIll_4 As Global.System.Data.DataColumn
        Private dcPerdIll_5 As Global.System.Data.DataColumn
        Private dcPerdIll_6 As Global.System.Data.DataColumn
        Private dcTotPerdite_1 As Global.System.Data.DataColumn
        Private dcTotPerdite_2 As Global.System.Data.DataColumn
        Private dcTotPerdite_3 As Global.System.Data.DataColumn
        Private dcTotPerdite_4 As Global.System.Data.DataColumn
        Private dcTotPerdite_5 As Global.System.Data.DataColumn
        Private dcTotPerdite_6 As Global.System.Data.DataColumn
        Private dcH_MaxPerd As Global.System.Data.DataColumn
        Private dcReddDaRF As Global.System.Data.DataColumn
        Private dcReddImpDaRF As Global.System.Data.DataColumn
        Private dcReddDaRG As Global.System.Data.DataColumn
        Private dcReddImpDaRG As Global.System.Data.DataColumn
        Private dcPerdDaRF_Ires As Global.System.Data.DataColumn
        Private dcPerdDaRC_Ires As Global.System.Data.DataColumn
        Private dcPerdDaRH_Ires As Global.System.Data.DataColumn
        Private dcPerdDaRD_Ires As Global.System.Data.DataColumn
        Private dcPerdDaRG_Ires As Global.System.Data.DataColumn
        Private dcF_1_Ires As Global.System.Data.DataColumn
        Private dcF_3_Ires As Global.System.Data.DataColumn
        Private dcF_4_Ires As Global.System.Data.DataColumn
        Private dcF_5_Ires As Global.System.Data.DataColumn
        Private dcG_1_Ires As Global.System.Data.DataColumn
        Private dcG_3_Ires As Global.System.Data.DataColumn
        Private dcG_4_Ires As Global.System.Data.DataColumn
        Private dcG_5_Ires As Global.System.Data.DataColumn
        Private dcH_1_Ires As Global.System.Data.DataColumn
        Private dcH_2_Ires As Global.System.Data.DataColumn
        Private dcH_3_Ires As Global.System.Data.DataColumn
        Private dcH_5_Ires As Global.System.Data.DataColumn
        Private dcH_6_Ires As Global.System.Data.DataColumn
        Private dcC_1_Ires As Global.System.Data.DataColumn
        Private dcC_2_Ires As Global.System.Data.DataColumn
        Private dcC_4_Ires As Global.System.Data.DataColumn
        Private dcC_5_Ires As Global.System.Data.DataColumn
        Private dcC_6_Ires As Global.System.Data.DataColumn
        Private dcS11Piena_1_Ires As Global.System.Data.DataColumn
        Private dcS11Piena_2_Ires As Global.System.Data.DataColumn
        Private dcS11Piena_3_Ires As Global.System.Data.DataColumn
        Private dcS11Piena_4_Ires As Global.System.Data.DataColumn
        Private dcS11Piena_5_Ires As Global.System.Data.DataColumn
        Private dcS11Piena_6_Ires As Global.System.Data.DataColumn
        Private dcPerdIll_1_Ires As Global.System.Data.DataColumn
        Private dcPerdIll_2_Ires As Global.System.Data.DataColumn
        Private dcPerdIll_3_Ires As Global.System.Data.DataColumn
        Private dcPerdIll_4_Ires As Global.System.Data.DataColumn
        Private dcPerdIll_5_Ires As Global.System.Data.DataColumn
        Private dcPerdIll_6_Ires As Global.System.Data.DataColumn
        Private dcTotPerdite_1_Ires As Global.System.Data.DataColumn
        Private dcTotPerdite_2_Ires As Global.System.Data.DataColumn
        Private dcTotPerdite_3_Ires As Global.System.Data.DataColumn
        Private dcTotPerdite_4_Ires As Global.System.Data.DataColumn
        Private dcTotPerdite_5_Ires As Global.System.Data.DataColumn
        Private dcTotPerdite_6_Ires As Global.System.Data.DataColumn
        Private dcPerdNoRip As Global.System.Data.DataColumn
        Private dcPerdRicSocCed As Global.System.Data.DataColumn
        Private dcProspRS_Flag As Global.System.Data.DataColumn
        Private dcS2PerdNoLimMan As Global.System.Data.DataColumn
        Private dcS2PerdNoLim As Global.System.Data.DataColumn
        Private dcE21 As Global.System.Data.DataColumn
        Private dcE21_Ires As Global.System.Data.DataColumn
        Private dcS284 As Global.System.Data.DataColumn
        Private dcS284_Ires As Global.System.Data.DataColumn
        Private dcE22 As Global.System.Data.DataColumn
        Private dcE22_Ires As Global.System.Data.DataColumn
        Private dcAddIresPrec As Global.System.Data.DataColumn
        Private dcH_MaxPerd_Ires As Global.System.Data.DataColumn
        Private dcReddDaRF_Ires As Global.System.Data.DataColumn
        Private dcReddImpDaRF_Ires As Global.System.Data.DataColumn
        Private dcReddDaRG_Ires As Global.System.Data.DataColumn
        Private dcReddImpDaRG_Ires As Global.System.Data.DataColumn
        Private dcTipoPerd As Global.System.Data.DataColumn
        Private dcS9MisuraLim As Global.System.Data.DataColumn
        Private dcS9MisuraPiena As Global.System.Data.DataColumn
        Private dcS10PresPer As Global.System.Data.DataColumn
        Private dcS10LimMan As Global.System.Data.DataColumn
        Private dcS10Lim As Global.System.Data.DataColumn
        Private dcS11PresPer As Global.System.Data.DataColumn
        Private dcS11PienaMan As Global.System.Data.DataColumn
        Private dcS11Piena As Global.System.Data.DataColumn
        Private dcRF_Z As Global.System.Data.DataColumn
        Private dcRG_Z As Global.System.Data.DataColumn
        Private dcDiCuiIll_Z As Global.System.Data.DataColumn
        Private dcTotAgevAcc_Z As Global.System.Data.DataColumn
        Private dcRH16_Z As Global.System.Data.DataColumn
        Private dcTotDiff_Z As Global.System.Data.DataColumn
        Private dcTotDiffTrust_Z As Global.System.Data.DataColumn
        Private dcReddEsRF_Z As Global.System.Data.DataColumn
        Private dcReddEsRF_ZTrust As Global.System.Data.DataColumn
        Private dcReddEsRG_Z As Global.System.Data.DataColumn
        Private dcReddEsRG_ZTrust As Global.System.Data.DataColumn
        Private dcReddEsRH_Z As Global.System.Data.DataColumn
        Private dcReddEsRH_ZTrust As Global.System.Data.DataColumn
        Private dcReddEsFruito_Z As Global.System.Data.DataColumn
        Private dcReddEsFruito_ZTrust As Global.System.Data.DataColumn
        Private dcTotAgev_Z As Global.System.Data.DataColumn
        Private dcTotAgev_ZTrust As Global.System.Data.DataColumn
        Private dcPerdRF_Z As Global.System.Data.DataColumn
        Private dcPerdRG_Z As Global.System.Data.DataColumn
        Private dcFlagPerdRHOrd_Z As Global.System.Data.DataColumn
        Private dcPerdRHOrd_Z As Global.System.Data.DataColumn
        Private dcFlagPerdDiCuiPiena_Z As Global.System.Data.DataColumn
        Private dcPerdDiCuiPiena_Z As Global.System.Data.DataColumn
        Private dcReddEsRC_Z As Global.System.Data.DataColumn
        Private dcReddEsRD_Z As Global.System.Data.DataColumn
        Private dcPerdRF_ZTrust As Global.System.Data.DataColumn
        Private dcPerdRH_ZTrust As Global.System.Data.DataColumn
        Private dcPerdIll_ZTrust As Global.System.Data.DataColumn
        Private dcF_1DaRF As Global.System.Data.DataColumn
        Private dcH_1DaRH As Global.System.Data.DataColumn
        Private dcPerdRHSempl_ZTrust As Global.System.Data.DataColumn
        Private dcPerdRG_ZTrust As Global.System.Data.DataColumn
        Private dcS113_DaPN As Global.System.Data.DataColumn
        Private dcS166_DaPN As Global.System.Data.DataColumn
        Private dcS184_DaPN As Global.System.Data.DataColumn
        Private dcF_1DaRF_Ires As Global.System.Data.DataColumn
        Private dcH_1DaRH_Ires As Global.System.Data.DataColumn
        Private dcS251c1 As Global.System.Data.DataColumn
        Private dcS251c2 As Global.System.Data.DataColumn
        Private dcS251c3 As Global.System.Data.DataColumn
        Private dcS251c4 As Global.System.Data.DataColumn
        Private dcS251c5 As Global.System.Data.DataColumn
        Private dcS252c1 As Global.System.Data.DataColumn
        Private dcS252c2 As Global.System.Data.DataColumn
        Private dcS253c1 As Global.System.Data.DataColumn
        Private dcS253c2 As Global.System.Data.DataColumn
        Private dcS253c3 As Global.System.Data.DataColumn
        Private dcS254c1 As Global.System.Data.DataColumn
        Private dcS254c2 As Global.System.Data.DataColumn
        Private dcS254c3 As Global.System.Data.DataColumn
        Private dcS254c4 As Global.System.Data.DataColumn
        Private dcS254c5 As Global.System.Data.DataColumn
        Private dcS255c1 As Global.System.Data.DataColumn
        Private dcS255c2 As Global.System.Data.DataColumn
        Private dcS255c3 As Global.System.Data.DataColumn
        Private dcS255c4 As Global.System.Data.DataColumn
        Private dcS255c5 As Global.System.Data.DataColumn
        Private dcS255c6 As Global.System.Data.DataColumn
        Private dcS256c1 As Global.System.Data.DataColumn
        Private dcS256c2 As Global.System.Data.DataColumn
        Private dcS256c3 As Global.System.Data.DataColumn
        Private dcS256c4 As Global.System.Data.DataColumn
        Private dcS256c5 As Global.System.Data.DataColumn
        Private dcS261c1 As Global.System.Data.DataColumn
        Private dcS261c2 As Global.System.Data.DataColumn
        Private dcS262c1 As Global.System.Data.DataColumn
        Private dcS262c2 As Global.System.Data.DataColumn
        Private dcS470c3 As Global.System.Data.DataColumn
        Private dcS493Totale As Global.System.Data.DataColumn
        Private dcS493Reddito As Global.System.Data.DataColumn
        Private dcS291PerPrec3 As Global.System.Data.DataColumn
        Private dcS291PerPrec2 As Global.System.Data.DataColumn
        Private dcS291PerPrec As Global.System.Data.DataColumn
        Private dcS291Periodo As Global.System.Data.DataColumn
        Private dcS293PerPrec3 As Global.System.Data.DataColumn
        Private dcS293PerPrec2 As Global.System.Data.DataColumn
        Private dcS293PerPrec As Global.System.Data.DataColumn
        Private dcS293Periodo As Global.System.Data.DataColumn
        Private dcS295PerPrec3 As Global.System.Data.DataColumn
        Private dcS295PerPrec2 As Global.System.Data.DataColumn
        Private dcS295PerPrec As Global.System.Data.DataColumn
        Private dcS295Periodo As Global.System.Data.DataColumn
        Private dcCalc_ZFU As Global.System.Data.DataColumn
        Private dcPerdLimOrd_Prov As Global.System.Data.DataColumn
        Private dcPerdLimOrd_Acc As Global.System.Data.DataColumn
        Private dcPerdPiena_Prov As Global.System.Data.DataColumn
        Private dcPerdPiena_c3 As Global.System.Data.DataColumn
        Private dcPerdLimOrd_Prov_IRES As Global.System.Data.DataColumn
        Private dcPerdLimOrd_Acc_IRES As Global.System.Data.DataColumn
        Private dcPerdPiena_Prov_IRES As Global.System.Data.DataColumn
        Private dcPerdPiena_c3_IRES As Global.System.Data.DataColumn
        Private dcUtPerdite As Global.System.Data.DataColumn
        Private dcPerdPrec_01 As Global.System.Data.DataColumn
        Private dcPerdPrec_02 As Global.System.Data.DataColumn
        Private dcG_1DaRG As Global.System.Data.DataColumn
        Private dcG_1DaRG_Ires As Global.System.Data.DataColumn
        Private dcH_1DaRHSempl As Global.System.Data.DataColumn
        Private dcH_1DaRHSempl_Ires As Global.System.Data.DataColumn
        Private dcS291c2 As Global.System.Data.DataColumn
        Private dcPerdPrec_V58_Flag As Global.System.Data.DataColumn
        Private dcPerdPrec_V58 As Global.System.Data.DataColumn
        Private dcPerdPrec_V59_Flag As Global.System.Data.DataColumn
        Private dcPerdPrec_V59 As Global.System.Data.DataColumn
        Private dcPerdLimitB_Ires_Flag As Global.System.Data.DataColumn
        Private dcPerdPienaB_Ires_Flag As Global.System.Data.DataColumn
        Private dcS46MisLim As Global.System.Data.DataColumn
        Private dcS46MisPiena As Global.System.Data.DataColumn
        Private dcSys_NumArc As Global.System.Data.DataColumn
        Private dcSys_Identity As Global.System.Data.DataColumn
        Private dcSys_NumDic As Global.System.Data.DataColumn
        Friend Sub New()
            MyBase.New("760_005")
            Me.InitClass()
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
