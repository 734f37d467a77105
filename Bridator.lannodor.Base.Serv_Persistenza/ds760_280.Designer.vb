Option Strict Off
Option Explicit On

Partial Public Class ds760_280
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_280DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        Public ReadOnly Property AltreSpCoCoCoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAltreSpCoCoCo
            End Get
        End Property
        
        Public ReadOnly Property AltreSpLavDipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAltreSpLavDip
            End Get
        End Property
        
        Public ReadOnly Property SpBeni516EuroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSpBeni516Euro
            End Get
        End Property
        
        Public ReadOnly Property AmmBeniStrumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAmmBeniStrum
            End Get
        End Property
        
        Public ReadOnly Property AltreQuoteAmmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAltreQuoteAmm
            End Get
        End Property
        
        Public ReadOnly Property AccantonamentiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAccantonamenti
            End Get
        End Property
        
        Public ReadOnly Property AbRivisteGiornaliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAbRivisteGiornali
            End Get
        End Property
        
        Public ReadOnly Property AltriOneriGestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAltriOneriGest
            End Get
        End Property
        
        Public ReadOnly Property AssSoloLavoroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAssSoloLavoro
            End Get
        End Property
        
        Public ReadOnly Property AltriCompNegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAltriCompNeg
            End Get
        End Property
        
        Public ReadOnly Property AltroGestFinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAltroGestFin
            End Get
        End Property
        
        Public ReadOnly Property AltriIntOneriFinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAltriIntOneriFin
            End Get
        End Property
        
        Public ReadOnly Property BeniLocFinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcBeniLocFin
            End Get
        End Property
        
        Public ReadOnly Property AltriBeniStrumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAltriBeniStrum
            End Get
        End Property
        
        Public ReadOnly Property ContrAmmSociColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcContrAmmSoci
            End Get
        End Property
        
        Public ReadOnly Property CanoniB_StrumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCanoniB_Strum
            End Get
        End Property
        
        Public ReadOnly Property RicaviColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRicavi
            End Get
        End Property
        
        Public ReadOnly Property RicaviTotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRicaviTot
            End Get
        End Property
        
        Public ReadOnly Property AltriProvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAltriProv
            End Get
        End Property
        
        Public ReadOnly Property AltriProvPosTotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAltriProvPosTot
            End Get
        End Property
        
        Public ReadOnly Property EsIniOpereColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEsIniOpere
            End Get
        End Property
        
        Public ReadOnly Property RimFinOpereColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRimFinOpere
            End Get
        End Property
        
        Public ReadOnly Property EsIniMerci_TotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEsIniMerci_Tot
            End Get
        End Property
        
        Public ReadOnly Property RimFinMerci_TotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRimFinMerci_Tot
            End Get
        End Property
        
        Public ReadOnly Property SpeAcqServiziCalcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSpeAcqServiziCalc
            End Get
        End Property
        
        Public ReadOnly Property EsIniMerci_MinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEsIniMerci_Min
            End Get
        End Property
        
        Public ReadOnly Property RimFinMerci_MinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRimFinMerci_Min
            End Get
        End Property
        
        Public ReadOnly Property CostoGodiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCostoGodi
            End Get
        End Property
        
        Public ReadOnly Property SpeseLavDipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSpeseLavDip
            End Get
        End Property
        
        Public ReadOnly Property QuoAmmSpeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQuoAmmSpe
            End Get
        End Property
        
        Public ReadOnly Property Accantonamenti_TotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAccantonamenti_Tot
            End Get
        End Property
        
        Public ReadOnly Property Accantonamenti_IndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAccantonamenti_Ind
            End Get
        End Property
        
        Public ReadOnly Property OneriDiversiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOneriDiversi
            End Get
        End Property
        
        Public ReadOnly Property GestioneFinCalcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcGestioneFinCalc
            End Get
        End Property
        
        Public ReadOnly Property InteressiFinCalcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcInteressiFinCalc
            End Get
        End Property
        
        Public ReadOnly Property ValBeniStrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcValBeniStr
            End Get
        End Property
        
        Public ReadOnly Property QuadraturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQuadratura
            End Get
        End Property
        
        Public ReadOnly Property RedditoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddito
            End Get
        End Property
        
        Public ReadOnly Property TerFabbImpoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTerFabbImpo
            End Get
        End Property
        
        Public ReadOnly Property TerFabbImpo_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTerFabbImpo_Flag
            End Get
        End Property
        
        Public ReadOnly Property PerdCreditiDedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerdCreditiDed
            End Get
        End Property
        
        Public ReadOnly Property PerdCredDed_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPerdCredDed_Flag
            End Get
        End Property
        
        Public ReadOnly Property AltriCompPosDaRedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAltriCompPosDaRed
            End Get
        End Property
        
        Public ReadOnly Property AltriCompNegDaRedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAltriCompNegDaRed
            End Get
        End Property
        
        Public ReadOnly Property ErogLibDaContabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcErogLibDaContab
            End Get
        End Property
        
        Public ReadOnly Property ErogLibIndedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcErogLibInded
            End Get
        End Property
        
        Public ReadOnly Property ErogLibDedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcErogLibDed
            End Get
        End Property
        
        Public ReadOnly Property IntPass_Ind_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIntPass_Ind_Flag
            End Get
        End Property
        
        Public ReadOnly Property BeniDistrAggioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcBeniDistrAggio
            End Get
        End Property
        
        Public ReadOnly Property BeniDistrTotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcBeniDistrTot
            End Get
        End Property
        
        Public ReadOnly Property MaggiorazioniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMaggiorazioni
            End Get
        End Property
        
        Public ReadOnly Property TrasferimentiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTrasferimenti
            End Get
        End Property
        
        Public ReadOnly Property MinusvalenzeF23Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcMinusvalenzeF23
            End Get
        End Property
        
        Public ReadOnly Property AccTFRFondiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAccTFRFondi
            End Get
        End Property
        
        Public ReadOnly Property EsenteIvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEsenteIva
            End Get
        End Property
        
        Public ReadOnly Property VolAffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcVolAff
            End Get
        End Property
        
        Public ReadOnly Property AltreOpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAltreOp
            End Get
        End Property
        
        Public ReadOnly Property IvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIva
            End Get
        End Property
        
        Public ReadOnly Property IvaDiCuiAnniPrecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIvaDiCuiAnniPrec
            End Get
        End Property
        
        Public ReadOnly Property IvaDiCuiAnnoCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIvaDiCuiAnnoCorr
            End Get
        End Property
        
        Public ReadOnly Property IvaIntrattenimentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIvaIntrattenimento
            End Get
        End Property
        
        Public ReadOnly Property AltraIvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAltraIva
            End Get
        End Property
        
        Public ReadOnly Property F32_StudiBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcF32_StudiB
            End Get
        End Property
        
        Public ReadOnly Property F35_StudiCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcF35_StudiC
            End Get
        End Property
        
        Public ReadOnly Property SplitPaymentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSplitPayment
            End Get
        End Property
        
        Public ReadOnly Property IntCanoniImm_TotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIntCanoniImm_Tot
            End Get
        End Property
        
        Public ReadOnly Property IntCanoniMat_TotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIntCanoniMat_Tot
            End Get
        End Property
        
        Public ReadOnly Property IntCanoniImm_DedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIntCanoniImm_Ded
            End Get
        End Property
        
        Public ReadOnly Property IntCanoniMat_DedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIntCanoniMat_Ded
            End Get
        End Property
        
        Public ReadOnly Property TotCompPosNegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotCompPosNeg
            End Get
        End Property
        
        Public ReadOnly Property FlagCassaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagCassa
            End Get
        End Property
        
        Public ReadOnly Property CompPosZ901Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompPosZ901
            End Get
        End Property
        
        Public ReadOnly Property CompPosZ902Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompPosZ902
            End Get
        End Property
        
        Public ReadOnly Property CompPosZ903Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompPosZ903
            End Get
        End Property
        
        Public ReadOnly Property CompPosZ904Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCompPosZ904
            End Get
        End Property
        
        Public ReadOnly Property AltriCompNegDaRed_FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAltriCompNegDaRed_F
            End Get
        End Property
        
        Public ReadOnly Property Maggiorazioni_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMaggiorazioni_Flag
            End Get
        End Property
        
        Public ReadOnly Property Sys_NumArcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property
        
        Public ReadOnly Property Sys_IdentityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property
        
        Public ReadOnly Property Sys_NumDicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_280Row
            Get
                Return CType(Me.Rows(index), _760_280Row)
            End Get
        End Property
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As _760_280DataTable = CType(MyBase.Clone, _760_280DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Public Function New_760_280Row() As _760_280Row
            Return CType(Me.NewRow, _760_280Row)
        End Function
        
        Public Sub Remove_760_280Row(ByVal row As _760_280Row)
            Me.Rows.Remove(row)
        End Sub
        
        Public Overloads Sub Add_760_280Row(ByVal row As _760_280Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _760_280Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_760_280Row)
        End Function
        
        Public Overloads Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_280Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_280Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _760_280Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dt760_280 As _760_280DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dt760_280 = CType(Me.Table,_760_280DataTable)
        End Sub
        
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_280.FLAGColumn),Me.dt760_280.FLAGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_280.FLAGColumn),value,Me.dt760_280.FLAGColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_280.DatVarColumn),Me.dt760_280.DatVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_280.DatVarColumn),value,Me.dt760_280.DatVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_280.OraVarColumn),Me.dt760_280.OraVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_280.OraVarColumn),value,Me.dt760_280.OraVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_280.FlagEditColumn),Me.dt760_280.FlagEditColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_280.FlagEditColumn),value,Me.dt760_280.FlagEditColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadreDic() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_280.ChiavePadreDicColumn),Me.dt760_280.ChiavePadreDicColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_280.ChiavePadreDicColumn),value,Me.dt760_280.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadreCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_280.ChiavePadreCustomColumn),Me.dt760_280.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_280.ChiavePadreCustomColumn),value,Me.dt760_280.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_280.ChiaveCustomColumn),Me.dt760_280.ChiaveCustomColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_280.ChiaveCustomColumn),value,Me.dt760_280.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property ForzaDati() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_280.ForzaDatiColumn),Me.dt760_280.ForzaDatiColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_280.ForzaDatiColumn),value,Me.dt760_280.ForzaDatiColumn.ColumnName)
            End Set
        End Property
        
        Public Property Plusv_Rateizz() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.Plusv_RateizzColumn),Me.dt760_280.Plusv_RateizzColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_280.Plusv_RateizzColumn),value,Me.dt760_280.Plusv_RateizzColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Plusv_Rateizz(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.Plusv_RateizzColumn),Me.dt760_280.Plusv_RateizzColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Plusv_NoRateizz() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.Plusv_NoRateizzColumn),Me.dt760_280.Plusv_NoRateizzColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_280.Plusv_NoRateizzColumn),value,Me.dt760_280.Plusv_NoRateizzColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Plusv_NoRateizz(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.Plusv_NoRateizzColumn),Me.dt760_280.Plusv_NoRateizzColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Comp95c5_Es() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.Comp95c5_EsColumn),Me.dt760_280.Comp95c5_EsColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_280.Comp95c5_EsColumn),value,Me.dt760_280.Comp95c5_EsColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Comp95c5_Es(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.Comp95c5_EsColumn),Me.dt760_280.Comp95c5_EsColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Comp95c5NoSoc_Es() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.Comp95c5NoSoc_EsColumn),Me.dt760_280.Comp95c5NoSoc_EsColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_280.Comp95c5NoSoc_EsColumn),value,Me.dt760_280.Comp95c5NoSoc_EsColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Comp95c5NoSoc_Es(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.Comp95c5NoSoc_EsColumn),Me.dt760_280.Comp95c5NoSoc_EsColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SpeseMan() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.SpeseManColumn),Me.dt760_280.SpeseManColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_280.SpeseManColumn),value,Me.dt760_280.SpeseManColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SpeseMan(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.SpeseManColumn),Me.dt760_280.SpeseManColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SpeseMan_Es() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.SpeseMan_EsColumn),Me.dt760_280.SpeseMan_EsColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_280.SpeseMan_EsColumn),value,Me.dt760_280.SpeseMan_EsColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SpeseMan_Es(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.SpeseMan_EsColumn),Me.dt760_280.SpeseMan_EsColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Comp95c5Prof_Es() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.Comp95c5Prof_EsColumn),Me.dt760_280.Comp95c5Prof_EsColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_280.Comp95c5Prof_EsColumn),value,Me.dt760_280.Comp95c5Prof_EsColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
