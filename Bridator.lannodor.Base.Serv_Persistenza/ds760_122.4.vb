Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_122
    Inherits DataSetBase

    Partial Public Class _760_122DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Every property in this table is a ReadOnly getter that returns the DataColumn object
        ''' held in bridator field. Callers cannot swap in another column, but setting properties on the
        ''' returned column changes that column of the table. Declaring IEnumerable lets callers
        ''' walk the table with For Each. The order of these properties has no effect on column
        ''' positions in the table.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                ' Passing this column to the DataRow indexer skips the lookup by name that the
                ' string indexer does. If the field holds Nothing, the property returns Nothing
                ' and an indexer call with it fails.
                Return dcFLAG
            End Get
        End Property

        ''' <summary>
        ''' DatVarColumn and OraVarColumn return two distinct fields, dcDatVar and dcOraVar. No
        ''' getter here joins them, so code that needs both reads and writes each column on its own.
        ''' Each property name is its field name with the dc prefix dropped and Column appended. A
        ''' new column keeps that pairing only if both names are written by hand.
        ''' </summary>
        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                ' The getter does no lookup, no check and no caching. It returns whatever dcDatVar
                ' holds at the moment of the call. A repeated call therefore costs one field read
                ' and gives the same object as long as the field is not reassigned.
                Return dcDatVar
            End Get
        End Property

        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return dcOraVar
            End Get
        End Property

        ''' <summary>
        ''' FlagEditColumn and FLAGColumn are separate fields despite the shared word, and their
        ''' case differs: FLAG is in capitals, Flag in FlagEdit is not. Reflection lookups such as
        ''' GetProperty are case-sensitive by default, so code that matches these names must copy
        ''' each spelling exactly.
        ''' </summary>
        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                ' A column taken from this table does not index rows of a DataTable made with
                ' Clone or Copy, since those tables hold their own DataColumn objects. Rows of
                ' such a table need the column from their own table, or the DataRow indexer
                ' throws.
                Return dcFlagEdit
            End Get
        End Property

        ''' <summary>
        ''' ChiavePadreColumn and ChiaveCustomColumn are plain accessors like the rest. Nothing in
        ''' these getters adds either column to the table's PrimaryKey, builds a DataRelation on it
        ''' or sets Unique.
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
        ''' Calc_TN carries no group number, and its getter only reads dcCalc_TN. Nothing in these
        ''' getters writes to the column or ties it to the numbered TN columns below.
        ''' </summary>
        Public ReadOnly Property Calc_TNColumn() As DataColumn
            Get
                Return dcCalc_TN
            End Get
        End Property

        ''' <summary>
        ''' Like every accessor here, ForzaDatiColumn returns the column object, never a row value.
        ''' Reading the value needs a row, as in row(table.ForzaDatiColumn). An unset cell there
        ''' comes back as DBNull.Value rather than Nothing, so a test with Is Nothing does not catch
        ''' it.
        ''' </summary>
        Public ReadOnly Property ForzaDatiColumn() As DataColumn
            Get
                Return dcForzaDati
            End Get
        End Property

        ''' <summary>
        ''' TipoTraColumn closes the short run of unnumbered columns at the head of the list, and
        ''' from the next property on the names carry a TN group number. Code that reads columns by
        ''' index should take Ordinal from the returned column rather than count properties in this
        ''' list.
        ''' </summary>
        Public ReadOnly Property TipoTraColumn() As DataColumn
            Get
                Return dcTipoTra
            End Get
        End Property

        ''' <summary>
        ''' The TN1 parts come first and the TN1 column itself closes the group. The later groups
        ''' mostly follow the same pattern, with the parts first and the plain TNn column last.
        ''' </summary>
        Public ReadOnly Property TN1_DaRJColumn() As DataColumn
            Get
                ' The separator among the TN1 parts is not uniform. TN1_DaRJ, TN1_DaRF,
                ' TN1_DaRF73, TN1_DaRS, TN1_Legge112Man, TN1_Legge112 and TN1_Liber put an
                ' underscore after TN1, while TN1DivMan and TN1Div do not. A loop that builds
                ' names as TN1_ plus a suffix reaches only the first kind.
                Return dcTN1_DaRJ
            End Get
        End Property

        Public ReadOnly Property TN1_DaRFColumn() As DataColumn
            Get
                Return dcTN1_DaRF
            End Get
        End Property

        ''' <summary>
        ''' TN1_DaRF and TN1_DaRF73 are different fields, and the trailing 73 is part of the name.
        ''' Code that strips digits from names to find a base column would merge these two distinct
        ''' columns into one.
        ''' </summary>
        Public ReadOnly Property TN1_DaRF73Column() As DataColumn
            Get
                Return dcTN1_DaRF73
            End Get
        End Property

        ''' <summary>
        ''' TN1_DaRS and TN3_DaRS put an underscore before DaRS, but TN10DaRS, TN14DaRS and TN15DaRS
        ''' do not. Code that builds a DaRS name from a group number must know which form each group
        ''' uses. For example, 14 gives TN14DaRS, not TN14_DaRS.
        ''' </summary>
        Public ReadOnly Property TN1_DaRSColumn() As DataColumn
            Get
                Return dcTN1_DaRS
            End Get
        End Property

        ''' <summary>
        ''' TN1DivMan and TN1Div are two separate columns. A value written to one is not seen by
        ''' code that reads the other. The same holds for the TN1_Legge112Man and TN1_Legge112 pair,
        ''' and for their _Ires twins.
        ''' </summary>
        Public ReadOnly Property TN1DivManColumn() As DataColumn
            Get
                Return dcTN1DivMan
            End Get
        End Property

        Public ReadOnly Property TN1DivColumn() As DataColumn
            Get
                Return dcTN1Div
            End Get
        End Property

        Public ReadOnly Property TN1_Legge112ManColumn() As DataColumn
            Get
                Return dcTN1_Legge112Man
            End Get
        End Property

        Public ReadOnly Property TN1_Legge112Column() As DataColumn
            Get
                Return dcTN1_Legge112
            End Get
        End Property

        ''' <summary>
        ''' TN1_Liber is the last part before TN1 itself. Its twin, TN1_Liber_Ires, likewise sits
        ''' just before TN1_Ires. Apart from the missing TN1_DaRS twin, the TN1 _Ires run keeps the
        ''' plain TN1 order.
        ''' </summary>
        Public ReadOnly Property TN1_LiberColumn() As DataColumn
            Get
                Return dcTN1_Liber
            End Get
        End Property

        ''' <summary>
        ''' TN1 has no link to bridator parts in this code. Storing TN1 does not recompute it from the
        ''' columns above, and changing a part does not update TN1.
        ''' </summary>
        Public ReadOnly Property TN1Column() As DataColumn
            Get
                Return dcTN1
            End Get
        End Property

        ''' <summary>
        ''' The TN2 group runs from TN2PerdEs_Rip to TN2PerdEcc and has no property named TN2Column
        ''' among these accessors, so it does not close with a plain total the way TN1 does.
        ''' TN2PerdEs_Rip and TN2PerdEs further down are two separate fields, and the _Rip ending is
        ''' part of the name.
        ''' </summary>
        Public ReadOnly Property TN2PerdEs_RipColumn() As DataColumn
            Get
                Return dcTN2PerdEs_Rip
            End Get
        End Property

        ''' <summary>
        ''' TN2 mixes separators inside one group. TN2_DaRJ has an underscore, while TN2DaRF58,
        ''' TN2DaRF60 and TN2DaRF72 run the group name straight into the suffix. These three names
        ''' differ only in their final digits, and each one has its own field.
        ''' </summary>
        Public ReadOnly Property TN2_DaRJColumn() As DataColumn
            Get
                Return dcTN2_DaRJ
            End Get
        End Property

        Public ReadOnly Property TN2DaRF58Column() As DataColumn
            Get
                Return dcTN2DaRF58
            End Get
        End Property

        Public ReadOnly Property TN2DaRF60Column() As DataColumn
            Get
                Return dcTN2DaRF60
            End Get
        End Property

        Public ReadOnly Property TN2DaRF72Column() As DataColumn
            Get
                Return dcTN2DaRF72
            End Get
        End Property

        Public ReadOnly Property TN2NoAssogColumn() As DataColumn
            Get
                Return dcTN2NoAssog
            End Get
        End Property

        Public ReadOnly Property TN2ProvEsColumn() As DataColumn
            Get
                Return dcTN2ProvEs
            End Get
        End Property

        Public ReadOnly Property TN2PerdEsColumn() As DataColumn
            Get
                Return dcTN2PerdEs
            End Get
        End Property

        Public ReadOnly Property TN2PatrNetColumn() As DataColumn
            Get
                Return dcTN2PatrNet
            End Get
        End Property

        Public ReadOnly Property TN2PerdEccColumn() As DataColumn
            Get
                Return dcTN2PerdEcc
            End Get
        End Property

        ''' <summary>
        ''' All TN3 parts carry an underscore except TN3Con. The group ends with the plain TN3
        ''' column, so TN3 follows the parts-then-total layout that TN2 lacks.
        ''' </summary>
        Public ReadOnly Property TN3_DaRSColumn() As DataColumn
            Get
                Return dcTN3_DaRS
            End Get
        End Property

        ''' <summary>
        ''' TN3_DaRS and TN3_DaRSPiena form a pair of separate fields with a shared stem, and so do
        ''' TN3_PerdLim and TN3_PerdPiena. A StartsWith test on TN3_DaRS therefore matches both
        ''' columns of the first pair.
        ''' </summary>
        Public ReadOnly Property TN3_DaRSPienaColumn() As DataColumn
            Get
                Return dcTN3_DaRSPiena
            End Get
        End Property

        Public ReadOnly Property TN3ConColumn() As DataColumn
            Get
                Return dcTN3Con
            End Get
        End Property

        Public ReadOnly Property TN3_PerdLimColumn() As DataColumn
            Get
                Return dcTN3_PerdLim
            End Get
        End Property

        Public ReadOnly Property TN3_PerdPienaColumn() As DataColumn
            Get
                Return dcTN3_PerdPiena
            End Get
        End Property

        Public ReadOnly Property TN3_RicevutaColumn() As DataColumn
            Get
                Return dcTN3_Ricevuta
            End Get
        End Property

        Public ReadOnly Property TN3Column() As DataColumn
            Get
                Return dcTN3
            End Get
        End Property

        ''' <summary>
        ''' The TN4 group has bridator parts first and then TN4. TN4StartUp has an _Ires twin, but that
        ''' twin is not declared next to the other TN4 _Ires columns.
        ''' </summary>
        Public ReadOnly Property TN4RedMinColumn() As DataColumn
            Get
                ' TN4RedMin and TN4Redd share the Red stem but are separate fields, and a prefix
                ' match on TN4Red returns both. None of the TN4 parts uses an underscore, yet the
                ' twin of the plain TN4 column is spelled TN4_Ires, with one.
                Return dcTN4RedMin
            End Get
        End Property

        Public ReadOnly Property TN4ReddColumn() As DataColumn
            Get
                Return dcTN4Redd
            End Get
        End Property

        Public ReadOnly Property TN4StartUpColumn() As DataColumn
            Get
                Return dcTN4StartUp
            End Get
        End Property

        ''' <summary>
        ''' The TN4 name spells ACE in capitals. TN17Ace and TN17AceRes further down use Ace, and
        ''' S113ACE and ACEStartLib_P go back to capitals. A name built with the wrong case finds no
        ''' property through a case-sensitive reflection lookup.
        ''' </summary>
        Public ReadOnly Property TN4ACEColumn() As DataColumn
            Get
                Return dcTN4ACE
            End Get
        End Property

        Public ReadOnly Property TN4TerzoSettoreColumn() As DataColumn
            Get
                Return dcTN4TerzoSettore
            End Get
        End Property

        Public ReadOnly Property TN4Column() As DataColumn
            Get
                Return dcTN4
            End Get
        End Property

        ''' <summary>
        ''' TN5 has four parts and a plain TN5 total, and none of the five has an _Ires twin.
        ''' TN5EccIresCNM carries Ires inside its name but not as the _Ires suffix. A test such as
        ''' EndsWith("_Ires") therefore keeps it among the unsuffixed columns, while
        ''' Contains("Ires") does not.
        ''' </summary>
        Public ReadOnly Property TN5DaRX1Column() As DataColumn
            Get
                Return dcTN5DaRX1
            End Get
        End Property

        Public ReadOnly Property TN5EccIresCNMColumn() As DataColumn
            Get
                Return dcTN5EccIresCNM
            End Get
        End Property

        Public ReadOnly Property TN5DaRVColumn() As DataColumn
            Get
                Return dcTN5DaRV
            End Get
        End Property

        Public ReadOnly Property TN5DaRFColumn() As DataColumn
            Get
                Return dcTN5DaRF
            End Get
        End Property

        Public ReadOnly Property TN5Column() As DataColumn
            Get
                Return dcTN5
            End Get
        End Property

        ''' <summary>
        ''' TN6, TN7 and TN8 are single columns with no parts and no _Ires twins. Each getter
        ''' returns only its own field, and nothing here relates one of them to another.
        ''' </summary>
        Public ReadOnly Property TN6Column() As DataColumn
            Get
                Return dcTN6
            End Get
        End Property

        Public ReadOnly Property TN7Column() As DataColumn
            Get
                Return dcTN7
            End Get
        End Property

        Public ReadOnly Property TN8Column() As DataColumn
            Get
                Return dcTN8
            End Get
        End Property

        ''' <summary>
        ''' In the TN9 group the plain TN9 column comes first and its parts follow. That is the
        ''' reverse of the parts-then-total order in TN1, TN3, TN4, TN5 and the later groups. Code
        ''' that treats the last column of each group as its total picks TN9_EccIres here, not TN9.
        ''' </summary>
        Public ReadOnly Property TN9Column() As DataColumn
            Get
                Return dcTN9
            End Get
        End Property

        Public ReadOnly Property TN9_RQSezIColumn() As DataColumn
            Get
                Return dcTN9_RQSezI
            End Get
        End Property

        ''' <summary>
        ''' TN9_CreIres and TN9_EccIres end in Ires but not in _Ires. For these names
        ''' EndsWith("_Ires") is False and EndsWith("Ires") is True. A filter for twin columns must
        ''' test the full _Ires suffix, or these two get counted as twins although no unsuffixed
        ''' TN9_Cre or TN9_Ecc exists here.
        ''' </summary>
        Public ReadOnly Property TN9_CreIresColumn() As DataColumn
            Get
                Return dcTN9_CreIres
            End Get
        End Property

        Public ReadOnly Property TN9_EccIresColumn() As DataColumn
            Get
                Return dcTN9_EccIres
            End Get
        End Property

        ''' <summary>
        ''' Of TN10VocSociale, TN10Erog and the plain TN10, only TN10VocSociale has an _Ires twin.
        ''' No TN10_Ires accessor appears here, so TN10 does not follow the TN1_Ires, TN3_Ires and
        ''' TN4_Ires pattern.
        ''' </summary>
        Public ReadOnly Property TN10VocSocialeColumn() As DataColumn
            Get
                Return dcTN10VocSociale
            End Get
        End Property

        Public ReadOnly Property TN10ErogColumn() As DataColumn
            Get
                Return dcTN10Erog
            End Get
        End Property

        Public ReadOnly Property TN10Column() As DataColumn
            Get
                Return dcTN10
            End Get
        End Property

        ''' <summary>
        ''' The roman suffixes group columns by section. NumMod_ columns exist for sections III
        ''' through VII, and NumSez_ columns only for V and VI. Code that loops over sections must
        ''' skip the counts a section does not have.
        ''' </summary>
        Public ReadOnly Property TotSpese_IIIColumn() As DataColumn
            Get
                ' TotSpese_III and TotSpeseSism_III are separate fields, and a prefix match on
                ' TotSpese returns both. Every section column puts its roman suffix after the last
                ' underscore, so splitting the name there yields the section, for instance III
                ' from NumMod_III.
                Return dcTotSpese_III
            End Get
        End Property

        Public ReadOnly Property TotSpeseSism_IIIColumn() As DataColumn
            Get
                Return dcTotSpeseSism_III
            End Get
        End Property

        Public ReadOnly Property NumMod_IIIColumn() As DataColumn
            Get
                Return dcNumMod_III
            End Get
        End Property

        ''' <summary>
        ''' Numbering jumps from TN10 to TN12 here, and the three section III columns sit in
        ''' between. No column is named TN11.
        ''' </summary>
        Public ReadOnly Property TN12_DaCEColumn() As DataColumn
            Get
                ' TN12 parts mix separators: TN12_DaCE has an underscore, while TN12DaRF and
                ' TN12Altri do not. None of the TN12 through TN16 columns has an _Ires twin, so
                ' the _Ires run below jumps from TN10VocSociale_Ires to the TN17 twins.
                Return dcTN12_DaCE
            End Get
        End Property

        Public ReadOnly Property TN12DaRFColumn() As DataColumn
            Get
                Return dcTN12DaRF
            End Get
        End Property

        Public ReadOnly Property TN12AltriColumn() As DataColumn
            Get
                Return dcTN12Altri
            End Get
        End Property

        Public ReadOnly Property TN12Column() As DataColumn
            Get
                Return dcTN12
            End Get
        End Property

        ''' <summary>
        ''' TN13 and TN14 each have a DaRF part and an AltriCred part in fields of their own.
        ''' TN13DaRF is not TN14DaRF, and TN13AltriCred is not TN14AltriCred. The DaRF ending also
        ''' appears in TN1_DaRF, TN5DaRF, TN12DaRF, TN15DaRF and TN16DaRF, so a search by that
        ''' suffix alone returns many columns.
        ''' </summary>
        Public ReadOnly Property TN13DaRFColumn() As DataColumn
            Get
                Return dcTN13DaRF
            End Get
        End Property

        Public ReadOnly Property TN13AltriCredColumn() As DataColumn
            Get
                Return dcTN13AltriCred
            End Get
        End Property

        ''' <summary>
        ''' TN13c1 ends in a lowercase c1 like S166c1 and S173c1, but it is a TN13 part with its own
        ''' field. No TN13c2 accessor appears here.
        ''' </summary>
        Public ReadOnly Property TN13c1Column() As DataColumn
            Get
                Return dcTN13c1
            End Get
        End Property

        Public ReadOnly Property TN13Column() As DataColumn
            Get
                Return dcTN13
            End Get
        End Property

        Public ReadOnly Property TN14DaRFColumn() As DataColumn
            Get
                Return dcTN14DaRF
            End Get
        End Property

        Public ReadOnly Property TN14AltriCredColumn() As DataColumn
            Get
                Return dcTN14AltriCred
            End Get
        End Property

        Public ReadOnly Property TN14_AbruzzoColumn() As DataColumn
            Get
                Return dcTN14_Abruzzo
            End Get
        End Property

        Public ReadOnly Property TN14DaRSColumn() As DataColumn
            Get
                Return dcTN14DaRS
            End Get
        End Property

        ''' <summary>
        ''' TN14_Abruzzo is a column of bridator own within the TN14 group. TN14 does not take in bridator
        ''' value by itself.
        ''' </summary>
        Public ReadOnly Property TN14Column() As DataColumn
            Get
                Return dcTN14
            End Get
        End Property

        ''' <summary>
        ''' TN15DaRF62 and TN15DaRF are separate fields, with the suffixed one listed first. TN15 is
        ''' the last group in this listing that ends with a plain TNn column. TN16 and TN17 have
        ''' none, and neither does TN34.
        ''' </summary>
        Public ReadOnly Property TN15DaRF62Column() As DataColumn
            Get
                Return dcTN15DaRF62
            End Get
        End Property

        Public ReadOnly Property TN15DaRFColumn() As DataColumn
            Get
                Return dcTN15DaRF
            End Get
        End Property

        Public ReadOnly Property TN15DaRSColumn() As DataColumn
            Get
                Return dcTN15DaRS
            End Get
        End Property

        ''' <summary>
        ''' TN15AltreRit spells Altre, while TN12Altri, TN13AltriCred, TN14AltriCred, TN16AltriAcc
        ''' and Altri_P spell Altri. A search for Altri therefore misses this column.
        ''' </summary>
        Public ReadOnly Property TN15AltreRitColumn() As DataColumn
            Get
                Return dcTN15AltreRit
            End Get
        End Property

        Public ReadOnly Property TN15Column() As DataColumn
            Get
                Return dcTN15
            End Get
        End Property

        ''' <summary>
        ''' TN16DaRK17 and TN16DaRK18 differ only in the trailing number and are not adjacent, since
        ''' TN16DaRF and TN16AltriAcc sit between them. Nothing in these getters links the 17 in
        ''' this name to the TN17 columns.
        ''' </summary>
        Public ReadOnly Property TN16DaRK17Column() As DataColumn
            Get
                Return dcTN16DaRK17
            End Get
        End Property

        Public ReadOnly Property TN16DaRFColumn() As DataColumn
            Get
                Return dcTN16DaRF
            End Get
        End Property

        Public ReadOnly Property TN16AltriAccColumn() As DataColumn
            Get
                Return dcTN16AltriAcc
            End Get
        End Property

        Public ReadOnly Property TN16DaRK18Column() As DataColumn
            Get
                Return dcTN16DaRK18
            End Get
        End Property

        ''' <summary>
        ''' TN16Ecc, TN16Vers, TN16AccCed and TN16CreRiv are further TN16 parts, each with its own
        ''' field. In the names, only the Tot in TN16Tot marks which column closes the group.
        ''' </summary>
        Public ReadOnly Property TN16EccColumn() As DataColumn
            Get
                Return dcTN16Ecc
            End Get
        End Property

        Public ReadOnly Property TN16VersColumn() As DataColumn
            Get
                Return dcTN16Vers
            End Get
        End Property

        Public ReadOnly Property TN16AccCedColumn() As DataColumn
            Get
                Return dcTN16AccCed
            End Get
        End Property

        Public ReadOnly Property TN16CreRivColumn() As DataColumn
            Get
                Return dcTN16CreRiv
            End Get
        End Property

        ''' <summary>
        ''' Unlike TN1 through TN15, the TN16 group has no column named just TN16. TN16Tot is the
        ''' column that ends the group. Code that builds TNn names from a number gets no match for
        ''' 16 or for 17.
        ''' </summary>
        Public ReadOnly Property TN16TotColumn() As DataColumn
            Get
                Return dcTN16Tot
            End Get
        End Property

        ''' <summary>
        ''' The TN17 group also has no plain TN17 column. Bridator Res columns stand beside the ones
        ''' without Res as separate fields.
        ''' </summary>
        Public ReadOnly Property TN17AceResColumn() As DataColumn
            Get
                Return dcTN17AceRes
            End Get
        End Property

        Public ReadOnly Property TN17StartUpResColumn() As DataColumn
            Get
                Return dcTN17StartUpRes
            End Get
        End Property

        Public ReadOnly Property TN17DiCuiNoAttrColumn() As DataColumn
            Get
                Return dcTN17DiCuiNoAttr
            End Get
        End Property

        ''' <summary>
        ''' TN17Ace and TN17AceRes differ only by the Res ending, and so do TN17StartUp and
        ''' TN17StartUpRes. A prefix match on TN17Ace returns both of the first pair. Each of the
        ''' six TN17 columns gets an _Ires twin below, so TN17AceRes_Ires and TN17Ace_Ires both
        ''' exist.
        ''' </summary>
        Public ReadOnly Property TN17AceColumn() As DataColumn
            Get
                Return dcTN17Ace
            End Get
        End Property

        ''' <summary>
        ''' TN17StartUp and TN4StartUp are separate fields despite the shared StartUp ending. Each
        ''' has its own _Ires twin, and the two twins are declared side by side in the _Ires run
        ''' below.
        ''' </summary>
        Public ReadOnly Property TN17StartUpColumn() As DataColumn
            Get
                Return dcTN17StartUp
            End Get
        End Property

        Public ReadOnly Property TN17PlusDetColumn() As DataColumn
            Get
                Return dcTN17PlusDet
            End Get
        End Property

        ''' <summary>
        ''' Section IV has only TotImpCed_IV and NumMod_IV, and both follow the TN17 columns. The
        ''' section III columns sit before TN12, so the roman sections are not listed next to each
        ''' other.
        ''' </summary>
        Public ReadOnly Property TotImpCed_IVColumn() As DataColumn
            Get
                Return dcTotImpCed_IV
            End Get
        End Property

        Public ReadOnly Property NumMod_IVColumn() As DataColumn
            Get
                Return dcNumMod_IV
            End Get
        End Property

        ''' <summary>
        ''' The total names share no stem across sections: TotSpese for III, TotImpCed for IV,
        ''' TotRedEst and TotImpEst for V, TotNaz and TotEst for VI, and none for VII. No rule
        ''' derives a section's total names from its roman number.
        ''' </summary>
        Public ReadOnly Property TotRedEst_VColumn() As DataColumn
            Get
                Return dcTotRedEst_V
            End Get
        End Property

        Public ReadOnly Property TotImpEst_VColumn() As DataColumn
            Get
                Return dcTotImpEst_V
            End Get
        End Property

        Public ReadOnly Property NumSez_VColumn() As DataColumn
            Get
                Return dcNumSez_V
            End Get
        End Property

        Public ReadOnly Property NumMod_VColumn() As DataColumn
            Get
                Return dcNumMod_V
            End Get
        End Property

        Public ReadOnly Property TotNaz_VIColumn() As DataColumn
            Get
                Return dcTotNaz_VI
            End Get
        End Property

        Public ReadOnly Property TotEst_VIColumn() As DataColumn
            Get
                Return dcTotEst_VI
            End Get
        End Property

        Public ReadOnly Property NumSez_VIColumn() As DataColumn
            Get
                Return dcNumSez_VI
            End Get
        End Property

        Public ReadOnly Property NumMod_VIColumn() As DataColumn
            Get
                Return dcNumMod_VI
            End Get
        End Property

        ''' <summary>
        ''' PerdNoLimit and RipRM carry no roman suffix, although they sit on either side of
        ''' NumMod_VII, the only section VII column. Neither name contains an underscore, so
        ''' splitting on the last underscore yields no section for them.
        ''' </summary>
        Public ReadOnly Property PerdNoLimitColumn() As DataColumn
            Get
                Return dcPerdNoLimit
            End Get
        End Property

        Public ReadOnly Property NumMod_VIIColumn() As DataColumn
            Get
                Return dcNumMod_VII
            End Get
        End Property

        Public ReadOnly Property RipRMColumn() As DataColumn
            Get
                Return dcRipRM
            End Get
        End Property

        ''' <summary>
        ''' Numbering jumps from TN17 to TN34. The TN34 columns are a group of their own and have no
        ''' _Ires twins.
        ''' </summary>
        Public ReadOnly Property TN34UtDistrColumn() As DataColumn
            Get
                ' The TN34 names carry no underscore after the group number, and none of them is a
                ' plain TN34 total. TN34 therefore follows the TN16 and TN17 layout rather than
                ' the TN1 one.
                Return dcTN34UtDistr
            End Get
        End Property

        Public ReadOnly Property TN34SaldoFinColumn() As DataColumn
            Get
                Return dcTN34SaldoFin
            End Get
        End Property

        Public ReadOnly Property TN34RedColumn() As DataColumn
            Get
                Return dcTN34Red
            End Get
        End Property

        ''' <summary>
        ''' TN34ImpAnno, TN34ImpPrec and TN34ImpEst share the TN34Imp stem and are three separate
        ''' fields, so a prefix match on TN34Imp returns all three.
        ''' </summary>
        Public ReadOnly Property TN34ImpAnnoColumn() As DataColumn
            Get
                Return dcTN34ImpAnno
            End Get
        End Property

        Public ReadOnly Property TN34ImpPrecColumn() As DataColumn
            Get
                Return dcTN34ImpPrec
            End Get
        End Property

        Public ReadOnly Property TN34ImpEstColumn() As DataColumn
            Get
                Return dcTN34ImpEst
            End Get
        End Property

        ''' <summary>
        ''' S113 is declared here. S113ACE, S113CalcEcc and S113EcccreIRAP are declared much further
        ''' down, so the S113 columns are not listed in one place.
        ''' </summary>
        Public ReadOnly Property S113Column() As DataColumn
            Get
                Return dcS113
            End Get
        End Property

        ''' <summary>
        ''' S166c1 to S166c3 differ only in the final digit, as do S173c1 and S173c2 below. Names
        ''' can be built as S166c plus 1 to 3 or S173c plus 1 to 2. S166c4 or S173c3 has no accessor
        ''' here.
        ''' </summary>
        Public ReadOnly Property S166c1Column() As DataColumn
            Get
                Return dcS166c1
            End Get
        End Property

        Public ReadOnly Property S166c2Column() As DataColumn
            Get
                Return dcS166c2
            End Get
        End Property

        Public ReadOnly Property S166c3Column() As DataColumn
            Get
                Return dcS166c3
            End Get
        End Property

        ''' <summary>
        ''' From here down to TN17PlusDet_Ires, each column has a twin of the same name without the
        ''' _Ires suffix. Not every unsuffixed column has an _Ires twin. TN1_DaRS, the TN5 through
        ''' TN9 columns and TN10Erog have none. For this reason the two sets cannot be paired by
        ''' position or count alone.
        ''' </summary>
        Public ReadOnly Property TN1_DaRJ_IresColumn() As DataColumn
            Get
                ' Each _Ires twin keeps the full name of its plain column and adds _Ires at the
                ' end, so TN1_DaRJ becomes TN1_DaRJ_Ires and TN2DaRF58 becomes TN2DaRF58_Ires.
                ' Removing the last five characters of a twin name gives back the plain name, and
                ' the field follows the same rule with dc in front.
                Return dcTN1_DaRJ_Ires
            End Get
        End Property

        Public ReadOnly Property TN1_DaRF_IresColumn() As DataColumn
            Get
                Return dcTN1_DaRF_Ires
            End Get
        End Property

        Public ReadOnly Property TN1_DaRF73_IresColumn() As DataColumn
            Get
                Return dcTN1_DaRF73_Ires
            End Get
        End Property

        Public ReadOnly Property TN1DivMan_IresColumn() As DataColumn
            Get
                Return dcTN1DivMan_Ires
            End Get
        End Property

        Public ReadOnly Property TN1Div_IresColumn() As DataColumn
            Get
                Return dcTN1Div_Ires
            End Get
        End Property

        Public ReadOnly Property TN1_Legge112Man_IresColumn() As DataColumn
            Get
                Return dcTN1_Legge112Man_Ires
            End Get
        End Property

        Public ReadOnly Property TN1_Legge112_IresColumn() As DataColumn
            Get
                Return dcTN1_Legge112_Ires
            End Get
        End Property

        Public ReadOnly Property TN1_Liber_IresColumn() As DataColumn
            Get
                Return dcTN1_Liber_Ires
            End Get
        End Property

        ''' <summary>
        ''' TN1_Ires, TN3_Ires and TN4_Ires are the _Ires twins of the plain TN1, TN3 and TN4
        ''' columns. Here the suffix comes after an underscore added to the group name.
        ''' </summary>
        Public ReadOnly Property TN1_IresColumn() As DataColumn
            Get
                Return dcTN1_Ires
            End Get
        End Property

        ''' <summary>
        ''' TN2PerdEs_Rip_Ires holds two underscores. Splitting on the first gives TN2PerdEs and
        ''' splitting on the last gives Ires, so only removing the whole _Ires suffix recovers
        ''' TN2PerdEs_Rip. The TN2 twins cover all ten TN2 parts in the plain order.
        ''' </summary>
        Public ReadOnly Property TN2PerdEs_Rip_IresColumn() As DataColumn
            Get
                Return dcTN2PerdEs_Rip_Ires
            End Get
        End Property

        Public ReadOnly Property TN2_DaRJ_IresColumn() As DataColumn
            Get
                Return dcTN2_DaRJ_Ires
            End Get
        End Property

        Public ReadOnly Property TN2DaRF58_IresColumn() As DataColumn
            Get
                Return dcTN2DaRF58_Ires
            End Get
        End Property

        Public ReadOnly Property TN2DaRF60_IresColumn() As DataColumn
            Get
                Return dcTN2DaRF60_Ires
            End Get
        End Property

        Public ReadOnly Property TN2DaRF72_IresColumn() As DataColumn
            Get
                Return dcTN2DaRF72_Ires
            End Get
        End Property

        Public ReadOnly Property TN2NoAssog_IresColumn() As DataColumn
            Get
                Return dcTN2NoAssog_Ires
            End Get
        End Property

        Public ReadOnly Property TN2ProvEs_IresColumn() As DataColumn
            Get
                Return dcTN2ProvEs_Ires
            End Get
        End Property

        Public ReadOnly Property TN2PerdEs_IresColumn() As DataColumn
            Get
                Return dcTN2PerdEs_Ires
            End Get
        End Property

        Public ReadOnly Property TN2PatrNet_IresColumn() As DataColumn
            Get
                Return dcTN2PatrNet_Ires
            End Get
        End Property

        Public ReadOnly Property TN2PerdEcc_IresColumn() As DataColumn
            Get
                Return dcTN2PerdEcc_Ires
            End Get
        End Property

        ''' <summary>
        ''' The seven TN3 twins, from TN3_DaRS_Ires to TN3_Ires, follow the plain TN3 order one for
        ''' one, with parts first and TN3_Ires last.
        ''' </summary>
        Public ReadOnly Property TN3_DaRS_IresColumn() As DataColumn
            Get
                Return dcTN3_DaRS_Ires
            End Get
        End Property

        Public ReadOnly Property TN3_DaRSPiena_IresColumn() As DataColumn
            Get
                Return dcTN3_DaRSPiena_Ires
            End Get
        End Property

        Public ReadOnly Property TN3Con_IresColumn() As DataColumn
            Get
                Return dcTN3Con_Ires
            End Get
        End Property

        Public ReadOnly Property TN3_PerdLim_IresColumn() As DataColumn
            Get
                Return dcTN3_PerdLim_Ires
            End Get
        End Property

        Public ReadOnly Property TN3_PerdPiena_IresColumn() As DataColumn
            Get
                Return dcTN3_PerdPiena_Ires
            End Get
        End Property

        Public ReadOnly Property TN3_Ricevuta_IresColumn() As DataColumn
            Get
                Return dcTN3_Ricevuta_Ires
            End Get
        End Property

        Public ReadOnly Property TN3_IresColumn() As DataColumn
            Get
                Return dcTN3_Ires
            End Get
        End Property

        ''' <summary>
        ''' The TN4 twins skip TN4StartUp_Ires in this run, so pairing plain and twin TN4 columns by
        ''' index shifts by one after TN4Redd. For example, the third plain entry, TN4StartUp, would
        ''' line up with TN4ACE_Ires.
        ''' </summary>
        Public ReadOnly Property TN4RedMin_IresColumn() As DataColumn
            Get
                Return dcTN4RedMin_Ires
            End Get
        End Property

        Public ReadOnly Property TN4Redd_IresColumn() As DataColumn
            Get
                Return dcTN4Redd_Ires
            End Get
        End Property

        Public ReadOnly Property TN4ACE_IresColumn() As DataColumn
            Get
                Return dcTN4ACE_Ires
            End Get
        End Property

        Public ReadOnly Property TN4TerzoSettore_IresColumn() As DataColumn
            Get
                Return dcTN4TerzoSettore_Ires
            End Get
        End Property

        Public ReadOnly Property TN4_IresColumn() As DataColumn
            Get
                Return dcTN4_Ires
            End Get
        End Property

        ''' <summary>
        ''' TN10VocSociale_Ires is the only TN10 twin in this run. The twins of TN10DaRS,
        ''' TN10PrecDich, TN10DaRQ62 and TN10DaRQ43c11 are declared further down, so a scan that
        ''' stops at the TN17 twins misses four TN10 twins.
        ''' </summary>
        Public ReadOnly Property TN10VocSociale_IresColumn() As DataColumn
            Get
                Return dcTN10VocSociale_Ires
            End Get
        End Property

        ''' <summary>
        ''' The six TN17 twins follow the plain TN17 order from AceRes_Ires to PlusDet_Ires.
        ''' TN4StartUp_Ires falls between TN17StartUp_Ires and TN17PlusDet_Ires.
        ''' </summary>
        Public ReadOnly Property TN17AceRes_IresColumn() As DataColumn
            Get
                Return dcTN17AceRes_Ires
            End Get
        End Property

        Public ReadOnly Property TN17StartUpRes_IresColumn() As DataColumn
            Get
                Return dcTN17StartUpRes_Ires
            End Get
        End Property

        Public ReadOnly Property TN17DiCuiNoAttr_IresColumn() As DataColumn
            Get
                Return dcTN17DiCuiNoAttr_Ires
            End Get
        End Property

        Public ReadOnly Property TN17Ace_IresColumn() As DataColumn
            Get
                Return dcTN17Ace_Ires
            End Get
        End Property

        Public ReadOnly Property TN17StartUp_IresColumn() As DataColumn
            Get
                Return dcTN17StartUp_Ires
            End Get
        End Property

        ''' <summary>
        ''' TN4StartUp_Ires is declared among the TN17 _Ires columns rather than with the TN4 ones.
        ''' In the unsuffixed set, TN4StartUp sits inside the TN4 group. The _Ires list therefore
        ''' does not follow the order of the unsuffixed list.
        ''' </summary>
        Public ReadOnly Property TN4StartUp_IresColumn() As DataColumn
            Get
                Return dcTN4StartUp_Ires
            End Get
        End Property

        ''' <summary>
        ''' After TN17PlusDet_Ires the list again mixes plain columns with their twins. TN10DaRS and
        ''' TN10PrecDich come first, and their _Ires twins follow them directly.
        ''' </summary>
        Public ReadOnly Property TN17PlusDet_IresColumn() As DataColumn
            Get
                Return dcTN17PlusDet_Ires
            End Get
        End Property

        ''' <summary>
        ''' TN10DaRS and TN10PrecDich belong to the TN10 group by name, but they are declared here,
        ''' far from TN10Column. Each one has an _Ires twin just below.
        ''' </summary>
        Public ReadOnly Property TN10DaRSColumn() As DataColumn
            Get
                Return dcTN10DaRS
            End Get
        End Property

        Public ReadOnly Property TN10PrecDichColumn() As DataColumn
            Get
                Return dcTN10PrecDich
            End Get
        End Property

        ''' <summary>
        ''' TN10DaRS_Ires and TN10PrecDich_Ires follow in the same order as their plain columns,
        ''' each two places after its twin.
        ''' </summary>
        Public ReadOnly Property TN10DaRS_IresColumn() As DataColumn
            Get
                Return dcTN10DaRS_Ires
            End Get
        End Property

        Public ReadOnly Property TN10PrecDich_IresColumn() As DataColumn
            Get
                Return dcTN10PrecDich_Ires
            End Get
        End Property

        ''' <summary>
        ''' S173c1 and S173c2 are declared apart from the S166c columns. Each c-suffixed column is a
        ''' separate field, so a change to one S173 or S166 column touches only that one.
        ''' </summary>
        Public ReadOnly Property S173c1Column() As DataColumn
            Get
                Return dcS173c1
            End Get
        End Property

        Public ReadOnly Property S173c2Column() As DataColumn
            Get
                Return dcS173c2
            End Get
        End Property

        ''' <summary>
        ''' TN10DaRQ62 and TN10DaRQ43c11 have _Ires twins. TN10DaRQ62c12 and TN10DaRQ43c12 have
        ''' none, so _Ires names cannot be built for these by appending the suffix.
        ''' </summary>
        Public ReadOnly Property TN10DaRQ62Column() As DataColumn
            Get
                ' The four TN10DaRQ names overlap. TN10DaRQ62 is a prefix of TN10DaRQ62c12, and
                ' TN10DaRQ43c11 and TN10DaRQ43c12 differ only in the last digit. A StartsWith test
                ' on TN10DaRQ62 matches two columns, and appending _Ires to both finds a field for
                ' only one of them.
                Return dcTN10DaRQ62
            End Get
        End Property

        Public ReadOnly Property TN10DaRQ62c12Column() As DataColumn
            Get
                Return dcTN10DaRQ62c12
            End Get
        End Property

        Public ReadOnly Property TN10DaRQ43c11Column() As DataColumn
            Get
                Return dcTN10DaRQ43c11
            End Get
        End Property

        Public ReadOnly Property TN10DaRQ43c12Column() As DataColumn
            Get
                Return dcTN10DaRQ43c12
            End Get
        End Property

        Public ReadOnly Property TN10DaRQ62_IresColumn() As DataColumn
            Get
                Return dcTN10DaRQ62_Ires
            End Get
        End Property

        Public ReadOnly Property TN10DaRQ43c11_IresColumn() As DataColumn
            Get
                Return dcTN10DaRQ43c11_Ires
            End Get
        End Property

        ''' <summary>
        ''' S113ACE, S113CalcEcc and S113EcccreIRAP share only the S113 prefix with the S113 column
        ''' far above, so a StartsWith("S113") test finds all four. The spelling Eccc, with
        ''' lowercase cre and IRAP in capitals, is part of the field name dcS113EcccreIRAP and must
        ''' be copied exactly.
        ''' </summary>
        Public ReadOnly Property S113ACEColumn() As DataColumn
            Get
                Return dcS113ACE
            End Get
        End Property

        Public ReadOnly Property S113CalcEccColumn() As DataColumn
            Get
                Return dcS113CalcEcc
            End Get
        End Property

        Public ReadOnly Property S113EcccreIRAPColumn() As DataColumn
            Get
                Return dcS113EcccreIRAP
            End Get
        End Property

        ''' <summary>
        ''' The _P columns from here through ReddImpEstPart_P form their own set. None of them has
        ''' an _Ires twin or an unsuffixed twin in this table.
        ''' </summary>
        Public ReadOnly Property ReddImpr_PColumn() As DataColumn
            Get
                ' ReddImpr_P, ReddImpMar_P, ReddImpon_P and ReddImpEstPart_P all start with
                ' ReddImp. With ReddCompl_P and ReddEst_P, six _P names start with Redd. A prefix
                ' match on ReddImp returns four columns, so each one must be named in full.
                Return dcReddImpr_P
            End Get
        End Property

        Public ReadOnly Property ReddImpMar_PColumn() As DataColumn
            Get
                Return dcReddImpMar_P
            End Get
        End Property

        Public ReadOnly Property ReddCompl_PColumn() As DataColumn
            Get
                Return dcReddCompl_P
            End Get
        End Property

        ''' <summary>
        ''' Perd_P and PerdPerImpPrec_P are separate fields, and a StartsWith("Perd") test matches
        ''' both as well as PerdNoLimit. No _P name holds a second underscore, so dropping the last
        ''' two characters gives the stem, for instance Perd or Acc.
        ''' </summary>
        Public ReadOnly Property Perd_PColumn() As DataColumn
            Get
                Return dcPerd_P
            End Get
        End Property

        Public ReadOnly Property PerdPerImpPrec_PColumn() As DataColumn
            Get
                Return dcPerdPerImpPrec_P
            End Get
        End Property

        Public ReadOnly Property ACEStartLib_PColumn() As DataColumn
            Get
                Return dcACEStartLib_P
            End Get
        End Property

        Public ReadOnly Property ReddImpon_PColumn() As DataColumn
            Get
                Return dcReddImpon_P
            End Get
        End Property

        ''' <summary>
        ''' EccPrecDic_P, EccCompF24_P, EccUtil_P and EccImp_P all start with Ecc. Their order is
        ''' not alphabetical, since EccImp_P comes after ReddEst_P near the end of the set.
        ''' </summary>
        Public ReadOnly Property EccPrecDic_PColumn() As DataColumn
            Get
                Return dcEccPrecDic_P
            End Get
        End Property

        Public ReadOnly Property EccCompF24_PColumn() As DataColumn
            Get
                Return dcEccCompF24_P
            End Get
        End Property

        Public ReadOnly Property EccUtil_PColumn() As DataColumn
            Get
                Return dcEccUtil_P
            End Get
        End Property

        Public ReadOnly Property OnDetr_PColumn() As DataColumn
            Get
                Return dcOnDetr_P
            End Get
        End Property

        ''' <summary>
        ''' CredImp_P and CreImpSoci_P differ in spelling, Cred against Cre, so a search for CredImp
        ''' finds only the first. Rit_P, Acc_P and Altri_P follow side by side.
        ''' </summary>
        Public ReadOnly Property CredImp_PColumn() As DataColumn
            Get
                Return dcCredImp_P
            End Get
        End Property

        Public ReadOnly Property Rit_PColumn() As DataColumn
            Get
                Return dcRit_P
            End Get
        End Property

        Public ReadOnly Property Acc_PColumn() As DataColumn
            Get
                Return dcAcc_P
            End Get
        End Property

        Public ReadOnly Property Altri_PColumn() As DataColumn
            Get
                Return dcAltri_P
            End Get
        End Property

        Public ReadOnly Property CreImpSoci_PColumn() As DataColumn
            Get
                Return dcCreImpSoci_P
            End Get
        End Property

        Public ReadOnly Property ReddEst_PColumn() As DataColumn
            Get
                Return dcReddEst_P
            End Get
        End Property

        Public ReadOnly Property EccImp_PColumn() As DataColumn
            Get
                Return dcEccImp_P
            End Get
        End Property

        Public ReadOnly Property ReddImpEstPart_PColumn() As DataColumn
            Get
                Return dcReddImpEstPart_P
            End Get
        End Property

        ''' <summary>
        ''' There is one total column for each listed code, and the codes have gaps. There is no
        ''' column for 04, 07 or 08, and none for B5 through B8. A code not named here has no total
        ''' column to read or write.
        ''' </summary>
        Public ReadOnly Property Tot_S1_Cod01Column() As DataColumn
            Get
                ' Each code name is Tot_S1_Cod followed by exactly two characters, so a numeric
                ' code must be zero-padded before lookup. The number 1 formatted as 01 gives
                ' Tot_S1_Cod01, while unpadded it gives Tot_S1_Cod1, which matches no accessor.
                ' The field name is the same with dc in front.
                Return dcTot_S1_Cod01
            End Get
        End Property

        Public ReadOnly Property Tot_S1_Cod02Column() As DataColumn
            Get
                Return dcTot_S1_Cod02
            End Get
        End Property

        Public ReadOnly Property Tot_S1_Cod03Column() As DataColumn
            Get
                Return dcTot_S1_Cod03
            End Get
        End Property

        Public ReadOnly Property Tot_S1_Cod05Column() As DataColumn
            Get
                Return dcTot_S1_Cod05
            End Get
        End Property

        Public ReadOnly Property Tot_S1_Cod06Column() As DataColumn
            Get
                Return dcTot_S1_Cod06
            End Get
        End Property

        ''' <summary>
        ''' After Cod09 the numeric run stops, with VS and TS between it and Cod17. Codes 10 through
        ''' 16 have no total column here.
        ''' </summary>
        Public ReadOnly Property Tot_S1_Cod09Column() As DataColumn
            Get
                Return dcTot_S1_Cod09
            End Get
        End Property

        ''' <summary>
        ''' VS and TS sit between codes 09 and 17, and the letter codes A1 through C2 come after all
        ''' the numeric ones. The list is in neither strict numeric nor alphabetical order. Code
        ''' that relies on the position of a code in this list gets wrong results.
        ''' </summary>
        Public ReadOnly Property Tot_S1_CodVSColumn() As DataColumn
            Get
                ' A loop that runs over integers and pads them to two digits never produces VS or
                ' TS. These two columns have to be read by name.
                Return dcTot_S1_CodVS
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodTSColumn() As DataColumn
            Get
                Return dcTot_S1_CodTS
            End Get
        End Property

        ''' <summary>
        ''' From Cod17 on, the steps between codes are uneven: 17, 20, 24, 28, 34 and 38 leave gaps
        ''' of two to five missing numbers. A code such as 18, 19 or 21 has no column.
        ''' </summary>
        Public ReadOnly Property Tot_S1_Cod17Column() As DataColumn
            Get
                Return dcTot_S1_Cod17
            End Get
        End Property

        Public ReadOnly Property Tot_S1_Cod20Column() As DataColumn
            Get
                Return dcTot_S1_Cod20
            End Get
        End Property

        Public ReadOnly Property Tot_S1_Cod24Column() As DataColumn
            Get
                Return dcTot_S1_Cod24
            End Get
        End Property

        Public ReadOnly Property Tot_S1_Cod28Column() As DataColumn
            Get
                Return dcTot_S1_Cod28
            End Get
        End Property

        Public ReadOnly Property Tot_S1_Cod34Column() As DataColumn
            Get
                Return dcTot_S1_Cod34
            End Get
        End Property

        Public ReadOnly Property Tot_S1_Cod38Column() As DataColumn
            Get
                Return dcTot_S1_Cod38
            End Get
        End Property

        ''' <summary>
        ''' Codes 41 through 45 form an unbroken run, and 48 through 51 form another. Codes 46, 47
        ''' and 52 have no column.
        ''' </summary>
        Public ReadOnly Property Tot_S1_Cod41Column() As DataColumn
            Get
                Return dcTot_S1_Cod41
            End Get
        End Property

        Public ReadOnly Property Tot_S1_Cod42Column() As DataColumn
            Get
                Return dcTot_S1_Cod42
            End Get
        End Property

        Public ReadOnly Property Tot_S1_Cod43Column() As DataColumn
            Get
                Return dcTot_S1_Cod43
            End Get
        End Property

        Public ReadOnly Property Tot_S1_Cod44Column() As DataColumn
            Get
                Return dcTot_S1_Cod44
            End Get
        End Property

        Public ReadOnly Property Tot_S1_Cod45Column() As DataColumn
            Get
                Return dcTot_S1_Cod45
            End Get
        End Property

        Public ReadOnly Property Tot_S1_Cod48Column() As DataColumn
            Get
                Return dcTot_S1_Cod48
            End Get
        End Property

        Public ReadOnly Property Tot_S1_Cod49Column() As DataColumn
            Get
                Return dcTot_S1_Cod49
            End Get
        End Property

        Public ReadOnly Property Tot_S1_Cod50Column() As DataColumn
            Get
                Return dcTot_S1_Cod50
            End Get
        End Property

        Public ReadOnly Property Tot_S1_Cod51Column() As DataColumn
            Get
                Return dcTot_S1_Cod51
            End Get
        End Property

        Public ReadOnly Property Tot_S1_Cod53Column() As DataColumn
            Get
                Return dcTot_S1_Cod53
            End Get
        End Property

        Public ReadOnly Property Tot_S1_Cod54Column() As DataColumn
            Get
                Return dcTot_S1_Cod54
            End Get
        End Property

        Public ReadOnly Property Tot_S1_Cod55Column() As DataColumn
            Get
                Return dcTot_S1_Cod55
            End Get
        End Property

        Public ReadOnly Property Tot_S1_Cod57Column() As DataColumn
            Get
                Return dcTot_S1_Cod57
            End Get
        End Property

        Public ReadOnly Property Tot_S1_Cod58Column() As DataColumn
            Get
                Return dcTot_S1_Cod58
            End Get
        End Property

        Public ReadOnly Property Tot_S1_Cod59Column() As DataColumn
            Get
                Return dcTot_S1_Cod59
            End Get
        End Property

        Public ReadOnly Property Tot_S1_Cod60Column() As DataColumn
            Get
                Return dcTot_S1_Cod60
            End Get
        End Property

        Public ReadOnly Property Tot_S1_Cod62Column() As DataColumn
            Get
                Return dcTot_S1_Cod62
            End Get
        End Property

        Public ReadOnly Property Tot_S1_Cod63Column() As DataColumn
            Get
                Return dcTot_S1_Cod63
            End Get
        End Property

        ''' <summary>
        ''' Codes 69 through 75 run without a gap, the longest numeric run in the list. Codes 64
        ''' through 68 before it and 76 after it have no column.
        ''' </summary>
        Public ReadOnly Property Tot_S1_Cod69Column() As DataColumn
            Get
                Return dcTot_S1_Cod69
            End Get
        End Property

        Public ReadOnly Property Tot_S1_Cod70Column() As DataColumn
            Get
                Return dcTot_S1_Cod70
            End Get
        End Property

        Public ReadOnly Property Tot_S1_Cod71Column() As DataColumn
            Get
                Return dcTot_S1_Cod71
            End Get
        End Property

        Public ReadOnly Property Tot_S1_Cod72Column() As DataColumn
            Get
                Return dcTot_S1_Cod72
            End Get
        End Property

        Public ReadOnly Property Tot_S1_Cod73Column() As DataColumn
            Get
                Return dcTot_S1_Cod73
            End Get
        End Property

        Public ReadOnly Property Tot_S1_Cod74Column() As DataColumn
            Get
                Return dcTot_S1_Cod74
            End Get
        End Property

        Public ReadOnly Property Tot_S1_Cod75Column() As DataColumn
            Get
                Return dcTot_S1_Cod75
            End Get
        End Property

        Public ReadOnly Property Tot_S1_Cod77Column() As DataColumn
            Get
                Return dcTot_S1_Cod77
            End Get
        End Property

        Public ReadOnly Property Tot_S1_Cod78Column() As DataColumn
            Get
                Return dcTot_S1_Cod78
            End Get
        End Property

        Public ReadOnly Property Tot_S1_Cod80Column() As DataColumn
            Get
                Return dcTot_S1_Cod80
            End Get
        End Property

        Public ReadOnly Property Tot_S1_Cod81Column() As DataColumn
            Get
                Return dcTot_S1_Cod81
            End Get
        End Property

        ''' <summary>
        ''' Codes 85 through 90 make a run of six. Codes 82 to 84 before it, and 91, 92 and 95 near
        ''' the end, have no column.
        ''' </summary>
        Public ReadOnly Property Tot_S1_Cod85Column() As DataColumn
            Get
                Return dcTot_S1_Cod85
            End Get
        End Property

        Public ReadOnly Property Tot_S1_Cod86Column() As DataColumn
            Get
                Return dcTot_S1_Cod86
            End Get
        End Property

        Public ReadOnly Property Tot_S1_Cod87Column() As DataColumn
            Get
                Return dcTot_S1_Cod87
            End Get
        End Property

        Public ReadOnly Property Tot_S1_Cod88Column() As DataColumn
            Get
                Return dcTot_S1_Cod88
            End Get
        End Property

        Public ReadOnly Property Tot_S1_Cod89Column() As DataColumn
            Get
                Return dcTot_S1_Cod89
            End Get
        End Property

        Public ReadOnly Property Tot_S1_Cod90Column() As DataColumn
            Get
                Return dcTot_S1_Cod90
            End Get
        End Property

        Public ReadOnly Property Tot_S1_Cod93Column() As DataColumn
            Get
                Return dcTot_S1_Cod93
            End Get
        End Property

        Public ReadOnly Property Tot_S1_Cod94Column() As DataColumn
            Get
                Return dcTot_S1_Cod94
            End Get
        End Property

        Public ReadOnly Property Tot_S1_Cod96Column() As DataColumn
            Get
                ' Cod96 is the highest numeric code and the last one listed. The letter codes
                ' follow, so a numeric loop finds nothing past 96.
                Return dcTot_S1_Cod96
            End Get
        End Property

        ''' <summary>
        ''' The letter codes run A1 through A9 without a gap, then B1 through B4, then B9, C1 and
        ''' C2. Only these letter codes have a total column.
        ''' </summary>
        Public ReadOnly Property Tot_S1_CodA1Column() As DataColumn
            Get
                ' Like the numeric codes, each letter code is two characters, a letter and a
                ' digit. The same Tot_S1_Cod prefix builds every name, so B and 9 give
                ' Tot_S1_CodB9.
                Return dcTot_S1_CodA1
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodA2Column() As DataColumn
            Get
                Return dcTot_S1_CodA2
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodA3Column() As DataColumn
            Get
                Return dcTot_S1_CodA3
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodA4Column() As DataColumn
            Get
                Return dcTot_S1_CodA4
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodA5Column() As DataColumn
            Get
                Return dcTot_S1_CodA5
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodA6Column() As DataColumn
            Get
                Return dcTot_S1_CodA6
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodA7Column() As DataColumn
            Get
                Return dcTot_S1_CodA7
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodA8Column() As DataColumn
            Get
                Return dcTot_S1_CodA8
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodA9Column() As DataColumn
            Get
                Return dcTot_S1_CodA9
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodB1Column() As DataColumn
            Get
                Return dcTot_S1_CodB1
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodB2Column() As DataColumn
            Get
                Return dcTot_S1_CodB2
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodB3Column() As DataColumn
            Get
                Return dcTot_S1_CodB3
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodB4Column() As DataColumn
            Get
                Return dcTot_S1_CodB4
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodB9Column() As DataColumn
            Get
                Return dcTot_S1_CodB9
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodC1Column() As DataColumn
            Get
                Return dcTot_S1_CodC1
            End Get
        End Property

        ''' <summary>
        ''' CodC2 is the last accessor of this table. A loop over C1 to C9 finds no column after C2.
        ''' </summary>
        Public ReadOnly Property Tot_S1_CodC2Column() As DataColumn
            Get
                Return dcTot_S1_CodC2
            End Get
        End Property

    End Class

End Class
