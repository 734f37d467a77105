Option Strict Off
Option Explicit On

Partial Public Class ds760_093
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_093DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Global.System.Collections.IEnumerable
        
        Private dcFLAG As Global.System.Data.DataColumn
        
        Private dcDatVar As Global.System.Data.DataColumn
        
        Private dcOraVar As Global.System.Data.DataColumn
        
        Private dcFlagEdit As Global.System.Data.DataColumn
        
        Private dcChiavePadre As Global.System.Data.DataColumn
        
        Private dcChiaveCustom As Global.System.Data.DataColumn
        
        Private dcForzaQuadro As Global.System.Data.DataColumn
        
        Private dcCalc_U As Global.System.Data.DataColumn
        
        Private dcUtiCredRes As Global.System.Data.DataColumn
        
        Private dcCreResSezI As Global.System.Data.DataColumn
        
        Private dcCreRicSezI As Global.System.Data.DataColumn
        
        Private dcCreSpettc1Perd As Global.System.Data.DataColumn
        
        Private dcCreSpettPer As Global.System.Data.DataColumn
        
        Private dcRiten As Global.System.Data.DataColumn
        
        Private dcRitIVA As Global.System.Data.DataColumn
        
        Private dcIVASaldo As Global.System.Data.DataColumn
        
        Private dcIRESAcconti17 As Global.System.Data.DataColumn
        
        Private dcIRESAcconti As Global.System.Data.DataColumn
        
        Private dcIRESSaldo17 As Global.System.Data.DataColumn
        
        Private dcIRESSaldo As Global.System.Data.DataColumn
        
        Private dcImpSost17 As Global.System.Data.DataColumn
        
        Private dcImpSost As Global.System.Data.DataColumn
        
        Private dcIRAP As Global.System.Data.DataColumn
        
        Private dcRivIntCod09 As Global.System.Data.DataColumn
        
        Private dcRivIntCod50 As Global.System.Data.DataColumn
        
        Private dcRivIntCodVS As Global.System.Data.DataColumn
        
        Private dcRivIntCodTS As Global.System.Data.DataColumn
        
        Private dcCreRiv As Global.System.Data.DataColumn
        
        Private dcCreImpRes As Global.System.Data.DataColumn
        
        Private dcCreImpF24 As Global.System.Data.DataColumn
        
        Private dcSezI_TotDiCuiIres As Global.System.Data.DataColumn
        
        Private dcCreUtiComp2L As Global.System.Data.DataColumn
        
        Private dcCreUtiComp3L As Global.System.Data.DataColumn
        
        Private dcCreUtiCompL3 As Global.System.Data.DataColumn
        
        Private dcCreImpResComp2L As Global.System.Data.DataColumn
        
        Private dcCreImpResComp3L As Global.System.Data.DataColumn
        
        Private dcCreImpResCompL3 As Global.System.Data.DataColumn
        
        Private dcRU64850 As Global.System.Data.DataColumn
        
        Private dcCreImpResComp As Global.System.Data.DataColumn
        
        Private dcU21_c1 As Global.System.Data.DataColumn
        
        Private dcU22_c2 As Global.System.Data.DataColumn
        
        Private dcU23_c2 As Global.System.Data.DataColumn
        
        Private dcU24DaF24 As Global.System.Data.DataColumn
        
        Private dcU24_c1 As Global.System.Data.DataColumn
        
        Private dcU24_c2 As Global.System.Data.DataColumn
        
        Private dcU25_c1 As Global.System.Data.DataColumn
        
        Private dcU25_c2 As Global.System.Data.DataColumn
        
        Private dcU26_c2TN As Global.System.Data.DataColumn
        
        Private dcU26_c1GNGC As Global.System.Data.DataColumn
        
        Private dcU26_c2GNGC As Global.System.Data.DataColumn
        
        Private dcU26_c2PN As Global.System.Data.DataColumn
        
        Private dcU26_c1 As Global.System.Data.DataColumn
        
        Private dcU26_c2 As Global.System.Data.DataColumn
        
        Private dcU27_c1 As Global.System.Data.DataColumn
        
        Private dcU28_c2 As Global.System.Data.DataColumn
        
        Private dcF24Trimestre As Global.System.Data.DataColumn
        
        Private dcNoTrasfCredF24 As Global.System.Data.DataColumn
        
        Private dcAnnoRicCreII As Global.System.Data.DataColumn
        
        Private dcU31Int As Global.System.Data.DataColumn
        
        Private dcU31Cap As Global.System.Data.DataColumn
        
        Private dcU32CreRicInt As Global.System.Data.DataColumn
        
        Private dcU32CreRicCap As Global.System.Data.DataColumn
        
        Private dcU33Int As Global.System.Data.DataColumn
        
        Private dcU33Cap As Global.System.Data.DataColumn
        
        Private dcU34Int As Global.System.Data.DataColumn
        
        Private dcU34Cap As Global.System.Data.DataColumn
        
        Private dcU35Int As Global.System.Data.DataColumn
        
        Private dcU35Cap As Global.System.Data.DataColumn
        
        Private dcU36CreTrIntTN As Global.System.Data.DataColumn
        
        Private dcU36CreTrCapTN As Global.System.Data.DataColumn
        
        Private dcU36CreTrIntGNGC As Global.System.Data.DataColumn
        
        Private dcU36CreTrCapGNGC As Global.System.Data.DataColumn
        
        Private dcU36CreTrIntPN As Global.System.Data.DataColumn
        
        Private dcU36CreTrCapPN As Global.System.Data.DataColumn
        
        Private dcU36CreTrasfInt As Global.System.Data.DataColumn
        
        Private dcU36CreTrasfCap As Global.System.Data.DataColumn
        
        Private dcU37Int As Global.System.Data.DataColumn
        
        Private dcU37Cap As Global.System.Data.DataColumn
        
        Private dcU37DiCuiF24Int As Global.System.Data.DataColumn
        
        Private dcU37DiCuiF24Cap As Global.System.Data.DataColumn
        
        Private dcU100c1 As Global.System.Data.DataColumn
        
        Private dcU100c1A As Global.System.Data.DataColumn
        
        Private dcU100c1B As Global.System.Data.DataColumn
        
        Private dcU100c2 As Global.System.Data.DataColumn
        
        Private dcU100c2A As Global.System.Data.DataColumn
        
        Private dcU100c3 As Global.System.Data.DataColumn
        
        Private dcU100c3A As Global.System.Data.DataColumn
        
        Private dcU100c4 As Global.System.Data.DataColumn
        
        Private dcU100c5 As Global.System.Data.DataColumn
        
        Private dcU100c6 As Global.System.Data.DataColumn
        
        Private dcU100c7 As Global.System.Data.DataColumn
        
        Private dcU100c8 As Global.System.Data.DataColumn
        
        Private dcU100c9 As Global.System.Data.DataColumn
        
        Private dcU101c1 As Global.System.Data.DataColumn
        
        Private dcU101c1A As Global.System.Data.DataColumn
        
        Private dcU101c1B As Global.System.Data.DataColumn
        
        Private dcU101c2 As Global.System.Data.DataColumn
        
        Private dcU101c2A As Global.System.Data.DataColumn
        
        Private dcU101c3 As Global.System.Data.DataColumn
        
        Private dcU101c4 As Global.System.Data.DataColumn
        
        Private dcU101c5 As Global.System.Data.DataColumn
        
        Private dcU101c6 As Global.System.Data.DataColumn
        
        Private dcU101c7 As Global.System.Data.DataColumn
        
        Private dcU101c8 As Global.System.Data.DataColumn
        
        Private dcU101c8A As Global.System.Data.DataColumn
        
        Private dcU101c8B As Global.System.Data.DataColumn
        
        Private dcU101c9 As Global.System.Data.DataColumn
        
        Private dcU101c9A As Global.System.Data.DataColumn
        
        Private dcU101c10 As Global.System.Data.DataColumn
        
        Private dcU101c11 As Global.System.Data.DataColumn
        
        Private dcU101c12 As Global.System.Data.DataColumn
        
        Private dcU101c13 As Global.System.Data.DataColumn
        
        Private dcU101c14 As Global.System.Data.DataColumn
        
        Private dcU101c15 As Global.System.Data.DataColumn
        
        Private dcU101c16 As Global.System.Data.DataColumn
        
        Private dcU101c16A As Global.System.Data.DataColumn
        
        Private dcU101c16B As Global.System.Data.DataColumn
        
        Private dcU101c17 As Global.System.Data.DataColumn
        
        Private dcU101c17A As Global.System.Data.DataColumn
        
        Private dcU101c18 As Global.System.Data.DataColumn
        
        Private dcU101c19 As Global.System.Data.DataColumn
        
        Private dcU101c20 As Global.System.Data.DataColumn
        
        Private dcU101c21 As Global.System.Data.DataColumn
        
        Private dcU101c22 As Global.System.Data.DataColumn
        
        Private dcU101c23 As Global.System.Data.DataColumn
        
        Private dcU102c1 As Global.System.Data.DataColumn
        
        Private dcU102c1A As Global.System.Data.DataColumn
        
        Private dcU102c1B As Global.System.Data.DataColumn
        
        Private dcU102c2 As Global.System.Data.DataColumn
        
        Private dcU102c2A As Global.System.Data.DataColumn
        
        Private dcU102c3 As Global.System.Data.DataColumn
        
        Private dcU102c4 As Global.System.Data.DataColumn
        
        Private dcU102c5 As Global.System.Data.DataColumn
        
        Private dcU102c6 As Global.System.Data.DataColumn
        
        Private dcU102c7 As Global.System.Data.DataColumn
        
        Private dcU110c1 As Global.System.Data.DataColumn
        
        Private dcU110c2 As Global.System.Data.DataColumn
        
        Private dcU110c3 As Global.System.Data.DataColumn
        
        Private dcU110c4 As Global.System.Data.DataColumn
        
        Private dcU110c5 As Global.System.Data.DataColumn
        
        Private dcU110c6 As Global.System.Data.DataColumn
        
        Private dcU110c7 As Global.System.Data.DataColumn
        
        Private dcU110c8 As Global.System.Data.DataColumn
        
        Private dcU110c9 As Global.System.Data.DataColumn
        
        Private dcU130c1 As Global.System.Data.DataColumn
        
        Private dcU130c2 As Global.System.Data.DataColumn
        
        Private dcU130c3 As Global.System.Data.DataColumn
        
        Private dcU130c4 As Global.System.Data.DataColumn
        
        Private dcU130c4A As Global.System.Data.DataColumn
        
        Private dcU130c4B As Global.System.Data.DataColumn
        
        Private dcU130c4C As Global.System.Data.DataColumn
        
        Private dcU130c5 As Global.System.Data.DataColumn
        
        Private dcU130c6 As Global.System.Data.DataColumn
        
        Private dcU140c1 As Global.System.Data.DataColumn
        
        Private dcU140c2 As Global.System.Data.DataColumn
        
        Private dcU140c3 As Global.System.Data.DataColumn
        
        Private dcU140c4 As Global.System.Data.DataColumn
        
        Private dcU140c4A As Global.System.Data.DataColumn
        
        Private dcU140c4B As Global.System.Data.DataColumn
        
        Private dcU140c4C As Global.System.Data.DataColumn
        
        Private dcU140c5 As Global.System.Data.DataColumn
        
        Private dcU141c1 As Global.System.Data.DataColumn
        
        Private dcU141c2 As Global.System.Data.DataColumn
        
        Private dcU141c3 As Global.System.Data.DataColumn
        
        Private dcU141c4 As Global.System.Data.DataColumn
        
        Private dcU141c5 As Global.System.Data.DataColumn
        
        Private dcU141c6 As Global.System.Data.DataColumn
        
        Private dcU141c7 As Global.System.Data.DataColumn
        
        Private dcU141c8 As Global.System.Data.DataColumn
        
        Private dcU152c1 As Global.System.Data.DataColumn
        
        Private dcU152c2 As Global.System.Data.DataColumn
        
        Private dcU152c3 As Global.System.Data.DataColumn
        
        Private dcU152c4 As Global.System.Data.DataColumn
        
        Private dcU153c1A As Global.System.Data.DataColumn
        
        Private dcU153c2 As Global.System.Data.DataColumn
        
        Private dcU153c2A As Global.System.Data.DataColumn
        
        Private dcU153c3A As Global.System.Data.DataColumn
        
        Private dcU153c4 As Global.System.Data.DataColumn
        
        Private dcU153c5 As Global.System.Data.DataColumn
        
        Private dcU153c6 As Global.System.Data.DataColumn
        
        Private dcU154c1A As Global.System.Data.DataColumn
        
        Private dcU154c2 As Global.System.Data.DataColumn
        
        Private dcU154c2A As Global.System.Data.DataColumn
        
        Private dcU154c4 As Global.System.Data.DataColumn
        
        Private dcU154c5 As Global.System.Data.DataColumn
        
        Private dcU154c8A As Global.System.Data.DataColumn
        
        Private dcU154c9 As Global.System.Data.DataColumn
        
        Private dcU154c9A As Global.System.Data.DataColumn
        
        Private dcU154c11 As Global.System.Data.DataColumn
        
        Private dcU154c12 As Global.System.Data.DataColumn
        
        Private dcU154c15 As Global.System.Data.DataColumn
        
        Private dcU154c16A As Global.System.Data.DataColumn
        
        Private dcU154c17 As Global.System.Data.DataColumn
        
        Private dcU154c17A As Global.System.Data.DataColumn
        
        Private dcU154c19 As Global.System.Data.DataColumn
        
        Private dcU154c20 As Global.System.Data.DataColumn
        
        Private dcU154c23 As Global.System.Data.DataColumn
        
        Private dcU155c1A As Global.System.Data.DataColumn
        
        Private dcU155c2 As Global.System.Data.DataColumn
        
        Private dcU155c2A As Global.System.Data.DataColumn
        
        Private dcU155c4 As Global.System.Data.DataColumn
        
        Private dcU155c5 As Global.System.Data.DataColumn
        
        Private dcU156c3 As Global.System.Data.DataColumn
        
        Private dcU156c4 As Global.System.Data.DataColumn
        
        Private dcU156c5 As Global.System.Data.DataColumn
        
        Private dcU156c6 As Global.System.Data.DataColumn
        
        Private dcU156c7 As Global.System.Data.DataColumn
        
        Private dcU156c8 As Global.System.Data.DataColumn
        
        Private dcU156c9 As Global.System.Data.DataColumn
        
        Private dcU160 As Global.System.Data.DataColumn
        
        Private dcU401 As Global.System.Data.DataColumn
        
        Private dcU402 As Global.System.Data.DataColumn
        
        Private dcU403 As Global.System.Data.DataColumn
        
        Private dcU404VersRit As Global.System.Data.DataColumn
        
        Private dcU404Iva As Global.System.Data.DataColumn
        
        Private dcU404IvaSal As Global.System.Data.DataColumn
        
        Private dcU404Ires As Global.System.Data.DataColumn
        
        Private dcU404IresSal As Global.System.Data.DataColumn
        
        Private dcU404ImpSost As Global.System.Data.DataColumn
        
        Private dcU404Comp As Global.System.Data.DataColumn
        
        Private dcU405 As Global.System.Data.DataColumn
        
        Private dcU406TN As Global.System.Data.DataColumn
        
        Private dcU406GNGC As Global.System.Data.DataColumn
        
        Private dcU406PN As Global.System.Data.DataColumn
        
        Private dcU406 As Global.System.Data.DataColumn
        
        Private dcU407 As Global.System.Data.DataColumn
        
        Private dcU407DiCuiF24 As Global.System.Data.DataColumn
        
        Private dcU407DiCuiIres As Global.System.Data.DataColumn
        
        Private dcU512ResRU As Global.System.Data.DataColumn
        
        Private dcU512Man As Global.System.Data.DataColumn
        
        Private dcU512c1 As Global.System.Data.DataColumn
        
        Private dcU512c2 As Global.System.Data.DataColumn
        
        Private dcU512c3 As Global.System.Data.DataColumn
        
        Private dcU512c4 As Global.System.Data.DataColumn
        
        Private dcU512c5 As Global.System.Data.DataColumn
        
        Private dcU513_DiCuiF24 As Global.System.Data.DataColumn
        
        Private dcU513 As Global.System.Data.DataColumn
        
        Private dcU514 As Global.System.Data.DataColumn
        
        Private dcU515 As Global.System.Data.DataColumn
        
        Private dcU516 As Global.System.Data.DataColumn
        
        Private dcU517 As Global.System.Data.DataColumn
        
        Private dcU518 As Global.System.Data.DataColumn
        
        Private dcU519 As Global.System.Data.DataColumn
        
        Private dcU520 As Global.System.Data.DataColumn
        
        Private dcU521 As Global.System.Data.DataColumn
        
        Private dcU522LimComp As Global.System.Data.DataColumn
        
        Private dcU522c1 As Global.System.Data.DataColumn
        
        Private dcU522c2 As Global.System.Data.DataColumn
        
        Private dcU522c3 As Global.System.Data.DataColumn
        
        Private dcSezVIC_3_TotResiduo As Global.System.Data.DataColumn
        
        Private dcSezVIC_4_TotAmmEcc As Global.System.Data.DataColumn
        
        Private dcSezVIC_4_TotResiduo As Global.System.Data.DataColumn
        
        Private dcSezVIC_5_TotAmmEcc As Global.System.Data.DataColumn
        
        Private dcProvenienza As Global.System.Data.DataColumn
        
        Private dcNumSezI As Global.System.Data.DataColumn
        
        Private dcNumSezVIA As Global.System.Data.DataColumn
        
        Private dcNumSezVIB As Global.System.Data.DataColumn
        
        Private dcNumSezIV_TitEff As Global.System.Data.DataColumn
        
        Private dcNumSezIV_Cumulo As Global.System.Data.DataColumn
        
        Private dcNumSezVIC_3 As Global.System.Data.DataColumn
        
        Private dcNumSezVIC_4 As Global.System.Data.DataColumn
        
        Private dcNumSezVIC_5 As Global.System.Data.DataColumn
        
        Private dcU516_Flag As Global.System.Data.DataColumn
        
        Private dcSys_NumArc As Global.System.Data.DataColumn
        
        Private dcSys_Identity As Global.System.Data.DataColumn
        
        Private dcSys_NumDic As Global.System.Data.DataColumn
        
        Friend Sub InitVars()
            Me.dcFLAG = Me.Columns("FLAG")
            Me.dcDatVar = Me.Columns("DatVar")
            Me.dcOraVar = Me.Columns("OraVar")
            Me.dcFlagEdit = Me.Columns("FlagEdit")
            Me.dcChiavePadre = Me.Columns("ChiavePadre")
            Me.dcChiaveCustom = Me.Columns("ChiaveCustom")
            Me.dcForzaQuadro = Me.Columns("ForzaQuadro")
            Me.dcCalc_U = Me.Columns("Calc_U")
            Me.dcUtiCredRes = Me.Columns("UtiCredRes")
            Me.dcCreResSezI = Me.Columns("CreResSezI")
            Me.dcCreRicSezI = Me.Columns("CreRicSezI")
            Me.dcCreSpettc1Perd = Me.Columns("CreSpettc1Perd")
            Me.dcCreSpettPer = Me.Columns("CreSpettPer")
            Me.dcRiten = Me.Columns("Riten")
            Me.dcRitIVA = Me.Columns("RitIVA")
            Me.dcIVASaldo = Me.Columns("IVASaldo")
            Me.dcIRESAcconti17 = Me.Columns("IRESAcconti17")
            Me.dcIRESAcconti = Me.Columns("IRESAcconti")
            Me.dcIRESSaldo17 = Me.Columns("IRESSaldo17")
            Me.dcIRESSaldo = Me.Columns("IRESSaldo")
            Me.dcImpSost17 = Me.Columns("ImpSost17")
            Me.dcImpSost = Me.Columns("ImpSost")
            Me.dcIRAP = Me.Columns("IRAP")
            Me.dcRivIntCod09 = Me.Columns("RivIntCod09")
            Me.dcRivIntCod50 = Me.Columns("RivIntCod50")
            Me.dcRivIntCodVS = Me.Columns("RivIntCodVS")
            Me.dcRivIntCodTS = Me.Columns("RivIntCodTS")
            Me.dcCreRiv = Me.Columns("CreRiv")
            Me.dcCreImpRes = Me.Columns("CreImpRes")
            Me.dcCreImpF24 = Me.Columns("CreImpF24")
            Me.dcSezI_TotDiCuiIres = Me.Columns("SezI_TotDiCuiIres")
            Me.dcCreUtiComp2L = Me.Columns("CreUtiComp2L")
            Me.dcCreUtiComp3L = Me.Columns("CreUtiComp3L")
            Me.dcCreUtiCompL3 = Me.Columns("CreUtiCompL3")
            Me.dcCreImpResComp2L = Me.Columns("CreImpResComp2L")
            Me.dcCreImpResComp3L = Me.Columns("CreImpResComp3L")
            Me.dcCreImpResCompL3 = Me.Columns("CreImpResCompL3")
            Me.dcRU64850 = Me.Columns("RU64850")
            Me.dcCreImpResComp = Me.Columns("CreImpResComp")
            Me.dcU21_c1 = Me.Columns("U21_c1")
            Me.dcU22_c2 = Me.Columns("U22_c2")
            Me.dcU23_c2 = Me.Columns("U23_c2")
            Me.dcU24DaF24 = Me.Columns("U24DaF24")
            Me.dcU24_c1 = Me.Columns("U24_c1")
            Me.dcU24_c2 = Me.Columns("U24_c2")
            Me.dcU25_c1 = Me.Columns("U25_c1")
            Me.dcU25_c2 = Me.Columns("U25_c2")
            Me.dcU26_c2TN = Me.Columns("U26_c2TN")
            Me.dcU26_c1GNGC = Me.Columns("U26_c1GNGC")
            Me.dcU26_c2GNGC = Me.Columns("U26_c2GNGC")
            Me.dcU26_c2PN = Me.Columns("U26_c2PN")
            Me.dcU26_c1 = Me.Columns("U26_c1")
            Me.dcU26_c2 = Me.Columns("U26_c2")
            Me.dcU27_c1 = Me.Columns("U27_c1")
            Me.dcU28_c2 = Me.Columns("U28_c2")
            Me.dcF24Trimestre = Me.Columns("F24Trimestre")
            Me.dcNoTrasfCredF24 = Me.Columns("NoTrasfCredF24")
            Me.dcAnnoRicCreII = Me.Columns("AnnoRicCreII")
            Me.dcU31Int = Me.Columns("U31Int")
            Me.dcU31Cap = Me.Columns("U31Cap")
            Me.dcU32CreRicInt = Me.Columns("U32CreRicInt")
            Me.dcU32CreRicCap = Me.Columns("U32CreRicCap")
            Me.dcU33Int = Me.Columns("U33Int")
            Me.dcU33Cap = Me.Columns("U33Cap")
            Me.dcU34Int = Me.Columns("U34Int")
            Me.dcU34Cap = Me.Columns("U34Cap")
            Me.dcU35Int = Me.Columns("U35Int")
            Me.dcU35Cap = Me.Columns("U35Cap")
            Me.dcU36CreTrIntTN = Me.Columns("U36CreTrIntTN")
            Me.dcU36CreTrCapTN = Me.Columns("U36CreTrCapTN")
            Me.dcU36CreTrIntGNGC = Me.Columns("U36CreTrIntGNGC")
            Me.dcU36CreTrCapGNGC = Me.Columns("U36CreTrCapGNGC")
            Me.dcU36CreTrIntPN = Me.Columns("U36CreTrIntPN")
            Me.dcU36CreTrCapPN = Me.Columns("U36CreTrCapPN")
            Me.dcU36CreTrasfInt = Me.Columns("U36CreTrasfInt")
            Me.dcU36CreTrasfCap = Me.Columns("U36CreTrasfCap")
            Me.dcU37Int = Me.Columns("U37Int")
            Me.dcU37Cap = Me.Columns("U37Cap")
            Me.dcU37DiCuiF24Int = Me.Columns("U37DiCuiF24Int")
            Me.dcU37DiCuiF24Cap = Me.Columns("U37DiCuiF24Cap")
            Me.dcU100c1 = Me.Columns("U100c1")
            Me.dcU100c1A = Me.Columns("U100c1A")
            Me.dcU100c1B = Me.Columns("U100c1B")
            Me.dcU100c2 = Me.Columns("U100c2")
            Me.dcU100c2A = Me.Columns("U100c2A")
            Me.dcU100c3 = Me.Columns("U100c3")
            Me.dcU100c3A = Me.Columns("U100c3A")
            Me.dcU100c4 = Me.Columns("U100c4")
            Me.dcU100c5 = Me.Columns("U100c5")
            Me.dcU100c6 = Me.Columns("U100c6")
            Me.dcU100c7 = Me.Columns("U100c7")
            Me.dcU100c8 = Me.Columns("U100c8")
            Me.dcU100c9 = Me.Columns("U100c9")
            Me.dcU101c1 = Me.Columns("U101c1")
            Me.dcU101c1A = Me.Columns("U101c1A")
            Me.dcU101c1B = Me.Columns("U101c1B")
            Me.dcU101c2 = Me.Columns("U101c2")
            Me.dcU101c2A = Me.Columns("U101c2A")
            Me.dcU101c3 = Me.Columns("U101c3")
            Me.dcU101c4 = Me.Columns("U101c4")
            Me.dcU101c5 = Me.Columns("U101c5")
            Me.dcU101c6 = Me.Columns("U101c6")
            Me.dcU101c7 = Me.Columns("U101c7")
            Me.dcU101c8 = Me.Columns("U101c8")
            Me.dcU101c8A = Me.Columns("U101c8A")
            Me.dcU101c8B = Me.Columns("U101c8B")
            Me.dcU101c9 = Me.Columns("U101c9")
            Me.dcU101c9A = Me.Columns("U101c9A")
            Me.dcU101c10 = Me.Columns("U101c10")
            Me.dcU101c11 = Me.Columns("U101c11")
            Me.dcU101c12 = Me.Columns("U101c12")
            Me.dcU101c13 = Me.Columns("U101c13")
            Me.dcU101c14 = Me.Columns("U101c14")
            Me.dcU101c15 = Me.Columns("U101c15")
            Me.dcU101c16 = Me.Columns("U101c16")
            Me.dcU101c16A = Me.Columns("U101c16A")
            Me.dcU101c16B = Me.Columns("U101c16B")
            Me.dcU101c17 = Me.Columns("U101c17")
            Me.dcU101c17A = Me.Columns("U101c17A")
            Me.dcU101c18 = Me.Columns("U101c18")
            Me.dcU101c19 = Me.Columns("U101c19")
            Me.dcU101c20 = Me.Columns("U101c20")
            Me.dcU101c21 = Me.Columns("U101c21")
            Me.dcU101c22 = Me.Columns("U101c22")
            Me.dcU101c23 = Me.Columns("U101c23")
            Me.dcU102c1 = Me.Columns("U102c1")
            Me.dcU102c1A = Me.Columns("U102c1A")
            Me.dcU102c1B = Me.Columns("U102c1B")
            Me.dcU102c2 = Me.Columns("U102c2")
            Me.dcU102c2A = Me.Columns("U102c2A")
            Me.dcU102c3 = Me.Columns("U102c3")
            Me.dcU102c4 = Me.Columns("U102c4")
            Me.dcU102c5 = Me.Columns("U102c5")
            Me.dcU102c6 = Me.Columns("U102c6")
            Me.dcU102c7 = Me.Columns("U102c7")
            Me.dcU110c1 = Me.Columns("U110c1")
            Me.dcU110c2 = Me.Columns("U110c2")
            Me.dcU110c3 = Me.Columns("U110c3")
            Me.dcU110c4 = Me.Columns("U110c4")
            Me.dcU110c5 = Me.Columns("U110c5")
            Me.dcU110c6 = Me.Columns("U110c6")
            Me.dcU110c7 = Me.Columns("U110c7")
            Me.dcU110c8 = Me.Columns("U110c8")
            Me.dcU110c9 = Me.Columns("U110c9")
            Me.dcU130c1 = Me.Columns("U130c1")
            Me.dcU130c2 = Me.Columns("U130c2")
            Me.dcU130c3 = Me.Columns("U130c3")
            Me.dcU130c4 = Me.Columns("U130c4")
            Me.dcU130c4A = Me.Columns("U130c4A")
            Me.dcU130c4B = Me.Columns("U130c4B")
            Me.dcU130c4C = Me.Columns("U130c4C")
            Me.dcU130c5 = Me.Columns("U130c5")
            Me.dcU130c6 = Me.Columns("U130c6")
            Me.dcU140c1 = Me.Columns("U140c1")
            Me.dcU140c2 = Me.Columns("U140c2")
            Me.dcU140c3 = Me.Columns("U140c3")
            Me.dcU140c4 = Me.Columns("U140c4")
            Me.dcU140c4A = Me.Columns("U140c4A")
            Me.dcU140c4B = Me.Columns("U140c4B")
            Me.dcU140c4C = Me.Columns("U140c4C")
            Me.dcU140c5 = Me.Columns("U140c5")
            Me.dcU141c1 = Me.Columns("U141c1")
            Me.dcU141c2 = Me.Columns("U141c2")
            Me.dcU141c3 = Me.Columns("U141c3")
            Me.dcU141c4 = Me.Columns("U141c4")
            Me.dcU141c5 = Me.Columns("U141c5")
            Me.dcU141c6 = Me.Columns("U141c6")
            Me.dcU141c7 = Me.Columns("U141c7")
            Me.dcU141c8 = Me.Columns("U141c8")
            Me.dcU152c1 = Me.Columns("U152c1")
            Me.dcU152c2 = Me.Columns("U152c2")
            Me.dcU152c3 = Me.Columns("U152c3")
            Me.dcU152c4 = Me.Columns("U152c4")
            Me.dcU153c1A = Me.Columns("U153c1A")
            Me.dcU153c2 = Me.Columns("U153c2")
            Me.dcU153c2A = Me.Columns("U153c2A")
            Me.dcU153c3A = Me.Columns("U153c3A")
            Me.dcU153c4 = Me.Columns("U153c4")
            Me.dcU153c5 = Me.Columns("U153c5")
            Me.dcU153c6 = Me.Columns("U153c6")
            Me.dcU154c1A = Me.Columns("U154c1A")
            Me.dcU154c2 = Me.Columns("U154c2")
            Me.dcU154c2A = Me.Columns("U154c2A")
            Me.dcU154c4 = Me.Columns("U154c4")
            Me.dcU154c5 = Me.Columns("U154c5")
            Me.dcU154c8A = Me.Columns("U154c8A")
            Me.dcU154c9 = Me.Columns("U154c9")
            Me.dcU154c9A = Me.Columns("U154c9A")
            Me.dcU154c11 = Me.Columns("U154c11")
            Me.dcU154c12 = Me.Columns("U154c12")
            Me.dcU154c15 = Me.Columns("U154c15")
            Me.dcU154c16A = Me.Columns("U154c16A")
            Me.dcU154c17 = Me.Columns("U154c17")
            Me.dcU154c17A = Me.Columns("U154c17A")
            Me.dcU154c19 = Me.Columns("U154c19")
            Me.dcU154c20 = Me.Columns("U154c20")
            Me.dcU154c23 = Me.Columns("U154c23")
            Me.dcU155c1A = Me.Columns("U155c1A")
            Me.dcU155c2 = Me.Columns("U155c2")
            Me.dcU155c2A = Me.Columns("U155c2A")
            Me.dcU155c4 = Me.Columns("U155c4")
            Me.dcU155c5 = Me.Columns("U155c5")
            Me.dcU156c3 = Me.Columns("U156c3")
            Me.dcU156c4 = Me.Columns("U156c4")
            Me.dcU156c5 = Me.Columns("U156c5")
            Me.dcU156c6 = Me.Columns("U156c6")
            Me.dcU156c7 = Me.Columns("U156c7")
            Me.dcU156c8 = Me.Columns("U156c8")
            Me.dcU156c9 = Me.Columns("U156c9")
            Me.dcU160 = Me.Columns("U160")
            Me.dcU401 = Me.Columns("U401")
            Me.dcU402 = Me.Columns("U402")
            Me.dcU403 = Me.Columns("U403")
            Me.dcU404VersRit = Me.Columns("U404VersRit")
            Me.dcU404Iva = Me.Columns("U404Iva")
            Me.dcU404IvaSal = Me.Columns("U404IvaSal")
            Me.dcU404Ires = Me.Columns("U404Ires")
            Me.dcU404IresSal = Me.Columns("U404IresSal")
            Me.dcU404ImpSost = Me.Columns("U404ImpSost")
            Me.dcU404Comp = Me.Columns("U404Comp")
            Me.dcU405 = Me.Columns("U405")
            Me.dcU406TN = Me.Columns("U406TN")
            Me.dcU406GNGC = Me.Columns("U406GNGC")
            Me.dcU406PN = Me.Columns("U406PN")
            Me.dcU406 = Me.Columns("U406")
            Me.dcU407 = Me.Columns("U407")
            Me.dcU407DiCuiF24 = Me.Columns("U407DiCuiF24")
            Me.dcU407DiCuiIres = Me.Columns("U407DiCuiIres")
            Me.dcU512ResRU = Me.Columns("U512ResRU")
            Me.dcU512Man = Me.Columns("U512Man")
            Me.dcU512c1 = Me.Columns("U512c1")
            Me.dcU512c2 = Me.Columns("U512c2")
            Me.dcU512c3 = Me.Columns("U512c3")
            Me.dcU512c4 = Me.Columns("U512c4")
            Me.dcU512c5 = Me.Columns("U512c5")
            Me.dcU513_DiCuiF24 = Me.Columns("U513_DiCuiF24")
            Me.dcU513 = Me.Columns("U513")
            Me.dcU514 = Me.Columns("U514")
            Me.dcU515 = Me.Columns("U515")
            Me.dcU516 = Me.Columns("U516")
            Me.dcU517 = Me.Columns("U517")
            Me.dcU518 = Me.Columns("U518")
            Me.dcU519 = Me.Columns("U519")
            Me.dcU520 = Me.Columns("U520")
            Me.dcU521 = Me.Columns("U521")
            Me.dcU522LimComp = Me.Columns("U522LimComp")
            Me.dcU522c1 = Me.Columns("U522c1")
            Me.dcU522c2 = Me.Columns("U522c2")
            Me.dcU522c3 = Me.Columns("U522c3")
            Me.dcSezVIC_3_TotResiduo = Me.Columns("SezVIC_3_TotResiduo")
            Me.dcSezVIC_4_TotAmmEcc = Me.Columns("SezVIC_4_TotAmmEcc")
            Me.dcSezVIC_4_TotResiduo = Me.Columns("SezVIC_4_TotResiduo")
            Me.dcSezVIC_5_TotAmmEcc = Me.Columns("SezVIC_5_TotAmmEcc")
            Me.dcProvenienza = Me.Columns("Provenienza")
            Me.dcNumSezI = Me.Columns("NumSezI")
            Me.dcNumSezVIA = Me.Columns("NumSezVIA")
            Me.dcNumSezVIB = Me.Columns("NumSezVIB")
            Me.dcNumSezIV_TitEff = Me.Columns("NumSezIV_TitEff")
            Me.dcNumSezIV_Cumulo = Me.Columns("NumSezIV_Cumulo")
            Me.dcNumSezVIC_3 = Me.Columns("NumSezVIC_3")
            Me.dcNumSezVIC_4 = Me.Columns("NumSezVIC_4")
            Me.dcNumSezVIC_5 = Me.Columns("NumSezVIC_5")
            Me.dcU516_Flag = Me.Columns("U516_Flag")
            Me.dcSys_NumArc = Me.Columns("Sys_NumArc")
            Me.dcSys_Identity = Me.Columns("Sys_Identity")
            Me.dcSys_NumDic = Me.Columns("Sys_NumDic")
        End Sub
        
    End Class
    
End Class
