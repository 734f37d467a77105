Option Strict Off
Option Explicit On

Partial Public Class ds760_155
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_155DataTable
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
        
        Public ReadOnly Property CalcAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalcAcc
            End Get
        End Property
        
        Public ReadOnly Property X_Int70Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX_Int70
            End Get
        End Property
        
        Public ReadOnly Property X_CreIRESDaRXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX_CreIRESDaRX
            End Get
        End Property
        
        Public ReadOnly Property X_CreIRESDaCNMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX_CreIRESDaCNM
            End Get
        End Property
        
        Public ReadOnly Property X_CreDimAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX_CreDimAcc
            End Get
        End Property
        
        Public ReadOnly Property x_CalcCredIRESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcx_CalcCredIRES
            End Get
        End Property
        
        Public ReadOnly Property X_CreDimAccRUBancheColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX_CreDimAccRUBanche
            End Get
        End Property
        
        Public ReadOnly Property X_CreDimAccRUDiCuiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX_CreDimAccRUDiCui
            End Get
        End Property
        
        Public ReadOnly Property X_CreDimAccRUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX_CreDimAccRU
            End Get
        End Property
        
        Public ReadOnly Property X_Calc_AccontiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX_Calc_Acconti
            End Get
        End Property
        
        Public ReadOnly Property X_ImpSogIrpegCNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX_ImpSogIrpegCN
            End Get
        End Property
        
        Public ReadOnly Property X_ImpSogIrpegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX_ImpSogIrpeg
            End Get
        End Property
        
        Public ReadOnly Property X_Acc98Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX_Acc98
            End Get
        End Property
        
        Public ReadOnly Property X_Acc1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX_Acc1
            End Get
        End Property
        
        Public ReadOnly Property X_Acc1_2004ImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX_Acc1_2004Imp
            End Get
        End Property
        
        Public ReadOnly Property X_Acc2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX_Acc2
            End Get
        End Property
        
        Public ReadOnly Property X_Acc2_2004ImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX_Acc2_2004Imp
            End Get
        End Property
        
        Public ReadOnly Property X_IrpCreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX_IrpCre
            End Get
        End Property
        
        Public ReadOnly Property X_CreIRESDaRX_MaggColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX_CreIRESDaRX_Magg
            End Get
        End Property
        
        Public ReadOnly Property X_CalcCredIRES_MaggColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX_CalcCredIRES_Magg
            End Get
        End Property
        
        Public ReadOnly Property X_CreDimAcc_MaggColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX_CreDimAcc_Magg
            End Get
        End Property
        
        Public ReadOnly Property X_Calc_Acconti_MaggColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX_Calc_Acconti_Magg
            End Get
        End Property
        
        Public ReadOnly Property X_ImpSogIrpeg_MaggColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX_ImpSogIrpeg_Magg
            End Get
        End Property
        
        Public ReadOnly Property X_Acc98_MaggColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX_Acc98_Magg
            End Get
        End Property
        
        Public ReadOnly Property X_Acc1_MaggColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX_Acc1_Magg
            End Get
        End Property
        
        Public ReadOnly Property X_Acc1_2004Imp_MaggColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX_Acc1_2004Imp_Magg
            End Get
        End Property
        
        Public ReadOnly Property X_Acc2_MaggColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX_Acc2_Magg
            End Get
        End Property
        
        Public ReadOnly Property X_Acc2_2004Imp_MaggColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX_Acc2_2004Imp_Magg
            End Get
        End Property
        
        Public ReadOnly Property X_IrpCre_MaggColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX_IrpCre_Magg
            End Get
        End Property
        
        Public ReadOnly Property I_CodRegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_CodReg
            End Get
        End Property
        
        Public ReadOnly Property I_DesReg_IrapColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_DesReg_Irap
            End Get
        End Property
        
        Public ReadOnly Property I_CreIrapColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_CreIrap
            End Get
        End Property
        
        Public ReadOnly Property I_CalcCredIRAPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_CalcCredIRAP
            End Get
        End Property
        
        Public ReadOnly Property I_CreDimAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_CreDimAcc
            End Get
        End Property
        
        Public ReadOnly Property I_FlagCalcAcc_RidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_FlagCalcAcc_Rid
            End Get
        End Property
        
        Public ReadOnly Property I_ImpAcconto_RidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_ImpAcconto_Rid
            End Get
        End Property
        
        Public ReadOnly Property I_AccTot_RidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_AccTot_Rid
            End Get
        End Property
        
        Public ReadOnly Property I_IAccDov_RidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_IAccDov_Rid
            End Get
        End Property
        
        Public ReadOnly Property I_IAccVers_RidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_IAccVers_Rid
            End Get
        End Property
        
        Public ReadOnly Property I_IIAccDov_RidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_IIAccDov_Rid
            End Get
        End Property
        
        Public ReadOnly Property I_IIAccVers_RidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_IIAccVers_Rid
            End Get
        End Property
        
        Public ReadOnly Property I_CredUtil_RidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_CredUtil_Rid
            End Get
        End Property
        
        Public ReadOnly Property CrTaxEtiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCrTaxEti
            End Get
        End Property
        
        Public ReadOnly Property CrTaxEtiUtiDimFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCrTaxEtiUtiDimFlag
            End Get
        End Property
        
        Public ReadOnly Property CrTaxEtiUtiDimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCrTaxEtiUtiDim
            End Get
        End Property
        
        Public ReadOnly Property CrTaxEtiUtiComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCrTaxEtiUtiCom
            End Get
        End Property
        
        Public ReadOnly Property CrTasSepColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCrTasSep
            End Get
        End Property
        
        Public ReadOnly Property CrTasSepUtiDimFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCrTasSepUtiDimFlag
            End Get
        End Property
        
        Public ReadOnly Property CrTasSepUtiDimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCrTasSepUtiDim
            End Get
        End Property
        
        Public ReadOnly Property CrTasSepUtiComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCrTasSepUtiCom
            End Get
        End Property
        
        Public ReadOnly Property Q_Q49ImpostaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ_Q49Imposta
            End Get
        End Property
        
        Public ReadOnly Property Q_Q49_CalcAccontiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ_Q49_CalcAcconti
            End Get
        End Property
        
        Public ReadOnly Property Q_Q49_AccTotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ_Q49_AccTot
            End Get
        End Property
        
        Public ReadOnly Property Q_Q49_IAccDovColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ_Q49_IAccDov
            End Get
        End Property
        
        Public ReadOnly Property Q_Q49_IIAccDovColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ_Q49_IIAccDov
            End Get
        End Property
        
        Public ReadOnly Property MS_ImpDovColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMS_ImpDov
            End Get
        End Property
        
        Public ReadOnly Property MS_Calc_AccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMS_Calc_Acc
            End Get
        End Property
        
        Public ReadOnly Property MS_AccTotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMS_AccTot
            End Get
        End Property
        
        Public ReadOnly Property MS_IAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMS_IAcc
            End Get
        End Property
        
        Public ReadOnly Property MS_IIAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMS_IIAcc
            End Get
        End Property
        
        Public ReadOnly Property X_TotCreF24_RUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX_TotCreF24_RU
            End Get
        End Property
        
        Public ReadOnly Property Q_Q49_IAccDaVersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ_Q49_IAccDaVers
            End Get
        End Property
        
        Public ReadOnly Property Q_Q49_IIAccDaVersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ_Q49_IIAccDaVers
            End Get
        End Property
        
        Public ReadOnly Property MS_IAccDaVersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMS_IAccDaVers
            End Get
        End Property
        
        Public ReadOnly Property MS_IIAccDaVersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMS_IIAccDaVers
            End Get
        End Property
        
        Public ReadOnly Property I_TotImpRid_RidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_TotImpRid_Rid
            End Get
        End Property
        
        Public ReadOnly Property CrAdBancheColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCrAdBanche
            End Get
        End Property
        
        Public ReadOnly Property CrAdBancheUtiDimFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCrAdBancheUtiDimFlag
            End Get
        End Property
        
        Public ReadOnly Property CrAdBancheUtiDimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCrAdBancheUtiDim
            End Get
        End Property
        
        Public ReadOnly Property CrAdBancheUtiComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCrAdBancheUtiCom
            End Get
        End Property
        
        Public ReadOnly Property BancheImpDovColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcBancheImpDov
            End Get
        End Property
        
        Public ReadOnly Property Banche_CalcAccontiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcBanche_CalcAcconti
            End Get
        End Property
        
        Public ReadOnly Property Banche_AccTotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcBanche_AccTot
            End Get
        End Property
        
        Public ReadOnly Property Banche_IAccDovColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcBanche_IAccDov
            End Get
        End Property
        
        Public ReadOnly Property Banche_IIAccDovColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcBanche_IIAccDov
            End Get
        End Property
        
        Public ReadOnly Property Banche_IAccDaVersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcBanche_IAccDaVers
            End Get
        End Property
        
        Public ReadOnly Property Banche_IIAccDaVersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcBanche_IIAccDaVers
            End Get
        End Property
        
        Public ReadOnly Property X_DaVersareColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX_DaVersare
            End Get
        End Property
        
        Public ReadOnly Property I_DaVersareColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_DaVersare
            End Get
        End Property
        
        Public ReadOnly Property X_DaVersare_MaggColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX_DaVersare_Magg
            End Get
        End Property
        
        Public ReadOnly Property Banche_DaVersareColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcBanche_DaVersare
            End Get
        End Property
        
        Public ReadOnly Property Q_Q49_DaVersareColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ_Q49_DaVersare
            End Get
        End Property
        
        Public ReadOnly Property MS_DaVersareColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMS_DaVersare
            End Get
        End Property
        
        Public ReadOnly Property IIAccDL124_CalcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIIAccDL124_Calc
            End Get
        End Property
        
        Public ReadOnly Property IIAccDL124Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcIIAccDL124
            End Get
        End Property
        
        Public ReadOnly Property W2_CreIRESDaRXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcW2_CreIRESDaRX
            End Get
        End Property
        
        Public ReadOnly Property W2_CalcCredIRESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcW2_CalcCredIRES
            End Get
        End Property
        
        Public ReadOnly Property W2_CreDimAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcW2_CreDimAcc
            End Get
        End Property
        
        Public ReadOnly Property W2_Calc_AccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcW2_Calc_Acc
            End Get
        End Property
        
        Public ReadOnly Property W2_ImpostaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcW2_Imposta
            End Get
        End Property
        
        Public ReadOnly Property W2_AccTotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcW2_AccTot
            End Get
        End Property
        
        Public ReadOnly Property W2_IAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcW2_IAcc
            End Get
        End Property
        
        Public ReadOnly Property W2_IAccDaVersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcW2_IAccDaVers
            End Get
        End Property
        
        Public ReadOnly Property W2_IIAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcW2_IIAcc
            End Get
        End Property
        
        Public ReadOnly Property W2_IIAccDaVersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcW2_IIAccDaVers
            End Get
        End Property
        
        Public ReadOnly Property W2_IrpCreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcW2_IrpCre
            End Get
        End Property
        
        Public ReadOnly Property W_CreIRESDaRXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcW_CreIRESDaRX
            End Get
        End Property
        
        Public ReadOnly Property W_CalcCredIRESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcW_CalcCredIRES
            End Get
        End Property
        
        Public ReadOnly Property W_CreDimAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcW_CreDimAcc
            End Get
        End Property
        
        Public ReadOnly Property W_Calc_AccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcW_Calc_Acc
            End Get
        End Property
        
        Public ReadOnly Property W_ImpostaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcW_Imposta
            End Get
        End Property
        
        Public ReadOnly Property W_AccTotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcW_AccTot
            End Get
        End Property
        
        Public ReadOnly Property W_IAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcW_IAcc
            End Get
        End Property
        
        Public ReadOnly Property W_IAccDaVersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcW_IAccDaVers
            End Get
        End Property
        
        Public ReadOnly Property W_IIAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcW_IIAcc
            End Get
        End Property
        
        Public ReadOnly Property W_IIAccDaVersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcW_IIAccDaVers
            End Get
        End Property
        
        Public ReadOnly Property W_IrpCreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcW_IrpCre
            End Get
        End Property
        
        Public ReadOnly Property W2_DaVersareColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcW2_DaVersare
            End Get
        End Property
        
        Public ReadOnly Property W_DaVersareColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcW_DaVersare
            End Get
        End Property
        
        Public ReadOnly Property X_Acc1_VersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX_Acc1_Vers
            End Get
        End Property
        
        Public ReadOnly Property X_Ridetermina_IColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX_Ridetermina_I
            End Get
        End Property
        
        Public ReadOnly Property X_RideterminaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX_Ridetermina
            End Get
        End Property
        
        Public ReadOnly Property X_AccRidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX_AccRid
            End Get
        End Property
        
        Public ReadOnly Property X_IAccDovRidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX_IAccDovRid
            End Get
        End Property
        
        Public ReadOnly Property X_IIAccDovRidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX_IIAccDovRid
            End Get
        End Property
        
        Public ReadOnly Property X_IAccDaVersRidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX_IAccDaVersRid
            End Get
        End Property
        
        Public ReadOnly Property X_IIAccDaVersRidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX_IIAccDaVersRid
            End Get
        End Property
        
        Public ReadOnly Property I_IAccVers_Rid_VersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_IAccVers_Rid_Vers
            End Get
        End Property
        
        Public ReadOnly Property I_Ridetermina_IColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_Ridetermina_I
            End Get
        End Property
        
        Public ReadOnly Property I_RideterminaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_Ridetermina
            End Get
        End Property
        
        Public ReadOnly Property I_AccRidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_AccRid
            End Get
        End Property
        
        Public ReadOnly Property I_IAccDovRidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_IAccDovRid
            End Get
        End Property
        
        Public ReadOnly Property I_IIAccDovRidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_IIAccDovRid
            End Get
        End Property
        
        Public ReadOnly Property I_IAccDaVersRidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_IAccDaVersRid
            End Get
        End Property
        
        Public ReadOnly Property I_IIAccDaVersRidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_IIAccDaVersRid
            End Get
        End Property
        
        Public ReadOnly Property X_Acc1_2004Imp_M_VerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX_Acc1_2004Imp_M_Ver
            End Get
        End Property
        
        Public ReadOnly Property X_Ridetermina_I_MaggColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX_Ridetermina_I_Magg
            End Get
        End Property
        
        Public ReadOnly Property X_Ridetermina_MaggColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX_Ridetermina_Magg
            End Get
        End Property
        
        Public ReadOnly Property X_AccRid_MaggColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX_AccRid_Magg
            End Get
        End Property
        
        Public ReadOnly Property X_IAccDovRid_MaggColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX_IAccDovRid_Magg
            End Get
        End Property
        
        Public ReadOnly Property X_IIAccDovRid_MaggColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX_IIAccDovRid_Magg
            End Get
        End Property
        
        Public ReadOnly Property X_IAccDaVersRid_MaggColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX_IAccDaVersRid_Magg
            End Get
        End Property
        
        Public ReadOnly Property X_IIAccDaVersRid_MagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX_IIAccDaVersRid_Mag
            End Get
        End Property
        
        Public ReadOnly Property Banche_IAccDaVe_VersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcBanche_IAccDaVe_Vers
            End Get
        End Property
        
        Public ReadOnly Property Banche_Ridetermina_IColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcBanche_Ridetermina_I
            End Get
        End Property
        
        Public ReadOnly Property Banche_RideterminaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcBanche_Ridetermina
            End Get
        End Property
        
        Public ReadOnly Property Banche_AccRidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcBanche_AccRid
            End Get
        End Property
        
        Public ReadOnly Property Banche_IAccDovRidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcBanche_IAccDovRid
            End Get
        End Property
        
        Public ReadOnly Property Banche_IIAccDovRidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcBanche_IIAccDovRid
            End Get
        End Property
        
        Public ReadOnly Property Banche_IAccDaVersRidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcBanche_IAccDaVersRid
            End Get
        End Property
        
        Public ReadOnly Property Banche_IIAccDaVersRiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcBanche_IIAccDaVersRi
            End Get
        End Property
        
        Public ReadOnly Property Q_Q49_IAccDaVer_VersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ_Q49_IAccDaVer_Vers
            End Get
        End Property
        
        Public ReadOnly Property Q_Q49_Ridetermina_IColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ_Q49_Ridetermina_I
            End Get
        End Property
        
        Public ReadOnly Property Q_Q49_RideterminaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ_Q49_Ridetermina
            End Get
        End Property
        
        Public ReadOnly Property Q_Q49_AccRidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ_Q49_AccRid
            End Get
        End Property
        
        Public ReadOnly Property Q_Q49_IAccDovRidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ_Q49_IAccDovRid
            End Get
        End Property
        
        Public ReadOnly Property Q_Q49_IIAccDovRidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ_Q49_IIAccDovRid
            End Get
        End Property
        
        Public ReadOnly Property Q_Q49_IAccDaVersRidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ_Q49_IAccDaVersRid
            End Get
        End Property
        
        Public ReadOnly Property Q_Q49_IIAccDaVersRidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ_Q49_IIAccDaVersRid
            End Get
        End Property
        
        Public ReadOnly Property MS_IAccDaVers_VersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMS_IAccDaVers_Vers
            End Get
        End Property
        
        Public ReadOnly Property MS_Ridetermina_IColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMS_Ridetermina_I
            End Get
        End Property
        
        Public ReadOnly Property MS_RideterminaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMS_Ridetermina
            End Get
        End Property
        
        Public ReadOnly Property MS_AccRidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMS_AccRid
            End Get
        End Property
        
        Public ReadOnly Property MS_IAccDovRidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMS_IAccDovRid
            End Get
        End Property
        
        Public ReadOnly Property MS_IIAccDovRidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMS_IIAccDovRid
            End Get
        End Property
        
        Public ReadOnly Property MS_IAccDaVersRidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMS_IAccDaVersRid
            End Get
        End Property
        
        Public ReadOnly Property MS_IIAccDaVersRidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMS_IIAccDaVersRid
            End Get
        End Property
        
        Public ReadOnly Property W2_IAccDaVers_VersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcW2_IAccDaVers_Vers
            End Get
        End Property
        
        Public ReadOnly Property W2_Ridetermina_IColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcW2_Ridetermina_I
            End Get
        End Property
        
        Public ReadOnly Property W2_RideterminaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcW2_Ridetermina
            End Get
        End Property
        
        Public ReadOnly Property W2_AccRidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcW2_AccRid
            End Get
        End Property
        
        Public ReadOnly Property W2_IAccDovRidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcW2_IAccDovRid
            End Get
        End Property
        
        Public ReadOnly Property W2_IIAccDovRidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcW2_IIAccDovRid
            End Get
        End Property
        
        Public ReadOnly Property W2_IAccDaVersRidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcW2_IAccDaVersRid
            End Get
        End Property
        
        Public ReadOnly Property W2_IIAccDaVersRidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcW2_IIAccDaVersRid
            End Get
        End Property
        
        Public ReadOnly Property W_IAccDaVers_VersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcW_IAccDaVers_Vers
            End Get
        End Property
        
        Public ReadOnly Property W_Ridetermina_IColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcW_Ridetermina_I
            End Get
        End Property
        
        Public ReadOnly Property W_RideterminaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcW_Ridetermina
            End Get
        End Property
        
        Public ReadOnly Property W_AccRidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcW_AccRid
            End Get
        End Property
        
        Public ReadOnly Property W_IAccDovRidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcW_IAccDovRid
            End Get
        End Property
        
        Public ReadOnly Property W_IIAccDovRidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcW_IIAccDovRid
            End Get
        End Property
        
        Public ReadOnly Property W_IAccDaVersRidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcW_IAccDaVersRid
            End Get
        End Property
        
        Public ReadOnly Property W_IIAccDaVersRidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcW_IIAccDaVersRid
            End Get
        End Property
        
        Public ReadOnly Property SimulaRideColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSimulaRide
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
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_155Row
            Get
                Return CType(Me.Rows(index),_760_155Row)
            End Get
        End Property
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As _760_155DataTable = CType(MyBase.Clone,_760_155DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Public Function New_760_155Row() As _760_155Row
            Return CType(Me.NewRow,_760_155Row)
        End Function
        
        Public Sub Remove_760_155Row(ByVal row As _760_155Row)
            Me.Rows.Remove(row)
        End Sub
        
        Public Sub Add_760_155Row(ByVal row As _760_155Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _760_155Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_760_155Row)
        End Function
        
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _760_155Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}),_760_155Row)
        End Function
        
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _760_155Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dt760_155 As _760_155DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dt760_155 = CType(Me.Table,_760_155DataTable)
        End Sub
        
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_155.FLAGColumn), Me.dt760_155.FLAGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_155.FLAGColumn), value, Me.dt760_155.FLAGColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_155.DatVarColumn), Me.dt760_155.DatVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_155.DatVarColumn), value, Me.dt760_155.DatVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_155.OraVarColumn), Me.dt760_155.OraVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_155.OraVarColumn), value, Me.dt760_155.OraVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_155.FlagEditColumn), Me.dt760_155.FlagEditColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_155.FlagEditColumn), value, Me.dt760_155.FlagEditColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadre() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_155.ChiavePadreColumn), Me.dt760_155.ChiavePadreColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_155.ChiavePadreColumn), value, Me.dt760_155.ChiavePadreColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
