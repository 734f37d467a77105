Partial Public Class ds760_Obbligatori
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class _760_032DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Global.System.Collections.IEnumerable
        
        Public ReadOnly Property ImpSos22_Q09_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos22_Q09_5
            End Get
        End Property
        
        Public ReadOnly Property ImpSos22_Q14_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos22_Q14_3
            End Get
        End Property
        
        Public ReadOnly Property ImpSos22_Q14_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos22_Q14_4
            End Get
        End Property
        
        Public ReadOnly Property ImpSos22_Q14_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos22_Q14_5
            End Get
        End Property
        
        Public ReadOnly Property ImpSos22_Q19_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos22_Q19_3
            End Get
        End Property
        
        Public ReadOnly Property ImpSos22_Q19_3IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos22_Q19_3Ires
            End Get
        End Property
        
        Public ReadOnly Property ImpSos22_Q24_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos22_Q24_3
            End Get
        End Property
        
        Public ReadOnly Property ImpSos22_Q52_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos22_Q52_3
            End Get
        End Property
        
        Public ReadOnly Property ImpSos22_Q58_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos22_Q58_2
            End Get
        End Property
        
        Public ReadOnly Property ImpSos22_Q60_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos22_Q60_2
            End Get
        End Property
        
        Public ReadOnly Property ImpSos22_Q61_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos22_Q61_2
            End Get
        End Property
        
        Public ReadOnly Property ImpSos22_Q92Sup_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos22_Q92Sup_3
            End Get
        End Property
        
        Public ReadOnly Property ImpSos22_Q92Sup_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos22_Q92Sup_4
            End Get
        End Property
        
        Public ReadOnly Property ImpSos22_Q92Sup_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos22_Q92Sup_5
            End Get
        End Property
        
        Public ReadOnly Property ImpSos22_Q92Sup_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos22_Q92Sup_6
            End Get
        End Property
        
        Public ReadOnly Property ImpSos22_Q93Sup_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos22_Q93Sup_3
            End Get
        End Property
        
        Public ReadOnly Property ImpSos22_Q93Sup_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos22_Q93Sup_4
            End Get
        End Property
        
        Public ReadOnly Property ImpSos22_Q93Sup_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos22_Q93Sup_5
            End Get
        End Property
        
        Public ReadOnly Property ImpSos22_Q93Sup_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos22_Q93Sup_6
            End Get
        End Property
        
        Public ReadOnly Property Q110IIIRata_22Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ110IIIRata_22
            End Get
        End Property
        
        Public ReadOnly Property Q110IVRata_22Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ110IVRata_22
            End Get
        End Property
        
        Public ReadOnly Property Q110VRata_22Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ110VRata_22
            End Get
        End Property
        
        Public ReadOnly Property Q110VIRata_22Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ110VIRata_22
            End Get
        End Property
        
        Public ReadOnly Property ImpSos22_MIII_2_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos22_MIII_2_2
            End Get
        End Property
        
        Public ReadOnly Property TR3IIIRataTot_22Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR3IIIRataTot_22
            End Get
        End Property
        
        Public ReadOnly Property TR3IVRataTot_22Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR3IVRataTot_22
            End Get
        End Property
        
        Public ReadOnly Property TR3VRataTot_22Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR3VRataTot_22
            End Get
        End Property
        
        Public ReadOnly Property TR3IIIRataTot_Com_22Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR3IIIRataTot_Com_22
            End Get
        End Property
        
        Public ReadOnly Property TR3IVRataTot_Com_22Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR3IVRataTot_Com_22
            End Get
        End Property
        
        Public ReadOnly Property TR3VRataTot_Com_22Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR3VRataTot_Com_22
            End Get
        End Property
        
        Public ReadOnly Property TR3IIIRataTot_InF_22Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR3IIIRataTot_InF_22
            End Get
        End Property
        
        Public ReadOnly Property TR3IVRataTot_InF_22Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR3IVRataTot_InF_22
            End Get
        End Property
        
        Public ReadOnly Property TR3VRataTot_InF_22Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR3VRataTot_InF_22
            End Get
        End Property
        
        Public ReadOnly Property TR3IIIRataTot_SoF_22Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR3IIIRataTot_SoF_22
            End Get
        End Property
        
        Public ReadOnly Property TR3IVRataTot_SoF_22Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR3IVRataTot_SoF_22
            End Get
        End Property
        
        Public ReadOnly Property TR3VRataTot_SoF_22Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR3VRataTot_SoF_22
            End Get
        End Property
        
        Public ReadOnly Property TR3IIIRataTot_Add_22Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR3IIIRataTot_Add_22
            End Get
        End Property
        
        Public ReadOnly Property TR3IVRataTot_Add_22Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR3IVRataTot_Add_22
            End Get
        End Property
        
        Public ReadOnly Property TR3VRataTot_Add_22Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR3VRataTot_Add_22
            End Get
        End Property
        
        Public ReadOnly Property TotIIRata_22_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotIIRata_22_2
            End Get
        End Property
        
        Public ReadOnly Property ImpSos23_Q09_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos23_Q09_2
            End Get
        End Property
        
        Public ReadOnly Property ImpSos23_Q09_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos23_Q09_3
            End Get
        End Property
        
        Public ReadOnly Property ImpSos23_Q09_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos23_Q09_4
            End Get
        End Property
        
        Public ReadOnly Property ImpSos23_Q09_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos23_Q09_5
            End Get
        End Property
        
        Public ReadOnly Property ImpSos23_Q14_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos23_Q14_2
            End Get
        End Property
        
        Public ReadOnly Property ImpSos23_Q14_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos23_Q14_3
            End Get
        End Property
        
        Public ReadOnly Property ImpSos23_Q14_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos23_Q14_4
            End Get
        End Property
        
        Public ReadOnly Property ImpSos23_Q14_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos23_Q14_5
            End Get
        End Property
        
        Public ReadOnly Property ImpSos23_Q19_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos23_Q19_2
            End Get
        End Property
        
        Public ReadOnly Property ImpSos23_Q19_2IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos23_Q19_2Ires
            End Get
        End Property
        
        Public ReadOnly Property ImpSos23_Q19_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos23_Q19_3
            End Get
        End Property
        
        Public ReadOnly Property ImpSos23_Q19_3IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos23_Q19_3Ires
            End Get
        End Property
        
        Public ReadOnly Property ImpSos23_Q24_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos23_Q24_2
            End Get
        End Property
        
        Public ReadOnly Property ImpSos23_Q24_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos23_Q24_3
            End Get
        End Property
        
        Public ReadOnly Property ImpSos23_Q52_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos23_Q52_2
            End Get
        End Property
        
        Public ReadOnly Property ImpSos23_Q52_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos23_Q52_3
            End Get
        End Property
        
        Public ReadOnly Property ImpSos23_Q58_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos23_Q58_2
            End Get
        End Property
        
        Public ReadOnly Property ImpSos23_Q58_2_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos23_Q58_2_2
            End Get
        End Property
        
        Public ReadOnly Property ImpSos23_Q58_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos23_Q58_3
            End Get
        End Property
        
        Public ReadOnly Property ImpSos23_Q60_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos23_Q60_2
            End Get
        End Property
        
        Public ReadOnly Property ImpSos23_Q60_2_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos23_Q60_2_2
            End Get
        End Property
        
        Public ReadOnly Property ImpSos23_Q60_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos23_Q60_3
            End Get
        End Property
        
        Public ReadOnly Property ImpSos23_Q92Sup_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos23_Q92Sup_2
            End Get
        End Property
        
        Public ReadOnly Property ImpSos23_Q92Sup_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos23_Q92Sup_3
            End Get
        End Property
        
        Public ReadOnly Property ImpSos23_Q92Sup_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos23_Q92Sup_4
            End Get
        End Property
        
        Public ReadOnly Property ImpSos23_Q92Sup_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos23_Q92Sup_5
            End Get
        End Property
        
        Public ReadOnly Property ImpSos23_Q92Sup_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos23_Q92Sup_6
            End Get
        End Property
        
        Public ReadOnly Property ImpSos23_Q93Sup_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos23_Q93Sup_2
            End Get
        End Property
        
        Public ReadOnly Property ImpSos23_Q93Sup_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos23_Q93Sup_3
            End Get
        End Property
        
        Public ReadOnly Property ImpSos23_Q93Sup_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos23_Q93Sup_4
            End Get
        End Property
        
        Public ReadOnly Property ImpSos23_Q93Sup_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos23_Q93Sup_5
            End Get
        End Property
        
        Public ReadOnly Property ImpSos23_Q93Sup_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos23_Q93Sup_6
            End Get
        End Property
        
        Public ReadOnly Property ImpSos23_MIII_2_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos23_MIII_2_2
            End Get
        End Property
        
        Public ReadOnly Property ImpSos23_MIII_2_2_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos23_MIII_2_2_2
            End Get
        End Property
        
        Public ReadOnly Property ImpSos23_MIII_3_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos23_MIII_3_2
            End Get
        End Property
        
        Public ReadOnly Property TR3IIRataTot_23Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR3IIRataTot_23
            End Get
        End Property
        
        Public ReadOnly Property TR3IIIRataTot_23Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR3IIIRataTot_23
            End Get
        End Property
        
        Public ReadOnly Property TR3IVRataTot_23Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR3IVRataTot_23
            End Get
        End Property
        
        Public ReadOnly Property TR3VRataTot_23Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR3VRataTot_23
            End Get
        End Property
        
        Public ReadOnly Property TR3IIRataTot_Com_23Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR3IIRataTot_Com_23
            End Get
        End Property
        
        Public ReadOnly Property TR3IIIRataTot_Com_23Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR3IIIRataTot_Com_23
            End Get
        End Property
        
        Public ReadOnly Property TR3IVRataTot_Com_23Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR3IVRataTot_Com_23
            End Get
        End Property
        
        Public ReadOnly Property TR3VRataTot_Com_23Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR3VRataTot_Com_23
            End Get
        End Property
        
        Public ReadOnly Property TR3IIRataTot_InF_23Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR3IIRataTot_InF_23
            End Get
        End Property
        
        Public ReadOnly Property TR3IIIRataTot_InF_23Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR3IIIRataTot_InF_23
            End Get
        End Property
        
        Public ReadOnly Property TR3IVRataTot_InF_23Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR3IVRataTot_InF_23
            End Get
        End Property
        
        Public ReadOnly Property TR3VRataTot_InF_23Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR3VRataTot_InF_23
            End Get
        End Property
        
        Public ReadOnly Property TR3IIRataTot_Add_23Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR3IIRataTot_Add_23
            End Get
        End Property
        
        Public ReadOnly Property TR3IIIRataTot_Add_23Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR3IIIRataTot_Add_23
            End Get
        End Property
        
        Public ReadOnly Property TR3IVRataTot_Add_23Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR3IVRataTot_Add_23
            End Get
        End Property
        
        Public ReadOnly Property TR3VRataTot_Add_23Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTR3VRataTot_Add_23
            End Get
        End Property
        
        Public ReadOnly Property TotIIRata_23_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotIIRata_23_2
            End Get
        End Property
        
        Public ReadOnly Property TotIIRata_23_2_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotIIRata_23_2_2
            End Get
        End Property
        
        Public ReadOnly Property TotIIIRata_23_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotIIIRata_23_2
            End Get
        End Property
        
        Public ReadOnly Property Filler02Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller02
            End Get
        End Property
        
        Public ReadOnly Property TotIIRata107_23_2_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotIIRata107_23_2_2
            End Get
        End Property
        
        Public ReadOnly Property TotIIIRata107_23_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotIIIRata107_23_2
            End Get
        End Property
        
        Public ReadOnly Property ImpSosResiduaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosResidua
            End Get
        End Property
        
        Public ReadOnly Property Calc_CamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalc_Cam
            End Get
        End Property
        
        Public ReadOnly Property TipoSezColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTipoSez
            End Get
        End Property
        
        Public ReadOnly Property StartUpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStartUp
            End Get
        End Property
        
        Public ReadOnly Property DataRegImpreseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDataRegImprese
            End Get
        End Property
        
        Public ReadOnly Property IscrittoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIscritto
            End Get
        End Property
        
        Public ReadOnly Property IscrittoREAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIscrittoREA
            End Get
        End Property
        
        Public ReadOnly Property TipoImpresaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTipoImpresa
            End Get
        End Property
        
        Public ReadOnly Property CodEnteLocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodEnteLoc
            End Get
        End Property
        
        Public ReadOnly Property TipoCategColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTipoCateg
            End Get
        End Property
        
        Public ReadOnly Property TipoSoggColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTipoSogg
            End Get
        End Property
        
        Public ReadOnly Property ConfFattColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcConfFatt
            End Get
        End Property
        
        Public ReadOnly Property Calc_FattColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalc_Fatt
            End Get
        End Property
        
        Public ReadOnly Property E_FatturatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcE_Fatturato
            End Get
        End Property
        
        Public ReadOnly Property DirCamDovutoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDirCamDovuto
            End Get
        End Property
        
        Public ReadOnly Property PagatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPagato
            End Get
        End Property
        
        Public ReadOnly Property DirCamVersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDirCamVers
            End Get
        End Property
        
        Public ReadOnly Property DirAnnuoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDirAnnuo
            End Get
        End Property
        
        Public ReadOnly Property DirAnnuoTotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDirAnnuoTot
            End Get
        End Property
        
        Public ReadOnly Property PercMaggColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPercMagg
            End Get
        End Property
        
        Public ReadOnly Property ImpMaggColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpMagg
            End Get
        End Property
        
        Public ReadOnly Property DirCamVersSedeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDirCamVersSede
            End Get
        End Property
        
        Public ReadOnly Property DirCamAnnoRifColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDirCamAnnoRif
            End Get
        End Property
        
        Public ReadOnly Property NumUniLocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumUniLoc
            End Get
        End Property
        
        Public ReadOnly Property DirCamDovLocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDirCamDovLoc
            End Get
        End Property
        
        Public ReadOnly Property Irap_CredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIrap_Cred
            End Get
        End Property
        
        Public ReadOnly Property Irap_RimbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIrap_Rimb
            End Get
        End Property
        
        Public ReadOnly Property Irap_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIrap_Comp
            End Get
        End Property
        
        Public ReadOnly Property Irap_EccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIrap_Ecc
            End Get
        End Property
        
        Public ReadOnly Property Irap_CredTraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIrap_CredTra
            End Get
        End Property
        
        Public ReadOnly Property SalIrpegPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSalIrpegP
            End Get
        End Property
        
        Public ReadOnly Property SalIrapPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSalIrapP
            End Get
        End Property
        
        Public ReadOnly Property Ac1IrpegPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAc1IrpegP
            End Get
        End Property
        
        Public ReadOnly Property Ac1IrapPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAc1IrapP
            End Get
        End Property
        
        Public ReadOnly Property ImpSosQ62SaldoPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosQ62SaldoP
            End Get
        End Property
        
        Public ReadOnly Property ImpSosQ62IAccPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosQ62IAccP
            End Get
        End Property
        
        Public ReadOnly Property AltreImpIAccPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAltreImpIAccP
            End Get
        End Property
        
        Public ReadOnly Property TotSalPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotSalP
            End Get
        End Property
        
        Public ReadOnly Property TotCreDimIPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotCreDimIP
            End Get
        End Property
        
        Public ReadOnly Property TotVersIPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotVersIP
            End Get
        End Property
        
        Public ReadOnly Property Ac2IrpegPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAc2IrpegP
            End Get
        End Property
        
        Public ReadOnly Property Ac2IrapPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAc2IrapP
            End Get
        End Property
        
        Public ReadOnly Property Ac2MaggIresPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAc2MaggIresP
            End Get
        End Property
        
        Public ReadOnly Property AltreImpIIAccPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAltreImpIIAccP
            End Get
        End Property
        
        Public ReadOnly Property TotAccIIPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotAccIIP
            End Get
        End Property
        
        Public ReadOnly Property TotCreDimIIPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotCreDimIIP
            End Get
        End Property
        
        Public ReadOnly Property TotVersIIPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotVersIIP
            End Get
        End Property
        
        Public ReadOnly Property TotVersPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotVersP
            End Get
        End Property
        
        Public ReadOnly Property SalIrpegDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSalIrpegD
            End Get
        End Property
        
        Public ReadOnly Property SalIrapDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSalIrapD
            End Get
        End Property
        
        Public ReadOnly Property Ac1IrpegDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAc1IrpegD
            End Get
        End Property
        
        Public ReadOnly Property Ac1IrapDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAc1IrapD
            End Get
        End Property
        
        Public ReadOnly Property ImpSosQ62SaldoDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosQ62SaldoD
            End Get
        End Property
        
        Public ReadOnly Property ImpSosQ62IAccDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosQ62IAccD
            End Get
        End Property
        
        Public ReadOnly Property TotStudiDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotStudiD
            End Get
        End Property
        
        Public ReadOnly Property AltreImpIAccDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAltreImpIAccD
            End Get
        End Property
        
        Public ReadOnly Property TotSalDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotSalD
            End Get
        End Property
        
        Public ReadOnly Property TotCreDimIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotCreDimID
            End Get
        End Property
        
        Public ReadOnly Property TotVersIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotVersID
            End Get
        End Property
        
        Public ReadOnly Property Ac2IrpegDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAc2IrpegD
            End Get
        End Property
        
        Public ReadOnly Property Ac2IrapDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAc2IrapD
            End Get
        End Property
        
        Public ReadOnly Property Ac2MaggIresDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAc2MaggIresD
            End Get
        End Property
        
        Public ReadOnly Property AltreImpIIAccDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAltreImpIIAccD
            End Get
        End Property
        
        Public ReadOnly Property TotAccIIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotAccIID
            End Get
        End Property
        
        Public ReadOnly Property TotCreDimIIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotCreDimIID
            End Get
        End Property
        
        Public ReadOnly Property TotVersIIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotVersIID
            End Get
        End Property
        
        Public ReadOnly Property TotVersDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotVersD
            End Get
        End Property
        
        Public ReadOnly Property RipDaConsolidatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRipDaConsolidato
            End Get
        End Property
        
        Public ReadOnly Property TassPlusvIresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTassPlusvIres
            End Get
        End Property
        
        Public ReadOnly Property TassPlusvMaggColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTassPlusvMagg
            End Get
        End Property
        
        Public ReadOnly Property TassPlusvIntFinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTassPlusvIntFin
            End Get
        End Property
        
        Public ReadOnly Property TassPlusvAddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTassPlusvAdd
            End Get
        End Property
        
        Public ReadOnly Property DetraInvStartUpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDetraInvStartUp
            End Get
        End Property
        
        Public ReadOnly Property IntUtiInvStartUpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIntUtiInvStartUp
            End Get
        End Property
        
        Public ReadOnly Property Ires_TotIV_RidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIres_TotIV_Rid
            End Get
        End Property
        
        Public ReadOnly Property ModCompIntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcModCompInt
            End Get
        End Property
        
        Public ReadOnly Property Ac1_Ires20Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAc1_Ires20
            End Get
        End Property
        
        Public ReadOnly Property Ac2_Ires20Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAc2_Ires20
            End Get
        End Property
        
        Public ReadOnly Property Ac1_Irap20Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAc1_Irap20
            End Get
        End Property
        
        Public ReadOnly Property Ac2_Irap20Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAc2_Irap20
            End Get
        End Property
        
        Public ReadOnly Property ImpSosQ10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosQ10
            End Get
        End Property
        
        Public ReadOnly Property SezIITotCompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSezIITotComp
            End Get
        End Property
        
        Public ReadOnly Property NumRighi_SezIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumRighi_SezII
            End Get
        End Property
        
        Public ReadOnly Property Irpeg_DIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIrpeg_DI
            End Get
        End Property
        
        Public ReadOnly Property I1_DIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI1_DI
            End Get
        End Property
        
        Public ReadOnly Property M_DIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcM_DI
            End Get
        End Property
        
        Public ReadOnly Property Q11BS_DIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ11BS_DI
            End Get
        End Property
        
        Public ReadOnly Property Q12S_DIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ12S_DI
            End Get
        End Property
        
        Public ReadOnly Property Q18S_DIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ18S_DI
            End Get
        End Property
        
        Public ReadOnly Property T_DIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT_DI
            End Get
        End Property
        
        Public ReadOnly Property M2_DIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcM2_DI
            End Get
        End Property
        
        Public ReadOnly Property Q12E_DIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ12E_DI
            End Get
        End Property
        
        Public ReadOnly Property Q18E_DIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ18E_DI
            End Get
        End Property
        
        Public ReadOnly Property I_DIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_DI
            End Get
        End Property
        
        Public ReadOnly Property K_DaRKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcK_DaRK
            End Get
        End Property
        
        Public ReadOnly Property ImpSos19_RT_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos19_RT_3
            End Get
        End Property
        
        Public ReadOnly Property Q11AS_DIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ11AS_DI
            End Get
        End Property
        
        Public ReadOnly Property ImpSos20_RT_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos20_RT_2
            End Get
        End Property
        
        Public ReadOnly Property ImpSos20_RT_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos20_RT_3
            End Get
        End Property
        
        Public ReadOnly Property SalIVAFEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSalIVAFE
            End Get
        End Property
        
        Public ReadOnly Property Ac1IVAFEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAc1IVAFE
            End Get
        End Property
        
        Public ReadOnly Property SalIVIEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSalIVIE
            End Get
        End Property
        
        Public ReadOnly Property Ac1IVIEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAc1IVIE
            End Get
        End Property
        
        Public ReadOnly Property Ac2IVAFEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAc2IVAFE
            End Get
        End Property
        
        Public ReadOnly Property Ac2IVIEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAc2IVIE
            End Get
        End Property
        
        Public ReadOnly Property W2_CalcCredIRESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcW2_CalcCredIRES
            End Get
        End Property
        
        Public ReadOnly Property W_CalcCredIRESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcW_CalcCredIRES
            End Get
        End Property
        
        Public ReadOnly Property ImpSosT105_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosT105_2
            End Get
        End Property
        
        Public ReadOnly Property TotIRataT_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotIRataT_2
            End Get
        End Property
        
        Public ReadOnly Property ImpSosMRataI_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosMRataI_2
            End Get
        End Property
        
        Public ReadOnly Property ImpSos20_RT_2_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos20_RT_2_2
            End Get
        End Property
        
        Public ReadOnly Property ImpSos20_RT_3_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos20_RT_3_2
            End Get
        End Property
        
        Public ReadOnly Property X46EsoneroGarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX46EsoneroGar
            End Get
        End Property
        
        Public ReadOnly Property X46FirmaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX46Firma
            End Get
        End Property
        
        Public ReadOnly Property X46InterpelloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX46Interpello
            End Get
        End Property
        
        Public ReadOnly Property X46_AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX46_A
            End Get
        End Property
        
        Public ReadOnly Property X46_BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX46_B
            End Get
        End Property
        
        Public ReadOnly Property X46_CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX46_C
            End Get
        End Property
        
        Public ReadOnly Property X46Firma_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX46Firma_2
            End Get
        End Property
        
        Public ReadOnly Property NumModSezIVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumModSezIV
            End Get
        End Property
        
        Public ReadOnly Property TotSez_IVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotSez_IV
            End Get
        End Property
        
        Public ReadOnly Property ImpSos20_Q92_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos20_Q92_4
            End Get
        End Property
        
        Public ReadOnly Property ImpSos20_Q93_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos20_Q93_4
            End Get
        End Property
        
        Public ReadOnly Property ImpSosQ58IIRataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosQ58IIRata
            End Get
        End Property
        
        Public ReadOnly Property ImpSosQ58IRata_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosQ58IRata_2
            End Get
        End Property
        
        Public ReadOnly Property ImpSosQ60IIRataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosQ60IIRata
            End Get
        End Property
        
        Public ReadOnly Property ImpSosQ60IRata_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosQ60IRata_2
            End Get
        End Property
        
        Public ReadOnly Property ImpSosT105_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosT105_1
            End Get
        End Property
        
        Public ReadOnly Property ImpSosMRataI_2_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosMRataI_2_2
            End Get
        End Property
        
        Public ReadOnly Property I_Ac1IrpegStoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_Ac1IrpegSto
            End Get
        End Property
        
        Public ReadOnly Property I_Ac1IrapStoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_Ac1IrapSto
            End Get
        End Property
        
        Public ReadOnly Property I_Ac2IrpegStoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_Ac2IrpegSto
            End Get
        End Property
        
        Public ReadOnly Property I_Ac2IrapStoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_Ac2IrapSto
            End Get
        End Property
        
        Public ReadOnly Property IVAFEE_DIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIVAFEE_DI
            End Get
        End Property
        
        Public ReadOnly Property IVAFEE_SaldoVersatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIVAFEE_SaldoVersato
            End Get
        End Property
        
        Public ReadOnly Property IVIEE_DIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIVIEE_DI
            End Get
        End Property
        
        Public ReadOnly Property IVIEE_SaldoVersatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIVIEE_SaldoVersato
            End Get
        End Property
        
        Public ReadOnly Property ImpSosT107_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosT107_1
            End Get
        End Property
        
        Public ReadOnly Property Filler01Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFiller01
            End Get
        End Property
        
        Public ReadOnly Property ImpSos22_Q09_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos22_Q09_2
            End Get
        End Property
        
        Public ReadOnly Property ImpSos22_Q14_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos22_Q14_2
            End Get
        End Property
        
        Public ReadOnly Property ImpSos22_Q19_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos22_Q19_2
            End Get
        End Property
        
        Public ReadOnly Property ImpSos22_Q24_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos22_Q24_2
            End Get
        End Property
        
        Public ReadOnly Property ImpSos22_Q52_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos22_Q52_2
            End Get
        End Property
        
        Public ReadOnly Property ImpSos22_RQ58_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos22_RQ58_3
            End Get
        End Property
        
        Public ReadOnly Property ImpSos22_RQ58_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos22_RQ58_2
            End Get
        End Property
        
        Public ReadOnly Property ImpSos22_RQ60_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos22_RQ60_3
            End Get
        End Property
        
        Public ReadOnly Property ImpSos22_RQ60_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSos22_RQ60_2
            End Get
        End Property
    End Class
    
End Class
