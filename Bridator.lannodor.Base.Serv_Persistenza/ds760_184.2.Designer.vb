Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_184
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_184DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        Public ReadOnly Property FLAGColumn() As System.Data.DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property
        
        Public ReadOnly Property ChiavePadreColumn() As System.Data.DataColumn
            Get
                Return Me.dcChiavePadre
            End Get
        End Property
        
        Public ReadOnly Property ChiaveCustomColumn() As System.Data.DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property
        
        Public ReadOnly Property ChiaveMovColumn() As System.Data.DataColumn
            Get
                Return Me.dcChiaveMov
            End Get
        End Property
        
        Public ReadOnly Property Z1_CodFisColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ1_CodFis
            End Get
        End Property
        
        Public ReadOnly Property Z1_EveEccColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ1_EveEcc
            End Get
        End Property
        
        Public ReadOnly Property Z2_SommeColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ2_Somme
            End Get
        End Property
        
        Public ReadOnly Property Z2_AliColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ2_Ali
            End Get
        End Property
        
        Public ReadOnly Property Z2_RitenColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ2_Riten
            End Get
        End Property
        
        Public ReadOnly Property Z3_SommeColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ3_Somme
            End Get
        End Property
        
        Public ReadOnly Property Z3_AliColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ3_Ali
            End Get
        End Property
        
        Public ReadOnly Property Z3_RitenColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ3_Riten
            End Get
        End Property
        
        Public ReadOnly Property Z4_SommeColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ4_Somme
            End Get
        End Property
        
        Public ReadOnly Property Z4_AliColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ4_Ali
            End Get
        End Property
        
        Public ReadOnly Property Z4_RitenColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ4_Riten
            End Get
        End Property
        
        Public ReadOnly Property Z5_SommeColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ5_Somme
            End Get
        End Property
        
        Public ReadOnly Property Z5_AliColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ5_Ali
            End Get
        End Property
        
        Public ReadOnly Property Z5_RitenColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ5_Riten
            End Get
        End Property
        
        Public ReadOnly Property Z6_SommeColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ6_Somme
            End Get
        End Property
        
        Public ReadOnly Property Z6_AliColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ6_Ali
            End Get
        End Property
        
        Public ReadOnly Property Z6_RitenColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ6_Riten
            End Get
        End Property
        
        Public ReadOnly Property Z7_SommeColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ7_Somme
            End Get
        End Property
        
        Public ReadOnly Property Z7_AliColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ7_Ali
            End Get
        End Property
        
        Public ReadOnly Property Z7_RitenColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ7_Riten
            End Get
        End Property
        
        Public ReadOnly Property Z8_SommeColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ8_Somme
            End Get
        End Property
        
        Public ReadOnly Property Z8_AliColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ8_Ali
            End Get
        End Property
        
        Public ReadOnly Property Z8_RitenColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ8_Riten
            End Get
        End Property
        
        Public ReadOnly Property Z9_SommeColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ9_Somme
            End Get
        End Property
        
        Public ReadOnly Property Z9_AliColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ9_Ali
            End Get
        End Property
        
        Public ReadOnly Property Z9_RitenColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ9_Riten
            End Get
        End Property
        
        Public ReadOnly Property Z10_SommeColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ10_Somme
            End Get
        End Property
        
        Public ReadOnly Property Z10_AliColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ10_Ali
            End Get
        End Property
        
        Public ReadOnly Property Z10_RitenColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ10_Riten
            End Get
        End Property
        
        Public ReadOnly Property Z11_PeriodoColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ11_Periodo
            End Get
        End Property
        
        Public ReadOnly Property Z11_RitenuteColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ11_Ritenute
            End Get
        End Property
        
        Public ReadOnly Property Z11_CreImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ11_CreImp
            End Get
        End Property
        
        Public ReadOnly Property Z11_ImpVersColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ11_ImpVers
            End Get
        End Property
        
        Public ReadOnly Property Z11_InteressiColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ11_Interessi
            End Get
        End Property
        
        Public ReadOnly Property Z11_RavvedimentoColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ11_Ravvedimento
            End Get
        End Property
        
        Public ReadOnly Property Z11_NoteColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ11_Note
            End Get
        End Property
        
        Public ReadOnly Property Z11_CodTribColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ11_CodTrib
            End Get
        End Property
        
        Public ReadOnly Property Z11_DataVersColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ11_DataVers
            End Get
        End Property
        
        Public ReadOnly Property Z12_PeriodoColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ12_Periodo
            End Get
        End Property
        
        Public ReadOnly Property Z12_RitenuteColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ12_Ritenute
            End Get
        End Property
        
        Public ReadOnly Property Z12_CreImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ12_CreImp
            End Get
        End Property
        
        Public ReadOnly Property Z12_ImpVersColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ12_ImpVers
            End Get
        End Property
        
        Public ReadOnly Property Z12_InteressiColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ12_Interessi
            End Get
        End Property
        
        Public ReadOnly Property Z12_RavvedimentoColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ12_Ravvedimento
            End Get
        End Property
        
        Public ReadOnly Property Z12_NoteColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ12_Note
            End Get
        End Property
        
        Public ReadOnly Property Z12_CodTribColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ12_CodTrib
            End Get
        End Property
        
        Public ReadOnly Property Z12_DataVersColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ12_DataVers
            End Get
        End Property
        
        Public ReadOnly Property Z13_PeriodoColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ13_Periodo
            End Get
        End Property
        
        Public ReadOnly Property Z13_RitenuteColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ13_Ritenute
            End Get
        End Property
        
        Public ReadOnly Property Z13_CreImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ13_CreImp
            End Get
        End Property
        
        Public ReadOnly Property Z13_ImpVersColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ13_ImpVers
            End Get
        End Property
        
        Public ReadOnly Property Z13_InteressiColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ13_Interessi
            End Get
        End Property
        
        Public ReadOnly Property Z13_RavvedimentoColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ13_Ravvedimento
            End Get
        End Property
        
        Public ReadOnly Property Z13_NoteColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ13_Note
            End Get
        End Property
        
        Public ReadOnly Property Z13_CodTribColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ13_CodTrib
            End Get
        End Property
        
        Public ReadOnly Property Z13_DataVersColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ13_DataVers
            End Get
        End Property
        
        Public ReadOnly Property Z14_PeriodoColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ14_Periodo
            End Get
        End Property
        
        Public ReadOnly Property Z14_RitenuteColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ14_Ritenute
            End Get
        End Property
        
        Public ReadOnly Property Z14_CreImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ14_CreImp
            End Get
        End Property
        
        Public ReadOnly Property Z14_ImpVersColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ14_ImpVers
            End Get
        End Property
        
        Public ReadOnly Property Z14_InteressiColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ14_Interessi
            End Get
        End Property
        
        Public ReadOnly Property Z14_RavvedimentoColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ14_Ravvedimento
            End Get
        End Property
        
        Public ReadOnly Property Z14_NoteColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ14_Note
            End Get
        End Property
        
        Public ReadOnly Property Z14_CodTribColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ14_CodTrib
            End Get
        End Property
        
        Public ReadOnly Property Z14_DataVersColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ14_DataVers
            End Get
        End Property
        
        Public ReadOnly Property Z15_PeriodoColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ15_Periodo
            End Get
        End Property
        
        Public ReadOnly Property Z15_RitenuteColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ15_Ritenute
            End Get
        End Property
        
        Public ReadOnly Property Z15_CreImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ15_CreImp
            End Get
        End Property
        
        Public ReadOnly Property Z15_ImpVersColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ15_ImpVers
            End Get
        End Property
        
        Public ReadOnly Property Z15_InteressiColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ15_Interessi
            End Get
        End Property
        
        Public ReadOnly Property Z15_RavvedimentoColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ15_Ravvedimento
            End Get
        End Property
        
        Public ReadOnly Property Z15_NoteColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ15_Note
            End Get
        End Property
        
        Public ReadOnly Property Z15_CodTribColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ15_CodTrib
            End Get
        End Property
        
        Public ReadOnly Property Z15_DataVersColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ15_DataVers
            End Get
        End Property
        
        Public ReadOnly Property Z16_PeriodoColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ16_Periodo
            End Get
        End Property
        
        Public ReadOnly Property Z16_RitenuteColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ16_Ritenute
            End Get
        End Property
        
        Public ReadOnly Property Z16_CreImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ16_CreImp
            End Get
        End Property
        
        Public ReadOnly Property Z16_ImpVersColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ16_ImpVers
            End Get
        End Property
        
        Public ReadOnly Property Z16_InteressiColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ16_Interessi
            End Get
        End Property
        
        Public ReadOnly Property Z16_RavvedimentoColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ16_Ravvedimento
            End Get
        End Property
        
        Public ReadOnly Property Z16_NoteColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ16_Note
            End Get
        End Property
        
        Public ReadOnly Property Z16_CodTribColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ16_CodTrib
            End Get
        End Property
        
        Public ReadOnly Property Z16_DataVersColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ16_DataVers
            End Get
        End Property
        
        Public ReadOnly Property Z17_PeriodoColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ17_Periodo
            End Get
        End Property
        
        Public ReadOnly Property Z17_RitenuteColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ17_Ritenute
            End Get
        End Property
        
        Public ReadOnly Property Z17_CreImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ17_CreImp
            End Get
        End Property
        
        Public ReadOnly Property Z17_ImpVersColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ17_ImpVers
            End Get
        End Property
        
        Public ReadOnly Property Z17_InteressiColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ17_Interessi
            End Get
        End Property
        
        Public ReadOnly Property Z17_RavvedimentoColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ17_Ravvedimento
            End Get
        End Property
        
        Public ReadOnly Property Z17_NoteColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ17_Note
            End Get
        End Property
        
        Public ReadOnly Property Z17_CodTribColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ17_CodTrib
            End Get
        End Property
        
        Public ReadOnly Property Z17_DataVersColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ17_DataVers
            End Get
        End Property
        
        Public ReadOnly Property Z18_PeriodoColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ18_Periodo
            End Get
        End Property
        
        Public ReadOnly Property Z18_RitenuteColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ18_Ritenute
            End Get
        End Property
        
        Public ReadOnly Property Z18_CreImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ18_CreImp
            End Get
        End Property
        
        Public ReadOnly Property Z18_ImpVersColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ18_ImpVers
            End Get
        End Property
        
        Public ReadOnly Property Z18_InteressiColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ18_Interessi
            End Get
        End Property
        
        Public ReadOnly Property Z18_RavvedimentoColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ18_Ravvedimento
            End Get
        End Property
        
        Public ReadOnly Property Z18_NoteColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ18_Note
            End Get
        End Property
        
        Public ReadOnly Property Z18_CodTribColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ18_CodTrib
            End Get
        End Property
        
        Public ReadOnly Property Z18_DataVersColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ18_DataVers
            End Get
        End Property
        
        Public ReadOnly Property Z19_PeriodoColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ19_Periodo
            End Get
        End Property
        
        Public ReadOnly Property Z19_RitenuteColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ19_Ritenute
            End Get
        End Property
        
        Public ReadOnly Property Z19_CreImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ19_CreImp
            End Get
        End Property
        
        Public ReadOnly Property Z19_ImpVersColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ19_ImpVers
            End Get
        End Property
        
        Public ReadOnly Property Z19_InteressiColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ19_Interessi
            End Get
        End Property
        
        Public ReadOnly Property Z19_RavvedimentoColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ19_Ravvedimento
            End Get
        End Property
        
        Public ReadOnly Property Z19_NoteColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ19_Note
            End Get
        End Property
        
        Public ReadOnly Property Z19_CodTribColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ19_CodTrib
            End Get
        End Property
        
        Public ReadOnly Property Z19_DataVersColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ19_DataVers
            End Get
        End Property
        
        Public ReadOnly Property Z20_PeriodoColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ20_Periodo
            End Get
        End Property
        
        Public ReadOnly Property Z20_RitenuteColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ20_Ritenute
            End Get
        End Property
        
        Public ReadOnly Property Z20_CreImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ20_CreImp
            End Get
        End Property
        
        Public ReadOnly Property Z20_ImpVersColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ20_ImpVers
            End Get
        End Property
        
        Public ReadOnly Property Z20_InteressiColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ20_Interessi
            End Get
        End Property
        
        Public ReadOnly Property Z20_RavvedimentoColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ20_Ravvedimento
            End Get
        End Property
        
        Public ReadOnly Property Z20_NoteColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ20_Note
            End Get
        End Property
        
        Public ReadOnly Property Z20_CodTribColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ20_CodTrib
            End Get
        End Property
        
        Public ReadOnly Property Z20_DataVersColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ20_DataVers
            End Get
        End Property
        
        Public ReadOnly Property Z21_PeriodoColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ21_Periodo
            End Get
        End Property
        
        Public ReadOnly Property Z21_RitenuteColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ21_Ritenute
            End Get
        End Property
        
        Public ReadOnly Property Z21_CreImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ21_CreImp
            End Get
        End Property
        
        Public ReadOnly Property Z21_ImpVersColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ21_ImpVers
            End Get
        End Property
        
        Public ReadOnly Property Z21_InteressiColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ21_Interessi
            End Get
        End Property
        
        Public ReadOnly Property Z21_RavvedimentoColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ21_Ravvedimento
            End Get
        End Property
        
        Public ReadOnly Property Z21_NoteColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ21_Note
            End Get
        End Property
        
        Public ReadOnly Property Z21_CodTribColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ21_CodTrib
            End Get
        End Property
        
        Public ReadOnly Property Z21_DataVersColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ21_DataVers
            End Get
        End Property
        
        Public ReadOnly Property Z22_PeriodoColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ22_Periodo
            End Get
        End Property
        
        Public ReadOnly Property Z22_RitenuteColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ22_Ritenute
            End Get
        End Property
        
        Public ReadOnly Property Z22_CreImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ22_CreImp
            End Get
        End Property
        
        Public ReadOnly Property Z22_ImpVersColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ22_ImpVers
            End Get
        End Property
        
        Public ReadOnly Property Z22_InteressiColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ22_Interessi
            End Get
        End Property
        
        Public ReadOnly Property Z22_RavvedimentoColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ22_Ravvedimento
            End Get
        End Property
        
        Public ReadOnly Property Z22_NoteColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ22_Note
            End Get
        End Property
        
        Public ReadOnly Property Z22_CodTribColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ22_CodTrib
            End Get
        End Property
        
        Public ReadOnly Property Z22_DataVersColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ22_DataVers
            End Get
        End Property
        
        Public ReadOnly Property Z23_PeriodoColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ23_Periodo
            End Get
        End Property
        
        Public ReadOnly Property Z23_RitenuteColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ23_Ritenute
            End Get
        End Property
        
        Public ReadOnly Property Z23_CreImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ23_CreImp
            End Get
        End Property
        
        Public ReadOnly Property Z23_ImpVersColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ23_ImpVers
            End Get
        End Property
        
        Public ReadOnly Property Z23_InteressiColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ23_Interessi
            End Get
        End Property
        
        Public ReadOnly Property Z23_RavvedimentoColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ23_Ravvedimento
            End Get
        End Property
        
        Public ReadOnly Property Z23_NoteColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ23_Note
            End Get
        End Property
        
        Public ReadOnly Property Z23_CodTribColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ23_CodTrib
            End Get
        End Property
        
        Public ReadOnly Property Z23_DataVersColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ23_DataVers
            End Get
        End Property
        
        Public ReadOnly Property Z24_PeriodoColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ24_Periodo
            End Get
        End Property
        
        Public ReadOnly Property Z24_RitenuteColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ24_Ritenute
            End Get
        End Property
        
        Public ReadOnly Property Z24_CreImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ24_CreImp
            End Get
        End Property
        
        Public ReadOnly Property Z24_ImpVersColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ24_ImpVers
            End Get
        End Property
        
        Public ReadOnly Property Z24_InteressiColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ24_Interessi
            End Get
        End Property
        
        Public ReadOnly Property Z24_RavvedimentoColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ24_Ravvedimento
            End Get
        End Property
        
        Public ReadOnly Property Z24_NoteColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ24_Note
            End Get
        End Property
        
        Public ReadOnly Property Z24_CodTribColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ24_CodTrib
            End Get
        End Property
        
        Public ReadOnly Property Z24_DataVersColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ24_DataVers
            End Get
        End Property
        
        Public ReadOnly Property Z25_PeriodoColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ25_Periodo
            End Get
        End Property
        
        Public ReadOnly Property Z25_RitenuteColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ25_Ritenute
            End Get
        End Property
        
        Public ReadOnly Property Z25_CreImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ25_CreImp
            End Get
        End Property
        
        Public ReadOnly Property Z25_ImpVersColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ25_ImpVers
            End Get
        End Property
        
        Public ReadOnly Property Z25_InteressiColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ25_Interessi
            End Get
        End Property
        
        Public ReadOnly Property Z25_RavvedimentoColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ25_Ravvedimento
            End Get
        End Property
        
        Public ReadOnly Property Z25_NoteColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ25_Note
            End Get
        End Property
        
        Public ReadOnly Property Z25_CodTribColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ25_CodTrib
            End Get
        End Property
        
        Public ReadOnly Property Z25_DataVersColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ25_DataVers
            End Get
        End Property
        
        Public ReadOnly Property Z26_PeriodoColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ26_Periodo
            End Get
        End Property
        
        Public ReadOnly Property Z26_RitenuteColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ26_Ritenute
            End Get
        End Property
        
        Public ReadOnly Property Z26_CreImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ26_CreImp
            End Get
        End Property
        
        Public ReadOnly Property Z26_ImpVersColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ26_ImpVers
            End Get
        End Property
        
        Public ReadOnly Property Z26_InteressiColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ26_Interessi
            End Get
        End Property
        
        Public ReadOnly Property Z26_RavvedimentoColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ26_Ravvedimento
            End Get
        End Property
        
        Public ReadOnly Property Z26_NoteColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ26_Note
            End Get
        End Property
        
        Public ReadOnly Property Z26_CodTribColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ26_CodTrib
            End Get
        End Property
        
        Public ReadOnly Property Z26_DataVersColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ26_DataVers
            End Get
        End Property
        
        Public ReadOnly Property Z27_PeriodoColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ27_Periodo
            End Get
        End Property
        
        Public ReadOnly Property Z27_RitenuteColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ27_Ritenute
            End Get
        End Property
        
        Public ReadOnly Property Z27_CreImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ27_CreImp
            End Get
        End Property
        
        Public ReadOnly Property Z27_ImpVersColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ27_ImpVers
            End Get
        End Property
        
        Public ReadOnly Property Z27_InteressiColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ27_Interessi
            End Get
        End Property
        
        Public ReadOnly Property Z27_RavvedimentoColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ27_Ravvedimento
            End Get
        End Property
        
        Public ReadOnly Property Z27_NoteColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ27_Note
            End Get
        End Property
        
        Public ReadOnly Property Z27_CodTribColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ27_CodTrib
            End Get
        End Property
        
        Public ReadOnly Property Z27_DataVersColumn() As System.Data.DataColumn
            Get
                Return Me.dcZ27_DataVers
            End Get
        End Property
        
        Public ReadOnly Property Z30Column() As System.Data.DataColumn
            Get
                Return Me.dcZ30
            End Get
        End Property
        
        Public ReadOnly Property Z31c1Column() As System.Data.DataColumn
            Get
                Return Me.dcZ31c1
            End Get
        End Property
        
        Public ReadOnly Property Z31c2Column() As System.Data.DataColumn
            Get
                Return Me.dcZ31c2
            End Get
        End Property
        
        Public ReadOnly Property Z31c3Column() As System.Data.DataColumn
            Get
                Return Me.dcZ31c3
            End Get
        End Property
        
        Public ReadOnly Property Z31c4Column() As System.Data.DataColumn
            Get
                Return Me.dcZ31c4
            End Get
        End Property
        
        Public ReadOnly Property Z31c5Column() As System.Data.DataColumn
            Get
                Return Me.dcZ31c5
            End Get
        End Property
        
        Public ReadOnly Property Z31c6Column() As System.Data.DataColumn
            Get
                Return Me.dcZ31c6
            End Get
        End Property
        
        Public ReadOnly Property Sys_IdentityColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property
        
        Public ReadOnly Property Sys_ProcessIdColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_ProcessId
            End Get
        End Property
        
        Public ReadOnly Property Sys_UserNumberColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_UserNumber
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_184Row
            Get
                Return CType(Me.Rows(index),_760_184Row)
            End Get
        End Property
        
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As  _760_184DataTable = CType(MyBase.Clone,  _760_184DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Public Function New_760_184Row() As _760_184Row
            Return CType(Me.NewRow,_760_184Row)
        End Function
        
        Public Sub Remove_760_184Row(ByVal row As _760_184Row)
            Me.Rows.Remove(row)
        End Sub
        
        Public Sub Add_760_184Row(ByVal row As _760_184Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _760_184Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_184Row)
        End Function
        
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_ProcessId As Integer, ByVal Sys_UserNumber As Integer) As _760_184Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_ProcessId, Sys_UserNumber}),_760_184Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _760_184Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dt760_184 As _760_184DataTable
        
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dt760_184 = CType(Me.Table,_760_184DataTable)
        End Sub
        
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_184.FLAGColumn),Me.dt760_184.FLAGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_184.FLAGColumn),value,Me.dt760_184.FLAGColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadre() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_184.ChiavePadreColumn),Me.dt760_184.ChiavePadreColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_184.ChiavePadreColumn),value,Me.dt760_184.ChiavePadreColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_184.ChiaveCustomColumn),Me.dt760_184.ChiaveCustomColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_184.ChiaveCustomColumn),value,Me.dt760_184.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiaveMov() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_184.ChiaveMovColumn),Me.dt760_184.ChiaveMovColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_184.ChiaveMovColumn),value,Me.dt760_184.ChiaveMovColumn.ColumnName)
            End Set
        End Property
        
        Public Property Z1_CodFis() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_184.Z1_CodFisColumn),Me.dt760_184.Z1_CodFisColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_184.Z1_CodFisColumn),value,Me.dt760_184.Z1_CodFisColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
