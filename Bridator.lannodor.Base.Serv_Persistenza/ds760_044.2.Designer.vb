Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_044
    Inherits DataSetBase
    
    Partial Public Class _760_044DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
        
        Public ReadOnly Property RitAttColumn() As System.Data.DataColumn
            Get
                Return Me.dcRitAtt
            End Get
        End Property
        
        Public ReadOnly Property RitBonificiColumn() As System.Data.DataColumn
            Get
                Return Me.dcRitBonifici
            End Get
        End Property
        
        Public ReadOnly Property TotRitenuteColumn() As System.Data.DataColumn
            Get
                Return Me.dcTotRitenute
            End Get
        End Property
        
        Public ReadOnly Property ReddTrustPNColumn() As System.Data.DataColumn
            Get
                Return Me.dcReddTrustPN
            End Get
        End Property
        
        Public ReadOnly Property TotRitenutePNColumn() As System.Data.DataColumn
            Get
                Return Me.dcTotRitenutePN
            End Get
        End Property
        
        Public ReadOnly Property AV_CreFondC1Column() As System.Data.DataColumn
            Get
                Return Me.dcAV_CreFondC1
            End Get
        End Property
        
        Public ReadOnly Property AV_CreFondTrustColumn() As System.Data.DataColumn
            Get
                Return Me.dcAV_CreFondTrust
            End Get
        End Property
        
        Public ReadOnly Property AV_CreEsteroC1Column() As System.Data.DataColumn
            Get
                Return Me.dcAV_CreEsteroC1
            End Get
        End Property
        
        Public ReadOnly Property AV_CreEsteroTrustColumn() As System.Data.DataColumn
            Get
                Return Me.dcAV_CreEsteroTrust
            End Get
        End Property
        
        Public ReadOnly Property AV_RitC1Column() As System.Data.DataColumn
            Get
                Return Me.dcAV_RitC1
            End Get
        End Property
        
        Public ReadOnly Property AV_RitTrustColumn() As System.Data.DataColumn
            Get
                Return Me.dcAV_RitTrust
            End Get
        End Property
        
        Public ReadOnly Property AV_EccTrasC1Column() As System.Data.DataColumn
            Get
                Return Me.dcAV_EccTrasC1
            End Get
        End Property
        
        Public ReadOnly Property AV_CreAltriC1Column() As System.Data.DataColumn
            Get
                Return Me.dcAV_CreAltriC1
            End Get
        End Property
        
        Public ReadOnly Property AV_CreAltriTrustColumn() As System.Data.DataColumn
            Get
                Return Me.dcAV_CreAltriTrust
            End Get
        End Property
        
        Public ReadOnly Property AV_AccTrasC1Column() As System.Data.DataColumn
            Get
                Return Me.dcAV_AccTrasC1
            End Get
        End Property
        
        Public ReadOnly Property AV_AccTrasTrustColumn() As System.Data.DataColumn
            Get
                Return Me.dcAV_AccTrasTrust
            End Get
        End Property
        
        Public ReadOnly Property AV_ImpEstereC1Column() As System.Data.DataColumn
            Get
                Return Me.dcAV_ImpEstereC1
            End Get
        End Property
        
        Public ReadOnly Property AV_ImpEstereTrustColumn() As System.Data.DataColumn
            Get
                Return Me.dcAV_ImpEstereTrust
            End Get
        End Property
        
        Public ReadOnly Property AV_ImpSostC1Column() As System.Data.DataColumn
            Get
                Return Me.dcAV_ImpSostC1
            End Get
        End Property
        
        Public ReadOnly Property AV_ImpSostTrustColumn() As System.Data.DataColumn
            Get
                Return Me.dcAV_ImpSostTrust
            End Get
        End Property
        
        Public ReadOnly Property InsusRimanenzeColumn() As System.Data.DataColumn
            Get
                Return Me.dcInsusRimanenze
            End Get
        End Property
        
        Public ReadOnly Property RimFinaliArt92Column() As System.Data.DataColumn
            Get
                Return Me.dcRimFinaliArt92
            End Get
        End Property
        
        Public ReadOnly Property RimFinaliArt93Column() As System.Data.DataColumn
            Get
                Return Me.dcRimFinaliArt93
            End Get
        End Property
        
        Public ReadOnly Property RimFinaliArt94Column() As System.Data.DataColumn
            Get
                Return Me.dcRimFinaliArt94
            End Get
        End Property
        
        Public ReadOnly Property RimFinAggiColumn() As System.Data.DataColumn
            Get
                Return Me.dcRimFinAggi
            End Get
        End Property
        
        Public ReadOnly Property DifferenzaIresColumn() As System.Data.DataColumn
            Get
                Return Me.dcDifferenzaIres
            End Get
        End Property
        
        Public ReadOnly Property DedCarbIresColumn() As System.Data.DataColumn
            Get
                Return Me.dcDedCarbIres
            End Get
        End Property
        
        Public ReadOnly Property DifferenzaRid_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcDifferenzaRid_Ires
            End Get
        End Property
        
        Public ReadOnly Property ReddPart_c3_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcReddPart_c3_Ires
            End Get
        End Property
        
        Public ReadOnly Property ReddPart_TOT_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcReddPart_TOT_Ires
            End Get
        End Property
        
        Public ReadOnly Property PerdPart_TOT_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcPerdPart_TOT_Ires
            End Get
        End Property
        
        Public ReadOnly Property PerditeNoComp_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcPerditeNoComp_Ires
            End Get
        End Property
        
        Public ReadOnly Property ReddLordo_c2_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcReddLordo_c2_Ires
            End Get
        End Property
        
        Public ReadOnly Property PerdNoCompIll_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcPerdNoCompIll_Ires
            End Get
        End Property
        
        Public ReadOnly Property PerdNoCompPN_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcPerdNoCompPN_Ires
            End Get
        End Property
        
        Public ReadOnly Property PerdNoCompPNIll_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcPerdNoCompPNIll_Ires
            End Get
        End Property
        
        Public ReadOnly Property ErogLib_c2_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcErogLib_c2_Ires
            End Get
        End Property
        
        Public ReadOnly Property ProvEse_c2_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcProvEse_c2_Ires
            End Get
        End Property
        
        Public ReadOnly Property PerdPN_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcPerdPN_Ires
            End Get
        End Property
        
        Public ReadOnly Property RedPerd_EncSpPf_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcRedPerd_EncSpPf_Ires
            End Get
        End Property
        
        Public ReadOnly Property PerditeAnno_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcPerditeAnno_Ires
            End Get
        End Property
        
        Public ReadOnly Property PerditeComp_c1_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcPerditeComp_c1_Ires
            End Get
        End Property
        
        Public ReadOnly Property PerditeComp_c2_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcPerditeComp_c2_Ires
            End Get
        End Property
        
        Public ReadOnly Property PerditeComp_c3_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcPerditeComp_c3_Ires
            End Get
        End Property
        
        Public ReadOnly Property ReddTrustPN_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcReddTrustPN_Ires
            End Get
        End Property
        
        Public ReadOnly Property Reddito_ENC_PF_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcReddito_ENC_PF_Ires
            End Get
        End Property
        
        Public ReadOnly Property PlusvRat_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcPlusvRat_c1
            End Get
        End Property
        
        Public ReadOnly Property PlusvRat_c2Column() As System.Data.DataColumn
            Get
                Return Me.dcPlusvRat_c2
            End Get
        End Property
        
        Public ReadOnly Property QuotaPlusv_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcQuotaPlusv_c1
            End Get
        End Property
        
        Public ReadOnly Property QuotaPlusv_c2Column() As System.Data.DataColumn
            Get
                Return Me.dcQuotaPlusv_c2
            End Get
        End Property
        
        Public ReadOnly Property ContrRat_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcContrRat_c1
            End Get
        End Property
        
        Public ReadOnly Property QuotaContr_c2Column() As System.Data.DataColumn
            Get
                Return Me.dcQuotaContr_c2
            End Get
        End Property
        
        Public ReadOnly Property AgevTerrTipo_1Column() As System.Data.DataColumn
            Get
                Return Me.dcAgevTerrTipo_1
            End Get
        End Property
        
        Public ReadOnly Property AgevTerrStato_1Column() As System.Data.DataColumn
            Get
                Return Me.dcAgevTerrStato_1
            End Get
        End Property
        
        Public ReadOnly Property AgevTerrAnnDecor_1Column() As System.Data.DataColumn
            Get
                Return Me.dcAgevTerrAnnDecor_1
            End Get
        End Property
        
        Public ReadOnly Property AgevTerrAnnRich_1Column() As System.Data.DataColumn
            Get
                Return Me.dcAgevTerrAnnRich_1
            End Get
        End Property
        
        Public ReadOnly Property AgevTerrPr_1Column() As System.Data.DataColumn
            Get
                Return Me.dcAgevTerrPr_1
            End Get
        End Property
        
        Public ReadOnly Property AvegTerrReddito_1Column() As System.Data.DataColumn
            Get
                Return Me.dcAvegTerrReddito_1
            End Get
        End Property
        
        Public ReadOnly Property AgevTerrTipo_2Column() As System.Data.DataColumn
            Get
                Return Me.dcAgevTerrTipo_2
            End Get
        End Property
        
        Public ReadOnly Property AgevTerrStato_2Column() As System.Data.DataColumn
            Get
                Return Me.dcAgevTerrStato_2
            End Get
        End Property
        
        Public ReadOnly Property AgevTerrAnnDecor_2Column() As System.Data.DataColumn
            Get
                Return Me.dcAgevTerrAnnDecor_2
            End Get
        End Property
        
        Public ReadOnly Property AgevTerrAnnRich_2Column() As System.Data.DataColumn
            Get
                Return Me.dcAgevTerrAnnRich_2
            End Get
        End Property
        
        Public ReadOnly Property AgevTerrPr_2Column() As System.Data.DataColumn
            Get
                Return Me.dcAgevTerrPr_2
            End Get
        End Property
        
        Public ReadOnly Property AvegTerrReddito_2Column() As System.Data.DataColumn
            Get
                Return Me.dcAvegTerrReddito_2
            End Get
        End Property
        
        Public ReadOnly Property AgevTerrTipo_3Column() As System.Data.DataColumn
            Get
                Return Me.dcAgevTerrTipo_3
            End Get
        End Property
        
        Public ReadOnly Property AgevTerrStato_3Column() As System.Data.DataColumn
            Get
                Return Me.dcAgevTerrStato_3
            End Get
        End Property
        
        Public ReadOnly Property AgevTerrAnnDecor_3Column() As System.Data.DataColumn
            Get
                Return Me.dcAgevTerrAnnDecor_3
            End Get
        End Property
        
        Public ReadOnly Property AgevTerrAnnRich_3Column() As System.Data.DataColumn
            Get
                Return Me.dcAgevTerrAnnRich_3
            End Get
        End Property
        
        Public ReadOnly Property AgevTerrPr_3Column() As System.Data.DataColumn
            Get
                Return Me.dcAgevTerrPr_3
            End Get
        End Property
        
        Public ReadOnly Property AvegTerrReddito_3Column() As System.Data.DataColumn
            Get
                Return Me.dcAvegTerrReddito_3
            End Get
        End Property
        
        Public ReadOnly Property AgevTerrTotRedditoColumn() As System.Data.DataColumn
            Get
                Return Me.dcAgevTerrTotReddito
            End Get
        End Property
        
        Public ReadOnly Property RicProv_S24Column() As System.Data.DataColumn
            Get
                Return Me.dcRicProv_S24
            End Get
        End Property
        
        Public ReadOnly Property RicProvAttIst_S25Column() As System.Data.DataColumn
            Get
                Return Me.dcRicProvAttIst_S25
            End Get
        End Property
        
        Public ReadOnly Property SpeseCompNeg_S26Column() As System.Data.DataColumn
            Get
                Return Me.dcSpeseCompNeg_S26
            End Get
        End Property
        
        Public ReadOnly Property RisAnteTrasf_S44Column() As System.Data.DataColumn
            Get
                Return Me.dcRisAnteTrasf_S44
            End Get
        End Property
        
        Public ReadOnly Property RisDivCopPerd_S45Column() As System.Data.DataColumn
            Get
                Return Me.dcRisDivCopPerd_S45
            End Get
        End Property
        
        Public ReadOnly Property RisSenzaOrigine_S46Column() As System.Data.DataColumn
            Get
                Return Me.dcRisSenzaOrigine_S46
            End Get
        End Property
        
        Public ReadOnly Property RisConOrigine_S47Column() As System.Data.DataColumn
            Get
                Return Me.dcRisConOrigine_S47
            End Get
        End Property
        
        Public ReadOnly Property NumModUtiliEstColumn() As System.Data.DataColumn
            Get
                Return Me.dcNumModUtiliEst
            End Get
        End Property
        
        Public ReadOnly Property TotUtiliDistribuitiColumn() As System.Data.DataColumn
            Get
                Return Me.dcTotUtiliDistribuiti
            End Get
        End Property
        
        Public ReadOnly Property TotCredRedditiColumn() As System.Data.DataColumn
            Get
                Return Me.dcTotCredRedditi
            End Get
        End Property
        
        Public ReadOnly Property TotCredReddPNColumn() As System.Data.DataColumn
            Get
                Return Me.dcTotCredReddPN
            End Get
        End Property
        
        Public ReadOnly Property TotCredUtiliDistColumn() As System.Data.DataColumn
            Get
                Return Me.dcTotCredUtiliDist
            End Get
        End Property
        
        Public ReadOnly Property TotCredUtiliPNColumn() As System.Data.DataColumn
            Get
                Return Me.dcTotCredUtiliPN
            End Get
        End Property
        
        Public ReadOnly Property NumModAccCedutoColumn() As System.Data.DataColumn
            Get
                Return Me.dcNumModAccCeduto
            End Get
        End Property
        
        Public ReadOnly Property TotAccontoCedutoColumn() As System.Data.DataColumn
            Get
                Return Me.dcTotAccontoCeduto
            End Get
        End Property
        
        Public ReadOnly Property SpNewCostEsPrecColumn() As System.Data.DataColumn
            Get
                Return Me.dcSpNewCostEsPrec
            End Get
        End Property
        
        Public ReadOnly Property SpNewCostEsCorrColumn() As System.Data.DataColumn
            Get
                Return Me.dcSpNewCostEsCorr
            End Get
        End Property
        
        Public ReadOnly Property SpNewCostImpDedColumn() As System.Data.DataColumn
            Get
                Return Me.dcSpNewCostImpDed
            End Get
        End Property
        
        Public ReadOnly Property SpNewCostResiduoColumn() As System.Data.DataColumn
            Get
                Return Me.dcSpNewCostResiduo
            End Get
        End Property
        
        Public ReadOnly Property ErogLib_c2_FlagColumn() As System.Data.DataColumn
            Get
                Return Me.dcErogLib_c2_Flag
            End Get
        End Property
        
        Public ReadOnly Property UtPerdLeaseBackColumn() As System.Data.DataColumn
            Get
                Return Me.dcUtPerdLeaseBack
            End Get
        End Property
        
        Public ReadOnly Property AltriCompPosColumn() As System.Data.DataColumn
            Get
                Return Me.dcAltriCompPos
            End Get
        End Property
        
        Public ReadOnly Property IncrLavInterniColumn() As System.Data.DataColumn
            Get
                Return Me.dcIncrLavInterni
            End Get
        End Property
        
        Public ReadOnly Property PlusvPartImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcPlusvPartImp
            End Get
        End Property
        
        Public ReadOnly Property CompNoAffNoAmmColumn() As System.Data.DataColumn
            Get
                Return Me.dcCompNoAffNoAmm
            End Get
        End Property
        
        Public ReadOnly Property AltreSpLavDipColumn() As System.Data.DataColumn
            Get
                Return Me.dcAltreSpLavDip
            End Get
        End Property
        
        Public ReadOnly Property CompNoAffColumn() As System.Data.DataColumn
            Get
                Return Me.dcCompNoAff
            End Get
        End Property
        
        Public ReadOnly Property FondiPrevColumn() As System.Data.DataColumn
            Get
                Return Me.dcFondiPrev
            End Get
        End Property
        
        Public ReadOnly Property AmmCostiPlurColumn() As System.Data.DataColumn
            Get
                Return Me.dcAmmCostiPlur
            End Get
        End Property
        
        Public ReadOnly Property SpPromozionaliColumn() As System.Data.DataColumn
            Get
                Return Me.dcSpPromozionali
            End Get
        End Property
        
        Public ReadOnly Property AltriCompNegColumn() As System.Data.DataColumn
            Get
                Return Me.dcAltriCompNeg
            End Get
        End Property
        
        Public ReadOnly Property OneriDivGestColumn() As System.Data.DataColumn
            Get
                Return Me.dcOneriDivGest
            End Get
        End Property
        
        Public ReadOnly Property PerdCreditiDedColumn() As System.Data.DataColumn
            Get
                Return Me.dcPerdCreditiDed
            End Get
        End Property
        
        Public ReadOnly Property RivGiornaliCancColumn() As System.Data.DataColumn
            Get
                Return Me.dcRivGiornaliCanc
            End Get
        End Property
        
        Public ReadOnly Property UtiPerdCambiDedColumn() As System.Data.DataColumn
            Get
                Return Me.dcUtiPerdCambiDed
            End Get
        End Property
        
        Public ReadOnly Property AccOneriDivColumn() As System.Data.DataColumn
            Get
                Return Me.dcAccOneriDiv
            End Get
        End Property
        
        Public ReadOnly Property CostiGodBeniTerziColumn() As System.Data.DataColumn
            Get
                Return Me.dcCostiGodBeniTerzi
            End Get
        End Property
        
        Public ReadOnly Property ContributiSoloLavColumn() As System.Data.DataColumn
            Get
                Return Me.dcContributiSoloLav
            End Get
        End Property
        
        Public ReadOnly Property AltriCostiServColumn() As System.Data.DataColumn
            Get
                Return Me.dcAltriCostiServ
            End Get
        End Property
        
        Public ReadOnly Property SpAcqServiziColumn() As System.Data.DataColumn
            Get
                Return Me.dcSpAcqServizi
            End Get
        End Property
        
        Public ReadOnly Property ManFabImmobColumn() As System.Data.DataColumn
            Get
                Return Me.dcManFabImmob
            End Get
        End Property
        
        Public ReadOnly Property ContrAmmSociColumn() As System.Data.DataColumn
            Get
                Return Me.dcContrAmmSoci
            End Get
        End Property
        
        Public ReadOnly Property ImposteTasseColumn() As System.Data.DataColumn
            Get
                Return Me.dcImposteTasse
            End Get
        End Property
        
        Public ReadOnly Property CompNegTrasfColumn() As System.Data.DataColumn
            Get
                Return Me.dcCompNegTrasf
            End Get
        End Property
        
        Public ReadOnly Property MinConvProdColumn() As System.Data.DataColumn
            Get
                Return Me.dcMinConvProd
            End Get
        End Property
        
        Public ReadOnly Property RicVendPrestColumn() As System.Data.DataColumn
            Get
                Return Me.dcRicVendPrest
            End Get
        End Property
        
        Public ReadOnly Property AltriRicProvColumn() As System.Data.DataColumn
            Get
                Return Me.dcAltriRicProv
            End Get
        End Property
        
        Public ReadOnly Property ProvPartColumn() As System.Data.DataColumn
            Get
                Return Me.dcProvPart
            End Get
        End Property
        
        Public ReadOnly Property AltriProvFinColumn() As System.Data.DataColumn
            Get
                Return Me.dcAltriProvFin
            End Get
        End Property
        
        Public ReadOnly Property TotDettRicProvColumn() As System.Data.DataColumn
            Get
                Return Me.dcTotDettRicProv
            End Get
        End Property
        
        Public ReadOnly Property Sys_NumArcColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property
        
        Public ReadOnly Property Sys_IdentityColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property
        
        Public ReadOnly Property Sys_NumDicColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_044Row
            Get
                Return CType(Me.Rows(index),_760_044Row)
            End Get
        End Property
        
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As _760_044DataTable = CType(MyBase.Clone,_760_044DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Public Function New_760_044Row() As _760_044Row
            Return CType(Me.NewRow,_760_044Row)
        End Function
        
        Public Sub Remove_760_044Row(ByVal row As _760_044Row)
            Me.Rows.Remove(row)
        End Sub
        
        Public Sub Add_760_044Row(ByVal row As _760_044Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_044Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_044Row)
        End Function
        
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _760_044Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}),_760_044Row)
        End Function
        
    End Class
    
    <System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _760_044Row
        Inherits DataRowBase
        
        Private dt760_044 As _760_044DataTable
        
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt760_044 = CType(Me.Table,_760_044DataTable)
        End Sub
        
        ''' <summary>
        ''' Proprietà corrispondente alla colonna FLAG della tabella 760_044. (Si veda il commento della proprietà omonima della tabella)
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString( _
                            Me.Item(dt760_044.FLAGColumn), _
                            dt760_044.FLAGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(dt760_044.FLAGColumn), value, dt760_044.FLAGColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Proprietà corrispondente alla colonna DatVar della tabella 760_044. (Si veda il commento della proprietà omonima della tabella)
        ''' </summary>
        Public Property DatVar() As String
            Get
                Return Me.GetFieldString( _
                            Me.Item(dt760_044.DatVarColumn), _
                            dt760_044.DatVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(dt760_044.DatVarColumn), value, dt760_044.DatVarColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Proprietà corrispondente alla colonna OraVar della tabella 760_044. (Si veda il commento della proprietà omonima della tabella)
        ''' </summary>
        Public Property OraVar() As String
            Get
                Return Me.GetFieldString( _
                            Me.Item(dt760_044.OraVarColumn), _
                            dt760_044.OraVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(dt760_044.OraVarColumn), value, dt760_044.OraVarColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Proprietà corrispondente alla colonna FlagEdit della tabella 760_044. (Si veda il commento della proprietà omonima della tabella)
        ''' </summary>
        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString( _
                            Me.Item(dt760_044.FlagEditColumn), _
                            dt760_044.FlagEditColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(dt760_044.FlagEditColumn), value, dt760_044.FlagEditColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Proprietà corrispondente alla colonna ChiavePadre della tabella 760_044. (Si veda il commento della proprietà omonima della tabella)
        ''' </summary>
        Public Property ChiavePadre() As String
            Get
                Return Me.GetFieldString( _
                            Me.Item(dt760_044.ChiavePadreColumn), _
                            dt760_044.ChiavePadreColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(dt760_044.ChiavePadreColumn), value, dt760_044.ChiavePadreColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Proprietà corrispondente alla colonna ChiaveCustom della tabella 760_044. (Si veda il commento della proprietà omonima della tabella)
        ''' </summary>
        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString( _
                            Me.Item(dt760_044.ChiaveCustomColumn), _
                            dt760_044.ChiaveCustomColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(dt760_044.ChiaveCustomColumn), value, dt760_044.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Proprietà corrispondente alla colonna Provenienza della tabella 760_044. (Si veda il commento della proprietà omonima della tabella)
        ''' </summary>
        Public Property Provenienza() As Short
            Get
                Return Me.GetFieldShort( _
                            Me.Item(dt760_044.ProvenienzaColumn), _
                            dt760_044.ProvenienzaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(dt760_044.ProvenienzaColumn), value, dt760_044.ProvenienzaColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Proprietà corrispondente alla colonna ForzaQuadro della tabella 760_044. (Si veda il commento della proprietà omonima della tabella)
        ''' </summary>
        Public Property ForzaQuadro() As String
            Get
                Return Me.GetFieldString( _
                            Me.Item(dt760_044.ForzaQuadroColumn), _
                            dt760_044.ForzaQuadroColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(dt760_044.ForzaQuadroColumn), value, dt760_044.ForzaQuadroColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Proprietà corrispondente alla colonna QuadroChiuso della tabella 760_044. (Si veda il commento della proprietà omonima della tabella)
        ''' </summary>
        Public Property QuadroChiuso() As String
            Get
                Return Me.GetFieldString( _
                            Me.Item(dt760_044.QuadroChiusoColumn), _
                            dt760_044.QuadroChiusoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(dt760_044.QuadroChiusoColumn), value, dt760_044.QuadroChiusoColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Proprietà corrispondente alla colonna Calc_G della tabella 760_044. (Si veda il commento della proprietà omonima della tabella)
        ''' </summary>
        Public Property Calc_G() As Short
            Get
                Return Me.GetFieldShort( _
                            Me.Item(dt760_044.Calc_GColumn), _
                            dt760_044.Calc_GColumn.ColumnName)
            End Get
            Set
                If ("0|1").Contains(value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_G della tabella 760_044", value.ToString), MsgBoxStyle.OkOnly)
                Else
                    Me.SetField(Me.Item(dt760_044.Calc_GColumn), value, dt760_044.Calc_GColumn.ColumnName)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Proprietà corrispondente alla colonna G1Codif della tabella 760_044. (Si veda il commento della proprietà omonima della tabella)
        ''' </summary>
        Public Property G1Codif() As String
            Get
                Return Me.GetFieldString( _
                            Me.Item(dt760_044.G1CodifColumn), _
                            dt760_044.G1CodifColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(dt760_044.G1CodifColumn), value, dt760_044.G1CodifColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Proprietà corrispondente alla colonna G1DesAt della tabella 760_044. (Si veda il commento della proprietà omonima della tabella)
        ''' </summary>
        Public Property G1DesAt() As String
            Get
                Return Me.GetFieldString( _
                            Me.Item(dt760_044.G1DesAtColumn), _
                            dt760_044.G1DesAtColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(dt760_044.G1DesAtColumn), value, dt760_044.G1DesAtColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
