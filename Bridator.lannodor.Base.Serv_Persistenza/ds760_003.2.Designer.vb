Partial Public Class ds760_003
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_003DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        Public ReadOnly Property AltrePass_c1Column As Global.System.Data.DataColumn
            Get
                Return Me.dcAltrePass_c1
            End Get
        End Property
        
        Public ReadOnly Property AltrePass_c2Column As Global.System.Data.DataColumn
            Get
                Return Me.dcAltrePass_c2
            End Get
        End Property
        
        Public ReadOnly Property ImpDiff_c1Column As Global.System.Data.DataColumn
            Get
                Return Me.dcImpDiff_c1
            End Get
        End Property
        
        Public ReadOnly Property ImpDiff_c2Column As Global.System.Data.DataColumn
            Get
                Return Me.dcImpDiff_c2
            End Get
        End Property
        
        Public ReadOnly Property Fondi_c1Column As Global.System.Data.DataColumn
            Get
                Return Me.dcFondi_c1
            End Get
        End Property
        
        Public ReadOnly Property Fondi_c2Column As Global.System.Data.DataColumn
            Get
                Return Me.dcFondi_c2
            End Get
        End Property
        
        Public ReadOnly Property Fondi_c3Column As Global.System.Data.DataColumn
            Get
                Return Me.dcFondi_c3
            End Get
        End Property
        
        Public ReadOnly Property Fondi_c4Column As Global.System.Data.DataColumn
            Get
                Return Me.dcFondi_c4
            End Get
        End Property
        
        Public ReadOnly Property Debiti_c1Column As Global.System.Data.DataColumn
            Get
                Return Me.dcDebiti_c1
            End Get
        End Property
        
        Public ReadOnly Property Debiti_c2Column As Global.System.Data.DataColumn
            Get
                Return Me.dcDebiti_c2
            End Get
        End Property
        
        Public ReadOnly Property Finanz_c1Column As Global.System.Data.DataColumn
            Get
                Return Me.dcFinanz_c1
            End Get
        End Property
        
        Public ReadOnly Property Finanz_c2Column As Global.System.Data.DataColumn
            Get
                Return Me.dcFinanz_c2
            End Get
        End Property
        
        Public ReadOnly Property Anticipi_c1Column As Global.System.Data.DataColumn
            Get
                Return Me.dcAnticipi_c1
            End Get
        End Property
        
        Public ReadOnly Property Anticipi_c2Column As Global.System.Data.DataColumn
            Get
                Return Me.dcAnticipi_c2
            End Get
        End Property
        
        Public ReadOnly Property Passivita_c1Column As Global.System.Data.DataColumn
            Get
                Return Me.dcPassivita_c1
            End Get
        End Property
        
        Public ReadOnly Property Passivita_c2Column As Global.System.Data.DataColumn
            Get
                Return Me.dcPassivita_c2
            End Get
        End Property
        
        Public ReadOnly Property RicaviColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcRicavi
            End Get
        End Property
        
        Public ReadOnly Property AltriRicColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcAltriRic
            End Get
        End Property
        
        Public ReadOnly Property VarRimanenzeColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcVarRimanenze
            End Get
        End Property
        
        Public ReadOnly Property MateriePrimeColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcMateriePrime
            End Get
        End Property
        
        Public ReadOnly Property CostiDipColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcCostiDip
            End Get
        End Property
        
        Public ReadOnly Property SvalAmmColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcSvalAmm
            End Get
        End Property
        
        Public ReadOnly Property AltriCostiColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcAltriCosti
            End Get
        End Property
        
        Public ReadOnly Property CostiTotColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcCostiTot
            End Get
        End Property
        
        Public ReadOnly Property RicaviDestColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcRicaviDest
            End Get
        End Property
        
        Public ReadOnly Property CostiDestColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcCostiDest
            End Get
        End Property
        
        Public ReadOnly Property UtLordoColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcUtLordo
            End Get
        End Property
        
        Public ReadOnly Property AltriRicaviDestColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcAltriRicaviDest
            End Get
        End Property
        
        Public ReadOnly Property CostiDistribColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcCostiDistrib
            End Get
        End Property
        
        Public ReadOnly Property CostiAmmColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcCostiAmm
            End Get
        End Property
        
        Public ReadOnly Property AltriCostiOpColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcAltriCostiOp
            End Get
        End Property
        
        Public ReadOnly Property RisGestOpColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcRisGestOp
            End Get
        End Property
        
        Public ReadOnly Property ProvFinanzColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcProvFinanz
            End Get
        End Property
        
        Public ReadOnly Property S2c1Column As Global.System.Data.DataColumn
            Get
                Return Me.dcS2c1
            End Get
        End Property
        
        Public ReadOnly Property S2c2Column As Global.System.Data.DataColumn
            Get
                Return Me.dcS2c2
            End Get
        End Property
        
        Public ReadOnly Property S2c3Column As Global.System.Data.DataColumn
            Get
                Return Me.dcS2c3
            End Get
        End Property
        
        Public ReadOnly Property S2c4Column As Global.System.Data.DataColumn
            Get
                Return Me.dcS2c4
            End Get
        End Property
        
        Public ReadOnly Property S3c1Column As Global.System.Data.DataColumn
            Get
                Return Me.dcS3c1
            End Get
        End Property
        
        Public ReadOnly Property S3c2Column As Global.System.Data.DataColumn
            Get
                Return Me.dcS3c2
            End Get
        End Property
        
        Public ReadOnly Property S3c3Column As Global.System.Data.DataColumn
            Get
                Return Me.dcS3c3
            End Get
        End Property
        
        Public ReadOnly Property S3c4Column As Global.System.Data.DataColumn
            Get
                Return Me.dcS3c4
            End Get
        End Property
        
        Public ReadOnly Property S4c1Column As Global.System.Data.DataColumn
            Get
                Return Me.dcS4c1
            End Get
        End Property
        
        Public ReadOnly Property S4c2Column As Global.System.Data.DataColumn
            Get
                Return Me.dcS4c2
            End Get
        End Property
        
        Public ReadOnly Property S4c3Column As Global.System.Data.DataColumn
            Get
                Return Me.dcS4c3
            End Get
        End Property
        
        Public ReadOnly Property S4c4Column As Global.System.Data.DataColumn
            Get
                Return Me.dcS4c4
            End Get
        End Property
        
        Public ReadOnly Property NumModSocAgrColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcNumModSocAgr
            End Get
        End Property
        
        Public ReadOnly Property TerrFabbr_FlagColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcTerrFabbr_Flag
            End Get
        End Property
        
        Public ReadOnly Property Art106_c2_FlagColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcArt106_c2_Flag
            End Get
        End Property
        
        Public ReadOnly Property UnicoStpRSColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcUnicoStpRS
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod39Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumCod39
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal39Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumVal39
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod40Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumCod40
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal40Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumVal40
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod37Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod37
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal37Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal37
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod38Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod38
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal38Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal38
            End Get
        End Property
        
        Public ReadOnly Property ImuVersataColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcImuVersata
            End Get
        End Property
        
        Public ReadOnly Property RisGestOperativaColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcRisGestOperativa
            End Get
        End Property
        
        Public ReadOnly Property PerdTrasf_TOTColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcPerdTrasf_TOT
            End Get
        End Property
        
        Public ReadOnly Property PerdTrasf_TOTIresColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcPerdTrasf_TOTIres
            End Get
        End Property
        
        Public ReadOnly Property ProvNoCompAltroColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcProvNoCompAltro
            End Get
        End Property
        
        Public ReadOnly Property ProvNoCompDaRQColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcProvNoCompDaRQ
            End Get
        End Property
        
        Public ReadOnly Property NumAttiDisp_1Column As Global.System.Data.DataColumn
            Get
                Return Me.dcNumAttiDisp_1
            End Get
        End Property
        
        Public ReadOnly Property Minusvalenze_1Column As Global.System.Data.DataColumn
            Get
                Return Me.dcMinusvalenze_1
            End Get
        End Property
        
        Public ReadOnly Property NumAttiDisp_2Column As Global.System.Data.DataColumn
            Get
                Return Me.dcNumAttiDisp_2
            End Get
        End Property
        
        Public ReadOnly Property Minusvalenze_2Column As Global.System.Data.DataColumn
            Get
                Return Me.dcMinusvalenze_2
            End Get
        End Property
        
        Public ReadOnly Property NumAttiDisp_3Column As Global.System.Data.DataColumn
            Get
                Return Me.dcNumAttiDisp_3
            End Get
        End Property
        
        Public ReadOnly Property Minusvalenze_3Column As Global.System.Data.DataColumn
            Get
                Return Me.dcMinusvalenze_3
            End Get
        End Property
        
        Public ReadOnly Property Dividendi_4Column As Global.System.Data.DataColumn
            Get
                Return Me.dcDividendi_4
            End Get
        End Property
        
        Public ReadOnly Property VarCriteriValColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcVarCriteriVal
            End Get
        End Property
        
        Public ReadOnly Property NumModErrContColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcNumModErrCont
            End Get
        End Property
        
        Public ReadOnly Property RendNozionaleColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcRendNozionale
            End Get
        End Property
        
        Public ReadOnly Property DiffArrotondamentoColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcDiffArrotondamento
            End Get
        End Property
        
        Public ReadOnly Property BILANCI_PN_TotColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcBILANCI_PN_Tot
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod41Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumCod41
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal41Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumVal41
            End Get
        End Property
        
        Public ReadOnly Property Aum_RidCoopFlagColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcAum_RidCoopFlag
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod42Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumCod42
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal42Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumVal42
            End Get
        End Property
        
        Public ReadOnly Property RisSinistriPerPrecColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcRisSinistriPerPrec
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod42Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod42
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal42Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal42
            End Get
        End Property
        
        Public ReadOnly Property CorrIVAColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcCorrIVA
            End Get
        End Property
        
        Public ReadOnly Property ReddEsenteZFUColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcReddEsenteZFU
            End Get
        End Property
        
        Public ReadOnly Property ReddZFUDicuiCollColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcReddZFUDicuiColl
            End Get
        End Property
        
        Public ReadOnly Property ReddEsenteCoopColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcReddEsenteCoop
            End Get
        End Property
        
        Public ReadOnly Property FontiRinnoColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcFontiRinno
            End Get
        End Property
        
        Public ReadOnly Property SterilCoopAumColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcSterilCoopAum
            End Get
        End Property
        
        Public ReadOnly Property SterilCoopDimColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcSterilCoopDim
            End Get
        End Property
        
        Public ReadOnly Property RegForfSuccColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcRegForfSucc
            End Get
        End Property
        
        Public ReadOnly Property FlagAmmIndedColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagAmmInded
            End Get
        End Property
        
        Public ReadOnly Property AltriAmmoIndedColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcAltriAmmoInded
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod43Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumCod43
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal43Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumVal43
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod44Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumCod44
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal44Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumVal44
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod47Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumCod47
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal47Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumVal47
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod48Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumCod48
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal48Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumVal48
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod49Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumCod49
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal49Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumVal49
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod50Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumCod50
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal50Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumVal50
            End Get
        End Property
        
        Public ReadOnly Property PlusvPartEs_DivSuccColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcPlusvPartEs_DivSucc
            End Get
        End Property
        
        Public ReadOnly Property PlusvPartEs_BlackLisColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcPlusvPartEs_BlackLis
            End Get
        End Property
        
        Public ReadOnly Property DivEsclusi_DivSuccColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcDivEsclusi_DivSucc
            End Get
        End Property
        
        Public ReadOnly Property DivEsclusi_BlackListColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcDivEsclusi_BlackList
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod40Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod40
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal40Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal40
            End Get
        End Property
        
        Public ReadOnly Property FlagDedArt66c5Column As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagDedArt66c5
            End Get
        End Property
        
        Public ReadOnly Property DedForfAutColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcDedForfAut
            End Get
        End Property
        
        Public ReadOnly Property FlagDedRegioneColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagDedRegione
            End Get
        End Property
        
        Public ReadOnly Property DedAutoRegioneColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcDedAutoRegione
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod43Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod43
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal43Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal43
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod44Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod44
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal44Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal44
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod46Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod46
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal46Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal46
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod47Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod47
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal47Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal47
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod48Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod48
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal48Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal48
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod49Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod49
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal49Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal49
            End Get
        End Property
        
        Public ReadOnly Property AV_ImpEstereC2Column As Global.System.Data.DataColumn
            Get
                Return Me.dcAV_ImpEstereC2
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod50Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod50
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal50Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal50
            End Get
        End Property
        
        Public ReadOnly Property F130_Art167Column As Global.System.Data.DataColumn
            Get
                Return Me.dcF130_Art167
            End Get
        End Property
        
        Public ReadOnly Property F130_CodIdEstColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcF130_CodIdEst
            End Get
        End Property
        
        Public ReadOnly Property F130_CodEstColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcF130_CodEst
            End Get
        End Property
        
        Public ReadOnly Property F130_Periodo5Column As Global.System.Data.DataColumn
            Get
                Return Me.dcF130_Periodo5
            End Get
        End Property
        
        Public ReadOnly Property F130_Periodo4Column As Global.System.Data.DataColumn
            Get
                Return Me.dcF130_Periodo4
            End Get
        End Property
        
        Public ReadOnly Property F130_Periodo3Column As Global.System.Data.DataColumn
            Get
                Return Me.dcF130_Periodo3
            End Get
        End Property
        
        Public ReadOnly Property F130_Periodo2Column As Global.System.Data.DataColumn
            Get
                Return Me.dcF130_Periodo2
            End Get
        End Property
        
        Public ReadOnly Property F130_Periodo1Column As Global.System.Data.DataColumn
            Get
                Return Me.dcF130_Periodo1
            End Get
        End Property
        
        Public ReadOnly Property F130_PerdNettaColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcF130_PerdNetta
            End Get
        End Property
        
        Public ReadOnly Property F130_PerdNettaRicColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcF130_PerdNettaRic
            End Get
        End Property
        
        Public ReadOnly Property F130_ReddImpColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcF130_ReddImp
            End Get
        End Property
        
        Public ReadOnly Property F130_PerdNettaResColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcF130_PerdNettaRes
            End Get
        End Property
        
        Public ReadOnly Property F130_PerdNettaResTrColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcF130_PerdNettaResTr
            End Get
        End Property
        
        Public ReadOnly Property F130_CodFisColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcF130_CodFis
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod51Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumCod51
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal51Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumVal51
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod52Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumCod52
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal52Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumVal52
            End Get
        End Property
        
        Public ReadOnly Property PatentBox_c2Column As Global.System.Data.DataColumn
            Get
                Return Me.dcPatentBox_c2
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod51Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod51
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal51Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal51
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod52Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod52
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal52Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal52
            End Get
        End Property
        
        Public ReadOnly Property Sinistri_c2Column As Global.System.Data.DataColumn
            Get
                Return Me.dcSinistri_c2
            End Get
        End Property
        
        Public ReadOnly Property RisTecniche_c3Column As Global.System.Data.DataColumn
            Get
                Return Me.dcRisTecniche_c3
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod53Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod53
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal53Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal53
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod55Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod55
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal55Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal55
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod56Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod56
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal56Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal56
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal55_56_IresColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal55_56_Ires
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod56Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumCod56
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal56Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumVal56
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod57Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumCod57
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal57Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumVal57
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod58Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumCod58
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal58Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumVal58
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod59Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumCod59
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal59Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumVal59
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod60Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumCod60
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal60Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumVal60
            End Get
        End Property
        
        Public ReadOnly Property EsenteImpSocC3Column As Global.System.Data.DataColumn
            Get
                Return Me.dcEsenteImpSocC3
            End Get
        End Property
        
        Public ReadOnly Property EsenteImpSocC4Column As Global.System.Data.DataColumn
            Get
                Return Me.dcEsenteImpSocC4
            End Get
        End Property
        
        Public ReadOnly Property EsNaviPescaC5Column As Global.System.Data.DataColumn
            Get
                Return Me.dcEsNaviPescaC5
            End Get
        End Property
        
        Public ReadOnly Property AltroEsenteC5Column As Global.System.Data.DataColumn
            Get
                Return Me.dcAltroEsenteC5
            End Get
        End Property
        
        Public ReadOnly Property AgevACEColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcAgevACE
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod57Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod57
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal57Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal57
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod58Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod58
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal58Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal58
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod59Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod59
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal59Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal59
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod60Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod60
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal60Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal60
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod61Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod61
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal61Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal61
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod62Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod62
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal62Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal62
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod63Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod63
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal63Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal63
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod64Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod64
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal64Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal64
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod65Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod65
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal65Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal65
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod67Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod67
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal67Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal67
            End Get
        End Property
        
        Public ReadOnly Property ReddImpCoopColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcReddImpCoop
            End Get
        End Property
        
        Public ReadOnly Property S113c1Column As Global.System.Data.DataColumn
            Get
                Return Me.dcS113c1
            End Get
        End Property
        
        Public ReadOnly Property S113c2Column As Global.System.Data.DataColumn
            Get
                Return Me.dcS113c2
            End Get
        End Property
        
        Public ReadOnly Property S113c3Column As Global.System.Data.DataColumn
            Get
                Return Me.dcS113c3
            End Get
        End Property
        
        Public ReadOnly Property S113c4Column As Global.System.Data.DataColumn
            Get
                Return Me.dcS113c4
            End Get
        End Property
        
        Public ReadOnly Property S113c5Column As Global.System.Data.DataColumn
            Get
                Return Me.dcS113c5
            End Get
        End Property
        
        Public ReadOnly Property S113c6Column As Global.System.Data.DataColumn
            Get
                Return Me.dcS113c6
            End Get
        End Property
        
        Public ReadOnly Property S113c7Column As Global.System.Data.DataColumn
            Get
                Return Me.dcS113c7
            End Get
        End Property
        
        Public ReadOnly Property S113c10Column As Global.System.Data.DataColumn
            Get
                Return Me.dcS113c10
            End Get
        End Property
        
        Public ReadOnly Property S113c11Column As Global.System.Data.DataColumn
            Get
                Return Me.dcS113c11
            End Get
        End Property
        
        Public ReadOnly Property S113c12Column As Global.System.Data.DataColumn
            Get
                Return Me.dcS113c12
            End Get
        End Property
        
        Public ReadOnly Property S113c15Column As Global.System.Data.DataColumn
            Get
                Return Me.dcS113c15
            End Get
        End Property
        
        Public ReadOnly Property S113c16Column As Global.System.Data.DataColumn
            Get
                Return Me.dcS113c16
            End Get
        End Property
        
        Public ReadOnly Property S113c17Column As Global.System.Data.DataColumn
            Get
                Return Me.dcS113c17
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod41Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod41
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal41Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal41
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod70Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod70
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal70Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal70
            End Get
        End Property
        
        Public ReadOnly Property S113GGCalcColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcS113GGCalc
            End Get
        End Property
        
        Public ReadOnly Property S113GGColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcS113GG
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod61Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumCod61
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal61Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumVal61
            End Get
        End Property
        
        Public ReadOnly Property FinEticaDetColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcFinEticaDet
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod62Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumCod62
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal62Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumVal62
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod63Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumCod63
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal63Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumVal63
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod65Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumCod65
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal65Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumVal65
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod66Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumCod66
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal66Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumVal66
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod67Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumCod67
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal67Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumVal67
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod68Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumCod68
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal68Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumVal68
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod69Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumCod69
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal69Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarAumVal69
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod71Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod71
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal71Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal71
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod73Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod73
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal73Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal73
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod75Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod75
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal75Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal75
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod76Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod76
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal76Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal76
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod77Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod77
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal77Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal77
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod78Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod78
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal78Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal78
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod79Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod79
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal79Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal79
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod80Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod80
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal80Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal80
            End Get
        End Property
        
        Public ReadOnly Property UtiliInt_BlackListColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcUtiliInt_BlackList
            End Get
        End Property
        
        Public ReadOnly Property EsclInt_BlackListColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcEsclInt_BlackList
            End Get
        End Property
        
        Public ReadOnly Property IntEsclusi_BlackListColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcIntEsclusi_BlackList
            End Get
        End Property
        
        Public ReadOnly Property IFRS9Column As Global.System.Data.DataColumn
            Get
                Return Me.dcIFRS9
            End Get
        End Property
        
        Public ReadOnly Property S113c14Column As Global.System.Data.DataColumn
            Get
                Return Me.dcS113c14
            End Get
        End Property
        
        Public ReadOnly Property ErogLib_c2_FlagColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcErogLib_c2_Flag
            End Get
        End Property
        
        Public ReadOnly Property EsenteDocColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcEsenteDoc
            End Get
        End Property
        
        Public ReadOnly Property EsenteNaviIntColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcEsenteNaviInt
            End Get
        End Property
        
        Public ReadOnly Property EsenteNaviIntPlusColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcEsenteNaviIntPlus
            End Get
        End Property
        
        Public ReadOnly Property AttEnoEleoColumn As Global.System.Data.DataColumn
            Get
                Return Me.dcAttEnoEleo
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod81Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod81
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal81Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal81
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod82Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod82
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal82Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal82
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod85Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod85
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal85Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal85
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod86Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod86
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal86Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal86
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod87Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod87
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal87Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal87
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod88Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod88
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal88Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal88
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod89Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimCod89
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal89Column As Global.System.Data.DataColumn
            Get
                Return Me.dcVarDimVal89
            End Get
        End Property
    End Class
    
End Class
