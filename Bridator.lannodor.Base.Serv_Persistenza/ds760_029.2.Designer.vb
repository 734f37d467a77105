Partial Public Class ds760_029
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class _760_029DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Global.System.Collections.IEnumerable
        
        Public ReadOnly Property FLAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property
        
        Public ReadOnly Property DatVarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property
        
        Public ReadOnly Property OraVarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property
        
        Public ReadOnly Property FlagEditColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property
        
        Public ReadOnly Property ChiavePadreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChiavePadre
            End Get
        End Property
        
        Public ReadOnly Property ChiaveCustomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property
        
        Public ReadOnly Property Calc_NColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalc_N
            End Get
        End Property
        
        Public ReadOnly Property TipoInsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTipoIns
            End Get
        End Property
        
        Public ReadOnly Property N1DaRF66Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1DaRF66
            End Get
        End Property
        
        Public ReadOnly Property N1DaRFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1DaRF
            End Get
        End Property
        
        Public ReadOnly Property N1DaRF73Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1DaRF73
            End Get
        End Property
        
        Public ReadOnly Property N1DaRJColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1DaRJ
            End Get
        End Property
        
        Public ReadOnly Property N1DaRSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1DaRS
            End Get
        End Property
        
        Public ReadOnly Property N1DaRH7c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1DaRH7c2
            End Get
        End Property
        
        Public ReadOnly Property N1DaRH7c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1DaRH7c1
            End Get
        End Property
        
        Public ReadOnly Property N1DaRH8Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1DaRH8
            End Get
        End Property
        
        Public ReadOnly Property N1DaRS184c6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1DaRS184c6
            End Get
        End Property
        
        Public ReadOnly Property N1DivSuccManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1DivSuccMan
            End Get
        End Property
        
        Public ReadOnly Property N1DivSuccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1DivSucc
            End Get
        End Property
        
        Public ReadOnly Property N1Legge112ManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1Legge112Man
            End Get
        End Property
        
        Public ReadOnly Property N1Legge112Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1Legge112
            End Get
        End Property
        
        Public ReadOnly Property N1LibColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1Lib
            End Get
        End Property
        
        Public ReadOnly Property N1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcN1
            End Get
        End Property
        
        Public ReadOnly Property N2DaRF66Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcN2DaRF66
            End Get
        End Property
        
        Public ReadOnly Property N2DaRFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN2DaRF
            End Get
        End Property
        
        Public ReadOnly Property N2DaRJColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN2DaRJ
            End Get
        End Property
        
        Public ReadOnly Property N2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcN2
            End Get
        End Property
        
        Public ReadOnly Property N3DiCuiTraspColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3DiCuiTrasp
            End Get
        End Property
        
        Public ReadOnly Property N3_H18c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3_H18c1
            End Get
        End Property
        
        Public ReadOnly Property N3_L4c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3_L4c3
            End Get
        End Property
        
        Public ReadOnly Property N3FondiComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3FondiCom
            End Get
        End Property
        
        Public ReadOnly Property N3_F68c8Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3_F68c8
            End Get
        End Property
        
        Public ReadOnly Property N3_H23Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3_H23
            End Get
        End Property
        
        Public ReadOnly Property N3_L4c9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3_L4c9
            End Get
        End Property
        
        Public ReadOnly Property N3_AltreImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3_AltreImp
            End Get
        End Property
        
        Public ReadOnly Property N3LimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3Limit
            End Get
        End Property
        
        Public ReadOnly Property N3ImpEstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3ImpEst
            End Get
        End Property
        
        Public ReadOnly Property N3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcN3
            End Get
        End Property
        
        Public ReadOnly Property N4DaRF60Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcN4DaRF60
            End Get
        End Property
        
        Public ReadOnly Property N4DaRF72Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcN4DaRF72
            End Get
        End Property
        
        Public ReadOnly Property N4DiCuiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN4DiCui
            End Get
        End Property
        
        Public ReadOnly Property N4ConColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN4Con
            End Get
        End Property
        
        Public ReadOnly Property N4PerdPienaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN4PerdPiena
            End Get
        End Property
        
        Public ReadOnly Property N4RicevutaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN4Ricevuta
            End Get
        End Property
        
        Public ReadOnly Property N4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcN4
            End Get
        End Property
        
        Public ReadOnly Property N5_daRA52c10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_daRA52c10
            End Get
        End Property
        
        Public ReadOnly Property N5_daRAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_daRA
            End Get
        End Property
        
        Public ReadOnly Property N5_daRBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_daRB
            End Get
        End Property
        
        Public ReadOnly Property N5_daRTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_daRT
            End Get
        End Property
        
        Public ReadOnly Property N5_daRLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_daRL
            End Get
        End Property
        
        Public ReadOnly Property N5PerdNoCompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5PerdNoComp
            End Get
        End Property
        
        Public ReadOnly Property N5PerdEsentiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5PerdEsenti
            End Get
        End Property
        
        Public ReadOnly Property N5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5
            End Get
        End Property
        
        Public ReadOnly Property N5ReddNettoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5ReddNetto
            End Get
        End Property
        
        Public ReadOnly Property N5_RHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5_RH
            End Get
        End Property
        
        Public ReadOnly Property N5AltriReddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5AltriRedd
            End Get
        End Property
        
        Public ReadOnly Property N5RimbOneriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN5RimbOneri
            End Get
        End Property
        
        Public ReadOnly Property N6DaRH14Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6DaRH14
            End Get
        End Property
        
        Public ReadOnly Property N6DaRH9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6DaRH9
            End Get
        End Property
        
        Public ReadOnly Property N6DaRF58Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6DaRF58
            End Get
        End Property
        
        Public ReadOnly Property N6DaRF63Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6DaRF63
            End Get
        End Property
        
        Public ReadOnly Property N6DaRSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6DaRS
            End Get
        End Property
        
        Public ReadOnly Property N6DaRS113c16_RSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6DaRS113c16_RS
            End Get
        End Property
        
        Public ReadOnly Property N6DaRS113c16_RFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6DaRS113c16_RF
            End Get
        End Property
        
        Public ReadOnly Property N6DaRS174Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6DaRS174
            End Get
        End Property
        
        Public ReadOnly Property N6DiCuiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6DiCui
            End Get
        End Property
        
        Public ReadOnly Property N6ReddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6Redd
            End Get
        End Property
        
        Public ReadOnly Property N6ACEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6ACE
            End Get
        End Property
        
        Public ReadOnly Property N6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6
            End Get
        End Property
        
        Public ReadOnly Property N6DaImposteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6DaImposte
            End Get
        End Property
        
        Public ReadOnly Property N6StartUpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6StartUp
            End Get
        End Property
        
        Public ReadOnly Property N6LiberalitaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6Liberalita
            End Get
        End Property
        
        Public ReadOnly Property N6ReddComplColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6ReddCompl
            End Get
        End Property
        
        Public ReadOnly Property N6CredImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6CredImp
            End Get
        End Property
        
        Public ReadOnly Property N6OneriDedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6OneriDed
            End Get
        End Property
        
        Public ReadOnly Property N6TerzoSettoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN6TerzoSettore
            End Get
        End Property
        
        Public ReadOnly Property N7DiCuiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN7DiCui
            End Get
        End Property
        
        Public ReadOnly Property N7AliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN7Ali
            End Get
        End Property
        
        Public ReadOnly Property N7TassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN7Tass
            End Get
        End Property
        
        Public ReadOnly Property N7Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcN7
            End Get
        End Property
        
        Public ReadOnly Property N8ADiCuiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN8ADiCui
            End Get
        End Property
        
        Public ReadOnly Property N8AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN8A
            End Get
        End Property
        
        Public ReadOnly Property N9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcN9
            End Get
        End Property
        
        Public ReadOnly Property N9DaRS174c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcN9DaRS174c2
            End Get
        End Property
        
        Public ReadOnly Property N9DaRS174c5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcN9DaRS174c5
            End Get
        End Property
        
        Public ReadOnly Property N10DaRS520Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcN10DaRS520
            End Get
        End Property
        
        Public ReadOnly Property N10DaRS523Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcN10DaRS523
            End Get
        End Property
        
        Public ReadOnly Property N10DaRS152c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcN10DaRS152c1
            End Get
        End Property
        
        Public ReadOnly Property N10DaRS171Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcN10DaRS171
            End Get
        End Property
        
        Public ReadOnly Property N10DaRS184Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcN10DaRS184
            End Get
        End Property
        
        Public ReadOnly Property N10DaRS172c34Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcN10DaRS172c34
            End Get
        End Property
        
        Public ReadOnly Property N10DaRS156Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcN10DaRS156
            End Get
        End Property
        
        Public ReadOnly Property N10DaRS422Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcN10DaRS422
            End Get
        End Property
        
        Public ReadOnly Property N10TraspColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN10Trasp
            End Get
        End Property
        
        Public ReadOnly Property N10DetrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN10Detr
            End Get
        End Property
        
        Public ReadOnly Property N10StartupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN10Startup
            End Get
        End Property
        
        Public ReadOnly Property N10ErogLibColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN10ErogLib
            End Get
        End Property
        
        Public ReadOnly Property N10DetrArt151Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcN10DetrArt151
            End Get
        End Property
        
        Public ReadOnly Property N10VeicElettrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN10VeicElettr
            End Get
        End Property
        
        Public ReadOnly Property N10OspGallieraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN10OspGalliera
            End Get
        End Property
        
        Public ReadOnly Property N10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcN10
            End Get
        End Property
        
        Public ReadOnly Property N11RimbOneriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN11RimbOneri
            End Get
        End Property
        
        Public ReadOnly Property N11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcN11
            End Get
        End Property
        
        Public ReadOnly Property N12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcN12
            End Get
        End Property
        
        Public ReadOnly Property N13_DaRH19Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcN13_DaRH19
            End Get
        End Property
        
        Public ReadOnly Property N13_DaRL4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcN13_DaRL4
            End Get
        End Property
        
        Public ReadOnly Property N13DiCuiCFCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN13DiCuiCFC
            End Get
        End Property
        
        Public ReadOnly Property N13DaRFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN13DaRF
            End Get
        End Property
        
        Public ReadOnly Property N13DiCuiCEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN13DiCuiCE
            End Get
        End Property
        
        Public ReadOnly Property N13Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcN13
            End Get
        End Property
        
        Public ReadOnly Property N14_DaRH18Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcN14_DaRH18
            End Get
        End Property
        
        Public ReadOnly Property N14_DaRL4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcN14_DaRL4
            End Get
        End Property
        
        Public ReadOnly Property N14_DaRS253Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcN14_DaRS253
            End Get
        End Property
        
        Public ReadOnly Property N14AbruzzoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN14Abruzzo
            End Get
        End Property
        
        Public ReadOnly Property N14TraspColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN14Trasp
            End Get
        End Property
        
        Public ReadOnly Property N14AltriCreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN14AltriCre
            End Get
        End Property
        
        Public ReadOnly Property N14DiCuiAbrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN14DiCuiAbr
            End Get
        End Property
        
        Public ReadOnly Property N14ArtBonusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN14ArtBonus
            End Get
        End Property
        
        Public ReadOnly Property N14SchoolBonusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN14SchoolBonus
            End Get
        End Property
        
        Public ReadOnly Property N14SportBonusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN14SportBonus
            End Get
        End Property
        
        Public ReadOnly Property N14BonificaAmbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN14BonificaAmb
            End Get
        End Property
        
        Public ReadOnly Property N14AlloggiSocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN14AlloggiSoc
            End Get
        End Property
        
        Public ReadOnly Property N14AltriCredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN14AltriCred
            End Get
        End Property
        
        Public ReadOnly Property N14FondazioniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN14Fondazioni
            End Get
        End Property
        
        Public ReadOnly Property N14SocialBonusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN14SocialBonus
            End Get
        End Property
        
        Public ReadOnly Property N14Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcN14
            End Get
        End Property
        
        Public ReadOnly Property N15DaRHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN15DaRH
            End Get
        End Property
        
        Public ReadOnly Property N15DaRLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN15DaRL
            End Get
        End Property
        
        Public ReadOnly Property N15DaRFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN15DaRF
            End Get
        End Property
        
        Public ReadOnly Property N15TraspColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN15Trasp
            End Get
        End Property
        
        Public ReadOnly Property N15AltriAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN15AltriAcc
            End Get
        End Property
        
        Public ReadOnly Property N15DaRSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN15DaRS
            End Get
        End Property
        
        Public ReadOnly Property N15RitNonUtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN15RitNonUt
            End Get
        End Property
        
        Public ReadOnly Property N15Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcN15
            End Get
        End Property
        
        Public ReadOnly Property N16Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcN16
            End Get
        End Property
        
        Public ReadOnly Property N17Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcN17
            End Get
        End Property
        
        Public ReadOnly Property N18CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN18Comp
            End Get
        End Property
        
        Public ReadOnly Property N18TrustColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN18Trust
            End Get
        End Property
        
        Public ReadOnly Property N18Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcN18
            End Get
        End Property
        
        Public ReadOnly Property N19_DaRH21Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcN19_DaRH21
            End Get
        End Property
        
        Public ReadOnly Property N19_DaRL4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcN19_DaRL4
            End Get
        End Property
        
        Public ReadOnly Property N19EccedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN19Ecced
            End Get
        End Property
        
        Public ReadOnly Property N19DaCNMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN19DaCNM
            End Get
        End Property
        
        Public ReadOnly Property N19DaRVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN19DaRV
            End Get
        End Property
        
        Public ReadOnly Property N19DiCuiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN19DiCui
            End Get
        End Property
        
        Public ReadOnly Property N19Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcN19
            End Get
        End Property
        
        Public ReadOnly Property N20Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcN20
            End Get
        End Property
        
        Public ReadOnly Property N21Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcN21
            End Get
        End Property
        
        Public ReadOnly Property N22_DaRH22Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcN22_DaRH22
            End Get
        End Property
        
        Public ReadOnly Property N22_DaRL4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcN22_DaRL4
            End Get
        End Property
        
        Public ReadOnly Property N22DaRK17Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcN22DaRK17
            End Get
        End Property
        
        Public ReadOnly Property N22DaRKSezVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN22DaRKSezV
            End Get
        End Property
        
        Public ReadOnly Property N22DaRKSezIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN22DaRKSezII
            End Get
        End Property
        
        Public ReadOnly Property N22IAccDovColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN22IAccDov
            End Get
        End Property
        
        Public ReadOnly Property N22IAccVerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN22IAccVer
            End Get
        End Property
        
        Public ReadOnly Property N22IIAccDovColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN22IIAccDov
            End Get
        End Property
        
        Public ReadOnly Property N22IIAccVerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN22IIAccVer
            End Get
        End Property
        
        Public ReadOnly Property N22DaRS184Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcN22DaRS184
            End Get
        End Property
        
        Public ReadOnly Property N22DaRSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN22DaRS
            End Get
        End Property
        
        Public ReadOnly Property N22DaRFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN22DaRF
            End Get
        End Property
        
        Public ReadOnly Property N22EccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN22Ecc
            End Get
        End Property
        
        Public ReadOnly Property N22AccVerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN22AccVer
            End Get
        End Property
        
        Public ReadOnly Property N22AccCedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN22AccCed
            End Get
        End Property
        
        Public ReadOnly Property N22DaECColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN22DaEC
            End Get
        End Property
        
        Public ReadOnly Property N22DaRS462Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcN22DaRS462
            End Get
        End Property
        
        Public ReadOnly Property N22DaRF68c9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcN22DaRF68c9
            End Get
        End Property
        
        Public ReadOnly Property N22DaRL4c10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcN22DaRL4c10
            End Get
        End Property
        
        Public ReadOnly Property N22RecuperoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN22Recupero
            End Get
        End Property
        
        Public ReadOnly Property N22CreRisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN22CreRis
            End Get
        End Property
        
        Public ReadOnly Property N22Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcN22
            End Get
        End Property
        
        Public ReadOnly Property N23DaRKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN23DaRK
            End Get
        End Property
        
        Public ReadOnly Property N23DaTRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN23DaTR
            End Get
        End Property
        
        Public ReadOnly Property N23ImpRatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN23ImpRat
            End Get
        End Property
        
        Public ReadOnly Property N23FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN23Flag
            End Get
        End Property
        
        Public ReadOnly Property N23EccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcN23Ecc
            End Get
        End Property
        
        Public ReadOnly Property N23Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcN23
            End Get
        End Property
        
        Public ReadOnly Property N24Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcN24
            End Get
        End Property
        
        Public ReadOnly Property N25Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcN25
            End Get
        End Property
        
        Public ReadOnly Property ImpSosQIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosQI
            End Get
        End Property
        
        Public ReadOnly Property CreIrpegQ7Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCreIrpegQ7
            End Get
        End Property
        
        Public ReadOnly Property EccIrpegQ7Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcEccIrpegQ7
            End Get
        End Property
        
        Public ReadOnly Property Q43RedditoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ43Reddito
            End Get
        End Property
        
        Public ReadOnly Property Q43PerditaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ43Perdita
            End Get
        End Property
        
        Public ReadOnly Property Q43CredImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ43CredImp
            End Get
        End Property
        
        Public ReadOnly Property Q43Flagc1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ43Flagc1
            End Get
        End Property
        
        Public ReadOnly Property Q43c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ43c1
            End Get
        End Property
        
        Public ReadOnly Property Q43c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ43c2
            End Get
        End Property
        
        Public ReadOnly Property Q43c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ43c3
            End Get
        End Property
        
        Public ReadOnly Property Q43RipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ43Rip
            End Get
        End Property
        
        Public ReadOnly Property Q43c4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ43c4
            End Get
        End Property
        
        Public ReadOnly Property Q43c5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ43c5
            End Get
        End Property
        
        Public ReadOnly Property Q43c6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ43c6
            End Get
        End Property
        
        Public ReadOnly Property Q43c7Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ43c7
            End Get
        End Property
        
        Public ReadOnly Property Q43c8Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ43c8
            End Get
        End Property
        
        Public ReadOnly Property Q43c9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ43c9
            End Get
        End Property
        
        Public ReadOnly Property Q43c10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ43c10
            End Get
        End Property
        
        Public ReadOnly Property Q43c11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ43c11
            End Get
        End Property
        
        Public ReadOnly Property Q43c12Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ43c12
            End Get
        End Property
        
        Public ReadOnly Property Q43AltreDetrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ43AltreDetr
            End Get
        End Property
        
        Public ReadOnly Property Q43c13Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ43c13
            End Get
        End Property
        
        Public ReadOnly Property Q43c14Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ43c14
            End Get
        End Property
        
        Public ReadOnly Property Q43AlloggiSocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ43AlloggiSoc
            End Get
        End Property
        
        Public ReadOnly Property Q43AltriCreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ43AltriCre
            End Get
        End Property
        
        Public ReadOnly Property Q43c15Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ43c15
            End Get
        End Property
        
        Public ReadOnly Property Q43c16Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ43c16
            End Get
        End Property
        
        Public ReadOnly Property Q43c17Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ43c17
            End Get
        End Property
        
        Public ReadOnly Property Q43c18Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ43c18
            End Get
        End Property
        
        Public ReadOnly Property Q43IAccDovColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ43IAccDov
            End Get
        End Property
        
        Public ReadOnly Property Q43IAccVerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ43IAccVer
            End Get
        End Property
        
        Public ReadOnly Property Q43IIAccDovColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ43IIAccDov
            End Get
        End Property
        
        Public ReadOnly Property Q43IIAccVerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ43IIAccVer
            End Get
        End Property
        
        Public ReadOnly Property Q43c19Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ43c19
            End Get
        End Property
        
        Public ReadOnly Property Q43c20Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ43c20
            End Get
        End Property
        
        Public ReadOnly Property Q43c21Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ43c21
            End Get
        End Property
        
        Public ReadOnly Property Q43c22Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ43c22
            End Get
        End Property
        
        Public ReadOnly Property ScaricaRQColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcScaricaRQ
            End Get
        End Property
        
        Public ReadOnly Property Q44c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ44c1
            End Get
        End Property
        
        Public ReadOnly Property Q44c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ44c2
            End Get
        End Property
        
        Public ReadOnly Property Q44c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ44c3
            End Get
        End Property
        
        Public ReadOnly Property Q44c4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ44c4
            End Get
        End Property
        
        Public ReadOnly Property Q44c5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ44c5
            End Get
        End Property
        
        Public ReadOnly Property Q44c6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ44c6
            End Get
        End Property
        
        Public ReadOnly Property Q45c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ45c1
            End Get
        End Property
        
        Public ReadOnly Property Q45c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ45c2
            End Get
        End Property
        
        Public ReadOnly Property Q45c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ45c3
            End Get
        End Property
        
        Public ReadOnly Property Q45c4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ45c4
            End Get
        End Property
        
        Public ReadOnly Property Q45c5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ45c5
            End Get
        End Property
        
        Public ReadOnly Property Q45c6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ45c6
            End Get
        End Property
        
        Public ReadOnly Property Q45c7Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ45c7
            End Get
        End Property
        
        Public ReadOnly Property Q46PeriodoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ46Periodo
            End Get
        End Property
        
        Public ReadOnly Property Q46PerPrec4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ46PerPrec4
            End Get
        End Property
        
        Public ReadOnly Property Q46PerPrec3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ46PerPrec3
            End Get
        End Property
        
        Public ReadOnly Property Q46PerPrec2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ46PerPrec2
            End Get
        End Property
        
        Public ReadOnly Property Q46PerPrecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ46PerPrec
            End Get
        End Property
        
        Public ReadOnly Property Q47IntPassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ47IntPass
            End Get
        End Property
        
        Public ReadOnly Property Q47IntAttColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ47IntAtt
            End Get
        End Property
        
        Public ReadOnly Property Q47AROLResiduoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ47AROLResiduo
            End Get
        End Property
        
        Public ReadOnly Property Q47AIntPassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ47AIntPass
            End Get
        End Property
        
        Public ReadOnly Property Q47AIntPassDedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ47AIntPassDed
            End Get
        End Property
        
        Public ReadOnly Property Q47AEccedenzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ47AEccedenza
            End Get
        End Property
        
        Public ReadOnly Property Q62ReddRFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ62ReddRF
            End Get
        End Property
        
        Public ReadOnly Property Q62FondiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ62Fondi
            End Get
        End Property
        
        Public ReadOnly Property Q62daRS175c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ62daRS175c1
            End Get
        End Property
        
        Public ReadOnly Property Q62daRS175c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ62daRS175c2
            End Get
        End Property
        
        Public ReadOnly Property Q62ReddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ62Redd
            End Get
        End Property
        
        Public ReadOnly Property Q62ImpEstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ62ImpEst
            End Get
        End Property
        
        Public ReadOnly Property Q62TotaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ62Totale
            End Get
        End Property
        
        Public ReadOnly Property Q62RipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ62Rip
            End Get
        End Property
        
        Public ReadOnly Property Q62PerdLimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ62PerdLim
            End Get
        End Property
        
        Public ReadOnly Property Q62PerdPienaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ62PerdPiena
            End Get
        End Property
        
        Public ReadOnly Property Q62StartUpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ62StartUp
            End Get
        End Property
        
        Public ReadOnly Property Q62ACEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ62ACE
            End Get
        End Property
        
        Public ReadOnly Property Q62TerzoSettoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ62TerzoSettore
            End Get
        End Property
        
        Public ReadOnly Property Q62ImponibileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ62Imponibile
            End Get
        End Property
        
        Public ReadOnly Property Q62ImpostaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ62Imposta
            End Get
        End Property
        
        Public ReadOnly Property Q62Startup2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ62Startup2
            End Get
        End Property
        
        Public ReadOnly Property Q62ErogLibColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ62ErogLib
            End Get
        End Property
        
        Public ReadOnly Property Q62AltrDetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ62AltrDet
            End Get
        End Property
        
        Public ReadOnly Property Q62DetrazioniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ62Detrazioni
            End Get
        End Property
        
        Public ReadOnly Property Q62ImpNettaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ62ImpNetta
            End Get
        End Property
        
        Public ReadOnly Property Q62CredImpRitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ62CredImpRit
            End Get
        End Property
        
        Public ReadOnly Property Q62AlloggiSocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ62AlloggiSoc
            End Get
        End Property
        
        Public ReadOnly Property Q62AltriCreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ62AltriCre
            End Get
        End Property
        
        Public ReadOnly Property Q62CredImpImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ62CredImpImp
            End Get
        End Property
        
        Public ReadOnly Property Q62UnicoPrecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ62UnicoPrec
            End Get
        End Property
        
        Public ReadOnly Property Q62DaRVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ62DaRV
            End Get
        End Property
        
        Public ReadOnly Property Q62EccPrecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ62EccPrec
            End Get
        End Property
        
        Public ReadOnly Property Q62EccF24Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ62EccF24
            End Get
        End Property
        
        Public ReadOnly Property Q62IAccDovColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ62IAccDov
            End Get
        End Property
        
        Public ReadOnly Property Q62IAccVerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ62IAccVer
            End Get
        End Property
        
        Public ReadOnly Property Q62IIAccDovColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ62IIAccDov
            End Get
        End Property
        
        Public ReadOnly Property Q62IIAccVerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ62IIAccVer
            End Get
        End Property
        
        Public ReadOnly Property Q62AccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ62Acc
            End Get
        End Property
        
        Public ReadOnly Property Q62DaTRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ62DaTR
            End Get
        End Property
        
        Public ReadOnly Property Q62ImpRatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ62ImpRat
            End Get
        End Property
        
        Public ReadOnly Property Q62ImpDebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ62ImpDeb
            End Get
        End Property
        
        Public ReadOnly Property Q62ImpCreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ62ImpCre
            End Get
        End Property
        
        Public ReadOnly Property Q63IntPassPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ63IntPassPer
            End Get
        End Property
        
        Public ReadOnly Property Q63IntPassPerPrecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ63IntPassPerPrec
            End Get
        End Property
        
        Public ReadOnly Property Q63IntAttColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ63IntAtt
            End Get
        End Property
        
    End Class
    
End Class
