' Gives typed access to the _760_155 table of the ds760_Obbligatori dataset. The table class hands
' out its columns as read-only DataColumn properties and wraps counting, indexing, row creation,
' adding, removing, enumeration and a three-part key lookup. The row class reads and writes fields
' as strings. NewRowFromBuilder makes the table build its rows as _760_155Row, and each row caches
' its owning table when it is constructed so its properties can pass that table's column objects
' to GetFieldString and SetField. The column properties just return the dc fields, which is why
' Clone runs InitVars on its copy before returning it.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_Obbligatori
    Inherits DataSetBase
	
	Partial Public Class _760_155DataTable
		Inherits DataTableBase
		Implements System.Collections.IEnumerable
		
		''' <summary>
		''' Each Column property returns the DataColumn object held in its dc field, not a value.
		''' Pass it to a row's indexer, as the row properties below do, or read its ColumnName for
		''' Select and DataView filter expressions. The object belongs to this table instance, so
		''' using it with a row of another table, a Clone of this one included, makes the row
		''' indexer throw ArgumentException.
		''' </summary>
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
		
		''' <summary>
		''' This is the column FindByKey matches its first argument against, so changing which
		''' column this returns, or its place in the primary key, changes what every FindByKey call
		''' compares ChiavePadre with.
		''' </summary>
		Public ReadOnly Property ChiavePadreColumn() As System.Data.DataColumn
			Get
				Return Me.dcChiavePadre
			End Get
		End Property
		
		''' <summary>
		''' When the primary key is set as FindByKey expects, a row with the same ChiavePadre but a
		''' different value here counts as a distinct key. For example, ("P1","C1","A") and
		''' ("P1","C2","A") can both be added without a ConstraintException.
		''' </summary>
		Public ReadOnly Property ChiaveCustomColumn() As System.Data.DataColumn
			Get
				Return Me.dcChiaveCustom
			End Get
		End Property
		
		Public ReadOnly Property CalcAccColumn() As System.Data.DataColumn
			Get
				Return Me.dcCalcAcc
			End Get
		End Property
		
		''' <summary>
		''' From here on the accessors come in prefix families (X_, I_, Q_Q49_, MS_, Banche, W2_,
		''' W_) that repeat similar suffixes, but each returns its own field. A value for any of
		''' them is read as row(table.X_Int70Column), which gives an Object that is DBNull.Value
		''' when the field is empty.
		''' </summary>
		Public ReadOnly Property X_Int70Column() As System.Data.DataColumn
			Get
				Return Me.dcX_Int70
			End Get
		End Property
		
		Public ReadOnly Property X_CreIRESDaRXColumn() As System.Data.DataColumn
			Get
				Return Me.dcX_CreIRESDaRX
			End Get
		End Property
		
		Public ReadOnly Property X_CreIRESDaCNMColumn() As System.Data.DataColumn
			Get
				Return Me.dcX_CreIRESDaCNM
			End Get
		End Property
		
		Public ReadOnly Property X_CreDimAccColumn() As System.Data.DataColumn
			Get
				Return Me.dcX_CreDimAcc
			End Get
		End Property
		
		Public ReadOnly Property x_CalcCredIRESColumn() As System.Data.DataColumn
			Get
				Return Me.dcx_CalcCredIRES
			End Get
		End Property
		
		Public ReadOnly Property X_CreDimAccRUBancheColumn() As System.Data.DataColumn
			Get
				Return Me.dcX_CreDimAccRUBanche
			End Get
		End Property
		
		Public ReadOnly Property X_CreDimAccRUDiCuiColumn() As System.Data.DataColumn
			Get
				Return Me.dcX_CreDimAccRUDiCui
			End Get
		End Property
		
		Public ReadOnly Property X_CreDimAccRUColumn() As System.Data.DataColumn
			Get
				Return Me.dcX_CreDimAccRU
			End Get
		End Property
		
		Public ReadOnly Property X_Calc_AccontiColumn() As System.Data.DataColumn
			Get
				Return Me.dcX_Calc_Acconti
			End Get
		End Property
		
		Public ReadOnly Property X_ImpSogIrpegCNColumn() As System.Data.DataColumn
			Get
				Return Me.dcX_ImpSogIrpegCN
			End Get
		End Property
		
		Public ReadOnly Property X_ImpSogIrpegColumn() As System.Data.DataColumn
			Get
				Return Me.dcX_ImpSogIrpeg
			End Get
		End Property
		
		Public ReadOnly Property X_Acc98Column() As System.Data.DataColumn
			Get
				Return Me.dcX_Acc98
			End Get
		End Property
		
		Public ReadOnly Property X_Acc1Column() As System.Data.DataColumn
			Get
				Return Me.dcX_Acc1
			End Get
		End Property
		
		Public ReadOnly Property X_Acc1_2004ImpColumn() As System.Data.DataColumn
			Get
				Return Me.dcX_Acc1_2004Imp
			End Get
		End Property
		
		Public ReadOnly Property X_Acc2Column() As System.Data.DataColumn
			Get
				Return Me.dcX_Acc2
			End Get
		End Property
		
		Public ReadOnly Property X_Acc2_2004ImpColumn() As System.Data.DataColumn
			Get
				Return Me.dcX_Acc2_2004Imp
			End Get
		End Property
		
		Public ReadOnly Property X_IrpCreColumn() As System.Data.DataColumn
			Get
				Return Me.dcX_IrpCre
			End Get
		End Property
		
		''' <summary>
		''' The _Magg accessors from here to X_IrpCre_MaggColumn pair by name with the unsuffixed X_
		''' accessors above. Each is a separate field and column, so code that fills or reads both
		''' sets has to name both columns; writing one leaves its twin unchanged.
		''' </summary>
		Public ReadOnly Property X_CreIRESDaRX_MaggColumn() As System.Data.DataColumn
			Get
				Return Me.dcX_CreIRESDaRX_Magg
			End Get
		End Property
		
		Public ReadOnly Property X_CalcCredIRES_MaggColumn() As System.Data.DataColumn
			Get
				Return Me.dcX_CalcCredIRES_Magg
			End Get
		End Property
		
		Public ReadOnly Property X_CreDimAcc_MaggColumn() As System.Data.DataColumn
			Get
				Return Me.dcX_CreDimAcc_Magg
			End Get
		End Property
		
		Public ReadOnly Property X_Calc_Acconti_MaggColumn() As System.Data.DataColumn
			Get
				Return Me.dcX_Calc_Acconti_Magg
			End Get
		End Property
		
		Public ReadOnly Property X_ImpSogIrpeg_MaggColumn() As System.Data.DataColumn
			Get
				Return Me.dcX_ImpSogIrpeg_Magg
			End Get
		End Property
		
		Public ReadOnly Property X_Acc98_MaggColumn() As System.Data.DataColumn
			Get
				Return Me.dcX_Acc98_Magg
			End Get
		End Property
		
		Public ReadOnly Property X_Acc1_MaggColumn() As System.Data.DataColumn
			Get
				Return Me.dcX_Acc1_Magg
			End Get
		End Property
		
		Public ReadOnly Property X_Acc1_2004Imp_MaggColumn() As System.Data.DataColumn
			Get
				Return Me.dcX_Acc1_2004Imp_Magg
			End Get
		End Property
		
		Public ReadOnly Property X_Acc2_MaggColumn() As System.Data.DataColumn
			Get
				Return Me.dcX_Acc2_Magg
			End Get
		End Property
		
		Public ReadOnly Property X_Acc2_2004Imp_MaggColumn() As System.Data.DataColumn
			Get
				Return Me.dcX_Acc2_2004Imp_Magg
			End Get
		End Property
		
		Public ReadOnly Property X_IrpCre_MaggColumn() As System.Data.DataColumn
			Get
				Return Me.dcX_IrpCre_Magg
			End Get
		End Property
		
		Public ReadOnly Property I_CodRegColumn() As System.Data.DataColumn
			Get
				Return Me.dcI_CodReg
			End Get
		End Property
		
		Public ReadOnly Property I_DesReg_IrapColumn() As System.Data.DataColumn
			Get
				Return Me.dcI_DesReg_Irap
			End Get
		End Property
		
		Public ReadOnly Property I_CreIrapColumn() As System.Data.DataColumn
			Get
				Return Me.dcI_CreIrap
			End Get
		End Property
		
		Public ReadOnly Property I_CalcCredIRAPColumn() As System.Data.DataColumn
			Get
				Return Me.dcI_CalcCredIRAP
			End Get
		End Property
		
		Public ReadOnly Property I_CreDimAccColumn() As System.Data.DataColumn
			Get
				Return Me.dcI_CreDimAcc
			End Get
		End Property
		
		Public ReadOnly Property I_FlagCalcAcc_RidColumn() As System.Data.DataColumn
			Get
				Return Me.dcI_FlagCalcAcc_Rid
			End Get
		End Property
		
		Public ReadOnly Property I_ImpAcconto_RidColumn() As System.Data.DataColumn
			Get
				Return Me.dcI_ImpAcconto_Rid
			End Get
		End Property
		
		Public ReadOnly Property I_AccTot_RidColumn() As System.Data.DataColumn
			Get
				Return Me.dcI_AccTot_Rid
			End Get
		End Property
		
		Public ReadOnly Property I_IAccDov_RidColumn() As System.Data.DataColumn
			Get
				Return Me.dcI_IAccDov_Rid
			End Get
		End Property
		
		Public ReadOnly Property I_IAccVers_RidColumn() As System.Data.DataColumn
			Get
				Return Me.dcI_IAccVers_Rid
			End Get
		End Property
		
		Public ReadOnly Property I_IIAccDov_RidColumn() As System.Data.DataColumn
			Get
				Return Me.dcI_IIAccDov_Rid
			End Get
		End Property
		
		Public ReadOnly Property I_IIAccVers_RidColumn() As System.Data.DataColumn
			Get
				Return Me.dcI_IIAccVers_Rid
			End Get
		End Property
		
		Public ReadOnly Property I_CredUtil_RidColumn() As System.Data.DataColumn
			Get
				Return Me.dcI_CredUtil_Rid
			End Get
		End Property
		
		''' <summary>
		''' The CrTaxEti, CrTasSep and CrAdBanche accessors each come as a base column plus
		''' UtiDimFlag, UtiDim and UtiCom variants, four columns apiece, and each value is read or
		''' written separately through the row indexer.
		''' </summary>
		Public ReadOnly Property CrTaxEtiColumn() As System.Data.DataColumn
			Get
				Return Me.dcCrTaxEti
			End Get
		End Property
		
		Public ReadOnly Property CrTaxEtiUtiDimFlagColumn() As System.Data.DataColumn
			Get
				Return Me.dcCrTaxEtiUtiDimFlag
			End Get
		End Property
		
		Public ReadOnly Property CrTaxEtiUtiDimColumn() As System.Data.DataColumn
			Get
				Return Me.dcCrTaxEtiUtiDim
			End Get
		End Property
		
		Public ReadOnly Property CrTaxEtiUtiComColumn() As System.Data.DataColumn
			Get
				Return Me.dcCrTaxEtiUtiCom
			End Get
		End Property
		
		Public ReadOnly Property CrTasSepColumn() As System.Data.DataColumn
			Get
				Return Me.dcCrTasSep
			End Get
		End Property
		
		Public ReadOnly Property CrTasSepUtiDimFlagColumn() As System.Data.DataColumn
			Get
				Return Me.dcCrTasSepUtiDimFlag
			End Get
		End Property
		
		Public ReadOnly Property CrTasSepUtiDimColumn() As System.Data.DataColumn
			Get
				Return Me.dcCrTasSepUtiDim
			End Get
		End Property
		
		Public ReadOnly Property CrTasSepUtiComColumn() As System.Data.DataColumn
			Get
				Return Me.dcCrTasSepUtiCom
			End Get
		End Property
		
		Public ReadOnly Property Q_Q49ImpostaColumn() As System.Data.DataColumn
			Get
				Return Me.dcQ_Q49Imposta
			End Get
		End Property
		
		Public ReadOnly Property Q_Q49_CalcAccontiColumn() As System.Data.DataColumn
			Get
				Return Me.dcQ_Q49_CalcAcconti
			End Get
		End Property
		
		Public ReadOnly Property Q_Q49_AccTotColumn() As System.Data.DataColumn
			Get
				Return Me.dcQ_Q49_AccTot
			End Get
		End Property
		
		Public ReadOnly Property Q_Q49_IAccDovColumn() As System.Data.DataColumn
			Get
				Return Me.dcQ_Q49_IAccDov
			End Get
		End Property
		
		Public ReadOnly Property Q_Q49_IIAccDovColumn() As System.Data.DataColumn
			Get
				Return Me.dcQ_Q49_IIAccDov
			End Get
		End Property
		
		Public ReadOnly Property MS_ImpDovColumn() As System.Data.DataColumn
			Get
				Return Me.dcMS_ImpDov
			End Get
		End Property
		
		Public ReadOnly Property MS_Calc_AccColumn() As System.Data.DataColumn
			Get
				Return Me.dcMS_Calc_Acc
			End Get
		End Property
		
		Public ReadOnly Property MS_AccTotColumn() As System.Data.DataColumn
			Get
				Return Me.dcMS_AccTot
			End Get
		End Property
		
		Public ReadOnly Property MS_IAccColumn() As System.Data.DataColumn
			Get
				Return Me.dcMS_IAcc
			End Get
		End Property
		
		Public ReadOnly Property MS_IIAccColumn() As System.Data.DataColumn
			Get
				Return Me.dcMS_IIAcc
			End Get
		End Property
		
		Public ReadOnly Property X_TotCreF24_RUColumn() As System.Data.DataColumn
			Get
				Return Me.dcX_TotCreF24_RU
			End Get
		End Property
		
		''' <summary>
		''' These DaVers accessors for Q_Q49 and MS, like X_TotCreF24_RU just above, sit apart from
		''' the rest of their families, so a search that follows the order of the file, rather than
		''' the prefix, will miss them.
		''' </summary>
		Public ReadOnly Property Q_Q49_IAccDaVersColumn() As System.Data.DataColumn
			Get
				Return Me.dcQ_Q49_IAccDaVers
			End Get
		End Property
		
		Public ReadOnly Property Q_Q49_IIAccDaVersColumn() As System.Data.DataColumn
			Get
				Return Me.dcQ_Q49_IIAccDaVers
			End Get
		End Property
		
		Public ReadOnly Property MS_IAccDaVersColumn() As System.Data.DataColumn
			Get
				Return Me.dcMS_IAccDaVers
			End Get
		End Property
		
		Public ReadOnly Property MS_IIAccDaVersColumn() As System.Data.DataColumn
			Get
				Return Me.dcMS_IIAccDaVers
			End Get
		End Property
		
		Public ReadOnly Property I_TotImpRid_RidColumn() As System.Data.DataColumn
			Get
				Return Me.dcI_TotImpRid_Rid
			End Get
		End Property
		
		Public ReadOnly Property CrAdBancheColumn() As System.Data.DataColumn
			Get
				Return Me.dcCrAdBanche
			End Get
		End Property
		
		Public ReadOnly Property CrAdBancheUtiDimFlagColumn() As System.Data.DataColumn
			Get
				Return Me.dcCrAdBancheUtiDimFlag
			End Get
		End Property
		
		Public ReadOnly Property CrAdBancheUtiDimColumn() As System.Data.DataColumn
			Get
				Return Me.dcCrAdBancheUtiDim
			End Get
		End Property
		
		Public ReadOnly Property CrAdBancheUtiComColumn() As System.Data.DataColumn
			Get
				Return Me.dcCrAdBancheUtiCom
			End Get
		End Property
		
		Public ReadOnly Property BancheImpDovColumn() As System.Data.DataColumn
			Get
				Return Me.dcBancheImpDov
			End Get
		End Property
		
		Public ReadOnly Property Banche_CalcAccontiColumn() As System.Data.DataColumn
			Get
				Return Me.dcBanche_CalcAcconti
			End Get
		End Property
		
		Public ReadOnly Property Banche_AccTotColumn() As System.Data.DataColumn
			Get
				Return Me.dcBanche_AccTot
			End Get
		End Property
		
		Public ReadOnly Property Banche_IAccDovColumn() As System.Data.DataColumn
			Get
				Return Me.dcBanche_IAccDov
			End Get
		End Property
		
		Public ReadOnly Property Banche_IIAccDovColumn() As System.Data.DataColumn
			Get
				Return Me.dcBanche_IIAccDov
			End Get
		End Property
		
		Public ReadOnly Property Banche_IAccDaVersColumn() As System.Data.DataColumn
			Get
				Return Me.dcBanche_IAccDaVers
			End Get
		End Property
		
		Public ReadOnly Property Banche_IIAccDaVersColumn() As System.Data.DataColumn
			Get
				Return Me.dcBanche_IIAccDaVers
			End Get
		End Property
		
		''' <summary>
		''' Each family has its own DaVersare column, including W2_ and W_ further down. Reading
		''' them all for one row takes one indexer call per column, for example
		''' row(table.X_DaVersareColumn) and then row(table.I_DaVersareColumn).
		''' </summary>
		Public ReadOnly Property X_DaVersareColumn() As System.Data.DataColumn
			Get
				Return Me.dcX_DaVersare
			End Get
		End Property
		
		Public ReadOnly Property I_DaVersareColumn() As System.Data.DataColumn
			Get
				Return Me.dcI_DaVersare
			End Get
		End Property
		
		Public ReadOnly Property X_DaVersare_MaggColumn() As System.Data.DataColumn
			Get
				Return Me.dcX_DaVersare_Magg
			End Get
		End Property
		
		Public ReadOnly Property Banche_DaVersareColumn() As System.Data.DataColumn
			Get
				Return Me.dcBanche_DaVersare
			End Get
		End Property
		
		Public ReadOnly Property Q_Q49_DaVersareColumn() As System.Data.DataColumn
			Get
				Return Me.dcQ_Q49_DaVersare
			End Get
		End Property
		
		Public ReadOnly Property MS_DaVersareColumn() As System.Data.DataColumn
			Get
				Return Me.dcMS_DaVersare
			End Get
		End Property
		
		Public ReadOnly Property IIAccDL124_CalcColumn() As System.Data.DataColumn
			Get
				Return Me.dcIIAccDL124_Calc
			End Get
		End Property
		
		Public ReadOnly Property IIAccDL124Column() As System.Data.DataColumn
			Get
				Return Me.dcIIAccDL124
			End Get
		End Property
		
		''' <summary>
		''' The W2_ accessors from here to W2_IrpCreColumn use the same suffixes, in the same order,
		''' as the W_ accessors that start at W_CreIRESDaRXColumn. That order can be relied on when
		''' mapping one set onto the other.
		''' </summary>
		Public ReadOnly Property W2_CreIRESDaRXColumn() As System.Data.DataColumn
			Get
				Return Me.dcW2_CreIRESDaRX
			End Get
		End Property
		
		Public ReadOnly Property W2_CalcCredIRESColumn() As System.Data.DataColumn
			Get
				Return Me.dcW2_CalcCredIRES
			End Get
		End Property
		
		Public ReadOnly Property W2_CreDimAccColumn() As System.Data.DataColumn
			Get
				Return Me.dcW2_CreDimAcc
			End Get
		End Property
		
		Public ReadOnly Property W2_Calc_AccColumn() As System.Data.DataColumn
			Get
				Return Me.dcW2_Calc_Acc
			End Get
		End Property
		
		Public ReadOnly Property W2_ImpostaColumn() As System.Data.DataColumn
			Get
				Return Me.dcW2_Imposta
			End Get
		End Property
		
		Public ReadOnly Property W2_AccTotColumn() As System.Data.DataColumn
			Get
				Return Me.dcW2_AccTot
			End Get
		End Property
		
		Public ReadOnly Property W2_IAccColumn() As System.Data.DataColumn
			Get
				Return Me.dcW2_IAcc
			End Get
		End Property
		
		Public ReadOnly Property W2_IAccDaVersColumn() As System.Data.DataColumn
			Get
				Return Me.dcW2_IAccDaVers
			End Get
		End Property
		
		Public ReadOnly Property W2_IIAccColumn() As System.Data.DataColumn
			Get
				Return Me.dcW2_IIAcc
			End Get
		End Property
		
		Public ReadOnly Property W2_IIAccDaVersColumn() As System.Data.DataColumn
			Get
				Return Me.dcW2_IIAccDaVers
			End Get
		End Property
		
		Public ReadOnly Property W2_IrpCreColumn() As System.Data.DataColumn
			Get
				Return Me.dcW2_IrpCre
			End Get
		End Property
		
		Public ReadOnly Property W_CreIRESDaRXColumn() As System.Data.DataColumn
			Get
				Return Me.dcW_CreIRESDaRX
			End Get
		End Property
		
		Public ReadOnly Property W_CalcCredIRESColumn() As System.Data.DataColumn
			Get
				Return Me.dcW_CalcCredIRES
			End Get
		End Property
		
		Public ReadOnly Property W_CreDimAccColumn() As System.Data.DataColumn
			Get
				Return Me.dcW_CreDimAcc
			End Get
		End Property
		
		Public ReadOnly Property W_Calc_AccColumn() As System.Data.DataColumn
			Get
				Return Me.dcW_Calc_Acc
			End Get
		End Property
		
		Public ReadOnly Property W_ImpostaColumn() As System.Data.DataColumn
			Get
				Return Me.dcW_Imposta
			End Get
		End Property
		
		Public ReadOnly Property W_AccTotColumn() As System.Data.DataColumn
			Get
				Return Me.dcW_AccTot
			End Get
		End Property
		
		Public ReadOnly Property W_IAccColumn() As System.Data.DataColumn
			Get
				Return Me.dcW_IAcc
			End Get
		End Property
		
		Public ReadOnly Property W_IAccDaVersColumn() As System.Data.DataColumn
			Get
				Return Me.dcW_IAccDaVers
			End Get
		End Property
		
		Public ReadOnly Property W_IIAccColumn() As System.Data.DataColumn
			Get
				Return Me.dcW_IIAcc
			End Get
		End Property
		
		Public ReadOnly Property W_IIAccDaVersColumn() As System.Data.DataColumn
			Get
				Return Me.dcW_IIAccDaVers
			End Get
		End Property
		
		Public ReadOnly Property W_IrpCreColumn() As System.Data.DataColumn
			Get
				Return Me.dcW_IrpCre
			End Get
		End Property
		
		Public ReadOnly Property W2_DaVersareColumn() As System.Data.DataColumn
			Get
				Return Me.dcW2_DaVersare
			End Get
		End Property
		
		Public ReadOnly Property W_DaVersareColumn() As System.Data.DataColumn
			Get
				Return Me.dcW_DaVersare
			End Get
		End Property
		
		''' <summary>
		''' This opens a block where each of eight families (X_, I_, X_ _Magg, Banche, Q_Q49, MS, W2
		''' and W) gets a _Vers column, then Ridetermina_I, Ridetermina and AccRid, then four Dov
		''' and DaVers Rid columns. That is eight accessors per family and 64 in all.
		''' </summary>
		Public ReadOnly Property X_Acc1_VersColumn() As System.Data.DataColumn
			Get
				Return Me.dcX_Acc1_Vers
			End Get
		End Property
		
		Public ReadOnly Property X_Ridetermina_IColumn() As System.Data.DataColumn
			Get
				Return Me.dcX_Ridetermina_I
			End Get
		End Property
		
		Public ReadOnly Property X_RideterminaColumn() As System.Data.DataColumn
			Get
				Return Me.dcX_Ridetermina
			End Get
		End Property
		
		Public ReadOnly Property X_AccRidColumn() As System.Data.DataColumn
			Get
				Return Me.dcX_AccRid
			End Get
		End Property
		
		Public ReadOnly Property X_IAccDovRidColumn() As System.Data.DataColumn
			Get
				Return Me.dcX_IAccDovRid
			End Get
		End Property
		
		Public ReadOnly Property X_IIAccDovRidColumn() As System.Data.DataColumn
			Get
				Return Me.dcX_IIAccDovRid
			End Get
		End Property
		
		Public ReadOnly Property X_IAccDaVersRidColumn() As System.Data.DataColumn
			Get
				Return Me.dcX_IAccDaVersRid
			End Get
		End Property
		
		Public ReadOnly Property X_IIAccDaVersRidColumn() As System.Data.DataColumn
			Get
				Return Me.dcX_IIAccDaVersRid
			End Get
		End Property
		
		Public ReadOnly Property I_IAccVers_Rid_VersColumn() As System.Data.DataColumn
			Get
				Return Me.dcI_IAccVers_Rid_Vers
			End Get
		End Property
		
		Public ReadOnly Property I_Ridetermina_IColumn() As System.Data.DataColumn
			Get
				Return Me.dcI_Ridetermina_I
			End Get
		End Property
		
		Public ReadOnly Property I_RideterminaColumn() As System.Data.DataColumn
			Get
				Return Me.dcI_Ridetermina
			End Get
		End Property
		
		Public ReadOnly Property I_AccRidColumn() As System.Data.DataColumn
			Get
				Return Me.dcI_AccRid
			End Get
		End Property
		
		Public ReadOnly Property I_IAccDovRidColumn() As System.Data.DataColumn
			Get
				Return Me.dcI_IAccDovRid
			End Get
		End Property
		
		Public ReadOnly Property I_IIAccDovRidColumn() As System.Data.DataColumn
			Get
				Return Me.dcI_IIAccDovRid
			End Get
		End Property
		
		Public ReadOnly Property I_IAccDaVersRidColumn() As System.Data.DataColumn
			Get
				Return Me.dcI_IAccDaVersRid
			End Get
		End Property
		
		Public ReadOnly Property I_IIAccDaVersRidColumn() As System.Data.DataColumn
			Get
				Return Me.dcI_IIAccDaVersRid
			End Get
		End Property
		
		''' <summary>
		''' Some names in this block differ from their neighbours' pattern, namely
		''' X_Acc1_2004Imp_M_Ver, X_IIAccDaVersRid_Mag, Banche_IAccDaVe_Vers and
		''' Banche_IIAccDaVersRi. Each field uses the same spelling as its property, so property or
		''' column names built from the pattern will not match them.
		''' </summary>
		Public ReadOnly Property X_Acc1_2004Imp_M_VerColumn() As System.Data.DataColumn
			Get
				Return Me.dcX_Acc1_2004Imp_M_Ver
			End Get
		End Property
		
		Public ReadOnly Property X_Ridetermina_I_MaggColumn() As System.Data.DataColumn
			Get
				Return Me.dcX_Ridetermina_I_Magg
			End Get
		End Property
		
		Public ReadOnly Property X_Ridetermina_MaggColumn() As System.Data.DataColumn
			Get
				Return Me.dcX_Ridetermina_Magg
			End Get
		End Property
		
		Public ReadOnly Property X_AccRid_MaggColumn() As System.Data.DataColumn
			Get
				Return Me.dcX_AccRid_Magg
			End Get
		End Property
		
		Public ReadOnly Property X_IAccDovRid_MaggColumn() As System.Data.DataColumn
			Get
				Return Me.dcX_IAccDovRid_Magg
			End Get
		End Property
		
		Public ReadOnly Property X_IIAccDovRid_MaggColumn() As System.Data.DataColumn
			Get
				Return Me.dcX_IIAccDovRid_Magg
			End Get
		End Property
		
		Public ReadOnly Property X_IAccDaVersRid_MaggColumn() As System.Data.DataColumn
			Get
				Return Me.dcX_IAccDaVersRid_Magg
			End Get
		End Property
		
		Public ReadOnly Property X_IIAccDaVersRid_MagColumn() As System.Data.DataColumn
			Get
				Return Me.dcX_IIAccDaVersRid_Mag
			End Get
		End Property
		
		Public ReadOnly Property Banche_IAccDaVe_VersColumn() As System.Data.DataColumn
			Get
				Return Me.dcBanche_IAccDaVe_Vers
			End Get
		End Property
		
		Public ReadOnly Property Banche_Ridetermina_IColumn() As System.Data.DataColumn
			Get
				Return Me.dcBanche_Ridetermina_I
			End Get
		End Property
		
		Public ReadOnly Property Banche_RideterminaColumn() As System.Data.DataColumn
			Get
				Return Me.dcBanche_Ridetermina
			End Get
		End Property
		
		Public ReadOnly Property Banche_AccRidColumn() As System.Data.DataColumn
			Get
				Return Me.dcBanche_AccRid
			End Get
		End Property
		
		Public ReadOnly Property Banche_IAccDovRidColumn() As System.Data.DataColumn
			Get
				Return Me.dcBanche_IAccDovRid
			End Get
		End Property
		
		Public ReadOnly Property Banche_IIAccDovRidColumn() As System.Data.DataColumn
			Get
				Return Me.dcBanche_IIAccDovRid
			End Get
		End Property
		
		Public ReadOnly Property Banche_IAccDaVersRidColumn() As System.Data.DataColumn
			Get
				Return Me.dcBanche_IAccDaVersRid
			End Get
		End Property
		
		Public ReadOnly Property Banche_IIAccDaVersRiColumn() As System.Data.DataColumn
			Get
				Return Me.dcBanche_IIAccDaVersRi
			End Get
		End Property
		
		Public ReadOnly Property Q_Q49_IAccDaVer_VersColumn() As System.Data.DataColumn
			Get
				Return Me.dcQ_Q49_IAccDaVer_Vers
			End Get
		End Property
		
		Public ReadOnly Property Q_Q49_Ridetermina_IColumn() As System.Data.DataColumn
			Get
				Return Me.dcQ_Q49_Ridetermina_I
			End Get
		End Property
		
		Public ReadOnly Property Q_Q49_RideterminaColumn() As System.Data.DataColumn
			Get
				Return Me.dcQ_Q49_Ridetermina
			End Get
		End Property
		
		Public ReadOnly Property Q_Q49_AccRidColumn() As System.Data.DataColumn
			Get
				Return Me.dcQ_Q49_AccRid
			End Get
		End Property
		
		Public ReadOnly Property Q_Q49_IAccDovRidColumn() As System.Data.DataColumn
			Get
				Return Me.dcQ_Q49_IAccDovRid
			End Get
		End Property
		
		Public ReadOnly Property Q_Q49_IIAccDovRidColumn() As System.Data.DataColumn
			Get
				Return Me.dcQ_Q49_IIAccDovRid
			End Get
		End Property
		
		Public ReadOnly Property Q_Q49_IAccDaVersRidColumn() As System.Data.DataColumn
			Get
				Return Me.dcQ_Q49_IAccDaVersRid
			End Get
		End Property
		
		Public ReadOnly Property Q_Q49_IIAccDaVersRidColumn() As System.Data.DataColumn
			Get
				Return Me.dcQ_Q49_IIAccDaVersRid
			End Get
		End Property
		
		Public ReadOnly Property MS_IAccDaVers_VersColumn() As System.Data.DataColumn
			Get
				Return Me.dcMS_IAccDaVers_Vers
			End Get
		End Property
		
		Public ReadOnly Property MS_Ridetermina_IColumn() As System.Data.DataColumn
			Get
				Return Me.dcMS_Ridetermina_I
			End Get
		End Property
		
		Public ReadOnly Property MS_RideterminaColumn() As System.Data.DataColumn
			Get
				Return Me.dcMS_Ridetermina
			End Get
		End Property
		
		Public ReadOnly Property MS_AccRidColumn() As System.Data.DataColumn
			Get
				Return Me.dcMS_AccRid
			End Get
		End Property
		
		Public ReadOnly Property MS_IAccDovRidColumn() As System.Data.DataColumn
			Get
				Return Me.dcMS_IAccDovRid
			End Get
		End Property
		
		Public ReadOnly Property MS_IIAccDovRidColumn() As System.Data.DataColumn
			Get
				Return Me.dcMS_IIAccDovRid
			End Get
		End Property
		
		Public ReadOnly Property MS_IAccDaVersRidColumn() As System.Data.DataColumn
			Get
				Return Me.dcMS_IAccDaVersRid
			End Get
		End Property
		
		Public ReadOnly Property MS_IIAccDaVersRidColumn() As System.Data.DataColumn
			Get
				Return Me.dcMS_IIAccDaVersRid
			End Get
		End Property
		
		Public ReadOnly Property W2_IAccDaVers_VersColumn() As System.Data.DataColumn
			Get
				Return Me.dcW2_IAccDaVers_Vers
			End Get
		End Property
		
		Public ReadOnly Property W2_Ridetermina_IColumn() As System.Data.DataColumn
			Get
				Return Me.dcW2_Ridetermina_I
			End Get
		End Property
		
		Public ReadOnly Property W2_RideterminaColumn() As System.Data.DataColumn
			Get
				Return Me.dcW2_Ridetermina
			End Get
		End Property
		
		Public ReadOnly Property W2_AccRidColumn() As System.Data.DataColumn
			Get
				Return Me.dcW2_AccRid
			End Get
		End Property
		
		Public ReadOnly Property W2_IAccDovRidColumn() As System.Data.DataColumn
			Get
				Return Me.dcW2_IAccDovRid
			End Get
		End Property
		
		Public ReadOnly Property W2_IIAccDovRidColumn() As System.Data.DataColumn
			Get
				Return Me.dcW2_IIAccDovRid
			End Get
		End Property
		
		Public ReadOnly Property W2_IAccDaVersRidColumn() As System.Data.DataColumn
			Get
				Return Me.dcW2_IAccDaVersRid
			End Get
		End Property
		
		Public ReadOnly Property W2_IIAccDaVersRidColumn() As System.Data.DataColumn
			Get
				Return Me.dcW2_IIAccDaVersRid
			End Get
		End Property
		
		Public ReadOnly Property W_IAccDaVers_VersColumn() As System.Data.DataColumn
			Get
				Return Me.dcW_IAccDaVers_Vers
			End Get
		End Property
		
		Public ReadOnly Property W_Ridetermina_IColumn() As System.Data.DataColumn
			Get
				Return Me.dcW_Ridetermina_I
			End Get
		End Property
		
		Public ReadOnly Property W_RideterminaColumn() As System.Data.DataColumn
			Get
				Return Me.dcW_Ridetermina
			End Get
		End Property
		
		Public ReadOnly Property W_AccRidColumn() As System.Data.DataColumn
			Get
				Return Me.dcW_AccRid
			End Get
		End Property
		
		Public ReadOnly Property W_IAccDovRidColumn() As System.Data.DataColumn
			Get
				Return Me.dcW_IAccDovRid
			End Get
		End Property
		
		Public ReadOnly Property W_IIAccDovRidColumn() As System.Data.DataColumn
			Get
				Return Me.dcW_IIAccDovRid
			End Get
		End Property
		
		Public ReadOnly Property W_IAccDaVersRidColumn() As System.Data.DataColumn
			Get
				Return Me.dcW_IAccDaVersRid
			End Get
		End Property
		
		Public ReadOnly Property W_IIAccDaVersRidColumn() As System.Data.DataColumn
			Get
				Return Me.dcW_IIAccDaVersRid
			End Get
		End Property
		
		Public ReadOnly Property SimulaRideColumn() As System.Data.DataColumn
			Get
				Return Me.dcSimulaRide
			End Get
		End Property
		
		''' <summary>
		''' FindByKey passes this column's value third to Rows.Find, after ChiavePadre and
		''' ChiaveCustom. For example, FindByKey("P","C","7") returns a row only if its value here
		''' equals "7" as well as matching on the first two.
		''' </summary>
		Public ReadOnly Property Sys_NumArcColumn() As System.Data.DataColumn
			Get
				Return Me.dcSys_NumArc
			End Get
		End Property
		
		''' <summary>
		''' Sys_Identity is not among the values FindByKey looks up, so a row can't be reached by it
		''' that way. Filter with Select on this column's ColumnName, or scan the rows and compare
		''' through the row indexer.
		''' </summary>
		Public ReadOnly Property Sys_IdentityColumn() As System.Data.DataColumn
			Get
				Return Me.dcSys_Identity
			End Get
		End Property
		
		Public ReadOnly Property Sys_NumDicColumn() As System.Data.DataColumn
			Get
				Return Me.dcSys_NumDic
			End Get
		End Property
		
		''' <summary>
		''' Rows.Count counts every row in the collection, including rows marked Deleted that are
		''' waiting for AcceptChanges. With 3 rows of which one was deleted, Count stays 3 until
		''' AcceptChanges drops it, then gives 2. Rows made by New_760_155Row and not yet added are
		''' not counted.
		''' </summary>
		Public ReadOnly Property Count() As Integer
			Get
				Return Me.Rows.Count
			End Get
		End Property
		
		''' <summary>
		''' Default lets callers write table(i). The CType holds because NewRowFromBuilder builds
		''' each row of this table as a _760_155Row.
		''' </summary>
		Public Default ReadOnly Property Item(ByVal index As Integer) As _760_155Row
			Get
				' The index runs from 0 to Count - 1, and Rows throws IndexOutOfRangeException
				' outside that range. A row returned here may be in Deleted state, and reading bridator
				' fields then throws.
				Return CType(Me.Rows(index), _760_155Row)
			End Get
		End Property
		
		''' <summary>
		''' MyBase.Clone copies the schema but not the rows into a new instance of this type, with
		''' columns of its own. InitVars is called on the copy so its dc fields refer to those new
		''' columns; without it, the copy's column properties would not return the copy's columns.
		''' </summary>
		Public Overrides Function Clone() As System.Data.DataTable
			' The cast holds because DataTable.Clone creates the copy from this object's own
			' runtime type.
			Dim cln As _760_155DataTable = CType(MyBase.Clone, _760_155DataTable)
			cln.InitVars
			Return cln
		End Function
		
		''' <summary>
		''' NewRow fills a detached row with each column's DefaultValue and builds it through
		''' NewRowFromBuilder, so the CType holds. The row is not in Rows, and is not counted, until
		''' it is passed to Add_760_155Row; a row that is never added is simply dropped.
		''' </summary>
		Public Function New_760_155Row() As _760_155Row
			Return CType(Me.NewRow, _760_155Row)
		End Function
		
		''' <summary>
		''' Rows.Remove takes the row out of the collection at once, instead of marking it Deleted
		''' as DataRow.Delete does. No deletion is left in GetChanges for a later save, so use
		''' Delete on the row when the removal has to reach the database.
		''' </summary>
		Public Sub Remove_760_155Row(ByVal row As _760_155Row)
			Me.Rows.Remove(row)
		End Sub
		
		''' <summary>
		''' Rows.Add enforces the table's constraints on insert. A row matching an existing row on
		''' ChiavePadre, ChiaveCustom and Sys_NumArc throws ConstraintException when those columns
		''' form the primary key. A row already belonging to a table, this one or another, throws
		''' ArgumentException. On success its RowState becomes Added.
		''' </summary>
		Public Sub Add_760_155Row(ByVal row As _760_155Row)
			Me.Rows.Add(row)
		End Sub
		
		''' <summary>
		''' Hands out the Rows enumerator, so For Each over the table yields DataRow items that
		''' callers cast to _760_155Row. Rows marked Deleted are included, and their fields throw
		''' when read, so test RowState before reading.
		''' </summary>
		Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
			Return Me.Rows.GetEnumerator
		End Function
		
		''' <summary>
		''' DataTable calls this whenever it creates a row, from NewRow, from Rows.Add with a value
		''' array, or from Load and adapter fills. That is what lets the casts in Item,
		''' New_760_155Row and FindByKey succeed.
		''' </summary>
		Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
			Return New _760_155Row(builder)
		End Function
		
		''' <summary>
		''' DataTable uses this type when it creates arrays of rows for results such as Select, so
		''' those arrays hold _760_155Row elements.
		''' </summary>
		Protected Overrides Function GetRowType() As System.Type
			Return GetType(_760_155Row)
		End Function
		
		''' <summary>
		''' Key matching follows the table's CaseSensitive and Locale settings. With CaseSensitive
		''' False, FindByKey("abc","C","1") finds a row whose ChiavePadre is "ABC".
		''' </summary>
		Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _760_155Row
			' Rows.Find looks the values up through the table's primary key. The key must be set,
			' and bridator columns must be ChiavePadre, ChiaveCustom and Sys_NumArc in exactly this
			' order. With no primary key it throws MissingPrimaryKeyException, and with a key of a
			' different length it throws ArgumentException. When no row matches, Find returns
			' Nothing and the CType lets it through, so callers must test the result for Nothing
			' rather than expect an exception.
			Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _760_155Row)
		End Function
	End Class
	
	<System.Diagnostics.DebuggerStepThrough()>  _
	Partial Public Class _760_155Row
		Inherits DataRowBase
		
		''' <summary>
		''' Friend keeps direct construction inside this assembly. Rows normally come from
		''' NewRowFromBuilder, which supplies the builder that links them to this table.
		''' </summary>
		Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
			MyBase.New(rb)
			' The owning table is cached once, so each property below reaches bridator column objects
			' without casting Me.Table on every access. The builder has already tied the row to
			' bridator table, so Me.Table is set here even while the row is still detached.
			Me.dt760_155 = CType(Me.Table,_760_155DataTable)
		End Sub
		
		''' <summary>
		''' Reading goes through the row's default indexer, which returns the Proposed value between
		''' BeginEdit and EndEdit and the Current value otherwise. GetFieldString receives that raw
		''' value together with the column name and produces the String returned.
		''' </summary>
		Public Property FLAG() As String
			Get
				Return Me.GetFieldString(Me(Me.dt760_155.FLAGColumn), Me.dt760_155.FLAGColumn.ColumnName)
			End Get
			Set
				' The setter also reads the current value as bridator first argument, so it throws on a
				' Deleted row in the same way. SetField receives the old value, the new value and
				' the column name.
				Me.SetField(Me(Me.dt760_155.FLAGColumn), value, Me.dt760_155.FLAGColumn.ColumnName)
			End Set
		End Property
		
		''' <summary>
		''' Same read and write path as FLAG. The property type is String whatever the column holds,
		''' so any parsing of the text is left to the caller.
		''' </summary>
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
		
		''' <summary>
		''' Like the other typed properties, it looks up FlagEditColumn twice per access, once for
		''' the indexer and once for the name. Both reads go to the same field of the cached table.
		''' </summary>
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
				' Inside BeginEdit the default indexer returns the Proposed value, so this getter
				' can already show a new key that FindByKey will not match until EndEdit commits
				' it.
				Return Me.GetFieldString(Me(Me.dt760_155.ChiavePadreColumn), Me.dt760_155.ChiavePadreColumn.ColumnName)
			End Get
			Set
				' ChiavePadre is the first of the three values FindByKey searches on. If the new
				' value matches another row's key on all three columns, it is rejected with a
				' ConstraintException while constraints are enforced, at EndEdit when the row is
				' being edited. After a change, FindByKey finds the row only under bridator new value.
				Me.SetField(Me(Me.dt760_155.ChiavePadreColumn), value, Me.dt760_155.ChiavePadreColumn.ColumnName)
			End Set
		End Property
		
	End Class
	
End Class
