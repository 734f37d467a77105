' Part of the partial typed DataSet dsAnagrafica760, defining one typed table and its typed row.
' The table exposes over 170 DataColumn accessors, grouped into checklist Yes/No pairs,
' per-section status columns, dates, flags and key columns. It also has typed members to create,
' add, remove, enumerate and look up rows by key. Rows come only from NewRowFromBuilder, so every
' row the table holds or returns can be cast to the typed row class. A caller creates a detached
' row with New_760_088Row, fills it through its properties, attaches it with Add_760_088Row and
' finds it again with FindByKey. Each row keeps a reference to its table from construction, and
' its properties reach their columns through that reference.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsAnagrafica760
    Inherits DataSetBase

    Partial Public Class _760_088DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each column accessor in this table returns a cached field and does no search by column
        ''' name, so calling it inside row loops costs nothing extra. Until the field is assigned,
        ''' the property yields Nothing, the starting value of any VB reference field.
        ''' </summary>
        Public ReadOnly Property Infedele_IrapColumn() As System.Data.DataColumn
            Get
                Return dcInfedele_Irap
            End Get
        End Property

        ''' <summary>
        ''' Pass the DataColumn returned here to a row's indexer, as the row properties below do, to
        ''' read the value without the name search that a string index needs.
        ''' </summary>
        Public ReadOnly Property CollegamentoStudiColumn() As System.Data.DataColumn
            Get
                Return dcCollegamentoStudi
            End Get
        End Property

        ''' <summary>
        ''' StatoMessaggiRedd and StatoMessaggiIrap sit apart from the per-section status columns
        ''' that begin at StatoMessaggiCNM, so a loop meant to cover every status column has to
        ''' include these two as well.
        ''' </summary>
        Public ReadOnly Property StatoMessaggiReddColumn() As System.Data.DataColumn
            Get
                Return dcStatoMessaggiRedd
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiIrapColumn() As System.Data.DataColumn
            Get
                Return dcStatoMessaggiIrap
            End Get
        End Property

        ''' <summary>
        ''' Each checklist item in the ChkLst_ set takes two columns, Yes and No, instead of one.
        ''' These accessors do not tie a pair together, so any rule that only one of the two may be
        ''' set, or that both may be empty, is kept by the code that writes the row.
        ''' </summary>
        Public ReadOnly Property ChkLst_LibriContYesColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_LibriContYes
            End Get
        End Property

        ''' <summary>
        ''' The No column is a separate field, so reading only the Yes column cannot tell an
        ''' answered No from an item left unanswered.
        ''' </summary>
        Public ReadOnly Property ChkLst_LibriContNoColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_LibriContNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_LibroGiorYesColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_LibroGiorYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_LibroGiorNoColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_LibroGiorNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_RegBeniYesColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_RegBeniYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_RegBeniNoColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_RegBeniNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_LibroInveYesColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_LibroInveYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_LibroInveNoColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_LibroInveNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_ScritContYesColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_ScritContYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_ScritContNoColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_ScritContNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_RegScrittYesColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_RegScrittYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_RegScrittNoColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_RegScrittNo
            End Get
        End Property

        ''' <summary>
        ''' DepBil is the last of the seven items that open both checklist sets in the same order:
        ''' LibriCont, LibroGior, RegBeni, LibroInve, ScritCont, RegScritt and DepBil.
        ''' </summary>
        Public ReadOnly Property ChkLst_DepBilYesColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_DepBilYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_DepBilNoColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_DepBilNo
            End Get
        End Property

        ''' <summary>
        ''' UtileRF is the first of seven ChkLst_ items with no ChkLstI_ counterpart. The other six
        ''' are RettFiscF, RettFiscG, RitenSub, CreImpInd, PerdPreg and UtiPerPre.
        ''' </summary>
        Public ReadOnly Property ChkLst_UtileRFYesColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_UtileRFYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_UtileRFNoColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_UtileRFNo
            End Get
        End Property

        ''' <summary>
        ''' RettFiscF and RettFiscG have no same-named pair in the ChkLstI_ set, which holds
        ''' RettFiscI instead.
        ''' </summary>
        Public ReadOnly Property ChkLst_RettFiscFYesColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_RettFiscFYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_RettFiscFNoColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_RettFiscFNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_RettFiscGYesColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_RettFiscGYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_RettFiscGNoColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_RettFiscGNo
            End Get
        End Property

        ''' <summary>
        ''' From CredEmerg on, both sets share CredEmerg, CompAnno, ConF24Sal and ConF24Acc in the
        ''' same order, but with different items around them.
        ''' </summary>
        Public ReadOnly Property ChkLst_CredEmergYesColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_CredEmergYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_CredEmergNoColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_CredEmergNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_CompAnnoYesColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_CompAnnoYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_CompAnnoNoColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_CompAnnoNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_ConF24SalYesColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_ConF24SalYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_ConF24SalNoColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_ConF24SalNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_ConF24AccYesColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_ConF24AccYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_ConF24AccNoColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_ConF24AccNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_RitenSubYesColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_RitenSubYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_RitenSubNoColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_RitenSubNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_CreImpIndYesColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_CreImpIndYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_CreImpIndNoColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_CreImpIndNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_PerdPregYesColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_PerdPregYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_PerdPregNoColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_PerdPregNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_UtiPerPreYesColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_UtiPerPreYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_UtiPerPreNoColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_UtiPerPreNo
            End Get
        End Property

        ''' <summary>
        ''' ContrPos and VistoCon close both checklist sets in the same order.
        ''' </summary>
        Public ReadOnly Property ChkLst_ContrPosYesColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_ContrPosYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_ContrPosNoColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_ContrPosNo
            End Get
        End Property

        ''' <summary>
        ''' VistoCon ends the ChkLst_ set: 20 items, from LibriCont to VistoCon, which makes 40
        ''' Yes/No columns.
        ''' </summary>
        Public ReadOnly Property ChkLst_VistoConYesColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_VistoConYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_VistoConNoColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_VistoConNo
            End Get
        End Property

        ''' <summary>
        ''' DatChkLst_Redd follows the ChkLst_ set just as DatChkLst_Irap follows the ChkLstI_ set,
        ''' so each set has one date column of its own.
        ''' </summary>
        Public ReadOnly Property DatChkLst_ReddColumn() As System.Data.DataColumn
            Get
                Return dcDatChkLst_Redd
            End Get
        End Property

        ''' <summary>
        ''' A second set of checklist Yes/No pairs, under the ChkLstI_ prefix. It repeats many items
        ''' of the ChkLst_ set and adds bridator own, such as BilIrap and DedIrap, so a change to one
        ''' item may need the matching change in the other set.
        ''' </summary>
        Public ReadOnly Property ChkLstI_LibriContYesColumn() As System.Data.DataColumn
            Get
                Return dcChkLstI_LibriContYes
            End Get
        End Property

        Public ReadOnly Property ChkLstI_LibriContNoColumn() As System.Data.DataColumn
            Get
                Return dcChkLstI_LibriContNo
            End Get
        End Property

        Public ReadOnly Property ChkLstI_LibroGiorYesColumn() As System.Data.DataColumn
            Get
                Return dcChkLstI_LibroGiorYes
            End Get
        End Property

        Public ReadOnly Property ChkLstI_LibroGiorNoColumn() As System.Data.DataColumn
            Get
                Return dcChkLstI_LibroGiorNo
            End Get
        End Property

        Public ReadOnly Property ChkLstI_RegBeniYesColumn() As System.Data.DataColumn
            Get
                Return dcChkLstI_RegBeniYes
            End Get
        End Property

        Public ReadOnly Property ChkLstI_RegBeniNoColumn() As System.Data.DataColumn
            Get
                Return dcChkLstI_RegBeniNo
            End Get
        End Property

        Public ReadOnly Property ChkLstI_LibroInveYesColumn() As System.Data.DataColumn
            Get
                Return dcChkLstI_LibroInveYes
            End Get
        End Property

        Public ReadOnly Property ChkLstI_LibroInveNoColumn() As System.Data.DataColumn
            Get
                Return dcChkLstI_LibroInveNo
            End Get
        End Property

        Public ReadOnly Property ChkLstI_ScritContYesColumn() As System.Data.DataColumn
            Get
                Return dcChkLstI_ScritContYes
            End Get
        End Property

        Public ReadOnly Property ChkLstI_ScritContNoColumn() As System.Data.DataColumn
            Get
                Return dcChkLstI_ScritContNo
            End Get
        End Property

        Public ReadOnly Property ChkLstI_RegScrittYesColumn() As System.Data.DataColumn
            Get
                Return dcChkLstI_RegScrittYes
            End Get
        End Property

        Public ReadOnly Property ChkLstI_RegScrittNoColumn() As System.Data.DataColumn
            Get
                Return dcChkLstI_RegScrittNo
            End Get
        End Property

        Public ReadOnly Property ChkLstI_DepBilYesColumn() As System.Data.DataColumn
            Get
                Return dcChkLstI_DepBilYes
            End Get
        End Property

        Public ReadOnly Property ChkLstI_DepBilNoColumn() As System.Data.DataColumn
            Get
                Return dcChkLstI_DepBilNo
            End Get
        End Property

        ''' <summary>
        ''' BilIrap, DedIrap and RettFiscI are the three ChkLstI_ items with no ChkLst_ counterpart.
        ''' With the seven ChkLst_-only items counted out, the two sets share 13 items.
        ''' </summary>
        Public ReadOnly Property ChkLstI_BilIrapYesColumn() As System.Data.DataColumn
            Get
                Return dcChkLstI_BilIrapYes
            End Get
        End Property

        Public ReadOnly Property ChkLstI_BilIrapNoColumn() As System.Data.DataColumn
            Get
                Return dcChkLstI_BilIrapNo
            End Get
        End Property

        Public ReadOnly Property ChkLstI_DedIrapYesColumn() As System.Data.DataColumn
            Get
                Return dcChkLstI_DedIrapYes
            End Get
        End Property

        Public ReadOnly Property ChkLstI_DedIrapNoColumn() As System.Data.DataColumn
            Get
                Return dcChkLstI_DedIrapNo
            End Get
        End Property

        ''' <summary>
        ''' RettFiscI takes the place that RettFiscF and RettFiscG hold in the ChkLst_ set, so a
        ''' change to checklist handling by item name must treat these three separately.
        ''' </summary>
        Public ReadOnly Property ChkLstI_RettFiscIYesColumn() As System.Data.DataColumn
            Get
                Return dcChkLstI_RettFiscIYes
            End Get
        End Property

        Public ReadOnly Property ChkLstI_RettFiscINoColumn() As System.Data.DataColumn
            Get
                Return dcChkLstI_RettFiscINo
            End Get
        End Property

        Public ReadOnly Property ChkLstI_CredEmergYesColumn() As System.Data.DataColumn
            Get
                Return dcChkLstI_CredEmergYes
            End Get
        End Property

        Public ReadOnly Property ChkLstI_CredEmergNoColumn() As System.Data.DataColumn
            Get
                Return dcChkLstI_CredEmergNo
            End Get
        End Property

        Public ReadOnly Property ChkLstI_CompAnnoYesColumn() As System.Data.DataColumn
            Get
                Return dcChkLstI_CompAnnoYes
            End Get
        End Property

        Public ReadOnly Property ChkLstI_CompAnnoNoColumn() As System.Data.DataColumn
            Get
                Return dcChkLstI_CompAnnoNo
            End Get
        End Property

        Public ReadOnly Property ChkLstI_ConF24SalYesColumn() As System.Data.DataColumn
            Get
                Return dcChkLstI_ConF24SalYes
            End Get
        End Property

        Public ReadOnly Property ChkLstI_ConF24SalNoColumn() As System.Data.DataColumn
            Get
                Return dcChkLstI_ConF24SalNo
            End Get
        End Property

        Public ReadOnly Property ChkLstI_ConF24AccYesColumn() As System.Data.DataColumn
            Get
                Return dcChkLstI_ConF24AccYes
            End Get
        End Property

        Public ReadOnly Property ChkLstI_ConF24AccNoColumn() As System.Data.DataColumn
            Get
                Return dcChkLstI_ConF24AccNo
            End Get
        End Property

        Public ReadOnly Property ChkLstI_ContrPosYesColumn() As System.Data.DataColumn
            Get
                Return dcChkLstI_ContrPosYes
            End Get
        End Property

        Public ReadOnly Property ChkLstI_ContrPosNoColumn() As System.Data.DataColumn
            Get
                Return dcChkLstI_ContrPosNo
            End Get
        End Property

        Public ReadOnly Property ChkLstI_VistoConYesColumn() As System.Data.DataColumn
            Get
                Return dcChkLstI_VistoConYes
            End Get
        End Property

        ''' <summary>
        ''' The ChkLstI_ set holds 16 items, or 32 columns. Together with the 20 ChkLst_ items, that
        ''' makes 36 checklist items and 72 Yes/No columns, not counting the three-column ImpCaFi
        ''' and ImpPDS groups further down.
        ''' </summary>
        Public ReadOnly Property ChkLstI_VistoConNoColumn() As System.Data.DataColumn
            Get
                Return dcChkLstI_VistoConNo
            End Get
        End Property

        Public ReadOnly Property DatChkLst_IrapColumn() As System.Data.DataColumn
            Get
                Return dcDatChkLst_Irap
            End Get
        End Property

        Public ReadOnly Property FromPCH4Column() As System.Data.DataColumn
            Get
                Return dcFromPCH4
            End Get
        End Property

        Public ReadOnly Property Art13BisColumn() As System.Data.DataColumn
            Get
                Return dcArt13Bis
            End Get
        End Property

        ''' <summary>
        ''' PresTardiva, DatPresDich and DataAcc each have a twin with an IRAP suffix. The suffix is
        ''' spelled _Irap for PresTardiva and _IRAP for the other two.
        ''' </summary>
        Public ReadOnly Property PresTardivaColumn() As System.Data.DataColumn
            Get
                Return dcPresTardiva
            End Get
        End Property

        Public ReadOnly Property PresTardiva_IrapColumn() As System.Data.DataColumn
            Get
                Return dcPresTardiva_Irap
            End Get
        End Property

        ''' <summary>
        ''' One StatoMessaggi column exists per form section code, and each section's status is
        ''' stored independently on the row. A new section needs bridator own column, field and accessor.
        ''' </summary>
        Public ReadOnly Property StatoMessaggiCNMColumn() As System.Data.DataColumn
            Get
                ' The 48 status columns from CNM to VO are in alphabetical order after CNM, with
                ' the numbered codes RI2, RO2 and RV2 right after RI, RO and RV. A second run of
                ' 15, from NF to INTCORR, follows DatPresDich_IRAP.
                Return dcStatoMessaggiCNM
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiACColumn() As System.Data.DataColumn
            Get
                Return dcStatoMessaggiAC
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiACCColumn() As System.Data.DataColumn
            Get
                Return dcStatoMessaggiACC
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiANAColumn() As System.Data.DataColumn
            Get
                Return dcStatoMessaggiANA
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiCEColumn() As System.Data.DataColumn
            Get
                Return dcStatoMessaggiCE
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiCOMPColumn() As System.Data.DataColumn
            Get
                Return dcStatoMessaggiCOMP
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiDIColumn() As System.Data.DataColumn
            Get
                Return dcStatoMessaggiDI
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiDIRCAMColumn() As System.Data.DataColumn
            Get
                Return dcStatoMessaggiDIRCAM
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiFCColumn() As System.Data.DataColumn
            Get
                Return dcStatoMessaggiFC
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiGCColumn() As System.Data.DataColumn
            Get
                Return dcStatoMessaggiGC
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiGNColumn() As System.Data.DataColumn
            Get
                Return dcStatoMessaggiGN
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiICColumn() As System.Data.DataColumn
            Get
                Return dcStatoMessaggiIC
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiIEColumn() As System.Data.DataColumn
            Get
                Return dcStatoMessaggiIE
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiIKColumn() As System.Data.DataColumn
            Get
                Return dcStatoMessaggiIK
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiIMPColumn() As System.Data.DataColumn
            Get
                Return dcStatoMessaggiIMP
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiNIColumn() As System.Data.DataColumn
            Get
                Return dcStatoMessaggiNI
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiOPColumn() As System.Data.DataColumn
            Get
                Return dcStatoMessaggiOP
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiPNColumn() As System.Data.DataColumn
            Get
                Return dcStatoMessaggiPN
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiRAColumn() As System.Data.DataColumn
            Get
                Return dcStatoMessaggiRA
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiRBColumn() As System.Data.DataColumn
            Get
                Return dcStatoMessaggiRB
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiRCColumn() As System.Data.DataColumn
            Get
                Return dcStatoMessaggiRC
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiRDColumn() As System.Data.DataColumn
            Get
                Return dcStatoMessaggiRD
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiREColumn() As System.Data.DataColumn
            Get
                Return dcStatoMessaggiRE
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiRFColumn() As System.Data.DataColumn
            Get
                Return dcStatoMessaggiRF
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiRGColumn() As System.Data.DataColumn
            Get
                Return dcStatoMessaggiRG
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiRHColumn() As System.Data.DataColumn
            Get
                Return dcStatoMessaggiRH
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiRIColumn() As System.Data.DataColumn
            Get
                Return dcStatoMessaggiRI
            End Get
        End Property

        ''' <summary>
        ''' RI2 has its own column, separate from RI, so statuses for the two codes are kept apart.
        ''' The same holds for RO2 and RV2.
        ''' </summary>
        Public ReadOnly Property StatoMessaggiRI2Column() As System.Data.DataColumn
            Get
                Return dcStatoMessaggiRI2
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiRJColumn() As System.Data.DataColumn
            Get
                Return dcStatoMessaggiRJ
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiRKColumn() As System.Data.DataColumn
            Get
                Return dcStatoMessaggiRK
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiRLColumn() As System.Data.DataColumn
            Get
                Return dcStatoMessaggiRL
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiRMColumn() As System.Data.DataColumn
            Get
                Return dcStatoMessaggiRM
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiRNColumn() As System.Data.DataColumn
            Get
                Return dcStatoMessaggiRN
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiROColumn() As System.Data.DataColumn
            Get
                Return dcStatoMessaggiRO
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiRO2Column() As System.Data.DataColumn
            Get
                Return dcStatoMessaggiRO2
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiRQColumn() As System.Data.DataColumn
            Get
                Return dcStatoMessaggiRQ
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiRSColumn() As System.Data.DataColumn
            Get
                Return dcStatoMessaggiRS
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiRTColumn() As System.Data.DataColumn
            Get
                Return dcStatoMessaggiRT
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiRUColumn() As System.Data.DataColumn
            Get
                Return dcStatoMessaggiRU
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiRVColumn() As System.Data.DataColumn
            Get
                Return dcStatoMessaggiRV
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiRV2Column() As System.Data.DataColumn
            Get
                Return dcStatoMessaggiRV2
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiRWColumn() As System.Data.DataColumn
            Get
                Return dcStatoMessaggiRW
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiRXColumn() As System.Data.DataColumn
            Get
                Return dcStatoMessaggiRX
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiRZColumn() As System.Data.DataColumn
            Get
                Return dcStatoMessaggiRZ
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiSOCNOOPColumn() As System.Data.DataColumn
            Get
                Return dcStatoMessaggiSOCNOOP
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiTNColumn() As System.Data.DataColumn
            Get
                Return dcStatoMessaggiTN
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiTRColumn() As System.Data.DataColumn
            Get
                Return dcStatoMessaggiTR
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiVOColumn() As System.Data.DataColumn
            Get
                Return dcStatoMessaggiVO
            End Get
        End Property

        ''' <summary>
        ''' DatVarImpCaFi and OraVarImpCaFi split one moment into a date part and a time part, like
        ''' DatVar and OraVar on the row. They are separate columns, so writing one leaves the other
        ''' unchanged.
        ''' </summary>
        Public ReadOnly Property DatVarImpCaFiColumn() As System.Data.DataColumn
            Get
                Return dcDatVarImpCaFi
            End Get
        End Property

        Public ReadOnly Property OraVarImpCaFiColumn() As System.Data.DataColumn
            Get
                Return dcOraVarImpCaFi
            End Get
        End Property

        ''' <summary>
        ''' ImpCaFi answers take three columns, Yes, No and UnNec, instead of the two used by the
        ''' checklist pairs above. Code that treats every ChkLst_ item as a Yes/No pair must allow
        ''' for this group and for ImpPDS.
        ''' </summary>
        Public ReadOnly Property ChkLst_ImpCaFiYesColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_ImpCaFiYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_ImpCaFiNoColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_ImpCaFiNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_ImpCaFiUnNecColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_ImpCaFiUnNec
            End Get
        End Property

        ''' <summary>
        ''' The done flag for this group is spelled ImpCasFiscEseguito, not after the ImpCaFi
        ''' pattern of its siblings. A search by the group's prefix will miss it.
        ''' </summary>
        Public ReadOnly Property ImpCasFiscEseguitoColumn() As System.Data.DataColumn
            Get
                Return dcImpCasFiscEseguito
            End Get
        End Property

        Public ReadOnly Property DatPresDichColumn() As System.Data.DataColumn
            Get
                Return dcDatPresDich
            End Get
        End Property

        ''' <summary>
        ''' The IRAP suffix casing varies between columns. Accessor names must be written exactly,
        ''' although DataColumnCollection name lookups fall back to a case-insensitive match when no
        ''' exact name exists.
        ''' </summary>
        Public ReadOnly Property DatPresDich_IRAPColumn() As System.Data.DataColumn
            Get
                Return dcDatPresDich_IRAP
            End Get
        End Property

        ''' <summary>
        ''' StatoMessaggiNF opens the second run of per-section status columns, which is not
        ''' alphabetical: NF, NX, NR, NE, NC, then CC, CN, CK, CS, then MF, MX, MR, ME, MC.
        ''' </summary>
        Public ReadOnly Property StatoMessaggiNFColumn() As System.Data.DataColumn
            Get
                Return dcStatoMessaggiNF
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiNXColumn() As System.Data.DataColumn
            Get
                Return dcStatoMessaggiNX
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiNRColumn() As System.Data.DataColumn
            Get
                Return dcStatoMessaggiNR
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiNEColumn() As System.Data.DataColumn
            Get
                Return dcStatoMessaggiNE
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiNCColumn() As System.Data.DataColumn
            Get
                Return dcStatoMessaggiNC
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiCCColumn() As System.Data.DataColumn
            Get
                Return dcStatoMessaggiCC
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiCNColumn() As System.Data.DataColumn
            Get
                Return dcStatoMessaggiCN
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiCKColumn() As System.Data.DataColumn
            Get
                Return dcStatoMessaggiCK
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiCSColumn() As System.Data.DataColumn
            Get
                Return dcStatoMessaggiCS
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiMFColumn() As System.Data.DataColumn
            Get
                Return dcStatoMessaggiMF
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiMXColumn() As System.Data.DataColumn
            Get
                Return dcStatoMessaggiMX
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiMRColumn() As System.Data.DataColumn
            Get
                Return dcStatoMessaggiMR
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiMEColumn() As System.Data.DataColumn
            Get
                Return dcStatoMessaggiME
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiMCColumn() As System.Data.DataColumn
            Get
                Return dcStatoMessaggiMC
            End Get
        End Property

        ''' <summary>
        ''' StatoMessaggiINTCORR ends the second status run. The next four columns cross the S_ and
        ''' E_ prefixes with CompIntCorr and RichIntCorr.
        ''' </summary>
        Public ReadOnly Property StatoMessaggiINTCORRColumn() As System.Data.DataColumn
            Get
                Return dcStatoMessaggiINTCORR
            End Get
        End Property

        Public ReadOnly Property S_CompIntCorrColumn() As System.Data.DataColumn
            Get
                Return dcS_CompIntCorr
            End Get
        End Property

        Public ReadOnly Property S_RichIntCorrColumn() As System.Data.DataColumn
            Get
                Return dcS_RichIntCorr
            End Get
        End Property

        Public ReadOnly Property E_CompIntCorrColumn() As System.Data.DataColumn
            Get
                Return dcE_CompIntCorr
            End Get
        End Property

        Public ReadOnly Property E_RichIntCorrColumn() As System.Data.DataColumn
            Get
                Return dcE_RichIntCorr
            End Get
        End Property

        Public ReadOnly Property ConsideraVersatoColumn() As System.Data.DataColumn
            Get
                Return dcConsideraVersato
            End Get
        End Property

        Public ReadOnly Property DataAccColumn() As System.Data.DataColumn
            Get
                Return dcDataAcc
            End Get
        End Property

        Public ReadOnly Property DataAcc_IRAPColumn() As System.Data.DataColumn
            Get
                Return dcDataAcc_IRAP
            End Get
        End Property

        ''' <summary>
        ''' EsoneroVistoConf and EsoneroVC_IRAP each come with a separate Flag column, so a value
        ''' and its flag are stored apart and can disagree unless callers set both.
        ''' </summary>
        Public ReadOnly Property EsoneroVistoConfColumn() As System.Data.DataColumn
            Get
                Return dcEsoneroVistoConf
            End Get
        End Property

        Public ReadOnly Property FlagEsoneroVistoConfColumn() As System.Data.DataColumn
            Get
                Return dcFlagEsoneroVistoConf
            End Get
        End Property

        Public ReadOnly Property EsoneroVC_IRAPColumn() As System.Data.DataColumn
            Get
                Return dcEsoneroVC_IRAP
            End Get
        End Property

        Public ReadOnly Property FlagEsoneroVC_IRAPColumn() As System.Data.DataColumn
            Get
                Return dcFlagEsoneroVC_IRAP
            End Get
        End Property

        ''' <summary>
        ''' The ImpPDS group repeats the ImpCaFi layout column for column: date, time, Yes, No,
        ''' UnNec and a done flag. A change in how one group is handled may need the same change in
        ''' the other.
        ''' </summary>
        Public ReadOnly Property DatVarImpPDSColumn() As System.Data.DataColumn
            Get
                Return dcDatVarImpPDS
            End Get
        End Property

        Public ReadOnly Property OraVarImpPDSColumn() As System.Data.DataColumn
            Get
                Return dcOraVarImpPDS
            End Get
        End Property

        Public ReadOnly Property ChkLst_ImpPDSYesColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_ImpPDSYes
            End Get
        End Property

        Public ReadOnly Property ChkLst_ImpPDSNoColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_ImpPDSNo
            End Get
        End Property

        Public ReadOnly Property ChkLst_ImpPDSUnNecColumn() As System.Data.DataColumn
            Get
                Return dcChkLst_ImpPDSUnNec
            End Get
        End Property

        Public ReadOnly Property ImpPDSEseguitoColumn() As System.Data.DataColumn
            Get
                Return dcImpPDSEseguito
            End Get
        End Property

        ''' <summary>
        ''' Sys_NumArc is also the third value FindByKey searches by. Sys_Identity and Sys_NumDic
        ''' are not among FindByKey's values.
        ''' </summary>
        Public ReadOnly Property Sys_NumArcColumn() As System.Data.DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As System.Data.DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As System.Data.DataColumn
            Get
                Return dcSys_NumDic
            End Get
        End Property

        ''' <summary>
        ''' Counts every entry in Rows, including rows marked Deleted that have not yet been
        ''' accepted. With 5 rows, calling Delete on one leaves Count at 5 until AcceptChanges runs,
        ''' while Remove_760_088Row drops it to 4 at once. A loop from 0 to Count - 1 can therefore
        ''' meet deleted rows.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' This is the default property, so table(i) returns the i-th row already typed. The index
        ''' is zero-based and follows the order of Rows, not any key order.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_088Row
            Get
                ' Rows(index) throws IndexOutOfRangeException outside 0 to Count - 1: with 3 rows,
                ' both Item(3) and Item(-1) throw. A row marked Deleted is still returned, but
                ' reading its fields throws DeletedRowInaccessibleException.
                Return CType(Me.Rows(index), _760_088Row)
            End Get
        End Property

        ''' <summary>
        ''' Cloning copies the schema but not the rows. InitVars then points the cached column
        ''' fields at the clone's own columns; without it, the clone's column properties would not
        ''' refer to bridator own columns. The cast assumes the base Clone returns an instance of this
        ''' typed table and throws InvalidCastException otherwise.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As _760_088DataTable = CType(MyBase.Clone, _760_088DataTable)
            ' The clone starts with no rows, so its Count is 0 and its Item(0) throws until rows
            ' are added with Add_760_088Row or imported.
            cln.InitVars()
            Return cln
        End Function

        Public Function New_760_088Row() As _760_088Row
            ' NewRow builds the row through NewRowFromBuilder, so this cast holds. The row is
            ' detached: it has the table's schema and column defaults but is not in Rows, so Count
            ' does not change and FindByKey cannot see it until Add_760_088Row is called.
            Return CType(Me.NewRow, _760_088Row)
        End Function

        Public Sub Remove_760_088Row(ByVal row As _760_088Row)
            ' Rows.Remove takes the row out at once, the same as Delete followed by AcceptChanges
            ' on that row. No Deleted state is left for a data adapter to send as a delete, so
            ' call the row's Delete method when the removal must reach the data source.
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_760_088Row(ByVal row As _760_088Row)
            ' Attaches a detached row, normally one from New_760_088Row. Rows.Add throws
            ' ArgumentException if the row already belongs to a table. It throws
            ' ConstraintException if the row's key values duplicate a row already present while
            ' constraints are enforced. After a successful add, the row state is Added and Count
            ' grows by one.
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Yields rows as Object through the non-generic IEnumerable, so a For Each whose loop
            ' variable is typed _760_088Row casts each item. Adding or removing rows while the
            ' loop runs makes the enumerator throw InvalidOperationException.
            Return Me.Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            ' DataTable calls this whenever it needs a new row object, whether from NewRow or
            ' while loading data, so every row in this table is a _760_088Row. The casts in Item,
            ' New_760_088Row and FindByKey rely on that.
            Return New _760_088Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            ' Tells DataTable which row class to use when it builds arrays of rows, so those
            ' arrays are typed to _760_088Row.
            Return GetType(_760_088Row)
        End Function

        ''' <summary>
        ''' Looks up a row by bridator primary key values, passed in key order: ChiavePadre,
        ''' ChiaveCustom, Sys_NumArc. The order must match the table's PrimaryKey columns, or the
        ''' values are compared against the wrong columns. Returns Nothing when no row matches.
        ''' Throws MissingPrimaryKeyException if the table has no primary key, and ArgumentException
        ''' if the key has a different number of columns than the three values given.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _760_088Row
            ' The values are matched through the table's primary key index, so string matching
            ' follows the table's CaseSensitive setting. With CaseSensitive False, a search with
            ' ChiavePadre "abc" finds a row stored with "ABC". The CType of a missing match is
            ' Nothing and raises no cast error.
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _760_088Row)
        End Function

    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _760_088Row
        Inherits DataRowBase

        ''' <summary>
        ''' Friend, so only code in this assembly, in practice NewRowFromBuilder, can create rows.
        ''' Other callers get rows through New_760_088Row or the table's NewRow.
        ''' </summary>
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)

            ' The base constructor binds the row to its table through the builder. It must run
            ' before Me.Table is read in the next step, and VB also requires it as the first
            ' statement.
            MyBase.New(rb)

            ' Caches the typed table once so each field accessor can reach bridator column without
            ' casting Table every time. The cached reference is taken at construction and is not
            ' updated if the row is later removed from the table.
            Me.dt760_088 = CType(Me.Table, _760_088DataTable)

        End Sub

        Public Property FLAG() As String
            Get
                ' Reads the value by passing the DataColumn object to the row indexer, then hands
                ' that value and the column name to GetFieldString, whose result is returned. The
                ' indexer gives the proposed value while an edit is open and the current value
                ' otherwise. On a row marked Deleted, it throws DeletedRowInaccessibleException
                ' before the helper is reached.
                Return Me.GetFieldString(Me(Me.dt760_088.FLAGColumn), Me.dt760_088.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' SetField receives the value now in the column, then the new value, then the
                ' column name. Because the current value is read through the indexer first, a
                ' setter on a deleted row fails in that read.
                Me.SetField(Me(Me.dt760_088.FLAGColumn), Value, Me.dt760_088.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                ' The property is a String, so a date kept here reaches callers as text, and any
                ' ordering callers do on it is text ordering rather than date ordering.
                Return Me.GetFieldString(Me(Me.dt760_088.DatVarColumn), Me.dt760_088.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_088.DatVarColumn), Value, Me.dt760_088.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                ' Holds the time half of the DatVar and OraVar pair. The two are separate
                ' properties, so setting one does not change the other.
                Return Me.GetFieldString(Me(Me.dt760_088.OraVarColumn), Me.dt760_088.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_088.OraVarColumn), Value, Me.dt760_088.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                ' Like FLAG, this is a String, so which values count as set or unset is decided by
                ' callers and by GetFieldString, not by this property.
                Return Me.GetFieldString(Me(Me.dt760_088.FlagEditColumn), Me.dt760_088.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_088.FlagEditColumn), Value, Me.dt760_088.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadre() As String
            Get
                ' FindByKey takes a value under this same name as its first key value, so this
                ' property reads the first part of the row's lookup key.
                Return Me.GetFieldString(Me(Me.dt760_088.ChiavePadreColumn), Me.dt760_088.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Changing ChiavePadre on a row already in the table changes the first value under
                ' which FindByKey finds it, so a lookup with the previous value no longer returns
                ' this row.
                Me.SetField(Me(Me.dt760_088.ChiavePadreColumn), Value, Me.dt760_088.ChiavePadreColumn.ColumnName)
            End Set
        End Property

    End Class


End Class
