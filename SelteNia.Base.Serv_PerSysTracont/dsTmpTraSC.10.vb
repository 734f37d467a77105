' Gives typed access to one table of a typed data set: a long run of read-only properties hands
' back the table's DataColumn objects, and a small set of members creates, adds, removes, indexes,
' counts and enumerates rows as X802RFSocRow. Every row the DataTable builds for this table goes
' through NewRowFromBuilder, which creates an X802RFSocRow, so the casts in Item and
' NewX802RFSocRow hold, as does a typed For Each over the table. Clone uses the base copy and then
' calls InitVars on that copy before returning it. The Ext properties read integer metadata from a
' column's ExtendedProperties under fixed keys, and RetLenTab returns a constant.
Imports System
Imports System.Collections
Imports System.Data

Partial Public Class dsTmpTraSC
  Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

  Partial Public Class X802RFSocDataTable
    Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
    Implements IEnumerable

    ''' <summary>
    ''' Every Column property from here down to X802_S113_RecACEInnColumn returns, with no check,
    ''' the dc field whose name is the property name without the Column ending, so it yields
    ''' whatever that field holds at the time of the call. Indexing a row as
    ''' row(tbl.X802_S115c7Column) finds the value through the column object rather than through its
    ''' ColumnName string, so that lookup keeps working if the name is changed.
    ''' </summary>
    Public ReadOnly Property X802_S115c7Column() As DataColumn
      Get
        ' ReadOnly only stops callers from replacing the field; the DataColumn itself comes back
        ' as a reference, so setting DefaultValue, AllowDBNull or ExtendedProperties through it
        ' changes the table's own column.
        Return Me.dcX802_S115c7
      End Get
    End Property

    ''' <summary>
    ''' The order of these properties in the source sets nothing about the table: a column's Ordinal
    ''' comes from when it was added to Columns, so moving or inserting a getter here changes no
    ''' position-based access.
    ''' </summary>
    Public ReadOnly Property X802_S115c8Column() As DataColumn
      Get
        Return Me.dcX802_S115c8
      End Get
    End Property

    ''' <summary>
    ''' The S115 names run c7 to c11, and nothing in this class builds a property name from a
    ''' number, so a new column in this series needs its own field and getter of the same shape.
    ''' </summary>
    Public ReadOnly Property X802_S115c9Column() As DataColumn
      Get
        Return Me.dcX802_S115c9
      End Get
    End Property

    Public ReadOnly Property X802_S115c10Column() As DataColumn
      Get
        Return Me.dcX802_S115c10
      End Get
    End Property

    Public ReadOnly Property X802_S115c11Column() As DataColumn
      Get
        Return Me.dcX802_S115c11
      End Get
    End Property

    ''' <summary>
    ''' The CapSoc getters sit in two runs, c1, c5 and c9 here and c2, c3, c6, c7, c10 and c11
    ''' further down; each getter stands alone, so moving or removing one affects none of the
    ''' others.
    ''' </summary>
    Public ReadOnly Property X802_CapSoc_c1Column() As DataColumn
      Get
        Return Me.dcX802_CapSoc_c1
      End Get
    End Property

    Public ReadOnly Property X802_CapSoc_c5Column() As DataColumn
      Get
        Return Me.dcX802_CapSoc_c5
      End Get
    End Property

    Public ReadOnly Property X802_CapSoc_c9Column() As DataColumn
      Get
        Return Me.dcX802_CapSoc_c9
      End Get
    End Property

    ''' <summary>
    ''' For RisCap through RisSosp the c1 getter is in this run and the group's later getters follow
    ''' from RisCap_c2 on; RisEx170, RisUti2007, RisUti2016 and RisUtiAnteSIIQ have a c3 getter but
    ''' no c2 getter, and the RisUti2017 getters come near the end of the list.
    ''' </summary>
    Public ReadOnly Property X802_RisCap_c1Column() As DataColumn
      Get
        Return Me.dcX802_RisCap_c1
      End Get
    End Property

    Public ReadOnly Property X802_RisEx170_c1Column() As DataColumn
      Get
        Return Me.dcX802_RisEx170_c1
      End Get
    End Property

    Public ReadOnly Property X802_RisUtiTrasp_c1Column() As DataColumn
      Get
        Return Me.dcX802_RisUtiTrasp_c1
      End Get
    End Property

    Public ReadOnly Property X802_RisUti_c1Column() As DataColumn
      Get
        Return Me.dcX802_RisUti_c1
      End Get
    End Property

    Public ReadOnly Property X802_RisUti2007_c1Column() As DataColumn
      Get
        Return Me.dcX802_RisUti2007_c1
      End Get
    End Property

    Public ReadOnly Property X802_RisUti2016_c1Column() As DataColumn
      Get
        Return Me.dcX802_RisUti2016_c1
      End Get
    End Property

    Public ReadOnly Property X802_RisUtiAnteSIIQ_c1Column() As DataColumn
      Get
        Return Me.dcX802_RisUtiAnteSIIQ_c1
      End Get
    End Property

    Public ReadOnly Property X802_RisUtiSIIQ_c1Column() As DataColumn
      Get
        Return Me.dcX802_RisUtiSIIQ_c1
      End Get
    End Property

    Public ReadOnly Property X802_RisLoc_c1Column() As DataColumn
      Get
        Return Me.dcX802_RisLoc_c1
      End Get
    End Property

    Public ReadOnly Property X802_RisSosp_c1Column() As DataColumn
      Get
        Return Me.dcX802_RisSosp_c1
      End Get
    End Property

    Public ReadOnly Property X802_CapSoc_c2Column() As DataColumn
      Get
        Return Me.dcX802_CapSoc_c2
      End Get
    End Property

    Public ReadOnly Property X802_CapSoc_c3Column() As DataColumn
      Get
        Return Me.dcX802_CapSoc_c3
      End Get
    End Property

    Public ReadOnly Property X802_CapSoc_c6Column() As DataColumn
      Get
        Return Me.dcX802_CapSoc_c6
      End Get
    End Property

    Public ReadOnly Property X802_CapSoc_c7Column() As DataColumn
      Get
        Return Me.dcX802_CapSoc_c7
      End Get
    End Property

    Public ReadOnly Property X802_CapSoc_c10Column() As DataColumn
      Get
        Return Me.dcX802_CapSoc_c10
      End Get
    End Property

    Public ReadOnly Property X802_CapSoc_c11Column() As DataColumn
      Get
        Return Me.dcX802_CapSoc_c11
      End Get
    End Property

    Public ReadOnly Property X802_RisCap_c2Column() As DataColumn
      Get
        Return Me.dcX802_RisCap_c2
      End Get
    End Property

    Public ReadOnly Property X802_RisCap_c3Column() As DataColumn
      Get
        Return Me.dcX802_RisCap_c3
      End Get
    End Property

    ''' <summary>
    ''' RisEx170 jumps from c1 to c3 here, so code that loops over the suffixes c1 to c3 for every
    ''' Ris group cannot count on a property for each suffix.
    ''' </summary>
    Public ReadOnly Property X802_RisEx170_c3Column() As DataColumn
      Get
        Return Me.dcX802_RisEx170_c3
      End Get
    End Property

    Public ReadOnly Property X802_RisUtiTrasp_c2Column() As DataColumn
      Get
        Return Me.dcX802_RisUtiTrasp_c2
      End Get
    End Property

    Public ReadOnly Property X802_RisUtiTrasp_c3Column() As DataColumn
      Get
        Return Me.dcX802_RisUtiTrasp_c3
      End Get
    End Property

    Public ReadOnly Property X802_RisUti_c2Column() As DataColumn
      Get
        Return Me.dcX802_RisUti_c2
      End Get
    End Property

    Public ReadOnly Property X802_RisUti_c3Column() As DataColumn
      Get
        Return Me.dcX802_RisUti_c3
      End Get
    End Property

    Public ReadOnly Property X802_RisUti2007_c3Column() As DataColumn
      Get
        Return Me.dcX802_RisUti2007_c3
      End Get
    End Property

    Public ReadOnly Property X802_RisUti2016_c3Column() As DataColumn
      Get
        Return Me.dcX802_RisUti2016_c3
      End Get
    End Property

    Public ReadOnly Property X802_RisUtiAnteSIIQ_c3Column() As DataColumn
      Get
        Return Me.dcX802_RisUtiAnteSIIQ_c3
      End Get
    End Property

    Public ReadOnly Property X802_RisUtiSIIQ_c2Column() As DataColumn
      Get
        Return Me.dcX802_RisUtiSIIQ_c2
      End Get
    End Property

    Public ReadOnly Property X802_RisUtiSIIQ_c3Column() As DataColumn
      Get
        Return Me.dcX802_RisUtiSIIQ_c3
      End Get
    End Property

    Public ReadOnly Property X802_RisLoc_c2Column() As DataColumn
      Get
        Return Me.dcX802_RisLoc_c2
      End Get
    End Property

    Public ReadOnly Property X802_RisLoc_c3Column() As DataColumn
      Get
        Return Me.dcX802_RisLoc_c3
      End Get
    End Property

    Public ReadOnly Property X802_RisSosp_c2Column() As DataColumn
      Get
        Return Me.dcX802_RisSosp_c2
      End Get
    End Property

    Public ReadOnly Property X802_RisSosp_c3Column() As DataColumn
      Get
        Return Me.dcX802_RisSosp_c3
      End Get
    End Property

    ''' <summary>
    ''' UtiPerd_c1 to c3 sit here, but UtiPerd_c4 comes after X802_TraIncDecColumn, and UtiPerdSIIQ
    ''' c1 to c4 follow in sequence; grouping by name prefix therefore differs from source order.
    ''' </summary>
    Public ReadOnly Property X802_UtiPerd_c1Column() As DataColumn
      Get
        Return Me.dcX802_UtiPerd_c1
      End Get
    End Property

    Public ReadOnly Property X802_UtiPerd_c2Column() As DataColumn
      Get
        Return Me.dcX802_UtiPerd_c2
      End Get
    End Property

    Public ReadOnly Property X802_UtiPerd_c3Column() As DataColumn
      Get
        Return Me.dcX802_UtiPerd_c3
      End Get
    End Property

    Public ReadOnly Property X802_TraIncDecColumn() As DataColumn
      Get
        Return Me.dcX802_TraIncDec
      End Get
    End Property

    Public ReadOnly Property X802_UtiPerd_c4Column() As DataColumn
      Get
        Return Me.dcX802_UtiPerd_c4
      End Get
    End Property

    Public ReadOnly Property X802_UtiPerdSIIQ_c1Column() As DataColumn
      Get
        Return Me.dcX802_UtiPerdSIIQ_c1
      End Get
    End Property

    Public ReadOnly Property X802_UtiPerdSIIQ_c2Column() As DataColumn
      Get
        Return Me.dcX802_UtiPerdSIIQ_c2
      End Get
    End Property

    Public ReadOnly Property X802_UtiPerdSIIQ_c3Column() As DataColumn
      Get
        Return Me.dcX802_UtiPerdSIIQ_c3
      End Get
    End Property

    Public ReadOnly Property X802_UtiPerdSIIQ_c4Column() As DataColumn
      Get
        Return Me.dcX802_UtiPerdSIIQ_c4
      End Get
    End Property

    ''' <summary>
    ''' From here the names no longer follow a c1, c2 numbering, but each getter still returns one
    ''' dc field and does nothing else, so a new column is exposed by adding a field with the dc
    ''' prefix and a getter of this shape.
    ''' </summary>
    Public ReadOnly Property X802_S143MinusvalenzeColumn() As DataColumn
      Get
        Return Me.dcX802_S143Minusvalenze
      End Get
    End Property

    Public ReadOnly Property X802_S144Minusvalenze1Column() As DataColumn
      Get
        Return Me.dcX802_S144Minusvalenze1
      End Get
    End Property

    Public ReadOnly Property X802_S144Minusvalenze2Column() As DataColumn
      Get
        Return Me.dcX802_S144Minusvalenze2
      End Get
    End Property

    Public ReadOnly Property X802_S144Dividendi2Column() As DataColumn
      Get
        Return Me.dcX802_S144Dividendi2
      End Get
    End Property

    Public ReadOnly Property X802_TraVariazioneColumn() As DataColumn
      Get
        Return Me.dcX802_TraVariazione
      End Get
    End Property

    Public ReadOnly Property X802_S280VariazioneColumn() As DataColumn
      Get
        Return Me.dcX802_S280Variazione
      End Get
    End Property

    Public ReadOnly Property X802_S290PerPresColumn() As DataColumn
      Get
        Return Me.dcX802_S290PerPres
      End Get
    End Property

    Public ReadOnly Property X802_TotaleErogColumn() As DataColumn
      Get
        Return Me.dcX802_TotaleErog
      End Get
    End Property

    ''' <summary>
    ''' The ErogLibLett getters cover A, B, D, G, H, O, O_ter and Ded, skipping letters such as C, E
    ''' and F, and ErogLib17bis follows them; no member of this class derives these names from
    ''' letters, so each column is reached through its own property.
    ''' </summary>
    Public ReadOnly Property X802_ErogLibLettAColumn() As DataColumn
      Get
        Return Me.dcX802_ErogLibLettA
      End Get
    End Property

    Public ReadOnly Property X802_ErogLibLettBColumn() As DataColumn
      Get
        Return Me.dcX802_ErogLibLettB
      End Get
    End Property

    Public ReadOnly Property X802_ErogLibLettDColumn() As DataColumn
      Get
        Return Me.dcX802_ErogLibLettD
      End Get
    End Property

    Public ReadOnly Property X802_ErogLibLettGColumn() As DataColumn
      Get
        Return Me.dcX802_ErogLibLettG
      End Get
    End Property

    Public ReadOnly Property X802_ErogLibLettHColumn() As DataColumn
      Get
        Return Me.dcX802_ErogLibLettH
      End Get
    End Property

    Public ReadOnly Property X802_ErogLibLettOColumn() As DataColumn
      Get
        Return Me.dcX802_ErogLibLettO
      End Get
    End Property

    Public ReadOnly Property X802_ErogLibLettO_terColumn() As DataColumn
      Get
        Return Me.dcX802_ErogLibLettO_ter
      End Get
    End Property

    Public ReadOnly Property X802_ErogLibLettDedColumn() As DataColumn
      Get
        Return Me.dcX802_ErogLibLettDed
      End Get
    End Property

    Public ReadOnly Property X802_ErogLib17bisColumn() As DataColumn
      Get
        Return Me.dcX802_ErogLib17bis
      End Get
    End Property

    ''' <summary>
    ''' The seven getters ending in _Coop sit together, but the suffix belongs to the names alone:
    ''' no member of this class treats them as a set or relates their values.
    ''' </summary>
    Public ReadOnly Property X802_IrapCorr_CoopColumn() As DataColumn
      Get
        Return Me.dcX802_IrapCorr_Coop
      End Get
    End Property

    Public ReadOnly Property X802_IresCorr_CoopColumn() As DataColumn
      Get
        Return Me.dcX802_IresCorr_Coop
      End Get
    End Property

    Public ReadOnly Property X802_IresDif_CoopColumn() As DataColumn
      Get
        Return Me.dcX802_IresDif_Coop
      End Get
    End Property

    Public ReadOnly Property X802_IresAnt_CoopColumn() As DataColumn
      Get
        Return Me.dcX802_IresAnt_Coop
      End Get
    End Property

    Public ReadOnly Property X802_IrapInd_CoopColumn() As DataColumn
      Get
        Return Me.dcX802_IrapInd_Coop
      End Get
    End Property

    Public ReadOnly Property X802_RivalSoc_CoopColumn() As DataColumn
      Get
        Return Me.dcX802_RivalSoc_Coop
      End Get
    End Property

    Public ReadOnly Property X802_SommeRist_CoopColumn() As DataColumn
      Get
        Return Me.dcX802_SommeRist_Coop
      End Get
    End Property

    Public ReadOnly Property X802_RipDatiContStudiColumn() As DataColumn
      Get
        Return Me.dcX802_RipDatiContStudi
      End Get
    End Property

    Public ReadOnly Property X802_RicaviColumn() As DataColumn
      Get
        Return Me.dcX802_Ricavi
      End Get
    End Property

    Public ReadOnly Property X802_RicaviLettFColumn() As DataColumn
      Get
        Return Me.dcX802_RicaviLettF
      End Get
    End Property

    Public ReadOnly Property X802_AltriProvRicColumn() As DataColumn
      Get
        Return Me.dcX802_AltriProvRic
      End Get
    End Property

    Public ReadOnly Property X802_IncrLavIntColumn() As DataColumn
      Get
        Return Me.dcX802_IncrLavInt
      End Get
    End Property

    Public ReadOnly Property X802_AltriCompPosImpColumn() As DataColumn
      Get
        Return Me.dcX802_AltriCompPosImp
      End Get
    End Property

    ''' <summary>
    ''' Filler columns get getters exactly like the named ones, so they can be read, written and
    ''' passed to the Ext properties in the same way. Their numbers run 05, 06, 08, 10, 11, 12, 13,
    ''' then 01, then 17, 18, 21, 22 and 24 to 27, so source order is no guide to them.
    ''' </summary>
    Public ReadOnly Property X802_Filler05Column() As DataColumn
      Get
        Return Me.dcX802_Filler05
      End Get
    End Property

    Public ReadOnly Property X802_Filler06Column() As DataColumn
      Get
        Return Me.dcX802_Filler06
      End Get
    End Property

    Public ReadOnly Property X802_EsIniOpereColumn() As DataColumn
      Get
        Return Me.dcX802_EsIniOpere
      End Get
    End Property

    Public ReadOnly Property X802_Filler08Column() As DataColumn
      Get
        Return Me.dcX802_Filler08
      End Get
    End Property

    Public ReadOnly Property X802_RimFinOpereColumn() As DataColumn
      Get
        Return Me.dcX802_RimFinOpere
      End Get
    End Property

    Public ReadOnly Property X802_RicAggioFissoColumn() As DataColumn
      Get
        Return Me.dcX802_RicAggioFisso
      End Get
    End Property

    Public ReadOnly Property X802_EsIniAggFissoColumn() As DataColumn
      Get
        Return Me.dcX802_EsIniAggFisso
      End Get
    End Property

    Public ReadOnly Property X802_RimFinAggFissoColumn() As DataColumn
      Get
        Return Me.dcX802_RimFinAggFisso
      End Get
    End Property

    Public ReadOnly Property X802_CostiAggFissoColumn() As DataColumn
      Get
        Return Me.dcX802_CostiAggFisso
      End Get
    End Property

    Public ReadOnly Property X802_BeniDistrAggioColumn() As DataColumn
      Get
        Return Me.dcX802_BeniDistrAggio
      End Get
    End Property

    ''' <summary>
    ''' The _Tot ending here, and later on IntCanoniMat_Tot and IntCanoniImm_Tot, is part of the
    ''' name alone; these getters add nothing up, and each returns its stored column like the rest.
    ''' </summary>
    Public ReadOnly Property X802_EsIniMerci_TotColumn() As DataColumn
      Get
        Return Me.dcX802_EsIniMerci_Tot
      End Get
    End Property

    Public ReadOnly Property X802_RimFinMerci_TotColumn() As DataColumn
      Get
        Return Me.dcX802_RimFinMerci_Tot
      End Get
    End Property

    Public ReadOnly Property X802_CostiMatPrimeColumn() As DataColumn
      Get
        Return Me.dcX802_CostiMatPrime
      End Get
    End Property

    Public ReadOnly Property X802_CostiProdServColumn() As DataColumn
      Get
        Return Me.dcX802_CostiProdServ
      End Get
    End Property

    Public ReadOnly Property X802_Filler10Column() As DataColumn
      Get
        Return Me.dcX802_Filler10
      End Get
    End Property

    Public ReadOnly Property X802_ContrAmmSociColumn() As DataColumn
      Get
        Return Me.dcX802_ContrAmmSoci
      End Get
    End Property

    Public ReadOnly Property X802_AltriCostiServColumn() As DataColumn
      Get
        Return Me.dcX802_AltriCostiServ
      End Get
    End Property

    Public ReadOnly Property X802_LeasingBeniMobColumn() As DataColumn
      Get
        Return Me.dcX802_LeasingBeniMob
      End Get
    End Property

    Public ReadOnly Property X802_GodBMobNoFinColumn() As DataColumn
      Get
        Return Me.dcX802_GodBMobNoFin
      End Get
    End Property

    Public ReadOnly Property X802_CanoniB_StrumColumn() As DataColumn
      Get
        Return Me.dcX802_CanoniB_Strum
      End Get
    End Property

    Public ReadOnly Property X802_Filler11Column() As DataColumn
      Get
        Return Me.dcX802_Filler11
      End Get
    End Property

    Public ReadOnly Property X802_AltriCostiGodBeniColumn() As DataColumn
      Get
        Return Me.dcX802_AltriCostiGodBeni
      End Get
    End Property

    Public ReadOnly Property X802_AltreSpProfEstColumn() As DataColumn
      Get
        Return Me.dcX802_AltreSpProfEst
      End Get
    End Property

    Public ReadOnly Property X802_Filler12Column() As DataColumn
      Get
        Return Me.dcX802_Filler12
      End Get
    End Property

    Public ReadOnly Property X802_AltreSpCoCoCoColumn() As DataColumn
      Get
        Return Me.dcX802_AltreSpCoCoCo
      End Get
    End Property

    Public ReadOnly Property X802_AltreSpLavDipColumn() As DataColumn
      Get
        Return Me.dcX802_AltreSpLavDip
      End Get
    End Property

    Public ReadOnly Property X802_AmmBeniStrumColumn() As DataColumn
      Get
        Return Me.dcX802_AmmBeniStrum
      End Get
    End Property

    Public ReadOnly Property X802_SpBeni516EuroColumn() As DataColumn
      Get
        Return Me.dcX802_SpBeni516Euro
      End Get
    End Property

    Public ReadOnly Property X802_AltreQuoteAmmColumn() As DataColumn
      Get
        Return Me.dcX802_AltreQuoteAmm
      End Get
    End Property

    Public ReadOnly Property X802_AccantonamentiColumn() As DataColumn
      Get
        Return Me.dcX802_Accantonamenti
      End Get
    End Property

    Public ReadOnly Property X802_AbRivisteGiornaliColumn() As DataColumn
      Get
        Return Me.dcX802_AbRivisteGiornali
      End Get
    End Property

    Public ReadOnly Property X802_AssSoloLavoroColumn() As DataColumn
      Get
        Return Me.dcX802_AssSoloLavoro
      End Get
    End Property

    Public ReadOnly Property X802_TrasferimentiColumn() As DataColumn
      Get
        Return Me.dcX802_Trasferimenti
      End Get
    End Property

    Public ReadOnly Property X802_MinusvalenzeF23Column() As DataColumn
      Get
        Return Me.dcX802_MinusvalenzeF23
      End Get
    End Property

    Public ReadOnly Property X802_AccTFRFondiColumn() As DataColumn
      Get
        Return Me.dcX802_AccTFRFondi
      End Get
    End Property

    Public ReadOnly Property X802_ImpIndirEsCorrColumn() As DataColumn
      Get
        Return Me.dcX802_ImpIndirEsCorr
      End Get
    End Property

    Public ReadOnly Property X802_ErogLibDaContabColumn() As DataColumn
      Get
        Return Me.dcX802_ErogLibDaContab
      End Get
    End Property

    Public ReadOnly Property X802_CostiEsCorrColumn() As DataColumn
      Get
        Return Me.dcX802_CostiEsCorr
      End Get
    End Property

    Public ReadOnly Property X802_AltriCompNegColumn() As DataColumn
      Get
        Return Me.dcX802_AltriCompNeg
      End Get
    End Property

    Public ReadOnly Property X802_Ind_RicAltroColumn() As DataColumn
      Get
        Return Me.dcX802_Ind_RicAltro
      End Get
    End Property

    Public ReadOnly Property X802_Ind_RicRemTitColumn() As DataColumn
      Get
        Return Me.dcX802_Ind_RicRemTit
      End Get
    End Property

    Public ReadOnly Property X802_AltroGestFinColumn() As DataColumn
      Get
        Return Me.dcX802_AltroGestFin
      End Get
    End Property

    Public ReadOnly Property X802_IntCanoniMat_TotColumn() As DataColumn
      Get
        Return Me.dcX802_IntCanoniMat_Tot
      End Get
    End Property

    Public ReadOnly Property X802_IntCanoniImm_TotColumn() As DataColumn
      Get
        Return Me.dcX802_IntCanoniImm_Tot
      End Get
    End Property

    Public ReadOnly Property X802_AltriIntOneriFinColumn() As DataColumn
      Get
        Return Me.dcX802_AltriIntOneriFin
      End Get
    End Property

    Public ReadOnly Property X802_Filler13Column() As DataColumn
      Get
        Return Me.dcX802_Filler13
      End Get
    End Property

    Public ReadOnly Property X802_BeniLocFinColumn() As DataColumn
      Get
        Return Me.dcX802_BeniLocFin
      End Get
    End Property

    Public ReadOnly Property X802_AltriBeniStrumColumn() As DataColumn
      Get
        Return Me.dcX802_AltriBeniStrum
      End Get
    End Property

    Public ReadOnly Property X802_EsenteIvaColumn() As DataColumn
      Get
        Return Me.dcX802_EsenteIva
      End Get
    End Property

    Public ReadOnly Property X802_VolAffColumn() As DataColumn
      Get
        Return Me.dcX802_VolAff
      End Get
    End Property

    Public ReadOnly Property X802_F32_StudiBColumn() As DataColumn
      Get
        Return Me.dcX802_F32_StudiB
      End Get
    End Property

    Public ReadOnly Property X802_AltreOpColumn() As DataColumn
      Get
        Return Me.dcX802_AltreOp
      End Get
    End Property

    ''' <summary>
    ''' X802_IvaColumn, the IvaDiCui getters and the other Iva columns are separate columns, and
    ''' this class enforces no relation between their values.
    ''' </summary>
    Public ReadOnly Property X802_IvaColumn() As DataColumn
      Get
        Return Me.dcX802_Iva
      End Get
    End Property

    Public ReadOnly Property X802_SplitPaymentColumn() As DataColumn
      Get
        Return Me.dcX802_SplitPayment
      End Get
    End Property

    Public ReadOnly Property X802_IvaDiCuiAnniPrecColumn() As DataColumn
      Get
        Return Me.dcX802_IvaDiCuiAnniPrec
      End Get
    End Property

    Public ReadOnly Property X802_IvaDiCuiAnnoCorrColumn() As DataColumn
      Get
        Return Me.dcX802_IvaDiCuiAnnoCorr
      End Get
    End Property

    Public ReadOnly Property X802_IvaIntrattenimentoColumn() As DataColumn
      Get
        Return Me.dcX802_IvaIntrattenimento
      End Get
    End Property

    Public ReadOnly Property X802_F35_StudiCColumn() As DataColumn
      Get
        Return Me.dcX802_F35_StudiC
      End Get
    End Property

    Public ReadOnly Property X802_AltraIvaColumn() As DataColumn
      Get
        Return Me.dcX802_AltraIva
      End Get
    End Property

    Public ReadOnly Property X802_Filler01Column() As DataColumn
      Get
        Return Me.dcX802_Filler01
      End Get
    End Property

    ''' <summary>
    ''' VarDimVal and VarAumVal getters are scattered: VarDimVal79 and 80 here, VarAumVal67 and
    ''' VarDimVal81 further down, and VarAumVal69 to 71 with VarDimVal86 to 94 near the end, where
    ''' 87 comes after 89 and 90 has no getter. Searching by prefix, not by position, finds them
    ''' all.
    ''' </summary>
    Public ReadOnly Property X802_VarDimVal79Column() As DataColumn
      Get
        Return Me.dcX802_VarDimVal79
      End Get
    End Property

    Public ReadOnly Property X802_VarDimVal80Column() As DataColumn
      Get
        Return Me.dcX802_VarDimVal80
      End Get
    End Property

    Public ReadOnly Property X802_F118_c4Column() As DataColumn
      Get
        Return Me.dcX802_F118_c4
      End Get
    End Property

    Public ReadOnly Property X802_F121_NoTrasAttColumn() As DataColumn
      Get
        Return Me.dcX802_F121_NoTrasAtt
      End Get
    End Property

    Public ReadOnly Property X802_F121_TrasAttColumn() As DataColumn
      Get
        Return Me.dcX802_F121_TrasAtt
      End Get
    End Property

    Public ReadOnly Property X802_AltriIntPassiviColumn() As DataColumn
      Get
        Return Me.dcX802_AltriIntPassivi
      End Get
    End Property

    Public ReadOnly Property X802_RicVendPrestColumn() As DataColumn
      Get
        Return Me.dcX802_RicVendPrest
      End Get
    End Property

    Public ReadOnly Property X802_AltriRicProvColumn() As DataColumn
      Get
        Return Me.dcX802_AltriRicProv
      End Get
    End Property

    Public ReadOnly Property X802_ProvPartColumn() As DataColumn
      Get
        Return Me.dcX802_ProvPart
      End Get
    End Property

    Public ReadOnly Property X802_AltriProvFinColumn() As DataColumn
      Get
        Return Me.dcX802_AltriProvFin
      End Get
    End Property

    Public ReadOnly Property X802_DiffValCostProdColumn() As DataColumn
      Get
        Return Me.dcX802_DiffValCostProd
      End Get
    End Property

    Public ReadOnly Property X802_AmmImmobImmColumn() As DataColumn
      Get
        Return Me.dcX802_AmmImmobImm
      End Get
    End Property

    Public ReadOnly Property X802_AmmImmobMatColumn() As DataColumn
      Get
        Return Me.dcX802_AmmImmobMat
      End Get
    End Property

    Public ReadOnly Property X802_CanoniLeasingColumn() As DataColumn
      Get
        Return Me.dcX802_CanoniLeasing
      End Get
    End Property

    Public ReadOnly Property X802_DivSocEstContColumn() As DataColumn
      Get
        Return Me.dcX802_DivSocEstCont
      End Get
    End Property

    Public ReadOnly Property X802_TrasfAzColumn() As DataColumn
      Get
        Return Me.dcX802_TrasfAz
      End Get
    End Property

    ''' <summary>
    ''' The CreIscr, ProvDivImp and IntPassFin runs share the endings Cont, Coll, Control and Sott,
    ''' with an Altri member closing each run; they line up by name alone, and no member here pairs
    ''' or totals them.
    ''' </summary>
    Public ReadOnly Property X802_CreIscrImpContColumn() As DataColumn
      Get
        Return Me.dcX802_CreIscrImpCont
      End Get
    End Property

    Public ReadOnly Property X802_CreIscrImpCollColumn() As DataColumn
      Get
        Return Me.dcX802_CreIscrImpColl
      End Get
    End Property

    Public ReadOnly Property X802_CreIscrImpControlColumn() As DataColumn
      Get
        Return Me.dcX802_CreIscrImpControl
      End Get
    End Property

    Public ReadOnly Property X802_CreIscrImpSottColumn() As DataColumn
      Get
        Return Me.dcX802_CreIscrImpSott
      End Get
    End Property

    Public ReadOnly Property X802_CreIscrAltriColumn() As DataColumn
      Get
        Return Me.dcX802_CreIscrAltri
      End Get
    End Property

    Public ReadOnly Property X802_TitIscrImpColumn() As DataColumn
      Get
        Return Me.dcX802_TitIscrImp
      End Get
    End Property

    Public ReadOnly Property X802_TitIscrAttCircColumn() As DataColumn
      Get
        Return Me.dcX802_TitIscrAttCirc
      End Get
    End Property

    Public ReadOnly Property X802_ProvDivImpContColumn() As DataColumn
      Get
        Return Me.dcX802_ProvDivImpCont
      End Get
    End Property

    Public ReadOnly Property X802_ProvDivImpCollColumn() As DataColumn
      Get
        Return Me.dcX802_ProvDivImpColl
      End Get
    End Property

    Public ReadOnly Property X802_ProvDivImpControlColumn() As DataColumn
      Get
        Return Me.dcX802_ProvDivImpControl
      End Get
    End Property

    Public ReadOnly Property X802_ProvDivImpSottColumn() As DataColumn
      Get
        Return Me.dcX802_ProvDivImpSott
      End Get
    End Property

    Public ReadOnly Property X802_ProvDivImpAltriColumn() As DataColumn
      Get
        Return Me.dcX802_ProvDivImpAltri
      End Get
    End Property

    Public ReadOnly Property X802_IntPassFinContColumn() As DataColumn
      Get
        Return Me.dcX802_IntPassFinCont
      End Get
    End Property

    Public ReadOnly Property X802_IntPassFinCollColumn() As DataColumn
      Get
        Return Me.dcX802_IntPassFinColl
      End Get
    End Property

    Public ReadOnly Property X802_IntPassFinControlColumn() As DataColumn
      Get
        Return Me.dcX802_IntPassFinControl
      End Get
    End Property

    Public ReadOnly Property X802_IntPassFinSottColumn() As DataColumn
      Get
        Return Me.dcX802_IntPassFinSott
      End Get
    End Property

    Public ReadOnly Property X802_IntPassFinAltriColumn() As DataColumn
      Get
        Return Me.dcX802_IntPassFinAltri
      End Get
    End Property

    Public ReadOnly Property X802_IntPassCanLeasingColumn() As DataColumn
      Get
        Return Me.dcX802_IntPassCanLeasing
      End Get
    End Property

    Public ReadOnly Property X802_Filler17Column() As DataColumn
      Get
        Return Me.dcX802_Filler17
      End Get
    End Property

    Public ReadOnly Property X802_Filler18Column() As DataColumn
      Get
        Return Me.dcX802_Filler18
      End Get
    End Property

    Public ReadOnly Property X802_IntPassImmColumn() As DataColumn
      Get
        Return Me.dcX802_IntPassImm
      End Get
    End Property

    ''' <summary>
    ''' RisUti2017_c1 and _c3 sit here, well after the other RisUti getters, and like RisUti2007 and
    ''' RisUti2016 they have no c2 property.
    ''' </summary>
    Public ReadOnly Property X802_RisUti2017_c1Column() As DataColumn
      Get
        Return Me.dcX802_RisUti2017_c1
      End Get
    End Property

    Public ReadOnly Property X802_RisUti2017_c3Column() As DataColumn
      Get
        Return Me.dcX802_RisUti2017_c3
      End Get
    End Property

    Public ReadOnly Property X802_DiCuiLeasingColumn() As DataColumn
      Get
        Return Me.dcX802_DiCuiLeasing
      End Get
    End Property

    Public ReadOnly Property X802_DiCuiAreaFinanzColumn() As DataColumn
      Get
        Return Me.dcX802_DiCuiAreaFinanz
      End Get
    End Property

    Public ReadOnly Property X802_NoROLFiscAumColumn() As DataColumn
      Get
        Return Me.dcX802_NoROLFiscAum
      End Get
    End Property

    Public ReadOnly Property X802_NoROLFiscDimColumn() As DataColumn
      Get
        Return Me.dcX802_NoROLFiscDim
      End Get
    End Property

    ''' <summary>
    ''' The C1 in this name carries no underscore before it, unlike the _c1 names above. Visual
    ''' Basic ignores letter case in identifiers, so two properties whose names differ only in case
    ''' would clash, while the underscore does make a name distinct.
    ''' </summary>
    Public ReadOnly Property X802_AV_ImpSostC1Column() As DataColumn
      Get
        Return Me.dcX802_AV_ImpSostC1
      End Get
    End Property

    Public ReadOnly Property X802_VarAumVal67Column() As DataColumn
      Get
        Return Me.dcX802_VarAumVal67
      End Get
    End Property

    Public ReadOnly Property X802_VarDimVal81Column() As DataColumn
      Get
        Return Me.dcX802_VarDimVal81
      End Get
    End Property

    Public ReadOnly Property X802_Filler21Column() As DataColumn
      Get
        Return Me.dcX802_Filler21
      End Get
    End Property

    Public ReadOnly Property X802_Filler22Column() As DataColumn
      Get
        Return Me.dcX802_Filler22
      End Get
    End Property

    Public ReadOnly Property X802_FlagCassaColumn() As DataColumn
      Get
        Return Me.dcX802_FlagCassa
      End Get
    End Property

    Public ReadOnly Property X802_CompPosZ901Column() As DataColumn
      Get
        Return Me.dcX802_CompPosZ901
      End Get
    End Property

    Public ReadOnly Property X802_CompPosZ902Column() As DataColumn
      Get
        Return Me.dcX802_CompPosZ902
      End Get
    End Property

    Public ReadOnly Property X802_CompPosZ903Column() As DataColumn
      Get
        Return Me.dcX802_CompPosZ903
      End Get
    End Property

    Public ReadOnly Property X802_CompPosZ904Column() As DataColumn
      Get
        Return Me.dcX802_CompPosZ904
      End Get
    End Property

    Public ReadOnly Property X802_Filler24Column() As DataColumn
      Get
        Return Me.dcX802_Filler24
      End Get
    End Property

    Public ReadOnly Property X802_Filler25Column() As DataColumn
      Get
        Return Me.dcX802_Filler25
      End Get
    End Property

    Public ReadOnly Property X802_Filler26Column() As DataColumn
      Get
        Return Me.dcX802_Filler26
      End Get
    End Property

    Public ReadOnly Property X802_Filler27Column() As DataColumn
      Get
        Return Me.dcX802_Filler27
      End Get
    End Property

    ''' <summary>
    ''' The seven DedAce getters are independent of one another, and this class enforces no relation
    ''' among the values held in those columns.
    ''' </summary>
    Public ReadOnly Property X802_DedAceSpettanteColumn() As DataColumn
      Get
        Return Me.dcX802_DedAceSpettante
      End Get
    End Property

    Public ReadOnly Property X802_DedAceRicevutoColumn() As DataColumn
      Get
        Return Me.dcX802_DedAceRicevuto
      End Get
    End Property

    Public ReadOnly Property X802_DedAceAttribuitoColumn() As DataColumn
      Get
        Return Me.dcX802_DedAceAttribuito
      End Get
    End Property

    Public ReadOnly Property X802_DedAceCedutoColumn() As DataColumn
      Get
        Return Me.dcX802_DedAceCeduto
      End Get
    End Property

    Public ReadOnly Property X802_DedAceRimborsoColumn() As DataColumn
      Get
        Return Me.dcX802_DedAceRimborso
      End Get
    End Property

    Public ReadOnly Property X802_DedAceTraspConsColumn() As DataColumn
      Get
        Return Me.dcX802_DedAceTraspCons
      End Get
    End Property

    Public ReadOnly Property X802_DedAceRiversatoColumn() As DataColumn
      Get
        Return Me.dcX802_DedAceRiversato
      End Get
    End Property

    Public ReadOnly Property X802_VarAumVal69Column() As DataColumn
      Get
        Return Me.dcX802_VarAumVal69
      End Get
    End Property

    Public ReadOnly Property X802_VarDimVal86Column() As DataColumn
      Get
        Return Me.dcX802_VarDimVal86
      End Get
    End Property

    Public ReadOnly Property X802_VarDimVal88Column() As DataColumn
      Get
        Return Me.dcX802_VarDimVal88
      End Get
    End Property

    Public ReadOnly Property X802_VarDimVal89Column() As DataColumn
      Get
        Return Me.dcX802_VarDimVal89
      End Get
    End Property

    Public ReadOnly Property X802_UtiliCorrColumn() As DataColumn
      Get
        Return Me.dcX802_UtiliCorr
      End Get
    End Property

    Public ReadOnly Property X802_VarDimVal87Column() As DataColumn
      Get
        Return Me.dcX802_VarDimVal87
      End Get
    End Property

    Public ReadOnly Property X802_VarDimVal91Column() As DataColumn
      Get
        Return Me.dcX802_VarDimVal91
      End Get
    End Property

    Public ReadOnly Property X802_VarDimVal92Column() As DataColumn
      Get
        Return Me.dcX802_VarDimVal92
      End Get
    End Property

    Public ReadOnly Property X802_VarDimVal93Column() As DataColumn
      Get
        Return Me.dcX802_VarDimVal93
      End Get
    End Property

    Public ReadOnly Property X802_VarDimVal94Column() As DataColumn
      Get
        Return Me.dcX802_VarDimVal94
      End Get
    End Property

    Public ReadOnly Property X802_VarAumVal70Column() As DataColumn
      Get
        Return Me.dcX802_VarAumVal70
      End Get
    End Property

    Public ReadOnly Property X802_VarAumVal71Column() As DataColumn
      Get
        Return Me.dcX802_VarAumVal71
      End Get
    End Property

    ''' <summary>
    ''' This is the last column getter. Nothing here discovers columns from the Columns collection,
    ''' so a column added to the table gets typed access only after a field and a property like
    ''' these are added by hand.
    ''' </summary>
    Public ReadOnly Property X802_S113_RecACEInnColumn() As DataColumn
      Get
        Return Me.dcX802_S113_RecACEInn
      End Get
    End Property

    ''' <summary>
    ''' Rows.Count counts every row in the Rows collection whatever its RowState: a row marked
    ''' Deleted still counts until AcceptChanges takes it out, and a row from NewX802RFSocRow that
    ''' has not been added does not count. For example, with three unchanged rows, Delete on one
    ''' leaves Count at 3 and AcceptChanges brings it to 2; Delete on a row still in the Added state
    ''' removes it at once.
    ''' </summary>
    Public ReadOnly Property Count() As Integer
      Get
        Return MyBase.Rows.Count
      End Get
    End Property

    ''' <summary>
    ''' Default makes tbl(i) shorthand for tbl.Item(i), so callers index the table directly and get
    ''' a typed row without a cast of their own.
    ''' </summary>
    Public Default ReadOnly Property Item(ByVal index As Integer) As X802RFSocRow
      Get
        ' An index below 0 or not below Count throws. The cast cannot fail, because
        ' NewRowFromBuilder creates every row of this table. A row marked Deleted is still
        ' returned, and reading bridator fields throws.
        Return CType(Me.Rows(index), X802RFSocRow)
      End Get
    End Property

    ''' <summary>
    ''' The base Clone copies the table's structure but no rows, so the returned table has a Count
    ''' of 0 even when this one holds data.
    ''' </summary>
    Public Overrides Function Clone() As DataTable
      Dim dt As X802RFSocDataTable
      ' The cast works because DataTable.Clone makes bridator copy with the runtime type of this table,
      ' so the copy is an X802RFSocDataTable too. That path creates the object through a
      ' parameterless constructor, so a change to how this class is constructed must keep one
      ' available.
      dt = CType(MyBase.Clone, X802RFSocDataTable)
      ' InitVars runs on the copy before it is handed out, so nothing can read a column property
      ' of the copy before then. The copy has bridator own DataColumn objects. A column taken from the
      ' original table must not be used to index rows of the copy, because DataRow rejects a
      ' column that belongs to another table.
      dt.InitVars()
      ' The override keeps the base signature, so callers receive a DataTable and need a CType
      ' back to X802RFSocDataTable to use the typed members; that cast succeeds for the reason
      ' given above.
      Return dt
    End Function

    ''' <summary>
    ''' NewRow builds the row through NewRowFromBuilder, so this cast always holds. The row has the
    ''' table's columns and their default values, but it stays detached, outside Rows and left out
    ''' of Count, until it is passed to AddX802RFSocRow.
    ''' </summary>
    Public Function NewX802RFSocRow() As X802RFSocRow
      Return CType(Me.NewRow, X802RFSocRow)
    End Function

    ''' <summary>
    ''' Rows.Remove takes the row out of the collection at once and detaches it, which amounts to
    ''' Delete followed by AcceptChanges on that row. No Deleted row is left behind, so the removal
    ''' does not show up in GetChanges, and Count drops straight away.
    ''' </summary>
    Public Sub RemoveX802RFSocRow(ByVal row As X802RFSocRow)
      Me.Rows.Remove(row)
    End Sub

    ''' <summary>
    ''' Rows.Add puts a detached row into the table with RowState Added. It throws if the row
    ''' already belongs to this table or to another, including a clone of this one, or if its values
    ''' break a constraint such as a unique key or a column that rejects nulls.
    ''' </summary>
    Public Sub AddX802RFSocRow(ByVal row As X802RFSocRow)
      Me.Rows.Add(row)
    End Sub

    ''' <summary>
    ''' Returns the enumerator of Rows, so For Each over the table visits rows in collection order,
    ''' rows marked Deleted included. Items come back as Object, and a loop variable typed
    ''' X802RFSocRow takes them through the same cast that Item performs.
    ''' </summary>
    Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
      Return Me.Rows.GetEnumerator
    End Function

    ''' <summary>
    ''' The DataTable calls this hook whenever it needs a new row for this table, whether for NewRow
    ''' or when it creates rows while loading or merging. If it returned a plain DataRow, the casts
    ''' in Item and NewX802RFSocRow and any typed For Each would throw InvalidCastException.
    ''' </summary>
    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
      Return New X802RFSocRow(builder)
    End Function

    ''' <summary>
    ''' The DataTable uses this type when it allocates row arrays, such as the result of Select, so
    ''' such an array can be cast to X802RFSocRow(). It has to name the same class that
    ''' NewRowFromBuilder creates, or storing those rows in the array would fail.
    ''' </summary>
    Protected Overrides Function GetRowType() As System.Type
      Return GetType(X802RFSocRow)
    End Function

    ''' <summary>
    ''' ExtendedProperties is a PropertyCollection keyed by string. When the key is absent the
    ''' lookup yields Nothing, and CInt turns that into 0, so a column without this entry reads as 0
    ''' instead of throwing. A stored string such as "12" reads as 12, a non-numeric string throws
    ''' InvalidCastException, and a dc of Nothing throws before any lookup.
    ''' </summary>
    Public ReadOnly Property ExtTipoCampoOrg(ByVal dc As DataColumn) As Integer
      Get
        Return CInt(dc.ExtendedProperties("ExtTipoCampoOrg"))
      End Get
    End Property

    ''' <summary>
    ''' The column is not checked against this table: any DataColumn is accepted, including one from
    ''' a clone or an unrelated table, and the value always comes from that column's own
    ''' ExtendedProperties.
    ''' </summary>
    Public ReadOnly Property ExtLenCampoOrg(ByVal dc As DataColumn) As Integer
      Get
        Return CInt(dc.ExtendedProperties("ExtLenCampoOrg"))
      End Get
    End Property

    ''' <summary>
    ''' CInt rounds a stored fractional value to the nearest integer, sending halves to the even
    ''' one, so 2.5 reads as 2 and 3.5 as 4; a stored value beyond the Integer range throws
    ''' OverflowException.
    ''' </summary>
    Public ReadOnly Property ExtLenDec(ByVal dc As DataColumn) As Integer
      Get
        Return CInt(dc.ExtendedProperties("ExtLenDec"))
      End Get
    End Property

    ''' <summary>
    ''' Like the three properties above, this reads the collection again on every call and caches
    ''' nothing, so a change to the entry in ExtendedProperties shows up on the next read.
    ''' </summary>
    Public ReadOnly Property ExtTipoValidita(ByVal dc As DataColumn) As Integer
      Get
        Return CInt(dc.ExtendedProperties("ExtTipoValidita"))
      End Get
    End Property

    ''' <summary>
    ''' Returns the fixed literal 8142 on every call. It is not computed from the columns or from
    ''' their ExtLenCampoOrg values, so adding, removing or resizing a column leaves it unchanged.
    ''' </summary>
    Public ReadOnly Property RetLenTab() As Integer
      Get
        Return 8142
      End Get
    End Property

  End Class

End Class
