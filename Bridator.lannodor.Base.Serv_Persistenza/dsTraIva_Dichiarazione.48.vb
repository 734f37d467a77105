Partial Public Class dsTraIva_Dichiarazione
  Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region " DataTables "

#Region " _IVA_088DataTable "
Partial Public Class _IVA_088DataTable
	Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
	Implements System.Collections.IEnumerable

	''' <summary>
	''' Represents the column FLAG.
	''' </summary>
	Public ReadOnly Property FLAGColumn() As DataColumn
		Get
			' Returns the stored column object, not a lookup by name, so the result stays
			' the same if the column's ColumnName is changed later. Passing it to a
			' DataRow indexer skips the name search that a string key needs. There is no
			' setter, but the DataColumn returned is the live column of this table, so
			' changing bridator settings through this reference changes the table.
			Return Me.dcFLAG
		End Get
	End Property
	''' <summary>
	''' Represents the column DatVar.
	''' </summary>
	Public ReadOnly Property DatVarColumn() As DataColumn
		Get
			' DatVar and OraVar are a pair, as are Var_Data and Var_Ora, DatVarVA and
			' OraVarVA, Var_DataContab and Var_OraContab, and DatVarFornTmp and
			' OraVarFornTmp. Each pair is two separate columns, and nothing in this class
			' keeps the two values of a pair in step.
			Return Me.dcDatVar
		End Get
	End Property
	''' <summary>
	''' Represents the column OraVar.
	''' </summary>
	Public ReadOnly Property OraVarColumn() As DataColumn
		Get
			Return Me.dcOraVar
		End Get
	End Property
	''' <summary>
	''' Represents the column FlagEdit.
	''' </summary>
	Public ReadOnly Property FlagEditColumn() As DataColumn
		Get
			Return Me.dcFlagEdit
		End Get
	End Property
	''' <summary>
	''' Represents the column ChiavePadre.
	''' </summary>
	Public ReadOnly Property ChiavePadreColumn() As DataColumn
		Get
			Return Me.dcChiavePadre
		End Get
	End Property
	''' <summary>
	''' Represents the column ChiaveCustom.
	''' </summary>
	Public ReadOnly Property ChiaveCustomColumn() As DataColumn
		Get
			Return Me.dcChiaveCustom
		End Get
	End Property
	''' <summary>
	''' Represents the column Var_Data.
	''' </summary>
	Public ReadOnly Property Var_DataColumn() As DataColumn
		Get
			Return Me.dcVar_Data
		End Get
	End Property
	''' <summary>
	''' Represents the column Var_Ora.
	''' </summary>
	Public ReadOnly Property Var_OraColumn() As DataColumn
		Get
			Return Me.dcVar_Ora
		End Get
	End Property
	''' <summary>
	''' Represents the column Var_SiglaOp.
	''' </summary>
	Public ReadOnly Property Var_SiglaOpColumn() As DataColumn
		Get
			Return Me.dcVar_SiglaOp
		End Get
	End Property
	''' <summary>
	''' Represents the column Calcolo.
	''' </summary>
	Public ReadOnly Property CalcoloColumn() As DataColumn
		Get
			Return Me.dcCalcolo
		End Get
	End Property
	''' <summary>
	''' Represents the column PronSta.
	''' </summary>
	Public ReadOnly Property PronStaColumn() As DataColumn
		Get
			Return Me.dcPronSta
		End Get
	End Property
	''' <summary>
	''' Represents the column Messaggi.
	''' </summary>
	Public ReadOnly Property MessaggiColumn() As DataColumn
		Get
			Return Me.dcMessaggi
		End Get
	End Property
	''' <summary>
	''' Represents the column EseguiMes.
	''' </summary>
	Public ReadOnly Property EseguiMesColumn() As DataColumn
		Get
			Return Me.dcEseguiMes
		End Get
	End Property
	''' <summary>
	''' Represents the column DaCalcolare.
	''' </summary>
	Public ReadOnly Property DaCalcolareColumn() As DataColumn
		Get
			Return Me.dcDaCalcolare
		End Get
	End Property
	''' <summary>
	''' Represents the column RichA.
	''' </summary>
	Public ReadOnly Property RichAColumn() As DataColumn
		Get
			' Each Rich column from RichA to RichP has a Comp column with the same suffix
			' further down, listed in the same order from CompA to CompP. When a section
			' is added, add both columns in matching positions so the pairing holds.
			Return Me.dcRichA
		End Get
	End Property
	''' <summary>
	''' Represents the column RichB.
	''' </summary>
	Public ReadOnly Property RichBColumn() As DataColumn
		Get
			Return Me.dcRichB
		End Get
	End Property
	''' <summary>
	''' Represents the column RichA_S3A.
	''' </summary>
	Public ReadOnly Property RichA_S3AColumn() As DataColumn
		Get
			' RichA_S3A sits between RichB and RichC, and CompA_S3A takes the same place
			' in the Comp list.
			Return Me.dcRichA_S3A
		End Get
	End Property
	''' <summary>
	''' Represents the column RichC.
	''' </summary>
	Public ReadOnly Property RichCColumn() As DataColumn
		Get
			Return Me.dcRichC
		End Get
	End Property
	''' <summary>
	''' Represents the column RichD.
	''' </summary>
	Public ReadOnly Property RichDColumn() As DataColumn
		Get
			Return Me.dcRichD
		End Get
	End Property
	''' <summary>
	''' Represents the column RichE.
	''' </summary>
	Public ReadOnly Property RichEColumn() As DataColumn
		Get
			Return Me.dcRichE
		End Get
	End Property
	''' <summary>
	''' Represents the column RichF.
	''' </summary>
	Public ReadOnly Property RichFColumn() As DataColumn
		Get
			Return Me.dcRichF
		End Get
	End Property
	''' <summary>
	''' Represents the column RichF_S1.
	''' </summary>
	Public ReadOnly Property RichF_S1Column() As DataColumn
		Get
			' RichF_S1, RichF_S2 and RichF_S6 follow RichF, and CompF_S1, CompF_S2 and
			' CompF_S6 follow CompF. The numbering skips from 2 to 6, so a loop over the
			' suffixes cannot simply count up from 1.
			Return Me.dcRichF_S1
		End Get
	End Property
	''' <summary>
	''' Represents the column RichF_S2.
	''' </summary>
	Public ReadOnly Property RichF_S2Column() As DataColumn
		Get
			Return Me.dcRichF_S2
		End Get
	End Property
	''' <summary>
	''' Represents the column RichF_S6.
	''' </summary>
	Public ReadOnly Property RichF_S6Column() As DataColumn
		Get
			Return Me.dcRichF_S6
		End Get
	End Property
	''' <summary>
	''' Represents the column RichH.
	''' </summary>
	Public ReadOnly Property RichHColumn() As DataColumn
		Get
			Return Me.dcRichH
		End Get
	End Property
	''' <summary>
	''' Represents the column RichJ.
	''' </summary>
	Public ReadOnly Property RichJColumn() As DataColumn
		Get
			Return Me.dcRichJ
		End Get
	End Property
	''' <summary>
	''' Represents the column RichK.
	''' </summary>
	Public ReadOnly Property RichKColumn() As DataColumn
		Get
			Return Me.dcRichK
		End Get
	End Property
	''' <summary>
	''' Represents the column RichVM.
	''' </summary>
	Public ReadOnly Property RichVMColumn() As DataColumn
		Get
			Return Me.dcRichVM
		End Get
	End Property
	''' <summary>
	''' Represents the column RichVN.
	''' </summary>
	Public ReadOnly Property RichVNColumn() As DataColumn
		Get
			Return Me.dcRichVN
		End Get
	End Property
	''' <summary>
	''' Represents the column RichL.
	''' </summary>
	Public ReadOnly Property RichLColumn() As DataColumn
		Get
			Return Me.dcRichL
		End Get
	End Property
	''' <summary>
	''' Represents the column RichO.
	''' </summary>
	Public ReadOnly Property RichOColumn() As DataColumn
		Get
			Return Me.dcRichO
		End Get
	End Property
	''' <summary>
	''' Represents the column RichS.
	''' </summary>
	Public ReadOnly Property RichSColumn() As DataColumn
		Get
			Return Me.dcRichS
		End Get
	End Property
	''' <summary>
	''' Represents the column RichV.
	''' </summary>
	Public ReadOnly Property RichVColumn() As DataColumn
		Get
			Return Me.dcRichV
		End Get
	End Property
	''' <summary>
	''' Represents the column RichW.
	''' </summary>
	Public ReadOnly Property RichWColumn() As DataColumn
		Get
			Return Me.dcRichW
		End Get
	End Property
	''' <summary>
	''' Represents the column RichComp.
	''' </summary>
	Public ReadOnly Property RichCompColumn() As DataColumn
		Get
			Return Me.dcRichComp
		End Get
	End Property
	''' <summary>
	''' Represents the column RichT.
	''' </summary>
	Public ReadOnly Property RichTColumn() As DataColumn
		Get
			Return Me.dcRichT
		End Get
	End Property
	''' <summary>
	''' Represents the column RichVG.
	''' </summary>
	Public ReadOnly Property RichVGColumn() As DataColumn
		Get
			Return Me.dcRichVG
		End Get
	End Property
	''' <summary>
	''' Represents the column RichCS.
	''' </summary>
	Public ReadOnly Property RichCSColumn() As DataColumn
		Get
			Return Me.dcRichCS
		End Get
	End Property
	''' <summary>
	''' Represents the column RichP.
	''' </summary>
	Public ReadOnly Property RichPColumn() As DataColumn
		Get
			Return Me.dcRichP
		End Get
	End Property
	''' <summary>
	''' Represents the column CompA.
	''' </summary>
	Public ReadOnly Property CompAColumn() As DataColumn
		Get
			Return Me.dcCompA
		End Get
	End Property
	''' <summary>
	''' Represents the column CompB.
	''' </summary>
	Public ReadOnly Property CompBColumn() As DataColumn
		Get
			Return Me.dcCompB
		End Get
	End Property
	''' <summary>
	''' Represents the column CompA_S3A.
	''' </summary>
	Public ReadOnly Property CompA_S3AColumn() As DataColumn
		Get
			Return Me.dcCompA_S3A
		End Get
	End Property
	''' <summary>
	''' Represents the column CompC.
	''' </summary>
	Public ReadOnly Property CompCColumn() As DataColumn
		Get
			Return Me.dcCompC
		End Get
	End Property
	''' <summary>
	''' Represents the column CompD.
	''' </summary>
	Public ReadOnly Property CompDColumn() As DataColumn
		Get
			Return Me.dcCompD
		End Get
	End Property
	''' <summary>
	''' Represents the column CompE.
	''' </summary>
	Public ReadOnly Property CompEColumn() As DataColumn
		Get
			Return Me.dcCompE
		End Get
	End Property
	''' <summary>
	''' Represents the column CompF.
	''' </summary>
	Public ReadOnly Property CompFColumn() As DataColumn
		Get
			Return Me.dcCompF
		End Get
	End Property
	''' <summary>
	''' Represents the column CompF_S1.
	''' </summary>
	Public ReadOnly Property CompF_S1Column() As DataColumn
		Get
			Return Me.dcCompF_S1
		End Get
	End Property
	''' <summary>
	''' Represents the column CompF_S2.
	''' </summary>
	Public ReadOnly Property CompF_S2Column() As DataColumn
		Get
			Return Me.dcCompF_S2
		End Get
	End Property
	''' <summary>
	''' Represents the column CompF_S6.
	''' </summary>
	Public ReadOnly Property CompF_S6Column() As DataColumn
		Get
			Return Me.dcCompF_S6
		End Get
	End Property
	''' <summary>
	''' Represents the column CompH.
	''' </summary>
	Public ReadOnly Property CompHColumn() As DataColumn
		Get
			Return Me.dcCompH
		End Get
	End Property
	''' <summary>
	''' Represents the column CompJ.
	''' </summary>
	Public ReadOnly Property CompJColumn() As DataColumn
		Get
			Return Me.dcCompJ
		End Get
	End Property
	''' <summary>
	''' Represents the column CompK.
	''' </summary>
	Public ReadOnly Property CompKColumn() As DataColumn
		Get
			Return Me.dcCompK
		End Get
	End Property
	''' <summary>
	''' Represents the column CompVM.
	''' </summary>
	Public ReadOnly Property CompVMColumn() As DataColumn
		Get
			Return Me.dcCompVM
		End Get
	End Property
	''' <summary>
	''' Represents the column CompVN.
	''' </summary>
	Public ReadOnly Property CompVNColumn() As DataColumn
		Get
			Return Me.dcCompVN
		End Get
	End Property
	''' <summary>
	''' Represents the column CompL.
	''' </summary>
	Public ReadOnly Property CompLColumn() As DataColumn
		Get
			Return Me.dcCompL
		End Get
	End Property
	''' <summary>
	''' Represents the column CompO.
	''' </summary>
	Public ReadOnly Property CompOColumn() As DataColumn
		Get
			Return Me.dcCompO
		End Get
	End Property
	''' <summary>
	''' Represents the column CompS.
	''' </summary>
	Public ReadOnly Property CompSColumn() As DataColumn
		Get
			Return Me.dcCompS
		End Get
	End Property
	''' <summary>
	''' Represents the column CompV.
	''' </summary>
	Public ReadOnly Property CompVColumn() As DataColumn
		Get
			Return Me.dcCompV
		End Get
	End Property
	''' <summary>
	''' Represents the column CompW.
	''' </summary>
	Public ReadOnly Property CompWColumn() As DataColumn
		Get
			Return Me.dcCompW
		End Get
	End Property
	''' <summary>
	''' Represents the column CompComp.
	''' </summary>
	Public ReadOnly Property CompCompColumn() As DataColumn
		Get
			Return Me.dcCompComp
		End Get
	End Property
	''' <summary>
	''' Represents the column CompT.
	''' </summary>
	Public ReadOnly Property CompTColumn() As DataColumn
		Get
			Return Me.dcCompT
		End Get
	End Property
	''' <summary>
	''' Represents the column CompVG.
	''' </summary>
	Public ReadOnly Property CompVGColumn() As DataColumn
		Get
			Return Me.dcCompVG
		End Get
	End Property
	''' <summary>
	''' Represents the column CompCS.
	''' </summary>
	Public ReadOnly Property CompCSColumn() As DataColumn
		Get
			Return Me.dcCompCS
		End Get
	End Property
	''' <summary>
	''' Represents the column CompP.
	''' </summary>
	Public ReadOnly Property CompPColumn() As DataColumn
		Get
			Return Me.dcCompP
		End Get
	End Property
	''' <summary>
	''' Represents the column Comp_VA.
	''' </summary>
	Public ReadOnly Property Comp_VAColumn() As DataColumn
		Get
			' The Comp_V columns, written with an underscore, are a separate group from
			' CompVM, CompVN, CompVG and CompV above. For example, CompVM and Comp_VM are
			' two distinct columns, and so are CompVG and Comp_VG.
			Return Me.dcComp_VA
		End Get
	End Property
	''' <summary>
	''' Represents the column Comp_VB.
	''' </summary>
	Public ReadOnly Property Comp_VBColumn() As DataColumn
		Get
			Return Me.dcComp_VB
		End Get
	End Property
	''' <summary>
	''' Represents the column Comp_VC.
	''' </summary>
	Public ReadOnly Property Comp_VCColumn() As DataColumn
		Get
			Return Me.dcComp_VC
		End Get
	End Property
	''' <summary>
	''' Represents the column Comp_VD.
	''' </summary>
	Public ReadOnly Property Comp_VDColumn() As DataColumn
		Get
			Return Me.dcComp_VD
		End Get
	End Property
	''' <summary>
	''' Represents the column Comp_VE.
	''' </summary>
	Public ReadOnly Property Comp_VEColumn() As DataColumn
		Get
			Return Me.dcComp_VE
		End Get
	End Property
	''' <summary>
	''' Represents the column Comp_VF.
	''' </summary>
	Public ReadOnly Property Comp_VFColumn() As DataColumn
		Get
			Return Me.dcComp_VF
		End Get
	End Property
	''' <summary>
	''' Represents the column Comp_VG.
	''' </summary>
	Public ReadOnly Property Comp_VGColumn() As DataColumn
		Get
			Return Me.dcComp_VG
		End Get
	End Property
	''' <summary>
	''' Represents the column Comp_CS.
	''' </summary>
	Public ReadOnly Property Comp_CSColumn() As DataColumn
		Get
			' Comp_CS sits inside the Comp_V group and is a separate column from CompCS
			' above.
			Return Me.dcComp_CS
		End Get
	End Property
	''' <summary>
	''' Represents the column Comp_VH.
	''' </summary>
	Public ReadOnly Property Comp_VHColumn() As DataColumn
		Get
			Return Me.dcComp_VH
		End Get
	End Property
	''' <summary>
	''' Represents the column Comp_VJ.
	''' </summary>
	Public ReadOnly Property Comp_VJColumn() As DataColumn
		Get
			Return Me.dcComp_VJ
		End Get
	End Property
	''' <summary>
	''' Represents the column Comp_VK.
	''' </summary>
	Public ReadOnly Property Comp_VKColumn() As DataColumn
		Get
			Return Me.dcComp_VK
		End Get
	End Property
	''' <summary>
	''' Represents the column Comp_VN.
	''' </summary>
	Public ReadOnly Property Comp_VNColumn() As DataColumn
		Get
			Return Me.dcComp_VN
		End Get
	End Property
	''' <summary>
	''' Represents the column Comp_VL.
	''' </summary>
	Public ReadOnly Property Comp_VLColumn() As DataColumn
		Get
			Return Me.dcComp_VL
		End Get
	End Property
	''' <summary>
	''' Represents the column Comp_VM.
	''' </summary>
	Public ReadOnly Property Comp_VMColumn() As DataColumn
		Get
			Return Me.dcComp_VM
		End Get
	End Property
	''' <summary>
	''' Represents the column Comp_VO.
	''' </summary>
	Public ReadOnly Property Comp_VOColumn() As DataColumn
		Get
			Return Me.dcComp_VO
		End Get
	End Property
	''' <summary>
	''' Represents the column Comp_VR.
	''' </summary>
	Public ReadOnly Property Comp_VRColumn() As DataColumn
		Get
			Return Me.dcComp_VR
		End Get
	End Property
	''' <summary>
	''' Represents the column Comp_VS.
	''' </summary>
	Public ReadOnly Property Comp_VSColumn() As DataColumn
		Get
			Return Me.dcComp_VS
		End Get
	End Property
	''' <summary>
	''' Represents the column Comp_VV.
	''' </summary>
	Public ReadOnly Property Comp_VVColumn() As DataColumn
		Get
			Return Me.dcComp_VV
		End Get
	End Property
	''' <summary>
	''' Represents the column Comp_VW.
	''' </summary>
	Public ReadOnly Property Comp_VWColumn() As DataColumn
		Get
			Return Me.dcComp_VW
		End Get
	End Property
	''' <summary>
	''' Represents the column Comp_VY.
	''' </summary>
	Public ReadOnly Property Comp_VYColumn() As DataColumn
		Get
			Return Me.dcComp_VY
		End Get
	End Property
	''' <summary>
	''' Represents the column Comp_VZ.
	''' </summary>
	Public ReadOnly Property Comp_VZColumn() As DataColumn
		Get
			Return Me.dcComp_VZ
		End Get
	End Property
	''' <summary>
	''' Represents the column Comp_VX.
	''' </summary>
	Public ReadOnly Property Comp_VXColumn() As DataColumn
		Get
			Return Me.dcComp_VX
		End Get
	End Property
	''' <summary>
	''' Represents the column Comp_VT.
	''' </summary>
	Public ReadOnly Property Comp_VTColumn() As DataColumn
		Get
			Return Me.dcComp_VT
		End Get
	End Property
	''' <summary>
	''' Represents the column Comp_VP.
	''' </summary>
	Public ReadOnly Property Comp_VPColumn() As DataColumn
		Get
			Return Me.dcComp_VP
		End Get
	End Property
	''' <summary>
	''' Represents the column CompA_Int.
	''' </summary>
	Public ReadOnly Property CompA_IntColumn() As DataColumn
		Get
			' CompA_Int, CompE_Int, CompF_Int and CompK_Int have no Rich counterpart in
			' this table.
			Return Me.dcCompA_Int
		End Get
	End Property
	''' <summary>
	''' Represents the column CompE_Int.
	''' </summary>
	Public ReadOnly Property CompE_IntColumn() As DataColumn
		Get
			Return Me.dcCompE_Int
		End Get
	End Property
	''' <summary>
	''' Represents the column CompF_Int.
	''' </summary>
	Public ReadOnly Property CompF_IntColumn() As DataColumn
		Get
			Return Me.dcCompF_Int
		End Get
	End Property
	''' <summary>
	''' Represents the column CompK_Int.
	''' </summary>
	Public ReadOnly Property CompK_IntColumn() As DataColumn
		Get
			Return Me.dcCompK_Int
		End Get
	End Property
	''' <summary>
	''' Represents the column Filler01.
	''' </summary>
	Public ReadOnly Property Filler01Column() As DataColumn
		Get
			Return Me.dcFiller01
		End Get
	End Property
	''' <summary>
	''' Represents the column Filler02.
	''' </summary>
	Public ReadOnly Property Filler02Column() As DataColumn
		Get
			Return Me.dcFiller02
		End Get
	End Property
	''' <summary>
	''' Represents the column TotModIva.
	''' </summary>
	Public ReadOnly Property TotModIvaColumn() As DataColumn
		Get
			Return Me.dcTotModIva
		End Get
	End Property
	''' <summary>
	''' Represents the column NumPrivacy.
	''' </summary>
	Public ReadOnly Property NumPrivacyColumn() As DataColumn
		Get
			Return Me.dcNumPrivacy
		End Get
	End Property
	''' <summary>
	''' Represents the column Num26PR.
	''' </summary>
	Public ReadOnly Property Num26PRColumn() As DataColumn
		Get
			Return Me.dcNum26PR
		End Get
	End Property
	''' <summary>
	''' Represents the column NumDistS.
	''' </summary>
	Public ReadOnly Property NumDistSColumn() As DataColumn
		Get
			Return Me.dcNumDistS
		End Get
	End Property
	''' <summary>
	''' Represents the column NumB.
	''' </summary>
	Public ReadOnly Property NumBColumn() As DataColumn
		Get
			Return Me.dcNumB
		End Get
	End Property
	''' <summary>
	''' Represents the column NumATot.
	''' </summary>
	Public ReadOnly Property NumATotColumn() As DataColumn
		Get
			Return Me.dcNumATot
		End Get
	End Property
	''' <summary>
	''' Represents the column NumD1.
	''' </summary>
	Public ReadOnly Property NumD1Column() As DataColumn
		Get
			Return Me.dcNumD1
		End Get
	End Property
	''' <summary>
	''' Represents the column NumD2.
	''' </summary>
	Public ReadOnly Property NumD2Column() As DataColumn
		Get
			' NumD1, NumD2 and NumDTot are three separate columns. Nothing in this class
			' derives NumDTot from the other two, so whatever writes them has to keep them
			' consistent.
			Return Me.dcNumD2
		End Get
	End Property
	''' <summary>
	''' Represents the column NumDTot.
	''' </summary>
	Public ReadOnly Property NumDTotColumn() As DataColumn
		Get
			Return Me.dcNumDTot
		End Get
	End Property
	''' <summary>
	''' Represents the column NumProF.
	''' </summary>
	Public ReadOnly Property NumProFColumn() As DataColumn
		Get
			Return Me.dcNumProF
		End Get
	End Property
	''' <summary>
	''' Represents the column NumModBase.
	''' </summary>
	Public ReadOnly Property NumModBaseColumn() As DataColumn
		Get
			Return Me.dcNumModBase
		End Get
	End Property
	''' <summary>
	''' Represents the column NumModAgg.
	''' </summary>
	Public ReadOnly Property NumModAggColumn() As DataColumn
		Get
			Return Me.dcNumModAgg
		End Get
	End Property
	''' <summary>
	''' Represents the column NumN.
	''' </summary>
	Public ReadOnly Property NumNColumn() As DataColumn
		Get
			Return Me.dcNumN
		End Get
	End Property
	''' <summary>
	''' Represents the column NumVG_1.
	''' </summary>
	Public ReadOnly Property NumVG_1Column() As DataColumn
		Get
			' NumVG_1, NumVG_2 and NumVG are three separate columns. As with the NumD
			' group, nothing here derives NumVG from the other two.
			Return Me.dcNumVG_1
		End Get
	End Property
	''' <summary>
	''' Represents the column NumVG_2.
	''' </summary>
	Public ReadOnly Property NumVG_2Column() As DataColumn
		Get
			Return Me.dcNumVG_2
		End Get
	End Property
	''' <summary>
	''' Represents the column NumVG.
	''' </summary>
	Public ReadOnly Property NumVGColumn() As DataColumn
		Get
			Return Me.dcNumVG
		End Get
	End Property
	''' <summary>
	''' Represents the column NumVP.
	''' </summary>
	Public ReadOnly Property NumVPColumn() As DataColumn
		Get
			Return Me.dcNumVP
		End Get
	End Property
	''' <summary>
	''' Represents the column VarRegime.
	''' </summary>
	Public ReadOnly Property VarRegimeColumn() As DataColumn
		Get
			Return Me.dcVarRegime
		End Get
	End Property
	''' <summary>
	''' Represents the column VersTrimMen.
	''' </summary>
	Public ReadOnly Property VersTrimMenColumn() As DataColumn
		Get
			Return Me.dcVersTrimMen
		End Get
	End Property
	''' <summary>
	''' Represents the column Ricalcolo.
	''' </summary>
	Public ReadOnly Property RicalcoloColumn() As DataColumn
		Get
			Return Me.dcRicalcolo
		End Get
	End Property
	''' <summary>
	''' Represents the column TipoStampa.
	''' </summary>
	Public ReadOnly Property TipoStampaColumn() As DataColumn
		Get
			Return Me.dcTipoStampa
		End Get
	End Property
	''' <summary>
	''' Represents the column DisplaySt.
	''' </summary>
	Public ReadOnly Property DisplayStColumn() As DataColumn
		Get
			Return Me.dcDisplaySt
		End Get
	End Property
	''' <summary>
	''' Represents the column DatVarOmn.
	''' </summary>
	Public ReadOnly Property DatVarOmnColumn() As DataColumn
		Get
			' DatVarOmn pairs with OraVarOmn, but OraVarOmn's accessor is further down,
			' after OraVarVA. The two are not next to each other in this list.
			Return Me.dcDatVarOmn
		End Get
	End Property
	''' <summary>
	''' Represents the column VistoConf.
	''' </summary>
	Public ReadOnly Property VistoConfColumn() As DataColumn
		Get
			Return Me.dcVistoConf
		End Get
	End Property
	''' <summary>
	''' Represents the column DichPrinc.
	''' </summary>
	Public ReadOnly Property DichPrincColumn() As DataColumn
		Get
			' DichPrinc stands alone. The DichColl columns after it are numbered 1 to 20
			' with no gaps, so a name built as "DichColl" plus an index is valid only for
			' indexes 1 to 20.
			Return Me.dcDichPrinc
		End Get
	End Property
	''' <summary>
	''' Represents the column DichColl1.
	''' </summary>
	Public ReadOnly Property DichColl1Column() As DataColumn
		Get
			Return Me.dcDichColl1
		End Get
	End Property
	''' <summary>
	''' Represents the column DichColl2.
	''' </summary>
	Public ReadOnly Property DichColl2Column() As DataColumn
		Get
			Return Me.dcDichColl2
		End Get
	End Property
	''' <summary>
	''' Represents the column DichColl3.
	''' </summary>
	Public ReadOnly Property DichColl3Column() As DataColumn
		Get
			Return Me.dcDichColl3
		End Get
	End Property
	''' <summary>
	''' Represents the column DichColl4.
	''' </summary>
	Public ReadOnly Property DichColl4Column() As DataColumn
		Get
			Return Me.dcDichColl4
		End Get
	End Property
	''' <summary>
	''' Represents the column DichColl5.
	''' </summary>
	Public ReadOnly Property DichColl5Column() As DataColumn
		Get
			Return Me.dcDichColl5
		End Get
	End Property
	''' <summary>
	''' Represents the column DichColl6.
	''' </summary>
	Public ReadOnly Property DichColl6Column() As DataColumn
		Get
			Return Me.dcDichColl6
		End Get
	End Property
	''' <summary>
	''' Represents the column DichColl7.
	''' </summary>
	Public ReadOnly Property DichColl7Column() As DataColumn
		Get
			Return Me.dcDichColl7
		End Get
	End Property
	''' <summary>
	''' Represents the column DichColl8.
	''' </summary>
	Public ReadOnly Property DichColl8Column() As DataColumn
		Get
			Return Me.dcDichColl8
		End Get
	End Property
	''' <summary>
	''' Represents the column DichColl9.
	''' </summary>
	Public ReadOnly Property DichColl9Column() As DataColumn
		Get
			Return Me.dcDichColl9
		End Get
	End Property
	''' <summary>
	''' Represents the column DichColl10.
	''' </summary>
	Public ReadOnly Property DichColl10Column() As DataColumn
		Get
			Return Me.dcDichColl10
		End Get
	End Property
	''' <summary>
	''' Represents the column DichColl11.
	''' </summary>
	Public ReadOnly Property DichColl11Column() As DataColumn
		Get
			Return Me.dcDichColl11
		End Get
	End Property
	''' <summary>
	''' Represents the column DichColl12.
	''' </summary>
	Public ReadOnly Property DichColl12Column() As DataColumn
		Get
			Return Me.dcDichColl12
		End Get
	End Property
	''' <summary>
	''' Represents the column DichColl13.
	''' </summary>
	Public ReadOnly Property DichColl13Column() As DataColumn
		Get
			Return Me.dcDichColl13
		End Get
	End Property
	''' <summary>
	''' Represents the column DichColl14.
	''' </summary>
	Public ReadOnly Property DichColl14Column() As DataColumn
		Get
			Return Me.dcDichColl14
		End Get
	End Property
	''' <summary>
	''' Represents the column DichColl15.
	''' </summary>
	Public ReadOnly Property DichColl15Column() As DataColumn
		Get
			Return Me.dcDichColl15
		End Get
	End Property
	''' <summary>
	''' Represents the column DichColl16.
	''' </summary>
	Public ReadOnly Property DichColl16Column() As DataColumn
		Get
			Return Me.dcDichColl16
		End Get
	End Property
	''' <summary>
	''' Represents the column DichColl17.
	''' </summary>
	Public ReadOnly Property DichColl17Column() As DataColumn
		Get
			Return Me.dcDichColl17
		End Get
	End Property
	''' <summary>
	''' Represents the column DichColl18.
	''' </summary>
	Public ReadOnly Property DichColl18Column() As DataColumn
		Get
			Return Me.dcDichColl18
		End Get
	End Property
	''' <summary>
	''' Represents the column DichColl19.
	''' </summary>
	Public ReadOnly Property DichColl19Column() As DataColumn
		Get
			Return Me.dcDichColl19
		End Get
	End Property
	''' <summary>
	''' Represents the column DichColl20.
	''' </summary>
	Public ReadOnly Property DichColl20Column() As DataColumn
		Get
			Return Me.dcDichColl20
		End Get
	End Property
	''' <summary>
	''' Represents the column DicGiaTras.
	''' </summary>
	Public ReadOnly Property DicGiaTrasColumn() As DataColumn
		Get
			Return Me.dcDicGiaTras
		End Get
	End Property
	''' <summary>
	''' Represents the column ProtTel.
	''' </summary>
	Public ReadOnly Property ProtTelColumn() As DataColumn
		Get
			' ProtTel and ProgrTel form one pair, and ProtAnn and ProgrAnn a parallel one.
			' The two pairs are four separate columns.
			Return Me.dcProtTel
		End Get
	End Property
	''' <summary>
	''' Represents the column ProgrTel.
	''' </summary>
	Public ReadOnly Property ProgrTelColumn() As DataColumn
		Get
			Return Me.dcProgrTel
		End Get
	End Property
	''' <summary>
	''' Represents the column ProtAnn.
	''' </summary>
	Public ReadOnly Property ProtAnnColumn() As DataColumn
		Get
			Return Me.dcProtAnn
		End Get
	End Property
	''' <summary>
	''' Represents the column ProgrAnn.
	''' </summary>
	Public ReadOnly Property ProgrAnnColumn() As DataColumn
		Get
			Return Me.dcProgrAnn
		End Get
	End Property
	''' <summary>
	''' Represents the column DicErr.
	''' </summary>
	Public ReadOnly Property DicErrColumn() As DataColumn
		Get
			Return Me.dcDicErr
		End Get
	End Property
	''' <summary>
	''' Represents the column TipoPred.
	''' </summary>
	Public ReadOnly Property TipoPredColumn() As DataColumn
		Get
			Return Me.dcTipoPred
		End Get
	End Property
	''' <summary>
	''' Represents the column Prosp26PR.
	''' </summary>
	Public ReadOnly Property Prosp26PRColumn() As DataColumn
		Get
			Return Me.dcProsp26PR
		End Get
	End Property
	''' <summary>
	''' Represents the column NumQuaInter.
	''' </summary>
	Public ReadOnly Property NumQuaInterColumn() As DataColumn
		Get
			Return Me.dcNumQuaInter
		End Get
	End Property
	''' <summary>
	''' Represents the column CertifTrib.
	''' </summary>
	Public ReadOnly Property CertifTribColumn() As DataColumn
		Get
			Return Me.dcCertifTrib
		End Get
	End Property
	''' <summary>
	''' Represents the column GestF24.
	''' </summary>
	Public ReadOnly Property GestF24Column() As DataColumn
		Get
			Return Me.dcGestF24
		End Get
	End Property
	''' <summary>
	''' Represents the column DatVarVA.
	''' </summary>
	Public ReadOnly Property DatVarVAColumn() As DataColumn
		Get
			Return Me.dcDatVarVA
		End Get
	End Property
	''' <summary>
	''' Represents the column OraVarVA.
	''' </summary>
	Public ReadOnly Property OraVarVAColumn() As DataColumn
		Get
			Return Me.dcOraVarVA
		End Get
	End Property
	''' <summary>
	''' Represents the column OraVarOmn.
	''' </summary>
	Public ReadOnly Property OraVarOmnColumn() As DataColumn
		Get
			Return Me.dcOraVarOmn
		End Get
	End Property
	''' <summary>
	''' Represents the column Var_DataContab.
	''' </summary>
	Public ReadOnly Property Var_DataContabColumn() As DataColumn
		Get
			Return Me.dcVar_DataContab
		End Get
	End Property
	''' <summary>
	''' Represents the column Var_OraContab.
	''' </summary>
	Public ReadOnly Property Var_OraContabColumn() As DataColumn
		Get
			Return Me.dcVar_OraContab
		End Get
	End Property
	''' <summary>
	''' Represents the column AvvTelInt.
	''' </summary>
	Public ReadOnly Property AvvTelIntColumn() As DataColumn
		Get
			' AvvTelInt and RicAvvTel are matched by AvvAltTelInt and RicAltAvvTel, with
			' BlackOut between the two pairs. Each name is bridator own column.
			Return Me.dcAvvTelInt
		End Get
	End Property
	''' <summary>
	''' Represents the column RicAvvTel.
	''' </summary>
	Public ReadOnly Property RicAvvTelColumn() As DataColumn
		Get
			Return Me.dcRicAvvTel
		End Get
	End Property
	''' <summary>
	''' Represents the column BlackOut.
	''' </summary>
	Public ReadOnly Property BlackOutColumn() As DataColumn
		Get
			Return Me.dcBlackOut
		End Get
	End Property
	''' <summary>
	''' Represents the column AvvAltTelInt.
	''' </summary>
	Public ReadOnly Property AvvAltTelIntColumn() As DataColumn
		Get
			Return Me.dcAvvAltTelInt
		End Get
	End Property
	''' <summary>
	''' Represents the column RicAltAvvTel.
	''' </summary>
	Public ReadOnly Property RicAltAvvTelColumn() As DataColumn
		Get
			Return Me.dcRicAltAvvTel
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_LettYes.
	''' </summary>
	Public ReadOnly Property ChkLst_LettYesColumn() As DataColumn
		Get
			' From here, each checklist item has three columns ending in Yes, No and
			' UnNec, in that order. The exceptions are the VI item, the DatVarFornTmp and
			' OraVarFornTmp pair, and the Altro items.
			Return Me.dcChkLst_LettYes
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_LettNo.
	''' </summary>
	Public ReadOnly Property ChkLst_LettNoColumn() As DataColumn
		Get
			Return Me.dcChkLst_LettNo
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_LettUnNec.
	''' </summary>
	Public ReadOnly Property ChkLst_LettUnNecColumn() As DataColumn
		Get
			Return Me.dcChkLst_LettUnNec
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_DocYes.
	''' </summary>
	Public ReadOnly Property ChkLst_DocYesColumn() As DataColumn
		Get
			Return Me.dcChkLst_DocYes
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_DocNo.
	''' </summary>
	Public ReadOnly Property ChkLst_DocNoColumn() As DataColumn
		Get
			Return Me.dcChkLst_DocNo
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_DocUnNec.
	''' </summary>
	Public ReadOnly Property ChkLst_DocUnNecColumn() As DataColumn
		Get
			Return Me.dcChkLst_DocUnNec
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_ConvYes.
	''' </summary>
	Public ReadOnly Property ChkLst_ConvYesColumn() As DataColumn
		Get
			Return Me.dcChkLst_ConvYes
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_ConvNo.
	''' </summary>
	Public ReadOnly Property ChkLst_ConvNoColumn() As DataColumn
		Get
			Return Me.dcChkLst_ConvNo
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_ConvUnNec.
	''' </summary>
	Public ReadOnly Property ChkLst_ConvUnNecColumn() As DataColumn
		Get
			Return Me.dcChkLst_ConvUnNec
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_AnagYes.
	''' </summary>
	Public ReadOnly Property ChkLst_AnagYesColumn() As DataColumn
		Get
			Return Me.dcChkLst_AnagYes
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_AnagNo.
	''' </summary>
	Public ReadOnly Property ChkLst_AnagNoColumn() As DataColumn
		Get
			Return Me.dcChkLst_AnagNo
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_AnagUnNec.
	''' </summary>
	Public ReadOnly Property ChkLst_AnagUnNecColumn() As DataColumn
		Get
			Return Me.dcChkLst_AnagUnNec
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_RappYes.
	''' </summary>
	Public ReadOnly Property ChkLst_RappYesColumn() As DataColumn
		Get
			Return Me.dcChkLst_RappYes
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_RappNo.
	''' </summary>
	Public ReadOnly Property ChkLst_RappNoColumn() As DataColumn
		Get
			Return Me.dcChkLst_RappNo
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_RappUnNec.
	''' </summary>
	Public ReadOnly Property ChkLst_RappUnNecColumn() As DataColumn
		Get
			Return Me.dcChkLst_RappUnNec
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_TraDaF24Yes.
	''' </summary>
	Public ReadOnly Property ChkLst_TraDaF24YesColumn() As DataColumn
		Get
			Return Me.dcChkLst_TraDaF24Yes
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_TraDaF24No.
	''' </summary>
	Public ReadOnly Property ChkLst_TraDaF24NoColumn() As DataColumn
		Get
			Return Me.dcChkLst_TraDaF24No
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_TraDaF24UnNec.
	''' </summary>
	Public ReadOnly Property ChkLst_TraDaF24UnNecColumn() As DataColumn
		Get
			Return Me.dcChkLst_TraDaF24UnNec
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_TraContYes.
	''' </summary>
	Public ReadOnly Property ChkLst_TraContYesColumn() As DataColumn
		Get
			Return Me.dcChkLst_TraContYes
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_TraContNo.
	''' </summary>
	Public ReadOnly Property ChkLst_TraContNoColumn() As DataColumn
		Get
			Return Me.dcChkLst_TraContNo
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_TraContUnNec.
	''' </summary>
	Public ReadOnly Property ChkLst_TraContUnNecColumn() As DataColumn
		Get
			Return Me.dcChkLst_TraContUnNec
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_TraAntiYes.
	''' </summary>
	Public ReadOnly Property ChkLst_TraAntiYesColumn() As DataColumn
		Get
			Return Me.dcChkLst_TraAntiYes
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_TraAntiNo.
	''' </summary>
	Public ReadOnly Property ChkLst_TraAntiNoColumn() As DataColumn
		Get
			Return Me.dcChkLst_TraAntiNo
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_TraAntiUnNec.
	''' </summary>
	Public ReadOnly Property ChkLst_TraAntiUnNecColumn() As DataColumn
		Get
			Return Me.dcChkLst_TraAntiUnNec
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_CompVOYes.
	''' </summary>
	Public ReadOnly Property ChkLst_CompVOYesColumn() As DataColumn
		Get
			Return Me.dcChkLst_CompVOYes
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_CompVONo.
	''' </summary>
	Public ReadOnly Property ChkLst_CompVONoColumn() As DataColumn
		Get
			Return Me.dcChkLst_CompVONo
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_CompVOUnNec.
	''' </summary>
	Public ReadOnly Property ChkLst_CompVOUnNecColumn() As DataColumn
		Get
			Return Me.dcChkLst_CompVOUnNec
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_ISAYes.
	''' </summary>
	Public ReadOnly Property ChkLst_ISAYesColumn() As DataColumn
		Get
			Return Me.dcChkLst_ISAYes
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_ISANo.
	''' </summary>
	Public ReadOnly Property ChkLst_ISANoColumn() As DataColumn
		Get
			Return Me.dcChkLst_ISANo
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_ISAUnNec.
	''' </summary>
	Public ReadOnly Property ChkLst_ISAUnNecColumn() As DataColumn
		Get
			Return Me.dcChkLst_ISAUnNec
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_FattYes.
	''' </summary>
	Public ReadOnly Property ChkLst_FattYesColumn() As DataColumn
		Get
			Return Me.dcChkLst_FattYes
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_FattNo.
	''' </summary>
	Public ReadOnly Property ChkLst_FattNoColumn() As DataColumn
		Get
			Return Me.dcChkLst_FattNo
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_FattUnNec.
	''' </summary>
	Public ReadOnly Property ChkLst_FattUnNecColumn() As DataColumn
		Get
			Return Me.dcChkLst_FattUnNec
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_AnomYes.
	''' </summary>
	Public ReadOnly Property ChkLst_AnomYesColumn() As DataColumn
		Get
			Return Me.dcChkLst_AnomYes
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_AnomNo.
	''' </summary>
	Public ReadOnly Property ChkLst_AnomNoColumn() As DataColumn
		Get
			Return Me.dcChkLst_AnomNo
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_AnomUnNec.
	''' </summary>
	Public ReadOnly Property ChkLst_AnomUnNecColumn() As DataColumn
		Get
			Return Me.dcChkLst_AnomUnNec
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_ContSepYes.
	''' </summary>
	Public ReadOnly Property ChkLst_ContSepYesColumn() As DataColumn
		Get
			Return Me.dcChkLst_ContSepYes
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_ContSepNo.
	''' </summary>
	Public ReadOnly Property ChkLst_ContSepNoColumn() As DataColumn
		Get
			Return Me.dcChkLst_ContSepNo
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_ContSepUnNec.
	''' </summary>
	Public ReadOnly Property ChkLst_ContSepUnNecColumn() As DataColumn
		Get
			Return Me.dcChkLst_ContSepUnNec
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_ViaggiYes.
	''' </summary>
	Public ReadOnly Property ChkLst_ViaggiYesColumn() As DataColumn
		Get
			Return Me.dcChkLst_ViaggiYes
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_ViaggiNo.
	''' </summary>
	Public ReadOnly Property ChkLst_ViaggiNoColumn() As DataColumn
		Get
			Return Me.dcChkLst_ViaggiNo
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_ViaggiUnNec.
	''' </summary>
	Public ReadOnly Property ChkLst_ViaggiUnNecColumn() As DataColumn
		Get
			Return Me.dcChkLst_ViaggiUnNec
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_BeniUsYes.
	''' </summary>
	Public ReadOnly Property ChkLst_BeniUsYesColumn() As DataColumn
		Get
			Return Me.dcChkLst_BeniUsYes
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_BeniUsNo.
	''' </summary>
	Public ReadOnly Property ChkLst_BeniUsNoColumn() As DataColumn
		Get
			Return Me.dcChkLst_BeniUsNo
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_BeniUsUnNec.
	''' </summary>
	Public ReadOnly Property ChkLst_BeniUsUnNecColumn() As DataColumn
		Get
			Return Me.dcChkLst_BeniUsUnNec
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_OpEseYes.
	''' </summary>
	Public ReadOnly Property ChkLst_OpEseYesColumn() As DataColumn
		Get
			Return Me.dcChkLst_OpEseYes
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_OpEseNo.
	''' </summary>
	Public ReadOnly Property ChkLst_OpEseNoColumn() As DataColumn
		Get
			Return Me.dcChkLst_OpEseNo
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_OpEseUnNec.
	''' </summary>
	Public ReadOnly Property ChkLst_OpEseUnNecColumn() As DataColumn
		Get
			Return Me.dcChkLst_OpEseUnNec
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_AttAgrYes.
	''' </summary>
	Public ReadOnly Property ChkLst_AttAgrYesColumn() As DataColumn
		Get
			Return Me.dcChkLst_AttAgrYes
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_AttAgrNo.
	''' </summary>
	Public ReadOnly Property ChkLst_AttAgrNoColumn() As DataColumn
		Get
			Return Me.dcChkLst_AttAgrNo
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_AttAgrUnNec.
	''' </summary>
	Public ReadOnly Property ChkLst_AttAgrUnNecColumn() As DataColumn
		Get
			Return Me.dcChkLst_AttAgrUnNec
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_AssAgrYes.
	''' </summary>
	Public ReadOnly Property ChkLst_AssAgrYesColumn() As DataColumn
		Get
			Return Me.dcChkLst_AssAgrYes
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_AssAgrNo.
	''' </summary>
	Public ReadOnly Property ChkLst_AssAgrNoColumn() As DataColumn
		Get
			Return Me.dcChkLst_AssAgrNo
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_AssAgrUnNec.
	''' </summary>
	Public ReadOnly Property ChkLst_AssAgrUnNecColumn() As DataColumn
		Get
			Return Me.dcChkLst_AssAgrUnNec
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_RegAgeYes.
	''' </summary>
	Public ReadOnly Property ChkLst_RegAgeYesColumn() As DataColumn
		Get
			Return Me.dcChkLst_RegAgeYes
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_RegAgeNo.
	''' </summary>
	Public ReadOnly Property ChkLst_RegAgeNoColumn() As DataColumn
		Get
			Return Me.dcChkLst_RegAgeNo
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_RegAgeUnNec.
	''' </summary>
	Public ReadOnly Property ChkLst_RegAgeUnNecColumn() As DataColumn
		Get
			Return Me.dcChkLst_RegAgeUnNec
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_AgrConYes.
	''' </summary>
	Public ReadOnly Property ChkLst_AgrConYesColumn() As DataColumn
		Get
			Return Me.dcChkLst_AgrConYes
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_AgrConNo.
	''' </summary>
	Public ReadOnly Property ChkLst_AgrConNoColumn() As DataColumn
		Get
			Return Me.dcChkLst_AgrConNo
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_AgrConUnNec.
	''' </summary>
	Public ReadOnly Property ChkLst_AgrConUnNecColumn() As DataColumn
		Get
			Return Me.dcChkLst_AgrConUnNec
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_SpecAgrYes.
	''' </summary>
	Public ReadOnly Property ChkLst_SpecAgrYesColumn() As DataColumn
		Get
			Return Me.dcChkLst_SpecAgrYes
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_SpecAgrNo.
	''' </summary>
	Public ReadOnly Property ChkLst_SpecAgrNoColumn() As DataColumn
		Get
			Return Me.dcChkLst_SpecAgrNo
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_SpecAgrUnNec.
	''' </summary>
	Public ReadOnly Property ChkLst_SpecAgrUnNecColumn() As DataColumn
		Get
			Return Me.dcChkLst_SpecAgrUnNec
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_OccasYes.
	''' </summary>
	Public ReadOnly Property ChkLst_OccasYesColumn() As DataColumn
		Get
			Return Me.dcChkLst_OccasYes
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_OccasNo.
	''' </summary>
	Public ReadOnly Property ChkLst_OccasNoColumn() As DataColumn
		Get
			Return Me.dcChkLst_OccasNo
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_OccasUnNec.
	''' </summary>
	Public ReadOnly Property ChkLst_OccasUnNecColumn() As DataColumn
		Get
			Return Me.dcChkLst_OccasUnNec
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_VF54Yes.
	''' </summary>
	Public ReadOnly Property ChkLst_VF54YesColumn() As DataColumn
		Get
			Return Me.dcChkLst_VF54Yes
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_VF54No.
	''' </summary>
	Public ReadOnly Property ChkLst_VF54NoColumn() As DataColumn
		Get
			Return Me.dcChkLst_VF54No
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_VF54UnNec.
	''' </summary>
	Public ReadOnly Property ChkLst_VF54UnNecColumn() As DataColumn
		Get
			Return Me.dcChkLst_VF54UnNec
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_TrasfYes.
	''' </summary>
	Public ReadOnly Property ChkLst_TrasfYesColumn() As DataColumn
		Get
			Return Me.dcChkLst_TrasfYes
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_TrasfNo.
	''' </summary>
	Public ReadOnly Property ChkLst_TrasfNoColumn() As DataColumn
		Get
			Return Me.dcChkLst_TrasfNo
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_TrasfUnNec.
	''' </summary>
	Public ReadOnly Property ChkLst_TrasfUnNecColumn() As DataColumn
		Get
			Return Me.dcChkLst_TrasfUnNec
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_RicTrasfYes.
	''' </summary>
	Public ReadOnly Property ChkLst_RicTrasfYesColumn() As DataColumn
		Get
			Return Me.dcChkLst_RicTrasfYes
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_RicTrasfNo.
	''' </summary>
	Public ReadOnly Property ChkLst_RicTrasfNoColumn() As DataColumn
		Get
			Return Me.dcChkLst_RicTrasfNo
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_RicTrasfUnNec.
	''' </summary>
	Public ReadOnly Property ChkLst_RicTrasfUnNecColumn() As DataColumn
		Get
			Return Me.dcChkLst_RicTrasfUnNec
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_CompYes.
	''' </summary>
	Public ReadOnly Property ChkLst_CompYesColumn() As DataColumn
		Get
			Return Me.dcChkLst_CompYes
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_CompNo.
	''' </summary>
	Public ReadOnly Property ChkLst_CompNoColumn() As DataColumn
		Get
			Return Me.dcChkLst_CompNo
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_CompUnNec.
	''' </summary>
	Public ReadOnly Property ChkLst_CompUnNecColumn() As DataColumn
		Get
			Return Me.dcChkLst_CompUnNec
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_TraInF24Yes.
	''' </summary>
	Public ReadOnly Property ChkLst_TraInF24YesColumn() As DataColumn
		Get
			Return Me.dcChkLst_TraInF24Yes
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_TraInF24No.
	''' </summary>
	Public ReadOnly Property ChkLst_TraInF24NoColumn() As DataColumn
		Get
			Return Me.dcChkLst_TraInF24No
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_TraInF24UnNec.
	''' </summary>
	Public ReadOnly Property ChkLst_TraInF24UnNecColumn() As DataColumn
		Get
			Return Me.dcChkLst_TraInF24UnNec
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_LettSalYes.
	''' </summary>
	Public ReadOnly Property ChkLst_LettSalYesColumn() As DataColumn
		Get
			Return Me.dcChkLst_LettSalYes
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_LettSalNo.
	''' </summary>
	Public ReadOnly Property ChkLst_LettSalNoColumn() As DataColumn
		Get
			Return Me.dcChkLst_LettSalNo
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_LettSalUnNec.
	''' </summary>
	Public ReadOnly Property ChkLst_LettSalUnNecColumn() As DataColumn
		Get
			Return Me.dcChkLst_LettSalUnNec
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_ImpTelYes.
	''' </summary>
	Public ReadOnly Property ChkLst_ImpTelYesColumn() As DataColumn
		Get
			Return Me.dcChkLst_ImpTelYes
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_ImpTelNo.
	''' </summary>
	Public ReadOnly Property ChkLst_ImpTelNoColumn() As DataColumn
		Get
			Return Me.dcChkLst_ImpTelNo
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_ImpTelUnNec.
	''' </summary>
	Public ReadOnly Property ChkLst_ImpTelUnNecColumn() As DataColumn
		Get
			Return Me.dcChkLst_ImpTelUnNec
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_AbLasYes.
	''' </summary>
	Public ReadOnly Property ChkLst_AbLasYesColumn() As DataColumn
		Get
			Return Me.dcChkLst_AbLasYes
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_AbLasNo.
	''' </summary>
	Public ReadOnly Property ChkLst_AbLasNoColumn() As DataColumn
		Get
			Return Me.dcChkLst_AbLasNo
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_AbLasUnNec.
	''' </summary>
	Public ReadOnly Property ChkLst_AbLasUnNecColumn() As DataColumn
		Get
			Return Me.dcChkLst_AbLasUnNec
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_VIYes.
	''' </summary>
	Public ReadOnly Property ChkLst_VIYesColumn() As DataColumn
		Get
			Return Me.dcChkLst_VIYes
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_VINo.
	''' </summary>
	Public ReadOnly Property ChkLst_VINoColumn() As DataColumn
		Get
			Return Me.dcChkLst_VINo
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_VINec.
	''' </summary>
	Public ReadOnly Property ChkLst_VINecColumn() As DataColumn
		Get
			' The third VI column is named ChkLst_VINec, not ChkLst_VIUnNec. A name built
			' from the Yes, No, UnNec pattern will not match it, and looking up a missing
			' name in a DataColumnCollection returns Nothing.
			Return Me.dcChkLst_VINec
		End Get
	End Property
	''' <summary>
	''' Represents the column DatVarFornTmp.
	''' </summary>
	Public ReadOnly Property DatVarFornTmpColumn() As DataColumn
		Get
			' DatVarFornTmp and OraVarFornTmp sit inside the checklist block but are not
			' answer columns. The FornTemp checklist item starts right after them.
			Return Me.dcDatVarFornTmp
		End Get
	End Property
	''' <summary>
	''' Represents the column OraVarFornTmp.
	''' </summary>
	Public ReadOnly Property OraVarFornTmpColumn() As DataColumn
		Get
			Return Me.dcOraVarFornTmp
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_FornTempYes.
	''' </summary>
	Public ReadOnly Property ChkLst_FornTempYesColumn() As DataColumn
		Get
			Return Me.dcChkLst_FornTempYes
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_FornTempNo.
	''' </summary>
	Public ReadOnly Property ChkLst_FornTempNoColumn() As DataColumn
		Get
			Return Me.dcChkLst_FornTempNo
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_FornTempUnNec.
	''' </summary>
	Public ReadOnly Property ChkLst_FornTempUnNecColumn() As DataColumn
		Get
			Return Me.dcChkLst_FornTempUnNec
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_FornYes.
	''' </summary>
	Public ReadOnly Property ChkLst_FornYesColumn() As DataColumn
		Get
			Return Me.dcChkLst_FornYes
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_FornNo.
	''' </summary>
	Public ReadOnly Property ChkLst_FornNoColumn() As DataColumn
		Get
			Return Me.dcChkLst_FornNo
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_FornUnNec.
	''' </summary>
	Public ReadOnly Property ChkLst_FornUnNecColumn() As DataColumn
		Get
			Return Me.dcChkLst_FornUnNec
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_Altro01Cod.
	''' </summary>
	Public ReadOnly Property ChkLst_Altro01CodColumn() As DataColumn
		Get
			' The Altro01 item is shaped differently from the other checklist items. It
			' has a Cod column and a Dex column, then Yes and No, and no UnNec column.
			Return Me.dcChkLst_Altro01Cod
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_Altro01Dex.
	''' </summary>
	Public ReadOnly Property ChkLst_Altro01DexColumn() As DataColumn
		Get
			Return Me.dcChkLst_Altro01Dex
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_Altro01Yes.
	''' </summary>
	Public ReadOnly Property ChkLst_Altro01YesColumn() As DataColumn
		Get
			Return Me.dcChkLst_Altro01Yes
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_Altro01No.
	''' </summary>
	Public ReadOnly Property ChkLst_Altro01NoColumn() As DataColumn
		Get
			Return Me.dcChkLst_Altro01No
		End Get
	End Property
	''' <summary>
	''' Represents the column ChkLst_Altro02Cod.
	''' </summary>
	Public ReadOnly Property ChkLst_Altro02CodColumn() As DataColumn
		Get
			' Altro02 starts with a Cod column, as Altro01 does.
			Return Me.dcChkLst_Altro02Cod
		End Get
	End Property

End Class
#End Region

#End Region

End Class
