Partial Public Class ds760_172
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_172DataTable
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
        
        Public ReadOnly Property Calc_GCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalc_GC
            End Get
        End Property
        
        Public ReadOnly Property GC1Legge112Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcGC1Legge112
            End Get
        End Property
        
        Public ReadOnly Property GC1LibColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcGC1Lib
            End Get
        End Property
        
        Public ReadOnly Property GC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcGC1
            End Get
        End Property
        
        Public ReadOnly Property GC2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcGC2
            End Get
        End Property
        
        Public ReadOnly Property GC3c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcGC3c1
            End Get
        End Property
        
        Public ReadOnly Property GC3c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcGC3c2
            End Get
        End Property
        
        Public ReadOnly Property GC3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcGC3
            End Get
        End Property
        
        Public ReadOnly Property GC4DiCuiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcGC4DiCui
            End Get
        End Property
        
        Public ReadOnly Property GC4PerdPienaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcGC4PerdPiena
            End Get
        End Property
        
        Public ReadOnly Property GC4RicevutaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcGC4Ricevuta
            End Get
        End Property
        
        Public ReadOnly Property GC4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcGC4
            End Get
        End Property
        
        Public ReadOnly Property GC5_PerdNoCompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcGC5_PerdNoComp
            End Get
        End Property
        
        Public ReadOnly Property GC5_ProvEsentiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcGC5_ProvEsenti
            End Get
        End Property
        
        Public ReadOnly Property GC5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcGC5
            End Get
        End Property
        
        Public ReadOnly Property GC6ReddMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcGC6ReddMin
            End Get
        End Property
        
        Public ReadOnly Property GC6ReddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcGC6Redd
            End Get
        End Property
        
        Public ReadOnly Property GC6StartUpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcGC6StartUp
            End Get
        End Property
        
        Public ReadOnly Property GC6ACEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcGC6ACE
            End Get
        End Property
        
        Public ReadOnly Property GC6TerzoSettoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcGC6TerzoSettore
            End Get
        End Property
        
        Public ReadOnly Property GC6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcGC6
            End Get
        End Property
        
        Public ReadOnly Property RipGC6_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRipGC6_Ires
            End Get
        End Property
        
        Public ReadOnly Property GC6_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcGC6_Ires
            End Get
        End Property
        
        Public ReadOnly Property RipGC6ReddMin_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRipGC6ReddMin_Ires
            End Get
        End Property
        
        Public ReadOnly Property GC6ReddMin_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcGC6ReddMin_Ires
            End Get
        End Property
        
        Public ReadOnly Property GC7Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcGC7
            End Get
        End Property
        
        Public ReadOnly Property GC8Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcGC8
            End Get
        End Property
        
        Public ReadOnly Property GC10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcGC10
            End Get
        End Property
        
        Public ReadOnly Property GC11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcGC11
            End Get
        End Property
        
        Public ReadOnly Property GC11_RQSezIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcGC11_RQSezI
            End Get
        End Property
        
        Public ReadOnly Property GC11_CreIresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcGC11_CreIres
            End Get
        End Property
        
        Public ReadOnly Property GC11_EccIresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcGC11_EccIres
            End Get
        End Property
        
        Public ReadOnly Property TotEcc_IIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotEcc_III
            End Get
        End Property
        
        Public ReadOnly Property NumMod_IIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMod_III
            End Get
        End Property
        
        Public ReadOnly Property RipGC15Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRipGC15
            End Get
        End Property
        
        Public ReadOnly Property GC15VocSocialeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcGC15VocSociale
            End Get
        End Property
        
        Public ReadOnly Property GC15ErogColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcGC15Erog
            End Get
        End Property
        
        Public ReadOnly Property GC15AltriOneriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcGC15AltriOneri
            End Get
        End Property
        
        Public ReadOnly Property TotSpese_IVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotSpese_IV
            End Get
        End Property
        
        Public ReadOnly Property NumMod_IVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMod_IV
            End Get
        End Property
        
        Public ReadOnly Property GC17Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcGC17
            End Get
        End Property
        
        Public ReadOnly Property GC18_AbruzzoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcGC18_Abruzzo
            End Get
        End Property
        
        Public ReadOnly Property GC18_AlloggiSocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcGC18_AlloggiSoc
            End Get
        End Property
        
        Public ReadOnly Property GC18Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcGC18
            End Get
        End Property
        
        Public ReadOnly Property GC19Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcGC19
            End Get
        End Property
        
        Public ReadOnly Property GC21EccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcGC21Ecc
            End Get
        End Property
        
        Public ReadOnly Property GC21ImpVerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcGC21ImpVer
            End Get
        End Property
        
        Public ReadOnly Property GC21RiduzioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcGC21Riduzione
            End Get
        End Property
        
        Public ReadOnly Property GC21AccCedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcGC21AccCed
            End Get
        End Property
        
        Public ReadOnly Property GC21_NXSezIXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcGC21_NXSezIX
            End Get
        End Property
        
        Public ReadOnly Property GC21RecImpSosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcGC21RecImpSos
            End Get
        End Property
        
        Public ReadOnly Property GC21CreRecuperoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcGC21CreRecupero
            End Get
        End Property
        
        Public ReadOnly Property GC21TotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcGC21Tot
            End Get
        End Property
        
        Public ReadOnly Property RipGC22Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcRipGC22
            End Get
        End Property
        
        Public ReadOnly Property GC22AceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcGC22Ace
            End Get
        End Property
        
        Public ReadOnly Property GC22StartUpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcGC22StartUp
            End Get
        End Property
        
        Public ReadOnly Property GC22PlusDetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcGC22PlusDet
            End Get
        End Property
        
        Public ReadOnly Property TotImpCed_VColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotImpCed_V
            End Get
        End Property
        
        Public ReadOnly Property NumMod_VColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMod_V
            End Get
        End Property
        
        Public ReadOnly Property TotRedEst_VIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotRedEst_VI
            End Get
        End Property
        
        Public ReadOnly Property TotImpEst_VIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotImpEst_VI
            End Get
        End Property
        
        Public ReadOnly Property NumSez_VIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumSez_VI
            End Get
        End Property
        
        Public ReadOnly Property NumMod_VIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMod_VI
            End Get
        End Property
        
        Public ReadOnly Property TotNaz_VIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotNaz_VII
            End Get
        End Property
        
        Public ReadOnly Property TotEst_VIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotEst_VII
            End Get
        End Property
        
        Public ReadOnly Property NumSez_VIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumSez_VII
            End Get
        End Property
        
        Public ReadOnly Property NumMod_VIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMod_VII
            End Get
        End Property
        
        Public ReadOnly Property GC35c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcGC35c1
            End Get
        End Property
        
        Public ReadOnly Property GC35c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcGC35c2
            End Get
        End Property
        
        Public ReadOnly Property GC36c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcGC36c1
            End Get
        End Property
        
        Public ReadOnly Property GC36c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcGC36c2
            End Get
        End Property
        
        Public ReadOnly Property GC37CivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcGC37Civ
            End Get
        End Property
        
        Public ReadOnly Property GC37FisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcGC37Fis
            End Get
        End Property
        
        Public ReadOnly Property NumMod_IXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumMod_IX
            End Get
        End Property
        
        Public ReadOnly Property NumSez_VColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumSez_V
            End Get
        End Property
        
        Public ReadOnly Property TotSisma_IVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotSisma_IV
            End Get
        End Property
        
        Public ReadOnly Property GC15VocSociale_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcGC15VocSociale_Ires
            End Get
        End Property
        
        Public ReadOnly Property GC15Erog_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcGC15Erog_Ires
            End Get
        End Property
        
        Public ReadOnly Property GC17_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcGC17_Ires
            End Get
        End Property
        
        Public ReadOnly Property GC22Ace_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcGC22Ace_Ires
            End Get
        End Property
        
        Public ReadOnly Property GC22StartUp_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcGC22StartUp_Ires
            End Get
        End Property
        
        Public ReadOnly Property GC22PlusDet_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcGC22PlusDet_Ires
            End Get
        End Property
        
        Public ReadOnly Property RipEccedenzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRipEccedenza
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod01Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod01
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod02Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod02
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod03Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod03
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod05Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod05
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod06Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod06
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod09Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod09
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodVSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodVS
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodTSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodTS
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod17Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod17
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod20Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod20
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod24Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod24
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod28Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod28
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod34Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod34
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod38Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod38
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod41Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod41
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod42Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod42
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod43Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod43
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod44Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod44
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod45Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod45
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod48Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod48
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod49Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod49
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod50Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod50
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod51Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod51
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod53Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod53
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod54Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod54
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod55Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod55
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod57Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod57
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod58Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod58
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod59Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod59
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod60Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod60
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod62Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod62
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod63Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod63
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod69Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod69
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod70Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod70
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod71Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod71
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod72Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod72
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod73Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod73
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod74Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod74
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod75Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod75
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod77Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod77
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod78Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod78
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod80Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod80
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod81Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod81
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod85Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod85
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod86Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod86
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod87Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod87
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod88Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod88
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod89Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod89
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod90Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod90
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod93Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod93
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod94Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod94
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod96Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod96
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodA1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodA1
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodA2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodA2
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodA3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodA3
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodA4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodA4
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodA5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodA5
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodA6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodA6
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodA7Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodA7
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodA8Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodA8
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodA9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodA9
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodB1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodB1
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodB2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodB2
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodB3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodB3
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodB4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodB4
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodB9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodB9
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodC1
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodC2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodC2
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodC3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodC3
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodC4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodC4
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodC5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodC5
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodC6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodC6
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodC7Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodC7
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodC8Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodC8
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodC9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodC9
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodD1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodD1
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodD2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodD2
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodD3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodD3
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodD4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodD4
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodD5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodD5
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodD6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodD6
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodD7Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodD7
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodD8Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodD8
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodE1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodE1
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodE2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodE2
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodE3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodE3
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodE4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodE4
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodE5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodE5
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodE6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodE6
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodE7Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodE7
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodE8Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodE8
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodE9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodE9
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodF1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodF1
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodF2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodF2
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodF3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodF3
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodF4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodF4
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodF5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodF5
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodF6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodF6
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodF7Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodF7
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodF8Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodF8
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodF9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodF9
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodG1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodG1
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodG2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodG2
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodG3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodG3
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodG4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodG4
            End Get
        End Property
        
        Public ReadOnly Property Tot_U26_c1_Cod23Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_U26_c1_Cod23
            End Get
        End Property
        
        Public ReadOnly Property Tot_U26_c2_Cod23Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_U26_c2_Cod23
            End Get
        End Property
        
        Public ReadOnly Property Tot_U36_Int_Cod76Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_U36_Int_Cod76
            End Get
        End Property
        
        Public ReadOnly Property Tot_U36_Cap_Cod76Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_U36_Cap_Cod76
            End Get
        End Property
        
        Public ReadOnly Property Tot_U406_Cod99Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_U406_Cod99
            End Get
        End Property
        
        Public ReadOnly Property TotVeicEle_IVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotVeicEle_IV
            End Get
        End Property
        
        Public ReadOnly Property GC36c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcGC36c3
            End Get
        End Property
        
        Public ReadOnly Property TotElimBarr_IVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotElimBarr_IV
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod2HColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod2H
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod2LColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod2L
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod3HColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod3H
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_Cod3LColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_Cod3L
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodG5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodG5
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodG6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodG6
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodG8Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodG8
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodH1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodH1
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodH3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodH3
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodH4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodH4
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodH5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodH5
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodH8Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodH8
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodH9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodH9
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodI1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodI1
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodI2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodI2
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodI4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodI4
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodI5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodI5
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodI7Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodI7
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodI8Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodI8
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodI9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodI9
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodL1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodL1
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodL2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodL2
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodL3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodL3
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodL4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodL4
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodL5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodL5
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodL6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodL6
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodL7Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodL7
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodL8Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodL8
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodL9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodL9
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodM1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodM1
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodM2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodM2
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodM3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodM3
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodM4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodM4
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodM5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodM5
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodM8Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodM8
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodM9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodM9
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodN1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodN1
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodN2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodN2
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodN3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodN3
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodN4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodN4
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodN5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodN5
            End Get
        End Property
        
        Public ReadOnly Property Tot_S1_CodN6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTot_S1_CodN6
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
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_172Row
            Get
                Return CType(Me.Rows(index),_760_172Row)
            End Get
        End Property
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As _760_172DataTable = CType(MyBase.Clone,_760_172DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Public Function New_760_172Row() As _760_172Row
            Return CType(Me.NewRow,_760_172Row)
        End Function
        
        Public Sub Remove_760_172Row(ByVal row As _760_172Row)
            Me.Rows.Remove(row)
        End Sub
        
        Public Sub Add_760_172Row(ByVal row As _760_172Row)
            Me.Rows.Add(row)
        End Sub
    End Class
    
End Class
