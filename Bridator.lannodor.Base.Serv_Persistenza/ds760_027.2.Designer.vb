Partial Public Class ds760_027
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_027DataTable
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
        
        Public ReadOnly Property Calc_NColumn() As System.Data.DataColumn
            Get
                Return Me.dcCalc_N
            End Get
        End Property
        
        Public ReadOnly Property TipoInsColumn() As System.Data.DataColumn
            Get
                Return Me.dcTipoIns
            End Get
        End Property
        
        Public ReadOnly Property N1DomColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1Dom
            End Get
        End Property
        
        Public ReadOnly Property N1AgrColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1Agr
            End Get
        End Property
        
        Public ReadOnly Property N1Column() As System.Data.DataColumn
            Get
                Return Me.dcN1
            End Get
        End Property
        
        Public ReadOnly Property N1TrustDomColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1TrustDom
            End Get
        End Property
        
        Public ReadOnly Property N1TrustAgrColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1TrustAgr
            End Get
        End Property
        
        Public ReadOnly Property N2Column() As System.Data.DataColumn
            Get
                Return Me.dcN2
            End Get
        End Property
        
        Public ReadOnly Property N2DaRBColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2DaRB
            End Get
        End Property
        
        Public ReadOnly Property N2TrustColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2Trust
            End Get
        End Property
        
        Public ReadOnly Property N3Column() As System.Data.DataColumn
            Get
                Return Me.dcN3
            End Get
        End Property
        
        Public ReadOnly Property N4Column() As System.Data.DataColumn
            Get
                Return Me.dcN4
            End Get
        End Property
        
        Public ReadOnly Property N5Column() As System.Data.DataColumn
            Get
                Return Me.dcN5
            End Get
        End Property
        
        Public ReadOnly Property N6DaRFColumn() As System.Data.DataColumn
            Get
                Return Me.dcN6DaRF
            End Get
        End Property
        
        Public ReadOnly Property N6_S184c1Column() As System.Data.DataColumn
            Get
                Return Me.dcN6_S184c1
            End Get
        End Property
        
        Public ReadOnly Property N6Column() As System.Data.DataColumn
            Get
                Return Me.dcN6
            End Get
        End Property
        
        Public ReadOnly Property N7DaRGColumn() As System.Data.DataColumn
            Get
                Return Me.dcN7DaRG
            End Get
        End Property
        
        Public ReadOnly Property N7_S184c2Column() As System.Data.DataColumn
            Get
                Return Me.dcN7_S184c2
            End Get
        End Property
        
        Public ReadOnly Property N7Column() As System.Data.DataColumn
            Get
                Return Me.dcN7
            End Get
        End Property
        
        Public ReadOnly Property N8DaRHColumn() As System.Data.DataColumn
            Get
                Return Me.dcN8DaRH
            End Get
        End Property
        
        Public ReadOnly Property N8_S184c3Column() As System.Data.DataColumn
            Get
                Return Me.dcN8_S184c3
            End Get
        End Property
        
        Public ReadOnly Property N8Column() As System.Data.DataColumn
            Get
                Return Me.dcN8
            End Get
        End Property
        
        Public ReadOnly Property N9Column() As System.Data.DataColumn
            Get
                Return Me.dcN9
            End Get
        End Property
        
        Public ReadOnly Property N10Column() As System.Data.DataColumn
            Get
                Return Me.dcN10
            End Get
        End Property
        
        Public ReadOnly Property N11_DaRTAColumn() As System.Data.DataColumn
            Get
                Return Me.dcN11_DaRTA
            End Get
        End Property
        
        Public ReadOnly Property N11_DaRTCColumn() As System.Data.DataColumn
            Get
                Return Me.dcN11_DaRTC
            End Get
        End Property
        
        Public ReadOnly Property N11Column() As System.Data.DataColumn
            Get
                Return Me.dcN11
            End Get
        End Property
        
        Public ReadOnly Property N12Column() As System.Data.DataColumn
            Get
                Return Me.dcN12
            End Get
        End Property
        
        Public ReadOnly Property TotRedditiColumn() As System.Data.DataColumn
            Get
                Return Me.dcTotRedditi
            End Get
        End Property
        
        Public ReadOnly Property ReddMin_DaRHColumn() As System.Data.DataColumn
            Get
                Return Me.dcReddMin_DaRH
            End Get
        End Property
        
        Public ReadOnly Property ReddMin_DaRSColumn() As System.Data.DataColumn
            Get
                Return Me.dcReddMin_DaRS
            End Get
        End Property
        
        Public ReadOnly Property ReddMin_DaRS_GColumn() As System.Data.DataColumn
            Get
                Return Me.dcReddMin_DaRS_G
            End Get
        End Property
        
        Public ReadOnly Property ReddMin_DaRS164Column() As System.Data.DataColumn
            Get
                Return Me.dcReddMin_DaRS164
            End Get
        End Property
        
        Public ReadOnly Property ReddMin_DaRFColumn() As System.Data.DataColumn
            Get
                Return Me.dcReddMin_DaRF
            End Get
        End Property
        
        Public ReadOnly Property ReddMin_DaRGColumn() As System.Data.DataColumn
            Get
                Return Me.dcReddMin_DaRG
            End Get
        End Property
        
        Public ReadOnly Property PerdNoC_DaRHPartColumn() As System.Data.DataColumn
            Get
                Return Me.dcPerdNoC_DaRHPart
            End Get
        End Property
        
        Public ReadOnly Property N13_S184c4Column() As System.Data.DataColumn
            Get
                Return Me.dcN13_S184c4
            End Get
        End Property
        
        Public ReadOnly Property N13c1Column() As System.Data.DataColumn
            Get
                Return Me.dcN13c1
            End Get
        End Property
        
        Public ReadOnly Property N13StartUpColumn() As System.Data.DataColumn
            Get
                Return Me.dcN13StartUp
            End Get
        End Property
        
        Public ReadOnly Property N13ACEColumn() As System.Data.DataColumn
            Get
                Return Me.dcN13ACE
            End Get
        End Property
        
        Public ReadOnly Property N13DivSuccManColumn() As System.Data.DataColumn
            Get
                Return Me.dcN13DivSuccMan
            End Get
        End Property
        
        Public ReadOnly Property N13DivSuccColumn() As System.Data.DataColumn
            Get
                Return Me.dcN13DivSucc
            End Get
        End Property
        
        Public ReadOnly Property N13Legge112ManColumn() As System.Data.DataColumn
            Get
                Return Me.dcN13Legge112Man
            End Get
        End Property
        
        Public ReadOnly Property N13Legge112Column() As System.Data.DataColumn
            Get
                Return Me.dcN13Legge112
            End Get
        End Property
        
        Public ReadOnly Property N13LibColumn() As System.Data.DataColumn
            Get
                Return Me.dcN13Lib
            End Get
        End Property
        
        Public ReadOnly Property N13Column() As System.Data.DataColumn
            Get
                Return Me.dcN13
            End Get
        End Property
        
        Public ReadOnly Property N14DaRFColumn() As System.Data.DataColumn
            Get
                Return Me.dcN14DaRF
            End Get
        End Property
        
        Public ReadOnly Property N14DaRGColumn() As System.Data.DataColumn
            Get
                Return Me.dcN14DaRG
            End Get
        End Property
        
        Public ReadOnly Property N14DaRLColumn() As System.Data.DataColumn
            Get
                Return Me.dcN14DaRL
            End Get
        End Property
        
        Public ReadOnly Property N14HColumn() As System.Data.DataColumn
            Get
                Return Me.dcN14H
            End Get
        End Property
        
        Public ReadOnly Property N14FColumn() As System.Data.DataColumn
            Get
                Return Me.dcN14F
            End Get
        End Property
        
        Public ReadOnly Property N14DaRFImpEstColumn() As System.Data.DataColumn
            Get
                Return Me.dcN14DaRFImpEst
            End Get
        End Property
        
        Public ReadOnly Property N14DaRGImpEstColumn() As System.Data.DataColumn
            Get
                Return Me.dcN14DaRGImpEst
            End Get
        End Property
        
        Public ReadOnly Property N14DaRLImpEstColumn() As System.Data.DataColumn
            Get
                Return Me.dcN14DaRLImpEst
            End Get
        End Property
        
        Public ReadOnly Property N14HImpEstColumn() As System.Data.DataColumn
            Get
                Return Me.dcN14HImpEst
            End Get
        End Property
        
        Public ReadOnly Property N14FImpEstColumn() As System.Data.DataColumn
            Get
                Return Me.dcN14FImpEst
            End Get
        End Property
        
        Public ReadOnly Property N14FondiColumn() As System.Data.DataColumn
            Get
                Return Me.dcN14Fondi
            End Get
        End Property
        
        Public ReadOnly Property N14ImpEstColumn() As System.Data.DataColumn
            Get
                Return Me.dcN14ImpEst
            End Get
        End Property
        
        Public ReadOnly Property N14Column() As System.Data.DataColumn
            Get
                Return Me.dcN14
            End Get
        End Property
        
        Public ReadOnly Property N15CompColumn() As System.Data.DataColumn
            Get
                Return Me.dcN15Comp
            End Get
        End Property
        
        Public ReadOnly Property N15TerzoSettoreColumn() As System.Data.DataColumn
            Get
                Return Me.dcN15TerzoSettore
            End Get
        End Property
        
        Public ReadOnly Property N15Column() As System.Data.DataColumn
            Get
                Return Me.dcN15
            End Get
        End Property
        
        Public ReadOnly Property N16_S174c4Column() As System.Data.DataColumn
            Get
                Return Me.dcN16_S174c4
            End Get
        End Property
        
        Public ReadOnly Property N16Column() As System.Data.DataColumn
            Get
                Return Me.dcN16
            End Get
        End Property
        
        Public ReadOnly Property N17DiCuiColumn() As System.Data.DataColumn
            Get
                Return Me.dcN17DiCui
            End Get
        End Property
        
        Public ReadOnly Property N17TassColumn() As System.Data.DataColumn
            Get
                Return Me.dcN17Tass
            End Get
        End Property
        
        Public ReadOnly Property N17Column() As System.Data.DataColumn
            Get
                Return Me.dcN17
            End Get
        End Property
        
        Public ReadOnly Property N18DiCuiColumn() As System.Data.DataColumn
            Get
                Return Me.dcN18DiCui
            End Get
        End Property
        
        Public ReadOnly Property N18AliColumn() As System.Data.DataColumn
            Get
                Return Me.dcN18Ali
            End Get
        End Property
        
        Public ReadOnly Property N18Column() As System.Data.DataColumn
            Get
                Return Me.dcN18
            End Get
        End Property
        
        Public ReadOnly Property N19_S174c2Column() As System.Data.DataColumn
            Get
                Return Me.dcN19_S174c2
            End Get
        End Property
        
        Public ReadOnly Property N19_S174c5Column() As System.Data.DataColumn
            Get
                Return Me.dcN19_S174c5
            End Get
        End Property
        
        Public ReadOnly Property N19Column() As System.Data.DataColumn
            Get
                Return Me.dcN19
            End Get
        End Property
        
        Public ReadOnly Property N20_S184c5Column() As System.Data.DataColumn
            Get
                Return Me.dcN20_S184c5
            End Get
        End Property
        
        Public ReadOnly Property N20_S520Column() As System.Data.DataColumn
            Get
                Return Me.dcN20_S520
            End Get
        End Property
        
        Public ReadOnly Property N20_S523Column() As System.Data.DataColumn
            Get
                Return Me.dcN20_S523
            End Get
        End Property
        
        Public ReadOnly Property N20_S152Column() As System.Data.DataColumn
            Get
                Return Me.dcN20_S152
            End Get
        End Property
        
        Public ReadOnly Property N20_S422Column() As System.Data.DataColumn
            Get
                Return Me.dcN20_S422
            End Get
        End Property
        
        Public ReadOnly Property N20ErogColumn() As System.Data.DataColumn
            Get
                Return Me.dcN20Erog
            End Get
        End Property
        
        Public ReadOnly Property N20RipRSColumn() As System.Data.DataColumn
            Get
                Return Me.dcN20RipRS
            End Get
        End Property
        
        Public ReadOnly Property N20RipRS171Column() As System.Data.DataColumn
            Get
                Return Me.dcN20RipRS171
            End Get
        End Property
        
        Public ReadOnly Property N20daTraspColumn() As System.Data.DataColumn
            Get
                Return Me.dcN20daTrasp
            End Get
        End Property
        
        Public ReadOnly Property N20RipRS172Column() As System.Data.DataColumn
            Get
                Return Me.dcN20RipRS172
            End Get
        End Property
        
        Public ReadOnly Property N20CompColumn() As System.Data.DataColumn
            Get
                Return Me.dcN20Comp
            End Get
        End Property
        
        Public ReadOnly Property N20c2Column() As System.Data.DataColumn
            Get
                Return Me.dcN20c2
            End Get
        End Property
        
        Public ReadOnly Property N20c3Column() As System.Data.DataColumn
            Get
                Return Me.dcN20c3
            End Get
        End Property
        
        Public ReadOnly Property N20c4Column() As System.Data.DataColumn
            Get
                Return Me.dcN20c4
            End Get
        End Property
        
        Public ReadOnly Property N20c5Column() As System.Data.DataColumn
            Get
                Return Me.dcN20c5
            End Get
        End Property
        
        Public ReadOnly Property N20Column() As System.Data.DataColumn
            Get
                Return Me.dcN20
            End Get
        End Property
        
        Public ReadOnly Property N21Column() As System.Data.DataColumn
            Get
                Return Me.dcN21
            End Get
        End Property
        
        Public ReadOnly Property N22Column() As System.Data.DataColumn
            Get
                Return Me.dcN22
            End Get
        End Property
        
        Public ReadOnly Property N23ManColumn() As System.Data.DataColumn
            Get
                Return Me.dcN23Man
            End Get
        End Property
        
        Public ReadOnly Property N23Column() As System.Data.DataColumn
            Get
                Return Me.dcN23
            End Get
        End Property
        
        Public ReadOnly Property N24CFC_RFColumn() As System.Data.DataColumn
            Get
                Return Me.dcN24CFC_RF
            End Get
        End Property
        
        Public ReadOnly Property N24CFC_RGColumn() As System.Data.DataColumn
            Get
                Return Me.dcN24CFC_RG
            End Get
        End Property
        
        Public ReadOnly Property N24DiCui2Column() As System.Data.DataColumn
            Get
                Return Me.dcN24DiCui2
            End Get
        End Property
        
        Public ReadOnly Property N24EsteriColumn() As System.Data.DataColumn
            Get
                Return Me.dcN24Esteri
            End Get
        End Property
        
        Public ReadOnly Property N24DaRHColumn() As System.Data.DataColumn
            Get
                Return Me.dcN24DaRH
            End Get
        End Property
        
        Public ReadOnly Property N24DaRFColumn() As System.Data.DataColumn
            Get
                Return Me.dcN24DaRF
            End Get
        End Property
        
        Public ReadOnly Property N24DaRLColumn() As System.Data.DataColumn
            Get
                Return Me.dcN24DaRL
            End Get
        End Property
        
        Public ReadOnly Property N24DaRGColumn() As System.Data.DataColumn
            Get
                Return Me.dcN24DaRG
            End Get
        End Property
        
        Public ReadOnly Property N24Column() As System.Data.DataColumn
            Get
                Return Me.dcN24
            End Get
        End Property
        
        Public ReadOnly Property N25DaRFColumn() As System.Data.DataColumn
            Get
                Return Me.dcN25DaRF
            End Get
        End Property
        
        Public ReadOnly Property N25DaRGColumn() As System.Data.DataColumn
            Get
                Return Me.dcN25DaRG
            End Get
        End Property
        
        Public ReadOnly Property N25DaRLColumn() As System.Data.DataColumn
            Get
                Return Me.dcN25DaRL
            End Get
        End Property
        
        Public ReadOnly Property N25DaRHColumn() As System.Data.DataColumn
            Get
                Return Me.dcN25DaRH
            End Get
        End Property
        
        Public ReadOnly Property N25AltriCreColumn() As System.Data.DataColumn
            Get
                Return Me.dcN25AltriCre
            End Get
        End Property
        
        Public ReadOnly Property N25DiCuiAbruzzoColumn() As System.Data.DataColumn
            Get
                Return Me.dcN25DiCuiAbruzzo
            End Get
        End Property
        
        Public ReadOnly Property N25ArtBonusColumn() As System.Data.DataColumn
            Get
                Return Me.dcN25ArtBonus
            End Get
        End Property
        
        Public ReadOnly Property N25AltriCreditiColumn() As System.Data.DataColumn
            Get
                Return Me.dcN25AltriCrediti
            End Get
        End Property
        
        Public ReadOnly Property N25DaRSColumn() As System.Data.DataColumn
            Get
                Return Me.dcN25DaRS
            End Get
        End Property
        
        Public ReadOnly Property N25_S251c2Column() As System.Data.DataColumn
            Get
                Return Me.dcN25_S251c2
            End Get
        End Property
        
        Public ReadOnly Property N25_S252Column() As System.Data.DataColumn
            Get
                Return Me.dcN25_S252
            End Get
        End Property
        
        Public ReadOnly Property N25_S253Column() As System.Data.DataColumn
            Get
                Return Me.dcN25_S253
            End Get
        End Property
        
        Public ReadOnly Property N25_S254Column() As System.Data.DataColumn
            Get
                Return Me.dcN25_S254
            End Get
        End Property
        
        Public ReadOnly Property N25_S255Column() As System.Data.DataColumn
            Get
                Return Me.dcN25_S255
            End Get
        End Property
        
        Public ReadOnly Property N25_S256Column() As System.Data.DataColumn
            Get
                Return Me.dcN25_S256
            End Get
        End Property
        
        Public ReadOnly Property N25BonusColumn() As System.Data.DataColumn
            Get
                Return Me.dcN25Bonus
            End Get
        End Property
        
        Public ReadOnly Property N25SchoolBonusColumn() As System.Data.DataColumn
            Get
                Return Me.dcN25SchoolBonus
            End Get
        End Property
        
        Public ReadOnly Property N25SportBonusColumn() As System.Data.DataColumn
            Get
                Return Me.dcN25SportBonus
            End Get
        End Property
        
        Public ReadOnly Property N25BonusBonificaColumn() As System.Data.DataColumn
            Get
                Return Me.dcN25BonusBonifica
            End Get
        End Property
        
        Public ReadOnly Property N25AlloggiSocColumn() As System.Data.DataColumn
            Get
                Return Me.dcN25AlloggiSoc
            End Get
        End Property
        
        Public ReadOnly Property N25FondazionBRIDATORColumn() As System.Data.DataColumn
            Get
                Return Me.dcN25FondazionBRIDATOR
            End Get
        End Property
        
        Public ReadOnly Property N25SocialBonusColumn() As System.Data.DataColumn
            Get
                Return Me.dcN25SocialBonus
            End Get
        End Property
        
        Public ReadOnly Property N25Column() As System.Data.DataColumn
            Get
                Return Me.dcN25
            End Get
        End Property
        
        Public ReadOnly Property N26L_SezIColumn() As System.Data.DataColumn
            Get
                Return Me.dcN26L_SezI
            End Get
        End Property
        
        Public ReadOnly Property N26HColumn() As System.Data.DataColumn
            Get
                Return Me.dcN26H
            End Get
        End Property
        
        Public ReadOnly Property N26EColumn() As System.Data.DataColumn
            Get
                Return Me.dcN26E
            End Get
        End Property
        
        Public ReadOnly Property N26LColumn() As System.Data.DataColumn
            Get
                Return Me.dcN26L
            End Get
        End Property
        
        Public ReadOnly Property N26UNIREColumn() As System.Data.DataColumn
            Get
                Return Me.dcN26UNIRE
            End Get
        End Property
        
        Public ReadOnly Property N26DaRFColumn() As System.Data.DataColumn
            Get
                Return Me.dcN26DaRF
            End Get
        End Property
        
        Public ReadOnly Property N26DaRGColumn() As System.Data.DataColumn
            Get
                Return Me.dcN26DaRG
            End Get
        End Property
        
        Public ReadOnly Property N26DaRDColumn() As System.Data.DataColumn
            Get
                Return Me.dcN26DaRD
            End Get
        End Property
        
        Public ReadOnly Property N26DaRCColumn() As System.Data.DataColumn
            Get
                Return Me.dcN26DaRC
            End Get
        End Property
        
        Public ReadOnly Property N26TColumn() As System.Data.DataColumn
            Get
                Return Me.dcN26T
            End Get
        End Property
        
        Public ReadOnly Property N26DaRSColumn() As System.Data.DataColumn
            Get
                Return Me.dcN26DaRS
            End Get
        End Property
        
        Public ReadOnly Property N26RitNonUtColumn() As System.Data.DataColumn
            Get
                Return Me.dcN26RitNonUt
            End Get
        End Property
        
        Public ReadOnly Property N26Column() As System.Data.DataColumn
            Get
                Return Me.dcN26
            End Get
        End Property
        
        Public ReadOnly Property N27Column() As System.Data.DataColumn
            Get
                Return Me.dcN27
            End Get
        End Property
        
        Public ReadOnly Property N28Column() As System.Data.DataColumn
            Get
                Return Me.dcN28
            End Get
        End Property
        
        Public ReadOnly Property N29RipColumn() As System.Data.DataColumn
            Get
                Return Me.dcN29Rip
            End Get
        End Property
        
        Public ReadOnly Property N29Column() As System.Data.DataColumn
            Get
                Return Me.dcN29
            End Get
        End Property
        
        Public ReadOnly Property N30ManColumn() As System.Data.DataColumn
            Get
                Return Me.dcN30Man
            End Get
        End Property
        
        Public ReadOnly Property N30DaRFColumn() As System.Data.DataColumn
            Get
                Return Me.dcN30DaRF
            End Get
        End Property
        
        Public ReadOnly Property N30DaRGColumn() As System.Data.DataColumn
            Get
                Return Me.dcN30DaRG
            End Get
        End Property
        
        Public ReadOnly Property N30DaRLColumn() As System.Data.DataColumn
            Get
                Return Me.dcN30DaRL
            End Get
        End Property
        
        Public ReadOnly Property N30DaRHColumn() As System.Data.DataColumn
            Get
                Return Me.dcN30DaRH
            End Get
        End Property
        
        Public ReadOnly Property N30DaRXColumn() As System.Data.DataColumn
            Get
                Return Me.dcN30DaRX
            End Get
        End Property
        
        Public ReadOnly Property N30Column() As System.Data.DataColumn
            Get
                Return Me.dcN30
            End Get
        End Property
        
        Public ReadOnly Property N31Column() As System.Data.DataColumn
            Get
                Return Me.dcN31
            End Get
        End Property
        
        Public ReadOnly Property N32Column() As System.Data.DataColumn
            Get
                Return Me.dcN32
            End Get
        End Property
        
        Public ReadOnly Property N33DaRS184Column() As System.Data.DataColumn
            Get
                Return Me.dcN33DaRS184
            End Get
        End Property
        
        Public ReadOnly Property N33DaRHColumn() As System.Data.DataColumn
            Get
                Return Me.dcN33DaRH
            End Get
        End Property
        
        Public ReadOnly Property N33ImpSosECColumn() As System.Data.DataColumn
            Get
                Return Me.dcN33ImpSosEC
            End Get
        End Property
        
        Public ReadOnly Property N33DaRSColumn() As System.Data.DataColumn
            Get
                Return Me.dcN33DaRS
            End Get
        End Property
        
        Public ReadOnly Property N33DaRS_GColumn() As System.Data.DataColumn
            Get
                Return Me.dcN33DaRS_G
            End Get
        End Property
        
        Public ReadOnly Property N33DaRS_HColumn() As System.Data.DataColumn
            Get
                Return Me.dcN33DaRS_H
            End Get
        End Property
        
        Public ReadOnly Property N33DaRS462Column() As System.Data.DataColumn
            Get
                Return Me.dcN33DaRS462
            End Get
        End Property
        
        Public ReadOnly Property N33DaRL4c10Column() As System.Data.DataColumn
            Get
                Return Me.dcN33DaRL4c10
            End Get
        End Property
        
        Public ReadOnly Property N33DaRF66c8Column() As System.Data.DataColumn
            Get
                Return Me.dcN33DaRF66c8
            End Get
        End Property
        
        Public ReadOnly Property N33DaRG34c8Column() As System.Data.DataColumn
            Get
                Return Me.dcN33DaRG34c8
            End Get
        End Property
        
        Public ReadOnly Property N33DaRFColumn() As System.Data.DataColumn
            Get
                Return Me.dcN33DaRF
            End Get
        End Property
        
        Public ReadOnly Property N33DaRGColumn() As System.Data.DataColumn
            Get
                Return Me.dcN33DaRG
            End Get
        End Property
        
        Public ReadOnly Property N33DaRLColumn() As System.Data.DataColumn
            Get
                Return Me.dcN33DaRL
            End Get
        End Property
        
        Public ReadOnly Property N33IAccDovColumn() As System.Data.DataColumn
            Get
                Return Me.dcN33IAccDov
            End Get
        End Property
        
        Public ReadOnly Property N33IAccVerColumn() As System.Data.DataColumn
            Get
                Return Me.dcN33IAccVer
            End Get
        End Property
        
        Public ReadOnly Property N33IIAccDovColumn() As System.Data.DataColumn
            Get
                Return Me.dcN33IIAccDov
            End Get
        End Property
        
        Public ReadOnly Property N33IIAccVerColumn() As System.Data.DataColumn
            Get
                Return Me.dcN33IIAccVer
            End Get
        End Property
        
        Public ReadOnly Property N33c1Column() As System.Data.DataColumn
            Get
                Return Me.dcN33c1
            End Get
        End Property
        
        Public ReadOnly Property N33c2Column() As System.Data.DataColumn
            Get
                Return Me.dcN33c2
            End Get
        End Property
        
        Public ReadOnly Property N33c3Column() As System.Data.DataColumn
            Get
                Return Me.dcN33c3
            End Get
        End Property
        
        Public ReadOnly Property N33c4Column() As System.Data.DataColumn
            Get
                Return Me.dcN33c4
            End Get
        End Property
        
        Public ReadOnly Property N33c5Column() As System.Data.DataColumn
            Get
                Return Me.dcN33c5
            End Get
        End Property
        
        Public ReadOnly Property N33c6Column() As System.Data.DataColumn
            Get
                Return Me.dcN33c6
            End Get
        End Property
        
        Public ReadOnly Property N34DaRKColumn() As System.Data.DataColumn
            Get
                Return Me.dcN34DaRK
            End Get
        End Property
        
        Public ReadOnly Property N34DaTRColumn() As System.Data.DataColumn
            Get
                Return Me.dcN34DaTR
            End Get
        End Property
        
        Public ReadOnly Property N34c1Column() As System.Data.DataColumn
            Get
                Return Me.dcN34c1
            End Get
        End Property
        
        Public ReadOnly Property N34c2Column() As System.Data.DataColumn
            Get
                Return Me.dcN34c2
            End Get
        End Property
        
        Public ReadOnly Property N34c3Column() As System.Data.DataColumn
            Get
                Return Me.dcN34c3
            End Get
        End Property
        
        Public ReadOnly Property N35Column() As System.Data.DataColumn
            Get
                Return Me.dcN35
            End Get
        End Property
        
        Public ReadOnly Property N36Column() As System.Data.DataColumn
            Get
                Return Me.dcN36
            End Get
        End Property
        
        Public ReadOnly Property N37DaRQColumn() As System.Data.DataColumn
            Get
                Return Me.dcN37DaRQ
            End Get
        End Property
        
        Public ReadOnly Property N37Column() As System.Data.DataColumn
            Get
                Return Me.dcN37
            End Get
        End Property
        
        Public ReadOnly Property N38Column() As System.Data.DataColumn
            Get
                Return Me.dcN38
            End Get
        End Property
        
        Public ReadOnly Property ImpSosQColumn() As System.Data.DataColumn
            Get
                Return Me.dcImpSosQ
            End Get
        End Property
        
        Public ReadOnly Property CreIrpegQ7Column() As System.Data.DataColumn
            Get
                Return Me.dcCreIrpegQ7
            End Get
        End Property
        
        Public ReadOnly Property Calc_SColumn() As System.Data.DataColumn
            Get
                Return Me.dcCalc_S
            End Get
        End Property
        
        Public ReadOnly Property S84ACEColumn() As System.Data.DataColumn
            Get
                Return Me.dcS84ACE
            End Get
        End Property
        
        Public ReadOnly Property S84CalcEccColumn() As System.Data.DataColumn
            Get
                Return Me.dcS84CalcEcc
            End Get
        End Property
        
        Public ReadOnly Property S84EccColumn() As System.Data.DataColumn
            Get
                Return Me.dcS84Ecc
            End Get
        End Property
        
        Public ReadOnly Property S84Column() As System.Data.DataColumn
            Get
                Return Me.dcS84
            End Get
        End Property
        
        Public ReadOnly Property FlagS85c2Column() As System.Data.DataColumn
            Get
                Return Me.dcFlagS85c2
            End Get
        End Property
        
        Public ReadOnly Property S85c2Column() As System.Data.DataColumn
            Get
                Return Me.dcS85c2
            End Get
        End Property
        
        Public ReadOnly Property S85Column() As System.Data.DataColumn
            Get
                Return Me.dcS85
            End Get
        End Property
        
        Public ReadOnly Property Q62DaRCColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ62DaRC
            End Get
        End Property
        
        Public ReadOnly Property Q62DaRDColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ62DaRD
            End Get
        End Property
        
        Public ReadOnly Property Q62DaRFColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ62DaRF
            End Get
        End Property
        
        Public ReadOnly Property Q62DaRGColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ62DaRG
            End Get
        End Property
        
        Public ReadOnly Property Q62DaRHColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ62DaRH
            End Get
        End Property
        
        Public ReadOnly Property Q62_S175c1Column() As System.Data.DataColumn
            Get
                Return Me.dcQ62_S175c1
            End Get
        End Property
        
        Public ReadOnly Property Q62_S175c2Column() As System.Data.DataColumn
            Get
                Return Me.dcQ62_S175c2
            End Get
        End Property
        
        Public ReadOnly Property Q62CalcColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ62Calc
            End Get
        End Property
        
        Public ReadOnly Property Q62ReddComplColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ62ReddCompl
            End Get
        End Property
        
        Public ReadOnly Property Q62FondiColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ62Fondi
            End Get
        End Property
        
        Public ReadOnly Property Q62ReddColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ62Redd
            End Get
        End Property
        
        Public ReadOnly Property Q62ImpEstColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ62ImpEst
            End Get
        End Property
        
        Public ReadOnly Property Q62TotaleColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ62Totale
            End Get
        End Property
        
        Public ReadOnly Property Q62StartUpColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ62StartUp
            End Get
        End Property
        
        Public ReadOnly Property Q62ACEColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ62ACE
            End Get
        End Property
        
        Public ReadOnly Property Q62TerzoSettoreColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ62TerzoSettore
            End Get
        End Property
        
        Public ReadOnly Property Q62ImponibileColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ62Imponibile
            End Get
        End Property
        
        Public ReadOnly Property Q62ImpostaColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ62Imposta
            End Get
        End Property
        
        Public ReadOnly Property Q62Startup2Column() As System.Data.DataColumn
            Get
                Return Me.dcQ62Startup2
            End Get
        End Property
        
        Public ReadOnly Property Q62AltrDetColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ62AltrDet
            End Get
        End Property
        
        Public ReadOnly Property Q62DetrazColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ62Detraz
            End Get
        End Property
        
        Public ReadOnly Property Q62ImpNettaColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ62ImpNetta
            End Get
        End Property
        
        Public ReadOnly Property Q62CredImpRitColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ62CredImpRit
            End Get
        End Property
        
        Public ReadOnly Property Q62AlloggiSocColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ62AlloggiSoc
            End Get
        End Property
        
        Public ReadOnly Property Q62AltriCreColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ62AltriCre
            End Get
        End Property
        
        Public ReadOnly Property Q62CredImpImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ62CredImpImp
            End Get
        End Property
        
        Public ReadOnly Property Q62EccPrecColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ62EccPrec
            End Get
        End Property
        
        Public ReadOnly Property Q62EccF24Column() As System.Data.DataColumn
            Get
                Return Me.dcQ62EccF24
            End Get
        End Property
        
        Public ReadOnly Property Q62IAccDovColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ62IAccDov
            End Get
        End Property
        
        Public ReadOnly Property Q62IAccVerColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ62IAccVer
            End Get
        End Property
        
        Public ReadOnly Property Q62IIAccDovColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ62IIAccDov
            End Get
        End Property
        
        Public ReadOnly Property Q62IIAccVerColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ62IIAccVer
            End Get
        End Property
        
        Public ReadOnly Property Q62AccColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ62Acc
            End Get
        End Property
        
        Public ReadOnly Property Q62DaTR2Column() As System.Data.DataColumn
            Get
                Return Me.dcQ62DaTR2
            End Get
        End Property
        
        Public ReadOnly Property Q62ImpRateColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ62ImpRate
            End Get
        End Property
        
        Public ReadOnly Property Q62ImpDebColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ62ImpDeb
            End Get
        End Property
        
        Public ReadOnly Property Q62ImpCreColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ62ImpCre
            End Get
        End Property
        
        Public ReadOnly Property RipRF_QSezXVIIIColumn() As System.Data.DataColumn
            Get
                Return Me.dcRipRF_QSezXVIII
            End Get
        End Property
        
        Public ReadOnly Property Q63IntPassColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ63IntPass
            End Get
        End Property
        
        Public ReadOnly Property Q63IntPassPrecColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ63IntPassPrec
            End Get
        End Property
        
        Public ReadOnly Property Q63IntAttColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ63IntAtt
            End Get
        End Property
        
        Public ReadOnly Property Q63IntAttPrecColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ63IntAttPrec
            End Get
        End Property
        
        Public ReadOnly Property Q63IntPassDedColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ63IntPassDed
            End Get
        End Property
        
        Public ReadOnly Property Q63EccIntPassColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ63EccIntPass
            End Get
        End Property
        
        Public ReadOnly Property Q64PerPrec5Column() As System.Data.DataColumn
            Get
                Return Me.dcQ64PerPrec5
            End Get
        End Property
        
        Public ReadOnly Property Q64PerPrec4Column() As System.Data.DataColumn
            Get
                Return Me.dcQ64PerPrec4
            End Get
        End Property
        
        Public ReadOnly Property Q64PerPrec3Column() As System.Data.DataColumn
            Get
                Return Me.dcQ64PerPrec3
            End Get
        End Property
        
        Public ReadOnly Property Q64PerPrec2Column() As System.Data.DataColumn
            Get
                Return Me.dcQ64PerPrec2
            End Get
        End Property
        
        Public ReadOnly Property Q64PrecColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ64Prec
            End Get
        End Property
        
        Public ReadOnly Property Q64PresColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ64Pres
            End Get
        End Property
        
        Public ReadOnly Property Q64IntPassDedColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ64IntPassDed
            End Get
        End Property
        
        Public ReadOnly Property Q65PerPrec4Column() As System.Data.DataColumn
            Get
                Return Me.dcQ65PerPrec4
            End Get
        End Property
        
        Public ReadOnly Property Q65PerPrec3Column() As System.Data.DataColumn
            Get
                Return Me.dcQ65PerPrec3
            End Get
        End Property
        
        Public ReadOnly Property Q65PerPrec2Column() As System.Data.DataColumn
            Get
                Return Me.dcQ65PerPrec2
            End Get
        End Property
        
        Public ReadOnly Property Q65PrecColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ65Prec
            End Get
        End Property
        
        Public ReadOnly Property Q65PresColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ65Pres
            End Get
        End Property
        
        Public ReadOnly Property Q66IntPassNoDedColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ66IntPassNoDed
            End Get
        End Property
        
        Public ReadOnly Property Q66IntAttiviColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ66IntAttivi
            End Get
        End Property
        
        Public ReadOnly Property Q67ROLResiduoColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ67ROLResiduo
            End Get
        End Property
        
        Public ReadOnly Property Q67IntPassiviColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ67IntPassivi
            End Get
        End Property
        
        Public ReadOnly Property Q67IntPassDedColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ67IntPassDed
            End Get
        End Property
        
        Public ReadOnly Property Q67ROLEccedenzaColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ67ROLEccedenza
            End Get
        End Property
        
        Public ReadOnly Property N1Dom_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1Dom_Ires
            End Get
        End Property
        
        Public ReadOnly Property N1Agr_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1Agr_Ires
            End Get
        End Property
        
        Public ReadOnly Property N1TrustDom_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1TrustDom_Ires
            End Get
        End Property
        
        Public ReadOnly Property N1TrustAgr_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1TrustAgr_Ires
            End Get
        End Property
        
        Public ReadOnly Property N1_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_Ires
            End Get
        End Property
        
        Public ReadOnly Property N2Trust_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2Trust_Ires
            End Get
        End Property
        
        Public ReadOnly Property N2_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_Ires
            End Get
        End Property
        
        Public ReadOnly Property N3_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_Ires
            End Get
        End Property
        
        Public ReadOnly Property N4_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4_Ires
            End Get
        End Property
        
        Public ReadOnly Property N5_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN5_Ires
            End Get
        End Property
        
        Public ReadOnly Property N6_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN6_Ires
            End Get
        End Property
        
        Public ReadOnly Property N7_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN7_Ires
            End Get
        End Property
        
        Public ReadOnly Property N8_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN8_Ires
            End Get
        End Property
        
        Public ReadOnly Property N9_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN9_Ires
            End Get
        End Property
        
        Public ReadOnly Property N10_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN10_Ires
            End Get
        End Property
        
        Public ReadOnly Property N11_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN11_Ires
            End Get
        End Property
        
        Public ReadOnly Property N12_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN12_Ires
            End Get
        End Property
        
        Public ReadOnly Property TotRedditi_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcTotRedditi_Ires
            End Get
        End Property
        
        Public ReadOnly Property ReddMin_DaRH_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcReddMin_DaRH_Ires
            End Get
        End Property
        
        Public ReadOnly Property ReddMin_DaRS_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcReddMin_DaRS_Ires
            End Get
        End Property
        
        Public ReadOnly Property ReddMin_DaRS_G_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcReddMin_DaRS_G_Ires
            End Get
        End Property
    End Class
    
End Class
