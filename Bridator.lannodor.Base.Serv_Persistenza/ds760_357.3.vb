Option Strict Off
Option Explicit On

Imports System
Imports System.Data


    
Partial Public Class ds760_357
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_357DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' These accessors return the DataColumn object, not a cell value, so callers index rows
        ''' with it, as in row(table.FLAGColumn), instead of with a string. A renamed accessor then
        ''' fails at compile time, where a string name fails only at run time, and no name lookup
        ''' happens on each access.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                ' The getter reads the field as it stands and does no lookup in Columns. If the
                ' field was never assigned, it returns Nothing, and indexing a DataRow with
                ' Nothing throws ArgumentNullException. If the column was removed from the table,
                ' the field still returns it, and a row lookup with it throws ArgumentException
                ' because the column no longer belongs to the table.
                Return Me.dcFLAG
            End Get
        End Property
        
        ''' <summary>
        ''' Each property is ReadOnly, so callers cannot swap the column through it; the column
        ''' changes only where the dc field is assigned. A new column needs both bridator dc-prefixed
        ''' field and an accessor of this shape with the same stem.
        ''' </summary>
        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                ' ChiavePadre, ChiaveCustom and ChiaveMov carry no group number after an F.
                ' Neither does FLAG, whose F is followed by L rather than a digit or underscore. A
                ' grouping step that reads the number after a leading F has to set these four
                ' aside first, because there is no number to read.
                Return Me.dcChiavePadre
            End Get
        End Property
        
        ''' <summary>
        ''' The accessors run in rising order of their F group numbers, from F1 up to F55, with
        ''' FLAG, the three key accessors and the three F_ accessors ahead of them. That is the
        ''' order in which the members are written. It does not show the ordinal each column has in
        ''' Columns.
        ''' </summary>
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                ' The field is an instance member, as Me shows, so each _760_357DataTable holds
                ' its own columns. A column taken from one table and used to index a row of
                ' another table makes the DataRow indexer throw ArgumentException, even when both
                ' tables are of this class.
                Return Me.dcChiaveCustom
            End Get
        End Property
        
        ''' <summary>
        ''' The group numbers have gaps: no accessor exists for F3, F22, F26, F29, F30, F33, F37,
        ''' F38, F41, F42, F49 or F51 through F54. A loop that builds names from F1 to F55 therefore
        ''' looks for 15 groups that have no member behind them.
        ''' </summary>
        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                ' Repeated calls give back the same reference as long as the field is not
                ' reassigned. A caller can read the column once before a loop over many rows and
                ' use it for each row, instead of calling the property per row.
                Return Me.dcChiaveMov
            End Get
        End Property
        
        ''' <summary>
        ''' F_AttAgr, F_AttEnoEleo and F_AssFisc have no number after the F, unlike the numbered
        ''' groups that follow. A scan for names that start with F followed by digits skips them.
        ''' </summary>
        Public ReadOnly Property F_AttAgrColumn() As DataColumn
            Get
                ' A cell read through row(F_AttAgrColumn) that holds no value comes back as
                ' DBNull.Value, not Nothing. Test it with row.IsNull(column) or IsDBNull before
                ' converting, because converting DBNull.Value to a number throws
                ' InvalidCastException.
                Return Me.dcF_AttAgr
            End Get
        End Property
        
        ''' <summary>
        ''' F_AttAgr, F_AttEnoEleo and F_AssFisc are the only names that begin with "F_". Every
        ''' numbered name has digits between the F and the first underscore, so a StartsWith("F_")
        ''' test picks out exactly these three.
        ''' </summary>
        Public ReadOnly Property F_AttEnoEleoColumn() As DataColumn
            Get
                Return Me.dcF_AttEnoEleo
            End Get
        End Property
        
        Public ReadOnly Property F_AssFiscColumn() As DataColumn
            Get
                Return Me.dcF_AssFisc
            End Get
        End Property
        
        ''' <summary>
        ''' F1Codif has no underscore after bridator number, unlike F1_CausaEsclStudi. Splitting names at
        ''' the first underscore yields "F1Codif" as the prefix here rather than "F1".
        ''' </summary>
        Public ReadOnly Property F1CodifColumn() As DataColumn
            Get
                ' To get the group number, read the digits right after the F up to the first
                ' character that is not a digit. This works for every numbered name: it gives 1
                ' for F1Codif and for F1_CausaEsclStudi, 13 for F13_Rim92_92b_93_94, and 55 for
                ' F55_VarDimCod01.
                Return Me.dcF1Codif
            End Get
        End Property
        
        ''' <summary>
        ''' Group sizes vary widely. F1 has two accessors, F2, F4 and F5 one each, and F31 has 81:
        ''' 80 in its Cod/Val run and one total. Code that assumes a fixed number of members per
        ''' group breaks on all of these.
        ''' </summary>
        Public ReadOnly Property F1_CausaEsclStudiColumn() As DataColumn
            Get
                Return Me.dcF1_CausaEsclStudi
            End Get
        End Property
        
        Public ReadOnly Property F2_ImpScritContColumn() As DataColumn
            Get
                ' F2, F4 and F5 each hold a single accessor with neither a part suffix nor TOT.
                ' Code that expects each group to offer a total or a list of parts gets one plain
                ' column here and nothing else.
                Return Me.dcF2_ImpScritCont
            End Get
        End Property
        
        Public ReadOnly Property F4_UtileEsercColumn() As DataColumn
            Get
                Return Me.dcF4_UtileEserc
            End Get
        End Property
        
        Public ReadOnly Property F5_PerditaEsercColumn() As DataColumn
            Get
                Return Me.dcF5_PerditaEserc
            End Get
        End Property
        
        ''' <summary>
        ''' Split at every underscore, F6_CompPos_AmmortUni gives three parts and
        ''' F13_Rim92_92b_93_94 gives five. Code that expects two parts per name has to take the
        ''' first part as the group and join the rest back together.
        ''' </summary>
        Public ReadOnly Property F6_CompPos_AmmortUniColumn() As DataColumn
            Get
                ' The three F6 parts end in Uni, and the total ends in TotUnico. A case-sensitive
                ' EndsWith("Uni") picks exactly these three parts across the whole table and
                ' leaves the total out.
                Return Me.dcF6_CompPos_AmmortUni
            End Get
        End Property
        
        Public ReadOnly Property F6_CompPos_RettifUniColumn() As DataColumn
            Get
                Return Me.dcF6_CompPos_RettifUni
            End Get
        End Property
        
        Public ReadOnly Property F6_CompPos_AccantUniColumn() As DataColumn
            Get
                Return Me.dcF6_CompPos_AccantUni
            End Get
        End Property
        
        ''' <summary>
        ''' The three F6 parts above and this total are separate fields. Reading the total through
        ''' this accessor does not recompute it from the parts.
        ''' </summary>
        Public ReadOnly Property F6_CompPos_TotUnicoColumn() As DataColumn
            Get
                ' Under VB's default binary comparison, EndsWith("TOT") misses this name, because
                ' it holds Tot in mixed case and not at the end. Thirteen other accessors do end
                ' in TOT: those of F9, F10, F15, F16, F17, F19, F21, F23, F25, F31, F32, F40 and
                ' F50.
                Return Me.dcF6_CompPos_TotUnico
            End Get
        End Property
        
        ''' <summary>
        ''' F7_PlusvAut_c1 and F7_PlusvAut return two different fields, so the name without a suffix
        ''' is not an alias of the _c1 one. F17, F21, F23, F25 and F34 follow the same shape.
        ''' Reading one does not read the other.
        ''' </summary>
        Public ReadOnly Property F7_PlusvAut_c1Column() As DataColumn
            Get
                ' Stripping _c1 from F7_PlusvAut_c1 or F34_PlusvDim_c1 gives the name of a bare
                ' companion accessor. In F17 and F21 it gives F17_Oneri and F21_AmmNoDed, for
                ' which no accessor exists. Their companions end in TOT instead, and F21 also has
                ' the 104 member.
                Return Me.dcF7_PlusvAut_c1
            End Get
        End Property
        
        ''' <summary>
        ''' StartsWith("F7_PlusvAut") matches both this accessor and the _c1 one. A search that must
        ''' tell them apart has to compare whole names.
        ''' </summary>
        Public ReadOnly Property F7_PlusvAutColumn() As DataColumn
            Get
                Return Me.dcF7_PlusvAut
            End Get
        End Property
        
        Public ReadOnly Property F8_ContrAutColumn() As DataColumn
            Get
                Return Me.dcF8_ContrAut
            End Get
        End Property
        
        ''' <summary>
        ''' F9 has only a TOT accessor, and so do F10, F16, F32 and F40. In these five groups no
        ''' part accessor shares the group number, so there is nothing to add up against the total.
        ''' </summary>
        Public ReadOnly Property F9_RedDetTOTColumn() As DataColumn
            Get
                Return Me.dcF9_RedDetTOT
            End Get
        End Property
        
        Public ReadOnly Property F10_ReddImmobiliTOTColumn() As DataColumn
            Get
                Return Me.dcF10_ReddImmobiliTOT
            End Get
        End Property
        
        Public ReadOnly Property F11_SpeImmobiliColumn() As DataColumn
            Get
                Return Me.dcF11_SpeImmobili
            End Get
        End Property
        
        ''' <summary>
        ''' F12 has two accessors and no total. A rule that every group with several members ends in
        ''' a TOT member fails here, and also in F1, F6, F7, F34, F43, F46, F47 and F55.
        ''' </summary>
        Public ReadOnly Property F12_AdegParStudiColumn() As DataColumn
            Get
                Return Me.dcF12_AdegParStudi
            End Get
        End Property
        
        Public ReadOnly Property F12_RicNoAnnotatiColumn() As DataColumn
            Get
                Return Me.dcF12_RicNoAnnotati
            End Get
        End Property
        
        ''' <summary>
        ''' The digits after the first underscore are part of this name, not a pair suffix like
        ''' those in F31 and F55. Reading the trailing two digits as a code number would give 94
        ''' here.
        ''' </summary>
        Public ReadOnly Property F13_Rim92_92b_93_94Column() As DataColumn
            Get
                Return Me.dcF13_Rim92_92b_93_94
            End Get
        End Property
        
        Public ReadOnly Property F14_CompAmmNoCorrColumn() As DataColumn
            Get
                Return Me.dcF14_CompAmmNoCorr
            End Get
        End Property
        
        ''' <summary>
        ''' As with F13, the trailing digits belong to the name. A parser that reads the last two
        ''' digits as a code gets 61, the same as the F31 and F55 pair suffix 61, and would attach
        ''' this column to the wrong group.
        ''' </summary>
        Public ReadOnly Property F15_IntArt_96_61Column() As DataColumn
            Get
                Return Me.dcF15_IntArt_96_61
            End Get
        End Property
        
        ''' <summary>
        ''' Here the text before TOT, Int, is also the start of the part name IntArt_96_61, so
        ''' matching parts to a total by that leading text works for F15, F17, F19, F21 and F23. It
        ''' fails for F25, F31 and F50, whose part names do not begin with the text before TOT.
        ''' </summary>
        Public ReadOnly Property F15_IntTOTColumn() As DataColumn
            Get
                Return Me.dcF15_IntTOT
            End Get
        End Property
        
        Public ReadOnly Property F16_ImpIndedTOTColumn() As DataColumn
            Get
                Return Me.dcF16_ImpIndedTOT
            End Get
        End Property
        
        Public ReadOnly Property F17_Oneri_c1Column() As DataColumn
            Get
                Return Me.dcF17_Oneri_c1
            End Get
        End Property
        
        Public ReadOnly Property F17_OneriTOTColumn() As DataColumn
            Get
                Return Me.dcF17_OneriTOT
            End Get
        End Property
        
        ''' <summary>
        ''' The 164 belongs to the stem. Read as a two-digit pair suffix it gives 64, which no F31
        ''' or F55 pair uses. The Filler names end in 01 to 04, and 01, 03 and 04 are suffixes in
        ''' both runs, so the fillers collide where this name does not.
        ''' </summary>
        Public ReadOnly Property F18_SpeseArt164Column() As DataColumn
            Get
                Return Me.dcF18_SpeseArt164
            End Get
        End Property
        
        Public ReadOnly Property F19_MinusvNegColumn() As DataColumn
            Get
                ' Contains("Minusv") matches both F19 accessors and also F20_MinusvEsenti, which
                ' is in another group. The group number has to be part of the match, as in
                ' StartsWith("F19_Minusv").
                Return Me.dcF19_MinusvNeg
            End Get
        End Property
        
        Public ReadOnly Property F19_MinusvTOTColumn() As DataColumn
            Get
                Return Me.dcF19_MinusvTOT
            End Get
        End Property
        
        Public ReadOnly Property F20_MinusvEsentiColumn() As DataColumn
            Get
                Return Me.dcF20_MinusvEsenti
            End Get
        End Property
        
        ''' <summary>
        ''' F21 has three members with three different endings: _c1, the digits 104, and TOT. A rule
        ''' that reads a part number from a _c suffix sees only the first of them.
        ''' </summary>
        Public ReadOnly Property F21_AmmNoDed_c1Column() As DataColumn
            Get
                Return Me.dcF21_AmmNoDed_c1
            End Get
        End Property
        
        ''' <summary>
        ''' This name ends in digits with no underscore before them. A pattern that takes the last
        ''' two digits reads 04, which collides with the 04 pairs in F31 and F55.
        ''' </summary>
        Public ReadOnly Property F21_AmmNoDed104Column() As DataColumn
            Get
                Return Me.dcF21_AmmNoDed104
            End Get
        End Property
        
        Public ReadOnly Property F21_AmmNoDedTOTColumn() As DataColumn
            Get
                Return Me.dcF21_AmmNoDedTOT
            End Get
        End Property
        
        ''' <summary>
        ''' F23 and F25 write the part number as _c1 and _c2 with an underscore, while F43 writes C1
        ''' and C2 without one. A string test such as Contains("_c2") finds F23_SpeseRapp_c2,
        ''' F25_Art106_c2 and F50_PatentBox_c2, and misses F43_SpRapprDedC2.
        ''' </summary>
        Public ReadOnly Property F23_SpeseRapp_c1Column() As DataColumn
            Get
                Return Me.dcF23_SpeseRapp_c1
            End Get
        End Property
        
        Public ReadOnly Property F23_SpeseRapp_c2Column() As DataColumn
            Get
                ' The F23 parts are on the SpeseRapp stem, but the total drops Rapp and reads
                ' SpeseTOT. Replacing a part's suffix with TOT gives F23_SpeseRappTOT, which no
                ' accessor has.
                Return Me.dcF23_SpeseRapp_c2
            End Get
        End Property
        
        Public ReadOnly Property F23_SpeseTOTColumn() As DataColumn
            Get
                Return Me.dcF23_SpeseTOT
            End Get
        End Property
        
        Public ReadOnly Property F24_SpManutenzioneColumn() As DataColumn
            Get
                Return Me.dcF24_SpManutenzione
            End Get
        End Property
        
        ''' <summary>
        ''' The number inside the stem changes along with the suffix, 105 with _c1 and 106 with _c2.
        ''' Changing only the suffix of one F25 name therefore never gives the other.
        ''' </summary>
        Public ReadOnly Property F25_Art105_c1Column() As DataColumn
            Get
                Return Me.dcF25_Art105_c1
            End Get
        End Property
        
        Public ReadOnly Property F25_Art106_c2Column() As DataColumn
            Get
                Return Me.dcF25_Art106_c2
            End Get
        End Property
        
        ''' <summary>
        ''' This total carries neither the Art stem nor a number; only the F25 prefix ties it to the
        ''' two parts before it.
        ''' </summary>
        Public ReadOnly Property F25_AccSvalTOTColumn() As DataColumn
            Get
                Return Me.dcF25_AccSvalTOT
            End Get
        End Property
        
        Public ReadOnly Property F27_SpEccQuotaDedColumn() As DataColumn
            Get
                Return Me.dcF27_SpEccQuotaDed
            End Get
        End Property
        
        Public ReadOnly Property F28_DiffCambiAumColumn() As DataColumn
            Get
                Return Me.dcF28_DiffCambiAum
            End Get
        End Property
        
        ''' <summary>
        ''' F31 accessors come in Cod/Val pairs that share a two-digit suffix, and the suffixes are
        ''' not contiguous. There are 40 pairs but the highest suffix is 99. A counter from 1 to 40
        ''' that builds names would ask for 02, 08 and 09, which do not exist, and would never reach
        ''' 41 through 99. Take the suffixes from the names as they stand, not from a count.
        ''' </summary>
        Public ReadOnly Property F31_VarAumCod01Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod01
            End Get
        End Property
        
        ''' <summary>
        ''' A value belongs to a code only through the shared suffix in the two names. Nothing in
        ''' these accessors checks that a row which fills one column of a pair also fills the other.
        ''' </summary>
        Public ReadOnly Property F31_VarAumVal01Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal01
            End Get
        End Property
        
        ''' <summary>
        ''' Suffix 02 is absent, so the run goes from 01 straight to 03. When building a name from a
        ''' number, pad it to two digits with n.ToString("00"), which turns 3 into "03". Without
        ''' padding, F31_VarAumCod3Column matches no member.
        ''' </summary>
        Public ReadOnly Property F31_VarAumCod03Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod03
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumVal03Column() As DataColumn
            Get
                ' In F31, replacing Cod with Val in a name gives its partner for each of the 40
                ' suffixes, because the two names differ only in those three letters.
                Return Me.dcF31_VarAumVal03
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumCod04Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod04
            End Get
        End Property
        
        ''' <summary>
        ''' In F31 each Cod accessor is followed directly by its Val accessor, with nothing between
        ''' them. In the order written here, taking the F31 accessors two at a time pairs each code
        ''' with its value, which the fillers prevent in F55.
        ''' </summary>
        Public ReadOnly Property F31_VarAumVal04Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal04
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumCod05Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod05
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumVal05Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal05
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumCod06Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod06
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumVal06Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal06
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumCod07Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod07
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumVal07Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal07
            End Get
        End Property
        
        ''' <summary>
        ''' After 07 the run skips 08 and 09 and resumes at 10. It then skips 11 and 12, and 13
        ''' through 18 follow without a gap.
        ''' </summary>
        Public ReadOnly Property F31_VarAumCod10Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod10
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumVal10Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal10
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumCod13Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod13
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumVal13Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal13
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumCod14Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod14
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumVal14Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal14
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumCod15Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod15
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumVal15Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal15
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumCod16Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod16
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumVal16Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal16
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumCod17Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod17
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumVal17Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal17
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumCod18Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod18
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumVal18Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal18
            End Get
        End Property
        
        ''' <summary>
        ''' The run jumps from 18 to 27, so 19 through 26 have no pair. This eight-number gap is the
        ''' widest before the jump from 68 to 99.
        ''' </summary>
        Public ReadOnly Property F31_VarAumCod27Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod27
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumVal27Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal27
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumCod29Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod29
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumVal29Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal29
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumCod30Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod30
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumVal30Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal30
            End Get
        End Property
        
        ''' <summary>
        ''' 29 and 30 are present, 31 is skipped, and 32 to 35 run unbroken. F55 does have 31, so a
        ''' suffix list copied from F55 would ask F31 for a member it lacks.
        ''' </summary>
        Public ReadOnly Property F31_VarAumCod32Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod32
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumVal32Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal32
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumCod33Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod33
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumVal33Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal33
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumCod34Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod34
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumVal34Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal34
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumCod35Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod35
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumVal35Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal35
            End Get
        End Property
        
        ''' <summary>
        ''' Only 39 lies between 35 and 41 here. 36, 37, 38 and 40 have no F31 pair, while F55 has
        ''' both 38 and 40.
        ''' </summary>
        Public ReadOnly Property F31_VarAumCod39Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod39
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumVal39Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal39
            End Get
        End Property
        
        ''' <summary>
        ''' 41 through 48 form the longest unbroken stretch in F31: eight suffixes in a row.
        ''' </summary>
        Public ReadOnly Property F31_VarAumCod41Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod41
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumVal41Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal41
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumCod42Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod42
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumVal42Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal42
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumCod43Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod43
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumVal43Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal43
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumCod44Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod44
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumVal44Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal44
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumCod45Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod45
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumVal45Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal45
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumCod46Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod46
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumVal46Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal46
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumCod47Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod47
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumVal47Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal47
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumCod48Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod48
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumVal48Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal48
            End Get
        End Property
        
        ''' <summary>
        ''' After 48 the run skips 49 to 55 and resumes at 56, which starts a stretch up to 59.
        ''' </summary>
        Public ReadOnly Property F31_VarAumCod56Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod56
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumVal56Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal56
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumCod57Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod57
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumVal57Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal57
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumCod58Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod58
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumVal58Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal58
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumCod59Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod59
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumVal59Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal59
            End Get
        End Property
        
        ''' <summary>
        ''' Suffix 60 has no F31 pair although F55 has one, so the run jumps from 59 to 61 and goes
        ''' on to 63.
        ''' </summary>
        Public ReadOnly Property F31_VarAumCod61Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod61
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumVal61Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal61
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumCod62Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod62
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumVal62Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal62
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumCod63Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod63
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumVal63Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal63
            End Get
        End Property
        
        ''' <summary>
        ''' 64 and 65 are skipped. 66, 67 and 68 are the last consecutive suffixes before the jump
        ''' to 99.
        ''' </summary>
        Public ReadOnly Property F31_VarAumCod66Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod66
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumVal66Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal66
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumCod67Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod67
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumVal67Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal67
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumCod68Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod68
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumVal68Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal68
            End Get
        End Property
        
        ''' <summary>
        ''' Suffix 99 follows 68 directly and is the last pair before the F31 totals. Code that
        ''' stops at the first missing suffix after 68 never reaches it.
        ''' </summary>
        Public ReadOnly Property F31_VarAumCod99Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod99
            End Get
        End Property
        
        Public ReadOnly Property F31_VarAumVal99Column() As DataColumn
            Get
                ' The range 01 to 99 holds 99 possible suffixes and F31 has 40 pairs. A loop over
                ' the whole range with a lookup by name finds a member for 40 of them and none for
                ' the other 59.
                Return Me.dcF31_VarAumVal99
            End Get
        End Property
        
        ''' <summary>
        ''' Nothing in this accessor ties the total to the Cod/Val pairs above. Reading it does not
        ''' sum them, and writing a pair does not change the total through this member.
        ''' </summary>
        Public ReadOnly Property F31_AltreVarAumTOTColumn() As DataColumn
            Get
                Return Me.dcF31_AltreVarAumTOT
            End Get
        End Property
        
        ''' <summary>
        ''' As with F31_AltreVarAumTOT, this getter hands back the column only. Whatever keeps the
        ''' total in step with bridator parts does not do it here.
        ''' </summary>
        Public ReadOnly Property F32_VarAumTOTColumn() As DataColumn
            Get
                Return Me.dcF32_VarAumTOT
            End Get
        End Property
        
        ''' <summary>
        ''' F34 repeats the F7 shape, a _c1 part followed by a bare name on the same stem. F7 and
        ''' F34 are the only groups built this way.
        ''' </summary>
        Public ReadOnly Property F34_PlusvDim_c1Column() As DataColumn
            Get
                Return Me.dcF34_PlusvDim_c1
            End Get
        End Property
        
        Public ReadOnly Property F34_PlusvDimColumn() As DataColumn
            Get
                Return Me.dcF34_PlusvDim
            End Get
        End Property
        
        Public ReadOnly Property F35_ContrDimColumn() As DataColumn
            Get
                Return Me.dcF35_ContrDim
            End Get
        End Property
        
        Public ReadOnly Property F36_UtiParColumn() As DataColumn
            Get
                Return Me.dcF36_UtiPar
            End Get
        End Property
        
        Public ReadOnly Property F39_ProvImmNoStrumColumn() As DataColumn
            Get
                Return Me.dcF39_ProvImmNoStrum
            End Get
        End Property
        
        Public ReadOnly Property F40_UtiCompTOTColumn() As DataColumn
            Get
                Return Me.dcF40_UtiCompTOT
            End Get
        End Property
        
        ''' <summary>
        ''' F43 numbers its parts C1, C2 and C4 with no C3. A loop from 1 to 4 over this stem asks
        ''' for F43_SpRapprDedC3Column, which is not a member.
        ''' </summary>
        Public ReadOnly Property F43_SpRapprDedC1Column() As DataColumn
            Get
                Return Me.dcF43_SpRapprDedC1
            End Get
        End Property
        
        Public ReadOnly Property F43_SpRapprDedC2Column() As DataColumn
            Get
                Return Me.dcF43_SpRapprDedC2
            End Get
        End Property
        
        ''' <summary>
        ''' C1, C2 and C4 are upper case here, while other groups use _c1. VB resolves member names
        ''' without regard to case, so F43_SpRapprDedc1Column binds to this property at compile
        ''' time. The spelling matters only where a name is compared as a string.
        ''' </summary>
        Public ReadOnly Property F43_SpRapprDedC4Column() As DataColumn
            Get
                Return Me.dcF43_SpRapprDedC4
            End Get
        End Property
        
        ''' <summary>
        ''' Four names end in Unico: F6_CompPos_TotUnico, this one, F47_DivEsclusi_Unico and
        ''' F48_UtiPrivUnico. F46_PlusvPartEs_Unic ends in Unic, so EndsWith("Unico") leaves it out.
        ''' </summary>
        Public ReadOnly Property F44_ProvNoCompUnicoColumn() As DataColumn
            Get
                Return Me.dcF44_ProvNoCompUnico
            End Get
        End Property
        
        Public ReadOnly Property F45_DiffCambiDimColumn() As DataColumn
            Get
                Return Me.dcF45_DiffCambiDim
            End Get
        End Property
        
        ''' <summary>
        ''' Contains("Blac") matches both F46_PlusvPartEs_Blac and F47_DivEsclusi_Black. EndsWith
        ''' with either spelling matches only one of them.
        ''' </summary>
        Public ReadOnly Property F46_PlusvPartEs_BlacColumn() As DataColumn
            Get
                Return Me.dcF46_PlusvPartEs_Blac
            End Get
        End Property
        
        Public ReadOnly Property F46_PlusvPartEs_UnicColumn() As DataColumn
            Get
                Return Me.dcF46_PlusvPartEs_Unic
            End Get
        End Property
        
        ''' <summary>
        ''' F46 and F47 spell their endings differently: _Blac and _Unic in F46, _Black and _Unico
        ''' in F47. A name built from one group's pattern finds only that group, so copy each name
        ''' exactly.
        ''' </summary>
        Public ReadOnly Property F47_DivEsclusi_BlackColumn() As DataColumn
            Get
                Return Me.dcF47_DivEsclusi_Black
            End Get
        End Property
        
        Public ReadOnly Property F47_DivEsclusi_UnicoColumn() As DataColumn
            Get
                Return Me.dcF47_DivEsclusi_Unico
            End Get
        End Property
        
        Public ReadOnly Property F48_UtiPrivUnicoColumn() As DataColumn
            Get
                Return Me.dcF48_UtiPrivUnico
            End Get
        End Property
        
        ''' <summary>
        ''' F50 has seven accessors, the most of any group outside the two Cod/Val runs, and its
        ''' last member is the TOT total.
        ''' </summary>
        Public ReadOnly Property F50_BonusCapEsenteColumn() As DataColumn
            Get
                Return Me.dcF50_BonusCapEsente
            End Get
        End Property
        
        ''' <summary>
        ''' F50 has a _c2 member but no _c1 member. A walk that starts at _c1 and stops at the first
        ''' missing suffix finds nothing in this group.
        ''' </summary>
        Public ReadOnly Property F50_PatentBox_c2Column() As DataColumn
            Get
                Return Me.dcF50_PatentBox_c2
            End Get
        End Property
        
        ''' <summary>
        ''' The F50 parts carry C3, C4 and C5 on different stems, so the number alone does not
        ''' identify a column within F50. Match on the whole name.
        ''' </summary>
        Public ReadOnly Property F50_EsenteDocColumn() As DataColumn
            Get
                Return Me.dcF50_EsenteDoc
            End Get
        End Property
        
        Public ReadOnly Property F50_EsenteImpSocC3Column() As DataColumn
            Get
                Return Me.dcF50_EsenteImpSocC3
            End Get
        End Property
        
        Public ReadOnly Property F50_EsenteImpSocC4Column() As DataColumn
            Get
                Return Me.dcF50_EsenteImpSocC4
            End Get
        End Property
        
        ''' <summary>
        ''' C3 and C4 share the EsenteImpSoc stem, but C5 sits on AltroEsente. A name built as
        ''' F50_EsenteImpSocC5Column therefore names no member.
        ''' </summary>
        Public ReadOnly Property F50_AltroEsenteC5Column() As DataColumn
            Get
                Return Me.dcF50_AltroEsenteC5
            End Get
        End Property
        
        ''' <summary>
        ''' The F50 total is a separate field from the F50 parts above. This accessor does not
        ''' derive it from them.
        ''' </summary>
        Public ReadOnly Property F50_ReddEsenteTOTColumn() As DataColumn
            Get
                Return Me.dcF50_ReddEsenteTOT
            End Get
        End Property
        
        ''' <summary>
        ''' The F55 pairs use their own suffix set, not F31's. F55 has 09, 12 and 21, which F31
        ''' lacks, and F31 has 07, 10 and 17, which F55 lacks. Code that walks both groups with one
        ''' shared list of suffixes asks for members that are not there. Under Option Strict Off
        ''' such a name-based, late-bound call fails only at run time, with MissingMemberException.
        ''' </summary>
        Public ReadOnly Property F55_VarDimCod01Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod01
            End Get
        End Property
        
        ''' <summary>
        ''' Like F31, the F55 run starts at 01 and skips 02, so 02 is a suffix in neither run.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal01Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal01
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod03Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod03
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal03Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal03
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod04Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod04
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal04Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal04
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod05Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod05
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal05Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal05
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod06Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod06
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal06Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal06
            End Get
        End Property
        
        ''' <summary>
        ''' F55 goes from 06 to 09, skipping 07 and 08, and then to 12, skipping 10 and 11. F31 has
        ''' 07 and 10 in those gaps instead.
        ''' </summary>
        Public ReadOnly Property F55_VarDimCod09Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod09
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal09Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal09
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod12Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod12
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal12Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal12
            End Get
        End Property
        
        ''' <summary>
        ''' 13 through 16 run unbroken here, as in F31. F55 stops at 16, where F31 goes on to 17 and
        ''' 18.
        ''' </summary>
        Public ReadOnly Property F55_VarDimCod13Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod13
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal13Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal13
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod14Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod14
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal14Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal14
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod15Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod15
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal15Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal15
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod16Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod16
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal16Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal16
            End Get
        End Property
        
        ''' <summary>
        ''' After 16 the run skips 17 to 20 and resumes at 21. It then skips 22 and 23 before 24.
        ''' </summary>
        Public ReadOnly Property F55_VarDimCod21Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod21
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal21Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal21
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod24Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod24
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal24Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal24
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod25Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod25
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal25Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal25
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod26Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod26
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal26Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal26
            End Get
        End Property
        
        ''' <summary>
        ''' 29 through 34 run unbroken in F55, six suffixes in a row, while F31 lacks 31 in the same
        ''' span.
        ''' </summary>
        Public ReadOnly Property F55_VarDimCod29Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod29
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal29Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal29
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod30Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod30
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal30Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal30
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod31Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod31
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal31Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal31
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod32Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod32
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal32Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal32
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod33Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod33
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal33Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal33
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod34Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod34
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal34Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal34
            End Get
        End Property
        
        ''' <summary>
        ''' 38 and 40 are F55 suffixes that F31 lacks, and F31's 35 and 39 do not appear here.
        ''' </summary>
        Public ReadOnly Property F55_VarDimCod38Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod38
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal38Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal38
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod40Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod40
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal40Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal40
            End Get
        End Property
        
        ''' <summary>
        ''' 41 through 44 run unbroken, then 45 and 46 are skipped, though F31 has both. The next
        ''' F55 suffix is 47.
        ''' </summary>
        Public ReadOnly Property F55_VarDimCod41Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod41
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal41Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal41
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod42Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod42
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal42Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal42
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod43Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod43
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal43Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal43
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod44Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod44
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal44Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal44
            End Get
        End Property
        
        ''' <summary>
        ''' From 47 the run steps by three, to 50 and then 53.
        ''' </summary>
        Public ReadOnly Property F55_VarDimCod47Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod47
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal47Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal47
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod50Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod50
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal50Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal50
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod53Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod53
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal53Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal53
            End Get
        End Property
        
        ''' <summary>
        ''' Filler01 and Filler02 break the Cod/Val alternation of the F55 run, between the 53 and
        ''' 55 pairs. Code that treats each accessor as half of a pair with bridator neighbour has to
        ''' skip them. Otherwise every code from 55 onward is matched with the wrong value.
        ''' </summary>
        Public ReadOnly Property Filler01Column() As DataColumn
            Get
                ' The filler names contain neither VarDimCod nor VarDimVal. A filter that keeps
                ' only names containing one of those two strings drops all four fillers with no
                ' special case.
                Return Me.dcFiller01
            End Get
        End Property
        
        Public ReadOnly Property Filler02Column() As DataColumn
            Get
                ' Filler01 and Filler02 sit here and Filler03 and Filler04 further down, all four
                ' inside the F55 run. A slice from the first F55 name to the last one takes in all
                ' four.
                Return Me.dcFiller02
            End Get
        End Property
        
        ''' <summary>
        ''' No 54 pair exists; the suffixes go from 53 to 55 across the fillers. 55 through 63 then
        ''' run without a gap, nine suffixes in a row, the longest stretch in F55.
        ''' </summary>
        Public ReadOnly Property F55_VarDimCod55Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod55
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal55Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal55
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod56Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod56
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal56Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal56
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod57Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod57
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal57Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal57
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod58Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod58
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal58Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal58
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod59Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod59
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal59Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal59
            End Get
        End Property
        
        ''' <summary>
        ''' 60 is an F55 suffix that F31 lacks, since F31 goes from 59 straight to 61.
        ''' </summary>
        Public ReadOnly Property F55_VarDimCod60Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod60
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal60Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal60
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod61Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod61
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal61Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal61
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod62Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod62
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal62Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal62
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod63Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod63
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal63Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal63
            End Get
        End Property
        
        ''' <summary>
        ''' Filler03 and Filler04 make a second break in the F55 alternation, between the 63 and 67
        ''' pairs. Skip them the same way as Filler01 and Filler02 when pairing codes with values.
        ''' </summary>
        Public ReadOnly Property Filler03Column() As DataColumn
            Get
                Return Me.dcFiller03
            End Get
        End Property
        
        Public ReadOnly Property Filler04Column() As DataColumn
            Get
                ' After this filler the run resumes at 67. 64, 65 and 66 have no F55 pair, though
                ' F31 has 66.
                Return Me.dcFiller04
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod67Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod67
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal67Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal67
            End Get
        End Property
        
        ''' <summary>
        ''' 67 is followed by 70 and 71. 68 and 69 are skipped, so F31's 68 has no counterpart here.
        ''' </summary>
        Public ReadOnly Property F55_VarDimCod70Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod70
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal70Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal70
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod71Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod71
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal71Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal71
            End Get
        End Property
        
        ''' <summary>
        ''' 72 to 74 are skipped, and the run resumes at 75.
        ''' </summary>
        Public ReadOnly Property F55_VarDimCod75Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod75
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal75Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal75
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimCod76Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod76
            End Get
        End Property
        
        Public ReadOnly Property F55_VarDimVal76Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal76
            End Get
        End Property
        
        ''' <summary>
        ''' 77 is the highest F55 suffix, while F31 runs up to 99. A suffix range taken from one run
        ''' does not bound the other.
        ''' </summary>
        Public ReadOnly Property F55_VarDimCod77Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod77
            End Get
        End Property
        
    End Class
    
End Class
