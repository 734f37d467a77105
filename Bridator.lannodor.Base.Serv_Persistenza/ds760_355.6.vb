Option Strict Off
Option Explicit On

Partial Public Class ds760_355
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class _760_355DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Every accessor here hands back the same DataColumn instance held in bridator field, not a
        ''' copy, so a change to that column's properties shows up for every caller. If the field
        ''' has not been assigned yet, the getter returns Nothing and does not raise an error.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                ' The getter reads dcFLAG on every call, and DataColumn is a reference type. A
                ' caller that keeps the returned reference therefore goes on using the old column
                ' if the field is later given another one. Used as row(table.FLAGColumn), it picks
                ' the cell by object rather than by name. The DataRow indexer raises
                ' ArgumentException when the column belongs to another table, and
                ' ArgumentNullException when the getter returned Nothing.
                Return Me.dcFLAG
            End Get
        End Property

        ''' <summary>
        ''' The key columns are exposed the same way as the amount columns. Nothing in these
        ''' accessors links one row to another or checks that a key is present or unique.
        ''' </summary>
        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                ' This getter neither reads nor sets DataTable.PrimaryKey. Whether ChiavePadre,
                ' ChiaveCustom or ChiaveMov takes part in Rows.Find therefore depends only on what
                ' PrimaryKey holds, and with an empty PrimaryKey, Rows.Find raises
                ' MissingPrimaryKeyException.
                Return Me.dcChiavePadre
            End Get
        End Property

        ''' <summary>
        ''' The file sets Option Strict Off, so an expression such as row(ChiaveCustomColumn) = 5
        ''' compiles and is resolved at run time. If the cell holds DBNull.Value, that comparison
        ''' raises InvalidCastException instead of failing at compile time.
        ''' </summary>
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                ' Each accessor in this class returns the field named dc plus the property name
                ' without its trailing Column, so the field behind any accessor follows from its
                ' name.
                Return Me.dcChiaveCustom
            End Get
        End Property

        ''' <summary>
        ''' row(ChiaveMovColumn) yields Object. Calling row.IsNull(ChiaveMovColumn) with the same
        ''' column object first tells an empty key apart before any conversion, which under Option
        ''' Strict Off would otherwise fail only at run time.
        ''' </summary>
        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                Return Me.dcChiaveMov
            End Get
        End Property

        ''' <summary>
        ''' F1Codif has no underscore after F1, unlike F1_CausaEsclStudi. A name filter on the
        ''' prefix "F1_" finds only F1_CausaEsclStudi. The prefix "F1" finds both, and also every
        ''' F10 to F19 column, from F10_ReddImmobiliTOT to F19_MinusvTOT.
        ''' </summary>
        Public ReadOnly Property F1CodifColumn() As DataColumn
            Get
                Return Me.dcF1Codif
            End Get
        End Property

        ''' <summary>
        ''' Writing through a row converts the value to this column's DataType at assignment time. A
        ''' value that cannot be converted makes the DataRow setter raise ArgumentException, and
        ''' Option Strict Off lets such a mismatch past the compiler.
        ''' </summary>
        Public ReadOnly Property F1_CausaEsclStudiColumn() As DataColumn
            Get
                Return Me.dcF1_CausaEsclStudi
            End Get
        End Property

        ''' <summary>
        ''' This getter leaves DataColumn.ReadOnly as it finds it. If that flag is True on the
        ''' returned column, writing this cell in a row already added to the table raises
        ''' ReadOnlyException.
        ''' </summary>
        Public ReadOnly Property F2_ImpScritContColumn() As DataColumn
            Get
                Return Me.dcF2_ImpScritCont
            End Get
        End Property

        ''' <summary>
        ''' AllowDBNull on the returned column decides whether a row in the table may leave F3_IAS
        ''' empty, and this getter does not touch it. When that property is False, assigning
        ''' DBNull.Value raises NoNullAllowedException.
        ''' </summary>
        Public ReadOnly Property F3_IASColumn() As DataColumn
            Get
                Return Me.dcF3_IAS
            End Get
        End Property

        ''' <summary>
        ''' A case-sensitive search for "Rim" in column names hits five columns in five groups:
        ''' F3_Rim, F13_Rim92_92b_93_94, F30_P_Rimanenza, F53_RimanenzaSC_SP and F54_RimanOp_SP_ENC.
        ''' This accessor reaches F3_Rim alone.
        ''' </summary>
        Public ReadOnly Property F3_RimColumn() As DataColumn
            Get
                Return Me.dcF3_Rim
            End Get
        End Property

        ''' <summary>
        ''' "Ope" also occurs in F30_P_Opere. The accessor sidesteps that overlap because it returns
        ''' the field directly rather than searching the column collection by text.
        ''' </summary>
        Public ReadOnly Property F3_OpeColumn() As DataColumn
            Get
                Return Me.dcF3_Ope
            End Get
        End Property

        ''' <summary>
        ''' F4_UtileEserc and F5_PerditaEserc are separate columns. Nothing in these accessors keeps
        ''' one empty when the other has a value, so a row can hold both.
        ''' </summary>
        Public ReadOnly Property F4_UtileEsercColumn() As DataColumn
            Get
                Return Me.dcF4_UtileEserc
            End Get
        End Property

        ''' <summary>
        ''' The accessor is tied to dcF5_PerditaEserc, not to a name. Renaming the returned column
        ''' through ColumnName keeps this getter working, but code that reaches the same cell by the
        ''' old name text stops finding it.
        ''' </summary>
        Public ReadOnly Property F5_PerditaEsercColumn() As DataColumn
            Get
                Return Me.dcF5_PerditaEserc
            End Get
        End Property

        ''' <summary>
        ''' The three F6 part columns end in Uni, while the F6 total ends in Unico. Among the F6
        ''' columns, a filter on "Unico" returns only the total, and a filter on "Uni" returns all
        ''' four.
        ''' </summary>
        Public ReadOnly Property F6_CompPos_AmmortUniColumn() As DataColumn
            Get
                Return Me.dcF6_CompPos_AmmortUni
            End Get
        End Property

        ''' <summary>
        ''' DataColumn.Ordinal on the returned object gives its current position in the table's
        ''' column list. That position shifts when a column before it is removed, while this
        ''' reference still names the same column.
        ''' </summary>
        Public ReadOnly Property F6_CompPos_RettifUniColumn() As DataColumn
            Get
                Return Me.dcF6_CompPos_RettifUni
            End Get
        End Property

        ''' <summary>
        ''' DataTable raises ColumnChanging and ColumnChanged for each cell assignment, and e.Column
        ''' in those events is the same object this getter returns. A handler can therefore test
        ''' e.Column Is F6_CompPos_AccantUniColumn by reference.
        ''' </summary>
        Public ReadOnly Property F6_CompPos_AccantUniColumn() As DataColumn
            Get
                Return Me.dcF6_CompPos_AccantUni
            End Get
        End Property

        ''' <summary>
        ''' This accessor only returns a column. No code here derives this total from the other F6
        ''' columns or keeps it in step with them, so whoever writes the parts must also write the
        ''' total.
        ''' </summary>
        Public ReadOnly Property F6_CompPos_TotUnicoColumn() As DataColumn
            Get
                ' A case-sensitive filter on "Unico" matches six of these columns: this one,
                ' F37_PerdMarittUnico, F38_UtiTraspUnico, F44_ProvNoCompUnico,
                ' F47_DivEsclusi_Unico and F48_UtiPrivUnico. F46_PlusvPartEs_Unic and the F6 part
                ' columns do not match.
                Return Me.dcF6_CompPos_TotUnico
            End Get
        End Property

        ''' <summary>
        ''' F7_PlusvAut_c1 and F7_PlusvAut are two accessors over two distinct fields. Setting the
        ''' _c1 cell through a row leaves F7_PlusvAut as it was.
        ''' </summary>
        Public ReadOnly Property F7_PlusvAut_c1Column() As DataColumn
            Get
                Return Me.dcF7_PlusvAut_c1
            End Get
        End Property

        ''' <summary>
        ''' The F7 names carry Aut and the F34 names carry Dim (F34_PlusvDim_c1, F34_PlusvDim).
        ''' Nothing in these accessors links the two groups, so each one is written on its own.
        ''' </summary>
        Public ReadOnly Property F7_PlusvAutColumn() As DataColumn
            Get
                Return Me.dcF7_PlusvAut
            End Get
        End Property

        ''' <summary>
        ''' F8_ContrAut and F35_ContrDim follow the same Aut/Dim split in their names, as do
        ''' F28_DiffCambiAum and F45_DiffCambiDim. Each side is its own column, reached by its own
        ''' accessor.
        ''' </summary>
        Public ReadOnly Property F8_ContrAutColumn() As DataColumn
            Get
                Return Me.dcF8_ContrAut
            End Get
        End Property

        ''' <summary>
        ''' The TOT columns are stored values in their own right. Reading one does not recompute it
        ''' from bridator sibling columns.
        ''' </summary>
        Public ReadOnly Property F9_RedDetTOTColumn() As DataColumn
            Get
                ' DataTable.Compute takes column names as text, so a sum of this column over all
                ' rows puts F9_RedDetTOTColumn.ColumnName inside the expression. That aggregate
                ' runs across rows and is separate from the value each row stores here.
                Return Me.dcF9_RedDetTOT
            End Get
        End Property

        Public ReadOnly Property F10_ReddImmobiliTOTColumn() As DataColumn
            Get
                ' NewRow starts each cell at the column's DefaultValue, which is DBNull.Value
                ' unless something sets it. Reading F10_ReddImmobiliTOT before any code writes it
                ' returns that default.
                Return Me.dcF10_ReddImmobiliTOT
            End Get
        End Property

        Public ReadOnly Property F11_SpeImmobiliColumn() As DataColumn
            Get
                ' Searching names for "Immobili" matches F10_ReddImmobiliTOT and this column only.
                ' F39_ProvImmNoStrum uses the shorter "Imm" and would be missed.
                Return Me.dcF11_SpeImmobili
            End Get
        End Property

        Public ReadOnly Property F12_AdegParStudiColumn() As DataColumn
            Get
                ' "Studi" occurs in F12_AdegParStudi and in F1_CausaEsclStudi, so a text search
                ' for it returns two columns from two different groups.
                Return Me.dcF12_AdegParStudi
            End Get
        End Property

        Public ReadOnly Property F12_RicNoAnnotatiColumn() As DataColumn
            Get
                ' CancelEdit on a row discards the proposed values of every column, this one
                ' included, and EndEdit commits them together. The accessor only supplies the
                ' column object for that work.
                Return Me.dcF12_RicNoAnnotati
            End Get
        End Property

        Public ReadOnly Property F13_Rim92_92b_93_94Column() As DataColumn
            Get
                ' The digits in this name are part of the name, not a pair suffix. Code that takes
                ' the last two digits as a suffix, as for the F31 and F55 pairs, would read 94
                ' from F13_Rim92_92b_93_94.
                Return Me.dcF13_Rim92_92b_93_94
            End Get
        End Property

        Public ReadOnly Property F14_CompAmmNoCorrColumn() As DataColumn
            Get
                ' On a row in the Added state no Original version exists, so
                ' row(F14_CompAmmNoCorrColumn, DataRowVersion.Original) raises
                ' VersionNotFoundException. After AcceptChanges, the same call returns the value
                ' that was current at that moment.
                Return Me.dcF14_CompAmmNoCorr
            End Get
        End Property

        Public ReadOnly Property F15_IntArt_96_61Column() As DataColumn
            Get
                ' The last two digits of F15_IntArt_96_61 are 61, which a two-digit suffix reader
                ' would mistake for a pair suffix.
                Return Me.dcF15_IntArt_96_61
            End Get
        End Property

        Public ReadOnly Property F15_IntTOTColumn() As DataColumn
            Get
                ' A case-sensitive search for "Int" hits five columns: F15_IntArt_96_61,
                ' F15_IntTOT, F47_IntEsclusi_Black, F50_EsenteNaviInt and F50_EsenteNaviIntPlu.
                Return Me.dcF15_IntTOT
            End Get
        End Property

        Public ReadOnly Property F16_ImpIndedTOTColumn() As DataColumn
            Get
                ' DataTable.Clone and Copy build new DataColumn objects, so the column this getter
                ' returns cannot index a row of the cloned or copied table. The row indexer raises
                ' ArgumentException for a column of another table.
                Return Me.dcF16_ImpIndedTOT
            End Get
        End Property

        Public ReadOnly Property F17_Oneri_c1Column() As DataColumn
            Get
                ' F17_Oneri_c1 and F17_OneriTOT sit in separate fields, and the TOT accessor does
                ' not read this one.
                Return Me.dcF17_Oneri_c1
            End Get
        End Property

        Public ReadOnly Property F17_OneriTOTColumn() As DataColumn
            Get
                ' The F17 part ends in _c1 and the total ends in TOT with no underscore before it.
                ' The pattern "F17_Oneri_" therefore matches the part but not the total.
                Return Me.dcF17_OneriTOT
            End Get
        End Property

        Public ReadOnly Property F18_SpeseArt164Column() As DataColumn
            Get
                ' The last two characters of F18_SpeseArt164 are 64 and the last three are 164, so
                ' neither fits the two-digit Cod/Val suffix rule.
                Return Me.dcF18_SpeseArt164
            End Get
        End Property

        Public ReadOnly Property F19_MinusvNegColumn() As DataColumn
            Get
                ' "Minusv" appears in F19_MinusvNeg, F19_MinusvTOT and F20_MinusvEsenti. A text
                ' search returns three columns over two groups, while the prefix "F19_" returns
                ' two.
                Return Me.dcF19_MinusvNeg
            End Get
        End Property

        Public ReadOnly Property F19_MinusvTOTColumn() As DataColumn
            Get
                ' With the default MissingSchemaAction.Add, DataSet.Merge matches columns by name
                ' rather than by these objects. A source whose matching column carries a different
                ' name adds a new column instead of filling this one.
                Return Me.dcF19_MinusvTOT
            End Get
        End Property

        Public ReadOnly Property F20_MinusvEsentiColumn() As DataColumn
            Get
                ' When a row already in the table and Unchanged has this cell assigned, its
                ' RowState becomes Modified once the edit ends. RowState is kept per row, not per
                ' column.
                Return Me.dcF20_MinusvEsenti
            End Get
        End Property

        Public ReadOnly Property F21_AmmNoDed_c1Column() As DataColumn
            Get
                ' F21 uses _c1, 104 and TOT as endings, so the _c1, _c2, _c3 part pattern of F22
                ' does not carry over to F21.
                Return Me.dcF21_AmmNoDed_c1
            End Get
        End Property

        Public ReadOnly Property F21_AmmNoDed104Column() As DataColumn
            Get
                ' The trailing 104 belongs to the name; a two-digit suffix reader would take 04
                ' from it.
                Return Me.dcF21_AmmNoDed104
            End Get
        End Property

        Public ReadOnly Property F21_AmmNoDedTOTColumn() As DataColumn
            Get
                ' F21_AmmNoDedTOT has no underscore before TOT, while F22_VariazExArt_TOT has one,
                ' so a filter on "_TOT" finds the F22 total but not this one.
                Return Me.dcF21_AmmNoDedTOT
            End Get
        End Property

        Public ReadOnly Property F22_VariazExArt_c1Column() As DataColumn
            Get
                ' The F22 parts end in _c1, _c2 and _c3. If a caller writes 100, 50 and 0 into
                ' them, F22_VariazExArt_TOT still holds whatever it held before, because no
                ' accessor here writes it.
                Return Me.dcF22_VariazExArt_c1
            End Get
        End Property

        Public ReadOnly Property F22_VariazExArt_c2Column() As DataColumn
            Get
                Return Me.dcF22_VariazExArt_c2
            End Get
        End Property

        Public ReadOnly Property F22_VariazExArt_c3Column() As DataColumn
            Get
                Return Me.dcF22_VariazExArt_c3
            End Get
        End Property

        Public ReadOnly Property F22_VariazExArt_TOTColumn() As DataColumn
            Get
                ' Eighteen of these column names end in the upper-case text TOT, from F9_RedDetTOT
                ' to F53_CompNegTOT. This is the only one with an underscore right before TOT.
                ' F6_CompPos_TotUnico uses "Tot" and is missed by a case-sensitive search.
                Return Me.dcF22_VariazExArt_TOT
            End Get
        End Property

        Public ReadOnly Property F23_SpeseRapp_c1Column() As DataColumn
            Get
                ' The F23 parts carry SpeseRapp and the total carries only Spese, so the prefix
                ' "F23_SpeseRapp" returns the two parts without the total.
                Return Me.dcF23_SpeseRapp_c1
            End Get
        End Property

        Public ReadOnly Property F23_SpeseRapp_c2Column() As DataColumn
            Get
                Return Me.dcF23_SpeseRapp_c2
            End Get
        End Property

        Public ReadOnly Property F23_SpeseTOTColumn() As DataColumn
            Get
                ' A search for "Spese" returns four columns: F18_SpeseArt164, F23_SpeseRapp_c1,
                ' F23_SpeseRapp_c2 and F23_SpeseTOT. F24_SpManutenzione and the F43 columns spell
                ' it Sp and are not found.
                Return Me.dcF23_SpeseTOT
            End Get
        End Property

        Public ReadOnly Property F24_SpManutenzioneColumn() As DataColumn
            Get
                Return Me.dcF24_SpManutenzione
            End Get
        End Property

        Public ReadOnly Property F25_Art105_c1Column() As DataColumn
            Get
                ' Both the article digits and the c-suffix change between F25_Art105_c1 and
                ' F25_Art106_c2, so code addresses each by its full name.
                Return Me.dcF25_Art105_c1
            End Get
        End Property

        Public ReadOnly Property F25_Art106_c2Column() As DataColumn
            Get
                Return Me.dcF25_Art106_c2
            End Get
        End Property

        Public ReadOnly Property F25_AccSvalTOTColumn() As DataColumn
            Get
                ' "Sval" appears here and in F41_Sval_106TOT, so a text search for it returns
                ' columns from two groups.
                Return Me.dcF25_AccSvalTOT
            End Get
        End Property

        Public ReadOnly Property F26_SinistriC3Column() As DataColumn
            Get
                ' F26_SinistriC3 has no underscore and an upper-case C, while F26_Sinistri_c2 has
                ' both an underscore and a lower-case c. A pattern such as "F26_Sinistri_c" finds
                ' only the second.
                Return Me.dcF26_SinistriC3
            End Get
        End Property

        Public ReadOnly Property F26_Sinistri_c2Column() As DataColumn
            Get
                Return Me.dcF26_Sinistri_c2
            End Get
        End Property

        Public ReadOnly Property F26_SinistriTOTColumn() As DataColumn
            Get
                ' "Sinistri" occurs in six columns: the three F26 ones and F42_RisSinistriC3,
                ' F42_RisSinistriPerPr and F42_RisSinistriTOT.
                Return Me.dcF26_SinistriTOT
            End Get
        End Property

        Public ReadOnly Property F27_SpEccQuotaDedColumn() As DataColumn
            Get
                Return Me.dcF27_SpEccQuotaDed
            End Get
        End Property

        Public ReadOnly Property F28_DiffCambiAumColumn() As DataColumn
            Get
                Return Me.dcF28_DiffCambiAum
            End Get
        End Property

        Public ReadOnly Property F30_P_RimanenzaColumn() As DataColumn
            Get
                ' The three F30 names share the infix _P_, so the prefix "F30_P_" returns exactly
                ' F30_P_Rimanenza, F30_P_Opere and F30_P_Sede.
                Return Me.dcF30_P_Rimanenza
            End Get
        End Property

        Public ReadOnly Property F30_P_OpereColumn() As DataColumn
            Get
                Return Me.dcF30_P_Opere
            End Get
        End Property

        Public ReadOnly Property F30_P_SedeColumn() As DataColumn
            Get
                Return Me.dcF30_P_Sede
            End Get
        End Property

        ''' <summary>
        ''' The F31 columns come in Cod/Val pairs that share a two-digit suffix, so Cod01 belongs
        ''' with Val01. Code that reads a code together with bridator amount has to pair them by that
        ''' suffix, not by position in the column list.
        ''' </summary>
        Public ReadOnly Property F31_VarAumCod01Column() As DataColumn
            Get
                ' Fifty F31 suffixes have both a Cod and a Val accessor here, making 100 F31 pair
                ' accessors in all.
                Return Me.dcF31_VarAumCod01
            End Get
        End Property

        Public ReadOnly Property F31_VarAumVal01Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal01
            End Get
        End Property

        ''' <summary>
        ''' The F31 suffixes are not contiguous: this one jumps from 01 to 03, and there are further
        ''' jumps later (08 to 10, 18 to 24, 35 to 39, up to 99). A loop that builds column names
        ''' from a counter would reach names that have no accessor here.
        ''' </summary>
        Public ReadOnly Property F31_VarAumCod03Column() As DataColumn
            Get
                ' A counter loop from 1 to 99 builds 99 suffixes, of which 50 have accessors and
                ' 49 do not.
                Return Me.dcF31_VarAumCod03
            End Get
        End Property

        Public ReadOnly Property F31_VarAumVal03Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal03
            End Get
        End Property

        Public ReadOnly Property F31_VarAumCod04Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod04
            End Get
        End Property

        Public ReadOnly Property F31_VarAumVal04Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal04
            End Get
        End Property

        Public ReadOnly Property F31_VarAumCod05Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod05
            End Get
        End Property

        Public ReadOnly Property F31_VarAumVal05Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal05
            End Get
        End Property

        Public ReadOnly Property F31_VarAumCod06Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod06
            End Get
        End Property

        Public ReadOnly Property F31_VarAumVal06Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal06
            End Get
        End Property

        Public ReadOnly Property F31_VarAumCod07Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod07
            End Get
        End Property

        Public ReadOnly Property F31_VarAumVal07Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal07
            End Get
        End Property

        Public ReadOnly Property F31_VarAumCod08Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod08
            End Get
        End Property

        Public ReadOnly Property F31_VarAumVal08Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal08
            End Get
        End Property

        ''' <summary>
        ''' 09 is skipped after 08, so F31_VarAumCod09 and F31_VarAumVal09 are not exposed by this
        ''' class.
        ''' </summary>
        Public ReadOnly Property F31_VarAumCod10Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod10
            End Get
        End Property

        Public ReadOnly Property F31_VarAumVal10Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal10
            End Get
        End Property

        Public ReadOnly Property F31_VarAumCod11Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod11
            End Get
        End Property

        Public ReadOnly Property F31_VarAumVal11Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal11
            End Get
        End Property

        Public ReadOnly Property F31_VarAumCod12Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod12
            End Get
        End Property

        Public ReadOnly Property F31_VarAumVal12Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal12
            End Get
        End Property

        Public ReadOnly Property F31_VarAumCod13Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod13
            End Get
        End Property

        Public ReadOnly Property F31_VarAumVal13Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal13
            End Get
        End Property

        Public ReadOnly Property F31_VarAumCod14Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod14
            End Get
        End Property

        Public ReadOnly Property F31_VarAumVal14Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal14
            End Get
        End Property

        Public ReadOnly Property F31_VarAumCod15Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod15
            End Get
        End Property

        Public ReadOnly Property F31_VarAumVal15Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal15
            End Get
        End Property

        Public ReadOnly Property F31_VarAumCod16Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod16
            End Get
        End Property

        Public ReadOnly Property F31_VarAumVal16Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal16
            End Get
        End Property

        Public ReadOnly Property F31_VarAumCod17Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod17
            End Get
        End Property

        Public ReadOnly Property F31_VarAumVal17Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal17
            End Get
        End Property

        Public ReadOnly Property F31_VarAumCod18Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod18
            End Get
        End Property

        Public ReadOnly Property F31_VarAumVal18Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal18
            End Get
        End Property

        Public ReadOnly Property F31_VarAumCod24Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod24
            End Get
        End Property

        Public ReadOnly Property F31_VarAumVal24Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal24
            End Get
        End Property

        Public ReadOnly Property F31_VarAumCod25Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod25
            End Get
        End Property

        Public ReadOnly Property F31_VarAumVal25Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal25
            End Get
        End Property

        ''' <summary>
        ''' Suffixes 26 to 28 are not used, so the pair after 25 is 29.
        ''' </summary>
        Public ReadOnly Property F31_VarAumCod29Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod29
            End Get
        End Property

        Public ReadOnly Property F31_VarAumVal29Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal29
            End Get
        End Property

        Public ReadOnly Property F31_VarAumCod30Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod30
            End Get
        End Property

        Public ReadOnly Property F31_VarAumVal30Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal30
            End Get
        End Property

        Public ReadOnly Property F31_VarAumCod31Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod31
            End Get
        End Property

        Public ReadOnly Property F31_VarAumVal31Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal31
            End Get
        End Property

        Public ReadOnly Property F31_VarAumCod32Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod32
            End Get
        End Property

        Public ReadOnly Property F31_VarAumVal32Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal32
            End Get
        End Property

        Public ReadOnly Property F31_VarAumCod33Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod33
            End Get
        End Property

        Public ReadOnly Property F31_VarAumVal33Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal33
            End Get
        End Property

        Public ReadOnly Property F31_VarAumCod34Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod34
            End Get
        End Property

        Public ReadOnly Property F31_VarAumVal34Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal34
            End Get
        End Property

        Public ReadOnly Property F31_VarAumCod35Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod35
            End Get
        End Property

        Public ReadOnly Property F31_VarAumVal35Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal35
            End Get
        End Property

        Public ReadOnly Property F31_VarAumCod39Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod39
            End Get
        End Property

        Public ReadOnly Property F31_VarAumVal39Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal39
            End Get
        End Property

        Public ReadOnly Property F31_VarAumCod40Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod40
            End Get
        End Property

        Public ReadOnly Property F31_VarAumVal40Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal40
            End Get
        End Property

        Public ReadOnly Property F31_VarAumCod41Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod41
            End Get
        End Property

        Public ReadOnly Property F31_VarAumVal41Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal41
            End Get
        End Property

        Public ReadOnly Property F31_VarAumCod42Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod42
            End Get
        End Property

        Public ReadOnly Property F31_VarAumVal42Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal42
            End Get
        End Property

        Public ReadOnly Property F31_VarAumCod43Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod43
            End Get
        End Property

        Public ReadOnly Property F31_VarAumVal43Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal43
            End Get
        End Property

        Public ReadOnly Property F31_VarAumCod44Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod44
            End Get
        End Property

        Public ReadOnly Property F31_VarAumVal44Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal44
            End Get
        End Property

        Public ReadOnly Property F31_VarAumCod45Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod45
            End Get
        End Property

        Public ReadOnly Property F31_VarAumVal45Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal45
            End Get
        End Property

        Public ReadOnly Property F31_VarAumCod46Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod46
            End Get
        End Property

        Public ReadOnly Property F31_VarAumVal46Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal46
            End Get
        End Property

        Public ReadOnly Property F31_VarAumCod47Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod47
            End Get
        End Property

        Public ReadOnly Property F31_VarAumVal47Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal47
            End Get
        End Property

        Public ReadOnly Property F31_VarAumCod48Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod48
            End Get
        End Property

        Public ReadOnly Property F31_VarAumVal48Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal48
            End Get
        End Property

        Public ReadOnly Property F31_VarAumCod49Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod49
            End Get
        End Property

        Public ReadOnly Property F31_VarAumVal49Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal49
            End Get
        End Property

        Public ReadOnly Property F31_VarAumCod50Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod50
            End Get
        End Property

        Public ReadOnly Property F31_VarAumVal50Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal50
            End Get
        End Property

        ''' <summary>
        ''' Suffix 51 is not used, so the pair after 50 is 52.
        ''' </summary>
        Public ReadOnly Property F31_VarAumCod52Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod52
            End Get
        End Property

        Public ReadOnly Property F31_VarAumVal52Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal52
            End Get
        End Property

        ''' <summary>
        ''' Suffixes 53 to 55 are not used, so the pair after 52 is 56.
        ''' </summary>
        Public ReadOnly Property F31_VarAumCod56Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod56
            End Get
        End Property

        Public ReadOnly Property F31_VarAumVal56Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal56
            End Get
        End Property

        Public ReadOnly Property F31_VarAumCod57Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod57
            End Get
        End Property

        Public ReadOnly Property F31_VarAumVal57Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal57
            End Get
        End Property

        Public ReadOnly Property F31_VarAumCod58Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod58
            End Get
        End Property

        Public ReadOnly Property F31_VarAumVal58Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal58
            End Get
        End Property

        Public ReadOnly Property F31_VarAumCod59Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod59
            End Get
        End Property

        Public ReadOnly Property F31_VarAumVal59Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal59
            End Get
        End Property

        Public ReadOnly Property F31_VarAumCod60Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod60
            End Get
        End Property

        Public ReadOnly Property F31_VarAumVal60Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal60
            End Get
        End Property

        ''' <summary>
        ''' Suffix 61 is not used, so the pair after 60 is 62.
        ''' </summary>
        Public ReadOnly Property F31_VarAumCod62Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod62
            End Get
        End Property

        Public ReadOnly Property F31_VarAumVal62Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal62
            End Get
        End Property

        Public ReadOnly Property F31_VarAumCod63Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod63
            End Get
        End Property

        Public ReadOnly Property F31_VarAumVal63Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal63
            End Get
        End Property

        ''' <summary>
        ''' Suffix 64 is not used, so the pair after 63 is 65.
        ''' </summary>
        Public ReadOnly Property F31_VarAumCod65Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod65
            End Get
        End Property

        Public ReadOnly Property F31_VarAumVal65Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal65
            End Get
        End Property

        Public ReadOnly Property F31_VarAumCod66Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod66
            End Get
        End Property

        Public ReadOnly Property F31_VarAumVal66Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal66
            End Get
        End Property

        Public ReadOnly Property F31_VarAumCod67Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod67
            End Get
        End Property

        Public ReadOnly Property F31_VarAumVal67Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal67
            End Get
        End Property

        Public ReadOnly Property F31_VarAumCod68Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod68
            End Get
        End Property

        Public ReadOnly Property F31_VarAumVal68Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal68
            End Get
        End Property

        ''' <summary>
        ''' The 99 pair sits after 68 with nothing between them. Code that keeps the F31 pairs
        ''' sorted must treat the suffix as a number, not as the order of declaration.
        ''' </summary>
        Public ReadOnly Property F31_VarAumCod99Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod99
            End Get
        End Property

        Public ReadOnly Property F31_VarAumVal99Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal99
            End Get
        End Property

        ''' <summary>
        ''' F31_AltreVarAumTOT is exposed as a separate column. Nothing here sums the F31 Val
        ''' columns into it, so when a pair is added or removed, whatever fills this total has to
        ''' change as well.
        ''' </summary>
        Public ReadOnly Property F31_AltreVarAumTOTColumn() As DataColumn
            Get
                Return Me.dcF31_AltreVarAumTOT
            End Get
        End Property

        ''' <summary>
        ''' F32_VarAumTOT is also a stored column and is not computed from F31 or from earlier
        ''' totals by this accessor.
        ''' </summary>
        Public ReadOnly Property F32_VarAumTOTColumn() As DataColumn
            Get
                ' "VarAum" appears in every F31 Cod and Val name, in F31_AltreVarAumTOT and here.
                ' A text filter on it returns 102 columns, not just this total.
                Return Me.dcF32_VarAumTOT
            End Get
        End Property

        ''' <summary>
        ''' A search for "Plusv" returns six columns: the two F7 columns, the two F34 columns and
        ''' both F46_PlusvPartEs columns.
        ''' </summary>
        Public ReadOnly Property F34_PlusvDim_c1Column() As DataColumn
            Get
                Return Me.dcF34_PlusvDim_c1
            End Get
        End Property

        Public ReadOnly Property F34_PlusvDimColumn() As DataColumn
            Get
                Return Me.dcF34_PlusvDim
            End Get
        End Property

        Public ReadOnly Property F35_ContrDimColumn() As DataColumn
            Get
                Return Me.dcF35_ContrDim
            End Get
        End Property

        ''' <summary>
        ''' "Uti" matches five names: F4_UtileEserc, F36_UtiPar, F38_UtiTraspUnico, F40_UtiCompTOT
        ''' and F48_UtiPrivUnico.
        ''' </summary>
        Public ReadOnly Property F36_UtiParColumn() As DataColumn
            Get
                Return Me.dcF36_UtiPar
            End Get
        End Property

        Public ReadOnly Property F37_PerdMarittUnicoColumn() As DataColumn
            Get
                Return Me.dcF37_PerdMarittUnico
            End Get
        End Property

        Public ReadOnly Property F38_UtiTraspUnicoColumn() As DataColumn
            Get
                Return Me.dcF38_UtiTraspUnico
            End Get
        End Property

        Public ReadOnly Property F39_ProvImmNoStrumColumn() As DataColumn
            Get
                Return Me.dcF39_ProvImmNoStrum
            End Get
        End Property

        Public ReadOnly Property F40_UtiCompTOTColumn() As DataColumn
            Get
                Return Me.dcF40_UtiCompTOT
            End Get
        End Property

        ''' <summary>
        ''' The digits 106 here also occur in F25_Art106_c2, so a search on them crosses groups.
        ''' </summary>
        Public ReadOnly Property F41_Sval_106TOTColumn() As DataColumn
            Get
                Return Me.dcF41_Sval_106TOT
            End Get
        End Property

        ''' <summary>
        ''' A case-sensitive search for "C3" finds F26_SinistriC3, this column and
        ''' F50_EsenteImpSocC3. The lower-case "_c3" in F22_VariazExArt_c3 and F42_RisTecniche_c3 is
        ''' not found.
        ''' </summary>
        Public ReadOnly Property F42_RisSinistriC3Column() As DataColumn
            Get
                Return Me.dcF42_RisSinistriC3
            End Get
        End Property

        Public ReadOnly Property F42_RisSinistriPerPrColumn() As DataColumn
            Get
                Return Me.dcF42_RisSinistriPerPr
            End Get
        End Property

        ''' <summary>
        ''' Within F42, this name uses "_c3" while F42_RisSinistriC3 uses "C3", so one
        ''' case-sensitive pattern cannot reach both.
        ''' </summary>
        Public ReadOnly Property F42_RisTecniche_c3Column() As DataColumn
            Get
                Return Me.dcF42_RisTecniche_c3
            End Get
        End Property

        ''' <summary>
        ''' As with the other TOT accessors, this one returns a column without combining the F42
        ''' parts that come before it.
        ''' </summary>
        Public ReadOnly Property F42_RisSinistriTOTColumn() As DataColumn
            Get
                Return Me.dcF42_RisSinistriTOT
            End Get
        End Property

        ''' <summary>
        ''' The F43 endings are C1, C2 and C4. A pattern that counts 1, 2, 3 reaches the first two
        ''' and never F43_SpRapprDedC4.
        ''' </summary>
        Public ReadOnly Property F43_SpRapprDedC1Column() As DataColumn
            Get
                Return Me.dcF43_SpRapprDedC1
            End Get
        End Property

        Public ReadOnly Property F43_SpRapprDedC2Column() As DataColumn
            Get
                Return Me.dcF43_SpRapprDedC2
            End Get
        End Property

        Public ReadOnly Property F43_SpRapprDedC4Column() As DataColumn
            Get
                Return Me.dcF43_SpRapprDedC4
            End Get
        End Property

        Public ReadOnly Property F44_ProvNoCompUnicoColumn() As DataColumn
            Get
                Return Me.dcF44_ProvNoCompUnico
            End Get
        End Property

        Public ReadOnly Property F45_DiffCambiDimColumn() As DataColumn
            Get
                Return Me.dcF45_DiffCambiDim
            End Get
        End Property

        ''' <summary>
        ''' F46 ends its names in _Blac and _Unic, while F47 uses _Black and _Unico, so string-built
        ''' names must copy each spelling exactly.
        ''' </summary>
        Public ReadOnly Property F46_PlusvPartEs_BlacColumn() As DataColumn
            Get
                Return Me.dcF46_PlusvPartEs_Blac
            End Get
        End Property

        Public ReadOnly Property F46_PlusvPartEs_UnicColumn() As DataColumn
            Get
                Return Me.dcF46_PlusvPartEs_Unic
            End Get
        End Property

        ''' <summary>
        ''' A filter on "Black" returns the two F47 columns and misses F46_PlusvPartEs_Blac.
        ''' </summary>
        Public ReadOnly Property F47_DivEsclusi_BlackColumn() As DataColumn
            Get
                Return Me.dcF47_DivEsclusi_Black
            End Get
        End Property

        Public ReadOnly Property F47_IntEsclusi_BlackColumn() As DataColumn
            Get
                Return Me.dcF47_IntEsclusi_Black
            End Get
        End Property

        Public ReadOnly Property F47_DivEsclusi_UnicoColumn() As DataColumn
            Get
                Return Me.dcF47_DivEsclusi_Unico
            End Get
        End Property

        Public ReadOnly Property F48_UtiPrivUnicoColumn() As DataColumn
            Get
                Return Me.dcF48_UtiPrivUnico
            End Get
        End Property

        ''' <summary>
        ''' Nine F50 accessors come before F50_ReddEsenteTOT, each over its own field.
        ''' </summary>
        Public ReadOnly Property F50_BonusCapEsenteColumn() As DataColumn
            Get
                Return Me.dcF50_BonusCapEsente
            End Get
        End Property

        Public ReadOnly Property F50_PatentBox_c2Column() As DataColumn
            Get
                Return Me.dcF50_PatentBox_c2
            End Get
        End Property

        Public ReadOnly Property F50_EsenteDocColumn() As DataColumn
            Get
                Return Me.dcF50_EsenteDoc
            End Get
        End Property

        Public ReadOnly Property F50_EsenteImpSocC3Column() As DataColumn
            Get
                Return Me.dcF50_EsenteImpSocC3
            End Get
        End Property

        Public ReadOnly Property F50_EsenteImpSocC4Column() As DataColumn
            Get
                Return Me.dcF50_EsenteImpSocC4
            End Get
        End Property

        Public ReadOnly Property F50_EsenteNaviIntColumn() As DataColumn
            Get
                Return Me.dcF50_EsenteNaviInt
            End Get
        End Property

        Public ReadOnly Property F50_EsenteNaviIntPluColumn() As DataColumn
            Get
                Return Me.dcF50_EsenteNaviIntPlu
            End Get
        End Property

        ''' <summary>
        ''' This name starts with Es rather than Esente. The prefix "F50_Esente" matches five of the
        ''' nine F50 part columns and misses this one, as well as F50_BonusCapEsente,
        ''' F50_PatentBox_c2 and F50_FinEticaDet.
        ''' </summary>
        Public ReadOnly Property F50_EsNaviPescaC5Column() As DataColumn
            Get
                Return Me.dcF50_EsNaviPescaC5
            End Get
        End Property

        Public ReadOnly Property F50_FinEticaDetColumn() As DataColumn
            Get
                Return Me.dcF50_FinEticaDet
            End Get
        End Property

        ''' <summary>
        ''' F50_ReddEsenteTOT is only a column reference. Keeping it consistent with the other F50
        ''' columns is the job of the code that fills the row.
        ''' </summary>
        Public ReadOnly Property F50_ReddEsenteTOTColumn() As DataColumn
            Get
                Return Me.dcF50_ReddEsenteTOT
            End Get
        End Property

        Public ReadOnly Property F53_RimanenzaSC_SPColumn() As DataColumn
            Get
                Return Me.dcF53_RimanenzaSC_SP
            End Get
        End Property

        ''' <summary>
        ''' F53_IFRS9 ends in a single digit, which a two-digit suffix reader would not treat as a
        ''' pair suffix.
        ''' </summary>
        Public ReadOnly Property F53_IFRS9Column() As DataColumn
            Get
                Return Me.dcF53_IFRS9
            End Get
        End Property

        ''' <summary>
        ''' F53_CompNegTOT, like the other totals, is returned as it is stored and is not derived
        ''' here.
        ''' </summary>
        Public ReadOnly Property F53_CompNegTOTColumn() As DataColumn
            Get
                Return Me.dcF53_CompNegTOT
            End Get
        End Property

        ''' <summary>
        ''' "_SP" occurs here and in F53_RimanenzaSC_SP, so a search for it crosses the F53 and F54
        ''' groups.
        ''' </summary>
        Public ReadOnly Property F54_RimanOp_SP_ENCColumn() As DataColumn
            Get
                Return Me.dcF54_RimanOp_SP_ENC
            End Get
        End Property

        ''' <summary>
        ''' The F55 columns use the same Cod/Val pairing by suffix as F31. Their suffix set is
        ''' different, so code written for F31 cannot be reused by just swapping the prefix.
        ''' </summary>
        Public ReadOnly Property F55_VarDimCod01Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod01
            End Get
        End Property

        Public ReadOnly Property F55_VarDimVal01Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal01
            End Get
        End Property

        Public ReadOnly Property F55_VarDimCod02Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod02
            End Get
        End Property

        Public ReadOnly Property F55_VarDimVal02Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal02
            End Get
        End Property

        Public ReadOnly Property F55_VarDimCod03Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod03
            End Get
        End Property

        Public ReadOnly Property F55_VarDimVal03Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal03
            End Get
        End Property

        Public ReadOnly Property F55_VarDimCod04Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod04
            End Get
        End Property

        Public ReadOnly Property F55_VarDimVal04Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal04
            End Get
        End Property

        Public ReadOnly Property F55_VarDimCod05Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod05
            End Get
        End Property

        Public ReadOnly Property F55_VarDimVal05Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal05
            End Get
        End Property

        Public ReadOnly Property F55_VarDimCod06Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod06
            End Get
        End Property

        Public ReadOnly Property F55_VarDimVal06Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal06
            End Get
        End Property

        Public ReadOnly Property F55_VarDimCod07Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod07
            End Get
        End Property

        Public ReadOnly Property F55_VarDimVal07Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal07
            End Get
        End Property

        Public ReadOnly Property F55_VarDimCod08Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod08
            End Get
        End Property

        Public ReadOnly Property F55_VarDimVal08Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal08
            End Get
        End Property

        ''' <summary>
        ''' The F55 suffixes jump from 08 to 11 and skip 09 and 10. Further jumps come later (22 to
        ''' 24, 25 to 27), so not every number in the range has a column.
        ''' </summary>
        Public ReadOnly Property F55_VarDimCod11Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod11
            End Get
        End Property

        Public ReadOnly Property F55_VarDimVal11Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal11
            End Get
        End Property

        Public ReadOnly Property F55_VarDimCod12Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod12
            End Get
        End Property

        Public ReadOnly Property F55_VarDimVal12Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal12
            End Get
        End Property

        Public ReadOnly Property F55_VarDimCod13Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod13
            End Get
        End Property

        Public ReadOnly Property F55_VarDimVal13Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal13
            End Get
        End Property

        Public ReadOnly Property F55_VarDimCod14Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod14
            End Get
        End Property

        Public ReadOnly Property F55_VarDimVal14Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal14
            End Get
        End Property

        Public ReadOnly Property F55_VarDimCod15Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod15
            End Get
        End Property

        Public ReadOnly Property F55_VarDimVal15Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal15
            End Get
        End Property

        Public ReadOnly Property F55_VarDimCod16Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod16
            End Get
        End Property

        Public ReadOnly Property F55_VarDimVal16Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal16
            End Get
        End Property

        Public ReadOnly Property F55_VarDimCod17Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod17
            End Get
        End Property

        Public ReadOnly Property F55_VarDimVal17Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal17
            End Get
        End Property

        Public ReadOnly Property F55_VarDimCod18Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod18
            End Get
        End Property

        Public ReadOnly Property F55_VarDimVal18Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal18
            End Get
        End Property

        Public ReadOnly Property F55_VarDimCod19Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod19
            End Get
        End Property

        Public ReadOnly Property F55_VarDimVal19Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal19
            End Get
        End Property

        Public ReadOnly Property F55_VarDimCod20Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod20
            End Get
        End Property

        Public ReadOnly Property F55_VarDimVal20Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal20
            End Get
        End Property

        Public ReadOnly Property F55_VarDimCod21Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod21
            End Get
        End Property

        Public ReadOnly Property F55_VarDimVal21Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal21
            End Get
        End Property

        Public ReadOnly Property F55_VarDimCod22Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod22
            End Get
        End Property

        Public ReadOnly Property F55_VarDimVal22Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal22
            End Get
        End Property

        Public ReadOnly Property F55_VarDimCod24Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod24
            End Get
        End Property

        Public ReadOnly Property F55_VarDimVal24Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal24
            End Get
        End Property

        ''' <summary>
        ''' Suffixes 01 to 08 and 11 to 22 form two unbroken runs of 8 and 12 pairs. Together with
        ''' 24 and 25, that gives 22 F55 suffixes that have both a Cod and a Val accessor.
        ''' </summary>
        Public ReadOnly Property F55_VarDimCod25Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod25
            End Get
        End Property

        Public ReadOnly Property F55_VarDimVal25Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal25
            End Get
        End Property

        ''' <summary>
        ''' Suffix 27 is the highest F55 suffix among these accessors, so a loop that stops at 25
        ''' does not reach it.
        ''' </summary>
        Public ReadOnly Property F55_VarDimCod27Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod27
            End Get
        End Property

    End Class

End Class
