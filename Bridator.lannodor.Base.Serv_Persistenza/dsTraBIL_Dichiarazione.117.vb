' Declares the typed table BIL_008, nested in the dsTraBIL_Dichiarazione dataset, as a long run of
' private DataColumn references plus two Friend constructors. The default constructor passes the
' name BIL_008 to the DataTableBase constructor, runs InitClass, and then assigns five base
' settings: NomeDatabase, YearForDbUnico, Schema, OrdineAggiornamento and ProgramNs. The second
' constructor takes only the TableName of an existing DataTable. It assigns the same five settings
' with the same values, but it does not call InitClass. Both constructors are Friend, so only code
' in the same assembly can create the table with New.
Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase

    <DebuggerStepThrough()>
    Partial Public Class _BIL_008DataTable
        Inherits DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' Each field from here down holds a reference to one column of the table. Each one stays
        ''' Nothing until it is assigned, so any code that uses one before the columns are built
        ''' fails with a NullReferenceException.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDataVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        ''' <summary>
        ''' Totals such as A, B, C, D and E20 are stored columns next to their detail columns.
        ''' Nothing in this class computes them, so nothing here keeps a total in step with bridator
        ''' details.
        ''' </summary>
        Private dcA2 As DataColumn
        ''' <summary>
        ''' The A group lists its detail columns first, A2 through A51Altro, and then closes with
        ''' the stored total dcA. The C and D groups follow the same pattern: C151 to C155 and then
        ''' C15, C16a1 to C16a5 and then C16a, C16d1 to C16d5 and then C16d, D18a to D18d and then
        ''' D18, D19a to D19d and then D19, and E201 to E204 and then E20.
        ''' </summary>
        Private dcA3 As DataColumn
        Private dcA4 As DataColumn
        Private dcA5 As DataColumn
        Private dcA52 As DataColumn
        Private dcA51 As DataColumn
        ''' <summary>
        ''' DiffArroPos sits among the A details, while DiffArroNeg sits among the B details at
        ''' dcDiffArroNeg. The two are separate columns, and nothing in this class links them.
        ''' </summary>
        Private dcDiffArroPos As DataColumn
        Private dcA51Altro As DataColumn
        Private dcA As DataColumn
        ''' <summary>
        ''' The B details, from B6a to B141, have no total next to them. Their total dcB is declared
        ''' much further down, after the B6 to B14 value and Var pairs.
        ''' </summary>
        Private dcB6a As DataColumn
        Private dcB6b As DataColumn
        Private dcB8Canoni As DataColumn
        Private dcB8Godimento As DataColumn
        Private dcB9 As DataColumn
        Private dcB10 As DataColumn
        Private dcB11a As DataColumn
        Private dcB11b As DataColumn
        Private dcDiff As DataColumn
        Private dcDiffArroNeg As DataColumn
        Private dcB141 As DataColumn
        Private dcC151 As DataColumn
        Private dcC152 As DataColumn
        Private dcC153 As DataColumn
        Private dcC154 As DataColumn
        Private dcC155 As DataColumn
        Private dcC15 As DataColumn
        Private dcC16a1 As DataColumn
        Private dcC16a2 As DataColumn
        Private dcC16a3 As DataColumn
        Private dcC16a4 As DataColumn
        Private dcC16a5 As DataColumn
        Private dcC16a As DataColumn
        Private dcC16b As DataColumn
        Private dcC16c As DataColumn
        Private dcC16d1 As DataColumn
        Private dcC16d2 As DataColumn
        Private dcC16d3 As DataColumn
        Private dcC16d4 As DataColumn
        Private dcC16d5 As DataColumn
        Private dcC16d As DataColumn
        Private dcC16 As DataColumn
        Private dcC171 As DataColumn
        Private dcC172 As DataColumn
        Private dcC173 As DataColumn
        Private dcC174 As DataColumn
        Private dcC175 As DataColumn
        Private dcC17 As DataColumn
        Private dcC17Bis As DataColumn
        Private dcC17BisUtili As DataColumn
        Private dcC17BisPerdite As DataColumn
        ''' <summary>
        ''' dcC is the last column of the C group and comes after C17Bis and its two split columns.
        ''' The C15, C16 and C17 subtotals above it are stored columns, just like the details.
        ''' </summary>
        Private dcC As DataColumn
        Private dcD18a As DataColumn
        Private dcD18b As DataColumn
        Private dcD18c As DataColumn
        Private dcD18d As DataColumn
        Private dcD18 As DataColumn
        Private dcD19a As DataColumn
        Private dcD19b As DataColumn
        Private dcD19c As DataColumn
        Private dcD19d As DataColumn
        Private dcD19 As DataColumn
        Private dcD As DataColumn
        Private dcRisImp As DataColumn
        Private dcE201 As DataColumn
        Private dcE202 As DataColumn
        Private dcE203 As DataColumn
        Private dcE204 As DataColumn
        Private dcE20 As DataColumn
        Private dcE23 As DataColumn
        ''' <summary>
        ''' FILLER07 sits between the E20 total and the E201RipDa to E204RipDa columns. FILLER01 to
        ''' FILLER04 are declared further down, so the numbers of the filler fields do not follow
        ''' their order of declaration.
        ''' </summary>
        Private dcFILLER07 As DataColumn
        ''' <summary>
        ''' The four RipDa columns mirror E201 to E204 one for one. Adding a fifth E20 detail would
        ''' therefore call for a matching RipDa column as well.
        ''' </summary>
        Private dcE201RipDa As DataColumn
        Private dcE202RipDa As DataColumn
        Private dcE203RipDa As DataColumn
        Private dcE204RipDa As DataColumn
        Private dcVariaRima As DataColumn
        Private dcTratFine As DataColumn
        Private dcAmmImmobili As DataColumn
        Private dcTitIscriImmo As DataColumn
        Private dcUtiPerdTerzi As DataColumn
        Private dcUtiPerdGruppo As DataColumn
        Private dcFILLER01 As DataColumn
        Private dcFILLER02 As DataColumn
        Private dcFILLER03 As DataColumn
        Private dcFILLER04 As DataColumn
        Private dcIntroContoEcon As DataColumn
        Private dcIntroValProd As DataColumn
        Private dcIntroRicVenPrest As DataColumn
        ''' <summary>
        ''' Each column with a Q_ prefix is declared right after a related column. Examples are
        ''' Q_A1VenPrest after IntroRicVenPrest, Q_A1AreaGeo after IntroRicVenPrestGeo, Q_C16d after
        ''' ProvTot, Q_C17 after OneriTot, and each Q_TotDett column after its TotDett column.
        ''' </summary>
        Private dcQ_A1VenPrest As DataColumn
        Private dcCommRicVenPrest As DataColumn
        Private dcIntroRicVenPrestGeo As DataColumn
        Private dcQ_A1AreaGeo As DataColumn
        Private dcCommRicVenPrestGeo As DataColumn
        Private dcCommValProd As DataColumn
        Private dcA1 As DataColumn
        Private dcCommCostiProd As DataColumn
        Private dcIncTabCommCosti As DataColumn
        Private dcB6 As DataColumn
        ''' <summary>
        ''' From B6 to B14, each value column is followed directly by its Var column. The run ends
        ''' with dcB and dcBVar. The A group gets the same kind of Var columns, A1Var to AVar, but
        ''' they are declared in a separate block further down.
        ''' </summary>
        Private dcB6Var As DataColumn
        Private dcB7 As DataColumn
        Private dcB7Var As DataColumn
        Private dcB8 As DataColumn
        Private dcB8Var As DataColumn
        Private dcB9a As DataColumn
        Private dcB9aVar As DataColumn
        Private dcB9b As DataColumn
        Private dcB9bVar As DataColumn
        Private dcB9c As DataColumn
        Private dcB9cVar As DataColumn
        Private dcB9d As DataColumn
        Private dcB9dVar As DataColumn
        Private dcB9e As DataColumn
        Private dcB9eVar As DataColumn
        Private dcB10a As DataColumn
        Private dcB10aVar As DataColumn
        Private dcB10b As DataColumn
        Private dcB10bVar As DataColumn
        Private dcB10c As DataColumn
        Private dcB10cVar As DataColumn
        Private dcB10d As DataColumn
        Private dcB10dVar As DataColumn
        Private dcB11 As DataColumn
        Private dcB11Var As DataColumn
        Private dcB12 As DataColumn
        Private dcB12Var As DataColumn
        Private dcB13 As DataColumn
        Private dcB13Var As DataColumn
        Private dcB14 As DataColumn
        Private dcB14Var As DataColumn
        Private dcB As DataColumn
        Private dcBVar As DataColumn
        Private dcIntroProvOneriFin As DataColumn
        Private dcIntroProvPartecip As DataColumn
        ''' <summary>
        ''' AlContr, AlColl, AlControllanti, AlControllo and AlAltri are five parts, and AlTot
        ''' closes them as a separate stored column. PreObb, DebBanche and Altri likewise close with
        ''' TotOnFin.
        ''' </summary>
        Private dcAlContr As DataColumn
        Private dcAlColl As DataColumn
        Private dcAlControllanti As DataColumn
        Private dcAlControllo As DataColumn
        Private dcAlAltri As DataColumn
        Private dcAlTot As DataColumn
        Private dcCommProvPartecip As DataColumn
        Private dcIntroAltriOneriFin As DataColumn
        Private dcPreObb As DataColumn
        Private dcDebBanche As DataColumn
        Private dcAltri As DataColumn
        Private dcTotOnFin As DataColumn
        Private dcCommAltriOneriFin As DataColumn
        Private dcCommProvOneriFin As DataColumn
        Private dcIncTabCommProv As DataColumn
        Private dcIncTabCommOneri As DataColumn
        Private dcProvTot As DataColumn
        Private dcQ_C16d As DataColumn
        Private dcOneriTot As DataColumn
        Private dcQ_C17 As DataColumn
        Private dcCommRettificheFin As DataColumn
        Private dcIntroRicaviEcc As DataColumn
        Private dcTotRicaviEcc As DataColumn
        Private dcCommRicaviEcc As DataColumn
        Private dcIntroCostiEcc As DataColumn
        Private dcTotCostiEcc As DataColumn
        Private dcCommCostiEcc As DataColumn
        Private dcIntroImposte As DataColumn
        Private dcDaImposte As DataColumn
        ''' <summary>
        ''' The temporary-difference totals come in pairs, one without and one with the _IR suffix.
        ''' The pairs are Ded, Imp and Nette, and then FdImpCorrDiffAnt and ImpDiffAnt.
        ''' </summary>
        Private dcTotDiffTempDed As DataColumn
        Private dcTotDiffTempDed_IR As DataColumn
        Private dcTotDiffTempImp As DataColumn
        Private dcTotDiffTempImp_IR As DataColumn
        Private dcTotDiffTempNette As DataColumn
        Private dcTotDiffTempNette_IR As DataColumn
        Private dcFdImpCorrDiffAnt As DataColumn
        Private dcFdImpCorrDiffAnt_IR As DataColumn
        Private dcImpDiffAnt As DataColumn
        Private dcImpDiffAnt_IR As DataColumn
        Private dcIncRiconciliazione As DataColumn
        Private dcCalcRiconciliazione As DataColumn
        Private dcRisPrimaImpIres As DataColumn
        ''' <summary>
        ''' The IRES and IRAP columns run in parallel: an opening amount, OnFisc, DiffAum, DiffDim,
        ''' the amount after differences, and the tax. IRAP also has AliqIrap between SalIrap and
        ''' OnFiscIrap, and IRES has no column to match it.
        ''' </summary>
        Private dcOnFiscIres As DataColumn
        Private dcDiffAumIres As DataColumn
        Private dcDiffDimIres As DataColumn
        Private dcRisImpDiffIres As DataColumn
        Private dcImpIres As DataColumn
        Private dcSalIrap As DataColumn
        Private dcAliqIrap As DataColumn
        Private dcOnFiscIrap As DataColumn
        Private dcDiffAumIrap As DataColumn
        Private dcDiffDimIrap As DataColumn
        Private dcSalIrapDiff As DataColumn
        Private dcImpIrap As DataColumn
        ''' <summary>
        ''' Each of these blocks has three parts, Incr, Ut and Escluse, followed by a Tot column.
        ''' The blocks come in a fixed order: Imp for IRES, Imp for IRAP, Ded for IRES and then Ded
        ''' for IRAP.
        ''' </summary>
        Private dcImpIncrIres As DataColumn
        Private dcImpUtIres As DataColumn
        Private dcImpEscluseIres As DataColumn
        Private dcTotImpIres As DataColumn
        Private dcImpIncrIrap As DataColumn
        Private dcImpUtIrap As DataColumn
        Private dcImpEscluseIrap As DataColumn
        Private dcTotImpIrap As DataColumn
        Private dcDedIncrIres As DataColumn
        Private dcDedUtIres As DataColumn
        Private dcDedEscluseIres As DataColumn
        Private dcTotDedIres As DataColumn
        Private dcDedIncrIrap As DataColumn
        Private dcDedUtIrap As DataColumn
        Private dcDedEscluseIrap As DataColumn
        Private dcTotDedIrap As DataColumn
        Private dcTotIres As DataColumn
        Private dcTotIrap As DataColumn
        Private dcUtPerdEsPrecIres As DataColumn
        Private dcAltreVarIres As DataColumn
        Private dcAltreDedIrap As DataColumn
        Private dcTotImpFiscIres As DataColumn
        Private dcTotImpFiscIrap As DataColumn
        Private dcTotImpReddIres As DataColumn
        Private dcTotImpReddIrap As DataColumn
        ''' <summary>
        ''' The rate columns come as a Corr set and a Prec set. In the Prec set each rate has a
        ''' companion column. For AliqIresPrec the companion is CalcAliqIresPrec. For DiffPerm,
        ''' DiffTempImp and DiffTempDed the Flag column comes after the rate. For UtiPerd, Abbatti
        ''' and EffIres it comes before. Two flag names end in a bare P rather than Prec.
        ''' </summary>
        Private dcAliqIresCorr As DataColumn
        Private dcAliqDiffPermCorr As DataColumn
        Private dcAliqDiffTempImpCorr As DataColumn
        Private dcAliqDiffTempDedCorr As DataColumn
        Private dcAliqUtiPerdCorr As DataColumn
        Private dcAliqAbbattiCorr As DataColumn
        Private dcAliqEffIresCorr As DataColumn
        Private dcAliqIresPrec As DataColumn
        Private dcCalcAliqIresPrec As DataColumn
        Private dcAliqDiffPermPrec As DataColumn
        Private dcFlagAliqDiffPermPrec As DataColumn
        Private dcAliqDiffTempImpPrec As DataColumn
        Private dcFlagAliqDiffTempImpP As DataColumn
        Private dcAliqDiffTempDedPrec As DataColumn
        Private dcFlagAliqDiffTempDedP As DataColumn
        Private dcFlagAliqUtiPerdPrec As DataColumn
        Private dcAliqUtiPerdPrec As DataColumn
        Private dcFlagAliqAbbattiPrec As DataColumn
        Private dcAliqAbbattiPrec As DataColumn
        Private dcFlagAliqEffIresPrec As DataColumn
        Private dcAliqEffIresPrec As DataColumn
        Private dcCommImposte As DataColumn
        Private dcDaImpostePerd As DataColumn
        Private dcCheckAnnoPrec As DataColumn
        Private dcPFCorAmmEs As DataColumn
        Private dcPFCorAmmPre As DataColumn
        Private dcPFCorTotPerFisc As DataColumn
        Private dcPFCorAmmNuovo As DataColumn
        Private dcPFCorPerNuovo As DataColumn
        Private dcPFCorImpNuovo As DataColumn
        Private dcCommCE As DataColumn
        ''' <summary>
        ''' The five Escludi columns and the three BloccaRicCat columns are separate stored columns.
        ''' The first BloccaRicCat has no number, while the second and third end in 2 and 3.
        ''' </summary>
        Private dcEscludiAGeo As DataColumn
        Private dcEscludiProv As DataColumn
        Private dcEscludiAltriProv As DataColumn
        Private dcEscludiIntOn As DataColumn
        Private dcEscludiInt As DataColumn
        Private dcBloccaRicCat As DataColumn
        Private dcBloccaRicCat2 As DataColumn
        Private dcBloccaRicCat3 As DataColumn
        Private dcAttTesoreria_R As DataColumn
        Private dcAttTesoreria_S As DataColumn
        Private dcCalcDiffDed As DataColumn
        Private dcCalcDiffImp As DataColumn
        Private dcCalcImpCorrIRAP As DataColumn
        Private dcIncRiepCorrDiffAnt As DataColumn
        ''' <summary>
        ''' From E20 down to AntIRAPPrec, every stem has two columns, one with _P and one with _C.
        ''' Adding or renaming only one column of a pair leaves the pair uneven.
        ''' </summary>
        Private dcE20_P As DataColumn
        Private dcE20_C As DataColumn
        Private dcCorrenti_P As DataColumn
        Private dcCorrenti_C As DataColumn
        Private dcIRES_P As DataColumn
        Private dcIRES_C As DataColumn
        Private dcIRAP_P As DataColumn
        Private dcIRAP_C As DataColumn
        Private dcImpSost_P As DataColumn
        Private dcImpSost_C As DataColumn
        Private dcOneriTraspCons_P As DataColumn
        Private dcOneriTraspCons_C As DataColumn
        Private dcProvTraspCons_P As DataColumn
        Private dcProvTraspCons_C As DataColumn
        Private dcImpEsPrec_P As DataColumn
        Private dcImpEsPrec_C As DataColumn
        Private dcImpDiffAnt_P As DataColumn
        Private dcImpDiffAnt_C As DataColumn
        ''' <summary>
        ''' The IRES block, from DiffAntIRES to AntIRESPrec, is mirrored column for column by the
        ''' IRAP block that starts at DiffAntIRAP. A change to one block has a counterpart in the
        ''' other.
        ''' </summary>
        Private dcDiffAntIRES_P As DataColumn
        Private dcDiffAntIRES_C As DataColumn
        Private dcAccDiffIRES_P As DataColumn
        Private dcAccDiffIRES_C As DataColumn
        Private dcRivDiffIRES_P As DataColumn
        Private dcRivDiffIRES_C As DataColumn
        Private dcEccDiffIRES_P As DataColumn
        Private dcEccDiffIRES_C As DataColumn
        Private dcEccRivDiffIRES_P As DataColumn
        Private dcEccRivDiffIRES_C As DataColumn
        Private dcDiffIRESPrec_P As DataColumn
        Private dcDiffIRESPrec_C As DataColumn
        Private dcAccAntIRES_P As DataColumn
        Private dcAccAntIRES_C As DataColumn
        Private dcRivAntIRES_P As DataColumn
        Private dcRivAntIRES_C As DataColumn
        Private dcEccAntIRES_P As DataColumn
        Private dcEccAntIRES_C As DataColumn
        Private dcEccRivAntIRES_P As DataColumn
        Private dcEccRivAntIRES_C As DataColumn
        Private dcAntIRESPrec_P As DataColumn
        Private dcAntIRESPrec_C As DataColumn
        Private dcDiffAntIRAP_P As DataColumn
        Private dcDiffAntIRAP_C As DataColumn
        Private dcAccDiffIRAP_P As DataColumn
        Private dcAccDiffIRAP_C As DataColumn
        Private dcRivDiffIRAP_P As DataColumn
        Private dcRivDiffIRAP_C As DataColumn
        Private dcEccDiffIRAP_P As DataColumn
        Private dcEccDiffIRAP_C As DataColumn
        Private dcEccRivDiffIRAP_P As DataColumn
        Private dcEccRivDiffIRAP_C As DataColumn
        Private dcDiffIRAPPrec_P As DataColumn
        Private dcDiffIRAPPrec_C As DataColumn
        Private dcAccAntIRAP_P As DataColumn
        Private dcAccAntIRAP_C As DataColumn
        Private dcRivAntIRAP_P As DataColumn
        Private dcRivAntIRAP_C As DataColumn
        Private dcEccAntIRAP_P As DataColumn
        Private dcEccAntIRAP_C As DataColumn
        Private dcEccRivAntIRAP_P As DataColumn
        Private dcEccRivAntIRAP_C As DataColumn
        Private dcAntIRAPPrec_P As DataColumn
        Private dcAntIRAPPrec_C As DataColumn
        ''' <summary>
        ''' E203Diff and E203Ant are two separate columns alongside E203. Nothing in this class ties
        ''' their values to E203 or to each other.
        ''' </summary>
        Private dcE203Diff As DataColumn
        Private dcE203Ant As DataColumn
        Private dcIncTabCommValore As DataColumn
        Private dcA1Var As DataColumn
        Private dcA2Var As DataColumn
        Private dcA3Var As DataColumn
        Private dcA4Var As DataColumn
        Private dcA5Var As DataColumn
        Private dcAVar As DataColumn
        ''' <summary>
        ''' A1 and A5 declare both IncludiDett flags first and then each TotDett and Q_TotDett pair.
        ''' B6, B7, B8, B9, B10 and B14 keep the order IncludiDett, TotDett, Q_TotDett for each
        ''' item. B11 to B13 have no such columns.
        ''' </summary>
        Private dcIncludiDettA1 As DataColumn
        Private dcIncludiDettA5 As DataColumn
        Private dcTotDettA1 As DataColumn
        Private dcQ_TotDettA1 As DataColumn
        Private dcTotDettA5 As DataColumn
        Private dcQ_TotDettA5 As DataColumn
        Private dcIncludiDettB6 As DataColumn
        Private dcTotDettB6 As DataColumn
        Private dcQ_TotDettB6 As DataColumn
        Private dcIncludiDettB7 As DataColumn
        Private dcTotDettB7 As DataColumn
        Private dcQ_TotDettB7 As DataColumn
        Private dcIncludiDettB8 As DataColumn
        Private dcTotDettB8 As DataColumn
        Private dcQ_TotDettB8 As DataColumn
        Private dcIncludiDettB9 As DataColumn
        Private dcTotDettB9 As DataColumn
        Private dcQ_TotDettB9 As DataColumn
        Private dcIncludiDettB10 As DataColumn
        Private dcTotDettB10 As DataColumn
        Private dcQ_TotDettB10 As DataColumn
        Private dcIncludiDettB14 As DataColumn
        Private dcTotDettB14 As DataColumn
        Private dcQ_TotDettB14 As DataColumn
        ''' <summary>
        ''' BloccaN54 and BloccaN55 are two separate columns. They have no total and no companion
        ''' column.
        ''' </summary>
        Private dcBloccaN54 As DataColumn
        Private dcBloccaN55 As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn
        ' ---> Inserimento Debiti/Crediti Tributari; Editing 07/03/2018
        Private dcIncDebCredTrib As DataColumn
        ''' <summary>
        ''' IRES has four of these credit columns: Acc, EccPreg, Ritenute and AltriCredImp. IRAP has
        ''' only three, because it has no Ritenute column.
        ''' </summary>
        Private dcAccIres As DataColumn
        Private dcEccPregIres As DataColumn
        Private dcRitenuteIres As DataColumn
        Private dcAltriCredImpIres As DataColumn
        Private dcAccIrap As DataColumn
        Private dcEccPregIrap As DataColumn
        Private dcAltriCredImpIrap As DataColumn
        'Inserimento Importo Sostitutiva da F25; Editing 17/04/2019
        Private dcIresCorrente As DataColumn
        ''' <summary>
        ''' ImpSost here is a single column, separate from the ImpSost_P and ImpSost_C pair declared
        ''' earlier.
        ''' </summary>
        Private dcIrapCorrente As DataColumn
        Private dcImpSost As DataColumn
        'Inserimento Canoni di Leasing da PF; Editing 24/06/2019
        Private dcTotCanoniLeasing As DataColumn
        ' ---> Inserimento Flag Dati Editati o di Provenienza; Editing 14/07/2021
        Private dcEditCampiTribComp As DataColumn
        ''' <summary>
        ''' EditCampi comes in three columns, one each for TribComp, ImpDiff and PerdFisc.
        ''' ProvenienzaTribComp exists only for TribComp.
        ''' </summary>
        Private dcEditCampiImpDiff As DataColumn
        Private dcEditCampiPerdFisc As DataColumn
        Private dcProvenienzaTribComp As DataColumn

        ' ---> costruttore; Edit 22/06/2010
        Friend Sub New()
            ' The base table gets the name BIL_008 before InitClass runs, so the columns are
            ' created on a table that already has bridator name.
            MyBase.New("BIL_008")
            ' InitClass runs right after the base constructor and before any of the five settings
            ' below. Whatever it builds therefore already exists when NomeDatabase and the others
            ' are assigned.
            InitClass()

            ' ---> setto il nome fisico del DB
            NomeDatabase = "BNSTUDIO"

            ' ---> setto lo year for Db Univco con 0000
            YearForDbUnico = "0000"

            ' ---> setto lo schema
            Schema = ""

            ' ---> setto l'ordine di aggiornamento; Edit 08/11/2010
            OrdineAggiornamento = 3

            ' ProgramNs ties the table to lannodor, the same token as the Bridator.lannodor namespace. Both
            ' constructors must give the same value.
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Builds a table from an existing DataTable, but reads nothing from it except TableName.
        ''' No columns or rows come across, and InitClass is not called, so this constructor leaves
        ''' every column field Nothing. Passing Nothing throws a NullReferenceException as soon as
        ''' TableName is read, before the base constructor runs.
        ''' </summary>
        Friend Sub New(ByVal table As System.Data.DataTable)
            ' The given table's name becomes this table's name exactly as it is, so a table built
            ' this way need not be called BIL_008.
            MyBase.New(table.TableName)

            ' ---> setto il nome fisico del DB
            NomeDatabase = "BNSTUDIO"

            ' ---> setto lo year for Db Univco con 0000
            YearForDbUnico = "0000"

            ' ---> setto lo schema
            Schema = ""

            ' ---> setto l'ordine di aggiornamento; Edit 08/11/2010
            OrdineAggiornamento = 3

            ' This repeats the default constructor's five settings with the same values. A change
            ' to any of them in one constructor must be made in the other as well, or the two ways
            ' of building the table will disagree.
            ProgramNs = "lannodor"
        End Sub

    End Class

End Class
