Option Strict Off
Option Explicit On

Imports System.Math
Imports System.Double
Imports Microsoft.VisualBasic

Partial Public Class ds760_049
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_049DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return dcFLAG
            End Get
        End Property

        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return dcDatVar
            End Get
        End Property

        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return dcOraVar
            End Get
        End Property

        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property

        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return dcChiavePadre
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property Calc_QColumn() As DataColumn
            Get
                Return dcCalc_Q
            End Get
        End Property

        Public ReadOnly Property BarRiepColumn() As DataColumn
            Get
                Return dcBarRiep
            End Get
        End Property

        Public ReadOnly Property CodFisFunzColumn() As DataColumn
            Get
                Return dcCodFisFunz
            End Get
        End Property

        Public ReadOnly Property IK1Column() As DataColumn
            Get
                Return dcIK1
            End Get
        End Property

        Public ReadOnly Property IK2Column() As DataColumn
            Get
                Return dcIK2
            End Get
        End Property

        Public ReadOnly Property IK3Column() As DataColumn
            Get
                Return dcIK3
            End Get
        End Property

        Public ReadOnly Property IK4RicColumn() As DataColumn
            Get
                Return dcIK4Ric
            End Get
        End Property

        Public ReadOnly Property IK4ApprColumn() As DataColumn
            Get
                Return dcIK4Appr
            End Get
        End Property

        Public ReadOnly Property IK4ContrColumn() As DataColumn
            Get
                Return dcIK4Contr
            End Get
        End Property

        Public ReadOnly Property IK4Column() As DataColumn
            Get
                Return dcIK4
            End Get
        End Property

        Public ReadOnly Property IK5Column() As DataColumn
            Get
                Return dcIK5
            End Get
        End Property

        Public ReadOnly Property IK6Column() As DataColumn
            Get
                Return dcIK6
            End Get
        End Property

        Public ReadOnly Property IK7Column() As DataColumn
            Get
                Return dcIK7
            End Get
        End Property

        Public ReadOnly Property IK8Column() As DataColumn
            Get
                Return dcIK8
            End Get
        End Property

        Public ReadOnly Property IK9Column() As DataColumn
            Get
                Return dcIK9
            End Get
        End Property

        Public ReadOnly Property IK10Column() As DataColumn
            Get
                Return dcIK10
            End Get
        End Property

        Public ReadOnly Property CalcIK11Column() As DataColumn
            Get
                Return dcCalcIK11
            End Get
        End Property

        Public ReadOnly Property IK11Column() As DataColumn
            Get
                Return dcIK11
            End Get
        End Property

        Public ReadOnly Property IK12Column() As DataColumn
            Get
                Return dcIK12
            End Get
        End Property

        Public ReadOnly Property IK13Column() As DataColumn
            Get
                Return dcIK13
            End Get
        End Property

        Public ReadOnly Property IK14Column() As DataColumn
            Get
                Return dcIK14
            End Get
        End Property

        Public ReadOnly Property IK15Column() As DataColumn
            Get
                Return dcIK15
            End Get
        End Property

        Public ReadOnly Property IK16Column() As DataColumn
            Get
                Return dcIK16
            End Get
        End Property

        Public ReadOnly Property IK17Column() As DataColumn
            Get
                Return dcIK17
            End Get
        End Property

        Public ReadOnly Property IK18Column() As DataColumn
            Get
                Return dcIK18
            End Get
        End Property

        Public ReadOnly Property IK19c2Column() As DataColumn
            Get
                Return dcIK19c2
            End Get
        End Property

        Public ReadOnly Property IK19c3Column() As DataColumn
            Get
                Return dcIK19c3
            End Get
        End Property

        Public ReadOnly Property IK20RicColumn() As DataColumn
            Get
                Return dcIK20Ric
            End Get
        End Property

        Public ReadOnly Property IK20AssColumn() As DataColumn
            Get
                Return dcIK20Ass
            End Get
        End Property

        Public ReadOnly Property IK20ApprColumn() As DataColumn
            Get
                Return dcIK20Appr
            End Get
        End Property

        Public ReadOnly Property IK20ContrColumn() As DataColumn
            Get
                Return dcIK20Contr
            End Get
        End Property

        Public ReadOnly Property IK20Column() As DataColumn
            Get
                Return dcIK20
            End Get
        End Property

        Public ReadOnly Property IK21Column() As DataColumn
            Get
                Return dcIK21
            End Get
        End Property

        Public ReadOnly Property IK22Column() As DataColumn
            Get
                Return dcIK22
            End Get
        End Property

        Public ReadOnly Property IK23Column() As DataColumn
            Get
                Return dcIK23
            End Get
        End Property

        Public ReadOnly Property IK24AssColumn() As DataColumn
            Get
                Return dcIK24Ass
            End Get
        End Property

        Public ReadOnly Property IK24ApprColumn() As DataColumn
            Get
                Return dcIK24Appr
            End Get
        End Property

        Public ReadOnly Property IK24ContrColumn() As DataColumn
            Get
                Return dcIK24Contr
            End Get
        End Property

        Public ReadOnly Property IK24Column() As DataColumn
            Get
                Return dcIK24
            End Get
        End Property

        Public ReadOnly Property IK25Column() As DataColumn
            Get
                Return dcIK25
            End Get
        End Property

        Public ReadOnly Property OneriFinPrecColumn() As DataColumn
            Get
                Return dcOneriFinPrec
            End Get
        End Property

        Public ReadOnly Property SaldoIrapPrecColumn() As DataColumn
            Get
                Return dcSaldoIrapPrec
            End Get
        End Property

        Public ReadOnly Property OneriFinPrecBisColumn() As DataColumn
            Get
                Return dcOneriFinPrecBis
            End Get
        End Property

        Public ReadOnly Property CostiPrecColumn() As DataColumn
            Get
                Return dcCostiPrec
            End Get
        End Property

        Public ReadOnly Property CostiPrecBisColumn() As DataColumn
            Get
                Return dcCostiPrecBis
            End Get
        End Property

        Public ReadOnly Property IR20Column() As DataColumn
            Get
                Return dcIR20
            End Get
        End Property

        Public ReadOnly Property IR21Column() As DataColumn
            Get
                Return dcIR21
            End Get
        End Property

        Public ReadOnly Property IR22c3Column() As DataColumn
            Get
                Return dcIR22c3
            End Get
        End Property

        Public ReadOnly Property IR22c4Column() As DataColumn
            Get
                Return dcIR22c4
            End Get
        End Property

        Public ReadOnly Property IR24FlagColumn() As DataColumn
            Get
                Return dcIR24Flag
            End Get
        End Property

        Public ReadOnly Property IR23ManColumn() As DataColumn
            Get
                Return dcIR23Man
            End Get
        End Property

        Public ReadOnly Property IR23Column() As DataColumn
            Get
                Return dcIR23
            End Get
        End Property

        Public ReadOnly Property IR24Column() As DataColumn
            Get
                Return dcIR24
            End Get
        End Property

        Public ReadOnly Property IR25Column() As DataColumn
            Get
                Return dcIR25
            End Get
        End Property

        Public ReadOnly Property DiffZFUColumn() As DataColumn
            Get
                Return dcDiffZFU
            End Get
        End Property

        Public ReadOnly Property CreRivAttiRecColumn() As DataColumn
            Get
                Return dcCreRivAttiRec
            End Get
        End Property

        Public ReadOnly Property IAccDovIRColumn() As DataColumn
            Get
                Return dcIAccDovIR
            End Get
        End Property

        Public ReadOnly Property IAccVerIRColumn() As DataColumn
            Get
                Return dcIAccVerIR
            End Get
        End Property

        Public ReadOnly Property IIAccDovIRColumn() As DataColumn
            Get
                Return dcIIAccDovIR
            End Get
        End Property

        Public ReadOnly Property IIAccVerIRColumn() As DataColumn
            Get
                Return dcIIAccVerIR
            End Get
        End Property

        Public ReadOnly Property IR26Column() As DataColumn
            Get
                Return dcIR26
            End Get
        End Property

        Public ReadOnly Property CodRegColumn() As DataColumn
            Get
                Return dcCodReg
            End Get
        End Property

        Public ReadOnly Property RegioneColumn() As DataColumn
            Get
                Return dcRegione
            End Get
        End Property

        Public ReadOnly Property IrapDaVersColumn() As DataColumn
            Get
                Return dcIrapDaVers
            End Get
        End Property

        Public ReadOnly Property IR27Column() As DataColumn
            Get
                Return dcIR27
            End Get
        End Property

        Public ReadOnly Property IR28c1Column() As DataColumn
            Get
                Return dcIR28c1
            End Get
        End Property

        Public ReadOnly Property IR28c2EccZFUColumn() As DataColumn
            Get
                Return dcIR28c2EccZFU
            End Get
        End Property

        Public ReadOnly Property IR28Column() As DataColumn
            Get
                Return dcIR28
            End Get
        End Property

        Public ReadOnly Property IR29Column() As DataColumn
            Get
                Return dcIR29
            End Get
        End Property

        Public ReadOnly Property IR30Column() As DataColumn
            Get
                Return dcIR30
            End Get
        End Property

        Public ReadOnly Property IR31Column() As DataColumn
            Get
                Return dcIR31
            End Get
        End Property

        Public ReadOnly Property IS33OpzioneColumn() As DataColumn
            Get
                Return dcIS33Opzione
            End Get
        End Property

        Public ReadOnly Property IS33RevocaColumn() As DataColumn
            Get
                Return dcIS33Revoca
            End Get
        End Property

        Public ReadOnly Property IS34OpzioneColumn() As DataColumn
            Get
                Return dcIS34Opzione
            End Get
        End Property

        Public ReadOnly Property IS34RevocaColumn() As DataColumn
            Get
                Return dcIS34Revoca
            End Get
        End Property

        Public ReadOnly Property IS36Sez1Column() As DataColumn
            Get
                Return dcIS36Sez1
            End Get
        End Property

        Public ReadOnly Property IS36Cod1Column() As DataColumn
            Get
                Return dcIS36Cod1
            End Get
        End Property

        Public ReadOnly Property IS36Sez2Column() As DataColumn
            Get
                Return dcIS36Sez2
            End Get
        End Property

        Public ReadOnly Property IS36Cod2Column() As DataColumn
            Get
                Return dcIS36Cod2
            End Get
        End Property

        Public ReadOnly Property IS36Sez3Column() As DataColumn
            Get
                Return dcIS36Sez3
            End Get
        End Property

        Public ReadOnly Property IS36Cod3Column() As DataColumn
            Get
                Return dcIS36Cod3
            End Get
        End Property

        Public ReadOnly Property IS36Sez4Column() As DataColumn
            Get
                Return dcIS36Sez4
            End Get
        End Property

        Public ReadOnly Property IS36Cod4Column() As DataColumn
            Get
                Return dcIS36Cod4
            End Get
        End Property

        Public ReadOnly Property IS36Sez5Column() As DataColumn
            Get
                Return dcIS36Sez5
            End Get
        End Property

        Public ReadOnly Property IS36Cod5Column() As DataColumn
            Get
                Return dcIS36Cod5
            End Get
        End Property

        Public ReadOnly Property IR22_IstColumn() As DataColumn
            Get
                Return dcIR22_Ist
            End Get
        End Property

        Public ReadOnly Property IR23_IstColumn() As DataColumn
            Get
                Return dcIR23_Ist
            End Get
        End Property

        Public ReadOnly Property IR24_IstColumn() As DataColumn
            Get
                Return dcIR24_Ist
            End Get
        End Property

        Public ReadOnly Property IR26_IstColumn() As DataColumn
            Get
                Return dcIR26_Ist
            End Get
        End Property

        Public ReadOnly Property IR27_IstColumn() As DataColumn
            Get
                Return dcIR27_Ist
            End Get
        End Property

        Public ReadOnly Property IR28_IstColumn() As DataColumn
            Get
                Return dcIR28_Ist
            End Get
        End Property

        Public ReadOnly Property AltRegImpostaColumn() As DataColumn
            Get
                Return dcAltRegImposta
            End Get
        End Property

        Public ReadOnly Property AltRegTotImpoColumn() As DataColumn
            Get
                Return dcAltRegTotImpo
            End Get
        End Property

        Public ReadOnly Property AltRegAccoRidColumn() As DataColumn
            Get
                Return dcAltRegAccoRid
            End Get
        End Property

        Public ReadOnly Property TotAgevZFUColumn() As DataColumn
            Get
                Return dcTotAgevZFU
            End Get
        End Property

        Public ReadOnly Property TotAgAccZFUColumn() As DataColumn
            Get
                Return dcTotAgAccZFU
            End Get
        End Property

        Public ReadOnly Property IS89CompNegColumn() As DataColumn
            Get
                Return dcIS89CompNeg
            End Get
        End Property

        Public ReadOnly Property IS90ValProdColumn() As DataColumn
            Get
                Return dcIS90ValProd
            End Get
        End Property

        Public ReadOnly Property IS90PlusvEsclColumn() As DataColumn
            Get
                Return dcIS90PlusvEscl
            End Get
        End Property

        Public ReadOnly Property IK20ResiduoColumn() As DataColumn
            Get
                Return dcIK20Residuo
            End Get
        End Property

        Public ReadOnly Property IK24ResiduoColumn() As DataColumn
            Get
                Return dcIK24Residuo
            End Get
        End Property

        Public ReadOnly Property IS90AgevAnniPrecColumn() As DataColumn
            Get
                Return dcIS90AgevAnniPrec
            End Get
        End Property

        Public ReadOnly Property IS97Totalec1Column() As DataColumn
            Get
                Return dcIS97Totalec1
            End Get
        End Property

        Public ReadOnly Property IS97Totalec2Column() As DataColumn
            Get
                Return dcIS97Totalec2
            End Get
        End Property

        Public ReadOnly Property IS97Totalec2_01Column() As DataColumn
            Get
                Return dcIS97Totalec2_01
            End Get
        End Property

        Public ReadOnly Property IS97Totalec2_02Column() As DataColumn
            Get
                Return dcIS97Totalec2_02
            End Get
        End Property

        Public ReadOnly Property IS97Totalec2_03Column() As DataColumn
            Get
                Return dcIS97Totalec2_03
            End Get
        End Property

        Public ReadOnly Property IS97Totalec2_04Column() As DataColumn
            Get
                Return dcIS97Totalec2_04
            End Get
        End Property

        Public ReadOnly Property IS97Totalec2_05Column() As DataColumn
            Get
                Return dcIS97Totalec2_05
            End Get
        End Property

        Public ReadOnly Property IS97Totalec2_06Column() As DataColumn
            Get
                Return dcIS97Totalec2_06
            End Get
        End Property

        Public ReadOnly Property IS97Totalec2_07Column() As DataColumn
            Get
                Return dcIS97Totalec2_07
            End Get
        End Property

        Public ReadOnly Property IS97Totalec2_08Column() As DataColumn
            Get
                Return dcIS97Totalec2_08
            End Get
        End Property

        Public ReadOnly Property IS97Totalec2_09Column() As DataColumn
            Get
                Return dcIS97Totalec2_09
            End Get
        End Property

        Public ReadOnly Property IS97Totalec2_10Column() As DataColumn
            Get
                Return dcIS97Totalec2_10
            End Get
        End Property

        Public ReadOnly Property IS97Totalec2_11Column() As DataColumn
            Get
                Return dcIS97Totalec2_11
            End Get
        End Property

        Public ReadOnly Property IS97Totalec2_12Column() As DataColumn
            Get
                Return dcIS97Totalec2_12
            End Get
        End Property

        Public ReadOnly Property IS97Totalec2_13Column() As DataColumn
            Get
                Return dcIS97Totalec2_13
            End Get
        End Property

        Public ReadOnly Property IS97Totalec2_14Column() As DataColumn
            Get
                Return dcIS97Totalec2_14
            End Get
        End Property

        Public ReadOnly Property IS97Totalec2_15Column() As DataColumn
            Get
                Return dcIS97Totalec2_15
            End Get
        End Property

        Public ReadOnly Property IS97Totalec2_16Column() As DataColumn
            Get
                Return dcIS97Totalec2_16
            End Get
        End Property

        Public ReadOnly Property IS97Totalec2_17Column() As DataColumn
            Get
                Return dcIS97Totalec2_17
            End Get
        End Property

        Public ReadOnly Property IS97Totalec2_18Column() As DataColumn
            Get
                Return dcIS97Totalec2_18
            End Get
        End Property

        Public ReadOnly Property IS97Totalec2_19Column() As DataColumn
            Get
                Return dcIS97Totalec2_19
            End Get
        End Property

        Public ReadOnly Property IS97Totalec2_20Column() As DataColumn
            Get
                Return dcIS97Totalec2_20
            End Get
        End Property

        Public ReadOnly Property IS97Totalec2_21Column() As DataColumn
            Get
                Return dcIS97Totalec2_21
            End Get
        End Property

        Public ReadOnly Property UtiCreIrapColumn() As DataColumn
            Get
                Return dcUtiCreIrap
            End Get
        End Property

        Public ReadOnly Property ModCompIntColumn() As DataColumn
            Get
                Return dcModCompInt
            End Get
        End Property

        Public ReadOnly Property IS90RecTassPlusvColumn() As DataColumn
            Get
                Return dcIS90RecTassPlusv
            End Get
        End Property

        Public ReadOnly Property NumModIS201Column() As DataColumn
            Get
                Return dcNumModIS201
            End Get
        End Property

        Public ReadOnly Property NumModIS202Column() As DataColumn
            Get
                Return dcNumModIS202
            End Get
        End Property

        Public ReadOnly Property TotImpSpetUltColumn() As DataColumn
            Get
                Return dcTotImpSpetUlt
            End Get
        End Property

        Public ReadOnly Property NumRighiProgColumn() As DataColumn
            Get
                Return dcNumRighiProg
            End Get
        End Property

        Public ReadOnly Property NumRighiUltColumn() As DataColumn
            Get
                Return dcNumRighiUlt
            End Get
        End Property

        Public ReadOnly Property TipoAiutoColumn() As DataColumn
            Get
                Return dcTipoAiuto
            End Get
        End Property

        Public ReadOnly Property CodAiutoColumn() As DataColumn
            Get
                Return dcCodAiuto
            End Get
        End Property

        Public ReadOnly Property CodRegBaseColumn() As DataColumn
            Get
                Return dcCodRegBase
            End Get
        End Property

        Public ReadOnly Property QuadroColumn() As DataColumn
            Get
                Return dcQuadro
            End Get
        End Property

        Public ReadOnly Property TipoNormaColumn() As DataColumn
            Get
                Return dcTipoNorma
            End Get
        End Property

        Public ReadOnly Property AnnoColumn() As DataColumn
            Get
                Return dcAnno
            End Get
        End Property

        Public ReadOnly Property NumeroColumn() As DataColumn
            Get
                Return dcNumero
            End Get
        End Property

        Public ReadOnly Property ArticoloColumn() As DataColumn
            Get
                Return dcArticolo
            End Get
        End Property

        Public ReadOnly Property EstensioneColumn() As DataColumn
            Get
                Return dcEstensione
            End Get
        End Property

        Public ReadOnly Property Comma_NumColumn() As DataColumn
            Get
                Return dcComma_Num
            End Get
        End Property

        Public ReadOnly Property Comma_EstColumn() As DataColumn
            Get
                Return dcComma_Est
            End Get
        End Property

        Public ReadOnly Property Comma_LetColumn() As DataColumn
            Get
                Return dcComma_Let
            End Get
        End Property

        Public ReadOnly Property CodCarColumn() As DataColumn
            Get
                Return dcCodCar
            End Get
        End Property

        Public ReadOnly Property CodForGiuColumn() As DataColumn
            Get
                Return dcCodForGiu
            End Get
        End Property

        Public ReadOnly Property DimImpresaColumn() As DataColumn
            Get
                Return dcDimImpresa
            End Get
        End Property

        Public ReadOnly Property CodAttColumn() As DataColumn
            Get
                Return dcCodAtt
            End Get
        End Property

        Public ReadOnly Property SettoreColumn() As DataColumn
            Get
                Return dcSettore
            End Get
        End Property

        Public ReadOnly Property TipoSIEGColumn() As DataColumn
            Get
                Return dcTipoSIEG
            End Get
        End Property

        Public ReadOnly Property ImportoColumn() As DataColumn
            Get
                Return dcImporto
            End Get
        End Property

        Public ReadOnly Property DataIniColumn() As DataColumn
            Get
                Return dcDataIni
            End Get
        End Property

        Public ReadOnly Property DataFinColumn() As DataColumn
            Get
                Return dcDataFin
            End Get
        End Property

        Public ReadOnly Property CodRegProgColumn() As DataColumn
            Get
                Return dcCodRegProg
            End Get
        End Property

        Public ReadOnly Property CodComColumn() As DataColumn
            Get
                Return dcCodCom
            End Get
        End Property

        Public ReadOnly Property TipologiaCostiColumn() As DataColumn
            Get
                Return dcTipologiaCosti
            End Get
        End Property

        Public ReadOnly Property CostiAgevColumn() As DataColumn
            Get
                Return dcCostiAgev
            End Get
        End Property

        Public ReadOnly Property IntAiutoColumn() As DataColumn
            Get
                Return dcIntAiuto
            End Get
        End Property

        Public ReadOnly Property ImpAiutoSpetColumn() As DataColumn
            Get
                Return dcImpAiutoSpet
            End Get
        End Property

        Public ReadOnly Property ParIva1Column() As DataColumn
            Get
                Return dcParIva1
            End Get
        End Property

        Public ReadOnly Property ParIva2Column() As DataColumn
            Get
                Return dcParIva2
            End Get
        End Property

        Public ReadOnly Property ParIva3Column() As DataColumn
            Get
                Return dcParIva3
            End Get
        End Property

        Public ReadOnly Property ParIva4Column() As DataColumn
            Get
                Return dcParIva4
            End Get
        End Property

        Public ReadOnly Property ParIva5Column() As DataColumn
            Get
                Return dcParIva5
            End Get
        End Property

        Public ReadOnly Property ParIva6Column() As DataColumn
            Get
                Return dcParIva6
            End Get
        End Property

        Public ReadOnly Property NumRighi1UltUnicaColumn() As DataColumn
            Get
                Return dcNumRighi1UltUnica
            End Get
        End Property

        Public ReadOnly Property AliCampioneColumn() As DataColumn
            Get
                Return dcAliCampione
            End Get
        End Property

        Public ReadOnly Property ImpCampioneColumn() As DataColumn
            Get
                Return dcImpCampione
            End Get
        End Property

        Public ReadOnly Property ImpCampioneUltColumn() As DataColumn
            Get
                Return dcImpCampioneUlt
            End Get
        End Property

        Public ReadOnly Property TotAbbattimentoColumn() As DataColumn
            Get
                Return dcTotAbbattimento
            End Get
        End Property

        Public ReadOnly Property TotImpCampioneColumn() As DataColumn
            Get
                Return dcTotImpCampione
            End Get
        End Property

        Public ReadOnly Property NumModIS210Column() As DataColumn
            Get
                Return dcNumModIS210
            End Get
        End Property

        Public ReadOnly Property NumRighi1UltIS210Column() As DataColumn
            Get
                Return dcNumRighi1UltIS210
            End Get
        End Property

        Public ReadOnly Property IS90ValProdEsclDocColumn() As DataColumn
            Get
                Return dcIS90ValProdEsclDoc
            End Get
        End Property

        Public ReadOnly Property IS90PlusvEsclDocColumn() As DataColumn
            Get
                Return dcIS90PlusvEsclDoc
            End Get
        End Property

        Public ReadOnly Property NumModIS211Column() As DataColumn
            Get
                Return dcNumModIS211
            End Get
        End Property

        Public ReadOnly Property CodAliCampioneColumn() As DataColumn
            Get
                Return dcCodAliCampione
            End Get
        End Property

        Public ReadOnly Property ProdEuroCampioneColumn() As DataColumn
            Get
                Return dcProdEuroCampione
            End Get
        End Property

        Public ReadOnly Property ProdFranchiCampioneColumn() As DataColumn
            Get
                Return dcProdFranchiCampione
            End Get
        End Property

        Public ReadOnly Property NumRighi1UltIS211Column() As DataColumn
            Get
                Return dcNumRighi1UltIS211
            End Get
        End Property

        Public ReadOnly Property RipEuroCampioneColumn() As DataColumn
            Get
                Return dcRipEuroCampione
            End Get
        End Property

        Public ReadOnly Property RipFranchiCampioneColumn() As DataColumn
            Get
                Return dcRipFranchiCampione
            End Get
        End Property

        Public ReadOnly Property IS220ResiduoColumn() As DataColumn
            Get
                Return dcIS220Residuo
            End Get
        End Property

        Public ReadOnly Property CredImpAllogSocColumn() As DataColumn
            Get
                Return dcCredImpAllogSoc
            End Get
        End Property

        Public ReadOnly Property CredRipAllogSocColumn() As DataColumn
            Get
                Return dcCredRipAllogSoc
            End Get
        End Property

        Public ReadOnly Property NumModIS231Column() As DataColumn
            Get
                Return dcNumModIS231
            End Get
        End Property

        Public ReadOnly Property AmmCompVerCOVIDColumn() As DataColumn
            Get
                Return dcAmmCompVerCOVID
            End Get
        End Property

        Public ReadOnly Property NumRifTransfColumn() As DataColumn
            Get
                Return dcNumRifTransf
            End Get
        End Property

        Public ReadOnly Property AmmCompCOVID_RIP231Column() As DataColumn
            Get
                Return dcAmmCompCOVID_RIP231
            End Get
        End Property

        Public ReadOnly Property TotImpDebVersF24Column() As DataColumn
            Get
                Return dcTotImpDebVersF24
            End Get
        End Property

        Public ReadOnly Property TotImpDebVersTesColumn() As DataColumn
            Get
                Return dcTotImpDebVersTes
            End Get
        End Property

        Public ReadOnly Property NumModIS240Column() As DataColumn
            Get
                Return dcNumModIS240
            End Get
        End Property

        Public ReadOnly Property NumRighiMeccFrontColumn() As DataColumn
            Get
                Return dcNumRighiMeccFront
            End Get
        End Property

        Public ReadOnly Property IK19PatentBoxColumn() As DataColumn
            Get
                Return dcIK19PatentBox
            End Get
        End Property

        Public ReadOnly Property AssImpUnicaColumn() As DataColumn
            Get
                Return dcAssImpUnica
            End Get
        End Property

        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return dcSys_NumDic
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_049Row
            Get
                Return CType(Rows(index), _760_049Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            Dim cln As _760_049DataTable = CType(MyBase.Clone, _760_049DataTable)
            cln.InitVars()
            Return cln
        End Function

        Public Function New_760_049Row() As _760_049Row
            Return CType(NewRow, _760_049Row)
        End Function

        Public Sub Remove_760_049Row(ByVal row As _760_049Row)
            Rows.Remove(row)
        End Sub

        Public Sub Add_760_049Row(ByVal row As _760_049Row)
            Rows.Add(row)
        End Sub

        Public Shadows Function GetEnumerator() As System.Collections.IEnumerator _
          Implements System.Collections.IEnumerable.GetEnumerator
            Return Rows.GetEnumerator()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_049Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_049Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _760_049Row
            Return CType(Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _760_049Row)
        End Function

    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _760_049Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Private dt760_049 As _760_049DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt760_049 = DirectCast(Me.Table, _760_049DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(dt760_049.FLAGColumn), dt760_049.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_049.FLAGColumn), Value, dt760_049.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt760_049.DatVarColumn), dt760_049.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_049.DatVarColumn), Value, dt760_049.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt760_049.OraVarColumn), dt760_049.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_049.OraVarColumn), Value, dt760_049.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt760_049.FlagEditColumn), dt760_049.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_049.FlagEditColumn), Value, dt760_049.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadre() As String
            Get
                Return GetFieldString(Me(dt760_049.ChiavePadreColumn), dt760_049.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_049.ChiavePadreColumn), Value, dt760_049.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt760_049.ChiaveCustomColumn), dt760_049.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_049.ChiaveCustomColumn), Value, dt760_049.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
