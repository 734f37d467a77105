Partial Public Class ds760_Obbligatori
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_155DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        Private dcFLAG As System.Data.DataColumn
        
        Private dcDatVar As System.Data.DataColumn
        
        Private dcOraVar As System.Data.DataColumn
        
        Private dcFlagEdit As System.Data.DataColumn
        
        Private dcChiavePadre As System.Data.DataColumn
        
        Private dcChiaveCustom As System.Data.DataColumn
        
        Private dcCalcAcc As System.Data.DataColumn
        
        Private dcX_Int70 As System.Data.DataColumn
        
        Private dcX_CreIRESDaRX As System.Data.DataColumn
        
        Private dcX_CreIRESDaCNM As System.Data.DataColumn
        
        Private dcX_CreDimAcc As System.Data.DataColumn
        
        Private dcx_CalcCredIRES As System.Data.DataColumn
        
        Private dcX_CreDimAccRUBanche As System.Data.DataColumn
        
        Private dcX_CreDimAccRUDiCui As System.Data.DataColumn
        
        Private dcX_CreDimAccRU As System.Data.DataColumn
        
        Private dcX_Calc_Acconti As System.Data.DataColumn
        
        Private dcX_ImpSogIrpegCN As System.Data.DataColumn
        
        Private dcX_ImpSogIrpeg As System.Data.DataColumn
        
        Private dcX_Acc98 As System.Data.DataColumn
        
        Private dcX_Acc1 As System.Data.DataColumn
        
        Private dcX_Acc1_2004Imp As System.Data.DataColumn
        
        Private dcX_Acc2 As System.Data.DataColumn
        
        Private dcX_Acc2_2004Imp As System.Data.DataColumn
        
        Private dcX_IrpCre As System.Data.DataColumn
        
        Private dcX_CreIRESDaRX_Magg As System.Data.DataColumn
        
        Private dcX_CalcCredIRES_Magg As System.Data.DataColumn
        
        Private dcX_CreDimAcc_Magg As System.Data.DataColumn
        
        Private dcX_Calc_Acconti_Magg As System.Data.DataColumn
        
        Private dcX_ImpSogIrpeg_Magg As System.Data.DataColumn
        
        Private dcX_Acc98_Magg As System.Data.DataColumn
        
        Private dcX_Acc1_Magg As System.Data.DataColumn
        
        Private dcX_Acc1_2004Imp_Magg As System.Data.DataColumn
        
        Private dcX_Acc2_Magg As System.Data.DataColumn
        
        Private dcX_Acc2_2004Imp_Magg As System.Data.DataColumn
        
        Private dcX_IrpCre_Magg As System.Data.DataColumn
        
        Private dcI_CodReg As System.Data.DataColumn
        
        Private dcI_DesReg_Irap As System.Data.DataColumn
        
        Private dcI_CreIrap As System.Data.DataColumn
        
        Private dcI_CalcCredIRAP As System.Data.DataColumn
        
        Private dcI_CreDimAcc As System.Data.DataColumn
        
        Private dcI_FlagCalcAcc_Rid As System.Data.DataColumn
        
        Private dcI_ImpAcconto_Rid As System.Data.DataColumn
        
        Private dcI_AccTot_Rid As System.Data.DataColumn
        
        Private dcI_IAccDov_Rid As System.Data.DataColumn
        
        Private dcI_IAccVers_Rid As System.Data.DataColumn
        
        Private dcI_IIAccDov_Rid As System.Data.DataColumn
        
        Private dcI_IIAccVers_Rid As System.Data.DataColumn
        
        Private dcI_CredUtil_Rid As System.Data.DataColumn
        
        Private dcCrTaxEti As System.Data.DataColumn
        
        Private dcCrTaxEtiUtiDimFlag As System.Data.DataColumn
        
        Private dcCrTaxEtiUtiDim As System.Data.DataColumn
        
        Private dcCrTaxEtiUtiCom As System.Data.DataColumn
        
        Private dcCrTasSep As System.Data.DataColumn
        
        Private dcCrTasSepUtiDimFlag As System.Data.DataColumn
        
        Private dcCrTasSepUtiDim As System.Data.DataColumn
        
        Private dcCrTasSepUtiCom As System.Data.DataColumn
        
        Private dcQ_Q49Imposta As System.Data.DataColumn
        
        Private dcQ_Q49_CalcAcconti As System.Data.DataColumn
        
        Private dcQ_Q49_AccTot As System.Data.DataColumn
        
        Private dcQ_Q49_IAccDov As System.Data.DataColumn
        
        Private dcQ_Q49_IIAccDov As System.Data.DataColumn
        
        Private dcMS_ImpDov As System.Data.DataColumn
        
        Private dcMS_Calc_Acc As System.Data.DataColumn
        
        Private dcMS_AccTot As System.Data.DataColumn
        
        Private dcMS_IAcc As System.Data.DataColumn
        
        Private dcMS_IIAcc As System.Data.DataColumn
        
        Private dcX_TotCreF24_RU As System.Data.DataColumn
        
        Private dcQ_Q49_IAccDaVers As System.Data.DataColumn
        
        Private dcQ_Q49_IIAccDaVers As System.Data.DataColumn
        
        Private dcMS_IAccDaVers As System.Data.DataColumn
        
        Private dcMS_IIAccDaVers As System.Data.DataColumn
        
        Private dcI_TotImpRid_Rid As System.Data.DataColumn
        
        Private dcCrAdBanche As System.Data.DataColumn
        
        Private dcCrAdBancheUtiDimFlag As System.Data.DataColumn
        
        Private dcCrAdBancheUtiDim As System.Data.DataColumn
        
        Private dcCrAdBancheUtiCom As System.Data.DataColumn
        
        Private dcBancheImpDov As System.Data.DataColumn
        
        Private dcBanche_CalcAcconti As System.Data.DataColumn
        
        Private dcBanche_AccTot As System.Data.DataColumn
        
        Private dcBanche_IAccDov As System.Data.DataColumn
        
        Private dcBanche_IIAccDov As System.Data.DataColumn
        
        Private dcBanche_IAccDaVers As System.Data.DataColumn
        
        Private dcBanche_IIAccDaVers As System.Data.DataColumn
        
        Private dcX_DaVersare As System.Data.DataColumn
        
        Private dcI_DaVersare As System.Data.DataColumn
        
        Private dcX_DaVersare_Magg As System.Data.DataColumn
        
        Private dcBanche_DaVersare As System.Data.DataColumn
        
        Private dcQ_Q49_DaVersare As System.Data.DataColumn
        
        Private dcMS_DaVersare As System.Data.DataColumn
        
        Private dcIIAccDL124_Calc As System.Data.DataColumn
        
        Private dcIIAccDL124 As System.Data.DataColumn
        
        Private dcW2_CreIRESDaRX As System.Data.DataColumn
        
        Private dcW2_CalcCredIRES As System.Data.DataColumn
        
        Private dcW2_CreDimAcc As System.Data.DataColumn
        
        Private dcW2_Calc_Acc As System.Data.DataColumn
        
        Private dcW2_Imposta As System.Data.DataColumn
        
        Private dcW2_AccTot As System.Data.DataColumn
        
        Private dcW2_IAcc As System.Data.DataColumn
        
        Private dcW2_IAccDaVers As System.Data.DataColumn
        
        Private dcW2_IIAcc As System.Data.DataColumn
        
        Private dcW2_IIAccDaVers As System.Data.DataColumn
        
        Private dcW2_IrpCre As System.Data.DataColumn
        
        Private dcW_CreIRESDaRX As System.Data.DataColumn
        
        Private dcW_CalcCredIRES As System.Data.DataColumn
        
        Private dcW_CreDimAcc As System.Data.DataColumn
        
        Private dcW_Calc_Acc As System.Data.DataColumn
        
        Private dcW_Imposta As System.Data.DataColumn
        
        Private dcW_AccTot As System.Data.DataColumn
        
        Private dcW_IAcc As System.Data.DataColumn
        
        Private dcW_IAccDaVers As System.Data.DataColumn
        
        Private dcW_IIAcc As System.Data.DataColumn
        
        Private dcW_IIAccDaVers As System.Data.DataColumn
        
        Private dcW_IrpCre As System.Data.DataColumn
        
        Private dcW2_DaVersare As System.Data.DataColumn
        
        Private dcW_DaVersare As System.Data.DataColumn
        
        Private dcX_Acc1_Vers As System.Data.DataColumn
        
        Private dcX_Ridetermina_I As System.Data.DataColumn
        
        Private dcX_Ridetermina As System.Data.DataColumn
        
        Private dcX_AccRid As System.Data.DataColumn
        
        Private dcX_IAccDovRid As System.Data.DataColumn
        
        Private dcX_IIAccDovRid As System.Data.DataColumn
        
        Private dcX_IAccDaVersRid As System.Data.DataColumn
        
        Private dcX_IIAccDaVersRid As System.Data.DataColumn
        
        Private dcI_IAccVers_Rid_Vers As System.Data.DataColumn
        
        Private dcI_Ridetermina_I As System.Data.DataColumn
        
        Private dcI_Ridetermina As System.Data.DataColumn
        
        Private dcI_AccRid As System.Data.DataColumn
        
        Private dcI_IAccDovRid As System.Data.DataColumn
        
        Private dcI_IIAccDovRid As System.Data.DataColumn
        
        Private dcI_IAccDaVersRid As System.Data.DataColumn
        
        Private dcI_IIAccDaVersRid As System.Data.DataColumn
        
        Private dcX_Acc1_2004Imp_M_Ver As System.Data.DataColumn
        
        Private dcX_Ridetermina_I_Magg As System.Data.DataColumn
        
        Private dcX_Ridetermina_Magg As System.Data.DataColumn
        
        Private dcX_AccRid_Magg As System.Data.DataColumn
        
        Private dcX_IAccDovRid_Magg As System.Data.DataColumn
        
        Private dcX_IIAccDovRid_Magg As System.Data.DataColumn
        
        Private dcX_IAccDaVersRid_Magg As System.Data.DataColumn
        
        Private dcX_IIAccDaVersRid_Mag As System.Data.DataColumn
        
        Private dcBanche_IAccDaVe_Vers As System.Data.DataColumn
        
        Private dcBanche_Ridetermina_I As System.Data.DataColumn
        
        Private dcBanche_Ridetermina As System.Data.DataColumn
        
        Private dcBanche_AccRid As System.Data.DataColumn
        
        Private dcBanche_IAccDovRid As System.Data.DataColumn
        
        Private dcBanche_IIAccDovRid As System.Data.DataColumn
        
        Private dcBanche_IAccDaVersRid As System.Data.DataColumn
        
        Private dcBanche_IIAccDaVersRi As System.Data.DataColumn
        
        Private dcQ_Q49_IAccDaVer_Vers As System.Data.DataColumn
        
        Private dcQ_Q49_Ridetermina_I As System.Data.DataColumn
        
        Private dcQ_Q49_Ridetermina As System.Data.DataColumn
        
        Private dcQ_Q49_AccRid As System.Data.DataColumn
        
        Private dcQ_Q49_IAccDovRid As System.Data.DataColumn
        
        Private dcQ_Q49_IIAccDovRid As System.Data.DataColumn
        
        Private dcQ_Q49_IAccDaVersRid As System.Data.DataColumn
        
        Private dcQ_Q49_IIAccDaVersRid As System.Data.DataColumn
        
        Private dcMS_IAccDaVers_Vers As System.Data.DataColumn
        
        Private dcMS_Ridetermina_I As System.Data.DataColumn
        
        Private dcMS_Ridetermina As System.Data.DataColumn
        
        Private dcMS_AccRid As System.Data.DataColumn
        
        Private dcMS_IAccDovRid As System.Data.DataColumn
        
        Private dcMS_IIAccDovRid As System.Data.DataColumn
        
        Private dcMS_IAccDaVersRid As System.Data.DataColumn
        
        Private dcMS_IIAccDaVersRid As System.Data.DataColumn
        
        Private dcW2_IAccDaVers_Vers As System.Data.DataColumn
        
        Private dcW2_Ridetermina_I As System.Data.DataColumn
        
        Private dcW2_Ridetermina As System.Data.DataColumn
        
        Private dcW2_AccRid As System.Data.DataColumn
        
        Private dcW2_IAccDovRid As System.Data.DataColumn
        
        Private dcW2_IIAccDovRid As System.Data.DataColumn
        
        Private dcW2_IAccDaVersRid As System.Data.DataColumn
        
        Private dcW2_IIAccDaVersRid As System.Data.DataColumn
        
        Private dcW_IAccDaVers_Vers As System.Data.DataColumn
        
        Private dcW_Ridetermina_I As System.Data.DataColumn
        
        Private dcW_Ridetermina As System.Data.DataColumn
        
        Private dcW_AccRid As System.Data.DataColumn
        
        Private dcW_IAccDovRid As System.Data.DataColumn
        
        Private dcW_IIAccDovRid As System.Data.DataColumn
        
        Private dcW_IAccDaVersRid As System.Data.DataColumn
        
        Private dcW_IIAccDaVersRid As System.Data.DataColumn
        
        Private dcSimulaRide As System.Data.DataColumn
        
        Private dcSys_NumArc As System.Data.DataColumn
        
        Private dcSys_Identity As System.Data.DataColumn
        
        Private dcSys_NumDic As System.Data.DataColumn
        
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadre = MyBase.Columns("ChiavePadre")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcCalcAcc = MyBase.Columns("CalcAcc")
            Me.dcX_Int70 = MyBase.Columns("X_Int70")
            Me.dcX_CreIRESDaRX = MyBase.Columns("X_CreIRESDaRX")
            Me.dcX_CreIRESDaCNM = MyBase.Columns("X_CreIRESDaCNM")
            Me.dcX_CreDimAcc = MyBase.Columns("X_CreDimAcc")
            Me.dcx_CalcCredIRES = MyBase.Columns("x_CalcCredIRES")
            Me.dcX_CreDimAccRUBanche = MyBase.Columns("X_CreDimAccRUBanche")
            Me.dcX_CreDimAccRUDiCui = MyBase.Columns("X_CreDimAccRUDiCui")
            Me.dcX_CreDimAccRU = MyBase.Columns("X_CreDimAccRU")
            Me.dcX_Calc_Acconti = MyBase.Columns("X_Calc_Acconti")
            Me.dcX_ImpSogIrpegCN = MyBase.Columns("X_ImpSogIrpegCN")
            Me.dcX_ImpSogIrpeg = MyBase.Columns("X_ImpSogIrpeg")
            Me.dcX_Acc98 = MyBase.Columns("X_Acc98")
            Me.dcX_Acc1 = MyBase.Columns("X_Acc1")
            Me.dcX_Acc1_2004Imp = MyBase.Columns("X_Acc1_2004Imp")
            Me.dcX_Acc2 = MyBase.Columns("X_Acc2")
            Me.dcX_Acc2_2004Imp = MyBase.Columns("X_Acc2_2004Imp")
            Me.dcX_IrpCre = MyBase.Columns("X_IrpCre")
            Me.dcX_CreIRESDaRX_Magg = MyBase.Columns("X_CreIRESDaRX_Magg")
            Me.dcX_CalcCredIRES_Magg = MyBase.Columns("X_CalcCredIRES_Magg")
            Me.dcX_CreDimAcc_Magg = MyBase.Columns("X_CreDimAcc_Magg")
            Me.dcX_Calc_Acconti_Magg = MyBase.Columns("X_Calc_Acconti_Magg")
            Me.dcX_ImpSogIrpeg_Magg = MyBase.Columns("X_ImpSogIrpeg_Magg")
            Me.dcX_Acc98_Magg = MyBase.Columns("X_Acc98_Magg")
            Me.dcX_Acc1_Magg = MyBase.Columns("X_Acc1_Magg")
            Me.dcX_Acc1_2004Imp_Magg = MyBase.Columns("X_Acc1_2004Imp_Magg")
            Me.dcX_Acc2_Magg = MyBase.Columns("X_Acc2_Magg")
            Me.dcX_Acc2_2004Imp_Magg = MyBase.Columns("X_Acc2_2004Imp_Magg")
            Me.dcX_IrpCre_Magg = MyBase.Columns("X_IrpCre_Magg")
            Me.dcI_CodReg = MyBase.Columns("I_CodReg")
            Me.dcI_DesReg_Irap = MyBase.Columns("I_DesReg_Irap")
            Me.dcI_CreIrap = MyBase.Columns("I_CreIrap")
            Me.dcI_CalcCredIRAP = MyBase.Columns("I_CalcCredIRAP")
            Me.dcI_CreDimAcc = MyBase.Columns("I_CreDimAcc")
            Me.dcI_FlagCalcAcc_Rid = MyBase.Columns("I_FlagCalcAcc_Rid")
            Me.dcI_ImpAcconto_Rid = MyBase.Columns("I_ImpAcconto_Rid")
            Me.dcI_AccTot_Rid = MyBase.Columns("I_AccTot_Rid")
            Me.dcI_IAccDov_Rid = MyBase.Columns("I_IAccDov_Rid")
            Me.dcI_IAccVers_Rid = MyBase.Columns("I_IAccVers_Rid")
            Me.dcI_IIAccDov_Rid = MyBase.Columns("I_IIAccDov_Rid")
            Me.dcI_IIAccVers_Rid = MyBase.Columns("I_IIAccVers_Rid")
            Me.dcI_CredUtil_Rid = MyBase.Columns("I_CredUtil_Rid")
            Me.dcCrTaxEti = MyBase.Columns("CrTaxEti")
            Me.dcCrTaxEtiUtiDimFlag = MyBase.Columns("CrTaxEtiUtiDimFlag")
            Me.dcCrTaxEtiUtiDim = MyBase.Columns("CrTaxEtiUtiDim")
            Me.dcCrTaxEtiUtiCom = MyBase.Columns("CrTaxEtiUtiCom")
            Me.dcCrTasSep = MyBase.Columns("CrTasSep")
            Me.dcCrTasSepUtiDimFlag = MyBase.Columns("CrTasSepUtiDimFlag")
            Me.dcCrTasSepUtiDim = MyBase.Columns("CrTasSepUtiDim")
            Me.dcCrTasSepUtiCom = MyBase.Columns("CrTasSepUtiCom")
            Me.dcQ_Q49Imposta = MyBase.Columns("Q_Q49Imposta")
            Me.dcQ_Q49_CalcAcconti = MyBase.Columns("Q_Q49_CalcAcconti")
            Me.dcQ_Q49_AccTot = MyBase.Columns("Q_Q49_AccTot")
            Me.dcQ_Q49_IAccDov = MyBase.Columns("Q_Q49_IAccDov")
            Me.dcQ_Q49_IIAccDov = MyBase.Columns("Q_Q49_IIAccDov")
            Me.dcMS_ImpDov = MyBase.Columns("MS_ImpDov")
            Me.dcMS_Calc_Acc = MyBase.Columns("MS_Calc_Acc")
            Me.dcMS_AccTot = MyBase.Columns("MS_AccTot")
            Me.dcMS_IAcc = MyBase.Columns("MS_IAcc")
            Me.dcMS_IIAcc = MyBase.Columns("MS_IIAcc")
            Me.dcX_TotCreF24_RU = MyBase.Columns("X_TotCreF24_RU")
            Me.dcQ_Q49_IAccDaVers = MyBase.Columns("Q_Q49_IAccDaVers")
            Me.dcQ_Q49_IIAccDaVers = MyBase.Columns("Q_Q49_IIAccDaVers")
            Me.dcMS_IAccDaVers = MyBase.Columns("MS_IAccDaVers")
            Me.dcMS_IIAccDaVers = MyBase.Columns("MS_IIAccDaVers")
            Me.dcI_TotImpRid_Rid = MyBase.Columns("I_TotImpRid_Rid")
            Me.dcCrAdBanche = MyBase.Columns("CrAdBanche")
            Me.dcCrAdBancheUtiDimFlag = MyBase.Columns("CrAdBancheUtiDimFlag")
            Me.dcCrAdBancheUtiDim = MyBase.Columns("CrAdBancheUtiDim")
            Me.dcCrAdBancheUtiCom = MyBase.Columns("CrAdBancheUtiCom")
            Me.dcBancheImpDov = MyBase.Columns("BancheImpDov")
            Me.dcBanche_CalcAcconti = MyBase.Columns("Banche_CalcAcconti")
            Me.dcBanche_AccTot = MyBase.Columns("Banche_AccTot")
            Me.dcBanche_IAccDov = MyBase.Columns("Banche_IAccDov")
            Me.dcBanche_IIAccDov = MyBase.Columns("Banche_IIAccDov")
            Me.dcBanche_IAccDaVers = MyBase.Columns("Banche_IAccDaVers")
            Me.dcBanche_IIAccDaVers = MyBase.Columns("Banche_IIAccDaVers")
            Me.dcX_DaVersare = MyBase.Columns("X_DaVersare")
            Me.dcI_DaVersare = MyBase.Columns("I_DaVersare")
            Me.dcX_DaVersare_Magg = MyBase.Columns("X_DaVersare_Magg")
            Me.dcBanche_DaVersare = MyBase.Columns("Banche_DaVersare")
            Me.dcQ_Q49_DaVersare = MyBase.Columns("Q_Q49_DaVersare")
            Me.dcMS_DaVersare = MyBase.Columns("MS_DaVersare")
            Me.dcIIAccDL124_Calc = MyBase.Columns("IIAccDL124_Calc")
            Me.dcIIAccDL124 = MyBase.Columns("IIAccDL124")
            Me.dcW2_CreIRESDaRX = MyBase.Columns("W2_CreIRESDaRX")
            Me.dcW2_CalcCredIRES = MyBase.Columns("W2_CalcCredIRES")
            Me.dcW2_CreDimAcc = MyBase.Columns("W2_CreDimAcc")
            Me.dcW2_Calc_Acc = MyBase.Columns("W2_Calc_Acc")
            Me.dcW2_Imposta = MyBase.Columns("W2_Imposta")
            Me.dcW2_AccTot = MyBase.Columns("W2_AccTot")
            Me.dcW2_IAcc = MyBase.Columns("W2_IAcc")
            Me.dcW2_IAccDaVers = MyBase.Columns("W2_IAccDaVers")
            Me.dcW2_IIAcc = MyBase.Columns("W2_IIAcc")
            Me.dcW2_IIAccDaVers = MyBase.Columns("W2_IIAccDaVers")
            Me.dcW2_IrpCre = MyBase.Columns("W2_IrpCre")
            Me.dcW_CreIRESDaRX = MyBase.Columns("W_CreIRESDaRX")
            Me.dcW_CalcCredIRES = MyBase.Columns("W_CalcCredIRES")
            Me.dcW_CreDimAcc = MyBase.Columns("W_CreDimAcc")
            Me.dcW_Calc_Acc = MyBase.Columns("W_Calc_Acc")
            Me.dcW_Imposta = MyBase.Columns("W_Imposta")
            Me.dcW_AccTot = MyBase.Columns("W_AccTot")
            Me.dcW_IAcc = MyBase.Columns("W_IAcc")
            Me.dcW_IAccDaVers = MyBase.Columns("W_IAccDaVers")
            Me.dcW_IIAcc = MyBase.Columns("W_IIAcc")
            Me.dcW_IIAccDaVers = MyBase.Columns("W_IIAccDaVers")
            Me.dcW_IrpCre = MyBase.Columns("W_IrpCre")
            Me.dcW2_DaVersare = MyBase.Columns("W2_DaVersare")
            Me.dcW_DaVersare = MyBase.Columns("W_DaVersare")
            Me.dcX_Acc1_Vers = MyBase.Columns("X_Acc1_Vers")
            Me.dcX_Ridetermina_I = MyBase.Columns("X_Ridetermina_I")
            Me.dcX_Ridetermina = MyBase.Columns("X_Ridetermina")
            Me.dcX_AccRid = MyBase.Columns("X_AccRid")
            Me.dcX_IAccDovRid = MyBase.Columns("X_IAccDovRid")
            Me.dcX_IIAccDovRid = MyBase.Columns("X_IIAccDovRid")
            Me.dcX_IAccDaVersRid = MyBase.Columns("X_IAccDaVersRid")
            Me.dcX_IIAccDaVersRid = MyBase.Columns("X_IIAccDaVersRid")
            Me.dcI_IAccVers_Rid_Vers = MyBase.Columns("I_IAccVers_Rid_Vers")
            Me.dcI_Ridetermina_I = MyBase.Columns("I_Ridetermina_I")
            Me.dcI_Ridetermina = MyBase.Columns("I_Ridetermina")
            Me.dcI_AccRid = MyBase.Columns("I_AccRid")
            Me.dcI_IAccDovRid = MyBase.Columns("I_IAccDovRid")
            Me.dcI_IIAccDovRid = MyBase.Columns("I_IIAccDovRid")
            Me.dcI_IAccDaVersRid = MyBase.Columns("I_IAccDaVersRid")
            Me.dcI_IIAccDaVersRid = MyBase.Columns("I_IIAccDaVersRid")
            Me.dcX_Acc1_2004Imp_M_Ver = MyBase.Columns("X_Acc1_2004Imp_M_Ver")
            Me.dcX_Ridetermina_I_Magg = MyBase.Columns("X_Ridetermina_I_Magg")
            Me.dcX_Ridetermina_Magg = MyBase.Columns("X_Ridetermina_Magg")
            Me.dcX_AccRid_Magg = MyBase.Columns("X_AccRid_Magg")
            Me.dcX_IAccDovRid_Magg = MyBase.Columns("X_IAccDovRid_Magg")
            Me.dcX_IIAccDovRid_Magg = MyBase.Columns("X_IIAccDovRid_Magg")
            Me.dcX_IAccDaVersRid_Magg = MyBase.Columns("X_IAccDaVersRid_Magg")
            Me.dcX_IIAccDaVersRid_Mag = MyBase.Columns("X_IIAccDaVersRid_Mag")
            Me.dcBanche_IAccDaVe_Vers = MyBase.Columns("Banche_IAccDaVe_Vers")
            Me.dcBanche_Ridetermina_I = MyBase.Columns("Banche_Ridetermina_I")
            Me.dcBanche_Ridetermina = MyBase.Columns("Banche_Ridetermina")
            Me.dcBanche_AccRid = MyBase.Columns("Banche_AccRid")
            Me.dcBanche_IAccDovRid = MyBase.Columns("Banche_IAccDovRid")
            Me.dcBanche_IIAccDovRid = MyBase.Columns("Banche_IIAccDovRid")
            Me.dcBanche_IAccDaVersRid = MyBase.Columns("Banche_IAccDaVersRid")
            Me.dcBanche_IIAccDaVersRi = MyBase.Columns("Banche_IIAccDaVersRi")
            Me.dcQ_Q49_IAccDaVer_Vers = MyBase.Columns("Q_Q49_IAccDaVer_Vers")
            Me.dcQ_Q49_Ridetermina_I = MyBase.Columns("Q_Q49_Ridetermina_I")
            Me.dcQ_Q49_Ridetermina = MyBase.Columns("Q_Q49_Ridetermina")
            Me.dcQ_Q49_AccRid = MyBase.Columns("Q_Q49_AccRid")
            Me.dcQ_Q49_IAccDovRid = MyBase.Columns("Q_Q49_IAccDovRid")
            Me.dcQ_Q49_IIAccDovRid = MyBase.Columns("Q_Q49_IIAccDovRid")
            Me.dcQ_Q49_IAccDaVersRid = MyBase.Columns("Q_Q49_IAccDaVersRid")
            Me.dcQ_Q49_IIAccDaVersRid = MyBase.Columns("Q_Q49_IIAccDaVersRid")
            Me.dcMS_IAccDaVers_Vers = MyBase.Columns("MS_IAccDaVers_Vers")
            Me.dcMS_Ridetermina_I = MyBase.Columns("MS_Ridetermina_I")
            Me.dcMS_Ridetermina = MyBase.Columns("MS_Ridetermina")
            Me.dcMS_AccRid = MyBase.Columns("MS_AccRid")
            Me.dcMS_IAccDovRid = MyBase.Columns("MS_IAccDovRid")
            Me.dcMS_IIAccDovRid = MyBase.Columns("MS_IIAccDovRid")
            Me.dcMS_IAccDaVersRid = MyBase.Columns("MS_IAccDaVersRid")
            Me.dcMS_IIAccDaVersRid = MyBase.Columns("MS_IIAccDaVersRid")
            Me.dcW2_IAccDaVers_Vers = MyBase.Columns("W2_IAccDaVers_Vers")
            Me.dcW2_Ridetermina_I = MyBase.Columns("W2_Ridetermina_I")
            Me.dcW2_Ridetermina = MyBase.Columns("W2_Ridetermina")
            Me.dcW2_AccRid = MyBase.Columns("W2_AccRid")
            Me.dcW2_IAccDovRid = MyBase.Columns("W2_IAccDovRid")
            Me.dcW2_IIAccDovRid = MyBase.Columns("W2_IIAccDovRid")
            Me.dcW2_IAccDaVersRid = MyBase.Columns("W2_IAccDaVersRid")
            Me.dcW2_IIAccDaVersRid = MyBase.Columns("W2_IIAccDaVersRid")
            Me.dcW_IAccDaVers_Vers = MyBase.Columns("W_IAccDaVers_Vers")
            Me.dcW_Ridetermina_I = MyBase.Columns("W_Ridetermina_I")
            Me.dcW_Ridetermina = MyBase.Columns("W_Ridetermina")
            Me.dcW_AccRid = MyBase.Columns("W_AccRid")
            Me.dcW_IAccDovRid = MyBase.Columns("W_IAccDovRid")
            Me.dcW_IIAccDovRid = MyBase.Columns("W_IIAccDovRid")
            Me.dcW_IAccDaVersRid = MyBase.Columns("W_IAccDaVersRid")
            Me.dcW_IIAccDaVersRid = MyBase.Columns("W_IIAccDaVersRid")
            Me.dcSimulaRide = MyBase.Columns("SimulaRide")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub
        
    End Class
    
End Class
