Option Strict Off
Option Explicit On

Partial Public Class ds760_072
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
	
    Partial Public Class _760_072DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
		
        Public ReadOnly Property FLAGColumn() As System.Data.DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property
		
        Public ReadOnly Property DatVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property
		
        Public ReadOnly Property OraVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property
		
        Public ReadOnly Property FlagEditColumn() As System.Data.DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property
		
        Public ReadOnly Property ChiavePadreColumn() As System.Data.DataColumn
            Get
                Return Me.dcChiavePadre
            End Get
        End Property
		
        Public ReadOnly Property ChiaveCustomColumn() As System.Data.DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property
		
        Public ReadOnly Property ProvenienzaColumn() As System.Data.DataColumn
            Get
                Return Me.dcProvenienza
            End Get
        End Property
		
        Public ReadOnly Property ForzaQuadroColumn() As System.Data.DataColumn
            Get
                Return Me.dcForzaQuadro
            End Get
        End Property
		
        Public ReadOnly Property QuadroChiusoColumn() As System.Data.DataColumn
            Get
                Return Me.dcQuadroChiuso
            End Get
        End Property
		
        Public ReadOnly Property Calc_FColumn() As System.Data.DataColumn
            Get
                Return Me.dcCalc_F
            End Get
        End Property
		
        Public ReadOnly Property F1CodifColumn() As System.Data.DataColumn
            Get
                Return Me.dcF1Codif
            End Get
        End Property
		
        Public ReadOnly Property F1DesAtColumn() As System.Data.DataColumn
            Get
                Return Me.dcF1DesAt
            End Get
        End Property
		
        Public ReadOnly Property CausaEsclStudiColumn() As System.Data.DataColumn
            Get
                Return Me.dcCausaEsclStudi
            End Get
        End Property
		
        Public ReadOnly Property IndAtColumn() As System.Data.DataColumn
            Get
                Return Me.dcIndAt
            End Get
        End Property
		
        Public ReadOnly Property CodComColumn() As System.Data.DataColumn
            Get
                Return Me.dcCodCom
            End Get
        End Property
		
        Public ReadOnly Property ComAtColumn() As System.Data.DataColumn
            Get
                Return Me.dcComAt
            End Get
        End Property
		
        Public ReadOnly Property CapAtColumn() As System.Data.DataColumn
            Get
                Return Me.dcCapAt
            End Get
        End Property
		
        Public ReadOnly Property ProAtColumn() As System.Data.DataColumn
            Get
                Return Me.dcProAt
            End Get
        End Property
		
        Public ReadOnly Property SocAgricolaColumn() As System.Data.DataColumn
            Get
                Return Me.dcSocAgricola
            End Get
        End Property
		
        Public ReadOnly Property ImpScritContColumn() As System.Data.DataColumn
            Get
                Return Me.dcImpScritCont
            End Get
        End Property
		
        Public ReadOnly Property IASColumn() As System.Data.DataColumn
            Get
                Return Me.dcIAS
            End Get
        End Property
		
        Public ReadOnly Property RimColumn() As System.Data.DataColumn
            Get
                Return Me.dcRim
            End Get
        End Property
		
        Public ReadOnly Property OpeColumn() As System.Data.DataColumn
            Get
                Return Me.dcOpe
            End Get
        End Property
		
        Public ReadOnly Property NumModACEColumn() As System.Data.DataColumn
            Get
                Return Me.dcNumModACE
            End Get
        End Property
		
        Public ReadOnly Property UtileLordoColumn() As System.Data.DataColumn
            Get
                Return Me.dcUtileLordo
            End Get
        End Property
		
        Public ReadOnly Property UtileEsercColumn() As System.Data.DataColumn
            Get
                Return Me.dcUtileEserc
            End Get
        End Property
		
        Public ReadOnly Property PerditaLordoColumn() As System.Data.DataColumn
            Get
                Return Me.dcPerditaLordo
            End Get
        End Property
		
        Public ReadOnly Property PerditaEsercColumn() As System.Data.DataColumn
            Get
                Return Me.dcPerditaEserc
            End Get
        End Property
		
        Public ReadOnly Property CompPos_AmmortUnicoColumn() As System.Data.DataColumn
            Get
                Return Me.dcCompPos_AmmortUnico
            End Get
        End Property
		
        Public ReadOnly Property CompPos_RettifUnicoColumn() As System.Data.DataColumn
            Get
                Return Me.dcCompPos_RettifUnico
            End Get
        End Property
		
        Public ReadOnly Property CompPos_AccantUnicoColumn() As System.Data.DataColumn
            Get
                Return Me.dcCompPos_AccantUnico
            End Get
        End Property
		
        Public ReadOnly Property CompPos_TotUnicoColumn() As System.Data.DataColumn
            Get
                Return Me.dcCompPos_TotUnico
            End Get
        End Property
		
        Public ReadOnly Property UtileBilColumn() As System.Data.DataColumn
            Get
                Return Me.dcUtileBil
            End Get
        End Property
		
        Public ReadOnly Property PerditaBilColumn() As System.Data.DataColumn
            Get
                Return Me.dcPerditaBil
            End Get
        End Property
		
        Public ReadOnly Property PlusvAut_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcPlusvAut_c1
            End Get
        End Property
		
        Public ReadOnly Property PlusvAutColumn() As System.Data.DataColumn
            Get
                Return Me.dcPlusvAut
            End Get
        End Property
		
        Public ReadOnly Property ContrAutColumn() As System.Data.DataColumn
            Get
                Return Me.dcContrAut
            End Get
        End Property
		
        Public ReadOnly Property RJ15_flagColumn() As System.Data.DataColumn
            Get
                Return Me.dcRJ15_flag
            End Get
        End Property
		
        Public ReadOnly Property TonnageTaxColumn() As System.Data.DataColumn
            Get
                Return Me.dcTonnageTax
            End Get
        End Property
		
        Public ReadOnly Property SocAgr1093Column() As System.Data.DataColumn
            Get
                Return Me.dcSocAgr1093
            End Get
        End Property
		
        Public ReadOnly Property SocAgr1094Column() As System.Data.DataColumn
            Get
                Return Me.dcSocAgr1094
            End Get
        End Property
		
        Public ReadOnly Property CorrIVAColumn() As System.Data.DataColumn
            Get
                Return Me.dcCorrIVA
            End Get
        End Property
		
        Public ReadOnly Property RedDetTOTColumn() As System.Data.DataColumn
            Get
                Return Me.dcRedDetTOT
            End Get
        End Property
		
        Public ReadOnly Property ReddTerreniColumn() As System.Data.DataColumn
            Get
                Return Me.dcReddTerreni
            End Get
        End Property
		
        Public ReadOnly Property ReddFabbColumn() As System.Data.DataColumn
            Get
                Return Me.dcReddFabb
            End Get
        End Property
		
        Public ReadOnly Property TerrFabbr_FlagColumn() As System.Data.DataColumn
            Get
                Return Me.dcTerrFabbr_Flag
            End Get
        End Property
		
        Public ReadOnly Property ReddImmobiliTOTColumn() As System.Data.DataColumn
            Get
                Return Me.dcReddImmobiliTOT
            End Get
        End Property
		
        Public ReadOnly Property SpeImmobiliColumn() As System.Data.DataColumn
            Get
                Return Me.dcSpeImmobili
            End Get
        End Property
		
        Public ReadOnly Property RicAltroColumn() As System.Data.DataColumn
            Get
                Return Me.dcRicAltro
            End Get
        End Property
		
        Public ReadOnly Property AdegParStudiColumn() As System.Data.DataColumn
            Get
                Return Me.dcAdegParStudi
            End Get
        End Property
		
        Public ReadOnly Property RicNoAnnotatiColumn() As System.Data.DataColumn
            Get
                Return Me.dcRicNoAnnotati
            End Get
        End Property
		
        Public ReadOnly Property Rim92_92b_93_94Column() As System.Data.DataColumn
            Get
                Return Me.dcRim92_92b_93_94
            End Get
        End Property
		
        Public ReadOnly Property CompAmmNoCorrColumn() As System.Data.DataColumn
            Get
                Return Me.dcCompAmmNoCorr
            End Get
        End Property
		
        Public ReadOnly Property AltriIntColumn() As System.Data.DataColumn
            Get
                Return Me.dcAltriInt
            End Get
        End Property
		
        Public ReadOnly Property FlagArt96Column() As System.Data.DataColumn
            Get
                Return Me.dcFlagArt96
            End Get
        End Property
		
        Public ReadOnly Property IntArt_96_61Column() As System.Data.DataColumn
            Get
                Return Me.dcIntArt_96_61
            End Get
        End Property
		
        Public ReadOnly Property IntTOTColumn() As System.Data.DataColumn
            Get
                Return Me.dcIntTOT
            End Get
        End Property
		
        Public ReadOnly Property ImpCorrDiffAntIndColumn() As System.Data.DataColumn
            Get
                Return Me.dcImpCorrDiffAntInd
            End Get
        End Property
		
        Public ReadOnly Property EccRivDiffAntColumn() As System.Data.DataColumn
            Get
                Return Me.dcEccRivDiffAnt
            End Get
        End Property
		
        Public ReadOnly Property ImpDiffEsPrecColumn() As System.Data.DataColumn
            Get
                Return Me.dcImpDiffEsPrec
            End Get
        End Property
		
        Public ReadOnly Property AltreImpIndColumn() As System.Data.DataColumn
            Get
                Return Me.dcAltreImpInd
            End Get
        End Property
		
        Public ReadOnly Property ImpIndedTOTColumn() As System.Data.DataColumn
            Get
                Return Me.dcImpIndedTOT
            End Get
        End Property
		
        Public ReadOnly Property OneriIndedColumn() As System.Data.DataColumn
            Get
                Return Me.dcOneriInded
            End Get
        End Property
		
        Public ReadOnly Property OneriDedReddColumn() As System.Data.DataColumn
            Get
                Return Me.dcOneriDedRedd
            End Get
        End Property
		
        Public ReadOnly Property OneriAltroColumn() As System.Data.DataColumn
            Get
                Return Me.dcOneriAltro
            End Get
        End Property
		
        Public ReadOnly Property Oneri_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcOneri_c1
            End Get
        End Property
		
        Public ReadOnly Property OneriTOTColumn() As System.Data.DataColumn
            Get
                Return Me.dcOneriTOT
            End Get
        End Property
		
        Public ReadOnly Property DiCuiLeasingColumn() As System.Data.DataColumn
            Get
                Return Me.dcDiCuiLeasing
            End Get
        End Property
		
        Public ReadOnly Property SpeseArt164Column() As System.Data.DataColumn
            Get
                Return Me.dcSpeseArt164
            End Get
        End Property
		
        Public ReadOnly Property AltreMinusvColumn() As System.Data.DataColumn
            Get
                Return Me.dcAltreMinusv
            End Get
        End Property
		
        Public ReadOnly Property DiCuiAreaFinanzColumn() As System.Data.DataColumn
            Get
                Return Me.dcDiCuiAreaFinanz
            End Get
        End Property
		
        Public ReadOnly Property MinusvNegColumn() As System.Data.DataColumn
            Get
                Return Me.dcMinusvNeg
            End Get
        End Property
		
        Public ReadOnly Property MinusvTOTColumn() As System.Data.DataColumn
            Get
                Return Me.dcMinusvTOT
            End Get
        End Property
		
        Public ReadOnly Property MinusvEsentiColumn() As System.Data.DataColumn
            Get
                Return Me.dcMinusvEsenti
            End Get
        End Property
		
        Public ReadOnly Property AmmNoDedBeniMatColumn() As System.Data.DataColumn
            Get
                Return Me.dcAmmNoDedBeniMat
            End Get
        End Property
		
        Public ReadOnly Property AmmNoDedBeniNoMatColumn() As System.Data.DataColumn
            Get
                Return Me.dcAmmNoDedBeniNoMat
            End Get
        End Property
		
        Public ReadOnly Property AmmNoDed102bisColumn() As System.Data.DataColumn
            Get
                Return Me.dcAmmNoDed102bis
            End Get
        End Property
		
        Public ReadOnly Property AmmNoDed_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcAmmNoDed_c1
            End Get
        End Property
		
        Public ReadOnly Property AmmNoDed104Column() As System.Data.DataColumn
            Get
                Return Me.dcAmmNoDed104
            End Get
        End Property
		
        Public ReadOnly Property AltriAmmoIndedColumn() As System.Data.DataColumn
            Get
                Return Me.dcAltriAmmoInded
            End Get
        End Property
		
        Public ReadOnly Property FlagAmmIndedColumn() As System.Data.DataColumn
            Get
                Return Me.dcFlagAmmInded
            End Get
        End Property
		
        Public ReadOnly Property AmmNoDedTOTColumn() As System.Data.DataColumn
            Get
                Return Me.dcAmmNoDedTOT
            End Get
        End Property
		
        Public ReadOnly Property VariazExArt_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcVariazExArt_c1
            End Get
        End Property
		
        Public ReadOnly Property VariazExArt_c2Column() As System.Data.DataColumn
            Get
                Return Me.dcVariazExArt_c2
            End Get
        End Property
		
        Public ReadOnly Property VariazExArt_c3Column() As System.Data.DataColumn
            Get
                Return Me.dcVariazExArt_c3
            End Get
        End Property
		
        Public ReadOnly Property FlagExArt118e123Column() As System.Data.DataColumn
            Get
                Return Me.dcFlagExArt118e123
            End Get
        End Property
		
        Public ReadOnly Property VariazExArt_TOTColumn() As System.Data.DataColumn
            Get
                Return Me.dcVariazExArt_TOT
            End Get
        End Property
		
        Public ReadOnly Property SpeDedParzialeColumn() As System.Data.DataColumn
            Get
                Return Me.dcSpeDedParziale
            End Get
        End Property
		
        Public ReadOnly Property SpeDedParziale75Column() As System.Data.DataColumn
            Get
                Return Me.dcSpeDedParziale75
            End Get
        End Property
		
        Public ReadOnly Property SpeAlbColumn() As System.Data.DataColumn
            Get
                Return Me.dcSpeAlb
            End Get
        End Property
		
        Public ReadOnly Property SpeRappIndedColumn() As System.Data.DataColumn
            Get
                Return Me.dcSpeRappInded
            End Get
        End Property
		
        Public ReadOnly Property SpeRappDed100Column() As System.Data.DataColumn
            Get
                Return Me.dcSpeRappDed100
            End Get
        End Property
		
        Public ReadOnly Property SpeseNewCostColumn() As System.Data.DataColumn
            Get
                Return Me.dcSpeseNewCost
            End Get
        End Property
		
        Public ReadOnly Property RicGestCarattColumn() As System.Data.DataColumn
            Get
                Return Me.dcRicGestCaratt
            End Get
        End Property
		
        Public ReadOnly Property RapprLimDedColumn() As System.Data.DataColumn
            Get
                Return Me.dcRapprLimDed
            End Get
        End Property
		
        Public ReadOnly Property SpesePiuEsColumn() As System.Data.DataColumn
            Get
                Return Me.dcSpesePiuEs
            End Get
        End Property
		
        Public ReadOnly Property CostiIndColumn() As System.Data.DataColumn
            Get
                Return Me.dcCostiInd
            End Get
        End Property
		
        Public ReadOnly Property AltreSpSostColumn() As System.Data.DataColumn
            Get
                Return Me.dcAltreSpSost
            End Get
        End Property
		
        Public ReadOnly Property AltreSpeseColumn() As System.Data.DataColumn
            Get
                Return Me.dcAltreSpese
            End Get
        End Property
		
        Public ReadOnly Property SpeseRapp_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcSpeseRapp_c1
            End Get
        End Property
		
        Public ReadOnly Property SpeseRapp_c2Column() As System.Data.DataColumn
            Get
                Return Me.dcSpeseRapp_c2
            End Get
        End Property
		
        Public ReadOnly Property SpeseTOTColumn() As System.Data.DataColumn
            Get
                Return Me.dcSpeseTOT
            End Get
        End Property
		
        Public ReadOnly Property SpManutenzioneColumn() As System.Data.DataColumn
            Get
                Return Me.dcSpManutenzione
            End Get
        End Property
		
        Public ReadOnly Property AltriAccSvalColumn() As System.Data.DataColumn
            Get
                Return Me.dcAltriAccSval
            End Get
        End Property
		
        Public ReadOnly Property Art105_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcArt105_c1
            End Get
        End Property
		
        Public ReadOnly Property Art106_c2Column() As System.Data.DataColumn
            Get
                Return Me.dcArt106_c2
            End Get
        End Property
		
        Public ReadOnly Property AccSvalTOTColumn() As System.Data.DataColumn
            Get
                Return Me.dcAccSvalTOT
            End Get
        End Property
		
        Public ReadOnly Property SinistriAltroColumn() As System.Data.DataColumn
            Get
                Return Me.dcSinistriAltro
            End Get
        End Property
		
        Public ReadOnly Property SinistriC3Column() As System.Data.DataColumn
            Get
                Return Me.dcSinistriC3
            End Get
        End Property
		
        Public ReadOnly Property Sinistri_c2Column() As System.Data.DataColumn
            Get
                Return Me.dcSinistri_c2
            End Get
        End Property
		
        Public ReadOnly Property SinistriTOTColumn() As System.Data.DataColumn
            Get
                Return Me.dcSinistriTOT
            End Get
        End Property
		
        Public ReadOnly Property SpEccQuotaDedColumn() As System.Data.DataColumn
            Get
                Return Me.dcSpEccQuotaDed
            End Get
        End Property
		
        Public ReadOnly Property DiffCambiAumColumn() As System.Data.DataColumn
            Get
                Return Me.dcDiffCambiAum
            End Get
        End Property
		
        Public ReadOnly Property P_SedeManColumn() As System.Data.DataColumn
            Get
                Return Me.dcP_SedeMan
            End Get
        End Property
		
        Public ReadOnly Property P_RimanenzaColumn() As System.Data.DataColumn
            Get
                Return Me.dcP_Rimanenza
            End Get
        End Property
		
        Public ReadOnly Property P_OpereColumn() As System.Data.DataColumn
            Get
                Return Me.dcP_Opere
            End Get
        End Property
		
        Public ReadOnly Property P_SedeColumn() As System.Data.DataColumn
            Get
                Return Me.dcP_Sede
            End Get
        End Property
		
        Public ReadOnly Property VarDivAumColumn() As System.Data.DataColumn
            Get
                Return Me.dcVarDivAum
            End Get
        End Property
		
        Public ReadOnly Property NoROLFiscAumColumn() As System.Data.DataColumn
            Get
                Return Me.dcNoROLFiscAum
            End Get
        End Property
		
        Public ReadOnly Property QuoLeaseBk_03Column() As System.Data.DataColumn
            Get
                Return Me.dcQuoLeaseBk_03
            End Get
        End Property
		
        Public ReadOnly Property QuoPlusvCessColumn() As System.Data.DataColumn
            Get
                Return Me.dcQuoPlusvCess
            End Get
        End Property
		
        Public ReadOnly Property AltriEsPrecColumn() As System.Data.DataColumn
            Get
                Return Me.dcAltriEsPrec
            End Get
        End Property
		
        Public ReadOnly Property Aum_RidCoopFlagColumn() As System.Data.DataColumn
            Get
                Return Me.dcAum_RidCoopFlag
            End Get
        End Property
		
        Public ReadOnly Property Aum_RidSommaAlgCoopColumn() As System.Data.DataColumn
            Get
                Return Me.dcAum_RidSommaAlgCoop
            End Get
        End Property
		
        Public ReadOnly Property ReddImpCoopColumn() As System.Data.DataColumn
            Get
                Return Me.dcReddImpCoop
            End Get
        End Property
		
        Public ReadOnly Property SterilCoopAumColumn() As System.Data.DataColumn
            Get
                Return Me.dcSterilCoopAum
            End Get
        End Property
		
        Public ReadOnly Property DaAltAProspettoLColumn() As System.Data.DataColumn
            Get
                Return Me.dcDaAltAProspettoL
            End Get
        End Property
		
        Public ReadOnly Property SpeTrasfContabColumn() As System.Data.DataColumn
            Get
                Return Me.dcSpeTrasfContab
            End Get
        End Property
		
        Public ReadOnly Property SpeTrasfArt95c4Column() As System.Data.DataColumn
            Get
                Return Me.dcSpeTrasfArt95c4
            End Get
        End Property
		
        Public ReadOnly Property VarAumCod01Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumCod01
            End Get
        End Property
		
        Public ReadOnly Property VarAumVal01Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumVal01
            End Get
        End Property
		
        Public ReadOnly Property VarAumCod03Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumCod03
            End Get
        End Property
		
        Public ReadOnly Property VarAumVal03Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumVal03
            End Get
        End Property
		
        Public ReadOnly Property VarAumCod04Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumCod04
            End Get
        End Property
		
        Public ReadOnly Property VarAumVal04Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumVal04
            End Get
        End Property
		
        Public ReadOnly Property VarAumCod05Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumCod05
            End Get
        End Property
		
        Public ReadOnly Property VarAumVal05Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumVal05
            End Get
        End Property
		
        Public ReadOnly Property VarAumCod06Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumCod06
            End Get
        End Property
		
        Public ReadOnly Property VarAumVal06Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumVal06
            End Get
        End Property
		
        Public ReadOnly Property VarAumCod07Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumCod07
            End Get
        End Property
		
        Public ReadOnly Property VarAumVal07Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumVal07
            End Get
        End Property
		
        Public ReadOnly Property VarAumCod08Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumCod08
            End Get
        End Property
		
        Public ReadOnly Property VarAumVal08Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumVal08
            End Get
        End Property
		
        Public ReadOnly Property VarAumCod10Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumCod10
            End Get
        End Property
		
        Public ReadOnly Property VarAumVal10Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumVal10
            End Get
        End Property
		
        Public ReadOnly Property VarAumCod11Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumCod11
            End Get
        End Property
		
        Public ReadOnly Property VarAumVal11Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumVal11
            End Get
        End Property
		
        Public ReadOnly Property VarAumCod12Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumCod12
            End Get
        End Property
		
        Public ReadOnly Property VarAumVal12Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumVal12
            End Get
        End Property
		
        Public ReadOnly Property VarAumCod13Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumCod13
            End Get
        End Property
		
        Public ReadOnly Property VarAumVal13Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumVal13
            End Get
        End Property
		
        Public ReadOnly Property VarAumCod14Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumCod14
            End Get
        End Property
		
        Public ReadOnly Property VarAumVal14Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumVal14
            End Get
        End Property
		
        Public ReadOnly Property VarAumCod15Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumCod15
            End Get
        End Property
		
        Public ReadOnly Property VarAumVal15Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumVal15
            End Get
        End Property
		
        Public ReadOnly Property VarAumCod16Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumCod16
            End Get
        End Property
		
        Public ReadOnly Property VarAumVal16Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumVal16
            End Get
        End Property
		
        Public ReadOnly Property VarAumCod17Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumCod17
            End Get
        End Property
		
        Public ReadOnly Property VarAumVal17Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumVal17
            End Get
        End Property
		
        Public ReadOnly Property VarAumCod18Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumCod18
            End Get
        End Property
		
        Public ReadOnly Property VarAumVal18Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumVal18
            End Get
        End Property
		
        Public ReadOnly Property VarAumCod24Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumCod24
            End Get
        End Property
		
        Public ReadOnly Property VarAumVal24Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumVal24
            End Get
        End Property
		
        Public ReadOnly Property VarAumCod25Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumCod25
            End Get
        End Property
		
        Public ReadOnly Property VarAumVal25Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumVal25
            End Get
        End Property
		
        Public ReadOnly Property VarAumCod29Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumCod29
            End Get
        End Property
		
        Public ReadOnly Property VarAumVal29Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumVal29
            End Get
        End Property
		
        Public ReadOnly Property VarAumCod30Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumCod30
            End Get
        End Property
		
        Public ReadOnly Property VarAumVal30Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumVal30
            End Get
        End Property
		
        Public ReadOnly Property VarAumCod31Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumCod31
            End Get
        End Property
		
        Public ReadOnly Property VarAumVal31Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumVal31
            End Get
        End Property
		
        Public ReadOnly Property VarAumCod32Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumCod32
            End Get
        End Property
		
        Public ReadOnly Property VarAumVal32Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumVal32
            End Get
        End Property
		
        Public ReadOnly Property VarAumCod33Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumCod33
            End Get
        End Property
		
        Public ReadOnly Property VarAumVal33Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumVal33
            End Get
        End Property
		
        Public ReadOnly Property VarAumCod34Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumCod34
            End Get
        End Property
		
        Public ReadOnly Property VarAumVal34Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumVal34
            End Get
        End Property
		
        Public ReadOnly Property VarAumCod35Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumCod35
            End Get
        End Property
		
        Public ReadOnly Property VarAumVal35Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumVal35
            End Get
        End Property
		
        Public ReadOnly Property VarAumCod39Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumCod39
            End Get
        End Property
		
        Public ReadOnly Property VarAumVal39Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumVal39
            End Get
        End Property
		
        Public ReadOnly Property PatrimonioNettoColumn() As System.Data.DataColumn
            Get
                Return Me.dcPatrimonioNetto
            End Get
        End Property
		
        Public ReadOnly Property VarAumCod40Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumCod40
            End Get
        End Property
		
        Public ReadOnly Property VarAumVal40Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumVal40
            End Get
        End Property
		
        Public ReadOnly Property VarAumCod41Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumCod41
            End Get
        End Property
		
        Public ReadOnly Property Art106_c2_FlagColumn() As System.Data.DataColumn
            Get
                Return Me.dcArt106_c2_Flag
            End Get
        End Property
		
        Public ReadOnly Property VarAumVal41Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumVal41
            End Get
        End Property
		
        Public ReadOnly Property VarAumCod42Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumCod42
            End Get
        End Property
		
        Public ReadOnly Property VarAumVal42Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumVal42
            End Get
        End Property
		
        Public ReadOnly Property VarAumCod43Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumCod43
            End Get
        End Property
		
        Public ReadOnly Property VarAumVal43Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumVal43
            End Get
        End Property
		
        Public ReadOnly Property VarAumCod44Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumCod44
            End Get
        End Property
		
        Public ReadOnly Property VarAumVal44Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumVal44
            End Get
        End Property
		
        Public ReadOnly Property VarAumCod45Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumCod45
            End Get
        End Property
		
        Public ReadOnly Property FlagVarAumVal45Column() As System.Data.DataColumn
            Get
                Return Me.dcFlagVarAumVal45
            End Get
        End Property
		
        Public ReadOnly Property VarAumVal45Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumVal45
            End Get
        End Property
		
        Public ReadOnly Property VarAumCod46Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumCod46
            End Get
        End Property
		
        Public ReadOnly Property VarAumVal46Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumVal46
            End Get
        End Property
		
        Public ReadOnly Property VarAumCod47Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumCod47
            End Get
        End Property
		
        Public ReadOnly Property VarAumVal47Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumVal47
            End Get
        End Property
		
        Public ReadOnly Property VarAumCod48Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumCod48
            End Get
        End Property
		
        Public ReadOnly Property VarAumVal48Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumVal48
            End Get
        End Property
		
        Public ReadOnly Property VarAumCod49Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumCod49
            End Get
        End Property
		
        Public ReadOnly Property VarAumVal49Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumVal49
            End Get
        End Property
		
        Public ReadOnly Property VarAumCod50Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumCod50
            End Get
        End Property
		
        Public ReadOnly Property VarAumVal50Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumVal50
            End Get
        End Property
		
        Public ReadOnly Property VarAumCod51Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumCod51
            End Get
        End Property
		
        Public ReadOnly Property VarAumVal51Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumVal51
            End Get
        End Property
		
        Public ReadOnly Property VarAumCod52Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumCod52
            End Get
        End Property
		
        Public ReadOnly Property VarAumDaRT_flagColumn() As System.Data.DataColumn
            Get
                Return Me.dcVarAumDaRT_flag
            End Get
        End Property
		
        Public ReadOnly Property VarAumVal52Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumVal52
            End Get
        End Property
		
        Public ReadOnly Property VarAumCod56Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumCod56
            End Get
        End Property
		
        Public ReadOnly Property VarAumVal56Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumVal56
            End Get
        End Property
		
        Public ReadOnly Property VarAumCod57Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumCod57
            End Get
        End Property
		
        Public ReadOnly Property VarAumVal57Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumVal57
            End Get
        End Property
		
        Public ReadOnly Property VarAumCod58Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumCod58
            End Get
        End Property
		
        Public ReadOnly Property VarAumVal58Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumVal58
            End Get
        End Property
		
        Public ReadOnly Property VarAumCod59Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumCod59
            End Get
        End Property
		
        Public ReadOnly Property VarAumVal59Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumVal59
            End Get
        End Property
		
        Public ReadOnly Property VarAumCod60Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumCod60
            End Get
        End Property
		
        Public ReadOnly Property VarAumVal60Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumVal60
            End Get
        End Property
		
        Public ReadOnly Property VarAumCod62Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumCod62
            End Get
        End Property
		
        Public ReadOnly Property VarAumVal62Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumVal62
            End Get
        End Property
		
        Public ReadOnly Property VarAumCod63Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumCod63
            End Get
        End Property
		
        Public ReadOnly Property VarAumVal63Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumVal63
            End Get
        End Property
		
        Public ReadOnly Property VarAumCod65Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumCod65
            End Get
        End Property
		
        Public ReadOnly Property VarAumVal65Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumVal65
            End Get
        End Property
		
        Public ReadOnly Property VarAumCod66Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumCod66
            End Get
        End Property
		
        Public ReadOnly Property VarAumVal66Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumVal66
            End Get
        End Property
		
        Public ReadOnly Property VarAumCod67Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumCod67
            End Get
        End Property
		
        Public ReadOnly Property VarAumVal67Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumVal67
            End Get
        End Property
		
        Public ReadOnly Property VarAumCod68Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumCod68
            End Get
        End Property
		
        Public ReadOnly Property VarAumVal68Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumVal68
            End Get
        End Property
		
        Public ReadOnly Property VarAumCod69Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumCod69
            End Get
        End Property
		
        Public ReadOnly Property VarAumVal69Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumVal69
            End Get
        End Property
		
        Public ReadOnly Property VarAumCod70Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumCod70
            End Get
        End Property
		
        Public ReadOnly Property VarAumVal70Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumVal70
            End Get
        End Property
		
        Public ReadOnly Property VarAumCod71Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumCod71
            End Get
        End Property
		
        Public ReadOnly Property VarAumVal71Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumVal71
            End Get
        End Property
		
        Public ReadOnly Property VarAumCod99Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumCod99
            End Get
        End Property
		
        Public ReadOnly Property VarAumVal99Column() As System.Data.DataColumn
            Get
                Return Me.dcVarAumVal99
            End Get
        End Property
		
        Public ReadOnly Property AltreVarAumTOTColumn() As System.Data.DataColumn
            Get
                Return Me.dcAltreVarAumTOT
            End Get
        End Property
		
        Public ReadOnly Property VarAumTOTColumn() As System.Data.DataColumn
            Get
                Return Me.dcVarAumTOT
            End Get
        End Property
		
        Public ReadOnly Property PlusvDim_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcPlusvDim_c1
            End Get
        End Property
		
        Public ReadOnly Property PlusvDimColumn() As System.Data.DataColumn
            Get
                Return Me.dcPlusvDim
            End Get
        End Property
		
        Public ReadOnly Property ContrDimColumn() As System.Data.DataColumn
            Get
                Return Me.dcContrDim
            End Get
        End Property
		
        Public ReadOnly Property UtiParColumn() As System.Data.DataColumn
            Get
                Return Me.dcUtiPar
            End Get
        End Property
		
        Public ReadOnly Property PMarittime_flagColumn() As System.Data.DataColumn
            Get
                Return Me.dcPMarittime_flag
            End Get
        End Property
		
        Public ReadOnly Property PerdMarittUnicoColumn() As System.Data.DataColumn
            Get
                Return Me.dcPerdMarittUnico
            End Get
        End Property
		
        Public ReadOnly Property UtiTraspUnicoColumn() As System.Data.DataColumn
            Get
                Return Me.dcUtiTraspUnico
            End Get
        End Property
		
        Public ReadOnly Property ProvImmNoStrumColumn() As System.Data.DataColumn
            Get
                Return Me.dcProvImmNoStrum
            End Get
        End Property
		
        Public ReadOnly Property Comp95c5Column() As System.Data.DataColumn
            Get
                Return Me.dcComp95c5
            End Get
        End Property
		
        Public ReadOnly Property Comp95c5_NoSocColumn() As System.Data.DataColumn
            Get
                Return Me.dcComp95c5_NoSoc
            End Get
        End Property
		
        Public ReadOnly Property Comp95c5_ProfColumn() As System.Data.DataColumn
            Get
                Return Me.dcComp95c5_Prof
            End Get
        End Property
		
        Public ReadOnly Property Comp95c5_CoCoCoColumn() As System.Data.DataColumn
            Get
                Return Me.dcComp95c5_CoCoCo
            End Get
        End Property
		
        Public ReadOnly Property Util95c6Column() As System.Data.DataColumn
            Get
                Return Me.dcUtil95c6
            End Get
        End Property
		
        Public ReadOnly Property UtiCompTOTColumn() As System.Data.DataColumn
            Get
                Return Me.dcUtiCompTOT
            End Get
        End Property
		
        Public ReadOnly Property Sval_106TOTColumn() As System.Data.DataColumn
            Get
                Return Me.dcSval_106TOT
            End Get
        End Property
		
        Public ReadOnly Property RisSinistriAltroColumn() As System.Data.DataColumn
            Get
                Return Me.dcRisSinistriAltro
            End Get
        End Property
		
        Public ReadOnly Property RisSinistriC3Column() As System.Data.DataColumn
            Get
                Return Me.dcRisSinistriC3
            End Get
        End Property
		
        Public ReadOnly Property RisSinistriPerPrecColumn() As System.Data.DataColumn
            Get
                Return Me.dcRisSinistriPerPrec
            End Get
        End Property
		
        Public ReadOnly Property RisTecniche_c3Column() As System.Data.DataColumn
            Get
                Return Me.dcRisTecniche_c3
            End Get
        End Property
		
        Public ReadOnly Property RisSinistriTOTColumn() As System.Data.DataColumn
            Get
                Return Me.dcRisSinistriTOT
            End Get
        End Property
		
        Public ReadOnly Property QuoDedSpRapprColumn() As System.Data.DataColumn
            Get
                Return Me.dcQuoDedSpRappr
            End Get
        End Property
		
        Public ReadOnly Property SpeNewCostDedColumn() As System.Data.DataColumn
            Get
                Return Me.dcSpeNewCostDed
            End Get
        End Property
		
        Public ReadOnly Property SpeAlbDed75Column() As System.Data.DataColumn
            Get
                Return Me.dcSpeAlbDed75
            End Get
        End Property
		
        Public ReadOnly Property SpesePiuEsDimColumn() As System.Data.DataColumn
            Get
                Return Me.dcSpesePiuEsDim
            End Get
        End Property
		
        Public ReadOnly Property AltreSpeseDimColumn() As System.Data.DataColumn
            Get
                Return Me.dcAltreSpeseDim
            End Get
        End Property
		
        Public ReadOnly Property SpRapprDedC1Column() As System.Data.DataColumn
            Get
                Return Me.dcSpRapprDedC1
            End Get
        End Property
		
        Public ReadOnly Property SpRapprDedC2Column() As System.Data.DataColumn
            Get
                Return Me.dcSpRapprDedC2
            End Get
        End Property
		
        Public ReadOnly Property SpRapprDedC4Column() As System.Data.DataColumn
            Get
                Return Me.dcSpRapprDedC4
            End Get
        End Property
    End Class
	
End Class
