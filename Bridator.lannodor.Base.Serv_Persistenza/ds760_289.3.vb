Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_289
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_289DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Every accessor in this class hands back the DataColumn held in bridator field. It does no
        ''' lookup, creation or check, so a caller that reads one before the field is set gets
        ''' Nothing. The object returned is the table's own column, not a copy. It can be passed
        ''' straight to a DataRow indexer, and any change to bridator properties, such as Caption or
        ''' DefaultValue, applies to the table. ReadOnly stops a caller from replacing the column,
        ''' but not from altering it.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                ' Two reads with no assignment to dcFLAG in between return the same reference, so
                ' the results can be compared with Is rather than by name.
                Return dcFLAG
            End Get
        End Property
        
        ''' <summary>
        ''' ChiavePadre, ChiaveCustom and ChiaveMov, like FLAG, carry no NE prefix. Code that picks
        ''' out the section's columns by the NE prefix will skip these four.
        ''' </summary>
        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                ' In accessor order ChiavePadre follows FLAG, and with ChiaveCustom and ChiaveMov
                ' it forms the only run of accessors sharing the Chiave stem.
                Return dcChiavePadre
            End Get
        End Property
        
        ''' <summary>
        ''' A match on the stem Chiave picks up exactly three accessors, ChiavePadre, ChiaveCustom
        ''' and ChiaveMov, and none under an NE prefix.
        ''' </summary>
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property
        
        ''' <summary>
        ''' ChiaveMov closes the prefix-free accessors. NEArt8 and then NE1 follow, so a scan that
        ''' stops at the first NE name has seen four accessors.
        ''' </summary>
        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                Return dcChiaveMov
            End Get
        End Property
        
        ''' <summary>
        ''' NEArt8 is the one NE column with no group number after the prefix. Name parsing that
        ''' expects "NE", a number and an underscore has to treat it apart.
        ''' </summary>
        Public ReadOnly Property NEArt8Column() As DataColumn
            Get
                ' Reading the digits after NE as a group number gives 8 here and would file this
                ' accessor under NE8, whose six-column layout it is not part of. The Art stem has
                ' to be stripped first.
                Return dcNEArt8
            End Get
        End Property
        
        ''' <summary>
        ''' Group NE1 has a single accessor, CodFis, and no CodEst. This is unlike every numbered
        ''' group from NE2 onward except NE11 to NE15, NE17 to NE21 and NE23 onward.
        ''' </summary>
        Public ReadOnly Property NE1_CodFisColumn() As DataColumn
            Get
                ' The digits between NE and the underscore give group 1, which no other accessor
                ' uses, so a count of members per group finds exactly one here.
                Return dcNE1_CodFis
            End Get
        End Property
        
        ''' <summary>
        ''' NE2 to NE6 repeat one layout of nineteen columns in the same order: CodEst, Anno,
        ''' ReddEst, ImpEst, ReddComp, CrArt165, ImpLorda, Aliquota, EccImpNaz, EccImpEst,
        ''' EccImpNazPrec, EccImpNazNeg, CrEccNazPrec, EccImpEstPrec, CrEccEstPrec, EccImpNazRes,
        ''' EccImpEstRes, Debito, CreInd. That is 5 groups times 19, or 95 accessors. Code that
        ''' builds a column name from the group number and the suffix needs all five groups to keep
        ''' the same suffixes. A column added to one group and not the others breaks that pattern.
        ''' </summary>
        Public ReadOnly Property NE2_CodEstColumn() As DataColumn
            Get
                ' CodEst is index 1 of the nineteen. NE7 to NE10, NE16 and NE22 also begin with
                ' CodEst, so seeing it does not tell which layout a group follows.
                Return dcNE2_CodEst
            End Get
        End Property
        
        ''' <summary>
        ''' Anno, at index 2, occurs only in NE2 to NE6, so its presence is enough to mark a group
        ''' as using the nineteen-column layout.
        ''' </summary>
        Public ReadOnly Property NE2_AnnoColumn() As DataColumn
            Get
                Return dcNE2_Anno
            End Get
        End Property
        
        ''' <summary>
        ''' ReddEst at index 3 is one of fourteen NE2 suffixes with no NE7 to NE9 counterpart. Only
        ''' CodEst, EccImpNaz, EccImpEst, EccImpNazRes and EccImpEstRes appear in both layouts, so
        ''' 19 minus 5 leaves 14.
        ''' </summary>
        Public ReadOnly Property NE2_ReddEstColumn() As DataColumn
            Get
                ' ReddEst and ReddComp share the Redd stem, so a prefix test on Redd returns two
                ' accessors per group, ten across NE2 to NE6.
                Return dcNE2_ReddEst
            End Get
        End Property
        
        Public ReadOnly Property NE2_ImpEstColumn() As DataColumn
            Get
                ' ImpEst, index 4, is also contained in EccImpEst, EccImpEstPrec and EccImpEstRes.
                ' A Contains test on ImpEst therefore hits four suffixes per group, so suffixes
                ' must be compared whole.
                Return dcNE2_ImpEst
            End Get
        End Property
        
        Public ReadOnly Property NE2_ReddCompColumn() As DataColumn
            Get
                ' ReddComp sits at index 5, two places after ReddEst, with ImpEst between them.
                ' Code that walks the layout by index must keep that gap.
                Return dcNE2_ReddComp
            End Get
        End Property
        
        Public ReadOnly Property NE2_CrArt165Column() As DataColumn
            Get
                ' The 165 belongs to the suffix, not to a series index. Treating trailing digits
                ' as an index, as the c1 to c9 names from NE11 onward invite, would misread
                ' CrArt165.
                Return dcNE2_CrArt165
            End Get
        End Property
        
        Public ReadOnly Property NE2_ImpLordaColumn() As DataColumn
            Get
                ' ImpLorda, index 7, starts with Imp like ImpEst at index 4, so a prefix test on
                ' Imp returns both.
                Return dcNE2_ImpLorda
            End Get
        End Property
        
        Public ReadOnly Property NE2_AliquotaColumn() As DataColumn
            Get
                ' Aliquota is index 8, the last suffix before the Ecc run. Indexes 9 to 17 all
                ' begin with Ecc or CrEcc.
                Return dcNE2_Aliquota
            End Get
        End Property
        
        Public ReadOnly Property NE2_EccImpNazColumn() As DataColumn
            Get
                ' EccImpNaz, index 9, is also the stem of EccImpNazPrec, EccImpNazNeg and
                ' EccImpNazRes here, and of EccImpNazc1 to c9 in NE11, NE17 and NE23. Only an
                ' exact match singles it out.
                Return dcNE2_EccImpNaz
            End Get
        End Property
        
        Public ReadOnly Property NE2_EccImpEstColumn() As DataColumn
            Get
                ' EccImpEst, index 10, is one of the five suffixes the NE7 to NE9 layout shares,
                ' but there it sits at index 3. Positions therefore cannot be copied between the
                ' layouts.
                Return dcNE2_EccImpEst
            End Get
        End Property
        
        Public ReadOnly Property NE2_EccImpNazPrecColumn() As DataColumn
            Get
                ' EccImpNazPrec at 11 and EccImpEstPrec at 14 differ only by Naz and Est. They are
                ' three places apart, not adjacent.
                Return dcNE2_EccImpNazPrec
            End Get
        End Property
        
        Public ReadOnly Property NE2_EccImpNazNegColumn() As DataColumn
            Get
                ' The Neg ending occurs in this suffix alone, once in each group from NE2 to NE6,
                ' five accessors in all.
                Return dcNE2_EccImpNazNeg
            End Get
        End Property
        
        Public ReadOnly Property NE2_CrEccNazPrecColumn() As DataColumn
            Get
                ' A prefix test on Cr returns four suffixes per group: CrArt165, CrEccNazPrec,
                ' CrEccEstPrec and CreInd. The Cr stem alone does not pick out this one.
                Return dcNE2_CrEccNazPrec
            End Get
        End Property
        
        Public ReadOnly Property NE2_EccImpEstPrecColumn() As DataColumn
            Get
                ' EccImpEstPrec, index 14, comes after CrEccNazPrec, so the Naz and Est suffixes
                ' interleave rather than forming two separate blocks.
                Return dcNE2_EccImpEstPrec
            End Get
        End Property
        
        Public ReadOnly Property NE2_CrEccEstPrecColumn() As DataColumn
            Get
                ' CrEccEstPrec at 15 closes the run from index 11 to 15, in which only index 12
                ' lacks the Prec ending.
                Return dcNE2_CrEccEstPrec
            End Get
        End Property
        
        Public ReadOnly Property NE2_EccImpNazResColumn() As DataColumn
            Get
                ' An EndsWith test on Res returns this suffix and EccImpEstRes, but none of the
                ' numbered ImpNazResc or ImpEstResc accessors, which end in a c index.
                Return dcNE2_EccImpNazRes
            End Get
        End Property
        
        Public ReadOnly Property NE2_EccImpEstResColumn() As DataColumn
            Get
                ' EccImpEstRes at 17 is the last suffix shared with NE7 to NE9, where it is index
                ' 6, the final one there as well.
                Return dcNE2_EccImpEstRes
            End Get
        End Property
        
        ''' <summary>
        ''' Debito and CreInd close each NE2 to NE6 group. The NE7 to NE9 groups use Credito
        ''' instead, and NE15 and NE21 use Cred. A lookup by suffix must use each spelling as it
        ''' stands.
        ''' </summary>
        Public ReadOnly Property NE2_DebitoColumn() As DataColumn
            Get
                ' Debito at index 18 occurs only in NE2 to NE6, five accessors, and no later group
                ' has a Debito suffix.
                Return dcNE2_Debito
            End Get
        End Property
        
        Public ReadOnly Property NE2_CreIndColumn() As DataColumn
            Get
                ' A StartsWith test on Cred returns Credito in NE7 to NE9 and Cred in NE15 and
                ' NE21, but not CreInd, which branches off at the fourth letter.
                Return dcNE2_CreInd
            End Get
        End Property
        
        ''' <summary>
        ''' NE3 starts the second copy of the nineteen-column layout. Bridator accessor names differ from
        ''' NE2's only in the digit, so using an NE2 accessor where NE3 was meant still compiles and
        ''' reads the other group's value.
        ''' </summary>
        Public ReadOnly Property NE3_CodEstColumn() As DataColumn
            Get
                ' The NE2 and NE3 versions return different fields, dcNE2_CodEst and dcNE3_CodEst,
                ' even though their names differ only in the digit.
                Return dcNE3_CodEst
            End Get
        End Property
        
        Public ReadOnly Property NE3_AnnoColumn() As DataColumn
            Get
                ' This is the second of the five Anno accessors, one for each group from 2 to 6.
                Return dcNE3_Anno
            End Get
        End Property
        
        Public ReadOnly Property NE3_ReddEstColumn() As DataColumn
            Get
                ' A routine moving values from NE2 to NE3 pairs this with NE2_ReddEstColumn by
                ' equal suffix.
                Return dcNE3_ReddEst
            End Get
        End Property
        
        Public ReadOnly Property NE3_ImpEstColumn() As DataColumn
            Get
                ' Counting the NE2 to NE6 run from 1, group g and index i sit at 19 × (g − 2) + i.
                ' For NE3_ImpEst, g = 3 and i = 4 give 23.
                Return dcNE3_ImpEst
            End Get
        End Property
        
        Public ReadOnly Property NE3_ReddCompColumn() As DataColumn
            Get
                ' ReddComp, index 5, sits at run position 24.
                Return dcNE3_ReddComp
            End Get
        End Property
        
        Public ReadOnly Property NE3_CrArt165Column() As DataColumn
            Get
                ' The 165 in this suffix is part of its text, as in NE2, so this is not a series
                ' index.
                Return dcNE3_CrArt165
            End Get
        End Property
        
        Public ReadOnly Property NE3_ImpLordaColumn() As DataColumn
            Get
                ' ImpLorda, index 7, sits at run position 26.
                Return dcNE3_ImpLorda
            End Get
        End Property
        
        Public ReadOnly Property NE3_AliquotaColumn() As DataColumn
            Get
                ' The Aliquota accessors for groups 2 to 6 sit at run positions 8, 27, 46, 65 and
                ' 84, nineteen apart. This one is 27.
                Return dcNE3_Aliquota
            End Get
        End Property
        
        Public ReadOnly Property NE3_EccImpNazColumn() As DataColumn
            Get
                ' EccImpNaz, index 9, sits at run position 28.
                Return dcNE3_EccImpNaz
            End Get
        End Property
        
        Public ReadOnly Property NE3_EccImpEstColumn() As DataColumn
            Get
                Return dcNE3_EccImpEst
            End Get
        End Property
        
        Public ReadOnly Property NE3_EccImpNazPrecColumn() As DataColumn
            Get
                ' EccImpNazPrec, index 11, sits at run position 30.
                Return dcNE3_EccImpNazPrec
            End Get
        End Property
        
        Public ReadOnly Property NE3_EccImpNazNegColumn() As DataColumn
            Get
                ' This is the second of the five Neg accessors.
                Return dcNE3_EccImpNazNeg
            End Get
        End Property
        
        Public ReadOnly Property NE3_CrEccNazPrecColumn() As DataColumn
            Get
                Return dcNE3_CrEccNazPrec
            End Get
        End Property
        
        Public ReadOnly Property NE3_EccImpEstPrecColumn() As DataColumn
            Get
                ' EccImpEstPrec, index 14, sits at run position 33.
                Return dcNE3_EccImpEstPrec
            End Get
        End Property
        
        Public ReadOnly Property NE3_CrEccEstPrecColumn() As DataColumn
            Get
                Return dcNE3_CrEccEstPrec
            End Get
        End Property
        
        Public ReadOnly Property NE3_EccImpNazResColumn() As DataColumn
            Get
                ' EccImpNazRes is index 16 here. Its NE7 to NE9 counterpart is at index 5.
                Return dcNE3_EccImpNazRes
            End Get
        End Property
        
        Public ReadOnly Property NE3_EccImpEstResColumn() As DataColumn
            Get
                Return dcNE3_EccImpEstRes
            End Get
        End Property
        
        Public ReadOnly Property NE3_DebitoColumn() As DataColumn
            Get
                ' Debito, index 18, sits at run position 37.
                Return dcNE3_Debito
            End Get
        End Property
        
        Public ReadOnly Property NE3_CreIndColumn() As DataColumn
            Get
                ' CreInd ends NE3 at run position 38, which is 19 × 2. NE4_CodEst follows at 39.
                Return dcNE3_CreInd
            End Get
        End Property
        
        ''' <summary>
        ''' Third copy of the nineteen-column layout, with the same suffix order as NE2 and NE3.
        ''' </summary>
        Public ReadOnly Property NE4_CodEstColumn() As DataColumn
            Get
                ' NE4_CodEst opens group 4 at run position 19 × 2 + 1 = 39.
                Return dcNE4_CodEst
            End Get
        End Property
        
        Public ReadOnly Property NE4_AnnoColumn() As DataColumn
            Get
                Return dcNE4_Anno
            End Get
        End Property
        
        Public ReadOnly Property NE4_ReddEstColumn() As DataColumn
            Get
                ' ReddEst, index 3, sits at run position 41.
                Return dcNE4_ReddEst
            End Get
        End Property
        
        Public ReadOnly Property NE4_ImpEstColumn() As DataColumn
            Get
                Return dcNE4_ImpEst
            End Get
        End Property
        
        Public ReadOnly Property NE4_ReddCompColumn() As DataColumn
            Get
                Return dcNE4_ReddComp
            End Get
        End Property
        
        Public ReadOnly Property NE4_CrArt165Column() As DataColumn
            Get
                Return dcNE4_CrArt165
            End Get
        End Property
        
        Public ReadOnly Property NE4_ImpLordaColumn() As DataColumn
            Get
                ' ImpLorda, index 7, sits at run position 45.
                Return dcNE4_ImpLorda
            End Get
        End Property
        
        Public ReadOnly Property NE4_AliquotaColumn() As DataColumn
            Get
                ' Aliquota is the third in the 8, 27, 46 sequence, at position 46.
                Return dcNE4_Aliquota
            End Get
        End Property
        
        Public ReadOnly Property NE4_EccImpNazColumn() As DataColumn
            Get
                ' EccImpNaz, index 9, sits at run position 47.
                Return dcNE4_EccImpNaz
            End Get
        End Property
        
        Public ReadOnly Property NE4_EccImpEstColumn() As DataColumn
            Get
                Return dcNE4_EccImpEst
            End Get
        End Property
        
        Public ReadOnly Property NE4_EccImpNazPrecColumn() As DataColumn
            Get
                ' EccImpNazPrec, index 11, sits at run position 49.
                Return dcNE4_EccImpNazPrec
            End Get
        End Property
        
        Public ReadOnly Property NE4_EccImpNazNegColumn() As DataColumn
            Get
                ' This is the third of the five Neg accessors, at position 50.
                Return dcNE4_EccImpNazNeg
            End Get
        End Property
        
        Public ReadOnly Property NE4_CrEccNazPrecColumn() As DataColumn
            Get
                Return dcNE4_CrEccNazPrec
            End Get
        End Property
        
        Public ReadOnly Property NE4_EccImpEstPrecColumn() As DataColumn
            Get
                ' EccImpEstPrec, index 14, sits at run position 52.
                Return dcNE4_EccImpEstPrec
            End Get
        End Property
        
        Public ReadOnly Property NE4_CrEccEstPrecColumn() As DataColumn
            Get
                Return dcNE4_CrEccEstPrec
            End Get
        End Property
        
        Public ReadOnly Property NE4_EccImpNazResColumn() As DataColumn
            Get
                ' EccImpNazRes, index 16, sits at run position 54.
                Return dcNE4_EccImpNazRes
            End Get
        End Property
        
        Public ReadOnly Property NE4_EccImpEstResColumn() As DataColumn
            Get
                Return dcNE4_EccImpEstRes
            End Get
        End Property
        
        Public ReadOnly Property NE4_DebitoColumn() As DataColumn
            Get
                ' Debito, index 18, sits at run position 56.
                Return dcNE4_Debito
            End Get
        End Property
        
        Public ReadOnly Property NE4_CreIndColumn() As DataColumn
            Get
                ' CreInd closes group 4 at run position 57, which is 19 × 3.
                Return dcNE4_CreInd
            End Get
        End Property
        
        ''' <summary>
        ''' Fourth copy of the nineteen-column layout.
        ''' </summary>
        Public ReadOnly Property NE5_CodEstColumn() As DataColumn
            Get
                ' Group 5 opens at run position 19 × 3 + 1 = 58.
                Return dcNE5_CodEst
            End Get
        End Property
        
        Public ReadOnly Property NE5_AnnoColumn() As DataColumn
            Get
                ' This is the fourth of the five Anno accessors, at position 59.
                Return dcNE5_Anno
            End Get
        End Property
        
        Public ReadOnly Property NE5_ReddEstColumn() As DataColumn
            Get
                Return dcNE5_ReddEst
            End Get
        End Property
        
        Public ReadOnly Property NE5_ImpEstColumn() As DataColumn
            Get
                ' ImpEst, index 4, sits at run position 61.
                Return dcNE5_ImpEst
            End Get
        End Property
        
        Public ReadOnly Property NE5_ReddCompColumn() As DataColumn
            Get
                Return dcNE5_ReddComp
            End Get
        End Property
        
        Public ReadOnly Property NE5_CrArt165Column() As DataColumn
            Get
                ' CrArt165, index 6, sits at run position 63.
                Return dcNE5_CrArt165
            End Get
        End Property
        
        Public ReadOnly Property NE5_ImpLordaColumn() As DataColumn
            Get
                Return dcNE5_ImpLorda
            End Get
        End Property
        
        Public ReadOnly Property NE5_AliquotaColumn() As DataColumn
            Get
                ' Aliquota sits at run position 65.
                Return dcNE5_Aliquota
            End Get
        End Property
        
        Public ReadOnly Property NE5_EccImpNazColumn() As DataColumn
            Get
                Return dcNE5_EccImpNaz
            End Get
        End Property
        
        Public ReadOnly Property NE5_EccImpEstColumn() As DataColumn
            Get
                ' EccImpEst, index 10, sits at run position 67.
                Return dcNE5_EccImpEst
            End Get
        End Property
        
        Public ReadOnly Property NE5_EccImpNazPrecColumn() As DataColumn
            Get
                Return dcNE5_EccImpNazPrec
            End Get
        End Property
        
        Public ReadOnly Property NE5_EccImpNazNegColumn() As DataColumn
            Get
                ' This is the fourth of the five Neg accessors, at position 69.
                Return dcNE5_EccImpNazNeg
            End Get
        End Property
        
        Public ReadOnly Property NE5_CrEccNazPrecColumn() As DataColumn
            Get
                Return dcNE5_CrEccNazPrec
            End Get
        End Property
        
        Public ReadOnly Property NE5_EccImpEstPrecColumn() As DataColumn
            Get
                ' EccImpEstPrec, index 14, sits at run position 71.
                Return dcNE5_EccImpEstPrec
            End Get
        End Property
        
        Public ReadOnly Property NE5_CrEccEstPrecColumn() As DataColumn
            Get
                Return dcNE5_CrEccEstPrec
            End Get
        End Property
        
        Public ReadOnly Property NE5_EccImpNazResColumn() As DataColumn
            Get
                ' EccImpNazRes, index 16, sits at run position 73.
                Return dcNE5_EccImpNazRes
            End Get
        End Property
        
        Public ReadOnly Property NE5_EccImpEstResColumn() As DataColumn
            Get
                Return dcNE5_EccImpEstRes
            End Get
        End Property
        
        Public ReadOnly Property NE5_DebitoColumn() As DataColumn
            Get
                ' Debito, index 18, sits at run position 75.
                Return dcNE5_Debito
            End Get
        End Property
        
        Public ReadOnly Property NE5_CreIndColumn() As DataColumn
            Get
                ' CreInd closes group 5 at run position 76, which is 19 × 4.
                Return dcNE5_CreInd
            End Get
        End Property
        
        ''' <summary>
        ''' Fifth and last copy of the nineteen-column layout, closing the run that began at NE2.
        ''' </summary>
        Public ReadOnly Property NE6_CodEstColumn() As DataColumn
            Get
                ' This opens the last nineteen-column group at run position 77. A loop over g from
                ' 2 to 6 ends with this group.
                Return dcNE6_CodEst
            End Get
        End Property
        
        Public ReadOnly Property NE6_AnnoColumn() As DataColumn
            Get
                ' This is the last of the five Anno accessors, at position 78.
                Return dcNE6_Anno
            End Get
        End Property
        
        Public ReadOnly Property NE6_ReddEstColumn() As DataColumn
            Get
                Return dcNE6_ReddEst
            End Get
        End Property
        
        Public ReadOnly Property NE6_ImpEstColumn() As DataColumn
            Get
                ' ImpEst sits at run position 80.
                Return dcNE6_ImpEst
            End Get
        End Property
        
        Public ReadOnly Property NE6_ReddCompColumn() As DataColumn
            Get
                Return dcNE6_ReddComp
            End Get
        End Property
        
        Public ReadOnly Property NE6_CrArt165Column() As DataColumn
            Get
                ' CrArt165 sits at run position 82.
                Return dcNE6_CrArt165
            End Get
        End Property
        
        Public ReadOnly Property NE6_ImpLordaColumn() As DataColumn
            Get
                Return dcNE6_ImpLorda
            End Get
        End Property
        
        Public ReadOnly Property NE6_AliquotaColumn() As DataColumn
            Get
                ' Aliquota sits at run position 84, the last value in the 8, 27, 46, 65, 84
                ' sequence.
                Return dcNE6_Aliquota
            End Get
        End Property
        
        Public ReadOnly Property NE6_EccImpNazColumn() As DataColumn
            Get
                Return dcNE6_EccImpNaz
            End Get
        End Property
        
        Public ReadOnly Property NE6_EccImpEstColumn() As DataColumn
            Get
                ' EccImpEst sits at run position 86.
                Return dcNE6_EccImpEst
            End Get
        End Property
        
        Public ReadOnly Property NE6_EccImpNazPrecColumn() As DataColumn
            Get
                Return dcNE6_EccImpNazPrec
            End Get
        End Property
        
        Public ReadOnly Property NE6_EccImpNazNegColumn() As DataColumn
            Get
                ' This is the fifth and last Neg accessor, at position 88.
                Return dcNE6_EccImpNazNeg
            End Get
        End Property
        
        Public ReadOnly Property NE6_CrEccNazPrecColumn() As DataColumn
            Get
                Return dcNE6_CrEccNazPrec
            End Get
        End Property
        
        Public ReadOnly Property NE6_EccImpEstPrecColumn() As DataColumn
            Get
                ' EccImpEstPrec sits at run position 90.
                Return dcNE6_EccImpEstPrec
            End Get
        End Property
        
        Public ReadOnly Property NE6_CrEccEstPrecColumn() As DataColumn
            Get
                Return dcNE6_CrEccEstPrec
            End Get
        End Property
        
        Public ReadOnly Property NE6_EccImpNazResColumn() As DataColumn
            Get
                ' EccImpNazRes sits at run position 92.
                Return dcNE6_EccImpNazRes
            End Get
        End Property
        
        Public ReadOnly Property NE6_EccImpEstResColumn() As DataColumn
            Get
                Return dcNE6_EccImpEstRes
            End Get
        End Property
        
        Public ReadOnly Property NE6_DebitoColumn() As DataColumn
            Get
                ' Debito sits at run position 94.
                Return dcNE6_Debito
            End Get
        End Property
        
        Public ReadOnly Property NE6_CreIndColumn() As DataColumn
            Get
                ' CreInd ends the run at position 95, which is 19 × 5. The six-column layout
                ' begins right after it.
                Return dcNE6_CreInd
            End Get
        End Property
        
        ''' <summary>
        ''' NE7, NE8 and NE9 share a shorter six-column layout: CodEst, EccImpNaz, EccImpEst,
        ''' Credito, EccImpNazRes, EccImpEstRes. That gives 3 times 6, or 18 accessors. These groups
        ''' have no Anno, ReddEst, Debito or CreInd, so a routine written for the NE2 to NE6 layout
        ''' cannot be pointed at them unchanged.
        ''' </summary>
        Public ReadOnly Property NE7_CodEstColumn() As DataColumn
            Get
                ' In the NE7 to NE9 run, group g and index j sit at 6 × (g − 7) + j, counting from
                ' 1. NE7_CodEst is therefore 1.
                Return dcNE7_CodEst
            End Get
        End Property
        
        Public ReadOnly Property NE7_EccImpNazColumn() As DataColumn
            Get
                ' EccImpNaz is index 2 here but index 9 in NE2 to NE6, so code copying between the
                ' layouts has to map by suffix, not by index.
                Return dcNE7_EccImpNaz
            End Get
        End Property
        
        Public ReadOnly Property NE7_EccImpEstColumn() As DataColumn
            Get
                ' EccImpEst is index 3 here and index 10 in the nineteen-column layout.
                Return dcNE7_EccImpEst
            End Get
        End Property
        
        Public ReadOnly Property NE7_CreditoColumn() As DataColumn
            Get
                ' Credito, index 4, is the one suffix here with no NE2 to NE6 counterpart. The
                ' other five map to indexes 1, 9, 10, 16 and 17 of that layout.
                Return dcNE7_Credito
            End Get
        End Property
        
        Public ReadOnly Property NE7_EccImpNazResColumn() As DataColumn
            Get
                ' EccImpNazRes is index 5 here and index 16 in NE2 to NE6.
                Return dcNE7_EccImpNazRes
            End Get
        End Property
        
        Public ReadOnly Property NE7_EccImpEstResColumn() As DataColumn
            Get
                ' EccImpEstRes, index 6, is the last of NE7. NE8_CodEst follows at run position 7.
                Return dcNE7_EccImpEstRes
            End Get
        End Property
        
        ''' <summary>
        ''' Second copy of the six-column layout.
        ''' </summary>
        Public ReadOnly Property NE8_CodEstColumn() As DataColumn
            Get
                ' NE8_CodEst sits at 6 × 1 + 1 = 7 in the NE7 to NE9 run.
                Return dcNE8_CodEst
            End Get
        End Property
        
        Public ReadOnly Property NE8_EccImpNazColumn() As DataColumn
            Get
                ' EccImpNaz sits at run position 8.
                Return dcNE8_EccImpNaz
            End Get
        End Property
        
        Public ReadOnly Property NE8_EccImpEstColumn() As DataColumn
            Get
                Return dcNE8_EccImpEst
            End Get
        End Property
        
        Public ReadOnly Property NE8_CreditoColumn() As DataColumn
            Get
                ' This is the second Credito accessor, at run position 10.
                Return dcNE8_Credito
            End Get
        End Property
        
        Public ReadOnly Property NE8_EccImpNazResColumn() As DataColumn
            Get
                Return dcNE8_EccImpNazRes
            End Get
        End Property
        
        Public ReadOnly Property NE8_EccImpEstResColumn() As DataColumn
            Get
                ' EccImpEstRes closes NE8 at run position 12.
                Return dcNE8_EccImpEstRes
            End Get
        End Property
        
        ''' <summary>
        ''' Third copy of the six-column layout.
        ''' </summary>
        Public ReadOnly Property NE9_CodEstColumn() As DataColumn
            Get
                ' NE9_CodEst sits at 6 × 2 + 1 = 13.
                Return dcNE9_CodEst
            End Get
        End Property
        
        Public ReadOnly Property NE9_EccImpNazColumn() As DataColumn
            Get
                Return dcNE9_EccImpNaz
            End Get
        End Property
        
        Public ReadOnly Property NE9_EccImpEstColumn() As DataColumn
            Get
                Return dcNE9_EccImpEst
            End Get
        End Property
        
        Public ReadOnly Property NE9_CreditoColumn() As DataColumn
            Get
                ' This is the last of the three Credito accessors, at run position 16.
                Return dcNE9_Credito
            End Get
        End Property
        
        Public ReadOnly Property NE9_EccImpNazResColumn() As DataColumn
            Get
                Return dcNE9_EccImpNazRes
            End Get
        End Property
        
        Public ReadOnly Property NE9_EccImpEstResColumn() As DataColumn
            Get
                ' This ends the NE7 to NE9 run at position 18. NE10 follows with a different
                ' layout.
                Return dcNE9_EccImpEstRes
            End Get
        End Property
        
        ''' <summary>
        ''' NE10 opens a block that runs through NE15. The block has CodEst, Art168ter and CasiPar,
        ''' then nine EccImpNaz columns, nine EccImpEst columns, eight ImpNazRes columns, eight
        ''' ImpEstRes columns, and TotNaz, TotEst, Cred, ValRif and QuoImpBranch. That is 3 + 9 + 9
        ''' + 8 + 8 + 5 = 42 columns. The same block repeats from NE16 to NE21, and from NE22 the
        ''' pattern starts again.
        ''' </summary>
        Public ReadOnly Property NE10_CodEstColumn() As DataColumn
            Get
                ' NE10 holds only three of the block's 42 accessors. The other 39 are spread over
                ' NE11 to NE15 as 9 + 9 + 8 + 8 + 5, one kind of column per group.
                Return dcNE10_CodEst
            End Get
        End Property
        
        Public ReadOnly Property NE10_Art168terColumn() As DataColumn
            Get
                ' Art168ter carries digits inside the suffix, like CrArt165. A parser that reads
                ' the first run of digits after the underscore gets 168, not a series index.
                Return dcNE10_Art168ter
            End Get
        End Property
        
        Public ReadOnly Property NE10_CasiParColumn() As DataColumn
            Get
                ' CasiPar is the last single accessor before the numbered c series starts under
                ' NE11.
                Return dcNE10_CasiPar
            End Get
        End Property
        
        ''' <summary>
        ''' Numbered series: the suffix runs c1 to c9, nine columns in all.
        ''' </summary>
        Public ReadOnly Property NE11_EccImpNazc1Column() As DataColumn
            Get
                ' The series index is the digit after the final c, so EccImpNazc1 gives 1. Each
                ' index in this class is a single digit, c1 to c9, so reading the last character
                ' is enough here.
                Return dcNE11_EccImpNazc1
            End Get
        End Property
        
        Public ReadOnly Property NE11_EccImpNazc2Column() As DataColumn
            Get
                ' Adding 6 to the group gives NE17_EccImpNazc2, and adding 12 gives
                ' NE23_EccImpNazc2, the same suffix in the next two blocks.
                Return dcNE11_EccImpNazc2
            End Get
        End Property
        
        Public ReadOnly Property NE11_EccImpNazc3Column() As DataColumn
            Get
                ' Dropping the trailing c3 leaves EccImpNaz, the same text as index 9 of the NE2
                ' layout. A stem lookup therefore lumps this with NE2_EccImpNaz to NE6_EccImpNaz.
                Return dcNE11_EccImpNazc3
            End Get
        End Property
        
        Public ReadOnly Property NE11_EccImpNazc4Column() As DataColumn
            Get
                ' c4 pairs by suffix with NE12_EccImpEstc4, NE13_ImpNazResc4 and NE14_ImpEstResc4,
                ' one from each numbered group of the block.
                Return dcNE11_EccImpNazc4
            End Get
        End Property
        
        Public ReadOnly Property NE11_EccImpNazc5Column() As DataColumn
            Get
                ' For a one-based index k, the ck accessor is the kth in NE11. For k = 5 that is
                ' this one, at block position 3 + 5 = 8.
                Return dcNE11_EccImpNazc5
            End Get
        End Property
        
        Public ReadOnly Property NE11_EccImpNazc6Column() As DataColumn
            Get
                Return dcNE11_EccImpNazc6
            End Get
        End Property
        
        Public ReadOnly Property NE11_EccImpNazc7Column() As DataColumn
            Get
                Return dcNE11_EccImpNazc7
            End Get
        End Property
        
        Public ReadOnly Property NE11_EccImpNazc8Column() As DataColumn
            Get
                Return dcNE11_EccImpNazc8
            End Get
        End Property
        
        Public ReadOnly Property NE11_EccImpNazc9Column() As DataColumn
            Get
                ' c9 is the highest index in the class. A loop from 1 to 9 ends here, while loops
                ' over NE13 or NE14 run from 2 to 9.
                Return dcNE11_EccImpNazc9
            End Get
        End Property
        
        ''' <summary>
        ''' Same c1 to c9 numbering as the NE11 series just above, so NE11 c4 and NE12 c4 share a
        ''' suffix.
        ''' </summary>
        Public ReadOnly Property NE12_EccImpEstc1Column() As DataColumn
            Get
                ' EccImpEstc1 and EccImpNazc1 are the only c1 accessors in the NE10 block.
                Return dcNE12_EccImpEstc1
            End Get
        End Property
        
        Public ReadOnly Property NE12_EccImpEstc2Column() As DataColumn
            Get
                ' NE12 plus 6 gives NE18_EccImpEstc2.
                Return dcNE12_EccImpEstc2
            End Get
        End Property
        
        Public ReadOnly Property NE12_EccImpEstc3Column() As DataColumn
            Get
                Return dcNE12_EccImpEstc3
            End Get
        End Property
        
        Public ReadOnly Property NE12_EccImpEstc4Column() As DataColumn
            Get
                Return dcNE12_EccImpEstc4
            End Get
        End Property
        
        Public ReadOnly Property NE12_EccImpEstc5Column() As DataColumn
            Get
                ' c5 sits at block position 3 + 9 + 5 = 17.
                Return dcNE12_EccImpEstc5
            End Get
        End Property
        
        Public ReadOnly Property NE12_EccImpEstc6Column() As DataColumn
            Get
                Return dcNE12_EccImpEstc6
            End Get
        End Property
        
        Public ReadOnly Property NE12_EccImpEstc7Column() As DataColumn
            Get
                Return dcNE12_EccImpEstc7
            End Get
        End Property
        
        Public ReadOnly Property NE12_EccImpEstc8Column() As DataColumn
            Get
                Return dcNE12_EccImpEstc8
            End Get
        End Property
        
        Public ReadOnly Property NE12_EccImpEstc9Column() As DataColumn
            Get
                ' c9 closes NE12 at block position 3 + 9 + 9 = 21 of 42.
                Return dcNE12_EccImpEstc9
            End Get
        End Property
        
        ''' <summary>
        ''' In this file this series starts at c2, not c1, so it holds eight columns where NE11 and
        ''' NE12 hold nine. A loop over the suffixes has to start at 2 here. Pairing by suffix with
        ''' NE11 leaves NE11 c1 with no partner: c2 pairs with c2, up to c9 with c9.
        ''' </summary>
        Public ReadOnly Property NE13_ImpNazResc2Column() As DataColumn
            Get
                ' ImpNazResc lacks the Ecc start of EccImpNazc and EccImpNazRes. A Contains test
                ' on EccImpNaz skips this series, while one on ImpNaz takes it in.
                Return dcNE13_ImpNazResc2
            End Get
        End Property
        
        Public ReadOnly Property NE13_ImpNazResc3Column() As DataColumn
            Get
                Return dcNE13_ImpNazResc3
            End Get
        End Property
        
        Public ReadOnly Property NE13_ImpNazResc4Column() As DataColumn
            Get
                ' Because the run starts at c2, ck is the (k − 1)th accessor of NE13, so c4 is the
                ' third.
                Return dcNE13_ImpNazResc4
            End Get
        End Property
        
        Public ReadOnly Property NE13_ImpNazResc5Column() As DataColumn
            Get
                Return dcNE13_ImpNazResc5
            End Get
        End Property
        
        Public ReadOnly Property NE13_ImpNazResc6Column() As DataColumn
            Get
                ' c6 is the fifth of eight, at block position 21 + 5 = 26.
                Return dcNE13_ImpNazResc6
            End Get
        End Property
        
        Public ReadOnly Property NE13_ImpNazResc7Column() As DataColumn
            Get
                Return dcNE13_ImpNazResc7
            End Get
        End Property
        
        Public ReadOnly Property NE13_ImpNazResc8Column() As DataColumn
            Get
                Return dcNE13_ImpNazResc8
            End Get
        End Property
        
        Public ReadOnly Property NE13_ImpNazResc9Column() As DataColumn
            Get
                ' c9 ends NE13 at block position 21 + 8 = 29.
                Return dcNE13_ImpNazResc9
            End Get
        End Property
        
        ''' <summary>
        ''' Also starts at c2, matching NE13 rather than NE11 and NE12. The same start-at-2 rule
        ''' applies to any loop over these suffixes.
        ''' </summary>
        Public ReadOnly Property NE14_ImpEstResc2Column() As DataColumn
            Get
                ' ImpEstResc2 pairs with NE13_ImpNazResc2 by suffix. Both runs hold eight
                ' accessors, c2 to c9.
                Return dcNE14_ImpEstResc2
            End Get
        End Property
        
        Public ReadOnly Property NE14_ImpEstResc3Column() As DataColumn
            Get
                Return dcNE14_ImpEstResc3
            End Get
        End Property
        
        Public ReadOnly Property NE14_ImpEstResc4Column() As DataColumn
            Get
                ' c4 is the third accessor here, since k − 1 = 3.
                Return dcNE14_ImpEstResc4
            End Get
        End Property
        
        Public ReadOnly Property NE14_ImpEstResc5Column() As DataColumn
            Get
                Return dcNE14_ImpEstResc5
            End Get
        End Property
        
        Public ReadOnly Property NE14_ImpEstResc6Column() As DataColumn
            Get
                Return dcNE14_ImpEstResc6
            End Get
        End Property
        
        Public ReadOnly Property NE14_ImpEstResc7Column() As DataColumn
            Get
                Return dcNE14_ImpEstResc7
            End Get
        End Property
        
        Public ReadOnly Property NE14_ImpEstResc8Column() As DataColumn
            Get
                Return dcNE14_ImpEstResc8
            End Get
        End Property
        
        Public ReadOnly Property NE14_ImpEstResc9Column() As DataColumn
            Get
                ' c9 ends NE14 at block position 29 + 8 = 37.
                Return dcNE14_ImpEstResc9
            End Get
        End Property
        
        ''' <summary>
        ''' NE15 closes the NE10 block with five single columns and no numbered suffix. Cred here is
        ''' spelled differently from Credito in NE7 to NE9.
        ''' </summary>
        Public ReadOnly Property NE15_TotNazColumn() As DataColumn
            Get
                ' TotNaz is block position 38. The five NE15 accessors fill positions 38 to 42.
                Return dcNE15_TotNaz
            End Get
        End Property
        
        Public ReadOnly Property NE15_TotEstColumn() As DataColumn
            Get
                ' TotEst follows TotNaz, in the same Naz-before-Est order the numbered groups use:
                ' NE11 before NE12 and NE13 before NE14.
                Return dcNE15_TotEst
            End Get
        End Property
        
        Public ReadOnly Property NE15_CredColumn() As DataColumn
            Get
                ' A StartsWith test on Cred matches both this and the Credito accessors of NE7 to
                ' NE9. Only an exact comparison keeps Cred on its own.
                Return dcNE15_Cred
            End Get
        End Property
        
        Public ReadOnly Property NE15_ValRifColumn() As DataColumn
            Get
                ' ValRif sits at block position 41.
                Return dcNE15_ValRif
            End Get
        End Property
        
        Public ReadOnly Property NE15_QuoImpBranchColumn() As DataColumn
            Get
                ' QuoImpBranch closes the block at position 42. NE16 starts the repeat.
                Return dcNE15_QuoImpBranch
            End Get
        End Property
        
        ''' <summary>
        ''' NE16 repeats NE10's layout. Matching groups are 6 apart: NE10, NE16 and NE22 pair up, as
        ''' do NE11, NE17 and NE23, and NE15 and NE21. A group number therefore maps to bridator
        ''' counterpart in the next block by adding 6, so NE13 plus 6 gives NE19.
        ''' </summary>
        Public ReadOnly Property NE16_CodEstColumn() As DataColumn
            Get
                ' NE16_CodEst is the 43rd accessor counted from NE10_CodEst, that is 42 + 1, and
                ' the first of the second block.
                Return dcNE16_CodEst
            End Get
        End Property
        
        Public ReadOnly Property NE16_Art168terColumn() As DataColumn
            Get
                ' NE10, NE16 and NE22 each hold one Art168ter accessor.
                Return dcNE16_Art168ter
            End Get
        End Property
        
        Public ReadOnly Property NE16_CasiParColumn() As DataColumn
            Get
                Return dcNE16_CasiPar
            End Get
        End Property
        
        ''' <summary>
        ''' Counterpart of NE11, with the same c1 to c9 numbering.
        ''' </summary>
        Public ReadOnly Property NE17_EccImpNazc1Column() As DataColumn
            Get
                ' NE17 minus 6 gives NE11, so this accessor matches NE11_EccImpNazc1 by both
                ' suffix and index.
                Return dcNE17_EccImpNazc1
            End Get
        End Property
        
        Public ReadOnly Property NE17_EccImpNazc2Column() As DataColumn
            Get
                Return dcNE17_EccImpNazc2
            End Get
        End Property
        
        Public ReadOnly Property NE17_EccImpNazc3Column() As DataColumn
            Get
                Return dcNE17_EccImpNazc3
            End Get
        End Property
        
        Public ReadOnly Property NE17_EccImpNazc4Column() As DataColumn
            Get
                Return dcNE17_EccImpNazc4
            End Get
        End Property
        
        Public ReadOnly Property NE17_EccImpNazc5Column() As DataColumn
            Get
                ' c5 is the fifth of nine.
                Return dcNE17_EccImpNazc5
            End Get
        End Property
        
        Public ReadOnly Property NE17_EccImpNazc6Column() As DataColumn
            Get
                Return dcNE17_EccImpNazc6
            End Get
        End Property
        
        Public ReadOnly Property NE17_EccImpNazc7Column() As DataColumn
            Get
                Return dcNE17_EccImpNazc7
            End Get
        End Property
        
        Public ReadOnly Property NE17_EccImpNazc8Column() As DataColumn
            Get
                Return dcNE17_EccImpNazc8
            End Get
        End Property
        
        Public ReadOnly Property NE17_EccImpNazc9Column() As DataColumn
            Get
                ' c9 closes NE17 at second-block position 12.
                Return dcNE17_EccImpNazc9
            End Get
        End Property
        
        ''' <summary>
        ''' Counterpart of NE12, with the same c1 to c9 numbering.
        ''' </summary>
        Public ReadOnly Property NE18_EccImpEstc1Column() As DataColumn
            Get
                ' With NE17_EccImpNazc1, this is one of the two c1 accessors in the second block.
                Return dcNE18_EccImpEstc1
            End Get
        End Property
        
        Public ReadOnly Property NE18_EccImpEstc2Column() As DataColumn
            Get
                Return dcNE18_EccImpEstc2
            End Get
        End Property
        
        Public ReadOnly Property NE18_EccImpEstc3Column() As DataColumn
            Get
                Return dcNE18_EccImpEstc3
            End Get
        End Property
        
        Public ReadOnly Property NE18_EccImpEstc4Column() As DataColumn
            Get
                Return dcNE18_EccImpEstc4
            End Get
        End Property
        
        Public ReadOnly Property NE18_EccImpEstc5Column() As DataColumn
            Get
                Return dcNE18_EccImpEstc5
            End Get
        End Property
        
        Public ReadOnly Property NE18_EccImpEstc6Column() As DataColumn
            Get
                Return dcNE18_EccImpEstc6
            End Get
        End Property
        
        Public ReadOnly Property NE18_EccImpEstc7Column() As DataColumn
            Get
                Return dcNE18_EccImpEstc7
            End Get
        End Property
        
        Public ReadOnly Property NE18_EccImpEstc8Column() As DataColumn
            Get
                Return dcNE18_EccImpEstc8
            End Get
        End Property
        
        Public ReadOnly Property NE18_EccImpEstc9Column() As DataColumn
            Get
                ' c9 ends NE18 at second-block position 21.
                Return dcNE18_EccImpEstc9
            End Get
        End Property
        
        ''' <summary>
        ''' Counterpart of NE13. It starts at c2, so there are eight columns, not nine.
        ''' </summary>
        Public ReadOnly Property NE19_ImpNazResc2Column() As DataColumn
            Get
                ' NE19 minus 6 is NE13, and this series likewise starts at c2, so the two pair
                ' accessor for accessor.
                Return dcNE19_ImpNazResc2
            End Get
        End Property
        
        Public ReadOnly Property NE19_ImpNazResc3Column() As DataColumn
            Get
                Return dcNE19_ImpNazResc3
            End Get
        End Property
        
        Public ReadOnly Property NE19_ImpNazResc4Column() As DataColumn
            Get
                Return dcNE19_ImpNazResc4
            End Get
        End Property
        
        Public ReadOnly Property NE19_ImpNazResc5Column() As DataColumn
            Get
                Return dcNE19_ImpNazResc5
            End Get
        End Property
        
        Public ReadOnly Property NE19_ImpNazResc6Column() As DataColumn
            Get
                Return dcNE19_ImpNazResc6
            End Get
        End Property
        
        Public ReadOnly Property NE19_ImpNazResc7Column() As DataColumn
            Get
                Return dcNE19_ImpNazResc7
            End Get
        End Property
        
        Public ReadOnly Property NE19_ImpNazResc8Column() As DataColumn
            Get
                Return dcNE19_ImpNazResc8
            End Get
        End Property
        
        Public ReadOnly Property NE19_ImpNazResc9Column() As DataColumn
            Get
                ' c9 ends NE19 at second-block position 29.
                Return dcNE19_ImpNazResc9
            End Get
        End Property
        
        ''' <summary>
        ''' Counterpart of NE14. It also starts at c2.
        ''' </summary>
        Public ReadOnly Property NE20_ImpEstResc2Column() As DataColumn
            Get
                ' This pairs with NE19_ImpNazResc2 by suffix.
                Return dcNE20_ImpEstResc2
            End Get
        End Property
        
        Public ReadOnly Property NE20_ImpEstResc3Column() As DataColumn
            Get
                Return dcNE20_ImpEstResc3
            End Get
        End Property
        
        Public ReadOnly Property NE20_ImpEstResc4Column() As DataColumn
            Get
                Return dcNE20_ImpEstResc4
            End Get
        End Property
        
        Public ReadOnly Property NE20_ImpEstResc5Column() As DataColumn
            Get
                Return dcNE20_ImpEstResc5
            End Get
        End Property
        
        Public ReadOnly Property NE20_ImpEstResc6Column() As DataColumn
            Get
                Return dcNE20_ImpEstResc6
            End Get
        End Property
        
        Public ReadOnly Property NE20_ImpEstResc7Column() As DataColumn
            Get
                Return dcNE20_ImpEstResc7
            End Get
        End Property
        
        Public ReadOnly Property NE20_ImpEstResc8Column() As DataColumn
            Get
                Return dcNE20_ImpEstResc8
            End Get
        End Property
        
        Public ReadOnly Property NE20_ImpEstResc9Column() As DataColumn
            Get
                ' c9 ends NE20 at second-block position 37.
                Return dcNE20_ImpEstResc9
            End Get
        End Property
        
        ''' <summary>
        ''' Counterpart of NE15. It closes the NE16 block with the same five columns in the same
        ''' order.
        ''' </summary>
        Public ReadOnly Property NE21_TotNazColumn() As DataColumn
            Get
                ' TotNaz sits at block position 38, the same place NE15_TotNaz holds in the first
                ' block.
                Return dcNE21_TotNaz
            End Get
        End Property
        
        Public ReadOnly Property NE21_TotEstColumn() As DataColumn
            Get
                Return dcNE21_TotEst
            End Get
        End Property
        
        Public ReadOnly Property NE21_CredColumn() As DataColumn
            Get
                ' NE15 and NE21 hold the only two Cred accessors.
                Return dcNE21_Cred
            End Get
        End Property
        
        Public ReadOnly Property NE21_ValRifColumn() As DataColumn
            Get
                Return dcNE21_ValRif
            End Get
        End Property
        
        Public ReadOnly Property NE21_QuoImpBranchColumn() As DataColumn
            Get
                ' QuoImpBranch closes the second block at position 42, and NE22 follows.
                Return dcNE21_QuoImpBranch
            End Get
        End Property
        
        ''' <summary>
        ''' NE22 starts the third copy of the NE10 layout. It is 12 group numbers after NE10 and 6
        ''' after NE16.
        ''' </summary>
        Public ReadOnly Property NE22_CodEstColumn() As DataColumn
            Get
                ' Twelve after NE10 means two steps of 6: 10, 16, 22.
                Return dcNE22_CodEst
            End Get
        End Property
        
        Public ReadOnly Property NE22_Art168terColumn() As DataColumn
            Get
                ' This is the third and last Art168ter accessor.
                Return dcNE22_Art168ter
            End Get
        End Property
        
        Public ReadOnly Property NE22_CasiParColumn() As DataColumn
            Get
                Return dcNE22_CasiPar
            End Get
        End Property
        
        ''' <summary>
        ''' Counterpart of NE11 and NE17, with the same c1 to c9 numbering.
        ''' </summary>
        Public ReadOnly Property NE23_EccImpNazc1Column() As DataColumn
            Get
                ' NE23 minus 12 gives NE11, and minus 6 gives NE17. All three hold the same c1 to
                ' c9 series.
                Return dcNE23_EccImpNazc1
            End Get
        End Property
        
        Public ReadOnly Property NE23_EccImpNazc2Column() As DataColumn
            Get
                Return dcNE23_EccImpNazc2
            End Get
        End Property
        
        Public ReadOnly Property NE23_EccImpNazc3Column() As DataColumn
            Get
                Return dcNE23_EccImpNazc3
            End Get
        End Property
        
        Public ReadOnly Property NE23_EccImpNazc4Column() As DataColumn
            Get
                Return dcNE23_EccImpNazc4
            End Get
        End Property
        
        Public ReadOnly Property NE23_EccImpNazc5Column() As DataColumn
            Get
                Return dcNE23_EccImpNazc5
            End Get
        End Property
        
        Public ReadOnly Property NE23_EccImpNazc6Column() As DataColumn
            Get
                Return dcNE23_EccImpNazc6
            End Get
        End Property
        
        Public ReadOnly Property NE23_EccImpNazc7Column() As DataColumn
            Get
                Return dcNE23_EccImpNazc7
            End Get
        End Property
        
        Public ReadOnly Property NE23_EccImpNazc8Column() As DataColumn
            Get
                Return dcNE23_EccImpNazc8
            End Get
        End Property
        
        Public ReadOnly Property NE23_EccImpNazc9Column() As DataColumn
            Get
                ' c9 closes NE23 at third-block position 12.
                Return dcNE23_EccImpNazc9
            End Get
        End Property
        
        ''' <summary>
        ''' Counterpart of NE12 and NE18, with the same c1 to c9 numbering.
        ''' </summary>
        Public ReadOnly Property NE24_EccImpEstc1Column() As DataColumn
            Get
                ' NE24 minus 12 gives NE12.
                Return dcNE24_EccImpEstc1
            End Get
        End Property
        
        Public ReadOnly Property NE24_EccImpEstc2Column() As DataColumn
            Get
                Return dcNE24_EccImpEstc2
            End Get
        End Property
        
        Public ReadOnly Property NE24_EccImpEstc3Column() As DataColumn
            Get
                Return dcNE24_EccImpEstc3
            End Get
        End Property
        
        Public ReadOnly Property NE24_EccImpEstc4Column() As DataColumn
            Get
                Return dcNE24_EccImpEstc4
            End Get
        End Property
        
        Public ReadOnly Property NE24_EccImpEstc5Column() As DataColumn
            Get
                Return dcNE24_EccImpEstc5
            End Get
        End Property
        
        Public ReadOnly Property NE24_EccImpEstc6Column() As DataColumn
            Get
                Return dcNE24_EccImpEstc6
            End Get
        End Property
        
        Public ReadOnly Property NE24_EccImpEstc7Column() As DataColumn
            Get
                Return dcNE24_EccImpEstc7
            End Get
        End Property
        
        Public ReadOnly Property NE24_EccImpEstc8Column() As DataColumn
            Get
                Return dcNE24_EccImpEstc8
            End Get
        End Property
        
        Public ReadOnly Property NE24_EccImpEstc9Column() As DataColumn
            Get
                ' c9 ends NE24 at third-block position 21.
                Return dcNE24_EccImpEstc9
            End Get
        End Property
        
        ''' <summary>
        ''' Counterpart of NE13 and NE19. Here too the series begins at c2.
        ''' </summary>
        Public ReadOnly Property NE25_ImpNazResc2Column() As DataColumn
            Get
                ' NE25 minus 12 gives NE13. Here ck is the (k − 1)th accessor of the group.
                Return dcNE25_ImpNazResc2
            End Get
        End Property
        
        Public ReadOnly Property NE25_ImpNazResc3Column() As DataColumn
            Get
                Return dcNE25_ImpNazResc3
            End Get
        End Property
        
        Public ReadOnly Property NE25_ImpNazResc4Column() As DataColumn
            Get
                Return dcNE25_ImpNazResc4
            End Get
        End Property
        
        Public ReadOnly Property NE25_ImpNazResc5Column() As DataColumn
            Get
                Return dcNE25_ImpNazResc5
            End Get
        End Property
        
        Public ReadOnly Property NE25_ImpNazResc6Column() As DataColumn
            Get
                Return dcNE25_ImpNazResc6
            End Get
        End Property
        
        Public ReadOnly Property NE25_ImpNazResc7Column() As DataColumn
            Get
                Return dcNE25_ImpNazResc7
            End Get
        End Property
        
        Public ReadOnly Property NE25_ImpNazResc8Column() As DataColumn
            Get
                Return dcNE25_ImpNazResc8
            End Get
        End Property
        
        Public ReadOnly Property NE25_ImpNazResc9Column() As DataColumn
            Get
                ' c9 ends NE25 at third-block position 29.
                Return dcNE25_ImpNazResc9
            End Get
        End Property
        
        ''' <summary>
        ''' Counterpart of NE14 and NE20. The series begins at c2, like the other ImpEstRes runs.
        ''' </summary>
        Public ReadOnly Property NE26_ImpEstResc2Column() As DataColumn
            Get
                ' This pairs by suffix with NE25_ImpNazResc2, as NE20 does with NE19.
                Return dcNE26_ImpEstResc2
            End Get
        End Property
        
        Public ReadOnly Property NE26_ImpEstResc3Column() As DataColumn
            Get
                Return dcNE26_ImpEstResc3
            End Get
        End Property
        
        Public ReadOnly Property NE26_ImpEstResc4Column() As DataColumn
            Get
                Return dcNE26_ImpEstResc4
            End Get
        End Property
        
        Public ReadOnly Property NE26_ImpEstResc5Column() As DataColumn
            Get
                Return dcNE26_ImpEstResc5
            End Get
        End Property
        
        Public ReadOnly Property NE26_ImpEstResc6Column() As DataColumn
            Get
                Return dcNE26_ImpEstResc6
            End Get
        End Property
        
        Public ReadOnly Property NE26_ImpEstResc7Column() As DataColumn
            Get
                ' With the run starting at c2, c7 is the sixth accessor of NE26, since k − 1 = 6.
                Return dcNE26_ImpEstResc7
            End Get
        End Property
        
    End Class
    
End Class
