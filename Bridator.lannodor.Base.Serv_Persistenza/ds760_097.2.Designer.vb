Option Strict Off
Option Explicit On

Partial Public Class ds760_097
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
	
    Partial Public Class _760_097DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property
        
        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property
        
        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property
        
        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property
        
        Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
            Get
                Return Me.dcChiavePadreDic
            End Get
        End Property
        
        Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
            Get
                Return Me.dcChiavePadreCustom
            End Get
        End Property
        
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property
        
        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                Return Me.dcChiaveMov
            End Get
        End Property
        
        Public ReadOnly Property TipoColumn() As DataColumn
            Get
                Return Me.dcTipo
            End Get
        End Property
        
        Public ReadOnly Property KeyDescrColumn() As DataColumn
            Get
                Return Me.dcKeyDescr
            End Get
        End Property
        
        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return Me.dcCalcolo
            End Get
        End Property
        
        Public ReadOnly Property U1DesColumn() As DataColumn
            Get
                Return Me.dcU1Des
            End Get
        End Property
        
        Public ReadOnly Property U2Column() As DataColumn
            Get
                Return Me.dcU2
            End Get
        End Property
        
        Public ReadOnly Property U3Column() As DataColumn
            Get
                Return Me.dcU3
            End Get
        End Property
        
        Public ReadOnly Property U5DiCuiColumn() As DataColumn
            Get
                Return Me.dcU5DiCui
            End Get
        End Property
        
        Public ReadOnly Property U5DiCui2Column() As DataColumn
            Get
                Return Me.dcU5DiCui2
            End Get
        End Property
        
        Public ReadOnly Property U5DiCuiB2Column() As DataColumn
            Get
                Return Me.dcU5DiCuiB2
            End Get
        End Property
        
        Public ReadOnly Property U5DiCuiC2Column() As DataColumn
            Get
                Return Me.dcU5DiCuiC2
            End Get
        End Property
        
        Public ReadOnly Property U5DiCuiD2Column() As DataColumn
            Get
                Return Me.dcU5DiCuiD2
            End Get
        End Property
        
        Public ReadOnly Property U5DiCuiE2Column() As DataColumn
            Get
                Return Me.dcU5DiCuiE2
            End Get
        End Property
        
        Public ReadOnly Property U5Column() As DataColumn
            Get
                Return Me.dcU5
            End Get
        End Property
        
        Public ReadOnly Property U6Column() As DataColumn
            Get
                Return Me.dcU6
            End Get
        End Property
        
        Public ReadOnly Property U7RitColumn() As DataColumn
            Get
                Return Me.dcU7Rit
            End Get
        End Property
        
        Public ReadOnly Property U7IvaPerAccColumn() As DataColumn
            Get
                Return Me.dcU7IvaPerAcc
            End Get
        End Property
        
        Public ReadOnly Property U7IvaSalColumn() As DataColumn
            Get
                Return Me.dcU7IvaSal
            End Get
        End Property
        
        Public ReadOnly Property U7IresAccColumn() As DataColumn
            Get
                Return Me.dcU7IresAcc
            End Get
        End Property
        
        Public ReadOnly Property U7IresSalColumn() As DataColumn
            Get
                Return Me.dcU7IresSal
            End Get
        End Property
        
        Public ReadOnly Property U7ImpSostColumn() As DataColumn
            Get
                Return Me.dcU7ImpSost
            End Get
        End Property
        
        Public ReadOnly Property U7IrapColumn() As DataColumn
            Get
                Return Me.dcU7Irap
            End Get
        End Property
        
        Public ReadOnly Property U8Column() As DataColumn
            Get
                Return Me.dcU8
            End Get
        End Property
        
        Public ReadOnly Property U9_1260RipColumn() As DataColumn
            Get
                Return Me.dcU9_1260Rip
            End Get
        End Property
        
        Public ReadOnly Property U9RipColumn() As DataColumn
            Get
                Return Me.dcU9Rip
            End Get
        End Property
        
        Public ReadOnly Property CreTrasfTNColumn() As DataColumn
            Get
                Return Me.dcCreTrasfTN
            End Get
        End Property
        
        Public ReadOnly Property CreTrasfGNGCColumn() As DataColumn
            Get
                Return Me.dcCreTrasfGNGC
            End Get
        End Property
        
        Public ReadOnly Property CreTrasfPNColumn() As DataColumn
            Get
                Return Me.dcCreTrasfPN
            End Get
        End Property
        
        Public ReadOnly Property U10Column() As DataColumn
            Get
                Return Me.dcU10
            End Get
        End Property
        
        Public ReadOnly Property U11Column() As DataColumn
            Get
                Return Me.dcU11
            End Get
        End Property
        
        Public ReadOnly Property U12Column() As DataColumn
            Get
                Return Me.dcU12
            End Get
        End Property
        
        Public ReadOnly Property U12daF24Column() As DataColumn
            Get
                Return Me.dcU12daF24
            End Get
        End Property
        
        Public ReadOnly Property U17DiCuic1Column() As DataColumn
            Get
                Return Me.dcU17DiCuic1
            End Get
        End Property
        
        Public ReadOnly Property U17DiCuic2Column() As DataColumn
            Get
                Return Me.dcU17DiCuic2
            End Get
        End Property
        
        Public ReadOnly Property U17DiCuic3Column() As DataColumn
            Get
                Return Me.dcU17DiCuic3
            End Get
        End Property
        
        Public ReadOnly Property U17DiCuic4Column() As DataColumn
            Get
                Return Me.dcU17DiCuic4
            End Get
        End Property
        
        Public ReadOnly Property U17DiCuic5Column() As DataColumn
            Get
                Return Me.dcU17DiCuic5
            End Get
        End Property
        
        Public ReadOnly Property U17DiCuic6Column() As DataColumn
            Get
                Return Me.dcU17DiCuic6
            End Get
        End Property
        
        Public ReadOnly Property U17DiCuic7Column() As DataColumn
            Get
                Return Me.dcU17DiCuic7
            End Get
        End Property
        
        Public ReadOnly Property U17DiCuic8Column() As DataColumn
            Get
                Return Me.dcU17DiCuic8
            End Get
        End Property
        
        Public ReadOnly Property U17DiCuic9Column() As DataColumn
            Get
                Return Me.dcU17DiCuic9
            End Get
        End Property
        
        Public ReadOnly Property U17DiCuic10Column() As DataColumn
            Get
                Return Me.dcU17DiCuic10
            End Get
        End Property
        
        Public ReadOnly Property U17DiCuic11Column() As DataColumn
            Get
                Return Me.dcU17DiCuic11
            End Get
        End Property
        
        Public ReadOnly Property S10_1_IntColumn() As DataColumn
            Get
                Return Me.dcS10_1_Int
            End Get
        End Property
        
        Public ReadOnly Property S10_1_CrRivIntColumn() As DataColumn
            Get
                Return Me.dcS10_1_CrRivInt
            End Get
        End Property
        
        Public ReadOnly Property S10_1_ResF24Column() As DataColumn
            Get
                Return Me.dcS10_1_ResF24
            End Get
        End Property
        
        Public ReadOnly Property S11DiCuiIresColumn() As DataColumn
            Get
                Return Me.dcS11DiCuiIres
            End Get
        End Property
        
        Public ReadOnly Property TrasfF24_1Column() As DataColumn
            Get
                Return Me.dcTrasfF24_1
            End Get
        End Property
        
        Public ReadOnly Property TrasfF24_2Column() As DataColumn
            Get
                Return Me.dcTrasfF24_2
            End Get
        End Property
        
        Public ReadOnly Property TrasfF24_3Column() As DataColumn
            Get
                Return Me.dcTrasfF24_3
            End Get
        End Property
        
        Public ReadOnly Property DiCuiRegIstColumn() As DataColumn
            Get
                Return Me.dcDiCuiRegIst
            End Get
        End Property
        
        Public ReadOnly Property DiCui2007AutColumn() As DataColumn
            Get
                Return Me.dcDiCui2007Aut
            End Get
        End Property
        
        Public ReadOnly Property DiCui2007IstColumn() As DataColumn
            Get
                Return Me.dcDiCui2007Ist
            End Get
        End Property
        
        Public ReadOnly Property ContrCO2_50Column() As DataColumn
            Get
                Return Me.dcContrCO2_50
            End Get
        End Property
        
        Public ReadOnly Property ContrCO2_95Column() As DataColumn
            Get
                Return Me.dcContrCO2_95
            End Get
        End Property
        
        Public ReadOnly Property ContrCO2_120Column() As DataColumn
            Get
                Return Me.dcContrCO2_120
            End Get
        End Property
        
        Public ReadOnly Property CreA9IColumn() As DataColumn
            Get
                Return Me.dcCreA9I
            End Get
        End Property
        
        Public ReadOnly Property CreA9IIColumn() As DataColumn
            Get
                Return Me.dcCreA9II
            End Get
        End Property
        
        Public ReadOnly Property CreA9IIIColumn() As DataColumn
            Get
                Return Me.dcCreA9III
            End Get
        End Property
        
        Public ReadOnly Property CreA3IColumn() As DataColumn
            Get
                Return Me.dcCreA3I
            End Get
        End Property
        
        Public ReadOnly Property CreA3IIColumn() As DataColumn
            Get
                Return Me.dcCreA3II
            End Get
        End Property
        
        Public ReadOnly Property CreA3IIIColumn() As DataColumn
            Get
                Return Me.dcCreA3III
            End Get
        End Property
        
        Public ReadOnly Property AnnoPersAltQuaColumn() As DataColumn
            Get
                Return Me.dcAnnoPersAltQua
            End Get
        End Property
        
        Public ReadOnly Property AnnoSosCosColumn() As DataColumn
            Get
                Return Me.dcAnnoSosCos
            End Get
        End Property
        
        Public ReadOnly Property TrasfF24_4Column() As DataColumn
            Get
                Return Me.dcTrasfF24_4
            End Get
        End Property
        
        Public ReadOnly Property AnnoPresIstColumn() As DataColumn
            Get
                Return Me.dcAnnoPresIst
            End Get
        End Property
        
        Public ReadOnly Property CreB4IColumn() As DataColumn
            Get
                Return Me.dcCreB4I
            End Get
        End Property
        
        Public ReadOnly Property CreB4IIColumn() As DataColumn
            Get
                Return Me.dcCreB4II
            End Get
        End Property
        
        Public ReadOnly Property CreB4IIIColumn() As DataColumn
            Get
                Return Me.dcCreB4III
            End Get
        End Property
        
        Public ReadOnly Property AnnoInvColumn() As DataColumn
            Get
                Return Me.dcAnnoInv
            End Get
        End Property
        
        Public ReadOnly Property CalCreA9IColumn() As DataColumn
            Get
                Return Me.dcCalCreA9I
            End Get
        End Property
        
        Public ReadOnly Property CalCreA9IIColumn() As DataColumn
            Get
                Return Me.dcCalCreA9II
            End Get
        End Property
        
        Public ReadOnly Property CalCreA9IIIColumn() As DataColumn
            Get
                Return Me.dcCalCreA9III
            End Get
        End Property
        
        Public ReadOnly Property CalCreA3IColumn() As DataColumn
            Get
                Return Me.dcCalCreA3I
            End Get
        End Property
        
        Public ReadOnly Property CalCreA3IIColumn() As DataColumn
            Get
                Return Me.dcCalCreA3II
            End Get
        End Property
        
        Public ReadOnly Property CalCreA3IIIColumn() As DataColumn
            Get
                Return Me.dcCalCreA3III
            End Get
        End Property
        
        Public ReadOnly Property AnnoCompC2Column() As DataColumn
            Get
                Return Me.dcAnnoCompC2
            End Get
        End Property
        
        Public ReadOnly Property U6PrecColumn() As DataColumn
            Get
                Return Me.dcU6Prec
            End Get
        End Property
        
        Public ReadOnly Property U7PrecColumn() As DataColumn
            Get
                Return Me.dcU7Prec
            End Get
        End Property
        
        Public ReadOnly Property U8PrecColumn() As DataColumn
            Get
                Return Me.dcU8Prec
            End Get
        End Property
        
        Public ReadOnly Property U9PrecColumn() As DataColumn
            Get
                Return Me.dcU9Prec
            End Get
        End Property
        
        Public ReadOnly Property U11PrecColumn() As DataColumn
            Get
                Return Me.dcU11Prec
            End Get
        End Property
        
        Public ReadOnly Property TotCreCorrA3Column() As DataColumn
            Get
                Return Me.dcTotCreCorrA3
            End Get
        End Property
        
        Public ReadOnly Property TotCrePrecColumn() As DataColumn
            Get
                Return Me.dcTotCrePrec
            End Get
        End Property
        
        Public ReadOnly Property TrasfF24_5Column() As DataColumn
            Get
                Return Me.dcTrasfF24_5
            End Get
        End Property
        
        Public ReadOnly Property IRataCColumn() As DataColumn
            Get
                Return Me.dcIRataC
            End Get
        End Property
        
        Public ReadOnly Property IIRataCColumn() As DataColumn
            Get
                Return Me.dcIIRataC
            End Get
        End Property
        
        Public ReadOnly Property IIIRataCColumn() As DataColumn
            Get
                Return Me.dcIIIRataC
            End Get
        End Property
        
        Public ReadOnly Property AnnoCColumn() As DataColumn
            Get
                Return Me.dcAnnoC
            End Get
        End Property
        
        Public ReadOnly Property TrasfF24_6Column() As DataColumn
            Get
                Return Me.dcTrasfF24_6
            End Get
        End Property
        
        Public ReadOnly Property D150EuroColumn() As DataColumn
            Get
                Return Me.dcD150Euro
            End Get
        End Property
        
        Public ReadOnly Property AnnoCosD1Column() As DataColumn
            Get
                Return Me.dcAnnoCosD1
            End Get
        End Property
        
        Public ReadOnly Property AnnoSpeC8Column() As DataColumn
            Get
                Return Me.dcAnnoSpeC8
            End Get
        End Property
        
        Public ReadOnly Property RettCreditoColumn() As DataColumn
            Get
                Return Me.dcRettCredito
            End Get
        End Property
        
        Public ReadOnly Property AnnoSosSpeColumn() As DataColumn
            Get
                Return Me.dcAnnoSosSpe
            End Get
        End Property
        
        Public ReadOnly Property TrasfF24_7Column() As DataColumn
            Get
                Return Me.dcTrasfF24_7
            End Get
        End Property
        
        Public ReadOnly Property AnnoInv62Column() As DataColumn
            Get
                Return Me.dcAnnoInv62
            End Get
        End Property
        
        Public ReadOnly Property AnnoRicCreImpE9Column() As DataColumn
            Get
                Return Me.dcAnnoRicCreImpE9
            End Get
        End Property
        
        Public ReadOnly Property AnnoRifCreD8Column() As DataColumn
            Get
                Return Me.dcAnnoRifCreD8
            End Get
        End Property
        
        Public ReadOnly Property CredCedIntBancDColumn() As DataColumn
            Get
                Return Me.dcCredCedIntBancD
            End Get
        End Property
        
        Public ReadOnly Property U12DiCuiArt1D3Column() As DataColumn
            Get
                Return Me.dcU12DiCuiArt1D3
            End Get
        End Property
        
        Public ReadOnly Property CredCedIntBancD3Column() As DataColumn
            Get
                Return Me.dcCredCedIntBancD3
            End Get
        End Property
        
        Public ReadOnly Property AnnoRifCreD3Column() As DataColumn
            Get
                Return Me.dcAnnoRifCreD3
            End Get
        End Property
        
        Public ReadOnly Property TotCreCorrDiCuiColumn() As DataColumn
            Get
                Return Me.dcTotCreCorrDiCui
            End Get
        End Property
        
        Public ReadOnly Property CredAnnCorr1Column() As DataColumn
            Get
                Return Me.dcCredAnnCorr1
            End Get
        End Property
        
        Public ReadOnly Property CredAnnCorr2Column() As DataColumn
            Get
                Return Me.dcCredAnnCorr2
            End Get
        End Property
        
        Public ReadOnly Property CredAnnCorr3Column() As DataColumn
            Get
                Return Me.dcCredAnnCorr3
            End Get
        End Property
        
        Public ReadOnly Property AnnoErogLibColumn() As DataColumn
            Get
                Return Me.dcAnnoErogLib
            End Get
        End Property
        
        Public ReadOnly Property PerIniUtCredColumn() As DataColumn
            Get
                Return Me.dcPerIniUtCred
            End Get
        End Property
        
        Public ReadOnly Property AnnoConcE4Column() As DataColumn
            Get
                Return Me.dcAnnoConcE4
            End Get
        End Property
        
        Public ReadOnly Property AnnoRicF1Column() As DataColumn
            Get
                Return Me.dcAnnoRicF1
            End Get
        End Property
        
        Public ReadOnly Property NoTrasfF24A3Column() As DataColumn
            Get
                Return Me.dcNoTrasfF24A3
            End Get
        End Property
        
        Public ReadOnly Property NoTrasfF24A9Column() As DataColumn
            Get
                Return Me.dcNoTrasfF24A9
            End Get
        End Property
        
        Public ReadOnly Property TrasfF24_8Column() As DataColumn
            Get
                Return Me.dcTrasfF24_8
            End Get
        End Property
        
        Public ReadOnly Property NoTrasfF24A4Column() As DataColumn
            Get
                Return Me.dcNoTrasfF24A4
            End Get
        End Property
        
        Public ReadOnly Property AnnoCosE3Column() As DataColumn
            Get
                Return Me.dcAnnoCosE3
            End Get
        End Property
        
        Public ReadOnly Property AnnoCosE5Column() As DataColumn
            Get
                Return Me.dcAnnoCosE5
            End Get
        End Property
        
        Public ReadOnly Property AnnoConcG6Column() As DataColumn
            Get
                Return Me.dcAnnoConcG6
            End Get
        End Property
        
        Public ReadOnly Property AnnoConcG1Column() As DataColumn
            Get
                Return Me.dcAnnoConcG1
            End Get
        End Property
        
        Public ReadOnly Property AnnoDelibF8Column() As DataColumn
            Get
                Return Me.dcAnnoDelibF8
            End Get
        End Property
        
        Public ReadOnly Property AnnoImbG7Column() As DataColumn
            Get
                Return Me.dcAnnoImbG7
            End Get
        End Property
        
        Public ReadOnly Property RataIH4Column() As DataColumn
            Get
                Return Me.dcRataIH4
            End Get
        End Property
        
        Public ReadOnly Property RataIIH4Column() As DataColumn
            Get
                Return Me.dcRataIIH4
            End Get
        End Property
        
        Public ReadOnly Property RataIIIH4Column() As DataColumn
            Get
                Return Me.dcRataIIIH4
            End Get
        End Property
        
        Public ReadOnly Property RataIVH4Column() As DataColumn
            Get
                Return Me.dcRataIVH4
            End Get
        End Property
        
        Public ReadOnly Property RataVH4Column() As DataColumn
            Get
                Return Me.dcRataVH4
            End Get
        End Property
        
        Public ReadOnly Property U9DiCuiH8H9Column() As DataColumn
            Get
                Return Me.dcU9DiCuiH8H9
            End Get
        End Property
        
        Public ReadOnly Property U9_1260Column() As DataColumn
            Get
                Return Me.dcU9_1260
            End Get
        End Property
        
        Public ReadOnly Property U9Column() As DataColumn
            Get
                Return Me.dcU9
            End Get
        End Property
        
        Public ReadOnly Property TrasfF24_9Column() As DataColumn
            Get
                Return Me.dcTrasfF24_9
            End Get
        End Property
        
        Public ReadOnly Property AnnoH4Column() As DataColumn
            Get
                Return Me.dcAnnoH4
            End Get
        End Property
        
        Public ReadOnly Property Anno3HColumn() As DataColumn
            Get
                Return Me.dcAnno3H
            End Get
        End Property
        
        Public ReadOnly Property RataI3HColumn() As DataColumn
            Get
                Return Me.dcRataI3H
            End Get
        End Property
        
        Public ReadOnly Property RataII3HColumn() As DataColumn
            Get
                Return Me.dcRataII3H
            End Get
        End Property
        
        Public ReadOnly Property RataIII3HColumn() As DataColumn
            Get
                Return Me.dcRataIII3H
            End Get
        End Property
        
        Public ReadOnly Property RataIV3HColumn() As DataColumn
            Get
                Return Me.dcRataIV3H
            End Get
        End Property
        
        Public ReadOnly Property RataV3HColumn() As DataColumn
            Get
                Return Me.dcRataV3H
            End Get
        End Property
        
        Public ReadOnly Property AnnoH8Column() As DataColumn
            Get
                Return Me.dcAnnoH8
            End Get
        End Property
        
        Public ReadOnly Property DiCuiCredH8Column() As DataColumn
            Get
                Return Me.dcDiCuiCredH8
            End Get
        End Property
        
        Public ReadOnly Property DiCuiCredH9Column() As DataColumn
            Get
                Return Me.dcDiCuiCredH9
            End Get
        End Property
        
        Public ReadOnly Property AnnoI1Column() As DataColumn
            Get
                Return Me.dcAnnoI1
            End Get
        End Property
        
        Public ReadOnly Property DiCuiCredI1Column() As DataColumn
            Get
                Return Me.dcDiCuiCredI1
            End Get
        End Property
        
        Public ReadOnly Property DiCuiCredI6Column() As DataColumn
            Get
                Return Me.dcDiCuiCredI6
            End Get
        End Property
        
        Public ReadOnly Property DiCuiCredI7Column() As DataColumn
            Get
                Return Me.dcDiCuiCredI7
            End Get
        End Property
        
        Public ReadOnly Property AnnoI8Column() As DataColumn
            Get
                Return Me.dcAnnoI8
            End Get
        End Property
        
        Public ReadOnly Property DiCuiCredMezzL1Column() As DataColumn
            Get
                Return Me.dcDiCuiCredMezzL1
            End Get
        End Property
        
        Public ReadOnly Property RataIMezzL1Column() As DataColumn
            Get
                Return Me.dcRataIMezzL1
            End Get
        End Property
        
        Public ReadOnly Property RataIIMezzL1Column() As DataColumn
            Get
                Return Me.dcRataIIMezzL1
            End Get
        End Property
        
        Public ReadOnly Property RataIIIMezzL1Column() As DataColumn
            Get
                Return Me.dcRataIIIMezzL1
            End Get
        End Property
        
        Public ReadOnly Property DiCuiCredSismaL1Column() As DataColumn
            Get
                Return Me.dcDiCuiCredSismaL1
            End Get
        End Property
        
        Public ReadOnly Property RataISismaL1Column() As DataColumn
            Get
                Return Me.dcRataISismaL1
            End Get
        End Property
        
        Public ReadOnly Property RataIISismaL1Column() As DataColumn
            Get
                Return Me.dcRataIISismaL1
            End Get
        End Property
        
        Public ReadOnly Property RataIIISismaL1Column() As DataColumn
            Get
                Return Me.dcRataIIISismaL1
            End Get
        End Property
        
        Public ReadOnly Property CredInvetTecnL1Column() As DataColumn
            Get
                Return Me.dcCredInvetTecnL1
            End Get
        End Property
        
        Public ReadOnly Property RataITecnL1Column() As DataColumn
            Get
                Return Me.dcRataITecnL1
            End Get
        End Property
        
        Public ReadOnly Property RataIITecnL1Column() As DataColumn
            Get
                Return Me.dcRataIITecnL1
            End Get
        End Property
        
        Public ReadOnly Property RataIIITecnL1Column() As DataColumn
            Get
                Return Me.dcRataIIITecnL1
            End Get
        End Property
        
        Public ReadOnly Property AnnoL1Column() As DataColumn
            Get
                Return Me.dcAnnoL1
            End Get
        End Property
        
        Public ReadOnly Property NumRateL3Column() As DataColumn
            Get
                Return Me.dcNumRateL3
            End Get
        End Property
        
        Public ReadOnly Property RataIL3Column() As DataColumn
            Get
                Return Me.dcRataIL3
            End Get
        End Property
        
        Public ReadOnly Property RataIIL3Column() As DataColumn
            Get
                Return Me.dcRataIIL3
            End Get
        End Property
        
        Public ReadOnly Property RataIIIL3Column() As DataColumn
            Get
                Return Me.dcRataIIIL3
            End Get
        End Property
        
        Public ReadOnly Property AnnoL3Column() As DataColumn
            Get
                Return Me.dcAnnoL3
            End Get
        End Property
        
        Public ReadOnly Property NoTrasfF24H8Column() As DataColumn
            Get
                Return Me.dcNoTrasfF24H8
            End Get
        End Property
        
        Public ReadOnly Property NoTrasfF24H9Column() As DataColumn
            Get
                Return Me.dcNoTrasfF24H9
            End Get
        End Property
        
        Public ReadOnly Property NoTrasfF2481Column() As DataColumn
            Get
                Return Me.dcNoTrasfF2481
            End Get
        End Property
        
        Public ReadOnly Property NoTrasfF24H4Column() As DataColumn
            Get
                Return Me.dcNoTrasfF24H4
            End Get
        End Property
        
        Public ReadOnly Property AnnoSosSpeF9Column() As DataColumn
            Get
                Return Me.dcAnnoSosSpeF9
            End Get
        End Property
        
        Public ReadOnly Property NoTrasfF24H3Column() As DataColumn
            Get
                Return Me.dcNoTrasfF24H3
            End Get
        End Property
        
        Public ReadOnly Property CalU5Column() As DataColumn
            Get
                Return Me.dcCalU5
            End Get
        End Property
        
        Public ReadOnly Property DataInvI3Column() As DataColumn
            Get
                Return Me.dcDataInvI3
            End Get
        End Property
        
        Public ReadOnly Property NoTrasfF24F9Column() As DataColumn
            Get
                Return Me.dcNoTrasfF24F9
            End Get
        End Property
        
        Public ReadOnly Property NoTrasfF24C4Column() As DataColumn
            Get
                Return Me.dcNoTrasfF24C4
            End Get
        End Property
        
        Public ReadOnly Property FlagRataIH4Column() As DataColumn
            Get
                Return Me.dcFlagRataIH4
            End Get
        End Property
        
        Public ReadOnly Property FlagRataIIH4Column() As DataColumn
            Get
                Return Me.dcFlagRataIIH4
            End Get
        End Property
        
        Public ReadOnly Property FlagRataIIIH4Column() As DataColumn
            Get
                Return Me.dcFlagRataIIIH4
            End Get
        End Property
        
        Public ReadOnly Property FlagRataIVH4Column() As DataColumn
            Get
                Return Me.dcFlagRataIVH4
            End Get
        End Property
        
        Public ReadOnly Property FlagRataVH4Column() As DataColumn
            Get
                Return Me.dcFlagRataVH4
            End Get
        End Property
        
        Public ReadOnly Property TotCreCorrH4Column() As DataColumn
            Get
                Return Me.dcTotCreCorrH4
            End Get
        End Property
        
        Public ReadOnly Property FlagRataIL3Column() As DataColumn
            Get
                Return Me.dcFlagRataIL3
            End Get
        End Property
        
        Public ReadOnly Property FlagRataIIL3Column() As DataColumn
            Get
                Return Me.dcFlagRataIIL3
            End Get
        End Property
        
        Public ReadOnly Property FlagRataIIIL3Column() As DataColumn
            Get
                Return Me.dcFlagRataIIIL3
            End Get
        End Property
        
        Public ReadOnly Property TotCreCorrL3Column() As DataColumn
            Get
                Return Me.dcTotCreCorrL3
            End Get
        End Property
        
        Public ReadOnly Property FlagRataI3HColumn() As DataColumn
            Get
                Return Me.dcFlagRataI3H
            End Get
        End Property
        
        Public ReadOnly Property FlagRataII3HColumn() As DataColumn
            Get
                Return Me.dcFlagRataII3H
            End Get
        End Property
        
        Public ReadOnly Property FlagRataIII3HColumn() As DataColumn
            Get
                Return Me.dcFlagRataIII3H
            End Get
        End Property
        
        Public ReadOnly Property TotCreCorr3HColumn() As DataColumn
            Get
                Return Me.dcTotCreCorr3H
            End Get
        End Property
        
        Public ReadOnly Property NoTrasfF243HColumn() As DataColumn
            Get
                Return Me.dcNoTrasfF243H
            End Get
        End Property
        
        Public ReadOnly Property NoTrasfF24L3Column() As DataColumn
            Get
                Return Me.dcNoTrasfF24L3
            End Get
        End Property
        
        Public ReadOnly Property U12NoF24Column() As DataColumn
            Get
                Return Me.dcU12NoF24
            End Get
        End Property
        
        Public ReadOnly Property TrasfF24_10Column() As DataColumn
            Get
                Return Me.dcTrasfF24_10
            End Get
        End Property
        
        Public ReadOnly Property AnnoG2Column() As DataColumn
            Get
                Return Me.dcAnnoG2
            End Get
        End Property
        
        Public ReadOnly Property AnnoG3Column() As DataColumn
            Get
                Return Me.dcAnnoG3
            End Get
        End Property
        
        Public ReadOnly Property DiCuiCredG6Column() As DataColumn
            Get
                Return Me.dcDiCuiCredG6
            End Get
        End Property
        
        Public ReadOnly Property AnnoVendG6Column() As DataColumn
            Get
                Return Me.dcAnnoVendG6
            End Get
        End Property
        
        Public ReadOnly Property AnnoI2Column() As DataColumn
            Get
                Return Me.dcAnnoI2
            End Get
        End Property
        
        Public ReadOnly Property DatPresDichI2Column() As DataColumn
            Get
                Return Me.dcDatPresDichI2
            End Get
        End Property
        
        Public ReadOnly Property AnnoI5Column() As DataColumn
            Get
                Return Me.dcAnnoI5
            End Get
        End Property
        
        Public ReadOnly Property NoTrasfF24I9Column() As DataColumn
            Get
                Return Me.dcNoTrasfF24I9
            End Get
        End Property
        
        Public ReadOnly Property AnnoI9Column() As DataColumn
            Get
                Return Me.dcAnnoI9
            End Get
        End Property
        
        Public ReadOnly Property CredSpettL3Column() As DataColumn
            Get
                Return Me.dcCredSpettL3
            End Get
        End Property
        
        Public ReadOnly Property AnnoL8Column() As DataColumn
            Get
                Return Me.dcAnnoL8
            End Get
        End Property
        
        Public ReadOnly Property CredCedM2Column() As DataColumn
            Get
                Return Me.dcCredCedM2
            End Get
        End Property
        
        Public ReadOnly Property AnnoM2Column() As DataColumn
            Get
                Return Me.dcAnnoM2
            End Get
        End Property
        
        Public ReadOnly Property AnnoM4Column() As DataColumn
            Get
                Return Me.dcAnnoM4
            End Get
        End Property
        
        Public ReadOnly Property AnnoM5Column() As DataColumn
            Get
                Return Me.dcAnnoM5
            End Get
        End Property
        
        Public ReadOnly Property RataIM5Column() As DataColumn
            Get
                Return Me.dcRataIM5
            End Get
        End Property
        
        Public ReadOnly Property RataIIM5Column() As DataColumn
            Get
                Return Me.dcRataIIM5
            End Get
        End Property
        
        Public ReadOnly Property RataIIIM5Column() As DataColumn
            Get
                Return Me.dcRataIIIM5
            End Get
        End Property
        
        Public ReadOnly Property AnnoM9Column() As DataColumn
            Get
                Return Me.dcAnnoM9
            End Get
        End Property
        
        Public ReadOnly Property AnnoN1Column() As DataColumn
            Get
                Return Me.dcAnnoN1
            End Get
        End Property
        
        Public ReadOnly Property AnnoPrecL3Column() As DataColumn
            Get
                Return Me.dcAnnoPrecL3
            End Get
        End Property
        
        Public ReadOnly Property NumRate3LColumn() As DataColumn
            Get
                Return Me.dcNumRate3L
            End Get
        End Property
        
        Public ReadOnly Property RataI3LColumn() As DataColumn
            Get
                Return Me.dcRataI3L
            End Get
        End Property
        
        Public ReadOnly Property RataII3LColumn() As DataColumn
            Get
                Return Me.dcRataII3L
            End Get
        End Property
        
        Public ReadOnly Property RataIII3LColumn() As DataColumn
            Get
                Return Me.dcRataIII3L
            End Get
        End Property
        
        Public ReadOnly Property Anno3LColumn() As DataColumn
            Get
                Return Me.dcAnno3L
            End Get
        End Property
        
        Public ReadOnly Property NoTrasfF243LColumn() As DataColumn
            Get
                Return Me.dcNoTrasfF243L
            End Get
        End Property
        
        Public ReadOnly Property FlagRataI3LColumn() As DataColumn
            Get
                Return Me.dcFlagRataI3L
            End Get
        End Property
        
        Public ReadOnly Property FlagRataII3LColumn() As DataColumn
            Get
                Return Me.dcFlagRataII3L
            End Get
        End Property
        
        Public ReadOnly Property FlagRataIII3LColumn() As DataColumn
            Get
                Return Me.dcFlagRataIII3L
            End Get
        End Property
        
        Public ReadOnly Property TotCreCorr3LColumn() As DataColumn
            Get
                Return Me.dcTotCreCorr3L
            End Get
        End Property
        
        Public ReadOnly Property FlagRataITecnL1Column() As DataColumn
            Get
                Return Me.dcFlagRataITecnL1
            End Get
        End Property
        
        Public ReadOnly Property FlagRataIITecnL1Column() As DataColumn
            Get
                Return Me.dcFlagRataIITecnL1
            End Get
        End Property
        
        Public ReadOnly Property FlagRataIIITecnL1Column() As DataColumn
            Get
                Return Me.dcFlagRataIIITecnL1
            End Get
        End Property
        
        Public ReadOnly Property AnnoH3Column() As DataColumn
            Get
                Return Me.dcAnnoH3
            End Get
        End Property
        
        Public ReadOnly Property CreGenH3Column() As DataColumn
            Get
                Return Me.dcCreGenH3
            End Get
        End Property
        
        Public ReadOnly Property CreFebH3Column() As DataColumn
            Get
                Return Me.dcCreFebH3
            End Get
        End Property
        
        Public ReadOnly Property CreMarH3Column() As DataColumn
            Get
                Return Me.dcCreMarH3
            End Get
        End Property
        
        Public ReadOnly Property CreAprH3Column() As DataColumn
            Get
                Return Me.dcCreAprH3
            End Get
        End Property
        
        Public ReadOnly Property CreMagH3Column() As DataColumn
            Get
                Return Me.dcCreMagH3
            End Get
        End Property
        
        Public ReadOnly Property CreGiuH3Column() As DataColumn
            Get
                Return Me.dcCreGiuH3
            End Get
        End Property
        
        Public ReadOnly Property CreLugH3Column() As DataColumn
            Get
                Return Me.dcCreLugH3
            End Get
        End Property
        
        Public ReadOnly Property CreAgoH3Column() As DataColumn
            Get
                Return Me.dcCreAgoH3
            End Get
        End Property
        
        Public ReadOnly Property CreSetH3Column() As DataColumn
            Get
                Return Me.dcCreSetH3
            End Get
        End Property
        
        Public ReadOnly Property CreOttH3Column() As DataColumn
            Get
                Return Me.dcCreOttH3
            End Get
        End Property
        
        Public ReadOnly Property CreNovH3Column() As DataColumn
            Get
                Return Me.dcCreNovH3
            End Get
        End Property
        
        Public ReadOnly Property CreDicH3Column() As DataColumn
            Get
                Return Me.dcCreDicH3
            End Get
        End Property
        
        Public ReadOnly Property ImpDaPDSColumn() As DataColumn
            Get
                Return Me.dcImpDaPDS
            End Get
        End Property
        
        Public ReadOnly Property NoTrasfF24I2Column() As DataColumn
            Get
                Return Me.dcNoTrasfF24I2
            End Get
        End Property
        
        Public ReadOnly Property AnnoN4Column() As DataColumn
            Get
                Return Me.dcAnnoN4
            End Get
        End Property
        
        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property
        
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property
        
        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property
        
        Public ReadOnly Property U12VarCredSezIVColumn() As DataColumn
            Get
                Return Me.dcU12VarCredSezIV
            End Get
        End Property
        
        Public ReadOnly Property TrasfF24_11Column() As DataColumn
            Get
                Return Me.dcTrasfF24_11
            End Get
        End Property
        
        Public ReadOnly Property AnnoL7Column() As DataColumn
            Get
                Return Me.dcAnnoL7
            End Get
        End Property
        
        Public ReadOnly Property AnnoL6Column() As DataColumn
            Get
                Return Me.dcAnnoL6
            End Get
        End Property
        
        Public ReadOnly Property AnnoS1Column() As DataColumn
            Get
                Return Me.dcAnnoS1
            End Get
        End Property
        
        Public ReadOnly Property AnnoP1Column() As DataColumn
            Get
                Return Me.dcAnnoP1
            End Get
        End Property
        
        Public ReadOnly Property AnnoP8Column() As DataColumn
            Get
                Return Me.dcAnnoP8
            End Get
        End Property
        
        Public ReadOnly Property CreP8IColumn() As DataColumn
            Get
                Return Me.dcCreP8I
            End Get
        End Property
        
        Public ReadOnly Property CreP8IIColumn() As DataColumn
            Get
                Return Me.dcCreP8II
            End Get
        End Property
        
        Public ReadOnly Property CreP8IIIColumn() As DataColumn
            Get
                Return Me.dcCreP8III
            End Get
        End Property
        
        Public ReadOnly Property AnnoM8Column() As DataColumn
            Get
                Return Me.dcAnnoM8
            End Get
        End Property
        
        Public ReadOnly Property CredCedN2Column() As DataColumn
            Get
                Return Me.dcCredCedN2
            End Get
        End Property
        
        Public ReadOnly Property AnnoP3Column() As DataColumn
            Get
                Return Me.dcAnnoP3
            End Get
        End Property
        
        Public ReadOnly Property CredCedP3Column() As DataColumn
            Get
                Return Me.dcCredCedP3
            End Get
        End Property
        
        Public ReadOnly Property AnnoN2Column() As DataColumn
            Get
                Return Me.dcAnnoN2
            End Get
        End Property
        
        Public ReadOnly Property CredCedN3Column() As DataColumn
            Get
                Return Me.dcCredCedN3
            End Get
        End Property
        
        Public ReadOnly Property AnnoP7Column() As DataColumn
            Get
                Return Me.dcAnnoP7
            End Get
        End Property
        
        Public ReadOnly Property CredCedP7Column() As DataColumn
            Get
                Return Me.dcCredCedP7
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_097Row
            Get
                Return CType(Me.Rows(index),_760_097Row)
            End Get
        End Property
        
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As _760_097DataTable = CType(MyBase.Clone,_760_097DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Public Function New_760_097Row() As _760_097Row
            Return CType(Me.NewRow,_760_097Row)
        End Function
        
        Public Sub Remove_760_097Row(ByVal row As _760_097Row)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
