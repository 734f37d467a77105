Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase
    
    Partial Public Class _BIL_006DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Each member of this table only returns the DataColumn stored in bridator matching dc field.
        ''' No member reads or writes a row value. To get a figure, pass the column to a DataRow's
        ''' indexer, as in row(table.TotPassColumn); this skips the lookup by column name that
        ''' row("...") does. The properties are ReadOnly, so a caller cannot swap the column. The
        ''' returned object is still the table's own column, though, so setting bridator Expression,
        ''' AllowDBNull, DefaultValue or ReadOnly through it changes the table for every user. A dc
        ''' field is Nothing until it is assigned. An accessor read before then returns Nothing, and
        ''' indexing a row with that fails. The property name and the column's ColumnName are
        ''' separate values, so renaming a property breaks callers that bind to it but leaves the
        ''' stored column name as it is. The order of these properties has no run-time effect. A
        ''' DataTable's column order comes from the order in which columns are added to it, not from
        ''' this list.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                ' The getter reads the field on every call, so a caller that caches the returned
                ' column keeps the object it got at that moment; if the field is later pointed at
                ' another column, only fresh calls see the new one.
                Return Me.dcFLAG
            End Get
        End Property
        
        ''' <summary>
        ''' A column from this accessor indexes rows of this table instance only. A table made by
        ''' Copy or Clone has its own column objects, so passing this column to one of its rows'
        ''' indexer throws ArgumentException; get the column again from the copy's own accessor.
        ''' </summary>
        Public ReadOnly Property DataVarColumn() As DataColumn
            Get
                Return Me.dcDataVar
            End Get
        End Property
        
        ''' <summary>
        ''' Reading row(OraVarColumn) where the value is null yields DBNull.Value, not Nothing; test
        ''' row.IsNull(table.OraVarColumn) first, because a direct conversion such as CDate of
        ''' DBNull.Value throws InvalidCastException.
        ''' </summary>
        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property
        
        ''' <summary>
        ''' FLAG and FlagEdit differ in case as well as length. A case-insensitive prefix test on
        ''' "flag" returns both accessors, while an exact test on "FLAG" returns only the first.
        ''' </summary>
        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property
        
        ''' <summary>
        ''' ChiavePadre and ChiaveCustom both start with Chiave, so a prefix test on that word
        ''' returns the two of them. These accessors set up no relation or constraint between the
        ''' two columns.
        ''' </summary>
        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return Me.dcChiavePadre
            End Get
        End Property
        
        ''' <summary>
        ''' Because each accessor returns the same stored object on every call until its field
        ''' changes, a reference test such as col Is table.ChiaveCustomColumn identifies the column
        ''' within this table without comparing names.
        ''' </summary>
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property
        
        ''' <summary>
        ''' These three AIX columns sit here, away from Q_AIX and the rest of the AIX group further
        ''' down. The group has no plain AIXColumn accessor. Code that walks the groups by appending
        ''' suffixes to a base name must treat AIX separately.
        ''' </summary>
        Public ReadOnly Property AIXEseColumn() As DataColumn
            Get
                ' Names starting with AIX: these three plus AIXAttr, AIXAltreDest, AIXIncre,
                ' AIXDecre and AIXRicla, 3 + 5 = 8. Q_AIX starts with Q_, so a prefix test on AIX
                ' misses it, and the group has 9 accessors in all.
                Return Me.dcAIXEse
            End Get
        End Property
        
        Public ReadOnly Property AIXCopColumn() As DataColumn
            Get
                ' AIXCop ends in none of Attr, AltreDest, Incre, Decre or Ricla, so a parser that
                ' strips a known suffix from the end leaves it unmatched instead of assigning it
                ' to the AIX group. AIXEse and AIXRipDa behave the same way.
                Return Me.dcAIXCop
            End Get
        End Property
        
        Public ReadOnly Property AIXRipDaColumn() As DataColumn
            Get
                ' AIXRipDa and B2aRipDa both end in RipDa; an ending test on RipDa returns exactly
                ' these two accessors, one from each group.
                Return Me.dcAIXRipDa
            End Get
        End Property
        
        ''' <summary>
        ''' Dif is spelled with one f here and DiffArro further down uses two. A text search for
        ''' "DiffArro" does not find this accessor, and one for "DifArro" finds only this one.
        ''' </summary>
        Public ReadOnly Property RipDifArroPNColumn() As DataColumn
            Get
                Return Me.dcRipDifArroPN
            End Get
        End Property
        
        ''' <summary>
        ''' A prefix test on Tot returns five accessors: TotPass, TotPNCons, TotDettAltreRis,
        ''' TotDettAIII and TotDettAV. The Q_TotDett accessors start with Q_ and AVITot has Tot in
        ''' the middle, so that test misses all of them.
        ''' </summary>
        Public ReadOnly Property TotPassColumn() As DataColumn
            Get
                Return Me.dcTotPass
            End Get
        End Property
        
        ''' <summary>
        ''' B2aRipDa is declared ahead of B2a. Nothing here ties the two columns together, so any
        ''' relation between their values is kept by the code that fills the row.
        ''' </summary>
        Public ReadOnly Property B2aRipDaColumn() As DataColumn
            Get
                Return Me.dcB2aRipDa
            End Get
        End Property
        
        ''' <summary>
        ''' B2a and B2b differ only in their last letter. A prefix test on "B2" returns three
        ''' accessors, B2aRipDa, B2a and B2b, so match the whole name to get one of them.
        ''' </summary>
        Public ReadOnly Property B2aColumn() As DataColumn
            Get
                Return Me.dcB2a
            End Get
        End Property
        
        Public ReadOnly Property B2bColumn() As DataColumn
            Get
                Return Me.dcB2b
            End Get
        End Property
        
        ''' <summary>
        ''' EntroDAbb, OltreDAbb and Oltre5DAbb all end in DAbb, so an ending test on DAbb returns
        ''' these three. A prefix test on Oltre returns the last two, including the one with the
        ''' digit 5.
        ''' </summary>
        Public ReadOnly Property EntroDAbbColumn() As DataColumn
            Get
                Return Me.dcEntroDAbb
            End Get
        End Property
        
        Public ReadOnly Property OltreDAbbColumn() As DataColumn
            Get
                Return Me.dcOltreDAbb
            End Get
        End Property
        
        ''' <summary>
        ''' The digit 5 sits inside this name, between Oltre and DAbb. Code that reads trailing
        ''' digits finds none here, unlike AVI1 to AVI13, where the number ends the code.
        ''' </summary>
        Public ReadOnly Property Oltre5DAbbColumn() As DataColumn
            Get
                Return Me.dcOltre5DAbb
            End Get
        End Property
        
        ''' <summary>
        ''' RisConso and RisConsEst share the start RisCons, so a prefix test on "RisCons" returns
        ''' both. A test on "RisConso" returns only this one.
        ''' </summary>
        Public ReadOnly Property RisConsoColumn() As DataColumn
            Get
                Return Me.dcRisConso
            End Get
        End Property
        
        ''' <summary>
        ''' CapTerzi, UtileTerzi and PatrTerzi end in Terzi; an ending test on Terzi returns exactly
        ''' those three accessors.
        ''' </summary>
        Public ReadOnly Property CapTerziColumn() As DataColumn
            Get
                Return Me.dcCapTerzi
            End Get
        End Property
        
        Public ReadOnly Property UtileTerziColumn() As DataColumn
            Get
                Return Me.dcUtileTerzi
            End Get
        End Property
        
        Public ReadOnly Property PatrTerziColumn() As DataColumn
            Get
                Return Me.dcPatrTerzi
            End Get
        End Property
        
        ''' <summary>
        ''' PN appears in five accessor names: RipDifArroPN, TotPNCons, IntroPN, IntroVarPN and
        ''' DettPN_Memo. Only three of them end in PN (RipDifArroPN, IntroPN, IntroVarPN), so a
        ''' substring test and an ending test on PN give different sets.
        ''' </summary>
        Public ReadOnly Property TotPNConsColumn() As DataColumn
            Get
                Return Me.dcTotPNCons
            End Get
        End Property
        
        Public ReadOnly Property RisConsEstColumn() As DataColumn
            Get
                Return Me.dcRisConsEst
            End Get
        End Property
        
        ''' <summary>
        ''' A substring search on Cons returns four accessors: this one, TotPNCons, RisConso and
        ''' RisConsEst. Cons starts this name, ends TotPNCons and sits inside the other two.
        ''' </summary>
        Public ReadOnly Property ConsRischiFutColumn() As DataColumn
            Get
                Return Me.dcConsRischiFut
            End Get
        End Property
        
        ''' <summary>
        ''' Intro starts four accessor names: IntroPassivo, IntroPN, IntroVarPN and, further down,
        ''' IntroADisp.
        ''' </summary>
        Public ReadOnly Property IntroPassivoColumn() As DataColumn
            Get
                Return Me.dcIntroPassivo
            End Get
        End Property
        
        Public ReadOnly Property IntroPNColumn() As DataColumn
            Get
                Return Me.dcIntroPN
            End Get
        End Property
        
        Public ReadOnly Property IntroVarPNColumn() As DataColumn
            Get
                Return Me.dcIntroVarPN
            End Get
        End Property
        
        ''' <summary>
        ''' From here through AVIII each reserve code has seven accessors in a fixed order: the code
        ''' itself, then Q_, Attr, AltreDest, Incre, Decre and Ricla. For example, AI has AIColumn,
        ''' Q_AIColumn, AIAttrColumn, AIAltreDestColumn, AIIncreColumn, AIDecreColumn and
        ''' AIRiclaColumn. Code that builds column names from a code and a suffix depends on these
        ''' seven suffixes being spelled exactly like this.
        ''' </summary>
        Public ReadOnly Property AIColumn() As DataColumn
            Get
                ' Twenty-three codes carry all seven accessors here: AI, AII, AIII, AIV, AV, AVI1
                ' to AVI13, AVITot, AVII, AVIII, AX and A. That makes 23 × 7 = 161 accessors. AIX
                ' has six of the seven.
                Return Me.dcAI
            End Get
        End Property
        
        Public ReadOnly Property Q_AIColumn() As DataColumn
            Get
                ' Q_ is the only one of the seven that goes before the code. Joining code and
                ' suffix cannot produce it, so a name generator must prepend Q_ as a separate
                ' step: for AI that gives Q_AI, not AIQ_.
                Return Me.dcQ_AI
            End Get
        End Property
        
        Public ReadOnly Property AIAttrColumn() As DataColumn
            Get
                Return Me.dcAIAttr
            End Get
        End Property
        
        Public ReadOnly Property AIAltreDestColumn() As DataColumn
            Get
                ' Altre also occurs in TotDettAltreRis and in the RiepAltre accessors further
                ' down, so a substring test on Altre returns those together with every AltreDest
                ' accessor.
                Return Me.dcAIAltreDest
            End Get
        End Property
        
        Public ReadOnly Property AIIncreColumn() As DataColumn
            Get
                ' Stripping the suffix from the end gives the code without doubt. AIIncre minus
                ' Incre is AI, AIIIncre minus Incre is AII and AIIIIncre minus Incre is AIII.
                ' Matching codes from the start does not work this way, because AIIIncre begins
                ' with both AI and AII.
                Return Me.dcAIIncre
            End Get
        End Property
        
        Public ReadOnly Property AIDecreColumn() As DataColumn
            Get
                ' Incre and Decre share the ending "cre", so compare the whole suffix. A test on
                ' the last three letters cannot tell AIIncre from AIDecre.
                Return Me.dcAIDecre
            End Get
        End Property
        
        Public ReadOnly Property AIRiclaColumn() As DataColumn
            Get
                Return Me.dcAIRicla
            End Get
        End Property
        
        ''' <summary>
        ''' Prefix searches on reserve codes overlap. "AI" is also the start of AII, AIII and AIV,
        ''' and AII is the start of AIII. Match the whole name, not a prefix. Otherwise AIIncre and
        ''' AIIIncre, for example, can be mistaken for one another.
        ''' </summary>
        Public ReadOnly Property AIIColumn() As DataColumn
            Get
                Return Me.dcAII
            End Get
        End Property
        
        Public ReadOnly Property Q_AIIColumn() As DataColumn
            Get
                ' Q_AI is a prefix of Q_AII, Q_AIII, Q_AIV and Q_AIX. A prefix test meant for the
                ' Q_ accessor of AI returns those four as well, so compare the whole name.
                Return Me.dcQ_AII
            End Get
        End Property
        
        Public ReadOnly Property AIIAttrColumn() As DataColumn
            Get
                Return Me.dcAIIAttr
            End Get
        End Property
        
        Public ReadOnly Property AIIAltreDestColumn() As DataColumn
            Get
                Return Me.dcAIIAltreDest
            End Get
        End Property
        
        Public ReadOnly Property AIIIncreColumn() As DataColumn
            Get
                Return Me.dcAIIIncre
            End Get
        End Property
        
        Public ReadOnly Property AIIDecreColumn() As DataColumn
            Get
                Return Me.dcAIIDecre
            End Get
        End Property
        
        Public ReadOnly Property AIIRiclaColumn() As DataColumn
            Get
                Return Me.dcAIIRicla
            End Get
        End Property
        
        ''' <summary>
        ''' When codes are tried by prefix, only longest-first works. For AIIIAttr, testing AIII
        ''' before AII and AI leaves Attr, a known suffix. Testing AI first would leave IIAttr,
        ''' which matches no suffix.
        ''' </summary>
        Public ReadOnly Property AIIIColumn() As DataColumn
            Get
                Return Me.dcAIII
            End Get
        End Property
        
        Public ReadOnly Property Q_AIIIColumn() As DataColumn
            Get
                Return Me.dcQ_AIII
            End Get
        End Property
        
        Public ReadOnly Property AIIIAttrColumn() As DataColumn
            Get
                Return Me.dcAIIIAttr
            End Get
        End Property
        
        Public ReadOnly Property AIIIAltreDestColumn() As DataColumn
            Get
                Return Me.dcAIIIAltreDest
            End Get
        End Property
        
        Public ReadOnly Property AIIIIncreColumn() As DataColumn
            Get
                Return Me.dcAIIIIncre
            End Get
        End Property
        
        Public ReadOnly Property AIIIDecreColumn() As DataColumn
            Get
                Return Me.dcAIIIDecre
            End Get
        End Property
        
        Public ReadOnly Property AIIIRiclaColumn() As DataColumn
            Get
                Return Me.dcAIIIRicla
            End Get
        End Property
        
        ''' <summary>
        ''' AIV and AV differ in their second letter, so neither is a prefix of the other. AIV's
        ''' overlap comes from the prefix AI, which it shares with AII, AIII and AIX.
        ''' </summary>
        Public ReadOnly Property AIVColumn() As DataColumn
            Get
                Return Me.dcAIV
            End Get
        End Property
        
        Public ReadOnly Property Q_AIVColumn() As DataColumn
            Get
                Return Me.dcQ_AIV
            End Get
        End Property
        
        Public ReadOnly Property AIVAttrColumn() As DataColumn
            Get
                Return Me.dcAIVAttr
            End Get
        End Property
        
        Public ReadOnly Property AIVAltreDestColumn() As DataColumn
            Get
                Return Me.dcAIVAltreDest
            End Get
        End Property
        
        Public ReadOnly Property AIVIncreColumn() As DataColumn
            Get
                Return Me.dcAIVIncre
            End Get
        End Property
        
        Public ReadOnly Property AIVDecreColumn() As DataColumn
            Get
                Return Me.dcAIVDecre
            End Get
        End Property
        
        Public ReadOnly Property AIVRiclaColumn() As DataColumn
            Get
                Return Me.dcAIVRicla
            End Get
        End Property
        
        ''' <summary>
        ''' AV begins 103 accessor names: six here, six for each of AVI1 to AVI13 (78), six each for
        ''' AVITot, AVII and AVIII, plus AVI13Altro. A prefix test on AV therefore returns far more
        ''' than this group's six.
        ''' </summary>
        Public ReadOnly Property AVColumn() As DataColumn
            Get
                Return Me.dcAV
            End Get
        End Property
        
        Public ReadOnly Property Q_AVColumn() As DataColumn
            Get
                Return Me.dcQ_AV
            End Get
        End Property
        
        Public ReadOnly Property AVAttrColumn() As DataColumn
            Get
                Return Me.dcAVAttr
            End Get
        End Property
        
        Public ReadOnly Property AVAltreDestColumn() As DataColumn
            Get
                Return Me.dcAVAltreDest
            End Get
        End Property
        
        ''' <summary>
        ''' AVIncre is AV plus Incre, yet it begins with AVI. A prefix test on AVI that is meant for
        ''' the numbered groups returns this accessor too.
        ''' </summary>
        Public ReadOnly Property AVIncreColumn() As DataColumn
            Get
                Return Me.dcAVIncre
            End Get
        End Property
        
        Public ReadOnly Property AVDecreColumn() As DataColumn
            Get
                Return Me.dcAVDecre
            End Get
        End Property
        
        Public ReadOnly Property AVRiclaColumn() As DataColumn
            Get
                Return Me.dcAVRicla
            End Get
        End Property
        
        ''' <summary>
        ''' AVI1 through AVI13 are thirteen numbered groups with the same seven suffixes. Because
        ''' the number comes before the suffix, AVI1 is a prefix of AVI10 to AVI13. A prefix match
        ''' on "AVI1" therefore also picks up AVI10Incre, AVI11Ricla and so on.
        ''' </summary>
        Public ReadOnly Property AVI1Column() As DataColumn
            Get
                ' As text, the numbered codes sort AVI1, AVI10, AVI11, AVI12, AVI13, AVI2 and on
                ' to AVI9. Code that needs numeric order must parse the digits after AVI instead
                ' of sorting the names.
                Return Me.dcAVI1
            End Get
        End Property
        
        Public ReadOnly Property Q_AVI1Column() As DataColumn
            Get
                ' Q_AVI1 is likewise a prefix of Q_AVI10 to Q_AVI13, so the whole-name rule
                ' applies to the Q_ accessors of the numbered groups as well.
                Return Me.dcQ_AVI1
            End Get
        End Property
        
        Public ReadOnly Property AVI1AttrColumn() As DataColumn
            Get
                Return Me.dcAVI1Attr
            End Get
        End Property
        
        Public ReadOnly Property AVI1AltreDestColumn() As DataColumn
            Get
                Return Me.dcAVI1AltreDest
            End Get
        End Property
        
        Public ReadOnly Property AVI1IncreColumn() As DataColumn
            Get
                Return Me.dcAVI1Incre
            End Get
        End Property
        
        Public ReadOnly Property AVI1DecreColumn() As DataColumn
            Get
                Return Me.dcAVI1Decre
            End Get
        End Property
        
        Public ReadOnly Property AVI1RiclaColumn() As DataColumn
            Get
                Return Me.dcAVI1Ricla
            End Get
        End Property
        
        Public ReadOnly Property AVI2Column() As DataColumn
            Get
                ' For AVI2 to AVI9 no other code continues with a further digit. A prefix test on
                ' AVI2 returns only this group's six non-Q_ accessors, so only AVI1 carries the
                ' numbered overlap.
                Return Me.dcAVI2
            End Get
        End Property
        
        Public ReadOnly Property Q_AVI2Column() As DataColumn
            Get
                Return Me.dcQ_AVI2
            End Get
        End Property
        
        Public ReadOnly Property AVI2AttrColumn() As DataColumn
            Get
                Return Me.dcAVI2Attr
            End Get
        End Property
        
        Public ReadOnly Property AVI2AltreDestColumn() As DataColumn
            Get
                Return Me.dcAVI2AltreDest
            End Get
        End Property
        
        Public ReadOnly Property AVI2IncreColumn() As DataColumn
            Get
                Return Me.dcAVI2Incre
            End Get
        End Property
        
        Public ReadOnly Property AVI2DecreColumn() As DataColumn
            Get
                Return Me.dcAVI2Decre
            End Get
        End Property
        
        Public ReadOnly Property AVI2RiclaColumn() As DataColumn
            Get
                Return Me.dcAVI2Ricla
            End Get
        End Property
        
        Public ReadOnly Property AVI3Column() As DataColumn
            Get
                Return Me.dcAVI3
            End Get
        End Property
        
        Public ReadOnly Property Q_AVI3Column() As DataColumn
            Get
                Return Me.dcQ_AVI3
            End Get
        End Property
        
        Public ReadOnly Property AVI3AttrColumn() As DataColumn
            Get
                Return Me.dcAVI3Attr
            End Get
        End Property
        
        Public ReadOnly Property AVI3AltreDestColumn() As DataColumn
            Get
                Return Me.dcAVI3AltreDest
            End Get
        End Property
        
        Public ReadOnly Property AVI3IncreColumn() As DataColumn
            Get
                Return Me.dcAVI3Incre
            End Get
        End Property
        
        Public ReadOnly Property AVI3DecreColumn() As DataColumn
            Get
                Return Me.dcAVI3Decre
            End Get
        End Property
        
        Public ReadOnly Property AVI3RiclaColumn() As DataColumn
            Get
                Return Me.dcAVI3Ricla
            End Get
        End Property
        
        Public ReadOnly Property AVI4Column() As DataColumn
            Get
                ' To read the group number, take the digits that follow AVI up to the first
                ' non-digit: AVI4Decre gives 4 and AVI12Decre gives 12. AVITot and AVIncre yield
                ' no digits and fall outside the 1 to 13 range.
                Return Me.dcAVI4
            End Get
        End Property
        
        Public ReadOnly Property Q_AVI4Column() As DataColumn
            Get
                Return Me.dcQ_AVI4
            End Get
        End Property
        
        Public ReadOnly Property AVI4AttrColumn() As DataColumn
            Get
                Return Me.dcAVI4Attr
            End Get
        End Property
        
        Public ReadOnly Property AVI4AltreDestColumn() As DataColumn
            Get
                Return Me.dcAVI4AltreDest
            End Get
        End Property
        
        Public ReadOnly Property AVI4IncreColumn() As DataColumn
            Get
                Return Me.dcAVI4Incre
            End Get
        End Property
        
        Public ReadOnly Property AVI4DecreColumn() As DataColumn
            Get
                Return Me.dcAVI4Decre
            End Get
        End Property
        
        Public ReadOnly Property AVI4RiclaColumn() As DataColumn
            Get
                Return Me.dcAVI4Ricla
            End Get
        End Property
        
        Public ReadOnly Property AVI5Column() As DataColumn
            Get
                Return Me.dcAVI5
            End Get
        End Property
        
        Public ReadOnly Property Q_AVI5Column() As DataColumn
            Get
                Return Me.dcQ_AVI5
            End Get
        End Property
        
        Public ReadOnly Property AVI5AttrColumn() As DataColumn
            Get
                Return Me.dcAVI5Attr
            End Get
        End Property
        
        Public ReadOnly Property AVI5AltreDestColumn() As DataColumn
            Get
                Return Me.dcAVI5AltreDest
            End Get
        End Property
        
        Public ReadOnly Property AVI5IncreColumn() As DataColumn
            Get
                ' Values are written through the row, as row(table.AVI5IncreColumn) = value. On a
                ' row whose RowState is Unchanged, that assignment moves it to Modified.
                Return Me.dcAVI5Incre
            End Get
        End Property
        
        Public ReadOnly Property AVI5DecreColumn() As DataColumn
            Get
                Return Me.dcAVI5Decre
            End Get
        End Property
        
        Public ReadOnly Property AVI5RiclaColumn() As DataColumn
            Get
                Return Me.dcAVI5Ricla
            End Get
        End Property
        
        Public ReadOnly Property AVI6Column() As DataColumn
            Get
                ' A lookup through one of these properties is checked when the code is compiled,
                ' so renaming a property shows up as a build error in callers. Names built as
                ' strings at run time, such as "AVI" & n & "Ricla", are not checked until they
                ' run.
                Return Me.dcAVI6
            End Get
        End Property
        
        Public ReadOnly Property Q_AVI6Column() As DataColumn
            Get
                Return Me.dcQ_AVI6
            End Get
        End Property
        
        Public ReadOnly Property AVI6AttrColumn() As DataColumn
            Get
                Return Me.dcAVI6Attr
            End Get
        End Property
        
        Public ReadOnly Property AVI6AltreDestColumn() As DataColumn
            Get
                Return Me.dcAVI6AltreDest
            End Get
        End Property
        
        Public ReadOnly Property AVI6IncreColumn() As DataColumn
            Get
                Return Me.dcAVI6Incre
            End Get
        End Property
        
        Public ReadOnly Property AVI6DecreColumn() As DataColumn
            Get
                Return Me.dcAVI6Decre
            End Get
        End Property
        
        Public ReadOnly Property AVI6RiclaColumn() As DataColumn
            Get
                Return Me.dcAVI6Ricla
            End Get
        End Property
        
        Public ReadOnly Property AVI7Column() As DataColumn
            Get
                Return Me.dcAVI7
            End Get
        End Property
        
        Public ReadOnly Property Q_AVI7Column() As DataColumn
            Get
                Return Me.dcQ_AVI7
            End Get
        End Property
        
        Public ReadOnly Property AVI7AttrColumn() As DataColumn
            Get
                Return Me.dcAVI7Attr
            End Get
        End Property
        
        Public ReadOnly Property AVI7AltreDestColumn() As DataColumn
            Get
                Return Me.dcAVI7AltreDest
            End Get
        End Property
        
        Public ReadOnly Property AVI7IncreColumn() As DataColumn
            Get
                Return Me.dcAVI7Incre
            End Get
        End Property
        
        Public ReadOnly Property AVI7DecreColumn() As DataColumn
            Get
                Return Me.dcAVI7Decre
            End Get
        End Property
        
        Public ReadOnly Property AVI7RiclaColumn() As DataColumn
            Get
                Return Me.dcAVI7Ricla
            End Get
        End Property
        
        Public ReadOnly Property AVI8Column() As DataColumn
            Get
                Return Me.dcAVI8
            End Get
        End Property
        
        Public ReadOnly Property Q_AVI8Column() As DataColumn
            Get
                Return Me.dcQ_AVI8
            End Get
        End Property
        
        Public ReadOnly Property AVI8AttrColumn() As DataColumn
            Get
                Return Me.dcAVI8Attr
            End Get
        End Property
        
        Public ReadOnly Property AVI8AltreDestColumn() As DataColumn
            Get
                Return Me.dcAVI8AltreDest
            End Get
        End Property
        
        Public ReadOnly Property AVI8IncreColumn() As DataColumn
            Get
                Return Me.dcAVI8Incre
            End Get
        End Property
        
        Public ReadOnly Property AVI8DecreColumn() As DataColumn
            Get
                Return Me.dcAVI8Decre
            End Get
        End Property
        
        Public ReadOnly Property AVI8RiclaColumn() As DataColumn
            Get
                Return Me.dcAVI8Ricla
            End Get
        End Property
        
        Public ReadOnly Property AVI9Column() As DataColumn
            Get
                Return Me.dcAVI9
            End Get
        End Property
        
        Public ReadOnly Property Q_AVI9Column() As DataColumn
            Get
                Return Me.dcQ_AVI9
            End Get
        End Property
        
        Public ReadOnly Property AVI9AttrColumn() As DataColumn
            Get
                Return Me.dcAVI9Attr
            End Get
        End Property
        
        Public ReadOnly Property AVI9AltreDestColumn() As DataColumn
            Get
                Return Me.dcAVI9AltreDest
            End Get
        End Property
        
        Public ReadOnly Property AVI9IncreColumn() As DataColumn
            Get
                Return Me.dcAVI9Incre
            End Get
        End Property
        
        Public ReadOnly Property AVI9DecreColumn() As DataColumn
            Get
                Return Me.dcAVI9Decre
            End Get
        End Property
        
        Public ReadOnly Property AVI9RiclaColumn() As DataColumn
            Get
                Return Me.dcAVI9Ricla
            End Get
        End Property
        
        Public ReadOnly Property AVI10Column() As DataColumn
            Get
                ' AVI10 starts with AVI1, so a lookup that tries codes by prefix must test the
                ' two-digit codes first. For AVI10Ricla, AVI1 would otherwise match and leave
                ' 0Ricla, which fits no suffix.
                Return Me.dcAVI10
            End Get
        End Property
        
        Public ReadOnly Property Q_AVI10Column() As DataColumn
            Get
                Return Me.dcQ_AVI10
            End Get
        End Property
        
        Public ReadOnly Property AVI10AttrColumn() As DataColumn
            Get
                Return Me.dcAVI10Attr
            End Get
        End Property
        
        Public ReadOnly Property AVI10AltreDestColumn() As DataColumn
            Get
                Return Me.dcAVI10AltreDest
            End Get
        End Property
        
        Public ReadOnly Property AVI10IncreColumn() As DataColumn
            Get
                Return Me.dcAVI10Incre
            End Get
        End Property
        
        Public ReadOnly Property AVI10DecreColumn() As DataColumn
            Get
                Return Me.dcAVI10Decre
            End Get
        End Property
        
        Public ReadOnly Property AVI10RiclaColumn() As DataColumn
            Get
                Return Me.dcAVI10Ricla
            End Get
        End Property
        
        Public ReadOnly Property AVI11Column() As DataColumn
            Get
                Return Me.dcAVI11
            End Get
        End Property
        
        Public ReadOnly Property Q_AVI11Column() As DataColumn
            Get
                Return Me.dcQ_AVI11
            End Get
        End Property
        
        Public ReadOnly Property AVI11AttrColumn() As DataColumn
            Get
                Return Me.dcAVI11Attr
            End Get
        End Property
        
        Public ReadOnly Property AVI11AltreDestColumn() As DataColumn
            Get
                Return Me.dcAVI11AltreDest
            End Get
        End Property
        
        Public ReadOnly Property AVI11IncreColumn() As DataColumn
            Get
                Return Me.dcAVI11Incre
            End Get
        End Property
        
        Public ReadOnly Property AVI11DecreColumn() As DataColumn
            Get
                Return Me.dcAVI11Decre
            End Get
        End Property
        
        Public ReadOnly Property AVI11RiclaColumn() As DataColumn
            Get
                Return Me.dcAVI11Ricla
            End Get
        End Property
        
        Public ReadOnly Property AVI12Column() As DataColumn
            Get
                ' AVI12 has two digits after AVI, so a parser that reads only one digit would take
                ' AVI12Attr as AVI1 followed by 2Attr and find no suffix.
                Return Me.dcAVI12
            End Get
        End Property
        
        Public ReadOnly Property Q_AVI12Column() As DataColumn
            Get
                Return Me.dcQ_AVI12
            End Get
        End Property
        
        Public ReadOnly Property AVI12AttrColumn() As DataColumn
            Get
                Return Me.dcAVI12Attr
            End Get
        End Property
        
        Public ReadOnly Property AVI12AltreDestColumn() As DataColumn
            Get
                Return Me.dcAVI12AltreDest
            End Get
        End Property
        
        Public ReadOnly Property AVI12IncreColumn() As DataColumn
            Get
                Return Me.dcAVI12Incre
            End Get
        End Property
        
        Public ReadOnly Property AVI12DecreColumn() As DataColumn
            Get
                Return Me.dcAVI12Decre
            End Get
        End Property
        
        Public ReadOnly Property AVI12RiclaColumn() As DataColumn
            Get
                Return Me.dcAVI12Ricla
            End Get
        End Property
        
        Public ReadOnly Property AVI13Column() As DataColumn
            Get
                ' Beyond the AVI13 accessors in this block, AVI13Altro further down also starts
                ' with AVI13. A prefix test on AVI13 returns seven names starting with it, not
                ' six.
                Return Me.dcAVI13
            End Get
        End Property
        
        Public ReadOnly Property Q_AVI13Column() As DataColumn
            Get
                Return Me.dcQ_AVI13
            End Get
        End Property
        
        Public ReadOnly Property AVI13AttrColumn() As DataColumn
            Get
                Return Me.dcAVI13Attr
            End Get
        End Property
        
        Public ReadOnly Property AVI13AltreDestColumn() As DataColumn
            Get
                ' AVI13AltreDest and AVI13Altro share the start AVI13Altr, so a prefix test on
                ' that text returns both.
                Return Me.dcAVI13AltreDest
            End Get
        End Property
        
        Public ReadOnly Property AVI13IncreColumn() As DataColumn
            Get
                Return Me.dcAVI13Incre
            End Get
        End Property
        
        Public ReadOnly Property AVI13DecreColumn() As DataColumn
            Get
                Return Me.dcAVI13Decre
            End Get
        End Property
        
        Public ReadOnly Property AVI13RiclaColumn() As DataColumn
            Get
                Return Me.dcAVI13Ricla
            End Get
        End Property
        
        ''' <summary>
        ''' AVITot follows the thirteen numbered groups with the same seven suffixes. This class
        ''' does not calculate it from them. Any link between AVITot and AVI1 to AVI13 must be kept
        ''' by whatever fills the row.
        ''' </summary>
        Public ReadOnly Property AVITotColumn() As DataColumn
            Get
                ' AVITot begins with AVI like the numbered codes, but Tot follows instead of a
                ' digit. Parsing a number after AVI gives nothing for it, so a loop from 1 to 13
                ' never reaches this group.
                Return Me.dcAVITot
            End Get
        End Property
        
        Public ReadOnly Property Q_AVITotColumn() As DataColumn
            Get
                Return Me.dcQ_AVITot
            End Get
        End Property
        
        Public ReadOnly Property AVITotAttrColumn() As DataColumn
            Get
                Return Me.dcAVITotAttr
            End Get
        End Property
        
        Public ReadOnly Property AVITotAltreDestColumn() As DataColumn
            Get
                Return Me.dcAVITotAltreDest
            End Get
        End Property
        
        Public ReadOnly Property AVITotIncreColumn() As DataColumn
            Get
                Return Me.dcAVITotIncre
            End Get
        End Property
        
        Public ReadOnly Property AVITotDecreColumn() As DataColumn
            Get
                Return Me.dcAVITotDecre
            End Get
        End Property
        
        Public ReadOnly Property AVITotRiclaColumn() As DataColumn
            Get
                Return Me.dcAVITotRicla
            End Get
        End Property
        
        Public ReadOnly Property DiffArroColumn() As DataColumn
            Get
                ' DiffArro sits between the AVITot group and AVI13Altro. This accessor ties its
                ' value to neither neighbour.
                Return Me.dcDiffArro
            End Get
        End Property
        
        ''' <summary>
        ''' AVI13Altro belongs to none of the seven-column groups and is declared after DiffArro,
        ''' not next to the other AVI13 columns. Code that collects AVI13 columns by the seven
        ''' suffixes will not include it.
        ''' </summary>
        Public ReadOnly Property AVI13AltroColumn() As DataColumn
            Get
                ' Stripping the seven suffixes from AVI13Altro leaves it unchanged, because Altro
                ' is not AltreDest. A suffix parser therefore reports no match for it.
                Return Me.dcAVI13Altro
            End Get
        End Property
        
        ''' <summary>
        ''' AVII and AVIII go back to the seven-suffix pattern. Their names begin with AV, AVI and
        ''' AVII, so only a whole-name match separates, for example, AVIIIncre from AVIIncre.
        ''' </summary>
        Public ReadOnly Property AVIIColumn() As DataColumn
            Get
                Return Me.dcAVII
            End Get
        End Property
        
        Public ReadOnly Property Q_AVIIColumn() As DataColumn
            Get
                Return Me.dcQ_AVII
            End Get
        End Property
        
        Public ReadOnly Property AVIIAttrColumn() As DataColumn
            Get
                Return Me.dcAVIIAttr
            End Get
        End Property
        
        Public ReadOnly Property AVIIAltreDestColumn() As DataColumn
            Get
                Return Me.dcAVIIAltreDest
            End Get
        End Property
        
        Public ReadOnly Property AVIIIncreColumn() As DataColumn
            Get
                Return Me.dcAVIIIncre
            End Get
        End Property
        
        Public ReadOnly Property AVIIDecreColumn() As DataColumn
            Get
                Return Me.dcAVIIDecre
            End Get
        End Property
        
        Public ReadOnly Property AVIIRiclaColumn() As DataColumn
            Get
                Return Me.dcAVIIRicla
            End Get
        End Property
        
        Public ReadOnly Property AVIIIColumn() As DataColumn
            Get
                ' Longest-first settles AVIIIRicla: AVIII matches and leaves Ricla. AVII would
                ' leave IRicla and AV would leave IIIRicla, and neither is a known suffix.
                Return Me.dcAVIII
            End Get
        End Property
        
        Public ReadOnly Property Q_AVIIIColumn() As DataColumn
            Get
                Return Me.dcQ_AVIII
            End Get
        End Property
        
        Public ReadOnly Property AVIIIAttrColumn() As DataColumn
            Get
                Return Me.dcAVIIIAttr
            End Get
        End Property
        
        Public ReadOnly Property AVIIIAltreDestColumn() As DataColumn
            Get
                Return Me.dcAVIIIAltreDest
            End Get
        End Property
        
        Public ReadOnly Property AVIIIIncreColumn() As DataColumn
            Get
                Return Me.dcAVIIIIncre
            End Get
        End Property
        
        Public ReadOnly Property AVIIIDecreColumn() As DataColumn
            Get
                Return Me.dcAVIIIDecre
            End Get
        End Property
        
        Public ReadOnly Property AVIIIRiclaColumn() As DataColumn
            Get
                Return Me.dcAVIIIRicla
            End Get
        End Property
        
        ''' <summary>
        ''' FILLER01 separates the AVIII group from the rest of the AIX group. Any code that counts
        ''' columns by position has to step past it.
        ''' </summary>
        Public ReadOnly Property FILLER01Column() As DataColumn
            Get
                ' FILLER01Column.Ordinal gives this column's position at run time. That is a
                ' firmer basis for position-based code than counting declarations here.
                Return Me.dcFILLER01
            End Get
        End Property
        
        ''' <summary>
        ''' The rest of the AIX group starts here. It has the usual Q_, Attr, AltreDest, Incre,
        ''' Decre and Ricla suffixes but no plain AIX accessor. AIXEse, AIXCop and AIXRipDa,
        ''' declared near the top, stand in that slot.
        ''' </summary>
        Public ReadOnly Property Q_AIXColumn() As DataColumn
            Get
                Return Me.dcQ_AIX
            End Get
        End Property
        
        Public ReadOnly Property AIXAttrColumn() As DataColumn
            Get
                Return Me.dcAIXAttr
            End Get
        End Property
        
        Public ReadOnly Property AIXAltreDestColumn() As DataColumn
            Get
                Return Me.dcAIXAltreDest
            End Get
        End Property
        
        Public ReadOnly Property AIXIncreColumn() As DataColumn
            Get
                ' Stripping Incre from AIXIncre leaves AIX. No other code here starts with AIX, so
                ' after that step the group is settled.
                Return Me.dcAIXIncre
            End Get
        End Property
        
        Public ReadOnly Property AIXDecreColumn() As DataColumn
            Get
                Return Me.dcAIXDecre
            End Get
        End Property
        
        Public ReadOnly Property AIXRiclaColumn() As DataColumn
            Get
                Return Me.dcAIXRicla
            End Get
        End Property
        
        Public ReadOnly Property AXColumn() As DataColumn
            Get
                ' Names starting with AX are exactly AX, AXAttr, AXAltreDest, AXIncre, AXDecre and
                ' AXRicla. Here a prefix test and a whole-name match agree, and Q_AX is the one
                ' accessor a prefix test leaves out.
                Return Me.dcAX
            End Get
        End Property
        
        Public ReadOnly Property Q_AXColumn() As DataColumn
            Get
                Return Me.dcQ_AX
            End Get
        End Property
        
        Public ReadOnly Property AXAttrColumn() As DataColumn
            Get
                Return Me.dcAXAttr
            End Get
        End Property
        
        Public ReadOnly Property AXAltreDestColumn() As DataColumn
            Get
                Return Me.dcAXAltreDest
            End Get
        End Property
        
        Public ReadOnly Property AXIncreColumn() As DataColumn
            Get
                Return Me.dcAXIncre
            End Get
        End Property
        
        Public ReadOnly Property AXDecreColumn() As DataColumn
            Get
                Return Me.dcAXDecre
            End Get
        End Property
        
        Public ReadOnly Property AXRiclaColumn() As DataColumn
            Get
                Return Me.dcAXRicla
            End Get
        End Property
        
        ''' <summary>
        ''' The group named with the single letter A has the same seven suffixes as the reserve
        ''' groups. Bridator names, such as AIncre and ADecre, share their first letter with every other
        ''' group, so a search on "A" plus a suffix must match the whole name.
        ''' </summary>
        Public ReadOnly Property AColumn() As DataColumn
            Get
                ' A prefix test on A returns nearly every reserve accessor in the table. Only the
                ' exact names A, AAttr, AAltreDest, AIncre, ADecre and ARicla, plus Q_A, belong to
                ' this group.
                Return Me.dcA
            End Get
        End Property
        
        Public ReadOnly Property Q_AColumn() As DataColumn
            Get
                Return Me.dcQ_A
            End Get
        End Property
        
        Public ReadOnly Property AAttrColumn() As DataColumn
            Get
                Return Me.dcAAttr
            End Get
        End Property
        
        Public ReadOnly Property AAltreDestColumn() As DataColumn
            Get
                Return Me.dcAAltreDest
            End Get
        End Property
        
        Public ReadOnly Property AIncreColumn() As DataColumn
            Get
                ' AIncre is A plus Incre but also starts with AI, so a prefix test on AI returns
                ' it with the AI group. Stripping Incre from the end leaves A and settles the
                ' group.
                Return Me.dcAIncre
            End Get
        End Property
        
        Public ReadOnly Property ADecreColumn() As DataColumn
            Get
                Return Me.dcADecre
            End Get
        End Property
        
        Public ReadOnly Property ARiclaColumn() As DataColumn
            Get
                Return Me.dcARicla
            End Get
        End Property
        
        ''' <summary>
        ''' Each Tot value has a matching Q_ column: TotDettAltreRis with Q_TotDettAltreRis,
        ''' TotDettAIII with Q_TotDettAIII, TotDettAV with Q_TotDettAV. Rename or remove them in
        ''' pairs. IncludiDettAIII and IncludiDettAV sit before the AIII and AV totals, and AltreRis
        ''' has no Includi column of bridator own.
        ''' </summary>
        Public ReadOnly Property TotDettAltreRisColumn() As DataColumn
            Get
                Return Me.dcTotDettAltreRis
            End Get
        End Property
        
        Public ReadOnly Property Q_TotDettAltreRisColumn() As DataColumn
            Get
                Return Me.dcQ_TotDettAltreRis
            End Get
        End Property
        
        Public ReadOnly Property IncludiDettAIIIColumn() As DataColumn
            Get
                ' IncludiDettAIII ends in AIII, so an ending test on a reserve code also picks up
                ' IncludiDettAIII, TotDettAIII and Q_TotDettAIII for AIII, and the three DettAV
                ' accessors for AV.
                Return Me.dcIncludiDettAIII
            End Get
        End Property
        
        Public ReadOnly Property TotDettAIIIColumn() As DataColumn
            Get
                Return Me.dcTotDettAIII
            End Get
        End Property
        
        Public ReadOnly Property Q_TotDettAIIIColumn() As DataColumn
            Get
                Return Me.dcQ_TotDettAIII
            End Get
        End Property
        
        Public ReadOnly Property IncludiDettAVColumn() As DataColumn
            Get
                Return Me.dcIncludiDettAV
            End Get
        End Property
        
        Public ReadOnly Property TotDettAVColumn() As DataColumn
            Get
                Return Me.dcTotDettAV
            End Get
        End Property
        
        Public ReadOnly Property Q_TotDettAVColumn() As DataColumn
            Get
                Return Me.dcQ_TotDettAV
            End Get
        End Property
        
        Public ReadOnly Property DettPN_MemoColumn() As DataColumn
            Get
                ' The underscore here sits inside the name rather than after a leading Q. A test
                ' for names starting with Q_ skips this accessor, but a split on underscore does
                ' not.
                Return Me.dcDettPN_Memo
            End Get
        End Property
        
        Public ReadOnly Property CommentoAColumn() As DataColumn
            Get
                ' A case-sensitive ending test on A returns A, Q_A and CommentoA. A
                ' case-insensitive one also returns B2a, B2aRipDa, AIXRipDa and every Ricla
                ' accessor, since Ricla ends in a.
                Return Me.dcCommentoA
            End Get
        End Property
        
        Public ReadOnly Property IntroADispColumn() As DataColumn
            Get
                ' A rule that takes the code from the last capital A reads ADisp from IntroADisp,
                ' which is not one of the codes. Check any result against the known code list.
                Return Me.dcIntroADisp
            End Get
        End Property
        
        Public ReadOnly Property RicStoricoColumn() As DataColumn
            Get
                Return Me.dcRicStorico
            End Get
        End Property
        
        ''' <summary>
        ''' From here each reserve code has eleven accessors: Origine, Possib, Quota, RiepCopPerd,
        ''' RiepCopPerdI, RiepCopPerdII, RiepCopPerdIII, RiepAltre, RiepAltreI, RiepAltreII and
        ''' RiepAltreIII. In every name the reserve code comes last.
        ''' </summary>
        Public ReadOnly Property OrigineAIColumn() As DataColumn
            Get
                ' To split one of these names, remove the leading word first. For
                ' RiepCopPerdIIAIII, removing RiepCopPerd leaves IIAIII; the part from the capital
                ' A on, AIII, is the code, and the II before it is the level.
                Return Me.dcOrigineAI
            End Get
        End Property
        
        Public ReadOnly Property PossibAIColumn() As DataColumn
            Get
                Return Me.dcPossibAI
            End Get
        End Property
        
        Public ReadOnly Property QuotaAIColumn() As DataColumn
            Get
                ' Quota ends up before the code in QuotaAI, while Q_ goes before it in Q_AI.
                ' Swapping one prefix for the other does not turn one name into the other's
                ' pattern, because Q_ carries an underscore and Quota does not.
                Return Me.dcQuotaAI
            End Get
        End Property
        
        Public ReadOnly Property RiepCopPerdAIColumn() As DataColumn
            Get
                ' With no level, the name goes straight from RiepCopPerd to the code.
                ' RiepCopPerdAI and RiepCopPerdIAI differ only by the I, so a generator that uses
                ' an empty level for the first one builds both correctly.
                Return Me.dcRiepCopPerdAI
            End Get
        End Property
        
        Public ReadOnly Property RiepCopPerdIAIColumn() As DataColumn
            Get
                Return Me.dcRiepCopPerdIAI
            End Get
        End Property
        
        Public ReadOnly Property RiepCopPerdIIAIColumn() As DataColumn
            Get
                Return Me.dcRiepCopPerdIIAI
            End Get
        End Property
        
        Public ReadOnly Property RiepCopPerdIIIAIColumn() As DataColumn
            Get
                Return Me.dcRiepCopPerdIIIAI
            End Get
        End Property
        
        Public ReadOnly Property RiepAltreAIColumn() As DataColumn
            Get
                ' RiepAltre and RiepCopPerd both start with Riep. A prefix test on Riep returns
                ' both families, eight accessors per code.
                Return Me.dcRiepAltreAI
            End Get
        End Property
        
        ''' <summary>
        ''' In RiepAltreIAI the first capital A belongs to Altre, so splitting at the first A fails.
        ''' Splitting at the last A, or removing the leading word first, gives code AI and level I.
        ''' </summary>
        Public ReadOnly Property RiepAltreIAIColumn() As DataColumn
            Get
                Return Me.dcRiepAltreIAI
            End Get
        End Property
        
        Public ReadOnly Property RiepAltreIIAIColumn() As DataColumn
            Get
                Return Me.dcRiepAltreIIAI
            End Get
        End Property
        
        ''' <summary>
        ''' Each family loops over the levels "", I, II and III, making four names per family. The
        ''' two families give 4 + 4 = 8 names, and with Origine, Possib and Quota that is the eleven
        ''' per code.
        ''' </summary>
        Public ReadOnly Property RiepAltreIIIAIColumn() As DataColumn
            Get
                Return Me.dcRiepAltreIIIAI
            End Get
        End Property
        
        Public ReadOnly Property OrigineAIIColumn() As DataColumn
            Get
                Return Me.dcOrigineAII
            End Get
        End Property
        
        Public ReadOnly Property PossibAIIColumn() As DataColumn
            Get
                Return Me.dcPossibAII
            End Get
        End Property
        
        Public ReadOnly Property QuotaAIIColumn() As DataColumn
            Get
                Return Me.dcQuotaAII
            End Get
        End Property
        
        Public ReadOnly Property RiepCopPerdAIIColumn() As DataColumn
            Get
                Return Me.dcRiepCopPerdAII
            End Get
        End Property
        
        Public ReadOnly Property RiepCopPerdIAIIColumn() As DataColumn
            Get
                Return Me.dcRiepCopPerdIAII
            End Get
        End Property
        
        Public ReadOnly Property RiepCopPerdIIAIIColumn() As DataColumn
            Get
                Return Me.dcRiepCopPerdIIAII
            End Get
        End Property
        
        Public ReadOnly Property RiepCopPerdIIIAIIColumn() As DataColumn
            Get
                Return Me.dcRiepCopPerdIIIAII
            End Get
        End Property
        
        Public ReadOnly Property RiepAltreAIIColumn() As DataColumn
            Get
                Return Me.dcRiepAltreAII
            End Get
        End Property
        
        Public ReadOnly Property RiepAltreIAIIColumn() As DataColumn
            Get
                Return Me.dcRiepAltreIAII
            End Get
        End Property
        
        Public ReadOnly Property RiepAltreIIAIIColumn() As DataColumn
            Get
                Return Me.dcRiepAltreIIAII
            End Get
        End Property
        
        Public ReadOnly Property RiepAltreIIIAIIColumn() As DataColumn
            Get
                Return Me.dcRiepAltreIIIAII
            End Get
        End Property
        
        Public ReadOnly Property OrigineAIIIColumn() As DataColumn
            Get
                Return Me.dcOrigineAIII
            End Get
        End Property
        
        Public ReadOnly Property PossibAIIIColumn() As DataColumn
            Get
                Return Me.dcPossibAIII
            End Get
        End Property
        
        Public ReadOnly Property QuotaAIIIColumn() As DataColumn
            Get
                Return Me.dcQuotaAIII
            End Get
        End Property
        
        Public ReadOnly Property RiepCopPerdAIIIColumn() As DataColumn
            Get
                Return Me.dcRiepCopPerdAIII
            End Get
        End Property
        
        Public ReadOnly Property RiepCopPerdIAIIIColumn() As DataColumn
            Get
                Return Me.dcRiepCopPerdIAIII
            End Get
        End Property
        
        Public ReadOnly Property RiepCopPerdIIAIIIColumn() As DataColumn
            Get
                Return Me.dcRiepCopPerdIIAIII
            End Get
        End Property
        
        Public ReadOnly Property RiepCopPerdIIIAIIIColumn() As DataColumn
            Get
                Return Me.dcRiepCopPerdIIIAIII
            End Get
        End Property
        
        Public ReadOnly Property RiepAltreAIIIColumn() As DataColumn
            Get
                Return Me.dcRiepAltreAIII
            End Get
        End Property
        
        Public ReadOnly Property RiepAltreIAIIIColumn() As DataColumn
            Get
                Return Me.dcRiepAltreIAIII
            End Get
        End Property
        
        Public ReadOnly Property RiepAltreIIAIIIColumn() As DataColumn
            Get
                Return Me.dcRiepAltreIIAIII
            End Get
        End Property
        
        Public ReadOnly Property RiepAltreIIIAIIIColumn() As DataColumn
            Get
                Return Me.dcRiepAltreIIIAIII
            End Get
        End Property
        
        Public ReadOnly Property OrigineAIVColumn() As DataColumn
            Get
                Return Me.dcOrigineAIV
            End Get
        End Property
        
        Public ReadOnly Property PossibAIVColumn() As DataColumn
            Get
                Return Me.dcPossibAIV
            End Get
        End Property
        
        Public ReadOnly Property QuotaAIVColumn() As DataColumn
            Get
                Return Me.dcQuotaAIV
            End Get
        End Property
        
        Public ReadOnly Property RiepCopPerdAIVColumn() As DataColumn
            Get
                Return Me.dcRiepCopPerdAIV
            End Get
        End Property
        
        Public ReadOnly Property RiepCopPerdIAIVColumn() As DataColumn
            Get
                Return Me.dcRiepCopPerdIAIV
            End Get
        End Property
        
        Public ReadOnly Property RiepCopPerdIIAIVColumn() As DataColumn
            Get
                Return Me.dcRiepCopPerdIIAIV
            End Get
        End Property
        
        Public ReadOnly Property RiepCopPerdIIIAIVColumn() As DataColumn
            Get
                Return Me.dcRiepCopPerdIIIAIV
            End Get
        End Property
        
        Public ReadOnly Property RiepAltreAIVColumn() As DataColumn
            Get
                Return Me.dcRiepAltreAIV
            End Get
        End Property
        
        Public ReadOnly Property RiepAltreIAIVColumn() As DataColumn
            Get
                Return Me.dcRiepAltreIAIV
            End Get
        End Property
        
        Public ReadOnly Property RiepAltreIIAIVColumn() As DataColumn
            Get
                Return Me.dcRiepAltreIIAIV
            End Get
        End Property
        
        Public ReadOnly Property RiepAltreIIIAIVColumn() As DataColumn
            Get
                Return Me.dcRiepAltreIIIAIV
            End Get
        End Property
        
        Public ReadOnly Property OrigineAVColumn() As DataColumn
            Get
                ' An ending test on AV returns the AV names here and the three DettAV accessors.
                ' It returns none of the AIV names, because those end in IV.
                Return Me.dcOrigineAV
            End Get
        End Property
        
        Public ReadOnly Property PossibAVColumn() As DataColumn
            Get
                Return Me.dcPossibAV
            End Get
        End Property
        
        Public ReadOnly Property QuotaAVColumn() As DataColumn
            Get
                Return Me.dcQuotaAV
            End Get
        End Property
        
        Public ReadOnly Property RiepCopPerdAVColumn() As DataColumn
            Get
                Return Me.dcRiepCopPerdAV
            End Get
        End Property
        
        Public ReadOnly Property RiepCopPerdIAVColumn() As DataColumn
            Get
                Return Me.dcRiepCopPerdIAV
            End Get
        End Property
        
        Public ReadOnly Property RiepCopPerdIIAVColumn() As DataColumn
            Get
                Return Me.dcRiepCopPerdIIAV
            End Get
        End Property
        
        Public ReadOnly Property RiepCopPerdIIIAVColumn() As DataColumn
            Get
                Return Me.dcRiepCopPerdIIIAV
            End Get
        End Property
        
        Public ReadOnly Property RiepAltreAVColumn() As DataColumn
            Get
                Return Me.dcRiepAltreAV
            End Get
        End Property
        
        Public ReadOnly Property RiepAltreIAVColumn() As DataColumn
            Get
                Return Me.dcRiepAltreIAV
            End Get
        End Property
        
        Public ReadOnly Property RiepAltreIIAVColumn() As DataColumn
            Get
                Return Me.dcRiepAltreIIAV
            End Get
        End Property
        
        Public ReadOnly Property RiepAltreIIIAVColumn() As DataColumn
            Get
                Return Me.dcRiepAltreIIIAV
            End Get
        End Property
        
        ''' <summary>
        ''' AVI1 uses the same eleven-name pattern, so the last-capital-A rule applies here too. For
        ''' example, RiepCopPerdIIAVI1 is II followed by AVI1, and bridator reserve code ends in the
        ''' digit 1, not in an I.
        ''' </summary>
        Public ReadOnly Property OrigineAVI1Column() As DataColumn
            Get
                Return Me.dcOrigineAVI1
            End Get
        End Property
        
        Public ReadOnly Property PossibAVI1Column() As DataColumn
            Get
                ' Among the eleven-name accessors, an ending test on AVI1 returns this group only.
                ' Such a test does not run into the AVI1 and AVI10 overlap that prefix tests meet.
                Return Me.dcPossibAVI1
            End Get
        End Property
        
        Public ReadOnly Property QuotaAVI1Column() As DataColumn
            Get
                Return Me.dcQuotaAVI1
            End Get
        End Property
        
        Public ReadOnly Property RiepCopPerdAVI1Column() As DataColumn
            Get
                Return Me.dcRiepCopPerdAVI1
            End Get
        End Property
        
        Public ReadOnly Property RiepCopPerdIAVI1Column() As DataColumn
            Get
                Return Me.dcRiepCopPerdIAVI1
            End Get
        End Property
        
        Public ReadOnly Property RiepCopPerdIIAVI1Column() As DataColumn
            Get
                ' The last capital A gives AVI1 here and leaves II as the level. The final 1 keeps
                ' VI1 from being read as part of a level.
                Return Me.dcRiepCopPerdIIAVI1
            End Get
        End Property
    End Class
    
End Class
