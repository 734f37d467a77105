Option Strict Off
Option Explicit On

Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _BIL_005DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' The BII1 block runs from here through BII1SvalTotColumn. BII2 to BII5 repeat the same
        ''' movement suffixes in the same order: Incre, Ricla, Decre, Rival, Ammo, UtiFndAmmo,
        ''' UtiFndSval, Sval, AltreVar, TotVar, Costo, RivalTot, RivalLegge, RivalEconomica,
        ''' AmmoTot, SvalTot. Code that joins a category prefix to one of these suffixes relies on
        ''' all five blocks keeping the same set. A suffix added to one block has to be added to the
        ''' others.
        ''' </summary>
        Public ReadOnly Property BII1IncreColumn() As System.Data.DataColumn
            Get
                ' This getter and every other Column getter in this class return the field as it
                ' is stored. They never create a column. The property is ReadOnly, so callers
                ' cannot replace the field. The DataColumn is still a shared reference to the
                ' table's live column, though. Changing properties such as DefaultValue,
                ' AllowDBNull or ReadOnly on it changes the table schema for every row.
                Return Me.dcBII1Incre
            End Get
        End Property

        Public ReadOnly Property BII1RiclaColumn() As System.Data.DataColumn
            Get
                ' Pass the returned column straight to the row indexer, as in
                ' row(BII1RiclaColumn), to read or write the cell without a name lookup. The
                ' DataRow indexer raises ArgumentException when the column belongs to a different
                ' table, so a row taken from another table of the dataset cannot be read through
                ' this accessor.
                Return Me.dcBII1Ricla
            End Get
        End Property

        ''' <summary>
        ''' Values read through the movement columns come back typed as Object. A cell that was
        ''' never set holds DBNull.Value, and CDec or CDbl on DBNull raises InvalidCastException. A
        ''' summing loop has to test row.IsNull(BII1DecreColumn) before converting.
        ''' </summary>
        Public ReadOnly Property BII1DecreColumn() As System.Data.DataColumn
            Get
                ' Option Strict Off applies to code written in this file. There, an Object taken
                ' from the row indexer can be assigned to a Decimal without a cast, and a bad
                ' value fails with an exception at run time instead of being rejected at compile
                ' time.
                Return Me.dcBII1Decre
            End Get
        End Property

        ''' <summary>
        ''' When matching accessor names, EndsWith("RivalColumn") selects only the bare Rival
        ''' accessors, because RivalTot, RivalLegge and RivalEconomica put more letters between
        ''' Rival and Column. The same trick does not work for Sval or Ammo, whose longer relatives
        ''' end in the same letters.
        ''' </summary>
        Public ReadOnly Property BII1RivalColumn() As System.Data.DataColumn
            Get
                ' If the backing field has not been assigned when this getter runs, it returns
                ' Nothing without raising. The failure then appears later, in whichever call
                ' receives the column, for instance as a NullReferenceException on .ColumnName.
                Return Me.dcBII1Rival
            End Get
        End Property

        ''' <summary>
        ''' "Ammo" is ambiguous in this class: BII1Ammo, BII1UtiFndAmmo, BII1AmmoTot, the
        ''' table-level AmmoTot and A6BLAmmo all contain it. EndsWith("AmmoColumn") still matches
        ''' BII1UtiFndAmmoColumn and A6BLAmmoColumn, so compare the whole text after the category
        ''' prefix instead.
        ''' </summary>
        Public ReadOnly Property BII1AmmoColumn() As System.Data.DataColumn
            Get
                ' Writing through the returned column, as in row(BII1AmmoColumn) = 0D, changes the
                ' row itself. An Unchanged row becomes Modified and is then reported by
                ' GetChanges, so writing a placeholder value here is not a side-effect-free
                ' operation.
                Return Me.dcBII1Ammo
            End Get
        End Property

        ''' <summary>
        ''' UtiFndAmmo and UtiFndSval are the sixth and seventh suffixes of each numbered BII block.
        ''' A value copied by suffix from BII1UtiFndAmmo to the BII aggregate finds no target
        ''' accessor, so such copies need an explicit rule for these two columns.
        ''' </summary>
        Public ReadOnly Property BII1UtiFndAmmoColumn() As System.Data.DataColumn
            Get
                Return Me.dcBII1UtiFndAmmo
            End Get
        End Property

        ''' <summary>
        ''' Stripping a suffix with EndsWith("Sval") accepts this name too and leaves "BII1UtiFnd"
        ''' as the apparent prefix. Test the longer suffixes UtiFndSval and SvalTot before the bare
        ''' Sval.
        ''' </summary>
        Public ReadOnly Property BII1UtiFndSvalColumn() As System.Data.DataColumn
            Get
                Return Me.dcBII1UtiFndSval
            End Get
        End Property

        ''' <summary>
        ''' Worked order of tests for splitting a name: for "BII1SvalTot" the SvalTot test matches
        ''' first and yields prefix BII1. For "BII1UtiFndSval" the UtiFndSval test matches. Only
        ''' "BII1Sval" reaches the bare Sval test, and it also yields BII1.
        ''' </summary>
        Public ReadOnly Property BII1SvalColumn() As System.Data.DataColumn
            Get
                Return Me.dcBII1Sval
            End Get
        End Property

        ''' <summary>
        ''' The run AltreVar, TotVar, Costo, RivalTot keeps the same order in the BII blocks and in
        ''' the BIII groups. These four can therefore be copied between the two families as one
        ''' consecutive slice, while the suffixes before and after the run do not line up.
        ''' </summary>
        Public ReadOnly Property BII1AltreVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcBII1AltreVar
            End Get
        End Property

        ''' <summary>
        ''' These accessors only expose columns, and nothing here computes TotVar from Incre, Ricla,
        ''' Decre or the other movements. Any arithmetic link between them has to be kept by the
        ''' code that fills the rows.
        ''' </summary>
        Public ReadOnly Property BII1TotVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcBII1TotVar
            End Get
        End Property

        ''' <summary>
        ''' Costo is the eleventh suffix of a numbered BII block and the eighth of a BIII group. A
        ''' fixed index offset between the families would therefore be three for this column but
        ''' zero for Incre and Rival.
        ''' </summary>
        Public ReadOnly Property BII1CostoColumn() As System.Data.DataColumn
            Get
                Return Me.dcBII1Costo
            End Get
        End Property

        ''' <summary>
        ''' Contains("Rival") on the BII1 accessor names returns four columns: Rival, RivalTot,
        ''' RivalLegge and RivalEconomica. Across the class it also reaches IncludiRivalBII, so
        ''' filters on this stem need the full suffix.
        ''' </summary>
        Public ReadOnly Property BII1RivalTotColumn() As System.Data.DataColumn
            Get
                Return Me.dcBII1RivalTot
            End Get
        End Property

        ''' <summary>
        ''' A loop over BII1 to BII5 with the full 16-suffix list resolves every name it builds.
        ''' Five blocks times sixteen suffixes gives 80 accessors, with RivalLegge among them for
        ''' each block.
        ''' </summary>
        Public ReadOnly Property BII1RivalLeggeColumn() As System.Data.DataColumn
            Get
                Return Me.dcBII1RivalLegge
            End Get
        End Property

        ''' <summary>
        ''' A typo in a long suffix such as RivalEconomica yields a name with no accessor. A
        ''' late-bound CallByName on that name raises MissingMemberException at run time instead of
        ''' a compile error, so prefer the typed property where the column is known in advance.
        ''' </summary>
        Public ReadOnly Property BII1RivalEconomicaColumn() As System.Data.DataColumn
            Get
                Return Me.dcBII1RivalEconomica
            End Get
        End Property

        ''' <summary>
        ''' BII1AmmoTotColumn differs from the table-level AmmoTotColumn only by the BII1 prefix. A
        ''' prefix-stripping routine that ends up with an empty prefix for "AmmoTot" has reached the
        ''' table-wide column, not a block column.
        ''' </summary>
        Public ReadOnly Property BII1AmmoTotColumn() As System.Data.DataColumn
            Get
                Return Me.dcBII1AmmoTot
            End Get
        End Property

        ''' <summary>
        ''' SvalTot closes each of BII1 to BII5, the BII aggregate and each BIII group from BIII1a
        ''' to BIII3. A name scanner can therefore treat it as the end of a block.
        ''' </summary>
        Public ReadOnly Property BII1SvalTotColumn() As System.Data.DataColumn
            Get
                Return Me.dcBII1SvalTot
            End Get
        End Property

        ''' <summary>
        ''' Each category block after BII1 opens with the value column and bridator Q_ counterpart, then
        ''' lists the movement columns. BII3, BII4, BII5, the BII aggregate and the BIII groups all
        ''' follow this shape.
        ''' </summary>
        Public ReadOnly Property BII2Column() As System.Data.DataColumn
            Get
                ' With its value and Q_ columns, each of BII2 to BII5 exposes 18 accessors, two
                ' more than the 16 that the BII1 block has here. A count-based check on block size
                ' has to allow for that difference.
                Return Me.dcBII2
            End Get
        End Property

        ''' <summary>
        ''' A StartsWith("BII") filter on accessor names skips this property, because its name
        ''' begins with "Q_". Collect the Q_ columns by their own prefix and pair them back by
        ''' removing the first two characters, so "Q_BII2" pairs with "BII2".
        ''' </summary>
        Public ReadOnly Property Q_BII2Column() As System.Data.DataColumn
            Get
                ' The value column and its Q_ partner are separate columns, read with two indexer
                ' calls per row. Nothing in these getters keeps their values consistent with each
                ' other.
                Return Me.dcQ_BII2
            End Get
        End Property

        ''' <summary>
        ''' Building the name as prefix &amp; suffix &amp; "Column", with prefix "BII2" and suffix
        ''' "Incre", gives exactly "BII2IncreColumn", this property. The same formula works for all
        ''' 16 suffixes in each numbered BII block.
        ''' </summary>
        Public ReadOnly Property BII2IncreColumn() As System.Data.DataColumn
            Get
                Return Me.dcBII2Incre
            End Get
        End Property

        ''' <summary>
        ''' Because the numbered BII blocks share one suffix order, a zero-based index into the
        ''' 16-suffix list means the same suffix in every block. Index 1 is Ricla in BII1, BII2,
        ''' BII3, BII4 and BII5 alike.
        ''' </summary>
        Public ReadOnly Property BII2RiclaColumn() As System.Data.DataColumn
            Get
                Return Me.dcBII2Ricla
            End Get
        End Property

        ''' <summary>
        ''' Copying BII2 movements into BII3 by suffix is one-to-one, since both have all 16
        ''' suffixes. Copying BII2 into the BII aggregate leaves BII2UtiFndAmmo, BII2UtiFndSval,
        ''' BII2RivalLegge and BII2RivalEconomica without a target.
        ''' </summary>
        Public ReadOnly Property BII2DecreColumn() As System.Data.DataColumn
            Get
                Return Me.dcBII2Decre
            End Get
        End Property

        Public ReadOnly Property BII2RivalColumn() As System.Data.DataColumn
            Get
                Return Me.dcBII2Rival
            End Get
        End Property

        Public ReadOnly Property BII2AmmoColumn() As System.Data.DataColumn
            Get
                Return Me.dcBII2Ammo
            End Get
        End Property

        Public ReadOnly Property BII2UtiFndAmmoColumn() As System.Data.DataColumn
            Get
                Return Me.dcBII2UtiFndAmmo
            End Get
        End Property

        Public ReadOnly Property BII2UtiFndSvalColumn() As System.Data.DataColumn
            Get
                Return Me.dcBII2UtiFndSval
            End Get
        End Property

        Public ReadOnly Property BII2SvalColumn() As System.Data.DataColumn
            Get
                Return Me.dcBII2Sval
            End Get
        End Property

        Public ReadOnly Property BII2AltreVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcBII2AltreVar
            End Get
        End Property

        Public ReadOnly Property BII2TotVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcBII2TotVar
            End Get
        End Property

        ''' <summary>
        ''' Typed access such as BII2CostoColumn is checked by the compiler, so renaming the
        ''' property breaks callers at build time. String-built names like "BII2" &amp; "Costo" only
        ''' fail when that line runs.
        ''' </summary>
        Public ReadOnly Property BII2CostoColumn() As System.Data.DataColumn
            Get
                Return Me.dcBII2Costo
            End Get
        End Property

        Public ReadOnly Property BII2RivalTotColumn() As System.Data.DataColumn
            Get
                Return Me.dcBII2RivalTot
            End Get
        End Property

        Public ReadOnly Property BII2RivalLeggeColumn() As System.Data.DataColumn
            Get
                Return Me.dcBII2RivalLegge
            End Get
        End Property

        Public ReadOnly Property BII2RivalEconomicaColumn() As System.Data.DataColumn
            Get
                Return Me.dcBII2RivalEconomica
            End Get
        End Property

        Public ReadOnly Property BII2AmmoTotColumn() As System.Data.DataColumn
            Get
                Return Me.dcBII2AmmoTot
            End Get
        End Property

        ''' <summary>
        ''' BII2SvalTot is immediately followed by BII3Column. The accessor list has no separator
        ''' object between blocks, so block boundaries come only from the names.
        ''' </summary>
        Public ReadOnly Property BII2SvalTotColumn() As System.Data.DataColumn
            Get
                Return Me.dcBII2SvalTot
            End Get
        End Property

        Public ReadOnly Property BII3Column() As System.Data.DataColumn
            Get
                ' CallByName(table, "BII3" & "Column", CallType.Get) returns the same object as
                ' table.BII3Column, because both end in this getter. Comparing the two with Is
                ' gives True.
                Return Me.dcBII3
            End Get
        End Property

        Public ReadOnly Property Q_BII3Column() As System.Data.DataColumn
            Get
                ' Q_BII3 follows BII3 directly, as every Q_ accessor in this list follows its
                ' value column. A scanner can therefore pair each Q_ name with the accessor just
                ' before it.
                Return Me.dcQ_BII3
            End Get
        End Property

        Public ReadOnly Property BII3IncreColumn() As System.Data.DataColumn
            Get
                Return Me.dcBII3Incre
            End Get
        End Property

        Public ReadOnly Property BII3RiclaColumn() As System.Data.DataColumn
            Get
                Return Me.dcBII3Ricla
            End Get
        End Property

        Public ReadOnly Property BII3DecreColumn() As System.Data.DataColumn
            Get
                Return Me.dcBII3Decre
            End Get
        End Property

        ''' <summary>
        ''' Rival is fourth in both the numbered BII blocks and the BIII groups. Together with
        ''' Incre, which is first in both, it is one of only two suffixes that keep their position
        ''' across the two families.
        ''' </summary>
        Public ReadOnly Property BII3RivalColumn() As System.Data.DataColumn
            Get
                Return Me.dcBII3Rival
            End Get
        End Property

        Public ReadOnly Property BII3AmmoColumn() As System.Data.DataColumn
            Get
                Return Me.dcBII3Ammo
            End Get
        End Property

        Public ReadOnly Property BII3UtiFndAmmoColumn() As System.Data.DataColumn
            Get
                Return Me.dcBII3UtiFndAmmo
            End Get
        End Property

        Public ReadOnly Property BII3UtiFndSvalColumn() As System.Data.DataColumn
            Get
                Return Me.dcBII3UtiFndSval
            End Get
        End Property

        ''' <summary>
        ''' EndsWith("Sval") on BII3 names matches two accessors, BII3UtiFndSval and BII3Sval.
        ''' Across the five numbered blocks plus the BII aggregate it matches eleven.
        ''' </summary>
        Public ReadOnly Property BII3SvalColumn() As System.Data.DataColumn
            Get
                Return Me.dcBII3Sval
            End Get
        End Property

        Public ReadOnly Property BII3AltreVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcBII3AltreVar
            End Get
        End Property

        Public ReadOnly Property BII3TotVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcBII3TotVar
            End Get
        End Property

        Public ReadOnly Property BII3CostoColumn() As System.Data.DataColumn
            Get
                Return Me.dcBII3Costo
            End Get
        End Property

        Public ReadOnly Property BII3RivalTotColumn() As System.Data.DataColumn
            Get
                Return Me.dcBII3RivalTot
            End Get
        End Property

        ''' <summary>
        ''' In the numbered blocks RivalLegge and RivalEconomica take positions 13 and 14. Dropping
        ''' them, together with UtiFndAmmo and UtiFndSval at 6 and 7, moves AmmoTot from 15 to 11,
        ''' which is its position in the BII aggregate.
        ''' </summary>
        Public ReadOnly Property BII3RivalLeggeColumn() As System.Data.DataColumn
            Get
                Return Me.dcBII3RivalLegge
            End Get
        End Property

        Public ReadOnly Property BII3RivalEconomicaColumn() As System.Data.DataColumn
            Get
                Return Me.dcBII3RivalEconomica
            End Get
        End Property

        Public ReadOnly Property BII3AmmoTotColumn() As System.Data.DataColumn
            Get
                Return Me.dcBII3AmmoTot
            End Get
        End Property

        Public ReadOnly Property BII3SvalTotColumn() As System.Data.DataColumn
            Get
                Return Me.dcBII3SvalTot
            End Get
        End Property

        Public ReadOnly Property BII4Column() As System.Data.DataColumn
            Get
                ' BII2 to BII5 together expose 72 accessors, four blocks of 18. Adding BII1's 16
                ' gives 88 before the aggregate begins.
                Return Me.dcBII4
            End Get
        End Property

        Public ReadOnly Property Q_BII4Column() As System.Data.DataColumn
            Get
                Return Me.dcQ_BII4
            End Get
        End Property

        Public ReadOnly Property BII4IncreColumn() As System.Data.DataColumn
            Get
                Return Me.dcBII4Incre
            End Get
        End Property

        Public ReadOnly Property BII4RiclaColumn() As System.Data.DataColumn
            Get
                Return Me.dcBII4Ricla
            End Get
        End Property

        Public ReadOnly Property BII4DecreColumn() As System.Data.DataColumn
            Get
                Return Me.dcBII4Decre
            End Get
        End Property

        Public ReadOnly Property BII4RivalColumn() As System.Data.DataColumn
            Get
                Return Me.dcBII4Rival
            End Get
        End Property

        Public ReadOnly Property BII4AmmoColumn() As System.Data.DataColumn
            Get
                Return Me.dcBII4Ammo
            End Get
        End Property

        Public ReadOnly Property BII4UtiFndAmmoColumn() As System.Data.DataColumn
            Get
                Return Me.dcBII4UtiFndAmmo
            End Get
        End Property

        Public ReadOnly Property BII4UtiFndSvalColumn() As System.Data.DataColumn
            Get
                Return Me.dcBII4UtiFndSval
            End Get
        End Property

        Public ReadOnly Property BII4SvalColumn() As System.Data.DataColumn
            Get
                Return Me.dcBII4Sval
            End Get
        End Property

        Public ReadOnly Property BII4AltreVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcBII4AltreVar
            End Get
        End Property

        Public ReadOnly Property BII4TotVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcBII4TotVar
            End Get
        End Property

        Public ReadOnly Property BII4CostoColumn() As System.Data.DataColumn
            Get
                Return Me.dcBII4Costo
            End Get
        End Property

        Public ReadOnly Property BII4RivalTotColumn() As System.Data.DataColumn
            Get
                Return Me.dcBII4RivalTot
            End Get
        End Property

        Public ReadOnly Property BII4RivalLeggeColumn() As System.Data.DataColumn
            Get
                Return Me.dcBII4RivalLegge
            End Get
        End Property

        Public ReadOnly Property BII4RivalEconomicaColumn() As System.Data.DataColumn
            Get
                Return Me.dcBII4RivalEconomica
            End Get
        End Property

        Public ReadOnly Property BII4AmmoTotColumn() As System.Data.DataColumn
            Get
                Return Me.dcBII4AmmoTot
            End Get
        End Property

        Public ReadOnly Property BII4SvalTotColumn() As System.Data.DataColumn
            Get
                Return Me.dcBII4SvalTot
            End Get
        End Property

        Public ReadOnly Property BII5Column() As System.Data.DataColumn
            Get
                ' BII5 is the last numbered BII block before the aggregate. A numeric loop over
                ' the BII categories stops at 5 and then handles "BII" apart, with its 12-suffix
                ' set.
                Return Me.dcBII5
            End Get
        End Property

        Public ReadOnly Property Q_BII5Column() As System.Data.DataColumn
            Get
                Return Me.dcQ_BII5
            End Get
        End Property

        Public ReadOnly Property BII5IncreColumn() As System.Data.DataColumn
            Get
                Return Me.dcBII5Incre
            End Get
        End Property

        Public ReadOnly Property BII5RiclaColumn() As System.Data.DataColumn
            Get
                Return Me.dcBII5Ricla
            End Get
        End Property

        Public ReadOnly Property BII5DecreColumn() As System.Data.DataColumn
            Get
                Return Me.dcBII5Decre
            End Get
        End Property

        Public ReadOnly Property BII5RivalColumn() As System.Data.DataColumn
            Get
                Return Me.dcBII5Rival
            End Get
        End Property

        Public ReadOnly Property BII5AmmoColumn() As System.Data.DataColumn
            Get
                Return Me.dcBII5Ammo
            End Get
        End Property

        Public ReadOnly Property BII5UtiFndAmmoColumn() As System.Data.DataColumn
            Get
                Return Me.dcBII5UtiFndAmmo
            End Get
        End Property

        Public ReadOnly Property BII5UtiFndSvalColumn() As System.Data.DataColumn
            Get
                Return Me.dcBII5UtiFndSval
            End Get
        End Property

        Public ReadOnly Property BII5SvalColumn() As System.Data.DataColumn
            Get
                Return Me.dcBII5Sval
            End Get
        End Property

        Public ReadOnly Property BII5AltreVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcBII5AltreVar
            End Get
        End Property

        Public ReadOnly Property BII5TotVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcBII5TotVar
            End Get
        End Property

        Public ReadOnly Property BII5CostoColumn() As System.Data.DataColumn
            Get
                Return Me.dcBII5Costo
            End Get
        End Property

        Public ReadOnly Property BII5RivalTotColumn() As System.Data.DataColumn
            Get
                Return Me.dcBII5RivalTot
            End Get
        End Property

        Public ReadOnly Property BII5RivalLeggeColumn() As System.Data.DataColumn
            Get
                Return Me.dcBII5RivalLegge
            End Get
        End Property

        Public ReadOnly Property BII5RivalEconomicaColumn() As System.Data.DataColumn
            Get
                Return Me.dcBII5RivalEconomica
            End Get
        End Property

        Public ReadOnly Property BII5AmmoTotColumn() As System.Data.DataColumn
            Get
                Return Me.dcBII5AmmoTot
            End Get
        End Property

        Public ReadOnly Property BII5SvalTotColumn() As System.Data.DataColumn
            Get
                ' BII5SvalTot is the last accessor before BIIColumn. Code walking the list can
                ' treat the next name that has no digit after "BII" as the start of the aggregate.
                Return Me.dcBII5SvalTot
            End Get
        End Property

        ''' <summary>
        ''' The BII aggregate block has no UtiFndAmmo, UtiFndSval, RivalLegge or RivalEconomica
        ''' accessor. That leaves 12 movement and total columns here, against 16 in each of the BII1
        ''' to BII5 blocks. A loop that builds accessor or column names from the category suffixes
        ''' and also visits "BII" has to skip those four suffixes.
        ''' </summary>
        Public ReadOnly Property BIIColumn() As System.Data.DataColumn
            Get
                ' BIIColumn's name is a prefix of every numbered BII name and of every BIII name,
                ' so StartsWith("BII") selects far more than this block. Identify the aggregate by
                ' the exact prefix "BII" followed directly by a known suffix or by "Column".
                Return Me.dcBII
            End Get
        End Property

        Public ReadOnly Property Q_BIIColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ_BII
            End Get
        End Property

        Public ReadOnly Property BIIIncreColumn() As System.Data.DataColumn
            Get
                ' The name BIIIncreColumn begins with the four letters "BIII", the same as the
                ' BIII groups. StartsWith("BIII") on accessor names therefore pulls this aggregate
                ' BII column into a BIII sweep, so match "BIII" followed by a digit instead.
                Return Me.dcBIIIncre
            End Get
        End Property

        Public ReadOnly Property BIIRiclaColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIIRicla
            End Get
        End Property

        Public ReadOnly Property BIIDecreColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIIDecre
            End Get
        End Property

        Public ReadOnly Property BIIRivalColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIIRival
            End Get
        End Property

        Public ReadOnly Property BIIAmmoColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIIAmmo
            End Get
        End Property

        ''' <summary>
        ''' In the aggregate Sval follows Ammo directly, so Sval is the sixth suffix here against
        ''' the eighth in the numbered blocks. Copying by position from BII1 into BII would put
        ''' BII1UtiFndAmmo into BIISval.
        ''' </summary>
        Public ReadOnly Property BIISvalColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIISval
            End Get
        End Property

        Public ReadOnly Property BIIAltreVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIIAltreVar
            End Get
        End Property

        Public ReadOnly Property BIITotVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIITotVar
            End Get
        End Property

        Public ReadOnly Property BIICostoColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIICosto
            End Get
        End Property

        Public ReadOnly Property BIIRivalTotColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIIRivalTot
            End Get
        End Property

        Public ReadOnly Property BIIAmmoTotColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIIAmmoTot
            End Get
        End Property

        Public ReadOnly Property BIISvalTotColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIISvalTot
            End Get
        End Property

        ''' <summary>
        ''' IncludiRivalBII is not part of any category block. Suffix-based loops over the BII
        ''' blocks will not find it, so handle it on bridator own.
        ''' </summary>
        Public ReadOnly Property IncludiRivalBIIColumn() As System.Data.DataColumn
            Get
                ' This getter exposes only the column object. Read column.DataType before treating
                ' the cell as a flag, a number or text, since the name alone does not settle the
                ' type.
                Return Me.dcIncludiRivalBII
            End Get
        End Property

        ''' <summary>
        ''' CommentoBII, CommentoImmoMat and IntroLocazione sit between the BII aggregate and the
        ''' filler run, outside any category block.
        ''' </summary>
        Public ReadOnly Property CommentoBIIColumn() As System.Data.DataColumn
            Get
                ' CommentoBII, like the other free-standing columns, carries no category prefix or
                ' known suffix. Any loop that builds names from prefix and suffix lists leaves it
                ' untouched, so clearing a row by category leaves it as it was.
                Return Me.dcCommentoBII
            End Get
        End Property

        Public ReadOnly Property CommentoImmoMatColumn() As System.Data.DataColumn
            Get
                ' For a text column, MaxLength on the returned DataColumn reports any length
                ' limit, with -1 meaning none. Check it before assigning long text, since an
                ' over-length string makes the assignment raise an exception.
                Return Me.dcCommentoImmoMat
            End Get
        End Property

        Public ReadOnly Property IntroLocazioneColumn() As System.Data.DataColumn
            Get
                ' Contains("Locazione") finds IntroLocazione and CommentoLocazione but not
                ' CalcDetLoc, whose name ends in "Loc". Contains("Loc") reaches all three.
                Return Me.dcIntroLocazione
            End Get
        End Property

        ''' <summary>
        ''' The numbers in the FILLER names do not follow column order. There is no FILLER18, and
        ''' A6BLAmmo sits between FILLER17 and FILLER19. FILLER80 comes between FILLER51 and
        ''' FILLER52. FILLER78 appears later, among the totals. Never treat a FILLER number as an
        ''' ordinal. A loop that builds "FILLER" &amp; n for a range of n will reach names that have
        ''' no accessor here.
        ''' </summary>
        Public ReadOnly Property FILLER13Column() As System.Data.DataColumn
            Get
                ' FILLER13 is the lowest filler number in this list. The first run covers 13 to
                ' 17, five columns, then resumes after A6BLAmmo at 19 and runs unbroken to 51,
                ' another 33 columns.
                Return Me.dcFILLER13
            End Get
        End Property

        Public ReadOnly Property FILLER14Column() As System.Data.DataColumn
            Get
                Return Me.dcFILLER14
            End Get
        End Property

        Public ReadOnly Property FILLER15Column() As System.Data.DataColumn
            Get
                Return Me.dcFILLER15
            End Get
        End Property

        Public ReadOnly Property FILLER16Column() As System.Data.DataColumn
            Get
                Return Me.dcFILLER16
            End Get
        End Property

        Public ReadOnly Property FILLER17Column() As System.Data.DataColumn
            Get
                Return Me.dcFILLER17
            End Get
        End Property

        ''' <summary>
        ''' A6BLAmmo is a named column in the middle of the filler run. Code that clears or skips
        ''' every column between FILLER13 and FILLER51 as filler will also hit this one.
        ''' </summary>
        Public ReadOnly Property A6BLAmmoColumn() As System.Data.DataColumn
            Get
                ' EndsWith("Ammo") on the names before "Column" matches twelve accessors: BII1Ammo
                ' to BII5Ammo, BII1UtiFndAmmo to BII5UtiFndAmmo, BIIAmmo and this one. Ammo-based
                ' filters therefore sweep A6BLAmmo in too.
                Return Me.dcA6BLAmmo
            End Get
        End Property

        Public ReadOnly Property FILLER19Column() As System.Data.DataColumn
            Get
                ' A range loop from 19 to 51 finds an accessor for every number, 33 in all.
                ' Widening it to start at 13 also hits 18, the one number between 13 and 51 with
                ' no accessor.
                Return Me.dcFILLER19
            End Get
        End Property

        Public ReadOnly Property FILLER20Column() As System.Data.DataColumn
            Get
                Return Me.dcFILLER20
            End Get
        End Property

        Public ReadOnly Property FILLER21Column() As System.Data.DataColumn
            Get
                Return Me.dcFILLER21
            End Get
        End Property

        Public ReadOnly Property FILLER22Column() As System.Data.DataColumn
            Get
                Return Me.dcFILLER22
            End Get
        End Property

        Public ReadOnly Property FILLER23Column() As System.Data.DataColumn
            Get
                Return Me.dcFILLER23
            End Get
        End Property

        Public ReadOnly Property FILLER24Column() As System.Data.DataColumn
            Get
                Return Me.dcFILLER24
            End Get
        End Property

        Public ReadOnly Property FILLER25Column() As System.Data.DataColumn
            Get
                Return Me.dcFILLER25
            End Get
        End Property

        Public ReadOnly Property FILLER26Column() As System.Data.DataColumn
            Get
                Return Me.dcFILLER26
            End Get
        End Property

        Public ReadOnly Property FILLER27Column() As System.Data.DataColumn
            Get
                Return Me.dcFILLER27
            End Get
        End Property

        Public ReadOnly Property FILLER28Column() As System.Data.DataColumn
            Get
                Return Me.dcFILLER28
            End Get
        End Property

        ''' <summary>
        ''' Filler columns are accessed like any other: row(FILLER29Column) returns the cell as
        ''' Object. Clearing fillers in bulk means assigning DBNull.Value or a value of the column's
        ''' DataType, and DBNull.Value is refused with an exception when AllowDBNull is False.
        ''' </summary>
        Public ReadOnly Property FILLER29Column() As System.Data.DataColumn
            Get
                Return Me.dcFILLER29
            End Get
        End Property

        Public ReadOnly Property FILLER30Column() As System.Data.DataColumn
            Get
                Return Me.dcFILLER30
            End Get
        End Property

        Public ReadOnly Property FILLER31Column() As System.Data.DataColumn
            Get
                Return Me.dcFILLER31
            End Get
        End Property

        Public ReadOnly Property FILLER32Column() As System.Data.DataColumn
            Get
                Return Me.dcFILLER32
            End Get
        End Property

        Public ReadOnly Property FILLER33Column() As System.Data.DataColumn
            Get
                Return Me.dcFILLER33
            End Get
        End Property

        Public ReadOnly Property FILLER34Column() As System.Data.DataColumn
            Get
                Return Me.dcFILLER34
            End Get
        End Property

        Public ReadOnly Property FILLER35Column() As System.Data.DataColumn
            Get
                Return Me.dcFILLER35
            End Get
        End Property

        Public ReadOnly Property FILLER36Column() As System.Data.DataColumn
            Get
                Return Me.dcFILLER36
            End Get
        End Property

        Public ReadOnly Property FILLER37Column() As System.Data.DataColumn
            Get
                Return Me.dcFILLER37
            End Get
        End Property

        Public ReadOnly Property FILLER38Column() As System.Data.DataColumn
            Get
                Return Me.dcFILLER38
            End Get
        End Property

        Public ReadOnly Property FILLER39Column() As System.Data.DataColumn
            Get
                Return Me.dcFILLER39
            End Get
        End Property

        Public ReadOnly Property FILLER40Column() As System.Data.DataColumn
            Get
                Return Me.dcFILLER40
            End Get
        End Property

        Public ReadOnly Property FILLER41Column() As System.Data.DataColumn
            Get
                Return Me.dcFILLER41
            End Get
        End Property

        Public ReadOnly Property FILLER42Column() As System.Data.DataColumn
            Get
                Return Me.dcFILLER42
            End Get
        End Property

        Public ReadOnly Property FILLER43Column() As System.Data.DataColumn
            Get
                Return Me.dcFILLER43
            End Get
        End Property

        Public ReadOnly Property FILLER44Column() As System.Data.DataColumn
            Get
                Return Me.dcFILLER44
            End Get
        End Property

        Public ReadOnly Property FILLER45Column() As System.Data.DataColumn
            Get
                Return Me.dcFILLER45
            End Get
        End Property

        Public ReadOnly Property FILLER46Column() As System.Data.DataColumn
            Get
                Return Me.dcFILLER46
            End Get
        End Property

        Public ReadOnly Property FILLER47Column() As System.Data.DataColumn
            Get
                Return Me.dcFILLER47
            End Get
        End Property

        Public ReadOnly Property FILLER48Column() As System.Data.DataColumn
            Get
                Return Me.dcFILLER48
            End Get
        End Property

        Public ReadOnly Property FILLER49Column() As System.Data.DataColumn
            Get
                Return Me.dcFILLER49
            End Get
        End Property

        Public ReadOnly Property FILLER50Column() As System.Data.DataColumn
            Get
                Return Me.dcFILLER50
            End Get
        End Property

        Public ReadOnly Property FILLER51Column() As System.Data.DataColumn
            Get
                ' After FILLER51 the next accessor is FILLER80, not FILLER52. A loop that stops at
                ' the first gap in the numbering ends here and never reaches FILLER52 to FILLER75.
                Return Me.dcFILLER51
            End Get
        End Property

        ''' <summary>
        ''' FILLER80 and CalcDetLoc both sit between FILLER51 and FILLER52, so the order of the
        ''' accessors does not follow the number in the name.
        ''' </summary>
        Public ReadOnly Property FILLER80Column() As System.Data.DataColumn
            Get
                ' FILLER80 is the highest filler number in this list, yet it appears before
                ' FILLER52. Sorting accessor names by their number would move it to the end, after
                ' FILLER78.
                Return Me.dcFILLER80
            End Get
        End Property

        Public ReadOnly Property CalcDetLocColumn() As System.Data.DataColumn
            Get
                ' CalcDetLoc is a named column inside the filler area, like A6BLAmmo. A sweep that
                ' treats every accessor between FILLER51 and FILLER52 as filler also reaches it.
                Return Me.dcCalcDetLoc
            End Get
        End Property

        Public ReadOnly Property FILLER52Column() As System.Data.DataColumn
            Get
                ' FILLER52 to FILLER75 form an unbroken run of 24 accessors. With the five from 13
                ' to 17, the 33 from 19 to 51, FILLER80 and FILLER78, this list holds 64 filler
                ' columns.
                Return Me.dcFILLER52
            End Get
        End Property

        Public ReadOnly Property FILLER53Column() As System.Data.DataColumn
            Get
                Return Me.dcFILLER53
            End Get
        End Property

        Public ReadOnly Property FILLER54Column() As System.Data.DataColumn
            Get
                Return Me.dcFILLER54
            End Get
        End Property

        Public ReadOnly Property FILLER55Column() As System.Data.DataColumn
            Get
                Return Me.dcFILLER55
            End Get
        End Property

        Public ReadOnly Property FILLER56Column() As System.Data.DataColumn
            Get
                Return Me.dcFILLER56
            End Get
        End Property

        Public ReadOnly Property FILLER57Column() As System.Data.DataColumn
            Get
                Return Me.dcFILLER57
            End Get
        End Property

        Public ReadOnly Property FILLER58Column() As System.Data.DataColumn
            Get
                Return Me.dcFILLER58
            End Get
        End Property

        Public ReadOnly Property FILLER59Column() As System.Data.DataColumn
            Get
                Return Me.dcFILLER59
            End Get
        End Property

        Public ReadOnly Property FILLER60Column() As System.Data.DataColumn
            Get
                Return Me.dcFILLER60
            End Get
        End Property

        Public ReadOnly Property FILLER61Column() As System.Data.DataColumn
            Get
                Return Me.dcFILLER61
            End Get
        End Property

        Public ReadOnly Property FILLER62Column() As System.Data.DataColumn
            Get
                Return Me.dcFILLER62
            End Get
        End Property

        Public ReadOnly Property FILLER63Column() As System.Data.DataColumn
            Get
                Return Me.dcFILLER63
            End Get
        End Property

        Public ReadOnly Property FILLER64Column() As System.Data.DataColumn
            Get
                Return Me.dcFILLER64
            End Get
        End Property

        Public ReadOnly Property FILLER65Column() As System.Data.DataColumn
            Get
                Return Me.dcFILLER65
            End Get
        End Property

        Public ReadOnly Property FILLER66Column() As System.Data.DataColumn
            Get
                Return Me.dcFILLER66
            End Get
        End Property

        Public ReadOnly Property FILLER67Column() As System.Data.DataColumn
            Get
                Return Me.dcFILLER67
            End Get
        End Property

        Public ReadOnly Property FILLER68Column() As System.Data.DataColumn
            Get
                Return Me.dcFILLER68
            End Get
        End Property

        Public ReadOnly Property FILLER69Column() As System.Data.DataColumn
            Get
                Return Me.dcFILLER69
            End Get
        End Property

        Public ReadOnly Property FILLER70Column() As System.Data.DataColumn
            Get
                Return Me.dcFILLER70
            End Get
        End Property

        Public ReadOnly Property FILLER71Column() As System.Data.DataColumn
            Get
                Return Me.dcFILLER71
            End Get
        End Property

        Public ReadOnly Property FILLER72Column() As System.Data.DataColumn
            Get
                Return Me.dcFILLER72
            End Get
        End Property

        Public ReadOnly Property FILLER73Column() As System.Data.DataColumn
            Get
                Return Me.dcFILLER73
            End Get
        End Property

        Public ReadOnly Property FILLER74Column() As System.Data.DataColumn
            Get
                Return Me.dcFILLER74
            End Get
        End Property

        Public ReadOnly Property FILLER75Column() As System.Data.DataColumn
            Get
                ' FILLER75 ends the second numbered run. FILLER76 and FILLER77 do not appear in
                ' this list, and FILLER78 follows only after the five totals.
                Return Me.dcFILLER75
            End Get
        End Property

        ''' <summary>
        ''' AmmTotColumn and AmmoTotColumn are two separate accessors backed by two different
        ''' fields, dcAmmTot and dcAmmoTot. Using one where the other was meant still compiles and
        ''' reads or writes the wrong column without any error. Check the exact spelling before
        ''' changing either one.
        ''' </summary>
        Public ReadOnly Property ValAttTotColumn() As System.Data.DataColumn
            Get
                ' ValAttTot opens a group of five table-level totals: ValAttTot, OneriTot, AmmTot,
                ' AmmoTot and RettiTot. None carries a category prefix, so BII and BIII loops
                ' never reach them and they have to be handled by name.
                Return Me.dcValAttTot
            End Get
        End Property

        Public ReadOnly Property OneriTotColumn() As System.Data.DataColumn
            Get
                Return Me.dcOneriTot
            End Get
        End Property

        Public ReadOnly Property AmmTotColumn() As System.Data.DataColumn
            Get
                ' Contains("AmmTot") matches only this accessor. Contains("AmmoTot") matches
                ' AmmoTotColumn and the six block AmmoTot accessors for BII1 to BII5 and BII,
                ' seven in all.
                Return Me.dcAmmTot
            End Get
        End Property

        Public ReadOnly Property AmmoTotColumn() As System.Data.DataColumn
            Get
                ' To test in code which of the two a caller holds, compare it with Is against
                ' AmmTotColumn and AmmoTotColumn. Only the reference comparison ties the result to
                ' the accessor actually used.
                Return Me.dcAmmoTot
            End Get
        End Property

        Public ReadOnly Property RettiTotColumn() As System.Data.DataColumn
            Get
                Return Me.dcRettiTot
            End Get
        End Property

        ''' <summary>
        ''' FILLER78 comes after the totals and before the closing values. It is the only filler in
        ''' this part of the list.
        ''' </summary>
        Public ReadOnly Property FILLER78Column() As System.Data.DataColumn
            Get
                ' FILLER78 is the one filler that sits outside both numbered runs, so neither a
                ' loop from 13 to 51 nor one from 52 to 75 reaches it. Handle it by its own name.
                Return Me.dcFILLER78
            End Get
        End Property

        ''' <summary>
        ''' IMMValChiusura and FinValChiusura differ in the case of their prefixes. Keep the exact
        ''' spelling when referring to them by name.
        ''' </summary>
        Public ReadOnly Property IMMValChiusuraColumn() As System.Data.DataColumn
            Get
                Return Me.dcIMMValChiusura
            End Get
        End Property

        Public ReadOnly Property FinValChiusuraColumn() As System.Data.DataColumn
            Get
                ' EndsWith("ValChiusura") returns FinValChiusura and IMMValChiusura and no other
                ' accessor in this list.
                Return Me.dcFinValChiusura
            End Get
        End Property

        Public ReadOnly Property RateoPassivoColumn() As System.Data.DataColumn
            Get
                ' RateoPassivo and RiscontoAttivo are adjacent and carry no category prefix. Like
                ' the totals above, they are left out of every prefix-built loop in this class.
                Return Me.dcRateoPassivo
            End Get
        End Property

        Public ReadOnly Property RiscontoAttivoColumn() As System.Data.DataColumn
            Get
                Return Me.dcRiscontoAttivo
            End Get
        End Property

        ''' <summary>
        ''' CommentoLocazione is listed after the accrual fields, away from IntroLocazione and
        ''' CalcDetLoc, which appear earlier. Anything that groups the lease-related columns has to
        ''' collect them from three places.
        ''' </summary>
        Public ReadOnly Property CommentoLocazioneColumn() As System.Data.DataColumn
            Get
                Return Me.dcCommentoLocazione
            End Get
        End Property

        ''' <summary>
        ''' IntroImmFin and IntroBIII come just before the BIII1a block and are not part of any
        ''' category suffix set.
        ''' </summary>
        Public ReadOnly Property IntroImmFinColumn() As System.Data.DataColumn
            Get
                ' Contains("Intro") picks up IntroLocazione, IntroImmFin and IntroBIII, three
                ' columns spread over two places in the list.
                Return Me.dcIntroImmFin
            End Get
        End Property

        Public ReadOnly Property IntroBIIIColumn() As System.Data.DataColumn
            Get
                ' IntroBIII begins with "Intro", not "BIII", so StartsWith("BIII") leaves it out.
                ' Contains("BIII"), however, pulls it into a BIII sweep together with every BIII
                ' group accessor.
                Return Me.dcIntroBIII
            End Get
        End Property

        ''' <summary>
        ''' The BIII groups use their own suffix set: Incre, Decre, Sval, Rival, Ricla, AltreVar,
        ''' TotVar, Costo, RivalTot, SvalTot. In the BII blocks Ricla comes right after Incre, but
        ''' here Decre, Sval and Rival come before it. These groups also have no Ammo, UtiFndAmmo,
        ''' UtiFndSval, RivalLegge, RivalEconomica or AmmoTot accessor. Copying values from a BII
        ''' block into a BIII block by position would therefore put them in the wrong columns. Match
        ''' them by suffix instead.
        ''' </summary>
        Public ReadOnly Property BIII1aColumn() As System.Data.DataColumn
            Get
                ' Each BIII group exposes 12 accessors: the value column, its Q_ partner and the
                ' ten suffixes. Across BIII1a, BIII1b, BIII1c, BIII1d, BIII1dbis, BIII1 and BIII3
                ' that gives 84.
                Return Me.dcBIII1a
            End Get
        End Property

        Public ReadOnly Property Q_BIII1aColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ_BIII1a
            End Get
        End Property

        Public ReadOnly Property BIII1aIncreColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIII1aIncre
            End Get
        End Property

        ''' <summary>
        ''' Index mapping between the families for the five shared leading suffixes: Incre goes from
        ''' BII 1 to BIII 1, Decre from 3 to 2, Sval from 8 to 3, Rival from 4 to 4 and Ricla from 2
        ''' to 5. A by-suffix copy needs a lookup table built from these pairs, not a shared index.
        ''' </summary>
        Public ReadOnly Property BIII1aDecreColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIII1aDecre
            End Get
        End Property

        Public ReadOnly Property BIII1aSvalColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIII1aSval
            End Get
        End Property

        Public ReadOnly Property BIII1aRivalColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIII1aRival
            End Get
        End Property

        ''' <summary>
        ''' Ricla is the fifth BIII suffix. Copying BII1Ricla into BIII1aRicla by name works, while
        ''' copying position 2 to position 2 would write it into BIII1aDecre.
        ''' </summary>
        Public ReadOnly Property BIII1aRiclaColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIII1aRicla
            End Get
        End Property

        Public ReadOnly Property BIII1aAltreVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIII1aAltreVar
            End Get
        End Property

        Public ReadOnly Property BIII1aTotVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIII1aTotVar
            End Get
        End Property

        Public ReadOnly Property BIII1aCostoColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIII1aCosto
            End Get
        End Property

        Public ReadOnly Property BIII1aRivalTotColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIII1aRivalTot
            End Get
        End Property

        Public ReadOnly Property BIII1aSvalTotColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIII1aSvalTot
            End Get
        End Property

        Public ReadOnly Property BIII1bColumn() As System.Data.DataColumn
            Get
                ' The letters a, b, c, d and the form dbis build the BIII1 subgroup prefixes.
                ' Iterating "BIII1" & letter over "a" to "d" reaches four of the five groups and
                ' leaves out BIII1dbis.
                Return Me.dcBIII1b
            End Get
        End Property

        Public ReadOnly Property Q_BIII1bColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ_BIII1b
            End Get
        End Property

        Public ReadOnly Property BIII1bIncreColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIII1bIncre
            End Get
        End Property

        Public ReadOnly Property BIII1bDecreColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIII1bDecre
            End Get
        End Property

        Public ReadOnly Property BIII1bSvalColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIII1bSval
            End Get
        End Property

        Public ReadOnly Property BIII1bRivalColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIII1bRival
            End Get
        End Property

        Public ReadOnly Property BIII1bRiclaColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIII1bRicla
            End Get
        End Property

        Public ReadOnly Property BIII1bAltreVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIII1bAltreVar
            End Get
        End Property

        Public ReadOnly Property BIII1bTotVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIII1bTotVar
            End Get
        End Property

        Public ReadOnly Property BIII1bCostoColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIII1bCosto
            End Get
        End Property

        Public ReadOnly Property BIII1bRivalTotColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIII1bRivalTot
            End Get
        End Property

        Public ReadOnly Property BIII1bSvalTotColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIII1bSvalTot
            End Get
        End Property

        Public ReadOnly Property BIII1cColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIII1c
            End Get
        End Property

        Public ReadOnly Property Q_BIII1cColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ_BIII1c
            End Get
        End Property

        Public ReadOnly Property BIII1cIncreColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIII1cIncre
            End Get
        End Property

        Public ReadOnly Property BIII1cDecreColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIII1cDecre
            End Get
        End Property

        Public ReadOnly Property BIII1cSvalColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIII1cSval
            End Get
        End Property

        Public ReadOnly Property BIII1cRivalColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIII1cRival
            End Get
        End Property

        Public ReadOnly Property BIII1cRiclaColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIII1cRicla
            End Get
        End Property

        Public ReadOnly Property BIII1cAltreVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIII1cAltreVar
            End Get
        End Property

        Public ReadOnly Property BIII1cTotVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIII1cTotVar
            End Get
        End Property

        Public ReadOnly Property BIII1cCostoColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIII1cCosto
            End Get
        End Property

        Public ReadOnly Property BIII1cRivalTotColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIII1cRivalTot
            End Get
        End Property

        Public ReadOnly Property BIII1cSvalTotColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIII1cSvalTot
            End Get
        End Property

        Public ReadOnly Property BIII1dColumn() As System.Data.DataColumn
            Get
                ' StartsWith("BIII1d") is also true for every BIII1dbis name. A filter for the
                ' BIII1d group has to require one of the ten capitalised suffixes, or "Column",
                ' right after "BIII1d".
                Return Me.dcBIII1d
            End Get
        End Property

        Public ReadOnly Property Q_BIII1dColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ_BIII1d
            End Get
        End Property

        Public ReadOnly Property BIII1dIncreColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIII1dIncre
            End Get
        End Property

        Public ReadOnly Property BIII1dDecreColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIII1dDecre
            End Get
        End Property

        Public ReadOnly Property BIII1dSvalColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIII1dSval
            End Get
        End Property

        Public ReadOnly Property BIII1dRivalColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIII1dRival
            End Get
        End Property

        Public ReadOnly Property BIII1dRiclaColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIII1dRicla
            End Get
        End Property

        Public ReadOnly Property BIII1dAltreVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIII1dAltreVar
            End Get
        End Property

        Public ReadOnly Property BIII1dTotVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIII1dTotVar
            End Get
        End Property

        Public ReadOnly Property BIII1dCostoColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIII1dCosto
            End Get
        End Property

        Public ReadOnly Property BIII1dRivalTotColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIII1dRivalTot
            End Get
        End Property

        Public ReadOnly Property BIII1dSvalTotColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIII1dSvalTot
            End Get
        End Property

        ''' <summary>
        ''' The category prefix here is BIII1dbis as a whole. Name-based lookups for this group have
        ''' to carry "dbis", not "d". Otherwise they land on the BIII1d columns just above.
        ''' </summary>
        Public ReadOnly Property BIII1dbisColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIII1dbis
            End Get
        End Property

        Public ReadOnly Property Q_BIII1dbisColumn() As System.Data.DataColumn
            Get
                Return Me.dcQ_BIII1dbis
            End Get
        End Property

        Public ReadOnly Property BIII1dbisIncreColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIII1dbisIncre
            End Get
        End Property

        Public ReadOnly Property BIII1dbisDecreColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIII1dbisDecre
            End Get
        End Property

        Public ReadOnly Property BIII1dbisSvalColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIII1dbisSval
            End Get
        End Property

        Public ReadOnly Property BIII1dbisRivalColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIII1dbisRival
            End Get
        End Property

        Public ReadOnly Property BIII1dbisRiclaColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIII1dbisRicla
            End Get
        End Property

        Public ReadOnly Property BIII1dbisAltreVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIII1dbisAltreVar
            End Get
        End Property

        Public ReadOnly Property BIII1dbisTotVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIII1dbisTotVar
            End Get
        End Property

        Public ReadOnly Property BIII1dbisCostoColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIII1dbisCosto
            End Get
        End Property

        Public ReadOnly Property BIII1dbisRivalTotColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIII1dbisRivalTot
            End Get
        End Property

        Public ReadOnly Property BIII1dbisSvalTotColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIII1dbisSvalTot
            End Get
        End Property

        ''' <summary>
        ''' BIII1 comes after bridator subitems BIII1a through BIII1dbis, not before them. It has the
        ''' same ten BIII suffixes.
        ''' </summary>
        Public ReadOnly Property BIII1Column() As System.Data.DataColumn
            Get
                ' StartsWith("BIII1") matches this group and the five subgroups, 72 accessors in
                ' all, six groups of 12. A loop that reads the subgroups and writes BIII1 needs
                ' the exact prefix, or BIII1's own columns get read as if they were a subgroup.
                Return Me.dcBIII1
            End Get
        End Property

        Public ReadOnly Property Q_BIII1Column() As System.Data.DataColumn
            Get
                ' Removing "Q_" from "Q_BIII1" gives "BIII1", and from "Q_BIII1a" gives "BIII1a".
                ' Pair Q_ columns by exact equality of the remainder, since StartsWith would
                ' attach Q_BIII1a to BIII1 as well.
                Return Me.dcQ_BIII1
            End Get
        End Property

        Public ReadOnly Property BIII1IncreColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIII1Incre
            End Get
        End Property

        Public ReadOnly Property BIII1DecreColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIII1Decre
            End Get
        End Property

        Public ReadOnly Property BIII1SvalColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIII1Sval
            End Get
        End Property

        Public ReadOnly Property BIII1RivalColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIII1Rival
            End Get
        End Property

        Public ReadOnly Property BIII1RiclaColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIII1Ricla
            End Get
        End Property

        Public ReadOnly Property BIII1AltreVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIII1AltreVar
            End Get
        End Property

        Public ReadOnly Property BIII1TotVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIII1TotVar
            End Get
        End Property

        Public ReadOnly Property BIII1CostoColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIII1Costo
            End Get
        End Property

        Public ReadOnly Property BIII1RivalTotColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIII1RivalTot
            End Get
        End Property

        Public ReadOnly Property BIII1SvalTotColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIII1SvalTot
            End Get
        End Property

        ''' <summary>
        ''' BIII3 comes right after the BIII1 block in this list.
        ''' </summary>
        Public ReadOnly Property BIII3Column() As System.Data.DataColumn
            Get
                ' In this list no BIII2 group sits between BIII1 and BIII3. A numbered loop over
                ' "BIII" & n for n from 1 to 4 therefore builds "BIII2Column", which has no
                ' accessor here.
                Return Me.dcBIII3
            End Get
        End Property

        Public ReadOnly Property Q_BIII3Column() As System.Data.DataColumn
            Get
                Return Me.dcQ_BIII3
            End Get
        End Property

        Public ReadOnly Property BIII3IncreColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIII3Incre
            End Get
        End Property

        Public ReadOnly Property BIII3DecreColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIII3Decre
            End Get
        End Property

        Public ReadOnly Property BIII3SvalColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIII3Sval
            End Get
        End Property

        Public ReadOnly Property BIII3RivalColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIII3Rival
            End Get
        End Property

        Public ReadOnly Property BIII3RiclaColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIII3Ricla
            End Get
        End Property

        Public ReadOnly Property BIII3AltreVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIII3AltreVar
            End Get
        End Property

        Public ReadOnly Property BIII3TotVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIII3TotVar
            End Get
        End Property

        Public ReadOnly Property BIII3CostoColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIII3Costo
            End Get
        End Property

        Public ReadOnly Property BIII3RivalTotColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIII3RivalTot
            End Get
        End Property

        Public ReadOnly Property BIII3SvalTotColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIII3SvalTot
            End Get
        End Property

        Public ReadOnly Property BIII4Column() As System.Data.DataColumn
            Get
                ' BIII4 follows the BIII suffix order. After its value and Q_ columns come Incre,
                ' Decre and Sval, in that order, rather than Incre, Ricla, Decre as in the BII
                ' blocks.
                Return Me.dcBIII4
            End Get
        End Property

        Public ReadOnly Property Q_BIII4Column() As System.Data.DataColumn
            Get
                Return Me.dcQ_BIII4
            End Get
        End Property

        Public ReadOnly Property BIII4IncreColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIII4Incre
            End Get
        End Property

        Public ReadOnly Property BIII4DecreColumn() As System.Data.DataColumn
            Get
                Return Me.dcBIII4Decre
            End Get
        End Property

        Public ReadOnly Property BIII4SvalColumn() As System.Data.DataColumn
            Get
                ' Worked example of a positional copy from BII4 into BIII4: position 2 holds
                ' BII4Ricla but BIII4Decre, and position 3 holds BII4Decre but BIII4Sval. Each
                ' value would land one suffix off, which copying by suffix name avoids.
                Return Me.dcBIII4Sval
            End Get
        End Property

    End Class

End Class
