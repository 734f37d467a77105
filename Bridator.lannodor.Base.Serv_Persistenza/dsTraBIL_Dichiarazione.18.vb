Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _BIL_005DataTable
        Inherits DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' Builds every column of the table in a fixed order, then adds the three-column unique
        ''' key. It must run once per instance on an empty table. A second call fails on the
        ''' first Columns.Add, because a column named FLAG already exists. Ordinals follow the
        ''' order of the Add calls, so inserting a column shifts the ordinal of every column
        ''' after it. Any code that reads fields by index depends on this sequence. No column
        ''' gets an Expression, so every total or percentage here is a stored value the table
        ''' never recomputes. No column gets a DefaultValue either. Apart from Sys_Identity,
        ''' every column starts as DBNull in a new row, not as 0 or an empty string.
        ''' </summary>
        Private Sub InitClass()
            '
            'dcFLAG
            '
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' FLAG takes one character at most. Like every column in this method, it has no
            ' expression and uses MappingType.Element, so WriteXml writes it as a child
            ' element of the row.
            Me.dcFLAG.MaxLength = 1
            ' FLAG is added first and so has ordinal 0.
            Me.Columns.Add(Me.dcFLAG)
            '
            'dcDataVar
            '
            Me.dcDataVar = New DataColumn("DataVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' DataVar is a string of at most six characters, not a DateTime. Comparing or
            ' sorting it is textual, and a seventh character is rejected with
            ' ArgumentException.
            Me.dcDataVar.MaxLength = 6
            ' DataVar lands one place after FLAG. The six-character cap counts characters, not
            ' digits, so "12AB34" is accepted and "1234567" is refused; the table never parses the
            ' text, so any six characters pass.
            Me.Columns.Add(Me.dcDataVar)
            '
            'dcOraVar
            '
            Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' OraVar is a string of at most four characters. Bridator only check is length, not
            ' content.
            Me.dcOraVar.MaxLength = 4
            ' OraVar follows DataVar directly. An empty string or "9" is kept exactly as written,
            ' with no padding to four characters, while "12345" is refused with ArgumentException
            ' at the moment of assignment.
            Me.Columns.Add(Me.dcOraVar)
            '
            'dcFlagEdit
            '
            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' FlagEdit is limited to one character, like FLAG.
            Me.dcFlagEdit.MaxLength = 1
            ' FlagEdit keeps the default AllowDBNull of True, so a row may leave it DBNull; only a
            ' value longer than one character, such as "SN", is refused when it is set.
            Me.Columns.Add(Me.dcFlagEdit)
            '
            'dcChiavePadre
            '
            Me.dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' ChiavePadre holds at most four characters. Assigning a five-character string
            ' throws ArgumentException at the moment of the set instead of truncating.
            Me.dcChiavePadre.MaxLength = 4
            ' The PK entry is only metadata in ExtendedProperties, and ADO.NET itself takes no
            ' action on it. Non-null and uniqueness for this column come from the constraint
            ' added at the end of this method.
            Me.dcChiavePadre.ExtendedProperties.Add("PK", True)
            ' ChiavePadre is added just before ChiaveCustom, so two of the three key columns are
            ' neighbours, while Sys_NumArc, the third key part, is added almost at the end. The
            ' constraint holds the column objects themselves, so these positions have no effect on
            ' the key.
            Me.Columns.Add(Me.dcChiavePadre)
            '
            'dcChiaveCustom
            '
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' ChiaveCustom is one character wide. For a given ChiavePadre and Sys_NumArc, the
            ' number of rows is limited to the distinct single characters the table's case
            ' rule treats as different.
            Me.dcChiaveCustom.MaxLength = 1
            ' Same PK metadata as ChiavePadre. The real rule is again the final
            ' UniqueConstraint, which makes this column non-nullable once it is applied.
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            ' Together the three key columns allow at most 4, 1 and 19 characters, so one full key
            ' is at most 24 characters spread over three values. Nothing ties ChiaveCustom to
            ' ChiavePadre except the final UniqueConstraint that covers all three at once.
            Me.Columns.Add(Me.dcChiaveCustom)
            '
            'dcCostoBI1
            '
            Me.dcCostoBI1 = New DataColumn("CostoBI1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CostoBI1 starts the Int64 columns. They store whole numbers only, up to
            ' 9,223,372,036,854,775,807. They read as DBNull in a fresh row, so a sum that
            ' treats them as numbers must handle DBNull first.
            Me.Columns.Add(Me.dcCostoBI1)
            '
            'dcFAmmoBI1
            '
            Me.dcFAmmoBI1 = New DataColumn("FAmmoBI1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FAmmoBI1 is stored independently of CostoBI1, and the table keeps no link
            ' between them.
            Me.Columns.Add(Me.dcFAmmoBI1)
            '
            'dcFSvalBI1
            '
            Me.dcFSvalBI1 = New DataColumn("FSvalBI1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FSvalBI1 completes the Costo, FAmmo, FSval triple that repeats for each BI index
            ' except 6.
            Me.Columns.Add(Me.dcFSvalBI1)
            '
            'dcCostoBI2
            '
            Me.dcCostoBI2 = New DataColumn("CostoBI2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CostoBI2 is three places after CostoBI1. For indices 1 to 5 each CostoBI<n> sits 3 ×
            ' (n − 1) places after CostoBI1, so CostoBI5 is 12 places after it; index 6 breaks
            ' this step.
            Me.Columns.Add(Me.dcCostoBI2)
            '
            'dcFAmmoBI2
            '
            Me.dcFAmmoBI2 = New DataColumn("FAmmoBI2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FAmmoBI2 is one place after CostoBI2, the same offset FAmmoBI1 keeps from CostoBI1
            ' in the first triple.
            Me.Columns.Add(Me.dcFAmmoBI2)
            '
            'dcFSvalBI2
            '
            Me.dcFSvalBI2 = New DataColumn("FSvalBI2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FSvalBI2, like every Int64 amount in this table, takes negative numbers as well as
            ' positive ones; no column limits sign or range beyond the bounds of Int64 itself.
            Me.Columns.Add(Me.dcFSvalBI2)
            '
            'dcCostoBI3
            '
            Me.dcCostoBI3 = New DataColumn("CostoBI3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CostoBI3 is six places after CostoBI1, which is two full steps of three.
            Me.Columns.Add(Me.dcCostoBI3)
            '
            'dcFAmmoBI3
            '
            Me.dcFAmmoBI3 = New DataColumn("FAmmoBI3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FAmmoBI3 is three places after FAmmoBI2, since each complete triple moves every
            ' member forward by three.
            Me.Columns.Add(Me.dcFAmmoBI3)
            '
            'dcFSvalBI3
            '
            Me.dcFSvalBI3 = New DataColumn("FSvalBI3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FSvalBI3 closes the third triple. A row may fill it while leaving CostoBI3 DBNull,
            ' because none of the triple's columns is required.
            Me.Columns.Add(Me.dcFSvalBI3)
            '
            'dcCostoBI4
            '
            Me.dcCostoBI4 = New DataColumn("CostoBI4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CostoBI4 is nine places after CostoBI1, three full steps of three.
            Me.Columns.Add(Me.dcCostoBI4)
            '
            'dcFAmmoBI4
            '
            Me.dcFAmmoBI4 = New DataColumn("FAmmoBI4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FAmmoBI4 keeps its one-place offset from CostoBI4.
            Me.Columns.Add(Me.dcFAmmoBI4)
            '
            'dcFSvalBI4
            '
            Me.dcFSvalBI4 = New DataColumn("FSvalBI4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Reading FSvalBI4 from a fresh row returns DBNull.Value, and passing that to CLng
            ' throws InvalidCastException, so readers must test the value with IsDBNull or the
            ' row's IsNull before converting.
            Me.Columns.Add(Me.dcFSvalBI4)
            '
            'dcCostoBI5
            '
            Me.dcCostoBI5 = New DataColumn("CostoBI5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CostoBI5 is 12 places after CostoBI1, the last index at which the uniform
            ' three-column step still holds.
            Me.Columns.Add(Me.dcCostoBI5)
            '
            'dcFAmmoBI5
            '
            Me.dcFAmmoBI5 = New DataColumn("FAmmoBI5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FAmmoBI5 is the last FAmmo column before the gap at index 6. The next one, FAmmoBI7,
            ' comes five places later instead of the three a full triple would give.
            Me.Columns.Add(Me.dcFAmmoBI5)
            '
            'dcFSvalBI5
            '
            Me.dcFSvalBI5 = New DataColumn("FSvalBI5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FSvalBI5 is followed directly by CostoBI6, so the regular spacing of the BI triples
            ' ends with this column.
            Me.Columns.Add(Me.dcFSvalBI5)
            '
            'dcCostoBI6
            '
            Me.dcCostoBI6 = New DataColumn("CostoBI6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI6 has CostoBI6 and FSvalBI6 but no FAmmoBI6. Code that builds FAmmoBI<n> for n
            ' from 1 to 7 gets no column for 6, and reading row("FAmmoBI6") throws
            ' ArgumentException.
            Me.Columns.Add(Me.dcCostoBI6)
            '
            'dcFSvalBI6
            '
            Me.dcFSvalBI6 = New DataColumn("FSvalBI6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FSvalBI6 follows CostoBI6 directly, so from here the per-index triples are one
            ' column shorter than a uniform pattern.
            Me.Columns.Add(Me.dcFSvalBI6)
            '
            'dcCostoBI7
            '
            Me.dcCostoBI7 = New DataColumn("CostoBI7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Because BI6 lacks an FAmmo column, CostoBI7 is 17 places after CostoBI1, one less
            ' than the 18 that a uniform step of three would give; any ordinal computed as 6 + 3 ×
            ' (n − 1) is one too high for index 7.
            Me.Columns.Add(Me.dcCostoBI7)
            '
            'dcFAmmoBI7
            '
            Me.dcFAmmoBI7 = New DataColumn("FAmmoBI7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FAmmoBI7 follows CostoBI7 by one place, so within the last triple the usual internal
            ' layout comes back.
            Me.Columns.Add(Me.dcFAmmoBI7)
            '
            'dcFSvalBI7
            '
            Me.dcFSvalBI7 = New DataColumn("FSvalBI7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FSvalBI7 ends the BI triples; CostoBII1 is added straight after it with no separator
            ' column, so a loop that stops at FSvalBI7 must start the BII triples at the next
            ' ordinal.
            Me.Columns.Add(Me.dcFSvalBI7)
            '
            'dcCostoBII1
            '
            Me.dcCostoBII1 = New DataColumn("CostoBII1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CostoBII1 starts the BII triples, which follow the same order as the BI ones.
            Me.Columns.Add(Me.dcCostoBII1)
            '
            'dcFAmmoBII1
            '
            Me.dcFAmmoBII1 = New DataColumn("FAmmoBII1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FAmmoBII1 follows CostoBII1. CostoBII1 is 20 places after CostoBI1 because the BI
            ' triples take 20 columns: six full triples of three plus the two-column BI6 pair.
            Me.Columns.Add(Me.dcFAmmoBII1)
            '
            'dcFSvalBII1
            '
            Me.dcFSvalBII1 = New DataColumn("FSvalBII1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FSvalBII1 is two places after CostoBII1, the same internal spacing as a full BI
            ' triple.
            Me.Columns.Add(Me.dcFSvalBII1)
            '
            'dcCostoBII2
            '
            Me.dcCostoBII2 = New DataColumn("CostoBII2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CostoBII2 is three places after CostoBII1, repeating the BI step for the BII
            ' triples.
            Me.Columns.Add(Me.dcCostoBII2)
            '
            'dcFAmmoBII2
            '
            Me.dcFAmmoBII2 = New DataColumn("FAmmoBII2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FAmmoBII2 keeps its one-place offset from CostoBII2.
            Me.Columns.Add(Me.dcFAmmoBII2)
            '
            'dcFSvalBII2
            '
            Me.dcFSvalBII2 = New DataColumn("FSvalBII2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FSvalBII2 ends the second BII triple.
            Me.Columns.Add(Me.dcFSvalBII2)
            '
            'dcCostoBII3
            '
            Me.dcCostoBII3 = New DataColumn("CostoBII3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CostoBII3 is six places after CostoBII1.
            Me.Columns.Add(Me.dcCostoBII3)
            '
            'dcFAmmoBII3
            '
            Me.dcFAmmoBII3 = New DataColumn("FAmmoBII3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FAmmoBII3 is three places after FAmmoBII2.
            Me.Columns.Add(Me.dcFAmmoBII3)
            '
            'dcFSvalBII3
            '
            Me.dcFSvalBII3 = New DataColumn("FSvalBII3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FSvalBII3 is stored independently of CostoBII3 and FAmmoBII3; the table keeps no
            ' difference or sum between them.
            Me.Columns.Add(Me.dcFSvalBII3)
            '
            'dcCostoBII4
            '
            Me.dcCostoBII4 = New DataColumn("CostoBII4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CostoBII4 is nine places after CostoBII1, the last BII index with a full triple.
            Me.Columns.Add(Me.dcCostoBII4)
            '
            'dcFAmmoBII4
            '
            Me.dcFAmmoBII4 = New DataColumn("FAmmoBII4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FAmmoBII4 is the last FAmmo column in the table; the BII5 pair that follows has
            ' none.
            Me.Columns.Add(Me.dcFAmmoBII4)
            '
            'dcFSvalBII4
            '
            Me.dcFSvalBII4 = New DataColumn("FSvalBII4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FSvalBII4 is followed directly by CostoBII5.
            Me.Columns.Add(Me.dcFSvalBII4)
            '
            'dcCostoBII5
            '
            Me.dcCostoBII5 = New DataColumn("CostoBII5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII5 likewise has only CostoBII5 and FSvalBII5, with no FAmmoBII5 column.
            Me.Columns.Add(Me.dcCostoBII5)
            '
            'dcFSvalBII5
            '
            Me.dcFSvalBII5 = New DataColumn("FSvalBII5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FSvalBII5 follows CostoBII5 directly because there is no FAmmoBII5. CostoBII5 is 12
            ' places after CostoBII1, but FSvalBII5 is only 13 places after it instead of the 14 a
            ' full triple would give.
            Me.Columns.Add(Me.dcFSvalBII5)
            '
            'dcBIIITot
            '
            Me.dcBIIITot = New DataColumn("BIIITot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIIITot is a plain stored value with no expression. Setting CostoBII1 from 500
            ' to 600, or changing any other column, leaves BIIITot at whatever it already
            ' held. Only code that writes it again changes it.
            Me.Columns.Add(Me.dcBIIITot)
            '
            'dcBTot
            '
            Me.dcBTot = New DataColumn("BTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BTot is stored, not summed by the table. Bridator relation to the B columns is kept
            ' only by the code that fills the row.
            Me.Columns.Add(Me.dcBTot)
            '
            'dcCTot
            '
            Me.dcCTot = New DataColumn("CTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CTot is stored in the same way. Changing any CI, CII, CIII or CIV figure does
            ' not touch it.
            Me.Columns.Add(Me.dcCTot)
            '
            'dcTotAttivo
            '
            Me.dcTotAttivo = New DataColumn("TotAttivo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' TotAttivo is stored independently of BTot, CTot and every other column. It is
            ' not recalculated when they change.
            Me.Columns.Add(Me.dcTotAttivo)
            '
            'dcFILLER04
            '
            Me.dcFILLER04 = New DataColumn("FILLER04", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FILLER04 to FILLER09 are Int64 like the amounts around them. They occupy fixed
            ' ordinals whether or not anything writes to them.
            Me.Columns.Add(Me.dcFILLER04)
            '
            'dcFILLER05
            '
            Me.dcFILLER05 = New DataColumn("FILLER05", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FILLER04 to FILLER09 are added in numeric order, so FILLER05 is one place after
            ' FILLER04 and FILLER0n sits n − 4 places after it.
            Me.Columns.Add(Me.dcFILLER05)
            '
            'dcFILLER06
            '
            Me.dcFILLER06 = New DataColumn("FILLER06", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FILLER06 is two places after FILLER04.
            Me.Columns.Add(Me.dcFILLER06)
            '
            'dcFILLER07
            '
            Me.dcFILLER07 = New DataColumn("FILLER07", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FILLER07 is three places after FILLER04.
            Me.Columns.Add(Me.dcFILLER07)
            '
            'dcFILLER08
            '
            Me.dcFILLER08 = New DataColumn("FILLER08", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FILLER08 is four places after FILLER04.
            Me.Columns.Add(Me.dcFILLER08)
            '
            'dcFILLER09
            '
            Me.dcFILLER09 = New DataColumn("FILLER09", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FILLER09 is five places after FILLER04 and is the last filler added in numeric order
            ' in this stretch.
            Me.Columns.Add(Me.dcFILLER09)
            '
            'dcFILLER12
            '
            Me.dcFILLER12 = New DataColumn("FILLER12", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FILLER12 is added before FILLER10 and FILLER11, so ordinal order here does not
            ' follow the numbers in the names. Sorting these columns by name would shift every
            ' ordinal after FILLER09.
            Me.Columns.Add(Me.dcFILLER12)
            '
            'dcFILLER10
            '
            Me.dcFILLER10 = New DataColumn("FILLER10", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FILLER10 comes after FILLER12, so it sits two places after FILLER09 rather than one.
            ' A lookup by name still finds it; only code that counts ordinals from the filler
            ' numbers gets the wrong column.
            Me.Columns.Add(Me.dcFILLER10)
            '
            'dcFILLER11
            '
            Me.dcFILLER11 = New DataColumn("FILLER11", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FILLER11 ends the out-of-order trio and is directly followed by CIIEntroA. Its
            ' position is three places after FILLER09, where numeric order would have put it two
            ' places after.
            Me.Columns.Add(Me.dcFILLER11)
            '
            'dcCIIEntroA
            '
            Me.dcCIIEntroA = New DataColumn("CIIEntroA", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CIIEntroA to CIIOltreAltri are six stored Int64 values. The table does not check
            ' that they relate to CIIEntro or CIIOltre further down.
            Me.Columns.Add(Me.dcCIIEntroA)
            '
            'dcCIIEntroImp
            '
            Me.dcCIIEntroImp = New DataColumn("CIIEntroImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CIIEntroImp sits between CIIEntroA and CIIEntroAltri. The three Entro columns come
            ' before the three Oltre ones, so each Oltre column is exactly three places after its
            ' Entro counterpart.
            Me.Columns.Add(Me.dcCIIEntroImp)
            '
            'dcCIIEntroAltri
            '
            Me.dcCIIEntroAltri = New DataColumn("CIIEntroAltri", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CIIEntroAltri closes the Entro trio, and CIIOltreA follows directly.
            Me.Columns.Add(Me.dcCIIEntroAltri)
            '
            'dcCIIOltreA
            '
            Me.dcCIIOltreA = New DataColumn("CIIOltreA", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CIIOltreA is three places after CIIEntroA, matching the order A, Imp, Altri used in
            ' both trios.
            Me.Columns.Add(Me.dcCIIOltreA)
            '
            'dcCIIOltreImp
            '
            Me.dcCIIOltreImp = New DataColumn("CIIOltreImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CIIOltreImp is three places after CIIEntroImp.
            Me.Columns.Add(Me.dcCIIOltreImp)
            '
            'dcCIIOltreAltri
            '
            Me.dcCIIOltreAltri = New DataColumn("CIIOltreAltri", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CIIOltreAltri ends the six CII split columns. CII5terRipDa, the only Int16 among
            ' them, comes right after it.
            Me.Columns.Add(Me.dcCIIOltreAltri)
            '
            'dcCII5terRipDa
            '
            Me.dcCII5terRipDa = New DataColumn("CII5terRipDa", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' CII5terRipDa is Int16, unlike the Int64 amounts around it. Values outside
            ' -32,768 to 32,767 fail on assignment.
            Me.Columns.Add(Me.dcCII5terRipDa)
            '
            'dcIntroNota
            '
            Me.dcIntroNota = New DataColumn("IntroNota", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' IntroNota, like every Intro, Commento and note text column in this table,
            ' accepts 11 characters at most. A twelfth character throws ArgumentException when
            ' assigned, not when the row is saved.
            Me.dcIntroNota.MaxLength = 11
            ' IntroNota sits between the Int16 CII5terRipDa and CalcMutua, so text and numeric
            ' setting columns are interleaved here rather than grouped by type; reading by ordinal
            ' must expect a String at this spot.
            Me.Columns.Add(Me.dcIntroNota)
            '
            'dcCalcMutua
            '
            Me.dcCalcMutua = New DataColumn("CalcMutua", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' CalcMutua and TipoMutua are Int16. The table imposes no list of allowed values,
            ' only the Int16 range.
            Me.Columns.Add(Me.dcCalcMutua)
            '
            'dcTipoMutua
            '
            Me.dcTipoMutua = New DataColumn("TipoMutua", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' TipoMutua follows CalcMutua. Both keep AllowDBNull at True, so a row can leave
            ' either unset, and code that casts them to Short must handle DBNull first.
            Me.Columns.Add(Me.dcTipoMutua)
            '
            'dcRicaSoci_Consu
            '
            Me.dcRicaSoci_Consu = New DataColumn("RicaSoci_Consu", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The amount columns in this block are Int64, while each Prevale_ column is
            ' Decimal and can hold a fractional value such as 62.5.
            Me.Columns.Add(Me.dcRicaSoci_Consu)
            '
            'dcRicaVend_Consu
            '
            Me.dcRicaVend_Consu = New DataColumn("RicaVend_Consu", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' RicaVend_Consu is the second of the two Consu amounts; Prevale_Consu follows it, one
            ' place later.
            Me.Columns.Add(Me.dcRicaVend_Consu)
            '
            'dcPrevale_Consu
            '
            Me.dcPrevale_Consu = New DataColumn("Prevale_Consu", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' Prevale_Consu is stored, not derived. Writing RicaSoci_Consu or RicaVend_Consu
            ' leaves it unchanged.
            Me.Columns.Add(Me.dcPrevale_Consu)
            '
            'dcCostoSoci_Lavo
            '
            Me.dcCostoSoci_Lavo = New DataColumn("CostoSoci_Lavo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The Lavo group has three Int64 amounts before its Decimal, one more than the Consu
            ' group, so the Prevale_ columns are not evenly spaced and cannot be found by a fixed
            ' stride.
            Me.Columns.Add(Me.dcCostoSoci_Lavo)
            '
            'dcOneriSoc_Lavo
            '
            Me.dcOneriSoc_Lavo = New DataColumn("OneriSoc_Lavo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' OneriSoc_Lavo is the middle Lavo amount, two places before Prevale_Lavo.
            Me.Columns.Add(Me.dcOneriSoc_Lavo)
            '
            'dcAltriCosti_Lavo
            '
            Me.dcAltriCosti_Lavo = New DataColumn("AltriCosti_Lavo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' AltriCosti_Lavo is the last Lavo amount, directly before its Decimal.
            Me.Columns.Add(Me.dcAltriCosti_Lavo)
            '
            'dcPrevale_Lavo
            '
            Me.dcPrevale_Lavo = New DataColumn("Prevale_Lavo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' Prevale_Lavo is likewise stored apart from the three Lavo amounts before it.
            Me.Columns.Add(Me.dcPrevale_Lavo)
            '
            'dcCostoMate_Confe
            '
            Me.dcCostoMate_Confe = New DataColumn("CostoMate_Confe", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CostoMate_Confe starts the Confe group, which like Consu has two Int64 amounts and
            ' then a Decimal.
            Me.Columns.Add(Me.dcCostoMate_Confe)
            '
            'dcCostoPri_Confe
            '
            Me.dcCostoPri_Confe = New DataColumn("CostoPri_Confe", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CostoPri_Confe is directly followed by Prevale_Confe.
            Me.Columns.Add(Me.dcCostoPri_Confe)
            '
            'dcPrevale_Confe
            '
            Me.dcPrevale_Confe = New DataColumn("Prevale_Confe", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' Prevale_Confe is Decimal with no precision or scale set on the DataColumn, so a
            ' value such as 33.333 is kept with all its digits; any rounding happens only in code
            ' that writes it.
            Me.Columns.Add(Me.dcPrevale_Confe)
            '
            'dcStampa_Agri
            '
            Me.dcStampa_Agri = New DataColumn("Stampa_Agri", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' Stampa_Agri is Int16, while the Agri quantities and values around it are Int64.
            Me.Columns.Add(Me.dcStampa_Agri)
            '
            'dcQuaConf_Agri
            '
            Me.dcQuaConf_Agri = New DataColumn("QuaConf_Agri", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' QuaConf_Agri is the first of two Int64 quantities, one place after Stampa_Agri.
            Me.Columns.Add(Me.dcQuaConf_Agri)
            '
            'dcQuaTota_Agri
            '
            Me.dcQuaTota_Agri = New DataColumn("QuaTota_Agri", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' QuaTota_Agri is directly followed by the Decimal PrevaleQua_Agri.
            Me.Columns.Add(Me.dcQuaTota_Agri)
            '
            'dcPrevaleQua_Agri
            '
            Me.dcPrevaleQua_Agri = New DataColumn("PrevaleQua_Agri", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' PrevaleQua_Agri is a stored Decimal and is not computed from QuaConf_Agri and
            ' QuaTota_Agri.
            Me.Columns.Add(Me.dcPrevaleQua_Agri)
            '
            'dcValConf_Agri
            '
            Me.dcValConf_Agri = New DataColumn("ValConf_Agri", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' ValConf_Agri starts the second Agri pair, repeating the layout of the quantity pair:
            ' two Int64 columns then a Decimal.
            Me.Columns.Add(Me.dcValConf_Agri)
            '
            'dcValTota_Agri
            '
            Me.dcValTota_Agri = New DataColumn("ValTota_Agri", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' ValTota_Agri is three places after QuaTota_Agri, because the two Agri groups have
            ' the same three-column shape.
            Me.Columns.Add(Me.dcValTota_Agri)
            '
            'dcPrevaleVal_Agri
            '
            Me.dcPrevaleVal_Agri = New DataColumn("PrevaleVal_Agri", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' PrevaleVal_Agri is stored independently of ValConf_Agri and ValTota_Agri, with no
            ' expression linking them.
            Me.Columns.Add(Me.dcPrevaleVal_Agri)
            '
            'dcCostoSoci_Servi
            '
            Me.dcCostoSoci_Servi = New DataColumn("CostoSoci_Servi", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CostoSoci_Servi starts the Servi group of two Int64 amounts and one Decimal.
            Me.Columns.Add(Me.dcCostoSoci_Servi)
            '
            'dcCostoSer_Servi
            '
            Me.dcCostoSer_Servi = New DataColumn("CostoSer_Servi", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CostoSer_Servi is directly followed by Prevale_Servi.
            Me.Columns.Add(Me.dcCostoSer_Servi)
            '
            'dcPrevale_Servi
            '
            Me.dcPrevale_Servi = New DataColumn("Prevale_Servi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' Prevale_Servi is stored, not derived from the two Servi amounts before it.
            Me.Columns.Add(Me.dcPrevale_Servi)
            '
            'dcPrevale_Miste
            '
            Me.dcPrevale_Miste = New DataColumn("Prevale_Miste", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' Prevale_Miste has no amount columns of bridator own in this block and is a standalone
            ' stored Decimal.
            Me.Columns.Add(Me.dcPrevale_Miste)
            '
            'dcIntroNotaAtti
            '
            Me.dcIntroNotaAtti = New DataColumn("IntroNotaAtti", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' IntroNotaAtti gets the same 11-character cap as IntroNota. The cap is set before
            ' Columns.Add, while the column still belongs to no table.
            Me.dcIntroNotaAtti.MaxLength = 11
            ' IntroNotaAtti sits between Prevale_Miste and IncludiMutua, so it is separated from
            ' IntroNota by the whole block of Mutua amounts.
            Me.Columns.Add(Me.dcIntroNotaAtti)
            '
            'dcIncludiMutua
            '
            Me.dcIncludiMutua = New DataColumn("IncludiMutua", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' IncludiMutua is a one-character string, not Int16 like CalcMutua. An integer 1
            ' written here is stored as the text "1", and 10 is rejected because bridator text is
            ' two characters.
            Me.dcIncludiMutua.MaxLength = 1
            ' IncludiMutua is separated from CalcMutua and TipoMutua by the Rica, Costo and
            ' Prevale columns, so the three Mutua settings are not adjacent and do not share a
            ' type.
            Me.Columns.Add(Me.dcIncludiMutua)
            '
            'dcIntroA
            '
            Me.dcIntroA = New DataColumn("IntroA", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' IntroA is capped at 11 characters like the other Intro texts.
            Me.dcIntroA.MaxLength = 11
            ' IntroA directly precedes AII, the first of the three A amounts.
            Me.Columns.Add(Me.dcIntroA)
            '
            'dcAII
            '
            Me.dcAII = New DataColumn("AII", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' AII, AParteDaRich and AI come first, and their Var columns follow as a second
            ' group. Each Var column therefore sits three ordinals after bridator value.
            Me.Columns.Add(Me.dcAII)
            '
            'dcAParteDaRich
            '
            Me.dcAParteDaRich = New DataColumn("AParteDaRich", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' AParteDaRich is the middle value, one place after AII and three places before
            ' AParteDaRichVar.
            Me.Columns.Add(Me.dcAParteDaRich)
            '
            'dcAI
            '
            Me.dcAI = New DataColumn("AI", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' AI is the last value before the Var group, so AIVar is three places after it.
            Me.Columns.Add(Me.dcAI)
            '
            'dcAIIVar
            '
            Me.dcAIIVar = New DataColumn("AIIVar", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' AIIVar is stored and is not derived from AII.
            Me.Columns.Add(Me.dcAIIVar)
            '
            'dcAParteDaRichVar
            '
            Me.dcAParteDaRichVar = New DataColumn("AParteDaRichVar", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' AParteDaRichVar is three places after AParteDaRich.
            Me.Columns.Add(Me.dcAParteDaRichVar)
            '
            'dcAIVar
            '
            Me.dcAIVar = New DataColumn("AIVar", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' AIVar ends the six A columns; each Var column is stored and may differ from its
            ' value in any way.
            Me.Columns.Add(Me.dcAIVar)
            '
            'dcCommentoA
            '
            Me.dcCommentoA = New DataColumn("CommentoA", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CommentoA is capped at 11 characters like the other Commento texts.
            Me.dcCommentoA.MaxLength = 11
            ' CommentoA closes the A group, directly after AIVar.
            Me.Columns.Add(Me.dcCommentoA)
            '
            'dcIntroImmo
            '
            Me.dcIntroImmo = New DataColumn("IntroImmo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' IntroImmo, IntroMovImmo, IntroImmoimm and IntroBI are separate 11-character
            ' texts, each DBNull until written.
            Me.dcIntroImmo.MaxLength = 11
            ' IntroImmo is the first of four consecutive Intro texts before the BI blocks.
            Me.Columns.Add(Me.dcIntroImmo)
            '
            'dcIntroMovImmo
            '
            Me.dcIntroMovImmo = New DataColumn("IntroMovImmo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' IntroMovImmo is capped at 11 characters like IntroImmo.
            Me.dcIntroMovImmo.MaxLength = 11
            ' IntroMovImmo sits one place after IntroImmo.
            Me.Columns.Add(Me.dcIntroMovImmo)
            '
            'dcIntroImmoimm
            '
            Me.dcIntroImmoimm = New DataColumn("IntroImmoimm", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' IntroImmoimm is spelled with a lower-case second "imm"; CommentoImmoImm, added
            ' later, uses upper case.
            Me.dcIntroImmoimm.MaxLength = 11
            ' Column lookups by name in DataColumnCollection ignore case when no other column
            ' differs only by case, so Columns("IntroImmoImm") would still find IntroImmoimm, but
            ' the XML element name written for it keeps the exact spelling.
            Me.Columns.Add(Me.dcIntroImmoimm)
            '
            'dcIntroBI
            '
            Me.dcIntroBI = New DataColumn("IntroBI", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' IntroBI is capped at 11 characters.
            Me.dcIntroBI.MaxLength = 11
            ' IntroBI directly precedes BI1, so the first BI index block starts one place after
            ' it.
            Me.Columns.Add(Me.dcIntroBI)
            '
            'dcBI1
            '
            Me.dcBI1 = New DataColumn("BI1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI1 opens a block of 19 Int64 columns ending with BI1SvalTot. BI2 to BI7 repeat
            ' the same 19 names in the same order, so each BI<n> column sits exactly 19
            ' ordinals after bridator BI<n-1> counterpart. For example, BI2 comes 19 places after
            ' BI1.
            Me.Columns.Add(Me.dcBI1)
            '
            'dcQ_BI1
            '
            Me.dcQ_BI1 = New DataColumn("Q_BI1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q_BI1 directly follows BI1, which holds for every BI and BII index block.
            Me.Columns.Add(Me.dcQ_BI1)
            '
            'dcBI1Incre
            '
            Me.dcBI1Incre = New DataColumn("BI1Incre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI1Incre is two places after BI1. In every BI index block the suffix order is fixed,
            ' so BI<n>Incre is always two places after BI<n>.
            Me.Columns.Add(Me.dcBI1Incre)
            '
            'dcBI1Ricla
            '
            Me.dcBI1Ricla = New DataColumn("BI1Ricla", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI1Ricla is three places after BI1. In the BI and BII blocks Ricla comes before
            ' Decre, the reverse of the BIII blocks.
            Me.Columns.Add(Me.dcBI1Ricla)
            '
            'dcBI1Decre
            '
            Me.dcBI1Decre = New DataColumn("BI1Decre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI1Decre is four places after BI1.
            Me.Columns.Add(Me.dcBI1Decre)
            '
            'dcBI1Rival
            '
            Me.dcBI1Rival = New DataColumn("BI1Rival", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI1Rival is five places after BI1 and is separate from BI1RivalTot, BI1RivalLegge
            ' and BI1RivalEconomica.
            Me.Columns.Add(Me.dcBI1Rival)
            '
            'dcBI1Ammo
            '
            Me.dcBI1Ammo = New DataColumn("BI1Ammo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI1Ammo is six places after BI1; BI1AmmoConto follows directly, and BI1AmmoTot is
            ' eleven places further on.
            Me.Columns.Add(Me.dcBI1Ammo)
            '
            'dcBI1AmmoConto
            '
            Me.dcBI1AmmoConto = New DataColumn("BI1AmmoConto", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' AmmoConto appears only in the BI index blocks. BII blocks and the BI and BII
            ' blocks have no column of that name.
            Me.Columns.Add(Me.dcBI1AmmoConto)
            '
            'dcBI1UtiFndAmmo
            '
            Me.dcBI1UtiFndAmmo = New DataColumn("BI1UtiFndAmmo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI1UtiFndAmmo is eight places after BI1. In the BII blocks the same suffix is only
            ' seven places after the block's first column, because they have no AmmoConto.
            Me.Columns.Add(Me.dcBI1UtiFndAmmo)
            '
            'dcBI1UtiFndSval
            '
            Me.dcBI1UtiFndSval = New DataColumn("BI1UtiFndSval", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI1UtiFndSval is nine places after BI1.
            Me.Columns.Add(Me.dcBI1UtiFndSval)
            '
            'dcBI1Sval
            '
            Me.dcBI1Sval = New DataColumn("BI1Sval", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI1Sval is ten places after BI1; in the shorter BI block the same suffix is only
            ' seven places after BI.
            Me.Columns.Add(Me.dcBI1Sval)
            '
            'dcBI1AltreVar
            '
            Me.dcBI1AltreVar = New DataColumn("BI1AltreVar", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI1AltreVar is eleven places after BI1. It is distinct from BI1AltreVarTot, which is
            ' added near the end of the method.
            Me.Columns.Add(Me.dcBI1AltreVar)
            '
            'dcBI1TotVar
            '
            Me.dcBI1TotVar = New DataColumn("BI1TotVar", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI1TotVar is stored next to the movement columns BI1Incre to BI1AltreVar. Any
            ' relation between them is kept by the code that fills the row, not by the table.
            Me.Columns.Add(Me.dcBI1TotVar)
            '
            'dcBI1Costo
            '
            Me.dcBI1Costo = New DataColumn("BI1Costo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI1Costo is thirteen places after BI1, directly after BI1TotVar.
            Me.Columns.Add(Me.dcBI1Costo)
            '
            'dcBI1RivalTot
            '
            Me.dcBI1RivalTot = New DataColumn("BI1RivalTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI1RivalTot, BI1RivalLegge and BI1RivalEconomica are three independent stored
            ' values, not an expression over each other.
            Me.Columns.Add(Me.dcBI1RivalTot)
            '
            'dcBI1RivalLegge
            '
            Me.dcBI1RivalLegge = New DataColumn("BI1RivalLegge", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI1RivalLegge is fifteen places after BI1; the shorter BI block has no RivalLegge
            ' column at all.
            Me.Columns.Add(Me.dcBI1RivalLegge)
            '
            'dcBI1RivalEconomica
            '
            Me.dcBI1RivalEconomica = New DataColumn("BI1RivalEconomica", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI1RivalEconomica is sixteen places after BI1.
            Me.Columns.Add(Me.dcBI1RivalEconomica)
            '
            'dcBI1AmmoTot
            '
            Me.dcBI1AmmoTot = New DataColumn("BI1AmmoTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI1AmmoTot is seventeen places after BI1 and comes before BI1SvalTot.
            Me.Columns.Add(Me.dcBI1AmmoTot)
            '
            'dcBI1SvalTot
            '
            Me.dcBI1SvalTot = New DataColumn("BI1SvalTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI1SvalTot is eighteen places after BI1, the last column of the block, which is why
            ' BI2 lands 19 places after BI1.
            Me.Columns.Add(Me.dcBI1SvalTot)
            '
            'dcBI2
            '
            Me.dcBI2 = New DataColumn("BI2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI2 starts bridator block 19 ordinals after BI1, with the same suffix order as BI1.
            Me.Columns.Add(Me.dcBI2)
            '
            'dcQ_BI2
            '
            Me.dcQ_BI2 = New DataColumn("Q_BI2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q_BI2 is one place after BI2 and 19 places after Q_BI1.
            Me.Columns.Add(Me.dcQ_BI2)
            '
            'dcBI2Incre
            '
            Me.dcBI2Incre = New DataColumn("BI2Incre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI2Incre is 19 places after BI1Incre. Each BI<n> suffix sits 19 × (n − 1) places
            ' after its BI1 counterpart, so BI7Incre is 114 places after BI1Incre.
            Me.Columns.Add(Me.dcBI2Incre)
            '
            'dcBI2Ricla
            '
            Me.dcBI2Ricla = New DataColumn("BI2Ricla", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI2Ricla keeps the position Ricla has in BI1, three after the block's first column.
            Me.Columns.Add(Me.dcBI2Ricla)
            '
            'dcBI2Decre
            '
            Me.dcBI2Decre = New DataColumn("BI2Decre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI2Decre is 19 places after BI1Decre.
            Me.Columns.Add(Me.dcBI2Decre)
            '
            'dcBI2Rival
            '
            Me.dcBI2Rival = New DataColumn("BI2Rival", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI2Rival follows BI2Decre directly.
            Me.Columns.Add(Me.dcBI2Rival)
            '
            'dcBI2Ammo
            '
            Me.dcBI2Ammo = New DataColumn("BI2Ammo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI2Ammo is six places after BI2.
            Me.Columns.Add(Me.dcBI2Ammo)
            '
            'dcBI2AmmoConto
            '
            Me.dcBI2AmmoConto = New DataColumn("BI2AmmoConto", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI2AmmoConto is seven places after BI2; every BI index block from 1 to 7 has this
            ' column.
            Me.Columns.Add(Me.dcBI2AmmoConto)
            '
            'dcBI2UtiFndAmmo
            '
            Me.dcBI2UtiFndAmmo = New DataColumn("BI2UtiFndAmmo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI2UtiFndAmmo is 19 places after BI1UtiFndAmmo.
            Me.Columns.Add(Me.dcBI2UtiFndAmmo)
            '
            'dcBI2UtiFndSval
            '
            Me.dcBI2UtiFndSval = New DataColumn("BI2UtiFndSval", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI2UtiFndSval is nine places after BI2.
            Me.Columns.Add(Me.dcBI2UtiFndSval)
            '
            'dcBI2Sval
            '
            Me.dcBI2Sval = New DataColumn("BI2Sval", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI2Sval is ten places after BI2.
            Me.Columns.Add(Me.dcBI2Sval)
            '
            'dcBI2AltreVar
            '
            Me.dcBI2AltreVar = New DataColumn("BI2AltreVar", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI2AltreVar is stored apart from BI2AltreVarTot; writing one leaves the other
            ' unchanged.
            Me.Columns.Add(Me.dcBI2AltreVar)
            '
            'dcBI2TotVar
            '
            Me.dcBI2TotVar = New DataColumn("BI2TotVar", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI2TotVar is twelve places after BI2.
            Me.Columns.Add(Me.dcBI2TotVar)
            '
            'dcBI2Costo
            '
            Me.dcBI2Costo = New DataColumn("BI2Costo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI2Costo is thirteen places after BI2.
            Me.Columns.Add(Me.dcBI2Costo)
            '
            'dcBI2RivalTot
            '
            Me.dcBI2RivalTot = New DataColumn("BI2RivalTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI2RivalTot is fourteen places after BI2.
            Me.Columns.Add(Me.dcBI2RivalTot)
            '
            'dcBI2RivalLegge
            '
            Me.dcBI2RivalLegge = New DataColumn("BI2RivalLegge", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI2RivalLegge is fifteen places after BI2.
            Me.Columns.Add(Me.dcBI2RivalLegge)
            '
            'dcBI2RivalEconomica
            '
            Me.dcBI2RivalEconomica = New DataColumn("BI2RivalEconomica", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI2RivalEconomica is sixteen places after BI2.
            Me.Columns.Add(Me.dcBI2RivalEconomica)
            '
            'dcBI2AmmoTot
            '
            Me.dcBI2AmmoTot = New DataColumn("BI2AmmoTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI2AmmoTot is seventeen places after BI2.
            Me.Columns.Add(Me.dcBI2AmmoTot)
            '
            'dcBI2SvalTot
            '
            Me.dcBI2SvalTot = New DataColumn("BI2SvalTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI2SvalTot closes the second block; BI3 comes straight after it.
            Me.Columns.Add(Me.dcBI2SvalTot)
            '
            'dcBI3
            '
            Me.dcBI3 = New DataColumn("BI3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI3 is 38 places after BI1, two blocks of 19.
            Me.Columns.Add(Me.dcBI3)
            '
            'dcQ_BI3
            '
            Me.dcQ_BI3 = New DataColumn("Q_BI3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q_BI3 follows BI3 directly, as in every BI index block.
            Me.Columns.Add(Me.dcQ_BI3)
            '
            'dcBI3Incre
            '
            Me.dcBI3Incre = New DataColumn("BI3Incre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI3Incre is 38 places after BI1Incre.
            Me.Columns.Add(Me.dcBI3Incre)
            '
            'dcBI3Ricla
            '
            Me.dcBI3Ricla = New DataColumn("BI3Ricla", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI3Ricla is three places after BI3.
            Me.Columns.Add(Me.dcBI3Ricla)
            '
            'dcBI3Decre
            '
            Me.dcBI3Decre = New DataColumn("BI3Decre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI3Decre is four places after BI3.
            Me.Columns.Add(Me.dcBI3Decre)
            '
            'dcBI3Rival
            '
            Me.dcBI3Rival = New DataColumn("BI3Rival", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI3Rival is five places after BI3.
            Me.Columns.Add(Me.dcBI3Rival)
            '
            'dcBI3Ammo
            '
            Me.dcBI3Ammo = New DataColumn("BI3Ammo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI3Ammo is six places after BI3.
            Me.Columns.Add(Me.dcBI3Ammo)
            '
            'dcBI3AmmoConto
            '
            Me.dcBI3AmmoConto = New DataColumn("BI3AmmoConto", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI3AmmoConto is seven places after BI3.
            Me.Columns.Add(Me.dcBI3AmmoConto)
            '
            'dcBI3UtiFndAmmo
            '
            Me.dcBI3UtiFndAmmo = New DataColumn("BI3UtiFndAmmo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI3UtiFndAmmo is eight places after BI3.
            Me.Columns.Add(Me.dcBI3UtiFndAmmo)
            '
            'dcBI3UtiFndSval
            '
            Me.dcBI3UtiFndSval = New DataColumn("BI3UtiFndSval", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI3UtiFndSval is nine places after BI3.
            Me.Columns.Add(Me.dcBI3UtiFndSval)
            '
            'dcBI3Sval
            '
            Me.dcBI3Sval = New DataColumn("BI3Sval", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI3Sval is ten places after BI3.
            Me.Columns.Add(Me.dcBI3Sval)
            '
            'dcBI3AltreVar
            '
            Me.dcBI3AltreVar = New DataColumn("BI3AltreVar", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI3AltreVar is eleven places after BI3.
            Me.Columns.Add(Me.dcBI3AltreVar)
            '
            'dcBI3TotVar
            '
            Me.dcBI3TotVar = New DataColumn("BI3TotVar", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI3TotVar is stored; the table does not total BI3Incre through BI3AltreVar into it.
            Me.Columns.Add(Me.dcBI3TotVar)
            '
            'dcBI3Costo
            '
            Me.dcBI3Costo = New DataColumn("BI3Costo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI3Costo is thirteen places after BI3.
            Me.Columns.Add(Me.dcBI3Costo)
            '
            'dcBI3RivalTot
            '
            Me.dcBI3RivalTot = New DataColumn("BI3RivalTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI3RivalTot is fourteen places after BI3.
            Me.Columns.Add(Me.dcBI3RivalTot)
            '
            'dcBI3RivalLegge
            '
            Me.dcBI3RivalLegge = New DataColumn("BI3RivalLegge", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI3RivalLegge is fifteen places after BI3.
            Me.Columns.Add(Me.dcBI3RivalLegge)
            '
            'dcBI3RivalEconomica
            '
            Me.dcBI3RivalEconomica = New DataColumn("BI3RivalEconomica", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI3RivalEconomica is sixteen places after BI3.
            Me.Columns.Add(Me.dcBI3RivalEconomica)
            '
            'dcBI3AmmoTot
            '
            Me.dcBI3AmmoTot = New DataColumn("BI3AmmoTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI3AmmoTot is seventeen places after BI3.
            Me.Columns.Add(Me.dcBI3AmmoTot)
            '
            'dcBI3SvalTot
            '
            Me.dcBI3SvalTot = New DataColumn("BI3SvalTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI3SvalTot ends the third block, eighteen places after BI3.
            Me.Columns.Add(Me.dcBI3SvalTot)
            '
            'dcBI4
            '
            Me.dcBI4 = New DataColumn("BI4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI4 is 57 places after BI1, three blocks of 19.
            Me.Columns.Add(Me.dcBI4)
            '
            'dcQ_BI4
            '
            Me.dcQ_BI4 = New DataColumn("Q_BI4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q_BI4 is one place after BI4.
            Me.Columns.Add(Me.dcQ_BI4)
            '
            'dcBI4Incre
            '
            Me.dcBI4Incre = New DataColumn("BI4Incre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI4Incre is 57 places after BI1Incre.
            Me.Columns.Add(Me.dcBI4Incre)
            '
            'dcBI4Ricla
            '
            Me.dcBI4Ricla = New DataColumn("BI4Ricla", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI4Ricla is three places after BI4.
            Me.Columns.Add(Me.dcBI4Ricla)
            '
            'dcBI4Decre
            '
            Me.dcBI4Decre = New DataColumn("BI4Decre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI4Decre is four places after BI4.
            Me.Columns.Add(Me.dcBI4Decre)
            '
            'dcBI4Rival
            '
            Me.dcBI4Rival = New DataColumn("BI4Rival", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI4Rival is five places after BI4.
            Me.Columns.Add(Me.dcBI4Rival)
            '
            'dcBI4Ammo
            '
            Me.dcBI4Ammo = New DataColumn("BI4Ammo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI4Ammo is six places after BI4.
            Me.Columns.Add(Me.dcBI4Ammo)
            '
            'dcBI4AmmoConto
            '
            Me.dcBI4AmmoConto = New DataColumn("BI4AmmoConto", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI4AmmoConto is seven places after BI4.
            Me.Columns.Add(Me.dcBI4AmmoConto)
            '
            'dcBI4UtiFndAmmo
            '
            Me.dcBI4UtiFndAmmo = New DataColumn("BI4UtiFndAmmo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI4UtiFndAmmo is eight places after BI4.
            Me.Columns.Add(Me.dcBI4UtiFndAmmo)
            '
            'dcBI4UtiFndSval
            '
            Me.dcBI4UtiFndSval = New DataColumn("BI4UtiFndSval", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI4UtiFndSval is nine places after BI4.
            Me.Columns.Add(Me.dcBI4UtiFndSval)
            '
            'dcBI4Sval
            '
            Me.dcBI4Sval = New DataColumn("BI4Sval", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI4Sval is ten places after BI4.
            Me.Columns.Add(Me.dcBI4Sval)
            '
            'dcBI4AltreVar
            '
            Me.dcBI4AltreVar = New DataColumn("BI4AltreVar", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI4AltreVar is eleven places after BI4.
            Me.Columns.Add(Me.dcBI4AltreVar)
            '
            'dcBI4TotVar
            '
            Me.dcBI4TotVar = New DataColumn("BI4TotVar", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI4TotVar is twelve places after BI4.
            Me.Columns.Add(Me.dcBI4TotVar)
            '
            'dcBI4Costo
            '
            Me.dcBI4Costo = New DataColumn("BI4Costo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI4Costo is thirteen places after BI4.
            Me.Columns.Add(Me.dcBI4Costo)
            '
            'dcBI4RivalTot
            '
            Me.dcBI4RivalTot = New DataColumn("BI4RivalTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI4RivalTot is fourteen places after BI4.
            Me.Columns.Add(Me.dcBI4RivalTot)
            '
            'dcBI4RivalLegge
            '
            Me.dcBI4RivalLegge = New DataColumn("BI4RivalLegge", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI4RivalLegge is fifteen places after BI4.
            Me.Columns.Add(Me.dcBI4RivalLegge)
            '
            'dcBI4RivalEconomica
            '
            Me.dcBI4RivalEconomica = New DataColumn("BI4RivalEconomica", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI4RivalEconomica is sixteen places after BI4.
            Me.Columns.Add(Me.dcBI4RivalEconomica)
            '
            'dcBI4AmmoTot
            '
            Me.dcBI4AmmoTot = New DataColumn("BI4AmmoTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI4AmmoTot is seventeen places after BI4.
            Me.Columns.Add(Me.dcBI4AmmoTot)
            '
            'dcBI4SvalTot
            '
            Me.dcBI4SvalTot = New DataColumn("BI4SvalTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI4SvalTot ends the fourth block.
            Me.Columns.Add(Me.dcBI4SvalTot)
            '
            'dcBI5
            '
            Me.dcBI5 = New DataColumn("BI5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI5 is 76 places after BI1, four blocks of 19.
            Me.Columns.Add(Me.dcBI5)
            '
            'dcQ_BI5
            '
            Me.dcQ_BI5 = New DataColumn("Q_BI5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q_BI5 follows BI5 directly.
            Me.Columns.Add(Me.dcQ_BI5)
            '
            'dcBI5Incre
            '
            Me.dcBI5Incre = New DataColumn("BI5Incre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI5Incre is 76 places after BI1Incre.
            Me.Columns.Add(Me.dcBI5Incre)
            '
            'dcBI5Ricla
            '
            Me.dcBI5Ricla = New DataColumn("BI5Ricla", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI5Ricla is three places after BI5.
            Me.Columns.Add(Me.dcBI5Ricla)
            '
            'dcBI5Decre
            '
            Me.dcBI5Decre = New DataColumn("BI5Decre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI5Decre is four places after BI5.
            Me.Columns.Add(Me.dcBI5Decre)
            '
            'dcBI5Rival
            '
            Me.dcBI5Rival = New DataColumn("BI5Rival", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI5Rival is five places after BI5.
            Me.Columns.Add(Me.dcBI5Rival)
            '
            'dcBI5Ammo
            '
            Me.dcBI5Ammo = New DataColumn("BI5Ammo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI5Ammo is six places after BI5.
            Me.Columns.Add(Me.dcBI5Ammo)
            '
            'dcBI5AmmoConto
            '
            Me.dcBI5AmmoConto = New DataColumn("BI5AmmoConto", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI5AmmoConto is seven places after BI5.
            Me.Columns.Add(Me.dcBI5AmmoConto)
            '
            'dcBI5UtiFndAmmo
            '
            Me.dcBI5UtiFndAmmo = New DataColumn("BI5UtiFndAmmo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI5UtiFndAmmo is eight places after BI5.
            Me.Columns.Add(Me.dcBI5UtiFndAmmo)
            '
            'dcBI5UtiFndSval
            '
            Me.dcBI5UtiFndSval = New DataColumn("BI5UtiFndSval", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI5UtiFndSval is nine places after BI5.
            Me.Columns.Add(Me.dcBI5UtiFndSval)
            '
            'dcBI5Sval
            '
            Me.dcBI5Sval = New DataColumn("BI5Sval", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI5Sval is ten places after BI5.
            Me.Columns.Add(Me.dcBI5Sval)
            '
            'dcBI5AltreVar
            '
            Me.dcBI5AltreVar = New DataColumn("BI5AltreVar", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI5AltreVar is eleven places after BI5.
            Me.Columns.Add(Me.dcBI5AltreVar)
            '
            'dcBI5TotVar
            '
            Me.dcBI5TotVar = New DataColumn("BI5TotVar", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI5TotVar is twelve places after BI5.
            Me.Columns.Add(Me.dcBI5TotVar)
            '
            'dcBI5Costo
            '
            Me.dcBI5Costo = New DataColumn("BI5Costo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI5Costo is thirteen places after BI5.
            Me.Columns.Add(Me.dcBI5Costo)
            '
            'dcBI5RivalTot
            '
            Me.dcBI5RivalTot = New DataColumn("BI5RivalTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI5RivalTot is fourteen places after BI5.
            Me.Columns.Add(Me.dcBI5RivalTot)
            '
            'dcBI5RivalLegge
            '
            Me.dcBI5RivalLegge = New DataColumn("BI5RivalLegge", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI5RivalLegge is fifteen places after BI5.
            Me.Columns.Add(Me.dcBI5RivalLegge)
            '
            'dcBI5RivalEconomica
            '
            Me.dcBI5RivalEconomica = New DataColumn("BI5RivalEconomica", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI5RivalEconomica is sixteen places after BI5.
            Me.Columns.Add(Me.dcBI5RivalEconomica)
            '
            'dcBI5AmmoTot
            '
            Me.dcBI5AmmoTot = New DataColumn("BI5AmmoTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI5AmmoTot is seventeen places after BI5.
            Me.Columns.Add(Me.dcBI5AmmoTot)
            '
            'dcBI5SvalTot
            '
            Me.dcBI5SvalTot = New DataColumn("BI5SvalTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI5SvalTot ends the fifth block. BI5 is also the last index that has an Oneri
            ' column, BI5Oneri, added much later.
            Me.Columns.Add(Me.dcBI5SvalTot)
            '
            'dcBI6
            '
            Me.dcBI6 = New DataColumn("BI6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI6 is 95 places after BI1. Unlike the early triples, index 6 has a full 19-column
            ' block here, so the gap at FAmmoBI6 does not repeat in these blocks.
            Me.Columns.Add(Me.dcBI6)
            '
            'dcQ_BI6
            '
            Me.dcQ_BI6 = New DataColumn("Q_BI6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q_BI6 follows BI6 directly.
            Me.Columns.Add(Me.dcQ_BI6)
            '
            'dcBI6Incre
            '
            Me.dcBI6Incre = New DataColumn("BI6Incre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI6Incre is 95 places after BI1Incre.
            Me.Columns.Add(Me.dcBI6Incre)
            '
            'dcBI6Ricla
            '
            Me.dcBI6Ricla = New DataColumn("BI6Ricla", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI6Ricla is three places after BI6.
            Me.Columns.Add(Me.dcBI6Ricla)
            '
            'dcBI6Decre
            '
            Me.dcBI6Decre = New DataColumn("BI6Decre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI6Decre is four places after BI6.
            Me.Columns.Add(Me.dcBI6Decre)
            '
            'dcBI6Rival
            '
            Me.dcBI6Rival = New DataColumn("BI6Rival", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI6Rival is five places after BI6.
            Me.Columns.Add(Me.dcBI6Rival)
            '
            'dcBI6Ammo
            '
            Me.dcBI6Ammo = New DataColumn("BI6Ammo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI6Ammo is six places after BI6.
            Me.Columns.Add(Me.dcBI6Ammo)
            '
            'dcBI6AmmoConto
            '
            Me.dcBI6AmmoConto = New DataColumn("BI6AmmoConto", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI6AmmoConto is seven places after BI6.
            Me.Columns.Add(Me.dcBI6AmmoConto)
            '
            'dcBI6UtiFndAmmo
            '
            Me.dcBI6UtiFndAmmo = New DataColumn("BI6UtiFndAmmo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI6UtiFndAmmo is eight places after BI6.
            Me.Columns.Add(Me.dcBI6UtiFndAmmo)
            '
            'dcBI6UtiFndSval
            '
            Me.dcBI6UtiFndSval = New DataColumn("BI6UtiFndSval", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI6UtiFndSval is nine places after BI6.
            Me.Columns.Add(Me.dcBI6UtiFndSval)
            '
            'dcBI6Sval
            '
            Me.dcBI6Sval = New DataColumn("BI6Sval", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI6Sval is ten places after BI6.
            Me.Columns.Add(Me.dcBI6Sval)
            '
            'dcBI6AltreVar
            '
            Me.dcBI6AltreVar = New DataColumn("BI6AltreVar", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI6AltreVar is eleven places after BI6.
            Me.Columns.Add(Me.dcBI6AltreVar)
            '
            'dcBI6TotVar
            '
            Me.dcBI6TotVar = New DataColumn("BI6TotVar", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI6TotVar is twelve places after BI6.
            Me.Columns.Add(Me.dcBI6TotVar)
            '
            'dcBI6Costo
            '
            Me.dcBI6Costo = New DataColumn("BI6Costo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI6Costo is thirteen places after BI6.
            Me.Columns.Add(Me.dcBI6Costo)
            '
            'dcBI6RivalTot
            '
            Me.dcBI6RivalTot = New DataColumn("BI6RivalTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI6RivalTot is fourteen places after BI6.
            Me.Columns.Add(Me.dcBI6RivalTot)
            '
            'dcBI6RivalLegge
            '
            Me.dcBI6RivalLegge = New DataColumn("BI6RivalLegge", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI6RivalLegge is fifteen places after BI6.
            Me.Columns.Add(Me.dcBI6RivalLegge)
            '
            'dcBI6RivalEconomica
            '
            Me.dcBI6RivalEconomica = New DataColumn("BI6RivalEconomica", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI6RivalEconomica is sixteen places after BI6.
            Me.Columns.Add(Me.dcBI6RivalEconomica)
            '
            'dcBI6AmmoTot
            '
            Me.dcBI6AmmoTot = New DataColumn("BI6AmmoTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI6AmmoTot is seventeen places after BI6.
            Me.Columns.Add(Me.dcBI6AmmoTot)
            '
            'dcBI6SvalTot
            '
            Me.dcBI6SvalTot = New DataColumn("BI6SvalTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI6SvalTot ends the sixth block.
            Me.Columns.Add(Me.dcBI6SvalTot)
            '
            'dcBI7
            '
            Me.dcBI7 = New DataColumn("BI7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI7 is the last of the 19-column BI index blocks. The shorter BI block follows
            ' directly after BI7SvalTot.
            Me.Columns.Add(Me.dcBI7)
            '
            'dcQ_BI7
            '
            Me.dcQ_BI7 = New DataColumn("Q_BI7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q_BI7 is one place after BI7 and 114 places after Q_BI1.
            Me.Columns.Add(Me.dcQ_BI7)
            '
            'dcBI7Incre
            '
            Me.dcBI7Incre = New DataColumn("BI7Incre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI7Incre is 114 places after BI1Incre, six blocks of 19.
            Me.Columns.Add(Me.dcBI7Incre)
            '
            'dcBI7Ricla
            '
            Me.dcBI7Ricla = New DataColumn("BI7Ricla", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI7Ricla is three places after BI7.
            Me.Columns.Add(Me.dcBI7Ricla)
            '
            'dcBI7Decre
            '
            Me.dcBI7Decre = New DataColumn("BI7Decre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI7Decre is four places after BI7.
            Me.Columns.Add(Me.dcBI7Decre)
            '
            'dcBI7Rival
            '
            Me.dcBI7Rival = New DataColumn("BI7Rival", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI7Rival is five places after BI7.
            Me.Columns.Add(Me.dcBI7Rival)
            '
            'dcBI7Ammo
            '
            Me.dcBI7Ammo = New DataColumn("BI7Ammo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI7Ammo is six places after BI7.
            Me.Columns.Add(Me.dcBI7Ammo)
            '
            'dcBI7AmmoConto
            '
            Me.dcBI7AmmoConto = New DataColumn("BI7AmmoConto", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI7AmmoConto is the last AmmoConto column in the per-index blocks; BITotAmmoConto
            ' near the end is the only other one.
            Me.Columns.Add(Me.dcBI7AmmoConto)
            '
            'dcBI7UtiFndAmmo
            '
            Me.dcBI7UtiFndAmmo = New DataColumn("BI7UtiFndAmmo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI7UtiFndAmmo is eight places after BI7.
            Me.Columns.Add(Me.dcBI7UtiFndAmmo)
            '
            'dcBI7UtiFndSval
            '
            Me.dcBI7UtiFndSval = New DataColumn("BI7UtiFndSval", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI7UtiFndSval is nine places after BI7.
            Me.Columns.Add(Me.dcBI7UtiFndSval)
            '
            'dcBI7Sval
            '
            Me.dcBI7Sval = New DataColumn("BI7Sval", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI7Sval is ten places after BI7.
            Me.Columns.Add(Me.dcBI7Sval)
            '
            'dcBI7AltreVar
            '
            Me.dcBI7AltreVar = New DataColumn("BI7AltreVar", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI7AltreVar is eleven places after BI7.
            Me.Columns.Add(Me.dcBI7AltreVar)
            '
            'dcBI7TotVar
            '
            Me.dcBI7TotVar = New DataColumn("BI7TotVar", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI7TotVar is twelve places after BI7.
            Me.Columns.Add(Me.dcBI7TotVar)
            '
            'dcBI7Costo
            '
            Me.dcBI7Costo = New DataColumn("BI7Costo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI7Costo is thirteen places after BI7.
            Me.Columns.Add(Me.dcBI7Costo)
            '
            'dcBI7RivalTot
            '
            Me.dcBI7RivalTot = New DataColumn("BI7RivalTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI7RivalTot is fourteen places after BI7.
            Me.Columns.Add(Me.dcBI7RivalTot)
            '
            'dcBI7RivalLegge
            '
            Me.dcBI7RivalLegge = New DataColumn("BI7RivalLegge", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI7RivalLegge is fifteen places after BI7.
            Me.Columns.Add(Me.dcBI7RivalLegge)
            '
            'dcBI7RivalEconomica
            '
            Me.dcBI7RivalEconomica = New DataColumn("BI7RivalEconomica", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI7RivalEconomica is sixteen places after BI7.
            Me.Columns.Add(Me.dcBI7RivalEconomica)
            '
            'dcBI7AmmoTot
            '
            Me.dcBI7AmmoTot = New DataColumn("BI7AmmoTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI7AmmoTot is seventeen places after BI7.
            Me.Columns.Add(Me.dcBI7AmmoTot)
            '
            'dcBI7SvalTot
            '
            Me.dcBI7SvalTot = New DataColumn("BI7SvalTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI7SvalTot ends the last BI index block, so BI follows 133 places after BI1, seven
            ' blocks of 19.
            Me.Columns.Add(Me.dcBI7SvalTot)
            '
            'dcBI
            '
            Me.dcBI = New DataColumn("BI", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The BI block has 14 columns, not the 19 of each BI1 to BI7 block. It has no
            ' AmmoConto, UtiFndAmmo, UtiFndSval, RivalLegge or RivalEconomica. Totals under
            ' similar names, BITotAmmoConto, BITotUtiFndAmmo and BITotUtiFndSval, are added
            ' near the end of the table instead.
            Me.Columns.Add(Me.dcBI)
            '
            'dcQ_BI
            '
            Me.dcQ_BI = New DataColumn("Q_BI", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q_BI follows BI directly, the same first pair as in the index blocks.
            Me.Columns.Add(Me.dcQ_BI)
            '
            'dcBIIncre
            '
            Me.dcBIIncre = New DataColumn("BIIncre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIIncre is two places after BI.
            Me.Columns.Add(Me.dcBIIncre)
            '
            'dcBIRicla
            '
            Me.dcBIRicla = New DataColumn("BIRicla", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIRicla is three places after BI.
            Me.Columns.Add(Me.dcBIRicla)
            '
            'dcBIDecre
            '
            Me.dcBIDecre = New DataColumn("BIDecre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIDecre is four places after BI.
            Me.Columns.Add(Me.dcBIDecre)
            '
            'dcBIRival
            '
            Me.dcBIRival = New DataColumn("BIRival", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIRival is five places after BI.
            Me.Columns.Add(Me.dcBIRival)
            '
            'dcBIAmmo
            '
            Me.dcBIAmmo = New DataColumn("BIAmmo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIAmmo is six places after BI; unlike BI1Ammo it is not followed by an AmmoConto
            ' column.
            Me.Columns.Add(Me.dcBIAmmo)
            '
            'dcBISval
            '
            Me.dcBISval = New DataColumn("BISval", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BISval follows BIAmmo directly here, because the BI block has no AmmoConto or
            ' UtiFnd columns in between.
            Me.Columns.Add(Me.dcBISval)
            '
            'dcBIAltreVar
            '
            Me.dcBIAltreVar = New DataColumn("BIAltreVar", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIAltreVar is eight places after BI, against eleven in an index block.
            Me.Columns.Add(Me.dcBIAltreVar)
            '
            'dcBITotVar
            '
            Me.dcBITotVar = New DataColumn("BITotVar", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BITotVar is nine places after BI.
            Me.Columns.Add(Me.dcBITotVar)
            '
            'dcBICosto
            '
            Me.dcBICosto = New DataColumn("BICosto", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BICosto is ten places after BI.
            Me.Columns.Add(Me.dcBICosto)
            '
            'dcBIRivalTot
            '
            Me.dcBIRivalTot = New DataColumn("BIRivalTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIRivalTot is eleven places after BI; no BIRivalLegge or BIRivalEconomica follows
            ' it.
            Me.Columns.Add(Me.dcBIRivalTot)
            '
            'dcBIAmmoTot
            '
            Me.dcBIAmmoTot = New DataColumn("BIAmmoTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIAmmoTot is twelve places after BI and still comes before BISvalTot, as in the
            ' index blocks.
            Me.Columns.Add(Me.dcBIAmmoTot)
            '
            'dcBISvalTot
            '
            Me.dcBISvalTot = New DataColumn("BISvalTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BISvalTot ends the 14-column BI block, thirteen places after BI.
            Me.Columns.Add(Me.dcBISvalTot)
            '
            'dcIncludiRival
            '
            Me.dcIncludiRival = New DataColumn("IncludiRival", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' IncludiRival is a one-character string.
            Me.dcIncludiRival.MaxLength = 1
            ' IncludiRival sits between the BI block and the BI1 detail set; its BII counterpart,
            ' IncludiRivalBII, is placed after the BII block in the same way.
            Me.Columns.Add(Me.dcIncludiRival)
            '
            'dcValIniBI1Dett
            '
            Me.dcValIniBI1Dett = New DataColumn("ValIniBI1Dett", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' ValIniBI1Dett to IncludiBI1Dett form one detail set. ValFinBI1Dett is stored,
            ' not derived from the initial value and the movements.
            Me.Columns.Add(Me.dcValIniBI1Dett)
            '
            'dcCalcValIniBI1D
            '
            Me.dcCalcValIniBI1D = New DataColumn("CalcValIniBI1D", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' CalcValIniBI1D is Int16. Bridator BI2 counterpart is named FlagValIniBI2D, not
            ' CalcValIniBI2D, so a name built by swapping 1 for 2 finds no column.
            Me.Columns.Add(Me.dcCalcValIniBI1D)
            '
            'dcIncreBI1Dett
            '
            Me.dcIncreBI1Dett = New DataColumn("IncreBI1Dett", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' IncreBI1Dett is two places after ValIniBI1Dett, with the Int16 CalcValIniBI1D
            ' between them.
            Me.Columns.Add(Me.dcIncreBI1Dett)
            '
            'dcDecreBI1Dett
            '
            Me.dcDecreBI1Dett = New DataColumn("DecreBI1Dett", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' DecreBI1Dett follows IncreBI1Dett directly.
            Me.Columns.Add(Me.dcDecreBI1Dett)
            '
            'dcAmmoBI1Dett
            '
            Me.dcAmmoBI1Dett = New DataColumn("AmmoBI1Dett", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' AmmoBI1Dett is separate from BI1Ammo and BIAmmo; no column in the table links them.
            Me.Columns.Add(Me.dcAmmoBI1Dett)
            '
            'dcArroBI1Dett
            '
            Me.dcArroBI1Dett = New DataColumn("ArroBI1Dett", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' ArroBI1Dett is the last movement column before ValFinBI1Dett.
            Me.Columns.Add(Me.dcArroBI1Dett)
            '
            'dcValFinBI1Dett
            '
            Me.dcValFinBI1Dett = New DataColumn("ValFinBI1Dett", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' ValFinBI1Dett keeps bridator stored value when ValIniBI1Dett, IncreBI1Dett,
            ' DecreBI1Dett, AmmoBI1Dett or ArroBI1Dett change.
            Me.Columns.Add(Me.dcValFinBI1Dett)
            '
            'dcQ_ValFinBI1Dett
            '
            Me.dcQ_ValFinBI1Dett = New DataColumn("Q_ValFinBI1Dett", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q_ValFinBI1Dett is its own Int64 column, not computed from ValFinBI1Dett.
            Me.Columns.Add(Me.dcQ_ValFinBI1Dett)
            '
            'dcIncludiBI1Dett
            '
            Me.dcIncludiBI1Dett = New DataColumn("IncludiBI1Dett", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' IncludiBI1Dett is a one-character string, while the CalcValIniBI1D flag above it
            ' is Int16.
            Me.dcIncludiBI1Dett.MaxLength = 1
            ' IncludiBI1Dett ends the nine-column BI1 detail set; ValIniBI2Dett follows directly.
            Me.Columns.Add(Me.dcIncludiBI1Dett)
            '
            'dcValIniBI2Dett
            '
            Me.dcValIniBI2Dett = New DataColumn("ValIniBI2Dett", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' ValIniBI2Dett is nine places after ValIniBI1Dett, and each BI2 detail column keeps
            ' that nine-place offset from its BI1 counterpart, including FlagValIniBI2D against
            ' CalcValIniBI1D.
            Me.Columns.Add(Me.dcValIniBI2Dett)
            '
            'dcFlagValIniBI2D
            '
            Me.dcFlagValIniBI2D = New DataColumn("FlagValIniBI2D", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' FlagValIniBI2D holds the same kind of Int16 value as CalcValIniBI1D but under a
            ' different prefix. Code must name each column explicitly.
            Me.Columns.Add(Me.dcFlagValIniBI2D)
            '
            'dcIncreBI2Dett
            '
            Me.dcIncreBI2Dett = New DataColumn("IncreBI2Dett", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' IncreBI2Dett is nine places after IncreBI1Dett.
            Me.Columns.Add(Me.dcIncreBI2Dett)
            '
            'dcDecreBI2Dett
            '
            Me.dcDecreBI2Dett = New DataColumn("DecreBI2Dett", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' DecreBI2Dett is nine places after DecreBI1Dett.
            Me.Columns.Add(Me.dcDecreBI2Dett)
            '
            'dcAmmoBI2Dett
            '
            Me.dcAmmoBI2Dett = New DataColumn("AmmoBI2Dett", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' AmmoBI2Dett is nine places after AmmoBI1Dett.
            Me.Columns.Add(Me.dcAmmoBI2Dett)
            '
            'dcArroBI2Dett
            '
            Me.dcArroBI2Dett = New DataColumn("ArroBI2Dett", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' ArroBI2Dett is nine places after ArroBI1Dett.
            Me.Columns.Add(Me.dcArroBI2Dett)
            '
            'dcValFinBI2Dett
            '
            Me.dcValFinBI2Dett = New DataColumn("ValFinBI2Dett", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' ValFinBI2Dett is stored and keeps its value when the BI2 detail movements change.
            Me.Columns.Add(Me.dcValFinBI2Dett)
            '
            'dcQ_ValFinBI2Dett
            '
            Me.dcQ_ValFinBI2Dett = New DataColumn("Q_ValFinBI2Dett", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q_ValFinBI2Dett is nine places after Q_ValFinBI1Dett.
            Me.Columns.Add(Me.dcQ_ValFinBI2Dett)
            '
            'dcIncludiBI2Dett
            '
            Me.dcIncludiBI2Dett = New DataColumn("IncludiBI2Dett", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' IncludiBI2Dett is capped at one character like IncludiBI1Dett.
            Me.dcIncludiBI2Dett.MaxLength = 1
            ' IncludiBI2Dett closes the BI2 detail set; only indices 1 and 2 have detail columns.
            Me.Columns.Add(Me.dcIncludiBI2Dett)
            '
            'dcCommentoBI
            '
            Me.dcCommentoBI = New DataColumn("CommentoBI", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CommentoBI is capped at 11 characters.
            Me.dcCommentoBI.MaxLength = 11
            ' CommentoBI follows the detail sets, not the BI block itself, so the BI Intro and
            ' Commento texts enclose both the blocks and the details.
            Me.Columns.Add(Me.dcCommentoBI)
            '
            'dcCommentoImmoImm
            '
            Me.dcCommentoImmoImm = New DataColumn("CommentoImmoImm", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CommentoImmoImm is capped at 11 characters.
            Me.dcCommentoImmoImm.MaxLength = 11
            ' CommentoImmoImm pairs with IntroImmoimm by name but sits after all BI columns.
            Me.Columns.Add(Me.dcCommentoImmoImm)
            '
            'dcIntroImmoMat
            '
            Me.dcIntroImmoMat = New DataColumn("IntroImmoMat", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' IntroImmoMat is capped at 11 characters.
            Me.dcIntroImmoMat.MaxLength = 11
            ' IntroImmoMat starts the next group and comes directly before IntroBII.
            Me.Columns.Add(Me.dcIntroImmoMat)
            '
            'dcIntroBII
            '
            Me.dcIntroBII = New DataColumn("IntroBII", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' IntroBII is capped at 11 characters.
            Me.dcIntroBII.MaxLength = 11
            ' IntroBII directly precedes BII1.
            Me.Columns.Add(Me.dcIntroBII)
            '
            'dcBII1
            '
            Me.dcBII1 = New DataColumn("BII1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Each BII index block has 18 columns. That is the 19 of a BI index block without
            ' AmmoConto, so positions taken from a BI block are one off from BII1UtiFndAmmo
            ' onward.
            Me.Columns.Add(Me.dcBII1)
            '
            'dcQ_BII1
            '
            Me.dcQ_BII1 = New DataColumn("Q_BII1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q_BII1 follows BII1 directly, as in the BI index blocks.
            Me.Columns.Add(Me.dcQ_BII1)
            '
            'dcBII1Incre
            '
            Me.dcBII1Incre = New DataColumn("BII1Incre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII1Incre is two places after BII1, the same offset as in the BI blocks.
            Me.Columns.Add(Me.dcBII1Incre)
            '
            'dcBII1Ricla
            '
            Me.dcBII1Ricla = New DataColumn("BII1Ricla", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII1Ricla is three places after BII1.
            Me.Columns.Add(Me.dcBII1Ricla)
            '
            'dcBII1Decre
            '
            Me.dcBII1Decre = New DataColumn("BII1Decre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII1Decre is four places after BII1.
            Me.Columns.Add(Me.dcBII1Decre)
            '
            'dcBII1Rival
            '
            Me.dcBII1Rival = New DataColumn("BII1Rival", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII1Rival is five places after BII1.
            Me.Columns.Add(Me.dcBII1Rival)
            '
            'dcBII1Ammo
            '
            Me.dcBII1Ammo = New DataColumn("BII1Ammo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII1Ammo has no AmmoConto column after it, unlike BI1Ammo. BII1UtiFndAmmo
            ' follows it directly.
            Me.Columns.Add(Me.dcBII1Ammo)
            '
            'dcBII1UtiFndAmmo
            '
            Me.dcBII1UtiFndAmmo = New DataColumn("BII1UtiFndAmmo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII1UtiFndAmmo holds the position that BI1AmmoConto takes in the BI blocks.
            Me.Columns.Add(Me.dcBII1UtiFndAmmo)
            '
            'dcBII1UtiFndSval
            '
            Me.dcBII1UtiFndSval = New DataColumn("BII1UtiFndSval", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII1UtiFndSval is eight places after BII1, against nine for BI1UtiFndSval.
            Me.Columns.Add(Me.dcBII1UtiFndSval)
            '
            'dcBII1Sval
            '
            Me.dcBII1Sval = New DataColumn("BII1Sval", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII1Sval is nine places after BII1.
            Me.Columns.Add(Me.dcBII1Sval)
            '
            'dcBII1AltreVar
            '
            Me.dcBII1AltreVar = New DataColumn("BII1AltreVar", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII1AltreVar is ten places after BII1.
            Me.Columns.Add(Me.dcBII1AltreVar)
            '
            'dcBII1TotVar
            '
            Me.dcBII1TotVar = New DataColumn("BII1TotVar", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII1TotVar is eleven places after BII1.
            Me.Columns.Add(Me.dcBII1TotVar)
            '
            'dcBII1Costo
            '
            Me.dcBII1Costo = New DataColumn("BII1Costo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII1Costo is twelve places after BII1.
            Me.Columns.Add(Me.dcBII1Costo)
            '
            'dcBII1RivalTot
            '
            Me.dcBII1RivalTot = New DataColumn("BII1RivalTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII1RivalTot is thirteen places after BII1.
            Me.Columns.Add(Me.dcBII1RivalTot)
            '
            'dcBII1RivalLegge
            '
            Me.dcBII1RivalLegge = New DataColumn("BII1RivalLegge", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII1RivalLegge is fourteen places after BII1; the BII blocks keep RivalLegge even
            ' though they drop AmmoConto.
            Me.Columns.Add(Me.dcBII1RivalLegge)
            '
            'dcBII1RivalEconomica
            '
            Me.dcBII1RivalEconomica = New DataColumn("BII1RivalEconomica", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII1RivalEconomica is fifteen places after BII1.
            Me.Columns.Add(Me.dcBII1RivalEconomica)
            '
            'dcBII1AmmoTot
            '
            Me.dcBII1AmmoTot = New DataColumn("BII1AmmoTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII1AmmoTot is sixteen places after BII1.
            Me.Columns.Add(Me.dcBII1AmmoTot)
            '
            'dcBII1SvalTot
            '
            Me.dcBII1SvalTot = New DataColumn("BII1SvalTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII1SvalTot is seventeen places after BII1, so BII2 lands 18 places after BII1.
            Me.Columns.Add(Me.dcBII1SvalTot)
            '
            'dcBII2
            '
            Me.dcBII2 = New DataColumn("BII2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII2 is 18 places after BII1; each BII<n> suffix is 18 × (n − 1) places after its
            ' BII1 counterpart, so BII5 is 72 places after BII1.
            Me.Columns.Add(Me.dcBII2)
            '
            'dcQ_BII2
            '
            Me.dcQ_BII2 = New DataColumn("Q_BII2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q_BII2 is 18 places after Q_BII1.
            Me.Columns.Add(Me.dcQ_BII2)
            '
            'dcBII2Incre
            '
            Me.dcBII2Incre = New DataColumn("BII2Incre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII2Incre is two places after BII2.
            Me.Columns.Add(Me.dcBII2Incre)
            '
            'dcBII2Ricla
            '
            Me.dcBII2Ricla = New DataColumn("BII2Ricla", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII2Ricla is three places after BII2.
            Me.Columns.Add(Me.dcBII2Ricla)
            '
            'dcBII2Decre
            '
            Me.dcBII2Decre = New DataColumn("BII2Decre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII2Decre is four places after BII2.
            Me.Columns.Add(Me.dcBII2Decre)
            '
            'dcBII2Rival
            '
            Me.dcBII2Rival = New DataColumn("BII2Rival", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII2Rival is five places after BII2.
            Me.Columns.Add(Me.dcBII2Rival)
            '
            'dcBII2Ammo
            '
            Me.dcBII2Ammo = New DataColumn("BII2Ammo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII2Ammo is six places after BII2.
            Me.Columns.Add(Me.dcBII2Ammo)
            '
            'dcBII2UtiFndAmmo
            '
            Me.dcBII2UtiFndAmmo = New DataColumn("BII2UtiFndAmmo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII2UtiFndAmmo is seven places after BII2.
            Me.Columns.Add(Me.dcBII2UtiFndAmmo)
            '
            'dcBII2UtiFndSval
            '
            Me.dcBII2UtiFndSval = New DataColumn("BII2UtiFndSval", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII2UtiFndSval is eight places after BII2.
            Me.Columns.Add(Me.dcBII2UtiFndSval)
            '
            'dcBII2Sval
            '
            Me.dcBII2Sval = New DataColumn("BII2Sval", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII2Sval is nine places after BII2.
            Me.Columns.Add(Me.dcBII2Sval)
            '
            'dcBII2AltreVar
            '
            Me.dcBII2AltreVar = New DataColumn("BII2AltreVar", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII2AltreVar is ten places after BII2.
            Me.Columns.Add(Me.dcBII2AltreVar)
            '
            'dcBII2TotVar
            '
            Me.dcBII2TotVar = New DataColumn("BII2TotVar", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII2TotVar is eleven places after BII2.
            Me.Columns.Add(Me.dcBII2TotVar)
            '
            'dcBII2Costo
            '
            Me.dcBII2Costo = New DataColumn("BII2Costo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII2Costo is twelve places after BII2.
            Me.Columns.Add(Me.dcBII2Costo)
            '
            'dcBII2RivalTot
            '
            Me.dcBII2RivalTot = New DataColumn("BII2RivalTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII2RivalTot is thirteen places after BII2.
            Me.Columns.Add(Me.dcBII2RivalTot)
            '
            'dcBII2RivalLegge
            '
            Me.dcBII2RivalLegge = New DataColumn("BII2RivalLegge", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII2RivalLegge is fourteen places after BII2.
            Me.Columns.Add(Me.dcBII2RivalLegge)
            '
            'dcBII2RivalEconomica
            '
            Me.dcBII2RivalEconomica = New DataColumn("BII2RivalEconomica", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII2RivalEconomica is fifteen places after BII2.
            Me.Columns.Add(Me.dcBII2RivalEconomica)
            '
            'dcBII2AmmoTot
            '
            Me.dcBII2AmmoTot = New DataColumn("BII2AmmoTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII2AmmoTot is sixteen places after BII2.
            Me.Columns.Add(Me.dcBII2AmmoTot)
            '
            'dcBII2SvalTot
            '
            Me.dcBII2SvalTot = New DataColumn("BII2SvalTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII2SvalTot ends the second BII block.
            Me.Columns.Add(Me.dcBII2SvalTot)
            '
            'dcBII3
            '
            Me.dcBII3 = New DataColumn("BII3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII3 is 36 places after BII1.
            Me.Columns.Add(Me.dcBII3)
            '
            'dcQ_BII3
            '
            Me.dcQ_BII3 = New DataColumn("Q_BII3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q_BII3 follows BII3 directly.
            Me.Columns.Add(Me.dcQ_BII3)
            '
            'dcBII3Incre
            '
            Me.dcBII3Incre = New DataColumn("BII3Incre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII3Incre is 36 places after BII1Incre.
            Me.Columns.Add(Me.dcBII3Incre)
            '
            'dcBII3Ricla
            '
            Me.dcBII3Ricla = New DataColumn("BII3Ricla", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII3Ricla is three places after BII3.
            Me.Columns.Add(Me.dcBII3Ricla)
            '
            'dcBII3Decre
            '
            Me.dcBII3Decre = New DataColumn("BII3Decre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII3Decre is four places after BII3.
            Me.Columns.Add(Me.dcBII3Decre)
            '
            'dcBII3Rival
            '
            Me.dcBII3Rival = New DataColumn("BII3Rival", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII3Rival is five places after BII3.
            Me.Columns.Add(Me.dcBII3Rival)
            '
            'dcBII3Ammo
            '
            Me.dcBII3Ammo = New DataColumn("BII3Ammo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII3Ammo is six places after BII3.
            Me.Columns.Add(Me.dcBII3Ammo)
            '
            'dcBII3UtiFndAmmo
            '
            Me.dcBII3UtiFndAmmo = New DataColumn("BII3UtiFndAmmo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII3UtiFndAmmo is seven places after BII3.
            Me.Columns.Add(Me.dcBII3UtiFndAmmo)
            '
            'dcBII3UtiFndSval
            '
            Me.dcBII3UtiFndSval = New DataColumn("BII3UtiFndSval", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII3UtiFndSval is eight places after BII3.
            Me.Columns.Add(Me.dcBII3UtiFndSval)
            '
            'dcBII3Sval
            '
            Me.dcBII3Sval = New DataColumn("BII3Sval", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII3Sval is nine places after BII3.
            Me.Columns.Add(Me.dcBII3Sval)
            '
            'dcBII3AltreVar
            '
            Me.dcBII3AltreVar = New DataColumn("BII3AltreVar", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII3AltreVar is ten places after BII3.
            Me.Columns.Add(Me.dcBII3AltreVar)
            '
            'dcBII3TotVar
            '
            Me.dcBII3TotVar = New DataColumn("BII3TotVar", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII3TotVar is eleven places after BII3.
            Me.Columns.Add(Me.dcBII3TotVar)
            '
            'dcBII3Costo
            '
            Me.dcBII3Costo = New DataColumn("BII3Costo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII3Costo is twelve places after BII3.
            Me.Columns.Add(Me.dcBII3Costo)
            '
            'dcBII3RivalTot
            '
            Me.dcBII3RivalTot = New DataColumn("BII3RivalTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII3RivalTot is thirteen places after BII3.
            Me.Columns.Add(Me.dcBII3RivalTot)
            '
            'dcBII3RivalLegge
            '
            Me.dcBII3RivalLegge = New DataColumn("BII3RivalLegge", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII3RivalLegge is fourteen places after BII3.
            Me.Columns.Add(Me.dcBII3RivalLegge)
            '
            'dcBII3RivalEconomica
            '
            Me.dcBII3RivalEconomica = New DataColumn("BII3RivalEconomica", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII3RivalEconomica is fifteen places after BII3.
            Me.Columns.Add(Me.dcBII3RivalEconomica)
            '
            'dcBII3AmmoTot
            '
            Me.dcBII3AmmoTot = New DataColumn("BII3AmmoTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII3AmmoTot is sixteen places after BII3.
            Me.Columns.Add(Me.dcBII3AmmoTot)
            '
            'dcBII3SvalTot
            '
            Me.dcBII3SvalTot = New DataColumn("BII3SvalTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII3SvalTot ends the third BII block.
            Me.Columns.Add(Me.dcBII3SvalTot)
            '
            'dcBII4
            '
            Me.dcBII4 = New DataColumn("BII4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII4 is 54 places after BII1.
            Me.Columns.Add(Me.dcBII4)
            '
            'dcQ_BII4
            '
            Me.dcQ_BII4 = New DataColumn("Q_BII4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q_BII4 follows BII4 directly.
            Me.Columns.Add(Me.dcQ_BII4)
            '
            'dcBII4Incre
            '
            Me.dcBII4Incre = New DataColumn("BII4Incre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII4Incre is 54 places after BII1Incre.
            Me.Columns.Add(Me.dcBII4Incre)
            '
            'dcBII4Ricla
            '
            Me.dcBII4Ricla = New DataColumn("BII4Ricla", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII4Ricla is three places after BII4.
            Me.Columns.Add(Me.dcBII4Ricla)
            '
            'dcBII4Decre
            '
            Me.dcBII4Decre = New DataColumn("BII4Decre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII4Decre is four places after BII4.
            Me.Columns.Add(Me.dcBII4Decre)
            '
            'dcBII4Rival
            '
            Me.dcBII4Rival = New DataColumn("BII4Rival", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII4Rival is five places after BII4.
            Me.Columns.Add(Me.dcBII4Rival)
            '
            'dcBII4Ammo
            '
            Me.dcBII4Ammo = New DataColumn("BII4Ammo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII4Ammo is six places after BII4.
            Me.Columns.Add(Me.dcBII4Ammo)
            '
            'dcBII4UtiFndAmmo
            '
            Me.dcBII4UtiFndAmmo = New DataColumn("BII4UtiFndAmmo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII4UtiFndAmmo is seven places after BII4.
            Me.Columns.Add(Me.dcBII4UtiFndAmmo)
            '
            'dcBII4UtiFndSval
            '
            Me.dcBII4UtiFndSval = New DataColumn("BII4UtiFndSval", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII4UtiFndSval is eight places after BII4.
            Me.Columns.Add(Me.dcBII4UtiFndSval)
            '
            'dcBII4Sval
            '
            Me.dcBII4Sval = New DataColumn("BII4Sval", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII4Sval is nine places after BII4.
            Me.Columns.Add(Me.dcBII4Sval)
            '
            'dcBII4AltreVar
            '
            Me.dcBII4AltreVar = New DataColumn("BII4AltreVar", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII4AltreVar is ten places after BII4.
            Me.Columns.Add(Me.dcBII4AltreVar)
            '
            'dcBII4TotVar
            '
            Me.dcBII4TotVar = New DataColumn("BII4TotVar", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII4TotVar is eleven places after BII4.
            Me.Columns.Add(Me.dcBII4TotVar)
            '
            'dcBII4Costo
            '
            Me.dcBII4Costo = New DataColumn("BII4Costo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII4Costo is twelve places after BII4.
            Me.Columns.Add(Me.dcBII4Costo)
            '
            'dcBII4RivalTot
            '
            Me.dcBII4RivalTot = New DataColumn("BII4RivalTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII4RivalTot is thirteen places after BII4.
            Me.Columns.Add(Me.dcBII4RivalTot)
            '
            'dcBII4RivalLegge
            '
            Me.dcBII4RivalLegge = New DataColumn("BII4RivalLegge", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII4RivalLegge is fourteen places after BII4.
            Me.Columns.Add(Me.dcBII4RivalLegge)
            '
            'dcBII4RivalEconomica
            '
            Me.dcBII4RivalEconomica = New DataColumn("BII4RivalEconomica", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII4RivalEconomica is fifteen places after BII4.
            Me.Columns.Add(Me.dcBII4RivalEconomica)
            '
            'dcBII4AmmoTot
            '
            Me.dcBII4AmmoTot = New DataColumn("BII4AmmoTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII4AmmoTot is sixteen places after BII4.
            Me.Columns.Add(Me.dcBII4AmmoTot)
            '
            'dcBII4SvalTot
            '
            Me.dcBII4SvalTot = New DataColumn("BII4SvalTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII4SvalTot ends the fourth BII block.
            Me.Columns.Add(Me.dcBII4SvalTot)
            '
            'dcBII5
            '
            Me.dcBII5 = New DataColumn("BII5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII5 is 72 places after BII1 and starts the last BII index block; unlike the early
            ' triples, index 5 has the full 18 columns here.
            Me.Columns.Add(Me.dcBII5)
            '
            'dcQ_BII5
            '
            Me.dcQ_BII5 = New DataColumn("Q_BII5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q_BII5 follows BII5 directly.
            Me.Columns.Add(Me.dcQ_BII5)
            '
            'dcBII5Incre
            '
            Me.dcBII5Incre = New DataColumn("BII5Incre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII5Incre is 72 places after BII1Incre.
            Me.Columns.Add(Me.dcBII5Incre)
            '
            'dcBII5Ricla
            '
            Me.dcBII5Ricla = New DataColumn("BII5Ricla", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII5Ricla is three places after BII5.
            Me.Columns.Add(Me.dcBII5Ricla)
            '
            'dcBII5Decre
            '
            Me.dcBII5Decre = New DataColumn("BII5Decre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII5Decre is four places after BII5.
            Me.Columns.Add(Me.dcBII5Decre)
            '
            'dcBII5Rival
            '
            Me.dcBII5Rival = New DataColumn("BII5Rival", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII5Rival is five places after BII5.
            Me.Columns.Add(Me.dcBII5Rival)
            '
            'dcBII5Ammo
            '
            Me.dcBII5Ammo = New DataColumn("BII5Ammo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII5Ammo is six places after BII5.
            Me.Columns.Add(Me.dcBII5Ammo)
            '
            'dcBII5UtiFndAmmo
            '
            Me.dcBII5UtiFndAmmo = New DataColumn("BII5UtiFndAmmo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII5UtiFndAmmo is seven places after BII5.
            Me.Columns.Add(Me.dcBII5UtiFndAmmo)
            '
            'dcBII5UtiFndSval
            '
            Me.dcBII5UtiFndSval = New DataColumn("BII5UtiFndSval", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII5UtiFndSval is eight places after BII5.
            Me.Columns.Add(Me.dcBII5UtiFndSval)
            '
            'dcBII5Sval
            '
            Me.dcBII5Sval = New DataColumn("BII5Sval", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII5Sval is nine places after BII5.
            Me.Columns.Add(Me.dcBII5Sval)
            '
            'dcBII5AltreVar
            '
            Me.dcBII5AltreVar = New DataColumn("BII5AltreVar", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII5AltreVar is ten places after BII5.
            Me.Columns.Add(Me.dcBII5AltreVar)
            '
            'dcBII5TotVar
            '
            Me.dcBII5TotVar = New DataColumn("BII5TotVar", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII5TotVar is eleven places after BII5.
            Me.Columns.Add(Me.dcBII5TotVar)
            '
            'dcBII5Costo
            '
            Me.dcBII5Costo = New DataColumn("BII5Costo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII5Costo is twelve places after BII5.
            Me.Columns.Add(Me.dcBII5Costo)
            '
            'dcBII5RivalTot
            '
            Me.dcBII5RivalTot = New DataColumn("BII5RivalTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII5RivalTot is thirteen places after BII5.
            Me.Columns.Add(Me.dcBII5RivalTot)
            '
            'dcBII5RivalLegge
            '
            Me.dcBII5RivalLegge = New DataColumn("BII5RivalLegge", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII5RivalLegge is fourteen places after BII5.
            Me.Columns.Add(Me.dcBII5RivalLegge)
            '
            'dcBII5RivalEconomica
            '
            Me.dcBII5RivalEconomica = New DataColumn("BII5RivalEconomica", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII5RivalEconomica is fifteen places after BII5.
            Me.Columns.Add(Me.dcBII5RivalEconomica)
            '
            'dcBII5AmmoTot
            '
            Me.dcBII5AmmoTot = New DataColumn("BII5AmmoTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII5AmmoTot is sixteen places after BII5.
            Me.Columns.Add(Me.dcBII5AmmoTot)
            '
            'dcBII5SvalTot
            '
            Me.dcBII5SvalTot = New DataColumn("BII5SvalTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII5SvalTot ends the BII index blocks, 89 places after BII1, so the BII block starts
            ' 90 places after BII1.
            Me.Columns.Add(Me.dcBII5SvalTot)
            '
            'dcBII
            '
            Me.dcBII = New DataColumn("BII", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The BII block has the same 14-column shape and suffix order as the BI block,
            ' with none of the per-index extras.
            Me.Columns.Add(Me.dcBII)
            '
            'dcQ_BII
            '
            Me.dcQ_BII = New DataColumn("Q_BII", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q_BII follows BII directly.
            Me.Columns.Add(Me.dcQ_BII)
            '
            'dcBIIIncre
            '
            Me.dcBIIIncre = New DataColumn("BIIIncre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIIIncre is two places after BII; the name differs from BIIIIncre, added later for
            ' the BIII run, by one letter only.
            Me.Columns.Add(Me.dcBIIIncre)
            '
            'dcBIIRicla
            '
            Me.dcBIIRicla = New DataColumn("BIIRicla", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIIRicla is three places after BII.
            Me.Columns.Add(Me.dcBIIRicla)
            '
            'dcBIIDecre
            '
            Me.dcBIIDecre = New DataColumn("BIIDecre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIIDecre is four places after BII.
            Me.Columns.Add(Me.dcBIIDecre)
            '
            'dcBIIRival
            '
            Me.dcBIIRival = New DataColumn("BIIRival", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIIRival is five places after BII.
            Me.Columns.Add(Me.dcBIIRival)
            '
            'dcBIIAmmo
            '
            Me.dcBIIAmmo = New DataColumn("BIIAmmo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIIAmmo is six places after BII.
            Me.Columns.Add(Me.dcBIIAmmo)
            '
            'dcBIISval
            '
            Me.dcBIISval = New DataColumn("BIISval", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIISval is seven places after BII, directly after BIIAmmo, as in the BI block.
            Me.Columns.Add(Me.dcBIISval)
            '
            'dcBIIAltreVar
            '
            Me.dcBIIAltreVar = New DataColumn("BIIAltreVar", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIIAltreVar is eight places after BII.
            Me.Columns.Add(Me.dcBIIAltreVar)
            '
            'dcBIITotVar
            '
            Me.dcBIITotVar = New DataColumn("BIITotVar", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIITotVar is nine places after BII.
            Me.Columns.Add(Me.dcBIITotVar)
            '
            'dcBIICosto
            '
            Me.dcBIICosto = New DataColumn("BIICosto", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIICosto is ten places after BII.
            Me.Columns.Add(Me.dcBIICosto)
            '
            'dcBIIRivalTot
            '
            Me.dcBIIRivalTot = New DataColumn("BIIRivalTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIIRivalTot is eleven places after BII.
            Me.Columns.Add(Me.dcBIIRivalTot)
            '
            'dcBIIAmmoTot
            '
            Me.dcBIIAmmoTot = New DataColumn("BIIAmmoTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIIAmmoTot is twelve places after BII.
            Me.Columns.Add(Me.dcBIIAmmoTot)
            '
            'dcBIISvalTot
            '
            Me.dcBIISvalTot = New DataColumn("BIISvalTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIISvalTot ends the 14-column BII block.
            Me.Columns.Add(Me.dcBIISvalTot)
            '
            'dcIncludiRivalBII
            '
            Me.dcIncludiRivalBII = New DataColumn("IncludiRivalBII", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' IncludiRivalBII is the BII counterpart of IncludiRival and is also one
            ' character.
            Me.dcIncludiRivalBII.MaxLength = 1
            ' IncludiRivalBII sits right after the BII block, the same position IncludiRival takes
            ' after the BI block.
            Me.Columns.Add(Me.dcIncludiRivalBII)
            '
            'dcCommentoBII
            '
            Me.dcCommentoBII = New DataColumn("CommentoBII", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CommentoBII is capped at 11 characters.
            Me.dcCommentoBII.MaxLength = 11
            ' CommentoBII follows IncludiRivalBII directly; the BII group has no detail sets, so
            ' the comment comes immediately.
            Me.Columns.Add(Me.dcCommentoBII)
            '
            'dcCommentoImmoMat
            '
            Me.dcCommentoImmoMat = New DataColumn("CommentoImmoMat", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CommentoImmoMat is capped at 11 characters.
            Me.dcCommentoImmoMat.MaxLength = 11
            ' CommentoImmoMat closes the group that IntroImmoMat opened.
            Me.Columns.Add(Me.dcCommentoImmoMat)
            '
            'dcIntroLocazione
            '
            Me.dcIntroLocazione = New DataColumn("IntroLocazione", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' IntroLocazione is capped at 11 characters.
            Me.dcIntroLocazione.MaxLength = 11
            ' IntroLocazione is followed by the FILLER13 run; CommentoLocazione comes much later,
            ' after the totals.
            Me.Columns.Add(Me.dcIntroLocazione)
            '
            'dcFILLER13
            '
            Me.dcFILLER13 = New DataColumn("FILLER13", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FILLER13 to FILLER17 are Int64 and hold fixed positions before A6BLAmmo.
            Me.Columns.Add(Me.dcFILLER13)
            '
            'dcFILLER14
            '
            Me.dcFILLER14 = New DataColumn("FILLER14", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FILLER14 is one place after FILLER13.
            Me.Columns.Add(Me.dcFILLER14)
            '
            'dcFILLER15
            '
            Me.dcFILLER15 = New DataColumn("FILLER15", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FILLER15 is two places after FILLER13.
            Me.Columns.Add(Me.dcFILLER15)
            '
            'dcFILLER16
            '
            Me.dcFILLER16 = New DataColumn("FILLER16", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FILLER16 is three places after FILLER13.
            Me.Columns.Add(Me.dcFILLER16)
            '
            'dcFILLER17
            '
            Me.dcFILLER17 = New DataColumn("FILLER17", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FILLER17 is four places after FILLER13 and directly precedes A6BLAmmo.
            Me.Columns.Add(Me.dcFILLER17)
            '
            'dcA6BLAmmo
            '
            Me.dcA6BLAmmo = New DataColumn("A6BLAmmo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' A6BLAmmo is an Int64 column placed between FILLER17 and FILLER19. No column is
            ' named FILLER18, so the FILLER numbering cannot be used to count ordinals in this
            ' stretch.
            Me.Columns.Add(Me.dcA6BLAmmo)
            '
            'dcFILLER19
            '
            Me.dcFILLER19 = New DataColumn("FILLER19", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FILLER19 is two places after FILLER17 because A6BLAmmo sits between them.
            Me.Columns.Add(Me.dcFILLER19)
            '
            'dcFILLER20
            '
            Me.dcFILLER20 = New DataColumn("FILLER20", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' From FILLER19 to FILLER32 the numbers run without gaps, so FILLER<n> is n − 19
            ' places after FILLER19.
            Me.Columns.Add(Me.dcFILLER20)
            '
            'dcFILLER21
            '
            Me.dcFILLER21 = New DataColumn("FILLER21", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FILLER21 is two places after FILLER19.
            Me.Columns.Add(Me.dcFILLER21)
            '
            'dcFILLER22
            '
            Me.dcFILLER22 = New DataColumn("FILLER22", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FILLER22 is three places after FILLER19.
            Me.Columns.Add(Me.dcFILLER22)
            '
            'dcFILLER23
            '
            Me.dcFILLER23 = New DataColumn("FILLER23", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FILLER23 is four places after FILLER19.
            Me.Columns.Add(Me.dcFILLER23)
            '
            'dcFILLER24
            '
            Me.dcFILLER24 = New DataColumn("FILLER24", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FILLER24 is five places after FILLER19.
            Me.Columns.Add(Me.dcFILLER24)
            '
            'dcFILLER25
            '
            Me.dcFILLER25 = New DataColumn("FILLER25", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FILLER25 is six places after FILLER19.
            Me.Columns.Add(Me.dcFILLER25)
            '
            'dcFILLER26
            '
            Me.dcFILLER26 = New DataColumn("FILLER26", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FILLER26 is seven places after FILLER19.
            Me.Columns.Add(Me.dcFILLER26)
            '
            'dcFILLER27
            '
            Me.dcFILLER27 = New DataColumn("FILLER27", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FILLER27 is eight places after FILLER19.
            Me.Columns.Add(Me.dcFILLER27)
            '
            'dcFILLER28
            '
            Me.dcFILLER28 = New DataColumn("FILLER28", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FILLER28 is nine places after FILLER19.
            Me.Columns.Add(Me.dcFILLER28)
            '
            'dcFILLER29
            '
            Me.dcFILLER29 = New DataColumn("FILLER29", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FILLER29 is ten places after FILLER19.
            Me.Columns.Add(Me.dcFILLER29)
            '
            'dcFILLER30
            '
            Me.dcFILLER30 = New DataColumn("FILLER30", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FILLER30 is eleven places after FILLER19.
            Me.Columns.Add(Me.dcFILLER30)
            '
            'dcFILLER31
            '
            Me.dcFILLER31 = New DataColumn("FILLER31", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FILLER31 is twelve places after FILLER19.
            Me.Columns.Add(Me.dcFILLER31)
            '
            'dcFILLER32
            '
            Me.dcFILLER32 = New DataColumn("FILLER32", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FILLER32 is the last Int64 filler before the first Decimal one.
            Me.Columns.Add(Me.dcFILLER32)
            '
            'dcFILLER33
            '
            Me.dcFILLER33 = New DataColumn("FILLER33", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' FILLER columns do not share one type. FILLER33 is Decimal and FILLER34 is Int16.
            ' The same Decimal-then-Int16 pair repeats at FILLER36 and 37, 45 and 46, and 48
            ' and 49. A value written to any of them must fit that column's declared type.
            Me.Columns.Add(Me.dcFILLER33)
            '
            'dcFILLER34
            '
            Me.dcFILLER34 = New DataColumn("FILLER34", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' FILLER34 is Int16, so values outside -32,768 to 32,767 are rejected on
            ' assignment even though the neighbouring FILLER columns are Int64.
            Me.Columns.Add(Me.dcFILLER34)
            '
            'dcFILLER35
            '
            Me.dcFILLER35 = New DataColumn("FILLER35", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FILLER35 is Int64 again, between the Int16 FILLER34 and the Decimal FILLER36.
            Me.Columns.Add(Me.dcFILLER35)
            '
            'dcFILLER36
            '
            Me.dcFILLER36 = New DataColumn("FILLER36", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' FILLER36 is Decimal, so it can hold a fraction such as 0.5 that its Int64 neighbours
            ' cannot.
            Me.Columns.Add(Me.dcFILLER36)
            '
            'dcFILLER37
            '
            Me.dcFILLER37 = New DataColumn("FILLER37", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' FILLER37 is Int16, repeating the Decimal then Int16 pattern of FILLER33 and FILLER34
            ' three places later.
            Me.Columns.Add(Me.dcFILLER37)
            '
            'dcFILLER38
            '
            Me.dcFILLER38 = New DataColumn("FILLER38", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FILLER38 starts a run of seven Int64 fillers, FILLER38 to FILLER44.
            Me.Columns.Add(Me.dcFILLER38)
            '
            'dcFILLER39
            '
            Me.dcFILLER39 = New DataColumn("FILLER39", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FILLER39 is one place after FILLER38.
            Me.Columns.Add(Me.dcFILLER39)
            '
            'dcFILLER40
            '
            Me.dcFILLER40 = New DataColumn("FILLER40", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FILLER40 is two places after FILLER38.
            Me.Columns.Add(Me.dcFILLER40)
            '
            'dcFILLER41
            '
            Me.dcFILLER41 = New DataColumn("FILLER41", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FILLER41 is three places after FILLER38.
            Me.Columns.Add(Me.dcFILLER41)
            '
            'dcFILLER42
            '
            Me.dcFILLER42 = New DataColumn("FILLER42", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FILLER42 is four places after FILLER38.
            Me.Columns.Add(Me.dcFILLER42)
            '
            'dcFILLER43
            '
            Me.dcFILLER43 = New DataColumn("FILLER43", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FILLER43 is five places after FILLER38.
            Me.Columns.Add(Me.dcFILLER43)
            '
            'dcFILLER44
            '
            Me.dcFILLER44 = New DataColumn("FILLER44", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FILLER44 ends the Int64 run and is followed by the Decimal FILLER45.
            Me.Columns.Add(Me.dcFILLER44)
            '
            'dcFILLER45
            '
            Me.dcFILLER45 = New DataColumn("FILLER45", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' FILLER45 is Decimal.
            Me.Columns.Add(Me.dcFILLER45)
            '
            'dcFILLER46
            '
            Me.dcFILLER46 = New DataColumn("FILLER46", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' FILLER46 is Int16.
            Me.Columns.Add(Me.dcFILLER46)
            '
            'dcFILLER47
            '
            Me.dcFILLER47 = New DataColumn("FILLER47", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FILLER47 is the single Int64 between the two Decimal and Int16 pairs.
            Me.Columns.Add(Me.dcFILLER47)
            '
            'dcFILLER48
            '
            Me.dcFILLER48 = New DataColumn("FILLER48", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' FILLER48 is Decimal.
            Me.Columns.Add(Me.dcFILLER48)
            '
            'dcFILLER49
            '
            Me.dcFILLER49 = New DataColumn("FILLER49", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' FILLER49 is Int16, the last of the four Int16 fillers.
            Me.Columns.Add(Me.dcFILLER49)
            '
            'dcFILLER50
            '
            Me.dcFILLER50 = New DataColumn("FILLER50", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FILLER50 is Int64.
            Me.Columns.Add(Me.dcFILLER50)
            '
            'dcFILLER51
            '
            Me.dcFILLER51 = New DataColumn("FILLER51", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FILLER51 is followed not by FILLER52 but by FILLER80 and CalcDetLoc, so FILLER52 is
            ' three places after FILLER51.
            Me.Columns.Add(Me.dcFILLER51)
            '
            'dcFILLER80
            '
            Me.dcFILLER80 = New DataColumn("FILLER80", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' FILLER80 is the only text FILLER. It is a one-character string, so a numeric
            ' filler value cannot be written into it unless bridator text is one character long.
            Me.dcFILLER80.MaxLength = 1
            ' FILLER80 is the only filler with a MaxLength, because it is the only String one.
            Me.Columns.Add(Me.dcFILLER80)
            '
            'dcCalcDetLoc
            '
            Me.dcCalcDetLoc = New DataColumn("CalcDetLoc", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' CalcDetLoc is Int16 and sits between FILLER80 and FILLER52.
            Me.Columns.Add(Me.dcCalcDetLoc)
            '
            'dcFILLER52
            '
            Me.dcFILLER52 = New DataColumn("FILLER52", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FILLER52 to FILLER75 are all Int64 and run in numeric order, unlike FILLER10 to
            ' FILLER12.
            Me.Columns.Add(Me.dcFILLER52)
            '
            'dcFILLER53
            '
            Me.dcFILLER53 = New DataColumn("FILLER53", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FILLER53 is one place after FILLER52.
            Me.Columns.Add(Me.dcFILLER53)
            '
            'dcFILLER54
            '
            Me.dcFILLER54 = New DataColumn("FILLER54", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FILLER54 is two places after FILLER52.
            Me.Columns.Add(Me.dcFILLER54)
            '
            'dcFILLER55
            '
            Me.dcFILLER55 = New DataColumn("FILLER55", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FILLER55 is three places after FILLER52.
            Me.Columns.Add(Me.dcFILLER55)
            '
            'dcFILLER56
            '
            Me.dcFILLER56 = New DataColumn("FILLER56", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FILLER56 is four places after FILLER52.
            Me.Columns.Add(Me.dcFILLER56)
            '
            'dcFILLER57
            '
            Me.dcFILLER57 = New DataColumn("FILLER57", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FILLER57 is five places after FILLER52.
            Me.Columns.Add(Me.dcFILLER57)
            '
            'dcFILLER58
            '
            Me.dcFILLER58 = New DataColumn("FILLER58", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FILLER58 is six places after FILLER52.
            Me.Columns.Add(Me.dcFILLER58)
            '
            'dcFILLER59
            '
            Me.dcFILLER59 = New DataColumn("FILLER59", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FILLER59 is seven places after FILLER52.
            Me.Columns.Add(Me.dcFILLER59)
            '
            'dcFILLER60
            '
            Me.dcFILLER60 = New DataColumn("FILLER60", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FILLER60 is eight places after FILLER52.
            Me.Columns.Add(Me.dcFILLER60)
            '
            'dcFILLER61
            '
            Me.dcFILLER61 = New DataColumn("FILLER61", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FILLER61 is nine places after FILLER52.
            Me.Columns.Add(Me.dcFILLER61)
            '
            'dcFILLER62
            '
            Me.dcFILLER62 = New DataColumn("FILLER62", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FILLER62 is ten places after FILLER52.
            Me.Columns.Add(Me.dcFILLER62)
            '
            'dcFILLER63
            '
            Me.dcFILLER63 = New DataColumn("FILLER63", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FILLER63 is eleven places after FILLER52.
            Me.Columns.Add(Me.dcFILLER63)
            '
            'dcFILLER64
            '
            Me.dcFILLER64 = New DataColumn("FILLER64", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FILLER64 is twelve places after FILLER52.
            Me.Columns.Add(Me.dcFILLER64)
            '
            'dcFILLER65
            '
            Me.dcFILLER65 = New DataColumn("FILLER65", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FILLER65 is thirteen places after FILLER52.
            Me.Columns.Add(Me.dcFILLER65)
            '
            'dcFILLER66
            '
            Me.dcFILLER66 = New DataColumn("FILLER66", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FILLER66 is fourteen places after FILLER52.
            Me.Columns.Add(Me.dcFILLER66)
            '
            'dcFILLER67
            '
            Me.dcFILLER67 = New DataColumn("FILLER67", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FILLER67 is fifteen places after FILLER52.
            Me.Columns.Add(Me.dcFILLER67)
            '
            'dcFILLER68
            '
            Me.dcFILLER68 = New DataColumn("FILLER68", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FILLER68 is sixteen places after FILLER52.
            Me.Columns.Add(Me.dcFILLER68)
            '
            'dcFILLER69
            '
            Me.dcFILLER69 = New DataColumn("FILLER69", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FILLER69 is seventeen places after FILLER52.
            Me.Columns.Add(Me.dcFILLER69)
            '
            'dcFILLER70
            '
            Me.dcFILLER70 = New DataColumn("FILLER70", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FILLER70 is eighteen places after FILLER52.
            Me.Columns.Add(Me.dcFILLER70)
            '
            'dcFILLER71
            '
            Me.dcFILLER71 = New DataColumn("FILLER71", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FILLER71 is nineteen places after FILLER52.
            Me.Columns.Add(Me.dcFILLER71)
            '
            'dcFILLER72
            '
            Me.dcFILLER72 = New DataColumn("FILLER72", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FILLER72 is twenty places after FILLER52.
            Me.Columns.Add(Me.dcFILLER72)
            '
            'dcFILLER73
            '
            Me.dcFILLER73 = New DataColumn("FILLER73", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FILLER73 is twenty-one places after FILLER52.
            Me.Columns.Add(Me.dcFILLER73)
            '
            'dcFILLER74
            '
            Me.dcFILLER74 = New DataColumn("FILLER74", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FILLER74 is twenty-two places after FILLER52.
            Me.Columns.Add(Me.dcFILLER74)
            '
            'dcFILLER75
            '
            Me.dcFILLER75 = New DataColumn("FILLER75", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FILLER75 is twenty-three places after FILLER52, the end of the 24-column run; no
            ' FILLER76 or FILLER77 follows.
            Me.Columns.Add(Me.dcFILLER75)
            '
            'dcValAttTot
            '
            Me.dcValAttTot = New DataColumn("ValAttTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' ValAttTot, OneriTot, AmmTot, AmmoTot and RettiTot are stored values, not
            ' expressions.
            Me.Columns.Add(Me.dcValAttTot)
            '
            'dcOneriTot
            '
            Me.dcOneriTot = New DataColumn("OneriTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' OneriTot is stored and is a different column from TotaleOneri, added later in the
            ' Oneri group.
            Me.Columns.Add(Me.dcOneriTot)
            '
            'dcAmmTot
            '
            Me.dcAmmTot = New DataColumn("AmmTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' AmmTot and AmmoTot are two distinct Int64 columns whose names differ by one
            ' letter. Reading the wrong one returns a different stored figure, not an error.
            Me.Columns.Add(Me.dcAmmTot)
            '
            'dcAmmoTot
            '
            Me.dcAmmoTot = New DataColumn("AmmoTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' AmmoTot is separate from AmmTot above, and from BTotAmmoTot and the per-block
            ' AmmoTot columns.
            Me.Columns.Add(Me.dcAmmoTot)
            '
            'dcRettiTot
            '
            Me.dcRettiTot = New DataColumn("RettiTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' RettiTot ends the five totals and is directly followed by FILLER78.
            Me.Columns.Add(Me.dcRettiTot)
            '
            'dcFILLER78
            '
            Me.dcFILLER78 = New DataColumn("FILLER78", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FILLER78 sits between RettiTot and IMMValChiusura. No FILLER76 or FILLER77
            ' column exists.
            Me.Columns.Add(Me.dcFILLER78)
            '
            'dcIMMValChiusura
            '
            Me.dcIMMValChiusura = New DataColumn("IMMValChiusura", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' IMMValChiusura and FinValChiusura are separate stored Int64 values.
            Me.Columns.Add(Me.dcIMMValChiusura)
            '
            'dcFinValChiusura
            '
            Me.dcFinValChiusura = New DataColumn("FinValChiusura", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FinValChiusura is one place after IMMValChiusura; neither is derived from the other.
            Me.Columns.Add(Me.dcFinValChiusura)
            '
            'dcRateoPassivo
            '
            Me.dcRateoPassivo = New DataColumn("RateoPassivo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' RateoPassivo and RiscontoAttivo, singular, are different columns from
            ' RateiAttivi and RiscontiAttivi, plural, added in the D group later.
            Me.Columns.Add(Me.dcRateoPassivo)
            '
            'dcRiscontoAttivo
            '
            Me.dcRiscontoAttivo = New DataColumn("RiscontoAttivo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' RiscontoAttivo directly follows RateoPassivo; the two are stored independently.
            Me.Columns.Add(Me.dcRiscontoAttivo)
            '
            'dcCommentoLocazione
            '
            Me.dcCommentoLocazione = New DataColumn("CommentoLocazione", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CommentoLocazione is capped at 11 characters.
            Me.dcCommentoLocazione.MaxLength = 11
            ' CommentoLocazione closes the group opened by IntroLocazione, which sits well before
            ' the FILLER13 run.
            Me.Columns.Add(Me.dcCommentoLocazione)
            '
            'dcIntroImmFin
            '
            Me.dcIntroImmFin = New DataColumn("IntroImmFin", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' IntroImmFin is capped at 11 characters.
            Me.dcIntroImmFin.MaxLength = 11
            ' IntroImmFin precedes IntroBIII, so two Intro texts open the BIII part.
            Me.Columns.Add(Me.dcIntroImmFin)
            '
            'dcIntroBIII
            '
            Me.dcIntroBIII = New DataColumn("IntroBIII", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' IntroBIII is capped at 11 characters.
            Me.dcIntroBIII.MaxLength = 11
            ' IntroBIII directly precedes BIII1a.
            Me.Columns.Add(Me.dcIntroBIII)
            '
            'dcBIII1a
            '
            Me.dcBIII1a = New DataColumn("BIII1a", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Each BIII1 letter block (a, b, c, d, dbis) has 12 columns in an order unlike BI
            ' and BII. Decre comes straight after Incre, then Sval, Rival and Ricla. There is
            ' no Ammo or AmmoTot column.
            Me.Columns.Add(Me.dcBIII1a)
            '
            'dcQ_BIII1a
            '
            Me.dcQ_BIII1a = New DataColumn("Q_BIII1a", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q_BIII1a follows BIII1a directly, as Q_ columns do in the BI and BII blocks.
            Me.Columns.Add(Me.dcQ_BIII1a)
            '
            'dcBIII1aIncre
            '
            Me.dcBIII1aIncre = New DataColumn("BIII1aIncre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII1aIncre is two places after BIII1a.
            Me.Columns.Add(Me.dcBIII1aIncre)
            '
            'dcBIII1aDecre
            '
            Me.dcBIII1aDecre = New DataColumn("BIII1aDecre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII1aDecre sits at the third movement position, whereas in the BI blocks Ricla
            ' takes that place. Code that copies movement columns by offset between the two
            ' shapes would pair the wrong figures.
            Me.Columns.Add(Me.dcBIII1aDecre)
            '
            'dcBIII1aSval
            '
            Me.dcBIII1aSval = New DataColumn("BIII1aSval", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII1aSval is four places after BIII1a, much earlier than Sval in the BI blocks,
            ' where it is ten places in.
            Me.Columns.Add(Me.dcBIII1aSval)
            '
            'dcBIII1aRival
            '
            Me.dcBIII1aRival = New DataColumn("BIII1aRival", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII1aRival is five places after BIII1a.
            Me.Columns.Add(Me.dcBIII1aRival)
            '
            'dcBIII1aRicla
            '
            Me.dcBIII1aRicla = New DataColumn("BIII1aRicla", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII1aRicla is six places after BIII1a, after Rival rather than before Decre.
            Me.Columns.Add(Me.dcBIII1aRicla)
            '
            'dcBIII1aAltreVar
            '
            Me.dcBIII1aAltreVar = New DataColumn("BIII1aAltreVar", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII1aAltreVar is seven places after BIII1a.
            Me.Columns.Add(Me.dcBIII1aAltreVar)
            '
            'dcBIII1aTotVar
            '
            Me.dcBIII1aTotVar = New DataColumn("BIII1aTotVar", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII1aTotVar is eight places after BIII1a.
            Me.Columns.Add(Me.dcBIII1aTotVar)
            '
            'dcBIII1aCosto
            '
            Me.dcBIII1aCosto = New DataColumn("BIII1aCosto", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII1aCosto is nine places after BIII1a.
            Me.Columns.Add(Me.dcBIII1aCosto)
            '
            'dcBIII1aRivalTot
            '
            Me.dcBIII1aRivalTot = New DataColumn("BIII1aRivalTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII1aRivalTot is ten places after BIII1a.
            Me.Columns.Add(Me.dcBIII1aRivalTot)
            '
            'dcBIII1aSvalTot
            '
            Me.dcBIII1aSvalTot = New DataColumn("BIII1aSvalTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII1aSvalTot is eleven places after BIII1a and ends the block, so BIII1b lands 12
            ' places after BIII1a.
            Me.Columns.Add(Me.dcBIII1aSvalTot)
            '
            'dcBIII1b
            '
            Me.dcBIII1b = New DataColumn("BIII1b", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII1b is 12 places after BIII1a; each later letter block adds another 12.
            Me.Columns.Add(Me.dcBIII1b)
            '
            'dcQ_BIII1b
            '
            Me.dcQ_BIII1b = New DataColumn("Q_BIII1b", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q_BIII1b follows BIII1b directly.
            Me.Columns.Add(Me.dcQ_BIII1b)
            '
            'dcBIII1bIncre
            '
            Me.dcBIII1bIncre = New DataColumn("BIII1bIncre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII1bIncre is 12 places after BIII1aIncre.
            Me.Columns.Add(Me.dcBIII1bIncre)
            '
            'dcBIII1bDecre
            '
            Me.dcBIII1bDecre = New DataColumn("BIII1bDecre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII1bDecre is three places after BIII1b.
            Me.Columns.Add(Me.dcBIII1bDecre)
            '
            'dcBIII1bSval
            '
            Me.dcBIII1bSval = New DataColumn("BIII1bSval", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII1bSval is four places after BIII1b.
            Me.Columns.Add(Me.dcBIII1bSval)
            '
            'dcBIII1bRival
            '
            Me.dcBIII1bRival = New DataColumn("BIII1bRival", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII1bRival is five places after BIII1b.
            Me.Columns.Add(Me.dcBIII1bRival)
            '
            'dcBIII1bRicla
            '
            Me.dcBIII1bRicla = New DataColumn("BIII1bRicla", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII1bRicla is six places after BIII1b.
            Me.Columns.Add(Me.dcBIII1bRicla)
            '
            'dcBIII1bAltreVar
            '
            Me.dcBIII1bAltreVar = New DataColumn("BIII1bAltreVar", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII1bAltreVar is seven places after BIII1b.
            Me.Columns.Add(Me.dcBIII1bAltreVar)
            '
            'dcBIII1bTotVar
            '
            Me.dcBIII1bTotVar = New DataColumn("BIII1bTotVar", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII1bTotVar is eight places after BIII1b.
            Me.Columns.Add(Me.dcBIII1bTotVar)
            '
            'dcBIII1bCosto
            '
            Me.dcBIII1bCosto = New DataColumn("BIII1bCosto", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII1bCosto is nine places after BIII1b.
            Me.Columns.Add(Me.dcBIII1bCosto)
            '
            'dcBIII1bRivalTot
            '
            Me.dcBIII1bRivalTot = New DataColumn("BIII1bRivalTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII1bRivalTot is ten places after BIII1b.
            Me.Columns.Add(Me.dcBIII1bRivalTot)
            '
            'dcBIII1bSvalTot
            '
            Me.dcBIII1bSvalTot = New DataColumn("BIII1bSvalTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII1bSvalTot ends the b block.
            Me.Columns.Add(Me.dcBIII1bSvalTot)
            '
            'dcBIII1c
            '
            Me.dcBIII1c = New DataColumn("BIII1c", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII1c is 24 places after BIII1a.
            Me.Columns.Add(Me.dcBIII1c)
            '
            'dcQ_BIII1c
            '
            Me.dcQ_BIII1c = New DataColumn("Q_BIII1c", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q_BIII1c follows BIII1c directly.
            Me.Columns.Add(Me.dcQ_BIII1c)
            '
            'dcBIII1cIncre
            '
            Me.dcBIII1cIncre = New DataColumn("BIII1cIncre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII1cIncre is two places after BIII1c.
            Me.Columns.Add(Me.dcBIII1cIncre)
            '
            'dcBIII1cDecre
            '
            Me.dcBIII1cDecre = New DataColumn("BIII1cDecre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII1cDecre is three places after BIII1c.
            Me.Columns.Add(Me.dcBIII1cDecre)
            '
            'dcBIII1cSval
            '
            Me.dcBIII1cSval = New DataColumn("BIII1cSval", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII1cSval is four places after BIII1c.
            Me.Columns.Add(Me.dcBIII1cSval)
            '
            'dcBIII1cRival
            '
            Me.dcBIII1cRival = New DataColumn("BIII1cRival", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII1cRival is five places after BIII1c.
            Me.Columns.Add(Me.dcBIII1cRival)
            '
            'dcBIII1cRicla
            '
            Me.dcBIII1cRicla = New DataColumn("BIII1cRicla", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII1cRicla is six places after BIII1c.
            Me.Columns.Add(Me.dcBIII1cRicla)
            '
            'dcBIII1cAltreVar
            '
            Me.dcBIII1cAltreVar = New DataColumn("BIII1cAltreVar", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII1cAltreVar is seven places after BIII1c.
            Me.Columns.Add(Me.dcBIII1cAltreVar)
            '
            'dcBIII1cTotVar
            '
            Me.dcBIII1cTotVar = New DataColumn("BIII1cTotVar", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII1cTotVar is eight places after BIII1c.
            Me.Columns.Add(Me.dcBIII1cTotVar)
            '
            'dcBIII1cCosto
            '
            Me.dcBIII1cCosto = New DataColumn("BIII1cCosto", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII1cCosto is nine places after BIII1c.
            Me.Columns.Add(Me.dcBIII1cCosto)
            '
            'dcBIII1cRivalTot
            '
            Me.dcBIII1cRivalTot = New DataColumn("BIII1cRivalTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII1cRivalTot is ten places after BIII1c.
            Me.Columns.Add(Me.dcBIII1cRivalTot)
            '
            'dcBIII1cSvalTot
            '
            Me.dcBIII1cSvalTot = New DataColumn("BIII1cSvalTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII1cSvalTot ends the c block.
            Me.Columns.Add(Me.dcBIII1cSvalTot)
            '
            'dcBIII1d
            '
            Me.dcBIII1d = New DataColumn("BIII1d", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII1d is 36 places after BIII1a.
            Me.Columns.Add(Me.dcBIII1d)
            '
            'dcQ_BIII1d
            '
            Me.dcQ_BIII1d = New DataColumn("Q_BIII1d", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q_BIII1d follows BIII1d directly.
            Me.Columns.Add(Me.dcQ_BIII1d)
            '
            'dcBIII1dIncre
            '
            Me.dcBIII1dIncre = New DataColumn("BIII1dIncre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII1dIncre is two places after BIII1d.
            Me.Columns.Add(Me.dcBIII1dIncre)
            '
            'dcBIII1dDecre
            '
            Me.dcBIII1dDecre = New DataColumn("BIII1dDecre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII1dDecre is three places after BIII1d.
            Me.Columns.Add(Me.dcBIII1dDecre)
            '
            'dcBIII1dSval
            '
            Me.dcBIII1dSval = New DataColumn("BIII1dSval", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII1dSval is four places after BIII1d.
            Me.Columns.Add(Me.dcBIII1dSval)
            '
            'dcBIII1dRival
            '
            Me.dcBIII1dRival = New DataColumn("BIII1dRival", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII1dRival is five places after BIII1d.
            Me.Columns.Add(Me.dcBIII1dRival)
            '
            'dcBIII1dRicla
            '
            Me.dcBIII1dRicla = New DataColumn("BIII1dRicla", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII1dRicla is six places after BIII1d.
            Me.Columns.Add(Me.dcBIII1dRicla)
            '
            'dcBIII1dAltreVar
            '
            Me.dcBIII1dAltreVar = New DataColumn("BIII1dAltreVar", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII1dAltreVar is seven places after BIII1d.
            Me.Columns.Add(Me.dcBIII1dAltreVar)
            '
            'dcBIII1dTotVar
            '
            Me.dcBIII1dTotVar = New DataColumn("BIII1dTotVar", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII1dTotVar is eight places after BIII1d.
            Me.Columns.Add(Me.dcBIII1dTotVar)
            '
            'dcBIII1dCosto
            '
            Me.dcBIII1dCosto = New DataColumn("BIII1dCosto", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII1dCosto is nine places after BIII1d.
            Me.Columns.Add(Me.dcBIII1dCosto)
            '
            'dcBIII1dRivalTot
            '
            Me.dcBIII1dRivalTot = New DataColumn("BIII1dRivalTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII1dRivalTot is ten places after BIII1d.
            Me.Columns.Add(Me.dcBIII1dRivalTot)
            '
            'dcBIII1dSvalTot
            '
            Me.dcBIII1dSvalTot = New DataColumn("BIII1dSvalTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII1dSvalTot ends the d block; the dbis block starts directly after it.
            Me.Columns.Add(Me.dcBIII1dSvalTot)
            '
            'dcBIII1dbis
            '
            Me.dcBIII1dbis = New DataColumn("BIII1dbis", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII1dbis shares the prefix BIII1d with the block before it. A
            ' StartsWith("BIII1d") test catches both blocks' columns, and likewise for the
            ' BIII2d and CII5 names below.
            Me.Columns.Add(Me.dcBIII1dbis)
            '
            'dcQ_BIII1dbis
            '
            Me.dcQ_BIII1dbis = New DataColumn("Q_BIII1dbis", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q_BIII1dbis follows BIII1dbis directly; BIII1dbis is 48 places after BIII1a.
            Me.Columns.Add(Me.dcQ_BIII1dbis)
            '
            'dcBIII1dbisIncre
            '
            Me.dcBIII1dbisIncre = New DataColumn("BIII1dbisIncre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII1dbisIncre is two places after BIII1dbis.
            Me.Columns.Add(Me.dcBIII1dbisIncre)
            '
            'dcBIII1dbisDecre
            '
            Me.dcBIII1dbisDecre = New DataColumn("BIII1dbisDecre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII1dbisDecre is three places after BIII1dbis.
            Me.Columns.Add(Me.dcBIII1dbisDecre)
            '
            'dcBIII1dbisSval
            '
            Me.dcBIII1dbisSval = New DataColumn("BIII1dbisSval", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII1dbisSval is four places after BIII1dbis.
            Me.Columns.Add(Me.dcBIII1dbisSval)
            '
            'dcBIII1dbisRival
            '
            Me.dcBIII1dbisRival = New DataColumn("BIII1dbisRival", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII1dbisRival is five places after BIII1dbis.
            Me.Columns.Add(Me.dcBIII1dbisRival)
            '
            'dcBIII1dbisRicla
            '
            Me.dcBIII1dbisRicla = New DataColumn("BIII1dbisRicla", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII1dbisRicla is six places after BIII1dbis.
            Me.Columns.Add(Me.dcBIII1dbisRicla)
            '
            'dcBIII1dbisAltreVar
            '
            Me.dcBIII1dbisAltreVar = New DataColumn("BIII1dbisAltreVar", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII1dbisAltreVar is seven places after BIII1dbis.
            Me.Columns.Add(Me.dcBIII1dbisAltreVar)
            '
            'dcBIII1dbisTotVar
            '
            Me.dcBIII1dbisTotVar = New DataColumn("BIII1dbisTotVar", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII1dbisTotVar is eight places after BIII1dbis.
            Me.Columns.Add(Me.dcBIII1dbisTotVar)
            '
            'dcBIII1dbisCosto
            '
            Me.dcBIII1dbisCosto = New DataColumn("BIII1dbisCosto", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII1dbisCosto is nine places after BIII1dbis.
            Me.Columns.Add(Me.dcBIII1dbisCosto)
            '
            'dcBIII1dbisRivalTot
            '
            Me.dcBIII1dbisRivalTot = New DataColumn("BIII1dbisRivalTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII1dbisRivalTot is ten places after BIII1dbis.
            Me.Columns.Add(Me.dcBIII1dbisRivalTot)
            '
            'dcBIII1dbisSvalTot
            '
            Me.dcBIII1dbisSvalTot = New DataColumn("BIII1dbisSvalTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII1dbisSvalTot ends the fifth letter block, so BIII1 lands 60 places after BIII1a.
            Me.Columns.Add(Me.dcBIII1dbisSvalTot)
            '
            'dcBIII1
            '
            Me.dcBIII1 = New DataColumn("BIII1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII1 repeats the 12-column letter-block shape and comes after all five letter
            ' blocks. It is stored, and the table does not sum a to dbis into it.
            Me.Columns.Add(Me.dcBIII1)
            '
            'dcQ_BIII1
            '
            Me.dcQ_BIII1 = New DataColumn("Q_BIII1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q_BIII1 follows BIII1 directly, like the Q_ columns of the letter blocks.
            Me.Columns.Add(Me.dcQ_BIII1)
            '
            'dcBIII1Incre
            '
            Me.dcBIII1Incre = New DataColumn("BIII1Incre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII1Incre is two places after BIII1.
            Me.Columns.Add(Me.dcBIII1Incre)
            '
            'dcBIII1Decre
            '
            Me.dcBIII1Decre = New DataColumn("BIII1Decre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII1Decre is three places after BIII1.
            Me.Columns.Add(Me.dcBIII1Decre)
            '
            'dcBIII1Sval
            '
            Me.dcBIII1Sval = New DataColumn("BIII1Sval", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII1Sval is four places after BIII1.
            Me.Columns.Add(Me.dcBIII1Sval)
            '
            'dcBIII1Rival
            '
            Me.dcBIII1Rival = New DataColumn("BIII1Rival", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII1Rival is five places after BIII1.
            Me.Columns.Add(Me.dcBIII1Rival)
            '
            'dcBIII1Ricla
            '
            Me.dcBIII1Ricla = New DataColumn("BIII1Ricla", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII1Ricla is six places after BIII1.
            Me.Columns.Add(Me.dcBIII1Ricla)
            '
            'dcBIII1AltreVar
            '
            Me.dcBIII1AltreVar = New DataColumn("BIII1AltreVar", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII1AltreVar is seven places after BIII1.
            Me.Columns.Add(Me.dcBIII1AltreVar)
            '
            'dcBIII1TotVar
            '
            Me.dcBIII1TotVar = New DataColumn("BIII1TotVar", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII1TotVar is eight places after BIII1.
            Me.Columns.Add(Me.dcBIII1TotVar)
            '
            'dcBIII1Costo
            '
            Me.dcBIII1Costo = New DataColumn("BIII1Costo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII1Costo is nine places after BIII1.
            Me.Columns.Add(Me.dcBIII1Costo)
            '
            'dcBIII1RivalTot
            '
            Me.dcBIII1RivalTot = New DataColumn("BIII1RivalTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII1RivalTot is ten places after BIII1.
            Me.Columns.Add(Me.dcBIII1RivalTot)
            '
            'dcBIII1SvalTot
            '
            Me.dcBIII1SvalTot = New DataColumn("BIII1SvalTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII1SvalTot ends the BIII1 block; BIII3 follows directly, 72 places after BIII1a.
            Me.Columns.Add(Me.dcBIII1SvalTot)
            '
            'dcBIII3
            '
            Me.dcBIII3 = New DataColumn("BIII3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII3 follows BIII1 directly with the same 12-column shape. The BIII2 columns
            ' use a different five-column shape and are added later, from BIII2a onward.
            Me.Columns.Add(Me.dcBIII3)
            '
            'dcQ_BIII3
            '
            Me.dcQ_BIII3 = New DataColumn("Q_BIII3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q_BIII3 follows BIII3 directly.
            Me.Columns.Add(Me.dcQ_BIII3)
            '
            'dcBIII3Incre
            '
            Me.dcBIII3Incre = New DataColumn("BIII3Incre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII3Incre is two places after BIII3.
            Me.Columns.Add(Me.dcBIII3Incre)
            '
            'dcBIII3Decre
            '
            Me.dcBIII3Decre = New DataColumn("BIII3Decre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII3Decre is three places after BIII3.
            Me.Columns.Add(Me.dcBIII3Decre)
            '
            'dcBIII3Sval
            '
            Me.dcBIII3Sval = New DataColumn("BIII3Sval", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII3Sval is four places after BIII3.
            Me.Columns.Add(Me.dcBIII3Sval)
            '
            'dcBIII3Rival
            '
            Me.dcBIII3Rival = New DataColumn("BIII3Rival", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII3Rival is five places after BIII3.
            Me.Columns.Add(Me.dcBIII3Rival)
            '
            'dcBIII3Ricla
            '
            Me.dcBIII3Ricla = New DataColumn("BIII3Ricla", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII3Ricla is six places after BIII3.
            Me.Columns.Add(Me.dcBIII3Ricla)
            '
            'dcBIII3AltreVar
            '
            Me.dcBIII3AltreVar = New DataColumn("BIII3AltreVar", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII3AltreVar is seven places after BIII3.
            Me.Columns.Add(Me.dcBIII3AltreVar)
            '
            'dcBIII3TotVar
            '
            Me.dcBIII3TotVar = New DataColumn("BIII3TotVar", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII3TotVar is eight places after BIII3.
            Me.Columns.Add(Me.dcBIII3TotVar)
            '
            'dcBIII3Costo
            '
            Me.dcBIII3Costo = New DataColumn("BIII3Costo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII3Costo is nine places after BIII3.
            Me.Columns.Add(Me.dcBIII3Costo)
            '
            'dcBIII3RivalTot
            '
            Me.dcBIII3RivalTot = New DataColumn("BIII3RivalTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII3RivalTot is ten places after BIII3.
            Me.Columns.Add(Me.dcBIII3RivalTot)
            '
            'dcBIII3SvalTot
            '
            Me.dcBIII3SvalTot = New DataColumn("BIII3SvalTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII3SvalTot ends the BIII3 block.
            Me.Columns.Add(Me.dcBIII3SvalTot)
            '
            'dcBIII4
            '
            Me.dcBIII4 = New DataColumn("BIII4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII4 is 12 places after BIII3 and 84 places after BIII1a, the last block of this
            ' shape.
            Me.Columns.Add(Me.dcBIII4)
            '
            'dcQ_BIII4
            '
            Me.dcQ_BIII4 = New DataColumn("Q_BIII4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q_BIII4 follows BIII4 directly.
            Me.Columns.Add(Me.dcQ_BIII4)
            '
            'dcBIII4Incre
            '
            Me.dcBIII4Incre = New DataColumn("BIII4Incre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII4Incre is two places after BIII4.
            Me.Columns.Add(Me.dcBIII4Incre)
            '
            'dcBIII4Decre
            '
            Me.dcBIII4Decre = New DataColumn("BIII4Decre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII4Decre is three places after BIII4.
            Me.Columns.Add(Me.dcBIII4Decre)
            '
            'dcBIII4Sval
            '
            Me.dcBIII4Sval = New DataColumn("BIII4Sval", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII4Sval is four places after BIII4.
            Me.Columns.Add(Me.dcBIII4Sval)
            '
            'dcBIII4Rival
            '
            Me.dcBIII4Rival = New DataColumn("BIII4Rival", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII4Rival is five places after BIII4.
            Me.Columns.Add(Me.dcBIII4Rival)
            '
            'dcBIII4Ricla
            '
            Me.dcBIII4Ricla = New DataColumn("BIII4Ricla", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII4Ricla is six places after BIII4.
            Me.Columns.Add(Me.dcBIII4Ricla)
            '
            'dcBIII4AltreVar
            '
            Me.dcBIII4AltreVar = New DataColumn("BIII4AltreVar", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII4AltreVar is seven places after BIII4.
            Me.Columns.Add(Me.dcBIII4AltreVar)
            '
            'dcBIII4TotVar
            '
            Me.dcBIII4TotVar = New DataColumn("BIII4TotVar", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII4TotVar is eight places after BIII4.
            Me.Columns.Add(Me.dcBIII4TotVar)
            '
            'dcBIII4Costo
            '
            Me.dcBIII4Costo = New DataColumn("BIII4Costo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII4Costo is nine places after BIII4.
            Me.Columns.Add(Me.dcBIII4Costo)
            '
            'dcBIII4RivalTot
            '
            Me.dcBIII4RivalTot = New DataColumn("BIII4RivalTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII4RivalTot is ten places after BIII4.
            Me.Columns.Add(Me.dcBIII4RivalTot)
            '
            'dcBIII4SvalTot
            '
            Me.dcBIII4SvalTot = New DataColumn("BIII4SvalTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII4SvalTot ends the last 12-column block; CommentoBIII comes next.
            Me.Columns.Add(Me.dcBIII4SvalTot)
            '
            'dcCommentoBIII
            '
            Me.dcCommentoBIII = New DataColumn("CommentoBIII", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CommentoBIII is added between the BIII4 block and the BIII run, so it is not
            ' grouped with the other BIII columns by ordinal.
            Me.dcCommentoBIII.MaxLength = 11
            ' CommentoBIII is directly followed by BIIIIncre, so the comment separates the BIII4
            ' block from the BIII run by exactly one column.
            Me.Columns.Add(Me.dcCommentoBIII)
            '
            'dcBIIIIncre
            '
            Me.dcBIIIIncre = New DataColumn("BIIIIncre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIIIIncre starts the BIII run: Incre, Decre, Sval, Rival, Ricla, AltreVar,
            ' TotVar, Costo, RivalTot and SvalTot. No column is named plain BIII, and this run
            ' has no Q_ column. The only other BIII-level column is BIIITot, added near the
            ' start.
            Me.Columns.Add(Me.dcBIIIIncre)
            '
            'dcBIIIDecre
            '
            Me.dcBIIIDecre = New DataColumn("BIIIDecre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIIIDecre follows BIIIIncre directly, the same order as in the letter blocks.
            Me.Columns.Add(Me.dcBIIIDecre)
            '
            'dcBIIISval
            '
            Me.dcBIIISval = New DataColumn("BIIISval", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIIISval is two places after BIIIIncre.
            Me.Columns.Add(Me.dcBIIISval)
            '
            'dcBIIIRival
            '
            Me.dcBIIIRival = New DataColumn("BIIIRival", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIIIRival is three places after BIIIIncre.
            Me.Columns.Add(Me.dcBIIIRival)
            '
            'dcBIIIRicla
            '
            Me.dcBIIIRicla = New DataColumn("BIIIRicla", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIIIRicla is four places after BIIIIncre.
            Me.Columns.Add(Me.dcBIIIRicla)
            '
            'dcBIIIAltreVar
            '
            Me.dcBIIIAltreVar = New DataColumn("BIIIAltreVar", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIIIAltreVar is five places after BIIIIncre.
            Me.Columns.Add(Me.dcBIIIAltreVar)
            '
            'dcBIIITotVar
            '
            Me.dcBIIITotVar = New DataColumn("BIIITotVar", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIIITotVar is six places after BIIIIncre.
            Me.Columns.Add(Me.dcBIIITotVar)
            '
            'dcBIIICosto
            '
            Me.dcBIIICosto = New DataColumn("BIIICosto", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIIICosto is seven places after BIIIIncre.
            Me.Columns.Add(Me.dcBIIICosto)
            '
            'dcBIIIRivalTot
            '
            Me.dcBIIIRivalTot = New DataColumn("BIIIRivalTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIIIRivalTot is eight places after BIIIIncre.
            Me.Columns.Add(Me.dcBIIIRivalTot)
            '
            'dcBIIISvalTot
            '
            Me.dcBIIISvalTot = New DataColumn("BIIISvalTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIIISvalTot ends the ten-column BIII run; BTotIncre follows directly.
            Me.Columns.Add(Me.dcBIIISvalTot)
            '
            'dcBTotIncre
            '
            Me.dcBTotIncre = New DataColumn("BTotIncre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The BTot movement run orders bridator columns Incre, Decre, Ammo, Sval, Rival, Ricla.
            ' That differs from both the BI and BIII blocks, so positions cannot be shared
            ' with either.
            Me.Columns.Add(Me.dcBTotIncre)
            '
            'dcBTotDecre
            '
            Me.dcBTotDecre = New DataColumn("BTotDecre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BTotDecre follows BTotIncre directly.
            Me.Columns.Add(Me.dcBTotDecre)
            '
            'dcBTotAmmo
            '
            Me.dcBTotAmmo = New DataColumn("BTotAmmo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BTotAmmo is two places after BTotIncre; the BIII run has no Ammo, while BTot does.
            Me.Columns.Add(Me.dcBTotAmmo)
            '
            'dcBTotSval
            '
            Me.dcBTotSval = New DataColumn("BTotSval", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BTotSval is three places after BTotIncre.
            Me.Columns.Add(Me.dcBTotSval)
            '
            'dcBTotRival
            '
            Me.dcBTotRival = New DataColumn("BTotRival", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BTotRival is four places after BTotIncre.
            Me.Columns.Add(Me.dcBTotRival)
            '
            'dcBTotRicla
            '
            Me.dcBTotRicla = New DataColumn("BTotRicla", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BTotRicla is five places after BTotIncre, the last movement column.
            Me.Columns.Add(Me.dcBTotRicla)
            '
            'dcBTotAltreVar
            '
            Me.dcBTotAltreVar = New DataColumn("BTotAltreVar", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BTotAltreVar is six places after BTotIncre.
            Me.Columns.Add(Me.dcBTotAltreVar)
            '
            'dcBTotTotVar
            '
            Me.dcBTotTotVar = New DataColumn("BTotTotVar", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BTotTotVar is seven places after BTotIncre.
            Me.Columns.Add(Me.dcBTotTotVar)
            '
            'dcBTotCosto
            '
            Me.dcBTotCosto = New DataColumn("BTotCosto", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BTotCosto is eight places after BTotIncre.
            Me.Columns.Add(Me.dcBTotCosto)
            '
            'dcBTotRivalTot
            '
            Me.dcBTotRivalTot = New DataColumn("BTotRivalTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BTotRivalTot is nine places after BTotIncre.
            Me.Columns.Add(Me.dcBTotRivalTot)
            '
            'dcBTotSvalTot
            '
            Me.dcBTotSvalTot = New DataColumn("BTotSvalTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BTotSvalTot is ten places after BTotIncre.
            Me.Columns.Add(Me.dcBTotSvalTot)
            '
            'dcBTotAmmoTot
            '
            Me.dcBTotAmmoTot = New DataColumn("BTotAmmoTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BTotAmmoTot comes after BTotSvalTot, while in the BI and BII blocks AmmoTot
            ' comes before SvalTot.
            Me.Columns.Add(Me.dcBTotAmmoTot)
            '
            'dcCommentoMovImmo
            '
            Me.dcCommentoMovImmo = New DataColumn("CommentoMovImmo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CommentoMovImmo is capped at 11 characters.
            Me.dcCommentoMovImmo.MaxLength = 11
            ' CommentoMovImmo follows the BTot run and pairs by name with IntroMovImmo, added
            ' before the BI blocks.
            Me.Columns.Add(Me.dcCommentoMovImmo)
            '
            'dcCommentoImmo
            '
            Me.dcCommentoImmo = New DataColumn("CommentoImmo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CommentoImmo is capped at 11 characters.
            Me.dcCommentoImmo.MaxLength = 11
            ' CommentoImmo pairs by name with IntroImmo.
            Me.Columns.Add(Me.dcCommentoImmo)
            '
            'dcIntroBIII2
            '
            Me.dcIntroBIII2 = New DataColumn("IntroBIII2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' IntroBIII2 is capped at 11 characters.
            Me.dcIntroBIII2.MaxLength = 11
            ' IntroBIII2 directly precedes BIII2a.
            Me.Columns.Add(Me.dcIntroBIII2)
            '
            'dcBIII2a
            '
            Me.dcBIII2a = New DataColumn("BIII2a", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Each BIII2 letter has five columns: the value, bridator Var, then Entro, Oltre and
            ' Oltre5. All five are stored independently, and nothing checks that the three
            ' splits relate to the value. A BIII2a of 1,000 with splits of 600, 300 and 0 is
            ' accepted as it is.
            Me.Columns.Add(Me.dcBIII2a)
            '
            'dcBIII2aVar
            '
            Me.dcBIII2aVar = New DataColumn("BIII2aVar", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII2aVar is one place after BIII2a.
            Me.Columns.Add(Me.dcBIII2aVar)
            '
            'dcBIII2aEntro
            '
            Me.dcBIII2aEntro = New DataColumn("BIII2aEntro", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII2aEntro is two places after BIII2a.
            Me.Columns.Add(Me.dcBIII2aEntro)
            '
            'dcBIII2aOltre
            '
            Me.dcBIII2aOltre = New DataColumn("BIII2aOltre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII2aOltre is three places after BIII2a.
            Me.Columns.Add(Me.dcBIII2aOltre)
            '
            'dcBIII2aOltre5
            '
            Me.dcBIII2aOltre5 = New DataColumn("BIII2aOltre5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII2aOltre5 ends the a letter, four places after BIII2a.
            Me.Columns.Add(Me.dcBIII2aOltre5)
            '
            'dcBIII2b
            '
            Me.dcBIII2b = New DataColumn("BIII2b", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII2b is five places after BIII2a; each BIII2 letter is five places after the one
            ' before.
            Me.Columns.Add(Me.dcBIII2b)
            '
            'dcBIII2bVar
            '
            Me.dcBIII2bVar = New DataColumn("BIII2bVar", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII2bVar is one place after BIII2b.
            Me.Columns.Add(Me.dcBIII2bVar)
            '
            'dcBIII2bEntro
            '
            Me.dcBIII2bEntro = New DataColumn("BIII2bEntro", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII2bEntro is two places after BIII2b.
            Me.Columns.Add(Me.dcBIII2bEntro)
            '
            'dcBIII2bOltre
            '
            Me.dcBIII2bOltre = New DataColumn("BIII2bOltre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII2bOltre is three places after BIII2b.
            Me.Columns.Add(Me.dcBIII2bOltre)
            '
            'dcBIII2bOltre5
            '
            Me.dcBIII2bOltre5 = New DataColumn("BIII2bOltre5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII2bOltre5 ends the b letter.
            Me.Columns.Add(Me.dcBIII2bOltre5)
            '
            'dcBIII2c
            '
            Me.dcBIII2c = New DataColumn("BIII2c", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII2c is ten places after BIII2a.
            Me.Columns.Add(Me.dcBIII2c)
            '
            'dcBIII2cVar
            '
            Me.dcBIII2cVar = New DataColumn("BIII2cVar", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII2cVar is one place after BIII2c.
            Me.Columns.Add(Me.dcBIII2cVar)
            '
            'dcBIII2cEntro
            '
            Me.dcBIII2cEntro = New DataColumn("BIII2cEntro", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII2cEntro is two places after BIII2c.
            Me.Columns.Add(Me.dcBIII2cEntro)
            '
            'dcBIII2cOltre
            '
            Me.dcBIII2cOltre = New DataColumn("BIII2cOltre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII2cOltre is three places after BIII2c.
            Me.Columns.Add(Me.dcBIII2cOltre)
            '
            'dcBIII2cOltre5
            '
            Me.dcBIII2cOltre5 = New DataColumn("BIII2cOltre5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII2cOltre5 ends the c letter.
            Me.Columns.Add(Me.dcBIII2cOltre5)
            '
            'dcBIII2d
            '
            Me.dcBIII2d = New DataColumn("BIII2d", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII2d is fifteen places after BIII2a.
            Me.Columns.Add(Me.dcBIII2d)
            '
            'dcBIII2dVar
            '
            Me.dcBIII2dVar = New DataColumn("BIII2dVar", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII2dVar is one place after BIII2d.
            Me.Columns.Add(Me.dcBIII2dVar)
            '
            'dcBIII2dEntro
            '
            Me.dcBIII2dEntro = New DataColumn("BIII2dEntro", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII2dEntro is two places after BIII2d.
            Me.Columns.Add(Me.dcBIII2dEntro)
            '
            'dcBIII2dOltre
            '
            Me.dcBIII2dOltre = New DataColumn("BIII2dOltre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII2dOltre is three places after BIII2d.
            Me.Columns.Add(Me.dcBIII2dOltre)
            '
            'dcBIII2dOltre5
            '
            Me.dcBIII2dOltre5 = New DataColumn("BIII2dOltre5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII2dOltre5 ends the d letter.
            Me.Columns.Add(Me.dcBIII2dOltre5)
            '
            'dcBIII2dbis
            '
            Me.dcBIII2dbis = New DataColumn("BIII2dbis", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII2dbis is twenty places after BIII2a.
            Me.Columns.Add(Me.dcBIII2dbis)
            '
            'dcBIII2dbisVar
            '
            Me.dcBIII2dbisVar = New DataColumn("BIII2dbisVar", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII2dbisVar is one place after BIII2dbis.
            Me.Columns.Add(Me.dcBIII2dbisVar)
            '
            'dcBIII2dbisEntro
            '
            Me.dcBIII2dbisEntro = New DataColumn("BIII2dbisEntro", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII2dbisEntro is two places after BIII2dbis.
            Me.Columns.Add(Me.dcBIII2dbisEntro)
            '
            'dcBIII2dbisOltre
            '
            Me.dcBIII2dbisOltre = New DataColumn("BIII2dbisOltre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII2dbisOltre is three places after BIII2dbis.
            Me.Columns.Add(Me.dcBIII2dbisOltre)
            '
            'dcBIII2dbisOltre5
            '
            Me.dcBIII2dbisOltre5 = New DataColumn("BIII2dbisOltre5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII2dbisOltre5 ends the last letter; BIII2 is 25 places after BIII2a.
            Me.Columns.Add(Me.dcBIII2dbisOltre5)
            '
            'dcBIII2
            '
            Me.dcBIII2 = New DataColumn("BIII2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII2 and bridator four companions come after the dbis letter and hold stored
            ' figures. No expression sums the letter columns into them.
            Me.Columns.Add(Me.dcBIII2)
            '
            'dcBIII2Var
            '
            Me.dcBIII2Var = New DataColumn("BIII2Var", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII2Var is one place after BIII2.
            Me.Columns.Add(Me.dcBIII2Var)
            '
            'dcBIII2Entro
            '
            Me.dcBIII2Entro = New DataColumn("BIII2Entro", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII2Entro is two places after BIII2.
            Me.Columns.Add(Me.dcBIII2Entro)
            '
            'dcBIII2Oltre
            '
            Me.dcBIII2Oltre = New DataColumn("BIII2Oltre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII2Oltre is three places after BIII2.
            Me.Columns.Add(Me.dcBIII2Oltre)
            '
            'dcBIII2Oltre5
            '
            Me.dcBIII2Oltre5 = New DataColumn("BIII2Oltre5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIII2Oltre5 ends the BIII2 total group; the FndSval set follows directly.
            Me.Columns.Add(Me.dcBIII2Oltre5)
            '
            'dcValIniFndSvalBIII2
            '
            Me.dcValIniFndSvalBIII2 = New DataColumn("ValIniFndSvalBIII2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' ValIniFndSvalBIII2, CalcValIniFSvalBIII2, IncludiFndSvalBIII2,
            ' IncreFndSvalBIII2, DecreFndSvalBIII2 and ValFinFndSvalBIII2 form one set.
            ' ValFinFndSvalBIII2 is stored, not derived from the three figures before it.
            Me.Columns.Add(Me.dcValIniFndSvalBIII2)
            '
            'dcCalcValIniFSvalBIII2
            '
            Me.dcCalcValIniFSvalBIII2 = New DataColumn("CalcValIniFSvalBIII2", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' The Calc column writes FSval where bridator neighbours write FndSval, so the names
            ' cannot be built from one shared stem.
            Me.Columns.Add(Me.dcCalcValIniFSvalBIII2)
            '
            'dcIncludiFndSvalBIII2
            '
            Me.dcIncludiFndSvalBIII2 = New DataColumn("IncludiFndSvalBIII2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' IncludiFndSvalBIII2 is a one-character string, whereas the Calc column just
            ' before it is Int16.
            Me.dcIncludiFndSvalBIII2.MaxLength = 1
            ' IncludiFndSvalBIII2 comes between the Calc flag and the Incre amount, so flags and
            ' amounts are interleaved in this set.
            Me.Columns.Add(Me.dcIncludiFndSvalBIII2)
            '
            'dcIncreFndSvalBIII2
            '
            Me.dcIncreFndSvalBIII2 = New DataColumn("IncreFndSvalBIII2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' IncreFndSvalBIII2 is three places after ValIniFndSvalBIII2.
            Me.Columns.Add(Me.dcIncreFndSvalBIII2)
            '
            'dcDecreFndSvalBIII2
            '
            Me.dcDecreFndSvalBIII2 = New DataColumn("DecreFndSvalBIII2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' DecreFndSvalBIII2 is four places after ValIniFndSvalBIII2.
            Me.Columns.Add(Me.dcDecreFndSvalBIII2)
            '
            'dcValFinFndSvalBIII2
            '
            Me.dcValFinFndSvalBIII2 = New DataColumn("ValFinFndSvalBIII2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' ValFinFndSvalBIII2 keeps whatever was written to it. Changing ValIniFndSvalBIII2
            ' by 50 does not move it.
            Me.Columns.Add(Me.dcValFinFndSvalBIII2)
            '
            'dcCommentoBIII2
            '
            Me.dcCommentoBIII2 = New DataColumn("CommentoBIII2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CommentoBIII2 is capped at 11 characters.
            Me.dcCommentoBIII2.MaxLength = 11
            ' CommentoBIII2 follows the FndSval set, not the BIII2 amounts directly.
            Me.Columns.Add(Me.dcCommentoBIII2)
            '
            'dcIntroPartContr
            '
            Me.dcIntroPartContr = New DataColumn("IntroPartContr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' IntroPartContr is capped at 11 characters.
            Me.dcIntroPartContr.MaxLength = 11
            ' IntroPartContr opens a three-column Intro, Tot, Commento group.
            Me.Columns.Add(Me.dcIntroPartContr)
            '
            'dcTotPartContr
            '
            Me.dcTotPartContr = New DataColumn("TotPartContr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' TotPartContr is a stored Int64 between two 11-character texts. The same layout
            ' repeats for TotPartColl and for the AC variants.
            Me.Columns.Add(Me.dcTotPartContr)
            '
            'dcCommentoPartContr
            '
            Me.dcCommentoPartContr = New DataColumn("CommentoPartContr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CommentoPartContr is capped at 11 characters.
            Me.dcCommentoPartContr.MaxLength = 11
            ' CommentoPartContr is two places after IntroPartContr.
            Me.Columns.Add(Me.dcCommentoPartContr)
            '
            'dcIntroPartColl
            '
            Me.dcIntroPartColl = New DataColumn("IntroPartColl", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' IntroPartColl is capped at 11 characters.
            Me.dcIntroPartColl.MaxLength = 11
            ' IntroPartColl is three places after IntroPartContr, since the groups have three
            ' columns each.
            Me.Columns.Add(Me.dcIntroPartColl)
            '
            'dcTotPartColl
            '
            Me.dcTotPartColl = New DataColumn("TotPartColl", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' TotPartColl is three places after TotPartContr and stored independently of it.
            Me.Columns.Add(Me.dcTotPartColl)
            '
            'dcCommentoPartColl
            '
            Me.dcCommentoPartColl = New DataColumn("CommentoPartColl", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CommentoPartColl is capped at 11 characters.
            Me.dcCommentoPartColl.MaxLength = 11
            ' CommentoPartColl closes the second three-column group.
            Me.Columns.Add(Me.dcCommentoPartColl)
            '
            'dcIntroCreImmGeo
            '
            Me.dcIntroCreImmGeo = New DataColumn("IntroCreImmGeo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' IntroCreImmGeo is capped at 11 characters.
            Me.dcIntroCreImmGeo.MaxLength = 11
            ' IntroCreImmGeo is followed directly by its Commento, with no amount column between
            ' them.
            Me.Columns.Add(Me.dcIntroCreImmGeo)
            '
            'dcCommentoCreImmGeo
            '
            Me.dcCommentoCreImmGeo = New DataColumn("CommentoCreImmGeo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CommentoCreImmGeo is capped at 11 characters.
            Me.dcCommentoCreImmGeo.MaxLength = 11
            ' CommentoCreImmGeo directly precedes Q_BIII2a; fifteen columns separate BIII2Oltre5
            ' from Q_BIII2a: six FndSval columns, CommentoBIII2, two three-column groups and the
            ' two CreImmGeo texts.
            Me.Columns.Add(Me.dcCommentoCreImmGeo)
            '
            'dcQ_BIII2a
            '
            Me.dcQ_BIII2a = New DataColumn("Q_BIII2a", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The Q_ columns for BIII2 letters are added here, long after their value columns.
            ' In the BI and BII blocks each Q_ column follows bridator value directly, so a Q_
            ' ordinal cannot be found from the value column's position.
            Me.Columns.Add(Me.dcQ_BIII2a)
            '
            'dcQ_BIII2b
            '
            Me.dcQ_BIII2b = New DataColumn("Q_BIII2b", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q_BIII2b follows Q_BIII2a directly.
            Me.Columns.Add(Me.dcQ_BIII2b)
            '
            'dcQ_BIII2c
            '
            Me.dcQ_BIII2c = New DataColumn("Q_BIII2c", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q_BIII2c is two places after Q_BIII2a.
            Me.Columns.Add(Me.dcQ_BIII2c)
            '
            'dcQ_BIII2d
            '
            Me.dcQ_BIII2d = New DataColumn("Q_BIII2d", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q_BIII2d is three places after Q_BIII2a.
            Me.Columns.Add(Me.dcQ_BIII2d)
            '
            'dcQ_BIII2dbis
            '
            Me.dcQ_BIII2dbis = New DataColumn("Q_BIII2dbis", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q_BIII2dbis ends the five Q_ columns; there is no Q_BIII2 for the total.
            Me.Columns.Add(Me.dcQ_BIII2dbis)
            '
            'dcIntroCreRetro
            '
            Me.dcIntroCreRetro = New DataColumn("IntroCreRetro", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' IntroCreRetro, like the other Intro texts, is capped at 11 characters.
            Me.dcIntroCreRetro.MaxLength = 11
            ' IntroCreRetro directly precedes CreRetroContr.
            Me.Columns.Add(Me.dcIntroCreRetro)
            '
            'dcCreRetroContr
            '
            Me.dcCreRetroContr = New DataColumn("CreRetroContr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CreRetroContr to CreRetroAltri are five independent Int64 values.
            Me.Columns.Add(Me.dcCreRetroContr)
            '
            'dcCreRetroColl
            '
            Me.dcCreRetroColl = New DataColumn("CreRetroColl", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CreRetroColl is one place after CreRetroContr.
            Me.Columns.Add(Me.dcCreRetroColl)
            '
            'dcCreRetroCranti
            '
            Me.dcCreRetroCranti = New DataColumn("CreRetroCranti", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The middle item is spelled CreRetroCranti here, while the later pair uses
            ' CreCantiValCont and CreCantiFair. These names must be matched exactly, not by
            ' pattern.
            Me.Columns.Add(Me.dcCreRetroCranti)
            '
            'dcCreRetroControllo
            '
            Me.dcCreRetroControllo = New DataColumn("CreRetroControllo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CreRetroControllo and CreRetroContr are two different Int64 columns. A lookup by
            ' a shortened name picks only the exact match.
            Me.Columns.Add(Me.dcCreRetroControllo)
            '
            'dcCreRetroAltri
            '
            Me.dcCreRetroAltri = New DataColumn("CreRetroAltri", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CreRetroAltri is the last of the five CreRetro items.
            Me.Columns.Add(Me.dcCreRetroAltri)
            '
            'dcCreRetroTot
            '
            Me.dcCreRetroTot = New DataColumn("CreRetroTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CreRetroTot is stored and is not summed from the five CreRetro columns before
            ' it.
            Me.Columns.Add(Me.dcCreRetroTot)
            '
            'dcCommentoCreRetro
            '
            Me.dcCommentoCreRetro = New DataColumn("CommentoCreRetro", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CommentoCreRetro is capped at 11 characters.
            Me.dcCommentoCreRetro.MaxLength = 11
            ' CommentoCreRetro closes the CreRetro group, directly after CreRetroTot.
            Me.Columns.Add(Me.dcCommentoCreRetro)
            '
            'dcIntroValImmoFin
            '
            Me.dcIntroValImmoFin = New DataColumn("IntroValImmoFin", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' IntroValImmoFin is capped at 11 characters.
            Me.dcIntroValImmoFin.MaxLength = 11
            ' IntroValImmoFin directly precedes the first ValCont and Fair pair.
            Me.Columns.Add(Me.dcIntroValImmoFin)
            '
            'dcPartContrValCont
            '
            Me.dcPartContrValCont = New DataColumn("PartContrValCont", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' From here to AlTitoliFair, each item has a ValCont column followed by a Fair
            ' column. The two are stored independently and may differ.
            Me.Columns.Add(Me.dcPartContrValCont)
            '
            'dcPartContrFair
            '
            Me.dcPartContrFair = New DataColumn("PartContrFair", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' PartContrFair is one place after PartContrValCont; every Fair column in this run is
            ' one place after its ValCont.
            Me.Columns.Add(Me.dcPartContrFair)
            '
            'dcPartSottoValCont
            '
            Me.dcPartSottoValCont = New DataColumn("PartSottoValCont", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' PartSottoValCont is two places after PartContrValCont, since each item takes two
            ' columns.
            Me.Columns.Add(Me.dcPartSottoValCont)
            '
            'dcPartSottoFair
            '
            Me.dcPartSottoFair = New DataColumn("PartSottoFair", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' PartSottoFair is stored independently of PartSottoValCont.
            Me.Columns.Add(Me.dcPartSottoFair)
            '
            'dcPartAltreValCont
            '
            Me.dcPartAltreValCont = New DataColumn("PartAltreValCont", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' PartAltreValCont is four places after PartContrValCont.
            Me.Columns.Add(Me.dcPartAltreValCont)
            '
            'dcPartAltreFair
            '
            Me.dcPartAltreFair = New DataColumn("PartAltreFair", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' PartAltreFair ends the three Part items.
            Me.Columns.Add(Me.dcPartAltreFair)
            '
            'dcCreContrValCont
            '
            Me.dcCreContrValCont = New DataColumn("CreContrValCont", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CreContrValCont is six places after PartContrValCont.
            Me.Columns.Add(Me.dcCreContrValCont)
            '
            'dcCreContrFair
            '
            Me.dcCreContrFair = New DataColumn("CreContrFair", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CreContrFair is one place after CreContrValCont.
            Me.Columns.Add(Me.dcCreContrFair)
            '
            'dcCreCollValCont
            '
            Me.dcCreCollValCont = New DataColumn("CreCollValCont", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CreCollValCont is eight places after PartContrValCont.
            Me.Columns.Add(Me.dcCreCollValCont)
            '
            'dcCreCollFair
            '
            Me.dcCreCollFair = New DataColumn("CreCollFair", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CreCollFair is one place after CreCollValCont.
            Me.Columns.Add(Me.dcCreCollFair)
            '
            'dcCreCantiValCont
            '
            Me.dcCreCantiValCont = New DataColumn("CreCantiValCont", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CreCantiValCont and CreCantiFair use Canti, unlike CreRetroCranti above.
            Me.Columns.Add(Me.dcCreCantiValCont)
            '
            'dcCreCantiFair
            '
            Me.dcCreCantiFair = New DataColumn("CreCantiFair", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CreCantiFair is one place after CreCantiValCont.
            Me.Columns.Add(Me.dcCreCantiFair)
            '
            'dcCreAltriValCont
            '
            Me.dcCreAltriValCont = New DataColumn("CreAltriValCont", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CreAltriValCont is twelve places after PartContrValCont.
            Me.Columns.Add(Me.dcCreAltriValCont)
            '
            'dcCreAltriFair
            '
            Me.dcCreAltriFair = New DataColumn("CreAltriFair", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CreAltriFair is one place after CreAltriValCont.
            Me.Columns.Add(Me.dcCreAltriFair)
            '
            'dcCreSottoValCont
            '
            Me.dcCreSottoValCont = New DataColumn("CreSottoValCont", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CreSottoValCont is fourteen places after PartContrValCont.
            Me.Columns.Add(Me.dcCreSottoValCont)
            '
            'dcCreSottoFair
            '
            Me.dcCreSottoFair = New DataColumn("CreSottoFair", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CreSottoFair is one place after CreSottoValCont.
            Me.Columns.Add(Me.dcCreSottoFair)
            '
            'dcAlTitoliValCont
            '
            Me.dcAlTitoliValCont = New DataColumn("AlTitoliValCont", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' AlTitoliValCont and AlTitoliFair close the ValCont and Fair pairs.
            Me.Columns.Add(Me.dcAlTitoliValCont)
            '
            'dcAlTitoliFair
            '
            Me.dcAlTitoliFair = New DataColumn("AlTitoliFair", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' AlTitoliFair is the last of nine pairs, 17 places after PartContrValCont.
            Me.Columns.Add(Me.dcAlTitoliFair)
            '
            'dcCommentoValImmoFin
            '
            Me.dcCommentoValImmoFin = New DataColumn("CommentoValImmoFin", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CommentoValImmoFin is capped at 11 characters.
            Me.dcCommentoValImmoFin.MaxLength = 11
            ' CommentoValImmoFin pairs with IntroValImmoFin and closes the ValCont and Fair run.
            Me.Columns.Add(Me.dcCommentoValImmoFin)
            '
            'dcCommentoImmoFin
            '
            Me.dcCommentoImmoFin = New DataColumn("CommentoImmoFin", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CommentoImmoFin is capped at 11 characters.
            Me.dcCommentoImmoFin.MaxLength = 11
            ' CommentoImmoFin pairs with IntroImmFin by position, though the names differ in
            ' spelling.
            Me.Columns.Add(Me.dcCommentoImmoFin)
            '
            'dcIntroC
            '
            Me.dcIntroC = New DataColumn("IntroC", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' IntroC is capped at 11 characters.
            Me.dcIntroC.MaxLength = 11
            ' IntroC directly precedes IntroCI, so two Intro texts open the C part, as with
            ' IntroImmFin and IntroBIII.
            Me.Columns.Add(Me.dcIntroC)
            '
            'dcIntroCI
            '
            Me.dcIntroCI = New DataColumn("IntroCI", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' IntroCI is capped at 11 characters.
            Me.dcIntroCI.MaxLength = 11
            ' IntroCI directly precedes CI1.
            Me.Columns.Add(Me.dcIntroCI)
            '
            'dcCI1
            '
            Me.dcCI1 = New DataColumn("CI1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The CI block pairs each value with a Var column and has no Q_, Entro or Oltre
            ' columns.
            Me.Columns.Add(Me.dcCI1)
            '
            'dcCI1Var
            '
            Me.dcCI1Var = New DataColumn("CI1Var", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CI1Var is one place after CI1; each CI<n>Var is one place after its value.
            Me.Columns.Add(Me.dcCI1Var)
            '
            'dcCI2
            '
            Me.dcCI2 = New DataColumn("CI2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CI2 is two places after CI1, since each CI item takes two columns.
            Me.Columns.Add(Me.dcCI2)
            '
            'dcCI2Var
            '
            Me.dcCI2Var = New DataColumn("CI2Var", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CI2Var is one place after CI2.
            Me.Columns.Add(Me.dcCI2Var)
            '
            'dcCI3
            '
            Me.dcCI3 = New DataColumn("CI3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CI3 is four places after CI1.
            Me.Columns.Add(Me.dcCI3)
            '
            'dcCI3Var
            '
            Me.dcCI3Var = New DataColumn("CI3Var", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CI3Var is one place after CI3.
            Me.Columns.Add(Me.dcCI3Var)
            '
            'dcCI4
            '
            Me.dcCI4 = New DataColumn("CI4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CI4 is six places after CI1.
            Me.Columns.Add(Me.dcCI4)
            '
            'dcCI4Var
            '
            Me.dcCI4Var = New DataColumn("CI4Var", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CI4Var is one place after CI4.
            Me.Columns.Add(Me.dcCI4Var)
            '
            'dcCI5
            '
            Me.dcCI5 = New DataColumn("CI5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CI5 is eight places after CI1.
            Me.Columns.Add(Me.dcCI5)
            '
            'dcCI5Var
            '
            Me.dcCI5Var = New DataColumn("CI5Var", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CI5Var ends the CI items.
            Me.Columns.Add(Me.dcCI5Var)
            '
            'dcCI
            '
            Me.dcCI = New DataColumn("CI", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CI and CIVar are stored and are not summed from CI1 to CI5.
            Me.Columns.Add(Me.dcCI)
            '
            'dcCIVar
            '
            Me.dcCIVar = New DataColumn("CIVar", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CIVar is one place after CI and is not summed from CI1Var to CI5Var.
            Me.Columns.Add(Me.dcCIVar)
            '
            'dcCommentoCI
            '
            Me.dcCommentoCI = New DataColumn("CommentoCI", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CommentoCI is capped at 11 characters.
            Me.dcCommentoCI.MaxLength = 11
            ' CommentoCI closes the CI block and is directly followed by IntroCII.
            Me.Columns.Add(Me.dcCommentoCI)
            '
            'dcIntroCII
            '
            Me.dcIntroCII = New DataColumn("IntroCII", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' IntroCII is capped at 11 characters.
            Me.dcIntroCII.MaxLength = 11
            ' IntroCII is followed by a second text, IntroCIIVar, before CII1.
            Me.Columns.Add(Me.dcIntroCII)
            '
            'dcIntroCIIVar
            '
            Me.dcIntroCIIVar = New DataColumn("IntroCIIVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' IntroCIIVar is an 11-character text column, even though every other Var column
            ' in the table is Int64.
            Me.dcIntroCIIVar.MaxLength = 11
            ' IntroCIIVar directly precedes CII1, so the CII index groups start two places after
            ' IntroCII.
            Me.Columns.Add(Me.dcIntroCIIVar)
            '
            'dcCII1
            '
            Me.dcCII1 = New DataColumn("CII1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Each CII index has five columns in the order value, Var, Entro, Oltre, Oltre5,
            ' the same shape as a BIII2 letter. The exceptions are CII5bis, with two extra
            ' Decimal columns, and CII5ter, with only two columns.
            Me.Columns.Add(Me.dcCII1)
            '
            'dcCII1Var
            '
            Me.dcCII1Var = New DataColumn("CII1Var", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CII1Var is one place after CII1.
            Me.Columns.Add(Me.dcCII1Var)
            '
            'dcCII1Entro
            '
            Me.dcCII1Entro = New DataColumn("CII1Entro", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CII1Entro is two places after CII1.
            Me.Columns.Add(Me.dcCII1Entro)
            '
            'dcCII1Oltre
            '
            Me.dcCII1Oltre = New DataColumn("CII1Oltre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CII1Oltre is three places after CII1.
            Me.Columns.Add(Me.dcCII1Oltre)
            '
            'dcCII1Oltre5
            '
            Me.dcCII1Oltre5 = New DataColumn("CII1Oltre5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CII1Oltre5 is four places after CII1 and ends the group.
            Me.Columns.Add(Me.dcCII1Oltre5)
            '
            'dcCII2
            '
            Me.dcCII2 = New DataColumn("CII2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CII2 is five places after CII1.
            Me.Columns.Add(Me.dcCII2)
            '
            'dcCII2Var
            '
            Me.dcCII2Var = New DataColumn("CII2Var", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CII2Var is one place after CII2.
            Me.Columns.Add(Me.dcCII2Var)
            '
            'dcCII2Entro
            '
            Me.dcCII2Entro = New DataColumn("CII2Entro", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CII2Entro is two places after CII2.
            Me.Columns.Add(Me.dcCII2Entro)
            '
            'dcCII2Oltre
            '
            Me.dcCII2Oltre = New DataColumn("CII2Oltre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CII2Oltre is three places after CII2.
            Me.Columns.Add(Me.dcCII2Oltre)
            '
            'dcCII2Oltre5
            '
            Me.dcCII2Oltre5 = New DataColumn("CII2Oltre5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CII2Oltre5 ends the CII2 group.
            Me.Columns.Add(Me.dcCII2Oltre5)
            '
            'dcCII3
            '
            Me.dcCII3 = New DataColumn("CII3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CII3 is ten places after CII1.
            Me.Columns.Add(Me.dcCII3)
            '
            'dcCII3Var
            '
            Me.dcCII3Var = New DataColumn("CII3Var", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CII3Var is one place after CII3.
            Me.Columns.Add(Me.dcCII3Var)
            '
            'dcCII3Entro
            '
            Me.dcCII3Entro = New DataColumn("CII3Entro", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CII3Entro is two places after CII3.
            Me.Columns.Add(Me.dcCII3Entro)
            '
            'dcCII3Oltre
            '
            Me.dcCII3Oltre = New DataColumn("CII3Oltre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CII3Oltre is three places after CII3.
            Me.Columns.Add(Me.dcCII3Oltre)
            '
            'dcCII3Oltre5
            '
            Me.dcCII3Oltre5 = New DataColumn("CII3Oltre5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CII3Oltre5 ends the CII3 group.
            Me.Columns.Add(Me.dcCII3Oltre5)
            '
            'dcCII4
            '
            Me.dcCII4 = New DataColumn("CII4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CII4 is fifteen places after CII1.
            Me.Columns.Add(Me.dcCII4)
            '
            'dcCII4Var
            '
            Me.dcCII4Var = New DataColumn("CII4Var", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CII4Var is one place after CII4.
            Me.Columns.Add(Me.dcCII4Var)
            '
            'dcCII4Entro
            '
            Me.dcCII4Entro = New DataColumn("CII4Entro", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CII4Entro is two places after CII4.
            Me.Columns.Add(Me.dcCII4Entro)
            '
            'dcCII4Oltre
            '
            Me.dcCII4Oltre = New DataColumn("CII4Oltre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CII4Oltre is three places after CII4.
            Me.Columns.Add(Me.dcCII4Oltre)
            '
            'dcCII4Oltre5
            '
            Me.dcCII4Oltre5 = New DataColumn("CII4Oltre5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CII4Oltre5 ends the CII4 group.
            Me.Columns.Add(Me.dcCII4Oltre5)
            '
            'dcCII5
            '
            Me.dcCII5 = New DataColumn("CII5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CII5 is twenty places after CII1, the last index with the plain five-column shape
            ' before the bis, ter and quater variants.
            Me.Columns.Add(Me.dcCII5)
            '
            'dcCII5Var
            '
            Me.dcCII5Var = New DataColumn("CII5Var", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CII5Var is one place after CII5.
            Me.Columns.Add(Me.dcCII5Var)
            '
            'dcCII5Entro
            '
            Me.dcCII5Entro = New DataColumn("CII5Entro", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CII5Entro is two places after CII5.
            Me.Columns.Add(Me.dcCII5Entro)
            '
            'dcCII5Oltre
            '
            Me.dcCII5Oltre = New DataColumn("CII5Oltre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CII5Oltre is three places after CII5.
            Me.Columns.Add(Me.dcCII5Oltre)
            '
            'dcCII5Oltre5
            '
            Me.dcCII5Oltre5 = New DataColumn("CII5Oltre5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CII5Oltre5 ends the CII5 group.
            Me.Columns.Add(Me.dcCII5Oltre5)
            '
            'dcCII5bis
            '
            Me.dcCII5bis = New DataColumn("CII5bis", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CII5bis is 25 places after CII1 and opens a seven-column group, two wider than the
            ' others.
            Me.Columns.Add(Me.dcCII5bis)
            '
            'dcCII5bisVar
            '
            Me.dcCII5bisVar = New DataColumn("CII5bisVar", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CII5bisVar is one place after CII5bis.
            Me.Columns.Add(Me.dcCII5bisVar)
            '
            'dcCII5bisEntroCont
            '
            Me.dcCII5bisEntroCont = New DataColumn("CII5bisEntroCont", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' CII5bis breaks the pattern of the other CII indices. Two Decimal columns,
            ' CII5bisEntroCont and CII5bisEntroImp, come between CII5bisVar and the Int64
            ' Entro, Oltre and Oltre5. They can hold fractional values such as 12.75, which
            ' the Int64 columns cannot.
            Me.Columns.Add(Me.dcCII5bisEntroCont)
            '
            'dcCII5bisEntroImp
            '
            Me.dcCII5bisEntroImp = New DataColumn("CII5bisEntroImp", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' CII5bisEntroImp is Decimal like CII5bisEntroCont. It is a separate column from
            ' the Int64 CII5bisEntro added next.
            Me.Columns.Add(Me.dcCII5bisEntroImp)
            '
            'dcCII5bisEntro
            '
            Me.dcCII5bisEntro = New DataColumn("CII5bisEntro", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CII5bisEntro is four places after CII5bis, against two in the plain groups, because
            ' of the two Decimal columns before it.
            Me.Columns.Add(Me.dcCII5bisEntro)
            '
            'dcCII5bisOltre
            '
            Me.dcCII5bisOltre = New DataColumn("CII5bisOltre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CII5bisOltre is five places after CII5bis.
            Me.Columns.Add(Me.dcCII5bisOltre)
            '
            'dcCII5bisOltre5
            '
            Me.dcCII5bisOltre5 = New DataColumn("CII5bisOltre5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CII5bisOltre5 ends the seven-column group.
            Me.Columns.Add(Me.dcCII5bisOltre5)
            '
            'dcCII5ter
            '
            Me.dcCII5ter = New DataColumn("CII5ter", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CII5ter has only bridator value and Var columns, with no CII5terEntro, CII5terOltre
            ' or CII5terOltre5. A loop over every CII index by suffix has to skip it. Bridator Q_
            ' column does exist, added later as Q_CII5ter.
            Me.Columns.Add(Me.dcCII5ter)
            '
            'dcCII5terVar
            '
            Me.dcCII5terVar = New DataColumn("CII5terVar", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CII5terVar is one place after CII5ter and ends its two-column group.
            Me.Columns.Add(Me.dcCII5terVar)
            '
            'dcFILLER01
            '
            Me.dcFILLER01 = New DataColumn("FILLER01", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FILLER01 to FILLER03 sit between CII5terVar and CII5quater. They hold those
            ' ordinals whether or not anything writes to them.
            Me.Columns.Add(Me.dcFILLER01)
            '
            'dcFILLER02
            '
            Me.dcFILLER02 = New DataColumn("FILLER02", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FILLER02 is one place after FILLER01.
            Me.Columns.Add(Me.dcFILLER02)
            '
            'dcFILLER03
            '
            Me.dcFILLER03 = New DataColumn("FILLER03", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' FILLER03 is directly followed by CII5quater.
            Me.Columns.Add(Me.dcFILLER03)
            '
            'dcCII5quater
            '
            Me.dcCII5quater = New DataColumn("CII5quater", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CII5quater returns to the full five-column shape after CII5ter and the three
            ' FILLER columns.
            Me.Columns.Add(Me.dcCII5quater)
            '
            'dcCII5quaterVar
            '
            Me.dcCII5quaterVar = New DataColumn("CII5quaterVar", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CII5quaterVar is one place after CII5quater.
            Me.Columns.Add(Me.dcCII5quaterVar)
            '
            'dcCII5quaterEntro
            '
            Me.dcCII5quaterEntro = New DataColumn("CII5quaterEntro", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CII5quaterEntro is two places after CII5quater.
            Me.Columns.Add(Me.dcCII5quaterEntro)
            '
            'dcCII5quaterOltre
            '
            Me.dcCII5quaterOltre = New DataColumn("CII5quaterOltre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CII5quaterOltre is three places after CII5quater.
            Me.Columns.Add(Me.dcCII5quaterOltre)
            '
            'dcCII5quaterOltre5
            '
            Me.dcCII5quaterOltre5 = New DataColumn("CII5quaterOltre5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CII5quaterOltre5 ends the last CII index group.
            Me.Columns.Add(Me.dcCII5quaterOltre5)
            '
            'dcCII
            '
            Me.dcCII = New DataColumn("CII", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CII and bridator Var, Entro, Oltre and Oltre5 are stored values. The table does not
            ' add up the CII index columns into them.
            Me.Columns.Add(Me.dcCII)
            '
            'dcCIIVar
            '
            Me.dcCIIVar = New DataColumn("CIIVar", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CIIVar is one place after CII.
            Me.Columns.Add(Me.dcCIIVar)
            '
            'dcCIIEntro
            '
            Me.dcCIIEntro = New DataColumn("CIIEntro", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CIIEntro is a different column from CIIEntroA, added near the start, and from
            ' CIIEntro_Flag, added near the end.
            Me.Columns.Add(Me.dcCIIEntro)
            '
            'dcCIIOltre
            '
            Me.dcCIIOltre = New DataColumn("CIIOltre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CIIOltre is three places after CII.
            Me.Columns.Add(Me.dcCIIOltre)
            '
            'dcCIIOltre5
            '
            Me.dcCIIOltre5 = New DataColumn("CIIOltre5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CIIOltre5 ends the CII total group.
            Me.Columns.Add(Me.dcCIIOltre5)
            '
            'dcValIniFndSvalCII
            '
            Me.dcValIniFndSvalCII = New DataColumn("ValIniFndSvalCII", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' This set mirrors the BIII2 one: ValIni, Calc, Includi, Incre, Decre, ValFin.
            ' ValFinFndSvalCII is stored and is not derived.
            Me.Columns.Add(Me.dcValIniFndSvalCII)
            '
            'dcCalcValIniFSvalCII
            '
            Me.dcCalcValIniFSvalCII = New DataColumn("CalcValIniFSvalCII", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' As in the BIII2 set, the Calc name uses FSval while the others use FndSval.
            Me.Columns.Add(Me.dcCalcValIniFSvalCII)
            '
            'dcIncludiFndSvalCII
            '
            Me.dcIncludiFndSvalCII = New DataColumn("IncludiFndSvalCII", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' IncludiFndSvalCII is capped at one character.
            Me.dcIncludiFndSvalCII.MaxLength = 1
            ' IncludiFndSvalCII is two places after ValIniFndSvalCII, the same position
            ' IncludiFndSvalBIII2 has in its set.
            Me.Columns.Add(Me.dcIncludiFndSvalCII)
            '
            'dcIncreFndSvalCII
            '
            Me.dcIncreFndSvalCII = New DataColumn("IncreFndSvalCII", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' IncreFndSvalCII is three places after ValIniFndSvalCII.
            Me.Columns.Add(Me.dcIncreFndSvalCII)
            '
            'dcDecreFndSvalCII
            '
            Me.dcDecreFndSvalCII = New DataColumn("DecreFndSvalCII", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' DecreFndSvalCII is four places after ValIniFndSvalCII.
            Me.Columns.Add(Me.dcDecreFndSvalCII)
            '
            'dcValFinFndSvalCII
            '
            Me.dcValFinFndSvalCII = New DataColumn("ValFinFndSvalCII", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' ValFinFndSvalCII is five places after ValIniFndSvalCII and ends the set.
            Me.Columns.Add(Me.dcValFinFndSvalCII)
            '
            'dcCommentoCIIVar
            '
            Me.dcCommentoCIIVar = New DataColumn("CommentoCIIVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CommentoCIIVar is capped at 11 characters.
            Me.dcCommentoCIIVar.MaxLength = 11
            ' CommentoCIIVar pairs by name with IntroCIIVar.
            Me.Columns.Add(Me.dcCommentoCIIVar)
            '
            'dcIntroCIIGeo
            '
            Me.dcIntroCIIGeo = New DataColumn("IntroCIIGeo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' IntroCIIGeo is capped at 11 characters.
            Me.dcIntroCIIGeo.MaxLength = 11
            ' IntroCIIGeo is followed directly by its Commento, like the CreImmGeo pair.
            Me.Columns.Add(Me.dcIntroCIIGeo)
            '
            'dcCommentoCIIGeo
            '
            Me.dcCommentoCIIGeo = New DataColumn("CommentoCIIGeo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CommentoCIIGeo is capped at 11 characters.
            Me.dcCommentoCIIGeo.MaxLength = 11
            ' CommentoCIIGeo directly precedes the Q_CII run.
            Me.Columns.Add(Me.dcCommentoCIIGeo)
            '
            'dcQ_CII1
            '
            Me.dcQ_CII1 = New DataColumn("Q_CII1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q_CII1 to Q_CII5quater are grouped here, away from their value columns.
            ' Q_CII5ter exists even though CII5ter has no split columns.
            Me.Columns.Add(Me.dcQ_CII1)
            '
            'dcQ_CII2
            '
            Me.dcQ_CII2 = New DataColumn("Q_CII2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q_CII2 is one place after Q_CII1.
            Me.Columns.Add(Me.dcQ_CII2)
            '
            'dcQ_CII3
            '
            Me.dcQ_CII3 = New DataColumn("Q_CII3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q_CII3 is two places after Q_CII1.
            Me.Columns.Add(Me.dcQ_CII3)
            '
            'dcQ_CII4
            '
            Me.dcQ_CII4 = New DataColumn("Q_CII4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q_CII4 is three places after Q_CII1.
            Me.Columns.Add(Me.dcQ_CII4)
            '
            'dcQ_CII5
            '
            Me.dcQ_CII5 = New DataColumn("Q_CII5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q_CII5 is four places after Q_CII1.
            Me.Columns.Add(Me.dcQ_CII5)
            '
            'dcQ_CII5bis
            '
            Me.dcQ_CII5bis = New DataColumn("Q_CII5bis", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q_CII5bis is five places after Q_CII1.
            Me.Columns.Add(Me.dcQ_CII5bis)
            '
            'dcQ_CII5ter
            '
            Me.dcQ_CII5ter = New DataColumn("Q_CII5ter", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q_CII5ter is six places after Q_CII1.
            Me.Columns.Add(Me.dcQ_CII5ter)
            '
            'dcQ_CII5quater
            '
            Me.dcQ_CII5quater = New DataColumn("Q_CII5quater", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q_CII5quater ends the eight Q_CII columns; there is no Q_CII for the total.
            Me.Columns.Add(Me.dcQ_CII5quater)
            '
            'dcIntroCIIRetro
            '
            Me.dcIntroCIIRetro = New DataColumn("IntroCIIRetro", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' IntroCIIRetro is capped at 11 characters.
            Me.dcIntroCIIRetro.MaxLength = 11
            ' IntroCIIRetro directly precedes CII1Retro.
            Me.Columns.Add(Me.dcIntroCIIRetro)
            '
            'dcCII1Retro
            '
            Me.dcCII1Retro = New DataColumn("CII1Retro", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Retro columns exist for CII1 to CII5 and CII5quater only. No column is named
            ' CII5bisRetro or CII5terRetro.
            Me.Columns.Add(Me.dcCII1Retro)
            '
            'dcCII2Retro
            '
            Me.dcCII2Retro = New DataColumn("CII2Retro", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CII2Retro is one place after CII1Retro.
            Me.Columns.Add(Me.dcCII2Retro)
            '
            'dcCII3Retro
            '
            Me.dcCII3Retro = New DataColumn("CII3Retro", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CII3Retro is two places after CII1Retro.
            Me.Columns.Add(Me.dcCII3Retro)
            '
            'dcCII4Retro
            '
            Me.dcCII4Retro = New DataColumn("CII4Retro", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CII4Retro is three places after CII1Retro.
            Me.Columns.Add(Me.dcCII4Retro)
            '
            'dcCII5Retro
            '
            Me.dcCII5Retro = New DataColumn("CII5Retro", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CII5Retro is four places after CII1Retro.
            Me.Columns.Add(Me.dcCII5Retro)
            '
            'dcCII5quaterRetro
            '
            Me.dcCII5quaterRetro = New DataColumn("CII5quaterRetro", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CII5quaterRetro directly follows CII5Retro, so code that expects bis and ter Retro
            ' columns between them finds none.
            Me.Columns.Add(Me.dcCII5quaterRetro)
            '
            'dcCIIRetro
            '
            Me.dcCIIRetro = New DataColumn("CIIRetro", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CIIRetro is stored and is not summed from the Retro columns before it.
            Me.Columns.Add(Me.dcCIIRetro)
            '
            'dcCommentoCIIRetro
            '
            Me.dcCommentoCIIRetro = New DataColumn("CommentoCIIRetro", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CommentoCIIRetro is capped at 11 characters.
            Me.dcCommentoCIIRetro.MaxLength = 11
            ' CommentoCIIRetro closes the Retro group.
            Me.Columns.Add(Me.dcCommentoCIIRetro)
            '
            'dcCommentoCII
            '
            Me.dcCommentoCII = New DataColumn("CommentoCII", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CommentoCII is capped at 11 characters.
            Me.dcCommentoCII.MaxLength = 11
            ' CommentoCII comes after every CII column, including the Q_ and Retro runs, and
            ' closes the CII part.
            Me.Columns.Add(Me.dcCommentoCII)
            '
            'dcIntroCIII
            '
            Me.dcIntroCIII = New DataColumn("IntroCIII", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' IntroCIII is capped at 11 characters.
            Me.dcIntroCIII.MaxLength = 11
            ' IntroCIII directly precedes CIII1.
            Me.Columns.Add(Me.dcIntroCIII)
            '
            'dcCIII1
            '
            Me.dcCIII1 = New DataColumn("CIII1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The CIII block pairs each value with bridator Var column.
            Me.Columns.Add(Me.dcCIII1)
            '
            'dcCIII1Var
            '
            Me.dcCIII1Var = New DataColumn("CIII1Var", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CIII1Var is one place after CIII1.
            Me.Columns.Add(Me.dcCIII1Var)
            '
            'dcCIII2
            '
            Me.dcCIII2 = New DataColumn("CIII2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CIII2 is two places after CIII1.
            Me.Columns.Add(Me.dcCIII2)
            '
            'dcCIII2Var
            '
            Me.dcCIII2Var = New DataColumn("CIII2Var", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CIII2Var is one place after CIII2.
            Me.Columns.Add(Me.dcCIII2Var)
            '
            'dcCIII3
            '
            Me.dcCIII3 = New DataColumn("CIII3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CIII3 is four places after CIII1.
            Me.Columns.Add(Me.dcCIII3)
            '
            'dcCIII3Var
            '
            Me.dcCIII3Var = New DataColumn("CIII3Var", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CIII3Var is one place after CIII3.
            Me.Columns.Add(Me.dcCIII3Var)
            '
            'dcCIII3bis
            '
            Me.dcCIII3bis = New DataColumn("CIII3bis", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CIII3bis and bridator Var come between CIII3 and CIII4 in ordinal order.
            Me.Columns.Add(Me.dcCIII3bis)
            '
            'dcCIII3bisVar
            '
            Me.dcCIII3bisVar = New DataColumn("CIII3bisVar", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CIII3bisVar is one place after CIII3bis.
            Me.Columns.Add(Me.dcCIII3bisVar)
            '
            'dcCIII4
            '
            Me.dcCIII4 = New DataColumn("CIII4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CIII4 is eight places after CIII1, not six, because the CIII3bis pair comes first.
            Me.Columns.Add(Me.dcCIII4)
            '
            'dcCIII4Var
            '
            Me.dcCIII4Var = New DataColumn("CIII4Var", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CIII4Var is one place after CIII4.
            Me.Columns.Add(Me.dcCIII4Var)
            '
            'dcCIII5
            '
            Me.dcCIII5 = New DataColumn("CIII5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CIII5 is ten places after CIII1.
            Me.Columns.Add(Me.dcCIII5)
            '
            'dcCIII5Var
            '
            Me.dcCIII5Var = New DataColumn("CIII5Var", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CIII5Var is one place after CIII5.
            Me.Columns.Add(Me.dcCIII5Var)
            '
            'dcCIII6
            '
            Me.dcCIII6 = New DataColumn("CIII6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CIII6 is twelve places after CIII1.
            Me.Columns.Add(Me.dcCIII6)
            '
            'dcCIII6Var
            '
            Me.dcCIII6Var = New DataColumn("CIII6Var", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CIII6Var is one place after CIII6.
            Me.Columns.Add(Me.dcCIII6Var)
            '
            'dcCIII7
            '
            Me.dcCIII7 = New DataColumn("CIII7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CIII7 is fourteen places after CIII1, the last CIII item; DettCIII7_Memo, added much
            ' later, is its only related text.
            Me.Columns.Add(Me.dcCIII7)
            '
            'dcCIII7Var
            '
            Me.dcCIII7Var = New DataColumn("CIII7Var", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CIII7Var ends the CIII items.
            Me.Columns.Add(Me.dcCIII7Var)
            '
            'dcCIII
            '
            Me.dcCIII = New DataColumn("CIII", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CIII and CIIIVar are stored, not summed from the CIII items.
            Me.Columns.Add(Me.dcCIII)
            '
            'dcCIIIVar
            '
            Me.dcCIIIVar = New DataColumn("CIIIVar", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CIIIVar is one place after CIII.
            Me.Columns.Add(Me.dcCIIIVar)
            '
            'dcCommentoCIII
            '
            Me.dcCommentoCIII = New DataColumn("CommentoCIII", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CommentoCIII is capped at 11 characters.
            Me.dcCommentoCIII.MaxLength = 11
            ' CommentoCIII closes the CIII block.
            Me.Columns.Add(Me.dcCommentoCIII)
            '
            'dcIntroPartContrAC
            '
            Me.dcIntroPartContrAC = New DataColumn("IntroPartContrAC", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' IntroPartContrAC is capped at 11 characters.
            Me.dcIntroPartContrAC.MaxLength = 11
            ' IntroPartContrAC opens the AC groups, which repeat the three-column layout of
            ' IntroPartContr, TotPartContr and CommentoPartContr.
            Me.Columns.Add(Me.dcIntroPartContrAC)
            '
            'dcTotPartContrAC
            '
            Me.dcTotPartContrAC = New DataColumn("TotPartContrAC", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' TotPartContrAC is a stored Int64 and is separate from TotPartContr.
            Me.Columns.Add(Me.dcTotPartContrAC)
            '
            'dcCommentoPartContrAC
            '
            Me.dcCommentoPartContrAC = New DataColumn("CommentoPartContrAC", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CommentoPartContrAC is capped at 11 characters.
            Me.dcCommentoPartContrAC.MaxLength = 11
            ' CommentoPartContrAC closes the first AC group.
            Me.Columns.Add(Me.dcCommentoPartContrAC)
            '
            'dcIntroPartCollAC
            '
            Me.dcIntroPartCollAC = New DataColumn("IntroPartCollAC", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' IntroPartCollAC is capped at 11 characters.
            Me.dcIntroPartCollAC.MaxLength = 11
            ' IntroPartCollAC is three places after IntroPartContrAC.
            Me.Columns.Add(Me.dcIntroPartCollAC)
            '
            'dcTotPartCollAC
            '
            Me.dcTotPartCollAC = New DataColumn("TotPartCollAC", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' TotPartCollAC is stored apart from TotPartColl.
            Me.Columns.Add(Me.dcTotPartCollAC)
            '
            'dcCommentoPartCollAC
            '
            Me.dcCommentoPartCollAC = New DataColumn("CommentoPartCollAC", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CommentoPartCollAC is capped at 11 characters.
            Me.dcCommentoPartCollAC.MaxLength = 11
            ' CommentoPartCollAC closes the second AC group.
            Me.Columns.Add(Me.dcCommentoPartCollAC)
            '
            'dcIntroCIV
            '
            Me.dcIntroCIV = New DataColumn("IntroCIV", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' IntroCIV is capped at 11 characters.
            Me.dcIntroCIV.MaxLength = 11
            ' IntroCIV directly precedes CIV1.
            Me.Columns.Add(Me.dcIntroCIV)
            '
            'dcCIV1
            '
            Me.dcCIV1 = New DataColumn("CIV1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CIV1 to CIV3 pair each value with a Var column, like CI and CIII.
            Me.Columns.Add(Me.dcCIV1)
            '
            'dcCIV1Var
            '
            Me.dcCIV1Var = New DataColumn("CIV1Var", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CIV1Var is one place after CIV1.
            Me.Columns.Add(Me.dcCIV1Var)
            '
            'dcCIV2
            '
            Me.dcCIV2 = New DataColumn("CIV2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CIV2 is two places after CIV1.
            Me.Columns.Add(Me.dcCIV2)
            '
            'dcCIV2Var
            '
            Me.dcCIV2Var = New DataColumn("CIV2Var", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CIV2Var is one place after CIV2.
            Me.Columns.Add(Me.dcCIV2Var)
            '
            'dcCIV3
            '
            Me.dcCIV3 = New DataColumn("CIV3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CIV3 is four places after CIV1.
            Me.Columns.Add(Me.dcCIV3)
            '
            'dcCIV3Var
            '
            Me.dcCIV3Var = New DataColumn("CIV3Var", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CIV3Var ends the CIV items.
            Me.Columns.Add(Me.dcCIV3Var)
            '
            'dcCIV
            '
            Me.dcCIV = New DataColumn("CIV", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CIV and CIVVar are stored independently of CIV1 to CIV3.
            Me.Columns.Add(Me.dcCIV)
            '
            'dcCIVVar
            '
            Me.dcCIVVar = New DataColumn("CIVVar", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CIVVar is one place after CIV.
            Me.Columns.Add(Me.dcCIVVar)
            '
            'dcCommentoCIV
            '
            Me.dcCommentoCIV = New DataColumn("CommentoCIV", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CommentoCIV is capped at 11 characters.
            Me.dcCommentoCIV.MaxLength = 11
            ' CommentoCIV closes the CIV block.
            Me.Columns.Add(Me.dcCommentoCIV)
            '
            'dcCommentoC
            '
            Me.dcCommentoC = New DataColumn("CommentoC", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CommentoC is capped at 11 characters.
            Me.dcCommentoC.MaxLength = 11
            ' CommentoC closes the whole C part, pairing with IntroC.
            Me.Columns.Add(Me.dcCommentoC)
            '
            'dcIntroD
            '
            Me.dcIntroD = New DataColumn("IntroD", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' IntroD is capped at 11 characters.
            Me.dcIntroD.MaxLength = 11
            ' IntroD directly precedes D.
            Me.Columns.Add(Me.dcIntroD)
            '
            'dcD
            '
            Me.dcD = New DataColumn("D", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' D, RateiAttivi and RiscontiAttivi each have a Var column. D is stored and not
            ' computed from the other two.
            Me.Columns.Add(Me.dcD)
            '
            'dcVarD
            '
            Me.dcVarD = New DataColumn("VarD", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' VarD puts Var before the name, unlike CI1Var or CIIIVar, so a name built as the
            ' value name plus "Var" finds no column for D.
            Me.Columns.Add(Me.dcVarD)
            '
            'dcRateiAttivi
            '
            Me.dcRateiAttivi = New DataColumn("RateiAttivi", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' RateiAttivi and bridator Var are separate from the singular RiscontoAttivo and
            ' RateoPassivo added earlier.
            Me.Columns.Add(Me.dcRateiAttivi)
            '
            'dcVarRateiAttivi
            '
            Me.dcVarRateiAttivi = New DataColumn("VarRateiAttivi", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' VarRateiAttivi also puts Var first.
            Me.Columns.Add(Me.dcVarRateiAttivi)
            '
            'dcRiscontiAttivi
            '
            Me.dcRiscontiAttivi = New DataColumn("RiscontiAttivi", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' RiscontiAttivi is two places after RateiAttivi.
            Me.Columns.Add(Me.dcRiscontiAttivi)
            '
            'dcVarRiscontiAttivi
            '
            Me.dcVarRiscontiAttivi = New DataColumn("VarRiscontiAttivi", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' VarRiscontiAttivi ends the three value and Var pairs of the D group.
            Me.Columns.Add(Me.dcVarRiscontiAttivi)
            '
            'dcQ_D
            '
            Me.dcQ_D = New DataColumn("Q_D", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q_D is added after the Var columns of the D group, not directly after D.
            Me.Columns.Add(Me.dcQ_D)
            '
            'dcIncludiDettD
            '
            Me.dcIncludiDettD = New DataColumn("IncludiDettD", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' IncludiDettD is a one-character string.
            Me.dcIncludiDettD.MaxLength = 1
            ' IncludiDettD sits between Q_D and TotDettD.
            Me.Columns.Add(Me.dcIncludiDettD)
            '
            'dcTotDettD
            '
            Me.dcTotDettD = New DataColumn("TotDettD", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' TotDettD and Q_TotDettD are stored and are not derived from D or bridator detail.
            Me.Columns.Add(Me.dcTotDettD)
            '
            'dcQ_TotDettD
            '
            Me.dcQ_TotDettD = New DataColumn("Q_TotDettD", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q_TotDettD is one place after TotDettD.
            Me.Columns.Add(Me.dcQ_TotDettD)
            '
            'dcCommentoD
            '
            Me.dcCommentoD = New DataColumn("CommentoD", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CommentoD is capped at 11 characters.
            Me.dcCommentoD.MaxLength = 11
            ' CommentoD closes the D group.
            Me.Columns.Add(Me.dcCommentoD)
            '
            'dcIntroOneri
            '
            Me.dcIntroOneri = New DataColumn("IntroOneri", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' IntroOneri is capped at 11 characters.
            Me.dcIntroOneri.MaxLength = 11
            ' IntroOneri directly precedes BI1Oneri.
            Me.Columns.Add(Me.dcIntroOneri)
            '
            'dcBI1Oneri
            '
            Me.dcBI1Oneri = New DataColumn("BI1Oneri", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI1Oneri to BI5Oneri are independent Int64 values.
            Me.Columns.Add(Me.dcBI1Oneri)
            '
            'dcBI2Oneri
            '
            Me.dcBI2Oneri = New DataColumn("BI2Oneri", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI2Oneri is one place after BI1Oneri.
            Me.Columns.Add(Me.dcBI2Oneri)
            '
            'dcBI3Oneri
            '
            Me.dcBI3Oneri = New DataColumn("BI3Oneri", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI3Oneri is two places after BI1Oneri.
            Me.Columns.Add(Me.dcBI3Oneri)
            '
            'dcBI4Oneri
            '
            Me.dcBI4Oneri = New DataColumn("BI4Oneri", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI4Oneri is three places after BI1Oneri.
            Me.Columns.Add(Me.dcBI4Oneri)
            '
            'dcBI5Oneri
            '
            Me.dcBI5Oneri = New DataColumn("BI5Oneri", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI5Oneri is four places after BI1Oneri and is the last BI index with an Oneri
            ' column.
            Me.Columns.Add(Me.dcBI5Oneri)
            '
            'dcBIAltre
            '
            Me.dcBIAltre = New DataColumn("BIAltre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Only BI1 to BI5 have an Oneri column, so BIAltre follows BI5Oneri directly.
            ' BIAltre is a different column from BIAltreVar and BIAltreVarTot.
            Me.Columns.Add(Me.dcBIAltre)
            '
            'dcBII1Oneri
            '
            Me.dcBII1Oneri = New DataColumn("BII1Oneri", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII1Oneri to BII5Oneri cover all five BII indices.
            Me.Columns.Add(Me.dcBII1Oneri)
            '
            'dcBII2Oneri
            '
            Me.dcBII2Oneri = New DataColumn("BII2Oneri", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII2Oneri is one place after BII1Oneri.
            Me.Columns.Add(Me.dcBII2Oneri)
            '
            'dcBII3Oneri
            '
            Me.dcBII3Oneri = New DataColumn("BII3Oneri", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII3Oneri is two places after BII1Oneri.
            Me.Columns.Add(Me.dcBII3Oneri)
            '
            'dcBII4Oneri
            '
            Me.dcBII4Oneri = New DataColumn("BII4Oneri", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII4Oneri is three places after BII1Oneri.
            Me.Columns.Add(Me.dcBII4Oneri)
            '
            'dcBII5Oneri
            '
            Me.dcBII5Oneri = New DataColumn("BII5Oneri", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII5Oneri ends the BII Oneri columns; there is no BIIAltre counterpart to BIAltre.
            Me.Columns.Add(Me.dcBII5Oneri)
            '
            'dcProdottiOneri
            '
            Me.dcProdottiOneri = New DataColumn("ProdottiOneri", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' ProdottiOneri, LavoriOneri, ProdFinitiOneri and AccontiOneri are stored
            ' alongside the BI and BII Oneri columns.
            Me.Columns.Add(Me.dcProdottiOneri)
            '
            'dcLavoriOneri
            '
            Me.dcLavoriOneri = New DataColumn("LavoriOneri", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' LavoriOneri is one place after ProdottiOneri.
            Me.Columns.Add(Me.dcLavoriOneri)
            '
            'dcProdFinitiOneri
            '
            Me.dcProdFinitiOneri = New DataColumn("ProdFinitiOneri", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' ProdFinitiOneri is two places after ProdottiOneri.
            Me.Columns.Add(Me.dcProdFinitiOneri)
            '
            'dcAccontiOneri
            '
            Me.dcAccontiOneri = New DataColumn("AccontiOneri", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' AccontiOneri is three places after ProdottiOneri and directly precedes TotaleOneri.
            Me.Columns.Add(Me.dcAccontiOneri)
            '
            'dcTotaleOneri
            '
            Me.dcTotaleOneri = New DataColumn("TotaleOneri", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' TotaleOneri is stored and is not summed from the Oneri columns above it.
            Me.Columns.Add(Me.dcTotaleOneri)
            '
            'dcBIOneriAbb
            '
            Me.dcBIOneriAbb = New DataColumn("BIOneriAbb", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIOneriAbb, BIIOneriAbb and RimOneriAbb are separate from the per-index Oneri
            ' columns, and the table keeps no sum between them.
            Me.Columns.Add(Me.dcBIOneriAbb)
            '
            'dcBIIOneriAbb
            '
            Me.dcBIIOneriAbb = New DataColumn("BIIOneriAbb", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIIOneriAbb is one place after BIOneriAbb.
            Me.Columns.Add(Me.dcBIIOneriAbb)
            '
            'dcRimOneriAbb
            '
            Me.dcRimOneriAbb = New DataColumn("RimOneriAbb", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' RimOneriAbb ends the three Abb columns.
            Me.Columns.Add(Me.dcRimOneriAbb)
            '
            'dcCommentoOneri
            '
            Me.dcCommentoOneri = New DataColumn("CommentoOneri", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CommentoOneri is capped at 11 characters.
            Me.dcCommentoOneri.MaxLength = 11
            ' CommentoOneri closes the Oneri group.
            Me.Columns.Add(Me.dcCommentoOneri)
            '
            'dcCommentoAttivo
            '
            Me.dcCommentoAttivo = New DataColumn("CommentoAttivo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CommentoAttivo is capped at 11 characters.
            Me.dcCommentoAttivo.MaxLength = 11
            ' CommentoAttivo is followed by the Escludi flags, so it closes the text and amount
            ' part of the layout.
            Me.Columns.Add(Me.dcCommentoAttivo)
            '
            'dcEscludiBIIIGeo
            '
            Me.dcEscludiBIIIGeo = New DataColumn("EscludiBIIIGeo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' The Escludi columns are Int16, while the Blocca, EditCampi and Includi columns
            ' are one-character strings. Assigning "S" here fails with ArgumentException,
            ' because the text cannot be stored as Int16.
            Me.Columns.Add(Me.dcEscludiBIIIGeo)
            '
            'dcEscludiBIIIRetro
            '
            Me.dcEscludiBIIIRetro = New DataColumn("EscludiBIIIRetro", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' EscludiBIIIRetro is one place after EscludiBIIIGeo.
            Me.Columns.Add(Me.dcEscludiBIIIRetro)
            '
            'dcEscludiCIIGeo
            '
            Me.dcEscludiCIIGeo = New DataColumn("EscludiCIIGeo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' EscludiCIIGeo is two places after EscludiBIIIGeo.
            Me.Columns.Add(Me.dcEscludiCIIGeo)
            '
            'dcEscludiCIIRetro
            '
            Me.dcEscludiCIIRetro = New DataColumn("EscludiCIIRetro", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' EscludiCIIRetro is three places after EscludiBIIIGeo.
            Me.Columns.Add(Me.dcEscludiCIIRetro)
            '
            'dcEscludiRatei
            '
            Me.dcEscludiRatei = New DataColumn("EscludiRatei", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' EscludiRatei is four places after EscludiBIIIGeo.
            Me.Columns.Add(Me.dcEscludiRatei)
            '
            'dcEscludiBIIIOltre5
            '
            Me.dcEscludiBIIIOltre5 = New DataColumn("EscludiBIIIOltre5", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' EscludiBIIIOltre5 is five places after EscludiBIIIGeo.
            Me.Columns.Add(Me.dcEscludiBIIIOltre5)
            '
            'dcEscludiCIIOltre5
            '
            Me.dcEscludiCIIOltre5 = New DataColumn("EscludiCIIOltre5", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' EscludiCIIOltre5 ends the seven Escludi flags, directly before BloccaB.
            Me.Columns.Add(Me.dcEscludiCIIOltre5)
            '
            'dcBloccaB
            '
            Me.dcBloccaB = New DataColumn("BloccaB", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' BloccaB is a one-character string. BloccaD has no EditCampi or Provenienza
            ' counterpart, unlike the other Blocca names.
            Me.dcBloccaB.MaxLength = 1
            ' BloccaB opens the first run of eight Blocca columns.
            Me.Columns.Add(Me.dcBloccaB)
            '
            'dcBloccaBI
            '
            Me.dcBloccaBI = New DataColumn("BloccaBI", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' BloccaBI is capped at one character.
            Me.dcBloccaBI.MaxLength = 1
            ' BloccaBI is one place after BloccaB.
            Me.Columns.Add(Me.dcBloccaBI)
            '
            'dcBloccaBII
            '
            Me.dcBloccaBII = New DataColumn("BloccaBII", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' BloccaBII is capped at one character.
            Me.dcBloccaBII.MaxLength = 1
            ' BloccaBII is two places after BloccaB.
            Me.Columns.Add(Me.dcBloccaBII)
            '
            'dcBloccaBIII134
            '
            Me.dcBloccaBIII134 = New DataColumn("BloccaBIII134", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' BloccaBIII134 is capped at one character.
            Me.dcBloccaBIII134.MaxLength = 1
            ' BloccaBIII134 is three places after BloccaB.
            Me.Columns.Add(Me.dcBloccaBIII134)
            '
            'dcBloccaBIII2
            '
            Me.dcBloccaBIII2 = New DataColumn("BloccaBIII2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' BloccaBIII2 is capped at one character.
            Me.dcBloccaBIII2.MaxLength = 1
            ' In the Blocca run BIII2 comes right after BIII134, while the EditCampi and
            ' Provenienza runs put OneriFin between them, so the three runs cannot be matched by
            ' position.
            Me.Columns.Add(Me.dcBloccaBIII2)
            '
            'dcBloccaCII
            '
            Me.dcBloccaCII = New DataColumn("BloccaCII", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' BloccaCII is capped at one character.
            Me.dcBloccaCII.MaxLength = 1
            ' BloccaCII is five places after BloccaB.
            Me.Columns.Add(Me.dcBloccaCII)
            '
            'dcBloccaD
            '
            Me.dcBloccaD = New DataColumn("BloccaD", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' BloccaD is capped at one character.
            Me.dcBloccaD.MaxLength = 1
            ' BloccaD is six places after BloccaB.
            Me.Columns.Add(Me.dcBloccaD)
            '
            'dcBloccaOneriFin
            '
            Me.dcBloccaOneriFin = New DataColumn("BloccaOneriFin", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' BloccaOneriFin is capped at one character.
            Me.dcBloccaOneriFin.MaxLength = 1
            ' BloccaOneriFin ends the first Blocca run; the rest of the Blocca columns come after
            ' the ImmobVendita group.
            Me.Columns.Add(Me.dcBloccaOneriFin)
            '
            'dcImmobVendita
            '
            Me.dcImmobVendita = New DataColumn("ImmobVendita", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' ImmobVendita and ImmobVenditaVar are Int64 values, followed by two 11-character
            ' texts.
            Me.Columns.Add(Me.dcImmobVendita)
            '
            'dcImmobVenditaVar
            '
            Me.dcImmobVenditaVar = New DataColumn("ImmobVenditaVar", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' ImmobVenditaVar is one place after ImmobVendita and stored independently of it.
            Me.Columns.Add(Me.dcImmobVenditaVar)
            '
            'dcIntroImmobVendita
            '
            Me.dcIntroImmobVendita = New DataColumn("IntroImmobVendita", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' IntroImmobVendita is capped at 11 characters.
            Me.dcIntroImmobVendita.MaxLength = 11
            ' IntroImmobVendita comes after its amounts, unlike most Intro texts, which come
            ' before.
            Me.Columns.Add(Me.dcIntroImmobVendita)
            '
            'dcCommImmobVendita
            '
            Me.dcCommImmobVendita = New DataColumn("CommImmobVendita", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CommImmobVendita is capped at 11 characters.
            Me.dcCommImmobVendita.MaxLength = 11
            ' CommImmobVendita uses the prefix Comm, not Commento, so a search for names starting
            ' with "Commento" misses it.
            Me.Columns.Add(Me.dcCommImmobVendita)
            '
            'dcDettCIII7_Memo
            '
            Me.dcDettCIII7_Memo = New DataColumn("DettCIII7_Memo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' DettCIII7_Memo is limited to 11 characters, the same as the other text columns.
            Me.dcDettCIII7_Memo.MaxLength = 11
            ' DettCIII7_Memo sits away from the CIII block, between CommImmobVendita and
            ' BloccaLocFin.
            Me.Columns.Add(Me.dcDettCIII7_Memo)
            '
            'dcBloccaLocFin
            '
            Me.dcBloccaLocFin = New DataColumn("BloccaLocFin", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' BloccaLocFin is capped at one character.
            Me.dcBloccaLocFin.MaxLength = 1
            ' BloccaLocFin, like BloccaValImm and the four Part columns after it, has no EditCampi
            ' or Provenienza counterpart.
            Me.Columns.Add(Me.dcBloccaLocFin)
            '
            'dcBloccaValImm
            '
            Me.dcBloccaValImm = New DataColumn("BloccaValImm", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' BloccaValImm is capped at one character.
            Me.dcBloccaValImm.MaxLength = 1
            ' BloccaValImm is one place after BloccaLocFin.
            Me.Columns.Add(Me.dcBloccaValImm)
            '
            'dcBloccaPartContr_I
            '
            Me.dcBloccaPartContr_I = New DataColumn("BloccaPartContr_I", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' The _I and _C Blocca columns are four separate one-character strings. Setting
            ' one does not set bridator pair.
            Me.dcBloccaPartContr_I.MaxLength = 1
            ' BloccaPartContr_I is two places after BloccaLocFin.
            Me.Columns.Add(Me.dcBloccaPartContr_I)
            '
            'dcBloccaPartColl_I
            '
            Me.dcBloccaPartColl_I = New DataColumn("BloccaPartColl_I", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' BloccaPartColl_I is capped at one character.
            Me.dcBloccaPartColl_I.MaxLength = 1
            ' The two _I columns come first and then the two _C columns, so each _C column is two
            ' places after its _I partner.
            Me.Columns.Add(Me.dcBloccaPartColl_I)
            '
            'dcBloccaPartContr_C
            '
            Me.dcBloccaPartContr_C = New DataColumn("BloccaPartContr_C", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' BloccaPartContr_C is capped at one character.
            Me.dcBloccaPartContr_C.MaxLength = 1
            ' BloccaPartContr_C is two places after BloccaPartContr_I.
            Me.Columns.Add(Me.dcBloccaPartContr_C)
            '
            'dcBloccaPartColl_C
            '
            Me.dcBloccaPartColl_C = New DataColumn("BloccaPartColl_C", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' BloccaPartColl_C is capped at one character.
            Me.dcBloccaPartColl_C.MaxLength = 1
            ' BloccaPartColl_C ends the Blocca columns.
            Me.Columns.Add(Me.dcBloccaPartColl_C)
            '
            'dcQ_BI_Abb
            '
            Me.dcQ_BI_Abb = New DataColumn("Q_BI_Abb", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q_BI_Abb, Q_BII_Abb and Q_BIII_Abb are distinct from Q_BI and Q_BII added
            ' earlier. No column named plain Q_BIII exists.
            Me.Columns.Add(Me.dcQ_BI_Abb)
            '
            'dcQ_BII_Abb
            '
            Me.dcQ_BII_Abb = New DataColumn("Q_BII_Abb", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q_BII_Abb is one place after Q_BI_Abb.
            Me.Columns.Add(Me.dcQ_BII_Abb)
            '
            'dcQ_BIII_Abb
            '
            Me.dcQ_BIII_Abb = New DataColumn("Q_BIII_Abb", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q_BIII_Abb ends the three Abb quantity columns.
            Me.Columns.Add(Me.dcQ_BIII_Abb)
            '
            'dcBITotAmmoConto
            '
            Me.dcBITotAmmoConto = New DataColumn("BITotAmmoConto", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BITotAmmoConto has no BII counterpart. After it come the UtiFndAmmo pair for BI
            ' and BII, then the UtiFndSval pair in the same order.
            Me.Columns.Add(Me.dcBITotAmmoConto)
            '
            'dcBITotUtiFndAmmo
            '
            Me.dcBITotUtiFndAmmo = New DataColumn("BITotUtiFndAmmo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BITotUtiFndAmmo is one place after BITotAmmoConto.
            Me.Columns.Add(Me.dcBITotUtiFndAmmo)
            '
            'dcBIITotUtiFndAmmo
            '
            Me.dcBIITotUtiFndAmmo = New DataColumn("BIITotUtiFndAmmo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIITotUtiFndAmmo directly follows its BI counterpart.
            Me.Columns.Add(Me.dcBIITotUtiFndAmmo)
            '
            'dcBITotUtiFndSval
            '
            Me.dcBITotUtiFndSval = New DataColumn("BITotUtiFndSval", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BITotUtiFndSval is two places after BITotUtiFndAmmo, because the two UtiFndAmmo
            ' columns come first.
            Me.Columns.Add(Me.dcBITotUtiFndSval)
            '
            'dcBIITotUtiFndSval
            '
            Me.dcBIITotUtiFndSval = New DataColumn("BIITotUtiFndSval", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIITotUtiFndSval ends the BITot and BIITot columns.
            Me.Columns.Add(Me.dcBIITotUtiFndSval)
            '
            'dcB_Ammo_Abbr_Flag
            '
            Me.dcB_Ammo_Abbr_Flag = New DataColumn("B_Ammo_Abbr_Flag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' The _Flag columns from here to BII_Sval_Ord_Flag are Int16.
            Me.Columns.Add(Me.dcB_Ammo_Abbr_Flag)
            '
            'dcB_Sval_Abbr_Flag
            '
            Me.dcB_Sval_Abbr_Flag = New DataColumn("B_Sval_Abbr_Flag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' B_Sval_Abbr_Flag is one place after B_Ammo_Abbr_Flag.
            Me.Columns.Add(Me.dcB_Sval_Abbr_Flag)
            '
            'dcBI_Ammo_Ord_Flag
            '
            Me.dcBI_Ammo_Ord_Flag = New DataColumn("BI_Ammo_Ord_Flag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' BI_Ammo_Ord_Flag is two places after B_Ammo_Abbr_Flag; the Ammo flag comes before
            ' the Sval flag in each of the three pairs.
            Me.Columns.Add(Me.dcBI_Ammo_Ord_Flag)
            '
            'dcBI_Sval_Ord_Flag
            '
            Me.dcBI_Sval_Ord_Flag = New DataColumn("BI_Sval_Ord_Flag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' BI_Sval_Ord_Flag is one place after BI_Ammo_Ord_Flag.
            Me.Columns.Add(Me.dcBI_Sval_Ord_Flag)
            '
            'dcBII_Ammo_Ord_Flag
            '
            Me.dcBII_Ammo_Ord_Flag = New DataColumn("BII_Ammo_Ord_Flag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' BII_Ammo_Ord_Flag is four places after B_Ammo_Abbr_Flag.
            Me.Columns.Add(Me.dcBII_Ammo_Ord_Flag)
            '
            'dcBII_Sval_Ord_Flag
            '
            Me.dcBII_Sval_Ord_Flag = New DataColumn("BII_Sval_Ord_Flag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' BII_Sval_Ord_Flag ends the six Int16 flags.
            Me.Columns.Add(Me.dcBII_Sval_Ord_Flag)
            '
            'dcBI1AltreVarTot
            '
            Me.dcBI1AltreVarTot = New DataColumn("BI1AltreVarTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI1AltreVarTot to BI7AltreVarTot are stored apart from BI1AltreVar to
            ' BI7AltreVar. Writing one column of a pair leaves the other unchanged.
            Me.Columns.Add(Me.dcBI1AltreVarTot)
            '
            'dcBI2AltreVarTot
            '
            Me.dcBI2AltreVarTot = New DataColumn("BI2AltreVarTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI2AltreVarTot is one place after BI1AltreVarTot.
            Me.Columns.Add(Me.dcBI2AltreVarTot)
            '
            'dcBI3AltreVarTot
            '
            Me.dcBI3AltreVarTot = New DataColumn("BI3AltreVarTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI3AltreVarTot is two places after BI1AltreVarTot.
            Me.Columns.Add(Me.dcBI3AltreVarTot)
            '
            'dcBI4AltreVarTot
            '
            Me.dcBI4AltreVarTot = New DataColumn("BI4AltreVarTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI4AltreVarTot is three places after BI1AltreVarTot.
            Me.Columns.Add(Me.dcBI4AltreVarTot)
            '
            'dcBI5AltreVarTot
            '
            Me.dcBI5AltreVarTot = New DataColumn("BI5AltreVarTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI5AltreVarTot is four places after BI1AltreVarTot.
            Me.Columns.Add(Me.dcBI5AltreVarTot)
            '
            'dcBI6AltreVarTot
            '
            Me.dcBI6AltreVarTot = New DataColumn("BI6AltreVarTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI6AltreVarTot is five places after BI1AltreVarTot.
            Me.Columns.Add(Me.dcBI6AltreVarTot)
            '
            'dcBI7AltreVarTot
            '
            Me.dcBI7AltreVarTot = New DataColumn("BI7AltreVarTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BI7AltreVarTot is six places after BI1AltreVarTot, followed directly by
            ' BIAltreVarTot.
            Me.Columns.Add(Me.dcBI7AltreVarTot)
            '
            'dcBIAltreVarTot
            '
            Me.dcBIAltreVarTot = New DataColumn("BIAltreVarTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIAltreVarTot is followed by an Int16 _Flag column. The BII group repeats this
            ' pattern after BIIAltreVarTot.
            Me.Columns.Add(Me.dcBIAltreVarTot)
            '
            'dcBIAltreVarTot_Flag
            '
            Me.dcBIAltreVarTot_Flag = New DataColumn("BIAltreVarTot_Flag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' BIAltreVarTot_Flag is Int16, so it takes small integers, not the one-character
            ' strings used by the Blocca and Includi columns.
            Me.Columns.Add(Me.dcBIAltreVarTot_Flag)
            '
            'dcBII1AltreVarTot
            '
            Me.dcBII1AltreVarTot = New DataColumn("BII1AltreVarTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII1AltreVarTot starts the BII run directly after BIAltreVarTot_Flag.
            Me.Columns.Add(Me.dcBII1AltreVarTot)
            '
            'dcBII2AltreVarTot
            '
            Me.dcBII2AltreVarTot = New DataColumn("BII2AltreVarTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII2AltreVarTot is one place after BII1AltreVarTot.
            Me.Columns.Add(Me.dcBII2AltreVarTot)
            '
            'dcBII3AltreVarTot
            '
            Me.dcBII3AltreVarTot = New DataColumn("BII3AltreVarTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII3AltreVarTot is two places after BII1AltreVarTot.
            Me.Columns.Add(Me.dcBII3AltreVarTot)
            '
            'dcBII4AltreVarTot
            '
            Me.dcBII4AltreVarTot = New DataColumn("BII4AltreVarTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII4AltreVarTot is three places after BII1AltreVarTot.
            Me.Columns.Add(Me.dcBII4AltreVarTot)
            '
            'dcBII5AltreVarTot
            '
            Me.dcBII5AltreVarTot = New DataColumn("BII5AltreVarTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BII5AltreVarTot is four places after BII1AltreVarTot.
            Me.Columns.Add(Me.dcBII5AltreVarTot)
            '
            'dcBIIAltreVarTot
            '
            Me.dcBIIAltreVarTot = New DataColumn("BIIAltreVarTot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' BIIAltreVarTot is stored; the table does not sum BII1AltreVarTot to BII5AltreVarTot
            ' into it.
            Me.Columns.Add(Me.dcBIIAltreVarTot)
            '
            'dcBIIAltreVarTot_Flag
            '
            Me.dcBIIAltreVarTot_Flag = New DataColumn("BIIAltreVarTot_Flag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' BIIAltreVarTot_Flag is Int16, like BIAltreVarTot_Flag.
            Me.Columns.Add(Me.dcBIIAltreVarTot_Flag)
            '
            'dcBAltreVarTot_Flag
            '
            Me.dcBAltreVarTot_Flag = New DataColumn("BAltreVarTot_Flag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' BAltreVarTot_Flag has no BAltreVarTot column beside it; it is a standalone Int16.
            Me.Columns.Add(Me.dcBAltreVarTot_Flag)
            '
            'dcCIIEntro_Flag
            '
            Me.dcCIIEntro_Flag = New DataColumn("CIIEntro_Flag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' CIIEntro_Flag, CIIEntroA_Flag, CIIOltre_Flag and CIIOltreA_Flag are Int16
            ' columns separate from the Int64 CIIEntroA and CIIOltreA added near the start.
            Me.Columns.Add(Me.dcCIIEntro_Flag)
            '
            'dcCIIEntroA_Flag
            '
            Me.dcCIIEntroA_Flag = New DataColumn("CIIEntroA_Flag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' CIIEntroA_Flag is one place after CIIEntro_Flag.
            Me.Columns.Add(Me.dcCIIEntroA_Flag)
            '
            'dcCIIOltre_Flag
            '
            Me.dcCIIOltre_Flag = New DataColumn("CIIOltre_Flag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' CIIOltre_Flag is two places after CIIEntro_Flag.
            Me.Columns.Add(Me.dcCIIOltre_Flag)
            '
            'dcCIIOltreA_Flag
            '
            Me.dcCIIOltreA_Flag = New DataColumn("CIIOltreA_Flag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' CIIOltreA_Flag ends the four CII split flags.
            Me.Columns.Add(Me.dcCIIOltreA_Flag)
            '
            'dcPrincReda
            '
            Me.dcPrincReda = New DataColumn("PrincReda", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' PrincReda, CasiEcc, CambioPrincipi, CorrezioneErrori, ProbCompara,
            ' CriValApplicati and AltreInfo each accept 11 characters at most.
            Me.dcPrincReda.MaxLength = 11
            ' PrincReda opens a run of seven text columns.
            Me.Columns.Add(Me.dcPrincReda)
            '
            'dcCasiEcc
            '
            Me.dcCasiEcc = New DataColumn("CasiEcc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CasiEcc is capped at 11 characters.
            Me.dcCasiEcc.MaxLength = 11
            ' CasiEcc is one place after PrincReda.
            Me.Columns.Add(Me.dcCasiEcc)
            '
            'dcCambioPrincipi
            '
            Me.dcCambioPrincipi = New DataColumn("CambioPrincipi", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CambioPrincipi is capped at 11 characters.
            Me.dcCambioPrincipi.MaxLength = 11
            ' CambioPrincipi is two places after PrincReda.
            Me.Columns.Add(Me.dcCambioPrincipi)
            '
            'dcCorrezioneErrori
            '
            Me.dcCorrezioneErrori = New DataColumn("CorrezioneErrori", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CorrezioneErrori is capped at 11 characters.
            Me.dcCorrezioneErrori.MaxLength = 11
            ' CorrezioneErrori is three places after PrincReda.
            Me.Columns.Add(Me.dcCorrezioneErrori)
            '
            'dcProbCompara
            '
            Me.dcProbCompara = New DataColumn("ProbCompara", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' ProbCompara is capped at 11 characters.
            Me.dcProbCompara.MaxLength = 11
            ' ProbCompara is four places after PrincReda.
            Me.Columns.Add(Me.dcProbCompara)
            '
            'dcCriValApplicati
            '
            Me.dcCriValApplicati = New DataColumn("CriValApplicati", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CriValApplicati is capped at 11 characters.
            Me.dcCriValApplicati.MaxLength = 11
            ' CriValApplicati is five places after PrincReda.
            Me.Columns.Add(Me.dcCriValApplicati)
            '
            'dcAltreInfo
            '
            Me.dcAltreInfo = New DataColumn("AltreInfo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' AltreInfo is capped at 11 characters.
            Me.dcAltreInfo.MaxLength = 11
            ' AltreInfo ends the seven texts, six places after PrincReda.
            Me.Columns.Add(Me.dcAltreInfo)
            '
            'dcIncludiOpLoc
            '
            Me.dcIncludiOpLoc = New DataColumn("IncludiOpLoc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' IncludiOpLoc is a one-character string.
            Me.dcIncludiOpLoc.MaxLength = 1
            ' IncludiOpLoc sits between the seven texts and CII_Flag.
            Me.Columns.Add(Me.dcIncludiOpLoc)
            '
            'dcCII_Flag
            '
            Me.dcCII_Flag = New DataColumn("CII_Flag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' CII_Flag is Int16 and is separate from the four CIIEntro and CIIOltre flags
            ' above.
            Me.Columns.Add(Me.dcCII_Flag)
            '
            'dcSys_NumArc
            '
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Sys_NumArc is the third part of the unique key even though it carries no PK
            ' entry. It accepts up to 19 characters and cannot be DBNull once the key is
            ' applied.
            Me.dcSys_NumArc.MaxLength = 19
            ' Sys_NumArc is added after almost every other column; the key constraint refers to it
            ' by column object, so this distance from ChiavePadre and ChiaveCustom has no effect
            ' on the key.
            Me.Columns.Add(Me.dcSys_NumArc)
            '
            'dcSys_Identity
            '
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Sys_Identity can never hold DBNull. Because AutoIncrement is also on, a new row
            ' receives a value without the caller setting one, so this rule does not block
            ' Rows.Add.
            Me.dcSys_Identity.AllowDBNull = False
            ' The counter belongs to this table instance and is not read from any store.
            ' Sys_Identity is not part of the unique key, so nothing here stops two rows from
            ' sharing a value that was assigned by hand or loaded.
            Me.dcSys_Identity.AutoIncrement = True
            ' The default seed is 0. Seeding at 1 makes the first generated value 1. When a
            ' row arrives with an explicit higher value, later generated values continue above
            ' the highest one seen.
            Me.dcSys_Identity.AutoIncrementSeed = 1
            ' With a step of 1, three new rows added in turn receive 1, 2 and 3 when the table
            ' starts empty.
            Me.dcSys_Identity.AutoIncrementStep = 1
            ' Sys_Identity is Int32, so generated values can go no higher than 2,147,483,647; with
            ' seed 1 and step 1 that is the limit after that many generated rows.
            Me.Columns.Add(Me.dcSys_Identity)
            '
            'dcSys_NumDic
            '
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Sys_NumDic has no DefaultValue and no AutoIncrement, so NewRow leaves it DBNull.
            ' Every row must be given a value before Rows.Add, or the add fails with
            ' NoNullAllowedException. The column is Int32, so values above 2,147,483,647
            ' cannot be stored.
            Me.dcSys_NumDic.AllowDBNull = False
            ' Sys_NumDic is not part of the unique key, so two rows with the same ChiavePadre,
            ' ChiaveCustom and Sys_NumArc still collide even when their Sys_NumDic values differ.
            Me.Columns.Add(Me.dcSys_NumDic)
            '
            'dcEditCampiB
            '
            Me.dcEditCampiB = New DataColumn("EditCampiB", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' The EditCampi columns are one-character strings for B, BI, BII, BIII134,
            ' OneriFin, BIII2 and CII. The same seven names follow as Provenienza columns.
            Me.dcEditCampiB.MaxLength = 1
            ' EditCampiB opens a run of seven one-character columns, followed by seven Int16
            ' Provenienza columns with the same suffixes in the same order.
            Me.Columns.Add(Me.dcEditCampiB)
            '
            'dcEditCampiBI
            '
            Me.dcEditCampiBI = New DataColumn("EditCampiBI", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' EditCampiBI is capped at one character.
            Me.dcEditCampiBI.MaxLength = 1
            ' EditCampiBI is one place after EditCampiB, and ProvenienzaBI is seven places after
            ' EditCampiBI.
            Me.Columns.Add(Me.dcEditCampiBI)
            '
            'dcEditCampiBII
            '
            Me.dcEditCampiBII = New DataColumn("EditCampiBII", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' EditCampiBII is capped at one character.
            Me.dcEditCampiBII.MaxLength = 1
            ' EditCampiBII is two places after EditCampiB.
            Me.Columns.Add(Me.dcEditCampiBII)
            '
            'dcEditCampiBIII134
            '
            Me.dcEditCampiBIII134 = New DataColumn("EditCampiBIII134", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' EditCampiBIII134 is capped at one character.
            Me.dcEditCampiBIII134.MaxLength = 1
            ' EditCampiBIII134 is three places after EditCampiB.
            Me.Columns.Add(Me.dcEditCampiBIII134)
            '
            'dcEditCampiOneriFin
            '
            Me.dcEditCampiOneriFin = New DataColumn("EditCampiOneriFin", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' EditCampiOneriFin is capped at one character.
            Me.dcEditCampiOneriFin.MaxLength = 1
            ' EditCampiOneriFin comes before EditCampiBIII2, whereas BloccaOneriFin comes after
            ' BloccaD.
            Me.Columns.Add(Me.dcEditCampiOneriFin)
            '
            'dcEditCampiBIII2
            '
            Me.dcEditCampiBIII2 = New DataColumn("EditCampiBIII2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' EditCampiBIII2 is capped at one character.
            Me.dcEditCampiBIII2.MaxLength = 1
            ' EditCampiBIII2 is five places after EditCampiB.
            Me.Columns.Add(Me.dcEditCampiBIII2)
            '
            'dcEditCampiCII
            '
            Me.dcEditCampiCII = New DataColumn("EditCampiCII", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' EditCampiCII is capped at one character.
            Me.dcEditCampiCII.MaxLength = 1
            ' EditCampiCII ends the EditCampi run; there is no EditCampiD.
            Me.Columns.Add(Me.dcEditCampiCII)
            '
            'dcProvenienzaB
            '
            Me.dcProvenienzaB = New DataColumn("ProvenienzaB", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' The Provenienza columns repeat the EditCampi names but are Int16. A value that
            ' fits EditCampiB, such as a single letter, cannot be stored in ProvenienzaB.
            Me.Columns.Add(Me.dcProvenienzaB)
            '
            'dcProvenienzaBI
            '
            Me.dcProvenienzaBI = New DataColumn("ProvenienzaBI", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' ProvenienzaBI is one place after ProvenienzaB.
            Me.Columns.Add(Me.dcProvenienzaBI)
            '
            'dcProvenienzaBII
            '
            Me.dcProvenienzaBII = New DataColumn("ProvenienzaBII", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' ProvenienzaBII is two places after ProvenienzaB.
            Me.Columns.Add(Me.dcProvenienzaBII)
            '
            'dcProvenienzaBIII134
            '
            Me.dcProvenienzaBIII134 = New DataColumn("ProvenienzaBIII134", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' ProvenienzaBIII134 is three places after ProvenienzaB.
            Me.Columns.Add(Me.dcProvenienzaBIII134)
            '
            'dcProvenienzaOneriFin
            '
            Me.dcProvenienzaOneriFin = New DataColumn("ProvenienzaOneriFin", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' ProvenienzaOneriFin is four places after ProvenienzaB, in the same slot as
            ' EditCampiOneriFin.
            Me.Columns.Add(Me.dcProvenienzaOneriFin)
            '
            'dcProvenienzaBIII2
            '
            Me.dcProvenienzaBIII2 = New DataColumn("ProvenienzaBIII2", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' ProvenienzaBIII2 is five places after ProvenienzaB.
            Me.Columns.Add(Me.dcProvenienzaBIII2)
            '
            'dcProvenienzaCII
            '
            Me.dcProvenienzaCII = New DataColumn("ProvenienzaCII", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' ProvenienzaCII is the last column added, so bridator ordinal is Columns.Count - 1
            ' when this method returns. A column appended after it would leave every earlier
            ' ordinal unchanged.
            Me.Columns.Add(Me.dcProvenienzaCII)
            ' This constraint is the only thing that makes ChiavePadre, ChiaveCustom and
            ' Sys_NumArc the primary key. Passing True sets the table's PrimaryKey, which
            ' forces AllowDBNull to False on all three columns. A row missing any of them is
            ' then refused with NoNullAllowedException. A second row with the same three
            ' values raises ConstraintException while constraints are enforced. Strings are
            ' compared using the table's CaseSensitive setting, which is False unless changed,
            ' so "a" and "A" in ChiaveCustom count as the same key. Rows.Find and
            ' DataSet.Merge match rows on these three values in this order. The call must stay
            ' after the last Columns.Add, because a constraint can only name columns already
            ' in this table.
            Me.Constraints.Add(New UniqueConstraint("UqcBIL_005", New DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcSys_NumArc}, True))
        End Sub 'InitClass

    End Class '_BIL_005DataTable

End Class 'dsTraBIL_Dichiarazione
