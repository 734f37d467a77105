' Gives typed access to one table of the ds760_027 dataset. A long run of read-only properties
' hands out the table's DataColumn objects, and the remaining members wrap the DataTable row
' collection so callers get _760_027Row instead of plain DataRow. Rows are built by
' NewRowFromBuilder, which is what lets Item, New_760_027Row and FindByKey cast their results to
' _760_027Row. The usual order is New_760_027Row, then setting values, then Add_760_027Row;
' FindByKey needs a three-column primary key. Option Strict Off lets this file convert types
' implicitly and bind late without compile errors.
Option Strict Off
Option Explicit On

Imports System.Data

Imports System.Collections
Imports System.ComponentModel
Imports System.Xml.Serialization


Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_027
    Inherits DataSetBase

    Partial Public Class _760_027DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each Column property returns its dc-prefixed field exactly as stored, as a reference and
        ''' with no Nothing check. A read before that field is set returns Nothing, and the failure
        ''' only shows when the caller uses the column. Passing these DataColumn objects to a row's
        ''' indexer avoids a lookup by column name on every access, and a renamed accessor breaks at
        ''' compile time instead of at run time. Every accessor follows the pattern XColumn returns
        ''' dcX, so a rename has to change both names together.
        ''' </summary>
        Public ReadOnly Property ReddMin_DaRS164_IresColumn() As DataColumn

            Get
                Return Me.dcReddMin_DaRS164_Ires
            End Get

        End Property

        Public ReadOnly Property ReddMin_DaRF_IresColumn() As DataColumn

            Get
                Return Me.dcReddMin_DaRF_Ires
            End Get

        End Property

        ''' <summary>
        ''' ReddMin_DaRS164_Ires, ReddMin_DaRF_Ires and ReddMin_DaRG_Ires differ only in their
        ''' middle segment. Code that builds these names from parts must keep that segment exactly,
        ''' including the digits in DaRS164.
        ''' </summary>
        Public ReadOnly Property ReddMin_DaRG_IresColumn() As DataColumn

            Get
                Return Me.dcReddMin_DaRG_Ires
            End Get

        End Property

        ''' <summary>
        ''' PerdNoC_DaRHPart_Ir ends in _Ir, not _Ires like its neighbours, so a search or pattern
        ''' over names ending in _Ires misses it.
        ''' </summary>
        Public ReadOnly Property PerdNoC_DaRHPart_IrColumn() As DataColumn

            Get
                Return Me.dcPerdNoC_DaRHPart_Ir
            End Get

        End Property

        ''' <summary>
        ''' The N-numbered run starts here and goes from N13 to N28. Within one number, variants
        ''' such as N13c1 or N13StartUp come before the bare column (N13_Ires), so property order
        ''' does not follow the alphabet.
        ''' </summary>
        Public ReadOnly Property N13c1_IresColumn() As DataColumn

            Get
                Return Me.dcN13c1_Ires
            End Get

        End Property

        Public ReadOnly Property N13StartUp_IresColumn() As DataColumn

            Get
                Return Me.dcN13StartUp_Ires
            End Get

        End Property

        Public ReadOnly Property N13ACE_IresColumn() As DataColumn

            Get
                Return Me.dcN13ACE_Ires
            End Get

        End Property

        Public ReadOnly Property N13DivSuccMan_IresColumn() As DataColumn

            Get
                Return Me.dcN13DivSuccMan_Ires
            End Get

        End Property

        Public ReadOnly Property N13DivSucc_IresColumn() As DataColumn

            Get
                Return Me.dcN13DivSucc_Ires
            End Get

        End Property

        Public ReadOnly Property N13Legge112Man_IresColumn() As DataColumn

            Get
                Return Me.dcN13Legge112Man_Ires
            End Get

        End Property

        Public ReadOnly Property N13Legge112_IresColumn() As DataColumn

            Get
                Return Me.dcN13Legge112_Ires
            End Get

        End Property

        Public ReadOnly Property N13Lib_IresColumn() As DataColumn

            Get
                Return Me.dcN13Lib_Ires
            End Get

        End Property

        ''' <summary>
        ''' N13_Ires is the bare entry of its number and comes after every N13 variant above. The
        ''' same variants-then-bare layout repeats for N15, N17, N18, N20, N23, N25 and N26. N14,
        ''' N24 and N25 gain more variants further down, after the other blocks.
        ''' </summary>
        Public ReadOnly Property N13_IresColumn() As DataColumn

            Get
                Return Me.dcN13_Ires
            End Get

        End Property

        Public ReadOnly Property N14_IresColumn() As DataColumn

            Get
                Return Me.dcN14_Ires
            End Get

        End Property

        Public ReadOnly Property N15Comp_IresColumn() As DataColumn

            Get
                Return Me.dcN15Comp_Ires
            End Get

        End Property

        ''' <summary>
        ''' N15TerzoSettore_Ires shares its TerzoSettore suffix with Q62TerzoSettore_Ires below.
        ''' They are separate fields with separate accessors, so check the prefix before reading or
        ''' writing either.
        ''' </summary>
        Public ReadOnly Property N15TerzoSettore_IresColumn() As DataColumn

            Get
                Return Me.dcN15TerzoSettore_Ires
            End Get

        End Property

        Public ReadOnly Property N15_IresColumn() As DataColumn

            Get
                Return Me.dcN15_Ires
            End Get

        End Property

        Public ReadOnly Property N16_IresColumn() As DataColumn

            Get
                Return Me.dcN16_Ires
            End Get

        End Property

        Public ReadOnly Property N17DiCui_IresColumn() As DataColumn

            Get
                Return Me.dcN17DiCui_Ires
            End Get

        End Property

        Public ReadOnly Property N17_IresColumn() As DataColumn

            Get
                Return Me.dcN17_Ires
            End Get

        End Property

        ''' <summary>
        ''' N18DiCui_IresFlag and N18DiCui_Ires differ only by the Flag suffix. The same
        ''' flag-then-value layout appears later with FlagS56Agev and S56Agev and with S430Flag and
        ''' S430, but the word Flag sits in a different place in each name, so no single pattern
        ''' finds all three flags.
        ''' </summary>
        Public ReadOnly Property N18DiCui_IresFlagColumn() As DataColumn

            Get
                Return Me.dcN18DiCui_IresFlag
            End Get

        End Property

        Public ReadOnly Property N18DiCui_IresColumn() As DataColumn

            Get
                Return Me.dcN18DiCui_Ires
            End Get

        End Property

        Public ReadOnly Property N18Ali_IresColumn() As DataColumn

            Get
                Return Me.dcN18Ali_Ires
            End Get

        End Property

        Public ReadOnly Property N18_IresColumn() As DataColumn

            Get
                Return Me.dcN18_Ires
            End Get

        End Property

        Public ReadOnly Property N19_IresColumn() As DataColumn

            Get
                Return Me.dcN19_Ires
            End Get

        End Property

        Public ReadOnly Property N20Comp_IresColumn() As DataColumn

            Get
                Return Me.dcN20Comp_Ires
            End Get

        End Property

        ''' <summary>
        ''' The accessors in this run are N20c2 through N20c5. Code that builds these names from an
        ''' index therefore starts at 2 and ends at 5 before reaching the bare N20_Ires.
        ''' </summary>
        Public ReadOnly Property N20c2_IresColumn() As DataColumn

            Get
                Return Me.dcN20c2_Ires
            End Get

        End Property

        Public ReadOnly Property N20c3_IresColumn() As DataColumn

            Get
                Return Me.dcN20c3_Ires
            End Get

        End Property

        Public ReadOnly Property N20c4_IresColumn() As DataColumn

            Get
                Return Me.dcN20c4_Ires
            End Get

        End Property

        Public ReadOnly Property N20c5_IresColumn() As DataColumn

            Get
                Return Me.dcN20c5_Ires
            End Get

        End Property

        Public ReadOnly Property N20_IresColumn() As DataColumn

            Get
                Return Me.dcN20_Ires
            End Get

        End Property

        Public ReadOnly Property N21_IresColumn() As DataColumn

            Get
                Return Me.dcN21_Ires
            End Get

        End Property

        Public ReadOnly Property N22_IresColumn() As DataColumn

            Get
                Return Me.dcN22_Ires
            End Get

        End Property

        ''' <summary>
        ''' N23Man_Ires precedes N23_Ires, just as N13DivSuccMan_Ires and N13Legge112Man_Ires each
        ''' precede a column with the same name minus Man. The Man and non-Man pairs are distinct
        ''' columns.
        ''' </summary>
        Public ReadOnly Property N23Man_IresColumn() As DataColumn

            Get
                Return Me.dcN23Man_Ires
            End Get

        End Property

        Public ReadOnly Property N23_IresColumn() As DataColumn

            Get
                Return Me.dcN23_Ires
            End Get

        End Property

        Public ReadOnly Property N24_IresColumn() As DataColumn

            Get
                Return Me.dcN24_Ires
            End Get

        End Property

        ''' <summary>
        ''' N25_S253_Ires is the only N25 entry whose middle segment is an S-number. S253 also heads
        ''' the S253c1 to S253c3 accessors further down, so check both places before renaming.
        ''' </summary>
        Public ReadOnly Property N25_S253_IresColumn() As DataColumn

            Get
                Return Me.dcN25_S253_Ires
            End Get

        End Property

        Public ReadOnly Property N25Bonus_IresColumn() As DataColumn

            Get
                Return Me.dcN25Bonus_Ires
            End Get

        End Property

        Public ReadOnly Property N25SchoolBonus_IresColumn() As DataColumn

            Get
                Return Me.dcN25SchoolBonus_Ires
            End Get

        End Property

        Public ReadOnly Property N25SportBonus_IresColumn() As DataColumn

            Get
                Return Me.dcN25SportBonus_Ires
            End Get

        End Property

        Public ReadOnly Property N25BonusBonif_IresColumn() As DataColumn

            Get
                Return Me.dcN25BonusBonif_Ires
            End Get

        End Property

        Public ReadOnly Property N25AlloggiSoc_IresColumn() As DataColumn

            Get
                Return Me.dcN25AlloggiSoc_Ires
            End Get

        End Property

        Public ReadOnly Property N25FondazionBRIDATOR_IresColumn() As DataColumn

            Get
                Return Me.dcN25FondazionBRIDATOR_Ires
            End Get

        End Property

        Public ReadOnly Property N25SocialBonus_IresColumn() As DataColumn

            Get
                Return Me.dcN25SocialBonus_Ires
            End Get

        End Property

        Public ReadOnly Property N25_IresColumn() As DataColumn

            Get
                Return Me.dcN25_Ires
            End Get

        End Property

        ''' <summary>
        ''' N26RitNonUt_Ires is the single variant of N26 and comes before the bare N26_Ires. N27
        ''' and N28 have only their bare columns.
        ''' </summary>
        Public ReadOnly Property N26RitNonUt_IresColumn() As DataColumn

            Get
                Return Me.dcN26RitNonUt_Ires
            End Get

        End Property

        Public ReadOnly Property N26_IresColumn() As DataColumn

            Get
                Return Me.dcN26_Ires
            End Get

        End Property

        Public ReadOnly Property N27_IresColumn() As DataColumn

            Get
                Return Me.dcN27_Ires
            End Get

        End Property

        Public ReadOnly Property N28_IresColumn() As DataColumn

            Get
                Return Me.dcN28_Ires
            End Get

        End Property

        ''' <summary>
        ''' The Q62 accessors share several suffixes with N accessors (StartUp, ACE, TerzoSettore,
        ''' AlloggiSoc), yet each returns its own field. When code handles one of a matching pair,
        ''' check which prefix it means.
        ''' </summary>
        Public ReadOnly Property Q62DaRC_IresColumn() As DataColumn

            Get
                Return Me.dcQ62DaRC_Ires
            End Get

        End Property

        Public ReadOnly Property Q62DaRD_IresColumn() As DataColumn

            Get
                Return Me.dcQ62DaRD_Ires
            End Get

        End Property

        Public ReadOnly Property Q62DaRF_IresColumn() As DataColumn

            Get
                Return Me.dcQ62DaRF_Ires
            End Get

        End Property

        Public ReadOnly Property Q62DaRG_IresColumn() As DataColumn

            Get
                Return Me.dcQ62DaRG_Ires
            End Get

        End Property

        Public ReadOnly Property Q62DaRH_IresColumn() As DataColumn

            Get
                Return Me.dcQ62DaRH_Ires
            End Get

        End Property

        Public ReadOnly Property Q62ReddCompl_IresColumn() As DataColumn

            Get
                Return Me.dcQ62ReddCompl_Ires
            End Get

        End Property

        Public ReadOnly Property Q62Fondi_IresColumn() As DataColumn

            Get
                Return Me.dcQ62Fondi_Ires
            End Get

        End Property

        Public ReadOnly Property Q62Redd_IresColumn() As DataColumn

            Get
                Return Me.dcQ62Redd_Ires
            End Get

        End Property

        Public ReadOnly Property Q62StartUp_IresColumn() As DataColumn

            Get
                Return Me.dcQ62StartUp_Ires
            End Get

        End Property

        Public ReadOnly Property Q62ACE_IresColumn() As DataColumn

            Get
                Return Me.dcQ62ACE_Ires
            End Get

        End Property

        Public ReadOnly Property Q62TerzoSettore_IresColumn() As DataColumn

            Get
                Return Me.dcQ62TerzoSettore_Ires
            End Get

        End Property

        Public ReadOnly Property Q62Imponibile_IresColumn() As DataColumn

            Get
                Return Me.dcQ62Imponibile_Ires
            End Get

        End Property

        Public ReadOnly Property Q62Imposta_IresColumn() As DataColumn

            Get
                Return Me.dcQ62Imposta_Ires
            End Get

        End Property

        ''' <summary>
        ''' Visual Basic ignores case in identifiers, so the trailing 2 is what separates this
        ''' member from Q62StartUp_IresColumn, not the lower-case u in Startup. A name typed as
        ''' Q62StartUp2 still binds here.
        ''' </summary>
        Public ReadOnly Property Q62Startup2_IresColumn() As DataColumn

            Get
                Return Me.dcQ62Startup2_Ires
            End Get

        End Property

        Public ReadOnly Property Q62AltrDet_IresColumn() As DataColumn

            Get
                Return Me.dcQ62AltrDet_Ires
            End Get

        End Property

        Public ReadOnly Property Q62Detraz_IresColumn() As DataColumn

            Get
                Return Me.dcQ62Detraz_Ires
            End Get

        End Property

        Public ReadOnly Property Q62ImpNetta_IresColumn() As DataColumn

            Get
                Return Me.dcQ62ImpNetta_Ires
            End Get

        End Property

        Public ReadOnly Property Q62CredImpRit_IresColumn() As DataColumn

            Get
                Return Me.dcQ62CredImpRit_Ires
            End Get

        End Property

        Public ReadOnly Property Q62AlloggiSoc_IresColumn() As DataColumn

            Get
                Return Me.dcQ62AlloggiSoc_Ires
            End Get

        End Property

        Public ReadOnly Property Q62AltriCre_IresColumn() As DataColumn

            Get
                Return Me.dcQ62AltriCre_Ires
            End Get

        End Property

        Public ReadOnly Property Q62ImpAcc_IresColumn() As DataColumn

            Get
                Return Me.dcQ62ImpAcc_Ires
            End Get

        End Property

        ''' <summary>
        ''' The three PN1_E accessors split by their final segment: daRA has two columns, _Dom and
        ''' _Agr, while daRB has one. A loop over origins has to treat daRA and daRB differently.
        ''' </summary>
        Public ReadOnly Property PN1_E_daRA_DomColumn() As DataColumn

            Get
                Return Me.dcPN1_E_daRA_Dom
            End Get

        End Property

        Public ReadOnly Property PN1_E_daRA_AgrColumn() As DataColumn

            Get
                Return Me.dcPN1_E_daRA_Agr
            End Get

        End Property

        Public ReadOnly Property PN1_E_daRBColumn() As DataColumn

            Get
                Return Me.dcPN1_E_daRB
            End Get

        End Property

        ''' <summary>
        ''' Q80c1 and Q80c2 are the only Q80 accessors and carry no _Ires suffix, unlike most Q62
        ''' accessors above.
        ''' </summary>
        Public ReadOnly Property Q80c1Column() As DataColumn

            Get
                Return Me.dcQ80c1
            End Get

        End Property

        Public ReadOnly Property Q80c2Column() As DataColumn

            Get
                Return Me.dcQ80c2
            End Get

        End Property

        Public ReadOnly Property ForzaDatiColumn() As DataColumn

            Get
                Return Me.dcForzaDati
            End Get

        End Property

        Public ReadOnly Property ProvenienzaColumn() As DataColumn

            Get
                Return Me.dcProvenienza
            End Get

        End Property

        Public ReadOnly Property ForzaQuadroSocNoOpColumn() As DataColumn

            Get
                Return Me.dcForzaQuadroSocNoOp
            End Get

        End Property

        ''' <summary>
        ''' The S_ accessors from S_Impegno to S_CasiPar form one run of eight names with an
        ''' underscore after S. They are not the same as the later S-numbered accessors such as
        ''' S49c1, which have no underscore, so a search on "S_" finds only this run.
        ''' </summary>
        Public ReadOnly Property S_ImpegnoColumn() As DataColumn

            Get
                Return Me.dcS_Impegno
            End Get

        End Property

        Public ReadOnly Property S_SogNoObbColumn() As DataColumn

            Get
                Return Me.dcS_SogNoObb
            End Get

        End Property

        Public ReadOnly Property S_CausaEsclColumn() As DataColumn

            Get
                Return Me.dcS_CausaEscl
            End Get

        End Property

        Public ReadOnly Property S_CausaDisapColumn() As DataColumn

            Get
                Return Me.dcS_CausaDisap
            End Get

        End Property

        Public ReadOnly Property S_ImpReddColumn() As DataColumn

            Get
                Return Me.dcS_ImpRedd
            End Get

        End Property

        Public ReadOnly Property S_IrapColumn() As DataColumn

            Get
                Return Me.dcS_Irap
            End Get

        End Property

        Public ReadOnly Property S_IVAColumn() As DataColumn

            Get
                Return Me.dcS_IVA
            End Get

        End Property

        Public ReadOnly Property S_CasiParColumn() As DataColumn

            Get
                Return Me.dcS_CasiPar
            End Get

        End Property

        ''' <summary>
        ''' Three yearly blocks, A2020, A2021 and A2022, each expose the same ten suffixes in the
        ''' same order: GG, Beni, ImmA10, ImmAb, Imm, Altre, Ricavi, IncRim, Prov and Comuni. Code
        ''' that walks the years by building names such as "A" &amp; year &amp; "_Ricavi" depends on
        ''' this symmetry, so the three blocks have to change in step.
        ''' </summary>
        Public ReadOnly Property A2020_GGColumn() As DataColumn

            Get
                Return Me.dcA2020_GG
            End Get

        End Property

        Public ReadOnly Property A2020_BeniColumn() As DataColumn

            Get
                Return Me.dcA2020_Beni
            End Get

        End Property

        Public ReadOnly Property A2020_ImmA10Column() As DataColumn

            Get
                Return Me.dcA2020_ImmA10
            End Get

        End Property

        Public ReadOnly Property A2020_ImmAbColumn() As DataColumn

            Get
                Return Me.dcA2020_ImmAb
            End Get

        End Property

        Public ReadOnly Property A2020_ImmColumn() As DataColumn

            Get
                Return Me.dcA2020_Imm
            End Get

        End Property

        Public ReadOnly Property A2020_AltreColumn() As DataColumn

            Get
                Return Me.dcA2020_Altre
            End Get

        End Property

        Public ReadOnly Property A2020_RicaviColumn() As DataColumn

            Get
                Return Me.dcA2020_Ricavi
            End Get

        End Property

        Public ReadOnly Property A2020_IncRimColumn() As DataColumn

            Get
                Return Me.dcA2020_IncRim
            End Get

        End Property

        Public ReadOnly Property A2020_ProvColumn() As DataColumn

            Get
                Return Me.dcA2020_Prov
            End Get

        End Property

        Public ReadOnly Property A2020_ComuniColumn() As DataColumn

            Get
                Return Me.dcA2020_Comuni
            End Get

        End Property

        ''' <summary>
        ''' A2021 repeats the A2020 suffixes one for one. For example, A2021_ImmA10Column sits at
        ''' the same position in its block as A2020_ImmA10Column does in its own.
        ''' </summary>
        Public ReadOnly Property A2021_GGColumn() As DataColumn

            Get
                Return Me.dcA2021_GG
            End Get

        End Property

        Public ReadOnly Property A2021_BeniColumn() As DataColumn

            Get
                Return Me.dcA2021_Beni
            End Get

        End Property

        Public ReadOnly Property A2021_ImmA10Column() As DataColumn

            Get
                Return Me.dcA2021_ImmA10
            End Get

        End Property

        Public ReadOnly Property A2021_ImmAbColumn() As DataColumn

            Get
                Return Me.dcA2021_ImmAb
            End Get

        End Property

        Public ReadOnly Property A2021_ImmColumn() As DataColumn

            Get
                Return Me.dcA2021_Imm
            End Get

        End Property

        Public ReadOnly Property A2021_AltreColumn() As DataColumn

            Get
                Return Me.dcA2021_Altre
            End Get

        End Property

        Public ReadOnly Property A2021_RicaviColumn() As DataColumn

            Get
                Return Me.dcA2021_Ricavi
            End Get

        End Property

        Public ReadOnly Property A2021_IncRimColumn() As DataColumn

            Get
                Return Me.dcA2021_IncRim
            End Get

        End Property

        Public ReadOnly Property A2021_ProvColumn() As DataColumn

            Get
                Return Me.dcA2021_Prov
            End Get

        End Property

        Public ReadOnly Property A2021_ComuniColumn() As DataColumn

            Get
                Return Me.dcA2021_Comuni
            End Get

        End Property

        ''' <summary>
        ''' A2022 closes the yearly blocks with the same ten suffixes; A2022_ComuniColumn is the
        ''' last accessor of the thirty.
        ''' </summary>
        Public ReadOnly Property A2022_GGColumn() As DataColumn

            Get
                Return Me.dcA2022_GG
            End Get

        End Property

        Public ReadOnly Property A2022_BeniColumn() As DataColumn

            Get
                Return Me.dcA2022_Beni
            End Get

        End Property

        Public ReadOnly Property A2022_ImmA10Column() As DataColumn

            Get
                Return Me.dcA2022_ImmA10
            End Get

        End Property

        Public ReadOnly Property A2022_ImmAbColumn() As DataColumn

            Get
                Return Me.dcA2022_ImmAb
            End Get

        End Property

        Public ReadOnly Property A2022_ImmColumn() As DataColumn

            Get
                Return Me.dcA2022_Imm
            End Get

        End Property

        Public ReadOnly Property A2022_AltreColumn() As DataColumn

            Get
                Return Me.dcA2022_Altre
            End Get

        End Property

        Public ReadOnly Property A2022_RicaviColumn() As DataColumn

            Get
                Return Me.dcA2022_Ricavi
            End Get

        End Property

        Public ReadOnly Property A2022_IncRimColumn() As DataColumn

            Get
                Return Me.dcA2022_IncRim
            End Get

        End Property

        Public ReadOnly Property A2022_ProvColumn() As DataColumn

            Get
                Return Me.dcA2022_Prov
            End Get

        End Property

        Public ReadOnly Property A2022_ComuniColumn() As DataColumn

            Get
                Return Me.dcA2022_Comuni
            End Get

        End Property

        ''' <summary>
        ''' The Med_ block uses nine of the ten yearly suffixes, every one except GG, in the same
        ''' order. A loop that pairs each yearly column with its Med_ counterpart has to skip GG.
        ''' </summary>
        Public ReadOnly Property Med_BeniColumn() As DataColumn

            Get
                Return Me.dcMed_Beni
            End Get

        End Property

        Public ReadOnly Property Med_ImmA10Column() As DataColumn

            Get
                Return Me.dcMed_ImmA10
            End Get

        End Property

        Public ReadOnly Property Med_ImmAbColumn() As DataColumn

            Get
                Return Me.dcMed_ImmAb
            End Get

        End Property

        Public ReadOnly Property Med_ImmColumn() As DataColumn

            Get
                Return Me.dcMed_Imm
            End Get

        End Property

        Public ReadOnly Property Med_AltreColumn() As DataColumn

            Get
                Return Me.dcMed_Altre
            End Get

        End Property

        Public ReadOnly Property Med_RicaviColumn() As DataColumn

            Get
                Return Me.dcMed_Ricavi
            End Get

        End Property

        Public ReadOnly Property Med_IncRimColumn() As DataColumn

            Get
                Return Me.dcMed_IncRim
            End Get

        End Property

        Public ReadOnly Property Med_ProvColumn() As DataColumn

            Get
                Return Me.dcMed_Prov
            End Get

        End Property

        Public ReadOnly Property Med_ComuniColumn() As DataColumn

            Get
                Return Me.dcMed_Comuni
            End Get

        End Property

        ''' <summary>
        ''' S49 through S54 each have a c1 and a c4 accessor and nothing in between, while S55 below
        ''' has c2, c3 and c5. The number after c is not contiguous, so code that builds these names
        ''' has to list the exact pairs and not count upward.
        ''' </summary>
        Public ReadOnly Property S49c1Column() As DataColumn

            Get
                Return Me.dcS49c1
            End Get

        End Property

        Public ReadOnly Property S49c4Column() As DataColumn

            Get
                Return Me.dcS49c4
            End Get

        End Property

        Public ReadOnly Property S50c1Column() As DataColumn

            Get
                Return Me.dcS50c1
            End Get

        End Property

        Public ReadOnly Property S50c4Column() As DataColumn

            Get
                Return Me.dcS50c4
            End Get

        End Property

        Public ReadOnly Property S51c1Column() As DataColumn

            Get
                Return Me.dcS51c1
            End Get

        End Property

        Public ReadOnly Property S51c4Column() As DataColumn

            Get
                Return Me.dcS51c4
            End Get

        End Property

        Public ReadOnly Property S52c1Column() As DataColumn

            Get
                Return Me.dcS52c1
            End Get

        End Property

        Public ReadOnly Property S52c4Column() As DataColumn

            Get
                Return Me.dcS52c4
            End Get

        End Property

        Public ReadOnly Property S53c1Column() As DataColumn

            Get
                Return Me.dcS53c1
            End Get

        End Property

        Public ReadOnly Property S53c4Column() As DataColumn

            Get
                Return Me.dcS53c4
            End Get

        End Property

        Public ReadOnly Property S54c1Column() As DataColumn

            Get
                Return Me.dcS54c1
            End Get

        End Property

        Public ReadOnly Property S54c4Column() As DataColumn

            Get
                Return Me.dcS54c4
            End Get

        End Property

        Public ReadOnly Property S55c2Column() As DataColumn

            Get
                Return Me.dcS55c2
            End Get

        End Property

        Public ReadOnly Property S55c3Column() As DataColumn

            Get
                Return Me.dcS55c3
            End Get

        End Property

        Public ReadOnly Property S55c5Column() As DataColumn

            Get
                Return Me.dcS55c5
            End Get

        End Property

        Public ReadOnly Property FlagS56AgevColumn() As DataColumn

            Get
                Return Me.dcFlagS56Agev
            End Get

        End Property

        Public ReadOnly Property S56AgevColumn() As DataColumn

            Get
                Return Me.dcS56Agev
            End Get

        End Property

        Public ReadOnly Property S56VarAumColumn() As DataColumn

            Get
                Return Me.dcS56VarAum
            End Get

        End Property

        ''' <summary>
        ''' S56 and S57 are bare numbers with no c suffix. S56 comes after its variants FlagS56Agev,
        ''' S56Agev and S56VarAum, following the same variants-then-bare layout as the N group.
        ''' </summary>
        Public ReadOnly Property S56Column() As DataColumn

            Get
                Return Me.dcS56
            End Get

        End Property

        Public ReadOnly Property S57Column() As DataColumn

            Get
                Return Me.dcS57
            End Get

        End Property

        Public ReadOnly Property SoggOpColumn() As DataColumn

            Get
                Return Me.dcSoggOp
            End Get

        End Property

        Public ReadOnly Property AdeguaColumn() As DataColumn

            Get
                Return Me.dcAdegua
            End Get

        End Property

        ''' <summary>
        ''' N6NoAde and N7NoAde sit outside the N13 to N28 run and lack the _Ires suffix. N6, N7 and
        ''' N8 appear again as N6Rid_Ires to N8Rid_Ires, so the number alone does not pick out one
        ''' column.
        ''' </summary>
        Public ReadOnly Property N6NoAdeColumn() As DataColumn

            Get
                Return Me.dcN6NoAde
            End Get

        End Property

        Public ReadOnly Property N7NoAdeColumn() As DataColumn

            Get
                Return Me.dcN7NoAde
            End Get

        End Property

        ''' <summary>
        ''' The TR2 block opens with TR2ImpRat and TR2Rata. Four groups follow, named with the Roman
        ''' numerals II, III, IV and V, and each has a base, an Int and a Tot column, giving 2 + 4 ×
        ''' 3 = 14 accessors.
        ''' </summary>
        Public ReadOnly Property TR2ImpRatColumn() As DataColumn

            Get
                Return Me.dcTR2ImpRat
            End Get

        End Property

        Public ReadOnly Property TR2RataColumn() As DataColumn

            Get
                Return Me.dcTR2Rata
            End Get

        End Property

        ''' <summary>
        ''' The Roman numerals are plain letters inside the names, so IIRata, IIIRata, IVRata and
        ''' VRata cannot come from a numeric loop. Concatenated names have to use these exact
        ''' spellings.
        ''' </summary>
        Public ReadOnly Property TR2IIRataColumn() As DataColumn

            Get
                Return Me.dcTR2IIRata
            End Get

        End Property

        Public ReadOnly Property TR2IIRataIntColumn() As DataColumn

            Get
                Return Me.dcTR2IIRataInt
            End Get

        End Property

        Public ReadOnly Property TR2IIRataTotColumn() As DataColumn

            Get
                Return Me.dcTR2IIRataTot
            End Get

        End Property

        Public ReadOnly Property TR2IIIRataColumn() As DataColumn

            Get
                Return Me.dcTR2IIIRata
            End Get

        End Property

        Public ReadOnly Property TR2IIIRataIntColumn() As DataColumn

            Get
                Return Me.dcTR2IIIRataInt
            End Get

        End Property

        Public ReadOnly Property TR2IIIRataTotColumn() As DataColumn

            Get
                Return Me.dcTR2IIIRataTot
            End Get

        End Property

        Public ReadOnly Property TR2IVRataColumn() As DataColumn

            Get
                Return Me.dcTR2IVRata
            End Get

        End Property

        Public ReadOnly Property TR2IVRataIntColumn() As DataColumn

            Get
                Return Me.dcTR2IVRataInt
            End Get

        End Property

        Public ReadOnly Property TR2IVRataTotColumn() As DataColumn

            Get
                Return Me.dcTR2IVRataTot
            End Get

        End Property

        Public ReadOnly Property TR2VRataColumn() As DataColumn

            Get
                Return Me.dcTR2VRata
            End Get

        End Property

        Public ReadOnly Property TR2VRataIntColumn() As DataColumn

            Get
                Return Me.dcTR2VRataInt
            End Get

        End Property

        Public ReadOnly Property TR2VRataTotColumn() As DataColumn

            Get
                Return Me.dcTR2VRataTot
            End Get

        End Property

        ''' <summary>
        ''' The _Com block repeats all 14 TR2 names with a _Com suffix in the same order, for 28 TR2
        ''' accessors in all. Code that handles both sets can pair each one by appending _Com to the
        ''' base name.
        ''' </summary>
        Public ReadOnly Property TR2ImpRat_ComColumn() As DataColumn

            Get
                Return Me.dcTR2ImpRat_Com
            End Get

        End Property

        Public ReadOnly Property TR2Rata_ComColumn() As DataColumn

            Get
                Return Me.dcTR2Rata_Com
            End Get

        End Property

        Public ReadOnly Property TR2IIRata_ComColumn() As DataColumn

            Get
                Return Me.dcTR2IIRata_Com
            End Get

        End Property

        Public ReadOnly Property TR2IIRataInt_ComColumn() As DataColumn

            Get
                Return Me.dcTR2IIRataInt_Com
            End Get

        End Property

        Public ReadOnly Property TR2IIRataTot_ComColumn() As DataColumn

            Get
                Return Me.dcTR2IIRataTot_Com
            End Get

        End Property

        Public ReadOnly Property TR2IIIRata_ComColumn() As DataColumn

            Get
                Return Me.dcTR2IIIRata_Com
            End Get

        End Property

        Public ReadOnly Property TR2IIIRataInt_ComColumn() As DataColumn

            Get
                Return Me.dcTR2IIIRataInt_Com
            End Get

        End Property

        Public ReadOnly Property TR2IIIRataTot_ComColumn() As DataColumn

            Get
                Return Me.dcTR2IIIRataTot_Com
            End Get

        End Property

        Public ReadOnly Property TR2IVRata_ComColumn() As DataColumn

            Get
                Return Me.dcTR2IVRata_Com
            End Get

        End Property

        Public ReadOnly Property TR2IVRataInt_ComColumn() As DataColumn

            Get
                Return Me.dcTR2IVRataInt_Com
            End Get

        End Property

        Public ReadOnly Property TR2IVRataTot_ComColumn() As DataColumn

            Get
                Return Me.dcTR2IVRataTot_Com
            End Get

        End Property

        Public ReadOnly Property TR2VRata_ComColumn() As DataColumn

            Get
                Return Me.dcTR2VRata_Com
            End Get

        End Property

        Public ReadOnly Property TR2VRataInt_ComColumn() As DataColumn

            Get
                Return Me.dcTR2VRataInt_Com
            End Get

        End Property

        Public ReadOnly Property TR2VRataTot_ComColumn() As DataColumn

            Get
                Return Me.dcTR2VRataTot_Com
            End Get

        End Property

        ''' <summary>
        ''' NumModZoneFranche shares its NumMod prefix with NumModZESColumn near the end of the
        ''' list; they are separate columns.
        ''' </summary>
        Public ReadOnly Property NumModZoneFrancheColumn() As DataColumn

            Get
                Return Me.dcNumModZoneFranche
            End Get

        End Property

        ''' <summary>
        ''' S251 has c1 to c5, S252 has c1 and c2, and S253 has c1 to c3, for ten accessors in all.
        ''' Each number has a different count, so a shared upper bound does not work here.
        ''' </summary>
        Public ReadOnly Property S251c1Column() As DataColumn

            Get
                Return Me.dcS251c1
            End Get

        End Property

        Public ReadOnly Property S251c2Column() As DataColumn

            Get
                Return Me.dcS251c2
            End Get

        End Property

        Public ReadOnly Property S251c3Column() As DataColumn

            Get
                Return Me.dcS251c3
            End Get

        End Property

        Public ReadOnly Property S251c4Column() As DataColumn

            Get
                Return Me.dcS251c4
            End Get

        End Property

        Public ReadOnly Property S251c5Column() As DataColumn

            Get
                Return Me.dcS251c5
            End Get

        End Property

        Public ReadOnly Property S252c1Column() As DataColumn

            Get
                Return Me.dcS252c1
            End Get

        End Property

        Public ReadOnly Property S252c2Column() As DataColumn

            Get
                Return Me.dcS252c2
            End Get

        End Property

        Public ReadOnly Property S253c1Column() As DataColumn

            Get
                Return Me.dcS253c1
            End Get

        End Property

        Public ReadOnly Property S253c2Column() As DataColumn

            Get
                Return Me.dcS253c2
            End Get

        End Property

        Public ReadOnly Property S253c3Column() As DataColumn

            Get
                Return Me.dcS253c3
            End Get

        End Property

        ''' <summary>
        ''' S291 and S293 each have four columns ordered PerPrec3, PerPrec2, PerPrec1 and then
        ''' PerPres. The property order runs from the highest Prec number down, so a loop over 3, 2,
        ''' 1 followed by Pres reproduces it.
        ''' </summary>
        Public ReadOnly Property S291PerPrec3Column() As DataColumn

            Get
                Return Me.dcS291PerPrec3
            End Get

        End Property

        Public ReadOnly Property S291PerPrec2Column() As DataColumn

            Get
                Return Me.dcS291PerPrec2
            End Get

        End Property

        Public ReadOnly Property S291PerPrec1Column() As DataColumn

            Get
                Return Me.dcS291PerPrec1
            End Get

        End Property

        Public ReadOnly Property S291PerPresColumn() As DataColumn

            Get
                Return Me.dcS291PerPres
            End Get

        End Property

        Public ReadOnly Property S293PerPrec3Column() As DataColumn

            Get
                Return Me.dcS293PerPrec3
            End Get

        End Property

        Public ReadOnly Property S293PerPrec2Column() As DataColumn

            Get
                Return Me.dcS293PerPrec2
            End Get

        End Property

        Public ReadOnly Property S293PerPrec1Column() As DataColumn

            Get
                Return Me.dcS293PerPrec1
            End Get

        End Property

        Public ReadOnly Property S293PerPresColumn() As DataColumn

            Get
                Return Me.dcS293PerPres
            End Get

        End Property

        ''' <summary>
        ''' S84_DaPN and S166_DaPN share the _DaPN suffix and sit apart from the other S-numbered
        ''' runs.
        ''' </summary>
        Public ReadOnly Property S84_DaPNColumn() As DataColumn

            Get
                Return Me.dcS84_DaPN
            End Get

        End Property

        Public ReadOnly Property S166_DaPNColumn() As DataColumn

            Get
                Return Me.dcS166_DaPN
            End Get

        End Property

        ''' <summary>
        ''' S430Flag comes right before S430, the flag-then-value layout noted at the N18 pair.
        ''' </summary>
        Public ReadOnly Property S430FlagColumn() As DataColumn

            Get
                Return Me.dcS430Flag
            End Get

        End Property

        Public ReadOnly Property S430Column() As DataColumn

            Get
                Return Me.dcS430
            End Get

        End Property

        Public ReadOnly Property N6Rid_IresColumn() As DataColumn

            Get
                Return Me.dcN6Rid_Ires
            End Get

        End Property

        Public ReadOnly Property N7Rid_IresColumn() As DataColumn

            Get
                Return Me.dcN7Rid_Ires
            End Get

        End Property

        Public ReadOnly Property N8Rid_IresColumn() As DataColumn

            Get
                Return Me.dcN8Rid_Ires
            End Get

        End Property

        ''' <summary>
        ''' The accessors from here through FlagN15Column extend the N and Q62 groups, but they sit
        ''' after the other blocks rather than beside N25, N24, N14 and Q62 above. A search for
        ''' every member of one of those groups has to cover both places.
        ''' </summary>
        Public ReadOnly Property N25DiCuiAbruzzo_IresColumn() As DataColumn

            Get
                Return Me.dcN25DiCuiAbruzzo_Ires
            End Get

        End Property

        ''' <summary>
        ''' N24_IresDaCE26 and N24_IresAltri put their distinguishing word after _Ires, whereas most
        ''' N variants put it before. A pattern of the form N24*_Ires misses both.
        ''' </summary>
        Public ReadOnly Property N24_IresDaCE26Column() As DataColumn

            Get
                Return Me.dcN24_IresDaCE26
            End Get

        End Property

        Public ReadOnly Property N24_IresAltriColumn() As DataColumn

            Get
                Return Me.dcN24_IresAltri
            End Get

        End Property

        ''' <summary>
        ''' N14Fondi_Ires and N14ImpEst_Ires are the only N14 variants. Unlike the other N groups,
        ''' they come after the bare N14_Ires, not before it.
        ''' </summary>
        Public ReadOnly Property N14Fondi_IresColumn() As DataColumn

            Get
                Return Me.dcN14Fondi_Ires
            End Get

        End Property

        Public ReadOnly Property N14ImpEst_IresColumn() As DataColumn

            Get
                Return Me.dcN14ImpEst_Ires
            End Get

        End Property

        Public ReadOnly Property N25AltriCrediti_IresColumn() As DataColumn

            Get
                Return Me.dcN25AltriCrediti_Ires
            End Get

        End Property

        ''' <summary>
        ''' Q62ImpEst_Ires and Q62Totale_Ires belong to the Q62 group but follow the N additions
        ''' here, not Q62ImpAcc_Ires above.
        ''' </summary>
        Public ReadOnly Property Q62ImpEst_IresColumn() As DataColumn

            Get
                Return Me.dcQ62ImpEst_Ires
            End Get

        End Property

        Public ReadOnly Property Q62Totale_IresColumn() As DataColumn

            Get
                Return Me.dcQ62Totale_Ires
            End Get

        End Property

        ''' <summary>
        ''' FlagN15 puts Flag before the number, like FlagS56Agev, and has no value column with the
        ''' same stem next to it.
        ''' </summary>
        Public ReadOnly Property FlagN15Column() As DataColumn

            Get
                Return Me.dcFlagN15
            End Get

        End Property

        ''' <summary>
        ''' A run of 27 accessors shares the _P suffix, from ReddTerr_P to IresCre_P. Several of
        ''' them reuse stems that appear elsewhere with other suffixes, such as ReddCompl and
        ''' ImpNetta, so check the suffix before reading one.
        ''' </summary>
        Public ReadOnly Property ReddTerr_PColumn() As DataColumn

            Get
                Return Me.dcReddTerr_P
            End Get

        End Property

        Public ReadOnly Property ReddFabb_PColumn() As DataColumn

            Get
                Return Me.dcReddFabb_P
            End Get

        End Property

        Public ReadOnly Property ReddEntiContPub_PColumn() As DataColumn

            Get
                Return Me.dcReddEntiContPub_P
            End Get

        End Property

        Public ReadOnly Property ReddAllAgr_PColumn() As DataColumn

            Get
                Return Me.dcReddAllAgr_P
            End Get

        End Property

        Public ReadOnly Property ReddArtProf_PColumn() As DataColumn

            Get
                Return Me.dcReddArtProf_P
            End Get

        End Property

        Public ReadOnly Property ReddImpContOrd_PColumn() As DataColumn

            Get
                Return Me.dcReddImpContOrd_P
            End Get

        End Property

        Public ReadOnly Property ReddImpContSemp_PColumn() As DataColumn

            Get
                Return Me.dcReddImpContSemp_P
            End Get

        End Property

        Public ReadOnly Property ReddPartecip_PColumn() As DataColumn

            Get
                Return Me.dcReddPartecip_P
            End Get

        End Property

        Public ReadOnly Property ReddDiv_PColumn() As DataColumn

            Get
                Return Me.dcReddDiv_P
            End Get

        End Property

        Public ReadOnly Property ReddCessPart_PColumn() As DataColumn

            Get
                Return Me.dcReddCessPart_P
            End Get

        End Property

        Public ReadOnly Property RimbOnPrecEs_PColumn() As DataColumn

            Get
                Return Me.dcRimbOnPrecEs_P
            End Get

        End Property

        ''' <summary>
        ''' ReddCompl_P and Q62ReddCompl_Ires share the ReddCompl stem but are separate columns
        ''' reached through separate fields.
        ''' </summary>
        Public ReadOnly Property ReddCompl_PColumn() As DataColumn

            Get
                Return Me.dcReddCompl_P
            End Get

        End Property

        Public ReadOnly Property CredImp_PColumn() As DataColumn

            Get
                Return Me.dcCredImp_P
            End Get

        End Property

        Public ReadOnly Property ACEStartLib_PColumn() As DataColumn

            Get
                Return Me.dcACEStartLib_P
            End Get

        End Property

        Public ReadOnly Property ReddImpon_PColumn() As DataColumn

            Get
                Return Me.dcReddImpon_P
            End Get

        End Property

        Public ReadOnly Property ImpReddImpon_PColumn() As DataColumn

            Get
                Return Me.dcImpReddImpon_P
            End Get

        End Property

        Public ReadOnly Property DetrazImp_PColumn() As DataColumn

            Get
                Return Me.dcDetrazImp_P
            End Get

        End Property

        Public ReadOnly Property ImpNetta_PColumn() As DataColumn

            Get
                Return Me.dcImpNetta_P
            End Get

        End Property

        Public ReadOnly Property AltCredImp_PColumn() As DataColumn

            Get
                Return Me.dcAltCredImp_P
            End Get

        End Property

        Public ReadOnly Property RitTot_PColumn() As DataColumn

            Get
                Return Me.dcRitTot_P
            End Get

        End Property

        ''' <summary>
        ''' Here Ires is the leading word and _P the suffix. A search for names ending in _Ires
        ''' misses this column, and it also misses IresDeb_P and IresCre_P below.
        ''' </summary>
        Public ReadOnly Property Ires_PColumn() As DataColumn

            Get
                Return Me.dcIres_P
            End Get

        End Property

        Public ReadOnly Property CredImpRU_PColumn() As DataColumn

            Get
                Return Me.dcCredImpRU_P
            End Get

        End Property

        Public ReadOnly Property EccPrecDic_PColumn() As DataColumn

            Get
                Return Me.dcEccPrecDic_P
            End Get

        End Property

        Public ReadOnly Property EccCompF24_PColumn() As DataColumn

            Get
                Return Me.dcEccCompF24_P
            End Get

        End Property

        Public ReadOnly Property AccEcc_PColumn() As DataColumn

            Get
                Return Me.dcAccEcc_P
            End Get

        End Property

        Public ReadOnly Property IresDeb_PColumn() As DataColumn

            Get
                Return Me.dcIresDeb_P
            End Get

        End Property

        Public ReadOnly Property IresCre_PColumn() As DataColumn

            Get
                Return Me.dcIresCre_P
            End Get

        End Property

        ''' <summary>
        ''' The CI_Red accessors are listed as E, F, G, D, C, not in alphabetical order. Code that
        ''' maps a letter to its column should build "CI_Red" &amp; letter rather than rely on
        ''' position.
        ''' </summary>
        Public ReadOnly Property CI_RedEColumn() As DataColumn

            Get
                Return Me.dcCI_RedE
            End Get

        End Property

        Public ReadOnly Property CI_RedFColumn() As DataColumn

            Get
                Return Me.dcCI_RedF
            End Get

        End Property

        Public ReadOnly Property CI_RedGColumn() As DataColumn

            Get
                Return Me.dcCI_RedG
            End Get

        End Property

        Public ReadOnly Property CI_RedDColumn() As DataColumn

            Get
                Return Me.dcCI_RedD
            End Get

        End Property

        Public ReadOnly Property CI_RedCColumn() As DataColumn

            Get
                Return Me.dcCI_RedC
            End Get

        End Property

        Public ReadOnly Property Filler01Column() As DataColumn

            Get
                Return Me.dcFiller01
            End Get

        End Property

        ''' <summary>
        ''' N29DaRU and N29DaRS end without _Ires, unlike the N13 to N28 accessors, and they differ
        ''' from each other only in their last letter.
        ''' </summary>
        Public ReadOnly Property N29DaRUColumn() As DataColumn

            Get
                Return Me.dcN29DaRU
            End Get

        End Property

        Public ReadOnly Property N29DaRSColumn() As DataColumn

            Get
                Return Me.dcN29DaRS
            End Get

        End Property

        Public ReadOnly Property NumModZESColumn() As DataColumn

            Get
                Return Me.dcNumModZES
            End Get

        End Property

        ''' <summary>
        ''' FindByKey's third parameter has the same name, Sys_NumArc. Its value is matched against
        ''' whichever column is third in the table's primary key, so the shared name alone does not
        ''' tie the two together.
        ''' </summary>
        Public ReadOnly Property Sys_NumArcColumn() As DataColumn

            Get
                Return Me.dcSys_NumArc
            End Get

        End Property

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn

            Get
                Return Me.dcSys_Identity
            End Get

        End Property

        ''' <summary>
        ''' Sys_NumDic is the last column accessor. The members after it work on rows, not on single
        ''' columns.
        ''' </summary>
        Public ReadOnly Property Sys_NumDicColumn() As DataColumn

            Get
                Return Me.dcSys_NumDic
            End Get

        End Property

        ''' <summary>
        ''' Count reads Rows.Count on each call, so it reflects rows added or removed since the last
        ''' read. Rows removed with Remove_760_027Row no longer count, but a row whose state is
        ''' Deleted still counts while it stays in Rows.
        ''' </summary>
        Public ReadOnly Property Count() As Integer

            Get
                Return Me.Rows.Count
            End Get

        End Property

        ''' <summary>
        ''' Item casts the row at a zero-based position to _760_027Row. An index below 0, or at or
        ''' above Count, makes Rows(index) throw before the cast. Because Item is Default, callers
        ''' can write table(0). For example, with Count = 3 the valid indexes are 0, 1 and 2, and
        ''' table(3) throws.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_027Row

            Get
                Return CType(Me.Rows(index), _760_027Row)
            End Get

        End Property

        ''' <summary>
        ''' The signature still returns DataTable, as the overridden member requires, so callers
        ''' cast the result back to _760_027DataTable to reach the typed members.
        ''' </summary>
        Public Overloads Overrides Function Clone() As DataTable
            ' MyBase.Clone copies the structure without any rows, as DataTable.Clone does. CType
            ' throws InvalidCastException if that copy is not a _760_027DataTable.
            Dim cln As _760_027DataTable = CType(MyBase.Clone, _760_027DataTable)
            ' InitVars runs on the clone before it is returned, so a caller never gets a clone
            ' whose column accessors have not been through it. Dropping this call would leave the
            ' clone's typed column properties set only by whatever bridator construction did, not by
            ' the initialisation this table applies to bridator own instance.
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder below, which is why the cast to _760_027Row holds.
        ''' The row comes back detached, with each column at its default value. It is not in Rows,
        ''' and Count stays the same until Add_760_027Row attaches it.
        ''' </summary>
        Public Function New_760_027Row() As _760_027Row

            Return CType(Me.NewRow, _760_027Row)

        End Function

        ''' <summary>
        ''' Rows.Remove deletes the row and accepts the change at once, so the row leaves Rows
        ''' rather than staying in the Deleted state. A later adapter update then has no pending
        ''' delete for it. Callers that need a pending delete use DataRow.Delete instead of this
        ''' method.
        ''' </summary>
        Public Sub Remove_760_027Row(ByVal row As _760_027Row)

            Me.Rows.Remove(row)

        End Sub

        ''' <summary>
        ''' Rows.Add attaches a row made by New_760_027Row and puts it in the Added state. A row
        ''' that already belongs to this table or another one is refused with ArgumentException. A
        ''' value that breaks a unique or primary key constraint raises ConstraintException; for
        ''' example, with a key set, a second row with the same three key values fails on Add.
        ''' </summary>
        Public Sub Add_760_027Row(ByVal row As _760_027Row)

            Me.Rows.Add(row)

        End Sub

        ''' <summary>
        ''' Enumeration hands back each row as Object, in collection order, so a For Each over the
        ''' table needs a loop variable typed _760_027Row or a cast. It walks Rows directly, which
        ''' includes rows whose state is Deleted.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator

            Return Me.Rows.GetEnumerator

        End Function

        ''' <summary>
        ''' The DataTable base calls this each time it creates a row, both for NewRow and when the
        ''' table loads rows, so the rows it builds are _760_027Row. The casts in Item,
        ''' New_760_027Row and FindByKey depend on this. The builder is passed on unchanged because
        ''' DataRow's constructor needs it to bind the row to this table.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow

            Return New _760_027Row(builder)

        End Function

        ''' <summary>
        ''' This must name the same class that NewRowFromBuilder constructs. The DataTable base uses
        ''' it as the element type when it creates arrays of rows, so the two methods have to change
        ''' together.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type

            Return GetType(_760_027Row)

        End Function
        ''' <summary>
        ''' Rows.Find compares the three values with the primary key columns in key order, so the
        ''' key must have three columns ordered like the arguments. With no primary key, Find throws
        ''' MissingPrimaryKeyException. No match gives Nothing, and CType keeps it Nothing, so
        ''' callers test the result before use. For example, FindByKey(p, c, "001") returns the row
        ''' whose first, second and third key columns equal p, c and "001".
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _760_027Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _760_027Row)
        End Function


    End Class

End Class
