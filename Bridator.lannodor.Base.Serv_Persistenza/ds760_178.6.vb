Imports System
Imports System.Data
Imports System.Collections
Partial Public Class ds760_178
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class _760_178DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Every property in this table is a read-only getter that hands back bridator DataColumn field
        ''' as it stands. There is no setter, so callers cannot swap a column through this API.
        ''' There is also no check: if the field holds Nothing, the property returns Nothing.
        ''' DataColumn is a reference type, so each call returns the same column object until the
        ''' field changes.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                ' Reading a row value through this column, as row(table.FLAGColumn), passes the
                ' column object itself to the DataRow indexer, so no name lookup takes place. A
                ' read by name such as row("FLAG") instead depends on the column's ColumnName and
                ' fails if that name differs.
                Return Me.dcFLAG
            End Get
        End Property
        
        ''' <summary>
        ''' ChiavePadre, ChiaveCustom and ChiaveMov are exposed the same way as the data columns.
        ''' Nothing in these getters marks any of them as a key or enforces uniqueness.
        ''' </summary>
        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                ' The DataRow indexer accepts a DataColumn only if the column belongs to the row's
                ' own table. If a column taken from this table is used on a row of a different
                ' table, the indexer throws ArgumentException instead of returning a value.
                Return Me.dcChiavePadre
            End Get
        End Property
        
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                ' The getter only reads a field. A caller can therefore hold on to the returned
                ' column for as long as it likes, and the reference stays current until
                ' dcChiaveCustom itself is reassigned.
                Return Me.dcChiaveCustom
            End Get
        End Property
        
        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                ' The three Chiave getters differ only by the suffixes Padre, Custom and Mov. Code
                ' that picks one of them by suffix text must use these exact spellings, including
                ' the capital letters.
                Return Me.dcChiaveMov
            End Get
        End Property
        
        ''' <summary>
        ''' S1_Quadro is the only underscore-style column for row 1. It is exposed alongside the key
        ''' and flag columns ahead of the numbered data rows.
        ''' </summary>
        Public ReadOnly Property S1_QuadroColumn() As DataColumn
            Get
                ' An underscore separates the row number from the suffix here. Code that joins "S"
                ' & 1 & "Quadro" with no separator produces S1Quadro, and no property of that name
                ' exists.
                Return Me.dcS1_Quadro
            End Get
        End Property
        
        ''' <summary>
        ''' S2PerdNoLim is the only column for row 2. The numbered rows jump from S2 to S10, with no
        ''' S3 to S9 properties exposed here.
        ''' </summary>
        Public ReadOnly Property S2PerdNoLimColumn() As DataColumn
            Get
                ' The row number and suffix are joined without an underscore, the opposite of
                ' S1_Quadro just above. Two neighbouring rows therefore already need different
                ' rules for building their names.
                Return Me.dcS2PerdNoLim
            End Get
        End Property
        
        ''' <summary>
        ''' S10 and S11 each pair a PresPer column with a second column, Lim for S10 and Piena for
        ''' S11.
        ''' </summary>
        Public ReadOnly Property S10PresPerColumn() As DataColumn
            Get
                ' If dcS10PresPer holds Nothing, passing the result to the DataRow indexer throws
                ' ArgumentNullException; it does not return DBNull. A caller that cannot be sure
                ' the field is set should test the column for Nothing before indexing.
                Return Me.dcS10PresPer
            End Get
        End Property
        
        Public ReadOnly Property S10LimColumn() As DataColumn
            Get
                ' S10 pairs PresPer with Lim, while S11 pairs PresPer with Piena. A loop that
                ' assumes the same second suffix on both rows finds a property on only one of
                ' them.
                Return Me.dcS10Lim
            End Get
        End Property
        
        Public ReadOnly Property S11PresPerColumn() As DataColumn
            Get
                ' Apart from the row number, this name is identical to S10PresPerColumn. Swapping
                ' 10 for 11 is the only change needed to move from the S10 PresPer column to this
                ' one.
                Return Me.dcS11PresPer
            End Get
        End Property
        
        Public ReadOnly Property S11PienaColumn() As DataColumn
            Get
                ' Piena exists only on S11. No other row in this table exposes a column with that
                ' suffix.
                Return Me.dcS11Piena
            End Get
        End Property
        
        ''' <summary>
        ''' S12 exposes six columns: BarA, BarB, BarC, Doc, CompPos and CompNeg. This is more than
        ''' any other row from S10 to S16.
        ''' </summary>
        Public ReadOnly Property S12BarAColumn() As DataColumn
            Get
                ' BarA, BarB and BarC differ only in their last letter. A caller that selects them
                ' by a zero-based index maps 0 to A, 1 to B and 2 to C; for example, index 2 gives
                ' S12BarCColumn.
                Return Me.dcS12BarA
            End Get
        End Property
        
        Public ReadOnly Property S12BarBColumn() As DataColumn
            Get
                ' Like S12BarAColumn, this getter returns the field as it stands. It computes
                ' nothing from the other Bar columns.
                Return Me.dcS12BarB
            End Get
        End Property
        
        Public ReadOnly Property S12BarCColumn() As DataColumn
            Get
                ' This is the last of the three Bar columns. No BarD exists in this table.
                Return Me.dcS12BarC
            End Get
        End Property
        
        Public ReadOnly Property S12DocColumn() As DataColumn
            Get
                ' S12Doc sits between the Bar columns and the Comp pair, and it has no partner
                ' column with a related suffix.
                Return Me.dcS12Doc
            End Get
        End Property
        
        Public ReadOnly Property S12CompPosColumn() As DataColumn
            Get
                ' CompPos and CompNeg pair by suffix only. Neither getter links the two values, so
                ' any rule between them has to be applied by the code that writes the row.
                Return Me.dcS12CompPos
            End Get
        End Property
        
        Public ReadOnly Property S12CompNegColumn() As DataColumn
            Get
                ' S12CompNegColumn is the sixth and last S12 column, and it closes the row.
                Return Me.dcS12CompNeg
            End Get
        End Property
        
        Public ReadOnly Property S13_CodFisColumn() As DataColumn
            Get
                ' S13 exposes two columns, and both join the row number to the suffix with an
                ' underscore. The CodFis suffix recurs with an underscore on S60, S67, S70, S73
                ' and S80, and without one on S84.
                Return Me.dcS13_CodFis
            End Get
        End Property
        
        Public ReadOnly Property S13_RitenuteColumn() As DataColumn
            Get
                ' Ritenute appears only on S13. No other row exposes a column with that suffix.
                Return Me.dcS13_Ritenute
            End Get
        End Property
        
        ''' <summary>
        ''' S14 and S15 each have four columns that alternate Num and Imp by position: c1Num, c2Imp,
        ''' c3Num, c4Imp. The c-number and the suffix always pair the same way in both rows.
        ''' </summary>
        Public ReadOnly Property S14_c1NumColumn() As DataColumn
            Get
                ' Within S14, the c-number and the suffix are joined with no separator after the
                ' number. A name built as "S14_c" & n & suffix gives S14_c1Num for n = 1 and
                ' S14_c4Imp for n = 4.
                Return Me.dcS14_c1Num
            End Get
        End Property
        
        Public ReadOnly Property S14_c2ImpColumn() As DataColumn
            Get
                ' The c2 position carries Imp. Building "S14_c2Num" matches no property.
                Return Me.dcS14_c2Imp
            End Get
        End Property
        
        Public ReadOnly Property S14_c3NumColumn() As DataColumn
            Get
                ' The c3 position returns to Num, so the odd positions 1 and 3 carry Num and the
                ' even positions 2 and 4 carry Imp.
                Return Me.dcS14_c3Num
            End Get
        End Property
        
        Public ReadOnly Property S14_c4ImpColumn() As DataColumn
            Get
                ' S14_c4ImpColumn is the last S14 column. No c5 or higher position exists on this
                ' row.
                Return Me.dcS14_c4Imp
            End Get
        End Property
        
        Public ReadOnly Property S15_c1NumColumn() As DataColumn
            Get
                ' S15 repeats S14's four names exactly. Replacing 14 with 15 in any S14 property
                ' name gives a valid property here; for example, S14_c3Num becomes S15_c3Num.
                Return Me.dcS15_c1Num
            End Get
        End Property
        
        Public ReadOnly Property S15_c2ImpColumn() As DataColumn
            Get
                ' Following the same odd and even rule as S14, position 2 carries Imp.
                Return Me.dcS15_c2Imp
            End Get
        End Property
        
        Public ReadOnly Property S15_c3NumColumn() As DataColumn
            Get
                ' The third S15 column, with Num at an odd position.
                Return Me.dcS15_c3Num
            End Get
        End Property
        
        Public ReadOnly Property S15_c4ImpColumn() As DataColumn
            Get
                ' This closes the S15 group of four.
                Return Me.dcS15_c4Imp
            End Get
        End Property
        
        ''' <summary>
        ''' S16 exposes Reddcompl, ImpRid and AccRid. Reddcompl keeps bridator lower-case c as written,
        ''' so code that builds the name as text must match that spelling exactly.
        ''' </summary>
        Public ReadOnly Property S16ReddcomplColumn() As DataColumn
            Get
                ' The underscore rows just above put a separator after the row number, but here
                ' the number is fused straight to the suffix, as S16Reddcompl.
                Return Me.dcS16Reddcompl
            End Get
        End Property
        
        Public ReadOnly Property S16ImpRidColumn() As DataColumn
            Get
                ' S16ImpRid and S16AccRid share the Rid ending. A search by that ending finds both
                ' of them and not S16Reddcompl.
                Return Me.dcS16ImpRid
            End Get
        End Property
        
        Public ReadOnly Property S16AccRidColumn() As DataColumn
            Get
                ' S16AccRidColumn is the third and last S16 column.
                Return Me.dcS16AccRid
            End Get
        End Property
        
        ''' <summary>
        ''' S17 and S18 each pair a c1 column with a bare column of the same row number. S19 and S20
        ''' expose only the bare column.
        ''' </summary>
        Public ReadOnly Property S17c1Column() As DataColumn
            Get
                ' S17c1Column and S17Column are separate columns. A name built from the row number
                ' alone, "S17" & "Column", returns the bare column and not c1.
                Return Me.dcS17c1
            End Get
        End Property
        
        Public ReadOnly Property S17Column() As DataColumn
            Get
                ' The bare S17 column takes no suffix, so its property name is just the row prefix
                ' followed by Column.
                Return Me.dcS17
            End Get
        End Property
        
        Public ReadOnly Property S18c1Column() As DataColumn
            Get
                ' S18 has the same two-column shape as S17, a c1 column plus a bare one.
                Return Me.dcS18c1
            End Get
        End Property
        
        Public ReadOnly Property S18Column() As DataColumn
            Get
                ' The bare S18 column, paired with S18c1Column just above.
                Return Me.dcS18
            End Get
        End Property
        
        Public ReadOnly Property S19Column() As DataColumn
            Get
                ' S19 exposes only the bare column. Asking for "S19c1Column" by name finds
                ' nothing.
                Return Me.dcS19
            End Get
        End Property
        
        Public ReadOnly Property S20Column() As DataColumn
            Get
                ' S20 has the same single bare column as S19.
                Return Me.dcS20
            End Get
        End Property
        
        ''' <summary>
        ''' S21, S22 and S23 each expose six positional columns, c1 to c6, with the same suffixes in
        ''' the same order.
        ''' </summary>
        Public ReadOnly Property S21c1Column() As DataColumn
            Get
                ' S21 joins the c-number to the row number without an underscore, unlike
                ' S14_c1Num. A name built as "S" & row & "c" & n matches for rows 21 to 23 and n
                ' from 1 to 6; for example, row 22 with n 5 gives S22c5Column.
                Return Me.dcS21c1
            End Get
        End Property
        
        Public ReadOnly Property S21c2Column() As DataColumn
            Get
                ' The second positional column of S21.
                Return Me.dcS21c2
            End Get
        End Property
        
        Public ReadOnly Property S21c3Column() As DataColumn
            Get
                ' The third positional column of S21.
                Return Me.dcS21c3
            End Get
        End Property
        
        Public ReadOnly Property S21c4Column() As DataColumn
            Get
                ' The fourth positional column of S21.
                Return Me.dcS21c4
            End Get
        End Property
        
        Public ReadOnly Property S21c5Column() As DataColumn
            Get
                ' The fifth positional column of S21. Outside S21 to S23, c5 appears only on S55.
                Return Me.dcS21c5
            End Get
        End Property
        
        Public ReadOnly Property S21c6Column() As DataColumn
            Get
                ' The highest c-number in this table is 6, and it is reached only on S21, S22 and
                ' S23.
                Return Me.dcS21c6
            End Get
        End Property
        
        ''' <summary>
        ''' S22 starts the second of the three matching six-column blocks. Each S21 name maps to one
        ''' here by replacing 21 with 22.
        ''' </summary>
        Public ReadOnly Property S22c1Column() As DataColumn
            Get
                Return Me.dcS22c1
            End Get
        End Property
        
        Public ReadOnly Property S22c2Column() As DataColumn
            Get
                Return Me.dcS22c2
            End Get
        End Property
        
        Public ReadOnly Property S22c3Column() As DataColumn
            Get
                Return Me.dcS22c3
            End Get
        End Property
        
        Public ReadOnly Property S22c4Column() As DataColumn
            Get
                Return Me.dcS22c4
            End Get
        End Property
        
        Public ReadOnly Property S22c5Column() As DataColumn
            Get
                Return Me.dcS22c5
            End Get
        End Property
        
        Public ReadOnly Property S22c6Column() As DataColumn
            Get
                ' This closes the S22 block at position c6.
                Return Me.dcS22c6
            End Get
        End Property
        
        Public ReadOnly Property S23c1Column() As DataColumn
            Get
                ' S23 starts the third six-column block and follows S22 in the same order.
                Return Me.dcS23c1
            End Get
        End Property
        
        Public ReadOnly Property S23c2Column() As DataColumn
            Get
                Return Me.dcS23c2
            End Get
        End Property
        
        Public ReadOnly Property S23c3Column() As DataColumn
            Get
                Return Me.dcS23c3
            End Get
        End Property
        
        Public ReadOnly Property S23c4Column() As DataColumn
            Get
                Return Me.dcS23c4
            End Get
        End Property
        
        Public ReadOnly Property S23c5Column() As DataColumn
            Get
                Return Me.dcS23c5
            End Get
        End Property
        
        Public ReadOnly Property S23c6Column() As DataColumn
            Get
                ' S23c6Column is the last positional column of the S21 to S23 group.
                Return Me.dcS23c6
            End Get
        End Property
        
        Public ReadOnly Property S24Column() As DataColumn
            Get
                ' S24 opens a run of rows that each expose a single bare column. The run goes
                ' through S38, making it the longest unbroken run of bare single-column rows in
                ' this table.
                Return Me.dcS24
            End Get
        End Property
        
        Public ReadOnly Property S25Column() As DataColumn
            Get
                ' S25 is a bare single-column row, like S24.
                Return Me.dcS25
            End Get
        End Property
        
        Public ReadOnly Property S26Column() As DataColumn
            Get
                ' S26 is a bare single-column row.
                Return Me.dcS26
            End Get
        End Property
        
        Public ReadOnly Property S27Column() As DataColumn
            Get
                ' S27 is a bare single-column row.
                Return Me.dcS27
            End Get
        End Property
        
        Public ReadOnly Property S28Column() As DataColumn
            Get
                ' S28 is a bare single-column row.
                Return Me.dcS28
            End Get
        End Property
        
        Public ReadOnly Property S29Column() As DataColumn
            Get
                ' S29 is a bare single-column row.
                Return Me.dcS29
            End Get
        End Property
        
        Public ReadOnly Property S30Column() As DataColumn
            Get
                ' S30 is a bare single-column row.
                Return Me.dcS30
            End Get
        End Property
        
        Public ReadOnly Property S31Column() As DataColumn
            Get
                ' S31 is a bare single-column row.
                Return Me.dcS31
            End Get
        End Property
        
        Public ReadOnly Property S32Column() As DataColumn
            Get
                ' S32 is a bare single-column row.
                Return Me.dcS32
            End Get
        End Property
        
        Public ReadOnly Property S33Column() As DataColumn
            Get
                ' S33 is a bare single-column row.
                Return Me.dcS33
            End Get
        End Property
        
        Public ReadOnly Property S34Column() As DataColumn
            Get
                ' S34 is a bare single-column row.
                Return Me.dcS34
            End Get
        End Property
        
        Public ReadOnly Property S35Column() As DataColumn
            Get
                ' S35 is a bare single-column row.
                Return Me.dcS35
            End Get
        End Property
        
        Public ReadOnly Property S36Column() As DataColumn
            Get
                ' S36 is a bare single-column row.
                Return Me.dcS36
            End Get
        End Property
        
        Public ReadOnly Property S37Column() As DataColumn
            Get
                ' S37 is a bare single-column row.
                Return Me.dcS37
            End Get
        End Property
        
        Public ReadOnly Property S38Column() As DataColumn
            Get
                ' S38 is the last bare row before the gap at 39. Code that steps from 24 upward by
                ' one finds no property at 39.
                Return Me.dcS38
            End Get
        End Property
        
        ''' <summary>
        ''' S40 follows S38 directly; this table exposes no S39Column property.
        ''' </summary>
        Public ReadOnly Property S40Column() As DataColumn
            Get
                Return Me.dcS40
            End Get
        End Property
        
        Public ReadOnly Property S41Column() As DataColumn
            Get
                ' S40 to S47 continue the bare single-column pattern. Together with S24 to S38,
                ' that gives 23 bare rows across a span of 24 numbers, with 39 the only number
                ' missing.
                Return Me.dcS41
            End Get
        End Property
        
        Public ReadOnly Property S42Column() As DataColumn
            Get
                ' S42 is a bare single-column row.
                Return Me.dcS42
            End Get
        End Property
        
        Public ReadOnly Property S43Column() As DataColumn
            Get
                ' S43 is a bare single-column row.
                Return Me.dcS43
            End Get
        End Property
        
        Public ReadOnly Property S44Column() As DataColumn
            Get
                ' S44 is a bare single-column row.
                Return Me.dcS44
            End Get
        End Property
        
        Public ReadOnly Property S45Column() As DataColumn
            Get
                ' S45 is a bare single-column row.
                Return Me.dcS45
            End Get
        End Property
        
        Public ReadOnly Property S46Column() As DataColumn
            Get
                ' S46 is a bare single-column row.
                Return Me.dcS46
            End Get
        End Property
        
        Public ReadOnly Property S47Column() As DataColumn
            Get
                ' S47 is the last bare single-column row before the named S48 group starts.
                Return Me.dcS47
            End Get
        End Property
        
        ''' <summary>
        ''' The S48 row mixes named columns with Filler01 and Filler02. The fillers sit between
        ''' CausaDisap and ImpRedd and between ImpRedd and Irap, and they are exposed exactly like
        ''' the data columns around them.
        ''' </summary>
        Public ReadOnly Property S48_ImpegnoColumn() As DataColumn
            Get
                ' S48 has nine columns counting the fillers: seven with the S48_ prefix, plus
                ' Filler01 and Filler02. Because the fillers carry no row number, code that
                ' gathers S48 columns by name prefix finds seven of them, not nine.
                Return Me.dcS48_Impegno
            End Get
        End Property
        
        Public ReadOnly Property S48_CausaEsclColumn() As DataColumn
            Get
                ' CausaEscl and CausaDisap, the next column, share the Causa stem. A prefix match
                ' on "S48_Causa" returns both.
                Return Me.dcS48_CausaEscl
            End Get
        End Property
        
        Public ReadOnly Property S48_CausaDisapColumn() As DataColumn
            Get
                ' S48_CausaDisapColumn comes directly before Filler01 in the listing.
                Return Me.dcS48_CausaDisap
            End Get
        End Property
        
        Public ReadOnly Property Filler01Column() As DataColumn
            Get
                ' Only six columns in this table have no S prefix: Filler01, Filler02, FLAG and
                ' the three Chiave columns.
                Return Me.dcFiller01
            End Get
        End Property
        
        Public ReadOnly Property S48_ImpReddColumn() As DataColumn
            Get
                ' ImpRedd sits between the two fillers, so in listing order it is the only named
                ' S48 column with a filler on each side.
                Return Me.dcS48_ImpRedd
            End Get
        End Property
        
        Public ReadOnly Property Filler02Column() As DataColumn
            Get
                ' Filler02 differs from Filler01 only in its last digit. A name built as "Filler0"
                ' & n matches for n = 1 and n = 2 only.
                Return Me.dcFiller02
            End Get
        End Property
        
        Public ReadOnly Property S48_IrapColumn() As DataColumn
            Get
                ' S48_Irap comes directly after Filler02 in the listing.
                Return Me.dcS48_Irap
            End Get
        End Property
        
        Public ReadOnly Property S48_IVAColumn() As DataColumn
            Get
                ' The IVA suffix is written all in capitals. Reflection lookups such as
                ' Type.GetProperty are case-sensitive by default, so "S48_IvaColumn" would not
                ' match.
                Return Me.dcS48_IVA
            End Get
        End Property
        
        Public ReadOnly Property S48_CasiParColumn() As DataColumn
            Get
                ' S48_CasiParColumn is the last of the nine S48 columns.
                Return Me.dcS48_CasiPar
            End Get
        End Property
        
        ''' <summary>
        ''' S49 to S54 expose only their c1 and c4 columns, with no c2 or c3 on these rows. A loop
        ''' over c1 to c4 for these rows finds just two properties per row.
        ''' </summary>
        Public ReadOnly Property S49c1Column() As DataColumn
            Get
                ' On S49, c1 is joined to the row number without an underscore, in the same style
                ' as S21.
                Return Me.dcS49c1
            End Get
        End Property
        
        Public ReadOnly Property S49c4Column() As DataColumn
            Get
                ' c4 follows c1 directly, with no c2 or c3 between them.
                Return Me.dcS49c4
            End Get
        End Property
        
        Public ReadOnly Property S50c1Column() As DataColumn
            Get
                ' S50 has the same two-column shape as S49. Replacing 49 with 50 in either S49
                ' name gives a valid property here.
                Return Me.dcS50c1
            End Get
        End Property
        
        Public ReadOnly Property S50c4Column() As DataColumn
            Get
                ' The c4 column of S50.
                Return Me.dcS50c4
            End Get
        End Property
        
        Public ReadOnly Property S51c1Column() As DataColumn
            Get
                ' S51 has the c1 and c4 pair, like S49 and S50.
                Return Me.dcS51c1
            End Get
        End Property
        
        Public ReadOnly Property S51c4Column() As DataColumn
            Get
                ' The c4 column of S51.
                Return Me.dcS51c4
            End Get
        End Property
        
        Public ReadOnly Property S52c1Column() As DataColumn
            Get
                ' S52 has the c1 and c4 pair.
                Return Me.dcS52c1
            End Get
        End Property
        
        Public ReadOnly Property S52c4Column() As DataColumn
            Get
                ' The c4 column of S52.
                Return Me.dcS52c4
            End Get
        End Property
        
        Public ReadOnly Property S53c1Column() As DataColumn
            Get
                ' S53 has the c1 and c4 pair.
                Return Me.dcS53c1
            End Get
        End Property
        
        Public ReadOnly Property S53c4Column() As DataColumn
            Get
                ' The c4 column of S53.
                Return Me.dcS53c4
            End Get
        End Property
        
        Public ReadOnly Property S54c1Column() As DataColumn
            Get
                ' S54 is the last row with the c1 and c4 pair.
                Return Me.dcS54c1
            End Get
        End Property
        
        Public ReadOnly Property S54c4Column() As DataColumn
            Get
                ' This closes the S49 to S54 block, which exposes twelve columns in all.
                Return Me.dcS54c4
            End Get
        End Property
        
        ''' <summary>
        ''' S55 has the opposite shape from S49 to S54. It exposes c2, c3 and c5, with no c1 or c4.
        ''' </summary>
        Public ReadOnly Property S55c2Column() As DataColumn
            Get
                ' A name built as "S55c" & n matches only for n equal to 2, 3 or 5. For n = 1 or n
                ' = 4 no property exists.
                Return Me.dcS55c2
            End Get
        End Property
        
        Public ReadOnly Property S55c3Column() As DataColumn
            Get
                ' The c3 column of S55, sitting between c2 and c5.
                Return Me.dcS55c3
            End Get
        End Property
        
        Public ReadOnly Property S55c5Column() As DataColumn
            Get
                ' c5 skips c4, so stepping n upward by one from 2 finds nothing at 4.
                Return Me.dcS55c5
            End Get
        End Property
        
        Public ReadOnly Property S56AgevColumn() As DataColumn
            Get
                ' S56 has three columns, Agev, VarAum and a bare S56. The bare column comes last
                ' in the listing.
                Return Me.dcS56Agev
            End Get
        End Property
        
        Public ReadOnly Property S56VarAumColumn() As DataColumn
            Get
                ' VarAum appears only on S56.
                Return Me.dcS56VarAum
            End Get
        End Property
        
        Public ReadOnly Property S56Column() As DataColumn
            Get
                ' The bare S56 column takes no suffix, so its name is the row prefix followed by
                ' Column, as with S17 and S18.
                Return Me.dcS56
            End Get
        End Property
        
        Public ReadOnly Property S57Column() As DataColumn
            Get
                ' S57 exposes only its bare column.
                Return Me.dcS57
            End Get
        End Property
        
        ''' <summary>
        ''' S58 and S59 expose matching sets of ten columns with identical suffixes, running from
        ''' Trasp to R2_SalFin in the same order. The two sets stay parallel only as long as every
        ''' addition, removal or rename on one is repeated on the other.
        ''' </summary>
        Public ReadOnly Property S58_TraspColumn() As DataColumn
            Get
                ' Of the ten S58 columns, the first four carry only the S58_ prefix. The remaining
                ' six add an R1_ or R2_ level after that prefix.
                Return Me.dcS58_Trasp
            End Get
        End Property
        
        Public ReadOnly Property S58_CodFisContColumn() As DataColumn
            Get
                ' CodFisCont is a different suffix from the CodFis used on S13 or S60. A search
                ' for the exact suffix CodFis does not find this column.
                Return Me.dcS58_CodFisCont
            End Get
        End Property
        
        Public ReadOnly Property S58_Denom1Column() As DataColumn
            Get
                ' Denom1 appears here, on S59 and on S80. No Denom2 column exists, so the 1
                ' belongs to the name and is not a position.
                Return Me.dcS58_Denom1
            End Get
        End Property
        
        Public ReadOnly Property S58_SoggNoResColumn() As DataColumn
            Get
                ' S58_SoggNoResColumn is the last of the four S58 columns without an R sub-prefix.
                Return Me.dcS58_SoggNoRes
            End Get
        End Property
        
        ''' <summary>
        ''' Within S58 and S59, R1 has a single column, UtDistr. R2 has five: SalIni, ImpAppl, Com6,
        ''' Com7 and SalFin, in that order.
        ''' </summary>
        Public ReadOnly Property S58_R1_UtDistrColumn() As DataColumn
            Get
                ' The name holds two underscores, so splitting S58_R1_UtDistr on "_" gives three
                ' parts: S58, R1 and UtDistr.
                Return Me.dcS58_R1_UtDistr
            End Get
        End Property
        
        Public ReadOnly Property S58_R2_SalIniColumn() As DataColumn
            Get
                ' SalIni and SalFin open and close the R2 group, with ImpAppl, Com6 and Com7
                ' between them.
                Return Me.dcS58_R2_SalIni
            End Get
        End Property
        
        Public ReadOnly Property S58_R2_ImpApplColumn() As DataColumn
            Get
                ' The ImpAppl column of the S58 R2 group.
                Return Me.dcS58_R2_ImpAppl
            End Get
        End Property
        
        Public ReadOnly Property S58_R2_Com6Column() As DataColumn
            Get
                ' No Com column with any other number exists in this table, so the 6 in Com6 is
                ' part of the name and not a loop index.
                Return Me.dcS58_R2_Com6
            End Get
        End Property
        
        Public ReadOnly Property S58_R2_Com7Column() As DataColumn
            Get
                ' Com7 sits next to Com6 in the listing.
                Return Me.dcS58_R2_Com7
            End Get
        End Property
        
        Public ReadOnly Property S58_R2_SalFinColumn() As DataColumn
            Get
                ' S58_R2_SalFinColumn closes the S58 block.
                Return Me.dcS58_R2_SalFin
            End Get
        End Property
        
        Public ReadOnly Property S59_TraspColumn() As DataColumn
            Get
                ' S59 starts a second ten-column block. Replacing S58 with S59 in any S58 property
                ' name gives a valid property here.
                Return Me.dcS59_Trasp
            End Get
        End Property
        
        Public ReadOnly Property S59_CodFisContColumn() As DataColumn
            Get
                Return Me.dcS59_CodFisCont
            End Get
        End Property
        
        Public ReadOnly Property S59_Denom1Column() As DataColumn
            Get
                Return Me.dcS59_Denom1
            End Get
        End Property
        
        Public ReadOnly Property S59_SoggNoResColumn() As DataColumn
            Get
                Return Me.dcS59_SoggNoRes
            End Get
        End Property
        
        ''' <summary>
        ''' S59 has the same single-column R1 level as S58.
        ''' </summary>
        Public ReadOnly Property S59_R1_UtDistrColumn() As DataColumn
            Get
                Return Me.dcS59_R1_UtDistr
            End Get
        End Property
        
        Public ReadOnly Property S59_R2_SalIniColumn() As DataColumn
            Get
                Return Me.dcS59_R2_SalIni
            End Get
        End Property
        
        Public ReadOnly Property S59_R2_ImpApplColumn() As DataColumn
            Get
                Return Me.dcS59_R2_ImpAppl
            End Get
        End Property
        
        Public ReadOnly Property S59_R2_Com6Column() As DataColumn
            Get
                Return Me.dcS59_R2_Com6
            End Get
        End Property
        
        Public ReadOnly Property S59_R2_Com7Column() As DataColumn
            Get
                Return Me.dcS59_R2_Com7
            End Get
        End Property
        
        ''' <summary>
        ''' S59_R2_SalFinColumn closes the S59 block and the S58 and S59 pair.
        ''' </summary>
        Public ReadOnly Property S59_R2_SalFinColumn() As DataColumn
            Get
                Return Me.dcS59_R2_SalFin
            End Get
        End Property
        
        ''' <summary>
        ''' S60 and S67 group several underscore-suffixed columns under one row number, four for S60
        ''' and six for S67. Each getter still returns a single column, so a whole row's values are
        ''' read one property at a time.
        ''' </summary>
        Public ReadOnly Property S60_CodFisColumn() As DataColumn
            Get
                ' S60_Cod is a prefix of S60_CodFis, so a StartsWith match on "S60_Cod" returns
                ' two columns, not one.
                Return Me.dcS60_CodFis
            End Get
        End Property
        
        Public ReadOnly Property S60_CodColumn() As DataColumn
            Get
                ' The Cod column of S60.
                Return Me.dcS60_Cod
            End Get
        End Property
        
        Public ReadOnly Property S60_DataColumn() As DataColumn
            Get
                ' The property is named S60_DataColumn because the suffix Data is followed by the
                ' usual Column ending. It is one column of this table, like the others, and it
                ' returns a DataColumn.
                Return Me.dcS60_Data
            End Get
        End Property
        
        Public ReadOnly Property S60_ImpColumn() As DataColumn
            Get
                ' Imp also appears on S67, but there it comes first in the row, while on S60 it
                ' comes last.
                Return Me.dcS60_Imp
            End Get
        End Property
        
        Public ReadOnly Property S67_ImpColumn() As DataColumn
            Get
                ' S67 lists Imp first. The S60 and S67 groups therefore do not share a column
                ' order even where their suffixes match.
                Return Me.dcS67_Imp
            End Get
        End Property
        
        Public ReadOnly Property S67_CodFisColumn() As DataColumn
            Get
                ' CodFis is the second S67 column, whereas on S60 it is the first.
                Return Me.dcS67_CodFis
            End Get
        End Property
        
        Public ReadOnly Property S67_NumRataColumn() As DataColumn
            Get
                ' NumRata and Rata, the next column, differ by the Num prefix. A suffix search for
                ' Rata matches both.
                Return Me.dcS67_NumRata
            End Get
        End Property
        
        Public ReadOnly Property S67_RataColumn() As DataColumn
            Get
                ' The Rata column of S67.
                Return Me.dcS67_Rata
            End Get
        End Property
        
        Public ReadOnly Property S67_CreColumn() As DataColumn
            Get
                ' The Cre column of S67.
                Return Me.dcS67_Cre
            End Get
        End Property
        
        Public ReadOnly Property S67_QuotaColumn() As DataColumn
            Get
                ' S67_QuotaColumn is the last of the six S67 columns.
                Return Me.dcS67_Quota
            End Get
        End Property
        
        Public ReadOnly Property S70_CodFisColumn() As DataColumn
            Get
                ' S70_CodFis opens the S70 to S72 block.
                Return Me.dcS70_CodFis
            End Get
        End Property
        
        ''' <summary>
        ''' S70 to S72 and S73 to S75 form two matching blocks. S70 and S73 each have CodFis,
        ''' Perd_01 and Perd_Per. S71 and S74 each have ReddMin plus a bare column. S72 and S75 each
        ''' have PerdPre plus a bare column.
        ''' </summary>
        Public ReadOnly Property S70_Perd_01Column() As DataColumn
            Get
                ' The suffix holds its own underscore, so the full name S70_Perd_01 contains two
                ' underscores.
                Return Me.dcS70_Perd_01
            End Get
        End Property
        
        Public ReadOnly Property S70_Perd_PerColumn() As DataColumn
            Get
                ' Perd_Per shares the Perd_ stem with Perd_01.
                Return Me.dcS70_Perd_Per
            End Get
        End Property
        
        Public ReadOnly Property S71_ReddMinColumn() As DataColumn
            Get
                ' S71_ReddMin uses an underscore after the row number, while S72PerdPre does not.
                ' Names in this block therefore need a separator rule for each row.
                Return Me.dcS71_ReddMin
            End Get
        End Property
        
        Public ReadOnly Property S71Column() As DataColumn
            Get
                ' The bare S71 column, paired with S71_ReddMin.
                Return Me.dcS71
            End Get
        End Property
        
        Public ReadOnly Property S72PerdPreColumn() As DataColumn
            Get
                ' PerdPre is fused to the row number with no underscore.
                Return Me.dcS72PerdPre
            End Get
        End Property
        
        Public ReadOnly Property S72Column() As DataColumn
            Get
                ' The bare S72 column, which closes the first block.
                Return Me.dcS72
            End Get
        End Property
        
        Public ReadOnly Property S73_CodFisColumn() As DataColumn
            Get
                ' The second block maps from the first row by row: 70 to 73, 71 to 74 and 72 to
                ' 75. For example, S71_ReddMin becomes S74_ReddMin.
                Return Me.dcS73_CodFis
            End Get
        End Property
        
        Public ReadOnly Property S73_Perd_01Column() As DataColumn
            Get
                ' The Perd_01 column of S73.
                Return Me.dcS73_Perd_01
            End Get
        End Property
        
        Public ReadOnly Property S73_Perd_PerColumn() As DataColumn
            Get
                ' The Perd_Per column of S73.
                Return Me.dcS73_Perd_Per
            End Get
        End Property
        
        Public ReadOnly Property S74_ReddMinColumn() As DataColumn
            Get
                ' The ReddMin column of S74.
                Return Me.dcS74_ReddMin
            End Get
        End Property
        
        Public ReadOnly Property S74Column() As DataColumn
            Get
                ' The bare S74 column.
                Return Me.dcS74
            End Get
        End Property
        
        Public ReadOnly Property S75PerdPreColumn() As DataColumn
            Get
                ' The PerdPre column of S75.
                Return Me.dcS75PerdPre
            End Get
        End Property
        
        Public ReadOnly Property S75Column() As DataColumn
            Get
                ' S75Column closes the S73 to S75 block.
                Return Me.dcS75
            End Get
        End Property
        
        ''' <summary>
        ''' S76 exposes two columns, Col1Tot and Col2Tot. This is the only place here where the
        ''' column position is spelled Col rather than c or C.
        ''' </summary>
        Public ReadOnly Property S76Col1TotColumn() As DataColumn
            Get
                ' Col1Tot and Col2Tot, the next column, differ only in their digit. A name built
                ' as "S76Col" & n & "Tot" matches for n = 1 and n = 2.
                Return Me.dcS76Col1Tot
            End Get
        End Property
        
        Public ReadOnly Property S76Col2TotColumn() As DataColumn
            Get
                ' S76Col2TotColumn is the second and last S76 column.
                Return Me.dcS76Col2Tot
            End Get
        End Property
        
        ''' <summary>
        ''' S79SpNewCostResiduo is the only column exposed for row 79. There are no S77 or S78
        ''' properties in this table.
        ''' </summary>
        Public ReadOnly Property S79SpNewCostResiduoColumn() As DataColumn
            Get
                ' Row 79 comes directly after S76.
                Return Me.dcS79SpNewCostResiduo
            End Get
        End Property
        
        Public ReadOnly Property S80_CodFisColumn() As DataColumn
            Get
                ' S80 exposes four columns: CodFis, FisEst, Denom1 and CodRapp.
                Return Me.dcS80_CodFis
            End Get
        End Property
        
        Public ReadOnly Property S80_FisEstColumn() As DataColumn
            Get
                ' FisEst appears only on S80.
                Return Me.dcS80_FisEst
            End Get
        End Property
        
        Public ReadOnly Property S80_Denom1Column() As DataColumn
            Get
                ' This is the same Denom1 suffix used on S58 and S59.
                Return Me.dcS80_Denom1
            End Get
        End Property
        
        Public ReadOnly Property S80_CodRappColumn() As DataColumn
            Get
                ' S80_CodRappColumn is the last of the four S80 columns.
                Return Me.dcS80_CodRapp
            End Get
        End Property
        
        ''' <summary>
        ''' S81 and S82 expose the same nine suffixes in the same order: Intestazione, NumAbb, Com,
        ''' Pro, CodCom, Ind, Cap, Categ and DataVer. Edits to one group have to be mirrored in the
        ''' other for the pair to stay aligned.
        ''' </summary>
        Public ReadOnly Property S81_IntestazioneColumn() As DataColumn
            Get
                ' With nine columns each, S81 and S82 are wider than every other single row except
                ' S58 and S59, which have ten.
                Return Me.dcS81_Intestazione
            End Get
        End Property
        
        Public ReadOnly Property S81_NumAbbColumn() As DataColumn
            Get
                ' The NumAbb column of S81.
                Return Me.dcS81_NumAbb
            End Get
        End Property
        
        Public ReadOnly Property S81_ComColumn() As DataColumn
            Get
                ' S81_Com is a prefix of S81_CodCom only up to "S81_Co". A StartsWith match on
                ' "S81_Com" returns S81_Com alone.
                Return Me.dcS81_Com
            End Get
        End Property
        
        Public ReadOnly Property S81_ProColumn() As DataColumn
            Get
                ' The Pro column of S81.
                Return Me.dcS81_Pro
            End Get
        End Property
        
        Public ReadOnly Property S81_CodComColumn() As DataColumn
            Get
                ' The CodCom column of S81.
                Return Me.dcS81_CodCom
            End Get
        End Property
        
        Public ReadOnly Property S81_IndColumn() As DataColumn
            Get
                ' The Ind column of S81.
                Return Me.dcS81_Ind
            End Get
        End Property
        
        Public ReadOnly Property S81_CapColumn() As DataColumn
            Get
                ' The Cap column of S81.
                Return Me.dcS81_Cap
            End Get
        End Property
        
        Public ReadOnly Property S81_CategColumn() As DataColumn
            Get
                ' The Categ column of S81.
                Return Me.dcS81_Categ
            End Get
        End Property
        
        Public ReadOnly Property S81_DataVerColumn() As DataColumn
            Get
                ' S81_DataVerColumn is the last of the nine S81 columns.
                Return Me.dcS81_DataVer
            End Get
        End Property
        
        Public ReadOnly Property S82_IntestazioneColumn() As DataColumn
            Get
                ' S82 starts the mirrored group. Replacing S81 with S82 in any S81 property name
                ' gives a valid property here.
                Return Me.dcS82_Intestazione
            End Get
        End Property
        
        Public ReadOnly Property S82_NumAbbColumn() As DataColumn
            Get
                Return Me.dcS82_NumAbb
            End Get
        End Property
        
        Public ReadOnly Property S82_ComColumn() As DataColumn
            Get
                Return Me.dcS82_Com
            End Get
        End Property
        
        Public ReadOnly Property S82_ProColumn() As DataColumn
            Get
                Return Me.dcS82_Pro
            End Get
        End Property
        
        Public ReadOnly Property S82_CodComColumn() As DataColumn
            Get
                Return Me.dcS82_CodCom
            End Get
        End Property
        
        Public ReadOnly Property S82_IndColumn() As DataColumn
            Get
                Return Me.dcS82_Ind
            End Get
        End Property
        
        Public ReadOnly Property S82_CapColumn() As DataColumn
            Get
                Return Me.dcS82_Cap
            End Get
        End Property
        
        Public ReadOnly Property S82_CategColumn() As DataColumn
            Get
                Return Me.dcS82_Categ
            End Get
        End Property
        
        Public ReadOnly Property S82_DataVerColumn() As DataColumn
            Get
                ' S82_DataVerColumn closes the S82 group.
                Return Me.dcS82_DataVer
            End Get
        End Property
        
        Public ReadOnly Property S83ConservazioneColumn() As DataColumn
            Get
                ' S83 exposes only the Conservazione column.
                Return Me.dcS83Conservazione
            End Get
        End Property
        
        ''' <summary>
        ''' S84 is the widest single numbered row outside S58 and S59, with seven columns from
        ''' CodFis to CodEst. S85 follows with EccPre, c2 and a bare column.
        ''' </summary>
        Public ReadOnly Property S84CodFisColumn() As DataColumn
            Get
                ' Here CodFis is fused to the row number, S84CodFis, unlike S80_CodFis just above.
                ' Code that inserts an underscore finds nothing on this row.
                Return Me.dcS84CodFis
            End Get
        End Property
        
        Public ReadOnly Property S84RendAttrColumn() As DataColumn
            Get
                ' The RendAttr column of S84.
                Return Me.dcS84RendAttr
            End Get
        End Property
        
        Public ReadOnly Property S84EccPregrColumn() As DataColumn
            Get
                ' S84Ecc is a prefix of both S84EccPregr and S84EccRip, so a StartsWith match on
                ' "S84Ecc" returns three columns.
                Return Me.dcS84EccPregr
            End Get
        End Property
        
        Public ReadOnly Property S84RendTotColumn() As DataColumn
            Get
                ' The RendTot column of S84.
                Return Me.dcS84RendTot
            End Get
        End Property
        
        Public ReadOnly Property S84EccColumn() As DataColumn
            Get
                ' The bare Ecc column of S84.
                Return Me.dcS84Ecc
            End Get
        End Property
        
        Public ReadOnly Property S84EccRipColumn() As DataColumn
            Get
                ' The EccRip column of S84.
                Return Me.dcS84EccRip
            End Get
        End Property
        
        Public ReadOnly Property S84CodEstColumn() As DataColumn
            Get
                ' S84CodEstColumn is the seventh and last S84 column.
                Return Me.dcS84CodEst
            End Get
        End Property
        
        Public ReadOnly Property S85EccPreColumn() As DataColumn
            Get
                ' EccPre here is spelled differently from S84EccPregr, so the two rows share no
                ' exact suffix.
                Return Me.dcS85EccPre
            End Get
        End Property
        
        Public ReadOnly Property S85c2Column() As DataColumn
            Get
                ' S85 exposes c2 with no c1 beside it.
                Return Me.dcS85c2
            End Get
        End Property
        
        Public ReadOnly Property S85Column() As DataColumn
            Get
                ' The bare S85 column comes last in the row, as on S56.
                Return Me.dcS85
            End Get
        End Property
        
        ''' <summary>
        ''' S86 to S91 carry a CR infix and come in C1 and C2 pairs, written with an upper-case C
        ''' unlike the lower-case c used elsewhere. S88 breaks the pairing and exposes only C2.
        ''' </summary>
        Public ReadOnly Property S86CR_AmmCompC1Column() As DataColumn
            Get
                ' A name built as "S86CR_AmmCompC" & n matches for n = 1 and n = 2.
                Return Me.dcS86CR_AmmCompC1
            End Get
        End Property
        
        Public ReadOnly Property S86CR_AmmCompC2Column() As DataColumn
            Get
                ' The C2 column of S86.
                Return Me.dcS86CR_AmmCompC2
            End Get
        End Property
        
        Public ReadOnly Property S87CR_PerditeC1Column() As DataColumn
            Get
                ' S87 has the same C1 and C2 pair as S86.
                Return Me.dcS87CR_PerditeC1
            End Get
        End Property
        
        Public ReadOnly Property S87CR_PerditeC2Column() As DataColumn
            Get
                ' The C2 column of S87.
                Return Me.dcS87CR_PerditeC2
            End Get
        End Property
        
        Public ReadOnly Property S88CR_DifferC2Column() As DataColumn
            Get
                ' Asking for S88CR_DifferC1Column by name finds nothing, because S88 exposes only
                ' C2.
                Return Me.dcS88CR_DifferC2
            End Get
        End Property
        
        Public ReadOnly Property S89CR_SvalC1Column() As DataColumn
            Get
                ' S89 returns to the C1 and C2 pair.
                Return Me.dcS89CR_SvalC1
            End Get
        End Property
        
        Public ReadOnly Property S89CR_SvalC2Column() As DataColumn
            Get
                ' The C2 column of S89.
                Return Me.dcS89CR_SvalC2
            End Get
        End Property
        
        Public ReadOnly Property S90CR_RisFinC1Column() As DataColumn
            Get
                ' S90 has the C1 and C2 pair.
                Return Me.dcS90CR_RisFinC1
            End Get
        End Property
        
        Public ReadOnly Property S90CR_RisFinC2Column() As DataColumn
            Get
                ' The C2 column of S90.
                Return Me.dcS90CR_RisFinC2
            End Get
        End Property
        
        Public ReadOnly Property S91CR_ValoreC1Column() As DataColumn
            Get
                ' S91 has the C1 and C2 pair and closes the CR block.
                Return Me.dcS91CR_ValoreC1
            End Get
        End Property
        
        Public ReadOnly Property S91CR_ValoreC2Column() As DataColumn
            Get
                ' S91CR_ValoreC2Column is the last CR column.
                Return Me.dcS91CR_ValoreC2
            End Get
        End Property
        
        ''' <summary>
        ''' From S92 to S111 each row exposes one column, except S93, which has two. The row number
        ''' and descriptive name are fused without a separator, unlike the underscore style used in
        ''' rows such as S13 or S60.
        ''' </summary>
        Public ReadOnly Property S92ImmImmatColumn() As DataColumn
            Get
                ' S92ImmImmat opens the run of mostly single-column rows.
                Return Me.dcS92ImmImmat
            End Get
        End Property
        
        ''' <summary>
        ''' S93 and S112 combine a positional prefix with a descriptive name, c1FdoAmmort and
        ''' c2ImmMat for S93, and c1CostiDip and c2Costi for S112. Each of these rows has exactly
        ''' those two columns.
        ''' </summary>
        Public ReadOnly Property S93_c1FdoAmmortColumn() As DataColumn
            Get
                Return Me.dcS93_c1FdoAmmort
            End Get
        End Property
        
        Public ReadOnly Property S93_c2ImmMatColumn() As DataColumn
            Get
                ' The c2 prefix sits inside the suffix after the underscore, so the name reads
                ' S93_c2ImmMat and not S93c2.
                Return Me.dcS93_c2ImmMat
            End Get
        End Property
        
        Public ReadOnly Property S94ImmFinColumn() As DataColumn
            Get
                ' S94 exposes the ImmFin column.
                Return Me.dcS94ImmFin
            End Get
        End Property
        
        Public ReadOnly Property S95RimanenzeColumn() As DataColumn
            Get
                ' S95 exposes the Rimanenze column.
                Return Me.dcS95Rimanenze
            End Get
        End Property
        
        Public ReadOnly Property S96CrClientiColumn() As DataColumn
            Get
                ' S96 exposes the CrClienti column.
                Return Me.dcS96CrClienti
            End Get
        End Property
        
        Public ReadOnly Property S97AltriCredColumn() As DataColumn
            Get
                ' S97 exposes the AltriCred column.
                Return Me.dcS97AltriCred
            End Get
        End Property
        
        Public ReadOnly Property S98AttFinNoImmColumn() As DataColumn
            Get
                ' S98 exposes the AttFinNoImm column.
                Return Me.dcS98AttFinNoImm
            End Get
        End Property
        
        Public ReadOnly Property S99DispLiqColumn() As DataColumn
            Get
                ' S99 exposes the DispLiq column.
                Return Me.dcS99DispLiq
            End Get
        End Property
        
        Public ReadOnly Property S100RatRiscAttColumn() As DataColumn
            Get
                ' Row numbers now reach three digits. A name built with a fixed two-digit row
                ' number cannot reach S100RatRiscAtt.
                Return Me.dcS100RatRiscAtt
            End Get
        End Property
        
        ''' <summary>
        ''' S101TotAttivo and S110TotPassivo are returned like any other column. These getters
        ''' compute nothing from the rows above them.
        ''' </summary>
        Public ReadOnly Property S101TotAttivoColumn() As DataColumn
            Get
                ' S101TotAttivo follows S92 to S100 in the listing.
                Return Me.dcS101TotAttivo
            End Get
        End Property
        
        Public ReadOnly Property S102PNColumn() As DataColumn
            Get
                ' S102 exposes the PN column.
                Return Me.dcS102PN
            End Get
        End Property
        
        Public ReadOnly Property S103FdoRiscColumn() As DataColumn
            Get
                ' S103 exposes the FdoRisc column.
                Return Me.dcS103FdoRisc
            End Get
        End Property
        
        Public ReadOnly Property S104TFRColumn() As DataColumn
            Get
                ' TFR is written all in capitals, which matters for case-sensitive lookups by
                ' name.
                Return Me.dcS104TFR
            End Get
        End Property
        
        Public ReadOnly Property S105DebEntro12Column() As DataColumn
            Get
                ' The 12 in DebEntro12 and DebOltre12 is part of each name, not a row or position
                ' number.
                Return Me.dcS105DebEntro12
            End Get
        End Property
        
        Public ReadOnly Property S106DebOltre12Column() As DataColumn
            Get
                ' DebOltre12 sits next to DebEntro12 in the listing.
                Return Me.dcS106DebOltre12
            End Get
        End Property
        
        Public ReadOnly Property S107DebForColumn() As DataColumn
            Get
                ' S107 exposes the DebFor column.
                Return Me.dcS107DebFor
            End Get
        End Property
        
        Public ReadOnly Property S108AltriDebColumn() As DataColumn
            Get
                ' S108 exposes the AltriDeb column.
                Return Me.dcS108AltriDeb
            End Get
        End Property
        
        Public ReadOnly Property S109RatRiscPassColumn() As DataColumn
            Get
                ' S109 exposes the RatRiscPass column.
                Return Me.dcS109RatRiscPass
            End Get
        End Property
        
        Public ReadOnly Property S110TotPassivoColumn() As DataColumn
            Get
                ' S110TotPassivo follows S102 to S109 in the listing.
                Return Me.dcS110TotPassivo
            End Get
        End Property
        
        Public ReadOnly Property S111RicColumn() As DataColumn
            Get
                ' S111 exposes the Ric column, the last single-column row in this run.
                Return Me.dcS111Ric
            End Get
        End Property
        
        Public ReadOnly Property S112_c1CostiDipColumn() As DataColumn
            Get
                ' S112 uses the same underscore-plus-position style as S93.
                Return Me.dcS112_c1CostiDip
            End Get
        End Property
        
        Public ReadOnly Property S112_c2CostiColumn() As DataColumn
            Get
                ' S112_c2CostiColumn is the last column before the numbering jumps from 112 to
                ' 500.
                Return Me.dcS112_c2Costi
            End Get
        End Property
        
        ''' <summary>
        ''' S500 through S507 each expose the same eight columns in the same order: Anno, Periodo,
        ''' TotSpesa, SpesaMan, Detraz, RateAnn, RataN and ImpRata. That fixed set holds for rows
        ''' 500 to 507 only, so code that builds these property names from a row number can rely on
        ''' it for that range alone.
        ''' </summary>
        Public ReadOnly Property S500AnnoColumn() As DataColumn
            Get
                ' No row between 113 and 499 is exposed. With eight columns on each of S500 to
                ' S507, this block holds 64 columns.
                Return Me.dcS500Anno
            End Get
        End Property
        
        Public ReadOnly Property S500PeriodoColumn() As DataColumn
            Get
                ' Periodo is the second suffix in every row from S500 to S508.
                Return Me.dcS500Periodo
            End Get
        End Property
        
        Public ReadOnly Property S500TotSpesaColumn() As DataColumn
            Get
                ' The TotSpesa column of S500.
                Return Me.dcS500TotSpesa
            End Get
        End Property
        
        Public ReadOnly Property S500SpesaManColumn() As DataColumn
            Get
                ' The SpesaMan column of S500.
                Return Me.dcS500SpesaMan
            End Get
        End Property
        
        Public ReadOnly Property S500DetrazColumn() As DataColumn
            Get
                ' The Detraz column of S500.
                Return Me.dcS500Detraz
            End Get
        End Property
        
        Public ReadOnly Property S500RateAnnColumn() As DataColumn
            Get
                ' RateAnn and RataN, the next column, differ in their fourth letter, Rate against
                ' Rata. A name typed by hand must match that letter exactly.
                Return Me.dcS500RateAnn
            End Get
        End Property
        
        Public ReadOnly Property S500RataNColumn() As DataColumn
            Get
                ' The RataN column of S500.
                Return Me.dcS500RataN
            End Get
        End Property
        
        Public ReadOnly Property S500ImpRataColumn() As DataColumn
            Get
                ' ImpRata is the eighth and last suffix in each row from S500 to S507.
                Return Me.dcS500ImpRata
            End Get
        End Property
        
        Public ReadOnly Property S501AnnoColumn() As DataColumn
            Get
                ' S501 repeats S500's eight names in the same order.
                Return Me.dcS501Anno
            End Get
        End Property
        
        Public ReadOnly Property S501PeriodoColumn() As DataColumn
            Get
                Return Me.dcS501Periodo
            End Get
        End Property
        
        Public ReadOnly Property S501TotSpesaColumn() As DataColumn
            Get
                Return Me.dcS501TotSpesa
            End Get
        End Property
        
        Public ReadOnly Property S501SpesaManColumn() As DataColumn
            Get
                Return Me.dcS501SpesaMan
            End Get
        End Property
        
        Public ReadOnly Property S501DetrazColumn() As DataColumn
            Get
                Return Me.dcS501Detraz
            End Get
        End Property
        
        Public ReadOnly Property S501RateAnnColumn() As DataColumn
            Get
                Return Me.dcS501RateAnn
            End Get
        End Property
        
        Public ReadOnly Property S501RataNColumn() As DataColumn
            Get
                Return Me.dcS501RataN
            End Get
        End Property
        
        Public ReadOnly Property S501ImpRataColumn() As DataColumn
            Get
                Return Me.dcS501ImpRata
            End Get
        End Property
        
        Public ReadOnly Property S502AnnoColumn() As DataColumn
            Get
                ' For example, row 502 with the suffix Detraz gives S502DetrazColumn, returned by
                ' the getter three below this one.
                Return Me.dcS502Anno
            End Get
        End Property
        
        Public ReadOnly Property S502PeriodoColumn() As DataColumn
            Get
                Return Me.dcS502Periodo
            End Get
        End Property
        
        Public ReadOnly Property S502TotSpesaColumn() As DataColumn
            Get
                Return Me.dcS502TotSpesa
            End Get
        End Property
        
        Public ReadOnly Property S502SpesaManColumn() As DataColumn
            Get
                Return Me.dcS502SpesaMan
            End Get
        End Property
        
        Public ReadOnly Property S502DetrazColumn() As DataColumn
            Get
                Return Me.dcS502Detraz
            End Get
        End Property
        
        Public ReadOnly Property S502RateAnnColumn() As DataColumn
            Get
                Return Me.dcS502RateAnn
            End Get
        End Property
        
        Public ReadOnly Property S502RataNColumn() As DataColumn
            Get
                Return Me.dcS502RataN
            End Get
        End Property
        
        Public ReadOnly Property S502ImpRataColumn() As DataColumn
            Get
                Return Me.dcS502ImpRata
            End Get
        End Property
        
        Public ReadOnly Property S503AnnoColumn() As DataColumn
            Get
                ' S503 begins the fourth eight-column row.
                Return Me.dcS503Anno
            End Get
        End Property
        
        Public ReadOnly Property S503PeriodoColumn() As DataColumn
            Get
                Return Me.dcS503Periodo
            End Get
        End Property
        
        Public ReadOnly Property S503TotSpesaColumn() As DataColumn
            Get
                Return Me.dcS503TotSpesa
            End Get
        End Property
        
        Public ReadOnly Property S503SpesaManColumn() As DataColumn
            Get
                Return Me.dcS503SpesaMan
            End Get
        End Property
        
        Public ReadOnly Property S503DetrazColumn() As DataColumn
            Get
                Return Me.dcS503Detraz
            End Get
        End Property
        
        Public ReadOnly Property S503RateAnnColumn() As DataColumn
            Get
                Return Me.dcS503RateAnn
            End Get
        End Property
        
        Public ReadOnly Property S503RataNColumn() As DataColumn
            Get
                Return Me.dcS503RataN
            End Get
        End Property
        
        Public ReadOnly Property S503ImpRataColumn() As DataColumn
            Get
                Return Me.dcS503ImpRata
            End Get
        End Property
        
        Public ReadOnly Property S504AnnoColumn() As DataColumn
            Get
                ' S504 begins the fifth eight-column row.
                Return Me.dcS504Anno
            End Get
        End Property
        
        Public ReadOnly Property S504PeriodoColumn() As DataColumn
            Get
                Return Me.dcS504Periodo
            End Get
        End Property
        
        Public ReadOnly Property S504TotSpesaColumn() As DataColumn
            Get
                Return Me.dcS504TotSpesa
            End Get
        End Property
        
        Public ReadOnly Property S504SpesaManColumn() As DataColumn
            Get
                Return Me.dcS504SpesaMan
            End Get
        End Property
        
        Public ReadOnly Property S504DetrazColumn() As DataColumn
            Get
                Return Me.dcS504Detraz
            End Get
        End Property
        
        Public ReadOnly Property S504RateAnnColumn() As DataColumn
            Get
                Return Me.dcS504RateAnn
            End Get
        End Property
        
        Public ReadOnly Property S504RataNColumn() As DataColumn
            Get
                Return Me.dcS504RataN
            End Get
        End Property
        
        Public ReadOnly Property S504ImpRataColumn() As DataColumn
            Get
                Return Me.dcS504ImpRata
            End Get
        End Property
        
        Public ReadOnly Property S505AnnoColumn() As DataColumn
            Get
                ' S505 begins the sixth eight-column row.
                Return Me.dcS505Anno
            End Get
        End Property
        
        Public ReadOnly Property S505PeriodoColumn() As DataColumn
            Get
                Return Me.dcS505Periodo
            End Get
        End Property
        
        Public ReadOnly Property S505TotSpesaColumn() As DataColumn
            Get
                Return Me.dcS505TotSpesa
            End Get
        End Property
        
        Public ReadOnly Property S505SpesaManColumn() As DataColumn
            Get
                Return Me.dcS505SpesaMan
            End Get
        End Property
        
        Public ReadOnly Property S505DetrazColumn() As DataColumn
            Get
                Return Me.dcS505Detraz
            End Get
        End Property
        
        Public ReadOnly Property S505RateAnnColumn() As DataColumn
            Get
                Return Me.dcS505RateAnn
            End Get
        End Property
        
        Public ReadOnly Property S505RataNColumn() As DataColumn
            Get
                Return Me.dcS505RataN
            End Get
        End Property
        
        Public ReadOnly Property S505ImpRataColumn() As DataColumn
            Get
                Return Me.dcS505ImpRata
            End Get
        End Property
        
        Public ReadOnly Property S506AnnoColumn() As DataColumn
            Get
                ' S506 begins the seventh eight-column row.
                Return Me.dcS506Anno
            End Get
        End Property
        
        Public ReadOnly Property S506PeriodoColumn() As DataColumn
            Get
                Return Me.dcS506Periodo
            End Get
        End Property
        
        Public ReadOnly Property S506TotSpesaColumn() As DataColumn
            Get
                Return Me.dcS506TotSpesa
            End Get
        End Property
        
        Public ReadOnly Property S506SpesaManColumn() As DataColumn
            Get
                Return Me.dcS506SpesaMan
            End Get
        End Property
        
        Public ReadOnly Property S506DetrazColumn() As DataColumn
            Get
                Return Me.dcS506Detraz
            End Get
        End Property
        
        Public ReadOnly Property S506RateAnnColumn() As DataColumn
            Get
                Return Me.dcS506RateAnn
            End Get
        End Property
        
        Public ReadOnly Property S506RataNColumn() As DataColumn
            Get
                Return Me.dcS506RataN
            End Get
        End Property
        
        Public ReadOnly Property S506ImpRataColumn() As DataColumn
            Get
                Return Me.dcS506ImpRata
            End Get
        End Property
        
        Public ReadOnly Property S507AnnoColumn() As DataColumn
            Get
                ' S507 begins the last full eight-column row.
                Return Me.dcS507Anno
            End Get
        End Property
        
        Public ReadOnly Property S507PeriodoColumn() As DataColumn
            Get
                Return Me.dcS507Periodo
            End Get
        End Property
        
        Public ReadOnly Property S507TotSpesaColumn() As DataColumn
            Get
                Return Me.dcS507TotSpesa
            End Get
        End Property
        
        Public ReadOnly Property S507SpesaManColumn() As DataColumn
            Get
                Return Me.dcS507SpesaMan
            End Get
        End Property
        
        Public ReadOnly Property S507DetrazColumn() As DataColumn
            Get
                Return Me.dcS507Detraz
            End Get
        End Property
        
        Public ReadOnly Property S507RateAnnColumn() As DataColumn
            Get
                Return Me.dcS507RateAnn
            End Get
        End Property
        
        Public ReadOnly Property S507RataNColumn() As DataColumn
            Get
                Return Me.dcS507RataN
            End Get
        End Property
        
        Public ReadOnly Property S507ImpRataColumn() As DataColumn
            Get
                ' S507ImpRataColumn closes the regular 500-series block.
                Return Me.dcS507ImpRata
            End Get
        End Property
        
        ''' <summary>
        ''' S508 does not follow the pattern of S500 to S507. It has Anno and Periodo, then S508_2A,
        ''' and no TotSpesa, SpesaMan, Detraz, RateAnn, RataN or ImpRata column. Code that asks row
        ''' 508 for any of those six will find no matching property.
        ''' </summary>
        Public ReadOnly Property S508AnnoColumn() As DataColumn
            Get
                ' S508 keeps the first two suffixes of the 500 series, Anno and Periodo, so name
                ' building for row 508 works for those two only.
                Return Me.dcS508Anno
            End Get
        End Property
        
        Public ReadOnly Property S508PeriodoColumn() As DataColumn
            Get
                ' The Periodo column of S508.
                Return Me.dcS508Periodo
            End Get
        End Property
        
        Public ReadOnly Property S508_2AColumn() As DataColumn
            Get
                ' S508_2A is the only column in the 500 series with an underscore. Its suffix, 2A,
                ' starts with a digit.
                Return Me.dcS508_2A
            End Get
        End Property
        
    End Class
    
End Class
