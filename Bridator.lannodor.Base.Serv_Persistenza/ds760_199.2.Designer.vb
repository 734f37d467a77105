Partial Public Class ds760_199
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    
    Partial Public Class _760_199DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        Public ReadOnly Property S503DetrazColumn() As System.Data.DataColumn
            Get
                Return Me.dcS503Detraz
            End Get
        End Property
        
        Public ReadOnly Property S503RateAnnColumn() As System.Data.DataColumn
            Get
                Return Me.dcS503RateAnn
            End Get
        End Property
        
        Public ReadOnly Property S503RataNColumn() As System.Data.DataColumn
            Get
                Return Me.dcS503RataN
            End Get
        End Property
        
        Public ReadOnly Property S503ImpRataColumn() As System.Data.DataColumn
            Get
                Return Me.dcS503ImpRata
            End Get
        End Property
        
        Public ReadOnly Property S504AnnoColumn() As System.Data.DataColumn
            Get
                Return Me.dcS504Anno
            End Get
        End Property
        
        Public ReadOnly Property S504PeriodoColumn() As System.Data.DataColumn
            Get
                Return Me.dcS504Periodo
            End Get
        End Property
        
        Public ReadOnly Property S504TotSpesaColumn() As System.Data.DataColumn
            Get
                Return Me.dcS504TotSpesa
            End Get
        End Property
        
        Public ReadOnly Property S504SpesaManColumn() As System.Data.DataColumn
            Get
                Return Me.dcS504SpesaMan
            End Get
        End Property
        
        Public ReadOnly Property S504DetrazColumn() As System.Data.DataColumn
            Get
                Return Me.dcS504Detraz
            End Get
        End Property
        
        Public ReadOnly Property S504RateAnnColumn() As System.Data.DataColumn
            Get
                Return Me.dcS504RateAnn
            End Get
        End Property
        
        Public ReadOnly Property S504RataNColumn() As System.Data.DataColumn
            Get
                Return Me.dcS504RataN
            End Get
        End Property
        
        Public ReadOnly Property S504ImpRataColumn() As System.Data.DataColumn
            Get
                Return Me.dcS504ImpRata
            End Get
        End Property
        
        Public ReadOnly Property S505AnnoColumn() As System.Data.DataColumn
            Get
                Return Me.dcS505Anno
            End Get
        End Property
        
        Public ReadOnly Property S505PeriodoColumn() As System.Data.DataColumn
            Get
                Return Me.dcS505Periodo
            End Get
        End Property
        
        Public ReadOnly Property S505TotSpesaColumn() As System.Data.DataColumn
            Get
                Return Me.dcS505TotSpesa
            End Get
        End Property
        
        Public ReadOnly Property S505SpesaManColumn() As System.Data.DataColumn
            Get
                Return Me.dcS505SpesaMan
            End Get
        End Property
        
        Public ReadOnly Property S505DetrazColumn() As System.Data.DataColumn
            Get
                Return Me.dcS505Detraz
            End Get
        End Property
        
        Public ReadOnly Property S505RateAnnColumn() As System.Data.DataColumn
            Get
                Return Me.dcS505RateAnn
            End Get
        End Property
        
        Public ReadOnly Property S505RataNColumn() As System.Data.DataColumn
            Get
                Return Me.dcS505RataN
            End Get
        End Property
        
        Public ReadOnly Property S505ImpRataColumn() As System.Data.DataColumn
            Get
                Return Me.dcS505ImpRata
            End Get
        End Property
        
        Public ReadOnly Property S506AnnoColumn() As System.Data.DataColumn
            Get
                Return Me.dcS506Anno
            End Get
        End Property
        
        Public ReadOnly Property S506PeriodoColumn() As System.Data.DataColumn
            Get
                Return Me.dcS506Periodo
            End Get
        End Property
        
        Public ReadOnly Property S506TotSpesaColumn() As System.Data.DataColumn
            Get
                Return Me.dcS506TotSpesa
            End Get
        End Property
        
        Public ReadOnly Property S506SpesaManColumn() As System.Data.DataColumn
            Get
                Return Me.dcS506SpesaMan
            End Get
        End Property
        
        Public ReadOnly Property S506DetrazColumn() As System.Data.DataColumn
            Get
                Return Me.dcS506Detraz
            End Get
        End Property
        
        Public ReadOnly Property S506RateAnnColumn() As System.Data.DataColumn
            Get
                Return Me.dcS506RateAnn
            End Get
        End Property
        
        Public ReadOnly Property S506RataNColumn() As System.Data.DataColumn
            Get
                Return Me.dcS506RataN
            End Get
        End Property
        
        Public ReadOnly Property S506ImpRataColumn() As System.Data.DataColumn
            Get
                Return Me.dcS506ImpRata
            End Get
        End Property
        
        Public ReadOnly Property S507AnnoColumn() As System.Data.DataColumn
            Get
                Return Me.dcS507Anno
            End Get
        End Property
        
        Public ReadOnly Property S507PeriodoColumn() As System.Data.DataColumn
            Get
                Return Me.dcS507Periodo
            End Get
        End Property
        
        Public ReadOnly Property S507TotSpesaColumn() As System.Data.DataColumn
            Get
                Return Me.dcS507TotSpesa
            End Get
        End Property
        
        Public ReadOnly Property S507SpesaManColumn() As System.Data.DataColumn
            Get
                Return Me.dcS507SpesaMan
            End Get
        End Property
        
        Public ReadOnly Property S507DetrazColumn() As System.Data.DataColumn
            Get
                Return Me.dcS507Detraz
            End Get
        End Property
        
        Public ReadOnly Property S507RateAnnColumn() As System.Data.DataColumn
            Get
                Return Me.dcS507RateAnn
            End Get
        End Property
        
        Public ReadOnly Property S507RataNColumn() As System.Data.DataColumn
            Get
                Return Me.dcS507RataN
            End Get
        End Property
        
        Public ReadOnly Property S507ImpRataColumn() As System.Data.DataColumn
            Get
                Return Me.dcS507ImpRata
            End Get
        End Property
        
        Public ReadOnly Property S508AnnoColumn() As System.Data.DataColumn
            Get
                Return Me.dcS508Anno
            End Get
        End Property
        
        Public ReadOnly Property S508PeriodoColumn() As System.Data.DataColumn
            Get
                Return Me.dcS508Periodo
            End Get
        End Property
        
        Public ReadOnly Property S508_2AColumn() As System.Data.DataColumn
            Get
                Return Me.dcS508_2A
            End Get
        End Property
        
        Public ReadOnly Property S508TotSpesaColumn() As System.Data.DataColumn
            Get
                Return Me.dcS508TotSpesa
            End Get
        End Property
        
        Public ReadOnly Property S508SpesaManColumn() As System.Data.DataColumn
            Get
                Return Me.dcS508SpesaMan
            End Get
        End Property
        
        Public ReadOnly Property S508DetrazColumn() As System.Data.DataColumn
            Get
                Return Me.dcS508Detraz
            End Get
        End Property
        
        Public ReadOnly Property S508RateAnnColumn() As System.Data.DataColumn
            Get
                Return Me.dcS508RateAnn
            End Get
        End Property
        
        Public ReadOnly Property S508RataNColumn() As System.Data.DataColumn
            Get
                Return Me.dcS508RataN
            End Get
        End Property
        
        Public ReadOnly Property S508ImpRataColumn() As System.Data.DataColumn
            Get
                Return Me.dcS508ImpRata
            End Get
        End Property
        
        Public ReadOnly Property S509AnnoColumn() As System.Data.DataColumn
            Get
                Return Me.dcS509Anno
            End Get
        End Property
        
        Public ReadOnly Property S509PeriodoColumn() As System.Data.DataColumn
            Get
                Return Me.dcS509Periodo
            End Get
        End Property
        
        Public ReadOnly Property S509TotSpesaColumn() As System.Data.DataColumn
            Get
                Return Me.dcS509TotSpesa
            End Get
        End Property
        
        Public ReadOnly Property S509SpesaManColumn() As System.Data.DataColumn
            Get
                Return Me.dcS509SpesaMan
            End Get
        End Property
        
        Public ReadOnly Property S509DetrazColumn() As System.Data.DataColumn
            Get
                Return Me.dcS509Detraz
            End Get
        End Property
        
        Public ReadOnly Property S509RateAnnColumn() As System.Data.DataColumn
            Get
                Return Me.dcS509RateAnn
            End Get
        End Property
        
        Public ReadOnly Property S509RataNColumn() As System.Data.DataColumn
            Get
                Return Me.dcS509RataN
            End Get
        End Property
        
        Public ReadOnly Property S509ImpRataColumn() As System.Data.DataColumn
            Get
                Return Me.dcS509ImpRata
            End Get
        End Property
        
        Public ReadOnly Property S510AnnoColumn() As System.Data.DataColumn
            Get
                Return Me.dcS510Anno
            End Get
        End Property
        
        Public ReadOnly Property S510PeriodoColumn() As System.Data.DataColumn
            Get
                Return Me.dcS510Periodo
            End Get
        End Property
        
        Public ReadOnly Property S510TotSpesaColumn() As System.Data.DataColumn
            Get
                Return Me.dcS510TotSpesa
            End Get
        End Property
        
        Public ReadOnly Property S510SpesaManColumn() As System.Data.DataColumn
            Get
                Return Me.dcS510SpesaMan
            End Get
        End Property
        
        Public ReadOnly Property S510DetrazColumn() As System.Data.DataColumn
            Get
                Return Me.dcS510Detraz
            End Get
        End Property
        
        Public ReadOnly Property S510RateAnnColumn() As System.Data.DataColumn
            Get
                Return Me.dcS510RateAnn
            End Get
        End Property
        
        Public ReadOnly Property S510RataNColumn() As System.Data.DataColumn
            Get
                Return Me.dcS510RataN
            End Get
        End Property
        
        Public ReadOnly Property S510ImpRataColumn() As System.Data.DataColumn
            Get
                Return Me.dcS510ImpRata
            End Get
        End Property
        
        Public ReadOnly Property S511AnnoColumn() As System.Data.DataColumn
            Get
                Return Me.dcS511Anno
            End Get
        End Property
        
        Public ReadOnly Property S511PeriodoColumn() As System.Data.DataColumn
            Get
                Return Me.dcS511Periodo
            End Get
        End Property
        
        Public ReadOnly Property S511TotSpesaColumn() As System.Data.DataColumn
            Get
                Return Me.dcS511TotSpesa
            End Get
        End Property
        
        Public ReadOnly Property S511SpesaManColumn() As System.Data.DataColumn
            Get
                Return Me.dcS511SpesaMan
            End Get
        End Property
        
        Public ReadOnly Property S511DetrazColumn() As System.Data.DataColumn
            Get
                Return Me.dcS511Detraz
            End Get
        End Property
        
        Public ReadOnly Property S511RateAnnColumn() As System.Data.DataColumn
            Get
                Return Me.dcS511RateAnn
            End Get
        End Property
        
        Public ReadOnly Property S511RataNColumn() As System.Data.DataColumn
            Get
                Return Me.dcS511RataN
            End Get
        End Property
        
        Public ReadOnly Property S511ImpRataColumn() As System.Data.DataColumn
            Get
                Return Me.dcS511ImpRata
            End Get
        End Property
        
        Public ReadOnly Property S512AnnoColumn() As System.Data.DataColumn
            Get
                Return Me.dcS512Anno
            End Get
        End Property
        
        Public ReadOnly Property S512TotSpesaColumn() As System.Data.DataColumn
            Get
                Return Me.dcS512TotSpesa
            End Get
        End Property
        
        Public ReadOnly Property S512SpesaManColumn() As System.Data.DataColumn
            Get
                Return Me.dcS512SpesaMan
            End Get
        End Property
        
        Public ReadOnly Property S512DetrazColumn() As System.Data.DataColumn
            Get
                Return Me.dcS512Detraz
            End Get
        End Property
        
        Public ReadOnly Property S512RateAnnColumn() As System.Data.DataColumn
            Get
                Return Me.dcS512RateAnn
            End Get
        End Property
        
        Public ReadOnly Property S512RataNColumn() As System.Data.DataColumn
            Get
                Return Me.dcS512RataN
            End Get
        End Property
        
        Public ReadOnly Property S512ImpRataColumn() As System.Data.DataColumn
            Get
                Return Me.dcS512ImpRata
            End Get
        End Property
        
        Public ReadOnly Property S88Column() As System.Data.DataColumn
            Get
                Return Me.dcS88
            End Get
        End Property
        
        Public ReadOnly Property S89VoceColumn() As System.Data.DataColumn
            Get
                Return Me.dcS89Voce
            End Get
        End Property
        
        Public ReadOnly Property S89ValFisIniColumn() As System.Data.DataColumn
            Get
                Return Me.dcS89ValFisIni
            End Get
        End Property
        
        Public ReadOnly Property S89IncremColumn() As System.Data.DataColumn
            Get
                Return Me.dcS89Increm
            End Get
        End Property
        
        Public ReadOnly Property S89DecremColumn() As System.Data.DataColumn
            Get
                Return Me.dcS89Decrem
            End Get
        End Property
        
        Public ReadOnly Property S89ValFisFinColumn() As System.Data.DataColumn
            Get
                Return Me.dcS89ValFisFin
            End Get
        End Property
        
        Public ReadOnly Property S90VoceColumn() As System.Data.DataColumn
            Get
                Return Me.dcS90Voce
            End Get
        End Property
        
        Public ReadOnly Property S90ValFisIniColumn() As System.Data.DataColumn
            Get
                Return Me.dcS90ValFisIni
            End Get
        End Property
        
        Public ReadOnly Property S90IncremColumn() As System.Data.DataColumn
            Get
                Return Me.dcS90Increm
            End Get
        End Property
        
        Public ReadOnly Property S90DecremColumn() As System.Data.DataColumn
            Get
                Return Me.dcS90Decrem
            End Get
        End Property
        
        Public ReadOnly Property S90ValFisFinColumn() As System.Data.DataColumn
            Get
                Return Me.dcS90ValFisFin
            End Get
        End Property
        
        Public ReadOnly Property S91CodFisColumn() As System.Data.DataColumn
            Get
                Return Me.dcS91CodFis
            End Get
        End Property
        
        Public ReadOnly Property S91_RHColumn() As System.Data.DataColumn
            Get
                Return Me.dcS91_RH
            End Get
        End Property
        
        Public ReadOnly Property S91_Per1Column() As System.Data.DataColumn
            Get
                Return Me.dcS91_Per1
            End Get
        End Property
        
        Public ReadOnly Property S91_PerCorrColumn() As System.Data.DataColumn
            Get
                Return Me.dcS91_PerCorr
            End Get
        End Property
        
        Public ReadOnly Property S92c1Column() As System.Data.DataColumn
            Get
                Return Me.dcS92c1
            End Get
        End Property
        
        Public ReadOnly Property S92c2Column() As System.Data.DataColumn
            Get
                Return Me.dcS92c2
            End Get
        End Property
        
        Public ReadOnly Property S93PerdPreColumn() As System.Data.DataColumn
            Get
                Return Me.dcS93PerdPre
            End Get
        End Property
        
        Public ReadOnly Property S93Column() As System.Data.DataColumn
            Get
                Return Me.dcS93
            End Get
        End Property
        
        Public ReadOnly Property S94CodFisColumn() As System.Data.DataColumn
            Get
                Return Me.dcS94CodFis
            End Get
        End Property
        
        Public ReadOnly Property S94_RHColumn() As System.Data.DataColumn
            Get
                Return Me.dcS94_RH
            End Get
        End Property
        
        Public ReadOnly Property S94_Per1Column() As System.Data.DataColumn
            Get
                Return Me.dcS94_Per1
            End Get
        End Property
        
        Public ReadOnly Property S94_PerCorrColumn() As System.Data.DataColumn
            Get
                Return Me.dcS94_PerCorr
            End Get
        End Property
        
        Public ReadOnly Property S95c1Column() As System.Data.DataColumn
            Get
                Return Me.dcS95c1
            End Get
        End Property
        
        Public ReadOnly Property S95c2Column() As System.Data.DataColumn
            Get
                Return Me.dcS95c2
            End Get
        End Property
        
        Public ReadOnly Property S96PerdPreColumn() As System.Data.DataColumn
            Get
                Return Me.dcS96PerdPre
            End Get
        End Property
        
        Public ReadOnly Property S96Column() As System.Data.DataColumn
            Get
                Return Me.dcS96
            End Get
        End Property
        
        Public ReadOnly Property S97CodFisColumn() As System.Data.DataColumn
            Get
                Return Me.dcS97CodFis
            End Get
        End Property
        
        Public ReadOnly Property S97_RHColumn() As System.Data.DataColumn
            Get
                Return Me.dcS97_RH
            End Get
        End Property
        
        Public ReadOnly Property S97_Per1Column() As System.Data.DataColumn
            Get
                Return Me.dcS97_Per1
            End Get
        End Property
        
        Public ReadOnly Property S97_PerCorrColumn() As System.Data.DataColumn
            Get
                Return Me.dcS97_PerCorr
            End Get
        End Property
        
        Public ReadOnly Property S98c1Column() As System.Data.DataColumn
            Get
                Return Me.dcS98c1
            End Get
        End Property
        
        Public ReadOnly Property S98c2Column() As System.Data.DataColumn
            Get
                Return Me.dcS98c2
            End Get
        End Property
        
        Public ReadOnly Property S99PerdPreColumn() As System.Data.DataColumn
            Get
                Return Me.dcS99PerdPre
            End Get
        End Property
        
        Public ReadOnly Property S99Column() As System.Data.DataColumn
            Get
                Return Me.dcS99
            End Get
        End Property
        
        Public ReadOnly Property S100DicuiColumn() As System.Data.DataColumn
            Get
                Return Me.dcS100Dicui
            End Get
        End Property
        
        Public ReadOnly Property S100Column() As System.Data.DataColumn
            Get
                Return Me.dcS100
            End Get
        End Property
        
        Public ReadOnly Property S101Column() As System.Data.DataColumn
            Get
                Return Me.dcS101
            End Get
        End Property
        
        Public ReadOnly Property S102_ImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcS102_Imp
            End Get
        End Property
        
        Public ReadOnly Property S102_CodFisColumn() As System.Data.DataColumn
            Get
                Return Me.dcS102_CodFis
            End Get
        End Property
        
        Public ReadOnly Property S102_NumRataColumn() As System.Data.DataColumn
            Get
                Return Me.dcS102_NumRata
            End Get
        End Property
        
        Public ReadOnly Property S102_RataColumn() As System.Data.DataColumn
            Get
                Return Me.dcS102_Rata
            End Get
        End Property
        
        Public ReadOnly Property S102_CreColumn() As System.Data.DataColumn
            Get
                Return Me.dcS102_Cre
            End Get
        End Property
        
        Public ReadOnly Property S102_QuotaColumn() As System.Data.DataColumn
            Get
                Return Me.dcS102_Quota
            End Get
        End Property
        
        Public ReadOnly Property S104ConservColumn() As System.Data.DataColumn
            Get
                Return Me.dcS104Conserv
            End Get
        End Property
        
        Public ReadOnly Property S106BarAColumn() As System.Data.DataColumn
            Get
                Return Me.dcS106BarA
            End Get
        End Property
        
        Public ReadOnly Property S106BarBColumn() As System.Data.DataColumn
            Get
                Return Me.dcS106BarB
            End Get
        End Property
        
        Public ReadOnly Property S106BarCColumn() As System.Data.DataColumn
            Get
                Return Me.dcS106BarC
            End Get
        End Property
        
        Public ReadOnly Property S106c2Column() As System.Data.DataColumn
            Get
                Return Me.dcS106c2
            End Get
        End Property
        
        Public ReadOnly Property S106c3Column() As System.Data.DataColumn
            Get
                Return Me.dcS106c3
            End Get
        End Property
        
        Public ReadOnly Property S106c4Column() As System.Data.DataColumn
            Get
                Return Me.dcS106c4
            End Get
        End Property
        
        Public ReadOnly Property S107NoRicColumn() As System.Data.DataColumn
            Get
                Return Me.dcS107NoRic
            End Get
        End Property
        
        Public ReadOnly Property S107Column() As System.Data.DataColumn
            Get
                Return Me.dcS107
            End Get
        End Property
        
        Public ReadOnly Property S108CodFisColumn() As System.Data.DataColumn
            Get
                Return Me.dcS108CodFis
            End Get
        End Property
        
        Public ReadOnly Property S108RitenuteColumn() As System.Data.DataColumn
            Get
                Return Me.dcS108Ritenute
            End Get
        End Property
        
        Public ReadOnly Property S109CodFisC1Column() As System.Data.DataColumn
            Get
                Return Me.dcS109CodFisC1
            End Get
        End Property
        
        Public ReadOnly Property S109RitenuteC2Column() As System.Data.DataColumn
            Get
                Return Me.dcS109RitenuteC2
            End Get
        End Property
        
        Public ReadOnly Property S109CodFisC3Column() As System.Data.DataColumn
            Get
                Return Me.dcS109CodFisC3
            End Get
        End Property
        
        Public ReadOnly Property S109RitenuteC4Column() As System.Data.DataColumn
            Get
                Return Me.dcS109RitenuteC4
            End Get
        End Property
        
        Public ReadOnly Property S109CodFisC5Column() As System.Data.DataColumn
            Get
                Return Me.dcS109CodFisC5
            End Get
        End Property
        
        Public ReadOnly Property S109RitenuteC6Column() As System.Data.DataColumn
            Get
                Return Me.dcS109RitenuteC6
            End Get
        End Property
        
        Public ReadOnly Property S110CodFisColumn() As System.Data.DataColumn
            Get
                Return Me.dcS110CodFis
            End Get
        End Property
        
        Public ReadOnly Property S110FisEstColumn() As System.Data.DataColumn
            Get
                Return Me.dcS110FisEst
            End Get
        End Property
        
        Public ReadOnly Property S110Denom1Column() As System.Data.DataColumn
            Get
                Return Me.dcS110Denom1
            End Get
        End Property
        
        Public ReadOnly Property S110CodRappColumn() As System.Data.DataColumn
            Get
                Return Me.dcS110CodRapp
            End Get
        End Property
        
        Public ReadOnly Property S111IntestazioneColumn() As System.Data.DataColumn
            Get
                Return Me.dcS111Intestazione
            End Get
        End Property
        
        Public ReadOnly Property S111NumAbbColumn() As System.Data.DataColumn
            Get
                Return Me.dcS111NumAbb
            End Get
        End Property
        
        Public ReadOnly Property S111ComColumn() As System.Data.DataColumn
            Get
                Return Me.dcS111Com
            End Get
        End Property
        
        Public ReadOnly Property S111ProColumn() As System.Data.DataColumn
            Get
                Return Me.dcS111Pro
            End Get
        End Property
        
        Public ReadOnly Property S111CodComColumn() As System.Data.DataColumn
            Get
                Return Me.dcS111CodCom
            End Get
        End Property
        
        Public ReadOnly Property S111IndColumn() As System.Data.DataColumn
            Get
                Return Me.dcS111Ind
            End Get
        End Property
        
        Public ReadOnly Property S111CapColumn() As System.Data.DataColumn
            Get
                Return Me.dcS111Cap
            End Get
        End Property
        
        Public ReadOnly Property S111CategColumn() As System.Data.DataColumn
            Get
                Return Me.dcS111Categ
            End Get
        End Property
        
        Public ReadOnly Property S111DataVerColumn() As System.Data.DataColumn
            Get
                Return Me.dcS111DataVer
            End Get
        End Property
        
        Public ReadOnly Property S112IntestazioneColumn() As System.Data.DataColumn
            Get
                Return Me.dcS112Intestazione
            End Get
        End Property
        
        Public ReadOnly Property S112NumAbbColumn() As System.Data.DataColumn
            Get
                Return Me.dcS112NumAbb
            End Get
        End Property
        
        Public ReadOnly Property S112ComColumn() As System.Data.DataColumn
            Get
                Return Me.dcS112Com
            End Get
        End Property
        
        Public ReadOnly Property S112ProColumn() As System.Data.DataColumn
            Get
                Return Me.dcS112Pro
            End Get
        End Property
        
        Public ReadOnly Property S112CodComColumn() As System.Data.DataColumn
            Get
                Return Me.dcS112CodCom
            End Get
        End Property
        
        Public ReadOnly Property S112IndColumn() As System.Data.DataColumn
            Get
                Return Me.dcS112Ind
            End Get
        End Property
        
        Public ReadOnly Property S112CapColumn() As System.Data.DataColumn
            Get
                Return Me.dcS112Cap
            End Get
        End Property
        
        Public ReadOnly Property S112CategColumn() As System.Data.DataColumn
            Get
                Return Me.dcS112Categ
            End Get
        End Property
        
        Public ReadOnly Property S112DataVerColumn() As System.Data.DataColumn
            Get
                Return Me.dcS112DataVer
            End Get
        End Property
        
        Public ReadOnly Property S113_IncremColumn() As System.Data.DataColumn
            Get
                Return Me.dcS113_Increm
            End Get
        End Property
        
        Public ReadOnly Property S113_DecrColumn() As System.Data.DataColumn
            Get
                Return Me.dcS113_Decr
            End Get
        End Property
        
        Public ReadOnly Property S113_RiduzColumn() As System.Data.DataColumn
            Get
                Return Me.dcS113_Riduz
            End Get
        End Property
        
        Public ReadOnly Property S113_DiffColumn() As System.Data.DataColumn
            Get
                Return Me.dcS113_Diff
            End Get
        End Property
        
        Public ReadOnly Property S113_DaPNColumn() As System.Data.DataColumn
            Get
                Return Me.dcS113_DaPN
            End Get
        End Property
        
        Public ReadOnly Property S113_MinImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcS113_MinImp
            End Get
        End Property
        
        Public ReadOnly Property S113_RendColumn() As System.Data.DataColumn
            Get
                Return Me.dcS113_Rend
            End Get
        End Property
        
        Public ReadOnly Property S113_CodFisColumn() As System.Data.DataColumn
            Get
                Return Me.dcS113_CodFis
            End Get
        End Property
        
        Public ReadOnly Property S113_RendAttrColumn() As System.Data.DataColumn
            Get
                Return Me.dcS113_RendAttr
            End Get
        End Property
        
        Public ReadOnly Property S113_EccPregColumn() As System.Data.DataColumn
            Get
                Return Me.dcS113_EccPreg
            End Get
        End Property
        
        Public ReadOnly Property S113_EccNoAttrColumn() As System.Data.DataColumn
            Get
                Return Me.dcS113_EccNoAttr
            End Get
        End Property
        
        Public ReadOnly Property S113_RendTotColumn() As System.Data.DataColumn
            Get
                Return Me.dcS113_RendTot
            End Get
        End Property
        
        Public ReadOnly Property S113EcccreIRAPColumn() As System.Data.DataColumn
            Get
                Return Me.dcS113EcccreIRAP
            End Get
        End Property
        
        Public ReadOnly Property S113EccRipColumn() As System.Data.DataColumn
            Get
                Return Me.dcS113EccRip
            End Get
        End Property
        
        Public ReadOnly Property S113c15Column() As System.Data.DataColumn
            Get
                Return Me.dcS113c15
            End Get
        End Property
        
        Public ReadOnly Property S114_EccPreg_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcS114_EccPreg_c1
            End Get
        End Property
        
        Public ReadOnly Property S114_RendTotColumn() As System.Data.DataColumn
            Get
                Return Me.dcS114_RendTot
            End Get
        End Property
        
        Public ReadOnly Property S114EccRipColumn() As System.Data.DataColumn
            Get
                Return Me.dcS114EccRip
            End Get
        End Property
        
        Public ReadOnly Property S114_EccPreg_c4Column() As System.Data.DataColumn
            Get
                Return Me.dcS114_EccPreg_c4
            End Get
        End Property
        
        Public ReadOnly Property S114_RendTot_c5Column() As System.Data.DataColumn
            Get
                Return Me.dcS114_RendTot_c5
            End Get
        End Property
        
        Public ReadOnly Property S114EcccreIRAPColumn() As System.Data.DataColumn
            Get
                Return Me.dcS114EcccreIRAP
            End Get
        End Property
        
        Public ReadOnly Property S114AddBancheColumn() As System.Data.DataColumn
            Get
                Return Me.dcS114AddBanche
            End Get
        End Property
        
        Public ReadOnly Property S115c1Column() As System.Data.DataColumn
            Get
                Return Me.dcS115c1
            End Get
        End Property
        
        Public ReadOnly Property S115c2Column() As System.Data.DataColumn
            Get
                Return Me.dcS115c2
            End Get
        End Property
        
        Public ReadOnly Property S115c3Column() As System.Data.DataColumn
            Get
                Return Me.dcS115c3
            End Get
        End Property
        
        Public ReadOnly Property S115c4Column() As System.Data.DataColumn
            Get
                Return Me.dcS115c4
            End Get
        End Property
        
        Public ReadOnly Property S115c5Column() As System.Data.DataColumn
            Get
                Return Me.dcS115c5
            End Get
        End Property
        
        Public ReadOnly Property S115c6Column() As System.Data.DataColumn
            Get
                Return Me.dcS115c6
            End Get
        End Property
        
        Public ReadOnly Property S115c7Column() As System.Data.DataColumn
            Get
                Return Me.dcS115c7
            End Get
        End Property
        
        Public ReadOnly Property S115c8Column() As System.Data.DataColumn
            Get
                Return Me.dcS115c8
            End Get
        End Property
        
        Public ReadOnly Property S115c9Column() As System.Data.DataColumn
            Get
                Return Me.dcS115c9
            End Get
        End Property
        
        Public ReadOnly Property S115c10Column() As System.Data.DataColumn
            Get
                Return Me.dcS115c10
            End Get
        End Property
        
        Public ReadOnly Property S115c11Column() As System.Data.DataColumn
            Get
                Return Me.dcS115c11
            End Get
        End Property
        
        Public ReadOnly Property S116_StartUpColumn() As System.Data.DataColumn
            Get
                Return Me.dcS116_StartUp
            End Get
        End Property
        
        Public ReadOnly Property S116_ImpegnoColumn() As System.Data.DataColumn
            Get
                Return Me.dcS116_Impegno
            End Get
        End Property
        
        Public ReadOnly Property S116_CausaEsclColumn() As System.Data.DataColumn
            Get
                Return Me.dcS116_CausaEscl
            End Get
        End Property
        
        Public ReadOnly Property S116_CausaDisapColumn() As System.Data.DataColumn
            Get
                Return Me.dcS116_CausaDisap
            End Get
        End Property
        
        Public ReadOnly Property Filler07Column() As System.Data.DataColumn
            Get
                Return Me.dcFiller07
            End Get
        End Property
        
        Public ReadOnly Property S116_SocNonOpColumn() As System.Data.DataColumn
            Get
                Return Me.dcS116_SocNonOp
            End Get
        End Property
        
        Public ReadOnly Property Filler08Column() As System.Data.DataColumn
            Get
                Return Me.dcFiller08
            End Get
        End Property
        
        Public ReadOnly Property S116_IrapColumn() As System.Data.DataColumn
            Get
                Return Me.dcS116_Irap
            End Get
        End Property
        
        Public ReadOnly Property S116_IVAColumn() As System.Data.DataColumn
            Get
                Return Me.dcS116_IVA
            End Get
        End Property
        
        Public ReadOnly Property S116_CasiParColumn() As System.Data.DataColumn
            Get
                Return Me.dcS116_CasiPar
            End Get
        End Property
        
        Public ReadOnly Property S117_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcS117_c1
            End Get
        End Property
        
        Public ReadOnly Property S117_c4Column() As System.Data.DataColumn
            Get
                Return Me.dcS117_c4
            End Get
        End Property
        
        Public ReadOnly Property S118_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcS118_c1
            End Get
        End Property
        
        Public ReadOnly Property S118_c4Column() As System.Data.DataColumn
            Get
                Return Me.dcS118_c4
            End Get
        End Property
        
        Public ReadOnly Property S119_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcS119_c1
            End Get
        End Property
        
        Public ReadOnly Property S119_c4Column() As System.Data.DataColumn
            Get
                Return Me.dcS119_c4
            End Get
        End Property
        
        Public ReadOnly Property S120_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcS120_c1
            End Get
        End Property
        
        Public ReadOnly Property S120_c4Column() As System.Data.DataColumn
            Get
                Return Me.dcS120_c4
            End Get
        End Property
        
        Public ReadOnly Property S121_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcS121_c1
            End Get
        End Property
        
        Public ReadOnly Property S121_c4Column() As System.Data.DataColumn
            Get
                Return Me.dcS121_c4
            End Get
        End Property
        
        Public ReadOnly Property S122_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcS122_c1
            End Get
        End Property
        
        Public ReadOnly Property S122_c4Column() As System.Data.DataColumn
            Get
                Return Me.dcS122_c4
            End Get
        End Property
        
        Public ReadOnly Property S123_c2Column() As System.Data.DataColumn
            Get
                Return Me.dcS123_c2
            End Get
        End Property
        
        Public ReadOnly Property S123_c3Column() As System.Data.DataColumn
            Get
                Return Me.dcS123_c3
            End Get
        End Property
        
        Public ReadOnly Property S123_c5Column() As System.Data.DataColumn
            Get
                Return Me.dcS123_c5
            End Get
        End Property
        
        Public ReadOnly Property S124AgevColumn() As System.Data.DataColumn
            Get
                Return Me.dcS124Agev
            End Get
        End Property
        
        Public ReadOnly Property S124VarAumColumn() As System.Data.DataColumn
            Get
                Return Me.dcS124VarAum
            End Get
        End Property
        
        Public ReadOnly Property S124Column() As System.Data.DataColumn
            Get
                Return Me.dcS124
            End Get
        End Property
        
        Public ReadOnly Property S125Column() As System.Data.DataColumn
            Get
                Return Me.dcS125
            End Get
        End Property
        
        Public ReadOnly Property S126PlusvRat_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcS126PlusvRat_c1
            End Get
        End Property
        
        Public ReadOnly Property S126PlusvRat_c2Column() As System.Data.DataColumn
            Get
                Return Me.dcS126PlusvRat_c2
            End Get
        End Property
        
        Public ReadOnly Property S127QuotaPlusv_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcS127QuotaPlusv_c1
            End Get
        End Property
        
        Public ReadOnly Property S127QuotaPlusv_c2Column() As System.Data.DataColumn
            Get
                Return Me.dcS127QuotaPlusv_c2
            End Get
        End Property
        
        Public ReadOnly Property S128ContrRat_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcS128ContrRat_c1
            End Get
        End Property
        
        Public ReadOnly Property S129QuotaContr_c2Column() As System.Data.DataColumn
            Get
                Return Me.dcS129QuotaContr_c2
            End Get
        End Property
        
        Public ReadOnly Property S130CapSoc_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcS130CapSoc_c1
            End Get
        End Property
        
        Public ReadOnly Property S130CapSoc_c2Column() As System.Data.DataColumn
            Get
                Return Me.dcS130CapSoc_c2
            End Get
        End Property
        
        Public ReadOnly Property S130CapSoc_c3Column() As System.Data.DataColumn
            Get
                Return Me.dcS130CapSoc_c3
            End Get
        End Property
        
        Public ReadOnly Property S130CapSoc_c4Column() As System.Data.DataColumn
            Get
                Return Me.dcS130CapSoc_c4
            End Get
        End Property
        
        Public ReadOnly Property S130CapSoc_c5Column() As System.Data.DataColumn
            Get
                Return Me.dcS130CapSoc_c5
            End Get
        End Property
        
        Public ReadOnly Property S130CapSoc_c6Column() As System.Data.DataColumn
            Get
                Return Me.dcS130CapSoc_c6
            End Get
        End Property
        
        Public ReadOnly Property S130CapSoc_c7Column() As System.Data.DataColumn
            Get
                Return Me.dcS130CapSoc_c7
            End Get
        End Property
        
        Public ReadOnly Property S130CapSoc_c8Column() As System.Data.DataColumn
            Get
                Return Me.dcS130CapSoc_c8
            End Get
        End Property
        
        Public ReadOnly Property S130CapSoc_c9Column() As System.Data.DataColumn
            Get
                Return Me.dcS130CapSoc_c9
            End Get
        End Property
        
        Public ReadOnly Property S130CapSoc_c10Column() As System.Data.DataColumn
            Get
                Return Me.dcS130CapSoc_c10
            End Get
        End Property
        
        Public ReadOnly Property S130CapSoc_c11Column() As System.Data.DataColumn
            Get
                Return Me.dcS130CapSoc_c11
            End Get
        End Property
        
        Public ReadOnly Property S130CapSoc_c12Column() As System.Data.DataColumn
            Get
                Return Me.dcS130CapSoc_c12
            End Get
        End Property
        
        Public ReadOnly Property S131RisCap_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcS131RisCap_c1
            End Get
        End Property
        
        Public ReadOnly Property S131RisCap_c2Column() As System.Data.DataColumn
            Get
                Return Me.dcS131RisCap_c2
            End Get
        End Property
        
        Public ReadOnly Property S131RisCap_c3Column() As System.Data.DataColumn
            Get
                Return Me.dcS131RisCap_c3
            End Get
        End Property
        
        Public ReadOnly Property S131RisCap_c4Column() As System.Data.DataColumn
            Get
                Return Me.dcS131RisCap_c4
            End Get
        End Property
        
        Public ReadOnly Property S132RisEx170_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcS132RisEx170_c1
            End Get
        End Property
        
        Public ReadOnly Property S132RisEx170_c3Column() As System.Data.DataColumn
            Get
                Return Me.dcS132RisEx170_c3
            End Get
        End Property
        
        Public ReadOnly Property S132RisEx170_c4Column() As System.Data.DataColumn
            Get
                Return Me.dcS132RisEx170_c4
            End Get
        End Property
        
        Public ReadOnly Property S133RisUtiTrasp_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcS133RisUtiTrasp_c1
            End Get
        End Property
        
        Public ReadOnly Property S133RisUtiTrasp_c2Column() As System.Data.DataColumn
            Get
                Return Me.dcS133RisUtiTrasp_c2
            End Get
        End Property
        
        Public ReadOnly Property S133RisUtiTrasp_c3Column() As System.Data.DataColumn
            Get
                Return Me.dcS133RisUtiTrasp_c3
            End Get
        End Property
        
        Public ReadOnly Property S133RisUtiTrasp_c4Column() As System.Data.DataColumn
            Get
                Return Me.dcS133RisUtiTrasp_c4
            End Get
        End Property
        
        Public ReadOnly Property S134RisUti_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcS134RisUti_c1
            End Get
        End Property
        
        Public ReadOnly Property S134RisUti_c2Column() As System.Data.DataColumn
            Get
                Return Me.dcS134RisUti_c2
            End Get
        End Property
        
        Public ReadOnly Property S134RisUti_c3Column() As System.Data.DataColumn
            Get
                Return Me.dcS134RisUti_c3
            End Get
        End Property
        
        Public ReadOnly Property S134RisUti_c4Column() As System.Data.DataColumn
            Get
                Return Me.dcS134RisUti_c4
            End Get
        End Property
        
        Public ReadOnly Property S135RisUti2007_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcS135RisUti2007_c1
            End Get
        End Property
        
        Public ReadOnly Property S135RisUti2007_c3Column() As System.Data.DataColumn
            Get
                Return Me.dcS135RisUti2007_c3
            End Get
        End Property
        
        Public ReadOnly Property S135RisUti2007_c4Column() As System.Data.DataColumn
            Get
                Return Me.dcS135RisUti2007_c4
            End Get
        End Property
        
        Public ReadOnly Property S136RisUti2016_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcS136RisUti2016_c1
            End Get
        End Property
        
        Public ReadOnly Property S136RisUti2016_c3Column() As System.Data.DataColumn
            Get
                Return Me.dcS136RisUti2016_c3
            End Get
        End Property
        
        Public ReadOnly Property S136RisUti2016_c4Column() As System.Data.DataColumn
            Get
                Return Me.dcS136RisUti2016_c4
            End Get
        End Property
        
        Public ReadOnly Property S136ARisUti2017_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcS136ARisUti2017_c1
            End Get
        End Property
        
        Public ReadOnly Property S136ARisUti2017_c3Column() As System.Data.DataColumn
            Get
                Return Me.dcS136ARisUti2017_c3
            End Get
        End Property
        
        Public ReadOnly Property S136ARisUti2017_c4Column() As System.Data.DataColumn
            Get
                Return Me.dcS136ARisUti2017_c4
            End Get
        End Property
        
        Public ReadOnly Property S136BRisUti2019_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcS136BRisUti2019_c1
            End Get
        End Property
        
        Public ReadOnly Property S136BRisUti2019_c3Column() As System.Data.DataColumn
            Get
                Return Me.dcS136BRisUti2019_c3
            End Get
        End Property
        
        Public ReadOnly Property S136BRisUti2019_c4Column() As System.Data.DataColumn
            Get
                Return Me.dcS136BRisUti2019_c4
            End Get
        End Property
        
        Public ReadOnly Property S137RisUtiAnteSIIQc1Column() As System.Data.DataColumn
            Get
                Return Me.dcS137RisUtiAnteSIIQc1
            End Get
        End Property
        
        Public ReadOnly Property S137RisUtiAnteSIIQc3Column() As System.Data.DataColumn
            Get
                Return Me.dcS137RisUtiAnteSIIQc3
            End Get
        End Property
        
        Public ReadOnly Property S137RisUtiAnteSIIQc4Column() As System.Data.DataColumn
            Get
                Return Me.dcS137RisUtiAnteSIIQc4
            End Get
        End Property
        
        Public ReadOnly Property S138RisUtiSIIQ_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcS138RisUtiSIIQ_c1
            End Get
        End Property
        
        Public ReadOnly Property S138RisUtiSIIQ_c2Column() As System.Data.DataColumn
            Get
                Return Me.dcS138RisUtiSIIQ_c2
            End Get
        End Property
        
        Public ReadOnly Property S138RisUtiSIIQ_c3Column() As System.Data.DataColumn
            Get
                Return Me.dcS138RisUtiSIIQ_c3
            End Get
        End Property
        
        Public ReadOnly Property S138RisUtiSIIQ_c4Column() As System.Data.DataColumn
            Get
                Return Me.dcS138RisUtiSIIQ_c4
            End Get
        End Property
        
        Public ReadOnly Property S139RisLoc_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcS139RisLoc_c1
            End Get
        End Property
        
        Public ReadOnly Property S139RisLoc_c2Column() As System.Data.DataColumn
            Get
                Return Me.dcS139RisLoc_c2
            End Get
        End Property
    End Class
    
End Class
