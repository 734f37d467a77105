' Exposes each column of _760_029DataTable, the table nested in the ds760_029 data set, as a
' read-only DataColumn property, so callers can index rows, bind controls or set column options
' through a typed member instead of a name string. Each getter hands back a dc-prefixed field of
' the table at the moment it is called. No accessor reads, writes or depends on another, so they
' can be called in any order. The columns fall into prefixed stems (Q, N, S, A2020 to A2022, Med,
' TR, and a few with no group prefix), and similar suffixes recur across groups as separate stored
' columns.
Partial Public Class ds760_029
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region " Classi e Strutture "

    Partial Public Class _760_029DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

#Region "Column accessors"

        ''' <summary>
        ''' Every accessor in this region returns bridator dc-prefixed field directly. There is no lookup
        ''' by name and no copy, and whatever the field holds, Nothing included, is returned as is.
        ''' Passing the result to a DataRow indexer in place of a name string means a renamed
        ''' property is caught by the compiler. A mistyped string is caught only when the row is
        ''' read, where DataRow throws ArgumentException.
        ''' </summary>
        Public ReadOnly Property Q63IntAttPrecColumn() As System.Data.DataColumn
            Get
                ' When a cell holds no value, reading it through this column with the DataRow
                ' indexer gives DBNull.Value, not Nothing. Check row.IsNull(Q63IntAttPrecColumn)
                ' before converting, because CDec(DBNull.Value) throws InvalidCastException.
                Return Me.dcQ63IntAttPrec
            End Get
        End Property

        Public ReadOnly Property Q63IntPassDedColumn() As System.Data.DataColumn
            Get
                ' Q63IntPassDed, Q64IntPassDed and Q66AIntPassDed share a suffix, but each returns
                ' a different field. A value written through one of them cannot be read back
                ' through the other two.
                Return Me.dcQ63IntPassDed
            End Get
        End Property

        Public ReadOnly Property Q63EccIntColumn() As System.Data.DataColumn
            Get
                ' The DataColumn returned is the table's own object. Setting its DefaultValue,
                ' AllowDBNull or ReadOnly through this reference changes the column for every row
                ' of the table and for every other caller holding it.
                Return Me.dcQ63EccInt
            End Get
        End Property

        ''' <summary>
        ''' The Q64 PerPrec accessors run from PerPrec5 down to the unnumbered PerPrec, which is a
        ''' column of bridator own. Code that reads the group in a loop should build each name
        ''' explicitly, since the unnumbered name does not follow the digit pattern.
        ''' </summary>
        Public ReadOnly Property Q64PerPrec5Column() As System.Data.DataColumn
            Get
                ' Going through the five properties PerPrec5, PerPrec4, PerPrec3, PerPrec2 and
                ' then the unnumbered PerPrec reaches every member of the group. A loop from 5
                ' down to 2 on the digit alone yields only four of the five.
                Return Me.dcQ64PerPrec5
            End Get
        End Property

        Public ReadOnly Property Q64PerPrec4Column() As System.Data.DataColumn
            Get
                Return Me.dcQ64PerPrec4
            End Get
        End Property

        Public ReadOnly Property Q64PerPrec3Column() As System.Data.DataColumn
            Get
                ' Writing a cell through this column on a row whose RowState is Unchanged turns
                ' the row Modified. The earlier value stays readable as row(Q64PerPrec3Column,
                ' DataRowVersion.Original) until AcceptChanges runs.
                Return Me.dcQ64PerPrec3
            End Get
        End Property

        Public ReadOnly Property Q64PerPrec2Column() As System.Data.DataColumn
            Get
                ' A DataColumn belongs to one table instance. Using Q64PerPrec2Column from one
                ' _760_029DataTable to index a row of another instance, even one with the same
                ' columns, throws ArgumentException, so take the column from the table that owns
                ' the row.
                Return Me.dcQ64PerPrec2
            End Get
        End Property

        Public ReadOnly Property Q64PerPrecColumn() As System.Data.DataColumn
            Get
                ' If this column is ever removed from the table's Columns collection, the field,
                ' and so this getter, still returns it. The column then belongs to no table, and
                ' indexing a row with it throws ArgumentException.
                Return Me.dcQ64PerPrec
            End Get
        End Property

        Public ReadOnly Property Q64PeriodoColumn() As System.Data.DataColumn
            Get
                ' Q64Periodo and Q65Periodo are separate columns, one per group. Filling one
                ' leaves the other holding whatever it held before.
                Return Me.dcQ64Periodo
            End Get
        End Property

        Public ReadOnly Property Q64IntPassDedColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ64IntPassDed
            End Get
        End Property

        Public ReadOnly Property Q65PeriodoColumn() As System.Data.DataColumn
            Get
                ' Q65 lists Periodo first and its PerPrec run after it, the reverse of the Q64
                ' layout. Pair members of the two groups by suffix, not by where they sit in this
                ' list.
                Return Me.dcQ65Periodo
            End Get
        End Property

        Public ReadOnly Property Q65PerPrec4Column() As System.Data.DataColumn
            Get
                ' Q65's numbered run starts at PerPrec4, one below Q64's PerPrec5, so Q65 has four
                ' PerPrec accessors against Q64's five. A loop shared by both groups needs an
                ' upper bound per group, 5 for Q64 and 4 for Q65; with 5 for both, the first Q65
                ' name built matches none of these accessors.
                Return Me.dcQ65PerPrec4
            End Get
        End Property

        Public ReadOnly Property Q65PerPrec3Column() As System.Data.DataColumn
            Get
                Return Me.dcQ65PerPrec3
            End Get
        End Property

        Public ReadOnly Property Q65PerPrec2Column() As System.Data.DataColumn
            Get
                Return Me.dcQ65PerPrec2
            End Get
        End Property

        Public ReadOnly Property Q65PerPrecColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ65PerPrec
            End Get
        End Property

        Public ReadOnly Property Q66IntPassColumn() As System.Data.DataColumn
            Get
                ' Q66IntPass and Q66AIntPass return different fields, so reading one never
                ' reflects a write made through the other.
                Return Me.dcQ66IntPass
            End Get
        End Property

        Public ReadOnly Property Q66IntAttColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ66IntAtt
            End Get
        End Property

        Public ReadOnly Property Q66AROLResiduoColumn() As System.Data.DataColumn
            Get
                ' A prefix test on the stem "Q66" matches six accessors: Q66IntPass, Q66IntAtt and
                ' the four Q66A ones (AROLResiduo, AIntPass, AIntPassDed, AEccedenza). Test for
                ' "Q66A" first to split the two groups.
                Return Me.dcQ66AROLResiduo
            End Get
        End Property

        Public ReadOnly Property Q66AIntPassColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ66AIntPass
            End Get
        End Property

        Public ReadOnly Property Q66AIntPassDedColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ66AIntPassDed
            End Get
        End Property

        Public ReadOnly Property Q66AEccedenzaColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ66AEccedenza
            End Get
        End Property

        Public ReadOnly Property Q80MaggCorColumn() As System.Data.DataColumn
            Get
                ' The Q groups here are Q63, Q64, Q65, Q66, Q66A, Q80, Q43 and Q62, and they are
                ' not listed in numeric order. Q63 through Q80 come first, and Q43 and Q62 follow
                ' the N groups.
                Return Me.dcQ80MaggCor
            End Get
        End Property

        Public ReadOnly Property Q80ImpColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ80Imp
            End Get
        End Property

        Public ReadOnly Property Calc_IresColumn() As System.Data.DataColumn
            Get
                ' Calc_Ires ends in _Ires but carries no N or Q group prefix. Gathering _Ires
                ' columns group by group misses it, while an EndsWith("_Ires") test on the stem
                ' catches it.
                Return Me.dcCalc_Ires
            End Get
        End Property

        ''' <summary>
        ''' Most N groups pair qualified accessors with an unqualified one (N1_Ires, N2_Ires and so
        ''' on). Each is stored on bridator own, and none of these properties derives the unqualified
        ''' column from bridator parts. Code that changes a part must also update the unqualified column
        ''' where the two have to agree.
        ''' </summary>
        Public ReadOnly Property N1DaRF66_IresColumn() As System.Data.DataColumn
            Get
                ' A prefix test on "N1" also matches the stems of N10 through N17, which are eight
                ' groups of their own. Check the character after the digits as well, or go through
                ' the accessors by name.
                Return Me.dcN1DaRF66_Ires
            End Get
        End Property

        Public ReadOnly Property N1DaRF_IresColumn() As System.Data.DataColumn
            Get
                ' N1DaRF66_Ires, N1DaRF_Ires and N1DaRF73_Ires are three stored columns. Nothing
                ' here makes N1DaRF a sum or copy of the two numbered ones, so each is read and
                ' written separately.
                Return Me.dcN1DaRF_Ires
            End Get
        End Property

        Public ReadOnly Property N1DaRF73_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1DaRF73_Ires
            End Get
        End Property

        Public ReadOnly Property N1DaRJ_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1DaRJ_Ires
            End Get
        End Property

        ''' <summary>
        ''' N1DaRH7c2_Ires is listed before N1DaRH7c1_Ires. The order of this list is not the order
        ''' of the suffixes, so do not infer a column's Ordinal from bridator place here.
        ''' </summary>
        Public ReadOnly Property N1DaRH7c2_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1DaRH7c2_Ires
            End Get
        End Property

        Public ReadOnly Property N1DaRH7c1_IresColumn() As System.Data.DataColumn
            Get
                ' The DaRH7 stem has c1 and c2, while DaRH8 has only c1. Name-building code that
                ' pairs c1 with c2 for every DaRH stem would produce an N1DaRH8c2_Ires name that
                ' matches none of these accessors.
                Return Me.dcN1DaRH7c1_Ires
            End Get
        End Property

        Public ReadOnly Property N1DaRH8c1_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1DaRH8c1_Ires
            End Get
        End Property

        Public ReadOnly Property N1DivSuccMan_IresColumn() As System.Data.DataColumn
            Get
                ' Each Man stem has a plain partner: N1DivSuccMan with N1DivSucc, and
                ' N1Legge112Man with N1Legge112. Both members of a pair are stored, and writing
                ' one leaves the other unchanged, so code that keeps them in step must write both.
                Return Me.dcN1DivSuccMan_Ires
            End Get
        End Property

        Public ReadOnly Property N1DivSucc_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1DivSucc_Ires
            End Get
        End Property

        Public ReadOnly Property N1Legge112Man_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1Legge112Man_Ires
            End Get
        End Property

        Public ReadOnly Property N1Legge112_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1Legge112_Ires
            End Get
        End Property

        Public ReadOnly Property N1Lib_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1Lib_Ires
            End Get
        End Property

        Public ReadOnly Property N1_IresColumn() As System.Data.DataColumn
            Get
                ' Assigning to a qualified N1 column on an Unchanged row marks the whole row
                ' Modified, but N1_Ires keeps its value until it is written. RowState alone does
                ' not show whether the unqualified column has been brought up to date.
                Return Me.dcN1_Ires
            End Get
        End Property

        Public ReadOnly Property N2DaRF66_IresColumn() As System.Data.DataColumn
            Get
                ' N2 repeats the DaRF66, DaRF and DaRJ stems of N1 but has no DaRF73, DaRH,
                ' DivSucc, Legge112 or Lib accessor. Code written once for both groups must not
                ' assume the members found only in N1.
                Return Me.dcN2DaRF66_Ires
            End Get
        End Property

        Public ReadOnly Property N2DaRF_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2DaRF_Ires
            End Get
        End Property

        Public ReadOnly Property N2DaRJ_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2DaRJ_Ires
            End Get
        End Property

        Public ReadOnly Property N2_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_Ires
            End Get
        End Property

        Public ReadOnly Property N3Limit_IresColumn() As System.Data.DataColumn
            Get
                ' DataTable.Select and DataColumn.Expression take text, not a DataColumn. Build
                ' those filter strings from N3Limit_IresColumn.ColumnName rather than from a
                ' literal, so the compiler checks the accessor and the text always matches the
                ' column's actual name.
                Return Me.dcN3Limit_Ires
            End Get
        End Property

        Public ReadOnly Property N3ImpEst_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3ImpEst_Ires
            End Get
        End Property

        Public ReadOnly Property N3_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_Ires
            End Get
        End Property

        Public ReadOnly Property N4DaRF60_IresColumn() As System.Data.DataColumn
            Get
                ' N4 has the DaRF stems DaRF60 and DaRF72, numbered differently from DaRF66 and
                ' DaRF73 in N1 and DaRF58 and DaRF63 in N6. Each number names its own column, so
                ' none of them stands in for another.
                Return Me.dcN4DaRF60_Ires
            End Get
        End Property

        Public ReadOnly Property N4DaRF72_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4DaRF72_Ires
            End Get
        End Property

        Public ReadOnly Property N4Con_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4Con_Ires
            End Get
        End Property

        ''' <summary>
        ''' DiCui appears as N4DiCui, N7DiCui (with a separate flag column), N8ADiCui and
        ''' N14DiCuiAbr. Each is a different stored column, and these accessors tie none of them to
        ''' its group's unqualified column.
        ''' </summary>
        Public ReadOnly Property N4DiCui_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4DiCui_Ires
            End Get
        End Property

        Public ReadOnly Property N4PerdPiena_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4PerdPiena_Ires
            End Get
        End Property

        Public ReadOnly Property N4Ricevuta_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4Ricevuta_Ires
            End Get
        End Property

        Public ReadOnly Property N4_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4_Ires
            End Get
        End Property

        Public ReadOnly Property N5_daRH_IresColumn() As System.Data.DataColumn
            Get
                ' The N5 stems use a second spelling: N5_daRH, N5_daRA and N5_daRB have an
                ' underscore and a lower-case "da", while N1, N2, N4 and N6 use "DaR". A
                ' case-sensitive search for "DaR" finds none of the N5 ones.
                Return Me.dcN5_daRH_Ires
            End Get
        End Property

        Public ReadOnly Property N5_daRA_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN5_daRA_Ires
            End Get
        End Property

        Public ReadOnly Property N5_daRB_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN5_daRB_Ires
            End Get
        End Property

        Public ReadOnly Property N5PerdNoComp_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN5PerdNoComp_Ires
            End Get
        End Property

        Public ReadOnly Property N5PerdEsenti_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN5PerdEsenti_Ires
            End Get
        End Property

        Public ReadOnly Property N5_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN5_Ires
            End Get
        End Property

        Public ReadOnly Property N5ReddNetto_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN5ReddNetto_Ires
            End Get
        End Property

        ''' <summary>
        ''' N5_RH_Ires and N5_daRH_Ires are distinct columns. A case-sensitive Contains("RH") test
        ''' on the stems matches six accessors: these two, N1DaRH7c2, N1DaRH7c1, N1DaRH8c1 and
        ''' N6DaRH14.
        ''' </summary>
        Public ReadOnly Property N5_RH_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN5_RH_Ires
            End Get
        End Property

        Public ReadOnly Property N5AltriRedd_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN5AltriRedd_Ires
            End Get
        End Property

        ''' <summary>
        ''' N5RimbOneri_Ires and N11RimbOneri_Ires are separate columns in different groups. A write
        ''' to one does not reach the other.
        ''' </summary>
        Public ReadOnly Property N5RimbOneri_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN5RimbOneri_Ires
            End Get
        End Property

        ''' <summary>
        ''' N6 has twelve qualified accessors before N6_Ires: DaRH14, DaRF58, DaRF63, Ese, Redd,
        ''' ACE, StartUp, Liberalita, ReddCompl, CredImp, OneriDed and TerzoSettore. As in the other
        ''' groups, none of the getters computes N6_Ires from them.
        ''' </summary>
        Public ReadOnly Property N6DaRH14_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN6DaRH14_Ires
            End Get
        End Property

        Public ReadOnly Property N6DaRF58_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN6DaRF58_Ires
            End Get
        End Property

        Public ReadOnly Property N6DaRF63_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN6DaRF63_Ires
            End Get
        End Property

        Public ReadOnly Property N6Ese_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN6Ese_Ires
            End Get
        End Property

        ''' <summary>
        ''' A prefix test on "N6Redd" matches both N6Redd_Ires and N6ReddCompl_Ires, so compare
        ''' whole stems when looking for either one.
        ''' </summary>
        Public ReadOnly Property N6Redd_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN6Redd_Ires
            End Get
        End Property

        Public ReadOnly Property N6ACE_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN6ACE_Ires
            End Get
        End Property

        Public ReadOnly Property N6StartUp_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN6StartUp_Ires
            End Get
        End Property

        Public ReadOnly Property N6Liberalita_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN6Liberalita_Ires
            End Get
        End Property

        Public ReadOnly Property N6ReddCompl_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN6ReddCompl_Ires
            End Get
        End Property

        ''' <summary>
        ''' N6CredImp_Ires, Q43CredImp_Ires and Q62CredImpRit_Ires share the CredImp stem but are
        ''' three stored columns, each written through its own accessor.
        ''' </summary>
        Public ReadOnly Property N6CredImp_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN6CredImp_Ires
            End Get
        End Property

        Public ReadOnly Property N6OneriDed_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN6OneriDed_Ires
            End Get
        End Property

        Public ReadOnly Property N6TerzoSettore_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN6TerzoSettore_Ires
            End Get
        End Property

        Public ReadOnly Property N6_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN6_Ires
            End Get
        End Property

        Public ReadOnly Property N7Tass_IresColumn() As System.Data.DataColumn
            Get
                ' Assigning a value that the column's DataType cannot hold through any of these
                ' accessors makes the DataRow indexer throw ArgumentException at the moment of
                ' assignment, not later when the row is saved.
                Return Me.dcN7Tass_Ires
            End Get
        End Property

        ''' <summary>
        ''' The _Ires tag comes before Flag here as well. N7DiCui_IresFlag and N7DiCui_Ires below
        ''' are separate columns. Writing one through bridator column leaves the other as it was, so code
        ''' that sets one must set the other itself when both need to change.
        ''' </summary>
        Public ReadOnly Property N7DiCui_IresFlagColumn() As System.Data.DataColumn
            Get
                Return Me.dcN7DiCui_IresFlag
            End Get
        End Property

        Public ReadOnly Property N7DiCui_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN7DiCui_Ires
            End Get
        End Property

        Public ReadOnly Property N7Ali_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN7Ali_Ires
            End Get
        End Property

        Public ReadOnly Property N7_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN7_Ires
            End Get
        End Property

        Public ReadOnly Property N8ADiCui_IresColumn() As System.Data.DataColumn
            Get
                ' The group here is named N8A. Its members are N8ADiCui_Ires and N8A_Ires, so a
                ' search for the text "N8_" matches neither of them.
                Return Me.dcN8ADiCui_Ires
            End Get
        End Property

        Public ReadOnly Property N8A_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN8A_Ires
            End Get
        End Property

        Public ReadOnly Property N9_IresColumn() As System.Data.DataColumn
            Get
                ' N9_Ires is a group of one: it has no qualified partner among these accessors.
                Return Me.dcN9_Ires
            End Get
        End Property

        Public ReadOnly Property N10Startup_IresColumn() As System.Data.DataColumn
            Get
                ' The spelling is "Startup" here and in Q62Startup2, but "StartUp" in N6StartUp,
                ' Q62StartUp and S_StartUp. A case-sensitive match on either spelling finds only
                ' some of the five.
                Return Me.dcN10Startup_Ires
            End Get
        End Property

        Public ReadOnly Property N10ErogLib_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN10ErogLib_Ires
            End Get
        End Property

        Public ReadOnly Property N10DetrArt151_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN10DetrArt151_Ires
            End Get
        End Property

        Public ReadOnly Property N10VeicElettr_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN10VeicElettr_Ires
            End Get
        End Property

        Public ReadOnly Property N10OspGalliera_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN10OspGalliera_Ires
            End Get
        End Property

        Public ReadOnly Property N10_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN10_Ires
            End Get
        End Property

        Public ReadOnly Property N11DaTR_IresColumn() As System.Data.DataColumn
            Get
                ' The TR inside N11DaTR_Ires is part of an N11 qualifier, and nothing in these
                ' accessors links it to the TR_ stems. StartsWith("TR_") skips it, while
                ' Contains("TR") picks it up.
                Return Me.dcN11DaTR_Ires
            End Get
        End Property

        Public ReadOnly Property N11RimbOneri_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN11RimbOneri_Ires
            End Get
        End Property

        Public ReadOnly Property N11_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN11_Ires
            End Get
        End Property

        Public ReadOnly Property N12_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN12_Ires
            End Get
        End Property

        Public ReadOnly Property N13_IresDaCE26Column() As System.Data.DataColumn
            Get
                ' N13 puts _Ires before its qualifiers. EndsWith("_Ires") catches N13_Ires but not
                ' N13_IresDaCE26, N13_IresAltri or N7DiCui_IresFlag, so use Contains("_Ires") when
                ' these three have to be included.
                Return Me.dcN13_IresDaCE26
            End Get
        End Property

        Public ReadOnly Property N13_IresAltriColumn() As System.Data.DataColumn
            Get
                Return Me.dcN13_IresAltri
            End Get
        End Property

        Public ReadOnly Property N13_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN13_Ires
            End Get
        End Property

        Public ReadOnly Property N14DiCuiAbr_IresColumn() As System.Data.DataColumn
            Get
                ' N14 has nine qualified accessors (DiCuiAbr, ArtBonus, SchoolBonus, SportBonus,
                ' BonificaAmb, AlloggiSoc, Fondazioni, SocialBonus, AltriCred) and then N14_Ires.
                ' None of the getters computes N14_Ires from the nine.
                Return Me.dcN14DiCuiAbr_Ires
            End Get
        End Property

        Public ReadOnly Property N14ArtBonus_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN14ArtBonus_Ires
            End Get
        End Property

        Public ReadOnly Property N14SchoolBonus_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN14SchoolBonus_Ires
            End Get
        End Property

        Public ReadOnly Property N14SportBonus_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN14SportBonus_Ires
            End Get
        End Property

        Public ReadOnly Property N14BonificaAmb_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN14BonificaAmb_Ires
            End Get
        End Property

        ''' <summary>
        ''' AlloggiSoc appears in N14, Q43 and Q62 as three separate columns, so a value set for one
        ''' group is not seen by the other two.
        ''' </summary>
        Public ReadOnly Property N14AlloggiSoc_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN14AlloggiSoc_Ires
            End Get
        End Property

        Public ReadOnly Property N14Fondazioni_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN14Fondazioni_Ires
            End Get
        End Property

        Public ReadOnly Property N14SocialBonus_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN14SocialBonus_Ires
            End Get
        End Property

        ''' <summary>
        ''' AltriCred in N14 is spelled differently from the AltriCre accessors in Q43 and Q62. Each
        ''' name maps to bridator own column.
        ''' </summary>
        Public ReadOnly Property N14AltriCred_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN14AltriCred_Ires
            End Get
        End Property

        Public ReadOnly Property N14_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN14_Ires
            End Get
        End Property

        Public ReadOnly Property N15RitNonUt_IresColumn() As System.Data.DataColumn
            Get
                ' N15 has RitNonUt and N15_Ires, while N16 and N17 each have only their
                ' unqualified column.
                Return Me.dcN15RitNonUt_Ires
            End Get
        End Property

        Public ReadOnly Property N15_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN15_Ires
            End Get
        End Property

        Public ReadOnly Property N16_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN16_Ires
            End Get
        End Property

        Public ReadOnly Property N17_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcN17_Ires
            End Get
        End Property

        Public ReadOnly Property Q43Reddito_IresColumn() As System.Data.DataColumn
            Get
                ' Q43 opens with Reddito, Perdita and CredImp, then runs from c1 to c15, with
                ' Flagc1, Rip, AltreDetr, AlloggiSoc and AltriCre placed between the numbered
                ' members. A loop from 1 to 15 on the c number reaches the fifteen numbered
                ' columns only; the others, and ImpAcc at the end, have to be named one by one.
                Return Me.dcQ43Reddito_Ires
            End Get
        End Property

        Public ReadOnly Property Q43Perdita_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ43Perdita_Ires
            End Get
        End Property

        Public ReadOnly Property Q43CredImp_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ43CredImp_Ires
            End Get
        End Property

        ''' <summary>
        ''' Q43Flagc1_Ires and Q43c1_Ires are two columns. Writing c1 does not set its flag, and
        ''' writing the flag does not set c1.
        ''' </summary>
        Public ReadOnly Property Q43Flagc1_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ43Flagc1_Ires
            End Get
        End Property

        ''' <summary>
        ''' A prefix test on "Q43c1" matches seven stems: c1 and c10 through c15. Compare the full
        ''' stem up to "_Ires".
        ''' </summary>
        Public ReadOnly Property Q43c1_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ43c1_Ires
            End Get
        End Property

        Public ReadOnly Property Q43c2_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ43c2_Ires
            End Get
        End Property

        Public ReadOnly Property Q43c3_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ43c3_Ires
            End Get
        End Property

        ''' <summary>
        ''' Q43Rip sits between c3 and c4. Q43Rip_Ires, Q62Rip_Ires and Rip_Bil are three separate
        ''' columns.
        ''' </summary>
        Public ReadOnly Property Q43Rip_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ43Rip_Ires
            End Get
        End Property

        Public ReadOnly Property Q43c4_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ43c4_Ires
            End Get
        End Property

        Public ReadOnly Property Q43c5_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ43c5_Ires
            End Get
        End Property

        Public ReadOnly Property Q43c6_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ43c6_Ires
            End Get
        End Property

        Public ReadOnly Property Q43c7_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ43c7_Ires
            End Get
        End Property

        Public ReadOnly Property Q43c8_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ43c8_Ires
            End Get
        End Property

        Public ReadOnly Property Q43c9_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ43c9_Ires
            End Get
        End Property

        Public ReadOnly Property Q43c10_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ43c10_Ires
            End Get
        End Property

        Public ReadOnly Property Q43c11_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ43c11_Ires
            End Get
        End Property

        Public ReadOnly Property Q43c12_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ43c12_Ires
            End Get
        End Property

        ''' <summary>
        ''' This column is spelled AltreDetr, while Q62 has AltrDet, so a text search for one
        ''' spelling misses the other.
        ''' </summary>
        Public ReadOnly Property Q43AltreDetr_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ43AltreDetr_Ires
            End Get
        End Property

        Public ReadOnly Property Q43c13_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ43c13_Ires
            End Get
        End Property

        Public ReadOnly Property Q43c14_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ43c14_Ires
            End Get
        End Property

        Public ReadOnly Property Q43AlloggiSoc_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ43AlloggiSoc_Ires
            End Get
        End Property

        Public ReadOnly Property Q43AltriCre_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ43AltriCre_Ires
            End Get
        End Property

        Public ReadOnly Property Q43c15_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ43c15_Ires
            End Get
        End Property

        ''' <summary>
        ''' Q43ImpAcc_Ires and Q62ImpAcc_Ires are separate columns. ImpAcc is the last Q43 accessor,
        ''' whereas in Q62 ReddRF follows it.
        ''' </summary>
        Public ReadOnly Property Q43ImpAcc_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ43ImpAcc_Ires
            End Get
        End Property

        ''' <summary>
        ''' Q62 repeats many stems used in the N groups (ImpEst, PerdPiena, StartUp, ACE,
        ''' TerzoSettore, AlloggiSoc) as columns of bridator own. Q62ImpEst_Ires and N3ImpEst_Ires, for
        ''' instance, are two columns, so choose the group deliberately when reading or binding.
        ''' </summary>
        Public ReadOnly Property Q62Redd_IresColumn() As System.Data.DataColumn
            Get
                ' Q62Redd_Ires and Q62ReddRF_Ires are separate columns, and a prefix test on
                ' "Q62Redd" matches both.
                Return Me.dcQ62Redd_Ires
            End Get
        End Property

        Public ReadOnly Property Q62ImpEst_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ62ImpEst_Ires
            End Get
        End Property

        Public ReadOnly Property Q62Totale_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ62Totale_Ires
            End Get
        End Property

        Public ReadOnly Property Q62Fondi_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ62Fondi_Ires
            End Get
        End Property

        Public ReadOnly Property Q62Rip_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ62Rip_Ires
            End Get
        End Property

        ''' <summary>
        ''' A prefix test on "Q62Perd" matches both PerdLim and PerdPiena.
        ''' </summary>
        Public ReadOnly Property Q62PerdLim_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ62PerdLim_Ires
            End Get
        End Property

        Public ReadOnly Property Q62PerdPiena_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ62PerdPiena_Ires
            End Get
        End Property

        ''' <summary>
        ''' Q62StartUp and Q62Startup2 differ in the case of the U as well as in the digit. A
        ''' case-insensitive prefix test on "Q62Startup" matches both, while a case-sensitive one
        ''' matches only Startup2.
        ''' </summary>
        Public ReadOnly Property Q62StartUp_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ62StartUp_Ires
            End Get
        End Property

        Public ReadOnly Property Q62ACE_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ62ACE_Ires
            End Get
        End Property

        Public ReadOnly Property Q62TerzoSettore_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ62TerzoSettore_Ires
            End Get
        End Property

        ''' <summary>
        ''' Five Q62 stems start with "Q62Imp": ImpEst, Imponibile, Imposta, ImpNetta and ImpAcc. A
        ''' prefix test that short selects all five.
        ''' </summary>
        Public ReadOnly Property Q62Imponibile_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ62Imponibile_Ires
            End Get
        End Property

        Public ReadOnly Property Q62Imposta_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ62Imposta_Ires
            End Get
        End Property

        Public ReadOnly Property Q62Startup2_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ62Startup2_Ires
            End Get
        End Property

        ''' <summary>
        ''' Q62ErogLib_Ires and N10ErogLib_Ires are two stored columns, each written only through
        ''' its own accessor or name.
        ''' </summary>
        Public ReadOnly Property Q62ErogLib_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ62ErogLib_Ires
            End Get
        End Property

        Public ReadOnly Property Q62AltrDet_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ62AltrDet_Ires
            End Get
        End Property

        Public ReadOnly Property Q62Detraz_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ62Detraz_Ires
            End Get
        End Property

        Public ReadOnly Property Q62ImpNetta_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ62ImpNetta_Ires
            End Get
        End Property

        Public ReadOnly Property Q62CredImpRit_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ62CredImpRit_Ires
            End Get
        End Property

        Public ReadOnly Property Q62AlloggiSoc_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ62AlloggiSoc_Ires
            End Get
        End Property

        Public ReadOnly Property Q62AltriCre_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ62AltriCre_Ires
            End Get
        End Property

        Public ReadOnly Property Q62ImpAcc_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ62ImpAcc_Ires
            End Get
        End Property

        Public ReadOnly Property Q62ReddRF_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ62ReddRF_Ires
            End Get
        End Property

        Public ReadOnly Property ForzaDatiColumn() As System.Data.DataColumn
            Get
                ' ForzaDati, Provenienza, ForzaQuadroSocNoOp and SoggOp have no group prefix, so
                ' any selection by group prefix leaves them out.
                Return Me.dcForzaDati
            End Get
        End Property

        Public ReadOnly Property ProvenienzaColumn() As System.Data.DataColumn
            Get
                Return Me.dcProvenienza
            End Get
        End Property

        Public ReadOnly Property ForzaQuadroSocNoOpColumn() As System.Data.DataColumn
            Get
                ' The spelling here is SocNoOp, while the S_ group has S_SocNonOp. The two
                ' accessors return different fields.
                Return Me.dcForzaQuadroSocNoOp
            End Get
        End Property

        Public ReadOnly Property S_StartUpColumn() As System.Data.DataColumn
            Get
                ' A prefix test on "S_" matches the nine S_ accessors, from S_StartUp to
                ' S_CasiPar. It does not match S117 through S125, which have no underscore right
                ' after the S, and it does not match SoggOp.
                Return Me.dcS_StartUp
            End Get
        End Property

        Public ReadOnly Property S_ImpegnoColumn() As System.Data.DataColumn
            Get
                Return Me.dcS_Impegno
            End Get
        End Property

        Public ReadOnly Property S_SogNoObbColumn() As System.Data.DataColumn
            Get
                Return Me.dcS_SogNoObb
            End Get
        End Property

        Public ReadOnly Property S_CausaEsclColumn() As System.Data.DataColumn
            Get
                Return Me.dcS_CausaEscl
            End Get
        End Property

        Public ReadOnly Property S_CausaDisapColumn() As System.Data.DataColumn
            Get
                Return Me.dcS_CausaDisap
            End Get
        End Property

        Public ReadOnly Property S_SocNonOpColumn() As System.Data.DataColumn
            Get
                Return Me.dcS_SocNonOp
            End Get
        End Property

        Public ReadOnly Property S_IrapColumn() As System.Data.DataColumn
            Get
                Return Me.dcS_Irap
            End Get
        End Property

        Public ReadOnly Property S_IVAColumn() As System.Data.DataColumn
            Get
                Return Me.dcS_IVA
            End Get
        End Property

        Public ReadOnly Property S_CasiParColumn() As System.Data.DataColumn
            Get
                Return Me.dcS_CasiPar
            End Get
        End Property

        Public ReadOnly Property A2020_GGColumn() As System.Data.DataColumn
            Get
                ' A2020, A2021 and A2022 each have ten accessors in the same order: GG, Beni,
                ' ImmA10, ImmAb, Imm, Altre, Ricavi, IncRim, Prov and Comuni. One suffix list can
                ' drive all three years, building "A" & year & "_" & suffix for years 2020 through
                ' 2022.
                Return Me.dcA2020_GG
            End Get
        End Property

        Public ReadOnly Property A2020_BeniColumn() As System.Data.DataColumn
            Get
                Return Me.dcA2020_Beni
            End Get
        End Property

        Public ReadOnly Property A2020_ImmA10Column() As System.Data.DataColumn
            Get
                ' A prefix test on "A2020_Imm" matches three stems, ImmA10, ImmAb and Imm, so
                ' compare the whole suffix.
                Return Me.dcA2020_ImmA10
            End Get
        End Property

        ''' <summary>
        ''' ImmA10, ImmAb and Imm are three stored columns. Nothing in these accessors ties Imm to
        ''' the other two, so each has to be written on bridator own.
        ''' </summary>
        Public ReadOnly Property A2020_ImmAbColumn() As System.Data.DataColumn
            Get
                Return Me.dcA2020_ImmAb
            End Get
        End Property

        Public ReadOnly Property A2020_ImmColumn() As System.Data.DataColumn
            Get
                Return Me.dcA2020_Imm
            End Get
        End Property

        Public ReadOnly Property A2020_AltreColumn() As System.Data.DataColumn
            Get
                Return Me.dcA2020_Altre
            End Get
        End Property

        Public ReadOnly Property A2020_RicaviColumn() As System.Data.DataColumn
            Get
                Return Me.dcA2020_Ricavi
            End Get
        End Property

        Public ReadOnly Property A2020_IncRimColumn() As System.Data.DataColumn
            Get
                Return Me.dcA2020_IncRim
            End Get
        End Property

        Public ReadOnly Property A2020_ProvColumn() As System.Data.DataColumn
            Get
                Return Me.dcA2020_Prov
            End Get
        End Property

        Public ReadOnly Property A2020_ComuniColumn() As System.Data.DataColumn
            Get
                Return Me.dcA2020_Comuni
            End Get
        End Property

        Public ReadOnly Property A2021_GGColumn() As System.Data.DataColumn
            Get
                ' A2021 mirrors A2020 member for member, but each year's columns are separate
                ' fields. A value written for one year is not carried over to another.
                Return Me.dcA2021_GG
            End Get
        End Property

        Public ReadOnly Property A2021_BeniColumn() As System.Data.DataColumn
            Get
                Return Me.dcA2021_Beni
            End Get
        End Property

        Public ReadOnly Property A2021_ImmA10Column() As System.Data.DataColumn
            Get
                Return Me.dcA2021_ImmA10
            End Get
        End Property

        Public ReadOnly Property A2021_ImmAbColumn() As System.Data.DataColumn
            Get
                Return Me.dcA2021_ImmAb
            End Get
        End Property

        Public ReadOnly Property A2021_ImmColumn() As System.Data.DataColumn
            Get
                Return Me.dcA2021_Imm
            End Get
        End Property

        Public ReadOnly Property A2021_AltreColumn() As System.Data.DataColumn
            Get
                Return Me.dcA2021_Altre
            End Get
        End Property

        Public ReadOnly Property A2021_RicaviColumn() As System.Data.DataColumn
            Get
                Return Me.dcA2021_Ricavi
            End Get
        End Property

        Public ReadOnly Property A2021_IncRimColumn() As System.Data.DataColumn
            Get
                Return Me.dcA2021_IncRim
            End Get
        End Property

        Public ReadOnly Property A2021_ProvColumn() As System.Data.DataColumn
            Get
                Return Me.dcA2021_Prov
            End Get
        End Property

        Public ReadOnly Property A2021_ComuniColumn() As System.Data.DataColumn
            Get
                Return Me.dcA2021_Comuni
            End Get
        End Property

        Public ReadOnly Property A2022_GGColumn() As System.Data.DataColumn
            Get
                Return Me.dcA2022_GG
            End Get
        End Property

        Public ReadOnly Property A2022_BeniColumn() As System.Data.DataColumn
            Get
                Return Me.dcA2022_Beni
            End Get
        End Property

        Public ReadOnly Property A2022_ImmA10Column() As System.Data.DataColumn
            Get
                Return Me.dcA2022_ImmA10
            End Get
        End Property

        Public ReadOnly Property A2022_ImmAbColumn() As System.Data.DataColumn
            Get
                Return Me.dcA2022_ImmAb
            End Get
        End Property

        Public ReadOnly Property A2022_ImmColumn() As System.Data.DataColumn
            Get
                Return Me.dcA2022_Imm
            End Get
        End Property

        Public ReadOnly Property A2022_AltreColumn() As System.Data.DataColumn
            Get
                Return Me.dcA2022_Altre
            End Get
        End Property

        Public ReadOnly Property A2022_RicaviColumn() As System.Data.DataColumn
            Get
                Return Me.dcA2022_Ricavi
            End Get
        End Property

        Public ReadOnly Property A2022_IncRimColumn() As System.Data.DataColumn
            Get
                Return Me.dcA2022_IncRim
            End Get
        End Property

        Public ReadOnly Property A2022_ProvColumn() As System.Data.DataColumn
            Get
                Return Me.dcA2022_Prov
            End Get
        End Property

        Public ReadOnly Property A2022_ComuniColumn() As System.Data.DataColumn
            Get
                Return Me.dcA2022_Comuni
            End Get
        End Property

        Public ReadOnly Property Med_BeniColumn() As System.Data.DataColumn
            Get
                ' Med has nine accessors: the year groups' list without GG. A shared suffix list
                ' applied to Med must skip GG. Columns(name) returns Nothing for a name that
                ' matches no column, and indexing a row with that Nothing throws
                ' ArgumentNullException.
                Return Me.dcMed_Beni
            End Get
        End Property

        Public ReadOnly Property Med_ImmA10Column() As System.Data.DataColumn
            Get
                Return Me.dcMed_ImmA10
            End Get
        End Property

        Public ReadOnly Property Med_ImmAbColumn() As System.Data.DataColumn
            Get
                Return Me.dcMed_ImmAb
            End Get
        End Property

        Public ReadOnly Property Med_ImmColumn() As System.Data.DataColumn
            Get
                ' None of these getters derives a Med value from the A2020 to A2022 columns.
                ' Changing a year column leaves the Med columns as they were until code writes
                ' them.
                Return Me.dcMed_Imm
            End Get
        End Property

        Public ReadOnly Property Med_AltreColumn() As System.Data.DataColumn
            Get
                Return Me.dcMed_Altre
            End Get
        End Property

        Public ReadOnly Property Med_RicaviColumn() As System.Data.DataColumn
            Get
                Return Me.dcMed_Ricavi
            End Get
        End Property

        Public ReadOnly Property Med_IncRimColumn() As System.Data.DataColumn
            Get
                Return Me.dcMed_IncRim
            End Get
        End Property

        Public ReadOnly Property Med_ProvColumn() As System.Data.DataColumn
            Get
                Return Me.dcMed_Prov
            End Get
        End Property

        Public ReadOnly Property Med_ComuniColumn() As System.Data.DataColumn
            Get
                Return Me.dcMed_Comuni
            End Get
        End Property

        Public ReadOnly Property Rip_BilColumn() As System.Data.DataColumn
            Get
                Return Me.dcRip_Bil
            End Get
        End Property

        Public ReadOnly Property S117_c1Column() As System.Data.DataColumn
            Get
                ' S117 through S122 each have c1 and c4, six pairs in all, while S123 has c2, c3
                ' and c5 instead. A loop over 117 to 123 that builds c1 and c4 names finds no
                ' column for S123.
                Return Me.dcS117_c1
            End Get
        End Property

        Public ReadOnly Property S117_c4Column() As System.Data.DataColumn
            Get
                Return Me.dcS117_c4
            End Get
        End Property

        Public ReadOnly Property S118_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcS118_c1
            End Get
        End Property

        Public ReadOnly Property S118_c4Column() As System.Data.DataColumn
            Get
                Return Me.dcS118_c4
            End Get
        End Property

        Public ReadOnly Property S119_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcS119_c1
            End Get
        End Property

        Public ReadOnly Property S119_c4Column() As System.Data.DataColumn
            Get
                Return Me.dcS119_c4
            End Get
        End Property

        Public ReadOnly Property S120_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcS120_c1
            End Get
        End Property

        Public ReadOnly Property S120_c4Column() As System.Data.DataColumn
            Get
                Return Me.dcS120_c4
            End Get
        End Property

        Public ReadOnly Property S121_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcS121_c1
            End Get
        End Property

        Public ReadOnly Property S121_c4Column() As System.Data.DataColumn
            Get
                Return Me.dcS121_c4
            End Get
        End Property

        Public ReadOnly Property S122_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcS122_c1
            End Get
        End Property

        Public ReadOnly Property S122_c4Column() As System.Data.DataColumn
            Get
                Return Me.dcS122_c4
            End Get
        End Property

        Public ReadOnly Property S123_c2Column() As System.Data.DataColumn
            Get
                Return Me.dcS123_c2
            End Get
        End Property

        Public ReadOnly Property S123_c3Column() As System.Data.DataColumn
            Get
                Return Me.dcS123_c3
            End Get
        End Property

        Public ReadOnly Property S123_c5Column() As System.Data.DataColumn
            Get
                Return Me.dcS123_c5
            End Get
        End Property

        Public ReadOnly Property S124AgevColumn() As System.Data.DataColumn
            Get
                ' S124 has Agev, VarAum and the plain S124, while S125 has only its plain column.
                ' Nothing here ties S124 to its two qualified members.
                Return Me.dcS124Agev
            End Get
        End Property

        Public ReadOnly Property S124VarAumColumn() As System.Data.DataColumn
            Get
                Return Me.dcS124VarAum
            End Get
        End Property

        Public ReadOnly Property S124Column() As System.Data.DataColumn
            Get
                Return Me.dcS124
            End Get
        End Property

        Public ReadOnly Property S125Column() As System.Data.DataColumn
            Get
                Return Me.dcS125
            End Get
        End Property

        Public ReadOnly Property SoggOpColumn() As System.Data.DataColumn
            Get
                ' SoggOp begins with S but belongs neither to the S_ group nor to the numbered S
                ' groups. A test for "S" followed by a digit or an underscore leaves it out, while
                ' a test on "S" alone takes it in.
                Return Me.dcSoggOp
            End Get
        End Property

        Public ReadOnly Property TR_ImpRatColumn() As System.Data.DataColumn
            Get
                ' The plain TR set has 14 accessors: ImpRat, Rata, and then a Rata, RataInt and
                ' RataTot triple for each of II, III, IV and V. The _Com set repeats these stems
                ' with _Com appended.
                Return Me.dcTR_ImpRat
            End Get
        End Property

        Public ReadOnly Property TR_RataColumn() As System.Data.DataColumn
            Get
                Return Me.dcTR_Rata
            End Get
        End Property

        ''' <summary>
        ''' The Roman numerals overlap as text. A prefix test on "TR_II" matches the III stems as
        ''' well as the II ones, and "TR_I" matches II, III, IV and ImpRat. "TR_IIRata", by
        ''' contrast, is not a prefix of "TR_IIIRata".
        ''' </summary>
        Public ReadOnly Property TR_IIRataColumn() As System.Data.DataColumn
            Get
                Return Me.dcTR_IIRata
            End Get
        End Property

        Public ReadOnly Property TR_IIRataIntColumn() As System.Data.DataColumn
            Get
                Return Me.dcTR_IIRataInt
            End Get
        End Property

        ''' <summary>
        ''' TR_IIRataTot is stored like the others, and nothing here computes it from TR_IIRata or
        ''' TR_IIRataInt. Code that changes either of them must decide whether Tot changes too, and
        ''' write it if so.
        ''' </summary>
        Public ReadOnly Property TR_IIRataTotColumn() As System.Data.DataColumn
            Get
                Return Me.dcTR_IIRataTot
            End Get
        End Property

        Public ReadOnly Property TR_IIIRataColumn() As System.Data.DataColumn
            Get
                Return Me.dcTR_IIIRata
            End Get
        End Property

        Public ReadOnly Property TR_IIIRataIntColumn() As System.Data.DataColumn
            Get
                Return Me.dcTR_IIIRataInt
            End Get
        End Property

        Public ReadOnly Property TR_IIIRataTotColumn() As System.Data.DataColumn
            Get
                Return Me.dcTR_IIIRataTot
            End Get
        End Property

        Public ReadOnly Property TR_IVRataColumn() As System.Data.DataColumn
            Get
                Return Me.dcTR_IVRata
            End Get
        End Property

        Public ReadOnly Property TR_IVRataIntColumn() As System.Data.DataColumn
            Get
                Return Me.dcTR_IVRataInt
            End Get
        End Property

        Public ReadOnly Property TR_IVRataTotColumn() As System.Data.DataColumn
            Get
                Return Me.dcTR_IVRataTot
            End Get
        End Property

        Public ReadOnly Property TR_VRataColumn() As System.Data.DataColumn
            Get
                Return Me.dcTR_VRata
            End Get
        End Property

        Public ReadOnly Property TR_VRataIntColumn() As System.Data.DataColumn
            Get
                Return Me.dcTR_VRataInt
            End Get
        End Property

        Public ReadOnly Property TR_VRataTotColumn() As System.Data.DataColumn
            Get
                Return Me.dcTR_VRataTot
            End Get
        End Property

        ''' <summary>
        ''' Each _Com column is separate from its plain counterpart, so TR_ImpRat_Com and TR_ImpRat
        ''' are two fields and writing one leaves the other. Because _Com comes after the whole
        ''' stem, as in TR_IIRataInt_Com, EndsWith("_Com") picks out that set, while EndsWith("Int")
        ''' or EndsWith("Tot") picks only plain columns.
        ''' </summary>
        Public ReadOnly Property TR_ImpRat_ComColumn() As System.Data.DataColumn
            Get
                Return Me.dcTR_ImpRat_Com
            End Get
        End Property

        Public ReadOnly Property TR_Rata_ComColumn() As System.Data.DataColumn
            Get
                Return Me.dcTR_Rata_Com
            End Get
        End Property

        Public ReadOnly Property TR_IIRata_ComColumn() As System.Data.DataColumn
            Get
                Return Me.dcTR_IIRata_Com
            End Get
        End Property

        Public ReadOnly Property TR_IIRataInt_ComColumn() As System.Data.DataColumn
            Get
                Return Me.dcTR_IIRataInt_Com
            End Get
        End Property

        Public ReadOnly Property TR_IIRataTot_ComColumn() As System.Data.DataColumn
            Get
                Return Me.dcTR_IIRataTot_Com
            End Get
        End Property

        Public ReadOnly Property TR_IIIRata_ComColumn() As System.Data.DataColumn
            Get
                Return Me.dcTR_IIIRata_Com
            End Get
        End Property

        Public ReadOnly Property TR_IIIRataInt_ComColumn() As System.Data.DataColumn
            Get
                Return Me.dcTR_IIIRataInt_Com
            End Get
        End Property

        Public ReadOnly Property TR_IIIRataTot_ComColumn() As System.Data.DataColumn
            Get
                Return Me.dcTR_IIIRataTot_Com
            End Get
        End Property

        Public ReadOnly Property TR_IVRata_ComColumn() As System.Data.DataColumn
            Get
                Return Me.dcTR_IVRata_Com
            End Get
        End Property

        Public ReadOnly Property TR_IVRataInt_ComColumn() As System.Data.DataColumn
            Get
                Return Me.dcTR_IVRataInt_Com
            End Get
        End Property

        Public ReadOnly Property TR_IVRataTot_ComColumn() As System.Data.DataColumn
            Get
                Return Me.dcTR_IVRataTot_Com
            End Get
        End Property

        Public ReadOnly Property TR_VRata_ComColumn() As System.Data.DataColumn
            Get
                Return Me.dcTR_VRata_Com
            End Get
        End Property

        Public ReadOnly Property TR_VRataInt_ComColumn() As System.Data.DataColumn
            Get
                ' An edit written through this column stays pending like any other. RejectChanges
                ' on the row restores the value it had before the edit, and AcceptChanges makes
                ' the new value the original.
                Return Me.dcTR_VRataInt_Com
            End Get
        End Property

#End Region

    End Class

#End Region

End Class
