Partial Public Class ds760_088
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    <Global.System.Diagnostics.DebuggerStepThrough()>
    Partial Public Class _760_088DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each field is a DataColumn reference and stays Nothing until something assigns it.
        ''' Declaring a field adds no column to the table, and deleting one does not remove a
        ''' column of that name. The enclosing class carries DebuggerStepThrough, so the
        ''' debugger steps over bridator members instead of into them.
        ''' </summary>
        Private dcFLAG As Global.System.Data.DataColumn
        ''' <summary>
        ''' DatVar and OraVar hold the date and the time of a change in two separate columns.
        ''' The per-source pairs further down split the same way, so comparing or ordering
        ''' change moments has to read both halves.
        ''' </summary>
        Private dcDatVar As Global.System.Data.DataColumn
        ''' <summary>
        ''' OraVar sits directly below DatVar, and the same holds for every pair in the table: each
        ''' OraVar or Var_Ora field is declared on the line right after its DatVar or Var_Data
        ''' partner. A search for one half finds the other one line further down.
        ''' </summary>
        Private dcOraVar As Global.System.Data.DataColumn
        ''' <summary>
        ''' FlagEdit is its own column, apart from FLAG above and from the FlagEsonero columns
        ''' further down. Visual Basic identifiers are not case-sensitive, so a new field named
        ''' dcFlag would clash with dcFLAG at compile time. dcFlagEdit does not clash.
        ''' </summary>
        Private dcFlagEdit As Global.System.Data.DataColumn
        ''' <summary>
        ''' Renaming one of these fields changes only the identifier that code in this class uses. A
        ''' DataColumn's ColumnName is a property of the object the field points to, so the table's
        ''' column names do not change. ChiavePadre and ChiaveCustom are the only two fields that
        ''' start with Chiave.
        ''' </summary>
        Private dcChiavePadre As Global.System.Data.DataColumn
        Private dcChiaveCustom As Global.System.Data.DataColumn
        Private dcTipoStampa As Global.System.Data.DataColumn
        Private dcDisplaySt As Global.System.Data.DataColumn
        Private dcPronSta As Global.System.Data.DataColumn
        ''' <summary>
        ''' CompRedditi and CompVO, like CompTrust two lines down, start with Comp but are plain
        ''' columns with no group prefix. They are not members of the S_, E_ or M_ groups, whose
        ''' Comp columns are named such as S_RichComp and E_CompComp. They are also not part of the
        ''' ChkLst_Comp triple.
        ''' </summary>
        Private dcCompRedditi As Global.System.Data.DataColumn
        Private dcCompVO As Global.System.Data.DataColumn
        ''' <summary>
        ''' ISA is a single column. The ChkLst_ISA triple and BarISARH are separate columns, each
        ''' held in its own field.
        ''' </summary>
        Private dcISA As Global.System.Data.DataColumn
        Private dcCompTrust As Global.System.Data.DataColumn
        ''' <summary>
        ''' RettPrimaPres has only an IRAP variant, while IntErroriCont below has both an IRAP and a
        ''' CNM variant. Here the suffix is joined without an underscore. This is a third spelling
        ''' beside _IRAP and _Irap, so matching by name has to try the bare form as well.
        ''' </summary>
        Private dcRettPrimaPres As Global.System.Data.DataColumn
        Private dcRettPrimaPresIRAP As Global.System.Data.DataColumn
        Private dcIntErroriCont As Global.System.Data.DataColumn
        Private dcIntErroriContIRAP As Global.System.Data.DataColumn
        ''' <summary>
        ''' IntErroriContCNM also joins CNM with no underscore, so a search for "_CNM" misses it.
        ''' Filing columns such as Scartata_CNM do use the underscore.
        ''' </summary>
        Private dcIntErroriContCNM As Global.System.Data.DataColumn
        Private dcBarISARH As Global.System.Data.DataColumn
        ''' <summary>
        ''' NoStudiFComp and NoStudiGComp are an F/G pair of separate columns. The same F/G split
        ''' appears again in AssStudiRFComp/AssStudiRGComp and in the
        ''' ChkLst_RettFiscF/ChkLst_RettFiscG pairs. Each member of each pair has its own field.
        ''' </summary>
        Private dcNoStudiFComp As Global.System.Data.DataColumn
        Private dcNoStudiGComp As Global.System.Data.DataColumn
        ''' <summary>
        ''' TipoSocCons and TipoSocTrasp share the TipoSoc stem but are not next to each other.
        ''' ConsolNaz and ConsolMond are declared between them.
        ''' </summary>
        Private dcTipoSocCons As Global.System.Data.DataColumn
        Private dcConsolNaz As Global.System.Data.DataColumn
        Private dcConsolMond As Global.System.Data.DataColumn
        Private dcTipoSocTrasp As Global.System.Data.DataColumn
        ''' <summary>
        ''' Messaggi is a single column with no suffix variants in this table. EseguiMes and the
        ''' many StatoMessaggi columns are separate fields with different stems.
        ''' </summary>
        Private dcMessaggi As Global.System.Data.DataColumn
        Private dcEseguiMes As Global.System.Data.DataColumn
        ''' <summary>
        ''' GestF24 is one of many columns whose names contain F24. The others are
        ''' TrasfDaF24Avvenuto, NoTrasfDaF24, the Var_DataF24/Var_OraF24 pair, the ChkLst_TraDaF24
        ''' and ChkLst_TraInF24 triples, and the ChkLst_ConF24Sal/ConF24Acc pairs in both checklist
        ''' blocks. A text search on F24 returns all of them.
        ''' </summary>
        Private dcGestF24 As Global.System.Data.DataColumn
        Private dcBlackOut As Global.System.Data.DataColumn
        Private dcDaCalcolare As Global.System.Data.DataColumn
        ''' <summary>
        ''' The 760 in Ricalcola760 is the same number that appears in the data set name ds760_088
        ''' and the table class name _760_088DataTable.
        ''' </summary>
        Private dcRicalcola760 As Global.System.Data.DataColumn
        ''' <summary>
        ''' Forzatura has a CNM variant plus separate S_Irap and E_Irap variants, each bridator own
        ''' column.
        ''' </summary>
        Private dcForzatura As Global.System.Data.DataColumn
        ''' <summary>
        ''' ForzaturaCNM joins CNM without an underscore, unlike the _CNM filing columns and
        ''' SitPart_CNM. A search for "_CNM" will not find it.
        ''' </summary>
        Private dcForzaturaCNM As Global.System.Data.DataColumn
        ''' <summary>
        ''' The table uses both _IRAP and _Irap spellings (compare ForzaturaS_Irap with
        ''' InvioAvviso_IRAP). Look fields up by their exact name rather than by a guessed
        ''' suffix.
        ''' </summary>
        Private dcForzaturaS_Irap As Global.System.Data.DataColumn
        ''' <summary>
        ''' ForzaturaS_Irap and ForzaturaE_Irap are the only names that carry both an S_ or E_
        ''' marker and an _Irap suffix. They are not members of the S_Rich, S_Comp, E_Rich or E_Comp
        ''' groups, even though the letters look alike.
        ''' </summary>
        Private dcForzaturaE_Irap As Global.System.Data.DataColumn
        ''' <summary>
        ''' The S_Rich and S_Comp groups share suffixes but are not one-to-one. S_Comp also has
        ''' OS and EC, and the order differs: S sits third in S_Rich but near the end in S_Comp.
        ''' Pair fields by suffix, never by position.
        ''' </summary>
        Private dcS_RichIC As Global.System.Data.DataColumn
        Private dcS_RichF As Global.System.Data.DataColumn
        Private dcS_RichS As Global.System.Data.DataColumn
        Private dcS_RichA As Global.System.Data.DataColumn
        Private dcS_RichB As Global.System.Data.DataColumn
        Private dcS_RichH As Global.System.Data.DataColumn
        Private dcS_RichL As Global.System.Data.DataColumn
        Private dcS_RichT As Global.System.Data.DataColumn
        Private dcS_RichTR As Global.System.Data.DataColumn
        Private dcS_RichI As Global.System.Data.DataColumn
        ''' <summary>
        ''' The _2 columns (I_2, O_2, V_2) exist only in S_Rich and S_Comp. No E group and no _F
        ''' group declares them, so code that walks these suffixes has to handle the S side
        ''' separately.
        ''' </summary>
        Private dcS_RichI_2 As Global.System.Data.DataColumn
        Private dcS_RichK As Global.System.Data.DataColumn
        Private dcS_RichM As Global.System.Data.DataColumn
        Private dcS_RichN As Global.System.Data.DataColumn
        Private dcS_RichPN As Global.System.Data.DataColumn
        Private dcS_RichX As Global.System.Data.DataColumn
        Private dcS_RichO As Global.System.Data.DataColumn
        Private dcS_RichO_2 As Global.System.Data.DataColumn
        Private dcS_RichQ As Global.System.Data.DataColumn
        Private dcS_RichU As Global.System.Data.DataColumn
        ''' <summary>
        ''' S_RichComp is the Comp suffix inside the S_Rich group, not part of the S_Comp group.
        ''' S_CompComp, E_RichComp and E_CompComp follow the same pattern.
        ''' </summary>
        Private dcS_RichComp As Global.System.Data.DataColumn
        Private dcS_RichV As Global.System.Data.DataColumn
        Private dcS_RichV_2 As Global.System.Data.DataColumn
        Private dcS_RichZ As Global.System.Data.DataColumn
        Private dcS_RichAC As Global.System.Data.DataColumn
        Private dcS_RichFC As Global.System.Data.DataColumn
        ''' <summary>
        ''' TN, GN, GC, RJ, NI and V (with V_2) occur in both S groups but in neither E_Rich nor
        ''' E_Comp. A loop that builds E names from S suffixes would therefore produce names that
        ''' are never declared here.
        ''' </summary>
        Private dcS_RichTN As Global.System.Data.DataColumn
        Private dcS_RichGN As Global.System.Data.DataColumn
        Private dcS_RichGC As Global.System.Data.DataColumn
        Private dcS_RichRJ As Global.System.Data.DataColumn
        Private dcS_RichCE As Global.System.Data.DataColumn
        Private dcS_RichNI As Global.System.Data.DataColumn
        Private dcS_RichOP As Global.System.Data.DataColumn
        Private dcS_RichVO As Global.System.Data.DataColumn
        Private dcS_RichDI As Global.System.Data.DataColumn
        Private dcS_RichAcconti As Global.System.Data.DataColumn
        ''' <summary>
        ''' DirCam and SocNoOp are the last two columns in each of the four S_ and E_ Rich/Comp
        ''' groups. No _F group has them.
        ''' </summary>
        Private dcS_RichDirCam As Global.System.Data.DataColumn
        Private dcS_RichSocNoOp As Global.System.Data.DataColumn
        Private dcS_CompIC As Global.System.Data.DataColumn
        Private dcS_CompF As Global.System.Data.DataColumn
        Private dcS_CompA As Global.System.Data.DataColumn
        Private dcS_CompB As Global.System.Data.DataColumn
        Private dcS_CompH As Global.System.Data.DataColumn
        Private dcS_CompL As Global.System.Data.DataColumn
        Private dcS_CompT As Global.System.Data.DataColumn
        Private dcS_CompTR As Global.System.Data.DataColumn
        Private dcS_CompI As Global.System.Data.DataColumn
        Private dcS_CompI_2 As Global.System.Data.DataColumn
        Private dcS_CompK As Global.System.Data.DataColumn
        Private dcS_CompM As Global.System.Data.DataColumn
        Private dcS_CompN As Global.System.Data.DataColumn
        Private dcS_CompPN As Global.System.Data.DataColumn
        Private dcS_CompX As Global.System.Data.DataColumn
        Private dcS_CompO As Global.System.Data.DataColumn
        Private dcS_CompO_2 As Global.System.Data.DataColumn
        Private dcS_CompQ As Global.System.Data.DataColumn
        Private dcS_CompU As Global.System.Data.DataColumn
        Private dcS_CompV As Global.System.Data.DataColumn
        Private dcS_CompV_2 As Global.System.Data.DataColumn
        Private dcS_CompZ As Global.System.Data.DataColumn
        Private dcS_CompAC As Global.System.Data.DataColumn
        Private dcS_CompFC As Global.System.Data.DataColumn
        Private dcS_CompTN As Global.System.Data.DataColumn
        Private dcS_CompGN As Global.System.Data.DataColumn
        Private dcS_CompGC As Global.System.Data.DataColumn
        Private dcS_CompRJ As Global.System.Data.DataColumn
        Private dcS_CompCE As Global.System.Data.DataColumn
        Private dcS_CompNI As Global.System.Data.DataColumn
        ''' <summary>
        ''' S_CompOS has no counterpart in any other group, and there is no StatoMessaggiOS column.
        ''' </summary>
        Private dcS_CompOS As Global.System.Data.DataColumn
        Private dcS_CompS As Global.System.Data.DataColumn
        Private dcS_CompOP As Global.System.Data.DataColumn
        Private dcS_CompVO As Global.System.Data.DataColumn
        Private dcS_CompDI As Global.System.Data.DataColumn
        Private dcS_CompAcconti As Global.System.Data.DataColumn
        ''' <summary>
        ''' S_CompComp follows S_CompAcconti, while S_RichComp follows S_RichU. This is one more
        ''' place where the two S groups differ in order.
        ''' </summary>
        Private dcS_CompComp As Global.System.Data.DataColumn
        Private dcS_CompEC As Global.System.Data.DataColumn
        Private dcS_CompDirCam As Global.System.Data.DataColumn
        Private dcS_CompSocNoOp As Global.System.Data.DataColumn
        ''' <summary>
        ''' The E groups use letters that the S groups lack (C, D, E, G, W, ProOneri). E_Comp
        ''' also has S, IKFunz and EC, which E_Rich does not have.
        ''' </summary>
        Private dcE_RichIE As Global.System.Data.DataColumn
        Private dcE_RichA As Global.System.Data.DataColumn
        Private dcE_RichB As Global.System.Data.DataColumn
        Private dcE_RichC As Global.System.Data.DataColumn
        Private dcE_RichD As Global.System.Data.DataColumn
        Private dcE_RichE As Global.System.Data.DataColumn
        Private dcE_RichF As Global.System.Data.DataColumn
        Private dcE_RichG As Global.System.Data.DataColumn
        ''' <summary>
        ''' In both E groups, TR and OP come right after G and before H. The S groups put TR after T
        ''' and OP near the end, so the E and S orders cannot be matched by position.
        ''' </summary>
        Private dcE_RichTR As Global.System.Data.DataColumn
        Private dcE_RichOP As Global.System.Data.DataColumn
        Private dcE_RichH As Global.System.Data.DataColumn
        Private dcE_RichI As Global.System.Data.DataColumn
        Private dcE_RichK As Global.System.Data.DataColumn
        Private dcE_RichL As Global.System.Data.DataColumn
        Private dcE_RichM As Global.System.Data.DataColumn
        Private dcE_RichN As Global.System.Data.DataColumn
        Private dcE_RichPN As Global.System.Data.DataColumn
        Private dcE_RichX As Global.System.Data.DataColumn
        Private dcE_RichO As Global.System.Data.DataColumn
        Private dcE_RichQ As Global.System.Data.DataColumn
        Private dcE_RichZ As Global.System.Data.DataColumn
        ''' <summary>
        ''' ProOneri sits between Z and T in both plain E groups. It has no _F column and no
        ''' StatoMessaggi column.
        ''' </summary>
        Private dcE_RichProOneri As Global.System.Data.DataColumn
        Private dcE_RichT As Global.System.Data.DataColumn
        Private dcE_RichU As Global.System.Data.DataColumn
        Private dcE_RichW As Global.System.Data.DataColumn
        Private dcE_RichAC As Global.System.Data.DataColumn
        Private dcE_RichFC As Global.System.Data.DataColumn
        Private dcE_RichCE As Global.System.Data.DataColumn
        ''' <summary>
        ''' E_RichComp follows CE and comes just before VO. In E_Comp, Comp also follows CE, but S
        ''' and IKFunz come next, and those have no E_Rich counterpart.
        ''' </summary>
        Private dcE_RichComp As Global.System.Data.DataColumn
        Private dcE_RichVO As Global.System.Data.DataColumn
        Private dcE_RichDI As Global.System.Data.DataColumn
        Private dcE_RichAcconti As Global.System.Data.DataColumn
        Private dcE_RichDirCam As Global.System.Data.DataColumn
        Private dcE_RichSocNoOp As Global.System.Data.DataColumn
        ''' <summary>
        ''' E_Comp repeats E_Rich's order exactly from IE through Comp. Up to that point, matching
        ''' the two groups by index gives the same suffix. After it, S and IKFunz shift every later
        ''' E_Comp position by two, and EC shifts DirCam and SocNoOp by three.
        ''' </summary>
        Private dcE_CompIE As Global.System.Data.DataColumn
        Private dcE_CompA As Global.System.Data.DataColumn
        Private dcE_CompB As Global.System.Data.DataColumn
        Private dcE_CompC As Global.System.Data.DataColumn
        Private dcE_CompD As Global.System.Data.DataColumn
        Private dcE_CompE As Global.System.Data.DataColumn
        Private dcE_CompF As Global.System.Data.DataColumn
        Private dcE_CompG As Global.System.Data.DataColumn
        Private dcE_CompTR As Global.System.Data.DataColumn
        Private dcE_CompOP As Global.System.Data.DataColumn
        Private dcE_CompH As Global.System.Data.DataColumn
        Private dcE_CompI As Global.System.Data.DataColumn
        Private dcE_CompK As Global.System.Data.DataColumn
        Private dcE_CompL As Global.System.Data.DataColumn
        Private dcE_CompM As Global.System.Data.DataColumn
        Private dcE_CompN As Global.System.Data.DataColumn
        Private dcE_CompPN As Global.System.Data.DataColumn
        Private dcE_CompX As Global.System.Data.DataColumn
        Private dcE_CompO As Global.System.Data.DataColumn
        Private dcE_CompQ As Global.System.Data.DataColumn
        Private dcE_CompZ As Global.System.Data.DataColumn
        Private dcE_CompProOneri As Global.System.Data.DataColumn
        Private dcE_CompT As Global.System.Data.DataColumn
        Private dcE_CompU As Global.System.Data.DataColumn
        Private dcE_CompW As Global.System.Data.DataColumn
        Private dcE_CompAC As Global.System.Data.DataColumn
        Private dcE_CompFC As Global.System.Data.DataColumn
        Private dcE_CompCE As Global.System.Data.DataColumn
        Private dcE_CompComp As Global.System.Data.DataColumn
        Private dcE_CompS As Global.System.Data.DataColumn
        ''' <summary>
        ''' IKFunz is written without an underscore here, while the _F group spells it
        ''' IK_Funz_F. Match the exact name.
        ''' </summary>
        Private dcE_CompIKFunz As Global.System.Data.DataColumn
        Private dcE_CompVO As Global.System.Data.DataColumn
        Private dcE_CompDI As Global.System.Data.DataColumn
        Private dcE_CompAcconti As Global.System.Data.DataColumn
        Private dcE_CompEC As Global.System.Data.DataColumn
        Private dcE_CompDirCam As Global.System.Data.DataColumn
        Private dcE_CompSocNoOp As Global.System.Data.DataColumn
        ''' <summary>
        ''' M_Rich and M_Comp carry the same fourteen suffixes in the same order. The
        ''' StatoMessaggi fields for NF through MC repeat this set in a different order, with CC
        ''' to CS placed before MF to MC.
        ''' </summary>
        Private dcM_RichNF As Global.System.Data.DataColumn
        Private dcM_RichNX As Global.System.Data.DataColumn
        Private dcM_RichNR As Global.System.Data.DataColumn
        Private dcM_RichNE As Global.System.Data.DataColumn
        Private dcM_RichNC As Global.System.Data.DataColumn
        Private dcM_RichMF As Global.System.Data.DataColumn
        Private dcM_RichMX As Global.System.Data.DataColumn
        Private dcM_RichMR As Global.System.Data.DataColumn
        Private dcM_RichME As Global.System.Data.DataColumn
        Private dcM_RichMC As Global.System.Data.DataColumn
        Private dcM_RichCC As Global.System.Data.DataColumn
        Private dcM_RichCN As Global.System.Data.DataColumn
        Private dcM_RichCK As Global.System.Data.DataColumn
        Private dcM_RichCS As Global.System.Data.DataColumn
        Private dcM_CompNF As Global.System.Data.DataColumn
        Private dcM_CompNX As Global.System.Data.DataColumn
        Private dcM_CompNR As Global.System.Data.DataColumn
        Private dcM_CompNE As Global.System.Data.DataColumn
        Private dcM_CompNC As Global.System.Data.DataColumn
        Private dcM_CompMF As Global.System.Data.DataColumn
        Private dcM_CompMX As Global.System.Data.DataColumn
        Private dcM_CompMR As Global.System.Data.DataColumn
        Private dcM_CompME As Global.System.Data.DataColumn
        Private dcM_CompMC As Global.System.Data.DataColumn
        Private dcM_CompCC As Global.System.Data.DataColumn
        Private dcM_CompCN As Global.System.Data.DataColumn
        Private dcM_CompCK As Global.System.Data.DataColumn
        Private dcM_CompCS As Global.System.Data.DataColumn
        ''' <summary>
        ''' NumAmm stands alone between M_Comp and the _F groups and belongs to neither.
        ''' </summary>
        Private dcNumAmm As Global.System.Data.DataColumn
        ''' <summary>
        ''' The S_Comp_F fields do not mirror S_Comp. They include J, IR and IS, which have no
        ''' plain S_Comp column. They lack I_2, O_2, V_2, AC, RJ, OS, Acconti, Comp, EC, DirCam
        ''' and SocNoOp. Their order also differs from S_Comp.
        ''' </summary>
        Private dcS_CompF_F As Global.System.Data.DataColumn
        Private dcS_CompA_F As Global.System.Data.DataColumn
        Private dcS_CompB_F As Global.System.Data.DataColumn
        Private dcS_CompH_F As Global.System.Data.DataColumn
        Private dcS_CompL_F As Global.System.Data.DataColumn
        Private dcS_CompT_F As Global.System.Data.DataColumn
        Private dcS_CompI_F As Global.System.Data.DataColumn
        Private dcS_CompK_F As Global.System.Data.DataColumn
        Private dcS_CompM_F As Global.System.Data.DataColumn
        Private dcS_CompN_F As Global.System.Data.DataColumn
        Private dcS_CompO_F As Global.System.Data.DataColumn
        Private dcS_CompQ_F As Global.System.Data.DataColumn
        Private dcS_CompS_F As Global.System.Data.DataColumn
        ''' <summary>
        ''' J exists only as S_CompJ_F. No S, E or StatoMessaggi column uses that letter.
        ''' </summary>
        Private dcS_CompJ_F As Global.System.Data.DataColumn
        Private dcS_CompU_F As Global.System.Data.DataColumn
        Private dcS_CompV_F As Global.System.Data.DataColumn
        Private dcS_CompX_F As Global.System.Data.DataColumn
        Private dcS_CompZ_F As Global.System.Data.DataColumn
        Private dcS_CompCE_F As Global.System.Data.DataColumn
        Private dcS_CompFC_F As Global.System.Data.DataColumn
        Private dcS_CompDI_F As Global.System.Data.DataColumn
        Private dcS_CompVO_F As Global.System.Data.DataColumn
        Private dcS_CompTR_F As Global.System.Data.DataColumn
        Private dcS_CompTN_F As Global.System.Data.DataColumn
        Private dcS_CompGN_F As Global.System.Data.DataColumn
        Private dcS_CompGC_F As Global.System.Data.DataColumn
        Private dcS_CompOP_F As Global.System.Data.DataColumn
        Private dcS_CompPN_F As Global.System.Data.DataColumn
        Private dcS_CompNI_F As Global.System.Data.DataColumn
        Private dcS_CompIC_F As Global.System.Data.DataColumn
        ''' <summary>
        ''' IR and IS form a pair at the end of both _F groups: S_CompIR_F/S_CompIS_F and
        ''' E_CompIR_F/E_CompIS_F. E_Comp_F goes on to add Amm and Funz variants of them.
        ''' </summary>
        Private dcS_CompIR_F As Global.System.Data.DataColumn
        Private dcS_CompIS_F As Global.System.Data.DataColumn
        ''' <summary>
        ''' The E_Comp_F fields include IK, IR and IS, plus Amm and Funz variants, none of which
        ''' have a plain E_Comp column. They lack W, AC, ProOneri, Comp, IKFunz, Acconti, EC,
        ''' DirCam and SocNoOp.
        ''' </summary>
        Private dcE_CompA_F As Global.System.Data.DataColumn
        Private dcE_CompB_F As Global.System.Data.DataColumn
        Private dcE_CompC_F As Global.System.Data.DataColumn
        Private dcE_CompD_F As Global.System.Data.DataColumn
        Private dcE_CompE_F As Global.System.Data.DataColumn
        Private dcE_CompF_F As Global.System.Data.DataColumn
        Private dcE_CompG_F As Global.System.Data.DataColumn
        Private dcE_CompH_F As Global.System.Data.DataColumn
        Private dcE_CompI_F As Global.System.Data.DataColumn
        Private dcE_CompK_F As Global.System.Data.DataColumn
        Private dcE_CompL_F As Global.System.Data.DataColumn
        Private dcE_CompM_F As Global.System.Data.DataColumn
        Private dcE_CompN_F As Global.System.Data.DataColumn
        Private dcE_CompO_F As Global.System.Data.DataColumn
        Private dcE_CompQ_F As Global.System.Data.DataColumn
        Private dcE_CompS_F As Global.System.Data.DataColumn
        Private dcE_CompT_F As Global.System.Data.DataColumn
        Private dcE_CompU_F As Global.System.Data.DataColumn
        Private dcE_CompX_F As Global.System.Data.DataColumn
        Private dcE_CompZ_F As Global.System.Data.DataColumn
        Private dcE_CompFC_F As Global.System.Data.DataColumn
        Private dcE_CompDI_F As Global.System.Data.DataColumn
        Private dcE_CompVO_F As Global.System.Data.DataColumn
        Private dcE_CompTR_F As Global.System.Data.DataColumn
        Private dcE_CompOP_F As Global.System.Data.DataColumn
        Private dcE_CompCE_F As Global.System.Data.DataColumn
        Private dcE_CompPN_F As Global.System.Data.DataColumn
        Private dcE_CompIE_F As Global.System.Data.DataColumn
        Private dcE_CompIK_F As Global.System.Data.DataColumn
        Private dcE_CompIR_F As Global.System.Data.DataColumn
        Private dcE_CompIS_F As Global.System.Data.DataColumn
        ''' <summary>
        ''' The variants are uneven. IK has only a Funz form, IS has only an Amm form, and IR has
        ''' both. IK_Amm_F and IS_Funz_F are not declared. The order also interleaves them: IK_Funz,
        ''' IR_Amm, IS_Amm, IR_Funz.
        ''' </summary>
        Private dcE_CompIK_Funz_F As Global.System.Data.DataColumn
        Private dcE_CompIR_Amm_F As Global.System.Data.DataColumn
        Private dcE_CompIS_Amm_F As Global.System.Data.DataColumn
        Private dcE_CompIR_Funz_F As Global.System.Data.DataColumn
        ''' <summary>
        ''' M_Comp_F includes NI, which has no M_Comp or M_Rich counterpart. Bridator order differs
        ''' from M_Comp.
        ''' </summary>
        Private dcM_CompNF_F As Global.System.Data.DataColumn
        Private dcM_CompNR_F As Global.System.Data.DataColumn
        Private dcM_CompNX_F As Global.System.Data.DataColumn
        Private dcM_CompMF_F As Global.System.Data.DataColumn
        Private dcM_CompMR_F As Global.System.Data.DataColumn
        Private dcM_CompMX_F As Global.System.Data.DataColumn
        Private dcM_CompCN_F As Global.System.Data.DataColumn
        Private dcM_CompCS_F As Global.System.Data.DataColumn
        Private dcM_CompNE_F As Global.System.Data.DataColumn
        Private dcM_CompNC_F As Global.System.Data.DataColumn
        Private dcM_CompCC_F As Global.System.Data.DataColumn
        Private dcM_CompCK_F As Global.System.Data.DataColumn
        Private dcM_CompME_F As Global.System.Data.DataColumn
        Private dcM_CompMC_F As Global.System.Data.DataColumn
        Private dcM_CompNI_F As Global.System.Data.DataColumn
        Private dcNumIntSTS As Global.System.Data.DataColumn
        Private dcBarAttest As Global.System.Data.DataColumn
        ''' <summary>
        ''' BarAttestIRAP joins IRAP with no underscore, like RettPrimaPresIRAP. BarISARH, BarAttest
        ''' and BarAttestIRAP are the only names that start with Bar.
        ''' </summary>
        Private dcBarAttestIRAP As Global.System.Data.DataColumn
        ''' <summary>
        ''' Filing and receipt fields come in three sets: unsuffixed, _CNM and _IRAP. The sets
        ''' are not identical. Scartata exists only in _CNM and _IRAP. Annotazioni exists in the
        ''' unsuffixed and _CNM sets but not in _IRAP. CerTrib, ScritCont, DicErrRedditi and
        ''' DicErrStudi exist only unsuffixed.
        ''' </summary>
        Private dcInvioAvviso As Global.System.Data.DataColumn
        Private dcInvioAltreCom As Global.System.Data.DataColumn
        Private dcRicezAvviso As Global.System.Data.DataColumn
        Private dcRicezAltreCom As Global.System.Data.DataColumn
        Private dcVistoConf As Global.System.Data.DataColumn
        Private dcCerTrib As Global.System.Data.DataColumn
        ''' <summary>
        ''' ScritCont is a single column, separate from the ChkLst_ScritContYes and
        ''' ChkLst_ScritContNo checklist columns.
        ''' </summary>
        Private dcScritCont As Global.System.Data.DataColumn
        Private dcPresenta As Global.System.Data.DataColumn
        ''' <summary>
        ''' Some Dat or Data columns have no Ora partner: DatConsegna and its variants, DatPresDich
        ''' and DatPresDich_IRAP, DatChkLst_Redd, DatChkLst_Irap, and DataAcc with DataAcc_IRAP.
        ''' Only the DatVar and Var_Data columns come with an Ora half.
        ''' </summary>
        Private dcDatConsegna As Global.System.Data.DataColumn
        ''' <summary>
        ''' Each of the three filing sets has exactly two NumProtTel columns, numbered 1 and 2. None
        ''' has a third.
        ''' </summary>
        Private dcNumProtTel1 As Global.System.Data.DataColumn
        Private dcNumProtTel2 As Global.System.Data.DataColumn
        Private dcDicErrRedditi As Global.System.Data.DataColumn
        Private dcDicErrStudi As Global.System.Data.DataColumn
        Private dcAnnotazioni As Global.System.Data.DataColumn
        ''' <summary>
        ''' AssStudiRFComp, AssStudiRGComp and PresenzaSuperBonus are declared between the
        ''' unsuffixed and _CNM filing sets. They have no _CNM or _IRAP variant, so they do not
        ''' follow the three-set pattern.
        ''' </summary>
        Private dcAssStudiRFComp As Global.System.Data.DataColumn
        Private dcAssStudiRGComp As Global.System.Data.DataColumn
        Private dcPresenzaSuperBonus As Global.System.Data.DataColumn
        Private dcInvioAvviso_CNM As Global.System.Data.DataColumn
        Private dcRicezAvviso_CNM As Global.System.Data.DataColumn
        Private dcInvioAltreCom_CNM As Global.System.Data.DataColumn
        Private dcRicezAltreCom_CNM As Global.System.Data.DataColumn
        Private dcVistoConf_CNM As Global.System.Data.DataColumn
        Private dcPresenta_CNM As Global.System.Data.DataColumn
        Private dcDatConsegna_CNM As Global.System.Data.DataColumn
        Private dcNumProtTel1_CNM As Global.System.Data.DataColumn
        Private dcNumProtTel2_CNM As Global.System.Data.DataColumn
        Private dcScartata_CNM As Global.System.Data.DataColumn
        Private dcAnnotazioni_CNM As Global.System.Data.DataColumn
        Private dcInvioAvviso_IRAP As Global.System.Data.DataColumn
        Private dcRicezAvviso_IRAP As Global.System.Data.DataColumn
        Private dcInvioAltreCom_IRAP As Global.System.Data.DataColumn
        Private dcRicezAltreCom_IRAP As Global.System.Data.DataColumn
        Private dcVistoConf_IRAP As Global.System.Data.DataColumn
        Private dcPresenta_IRAP As Global.System.Data.DataColumn
        Private dcDatConsegna_IRAP As Global.System.Data.DataColumn
        Private dcNumProtTel1_IRAP As Global.System.Data.DataColumn
        Private dcNumProtTel2_IRAP As Global.System.Data.DataColumn
        Private dcScartata_IRAP As Global.System.Data.DataColumn
        Private dcTrasfDaF24Avvenuto As Global.System.Data.DataColumn
        ''' <summary>
        ''' SitPart has three independent columns: unsuffixed, _Irap and _CNM.
        ''' </summary>
        Private dcSitPart As Global.System.Data.DataColumn
        Private dcSitPart_Irap As Global.System.Data.DataColumn
        Private dcSitPart_CNM As Global.System.Data.DataColumn
        ''' <summary>
        ''' From here each checklist item is a triple of separate columns with the same stem,
        ''' ending in Yes, No and UnNec. Adding an item means declaring all three under one
        ''' stem.
        ''' </summary>
        Private dcChkLst_ConvYes As Global.System.Data.DataColumn
        Private dcChkLst_ConvNo As Global.System.Data.DataColumn
        Private dcChkLst_ConvUnNec As Global.System.Data.DataColumn
        Private dcChkLst_AnagYes As Global.System.Data.DataColumn
        Private dcChkLst_AnagNo As Global.System.Data.DataColumn
        Private dcChkLst_AnagUnNec As Global.System.Data.DataColumn
        Private dcChkLst_RappYes As Global.System.Data.DataColumn
        Private dcChkLst_RappNo As Global.System.Data.DataColumn
        Private dcChkLst_RappUnNec As Global.System.Data.DataColumn
        Private dcChkLst_IncYes As Global.System.Data.DataColumn
        Private dcChkLst_IncNo As Global.System.Data.DataColumn
        Private dcChkLst_IncUnNec As Global.System.Data.DataColumn
        Private dcChkLst_AmmYes As Global.System.Data.DataColumn
        Private dcChkLst_AmmNo As Global.System.Data.DataColumn
        Private dcChkLst_AmmUnNec As Global.System.Data.DataColumn
        Private dcChkLst_PartYes As Global.System.Data.DataColumn
        Private dcChkLst_PartNo As Global.System.Data.DataColumn
        Private dcChkLst_PartUnNec As Global.System.Data.DataColumn
        ''' <summary>
        ''' A prefix match on "ChkLst_Tra" returns TraDaF24, TraIva, TraImp, TraBil, TraCont,
        ''' TraInF24 and TraSoc, plus the single ChkLst_TraImpCalc. TraDaF24 and TraInF24 differ
        ''' only in Da versus In.
        ''' </summary>
        Private dcChkLst_TraDaF24Yes As Global.System.Data.DataColumn
        Private dcChkLst_TraDaF24No As Global.System.Data.DataColumn
        Private dcChkLst_TraDaF24UnNec As Global.System.Data.DataColumn
        Private dcChkLst_QuaVarYes As Global.System.Data.DataColumn
        Private dcChkLst_QuaVarNo As Global.System.Data.DataColumn
        Private dcChkLst_QuaVarUnNec As Global.System.Data.DataColumn
        Private dcChkLst_GetImmoYes As Global.System.Data.DataColumn
        Private dcChkLst_GetImmoNo As Global.System.Data.DataColumn
        Private dcChkLst_GetImmoUnNec As Global.System.Data.DataColumn
        Private dcChkLst_TraIvaYes As Global.System.Data.DataColumn
        Private dcChkLst_TraIvaNo As Global.System.Data.DataColumn
        Private dcChkLst_TraIvaUnNec As Global.System.Data.DataColumn
        ''' <summary>
        ''' ChkLst_TraImp is a prefix of ChkLst_TraImpCalc, so a prefix match on the TraImp stem
        ''' also returns that single column. It has no Yes/No/UnNec suffix.
        ''' </summary>
        Private dcChkLst_TraImpYes As Global.System.Data.DataColumn
        Private dcChkLst_TraImpNo As Global.System.Data.DataColumn
        Private dcChkLst_TraImpUnNec As Global.System.Data.DataColumn
        Private dcChkLst_TraBilYes As Global.System.Data.DataColumn
        Private dcChkLst_TraBilNo As Global.System.Data.DataColumn
        Private dcChkLst_TraBilUnNec As Global.System.Data.DataColumn
        Private dcChkLst_TraContYes As Global.System.Data.DataColumn
        Private dcChkLst_TraContNo As Global.System.Data.DataColumn
        Private dcChkLst_TraContUnNec As Global.System.Data.DataColumn
        Private dcChkLst_PagheYes As Global.System.Data.DataColumn
        Private dcChkLst_PagheNo As Global.System.Data.DataColumn
        Private dcChkLst_PagheUnNec As Global.System.Data.DataColumn
        Private dcChkLst_TraInF24Yes As Global.System.Data.DataColumn
        Private dcChkLst_TraInF24No As Global.System.Data.DataColumn
        Private dcChkLst_TraInF24UnNec As Global.System.Data.DataColumn
        ''' <summary>
        ''' ChkLst_ImpTel is a prefix of ChkLst_ImpTel_I, so a stem search on ImpTel returns six
        ''' columns, not three.
        ''' </summary>
        Private dcChkLst_ImpTelYes As Global.System.Data.DataColumn
        Private dcChkLst_ImpTelNo As Global.System.Data.DataColumn
        Private dcChkLst_ImpTelUnNec As Global.System.Data.DataColumn
        ''' <summary>
        ''' ImpTel_I is a stem of bridator own, not a suffix on ImpTel. Both triples exist side by
        ''' side.
        ''' </summary>
        Private dcChkLst_ImpTel_IYes As Global.System.Data.DataColumn
        Private dcChkLst_ImpTel_INo As Global.System.Data.DataColumn
        Private dcChkLst_ImpTel_IUnNec As Global.System.Data.DataColumn
        Private dcChkLst_AbLasYes As Global.System.Data.DataColumn
        Private dcChkLst_AbLasNo As Global.System.Data.DataColumn
        Private dcChkLst_AbLasUnNec As Global.System.Data.DataColumn
        ''' <summary>
        ''' ChkLst_Lett is a prefix of LettSal and LettAcc, so a prefix match on the Lett stem
        ''' returns all three triples.
        ''' </summary>
        Private dcChkLst_LettYes As Global.System.Data.DataColumn
        Private dcChkLst_LettNo As Global.System.Data.DataColumn
        Private dcChkLst_LettUnNec As Global.System.Data.DataColumn
        Private dcChkLst_LettSalYes As Global.System.Data.DataColumn
        Private dcChkLst_LettSalNo As Global.System.Data.DataColumn
        Private dcChkLst_LettSalUnNec As Global.System.Data.DataColumn
        Private dcChkLst_LettAccYes As Global.System.Data.DataColumn
        Private dcChkLst_LettAccNo As Global.System.Data.DataColumn
        Private dcChkLst_LettAccUnNec As Global.System.Data.DataColumn
        ''' <summary>
        ''' ChkLst_Comp is a prefix of the ChkLst_CompAnno Yes/No pair in the later block. Match the
        ''' full name so this triple and that pair are not mixed up.
        ''' </summary>
        Private dcChkLst_CompYes As Global.System.Data.DataColumn
        Private dcChkLst_CompNo As Global.System.Data.DataColumn
        Private dcChkLst_CompUnNec As Global.System.Data.DataColumn
        Private dcChkLst_AnomYes As Global.System.Data.DataColumn
        Private dcChkLst_AnomNo As Global.System.Data.DataColumn
        Private dcChkLst_AnomUnNec As Global.System.Data.DataColumn
        Private dcChkLst_DocYes As Global.System.Data.DataColumn
        Private dcChkLst_DocNo As Global.System.Data.DataColumn
        Private dcChkLst_DocUnNec As Global.System.Data.DataColumn
        Private dcChkLst_RFYes As Global.System.Data.DataColumn
        Private dcChkLst_RFNo As Global.System.Data.DataColumn
        Private dcChkLst_RFUnNec As Global.System.Data.DataColumn
        Private dcChkLst_ISAYes As Global.System.Data.DataColumn
        Private dcChkLst_ISANo As Global.System.Data.DataColumn
        Private dcChkLst_ISAUnNec As Global.System.Data.DataColumn
        ''' <summary>
        ''' The stamp pair DatVarFornTmp/OraVarFornTmp is spelled FornTmp, not FornTemp, so a search
        ''' on FornTemp will not find it.
        ''' </summary>
        Private dcChkLst_FornTempYes As Global.System.Data.DataColumn
        Private dcChkLst_FornTempNo As Global.System.Data.DataColumn
        Private dcChkLst_FornTempUnNec As Global.System.Data.DataColumn
        ''' <summary>
        ''' The FTmp_IRP and FTmp_CNM stems are separate from FornTemp, FornIRAP and FornCNM.
        ''' Their change stamps are DatVarFTmp_IRP/OraVarFTmp_IRP and
        ''' DatVarFTmp_CNM/OraVarFTmp_CNM.
        ''' </summary>
        Private dcChkLst_FTmp_IRPYes As Global.System.Data.DataColumn
        Private dcChkLst_FTmp_IRPNo As Global.System.Data.DataColumn
        Private dcChkLst_FTmp_IRPUnNec As Global.System.Data.DataColumn
        Private dcChkLst_FTmp_CNMYes As Global.System.Data.DataColumn
        Private dcChkLst_FTmp_CNMNo As Global.System.Data.DataColumn
        Private dcChkLst_FTmp_CNMUnNec As Global.System.Data.DataColumn
        ''' <summary>
        ''' ChkLst_Forn is a prefix of FornTemp, FornIRAP and FornCNM, so a prefix match on
        ''' ChkLst_Forn returns four triples, twelve columns in all.
        ''' </summary>
        Private dcChkLst_FornYes As Global.System.Data.DataColumn
        Private dcChkLst_FornNo As Global.System.Data.DataColumn
        Private dcChkLst_FornUnNec As Global.System.Data.DataColumn
        ''' <summary>
        ''' FornIRAP and FornCNM join their suffix with no underscore. FTmp_IRP and FTmp_CNM use an
        ''' underscore, and in FTmp_IRP the suffix is spelled IRP.
        ''' </summary>
        Private dcChkLst_FornIRAPYes As Global.System.Data.DataColumn
        Private dcChkLst_FornIRAPNo As Global.System.Data.DataColumn
        Private dcChkLst_FornIRAPUnNec As Global.System.Data.DataColumn
        Private dcChkLst_FornCNMYes As Global.System.Data.DataColumn
        Private dcChkLst_FornCNMNo As Global.System.Data.DataColumn
        Private dcChkLst_FornCNMUnNec As Global.System.Data.DataColumn
        ''' <summary>
        ''' The custom items Altro01 to Altro10 have four columns each: Cod, Dex, Yes and No,
        ''' with no UnNec. The ten slots are fixed by declaration, so an eleventh item needs
        ''' four new fields.
        ''' </summary>
        Private dcChkLst_Altro01Cod As Global.System.Data.DataColumn
        Private dcChkLst_Altro01Dex As Global.System.Data.DataColumn
        Private dcChkLst_Altro01Yes As Global.System.Data.DataColumn
        Private dcChkLst_Altro01No As Global.System.Data.DataColumn
        Private dcChkLst_Altro02Cod As Global.System.Data.DataColumn
        Private dcChkLst_Altro02Dex As Global.System.Data.DataColumn
        Private dcChkLst_Altro02Yes As Global.System.Data.DataColumn
        Private dcChkLst_Altro02No As Global.System.Data.DataColumn
        Private dcChkLst_Altro03Cod As Global.System.Data.DataColumn
        Private dcChkLst_Altro03Dex As Global.System.Data.DataColumn
        Private dcChkLst_Altro03Yes As Global.System.Data.DataColumn
        Private dcChkLst_Altro03No As Global.System.Data.DataColumn
        Private dcChkLst_Altro04Cod As Global.System.Data.DataColumn
        Private dcChkLst_Altro04Dex As Global.System.Data.DataColumn
        Private dcChkLst_Altro04Yes As Global.System.Data.DataColumn
        Private dcChkLst_Altro04No As Global.System.Data.DataColumn
        Private dcChkLst_Altro05Cod As Global.System.Data.DataColumn
        Private dcChkLst_Altro05Dex As Global.System.Data.DataColumn
        Private dcChkLst_Altro05Yes As Global.System.Data.DataColumn
        Private dcChkLst_Altro05No As Global.System.Data.DataColumn
        Private dcChkLst_Altro06Cod As Global.System.Data.DataColumn
        Private dcChkLst_Altro06Dex As Global.System.Data.DataColumn
        Private dcChkLst_Altro06Yes As Global.System.Data.DataColumn
        Private dcChkLst_Altro06No As Global.System.Data.DataColumn
        Private dcChkLst_Altro07Cod As Global.System.Data.DataColumn
        Private dcChkLst_Altro07Dex As Global.System.Data.DataColumn
        Private dcChkLst_Altro07Yes As Global.System.Data.DataColumn
        Private dcChkLst_Altro07No As Global.System.Data.DataColumn
        Private dcChkLst_Altro08Cod As Global.System.Data.DataColumn
        Private dcChkLst_Altro08Dex As Global.System.Data.DataColumn
        Private dcChkLst_Altro08Yes As Global.System.Data.DataColumn
        Private dcChkLst_Altro08No As Global.System.Data.DataColumn
        Private dcChkLst_Altro09Cod As Global.System.Data.DataColumn
        Private dcChkLst_Altro09Dex As Global.System.Data.DataColumn
        Private dcChkLst_Altro09Yes As Global.System.Data.DataColumn
        Private dcChkLst_Altro09No As Global.System.Data.DataColumn
        Private dcChkLst_Altro10Cod As Global.System.Data.DataColumn
        Private dcChkLst_Altro10Dex As Global.System.Data.DataColumn
        Private dcChkLst_Altro10Yes As Global.System.Data.DataColumn
        Private dcChkLst_Altro10No As Global.System.Data.DataColumn
        ''' <summary>
        ''' Change-stamp pairs follow two naming styles: DatVarX/OraVarX and Var_DataX/Var_OraX
        ''' (the latter for F24, Imp, Bil and Contab). Search for both forms when looking for a
        ''' source's stamp.
        ''' </summary>
        Private dcProvConv As Global.System.Data.DataColumn
        Private dcDatVarConv As Global.System.Data.DataColumn
        Private dcOraVarConv As Global.System.Data.DataColumn
        ''' <summary>
        ''' No checklist triple uses the Omn or Perd stem. ChkLst_PerdPreg starts with Perd, but it
        ''' is a Yes/No pair in the later block.
        ''' </summary>
        Private dcDatVarOmn As Global.System.Data.DataColumn
        Private dcOraVarOmn As Global.System.Data.DataColumn
        Private dcDatVarPerd As Global.System.Data.DataColumn
        Private dcOraVarPerd As Global.System.Data.DataColumn
        ''' <summary>
        ''' NoTrasfDaF24 is a separate column from TrasfDaF24Avvenuto and from the TraDaF24
        ''' checklist triple.
        ''' </summary>
        Private dcNoTrasfDaF24 As Global.System.Data.DataColumn
        Private dcVar_DataF24 As Global.System.Data.DataColumn
        Private dcVar_OraF24 As Global.System.Data.DataColumn
        ''' <summary>
        ''' DatVarTraIva uses the full ChkLst_TraIva stem. The Var_ stamps for Imp and Bil leave out
        ''' the Tra that ChkLst_TraImp and ChkLst_TraBil carry.
        ''' </summary>
        Private dcDatVarTraIva As Global.System.Data.DataColumn
        Private dcOraVarTraIva As Global.System.Data.DataColumn
        Private dcVar_DataImp As Global.System.Data.DataColumn
        Private dcVar_OraImp As Global.System.Data.DataColumn
        Private dcVar_DataBil As Global.System.Data.DataColumn
        Private dcVar_OraBil As Global.System.Data.DataColumn
        ''' <summary>
        ''' Contab here is longer than the Cont in the ChkLst_TraCont triple, so an exact stem match
        ''' between the two fails.
        ''' </summary>
        Private dcVar_DataContab As Global.System.Data.DataColumn
        Private dcVar_OraContab As Global.System.Data.DataColumn
        Private dcDatVarPaghe As Global.System.Data.DataColumn
        Private dcOraVarPaghe As Global.System.Data.DataColumn
        Private dcDatVarFornTmp As Global.System.Data.DataColumn
        Private dcOraVarFornTmp As Global.System.Data.DataColumn
        Private dcDatVarFTmp_IRP As Global.System.Data.DataColumn
        Private dcOraVarFTmp_IRP As Global.System.Data.DataColumn
        Private dcDatVarFTmp_CNM As Global.System.Data.DataColumn
        Private dcOraVarFTmp_CNM As Global.System.Data.DataColumn
        Private dcProvenienza As Global.System.Data.DataColumn
        ''' <summary>
        ''' The TraSoc triple is declared here, apart from the other triples, together with bridator
        ''' own DatVarSoci/OraVarSoci pair.
        ''' </summary>
        Private dcChkLst_TraSocYes As Global.System.Data.DataColumn
        Private dcChkLst_TraSocNo As Global.System.Data.DataColumn
        Private dcChkLst_TraSocUnNec As Global.System.Data.DataColumn
        ''' <summary>
        ''' DatVarSoci and OraVarSoci use the stem Soci, while the triple above uses TraSoc. In this
        ''' set the triple is declared before its stamp pair, while ImpCaFi and ImpPDS declare the
        ''' stamp pair first.
        ''' </summary>
        Private dcDatVarSoci As Global.System.Data.DataColumn
        Private dcOraVarSoci As Global.System.Data.DataColumn
        Private dcPeriodoUtDal As Global.System.Data.DataColumn
        Private dcPeriodoUtAl As Global.System.Data.DataColumn
        ''' <summary>
        ''' ChkLst_TraImpCalc shares the ChkLst_ prefix but has no Yes/No/UnNec suffix. It is a
        ''' single column, not a triple.
        ''' </summary>
        Private dcChkLst_TraImpCalc As Global.System.Data.DataColumn
        ''' <summary>
        ''' The Num columns use three spellings: NumAmm and NumIntSTS with no underscore,
        ''' NumE_TSezT50 with an inner underscore, and Num_TerRF and Num_FabRF with one right after
        ''' Num.
        ''' </summary>
        Private dcNumE_TSezT50 As Global.System.Data.DataColumn
        Private dcNum_TerRF As Global.System.Data.DataColumn
        Private dcNum_FabRF As Global.System.Data.DataColumn
        Private dcStabOrg As Global.System.Data.DataColumn
        ''' <summary>
        ''' SocNoRes is a single column, separate from the SocNoOp columns of the S_ and E_ groups
        ''' and from StatoMessaggiSOCNOOP.
        ''' </summary>
        Private dcSocNoRes As Global.System.Data.DataColumn
        ''' <summary>
        ''' DicCompilata and Infedele each pair an unsuffixed column with an _Irap one, and neither
        ''' has a _CNM form. PresTardiva further down follows the same pattern.
        ''' </summary>
        Private dcDicCompilata As Global.System.Data.DataColumn
        Private dcDicCompilata_Irap As Global.System.Data.DataColumn
        Private dcInfedele As Global.System.Data.DataColumn
        Private dcInfedele_Irap As Global.System.Data.DataColumn
        Private dcCollegamentoStudi As Global.System.Data.DataColumn
        ''' <summary>
        ''' StatoMessaggiRedd and StatoMessaggiIrap use mixed case. Every other StatoMessaggi suffix
        ''' below is written in capitals, for example COMP, DIRCAM, SOCNOOP and INTCORR.
        ''' </summary>
        Private dcStatoMessaggiRedd As Global.System.Data.DataColumn
        Private dcStatoMessaggiIrap As Global.System.Data.DataColumn
        ''' <summary>
        ''' From LibriCont to VistoCon the checklist uses Yes/No pairs with no UnNec column.
        ''' DatChkLst_Redd closes this block.
        ''' </summary>
        Private dcChkLst_LibriContYes As Global.System.Data.DataColumn
        Private dcChkLst_LibriContNo As Global.System.Data.DataColumn
        Private dcChkLst_LibroGiorYes As Global.System.Data.DataColumn
        Private dcChkLst_LibroGiorNo As Global.System.Data.DataColumn
        Private dcChkLst_RegBeniYes As Global.System.Data.DataColumn
        Private dcChkLst_RegBeniNo As Global.System.Data.DataColumn
        Private dcChkLst_LibroInveYes As Global.System.Data.DataColumn
        Private dcChkLst_LibroInveNo As Global.System.Data.DataColumn
        Private dcChkLst_ScritContYes As Global.System.Data.DataColumn
        Private dcChkLst_ScritContNo As Global.System.Data.DataColumn
        Private dcChkLst_RegScrittYes As Global.System.Data.DataColumn
        Private dcChkLst_RegScrittNo As Global.System.Data.DataColumn
        Private dcChkLst_DepBilYes As Global.System.Data.DataColumn
        Private dcChkLst_DepBilNo As Global.System.Data.DataColumn
        Private dcChkLst_UtileRFYes As Global.System.Data.DataColumn
        Private dcChkLst_UtileRFNo As Global.System.Data.DataColumn
        Private dcChkLst_RettFiscFYes As Global.System.Data.DataColumn
        Private dcChkLst_RettFiscFNo As Global.System.Data.DataColumn
        Private dcChkLst_RettFiscGYes As Global.System.Data.DataColumn
        Private dcChkLst_RettFiscGNo As Global.System.Data.DataColumn
        Private dcChkLst_CredEmergYes As Global.System.Data.DataColumn
        Private dcChkLst_CredEmergNo As Global.System.Data.DataColumn
        Private dcChkLst_CompAnnoYes As Global.System.Data.DataColumn
        Private dcChkLst_CompAnnoNo As Global.System.Data.DataColumn
        Private dcChkLst_ConF24SalYes As Global.System.Data.DataColumn
        Private dcChkLst_ConF24SalNo As Global.System.Data.DataColumn
        Private dcChkLst_ConF24AccYes As Global.System.Data.DataColumn
        Private dcChkLst_ConF24AccNo As Global.System.Data.DataColumn
        Private dcChkLst_RitenSubYes As Global.System.Data.DataColumn
        Private dcChkLst_RitenSubNo As Global.System.Data.DataColumn
        Private dcChkLst_CreImpIndYes As Global.System.Data.DataColumn
        Private dcChkLst_CreImpIndNo As Global.System.Data.DataColumn
        Private dcChkLst_PerdPregYes As Global.System.Data.DataColumn
        Private dcChkLst_PerdPregNo As Global.System.Data.DataColumn
        Private dcChkLst_UtiPerPreYes As Global.System.Data.DataColumn
        Private dcChkLst_UtiPerPreNo As Global.System.Data.DataColumn
        Private dcChkLst_ContrPosYes As Global.System.Data.DataColumn
        Private dcChkLst_ContrPosNo As Global.System.Data.DataColumn
        ''' <summary>
        ''' The stem here is VistoCon, while the filing columns use VistoConf. A search on VistoConf
        ''' misses these pairs. A search on VistoCon finds both, along with EsoneroVistoConf and
        ''' FlagEsoneroVistoConf.
        ''' </summary>
        Private dcChkLst_VistoConYes As Global.System.Data.DataColumn
        Private dcChkLst_VistoConNo As Global.System.Data.DataColumn
        ''' <summary>
        ''' DatChkLst_Redd contains ChkLst_ but does not start with it, so a prefix match on ChkLst_
        ''' skips it and a substring match catches it.
        ''' </summary>
        Private dcDatChkLst_Redd As Global.System.Data.DataColumn
        ''' <summary>
        ''' The ChkLstI_ block shares LibriCont through DepBil, CredEmerg, CompAnno, ConF24Sal,
        ''' ConF24Acc, ContrPos and VistoCon with the ChkLst_ pair block. It adds BilIrap,
        ''' DedIrap and RettFiscI. It lacks UtileRF, RettFiscF, RettFiscG, RitenSub, CreImpInd,
        ''' PerdPreg and UtiPerPre. DatChkLst_Irap closes this block.
        ''' </summary>
        Private dcChkLstI_LibriContYes As Global.System.Data.DataColumn
        Private dcChkLstI_LibriContNo As Global.System.Data.DataColumn
        Private dcChkLstI_LibroGiorYes As Global.System.Data.DataColumn
        Private dcChkLstI_LibroGiorNo As Global.System.Data.DataColumn
        Private dcChkLstI_RegBeniYes As Global.System.Data.DataColumn
        Private dcChkLstI_RegBeniNo As Global.System.Data.DataColumn
        Private dcChkLstI_LibroInveYes As Global.System.Data.DataColumn
        Private dcChkLstI_LibroInveNo As Global.System.Data.DataColumn
        Private dcChkLstI_ScritContYes As Global.System.Data.DataColumn
        Private dcChkLstI_ScritContNo As Global.System.Data.DataColumn
        Private dcChkLstI_RegScrittYes As Global.System.Data.DataColumn
        Private dcChkLstI_RegScrittNo As Global.System.Data.DataColumn
        Private dcChkLstI_DepBilYes As Global.System.Data.DataColumn
        Private dcChkLstI_DepBilNo As Global.System.Data.DataColumn
        Private dcChkLstI_BilIrapYes As Global.System.Data.DataColumn
        Private dcChkLstI_BilIrapNo As Global.System.Data.DataColumn
        Private dcChkLstI_DedIrapYes As Global.System.Data.DataColumn
        Private dcChkLstI_DedIrapNo As Global.System.Data.DataColumn
        Private dcChkLstI_RettFiscIYes As Global.System.Data.DataColumn
        Private dcChkLstI_RettFiscINo As Global.System.Data.DataColumn
        Private dcChkLstI_CredEmergYes As Global.System.Data.DataColumn
        Private dcChkLstI_CredEmergNo As Global.System.Data.DataColumn
        Private dcChkLstI_CompAnnoYes As Global.System.Data.DataColumn
        Private dcChkLstI_CompAnnoNo As Global.System.Data.DataColumn
        Private dcChkLstI_ConF24SalYes As Global.System.Data.DataColumn
        Private dcChkLstI_ConF24SalNo As Global.System.Data.DataColumn
        Private dcChkLstI_ConF24AccYes As Global.System.Data.DataColumn
        Private dcChkLstI_ConF24AccNo As Global.System.Data.DataColumn
        Private dcChkLstI_ContrPosYes As Global.System.Data.DataColumn
        Private dcChkLstI_ContrPosNo As Global.System.Data.DataColumn
        Private dcChkLstI_VistoConYes As Global.System.Data.DataColumn
        Private dcChkLstI_VistoConNo As Global.System.Data.DataColumn
        Private dcDatChkLst_Irap As Global.System.Data.DataColumn
        Private dcFromPCH4 As Global.System.Data.DataColumn
        Private dcArt13Bis As Global.System.Data.DataColumn
        ''' <summary>
        ''' PresTardiva pairs with PresTardiva_Irap in the same way as DicCompilata and Infedele
        ''' above.
        ''' </summary>
        Private dcPresTardiva As Global.System.Data.DataColumn
        Private dcPresTardiva_Irap As Global.System.Data.DataColumn
        ''' <summary>
        ''' Together with StatoMessaggiRedd and StatoMessaggiIrap declared above, there is one
        ''' StatoMessaggi column per suffix. RI2, RO2 and RV2 are written without an underscore,
        ''' while the S_ and E_ groups use I_2, O_2 and V_2. Map these names by hand.
        ''' </summary>
        Private dcStatoMessaggiCNM As Global.System.Data.DataColumn
        Private dcStatoMessaggiAC As Global.System.Data.DataColumn
        Private dcStatoMessaggiACC As Global.System.Data.DataColumn
        Private dcStatoMessaggiANA As Global.System.Data.DataColumn
        Private dcStatoMessaggiCE As Global.System.Data.DataColumn
        Private dcStatoMessaggiCOMP As Global.System.Data.DataColumn
        Private dcStatoMessaggiDI As Global.System.Data.DataColumn
        Private dcStatoMessaggiDIRCAM As Global.System.Data.DataColumn
        Private dcStatoMessaggiFC As Global.System.Data.DataColumn
        Private dcStatoMessaggiGC As Global.System.Data.DataColumn
        Private dcStatoMessaggiGN As Global.System.Data.DataColumn
        Private dcStatoMessaggiIC As Global.System.Data.DataColumn
        Private dcStatoMessaggiIE As Global.System.Data.DataColumn
        Private dcStatoMessaggiIK As Global.System.Data.DataColumn
        Private dcStatoMessaggiIMP As Global.System.Data.DataColumn
        Private dcStatoMessaggiNI As Global.System.Data.DataColumn
        Private dcStatoMessaggiOP As Global.System.Data.DataColumn
        Private dcStatoMessaggiPN As Global.System.Data.DataColumn
        Private dcStatoMessaggiRA As Global.System.Data.DataColumn
        Private dcStatoMessaggiRB As Global.System.Data.DataColumn
        Private dcStatoMessaggiRC As Global.System.Data.DataColumn
        Private dcStatoMessaggiRD As Global.System.Data.DataColumn
        Private dcStatoMessaggiRE As Global.System.Data.DataColumn
        Private dcStatoMessaggiRF As Global.System.Data.DataColumn
        Private dcStatoMessaggiRG As Global.System.Data.DataColumn
        Private dcStatoMessaggiRH As Global.System.Data.DataColumn
        Private dcStatoMessaggiRI As Global.System.Data.DataColumn
        Private dcStatoMessaggiRI2 As Global.System.Data.DataColumn
        Private dcStatoMessaggiRJ As Global.System.Data.DataColumn
        Private dcStatoMessaggiRK As Global.System.Data.DataColumn
        Private dcStatoMessaggiRL As Global.System.Data.DataColumn
        Private dcStatoMessaggiRM As Global.System.Data.DataColumn
        Private dcStatoMessaggiRN As Global.System.Data.DataColumn
        Private dcStatoMessaggiRO As Global.System.Data.DataColumn
        Private dcStatoMessaggiRO2 As Global.System.Data.DataColumn
        Private dcStatoMessaggiRQ As Global.System.Data.DataColumn
        Private dcStatoMessaggiRS As Global.System.Data.DataColumn
        Private dcStatoMessaggiRT As Global.System.Data.DataColumn
        Private dcStatoMessaggiRU As Global.System.Data.DataColumn
        Private dcStatoMessaggiRV As Global.System.Data.DataColumn
        Private dcStatoMessaggiRV2 As Global.System.Data.DataColumn
        Private dcStatoMessaggiRW As Global.System.Data.DataColumn
        Private dcStatoMessaggiRX As Global.System.Data.DataColumn
        Private dcStatoMessaggiRZ As Global.System.Data.DataColumn
        ''' <summary>
        ''' SOCNOOP, DIRCAM and COMP are the capitalised forms of the SocNoOp, DirCam and Comp
        ''' suffixes used in the S_ and E_ groups. Compare names case by case.
        ''' </summary>
        Private dcStatoMessaggiSOCNOOP As Global.System.Data.DataColumn
        Private dcStatoMessaggiTN As Global.System.Data.DataColumn
        Private dcStatoMessaggiTR As Global.System.Data.DataColumn
        Private dcStatoMessaggiVO As Global.System.Data.DataColumn
        ''' <summary>
        ''' The ImpCaFi triple and bridator DatVar/OraVar stamp go with ImpCasFiscEseguito, whose
        ''' stem is spelled differently.
        ''' </summary>
        Private dcDatVarImpCaFi As Global.System.Data.DataColumn
        Private dcOraVarImpCaFi As Global.System.Data.DataColumn
        Private dcChkLst_ImpCaFiYes As Global.System.Data.DataColumn
        Private dcChkLst_ImpCaFiNo As Global.System.Data.DataColumn
        Private dcChkLst_ImpCaFiUnNec As Global.System.Data.DataColumn
        Private dcImpCasFiscEseguito As Global.System.Data.DataColumn
        ''' <summary>
        ''' DatPresDich and DataAcc each have an _IRAP variant but no _CNM variant.
        ''' </summary>
        Private dcDatPresDich As Global.System.Data.DataColumn
        Private dcDatPresDich_IRAP As Global.System.Data.DataColumn
        ''' <summary>
        ''' StatoMessaggiNI is not part of this run. It sits in the alphabetical run above, even
        ''' though M_Comp_F includes NI.
        ''' </summary>
        Private dcStatoMessaggiNF As Global.System.Data.DataColumn
        Private dcStatoMessaggiNX As Global.System.Data.DataColumn
        Private dcStatoMessaggiNR As Global.System.Data.DataColumn
        Private dcStatoMessaggiNE As Global.System.Data.DataColumn
        Private dcStatoMessaggiNC As Global.System.Data.DataColumn
        Private dcStatoMessaggiCC As Global.System.Data.DataColumn
        Private dcStatoMessaggiCN As Global.System.Data.DataColumn
        Private dcStatoMessaggiCK As Global.System.Data.DataColumn
        Private dcStatoMessaggiCS As Global.System.Data.DataColumn
        Private dcStatoMessaggiMF As Global.System.Data.DataColumn
        Private dcStatoMessaggiMX As Global.System.Data.DataColumn
        Private dcStatoMessaggiMR As Global.System.Data.DataColumn
        Private dcStatoMessaggiME As Global.System.Data.DataColumn
        Private dcStatoMessaggiMC As Global.System.Data.DataColumn
        ''' <summary>
        ''' StatoMessaggiINTCORR is written in capitals, while the four IntCorr columns right below
        ''' use mixed case.
        ''' </summary>
        Private dcStatoMessaggiINTCORR As Global.System.Data.DataColumn
        ''' <summary>
        ''' The IntCorr columns for S_Comp, S_Rich, E_Comp and E_Rich are declared here, outside
        ''' their groups. A scan of those groups will not find them.
        ''' </summary>
        Private dcS_CompIntCorr As Global.System.Data.DataColumn
        Private dcS_RichIntCorr As Global.System.Data.DataColumn
        Private dcE_CompIntCorr As Global.System.Data.DataColumn
        Private dcE_RichIntCorr As Global.System.Data.DataColumn
        Private dcConsideraVersato As Global.System.Data.DataColumn
        ''' <summary>
        ''' DataAcc starts with Data, while DatConsegna and DatPresDich start with Dat, so a single
        ''' prefix search does not catch all of these.
        ''' </summary>
        Private dcDataAcc As Global.System.Data.DataColumn
        Private dcDataAcc_IRAP As Global.System.Data.DataColumn
        ''' <summary>
        ''' EsoneroVistoConf and FlagEsoneroVistoConf are two separate columns. The IRAP
        ''' counterparts use the shorter stem EsoneroVC_IRAP and FlagEsoneroVC_IRAP.
        ''' </summary>
        Private dcEsoneroVistoConf As Global.System.Data.DataColumn
        Private dcFlagEsoneroVistoConf As Global.System.Data.DataColumn
        Private dcEsoneroVC_IRAP As Global.System.Data.DataColumn
        Private dcFlagEsoneroVC_IRAP As Global.System.Data.DataColumn
        ''' <summary>
        ''' The ImpPDS triple, bridator DatVar/OraVar stamp and ImpPDSEseguito form one set. The
        ''' triple is declared together with bridator flag, following the ImpCaFi pattern.
        ''' </summary>
        Private dcDatVarImpPDS As Global.System.Data.DataColumn
        Private dcOraVarImpPDS As Global.System.Data.DataColumn
        Private dcChkLst_ImpPDSYes As Global.System.Data.DataColumn
        Private dcChkLst_ImpPDSNo As Global.System.Data.DataColumn
        Private dcChkLst_ImpPDSUnNec As Global.System.Data.DataColumn
        Private dcImpPDSEseguito As Global.System.Data.DataColumn
        ''' <summary>
        ''' The three Sys_ columns are declared last in the table, and they are the only names with
        ''' that prefix.
        ''' </summary>
        Private dcSys_NumArc As Global.System.Data.DataColumn
        Private dcSys_Identity As Global.System.Data.DataColumn
        Private dcSys_NumDic As Global.System.Data.DataColumn

    End Class
End Class
