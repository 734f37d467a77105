' Declares the nested table class _760_003DataTable inside the dataset class ds760_003, with a
' long list of private DataColumn fields that the table's members can use to reach columns
' directly instead of by name. No field has an initializer, so each stays Nothing until assigned,
' and any member access through an unassigned field throws NullReferenceException. Both classes
' are Partial, so their other members merge with these declarations at compile time, and only code
' inside _760_003DataTable can read the fields. Option Strict Off allows late binding and implicit
' narrowing conversions in this file, while Option Explicit On still requires every variable to be
' declared.
Option Strict Off
Option Explicit On


'''<summary>
''' Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class ds760_003
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _760_003DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' The enclosing table class carries DebuggerStepThrough, so stepping into any of its
        ''' members in the debugger passes over them instead of entering them. Its Implements
        ''' IEnumerable clause lets a For Each loop run directly over an instance. Each item arrives
        ''' typed as Object, and under this file's Option Strict Off it can be used without a cast,
        ''' so a wrong item type surfaces only at run time, as an InvalidCastException or a failed
        ''' late-bound call.
        ''' </summary>
        Private dcFLAG As Global.System.Data.DataColumn
        ''' <summary>
        ''' Each field holds a column object, not a value. A DataColumn stores no row data, so a
        ''' value is always read through a row, as in row(dcDatVar), and one field serves every row
        ''' of the table. DatVar and OraVar are separate columns, so a row can carry one of them
        ''' while the other still holds its default, which is DBNull.Value unless the column's
        ''' DefaultValue says otherwise.
        ''' </summary>
        Private dcDatVar As Global.System.Data.DataColumn
        Private dcOraVar As Global.System.Data.DataColumn
        ''' <summary>
        ''' FLAG and FlagEdit are two columns whose names share a stem. A DataColumnCollection
        ''' lookup by name falls back to a case-insensitive match, so looking up "flag" finds FLAG
        ''' and not FlagEdit. Reading through these field references skips name lookup entirely, so
        ''' it cannot pick the wrong one.
        ''' </summary>
        Private dcFlagEdit As Global.System.Data.DataColumn
        ''' <summary>
        ''' ChiavePadre, ChiaveCustom and ChiaveMov are three independent columns. When no
        ''' DefaultValue is set, a new row holds DBNull.Value in each of them, and converting that
        ''' to a number fails. Dim n As Integer = row(dcChiaveMov) compiles under Option Strict Off
        ''' but throws InvalidCastException on such a row, so test row.IsNull(dcChiaveMov) first.
        ''' </summary>
        Private dcChiavePadre As Global.System.Data.DataColumn
        Private dcChiaveCustom As Global.System.Data.DataColumn
        Private dcChiaveMov As Global.System.Data.DataColumn
        Private dcProvenienza As Global.System.Data.DataColumn
        Private dcCalc_F As Global.System.Data.DataColumn
        ''' <summary>
        ''' Writing through row(field) = value on a row whose RowState is Unchanged sets it to
        ''' Modified. It stays Modified until AcceptChanges or RejectChanges runs. This holds for
        ''' every column field here, including the four Utile/Perdita fields that start at this
        ''' line.
        ''' </summary>
        Private dcUtileLordo As Global.System.Data.DataColumn
        Private dcPerditaLordo As Global.System.Data.DataColumn
        Private dcUtileEserc As Global.System.Data.DataColumn
        Private dcPerditaEserc As Global.System.Data.DataColumn
        ''' <summary>
        ''' dcIAS is a column of its own, separate from the twenty IAS-prefixed _c1/_c2 fields
        ''' declared much further down. A text search on dcIAS matches all of them, so confirm the
        ''' full name before editing.
        ''' </summary>
        Private dcIAS As Global.System.Data.DataColumn
        Private dcRim As Global.System.Data.DataColumn
        Private dcOpe As Global.System.Data.DataColumn
        Private dcBarArt As Global.System.Data.DataColumn
        Private dcAtt1094 As Global.System.Data.DataColumn
        Private dcAssFisc As Global.System.Data.DataColumn
        Private dcQuotaImpresa As Global.System.Data.DataColumn
        Private dcAzCong As Global.System.Data.DataColumn
        Private dcImpFam As Global.System.Data.DataColumn
        Private dcRientroLav As Global.System.Data.DataColumn
        Private dcRegContrSucc As Global.System.Data.DataColumn
        ''' <summary>
        ''' Four CompPos_ fields end in Unico, while CompPosDivAltri and CompPosDivALTA are declared
        ''' further on without that suffix. The three CompPos_ parts and CompPos_TotUnico are
        ''' distinct columns, and nothing in the field type links a part to its Tot column.
        ''' </summary>
        Private dcCompPos_AmmortUnico As Global.System.Data.DataColumn
        Private dcCompPos_RettifUnico As Global.System.Data.DataColumn
        Private dcCompPos_AccantUnico As Global.System.Data.DataColumn
        Private dcCompPos_TotUnico As Global.System.Data.DataColumn
        ''' <summary>
        ''' PlusvAut_c1, PlusvAut and ContrAut have counterparts PlusvDim_c1, PlusvDim and ContrDim
        ''' further down. The same Aut/Aum versus Dim pairing recurs in SpesePiuEs/SpesePiuEsDim,
        ''' AltreSpese/AltreSpeseDim, DiffCambiAum/DiffCambiDim, SterilCoopAum/SterilCoopDim and the
        ''' VarAum/VarDim pairs. A change to one name has no effect on its counterpart, so each must
        ''' be edited on its own.
        ''' </summary>
        Private dcPlusvAut_c1 As Global.System.Data.DataColumn
        Private dcPlusvAut As Global.System.Data.DataColumn
        Private dcContrAut As Global.System.Data.DataColumn
        Private dcCompStra As Global.System.Data.DataColumn
        Private dcTonnageTax As Global.System.Data.DataColumn
        ''' <summary>
        ''' The numbers 1093 and 1094 recur inside SocAgr1093, SocAgr1094, Att1094, C08C1093 and
        ''' C08C1094. They are fixed parts of each name, not indexes, so no field can be reached by
        ''' computing a number.
        ''' </summary>
        Private dcSocAgr1093 As Global.System.Data.DataColumn
        Private dcSocAgr1094 As Global.System.Data.DataColumn
        Private dcAgriturismo As Global.System.Data.DataColumn
        Private dcRedDetAltro As Global.System.Data.DataColumn
        ''' <summary>
        ''' RedDetTOT ends the RedDet group and is one of many TOT-named columns that sit after
        ''' their parts. If such a column is given a DataColumn Expression, ADO.NET computes it from
        ''' the row and makes it read-only, and assigning to it then throws. Without an Expression
        ''' it is an ordinary column that holds whatever was last written.
        ''' </summary>
        Private dcRedDetTOT As Global.System.Data.DataColumn
        Private dcReddTerreni As Global.System.Data.DataColumn
        Private dcReddFabb As Global.System.Data.DataColumn
        Private dcReddAgriturismo As Global.System.Data.DataColumn
        Private dcReddImmobiliTOT As Global.System.Data.DataColumn
        Private dcSpeImmobili As Global.System.Data.DataColumn
        Private dcAdegParStudi As Global.System.Data.DataColumn
        Private dcRicAltro As Global.System.Data.DataColumn
        Private dcRicNoAnnotati As Global.System.Data.DataColumn
        ''' <summary>
        ''' Rim92_92b_93_94 is a single identifier for a single column. The underscores join numeric
        ''' labels into one name and do not split it into four fields.
        ''' </summary>
        Private dcRim92_92b_93_94 As Global.System.Data.DataColumn
        Private dcCompAmmNoCorr As Global.System.Data.DataColumn
        Private dcIntArt_96_61 As Global.System.Data.DataColumn
        Private dcAltriInt As Global.System.Data.DataColumn
        Private dcIntTOT As Global.System.Data.DataColumn
        Private dcImpCorrDiffAntInd As Global.System.Data.DataColumn
        Private dcEccRivDiffAnt As Global.System.Data.DataColumn
        Private dcImpDiffEsPrec As Global.System.Data.DataColumn
        Private dcAltreImpInd As Global.System.Data.DataColumn
        Private dcImpIndedTOT As Global.System.Data.DataColumn
        Private dcOneriInded As Global.System.Data.DataColumn
        Private dcOneriDedRedd As Global.System.Data.DataColumn
        Private dcOneri_c1 As Global.System.Data.DataColumn
        Private dcOneriAltro As Global.System.Data.DataColumn
        Private dcOneriTOT As Global.System.Data.DataColumn
        Private dcSpeseArt164 As Global.System.Data.DataColumn
        Private dcMinusvNeg As Global.System.Data.DataColumn
        Private dcAltreMinusv As Global.System.Data.DataColumn
        Private dcMinusvTOT As Global.System.Data.DataColumn
        Private dcMinusvEsenti As Global.System.Data.DataColumn
        ''' <summary>
        ''' Five AmmNoDed parts precede AmmNoDedTOT, and their endings mix forms: BeniMat,
        ''' BeniNoMat, 102bis, _c1 and 104. Because the endings follow no single scheme, code
        ''' addressing these columns has to name each field rather than derive it.
        ''' </summary>
        Private dcAmmNoDedBeniMat As Global.System.Data.DataColumn
        Private dcAmmNoDedBeniNoMat As Global.System.Data.DataColumn
        Private dcAmmNoDed102bis As Global.System.Data.DataColumn
        Private dcAmmNoDed_c1 As Global.System.Data.DataColumn
        Private dcAmmNoDed104 As Global.System.Data.DataColumn
        Private dcAmmNoDedTOT As Global.System.Data.DataColumn
        ''' <summary>
        ''' VariazExArt_c1 to _c3 are followed by VariazExArt_TOT. Building names from a counter
        ''' running 1 to 3 yields the three parts; the total lies outside that range and needs its
        ''' own reference.
        ''' </summary>
        Private dcVariazExArt_c1 As Global.System.Data.DataColumn
        Private dcVariazExArt_c2 As Global.System.Data.DataColumn
        Private dcVariazExArt_c3 As Global.System.Data.DataColumn
        Private dcVariazExArt_TOT As Global.System.Data.DataColumn
        Private dcAltreSpSost As Global.System.Data.DataColumn
        Private dcSpesePiuEs As Global.System.Data.DataColumn
        Private dcCostiInd As Global.System.Data.DataColumn
        Private dcAltreSpese As Global.System.Data.DataColumn
        ''' <summary>
        ''' Ten fields from SpeRappInded through SpeseTOT share the Spe/Rapp stems. SpeDedParziale
        ''' and SpeDedParziale75 differ only by a numeric tail, and QuoDedSpRappr, SpeAlbDed75 and
        ''' SpRapprDedC1, C2 and C4 later reuse the same stems, so match full names when editing.
        ''' </summary>
        Private dcSpeRappInded As Global.System.Data.DataColumn
        Private dcSpeRappDed100 As Global.System.Data.DataColumn
        Private dcSpeDedParziale As Global.System.Data.DataColumn
        Private dcSpeDedParziale75 As Global.System.Data.DataColumn
        Private dcRicGestCaratt As Global.System.Data.DataColumn
        Private dcRapprLimDed As Global.System.Data.DataColumn
        Private dcSpeAlb As Global.System.Data.DataColumn
        Private dcSpeseRapp_c1 As Global.System.Data.DataColumn
        Private dcSpeseRapp_c2 As Global.System.Data.DataColumn
        Private dcSpeseTOT As Global.System.Data.DataColumn
        Private dcSpManutenzione As Global.System.Data.DataColumn
        Private dcArt105_c1 As Global.System.Data.DataColumn
        Private dcArt106_c2 As Global.System.Data.DataColumn
        Private dcAltriAccSval As Global.System.Data.DataColumn
        Private dcAccSvalTOT As Global.System.Data.DataColumn
        Private dcSinistriAltro As Global.System.Data.DataColumn
        Private dcSinistriC3 As Global.System.Data.DataColumn
        Private dcSinistriTOT As Global.System.Data.DataColumn
        Private dcSpEccQuotaDed As Global.System.Data.DataColumn
        Private dcDiffCambiAum As Global.System.Data.DataColumn
        ''' <summary>
        ''' P_SedeMan and P_Sede form a pair that differs only by a Man ending, as do
        ''' DedCarbMan/DedCarb and F52c5Man/F52c5 further on; S113GGCalc/S113GG use a Calc ending
        ''' instead. Each member of such a pair is an independent column, so reading one never falls
        ''' back to the other. Any precedence between them exists only in the code that reads them.
        ''' </summary>
        Private dcP_Rimanenza As Global.System.Data.DataColumn
        Private dcP_Opere As Global.System.Data.DataColumn
        Private dcP_SedeMan As Global.System.Data.DataColumn
        Private dcP_Sede As Global.System.Data.DataColumn
        Private dcVarDivAum As Global.System.Data.DataColumn
        Private dcSpeTrasfContab As Global.System.Data.DataColumn
        Private dcSpeTrasfArt95c4 As Global.System.Data.DataColumn
        Private dcVarAumDaRT As Global.System.Data.DataColumn
        Private dcDaAltAProspettoL As Global.System.Data.DataColumn
        Private dcCompPosDivAltri As Global.System.Data.DataColumn
        Private dcCompPosDivALTA As Global.System.Data.DataColumn
        ''' <summary>
        ''' Numbered Cod/Val pairs begin here: for each suffix a Cod field comes first and a Val
        ''' field follows. Suffixes in this block run 01, 03 to 18, 24, 25, 27 and on to 34, then
        ''' 99. A counter from 1 to 99 that builds field or column names therefore reaches values
        ''' such as 02, 19 or 26 that match no field here.
        ''' </summary>
        Private dcVarAumCod01 As Global.System.Data.DataColumn
        Private dcVarAumVal01 As Global.System.Data.DataColumn
        Private dcVarAumCod03 As Global.System.Data.DataColumn
        Private dcVarAumVal03 As Global.System.Data.DataColumn
        Private dcVarAumCod04 As Global.System.Data.DataColumn
        Private dcVarAumVal04 As Global.System.Data.DataColumn
        Private dcVarAumCod05 As Global.System.Data.DataColumn
        Private dcVarAumVal05 As Global.System.Data.DataColumn
        Private dcVarAumCod06 As Global.System.Data.DataColumn
        Private dcVarAumVal06 As Global.System.Data.DataColumn
        Private dcVarAumCod07 As Global.System.Data.DataColumn
        Private dcVarAumVal07 As Global.System.Data.DataColumn
        Private dcVarAumCod08 As Global.System.Data.DataColumn
        Private dcVarAumVal08 As Global.System.Data.DataColumn
        Private dcVarAumCod09 As Global.System.Data.DataColumn
        Private dcVarAumVal09 As Global.System.Data.DataColumn
        Private dcVarAumCod10 As Global.System.Data.DataColumn
        Private dcVarAumVal10 As Global.System.Data.DataColumn
        Private dcVarAumCod11 As Global.System.Data.DataColumn
        Private dcVarAumVal11 As Global.System.Data.DataColumn
        Private dcVarAumCod12 As Global.System.Data.DataColumn
        Private dcVarAumVal12 As Global.System.Data.DataColumn
        Private dcVarAumCod13 As Global.System.Data.DataColumn
        Private dcVarAumVal13 As Global.System.Data.DataColumn
        Private dcVarAumCod14 As Global.System.Data.DataColumn
        Private dcVarAumVal14 As Global.System.Data.DataColumn
        Private dcVarAumCod15 As Global.System.Data.DataColumn
        Private dcVarAumVal15 As Global.System.Data.DataColumn
        Private dcVarAumCod16 As Global.System.Data.DataColumn
        Private dcVarAumVal16 As Global.System.Data.DataColumn
        Private dcVarAumCod17 As Global.System.Data.DataColumn
        Private dcVarAumVal17 As Global.System.Data.DataColumn
        Private dcVarAumCod18 As Global.System.Data.DataColumn
        Private dcVarAumVal18 As Global.System.Data.DataColumn
        Private dcVarAumCod24 As Global.System.Data.DataColumn
        Private dcVarAumVal24 As Global.System.Data.DataColumn
        Private dcVarAumCod25 As Global.System.Data.DataColumn
        Private dcVarAumVal25 As Global.System.Data.DataColumn
        Private dcVarAumCod27 As Global.System.Data.DataColumn
        Private dcVarAumVal27 As Global.System.Data.DataColumn
        Private dcVarAumCod28 As Global.System.Data.DataColumn
        Private dcVarAumCod29 As Global.System.Data.DataColumn
        Private dcVarAumVal29 As Global.System.Data.DataColumn
        Private dcVarAumCod30 As Global.System.Data.DataColumn
        Private dcVarAumVal30 As Global.System.Data.DataColumn
        Private dcVarAumCod31 As Global.System.Data.DataColumn
        Private dcVarAumVal31 As Global.System.Data.DataColumn
        Private dcVarAumCod32 As Global.System.Data.DataColumn
        Private dcVarAumVal32 As Global.System.Data.DataColumn
        Private dcVarAumCod33 As Global.System.Data.DataColumn
        Private dcVarAumVal33 As Global.System.Data.DataColumn
        Private dcVarAumCod34 As Global.System.Data.DataColumn
        Private dcVarAumVal34 As Global.System.Data.DataColumn
        Private dcVarAumCod99 As Global.System.Data.DataColumn
        Private dcVarAumVal99 As Global.System.Data.DataColumn
        ''' <summary>
        ''' AltreVarAumTOT and VarAumTOT follow the 99 pair. Further VarAum pairs, from 35 up to 69,
        ''' are declared well below, so these two TOT columns do not come after every VarAum pair in
        ''' the listing.
        ''' </summary>
        Private dcAltreVarAumTOT As Global.System.Data.DataColumn
        Private dcVarAumTOT As Global.System.Data.DataColumn
        Private dcPlusvDim_c1 As Global.System.Data.DataColumn
        Private dcPlusvDim As Global.System.Data.DataColumn
        Private dcContrDim As Global.System.Data.DataColumn
        Private dcUtiPar As Global.System.Data.DataColumn
        Private dcPerdMarittUnico As Global.System.Data.DataColumn
        Private dcUtiTraspUnico As Global.System.Data.DataColumn
        Private dcProvImmNoStrum As Global.System.Data.DataColumn
        Private dcUtil95c6 As Global.System.Data.DataColumn
        ''' <summary>
        ''' Comp95c5_H, Comp95c5_L and Comp95c5 are three columns, and the unsuffixed one is not an
        ''' alias of either lettered one. Util95c6 just above shares the 95 stem but has a different
        ''' tail.
        ''' </summary>
        Private dcComp95c5_H As Global.System.Data.DataColumn
        Private dcComp95c5_L As Global.System.Data.DataColumn
        Private dcComp95c5 As Global.System.Data.DataColumn
        Private dcUtiCompTOT As Global.System.Data.DataColumn
        Private dcSval_106TOT As Global.System.Data.DataColumn
        ''' <summary>
        ''' RisSinistriAltro, RisSinistriC3 and RisSinistriTOT repeat the tails of SinistriAltro,
        ''' SinistriC3 and SinistriTOT declared earlier. RisSinistriPerPrec is declared much later,
        ''' outside this run. A change meant for one stem does not reach the other.
        ''' </summary>
        Private dcRisSinistriAltro As Global.System.Data.DataColumn
        Private dcRisSinistriC3 As Global.System.Data.DataColumn
        Private dcRisSinistriTOT As Global.System.Data.DataColumn
        Private dcSpesePiuEsDim As Global.System.Data.DataColumn
        Private dcAltreSpeseDim As Global.System.Data.DataColumn
        ''' <summary>
        ''' QuoDedSpRappr through SpRapprDedC4 reuse the Rapp/Rappr stems of the group above.
        ''' SpRapprDedC1, C2 and C4 carry uppercase C tails with no underscore, unlike the _c1 style
        ''' used elsewhere, so a search for "_c" does not find them.
        ''' </summary>
        Private dcQuoDedSpRappr As Global.System.Data.DataColumn
        Private dcSpeAlbDed75 As Global.System.Data.DataColumn
        Private dcSpRapprDedC1 As Global.System.Data.DataColumn
        Private dcSpRapprDedC2 As Global.System.Data.DataColumn
        Private dcSpRapprDedC4 As Global.System.Data.DataColumn
        Private dcProvNoCompUnico As Global.System.Data.DataColumn
        Private dcPlusvPartEs_Unico As Global.System.Data.DataColumn
        Private dcDivEsclusi_Unico As Global.System.Data.DataColumn
        Private dcRicAgriturismo_SP As Global.System.Data.DataColumn
        Private dcUtiPrivUnico As Global.System.Data.DataColumn
        ''' <summary>
        ''' ReddEsenteAltro, BonusCapEsente and ReddEsenteTOT start the ReddEsente run.
        ''' ReddEsenteZFU, ReddZFUDicuiColl and ReddEsenteCoop are declared much further down, so
        ''' the TOT column does not follow every same-stem field in declaration order.
        ''' </summary>
        Private dcReddEsenteAltro As Global.System.Data.DataColumn
        Private dcBonusCapEsente As Global.System.Data.DataColumn
        Private dcReddEsenteTOT As Global.System.Data.DataColumn
        Private dcDiffCambiDim As Global.System.Data.DataColumn
        Private dcRimanOp_SP_ENC As Global.System.Data.DataColumn
        Private dcRimanenzaSC_SP As Global.System.Data.DataColumn
        Private dcCompNegSC_SP As Global.System.Data.DataColumn
        Private dcCompNegTOT As Global.System.Data.DataColumn
        ''' <summary>
        ''' The fields are typed only as DataColumn; the kind of value each column stores comes from
        ''' its DataType property, not from this declaration. Under Option Strict Off an Integer
        ''' variable can take row(dcNumGGIta) without a cast. A stored "12" converts to 12, while
        ''' "12a" or DBNull.Value throws InvalidCastException at run time.
        ''' </summary>
        Private dcNumGGIta As Global.System.Data.DataColumn
        Private dcNumGGEst As Global.System.Data.DataColumn
        ''' <summary>
        ''' The C-numbered fields run C06, C07, C08 twice (C1093 and C1094), C9 and C10, with
        ''' C10AltriCompNeg_PF declared later. C9AttAgri_ENC has no leading zero. A name built as
        ''' "C" &amp; n.ToString("00") gives C09 for n = 9 and finds no field, while the same rule
        ''' does give C06, C07, C08 and C10.
        ''' </summary>
        Private dcC06SpeseMan As Global.System.Data.DataColumn
        Private dcC07AbPrinc As Global.System.Data.DataColumn
        Private dcC08C1093 As Global.System.Data.DataColumn
        Private dcC08C1094 As Global.System.Data.DataColumn
        Private dcC9AttAgri_ENC As Global.System.Data.DataColumn
        Private dcC10CompNeg_PF As Global.System.Data.DataColumn
        Private dcIrapVirtuale10 As Global.System.Data.DataColumn
        Private dcDedCarbMan As Global.System.Data.DataColumn
        Private dcDedCarb As Global.System.Data.DataColumn
        ''' <summary>
        ''' Eight fields end in 99, from VarDivSucc99 to NumGGIta99. Unlike VarAumCod99/VarAumVal99
        ''' and VarDimCod99/VarDimVal99, they are not Cod/Val pairs, and NumGGIta99 is a separate
        ''' column from NumGGIta above.
        ''' </summary>
        Private dcVarDivSucc99 As Global.System.Data.DataColumn
        Private dcEntiFin99 As Global.System.Data.DataColumn
        Private dcRecFiscBeniMat99 As Global.System.Data.DataColumn
        Private dcRecFiscBeniNoMat99 As Global.System.Data.DataColumn
        Private dcRecFiscBeniGrat99 As Global.System.Data.DataColumn
        Private dcCreImp99 As Global.System.Data.DataColumn
        Private dcNumGGCom99 As Global.System.Data.DataColumn
        Private dcNumGGIta99 As Global.System.Data.DataColumn
        ''' <summary>
        ''' The first VarDim block holds 32 Cod/Val pairs, 64 fields: suffixes 01 to 22, then 24 to
        ''' 32, then 99. A loop from 1 to 32 that builds names takes 23 at its twenty-third step and
        ''' finds no field, so iterate over the suffixes actually declared. More VarDim pairs appear
        ''' further down, not in numeric order.
        ''' </summary>
        Private dcVarDimCod01 As Global.System.Data.DataColumn
        Private dcVarDimVal01 As Global.System.Data.DataColumn
        Private dcVarDimCod02 As Global.System.Data.DataColumn
        Private dcVarDimVal02 As Global.System.Data.DataColumn
        Private dcVarDimCod03 As Global.System.Data.DataColumn
        Private dcVarDimVal03 As Global.System.Data.DataColumn
        Private dcVarDimCod04 As Global.System.Data.DataColumn
        Private dcVarDimVal04 As Global.System.Data.DataColumn
        Private dcVarDimCod05 As Global.System.Data.DataColumn
        Private dcVarDimVal05 As Global.System.Data.DataColumn
        Private dcVarDimCod06 As Global.System.Data.DataColumn
        Private dcVarDimVal06 As Global.System.Data.DataColumn
        Private dcVarDimCod07 As Global.System.Data.DataColumn
        Private dcVarDimVal07 As Global.System.Data.DataColumn
        Private dcVarDimCod08 As Global.System.Data.DataColumn
        Private dcVarDimVal08 As Global.System.Data.DataColumn
        Private dcVarDimCod09 As Global.System.Data.DataColumn
        Private dcVarDimVal09 As Global.System.Data.DataColumn
        Private dcVarDimCod10 As Global.System.Data.DataColumn
        Private dcVarDimVal10 As Global.System.Data.DataColumn
        Private dcVarDimCod11 As Global.System.Data.DataColumn
        Private dcVarDimVal11 As Global.System.Data.DataColumn
        Private dcVarDimCod12 As Global.System.Data.DataColumn
        Private dcVarDimVal12 As Global.System.Data.DataColumn
        Private dcVarDimCod13 As Global.System.Data.DataColumn
        Private dcVarDimVal13 As Global.System.Data.DataColumn
        Private dcVarDimCod14 As Global.System.Data.DataColumn
        Private dcVarDimVal14 As Global.System.Data.DataColumn
        Private dcVarDimCod15 As Global.System.Data.DataColumn
        Private dcVarDimVal15 As Global.System.Data.DataColumn
        Private dcVarDimCod16 As Global.System.Data.DataColumn
        Private dcVarDimVal16 As Global.System.Data.DataColumn
        Private dcVarDimCod17 As Global.System.Data.DataColumn
        Private dcVarDimVal17 As Global.System.Data.DataColumn
        Private dcVarDimCod18 As Global.System.Data.DataColumn
        Private dcVarDimVal18 As Global.System.Data.DataColumn
        Private dcVarDimCod19 As Global.System.Data.DataColumn
        Private dcVarDimVal19 As Global.System.Data.DataColumn
        Private dcVarDimCod20 As Global.System.Data.DataColumn
        Private dcVarDimVal20 As Global.System.Data.DataColumn
        Private dcVarDimCod21 As Global.System.Data.DataColumn
        Private dcVarDimVal21 As Global.System.Data.DataColumn
        Private dcVarDimCod22 As Global.System.Data.DataColumn
        Private dcVarDimVal22 As Global.System.Data.DataColumn
        Private dcVarDimCod24 As Global.System.Data.DataColumn
        Private dcVarDimVal24 As Global.System.Data.DataColumn
        Private dcVarDimCod25 As Global.System.Data.DataColumn
        Private dcVarDimVal25 As Global.System.Data.DataColumn
        Private dcVarDimCod26 As Global.System.Data.DataColumn
        Private dcVarDimVal26 As Global.System.Data.DataColumn
        Private dcVarDimCod27 As Global.System.Data.DataColumn
        Private dcVarDimVal27 As Global.System.Data.DataColumn
        Private dcVarDimCod28 As Global.System.Data.DataColumn
        Private dcVarDimVal28 As Global.System.Data.DataColumn
        Private dcVarDimCod29 As Global.System.Data.DataColumn
        Private dcVarDimVal29 As Global.System.Data.DataColumn
        Private dcVarDimCod30 As Global.System.Data.DataColumn
        Private dcVarDimVal30 As Global.System.Data.DataColumn
        Private dcVarDimCod31 As Global.System.Data.DataColumn
        Private dcVarDimVal31 As Global.System.Data.DataColumn
        Private dcVarDimCod32 As Global.System.Data.DataColumn
        Private dcVarDimVal32 As Global.System.Data.DataColumn
        Private dcVarDimCod99 As Global.System.Data.DataColumn
        Private dcVarDimVal99 As Global.System.Data.DataColumn
        ''' <summary>
        ''' AltreVarDimTOT and VarDimTOT close the first VarDim block, just as AltreVarAumTOT and
        ''' VarAumTOT close the first VarAum block.
        ''' </summary>
        Private dcAltreVarDimTOT As Global.System.Data.DataColumn
        Private dcVarDimTOT As Global.System.Data.DataColumn
        ''' <summary>
        ''' S100_c2 is declared before S100_c1. None of these fields has an initializer, so
        ''' declaration order has no runtime effect. A column's position in the table is its
        ''' DataColumn.Ordinal, fixed by the order in which columns are added to the table's Columns
        ''' collection; removing one shifts every later ordinal down by one.
        ''' </summary>
        Private dcSommaAlg As Global.System.Data.DataColumn
        Private dcS100_c2 As Global.System.Data.DataColumn
        Private dcS100_c1 As Global.System.Data.DataColumn
        ''' <summary>
        ''' The ReddPart fields are ReddPart_c1, _c2, _c3, ReddPart_TOT and ReddPartAltro further
        ''' down. RedPartAltroMin, declared between _c1 and _c2, is spelled with a single d, so a
        ''' prefix search on "ReddPart" finds the other five and not it.
        ''' </summary>
        Private dcReddPart_c1 As Global.System.Data.DataColumn
        Private dcRedPartAltroMin As Global.System.Data.DataColumn
        Private dcReddPart_c2 As Global.System.Data.DataColumn
        Private dcReddPart_c3 As Global.System.Data.DataColumn
        Private dcReddPart_TOT As Global.System.Data.DataColumn
        Private dcPerdPart_c1 As Global.System.Data.DataColumn
        Private dcPerdPart_c2 As Global.System.Data.DataColumn
        Private dcPerdPart_TOT As Global.System.Data.DataColumn
        Private dcPerditeNoComp As Global.System.Data.DataColumn
        Private dcReddLordo_c2 As Global.System.Data.DataColumn
        ''' <summary>
        ''' ErogLib_c1 and ProvEse_c1 each have an Ires-suffixed counterpart declared below, and
        ''' ErogLib_c2 has a separate ErogLib_c2_Flag near the end of the list. Counterparts and
        ''' flags are distinct columns, so writing one leaves the others as they were.
        ''' </summary>
        Private dcErogLib_c1 As Global.System.Data.DataColumn
        Private dcErogLib_c2 As Global.System.Data.DataColumn
        Private dcProvEse_c1 As Global.System.Data.DataColumn
        Private dcProvEse_c2 As Global.System.Data.DataColumn
        Private dcReddito As Global.System.Data.DataColumn
        ''' <summary>
        ''' PerdTrasfLim and PerdTrasfPiena are joined later by PerdTrasf_TOT, and all three have
        ''' Ires-suffixed counterparts. The TOT pair sits far below its parts.
        ''' </summary>
        Private dcPerdTrasfLim As Global.System.Data.DataColumn
        Private dcPerdTrasfPiena As Global.System.Data.DataColumn
        Private dcACE_SP As Global.System.Data.DataColumn
        Private dcReddPerd_EncSpPf As Global.System.Data.DataColumn
        Private dcConiugalePF As Global.System.Data.DataColumn
        Private dcReddImprPF As Global.System.Data.DataColumn
        Private dcConReddMin As Global.System.Data.DataColumn
        Private dcImprReddMin As Global.System.Data.DataColumn
        Private dcConPerdNoComp As Global.System.Data.DataColumn
        Private dcImpPerdNoComp As Global.System.Data.DataColumn
        ''' <summary>
        ''' PerditeAnno, PerditePrec and PerditeComp_c1 to _c4 form six columns, and PerditePrec has
        ''' an Ires-suffixed counterpart. PerditeNoComp above shares the Perdite stem but is a
        ''' separate column.
        ''' </summary>
        Private dcPerditeAnno As Global.System.Data.DataColumn
        Private dcPerditePrec As Global.System.Data.DataColumn
        Private dcPerditeComp_c1 As Global.System.Data.DataColumn
        Private dcPerditeComp_c2 As Global.System.Data.DataColumn
        Private dcPerditeComp_c3 As Global.System.Data.DataColumn
        Private dcPerditeComp_c4 As Global.System.Data.DataColumn
        Private dcReddito_ENC_PF As Global.System.Data.DataColumn
        Private dcReddTrustPN As Global.System.Data.DataColumn
        Private dcRitNonUtil As Global.System.Data.DataColumn
        Private dcRendACE As Global.System.Data.DataColumn
        ''' <summary>
        ''' Seven AV_ fields are here: six end in C2 and one in Trust. An eighth, AV_ImpEstereC2, is
        ''' declared much later, between the VarDim pairs 49 and 50.
        ''' </summary>
        Private dcAV_CreFondC2 As Global.System.Data.DataColumn
        Private dcAV_CreEsteroC2 As Global.System.Data.DataColumn
        Private dcAV_CreAltriC2 As Global.System.Data.DataColumn
        Private dcAV_RitC2 As Global.System.Data.DataColumn
        Private dcAV_EccTrasC2 As Global.System.Data.DataColumn
        Private dcAV_AccTrasC2 As Global.System.Data.DataColumn
        Private dcAV_EccTrasTrust As Global.System.Data.DataColumn
        ''' <summary>
        ''' These twelve fields repeat, with an Ires tail and in the same relative order, names
        ''' declared above: ErogLib_c1, ProvEse_c1, PerdTrasfLim, PerdTrasfPiena, ACE_SP,
        ''' ConiugalePF, ReddImprPF, ConReddMin, ImprReddMin, ConPerdNoComp, ImpPerdNoComp and
        ''' PerditePrec. Each counterpart is its own column, and nothing in these declarations
        ''' copies a value written to a base column into its counterpart.
        ''' </summary>
        Private dcErogLib_c1Ires As Global.System.Data.DataColumn
        Private dcProvEse_c1Ires As Global.System.Data.DataColumn
        Private dcPerdTrasfLimIres As Global.System.Data.DataColumn
        Private dcPerdTrasfPienaIres As Global.System.Data.DataColumn
        Private dcACE_SPIres As Global.System.Data.DataColumn
        Private dcConiugalePFIres As Global.System.Data.DataColumn
        Private dcReddImprPFIres As Global.System.Data.DataColumn
        Private dcConReddMinIres As Global.System.Data.DataColumn
        Private dcImprReddMinIres As Global.System.Data.DataColumn
        Private dcConPerdNoCompIres As Global.System.Data.DataColumn
        Private dcImpPerdNoCompIres As Global.System.Data.DataColumn
        Private dcPerditePrecIres As Global.System.Data.DataColumn
        ''' <summary>
        ''' The balance-sheet group starts here. ProvenienzaBil sits at bridator head, separate from
        ''' the Provenienza column declared near the top.
        ''' </summary>
        Private dcProvenienzaBil As Global.System.Data.DataColumn
        ''' <summary>
        ''' Twenty-six fields run from here to Quadratura: fourteen BILANCI_ fields before
        ''' TotAttivo, nine BILANCI_ fields before TotPassivo, then Quadratura. BILANCI_PN_Tot has
        ''' the same prefix but is declared much later, so search by prefix, not by position, to
        ''' find the full set.
        ''' </summary>
        Private dcBILANCI_Ric85 As Global.System.Data.DataColumn
        Private dcBILANCI_Ric As Global.System.Data.DataColumn
        Private dcBILANCI_CostiDip As Global.System.Data.DataColumn
        Private dcBILANCI_Costi As Global.System.Data.DataColumn
        Private dcBILANCI_ImmImmat As Global.System.Data.DataColumn
        Private dcBILANCI_FdoAmmort As Global.System.Data.DataColumn
        Private dcBILANCI_ImmMat As Global.System.Data.DataColumn
        Private dcBILANCI_ImmFin As Global.System.Data.DataColumn
        Private dcBILANCI_Rimanenze As Global.System.Data.DataColumn
        Private dcBILANCI_CrClienti As Global.System.Data.DataColumn
        Private dcBILANCI_AltriCred As Global.System.Data.DataColumn
        Private dcBILANCI_AttFinNoImm As Global.System.Data.DataColumn
        Private dcBILANCI_DispLiq As Global.System.Data.DataColumn
        Private dcBILANCI_RatRiscAtt As Global.System.Data.DataColumn
        Private dcTotAttivo As Global.System.Data.DataColumn
        Private dcBILANCI_PN_Iniz As Global.System.Data.DataColumn
        Private dcBILANCI_PN As Global.System.Data.DataColumn
        Private dcBILANCI_FdoRisc As Global.System.Data.DataColumn
        Private dcBILANCI_TFR As Global.System.Data.DataColumn
        Private dcBILANCI_DebEntro12 As Global.System.Data.DataColumn
        Private dcBILANCI_DebOltre12 As Global.System.Data.DataColumn
        Private dcBILANCI_DebFor As Global.System.Data.DataColumn
        Private dcBILANCI_AltriDeb As Global.System.Data.DataColumn
        Private dcBILANCI_RatRiscPass As Global.System.Data.DataColumn
        Private dcTotPassivo As Global.System.Data.DataColumn
        Private dcQuadratura As Global.System.Data.DataColumn
        ''' <summary>
        ''' Thirty-one F118 to F122 fields follow: six F118, seven F119, seven F120, six F121 and
        ''' five F122. F118's first two fields end in _Tot (_c1_Tot, _c2_Tot) and the rest in plain
        ''' _c3 to _c6, while F119 and F120 each run _c1 to _c7.
        ''' </summary>
        Private dcF118_c1_Tot As Global.System.Data.DataColumn
        Private dcF118_c2_Tot As Global.System.Data.DataColumn
        Private dcF118_c3 As Global.System.Data.DataColumn
        Private dcF118_c4 As Global.System.Data.DataColumn
        Private dcF118_c5 As Global.System.Data.DataColumn
        Private dcF118_c6 As Global.System.Data.DataColumn
        Private dcF119_c1 As Global.System.Data.DataColumn
        Private dcF119_c2 As Global.System.Data.DataColumn
        Private dcF119_c3 As Global.System.Data.DataColumn
        Private dcF119_c4 As Global.System.Data.DataColumn
        Private dcF119_c5 As Global.System.Data.DataColumn
        Private dcF119_c6 As Global.System.Data.DataColumn
        Private dcF119_c7 As Global.System.Data.DataColumn
        Private dcF120_c1 As Global.System.Data.DataColumn
        Private dcF120_c2 As Global.System.Data.DataColumn
        Private dcF120_c3 As Global.System.Data.DataColumn
        Private dcF120_c4 As Global.System.Data.DataColumn
        Private dcF120_c5 As Global.System.Data.DataColumn
        Private dcF120_c6 As Global.System.Data.DataColumn
        Private dcF120_c7 As Global.System.Data.DataColumn
        ''' <summary>
        ''' F121 holds three names and their Att-ended counterparts: F121_NoTras, F121_Tras and
        ''' F121, then F121_NoTrasAtt, F121_TrasAtt and F121Att, the last without an underscore.
        ''' </summary>
        Private dcF121_NoTras As Global.System.Data.DataColumn
        Private dcF121_Tras As Global.System.Data.DataColumn
        Private dcF121 As Global.System.Data.DataColumn
        Private dcF121_NoTrasAtt As Global.System.Data.DataColumn
        Private dcF121_TrasAtt As Global.System.Data.DataColumn
        Private dcF121Att As Global.System.Data.DataColumn
        ''' <summary>
        ''' F122_IntPassDed_Flag is declared between F122_IntPass and F122_IntPassDed. Its Flag tail
        ''' comes after the name, unlike Flag-first names such as FlagCod03.
        ''' </summary>
        Private dcF122_ROLRes As Global.System.Data.DataColumn
        Private dcF122_IntPass As Global.System.Data.DataColumn
        Private dcF122_IntPassDed_Flag As Global.System.Data.DataColumn
        Private dcF122_IntPassDed As Global.System.Data.DataColumn
        Private dcF122_Ecc As Global.System.Data.DataColumn
        ''' <summary>
        ''' Seven NumMod fields are spread through the list: NumModECred and NumModStrumFin here,
        ''' then NumModAccCeduto, NumModUtiliEst, NumModImpFam, NumModSocAgr and NumModErrCont
        ''' further down.
        ''' </summary>
        Private dcNumModECred As Global.System.Data.DataColumn
        Private dcNumModStrumFin As Global.System.Data.DataColumn
        Private dcUnicoStp As Global.System.Data.DataColumn
        ''' <summary>
        ''' C10AltriCompNeg_PF joins the C-numbered run from a distance. It shares the C10 prefix
        ''' with C10CompNeg_PF, so a lookup by the prefix C10 returns two fields.
        ''' </summary>
        Private dcC10AltriCompNeg_PF As Global.System.Data.DataColumn
        Private dcVarAumCod35 As Global.System.Data.DataColumn
        Private dcVarAumVal35 As Global.System.Data.DataColumn
        ''' <summary>
        ''' Aum_RidSommaAlgCoop and Dim_RidSommaAlgCoop put the Aum/Dim marker first, unlike the
        ''' VarAum/VarDim names, so a search for either marker has to check both positions.
        ''' </summary>
        Private dcAum_RidSommaAlgCoop As Global.System.Data.DataColumn
        Private dcDim_RidSommaAlgCoop As Global.System.Data.DataColumn
        Private dcVarDimCod33 As Global.System.Data.DataColumn
        Private dcVarDimVal33 As Global.System.Data.DataColumn
        Private dcVarDimCod34 As Global.System.Data.DataColumn
        Private dcVarDimVal34 As Global.System.Data.DataColumn
        ''' <summary>
        ''' FabbStrumImp and AltriFabbImp take the even tails _c2 and _c4, and FabbStrumNum and
        ''' AltriFabbNum, declared later, take the odd tails _c1 and _c3. Together each of the two
        ''' stems covers _c1 to _c4, split across an Imp name and a Num name.
        ''' </summary>
        Private dcFabbStrumImp_c2 As Global.System.Data.DataColumn
        Private dcFabbStrumImp_c4 As Global.System.Data.DataColumn
        Private dcAltriFabbImp_c2 As Global.System.Data.DataColumn
        Private dcAltriFabbImp_c4 As Global.System.Data.DataColumn
        ''' <summary>
        ''' Sixteen fields: three groups of five (Tipo, Stato, AnnDecor, AnnRich, Pr) numbered _1 to
        ''' _3, then AgevTerrTotReddito. The AvegTerrReddito_1 to _3 fields declared later begin
        ''' with Aveg, not Agev, so a search on "AgevTerr" returns these sixteen and not those
        ''' three.
        ''' </summary>
        Private dcAgevTerrTipo_1 As Global.System.Data.DataColumn
        Private dcAgevTerrStato_1 As Global.System.Data.DataColumn
        Private dcAgevTerrAnnDecor_1 As Global.System.Data.DataColumn
        Private dcAgevTerrAnnRich_1 As Global.System.Data.DataColumn
        Private dcAgevTerrPr_1 As Global.System.Data.DataColumn
        Private dcAgevTerrTipo_2 As Global.System.Data.DataColumn
        Private dcAgevTerrStato_2 As Global.System.Data.DataColumn
        Private dcAgevTerrAnnDecor_2 As Global.System.Data.DataColumn
        Private dcAgevTerrAnnRich_2 As Global.System.Data.DataColumn
        Private dcAgevTerrPr_2 As Global.System.Data.DataColumn
        Private dcAgevTerrTipo_3 As Global.System.Data.DataColumn
        Private dcAgevTerrStato_3 As Global.System.Data.DataColumn
        Private dcAgevTerrAnnDecor_3 As Global.System.Data.DataColumn
        Private dcAgevTerrAnnRich_3 As Global.System.Data.DataColumn
        Private dcAgevTerrPr_3 As Global.System.Data.DataColumn
        Private dcAgevTerrTotReddito As Global.System.Data.DataColumn
        ''' <summary>
        ''' S24, S25, S26 and S44 to S47 appear here as name tails, not as a numbered run. Each is a
        ''' fixed label attached to a different stem, so no counter reproduces these names.
        ''' </summary>
        Private dcRicProv_S24 As Global.System.Data.DataColumn
        Private dcRicProvAttIst_S25 As Global.System.Data.DataColumn
        Private dcSpeseCompNeg_S26 As Global.System.Data.DataColumn
        Private dcRisAnteTrasf_S44 As Global.System.Data.DataColumn
        Private dcRisDivCopPerd_S45 As Global.System.Data.DataColumn
        Private dcRisSenzaOrigine_S46 As Global.System.Data.DataColumn
        Private dcRisConOrigine_S47 As Global.System.Data.DataColumn
        Private dcNumModAccCeduto As Global.System.Data.DataColumn
        Private dcTotAccontoCeduto As Global.System.Data.DataColumn
        Private dcSpNewCostEsPrec As Global.System.Data.DataColumn
        Private dcSpNewCostEsCorr As Global.System.Data.DataColumn
        Private dcSpNewCostImpDed As Global.System.Data.DataColumn
        Private dcSpNewCostResiduo As Global.System.Data.DataColumn
        Private dcNumModUtiliEst As Global.System.Data.DataColumn
        Private dcTotUtiliDistribuiti As Global.System.Data.DataColumn
        Private dcTotCredRedditi As Global.System.Data.DataColumn
        Private dcTotCredReddPN As Global.System.Data.DataColumn
        Private dcTotCredUtiliDist As Global.System.Data.DataColumn
        Private dcTotCredUtiliPN As Global.System.Data.DataColumn
        ''' <summary>
        ''' TipoContrattoA to C use letter tails, so code that builds these names has to iterate
        ''' over "A", "B" and "C", not over numbers.
        ''' </summary>
        Private dcPossessoDoc As Global.System.Data.DataColumn
        Private dcTipoContrattoA As Global.System.Data.DataColumn
        Private dcTipoContrattoB As Global.System.Data.DataColumn
        Private dcTipoContrattoC As Global.System.Data.DataColumn
        ''' <summary>
        ''' CompPositivi and CompNegativi are separate from the earlier CompNegTOT and CompNegSC_SP.
        ''' None of these names aliases another column.
        ''' </summary>
        Private dcCompPositivi As Global.System.Data.DataColumn
        Private dcCompNegativi As Global.System.Data.DataColumn
        ''' <summary>
        ''' FlagPerditaIlli, PerdNoCompPNIres and, later, PerdNoCompIlliImpr share the Illi and
        ''' PerdNoComp stems but are distinct columns.
        ''' </summary>
        Private dcFlagPerditaIlli As Global.System.Data.DataColumn
        Private dcPerdNoCompPNIres As Global.System.Data.DataColumn
        Private dcAvegTerrReddito_1 As Global.System.Data.DataColumn
        Private dcAvegTerrReddito_2 As Global.System.Data.DataColumn
        Private dcAvegTerrReddito_3 As Global.System.Data.DataColumn
        Private dcReddPartAltro As Global.System.Data.DataColumn
        Private dcAttAgr As Global.System.Data.DataColumn
        Private dcTotOnPas As Global.System.Data.DataColumn
        Private dcTotRicComp As Global.System.Data.DataColumn
        Private dcTotRicNoTas As Global.System.Data.DataColumn
        Private dcRappDed As Global.System.Data.DataColumn
        Private dcTotOnPasDed As Global.System.Data.DataColumn
        Private dcTotOnPasInd As Global.System.Data.DataColumn
        Private dcFlagCod03 As Global.System.Data.DataColumn
        ''' <summary>
        ''' RipToQ29, RipToQ30 and RipToQ31 are three consecutive numbered columns; a counter from
        ''' 29 to 31 matches every name.
        ''' </summary>
        Private dcRipToQ29 As Global.System.Data.DataColumn
        Private dcRipToQ30 As Global.System.Data.DataColumn
        Private dcRipToQ31 As Global.System.Data.DataColumn
        ''' <summary>
        ''' FlagExArt118e123 and FlagArt96 put Flag first, as do FLAG, FlagEdit, FlagCod03,
        ''' FlagPerditaIlli, FlagAmmInded, FlagDedArt66c5 and FlagDedRegione. Other flags put it
        ''' last after an underscore (F122_IntPassDed_Flag, RitNoUtil_Flag, TerrFabbr_Flag,
        ''' Art106_c2_Flag, ErogLib_c2_Flag) or append it without one (Aum_RidCoopFlag). Finding
        ''' every flag column therefore means a case-insensitive search for Flag anywhere in the
        ''' name.
        ''' </summary>
        Private dcFlagExArt118e123 As Global.System.Data.DataColumn
        Private dcFlagArt96 As Global.System.Data.DataColumn
        Private dcFabbStrumNum_c1 As Global.System.Data.DataColumn
        Private dcFabbStrumNum_c3 As Global.System.Data.DataColumn
        Private dcAltriFabbNum_c1 As Global.System.Data.DataColumn
        Private dcAltriFabbNum_c3 As Global.System.Data.DataColumn
        Private dcDatCessAtt As Global.System.Data.DataColumn
        ''' <summary>
        ''' F49DiCui and F49Bar share the F49 stem and are two separate columns; F52c5Man and F52c5
        ''' just below form another Man pair.
        ''' </summary>
        Private dcF49DiCui As Global.System.Data.DataColumn
        Private dcF49Bar As Global.System.Data.DataColumn
        Private dcF52c5Man As Global.System.Data.DataColumn
        Private dcF52c5 As Global.System.Data.DataColumn
        Private dcNumModImpFam As Global.System.Data.DataColumn
        Private dcRitNoUtil_Flag As Global.System.Data.DataColumn
        Private dcPerdNoCompIlliImpr As Global.System.Data.DataColumn
        ''' <summary>
        ''' Ten IAS stems, each with _c1 and _c2, make twenty fields: Immobili, AttiImmat, AltreAtt,
        ''' Partec, AltreAttFin, ImpDiff, InvImm, Rim, Crediti and AttFin. IASImpDiff_c1/_c2 and the
        ''' later ImpDiff_c1/_c2 differ only by the IAS prefix and are four separate columns.
        ''' </summary>
        Private dcIASImmobili_c1 As Global.System.Data.DataColumn
        Private dcIASImmobili_c2 As Global.System.Data.DataColumn
        Private dcIASAttiImmat_c1 As Global.System.Data.DataColumn
        Private dcIASAttiImmat_c2 As Global.System.Data.DataColumn
        Private dcIASAltreAtt_c1 As Global.System.Data.DataColumn
        Private dcIASAltreAtt_c2 As Global.System.Data.DataColumn
        Private dcIASPartec_c1 As Global.System.Data.DataColumn
        Private dcIASPartec_c2 As Global.System.Data.DataColumn
        Private dcIASAltreAttFin_c1 As Global.System.Data.DataColumn
        Private dcIASAltreAttFin_c2 As Global.System.Data.DataColumn
        Private dcIASImpDiff_c1 As Global.System.Data.DataColumn
        Private dcIASImpDiff_c2 As Global.System.Data.DataColumn
        Private dcIASInvImm_c1 As Global.System.Data.DataColumn
        Private dcIASInvImm_c2 As Global.System.Data.DataColumn
        Private dcIASRim_c1 As Global.System.Data.DataColumn
        Private dcIASRim_c2 As Global.System.Data.DataColumn
        Private dcIASCrediti_c1 As Global.System.Data.DataColumn
        Private dcIASCrediti_c2 As Global.System.Data.DataColumn
        Private dcIASAttFin_c1 As Global.System.Data.DataColumn
        Private dcIASAttFin_c2 As Global.System.Data.DataColumn
        ''' <summary>
        ''' Thirty-four fields run from FondiLiq_c1 to Passivita_c2. Most stems take _c1 and _c2,
        ''' while CapSociale and Fondi take _c1 to _c4, so a name built from a stem and a counter
        ''' needs an upper bound of 2 or 4 depending on the stem.
        ''' </summary>
        Private dcFondiLiq_c1 As Global.System.Data.DataColumn
        Private dcFondiLiq_c2 As Global.System.Data.DataColumn
        Private dcLavCorso_c1 As Global.System.Data.DataColumn
        Private dcLavCorso_c2 As Global.System.Data.DataColumn
        Private dcCapSociale_c1 As Global.System.Data.DataColumn
        Private dcCapSociale_c2 As Global.System.Data.DataColumn
        Private dcCapSociale_c3 As Global.System.Data.DataColumn
        Private dcCapSociale_c4 As Global.System.Data.DataColumn
        Private dcRiserve_c1 As Global.System.Data.DataColumn
        Private dcRiserve_c2 As Global.System.Data.DataColumn
        Private dcUtiliEsPrec_c1 As Global.System.Data.DataColumn
        Private dcUtiliEsPrec_c2 As Global.System.Data.DataColumn
        Private dcUtiliEs_c1 As Global.System.Data.DataColumn
        Private dcUtiliEs_c2 As Global.System.Data.DataColumn
        Private dcFinObblig_c1 As Global.System.Data.DataColumn
        Private dcFinObblig_c2 As Global.System.Data.DataColumn
        Private dcBanche_c1 As Global.System.Data.DataColumn
        Private dcBanche_c2 As Global.System.Data.DataColumn
        Private dcAltrePass_c1 As Global.System.Data.DataColumn
        Private dcAltrePass_c2 As Global.System.Data.DataColumn
        Private dcImpDiff_c1 As Global.System.Data.DataColumn
        Private dcImpDiff_c2 As Global.System.Data.DataColumn
        Private dcFondi_c1 As Global.System.Data.DataColumn
        Private dcFondi_c2 As Global.System.Data.DataColumn
        Private dcFondi_c3 As Global.System.Data.DataColumn
        Private dcFondi_c4 As Global.System.Data.DataColumn
        Private dcDebiti_c1 As Global.System.Data.DataColumn
        Private dcDebiti_c2 As Global.System.Data.DataColumn
        Private dcFinanz_c1 As Global.System.Data.DataColumn
        Private dcFinanz_c2 As Global.System.Data.DataColumn
        Private dcAnticipi_c1 As Global.System.Data.DataColumn
        Private dcAnticipi_c2 As Global.System.Data.DataColumn
        Private dcPassivita_c1 As Global.System.Data.DataColumn
        Private dcPassivita_c2 As Global.System.Data.DataColumn
        ''' <summary>
        ''' Seventeen fields run from Ricavi to ProvFinanz. CostiDip here and BILANCI_CostiDip above
        ''' are different columns, as are RisGestOp here and RisGestOperativa declared later.
        ''' Reading one never returns the other's value.
        ''' </summary>
        Private dcRicavi As Global.System.Data.DataColumn
        Private dcAltriRic As Global.System.Data.DataColumn
        Private dcVarRimanenze As Global.System.Data.DataColumn
        Private dcMateriePrime As Global.System.Data.DataColumn
        Private dcCostiDip As Global.System.Data.DataColumn
        Private dcSvalAmm As Global.System.Data.DataColumn
        Private dcAltriCosti As Global.System.Data.DataColumn
        Private dcCostiTot As Global.System.Data.DataColumn
        Private dcRicaviDest As Global.System.Data.DataColumn
        Private dcCostiDest As Global.System.Data.DataColumn
        Private dcUtLordo As Global.System.Data.DataColumn
        Private dcAltriRicaviDest As Global.System.Data.DataColumn
        Private dcCostiDistrib As Global.System.Data.DataColumn
        Private dcCostiAmm As Global.System.Data.DataColumn
        Private dcAltriCostiOp As Global.System.Data.DataColumn
        Private dcRisGestOp As Global.System.Data.DataColumn
        Private dcProvFinanz As Global.System.Data.DataColumn
        ''' <summary>
        ''' Twelve fields run S2c1 to S4c4: three stems, each with c1 to c4 and no underscore. A
        ''' counter pair of 2 to 4 and 1 to 4 builds every name; for example s = 3 and c = 2 give
        ''' S3c2.
        ''' </summary>
        Private dcS2c1 As Global.System.Data.DataColumn
        Private dcS2c2 As Global.System.Data.DataColumn
        Private dcS2c3 As Global.System.Data.DataColumn
        Private dcS2c4 As Global.System.Data.DataColumn
        Private dcS3c1 As Global.System.Data.DataColumn
        Private dcS3c2 As Global.System.Data.DataColumn
        Private dcS3c3 As Global.System.Data.DataColumn
        Private dcS3c4 As Global.System.Data.DataColumn
        Private dcS4c1 As Global.System.Data.DataColumn
        Private dcS4c2 As Global.System.Data.DataColumn
        Private dcS4c3 As Global.System.Data.DataColumn
        Private dcS4c4 As Global.System.Data.DataColumn
        Private dcNumModSocAgr As Global.System.Data.DataColumn
        Private dcTerrFabbr_Flag As Global.System.Data.DataColumn
        ''' <summary>
        ''' Art106_c2_Flag is declared here, far from Art106_c2 near the top, and UnicoStpRS, next,
        ''' is a separate column from UnicoStp above.
        ''' </summary>
        Private dcArt106_c2_Flag As Global.System.Data.DataColumn
        Private dcUnicoStpRS As Global.System.Data.DataColumn
        Private dcVarAumCod39 As Global.System.Data.DataColumn
        Private dcVarAumVal39 As Global.System.Data.DataColumn
        Private dcVarAumCod40 As Global.System.Data.DataColumn
        Private dcVarAumVal40 As Global.System.Data.DataColumn
        Private dcVarDimCod37 As Global.System.Data.DataColumn
        Private dcVarDimVal37 As Global.System.Data.DataColumn
        Private dcVarDimCod38 As Global.System.Data.DataColumn
        Private dcVarDimVal38 As Global.System.Data.DataColumn
        Private dcImuVersata As Global.System.Data.DataColumn
        Private dcRisGestOperativa As Global.System.Data.DataColumn
        ''' <summary>
        ''' PerdTrasf_TOT and PerdTrasf_TOTIres are the TOT-ended columns of the PerdTrasf stem,
        ''' declared far from both the plain parts and their Ires counterparts.
        ''' </summary>
        Private dcPerdTrasf_TOT As Global.System.Data.DataColumn
        Private dcPerdTrasf_TOTIres As Global.System.Data.DataColumn
        ''' <summary>
        ''' ProvNoCompAltro and ProvNoCompDaRQ share the ProvNoComp stem with ProvNoCompUnico,
        ''' declared earlier; each is its own column.
        ''' </summary>
        Private dcProvNoCompAltro As Global.System.Data.DataColumn
        Private dcProvNoCompDaRQ As Global.System.Data.DataColumn
        ''' <summary>
        ''' Three NumAttiDisp/Minusvalenze pairs take the tails _1 to _3, and Dividendi_4 continues
        ''' the numbering with another stem. A loop from 1 to 4 over NumAttiDisp_n therefore finds
        ''' no field at n = 4.
        ''' </summary>
        Private dcNumAttiDisp_1 As Global.System.Data.DataColumn
        Private dcMinusvalenze_1 As Global.System.Data.DataColumn
        Private dcNumAttiDisp_2 As Global.System.Data.DataColumn
        Private dcMinusvalenze_2 As Global.System.Data.DataColumn
        Private dcNumAttiDisp_3 As Global.System.Data.DataColumn
        Private dcMinusvalenze_3 As Global.System.Data.DataColumn
        Private dcDividendi_4 As Global.System.Data.DataColumn
        Private dcVarCriteriVal As Global.System.Data.DataColumn
        Private dcNumModErrCont As Global.System.Data.DataColumn
        Private dcRendNozionale As Global.System.Data.DataColumn
        Private dcDiffArrotondamento As Global.System.Data.DataColumn
        Private dcBILANCI_PN_Tot As Global.System.Data.DataColumn
        ''' <summary>
        ''' From here, VarAum suffixes continue with 41 to 44, 47 to 52, 56 to 63 and 65 to 69,
        ''' spread across several places in the list. None of them come after VarAumTOT's
        ''' neighbourhood, so any listing of VarAum pairs has to be gathered from the whole class.
        ''' </summary>
        Private dcVarAumCod41 As Global.System.Data.DataColumn
        Private dcVarAumVal41 As Global.System.Data.DataColumn
        Private dcAum_RidCoopFlag As Global.System.Data.DataColumn
        Private dcVarAumCod42 As Global.System.Data.DataColumn
        Private dcVarAumVal42 As Global.System.Data.DataColumn
        Private dcRisSinistriPerPrec As Global.System.Data.DataColumn
        ''' <summary>
        ''' VarDimCod42 is declared before VarDimCod40, and VarDimCod41 comes after VarDimCod67. A
        ''' listing in numeric order therefore has to be sorted by suffix rather than taken from
        ''' this order.
        ''' </summary>
        Private dcVarDimCod42 As Global.System.Data.DataColumn
        Private dcVarDimVal42 As Global.System.Data.DataColumn
        Private dcCorrIVA As Global.System.Data.DataColumn
        Private dcReddEsenteZFU As Global.System.Data.DataColumn
        Private dcReddZFUDicuiColl As Global.System.Data.DataColumn
        Private dcReddEsenteCoop As Global.System.Data.DataColumn
        Private dcFontiRinno As Global.System.Data.DataColumn
        Private dcSterilCoopAum As Global.System.Data.DataColumn
        Private dcSterilCoopDim As Global.System.Data.DataColumn
        Private dcRegForfSucc As Global.System.Data.DataColumn
        Private dcFlagAmmInded As Global.System.Data.DataColumn
        Private dcAltriAmmoInded As Global.System.Data.DataColumn
        Private dcVarAumCod43 As Global.System.Data.DataColumn
        Private dcVarAumVal43 As Global.System.Data.DataColumn
        Private dcVarAumCod44 As Global.System.Data.DataColumn
        Private dcVarAumVal44 As Global.System.Data.DataColumn
        Private dcVarAumCod47 As Global.System.Data.DataColumn
        Private dcVarAumVal47 As Global.System.Data.DataColumn
        Private dcVarAumCod48 As Global.System.Data.DataColumn
        Private dcVarAumVal48 As Global.System.Data.DataColumn
        Private dcVarAumCod49 As Global.System.Data.DataColumn
        Private dcVarAumVal49 As Global.System.Data.DataColumn
        Private dcVarAumCod50 As Global.System.Data.DataColumn
        Private dcVarAumVal50 As Global.System.Data.DataColumn
        ''' <summary>
        ''' PlusvPartEs_DivSucc/_BlackLis and DivEsclusi_DivSucc/_BlackList add tails to stems first
        ''' seen in PlusvPartEs_Unico and DivEsclusi_Unico. The endings _BlackLis and _BlackList
        ''' differ by one letter. A search for "_BlackList" finds DivEsclusi_BlackList,
        ''' UtiliInt_BlackList, EsclInt_BlackList and IntEsclusi_BlackList, but not
        ''' PlusvPartEs_BlackLis.
        ''' </summary>
        Private dcPlusvPartEs_DivSucc As Global.System.Data.DataColumn
        Private dcPlusvPartEs_BlackLis As Global.System.Data.DataColumn
        Private dcDivEsclusi_DivSucc As Global.System.Data.DataColumn
        Private dcDivEsclusi_BlackList As Global.System.Data.DataColumn
        Private dcVarDimCod40 As Global.System.Data.DataColumn
        Private dcVarDimVal40 As Global.System.Data.DataColumn
        ''' <summary>
        ''' FlagDedArt66c5/DedForfAut and FlagDedRegione/DedAutoRegione each place a flag column
        ''' just before a value column, as FlagAmmInded does with AltriAmmoInded above. A flag and
        ''' its neighbour are independent columns.
        ''' </summary>
        Private dcFlagDedArt66c5 As Global.System.Data.DataColumn
        Private dcDedForfAut As Global.System.Data.DataColumn
        Private dcFlagDedRegione As Global.System.Data.DataColumn
        Private dcDedAutoRegione As Global.System.Data.DataColumn
        Private dcVarDimCod43 As Global.System.Data.DataColumn
        Private dcVarDimVal43 As Global.System.Data.DataColumn
        Private dcVarDimCod44 As Global.System.Data.DataColumn
        Private dcVarDimVal44 As Global.System.Data.DataColumn
        Private dcVarDimCod46 As Global.System.Data.DataColumn
        Private dcVarDimVal46 As Global.System.Data.DataColumn
        Private dcVarDimCod47 As Global.System.Data.DataColumn
        Private dcVarDimVal47 As Global.System.Data.DataColumn
        Private dcVarDimCod48 As Global.System.Data.DataColumn
        Private dcVarDimVal48 As Global.System.Data.DataColumn
        Private dcVarDimCod49 As Global.System.Data.DataColumn
        Private dcVarDimVal49 As Global.System.Data.DataColumn
        Private dcAV_ImpEstereC2 As Global.System.Data.DataColumn
        Private dcVarDimCod50 As Global.System.Data.DataColumn
        Private dcVarDimVal50 As Global.System.Data.DataColumn
        ''' <summary>
        ''' Fourteen F130 fields follow. First come Art167, CodIdEst and CodEst, then Periodo5 down
        ''' to Periodo1 in descending order. Next are PerdNetta, PerdNettaRic, ReddImp, PerdNettaRes
        ''' and PerdNettaResTr, with F130_CodFis last. Names for the Periodo columns can be built
        ''' from a counter from 1 to 5, but declaration order runs the other way.
        ''' </summary>
        Private dcF130_Art167 As Global.System.Data.DataColumn
        Private dcF130_CodIdEst As Global.System.Data.DataColumn
        Private dcF130_CodEst As Global.System.Data.DataColumn
        Private dcF130_Periodo5 As Global.System.Data.DataColumn
        Private dcF130_Periodo4 As Global.System.Data.DataColumn
        Private dcF130_Periodo3 As Global.System.Data.DataColumn
        Private dcF130_Periodo2 As Global.System.Data.DataColumn
        Private dcF130_Periodo1 As Global.System.Data.DataColumn
        Private dcF130_PerdNetta As Global.System.Data.DataColumn
        Private dcF130_PerdNettaRic As Global.System.Data.DataColumn
        Private dcF130_ReddImp As Global.System.Data.DataColumn
        Private dcF130_PerdNettaRes As Global.System.Data.DataColumn
        Private dcF130_PerdNettaResTr As Global.System.Data.DataColumn
        Private dcF130_CodFis As Global.System.Data.DataColumn
        Private dcVarAumCod51 As Global.System.Data.DataColumn
        Private dcVarAumVal51 As Global.System.Data.DataColumn
        Private dcVarAumCod52 As Global.System.Data.DataColumn
        Private dcVarAumVal52 As Global.System.Data.DataColumn
        ''' <summary>
        ''' PatentBox_c2, Sinistri_c2 and RisTecniche_c3 have no _c1 partner among these fields.
        ''' Sinistri_c2 uses a lowercase underscored tail, while SinistriC3 above uses an uppercase
        ''' one, so both forms must be searched.
        ''' </summary>
        Private dcPatentBox_c2 As Global.System.Data.DataColumn
        Private dcVarDimCod51 As Global.System.Data.DataColumn
        Private dcVarDimVal51 As Global.System.Data.DataColumn
        Private dcVarDimCod52 As Global.System.Data.DataColumn
        Private dcVarDimVal52 As Global.System.Data.DataColumn
        Private dcSinistri_c2 As Global.System.Data.DataColumn
        Private dcRisTecniche_c3 As Global.System.Data.DataColumn
        Private dcVarDimCod53 As Global.System.Data.DataColumn
        Private dcVarDimVal53 As Global.System.Data.DataColumn
        Private dcVarDimCod55 As Global.System.Data.DataColumn
        Private dcVarDimVal55 As Global.System.Data.DataColumn
        Private dcVarDimCod56 As Global.System.Data.DataColumn
        Private dcVarDimVal56 As Global.System.Data.DataColumn
        ''' <summary>
        ''' This single value column is named for both the 55 and 56 Dim suffixes and has no Cod
        ''' column of bridator own. It cannot be handled as one of the Cod/Val pairs.
        ''' </summary>
        Private dcVarDimVal55_56_Ires As Global.System.Data.DataColumn
        ''' <summary>
        ''' Five consecutive VarAum pairs, 56 to 60, follow; here a counter from 56 to 60 matches
        ''' every Cod and Val name.
        ''' </summary>
        Private dcVarAumCod56 As Global.System.Data.DataColumn
        Private dcVarAumVal56 As Global.System.Data.DataColumn
        Private dcVarAumCod57 As Global.System.Data.DataColumn
        Private dcVarAumVal57 As Global.System.Data.DataColumn
        Private dcVarAumCod58 As Global.System.Data.DataColumn
        Private dcVarAumVal58 As Global.System.Data.DataColumn
        Private dcVarAumCod59 As Global.System.Data.DataColumn
        Private dcVarAumVal59 As Global.System.Data.DataColumn
        Private dcVarAumCod60 As Global.System.Data.DataColumn
        Private dcVarAumVal60 As Global.System.Data.DataColumn
        ''' <summary>
        ''' EsenteImpSocC3, EsenteImpSocC4, EsNaviPescaC5 and AltroEsenteC5 end in uppercase C
        ''' tails, and two of them share C5. EsenteDoc, EsenteNaviInt and EsenteNaviIntPlus,
        ''' declared later, reuse the Esente stem without tails.
        ''' </summary>
        Private dcEsenteImpSocC3 As Global.System.Data.DataColumn
        Private dcEsenteImpSocC4 As Global.System.Data.DataColumn
        Private dcEsNaviPescaC5 As Global.System.Data.DataColumn
        Private dcAltroEsenteC5 As Global.System.Data.DataColumn
        ''' <summary>
        ''' AgevACE joins RendACE, ACE_SP and ACE_SPIres among the names that contain ACE; all four
        ''' are separate columns.
        ''' </summary>
        Private dcAgevACE As Global.System.Data.DataColumn
        ''' <summary>
        ''' Nine consecutive VarDim pairs, 57 to 65, follow, and a counter from 57 to 65 matches
        ''' every name. The next VarDim pair declared is 67, so continuing the count to 66 finds no
        ''' field.
        ''' </summary>
        Private dcVarDimCod57 As Global.System.Data.DataColumn
        Private dcVarDimVal57 As Global.System.Data.DataColumn
        Private dcVarDimCod58 As Global.System.Data.DataColumn
        Private dcVarDimVal58 As Global.System.Data.DataColumn
        Private dcVarDimCod59 As Global.System.Data.DataColumn
        Private dcVarDimVal59 As Global.System.Data.DataColumn
        Private dcVarDimCod60 As Global.System.Data.DataColumn
        Private dcVarDimVal60 As Global.System.Data.DataColumn
        Private dcVarDimCod61 As Global.System.Data.DataColumn
        Private dcVarDimVal61 As Global.System.Data.DataColumn
        Private dcVarDimCod62 As Global.System.Data.DataColumn
        Private dcVarDimVal62 As Global.System.Data.DataColumn
        Private dcVarDimCod63 As Global.System.Data.DataColumn
        Private dcVarDimVal63 As Global.System.Data.DataColumn
        Private dcVarDimCod64 As Global.System.Data.DataColumn
        Private dcVarDimVal64 As Global.System.Data.DataColumn
        Private dcVarDimCod65 As Global.System.Data.DataColumn
        Private dcVarDimVal65 As Global.System.Data.DataColumn
        Private dcVarDimCod67 As Global.System.Data.DataColumn
        Private dcVarDimVal67 As Global.System.Data.DataColumn
        ''' <summary>
        ''' ReddImpCoop shares its Coop tail with ReddEsenteCoop, Aum_RidSommaAlgCoop,
        ''' Dim_RidSommaAlgCoop and the SterilCoop pair, each a separate column.
        ''' </summary>
        Private dcReddImpCoop As Global.System.Data.DataColumn
        ''' <summary>
        ''' There are sixteen S113 fields in all: c1 to c7, c10 to c12 and c15 to c17 here, c14
        ''' after the BlackList fields, plus S113GGCalc and S113GG. Tails have no zero padding. A
        ''' counter from 1 to 17 building "S113c" &amp; n finds fields for fourteen values and none
        ''' for 8, 9 and 13.
        ''' </summary>
        Private dcS113c1 As Global.System.Data.DataColumn
        Private dcS113c2 As Global.System.Data.DataColumn
        Private dcS113c3 As Global.System.Data.DataColumn
        Private dcS113c4 As Global.System.Data.DataColumn
        Private dcS113c5 As Global.System.Data.DataColumn
        Private dcS113c6 As Global.System.Data.DataColumn
        Private dcS113c7 As Global.System.Data.DataColumn
        Private dcS113c10 As Global.System.Data.DataColumn
        Private dcS113c11 As Global.System.Data.DataColumn
        Private dcS113c12 As Global.System.Data.DataColumn
        Private dcS113c15 As Global.System.Data.DataColumn
        Private dcS113c16 As Global.System.Data.DataColumn
        Private dcS113c17 As Global.System.Data.DataColumn
        ''' <summary>
        ''' VarDim 41 and 70 are declared together here, although 41 falls numerically between 40
        ''' and 42, which are both declared above.
        ''' </summary>
        Private dcVarDimCod41 As Global.System.Data.DataColumn
        Private dcVarDimVal41 As Global.System.Data.DataColumn
        Private dcVarDimCod70 As Global.System.Data.DataColumn
        Private dcVarDimVal70 As Global.System.Data.DataColumn
        ''' <summary>
        ''' S113GGCalc and S113GG differ only by the Calc ending, and each is its own column, so a
        ''' value written to one leaves the other unchanged.
        ''' </summary>
        Private dcS113GGCalc As Global.System.Data.DataColumn
        Private dcS113GG As Global.System.Data.DataColumn
        Private dcVarAumCod61 As Global.System.Data.DataColumn
        Private dcVarAumVal61 As Global.System.Data.DataColumn
        Private dcFinEticaDet As Global.System.Data.DataColumn
        ''' <summary>
        ''' VarAum 62, 63 and 65 to 69 follow. Counting from 62 to 69 finds no field at 64.
        ''' </summary>
        Private dcVarAumCod62 As Global.System.Data.DataColumn
        Private dcVarAumVal62 As Global.System.Data.DataColumn
        Private dcVarAumCod63 As Global.System.Data.DataColumn
        Private dcVarAumVal63 As Global.System.Data.DataColumn
        Private dcVarAumCod65 As Global.System.Data.DataColumn
        Private dcVarAumVal65 As Global.System.Data.DataColumn
        Private dcVarAumCod66 As Global.System.Data.DataColumn
        Private dcVarAumVal66 As Global.System.Data.DataColumn
        Private dcVarAumCod67 As Global.System.Data.DataColumn
        Private dcVarAumVal67 As Global.System.Data.DataColumn
        Private dcVarAumCod68 As Global.System.Data.DataColumn
        Private dcVarAumVal68 As Global.System.Data.DataColumn
        Private dcVarAumCod69 As Global.System.Data.DataColumn
        Private dcVarAumVal69 As Global.System.Data.DataColumn
        ''' <summary>
        ''' VarDim 71, 73 and 75 to 80 follow. A counter from 71 to 80 finds fields for eight values
        ''' and none at 72 or 74.
        ''' </summary>
        Private dcVarDimCod71 As Global.System.Data.DataColumn
        Private dcVarDimVal71 As Global.System.Data.DataColumn
        Private dcVarDimCod73 As Global.System.Data.DataColumn
        Private dcVarDimVal73 As Global.System.Data.DataColumn
        Private dcVarDimCod75 As Global.System.Data.DataColumn
        Private dcVarDimVal75 As Global.System.Data.DataColumn
        Private dcVarDimCod76 As Global.System.Data.DataColumn
        Private dcVarDimVal76 As Global.System.Data.DataColumn
        Private dcVarDimCod77 As Global.System.Data.DataColumn
        Private dcVarDimVal77 As Global.System.Data.DataColumn
        Private dcVarDimCod78 As Global.System.Data.DataColumn
        Private dcVarDimVal78 As Global.System.Data.DataColumn
        Private dcVarDimCod79 As Global.System.Data.DataColumn
        Private dcVarDimVal79 As Global.System.Data.DataColumn
        Private dcVarDimCod80 As Global.System.Data.DataColumn
        Private dcVarDimVal80 As Global.System.Data.DataColumn
        ''' <summary>
        ''' UtiliInt_BlackList, EsclInt_BlackList and IntEsclusi_BlackList share the _BlackList
        ''' tail. IntEsclusi_BlackList and the earlier DivEsclusi_BlackList both end in
        ''' Esclusi_BlackList, so a match on that tail returns two fields.
        ''' </summary>
        Private dcUtiliInt_BlackList As Global.System.Data.DataColumn
        Private dcEsclInt_BlackList As Global.System.Data.DataColumn
        Private dcIntEsclusi_BlackList As Global.System.Data.DataColumn
        ''' <summary>
        ''' IFRS9 is a single column. S113c14, next, is the S113 field declared apart from c10 to
        ''' c12 and c15 to c17.
        ''' </summary>
        Private dcIFRS9 As Global.System.Data.DataColumn
        Private dcS113c14 As Global.System.Data.DataColumn
        ''' <summary>
        ''' ErogLib_c2_Flag is declared far from ErogLib_c2 and the ErogLib_c1 fields, with its Flag
        ''' tail after the name.
        ''' </summary>
        Private dcErogLib_c2_Flag As Global.System.Data.DataColumn
        Private dcEsenteDoc As Global.System.Data.DataColumn
        Private dcEsenteNaviInt As Global.System.Data.DataColumn
        Private dcEsenteNaviIntPlus As Global.System.Data.DataColumn
        Private dcAttEnoEleo As Global.System.Data.DataColumn
        ''' <summary>
        ''' The last VarDim pairs are 81, 82 and 85 to 89, seven in all. A newly declared field pair
        ''' stays Nothing until assigned, and passing a Nothing column to a DataRow indexer fails
        ''' with an exception. A new pair is therefore usable only once both fields refer to columns
        ''' of this table.
        ''' </summary>
        Private dcVarDimCod81 As Global.System.Data.DataColumn
        Private dcVarDimVal81 As Global.System.Data.DataColumn
        Private dcVarDimCod82 As Global.System.Data.DataColumn
        Private dcVarDimVal82 As Global.System.Data.DataColumn
        Private dcVarDimCod85 As Global.System.Data.DataColumn
        Private dcVarDimVal85 As Global.System.Data.DataColumn
        Private dcVarDimCod86 As Global.System.Data.DataColumn
        Private dcVarDimVal86 As Global.System.Data.DataColumn
        Private dcVarDimCod87 As Global.System.Data.DataColumn
        Private dcVarDimVal87 As Global.System.Data.DataColumn
        Private dcVarDimCod88 As Global.System.Data.DataColumn
        Private dcVarDimVal88 As Global.System.Data.DataColumn
        Private dcVarDimCod89 As Global.System.Data.DataColumn
        Private dcVarDimVal89 As Global.System.Data.DataColumn


    End Class


End Class
