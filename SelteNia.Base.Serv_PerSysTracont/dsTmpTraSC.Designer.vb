Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization

<Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()> _
Partial Public Class dsTmpTraSC
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Private dtX801Anagra As X801AnagraDataTable
    Private dtX802RFSoc As X802RFSocDataTable
    Private dtX803IQSoc As X803IQSocDataTable
    Private dtX804IQ2Soc As X804IQ2SocDataTable
    Private dtX806RGEnti As X806RGEntiDataTable
    Private dtX807REEnti As X807REEntiDataTable
    Private dtX808IQEnti As X808IQEntiDataTable
    Private dtX812ECSoc As X812ECSocDataTable
    Private dtX813ECEnti As X813ECEntiDataTable
    Private dtX814ACPSoc As X814ACPSocDataTable
    Private dtX815ACFSoc As X815ACFSocDataTable
    Private dtX816ACPEnti As X816ACPEntiDataTable
    Private dtX817ACFEnti As X817ACFEntiDataTable
    Private dtX818RDEnti As X818RDEntiDataTable
    Private dtX823RNAcc As X823RNAccDataTable
    Private dtX827FOSoc As X827FOSocDataTable
    Private dtX830IRPubb As X830IRPubbDataTable
    Private dtX831RFAltA As X831RFAltADataTable
    Private dtX832ISQua As X832ISQuaDataTable
    Private dtX833ErogSoc As X833ErogSocDataTable
    Private dtX834RXQua As X834RXQuaDataTable
    Private dtX835ISExp As X835ISExpDataTable
    Private dtX836RSAgg As X836RSAggDataTable

    Sub New()
        MyBase.New()
        InitClass()
    End Sub

    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        Dim strSchema As String = info.GetValue("XmlSchema", GetType(System.String))
        If (Not (strSchema) Is Nothing) Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("X801Anagra")) Is Nothing) Then
                MyBase.Tables.Add(New X801AnagraDataTable(ds.Tables("X801Anagra")))
            End If
            If (Not (ds.Tables("X802RFSoc")) Is Nothing) Then
                MyBase.Tables.Add(New X802RFSocDataTable(ds.Tables("X802RFSoc")))
            End If
            If (Not (ds.Tables("X803IQSoc")) Is Nothing) Then
                MyBase.Tables.Add(New X803IQSocDataTable(ds.Tables("X803IQSoc")))
            End If
            If (Not (ds.Tables("X804IQ2Soc")) Is Nothing) Then
                MyBase.Tables.Add(New X804IQ2SocDataTable(ds.Tables("X804IQ2Soc")))
            End If
            If (Not (ds.Tables("X806RGEnti")) Is Nothing) Then
                MyBase.Tables.Add(New X806RGEntiDataTable(ds.Tables("X806RGEnti")))
            End If
            If (Not (ds.Tables("X807REEnti")) Is Nothing) Then
                MyBase.Tables.Add(New X807REEntiDataTable(ds.Tables("X807REEnti")))
            End If
            If (Not (ds.Tables("X808IQEnti")) Is Nothing) Then
                MyBase.Tables.Add(New X808IQEntiDataTable(ds.Tables("X808IQEnti")))
            End If
            If (Not (ds.Tables("X812ECSoc")) Is Nothing) Then
                MyBase.Tables.Add(New X812ECSocDataTable(ds.Tables("X812ECSoc")))
            End If
            If (Not (ds.Tables("X813ECEnti")) Is Nothing) Then
                MyBase.Tables.Add(New X813ECEntiDataTable(ds.Tables("X813ECEnti")))
            End If
            If (Not (ds.Tables("X814ACPSoc")) Is Nothing) Then
                MyBase.Tables.Add(New X814ACPSocDataTable(ds.Tables("X814ACPSoc")))
            End If
            If (Not (ds.Tables("X815ACFSoc")) Is Nothing) Then
                MyBase.Tables.Add(New X815ACFSocDataTable(ds.Tables("X815ACFSoc")))
            End If
            If (Not (ds.Tables("X816ACPEnti")) Is Nothing) Then
                MyBase.Tables.Add(New X816ACPEntiDataTable(ds.Tables("X816ACPEnti")))
            End If
            If (Not (ds.Tables("X817ACFEnti")) Is Nothing) Then
                MyBase.Tables.Add(New X817ACFEntiDataTable(ds.Tables("X817ACFEnti")))
            End If
            If (Not (ds.Tables("X818RDEnti")) Is Nothing) Then
                MyBase.Tables.Add(New X818RDEntiDataTable(ds.Tables("X818RDEnti")))
            End If
            If (Not (ds.Tables("X823RNAcc")) Is Nothing) Then
                MyBase.Tables.Add(New X823RNAccDataTable(ds.Tables("X823RNAcc")))
            End If
            If (Not (ds.Tables("X827FOSoc")) Is Nothing) Then
                MyBase.Tables.Add(New X827FOSocDataTable(ds.Tables("X827FOSoc")))
            End If
            If (Not (ds.Tables("X830IRPubb")) Is Nothing) Then
                MyBase.Tables.Add(New X830IRPubbDataTable(ds.Tables("X830IRPubb")))
            End If
            If (Not (ds.Tables("X831RFAltA")) Is Nothing) Then
                MyBase.Tables.Add(New X831RFAltADataTable(ds.Tables("X831RFAltA")))
            End If
            If (Not (ds.Tables("X832ISQua")) Is Nothing) Then
                MyBase.Tables.Add(New X832ISQuaDataTable(ds.Tables("X832ISQua")))
            End If
            If (Not (ds.Tables("X833ErogSoc")) Is Nothing) Then
                MyBase.Tables.Add(New X833ErogSocDataTable(ds.Tables("X833ErogSoc")))
            End If
            If (Not (ds.Tables("X834RXQua")) Is Nothing) Then
                MyBase.Tables.Add(New X834RXQuaDataTable(ds.Tables("X834RXQua")))
            End If
            If (Not (ds.Tables("X835ISExp")) Is Nothing) Then
                MyBase.Tables.Add(New X835ISExpDataTable(ds.Tables("X835ISExp")))
            End If
            If (Not (ds.Tables("X836RSAgg")) Is Nothing) Then
                MyBase.Tables.Add(New X836RSAggDataTable(ds.Tables("X836RSAgg")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            InitClass()
        End If
        Me.GetSerializationData(info, context)
    End Sub

    Friend Overloads Sub InitVars()
        Me.dtX801Anagra = CType(MyBase.Tables("X801Anagra"), X801AnagraDataTable)
        If (Not (dtX801Anagra) Is Nothing) Then
            Me.dtX801Anagra.InitVars()
        End If
        Me.dtX802RFSoc = CType(MyBase.Tables("X802RFSoc"), X802RFSocDataTable)
        If (Not (dtX802RFSoc) Is Nothing) Then
            Me.dtX802RFSoc.InitVars()
        End If
        Me.dtX803IQSoc = CType(MyBase.Tables("X803IQSoc"), X803IQSocDataTable)
        If (Not (dtX803IQSoc) Is Nothing) Then
            Me.dtX803IQSoc.InitVars()
        End If
        Me.dtX804IQ2Soc = CType(MyBase.Tables("X804IQ2Soc"), X804IQ2SocDataTable)
        If (Not (dtX804IQ2Soc) Is Nothing) Then
            Me.dtX804IQ2Soc.InitVars()
        End If
        Me.dtX806RGEnti = CType(MyBase.Tables("X806RGEnti"), X806RGEntiDataTable)
        If (Not (dtX806RGEnti) Is Nothing) Then
            Me.dtX806RGEnti.InitVars()
        End If
        Me.dtX807REEnti = CType(MyBase.Tables("X807REEnti"), X807REEntiDataTable)
        If (Not (dtX807REEnti) Is Nothing) Then
            Me.dtX807REEnti.InitVars()
        End If
        Me.dtX808IQEnti = CType(MyBase.Tables("X808IQEnti"), X808IQEntiDataTable)
        If (Not (dtX808IQEnti) Is Nothing) Then
            Me.dtX808IQEnti.InitVars()
        End If
        Me.dtX812ECSoc = CType(MyBase.Tables("X812ECSoc"), X812ECSocDataTable)
        If (Not (dtX812ECSoc) Is Nothing) Then
            Me.dtX812ECSoc.InitVars()
        End If
        Me.dtX813ECEnti = CType(MyBase.Tables("X813ECEnti"), X813ECEntiDataTable)
        If (Not (dtX813ECEnti) Is Nothing) Then
            Me.dtX813ECEnti.InitVars()
        End If
        Me.dtX814ACPSoc = CType(MyBase.Tables("X814ACPSoc"), X814ACPSocDataTable)
        If (Not (dtX814ACPSoc) Is Nothing) Then
            Me.dtX814ACPSoc.InitVars()
        End If
        Me.dtX815ACFSoc = CType(MyBase.Tables("X815ACFSoc"), X815ACFSocDataTable)
        If (Not (dtX815ACFSoc) Is Nothing) Then
            Me.dtX815ACFSoc.InitVars()
        End If
        Me.dtX816ACPEnti = CType(MyBase.Tables("X816ACPEnti"), X816ACPEntiDataTable)
        If (Not (dtX816ACPEnti) Is Nothing) Then
            Me.dtX816ACPEnti.InitVars()
        End If
        Me.dtX817ACFEnti = CType(MyBase.Tables("X817ACFEnti"), X817ACFEntiDataTable)
        If (Not (dtX817ACFEnti) Is Nothing) Then
            Me.dtX817ACFEnti.InitVars()
        End If
        Me.dtX818RDEnti = CType(MyBase.Tables("X818RDEnti"), X818RDEntiDataTable)
        If (Not (dtX818RDEnti) Is Nothing) Then
            Me.dtX818RDEnti.InitVars()
        End If
        Me.dtX823RNAcc = CType(MyBase.Tables("X823RNAcc"), X823RNAccDataTable)
        If (Not (dtX823RNAcc) Is Nothing) Then
            Me.dtX823RNAcc.InitVars()
        End If
        Me.dtX827FOSoc = CType(MyBase.Tables("X827FOSoc"), X827FOSocDataTable)
        If (Not (dtX827FOSoc) Is Nothing) Then
            Me.dtX827FOSoc.InitVars()
        End If
        Me.dtX830IRPubb = CType(MyBase.Tables("X830IRPubb"), X830IRPubbDataTable)
        If (Not (dtX830IRPubb) Is Nothing) Then
            Me.dtX830IRPubb.InitVars()
        End If
        Me.dtX831RFAltA = CType(MyBase.Tables("X831RFAltA"), X831RFAltADataTable)
        If (Not (dtX831RFAltA) Is Nothing) Then
            Me.dtX831RFAltA.InitVars()
        End If
        Me.dtX832ISQua = CType(MyBase.Tables("X832ISQua"), X832ISQuaDataTable)
        If (Not (dtX832ISQua) Is Nothing) Then
            Me.dtX832ISQua.InitVars()
        End If
        Me.dtX833ErogSoc = CType(MyBase.Tables("X833ErogSoc"), X833ErogSocDataTable)
        If (Not (dtX833ErogSoc) Is Nothing) Then
            Me.dtX833ErogSoc.InitVars()
        End If
        Me.dtX834RXQua = CType(MyBase.Tables("X834RXQua"), X834RXQuaDataTable)
        If (Not (dtX834RXQua) Is Nothing) Then
            Me.dtX834RXQua.InitVars()
        End If
        Me.dtX835ISExp = CType(MyBase.Tables("X835ISExp"), X835ISExpDataTable)
        If (Not (dtX835ISExp) Is Nothing) Then
            Me.dtX835ISExp.InitVars()
        End If
        Me.dtX836RSAgg = CType(MyBase.Tables("X836RSAgg"), X836RSAggDataTable)
        If (Not (dtX836RSAgg) Is Nothing) Then
            Me.dtX836RSAgg.InitVars()
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "dsTmpTraSC"
        Me.EnforceConstraints = True

        Me.dtX801Anagra = New X801AnagraDataTable()
        MyBase.Tables.Add(Me.dtX801Anagra)

        Me.dtX802RFSoc = New X802RFSocDataTable()
        MyBase.Tables.Add(Me.dtX802RFSoc)

        Me.dtX803IQSoc = New X803IQSocDataTable()
        MyBase.Tables.Add(Me.dtX803IQSoc)

        Me.dtX804IQ2Soc = New X804IQ2SocDataTable()
        MyBase.Tables.Add(Me.dtX804IQ2Soc)

        Me.dtX806RGEnti = New X806RGEntiDataTable()
        MyBase.Tables.Add(Me.dtX806RGEnti)

        Me.dtX807REEnti = New X807REEntiDataTable()
        MyBase.Tables.Add(Me.dtX807REEnti)

        Me.dtX808IQEnti = New X808IQEntiDataTable()
        MyBase.Tables.Add(Me.dtX808IQEnti)

        Me.dtX812ECSoc = New X812ECSocDataTable()
        MyBase.Tables.Add(Me.dtX812ECSoc)

        Me.dtX813ECEnti = New X813ECEntiDataTable()
        MyBase.Tables.Add(Me.dtX813ECEnti)

        Me.dtX814ACPSoc = New X814ACPSocDataTable()
        MyBase.Tables.Add(Me.dtX814ACPSoc)

        Me.dtX815ACFSoc = New X815ACFSocDataTable()
        MyBase.Tables.Add(Me.dtX815ACFSoc)

        Me.dtX816ACPEnti = New X816ACPEntiDataTable()
        MyBase.Tables.Add(Me.dtX816ACPEnti)

        Me.dtX817ACFEnti = New X817ACFEntiDataTable()
        MyBase.Tables.Add(Me.dtX817ACFEnti)

        Me.dtX818RDEnti = New X818RDEntiDataTable()
        MyBase.Tables.Add(Me.dtX818RDEnti)

        Me.dtX823RNAcc = New X823RNAccDataTable()
        MyBase.Tables.Add(Me.dtX823RNAcc)

        Me.dtX827FOSoc = New X827FOSocDataTable()
        MyBase.Tables.Add(Me.dtX827FOSoc)

        Me.dtX830IRPubb = New X830IRPubbDataTable()
        MyBase.Tables.Add(Me.dtX830IRPubb)

        Me.dtX831RFAltA = New X831RFAltADataTable()
        MyBase.Tables.Add(Me.dtX831RFAltA)

        Me.dtX832ISQua = New X832ISQuaDataTable()
        MyBase.Tables.Add(Me.dtX832ISQua)

        Me.dtX833ErogSoc = New X833ErogSocDataTable()
        MyBase.Tables.Add(Me.dtX833ErogSoc)

        Me.dtX834RXQua = New X834RXQuaDataTable()
        MyBase.Tables.Add(Me.dtX834RXQua)

        Me.dtX835ISExp = New X835ISExpDataTable()
        MyBase.Tables.Add(Me.dtX835ISExp)

        Me.dtX836RSAgg = New X836RSAggDataTable()
        MyBase.Tables.Add(Me.dtX836RSAgg)

    End Sub

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Overloads Public Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase

        Dim objtab As DataTable

        For Each objtab In MyBase.Tables
            If Equals(objtab.GetType(), objtype) = True Then
                Return DirectCast(objtab, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next

        Return Nothing

    End Function

    Public ReadOnly Property X801Anagra() As X801AnagraDataTable
        Get
            Return Me.dtX801Anagra
        End Get
    End Property

    Public ReadOnly Property X802RFSoc() As X802RFSocDataTable
        Get
            Return Me.dtX802RFSoc
        End Get
    End Property

    Public ReadOnly Property X803IQSoc() As X803IQSocDataTable
        Get
            Return Me.dtX803IQSoc
        End Get
    End Property

    Public ReadOnly Property X804IQ2Soc() As X804IQ2SocDataTable
        Get
            Return Me.dtX804IQ2Soc
        End Get
    End Property

    Public ReadOnly Property X806RGEnti() As X806RGEntiDataTable
        Get
            Return Me.dtX806RGEnti
        End Get
    End Property

    Public ReadOnly Property X807REEnti() As X807REEntiDataTable
        Get
            Return Me.dtX807REEnti
        End Get
    End Property

    Public ReadOnly Property X808IQEnti() As X808IQEntiDataTable
        Get
            Return Me.dtX808IQEnti
        End Get
    End Property

    Public ReadOnly Property X812ECSoc() As X812ECSocDataTable
        Get
            Return Me.dtX812ECSoc
        End Get
    End Property

    Public ReadOnly Property X813ECEnti() As X813ECEntiDataTable
        Get
            Return Me.dtX813ECEnti
        End Get
    End Property

    Public ReadOnly Property X814ACPSoc() As X814ACPSocDataTable
        Get
            Return Me.dtX814ACPSoc
        End Get
    End Property

    Public ReadOnly Property X815ACFSoc() As X815ACFSocDataTable
        Get
            Return Me.dtX815ACFSoc
        End Get
    End Property

    Public ReadOnly Property X816ACPEnti() As X816ACPEntiDataTable
        Get
            Return Me.dtX816ACPEnti
        End Get
    End Property

    Public ReadOnly Property X817ACFEnti() As X817ACFEntiDataTable
        Get
            Return Me.dtX817ACFEnti
        End Get
    End Property

    Public ReadOnly Property X818RDEnti() As X818RDEntiDataTable
        Get
            Return Me.dtX818RDEnti
        End Get
    End Property

    Public ReadOnly Property X823RNAcc() As X823RNAccDataTable
        Get
            Return Me.dtX823RNAcc
        End Get
    End Property

    Public ReadOnly Property X827FOSoc() As X827FOSocDataTable
        Get
            Return Me.dtX827FOSoc
        End Get
    End Property

    Public ReadOnly Property X830IRPubb() As X830IRPubbDataTable
        Get
            Return Me.dtX830IRPubb
        End Get
    End Property

    Public ReadOnly Property X831RFAltA() As X831RFAltADataTable
        Get
            Return Me.dtX831RFAltA
        End Get
    End Property

    Public ReadOnly Property X832ISQua() As X832ISQuaDataTable
        Get
            Return Me.dtX832ISQua
        End Get
    End Property

    Public ReadOnly Property X833ErogSoc() As X833ErogSocDataTable
        Get
            Return Me.dtX833ErogSoc
        End Get
    End Property

    Public ReadOnly Property X834RXQua() As X834RXQuaDataTable
        Get
            Return Me.dtX834RXQua
        End Get
    End Property

    Public ReadOnly Property X835ISExp() As X835ISExpDataTable
        Get
            Return Me.dtX835ISExp
        End Get
    End Property

    Public ReadOnly Property X836RSAgg() As X836RSAggDataTable
        Get
            Return Me.dtX836RSAgg
        End Get
    End Property

    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As dsTmpTraSC = CType(MyBase.Clone, dsTmpTraSC)
        cln.InitVars()
        Return cln
    End Function

    Public ReadOnly Property RetExtPropTipoCampoOrg() As String
        Get
            Return "ExtTipoCampoOrg"
        End Get
    End Property

    Public ReadOnly Property RetExtPropLenCampoOrg() As String
        Get
            Return "ExtLenCampoOrg"
        End Get
    End Property

    Public ReadOnly Property RetExtPropLenDec() As String
        Get
            Return "ExtLenDec"
        End Get
    End Property

    Public ReadOnly Property RetExtPropTipoValidita() As String
        Get
            Return "ExtTipoValidita"
        End Get
    End Property

    Public ReadOnly Property RetExtPropDescrizioneOrg() As String
        Get
            Return "ExtDescrizioneOrg"
        End Get
    End Property

#Region "X801Anagra"

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class X801AnagraDataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        Private dcX801_DB7602023TCO As DataColumn
        Private dcX801_FLAG As DataColumn
        Private dcX801_Chiave As DataColumn
        Private dcX801_CodFis As DataColumn
        Private dcX801_SubIns As DataColumn
        Private dcX801_IniPer As DataColumn
        Private dcX801_FinPer As DataColumn
        Private dcX801_Simulazione As DataColumn
        Private dcX801_TipoDich As DataColumn
        Private dcX801_SocEnte As DataColumn
        Private dcX801_EntiPubblici As DataColumn
        Private dcX801_CodAnaEvol As DataColumn
        Private dcX801_ParIva As DataColumn
        Private dcX801_Denom1 As DataColumn
        Private dcX801_Denom2 As DataColumn
        Private dcX801_Filler01 As DataColumn
        Private dcX801_Filler02 As DataColumn
        Private dcX801_Filler03 As DataColumn
        Private dcX801_Filler04 As DataColumn
        Private dcX801_EMail As DataColumn
        Private dcX801_VarLeg As DataColumn
        Private dcX801_CodComLeg As DataColumn
        Private dcX801_ComLeg As DataColumn
        Private dcX801_ProLeg As DataColumn
        Private dcX801_CapLeg As DataColumn
        Private dcX801_IndLeg As DataColumn
        Private dcX801_VarFis As DataColumn
        Private dcX801_CodComFis As DataColumn
        Private dcX801_ComFis As DataColumn
        Private dcX801_ProFis As DataColumn
        Private dcX801_CapFis As DataColumn
        Private dcX801_IndFis As DataColumn
        Private dcX801_VarRisIrap As DataColumn
        Private dcX801_CodReg_Irap As DataColumn
        Private dcX801_StatoPost As DataColumn
        Private dcX801_Stato As DataColumn
        Private dcX801_Natura As DataColumn
        Private dcX801_Situaz As DataColumn
        Private dcX801_SituazCM As DataColumn
        Private dcX801_FisFus As DataColumn
        Private dcX801_EventiEcc As DataColumn
        Private dcX801_CanoneRAI As DataColumn
        Private dcX801_Onlus As DataColumn
        Private dcX801_CodSetAtt As DataColumn
        Private dcX801_EnteAss As DataColumn
        Private dcX801_DatAppBil As DataColumn
        Private dcX801_DatTermine As DataColumn
        Private dcX801_GrandiContr As DataColumn
        Private dcX801_CodFisR As DataColumn
        Private dcX801_CognomeR As DataColumn
        Private dcX801_NomeR As DataColumn
        Private dcX801_SessoR As DataColumn
        Private dcX801_DatNasR As DataColumn
        Private dcX801_CodComNasR As DataColumn
        Private dcX801_ComNasR As DataColumn
        Private dcX801_ProNasR As DataColumn
        Private dcX801_CodCarR As DataColumn
        Private dcX801_DatCarR As DataColumn
        Private dcX801_VarResR As DataColumn
        Private dcX801_Filler05 As DataColumn
        Private dcX801_Filler06 As DataColumn
        Private dcX801_CodFisSocDic_IRAP As DataColumn
        Private dcX801_RipDatiIrap As DataColumn
        Private dcX801_DatIniProc_IRAP As DataColumn
        Private dcX801_DatFinProc_IRAP As DataColumn
        Private dcX801_NoTerm_IRAP As DataColumn
        Private dcX801_VarStuPar As DataColumn
        Private dcX801_TipoSocCons As DataColumn
        Private dcX801_TipoSocTrasp As DataColumn
        Private dcX801_CompTrust As DataColumn
        Private dcX801_VarResI As DataColumn
        Private dcX801_CodFisInc As DataColumn
        Private dcX801_CognomeInc As DataColumn
        Private dcX801_NomeInc As DataColumn
        Private dcX801_SessoInc As DataColumn
        Private dcX801_DatNasInc As DataColumn
        Private dcX801_CodComNasInc As DataColumn
        Private dcX801_ComNasInc As DataColumn
        Private dcX801_ProNasInc As DataColumn
        Private dcX801_TipoSoggInc As DataColumn
        Private dcX801_CodComResInc As DataColumn
        Private dcX801_ComResInc As DataColumn
        Private dcX801_ProResInc As DataColumn
        Private dcX801_CapResInc As DataColumn
        Private dcX801_IndResInc As DataColumn
        Private dcX801_Filler07 As DataColumn
        Private dcX801_Filler08 As DataColumn
        Private dcX801_VarResI2 As DataColumn
        Private dcX801_CodFisInc2 As DataColumn
        Private dcX801_CognomeInc2 As DataColumn
        Private dcX801_NomeInc2 As DataColumn
        Private dcX801_SessoInc2 As DataColumn
        Private dcX801_DatNasInc2 As DataColumn
        Private dcX801_CodComNasInc2 As DataColumn
        Private dcX801_ComNasInc2 As DataColumn
        Private dcX801_ProNasInc2 As DataColumn
        Private dcX801_TipoSoggInc2 As DataColumn
        Private dcX801_CodComResInc2 As DataColumn
        Private dcX801_ComResInc2 As DataColumn
        Private dcX801_ProResInc2 As DataColumn
        Private dcX801_CapResInc2 As DataColumn
        Private dcX801_IndResInc2 As DataColumn
        Private dcX801_Filler09 As DataColumn
        Private dcX801_Filler10 As DataColumn
        Private dcX801_VarResI3 As DataColumn
        Private dcX801_CodFisInc3 As DataColumn
        Private dcX801_CognomeInc3 As DataColumn
        Private dcX801_NomeInc3 As DataColumn
        Private dcX801_SessoInc3 As DataColumn
        Private dcX801_DatNasInc3 As DataColumn
        Private dcX801_CodComNasInc3 As DataColumn
        Private dcX801_ComNasInc3 As DataColumn
        Private dcX801_ProNasInc3 As DataColumn
        Private dcX801_TipoSoggInc3 As DataColumn
        Private dcX801_CodComResInc3 As DataColumn
        Private dcX801_ComResInc3 As DataColumn
        Private dcX801_ProResInc3 As DataColumn
        Private dcX801_CapResInc3 As DataColumn
        Private dcX801_IndResInc3 As DataColumn
        Private dcX801_Filler11 As DataColumn
        Private dcX801_Filler12 As DataColumn
        Private dcX801_VarResI4 As DataColumn
        Private dcX801_CodFisInc4 As DataColumn
        Private dcX801_CognomeInc4 As DataColumn
        Private dcX801_NomeInc4 As DataColumn
        Private dcX801_SessoInc4 As DataColumn
        Private dcX801_DatNasInc4 As DataColumn
        Private dcX801_CodComNasInc4 As DataColumn
        Private dcX801_ComNasInc4 As DataColumn
        Private dcX801_ProNasInc4 As DataColumn
        Private dcX801_TipoSoggInc4 As DataColumn
        Private dcX801_CodComResInc4 As DataColumn
        Private dcX801_ComResInc4 As DataColumn
        Private dcX801_ProResInc4 As DataColumn
        Private dcX801_CapResInc4 As DataColumn
        Private dcX801_IndResInc4 As DataColumn
        Private dcX801_Filler13 As DataColumn
        Private dcX801_Filler14 As DataColumn
        Private dcX801_VarResI5 As DataColumn
        Private dcX801_CodFisInc5 As DataColumn
        Private dcX801_CognomeInc5 As DataColumn
        Private dcX801_NomeInc5 As DataColumn
        Private dcX801_SessoInc5 As DataColumn
        Private dcX801_DatNasInc5 As DataColumn
        Private dcX801_CodComNasInc5 As DataColumn
        Private dcX801_ComNasInc5 As DataColumn
        Private dcX801_ProNasInc5 As DataColumn
        Private dcX801_TipoSoggInc5 As DataColumn
        Private dcX801_CodComResInc5 As DataColumn
        Private dcX801_ComResInc5 As DataColumn
        Private dcX801_ProResInc5 As DataColumn
        Private dcX801_CapResInc5 As DataColumn
        Private dcX801_IndResInc5 As DataColumn
        Private dcX801_Filler15 As DataColumn
        Private dcX801_Filler16 As DataColumn
        Private dcX801_IntErroriCont As DataColumn
        Private dcX801_IntErroriContIRAP As DataColumn
        Private dcX801_IntErroriContCNM As DataColumn
        Private dcX801_TelefonoS As DataColumn
        Private dcX801_Fax As DataColumn
        Private dcX801_TelefonoR As DataColumn
        Private dcX801_TelefonoInc As DataColumn
        Private dcX801_TelefonoInc2 As DataColumn
        Private dcX801_TelefonoInc3 As DataColumn
        Private dcX801_TelefonoInc4 As DataColumn
        Private dcX801_TelefonoInc5 As DataColumn

        Friend Sub New()
            MyBase.New("X801Anagra")
            Me.InitClass()

            Me.NomeDatabase = ""
            Me.OrdineAggiornamento = 0
        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = ""
            Me.OrdineAggiornamento = 0
        End Sub

    End Class


#End Region

End Class
