' Exposes, on a table class nested in a typed data set, one read-only accessor per column, each
' returning the DataColumn held in a matching dc-prefixed field with no computation, check or side
' effect. The columns fall into named blocks: Q63 to Q66 and Q80, the N1 to N17, Q43 and Q62
' groups ending in _Ires, unprefixed flags, the S_ columns, yearly A2020 to A2022 blocks with a
' Med_ block, S117 to S125, and the TR instalment columns with their _Com set. The accessors only
' read the fields, so whatever assigns the fields decides what they return. The nested table
' implements IEnumerable, so For Each can walk an instance of it.
Partial Public Class ds760_Obbligatori
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


    Partial Public Class _760_029DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase

        Implements System.Collections.IEnumerable


        ''' <summary>
        ''' Typed accessors for the columns of this table. Each one hands back the DataColumn object
        ''' stored in the matching dc-prefixed field, so there is no lookup by name and the cost is
        ''' constant. Callers that touch many rows can keep the returned column and index rows with
        ''' it instead of using a string. DataColumn is a reference type, so every caller gets the
        ''' same instance. Changing bridator DataType, AllowDBNull, DefaultValue or Expression changes
        ''' the column for the whole table, not just for the caller. A DataRow indexed with a column
        ''' object that belongs to a different table throws ArgumentException. Use these columns
        ''' only with rows of the table instance they came from. If a field was never assigned, bridator
        ''' property returns Nothing.
        ''' </summary>
        Public ReadOnly Property Q63IntAttPrecColumn() As System.Data.DataColumn
            Get
                ' Reading a cell through this column, as row(table.Q63IntAttPrecColumn), gives
                ' DBNull.Value rather than Nothing when the cell holds no value, so test with
                ' row.IsNull(column) before converting the result with CType or CDec.
                Return dcQ63IntAttPrec
            End Get
        End Property

        ''' <summary>
        ''' Q63IntPassDed, Q64IntPassDed and Q66AIntPassDed share the IntPassDed suffix but are
        ''' three separate fields and three separate columns, so pick the accessor by its prefix as
        ''' well as its suffix.
        ''' </summary>
        Public ReadOnly Property Q63IntPassDedColumn() As System.Data.DataColumn
            Get
                Return dcQ63IntPassDed
            End Get
        End Property

        ''' <summary>
        ''' With the DataSetExtensions helper, row.Field(Of T)(Q63EccIntColumn) turns DBNull into
        ''' Nothing when T is a reference or nullable type, and throws InvalidCastException when T
        ''' is a plain value type and the cell is empty.
        ''' </summary>
        Public ReadOnly Property Q63EccIntColumn() As System.Data.DataColumn
            Get
                Return dcQ63EccInt
            End Get
        End Property

        ''' <summary>
        ''' The Q64 block counts its PerPrec columns down from 5 to the unnumbered PerPrec, then
        ''' adds Periodo and IntPassDed; the digit is part of the field name only, and nothing in
        ''' this accessor ties it to an ordinal or an offset.
        ''' </summary>
        Public ReadOnly Property Q64PerPrec5Column() As System.Data.DataColumn
            Get
                Return dcQ64PerPrec5
            End Get
        End Property

        ''' <summary>
        ''' Q64PerPrec4 is a column of its own; nothing links its values to the Q64PerPrec5 or
        ''' Q64PerPrec3 columns next to it.
        ''' </summary>
        Public ReadOnly Property Q64PerPrec4Column() As System.Data.DataColumn
            Get
                Return dcQ64PerPrec4
            End Get
        End Property

        Public ReadOnly Property Q64PerPrec3Column() As System.Data.DataColumn
            Get
                Return dcQ64PerPrec3
            End Get
        End Property

        ''' <summary>
        ''' Q64PerPrec2 is the lowest numbered column of the Q64 series; the next accessor, with no
        ''' digit at all, ends the series.
        ''' </summary>
        Public ReadOnly Property Q64PerPrec2Column() As System.Data.DataColumn
            Get
                Return dcQ64PerPrec2
            End Get
        End Property

        ''' <summary>
        ''' Q64PerPrec carries no digit and is distinct from Q64PerPrec2 to Q64PerPrec5 and from
        ''' Q65PerPrec, even though the names differ by one character.
        ''' </summary>
        Public ReadOnly Property Q64PerPrecColumn() As System.Data.DataColumn
            Get
                Return dcQ64PerPrec
            End Get
        End Property

        ''' <summary>
        ''' column.Ordinal gives the position of this column in the table's Columns collection; that
        ''' number shifts when earlier columns are removed or inserted, so keep using this accessor
        ''' rather than a fixed position.
        ''' </summary>
        Public ReadOnly Property Q64PeriodoColumn() As System.Data.DataColumn
            Get
                Return dcQ64Periodo
            End Get
        End Property

        ''' <summary>
        ''' Q64IntPassDed closes the Q64 block; the next block opens with Periodo instead of ending
        ''' with it.
        ''' </summary>
        Public ReadOnly Property Q64IntPassDedColumn() As System.Data.DataColumn
            Get
                Return dcQ64IntPassDed
            End Get
        End Property

        ''' <summary>
        ''' The Q65 block lists Periodo first, then PerPrec4 down to PerPrec, with no PerPrec5, so a
        ''' mapping written for the Q64 names does not carry over one to one to Q65.
        ''' </summary>
        Public ReadOnly Property Q65PeriodoColumn() As System.Data.DataColumn
            Get
                Return dcQ65Periodo
            End Get
        End Property

        Public ReadOnly Property Q65PerPrec4Column() As System.Data.DataColumn
            Get
                Return dcQ65PerPrec4
            End Get
        End Property

        Public ReadOnly Property Q65PerPrec3Column() As System.Data.DataColumn
            Get
                Return dcQ65PerPrec3
            End Get
        End Property

        ''' <summary>
        ''' Q65PerPrec2 and Q64PerPrec2 differ only in the group number; reading one in place of the
        ''' other compiles without complaint and returns a different column.
        ''' </summary>
        Public ReadOnly Property Q65PerPrec2Column() As System.Data.DataColumn
            Get
                Return dcQ65PerPrec2
            End Get
        End Property

        Public ReadOnly Property Q65PerPrecColumn() As System.Data.DataColumn
            Get
                Return dcQ65PerPrec
            End Get
        End Property

        ''' <summary>
        ''' Q66IntPass, Q66IntAtt and Q66AROLResiduo use the Q66 prefix, while the three accessors
        ''' after them use Q66A; Q66IntPass and Q66AIntPass are two fields despite the
        ''' near-identical names.
        ''' </summary>
        Public ReadOnly Property Q66IntPassColumn() As System.Data.DataColumn
            Get
                Return dcQ66IntPass
            End Get
        End Property

        Public ReadOnly Property Q66IntAttColumn() As System.Data.DataColumn
            Get
                Return dcQ66IntAtt
            End Get
        End Property

        Public ReadOnly Property Q66AROLResiduoColumn() As System.Data.DataColumn
            Get
                Return dcQ66AROLResiduo
            End Get
        End Property

        ''' <summary>
        ''' Q66AIntPass opens the Q66A group of three, which goes on with IntPassDed and Eccedenza.
        ''' </summary>
        Public ReadOnly Property Q66AIntPassColumn() As System.Data.DataColumn
            Get
                Return dcQ66AIntPass
            End Get
        End Property

        Public ReadOnly Property Q66AIntPassDedColumn() As System.Data.DataColumn
            Get
                Return dcQ66AIntPassDed
            End Get
        End Property

        Public ReadOnly Property Q66AEccedenzaColumn() As System.Data.DataColumn
            Get
                Return dcQ66AEccedenza
            End Get
        End Property

        ''' <summary>
        ''' Q80MaggCor and Q80Imp form a two-column block; row(column, DataRowVersion.Original)
        ''' reads the value last accepted, and throws VersionNotFoundException on a row that was
        ''' added and never accepted.
        ''' </summary>
        Public ReadOnly Property Q80MaggCorColumn() As System.Data.DataColumn
            Get
                Return dcQ80MaggCor
            End Get
        End Property

        Public ReadOnly Property Q80ImpColumn() As System.Data.DataColumn
            Get
                Return dcQ80Imp
            End Get
        End Property


        ''' <summary>
        ''' Calc_Ires is a single column on bridator own, placed between the Q80 pair and the N groups.
        ''' </summary>
        Public ReadOnly Property Calc_IresColumn() As System.Data.DataColumn
            Get
                ' The accessor has no Set, so assigning to Calc_IresColumn is a compile error; the
                ' field behind it is reachable only from inside the class.
                Return dcCalc_Ires
            End Get
        End Property

        ''' <summary>
        ''' N1 lists seven source parts from DaRF66 to DaRH8c1, then a Man and a plain column for
        ''' DivSucc and for Legge112, then Lib, and ends with bare N1_Ires; N2, N3 and N4 also end
        ''' with their bare _Ires column.
        ''' </summary>
        Public ReadOnly Property N1DaRF66_IresColumn() As System.Data.DataColumn
            Get
                Return dcN1DaRF66_Ires
            End Get
        End Property

        Public ReadOnly Property N1DaRF_IresColumn() As System.Data.DataColumn
            Get
                Return dcN1DaRF_Ires
            End Get
        End Property

        Public ReadOnly Property N1DaRF73_IresColumn() As System.Data.DataColumn
            Get
                Return dcN1DaRF73_Ires
            End Get
        End Property

        Public ReadOnly Property N1DaRJ_IresColumn() As System.Data.DataColumn
            Get
                Return dcN1DaRJ_Ires
            End Get
        End Property

        ''' <summary>
        ''' DaRH7c2 comes before DaRH7c1 in this block, so the accessor order does not follow the c
        ''' number.
        ''' </summary>
        Public ReadOnly Property N1DaRH7c2_IresColumn() As System.Data.DataColumn
            Get
                Return dcN1DaRH7c2_Ires
            End Get
        End Property

        Public ReadOnly Property N1DaRH7c1_IresColumn() As System.Data.DataColumn
            Get
                Return dcN1DaRH7c1_Ires
            End Get
        End Property

        Public ReadOnly Property N1DaRH8c1_IresColumn() As System.Data.DataColumn
            Get
                Return dcN1DaRH8c1_Ires
            End Get
        End Property

        ''' <summary>
        ''' N1DivSuccMan_Ires and N1Legge112Man_Ires each sit right before the matching column
        ''' without Man; every such pair is two fields, two columns and two cells in a row.
        ''' </summary>
        Public ReadOnly Property N1DivSuccMan_IresColumn() As System.Data.DataColumn
            Get
                Return dcN1DivSuccMan_Ires
            End Get
        End Property

        Public ReadOnly Property N1DivSucc_IresColumn() As System.Data.DataColumn
            Get
                Return dcN1DivSucc_Ires
            End Get
        End Property

        Public ReadOnly Property N1Legge112Man_IresColumn() As System.Data.DataColumn
            Get
                Return dcN1Legge112Man_Ires
            End Get
        End Property

        Public ReadOnly Property N1Legge112_IresColumn() As System.Data.DataColumn
            Get
                Return dcN1Legge112_Ires
            End Get
        End Property

        Public ReadOnly Property N1Lib_IresColumn() As System.Data.DataColumn
            Get
                Return dcN1Lib_Ires
            End Get
        End Property

        ''' <summary>
        ''' Writing through row(N1_IresColumn) = value raises the table's ColumnChanging and
        ''' ColumnChanged events; a handler can compare e.Column with the object returned here using
        ''' Is, rather than comparing column names as text.
        ''' </summary>
        Public ReadOnly Property N1_IresColumn() As System.Data.DataColumn
            Get
                Return dcN1_Ires
            End Get
        End Property

        ''' <summary>
        ''' N2 has four columns, DaRF66, DaRF, DaRJ and N2_Ires; it has no DaRF73 or DaRH parts, so
        ''' code that loops over the N1 part names cannot reuse them for N2.
        ''' </summary>
        Public ReadOnly Property N2DaRF66_IresColumn() As System.Data.DataColumn
            Get
                Return dcN2DaRF66_Ires
            End Get
        End Property

        Public ReadOnly Property N2DaRF_IresColumn() As System.Data.DataColumn
            Get
                Return dcN2DaRF_Ires
            End Get
        End Property

        Public ReadOnly Property N2DaRJ_IresColumn() As System.Data.DataColumn
            Get
                Return dcN2DaRJ_Ires
            End Get
        End Property

        Public ReadOnly Property N2_IresColumn() As System.Data.DataColumn
            Get
                Return dcN2_Ires
            End Get
        End Property

        ''' <summary>
        ''' N3 has Limit and ImpEst parts before N3_Ires; Q62ImpEst_Ires, further down, is a
        ''' separate column with the same suffix.
        ''' </summary>
        Public ReadOnly Property N3Limit_IresColumn() As System.Data.DataColumn
            Get
                Return dcN3Limit_Ires
            End Get
        End Property

        Public ReadOnly Property N3ImpEst_IresColumn() As System.Data.DataColumn
            Get
                Return dcN3ImpEst_Ires
            End Get
        End Property

        Public ReadOnly Property N3_IresColumn() As System.Data.DataColumn
            Get
                Return dcN3_Ires
            End Get
        End Property

        ''' <summary>
        ''' N4 lists DaRF60, DaRF72, Con, DiCui, PerdPiena and Ricevuta before N4_Ires;
        ''' N4PerdPiena_Ires and Q62PerdPiena_Ires are distinct columns, and so are N4DiCui_Ires and
        ''' N7DiCui_Ires.
        ''' </summary>
        Public ReadOnly Property N4DaRF60_IresColumn() As System.Data.DataColumn
            Get
                Return dcN4DaRF60_Ires
            End Get
        End Property

        Public ReadOnly Property N4DaRF72_IresColumn() As System.Data.DataColumn
            Get
                Return dcN4DaRF72_Ires
            End Get
        End Property

        Public ReadOnly Property N4Con_IresColumn() As System.Data.DataColumn
            Get
                Return dcN4Con_Ires
            End Get
        End Property

        Public ReadOnly Property N4DiCui_IresColumn() As System.Data.DataColumn
            Get
                Return dcN4DiCui_Ires
            End Get
        End Property

        Public ReadOnly Property N4PerdPiena_IresColumn() As System.Data.DataColumn
            Get
                Return dcN4PerdPiena_Ires
            End Get
        End Property

        Public ReadOnly Property N4Ricevuta_IresColumn() As System.Data.DataColumn
            Get
                Return dcN4Ricevuta_Ires
            End Get
        End Property

        Public ReadOnly Property N4_IresColumn() As System.Data.DataColumn
            Get
                Return dcN4_Ires
            End Get
        End Property

        ''' <summary>
        ''' The three N5 source columns put an underscore after N5 and use a lower-case da, as in
        ''' N5_daRH_Ires, unlike N1 with DaRF; N5_RH_Ires, further down, is a different column from
        ''' N5_daRH_Ires.
        ''' </summary>
        Public ReadOnly Property N5_daRH_IresColumn() As System.Data.DataColumn
            Get
                Return dcN5_daRH_Ires
            End Get
        End Property

        Public ReadOnly Property N5_daRA_IresColumn() As System.Data.DataColumn
            Get
                Return dcN5_daRA_Ires
            End Get
        End Property

        Public ReadOnly Property N5_daRB_IresColumn() As System.Data.DataColumn
            Get
                Return dcN5_daRB_Ires
            End Get
        End Property

        ''' <summary>
        ''' N5PerdNoComp_Ires and N5PerdEsenti_Ires come between the source columns and N5_Ires, and
        ''' are columns of their own.
        ''' </summary>
        Public ReadOnly Property N5PerdNoComp_IresColumn() As System.Data.DataColumn
            Get
                Return dcN5PerdNoComp_Ires
            End Get
        End Property

        Public ReadOnly Property N5PerdEsenti_IresColumn() As System.Data.DataColumn
            Get
                Return dcN5PerdEsenti_Ires
            End Get
        End Property

        ''' <summary>
        ''' N5_Ires is followed by four more N5 columns, ReddNetto, _RH, AltriRedd and RimbOneri, so
        ''' unlike N1 to N4 the bare group column does not end its block.
        ''' </summary>
        Public ReadOnly Property N5_IresColumn() As System.Data.DataColumn
            Get
                Return dcN5_Ires
            End Get
        End Property

        Public ReadOnly Property N5ReddNetto_IresColumn() As System.Data.DataColumn
            Get
                Return dcN5ReddNetto_Ires
            End Get
        End Property

        Public ReadOnly Property N5_RH_IresColumn() As System.Data.DataColumn
            Get
                Return dcN5_RH_Ires
            End Get
        End Property

        Public ReadOnly Property N5AltriRedd_IresColumn() As System.Data.DataColumn
            Get
                Return dcN5AltriRedd_Ires
            End Get
        End Property

        ''' <summary>
        ''' N5RimbOneri_Ires and N11RimbOneri_Ires carry the same suffix in two groups and are
        ''' separate fields.
        ''' </summary>
        Public ReadOnly Property N5RimbOneri_IresColumn() As System.Data.DataColumn
            Get
                Return dcN5RimbOneri_Ires
            End Get
        End Property

        ''' <summary>
        ''' The N6 group lists bridator parts first, from DaRH14 through TerzoSettore, then ends with
        ''' N6_Ires. N6ACE, N6StartUp and N6TerzoSettore have counterparts in Q62, but the Q62
        ''' columns are separate.
        ''' </summary>
        Public ReadOnly Property N6DaRH14_IresColumn() As System.Data.DataColumn
            Get
                ' DataTable.Select and a DataView RowFilter take expressions as text, not
                ' DataColumn objects, so build such an expression from column.ColumnName rather
                ' than retyping the column name by hand.
                Return dcN6DaRH14_Ires
            End Get
        End Property

        Public ReadOnly Property N6DaRF58_IresColumn() As System.Data.DataColumn
            Get
                Return dcN6DaRF58_Ires
            End Get
        End Property

        Public ReadOnly Property N6DaRF63_IresColumn() As System.Data.DataColumn
            Get
                Return dcN6DaRF63_Ires
            End Get
        End Property

        Public ReadOnly Property N6Ese_IresColumn() As System.Data.DataColumn
            Get
                Return dcN6Ese_Ires
            End Get
        End Property

        Public ReadOnly Property N6Redd_IresColumn() As System.Data.DataColumn
            Get
                Return dcN6Redd_Ires
            End Get
        End Property

        ''' <summary>
        ''' N6ACE_Ires and Q62ACE_Ires differ only in group prefix; the existing note on the N6
        ''' block covers the other pairs, and the same holds here for reading and writing rows.
        ''' </summary>
        Public ReadOnly Property N6ACE_IresColumn() As System.Data.DataColumn
            Get
                Return dcN6ACE_Ires
            End Get
        End Property

        Public ReadOnly Property N6StartUp_IresColumn() As System.Data.DataColumn
            Get
                Return dcN6StartUp_Ires
            End Get
        End Property

        Public ReadOnly Property N6Liberalita_IresColumn() As System.Data.DataColumn
            Get
                Return dcN6Liberalita_Ires
            End Get
        End Property

        Public ReadOnly Property N6ReddCompl_IresColumn() As System.Data.DataColumn
            Get
                Return dcN6ReddCompl_Ires
            End Get
        End Property

        ''' <summary>
        ''' N6CredImp_Ires, Q43CredImp_Ires and Q62CredImpRit_Ires are three separate columns with
        ''' related names.
        ''' </summary>
        Public ReadOnly Property N6CredImp_IresColumn() As System.Data.DataColumn
            Get
                Return dcN6CredImp_Ires
            End Get
        End Property

        Public ReadOnly Property N6OneriDed_IresColumn() As System.Data.DataColumn
            Get
                Return dcN6OneriDed_Ires
            End Get
        End Property

        Public ReadOnly Property N6TerzoSettore_IresColumn() As System.Data.DataColumn
            Get
                Return dcN6TerzoSettore_Ires
            End Get
        End Property

        Public ReadOnly Property N6_IresColumn() As System.Data.DataColumn
            Get
                Return dcN6_Ires
            End Get
        End Property

        ''' <summary>
        ''' N7 runs Tass, DiCui_IresFlag, DiCui_Ires, Ali and ends with N7_Ires; here Flag comes
        ''' after _Ires, while in Q43Flagc1_Ires it comes before, so neither name can be built from
        ''' the other by one text rule.
        ''' </summary>
        Public ReadOnly Property N7Tass_IresColumn() As System.Data.DataColumn
            Get
                Return dcN7Tass_Ires
            End Get
        End Property

        Public ReadOnly Property N7DiCui_IresFlagColumn() As System.Data.DataColumn
            Get
                Return dcN7DiCui_IresFlag
            End Get
        End Property

        ''' <summary>
        ''' N7DiCui_IresColumn and N7DiCui_IresFlagColumn return two different columns; the Flag one
        ''' is not a setting on this one.
        ''' </summary>
        Public ReadOnly Property N7DiCui_IresColumn() As System.Data.DataColumn
            Get
                Return dcN7DiCui_Ires
            End Get
        End Property

        Public ReadOnly Property N7Ali_IresColumn() As System.Data.DataColumn
            Get
                Return dcN7Ali_Ires
            End Get
        End Property

        Public ReadOnly Property N7_IresColumn() As System.Data.DataColumn
            Get
                Return dcN7_Ires
            End Get
        End Property

        ''' <summary>
        ''' N8ADiCui_Ires and N8A_Ires make up the whole N8A block; no N8 column without the A
        ''' appears, and N9 is a single column.
        ''' </summary>
        Public ReadOnly Property N8ADiCui_IresColumn() As System.Data.DataColumn
            Get
                Return dcN8ADiCui_Ires
            End Get
        End Property

        Public ReadOnly Property N8A_IresColumn() As System.Data.DataColumn
            Get
                Return dcN8A_Ires
            End Get
        End Property

        Public ReadOnly Property N9_IresColumn() As System.Data.DataColumn
            Get
                Return dcN9_Ires
            End Get
        End Property

        ''' <summary>
        ''' Visual Basic compares identifiers without regard to case, so a new field such as
        ''' dcN10StartUp_Ires would clash with dcN10Startup_Ires; the mixed casing across this
        ''' class, StartUp and Startup, compiles only while no two names differ by case alone.
        ''' </summary>
        Public ReadOnly Property N10Startup_IresColumn() As System.Data.DataColumn
            Get
                Return dcN10Startup_Ires
            End Get
        End Property

        Public ReadOnly Property N10ErogLib_IresColumn() As System.Data.DataColumn
            Get
                Return dcN10ErogLib_Ires
            End Get
        End Property

        ''' <summary>
        ''' N10DetrArt151_Ires keeps its digits as part of the name; they are not an index into any
        ''' other column.
        ''' </summary>
        Public ReadOnly Property N10DetrArt151_IresColumn() As System.Data.DataColumn
            Get
                Return dcN10DetrArt151_Ires
            End Get
        End Property

        Public ReadOnly Property N10VeicElettr_IresColumn() As System.Data.DataColumn
            Get
                Return dcN10VeicElettr_Ires
            End Get
        End Property

        Public ReadOnly Property N10OspGalliera_IresColumn() As System.Data.DataColumn
            Get
                Return dcN10OspGalliera_Ires
            End Get
        End Property

        Public ReadOnly Property N10_IresColumn() As System.Data.DataColumn
            Get
                Return dcN10_Ires
            End Get
        End Property

        ''' <summary>
        ''' N11DaTR_Ires shares the TR letters with the TR_ instalment columns near the end, but it
        ''' belongs to N11 and is a field of its own.
        ''' </summary>
        Public ReadOnly Property N11DaTR_IresColumn() As System.Data.DataColumn
            Get
                Return dcN11DaTR_Ires
            End Get
        End Property

        Public ReadOnly Property N11RimbOneri_IresColumn() As System.Data.DataColumn
            Get
                Return dcN11RimbOneri_Ires
            End Get
        End Property

        Public ReadOnly Property N11_IresColumn() As System.Data.DataColumn
            Get
                Return dcN11_Ires
            End Get
        End Property

        ''' <summary>
        ''' N12_Ires is a one-column group between N11 and N13.
        ''' </summary>
        Public ReadOnly Property N12_IresColumn() As System.Data.DataColumn
            Get
                Return dcN12_Ires
            End Get
        End Property

        ''' <summary>
        ''' In N13 the _Ires part comes before the DaCE26 and Altri suffixes, the reverse of most N
        ''' columns; accessor names follow field names exactly, so look up both orders when
        ''' searching for a column.
        ''' </summary>
        Public ReadOnly Property N13_IresDaCE26Column() As System.Data.DataColumn
            Get
                Return dcN13_IresDaCE26
            End Get
        End Property

        Public ReadOnly Property N13_IresAltriColumn() As System.Data.DataColumn
            Get
                Return dcN13_IresAltri
            End Get
        End Property

        Public ReadOnly Property N13_IresColumn() As System.Data.DataColumn
            Get
                Return dcN13_Ires
            End Get
        End Property

        ''' <summary>
        ''' N14 has nine parts, from DiCuiAbr to AltriCred, before N14_Ires; N14AlloggiSoc_Ires,
        ''' Q43AlloggiSoc_Ires and Q62AlloggiSoc_Ires are three distinct columns.
        ''' </summary>
        Public ReadOnly Property N14DiCuiAbr_IresColumn() As System.Data.DataColumn
            Get
                Return dcN14DiCuiAbr_Ires
            End Get
        End Property

        Public ReadOnly Property N14ArtBonus_IresColumn() As System.Data.DataColumn
            Get
                Return dcN14ArtBonus_Ires
            End Get
        End Property

        Public ReadOnly Property N14SchoolBonus_IresColumn() As System.Data.DataColumn
            Get
                Return dcN14SchoolBonus_Ires
            End Get
        End Property

        Public ReadOnly Property N14SportBonus_IresColumn() As System.Data.DataColumn
            Get
                Return dcN14SportBonus_Ires
            End Get
        End Property

        Public ReadOnly Property N14BonificaAmb_IresColumn() As System.Data.DataColumn
            Get
                Return dcN14BonificaAmb_Ires
            End Get
        End Property

        Public ReadOnly Property N14AlloggiSoc_IresColumn() As System.Data.DataColumn
            Get
                Return dcN14AlloggiSoc_Ires
            End Get
        End Property

        Public ReadOnly Property N14Fondazioni_IresColumn() As System.Data.DataColumn
            Get
                Return dcN14Fondazioni_Ires
            End Get
        End Property

        Public ReadOnly Property N14SocialBonus_IresColumn() As System.Data.DataColumn
            Get
                Return dcN14SocialBonus_Ires
            End Get
        End Property

        Public ReadOnly Property N14AltriCred_IresColumn() As System.Data.DataColumn
            Get
                Return dcN14AltriCred_Ires
            End Get
        End Property

        Public ReadOnly Property N14_IresColumn() As System.Data.DataColumn
            Get
                Return dcN14_Ires
            End Get
        End Property

        ''' <summary>
        ''' N15 has one part, RitNonUt, before N15_Ires; N16 and N17 are single columns.
        ''' </summary>
        Public ReadOnly Property N15RitNonUt_IresColumn() As System.Data.DataColumn
            Get
                Return dcN15RitNonUt_Ires
            End Get
        End Property

        Public ReadOnly Property N15_IresColumn() As System.Data.DataColumn
            Get
                Return dcN15_Ires
            End Get
        End Property

        Public ReadOnly Property N16_IresColumn() As System.Data.DataColumn
            Get
                Return dcN16_Ires
            End Get
        End Property

        Public ReadOnly Property N17_IresColumn() As System.Data.DataColumn
            Get
                Return dcN17_Ires
            End Get
        End Property

        ''' <summary>
        ''' The Q43 block mixes numbered columns c1 to c15 with named ones placed between them:
        ''' Flagc1 before c1, Rip between c3 and c4, AltreDetr between c12 and c13, AlloggiSoc and
        ''' AltriCre between c14 and c15, and ImpAcc last.
        ''' </summary>
        Public ReadOnly Property Q43Reddito_IresColumn() As System.Data.DataColumn
            Get
                Return dcQ43Reddito_Ires
            End Get
        End Property

        Public ReadOnly Property Q43Perdita_IresColumn() As System.Data.DataColumn
            Get
                Return dcQ43Perdita_Ires
            End Get
        End Property

        Public ReadOnly Property Q43CredImp_IresColumn() As System.Data.DataColumn
            Get
                Return dcQ43CredImp_Ires
            End Get
        End Property

        Public ReadOnly Property Q43Flagc1_IresColumn() As System.Data.DataColumn
            Get
                Return dcQ43Flagc1_Ires
            End Get
        End Property

        ''' <summary>
        ''' Q43c1_Ires and Q43Flagc1_Ires are two fields; the accessor returns the column object
        ''' only and links nothing between them.
        ''' </summary>
        Public ReadOnly Property Q43c1_IresColumn() As System.Data.DataColumn
            Get
                Return dcQ43c1_Ires
            End Get
        End Property

        Public ReadOnly Property Q43c2_IresColumn() As System.Data.DataColumn
            Get
                Return dcQ43c2_Ires
            End Get
        End Property

        Public ReadOnly Property Q43c3_IresColumn() As System.Data.DataColumn
            Get
                Return dcQ43c3_Ires
            End Get
        End Property

        ''' <summary>
        ''' Q43Rip_Ires, Q62Rip_Ires and Rip_Bil are three separate columns despite the shared Rip
        ''' part.
        ''' </summary>
        Public ReadOnly Property Q43Rip_IresColumn() As System.Data.DataColumn
            Get
                Return dcQ43Rip_Ires
            End Get
        End Property

        Public ReadOnly Property Q43c4_IresColumn() As System.Data.DataColumn
            Get
                Return dcQ43c4_Ires
            End Get
        End Property

        Public ReadOnly Property Q43c5_IresColumn() As System.Data.DataColumn
            Get
                Return dcQ43c5_Ires
            End Get
        End Property

        Public ReadOnly Property Q43c6_IresColumn() As System.Data.DataColumn
            Get
                Return dcQ43c6_Ires
            End Get
        End Property

        Public ReadOnly Property Q43c7_IresColumn() As System.Data.DataColumn
            Get
                Return dcQ43c7_Ires
            End Get
        End Property

        Public ReadOnly Property Q43c8_IresColumn() As System.Data.DataColumn
            Get
                Return dcQ43c8_Ires
            End Get
        End Property

        Public ReadOnly Property Q43c9_IresColumn() As System.Data.DataColumn
            Get
                Return dcQ43c9_Ires
            End Get
        End Property

        Public ReadOnly Property Q43c10_IresColumn() As System.Data.DataColumn
            Get
                Return dcQ43c10_Ires
            End Get
        End Property

        Public ReadOnly Property Q43c11_IresColumn() As System.Data.DataColumn
            Get
                Return dcQ43c11_Ires
            End Get
        End Property

        Public ReadOnly Property Q43c12_IresColumn() As System.Data.DataColumn
            Get
                Return dcQ43c12_Ires
            End Get
        End Property

        ''' <summary>
        ''' Q43AltreDetr_Ires is spelt differently from Q62AltrDet_Ires; the two are separate
        ''' columns, so a search on one spelling misses the other.
        ''' </summary>
        Public ReadOnly Property Q43AltreDetr_IresColumn() As System.Data.DataColumn
            Get
                Return dcQ43AltreDetr_Ires
            End Get
        End Property

        Public ReadOnly Property Q43c13_IresColumn() As System.Data.DataColumn
            Get
                Return dcQ43c13_Ires
            End Get
        End Property

        Public ReadOnly Property Q43c14_IresColumn() As System.Data.DataColumn
            Get
                Return dcQ43c14_Ires
            End Get
        End Property

        Public ReadOnly Property Q43AlloggiSoc_IresColumn() As System.Data.DataColumn
            Get
                Return dcQ43AlloggiSoc_Ires
            End Get
        End Property

        Public ReadOnly Property Q43AltriCre_IresColumn() As System.Data.DataColumn
            Get
                Return dcQ43AltriCre_Ires
            End Get
        End Property

        Public ReadOnly Property Q43c15_IresColumn() As System.Data.DataColumn
            Get
                Return dcQ43c15_Ires
            End Get
        End Property

        ''' <summary>
        ''' Q43ImpAcc_Ires closes the Q43 block; Q62ImpAcc_Ires is a separate column with the same
        ''' suffix.
        ''' </summary>
        Public ReadOnly Property Q43ImpAcc_IresColumn() As System.Data.DataColumn
            Get
                Return dcQ43ImpAcc_Ires
            End Get
        End Property


        ''' <summary>
        ''' The Q62 group shares suffixes such as ImpEst, PerdPiena, StartUp, ACE, TerzoSettore,
        ''' AlloggiSoc, AltriCre and ImpAcc with the N and Q43 groups. Each one is still bridator own
        ''' column, so a change made to one does not carry over to the others.
        ''' </summary>
        Public ReadOnly Property Q62Redd_IresColumn() As System.Data.DataColumn
            Get
                ' Q62StartUp_Ires and Q62Startup2_Ires differ in casing as well as the trailing
                ' digit; both are separate fields, and N10Startup_Ires and N6StartUp_Ires are two
                ' more.
                Return dcQ62Redd_Ires
            End Get
        End Property

        Public ReadOnly Property Q62ImpEst_IresColumn() As System.Data.DataColumn
            Get
                Return dcQ62ImpEst_Ires
            End Get
        End Property

        Public ReadOnly Property Q62Totale_IresColumn() As System.Data.DataColumn
            Get
                Return dcQ62Totale_Ires
            End Get
        End Property

        Public ReadOnly Property Q62Fondi_IresColumn() As System.Data.DataColumn
            Get
                Return dcQ62Fondi_Ires
            End Get
        End Property

        Public ReadOnly Property Q62Rip_IresColumn() As System.Data.DataColumn
            Get
                Return dcQ62Rip_Ires
            End Get
        End Property

        Public ReadOnly Property Q62PerdLim_IresColumn() As System.Data.DataColumn
            Get
                Return dcQ62PerdLim_Ires
            End Get
        End Property

        Public ReadOnly Property Q62PerdPiena_IresColumn() As System.Data.DataColumn
            Get
                Return dcQ62PerdPiena_Ires
            End Get
        End Property

        Public ReadOnly Property Q62StartUp_IresColumn() As System.Data.DataColumn
            Get
                Return dcQ62StartUp_Ires
            End Get
        End Property

        Public ReadOnly Property Q62ACE_IresColumn() As System.Data.DataColumn
            Get
                Return dcQ62ACE_Ires
            End Get
        End Property

        Public ReadOnly Property Q62TerzoSettore_IresColumn() As System.Data.DataColumn
            Get
                Return dcQ62TerzoSettore_Ires
            End Get
        End Property

        ''' <summary>
        ''' Q62Imponibile_Ires and Q62Imposta_Ires sit between TerzoSettore and Startup2; neither
        ''' accessor computes anything, they return stored columns like the rest.
        ''' </summary>
        Public ReadOnly Property Q62Imponibile_IresColumn() As System.Data.DataColumn
            Get
                Return dcQ62Imponibile_Ires
            End Get
        End Property

        Public ReadOnly Property Q62Imposta_IresColumn() As System.Data.DataColumn
            Get
                Return dcQ62Imposta_Ires
            End Get
        End Property

        Public ReadOnly Property Q62Startup2_IresColumn() As System.Data.DataColumn
            Get
                Return dcQ62Startup2_Ires
            End Get
        End Property

        Public ReadOnly Property Q62ErogLib_IresColumn() As System.Data.DataColumn
            Get
                Return dcQ62ErogLib_Ires
            End Get
        End Property

        Public ReadOnly Property Q62AltrDet_IresColumn() As System.Data.DataColumn
            Get
                Return dcQ62AltrDet_Ires
            End Get
        End Property

        Public ReadOnly Property Q62Detraz_IresColumn() As System.Data.DataColumn
            Get
                Return dcQ62Detraz_Ires
            End Get
        End Property

        ''' <summary>
        ''' Q62ImpNetta_Ires is its own stored column; no shown code derives it from Q62Imposta_Ires
        ''' or Q62Detraz_Ires.
        ''' </summary>
        Public ReadOnly Property Q62ImpNetta_IresColumn() As System.Data.DataColumn
            Get
                Return dcQ62ImpNetta_Ires
            End Get
        End Property

        Public ReadOnly Property Q62CredImpRit_IresColumn() As System.Data.DataColumn
            Get
                Return dcQ62CredImpRit_Ires
            End Get
        End Property

        Public ReadOnly Property Q62AlloggiSoc_IresColumn() As System.Data.DataColumn
            Get
                Return dcQ62AlloggiSoc_Ires
            End Get
        End Property

        Public ReadOnly Property Q62AltriCre_IresColumn() As System.Data.DataColumn
            Get
                Return dcQ62AltriCre_Ires
            End Get
        End Property

        Public ReadOnly Property Q62ImpAcc_IresColumn() As System.Data.DataColumn
            Get
                Return dcQ62ImpAcc_Ires
            End Get
        End Property

        ''' <summary>
        ''' Q62ReddRF_Ires ends the Q62 block, after ImpAcc, even though the block starts with the
        ''' related Redd column.
        ''' </summary>
        Public ReadOnly Property Q62ReddRF_IresColumn() As System.Data.DataColumn
            Get
                Return dcQ62ReddRF_Ires
            End Get
        End Property

        ''' <summary>
        ''' ForzaDati, Provenienza and ForzaQuadroSocNoOp carry no group prefix and sit between the
        ''' Q62 block and the S_ columns.
        ''' </summary>
        Public ReadOnly Property ForzaDatiColumn() As System.Data.DataColumn
            Get
                Return dcForzaDati
            End Get
        End Property

        Public ReadOnly Property ProvenienzaColumn() As System.Data.DataColumn
            Get
                Return dcProvenienza
            End Get
        End Property

        ''' <summary>
        ''' ForzaQuadroSocNoOp and S_SocNonOp are separate fields with related names.
        ''' </summary>
        Public ReadOnly Property ForzaQuadroSocNoOpColumn() As System.Data.DataColumn
            Get
                Return dcForzaQuadroSocNoOp
            End Get
        End Property

        ''' <summary>
        ''' The S_ columns put an underscore after S, while S117 to S125 further on do not; the two
        ''' sets are not one series.
        ''' </summary>
        Public ReadOnly Property S_StartUpColumn() As System.Data.DataColumn
            Get
                Return dcS_StartUp
            End Get
        End Property

        Public ReadOnly Property S_ImpegnoColumn() As System.Data.DataColumn
            Get
                Return dcS_Impegno
            End Get
        End Property

        Public ReadOnly Property S_SogNoObbColumn() As System.Data.DataColumn
            Get
                Return dcS_SogNoObb
            End Get
        End Property

        Public ReadOnly Property S_CausaEsclColumn() As System.Data.DataColumn
            Get
                Return dcS_CausaEscl
            End Get
        End Property

        Public ReadOnly Property S_CausaDisapColumn() As System.Data.DataColumn
            Get
                Return dcS_CausaDisap
            End Get
        End Property

        Public ReadOnly Property S_SocNonOpColumn() As System.Data.DataColumn
            Get
                Return dcS_SocNonOp
            End Get
        End Property

        Public ReadOnly Property S_IrapColumn() As System.Data.DataColumn
            Get
                Return dcS_Irap
            End Get
        End Property

        Public ReadOnly Property S_IVAColumn() As System.Data.DataColumn
            Get
                Return dcS_IVA
            End Get
        End Property

        Public ReadOnly Property S_CasiParColumn() As System.Data.DataColumn
            Get
                Return dcS_CasiPar
            End Get
        End Property

        ''' <summary>
        ''' A2020, A2021 and A2022 use the same ten suffixes in the same order, GG, Beni, ImmA10,
        ''' ImmAb, Imm, Altre, Ricavi, IncRim, Prov and Comuni, so a column in one year maps by
        ''' suffix to the next, for example A2021_Ricavi to A2022_Ricavi.
        ''' </summary>
        Public ReadOnly Property A2020_GGColumn() As System.Data.DataColumn
            Get
                Return dcA2020_GG
            End Get
        End Property

        Public ReadOnly Property A2020_BeniColumn() As System.Data.DataColumn
            Get
                Return dcA2020_Beni
            End Get
        End Property

        Public ReadOnly Property A2020_ImmA10Column() As System.Data.DataColumn
            Get
                Return dcA2020_ImmA10
            End Get
        End Property

        ''' <summary>
        ''' ImmA10, ImmAb and Imm are three columns in every yearly block; the shorter name is not a
        ''' total of the longer ones in any shown code.
        ''' </summary>
        Public ReadOnly Property A2020_ImmAbColumn() As System.Data.DataColumn
            Get
                Return dcA2020_ImmAb
            End Get
        End Property

        Public ReadOnly Property A2020_ImmColumn() As System.Data.DataColumn
            Get
                Return dcA2020_Imm
            End Get
        End Property

        Public ReadOnly Property A2020_AltreColumn() As System.Data.DataColumn
            Get
                Return dcA2020_Altre
            End Get
        End Property

        Public ReadOnly Property A2020_RicaviColumn() As System.Data.DataColumn
            Get
                Return dcA2020_Ricavi
            End Get
        End Property

        Public ReadOnly Property A2020_IncRimColumn() As System.Data.DataColumn
            Get
                Return dcA2020_IncRim
            End Get
        End Property

        Public ReadOnly Property A2020_ProvColumn() As System.Data.DataColumn
            Get
                Return dcA2020_Prov
            End Get
        End Property

        Public ReadOnly Property A2020_ComuniColumn() As System.Data.DataColumn
            Get
                Return dcA2020_Comuni
            End Get
        End Property

        ''' <summary>
        ''' The A2021 block repeats the A2020 suffixes; only the year part of the name changes.
        ''' </summary>
        Public ReadOnly Property A2021_GGColumn() As System.Data.DataColumn
            Get
                Return dcA2021_GG
            End Get
        End Property

        Public ReadOnly Property A2021_BeniColumn() As System.Data.DataColumn
            Get
                Return dcA2021_Beni
            End Get
        End Property

        Public ReadOnly Property A2021_ImmA10Column() As System.Data.DataColumn
            Get
                Return dcA2021_ImmA10
            End Get
        End Property

        Public ReadOnly Property A2021_ImmAbColumn() As System.Data.DataColumn
            Get
                Return dcA2021_ImmAb
            End Get
        End Property

        Public ReadOnly Property A2021_ImmColumn() As System.Data.DataColumn
            Get
                Return dcA2021_Imm
            End Get
        End Property

        Public ReadOnly Property A2021_AltreColumn() As System.Data.DataColumn
            Get
                Return dcA2021_Altre
            End Get
        End Property

        Public ReadOnly Property A2021_RicaviColumn() As System.Data.DataColumn
            Get
                Return dcA2021_Ricavi
            End Get
        End Property

        Public ReadOnly Property A2021_IncRimColumn() As System.Data.DataColumn
            Get
                Return dcA2021_IncRim
            End Get
        End Property

        Public ReadOnly Property A2021_ProvColumn() As System.Data.DataColumn
            Get
                Return dcA2021_Prov
            End Get
        End Property

        Public ReadOnly Property A2021_ComuniColumn() As System.Data.DataColumn
            Get
                Return dcA2021_Comuni
            End Get
        End Property

        ''' <summary>
        ''' A2022 is the last yearly block before Med_; it holds the same ten suffixes as A2020 and
        ''' A2021.
        ''' </summary>
        Public ReadOnly Property A2022_GGColumn() As System.Data.DataColumn
            Get
                Return dcA2022_GG
            End Get
        End Property

        Public ReadOnly Property A2022_BeniColumn() As System.Data.DataColumn
            Get
                Return dcA2022_Beni
            End Get
        End Property

        Public ReadOnly Property A2022_ImmA10Column() As System.Data.DataColumn
            Get
                Return dcA2022_ImmA10
            End Get
        End Property

        Public ReadOnly Property A2022_ImmAbColumn() As System.Data.DataColumn
            Get
                Return dcA2022_ImmAb
            End Get
        End Property

        Public ReadOnly Property A2022_ImmColumn() As System.Data.DataColumn
            Get
                Return dcA2022_Imm
            End Get
        End Property

        Public ReadOnly Property A2022_AltreColumn() As System.Data.DataColumn
            Get
                Return dcA2022_Altre
            End Get
        End Property

        Public ReadOnly Property A2022_RicaviColumn() As System.Data.DataColumn
            Get
                Return dcA2022_Ricavi
            End Get
        End Property

        Public ReadOnly Property A2022_IncRimColumn() As System.Data.DataColumn
            Get
                Return dcA2022_IncRim
            End Get
        End Property

        Public ReadOnly Property A2022_ProvColumn() As System.Data.DataColumn
            Get
                Return dcA2022_Prov
            End Get
        End Property

        Public ReadOnly Property A2022_ComuniColumn() As System.Data.DataColumn
            Get
                Return dcA2022_Comuni
            End Get
        End Property

        ''' <summary>
        ''' The Med_ block has nine of the ten yearly suffixes, all but GG, in the same order as the
        ''' A blocks; no shown code fills it from them.
        ''' </summary>
        Public ReadOnly Property Med_BeniColumn() As System.Data.DataColumn
            Get
                Return dcMed_Beni
            End Get
        End Property

        Public ReadOnly Property Med_ImmA10Column() As System.Data.DataColumn
            Get
                Return dcMed_ImmA10
            End Get
        End Property

        Public ReadOnly Property Med_ImmAbColumn() As System.Data.DataColumn
            Get
                Return dcMed_ImmAb
            End Get
        End Property

        Public ReadOnly Property Med_ImmColumn() As System.Data.DataColumn
            Get
                Return dcMed_Imm
            End Get
        End Property

        Public ReadOnly Property Med_AltreColumn() As System.Data.DataColumn
            Get
                Return dcMed_Altre
            End Get
        End Property

        Public ReadOnly Property Med_RicaviColumn() As System.Data.DataColumn
            Get
                Return dcMed_Ricavi
            End Get
        End Property

        Public ReadOnly Property Med_IncRimColumn() As System.Data.DataColumn
            Get
                Return dcMed_IncRim
            End Get
        End Property

        Public ReadOnly Property Med_ProvColumn() As System.Data.DataColumn
            Get
                Return dcMed_Prov
            End Get
        End Property

        Public ReadOnly Property Med_ComuniColumn() As System.Data.DataColumn
            Get
                Return dcMed_Comuni
            End Get
        End Property


        ''' <summary>
        ''' Rip_Bil stands on bridator own, between the Med_ group and the S117 to S125 columns.
        ''' </summary>
        Public ReadOnly Property Rip_BilColumn() As System.Data.DataColumn
            Get
                ' Rip_Bil has no _Ires suffix, unlike Q43Rip_Ires and Q62Rip_Ires, and is a field
                ' of its own.
                Return dcRip_Bil
            End Get
        End Property


        ''' <summary>
        ''' S117 to S122 have a c1 and a c4 column each; S123 has c2, c3 and c5 instead, so the c
        ''' numbers are not shared across these rows.
        ''' </summary>
        Public ReadOnly Property S117_c1Column() As System.Data.DataColumn
            Get
                Return dcS117_c1
            End Get
        End Property

        Public ReadOnly Property S117_c4Column() As System.Data.DataColumn
            Get
                Return dcS117_c4
            End Get
        End Property

        Public ReadOnly Property S118_c1Column() As System.Data.DataColumn
            Get
                Return dcS118_c1
            End Get
        End Property

        Public ReadOnly Property S118_c4Column() As System.Data.DataColumn
            Get
                Return dcS118_c4
            End Get
        End Property

        Public ReadOnly Property S119_c1Column() As System.Data.DataColumn
            Get
                Return dcS119_c1
            End Get
        End Property

        Public ReadOnly Property S119_c4Column() As System.Data.DataColumn
            Get
                Return dcS119_c4
            End Get
        End Property


        Public ReadOnly Property S120_c1Column() As System.Data.DataColumn
            Get
                Return dcS120_c1
            End Get
        End Property

        Public ReadOnly Property S120_c4Column() As System.Data.DataColumn
            Get
                Return dcS120_c4
            End Get
        End Property

        Public ReadOnly Property S121_c1Column() As System.Data.DataColumn
            Get
                Return dcS121_c1
            End Get
        End Property

        Public ReadOnly Property S121_c4Column() As System.Data.DataColumn
            Get
                Return dcS121_c4
            End Get
        End Property

        Public ReadOnly Property S122_c1Column() As System.Data.DataColumn
            Get
                Return dcS122_c1
            End Get
        End Property

        Public ReadOnly Property S122_c4Column() As System.Data.DataColumn
            Get
                Return dcS122_c4
            End Get
        End Property

        ''' <summary>
        ''' S123 breaks the c1 and c4 pattern of S117 to S122 with c2, c3 and c5.
        ''' </summary>
        Public ReadOnly Property S123_c2Column() As System.Data.DataColumn
            Get
                Return dcS123_c2
            End Get
        End Property

        Public ReadOnly Property S123_c3Column() As System.Data.DataColumn
            Get
                Return dcS123_c3
            End Get
        End Property

        Public ReadOnly Property S123_c5Column() As System.Data.DataColumn
            Get
                Return dcS123_c5
            End Get
        End Property


        ''' <summary>
        ''' S124 has Agev and VarAum parts followed by bare S124, and S125 is a single column.
        ''' </summary>
        Public ReadOnly Property S124AgevColumn() As System.Data.DataColumn
            Get
                Return dcS124Agev
            End Get
        End Property

        Public ReadOnly Property S124VarAumColumn() As System.Data.DataColumn
            Get
                Return dcS124VarAum
            End Get
        End Property

        Public ReadOnly Property S124Column() As System.Data.DataColumn
            Get
                Return dcS124
            End Get
        End Property

        Public ReadOnly Property S125Column() As System.Data.DataColumn
            Get
                Return dcS125
            End Get
        End Property

        ''' <summary>
        ''' SoggOp stands on bridator own, between the S125 column and the TR group.
        ''' </summary>
        Public ReadOnly Property SoggOpColumn() As System.Data.DataColumn
            Get
                ' DataColumn.Table on the returned object gives the table that owns it, which lets
                ' a caller check that a row and this column come from the same table before
                ' indexing.
                Return dcSoggOp
            End Get
        End Property


        ''' <summary>
        ''' The TR block opens with ImpRat and Rata, then for each instalment II, III, IV and V
        ''' gives a base column, an Int column and a Tot column, in that order.
        ''' </summary>
        Public ReadOnly Property TR_ImpRatColumn() As System.Data.DataColumn
            Get
                Return dcTR_ImpRat
            End Get
        End Property

        Public ReadOnly Property TR_RataColumn() As System.Data.DataColumn
            Get
                Return dcTR_Rata
            End Get
        End Property

        Public ReadOnly Property TR_IIRataColumn() As System.Data.DataColumn
            Get
                Return dcTR_IIRata
            End Get
        End Property

        Public ReadOnly Property TR_IIRataIntColumn() As System.Data.DataColumn
            Get
                Return dcTR_IIRataInt
            End Get
        End Property


        ''' <summary>
        ''' TR_IIRataTot is a stored column; the shown accessor does not add TR_IIRata and
        ''' TR_IIRataInt, so keep it in step with them wherever values are written.
        ''' </summary>
        Public ReadOnly Property TR_IIRataTotColumn() As System.Data.DataColumn
            Get
                Return dcTR_IIRataTot
            End Get
        End Property

        Public ReadOnly Property TR_IIIRataColumn() As System.Data.DataColumn
            Get
                Return dcTR_IIIRata
            End Get
        End Property

        Public ReadOnly Property TR_IIIRataIntColumn() As System.Data.DataColumn
            Get
                Return dcTR_IIIRataInt
            End Get
        End Property

        Public ReadOnly Property TR_IIIRataTotColumn() As System.Data.DataColumn
            Get
                Return dcTR_IIIRataTot
            End Get
        End Property

        Public ReadOnly Property TR_IVRataColumn() As System.Data.DataColumn
            Get
                Return dcTR_IVRata
            End Get
        End Property

        Public ReadOnly Property TR_IVRataIntColumn() As System.Data.DataColumn
            Get
                Return dcTR_IVRataInt
            End Get
        End Property

        Public ReadOnly Property TR_IVRataTotColumn() As System.Data.DataColumn
            Get
                Return dcTR_IVRataTot
            End Get
        End Property

        ''' <summary>
        ''' TR_VRata starts the fifth instalment group, the last of the plain TR columns before the
        ''' _Com set.
        ''' </summary>
        Public ReadOnly Property TR_VRataColumn() As System.Data.DataColumn
            Get
                Return dcTR_VRata
            End Get
        End Property

        Public ReadOnly Property TR_VRataIntColumn() As System.Data.DataColumn
            Get
                Return dcTR_VRataInt
            End Get
        End Property

        Public ReadOnly Property TR_VRataTotColumn() As System.Data.DataColumn
            Get
                Return dcTR_VRataTot
            End Get
        End Property

        ''' <summary>
        ''' The _Com columns after this one follow the plain TR pattern with _Com put after the
        ''' name, as in TR_IIRataInt_Com for TR_IIRataInt; each pair is two fields and two columns.
        ''' </summary>
        Public ReadOnly Property TR_ImpRat_ComColumn() As System.Data.DataColumn
            Get
                Return dcTR_ImpRat_Com
            End Get
        End Property

        Public ReadOnly Property TR_Rata_ComColumn() As System.Data.DataColumn
            Get
                Return dcTR_Rata_Com
            End Get
        End Property

        Public ReadOnly Property TR_IIRata_ComColumn() As System.Data.DataColumn
            Get
                Return dcTR_IIRata_Com
            End Get
        End Property

        Public ReadOnly Property TR_IIRataInt_ComColumn() As System.Data.DataColumn
            Get
                Return dcTR_IIRataInt_Com
            End Get
        End Property


        ''' <summary>
        ''' The _Com suffix goes at the end of the name, after Tot or Int, not after TR, so
        ''' TR_IIRataTot_Com is the match for TR_IIRataTot.
        ''' </summary>
        Public ReadOnly Property TR_IIRataTot_ComColumn() As System.Data.DataColumn
            Get
                Return dcTR_IIRataTot_Com
            End Get
        End Property

        Public ReadOnly Property TR_IIIRata_ComColumn() As System.Data.DataColumn
            Get
                Return dcTR_IIIRata_Com
            End Get
        End Property

        Public ReadOnly Property TR_IIIRataInt_ComColumn() As System.Data.DataColumn
            Get
                Return dcTR_IIIRataInt_Com
            End Get
        End Property

        Public ReadOnly Property TR_IIIRataTot_ComColumn() As System.Data.DataColumn
            Get
                Return dcTR_IIIRataTot_Com
            End Get
        End Property

        Public ReadOnly Property TR_IVRata_ComColumn() As System.Data.DataColumn
            Get
                Return dcTR_IVRata_Com
            End Get
        End Property

        Public ReadOnly Property TR_IVRataInt_ComColumn() As System.Data.DataColumn
            Get
                Return dcTR_IVRataInt_Com
            End Get
        End Property

        Public ReadOnly Property TR_IVRataTot_ComColumn() As System.Data.DataColumn
            Get
                Return dcTR_IVRataTot_Com
            End Get
        End Property

        Public ReadOnly Property TR_VRata_ComColumn() As System.Data.DataColumn
            Get
                Return dcTR_VRata_Com
            End Get
        End Property

        Public ReadOnly Property TR_VRataInt_ComColumn() As System.Data.DataColumn
            Get
                ' To follow this class's pattern, a new column gets a dc field and a read-only
                ' accessor named after it plus Column; because Visual Basic ignores case in names,
                ' the new names must differ from existing ones by more than case.
                Return dcTR_VRataInt_Com
            End Get
        End Property

    End Class

End Class
