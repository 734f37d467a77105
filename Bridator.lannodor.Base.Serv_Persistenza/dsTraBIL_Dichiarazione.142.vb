Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _BIL_088DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each getter returns the DataColumn held in bridator field and creates nothing. It therefore
        ''' returns Nothing while that field is unassigned. Every call hands back the same instance,
        ''' not a copy, so a change to bridator properties is seen by every caller. Indexing a row with
        ''' one of these columns, as row(column), avoids a lookup by name string and keeps working
        ''' if a column is renamed. ADO.NET throws ArgumentException when the column passed to a row
        ''' indexer belongs to another table. The order of properties in this file has no effect on
        ''' column ordinals, which follow only the order in which columns are added to the Columns
        ''' collection.
        ''' </summary>
        Public ReadOnly Property RichC_N21Column() As DataColumn
            Get
                ' The getter hands back the field reference directly, with no lazy creation, check
                ' or conversion. N21 is the first of the 40 RichC_ accessors. Its partners
                ' CompC_N21 and ErroC_N21 stand 18th in their own blocks, after the 17 leading
                ' suffixes that have no RichC_ form (17 + 1 = 18).
                Return dcRichC_N21
            End Get
        End Property

        ''' <summary>
        ''' The RichC_, CompC_ and ErroC_ blocks list the suffixes from N21 to N60 in the same
        ''' order. A new code placed at the same position in all three keeps the blocks comparable
        ''' line by line.
        ''' </summary>
        Public ReadOnly Property RichC_N22Column() As DataColumn
            Get
                ' N22 is one of the 19 suffixes that also have a BilC_ accessor, so four getters
                ' here reach a column ending in N22: RichC_N22, CompC_N22, ErroC_N22 and BilC_N22.
                ' Code that touches every column for this suffix has to include all four.
                Return dcRichC_N22
            End Get
        End Property

        ''' <summary>
        ''' This is position 3 in the RichC_ block, which maps to position 20 in the CompC_ and
        ''' ErroC_ blocks (17 + 3). BilC_N23 also exists, so N23 has four accessors, the same as
        ''' N22.
        ''' </summary>
        Public ReadOnly Property RichC_N23Column() As DataColumn
            Get
                ' The numbering jumps from N23 to N25. No accessor ends in N24 under any prefix in
                ' this class, so names built from consecutive numbers would ask for a column this
                ' class does not expose.
                Return dcRichC_N23
            End Get
        End Property

        ''' <summary>
        ''' N25 has no BilC_ partner, so only the RichC_, CompC_ and ErroC_ accessors carry this
        ''' suffix.
        ''' </summary>
        Public ReadOnly Property RichC_N25Column() As DataColumn
            Get
                ' Position 4 here maps to position 21 in the CompC_ and ErroC_ blocks (17 + 4),
                ' which is where CompC_N25 and ErroC_N25 sit.
                Return dcRichC_N25
            End Get
        End Property

        ''' <summary>
        ''' N26 has a BilC_ accessor as well, declared later as the tenth BilC_ getter.
        ''' </summary>
        Public ReadOnly Property RichC_N26Column() As DataColumn
            Get
                Return dcRichC_N26
            End Get
        End Property

        ''' <summary>
        ''' This is position 6 here and 23 in the CompC_ and ErroC_ blocks. BilC_N27 also exists, as
        ''' the eleventh BilC_ getter.
        ''' </summary>
        Public ReadOnly Property RichC_N27Column() As DataColumn
            Get
                Return dcRichC_N27
            End Get
        End Property

        ''' <summary>
        ''' N90 sits between N27 and N28 here and at the same place in the CompC_ and ErroC_ blocks.
        ''' Suffix order in these blocks is not ascending, so code must look columns up by name or
        ''' accessor, never by a position derived from the number.
        ''' </summary>
        Public ReadOnly Property RichC_N90Column() As DataColumn
            Get
                ' The suffix number gives no hint of where this getter stands. It is 7th here and
                ' 24th in the CompC_ and ErroC_ blocks, so a list sorted by number would not line
                ' up with these declarations.
                Return dcRichC_N90
            End Get
        End Property

        ''' <summary>
        ''' N28 follows N90 at position 8, or 25 in the CompC_ and ErroC_ blocks. BilC_N28 also
        ''' exists.
        ''' </summary>
        Public ReadOnly Property RichC_N28Column() As DataColumn
            Get
                ' The next C-form suffix after N28 is N30. N29 still exists in the class, but only
                ' under the prefixes without the C: Rich_N29, Comp_N29, Bil_N29 and Erro_N29, all
                ' declared near the end.
                Return dcRichC_N28
            End Get
        End Property

        ''' <summary>
        ''' N30 is at position 9 here and 26 in CompC_ and ErroC_, and it has no BilC_ accessor.
        ''' </summary>
        Public ReadOnly Property RichC_N30Column() As DataColumn
            Get
                Return dcRichC_N30
            End Get
        End Property

        ''' <summary>
        ''' N31 is at position 10 here and 27 in CompC_ and ErroC_.
        ''' </summary>
        Public ReadOnly Property RichC_N31Column() As DataColumn
            Get
                Return dcRichC_N31
            End Get
        End Property

        ''' <summary>
        ''' N32 is at position 11 here and 28 in CompC_ and ErroC_. After it the numbering jumps to
        ''' N37, and no accessor under any prefix ends in N33 to N36.
        ''' </summary>
        Public ReadOnly Property RichC_N32Column() As DataColumn
            Get
                Return dcRichC_N32
            End Get
        End Property

        ''' <summary>
        ''' N37 is at position 12 here and 29 in CompC_ and ErroC_. BilC_N37 is the thirteenth BilC_
        ''' getter.
        ''' </summary>
        Public ReadOnly Property RichC_N37Column() As DataColumn
            Get
                Return dcRichC_N37
            End Get
        End Property

        ''' <summary>
        ''' N38 is at position 13 here and 30 in CompC_ and ErroC_. BilC_N38 also exists.
        ''' </summary>
        Public ReadOnly Property RichC_N38Column() As DataColumn
            Get
                Return dcRichC_N38
            End Get
        End Property

        ''' <summary>
        ''' N39 is at position 14 here and 31 in CompC_ and ErroC_. It has no BilC_ accessor even
        ''' though N38 and N40 both do, so the BilC_ suffixes cannot be inferred from a range.
        ''' </summary>
        Public ReadOnly Property RichC_N39Column() As DataColumn
            Get
                Return dcRichC_N39
            End Get
        End Property

        ''' <summary>
        ''' N40 is at position 15 here and 32 in CompC_ and ErroC_. BilC_N40 also exists.
        ''' </summary>
        Public ReadOnly Property RichC_N40Column() As DataColumn
            Get
                Return dcRichC_N40
            End Get
        End Property

        ''' <summary>
        ''' N41 is at position 16 here and 33 in CompC_ and ErroC_, with a BilC_ partner. The next
        ''' C-form suffix is N45, and no accessor in this class ends in N42 to N44.
        ''' </summary>
        Public ReadOnly Property RichC_N41Column() As DataColumn
            Get
                Return dcRichC_N41
            End Get
        End Property

        ''' <summary>
        ''' N45 is at position 17 here and 34 in CompC_ and ErroC_, with no BilC_ partner.
        ''' </summary>
        Public ReadOnly Property RichC_N45Column() As DataColumn
            Get
                Return dcRichC_N45
            End Get
        End Property

        ''' <summary>
        ''' N46 is at position 18 here and 35 in CompC_ and ErroC_. BilC_N46 is the seventeenth
        ''' BilC_ getter.
        ''' </summary>
        Public ReadOnly Property RichC_N46Column() As DataColumn
            Get
                Return dcRichC_N46
            End Get
        End Property

        ''' <summary>
        ''' N47 is at position 19 here and 36 in CompC_ and ErroC_. N48 and N49 are skipped in this
        ''' block and appear only as Rich_, Comp_ and Erro_ triples without the C, further down.
        ''' </summary>
        Public ReadOnly Property RichC_N47Column() As DataColumn
            Get
                Return dcRichC_N47
            End Get
        End Property

        ''' <summary>
        ''' N50 is at position 20 here and 37 in CompC_ and ErroC_.
        ''' </summary>
        Public ReadOnly Property RichC_N50Column() As DataColumn
            Get
                Return dcRichC_N50
            End Get
        End Property

        ''' <summary>
        ''' N51 is at position 21 here and 38 in CompC_ and ErroC_.
        ''' </summary>
        Public ReadOnly Property RichC_N51Column() As DataColumn
            Get
                Return dcRichC_N51
            End Get
        End Property

        ''' <summary>
        ''' N52 is at position 22 here and 39 in CompC_ and ErroC_. BilC_N52 also exists.
        ''' </summary>
        Public ReadOnly Property RichC_N52Column() As DataColumn
            Get
                Return dcRichC_N52
            End Get
        End Property

        ''' <summary>
        ''' N53 is at position 23 here and 40 in CompC_ and ErroC_. BilC_N53 is the last of the 19
        ''' BilC_ getters.
        ''' </summary>
        Public ReadOnly Property RichC_N53Column() As DataColumn
            Get
                Return dcRichC_N53
            End Get
        End Property

        ''' <summary>
        ''' N54 is at position 24 here and 41 in CompC_ and ErroC_. N55 to N58 have no accessor
        ''' under any prefix, and N59 and N60 are placed at the end of the block rather than here.
        ''' </summary>
        Public ReadOnly Property RichC_N54Column() As DataColumn
            Get
                Return dcRichC_N54
            End Get
        End Property

        ''' <summary>
        ''' N61 is at position 25 here and 42 in CompC_ and ErroC_.
        ''' </summary>
        Public ReadOnly Property RichC_N61Column() As DataColumn
            Get
                Return dcRichC_N61
            End Get
        End Property

        ''' <summary>
        ''' N62 is at position 26 here and 43 in CompC_ and ErroC_.
        ''' </summary>
        Public ReadOnly Property RichC_N62Column() As DataColumn
            Get
                Return dcRichC_N62
            End Get
        End Property

        ''' <summary>
        ''' N63 is at position 27 here and 44 in CompC_ and ErroC_.
        ''' </summary>
        Public ReadOnly Property RichC_N63Column() As DataColumn
            Get
                Return dcRichC_N63
            End Get
        End Property

        ''' <summary>
        ''' N73 is at position 28 here and 45 in CompC_ and ErroC_. Between N63 and N73, N68 appears
        ''' later in this block, N71 exists only without the C, and N72 has its own triple outside
        ''' the blocks.
        ''' </summary>
        Public ReadOnly Property RichC_N73Column() As DataColumn
            Get
                Return dcRichC_N73
            End Get
        End Property

        ''' <summary>
        ''' N84 comes between N73 and N74, and N68 between N75 and N81. N59 and N60 close the block
        ''' after N91, and the same sequence repeats in CompC_ and ErroC_.
        ''' </summary>
        Public ReadOnly Property RichC_N84Column() As DataColumn
            Get
                ' N84 is at position 29 here and 46 in CompC_ and ErroC_.
                Return dcRichC_N84
            End Get
        End Property

        ''' <summary>
        ''' N74 is at position 30 here and 47 in CompC_ and ErroC_.
        ''' </summary>
        Public ReadOnly Property RichC_N74Column() As DataColumn
            Get
                Return dcRichC_N74
            End Get
        End Property

        ''' <summary>
        ''' N75 is at position 31 here and 48 in CompC_ and ErroC_.
        ''' </summary>
        Public ReadOnly Property RichC_N75Column() As DataColumn
            Get
                Return dcRichC_N75
            End Get
        End Property

        ''' <summary>
        ''' N68 is at position 32 here and 49 in CompC_ and ErroC_.
        ''' </summary>
        Public ReadOnly Property RichC_N68Column() As DataColumn
            Get
                Return dcRichC_N68
            End Get
        End Property

        ''' <summary>
        ''' N81 is at position 33 here and 50 in CompC_ and ErroC_.
        ''' </summary>
        Public ReadOnly Property RichC_N81Column() As DataColumn
            Get
                Return dcRichC_N81
            End Get
        End Property

        ''' <summary>
        ''' N82 is at position 34 here and 51 in CompC_ and ErroC_. N85 does not follow here,
        ''' because it exists only in the leading part of the CompC_ and ErroC_ blocks.
        ''' </summary>
        Public ReadOnly Property RichC_N82Column() As DataColumn
            Get
                Return dcRichC_N82
            End Get
        End Property

        ''' <summary>
        ''' N87 is at position 35 here and 52 in CompC_ and ErroC_.
        ''' </summary>
        Public ReadOnly Property RichC_N87Column() As DataColumn
            Get
                Return dcRichC_N87
            End Get
        End Property

        ''' <summary>
        ''' N88 is at position 36 here and 53 in CompC_ and ErroC_.
        ''' </summary>
        Public ReadOnly Property RichC_N88Column() As DataColumn
            Get
                Return dcRichC_N88
            End Get
        End Property

        ''' <summary>
        ''' N89 is at position 37 here and 54 in CompC_ and ErroC_.
        ''' </summary>
        Public ReadOnly Property RichC_N89Column() As DataColumn
            Get
                Return dcRichC_N89
            End Get
        End Property

        ''' <summary>
        ''' N91 is at position 38 here and 55 in CompC_ and ErroC_.
        ''' </summary>
        Public ReadOnly Property RichC_N91Column() As DataColumn
            Get
                Return dcRichC_N91
            End Get
        End Property

        ''' <summary>
        ''' N59 is at position 39 here and 56 in CompC_ and ErroC_.
        ''' </summary>
        Public ReadOnly Property RichC_N59Column() As DataColumn
            Get
                Return dcRichC_N59
            End Get
        End Property

        ''' <summary>
        ''' N60 is the 40th and last RichC_ getter. Its partners CompC_N60 and ErroC_N60 close their
        ''' blocks at position 57, so 40 + 17 = 57 accounts for every CompC_ suffix.
        ''' </summary>
        Public ReadOnly Property RichC_N60Column() As DataColumn
            Get
                Return dcRichC_N60
            End Get
        End Property

        ''' <summary>
        ''' The CompC_ block starts with seventeen suffixes, N01 to N13, N16, N18, N85 and N20, for
        ''' which this file has no RichC_ accessor. Any loop that pairs each CompC_ column with a
        ''' RichC_ column has to handle those suffixes on their own.
        ''' </summary>
        Public ReadOnly Property CompC_N01Column() As DataColumn
            Get
                ' This is the first of 57 CompC_ getters. Its only same-suffix partner is
                ' ErroC_N01, first in the ErroC_ block, so a mapping from CompC_ to RichC_ has no
                ' entry here.
                Return dcCompC_N01
            End Get
        End Property

        ''' <summary>
        ''' N02 is at position 2, pairs with ErroC_N02, and has no RichC_ or BilC_ form.
        ''' </summary>
        Public ReadOnly Property CompC_N02Column() As DataColumn
            Get
                Return dcCompC_N02
            End Get
        End Property

        ''' <summary>
        ''' N03 is at position 3. BilC_N03 is the first BilC_ getter, so this suffix has a CompC_,
        ''' ErroC_ and BilC_ column but no RichC_ one.
        ''' </summary>
        Public ReadOnly Property CompC_N03Column() As DataColumn
            Get
                Return dcCompC_N03
            End Get
        End Property

        ''' <summary>
        ''' N04 is at position 4 and has only the CompC_ and ErroC_ forms.
        ''' </summary>
        Public ReadOnly Property CompC_N04Column() As DataColumn
            Get
                Return dcCompC_N04
            End Get
        End Property

        ''' <summary>
        ''' N06 takes position 5, ahead of N05. BilC_N06 exists, but there is no BilC_N05.
        ''' </summary>
        Public ReadOnly Property CompC_N06Column() As DataColumn
            Get
                Return dcCompC_N06
            End Get
        End Property

        ''' <summary>
        ''' CompC_N05 follows CompC_N06, and ErroC_N05 follows ErroC_N06 in the same way. Keep the
        ''' two blocks in step if a suffix is added near here.
        ''' </summary>
        Public ReadOnly Property CompC_N05Column() As DataColumn
            Get
                ' Position 6 in this block. Its ErroC_ partner is also sixth.
                Return dcCompC_N05
            End Get
        End Property

        ''' <summary>
        ''' N07 is at position 7, with no RichC_ or BilC_ counterpart.
        ''' </summary>
        Public ReadOnly Property CompC_N07Column() As DataColumn
            Get
                Return dcCompC_N07
            End Get
        End Property

        ''' <summary>
        ''' N08 is at position 8. BilC_N08 is the third BilC_ getter.
        ''' </summary>
        Public ReadOnly Property CompC_N08Column() As DataColumn
            Get
                Return dcCompC_N08
            End Get
        End Property

        ''' <summary>
        ''' N09 is at position 9.
        ''' </summary>
        Public ReadOnly Property CompC_N09Column() As DataColumn
            Get
                Return dcCompC_N09
            End Get
        End Property

        ''' <summary>
        ''' N10 is at position 10.
        ''' </summary>
        Public ReadOnly Property CompC_N10Column() As DataColumn
            Get
                Return dcCompC_N10
            End Get
        End Property

        ''' <summary>
        ''' N11 is at position 11.
        ''' </summary>
        Public ReadOnly Property CompC_N11Column() As DataColumn
            Get
                Return dcCompC_N11
            End Get
        End Property

        ''' <summary>
        ''' N12 is at position 12, with BilC_N12 as its BilC_ partner.
        ''' </summary>
        Public ReadOnly Property CompC_N12Column() As DataColumn
            Get
                Return dcCompC_N12
            End Get
        End Property

        ''' <summary>
        ''' N13 is at position 13, with BilC_N13 as its BilC_ partner.
        ''' </summary>
        Public ReadOnly Property CompC_N13Column() As DataColumn
            Get
                Return dcCompC_N13
            End Get
        End Property

        ''' <summary>
        ''' N16 is at position 14, and BilC_N16 exists. N14 and N15 have no accessor under any
        ''' prefix in this class.
        ''' </summary>
        Public ReadOnly Property CompC_N16Column() As DataColumn
            Get
                Return dcCompC_N16
            End Get
        End Property

        ''' <summary>
        ''' N18 is at position 15. N17 has no accessor at all, and N19 sits outside this block in
        ''' its own RichC_, CompC_ and ErroC_ triple.
        ''' </summary>
        Public ReadOnly Property CompC_N18Column() As DataColumn
            Get
                Return dcCompC_N18
            End Get
        End Property

        ''' <summary>
        ''' N85 is at position 16, between N18 and N20, with no RichC_ or BilC_ form.
        ''' </summary>
        Public ReadOnly Property CompC_N85Column() As DataColumn
            Get
                Return dcCompC_N85
            End Get
        End Property

        ''' <summary>
        ''' N20 is the 17th and last of the leading suffixes without a RichC_ form. BilC_N20 is the
        ''' seventh BilC_ getter.
        ''' </summary>
        Public ReadOnly Property CompC_N20Column() As DataColumn
            Get
                Return dcCompC_N20
            End Get
        End Property

        ''' <summary>
        ''' From this position, 18, each CompC_ getter has a RichC_ partner at position minus 17.
        ''' For example, 18 − 17 = 1 gives RichC_N21.
        ''' </summary>
        Public ReadOnly Property CompC_N21Column() As DataColumn
            Get
                Return dcCompC_N21
            End Get
        End Property

        ''' <summary>
        ''' Position 19 here matches RichC_N22 at 2 and BilC_N22 at 8.
        ''' </summary>
        Public ReadOnly Property CompC_N22Column() As DataColumn
            Get
                Return dcCompC_N22
            End Get
        End Property

        ''' <summary>
        ''' Position 20 here matches RichC_N23 at 3 and BilC_N23 at 9.
        ''' </summary>
        Public ReadOnly Property CompC_N23Column() As DataColumn
            Get
                Return dcCompC_N23
            End Get
        End Property

        ''' <summary>
        ''' Position 21 here matches RichC_N25 at 4. There is no BilC_ form.
        ''' </summary>
        Public ReadOnly Property CompC_N25Column() As DataColumn
            Get
                Return dcCompC_N25
            End Get
        End Property

        ''' <summary>
        ''' Position 22 here matches RichC_N26 at 5 and BilC_N26 at 10.
        ''' </summary>
        Public ReadOnly Property CompC_N26Column() As DataColumn
            Get
                Return dcCompC_N26
            End Get
        End Property

        ''' <summary>
        ''' Position 23 here matches RichC_N27 at 6 and BilC_N27 at 11.
        ''' </summary>
        Public ReadOnly Property CompC_N27Column() As DataColumn
            Get
                Return dcCompC_N27
            End Get
        End Property

        ''' <summary>
        ''' Position 24 here matches RichC_N90 at 7, out of numeric order in the same way.
        ''' </summary>
        Public ReadOnly Property CompC_N90Column() As DataColumn
            Get
                Return dcCompC_N90
            End Get
        End Property

        ''' <summary>
        ''' Position 25 here matches RichC_N28 at 8 and BilC_N28 at 12.
        ''' </summary>
        Public ReadOnly Property CompC_N28Column() As DataColumn
            Get
                Return dcCompC_N28
            End Get
        End Property

        ''' <summary>
        ''' Position 26 here matches RichC_N30 at 9.
        ''' </summary>
        Public ReadOnly Property CompC_N30Column() As DataColumn
            Get
                Return dcCompC_N30
            End Get
        End Property

        ''' <summary>
        ''' Position 27 here matches RichC_N31 at 10.
        ''' </summary>
        Public ReadOnly Property CompC_N31Column() As DataColumn
            Get
                Return dcCompC_N31
            End Get
        End Property

        ''' <summary>
        ''' Position 28 here matches RichC_N32 at 11.
        ''' </summary>
        Public ReadOnly Property CompC_N32Column() As DataColumn
            Get
                Return dcCompC_N32
            End Get
        End Property

        ''' <summary>
        ''' Position 29 here matches RichC_N37 at 12 and BilC_N37 at 13.
        ''' </summary>
        Public ReadOnly Property CompC_N37Column() As DataColumn
            Get
                Return dcCompC_N37
            End Get
        End Property

        ''' <summary>
        ''' Position 30 here matches RichC_N38 at 13 and BilC_N38 at 14.
        ''' </summary>
        Public ReadOnly Property CompC_N38Column() As DataColumn
            Get
                Return dcCompC_N38
            End Get
        End Property

        ''' <summary>
        ''' Position 31 here matches RichC_N39 at 14. There is no BilC_ form.
        ''' </summary>
        Public ReadOnly Property CompC_N39Column() As DataColumn
            Get
                Return dcCompC_N39
            End Get
        End Property

        ''' <summary>
        ''' Position 32 here matches RichC_N40 at 15 and BilC_N40 at 15.
        ''' </summary>
        Public ReadOnly Property CompC_N40Column() As DataColumn
            Get
                Return dcCompC_N40
            End Get
        End Property

        ''' <summary>
        ''' Position 33 here matches RichC_N41 at 16 and BilC_N41 at 16.
        ''' </summary>
        Public ReadOnly Property CompC_N41Column() As DataColumn
            Get
                Return dcCompC_N41
            End Get
        End Property

        ''' <summary>
        ''' Position 34 here matches RichC_N45 at 17.
        ''' </summary>
        Public ReadOnly Property CompC_N45Column() As DataColumn
            Get
                Return dcCompC_N45
            End Get
        End Property

        ''' <summary>
        ''' Position 35 here matches RichC_N46 at 18 and BilC_N46 at 17.
        ''' </summary>
        Public ReadOnly Property CompC_N46Column() As DataColumn
            Get
                Return dcCompC_N46
            End Get
        End Property

        ''' <summary>
        ''' Position 36 here matches RichC_N47 at 19.
        ''' </summary>
        Public ReadOnly Property CompC_N47Column() As DataColumn
            Get
                Return dcCompC_N47
            End Get
        End Property

        ''' <summary>
        ''' Position 37 here matches RichC_N50 at 20.
        ''' </summary>
        Public ReadOnly Property CompC_N50Column() As DataColumn
            Get
                Return dcCompC_N50
            End Get
        End Property

        ''' <summary>
        ''' Position 38 here matches RichC_N51 at 21.
        ''' </summary>
        Public ReadOnly Property CompC_N51Column() As DataColumn
            Get
                Return dcCompC_N51
            End Get
        End Property

        ''' <summary>
        ''' Position 39 here matches RichC_N52 at 22 and BilC_N52 at 18.
        ''' </summary>
        Public ReadOnly Property CompC_N52Column() As DataColumn
            Get
                Return dcCompC_N52
            End Get
        End Property

        ''' <summary>
        ''' Position 40 here matches RichC_N53 at 23 and BilC_N53 at 19.
        ''' </summary>
        Public ReadOnly Property CompC_N53Column() As DataColumn
            Get
                Return dcCompC_N53
            End Get
        End Property

        ''' <summary>
        ''' Position 41 here matches RichC_N54 at 24.
        ''' </summary>
        Public ReadOnly Property CompC_N54Column() As DataColumn
            Get
                Return dcCompC_N54
            End Get
        End Property

        ''' <summary>
        ''' Position 42 here matches RichC_N61 at 25.
        ''' </summary>
        Public ReadOnly Property CompC_N61Column() As DataColumn
            Get
                Return dcCompC_N61
            End Get
        End Property

        ''' <summary>
        ''' Position 43 here matches RichC_N62 at 26.
        ''' </summary>
        Public ReadOnly Property CompC_N62Column() As DataColumn
            Get
                Return dcCompC_N62
            End Get
        End Property

        ''' <summary>
        ''' Position 44 here matches RichC_N63 at 27.
        ''' </summary>
        Public ReadOnly Property CompC_N63Column() As DataColumn
            Get
                Return dcCompC_N63
            End Get
        End Property

        ''' <summary>
        ''' Position 45 here matches RichC_N73 at 28. CompC_N72 is declared outside this block.
        ''' </summary>
        Public ReadOnly Property CompC_N73Column() As DataColumn
            Get
                Return dcCompC_N73
            End Get
        End Property

        ''' <summary>
        ''' Position 46 here matches RichC_N84 at 29.
        ''' </summary>
        Public ReadOnly Property CompC_N84Column() As DataColumn
            Get
                Return dcCompC_N84
            End Get
        End Property

        ''' <summary>
        ''' Position 47 here matches RichC_N74 at 30.
        ''' </summary>
        Public ReadOnly Property CompC_N74Column() As DataColumn
            Get
                Return dcCompC_N74
            End Get
        End Property

        ''' <summary>
        ''' Position 48 here matches RichC_N75 at 31.
        ''' </summary>
        Public ReadOnly Property CompC_N75Column() As DataColumn
            Get
                Return dcCompC_N75
            End Get
        End Property

        ''' <summary>
        ''' Position 49 here matches RichC_N68 at 32.
        ''' </summary>
        Public ReadOnly Property CompC_N68Column() As DataColumn
            Get
                Return dcCompC_N68
            End Get
        End Property

        ''' <summary>
        ''' Position 50 here matches RichC_N81 at 33.
        ''' </summary>
        Public ReadOnly Property CompC_N81Column() As DataColumn
            Get
                Return dcCompC_N81
            End Get
        End Property

        ''' <summary>
        ''' Position 51 here matches RichC_N82 at 34.
        ''' </summary>
        Public ReadOnly Property CompC_N82Column() As DataColumn
            Get
                Return dcCompC_N82
            End Get
        End Property

        ''' <summary>
        ''' Position 52 here matches RichC_N87 at 35.
        ''' </summary>
        Public ReadOnly Property CompC_N87Column() As DataColumn
            Get
                Return dcCompC_N87
            End Get
        End Property

        ''' <summary>
        ''' Position 53 here matches RichC_N88 at 36.
        ''' </summary>
        Public ReadOnly Property CompC_N88Column() As DataColumn
            Get
                Return dcCompC_N88
            End Get
        End Property

        ''' <summary>
        ''' Position 54 here matches RichC_N89 at 37.
        ''' </summary>
        Public ReadOnly Property CompC_N89Column() As DataColumn
            Get
                Return dcCompC_N89
            End Get
        End Property

        ''' <summary>
        ''' Position 55 here matches RichC_N91 at 38.
        ''' </summary>
        Public ReadOnly Property CompC_N91Column() As DataColumn
            Get
                Return dcCompC_N91
            End Get
        End Property

        ''' <summary>
        ''' Position 56 here matches RichC_N59 at 39.
        ''' </summary>
        Public ReadOnly Property CompC_N59Column() As DataColumn
            Get
                Return dcCompC_N59
            End Get
        End Property

        ''' <summary>
        ''' This is the 57th and last CompC_ getter in the block. It matches RichC_N60 at 40 and
        ''' ErroC_N60 at 57.
        ''' </summary>
        Public ReadOnly Property CompC_N60Column() As DataColumn
            Get
                Return dcCompC_N60
            End Get
        End Property

        ''' <summary>
        ''' The ErroC_ block repeats every suffix of the CompC_ block in the same order, N06 before
        ''' N05 included. Each CompC_ column has an ErroC_ column with the same suffix.
        ''' </summary>
        Public ReadOnly Property ErroC_N01Column() As DataColumn
            Get
                ' First of 57 ErroC_ getters. Position n here pairs with CompC_ position n, so
                ' ErroC_N01 goes with CompC_N01.
                Return dcErroC_N01
            End Get
        End Property

        Public ReadOnly Property ErroC_N02Column() As DataColumn
            Get
                ' Position 2, paired with CompC_N02.
                Return dcErroC_N02
            End Get
        End Property

        Public ReadOnly Property ErroC_N03Column() As DataColumn
            Get
                ' Position 3, paired with CompC_N03. BilC_N03 has no separate ErroC_ form beyond
                ' this one.
                Return dcErroC_N03
            End Get
        End Property

        Public ReadOnly Property ErroC_N04Column() As DataColumn
            Get
                ' Position 4, paired with CompC_N04.
                Return dcErroC_N04
            End Get
        End Property

        Public ReadOnly Property ErroC_N06Column() As DataColumn
            Get
                ' Position 5, paired with CompC_N06.
                Return dcErroC_N06
            End Get
        End Property

        Public ReadOnly Property ErroC_N05Column() As DataColumn
            Get
                ' Position 6, paired with CompC_N05.
                Return dcErroC_N05
            End Get
        End Property

        Public ReadOnly Property ErroC_N07Column() As DataColumn
            Get
                ' Position 7, paired with CompC_N07.
                Return dcErroC_N07
            End Get
        End Property

        Public ReadOnly Property ErroC_N08Column() As DataColumn
            Get
                ' Position 8, paired with CompC_N08.
                Return dcErroC_N08
            End Get
        End Property

        Public ReadOnly Property ErroC_N09Column() As DataColumn
            Get
                ' Position 9, paired with CompC_N09.
                Return dcErroC_N09
            End Get
        End Property

        Public ReadOnly Property ErroC_N10Column() As DataColumn
            Get
                ' Position 10, paired with CompC_N10.
                Return dcErroC_N10
            End Get
        End Property

        Public ReadOnly Property ErroC_N11Column() As DataColumn
            Get
                ' Position 11, paired with CompC_N11.
                Return dcErroC_N11
            End Get
        End Property

        Public ReadOnly Property ErroC_N12Column() As DataColumn
            Get
                ' Position 12, paired with CompC_N12.
                Return dcErroC_N12
            End Get
        End Property

        Public ReadOnly Property ErroC_N13Column() As DataColumn
            Get
                ' Position 13, paired with CompC_N13.
                Return dcErroC_N13
            End Get
        End Property

        Public ReadOnly Property ErroC_N16Column() As DataColumn
            Get
                ' Position 14, paired with CompC_N16.
                Return dcErroC_N16
            End Get
        End Property

        Public ReadOnly Property ErroC_N18Column() As DataColumn
            Get
                ' Position 15, paired with CompC_N18. ErroC_N19 is declared in the separate triple
                ' further down.
                Return dcErroC_N18
            End Get
        End Property

        Public ReadOnly Property ErroC_N85Column() As DataColumn
            Get
                ' Position 16, paired with CompC_N85.
                Return dcErroC_N85
            End Get
        End Property

        Public ReadOnly Property ErroC_N20Column() As DataColumn
            Get
                ' Position 17, the last ErroC_ suffix without a RichC_ partner.
                Return dcErroC_N20
            End Get
        End Property

        Public ReadOnly Property ErroC_N21Column() As DataColumn
            Get
                ' Position 18, the first ErroC_ getter with a RichC_ counterpart, RichC_N21 at 18
                ' − 17 = 1.
                Return dcErroC_N21
            End Get
        End Property

        Public ReadOnly Property ErroC_N22Column() As DataColumn
            Get
                ' Position 19, matching CompC_N22 at 19 and RichC_N22 at 2.
                Return dcErroC_N22
            End Get
        End Property

        Public ReadOnly Property ErroC_N23Column() As DataColumn
            Get
                ' Position 20, matching RichC_N23 at 3.
                Return dcErroC_N23
            End Get
        End Property

        Public ReadOnly Property ErroC_N25Column() As DataColumn
            Get
                ' Position 21, matching RichC_N25 at 4.
                Return dcErroC_N25
            End Get
        End Property

        Public ReadOnly Property ErroC_N26Column() As DataColumn
            Get
                ' Position 22, matching RichC_N26 at 5.
                Return dcErroC_N26
            End Get
        End Property

        Public ReadOnly Property ErroC_N27Column() As DataColumn
            Get
                ' Position 23, matching RichC_N27 at 6.
                Return dcErroC_N27
            End Get
        End Property

        Public ReadOnly Property ErroC_N90Column() As DataColumn
            Get
                ' Position 24, matching RichC_N90 at 7.
                Return dcErroC_N90
            End Get
        End Property

        Public ReadOnly Property ErroC_N28Column() As DataColumn
            Get
                ' Position 25, matching RichC_N28 at 8.
                Return dcErroC_N28
            End Get
        End Property

        Public ReadOnly Property ErroC_N30Column() As DataColumn
            Get
                ' Position 26, matching RichC_N30 at 9.
                Return dcErroC_N30
            End Get
        End Property

        Public ReadOnly Property ErroC_N31Column() As DataColumn
            Get
                ' Position 27, matching RichC_N31 at 10.
                Return dcErroC_N31
            End Get
        End Property

        Public ReadOnly Property ErroC_N32Column() As DataColumn
            Get
                ' Position 28, matching RichC_N32 at 11.
                Return dcErroC_N32
            End Get
        End Property

        Public ReadOnly Property ErroC_N37Column() As DataColumn
            Get
                ' Position 29, matching RichC_N37 at 12.
                Return dcErroC_N37
            End Get
        End Property

        Public ReadOnly Property ErroC_N38Column() As DataColumn
            Get
                ' Position 30, matching RichC_N38 at 13.
                Return dcErroC_N38
            End Get
        End Property

        Public ReadOnly Property ErroC_N39Column() As DataColumn
            Get
                ' Position 31, matching RichC_N39 at 14.
                Return dcErroC_N39
            End Get
        End Property

        Public ReadOnly Property ErroC_N40Column() As DataColumn
            Get
                ' Position 32, matching RichC_N40 at 15.
                Return dcErroC_N40
            End Get
        End Property

        Public ReadOnly Property ErroC_N41Column() As DataColumn
            Get
                ' Position 33, matching RichC_N41 at 16.
                Return dcErroC_N41
            End Get
        End Property

        Public ReadOnly Property ErroC_N45Column() As DataColumn
            Get
                ' Position 34, matching RichC_N45 at 17.
                Return dcErroC_N45
            End Get
        End Property

        Public ReadOnly Property ErroC_N46Column() As DataColumn
            Get
                ' Position 35, matching RichC_N46 at 18.
                Return dcErroC_N46
            End Get
        End Property

        Public ReadOnly Property ErroC_N47Column() As DataColumn
            Get
                ' Position 36, matching RichC_N47 at 19. Erro_N48 and Erro_N49 without the C
                ' follow much later.
                Return dcErroC_N47
            End Get
        End Property

        Public ReadOnly Property ErroC_N50Column() As DataColumn
            Get
                ' Position 37, matching RichC_N50 at 20.
                Return dcErroC_N50
            End Get
        End Property

        Public ReadOnly Property ErroC_N51Column() As DataColumn
            Get
                ' Position 38, matching RichC_N51 at 21.
                Return dcErroC_N51
            End Get
        End Property

        Public ReadOnly Property ErroC_N52Column() As DataColumn
            Get
                ' Position 39, matching RichC_N52 at 22.
                Return dcErroC_N52
            End Get
        End Property

        Public ReadOnly Property ErroC_N53Column() As DataColumn
            Get
                ' Position 40, matching RichC_N53 at 23.
                Return dcErroC_N53
            End Get
        End Property

        Public ReadOnly Property ErroC_N54Column() As DataColumn
            Get
                ' Position 41, matching RichC_N54 at 24.
                Return dcErroC_N54
            End Get
        End Property

        Public ReadOnly Property ErroC_N61Column() As DataColumn
            Get
                ' Position 42, matching RichC_N61 at 25.
                Return dcErroC_N61
            End Get
        End Property

        Public ReadOnly Property ErroC_N62Column() As DataColumn
            Get
                ' Position 43, matching RichC_N62 at 26.
                Return dcErroC_N62
            End Get
        End Property

        Public ReadOnly Property ErroC_N63Column() As DataColumn
            Get
                ' Position 44, matching RichC_N63 at 27.
                Return dcErroC_N63
            End Get
        End Property

        Public ReadOnly Property ErroC_N73Column() As DataColumn
            Get
                ' Position 45, matching RichC_N73 at 28.
                Return dcErroC_N73
            End Get
        End Property

        Public ReadOnly Property ErroC_N84Column() As DataColumn
            Get
                ' Position 46, matching RichC_N84 at 29.
                Return dcErroC_N84
            End Get
        End Property

        Public ReadOnly Property ErroC_N74Column() As DataColumn
            Get
                ' Position 47, matching RichC_N74 at 30.
                Return dcErroC_N74
            End Get
        End Property

        Public ReadOnly Property ErroC_N75Column() As DataColumn
            Get
                ' Position 48, matching RichC_N75 at 31.
                Return dcErroC_N75
            End Get
        End Property

        Public ReadOnly Property ErroC_N68Column() As DataColumn
            Get
                ' Position 49, matching RichC_N68 at 32.
                Return dcErroC_N68
            End Get
        End Property

        Public ReadOnly Property ErroC_N81Column() As DataColumn
            Get
                ' Position 50, matching RichC_N81 at 33.
                Return dcErroC_N81
            End Get
        End Property

        Public ReadOnly Property ErroC_N82Column() As DataColumn
            Get
                ' Position 51, matching RichC_N82 at 34.
                Return dcErroC_N82
            End Get
        End Property

        Public ReadOnly Property ErroC_N87Column() As DataColumn
            Get
                ' Position 52, matching RichC_N87 at 35.
                Return dcErroC_N87
            End Get
        End Property

        Public ReadOnly Property ErroC_N88Column() As DataColumn
            Get
                ' Position 53, matching RichC_N88 at 36.
                Return dcErroC_N88
            End Get
        End Property

        Public ReadOnly Property ErroC_N89Column() As DataColumn
            Get
                ' Position 54, matching RichC_N89 at 37.
                Return dcErroC_N89
            End Get
        End Property

        Public ReadOnly Property ErroC_N91Column() As DataColumn
            Get
                ' Position 55, matching RichC_N91 at 38.
                Return dcErroC_N91
            End Get
        End Property

        Public ReadOnly Property ErroC_N59Column() As DataColumn
            Get
                ' Position 56, matching RichC_N59 at 39.
                Return dcErroC_N59
            End Get
        End Property

        Public ReadOnly Property ErroC_N60Column() As DataColumn
            Get
                ' This is the 57th and last ErroC_ getter of the numbered block, paired with
                ' CompC_N60 and RichC_N60. The ErroC_B getters that follow use B suffixes and
                ' belong to no block above.
                Return dcErroC_N60
            End Get
        End Property

        ''' <summary>
        ''' BilC_ accessors exist only for N03, N06, N08, N12, N13, N16, N20, N22, N23, N26, N27,
        ''' N28, N37, N38, N40, N41, N46, N52 and N53, all of which also appear in the CompC_ block.
        ''' Any other suffix has no BilC_ column in this class.
        ''' </summary>
        Public ReadOnly Property BilC_N03Column() As DataColumn
            Get
                ' BilC_N03 is the first of 19 BilC_ getters and pairs with CompC_N03 at position
                ' 3. With no RichC_N03, this suffix links a BilC_ column only to CompC_ and ErroC_
                ' columns.
                Return dcBilC_N03
            End Get
        End Property

        Public ReadOnly Property BilC_N06Column() As DataColumn
            Get
                ' BilC_N06 is second here and pairs with CompC_N06 at position 5, not with
                ' CompC_N05.
                Return dcBilC_N06
            End Get
        End Property

        Public ReadOnly Property BilC_N08Column() As DataColumn
            Get
                ' Third here, paired with CompC_N08 at position 8.
                Return dcBilC_N08
            End Get
        End Property

        Public ReadOnly Property BilC_N12Column() As DataColumn
            Get
                ' Fourth here, paired with CompC_N12 at position 12.
                Return dcBilC_N12
            End Get
        End Property

        Public ReadOnly Property BilC_N13Column() As DataColumn
            Get
                ' Fifth here, paired with CompC_N13 at position 13.
                Return dcBilC_N13
            End Get
        End Property

        Public ReadOnly Property BilC_N16Column() As DataColumn
            Get
                ' Sixth here, paired with CompC_N16 at position 14.
                Return dcBilC_N16
            End Get
        End Property

        Public ReadOnly Property BilC_N20Column() As DataColumn
            Get
                ' Seventh and last BilC_ getter among the leading suffixes, paired with CompC_N20
                ' at position 17.
                Return dcBilC_N20
            End Get
        End Property

        Public ReadOnly Property BilC_N22Column() As DataColumn
            Get
                ' Eighth here and the first BilC_ suffix that also has a RichC_ form. It pairs
                ' with CompC_N22 at 19 and RichC_N22 at 2.
                Return dcBilC_N22
            End Get
        End Property

        Public ReadOnly Property BilC_N23Column() As DataColumn
            Get
                ' Ninth here, paired with CompC_N23 at 20.
                Return dcBilC_N23
            End Get
        End Property

        Public ReadOnly Property BilC_N26Column() As DataColumn
            Get
                ' Tenth here, paired with CompC_N26 at 22.
                Return dcBilC_N26
            End Get
        End Property

        Public ReadOnly Property BilC_N27Column() As DataColumn
            Get
                ' Eleventh here, paired with CompC_N27 at 23.
                Return dcBilC_N27
            End Get
        End Property

        Public ReadOnly Property BilC_N28Column() As DataColumn
            Get
                ' Twelfth here, paired with CompC_N28 at 25. It is a different field from Bil_N29,
                ' which is declared near the end without the C.
                Return dcBilC_N28
            End Get
        End Property

        Public ReadOnly Property BilC_N37Column() As DataColumn
            Get
                ' Thirteenth here, paired with CompC_N37 at 29.
                Return dcBilC_N37
            End Get
        End Property

        Public ReadOnly Property BilC_N38Column() As DataColumn
            Get
                ' Fourteenth here, paired with CompC_N38 at 30.
                Return dcBilC_N38
            End Get
        End Property

        Public ReadOnly Property BilC_N40Column() As DataColumn
            Get
                ' Fifteenth here, paired with CompC_N40 at 32.
                Return dcBilC_N40
            End Get
        End Property

        Public ReadOnly Property BilC_N41Column() As DataColumn
            Get
                ' Sixteenth here, paired with CompC_N41 at 33.
                Return dcBilC_N41
            End Get
        End Property

        Public ReadOnly Property BilC_N46Column() As DataColumn
            Get
                ' Seventeenth here, paired with CompC_N46 at 35.
                Return dcBilC_N46
            End Get
        End Property

        Public ReadOnly Property BilC_N52Column() As DataColumn
            Get
                ' Eighteenth here, paired with CompC_N52 at 39.
                Return dcBilC_N52
            End Get
        End Property

        Public ReadOnly Property BilC_N53Column() As DataColumn
            Get
                ' Nineteenth and last BilC_ getter, paired with CompC_N53 at 40.
                Return dcBilC_N53
            End Get
        End Property

        ''' <summary>
        ''' MessaggiCons and MetodoRendicontoCon are single columns outside any prefix and suffix
        ''' set. Nothing in these getters ties their values to the error or computed columns.
        ''' </summary>
        Public ReadOnly Property MessaggiConsColumn() As DataColumn
            Get
                ' The name carries no prefix or numeric suffix, so code that groups columns by
                ' prefix or suffix does not reach this one.
                Return dcMessaggiCons
            End Get
        End Property

        Public ReadOnly Property MetodoRendicontoConColumn() As DataColumn
            Get
                ' Like MessaggiCons, this getter belongs to no prefix group, and it is declared
                ' right after it.
                Return dcMetodoRendicontoCon
            End Get
        End Property

        ''' <summary>
        ''' Erro_661 stands alone, with no Rich_, Comp_ or Bil_ accessor sharing bridator suffix in this
        ''' class.
        ''' </summary>
        Public ReadOnly Property Erro_661Column() As DataColumn
            Get
                ' The suffix is the number 661 rather than an N or B code, so a pattern built on
                ' those letters would not match it.
                Return dcErro_661
            End Get
        End Property

        ''' <summary>
        ''' Erro_B01 to Erro_B20 and ErroC_B01 to ErroC_B20 use the same twenty suffixes but return
        ''' different fields. Only the C tells them apart, so picking the wrong accessor still
        ''' compiles and silently reads or writes the other column.
        ''' </summary>
        Public ReadOnly Property Erro_B01Column() As DataColumn
            Get
                ' Erro_B01 is the first of 25 Erro_B getters. B01 to B20 are in this run, and B21
                ' to B25 come later inside Rich_, Comp_ and Erro_ triples.
                Return dcErro_B01
            End Get
        End Property

        Public ReadOnly Property Erro_B02Column() As DataColumn
            Get
                ' Second Erro_B getter. ErroC_B02 is the matching C-form field.
                Return dcErro_B02
            End Get
        End Property

        Public ReadOnly Property Erro_B03Column() As DataColumn
            Get
                ' Third Erro_B getter, separate from ErroC_B03.
                Return dcErro_B03
            End Get
        End Property

        Public ReadOnly Property Erro_B04Column() As DataColumn
            Get
                ' Fourth Erro_B getter, separate from ErroC_B04.
                Return dcErro_B04
            End Get
        End Property

        Public ReadOnly Property Erro_B05Column() As DataColumn
            Get
                ' Fifth Erro_B getter, separate from ErroC_B05.
                Return dcErro_B05
            End Get
        End Property

        Public ReadOnly Property Erro_B06Column() As DataColumn
            Get
                ' Sixth Erro_B getter, separate from ErroC_B06.
                Return dcErro_B06
            End Get
        End Property

        Public ReadOnly Property Erro_B07Column() As DataColumn
            Get
                ' Seventh Erro_B getter, separate from ErroC_B07.
                Return dcErro_B07
            End Get
        End Property

        Public ReadOnly Property Erro_B08Column() As DataColumn
            Get
                ' Eighth Erro_B getter, separate from ErroC_B08.
                Return dcErro_B08
            End Get
        End Property

        Public ReadOnly Property Erro_B09Column() As DataColumn
            Get
                ' Ninth Erro_B getter, separate from ErroC_B09.
                Return dcErro_B09
            End Get
        End Property

        Public ReadOnly Property Erro_B10Column() As DataColumn
            Get
                ' Tenth Erro_B getter, separate from ErroC_B10.
                Return dcErro_B10
            End Get
        End Property

        Public ReadOnly Property Erro_B11Column() As DataColumn
            Get
                ' Eleventh Erro_B getter.
                Return dcErro_B11
            End Get
        End Property

        Public ReadOnly Property Erro_B12Column() As DataColumn
            Get
                ' Twelfth Erro_B getter.
                Return dcErro_B12
            End Get
        End Property

        Public ReadOnly Property Erro_B13Column() As DataColumn
            Get
                ' Thirteenth Erro_B getter.
                Return dcErro_B13
            End Get
        End Property

        Public ReadOnly Property Erro_B14Column() As DataColumn
            Get
                ' Fourteenth Erro_B getter.
                Return dcErro_B14
            End Get
        End Property

        Public ReadOnly Property Erro_B15Column() As DataColumn
            Get
                ' Fifteenth Erro_B getter.
                Return dcErro_B15
            End Get
        End Property

        Public ReadOnly Property Erro_B16Column() As DataColumn
            Get
                ' Sixteenth Erro_B getter.
                Return dcErro_B16
            End Get
        End Property

        Public ReadOnly Property Erro_B17Column() As DataColumn
            Get
                ' Seventeenth Erro_B getter.
                Return dcErro_B17
            End Get
        End Property

        Public ReadOnly Property Erro_B18Column() As DataColumn
            Get
                ' Eighteenth Erro_B getter.
                Return dcErro_B18
            End Get
        End Property

        Public ReadOnly Property Erro_B19Column() As DataColumn
            Get
                ' Nineteenth Erro_B getter.
                Return dcErro_B19
            End Get
        End Property

        Public ReadOnly Property Erro_B20Column() As DataColumn
            Get
                ' The twentieth Erro_B getter ends this run. Unlike B21 to B25, B01 to B20 have no
                ' Rich_B or Comp_B partners in this class.
                Return dcErro_B20
            End Get
        End Property

        Public ReadOnly Property ErroC_B01Column() As DataColumn
            Get
                ' ErroC_B01 is the first of 20 ErroC_B getters in this run. ErroC_B21 to ErroC_B25
                ' follow much later, in the RichC_B triples.
                Return dcErroC_B01
            End Get
        End Property

        Public ReadOnly Property ErroC_B02Column() As DataColumn
            Get
                ' Second ErroC_B getter, the C-form twin of Erro_B02.
                Return dcErroC_B02
            End Get
        End Property

        Public ReadOnly Property ErroC_B03Column() As DataColumn
            Get
                ' Third ErroC_B getter.
                Return dcErroC_B03
            End Get
        End Property

        Public ReadOnly Property ErroC_B04Column() As DataColumn
            Get
                ' Fourth ErroC_B getter.
                Return dcErroC_B04
            End Get
        End Property

        Public ReadOnly Property ErroC_B05Column() As DataColumn
            Get
                ' Fifth ErroC_B getter.
                Return dcErroC_B05
            End Get
        End Property

        Public ReadOnly Property ErroC_B06Column() As DataColumn
            Get
                ' Sixth ErroC_B getter.
                Return dcErroC_B06
            End Get
        End Property

        Public ReadOnly Property ErroC_B07Column() As DataColumn
            Get
                ' Seventh ErroC_B getter.
                Return dcErroC_B07
            End Get
        End Property

        Public ReadOnly Property ErroC_B08Column() As DataColumn
            Get
                ' Eighth ErroC_B getter.
                Return dcErroC_B08
            End Get
        End Property

        Public ReadOnly Property ErroC_B09Column() As DataColumn
            Get
                ' Ninth ErroC_B getter.
                Return dcErroC_B09
            End Get
        End Property

        Public ReadOnly Property ErroC_B10Column() As DataColumn
            Get
                ' Tenth ErroC_B getter.
                Return dcErroC_B10
            End Get
        End Property

        Public ReadOnly Property ErroC_B11Column() As DataColumn
            Get
                ' Eleventh ErroC_B getter.
                Return dcErroC_B11
            End Get
        End Property

        Public ReadOnly Property ErroC_B12Column() As DataColumn
            Get
                ' Twelfth ErroC_B getter.
                Return dcErroC_B12
            End Get
        End Property

        Public ReadOnly Property ErroC_B13Column() As DataColumn
            Get
                ' Thirteenth ErroC_B getter.
                Return dcErroC_B13
            End Get
        End Property

        Public ReadOnly Property ErroC_B14Column() As DataColumn
            Get
                ' Fourteenth ErroC_B getter.
                Return dcErroC_B14
            End Get
        End Property

        Public ReadOnly Property ErroC_B15Column() As DataColumn
            Get
                ' Fifteenth ErroC_B getter.
                Return dcErroC_B15
            End Get
        End Property

        Public ReadOnly Property ErroC_B16Column() As DataColumn
            Get
                ' Sixteenth ErroC_B getter.
                Return dcErroC_B16
            End Get
        End Property

        Public ReadOnly Property ErroC_B17Column() As DataColumn
            Get
                ' Seventeenth ErroC_B getter.
                Return dcErroC_B17
            End Get
        End Property

        Public ReadOnly Property ErroC_B18Column() As DataColumn
            Get
                ' Eighteenth ErroC_B getter.
                Return dcErroC_B18
            End Get
        End Property

        Public ReadOnly Property ErroC_B19Column() As DataColumn
            Get
                ' Nineteenth ErroC_B getter.
                Return dcErroC_B19
            End Get
        End Property

        Public ReadOnly Property ErroC_B20Column() As DataColumn
            Get
                ' This twentieth ErroC_B getter ends the run and mirrors Erro_B20. Together the
                ' two runs give 40 accessors for B01 to B20.
                Return dcErroC_B20
            End Get
        End Property

        ''' <summary>
        ''' NonGeneraProCEE and VisualizzaProCEE are two separate columns. These getters enforce no
        ''' relation between them, so a value in one does not change or restrict the other here.
        ''' </summary>
        Public ReadOnly Property NonGeneraProCEEColumn() As DataColumn
            Get
                ' Its counterpart VisualizzaProCEE is the last getter in the class, far from here,
                ' so the pair has to be found by name rather than by nearness.
                Return dcNonGeneraProCEE
            End Get
        End Property

        ''' <summary>
        ''' N72 and N19 appear here as RichC_, CompC_ and ErroC_ triples, not inside the blocks
        ''' above. Code that walks only the blocks skips these six columns.
        ''' </summary>
        Public ReadOnly Property RichC_N72Column() As DataColumn
            Get
                ' N72 has no BilC_ form. RichC_N73 and CompC_N73 are at positions 28 and 45 of the
                ' blocks, but N72 holds no position there.
                Return dcRichC_N72
            End Get
        End Property

        Public ReadOnly Property CompC_N72Column() As DataColumn
            Get
                ' This is the CompC_ column for N72, outside the 57 CompC_ block positions.
                Return dcCompC_N72
            End Get
        End Property

        Public ReadOnly Property ErroC_N72Column() As DataColumn
            Get
                ' This is the ErroC_ column for N72, also outside its block's numbering.
                Return dcErroC_N72
            End Get
        End Property

        Public ReadOnly Property RichC_N19Column() As DataColumn
            Get
                ' N19 falls between N18 and N20, the 15th and 17th CompC_ positions, yet it is
                ' declared here instead.
                Return dcRichC_N19
            End Get
        End Property

        Public ReadOnly Property CompC_N19Column() As DataColumn
            Get
                ' CompC_N19 belongs to no block position, so CompC_ code that counts 57 block
                ' columns misses it.
                Return dcCompC_N19
            End Get
        End Property

        Public ReadOnly Property ErroC_N19Column() As DataColumn
            Get
                ' ErroC_N19 completes the second of the two detached triples. It is the last
                ' C-form suffixed getter before the forms without the C begin.
                Return dcErroC_N19
            End Get
        End Property

        ''' <summary>
        ''' TrasTracontSitCont and GeneraSitContabile are independent columns, and these accessors
        ''' do not keep them consistent with each other.
        ''' </summary>
        Public ReadOnly Property TrasTracontSitContColumn() As DataColumn
            Get
                ' Its partner GeneraSitContabile is declared near the end of the class, with the
                ' standalone group.
                Return dcTrasTracontSitCont
            End Get
        End Property

        ''' <summary>
        ''' From here on, several prefixes drop the C: Rich_, Comp_, Bil_ and Erro_. These name
        ''' separate fields from the RichC_, CompC_, BilC_ and ErroC_ accessors, even where a suffix
        ''' appears under both forms.
        ''' </summary>
        Public ReadOnly Property Rich_N29Column() As DataColumn
            Get
                ' Rich_N29 fills the gap between RichC_N28 and RichC_N30, but it is a different
                ' field with a different prefix, so the RichC_ block stays at 40 entries.
                Return dcRich_N29
            End Get
        End Property

        Public ReadOnly Property Comp_N29Column() As DataColumn
            Get
                ' Comp_N29 is outside the 57 CompC_ block getters.
                Return dcComp_N29
            End Get
        End Property

        ''' <summary>
        ''' N29 is the only suffix with four accessors, adding Bil_N29 to the Rich_, Comp_ and Erro_
        ''' ones. Bil_N29 is the only Bil_ accessor without the C, so it is not among the BilC_
        ''' columns declared further up.
        ''' </summary>
        Public ReadOnly Property Bil_N29Column() As DataColumn
            Get
                Return dcBil_N29
            End Get
        End Property

        Public ReadOnly Property Erro_N29Column() As DataColumn
            Get
                ' Erro_N29 is the error partner of Rich_N29 and Comp_N29 and is separate from
                ' every ErroC_ field.
                Return dcErro_N29
            End Get
        End Property

        ''' <summary>
        ''' N48, N49, N71, N99 and NA1 to NA4 each come as a Rich_, Comp_ and Erro_ triple with no
        ''' Bil_ column.
        ''' </summary>
        Public ReadOnly Property Rich_N48Column() As DataColumn
            Get
                ' N48 is skipped in the RichC_ block between N47 and N50 and appears only here,
                ' without the C.
                Return dcRich_N48
            End Get
        End Property

        Public ReadOnly Property Comp_N48Column() As DataColumn
            Get
                ' This is the Comp_ partner for N48.
                Return dcComp_N48
            End Get
        End Property

        Public ReadOnly Property Erro_N48Column() As DataColumn
            Get
                ' This is the Erro_ partner for N48.
                Return dcErro_N48
            End Get
        End Property

        Public ReadOnly Property Rich_N49Column() As DataColumn
            Get
                ' N49 has the same pattern as N48: a triple without the C and no C-form getter.
                Return dcRich_N49
            End Get
        End Property

        Public ReadOnly Property Comp_N49Column() As DataColumn
            Get
                ' This is the Comp_ partner for N49.
                Return dcComp_N49
            End Get
        End Property

        Public ReadOnly Property Erro_N49Column() As DataColumn
            Get
                ' This is the Erro_ partner for N49.
                Return dcErro_N49
            End Get
        End Property

        Public ReadOnly Property Rich_N71Column() As DataColumn
            Get
                ' N71 falls in the stretch between N63 and N73 that the RichC_ block skips.
                Return dcRich_N71
            End Get
        End Property

        Public ReadOnly Property Comp_N71Column() As DataColumn
            Get
                ' This is the Comp_ partner for N71.
                Return dcComp_N71
            End Get
        End Property

        Public ReadOnly Property Erro_N71Column() As DataColumn
            Get
                ' This is the Erro_ partner for N71.
                Return dcErro_N71
            End Get
        End Property

        Public ReadOnly Property Rich_N99Column() As DataColumn
            Get
                ' N99 is the highest numeric N suffix in the class and appears only without the C.
                Return dcRich_N99
            End Get
        End Property

        Public ReadOnly Property Comp_N99Column() As DataColumn
            Get
                ' This is the Comp_ partner for N99.
                Return dcComp_N99
            End Get
        End Property

        Public ReadOnly Property Erro_N99Column() As DataColumn
            Get
                ' This is the Erro_ partner for N99.
                Return dcErro_N99
            End Get
        End Property

        Public ReadOnly Property Rich_NA1Column() As DataColumn
            Get
                ' The NA suffixes end in a letter-and-digit code, so parsing the suffix as an N
                ' followed by a number fails for NA1 to NA4.
                Return dcRich_NA1
            End Get
        End Property

        Public ReadOnly Property Comp_NA1Column() As DataColumn
            Get
                ' This is the Comp_ partner for NA1.
                Return dcComp_NA1
            End Get
        End Property

        Public ReadOnly Property Erro_NA1Column() As DataColumn
            Get
                ' This is the Erro_ partner for NA1.
                Return dcErro_NA1
            End Get
        End Property

        Public ReadOnly Property Rich_NA2Column() As DataColumn
            Get
                ' NA2 is the second of the four NA triples.
                Return dcRich_NA2
            End Get
        End Property

        Public ReadOnly Property Comp_NA2Column() As DataColumn
            Get
                ' This is the Comp_ partner for NA2.
                Return dcComp_NA2
            End Get
        End Property

        Public ReadOnly Property Erro_NA2Column() As DataColumn
            Get
                ' This is the Erro_ partner for NA2.
                Return dcErro_NA2
            End Get
        End Property

        Public ReadOnly Property Rich_NA3Column() As DataColumn
            Get
                ' NA3 is the third of the four NA triples.
                Return dcRich_NA3
            End Get
        End Property

        Public ReadOnly Property Comp_NA3Column() As DataColumn
            Get
                ' This is the Comp_ partner for NA3.
                Return dcComp_NA3
            End Get
        End Property

        Public ReadOnly Property Erro_NA3Column() As DataColumn
            Get
                ' This is the Erro_ partner for NA3.
                Return dcErro_NA3
            End Get
        End Property

        Public ReadOnly Property Rich_NA4Column() As DataColumn
            Get
                ' NA4 is the last NA triple, which brings the count to 8 triples of this kind.
                Return dcRich_NA4
            End Get
        End Property

        Public ReadOnly Property Comp_NA4Column() As DataColumn
            Get
                ' This is the Comp_ partner for NA4.
                Return dcComp_NA4
            End Get
        End Property

        Public ReadOnly Property Erro_NA4Column() As DataColumn
            Get
                ' This is the Erro_ partner for NA4, the last getter of the N and NA triples.
                Return dcErro_NA4
            End Get
        End Property

        ''' <summary>
        ''' Rich_B21 to Rich_B25 each come as a Rich_, Comp_ and Erro_ triple. Erro_B21 to Erro_B25
        ''' carry on the numbering of Erro_B01 to Erro_B20 but are declared here, so a search of the
        ''' earlier block alone will not find them.
        ''' </summary>
        Public ReadOnly Property Rich_B21Column() As DataColumn
            Get
                ' B21 starts five triples, B21 to B25, which add 15 getters without the C.
                Return dcRich_B21
            End Get
        End Property

        Public ReadOnly Property Comp_B21Column() As DataColumn
            Get
                ' This is the Comp_ partner for B21.
                Return dcComp_B21
            End Get
        End Property

        Public ReadOnly Property Erro_B21Column() As DataColumn
            Get
                ' Erro_B21 is the 21st Erro_B getter, following on from Erro_B20.
                Return dcErro_B21
            End Get
        End Property

        Public ReadOnly Property Rich_B22Column() As DataColumn
            Get
                ' This is the Rich_ getter for B22.
                Return dcRich_B22
            End Get
        End Property

        Public ReadOnly Property Comp_B22Column() As DataColumn
            Get
                ' This is the Comp_ partner for B22.
                Return dcComp_B22
            End Get
        End Property

        Public ReadOnly Property Erro_B22Column() As DataColumn
            Get
                ' Erro_B22 is the 22nd Erro_B getter.
                Return dcErro_B22
            End Get
        End Property

        Public ReadOnly Property Rich_B23Column() As DataColumn
            Get
                ' This is the Rich_ getter for B23.
                Return dcRich_B23
            End Get
        End Property

        Public ReadOnly Property Comp_B23Column() As DataColumn
            Get
                ' This is the Comp_ partner for B23.
                Return dcComp_B23
            End Get
        End Property

        Public ReadOnly Property Erro_B23Column() As DataColumn
            Get
                ' Erro_B23 is the 23rd Erro_B getter.
                Return dcErro_B23
            End Get
        End Property

        Public ReadOnly Property Rich_B24Column() As DataColumn
            Get
                ' This is the Rich_ getter for B24.
                Return dcRich_B24
            End Get
        End Property

        Public ReadOnly Property Comp_B24Column() As DataColumn
            Get
                ' This is the Comp_ partner for B24.
                Return dcComp_B24
            End Get
        End Property

        Public ReadOnly Property Erro_B24Column() As DataColumn
            Get
                ' Erro_B24 is the 24th Erro_B getter.
                Return dcErro_B24
            End Get
        End Property

        Public ReadOnly Property Rich_B25Column() As DataColumn
            Get
                ' This is the Rich_ getter for B25.
                Return dcRich_B25
            End Get
        End Property

        Public ReadOnly Property Comp_B25Column() As DataColumn
            Get
                ' This is the Comp_ partner for B25.
                Return dcComp_B25
            End Get
        End Property

        Public ReadOnly Property Erro_B25Column() As DataColumn
            Get
                ' Erro_B25 ends the Erro_B numbering at 25 getters, B01 to B25.
                Return dcErro_B25
            End Get
        End Property

        ''' <summary>
        ''' RichC_B21 to RichC_B25, and their CompC_ and ErroC_ partners, are different columns from
        ''' Rich_B21 to Rich_B25 and their Comp_ and Erro_ partners. Both sets share suffixes, and
        ''' only the C after the prefix separates them, so swapping one for the other gives no
        ''' error.
        ''' </summary>
        Public ReadOnly Property RichC_B21Column() As DataColumn
            Get
                ' RichC_B21 starts five C-form triples, which add 15 more getters.
                Return dcRichC_B21
            End Get
        End Property

        Public ReadOnly Property CompC_B21Column() As DataColumn
            Get
                ' CompC_B21 is not among the 57 numbered CompC_ getters.
                Return dcCompC_B21
            End Get
        End Property

        Public ReadOnly Property ErroC_B21Column() As DataColumn
            Get
                ' ErroC_B21 continues the ErroC_B numbering after ErroC_B20.
                Return dcErroC_B21
            End Get
        End Property

        Public ReadOnly Property RichC_B22Column() As DataColumn
            Get
                ' This is the C-form Rich getter for B22.
                Return dcRichC_B22
            End Get
        End Property

        Public ReadOnly Property CompC_B22Column() As DataColumn
            Get
                ' This is the CompC_ partner for B22.
                Return dcCompC_B22
            End Get
        End Property

        Public ReadOnly Property ErroC_B22Column() As DataColumn
            Get
                ' ErroC_B22 is the 22nd ErroC_B getter.
                Return dcErroC_B22
            End Get
        End Property

        Public ReadOnly Property RichC_B23Column() As DataColumn
            Get
                ' This is the C-form Rich getter for B23.
                Return dcRichC_B23
            End Get
        End Property

        Public ReadOnly Property CompC_B23Column() As DataColumn
            Get
                ' This is the CompC_ partner for B23.
                Return dcCompC_B23
            End Get
        End Property

        Public ReadOnly Property ErroC_B23Column() As DataColumn
            Get
                ' ErroC_B23 is the 23rd ErroC_B getter.
                Return dcErroC_B23
            End Get
        End Property

        Public ReadOnly Property RichC_B24Column() As DataColumn
            Get
                ' This is the C-form Rich getter for B24.
                Return dcRichC_B24
            End Get
        End Property

        Public ReadOnly Property CompC_B24Column() As DataColumn
            Get
                ' This is the CompC_ partner for B24.
                Return dcCompC_B24
            End Get
        End Property

        Public ReadOnly Property ErroC_B24Column() As DataColumn
            Get
                ' ErroC_B24 is the 24th ErroC_B getter.
                Return dcErroC_B24
            End Get
        End Property

        Public ReadOnly Property RichC_B25Column() As DataColumn
            Get
                ' This is the C-form Rich getter for B25.
                Return dcRichC_B25
            End Get
        End Property

        Public ReadOnly Property CompC_B25Column() As DataColumn
            Get
                ' This is the CompC_ partner for B25.
                Return dcCompC_B25
            End Get
        End Property

        Public ReadOnly Property ErroC_B25Column() As DataColumn
            Get
                ' ErroC_B25 is the last ErroC_B getter, which gives 25 in all, the same count as
                ' Erro_B.
                Return dcErroC_B25
            End Get
        End Property

        ''' <summary>
        ''' BilancioMic, GeneraSitContabile, RipCEE, RipCons, CodiceProfiloCons, ScaricaRend and
        ''' VisualizzaProCEE are standalone columns with no paired Comp or Erro column. They follow
        ''' the same rule as every accessor here: read-only, no setter, one shared instance per
        ''' field.
        ''' </summary>
        Public ReadOnly Property BilancioMicColumn() As DataColumn
            Get
                ' This getter is not in any prefix group, so code that scans prefixes skips it.
                Return dcBilancioMic
            End Get
        End Property

        Public ReadOnly Property GeneraSitContabileColumn() As DataColumn
            Get
                ' This is the partner that TrasTracontSitCont's note refers to, declared more than
                ' 380 lines after it.
                Return dcGeneraSitContabile
            End Get
        End Property

        Public ReadOnly Property RipCEEColumn() As DataColumn
            Get
                ' RipCEE sits next to RipCons in name only; the two return unrelated fields.
                Return dcRipCEE
            End Get
        End Property

        ''' <summary>
        ''' RipCons and CodiceProfiloCons are separate fields. Reading one through these accessors
        ''' gives no information about the other.
        ''' </summary>
        Public ReadOnly Property RipConsColumn() As DataColumn
            Get
                Return dcRipCons
            End Get
        End Property

        Public ReadOnly Property CodiceProfiloConsColumn() As DataColumn
            Get
                ' This is declared right after RipCons and, like it, has no prefix group.
                Return dcCodiceProfiloCons
            End Get
        End Property

        Public ReadOnly Property ScaricaRendColumn() As DataColumn
            Get
                ' This is a standalone getter with no paired column in this class.
                Return dcScaricaRend
            End Get
        End Property

        Public ReadOnly Property VisualizzaProCEEColumn() As DataColumn
            Get
                ' This is the last getter in the class and the partner of NonGeneraProCEE, which
                ' is declared far above.
                Return dcVisualizzaProCEE
            End Get
        End Property

    End Class

End Class
