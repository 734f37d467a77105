' Gives typed access to the 760_015 table of the ds760_015 dataset. The nested table class hands
' out each of its DataColumns through a read-only property. The nested row class reads and writes
' its fields by passing those columns, with their names, to the GetFieldString, GetFieldShort and
' SetField helpers it reaches through Me. Rows are made with New_760_015Row, which goes through
' NewRowFromBuilder so each row is a _760_015Row tied to its table, then placed with
' Add_760_015Row and looked up with FindByKey on ChiavePadre, ChiaveCustom and Sys_NumArc. The row
' constructor caches its table in dt760_015, so every row accessor depends on the table's dc
' fields being set, and Clone calls InitVars to restore them on a copy. Option Strict Off lets
' implicit narrowing and late-bound conversions compile, so a type mismatch in any of these
' members shows up only at run time.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_015
    Inherits DataSetBase

#Region " DataTable definitions: _760_015DataTable "

    Partial Public Class _760_015DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each ...Column property returns the DataColumn kept in bridator dc field. Callers can use
        ''' these instead of column name strings, so a renamed column is caught where the field
        ''' is set rather than at each use. The typed row properties also reach their columns
        ''' through these.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                ' A getter returns the field as it stands. If the field was never assigned, the
                ' result is Nothing, and a row property that then indexes the row with it fails at
                ' run time when it reads or writes the value, not at build time.
                Return dcFLAG
            End Get
        End Property
        ''' <summary>
        ''' DatVarColumn and OraVarColumn, like FLAGColumn and FlagEditColumn, back String row
        ''' properties that are read through GetFieldString, and none of these four is checked when
        ''' it is set.
        ''' </summary>
        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return dcDatVar
            End Get
        End Property
        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return dcOraVar
            End Get
        End Property
        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property
        ''' <summary>
        ''' ChiavePadreColumn and ChiaveCustomColumn hold two of the three values FindByKey hands to
        ''' Rows.Find. The order there is ChiavePadre, ChiaveCustom, Sys_NumArc.
        ''' </summary>
        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return dcChiavePadre
            End Get
        End Property
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property
        ''' <summary>
        ''' Calc_EColumn backs the only Short row property in this class, and its setter is the only
        ''' one that filters values before SetField.
        ''' </summary>
        Public ReadOnly Property Calc_EColumn() As DataColumn
            Get
                Return dcCalc_E
            End Get
        End Property
        Public ReadOnly Property CodifNewColumn() As DataColumn
            Get
                Return dcCodifNew
            End Get
        End Property
        Public ReadOnly Property DesAtNewColumn() As DataColumn
            Get
                Return dcDesAtNew
            End Get
        End Property
        ''' <summary>
        ''' From here on, every getter follows the same one-line pattern. A new column needs its dc
        ''' field, a getter here and, if rows should reach it by name, a typed property in the row
        ''' class that uses the same argument order as the others.
        ''' </summary>
        Public ReadOnly Property CodComColumn() As DataColumn
            Get
                Return dcCodCom
            End Get
        End Property
        Public ReadOnly Property ComAtColumn() As DataColumn
            Get
                Return dcComAt
            End Get
        End Property
        Public ReadOnly Property ProAtColumn() As DataColumn
            Get
                Return dcProAt
            End Get
        End Property
        Public ReadOnly Property IndAtColumn() As DataColumn
            Get
                Return dcIndAt
            End Get
        End Property
        Public ReadOnly Property CapAtColumn() As DataColumn
            Get
                Return dcCapAt
            End Get
        End Property
        Public ReadOnly Property CausaEsclStudiColumn() As DataColumn
            Get
                Return dcCausaEsclStudi
            End Get
        End Property
        Public ReadOnly Property AdegIvaColumn() As DataColumn
            Get
                Return dcAdegIva
            End Get
        End Property
        Public ReadOnly Property IvaStudiColumn() As DataColumn
            Get
                Return dcIvaStudi
            End Get
        End Property
        Public ReadOnly Property S83c1Column() As DataColumn
            Get
                Return dcS83c1
            End Get
        End Property
        ''' <summary>
        ''' E2 through E24 appear in numeric order. Some numbers carry extra columns with suffixes,
        ''' such as E5Perd, E5DiCui and E5 for the number 5. Each of these has a field of its own,
        ''' so each is a separate DataColumn and not another view of the same one.
        ''' </summary>
        Public ReadOnly Property E2Column() As DataColumn
            Get
                Return dcE2
            End Get
        End Property
        Public ReadOnly Property E3Column() As DataColumn
            Get
                Return dcE3
            End Get
        End Property
        Public ReadOnly Property E4Column() As DataColumn
            Get
                Return dcE4
            End Get
        End Property
        Public ReadOnly Property E5PerdColumn() As DataColumn
            Get
                Return dcE5Perd
            End Get
        End Property
        Public ReadOnly Property E5DiCuiColumn() As DataColumn
            Get
                Return dcE5DiCui
            End Get
        End Property
        Public ReadOnly Property E5Column() As DataColumn
            Get
                Return dcE5
            End Get
        End Property
        Public ReadOnly Property E6Column() As DataColumn
            Get
                Return dcE6
            End Get
        End Property
        Public ReadOnly Property E7QuoteColumn() As DataColumn
            Get
                Return dcE7Quote
            End Get
        End Property
        Public ReadOnly Property E7MaggColumn() As DataColumn
            Get
                Return dcE7Magg
            End Get
        End Property
        ''' <summary>
        ''' E7Magg_29 and E8Magg_29 sit beside E7Magg and E8Magg but return different fields. A
        ''' value written through one column is never seen through the other.
        ''' </summary>
        Public ReadOnly Property E7Magg_29Column() As DataColumn
            Get
                Return dcE7Magg_29
            End Get
        End Property
        Public ReadOnly Property E7c1Column() As DataColumn
            Get
                Return dcE7c1
            End Get
        End Property
        Public ReadOnly Property E7Column() As DataColumn
            Get
                Return dcE7
            End Get
        End Property
        Public ReadOnly Property E8OneriColumn() As DataColumn
            Get
                Return dcE8Oneri
            End Get
        End Property
        Public ReadOnly Property E8MaggColumn() As DataColumn
            Get
                Return dcE8Magg
            End Get
        End Property
        Public ReadOnly Property E8Magg_29Column() As DataColumn
            Get
                Return dcE8Magg_29
            End Get
        End Property
        Public ReadOnly Property E8c1Column() As DataColumn
            Get
                Return dcE8c1
            End Get
        End Property
        Public ReadOnly Property E8Column() As DataColumn
            Get
                Return dcE8
            End Get
        End Property
        Public ReadOnly Property E9Column() As DataColumn
            Get
                Return dcE9
            End Get
        End Property
        Public ReadOnly Property E10AltreSpeColumn() As DataColumn
            Get
                Return dcE10AltreSpe
            End Get
        End Property
        Public ReadOnly Property E10SpeManDedColumn() As DataColumn
            Get
                Return dcE10SpeManDed
            End Get
        End Property
        Public ReadOnly Property E10Column() As DataColumn
            Get
                Return dcE10
            End Get
        End Property
        Public ReadOnly Property E10DiCuiBeniColumn() As DataColumn
            Get
                Return dcE10DiCuiBeni
            End Get
        End Property
        Public ReadOnly Property E11CoCoCoColumn() As DataColumn
            Get
                Return dcE11CoCoCo
            End Get
        End Property
        Public ReadOnly Property E11Column() As DataColumn
            Get
                Return dcE11
            End Get
        End Property
        Public ReadOnly Property E12DiCuiColumn() As DataColumn
            Get
                Return dcE12DiCui
            End Get
        End Property
        Public ReadOnly Property E12Column() As DataColumn
            Get
                Return dcE12
            End Get
        End Property
        Public ReadOnly Property E13Column() As DataColumn
            Get
                Return dcE13
            End Get
        End Property
        Public ReadOnly Property E14Column() As DataColumn
            Get
                Return dcE14
            End Get
        End Property
        ''' <summary>
        ''' The number 15 has five columns: E15Altre, E15_75, E15SpeseNoAdd, E15SpeseAdd and E15.
        ''' Code that needs all of them must address each by its own getter.
        ''' </summary>
        Public ReadOnly Property E15AltreColumn() As DataColumn
            Get
                Return dcE15Altre
            End Get
        End Property
        Public ReadOnly Property E15_75Column() As DataColumn
            Get
                Return dcE15_75
            End Get
        End Property
        Public ReadOnly Property E15SpeseNoAddColumn() As DataColumn
            Get
                Return dcE15SpeseNoAdd
            End Get
        End Property
        Public ReadOnly Property E15SpeseAddColumn() As DataColumn
            Get
                Return dcE15SpeseAdd
            End Get
        End Property
        Public ReadOnly Property E15Column() As DataColumn
            Get
                Return dcE15
            End Get
        End Property
        Public ReadOnly Property E16ManColumn() As DataColumn
            Get
                Return dcE16Man
            End Get
        End Property
        Public ReadOnly Property E16Column() As DataColumn
            Get
                Return dcE16
            End Get
        End Property
        Public ReadOnly Property E16AltreColumn() As DataColumn
            Get
                Return dcE16Altre
            End Get
        End Property
        Public ReadOnly Property E16DedColumn() As DataColumn
            Get
                Return dcE16Ded
            End Get
        End Property
        Public ReadOnly Property E17SpeAlbManColumn() As DataColumn
            Get
                Return dcE17SpeAlbMan
            End Get
        End Property
        Public ReadOnly Property E17AltreSpeColumn() As DataColumn
            Get
                Return dcE17AltreSpe
            End Get
        End Property
        Public ReadOnly Property E17SpeAlbColumn() As DataColumn
            Get
                Return dcE17SpeAlb
            End Get
        End Property
        Public ReadOnly Property E17SpeFormColumn() As DataColumn
            Get
                Return dcE17SpeForm
            End Get
        End Property
        Public ReadOnly Property E17SpeServiziColumn() As DataColumn
            Get
                Return dcE17SpeServizi
            End Get
        End Property
        Public ReadOnly Property E17SpeServiziCalcColumn() As DataColumn
            Get
                Return dcE17SpeServiziCalc
            End Get
        End Property
        Public ReadOnly Property E17Column() As DataColumn
            Get
                Return dcE17
            End Get
        End Property
        Public ReadOnly Property E18Column() As DataColumn
            Get
                Return dcE18
            End Get
        End Property
        ''' <summary>
        ''' The eight E19 getters include two flag columns, E19FlagIrap and E19FlagIrapDip. The
        ''' order of these properties is only declaration order and does not decide where the
        ''' columns sit in the table, which depends on the order the columns were added.
        ''' </summary>
        Public ReadOnly Property E19AltroColumn() As DataColumn
            Get
                Return dcE19Altro
            End Get
        End Property
        Public ReadOnly Property E19CostiColumn() As DataColumn
            Get
                Return dcE19Costi
            End Get
        End Property
        Public ReadOnly Property E19FlagIrapColumn() As DataColumn
            Get
                Return dcE19FlagIrap
            End Get
        End Property
        Public ReadOnly Property E19IrapDedColumn() As DataColumn
            Get
                Return dcE19IrapDed
            End Get
        End Property
        Public ReadOnly Property E19FlagIrapDipColumn() As DataColumn
            Get
                Return dcE19FlagIrapDip
            End Get
        End Property
        Public ReadOnly Property E19IrapDipColumn() As DataColumn
            Get
                Return dcE19IrapDip
            End Get
        End Property
        Public ReadOnly Property E19IMUColumn() As DataColumn
            Get
                Return dcE19IMU
            End Get
        End Property
        Public ReadOnly Property E19Column() As DataColumn
            Get
                Return dcE19
            End Get
        End Property
        Public ReadOnly Property E20Column() As DataColumn
            Get
                Return dcE20
            End Get
        End Property
        Public ReadOnly Property E21Column() As DataColumn
            Get
                Return dcE21
            End Get
        End Property
        Public ReadOnly Property E22Column() As DataColumn
            Get
                Return dcE22
            End Get
        End Property
        Public ReadOnly Property E23Column() As DataColumn
            Get
                Return dcE23
            End Get
        End Property
        ''' <summary>
        ''' E23Trust and E24Trust pair with E23 and E24. Further down only E23Trust also has an
        ''' _Ires counterpart, E23Trust_IresColumn, next to E21_Ires, E22_Ires and E23_Ires.
        ''' </summary>
        Public ReadOnly Property E23TrustColumn() As DataColumn
            Get
                Return dcE23Trust
            End Get
        End Property
        Public ReadOnly Property E24Column() As DataColumn
            Get
                Return dcE24
            End Get
        End Property
        Public ReadOnly Property E24TrustColumn() As DataColumn
            Get
                Return dcE24Trust
            End Get
        End Property
        ''' <summary>
        ''' These column properties come in pairs for each numeric suffix, and the same suffixes
        ''' recur in the groups that follow. Callers address them by exact property name, so
        ''' adding or renaming one means changing both the property and bridator dc field.
        ''' </summary>
        Public ReadOnly Property C_GGPeriodo_17Column() As DataColumn
            Get
                Return dcC_GGPeriodo_17
            End Get
        End Property
        ''' <summary>
        ''' For each suffix from 17 to 22 there is one C_GGPeriodo and one C_GGAnnoSol getter,
        ''' twelve in all.
        ''' </summary>
        Public ReadOnly Property C_GGAnnoSol_17Column() As DataColumn
            Get
                Return dcC_GGAnnoSol_17
            End Get
        End Property
        Public ReadOnly Property C_GGPeriodo_18Column() As DataColumn
            Get
                Return dcC_GGPeriodo_18
            End Get
        End Property
        Public ReadOnly Property C_GGAnnoSol_18Column() As DataColumn
            Get
                Return dcC_GGAnnoSol_18
            End Get
        End Property
        Public ReadOnly Property C_GGPeriodo_19Column() As DataColumn
            Get
                Return dcC_GGPeriodo_19
            End Get
        End Property
        Public ReadOnly Property C_GGAnnoSol_19Column() As DataColumn
            Get
                Return dcC_GGAnnoSol_19
            End Get
        End Property
        Public ReadOnly Property C_GGPeriodo_20Column() As DataColumn
            Get
                Return dcC_GGPeriodo_20
            End Get
        End Property
        Public ReadOnly Property C_GGAnnoSol_20Column() As DataColumn
            Get
                Return dcC_GGAnnoSol_20
            End Get
        End Property
        Public ReadOnly Property C_GGPeriodo_21Column() As DataColumn
            Get
                Return dcC_GGPeriodo_21
            End Get
        End Property
        Public ReadOnly Property C_GGAnnoSol_21Column() As DataColumn
            Get
                Return dcC_GGAnnoSol_21
            End Get
        End Property
        Public ReadOnly Property C_GGPeriodo_22Column() As DataColumn
            Get
                Return dcC_GGPeriodo_22
            End Get
        End Property
        Public ReadOnly Property C_GGAnnoSol_22Column() As DataColumn
            Get
                Return dcC_GGAnnoSol_22
            End Get
        End Property
        ''' <summary>
        ''' C_Cos5, C_Spe5, C_Ded5 and C_Res5 form blocks of four for the same suffixes 17 to 22, 24
        ''' getters in all. Within each block the order is Cos5, Spe5, Ded5, Res5.
        ''' </summary>
        Public ReadOnly Property C_Cos5_17Column() As DataColumn
            Get
                Return dcC_Cos5_17
            End Get
        End Property
        Public ReadOnly Property C_Spe5_17Column() As DataColumn
            Get
                Return dcC_Spe5_17
            End Get
        End Property
        Public ReadOnly Property C_Ded5_17Column() As DataColumn
            Get
                Return dcC_Ded5_17
            End Get
        End Property
        Public ReadOnly Property C_Res5_17Column() As DataColumn
            Get
                Return dcC_Res5_17
            End Get
        End Property
        Public ReadOnly Property C_Cos5_18Column() As DataColumn
            Get
                Return dcC_Cos5_18
            End Get
        End Property
        Public ReadOnly Property C_Spe5_18Column() As DataColumn
            Get
                Return dcC_Spe5_18
            End Get
        End Property
        Public ReadOnly Property C_Ded5_18Column() As DataColumn
            Get
                Return dcC_Ded5_18
            End Get
        End Property
        Public ReadOnly Property C_Res5_18Column() As DataColumn
            Get
                Return dcC_Res5_18
            End Get
        End Property
        Public ReadOnly Property C_Cos5_19Column() As DataColumn
            Get
                Return dcC_Cos5_19
            End Get
        End Property
        Public ReadOnly Property C_Spe5_19Column() As DataColumn
            Get
                Return dcC_Spe5_19
            End Get
        End Property
        Public ReadOnly Property C_Ded5_19Column() As DataColumn
            Get
                Return dcC_Ded5_19
            End Get
        End Property
        Public ReadOnly Property C_Res5_19Column() As DataColumn
            Get
                Return dcC_Res5_19
            End Get
        End Property
        Public ReadOnly Property C_Cos5_20Column() As DataColumn
            Get
                Return dcC_Cos5_20
            End Get
        End Property
        Public ReadOnly Property C_Spe5_20Column() As DataColumn
            Get
                Return dcC_Spe5_20
            End Get
        End Property
        Public ReadOnly Property C_Ded5_20Column() As DataColumn
            Get
                Return dcC_Ded5_20
            End Get
        End Property
        Public ReadOnly Property C_Res5_20Column() As DataColumn
            Get
                Return dcC_Res5_20
            End Get
        End Property
        Public ReadOnly Property C_Cos5_21Column() As DataColumn
            Get
                Return dcC_Cos5_21
            End Get
        End Property
        Public ReadOnly Property C_Spe5_21Column() As DataColumn
            Get
                Return dcC_Spe5_21
            End Get
        End Property
        Public ReadOnly Property C_Ded5_21Column() As DataColumn
            Get
                Return dcC_Ded5_21
            End Get
        End Property
        Public ReadOnly Property C_Res5_21Column() As DataColumn
            Get
                Return dcC_Res5_21
            End Get
        End Property
        Public ReadOnly Property C_Cos5_22Column() As DataColumn
            Get
                Return dcC_Cos5_22
            End Get
        End Property
        Public ReadOnly Property C_Spe5_22Column() As DataColumn
            Get
                Return dcC_Spe5_22
            End Get
        End Property
        Public ReadOnly Property C_Ded5_22Column() As DataColumn
            Get
                Return dcC_Ded5_22
            End Get
        End Property
        Public ReadOnly Property C_Res5_22Column() As DataColumn
            Get
                Return dcC_Res5_22
            End Get
        End Property
        ''' <summary>
        ''' C_Plus runs over suffixes 22 to 27, six getters. C_Tot below covers the same six
        ''' suffixes, so C_Plus_n and C_Tot_n both exist for each n from 22 to 27.
        ''' </summary>
        Public ReadOnly Property C_Plus_22Column() As DataColumn
            Get
                Return dcC_Plus_22
            End Get
        End Property
        Public ReadOnly Property C_Plus_23Column() As DataColumn
            Get
                Return dcC_Plus_23
            End Get
        End Property
        Public ReadOnly Property C_Plus_24Column() As DataColumn
            Get
                Return dcC_Plus_24
            End Get
        End Property
        Public ReadOnly Property C_Plus_25Column() As DataColumn
            Get
                Return dcC_Plus_25
            End Get
        End Property
        Public ReadOnly Property C_Plus_26Column() As DataColumn
            Get
                Return dcC_Plus_26
            End Get
        End Property
        Public ReadOnly Property C_Plus_27Column() As DataColumn
            Get
                Return dcC_Plus_27
            End Get
        End Property
        ''' <summary>
        ''' Calc_C runs over 18 to 23, which is also the range of first numbers in the C_x_y getters
        ''' that follow.
        ''' </summary>
        Public ReadOnly Property Calc_C_18Column() As DataColumn
            Get
                Return dcCalc_C_18
            End Get
        End Property
        Public ReadOnly Property Calc_C_19Column() As DataColumn
            Get
                Return dcCalc_C_19
            End Get
        End Property
        Public ReadOnly Property Calc_C_20Column() As DataColumn
            Get
                Return dcCalc_C_20
            End Get
        End Property
        Public ReadOnly Property Calc_C_21Column() As DataColumn
            Get
                Return dcCalc_C_21
            End Get
        End Property
        Public ReadOnly Property Calc_C_22Column() As DataColumn
            Get
                Return dcCalc_C_22
            End Get
        End Property
        Public ReadOnly Property Calc_C_23Column() As DataColumn
            Get
                Return dcCalc_C_23
            End Get
        End Property
        ''' <summary>
        ''' In the C_x_y getters, x runs from 18 to 23 and y runs from the larger of 22 and x up to
        ''' x plus 4. For x = 18 that gives only C_18_22, for x = 21 it gives 22 through 25, and for
        ''' x = 23 it gives 23 through 27, 20 getters in all. Every y value lies in 22 to 27, the
        ''' same range as C_Plus and C_Tot.
        ''' </summary>
        Public ReadOnly Property C_18_22Column() As DataColumn
            Get
                Return dcC_18_22
            End Get
        End Property
        Public ReadOnly Property C_19_22Column() As DataColumn
            Get
                Return dcC_19_22
            End Get
        End Property
        Public ReadOnly Property C_19_23Column() As DataColumn
            Get
                Return dcC_19_23
            End Get
        End Property
        Public ReadOnly Property C_20_22Column() As DataColumn
            Get
                Return dcC_20_22
            End Get
        End Property
        Public ReadOnly Property C_20_23Column() As DataColumn
            Get
                Return dcC_20_23
            End Get
        End Property
        Public ReadOnly Property C_20_24Column() As DataColumn
            Get
                Return dcC_20_24
            End Get
        End Property
        Public ReadOnly Property C_21_22Column() As DataColumn
            Get
                Return dcC_21_22
            End Get
        End Property
        Public ReadOnly Property C_21_23Column() As DataColumn
            Get
                Return dcC_21_23
            End Get
        End Property
        Public ReadOnly Property C_21_24Column() As DataColumn
            Get
                Return dcC_21_24
            End Get
        End Property
        Public ReadOnly Property C_21_25Column() As DataColumn
            Get
                Return dcC_21_25
            End Get
        End Property
        Public ReadOnly Property C_22_22Column() As DataColumn
            Get
                Return dcC_22_22
            End Get
        End Property
        Public ReadOnly Property C_22_23Column() As DataColumn
            Get
                Return dcC_22_23
            End Get
        End Property
        Public ReadOnly Property C_22_24Column() As DataColumn
            Get
                Return dcC_22_24
            End Get
        End Property
        Public ReadOnly Property C_22_25Column() As DataColumn
            Get
                Return dcC_22_25
            End Get
        End Property
        Public ReadOnly Property C_22_26Column() As DataColumn
            Get
                Return dcC_22_26
            End Get
        End Property
        Public ReadOnly Property C_23_23Column() As DataColumn
            Get
                Return dcC_23_23
            End Get
        End Property
        Public ReadOnly Property C_23_24Column() As DataColumn
            Get
                Return dcC_23_24
            End Get
        End Property
        Public ReadOnly Property C_23_25Column() As DataColumn
            Get
                Return dcC_23_25
            End Get
        End Property
        Public ReadOnly Property C_23_26Column() As DataColumn
            Get
                Return dcC_23_26
            End Get
        End Property
        Public ReadOnly Property C_23_27Column() As DataColumn
            Get
                Return dcC_23_27
            End Get
        End Property
        Public ReadOnly Property C_Tot_22Column() As DataColumn
            Get
                Return dcC_Tot_22
            End Get
        End Property
        Public ReadOnly Property C_Tot_23Column() As DataColumn
            Get
                Return dcC_Tot_23
            End Get
        End Property
        Public ReadOnly Property C_Tot_24Column() As DataColumn
            Get
                Return dcC_Tot_24
            End Get
        End Property
        Public ReadOnly Property C_Tot_25Column() As DataColumn
            Get
                Return dcC_Tot_25
            End Get
        End Property
        Public ReadOnly Property C_Tot_26Column() As DataColumn
            Get
                Return dcC_Tot_26
            End Get
        End Property
        Public ReadOnly Property C_Tot_27Column() As DataColumn
            Get
                Return dcC_Tot_27
            End Get
        End Property
        ''' <summary>
        ''' C_Annota1 and C_Annota2 carry no numeric suffix, so each row holds exactly one of each,
        ''' unlike the suffix groups above.
        ''' </summary>
        Public ReadOnly Property C_Annota1Column() As DataColumn
            Get
                Return dcC_Annota1
            End Get
        End Property
        Public ReadOnly Property C_Annota2Column() As DataColumn
            Get
                Return dcC_Annota2
            End Get
        End Property
        Public ReadOnly Property S44Column() As DataColumn
            Get
                Return dcS44
            End Get
        End Property
        Public ReadOnly Property S45Column() As DataColumn
            Get
                Return dcS45
            End Get
        End Property
        Public ReadOnly Property S46Column() As DataColumn
            Get
                Return dcS46
            End Get
        End Property
        Public ReadOnly Property S47Column() As DataColumn
            Get
                Return dcS47
            End Get
        End Property
        ''' <summary>
        ''' E21Rip_Ires, RipE21 and E21_Ires are three distinct columns with three fields. Reading
        ''' one tells nothing about the others.
        ''' </summary>
        Public ReadOnly Property E21Rip_IresColumn() As DataColumn
            Get
                Return dcE21Rip_Ires
            End Get
        End Property
        Public ReadOnly Property MaggValColumn() As DataColumn
            Get
                Return dcMaggVal
            End Get
        End Property
        Public ReadOnly Property RipE21Column() As DataColumn
            Get
                Return dcRipE21
            End Get
        End Property
        Public ReadOnly Property E21_IresColumn() As DataColumn
            Get
                Return dcE21_Ires
            End Get
        End Property
        Public ReadOnly Property E22_IresColumn() As DataColumn
            Get
                Return dcE22_Ires
            End Get
        End Property
        Public ReadOnly Property E23_IresColumn() As DataColumn
            Get
                Return dcE23_Ires
            End Get
        End Property
        Public ReadOnly Property E23Trust_IresColumn() As DataColumn
            Get
                Return dcE23Trust_Ires
            End Get
        End Property
        Public ReadOnly Property ForzaDatiColumn() As DataColumn
            Get
                Return dcForzaDati
            End Get
        End Property
        Public ReadOnly Property QuadroChiusoColumn() As DataColumn
            Get
                Return dcQuadroChiuso
            End Get
        End Property
        Public ReadOnly Property CalcMaggValColumn() As DataColumn
            Get
                Return dcCalcMaggVal
            End Get
        End Property
        Public ReadOnly Property H_ValBeniStrColumn() As DataColumn
            Get
                Return dcH_ValBeniStr
            End Get
        End Property
        Public ReadOnly Property EsenteIvaColumn() As DataColumn
            Get
                Return dcEsenteIva
            End Get
        End Property
        Public ReadOnly Property VolAffColumn() As DataColumn
            Get
                Return dcVolAff
            End Get
        End Property
        Public ReadOnly Property AltreOpColumn() As DataColumn
            Get
                Return dcAltreOp
            End Get
        End Property
        Public ReadOnly Property G17_StudiBColumn() As DataColumn
            Get
                Return dcG17_StudiB
            End Get
        End Property
        Public ReadOnly Property IvaColumn() As DataColumn
            Get
                Return dcIva
            End Get
        End Property
        Public ReadOnly Property SplitPaymentColumn() As DataColumn
            Get
                Return dcSplitPayment
            End Get
        End Property
        Public ReadOnly Property IvaDiCuiAnniPrecColumn() As DataColumn
            Get
                Return dcIvaDiCuiAnniPrec
            End Get
        End Property
        Public ReadOnly Property IvaDiCuiAnnoCorrColumn() As DataColumn
            Get
                Return dcIvaDiCuiAnnoCorr
            End Get
        End Property
        Public ReadOnly Property G19_StudiCColumn() As DataColumn
            Get
                Return dcG19_StudiC
            End Get
        End Property
        Public ReadOnly Property AltraIvaColumn() As DataColumn
            Get
                Return dcAltraIva
            End Get
        End Property
        ''' <summary>
        ''' Sys_NumArc is the third key value FindByKey passes, after ChiavePadre and ChiaveCustom.
        ''' The order matters because Rows.Find matches the values position by position against the
        ''' table's PrimaryKey columns.
        ''' </summary>
        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property
        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return dcSys_NumDic
            End Get
        End Property

        ''' <summary>
        ''' Rows.Add attaches the row and checks constraints at once. It throws, and leaves the
        ''' table unchanged, for Nothing, for a row made by another table, for a row already in a
        ''' table, or for a row whose key values repeat an existing row under the table's primary
        ''' key.
        ''' </summary>
        Public Sub Add_760_015Row(ByVal row As _760_015Row)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As DataTable
            ' DataTable.Clone copies the schema and constraints but no rows. The CType holds only
            ' as long as the base Clone builds an instance of this same class. Otherwise it throws
            ' InvalidCastException before InitVars is reached.
            Dim dt As _760_015DataTable = CType(MyBase.Clone(), _760_015DataTable)
            ' InitVars runs on the copy before it is returned, so the copy's column properties
            ' are set up for bridator own columns. If this call were skipped, the copy's ...Column
            ' properties, and every typed row accessor that reads them, would not have their
            ' columns.
            dt.InitVars()
            Return dt
        End Function

        Public Sub Remove_760_015Row(ByVal row As _760_015Row)
            ' Rows.Remove takes the row out at once, as Delete followed by AcceptChanges would.
            ' The row leaves no Deleted state behind, so code that later collects changes for a
            ' database does not see it as a deletion. The row's own Delete is the call that keeps
            ' the removal as a pending change.
            Me.Rows.Remove(row)
        End Sub

        Public Function New_760_015Row() As _760_015Row
            ' NewRow creates the row through NewRowFromBuilder, which is why this cast to
            ' _760_015Row holds. The row starts detached, with column defaults, and appears in
            ' neither Rows nor Count until Add_760_015Row is called.
            Return CType(Me.NewRow, _760_015Row)
        End Function

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' The enumerator walks Rows directly, so it also yields rows marked Deleted but not
            ' yet accepted. Reading a field of such a row through the typed properties throws
            ' DeletedRowInaccessibleException. Items come out as Object, and under Option Strict
            ' Off a For Each with a _760_015Row variable casts each one implicitly.
            Return Me.Rows.GetEnumerator()
        End Function

        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_015Row
            Get
                ' index is a position in Rows, from 0 to Count - 1, and outside that range the
                ' indexer throws IndexOutOfRangeException. As this is the default property,
                ' table(0) returns the first row already typed. The position of a row shifts when
                ' an earlier row is removed.
                Return CType(Me.Rows(index), _760_015Row)
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in Rows, including those marked Deleted, so it can be larger
                ' than the number of rows a view or Select returns.
                Return Me.Rows.Count
            End Get
        End Property

        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _760_015Row
            ' Rows.Find needs a primary key on the table and throws MissingPrimaryKeyException
            ' without one. It returns Nothing when no row matches, and CType of Nothing stays
            ' Nothing, so callers must test the result. For example, FindByKey("A", "B", "1")
            ' looks for the row whose three key columns hold A, B and 1 in that order. Passing the
            ' values in another order finds a different row or none.
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _760_015Row)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' DataTable calls this whenever it creates a row, so each row in this table is a
            ' _760_015Row and its constructor, which caches the table, runs once per row.
            Return New _760_015Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            ' This must name the same type that NewRowFromBuilder creates. DataTable uses it
            ' when it builds arrays of bridator rows, for example the array returned by Select.
            Return GetType(_760_015Row)
        End Function

    End Class
#End Region

#Region " DataRow definitions: _760_015Row"

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _760_015Row
        Inherits DataRowBase

        ' Members

        Public Property FLAG() As String
            Get
                ' Me(column) yields the stored value, which is DBNull.Value when the field is
                ' empty, and GetFieldString receives that value with the column name. Any
                ' conversion or null handling happens there, not here. The DebuggerStepThrough on
                ' this class makes the debugger step over these accessors rather than into them.
                Return Me.GetFieldString(Me(dt760_015.FLAGColumn), dt760_015.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' SetField receives the value now stored, the new value and the column name, in
                ' that order. Each setter in this class uses the same argument order.
                Me.SetField(Me(dt760_015.FLAGColumn), Value, dt760_015.FLAGColumn.ColumnName)
            End Set
        End Property
        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(dt760_015.DatVarColumn), dt760_015.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_015.DatVarColumn), Value, dt760_015.DatVarColumn.ColumnName)
            End Set
        End Property
        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(dt760_015.OraVarColumn), dt760_015.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_015.OraVarColumn), Value, dt760_015.OraVarColumn.ColumnName)
            End Set
        End Property
        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(dt760_015.FlagEditColumn), dt760_015.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_015.FlagEditColumn), Value, dt760_015.FlagEditColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This property reads and writes one of the three columns that FindByKey uses.
        ''' Changing bridator value on a row that is already in the table changes which key finds
        ''' that row. If another row already has the same three values, the change can break the
        ''' primary key constraint.
        ''' </summary>
        Public Property ChiavePadre() As String
            Get
                Return Me.GetFieldString(Me(dt760_015.ChiavePadreColumn), dt760_015.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_015.ChiavePadreColumn), Value, dt760_015.ChiavePadreColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveCustom() As String
            Get
                ' ChiaveCustom is the second key value FindByKey passes. Changing it on a row
                ' already in the table carries the same key cautions as ChiavePadre.
                Return Me.GetFieldString(Me(dt760_015.ChiaveCustomColumn), dt760_015.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_015.ChiaveCustomColumn), Value, dt760_015.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        Public Property Calc_E() As Short
            Get
                ' Calc_E is read through GetFieldShort, so it comes back as a Short. The 0 or 1
                ' check lives only in the setter, so a value placed in the column by other routes,
                ' such as writing row(Calc_EColumn) directly, comes back unchecked.
                Return Me.GetFieldShort(Me(dt760_015.Calc_EColumn), dt760_015.Calc_EColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The test asks whether the value's text is a substring of "0|1", and for a Short
                ' only 0 and 1 pass. For example, 2 gives "2", which is not found, -1 gives "-1",
                ' also not found, and 10 gives "10", which "0|1" does not contain.
                If "0|1".Contains(Value.ToString) = False Then
                    ' MsgBox shows a modal dialog, so this setter blocks until someone
                    ' dismisses it. It is the only setter in this class that checks bridator value.
                    ' All the other row properties pass any value on to SetField.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_E della tabella 760_015", Value.ToString))
                    ' Exit Property leaves the stored value as it was and raises nothing. A caller
                    ' that sets 2 sees no exception and reads back the previous value.
                    Exit Property
                End If
                Me.SetField(Me(dt760_015.Calc_EColumn), Value, dt760_015.Calc_EColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' CodifNew and DesAtNew follow the plain String pattern, so whatever text is given goes to
        ''' SetField unchecked, including Nothing.
        ''' </summary>
        Public Property CodifNew() As String
            Get
                Return Me.GetFieldString(Me(dt760_015.CodifNewColumn), dt760_015.CodifNewColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_015.CodifNewColumn), Value, dt760_015.CodifNewColumn.ColumnName)
            End Set
        End Property
        Public Property DesAtNew() As String
            Get
                Return Me.GetFieldString(Me(dt760_015.DesAtNewColumn), dt760_015.DesAtNewColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_015.DesAtNewColumn), Value, dt760_015.DesAtNewColumn.ColumnName)
            End Set
        End Property


        Friend Sub New(ByVal rb As DataRowBuilder)
            ' MyBase.New has to run first, because building the DataRow from the builder is what
            ' gives Me.Table a value. Being Friend, this constructor keeps construction inside the
            ' assembly, so outside code gets rows only through New_760_015Row or other table calls
            ' that create rows.
            MyBase.New(rb)
            ' The table reference is cached once and cast here. Every typed property of this
            ' row reads bridator DataColumn through it. The builder has already attached the row to
            ' bridator table by this point, so Me.Table is available even though the row is still
            ' detached. If the row were built for any other table type, this cast would throw
            ' InvalidCastException.
            dt760_015 = CType(Me.Table, _760_015DataTable)
        End Sub
    End Class
#End Region

End Class
