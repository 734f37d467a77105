Option Strict Off
Option Explicit On

Partial Public Class dsTmpTraSC
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class X806RGEntiDataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Global.System.Collections.IEnumerable
        
        Public ReadOnly Property X806_DB7602023TCOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_DB7602023TCO
            End Get
        End Property
        
        Public ReadOnly Property X806_FLAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_FLAG
            End Get
        End Property
        
        Public ReadOnly Property X806_ChiaveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_Chiave
            End Get
        End Property
        
        Public ReadOnly Property X806_CodFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_CodFis
            End Get
        End Property
        
        Public ReadOnly Property X806_SubInsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_SubIns
            End Get
        End Property
        
        Public ReadOnly Property X806_IniPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_IniPer
            End Get
        End Property
        
        Public ReadOnly Property X806_FinPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_FinPer
            End Get
        End Property
        
        Public ReadOnly Property X806_SimulazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_Simulazione
            End Get
        End Property
        
        Public ReadOnly Property X806_TipoDichColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_TipoDich
            End Get
        End Property
        
        Public ReadOnly Property X806_RipCodifColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_RipCodif
            End Get
        End Property
        
        Public ReadOnly Property X806_G1DesAtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_G1DesAt
            End Get
        End Property
        
        Public ReadOnly Property X806_G1CodifColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_G1Codif
            End Get
        End Property
        
        Public ReadOnly Property X806_TraStudiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_TraStudi
            End Get
        End Property
        
        Public ReadOnly Property X806_CausaEsclStudiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_CausaEsclStudi
            End Get
        End Property
        
        Public ReadOnly Property X806_VarAttColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_VarAtt
            End Get
        End Property
        
        Public ReadOnly Property X806_CodComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_CodCom
            End Get
        End Property
        
        Public ReadOnly Property X806_ComAtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_ComAt
            End Get
        End Property
        
        Public ReadOnly Property X806_ProAtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_ProAt
            End Get
        End Property
        
        Public ReadOnly Property X806_IndAtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_IndAt
            End Get
        End Property
        
        Public ReadOnly Property X806_CapAtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_CapAt
            End Get
        End Property
        
        Public ReadOnly Property X806_RicaviAggioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_RicaviAggio
            End Get
        End Property
        
        Public ReadOnly Property X806_RicArt85_FlagDedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_RicArt85_FlagDed
            End Get
        End Property
        
        Public ReadOnly Property X806_RicArt85_c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_RicArt85_c1
            End Get
        End Property
        
        Public ReadOnly Property X806_RicArt85_DedForfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_RicArt85_DedForf
            End Get
        End Property
        
        Public ReadOnly Property X806_RicAttSin_ForfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_RicAttSin_Forf
            End Get
        End Property
        
        Public ReadOnly Property X806_RicAltreAtt_ForfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_RicAltreAtt_Forf
            End Get
        End Property
        
        Public ReadOnly Property X806_RicFontiRinno_ForfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_RicFontiRinno_Forf
            End Get
        End Property
        
        Public ReadOnly Property X806_RicArt85_c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_RicArt85_c2
            End Get
        End Property
        
        Public ReadOnly Property X806_AltriRicaviColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_AltriRicavi
            End Get
        End Property
        
        Public ReadOnly Property X806_PlusvCessPartecipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_PlusvCessPartecip
            End Get
        End Property
        
        Public ReadOnly Property X806_AltriRicArt85c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_AltriRicArt85c1
            End Get
        End Property
        
        Public ReadOnly Property X806_RicArt145_FlagDedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_RicArt145_FlagDed
            End Get
        End Property
        
        Public ReadOnly Property X806_RicArt145Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_RicArt145
            End Get
        End Property
        
        Public ReadOnly Property X806_RicAltroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_RicAltro
            End Get
        End Property
        
        Public ReadOnly Property X806_PlusvRamoAz_c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_PlusvRamoAz_c1
            End Get
        End Property
        
        Public ReadOnly Property X806_IncrLavInterniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_IncrLavInterni
            End Get
        End Property
        
        Public ReadOnly Property X806_UtPerdLeaseBackColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_UtPerdLeaseBack
            End Get
        End Property
        
        Public ReadOnly Property X806_PlusvPartImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_PlusvPartImp
            End Get
        End Property
        
        Public ReadOnly Property X806_AltriCompPosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_AltriCompPos
            End Get
        End Property
        
        Public ReadOnly Property X806_VarAumVal01Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_VarAumVal01
            End Get
        End Property
        
        Public ReadOnly Property X806_VarAumVal04Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_VarAumVal04
            End Get
        End Property
        
        Public ReadOnly Property X806_Filler09Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_Filler09
            End Get
        End Property
        
        Public ReadOnly Property X806_VarAumVal06Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_VarAumVal06
            End Get
        End Property
        
        Public ReadOnly Property X806_RecRetiImpreseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_RecRetiImprese
            End Get
        End Property
        
        Public ReadOnly Property X806_TraPlusvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_TraPlusv
            End Get
        End Property
        
        Public ReadOnly Property X806_PlusvResidenzaEsteroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_PlusvResidenzaEstero
            End Get
        End Property
        
        Public ReadOnly Property X806_VarAumVal12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_VarAumVal12
            End Get
        End Property
        
        Public ReadOnly Property X806_VarAumVal13Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_VarAumVal13
            End Get
        End Property
        
        Public ReadOnly Property X806_VarAumVal15Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_VarAumVal15
            End Get
        End Property
        
        Public ReadOnly Property X806_Filler18Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_Filler18
            End Get
        End Property
        
        Public ReadOnly Property X806_VarAumVal20Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_VarAumVal20
            End Get
        End Property
        
        Public ReadOnly Property X806_VarAumVal21Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_VarAumVal21
            End Get
        End Property
        
        Public ReadOnly Property X806_EsistInizialiArt92Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_EsistInizialiArt92
            End Get
        End Property
        
        Public ReadOnly Property X806_EsistInizialiArt93Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_EsistInizialiArt93
            End Get
        End Property
        
        Public ReadOnly Property X806_EsistInizialiArt94Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_EsistInizialiArt94
            End Get
        End Property
        
        Public ReadOnly Property X806_Filler03Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_Filler03
            End Get
        End Property
        
        Public ReadOnly Property X806_Filler04Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_Filler04
            End Get
        End Property
        
        Public ReadOnly Property X806_Filler01Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_Filler01
            End Get
        End Property
        
        Public ReadOnly Property X806_Filler05Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_Filler05
            End Get
        End Property
        
        Public ReadOnly Property X806_CostiMatPrimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_CostiMatPrime
            End Get
        End Property
        
        Public ReadOnly Property X806_CostiAggFissoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_CostiAggFisso
            End Get
        End Property
        
        Public ReadOnly Property X806_CostiAggDistrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_CostiAggDistr
            End Get
        End Property
        
        Public ReadOnly Property X806_CostiDistrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_CostiDistr
            End Get
        End Property
        
        Public ReadOnly Property X806_CompNoAffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_CompNoAff
            End Get
        End Property
        
        Public ReadOnly Property X806_CompNoAffNoAmmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_CompNoAffNoAmm
            End Get
        End Property
        
        Public ReadOnly Property X806_FondiPrevColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_FondiPrev
            End Get
        End Property
        
        Public ReadOnly Property X806_AltreSpLavDipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_AltreSpLavDip
            End Get
        End Property
        
        Public ReadOnly Property X806_SpeTrasCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_SpeTrasCorr
            End Get
        End Property
        
        Public ReadOnly Property X806_G15DiCuiProfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_G15DiCuiProf
            End Get
        End Property
        
        Public ReadOnly Property X806_FILLER10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_FILLER10
            End Get
        End Property
        
        Public ReadOnly Property X806_G15CoCoCoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_G15CoCoCo
            End Get
        End Property
        
        Public ReadOnly Property X806_UtiliAssociatiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_UtiliAssociati
            End Get
        End Property
        
        Public ReadOnly Property X806_QuoteAmmortamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_QuoteAmmortamento
            End Get
        End Property
        
        Public ReadOnly Property X806_AmmBeniMobiliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_AmmBeniMobili
            End Get
        End Property
        
        Public ReadOnly Property X806_BeniNoSupEuro516Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_BeniNoSupEuro516
            End Get
        End Property
        
        Public ReadOnly Property X806_CanoniLocFinanziariaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_CanoniLocFinanziaria
            End Get
        End Property
        
        Public ReadOnly Property X806_NumAutoMotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_NumAutoMoto
            End Get
        End Property
        
        Public ReadOnly Property X806_CostiGodiTerziColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_CostiGodiTerzi
            End Get
        End Property
        
        Public ReadOnly Property X806_CanoniImmobiliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_CanoniImmobili
            End Get
        End Property
        
        Public ReadOnly Property X806_BeniLocNoFinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_BeniLocNoFin
            End Get
        End Property
        
        Public ReadOnly Property X806_Filler06Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_Filler06
            End Get
        End Property
        
        Public ReadOnly Property X806_MinusvOrdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_MinusvOrd
            End Get
        End Property
        
        Public ReadOnly Property X806_MinusvCessPartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_MinusvCessPart
            End Get
        End Property
        
        Public ReadOnly Property X806_AltreSpPiuEsDedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_AltreSpPiuEsDed
            End Get
        End Property
        
        Public ReadOnly Property X806_SpeRappDed100Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_SpeRappDed100
            End Get
        End Property
        
        Public ReadOnly Property X806_SpeDedParzialeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_SpeDedParziale
            End Get
        End Property
        
        Public ReadOnly Property X806_Filler13Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_Filler13
            End Get
        End Property
        
        Public ReadOnly Property X806_SpeAlbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_SpeAlb
            End Get
        End Property
        
        Public ReadOnly Property X806_AltreSpDedRicaviColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_AltreSpDedRicavi
            End Get
        End Property
        
        Public ReadOnly Property X806_SpManutDedEsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_SpManutDedEs
            End Get
        End Property
        
        Public ReadOnly Property X806_DedForfAutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_DedForfAut
            End Get
        End Property
        
        Public ReadOnly Property X806_DedAutoRegioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_DedAutoRegione
            End Get
        End Property
        
        Public ReadOnly Property X806_ManFabImmobColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_ManFabImmob
            End Get
        End Property
        
        Public ReadOnly Property X806_SpAcqServiziColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_SpAcqServizi
            End Get
        End Property
        
        Public ReadOnly Property X806_ContrAmmSociColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_ContrAmmSoci
            End Get
        End Property
        
        Public ReadOnly Property X806_AltriCostiServColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_AltriCostiServ
            End Get
        End Property
        
        Public ReadOnly Property X806_CostiGodBeniTerziColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_CostiGodBeniTerzi
            End Get
        End Property
        
        Public ReadOnly Property X806_ContributiSoloLavColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_ContributiSoloLav
            End Get
        End Property
        
        Public ReadOnly Property X806_AmmCostiPlurColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_AmmCostiPlur
            End Get
        End Property
        
        Public ReadOnly Property X806_AccOneriDivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_AccOneriDiv
            End Get
        End Property
        
        Public ReadOnly Property X806_UtiPerdCambiDedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_UtiPerdCambiDed
            End Get
        End Property
        
        Public ReadOnly Property X806_PerdCreditiDedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_PerdCreditiDed
            End Get
        End Property
        
        Public ReadOnly Property X806_RivGiornaliCancColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_RivGiornaliCanc
            End Get
        End Property
        
        Public ReadOnly Property X806_SpPromozionaliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_SpPromozionali
            End Get
        End Property
        
        Public ReadOnly Property X806_CompNegTrasfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_CompNegTrasf
            End Get
        End Property
        
        Public ReadOnly Property X806_MinConvProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_MinConvProd
            End Get
        End Property
        
        Public ReadOnly Property X806_ImposteTasseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_ImposteTasse
            End Get
        End Property
        
        Public ReadOnly Property X806_OneriDivGestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_OneriDivGest
            End Get
        End Property
        
        Public ReadOnly Property X806_AltriCompNegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_AltriCompNeg
            End Get
        End Property
        
        Public ReadOnly Property X806_VarDimVal02Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_VarDimVal02
            End Get
        End Property
        
        Public ReadOnly Property X806_VarDimVal04Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_VarDimVal04
            End Get
        End Property
        
        Public ReadOnly Property X806_VarDimVal06Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_VarDimVal06
            End Get
        End Property
        
        Public ReadOnly Property X806_VarDimVal12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_VarDimVal12
            End Get
        End Property
        
        Public ReadOnly Property X806_VarDimVal20Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_VarDimVal20
            End Get
        End Property
        
        Public ReadOnly Property X806_VarDimVal22Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_VarDimVal22
            End Get
        End Property
        
        Public ReadOnly Property X806_ImuDedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_ImuDed
            End Get
        End Property
        
        Public ReadOnly Property X806_VarDimVal26Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_VarDimVal26
            End Get
        End Property
        
        Public ReadOnly Property X806_VarDimVal27Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_VarDimVal27
            End Get
        End Property
        
        Public ReadOnly Property X806_VarDimVal28Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_VarDimVal28
            End Get
        End Property
        
        Public ReadOnly Property X806_VarDimVal29Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_VarDimVal29
            End Get
        End Property
        
        Public ReadOnly Property X806_Filler19Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_Filler19
            End Get
        End Property
        
        Public ReadOnly Property X806_Filler20Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_Filler20
            End Get
        End Property
        
        Public ReadOnly Property X806_VarDimVal34Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_VarDimVal34
            End Get
        End Property
        
        Public ReadOnly Property X806_VarDimVal35Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_VarDimVal35
            End Get
        End Property
        
        Public ReadOnly Property X806_VarDimVal36Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_VarDimVal36
            End Get
        End Property
        
        Public ReadOnly Property X806_VarDimVal37Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_VarDimVal37
            End Get
        End Property
        
        Public ReadOnly Property X806_VarDimVal38Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_VarDimVal38
            End Get
        End Property
        
        Public ReadOnly Property X806_VarDimVal42Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_VarDimVal42
            End Get
        End Property
        
        Public ReadOnly Property X806_VarDimVal43Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_VarDimVal43
            End Get
        End Property
        
        Public ReadOnly Property X806_BonusCapColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_BonusCap
            End Get
        End Property
        
        Public ReadOnly Property X806_PatentBox_c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_PatentBox_c2
            End Get
        End Property
        
        Public ReadOnly Property X806_EsenteImpSocC3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_EsenteImpSocC3
            End Get
        End Property
        
        Public ReadOnly Property X806_EsenteImpSocC4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_EsenteImpSocC4
            End Get
        End Property
        
        Public ReadOnly Property X806_ReddPart_TOTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_ReddPart_TOT
            End Get
        End Property
        
        Public ReadOnly Property X806_PerdPart_TOTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_PerdPart_TOT
            End Get
        End Property
        
        Public ReadOnly Property X806_ProvEse_c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_ProvEse_c1
            End Get
        End Property
        
        Public ReadOnly Property X806_InsusRimanenzeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_InsusRimanenze
            End Get
        End Property
        
        Public ReadOnly Property X806_RimFinaliArt92Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_RimFinaliArt92
            End Get
        End Property
        
        Public ReadOnly Property X806_RimFinaliArt93Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_RimFinaliArt93
            End Get
        End Property
        
        Public ReadOnly Property X806_RimFinaliArt94Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_RimFinaliArt94
            End Get
        End Property
        
        Public ReadOnly Property X806_RimFinAggiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_RimFinAggi
            End Get
        End Property
        
        Public ReadOnly Property X806_Filler11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_Filler11
            End Get
        End Property
        
        Public ReadOnly Property X806_RitPrecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_RitPrec
            End Get
        End Property
        
        Public ReadOnly Property X806_RitProvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_RitProv
            End Get
        End Property
        
        Public ReadOnly Property X806_RitAttColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_RitAtt
            End Get
        End Property
        
        Public ReadOnly Property X806_RitBonificiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_RitBonifici
            End Get
        End Property
        
        Public ReadOnly Property X806_S14_c1NumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_S14_c1Num
            End Get
        End Property
        
        Public ReadOnly Property X806_S14_c2ImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_S14_c2Imp
            End Get
        End Property
        
        Public ReadOnly Property X806_S14_c3NumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_S14_c3Num
            End Get
        End Property
        
        Public ReadOnly Property X806_S14_c4ImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_S14_c4Imp
            End Get
        End Property
        
        Public ReadOnly Property X806_S15_c1NumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_S15_c1Num
            End Get
        End Property
        
        Public ReadOnly Property X806_S15_c2ImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_S15_c2Imp
            End Get
        End Property
        
        Public ReadOnly Property X806_S15_c3NumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_S15_c3Num
            End Get
        End Property
        
        Public ReadOnly Property X806_S15_c4ImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_S15_c4Imp
            End Get
        End Property
        
        Public ReadOnly Property X806_RicProv_S24Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_RicProv_S24
            End Get
        End Property
        
        Public ReadOnly Property X806_RicProvAttIst_S25Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_RicProvAttIst_S25
            End Get
        End Property
        
        Public ReadOnly Property X806_SpeseCompNeg_S26Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_SpeseCompNeg_S26
            End Get
        End Property
        
        Public ReadOnly Property X806_RisAnteTrasf_S44Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_RisAnteTrasf_S44
            End Get
        End Property
        
        Public ReadOnly Property X806_RisDivCopPerd_S45Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_RisDivCopPerd_S45
            End Get
        End Property
        
        Public ReadOnly Property X806_RisSenzaOrigine_S46Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_RisSenzaOrigine_S46
            End Get
        End Property
        
        Public ReadOnly Property X806_SpNewCostEsPrecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_SpNewCostEsPrec
            End Get
        End Property
        
        Public ReadOnly Property X806_SpNewCostEsCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_SpNewCostEsCorr
            End Get
        End Property
        
        Public ReadOnly Property X806_S142_c2ImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_S142_c2Imp
            End Get
        End Property
        
        Public ReadOnly Property X806_S143_c2ImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_S143_c2Imp
            End Get
        End Property
        
        Public ReadOnly Property X806_S143_c4ImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_S143_c4Imp
            End Get
        End Property
        
        Public ReadOnly Property X806_S143_c5ImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_S143_c5Imp
            End Get
        End Property
        
        Public ReadOnly Property X806_TraVariazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_TraVariazione
            End Get
        End Property
        
        Public ReadOnly Property X806_S144VarCritValColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_S144VarCritVal
            End Get
        End Property
        
        Public ReadOnly Property X806_S290PerPresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_S290PerPres
            End Get
        End Property
        
        Public ReadOnly Property X806_TotaleErogColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_TotaleErog
            End Get
        End Property
        
        Public ReadOnly Property X806_ErogLibLettAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_ErogLibLettA
            End Get
        End Property
        
        Public ReadOnly Property X806_ErogLibLettBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_ErogLibLettB
            End Get
        End Property
        
        Public ReadOnly Property X806_ErogLibLettDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_ErogLibLettD
            End Get
        End Property
        
        Public ReadOnly Property X806_ErogLibLettGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_ErogLibLettG
            End Get
        End Property
        
        Public ReadOnly Property X806_ErogLibLettHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_ErogLibLettH
            End Get
        End Property
        
        Public ReadOnly Property X806_ErogLibLettOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_ErogLibLettO
            End Get
        End Property
        
        Public ReadOnly Property X806_ErogLibLettO_terColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_ErogLibLettO_ter
            End Get
        End Property
        
        Public ReadOnly Property X806_ErogLibLettDedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_ErogLibLettDed
            End Get
        End Property
        
        Public ReadOnly Property X806_ErogLib17bisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_ErogLib17bis
            End Get
        End Property
        
        Public ReadOnly Property X806_Filler07Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_Filler07
            End Get
        End Property
        
        Public ReadOnly Property X806_BeniLocFinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_BeniLocFin
            End Get
        End Property
        
        Public ReadOnly Property X806_AltriBeniStrumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_AltriBeniStrum
            End Get
        End Property
        
        Public ReadOnly Property X806_EsenteIvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_EsenteIva
            End Get
        End Property
        
        Public ReadOnly Property X806_VolAffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_VolAff
            End Get
        End Property
        
        Public ReadOnly Property X806_F32_StudiBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_F32_StudiB
            End Get
        End Property
        
        Public ReadOnly Property X806_AltreOpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_AltreOp
            End Get
        End Property
        
        Public ReadOnly Property X806_IvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_Iva
            End Get
        End Property
        
        Public ReadOnly Property X806_SplitPaymentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_SplitPayment
            End Get
        End Property
        
        Public ReadOnly Property X806_IvaDiCuiAnniPrecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_IvaDiCuiAnniPrec
            End Get
        End Property
        
        Public ReadOnly Property X806_IvaDiCuiAnnoCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_IvaDiCuiAnnoCorr
            End Get
        End Property
        
        Public ReadOnly Property X806_IvaIntrattenimentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_IvaIntrattenimento
            End Get
        End Property
        
        Public ReadOnly Property X806_F35_StudiCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_F35_StudiC
            End Get
        End Property
        
        Public ReadOnly Property X806_AltraIvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_AltraIva
            End Get
        End Property
        
        Public ReadOnly Property X806_Filler02Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_Filler02
            End Get
        End Property
        
        Public ReadOnly Property X806_Filler14Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_Filler14
            End Get
        End Property
        
        Public ReadOnly Property X806_FlagCompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_FlagComp
            End Get
        End Property
        
        Public ReadOnly Property X806_CompPosZ901Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_CompPosZ901
            End Get
        End Property
        
        Public ReadOnly Property X806_CompPosZ902Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_CompPosZ902
            End Get
        End Property
        
        Public ReadOnly Property X806_CompPosZ903Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_CompPosZ903
            End Get
        End Property
        
        Public ReadOnly Property X806_CompPosZ904Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_CompPosZ904
            End Get
        End Property
        
        Public ReadOnly Property X806_Filler08Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_Filler08
            End Get
        End Property
        
        Public ReadOnly Property X806_Filler12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_Filler12
            End Get
        End Property
        
        Public ReadOnly Property X806_EsIniOpereColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_EsIniOpere
            End Get
        End Property
        
        Public ReadOnly Property X806_EsistenzeIniAggiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_EsistenzeIniAggi
            End Get
        End Property
        
        Public ReadOnly Property X806_EsIniMerci_TotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_EsIniMerci_Tot
            End Get
        End Property
        
        Public ReadOnly Property X806_RicEno_OleoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_RicEno_Oleo
            End Get
        End Property
        
        Public ReadOnly Property X806_VarDimVal44Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_VarDimVal44
            End Get
        End Property
        
        Public ReadOnly Property X806_VarDimVal45Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_VarDimVal45
            End Get
        End Property
        
        Public ReadOnly Property X806_Documentazione_c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_Documentazione_c3
            End Get
        End Property
        
        Public ReadOnly Property X806_RicVendPrestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_RicVendPrest
            End Get
        End Property
        
        Public ReadOnly Property X806_AltriRicProvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_AltriRicProv
            End Get
        End Property
        
        Public ReadOnly Property X806_ProvPartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_ProvPart
            End Get
        End Property
        
        Public ReadOnly Property X806_AltriProvFinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_AltriProvFin
            End Get
        End Property
        
        Public ReadOnly Property X806_Filler15Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_Filler15
            End Get
        End Property
        
        Public ReadOnly Property X806_Filler16Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_Filler16
            End Get
        End Property
        
        Public ReadOnly Property X806_VarDimVal47Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_VarDimVal47
            End Get
        End Property
        
        Public ReadOnly Property X806_Filler17Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_Filler17
            End Get
        End Property
        
        Public ReadOnly Property X806_VarDimVal48Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_VarDimVal48
            End Get
        End Property
        
        Public ReadOnly Property X806_VarDimVal49Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_VarDimVal49
            End Get
        End Property
        
        Public ReadOnly Property X806_VarDimVal50Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX806_VarDimVal50
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As X806RGEntiRow
            Get
                Return CType(Me.Rows(index),X806RGEntiRow)
            End Get
        End Property
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As X806RGEntiDataTable = CType(MyBase.Clone,X806RGEntiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Public Function NewX806RGEntiRow() As X806RGEntiRow
            Return CType(Me.NewRow,X806RGEntiRow)
        End Function
        
        Public Sub RemoveX806RGEntiRow(ByVal row As X806RGEntiRow)
            Me.Rows.Remove(row)
        End Sub
        
        Public Sub AddX806RGEntiRow(ByVal row As X806RGEntiRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New X806RGEntiRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(X806RGEntiRow)
        End Function
        
        Public ReadOnly Property ExtTipoCampoOrg(ByVal dc As Global.System.Data.DataColumn) As Integer
            Get
                Return CInt(dc.ExtendedProperties("ExtTipoCampoOrg"))
            End Get
        End Property
        
        Public ReadOnly Property ExtLenCampoOrg(ByVal dc As Global.System.Data.DataColumn) As Integer
            Get
                Return CInt(dc.ExtendedProperties("ExtLenCampoOrg"))
            End Get
        End Property
        
        Public ReadOnly Property ExtLenDec(ByVal dc As Global.System.Data.DataColumn) As Integer
            Get
                Return CInt(dc.ExtendedProperties("ExtLenDec"))
            End Get
        End Property
        
        Public ReadOnly Property ExtTipoValidita(ByVal dc As Global.System.Data.DataColumn) As Integer
            Get
                Return CInt(dc.ExtendedProperties("ExtTipoValidita"))
            End Get
        End Property
        
        Public ReadOnly Property RetLenTab() As Integer
            Get
                Return 2421
            End Get
        End Property
    End Class
    
End Class
