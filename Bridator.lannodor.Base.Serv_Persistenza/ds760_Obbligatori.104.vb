' Declares the column fields of table 760_034 inside the typed dataset ds760_Obbligatori, along
' with two constructors that tag the table with its database, year, schema, update order and
' program namespace. Most columns come in pairs, a value column and an I_ column of the same name.
' The pairs are laid out first as long parallel series and then as small clusters. The
' parameterless constructor names the table 760_034, calls InitClass and then assigns the five
' settings. The constructor that takes an existing DataTable keeps that table's name, assigns the
' same five settings and does not call InitClass.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_Obbligatori
    Inherits DataSetBase

    <DebuggerStepThrough()>
    Partial Public Class _760_034DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each field holds one column of table 760_034. Most value columns have a partner of the
        ''' same name with an I_ prefix, declared later in the list. When a column is added or
        ''' removed, bridator I_ partner should follow so that the two series stay matched name for name.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcDicOrig As DataColumn
        Private dcCalc_X As DataColumn
        Private dcDataVer As DataColumn
        Private dcNumVer As DataColumn
        ''' <summary>
        ''' Opens the first value series, which runs through dcTotAccII (72 fields). Its I_ partners
        ''' run from dcI_SalIrpeg through dcI_TotAccII in exactly the same order, so the Nth field
        ''' here pairs with the Nth field there.
        ''' </summary>
        Private dcSalIrpeg As DataColumn
        Private dcSalIrap As DataColumn
        Private dcAc1Irpeg As DataColumn
        Private dcAc1Irap As DataColumn
        Private dcImpSosAgr As DataColumn
        Private dcEccVersTS As DataColumn
        Private dcEccAgrRU As DataColumn
        Private dcImpSosQ8 As DataColumn
        Private dcImpSosQ9 As DataColumn
        Private dcImpSosQ14 As DataColumn
        Private dcImpSosIAS As DataColumn
        Private dcImpSosQ19_Ires As DataColumn
        Private dcImpSosQ20 As DataColumn
        Private dcImpSosQ24 As DataColumn
        Private dcImpSosQ25c4 As DataColumn
        Private dcImpSosQ25c6 As DataColumn
        Private dcImpSosQ28 As DataColumn
        Private dcImpSosQ37 As DataColumn
        Private dcImpSosQ38c2 As DataColumn
        Private dcImpSosQ42 As DataColumn
        Private dcImpSosQ48Saldo As DataColumn
        Private dcImpSosQ48IAcc As DataColumn
        Private dcImpSosQ49Saldo As DataColumn
        Private dcImpSosQ49IAcc As DataColumn
        Private dcImpSosQ52 As DataColumn
        Private dcImpSosQ53 As DataColumn
        Private dcImpSosQ58IRata As DataColumn
        Private dcImpSosQ60IRata As DataColumn
        Private dcImpSosQ61IRata As DataColumn
        ''' <summary>
        ''' The series is not in numeric order: Q69Cod1 comes before Q62Saldo and Q43Saldo. The I_
        ''' series keeps the same sequence, so dcImpSosQ69Cod1 and dcI_ImpSosQ69Cod1 are both the
        ''' 30th field of their series. Pairs must be matched by position or name, never by sorting
        ''' on the number in the name.
        ''' </summary>
        Private dcImpSosQ69Cod1 As DataColumn
        Private dcImpSosQ62Saldo As DataColumn
        Private dcImpSosQ43Saldo As DataColumn
        Private dcImpSosNoleggio As DataColumn
        Private dcRiconosciQ92IRata As DataColumn
        Private dcAffrancaQ93IRata As DataColumn
        Private dcImpSosT29 As DataColumn
        Private dcImpSosT10 As DataColumn
        Private dcImpSosT105 As DataColumn
        Private dcImpSosQ62IAcc As DataColumn
        Private dcImpSosQ43IAcc As DataColumn
        Private dcEccVersVS As DataColumn
        Private dcTassPlusvIres As DataColumn
        Private dcTassPlusvMagg As DataColumn
        Private dcTassPlusvIntFin As DataColumn
        Private dcTassPlusvSocConc As DataColumn
        Private dcTassPlusvAdd As DataColumn
        Private dcImpSosT As DataColumn
        Private dcImpSosM As DataColumn
        Private dcImpSosM4 As DataColumn
        Private dcImpSosM5 As DataColumn
        Private dcImpSosMSezII As DataColumn
        Private dcAc1QuadroM As DataColumn
        Private dcImpSosMRataI As DataColumn
        Private dcTotAdegua As DataColumn
        Private dcIvaStudi_E As DataColumn
        Private dcIvaStudi_F As DataColumn
        Private dcIvaStudi_G As DataColumn
        Private dcTotStudi As DataColumn
        Private dcDirCamPrinc As DataColumn
        Private dcDirCamUniLoc As DataColumn
        Private dcDirCamTot As DataColumn
        Private dcImpostaRM As DataColumn
        Private dcImpostaRM_IAcc As DataColumn
        Private dcTotSal As DataColumn
        Private dcAc2Irpeg As DataColumn
        Private dcAc2Irap As DataColumn
        Private dcAc2QuadroM As DataColumn
        Private dcAc2Q48 As DataColumn
        Private dcAc2Q49 As DataColumn
        Private dcAc2MaggIres As DataColumn
        Private dcAc2AddIres As DataColumn
        Private dcTotAccII As DataColumn
        ''' <summary>
        ''' Opens the _Comp group, which ends at dcI_Comp. Its I_ partners start at dcI_Irpeg_Comp,
        ''' after dcDatPre, and follow the same order up to dcI_Q23CS_Comp. At that point the two
        ''' lists stop lining up, because of dcT7_Comp.
        ''' </summary>
        Private dcIrpeg_Comp As DataColumn
        Private dcIrap_Comp As DataColumn
        Private dcK_Comp As DataColumn
        Private dcI1_Comp As DataColumn
        Private dcI2_Comp As DataColumn
        Private dcM_Comp As DataColumn
        Private dcQ2S_Comp As DataColumn
        Private dcQ3S_Comp As DataColumn
        Private dcQ3BS_Comp As DataColumn
        Private dcQ4AS_Comp As DataColumn
        Private dcQ4BS_Comp As DataColumn
        Private dcQ5S_Comp As DataColumn
        Private dcQ6AS_Comp As DataColumn
        Private dcQ6BS_Att_S_Comp As DataColumn
        Private dcQ6BS_Cre_S_Comp As DataColumn
        Private dcQ6BS_Alt_S_Comp As DataColumn
        Private dcQ9S_Comp As DataColumn
        Private dcQ10S_Comp As DataColumn
        Private dcQ11AS_Comp As DataColumn
        Private dcQ11BS_Comp As DataColumn
        Private dcQ12S_Comp As DataColumn
        Private dcQ13S_Comp As DataColumn
        Private dcQ14S_Comp As DataColumn
        Private dcQ17TerrS_Comp As DataColumn
        Private dcQ17PartS_Comp As DataColumn
        Private dcQ18S_Comp As DataColumn
        Private dcQ20S_Comp As DataColumn
        Private dcQ23S_Comp As DataColumn
        Private dcQ23CS_Comp As DataColumn
        ''' <summary>
        ''' dcT7_Comp has no partner at this position in the I_ series. dcI_Q23CS_Comp is followed
        ''' directly by dcI_T_Comp, and dcI_T7_Comp appears much further down among the
        ''' M3S/Q22S_Ris/T2S columns. This group therefore has 39 value columns but only 38 I_
        ''' columns in the parallel block.
        ''' </summary>
        Private dcT7_Comp As DataColumn
        Private dcT_Comp As DataColumn
        Private dcM1_Comp As DataColumn
        Private dcM2_Comp As DataColumn
        Private dcM3_Comp As DataColumn
        Private dcQ3E_Comp As DataColumn
        Private dcQ4E_Comp As DataColumn
        Private dcQ12E_Comp As DataColumn
        Private dcQ18E_Comp As DataColumn
        Private dcI_Comp As DataColumn
        ''' <summary>
        ''' Start of the I_ series for the first value block. Each name is the value column's name
        ''' with I_ inserted after the dc prefix, e.g. dcSalIrpeg pairs with dcI_SalIrpeg and
        ''' dcTotAccII with dcI_TotAccII.
        ''' </summary>
        Private dcI_SalIrpeg As DataColumn
        Private dcI_SalIrap As DataColumn
        Private dcI_Ac1Irpeg As DataColumn
        Private dcI_Ac1Irap As DataColumn
        Private dcI_ImpSosAgr As DataColumn
        Private dcI_EccVersTS As DataColumn
        Private dcI_EccAgrRU As DataColumn
        Private dcI_ImpSosQ8 As DataColumn
        Private dcI_ImpSosQ9 As DataColumn
        Private dcI_ImpSosQ14 As DataColumn
        Private dcI_ImpSosIAS As DataColumn
        Private dcI_ImpSosQ19_Ires As DataColumn
        Private dcI_ImpSosQ20 As DataColumn
        Private dcI_ImpSosQ24 As DataColumn
        Private dcI_ImpSosQ25c4 As DataColumn
        Private dcI_ImpSosQ25c6 As DataColumn
        Private dcI_ImpSosQ28 As DataColumn
        Private dcI_ImpSosQ37 As DataColumn
        Private dcI_ImpSosQ38c2 As DataColumn
        Private dcI_ImpSosQ42 As DataColumn
        Private dcI_ImpSosQ48Saldo As DataColumn
        Private dcI_ImpSosQ48IAcc As DataColumn
        Private dcI_ImpSosQ49Saldo As DataColumn
        Private dcI_ImpSosQ49IAcc As DataColumn
        Private dcI_ImpSosQ52 As DataColumn
        Private dcI_ImpSosQ53 As DataColumn
        Private dcI_ImpSosQ58IRata As DataColumn
        Private dcI_ImpSosQ60IRata As DataColumn
        Private dcI_ImpSosQ61IRata As DataColumn
        Private dcI_ImpSosQ69Cod1 As DataColumn
        Private dcI_ImpSosQ62Saldo As DataColumn
        Private dcI_ImpSosQ43Saldo As DataColumn
        Private dcI_ImpSosNoleggio As DataColumn
        Private dcI_RiconosciQ92IRata As DataColumn
        Private dcI_AffrancaQ93IRata As DataColumn
        Private dcI_ImpSosT29 As DataColumn
        Private dcI_ImpSosT10 As DataColumn
        Private dcI_ImpSosT105 As DataColumn
        Private dcI_ImpSosQ62IAcc As DataColumn
        Private dcI_ImpSosQ43IAcc As DataColumn
        Private dcI_EccVersVS As DataColumn
        Private dcI_TassPlusvIres As DataColumn
        Private dcI_TassPlusvMagg As DataColumn
        Private dcI_TassPlusvIntFin As DataColumn
        Private dcI_TassPlusvSocConc As DataColumn
        Private dcI_TassPlusvAdd As DataColumn
        Private dcI_ImpSosT As DataColumn
        Private dcI_ImpSosM As DataColumn
        Private dcI_ImpSosM4 As DataColumn
        Private dcI_ImpSosM5 As DataColumn
        Private dcI_ImpSosMSezII As DataColumn
        Private dcI_Ac1QuadroM As DataColumn
        Private dcI_ImpSosMRataI As DataColumn
        Private dcI_TotAdegua As DataColumn
        Private dcI_IvaStudi_E As DataColumn
        Private dcI_IvaStudi_F As DataColumn
        Private dcI_IvaStudi_G As DataColumn
        Private dcI_TotStudi As DataColumn
        Private dcI_DirCamPrinc As DataColumn
        Private dcI_DirCamUniLoc As DataColumn
        Private dcI_DirCamTot As DataColumn
        Private dcI_ImpostaRM As DataColumn
        Private dcI_ImpostaRM_IAcc As DataColumn
        Private dcI_TotSal As DataColumn
        Private dcI_Ac2Irpeg As DataColumn
        Private dcI_Ac2Irap As DataColumn
        Private dcI_Ac2QuadroM As DataColumn
        Private dcI_Ac2Q48 As DataColumn
        Private dcI_Ac2Q49 As DataColumn
        Private dcI_Ac2MaggIres As DataColumn
        Private dcI_Ac2AddIres As DataColumn
        Private dcI_TotAccII As DataColumn
        ''' <summary>
        ''' DatPre sits inside the I_ series but has no I_ partner. Like the bookkeeping columns at
        ''' the top (FLAG through NumVer), it stands on bridator own.
        ''' </summary>
        Private dcDatPre As DataColumn
        ''' <summary>
        ''' The I_ series resumes after dcDatPre, now pairing with the _Comp group from dcIrpeg_Comp
        ''' onward. The one gap is dcI_T7_Comp, which is absent here and declared later.
        ''' </summary>
        Private dcI_Irpeg_Comp As DataColumn
        Private dcI_Irap_Comp As DataColumn
        Private dcI_K_Comp As DataColumn
        Private dcI_I1_Comp As DataColumn
        Private dcI_I2_Comp As DataColumn
        Private dcI_M_Comp As DataColumn
        Private dcI_Q2S_Comp As DataColumn
        Private dcI_Q3S_Comp As DataColumn
        Private dcI_Q3BS_Comp As DataColumn
        Private dcI_Q4AS_Comp As DataColumn
        Private dcI_Q4BS_Comp As DataColumn
        Private dcI_Q5S_Comp As DataColumn
        Private dcI_Q6AS_Comp As DataColumn
        Private dcI_Q6BS_Att_S_Comp As DataColumn
        Private dcI_Q6BS_Cre_S_Comp As DataColumn
        Private dcI_Q6BS_Alt_S_Comp As DataColumn
        Private dcI_Q9S_Comp As DataColumn
        Private dcI_Q10S_Comp As DataColumn
        Private dcI_Q11AS_Comp As DataColumn
        Private dcI_Q11BS_Comp As DataColumn
        Private dcI_Q12S_Comp As DataColumn
        Private dcI_Q13S_Comp As DataColumn
        Private dcI_Q14S_Comp As DataColumn
        Private dcI_Q17TerrS_Comp As DataColumn
        Private dcI_Q17PartS_Comp As DataColumn
        Private dcI_Q18S_Comp As DataColumn
        Private dcI_Q20S_Comp As DataColumn
        Private dcI_Q23S_Comp As DataColumn
        Private dcI_Q23CS_Comp As DataColumn
        Private dcI_T_Comp As DataColumn
        Private dcI_M1_Comp As DataColumn
        Private dcI_M2_Comp As DataColumn
        Private dcI_M3_Comp As DataColumn
        Private dcI_Q3E_Comp As DataColumn
        Private dcI_Q4E_Comp As DataColumn
        Private dcI_Q12E_Comp As DataColumn
        Private dcI_Q18E_Comp As DataColumn
        Private dcI_I_Comp As DataColumn
        ''' <summary>
        ''' From here on the long parallel series stop. Each new value column is declared next to
        ''' its I_ partner, or a few lines before it, in small clusters. Adding a column here means
        ''' adding both fields together in the same cluster.
        ''' </summary>
        Private dcDirCamVersSede As DataColumn
        Private dcI_DirCamVersSede As DataColumn
        Private dcTotIRataT As DataColumn
        Private dcI_TotIRataT As DataColumn
        ''' <summary>
        ''' Three value columns come first, followed by their three I_ partners in the same order.
        ''' The same layout of value block then I_ block repeats for the StartUp pair, the
        ''' M3S/Q22S_Ris/T2S group and the IVAFE/IVIE group.
        ''' </summary>
        Private dcQ20E_Comp As DataColumn
        Private dcQ23E_Comp As DataColumn
        Private dcQ23CE_Comp As DataColumn
        Private dcI_Q20E_Comp As DataColumn
        Private dcI_Q23E_Comp As DataColumn
        Private dcI_Q23CE_Comp As DataColumn
        Private dcDetraInvStartUp As DataColumn
        Private dcIntUtiInvStartUp As DataColumn
        Private dcI_DetraInvStartUp As DataColumn
        Private dcI_IntUtiInvStartUp As DataColumn
        Private dcImpSosQ10 As DataColumn
        Private dcI_ImpSosQ10 As DataColumn
        Private dcM3S_Comp As DataColumn
        Private dcQ22S_Ris_Comp As DataColumn
        Private dcT2S_Comp As DataColumn
        ''' <summary>
        ''' dcI_T7_Comp is placed inside this group even though its value column, dcT7_Comp, belongs
        ''' to the earlier _Comp series. The value block here has three fields while the I_ block
        ''' has four.
        ''' </summary>
        Private dcI_M3S_Comp As DataColumn
        Private dcI_T7_Comp As DataColumn
        Private dcI_Q22S_Ris_Comp As DataColumn
        Private dcI_T2S_Comp As DataColumn
        ''' <summary>
        ''' Six value columns, then six I_ partners in identical order: Sal, Ac1 and Ac2 for each of
        ''' the two names.
        ''' </summary>
        Private dcSalIVAFE As DataColumn
        Private dcAc1IVAFE As DataColumn
        Private dcSalIVIE As DataColumn
        Private dcAc1IVIE As DataColumn
        Private dcAc2IVAFE As DataColumn
        Private dcAc2IVIE As DataColumn
        Private dcI_SalIVAFE As DataColumn
        Private dcI_Ac1IVAFE As DataColumn
        Private dcI_SalIVIE As DataColumn
        Private dcI_Ac1IVIE As DataColumn
        Private dcI_Ac2IVAFE As DataColumn
        Private dcI_Ac2IVIE As DataColumn
        ''' <summary>
        ''' The _2 columns and dcImpSosQ110 are declared as adjacent value/I_ pairs, each I_ field
        ''' directly below its value field.
        ''' </summary>
        Private dcImpSosT105_2 As DataColumn
        Private dcI_ImpSosT105_2 As DataColumn
        Private dcTotIRataT_2 As DataColumn
        Private dcI_TotIRataT_2 As DataColumn
        Private dcImpSosMRataI_2 As DataColumn
        Private dcI_ImpSosMRataI_2 As DataColumn
        Private dcImpSosQ110 As DataColumn
        Private dcI_ImpSosQ110 As DataColumn
        ''' <summary>
        ''' Two clusters follow, each a value block then an I_ block in the same order: the
        ''' S-suffixed Q102 and Q15 pair, then the four E-suffixed columns.
        ''' </summary>
        Private dcQ102S_Comp As DataColumn
        Private dcQ15S_Comp As DataColumn
        Private dcI_Q102S_Comp As DataColumn
        Private dcI_Q15S_Comp As DataColumn
        Private dcQ102E_Comp As DataColumn
        Private dcQ15E_Comp As DataColumn
        Private dcIVAFEE_Comp As DataColumn
        Private dcIVIEE_Comp As DataColumn
        Private dcI_Q102E_Comp As DataColumn
        Private dcI_Q15E_Comp As DataColumn
        Private dcI_IVAFEE_Comp As DataColumn
        Private dcI_IVIEE_Comp As DataColumn
        ''' <summary>
        ''' Seven value columns, then their seven I_ partners in the same order, mixing the IIRata
        ''' and IRata_2 variants of Q58, Q60 and Q61 with Q100.
        ''' </summary>
        Private dcImpSosQ58IIRata As DataColumn
        Private dcImpSosQ58IRata_2 As DataColumn
        Private dcImpSosQ60IIRata As DataColumn
        Private dcImpSosQ60IRata_2 As DataColumn
        Private dcImpSosQ61IIRata As DataColumn
        Private dcImpSosQ61IRata_2 As DataColumn
        Private dcImpSosQ100 As DataColumn
        Private dcI_ImpSosQ58IIRata As DataColumn
        Private dcI_ImpSosQ58IRata_2 As DataColumn
        Private dcI_ImpSosQ60IIRata As DataColumn
        Private dcI_ImpSosQ60IRata_2 As DataColumn
        Private dcI_ImpSosQ61IIRata As DataColumn
        Private dcI_ImpSosQ61IRata_2 As DataColumn
        Private dcI_ImpSosQ100 As DataColumn
        ''' <summary>
        ''' The three Sys_ columns close the list and, like dcDatPre and the bookkeeping columns,
        ''' have no I_ partner.
        ''' </summary>
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Builds a new table from nothing. The order matters: the base table is created under the
        ''' fixed name, InitClass runs, and only then are the database settings assigned.
        ''' </summary>
        Friend Sub New()
            ' The table name is fixed here. The second constructor takes bridator name from the table
            ' passed in, so it can carry a different name.
            MyBase.New("760_034")

            ' Only this constructor calls InitClass. The other constructor assigns the same five
            ' settings but skips this call.
            InitClass()
            ' The database name, the year and the other three settings are literal values written
            ' out in both constructors. Changing one constructor without the other would tag the
            ' same table differently depending on which constructor built it.
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 4
            ProgramNs = "lannodor"

        End Sub 'New

        ''' <summary>
        ''' Wraps an existing DataTable. Only table.TableName is read, and it is read inside the
        ''' MyBase.New call before any other statement runs, so passing Nothing fails right here.
        ''' None of the passed table's columns or rows are read by this constructor.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)

            ' These five assignments repeat the parameterless constructor value for value.
            ' InitClass is not called on this path, so none of the dc fields declared above are
            ' assigned by this constructor.
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 4
            ProgramNs = "lannodor"

        End Sub 'New
    End Class '_760_034DataTable
End Class 'ds760_Obbligatori
