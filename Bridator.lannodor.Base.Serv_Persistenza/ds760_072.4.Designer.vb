Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_072
    Inherits DataSetBase
	
	Partial Public Class _760_072DataTable
		Inherits DataTableBase
		Implements System.Collections.IEnumerable
		
		Public ReadOnly Property F96Column() As System.Data.DataColumn
			Get
				Return Me.dcF96
			End Get
		End Property
		
		Public ReadOnly Property F97Column() As System.Data.DataColumn
			Get
				Return Me.dcF97
			End Get
		End Property
		
		Public ReadOnly Property F98_c1Column() As System.Data.DataColumn
			Get
				Return Me.dcF98_c1
			End Get
		End Property
		
		Public ReadOnly Property F98_c2Column() As System.Data.DataColumn
			Get
				Return Me.dcF98_c2
			End Get
		End Property
		
		Public ReadOnly Property F98_c3Column() As System.Data.DataColumn
			Get
				Return Me.dcF98_c3
			End Get
		End Property
		
		Public ReadOnly Property F98_c4Column() As System.Data.DataColumn
			Get
				Return Me.dcF98_c4
			End Get
		End Property
		
		Public ReadOnly Property F99CodAColumn() As System.Data.DataColumn
			Get
				Return Me.dcF99CodA
			End Get
		End Property
		
		Public ReadOnly Property F99ImpAColumn() As System.Data.DataColumn
			Get
				Return Me.dcF99ImpA
			End Get
		End Property
		
		Public ReadOnly Property F99CodBColumn() As System.Data.DataColumn
			Get
				Return Me.dcF99CodB
			End Get
		End Property
		
		Public ReadOnly Property F99ImpBColumn() As System.Data.DataColumn
			Get
				Return Me.dcF99ImpB
			End Get
		End Property
		
		Public ReadOnly Property F99CodCColumn() As System.Data.DataColumn
			Get
				Return Me.dcF99CodC
			End Get
		End Property
		
		Public ReadOnly Property F99ImpCColumn() As System.Data.DataColumn
			Get
				Return Me.dcF99ImpC
			End Get
		End Property
		
		Public ReadOnly Property F99CodDColumn() As System.Data.DataColumn
			Get
				Return Me.dcF99CodD
			End Get
		End Property
		
		Public ReadOnly Property F99ImpDColumn() As System.Data.DataColumn
			Get
				Return Me.dcF99ImpD
			End Get
		End Property
		
		Public ReadOnly Property F99Column() As System.Data.DataColumn
			Get
				Return Me.dcF99
			End Get
		End Property
		
		Public ReadOnly Property F100CodAColumn() As System.Data.DataColumn
			Get
				Return Me.dcF100CodA
			End Get
		End Property
		
		Public ReadOnly Property F100ImpAColumn() As System.Data.DataColumn
			Get
				Return Me.dcF100ImpA
			End Get
		End Property
		
		Public ReadOnly Property F100CodBColumn() As System.Data.DataColumn
			Get
				Return Me.dcF100CodB
			End Get
		End Property
		
		Public ReadOnly Property F100ImpBColumn() As System.Data.DataColumn
			Get
				Return Me.dcF100ImpB
			End Get
		End Property
		
		Public ReadOnly Property F100CodCColumn() As System.Data.DataColumn
			Get
				Return Me.dcF100CodC
			End Get
		End Property
		
		Public ReadOnly Property F100ImpCColumn() As System.Data.DataColumn
			Get
				Return Me.dcF100ImpC
			End Get
		End Property
		
		Public ReadOnly Property F100CodDColumn() As System.Data.DataColumn
			Get
				Return Me.dcF100CodD
			End Get
		End Property
		
		Public ReadOnly Property F100ImpDColumn() As System.Data.DataColumn
			Get
				Return Me.dcF100ImpD
			End Get
		End Property
		
		Public ReadOnly Property F100Column() As System.Data.DataColumn
			Get
				Return Me.dcF100
			End Get
		End Property
		
		Public ReadOnly Property F101Column() As System.Data.DataColumn
			Get
				Return Me.dcF101
			End Get
		End Property
		
		Public ReadOnly Property F102CodAColumn() As System.Data.DataColumn
			Get
				Return Me.dcF102CodA
			End Get
		End Property
		
		Public ReadOnly Property F102ImpAColumn() As System.Data.DataColumn
			Get
				Return Me.dcF102ImpA
			End Get
		End Property
		
		Public ReadOnly Property F102CodBColumn() As System.Data.DataColumn
			Get
				Return Me.dcF102CodB
			End Get
		End Property
		
		Public ReadOnly Property F102ImpBColumn() As System.Data.DataColumn
			Get
				Return Me.dcF102ImpB
			End Get
		End Property
		
		Public ReadOnly Property F102CodCColumn() As System.Data.DataColumn
			Get
				Return Me.dcF102CodC
			End Get
		End Property
		
		Public ReadOnly Property F102ImpCColumn() As System.Data.DataColumn
			Get
				Return Me.dcF102ImpC
			End Get
		End Property
		
		Public ReadOnly Property F102CodDColumn() As System.Data.DataColumn
			Get
				Return Me.dcF102CodD
			End Get
		End Property
		
		Public ReadOnly Property F102ImpDColumn() As System.Data.DataColumn
			Get
				Return Me.dcF102ImpD
			End Get
		End Property
		
		Public ReadOnly Property F102Column() As System.Data.DataColumn
			Get
				Return Me.dcF102
			End Get
		End Property
		
		Public ReadOnly Property F103CodAColumn() As System.Data.DataColumn
			Get
				Return Me.dcF103CodA
			End Get
		End Property
		
		Public ReadOnly Property F103ImpAColumn() As System.Data.DataColumn
			Get
				Return Me.dcF103ImpA
			End Get
		End Property
		
		Public ReadOnly Property F103CodBColumn() As System.Data.DataColumn
			Get
				Return Me.dcF103CodB
			End Get
		End Property
		
		Public ReadOnly Property F103ImpBColumn() As System.Data.DataColumn
			Get
				Return Me.dcF103ImpB
			End Get
		End Property
		
		Public ReadOnly Property F103CodCColumn() As System.Data.DataColumn
			Get
				Return Me.dcF103CodC
			End Get
		End Property
		
		Public ReadOnly Property F103ImpCColumn() As System.Data.DataColumn
			Get
				Return Me.dcF103ImpC
			End Get
		End Property
		
		Public ReadOnly Property F103CodDColumn() As System.Data.DataColumn
			Get
				Return Me.dcF103CodD
			End Get
		End Property
		
		Public ReadOnly Property F103ImpDColumn() As System.Data.DataColumn
			Get
				Return Me.dcF103ImpD
			End Get
		End Property
		
		Public ReadOnly Property F103Column() As System.Data.DataColumn
			Get
				Return Me.dcF103
			End Get
		End Property
		
		Public ReadOnly Property F104Column() As System.Data.DataColumn
			Get
				Return Me.dcF104
			End Get
		End Property
		
		Public ReadOnly Property F105Column() As System.Data.DataColumn
			Get
				Return Me.dcF105
			End Get
		End Property
		
		Public ReadOnly Property F118_c1_TotColumn() As System.Data.DataColumn
			Get
				Return Me.dcF118_c1_Tot
			End Get
		End Property
		
		Public ReadOnly Property F118_c2_TotColumn() As System.Data.DataColumn
			Get
				Return Me.dcF118_c2_Tot
			End Get
		End Property
		
		Public ReadOnly Property F118_c3Column() As System.Data.DataColumn
			Get
				Return Me.dcF118_c3
			End Get
		End Property
		
		Public ReadOnly Property F118_c4Column() As System.Data.DataColumn
			Get
				Return Me.dcF118_c4
			End Get
		End Property
		
		Public ReadOnly Property F118_c5Column() As System.Data.DataColumn
			Get
				Return Me.dcF118_c5
			End Get
		End Property
		
		Public ReadOnly Property F118_c6Column() As System.Data.DataColumn
			Get
				Return Me.dcF118_c6
			End Get
		End Property
		
		Public ReadOnly Property F119_c1Column() As System.Data.DataColumn
			Get
				Return Me.dcF119_c1
			End Get
		End Property
		
		Public ReadOnly Property F119_c2Column() As System.Data.DataColumn
			Get
				Return Me.dcF119_c2
			End Get
		End Property
		
		Public ReadOnly Property F119_c3Column() As System.Data.DataColumn
			Get
				Return Me.dcF119_c3
			End Get
		End Property
		
		Public ReadOnly Property F119_c4Column() As System.Data.DataColumn
			Get
				Return Me.dcF119_c4
			End Get
		End Property
		
		Public ReadOnly Property F119_c5Column() As System.Data.DataColumn
			Get
				Return Me.dcF119_c5
			End Get
		End Property
		
		Public ReadOnly Property F119_c6Column() As System.Data.DataColumn
			Get
				Return Me.dcF119_c6
			End Get
		End Property
		
		Public ReadOnly Property F119_c7Column() As System.Data.DataColumn
			Get
				Return Me.dcF119_c7
			End Get
		End Property
		
		Public ReadOnly Property F120_c1Column() As System.Data.DataColumn
			Get
				Return Me.dcF120_c1
			End Get
		End Property
		
		Public ReadOnly Property F120_c2Column() As System.Data.DataColumn
			Get
				Return Me.dcF120_c2
			End Get
		End Property
		
		Public ReadOnly Property F120_c3Column() As System.Data.DataColumn
			Get
				Return Me.dcF120_c3
			End Get
		End Property
		
		Public ReadOnly Property F120_c4Column() As System.Data.DataColumn
			Get
				Return Me.dcF120_c4
			End Get
		End Property
		
		Public ReadOnly Property F120_c5Column() As System.Data.DataColumn
			Get
				Return Me.dcF120_c5
			End Get
		End Property
		
		Public ReadOnly Property F120_c6Column() As System.Data.DataColumn
			Get
				Return Me.dcF120_c6
			End Get
		End Property
		
		Public ReadOnly Property F120_c7Column() As System.Data.DataColumn
			Get
				Return Me.dcF120_c7
			End Get
		End Property
		
		Public ReadOnly Property F121_NoTrasColumn() As System.Data.DataColumn
			Get
				Return Me.dcF121_NoTras
			End Get
		End Property
		
		Public ReadOnly Property F121_TrasColumn() As System.Data.DataColumn
			Get
				Return Me.dcF121_Tras
			End Get
		End Property
		
		Public ReadOnly Property F121Column() As System.Data.DataColumn
			Get
				Return Me.dcF121
			End Get
		End Property
		
		Public ReadOnly Property F121_NoTrasAttColumn() As System.Data.DataColumn
			Get
				Return Me.dcF121_NoTrasAtt
			End Get
		End Property
		
		Public ReadOnly Property F121_TrasAttColumn() As System.Data.DataColumn
			Get
				Return Me.dcF121_TrasAtt
			End Get
		End Property
		
		Public ReadOnly Property F121AttColumn() As System.Data.DataColumn
			Get
				Return Me.dcF121Att
			End Get
		End Property
		
		Public ReadOnly Property F122_ROLResColumn() As System.Data.DataColumn
			Get
				Return Me.dcF122_ROLRes
			End Get
		End Property
		
		Public ReadOnly Property F122_IntPassColumn() As System.Data.DataColumn
			Get
				Return Me.dcF122_IntPass
			End Get
		End Property
		
		Public ReadOnly Property F122_IntPassDedColumn() As System.Data.DataColumn
			Get
				Return Me.dcF122_IntPassDed
			End Get
		End Property
		
		Public ReadOnly Property F122_EccColumn() As System.Data.DataColumn
			Get
				Return Me.dcF122_Ecc
			End Get
		End Property
		
		Public ReadOnly Property NumModECredColumn() As System.Data.DataColumn
			Get
				Return Me.dcNumModECred
			End Get
		End Property
		
		Public ReadOnly Property NumModStrumFinColumn() As System.Data.DataColumn
			Get
				Return Me.dcNumModStrumFin
			End Get
		End Property
		
		Public ReadOnly Property MaggIVATotColumn() As System.Data.DataColumn
			Get
				Return Me.dcMaggIVATot
			End Get
		End Property
		
		Public ReadOnly Property MaggIVAParColumn() As System.Data.DataColumn
			Get
				Return Me.dcMaggIVAPar
			End Get
		End Property
		
		Public ReadOnly Property ReddAgriturismoColumn() As System.Data.DataColumn
			Get
				Return Me.dcReddAgriturismo
			End Get
		End Property
		
		Public ReadOnly Property AttAgrColumn() As System.Data.DataColumn
			Get
				Return Me.dcAttAgr
			End Get
		End Property
		
		Public ReadOnly Property AttEnoEleoColumn() As System.Data.DataColumn
			Get
				Return Me.dcAttEnoEleo
			End Get
		End Property
		
		Public ReadOnly Property AssFiscColumn() As System.Data.DataColumn
			Get
				Return Me.dcAssFisc
			End Get
		End Property
		
		Public ReadOnly Property TotOnPasColumn() As System.Data.DataColumn
			Get
				Return Me.dcTotOnPas
			End Get
		End Property
		
		Public ReadOnly Property TotRicCompColumn() As System.Data.DataColumn
			Get
				Return Me.dcTotRicComp
			End Get
		End Property
		
		Public ReadOnly Property TotRicNoTasColumn() As System.Data.DataColumn
			Get
				Return Me.dcTotRicNoTas
			End Get
		End Property
		
		Public ReadOnly Property RappDedColumn() As System.Data.DataColumn
			Get
				Return Me.dcRappDed
			End Get
		End Property
		
		Public ReadOnly Property TotOnPasDedColumn() As System.Data.DataColumn
			Get
				Return Me.dcTotOnPasDed
			End Get
		End Property
		
		Public ReadOnly Property TotOnPasIndColumn() As System.Data.DataColumn
			Get
				Return Me.dcTotOnPasInd
			End Get
		End Property
		
		Public ReadOnly Property SpEccQuoDed_FlagColumn() As System.Data.DataColumn
			Get
				Return Me.dcSpEccQuoDed_Flag
			End Get
		End Property
		
		Public ReadOnly Property VarAumCod27Column() As System.Data.DataColumn
			Get
				Return Me.dcVarAumCod27
			End Get
		End Property
		
		Public ReadOnly Property VarAumVal27Column() As System.Data.DataColumn
			Get
				Return Me.dcVarAumVal27
			End Get
		End Property
		
		Public ReadOnly Property VarAumCod61Column() As System.Data.DataColumn
			Get
				Return Me.dcVarAumCod61
			End Get
		End Property
		
		Public ReadOnly Property VarAumVal61Column() As System.Data.DataColumn
			Get
				Return Me.dcVarAumVal61
			End Get
		End Property
		
		Public ReadOnly Property AltroEsenteC5Column() As System.Data.DataColumn
			Get
				Return Me.dcAltroEsenteC5
			End Get
		End Property
		
		Public ReadOnly Property C9AttAgri_ENCColumn() As System.Data.DataColumn
			Get
				Return Me.dcC9AttAgri_ENC
			End Get
		End Property
		
		Public ReadOnly Property NumGGCom99Column() As System.Data.DataColumn
			Get
				Return Me.dcNumGGCom99
			End Get
		End Property
		
		Public ReadOnly Property FlagDedArt66c5Column() As System.Data.DataColumn
			Get
				Return Me.dcFlagDedArt66c5
			End Get
		End Property
		
		Public ReadOnly Property DedForfAutColumn() As System.Data.DataColumn
			Get
				Return Me.dcDedForfAut
			End Get
		End Property
		
		Public ReadOnly Property NumGGIta99Column() As System.Data.DataColumn
			Get
				Return Me.dcNumGGIta99
			End Get
		End Property
		
		Public ReadOnly Property FlagDedRegioneColumn() As System.Data.DataColumn
			Get
				Return Me.dcFlagDedRegione
			End Get
		End Property
		
		Public ReadOnly Property DedAutoRegioneColumn() As System.Data.DataColumn
			Get
				Return Me.dcDedAutoRegione
			End Get
		End Property
		
		Public ReadOnly Property VarDimCod09Column() As System.Data.DataColumn
			Get
				Return Me.dcVarDimCod09
			End Get
		End Property
		
		Public ReadOnly Property VarDimVal09Column() As System.Data.DataColumn
			Get
				Return Me.dcVarDimVal09
			End Get
		End Property
		
		Public ReadOnly Property VarDimCod26Column() As System.Data.DataColumn
			Get
				Return Me.dcVarDimCod26
			End Get
		End Property
		
		Public ReadOnly Property VarDimVal26Column() As System.Data.DataColumn
			Get
				Return Me.dcVarDimVal26
			End Get
		End Property
		
		Public ReadOnly Property VarDimCod43Column() As System.Data.DataColumn
			Get
				Return Me.dcVarDimCod43
			End Get
		End Property
		
		Public ReadOnly Property VarDimVal43Column() As System.Data.DataColumn
			Get
				Return Me.dcVarDimVal43
			End Get
		End Property
		
		Public ReadOnly Property VarDimCod44Column() As System.Data.DataColumn
			Get
				Return Me.dcVarDimCod44
			End Get
		End Property
		
		Public ReadOnly Property VarDimVal44Column() As System.Data.DataColumn
			Get
				Return Me.dcVarDimVal44
			End Get
		End Property
		
		Public ReadOnly Property PerditeNoCompIlliColumn() As System.Data.DataColumn
			Get
				Return Me.dcPerditeNoCompIlli
			End Get
		End Property
		
		Public ReadOnly Property PerditeNoCompPNColumn() As System.Data.DataColumn
			Get
				Return Me.dcPerditeNoCompPN
			End Get
		End Property
		
		Public ReadOnly Property PerditeNoCompPNIllColumn() As System.Data.DataColumn
			Get
				Return Me.dcPerditeNoCompPNIll
			End Get
		End Property
		
		Public ReadOnly Property ProvEse_c1Column() As System.Data.DataColumn
			Get
				Return Me.dcProvEse_c1
			End Get
		End Property
		
		Public ReadOnly Property ProvEse_c2Column() As System.Data.DataColumn
			Get
				Return Me.dcProvEse_c2
			End Get
		End Property
		
		Public ReadOnly Property FlagPerditaIlliColumn() As System.Data.DataColumn
			Get
				Return Me.dcFlagPerditaIlli
			End Get
		End Property
		
		Public ReadOnly Property ReddPerd_EncSpPfColumn() As System.Data.DataColumn
			Get
				Return Me.dcReddPerd_EncSpPf
			End Get
		End Property
		
		Public ReadOnly Property Perd_PNColumn() As System.Data.DataColumn
			Get
				Return Me.dcPerd_PN
			End Get
		End Property
		
		Public ReadOnly Property PerditeAnnoColumn() As System.Data.DataColumn
			Get
				Return Me.dcPerditeAnno
			End Get
		End Property
		
		Public ReadOnly Property PerditeComp_c1Column() As System.Data.DataColumn
			Get
				Return Me.dcPerditeComp_c1
			End Get
		End Property
		
		Public ReadOnly Property PerditeComp_c2Column() As System.Data.DataColumn
			Get
				Return Me.dcPerditeComp_c2
			End Get
		End Property
		
		Public ReadOnly Property PerditeComp_c3Column() As System.Data.DataColumn
			Get
				Return Me.dcPerditeComp_c3
			End Get
		End Property
		
		Public ReadOnly Property Reddito_ENC_PFColumn() As System.Data.DataColumn
			Get
				Return Me.dcReddito_ENC_PF
			End Get
		End Property
		
		Public ReadOnly Property ReddTrustPNColumn() As System.Data.DataColumn
			Get
				Return Me.dcReddTrustPN
			End Get
		End Property
		
		Public ReadOnly Property PerdNoCompIlliIresColumn() As System.Data.DataColumn
			Get
				Return Me.dcPerdNoCompIlliIres
			End Get
		End Property
		
		Public ReadOnly Property PerdNoCompPNIllIresColumn() As System.Data.DataColumn
			Get
				Return Me.dcPerdNoCompPNIllIres
			End Get
		End Property
		
		Public ReadOnly Property PerdNoCompPNIresColumn() As System.Data.DataColumn
			Get
				Return Me.dcPerdNoCompPNIres
			End Get
		End Property
		
		Public ReadOnly Property ProvEse_c2IresColumn() As System.Data.DataColumn
			Get
				Return Me.dcProvEse_c2Ires
			End Get
		End Property
		
		Public ReadOnly Property Perd_PNIresColumn() As System.Data.DataColumn
			Get
				Return Me.dcPerd_PNIres
			End Get
		End Property
		
		Public ReadOnly Property ReddPerd_EncSpPfIresColumn() As System.Data.DataColumn
			Get
				Return Me.dcReddPerd_EncSpPfIres
			End Get
		End Property
		
		Public ReadOnly Property PerditeAnnoIresColumn() As System.Data.DataColumn
			Get
				Return Me.dcPerditeAnnoIres
			End Get
		End Property
		
		Public ReadOnly Property PerditeComp_c1IresColumn() As System.Data.DataColumn
			Get
				Return Me.dcPerditeComp_c1Ires
			End Get
		End Property
		
		Public ReadOnly Property PerditeComp_c2IresColumn() As System.Data.DataColumn
			Get
				Return Me.dcPerditeComp_c2Ires
			End Get
		End Property
		
		Public ReadOnly Property PerditeComp_c3IresColumn() As System.Data.DataColumn
			Get
				Return Me.dcPerditeComp_c3Ires
			End Get
		End Property
		
		Public ReadOnly Property PerditeComp_c4IresColumn() As System.Data.DataColumn
			Get
				Return Me.dcPerditeComp_c4Ires
			End Get
		End Property
		
		Public ReadOnly Property ReddTrustPNIresColumn() As System.Data.DataColumn
			Get
				Return Me.dcReddTrustPNIres
			End Get
		End Property
		
		Public ReadOnly Property Reddito_ENC_PFIresColumn() As System.Data.DataColumn
			Get
				Return Me.dcReddito_ENC_PFIres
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
		
		Public ReadOnly Property NumModSocCollColumn() As System.Data.DataColumn
			Get
				Return Me.dcNumModSocColl
			End Get
		End Property
		
		Public ReadOnly Property S76Col1TotColumn() As System.Data.DataColumn
			Get
				Return Me.dcS76Col1Tot
			End Get
		End Property
		
		Public ReadOnly Property S76Col2TotColumn() As System.Data.DataColumn
			Get
				Return Me.dcS76Col2Tot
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
		
		Public ReadOnly Property CR_AmmCompC1Column() As System.Data.DataColumn
			Get
				Return Me.dcCR_AmmCompC1
			End Get
		End Property
		
		Public ReadOnly Property CR_AmmCompC2Column() As System.Data.DataColumn
			Get
				Return Me.dcCR_AmmCompC2
			End Get
		End Property
		
		Public ReadOnly Property CR_PerditeC1_FlagColumn() As System.Data.DataColumn
			Get
				Return Me.dcCR_PerditeC1_Flag
			End Get
		End Property
		
		Public ReadOnly Property CR_PerditeC1Column() As System.Data.DataColumn
			Get
				Return Me.dcCR_PerditeC1
			End Get
		End Property
		
		Public ReadOnly Property CR_PerditeC2_FlagColumn() As System.Data.DataColumn
			Get
				Return Me.dcCR_PerditeC2_Flag
			End Get
		End Property
		
		Public ReadOnly Property CR_PerditeC2Column() As System.Data.DataColumn
			Get
				Return Me.dcCR_PerditeC2
			End Get
		End Property
		
		Public ReadOnly Property CR_DifferC2Column() As System.Data.DataColumn
			Get
				Return Me.dcCR_DifferC2
			End Get
		End Property
		
		Public ReadOnly Property CR_SvalC1Column() As System.Data.DataColumn
			Get
				Return Me.dcCR_SvalC1
			End Get
		End Property
		
		Public ReadOnly Property CR_RivCreC1Column() As System.Data.DataColumn
			Get
				Return Me.dcCR_RivCreC1
			End Get
		End Property
		
		Public ReadOnly Property CR_SvalC2_flagColumn() As System.Data.DataColumn
			Get
				Return Me.dcCR_SvalC2_flag
			End Get
		End Property
		
		Public ReadOnly Property CR_SvalC2Column() As System.Data.DataColumn
			Get
				Return Me.dcCR_SvalC2
			End Get
		End Property
		
		Public ReadOnly Property CR_RisFinC1Column() As System.Data.DataColumn
			Get
				Return Me.dcCR_RisFinC1
			End Get
		End Property
		
		Public ReadOnly Property CR_RisFinC2_flagColumn() As System.Data.DataColumn
			Get
				Return Me.dcCR_RisFinC2_flag
			End Get
		End Property
		
		Public ReadOnly Property CR_RisFinC2Column() As System.Data.DataColumn
			Get
				Return Me.dcCR_RisFinC2
			End Get
		End Property
		
		Public ReadOnly Property CR_ValoreC1Column() As System.Data.DataColumn
			Get
				Return Me.dcCR_ValoreC1
			End Get
		End Property
		
		Public ReadOnly Property CR_ValoreC2_FlagColumn() As System.Data.DataColumn
			Get
				Return Me.dcCR_ValoreC2_Flag
			End Get
		End Property
		
		Public ReadOnly Property CR_ValoreC2Column() As System.Data.DataColumn
			Get
				Return Me.dcCR_ValoreC2
			End Get
		End Property
		
		Public ReadOnly Property PerditaCrediti_BilColumn() As System.Data.DataColumn
			Get
				Return Me.dcPerditaCrediti_Bil
			End Get
		End Property
		
		Public ReadOnly Property PerditaCrediti_FisColumn() As System.Data.DataColumn
			Get
				Return Me.dcPerditaCrediti_Fis
			End Get
		End Property
		
		Public ReadOnly Property UtilFondo_BilColumn() As System.Data.DataColumn
			Get
				Return Me.dcUtilFondo_Bil
			End Get
		End Property
		
		Public ReadOnly Property PerdNoRil_BilColumn() As System.Data.DataColumn
			Get
				Return Me.dcPerdNoRil_Bil
			End Get
		End Property
		
		Public ReadOnly Property PerdNoRil_FisColumn() As System.Data.DataColumn
			Get
				Return Me.dcPerdNoRil_Fis
			End Get
		End Property
		
		Public ReadOnly Property PerditaDed_BilColumn() As System.Data.DataColumn
			Get
				Return Me.dcPerditaDed_Bil
			End Get
		End Property
		
		Public ReadOnly Property PerditaDed_FisColumn() As System.Data.DataColumn
			Get
				Return Me.dcPerditaDed_Fis
			End Get
		End Property
		
		Public ReadOnly Property PerditaDed_DiffColumn() As System.Data.DataColumn
			Get
				Return Me.dcPerditaDed_Diff
			End Get
		End Property
		
		Public ReadOnly Property SvalCred_BilColumn() As System.Data.DataColumn
			Get
				Return Me.dcSvalCred_Bil
			End Get
		End Property
		
		Public ReadOnly Property SvalCred_FisColumn() As System.Data.DataColumn
			Get
				Return Me.dcSvalCred_Fis
			End Get
		End Property
		
		Public ReadOnly Property SvalCred_DiffColumn() As System.Data.DataColumn
			Get
				Return Me.dcSvalCred_Diff
			End Get
		End Property
		
		Public ReadOnly Property SvalCredFin_BilColumn() As System.Data.DataColumn
			Get
				Return Me.dcSvalCredFin_Bil
			End Get
		End Property
		
		Public ReadOnly Property SvalCredFin_FisColumn() As System.Data.DataColumn
			Get
				Return Me.dcSvalCredFin_Fis
			End Get
		End Property
		
		Public ReadOnly Property SvalCredFin_DiffColumn() As System.Data.DataColumn
			Get
				Return Me.dcSvalCredFin_Diff
			End Get
		End Property
		
		Public ReadOnly Property Totale_DiffColumn() As System.Data.DataColumn
			Get
				Return Me.dcTotale_Diff
			End Get
		End Property
		
		Public ReadOnly Property ErogLib_c2_FlagColumn() As System.Data.DataColumn
			Get
				Return Me.dcErogLib_c2_Flag
			End Get
		End Property
		
		Public ReadOnly Property EsenteDocColumn() As System.Data.DataColumn
			Get
				Return Me.dcEsenteDoc
			End Get
		End Property
		
		Public ReadOnly Property EsenteNaviIntColumn() As System.Data.DataColumn
			Get
				Return Me.dcEsenteNaviInt
			End Get
		End Property
		
		Public ReadOnly Property EsenteNaviIntPlusColumn() As System.Data.DataColumn
			Get
				Return Me.dcEsenteNaviIntPlus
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
		
		Public ReadOnly Property IntPassFinColumn() As System.Data.DataColumn
			Get
				Return Me.dcIntPassFin
			End Get
		End Property
		
		Public ReadOnly Property IntPassFinContColumn() As System.Data.DataColumn
			Get
				Return Me.dcIntPassFinCont
			End Get
		End Property
		
		Public ReadOnly Property IntPassFinCollColumn() As System.Data.DataColumn
			Get
				Return Me.dcIntPassFinColl
			End Get
		End Property
		
		Public ReadOnly Property IntPassFinControlColumn() As System.Data.DataColumn
			Get
				Return Me.dcIntPassFinControl
			End Get
		End Property
		
		Public ReadOnly Property IntPassFinSottColumn() As System.Data.DataColumn
			Get
				Return Me.dcIntPassFinSott
			End Get
		End Property
		
		Public ReadOnly Property IntPassFinAltriColumn() As System.Data.DataColumn
			Get
				Return Me.dcIntPassFinAltri
			End Get
		End Property
		
		Public ReadOnly Property IntPassCanLeasingColumn() As System.Data.DataColumn
			Get
				Return Me.dcIntPassCanLeasing
			End Get
		End Property
		
		Public ReadOnly Property IntPassImmColumn() As System.Data.DataColumn
			Get
				Return Me.dcIntPassImm
			End Get
		End Property
		
		Public ReadOnly Property IntMoraPassSocBenColumn() As System.Data.DataColumn
			Get
				Return Me.dcIntMoraPassSocBen
			End Get
		End Property
		
		Public ReadOnly Property IntMoraPassSocSciColumn() As System.Data.DataColumn
			Get
				Return Me.dcIntMoraPassSocSci
			End Get
		End Property
		
		Public ReadOnly Property TotaleDetFinPassColumn() As System.Data.DataColumn
			Get
				Return Me.dcTotaleDetFinPass
			End Get
		End Property
		
		Public ReadOnly Property IntOnePassSocBenColumn() As System.Data.DataColumn
			Get
				Return Me.dcIntOnePassSocBen
			End Get
		End Property
		
		Public ReadOnly Property IntOnePassSocSciColumn() As System.Data.DataColumn
			Get
				Return Me.dcIntOnePassSocSci
			End Get
		End Property
		
		Public ReadOnly Property AltriIntPassiviColumn() As System.Data.DataColumn
			Get
				Return Me.dcAltriIntPassivi
			End Get
		End Property
		
		Public ReadOnly Property CreIscrImmColumn() As System.Data.DataColumn
			Get
				Return Me.dcCreIscrImm
			End Get
		End Property
		
		Public ReadOnly Property CreIscrImpContColumn() As System.Data.DataColumn
			Get
				Return Me.dcCreIscrImpCont
			End Get
		End Property
		
		Public ReadOnly Property CreIscrImpCollColumn() As System.Data.DataColumn
			Get
				Return Me.dcCreIscrImpColl
			End Get
		End Property
		
		Public ReadOnly Property CreIscrImpControlColumn() As System.Data.DataColumn
			Get
				Return Me.dcCreIscrImpControl
			End Get
		End Property
		
		Public ReadOnly Property CreIscrImpSottColumn() As System.Data.DataColumn
			Get
				Return Me.dcCreIscrImpSott
			End Get
		End Property
		
		Public ReadOnly Property CreIscrAltriColumn() As System.Data.DataColumn
			Get
				Return Me.dcCreIscrAltri
			End Get
		End Property
		
		Public ReadOnly Property TitIscrImpColumn() As System.Data.DataColumn
			Get
				Return Me.dcTitIscrImp
			End Get
		End Property
		
		Public ReadOnly Property TitIscrAttCircColumn() As System.Data.DataColumn
			Get
				Return Me.dcTitIscrAttCirc
			End Get
		End Property
		
		Public ReadOnly Property ProvDivColumn() As System.Data.DataColumn
			Get
				Return Me.dcProvDiv
			End Get
		End Property
		
		Public ReadOnly Property ProvDivImpContColumn() As System.Data.DataColumn
			Get
				Return Me.dcProvDivImpCont
			End Get
		End Property
		
		Public ReadOnly Property ProvDivImpCollColumn() As System.Data.DataColumn
			Get
				Return Me.dcProvDivImpColl
			End Get
		End Property
		
		Public ReadOnly Property ProvDivImpControlColumn() As System.Data.DataColumn
			Get
				Return Me.dcProvDivImpControl
			End Get
		End Property
		
		Public ReadOnly Property ProvDivImpSottColumn() As System.Data.DataColumn
			Get
				Return Me.dcProvDivImpSott
			End Get
		End Property
		
		Public ReadOnly Property ProvDivImpAltriColumn() As System.Data.DataColumn
			Get
				Return Me.dcProvDivImpAltri
			End Get
		End Property
		
		Public ReadOnly Property TotaleDetIntAttColumn() As System.Data.DataColumn
			Get
				Return Me.dcTotaleDetIntAtt
			End Get
		End Property
		
		Public ReadOnly Property DiffValCostProdColumn() As System.Data.DataColumn
			Get
				Return Me.dcDiffValCostProd
			End Get
		End Property
		
		Public ReadOnly Property AmmImmobImmColumn() As System.Data.DataColumn
			Get
				Return Me.dcAmmImmobImm
			End Get
		End Property
		
		Public ReadOnly Property AmmImmobMatColumn() As System.Data.DataColumn
			Get
				Return Me.dcAmmImmobMat
			End Get
		End Property
		
		Public ReadOnly Property CanoniLeasingColumn() As System.Data.DataColumn
			Get
				Return Me.dcCanoniLeasing
			End Get
		End Property
		
		Public ReadOnly Property FlagRettFiscRFColumn() As System.Data.DataColumn
			Get
				Return Me.dcFlagRettFiscRF
			End Get
		End Property
		
		Public ReadOnly Property RettFiscRFColumn() As System.Data.DataColumn
			Get
				Return Me.dcRettFiscRF
			End Get
		End Property
		
		Public ReadOnly Property PlusvSoprAttColumn() As System.Data.DataColumn
			Get
				Return Me.dcPlusvSoprAtt
			End Get
		End Property
		
		Public ReadOnly Property ProvSpeImmColumn() As System.Data.DataColumn
			Get
				Return Me.dcProvSpeImm
			End Get
		End Property
		
		Public ReadOnly Property CompAmmColumn() As System.Data.DataColumn
			Get
				Return Me.dcCompAmm
			End Get
		End Property
		
	End Class
	
End Class
