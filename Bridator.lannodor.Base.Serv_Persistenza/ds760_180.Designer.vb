Option Strict Off
Option Explicit On

Imports System
Imports System.Data


Partial Public Class ds760_180
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


    Partial Public Class _760_180DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property

        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return Me.dcChiavePadre
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                Return Me.dcChiaveMov
            End Get
        End Property

        Public ReadOnly Property Z1_CodFisColumn() As DataColumn
            Get
                Return Me.dcZ1_CodFis
            End Get
        End Property

        Public ReadOnly Property Z1_EveEccColumn() As DataColumn
            Get
                Return Me.dcZ1_EveEcc
            End Get
        End Property

        Public ReadOnly Property Z2_CausaleColumn() As DataColumn
            Get
                Return Me.dcZ2_Causale
            End Get
        End Property

        Public ReadOnly Property Z2_SommeColumn() As DataColumn
            Get
                Return Me.dcZ2_Somme
            End Get
        End Property

        Public ReadOnly Property Z2_AliColumn() As DataColumn
            Get
                Return Me.dcZ2_Ali
            End Get
        End Property

        Public ReadOnly Property Z2_RitenColumn() As DataColumn
            Get
                Return Me.dcZ2_Riten
            End Get
        End Property

        Public ReadOnly Property Z3_CausaleColumn() As DataColumn
            Get
                Return Me.dcZ3_Causale
            End Get
        End Property

        Public ReadOnly Property Z3_SommeColumn() As DataColumn
            Get
                Return Me.dcZ3_Somme
            End Get
        End Property

        Public ReadOnly Property Z3_AliColumn() As DataColumn
            Get
                Return Me.dcZ3_Ali
            End Get
        End Property

        Public ReadOnly Property Z3_RitenColumn() As DataColumn
            Get
                Return Me.dcZ3_Riten
            End Get
        End Property

        Public ReadOnly Property Z4_CausaleColumn() As DataColumn
            Get
                Return Me.dcZ4_Causale
            End Get
        End Property

        Public ReadOnly Property Z4_SommeColumn() As DataColumn
            Get
                Return Me.dcZ4_Somme
            End Get
        End Property

        Public ReadOnly Property Z4_AliColumn() As DataColumn
            Get
                Return Me.dcZ4_Ali
            End Get
        End Property

        Public ReadOnly Property Z4_RitenColumn() As DataColumn
            Get
                Return Me.dcZ4_Riten
            End Get
        End Property

        Public ReadOnly Property Z5_CausaleColumn() As DataColumn
            Get
                Return Me.dcZ5_Causale
            End Get
        End Property

        Public ReadOnly Property Z5_SommeColumn() As DataColumn
            Get
                Return Me.dcZ5_Somme
            End Get
        End Property

        Public ReadOnly Property Z5_AliColumn() As DataColumn
            Get
                Return Me.dcZ5_Ali
            End Get
        End Property

        Public ReadOnly Property Z5_RitenColumn() As DataColumn
            Get
                Return Me.dcZ5_Riten
            End Get
        End Property

        Public ReadOnly Property Z6_CausaleColumn() As DataColumn
            Get
                Return Me.dcZ6_Causale
            End Get
        End Property

        Public ReadOnly Property Z6_SommeColumn() As DataColumn
            Get
                Return Me.dcZ6_Somme
            End Get
        End Property

        Public ReadOnly Property Z6_AliColumn() As DataColumn
            Get
                Return Me.dcZ6_Ali
            End Get
        End Property

        Public ReadOnly Property Z6_RitenColumn() As DataColumn
            Get
                Return Me.dcZ6_Riten
            End Get
        End Property

        Public ReadOnly Property Z7_SommeColumn() As DataColumn
            Get
                Return Me.dcZ7_Somme
            End Get
        End Property

        Public ReadOnly Property Z7_RitenColumn() As DataColumn
            Get
                Return Me.dcZ7_Riten
            End Get
        End Property

        Public ReadOnly Property Z7_SommeAostaColumn() As DataColumn
            Get
                Return Me.dcZ7_SommeAosta
            End Get
        End Property

        Public ReadOnly Property Z7_RitenAostaColumn() As DataColumn
            Get
                Return Me.dcZ7_RitenAosta
            End Get
        End Property

        Public ReadOnly Property Z8_TotAccColumn() As DataColumn
            Get
                Return Me.dcZ8_TotAcc
            End Get
        End Property

        Public ReadOnly Property Z8_ImpCreColumn() As DataColumn
            Get
                Return Me.dcZ8_ImpCre
            End Get
        End Property

        Public ReadOnly Property Z8_VersColumn() As DataColumn
            Get
                Return Me.dcZ8_Vers
            End Get
        End Property

        Public ReadOnly Property Z8_TotAcc_AostaColumn() As DataColumn
            Get
                Return Me.dcZ8_TotAcc_Aosta
            End Get
        End Property

        Public ReadOnly Property Z8_ImpCre_AostaColumn() As DataColumn
            Get
                Return Me.dcZ8_ImpCre_Aosta
            End Get
        End Property

        Public ReadOnly Property Z8_Vers_AostaColumn() As DataColumn
            Get
                Return Me.dcZ8_Vers_Aosta
            End Get
        End Property

        Public ReadOnly Property Z9_CausaleColumn() As DataColumn
            Get
                Return Me.dcZ9_Causale
            End Get
        End Property

        Public ReadOnly Property Z9_SommeColumn() As DataColumn
            Get
                Return Me.dcZ9_Somme
            End Get
        End Property

        Public ReadOnly Property Z9_AliColumn() As DataColumn
            Get
                Return Me.dcZ9_Ali
            End Get
        End Property

        Public ReadOnly Property Z9_RitenColumn() As DataColumn
            Get
                Return Me.dcZ9_Riten
            End Get
        End Property

        Public ReadOnly Property Z10_CausaleColumn() As DataColumn
            Get
                Return Me.dcZ10_Causale
            End Get
        End Property

        Public ReadOnly Property Z10_SommeColumn() As DataColumn
            Get
                Return Me.dcZ10_Somme
            End Get
        End Property

        Public ReadOnly Property Z10_AliColumn() As DataColumn
            Get
                Return Me.dcZ10_Ali
            End Get
        End Property

        Public ReadOnly Property Z10_RitenColumn() As DataColumn
            Get
                Return Me.dcZ10_Riten
            End Get
        End Property

        Public ReadOnly Property Z11_CausaleColumn() As DataColumn
            Get
                Return Me.dcZ11_Causale
            End Get
        End Property

        Public ReadOnly Property Z11_SommeColumn() As DataColumn
            Get
                Return Me.dcZ11_Somme
            End Get
        End Property

        Public ReadOnly Property Z11_AliColumn() As DataColumn
            Get
                Return Me.dcZ11_Ali
            End Get
        End Property

        Public ReadOnly Property Z11_RitenColumn() As DataColumn
            Get
                Return Me.dcZ11_Riten
            End Get
        End Property

        Public ReadOnly Property Z12_CausaleColumn() As DataColumn
            Get
                Return Me.dcZ12_Causale
            End Get
        End Property

        Public ReadOnly Property Z12_SommeColumn() As DataColumn
            Get
                Return Me.dcZ12_Somme
            End Get
        End Property

        Public ReadOnly Property Z12_AliColumn() As DataColumn
            Get
                Return Me.dcZ12_Ali
            End Get
        End Property

        Public ReadOnly Property Z12_RitenColumn() As DataColumn
            Get
                Return Me.dcZ12_Riten
            End Get
        End Property

        Public ReadOnly Property Z13_CausaleColumn() As DataColumn
            Get
                Return Me.dcZ13_Causale
            End Get
        End Property

        Public ReadOnly Property Z13_SommeColumn() As DataColumn
            Get
                Return Me.dcZ13_Somme
            End Get
        End Property

        Public ReadOnly Property Z13_AliColumn() As DataColumn
            Get
                Return Me.dcZ13_Ali
            End Get
        End Property

        Public ReadOnly Property Z13_RitenColumn() As DataColumn
            Get
                Return Me.dcZ13_Riten
            End Get
        End Property

        Public ReadOnly Property Z14_CausaleColumn() As DataColumn
            Get
                Return Me.dcZ14_Causale
            End Get
        End Property

        Public ReadOnly Property Z14_SommeColumn() As DataColumn
            Get
                Return Me.dcZ14_Somme
            End Get
        End Property

        Public ReadOnly Property Z14_AliColumn() As DataColumn
            Get
                Return Me.dcZ14_Ali
            End Get
        End Property

        Public ReadOnly Property Z14_RitenColumn() As DataColumn
            Get
                Return Me.dcZ14_Riten
            End Get
        End Property

        Public ReadOnly Property Z15_SommeColumn() As DataColumn
            Get
                Return Me.dcZ15_Somme
            End Get
        End Property

        Public ReadOnly Property Z15_AliColumn() As DataColumn
            Get
                Return Me.dcZ15_Ali
            End Get
        End Property

        Public ReadOnly Property Z15_RitenColumn() As DataColumn
            Get
                Return Me.dcZ15_Riten
            End Get
        End Property

        Public ReadOnly Property Z16_SommeColumn() As DataColumn
            Get
                Return Me.dcZ16_Somme
            End Get
        End Property

        Public ReadOnly Property Z16_AliColumn() As DataColumn
            Get
                Return Me.dcZ16_Ali
            End Get
        End Property

        Public ReadOnly Property Z16_RitenColumn() As DataColumn
            Get
                Return Me.dcZ16_Riten
            End Get
        End Property

        Public ReadOnly Property Z17_SommeColumn() As DataColumn
            Get
                Return Me.dcZ17_Somme
            End Get
        End Property

        Public ReadOnly Property Z17_AliColumn() As DataColumn
            Get
                Return Me.dcZ17_Ali
            End Get
        End Property

        Public ReadOnly Property Z17_RitenColumn() As DataColumn
            Get
                Return Me.dcZ17_Riten
            End Get
        End Property

        Public ReadOnly Property Z18_SommeColumn() As DataColumn
            Get
                Return Me.dcZ18_Somme
            End Get
        End Property

        Public ReadOnly Property Z18_AliColumn() As DataColumn
            Get
                Return Me.dcZ18_Ali
            End Get
        End Property

        Public ReadOnly Property Z18_RitenColumn() As DataColumn
            Get
                Return Me.dcZ18_Riten
            End Get
        End Property

        Public ReadOnly Property Z19_SommeColumn() As DataColumn
            Get
                Return Me.dcZ19_Somme
            End Get
        End Property

        Public ReadOnly Property Z19_AliColumn() As DataColumn
            Get
                Return Me.dcZ19_Ali
            End Get
        End Property

        Public ReadOnly Property Z19_RitenColumn() As DataColumn
            Get
                Return Me.dcZ19_Riten
            End Get
        End Property

        Public ReadOnly Property Z20_SommeColumn() As DataColumn
            Get
                Return Me.dcZ20_Somme
            End Get
        End Property

        Public ReadOnly Property Z20_AliColumn() As DataColumn
            Get
                Return Me.dcZ20_Ali
            End Get
        End Property

        Public ReadOnly Property Z20_RitenColumn() As DataColumn
            Get
                Return Me.dcZ20_Riten
            End Get
        End Property

        Public ReadOnly Property Z21_SommeColumn() As DataColumn
            Get
                Return Me.dcZ21_Somme
            End Get
        End Property

        Public ReadOnly Property Z21_AliquotaColumn() As DataColumn
            Get
                Return Me.dcZ21_Aliquota
            End Get
        End Property

        Public ReadOnly Property Z21_RitenColumn() As DataColumn
            Get
                Return Me.dcZ21_Riten
            End Get
        End Property

        Public ReadOnly Property Z22_SommeColumn() As DataColumn
            Get
                Return Me.dcZ22_Somme
            End Get
        End Property

        Public ReadOnly Property Z22_AliquotaColumn() As DataColumn
            Get
                Return Me.dcZ22_Aliquota
            End Get
        End Property

        Public ReadOnly Property Z22_RitenColumn() As DataColumn
            Get
                Return Me.dcZ22_Riten
            End Get
        End Property

        Public ReadOnly Property Z23_SommeColumn() As DataColumn
            Get
                Return Me.dcZ23_Somme
            End Get
        End Property

        Public ReadOnly Property Z23_AliColumn() As DataColumn
            Get
                Return Me.dcZ23_Ali
            End Get
        End Property

        Public ReadOnly Property Z23_RitenColumn() As DataColumn
            Get
                Return Me.dcZ23_Riten
            End Get
        End Property

        Public ReadOnly Property Z24_SommeColumn() As DataColumn
            Get
                Return Me.dcZ24_Somme
            End Get
        End Property

        Public ReadOnly Property Z24_AliColumn() As DataColumn
            Get
                Return Me.dcZ24_Ali
            End Get
        End Property

        Public ReadOnly Property Z24_RitenColumn() As DataColumn
            Get
                Return Me.dcZ24_Riten
            End Get
        End Property

        Public ReadOnly Property Z25_SommeColumn() As DataColumn
            Get
                Return Me.dcZ25_Somme
            End Get
        End Property

        Public ReadOnly Property Z25_AliColumn() As DataColumn
            Get
                Return Me.dcZ25_Ali
            End Get
        End Property

        Public ReadOnly Property Z25_RitenColumn() As DataColumn
            Get
                Return Me.dcZ25_Riten
            End Get
        End Property

        Public ReadOnly Property Z26_SommeColumn() As DataColumn
            Get
                Return Me.dcZ26_Somme
            End Get
        End Property

        Public ReadOnly Property Z26_AliColumn() As DataColumn
            Get
                Return Me.dcZ26_Ali
            End Get
        End Property

        Public ReadOnly Property Z26_RitenColumn() As DataColumn
            Get
                Return Me.dcZ26_Riten
            End Get
        End Property

        Public ReadOnly Property Z29_PeriodoColumn() As DataColumn
            Get
                Return Me.dcZ29_Periodo
            End Get
        End Property

        Public ReadOnly Property Z29_RitenuteColumn() As DataColumn
            Get
                Return Me.dcZ29_Ritenute
            End Get
        End Property

        Public ReadOnly Property Z29_RestituzioniColumn() As DataColumn
            Get
                Return Me.dcZ29_Restituzioni
            End Get
        End Property

        Public ReadOnly Property Z29_CreImpColumn() As DataColumn
            Get
                Return Me.dcZ29_CreImp
            End Get
        End Property

        Public ReadOnly Property Z29_ImpVersColumn() As DataColumn
            Get
                Return Me.dcZ29_ImpVers
            End Get
        End Property

        Public ReadOnly Property Z29_InteressiColumn() As DataColumn
            Get
                Return Me.dcZ29_Interessi
            End Get
        End Property

        Public ReadOnly Property Z29_RavvedimentoColumn() As DataColumn
            Get
                Return Me.dcZ29_Ravvedimento
            End Get
        End Property

        Public ReadOnly Property Z29_NoteColumn() As DataColumn
            Get
                Return Me.dcZ29_Note
            End Get
        End Property

        Public ReadOnly Property Z29_CodTribColumn() As DataColumn
            Get
                Return Me.dcZ29_CodTrib
            End Get
        End Property

        Public ReadOnly Property Z29_DataVersColumn() As DataColumn
            Get
                Return Me.dcZ29_DataVers
            End Get
        End Property

        Public ReadOnly Property Z30_PeriodoColumn() As DataColumn
            Get
                Return Me.dcZ30_Periodo
            End Get
        End Property

        Public ReadOnly Property Z30_RitenuteColumn() As DataColumn
            Get
                Return Me.dcZ30_Ritenute
            End Get
        End Property

        Public ReadOnly Property Z30_RestituzioniColumn() As DataColumn
            Get
                Return Me.dcZ30_Restituzioni
            End Get
        End Property

        Public ReadOnly Property Z30_CreImpColumn() As DataColumn
            Get
                Return Me.dcZ30_CreImp
            End Get
        End Property

        Public ReadOnly Property Z30_ImpVersColumn() As DataColumn
            Get
                Return Me.dcZ30_ImpVers
            End Get
        End Property

        Public ReadOnly Property Z30_InteressiColumn() As DataColumn
            Get
                Return Me.dcZ30_Interessi
            End Get
        End Property

        Public ReadOnly Property Z30_RavvedimentoColumn() As DataColumn
            Get
                Return Me.dcZ30_Ravvedimento
            End Get
        End Property

        Public ReadOnly Property Z30_NoteColumn() As DataColumn
            Get
                Return Me.dcZ30_Note
            End Get
        End Property

        Public ReadOnly Property Z30_CodTribColumn() As DataColumn
            Get
                Return Me.dcZ30_CodTrib
            End Get
        End Property

        Public ReadOnly Property Z30_DataVersColumn() As DataColumn
            Get
                Return Me.dcZ30_DataVers
            End Get
        End Property

        Public ReadOnly Property Z31_PeriodoColumn() As DataColumn
            Get
                Return Me.dcZ31_Periodo
            End Get
        End Property

        Public ReadOnly Property Z31_RitenuteColumn() As DataColumn
            Get
                Return Me.dcZ31_Ritenute
            End Get
        End Property

        Public ReadOnly Property Z31_RestituzioniColumn() As DataColumn
            Get
                Return Me.dcZ31_Restituzioni
            End Get
        End Property

        Public ReadOnly Property Z31_CreImpColumn() As DataColumn
            Get
                Return Me.dcZ31_CreImp
            End Get
        End Property

        Public ReadOnly Property Z31_ImpVersColumn() As DataColumn
            Get
                Return Me.dcZ31_ImpVers
            End Get
        End Property

        Public ReadOnly Property Z31_InteressiColumn() As DataColumn
            Get
                Return Me.dcZ31_Interessi
            End Get
        End Property

        Public ReadOnly Property Z31_RavvedimentoColumn() As DataColumn
            Get
                Return Me.dcZ31_Ravvedimento
            End Get
        End Property

        Public ReadOnly Property Z31_NoteColumn() As DataColumn
            Get
                Return Me.dcZ31_Note
            End Get
        End Property

        Public ReadOnly Property Z31_CodTribColumn() As DataColumn
            Get
                Return Me.dcZ31_CodTrib
            End Get
        End Property

        Public ReadOnly Property Z31_DataVersColumn() As DataColumn
            Get
                Return Me.dcZ31_DataVers
            End Get
        End Property

        Public ReadOnly Property Z32_PeriodoColumn() As DataColumn
            Get
                Return Me.dcZ32_Periodo
            End Get
        End Property

        Public ReadOnly Property Z32_RitenuteColumn() As DataColumn
            Get
                Return Me.dcZ32_Ritenute
            End Get
        End Property

        Public ReadOnly Property Z32_RestituzioniColumn() As DataColumn
            Get
                Return Me.dcZ32_Restituzioni
            End Get
        End Property

        Public ReadOnly Property Z32_CreImpColumn() As DataColumn
            Get
                Return Me.dcZ32_CreImp
            End Get
        End Property

        Public ReadOnly Property Z32_ImpVersColumn() As DataColumn
            Get
                Return Me.dcZ32_ImpVers
            End Get
        End Property

        Public ReadOnly Property Z32_InteressiColumn() As DataColumn
            Get
                Return Me.dcZ32_Interessi
            End Get
        End Property

        Public ReadOnly Property Z32_RavvedimentoColumn() As DataColumn
            Get
                Return Me.dcZ32_Ravvedimento
            End Get
        End Property

        Public ReadOnly Property Z32_NoteColumn() As DataColumn
            Get
                Return Me.dcZ32_Note
            End Get
        End Property

        Public ReadOnly Property Z32_CodTribColumn() As DataColumn
            Get
                Return Me.dcZ32_CodTrib
            End Get
        End Property

        Public ReadOnly Property Z32_DataVersColumn() As DataColumn
            Get
                Return Me.dcZ32_DataVers
            End Get
        End Property

        Public ReadOnly Property Z33_PeriodoColumn() As DataColumn
            Get
                Return Me.dcZ33_Periodo
            End Get
        End Property

        Public ReadOnly Property Z33_RitenuteColumn() As DataColumn
            Get
                Return Me.dcZ33_Ritenute
            End Get
        End Property

        Public ReadOnly Property Z33_RestituzioniColumn() As DataColumn
            Get
                Return Me.dcZ33_Restituzioni
            End Get
        End Property

        Public ReadOnly Property Z33_CreImpColumn() As DataColumn
            Get
                Return Me.dcZ33_CreImp
            End Get
        End Property

        Public ReadOnly Property Z33_ImpVersColumn() As DataColumn
            Get
                Return Me.dcZ33_ImpVers
            End Get
        End Property

        Public ReadOnly Property Z33_InteressiColumn() As DataColumn
            Get
                Return Me.dcZ33_Interessi
            End Get
        End Property

        Public ReadOnly Property Z33_RavvedimentoColumn() As DataColumn
            Get
                Return Me.dcZ33_Ravvedimento
            End Get
        End Property

        Public ReadOnly Property Z33_NoteColumn() As DataColumn
            Get
                Return Me.dcZ33_Note
            End Get
        End Property

        Public ReadOnly Property Z33_CodTribColumn() As DataColumn
            Get
                Return Me.dcZ33_CodTrib
            End Get
        End Property

        Public ReadOnly Property Z33_DataVersColumn() As DataColumn
            Get
                Return Me.dcZ33_DataVers
            End Get
        End Property

        Public ReadOnly Property Z34_PeriodoColumn() As DataColumn
            Get
                Return Me.dcZ34_Periodo
            End Get
        End Property

        Public ReadOnly Property Z34_PlusvalColumn() As DataColumn
            Get
                Return Me.dcZ34_Plusval
            End Get
        End Property

        Public ReadOnly Property Z34_ImpSostColumn() As DataColumn
            Get
                Return Me.dcZ34_ImpSost
            End Get
        End Property

        Public ReadOnly Property Z34_CreImpColumn() As DataColumn
            Get
                Return Me.dcZ34_CreImp
            End Get
        End Property

        Public ReadOnly Property Z34_ImpVersColumn() As DataColumn
            Get
                Return Me.dcZ34_ImpVers
            End Get
        End Property

        Public ReadOnly Property Z34_InteressiColumn() As DataColumn
            Get
                Return Me.dcZ34_Interessi
            End Get
        End Property

        Public ReadOnly Property Z34_RavvedimentoColumn() As DataColumn
            Get
                Return Me.dcZ34_Ravvedimento
            End Get
        End Property

        Public ReadOnly Property Z34_NoteColumn() As DataColumn
            Get
                Return Me.dcZ34_Note
            End Get
        End Property

        Public ReadOnly Property Z34_CodTribColumn() As DataColumn
            Get
                Return Me.dcZ34_CodTrib
            End Get
        End Property

        Public ReadOnly Property Z34_DataVersColumn() As DataColumn
            Get
                Return Me.dcZ34_DataVers
            End Get
        End Property

        Public ReadOnly Property Z35_PeriodoColumn() As DataColumn
            Get
                Return Me.dcZ35_Periodo
            End Get
        End Property

        Public ReadOnly Property Z35_PlusvalColumn() As DataColumn
            Get
                Return Me.dcZ35_Plusval
            End Get
        End Property

        Public ReadOnly Property Z35_ImpSostColumn() As DataColumn
            Get
                Return Me.dcZ35_ImpSost
            End Get
        End Property

        Public ReadOnly Property Z35_CreImpColumn() As DataColumn
            Get
                Return Me.dcZ35_CreImp
            End Get
        End Property

        Public ReadOnly Property Z35_ImpVersColumn() As DataColumn
            Get
                Return Me.dcZ35_ImpVers
            End Get
        End Property

        Public ReadOnly Property Z35_InteressiColumn() As DataColumn
            Get
                Return Me.dcZ35_Interessi
            End Get
        End Property

        Public ReadOnly Property Z35_RavvedimentoColumn() As DataColumn
            Get
                Return Me.dcZ35_Ravvedimento
            End Get
        End Property

        Public ReadOnly Property Z35_NoteColumn() As DataColumn
            Get
                Return Me.dcZ35_Note
            End Get
        End Property

        Public ReadOnly Property Z35_CodTribColumn() As DataColumn
            Get
                Return Me.dcZ35_CodTrib
            End Get
        End Property

        Public ReadOnly Property Z35_DataVersColumn() As DataColumn
            Get
                Return Me.dcZ35_DataVers
            End Get
        End Property

        Public ReadOnly Property Z36_PeriodoColumn() As DataColumn
            Get
                Return Me.dcZ36_Periodo
            End Get
        End Property

        Public ReadOnly Property Z36_PlusvalColumn() As DataColumn
            Get
                Return Me.dcZ36_Plusval
            End Get
        End Property

        Public ReadOnly Property Z36_ImpSostColumn() As DataColumn
            Get
                Return Me.dcZ36_ImpSost
            End Get
        End Property

        Public ReadOnly Property Z36_CreImpColumn() As DataColumn
            Get
                Return Me.dcZ36_CreImp
            End Get
        End Property

        Public ReadOnly Property Z36_ImpVersColumn() As DataColumn
            Get
                Return Me.dcZ36_ImpVers
            End Get
        End Property

        Public ReadOnly Property Z36_InteressiColumn() As DataColumn
            Get
                Return Me.dcZ36_Interessi
            End Get
        End Property

        Public ReadOnly Property Z36_RavvedimentoColumn() As DataColumn
            Get
                Return Me.dcZ36_Ravvedimento
            End Get
        End Property

        Public ReadOnly Property Z36_NoteColumn() As DataColumn
            Get
                Return Me.dcZ36_Note
            End Get
        End Property

        Public ReadOnly Property Z36_CodTribColumn() As DataColumn
            Get
                Return Me.dcZ36_CodTrib
            End Get
        End Property

        Public ReadOnly Property Z36_DataVersColumn() As DataColumn
            Get
                Return Me.dcZ36_DataVers
            End Get
        End Property

        Public ReadOnly Property Z37_PeriodoColumn() As DataColumn
            Get
                Return Me.dcZ37_Periodo
            End Get
        End Property

        Public ReadOnly Property Z37_PlusvalColumn() As DataColumn
            Get
                Return Me.dcZ37_Plusval
            End Get
        End Property

        Public ReadOnly Property Z37_ImpSostColumn() As DataColumn
            Get
                Return Me.dcZ37_ImpSost
            End Get
        End Property

        Public ReadOnly Property Z37_CreImpColumn() As DataColumn
            Get
                Return Me.dcZ37_CreImp
            End Get
        End Property

        Public ReadOnly Property Z37_ImpVersColumn() As DataColumn
            Get
                Return Me.dcZ37_ImpVers
            End Get
        End Property

        Public ReadOnly Property Z37_InteressiColumn() As DataColumn
            Get
                Return Me.dcZ37_Interessi
            End Get
        End Property

        Public ReadOnly Property Z37_RavvedimentoColumn() As DataColumn
            Get
                Return Me.dcZ37_Ravvedimento
            End Get
        End Property

        Public ReadOnly Property Z37_NoteColumn() As DataColumn
            Get
                Return Me.dcZ37_Note
            End Get
        End Property

        Public ReadOnly Property Z37_CodTribColumn() As DataColumn
            Get
                Return Me.dcZ37_CodTrib
            End Get
        End Property

        Public ReadOnly Property Z37_DataVersColumn() As DataColumn
            Get
                Return Me.dcZ37_DataVers
            End Get
        End Property

        Public ReadOnly Property Z38_PeriodoColumn() As DataColumn
            Get
                Return Me.dcZ38_Periodo
            End Get
        End Property

        Public ReadOnly Property Z38_PlusvalColumn() As DataColumn
            Get
                Return Me.dcZ38_Plusval
            End Get
        End Property

        Public ReadOnly Property Z38_ImpSostColumn() As DataColumn
            Get
                Return Me.dcZ38_ImpSost
            End Get
        End Property

        Public ReadOnly Property Z38_CreImpColumn() As DataColumn
            Get
                Return Me.dcZ38_CreImp
            End Get
        End Property

        Public ReadOnly Property Z38_ImpVersColumn() As DataColumn
            Get
                Return Me.dcZ38_ImpVers
            End Get
        End Property

        Public ReadOnly Property Z38_InteressiColumn() As DataColumn
            Get
                Return Me.dcZ38_Interessi
            End Get
        End Property

        Public ReadOnly Property Z38_RavvedimentoColumn() As DataColumn
            Get
                Return Me.dcZ38_Ravvedimento
            End Get
        End Property

        Public ReadOnly Property Z38_NoteColumn() As DataColumn
            Get
                Return Me.dcZ38_Note
            End Get
        End Property

        Public ReadOnly Property Z38_CodTribColumn() As DataColumn
            Get
                Return Me.dcZ38_CodTrib
            End Get
        End Property

        Public ReadOnly Property Z38_DataVersColumn() As DataColumn
            Get
                Return Me.dcZ38_DataVers
            End Get
        End Property

        Public ReadOnly Property Z39_PeriodoColumn() As DataColumn
            Get
                Return Me.dcZ39_Periodo
            End Get
        End Property

        Public ReadOnly Property Z39_PlusvalColumn() As DataColumn
            Get
                Return Me.dcZ39_Plusval
            End Get
        End Property

        Public ReadOnly Property Z39_ImpSostColumn() As DataColumn
            Get
                Return Me.dcZ39_ImpSost
            End Get
        End Property

        Public ReadOnly Property Z39_CreImpColumn() As DataColumn
            Get
                Return Me.dcZ39_CreImp
            End Get
        End Property

        Public ReadOnly Property Z39_ImpVersColumn() As DataColumn
            Get
                Return Me.dcZ39_ImpVers
            End Get
        End Property

        Public ReadOnly Property Z39_InteressiColumn() As DataColumn
            Get
                Return Me.dcZ39_Interessi
            End Get
        End Property

        Public ReadOnly Property Z39_RavvedimentoColumn() As DataColumn
            Get
                Return Me.dcZ39_Ravvedimento
            End Get
        End Property

        Public ReadOnly Property Z39_NoteColumn() As DataColumn
            Get
                Return Me.dcZ39_Note
            End Get
        End Property

        Public ReadOnly Property Z39_CodTribColumn() As DataColumn
            Get
                Return Me.dcZ39_CodTrib
            End Get
        End Property

        Public ReadOnly Property Z39_DataVersColumn() As DataColumn
            Get
                Return Me.dcZ39_DataVers
            End Get
        End Property

        Public ReadOnly Property Z42Column() As DataColumn
            Get
                Return Me.dcZ42
            End Get
        End Property

        Public ReadOnly Property Z43c1Column() As DataColumn
            Get
                Return Me.dcZ43c1
            End Get
        End Property

        Public ReadOnly Property Z43c2Column() As DataColumn
            Get
                Return Me.dcZ43c2
            End Get
        End Property

        Public ReadOnly Property Z43c3Column() As DataColumn
            Get
                Return Me.dcZ43c3
            End Get
        End Property

        Public ReadOnly Property Z43c4Column() As DataColumn
            Get
                Return Me.dcZ43c4
            End Get
        End Property

        Public ReadOnly Property Z43c5Column() As DataColumn
            Get
                Return Me.dcZ43c5
            End Get
        End Property

        Public ReadOnly Property Z43c6Column() As DataColumn
            Get
                Return Me.dcZ43c6
            End Get
        End Property

        Public ReadOnly Property Z43c7Column() As DataColumn
            Get
                Return Me.dcZ43c7
            End Get
        End Property

        Public ReadOnly Property Z43c8Column() As DataColumn
            Get
                Return Me.dcZ43c8
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_ProcessIdColumn() As DataColumn
            Get
                Return Me.dcSys_ProcessId
            End Get
        End Property

        Public ReadOnly Property Sys_UserNumberColumn() As DataColumn
            Get
                Return Me.dcSys_UserNumber
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_180Row
            Get
                Return CType(Me.Rows(index), _760_180Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            Dim cln As _760_180DataTable = CType(MyBase.Clone, _760_180DataTable)
            cln.InitVars()
            Return cln
        End Function

        Public Function New_760_180Row() As _760_180Row
            Return CType(Me.NewRow, _760_180Row)
        End Function

        Public Sub Remove_760_180Row(ByVal row As _760_180Row)
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_760_180Row(ByVal row As _760_180Row)
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_180Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_180Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_ProcessId As Integer, ByVal Sys_UserNumber As Integer) As _760_180Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_ProcessId, Sys_UserNumber}), _760_180Row)
        End Function
    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _760_180Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Private dt760_180 As _760_180DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt760_180 = CType(Me.Table, _760_180DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_180.FLAGColumn), Me.dt760_180.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_180.FLAGColumn), Value, Me.dt760_180.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadre() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_180.ChiavePadreColumn), Me.dt760_180.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_180.ChiavePadreColumn), Value, Me.dt760_180.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_180.ChiaveCustomColumn), Me.dt760_180.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_180.ChiaveCustomColumn), Value, Me.dt760_180.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
