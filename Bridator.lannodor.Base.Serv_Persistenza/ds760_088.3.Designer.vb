Partial Public Class ds760_088
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_088DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        Public ReadOnly Property Infedele_IrapColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcInfedele_Irap
            End Get
        End Property
        
        Public ReadOnly Property CollegamentoStudiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCollegamentoStudi
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiReddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiRedd
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiIrapColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiIrap
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_LibriContYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_LibriContYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_LibriContNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_LibriContNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_LibroGiorYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_LibroGiorYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_LibroGiorNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_LibroGiorNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_RegBeniYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_RegBeniYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_RegBeniNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_RegBeniNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_LibroInveYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_LibroInveYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_LibroInveNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_LibroInveNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_ScritContYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_ScritContYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_ScritContNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_ScritContNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_RegScrittYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_RegScrittYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_RegScrittNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_RegScrittNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_DepBilYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_DepBilYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_DepBilNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_DepBilNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_UtileRFYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_UtileRFYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_UtileRFNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_UtileRFNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_RettFiscFYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_RettFiscFYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_RettFiscFNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_RettFiscFNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_RettFiscGYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_RettFiscGYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_RettFiscGNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_RettFiscGNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_CredEmergYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_CredEmergYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_CredEmergNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_CredEmergNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_CompAnnoYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_CompAnnoYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_CompAnnoNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_CompAnnoNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_ConF24SalYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_ConF24SalYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_ConF24SalNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_ConF24SalNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_ConF24AccYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_ConF24AccYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_ConF24AccNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_ConF24AccNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_RitenSubYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_RitenSubYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_RitenSubNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_RitenSubNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_CreImpIndYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_CreImpIndYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_CreImpIndNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_CreImpIndNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_PerdPregYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_PerdPregYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_PerdPregNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_PerdPregNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_UtiPerPreYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_UtiPerPreYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_UtiPerPreNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_UtiPerPreNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_ContrPosYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_ContrPosYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_ContrPosNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_ContrPosNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_VistoConYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_VistoConYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_VistoConNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_VistoConNo
            End Get
        End Property
        
        Public ReadOnly Property DatChkLst_ReddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatChkLst_Redd
            End Get
        End Property
        
        Public ReadOnly Property ChkLstI_LibriContYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLstI_LibriContYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLstI_LibriContNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLstI_LibriContNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLstI_LibroGiorYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLstI_LibroGiorYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLstI_LibroGiorNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLstI_LibroGiorNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLstI_RegBeniYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLstI_RegBeniYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLstI_RegBeniNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLstI_RegBeniNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLstI_LibroInveYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLstI_LibroInveYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLstI_LibroInveNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLstI_LibroInveNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLstI_ScritContYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLstI_ScritContYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLstI_ScritContNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLstI_ScritContNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLstI_RegScrittYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLstI_RegScrittYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLstI_RegScrittNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLstI_RegScrittNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLstI_DepBilYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLstI_DepBilYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLstI_DepBilNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLstI_DepBilNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLstI_BilIrapYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLstI_BilIrapYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLstI_BilIrapNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLstI_BilIrapNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLstI_DedIrapYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLstI_DedIrapYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLstI_DedIrapNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLstI_DedIrapNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLstI_RettFiscIYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLstI_RettFiscIYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLstI_RettFiscINoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLstI_RettFiscINo
            End Get
        End Property
        
        Public ReadOnly Property ChkLstI_CredEmergYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLstI_CredEmergYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLstI_CredEmergNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLstI_CredEmergNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLstI_CompAnnoYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLstI_CompAnnoYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLstI_CompAnnoNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLstI_CompAnnoNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLstI_ConF24SalYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLstI_ConF24SalYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLstI_ConF24SalNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLstI_ConF24SalNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLstI_ConF24AccYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLstI_ConF24AccYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLstI_ConF24AccNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLstI_ConF24AccNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLstI_ContrPosYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLstI_ContrPosYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLstI_ContrPosNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLstI_ContrPosNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLstI_VistoConYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLstI_VistoConYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLstI_VistoConNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLstI_VistoConNo
            End Get
        End Property
        
        Public ReadOnly Property DatChkLst_IrapColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatChkLst_Irap
            End Get
        End Property
        
        Public ReadOnly Property FromPCH4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcFromPCH4
            End Get
        End Property
        
        Public ReadOnly Property Art13BisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcArt13Bis
            End Get
        End Property
        
        Public ReadOnly Property PresTardivaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPresTardiva
            End Get
        End Property
        
        Public ReadOnly Property PresTardiva_IrapColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcPresTardiva_Irap
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiCNMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiCNM
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiAC
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiACCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiACC
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiANAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiANA
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiCEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiCE
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiCOMPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiCOMP
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiDIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiDI
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiDIRCAMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiDIRCAM
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiFCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiFC
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiGCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiGC
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiGNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiGN
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiICColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiIC
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiIEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiIE
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiIKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiIK
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiIMPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiIMP
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiNIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiNI
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiOPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiOP
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiPNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiPN
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiRAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiRA
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiRBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiRB
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiRCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiRC
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiRDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiRD
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiRE
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiRFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiRF
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiRGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiRG
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiRHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiRH
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiRIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiRI
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiRI2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiRI2
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiRJColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiRJ
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiRKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiRK
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiRLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiRL
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiRMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiRM
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiRNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiRN
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiROColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiRO
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiRO2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiRO2
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiRQColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiRQ
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiRSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiRS
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiRTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiRT
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiRUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiRU
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiRVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiRV
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiRV2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiRV2
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiRWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiRW
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiRXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiRX
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiRZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiRZ
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiSOCNOOPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiSOCNOOP
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiTNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiTN
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiTRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiTR
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiVOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiVO
            End Get
        End Property
        
        Public ReadOnly Property DatVarImpCaFiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatVarImpCaFi
            End Get
        End Property
        
        Public ReadOnly Property OraVarImpCaFiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOraVarImpCaFi
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_ImpCaFiYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_ImpCaFiYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_ImpCaFiNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_ImpCaFiNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_ImpCaFiUnNecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_ImpCaFiUnNec
            End Get
        End Property
        
        Public ReadOnly Property ImpCasFiscEseguitoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpCasFiscEseguito
            End Get
        End Property
        
        Public ReadOnly Property DatPresDichColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatPresDich
            End Get
        End Property
        
        Public ReadOnly Property DatPresDich_IRAPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatPresDich_IRAP
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiNFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiNF
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiNXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiNX
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiNRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiNR
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiNEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiNE
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiNCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiNC
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiCCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiCC
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiCNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiCN
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiCKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiCK
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiCSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiCS
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiMFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiMF
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiMXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiMX
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiMRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiMR
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiME
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiMCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiMC
            End Get
        End Property
        
        Public ReadOnly Property StatoMessaggiINTCORRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcStatoMessaggiINTCORR
            End Get
        End Property
        
        Public ReadOnly Property S_CompIntCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS_CompIntCorr
            End Get
        End Property
        
        Public ReadOnly Property S_RichIntCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcS_RichIntCorr
            End Get
        End Property
        
        Public ReadOnly Property E_CompIntCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcE_CompIntCorr
            End Get
        End Property
        
        Public ReadOnly Property E_RichIntCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcE_RichIntCorr
            End Get
        End Property
        
        Public ReadOnly Property ConsideraVersatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcConsideraVersato
            End Get
        End Property
        
        Public ReadOnly Property DataAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDataAcc
            End Get
        End Property
        
        Public ReadOnly Property DataAcc_IRAPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDataAcc_IRAP
            End Get
        End Property
        
        Public ReadOnly Property EsoneroVistoConfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEsoneroVistoConf
            End Get
        End Property
        
        Public ReadOnly Property FlagEsoneroVistoConfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagEsoneroVistoConf
            End Get
        End Property
        
        Public ReadOnly Property EsoneroVC_IRAPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEsoneroVC_IRAP
            End Get
        End Property
        
        Public ReadOnly Property FlagEsoneroVC_IRAPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagEsoneroVC_IRAP
            End Get
        End Property
        
        Public ReadOnly Property DatVarImpPDSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatVarImpPDS
            End Get
        End Property
        
        Public ReadOnly Property OraVarImpPDSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOraVarImpPDS
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_ImpPDSYesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_ImpPDSYes
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_ImpPDSNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_ImpPDSNo
            End Get
        End Property
        
        Public ReadOnly Property ChkLst_ImpPDSUnNecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChkLst_ImpPDSUnNec
            End Get
        End Property
        
        Public ReadOnly Property ImpPDSEseguitoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpPDSEseguito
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
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_088Row
            Get
                Return CType(Me.Rows(index),_760_088Row)
            End Get
        End Property
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As _760_088DataTable = CType(MyBase.Clone,_760_088DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Public Function New_760_088Row() As _760_088Row
            Return CType(Me.NewRow,_760_088Row)
        End Function
        
        Public Sub Remove_760_088Row(ByVal row As _760_088Row)
            Me.Rows.Remove(row)
        End Sub
        
        Public Sub Add_760_088Row(ByVal row As _760_088Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _760_088Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_760_088Row)
        End Function
        
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _760_088Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}),_760_088Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _760_088Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dt760_088 As _760_088DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dt760_088 = CType(Me.Table,_760_088DataTable)
        End Sub
        
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.FLAGColumn), Me.dt760_088.FLAGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.FLAGColumn), value, Me.dt760_088.FLAGColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.DatVarColumn), Me.dt760_088.DatVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.DatVarColumn), value, Me.dt760_088.DatVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.OraVarColumn), Me.dt760_088.OraVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.OraVarColumn), value, Me.dt760_088.OraVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.FlagEditColumn), Me.dt760_088.FlagEditColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.FlagEditColumn), value, Me.dt760_088.FlagEditColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadre() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChiavePadreColumn), Me.dt760_088.ChiavePadreColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.ChiavePadreColumn), value, Me.dt760_088.ChiavePadreColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChiaveCustomColumn), Me.dt760_088.ChiaveCustomColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.ChiaveCustomColumn), value, Me.dt760_088.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
