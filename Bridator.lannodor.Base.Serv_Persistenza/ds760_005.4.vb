Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_005
    Inherits DataSetBase

    '*****  _760_005   *****
    Partial Public Class _760_005DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

#Region "Membri Dichiarati"
        ''' <summary>
        ''' Each accessor returns the DataColumn object the table already holds. It does no lookup
        ''' by name and no checking. DataColumn is a reference type, so ReadOnly only stops the
        ''' reference being replaced. Changing ColumnName, DataType, AllowDBNull or DefaultValue on
        ''' the returned object changes this table's schema for every caller. Visual Basic
        ''' identifiers ignore case, so no other member here can be called FlagColumn or dcFlag.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property

        ''' <summary>
        ''' Passing one of these objects to DataRow.Item only works for rows of this same table. A
        ''' row of another table raises ArgumentException, even if that table has a column with the
        ''' same name.
        ''' </summary>
        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                ' Indexing a row with this column object, not a name string, follows the object
                ' itself. A later change to ColumnName therefore leaves row(DatVarColumn) working,
                ' while code that indexes by the old name string would stop finding the cell.
                Return Me.dcDatVar
            End Get
        End Property

        ''' <summary>
        ''' OraVar has its own cell beside DatVar, and neither getter touches the other's field. A
        ''' value that combines the two has to be built by reading both cells of the same row.
        ''' </summary>
        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property

        ''' <summary>
        ''' FlagEdit is a different column from FLAG above. Reading or writing one tells nothing
        ''' about the other, so code that needs both has to fetch each through its own accessor.
        ''' </summary>
        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property

        ''' <summary>
        ''' The getter sets up no relation or key. Any lookup from ChiavePadre to another row has to
        ''' be done by the caller, for example by filtering on this column's ColumnName.
        ''' </summary>
        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return Me.dcChiavePadre
            End Get
        End Property

        ''' <summary>
        ''' DataTable.Select and DataView.RowFilter take the ColumnName string, not the accessor
        ''' name. Build filter text from ChiaveCustomColumn.ColumnName so it matches the actual
        ''' column even if the two names differ.
        ''' </summary>
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property

        ''' <summary>
        ''' An empty cell reads back through row(column) as DBNull.Value, not Nothing or zero.
        ''' Converting it straight to a number throws InvalidCastException, so test
        ''' row.IsNull(column) first.
        ''' </summary>
        Public ReadOnly Property Calc_PerdColumn() As DataColumn
            Get
                ' The plain indexer gives the current version of the cell. row(Calc_PerdColumn,
                ' DataRowVersion.Original) gives the value from before an edit, but a row in the
                ' Added state has no Original version to read.
                Return Me.dcCalc_Perd
            End Get
        End Property

        ''' <summary>
        ''' TipoIns is the only Tipo accessor in this upper part of the region. TipoPerd is declared
        ''' far below, after the _Ires pairs, so a search limited to the top misses it.
        ''' </summary>
        Public ReadOnly Property TipoInsColumn() As DataColumn
            Get
                Return Me.dcTipoIns
            End Get
        End Property

        ''' <summary>
        ''' UtiNoTass, UtiNoTassPrec and UtiNoTassFuturi are three independent cells that share a
        ''' stem. Each must be named through bridator own accessor.
        ''' </summary>
        Public ReadOnly Property UtiNoTassColumn() As DataColumn
            Get
                ' UtiNoTassFuturi, the third cell of this stem, is not declared next to these two
                ' but after PerdCorr_DaRF. A search for all three has to look there as well.
                Return Me.dcUtiNoTass
            End Get
        End Property

        ''' <summary>
        ''' Prec also occurs inside the PerdPrec, PerdPrecB and PerdPrecSIIQ, Magg and Banche names
        ''' and in AddIresPrec. A plain text search for Prec among accessor names therefore matches
        ''' fourteen accessors, this one included.
        ''' </summary>
        Public ReadOnly Property UtiNoTassPrecColumn() As DataColumn
            Get
                Return Me.dcUtiNoTassPrec
            End Get
        End Property

        ''' <summary>
        ''' The stems come in the order SIIQ, Magg, Banche, each as a _Lim column and then a _Piena
        ''' column. These are separate cells, so a total over both has to read and add the two.
        ''' </summary>
        Public ReadOnly Property PerdPrecSIIQ_LimColumn() As DataColumn
            Get
                ' Worked case: with 100 in PerdPrecSIIQ_Lim and 40 in PerdPrecSIIQ_Piena, the SIIQ
                ' total a caller builds is 140. If either cell is empty it reads as DBNull.Value,
                ' so test IsNull on each before adding.
                Return Me.dcPerdPrecSIIQ_Lim
            End Get
        End Property

        Public ReadOnly Property PerdPrecSIIQ_PienaColumn() As DataColumn
            Get
                Return Me.dcPerdPrecSIIQ_Piena
            End Get
        End Property

        ''' <summary>
        ''' Magg comes second here, after SIIQ, but the PerdLimit and PerdPiena blocks below put
        ''' Ires second. Index 1 counted from 0 lands on Magg in this set and on Ires in those
        ''' blocks, so pair these sets by name.
        ''' </summary>
        Public ReadOnly Property PerdPrecMagg_LimColumn() As DataColumn
            Get
                Return Me.dcPerdPrecMagg_Lim
            End Get
        End Property

        Public ReadOnly Property PerdPrecMagg_PienaColumn() As DataColumn
            Get
                Return Me.dcPerdPrecMagg_Piena
            End Get
        End Property

        ''' <summary>
        ''' Banche exists in this PerdPrec set but not in the PerdLimit or PerdPiena blocks. This
        ''' set has no Ires or AddIres cell, so the two families share only SIIQ and Magg.
        ''' </summary>
        Public ReadOnly Property PerdPrecBanche_LimColumn() As DataColumn
            Get
                Return Me.dcPerdPrecBanche_Lim
            End Get
        End Property

        Public ReadOnly Property PerdPrecBanche_PienaColumn() As DataColumn
            Get
                Return Me.dcPerdPrecBanche_Piena
            End Get
        End Property

        ''' <summary>
        ''' The sixteen accessors from here to PerdPienaB_AddIresColumn form four blocks: PerdLimit,
        ''' PerdLimitB, PerdPiena and PerdPienaB. Each block uses the suffixes SIIQ, Ires, Magg and
        ''' AddIres in that order. Code that pairs them by position depends on all four blocks
        ''' keeping that order.
        ''' </summary>
        Public ReadOnly Property PerdLimit_SIIQColumn() As DataColumn
            Get
                ' Worked case: counting from 0, position 2 is Magg in all four blocks.
                ' PerdLimit_MaggColumn therefore pairs with PerdLimitB_MaggColumn,
                ' PerdPiena_MaggColumn and PerdPienaB_MaggColumn, and position 3 likewise pairs
                ' the four AddIres cells.
                Return Me.dcPerdLimit_SIIQ
            End Get
        End Property

        Public ReadOnly Property PerdLimit_IresColumn() As DataColumn
            Get
                Return Me.dcPerdLimit_Ires
            End Get
        End Property

        Public ReadOnly Property PerdLimit_MaggColumn() As DataColumn
            Get
                Return Me.dcPerdLimit_Magg
            End Get
        End Property

        Public ReadOnly Property PerdLimit_AddIresColumn() As DataColumn
            Get
                Return Me.dcPerdLimit_AddIres
            End Get
        End Property

        ''' <summary>
        ''' The B block is a second, full set of four cells beside PerdLimit.
        ''' StartsWith("PerdLimit") on accessor names picks up all eight accessors of both blocks,
        ''' so code meant for only one block must also check for the B.
        ''' </summary>
        Public ReadOnly Property PerdLimitB_SIIQColumn() As DataColumn
            Get
                Return Me.dcPerdLimitB_SIIQ
            End Get
        End Property

        Public ReadOnly Property PerdLimitB_IresColumn() As DataColumn
            Get
                Return Me.dcPerdLimitB_Ires
            End Get
        End Property

        Public ReadOnly Property PerdLimitB_MaggColumn() As DataColumn
            Get
                Return Me.dcPerdLimitB_Magg
            End Get
        End Property

        Public ReadOnly Property PerdLimitB_AddIresColumn() As DataColumn
            Get
                Return Me.dcPerdLimitB_AddIres
            End Get
        End Property

        ''' <summary>
        ''' PerdPiena and PerdLimit share suffixes but not cells. A row can hold a SIIQ value in one
        ''' and nothing in the other, so each cell must be read and null-checked on its own.
        ''' </summary>
        Public ReadOnly Property PerdPiena_SIIQColumn() As DataColumn
            Get
                Return Me.dcPerdPiena_SIIQ
            End Get
        End Property

        Public ReadOnly Property PerdPiena_IresColumn() As DataColumn
            Get
                Return Me.dcPerdPiena_Ires
            End Get
        End Property

        Public ReadOnly Property PerdPiena_MaggColumn() As DataColumn
            Get
                Return Me.dcPerdPiena_Magg
            End Get
        End Property

        Public ReadOnly Property PerdPiena_AddIresColumn() As DataColumn
            Get
                Return Me.dcPerdPiena_AddIres
            End Get
        End Property

        ''' <summary>
        ''' StartsWith("PerdPiena") likewise matches both the PerdPiena and the PerdPienaB blocks,
        ''' eight accessors in all, so compare the whole stem when only one block is wanted.
        ''' </summary>
        Public ReadOnly Property PerdPienaB_SIIQColumn() As DataColumn
            Get
                Return Me.dcPerdPienaB_SIIQ
            End Get
        End Property

        Public ReadOnly Property PerdPienaB_IresColumn() As DataColumn
            Get
                Return Me.dcPerdPienaB_Ires
            End Get
        End Property

        Public ReadOnly Property PerdPienaB_MaggColumn() As DataColumn
            Get
                Return Me.dcPerdPienaB_Magg
            End Get
        End Property

        ''' <summary>
        ''' This is the last of the sixteen. A column added to one of the four blocks but not to the
        ''' others ends the one-to-one pairing that holds across all four now.
        ''' </summary>
        Public ReadOnly Property PerdPienaB_AddIresColumn() As DataColumn
            Get
                Return Me.dcPerdPienaB_AddIres
            End Get
        End Property

        ''' <summary>
        ''' The S45 group is one Cessione column plus exactly five CodFis columns, numbered 1 to 5.
        ''' A sixth value needs bridator own column and accessor.
        ''' </summary>
        Public ReadOnly Property S45CessioneColumn() As DataColumn
            Get
                ' Cessione is the only member of the S45 group without a number. Code that loops
                ' the CodFis numbers from 1 to 5 has to handle this cell separately.
                Return Me.dcS45Cessione
            End Get
        End Property

        ''' <summary>
        ''' The CodFis accessors put the number straight after the stem with no underscore, unlike
        ''' F_1 or S11Piena_1 further down. A name built as stem, underscore, number would not match
        ''' them.
        ''' </summary>
        Public ReadOnly Property S45CodFis1Column() As DataColumn
            Get
                Return Me.dcS45CodFis1
            End Get
        End Property

        Public ReadOnly Property S45CodFis2Column() As DataColumn
            Get
                Return Me.dcS45CodFis2
            End Get
        End Property

        Public ReadOnly Property S45CodFis3Column() As DataColumn
            Get
                Return Me.dcS45CodFis3
            End Get
        End Property

        Public ReadOnly Property S45CodFis4Column() As DataColumn
            Get
                Return Me.dcS45CodFis4
            End Get
        End Property

        ''' <summary>
        ''' Five is the upper end of the group. A counter that runs on to 6 builds S45CodFis6, a
        ''' name with no accessor here.
        ''' </summary>
        Public ReadOnly Property S45CodFis5Column() As DataColumn
            Get
                Return Me.dcS45CodFis5
            End Get
        End Property

        ''' <summary>
        ''' PerdPrec and PerdPrecB each have DaTN, DaGN and DaPN columns. PerdCorr, which follows,
        ''' has only DaTN and DaRF, so it does not mirror the other two.
        ''' </summary>
        Public ReadOnly Property PerdPrec_DaTNColumn() As DataColumn
            Get
                ' The same suffixes recur elsewhere with different spelling. S184DaTN and S184DaGN
                ' have no underscore, while S184_DaPN near the end has one, so matching on suffix
                ' text alone must allow for both forms.
                Return Me.dcPerdPrec_DaTN
            End Get
        End Property

        Public ReadOnly Property PerdPrec_DaGNColumn() As DataColumn
            Get
                Return Me.dcPerdPrec_DaGN
            End Get
        End Property

        Public ReadOnly Property PerdPrec_DaPNColumn() As DataColumn
            Get
                Return Me.dcPerdPrec_DaPN
            End Get
        End Property

        ''' <summary>
        ''' PerdPrecB repeats the three PerdPrec suffixes in the same order, DaTN, DaGN, DaPN. These
        ''' two sets can therefore be paired by position as well as by name.
        ''' </summary>
        Public ReadOnly Property PerdPrecB_DaTNColumn() As DataColumn
            Get
                Return Me.dcPerdPrecB_DaTN
            End Get
        End Property

        Public ReadOnly Property PerdPrecB_DaGNColumn() As DataColumn
            Get
                Return Me.dcPerdPrecB_DaGN
            End Get
        End Property

        Public ReadOnly Property PerdPrecB_DaPNColumn() As DataColumn
            Get
                Return Me.dcPerdPrecB_DaPN
            End Get
        End Property

        ''' <summary>
        ''' PerdCorr_DaTN pairs by name with PerdPrec_DaTN and PerdPrecB_DaTN. PerdCorr_DaRF has no
        ''' partner in either of those sets.
        ''' </summary>
        Public ReadOnly Property PerdCorr_DaTNColumn() As DataColumn
            Get
                Return Me.dcPerdCorr_DaTN
            End Get
        End Property

        Public ReadOnly Property PerdCorr_DaRFColumn() As DataColumn
            Get
                Return Me.dcPerdCorr_DaRF
            End Get
        End Property

        ''' <summary>
        ''' This is the third UtiNoTass cell. It is declared here, apart from UtiNoTass and
        ''' UtiNoTassPrec at the top, and is read and written independently of them.
        ''' </summary>
        Public ReadOnly Property UtiNoTassFuturiColumn() As DataColumn
            Get
                Return Me.dcUtiNoTassFuturi
            End Get
        End Property

        ''' <summary>
        ''' CompNeg stands alone, with no _Ires, _Z or _ZTrust accessor sharing its stem.
        ''' </summary>
        Public ReadOnly Property CompNegColumn() As DataColumn
            Get
                Return Me.dcCompNeg
            End Get
        End Property

        ''' <summary>
        ''' ACE appears only under S113. S114 instead has CalcRendTot, _RendTot and AddBanche, so
        ''' the two blocks share just EccRip, CalcEcc and EcccreIRAP.
        ''' </summary>
        Public ReadOnly Property S113ACEColumn() As DataColumn
            Get
                Return Me.dcS113ACE
            End Get
        End Property

        ''' <summary>
        ''' The S113 block lists CalcEcc before EccRip, but the S114 block below lists EccRip before
        ''' CalcEcc. The two blocks cannot be matched up by position.
        ''' </summary>
        Public ReadOnly Property S113CalcEccColumn() As DataColumn
            Get
                ' CalcEcc is at index 1 here and index 3 in S114, both counted from 0, so a shared
                ' index would read the wrong cell of the other block.
                Return Me.dcS113CalcEcc
            End Get
        End Property

        Public ReadOnly Property S113EcccreIRAPColumn() As DataColumn
            Get
                ' EcccreIRAP is third in the S113 block but fifth in S114, a further case where
                ' the two blocks line up only by name.
                Return Me.dcS113EcccreIRAP
            End Get
        End Property

        Public ReadOnly Property S113EccRipColumn() As DataColumn
            Get
                Return Me.dcS113EccRip
            End Get
        End Property

        ''' <summary>
        ''' S114CalcRendTot and S114_RendTot differ only by the Calc prefix and an underscore. They
        ''' are separate cells and easy to confuse.
        ''' </summary>
        Public ReadOnly Property S114CalcRendTotColumn() As DataColumn
            Get
                Return Me.dcS114CalcRendTot
            End Get
        End Property

        Public ReadOnly Property S114_RendTotColumn() As DataColumn
            Get
                ' StartsWith("S114_") matches only this accessor, because every other S114 name
                ' runs straight on from the number. S113_DaPN, S166_DaPN and S184_DaPN follow the
                ' same underscore pattern as this one.
                Return Me.dcS114_RendTot
            End Get
        End Property

        Public ReadOnly Property S114EccRipColumn() As DataColumn
            Get
                Return Me.dcS114EccRip
            End Get
        End Property

        Public ReadOnly Property S114CalcEccColumn() As DataColumn
            Get
                Return Me.dcS114CalcEcc
            End Get
        End Property

        Public ReadOnly Property S114EcccreIRAPColumn() As DataColumn
            Get
                Return Me.dcS114EcccreIRAP
            End Get
        End Property

        Public ReadOnly Property S114AddBancheColumn() As DataColumn
            Get
                ' AddBanche is the last S114 accessor and has no S113 counterpart, so a loop
                ' driven by S113 names never reaches it.
                Return Me.dcS114AddBanche
            End Get
        End Property

        ''' <summary>
        ''' The S184 columns are separate cells. Any total among them, such as TotAgev or
        ''' TotAgevAcc, is stored as bridator own value and is not recomputed when the other cells
        ''' change.
        ''' </summary>
        Public ReadOnly Property S184DaRNColumn() As DataColumn
            Get
                ' S184 holds seventeen accessors here, from DaRN to TotAgevAcc. S184_DaPN, with
                ' its underscore, is declared far below, and PerdZFU_S184c6 to c8 carry S184 in
                ' the middle of the name, so StartsWith("S184") does not find those three.
                Return Me.dcS184DaRN
            End Get
        End Property

        Public ReadOnly Property S184DaTNColumn() As DataColumn
            Get
                Return Me.dcS184DaTN
            End Get
        End Property

        Public ReadOnly Property S184DaGNColumn() As DataColumn
            Get
                Return Me.dcS184DaGN
            End Get
        End Property

        ''' <summary>
        ''' TotDiff_Z and TotDiffTrust_Z further down are separate columns from S184Diff, and
        ''' writing one fills neither of the others.
        ''' </summary>
        Public ReadOnly Property S184DiffColumn() As DataColumn
            Get
                Return Me.dcS184Diff
            End Get
        End Property

        ''' <summary>
        ''' ReddEse_RF and ReddEse_RH spell the stem ReddEse, with a trailing e, while the _Z group
        ''' below uses ReddEs. A text search on one spelling misses the other.
        ''' </summary>
        Public ReadOnly Property S184ReddEse_RFColumn() As DataColumn
            Get
                Return Me.dcS184ReddEse_RF
            End Get
        End Property

        Public ReadOnly Property S184ReddEse_RHColumn() As DataColumn
            Get
                Return Me.dcS184ReddEse_RH
            End Get
        End Property

        Public ReadOnly Property S184FruitoColumn() As DataColumn
            Get
                Return Me.dcS184Fruito
            End Get
        End Property

        Public ReadOnly Property S184TotAgevColumn() As DataColumn
            Get
                Return Me.dcS184TotAgev
            End Get
        End Property

        ''' <summary>
        ''' Perdite and Perdite_RHOrd are two cells. PerdRHOrd_Z and its flag below are two more,
        ''' and none of the four is derived from another by these getters.
        ''' </summary>
        Public ReadOnly Property S184PerditeColumn() As DataColumn
            Get
                Return Me.dcS184Perdite
            End Get
        End Property

        Public ReadOnly Property S184Perdite_RHOrdColumn() As DataColumn
            Get
                Return Me.dcS184Perdite_RHOrd
            End Get
        End Property

        Public ReadOnly Property S184TraspStradaColumn() As DataColumn
            Get
                Return Me.dcS184TraspStrada
            End Get
        End Property

        Public ReadOnly Property S184LimDedColumn() As DataColumn
            Get
                Return Me.dcS184LimDed
            End Get
        End Property

        Public ReadOnly Property S184TotDipColumn() As DataColumn
            Get
                Return Me.dcS184TotDip
            End Get
        End Property

        Public ReadOnly Property S184GGColumn() As DataColumn
            Get
                Return Me.dcS184GG
            End Get
        End Property

        ''' <summary>
        ''' LimDed, LimMaxDed and LimMaxDedRes are three separate cells. StartsWith("S184LimMaxDed")
        ''' matches the last two, and StartsWith("S184LimDed") matches only the first.
        ''' </summary>
        Public ReadOnly Property S184LimMaxDedColumn() As DataColumn
            Get
                Return Me.dcS184LimMaxDed
            End Get
        End Property

        Public ReadOnly Property S184LimMaxDedResColumn() As DataColumn
            Get
                Return Me.dcS184LimMaxDedRes
            End Get
        End Property

        ''' <summary>
        ''' TotAgevAcc_Z, TotAgev_Z and TotAgev_ZTrust further down are other cells. These getters
        ''' do not link them to S184TotAgev or S184TotAgevAcc.
        ''' </summary>
        Public ReadOnly Property S184TotAgevAccColumn() As DataColumn
            Get
                Return Me.dcS184TotAgevAcc
            End Get
        End Property

        ''' <summary>
        ''' S166, S168, S168B and S173 each use the same three columns in the same order: IIPer,
        ''' then IPer, then the plain stem.
        ''' </summary>
        Public ReadOnly Property S166IIPerColumn() As DataColumn
            Get
                ' Worked case: with three accessors per stem in a fixed order, stem k of this
                ' twelve-accessor run sits at positions 3k, 3k+1 and 3k+2. S168B is stem 2, giving
                ' positions 6, 7 and 8.
                Return Me.dcS166IIPer
            End Get
        End Property

        Public ReadOnly Property S166IPerColumn() As DataColumn
            Get
                Return Me.dcS166IPer
            End Get
        End Property

        Public ReadOnly Property S166Column() As DataColumn
            Get
                Return Me.dcS166
            End Get
        End Property

        ''' <summary>
        ''' StartsWith("S168") also matches the S168B accessors, six in total instead of three.
        ''' Compare the whole stem when only S168 is wanted.
        ''' </summary>
        Public ReadOnly Property S168IIPerColumn() As DataColumn
            Get
                Return Me.dcS168IIPer
            End Get
        End Property

        Public ReadOnly Property S168IPerColumn() As DataColumn
            Get
                Return Me.dcS168IPer
            End Get
        End Property

        Public ReadOnly Property S168Column() As DataColumn
            Get
                Return Me.dcS168
            End Get
        End Property

        ''' <summary>
        ''' S168B keeps the IIPer, IPer, plain order, so it pairs with S168 slot by slot.
        ''' </summary>
        Public ReadOnly Property S168BIIPerColumn() As DataColumn
            Get
                Return Me.dcS168BIIPer
            End Get
        End Property

        Public ReadOnly Property S168BIPerColumn() As DataColumn
            Get
                Return Me.dcS168BIPer
            End Get
        End Property

        Public ReadOnly Property S168BColumn() As DataColumn
            Get
                Return Me.dcS168B
            End Get
        End Property

        ''' <summary>
        ''' Of these four stems, only S166 has a _DaPN accessor further down. S168, S168B and S173
        ''' have none.
        ''' </summary>
        Public ReadOnly Property S173IIPerColumn() As DataColumn
            Get
                Return Me.dcS173IIPer
            End Get
        End Property

        Public ReadOnly Property S173IPerColumn() As DataColumn
            Get
                Return Me.dcS173IPer
            End Get
        End Property

        Public ReadOnly Property S173Column() As DataColumn
            Get
                Return Me.dcS173
            End Get
        End Property

        ''' <summary>
        ''' The NoLimit columns come in the order H, F, G, C, and the PerdDa columns below come in
        ''' the order RF, RC, RH, RD, RG. Code that pairs columns across sets must match them by
        ''' name, not by position.
        ''' </summary>
        Public ReadOnly Property NoLimitHColumn() As DataColumn
            Get
                ' Worked case: NoLimitH is first here, but in the numbered F_, G_, H_, C_ set
                ' below, H comes third after F and G. Index 0 is H in this list and F in that one.
                Return Me.dcNoLimitH
            End Get
        End Property

        Public ReadOnly Property NoLimitFColumn() As DataColumn
            Get
                Return Me.dcNoLimitF
            End Get
        End Property

        Public ReadOnly Property NoLimitGColumn() As DataColumn
            Get
                Return Me.dcNoLimitG
            End Get
        End Property

        ''' <summary>
        ''' There are four NoLimit cells and five PerdDa cells. A loop that walks both lists with
        ''' one index runs out on NoLimit after four steps.
        ''' </summary>
        Public ReadOnly Property NoLimitCColumn() As DataColumn
            Get
                Return Me.dcNoLimitC
            End Get
        End Property

        ''' <summary>
        ''' PerdDaRF_Ires to PerdDaRG_Ires below repeat these five in the same RF, RC, RH, RD, RG
        ''' order. The plain list and the _Ires list can therefore be paired by position.
        ''' </summary>
        Public ReadOnly Property PerdDaRFColumn() As DataColumn
            Get
                Return Me.dcPerdDaRF
            End Get
        End Property

        Public ReadOnly Property PerdDaRCColumn() As DataColumn
            Get
                Return Me.dcPerdDaRC
            End Get
        End Property

        Public ReadOnly Property PerdDaRHColumn() As DataColumn
            Get
                Return Me.dcPerdDaRH
            End Get
        End Property

        Public ReadOnly Property PerdDaRDColumn() As DataColumn
            Get
                Return Me.dcPerdDaRD
            End Get
        End Property

        ''' <summary>
        ''' PerdRG_Z, PerdRG_ZTrust, ReddDaRG and RG_Z also carry RG in their names, but they are
        ''' other cells and these getters do not tie them to PerdDaRG.
        ''' </summary>
        Public ReadOnly Property PerdDaRGColumn() As DataColumn
            Get
                Return Me.dcPerdDaRG
            End Get
        End Property

        ''' <summary>
        ''' Only the c6, c7 and c8 slots of PerdZFU_S184 exist here.
        ''' </summary>
        Public ReadOnly Property PerdZFU_S184c6Column() As DataColumn
            Get
                ' A loop over this group starts at 6, not 1. Asking for c1 to c5 finds no
                ' accessor, and c9 is past the end.
                Return Me.dcPerdZFU_S184c6
            End Get
        End Property

        Public ReadOnly Property PerdZFU_S184c7Column() As DataColumn
            Get
                Return Me.dcPerdZFU_S184c7
            End Get
        End Property

        Public ReadOnly Property PerdZFU_S184c8Column() As DataColumn
            Get
                Return Me.dcPerdZFU_S184c8
            End Get
        End Property

        ''' <summary>
        ''' The numbers are not contiguous. F and G have no _2, H has no _4 and C has no _3, and the
        ''' _Ires set repeats the same gaps. A loop that builds names from a counter would ask for
        ''' columns that have no accessor here.
        ''' </summary>
        Public ReadOnly Property F_1Column() As DataColumn
            Get
                ' Worked case: a loop For i = 1 To 6 over F asks for F_1 to F_6, but only F_1,
                ' F_3, F_4 and F_5 exist, so F_2 and F_6 are missing. F and G stop at _5, while H
                ' and C reach _6.
                Return Me.dcF_1
            End Get
        End Property

        Public ReadOnly Property F_3Column() As DataColumn
            Get
                Return Me.dcF_3
            End Get
        End Property

        Public ReadOnly Property F_4Column() As DataColumn
            Get
                Return Me.dcF_4
            End Get
        End Property

        Public ReadOnly Property F_5Column() As DataColumn
            Get
                Return Me.dcF_5
            End Get
        End Property

        ''' <summary>
        ''' G has the same four numbers as F, namely 1, 3, 4 and 5, so F and G can be paired slot by
        ''' slot.
        ''' </summary>
        Public ReadOnly Property G_1Column() As DataColumn
            Get
                Return Me.dcG_1
            End Get
        End Property

        Public ReadOnly Property G_3Column() As DataColumn
            Get
                Return Me.dcG_3
            End Get
        End Property

        Public ReadOnly Property G_4Column() As DataColumn
            Get
                Return Me.dcG_4
            End Get
        End Property

        Public ReadOnly Property G_5Column() As DataColumn
            Get
                Return Me.dcG_5
            End Get
        End Property

        ''' <summary>
        ''' H has five slots, 1, 2, 3, 5 and 6. C also has five, 1, 2, 4, 5 and 6. The two groups
        ''' share 1, 2, 5 and 6 but differ at 3 and 4.
        ''' </summary>
        Public ReadOnly Property H_1Column() As DataColumn
            Get
                Return Me.dcH_1
            End Get
        End Property

        Public ReadOnly Property H_2Column() As DataColumn
            Get
                Return Me.dcH_2
            End Get
        End Property

        Public ReadOnly Property H_3Column() As DataColumn
            Get
                Return Me.dcH_3
            End Get
        End Property

        Public ReadOnly Property H_5Column() As DataColumn
            Get
                Return Me.dcH_5
            End Get
        End Property

        Public ReadOnly Property H_6Column() As DataColumn
            Get
                Return Me.dcH_6
            End Get
        End Property

        ''' <summary>
        ''' Eighteen accessors run from F_1 to C_6: four for F, four for G, five for H and five for
        ''' C.
        ''' </summary>
        Public ReadOnly Property C_1Column() As DataColumn
            Get
                Return Me.dcC_1
            End Get
        End Property

        Public ReadOnly Property C_2Column() As DataColumn
            Get
                Return Me.dcC_2
            End Get
        End Property

        Public ReadOnly Property C_4Column() As DataColumn
            Get
                Return Me.dcC_4
            End Get
        End Property

        Public ReadOnly Property C_5Column() As DataColumn
            Get
                Return Me.dcC_5
            End Get
        End Property

        Public ReadOnly Property C_6Column() As DataColumn
            Get
                Return Me.dcC_6
            End Get
        End Property

        ''' <summary>
        ''' S11Piena, PerdIll and TotPerdite each have six numbered slots, _1 to _6, with no gaps.
        ''' Each is mirrored slot by slot in the _Ires set.
        ''' </summary>
        Public ReadOnly Property S11Piena_1Column() As DataColumn
            Get
                ' Because these three groups have no gaps, For i = 1 To 6 finds every slot.
                ' StartsWith("S11Piena") also matches the six _Ires slots, S11PienaMan and
                ' S11Piena, fourteen accessors in all.
                Return Me.dcS11Piena_1
            End Get
        End Property

        Public ReadOnly Property S11Piena_2Column() As DataColumn
            Get
                Return Me.dcS11Piena_2
            End Get
        End Property

        Public ReadOnly Property S11Piena_3Column() As DataColumn
            Get
                Return Me.dcS11Piena_3
            End Get
        End Property

        Public ReadOnly Property S11Piena_4Column() As DataColumn
            Get
                Return Me.dcS11Piena_4
            End Get
        End Property

        Public ReadOnly Property S11Piena_5Column() As DataColumn
            Get
                Return Me.dcS11Piena_5
            End Get
        End Property

        Public ReadOnly Property S11Piena_6Column() As DataColumn
            Get
                Return Me.dcS11Piena_6
            End Get
        End Property

        ''' <summary>
        ''' PerdIll_ZTrust and DiCuiIll_Z further down are separate from these six cells and from
        ''' their _Ires copies.
        ''' </summary>
        Public ReadOnly Property PerdIll_1Column() As DataColumn
            Get
                Return Me.dcPerdIll_1
            End Get
        End Property

        Public ReadOnly Property PerdIll_2Column() As DataColumn
            Get
                Return Me.dcPerdIll_2
            End Get
        End Property

        Public ReadOnly Property PerdIll_3Column() As DataColumn
            Get
                Return Me.dcPerdIll_3
            End Get
        End Property

        Public ReadOnly Property PerdIll_4Column() As DataColumn
            Get
                Return Me.dcPerdIll_4
            End Get
        End Property

        Public ReadOnly Property PerdIll_5Column() As DataColumn
            Get
                Return Me.dcPerdIll_5
            End Get
        End Property

        Public ReadOnly Property PerdIll_6Column() As DataColumn
            Get
                Return Me.dcPerdIll_6
            End Get
        End Property

        ''' <summary>
        ''' TotPerdite_k is held as its own cell. These getters do not add PerdIll_k or S11Piena_k
        ''' into it, so code that expects it to match them has to write it.
        ''' </summary>
        Public ReadOnly Property TotPerdite_1Column() As DataColumn
            Get
                Return Me.dcTotPerdite_1
            End Get
        End Property

        Public ReadOnly Property TotPerdite_2Column() As DataColumn
            Get
                Return Me.dcTotPerdite_2
            End Get
        End Property

        Public ReadOnly Property TotPerdite_3Column() As DataColumn
            Get
                Return Me.dcTotPerdite_3
            End Get
        End Property

        Public ReadOnly Property TotPerdite_4Column() As DataColumn
            Get
                Return Me.dcTotPerdite_4
            End Get
        End Property

        Public ReadOnly Property TotPerdite_5Column() As DataColumn
            Get
                Return Me.dcTotPerdite_5
            End Get
        End Property

        Public ReadOnly Property TotPerdite_6Column() As DataColumn
            Get
                Return Me.dcTotPerdite_6
            End Get
        End Property

        ''' <summary>
        ''' H_MaxPerd is a single cell, not one of the numbered H slots. StartsWith("H_") picks it
        ''' up along with the numbered slots, H_1DaRH and their _Ires copies, fourteen accessors in
        ''' all.
        ''' </summary>
        Public ReadOnly Property H_MaxPerdColumn() As DataColumn
            Get
                Return Me.dcH_MaxPerd
            End Get
        End Property

        ''' <summary>
        ''' ReddDaRF with ReddImpDaRF, and ReddDaRG with ReddImpDaRG, are the only two such pairs.
        ''' No RC, RH or RD pair exists among these accessors.
        ''' </summary>
        Public ReadOnly Property ReddDaRFColumn() As DataColumn
            Get
                Return Me.dcReddDaRF
            End Get
        End Property

        Public ReadOnly Property ReddImpDaRFColumn() As DataColumn
            Get
                Return Me.dcReddImpDaRF
            End Get
        End Property

        Public ReadOnly Property ReddDaRGColumn() As DataColumn
            Get
                Return Me.dcReddDaRG
            End Get
        End Property

        Public ReadOnly Property ReddImpDaRGColumn() As DataColumn
            Get
                Return Me.dcReddImpDaRG
            End Get
        End Property

        ''' <summary>
        ''' These five _Ires cells keep the order of PerdDaRF to PerdDaRG, so position k in one list
        ''' names the same letter pair as position k in the other.
        ''' </summary>
        Public ReadOnly Property PerdDaRF_IresColumn() As DataColumn
            Get
                Return Me.dcPerdDaRF_Ires
            End Get
        End Property

        Public ReadOnly Property PerdDaRC_IresColumn() As DataColumn
            Get
                Return Me.dcPerdDaRC_Ires
            End Get
        End Property

        Public ReadOnly Property PerdDaRH_IresColumn() As DataColumn
            Get
                Return Me.dcPerdDaRH_Ires
            End Get
        End Property

        Public ReadOnly Property PerdDaRD_IresColumn() As DataColumn
            Get
                Return Me.dcPerdDaRD_Ires
            End Get
        End Property

        Public ReadOnly Property PerdDaRG_IresColumn() As DataColumn
            Get
                Return Me.dcPerdDaRG_Ires
            End Get
        End Property

        ''' <summary>
        ''' From here to TotPerdite_6_IresColumn, every accessor matches one without the _Ires
        ''' suffix, with the same numbers skipped. A column added to only one of the two sets leaves
        ''' them out of step.
        ''' </summary>
        Public ReadOnly Property F_1_IresColumn() As DataColumn
            Get
                ' Worked case: F_3_Ires is second in its list, just as F_3 is, because both lists
                ' skip F_2. Pairing by position and pairing by number agree only while the gaps
                ' stay identical.
                Return Me.dcF_1_Ires
            End Get
        End Property

        Public ReadOnly Property F_3_IresColumn() As DataColumn
            Get
                Return Me.dcF_3_Ires
            End Get
        End Property

        Public ReadOnly Property F_4_IresColumn() As DataColumn
            Get
                Return Me.dcF_4_Ires
            End Get
        End Property

        Public ReadOnly Property F_5_IresColumn() As DataColumn
            Get
                Return Me.dcF_5_Ires
            End Get
        End Property

        Public ReadOnly Property G_1_IresColumn() As DataColumn
            Get
                Return Me.dcG_1_Ires
            End Get
        End Property

        Public ReadOnly Property G_3_IresColumn() As DataColumn
            Get
                Return Me.dcG_3_Ires
            End Get
        End Property

        Public ReadOnly Property G_4_IresColumn() As DataColumn
            Get
                Return Me.dcG_4_Ires
            End Get
        End Property

        Public ReadOnly Property G_5_IresColumn() As DataColumn
            Get
                Return Me.dcG_5_Ires
            End Get
        End Property

        ''' <summary>
        ''' As with the plain H slots, there is no H_4_Ires, so a loop over H must skip 4 in both
        ''' lists.
        ''' </summary>
        Public ReadOnly Property H_1_IresColumn() As DataColumn
            Get
                Return Me.dcH_1_Ires
            End Get
        End Property

        Public ReadOnly Property H_2_IresColumn() As DataColumn
            Get
                Return Me.dcH_2_Ires
            End Get
        End Property

        Public ReadOnly Property H_3_IresColumn() As DataColumn
            Get
                Return Me.dcH_3_Ires
            End Get
        End Property

        Public ReadOnly Property H_5_IresColumn() As DataColumn
            Get
                Return Me.dcH_5_Ires
            End Get
        End Property

        Public ReadOnly Property H_6_IresColumn() As DataColumn
            Get
                Return Me.dcH_6_Ires
            End Get
        End Property

        ''' <summary>
        ''' C_3_Ires does not exist, matching the missing C_3. A counter over C must skip 3 in both
        ''' lists.
        ''' </summary>
        Public ReadOnly Property C_1_IresColumn() As DataColumn
            Get
                Return Me.dcC_1_Ires
            End Get
        End Property

        Public ReadOnly Property C_2_IresColumn() As DataColumn
            Get
                Return Me.dcC_2_Ires
            End Get
        End Property

        Public ReadOnly Property C_4_IresColumn() As DataColumn
            Get
                Return Me.dcC_4_Ires
            End Get
        End Property

        Public ReadOnly Property C_5_IresColumn() As DataColumn
            Get
                Return Me.dcC_5_Ires
            End Get
        End Property

        Public ReadOnly Property C_6_IresColumn() As DataColumn
            Get
                Return Me.dcC_6_Ires
            End Get
        End Property

        ''' <summary>
        ''' These six slots have no gaps, so S11Piena_k_Ires pairs with S11Piena_k for every k from
        ''' 1 to 6.
        ''' </summary>
        Public ReadOnly Property S11Piena_1_IresColumn() As DataColumn
            Get
                Return Me.dcS11Piena_1_Ires
            End Get
        End Property

        Public ReadOnly Property S11Piena_2_IresColumn() As DataColumn
            Get
                Return Me.dcS11Piena_2_Ires
            End Get
        End Property

        Public ReadOnly Property S11Piena_3_IresColumn() As DataColumn
            Get
                Return Me.dcS11Piena_3_Ires
            End Get
        End Property

        Public ReadOnly Property S11Piena_4_IresColumn() As DataColumn
            Get
                Return Me.dcS11Piena_4_Ires
            End Get
        End Property

        Public ReadOnly Property S11Piena_5_IresColumn() As DataColumn
            Get
                Return Me.dcS11Piena_5_Ires
            End Get
        End Property

        Public ReadOnly Property S11Piena_6_IresColumn() As DataColumn
            Get
                Return Me.dcS11Piena_6_Ires
            End Get
        End Property

        Public ReadOnly Property PerdIll_1_IresColumn() As DataColumn
            Get
                Return Me.dcPerdIll_1_Ires
            End Get
        End Property

        Public ReadOnly Property PerdIll_2_IresColumn() As DataColumn
            Get
                Return Me.dcPerdIll_2_Ires
            End Get
        End Property

        Public ReadOnly Property PerdIll_3_IresColumn() As DataColumn
            Get
                Return Me.dcPerdIll_3_Ires
            End Get
        End Property

        Public ReadOnly Property PerdIll_4_IresColumn() As DataColumn
            Get
                Return Me.dcPerdIll_4_Ires
            End Get
        End Property

        Public ReadOnly Property PerdIll_5_IresColumn() As DataColumn
            Get
                Return Me.dcPerdIll_5_Ires
            End Get
        End Property

        Public ReadOnly Property PerdIll_6_IresColumn() As DataColumn
            Get
                Return Me.dcPerdIll_6_Ires
            End Get
        End Property

        ''' <summary>
        ''' After TotPerdite_6_Ires, further _Ires cells appear only as pairs next to E21, S284 and
        ''' E22, in the run from H_MaxPerd_Ires to ReddImpDaRG_Ires, and beside F_1DaRF and H_1DaRH.
        ''' </summary>
        Public ReadOnly Property TotPerdite_1_IresColumn() As DataColumn
            Get
                Return Me.dcTotPerdite_1_Ires
            End Get
        End Property

        Public ReadOnly Property TotPerdite_2_IresColumn() As DataColumn
            Get
                Return Me.dcTotPerdite_2_Ires
            End Get
        End Property

        Public ReadOnly Property TotPerdite_3_IresColumn() As DataColumn
            Get
                Return Me.dcTotPerdite_3_Ires
            End Get
        End Property

        Public ReadOnly Property TotPerdite_4_IresColumn() As DataColumn
            Get
                Return Me.dcTotPerdite_4_Ires
            End Get
        End Property

        Public ReadOnly Property TotPerdite_5_IresColumn() As DataColumn
            Get
                Return Me.dcTotPerdite_5_Ires
            End Get
        End Property

        Public ReadOnly Property TotPerdite_6_IresColumn() As DataColumn
            Get
                Return Me.dcTotPerdite_6_Ires
            End Get
        End Property

        ''' <summary>
        ''' PerdNoRip and PerdRicSocCed have no _Ires, _Z or _ZTrust partner among these accessors.
        ''' </summary>
        Public ReadOnly Property PerdNoRipColumn() As DataColumn
            Get
                Return Me.dcPerdNoRip
            End Get
        End Property

        Public ReadOnly Property PerdRicSocCedColumn() As DataColumn
            Get
                Return Me.dcPerdRicSocCed
            End Get
        End Property

        ''' <summary>
        ''' Flag comes at the end of this name, while FlagEdit and the two _Z flags put it at the
        ''' start. StartsWith("Flag") misses this accessor, and with the default case-sensitive
        ''' comparison it also misses FLAG.
        ''' </summary>
        Public ReadOnly Property ProspRS_FlagColumn() As DataColumn
            Get
                Return Me.dcProspRS_Flag
            End Get
        End Property

        ''' <summary>
        ''' S2PerdNoLimMan and S2PerdNoLim are two separate cells. Writing one leaves the other
        ''' unchanged, and the same holds for S10LimMan with S10Lim and S11PienaMan with S11Piena.
        ''' </summary>
        Public ReadOnly Property S2PerdNoLimManColumn() As DataColumn
            Get
                ' Each Man accessor comes right before its plain partner here, and S10LimMan with
                ' S10Lim and S11PienaMan with S11Piena keep the same order.
                Return Me.dcS2PerdNoLimMan
            End Get
        End Property

        Public ReadOnly Property S2PerdNoLimColumn() As DataColumn
            Get
                Return Me.dcS2PerdNoLim
            End Get
        End Property

        ''' <summary>
        ''' E21, S284 and E22 are each followed at once by their _Ires column. AddIresPrec, just
        ''' after them, has no such pair.
        ''' </summary>
        Public ReadOnly Property E21Column() As DataColumn
            Get
                ' In this run of six, positions 0, 2 and 4 are the plain cells and positions 1, 3
                ' and 5 are their _Ires cells, so a step of two walks one kind only.
                Return Me.dcE21
            End Get
        End Property

        Public ReadOnly Property E21_IresColumn() As DataColumn
            Get
                Return Me.dcE21_Ires
            End Get
        End Property

        Public ReadOnly Property S284Column() As DataColumn
            Get
                Return Me.dcS284
            End Get
        End Property

        Public ReadOnly Property S284_IresColumn() As DataColumn
            Get
                Return Me.dcS284_Ires
            End Get
        End Property

        Public ReadOnly Property E22Column() As DataColumn
            Get
                Return Me.dcE22
            End Get
        End Property

        Public ReadOnly Property E22_IresColumn() As DataColumn
            Get
                Return Me.dcE22_Ires
            End Get
        End Property

        ''' <summary>
        ''' Ires sits inside this name rather than as an _Ires suffix. EndsWith("_Ires") does not
        ''' catch it, while Contains("Ires") does, together with every Ires-suffixed accessor.
        ''' </summary>
        Public ReadOnly Property AddIresPrecColumn() As DataColumn
            Get
                Return Me.dcAddIresPrec
            End Get
        End Property

        ''' <summary>
        ''' H_MaxPerd, ReddDaRF, ReddImpDaRF, ReddDaRG and ReddImpDaRG appear here in the same order
        ''' as their non-_Ires columns further up.
        ''' </summary>
        Public ReadOnly Property H_MaxPerd_IresColumn() As DataColumn
            Get
                ' Position k in this run matches position k in the run from H_MaxPerd to
                ' ReddImpDaRG. For example, ReddDaRG_Ires, the fourth, pairs with ReddDaRG.
                Return Me.dcH_MaxPerd_Ires
            End Get
        End Property

        Public ReadOnly Property ReddDaRF_IresColumn() As DataColumn
            Get
                Return Me.dcReddDaRF_Ires
            End Get
        End Property

        Public ReadOnly Property ReddImpDaRF_IresColumn() As DataColumn
            Get
                Return Me.dcReddImpDaRF_Ires
            End Get
        End Property

        Public ReadOnly Property ReddDaRG_IresColumn() As DataColumn
            Get
                Return Me.dcReddDaRG_Ires
            End Get
        End Property

        Public ReadOnly Property ReddImpDaRG_IresColumn() As DataColumn
            Get
                Return Me.dcReddImpDaRG_Ires
            End Get
        End Property

        ''' <summary>
        ''' TipoPerd is a separate column from TipoIns near the top.
        ''' </summary>
        Public ReadOnly Property TipoPerdColumn() As DataColumn
            Get
                ' TipoIns and TipoPerd are both columns of this table. Passing the wrong one of
                ' the two to the row indexer returns a valid but different cell, and no error is
                ' raised.
                Return Me.dcTipoPerd
            End Get
        End Property

        ''' <summary>
        ''' S9 has Lim and Piena cells. S10 has PresPer, LimMan and Lim, and S11 has PresPer,
        ''' PienaMan and Piena, so the Lim side continues under S10 and the Piena side under S11.
        ''' </summary>
        Public ReadOnly Property S9MisuraLimColumn() As DataColumn
            Get
                Return Me.dcS9MisuraLim
            End Get
        End Property

        Public ReadOnly Property S9MisuraPienaColumn() As DataColumn
            Get
                Return Me.dcS9MisuraPiena
            End Get
        End Property

        ''' <summary>
        ''' S10PresPer and S11PresPer share a suffix but are separate cells, each read through its
        ''' own accessor.
        ''' </summary>
        Public ReadOnly Property S10PresPerColumn() As DataColumn
            Get
                Return Me.dcS10PresPer
            End Get
        End Property

        Public ReadOnly Property S10LimManColumn() As DataColumn
            Get
                Return Me.dcS10LimMan
            End Get
        End Property

        Public ReadOnly Property S10LimColumn() As DataColumn
            Get
                Return Me.dcS10Lim
            End Get
        End Property

        Public ReadOnly Property S11PresPerColumn() As DataColumn
            Get
                Return Me.dcS11PresPer
            End Get
        End Property

        Public ReadOnly Property S11PienaManColumn() As DataColumn
            Get
                Return Me.dcS11PienaMan
            End Get
        End Property

        Public ReadOnly Property S11PienaColumn() As DataColumn
            Get
                Return Me.dcS11Piena
            End Get
        End Property

        ''' <summary>
        ''' RF_Z and RG_Z are bare letter pairs with _Z. ReddEsRF_Z, PerdRF_Z and the ZTrust cells
        ''' carry the same letters but are other columns.
        ''' </summary>
        Public ReadOnly Property RF_ZColumn() As DataColumn
            Get
                Return Me.dcRF_Z
            End Get
        End Property

        Public ReadOnly Property RG_ZColumn() As DataColumn
            Get
                Return Me.dcRG_Z
            End Get
        End Property

        Public ReadOnly Property DiCuiIll_ZColumn() As DataColumn
            Get
                Return Me.dcDiCuiIll_Z
            End Get
        End Property

        ''' <summary>
        ''' TotAgevAcc_Z has no _ZTrust partner, while TotAgev_Z below has TotAgev_ZTrust.
        ''' </summary>
        Public ReadOnly Property TotAgevAcc_ZColumn() As DataColumn
            Get
                Return Me.dcTotAgevAcc_Z
            End Get
        End Property

        Public ReadOnly Property RH16_ZColumn() As DataColumn
            Get
                Return Me.dcRH16_Z
            End Get
        End Property

        Public ReadOnly Property TotDiff_ZColumn() As DataColumn
            Get
                Return Me.dcTotDiff_Z
            End Get
        End Property

        Public ReadOnly Property TotDiffTrust_ZColumn() As DataColumn
            Get
                ' Trust sits before _Z in this name, whereas the pairs below end in _ZTrust.
                ' EndsWith("_ZTrust") misses this accessor, and EndsWith("_Z") catches it.
                Return Me.dcTotDiffTrust_Z
            End Get
        End Property

        ''' <summary>
        ''' From here on, several _Z columns have a matching _ZTrust column. Each pair is two
        ''' independent cells, and updating the _Z one does not carry over.
        ''' </summary>
        Public ReadOnly Property ReddEsRF_ZColumn() As DataColumn
            Get
                ' ReddEsRF, ReddEsRG, ReddEsRH, ReddEsFruito and TotAgev each come as _Z then
                ' _ZTrust, ten accessors. ReddEsRC_Z and ReddEsRD_Z further down have no _ZTrust.
                Return Me.dcReddEsRF_Z
            End Get
        End Property

        Public ReadOnly Property ReddEsRF_ZTrustColumn() As DataColumn
            Get
                Return Me.dcReddEsRF_ZTrust
            End Get
        End Property

        Public ReadOnly Property ReddEsRG_ZColumn() As DataColumn
            Get
                Return Me.dcReddEsRG_Z
            End Get
        End Property

        Public ReadOnly Property ReddEsRG_ZTrustColumn() As DataColumn
            Get
                Return Me.dcReddEsRG_ZTrust
            End Get
        End Property

        Public ReadOnly Property ReddEsRH_ZColumn() As DataColumn
            Get
                Return Me.dcReddEsRH_Z
            End Get
        End Property

        Public ReadOnly Property ReddEsRH_ZTrustColumn() As DataColumn
            Get
                Return Me.dcReddEsRH_ZTrust
            End Get
        End Property

        Public ReadOnly Property ReddEsFruito_ZColumn() As DataColumn
            Get
                Return Me.dcReddEsFruito_Z
            End Get
        End Property

        Public ReadOnly Property ReddEsFruito_ZTrustColumn() As DataColumn
            Get
                Return Me.dcReddEsFruito_ZTrust
            End Get
        End Property

        Public ReadOnly Property TotAgev_ZColumn() As DataColumn
            Get
                Return Me.dcTotAgev_Z
            End Get
        End Property

        Public ReadOnly Property TotAgev_ZTrustColumn() As DataColumn
            Get
                Return Me.dcTotAgev_ZTrust
            End Get
        End Property

        ''' <summary>
        ''' PerdRF_Z and PerdRG_Z have _ZTrust partners, but those sit lower: PerdRF_ZTrust comes
        ''' after ReddEsRD_Z, and PerdRG_ZTrust ends that run.
        ''' </summary>
        Public ReadOnly Property PerdRF_ZColumn() As DataColumn
            Get
                Return Me.dcPerdRF_Z
            End Get
        End Property

        Public ReadOnly Property PerdRG_ZColumn() As DataColumn
            Get
                Return Me.dcPerdRG_Z
            End Get
        End Property

        ''' <summary>
        ''' The flag and the value are stored in separate columns, so setting one never changes the
        ''' other. The same applies to FlagPerdDiCuiPiena_Z with PerdDiCuiPiena_Z.
        ''' </summary>
        Public ReadOnly Property FlagPerdRHOrd_ZColumn() As DataColumn
            Get
                ' Code that treats PerdRHOrd_Z as meaningful only when its flag is set has to read
                ' both cells of the same row. The two getters return two columns and nothing here
                ' links them.
                Return Me.dcFlagPerdRHOrd_Z
            End Get
        End Property

        Public ReadOnly Property PerdRHOrd_ZColumn() As DataColumn
            Get
                Return Me.dcPerdRHOrd_Z
            End Get
        End Property

        Public ReadOnly Property FlagPerdDiCuiPiena_ZColumn() As DataColumn
            Get
                Return Me.dcFlagPerdDiCuiPiena_Z
            End Get
        End Property

        Public ReadOnly Property PerdDiCuiPiena_ZColumn() As DataColumn
            Get
                Return Me.dcPerdDiCuiPiena_Z
            End Get
        End Property

        ''' <summary>
        ''' RC and RD complete the ReddEs letters begun with RF, RG and RH above, but they exist
        ''' only as _Z cells.
        ''' </summary>
        Public ReadOnly Property ReddEsRC_ZColumn() As DataColumn
            Get
                Return Me.dcReddEsRC_Z
            End Get
        End Property

        Public ReadOnly Property ReddEsRD_ZColumn() As DataColumn
            Get
                Return Me.dcReddEsRD_Z
            End Get
        End Property

        ''' <summary>
        ''' PerdRF_ZTrust, PerdRH_ZTrust and PerdIll_ZTrust come in that order, but
        ''' PerdRHSempl_ZTrust and PerdRG_ZTrust come further down, after the F_1DaRF and H_1DaRH
        ''' accessors.
        ''' </summary>
        Public ReadOnly Property PerdRF_ZTrustColumn() As DataColumn
            Get
                ' PerdRH_ZTrust has no PerdRH_Z partner; the nearest _Z name is PerdRHOrd_Z, a
                ' different cell. PerdIll_ZTrust likewise has no PerdIll_Z.
                Return Me.dcPerdRF_ZTrust
            End Get
        End Property

        Public ReadOnly Property PerdRH_ZTrustColumn() As DataColumn
            Get
                Return Me.dcPerdRH_ZTrust
            End Get
        End Property

        Public ReadOnly Property PerdIll_ZTrustColumn() As DataColumn
            Get
                Return Me.dcPerdIll_ZTrust
            End Get
        End Property

        ''' <summary>
        ''' F_1DaRF is a separate cell from F_1. StartsWith("F_1") matches F_1, F_1_Ires, F_1DaRF
        ''' and F_1DaRF_Ires, four accessors.
        ''' </summary>
        Public ReadOnly Property F_1DaRFColumn() As DataColumn
            Get
                Return Me.dcF_1DaRF
            End Get
        End Property

        Public ReadOnly Property H_1DaRHColumn() As DataColumn
            Get
                Return Me.dcH_1DaRH
            End Get
        End Property

        ''' <summary>
        ''' Sempl is all that separates this name from PerdRH_ZTrust, yet the two are distinct
        ''' cells.
        ''' </summary>
        Public ReadOnly Property PerdRHSempl_ZTrustColumn() As DataColumn
            Get
                Return Me.dcPerdRHSempl_ZTrust
            End Get
        End Property

        Public ReadOnly Property PerdRG_ZTrustColumn() As DataColumn
            Get
                Return Me.dcPerdRG_ZTrust
            End Get
        End Property

        ''' <summary>
        ''' The DaPN suffix exists here only for S113, S166 and S184. Other S-prefixed groups have
        ''' no matching column.
        ''' </summary>
        Public ReadOnly Property S113_DaPNColumn() As DataColumn
            Get
                ' These three are far from their stems. S113_DaPN follows the S113 block only by
                ' name, with many accessors in between, and the same holds for S166_DaPN and
                ' S184_DaPN.
                Return Me.dcS113_DaPN
            End Get
        End Property

        Public ReadOnly Property S166_DaPNColumn() As DataColumn
            Get
                Return Me.dcS166_DaPN
            End Get
        End Property

        Public ReadOnly Property S184_DaPNColumn() As DataColumn
            Get
                Return Me.dcS184_DaPN
            End Get
        End Property

        ''' <summary>
        ''' These two match F_1DaRFColumn and H_1DaRHColumn above. They do not sit next to those
        ''' accessors, so check this spot when one of the pair is renamed.
        ''' </summary>
        Public ReadOnly Property F_1DaRF_IresColumn() As DataColumn
            Get
                ' Each of these _Ires cells is read and written on its own, so filling F_1DaRF
                ' does not fill F_1DaRF_Ires.
                Return Me.dcF_1DaRF_Ires
            End Get
        End Property

        Public ReadOnly Property H_1DaRH_IresColumn() As DataColumn
            Get
                Return Me.dcH_1DaRH_Ires
            End Get
        End Property

        ''' <summary>
        ''' The slot counts differ between groups: S251 has c1 to c5, S252 has c1 to c2, S253 has c1
        ''' to c3, S254 has c1 to c5, S255 has c1 to c6 and S256 has c1 to c2. A loop over one group
        ''' cannot reuse the count of another.
        ''' </summary>
        Public ReadOnly Property S251c1Column() As DataColumn
            Get
                ' Worked count: 5 + 2 + 3 + 5 + 6 + 2 gives 23 accessors from S251c1 to S256c2.
                ' Keeping the per-group counts 5, 2, 3, 5, 6, 2 in a table lets one loop cover
                ' every group without asking for a missing slot.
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

        ''' <summary>
        ''' S252 stops at c2, so asking for S252c3 finds no accessor.
        ''' </summary>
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
        ''' S254 has the same five slots as S251, so those two groups can be paired slot by slot.
        ''' S252 and S256 can be paired the same way, since both have two.
        ''' </summary>
        Public ReadOnly Property S254c1Column() As DataColumn
            Get
                Return Me.dcS254c1
            End Get
        End Property

        Public ReadOnly Property S254c2Column() As DataColumn
            Get
                Return Me.dcS254c2
            End Get
        End Property

        Public ReadOnly Property S254c3Column() As DataColumn
            Get
                Return Me.dcS254c3
            End Get
        End Property

        Public ReadOnly Property S254c4Column() As DataColumn
            Get
                Return Me.dcS254c4
            End Get
        End Property

        Public ReadOnly Property S254c5Column() As DataColumn
            Get
                Return Me.dcS254c5
            End Get
        End Property

        ''' <summary>
        ''' S255 is the largest of these groups, with six slots, c1 to c6.
        ''' </summary>
        Public ReadOnly Property S255c1Column() As DataColumn
            Get
                Return Me.dcS255c1
            End Get
        End Property

        Public ReadOnly Property S255c2Column() As DataColumn
            Get
                Return Me.dcS255c2
            End Get
        End Property

        Public ReadOnly Property S255c3Column() As DataColumn
            Get
                Return Me.dcS255c3
            End Get
        End Property

        Public ReadOnly Property S255c4Column() As DataColumn
            Get
                Return Me.dcS255c4
            End Get
        End Property

        Public ReadOnly Property S255c5Column() As DataColumn
            Get
                Return Me.dcS255c5
            End Get
        End Property

        Public ReadOnly Property S255c6Column() As DataColumn
            Get
                Return Me.dcS255c6
            End Get
        End Property

        ''' <summary>
        ''' S256c2, just after this one, is the last accessor in the region.
        ''' </summary>
        Public ReadOnly Property S256c1Column() As DataColumn
            Get
                Return Me.dcS256c1
            End Get
        End Property

        Public ReadOnly Property S256c2Column() As DataColumn
            Get
                Return Me.dcS256c2
            End Get
        End Property
#End Region


    End Class

End Class
