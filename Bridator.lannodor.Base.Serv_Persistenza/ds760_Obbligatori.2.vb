Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_Obbligatori
    Inherits DataSetBase

    Partial Public Class _760_005DataTable
		Inherits DataTableBase 
		Implements IEnumerable

        ''' <summary>
        ''' Each property returns the DataColumn object the table holds in bridator matching dc field,
        ''' not a cell value and not a copy. DataColumn is a reference type, so changing settings on
        ''' the returned column changes the table's own column. ReadOnly only stops callers from
        ''' replacing the field with a different column.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                ' A column taken from here can index any DataRow of this table directly, which
                ' skips the name lookup that indexing by string needs. ADO.NET throws when a row
                ' is indexed with a column that belongs to a different table, so these columns
                ' work only with rows of this table.
                Return dcFLAG
            End Get
        End Property

        ''' <summary>
        ''' DatVarColumn and OraVarColumn are separate properties over separate fields, dcDatVar and
        ''' dcOraVar. Nothing in these getters combines the two, so code that needs both values
        ''' reads two cells from the same row.
        ''' </summary>
        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                ' The getter returns the field as it stands, with no lookup, check or allocation.
                ' If dcDatVar is still Nothing when this runs, the caller gets Nothing, and
                ' indexing a DataRow with a Nothing column throws ArgumentNullException.
                Return dcDatVar
            End Get
        End Property

        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                ' While dcOraVar is not reassigned, every call returns the same instance. Two
                ' results therefore compare equal with Is, and a caller may fetch the column once
                ' into a local before looping over Rows.
                Return dcOraVar
            End Get
        End Property

        ''' <summary>
        ''' FlagEditColumn and FLAGColumn are two separate columns. Their similar names do not make
        ''' them the same field.
        ''' </summary>
        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                ' Indexing a row with this column gives DBNull.Value when the cell holds no value.
                ' Converting DBNull.Value directly, for example with CBool, throws
                ' InvalidCastException, and row.IsNull(FlagEditColumn) tests for that case first.
                Return dcFlagEdit
            End Get
        End Property

        ''' <summary>
        ''' ChiavePadreColumn and ChiaveCustomColumn only hand back columns. The getters create no
        ''' DataRelation, key or constraint, so any link between rows through these values comes
        ''' from how the table and data set are set up.
        ''' </summary>
        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                ' Returns dcChiavePadre with no check. The returned column's own Table property
                ' points to the table that owns it, so a caller holding only the column can reach
                ' back to this table.
                Return dcChiavePadre
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                ' The returned column's Ordinal gives its position in Columns, and row.ItemArray
                ' uses that same position. Code working on ItemArray can therefore use
                ' dcChiaveCustom.Ordinal instead of a hard-coded index.
                Return dcChiaveCustom
            End Get
        End Property

        ''' <summary>
        ''' The getter reads no cell and runs no calculation. Any value in this column is written by
        ''' whatever code indexes rows with the returned column.
        ''' </summary>
        Public ReadOnly Property Calc_PerdColumn() As DataColumn
            Get
                Return dcCalc_Perd
            End Get
        End Property

        Public ReadOnly Property TipoInsColumn() As DataColumn
            Get
                ' If this column were removed from Columns, its Table would become Nothing while
                ' dcTipoIns still pointed to it, and rows of this table could no longer be indexed
                ' with it.
                Return dcTipoIns
            End Get
        End Property

        ''' <summary>
        ''' UtiNoTass has three related properties that are not declared together: UtiNoTass and
        ''' UtiNoTassPrec here, and UtiNoTassFuturi further down beside CompNeg. Searching by the
        ''' stem finds all three.
        ''' </summary>
        Public ReadOnly Property UtiNoTassColumn() As DataColumn
            Get
                Return dcUtiNoTass
            End Get
        End Property

        Public ReadOnly Property UtiNoTassPrecColumn() As DataColumn
            Get
                Return dcUtiNoTassPrec
            End Get
        End Property

        ''' <summary>
        ''' Six PerdPrec properties follow: SIIQ, Magg and Banche, each split into _Lim and _Piena
        ''' in that order. Here the split comes last, as in PerdPrecSIIQ_Lim, whereas the grid below
        ''' puts it first, as in PerdLimit_SIIQ, so the two sets cannot share one name pattern.
        ''' </summary>
        Public ReadOnly Property PerdPrecSIIQ_LimColumn() As DataColumn
            Get
                Return dcPerdPrecSIIQ_Lim
            End Get
        End Property

        Public ReadOnly Property PerdPrecSIIQ_PienaColumn() As DataColumn
            Get
                ' Reads dcPerdPrecSIIQ_Piena, the second of the SIIQ pair. The Magg and Banche
                ' pairs repeat the same _Lim then _Piena order.
                Return dcPerdPrecSIIQ_Piena
            End Get
        End Property

        Public ReadOnly Property PerdPrecMagg_LimColumn() As DataColumn
            Get
                Return dcPerdPrecMagg_Lim
            End Get
        End Property

        Public ReadOnly Property PerdPrecMagg_PienaColumn() As DataColumn
            Get
                Return dcPerdPrecMagg_Piena
            End Get
        End Property

        Public ReadOnly Property PerdPrecBanche_LimColumn() As DataColumn
            Get
                Return dcPerdPrecBanche_Lim
            End Get
        End Property

        Public ReadOnly Property PerdPrecBanche_PienaColumn() As DataColumn
            Get
                ' Returns dcPerdPrecBanche_Piena, the last of the six. Banche appears in this
                ' PerdPrec set but is not among the four suffixes of the PerdLimit grid.
                Return dcPerdPrecBanche_Piena
            End Get
        End Property

        ''' <summary>
        ''' PerdLimit_, PerdLimitB_, PerdPiena_ and PerdPienaB_ each come in four columns with the
        ''' suffixes SIIQ, Ires, Magg and AddIres. Code that walks this grid by building names can
        ''' count on all sixteen existing.
        ''' </summary>
        Public ReadOnly Property PerdLimit_SIIQColumn() As DataColumn
            Get
                ' Within the grid each prefix lists its suffixes in the same order: SIIQ, Ires,
                ' Magg, AddIres. For example, the prefix PerdLimitB_ with the third suffix gives
                ' PerdLimitB_MaggColumn, and the fourth suffix of PerdPienaB_ gives
                ' PerdPienaB_AddIresColumn.
                Return dcPerdLimit_SIIQ
            End Get
        End Property

        Public ReadOnly Property PerdLimit_IresColumn() As DataColumn
            Get
                Return dcPerdLimit_Ires
            End Get
        End Property

        Public ReadOnly Property PerdLimit_MaggColumn() As DataColumn
            Get
                Return dcPerdLimit_Magg
            End Get
        End Property

        Public ReadOnly Property PerdLimit_AddIresColumn() As DataColumn
            Get
                ' AddIres and Ires are different suffixes that return two distinct fields. A name
                ' search for Ires also matches the AddIres properties, so it must match the whole
                ' suffix.
                Return dcPerdLimit_AddIres
            End Get
        End Property

        Public ReadOnly Property PerdLimitB_SIIQColumn() As DataColumn
            Get
                ' The B variants mirror the plain prefixes one for one: PerdLimitB_SIIQ pairs with
                ' PerdLimit_SIIQ, and PerdPienaB_SIIQ with PerdPiena_SIIQ. Each pair is two
                ' columns, not one column read twice.
                Return dcPerdLimitB_SIIQ
            End Get
        End Property

        Public ReadOnly Property PerdLimitB_IresColumn() As DataColumn
            Get
                Return dcPerdLimitB_Ires
            End Get
        End Property

        Public ReadOnly Property PerdLimitB_MaggColumn() As DataColumn
            Get
                Return dcPerdLimitB_Magg
            End Get
        End Property

        Public ReadOnly Property PerdLimitB_AddIresColumn() As DataColumn
            Get
                Return dcPerdLimitB_AddIres
            End Get
        End Property

        Public ReadOnly Property PerdPiena_SIIQColumn() As DataColumn
            Get
                ' PerdPiena_ starts the second half of the grid. Together with PerdLimit_ and the
                ' two B prefixes it gives four times four, the sixteen properties from
                ' PerdLimit_SIIQColumn to PerdPienaB_AddIresColumn.
                Return dcPerdPiena_SIIQ
            End Get
        End Property

        Public ReadOnly Property PerdPiena_IresColumn() As DataColumn
            Get
                Return dcPerdPiena_Ires
            End Get
        End Property

        Public ReadOnly Property PerdPiena_MaggColumn() As DataColumn
            Get
                Return dcPerdPiena_Magg
            End Get
        End Property

        Public ReadOnly Property PerdPiena_AddIresColumn() As DataColumn
            Get
                Return dcPerdPiena_AddIres
            End Get
        End Property

        Public ReadOnly Property PerdPienaB_SIIQColumn() As DataColumn
            Get
                Return dcPerdPienaB_SIIQ
            End Get
        End Property

        Public ReadOnly Property PerdPienaB_IresColumn() As DataColumn
            Get
                Return dcPerdPienaB_Ires
            End Get
        End Property

        Public ReadOnly Property PerdPienaB_MaggColumn() As DataColumn
            Get
                Return dcPerdPienaB_Magg
            End Get
        End Property

        Public ReadOnly Property PerdPienaB_AddIresColumn() As DataColumn
            Get
                ' Returns dcPerdPienaB_AddIres, the last cell of the grid. A nested loop over
                ' prefixes and suffixes ends here, with no further PerdPiena or PerdLimit name.
                Return dcPerdPienaB_AddIres
            End Get
        End Property

        ''' <summary>
        ''' S45Cessione stands apart from the numbered S45CodFis columns that follow and shares only
        ''' the S45 prefix, so a loop over S45CodFis1 to S45CodFis5 does not touch it.
        ''' </summary>
        Public ReadOnly Property S45CessioneColumn() As DataColumn
            Get
                Return dcS45Cessione
            End Get
        End Property

        ''' <summary>
        ''' The five S45CodFis columns are separate numbered properties (1 to 5), not a collection.
        ''' Code that reads or clears all of them has to name each one.
        ''' </summary>
        Public ReadOnly Property S45CodFis1Column() As DataColumn
            Get
                ' Returns dcS45CodFis1. The numbering starts at 1, so a zero-based loop index i
                ' needs i + 1 to reach S45CodFis1 through S45CodFis5, and i = 5 would ask for a
                ' sixth name that has no property.
                Return dcS45CodFis1
            End Get
        End Property

        Public ReadOnly Property S45CodFis2Column() As DataColumn
            Get
                Return dcS45CodFis2
            End Get
        End Property

        Public ReadOnly Property S45CodFis3Column() As DataColumn
            Get
                Return dcS45CodFis3
            End Get
        End Property

        Public ReadOnly Property S45CodFis4Column() As DataColumn
            Get
                Return dcS45CodFis4
            End Get
        End Property

        Public ReadOnly Property S45CodFis5Column() As DataColumn
            Get
                Return dcS45CodFis5
            End Get
        End Property

        ''' <summary>
        ''' PerdPrec_ and PerdPrecB_ each have DaTN, DaGN and DaPN. PerdCorr_ has DaTN and DaRF
        ''' instead, so bridator third name does not follow the same pattern.
        ''' </summary>
        Public ReadOnly Property PerdPrec_DaTNColumn() As DataColumn
            Get
                ' PerdPrec_DaTN has an underscore before DaTN, while S184DaTN further down has
                ' none, so the same DaTN ending appears in both spellings in this table.
                Return dcPerdPrec_DaTN
            End Get
        End Property

        Public ReadOnly Property PerdPrec_DaGNColumn() As DataColumn
            Get
                Return dcPerdPrec_DaGN
            End Get
        End Property

        Public ReadOnly Property PerdPrec_DaPNColumn() As DataColumn
            Get
                Return dcPerdPrec_DaPN
            End Get
        End Property

        Public ReadOnly Property PerdPrecB_DaTNColumn() As DataColumn
            Get
                ' PerdPrecB_ repeats the three endings of PerdPrec_ in the same order (DaTN, DaGN,
                ' DaPN), so the two sets line up position by position.
                Return dcPerdPrecB_DaTN
            End Get
        End Property

        Public ReadOnly Property PerdPrecB_DaGNColumn() As DataColumn
            Get
                Return dcPerdPrecB_DaGN
            End Get
        End Property

        Public ReadOnly Property PerdPrecB_DaPNColumn() As DataColumn
            Get
                Return dcPerdPrecB_DaPN
            End Get
        End Property

        ''' <summary>
        ''' Only DaTN is common to PerdPrec_, PerdPrecB_ and PerdCorr_. Code that treats the three
        ''' alike must not ask for PerdCorr_DaGN or PerdCorr_DaPN, which have no property.
        ''' </summary>
        Public ReadOnly Property PerdCorr_DaTNColumn() As DataColumn
            Get
                Return dcPerdCorr_DaTN
            End Get
        End Property

        Public ReadOnly Property PerdCorr_DaRFColumn() As DataColumn
            Get
                Return dcPerdCorr_DaRF
            End Get
        End Property

        ''' <summary>
        ''' UtiNoTassFuturi completes the UtiNoTass set begun with UtiNoTass and UtiNoTassPrec near
        ''' the top of the class.
        ''' </summary>
        Public ReadOnly Property UtiNoTassFuturiColumn() As DataColumn
            Get
                Return dcUtiNoTassFuturi
            End Get
        End Property

        Public ReadOnly Property CompNegColumn() As DataColumn
            Get
                Return dcCompNeg
            End Get
        End Property

        ''' <summary>
        ''' S113 has four properties here: ACE, CalcEcc, EcccreIRAP and EccRip. S113_DaPN, much
        ''' further down, carries an underscore that none of these four have.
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

        Public ReadOnly Property S113EccRipColumn() As DataColumn
            Get
                Return dcS113EccRip
            End Get
        End Property

        ''' <summary>
        ''' S114 has six properties in this run. It shares EccRip, CalcEcc and EcccreIRAP with S113
        ''' but declares EccRip before CalcEcc, the reverse of the S113 order, so pairing the two
        ''' sets by position matches the wrong columns.
        ''' </summary>
        Public ReadOnly Property S114CalcRendTotColumn() As DataColumn
            Get
                Return dcS114CalcRendTot
            End Get
        End Property

        Public ReadOnly Property S114_RendTotColumn() As DataColumn
            Get
                ' S114_RendTot is the only S114 name here with an underscore. S114CalcRendTot,
                ' declared just before it, is a separate column with no underscore.
                Return dcS114_RendTot
            End Get
        End Property

        Public ReadOnly Property S114EccRipColumn() As DataColumn
            Get
                Return dcS114EccRip
            End Get
        End Property

        Public ReadOnly Property S114CalcEccColumn() As DataColumn
            Get
                Return dcS114CalcEcc
            End Get
        End Property

        Public ReadOnly Property S114EcccreIRAPColumn() As DataColumn
            Get
                Return dcS114EcccreIRAP
            End Get
        End Property

        Public ReadOnly Property S114AddBancheColumn() As DataColumn
            Get
                ' S114AddBanche has no S113 counterpart, just as S113ACE has none in S114.
                Return dcS114AddBanche
            End Get
        End Property

        ''' <summary>
        ''' S184 is the longest run here: seventeen properties from S184DaRN to S184TotAgevAcc, with
        ''' S184_DaPN declared far below. DaRN, DaTN and DaGN come first.
        ''' </summary>
        Public ReadOnly Property S184DaRNColumn() As DataColumn
            Get
                Return dcS184DaRN
            End Get
        End Property

        Public ReadOnly Property S184DaTNColumn() As DataColumn
            Get
                Return dcS184DaTN
            End Get
        End Property

        Public ReadOnly Property S184DaGNColumn() As DataColumn
            Get
                Return dcS184DaGN
            End Get
        End Property

        Public ReadOnly Property S184DiffColumn() As DataColumn
            Get
                Return dcS184Diff
            End Get
        End Property

        ''' <summary>
        ''' S184ReddEse_RF and S184ReddEse_RH differ only in their last letter and read two separate
        ''' fields, dcS184ReddEse_RF and dcS184ReddEse_RH.
        ''' </summary>
        Public ReadOnly Property S184ReddEse_RFColumn() As DataColumn
            Get
                Return dcS184ReddEse_RF
            End Get
        End Property

        Public ReadOnly Property S184ReddEse_RHColumn() As DataColumn
            Get
                Return dcS184ReddEse_RH
            End Get
        End Property

        Public ReadOnly Property S184FruitoColumn() As DataColumn
            Get
                Return dcS184Fruito
            End Get
        End Property

        ''' <summary>
        ''' S184TotAgev and S184TotAgevAcc, declared at the end of the run, are distinct columns. A
        ''' search for names starting with S184TotAgev matches both.
        ''' </summary>
        Public ReadOnly Property S184TotAgevColumn() As DataColumn
            Get
                Return dcS184TotAgev
            End Get
        End Property

        Public ReadOnly Property S184PerditeColumn() As DataColumn
            Get
                Return dcS184Perdite
            End Get
        End Property

        ''' <summary>
        ''' S184Perdite_RHOrd reads its own field, dcS184Perdite_RHOrd, separate from dcS184Perdite
        ''' above it.
        ''' </summary>
        Public ReadOnly Property S184Perdite_RHOrdColumn() As DataColumn
            Get
                Return dcS184Perdite_RHOrd
            End Get
        End Property

        Public ReadOnly Property S184TraspStradaColumn() As DataColumn
            Get
                Return dcS184TraspStrada
            End Get
        End Property

        ''' <summary>
        ''' S184LimDed, S184LimMaxDed and S184LimMaxDedRes are three distinct columns.
        ''' S184LimMaxDedRes extends the name of S184LimMaxDed but reads its own field.
        ''' </summary>
        Public ReadOnly Property S184LimDedColumn() As DataColumn
            Get
                Return dcS184LimDed
            End Get
        End Property

        Public ReadOnly Property S184TotDipColumn() As DataColumn
            Get
                Return dcS184TotDip
            End Get
        End Property

        Public ReadOnly Property S184GGColumn() As DataColumn
            Get
                Return dcS184GG
            End Get
        End Property

        Public ReadOnly Property S184LimMaxDedColumn() As DataColumn
            Get
                Return dcS184LimMaxDed
            End Get
        End Property

        Public ReadOnly Property S184LimMaxDedResColumn() As DataColumn
            Get
                Return dcS184LimMaxDedRes
            End Get
        End Property

        Public ReadOnly Property S184TotAgevAccColumn() As DataColumn
            Get
                ' Returns dcS184TotAgevAcc, the last S184 property in this run.
                Return dcS184TotAgevAcc
            End Get
        End Property

        ''' <summary>
        ''' S166, S168, S168B and S173 each have three columns: IIPer, IPer and the bare name. They
        ''' are declared in that order, with IIPer before IPer.
        ''' </summary>
        Public ReadOnly Property S166IIPerColumn() As DataColumn
            Get
                ' Of the four groups, only S166 has a fourth property, S166_DaPN, declared much
                ' further down. S168, S168B and S173 have no _DaPN partner.
                Return dcS166IIPer
            End Get
        End Property

        Public ReadOnly Property S166IPerColumn() As DataColumn
            Get
                Return dcS166IPer
            End Get
        End Property

        Public ReadOnly Property S166Column() As DataColumn
            Get
                Return dcS166
            End Get
        End Property

        Public ReadOnly Property S168IIPerColumn() As DataColumn
            Get
                Return dcS168IIPer
            End Get
        End Property

        Public ReadOnly Property S168IPerColumn() As DataColumn
            Get
                Return dcS168IPer
            End Get
        End Property

        Public ReadOnly Property S168Column() As DataColumn
            Get
                Return dcS168
            End Get
        End Property

        ''' <summary>
        ''' S168B is its own group, not a suffix of S168: S168BIPer and S168IPer are different
        ''' columns. A prefix search for S168 matches all six S168 and S168B names.
        ''' </summary>
        Public ReadOnly Property S168BIIPerColumn() As DataColumn
            Get
                Return dcS168BIIPer
            End Get
        End Property

        Public ReadOnly Property S168BIPerColumn() As DataColumn
            Get
                Return dcS168BIPer
            End Get
        End Property

        Public ReadOnly Property S168BColumn() As DataColumn
            Get
                Return dcS168B
            End Get
        End Property

        Public ReadOnly Property S173IIPerColumn() As DataColumn
            Get
                Return dcS173IIPer
            End Get
        End Property

        Public ReadOnly Property S173IPerColumn() As DataColumn
            Get
                Return dcS173IPer
            End Get
        End Property

        Public ReadOnly Property S173Column() As DataColumn
            Get
                Return dcS173
            End Get
        End Property

        ''' <summary>
        ''' The four NoLimit properties are declared in the order H, F, G, C, while the numbered
        ''' groups further down run F, G, H, C. Matching them by position across the two runs would
        ''' pair the wrong letters.
        ''' </summary>
        Public ReadOnly Property NoLimitHColumn() As DataColumn
            Get
                Return dcNoLimitH
            End Get
        End Property

        Public ReadOnly Property NoLimitFColumn() As DataColumn
            Get
                Return dcNoLimitF
            End Get
        End Property

        Public ReadOnly Property NoLimitGColumn() As DataColumn
            Get
                Return dcNoLimitG
            End Get
        End Property

        Public ReadOnly Property NoLimitCColumn() As DataColumn
            Get
                Return dcNoLimitC
            End Get
        End Property

        ''' <summary>
        ''' PerdDaRF, PerdDaRC, PerdDaRH, PerdDaRD and PerdDaRG each have a partner with the same
        ''' name plus _Ires, declared further down.
        ''' </summary>
        Public ReadOnly Property PerdDaRFColumn() As DataColumn
            Get
                ' The five PerdDaR properties come in the order F, C, H, D, G. Their _Ires
                ' partners later keep that order, so the two runs line up position by position.
                Return dcPerdDaRF
            End Get
        End Property

        Public ReadOnly Property PerdDaRCColumn() As DataColumn
            Get
                Return dcPerdDaRC
            End Get
        End Property

        Public ReadOnly Property PerdDaRHColumn() As DataColumn
            Get
                Return dcPerdDaRH
            End Get
        End Property

        Public ReadOnly Property PerdDaRDColumn() As DataColumn
            Get
                Return dcPerdDaRD
            End Get
        End Property

        Public ReadOnly Property PerdDaRGColumn() As DataColumn
            Get
                Return dcPerdDaRG
            End Get
        End Property

        ''' <summary>
        ''' The PerdZFU_S184 properties are numbered c6, c7 and c8 only. A loop over c starting from
        ''' 1 finds no property until c reaches 6.
        ''' </summary>
        Public ReadOnly Property PerdZFU_S184c6Column() As DataColumn
            Get
                Return dcPerdZFU_S184c6
            End Get
        End Property

        Public ReadOnly Property PerdZFU_S184c7Column() As DataColumn
            Get
                Return dcPerdZFU_S184c7
            End Get
        End Property

        Public ReadOnly Property PerdZFU_S184c8Column() As DataColumn
            Get
                Return dcPerdZFU_S184c8
            End Get
        End Property

        ''' <summary>
        ''' The numbered suffixes have gaps. F and G have 1, 3, 4 and 5, with no F_2 or G_2. H has
        ''' 1, 2, 3, 5 and 6, with no H_4. C has 1, 2, 4, 5 and 6, with no C_3. Code that loops over
        ''' suffixes must skip the missing numbers, or the name lookup will fail.
        ''' </summary>
        Public ReadOnly Property F_1Column() As DataColumn
            Get
                ' For example, a loop that builds F_1 to F_6 meets F_1, then F_2 with no property,
                ' then F_3, F_4 and F_5, then F_6 with no property either. Only four of those six
                ' names exist in the F group.
                Return dcF_1
            End Get
        End Property

        Public ReadOnly Property F_3Column() As DataColumn
            Get
                Return dcF_3
            End Get
        End Property

        Public ReadOnly Property F_4Column() As DataColumn
            Get
                Return dcF_4
            End Get
        End Property

        Public ReadOnly Property F_5Column() As DataColumn
            Get
                Return dcF_5
            End Get
        End Property

        ''' <summary>
        ''' G has exactly the same numbers as F (1, 3, 4 and 5), so one list of suffixes serves both
        ''' groups. H and C each need their own list.
        ''' </summary>
        Public ReadOnly Property G_1Column() As DataColumn
            Get
                Return dcG_1
            End Get
        End Property

        Public ReadOnly Property G_3Column() As DataColumn
            Get
                Return dcG_3
            End Get
        End Property

        Public ReadOnly Property G_4Column() As DataColumn
            Get
                Return dcG_4
            End Get
        End Property

        Public ReadOnly Property G_5Column() As DataColumn
            Get
                Return dcG_5
            End Get
        End Property

        ''' <summary>
        ''' H tops out at 6 like C, and both have five members. H lacks 4 while C lacks 3, so a
        ''' shared list of numbers for the two would reach one missing name in each.
        ''' </summary>
        Public ReadOnly Property H_1Column() As DataColumn
            Get
                Return dcH_1
            End Get
        End Property

        Public ReadOnly Property H_2Column() As DataColumn
            Get
                Return dcH_2
            End Get
        End Property

        Public ReadOnly Property H_3Column() As DataColumn
            Get
                Return dcH_3
            End Get
        End Property

        Public ReadOnly Property H_5Column() As DataColumn
            Get
                Return dcH_5
            End Get
        End Property

        Public ReadOnly Property H_6Column() As DataColumn
            Get
                Return dcH_6
            End Get
        End Property

        ''' <summary>
        ''' C has five members: 1, 2, 4, 5 and 6. Across F, G, H and C there are eighteen properties
        ''' in all (4 + 4 + 5 + 5).
        ''' </summary>
        Public ReadOnly Property C_1Column() As DataColumn
            Get
                Return dcC_1
            End Get
        End Property

        Public ReadOnly Property C_2Column() As DataColumn
            Get
                Return dcC_2
            End Get
        End Property

        Public ReadOnly Property C_4Column() As DataColumn
            Get
                Return dcC_4
            End Get
        End Property

        Public ReadOnly Property C_5Column() As DataColumn
            Get
                Return dcC_5
            End Get
        End Property

        Public ReadOnly Property C_6Column() As DataColumn
            Get
                Return dcC_6
            End Get
        End Property

        ''' <summary>
        ''' S11Piena_, PerdIll_ and TotPerdite_ each run from 1 to 6 without gaps. Unlike the F, G,
        ''' H and C groups above, these can be looped over contiguously.
        ''' </summary>
        Public ReadOnly Property S11Piena_1Column() As DataColumn
            Get
                ' S11Piena_, PerdIll_ and TotPerdite_ give eighteen properties (3 times 6), the
                ' same count as the F, G, H and C run. With no gaps, a loop from 1 to 6 per prefix
                ' reaches every one.
                Return dcS11Piena_1
            End Get
        End Property

        Public ReadOnly Property S11Piena_2Column() As DataColumn
            Get
                Return dcS11Piena_2
            End Get
        End Property

        Public ReadOnly Property S11Piena_3Column() As DataColumn
            Get
                Return dcS11Piena_3
            End Get
        End Property

        Public ReadOnly Property S11Piena_4Column() As DataColumn
            Get
                Return dcS11Piena_4
            End Get
        End Property

        Public ReadOnly Property S11Piena_5Column() As DataColumn
            Get
                Return dcS11Piena_5
            End Get
        End Property

        Public ReadOnly Property S11Piena_6Column() As DataColumn
            Get
                ' S11Piena_6 ends the numbered run. The unnumbered S11Piena and S11PienaMan are
                ' separate columns declared much further down.
                Return dcS11Piena_6
            End Get
        End Property

        Public ReadOnly Property PerdIll_1Column() As DataColumn
            Get
                Return dcPerdIll_1
            End Get
        End Property

        Public ReadOnly Property PerdIll_2Column() As DataColumn
            Get
                Return dcPerdIll_2
            End Get
        End Property

        Public ReadOnly Property PerdIll_3Column() As DataColumn
            Get
                Return dcPerdIll_3
            End Get
        End Property

        Public ReadOnly Property PerdIll_4Column() As DataColumn
            Get
                Return dcPerdIll_4
            End Get
        End Property

        Public ReadOnly Property PerdIll_5Column() As DataColumn
            Get
                Return dcPerdIll_5
            End Get
        End Property

        Public ReadOnly Property PerdIll_6Column() As DataColumn
            Get
                Return dcPerdIll_6
            End Get
        End Property

        ''' <summary>
        ''' The same index picks the same position in all three runs. For instance, 4 gives
        ''' S11Piena_4, PerdIll_4 and TotPerdite_4.
        ''' </summary>
        Public ReadOnly Property TotPerdite_1Column() As DataColumn
            Get
                Return dcTotPerdite_1
            End Get
        End Property

        Public ReadOnly Property TotPerdite_2Column() As DataColumn
            Get
                Return dcTotPerdite_2
            End Get
        End Property

        Public ReadOnly Property TotPerdite_3Column() As DataColumn
            Get
                Return dcTotPerdite_3
            End Get
        End Property

        Public ReadOnly Property TotPerdite_4Column() As DataColumn
            Get
                Return dcTotPerdite_4
            End Get
        End Property

        Public ReadOnly Property TotPerdite_5Column() As DataColumn
            Get
                Return dcTotPerdite_5
            End Get
        End Property

        Public ReadOnly Property TotPerdite_6Column() As DataColumn
            Get
                Return dcTotPerdite_6
            End Get
        End Property

        ''' <summary>
        ''' H_MaxPerd sits outside the numbered H_ group and has no number, so a loop over H_1 to
        ''' H_6 never reaches it. Its _Ires partner is declared near AddIresPrec, not with H_1_Ires
        ''' to H_6_Ires.
        ''' </summary>
        Public ReadOnly Property H_MaxPerdColumn() As DataColumn
            Get
                Return dcH_MaxPerd
            End Get
        End Property

        ''' <summary>
        ''' ReddDaRF and ReddImpDaRF form one pair for RF, and ReddDaRG and ReddImpDaRG the same
        ''' pair for RG. The Imp in the middle marks a different column, not a different spelling.
        ''' </summary>
        Public ReadOnly Property ReddDaRFColumn() As DataColumn
            Get
                Return dcReddDaRF
            End Get
        End Property

        Public ReadOnly Property ReddImpDaRFColumn() As DataColumn
            Get
                Return dcReddImpDaRF
            End Get
        End Property

        Public ReadOnly Property ReddDaRGColumn() As DataColumn
            Get
                Return dcReddDaRG
            End Get
        End Property

        Public ReadOnly Property ReddImpDaRGColumn() As DataColumn
            Get
                Return dcReddImpDaRG
            End Get
        End Property

        ''' <summary>
        ''' The PerdDaR _Ires partners start here, well apart from the plain PerdDaR properties. A
        ''' caller switching between the two sets picks a property name, not a position.
        ''' </summary>
        Public ReadOnly Property PerdDaRF_IresColumn() As DataColumn
            Get
                Return dcPerdDaRF_Ires
            End Get
        End Property

        Public ReadOnly Property PerdDaRC_IresColumn() As DataColumn
            Get
                Return dcPerdDaRC_Ires
            End Get
        End Property

        Public ReadOnly Property PerdDaRH_IresColumn() As DataColumn
            Get
                Return dcPerdDaRH_Ires
            End Get
        End Property

        Public ReadOnly Property PerdDaRD_IresColumn() As DataColumn
            Get
                Return dcPerdDaRD_Ires
            End Get
        End Property

        Public ReadOnly Property PerdDaRG_IresColumn() As DataColumn
            Get
                Return dcPerdDaRG_Ires
            End Get
        End Property

        ''' <summary>
        ''' The _Ires block repeats the F, G, H and C names with the same gaps. There is no
        ''' F_2_Ires, G_2_Ires, H_4_Ires or C_3_Ires. Adding _Ires to any name in the plain set
        ''' finds a partner here.
        ''' </summary>
        Public ReadOnly Property F_1_IresColumn() As DataColumn
            Get
                ' For example, appending _Ires to F_4 gives F_4_Ires, which returns dcF_4_Ires, a
                ' different field from dcF_4.
                Return dcF_1_Ires
            End Get
        End Property

        Public ReadOnly Property F_3_IresColumn() As DataColumn
            Get
                Return dcF_3_Ires
            End Get
        End Property

        Public ReadOnly Property F_4_IresColumn() As DataColumn
            Get
                Return dcF_4_Ires
            End Get
        End Property

        Public ReadOnly Property F_5_IresColumn() As DataColumn
            Get
                Return dcF_5_Ires
            End Get
        End Property

        Public ReadOnly Property G_1_IresColumn() As DataColumn
            Get
                Return dcG_1_Ires
            End Get
        End Property

        Public ReadOnly Property G_3_IresColumn() As DataColumn
            Get
                Return dcG_3_Ires
            End Get
        End Property

        Public ReadOnly Property G_4_IresColumn() As DataColumn
            Get
                Return dcG_4_Ires
            End Get
        End Property

        Public ReadOnly Property G_5_IresColumn() As DataColumn
            Get
                Return dcG_5_Ires
            End Get
        End Property

        Public ReadOnly Property H_1_IresColumn() As DataColumn
            Get
                Return dcH_1_Ires
            End Get
        End Property

        Public ReadOnly Property H_2_IresColumn() As DataColumn
            Get
                Return dcH_2_Ires
            End Get
        End Property

        Public ReadOnly Property H_3_IresColumn() As DataColumn
            Get
                Return dcH_3_Ires
            End Get
        End Property

        Public ReadOnly Property H_5_IresColumn() As DataColumn
            Get
                Return dcH_5_Ires
            End Get
        End Property

        Public ReadOnly Property H_6_IresColumn() As DataColumn
            Get
                Return dcH_6_Ires
            End Get
        End Property

        Public ReadOnly Property C_1_IresColumn() As DataColumn
            Get
                Return dcC_1_Ires
            End Get
        End Property

        Public ReadOnly Property C_2_IresColumn() As DataColumn
            Get
                Return dcC_2_Ires
            End Get
        End Property

        Public ReadOnly Property C_4_IresColumn() As DataColumn
            Get
                Return dcC_4_Ires
            End Get
        End Property

        Public ReadOnly Property C_5_IresColumn() As DataColumn
            Get
                Return dcC_5_Ires
            End Get
        End Property

        Public ReadOnly Property C_6_IresColumn() As DataColumn
            Get
                Return dcC_6_Ires
            End Get
        End Property

        ''' <summary>
        ''' S11Piena_1_Ires through S11Piena_6_Ires are separate from S11Piena, S11PienaMan and
        ''' S11PienaColumn's numbered siblings. The bare name S11Piena has no _Ires partner.
        ''' </summary>
        Public ReadOnly Property S11Piena_1_IresColumn() As DataColumn
            Get
                ' S11Piena_, PerdIll_ and TotPerdite_ repeat their gap-free 1 to 6 runs here with
                ' _Ires. For each i from 1 to 6, both the plain name and its _Ires form exist.
                Return dcS11Piena_1_Ires
            End Get
        End Property

        Public ReadOnly Property S11Piena_2_IresColumn() As DataColumn
            Get
                Return dcS11Piena_2_Ires
            End Get
        End Property

        Public ReadOnly Property S11Piena_3_IresColumn() As DataColumn
            Get
                Return dcS11Piena_3_Ires
            End Get
        End Property

        Public ReadOnly Property S11Piena_4_IresColumn() As DataColumn
            Get
                Return dcS11Piena_4_Ires
            End Get
        End Property

        Public ReadOnly Property S11Piena_5_IresColumn() As DataColumn
            Get
                Return dcS11Piena_5_Ires
            End Get
        End Property

        Public ReadOnly Property S11Piena_6_IresColumn() As DataColumn
            Get
                Return dcS11Piena_6_Ires
            End Get
        End Property

        Public ReadOnly Property PerdIll_1_IresColumn() As DataColumn
            Get
                Return dcPerdIll_1_Ires
            End Get
        End Property

        Public ReadOnly Property PerdIll_2_IresColumn() As DataColumn
            Get
                Return dcPerdIll_2_Ires
            End Get
        End Property

        Public ReadOnly Property PerdIll_3_IresColumn() As DataColumn
            Get
                Return dcPerdIll_3_Ires
            End Get
        End Property

        Public ReadOnly Property PerdIll_4_IresColumn() As DataColumn
            Get
                Return dcPerdIll_4_Ires
            End Get
        End Property

        Public ReadOnly Property PerdIll_5_IresColumn() As DataColumn
            Get
                Return dcPerdIll_5_Ires
            End Get
        End Property

        Public ReadOnly Property PerdIll_6_IresColumn() As DataColumn
            Get
                Return dcPerdIll_6_Ires
            End Get
        End Property

        Public ReadOnly Property TotPerdite_1_IresColumn() As DataColumn
            Get
                Return dcTotPerdite_1_Ires
            End Get
        End Property

        Public ReadOnly Property TotPerdite_2_IresColumn() As DataColumn
            Get
                Return dcTotPerdite_2_Ires
            End Get
        End Property

        Public ReadOnly Property TotPerdite_3_IresColumn() As DataColumn
            Get
                Return dcTotPerdite_3_Ires
            End Get
        End Property

        Public ReadOnly Property TotPerdite_4_IresColumn() As DataColumn
            Get
                Return dcTotPerdite_4_Ires
            End Get
        End Property

        Public ReadOnly Property TotPerdite_5_IresColumn() As DataColumn
            Get
                Return dcTotPerdite_5_Ires
            End Get
        End Property

        Public ReadOnly Property TotPerdite_6_IresColumn() As DataColumn
            Get
                Return dcTotPerdite_6_Ires
            End Get
        End Property

        ''' <summary>
        ''' PerdNoRip, PerdRicSocCed and ProspRS_Flag have no _Ires, _Z or numbered partners in this
        ''' table; each stands alone.
        ''' </summary>
        Public ReadOnly Property PerdNoRipColumn() As DataColumn
            Get
                Return dcPerdNoRip
            End Get
        End Property

        Public ReadOnly Property PerdRicSocCedColumn() As DataColumn
            Get
                Return dcPerdRicSocCed
            End Get
        End Property

        Public ReadOnly Property ProspRS_FlagColumn() As DataColumn
            Get
                ' ProspRS_Flag is a separate column from FLAG and FlagEdit near the top, despite
                ' the shared word.
                Return dcProspRS_Flag
            End Get
        End Property

        ''' <summary>
        ''' S2PerdNoLimMan and S2PerdNoLim are two distinct columns, as are S10LimMan and S10Lim,
        ''' and S11PienaMan and S11Piena. Writing to one does not change the other.
        ''' </summary>
        Public ReadOnly Property S2PerdNoLimManColumn() As DataColumn
            Get
                ' S2PerdNoLimMan is declared before S2PerdNoLim. The same Man-then-plain order
                ' holds for S10LimMan and S10Lim, and for S11PienaMan and S11Piena, further down.
                Return dcS2PerdNoLimMan
            End Get
        End Property

        Public ReadOnly Property S2PerdNoLimColumn() As DataColumn
            Get
                Return dcS2PerdNoLim
            End Get
        End Property

        ''' <summary>
        ''' E21, S284 and E22 each have an _Ires partner directly after them. AddIresPrec, declared
        ''' after E22_Ires, has no plain-named partner.
        ''' </summary>
        Public ReadOnly Property E21Column() As DataColumn
            Get
                ' The three pairs alternate plain and _Ires, so unlike the earlier _Ires blocks,
                ' the partner of each name here is the very next property.
                Return dcE21
            End Get
        End Property

        Public ReadOnly Property E21_IresColumn() As DataColumn
            Get
                Return dcE21_Ires
            End Get
        End Property

        Public ReadOnly Property S284Column() As DataColumn
            Get
                Return dcS284
            End Get
        End Property

        Public ReadOnly Property S284_IresColumn() As DataColumn
            Get
                Return dcS284_Ires
            End Get
        End Property

        Public ReadOnly Property E22Column() As DataColumn
            Get
                Return dcE22
            End Get
        End Property

        Public ReadOnly Property E22_IresColumn() As DataColumn
            Get
                Return dcE22_Ires
            End Get
        End Property

        ''' <summary>
        ''' AddIresPrec contains AddIres but is not part of the PerdLimit or PerdPiena grid. A
        ''' search for names ending in AddIres does not match it, while one for names containing
        ''' AddIres does.
        ''' </summary>
        Public ReadOnly Property AddIresPrecColumn() As DataColumn
            Get
                Return dcAddIresPrec
            End Get
        End Property

        ''' <summary>
        ''' H_MaxPerd_Ires is the partner of H_MaxPerd; the other four _Ires partners of that block
        ''' follow next.
        ''' </summary>
        Public ReadOnly Property H_MaxPerd_IresColumn() As DataColumn
            Get
                Return dcH_MaxPerd_Ires
            End Get
        End Property

        ''' <summary>
        ''' ReddDaRF, ReddImpDaRF, ReddDaRG and ReddImpDaRG, together with H_MaxPerd above, all have
        ''' _Ires partners. This completes the pairing for the plain-named columns declared between
        ''' H_MaxPerd and ReddImpDaRG.
        ''' </summary>
        Public ReadOnly Property ReddDaRF_IresColumn() As DataColumn
            Get
                ' ReddDaRF_Ires through ReddImpDaRG_Ires keep the plain order, with RF before RG
                ' and Redd before ReddImp.
                Return dcReddDaRF_Ires
            End Get
        End Property

        Public ReadOnly Property ReddImpDaRF_IresColumn() As DataColumn
            Get
                Return dcReddImpDaRF_Ires
            End Get
        End Property

        Public ReadOnly Property ReddDaRG_IresColumn() As DataColumn
            Get
                Return dcReddDaRG_Ires
            End Get
        End Property

        Public ReadOnly Property ReddImpDaRG_IresColumn() As DataColumn
            Get
                Return dcReddImpDaRG_Ires
            End Get
        End Property

        ''' <summary>
        ''' TipoPerd stands alone, like TipoIns near the top. The two share the Tipo prefix but read
        ''' different fields.
        ''' </summary>
        Public ReadOnly Property TipoPerdColumn() As DataColumn
            Get
                Return dcTipoPerd
            End Get
        End Property

        ''' <summary>
        ''' S9 has only MisuraLim and MisuraPiena, with no Man or PresPer forms. S10 and S11 each
        ''' carry a PresPer column plus a Man column and a plain one.
        ''' </summary>
        Public ReadOnly Property S9MisuraLimColumn() As DataColumn
            Get
                Return dcS9MisuraLim
            End Get
        End Property

        Public ReadOnly Property S9MisuraPienaColumn() As DataColumn
            Get
                Return dcS9MisuraPiena
            End Get
        End Property

        ''' <summary>
        ''' S10 and S11 follow one layout: PresPer, then the Man column, then the plain one.
        ''' S10PresPer, S10LimMan and S10Lim therefore line up with S11PresPer, S11PienaMan and
        ''' S11Piena.
        ''' </summary>
        Public ReadOnly Property S10PresPerColumn() As DataColumn
            Get
                Return dcS10PresPer
            End Get
        End Property

        Public ReadOnly Property S10LimManColumn() As DataColumn
            Get
                Return dcS10LimMan
            End Get
        End Property

        Public ReadOnly Property S10LimColumn() As DataColumn
            Get
                Return dcS10Lim
            End Get
        End Property

        Public ReadOnly Property S11PresPerColumn() As DataColumn
            Get
                Return dcS11PresPer
            End Get
        End Property

        Public ReadOnly Property S11PienaManColumn() As DataColumn
            Get
                Return dcS11PienaMan
            End Get
        End Property

        Public ReadOnly Property S11PienaColumn() As DataColumn
            Get
                Return dcS11Piena
            End Get
        End Property

        ''' <summary>
        ''' The _Z run begins with six names that have no _ZTrust form: RF_Z, RG_Z, DiCuiIll_Z,
        ''' TotAgevAcc_Z, RH16_Z and TotDiff_Z. Only TotDiff_Z gets a trust partner, spelled
        ''' differently.
        ''' </summary>
        Public ReadOnly Property RF_ZColumn() As DataColumn
            Get
                Return dcRF_Z
            End Get
        End Property

        Public ReadOnly Property RG_ZColumn() As DataColumn
            Get
                Return dcRG_Z
            End Get
        End Property

        Public ReadOnly Property DiCuiIll_ZColumn() As DataColumn
            Get
                Return dcDiCuiIll_Z
            End Get
        End Property

        ''' <summary>
        ''' TotAgevAcc_Z and TotAgev_Z, declared a few properties later, are two separate columns,
        ''' in the same way that S184TotAgevAcc and S184TotAgev are.
        ''' </summary>
        Public ReadOnly Property TotAgevAcc_ZColumn() As DataColumn
            Get
                Return dcTotAgevAcc_Z
            End Get
        End Property

        ''' <summary>
        ''' RH16_Z is the only _Z name with a number in it.
        ''' </summary>
        Public ReadOnly Property RH16_ZColumn() As DataColumn
            Get
                Return dcRH16_Z
            End Get
        End Property

        Public ReadOnly Property TotDiff_ZColumn() As DataColumn
            Get
                Return dcTotDiff_Z
            End Get
        End Property

        ''' <summary>
        ''' The trust variant of TotDiff_Z is spelled TotDiffTrust_Z, with Trust before _Z. Every
        ''' other pair uses a trailing _ZTrust, as in ReddEsRF_ZTrust. Appending Trust to a _Z name
        ''' therefore does not reach this column.
        ''' </summary>
        Public ReadOnly Property TotDiffTrust_ZColumn() As DataColumn
            Get
                Return dcTotDiffTrust_Z
            End Get
        End Property

        ''' <summary>
        ''' ReddEsRF, ReddEsRG, ReddEsRH and ReddEsFruito each have both _Z and _ZTrust. ReddEsRC_Z
        ''' and ReddEsRD_Z, declared later, have no _ZTrust counterpart.
        ''' </summary>
        Public ReadOnly Property ReddEsRF_ZColumn() As DataColumn
            Get
                Return dcReddEsRF_Z
            End Get
        End Property

        Public ReadOnly Property ReddEsRF_ZTrustColumn() As DataColumn
            Get
                Return dcReddEsRF_ZTrust
            End Get
        End Property

        Public ReadOnly Property ReddEsRG_ZColumn() As DataColumn
            Get
                Return dcReddEsRG_Z
            End Get
        End Property

        Public ReadOnly Property ReddEsRG_ZTrustColumn() As DataColumn
            Get
                Return dcReddEsRG_ZTrust
            End Get
        End Property

        Public ReadOnly Property ReddEsRH_ZColumn() As DataColumn
            Get
                Return dcReddEsRH_Z
            End Get
        End Property

        Public ReadOnly Property ReddEsRH_ZTrustColumn() As DataColumn
            Get
                Return dcReddEsRH_ZTrust
            End Get
        End Property

        Public ReadOnly Property ReddEsFruito_ZColumn() As DataColumn
            Get
                Return dcReddEsFruito_Z
            End Get
        End Property

        Public ReadOnly Property ReddEsFruito_ZTrustColumn() As DataColumn
            Get
                Return dcReddEsFruito_ZTrust
            End Get
        End Property

        ''' <summary>
        ''' TotAgev also has both _Z and _ZTrust, directly after the four ReddEs pairs, so five
        ''' names in this stretch come in _Z and _ZTrust pairs.
        ''' </summary>
        Public ReadOnly Property TotAgev_ZColumn() As DataColumn
            Get
                Return dcTotAgev_Z
            End Get
        End Property

        Public ReadOnly Property TotAgev_ZTrustColumn() As DataColumn
            Get
                Return dcTotAgev_ZTrust
            End Get
        End Property

        ''' <summary>
        ''' PerdRF and PerdRG have both _Z and _ZTrust forms. PerdRH_ZTrust, PerdIll_ZTrust and
        ''' PerdRHSempl_ZTrust have no _Z counterpart in this table.
        ''' </summary>
        Public ReadOnly Property PerdRF_ZColumn() As DataColumn
            Get
                ' PerdRF_Z and PerdRG_Z sit next to each other, but their _ZTrust partners do not.
                ' PerdRF_ZTrust comes after ReddEsRD_Z, and PerdRG_ZTrust is the last _ZTrust
                ' property, after PerdRHSempl_ZTrust.
                Return dcPerdRF_Z
            End Get
        End Property

        Public ReadOnly Property PerdRG_ZColumn() As DataColumn
            Get
                Return dcPerdRG_Z
            End Get
        End Property

        ''' <summary>
        ''' FlagPerdRHOrd_Z and PerdRHOrd_Z are separate columns, as are FlagPerdDiCuiPiena_Z and
        ''' PerdDiCuiPiena_Z. Each flag is stored apart from the value it sits next to.
        ''' </summary>
        Public ReadOnly Property FlagPerdRHOrd_ZColumn() As DataColumn
            Get
                ' FlagPerdRHOrd_Z comes before PerdRHOrd_Z, and FlagPerdDiCuiPiena_Z before
                ' PerdDiCuiPiena_Z, so in both pairs the flag is declared first.
                Return dcFlagPerdRHOrd_Z
            End Get
        End Property

        Public ReadOnly Property PerdRHOrd_ZColumn() As DataColumn
            Get
                Return dcPerdRHOrd_Z
            End Get
        End Property

        Public ReadOnly Property FlagPerdDiCuiPiena_ZColumn() As DataColumn
            Get
                Return dcFlagPerdDiCuiPiena_Z
            End Get
        End Property

        Public ReadOnly Property PerdDiCuiPiena_ZColumn() As DataColumn
            Get
                Return dcPerdDiCuiPiena_Z
            End Get
        End Property

        ''' <summary>
        ''' ReddEsRC_Z and ReddEsRD_Z complete the ReddEs names in this table: RF, RG, RH, RC, RD
        ''' and Fruito.
        ''' </summary>
        Public ReadOnly Property ReddEsRC_ZColumn() As DataColumn
            Get
                Return dcReddEsRC_Z
            End Get
        End Property

        Public ReadOnly Property ReddEsRD_ZColumn() As DataColumn
            Get
                Return dcReddEsRD_Z
            End Get
        End Property

        Public ReadOnly Property PerdRF_ZTrustColumn() As DataColumn
            Get
                Return dcPerdRF_ZTrust
            End Get
        End Property

        ''' <summary>
        ''' PerdRH_ZTrust and PerdRHSempl_ZTrust are two separate columns; each reads its own field.
        ''' </summary>
        Public ReadOnly Property PerdRH_ZTrustColumn() As DataColumn
            Get
                Return dcPerdRH_ZTrust
            End Get
        End Property

        Public ReadOnly Property PerdIll_ZTrustColumn() As DataColumn
            Get
                Return dcPerdIll_ZTrust
            End Get
        End Property

        ''' <summary>
        ''' F_1DaRF and H_1DaRH are distinct from F_1 and H_1. Each has bridator own _Ires partner
        ''' further down.
        ''' </summary>
        Public ReadOnly Property F_1DaRFColumn() As DataColumn
            Get
                ' F_1DaRF is not in the F numbered group. A loop that builds F_1 finds F_1Column,
                ' never F_1DaRFColumn, and the same holds for H_1 and H_1DaRH.
                Return dcF_1DaRF
            End Get
        End Property

        Public ReadOnly Property H_1DaRHColumn() As DataColumn
            Get
                Return dcH_1DaRH
            End Get
        End Property

        Public ReadOnly Property PerdRHSempl_ZTrustColumn() As DataColumn
            Get
                Return dcPerdRHSempl_ZTrust
            End Get
        End Property

        Public ReadOnly Property PerdRG_ZTrustColumn() As DataColumn
            Get
                Return dcPerdRG_ZTrust
            End Get
        End Property

        ''' <summary>
        ''' S113_DaPN, S166_DaPN and S184_DaPN put an underscore before DaPN, while S184DaRN,
        ''' S184DaTN and S184DaGN have none. Any name built by joining strings must match each
        ''' spelling exactly.
        ''' </summary>
        Public ReadOnly Property S113_DaPNColumn() As DataColumn
            Get
                ' S113_DaPN, S166_DaPN and S184_DaPN are declared together, away from the S113,
                ' S166 and S184 runs they extend.
                Return dcS113_DaPN
            End Get
        End Property

        Public ReadOnly Property S166_DaPNColumn() As DataColumn
            Get
                Return dcS166_DaPN
            End Get
        End Property

        Public ReadOnly Property S184_DaPNColumn() As DataColumn
            Get
                Return dcS184_DaPN
            End Get
        End Property

        ''' <summary>
        ''' F_1DaRF_Ires and H_1DaRH_Ires come after the _DaPN block, apart from the F_1_Ires and
        ''' H_1_Ires columns of the main _Ires block.
        ''' </summary>
        Public ReadOnly Property F_1DaRF_IresColumn() As DataColumn
            Get
                Return dcF_1DaRF_Ires
            End Get
        End Property

        Public ReadOnly Property H_1DaRH_IresColumn() As DataColumn
            Get
                Return dcH_1DaRH_Ires
            End Get
        End Property

        ''' <summary>
        ''' The S25x groups have different lengths. S251 runs c1 to c5, S252 c1 to c2, S253 c1 to
        ''' c3, S254 c1 to c5, S255 c1 to c6 and S256 c1 to c2. A loop over these must use each
        ''' group's own count.
        ''' </summary>
        Public ReadOnly Property S251c1Column() As DataColumn
            Get
                ' For example, a loop from c1 to c5 fits S251 and S254, but the same loop over
                ' S252 would ask for S252c3, which has no property. The six groups hold 5 + 2 + 3
                ' + 5 + 6 + 2 = 23 properties in all.
                Return dcS251c1
            End Get
        End Property

        Public ReadOnly Property S251c2Column() As DataColumn
            Get
                Return dcS251c2
            End Get
        End Property

        Public ReadOnly Property S251c3Column() As DataColumn
            Get
                Return dcS251c3
            End Get
        End Property

        Public ReadOnly Property S251c4Column() As DataColumn
            Get
                Return dcS251c4
            End Get
        End Property

        Public ReadOnly Property S251c5Column() As DataColumn
            Get
                Return dcS251c5
            End Get
        End Property

        ''' <summary>
        ''' S252 and S256 both stop at c2, and S251 and S254 both stop at c5, so those pairs can
        ''' share a loop bound. S253 and S255 each need their own.
        ''' </summary>
        Public ReadOnly Property S252c1Column() As DataColumn
            Get
                Return dcS252c1
            End Get
        End Property

        Public ReadOnly Property S252c2Column() As DataColumn
            Get
                Return dcS252c2
            End Get
        End Property

        Public ReadOnly Property S253c1Column() As DataColumn
            Get
                Return dcS253c1
            End Get
        End Property

        Public ReadOnly Property S253c2Column() As DataColumn
            Get
                Return dcS253c2
            End Get
        End Property

        Public ReadOnly Property S253c3Column() As DataColumn
            Get
                Return dcS253c3
            End Get
        End Property

        Public ReadOnly Property S254c1Column() As DataColumn
            Get
                Return dcS254c1
            End Get
        End Property

        Public ReadOnly Property S254c2Column() As DataColumn
            Get
                Return dcS254c2
            End Get
        End Property

        Public ReadOnly Property S254c3Column() As DataColumn
            Get
                Return dcS254c3
            End Get
        End Property

        Public ReadOnly Property S254c4Column() As DataColumn
            Get
                Return dcS254c4
            End Get
        End Property

        Public ReadOnly Property S254c5Column() As DataColumn
            Get
                Return dcS254c5
            End Get
        End Property

        Public ReadOnly Property S255c1Column() As DataColumn
            Get
                Return dcS255c1
            End Get
        End Property

        Public ReadOnly Property S255c2Column() As DataColumn
            Get
                Return dcS255c2
            End Get
        End Property

        Public ReadOnly Property S255c3Column() As DataColumn
            Get
                Return dcS255c3
            End Get
        End Property

        Public ReadOnly Property S255c4Column() As DataColumn
            Get
                Return dcS255c4
            End Get
        End Property

        Public ReadOnly Property S255c5Column() As DataColumn
            Get
                Return dcS255c5
            End Get
        End Property

        ''' <summary>
        ''' S255 is the only group that reaches c6.
        ''' </summary>
        Public ReadOnly Property S255c6Column() As DataColumn
            Get
                Return dcS255c6
            End Get
        End Property

        Public ReadOnly Property S256c1Column() As DataColumn
            Get
                Return dcS256c1
            End Get
        End Property

        Public ReadOnly Property S256c2Column() As DataColumn
            Get
                ' Returns dcS256c2, the last column property in this table. S256 has only c1 and
                ' c2, so S256c3 has no property.
                Return dcS256c2
            End Get
        End Property
    End Class

End Class
