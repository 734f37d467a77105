Partial Public Class dsTmpTraSC
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class X802RFSocDataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each accessor returns this table's own DataColumn object, not a value. DataColumn is a
        ''' reference type, so changing a property on the returned object changes this table's
        ''' schema for every row and every caller. Examples are AllowDBNull, DefaultValue, MaxLength
        ''' or Expression. Pass these columns to the DataRow indexer only for rows of this same
        ''' table. A copied or cloned table has bridator own column objects, and the indexer throws
        ''' ArgumentException for a column of another table. A null field read through the indexer
        ''' comes back as DBNull.Value, not Nothing.
        ''' </summary>
        Public ReadOnly Property X802_DB7602023TCOColumn() As System.Data.DataColumn
            Get
                ' The getter returns the stored field as it is, with no name lookup in Columns and
                ' no check for Nothing. A change to the column's ColumnName leaves this accessor
                ' working. If the field has not been set, the caller gets Nothing, and passing
                ' Nothing to the row indexer throws ArgumentNullException.
                Return Me.dcX802_DB7602023TCO
            End Get
        End Property

        ''' <summary>
        ''' The property name is not the ColumnName. Select, Compute, filter and Expression strings
        ''' use ColumnName, so read it from the returned column instead of deriving it from the
        ''' accessor name. The order in which these properties are declared has no effect on column
        ''' ordinals, so it cannot be used for positional reads.
        ''' </summary>
        Public ReadOnly Property X802_FLAGColumn() As System.Data.DataColumn
            Get
                ' While the field is not reassigned, every call yields the same object. Handlers
                ' of ColumnChanging or ColumnChanged can therefore test e.Column Is
                ' X802_FLAGColumn by reference instead of comparing name strings.
                Return Me.dcX802_FLAG
            End Get
        End Property

        ''' <summary>
        ''' A value read through row(X802_ChiaveColumn) comes back typed as Object. Test
        ''' row.IsNull(X802_ChiaveColumn) first, because DirectCast or CType of DBNull.Value to a
        ''' value type throws InvalidCastException and does not give a default.
        ''' </summary>
        Public ReadOnly Property X802_ChiaveColumn() As System.Data.DataColumn
            Get
                Return Me.dcX802_Chiave
            End Get
        End Property

        ''' <summary>
        ''' When a position is needed, read X802_CodFisColumn.Ordinal at run time, for example to
        ''' fill the object array passed to Rows.Add or LoadDataRow. That number follows the
        ''' column's current place in the Columns collection, while a hard-coded index goes stale
        ''' when columns are added or moved.
        ''' </summary>
        Public ReadOnly Property X802_CodFisColumn() As System.Data.DataColumn
            Get
                Return Me.dcX802_CodFis
            End Get
        End Property

        ''' <summary>
        ''' Callers cannot swap the column behind this ReadOnly property, but they can change its
        ''' settings. Setting ReadOnly to True on the returned object makes every later write
        ''' through row(X802_SubInsColumn) throw ReadOnlyException, on all rows of the table.
        ''' </summary>
        Public ReadOnly Property X802_SubInsColumn() As System.Data.DataColumn
            Get
                Return Me.dcX802_SubIns
            End Get
        End Property

        ''' <summary>
        ''' IniPer and FinPer are separate columns, and nothing in these getters ties one value to
        ''' the other. Any ordering rule between the two has to be enforced by the code that fills
        ''' or edits the rows.
        ''' </summary>
        Public ReadOnly Property X802_IniPerColumn() As System.Data.DataColumn
            Get
                Return Me.dcX802_IniPer
            End Get
        End Property

        ''' <summary>
        ''' To see what a row held before its latest edits, read row(X802_FinPerColumn,
        ''' DataRowVersion.Original). A row in the Added state has no Original version, so that read
        ''' throws VersionNotFoundException until AcceptChanges has run on the row.
        ''' </summary>
        Public ReadOnly Property X802_FinPerColumn() As System.Data.DataColumn
            Get
                Return Me.dcX802_FinPer
            End Get
        End Property

        ''' <summary>
        ''' A validation message can be tied to this exact column with
        ''' row.SetColumnError(X802_SimulazioneColumn, text) and read back with GetColumnError.
        ''' row.HasErrors then reports True until ClearErrors is called.
        ''' </summary>
        Public ReadOnly Property X802_SimulazioneColumn() As System.Data.DataColumn
            Get
                Return Me.dcX802_Simulazione
            End Get
        End Property

        ''' <summary>
        ''' Sort and RowFilter strings on a DataView name columns by X802_TipoDichColumn.ColumnName.
        ''' Put that name in square brackets when building the string, so that a name holding spaces
        ''' or operator characters still parses and does not raise an exception.
        ''' </summary>
        Public ReadOnly Property X802_TipoDichColumn() As System.Data.DataColumn
            Get
                Return Me.dcX802_TipoDich
            End Get
        End Property

        ''' <summary>
        ''' Before indexing, a caller can compare X802_SocEnteColumn.Table Is row.Table to learn
        ''' whether a row from another source belongs to this table. The test is cheap because both
        ''' sides are plain references.
        ''' </summary>
        Public ReadOnly Property X802_SocEnteColumn() As System.Data.DataColumn
            Get
                Return Me.dcX802_SocEnte
            End Get
        End Property

        ''' <summary>
        ''' A write through row(X802_RipCodifColumn) = value first raises the table's ColumnChanging
        ''' event. Its handler can replace e.ProposedValue or throw to stop the change, and
        ''' ColumnChanged follows only after the value is stored.
        ''' </summary>
        Public ReadOnly Property X802_RipCodifColumn() As System.Data.DataColumn
            Get
                Return Me.dcX802_RipCodif
            End Get
        End Property

        ''' <summary>
        ''' F1DesAt and F1Codif sit side by side here but return distinct DataColumn objects. A
        ''' setting changed on one, such as MaxLength, has no effect on the other.
        ''' </summary>
        Public ReadOnly Property X802_F1DesAtColumn() As System.Data.DataColumn
            Get
                Return Me.dcX802_F1DesAt
            End Get
        End Property

        Public ReadOnly Property X802_F1CodifColumn() As System.Data.DataColumn
            Get
                ' A returned column can also serve as a key. Assigning New DataColumn()
                ' {X802_F1CodifColumn} to the table's PrimaryKey lets Rows.Find look rows up by
                ' this column's value, and the assignment fails if existing rows hold duplicate or
                ' null values there.
                Return Me.dcX802_F1Codif
            End Get
        End Property

        ''' <summary>
        ''' Several writes through accessors such as this one and X802_CausaEsclStudiColumn can be
        ''' grouped between row.BeginEdit and EndEdit. CancelEdit then puts back the values the row
        ''' held before BeginEdit.
        ''' </summary>
        Public ReadOnly Property X802_TraStudiColumn() As System.Data.DataColumn
            Get
                Return Me.dcX802_TraStudi
            End Get
        End Property

        Public ReadOnly Property X802_CausaEsclStudiColumn() As System.Data.DataColumn
            Get
                Return Me.dcX802_CausaEsclStudi
            End Get
        End Property

        ''' <summary>
        ''' Assigning an Expression to the returned object turns VarAtt into a computed column. Its
        ''' values are then derived per row, and any direct write through row(X802_VarAttColumn)
        ''' throws ReadOnlyException.
        ''' </summary>
        Public ReadOnly Property X802_VarAttColumn() As System.Data.DataColumn
            Get
                Return Me.dcX802_VarAtt
            End Get
        End Property

        ''' <summary>
        ''' CodCom, ComAt, ProAt, IndAt and CapAt are five neighbouring getters over five separate
        ''' columns. Copying them between rows takes five assignments, because no accessor here
        ''' returns them as a group.
        ''' </summary>
        Public ReadOnly Property X802_CodComColumn() As System.Data.DataColumn
            Get
                Return Me.dcX802_CodCom
            End Get
        End Property

        Public ReadOnly Property X802_ComAtColumn() As System.Data.DataColumn
            Get
                Return Me.dcX802_ComAt
            End Get
        End Property

        Public ReadOnly Property X802_ProAtColumn() As System.Data.DataColumn
            Get
                Return Me.dcX802_ProAt
            End Get
        End Property

        Public ReadOnly Property X802_IndAtColumn() As System.Data.DataColumn
            Get
                ' DataTable.Select with a filter built from X802_IndAtColumn.ColumnName returns a
                ' DataRow array that may be empty but is not Nothing, so a loop over its result
                ' needs no extra null check.
                Return Me.dcX802_IndAt
            End Get
        End Property

        Public ReadOnly Property X802_CapAtColumn() As System.Data.DataColumn
            Get
                ' Passing the column object to the row indexer, instead of its name, spares a name
                ' search in Columns on each access, which counts inside loops over many rows.
                Return Me.dcX802_CapAt
            End Get
        End Property

        ''' <summary>
        ''' PatrimonioNetto through PerditaEserc are five more single-column getters. For a
        ''' table-wide figure, build "Sum([" &amp; X802_PatrimonioNettoColumn.ColumnName &amp; "])"
        ''' for the table's Compute method, whose Object result has to be tested for DBNull before
        ''' it is converted.
        ''' </summary>
        Public ReadOnly Property X802_PatrimonioNettoColumn() As System.Data.DataColumn
            Get
                Return Me.dcX802_PatrimonioNetto
            End Get
        End Property

        ''' <summary>
        ''' UtileLordo, UtileEserc, PerditaLordo and PerditaEserc are four stored columns. No getter
        ''' here computes one from another, so keeping them consistent is the job of the code that
        ''' fills the rows.
        ''' </summary>
        Public ReadOnly Property X802_UtileLordoColumn() As System.Data.DataColumn
            Get
                Return Me.dcX802_UtileLordo
            End Get
        End Property

        Public ReadOnly Property X802_UtileEsercColumn() As System.Data.DataColumn
            Get
                ' DataRow.Field(Of T) from System.Data.DataSetExtensions, called with this column
                ' and a Nullable(Of T) that matches its DataType, turns DBNull.Value into Nothing.
                ' That avoids an IsNull test before every read.
                Return Me.dcX802_UtileEserc
            End Get
        End Property

        Public ReadOnly Property X802_PerditaLordoColumn() As System.Data.DataColumn
            Get
                Return Me.dcX802_PerditaLordo
            End Get
        End Property

        Public ReadOnly Property X802_PerditaEsercColumn() As System.Data.DataColumn
            Get
                Return Me.dcX802_PerditaEserc
            End Get
        End Property

        ''' <summary>
        ''' Groups S01 to S25 each have c1 and c2 in this block and c3 and c4 in the block starting
        ''' at X802_S01_c3Column. All four columns of one group are therefore never adjacent.
        ''' </summary>
        Public ReadOnly Property X802_S01_c1Column() As System.Data.DataColumn
            Get
                ' The S01 to S25 c1/c2 run holds 25 × 2 = 50 accessors. The extra c5/c6 pairs of
                ' S13 and S21 add 4, so the run has 54 getters before IAS_PerNatura.
                Return Me.dcX802_S01_c1
            End Get
        End Property

        ''' <summary>
        ''' A loop that builds "X802_S" &amp; n.ToString("00") &amp; "_c" &amp; k &amp; "Column" for
        ''' n = 1 to 25 and k = 1 to 2 reaches every plain pair in this run. For n = 7 and k = 2 it
        ''' gives "X802_S07_c2Column".
        ''' </summary>
        Public ReadOnly Property X802_S01_c2Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S01_c2
            End Get
        End Property

        Public ReadOnly Property X802_S02_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S02_c1
            End Get
        End Property

        Public ReadOnly Property X802_S02_c2Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S02_c2
            End Get
        End Property

        Public ReadOnly Property X802_S03_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S03_c1
            End Get
        End Property

        Public ReadOnly Property X802_S03_c2Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S03_c2
            End Get
        End Property

        ''' <summary>
        ''' The suffixes c1 and c2 say nothing in these getters about what each column holds. Rely
        ''' on the ColumnName, Caption and DataType of the returned object, not on the suffix alone.
        ''' </summary>
        Public ReadOnly Property X802_S04_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S04_c1
            End Get
        End Property

        Public ReadOnly Property X802_S04_c2Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S04_c2
            End Get
        End Property

        ''' <summary>
        ''' DataTable.ImportRow copies every column value of a row, including this one. Whole rows
        ''' moving between tables with the same schema need no per-accessor copy code.
        ''' </summary>
        Public ReadOnly Property X802_S05_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S05_c1
            End Get
        End Property

        Public ReadOnly Property X802_S05_c2Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S05_c2
            End Get
        End Property

        ''' <summary>
        ''' X802_S06_c1Column.DataType gives the .NET type the field stores. Writing a value of
        ''' another type makes ADO.NET try a conversion, and it throws ArgumentException when the
        ''' conversion fails.
        ''' </summary>
        Public ReadOnly Property X802_S06_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S06_c1
            End Get
        End Property

        Public ReadOnly Property X802_S06_c2Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S06_c2
            End Get
        End Property

        ''' <summary>
        ''' For data binding, a grid column's DataPropertyName takes the ColumnName of this object,
        ''' not the accessor's name.
        ''' </summary>
        Public ReadOnly Property X802_S07_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S07_c1
            End Get
        End Property

        Public ReadOnly Property X802_S07_c2Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S07_c2
            End Get
        End Property

        Public ReadOnly Property X802_S08_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S08_c1
            End Get
        End Property

        Public ReadOnly Property X802_S08_c2Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S08_c2
            End Get
        End Property

        Public ReadOnly Property X802_S09_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S09_c1
            End Get
        End Property

        Public ReadOnly Property X802_S09_c2Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S09_c2
            End Get
        End Property

        ''' <summary>
        ''' Group numbers carry two digits, so loops must format them with "00". For n = 9,
        ''' n.ToString() gives "9" and builds "X802_S9_c1Column", a name with no accessor, while
        ''' n.ToString("00") gives the correct "X802_S09_c1Column".
        ''' </summary>
        Public ReadOnly Property X802_S10_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S10_c1
            End Get
        End Property

        Public ReadOnly Property X802_S10_c2Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S10_c2
            End Get
        End Property

        Public ReadOnly Property X802_S11_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S11_c1
            End Get
        End Property

        Public ReadOnly Property X802_S11_c2Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S11_c2
            End Get
        End Property

        ''' <summary>
        ''' If AllowDBNull is False on the returned column, adding a row that leaves this field as
        ''' DBNull throws NoNullAllowedException.
        ''' </summary>
        Public ReadOnly Property X802_S12_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S12_c1
            End Get
        End Property

        Public ReadOnly Property X802_S12_c2Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S12_c2
            End Get
        End Property

        Public ReadOnly Property X802_S13_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S13_c1
            End Get
        End Property

        Public ReadOnly Property X802_S13_c2Column() As System.Data.DataColumn
            Get
                ' A per-group loop with k = 1 to 2 reaches only c1 and c2 of S13, so it passes
                ' over the c5 and c6 getters that come right after this one.
                Return Me.dcX802_S13_c2
            End Get
        End Property

        ''' <summary>
        ''' S13 has six accessors split across two places. This block holds c1, c2, c5 and c6, and
        ''' c3 and c4 sit in the later c3/c4 block. Look in both places when working on one S13
        ''' column.
        ''' </summary>
        Public ReadOnly Property X802_S13_c5Column() As System.Data.DataColumn
            Get
                ' Among S01 to S25, c5/c6 pairs appear only for S13 and S21. Code that asks for c5
                ' or c6 of any other group number finds no accessor.
                Return Me.dcX802_S13_c5
            End Get
        End Property

        Public ReadOnly Property X802_S13_c6Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S13_c6
            End Get
        End Property

        ''' <summary>
        ''' After S13's extra pair, the run picks up again at S14 with the usual c1 and c2.
        ''' </summary>
        Public ReadOnly Property X802_S14_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S14_c1
            End Get
        End Property

        Public ReadOnly Property X802_S14_c2Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S14_c2
            End Get
        End Property

        ''' <summary>
        ''' Text comparisons made with this column in Select filters and Compute follow the table's
        ''' CaseSensitive setting, not any setting on the column itself.
        ''' </summary>
        Public ReadOnly Property X802_S15_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S15_c1
            End Get
        End Property

        Public ReadOnly Property X802_S15_c2Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S15_c2
            End Get
        End Property

        Public ReadOnly Property X802_S16_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S16_c1
            End Get
        End Property

        Public ReadOnly Property X802_S16_c2Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S16_c2
            End Get
        End Property

        ''' <summary>
        ''' A DefaultValue set on the returned object is copied into rows created later by NewRow.
        ''' Changing it affects S17_c1 for new rows only and leaves existing rows as they were.
        ''' </summary>
        Public ReadOnly Property X802_S17_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S17_c1
            End Get
        End Property

        Public ReadOnly Property X802_S17_c2Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S17_c2
            End Get
        End Property

        Public ReadOnly Property X802_S18_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S18_c1
            End Get
        End Property

        Public ReadOnly Property X802_S18_c2Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S18_c2
            End Get
        End Property

        Public ReadOnly Property X802_S19_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S19_c1
            End Get
        End Property

        Public ReadOnly Property X802_S19_c2Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S19_c2
            End Get
        End Property

        Public ReadOnly Property X802_S20_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S20_c1
            End Get
        End Property

        Public ReadOnly Property X802_S20_c2Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S20_c2
            End Get
        End Property

        Public ReadOnly Property X802_S21_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S21_c1
            End Get
        End Property

        Public ReadOnly Property X802_S21_c2Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S21_c2
            End Get
        End Property

        ''' <summary>
        ''' S21 is split the same way as S13. c1, c2, c5 and c6 are here, and c3 and c4 are in the
        ''' later c3/c4 block.
        ''' </summary>
        Public ReadOnly Property X802_S21_c5Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S21_c5
            End Get
        End Property

        Public ReadOnly Property X802_S21_c6Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S21_c6
            End Get
        End Property

        Public ReadOnly Property X802_S22_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S22_c1
            End Get
        End Property

        Public ReadOnly Property X802_S22_c2Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S22_c2
            End Get
        End Property

        ''' <summary>
        ''' Reading all 54 columns of this run for one row means 54 indexer calls. DataRow.ItemArray
        ''' returns every field at once in ordinal order, and each accessor's Ordinal locates its
        ''' value in that array.
        ''' </summary>
        Public ReadOnly Property X802_S23_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S23_c1
            End Get
        End Property

        Public ReadOnly Property X802_S23_c2Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S23_c2
            End Get
        End Property

        Public ReadOnly Property X802_S24_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S24_c1
            End Get
        End Property

        Public ReadOnly Property X802_S24_c2Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S24_c2
            End Get
        End Property

        Public ReadOnly Property X802_S25_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S25_c1
            End Get
        End Property

        Public ReadOnly Property X802_S25_c2Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S25_c2
            End Get
        End Property

        ''' <summary>
        ''' IAS_PerNatura and IAS_PerDestinazione are single columns placed between the S-group
        ''' runs. Code walking the S accessors in declaration order has to step over both.
        ''' </summary>
        Public ReadOnly Property X802_IAS_PerNaturaColumn() As System.Data.DataColumn
            Get
                Return Me.dcX802_IAS_PerNatura
            End Get
        End Property

        ''' <summary>
        ''' S26 to S33 take c1 in this run after IAS_PerNatura. The c2 run follows
        ''' IAS_PerDestinazione further down. S28 and S33 have only a c1 accessor here, so a loop
        ''' over group numbers must not expect a c2 for each.
        ''' </summary>
        Public ReadOnly Property X802_S26_c1Column() As System.Data.DataColumn
            Get
                ' The c1 run holds 8 accessors, S26 to S33, and the c2 run holds 7: S26, S27, S29
                ' to S32 and S34. Pairing the two runs by position therefore goes wrong, because
                ' the third c1 entry is S28 and the third c2 entry is S29.
                Return Me.dcX802_S26_c1
            End Get
        End Property

        Public ReadOnly Property X802_S27_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S27_c1
            End Get
        End Property

        Public ReadOnly Property X802_S28_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S28_c1
            End Get
        End Property

        Public ReadOnly Property X802_S29_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S29_c1
            End Get
        End Property

        Public ReadOnly Property X802_S30_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S30_c1
            End Get
        End Property

        Public ReadOnly Property X802_S31_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S31_c1
            End Get
        End Property

        Public ReadOnly Property X802_S32_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S32_c1
            End Get
        End Property

        Public ReadOnly Property X802_S33_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S33_c1
            End Get
        End Property

        ''' <summary>
        ''' This getter marks where the S26 c1 run ends and the c2 run begins. It is an ordinary
        ''' column and belongs to neither run.
        ''' </summary>
        Public ReadOnly Property X802_IAS_PerDestinazioneColumn() As System.Data.DataColumn
            Get
                Return Me.dcX802_IAS_PerDestinazione
            End Get
        End Property

        ''' <summary>
        ''' This c2 run for the S26 to S34 groups follows IAS_PerDestinazione. It does not sit next
        ''' to the matching c1 run, which follows IAS_PerNatura.
        ''' </summary>
        Public ReadOnly Property X802_S26_c2Column() As System.Data.DataColumn
            Get
                ' Reading c1 and c2 of one group for a row takes two indexer calls with accessors
                ' from two separate runs, for example row(X802_S27_c1Column) and
                ' row(X802_S27_c2Column).
                Return Me.dcX802_S26_c2
            End Get
        End Property

        Public ReadOnly Property X802_S27_c2Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S27_c2
            End Get
        End Property

        Public ReadOnly Property X802_S29_c2Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S29_c2
            End Get
        End Property

        Public ReadOnly Property X802_S30_c2Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S30_c2
            End Get
        End Property

        Public ReadOnly Property X802_S31_c2Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S31_c2
            End Get
        End Property

        Public ReadOnly Property X802_S32_c2Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S32_c2
            End Get
        End Property

        ''' <summary>
        ''' S34 has a c2 accessor and no c1, the reverse of S28 and S33 above.
        ''' </summary>
        Public ReadOnly Property X802_S34_c2Column() As System.Data.DataColumn
            Get
                ' A loop over n = 26 to 34 that wants both c1 and c2 finds a complete pair for 6
                ' numbers: 26, 27, 29, 30, 31 and 32.
                Return Me.dcX802_S34_c2
            End Get
        End Property

        ''' <summary>
        ''' The c3/c4 pairs for S01 to S25 start here. Their c1/c2 partners are in the earlier
        ''' block.
        ''' </summary>
        Public ReadOnly Property X802_S01_c3Column() As System.Data.DataColumn
            Get
                ' This run mirrors the c1/c2 run with c3 and c4. It has 25 × 2 = 50 getters for
                ' S01 to S25, then 10 more for S25A to S25E, 60 in all.
                Return Me.dcX802_S01_c3
            End Get
        End Property

        Public ReadOnly Property X802_S01_c4Column() As System.Data.DataColumn
            Get
                ' The name pattern of the c1/c2 run applies here with k = 3 to 4. For n = 12 and k
                ' = 4 it gives "X802_S12_c4Column".
                Return Me.dcX802_S01_c4
            End Get
        End Property

        Public ReadOnly Property X802_S02_c3Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S02_c3
            End Get
        End Property

        Public ReadOnly Property X802_S02_c4Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S02_c4
            End Get
        End Property

        Public ReadOnly Property X802_S03_c3Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S03_c3
            End Get
        End Property

        Public ReadOnly Property X802_S03_c4Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S03_c4
            End Get
        End Property

        Public ReadOnly Property X802_S04_c3Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S04_c3
            End Get
        End Property

        Public ReadOnly Property X802_S04_c4Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S04_c4
            End Get
        End Property

        ''' <summary>
        ''' A MaxLength set on the returned object is checked when values are stored. A string
        ''' longer than MaxLength written through the indexer throws ArgumentException.
        ''' </summary>
        Public ReadOnly Property X802_S05_c3Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S05_c3
            End Get
        End Property

        Public ReadOnly Property X802_S05_c4Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S05_c4
            End Get
        End Property

        Public ReadOnly Property X802_S06_c3Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S06_c3
            End Get
        End Property

        Public ReadOnly Property X802_S06_c4Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S06_c4
            End Get
        End Property

        Public ReadOnly Property X802_S07_c3Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S07_c3
            End Get
        End Property

        Public ReadOnly Property X802_S07_c4Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S07_c4
            End Get
        End Property

        ''' <summary>
        ''' Setting Unique to True on the returned object adds a UniqueConstraint to the table.
        ''' After that, a second row with an equal S08_c3 value makes the add or write throw
        ''' ConstraintException.
        ''' </summary>
        Public ReadOnly Property X802_S08_c3Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S08_c3
            End Get
        End Property

        Public ReadOnly Property X802_S08_c4Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S08_c4
            End Get
        End Property

        Public ReadOnly Property X802_S09_c3Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S09_c3
            End Get
        End Property

        Public ReadOnly Property X802_S09_c4Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S09_c4
            End Get
        End Property

        Public ReadOnly Property X802_S10_c3Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S10_c3
            End Get
        End Property

        Public ReadOnly Property X802_S10_c4Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S10_c4
            End Get
        End Property

        ''' <summary>
        ''' The full state of one group in a row takes four indexer reads. For S11 that is two
        ''' accessors here and two in the c1/c2 run.
        ''' </summary>
        Public ReadOnly Property X802_S11_c3Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S11_c3
            End Get
        End Property

        Public ReadOnly Property X802_S11_c4Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S11_c4
            End Get
        End Property

        Public ReadOnly Property X802_S12_c3Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S12_c3
            End Get
        End Property

        Public ReadOnly Property X802_S12_c4Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S12_c4
            End Get
        End Property

        Public ReadOnly Property X802_S13_c3Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S13_c3
            End Get
        End Property

        Public ReadOnly Property X802_S13_c4Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S13_c4
            End Get
        End Property

        Public ReadOnly Property X802_S14_c3Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S14_c3
            End Get
        End Property

        Public ReadOnly Property X802_S14_c4Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S14_c4
            End Get
        End Property

        ''' <summary>
        ''' Changing Caption on the returned object changes only the text that bound controls show.
        ''' ColumnName, which filters and expressions use, stays as it was.
        ''' </summary>
        Public ReadOnly Property X802_S15_c3Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S15_c3
            End Get
        End Property

        Public ReadOnly Property X802_S15_c4Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S15_c4
            End Get
        End Property

        Public ReadOnly Property X802_S16_c3Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S16_c3
            End Get
        End Property

        Public ReadOnly Property X802_S16_c4Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S16_c4
            End Get
        End Property

        Public ReadOnly Property X802_S17_c3Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S17_c3
            End Get
        End Property

        Public ReadOnly Property X802_S17_c4Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S17_c4
            End Get
        End Property

        Public ReadOnly Property X802_S18_c3Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S18_c3
            End Get
        End Property

        Public ReadOnly Property X802_S18_c4Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S18_c4
            End Get
        End Property

        Public ReadOnly Property X802_S19_c3Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S19_c3
            End Get
        End Property

        Public ReadOnly Property X802_S19_c4Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S19_c4
            End Get
        End Property

        ''' <summary>
        ''' Merge from another DataTable or DataSet matches columns by ColumnName, not by these
        ''' accessors. A source table must use the same names as S20_c3 and its neighbours for
        ''' values to land in the right fields.
        ''' </summary>
        Public ReadOnly Property X802_S20_c3Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S20_c3
            End Get
        End Property

        Public ReadOnly Property X802_S20_c4Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S20_c4
            End Get
        End Property

        Public ReadOnly Property X802_S21_c3Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S21_c3
            End Get
        End Property

        Public ReadOnly Property X802_S21_c4Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S21_c4
            End Get
        End Property

        Public ReadOnly Property X802_S22_c3Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S22_c3
            End Get
        End Property

        Public ReadOnly Property X802_S22_c4Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S22_c4
            End Get
        End Property

        Public ReadOnly Property X802_S23_c3Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S23_c3
            End Get
        End Property

        Public ReadOnly Property X802_S23_c4Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S23_c4
            End Get
        End Property

        Public ReadOnly Property X802_S24_c3Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S24_c3
            End Get
        End Property

        Public ReadOnly Property X802_S24_c4Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S24_c4
            End Get
        End Property

        ''' <summary>
        ''' Like S43, S25 shares its number with lettered groups. Among the c3/c4 getters, a prefix
        ''' match on "X802_S25" finds 12 (S25 plus S25A to S25E) instead of 2.
        ''' </summary>
        Public ReadOnly Property X802_S25_c3Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S25_c3
            End Get
        End Property

        Public ReadOnly Property X802_S25_c4Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S25_c4
            End Get
        End Property

        ''' <summary>
        ''' S25A to S25E expose only c3 and c4, while S25 itself has c1 to c4. Each letter suffix is
        ''' a separate column with bridator own accessor, so code that handles S25 does not cover them.
        ''' </summary>
        Public ReadOnly Property X802_S25A_c3Column() As System.Data.DataColumn
            Get
                ' A name builder that uses n.ToString("00") cannot produce these names. The letter
                ' has to be appended after the number, as in "X802_S25" & "C" & "_c4Column" for
                ' S25C.
                Return Me.dcX802_S25A_c3
            End Get
        End Property

        Public ReadOnly Property X802_S25A_c4Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S25A_c4
            End Get
        End Property

        Public ReadOnly Property X802_S25B_c3Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S25B_c3
            End Get
        End Property

        Public ReadOnly Property X802_S25B_c4Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S25B_c4
            End Get
        End Property

        Public ReadOnly Property X802_S25C_c3Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S25C_c3
            End Get
        End Property

        Public ReadOnly Property X802_S25C_c4Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S25C_c4
            End Get
        End Property

        Public ReadOnly Property X802_S25D_c3Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S25D_c3
            End Get
        End Property

        Public ReadOnly Property X802_S25D_c4Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S25D_c4
            End Get
        End Property

        ''' <summary>
        ''' The letters run from A to E with no gap, so a loop over the characters of "ABCDE"
        ''' reaches all five lettered c3/c4 pairs.
        ''' </summary>
        Public ReadOnly Property X802_S25E_c3Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S25E_c3
            End Get
        End Property

        Public ReadOnly Property X802_S25E_c4Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S25E_c4
            End Get
        End Property

        ''' <summary>
        ''' S35 to S43 each expose only c1 and c2. S43 is followed by the lettered groups S43A to
        ''' S43F.
        ''' </summary>
        Public ReadOnly Property X802_S35_c1Column() As System.Data.DataColumn
            Get
                ' Nine groups at two getters each give 18 accessors, from S35_c1 to S43_c2. The
                ' lettered S43 groups after them add 12 more.
                Return Me.dcX802_S35_c1
            End Get
        End Property

        Public ReadOnly Property X802_S35_c2Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S35_c2
            End Get
        End Property

        Public ReadOnly Property X802_S36_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S36_c1
            End Get
        End Property

        Public ReadOnly Property X802_S36_c2Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S36_c2
            End Get
        End Property

        Public ReadOnly Property X802_S37_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S37_c1
            End Get
        End Property

        Public ReadOnly Property X802_S37_c2Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S37_c2
            End Get
        End Property

        ''' <summary>
        ''' For a sorted view, put X802_S38_c1Column.ColumnName, followed by ASC or DESC, into
        ''' DataView.Sort. The accessor name itself is not accepted there.
        ''' </summary>
        Public ReadOnly Property X802_S38_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S38_c1
            End Get
        End Property

        Public ReadOnly Property X802_S38_c2Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S38_c2
            End Get
        End Property

        Public ReadOnly Property X802_S39_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S39_c1
            End Get
        End Property

        Public ReadOnly Property X802_S39_c2Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S39_c2
            End Get
        End Property

        ''' <summary>
        ''' WriteXml writes each row's field under an element derived from this column's ColumnName,
        ''' and ReadXml fills it back by that same name.
        ''' </summary>
        Public ReadOnly Property X802_S40_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S40_c1
            End Get
        End Property

        Public ReadOnly Property X802_S40_c2Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S40_c2
            End Get
        End Property

        Public ReadOnly Property X802_S41_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S41_c1
            End Get
        End Property

        Public ReadOnly Property X802_S41_c2Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S41_c2
            End Get
        End Property

        Public ReadOnly Property X802_S42_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S42_c1
            End Get
        End Property

        Public ReadOnly Property X802_S42_c2Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S42_c2
            End Get
        End Property

        ''' <summary>
        ''' A prefix match on "X802_S43" catches this pair and the six lettered groups that follow,
        ''' 14 getters in total.
        ''' </summary>
        Public ReadOnly Property X802_S43_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S43_c1
            End Get
        End Property

        Public ReadOnly Property X802_S43_c2Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S43_c2
            End Get
        End Property

        ''' <summary>
        ''' S43A to S43F expose only c1 and c2, and each letter is a separate column from S43. Code
        ''' that handles S43 does not cover them.
        ''' </summary>
        Public ReadOnly Property X802_S43A_c1Column() As System.Data.DataColumn
            Get
                ' Six letters, A to F, give 6 × 2 = 12 getters. That range is one letter longer
                ' than the A to E range used for S25.
                Return Me.dcX802_S43A_c1
            End Get
        End Property

        Public ReadOnly Property X802_S43A_c2Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S43A_c2
            End Get
        End Property

        Public ReadOnly Property X802_S43B_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S43B_c1
            End Get
        End Property

        Public ReadOnly Property X802_S43B_c2Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S43B_c2
            End Get
        End Property

        Public ReadOnly Property X802_S43C_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S43C_c1
            End Get
        End Property

        Public ReadOnly Property X802_S43C_c2Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S43C_c2
            End Get
        End Property

        Public ReadOnly Property X802_S43D_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S43D_c1
            End Get
        End Property

        Public ReadOnly Property X802_S43D_c2Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S43D_c2
            End Get
        End Property

        Public ReadOnly Property X802_S43E_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S43E_c1
            End Get
        End Property

        Public ReadOnly Property X802_S43E_c2Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S43E_c2
            End Get
        End Property

        Public ReadOnly Property X802_S43F_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S43F_c1
            End Get
        End Property

        Public ReadOnly Property X802_S43F_c2Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_S43F_c2
            End Get
        End Property

        ''' <summary>
        ''' From here to the end, the getters no longer follow the S-group layout. Each name maps
        ''' only to its own field, so these columns have to be addressed one by one.
        ''' </summary>
        Public ReadOnly Property X802_CorrIVAColumn() As System.Data.DataColumn
            Get
                Return Me.dcX802_CorrIVA
            End Get
        End Property

        Public ReadOnly Property X802_SpeImmobiliColumn() As System.Data.DataColumn
            Get
                Return Me.dcX802_SpeImmobili
            End Get
        End Property

        Public ReadOnly Property X802_RicAltroColumn() As System.Data.DataColumn
            Get
                Return Me.dcX802_RicAltro
            End Get
        End Property

        ''' <summary>
        ''' This is a single column, even with several numbers in its name. Splitting the name on
        ''' underscores does not yield separate accessors.
        ''' </summary>
        Public ReadOnly Property X802_Rim92_92b_93_94Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_Rim92_92b_93_94
            End Get
        End Property

        Public ReadOnly Property X802_AltriIntColumn() As System.Data.DataColumn
            Get
                Return Me.dcX802_AltriInt
            End Get
        End Property

        ''' <summary>
        ''' TotOnPas, TotRicComp and TotRicNoTas are stored columns returned like the others.
        ''' Nothing in their getters adds up other columns, so a total held there is whatever was
        ''' written into the row.
        ''' </summary>
        Public ReadOnly Property X802_TotOnPasColumn() As System.Data.DataColumn
            Get
                Return Me.dcX802_TotOnPas
            End Get
        End Property

        Public ReadOnly Property X802_TotRicCompColumn() As System.Data.DataColumn
            Get
                Return Me.dcX802_TotRicComp
            End Get
        End Property

        Public ReadOnly Property X802_TotRicNoTasColumn() As System.Data.DataColumn
            Get
                Return Me.dcX802_TotRicNoTas
            End Get
        End Property

        ''' <summary>
        ''' After AcceptChanges on the row or table, the current values become the Original ones. A
        ''' read of ImpCorrDiffAntInd with DataRowVersion.Original then equals the current value.
        ''' </summary>
        Public ReadOnly Property X802_ImpCorrDiffAntIndColumn() As System.Data.DataColumn
            Get
                Return Me.dcX802_ImpCorrDiffAntInd
            End Get
        End Property

        Public ReadOnly Property X802_EccRivDiffAntColumn() As System.Data.DataColumn
            Get
                Return Me.dcX802_EccRivDiffAnt
            End Get
        End Property

        Public ReadOnly Property X802_ImpDiffEsPrecColumn() As System.Data.DataColumn
            Get
                Return Me.dcX802_ImpDiffEsPrec
            End Get
        End Property

        Public ReadOnly Property X802_AltreImpIndColumn() As System.Data.DataColumn
            Get
                Return Me.dcX802_AltreImpInd
            End Get
        End Property

        Public ReadOnly Property X802_OneriAltroColumn() As System.Data.DataColumn
            Get
                Return Me.dcX802_OneriAltro
            End Get
        End Property

        Public ReadOnly Property X802_OneriIndedColumn() As System.Data.DataColumn
            Get
                Return Me.dcX802_OneriInded
            End Get
        End Property

        Public ReadOnly Property X802_SpeseArt164Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_SpeseArt164
            End Get
        End Property

        Public ReadOnly Property X802_MinusvNegColumn() As System.Data.DataColumn
            Get
                Return Me.dcX802_MinusvNeg
            End Get
        End Property

        ''' <summary>
        ''' MinusvNeg, AltreMinusv and MinusvEsenti are three separate columns. A substring search
        ''' for "Minusv" among these accessor names finds exactly these three.
        ''' </summary>
        Public ReadOnly Property X802_AltreMinusvColumn() As System.Data.DataColumn
            Get
                Return Me.dcX802_AltreMinusv
            End Get
        End Property

        Public ReadOnly Property X802_MinusvEsentiColumn() As System.Data.DataColumn
            Get
                Return Me.dcX802_MinusvEsenti
            End Get
        End Property

        ''' <summary>
        ''' A prefix check on "X802_AmmNoDed" matches this getter and the next three
        ''' (AmmNoDedBeniNoMat, AmmNoDed102bis and AmmNoDed104) but not AltriAmmoInded.
        ''' </summary>
        Public ReadOnly Property X802_AmmNoDedBeniMatColumn() As System.Data.DataColumn
            Get
                Return Me.dcX802_AmmNoDedBeniMat
            End Get
        End Property

        Public ReadOnly Property X802_AmmNoDedBeniNoMatColumn() As System.Data.DataColumn
            Get
                Return Me.dcX802_AmmNoDedBeniNoMat
            End Get
        End Property

        Public ReadOnly Property X802_AmmNoDed102bisColumn() As System.Data.DataColumn
            Get
                Return Me.dcX802_AmmNoDed102bis
            End Get
        End Property

        Public ReadOnly Property X802_AmmNoDed104Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_AmmNoDed104
            End Get
        End Property

        Public ReadOnly Property X802_AltriAmmoIndedColumn() As System.Data.DataColumn
            Get
                Return Me.dcX802_AltriAmmoInded
            End Get
        End Property

        ''' <summary>
        ''' The three VariazExArt accessors are distinct columns, c1 to c3. Reading one of them does
        ''' not give the other two.
        ''' </summary>
        Public ReadOnly Property X802_VariazExArt_c1Column() As System.Data.DataColumn
            Get
                ' VariazExArt has no group number before its _c suffix. A loop for it runs k = 1
                ' to 3 over "X802_VariazExArt_c" & k & "Column".
                Return Me.dcX802_VariazExArt_c1
            End Get
        End Property

        Public ReadOnly Property X802_VariazExArt_c2Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_VariazExArt_c2
            End Get
        End Property

        Public ReadOnly Property X802_VariazExArt_c3Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_VariazExArt_c3
            End Get
        End Property

        Public ReadOnly Property X802_AltreSpSostColumn() As System.Data.DataColumn
            Get
                Return Me.dcX802_AltreSpSost
            End Get
        End Property

        Public ReadOnly Property X802_CostiIndColumn() As System.Data.DataColumn
            Get
                Return Me.dcX802_CostiInd
            End Get
        End Property

        ''' <summary>
        ''' AltreSpSost and AltreSpese are different columns despite their similar names, and
        ''' StartsWith("X802_AltreSp") matches both of them.
        ''' </summary>
        Public ReadOnly Property X802_AltreSpeseColumn() As System.Data.DataColumn
            Get
                Return Me.dcX802_AltreSpese
            End Get
        End Property

        ''' <summary>
        ''' SpeRappInded and SpeRappDed100 are neighbouring but separate columns. Moving a value
        ''' between them takes two indexer writes, and each write raises its own ColumnChanging
        ''' event.
        ''' </summary>
        Public ReadOnly Property X802_SpeRappIndedColumn() As System.Data.DataColumn
            Get
                Return Me.dcX802_SpeRappInded
            End Get
        End Property

        Public ReadOnly Property X802_SpeRappDed100Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_SpeRappDed100
            End Get
        End Property

        Public ReadOnly Property X802_SpeDedParzialeColumn() As System.Data.DataColumn
            Get
                Return Me.dcX802_SpeDedParziale
            End Get
        End Property

        ''' <summary>
        ''' Filler15 is a column like the rest. It counts in Columns.Count and has its own Ordinal,
        ''' so arrays built by position must leave a slot for it.
        ''' </summary>
        Public ReadOnly Property X802_Filler15Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_Filler15
            End Get
        End Property

        Public ReadOnly Property X802_SpeAlbColumn() As System.Data.DataColumn
            Get
                Return Me.dcX802_SpeAlb
            End Get
        End Property

        ''' <summary>
        ''' Among these accessors Art105 has only a c1 getter, so a c1-to-c3 loop like the
        ''' VariazExArt one finds no c2 or c3 here.
        ''' </summary>
        Public ReadOnly Property X802_Art105_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_Art105_c1
            End Get
        End Property

        Public ReadOnly Property X802_AltriAccSvalColumn() As System.Data.DataColumn
            Get
                Return Me.dcX802_AltriAccSval
            End Get
        End Property

        ''' <summary>
        ''' SinistriAltro, SinistriC3 and Sinistri_c2 share a stem. StartsWith("X802_Sinistri")
        ''' matches all three, while StartsWith("X802_Sinistri_c") finds only Sinistri_c2, since the
        ''' comparison is case-sensitive.
        ''' </summary>
        Public ReadOnly Property X802_SinistriAltroColumn() As System.Data.DataColumn
            Get
                Return Me.dcX802_SinistriAltro
            End Get
        End Property

        ''' <summary>
        ''' This name ends in "C3" with no underscore, while the next accessor ends in "_c2". Code
        ''' that matches or builds names on the "_cN" pattern will not find this one.
        ''' </summary>
        Public ReadOnly Property X802_SinistriC3Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_SinistriC3
            End Get
        End Property

        Public ReadOnly Property X802_Sinistri_c2Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_Sinistri_c2
            End Get
        End Property

        Public ReadOnly Property X802_SpEccQuotaDedColumn() As System.Data.DataColumn
            Get
                Return Me.dcX802_SpEccQuotaDed
            End Get
        End Property

        Public ReadOnly Property X802_DiffCambiAumColumn() As System.Data.DataColumn
            Get
                Return Me.dcX802_DiffCambiAum
            End Get
        End Property

        ''' <summary>
        ''' Among these accessors, a prefix match on "X802_P_" picks up only P_Rimanenza, P_Opere
        ''' and P_SedeMan. PatrimonioNetto and the Perdita getters lack the underscore after P.
        ''' </summary>
        Public ReadOnly Property X802_P_RimanenzaColumn() As System.Data.DataColumn
            Get
                Return Me.dcX802_P_Rimanenza
            End Get
        End Property

        Public ReadOnly Property X802_P_OpereColumn() As System.Data.DataColumn
            Get
                Return Me.dcX802_P_Opere
            End Get
        End Property

        Public ReadOnly Property X802_P_SedeManColumn() As System.Data.DataColumn
            Get
                Return Me.dcX802_P_SedeMan
            End Get
        End Property

        ''' <summary>
        ''' VarDivAum shares the letters "Aum" with the getters below but not their prefix.
        ''' StartsWith("X802_VarAum") matches only the VarAumVal getters.
        ''' </summary>
        Public ReadOnly Property X802_VarDivAumColumn() As System.Data.DataColumn
            Get
                Return Me.dcX802_VarDivAum
            End Get
        End Property

        ''' <summary>
        ''' The number here follows an underscore, as in "_03", while the VarAumVal getters below
        ''' put it straight after the name, as in "VarAumVal03". Name builders need a separate
        ''' format for each.
        ''' </summary>
        Public ReadOnly Property X802_QuoLeaseBk_03Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_QuoLeaseBk_03
            End Get
        End Property

        Public ReadOnly Property X802_QuoPlusvCessColumn() As System.Data.DataColumn
            Get
                Return Me.dcX802_QuoPlusvCess
            End Get
        End Property

        Public ReadOnly Property X802_AltriEsPrecColumn() As System.Data.DataColumn
            Get
                Return Me.dcX802_AltriEsPrec
            End Get
        End Property

        Public ReadOnly Property X802_SpeTrasfContabColumn() As System.Data.DataColumn
            Get
                Return Me.dcX802_SpeTrasfContab
            End Get
        End Property

        ''' <summary>
        ''' The VarAumVal numbers here are not a contiguous run. They are 01, 03 to 08, 10, 11, 13
        ''' to 18, 24, 25 and 29 to 32. Counting from 01 to 32 would hit numbers with no accessor.
        ''' </summary>
        Public ReadOnly Property X802_VarAumVal01Column() As System.Data.DataColumn
            Get
                ' Twenty-one getters follow, from VarAumVal01 to VarAumVal32. The 11 numbers
                ' without one are 02, 09, 12, 19 to 23 and 26 to 28, and 32 − 11 = 21.
                Return Me.dcX802_VarAumVal01
            End Get
        End Property

        Public ReadOnly Property X802_VarAumVal03Column() As System.Data.DataColumn
            Get
                ' A loop over these should walk an explicit list of the 21 numbers, each formatted
                ' with "00". That way 3 becomes "03" and builds "X802_VarAumVal03Column".
                Return Me.dcX802_VarAumVal03
            End Get
        End Property

        Public ReadOnly Property X802_VarAumVal04Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_VarAumVal04
            End Get
        End Property

        Public ReadOnly Property X802_VarAumVal05Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_VarAumVal05
            End Get
        End Property

        Public ReadOnly Property X802_VarAumVal06Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_VarAumVal06
            End Get
        End Property

        Public ReadOnly Property X802_VarAumVal07Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_VarAumVal07
            End Get
        End Property

        Public ReadOnly Property X802_VarAumVal08Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_VarAumVal08
            End Get
        End Property

        Public ReadOnly Property X802_VarAumVal10Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_VarAumVal10
            End Get
        End Property

        Public ReadOnly Property X802_VarAumVal11Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_VarAumVal11
            End Get
        End Property

        Public ReadOnly Property X802_VarAumVal13Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_VarAumVal13
            End Get
        End Property

        Public ReadOnly Property X802_VarAumVal14Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_VarAumVal14
            End Get
        End Property

        Public ReadOnly Property X802_VarAumVal15Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_VarAumVal15
            End Get
        End Property

        Public ReadOnly Property X802_VarAumVal16Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_VarAumVal16
            End Get
        End Property

        Public ReadOnly Property X802_VarAumVal17Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_VarAumVal17
            End Get
        End Property

        Public ReadOnly Property X802_VarAumVal18Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_VarAumVal18
            End Get
        End Property

        ''' <summary>
        ''' The step from 18 to 24 is the widest gap in this run: five numbers, 19 through 23, have
        ''' no getter.
        ''' </summary>
        Public ReadOnly Property X802_VarAumVal24Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_VarAumVal24
            End Get
        End Property

        Public ReadOnly Property X802_VarAumVal25Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_VarAumVal25
            End Get
        End Property

        Public ReadOnly Property X802_VarAumVal29Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_VarAumVal29
            End Get
        End Property

        Public ReadOnly Property X802_VarAumVal30Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_VarAumVal30
            End Get
        End Property

        Public ReadOnly Property X802_VarAumVal31Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_VarAumVal31
            End Get
        End Property

        ''' <summary>
        ''' In each getter of this class, the field name is the property name with "Column" removed
        ''' and "dc" added in front, as here with dcX802_VarAumVal32.
        ''' </summary>
        Public ReadOnly Property X802_VarAumVal32Column() As System.Data.DataColumn
            Get
                Return Me.dcX802_VarAumVal32
            End Get
        End Property

    End Class

End Class
