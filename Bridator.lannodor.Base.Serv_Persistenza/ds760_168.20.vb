Option Strict Off
Option Explicit On

Partial Public Class ds760_168
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_168DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' The ...Column properties for the fields that ds760_168.4.vb does not cover.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                ' Each ...Column property in this class returns its dc field as it stands. It does
                ' no lookup by name and creates nothing on first use, so every call returns the
                ' same DataColumn instance, and a field that was never assigned comes back as
                ' Nothing.
                Return dcFLAG
            End Get
        End Property

        ''' <summary>
        ''' The row accessors pass the object returned by properties like this one to the DataRow
        ''' indexer, as Me(column). DataRow throws ArgumentNullException for a Nothing column, so
        ''' the field must be set before any typed row accessor reads or writes.
        ''' </summary>
        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return dcDatVar
            End Get
        End Property

        ''' <summary>
        ''' ReadOnly only stops callers from replacing the field. The DataColumn that comes back is
        ''' a reference, so a caller can still change properties on it such as ColumnName, and every
        ''' later row access through this property sees that change.
        ''' </summary>
        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return dcOraVar
            End Get
        End Property

        ''' <summary>
        ''' The row accessors read the same column property twice per access, once for the indexer
        ''' and once for ColumnName. Both reads return one field, so the value and the name passed
        ''' on belong to the same column as long as the field is not reassigned between the two
        ''' reads.
        ''' </summary>
        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property

        ''' <summary>
        ''' Indexing a row with this DataColumn finds the value through the column object, not
        ''' through a name string. Indexing therefore keeps working after a rename, while the name
        ''' the row accessors pass to GetFieldlong, GetFieldShort or SetField follows the new
        ''' ColumnName.
        ''' </summary>
        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return dcChiavePadre
            End Get
        End Property

        ''' <summary>
        ''' Each property and its field share one stem: the property is the stem plus Column, and
        ''' the field is dc plus the stem, as with ChiaveCustomColumn and dcChiaveCustom. A new
        ''' column needs both names to follow the same pattern.
        ''' </summary>
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        ''' <summary>
        ''' The order in which these properties are declared has no effect on column ordinals in the
        ''' table. Ordinals follow the order in which columns were added to its Columns collection,
        ''' so code must not infer a column's position from where its property sits in this class.
        ''' </summary>
        Public ReadOnly Property CodFisColumn() As DataColumn
            Get
                Return dcCodFis
            End Get
        End Property

        Public ReadOnly Property Calc_GNColumn() As DataColumn
            Get
                Return dcCalc_GN
            End Get
        End Property

        Public ReadOnly Property ForzaDatiColumn() As DataColumn
            Get
                Return dcForzaDati
            End Get
        End Property

        Public ReadOnly Property OpStraordColumn() As DataColumn
            Get
                Return dcOpStraord
            End Get
        End Property

        ''' <summary>
        ''' GN1_DaRF73 has an _Ires twin, GN1_DaRF73_IresColumn, further down. Wherever a GN1 column
        ''' has a twin, the twin's name is the stem with _Ires placed before Column. For example,
        ''' GN1 gives GN1_IresColumn and GN1Legge112 gives GN1Legge112_IresColumn.
        ''' </summary>
        Public ReadOnly Property GN1_DaRF73Column() As DataColumn
            Get
                Return dcGN1_DaRF73
            End Get
        End Property

        Public ReadOnly Property GN1_DaRFColumn() As DataColumn
            Get
                Return dcGN1_DaRF
            End Get
        End Property

        ''' <summary>
        ''' GN1_DaRS has no _Ires counterpart among these properties, and neither has GN1c1. Code
        ''' that builds an _Ires name from a base name must check that the result exists instead of
        ''' assuming one twin per base column.
        ''' </summary>
        Public ReadOnly Property GN1_DaRSColumn() As DataColumn
            Get
                Return dcGN1_DaRS
            End Get
        End Property

        Public ReadOnly Property GN1_DaRNColumn() As DataColumn
            Get
                Return dcGN1_DaRN
            End Get
        End Property

        ''' <summary>
        ''' GN1DivSucc and GN1DivSuccCalc each return their own field, so they are two distinct
        ''' columns even though one name extends the other. A StartsWith("GN1DivSucc") match picks
        ''' up both, and further down it also matches both of their _Ires twins.
        ''' </summary>
        Public ReadOnly Property GN1DivSuccColumn() As DataColumn
            Get
                Return dcGN1DivSucc
            End Get
        End Property

        Public ReadOnly Property GN1DivSuccCalcColumn() As DataColumn
            Get
                Return dcGN1DivSuccCalc
            End Get
        End Property

        ''' <summary>
        ''' The same prefix caveat holds for GN1Legge112Man and GN1Legge112. A StartsWith test on
        ''' GN1Legge112 matches four names here: both of these and their twins GN1Legge112Man_Ires
        ''' and GN1Legge112_Ires.
        ''' </summary>
        Public ReadOnly Property GN1Legge112ManColumn() As DataColumn
            Get
                Return dcGN1Legge112Man
            End Get
        End Property

        Public ReadOnly Property GN1Legge112Column() As DataColumn
            Get
                Return dcGN1Legge112
            End Get
        End Property

        Public ReadOnly Property GN1c1Column() As DataColumn
            Get
                Return dcGN1c1
            End Get
        End Property

        ''' <summary>
        ''' Like GN1_DaRS, GN1c1 just above has no _Ires twin. GN1Column's own twin is
        ''' GN1_IresColumn, spelled with an underscore before Ires.
        ''' </summary>
        Public ReadOnly Property GN1Column() As DataColumn
            Get
                Return dcGN1
            End Get
        End Property

        ''' <summary>
        ''' Both GN2 columns, GN2_DaRF and GN2, have twins: GN2_DaRF_IresColumn and GN2_IresColumn.
        ''' </summary>
        Public ReadOnly Property GN2_DaRFColumn() As DataColumn
            Get
                Return dcGN2_DaRF
            End Get
        End Property

        Public ReadOnly Property GN2Column() As DataColumn
            Get
                Return dcGN2
            End Get
        End Property

        ''' <summary>
        ''' In the GN3 group only GN3c1, GN3c2 and GN3 have _Ires twins. GN3DaRF, GN3DaRF68c8,
        ''' GN3AltreImp and GN3AltriFondi have none here. GN3DaRF is also a prefix of GN3DaRF68c8,
        ''' so look these two up by exact name.
        ''' </summary>
        Public ReadOnly Property GN3DaRFColumn() As DataColumn
            Get
                Return dcGN3DaRF
            End Get
        End Property

        Public ReadOnly Property GN3DaRF68c8Column() As DataColumn
            Get
                Return dcGN3DaRF68c8
            End Get
        End Property

        Public ReadOnly Property GN3AltreImpColumn() As DataColumn
            Get
                Return dcGN3AltreImp
            End Get
        End Property

        Public ReadOnly Property GN3AltriFondiColumn() As DataColumn
            Get
                Return dcGN3AltriFondi
            End Get
        End Property

        Public ReadOnly Property GN3c1Column() As DataColumn
            Get
                Return dcGN3c1
            End Get
        End Property

        Public ReadOnly Property GN3c2Column() As DataColumn
            Get
                Return dcGN3c2
            End Get
        End Property

        Public ReadOnly Property GN3Column() As DataColumn
            Get
                Return dcGN3
            End Get
        End Property

        ''' <summary>
        ''' Every GN4 base column here has a twin with the same stem. GN4_Ricevuta is the one
        ''' exception to the layout: its twin, GN4_Ricevuta_IresColumn, sits with the later S173 and
        ''' _P columns instead of among the other GN4 twins.
        ''' </summary>
        Public ReadOnly Property GN4DaRF60Column() As DataColumn
            Get
                Return dcGN4DaRF60
            End Get
        End Property

        Public ReadOnly Property GN4DaRF72Column() As DataColumn
            Get
                Return dcGN4DaRF72
            End Get
        End Property

        Public ReadOnly Property GN4_DaRSColumn() As DataColumn
            Get
                Return dcGN4_DaRS
            End Get
        End Property

        Public ReadOnly Property GN4_DaRSPienaColumn() As DataColumn
            Get
                Return dcGN4_DaRSPiena
            End Get
        End Property

        Public ReadOnly Property GN4_FlagColumn() As DataColumn
            Get
                Return dcGN4_Flag
            End Get
        End Property

        Public ReadOnly Property GN4_DiCuiColumn() As DataColumn
            Get
                Return dcGN4_DiCui
            End Get
        End Property

        Public ReadOnly Property GN4_PerdPienaColumn() As DataColumn
            Get
                Return dcGN4_PerdPiena
            End Get
        End Property

        ''' <summary>
        ''' Keep this column apart from GN4_Ricevuta_IresColumn. The row's GN4_Ricevuta_Ires
        ''' accessors read and write the twin as a Long, with a bolNegative overload for reads, and
        ''' never touch this column.
        ''' </summary>
        Public ReadOnly Property GN4_RicevutaColumn() As DataColumn
            Get
                Return dcGN4_Ricevuta
            End Get
        End Property

        Public ReadOnly Property GN4Column() As DataColumn
            Get
                Return dcGN4
            End Get
        End Property

        ''' <summary>
        ''' All three GN5 columns, GN5_PerdNoComp, GN5_ProvEsenti and GN5, have _Ires twins with the
        ''' same stems, and the twins come in the same order.
        ''' </summary>
        Public ReadOnly Property GN5_PerdNoCompColumn() As DataColumn
            Get
                Return dcGN5_PerdNoComp
            End Get
        End Property

        Public ReadOnly Property GN5_ProvEsentiColumn() As DataColumn
            Get
                Return dcGN5_ProvEsenti
            End Get
        End Property

        Public ReadOnly Property GN5Column() As DataColumn
            Get
                Return dcGN5
            End Get
        End Property

        ''' <summary>
        ''' All eight GN6 columns have twins, from GN6DaRF58_Ires to GN6_Ires, in the same order.
        ''' This is the only group whose base and twin lists line up position by position, counting
        ''' GN4 only without its detached GN4_Ricevuta pair.
        ''' </summary>
        Public ReadOnly Property GN6DaRF58Column() As DataColumn
            Get
                Return dcGN6DaRF58
            End Get
        End Property

        Public ReadOnly Property GN6NoAssogColumn() As DataColumn
            Get
                Return dcGN6NoAssog
            End Get
        End Property

        Public ReadOnly Property GN6ProvColumn() As DataColumn
            Get
                Return dcGN6Prov
            End Get
        End Property

        Public ReadOnly Property GN6ReddColumn() As DataColumn
            Get
                Return dcGN6Redd
            End Get
        End Property

        Public ReadOnly Property GN6StartUpColumn() As DataColumn
            Get
                Return dcGN6StartUp
            End Get
        End Property

        Public ReadOnly Property GN6ACEColumn() As DataColumn
            Get
                Return dcGN6ACE
            End Get
        End Property

        Public ReadOnly Property GN6TerzoSettoreColumn() As DataColumn
            Get
                Return dcGN6TerzoSettore
            End Get
        End Property

        Public ReadOnly Property GN6Column() As DataColumn
            Get
                Return dcGN6
            End Get
        End Property

        ''' <summary>
        ''' None of the GN7 columns, GN7DaRX1, GN7EccCNM, GN7DaRV, GN7DaRF and GN7, has an _Ires
        ''' twin, and neither do GN8, GN10 or GN11 below.
        ''' </summary>
        Public ReadOnly Property GN7DaRX1Column() As DataColumn
            Get
                Return dcGN7DaRX1
            End Get
        End Property

        Public ReadOnly Property GN7EccCNMColumn() As DataColumn
            Get
                Return dcGN7EccCNM
            End Get
        End Property

        Public ReadOnly Property GN7DaRVColumn() As DataColumn
            Get
                Return dcGN7DaRV
            End Get
        End Property

        Public ReadOnly Property GN7DaRFColumn() As DataColumn
            Get
                Return dcGN7DaRF
            End Get
        End Property

        Public ReadOnly Property GN7Column() As DataColumn
            Get
                Return dcGN7
            End Get
        End Property

        Public ReadOnly Property GN8Column() As DataColumn
            Get
                Return dcGN8
            End Get
        End Property

        Public ReadOnly Property GN10Column() As DataColumn
            Get
                Return dcGN10
            End Get
        End Property

        Public ReadOnly Property GN11Column() As DataColumn
            Get
                Return dcGN11
            End Get
        End Property

        ''' <summary>
        ''' GN11_RQSezI, GN11_CreIres and GN11_EccIres keep Ires inside the stem, with no underscore
        ''' before it. A search for names ending in _IresColumn skips GN11_CreIresColumn, but a
        ''' plain Contains("Ires") picks it up together with every real twin.
        ''' </summary>
        Public ReadOnly Property GN11_RQSezIColumn() As DataColumn
            Get
                Return dcGN11_RQSezI
            End Get
        End Property

        Public ReadOnly Property GN11_CreIresColumn() As DataColumn
            Get
                Return dcGN11_CreIres
            End Get
        End Property

        Public ReadOnly Property GN11_EccIresColumn() As DataColumn
            Get
                Return dcGN11_EccIres
            End Get
        End Property

        ''' <summary>
        ''' Names with the suffixes _III to _VII form their own groups: TotEcc_III, NumMod_III,
        ''' NumMod_IV, TotImpCed_V, NumMod_V and the _VI and _VII columns. NumSez_V belongs with
        ''' them by name, but it sits later, after the GN22 _Ires block.
        ''' </summary>
        Public ReadOnly Property TotEcc_IIIColumn() As DataColumn
            Get
                Return dcTotEcc_III
            End Get
        End Property

        Public ReadOnly Property NumMod_IIIColumn() As DataColumn
            Get
                Return dcNumMod_III
            End Get
        End Property

        ''' <summary>
        ''' Every GN15 column except GN15AltriOneri has an _Ires twin. The twins follow another
        ''' order, starting with GN15DaRS_Ires and GN15PrecDich_Ires, so pairing a base column and
        ''' its twin by position in these declarations would join the wrong columns.
        ''' </summary>
        Public ReadOnly Property GN15VocSocialeColumn() As DataColumn
            Get
                Return dcGN15VocSociale
            End Get
        End Property

        Public ReadOnly Property GN15ErogColumn() As DataColumn
            Get
                Return dcGN15Erog
            End Get
        End Property

        ''' <summary>
        ''' GN15DaRQ62 is a prefix of GN15DaRQ62c12, and GN15DaRQ43c11 and GN15DaRQ43c12 differ only
        ''' in their last digit. A typo between them still compiles and points at the neighbouring
        ''' column.
        ''' </summary>
        Public ReadOnly Property GN15DaRQ62Column() As DataColumn
            Get
                Return dcGN15DaRQ62
            End Get
        End Property

        Public ReadOnly Property GN15DaRQ62c12Column() As DataColumn
            Get
                Return dcGN15DaRQ62c12
            End Get
        End Property

        Public ReadOnly Property GN15DaRQ43c11Column() As DataColumn
            Get
                Return dcGN15DaRQ43c11
            End Get
        End Property

        Public ReadOnly Property GN15DaRQ43c12Column() As DataColumn
            Get
                Return dcGN15DaRQ43c12
            End Get
        End Property

        Public ReadOnly Property GN15DaRSColumn() As DataColumn
            Get
                Return dcGN15DaRS
            End Get
        End Property

        Public ReadOnly Property GN15PrecDichColumn() As DataColumn
            Get
                Return dcGN15PrecDich
            End Get
        End Property

        ''' <summary>
        ''' GN15AltriOneri is the one GN15 column without an _Ires counterpart among these
        ''' properties.
        ''' </summary>
        Public ReadOnly Property GN15AltriOneriColumn() As DataColumn
            Get
                Return dcGN15AltriOneri
            End Get
        End Property

        ''' <summary>
        ''' GN16TotEne and GN16TotSis have no _Ires twins. NumMod_IV below belongs to the suffix
        ''' groups, not to GN16.
        ''' </summary>
        Public ReadOnly Property GN16TotEneColumn() As DataColumn
            Get
                Return dcGN16TotEne
            End Get
        End Property

        Public ReadOnly Property GN16TotSisColumn() As DataColumn
            Get
                Return dcGN16TotSis
            End Get
        End Property

        Public ReadOnly Property NumMod_IVColumn() As DataColumn
            Get
                Return dcNumMod_IV
            End Get
        End Property

        ''' <summary>
        ''' The base GN17 columns, GN17_DaRS, GN17DaRF, GN17AltriCred and GN17, have no twins named
        ''' stem plus _Ires. The later columns GN17_IresDaCE26 and GN17_IresAltri put Ires straight
        ''' after the GN17_ prefix instead, so the suffix rule used for GN1 to GN6 does not find
        ''' them.
        ''' </summary>
        Public ReadOnly Property GN17_DaRSColumn() As DataColumn
            Get
                Return dcGN17_DaRS
            End Get
        End Property

        Public ReadOnly Property GN17DaRFColumn() As DataColumn
            Get
                Return dcGN17DaRF
            End Get
        End Property

        Public ReadOnly Property GN17AltriCredColumn() As DataColumn
            Get
                Return dcGN17AltriCred
            End Get
        End Property

        ''' <summary>
        ''' GN17Column and GN17_TotaleColumn are separate columns. The row's GN17_Totale accessors
        ''' read and write only the second one, as a Long.
        ''' </summary>
        Public ReadOnly Property GN17Column() As DataColumn
            Get
                Return dcGN17
            End Get
        End Property

        ''' <summary>
        ''' The GN18 names mix forms: GN18DaRF and GN18DaRS have no underscore, while GN18_Abruzzo
        ''' and GN18_AlloggiSoc have one. A name built as GN18 plus "_" plus a suffix therefore fits
        ''' only some of them. None of the GN18 columns has an _Ires twin.
        ''' </summary>
        Public ReadOnly Property GN18DaRFColumn() As DataColumn
            Get
                Return dcGN18DaRF
            End Get
        End Property

        Public ReadOnly Property GN18AltriCredColumn() As DataColumn
            Get
                Return dcGN18AltriCred
            End Get
        End Property

        Public ReadOnly Property GN18_AbruzzoColumn() As DataColumn
            Get
                Return dcGN18_Abruzzo
            End Get
        End Property

        Public ReadOnly Property GN18_AlloggiSocColumn() As DataColumn
            Get
                Return dcGN18_AlloggiSoc
            End Get
        End Property

        Public ReadOnly Property GN18DaRSColumn() As DataColumn
            Get
                Return dcGN18DaRS
            End Get
        End Property

        Public ReadOnly Property GN18Column() As DataColumn
            Get
                Return dcGN18
            End Get
        End Property

        ''' <summary>
        ''' GN19DaRF is a prefix of GN19DaRF68, so a StartsWith match on the shorter name returns
        ''' both. No GN19 column has an _Ires twin.
        ''' </summary>
        Public ReadOnly Property GN19DaRSColumn() As DataColumn
            Get
                Return dcGN19DaRS
            End Get
        End Property

        Public ReadOnly Property GN19DaRFColumn() As DataColumn
            Get
                Return dcGN19DaRF
            End Get
        End Property

        Public ReadOnly Property GN19DaRF68Column() As DataColumn
            Get
                Return dcGN19DaRF68
            End Get
        End Property

        Public ReadOnly Property GN19AltreRitColumn() As DataColumn
            Get
                Return dcGN19AltreRit
            End Get
        End Property

        Public ReadOnly Property GN19Column() As DataColumn
            Get
                Return dcGN19
            End Get
        End Property

        ''' <summary>
        ''' None of the GN21 columns has an _Ires twin. Several names in this group differ only in
        ''' their trailing digits, such as GN21DaRK17 and GN21DaRK18, so a typo between them still
        ''' compiles.
        ''' </summary>
        Public ReadOnly Property GN21DaRK17Column() As DataColumn
            Get
                Return dcGN21DaRK17
            End Get
        End Property

        Public ReadOnly Property GN21DaRFColumn() As DataColumn
            Get
                Return dcGN21DaRF
            End Get
        End Property

        Public ReadOnly Property GN21DaRK18Column() As DataColumn
            Get
                Return dcGN21DaRK18
            End Get
        End Property

        Public ReadOnly Property GN21DaRS462Column() As DataColumn
            Get
                Return dcGN21DaRS462
            End Get
        End Property

        Public ReadOnly Property GN21DaRF68c9Column() As DataColumn
            Get
                Return dcGN21DaRF68c9
            End Get
        End Property

        Public ReadOnly Property GN21DaRL4c10Column() As DataColumn
            Get
                Return dcGN21DaRL4c10
            End Get
        End Property

        Public ReadOnly Property GN21DaRN22c4Column() As DataColumn
            Get
                Return dcGN21DaRN22c4
            End Get
        End Property

        Public ReadOnly Property GN21EccColumn() As DataColumn
            Get
                Return dcGN21Ecc
            End Get
        End Property

        Public ReadOnly Property GN21VersColumn() As DataColumn
            Get
                Return dcGN21Vers
            End Get
        End Property

        Public ReadOnly Property GN21AccCompColumn() As DataColumn
            Get
                Return dcGN21AccComp
            End Get
        End Property

        Public ReadOnly Property GN21AccCedColumn() As DataColumn
            Get
                Return dcGN21AccCed
            End Get
        End Property

        ''' <summary>
        ''' GN21_NXSezIX is the only GN21 name with an underscore after the group prefix. A name
        ''' built as GN21 plus a suffix with no separator will not produce it.
        ''' </summary>
        Public ReadOnly Property GN21_NXSezIXColumn() As DataColumn
            Get
                Return dcGN21_NXSezIX
            End Get
        End Property

        Public ReadOnly Property GN21RiduzioneColumn() As DataColumn
            Get
                Return dcGN21Riduzione
            End Get
        End Property

        Public ReadOnly Property GN21RecImpSosColumn() As DataColumn
            Get
                Return dcGN21RecImpSos
            End Get
        End Property

        Public ReadOnly Property GN21CreRecuperoColumn() As DataColumn
            Get
                Return dcGN21CreRecupero
            End Get
        End Property

        ''' <summary>
        ''' The pairs GN21IAccDov/GN21IIAccDov and GN21IAccVer/GN21IIAccVer differ by a single
        ''' letter I. A slip between them compiles and quietly addresses the other column.
        ''' </summary>
        Public ReadOnly Property GN21IAccDovColumn() As DataColumn
            Get
                Return dcGN21IAccDov
            End Get
        End Property

        Public ReadOnly Property GN21IAccVerColumn() As DataColumn
            Get
                Return dcGN21IAccVer
            End Get
        End Property

        Public ReadOnly Property GN21IIAccDovColumn() As DataColumn
            Get
                Return dcGN21IIAccDov
            End Get
        End Property

        Public ReadOnly Property GN21IIAccVerColumn() As DataColumn
            Get
                Return dcGN21IIAccVer
            End Get
        End Property

        ''' <summary>
        ''' GN21Tot is a column of its own. The getter returns the stored field, and nothing here
        ''' sums the other GN21 columns into it.
        ''' </summary>
        Public ReadOnly Property GN21TotColumn() As DataColumn
            Get
                Return dcGN21Tot
            End Get
        End Property

        ''' <summary>
        ''' Each of the six GN22 base columns has an _Ires twin. The twin block lists PlusDet before
        ''' StartUp, however, and it adds GN22CampioneIta_Ires and GN22ZES_Ires, which have no base
        ''' column here.
        ''' </summary>
        Public ReadOnly Property GN22AceResColumn() As DataColumn
            Get
                Return dcGN22AceRes
            End Get
        End Property

        Public ReadOnly Property GN22StartUpResColumn() As DataColumn
            Get
                Return dcGN22StartUpRes
            End Get
        End Property

        Public ReadOnly Property GN22DiCuiNoAttrColumn() As DataColumn
            Get
                Return dcGN22DiCuiNoAttr
            End Get
        End Property

        Public ReadOnly Property GN22AceColumn() As DataColumn
            Get
                Return dcGN22Ace
            End Get
        End Property

        Public ReadOnly Property GN22StartUpColumn() As DataColumn
            Get
                Return dcGN22StartUp
            End Get
        End Property

        Public ReadOnly Property GN22PlusDetColumn() As DataColumn
            Get
                Return dcGN22PlusDet
            End Get
        End Property

        ''' <summary>
        ''' TotImpCed_V and NumMod_V belong with NumSez_V by suffix, but NumSez_V is declared much
        ''' later, so grouping by position misses it.
        ''' </summary>
        Public ReadOnly Property TotImpCed_VColumn() As DataColumn
            Get
                Return dcTotImpCed_V
            End Get
        End Property

        Public ReadOnly Property NumMod_VColumn() As DataColumn
            Get
                Return dcNumMod_V
            End Get
        End Property

        Public ReadOnly Property TotRedEst_VIColumn() As DataColumn
            Get
                Return dcTotRedEst_VI
            End Get
        End Property

        Public ReadOnly Property TotImpEst_VIColumn() As DataColumn
            Get
                Return dcTotImpEst_VI
            End Get
        End Property

        ''' <summary>
        ''' NumSez_VI and NumSez_VII sit next to their _VI and _VII partners. NumSez_V does not, and
        ''' the row reads and writes it as a Short.
        ''' </summary>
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

        Public ReadOnly Property TotNaz_VIIColumn() As DataColumn
            Get
                Return dcTotNaz_VII
            End Get
        End Property

        Public ReadOnly Property TotEst_VIIColumn() As DataColumn
            Get
                Return dcTotEst_VII
            End Get
        End Property

        Public ReadOnly Property NumSez_VIIColumn() As DataColumn
            Get
                Return dcNumSez_VII
            End Get
        End Property

        Public ReadOnly Property NumMod_VIIColumn() As DataColumn
            Get
                Return dcNumMod_VII
            End Get
        End Property

        Public ReadOnly Property GN35c1Column() As DataColumn
            Get
                Return dcGN35c1
            End Get
        End Property

        Public ReadOnly Property GN35c2Column() As DataColumn
            Get
                Return dcGN35c2
            End Get
        End Property

        Public ReadOnly Property GN36c1Column() As DataColumn
            Get
                Return dcGN36c1
            End Get
        End Property

        Public ReadOnly Property GN36c2Column() As DataColumn
            Get
                Return dcGN36c2
            End Get
        End Property

        Public ReadOnly Property GN37c1Column() As DataColumn
            Get
                Return dcGN37c1
            End Get
        End Property

        Public ReadOnly Property GN37c2Column() As DataColumn
            Get
                Return dcGN37c2
            End Get
        End Property

        ''' <summary>
        ''' S113Column is a column of its own, separate from S113ACEColumn, S113CalcEccColumn and
        ''' S113EcccreIRAPColumn. A prefix match on S113 returns all four.
        ''' </summary>
        Public ReadOnly Property S113Column() As DataColumn
            Get
                Return dcS113
            End Get
        End Property

        ''' <summary>
        ''' S166c1 to S166c3 form a numbered triple shaped like S173c1 to S173c3 further down. The
        ''' row accessors cover the S173 triple as Long values with a bolNegative overload for
        ''' reads.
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
        ''' The _Ires twins of the GN1 to GN6, GN15 and GN22 groups are declared here. Each returns
        ''' its own field, so the value of a base column and its twin can differ.
        ''' </summary>
        Public ReadOnly Property GN1_DaRF73_IresColumn() As DataColumn
            Get
                Return dcGN1_DaRF73_Ires
            End Get
        End Property

        Public ReadOnly Property GN1_DaRF_IresColumn() As DataColumn
            Get
                Return dcGN1_DaRF_Ires
            End Get
        End Property

        Public ReadOnly Property GN1_DaRN_IresColumn() As DataColumn
            Get
                Return dcGN1_DaRN_Ires
            End Get
        End Property

        Public ReadOnly Property GN1DivSucc_IresColumn() As DataColumn
            Get
                Return dcGN1DivSucc_Ires
            End Get
        End Property

        Public ReadOnly Property GN1DivSuccCalc_IresColumn() As DataColumn
            Get
                Return dcGN1DivSuccCalc_Ires
            End Get
        End Property

        Public ReadOnly Property GN1Legge112Man_IresColumn() As DataColumn
            Get
                Return dcGN1Legge112Man_Ires
            End Get
        End Property

        Public ReadOnly Property GN1Legge112_IresColumn() As DataColumn
            Get
                Return dcGN1Legge112_Ires
            End Get
        End Property

        ''' <summary>
        ''' GN1Lib_Ires is the one GN1 twin with no base GN1Lib column among these properties, so
        ''' mapping from a twin back to a base name fails for it.
        ''' </summary>
        Public ReadOnly Property GN1Lib_IresColumn() As DataColumn
            Get
                Return dcGN1Lib_Ires
            End Get
        End Property

        Public ReadOnly Property GN1_IresColumn() As DataColumn
            Get
                Return dcGN1_Ires
            End Get
        End Property

        Public ReadOnly Property GN2_DaRF_IresColumn() As DataColumn
            Get
                Return dcGN2_DaRF_Ires
            End Get
        End Property

        Public ReadOnly Property GN2_IresColumn() As DataColumn
            Get
                Return dcGN2_Ires
            End Get
        End Property

        Public ReadOnly Property GN3c1_IresColumn() As DataColumn
            Get
                Return dcGN3c1_Ires
            End Get
        End Property

        Public ReadOnly Property GN3c2_IresColumn() As DataColumn
            Get
                Return dcGN3c2_Ires
            End Get
        End Property

        Public ReadOnly Property GN3_IresColumn() As DataColumn
            Get
                Return dcGN3_Ires
            End Get
        End Property

        Public ReadOnly Property GN4DaRF60_IresColumn() As DataColumn
            Get
                Return dcGN4DaRF60_Ires
            End Get
        End Property

        Public ReadOnly Property GN4DaRF72_IresColumn() As DataColumn
            Get
                Return dcGN4DaRF72_Ires
            End Get
        End Property

        Public ReadOnly Property GN4_DaRS_IresColumn() As DataColumn
            Get
                Return dcGN4_DaRS_Ires
            End Get
        End Property

        Public ReadOnly Property GN4_DaRSPiena_IresColumn() As DataColumn
            Get
                Return dcGN4_DaRSPiena_Ires
            End Get
        End Property

        Public ReadOnly Property GN4_Flag_IresColumn() As DataColumn
            Get
                Return dcGN4_Flag_Ires
            End Get
        End Property

        Public ReadOnly Property GN4_DiCui_IresColumn() As DataColumn
            Get
                Return dcGN4_DiCui_Ires
            End Get
        End Property

        Public ReadOnly Property GN4_PerdPiena_IresColumn() As DataColumn
            Get
                Return dcGN4_PerdPiena_Ires
            End Get
        End Property

        ''' <summary>
        ''' GN4_Ires ends this run of GN4 twins. GN4_Ricevuta_Ires is declared later, after the S113
        ''' and GN17 columns.
        ''' </summary>
        Public ReadOnly Property GN4_IresColumn() As DataColumn
            Get
                Return dcGN4_Ires
            End Get
        End Property

        Public ReadOnly Property GN5_PerdNoComp_IresColumn() As DataColumn
            Get
                Return dcGN5_PerdNoComp_Ires
            End Get
        End Property

        Public ReadOnly Property GN5_ProvEsenti_IresColumn() As DataColumn
            Get
                Return dcGN5_ProvEsenti_Ires
            End Get
        End Property

        Public ReadOnly Property GN5_IresColumn() As DataColumn
            Get
                Return dcGN5_Ires
            End Get
        End Property

        Public ReadOnly Property GN6DaRF58_IresColumn() As DataColumn
            Get
                Return dcGN6DaRF58_Ires
            End Get
        End Property

        Public ReadOnly Property GN6NoAssog_IresColumn() As DataColumn
            Get
                Return dcGN6NoAssog_Ires
            End Get
        End Property

        Public ReadOnly Property GN6Prov_IresColumn() As DataColumn
            Get
                Return dcGN6Prov_Ires
            End Get
        End Property

        Public ReadOnly Property GN6Redd_IresColumn() As DataColumn
            Get
                Return dcGN6Redd_Ires
            End Get
        End Property

        Public ReadOnly Property GN6StartUp_IresColumn() As DataColumn
            Get
                Return dcGN6StartUp_Ires
            End Get
        End Property

        Public ReadOnly Property GN6ACE_IresColumn() As DataColumn
            Get
                Return dcGN6ACE_Ires
            End Get
        End Property

        Public ReadOnly Property GN6TerzoSettore_IresColumn() As DataColumn
            Get
                Return dcGN6TerzoSettore_Ires
            End Get
        End Property

        Public ReadOnly Property GN6_IresColumn() As DataColumn
            Get
                Return dcGN6_Ires
            End Get
        End Property

        ''' <summary>
        ''' The GN15 twins come in a different order from the base GN15 columns, starting with DaRS
        ''' and PrecDich. There is no GN15AltriOneri_Ires.
        ''' </summary>
        Public ReadOnly Property GN15DaRS_IresColumn() As DataColumn
            Get
                Return dcGN15DaRS_Ires
            End Get
        End Property

        Public ReadOnly Property GN15PrecDich_IresColumn() As DataColumn
            Get
                Return dcGN15PrecDich_Ires
            End Get
        End Property

        Public ReadOnly Property GN15Erog_IresColumn() As DataColumn
            Get
                Return dcGN15Erog_Ires
            End Get
        End Property

        Public ReadOnly Property GN15DaRQ62_IresColumn() As DataColumn
            Get
                Return dcGN15DaRQ62_Ires
            End Get
        End Property

        Public ReadOnly Property GN15DaRQ62c12_IresColumn() As DataColumn
            Get
                Return dcGN15DaRQ62c12_Ires
            End Get
        End Property

        Public ReadOnly Property GN15DaRQ43c11_IresColumn() As DataColumn
            Get
                Return dcGN15DaRQ43c11_Ires
            End Get
        End Property

        Public ReadOnly Property GN15DaRQ43c12_IresColumn() As DataColumn
            Get
                Return dcGN15DaRQ43c12_Ires
            End Get
        End Property

        Public ReadOnly Property GN15VocSociale_IresColumn() As DataColumn
            Get
                Return dcGN15VocSociale_Ires
            End Get
        End Property

        Public ReadOnly Property GN22AceRes_IresColumn() As DataColumn
            Get
                Return dcGN22AceRes_Ires
            End Get
        End Property

        Public ReadOnly Property GN22StartUpRes_IresColumn() As DataColumn
            Get
                Return dcGN22StartUpRes_Ires
            End Get
        End Property

        Public ReadOnly Property GN22DiCuiNoAttr_IresColumn() As DataColumn
            Get
                Return dcGN22DiCuiNoAttr_Ires
            End Get
        End Property

        Public ReadOnly Property GN22Ace_IresColumn() As DataColumn
            Get
                Return dcGN22Ace_Ires
            End Get
        End Property

        ''' <summary>
        ''' GN22PlusDet_Ires comes before GN22StartUp_Ires here, the reverse of the base order,
        ''' where GN22StartUp comes before GN22PlusDet.
        ''' </summary>
        Public ReadOnly Property GN22PlusDet_IresColumn() As DataColumn
            Get
                Return dcGN22PlusDet_Ires
            End Get
        End Property

        Public ReadOnly Property GN22StartUp_IresColumn() As DataColumn
            Get
                Return dcGN22StartUp_Ires
            End Get
        End Property

        ''' <summary>
        ''' GN22CampioneIta_Ires has no base GN22CampioneIta column among these properties.
        ''' </summary>
        Public ReadOnly Property GN22CampioneIta_IresColumn() As DataColumn
            Get
                Return dcGN22CampioneIta_Ires
            End Get
        End Property

        ''' <summary>
        ''' The row reads this column through GN22ZES_Ires(bolNegative), which is ReadOnly, so
        ''' assigning through that overload does not compile. Writing directly with the indexer, as
        ''' row(GN22ZES_IresColumn), reaches the same value.
        ''' </summary>
        Public ReadOnly Property GN22ZES_IresColumn() As DataColumn
            Get
                Return dcGN22ZES_Ires
            End Get
        End Property

        ''' <summary>
        ''' The row reads and writes this column as a Short through GetFieldShort and SetField, with
        ''' no check on the value.
        ''' </summary>
        Public ReadOnly Property NumSez_VColumn() As DataColumn
            Get
                Return dcNumSez_V
            End Get
        End Property

        ''' <summary>
        ''' The row exposes S173c1 to S173c3 as Long values. The parameterless form reads with
        ''' bolNegative False and can be assigned. The flag overload is read-only.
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

        Public ReadOnly Property S173c3Column() As DataColumn
            Get
                Return dcS173c3
            End Get
        End Property

        ''' <summary>
        ''' The row's S113ACE setter accepts only 0 and 1. Writing through the indexer with this
        ''' column skips that check: row(S113ACEColumn) = CShort(2) stores 2 with no dialog, and the
        ''' typed getter then returns 2.
        ''' </summary>
        Public ReadOnly Property S113ACEColumn() As DataColumn
            Get
                Return dcS113ACE
            End Get
        End Property

        ''' <summary>
        ''' Unlike S113ACE, the row writes S113CalcEcc as a Short with no code check, so any Short
        ''' reaches this column.
        ''' </summary>
        Public ReadOnly Property S113CalcEccColumn() As DataColumn
            Get
                Return dcS113CalcEcc
            End Get
        End Property

        ''' <summary>
        ''' The row reads S113EcccreIRAP as a Long through GetFieldlong, either with bolNegative
        ''' False or with the caller's flag, and writes it without a flag.
        ''' </summary>
        Public ReadOnly Property S113EcccreIRAPColumn() As DataColumn
            Get
                Return dcS113EcccreIRAP
            End Get
        End Property

        Public ReadOnly Property GN17_IresDaCE26Column() As DataColumn
            Get
                Return dcGN17_IresDaCE26
            End Get
        End Property

        Public ReadOnly Property GN17_IresAltriColumn() As DataColumn
            Get
                Return dcGN17_IresAltri
            End Get
        End Property

        Public ReadOnly Property GN17_TotaleColumn() As DataColumn
            Get
                Return dcGN17_Totale
            End Get
        End Property

        ''' <summary>
        ''' The row's Interpello setter admits only 0, 1 and 2. The indexer with this column does
        ''' not go through it, so row(InterpelloColumn) = CShort(12) stores 12, a value the typed
        ''' setter would refuse with a MsgBox.
        ''' </summary>
        Public ReadOnly Property InterpelloColumn() As DataColumn
            Get
                Return dcInterpello
            End Get
        End Property

        ''' <summary>
        ''' RipEccedenza follows the usual Long pattern in the row: a read-write form that reads
        ''' with False and a read-only form that takes bolNegative.
        ''' </summary>
        Public ReadOnly Property RipEccedenzaColumn() As DataColumn
            Get
                Return dcRipEccedenza
            End Get
        End Property

        Public ReadOnly Property GN4_Ricevuta_IresColumn() As DataColumn
            Get
                Return dcGN4_Ricevuta_Ires
            End Get
        End Property

        ''' <summary>
        ''' From ReddCompl_P to EccPrecDic_P, the row has both the read-write Long property and the
        ''' read-only flag overload for each column.
        ''' </summary>
        Public ReadOnly Property ReddCompl_PColumn() As DataColumn
            Get
                Return dcReddCompl_P
            End Get
        End Property

        Public ReadOnly Property CredImp_PColumn() As DataColumn
            Get
                Return dcCredImp_P
            End Get
        End Property

        Public ReadOnly Property PerdScomp_PColumn() As DataColumn
            Get
                Return dcPerdScomp_P
            End Get
        End Property

        Public ReadOnly Property ACEStartLib_PColumn() As DataColumn
            Get
                Return dcACEStartLib_P
            End Get
        End Property

        Public ReadOnly Property ReddComplNet_PColumn() As DataColumn
            Get
                Return dcReddComplNet_P
            End Get
        End Property

        Public ReadOnly Property EccPrecDic_PColumn() As DataColumn
            Get
                Return dcEccPrecDic_P
            End Get
        End Property

        ''' <summary>
        ''' For EccCompF24_P the row has the parameterless Long property, which reads with
        ''' bolNegative False and writes without a flag.
        ''' </summary>
        Public ReadOnly Property EccCompF24_PColumn() As DataColumn
            Get
                Return dcEccCompF24_P
            End Get
        End Property

        ''' <summary>
        ''' EccUtil_P through EccImp_P complete the _P group. They are reached with the same indexer
        ''' and ColumnName pairing as the other columns.
        ''' </summary>
        Public ReadOnly Property EccUtil_PColumn() As DataColumn
            Get
                Return dcEccUtil_P
            End Get
        End Property

        Public ReadOnly Property EccCons_PColumn() As DataColumn
            Get
                Return dcEccCons_P
            End Get
        End Property

        Public ReadOnly Property OnDetr_PColumn() As DataColumn
            Get
                Return dcOnDetr_P
            End Get
        End Property

        Public ReadOnly Property CredImpNetto_PColumn() As DataColumn
            Get
                Return dcCredImpNetto_P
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

        Public ReadOnly Property CreImpCons_PColumn() As DataColumn
            Get
                Return dcCreImpCons_P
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

        ''' <summary>
        ''' Tot_S1 codes are padded to two digits, so a name built from a number needs that form:
        ''' 5.ToString("00") gives "05" and yields Tot_S1_Cod05Column, while "Tot_S1_Cod5Column"
        ''' matches no property here.
        ''' </summary>
        Public ReadOnly Property Tot_S1_Cod01Column() As DataColumn
            Get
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

        Public ReadOnly Property Tot_S1_Cod09Column() As DataColumn
            Get
                Return dcTot_S1_Cod09
            End Get
        End Property

        ''' <summary>
        ''' CodVS and CodTS sit among the numbered codes. A loop over numbers never produces them,
        ''' and an ordinal sort puts Cod09, Cod17, CodTS and CodVS in that order, which differs from
        ''' the order of declaration.
        ''' </summary>
        Public ReadOnly Property Tot_S1_CodVSColumn() As DataColumn
            Get
                Return dcTot_S1_CodVS
            End Get
        End Property

        Public ReadOnly Property Tot_S1_CodTSColumn() As DataColumn
            Get
                Return dcTot_S1_CodTS
            End Get
        End Property

        Public ReadOnly Property Tot_S1_Cod17Column() As DataColumn
            Get
                Return dcTot_S1_Cod17
            End Get
        End Property

        ''' <summary>
        ''' The row's Tot_S1_Cod20 accessors pass this column to the indexer and its ColumnName to
        ''' GetFieldlong and SetField, so the column and the name must stay the same object's.
        ''' </summary>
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

        ''' <summary>
        ''' Cod48 through Cod51 are consecutive here, then the list resumes at Cod53.
        ''' </summary>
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

        ''' <summary>
        ''' Column properties continue past Cod57 up to Cod87. For any of them, row(column) reads
        ''' the stored value directly through the returned DataColumn.
        ''' </summary>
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
        ''' Cod69 to Cod75 run consecutively. After them the list goes on with 77, 78, 80, 81 and 85
        ''' to 87.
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

        ''' <summary>
        ''' Cod87 is the last Tot_S1 column. Adding a code means adding a dc field and a matching
        ''' property with the same stem, in the same pattern.
        ''' </summary>
        Public ReadOnly Property Tot_S1_Cod87Column() As DataColumn
            Get
                Return dcTot_S1_Cod87
            End Get
        End Property

    End Class

End Class
